' Keeps one shared DataSet, thisdataset, saved to and loaded from data.xml in the working
' directory. ghidulieu writes it and docdulieu reads the file into a given DataSet, first creating
' the file from thisdataset if it is missing. The other routines work on the "picturefiles" and
' "album" tables, and each one that changes data saves at once. thisdataset and both tables must
' exist before any routine here is called.
Option Strict Off
Option Explicit On
Module data
    Public duongdan_anh, duongdan_baihat As String
    Public thisdataset As DataSet
    'Lưu data set xuống XML
    Sub ghidulieu()
        thisdataset.WriteXml("data.xml")
    End Sub
    'Đọc data set từ xml
    Sub docdulieu(ByVal dtset As DataSet)
        If Not IO.File.Exists("data.xml") Then
            ' When the file is missing, the current thisdataset is written first so that ReadXml
            ' has a file to read, so thisdataset must already be set even though the data is read
            ' into dtset.
            ghidulieu()
        End If
        dtset.ReadXml("data.xml")
    End Sub
    'Ghi dữ liệu đường dẫn thư mục hoặc tên tệp hình nền
    Sub ghiduongdananh(ByVal datapath As String)
        ' picturefiles holds only one row: the first call creates it, and later calls overwrite
        ' row 0.
        If thisdataset.Tables("picturefiles").Rows.Count = 0 Then
            Dim buf As DataRow = thisdataset.Tables("picturefiles").NewRow
            thisdataset.Tables("picturefiles").Rows.Add(buf)
        End If
        thisdataset.Tables("picturefiles").Rows(0).Item("path") = datapath
        ghidulieu()
    End Sub
    'Đọc dữ liệu đường dẫn thư mục hình nền, truy xuất đường dẫn hình nền đang dùng
    Function docduongdananh() As String
        Dim outPut As String = ""
        ' A duongdan_anh that names an existing folder takes priority, then the saved row 0 path;
        ' with neither, "" is returned.
        If IO.Directory.Exists(duongdan_anh) Then
            outPut = duongdan_anh
        ElseIf thisdataset.Tables("picturefiles").Rows.Count > 0 Then
            outPut = thisdataset.Tables("picturefiles").Rows(0).Item("path")
        End If
        Return outPut
    End Function
    'Đọc danh sách hình ảnh vào Listpicture
    Sub docdanhsachanh(ByVal Listpicture As ListBox)
        Dim dirpic As String = docduongdananh()
        ' An empty path leaves the list untouched, not even cleared.
        If dirpic <> "" Then
            Listpicture.Items.Clear()
            Dim ex As String
            Dim danhsana() As String
            Dim BufPic As String
            ' Any failure from GetFiles, such as a missing or unreadable folder, is swallowed and
            ' leaves the list cleared.
            Try
                danhsana = System.IO.Directory.GetFiles(dirpic)
                For Each BufPic In danhsana
                    ex = System.IO.Path.GetExtension(BufPic).ToUpper
                    ' The extension is upper-cased, so "a.jpg" and "b.Bmp" match, but ".jpeg" does
                    ' not.
                    If (ex = ".JPG") Or (ex = ".BMP") Then
                        Listpicture.Items.Add(BufPic.Replace("\\", "\"))
                    End If
                Next
            Catch exc As Exception
            End Try
        End If
    End Sub
    'Tìm album theo tên player
    Public Function timalbum(ByVal abname As String) As Integer
        Dim i As Integer
        If thisdataset.Tables("album").Rows.Count > 0 Then
            For i = 0 To thisdataset.Tables("album").Rows.Count - 1
                ' Returns the index of the first row whose name matches; with Option Strict Off,
                ' the Object-to-String comparison is resolved at run time.
                If thisdataset.Tables("album").Rows(i).Item("albumname") = abname Then
                    Return i
                End If
            Next
        End If
        ' -1 means no match or an empty table; xoaalbum ignores it.
        Return -1
    End Function
    'Xóa album
    Public Sub xoaalbum(ByVal banghi As Integer)
        If thisdataset.Tables("album").Rows.Count > 0 Then
            If banghi > -1 Then
                thisdataset.Tables("album").Rows(banghi).Delete()
                ghidulieu()
            End If
        End If
    End Sub
    'Đọc danh sách album vào listbp
    Public Sub docdanhsach_album(ByVal listbp As listboxpic)
        Dim album As DataRow
        listbp.clearlist()
        If thisdataset.Tables("album").Rows.Count > 0 Then
            ' The list is hidden while it is refilled and shown again only if rows were added.
            listbp.Visible = False
            For Each album In thisdataset.Tables("album").Rows
                listbp.additem(album.Item("albumname"), album.Item("mediapath"), album.Item("picturepath"), thisdataset)
            Next
            listbp.Visible = True
        End If
    End Sub
End Module
