''' <summary>
''' A strip of round buttons (previous, play, pause, next, stop) that drives the player held by a
''' manhinh and walks the playlist in album_thumuc. The manhinh, album_thumuc and tientrinh
''' properties must all be set before any button or public method is used. Entries in listpath are
''' used as player URLs, and listfiles is kept at the same selected index. Play and pause swap
''' visibility so that only the one that applies shows. The control's shape is rebuilt as four
''' circles whenever its size changes.
''' </summary>
Public Class dieukhienmedia
    Private manhinh_ As manhinh
    Private album_thumuc_ As album_thumuc
    Private tientrinh_ As ttientrinh
    'Hàm nén trong suốt
    Private Sub nentrongsuot()
        Dim gp As New System.Drawing.Drawing2D.GraphicsPath
        ' Each button is a square a quarter of the control wide, less one pixel. For example,
        ' width 201 gives 201/4 - 1 = 49.25, which becomes 49, and the control's height is set to
        ' match.
        cmd_last.Width = Me.Width / 4 - 1
        cmd_play.Width = cmd_last.Width
        cmd_pause.Width = cmd_last.Width
        cmd_next.Width = cmd_last.Width
        cmd_stop.Width = cmd_last.Width
        Me.Height = cmd_last.Width
        cmd_last.Height = cmd_last.Width
        cmd_play.Height = cmd_last.Width
        cmd_pause.Height = cmd_last.Width
        cmd_next.Height = cmd_last.Width
        cmd_stop.Height = cmd_last.Width
        Dim gtr As Integer
        gtr = cmd_last.Width
        ' Four circles of diameter gtr sit side by side at x = 0, gtr, 2gtr and 3gtr, and this
        ' path is passed to dohoa.SetRegion to shape the control.
        gp.AddEllipse(0, 0, gtr, gtr)
        gp.AddEllipse(gtr * 1, 0, gtr, gtr)
        gp.AddEllipse(gtr * 2, 0, gtr, gtr)
        gp.AddEllipse(gtr * 3, 0, gtr, gtr)
        gp.CloseAllFigures()
        dohoa.SetRegion(Me, gp)
    End Sub
    'Sự kiện khi dừng media
    Public Sub userstop()
        ' Marks on manhinh that this stop was requested here, then stops playback and hides the
        ' player, the animation timer and the picture.
        manhinh_.userstop = True
        mstop()
        manhinh_.trangthaimedia.Enabled = False
        manhinh_.player.Hide()
        manhinh_.Timeranhdong.Enabled = False
        manhinh_.PictureBox1.Visible = False
    End Sub
    'Dừng media
    Public Sub mstop()
        manhinh_.player.Ctlcontrols.stop()
        ' Clearing the URL means the next play must set a URL again, which cmd_play_Click does
        ' from the selected listpath entry.
        manhinh_.player.URL = ""
        tientrinh_.curentvalue = 1
        cmd_play.Visible = True
        cmd_pause.Visible = False
    End Sub
    'Về file trước
    Public Sub mlast()
        If album_thumuc_.listpath.Items.Count <= 0 Then
            Exit Sub
        End If
        ' Wraps around: from index 0 (or -1 when nothing is selected), the selection goes to the
        ' last item. With 3 items, 0 becomes 2.
        If album_thumuc_.listpath.SelectedIndex > 0 Then
            album_thumuc_.listpath.SelectedIndex -= 1
        Else
            album_thumuc_.listpath.SelectedIndex = album_thumuc_.listpath.Items.Count - 1
        End If
        mstop()
        ' The new selection is loaded and started from the beginning, then listfiles is moved to
        ' the same index.
        manhinh_.player.URL = album_thumuc_.listpath.SelectedItem.ToString
        tientrinh_.setcurentvalue(1)
        mplay()
        album_thumuc_.listfiles.SelectedIndex = album_thumuc_.listpath.SelectedIndex
    End Sub
    'Tới file sau
    Public Sub mnext()
        ' An empty playlist stops everything instead of advancing.
        If album_thumuc_.listpath.Items.Count <= 0 Then
            userstop()
            Exit Sub
        End If
        ' Wraps to the start: with 3 items, index 2 goes to 0 and -1 goes to 0.
        If album_thumuc_.listpath.Items.Count - 1 > album_thumuc_.listpath.SelectedIndex Then
            album_thumuc_.listpath.SelectedIndex += 1
        Else
            album_thumuc_.listpath.SelectedIndex = 0
        End If
        mstop()
        manhinh_.player.URL = album_thumuc_.listpath.SelectedItem.ToString
        tientrinh_.setcurentvalue(1)
        mplay()
        album_thumuc_.listfiles.SelectedIndex = album_thumuc_.listpath.SelectedIndex
    End Sub
    'Chạy media
    Public Sub mplay()

        manhinh_.player.Ctlcontrols.play()
        manhinh_.trangthaimedia.Enabled = True
        manhinh_.player.Show()
        manhinh_.player.Width = manhinh.Width
        manhinh_.player.Height = manhinh.Height
        ' Audio files (.MP3, .WMA) show the picture box and run the animation timer, since they
        ' have no video; other files hide both.
        If (IO.Path.GetExtension(manhinh_.player.URL).ToUpper = ".MP3") Or (IO.Path.GetExtension(manhinh_.player.URL).ToUpper = ".WMA") Then
            manhinh_.Timeranhdong.Enabled = True
            manhinh_.PictureBox1.Visible = True
        Else
            manhinh_.Timeranhdong.Enabled = False
            manhinh_.PictureBox1.Visible = False
        End If
        ' The state is read after play(), so if the player stays stopped (for example, with an
        ' empty URL), the play button stays visible.
        If manhinh_.player.playState = WMPLib.WMPPlayState.wmppsStopped Then
            cmd_play.Visible = True
            cmd_pause.Visible = False
        Else
            cmd_play.Visible = False
            cmd_pause.Visible = True
            cmd_pause.Select()
        End If
    End Sub

    Public Property manhinh() As manhinh
        Get
            Return manhinh_
        End Get
        Set(ByVal value As manhinh)
            manhinh_ = value
        End Set
    End Property

    Public Property album_thumuc() As album_thumuc
        Get
            Return album_thumuc_
        End Get
        Set(ByVal value As album_thumuc)
            album_thumuc_ = value
        End Set
    End Property

    Public Property tientrinh() As ttientrinh
        Get
            Return tientrinh_
        End Get
        Set(ByVal value As ttientrinh)
            tientrinh_ = value
        End Set
    End Property

    Private Sub cmd_play_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_play.Click
        ' A paused file resumes where it stopped. Otherwise the selected entry is loaded and
        ' started, and with nothing selected nothing happens.
        If manhinh_.player.playState = WMPLib.WMPPlayState.wmppsPaused Then
            mplay()
        ElseIf album_thumuc_.listpath.SelectedIndex >= 0 Then
            manhinh_.player.URL = album_thumuc_.listpath.SelectedItem.ToString
            mplay()
        End If
        ' If playback did not start, the progress is reset to 0 and play stays shown.
        If manhinh_.player.playState = WMPLib.WMPPlayState.wmppsStopped Then
            manhinh_.tientrinh.curentvalue = 0
            cmd_pause.Visible = False
            cmd_play.Visible = True
        End If
    End Sub


    Private Sub cmd_stop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_stop.Click
        userstop()
        manhinh_.tientrinh.curentvalue = 0
    End Sub

    Private Sub cmd_tamdung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_pause.Click
        ' Acts as a toggle: any state other than playing calls mplay.
        If manhinh_.player.playState = WMPLib.WMPPlayState.wmppsPlaying Then
            manhinh_.player.Ctlcontrols.pause()
            manhinh_.Timeranhdong.Enabled = False
            cmd_pause.Visible = False
            cmd_play.Visible = True
            cmd_play.Select()
        Else
            mplay()
        End If
    End Sub

    Private Sub cmd_tien_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_next.Click
        ' mnext calls mstop again itself, so this first stop only repeats that reset.
        mstop()
        mnext()
    End Sub

    Private Sub cmd_lui_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_last.Click
        mlast()
    End Sub

    Private Sub dieukhienmedia_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' The shape is recomputed on SizeChanged, Resize and Validated, so the region always
        ' matches the current size.
        nentrongsuot()
    End Sub


    Private Sub dieukhienmedia_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Validated
        nentrongsuot()
    End Sub


    Private Sub dieukhienmedia_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        nentrongsuot()
    End Sub

    Private Sub cmd_play_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_play.Load

    End Sub
End Class
