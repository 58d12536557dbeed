<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class directorytree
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(directorytree))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Picturebutton2 = New vcd2.picturebutton()
        Me.Picturebutton1 = New vcd2.picturebutton()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Listfiles = New System.Windows.Forms.ListBox()
        Me.Listpath = New System.Windows.Forms.ListBox()
        Me.Treefiles = New System.Windows.Forms.TreeView()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.SplitContainer1, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 88.26406!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.73594!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(235, 409)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Picturebutton2, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Picturebutton1, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 364)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 70.58823!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 29.41176!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(229, 42)
        Me.TableLayoutPanel3.TabIndex = 4
        '
        'Picturebutton2
        '
        Me.Picturebutton2.BackgroundImage = CType(resources.GetObject("Picturebutton2.BackgroundImage"), System.Drawing.Image)
        Me.Picturebutton2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Picturebutton2.cathinhtron = True
        Me.Picturebutton2.Location = New System.Drawing.Point(117, 3)
        Me.Picturebutton2.Name = "Picturebutton2"
        Me.Picturebutton2.pictureBackground = CType(resources.GetObject("Picturebutton2.pictureBackground"), System.Drawing.Image)
        Me.Picturebutton2.PictureMouseDown = CType(resources.GetObject("Picturebutton2.PictureMouseDown"), System.Drawing.Image)
        Me.Picturebutton2.PictureMouseIn = CType(resources.GetObject("Picturebutton2.PictureMouseIn"), System.Drawing.Image)
        Me.Picturebutton2.Size = New System.Drawing.Size(96, 36)
        Me.Picturebutton2.TabIndex = 3
        '
        'Picturebutton1
        '
        Me.Picturebutton1.BackgroundImage = My.Resources.Resources.makeab
        Me.Picturebutton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Picturebutton1.cathinhtron = True
        Me.Picturebutton1.Location = New System.Drawing.Point(3, 3)
        Me.Picturebutton1.Name = "Picturebutton1"
        Me.Picturebutton1.pictureBackground = My.Resources.Resources.makeab
        Me.Picturebutton1.PictureMouseDown = My.Resources.Resources.makeab_d
        Me.Picturebutton1.PictureMouseIn = My.Resources.Resources.makeab_m
        Me.Picturebutton1.Size = New System.Drawing.Size(96, 36)
        Me.Picturebutton1.TabIndex = 2
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Listfiles)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Listpath)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Treefiles)
        Me.SplitContainer1.Size = New System.Drawing.Size(229, 355)
        Me.SplitContainer1.SplitterDistance = 125
        Me.SplitContainer1.TabIndex = 3
        '
        'Listfiles
        '
        Me.Listfiles.BackColor = System.Drawing.Color.Black
        Me.Listfiles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Listfiles.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Listfiles.ForeColor = System.Drawing.Color.Lime
        Me.Listfiles.ItemHeight = 16
        Me.Listfiles.Location = New System.Drawing.Point(0, 0)
        Me.Listfiles.Margin = New System.Windows.Forms.Padding(0)
        Me.Listfiles.Name = "Listfiles"
        Me.Listfiles.Size = New System.Drawing.Size(229, 116)
        Me.Listfiles.TabIndex = 0
        '
        'Listpath
        '
        Me.Listpath.BackColor = System.Drawing.Color.Black
        Me.Listpath.ForeColor = System.Drawing.Color.Lime
        Me.Listpath.FormattingEnabled = True
        Me.Listpath.Location = New System.Drawing.Point(158, 0)
        Me.Listpath.Name = "Listpath"
        Me.Listpath.Size = New System.Drawing.Size(92, 108)
        Me.Listpath.TabIndex = 1
        Me.Listpath.Visible = False
        '
        'Treefiles
        '
        Me.Treefiles.BackColor = System.Drawing.Color.LightBlue
        Me.Treefiles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Treefiles.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Treefiles.ImageKey = "WZCLOSE.BMP"
        Me.Treefiles.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Treefiles.Location = New System.Drawing.Point(0, 0)
        Me.Treefiles.Name = "Treefiles"
        Me.Treefiles.SelectedImageKey = "open.ico"
        Me.Treefiles.Size = New System.Drawing.Size(229, 226)
        Me.Treefiles.TabIndex = 1
        '
        'directorytree
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.DoubleBuffered = True
        Me.Name = "directorytree"
        Me.Size = New System.Drawing.Size(235, 409)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Listfiles As System.Windows.Forms.ListBox
    Friend WithEvents Listpath As System.Windows.Forms.ListBox
    Friend WithEvents Treefiles As System.Windows.Forms.TreeView
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Picturebutton1 As vcd2.picturebutton
    Friend WithEvents Picturebutton2 As vcd2.picturebutton

End Class
