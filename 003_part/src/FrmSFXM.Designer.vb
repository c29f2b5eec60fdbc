<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSFXM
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
        Me.tslZT = New System.Windows.Forms.ToolStripStatusLabel
        Me.cboStop_C = New System.Windows.Forms.ComboBox
        Me.tsbDel = New System.Windows.Forms.ToolStripButton
        Me.tsbClose = New System.Windows.Forms.ToolStripButton
        Me.tsbSave = New System.Windows.Forms.ToolStripButton
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.tsbNew = New System.Windows.Forms.ToolStripButton
        Me.dgvTemp = New System.Windows.Forms.DataGridView
        Me.dgvInfo = New System.Windows.Forms.DataGridView
        Me.timeInfo = New System.Windows.Forms.Timer(Me.components)
        Me.Tools = New System.Windows.Forms.ToolStrip
        Me.txtFocus = New System.Windows.Forms.TextBox
        Me.tsbVideo = New System.Windows.Forms.ToolStripButton
        Me.cboLB_C = New System.Windows.Forms.ComboBox
        Me.cboM1_C = New System.Windows.Forms.ComboBox
        Me.cboM2_C = New System.Windows.Forms.ComboBox
        Me.cboM3_C = New System.Windows.Forms.ComboBox
        Me.cboM4_C = New System.Windows.Forms.ComboBox
        Me.cboM5_C = New System.Windows.Forms.ComboBox
        Me.cboM6_C = New System.Windows.Forms.ComboBox
        Me.cboM7_C = New System.Windows.Forms.ComboBox
        Me.cboM8_C = New System.Windows.Forms.ComboBox
        Me.cboM9_C = New System.Windows.Forms.ComboBox
        Me.cboM10_C = New System.Windows.Forms.ComboBox
        Me.cboM11_C = New System.Windows.Forms.ComboBox
        Me.cboM12_C = New System.Windows.Forms.ComboBox
        Me.cboBZ_C = New System.Windows.Forms.ComboBox
        Me.cboNJ_C = New System.Windows.Forms.ComboBox
        Me.cboDW_C = New System.Windows.Forms.ComboBox
        CType(Me.dgvTemp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.Tools.SuspendLayout()
        Me.SuspendLayout()
        '
        'tslZT
        '
        Me.tslZT.Name = "tslZT"
        Me.tslZT.Text = "就绪"
        '
        'cboStop_C
        '
        Me.cboStop_C.Location = New System.Drawing.Point(140, 12)
        Me.cboStop_C.Size = New System.Drawing.Size(120, 21)
        Me.cboStop_C.Name = "cboStop_C"
        Me.cboStop_C.Visible = False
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
        'tsbSave
        '
        Me.tsbSave.Name = "tsbSave"
        Me.tsbSave.Text = "保存"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.tslZT})
        Me.StatusStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Text = "状态："
        '
        'tsbNew
        '
        Me.tsbNew.Name = "tsbNew"
        Me.tsbNew.Text = "新建"
        '
        'dgvTemp
        '
        Me.dgvTemp.Visible = False
        Me.dgvTemp.Name = "dgvTemp"
        Me.dgvTemp.AllowUserToAddRows = False
        Me.dgvTemp.RowTemplate.Height = 23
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
        Me.Tools.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbNew, Me.tsbSave, Me.tsbDel, Me.tsbClose, Me.tsbVideo})
        Me.Tools.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tools.Name = "Tools"
        '
        'txtFocus
        '
        Me.txtFocus.Location = New System.Drawing.Point(12, 100)
        Me.txtFocus.Size = New System.Drawing.Size(120, 21)
        Me.txtFocus.Name = "txtFocus"
        '
        'tsbVideo
        '
        Me.tsbVideo.Name = "tsbVideo"
        Me.tsbVideo.Text = "视频"
        '
        'cboLB_C
        '
        Me.cboLB_C.Location = New System.Drawing.Point(268, 12)
        Me.cboLB_C.Size = New System.Drawing.Size(120, 21)
        Me.cboLB_C.Name = "cboLB_C"
        Me.cboLB_C.Visible = False
        '
        'cboM1_C
        '
        Me.cboM1_C.Location = New System.Drawing.Point(12, 42)
        Me.cboM1_C.Size = New System.Drawing.Size(120, 21)
        Me.cboM1_C.Name = "cboM1_C"
        Me.cboM1_C.Visible = False
        '
        'cboM2_C
        '
        Me.cboM2_C.Location = New System.Drawing.Point(140, 42)
        Me.cboM2_C.Size = New System.Drawing.Size(120, 21)
        Me.cboM2_C.Name = "cboM2_C"
        Me.cboM2_C.Visible = False
        '
        'cboM3_C
        '
        Me.cboM3_C.Location = New System.Drawing.Point(268, 42)
        Me.cboM3_C.Size = New System.Drawing.Size(120, 21)
        Me.cboM3_C.Name = "cboM3_C"
        Me.cboM3_C.Visible = False
        '
        'cboM4_C
        '
        Me.cboM4_C.Location = New System.Drawing.Point(396, 42)
        Me.cboM4_C.Size = New System.Drawing.Size(120, 21)
        Me.cboM4_C.Name = "cboM4_C"
        Me.cboM4_C.Visible = False
        '
        'cboM5_C
        '
        Me.cboM5_C.Location = New System.Drawing.Point(524, 42)
        Me.cboM5_C.Size = New System.Drawing.Size(120, 21)
        Me.cboM5_C.Name = "cboM5_C"
        Me.cboM5_C.Visible = False
        '
        'cboM6_C
        '
        Me.cboM6_C.Location = New System.Drawing.Point(652, 42)
        Me.cboM6_C.Size = New System.Drawing.Size(120, 21)
        Me.cboM6_C.Name = "cboM6_C"
        Me.cboM6_C.Visible = False
        '
        'cboM7_C
        '
        Me.cboM7_C.Location = New System.Drawing.Point(12, 72)
        Me.cboM7_C.Size = New System.Drawing.Size(120, 21)
        Me.cboM7_C.Name = "cboM7_C"
        Me.cboM7_C.Visible = False
        '
        'cboM8_C
        '
        Me.cboM8_C.Location = New System.Drawing.Point(140, 72)
        Me.cboM8_C.Size = New System.Drawing.Size(120, 21)
        Me.cboM8_C.Name = "cboM8_C"
        Me.cboM8_C.Visible = False
        '
        'cboM9_C
        '
        Me.cboM9_C.Location = New System.Drawing.Point(268, 72)
        Me.cboM9_C.Size = New System.Drawing.Size(120, 21)
        Me.cboM9_C.Name = "cboM9_C"
        Me.cboM9_C.Visible = False
        '
        'cboM10_C
        '
        Me.cboM10_C.Location = New System.Drawing.Point(396, 72)
        Me.cboM10_C.Size = New System.Drawing.Size(120, 21)
        Me.cboM10_C.Name = "cboM10_C"
        Me.cboM10_C.Visible = False
        '
        'cboM11_C
        '
        Me.cboM11_C.Location = New System.Drawing.Point(524, 72)
        Me.cboM11_C.Size = New System.Drawing.Size(120, 21)
        Me.cboM11_C.Name = "cboM11_C"
        Me.cboM11_C.Visible = False
        '
        'cboM12_C
        '
        Me.cboM12_C.Location = New System.Drawing.Point(652, 72)
        Me.cboM12_C.Size = New System.Drawing.Size(120, 21)
        Me.cboM12_C.Name = "cboM12_C"
        Me.cboM12_C.Visible = False
        '
        'cboBZ_C
        '
        Me.cboBZ_C.Location = New System.Drawing.Point(652, 12)
        Me.cboBZ_C.Size = New System.Drawing.Size(120, 21)
        Me.cboBZ_C.Name = "cboBZ_C"
        Me.cboBZ_C.Visible = False
        '
        'cboNJ_C
        '
        Me.cboNJ_C.Location = New System.Drawing.Point(396, 12)
        Me.cboNJ_C.Size = New System.Drawing.Size(120, 21)
        Me.cboNJ_C.Name = "cboNJ_C"
        Me.cboNJ_C.Visible = False
        '
        'cboDW_C
        '
        Me.cboDW_C.Location = New System.Drawing.Point(524, 12)
        Me.cboDW_C.Size = New System.Drawing.Size(120, 21)
        Me.cboDW_C.Name = "cboDW_C"
        Me.cboDW_C.Visible = False
        '
        'FrmSFXM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.dgvInfo)
        Me.Controls.Add(Me.dgvTemp)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.cboM12_C)
        Me.Controls.Add(Me.cboM11_C)
        Me.Controls.Add(Me.cboM10_C)
        Me.Controls.Add(Me.cboM9_C)
        Me.Controls.Add(Me.cboM8_C)
        Me.Controls.Add(Me.cboM7_C)
        Me.Controls.Add(Me.cboM6_C)
        Me.Controls.Add(Me.cboM5_C)
        Me.Controls.Add(Me.cboM4_C)
        Me.Controls.Add(Me.cboM3_C)
        Me.Controls.Add(Me.cboM2_C)
        Me.Controls.Add(Me.cboM1_C)
        Me.Controls.Add(Me.cboBZ_C)
        Me.Controls.Add(Me.cboDW_C)
        Me.Controls.Add(Me.cboNJ_C)
        Me.Controls.Add(Me.cboLB_C)
        Me.Controls.Add(Me.cboStop_C)
        Me.Controls.Add(Me.txtFocus)
        Me.Controls.Add(Me.Tools)
        Me.Name = "FrmSFXM"
        Me.Text = "收费项目"
        CType(Me.dgvTemp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.Tools.ResumeLayout(False)
        Me.Tools.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents cboStop_C As System.Windows.Forms.ComboBox
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsbNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgvTemp As System.Windows.Forms.DataGridView
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents timeInfo As System.Windows.Forms.Timer
    Friend WithEvents Tools As System.Windows.Forms.ToolStrip
    Friend WithEvents txtFocus As System.Windows.Forms.TextBox
    Friend WithEvents tsbVideo As System.Windows.Forms.ToolStripButton
    Friend WithEvents cboLB_C As System.Windows.Forms.ComboBox
    Friend WithEvents cboM1_C As System.Windows.Forms.ComboBox
    Friend WithEvents cboM2_C As System.Windows.Forms.ComboBox
    Friend WithEvents cboM3_C As System.Windows.Forms.ComboBox
    Friend WithEvents cboM4_C As System.Windows.Forms.ComboBox
    Friend WithEvents cboM5_C As System.Windows.Forms.ComboBox
    Friend WithEvents cboM6_C As System.Windows.Forms.ComboBox
    Friend WithEvents cboM7_C As System.Windows.Forms.ComboBox
    Friend WithEvents cboM8_C As System.Windows.Forms.ComboBox
    Friend WithEvents cboM9_C As System.Windows.Forms.ComboBox
    Friend WithEvents cboM10_C As System.Windows.Forms.ComboBox
    Friend WithEvents cboM11_C As System.Windows.Forms.ComboBox
    Friend WithEvents cboM12_C As System.Windows.Forms.ComboBox
    Friend WithEvents cboBZ_C As System.Windows.Forms.ComboBox
    Friend WithEvents cboNJ_C As System.Windows.Forms.ComboBox
    Friend WithEvents cboDW_C As System.Windows.Forms.ComboBox
End Class
