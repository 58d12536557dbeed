' Shows one album as a row with a background part (nen) and edit and delete buttons, sized to the
' row's height. Clicking the background marks this row as the only selected one through its parent
' listboxpic. It then fills list boxes handed in by that parent: media file names and full paths
' from mediapath, and pictures from picturepath. Edit and delete look the album up by name with
' timalbum, change it through the data module, and rebuild the parent's rows.
Imports vcd2.data
Public Class itembutton
    Private selected_ As Boolean
    ''' <summary>
    ''' Set by listboxpic.additem; the paths are folders scanned on click, and albumname is both the
    ''' drawn caption and the lookup key for edit and delete.
    ''' </summary>
    Public mediapath As String, albumname As String, picturepath As String
    Private Dtset_ As DataSet
    ''' <summary>
    ''' These list boxes are shared with every other row of the same listboxpic, so each click
    ''' overwrites what the previously clicked row loaded.
    ''' </summary>
    Private manhinh_ As manhinh, listfilesname_, listfilespath_, listpicture_ As ListBox
    Public Property dtset() As DataSet
        Get
            Return Dtset_
        End Get
        Set(ByVal value As DataSet)
            Dtset_ = value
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
    Public Property listfilesname() As ListBox
        Get
            Return listfilesname_
        End Get
        Set(ByVal value As ListBox)
            listfilesname_ = value
        End Set
    End Property
    Public Property listpicture() As ListBox
        Get
            Return listpicture_
        End Get
        Set(ByVal value As ListBox)
            listpicture_ = value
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
    Public Property selected() As Boolean
        Get
            Return selected_
        End Get
        Set(ByVal value As Boolean)
            ' The parent clears every row, this one included, before this row is marked, so this
            ' assignment has to come after the call. Parent must be a listboxpic or the cast
            ' throws.
            If value Then
                CType(Me.Parent, listboxpic).clearseclect()
            End If
            selected_ = value
        End Set
    End Property
    ''' <summary>
    ''' Lists .JPG and .BMP files from the top level of ppath, without subfolders. An empty path
    ''' returns before the list is cleared.
    ''' </summary>
    Public Sub docdanhsachanh(ByVal ppath As String)
        Select Case ppath
            Case ""
            Case Else
                listpicture_.Items.Clear()
                Dim extend, filepath As String, fileArray() As String
                Try
                    fileArray = IO.Directory.GetFiles(ppath)
                    For Each filepath In fileArray
                        ' Upper-casing makes the extension test case-insensitive, so "a.jpg" and
                        ' "A.JPG" both match.
                        extend = IO.Path.GetExtension(filepath).ToUpper
                        If extend = ".JPG" Or extend = ".BMP" Then
                            listpicture_.Items.Add(filepath.Replace("\\", "\"))
                        End If
                    Next
                Catch ex As Exception

                End Try
        End Select

    End Sub
    ''' <summary>
    ''' Adds matching media files so that entry i of listfilesname_ is the name of entry i of
    ''' listfilespath_, then keeps both lists selected at their first entry.
    ''' </summary>
    Public Sub docdanhsachbaihat(ByVal dpath As String)
        Dim extend, filepath   As String, fileArray() As String
        Dim cpath As String = dpath.Replace("\\", "\")

        ' All three lists are cleared even when dpath is empty, so an album without a media folder
        ' shows nothing.
        listfilesname_.Items.Clear()
        listfilespath_.Items.Clear()
        listpicture_.Items.Clear()

        If dpath = "" Then Exit Sub
        Try
            fileArray = IO.Directory.GetFiles(cpath)
            For Each filepath In fileArray
                extend = IO.Path.GetExtension(filepath).ToUpper
                If extend = ".DAT" Or extend = ".MP3" Or extend = ".AVI" Or extend = ".WMA" Or extend = ".WMV" Or extend = ".MPG" Then


                    listfilesname_.Items.Add(IO.Path.GetFileName(filepath))
                    listfilespath_.Items.Add(filepath)

                End If
                ' Runs after every file once a match exists, re-selecting index 0 in both lists
                ' each time, so the first entry stays selected.
                If listfilesname_.Items.Count > 0 Then
                    listfilesname_.SelectedIndex = 0
                    listfilespath_.SelectedIndex = 0
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub
    Private Sub nenclick()
        selected = True
        nen.selected = True
        ' Media must load before pictures: docdanhsachbaihat clears the picture list, so the
        ' reverse order would wipe the pictures just read.
        docdanhsachbaihat(mediapath)
        docdanhsachanh(picturepath)
        ' Repaints at once, without waiting for the message loop.
        Me.Update()

    End Sub
    Private Sub nen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nen.Click
        nenclick()
    End Sub
    ''' <summary>
    ''' Makes both buttons squares with a side of Height minus 6 and a 3-pixel top margin, delete
    ''' against nen's right edge and edit 5 pixels to its left. For example, Height 40 and nen width
    ''' 300 give side 34, delete.Left 266 and edit.Left 227. The row is hidden while these change.
    ''' </summary>
    Public Sub tinhkichthuoc()
        Me.Visible = False
        delete.Height = Me.Height - 6
        delete.Width = delete.Height
        edit.Width = delete.Width
        edit.Height = edit.Width
        delete.Left = nen.Width - delete.Width
        delete.Top = 3
        edit.Left = delete.Left - edit.Width - 5
        edit.Top = 3
        Me.Visible = True
    End Sub

    Private Sub itembutton_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        tinhkichthuoc()

    End Sub

    Private Sub nen_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles nen.Paint
        Dim fnt As Font = Me.Parent.Font
        ' Text starts 10 pixels in and a third of the row down; Height 40 gives y of about 13.3.
        e.Graphics.DrawString(albumname, fnt, Brushes.Black, 10, Me.Height / 3)
    End Sub

    Private Sub delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delete.Click
        If MsgBox("Bạn có muốn xóa Album: '" + albumname + "' khỏi danh sách không?", MsgBoxStyle.YesNo, "Delete Album") = MsgBoxResult.Yes Then

            ' After the row is removed from the data, the parent's rows are rebuilt from it.
            xoaalbum(timalbum(albumname))
            docdanhsach_album(Me.Parent)

        End If
    End Sub

    Private Sub edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edit.Click
        Dim index As Integer = timalbum(albumname)
        ' A negative index means no album with this name was found, and the dialog is not opened.
        If (index > -1) Then
            taoalbum.tbox_tenalbum.Text = thisdataset.Tables("album").Rows(index).Item("albumname")
            taoalbum.tbox_thumucanh.Text = thisdataset.Tables("album").Rows(index).Item("picturepath")
            taoalbum.tbox_thumucnhac.Text = thisdataset.Tables("album").Rows(index).Item("mediapath")
            ' Tells the dialog which row it is editing; the list is rebuilt only if the dialog
            ' returns OK.
            taoalbum.albumId = index
            If taoalbum.ShowDialog = DialogResult.OK Then
                docdanhsach_album(Me.Parent)
            End If
        End If

    End Sub

    Private Sub edit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edit.Load

    End Sub

    Private Sub nen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nen.Load

    End Sub


End Class
