<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMsg
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.stsZT = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.tslZT = New System.Windows.Forms.ToolStripStatusLabel
        Me.timeInfo = New System.Windows.Forms.Timer(Me.components)
        Me.dgvInfo = New System.Windows.Forms.DataGridView
        Me.标识 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.btnSend = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtMsg = New System.Windows.Forms.TextBox
        Me.chkBB = New System.Windows.Forms.CheckBox
        Me.chkMM = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.dgvMsg = New System.Windows.Forms.DataGridView
        Me.Toolxm = New System.Windows.Forms.ToolStrip
        Me.tsbAll = New System.Windows.Forms.ToolStripButton
        Me.tsbClear = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbAdd = New System.Windows.Forms.ToolStripButton
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.btnDel = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.txtMobile = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.tsbQC = New System.Windows.Forms.ToolStripButton
        Me.btnClear = New System.Windows.Forms.Button
        Me.lblYE = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.btnYE = New System.Windows.Forms.Button
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.cboBJ = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.lblZS = New System.Windows.Forms.Label
        Me.btnTest = New System.Windows.Forms.Button
        Me.txtQM = New System.Windows.Forms.TextBox
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.stsZT.SuspendLayout()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.dgvMsg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Toolxm.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(960, 30)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "短信息"
        '
        'Toolxm
        '
        Me.Toolxm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.cboBJ, Me.ToolStripSeparator3, Me.tsbAll, Me.tsbClear, Me.ToolStripSeparator1, Me.tsbAdd, Me.ToolStripSeparator2, Me.tsbQC})
        Me.Toolxm.Name = "Toolxm"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Text = "班级："
        '
        'cboBJ
        '
        Me.cboBJ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBJ.Name = "cboBJ"
        Me.cboBJ.Size = New System.Drawing.Size(120, 25)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'tsbAll
        '
        Me.tsbAll.Name = "tsbAll"
        Me.tsbAll.Text = "全选"
        '
        'tsbClear
        '
        Me.tsbClear.Name = "tsbClear"
        Me.tsbClear.Text = "清空"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'tsbAdd
        '
        Me.tsbAdd.Name = "tsbAdd"
        Me.tsbAdd.Text = "添加"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'tsbQC
        '
        Me.tsbQC.Name = "tsbQC"
        Me.tsbQC.Text = "去重"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.dgvInfo)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Text = "幼儿名单"
        '
        'dgvInfo
        '
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.标识})
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.RowTemplate.Height = 23
        '
        '标识
        '
        Me.标识.HeaderText = "选择"
        Me.标识.Name = "标识"
        '
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(3, 400)
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.dgvMsg)
        Me.GroupBox2.Controls.Add(Me.Panel3)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(380, 400)
        Me.GroupBox2.Text = "短信列表"
        '
        'dgvMsg
        '
        Me.dgvMsg.AllowUserToAddRows = False
        Me.dgvMsg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvMsg.Name = "dgvMsg"
        Me.dgvMsg.ReadOnly = True
        Me.dgvMsg.RowTemplate.Height = 23
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.txtMobile)
        Me.Panel3.Controls.Add(Me.btnAdd)
        Me.Panel3.Controls.Add(Me.btnDel)
        Me.Panel3.Controls.Add(Me.btnClear)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.lblYE)
        Me.Panel3.Controls.Add(Me.btnYE)
        Me.Panel3.Controls.Add(Me.btnTest)
        Me.Panel3.Controls.Add(Me.lblZS)
        Me.Panel3.Controls.Add(Me.txtQM)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(374, 92)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "手机号码："
        '
        'txtMobile
        '
        Me.txtMobile.Location = New System.Drawing.Point(72, 6)
        Me.txtMobile.Name = "txtMobile"
        Me.txtMobile.Size = New System.Drawing.Size(110, 21)
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(188, 5)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(56, 23)
        Me.btnAdd.Text = "添加"
        '
        'btnDel
        '
        Me.btnDel.Location = New System.Drawing.Point(250, 5)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Size = New System.Drawing.Size(56, 23)
        Me.btnDel.Text = "删除"
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(312, 5)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(56, 23)
        Me.btnClear.Text = "清空"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 38)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "余额："
        '
        'lblYE
        '
        Me.lblYE.AutoSize = True
        Me.lblYE.Location = New System.Drawing.Point(50, 38)
        Me.lblYE.Name = "lblYE"
        Me.lblYE.Text = "0"
        '
        'btnYE
        '
        Me.btnYE.Location = New System.Drawing.Point(188, 33)
        Me.btnYE.Name = "btnYE"
        Me.btnYE.Size = New System.Drawing.Size(80, 23)
        Me.btnYE.Text = "查询余额"
        '
        'btnTest
        '
        Me.btnTest.Location = New System.Drawing.Point(274, 33)
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Size = New System.Drawing.Size(56, 23)
        Me.btnTest.Text = "测试"
        '
        'lblZS
        '
        Me.lblZS.AutoSize = True
        Me.lblZS.Location = New System.Drawing.Point(6, 66)
        Me.lblZS.Name = "lblZS"
        Me.lblZS.Text = "共 0 人"
        '
        'txtQM
        '
        Me.txtQM.Location = New System.Drawing.Point(72, 62)
        Me.txtQM.Name = "txtQM"
        Me.txtQM.Size = New System.Drawing.Size(110, 21)
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.txtMsg)
        Me.Panel2.Controls.Add(Me.chkBB)
        Me.Panel2.Controls.Add(Me.chkMM)
        Me.Panel2.Controls.Add(Me.btnSend)
        Me.Panel2.Controls.Add(Me.btnClose)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(960, 110)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "短信内容："
        '
        'txtMsg
        '
        Me.txtMsg.Location = New System.Drawing.Point(12, 26)
        Me.txtMsg.Multiline = True
        Me.txtMsg.Name = "txtMsg"
        Me.txtMsg.Size = New System.Drawing.Size(700, 72)
        '
        'chkBB
        '
        Me.chkBB.AutoSize = True
        Me.chkBB.Location = New System.Drawing.Point(730, 28)
        Me.chkBB.Name = "chkBB"
        Me.chkBB.Text = "爸爸"
        '
        'chkMM
        '
        Me.chkMM.AutoSize = True
        Me.chkMM.Location = New System.Drawing.Point(790, 28)
        Me.chkMM.Name = "chkMM"
        Me.chkMM.Text = "妈妈"
        '
        'btnSend
        '
        Me.btnSend.Location = New System.Drawing.Point(730, 70)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(75, 23)
        Me.btnSend.Text = "发送"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(815, 70)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.Text = "关闭"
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
        'FrmMsg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(960, 620)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Toolxm)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.stsZT)
        Me.Name = "FrmMsg"
        Me.Text = "短信息"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.stsZT.ResumeLayout(False)
        Me.stsZT.PerformLayout()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.dgvMsg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Toolxm.ResumeLayout(False)
        Me.Toolxm.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents stsZT As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents timeInfo As System.Windows.Forms.Timer
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents 标识 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents btnSend As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtMsg As System.Windows.Forms.TextBox
    Friend WithEvents chkBB As System.Windows.Forms.CheckBox
    Friend WithEvents chkMM As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents dgvMsg As System.Windows.Forms.DataGridView
    Friend WithEvents Toolxm As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbAll As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClear As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btnDel As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents txtMobile As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tsbQC As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents lblYE As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnYE As System.Windows.Forms.Button
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents cboBJ As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lblZS As System.Windows.Forms.Label
    Friend WithEvents btnTest As System.Windows.Forms.Button
    Friend WithEvents txtQM As System.Windows.Forms.TextBox
End Class
