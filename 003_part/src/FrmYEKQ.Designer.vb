<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmYEKQ
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.trvInfo = New System.Windows.Forms.TreeView
        Me.stsZT = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.tslZT = New System.Windows.Forms.ToolStripStatusLabel
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.tsbClose = New System.Windows.Forms.ToolStripButton
        Me.tss2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbDel = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbCopy = New System.Windows.Forms.ToolStripButton
        Me.timeInfo = New System.Windows.Forms.Timer(Me.components)
        Me.pnlLeft = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.cboBJ = New System.Windows.Forms.ComboBox
        Me.cboNJ = New System.Windows.Forms.ComboBox
        Me.dgvInfo = New System.Windows.Forms.DataGridView
        Me.tools = New System.Windows.Forms.ToolStrip
        Me.grbKQ = New System.Windows.Forms.GroupBox
        Me.tslName = New System.Windows.Forms.ToolStripLabel
        Me.tstName = New System.Windows.Forms.ToolStripTextBox
        Me.tsbFind = New System.Windows.Forms.ToolStripButton
        Me.tss1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbVideo = New System.Windows.Forms.ToolStripButton
        Me.chkM12 = New System.Windows.Forms.CheckBox
        Me.chkM11 = New System.Windows.Forms.CheckBox
        Me.chkM10 = New System.Windows.Forms.CheckBox
        Me.chkM9 = New System.Windows.Forms.CheckBox
        Me.chkM8 = New System.Windows.Forms.CheckBox
        Me.chkM7 = New System.Windows.Forms.CheckBox
        Me.chkM6 = New System.Windows.Forms.CheckBox
        Me.chkM5 = New System.Windows.Forms.CheckBox
        Me.chkM4 = New System.Windows.Forms.CheckBox
        Me.chkM3 = New System.Windows.Forms.CheckBox
        Me.chkM2 = New System.Windows.Forms.CheckBox
        Me.chkM1 = New System.Windows.Forms.CheckBox
        Me.cboYear = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.chkZY = New System.Windows.Forms.CheckBox
        Me.lblSFMS = New System.Windows.Forms.Label
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.stsZT.SuspendLayout()
        Me.pnlLeft.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.tools.SuspendLayout()
        Me.grbKQ.SuspendLayout()
        Me.SuspendLayout()
        '
        'trvInfo
        '
        Me.trvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trvInfo.Name = "trvInfo"
        '
        'stsZT
        '
        Me.stsZT.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.tslZT})
        Me.stsZT.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stsZT.Name = "stsZT"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Text = "状态："
        '
        'tslZT
        '
        Me.tslZT.Name = "tslZT"
        Me.tslZT.Text = "就绪"
        '
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Splitter1.Name = "Splitter1"
        '
        'tsbClose
        '
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Text = "关闭"
        '
        'tss2
        '
        Me.tss2.Name = "tss2"
        '
        'tsbDel
        '
        Me.tsbDel.Name = "tsbDel"
        Me.tsbDel.Text = "删除"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'tsbCopy
        '
        Me.tsbCopy.Name = "tsbCopy"
        Me.tsbCopy.Text = "复制"
        '
        'timeInfo
        '
        '
        'pnlLeft
        '
        Me.pnlLeft.Controls.Add(Me.trvInfo)
        Me.pnlLeft.Controls.Add(Me.Panel2)
        Me.pnlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlLeft.Name = "pnlLeft"
        Me.pnlLeft.Size = New System.Drawing.Size(200, 550)
        Me.pnlLeft.Location = New System.Drawing.Point(0, 25)
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.cboNJ)
        Me.Panel2.Controls.Add(Me.cboBJ)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Size = New System.Drawing.Size(200, 60)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        '
        'cboBJ
        '
        Me.cboBJ.Location = New System.Drawing.Point(6, 32)
        Me.cboBJ.Size = New System.Drawing.Size(186, 20)
        Me.cboBJ.Name = "cboBJ"
        '
        'cboNJ
        '
        Me.cboNJ.Location = New System.Drawing.Point(6, 6)
        Me.cboNJ.Size = New System.Drawing.Size(186, 20)
        Me.cboNJ.Name = "cboNJ"
        '
        'dgvInfo
        '
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.RowTemplate.Height = 23
        '
        'tstName
        '
        Me.tstName.Name = "tstName"
        Me.tstName.Size = New System.Drawing.Size(100, 25)
        '
        'tools
        '
        Me.tools.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslName, Me.tstName, Me.tsbFind, Me.tss1, Me.tsbCopy, Me.tsbDel, Me.ToolStripSeparator1, Me.tsbVideo, Me.tss2, Me.tsbClose})
        Me.tools.Dock = System.Windows.Forms.DockStyle.Top
        Me.tools.Name = "tools"
        '
        'grbKQ
        '
        Me.grbKQ.Controls.Add(Me.Label5)
        Me.grbKQ.Controls.Add(Me.cboYear)
        Me.grbKQ.Controls.Add(Me.chkM1)
        Me.grbKQ.Controls.Add(Me.chkM2)
        Me.grbKQ.Controls.Add(Me.chkM3)
        Me.grbKQ.Controls.Add(Me.chkM4)
        Me.grbKQ.Controls.Add(Me.chkM5)
        Me.grbKQ.Controls.Add(Me.chkM6)
        Me.grbKQ.Controls.Add(Me.chkM7)
        Me.grbKQ.Controls.Add(Me.chkM8)
        Me.grbKQ.Controls.Add(Me.chkM9)
        Me.grbKQ.Controls.Add(Me.chkM10)
        Me.grbKQ.Controls.Add(Me.chkM11)
        Me.grbKQ.Controls.Add(Me.chkM12)
        Me.grbKQ.Controls.Add(Me.chkZY)
        Me.grbKQ.Controls.Add(Me.lblSFMS)
        Me.grbKQ.Dock = System.Windows.Forms.DockStyle.Top
        Me.grbKQ.Size = New System.Drawing.Size(697, 100)
        Me.grbKQ.Name = "grbKQ"
        Me.grbKQ.Location = New System.Drawing.Point(203, 25)
        Me.grbKQ.Text = "考勤"
        '
        'tslName
        '
        Me.tslName.Name = "tslName"
        Me.tslName.Text = "姓名："
        '
        'tsbFind
        '
        Me.tsbFind.Name = "tsbFind"
        Me.tsbFind.Text = "查询"
        '
        'tss1
        '
        Me.tss1.Name = "tss1"
        '
        'tsbVideo
        '
        Me.tsbVideo.Name = "tsbVideo"
        Me.tsbVideo.Text = "视频"
        '
        'chkM12
        '
        Me.chkM12.Location = New System.Drawing.Point(450, 45)
        Me.chkM12.AutoSize = True
        Me.chkM12.Name = "chkM12"
        Me.chkM12.Text = "12月"
        '
        'chkM11
        '
        Me.chkM11.Location = New System.Drawing.Point(390, 45)
        Me.chkM11.AutoSize = True
        Me.chkM11.Name = "chkM11"
        Me.chkM11.Text = "11月"
        '
        'chkM10
        '
        Me.chkM10.Location = New System.Drawing.Point(330, 45)
        Me.chkM10.AutoSize = True
        Me.chkM10.Name = "chkM10"
        Me.chkM10.Text = "10月"
        '
        'chkM9
        '
        Me.chkM9.Location = New System.Drawing.Point(270, 45)
        Me.chkM9.AutoSize = True
        Me.chkM9.Name = "chkM9"
        Me.chkM9.Text = "9月"
        '
        'chkM8
        '
        Me.chkM8.Location = New System.Drawing.Point(210, 45)
        Me.chkM8.AutoSize = True
        Me.chkM8.Name = "chkM8"
        Me.chkM8.Text = "8月"
        '
        'chkM7
        '
        Me.chkM7.Location = New System.Drawing.Point(150, 45)
        Me.chkM7.AutoSize = True
        Me.chkM7.Name = "chkM7"
        Me.chkM7.Text = "7月"
        '
        'chkM6
        '
        Me.chkM6.Location = New System.Drawing.Point(450, 20)
        Me.chkM6.AutoSize = True
        Me.chkM6.Name = "chkM6"
        Me.chkM6.Text = "6月"
        '
        'chkM5
        '
        Me.chkM5.Location = New System.Drawing.Point(390, 20)
        Me.chkM5.AutoSize = True
        Me.chkM5.Name = "chkM5"
        Me.chkM5.Text = "5月"
        '
        'chkM4
        '
        Me.chkM4.Location = New System.Drawing.Point(330, 20)
        Me.chkM4.AutoSize = True
        Me.chkM4.Name = "chkM4"
        Me.chkM4.Text = "4月"
        '
        'chkM3
        '
        Me.chkM3.Location = New System.Drawing.Point(270, 20)
        Me.chkM3.AutoSize = True
        Me.chkM3.Name = "chkM3"
        Me.chkM3.Text = "3月"
        '
        'chkM2
        '
        Me.chkM2.Location = New System.Drawing.Point(210, 20)
        Me.chkM2.AutoSize = True
        Me.chkM2.Name = "chkM2"
        Me.chkM2.Text = "2月"
        '
        'chkM1
        '
        Me.chkM1.Location = New System.Drawing.Point(150, 20)
        Me.chkM1.AutoSize = True
        Me.chkM1.Name = "chkM1"
        Me.chkM1.Text = "1月"
        '
        'cboYear
        '
        Me.cboYear.Location = New System.Drawing.Point(60, 19)
        Me.cboYear.Size = New System.Drawing.Size(80, 20)
        Me.cboYear.Name = "cboYear"
        Me.cboYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 22)
        Me.Label5.AutoSize = True
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "年份："
        '
        'chkZY
        '
        Me.chkZY.Location = New System.Drawing.Point(12, 47)
        Me.chkZY.AutoSize = True
        Me.chkZY.Name = "chkZY"
        Me.chkZY.Text = "仅在园"
        '
        'lblSFMS
        '
        Me.lblSFMS.Location = New System.Drawing.Point(12, 72)
        Me.lblSFMS.AutoSize = True
        Me.lblSFMS.Name = "lblSFMS"
        Me.lblSFMS.Text = "收费模式：按月"
        '
        'FrmYEKQ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.grbKQ)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.tools)
        Me.Controls.Add(Me.stsZT)
        Me.Name = "FrmYEKQ"
        Me.Text = "幼儿考勤"
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.stsZT.ResumeLayout(False)
        Me.stsZT.PerformLayout()
        Me.pnlLeft.ResumeLayout(False)
        Me.pnlLeft.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.tools.ResumeLayout(False)
        Me.tools.PerformLayout()
        Me.grbKQ.ResumeLayout(False)
        Me.grbKQ.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents trvInfo As System.Windows.Forms.TreeView
    Friend WithEvents stsZT As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents tss2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbCopy As System.Windows.Forms.ToolStripButton
    Friend WithEvents timeInfo As System.Windows.Forms.Timer
    Friend WithEvents pnlLeft As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cboBJ As System.Windows.Forms.ComboBox
    Friend WithEvents cboNJ As System.Windows.Forms.ComboBox
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents tools As System.Windows.Forms.ToolStrip
    Friend WithEvents grbKQ As System.Windows.Forms.GroupBox
    Friend WithEvents tslName As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tstName As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tsbFind As System.Windows.Forms.ToolStripButton
    Friend WithEvents tss1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbVideo As System.Windows.Forms.ToolStripButton
    Friend WithEvents chkM12 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM11 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM10 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM9 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM8 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM7 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM6 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkM1 As System.Windows.Forms.CheckBox
    Friend WithEvents cboYear As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents chkZY As System.Windows.Forms.CheckBox
    Friend WithEvents lblSFMS As System.Windows.Forms.Label
End Class
