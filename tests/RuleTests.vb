Imports System.Threading
Imports WMPLib

''' <summary>The rules, branches and error paths that the jobs rest on.</summary>
Public Class RuleTests
    ''' <summary>
    ''' xUnit builds a new instance for every Fact, so this runs before each test: it starts the
    ''' program and then, on the UI thread, clicks Picturebutton2 if the tree is showing and presses
    ''' stop, so that every test begins from the same screen.
    ''' </summary>
    Public Sub New()
        Program.start()
        ui(Sub()
               If tree.Visible Then click(tree.Picturebutton2)
               click(f.Dieukhienmedia1.cmd_stop)
           End Sub)
    End Sub

    <Fact> Public Sub Album_rules_reject_an_empty_or_used_name_when_adding_keep_it_when_editing_and_ignore_unknown_deletes()
        showtree(music)
        Dim said As New List(Of String)
        Dim stayed As New List(Of Boolean)
        Dim making As IAsyncResult = f.BeginInvoke(New Action(Sub() click(tree.Picturebutton1)))
        ' The empty name and "Jazz" must each be refused: after each one the dialog is expected to
        ' stay visible and show a message, and the two messages must differ. "Jazz" is refused
        ' because it already exists as an album.
        For Each name In {"", "Jazz"}
            Dim text = message(DialogResult.OK)
            answer("taoalbum", Sub(dialog As vcd2.taoalbum)
                                   dialog.tbox_tenalbum.Text = name
                                   dialog.cmdbt_OK.PerformClick()
                               End Sub)
            ' This polls every 20 ms, for at most 20 seconds, until a message has been captured,
            ' so a slow UI does not record Nothing too early.
            Dim until As Date = Now.AddSeconds(20)
            While text() Is Nothing AndAlso Now < until
                Thread.Sleep(20)
            End While
            said.Add(text())
            ' The pause gives a dialog that wrongly closed time to disappear before its visibility
            ' is checked.
            Thread.Sleep(300)
            stayed.Add(Application.OpenForms.OfType(Of vcd2.taoalbum).Any(Function(d) d.Visible))
        Next
        answer("taoalbum", Sub(dialog As vcd2.taoalbum) dialog.cmdbt_cancel.PerformClick())
        Assert.True(making.AsyncWaitHandle.WaitOne(20000))
        Assert.Equal({True, True}, stayed)
        Assert.Equal(2, said.Where(Function(t) t IsNot Nothing).Distinct().Count())
        ' The refused duplicate must not be saved, so data.xml still holds exactly one albumname
        ' element equal to "Jazz".
        Assert.Single(XDocument.Load("data.xml").Descendants("albumname").Where(Function(n) n.Value = "Jazz"))

        ' Editing is checked next: pressing OK with the name unchanged must be accepted. The
        ' dialog's DialogResult becomes OK even though "Jazz" is in use.
        ui(Sub() click(tree.Picturebutton2))
        Dim result As DialogResult
        answer("taoalbum", Sub(dialog As vcd2.taoalbum) dialog.cmdbt_OK.PerformClick())
        ui(Sub()
               click(row("Jazz").edit)
               result = CType(Global.vcd2.My.MyProject.Forms.taoalbum, Form).DialogResult
           End Sub)
        Assert.Equal(DialogResult.OK, result)

        ' Deleting whatever the lookup returns for an unknown name must leave the album row count
        ' exactly as it was.
        Dim count As Integer = ui(Function() vcd2.data.thisdataset.Tables("album").Rows.Count)
        ui(Sub() vcd2.data.xoaalbum(vcd2.data.timalbum("No such album")))
        Assert.Equal(count, ui(Function() vcd2.data.thisdataset.Tables("album").Rows.Count))
    End Sub

    <Fact> Public Sub Make_album_refuses_with_no_folder_selected_or_no_media_in_it()
        Dim said As New List(Of String)
        For Each chosen In {Nothing, empty}
            ui(Sub()
                   click(album.Picturebutton3)
                   tree.Treefiles.SelectedNode = If(chosen Is Nothing, Nothing, node(chosen))
               End Sub)
            Dim text = message(DialogResult.OK)
            ui(Sub() click(tree.Picturebutton1))
            said.Add(text())
        Next
        Assert.Equal(2, said.Where(Function(t) t IsNot Nothing).Distinct().Count())
    End Sub

    <Fact> Public Sub Next_and_previous_wrap_at_both_ends_and_play_needs_a_selection()
        ui(Sub() click(row("Jazz").nen))
        Dim dk As vcd2.dieukhienmedia = ui(Function() f.Dieukhienmedia1)
        ui(Sub()
               ' Starting on index 2, next wraps to 0 and last then wraps back to 2. Both lists
               ' must move together and the player must load the path at index 2.
               album.Listfilespath.SelectedIndex = 2
               click(dk.cmd_next)
           End Sub)
        Assert.Equal({0, 0}, ui(Function() {album.Listfilespath.SelectedIndex, album.listfilesname.SelectedIndex}))
        ui(Sub() click(dk.cmd_last))
        Assert.Equal({2, 2}, ui(Function() {album.Listfilespath.SelectedIndex, album.listfilesname.SelectedIndex}))
        Assert.Equal(items(album.Listfilespath)(2), ui(Function() player.URL))

        ui(Sub()
               click(dk.cmd_stop)
               ' With no selection, play must leave the player stopped with an empty URL.
               album.Listfilespath.SelectedIndex = -1
               click(dk.cmd_play)
           End Sub)
        Assert.Equal(WMPPlayState.wmppsStopped, ui(Function() player.playState))
        Assert.Equal("", ui(Function() player.URL))

        ' With no tracks at all, next stops everything.
        ui(Sub()
               click(row("Rock").nen)
               click(dk.cmd_next)
           End Sub)
        Assert.False(ui(Function() f.Manhinh.trangthaimedia.Enabled OrElse player.Visible))
    End Sub

    <Fact> Public Sub Bars_keep_their_values_in_range()
        ' Both bar types are driven late-bound through Object and must follow the same rules. A
        ' maxvalue of 0 is refused and stays 100. curentvalue stays 1.0 after both 0.5 and 101,
        ' but takes 60. A minvalue of 101 is refused and stays 0.
        For Each bar As Object In ui(Function() New Object() {New vcd2.ttientrinh, New vcd2.tvolumn})
            ui(Sub()
                   bar.maxvalue = 0
                   Assert.Equal(100.0, bar.maxvalue)
                   bar.curentvalue = 0.5
                   Assert.Equal(1.0, bar.curentvalue)
                   bar.curentvalue = 101
                   Assert.Equal(1.0, bar.curentvalue)
                   bar.curentvalue = 60
                   Assert.Equal(60.0, bar.curentvalue)
                   bar.minvalue = 101
                   Assert.Equal(0.0, bar.minvalue)
               End Sub)
        Next
    End Sub

    <Fact> Public Sub A_round_button_pressed_and_released_is_back_in_its_place_and_size()
        ui(Sub()
               ' Pressing and releasing at (5,5) must leave Bounds exactly at 0,11,60,95.
               Dim button As New vcd2.picturebutton With {.cathinhtron = True, .Bounds = New Rectangle(0, 11, 60, 95)}
               raise(button, "MouseDown", mouse(5, 5))
               raise(button, "MouseUp", mouse(5, 5))
               Assert.Equal(New Rectangle(0, 11, 60, 95), button.Bounds)
           End Sub)
    End Sub

    <Fact> Public Sub File_filters_take_their_extensions_in_any_case()
        showtree(mixed)
        ' Sorting by Val of the leading number makes the check independent of list order, and
        ' "10.BMP" sorts after "9.jpg". The tree lists 5.mp4, but the album song list below is
        ' expected without it.
        Assert.Equal({"1.dat", "2.Mp3", "3.AVI", "4.wma", "5.mp4", "6.WMV", "7.mpg"}, ui(Function() items(tree.Listfiles)).OrderBy(Function(n) Val(n)))
        ui(Sub()
               click(tree.Picturebutton2)
               row("Rock").docdanhsachbaihat(mixed)
               row("Rock").docdanhsachanh(mixed)
           End Sub)
        Assert.Equal({"1.dat", "2.Mp3", "3.AVI", "4.wma", "6.WMV", "7.mpg"}, ui(Function() items(album.listfilesname)).OrderBy(Function(n) Val(n)))
        Assert.Equal({"9.jpg", "10.BMP"}, ui(Function() items(album.Listpicturepath)).Select(Function(p) Path.GetFileName(p)).OrderBy(Function(n) Val(n)))
    End Sub

    <Fact> Public Sub Slideshow_steps_through_the_pictures_and_stays_on_the_last()
        ui(Sub() click(row("Jazz").nen))
        Dim steps As New List(Of Integer)
        ui(Sub()
               f.Manhinh.PictureBox1.Visible = True
               album.Listpicturepath.SelectedIndex = -1
               ' Starting from no selection, the three -1 steps give 0, 1, 1: the second picture
               ' is the last, so selection stays there. A final 0 returns to the first picture.
               For Each index In {-1, -1, -1, 0}
                   f.Manhinh.doianh(index)
                   steps.Add(album.Listpicturepath.SelectedIndex)
               Next
           End Sub)
        Assert.Equal({0, 1, 1, 0}, steps)
    End Sub

    <Fact> Public Sub Keys_are_ignored_while_the_album_dialog_is_over_the_window()
        Dim muted As Boolean = ui(Function() player.settings.mute)
        ' The edit is posted with BeginInvoke so the test can press keys while the dialog is open.
        ' A TimeoutException from key is taken as proof that mute never changed. After the dialog
        ' is cancelled, the same key must toggle mute.
        Dim editing As IAsyncResult = f.BeginInvoke(New Action(Sub() click(row("Jazz").edit)))
        wait(Function() Application.OpenForms.OfType(Of vcd2.taoalbum).Any(Function(d) d.Visible))
        Dim held As Exception = Record.Exception(Sub() key(AscW("m"c), Function() player.settings.mute <> muted))
        answer("taoalbum", Sub(dialog As vcd2.taoalbum) dialog.cmdbt_cancel.PerformClick())
        Assert.True(editing.AsyncWaitHandle.WaitOne(20000))
        Assert.IsType(Of TimeoutException)(held)
        key(AscW("m"c), Function() player.settings.mute <> muted)
    End Sub
End Class
