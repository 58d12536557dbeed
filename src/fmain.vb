''' <summary>
''' Main window that draws itself as two rounded panes joined by a narrow strip at the splitter, and
''' switches between that shape and a borderless full-screen layout. The outline is rebuilt from the
''' splitter position and form size on load, on resize, when the splitter moves and when leaving
''' full screen. A timer polls F5 and M while the form is active: F5 switches full screen the same
''' way the full-screen button does, and M flips mute on the player. The fullmh flag keeps
''' daymanhinh and tralaimanhinh strictly alternating, which their Panel2 collapse toggles rely on.
''' In full screen the same timer shows the control panel when the pointer nears the bottom of the
''' screen.
''' </summary>
Public Class fmain
    ''' <summary>
    ''' True while in full screen; it changes only after daymanhinh or tralaimanhinh returns.
    ''' </summary>
    Dim fullmh As Boolean = False
    Dim fmanhinh As manhinh
    ''' <summary>
    ''' Window bounds saved by daymanhinh and put back by tralaimanhinh; they hold real values only
    ''' after the first switch to full screen.
    ''' </summary>
    Dim left_cu, top_cu, width_cu, height_cu As Integer
    ''' <summary>
    ''' Returns a key's state whichever window has focus, which is why the timer also checks
    ''' chodungphim.
    ''' </summary>
    Public Declare Function GetAsyncKeyState Lib "user32" (ByVal vkey As Integer) As Integer
    Public Const WM_NCLEFTBUTTONDOWN As Integer = &HA1
    Public Const WM_LBUTTONDOWN As Integer = &H201
    Public Const WM_NCHITTEST As Long = &H84
    Public Const HTTOPRIGHT As Integer = 14
    Public Const HTCAPTION = 2
    Public Const HTCLIENT = 1
    ''' <summary>
    ''' Set by Activated and cleared by Deactivate; the timer does nothing while it is False.
    ''' </summary>
    Public chodungphim As Boolean = True
    ' F5 and M as the last poll found them, so a held key counts once.
    Dim f5_cu, m_cu As Boolean
    Private Sub Movewindow1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Movewindow_titlebar.MouseEnter
        ' MouseLeave puts the normal title bar image back.
        Movewindow_titlebar.BackgroundImage = My.Resources.tieude2
    End Sub

    Private Sub Movewindow1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Movewindow_titlebar.MouseLeave
        Movewindow_titlebar.BackgroundImage = My.Resources.tieude
    End Sub

#Region "TAO HINH DANG MANH HINH"
    Private Sub fmain_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        chodungphim = True

    End Sub

    Private Sub fmain_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate
        chodungphim = False
    End Sub

    ''' <summary>
    ''' Builds the outline clockwise from the top-left corner, using w, the splitter distance. For
    ''' example, with w = 200 and Width = 800, it makes a left pane from x 0 to 200, a right pane
    ''' from x 207 to 800, and a 7 px bridge between them that spans only y = 50 to Height - 50.
    ''' </summary>
    Private Sub votroncanh()
        Dim goidcl As New Drawing2D.GraphicsPath
        Dim w As Integer = Me.SplitContainer1.SplitterDistance

        ' Each corner is a three-point curve through a point 3 px in from both edges, which rounds
        ' it over about 10 px.
        goidcl.AddCurve(New Point() {New Point(0, 10), New Point(3, 3), New Point(10, 0)})
        goidcl.AddLine(New Point(10, 0), New Point(w - 10, 0))                                      'trên trái
        goidcl.AddCurve(New Point() {New Point(w - 10, 0), New Point(w - 3, 3), New Point(w, 10)})  'gócphải 1
        goidcl.AddLine(New Point(w, 10), New Point(w, 50))                                          ' phải 1
        goidcl.AddLine(New Point(w, 50), New Point(w + 7, 50))                                      ' phải 2
        goidcl.AddLine(New Point(w + 7, 50), New Point(w + 7, 10))                                  ' trái 2
        goidcl.AddCurve(New Point() {New Point(w + 7, 10), New Point(w + 10, 3), New Point(w + 17, 0)})   'góctrái 2
        goidcl.AddLine(New Point(w + 17, 0), New Point(Me.Width - 10, 0))                            'trên phải
        goidcl.AddCurve(New Point() {New Point(Me.Width - 10, 0), New Point(Me.Width - 3, 3), New Point(Me.Width, 10)})   'góc phải 1
        goidcl.AddLine(New Point(Me.Width, 10), New Point(Me.Width, Me.Height - 10))              'phải
        goidcl.AddCurve(New Point() {New Point(Me.Width, Me.Height - 10), New Point(Me.Width - 3, Me.Height - 3), New Point(Me.Width - 10, Me.Height)})
        goidcl.AddLine(New Point(Me.Width - 10, Me.Height), New Point(w + 17, Me.Height))
        goidcl.AddCurve(New Point() {New Point(w + 17, Me.Height), New Point(w + 10, Me.Height - 3), New Point(w + 7, Me.Height - 10)}) 'gócphải dưới 2
        goidcl.AddLine(New Point(w + 7, Me.Height - 10), New Point(w + 7, Me.Height - 50))            'phải 2
        goidcl.AddLine(New Point(w + 7, Me.Height - 50), New Point(w, Me.Height - 50))                'phải 1
        goidcl.AddLine(New Point(w, Me.Height - 50), New Point(w, Me.Height - 10))                     ' trái 1
        goidcl.AddCurve(New Point() {New Point(w, Me.Height - 10), New Point(w - 3, Me.Height - 3), New Point(w - 10, Me.Height)}) 'gócphải dưới 1
        goidcl.AddLine(New Point(w - 10, Me.Height), New Point(10, Me.Height))                        'dưới trái
        goidcl.AddCurve(New Point() {New Point(10, Me.Height), New Point(3, Me.Height - 3), New Point(0, Me.Height - 10)}) 'góctráidưới
        goidcl.AddLine(New Point(0, Me.Height - 10), New Point(0, 3))                                  'trái
        goidcl.CloseAllFigures()
        ' The closed path goes to dohoa.SetRegion together with the form.
        dohoa.SetRegion(Me, goidcl)
    End Sub
#End Region

#Region "CHE DO FULL MAN HINH"
    ''' <summary>
    ''' Makes all changes while the form is hidden, after saving the windowed bounds for
    ''' tralaimanhinh.
    ''' </summary>
    Private Sub daymanhinh()
        Me.Hide()
        Me.TopMost = True
        left_cu = Me.Left
        top_cu = Me.Top
        width_cu = Me.Width
        height_cu = Me.Height
        Me.Left = 0
        Me.Top = 0
        Me.Width = My.Computer.Screen.WorkingArea.Width
        ' Width comes from the working area but height from the full screen bounds.
        Me.Height = My.Computer.Screen.Bounds.Height
        Dim pthuc As New Drawing2D.GraphicsPath
        pthuc.AddLine(New Point(0, 0), New Point(Me.Width, 0))
        pthuc.AddLine(New Point(Me.Width, 0), New Point(Me.Width, Me.Height))
        pthuc.AddLine(New Point(Me.Width, Me.Height), New Point(0, Me.Height))
        pthuc.AddLine(New Point(0, Me.Height), New Point(0, 0))
        pthuc.CloseAllFigures()
        ' Setting Width and Height above raises Resize, which rebuilds the rounded outline; this
        ' rectangle is assigned afterwards, so it replaces that outline.
        Me.Region = New Region(pthuc)
        ' This flips the value rather than setting it, so it is correct only while fullmh keeps
        ' this call and tralaimanhinh alternating.
        Me.SplitContainer1.Panel2Collapsed = Not Me.SplitContainer1.Panel2Collapsed
        ' Zeroing the outer columns and the top and bottom rows removes the margins around the
        ' content; row 3 keeps 3 px.
        Me.TableLayoutPanel2.ColumnStyles(0).Width = 0
        Me.TableLayoutPanel2.ColumnStyles(2).Width = 0
        Me.TableLayoutPanel2.RowStyles(0).Height = 0
        Me.TableLayoutPanel2.RowStyles(2).Height = 0
        Me.TableLayoutPanel2.RowStyles(3).Height = 3
        Me.TableLayoutPanel_dieukien.Visible = False
        Me.Movewindow_titlebar.Visible = False
        Me.Show()
    End Sub

    Private Sub tralaimanhinh()
        Me.Hide()
        Me.Left = left_cu
        Me.Top = top_cu
        Me.Width = width_cu
        Me.Height = height_cu
        Me.SplitContainer1.Panel2Collapsed = Not Me.SplitContainer1.Panel2Collapsed
        ' These sizes are fixed values, not saved ones, so any change to TableLayoutPanel2's
        ' design sizes must be repeated here.
        Me.TableLayoutPanel2.ColumnStyles(0).Width = 14
        Me.TableLayoutPanel2.ColumnStyles(2).Width = 14
        Me.TableLayoutPanel2.RowStyles(0).Height = 30
        Me.TableLayoutPanel2.RowStyles(2).Height = 71
        Me.TableLayoutPanel2.RowStyles(3).Height = 12
        Me.TableLayoutPanel_dieukien.Visible = True
        Me.Movewindow_titlebar.Visible = True
        ' Rebuilt after the splitter panel returns and the layout is restored, so the gap between
        ' the panes matches the current splitter position.
        votroncanh()
        Me.TopMost = False
        Me.Show()
    End Sub
#End Region

    Private Sub fmain_ImeModeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ImeModeChanged

    End Sub

    Private Sub fmain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        votroncanh()
        ' DataSet1 is stored in data.thisdataset before data.docdulieu is called with it.
        data.thisdataset = Me.DataSet1
        data.docdulieu(Me.DataSet1)
    End Sub

    Private Sub kiemtraphim_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kiemtraphim.Tick

        ' Polling only runs while this window is active, so keys pressed in other programs are
        ' ignored. A window disabled under its own modal dialog is not active either: Mono raises
        ' no Deactivate for it.
        If Me.chodungphim = False Or Me.Enabled = False Then Exit Sub
        ' GetAsyncKeyState is polled for F5 and M, and any nonzero return counts as down. A key
        ' acts once, at the first poll that finds it down.
        Dim f5 As Boolean = GetAsyncKeyState(Keys.F5)
        ' With f5_cu True, a held F5 does nothing, so the mode switches once per press. It
        ' switches the same way cmd_full_Click does.
        If f5 And Not f5_cu Then
            If Me.fullmh = False Then
                daymanhinh()
                Me.fullmh = True
            Else
                tralaimanhinh()
                fullmh = False
            End If

        End If
        f5_cu = f5

        Dim m As Boolean = GetAsyncKeyState(Keys.M)
        If m And Not m_cu Then
            ' Mute is flipped only while the form is visible.
            If Me.Visible = True Then
                Me.Manhinh.player.settings.mute = Not Me.Manhinh.player.settings.mute
            End If
        End If
        m_cu = m

        If Me.fullmh = True Then
            'hiem thi panel dieu kien
            If MousePosition.Y >= My.Computer.Screen.Bounds.Height - 90 And Me.TableLayoutPanel_dieukien.Visible = False Then
                Me.TableLayoutPanel2.RowStyles(2).Height = 71
                Me.TableLayoutPanel_dieukien.Visible = True
            ElseIf MousePosition.Y < My.Computer.Screen.Bounds.Height - 91 And Me.TableLayoutPanel_dieukien.Visible = True Then
                Me.TableLayoutPanel2.RowStyles(2).Height = 0
                Me.TableLayoutPanel_dieukien.Visible = False
            End If

        End If

    End Sub

    ''' <summary>
    ''' End stops the program at once, without the usual form-closing events.
    ''' </summary>
    Private Sub cmd_off_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picturebutton1.Click
        End
    End Sub

    Private Sub fmain_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize

        ' Every size change, including those made by the full-screen switches, rebuilds the
        ' outline.
        votroncanh()
    End Sub

    Private Sub fmain_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Runs once the form is first displayed, after Load has finished.
        Me.Album_thumuc1.Album1.docdanhsach_album()
    End Sub

    Private Sub SplitContainer1_SplitterMoved(ByVal sender As System.Object, ByVal e As System.Windows.Forms.SplitterEventArgs) Handles SplitContainer1.SplitterMoved
        ' The gap between the panes sits at the splitter, so the outline must follow it.
        votroncanh()
    End Sub

    Private Sub Album_thumuc1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Album_thumuc1.Load

    End Sub

 
    Private Sub cmd_full_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_full.Click
        ' fullmh is updated only after the switch completes.
        If Me.fullmh = False Then
            daymanhinh()
            Me.fullmh = True
        Else
            tralaimanhinh()
            fullmh = False
        End If
    End Sub
End Class
