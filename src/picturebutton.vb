' A picture-based button that swaps its BackgroundImage between three supplied images as the mouse
' enters, presses, releases and leaves, and as focus comes and goes. When cathinhtron is set, the
' control is clipped to an ellipse that fills its bounds. In that mode a press shifts the control
' down and shortens it, and the release undoes this, with buoc carrying the step between the two
' handlers. The elliptic clip is rebuilt on Load, on press, on release and on every paint, so it
' follows the current size. Setting selected draws a CadetBlue outline on each paint.
Imports System.Drawing.Drawing2D
Partial Public Class picturebutton

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Dim cathinhtron_ As Boolean
    Dim picture_background As Image
    Dim picture_mousein As Image
    Dim picture_mousedown As Image

    ''' <summary>
    ''' Only this setter shows its image at once; the hover and press images take effect at the next
    ''' mouse or focus event.
    ''' </summary>
    Public Property pictureBackground() As Image
        Get
            Return picture_background
        End Get
        Set(ByVal Value As Image)
            picture_background = Value
            BackgroundImage = picture_background

        End Set
    End Property

    Public Property PictureMouseDown() As Image
        Get
            Return picture_mousedown
        End Get
        Set(ByVal Value As Image)
            picture_mousedown = Value

        End Set

    End Property

    Public Property PictureMouseIn() As Image
        Get
            Return picture_mousein
        End Get
        Set(ByVal Value As Image)
            picture_mousein = Value

        End Set
    End Property

    Public Property cathinhtron() As Boolean
        Get
            Return cathinhtron_
        End Get
        Set(ByVal Value As Boolean)
            cathinhtron_ = Value
        End Set

    End Property
    ''' <summary>
    ''' Set by MouseEnter and cleared by MouseLeave; Paint reads it so a repaint of a focused button
    ''' does not replace the pressed image while the pointer is over it.
    ''' </summary>
    Dim mousein As Boolean = False
    ' The shift taken at MouseDown, given back at MouseUp.
    Dim buoc As Integer
    Public selected As Boolean = False
    ''' <summary>
    ''' The ellipse spans 0,0 to Width,Height, so the region matches the size at the moment of the
    ''' call, and later resizes rely on the next call.
    ''' </summary>
    Private Sub votron()

        Dim gp As New System.Drawing.Drawing2D.GraphicsPath()
        gp.AddEllipse(0, 0, Width, Height)
        gp.CloseAllFigures()
        dohoa.SetRegion(Me, gp)
    End Sub

    Private Sub picturebutton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click

    End Sub

    Private Sub picturebutton_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        If Focused Then BackgroundImage = PictureMouseIn
    End Sub

    Private Sub picturebutton_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If cathinhtron_ Then
            votron()
        End If


    End Sub
    Private Sub picturebutton_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus
        If Not Focused Then BackgroundImage = PictureBackground
    End Sub

    Private Sub picturebutton_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        BackgroundImage = PictureMouseDown
        If cathinhtron_ Then
            ' Shift down and shrink by a tenth of the height, rounded once and kept, so MouseUp
            ' gives back exactly the same: at height 94 Top moves 9 and the height becomes 85.
            buoc = Height / 10
            Top += buoc
            Height -= buoc
            votron()

        End If
    End Sub

    Private Sub picturebutton_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
        mousein = True
        BackgroundImage = PictureMouseIn
    End Sub

    Private Sub picturebutton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
        mousein = False
        BackgroundImage = PictureBackground
    End Sub

    Private Sub picturebutton_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        BackgroundImage = PictureMouseIn

        If cathinhtron_ Then
            ' The step kept at MouseDown: 85 gives 94, and Top moves back 9.
            Height += buoc
            Top -= buoc
            votron()
        End If

    End Sub

    Private Sub picturebutton_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' While the pointer is elsewhere, this keeps a focused button showing the hover image
        ' after a repaint.
        If Focused And Not mousein Then BackgroundImage = PictureMouseIn
        If cathinhtron_ Then
            votron()
            If selected Then
                Dim rec As RectangleF
                rec = New RectangleF
                rec.X = 3
                rec.Y = 3
                ' The ring is inset 3 on each side so it sits inside the elliptic clip: at width
                ' 100 it spans x from 3 to 97.
                rec.Width = Width - 6
                rec.Height = Height - 6
                e.Graphics.DrawEllipse(System.Drawing.Pens.CadetBlue, rec)

            End If
        Else
            If selected Then
                Dim rec As Rectangle
                rec = New Rectangle

                rec.X = 1
                rec.Y = 1
                ' DrawRectangle covers x through x plus Width inclusive, so at width 100 the
                ' outline runs from 1 to 99, the last visible column.
                rec.Width = Width - 2
                rec.Height = Height - 2

                e.Graphics.DrawRectangle(System.Drawing.Pens.CadetBlue, rec)
            End If
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

    End Sub

End Class
