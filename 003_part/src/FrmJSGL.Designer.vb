<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmJSGL
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.tstName = New System.Windows.Forms.ToolStripTextBox
        Me.cboCH = New System.Windows.Forms.ComboBox
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.txtBZ = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.tslZT = New System.Windows.Forms.ToolStripStatusLabel
        Me.cboZJLX = New System.Windows.Forms.ComboBox
        Me.txtDH = New System.Windows.Forms.TextBox
        Me.stsZT = New System.Windows.Forms.StatusStrip
        Me.txtZJHM = New System.Windows.Forms.TextBox
        Me.grbTJ = New System.Windows.Forms.GroupBox
        Me.txtXH = New System.Windows.Forms.TextBox
        Me.txtXM = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.dgvInfo = New System.Windows.Forms.DataGridView
        Me.tsbClose = New System.Windows.Forms.ToolStripButton
        Me.tss2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbNew = New System.Windows.Forms.ToolStripButton
        Me.tss1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbCopy = New System.Windows.Forms.ToolStripButton
        Me.tsbSave = New System.Windows.Forms.ToolStripButton
        Me.tsbCancel = New System.Windows.Forms.ToolStripButton
        Me.tsbEdit = New System.Windows.Forms.ToolStripButton
        Me.pnlLeft = New System.Windows.Forms.Panel
        Me.trvInfo = New System.Windows.Forms.TreeView
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.cboBJ = New System.Windows.Forms.ComboBox
        Me.cboNJ = New System.Windows.Forms.ComboBox
        Me.tools = New System.Windows.Forms.ToolStrip
        Me.tslName = New System.Windows.Forms.ToolStripLabel
        Me.tsbFind = New System.Windows.Forms.ToolStripButton
        Me.tsbDel = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.timeInfo = New System.Windows.Forms.Timer(Me.components)
        Me.txtJSRXM = New System.Windows.Forms.TextBox
        Me.tsbVideo = New System.Windows.Forms.ToolStripButton
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.stsZT.SuspendLayout()
        Me.grbTJ.SuspendLayout()
        Me.pnlLeft.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.tools.SuspendLayout()
        Me.SuspendLayout()
        '
        'tstName
        '
        Me.tstName.Name = "tstName"
        '
        'cboCH
        '
        Me.cboCH.Location = New System.Drawing.Point(522, 20)
        Me.cboCH.Size = New System.Drawing.Size(120, 21)
        Me.cboCH.Name = "cboCH"
        '
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Splitter1.Name = "Splitter1"
        '
        'txtBZ
        '
        Me.txtBZ.Location = New System.Drawing.Point(92, 76)
        Me.txtBZ.Size = New System.Drawing.Size(120, 21)
        Me.txtBZ.Name = "txtBZ"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(227, 23)
        Me.Label2.AutoSize = True
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "接送人："
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 23)
        Me.Label1.AutoSize = True
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "学号/姓名："
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Text = "状态："
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(12, 79)
        Me.Label16.AutoSize = True
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "备注："
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(442, 23)
        Me.Label3.AutoSize = True
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "称呼："
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 51)
        Me.Label4.AutoSize = True
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "证件类型："
        '
        'tslZT
        '
        Me.tslZT.Name = "tslZT"
        Me.tslZT.Text = "就绪"
        '
        'cboZJLX
        '
        Me.cboZJLX.Location = New System.Drawing.Point(92, 48)
        Me.cboZJLX.Size = New System.Drawing.Size(120, 21)
        Me.cboZJLX.Name = "cboZJLX"
        '
        'txtDH
        '
        Me.txtDH.Location = New System.Drawing.Point(522, 48)
        Me.txtDH.Size = New System.Drawing.Size(120, 21)
        Me.txtDH.Name = "txtDH"
        '
        'stsZT
        '
        Me.stsZT.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.tslZT})
        Me.stsZT.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stsZT.Name = "stsZT"
        '
        'txtZJHM
        '
        Me.txtZJHM.Location = New System.Drawing.Point(307, 48)
        Me.txtZJHM.Size = New System.Drawing.Size(120, 21)
        Me.txtZJHM.Name = "txtZJHM"
        '
        'grbTJ
        '
        Me.grbTJ.Controls.Add(Me.Label1)
        Me.grbTJ.Controls.Add(Me.txtXH)
        Me.grbTJ.Controls.Add(Me.txtXM)
        Me.grbTJ.Controls.Add(Me.Label2)
        Me.grbTJ.Controls.Add(Me.txtJSRXM)
        Me.grbTJ.Controls.Add(Me.Label3)
        Me.grbTJ.Controls.Add(Me.cboCH)
        Me.grbTJ.Controls.Add(Me.Label4)
        Me.grbTJ.Controls.Add(Me.cboZJLX)
        Me.grbTJ.Controls.Add(Me.Label5)
        Me.grbTJ.Controls.Add(Me.txtZJHM)
        Me.grbTJ.Controls.Add(Me.Label6)
        Me.grbTJ.Controls.Add(Me.txtDH)
        Me.grbTJ.Controls.Add(Me.Label16)
        Me.grbTJ.Controls.Add(Me.txtBZ)
        Me.grbTJ.Dock = System.Windows.Forms.DockStyle.Top
        Me.grbTJ.Size = New System.Drawing.Size(665, 108)
        Me.grbTJ.Name = "grbTJ"
        Me.grbTJ.Text = "接送人信息"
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
        Me.Label5.Text = "证件号码："
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(442, 51)
        Me.Label6.AutoSize = True
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "电话："
        '
        'dgvInfo
        '
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.RowTemplate.Height = 23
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
        'tsbNew
        '
        Me.tsbNew.Name = "tsbNew"
        Me.tsbNew.Text = "新建"
        '
        'tss1
        '
        Me.tss1.Name = "tss1"
        '
        'tsbCopy
        '
        Me.tsbCopy.Name = "tsbCopy"
        Me.tsbCopy.Text = "复制"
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
        'tsbEdit
        '
        Me.tsbEdit.Name = "tsbEdit"
        Me.tsbEdit.Text = "修改"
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
        'tools
        '
        Me.tools.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbNew, Me.tsbEdit, Me.tsbSave, Me.tsbCancel, Me.tsbDel, Me.tss1, Me.tslName, Me.tstName, Me.tsbFind, Me.tss2, Me.tsbCopy, Me.ToolStripSeparator1, Me.tsbVideo, Me.tsbClose})
        Me.tools.Dock = System.Windows.Forms.DockStyle.Top
        Me.tools.Name = "tools"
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
        'tsbDel
        '
        Me.tsbDel.Name = "tsbDel"
        Me.tsbDel.Text = "删除"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'timeInfo
        '
        '
        'txtJSRXM
        '
        Me.txtJSRXM.Location = New System.Drawing.Point(307, 20)
        Me.txtJSRXM.Size = New System.Drawing.Size(120, 21)
        Me.txtJSRXM.Name = "txtJSRXM"
        '
        'tsbVideo
        '
        Me.tsbVideo.Name = "tsbVideo"
        Me.tsbVideo.Text = "操作视频"
        '
        'FrmJSGL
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
        Me.Name = "FrmJSGL"
        Me.Text = "接送人管理"
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.stsZT.ResumeLayout(False)
        Me.stsZT.PerformLayout()
        Me.grbTJ.ResumeLayout(False)
        Me.grbTJ.PerformLayout()
        Me.pnlLeft.ResumeLayout(False)
        Me.pnlLeft.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.tools.ResumeLayout(False)
        Me.tools.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents tstName As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents cboCH As System.Windows.Forms.ComboBox
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents txtBZ As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents cboZJLX As System.Windows.Forms.ComboBox
    Friend WithEvents txtDH As System.Windows.Forms.TextBox
    Friend WithEvents stsZT As System.Windows.Forms.StatusStrip
    Friend WithEvents txtZJHM As System.Windows.Forms.TextBox
    Friend WithEvents grbTJ As System.Windows.Forms.GroupBox
    Friend WithEvents txtXH As System.Windows.Forms.TextBox
    Friend WithEvents txtXM As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents tss2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents tss1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbCopy As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents pnlLeft As System.Windows.Forms.Panel
    Friend WithEvents trvInfo As System.Windows.Forms.TreeView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cboBJ As System.Windows.Forms.ComboBox
    Friend WithEvents cboNJ As System.Windows.Forms.ComboBox
    Friend WithEvents tools As System.Windows.Forms.ToolStrip
    Friend WithEvents tslName As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tsbFind As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents timeInfo As System.Windows.Forms.Timer
    Friend WithEvents txtJSRXM As System.Windows.Forms.TextBox
    Friend WithEvents tsbVideo As System.Windows.Forms.ToolStripButton
End Class
