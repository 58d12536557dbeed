''' <summary>
''' Browses the machine's drives and folders in a tree and lists the media files of the selected
''' folder in two lists that stay in step: Listfiles holds file names and Listpath holds full paths
''' at the same index. On load, each logical drive becomes a root node whose first level of
''' subfolders is read at once. Deeper levels are read only when a folder is first expanded, using a
''' "_" placeholder child. Selecting a folder rebuilds both lists, and selectpath and chonchiso read
''' or set a position in them. The dieukhien and manhinh properties must be set before a file is
''' double-clicked, because that handler calls into both.
''' </summary>
Public Class directorytree
    Private dtset_ As DataSet
    Private manhinh_ As manhinh
    Private dieukhien_ As dieukhienmedia
    Public Property dieukhien() As dieukhienmedia
        Get
            Return dieukhien_
        End Get
        Set(ByVal Value As dieukhienmedia)
            dieukhien_ = Value
        End Set
    End Property


    Public Property dtset() As DataSet
        Get
            Return dtset_
        End Get
        Set(ByVal Value As DataSet)
            dtset_ = Value
        End Set
    End Property

    Public Property manhinh() As manhinh
        Get
            Return manhinh_
        End Get
        Set(ByVal Value As manhinh)
            manhinh_ = Value
        End Set
    End Property

    Private Sub directorytree_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Treefiles.Visible = False
        Treefiles.Width = Me.Width
        Treefiles.Height = Me.Height
        Treefiles.Visible = True

    End Sub
    ''' <summary>
    ''' Adds one level of subfolders under dirnode, giving each a "_" child so the tree shows an
    ''' expand mark without reading further down. An exception from an unreadable folder or a drive
    ''' that is not ready ends the loop quietly and keeps any children already added.
    ''' </summary>
    Private Sub fill(ByVal dirnode As TreeNode)
        Dim di As New IO.DirectoryInfo(duongdan(dirnode))
        Dim chdi As IO.DirectoryInfo
        Dim child As TreeNode
        Try
            For Each chdi In di.GetDirectories
                child = New TreeNode(chdi.Name)
                child.Name = chdi.Name
                child.Text = chdi.Name
                dirnode.Nodes.Add(child)
                child.Nodes.Add("_")

            Next
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' The folder a node stands for. Drive nodes end in a separator, so FullPath doubles it, e.g.
    ''' "C:\" + "\" + "Music" gives "C:\\Music", or "/" + "/" + "home" gives "//home".
    ''' </summary>
    Private Function duongdan(ByVal node As TreeNode) As String
        Return node.FullPath.Replace(Treefiles.PathSeparator & Treefiles.PathSeparator, Treefiles.PathSeparator)
    End Function

    Private Sub directorytree_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim drives() As String = IO.Directory.GetLogicalDrives
        Dim dr As String
        Dim dn As TreeNode
        ' Node paths are joined with this system's separator, so FullPath is a path it can open.
        Treefiles.PathSeparator = IO.Path.DirectorySeparatorChar
        ' Drive roots are filled at load time, so each drive that has subfolders can be expanded
        ' straight away.
        For Each dr In drives
            dn = New TreeNode(dr)
            dn.ForeColor = Color.Blue
            Treefiles.Nodes.Add(dn)
            fill(dn)
        Next
    End Sub

    Private Sub Treefiles_BeforeExpand(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles Treefiles.BeforeExpand
        ' A first child named "_" marks a node that has not been filled yet. Once fill runs the
        ' placeholder is gone, so later expansions keep the children that were already loaded.
        If e.Node.Nodes(0).Text = "_" Then
            ' Redrawing is paused while the placeholder is cleared and the real children are
            ' added.
            Treefiles.BeginUpdate()
            e.Node.Nodes.Clear()
            fill(e.Node)
            Treefiles.EndUpdate()
        End If
    End Sub
    Private Sub Treefiles_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles Treefiles.AfterSelect
        Listfiles.Items.Clear()
        Listpath.Items.Clear()
        Dim KL, chiso As String
        Dim dir() As String
        ' Both lists are cleared first, so a folder that cannot be read leaves them empty, or
        ' holding whatever was added before the error.
        Try
            dir = IO.Directory.GetFiles(duongdan(Me.Treefiles.SelectedNode))
            For Each chiso In dir
                ' The extension is upper-cased before matching, so "C:\Music\a.Mp3" gives ".MP3".
                ' That file adds "a.Mp3" to Listfiles and the full path to Listpath at the same
                ' index.
                KL = IO.Path.GetExtension(chiso).ToUpper
                If KL = ".DAT" Or KL = ".MP3" Or KL = ".AVI" Or KL = ".WMA" Or KL = ".MP4" Or KL = ".WMV" Or KL = ".MPG" Then
                    Listfiles.Items.Add(IO.Path.GetFileName(chiso))
                    Listpath.Items.Add(chiso)
                End If
                ' This runs for every file in the loop, so the first matching file ends up
                ' selected in both lists.
                If Listfiles.Items.Count > 0 Then
                    Listfiles.SelectedIndex = 0
                    Listpath.SelectedIndex = 0
                End If
            Next chiso

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Selects the same row in both lists. An index equal to or past the count shows a message and
    ''' leaves the selection unchanged.
    ''' </summary>
    Public Sub chonchiso(ByVal index As Integer)
        If index >= Listfiles.Items.Count Then
            MsgBox("File lựa chọn ngoài danh sách")
        Else
            Listfiles.SelectedIndex = index
            Listpath.SelectedIndex = index
        End If
    End Sub
    ''' <summary>
    ''' Returns the full path of the selected row. With no selection, it selects row 0 and returns
    ''' that path, or returns "" when the list is empty.
    ''' </summary>
    Public Function selectpath() As String
        If Listpath.SelectedIndex <> -1 Then
            Return (Listpath.SelectedItem.ToString)
        Else
            If Listfiles.Items.Count = 0 Then
                Return ""
            Else
                Listfiles.SelectedIndex = 0
                Listpath.SelectedIndex = 0
                Return (Listpath.SelectedItem.ToString)
            End If

        End If
    End Function

    ''' <summary>
    ''' Keeps the path list on the same row, so Listpath.SelectedItem matches the shown name.
    ''' </summary>
    Private Sub Listfiles_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Listfiles.SelectedIndexChanged
        If Listfiles.SelectedIndex >= 0 Then
            Listpath.SelectedIndex = Listfiles.SelectedIndex
        End If

    End Sub

    ''' <summary>
    ''' Opens the album dialog for the selected folder, with its last path part as the name;
    ''' "C:\Music\Rock" gives "Rock". With no node selected, duongdan throws and the catch shows its
    ''' prompt.
    ''' </summary>
    Private Sub cnd_luualbum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picturebutton1.Click
        taoalbum.dtset = fmain.DataSet1
        Try
            taoalbum.tbox_thumucnhac.Text = duongdan(Treefiles.SelectedNode)
            taoalbum.albumId = -1
            taoalbum.tbox_tenalbum.Text = IO.Path.GetFileName(taoalbum.tbox_thumucnhac.Text)
            ' The taoalbum fields above are already set even when this check stops the dialog from
            ' opening.
            If Listfiles.Items.Count <= 0 Then
                MsgBox("Bạn đã chọn một thư mục không có File Media, Xin chọn thư mục khác")
                Exit Sub
            End If
            taoalbum.ShowDialog()
        Catch ex As Exception
            MsgBox("Xin hãy chọn một thư mục chứa File Media trước")
        End Try

    End Sub

    Private Sub cmd_album_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picturebutton2.Click
        Me.Visible = False
    End Sub

    Private Sub Listfiles_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Listfiles.MouseDoubleClick
        If e.Button = Windows.Forms.MouseButtons.Left Then

            If Listfiles.SelectedIndex >= 0 Then
                Listpath.SelectedIndex = Listfiles.SelectedIndex
                ' Playback is stopped, with userstop set first, before the new URL is assigned and
                ' playback starts.
                manhinh_.userstop = True
                dieukhien_.mstop()
                manhinh_.player.URL = Listpath.SelectedItem.ToString
                dieukhien_.mplay()
            End If
        End If
    End Sub

    Private Sub Picturebutton2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picturebutton2.Load
    End Sub

    Private Sub Picturebutton1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Picturebutton1.Load
    End Sub
End Class
