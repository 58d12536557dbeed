<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ttientrinh
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ttientrinh))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.conchay = New System.Windows.Forms.PictureBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.conchay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Image = My.Resources.nentruot4
        Me.PictureBox1.Location = New System.Drawing.Point(65, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(360, 18)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'conchay
        '
        Me.conchay.BackColor = System.Drawing.Color.Black
        Me.conchay.BackgroundImage = CType(resources.GetObject("conchay.BackgroundImage"), System.Drawing.Image)
        Me.conchay.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.conchay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.conchay.Location = New System.Drawing.Point(193, -1)
        Me.conchay.Name = "conchay"
        Me.conchay.Size = New System.Drawing.Size(21, 20)
        Me.conchay.TabIndex = 0
        Me.conchay.TabStop = False
        '
        'ttientrinh
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.CornflowerBlue
        Me.BackgroundImage = My.Resources.nentruot
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Controls.Add(Me.conchay)
        Me.Controls.Add(Me.PictureBox1)
        Me.DoubleBuffered = True
        Me.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Name = "ttientrinh"
        Me.Size = New System.Drawing.Size(544, 19)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.conchay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents conchay As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
