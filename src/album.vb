' Shows a list of albums read from the "album" table of a shared DataSet, looks up one album's
' media and picture folder paths, and plays a chosen file through the manhinh and dieukhienmedia
' objects it is given. The listfilesname and Listfilespath list boxes are kept on the same
' selected index, so a name's path is read from the path list. The manhinh, dtset and dieukhien
' properties must be set before any handler or method here runs, since each one uses them without
' a check.
Imports System
Imports System.Windows.Forms
Public Class album

    Dim manhinh_ As manhinh
    Dim dtset_ As DataSet
    Dim dieukhien_ As dieukhienmedia

    Public Property dieukhien() As dieukhienmedia
        Get
            Return dieukhien_
        End Get
        Set(ByVal value As dieukhienmedia)
            dieukhien_ = value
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
    Public Property dtset() As DataSet
        Get
            Return dtset_
        End Get
        Set(ByVal value As DataSet)
            dtset_ = value
        End Set
    End Property

    ''' <summary>
    ''' Only a left double-click with a selection does anything. It sets userstop and stops
    ''' playback, resets the progress value to 0, then loads the matching path into the player's URL
    ''' and starts playback.
    ''' </summary>
    Private Sub listfiles_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles listfilesname.MouseDoubleClick
        If e.Button = Windows.Forms.MouseButtons.Left Then
            If listfilesname.SelectedIndex >= 0 Then
                ' Item i of Listfilespath is the path for name i, so copying the index first makes
                ' SelectedItem the path of the chosen name.
                Me.Listfilespath.SelectedIndex = Me.listfilesname.SelectedIndex
                manhinh_.userstop = True
                dieukhien_.mstop()
                manhinh_.tientrinh.curentvalue = 0
                manhinh_.player.URL = Me.Listfilespath.SelectedItem.ToString()
                dieukhien_.mplay()
            End If

        End If

    End Sub

    Private Sub list_files_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles listfilesname.SelectedIndexChanged
        Me.Listfilespath.SelectedIndex = Me.listfilesname.SelectedIndex
    End Sub

    ''' <summary>
    ''' A double-click on the control itself plays the selected file again but does not stop the
    ''' player or reset the progress value first.
    ''' </summary>
    Private Sub album_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDoubleClick
        If e.Button = Windows.Forms.MouseButtons.Left Then
            If listfilesname.SelectedIndex >= 0 Then
                Me.Listfilespath.SelectedIndex = Me.listfilesname.SelectedIndex
                manhinh_.player.URL = Me.Listfilespath.SelectedItem.ToString()
                dieukhien_.mplay()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Rows.Find searches by primary key, so the "album" table needs a key on the album name. On a
    ''' miss it shows a message, clears both data paths and returns "". On a hit it returns
    ''' mediapath and copies mediapath and picturepath into data.
    ''' </summary>
    Public Function layduongdan_album(ByVal tenalbum As String) As String


        Dim duongdan As String = ""
        Dim row As DataRow

        row = dtset_.Tables("album").Rows.Find(tenalbum)
        If row Is Nothing Then
            MsgBox("Không tìm thấy đường dẫn thư mục")
            data.duongdan_baihat = ""
            data.duongdan_anh = ""
            Return duongdan
        Else
            duongdan = row("mediapath")
            data.duongdan_baihat = duongdan
            data.duongdan_anh = row("picturepath")
            Return duongdan
        End If


    End Function


    ''' <summary>
    ''' Rebuilds Listboxpic2 with one item per album row. If the table is empty, the list stays
    ''' cleared.
    ''' </summary>
    Public Sub docdanhsach_album()

        Listboxpic2.clearlist()
        If dtset_.Tables("album").Rows.Count > 0 Then
            Dim row As DataRow
            ' The list is hidden while rows are added and is shown again only after the last row.
            Me.Listboxpic2.Visible = False
            For Each row In dtset_.Tables("album").Rows
                Me.Listboxpic2.additem(row("albumname"), row("mediapath"), row("picturepath"), dtset_)
            Next row
            Me.Listboxpic2.Visible = True

        End If


    End Sub

    ''' <summary>
    ''' Both buttons only hide this control. The hosting album_thumuc reacts to that through
    ''' Album1's VisibleChanged event.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Picturebutton1.Click, Picturebutton3.Click
        Me.Visible = False
    End Sub


    ''' <summary>
    ''' Each child control's width is set to 20 less than this control's width, for example 300
    ''' gives 280. Heights are left unchanged.
    ''' </summary>
    Private Sub album_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Dim x As Integer
        For x = 0 To Me.Controls.Count - 1
            Me.Controls(x).Width = Me.Width - 20

        Next
    End Sub

    Private Sub TableLayoutPanel2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TableLayoutPanel2.Paint

    End Sub

    Private Sub Picturebutton3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picturebutton3.Load

    End Sub

    Private Sub Listboxpic2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Listboxpic2.Load

    End Sub
End Class
