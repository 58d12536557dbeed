''' <summary>
''' Extends any control with a MoveForm property: setting it hooks that control's mouse events so a
''' left-button drag acts on the control's form. This control's own mouse events are wired the same
''' way through Handles clauses. MouseDown records a starting point, and MouseMove works from that
''' point, so a move depends on a press having come first. When resizew is False the drag moves the
''' whole form. When it is True the drag changes the form's width and its top edge, and the control
''' snaps itself back to the form's right edge.
''' </summary>
<System.ComponentModel.ProvideProperty("MoveForm", GetType(Control))> _
Public Class movewindow
    Inherits System.Windows.Forms.UserControl
    Implements System.ComponentModel.IExtenderProvider


    ''' <summary>
    ''' Screen position of the cursor at press time in move mode, or the press point in the sender's
    ''' coordinates in resize mode.
    ''' </summary>
    Dim MousePositionBeforeMoved As Point
    Dim LocationBeforeMoved As Point
    Public resizew As Boolean

    Public Property resizewindow() As Boolean
        Get
            Return resizew
        End Get
        Set(ByVal value As Boolean)
            resizew = value
        End Set
    End Property

    Public Function CanExtend(ByVal extendee As Object) As Boolean Implements System.ComponentModel.IExtenderProvider.CanExtend
        ' Any Control can take the MoveForm property.
        Return TypeOf extendee Is Control
    End Function

    Public Sub SetMoveForm(ByVal Control As Control, ByVal MoveForm As Boolean)
        If MoveForm = True Then
            AddHandler Control.MouseDown, AddressOf Me.movewindow_MouseDown
            AddHandler Control.MouseMove, AddressOf Me.movewindow_MouseMove
        Else
            RemoveHandler Control.MouseDown, AddressOf Me.movewindow_MouseDown
            RemoveHandler Control.MouseMove, AddressOf Me.movewindow_MouseMove
        End If
    End Sub

    Private Sub movewindow_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            If resizew = False Then
                ' Move mode uses screen coordinates, so the offsets stay correct even though the
                ' form moves under the cursor.
                MousePositionBeforeMoved = Control.MousePosition
                LocationBeforeMoved = CType(sender, Control).FindForm.Location
            Else
                MousePositionBeforeMoved.X = e.X
                MousePositionBeforeMoved.Y = e.Y
            End If
        End If
    End Sub

    Private Sub movewindow_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim mywindow As Control = CType(sender, Control)

            If resizew = False Then
                ' For example, a press at screen (100,100) with the form at (50,50), then a drag
                ' to (130,90), puts the form at (80,40).
                Dim XOffset As Integer = Control.MousePosition.X - MousePositionBeforeMoved.X
                Dim YOffset As Integer = Control.MousePosition.Y - MousePositionBeforeMoved.Y
                mywindow.FindForm.Location = New Point(LocationBeforeMoved.X + XOffset, LocationBeforeMoved.Y + YOffset)
            Else
                ' Movement with no horizontal change is ignored in resize mode.
                If e.X <> MousePositionBeforeMoved.X Then
                    Dim dw As Integer = e.X - MousePositionBeforeMoved.X
                    Dim dh As Integer = e.Y - MousePositionBeforeMoved.Y
                    ' The bottom stays fixed: the top shifts by dh and the height shrinks by dh,
                    ' while the width grows by dw. A press at (5,5) dragged to (15,0) makes the
                    ' form 10 wider, 5 taller and 5 higher up.
                    mywindow.FindForm.SetBounds(mywindow.FindForm.Left, mywindow.FindForm.Top + dh, mywindow.FindForm.Width + dw, mywindow.FindForm.Height - dh, BoundsSpecified.All)
                    ' Places this control against the right side of the form after the width
                    ' changes.
                    Me.Left = mywindow.FindForm.Width - Me.Width
                    mywindow.FindForm.Refresh()
                End If
            End If
        End If
    End Sub

End Class
