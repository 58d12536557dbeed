Imports System
Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class album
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(album))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Listpicturepath = New System.Windows.Forms.ListBox()
        Me.Listfilespath = New System.Windows.Forms.ListBox()
        Me.Picturebutton3 = New vcd2.picturebutton()
        Me.listfilesname = New System.Windows.Forms.ListBox()
        Me.Listboxpic2 = New vcd2.listboxpic()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.listfilesname, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Listboxpic2, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 43.40102!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 56.59898!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(241, 441)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.6383!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 69.3617!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Picturebutton3, 1, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 397)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 46.34146!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 53.65854!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(235, 41)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Listpicturepath, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Listfilespath, 0, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(66, 35)
        Me.TableLayoutPanel3.TabIndex = 3
        '
        'Listpicturepath
        '
        Me.Listpicturepath.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Listpicturepath.FormattingEnabled = True
        Me.Listpicturepath.Location = New System.Drawing.Point(3, 20)
        Me.Listpicturepath.Name = "Listpicturepath"
        Me.Listpicturepath.Size = New System.Drawing.Size(60, 4)
        Me.Listpicturepath.TabIndex = 3
        Me.Listpicturepath.Visible = False
        '
        'Listfilespath
        '
        Me.Listfilespath.FormattingEnabled = True
        Me.Listfilespath.Location = New System.Drawing.Point(3, 3)
        Me.Listfilespath.Name = "Listfilespath"
        Me.Listfilespath.Size = New System.Drawing.Size(60, 4)
        Me.Listfilespath.TabIndex = 2
        Me.Listfilespath.Visible = False
        '
        'Picturebutton3
        '
        Me.Picturebutton3.BackgroundImage = My.Resources.Resources.files
        Me.Picturebutton3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Picturebutton3.cathinhtron = True
        Me.Picturebutton3.Location = New System.Drawing.Point(75, 3)
        Me.Picturebutton3.Name = "Picturebutton3"
        Me.Picturebutton3.pictureBackground = My.Resources.Resources.files
        Me.Picturebutton3.PictureMouseDown = My.Resources.Resources.filesd
        Me.Picturebutton3.PictureMouseIn = My.Resources.Resources.filesm
        Me.Picturebutton3.Size = New System.Drawing.Size(75, 35)
        Me.Picturebutton3.TabIndex = 4
        '
        'listfilesname
        '
        Me.listfilesname.BackColor = System.Drawing.Color.Black
        Me.listfilesname.Dock = System.Windows.Forms.DockStyle.Fill
        Me.listfilesname.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listfilesname.ForeColor = System.Drawing.Color.Lime
        Me.listfilesname.FormattingEnabled = True
        Me.listfilesname.ItemHeight = 16
        Me.listfilesname.Location = New System.Drawing.Point(0, 0)
        Me.listfilesname.Margin = New System.Windows.Forms.Padding(0)
        Me.listfilesname.Name = "listfilesname"
        Me.listfilesname.Size = New System.Drawing.Size(241, 164)
        Me.listfilesname.TabIndex = 0
        '
        'Listboxpic2
        '
        Me.Listboxpic2.AutoScroll = True
        Me.Listboxpic2.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Listboxpic2.BackgroundImage = CType(resources.GetObject("Listboxpic2.BackgroundImage"), System.Drawing.Image)
        Me.Listboxpic2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Listboxpic2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Listboxpic2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Listboxpic2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Listboxpic2.listfilesname = Me.listfilesname
        Me.Listboxpic2.listfilespath = Me.Listfilespath
        Me.Listboxpic2.listfilespicture = Me.Listpicturepath
        Me.Listboxpic2.Location = New System.Drawing.Point(0, 171)
        Me.Listboxpic2.manhinh = Nothing
        Me.Listboxpic2.Margin = New System.Windows.Forms.Padding(0)
        Me.Listboxpic2.Name = "Listboxpic2"
        Me.Listboxpic2.selectalbum = 0
        Me.Listboxpic2.Size = New System.Drawing.Size(241, 223)
        Me.Listboxpic2.TabIndex = 3
        '
        'album
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.DoubleBuffered = True
        Me.Name = "album"
        Me.Size = New System.Drawing.Size(241, 441)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents listfilesname As System.Windows.Forms.ListBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Picturebutton1 As vcd2.picturebutton
    Friend WithEvents Listboxpic1 As vcd2.listboxpic
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Listpicturepath As System.Windows.Forms.ListBox
    Friend WithEvents Listfilespath As System.Windows.Forms.ListBox
    Friend WithEvents Listboxpic2 As vcd2.listboxpic
    Friend WithEvents Picturebutton2 As vcd2.picturebutton
    Friend WithEvents Picturebutton3 As vcd2.picturebutton

End Class
