<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSYCX
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.tslSYJE = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel
        Me.tslKCJE = New System.Windows.Forms.ToolStripStatusLabel
        Me.dgvMX = New System.Windows.Forms.DataGridView
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.tslJJSY = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel
        Me.tsbClose = New System.Windows.Forms.ToolStripButton
        Me.tsbBegin = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbPrint = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbOut = New System.Windows.Forms.ToolStripButton
        Me.tslSL = New System.Windows.Forms.ToolStripStatusLabel
        Me.tsbFind = New System.Windows.Forms.ToolStripButton
        Me.dgvInfo = New System.Windows.Forms.DataGridView
        Me.StatusStrip2 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.tslPDJE = New System.Windows.Forms.ToolStripStatusLabel
        Me.txtBegin = New System.Windows.Forms.TextBox
        Me.rbID = New System.Windows.Forms.RadioButton
        Me.rbDate = New System.Windows.Forms.RadioButton
        Me.dtpEnd = New System.Windows.Forms.DateTimePicker
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.lblD = New System.Windows.Forms.Label
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.dtpBegin = New System.Windows.Forms.DateTimePicker
        Me.lblDate = New System.Windows.Forms.Label
        Me.lblNR = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cboLB = New System.Windows.Forms.ComboBox
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.cboKF = New System.Windows.Forms.ToolStripComboBox
        CType(Me.dgvMX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tslSYJE
        '
        Me.tslSYJE.Name = "tslSYJE"
        Me.tslSYJE.Text = "0.00"
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Text = "进价损益："
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Text = " "
        '
        'tslKCJE
        '
        Me.tslKCJE.Name = "tslKCJE"
        Me.tslKCJE.Text = "0.00"
        '
        'dgvMX
        '
        Me.dgvMX.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.dgvMX.Size = New System.Drawing.Size(900, 180)
        Me.dgvMX.Name = "dgvMX"
        Me.dgvMX.AllowUserToAddRows = False
        Me.dgvMX.RowTemplate.Height = 23
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Text = "品种数："
        '
        'tslJJSY
        '
        Me.tslJJSY.Name = "tslJJSY"
        Me.tslJJSY.Text = "0.00"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Text = "损益金额："
        '
        'tsbClose
        '
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Text = "关闭"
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
        'tsbPrint
        '
        Me.tsbPrint.Name = "tsbPrint"
        Me.tsbPrint.Text = "打印"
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
        'tslSL
        '
        Me.tslSL.Name = "tslSL"
        Me.tslSL.Text = "0"
        '
        'tsbFind
        '
        Me.tsbFind.Name = "tsbFind"
        Me.tsbFind.Text = "查询"
        '
        'dgvInfo
        '
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.RowTemplate.Height = 23
        '
        'StatusStrip2
        '
        Me.StatusStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.tslSL, Me.ToolStripStatusLabel2, Me.tslKCJE, Me.ToolStripStatusLabel3, Me.tslPDJE, Me.ToolStripStatusLabel4, Me.tslSYJE, Me.ToolStripStatusLabel5, Me.tslJJSY, Me.ToolStripStatusLabel6})
        Me.StatusStrip2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StatusStrip2.Name = "StatusStrip2"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Text = "库存金额："
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Text = "盘点金额："
        '
        'tslPDJE
        '
        Me.tslPDJE.Name = "tslPDJE"
        Me.tslPDJE.Text = "0.00"
        '
        'txtBegin
        '
        Me.txtBegin.Location = New System.Drawing.Point(468, 48)
        Me.txtBegin.Size = New System.Drawing.Size(120, 21)
        Me.txtBegin.Name = "txtBegin"
        '
        'rbID
        '
        Me.rbID.Location = New System.Drawing.Point(402, 48)
        Me.rbID.Size = New System.Drawing.Size(60, 21)
        Me.rbID.Name = "rbID"
        Me.rbID.Text = "单号"
        '
        'rbDate
        '
        Me.rbDate.Location = New System.Drawing.Point(12, 48)
        Me.rbDate.Size = New System.Drawing.Size(60, 21)
        Me.rbDate.Name = "rbDate"
        Me.rbDate.Checked = True
        Me.rbDate.Text = "日期"
        '
        'dtpEnd
        '
        Me.dtpEnd.Location = New System.Drawing.Point(266, 48)
        Me.dtpEnd.Size = New System.Drawing.Size(130, 21)
        Me.dtpEnd.Name = "dtpEnd"
        Me.dtpEnd.Format = System.Windows.Forms.DateTimePickerFormat.Short
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel2, Me.cboKF, Me.tsbFind, Me.tsbBegin, Me.ToolStripSeparator2, Me.tsbOut, Me.tsbPrint, Me.ToolStripSeparator1, Me.tsbClose})
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'lblD
        '
        Me.lblD.Location = New System.Drawing.Point(240, 51)
        Me.lblD.AutoSize = True
        Me.lblD.Name = "lblD"
        Me.lblD.Text = "至"
        '
        'SaveFileDialog1
        '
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
        Me.lblNR.Text = "类别"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblNR)
        Me.GroupBox1.Controls.Add(Me.rbID)
        Me.GroupBox1.Controls.Add(Me.txtBegin)
        Me.GroupBox1.Controls.Add(Me.rbDate)
        Me.GroupBox1.Controls.Add(Me.lblDate)
        Me.GroupBox1.Controls.Add(Me.dtpBegin)
        Me.GroupBox1.Controls.Add(Me.lblD)
        Me.GroupBox1.Controls.Add(Me.dtpEnd)
        Me.GroupBox1.Controls.Add(Me.cboLB)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Size = New System.Drawing.Size(900, 80)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Text = "查询条件"
        '
        'cboLB
        '
        Me.cboLB.Location = New System.Drawing.Point(80, 20)
        Me.cboLB.Size = New System.Drawing.Size(140, 21)
        Me.cboLB.Name = "cboLB"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Text = "仓库"
        '
        'cboKF
        '
        Me.cboKF.Name = "cboKF"
        Me.cboKF.Size = New System.Drawing.Size(120, 25)
        '
        'FrmSYCX
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.dgvMX)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip2)
        Me.Name = "FrmSYCX"
        Me.Text = "损益查询"
        CType(Me.dgvMX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip2.ResumeLayout(False)
        Me.StatusStrip2.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents tslSYJE As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel6 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslKCJE As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents dgvMX As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslJJSY As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbBegin As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbOut As System.Windows.Forms.ToolStripButton
    Friend WithEvents tslSL As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsbFind As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents StatusStrip2 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslPDJE As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents txtBegin As System.Windows.Forms.TextBox
    Friend WithEvents rbID As System.Windows.Forms.RadioButton
    Friend WithEvents rbDate As System.Windows.Forms.RadioButton
    Friend WithEvents dtpEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents lblD As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents dtpBegin As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents lblNR As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cboLB As System.Windows.Forms.ComboBox
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents cboKF As System.Windows.Forms.ToolStripComboBox
End Class
