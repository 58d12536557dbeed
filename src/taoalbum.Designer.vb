<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class taoalbum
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
        Me.Lb_nhandiachi = New System.Windows.Forms.Label
        Me.lb_tenalbum = New System.Windows.Forms.Label
        Me.tbox_tenalbum = New System.Windows.Forms.TextBox
        Me.tbox_thumucanh = New System.Windows.Forms.TextBox
        Me.lb_thumucanh = New System.Windows.Forms.Label
        Me.cmbt_chonthumucanh = New System.Windows.Forms.Button
        Me.cmdbt_OK = New System.Windows.Forms.Button
        Me.cmdbt_cancel = New System.Windows.Forms.Button
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.cmbt_chonthumucnhac = New System.Windows.Forms.Button
        Me.tbox_thumucnhac = New System.Windows.Forms.TextBox
        Me.lb_thumucnhac = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Lb_nhandiachi
        '
        Me.Lb_nhandiachi.AutoSize = True
        Me.Lb_nhandiachi.Location = New System.Drawing.Point(32, 23)
        Me.Lb_nhandiachi.Name = "Lb_nhandiachi"
        Me.Lb_nhandiachi.Size = New System.Drawing.Size(195, 13)
        Me.Lb_nhandiachi.TabIndex = 7
        Me.Lb_nhandiachi.Text = "Lập album truy cập nhanh cho thư mục:"
        '
        'lb_tenalbum
        '
        Me.lb_tenalbum.AutoSize = True
        Me.lb_tenalbum.Location = New System.Drawing.Point(32, 51)
        Me.lb_tenalbum.Name = "lb_tenalbum"
        Me.lb_tenalbum.Size = New System.Drawing.Size(95, 13)
        Me.lb_tenalbum.TabIndex = 8
        Me.lb_tenalbum.Text = "Tên Album (Name)"
        '
        'tbox_tenalbum
        '
        Me.tbox_tenalbum.Location = New System.Drawing.Point(202, 52)
        Me.tbox_tenalbum.Name = "tbox_tenalbum"
        Me.tbox_tenalbum.Size = New System.Drawing.Size(298, 20)
        Me.tbox_tenalbum.TabIndex = 0
        '
        'tbox_thumucanh
        '
        Me.tbox_thumucanh.Location = New System.Drawing.Point(202, 105)
        Me.tbox_thumucanh.Name = "tbox_thumucanh"
        Me.tbox_thumucanh.Size = New System.Drawing.Size(298, 20)
        Me.tbox_thumucanh.TabIndex = 2
        '
        'lb_thumucanh
        '
        Me.lb_thumucanh.AutoSize = True
        Me.lb_thumucanh.Location = New System.Drawing.Point(32, 108)
        Me.lb_thumucanh.Name = "lb_thumucanh"
        Me.lb_thumucanh.Size = New System.Drawing.Size(112, 13)
        Me.lb_thumucanh.TabIndex = 10
        Me.lb_thumucanh.Text = "Thư mục ảnh (Picture)"
        '
        'cmbt_chonthumucanh
        '
        Me.cmbt_chonthumucanh.Location = New System.Drawing.Point(506, 104)
        Me.cmbt_chonthumucanh.Name = "cmbt_chonthumucanh"
        Me.cmbt_chonthumucanh.Size = New System.Drawing.Size(111, 21)
        Me.cmbt_chonthumucanh.TabIndex = 4
        Me.cmbt_chonthumucanh.Text = "Chọn thư mục ảnh"
        Me.cmbt_chonthumucanh.UseVisualStyleBackColor = True
        '
        'cmdbt_OK
        '
        Me.cmdbt_OK.Location = New System.Drawing.Point(163, 150)
        Me.cmdbt_OK.Name = "cmdbt_OK"
        Me.cmdbt_OK.Size = New System.Drawing.Size(96, 28)
        Me.cmdbt_OK.TabIndex = 5
        Me.cmdbt_OK.Text = "Ok"
        Me.cmdbt_OK.UseVisualStyleBackColor = True
        '
        'cmdbt_cancel
        '
        Me.cmdbt_cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdbt_cancel.Location = New System.Drawing.Point(369, 150)
        Me.cmdbt_cancel.Name = "cmdbt_cancel"
        Me.cmdbt_cancel.Size = New System.Drawing.Size(96, 28)
        Me.cmdbt_cancel.TabIndex = 6
        Me.cmdbt_cancel.Text = "Cancel"
        Me.cmdbt_cancel.UseVisualStyleBackColor = True
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.RootFolder = System.Environment.SpecialFolder.MyComputer
        Me.FolderBrowserDialog1.ShowNewFolderButton = False
        '
        'cmbt_chonthumucnhac
        '
        Me.cmbt_chonthumucnhac.Location = New System.Drawing.Point(506, 77)
        Me.cmbt_chonthumucnhac.Name = "cmbt_chonthumucnhac"
        Me.cmbt_chonthumucnhac.Size = New System.Drawing.Size(111, 21)
        Me.cmbt_chonthumucnhac.TabIndex = 3
        Me.cmbt_chonthumucnhac.Text = "Chọn thư mục nhạc"
        Me.cmbt_chonthumucnhac.UseVisualStyleBackColor = True
        '
        'tbox_thumucnhac
        '
        Me.tbox_thumucnhac.Location = New System.Drawing.Point(202, 78)
        Me.tbox_thumucnhac.Name = "tbox_thumucnhac"
        Me.tbox_thumucnhac.Size = New System.Drawing.Size(298, 20)
        Me.tbox_thumucnhac.TabIndex = 1
        '
        'lb_thumucnhac
        '
        Me.lb_thumucnhac.AutoSize = True
        Me.lb_thumucnhac.Location = New System.Drawing.Point(33, 77)
        Me.lb_thumucnhac.Name = "lb_thumucnhac"
        Me.lb_thumucnhac.Size = New System.Drawing.Size(115, 13)
        Me.lb_thumucnhac.TabIndex = 9
        Me.lb_thumucnhac.Text = "Thư mục Nhạc (Music)"
        '
        'taoalbum
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(673, 194)
        Me.Controls.Add(Me.lb_thumucnhac)
        Me.Controls.Add(Me.cmbt_chonthumucnhac)
        Me.Controls.Add(Me.tbox_thumucnhac)
        Me.Controls.Add(Me.cmdbt_cancel)
        Me.Controls.Add(Me.cmdbt_OK)
        Me.Controls.Add(Me.cmbt_chonthumucanh)
        Me.Controls.Add(Me.tbox_thumucanh)
        Me.Controls.Add(Me.lb_thumucanh)
        Me.Controls.Add(Me.tbox_tenalbum)
        Me.Controls.Add(Me.lb_tenalbum)
        Me.Controls.Add(Me.Lb_nhandiachi)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "taoalbum"
        Me.Opacity = 0.9
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "New Album"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Lb_nhandiachi As System.Windows.Forms.Label
    Friend WithEvents lb_tenalbum As System.Windows.Forms.Label
    Friend WithEvents tbox_tenalbum As System.Windows.Forms.TextBox
    Friend WithEvents tbox_thumucanh As System.Windows.Forms.TextBox
    Friend WithEvents lb_thumucanh As System.Windows.Forms.Label
    Friend WithEvents cmbt_chonthumucanh As System.Windows.Forms.Button
    Friend WithEvents cmdbt_OK As System.Windows.Forms.Button
    Friend WithEvents cmdbt_cancel As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents cmbt_chonthumucnhac As System.Windows.Forms.Button
    Friend WithEvents tbox_thumucnhac As System.Windows.Forms.TextBox
    Friend WithEvents lb_thumucnhac As System.Windows.Forms.Label
End Class
