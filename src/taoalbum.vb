''' <summary>
''' Dialog for entering an album's name, picture folder and music folder and storing them as a row
''' of the "album" table. Setting albumId to -1 adds a new row, and any other value edits the row at
''' that index. The OK handler checks the name, writes the row, sets DialogResult to OK and then
''' calls ghidulieu. The folder buttons fill their text boxes from a folder picker.
''' </summary>
Public Class taoalbum
    Private dtset_ As DataSet
    ''' <summary>
    ''' -1 means a new album; any other value is used directly as a row index in the album table.
    ''' </summary>
    Public albumId As Integer

    Private Sub cmbt_chonthumucanh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbt_chonthumucanh.Click
        ' The picker opens at the folder already in the text box.
        FolderBrowserDialog1.SelectedPath = tbox_thumucanh.Text
        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            tbox_thumucanh.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub cmdbt_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdbt_OK.Click
        If tbox_tenalbum.Text = "" Then
            MsgBox("Chưa nhập tên Album, Xin nhập một tên mới")
            ' None keeps the form open for correction; only a saved album sets OK, at the end.
            Me.DialogResult = Windows.Forms.DialogResult.None
            Exit Sub
        End If

        ' timalbum's result is compared with albumId as a row index, so -1 from it means the name
        ' is free.
        If thisdataset.Tables("album").Rows.Count > 0 Then
            Dim ix As Integer
            ix = timalbum(tbox_tenalbum.Text)
            ' A name already in use is rejected unless it is the name of the album being edited.
            If ix > -1 AndAlso ix <> albumId Then
                MsgBox("Tên Album đã có xin đặt lại tên khác")
                Me.DialogResult = Windows.Forms.DialogResult.None
                Exit Sub
            End If

        End If
        Try
            If albumId = -1 Then
                Dim dr As DataRow
                dr = thisdataset.Tables("album").NewRow
                dr("albumname") = tbox_tenalbum.Text
                dr("picturepath") = tbox_thumucanh.Text
                dr("mediapath") = tbox_thumucnhac.Text
                ' New rows go into dtset_'s table, while edits go through thisdataset.
                dtset_.Tables("album").Rows.Add(dr)
            Else
                thisdataset.Tables("album").Rows(albumId)("albumname") = tbox_tenalbum.Text
                thisdataset.Tables("album").Rows(albumId)("picturepath") = tbox_thumucanh.Text
                thisdataset.Tables("album").Rows(albumId)("mediapath") = tbox_thumucnhac.Text
            End If


        Catch
            ' Errors show a message and keep the form open, with nothing saved.
            MsgBox("Lỗi Trong thao tác nhập sửa Album")
            Exit Sub
        End Try
        Me.DialogResult = Windows.Forms.DialogResult.OK
        ghidulieu()
    End Sub

    Private Sub cmbt_chonthumucnhac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbt_chonthumucnhac.Click
        FolderBrowserDialog1.SelectedPath = tbox_thumucnhac.Text
        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            tbox_thumucnhac.Text = FolderBrowserDialog1.SelectedPath
            ' GetFileName returns the folder's last segment, so C:\Music\Rock suggests "Rock" as
            ' the album name, and the name box gets the focus for editing.
            tbox_tenalbum.Text = System.IO.Path.GetFileName(tbox_thumucnhac.Text)
            tbox_tenalbum.Select()
        End If
    End Sub

    Public Property dtset() As DataSet
        Get
            Return dtset_
        End Get
        Set(ByVal Value As DataSet)
            dtset_ = Value
        End Set
    End Property
End Class
