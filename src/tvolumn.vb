' A volume slider for the player held by manhinh. A thumb, conchay, slides inside the control, and
' a cropped copy of PictureBox1's image fills the bar up to the thumb's centre. The thumb's right
' edge marks the value, and values map to pixels through ptvt, which SizeChanged sets to the width
' minus 2. Clicks, each mouse move over the thumb and thumb releases turn the position back into a
' value, store it through curentvalue and write it to the player's volume. Load reads the starting
' volume and settles three background images, which callers may supply beforehand.
Imports System.Drawing.Drawing2D
Public Class tvolumn
    ''' <summary>
    ''' Starts at 100; after the first resize there is about one unit per pixel.
    ''' </summary>
    Private ptvt As Integer = 100 'phan tram volumn
    Private max_ As Double = 100
    Private min_ As Double = 0
    Private curent_ As Double = 1
    Private dragging As Boolean
    Private clickx As Integer
    ''' <summary>
    ''' Must be assigned before Load, which reads the starting volume from its player.
    ''' </summary>
    Private manhinh_ As manhinh
    ''' <summary>
    ''' Resting background; Load falls back to the nentruot resource when none is supplied.
    ''' </summary>
    Private anhnen_ As Image
    ''' <summary>
    ''' Background shown while the mouse is over the bar or thumb.
    ''' </summary>
    Private anhnenmouse_ As Image
    ''' <summary>
    ''' Fill image; Load copies it into PictureBox1, which Paint crops from.
    ''' </summary>
    Private anhnenmoved_ As Image

    Private Sub tvolumn_DockChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DockChanged
        conchay.Height = Me.Height
        conchay.Width = conchay.Height
        Me.Invalidate()
    End Sub

    Private Sub tvolumn_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        ' The volume changes on any click, with no check of the player's state. Example: on a
        ' 202-wide bar with ptvt 200 and a range of 0 to 100, a click at 50 gives ptram 50 and
        ' curent 25.
        conchay.Left = e.X - conchay.Width
        Dim ptram As Integer = e.X / Me.Width * ptvt
        Dim curent As Integer = (max_ - minvalue) / ptvt * ptram
        Me.curentvalue = curent
        manhinh_.player.settings.volume = curent
        Me.Invalidate()
    End Sub
    Private Sub tvolumn_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' PictureBox1 is stretched across the control so that the crop in Paint spans the full
        ' bar.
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
            ' clickx is the grabbed point, measured inside the thumb.
            clickx = e.X
        Else
            dragging = False
        End If

    End Sub
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        dragging = False
        ' The thumb starts as tall as the control.
        conchay.Height = Me.Height

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private Sub tvolumn_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim drawArea As New Rectangle
        ' Example: with Width 102 and ptvt 100, a 10-wide thumb at Left 40 has its centre at 45,
        ' so pmandcon is 44. A 200-wide image then gives an 88-pixel crop, drawn into 45 pixels.
        If conchay.Left > 0 Then
            If PictureBox1.Image Is Nothing Then Exit Sub
            Dim ima As New Bitmap(PictureBox1.Image)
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

            ' Values below 1 and above max_ both store 1, so a volume of 0 read in Load leaves
            ' curent_ at 1.
            If Value < 1 Then
                curent_ = 1
            ElseIf Value > max_ Then
                curent_ = 1
            Else
                curent_ = Value
            End If
            ' Example: value 40, max_ 100, min_ 0, ptvt 200 and Width 202 give 80 and then 81, so
            ' the thumb's right edge sits at 81.
            Dim poinonthanh As Integer = curent_ / (max_ - min_) * ptvt ' vi tri don vi dang nam tren thanh truot la bang bao nhieu ptram con chay
            Dim vtvelablestick As Integer = Me.Width / ptvt * poinonthanh 'bang bao nhieu so voi chieu dai thanh la bao nhieu
            ' While dragging, the thumb stays under the cursor and only the value changes.
            If dragging = False Then
                conchay.Left = vtvelablestick - conchay.Width
                Me.Refresh()
            End If

        End Set
    End Property
    Public Sub setcurentvalue(ByVal Value As Integer)
        curentvalue = Value
        ' The player receives Value as passed, while the bar keeps the clamped value.
        manhinh_.player.settings.volume = Value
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
            ' Compared with the current max_, so set maxvalue first; otherwise a larger minimum
            ' resets to 0.
            If Value > max_ Then
                min_ = 0 'neu gia tri nho hon gia tri cuoi cung
            Else
                min_ = Value
            End If
        End Set
    End Property


    Public Property manhinh() As manhinh
        Get
            Return manhinh_
        End Get
        Set(ByVal value As manhinh)
            manhinh_ = value
        End Set
    End Property


    Private Sub tvolumn_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
        Me.BackgroundImage = anhnenmouse_
    End Sub

    Private Sub tvolumn_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
        Me.BackgroundImage = anhnen_
    End Sub

    Private Sub tvolumn_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Without a supplied image, both the shown background and anhnen_ take the resource, so
        ' MouseLeave has something to restore.
        If anhnen Is Nothing Then
            Me.BackgroundImage = My.Resources.nentruot
            anhnen_ = My.Resources.nentruot
        Else
            Me.BackgroundImage = anhnen_
        End If
        ' If no fill image was supplied, PictureBox1's designer image is kept as anhnenmoved_;
        ' otherwise the supplied image replaces it. anhnenmoved therefore takes effect only when
        ' set before Load.
        If anhnenmoved_ Is Nothing Then
            anhnenmoved_ = PictureBox1.Image
        Else
            PictureBox1.Image = anhnenmoved_
        End If
        If anhnenmouse_ Is Nothing Then
            anhnenmouse_ = My.Resources.nentruot2
        End If
        ' The thumb is sized before curentvalue places it by its width, and before cathinhtim
        ' reads its size.
        conchay.Top = 0
        conchay.Height = Me.Height
        conchay.Width = conchay.Height
        curentvalue = manhinh_.player.settings.volume
        cathinhtim()

    End Sub
    Private Sub cathinhtim()
        ' The same closed two-spline outline as the seek bar's thumb, scaled to the thumb's
        ' current size and applied as its Region.
        Dim gra As New GraphicsPath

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

    Private Sub conchay_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles conchay.MouseMove
        If dragging Then
            ' Shifting Left by e.X - clickx keeps the grabbed point under the cursor, since e.X is
            ' measured in the moving thumb.
            If e.X > clickx Then
                conchay.Left += e.X - clickx
            ElseIf e.X < clickx Then
                conchay.Left -= clickx - e.X
            End If
        End If
        ' At the right end the thumb stops flush with the bar's edge and the drag ends.
        If conchay.Left + conchay.Width > Me.Width Then ''gioi han phai chuot
            conchay.Left = Me.Width - conchay.Width
            dragging = False
        End If
        ' On the left the thumb's right edge, which marks the value, stops at 0.
        If conchay.Left + conchay.Width < 0 Then ''gioi han trai chuot
            conchay.Left = -conchay.Width
            dragging = False
        End If
        ' The volume is written on every move over the thumb, even with no button pressed. At the
        ' far left ptram and curent are 0, so the player's volume is set to 0 while curentvalue
        ' stores 1.
        Dim ptram As Integer = (conchay.Left + conchay.Width) / Me.Width * ptvt
        Dim curent As Integer = (max_ - minvalue) / ptvt * ptram
        Me.curentvalue = curent
        manhinh_.player.settings.volume = curent
        Me.Invalidate()
    End Sub

    Private Sub conchay_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles conchay.MouseEnter
        ' Only the bar's background changes on thumb hover; the thumb keeps its image.
        Me.BackgroundImage = anhnenmouse_
        Me.Invalidate()
    End Sub

    Private Sub conchay_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles conchay.MouseLeave
        Me.BackgroundImage = anhnen_
        Me.Invalidate()
    End Sub

    Private Sub conchay_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles conchay.MouseUp
        ' Clearing dragging first lets the setter snap the thumb to the rounded value.
        dragging = False
        Dim ptram As Integer = (conchay.Left + conchay.Width) / Me.Width * ptvt
        Dim curent As Integer = (max_ - minvalue) / ptvt * ptram
        Me.curentvalue = curent
        manhinh_.player.settings.volume = curent
        Me.Invalidate()

    End Sub

    Public Property anhnen() As Image
        Get
            Return anhnen_
        End Get
        Set(ByVal value As Image)
            ' A new image shows at the next mouse leave; before Load it also decides the first
            ' background.
            anhnen_ = value
        End Set
    End Property


    Public Property anhnenmouse() As Image
        Get
            Return anhnenmouse_
        End Get
        Set(ByVal value As Image)
            ' Takes effect at the next mouse enter over the bar or thumb.
            anhnenmouse_ = value
        End Set
    End Property

    Public Property anhnenmoved() As Image
        Get
            Return anhnenmoved_
        End Get
        Set(ByVal value As Image)
            ' Read only in Load, where it is copied into PictureBox1.
            anhnenmoved_ = value
        End Set
    End Property


End Class
