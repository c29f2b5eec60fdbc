<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmJGGZ
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.tsbNew = New System.Windows.Forms.ToolStripButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.tsbEdit = New System.Windows.Forms.ToolStripButton
        Me.tsbFind = New System.Windows.Forms.ToolStripButton
        Me.tsbCopy = New System.Windows.Forms.ToolStripButton
        Me.dgvInfo = New System.Windows.Forms.DataGridView
        Me.tsbSave = New System.Windows.Forms.ToolStripButton
        Me.tss2 = New System.Windows.Forms.ToolStripSeparator
        Me.tstName = New System.Windows.Forms.ToolStripTextBox
        Me.tss1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbCancel = New System.Windows.Forms.ToolStripButton
        Me.trvInfo = New System.Windows.Forms.TreeView
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbDel = New System.Windows.Forms.ToolStripButton
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.tslName = New System.Windows.Forms.ToolStripLabel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.cboBM = New System.Windows.Forms.ComboBox
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.grbTJ = New System.Windows.Forms.GroupBox
        Me.txtJJ = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtGH = New System.Windows.Forms.TextBox
        Me.txtXM = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cboGZBZ = New System.Windows.Forms.ComboBox
        Me.dtpRQ = New System.Windows.Forms.DateTimePicker
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtBT = New System.Windows.Forms.TextBox
        Me.txtJBGZ = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.pnlLeft = New System.Windows.Forms.Panel
        Me.stsZT = New System.Windows.Forms.StatusStrip
        Me.tslZT = New System.Windows.Forms.ToolStripStatusLabel
        Me.tsbClose = New System.Windows.Forms.ToolStripButton
        Me.tools = New System.Windows.Forms.ToolStrip
        Me.timeInfo = New System.Windows.Forms.Timer(Me.components)
        Me.txtBZ = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtHJ = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtKC = New System.Windows.Forms.TextBox
        Me.txtQT = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.btnGZBZ = New System.Windows.Forms.Button
        Me.tsbVideo = New System.Windows.Forms.ToolStripButton
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.grbTJ.SuspendLayout()
        Me.pnlLeft.SuspendLayout()
        Me.stsZT.SuspendLayout()
        Me.tools.SuspendLayout()
        Me.SuspendLayout()
        '
        'tools
        '
        Me.tools.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbNew, Me.tsbEdit, Me.tsbSave, Me.tsbCancel, Me.tsbDel, Me.ToolStripSeparator1, Me.tsbFind, Me.tsbCopy, Me.tss1, Me.tslName, Me.tstName, Me.tss2, Me.tsbVideo, Me.tsbClose})
        Me.tools.Name = "tools"
        '
        'tsbNew
        '
        Me.tsbNew.Name = "tsbNew"
        Me.tsbNew.Text = "新建"
        '
        'tsbEdit
        '
        Me.tsbEdit.Name = "tsbEdit"
        Me.tsbEdit.Text = "修改"
        '
        'tsbSave
        '
        Me.tsbSave.Name = "tsbSave"
        Me.tsbSave.Text = "保存"
        '
        'tsbCancel
        '
        Me.tsbCancel.Name = "tsbCancel"
        Me.tsbCancel.Text = "取消"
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
        'tsbFind
        '
        Me.tsbFind.Name = "tsbFind"
        Me.tsbFind.Text = "查询"
        '
        'tsbCopy
        '
        Me.tsbCopy.Name = "tsbCopy"
        Me.tsbCopy.Text = "复制"
        '
        'tss1
        '
        Me.tss1.Name = "tss1"
        '
        'tslName
        '
        Me.tslName.Name = "tslName"
        Me.tslName.Text = "姓名："
        '
        'tstName
        '
        Me.tstName.Name = "tstName"
        Me.tstName.Size = New System.Drawing.Size(100, 25)
        '
        'tss2
        '
        Me.tss2.Name = "tss2"
        '
        'tsbVideo
        '
        Me.tsbVideo.Name = "tsbVideo"
        Me.tsbVideo.Text = "视频"
        '
        'tsbClose
        '
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Text = "关闭"
        '
        'pnlLeft
        '
        Me.pnlLeft.Controls.Add(Me.trvInfo)
        Me.pnlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlLeft.Name = "pnlLeft"
        Me.pnlLeft.Size = New System.Drawing.Size(160, 500)
        '
        'trvInfo
        '
        Me.trvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trvInfo.Name = "trvInfo"
        '
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(3, 500)
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.cboBM)
        Me.Panel2.Controls.Add(Me.grbTJ)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(797, 150)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "部门："
        '
        'cboBM
        '
        Me.cboBM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBM.Location = New System.Drawing.Point(60, 8)
        Me.cboBM.Name = "cboBM"
        Me.cboBM.Size = New System.Drawing.Size(120, 20)
        '
        'grbTJ
        '
        Me.grbTJ.Controls.Add(Me.Label5)
        Me.grbTJ.Controls.Add(Me.txtGH)
        Me.grbTJ.Controls.Add(Me.txtXM)
        Me.grbTJ.Controls.Add(Me.Label16)
        Me.grbTJ.Controls.Add(Me.dtpRQ)
        Me.grbTJ.Controls.Add(Me.cboGZBZ)
        Me.grbTJ.Controls.Add(Me.btnGZBZ)
        Me.grbTJ.Controls.Add(Me.Label6)
        Me.grbTJ.Controls.Add(Me.txtJBGZ)
        Me.grbTJ.Controls.Add(Me.Label3)
        Me.grbTJ.Controls.Add(Me.txtBT)
        Me.grbTJ.Controls.Add(Me.Label2)
        Me.grbTJ.Controls.Add(Me.txtJJ)
        Me.grbTJ.Controls.Add(Me.Label8)
        Me.grbTJ.Controls.Add(Me.txtQT)
        Me.grbTJ.Controls.Add(Me.Label7)
        Me.grbTJ.Controls.Add(Me.txtKC)
        Me.grbTJ.Controls.Add(Me.Label4)
        Me.grbTJ.Controls.Add(Me.txtHJ)
        Me.grbTJ.Controls.Add(Me.Label9)
        Me.grbTJ.Controls.Add(Me.txtBZ)
        Me.grbTJ.Location = New System.Drawing.Point(6, 34)
        Me.grbTJ.Name = "grbTJ"
        Me.grbTJ.Size = New System.Drawing.Size(730, 110)
        Me.grbTJ.Text = "工资信息"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "工号/姓名："
        '
        'txtGH
        '
        Me.txtGH.Location = New System.Drawing.Point(80, 20)
        Me.txtGH.Name = "txtGH"
        Me.txtGH.Size = New System.Drawing.Size(70, 21)
        '
        'txtXM
        '
        Me.txtXM.Location = New System.Drawing.Point(155, 20)
        Me.txtXM.Name = "txtXM"
        Me.txtXM.Size = New System.Drawing.Size(80, 21)
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(250, 24)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "日期："
        '
        'dtpRQ
        '
        Me.dtpRQ.Location = New System.Drawing.Point(290, 20)
        Me.dtpRQ.Name = "dtpRQ"
        Me.dtpRQ.Size = New System.Drawing.Size(120, 21)
        '
        'cboGZBZ
        '
        Me.cboGZBZ.Location = New System.Drawing.Point(420, 20)
        Me.cboGZBZ.Name = "cboGZBZ"
        Me.cboGZBZ.Size = New System.Drawing.Size(100, 20)
        '
        'btnGZBZ
        '
        Me.btnGZBZ.Location = New System.Drawing.Point(525, 19)
        Me.btnGZBZ.Name = "btnGZBZ"
        Me.btnGZBZ.Size = New System.Drawing.Size(75, 23)
        Me.btnGZBZ.Text = "工资标准"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 52)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "基本工资："
        '
        'txtJBGZ
        '
        Me.txtJBGZ.Location = New System.Drawing.Point(80, 48)
        Me.txtJBGZ.Name = "txtJBGZ"
        Me.txtJBGZ.Size = New System.Drawing.Size(70, 21)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(160, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "补贴："
        '
        'txtBT
        '
        Me.txtBT.Location = New System.Drawing.Point(200, 48)
        Me.txtBT.Name = "txtBT"
        Me.txtBT.Size = New System.Drawing.Size(60, 21)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(270, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "奖金："
        '
        'txtJJ
        '
        Me.txtJJ.Location = New System.Drawing.Point(310, 48)
        Me.txtJJ.Name = "txtJJ"
        Me.txtJJ.Size = New System.Drawing.Size(60, 21)
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(380, 52)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "其他："
        '
        'txtQT
        '
        Me.txtQT.Location = New System.Drawing.Point(420, 48)
        Me.txtQT.Name = "txtQT"
        Me.txtQT.Size = New System.Drawing.Size(60, 21)
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(490, 52)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "扣除："
        '
        'txtKC
        '
        Me.txtKC.Location = New System.Drawing.Point(530, 48)
        Me.txtKC.Name = "txtKC"
        Me.txtKC.Size = New System.Drawing.Size(60, 21)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(600, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "合计："
        '
        'txtHJ
        '
        Me.txtHJ.Location = New System.Drawing.Point(640, 48)
        Me.txtHJ.Name = "txtHJ"
        Me.txtHJ.Size = New System.Drawing.Size(70, 21)
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 80)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "备注："
        '
        'txtBZ
        '
        Me.txtBZ.Location = New System.Drawing.Point(80, 76)
        Me.txtBZ.Name = "txtBZ"
        Me.txtBZ.Size = New System.Drawing.Size(630, 21)
        '
        'dgvInfo
        '
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.ReadOnly = True
        Me.dgvInfo.RowTemplate.Height = 23
        Me.dgvInfo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'stsZT
        '
        Me.stsZT.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.tslZT})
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
        'FrmJGGZ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(960, 600)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.tools)
        Me.Controls.Add(Me.stsZT)
        Me.Name = "FrmJGGZ"
        Me.Text = "教工工资"
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.grbTJ.ResumeLayout(False)
        Me.grbTJ.PerformLayout()
        Me.pnlLeft.ResumeLayout(False)
        Me.stsZT.ResumeLayout(False)
        Me.stsZT.PerformLayout()
        Me.tools.ResumeLayout(False)
        Me.tools.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents tsbNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tsbEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbFind As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbCopy As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tss2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tstName As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tss1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents trvInfo As System.Windows.Forms.TreeView
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents tslName As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cboBM As System.Windows.Forms.ComboBox
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents grbTJ As System.Windows.Forms.GroupBox
    Friend WithEvents txtJJ As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtGH As System.Windows.Forms.TextBox
    Friend WithEvents txtXM As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboGZBZ As System.Windows.Forms.ComboBox
    Friend WithEvents dtpRQ As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtBT As System.Windows.Forms.TextBox
    Friend WithEvents txtJBGZ As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents pnlLeft As System.Windows.Forms.Panel
    Friend WithEvents stsZT As System.Windows.Forms.StatusStrip
    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents tools As System.Windows.Forms.ToolStrip
    Friend WithEvents timeInfo As System.Windows.Forms.Timer
    Friend WithEvents txtBZ As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtHJ As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtKC As System.Windows.Forms.TextBox
    Friend WithEvents txtQT As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnGZBZ As System.Windows.Forms.Button
    Friend WithEvents tsbVideo As System.Windows.Forms.ToolStripButton
End Class
