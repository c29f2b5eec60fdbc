<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmQZSH
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtPY = New System.Windows.Forms.TextBox
        Me.btnET = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnCopy = New System.Windows.Forms.Button
        Me.btnFind = New System.Windows.Forms.Button
        Me.dtpEnd = New System.Windows.Forms.DateTimePicker
        Me.Label4 = New System.Windows.Forms.Label
        Me.dtpBegin = New System.Windows.Forms.DateTimePicker
        Me.dgvMX = New System.Windows.Forms.DataGridView
        Me.dgvET = New System.Windows.Forms.DataGridView
        Me.ctmJZ = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmJZ = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmMX = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmAll = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmClear = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmClose = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.dgvInfo = New System.Windows.Forms.DataGridView
        Me.状态 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.stsZT = New System.Windows.Forms.StatusStrip
        Me.tslSum = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.tslZT = New System.Windows.Forms.ToolStripStatusLabel
        Me.pgbJD = New System.Windows.Forms.ToolStripProgressBar
        Me.btnJZ = New System.Windows.Forms.Button
        Me.cboZFFS = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnVideo = New System.Windows.Forms.Button
        Me.txtLSH = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        CType(Me.dgvMX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvET, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.ctmJZ.SuspendLayout()
        Me.stsZT.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(960, 104)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "记账审核"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.dtpBegin)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.dtpEnd)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.txtPY)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.txtLSH)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.cboZFFS)
        Me.GroupBox3.Controls.Add(Me.btnFind)
        Me.GroupBox3.Controls.Add(Me.btnJZ)
        Me.GroupBox3.Controls.Add(Me.btnCopy)
        Me.GroupBox3.Controls.Add(Me.btnET)
        Me.GroupBox3.Controls.Add(Me.btnVideo)
        Me.GroupBox3.Controls.Add(Me.btnClose)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 26)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(948, 74)
        Me.GroupBox3.Text = "查询条件"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "日期："
        '
        'dtpBegin
        '
        Me.dtpBegin.Location = New System.Drawing.Point(55, 18)
        Me.dtpBegin.Name = "dtpBegin"
        Me.dtpBegin.Size = New System.Drawing.Size(120, 21)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(181, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "至"
        '
        'dtpEnd
        '
        Me.dtpEnd.Location = New System.Drawing.Point(202, 18)
        Me.dtpEnd.Name = "dtpEnd"
        Me.dtpEnd.Size = New System.Drawing.Size(120, 21)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(332, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "拼音："
        '
        'txtPY
        '
        Me.txtPY.Location = New System.Drawing.Point(377, 18)
        Me.txtPY.Name = "txtPY"
        Me.txtPY.Size = New System.Drawing.Size(90, 21)
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(477, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "流水号："
        '
        'txtLSH
        '
        Me.txtLSH.Location = New System.Drawing.Point(534, 18)
        Me.txtLSH.Name = "txtLSH"
        Me.txtLSH.Size = New System.Drawing.Size(110, 21)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(654, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "支付方式："
        '
        'cboZFFS
        '
        Me.cboZFFS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboZFFS.Items.AddRange(New Object() {"全部", "现金", "刷卡", "转账"})
        Me.cboZFFS.Location = New System.Drawing.Point(723, 18)
        Me.cboZFFS.Name = "cboZFFS"
        Me.cboZFFS.Size = New System.Drawing.Size(90, 20)
        '
        'btnFind
        '
        Me.btnFind.Location = New System.Drawing.Point(55, 45)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(75, 23)
        Me.btnFind.Text = "查询"
        '
        'btnJZ
        '
        Me.btnJZ.Location = New System.Drawing.Point(140, 45)
        Me.btnJZ.Name = "btnJZ"
        Me.btnJZ.Size = New System.Drawing.Size(75, 23)
        Me.btnJZ.Text = "记账"
        '
        'btnCopy
        '
        Me.btnCopy.Location = New System.Drawing.Point(225, 45)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(75, 23)
        Me.btnCopy.Text = "复制"
        '
        'btnET
        '
        Me.btnET.Location = New System.Drawing.Point(310, 45)
        Me.btnET.Name = "btnET"
        Me.btnET.Size = New System.Drawing.Size(75, 23)
        Me.btnET.Text = "隐藏幼儿"
        '
        'btnVideo
        '
        Me.btnVideo.Location = New System.Drawing.Point(395, 45)
        Me.btnVideo.Name = "btnVideo"
        Me.btnVideo.Size = New System.Drawing.Size(75, 23)
        Me.btnVideo.Text = "视频"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(480, 45)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.Text = "关闭"
        '
        'dgvMX
        '
        Me.dgvMX.AllowUserToAddRows = False
        Me.dgvMX.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.dgvMX.Name = "dgvMX"
        Me.dgvMX.ReadOnly = True
        Me.dgvMX.RowTemplate.Height = 23
        Me.dgvMX.Size = New System.Drawing.Size(960, 150)
        '
        'dgvET
        '
        Me.dgvET.AllowUserToAddRows = False
        Me.dgvET.Dock = System.Windows.Forms.DockStyle.Right
        Me.dgvET.Name = "dgvET"
        Me.dgvET.ReadOnly = True
        Me.dgvET.RowTemplate.Height = 23
        Me.dgvET.Size = New System.Drawing.Size(220, 300)
        '
        'ctmJZ
        '
        Me.ctmJZ.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmJZ, Me.tsmMX, Me.ToolStripMenuItem3, Me.tsmAll, Me.tsmClear, Me.ToolStripMenuItem1, Me.tsmClose, Me.ToolStripMenuItem2})
        Me.ctmJZ.Name = "ctmJZ"
        '
        'tsmJZ
        '
        Me.tsmJZ.Name = "tsmJZ"
        Me.tsmJZ.Text = "记账"
        '
        'tsmMX
        '
        Me.tsmMX.Name = "tsmMX"
        Me.tsmMX.Text = "明细"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        '
        'tsmAll
        '
        Me.tsmAll.Name = "tsmAll"
        Me.tsmAll.Text = "全选"
        '
        'tsmClear
        '
        Me.tsmClear.Name = "tsmClear"
        Me.tsmClear.Text = "全清"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        '
        'tsmClose
        '
        Me.tsmClose.Name = "tsmClose"
        Me.tsmClose.Text = "关闭"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        '
        'dgvInfo
        '
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.状态})
        Me.dgvInfo.ContextMenuStrip = Me.ctmJZ
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.MultiSelect = False
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.ReadOnly = True
        Me.dgvInfo.RowTemplate.Height = 23
        Me.dgvInfo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        '状态
        '
        Me.状态.DataPropertyName = "状态"
        Me.状态.HeaderText = "已记账"
        Me.状态.Name = "状态"
        Me.状态.ReadOnly = True
        '
        'stsZT
        '
        Me.stsZT.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslSum, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel1, Me.tslZT, Me.pgbJD})
        Me.stsZT.Name = "stsZT"
        '
        'tslSum
        '
        Me.tslSum.Name = "tslSum"
        Me.tslSum.Text = "合计：0"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Text = "|"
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
        'pgbJD
        '
        Me.pgbJD.Name = "pgbJD"
        Me.pgbJD.Size = New System.Drawing.Size(100, 16)
        '
        'FrmQZSH
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(960, 600)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.dgvET)
        Me.Controls.Add(Me.dgvMX)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.stsZT)
        Me.Name = "FrmQZSH"
        Me.Text = "记账审核"
        CType(Me.dgvMX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvET, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ctmJZ.ResumeLayout(False)
        Me.stsZT.ResumeLayout(False)
        Me.stsZT.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    'Required by the Windows Form Designer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtPY As System.Windows.Forms.TextBox
    Friend WithEvents btnET As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnCopy As System.Windows.Forms.Button
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents dtpEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dtpBegin As System.Windows.Forms.DateTimePicker
    Friend WithEvents dgvMX As System.Windows.Forms.DataGridView
    Friend WithEvents dgvET As System.Windows.Forms.DataGridView
    Friend WithEvents ctmJZ As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmJZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmMX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmClear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents 状态 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents stsZT As System.Windows.Forms.StatusStrip
    Friend WithEvents tslSum As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents pgbJD As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents btnJZ As System.Windows.Forms.Button
    Friend WithEvents cboZFFS As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnVideo As System.Windows.Forms.Button
    Friend WithEvents txtLSH As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label

End Class
