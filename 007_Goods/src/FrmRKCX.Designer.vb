<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRKCX
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.tslJJ = New System.Windows.Forms.ToolStripStatusLabel
        Me.关闭ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.补打单据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.修改出库单位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip2 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.tslLS = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel9 = New System.Windows.Forms.ToolStripStatusLabel
        Me.tslJX = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsbFind = New System.Windows.Forms.ToolStripButton
        Me.tsbBegin = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbOut = New System.Windows.Forms.ToolStripButton
        Me.tsbPrint = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbClose = New System.Windows.Forms.ToolStripButton
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.显示明细ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.cmsInfo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.dgvInfo = New System.Windows.Forms.DataGridView
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cboKF = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtBegin = New System.Windows.Forms.TextBox
        Me.rdbPZH = New System.Windows.Forms.RadioButton
        Me.rdbRQ = New System.Windows.Forms.RadioButton
        Me.dtpEnd = New System.Windows.Forms.DateTimePicker
        Me.lblD = New System.Windows.Forms.Label
        Me.dtpBegin = New System.Windows.Forms.DateTimePicker
        Me.lblDate = New System.Windows.Forms.Label
        Me.lblNR = New System.Windows.Forms.Label
        Me.dgvMX = New System.Windows.Forms.DataGridView
        Me.cboLB = New System.Windows.Forms.ComboBox
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvMX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.cmsInfo.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Text = "进价金额："
        '
        'tslJJ
        '
        Me.tslJJ.Name = "tslJJ"
        Me.tslJJ.Text = "0.00"
        '
        '关闭ToolStripMenuItem
        '
        Me.关闭ToolStripMenuItem.Name = "关闭ToolStripMenuItem"
        Me.关闭ToolStripMenuItem.Text = "关闭"
        '
        '补打单据ToolStripMenuItem
        '
        Me.补打单据ToolStripMenuItem.Name = "补打单据ToolStripMenuItem"
        Me.补打单据ToolStripMenuItem.Text = "补打单据"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        '
        '修改出库单位ToolStripMenuItem
        '
        Me.修改出库单位ToolStripMenuItem.Name = "修改出库单位ToolStripMenuItem"
        Me.修改出库单位ToolStripMenuItem.Text = "修改供货单位"
        '
        'StatusStrip2
        '
        Me.StatusStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.tslJJ, Me.ToolStripStatusLabel2, Me.tslLS, Me.ToolStripStatusLabel9, Me.tslJX})
        Me.StatusStrip2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StatusStrip2.Name = "StatusStrip2"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Text = "零售金额："
        '
        'tslLS
        '
        Me.tslLS.Name = "tslLS"
        Me.tslLS.Text = "0.00"
        '
        'ToolStripStatusLabel9
        '
        Me.ToolStripStatusLabel9.Name = "ToolStripStatusLabel9"
        Me.ToolStripStatusLabel9.Text = "进销差价："
        '
        'tslJX
        '
        Me.tslJX.Name = "tslJX"
        Me.tslJX.Text = "0.00"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbFind, Me.tsbBegin, Me.ToolStripSeparator1, Me.tsbOut, Me.tsbPrint, Me.ToolStripSeparator2, Me.tsbClose})
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'tsbFind
        '
        Me.tsbFind.Name = "tsbFind"
        Me.tsbFind.Text = "查询"
        '
        'tsbBegin
        '
        Me.tsbBegin.Name = "tsbBegin"
        Me.tsbBegin.Text = "重置"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'tsbOut
        '
        Me.tsbOut.Name = "tsbOut"
        Me.tsbOut.Text = "导出"
        '
        'tsbPrint
        '
        Me.tsbPrint.Name = "tsbPrint"
        Me.tsbPrint.Text = "打印"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'tsbClose
        '
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Text = "关闭"
        '
        'SaveFileDialog1
        '
        '
        '显示明细ToolStripMenuItem
        '
        Me.显示明细ToolStripMenuItem.Name = "显示明细ToolStripMenuItem"
        Me.显示明细ToolStripMenuItem.Text = "显示明细"
        '
        'cmsInfo
        '
        Me.cmsInfo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.显示明细ToolStripMenuItem, Me.补打单据ToolStripMenuItem, Me.ToolStripMenuItem1, Me.修改出库单位ToolStripMenuItem, Me.关闭ToolStripMenuItem})
        Me.cmsInfo.Name = "cmsInfo"
        '
        'dgvInfo
        '
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.ReadOnly = True
        Me.dgvInfo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvInfo.ContextMenuStrip = Me.cmsInfo
        Me.dgvInfo.RowTemplate.Height = 23
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblNR)
        Me.GroupBox1.Controls.Add(Me.cboLB)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.cboKF)
        Me.GroupBox1.Controls.Add(Me.rdbPZH)
        Me.GroupBox1.Controls.Add(Me.txtBegin)
        Me.GroupBox1.Controls.Add(Me.rdbRQ)
        Me.GroupBox1.Controls.Add(Me.lblDate)
        Me.GroupBox1.Controls.Add(Me.dtpBegin)
        Me.GroupBox1.Controls.Add(Me.lblD)
        Me.GroupBox1.Controls.Add(Me.dtpEnd)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Size = New System.Drawing.Size(900, 80)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Text = "查询条件"
        '
        'cboKF
        '
        Me.cboKF.Location = New System.Drawing.Point(266, 20)
        Me.cboKF.Size = New System.Drawing.Size(140, 21)
        Me.cboKF.Name = "cboKF"
        Me.cboKF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(226, 23)
        Me.Label6.AutoSize = True
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "仓库"
        '
        'txtBegin
        '
        Me.txtBegin.Location = New System.Drawing.Point(482, 48)
        Me.txtBegin.Size = New System.Drawing.Size(120, 21)
        Me.txtBegin.Name = "txtBegin"
        '
        'rdbPZH
        '
        Me.rdbPZH.Location = New System.Drawing.Point(402, 48)
        Me.rdbPZH.Size = New System.Drawing.Size(74, 21)
        Me.rdbPZH.Name = "rdbPZH"
        Me.rdbPZH.Text = "凭证号"
        '
        'rdbRQ
        '
        Me.rdbRQ.Location = New System.Drawing.Point(12, 48)
        Me.rdbRQ.Size = New System.Drawing.Size(60, 21)
        Me.rdbRQ.Name = "rdbRQ"
        Me.rdbRQ.Checked = True
        Me.rdbRQ.Text = "日期"
        '
        'dtpEnd
        '
        Me.dtpEnd.Location = New System.Drawing.Point(266, 48)
        Me.dtpEnd.Size = New System.Drawing.Size(130, 21)
        Me.dtpEnd.Name = "dtpEnd"
        Me.dtpEnd.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'lblD
        '
        Me.lblD.Location = New System.Drawing.Point(240, 51)
        Me.lblD.AutoSize = True
        Me.lblD.Name = "lblD"
        Me.lblD.Text = "至"
        '
        'dtpBegin
        '
        Me.dtpBegin.Location = New System.Drawing.Point(104, 48)
        Me.dtpBegin.Size = New System.Drawing.Size(130, 21)
        Me.dtpBegin.Name = "dtpBegin"
        Me.dtpBegin.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'lblDate
        '
        Me.lblDate.Location = New System.Drawing.Point(78, 51)
        Me.lblDate.AutoSize = True
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Text = "从"
        '
        'lblNR
        '
        Me.lblNR.Location = New System.Drawing.Point(12, 23)
        Me.lblNR.AutoSize = True
        Me.lblNR.Name = "lblNR"
        Me.lblNR.Text = "查询类别"
        '
        'dgvMX
        '
        Me.dgvMX.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.dgvMX.Size = New System.Drawing.Size(900, 180)
        Me.dgvMX.ReadOnly = True
        Me.dgvMX.Name = "dgvMX"
        Me.dgvMX.AllowUserToAddRows = False
        Me.dgvMX.RowTemplate.Height = 23
        '
        'cboLB
        '
        Me.cboLB.Location = New System.Drawing.Point(80, 20)
        Me.cboLB.Size = New System.Drawing.Size(140, 21)
        Me.cboLB.Name = "cboLB"
        Me.cboLB.Items.AddRange(New Object() {"全部", "收料"})
        Me.cboLB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'FrmRKCX
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.dgvMX)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip2)
        Me.Name = "FrmRKCX"
        Me.Text = "入库查询"
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvMX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip2.ResumeLayout(False)
        Me.StatusStrip2.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.cmsInfo.ResumeLayout(False)
        Me.cmsInfo.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslJJ As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents 关闭ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 补打单据ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 修改出库单位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip2 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslLS As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel9 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslJX As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbFind As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbBegin As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbOut As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents 显示明细ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsInfo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cboKF As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtBegin As System.Windows.Forms.TextBox
    Friend WithEvents rdbPZH As System.Windows.Forms.RadioButton
    Friend WithEvents rdbRQ As System.Windows.Forms.RadioButton
    Friend WithEvents dtpEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblD As System.Windows.Forms.Label
    Friend WithEvents dtpBegin As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents lblNR As System.Windows.Forms.Label
    Friend WithEvents dgvMX As System.Windows.Forms.DataGridView
    Friend WithEvents cboLB As System.Windows.Forms.ComboBox
End Class
