' Stacks itembutton rows vertically in a scrolling container, one per album, and gives every row
' the same screen object, dataset and three list boxes, so the clicked row fills those shared
' lists. Selection is exclusive: a row calls clearseclect before marking itself, and selectalbum
' reads or sets the selected row by child index. Row widths are recomputed after each add and on
' each resize.
Imports vcd2.data
Public Class listboxpic
    Private Dtset_ As DataSet
    Private manhinh_ As manhinh
    Private listfilesname_, listfilespath_, listfilespicture_ As ListBox

    Public Property manhinh() As manhinh
        Get
            Return manhinh_
        End Get
        Set(ByVal value As manhinh)
            manhinh_ = value
        End Set
    End Property
    Public Property listfilesname() As ListBox
        Get
            Return listfilesname_
        End Get
        Set(ByVal value As ListBox)
            listfilesname_ = value
        End Set
    End Property
    Public Property listfilespath() As ListBox
        Get
            Return listfilespath_
        End Get
        Set(ByVal value As ListBox)
            listfilespath_ = value
        End Set
    End Property
    Public Property listfilespicture() As ListBox
        Get
            Return listfilespicture_
        End Get
        Set(ByVal value As ListBox)
            listfilespicture_ = value
        End Set
    End Property
    ''' <summary>
    ''' Assumes every child is an itembutton. If no row is selected, the getter ends without Return
    ''' and yields 0, the same value as the first row.
    ''' </summary>
    Public Property selectalbum() As Integer
        Get
            Dim i As Integer
            For i = 0 To Me.Controls.Count - 1
                If (CType(Me.Controls.Item(i), itembutton).selected) Then
                    Return i
                End If

            Next

        End Get
        Set(ByVal value As Integer)
            ' A negative value is ignored, but value must be below the row count or the indexer
            ' throws.
            If Me.Controls.Count > 0 And value >= 0 Then
                clearseclect()
                CType(Me.Controls(value), itembutton).selected = True
            End If

        End Set
    End Property
    Public Sub clearseclect()
        Dim i As Integer
        For i = 0 To Me.Controls.Count - 1
            ' Setting False does not call back into this method, so no recursion happens here.
            ' Refresh repaints each row immediately.
            CType(Me.Controls.Item(i), itembutton).selected = False
            CType(Me.Controls.Item(i), itembutton).nen.selected = False
            Me.Controls.Item(i).Refresh()
        Next
    End Sub
    Public Sub clearlist()
        ' The rows are copied out first because Clear empties the collection that is then walked.
        Dim rows() As Control = Me.Controls.Cast(Of Control).ToArray()
        Me.Controls.Clear()
        ' The rows taken out are disposed too, or they are still painted without a Parent.
        For Each row As Control In rows
            row.Dispose()
        Next
    End Sub
    Private Sub tinhkichthuoc()
        If Me.Controls.Count <= 0 Then Exit Sub
        ' Total height of all rows, based on the first row's height. For example, 5 rows of 40
        ' give 200, more than a 150-pixel box, so widths shrink by 20 to leave room for the
        ' vertical scrollbar; otherwise only 4 is taken off.
        Dim w As Integer = Me.Controls.Count * Me.Controls.Item(0).Height
        Dim wi As Integer
        If w > Me.Height Then
            wi = Me.Width - 20
        Else
            wi = Me.Width - 4
        End If
        Dim i As Integer
        For i = 0 To Me.Controls.Count - 1

            Me.Controls.Item(i).Width = wi
        Next


    End Sub

    ''' <summary>
    ''' Each call replaces the stored dataset with dt. The new row goes under the existing ones:
    ''' with 3 rows of height 40 its Top is 120. AutoScroll is switched off while it is placed and
    ''' on again afterwards.
    ''' </summary>
    Public Sub additem(ByVal abname As String, ByVal mpath As String, ByVal ppath As String, ByVal dt As DataSet)
        Dim moi As New itembutton
        Dtset_ = dt
        Me.AutoScroll = False
        moi.Width = Me.Width - 20
        moi.Top = Me.Controls.Count * moi.Height
        moi.mediapath = mpath
        moi.albumname = abname
        moi.picturepath = ppath
        moi.manhinh = manhinh_
        moi.listfilesname = listfilesname_
        moi.listfilespath = listfilespath_
        moi.listpicture = listfilespicture_
        moi.dtset = Dtset_
        Me.Controls.Add(moi)
        Me.AutoScroll = True
        tinhkichthuoc()

    End Sub
    Private Sub listboxpic_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        tinhkichthuoc()
    End Sub
    Private Sub listboxpic_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
    End Sub

End Class
