<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmJSRYJ
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.stsZT = New System.Windows.Forms.StatusStrip
        Me.tslZT = New System.Windows.Forms.ToolStripStatusLabel
        Me.txtBZ = New System.Windows.Forms.TextBox
        Me.timeInfo = New System.Windows.Forms.Timer(Me.components)
        Me.txtRY = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtJE = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.cboJSR = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.dtpRQ = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.dgvInfo = New System.Windows.Forms.DataGridView
        Me.btnVideo = New System.Windows.Forms.Button
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.stsZT.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(95, 102)
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Text = "关闭"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(12, 102)
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Text = "保存"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(218, 75)
        Me.Label6.AutoSize = True
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "备注"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Text = "状态："
        '
        'stsZT
        '
        Me.stsZT.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.tslZT})
        Me.stsZT.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stsZT.Name = "stsZT"
        '
        'tslZT
        '
        Me.tslZT.Name = "tslZT"
        Me.tslZT.Text = "就绪"
        '
        'txtBZ
        '
        Me.txtBZ.Location = New System.Drawing.Point(296, 72)
        Me.txtBZ.Size = New System.Drawing.Size(326, 21)
        Me.txtBZ.Name = "txtBZ"
        '
        'timeInfo
        '
        '
        'txtRY
        '
        Me.txtRY.Location = New System.Drawing.Point(90, 72)
        Me.txtRY.Size = New System.Drawing.Size(120, 21)
        Me.txtRY.Name = "txtRY"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 75)
        Me.Label5.AutoSize = True
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "接收人"
        '
        'txtJE
        '
        Me.txtJE.Location = New System.Drawing.Point(502, 42)
        Me.txtJE.Size = New System.Drawing.Size(120, 21)
        Me.txtJE.Name = "txtJE"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.AutoSize = True
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "经手人移交"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(424, 45)
        Me.Label4.AutoSize = True
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "金额"
        '
        'cboJSR
        '
        Me.cboJSR.Location = New System.Drawing.Point(296, 42)
        Me.cboJSR.Size = New System.Drawing.Size(120, 21)
        Me.cboJSR.Name = "cboJSR"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(218, 45)
        Me.Label3.AutoSize = True
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "经手人"
        '
        'dtpRQ
        '
        Me.dtpRQ.Location = New System.Drawing.Point(90, 42)
        Me.dtpRQ.Size = New System.Drawing.Size(120, 21)
        Me.dtpRQ.Name = "dtpRQ"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 45)
        Me.Label2.AutoSize = True
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "日期"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.dtpRQ)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.cboJSR)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtJE)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txtRY)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.txtBZ)
        Me.Panel1.Controls.Add(Me.btnSave)
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Controls.Add(Me.btnVideo)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Size = New System.Drawing.Size(800, 136)
        Me.Panel1.Name = "Panel1"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.dgvInfo)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Text = "移交记录"
        '
        'dgvInfo
        '
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.RowTemplate.Height = 23
        '
        'btnVideo
        '
        Me.btnVideo.Location = New System.Drawing.Point(178, 102)
        Me.btnVideo.Size = New System.Drawing.Size(75, 23)
        Me.btnVideo.Name = "btnVideo"
        Me.btnVideo.Text = "视频"
        '
        'FrmJSRYJ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 560)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.stsZT)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmJSRYJ"
        Me.Text = "经手人移交"
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.stsZT.ResumeLayout(False)
        Me.stsZT.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents stsZT As System.Windows.Forms.StatusStrip
    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents txtBZ As System.Windows.Forms.TextBox
    Friend WithEvents timeInfo As System.Windows.Forms.Timer
    Friend WithEvents txtRY As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtJE As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboJSR As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dtpRQ As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents btnVideo As System.Windows.Forms.Button
End Class
