' Shows an album slideshow over a Windows Media Player control and keeps a progress display and a
' media controller in step with playback. Callers set album_thumuc, which supplies the picture and
' path lists, and also tientrinh and dieukhienmedia, before calling hoatdong; dunghoatdong undoes
' that. One timer slides PictureBox1 back and forth across the control and loads the next picture
' each time it reaches an edge. A second timer polls the player, feeds duration and position to
' tientrinh, and asks dieukhienmedia for the next track when playback ends. The userstop flag
' tells a deliberate stop apart from a track ending.
Imports AxWMPLib
Imports System.Windows.Forms

Public Class manhinh

    Private tientrinh_ As ttientrinh
    ''' <summary>
    ''' Slide direction: False moves the picture left and True moves it right. Timeranhdong_Tick
    ''' flips it at each edge.
    ''' </summary>
    Public sangphai As Boolean
    ''' <summary>
    ''' Every poll tick resets this to False, so setting it blocks auto-advance for at most one
    ''' tick.
    ''' </summary>
    Public userstop As Boolean = False
    Public isfull As Boolean = False
    Private dieukhien_ As dieukhienmedia
    ''' <summary>
    ''' Cached from album_thumuc when that property is set and again whenever PictureBox1 becomes
    ''' visible. All picture lookups in doianh read this list.
    ''' </summary>
    Private Listpicture As ListBox
    Private Listplaypath As ListBox
    Private dtset_ As DataSet
    Private album_thumuc_ As album_thumuc

    Public Property tientrinh() As ttientrinh
        Get
            Return tientrinh_
        End Get
        Set(ByVal value As ttientrinh)
            tientrinh_ = value
        End Set
    End Property

    Public Property dieukhienmedia() As dieukhienmedia
        Get
            Return dieukhien_
        End Get
        Set(ByVal value As dieukhienmedia)
            dieukhien_ = value

        End Set
    End Property

    Public Property dtset() As DataSet
        Get
            Return dtset_
        End Get
        Set(ByVal value As DataSet)
            dtset_ = value

        End Set
    End Property

    Public Property album_thumuc() As album_thumuc
        Get
            Return album_thumuc_
        End Get
        Set(ByVal value As album_thumuc)
            album_thumuc_ = value
            ' The album must be non-null here. The lists are ListBox references, so later changes
            ' to the album's lists show up through these fields.
            Listpicture = album_thumuc_.listpicture
            Listplaypath = album_thumuc_.listpath
        End Set
    End Property

    ''' <summary>
    ''' Only the order of w and h matters: it picks a portrait or a landscape frame, and the size
    ''' comes from the control height. For Height 500, maxh = 400 and Top = 50. Portrait gives width
    ''' 400 - (400 - 280) = 280, and landscape gives 400 + (400 - 264) = 536.
    ''' </summary>
    Private Sub doikichthuocanh(ByVal w As Integer, ByVal h As Integer)
        Dim maxh As Integer = Me.Height / 10 * 8
        PictureBox1.Top = Me.Height / 10
        If h > w Then
            PictureBox1.Height = maxh
            PictureBox1.Width = maxh - (maxh - maxh / 100 * 70)
        Else
            PictureBox1.Height = maxh
            PictureBox1.Width = maxh + (maxh - maxh / 100 * 66)
        End If
    End Sub

   
    ''' <summary>
    ''' Passing a valid index shows that item. Passing -1, as the slide timer does, advances one
    ''' item, or reloads the last item if the selection is already at the end.
    ''' </summary>
    Public Sub doianh(ByVal index As Integer)
        ' The picture shown before is released as each one replaces it.
        If Listpicture.Items.Count = 0 Then
            ' With an empty list the fallback background is set, and the load below then fails and
            ' returns, so the fallback stays.
            If PictureBox1.BackgroundImage IsNot Nothing Then PictureBox1.BackgroundImage.Dispose()
            PictureBox1.BackgroundImage = My.Resources.nenmh
        End If
        ' The selection is set one before the target because the branch below adds one. For index
        ' 0, the selection goes to -1 and then to 0. The last index is excluded by the "Count - 1"
        ' bound.
        If index < Listpicture.Items.Count - 1 And index >= 0 Then
            Listpicture.SelectedIndex = index - 1
        End If

        Dim img As Image
        ' The selection only advances while it is before the last item. Otherwise the current item
        ' is loaded again.
        If Listpicture.SelectedIndex < Listpicture.Items.Count - 1 Then
            Listpicture.SelectedIndex += 1
            Try
                img = Image.FromFile(Listpicture.SelectedItem.ToString)
            Catch ex As Exception
                ' If a file fails to load, the method returns here, leaving the previous picture
                ' and size in place.
                Return
            End Try
        Else
            Try
                img = Image.FromFile(Listpicture.SelectedItem.ToString)
            Catch ex As Exception
                Return
            End Try
        End If
        Me.doikichthuocanh(img.Size.Width, img.Size.Height)
        If PictureBox1.BackgroundImage IsNot Nothing Then PictureBox1.BackgroundImage.Dispose()
        PictureBox1.BackgroundImage = img
    End Sub

   


    Private Sub trangthaimedia_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles trangthaimedia.Tick
        ' Duration and position are copied only while the player is playing, so the progress
        ' display holds its last values when paused.
        If player.playState = WMPLib.WMPPlayState.wmppsPlaying Then
            tientrinh_.maxvalue = player.currentMedia.duration
            tientrinh_.curentvalue = player.Ctlcontrols.currentPosition
        End If

        ' An ended or stopped player triggers mnext unless userstop was set since the previous
        ' tick, in which case the controller is told to stop instead.
        If player.playState = WMPLib.WMPPlayState.wmppsMediaEnded Or player.playState = WMPLib.WMPPlayState.wmppsStopped Then
            If userstop = False Then
                Me.dieukhienmedia.mnext()
            Else
                Me.dieukhienmedia.mstop()
            End If
        End If
        userstop = False
    End Sub

    Private Sub Timeranhdong_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timeranhdong.Tick
        PictureBox1.Visible = True
        ' The picture moves one pixel per tick. Touching the left edge or the right edge reverses
        ' the direction and loads the next picture.
        If sangphai = False Then
            PictureBox1.Left = PictureBox1.Left - 1
            If PictureBox1.Left <= 0 Then
                sangphai = True
                Me.doianh(-1)
            End If
        Else
            PictureBox1.Left = PictureBox1.Left + 1
            If PictureBox1.Left + PictureBox1.Width >= Me.Width Then
                sangphai = False
                Me.doianh(-1)
            End If
        End If
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        motrangweb()
    End Sub

    Private Sub manhinh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click
        motrangweb()
    End Sub

    ''' <summary>
    ''' Mono's shell execute finds xdg-open for a link but does not run it, so there the link is
    ''' handed to xdg-open itself.
    ''' </summary>
    Private Sub motrangweb()
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            Process.Start("xdg-open", "http://velretor.example")
        Else
            Process.Start("http://velretor.example")
        End If
    End Sub

    Private Sub manhinh_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub manhinh_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Passes the box's current size so the frame keeps its orientation while being rescaled to
        ' the new height.
        doikichthuocanh(PictureBox1.Width, PictureBox1.Height)
    End Sub

    Private Sub player_ClickEvent(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_ClickEvent) Handles player.ClickEvent
        ' The media controls are toggled only when the hosting form is named "fmanhinhto".
        If Me.FindForm.Name = "fmanhinhto" Then
            dieukhien_.Visible = Not dieukhien_.Visible
        End If
    End Sub

    Private Sub PictureBox1_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.VisibleChanged
        If PictureBox1.Visible = True Then
            ' Re-reads the lists so that doianh sees the album's current lists. album_thumuc must
            ' already be set before the box is shown.
            Listpicture = album_thumuc_.listpicture
            Listplaypath = album_thumuc_.listpath
        End If
    End Sub

    Public Sub hoatdong()
        userstop = False
        PictureBox1.Visible = True
        Timeranhdong.Enabled = True
        trangthaimedia.Enabled = True
        player.Visible = True
        Me.Visible = True
        
    End Sub

    Public Sub dunghoatdong()
        Me.Visible = False
        ' Setting userstop and disabling the poll timer before mstop keeps the resulting stop from
        ' being handled as a track ending that calls mnext.
        userstop = True
        trangthaimedia.Enabled = False
        Me.dieukhienmedia.mstop()
        PictureBox1.Visible = False
        Timeranhdong.Enabled = False
        player.Visible = False
        Me.Visible = False
    End Sub

    Private Sub Listplaypath_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Mirrors the path selection into the album's file list by index. With an empty file list
        ' it sets userstop instead.
        If album_thumuc_.listfiles.Items.Count > 0 Then
            album_thumuc_.listfiles.SelectedIndex = Listplaypath.SelectedIndex
        Else
            userstop = True
        End If

        
    End Sub

    Private Sub player_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles player.Enter

    End Sub
End Class
