<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class itembutton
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(itembutton))
        Me.edit = New vcd2.picturebutton()
        Me.delete = New vcd2.picturebutton()
        Me.nen = New vcd2.picturebutton()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.SuspendLayout()
        '
        'edit
        '
        Me.edit.BackgroundImage = My.Resources.Resources.edit
        Me.edit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.edit.cathinhtron = True
        Me.edit.Location = New System.Drawing.Point(37, 0)
        Me.edit.Margin = New System.Windows.Forms.Padding(24, 20, 24, 20)
        Me.edit.Name = "edit"
        Me.edit.pictureBackground = My.Resources.Resources.edit
        Me.edit.PictureMouseDown = My.Resources.Resources.edit
        Me.edit.PictureMouseIn = My.Resources.Resources.editm
        Me.edit.Size = New System.Drawing.Size(28, 26)
        Me.edit.TabIndex = 2
        Me.edit.TabStop = False
        '
        'delete
        '
        Me.delete.BackgroundImage = My.Resources.Resources.delete1
        Me.delete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.delete.cathinhtron = True
        Me.delete.Location = New System.Drawing.Point(0, 0)
        Me.delete.Margin = New System.Windows.Forms.Padding(24, 20, 24, 20)
        Me.delete.Name = "delete"
        Me.delete.pictureBackground = My.Resources.Resources.delete1
        Me.delete.PictureMouseDown = My.Resources.Resources.delete1
        Me.delete.PictureMouseIn = My.Resources.Resources.deletem
        Me.delete.Size = New System.Drawing.Size(25, 26)
        Me.delete.TabIndex = 3
        Me.delete.TabStop = False
        '
        'nen
        '
        Me.nen.BackgroundImage = My.Resources.Resources.nenxanh
        Me.nen.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.nen.cathinhtron = False
        Me.nen.CausesValidation = False
        Me.nen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.nen.Location = New System.Drawing.Point(0, 0)
        Me.nen.Margin = New System.Windows.Forms.Padding(0)
        Me.nen.Name = "nen"
        Me.nen.pictureBackground = My.Resources.Resources.nenxanh
        Me.nen.PictureMouseDown = My.Resources.Resources.nentim
        Me.nen.PictureMouseIn = My.Resources.Resources.nenchon
        Me.nen.Size = New System.Drawing.Size(360, 26)
        Me.nen.TabIndex = 1
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "nenchon.jpg")
        '
        'itembutton
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.edit)
        Me.Controls.Add(Me.delete)
        Me.Controls.Add(Me.nen)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "itembutton"
        Me.Size = New System.Drawing.Size(360, 26)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents nen As vcd2.picturebutton
    Friend WithEvents delete As vcd2.picturebutton
    Friend WithEvents edit As vcd2.picturebutton
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList

End Class
