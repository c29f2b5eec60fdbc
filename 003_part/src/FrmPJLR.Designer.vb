<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPJLR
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
        Me.trvInfo = New System.Windows.Forms.TreeView
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.cboBJ = New System.Windows.Forms.ComboBox
        Me.cboNJ = New System.Windows.Forms.ComboBox
        Me.tsbCopy = New System.Windows.Forms.ToolStripButton
        Me.pnlLeft = New System.Windows.Forms.Panel
        Me.tsbSave = New System.Windows.Forms.ToolStripButton
        Me.timeInfo = New System.Windows.Forms.Timer(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.dtpRQ = New System.Windows.Forms.DateTimePicker
        Me.Label1 = New System.Windows.Forms.Label
        Me.tools = New System.Windows.Forms.ToolStrip
        Me.tsbDel = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tss2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbClose = New System.Windows.Forms.ToolStripButton
        Me.dgvInfo = New System.Windows.Forms.DataGridView
        Me.stsZT = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.tslZT = New System.Windows.Forms.ToolStripStatusLabel
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtXM = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtXH = New System.Windows.Forms.TextBox
        Me.A = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.B = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.C = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.tsbVideo = New System.Windows.Forms.ToolStripButton
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.pnlLeft.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.tools.SuspendLayout()
        Me.stsZT.SuspendLayout()
        Me.SuspendLayout()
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
        'tsbCopy
        '
        Me.tsbCopy.Name = "tsbCopy"
        Me.tsbCopy.Text = "复制"
        '
        'pnlLeft
        '
        Me.pnlLeft.Controls.Add(Me.trvInfo)
        Me.pnlLeft.Controls.Add(Me.Panel2)
        Me.pnlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlLeft.Size = New System.Drawing.Size(270, 500)
        Me.pnlLeft.Name = "pnlLeft"
        '
        'tsbSave
        '
        Me.tsbSave.Name = "tsbSave"
        Me.tsbSave.Text = "保存"
        '
        'timeInfo
        '
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 51)
        Me.Label2.AutoSize = True
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "评价：A 好，B 中，C 差"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.dtpRQ)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txtXH)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtXM)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Size = New System.Drawing.Size(665, 80)
        Me.Panel1.Name = "Panel1"
        '
        'dtpRQ
        '
        Me.dtpRQ.Location = New System.Drawing.Point(92, 20)
        Me.dtpRQ.Size = New System.Drawing.Size(120, 21)
        Me.dtpRQ.Name = "dtpRQ"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 23)
        Me.Label1.AutoSize = True
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "评价日期："
        '
        'tools
        '
        Me.tools.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbSave, Me.tsbDel, Me.ToolStripSeparator1, Me.tsbCopy, Me.tss2, Me.tsbVideo, Me.tsbClose})
        Me.tools.Dock = System.Windows.Forms.DockStyle.Top
        Me.tools.Name = "tools"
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
        'tss2
        '
        Me.tss2.Name = "tss2"
        '
        'tsbClose
        '
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Text = "关闭"
        '
        'dgvInfo
        '
        Me.dgvInfo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.A, Me.B, Me.C})
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.RowTemplate.Height = 23
        '
        'stsZT
        '
        Me.stsZT.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.tslZT, Me.ToolStripStatusLabel2})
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
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(227, 51)
        Me.Label5.AutoSize = True
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "请在表格中勾选评价"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(442, 23)
        Me.Label4.AutoSize = True
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "姓名："
        '
        'txtXM
        '
        Me.txtXM.Location = New System.Drawing.Point(522, 20)
        Me.txtXM.Size = New System.Drawing.Size(120, 21)
        Me.txtXM.Name = "txtXM"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(227, 23)
        Me.Label3.AutoSize = True
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "学号："
        '
        'txtXH
        '
        Me.txtXH.Location = New System.Drawing.Point(307, 20)
        Me.txtXH.Size = New System.Drawing.Size(120, 21)
        Me.txtXH.Name = "txtXH"
        '
        'A
        '
        Me.A.HeaderText = "好"
        Me.A.Name = "A"
        '
        'B
        '
        Me.B.HeaderText = "中"
        Me.B.Name = "B"
        '
        'C
        '
        Me.C.HeaderText = "差"
        Me.C.Name = "C"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Text = " "
        '
        'tsbVideo
        '
        Me.tsbVideo.Name = "tsbVideo"
        Me.tsbVideo.Text = "操作视频"
        '
        'FrmPJLR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(960, 600)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.stsZT)
        Me.Controls.Add(Me.tools)
        Me.Name = "FrmPJLR"
        Me.Text = "评价录入"
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.pnlLeft.ResumeLayout(False)
        Me.pnlLeft.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.tools.ResumeLayout(False)
        Me.tools.PerformLayout()
        Me.stsZT.ResumeLayout(False)
        Me.stsZT.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents trvInfo As System.Windows.Forms.TreeView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cboBJ As System.Windows.Forms.ComboBox
    Friend WithEvents cboNJ As System.Windows.Forms.ComboBox
    Friend WithEvents tsbCopy As System.Windows.Forms.ToolStripButton
    Friend WithEvents pnlLeft As System.Windows.Forms.Panel
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents timeInfo As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents dtpRQ As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tools As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tss2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents stsZT As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtXM As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtXH As System.Windows.Forms.TextBox
    Friend WithEvents A As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents B As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents C As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsbVideo As System.Windows.Forms.ToolStripButton
End Class
