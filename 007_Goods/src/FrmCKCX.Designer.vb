<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCKCX
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsbFind = New System.Windows.Forms.ToolStripButton
        Me.tsbBegin = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbOut = New System.Windows.Forms.ToolStripButton
        Me.tsbPrint = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbClose = New System.Windows.Forms.ToolStripButton
        Me.cmsInfo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.显示明细ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.补打单据ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.修改出库单位ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.关闭ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.cboKF = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.dgvInfo = New System.Windows.Forms.DataGridView
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.cboLX = New System.Windows.Forms.ComboBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.dgvMX = New System.Windows.Forms.DataGridView
        Me.lblD = New System.Windows.Forms.Label
        Me.rdbPZH = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rdbRQ = New System.Windows.Forms.RadioButton
        Me.dtpEnd = New System.Windows.Forms.DateTimePicker
        Me.dtpBegin = New System.Windows.Forms.DateTimePicker
        Me.lblDate = New System.Windows.Forms.Label
        Me.lblNR = New System.Windows.Forms.Label
        Me.tbBegin = New System.Windows.Forms.TextBox
        Me.cboLB = New System.Windows.Forms.ComboBox
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvMX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.cmsInfo.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbFind, Me.tsbBegin, Me.ToolStripSeparator2, Me.tsbOut, Me.tsbPrint, Me.ToolStripSeparator1, Me.tsbClose})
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
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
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
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'tsbClose
        '
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Text = "关闭"
        '
        'cmsInfo
        '
        Me.cmsInfo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.显示明细ToolStripMenuItem, Me.补打单据ToolStripMenuItem, Me.ToolStripMenuItem1, Me.修改出库单位ToolStripMenuItem, Me.关闭ToolStripMenuItem})
        Me.cmsInfo.Name = "cmsInfo"
        '
        '显示明细ToolStripMenuItem
        '
        Me.显示明细ToolStripMenuItem.Name = "显示明细ToolStripMenuItem"
        Me.显示明细ToolStripMenuItem.Text = "显示明细"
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
        Me.修改出库单位ToolStripMenuItem.Text = "修改出库单位"
        '
        '关闭ToolStripMenuItem
        '
        Me.关闭ToolStripMenuItem.Name = "关闭ToolStripMenuItem"
        Me.关闭ToolStripMenuItem.Text = "关闭"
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
        'SaveFileDialog1
        '
        '
        'cboLX
        '
        Me.cboLX.Location = New System.Drawing.Point(480, 20)
        Me.cboLX.Size = New System.Drawing.Size(180, 21)
        Me.cboLX.Name = "cboLX"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(412, 23)
        Me.Label17.AutoSize = True
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "仓库类型"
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
        'lblD
        '
        Me.lblD.Location = New System.Drawing.Point(240, 51)
        Me.lblD.AutoSize = True
        Me.lblD.Name = "lblD"
        Me.lblD.Text = "至"
        '
        'rdbPZH
        '
        Me.rdbPZH.Location = New System.Drawing.Point(402, 48)
        Me.rdbPZH.Size = New System.Drawing.Size(74, 21)
        Me.rdbPZH.Name = "rdbPZH"
        Me.rdbPZH.Text = "凭证号"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblNR)
        Me.GroupBox1.Controls.Add(Me.cboLB)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.cboKF)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.cboLX)
        Me.GroupBox1.Controls.Add(Me.rdbPZH)
        Me.GroupBox1.Controls.Add(Me.tbBegin)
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
        Me.dtpEnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEnd.CustomFormat = "yyyy-MM-dd"
        '
        'dtpBegin
        '
        Me.dtpBegin.Location = New System.Drawing.Point(104, 48)
        Me.dtpBegin.Size = New System.Drawing.Size(130, 21)
        Me.dtpBegin.Name = "dtpBegin"
        Me.dtpBegin.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpBegin.CustomFormat = "yyyy-MM-dd"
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
        'tbBegin
        '
        Me.tbBegin.Location = New System.Drawing.Point(482, 48)
        Me.tbBegin.Size = New System.Drawing.Size(120, 21)
        Me.tbBegin.Name = "tbBegin"
        '
        'cboLB
        '
        Me.cboLB.Location = New System.Drawing.Point(80, 20)
        Me.cboLB.Size = New System.Drawing.Size(140, 21)
        Me.cboLB.Name = "cboLB"
        Me.cboLB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'FrmCKCX
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.dgvMX)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "FrmCKCX"
        Me.Text = "出库查询"
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvMX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.cmsInfo.ResumeLayout(False)
        Me.cmsInfo.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbFind As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbBegin As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbOut As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmsInfo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 显示明细ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 补打单据ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 修改出库单位ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 关闭ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cboKF As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents cboLX As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents dgvMX As System.Windows.Forms.DataGridView
    Friend WithEvents lblD As System.Windows.Forms.Label
    Friend WithEvents rdbPZH As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbRQ As System.Windows.Forms.RadioButton
    Friend WithEvents dtpEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpBegin As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents lblNR As System.Windows.Forms.Label
    Friend WithEvents tbBegin As System.Windows.Forms.TextBox
    Friend WithEvents cboLB As System.Windows.Forms.ComboBox
End Class
