<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmWZKC
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.tsbClose = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.cboKF = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.tsbPY = New System.Windows.Forms.ToolStripTextBox
        Me.tsbBegin = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbLR = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbOut = New System.Windows.Forms.ToolStripButton
        Me.tsbPrint = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rdbMX = New System.Windows.Forms.RadioButton
        Me.rdbXJ = New System.Windows.Forms.RadioButton
        Me.lblNR = New System.Windows.Forms.Label
        Me.dgvInfo = New System.Windows.Forms.DataGridView
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.cboLB = New System.Windows.Forms.ComboBox
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tsbClose
        '
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Text = "关闭"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel2, Me.cboKF, Me.ToolStripLabel1, Me.tsbPY, Me.tsbBegin, Me.ToolStripSeparator3, Me.tsbLR, Me.ToolStripSeparator2, Me.tsbOut, Me.tsbPrint, Me.ToolStripSeparator1, Me.tsbClose})
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'cboKF
        '
        Me.cboKF.Name = "cboKF"
        Me.cboKF.Size = New System.Drawing.Size(120, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Text = "拼音"
        '
        'tsbPY
        '
        Me.tsbPY.Name = "tsbPY"
        Me.tsbPY.Size = New System.Drawing.Size(120, 25)
        Me.tsbPY.TextBox.MinimumSize = New System.Drawing.Size(120, 0)
        '
        'tsbBegin
        '
        Me.tsbBegin.Name = "tsbBegin"
        Me.tsbBegin.Text = "查询"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'tsbLR
        '
        Me.tsbLR.Name = "tsbLR"
        Me.tsbLR.Text = "录入"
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
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblNR)
        Me.GroupBox1.Controls.Add(Me.rdbMX)
        Me.GroupBox1.Controls.Add(Me.rdbXJ)
        Me.GroupBox1.Controls.Add(Me.cboLB)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Size = New System.Drawing.Size(900, 52)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Text = "显示"
        '
        'rdbMX
        '
        Me.rdbMX.Location = New System.Drawing.Point(80, 20)
        Me.rdbMX.Size = New System.Drawing.Size(60, 21)
        Me.rdbMX.Name = "rdbMX"
        Me.rdbMX.Checked = True
        Me.rdbMX.Text = "明细"
        '
        'rdbXJ
        '
        Me.rdbXJ.Location = New System.Drawing.Point(146, 20)
        Me.rdbXJ.Size = New System.Drawing.Size(60, 21)
        Me.rdbXJ.Name = "rdbXJ"
        Me.rdbXJ.Text = "小计"
        '
        'lblNR
        '
        Me.lblNR.Location = New System.Drawing.Point(12, 23)
        Me.lblNR.AutoSize = True
        Me.lblNR.Name = "lblNR"
        Me.lblNR.Text = "显示方式"
        '
        'dgvInfo
        '
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.RowTemplate.Height = 23
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        'SaveFileDialog1
        '
        '
        'cboLB
        '
        Me.cboLB.Location = New System.Drawing.Point(212, 20)
        Me.cboLB.Size = New System.Drawing.Size(140, 21)
        Me.cboLB.Name = "cboLB"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Text = "仓库"
        '
        'FrmWZKC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "FrmWZKC"
        Me.Text = "库存查询"
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents cboKF As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tsbPY As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tsbBegin As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbLR As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbOut As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbMX As System.Windows.Forms.RadioButton
    Friend WithEvents rdbXJ As System.Windows.Forms.RadioButton
    Friend WithEvents lblNR As System.Windows.Forms.Label
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents cboLB As System.Windows.Forms.ComboBox
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
End Class
