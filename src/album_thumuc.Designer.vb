Imports System
Imports System.Windows.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class album_thumuc
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Album1 = New vcd2.album()
        Me.Directorytree1 = New vcd2.directorytree()
        Me.SuspendLayout()
        '
        'Album1
        '
        Me.Album1.BackColor = System.Drawing.Color.Transparent
        Me.Album1.dieukhien = Nothing
        Me.Album1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Album1.dtset = Nothing
        Me.Album1.Location = New System.Drawing.Point(0, 0)
        Me.Album1.manhinh = Nothing
        Me.Album1.Name = "Album1"
        Me.Album1.Size = New System.Drawing.Size(229, 464)
        Me.Album1.TabIndex = 0
        '
        'Directorytree1
        '
        Me.Directorytree1.BackColor = System.Drawing.Color.Transparent
        Me.Directorytree1.dieukhien = Nothing
        Me.Directorytree1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Directorytree1.dtset = Nothing
        Me.Directorytree1.Location = New System.Drawing.Point(0, 0)
        Me.Directorytree1.manhinh = Nothing
        Me.Directorytree1.Name = "Directorytree1"
        Me.Directorytree1.Size = New System.Drawing.Size(229, 464)
        Me.Directorytree1.TabIndex = 1
        Me.Directorytree1.Visible = False
        '
        'album_thumuc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.Album1)
        Me.Controls.Add(Me.Directorytree1)
        Me.DoubleBuffered = True
        Me.Name = "album_thumuc"
        Me.Size = New System.Drawing.Size(229, 464)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Album1 As vcd2.album
    Friend WithEvents Directorytree1 As vcd2.directorytree
End Class
