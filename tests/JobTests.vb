Imports System.Threading
Imports WMPLib

''' <summary>One test for each job in shared/JOBS.md, through the running program's own controls.</summary>
Public Class JobTests
    ''' <summary>
    ''' xUnit builds a new JobTests for each test, so this runs before every one; Program.start sets
    ''' things up only on its first call, and all tests share that one window and its data.xml.
    ''' </summary>
    Public Sub New()
        Program.start()
        ' Each test starts in the album view with nothing playing.
        ui(Sub()
               ' Picturebutton2 on the folder tree goes back to the album list, as J02 checks.
               If tree.Visible Then click(tree.Picturebutton2)
               click(f.Dieukhienmedia1.cmd_stop)
           End Sub)
    End Sub

    Private Function dk() As vcd2.dieukhienmedia
        Return f.Dieukhienmedia1
    End Function

    ''' <summary>
    ''' Clicking a row's nen control fills the album's track and picture lists and selects the row,
    ''' as J05 checks; an unknown name makes row give Nothing.
    ''' </summary>
    Private Sub openalbum(name As String)
        ui(Sub() click(row(name).nen))
    End Sub

    ''' <summary>
    ''' Only names in the open album's listfilesname work, since doubleclick selects the item there
    ''' before raising MouseDoubleClick.
    ''' </summary>
    Private Sub play(file As String)
        ui(Sub() doubleclick(album.listfilesname, file))
    End Sub

    <Fact> Public Sub J01_start_reads_data_xml_and_shows_a_row_per_album_or_writes_it_empty()
        ' The names come from the file rather than a fixed list, because earlier tests in the same
        ' run may have added albums such as music or Edit me.
        Dim saved = XDocument.Load(Path.Combine(folder, "data.xml")).Descendants("albumname").Select(Function(n) n.Value)
        Assert.Equal("VCD-MP3", ui(Function() f.Text))
        ' Both sides are sorted, so only the set of rows counts, not their layout order.
        Assert.Equal(saved.OrderBy(Function(n) n), ui(Function() album.Listboxpic2.Controls.OfType(Of vcd2.itembutton).Select(Function(r) r.albumname).OrderBy(Function(n) n).ToArray()))
        Assert.NotNull(ui(Function() f.Region))

        Dim fresh As String = Path.Combine(folder, "fresh")
        ' launch calls back only once data.xml exists in the new empty folder, so the program must
        ' have written it; after 500 ms it must still run, and the file must hold a root with no
        ' albums.
        launch(fresh, Sub(started)
                          Thread.Sleep(500)
                          Assert.False(started.HasExited)
                          Assert.Empty(XDocument.Load(Path.Combine(fresh, "data.xml")).Root.Elements())
                      End Sub)
    End Sub

    <Fact> Public Sub J02_folder_tree_lists_media_files_and_goes_back_to_the_albums()
        showtree(music)
        Assert.True(ui(Function() tree.Visible AndAlso Not album.Visible))
        Dim names = ui(Function() items(tree.Listfiles))
        ' e.txt in the same folder is left out while b.MP3 stays, so the listing goes by extension
        ' regardless of case; ordinal sorting fixes the expected order.
        Assert.Equal({"a.mp3", "b.MP3", "c.avi", "d.mp4"}, names.OrderBy(Function(n) n, StringComparer.Ordinal))
        ' Listpath runs parallel to Listfiles: item i of one is the full path of item i of the
        ' other.
        Assert.Equal(names.Select(Function(n) Path.Combine(music, n)), ui(Function() items(tree.Listpath)))
        Dim before = ui(Function() row("Jazz"))
        ui(Sub() click(tree.Picturebutton2))
        Assert.True(ui(Function() album.Visible AndAlso Not tree.Visible))
        ' Going back rebuilds the album rows, so the Jazz row is a new object with the same name.
        Assert.NotSame(before, ui(Function() row("Jazz")))
    End Sub

    <Fact> Public Sub J03_double_click_in_the_folder_list_plays_that_file()
        showtree(music)
        ui(Sub() doubleclick(tree.Listfiles, "c.avi"))
        Assert.Equal(Path.Combine(music, "c.avi"), ui(Function() player.URL))
        Assert.Equal(WMPPlayState.wmppsPlaying, ui(Function() player.playState))
    End Sub

    <Fact> Public Sub J04_make_album_fills_the_dialog_and_saves_the_album()
        showtree(music)
        Dim seen As String() = Nothing
        ' answer starts a poll that finds the taoalbum dialog and runs this block inside its modal
        ' loop, while the click further down is still waiting on the dialog.
        answer("taoalbum", Sub(dialog As vcd2.taoalbum)
                               seen = {dialog.tbox_thumucnhac.Text, dialog.tbox_tenalbum.Text}
                               dialog.tbox_tenalbum.Text = ""
                               dialog.tbox_thumucanh.Text = pictures
                               ' Each "choose folder" dialog opens on the folder in its box; OK keeps it.
                               answer("DialogForm", Sub(chooser) chooser.AcceptButton.PerformClick())
                               dialog.cmbt_chonthumucnhac.PerformClick()
                               ' This second poll starts only after the first chooser has closed,
                               ' because PerformClick above returns when that dialog ends; started
                               ' together, both polls could answer the first chooser.
                               answer("DialogForm", Sub(chooser) chooser.AcceptButton.PerformClick())
                               dialog.cmbt_chonthumucanh.PerformClick()
                               dialog.cmdbt_OK.PerformClick()
                           End Sub)
        ' ui returns only when the click handler does, after the dialog has closed, so seen and
        ' data.xml are ready here.
        ui(Sub() click(tree.Picturebutton1))
        Assert.Equal({music, "music"}, seen)
        ' The name box was emptied before OK, yet the album is saved as music, so the program
        ' fills an empty name from the chosen music folder.
        Dim saved = XDocument.Load("data.xml").Descendants("album").Single(Function(a) a.Element("albumname").Value = "music")
        Assert.Equal(music, saved.Element("mediapath").Value)
        Assert.Equal(pictures, saved.Element("picturepath").Value)
    End Sub

    <Fact> Public Sub J05_clicking_an_album_fills_the_tracks_and_pictures_and_selects_the_row()
        openalbum("Jazz")
        Dim names = ui(Function() items(album.listfilesname))
        ' d.mp4, which the folder tree lists in J02, is not among an album's tracks, so the two
        ' lists take different extensions.
        Assert.Equal({"a.mp3", "b.MP3", "c.avi"}, names.OrderBy(Function(n) n, StringComparer.Ordinal))
        Assert.Equal(names.Select(Function(n) Path.Combine(music, n)), ui(Function() items(album.Listfilespath)))
        Assert.Equal({"p1.jpg", "p2.BMP"}, ui(Function() items(album.Listpicturepath)).Select(Function(p) Path.GetFileName(p)).OrderBy(Function(n) n, StringComparer.Ordinal))
        ' Both the row and its nen control are marked and the Rock row is not, so one click
        ' selects one row.
        Assert.True(ui(Function() row("Jazz").selected AndAlso row("Jazz").nen.selected AndAlso Not row("Rock").selected))
    End Sub

    <Fact> Public Sub J06_double_click_on_a_track_plays_it()
        openalbum("Jazz")
        play("b.MP3")
        Assert.Equal(Path.Combine(music, "b.MP3"), ui(Function() player.URL))
        Assert.Equal(WMPPlayState.wmppsPlaying, ui(Function() player.playState))
    End Sub

    <Fact> Public Sub J07_edit_opens_the_album_in_the_dialog_and_saves_the_change()
        addalbum("Edit me")
        Dim seen As String() = Nothing
        answer("taoalbum", Sub(dialog As vcd2.taoalbum)
                               seen = {dialog.tbox_tenalbum.Text, dialog.tbox_thumucnhac.Text, dialog.tbox_thumucanh.Text}
                               dialog.tbox_thumucanh.Text = pictures
                               dialog.cmdbt_OK.PerformClick()
                           End Sub)
        Dim before = ui(Function() row("Edit me"))
        ui(Sub() click(before.edit))
        ' The edit dialog opens filled from the saved album: its name, its media folder and an
        ' empty picture folder.
        Assert.Equal({"Edit me", music, ""}, seen)
        Assert.Equal(pictures, XDocument.Load("data.xml").Descendants("album").Single(Function(a) a.Element("albumname").Value = "Edit me").Element("picturepath").Value)
        Assert.NotSame(before, ui(Function() row("Edit me")))
    End Sub

    <Fact> Public Sub J08_delete_asks_and_removes_the_album_only_on_yes()
        addalbum("Delete me")
        ' message registers an answer for the next MessageBoxForm and returns a function that
        ' reads that box's text later, here after the click below has returned.
        Dim asked = message(DialogResult.No)
        ui(Sub() click(row("Delete me").delete))
        Assert.Contains("Delete me", asked())
        ' No keeps the album; Yes, further down, removes both the row and its name from data.xml.
        Assert.NotNull(ui(Function() row("Delete me")))
        message(DialogResult.Yes)
        ui(Sub() click(row("Delete me").delete))
        Assert.Null(ui(Function() row("Delete me")))
        Assert.DoesNotContain("Delete me", File.ReadAllText("data.xml"))
    End Sub

    <Fact> Public Sub J09_transport_plays_pauses_resumes_steps_and_stops()
        openalbum("Jazz")
        ui(Sub()
               album.listfilesname.SelectedItem = "b.MP3"
               click(dk.cmd_play)
           End Sub)
        Assert.Equal(WMPPlayState.wmppsPlaying, ui(Function() player.playState))
        ' Play and pause share one place, and only the button that fits the state is shown.
        Assert.True(ui(Function() dk.cmd_pause.Visible AndAlso Not dk.cmd_play.Visible))
        ui(Sub() click(dk.cmd_pause))
        Dim held As Double = ui(Function() player.Ctlcontrols.currentPosition)
        Thread.Sleep(100)
        Assert.Equal(WMPPlayState.wmppsPaused, ui(Function() player.playState))
        Assert.Equal(held, ui(Function() player.Ctlcontrols.currentPosition))
        Assert.True(ui(Function() dk.cmd_play.Visible AndAlso Not dk.cmd_pause.Visible))
        ui(Sub() click(dk.cmd_play))
        Assert.Equal(WMPPlayState.wmppsPlaying, ui(Function() player.playState))
        Assert.True(ui(Function() player.Ctlcontrols.currentPosition) >= held)
        ' Both steps are taken and read at once, before a short track can end and move on by itself.
        Dim at As Integer = ui(Function() album.Listfilespath.SelectedIndex)
        Assert.Equal({((at + 1) Mod 3).ToString(), at.ToString(), Path.Combine(music, "b.MP3")}, ui(Function()
                                                                                                       click(dk.cmd_next)
                                                                                                       Dim stepped As String = album.Listfilespath.SelectedIndex.ToString()
                                                                                                       click(dk.cmd_last)
                                                                                                       Return {stepped, album.listfilesname.SelectedIndex.ToString(), player.URL}
                                                                                                   End Function))
        ui(Sub() click(dk.cmd_stop))
        Assert.Equal(WMPPlayState.wmppsStopped, ui(Function() player.playState))
        ' Stopping also turns off the screen's trangthaimedia timer, which hoatdong starts in J19.
        Assert.False(ui(Function() f.Manhinh.trangthaimedia.Enabled))
    End Sub

    <Fact> Public Sub J10_the_seek_bar_follows_and_the_next_track_starts_at_the_end()
        openalbum("Jazz")
        play("b.MP3")
        ui(Sub() player.Ctlcontrols.currentPosition = 5)
        wait(Function() f.Ttientrinh1.maxvalue = 10 AndAlso Math.Abs(f.Ttientrinh1.curentvalue - 5) < 0.5)
        ' a.mp3 lasts 0.1 s, so it ends almost at once and the program must start the track after
        ' it by itself; if a.mp3 is at index 2, nextone wraps to 0.
        Dim nextone As Integer = ui(Function() (Array.IndexOf(items(album.listfilesname), "a.mp3") + 1) Mod 3)
        play("a.mp3")
        wait(Function() album.Listfilespath.SelectedIndex = nextone AndAlso player.playState = WMPPlayState.wmppsPlaying)
        Assert.Equal(items(album.Listfilespath)(nextone), ui(Function() player.URL))
        ui(Sub() click(dk.cmd_stop))
        ' Waiting 200 ms lets the program's timers run again before the stopped state and the
        ' emptied URL are checked.
        Thread.Sleep(200)
        Assert.Equal(WMPPlayState.wmppsStopped, ui(Function() player.playState))
        Assert.Equal("", ui(Function() player.URL))
    End Sub

    <Fact> Public Sub J11_clicking_the_seek_bar_or_dragging_its_thumb_moves_the_position()
        openalbum("Jazz")
        play("b.MP3")
        wait(Function() f.Ttientrinh1.maxvalue = 10)
        ' A click at half the bar's width seeks to half of 10 s.
        ui(Sub() raise(f.Ttientrinh1, "MouseClick", mouse(f.Ttientrinh1.Width \ 2, 5)))
        Assert.InRange(ui(Function() player.Ctlcontrols.currentPosition), 4.5, 5.5)
        Dim thumb As PictureBox = ui(Function() f.Ttientrinh1.conchay)
        ui(Sub()
               raise(thumb, "MouseDown", mouse(5, 5))
               ' The move is in thumb coordinates: shifting the pointer by 40 - thumb.Left brings
               ' a thumb that follows it to a left edge of 40.
               raise(thumb, "MouseMove", mouse(5 - thumb.Left + 40, 5))
               raise(thumb, "MouseUp", mouse(5, 5))
           End Sub)
        ' The position comes from the thumb's right edge: a 10 px thumb at 40 on a 200 px bar
        ' gives (40 + 10) / 200 * 10 = 2.5 s.
        Dim expected As Double = ui(Function() (thumb.Left + thumb.Width) / f.Ttientrinh1.Width * 10)
        Assert.InRange(ui(Function() player.Ctlcontrols.currentPosition), expected - 0.5, expected + 0.5)
        ' Dragged past the left edge, the thumb stops at the start.
        ui(Sub()
               raise(thumb, "MouseDown", mouse(5, 5))
               raise(thumb, "MouseMove", mouse(5 - f.Ttientrinh1.Width, 5))
               raise(thumb, "MouseUp", mouse(5, 5))
           End Sub)
        Assert.InRange(ui(Function() player.Ctlcontrols.currentPosition), 0, 0.5)
    End Sub

    <Fact> Public Sub J12_clicking_or_dragging_the_volume_bar_sets_the_volume()
        Dim bar As vcd2.tvolumn = ui(Function() f.Tvolumn1)
        Assert.Equal(ui(Function() player.settings.volume), ui(Function() CInt(bar.curentvalue)))
        ui(Sub() raise(bar, "MouseClick", mouse(bar.Width \ 4, 5)))
        Assert.InRange(ui(Function() player.settings.volume), 20, 30)
        ui(Sub()
               raise(bar.conchay, "MouseDown", mouse(2, 2))
               raise(bar.conchay, "MouseMove", mouse(2 + bar.Width \ 2, 2))
           End Sub)
        ' This is checked before MouseUp, so the volume follows the thumb during the drag; again
        ' the right edge counts, so an 8 px thumb at 50 on a 100 px bar gives 58.
        Dim expected As Integer = ui(Function() CInt((bar.conchay.Left + bar.conchay.Width) / bar.Width * 100))
        Assert.InRange(ui(Function() player.settings.volume), expected - 2, expected + 2)
        ui(Sub() raise(bar.conchay, "MouseUp", mouse(2, 2)))
        ' Dragged past the left edge, the thumb stops at the lowest volume.
        ui(Sub()
               raise(bar.conchay, "MouseDown", mouse(2, 2))
               raise(bar.conchay, "MouseMove", mouse(2 - bar.Width, 2))
               raise(bar.conchay, "MouseUp", mouse(2, 2))
           End Sub)
        Assert.InRange(ui(Function() player.settings.volume), 0, 1)
    End Sub

    <Fact> Public Sub J13_audio_shows_the_album_pictures_drifting_and_video_hides_them()
        openalbum("Jazz")
        play("b.MP3")
        Dim box As PictureBox = ui(Function() f.Manhinh.PictureBox1)
        Assert.True(ui(Function() box.Visible AndAlso f.Manhinh.Timeranhdong.Enabled))
        Dim shapes As New List(Of Boolean)
        For turn = 1 To 2
            ui(Sub()
                   ' One step from the edge, the next tick turns and shows the next picture.
                   box.Left = If(f.Manhinh.sangphai, f.Manhinh.Width - box.Width - 1, 1)
                   raise(f.Manhinh.Timeranhdong, "Tick")
                   Dim shown As Image = box.BackgroundImage
                   ' The box takes the shape of the picture it shows: tall for p1 (30 by 60), wide
                   ' for p2 (60 by 30).
                   Assert.Equal(shown.Height > shown.Width, box.Height > box.Width)
                   shapes.Add(box.Height > box.Width)
               End Sub)
        Next
        ' Each of the two turns must show a different picture.
        Assert.Equal(2, shapes.Distinct().Count())
        play("c.avi")
        ' A video hides the box and stops its timer.
        Assert.False(ui(Function() box.Visible OrElse f.Manhinh.Timeranhdong.Enabled))

        openalbum("Rock")
        ui(Sub()
               box.Left = 1
               f.Manhinh.sangphai = False
               raise(f.Manhinh.Timeranhdong, "Tick")
           End Sub)
        ' Rock has no picture folder, so a tick there shows the nenmh resource instead.
        Assert.Equal(Global.vcd2.My.Resources.nenmh.Size, ui(Function() box.BackgroundImage.Size))
    End Sub

    <Fact> Public Sub J14_full_screen_by_button_and_F5_and_the_control_row_follows_the_mouse()
        Dim windowed As Rectangle = ui(Function() f.Bounds)
        Dim screen As Rectangle = ui(Function() Windows.Forms.Screen.PrimaryScreen.Bounds)
        ui(Sub() click(f.cmd_full))
        ' Full screen takes the working area's width but the whole screen's height, from the top
        ' left corner.
        Assert.Equal(New Rectangle(0, 0, Windows.Forms.Screen.PrimaryScreen.WorkingArea.Width, screen.Height), ui(Function() f.Bounds))
        Assert.True(ui(Function() f.SplitContainer1.Panel2Collapsed))
        ' No event is raised here, so the program must find the real pointer itself: near the
        ' bottom the control row shows, and near the top it hides again.
        pointer(New Point(10, screen.Height - 10))
        wait(Function() f.TableLayoutPanel_dieukien.Visible)
        pointer(New Point(10, 10))
        wait(Function() Not f.TableLayoutPanel_dieukien.Visible)
        ui(Sub() click(f.cmd_full))
        Assert.Equal(windowed, ui(Function() f.Bounds))
        Assert.False(ui(Function() f.SplitContainer1.Panel2Collapsed))

        ' Held over several polls, F5 switches once.
        key(&HFFC2, Function() f.Bounds <> windowed, 500)
        Assert.Equal(0, ui(Function() f.Left))
        ' Pressed again after the release, the key brings back the bounds saved before.
        key(&HFFC2, Function() f.Bounds = windowed)
    End Sub

    <Fact> Public Sub J15_the_M_key_flips_mute()
        Dim muted As Boolean = ui(Function() player.settings.mute)
        ' Held over several polls, M flips it once.
        key(AscW("m"c), Function() player.settings.mute <> muted, 500)
    End Sub

    <Fact> Public Sub J16_the_title_bar_moves_the_window_and_the_grip_resizes_it()
        Dim bar As vcd2.movewindow = ui(Function() f.Movewindow_titlebar)
        Dim before As Rectangle = ui(Function() f.Bounds)
        Dim at As Point = ui(Function() bar.PointToScreen(New Point(20, 10)))
        Dim skin As Image = ui(Function() bar.BackgroundImage)
        ui(Sub() raise(bar, "MouseEnter"))
        Assert.NotSame(skin, ui(Function() bar.BackgroundImage))
        ' The real pointer and the event both move by (30, 20), so the window moves by that offset
        ' whichever one the program follows.
        pointer(at)
        ui(Sub() raise(bar, "MouseDown", mouse(20, 10)))
        pointer(at + New Size(30, 20))
        ui(Sub() raise(bar, "MouseMove", mouse(50, 30)))
        Assert.Equal(before.Location + New Size(30, 20), ui(Function() f.Location))

        ui(Sub()
               raise(f.Movewindow_size, "MouseDown", mouse(5, 5))
               ' The grip goes by event coordinates: from 5 to 45 widens the window by 40.
               raise(f.Movewindow_size, "MouseMove", mouse(45, 5))
           End Sub)
        Assert.Equal(before.Width + 40, ui(Function() f.Width))
        ' The rounded outline follows: its right edge is the new width, the splitter's gap is cut out.
        Dim outline As RectangleF = ui(Function() f.Region.GetBounds(f.CreateGraphics()))
        Assert.Equal(before.Width + 40, CInt(outline.Right))
        ui(Sub() f.SplitContainer1.SplitterDistance = 400)
        ' With the splitter at 400, x 403 falls in the cut gap and x 380 stays inside the outline.
        Assert.False(ui(Function() f.Region.IsVisible(403, 20)))
        Assert.True(ui(Function() f.Region.IsVisible(380, 20)))
        ' Restoring the bounds lets later tests start from the same window.
        ui(Sub() f.Bounds = before)
    End Sub

    <Fact> Public Sub J17_the_exit_button_ends_the_program()
        ' This test runs a process of its own, since ending the shared program would end every
        ' later test.
        launch(Path.Combine(folder, "exit"), Sub(started)
                                                 ' The window shows just after load.
                                                 Thread.Sleep(2000)
                                                 Assert.False(started.HasExited)
                                                 pointerclick(exitpoint)
                                                 Assert.True(started.WaitForExit(10000))
                                             End Sub)
    End Sub

    <Fact> Public Sub J18_clicking_the_screen_or_the_picture_opens_the_site()
        Dim opened As String = Path.Combine(folder, "opened")
        For Each target As Control In {ui(Function() CType(f.Manhinh, Control)), ui(Function() CType(f.Manhinh.PictureBox1, Control))}
            ' Deleting the file first makes waitfile wait for this target's own write, not the
            ' previous one's.
            File.Delete(opened)
            ui(Sub() click(target))
            ' start put a script named xdg-open first on PATH, and it writes its argument into the
            ' file opened.
            waitfile(opened)
            Assert.Equal("http://velretor.example", File.ReadAllText(opened).Trim())
        Next
    End Sub

    <Fact> Public Sub J19_calls_no_screen_makes()
        ' layduongdan_album returns the album's media folder and also sets the two shared paths
        ' checked next.
        Assert.Equal(music, ui(Function() album.layduongdan_album("Jazz")))
        Assert.Equal({music, pictures}, {vcd2.data.duongdan_baihat, vcd2.data.duongdan_anh})
        Dim missing = message(DialogResult.OK)
        ' An unknown name gives "", shows a message box and clears both shared paths.
        Assert.Equal("", ui(Function() album.layduongdan_album("No such album")))
        Assert.NotNull(missing())
        Assert.Equal({"", ""}, {vcd2.data.duongdan_baihat, vcd2.data.duongdan_anh})

        ui(Sub() vcd2.data.ghiduongdananh(pictures))
        Assert.Contains(pictures, File.ReadAllText("data.xml"))
        ' With duongdan_anh empty this reads the path saved in data.xml; once duongdan_anh is set,
        ' that value comes back instead, as music shows.
        Assert.Equal(pictures, ui(Function() vcd2.data.docduongdananh()))
        vcd2.data.duongdan_anh = music
        Assert.Equal(music, ui(Function() vcd2.data.docduongdananh()))
        vcd2.data.duongdan_anh = ""
        Dim list As New ListBox
        ' With duongdan_anh empty, the list is filled from the picture folder saved in data.xml.
        ui(Sub() vcd2.data.docdanhsachanh(list))
        Assert.Equal({"p1.jpg", "p2.BMP"}, items(list).Select(Function(p) Path.GetFileName(p)).OrderBy(Function(n) n, StringComparer.Ordinal))

        showtree(music)
        ui(Sub() tree.chonchiso(1))
        ' chonchiso selects the same index in both tree lists, and selectpath gives the path
        ' there.
        Assert.Equal({1, 1}, ui(Function() {tree.Listfiles.SelectedIndex, tree.Listpath.SelectedIndex}))
        Assert.Equal(items(tree.Listpath)(1), ui(Function() tree.selectpath()))
        Dim outside = message(DialogResult.OK)
        ' An index past the end shows a message and leaves the selection as it was.
        ui(Sub() tree.chonchiso(99))
        Assert.NotNull(outside())
        Assert.Equal(1, ui(Function() tree.Listfiles.SelectedIndex))
        ui(Sub() tree.Listpath.SelectedIndex = -1)
        ' With nothing selected, selectpath falls back to the first path; for an empty folder it
        ' gives "".
        Assert.Equal(items(tree.Listpath)(0), ui(Function() tree.selectpath()))
        showtree(empty)
        Assert.Equal("", ui(Function() tree.selectpath()))

        ui(Sub() f.Manhinh.hoatdong())
        Assert.True(ui(Function() f.Manhinh.Visible AndAlso f.Manhinh.trangthaimedia.Enabled AndAlso f.Manhinh.Timeranhdong.Enabled))
        ui(Sub() f.Manhinh.dunghoatdong())
        Assert.False(ui(Function() f.Manhinh.Visible OrElse f.Manhinh.trangthaimedia.Enabled OrElse f.Manhinh.Timeranhdong.Enabled))
        ' The screen is made visible again for later tests.
        ui(Sub() f.Manhinh.Visible = True)
    End Sub
End Class
