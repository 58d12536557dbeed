' Hosts two views, Album1 and Directorytree1, and switches between them: when one is hidden, the
' other receives the shared DataSet, manhinh and dieukhienmedia and is then shown. After each
' switch, listfiles and listpath point at the visible view's list boxes, so outside code reads
' whichever view is active. The dtset, manhinh and dieukhien properties must be assigned before
' Load, because Load copies them into Album1.
Imports System
Imports System.Windows.Forms
Public Class album_thumuc
    Dim dieukhien_ As dieukhienmedia
    Dim dtset_ As DataSet
    Dim manhinh_ As manhinh
    Dim listfiles_ As ListBox
    Dim listpath_ As ListBox
    Dim listpicture_ As ListBox

    Public Property dieukhien() As dieukhienmedia
        Get
            Return dieukhien_
        End Get
        Set(ByVal value As dieukhienmedia)
            dieukhien_ = value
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
    Public Property manhinh() As manhinh
        Get
            Return manhinh_
        End Get
        Set(ByVal value As manhinh)
            manhinh_ = value
        End Set
    End Property

    ''' <summary>
    ''' It is replaced on every view switch, so a reference read earlier can point at the hidden
    ''' view's list box.
    ''' </summary>
    Public Property listfiles() As ListBox
        Get
            Return listfiles_
        End Get
        Set(ByVal value As ListBox)
            listfiles_ = value
        End Set
    End Property

    Public Property listpath() As ListBox
        Get
            Return listpath_
        End Get
        Set(ByVal value As ListBox)
            listpath_ = value
        End Set
    End Property

    ''' <summary>
    ''' Set only in Load, so it keeps pointing at Album1's picture path list even while
    ''' Directorytree1 is shown.
    ''' </summary>
    Public Property listpicture() As ListBox
        Get
            Return listpicture_
        End Get
        Set(ByVal value As ListBox)
            listpicture_ = value
        End Set
    End Property
    ''' <summary>
    ''' When the directory view is hidden, Album1 is rewired and made visible. listpicture is not
    ''' changed here.
    ''' </summary>
    Private Sub Directorytree1_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Directorytree1.VisibleChanged
        Me.Refresh()
        If Directorytree1.Visible = False Then
            Album1.dtset = dtset_
            Album1.manhinh = manhinh_
            Album1.dieukhien = dieukhien_
            Album1.manhinh = manhinh_
            listpath = Album1.Listfilespath
            listfiles = Album1.listfilesname
            Album1.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' When Album1 is hidden, Directorytree1 is filled into the host, given the shared objects and
    ''' shown.
    ''' </summary>
    Private Sub Album1_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Album1.VisibleChanged
        Me.Refresh()
        If Album1.Visible = False Then
            Directorytree1.dtset = dtset_
            Directorytree1.manhinh = manhinh_
            Directorytree1.dieukhien = dieukhien_
            Directorytree1.Dock = DockStyle.Fill
            Directorytree1.manhinh = manhinh_
            listpath = Directorytree1.Listpath
            listfiles = Directorytree1.Listfiles
            Directorytree1.Visible = True
        End If
        ' Runs on every visibility change of Album1, both when it is hidden and when it is shown,
        ' so the album list is reloaded each time.
        Album1.docdanhsach_album()

    End Sub

    ''' <summary>
    ''' Wires Album1 as the initial view and points all three list properties at its list boxes.
    ''' </summary>
    Private Sub album_thumuc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Album1.dtset = dtset_
        Album1.manhinh = manhinh_
        Album1.dieukhien = dieukhien_
        Album1.manhinh = manhinh_
        listpath = Album1.Listfilespath
        listfiles = Album1.listfilesname
        listpicture = Album1.Listpicturepath
    End Sub

    Private Sub Album1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Album1.Load

    End Sub
End Class
