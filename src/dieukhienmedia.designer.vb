<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dieukhienmedia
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dieukhienmedia))
        Me.cmd_stop = New vcd2.picturebutton
        Me.cmd_next = New vcd2.picturebutton
        Me.cmd_pause = New vcd2.picturebutton
        Me.cmd_play = New vcd2.picturebutton
        Me.cmd_last = New vcd2.picturebutton
        Me.SuspendLayout()
        '
        'cmd_stop
        '
        Me.cmd_stop.BackgroundImage = CType(resources.GetObject("cmd_stop.BackgroundImage"), System.Drawing.Image)
        Me.cmd_stop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmd_stop.cathinhtron = True
        Me.cmd_stop.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmd_stop.Location = New System.Drawing.Point(112, 0)
        Me.cmd_stop.Margin = New System.Windows.Forms.Padding(0)
        Me.cmd_stop.Name = "cmd_stop"
        Me.cmd_stop.pictureBackground = CType(resources.GetObject("cmd_stop.pictureBackground"), System.Drawing.Image)
        Me.cmd_stop.PictureMouseDown = CType(resources.GetObject("cmd_stop.PictureMouseDown"), System.Drawing.Image)
        Me.cmd_stop.PictureMouseIn = CType(resources.GetObject("cmd_stop.PictureMouseIn"), System.Drawing.Image)
        Me.cmd_stop.Size = New System.Drawing.Size(28, 28)
        Me.cmd_stop.TabIndex = 4
        '
        'cmd_next
        '
        Me.cmd_next.BackgroundImage = CType(resources.GetObject("cmd_next.BackgroundImage"), System.Drawing.Image)
        Me.cmd_next.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmd_next.cathinhtron = True
        Me.cmd_next.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmd_next.Location = New System.Drawing.Point(84, 0)
        Me.cmd_next.Margin = New System.Windows.Forms.Padding(0)
        Me.cmd_next.Name = "cmd_next"
        Me.cmd_next.pictureBackground = CType(resources.GetObject("cmd_next.pictureBackground"), System.Drawing.Image)
        Me.cmd_next.PictureMouseDown = CType(resources.GetObject("cmd_next.PictureMouseDown"), System.Drawing.Image)
        Me.cmd_next.PictureMouseIn = CType(resources.GetObject("cmd_next.PictureMouseIn"), System.Drawing.Image)
        Me.cmd_next.Size = New System.Drawing.Size(28, 28)
        Me.cmd_next.TabIndex = 3
        '
        'cmd_pause
        '
        Me.cmd_pause.BackgroundImage = CType(resources.GetObject("cmd_pause.BackgroundImage"), System.Drawing.Image)
        Me.cmd_pause.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmd_pause.cathinhtron = True
        Me.cmd_pause.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmd_pause.Location = New System.Drawing.Point(56, 0)
        Me.cmd_pause.Margin = New System.Windows.Forms.Padding(0)
        Me.cmd_pause.Name = "cmd_pause"
        Me.cmd_pause.pictureBackground = CType(resources.GetObject("cmd_pause.pictureBackground"), System.Drawing.Image)
        Me.cmd_pause.PictureMouseDown = CType(resources.GetObject("cmd_pause.PictureMouseDown"), System.Drawing.Image)
        Me.cmd_pause.PictureMouseIn = CType(resources.GetObject("cmd_pause.PictureMouseIn"), System.Drawing.Image)
        Me.cmd_pause.Size = New System.Drawing.Size(28, 28)
        Me.cmd_pause.TabIndex = 2
        Me.cmd_pause.Visible = False
        '
        'cmd_play
        '
        Me.cmd_play.BackgroundImage = CType(resources.GetObject("cmd_play.BackgroundImage"), System.Drawing.Image)
        Me.cmd_play.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmd_play.cathinhtron = True
        Me.cmd_play.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmd_play.Location = New System.Drawing.Point(28, 0)
        Me.cmd_play.Margin = New System.Windows.Forms.Padding(0)
        Me.cmd_play.Name = "cmd_play"
        Me.cmd_play.pictureBackground = CType(resources.GetObject("cmd_play.pictureBackground"), System.Drawing.Image)
        Me.cmd_play.PictureMouseDown = CType(resources.GetObject("cmd_play.PictureMouseDown"), System.Drawing.Image)
        Me.cmd_play.PictureMouseIn = CType(resources.GetObject("cmd_play.PictureMouseIn"), System.Drawing.Image)
        Me.cmd_play.Size = New System.Drawing.Size(28, 28)
        Me.cmd_play.TabIndex = 1
        '
        'cmd_last
        '
        Me.cmd_last.BackgroundImage = CType(resources.GetObject("cmd_last.BackgroundImage"), System.Drawing.Image)
        Me.cmd_last.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmd_last.cathinhtron = True
        Me.cmd_last.Dock = System.Windows.Forms.DockStyle.Left
        Me.cmd_last.Location = New System.Drawing.Point(0, 0)
        Me.cmd_last.Margin = New System.Windows.Forms.Padding(0)
        Me.cmd_last.Name = "cmd_last"
        Me.cmd_last.pictureBackground = CType(resources.GetObject("cmd_last.pictureBackground"), System.Drawing.Image)
        Me.cmd_last.PictureMouseDown = CType(resources.GetObject("cmd_last.PictureMouseDown"), System.Drawing.Image)
        Me.cmd_last.PictureMouseIn = CType(resources.GetObject("cmd_last.PictureMouseIn"), System.Drawing.Image)
        Me.cmd_last.Size = New System.Drawing.Size(28, 28)
        Me.cmd_last.TabIndex = 0
        '
        'dieukhienmedia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.cmd_stop)
        Me.Controls.Add(Me.cmd_next)
        Me.Controls.Add(Me.cmd_pause)
        Me.Controls.Add(Me.cmd_play)
        Me.Controls.Add(Me.cmd_last)
        Me.DoubleBuffered = True
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "dieukhienmedia"
        Me.Size = New System.Drawing.Size(145, 28)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmd_last As vcd2.picturebutton
    Friend WithEvents cmd_play As vcd2.picturebutton
    Friend WithEvents cmd_pause As vcd2.picturebutton
    Friend WithEvents cmd_stop As vcd2.picturebutton
    Friend WithEvents cmd_next As vcd2.picturebutton

End Class
