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
