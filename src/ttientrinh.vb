''' <summary>
''' A seek bar for the player held by manhinh. A thumb, conchay, slides inside the control, and its
''' right edge marks the value. Paint fills the bar up to the thumb's centre with a cropped copy of
''' PictureBox1's image. curentvalue turns a value into a thumb position by scaling through ptvt,
''' and clicks and thumb releases turn the pixel position back into a value and set the player's
''' currentPosition. The dragging flag, set by MouseDown and cleared on release or at either end,
''' stops curentvalue from moving the thumb out from under the cursor.
''' </summary>
Public Class ttientrinh
    ''' <summary>
    ''' Scale between pixels and values: 100 until SizeChanged sets it to the width minus 2, so one
    ''' unit is about one pixel.
    ''' </summary>
    Private ptvt As Integer = 100 'phan tram volumn
    Private max_ As Double = 100
    Private min_ As Double = 0
    Private curent_ As Double = 1
    Dim dragging As Boolean
    Dim clickx As Integer
    ''' <summary>
    ''' Must be assigned before any click or thumb release, since those handlers read its player
    ''' directly.
    ''' </summary>
    Dim manhinh_ As manhinh
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        dragging = False
        conchay.Height = Me.Height

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private Sub ttientrinh_DockChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DockChanged
        ' Keeps the thumb a square as tall as the bar.
        conchay.Height = Me.Height
        conchay.Width = conchay.Height
        Me.Invalidate()
    End Sub

    Private Sub conchay_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles conchay.MouseEnter
        ' Hovering the thumb switches both bar and thumb to the second image pair; leaving
        ' restores the first pair.
        Me.BackgroundImage = My.Resources.nentruot2
        conchay.BackgroundImage = My.Resources.contruot2
        Me.Invalidate()
    End Sub

    Private Sub conchay_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles conchay.MouseLeave
        Me.BackgroundImage = My.Resources.nentruot
        conchay.BackgroundImage = My.Resources.contruot
        Me.Invalidate()
    End Sub

    Private Sub ttientrinh_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim drawArea As New Rectangle
        ' Nothing is drawn while the thumb's left edge is at or left of 0, so only the background
        ' shows near the start.
        If conchay.Left > 0 Then
            If PictureBox1.Image Is Nothing Then Exit Sub
            Dim ima As New Bitmap(PictureBox1.Image)
            ' The fill ends at the thumb's centre. Example: with Width 202, ptvt 200, a thumb at
            ' Left 80 and Width 20, the centre is 90 and pmandcon is 89. A 404-pixel-wide image
            ' then gives a crop 180 wide, which is drawn stretched into 90 pixels.
            Dim vitrideremahinh As Integer = conchay.Left + conchay.Width / 2 'dieu kho tuamchung ta phai chuyen sang ty le pt
            Dim pmandcon As Integer = vitrideremahinh / Me.Width * ptvt
            drawArea.X = 0
            drawArea.Y = 0
            drawArea.Height = PictureBox1.Image.Height
            drawArea.Width = (PictureBox1.Image.Width / ptvt) * pmandcon
            ' Both the copy and the crop are released once drawn.
            Dim goc As Bitmap = ima
            ima = dohoa.CropImage(ima, drawArea)
            goc.Dispose()
            e.Graphics.DrawImage(ima, 0, 0, vitrideremahinh, Me.Height)
            ima.Dispose()

        End If

    End Sub
    Public Property curentvalue() As Double
        Get
            Return curent_
        End Get
        Set(ByVal Value As Double)

            ' Both out-of-range cases store 1, not the nearest bound, so a value above max_ puts
            ' the thumb back near the start.
            If Value < 1 Then
                curent_ = 1
            ElseIf Value > max_ Then
                curent_ = 1
            Else
                curent_ = Value
            End If
            ' With max_ 100, min_ 0, ptvt 200 and Width 202, a value of 50 gives 100 and then 101,
            ' so the thumb's right edge lands at 101.
            Dim poinonthanh As Integer = curent_ / (max_ - min_) * ptvt ' vi tri don vi dang nam tren thanh truot la bang bao nhieu ptram con chay
            Dim vtvelablestick As Integer = Me.Width / ptvt * poinonthanh 'bang bao nhieu so voi chieu dai thanh la bao nhieu
            ' During a drag, outside updates change only the stored value. Refresh repaints at
            ' once so the fill follows the thumb.
            If dragging = False Then
                conchay.Left = vtvelablestick - conchay.Width
                Me.Refresh()
            End If

        End Set
    End Property
    Public Sub setcurentvalue(ByVal Value As Integer)
        ' The bar keeps the clamped value, but the player receives Value as passed.
        curentvalue = Value
        manhinh_.player.Ctlcontrols.currentPosition = Value
    End Sub
    Public Property maxvalue() As Double
        Get
            Return max_
        End Get
        Set(ByVal Value As Double)
            ' A maximum below 1 becomes 100.
            If Value < 1 Then
                max_ = 100
            Else
                max_ = Value
            End If

        End Set
    End Property
    Public Property minvalue() As Double
        Get
            Return min_
        End Get
        Set(ByVal Value As Double)
            ' The check uses the current max_, so set maxvalue before minvalue. A minimum above
            ' the old maximum resets min_ to 0.
            If Value > max_ Then
                min_ = 0 'neu gia tri nho hon gia tri cuoi cung
            Else
                min_ = Value
            End If
        End Set
    End Property
    Private Sub ttientrinh_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        ' The click first puts the thumb's right edge at the cursor; the curentvalue setter below
        ' may move it again from the rounded value.
        conchay.Left = e.X - conchay.Width

        ' Seeking happens only while playing or paused; in other states only the thumb moves. Or
        ' evaluates both operands, so playState is read twice.
        If manhinh_.player.playState() = WMPLib.WMPPlayState.wmppsPlaying _
            Or manhinh_.player.playState() = WMPLib.WMPPlayState.wmppsPaused Then
            ' Example: a click at 101 on a 202-wide bar with ptvt 200 gives ptram 100. A span max_
            ' - minvalue of 100 then gives curent 50.
            Dim ptram As Integer = e.X / Me.Width * ptvt
            Dim curent As Integer = (max_ - minvalue) / ptvt * ptram
            Me.curentvalue = curent
            manhinh_.player.Ctlcontrols.currentPosition = curent
        End If
        Me.Invalidate()
    End Sub

    Private Sub ttientrinh_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' PictureBox1 is stretched over the whole control because its image is the source Paint
        ' crops the fill from.
        ptvt = Me.Width - 2
        Me.conchay.Height = Me.Height
        Me.conchay.Width = conchay.Height
        PictureBox1.Left = 0
        PictureBox1.Height = Me.Height
        PictureBox1.Width = Me.Width
        Me.Invalidate()
    End Sub

    Private Sub conchay_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles conchay.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            dragging = True
            ' clickx is measured inside the thumb: the point that was grabbed.
            clickx = e.X
        Else
            dragging = False
        End If

    End Sub

    Private Sub conchay_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles conchay.MouseMove
        If dragging Then
            ' e.X is relative to the thumb, which itself moves, so shifting Left by e.X - clickx
            ' keeps the grabbed point under the cursor.
            If e.X > clickx Then
                conchay.Left += e.X - clickx
            ElseIf e.X < clickx Then
                conchay.Left -= clickx - e.X
            End If
        End If
        ' Reaching the right end ends the drag.
        If conchay.Left + conchay.Width > Me.Width Then ''gioi han phai chuot
            conchay.Left = Me.Width - conchay.Width
            dragging = False
        End If
        ' On the left the thumb's right edge, which marks the value, stops at 0.
        If conchay.Left + conchay.Width < 0 Then ''gioi han trai chuot
            conchay.Left = -conchay.Width
            dragging = False
        End If
        Me.Invalidate()
    End Sub

    Private Sub conchay_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles conchay.MouseUp

        ' dragging is cleared before curentvalue is set, so the setter snaps the thumb to the
        ' stored value.
        dragging = False
        ' Unlike a click, a release seeks whatever the player's state, reading the value from the
        ' thumb's right edge.
        Dim ptramphainay As Integer = (conchay.Left + conchay.Width) / Me.Width * ptvt
        Dim curent As Integer = (max_ - minvalue) / ptvt * ptramphainay
        Me.curentvalue = curent
        manhinh_.player.Ctlcontrols.currentPosition = curent
        Me.Invalidate()

    End Sub

    Public Property manhinh() As manhinh
        Get
            Return manhinh_
        End Get
        Set(ByVal value As manhinh)
            manhinh_ = value
        End Set
    End Property

    Private Sub ttientrinh_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
        ' The bar's own hover swaps the same pairs as the thumb's.
        Me.BackgroundImage = My.Resources.nentruot2
        conchay.BackgroundImage = My.Resources.contruot2
    End Sub

    Private Sub ttientrinh_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
        Me.BackgroundImage = My.Resources.nentruot
        conchay.BackgroundImage = My.Resources.contruot
    End Sub

    Private Sub ttientrinh_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        conchay.Top = 0
        ' The thumb is sized before cathinhtim reads its size; the clip shape is built only here.
        conchay.Height = Me.Height
        conchay.Width = conchay.Height
        cathinhtim()

    End Sub
    Private Sub cathinhtim()
        ' Two cardinal splines trace the outline. The first runs from the left-middle point over
        ' the top to the right-middle point, and the second runs back along the bottom to the
        ' start. The resulting Region clips both the drawing and the mouse hits of the thumb. For
        ' a 24-pixel thumb the points are (4,12), (2,8), (3,3), (12,0), (17,6), (24,12), then
        ' (16,19), (8,24), (0,18), (4,12).
        Dim gra As New Drawing2D.GraphicsPath

        Dim a As Integer
        Dim b As Integer
        a = conchay.Height
        b = conchay.Width

        gra.AddCurve(New Point() {New Point(b / 6, a / 2), _
            New Point(2, a / 3), New Point(b / 8, a / 7), _
            New Point(b / 8 * 4, 0), New Point(b / 7 * 5, a / 4), _
            New Point(b, a / 2)})
        gra.AddCurve(New Point() {New Point(b, a / 2), _
            New Point(b / 6 * 4, a / 5 * 4), New Point(b / 3, a), _
            New Point(0, a / 4 * 3), New Point(b / 6, a / 2)})

        gra.CloseAllFigures()
        conchay.Region = New Region(gra)

    End Sub

    Private Sub conchay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles conchay.Click

    End Sub
End Class
