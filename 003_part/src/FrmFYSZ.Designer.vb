<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmFYSZ
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.dgvTemp = New System.Windows.Forms.DataGridView
        Me.tslZT = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.dgvInfo = New System.Windows.Forms.DataGridView
        Me.timeInfo = New System.Windows.Forms.Timer(Me.components)
        Me.Tools = New System.Windows.Forms.ToolStrip
        Me.tsbNew = New System.Windows.Forms.ToolStripButton
        Me.tsbSave = New System.Windows.Forms.ToolStripButton
        Me.tsbDel = New System.Windows.Forms.ToolStripButton
        Me.tsbClose = New System.Windows.Forms.ToolStripButton
        Me.stsZT = New System.Windows.Forms.StatusStrip
        Me.txtFocus = New System.Windows.Forms.TextBox
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        CType(Me.dgvTemp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tools.SuspendLayout()
        Me.stsZT.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvTemp
        '
        Me.dgvTemp.Visible = False
        Me.dgvTemp.Name = "dgvTemp"
        Me.dgvTemp.AllowUserToAddRows = False
        Me.dgvTemp.RowTemplate.Height = 23
        '
        'tslZT
        '
        Me.tslZT.Name = "tslZT"
        Me.tslZT.Text = "就绪"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Text = "状态："
        '
        'dgvInfo
        '
        Me.dgvInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.RowTemplate.Height = 23
        '
        'timeInfo
        '
        '
        'Tools
        '
        Me.Tools.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbNew, Me.tsbSave, Me.tsbDel, Me.ToolStripSeparator1, Me.tsbClose})
        Me.Tools.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tools.Name = "Tools"
        '
        'tsbNew
        '
        Me.tsbNew.Name = "tsbNew"
        Me.tsbNew.Text = "新建"
        '
        'tsbSave
        '
        Me.tsbSave.Name = "tsbSave"
        Me.tsbSave.Text = "保存"
        '
        'tsbDel
        '
        Me.tsbDel.Name = "tsbDel"
        Me.tsbDel.Text = "删除"
        '
        'tsbClose
        '
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Text = "关闭"
        '
        'stsZT
        '
        Me.stsZT.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.tslZT})
        Me.stsZT.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.stsZT.Name = "stsZT"
        '
        'txtFocus
        '
        Me.txtFocus.Location = New System.Drawing.Point(12, 100)
        Me.txtFocus.Size = New System.Drawing.Size(120, 21)
        Me.txtFocus.Name = "txtFocus"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'FrmFYSZ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 560)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.dgvTemp)
        Me.Controls.Add(Me.stsZT)
        Me.Controls.Add(Me.txtFocus)
        Me.Controls.Add(Me.Tools)
        Me.Name = "FrmFYSZ"
        Me.Text = "费用设置"
        CType(Me.dgvTemp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tools.ResumeLayout(False)
        Me.Tools.PerformLayout()
        Me.stsZT.ResumeLayout(False)
        Me.stsZT.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents dgvTemp As System.Windows.Forms.DataGridView
    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents timeInfo As System.Windows.Forms.Timer
    Friend WithEvents Tools As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents stsZT As System.Windows.Forms.StatusStrip
    Friend WithEvents txtFocus As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
End Class
