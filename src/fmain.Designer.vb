<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fmain))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.Ttientrinh1 = New vcd2.ttientrinh
        Me.Manhinh = New vcd2.manhinh
        Me.Album_thumuc1 = New vcd2.album_thumuc
        Me.Dieukhienmedia1 = New vcd2.dieukhienmedia
        Me.DataSet1 = New System.Data.DataSet
        Me.DataTable1 = New System.Data.DataTable
        Me.DataColumn1 = New System.Data.DataColumn
        Me.DataColumn2 = New System.Data.DataColumn
        Me.DataColumn3 = New System.Data.DataColumn
        Me.DataColumn5 = New System.Data.DataColumn
        Me.DataTable2 = New System.Data.DataTable
        Me.DataColumn4 = New System.Data.DataColumn
        Me.TableLayoutPanel_dieukien = New System.Windows.Forms.TableLayoutPanel
        Me.cmd_full = New vcd2.picturebutton
        Me.Picturebutton1 = New vcd2.picturebutton
        Me.Tvolumn1 = New vcd2.tvolumn
        Me.Movewindow_titlebar = New vcd2.movewindow
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.Movewindow_size = New vcd2.movewindow
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel
        Me.PictureBox20 = New System.Windows.Forms.PictureBox
        Me.PictureBox19 = New System.Windows.Forms.PictureBox
        Me.kiemtraphim = New System.Windows.Forms.Timer(Me.components)
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel_dieukien.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TableLayoutPanel2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.SplitContainer1.Size = New System.Drawing.Size(738, 451)
        Me.SplitContainer1.SplitterDistance = 462
        Me.SplitContainer1.SplitterWidth = 5
        Me.SplitContainer1.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.CornflowerBlue
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 12.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 14.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.PictureBox1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.PictureBox2, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.PictureBox3, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.PictureBox4, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.PictureBox5, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.PictureBox6, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.PictureBox7, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.PictureBox8, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.PictureBox9, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Movewindow_titlebar, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Manhinh, 1, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 4
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 11.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(462, 451)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.trentrai
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(12, 30)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.trai
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Location = New System.Drawing.Point(0, 30)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(12, 338)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 4
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.trai2
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox3.Location = New System.Drawing.Point(0, 368)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(12, 72)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 5
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.CornflowerBlue
        Me.PictureBox4.BackgroundImage = My.Resources.Resources.traiduoi
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox4.Location = New System.Drawing.Point(0, 440)
        Me.PictureBox4.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(12, 11)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 6
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = My.Resources.Resources.duoi
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox5.Location = New System.Drawing.Point(12, 440)
        Me.PictureBox5.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(436, 11)
        Me.PictureBox5.TabIndex = 7
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImage = My.Resources.Resources.duoiphai1
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox6.Location = New System.Drawing.Point(448, 440)
        Me.PictureBox6.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(14, 11)
        Me.PictureBox6.TabIndex = 8
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackgroundImage = My.Resources.Resources.phaiduoi1
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox7.Location = New System.Drawing.Point(448, 368)
        Me.PictureBox7.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(14, 72)
        Me.PictureBox7.TabIndex = 9
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackgroundImage = My.Resources.Resources.phai1
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox8.Location = New System.Drawing.Point(448, 30)
        Me.PictureBox8.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(14, 338)
        Me.PictureBox8.TabIndex = 10
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackgroundImage = My.Resources.Resources.trenphai1
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox9.Location = New System.Drawing.Point(448, 0)
        Me.PictureBox9.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(14, 30)
        Me.PictureBox9.TabIndex = 11
        Me.PictureBox9.TabStop = False
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Ttientrinh1, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel_dieukien, 0, 1)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(15, 371)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 29.31034!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 70.68965!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(430, 66)
        Me.TableLayoutPanel3.TabIndex = 12
        '
        'Ttientrinh1
        '
        Me.Ttientrinh1.BackColor = System.Drawing.SystemColors.Control
        Me.Ttientrinh1.BackgroundImage = CType(resources.GetObject("Ttientrinh1.BackgroundImage"), System.Drawing.Image)
        Me.Ttientrinh1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ttientrinh1.curentvalue = 1
        Me.Ttientrinh1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ttientrinh1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Ttientrinh1.Location = New System.Drawing.Point(0, 0)
        Me.Ttientrinh1.manhinh = Me.Manhinh
        Me.Ttientrinh1.Margin = New System.Windows.Forms.Padding(0)
        Me.Ttientrinh1.maxvalue = 100
        Me.Ttientrinh1.minvalue = 0
        Me.Ttientrinh1.Name = "Ttientrinh1"
        Me.Ttientrinh1.Size = New System.Drawing.Size(430, 19)
        Me.Ttientrinh1.TabIndex = 2
        '
        'Manhinh
        '
        Me.Manhinh.album_thumuc = Me.Album_thumuc1
        Me.Manhinh.BackColor = System.Drawing.Color.Black
        Me.Manhinh.BackgroundImage = CType(resources.GetObject("Manhinh.BackgroundImage"), System.Drawing.Image)
        Me.Manhinh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Manhinh.dieukhienmedia = Me.Dieukhienmedia1
        Me.Manhinh.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Manhinh.dtset = Me.DataSet1
        Me.Manhinh.Location = New System.Drawing.Point(15, 33)
        Me.Manhinh.Name = "Manhinh"
        Me.Manhinh.Size = New System.Drawing.Size(430, 332)
        Me.Manhinh.TabIndex = 14
        Me.Manhinh.tientrinh = Me.Ttientrinh1
        '
        'Album_thumuc1
        '
        Me.Album_thumuc1.BackColor = System.Drawing.Color.Transparent
        Me.Album_thumuc1.dieukhien = Me.Dieukhienmedia1
        Me.Album_thumuc1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Album_thumuc1.dtset = Me.DataSet1
        Me.Album_thumuc1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Album_thumuc1.Location = New System.Drawing.Point(12, 20)
        Me.Album_thumuc1.manhinh = Me.Manhinh
        Me.Album_thumuc1.Name = "Album_thumuc1"
        Me.Album_thumuc1.Size = New System.Drawing.Size(244, 391)
        Me.Album_thumuc1.TabIndex = 12
        '
        'Dieukhienmedia1
        '
        Me.Dieukhienmedia1.album_thumuc = Me.Album_thumuc1
        Me.Dieukhienmedia1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Dieukhienmedia1.BackColor = System.Drawing.Color.Transparent
        Me.Dieukhienmedia1.Location = New System.Drawing.Point(101, 10)
        Me.Dieukhienmedia1.manhinh = Me.Manhinh
        Me.Dieukhienmedia1.Margin = New System.Windows.Forms.Padding(0)
        Me.Dieukhienmedia1.Name = "Dieukhienmedia1"
        Me.Dieukhienmedia1.Size = New System.Drawing.Size(113, 27)
        Me.Dieukhienmedia1.TabIndex = 2
        Me.Dieukhienmedia1.tientrinh = Me.Ttientrinh1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1, Me.DataTable2})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn5})
        Me.DataTable1.Constraints.AddRange(New System.Data.Constraint() {New System.Data.UniqueConstraint("Constraint1", New String() {"albumname"}, True)})
        Me.DataTable1.PrimaryKey = New System.Data.DataColumn() {Me.DataColumn1}
        Me.DataTable1.TableName = "album"
        '
        'DataColumn1
        '
        Me.DataColumn1.AllowDBNull = False
        Me.DataColumn1.ColumnName = "albumname"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "mediapath"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "password"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "picturepath"
        '
        'DataTable2
        '
        Me.DataTable2.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn4})
        Me.DataTable2.TableName = "picturefiles"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "path"
        '
        'TableLayoutPanel_dieukien
        '
        Me.TableLayoutPanel_dieukien.ColumnCount = 5
        Me.TableLayoutPanel_dieukien.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 58.56354!))
        Me.TableLayoutPanel_dieukien.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 41.43646!))
        Me.TableLayoutPanel_dieukien.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 115.0!))
        Me.TableLayoutPanel_dieukien.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 168.0!))
        Me.TableLayoutPanel_dieukien.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel_dieukien.Controls.Add(Me.cmd_full, 1, 0)
        Me.TableLayoutPanel_dieukien.Controls.Add(Me.Picturebutton1, 0, 0)
        Me.TableLayoutPanel_dieukien.Controls.Add(Me.Dieukhienmedia1, 2, 0)
        Me.TableLayoutPanel_dieukien.Controls.Add(Me.Tvolumn1, 3, 0)
        Me.TableLayoutPanel_dieukien.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel_dieukien.Location = New System.Drawing.Point(0, 19)
        Me.TableLayoutPanel_dieukien.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel_dieukien.Name = "TableLayoutPanel_dieukien"
        Me.TableLayoutPanel_dieukien.RowCount = 1
        Me.TableLayoutPanel_dieukien.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel_dieukien.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel_dieukien.Size = New System.Drawing.Size(430, 47)
        Me.TableLayoutPanel_dieukien.TabIndex = 1
        '
        'cmd_full
        '
        Me.cmd_full.AllowDrop = True
        Me.cmd_full.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.cmd_full.BackgroundImage = My.Resources.Resources.full
        Me.cmd_full.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmd_full.cathinhtron = False
        Me.cmd_full.Location = New System.Drawing.Point(62, 10)
        Me.cmd_full.Name = "cmd_full"
        Me.cmd_full.pictureBackground = My.Resources.Resources.full
        Me.cmd_full.PictureMouseDown = My.Resources.Resources.full
        Me.cmd_full.PictureMouseIn = My.Resources.Resources.fullm
        Me.cmd_full.Size = New System.Drawing.Size(35, 26)
        Me.cmd_full.TabIndex = 3
        '
        'Picturebutton1
        '
        Me.Picturebutton1.BackgroundImage = CType(resources.GetObject("Picturebutton1.BackgroundImage"), System.Drawing.Image)
        Me.Picturebutton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Picturebutton1.cathinhtron = True
        Me.Picturebutton1.Location = New System.Drawing.Point(3, 3)
        Me.Picturebutton1.Name = "Picturebutton1"
        Me.Picturebutton1.pictureBackground = CType(resources.GetObject("Picturebutton1.pictureBackground"), System.Drawing.Image)
        Me.Picturebutton1.PictureMouseDown = My.Resources.Resources.exitd
        Me.Picturebutton1.PictureMouseIn = My.Resources.Resources.exitm
        Me.Picturebutton1.Size = New System.Drawing.Size(53, 36)
        Me.Picturebutton1.TabIndex = 0
        '
        'Tvolumn1
        '
        Me.Tvolumn1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Tvolumn1.anhnen = My.Resources.Resources.vol
        Me.Tvolumn1.anhnenmouse = My.Resources.Resources.volm
        Me.Tvolumn1.anhnenmoved = My.Resources.Resources.volmed
        Me.Tvolumn1.BackgroundImage = My.Resources.Resources.vol
        Me.Tvolumn1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tvolumn1.curentvalue = 50
        Me.Tvolumn1.Location = New System.Drawing.Point(254, 14)
        Me.Tvolumn1.manhinh = Me.Manhinh
        Me.Tvolumn1.maxvalue = 100
        Me.Tvolumn1.minvalue = 0
        Me.Tvolumn1.Name = "Tvolumn1"
        Me.Tvolumn1.Size = New System.Drawing.Size(92, 18)
        Me.Tvolumn1.TabIndex = 4
        '
        'Movewindow_titlebar
        '
        Me.Movewindow_titlebar.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Movewindow_titlebar.BackgroundImage = My.Resources.Resources.tieude
        Me.Movewindow_titlebar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Movewindow_titlebar.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Movewindow_titlebar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Movewindow_titlebar.Location = New System.Drawing.Point(12, 0)
        Me.Movewindow_titlebar.Margin = New System.Windows.Forms.Padding(0)
        Me.Movewindow_titlebar.Name = "Movewindow_titlebar"
        Me.Movewindow_titlebar.resizewindow = False
        Me.Movewindow_titlebar.Size = New System.Drawing.Size(436, 30)
        Me.Movewindow_titlebar.TabIndex = 13
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.508772!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 92.674!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.029304!))
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox10, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox11, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox12, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox13, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox14, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox15, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox16, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox17, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox18, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Movewindow_size, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Album_thumuc1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel4, 1, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 4.188482!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 95.81152!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 9.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(271, 451)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'PictureBox10
        '
        Me.PictureBox10.BackgroundImage = CType(resources.GetObject("PictureBox10.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox10.Location = New System.Drawing.Point(259, 17)
        Me.PictureBox10.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(12, 397)
        Me.PictureBox10.TabIndex = 2
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackgroundImage = My.Resources.Resources.trendk
        Me.PictureBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox11.Location = New System.Drawing.Point(9, 0)
        Me.PictureBox11.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(250, 17)
        Me.PictureBox11.TabIndex = 3
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackgroundImage = My.Resources.Resources.trentraidk
        Me.PictureBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox12.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox12.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(9, 17)
        Me.PictureBox12.TabIndex = 4
        Me.PictureBox12.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackgroundImage = My.Resources.Resources.traidk
        Me.PictureBox13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox13.Location = New System.Drawing.Point(0, 17)
        Me.PictureBox13.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(9, 397)
        Me.PictureBox13.TabIndex = 5
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackgroundImage = My.Resources.Resources.traiduoidk
        Me.PictureBox14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox14.Location = New System.Drawing.Point(0, 441)
        Me.PictureBox14.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(9, 10)
        Me.PictureBox14.TabIndex = 6
        Me.PictureBox14.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackgroundImage = My.Resources.Resources.traidk
        Me.PictureBox15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox15.Location = New System.Drawing.Point(0, 414)
        Me.PictureBox15.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(9, 27)
        Me.PictureBox15.TabIndex = 7
        Me.PictureBox15.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackgroundImage = My.Resources.Resources.duoidk
        Me.PictureBox16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox16.Location = New System.Drawing.Point(9, 441)
        Me.PictureBox16.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(250, 10)
        Me.PictureBox16.TabIndex = 8
        Me.PictureBox16.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.BackgroundImage = My.Resources.Resources.phaiduoidk
        Me.PictureBox17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox17.Location = New System.Drawing.Point(259, 441)
        Me.PictureBox17.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(12, 10)
        Me.PictureBox17.TabIndex = 9
        Me.PictureBox17.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.BackgroundImage = My.Resources.Resources.phaidkd
        Me.PictureBox18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox18.Location = New System.Drawing.Point(259, 414)
        Me.PictureBox18.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(12, 27)
        Me.PictureBox18.TabIndex = 10
        Me.PictureBox18.TabStop = False
        '
        'Movewindow_size
        '
        Me.Movewindow_size.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Movewindow_size.BackgroundImage = My.Resources.Resources.move
        Me.Movewindow_size.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Movewindow_size.Cursor = System.Windows.Forms.Cursors.SizeNESW
        Me.Movewindow_size.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Movewindow_size.Location = New System.Drawing.Point(259, 0)
        Me.Movewindow_size.Margin = New System.Windows.Forms.Padding(0)
        Me.Movewindow_size.Name = "Movewindow_size"
        Me.Movewindow_size.resizewindow = True
        Me.Movewindow_size.Size = New System.Drawing.Size(12, 17)
        Me.Movewindow_size.TabIndex = 11
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.PictureBox20, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.PictureBox19, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(9, 414)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(250, 27)
        Me.TableLayoutPanel4.TabIndex = 13
        '
        'PictureBox20
        '
        Me.PictureBox20.BackgroundImage = My.Resources.Resources.viengoc2
        Me.PictureBox20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox20.Location = New System.Drawing.Point(125, 0)
        Me.PictureBox20.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(125, 27)
        Me.PictureBox20.TabIndex = 1
        Me.PictureBox20.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.BackgroundImage = My.Resources.Resources.viengoc1
        Me.PictureBox19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox19.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox19.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(125, 27)
        Me.PictureBox19.TabIndex = 0
        Me.PictureBox19.TabStop = False
        '
        'kiemtraphim
        '
        Me.kiemtraphim.Enabled = True
        '
        'fmain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(738, 451)
        Me.ControlBox = False
        Me.Controls.Add(Me.SplitContainer1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MinimumSize = New System.Drawing.Size(738, 451)
        Me.Name = "fmain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VCD-MP3"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel_dieukien.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel4.ResumeLayout(False)
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel_dieukien As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Movewindow_size As vcd2.movewindow
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataTable2 As System.Data.DataTable
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents kiemtraphim As System.Windows.Forms.Timer
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents Album_thumuc1 As vcd2.album_thumuc
    Friend WithEvents Ttientrinh1 As vcd2.ttientrinh
    Friend WithEvents Dieukhienmedia1 As vcd2.dieukhienmedia
    Friend WithEvents Picturebutton1 As vcd2.picturebutton
    Friend WithEvents Movewindow_titlebar As vcd2.movewindow
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents cmd_full As vcd2.picturebutton
    Friend WithEvents Tvolumn1 As vcd2.tvolumn
    Friend WithEvents Manhinh As vcd2.manhinh

End Class
