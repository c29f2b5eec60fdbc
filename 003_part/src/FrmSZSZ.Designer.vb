<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSZSZ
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
        Me.cboSZ_C = New System.Windows.Forms.ComboBox
        Me.dgvTemp = New System.Windows.Forms.DataGridView
        Me.tsbSave = New System.Windows.Forms.ToolStripButton
        Me.tsbDel = New System.Windows.Forms.ToolStripButton
        Me.tsbClose = New System.Windows.Forms.ToolStripButton
        Me.tsbNew = New System.Windows.Forms.ToolStripButton
        Me.dgvInfo = New System.Windows.Forms.DataGridView
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.tslZT = New System.Windows.Forms.ToolStripStatusLabel
        Me.timeInfo = New System.Windows.Forms.Timer(Me.components)
        Me.Tools = New System.Windows.Forms.ToolStrip
        Me.txtFocus = New System.Windows.Forms.TextBox
        Me.tsbVideo = New System.Windows.Forms.ToolStripButton
        CType(Me.dgvTemp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.Tools.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tools
        '
        Me.Tools.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbNew, Me.tsbSave, Me.tsbDel, Me.tsbVideo, Me.tsbClose})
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
        'tsbVideo
        '
        Me.tsbVideo.Name = "tsbVideo"
        Me.tsbVideo.Text = "视频"
        '
        'tsbClose
        '
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Text = "关闭"
        '
        'cboSZ_C
        '
        Me.cboSZ_C.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSZ_C.Items.AddRange(New Object() {"收入", "支出"})
        Me.cboSZ_C.Location = New System.Drawing.Point(12, 32)
        Me.cboSZ_C.Name = "cboSZ_C"
        Me.cboSZ_C.Size = New System.Drawing.Size(120, 20)
        '
        'txtFocus
        '
        Me.txtFocus.Location = New System.Drawing.Point(-100, -100)
        Me.txtFocus.Name = "txtFocus"
        Me.txtFocus.Size = New System.Drawing.Size(10, 21)
        '
        'dgvInfo
        '
        Me.dgvInfo.AllowUserToAddRows = False
        Me.dgvInfo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvInfo.Location = New System.Drawing.Point(0, 60)
        Me.dgvInfo.Name = "dgvInfo"
        Me.dgvInfo.RowTemplate.Height = 23
        Me.dgvInfo.Size = New System.Drawing.Size(600, 338)
        '
        'dgvTemp
        '
        Me.dgvTemp.Location = New System.Drawing.Point(0, 60)
        Me.dgvTemp.Name = "dgvTemp"
        Me.dgvTemp.Size = New System.Drawing.Size(80, 40)
        Me.dgvTemp.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.tslZT})
        Me.StatusStrip1.Name = "StatusStrip1"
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
        'FrmSZSZ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 420)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.dgvTemp)
        Me.Controls.Add(Me.cboSZ_C)
        Me.Controls.Add(Me.txtFocus)
        Me.Controls.Add(Me.Tools)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Name = "FrmSZSZ"
        Me.Text = "收支项目设置"
        CType(Me.dgvTemp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.Tools.ResumeLayout(False)
        Me.Tools.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents cboSZ_C As System.Windows.Forms.ComboBox
    Friend WithEvents dgvTemp As System.Windows.Forms.DataGridView
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents timeInfo As System.Windows.Forms.Timer
    Friend WithEvents Tools As System.Windows.Forms.ToolStrip
    Friend WithEvents txtFocus As System.Windows.Forms.TextBox
    Friend WithEvents tsbVideo As System.Windows.Forms.ToolStripButton
End Class
