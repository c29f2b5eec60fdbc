<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmGNMK
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.chkSP = New System.Windows.Forms.CheckBox
        Me.chkJK = New System.Windows.Forms.CheckBox
        Me.chkPJ = New System.Windows.Forms.CheckBox
        Me.chkJG = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblTitle = New System.Windows.Forms.Label
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnVideo = New System.Windows.Forms.Button
        Me.chkKQHS = New System.Windows.Forms.CheckBox
        Me.chkWZGL = New System.Windows.Forms.CheckBox
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkSP
        '
        Me.chkSP.Location = New System.Drawing.Point(20, 30)
        Me.chkSP.AutoSize = True
        Me.chkSP.Name = "chkSP"
        Me.chkSP.Text = "食谱管理"
        '
        'chkJK
        '
        Me.chkJK.Location = New System.Drawing.Point(140, 30)
        Me.chkJK.AutoSize = True
        Me.chkJK.Name = "chkJK"
        Me.chkJK.Text = "健康管理"
        '
        'chkPJ
        '
        Me.chkPJ.Location = New System.Drawing.Point(260, 30)
        Me.chkPJ.AutoSize = True
        Me.chkPJ.Name = "chkPJ"
        Me.chkPJ.Text = "评价管理"
        '
        'chkJG
        '
        Me.chkJG.Location = New System.Drawing.Point(20, 70)
        Me.chkJG.AutoSize = True
        Me.chkJG.Name = "chkJG"
        Me.chkJG.Text = "教工管理"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkSP)
        Me.GroupBox1.Controls.Add(Me.chkJK)
        Me.GroupBox1.Controls.Add(Me.chkPJ)
        Me.GroupBox1.Controls.Add(Me.chkJG)
        Me.GroupBox1.Controls.Add(Me.chkWZGL)
        Me.GroupBox1.Controls.Add(Me.chkKQHS)
        Me.GroupBox1.Size = New System.Drawing.Size(396, 150)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Location = New System.Drawing.Point(12, 50)
        Me.GroupBox1.Text = "模块"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblTitle)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Size = New System.Drawing.Size(420, 40)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        '
        'lblTitle
        '
        Me.lblTitle.Location = New System.Drawing.Point(12, 14)
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Text = "功能模块设置（保存后程序重新启动）"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(252, 220)
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Text = "保存"
        '
        'btnVideo
        '
        Me.btnVideo.Location = New System.Drawing.Point(333, 220)
        Me.btnVideo.Size = New System.Drawing.Size(75, 23)
        Me.btnVideo.Name = "btnVideo"
        Me.btnVideo.Text = "视频"
        '
        'chkKQHS
        '
        Me.chkKQHS.Location = New System.Drawing.Point(260, 70)
        Me.chkKQHS.AutoSize = True
        Me.chkKQHS.Name = "chkKQHS"
        Me.chkKQHS.Text = "考勤核算"
        '
        'chkWZGL
        '
        Me.chkWZGL.Location = New System.Drawing.Point(140, 70)
        Me.chkWZGL.AutoSize = True
        Me.chkWZGL.Name = "chkWZGL"
        Me.chkWZGL.Text = "物资管理"
        '
        'FrmGNMK
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 280)
        Me.Controls.Add(Me.btnVideo)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "FrmGNMK"
        Me.Text = "功能模块"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents chkSP As System.Windows.Forms.CheckBox
    Friend WithEvents chkJK As System.Windows.Forms.CheckBox
    Friend WithEvents chkPJ As System.Windows.Forms.CheckBox
    Friend WithEvents chkJG As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnVideo As System.Windows.Forms.Button
    Friend WithEvents chkKQHS As System.Windows.Forms.CheckBox
    Friend WithEvents chkWZGL As System.Windows.Forms.CheckBox
End Class
