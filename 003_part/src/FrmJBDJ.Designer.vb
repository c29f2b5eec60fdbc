<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmJBDJ
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Label1 = New System.Windows.Forms.Label
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.cboJBMC = New System.Windows.Forms.ComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtBZ = New System.Windows.Forms.TextBox
        Me.tsbClose = New System.Windows.Forms.ToolStripButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.grbTJ = New System.Windows.Forms.GroupBox
        Me.txtXH = New System.Windows.Forms.TextBox
        Me.txtXM = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.dtpRQ = New System.Windows.Forms.DateTimePicker
        Me.Label3 = New System.Windows.Forms.Label
        Me.cboCZJG = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtJZDD = New System.Windows.Forms.TextBox
        Me.txtKFRQ = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.tslZT = New System.Windows.Forms.ToolStripStatusLabel
        Me.dgvInfo = New System.Windows.Forms.DataGridView
        Me.stsZT = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.tss2 = New System.Windows.Forms.ToolStripSeparator
        Me.tss1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbSave = New System.Windows.Forms.ToolStripButton
        Me.tsbFind = New System.Windows.Forms.ToolStripButton
        Me.tsbNew = New System.Windows.Forms.ToolStripButton
        Me.tsbEdit = New System.Windows.Forms.ToolStripButton
        Me.tsbCopy = New System.Windows.Forms.ToolStripButton
        Me.tstName = New System.Windows.Forms.ToolStripTextBox
        Me.tsbCancel = New System.Windows.Forms.ToolStripButton
        Me.pnlLeft = New System.Windows.Forms.Panel
        Me.trvInfo = New System.Windows.Forms.TreeView
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.cboBJ = New System.Windows.Forms.ComboBox
        Me.cboNJ = New System.Windows.Forms.ComboBox
        Me.tslName = New System.Windows.Forms.ToolStripLabel
        Me.tsbDel = New System.Windows.Forms.ToolStripButton
        Me.tools = New System.Windows.Forms.ToolStrip
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.timeInfo = New System.Windows.Forms.Timer(Me.components)
        Me.tsbVideo = New System.Windows.Forms.ToolStripButton
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbTJ.SuspendLayout()
        Me.stsZT.SuspendLayout()
        Me.pnlLeft.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.tools.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 23)
        Me.Label1.AutoSize = True
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "学号/姓名："
        '
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Splitter1.Name = "Splitter1"
        '
        'cboJBMC
        '
        Me.cboJBMC.Location = New System.Drawing.Point(307, 20)
        Me.cboJBMC.Size = New System.Drawing.Size(120, 21)
        Me.cboJBMC.Name = "cboJBMC"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(12, 79)
        Me.Label16.AutoSize = True
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "备注："
        '
        'txtBZ
        '
        Me.txtBZ.Location = New System.Drawing.Point(92, 76)
        Me.txtBZ.Size = New System.Drawing.Size(120, 21)
        Me.txtBZ.Name = "txtBZ"
        '
        'tsbClose
        '
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Text = "关闭"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(227, 23)
        Me.Label2.AutoSize = True
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "疾病名称："
        '
        'grbTJ
        '
        Me.grbTJ.Controls.Add(Me.Label1)
        Me.grbTJ.Controls.Add(Me.txtXH)
        Me.grbTJ.Controls.Add(Me.txtXM)
        Me.grbTJ.Controls.Add(Me.Label2)
        Me.grbTJ.Controls.Add(Me.cboJBMC)
        Me.grbTJ.Controls.Add(Me.Label3)
        Me.grbTJ.Controls.Add(Me.dtpRQ)
        Me.grbTJ.Controls.Add(Me.Label4)
        Me.grbTJ.Controls.Add(Me.cboCZJG)
        Me.grbTJ.Controls.Add(Me.Label5)
        Me.grbTJ.Controls.Add(Me.txtJZDD)
        Me.grbTJ.Controls.Add(Me.Label6)
        Me.grbTJ.Controls.Add(Me.txtKFRQ)
        Me.grbTJ.Controls.Add(Me.Label16)
        Me.grbTJ.Controls.Add(Me.txtBZ)
        Me.grbTJ.Dock = System.Windows.Forms.DockStyle.Top
        Me.grbTJ.Size = New System.Drawing.Size(665, 108)
        Me.grbTJ.Name = "grbTJ"
        Me.grbTJ.Text = "疾病登记信息"
        '
        'txtXH
        '
        Me.txtXH.Location = New System.Drawing.Point(92, 20)
        Me.txtXH.Size = New System.Drawing.Size(58, 21)
        Me.txtXH.Name = "txtXH"
        '
        'txtXM
        '
        Me.txtXM.Location = New System.Drawing.Point(154, 20)
        Me.txtXM.Size = New System.Drawing.Size(58, 21)
        Me.txtXM.Name = "txtXM"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(227, 51)
        Me.Label5.AutoSize = True
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "就诊地点："
        '
        'dtpRQ
        '
        Me.dtpRQ.Location = New System.Drawing.Point(522, 20)
        Me.dtpRQ.Size = New System.Drawing.Size(120, 21)
        Me.dtpRQ.Name = "dtpRQ"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(442, 23)
        Me.Label3.AutoSize = True
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "发病日期："
        '
        'cboCZJG
        '
        Me.cboCZJG.Location = New System.Drawing.Point(92, 48)
        Me.cboCZJG.Size = New System.Drawing.Size(120, 21)
        Me.cboCZJG.Name = "cboCZJG"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 51)
        Me.Label4.AutoSize = True
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "处置结果："
        '
        'txtJZDD
        '
        Me.txtJZDD.Location = New System.Drawing.Point(307, 48)
        Me.txtJZDD.Size = New System.Drawing.Size(120, 21)
        Me.txtJZDD.Name = "txtJZDD"
        '
        'txtKFRQ
        '
        Me.txtKFRQ.Location = New System.Drawing.Point(522, 48)
        Me.txtKFRQ.Size = New System.Drawing.Size(120, 21)
        Me.txtKFRQ.Name = "txtKFRQ"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(442, 51)
        Me.Label6.AutoSize = True
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "康复日期："
        '
        'tslZT
        '
        Me.tslZT.Name = "tslZT"
        Me.tslZT.Text = "就绪"
        '
        'dgvInfo
        '
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.RowTemplate.Height = 23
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
        'tss2
        '
        Me.tss2.Name = "tss2"
        '
        'tss1
        '
        Me.tss1.Name = "tss1"
        '
        'tsbSave
        '
        Me.tsbSave.Name = "tsbSave"
        Me.tsbSave.Text = "保存"
        '
        'tsbFind
        '
        Me.tsbFind.Name = "tsbFind"
        Me.tsbFind.Text = "查询"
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
        'tsbCopy
        '
        Me.tsbCopy.Name = "tsbCopy"
        Me.tsbCopy.Text = "复制"
        '
        'tstName
        '
        Me.tstName.Name = "tstName"
        '
        'tsbCancel
        '
        Me.tsbCancel.Name = "tsbCancel"
        Me.tsbCancel.Text = "取消"
        '
        'pnlLeft
        '
        Me.pnlLeft.Controls.Add(Me.trvInfo)
        Me.pnlLeft.Controls.Add(Me.Panel2)
        Me.pnlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlLeft.Size = New System.Drawing.Size(270, 500)
        Me.pnlLeft.Name = "pnlLeft"
        '
        'trvInfo
        '
        Me.trvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trvInfo.Name = "trvInfo"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.cboNJ)
        Me.Panel2.Controls.Add(Me.cboBJ)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Size = New System.Drawing.Size(960, 52)
        Me.Panel2.Name = "Panel2"
        '
        'cboBJ
        '
        Me.cboBJ.Location = New System.Drawing.Point(140, 12)
        Me.cboBJ.Size = New System.Drawing.Size(120, 21)
        Me.cboBJ.Name = "cboBJ"
        '
        'cboNJ
        '
        Me.cboNJ.Location = New System.Drawing.Point(12, 12)
        Me.cboNJ.Size = New System.Drawing.Size(120, 21)
        Me.cboNJ.Name = "cboNJ"
        '
        'tslName
        '
        Me.tslName.Name = "tslName"
        Me.tslName.Text = "姓名："
        '
        'tsbDel
        '
        Me.tsbDel.Name = "tsbDel"
        Me.tsbDel.Text = "删除"
        '
        'tools
        '
        Me.tools.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbNew, Me.tsbEdit, Me.tsbSave, Me.tsbCancel, Me.tsbDel, Me.tss1, Me.tslName, Me.tstName, Me.tsbFind, Me.tss2, Me.tsbCopy, Me.ToolStripSeparator1, Me.tsbVideo, Me.tsbClose})
        Me.tools.Dock = System.Windows.Forms.DockStyle.Top
        Me.tools.Name = "tools"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'timeInfo
        '
        '
        'tsbVideo
        '
        Me.tsbVideo.Name = "tsbVideo"
        Me.tsbVideo.Text = "操作视频"
        '
        'FrmJBDJ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(960, 600)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.grbTJ)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.stsZT)
        Me.Controls.Add(Me.tools)
        Me.Name = "FrmJBDJ"
        Me.Text = "疾病登记"
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbTJ.ResumeLayout(False)
        Me.grbTJ.PerformLayout()
        Me.stsZT.ResumeLayout(False)
        Me.stsZT.PerformLayout()
        Me.pnlLeft.ResumeLayout(False)
        Me.pnlLeft.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.tools.ResumeLayout(False)
        Me.tools.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents cboJBMC As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtBZ As System.Windows.Forms.TextBox
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents grbTJ As System.Windows.Forms.GroupBox
    Friend WithEvents txtXH As System.Windows.Forms.TextBox
    Friend WithEvents txtXM As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents dtpRQ As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboCZJG As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtJZDD As System.Windows.Forms.TextBox
    Friend WithEvents txtKFRQ As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents stsZT As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tss2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tss1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbFind As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbCopy As System.Windows.Forms.ToolStripButton
    Friend WithEvents tstName As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tsbCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents pnlLeft As System.Windows.Forms.Panel
    Friend WithEvents trvInfo As System.Windows.Forms.TreeView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cboBJ As System.Windows.Forms.ComboBox
    Friend WithEvents cboNJ As System.Windows.Forms.ComboBox
    Friend WithEvents tslName As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents tools As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents timeInfo As System.Windows.Forms.Timer
    Friend WithEvents tsbVideo As System.Windows.Forms.ToolStripButton
End Class
