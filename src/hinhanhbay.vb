' Holds an image reference for a control and can clip the control's drawn and clickable area to an
' ellipse or a rectangle by replacing its Region with a closed path.
Imports System.Drawing.Drawing2D
Public Class hinhanhbay
    Private image_ As Image
    Private left_ As Integer
    Private top_ As Integer
    Private width_ As Integer
    Private heifht As Integer
    Private kieu As String
    ''' <summary>
    ''' Builds an ellipse inscribed in the rectangle (l, t, w, h). For example, l=0, t=0, w=100,
    ''' h=50 gives an oval touching all four sides, and nothing outside it is drawn or gets mouse
    ''' input.
    ''' </summary>
    Private Sub votron(ByVal l As Integer, ByVal t As Integer, ByVal w As Integer, ByVal h As Integer)
        Dim gp1 As New GraphicsPath()

        gp1.AddEllipse(l, t, w, h)
        gp1.CloseAllFigures()
        Me.Region = New Region(gp1)
    End Sub
    'tao hình vuông
    Private Sub hinhvuong(ByVal l As Integer, ByVal t As Integer, ByVal w As Integer, ByVal h As Integer)
        Dim gp1 As New GraphicsPath()

        gp1.AddLine(l, t, l + w, t)
        gp1.AddLine(l + w, t, l + w, t + h)
        gp1.AddLine(l + w, t + h, l, t + h)
        gp1.AddLine(l, t + h, l, t)

        gp1.CloseAllFigures()
        Me.Region = New Region(gp1)

    End Sub
    ''' <summary>
    ''' Only stores the reference; setting it does not repaint the control.
    ''' </summary>
    Public Property image() As Image
        Get
            Return image_
        End Get
        Set(ByVal value As Image)
            image_ = value

        End Set
    End Property
    Private Sub hinhanhbay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub hinhanhbay_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
    End Sub
End Class
