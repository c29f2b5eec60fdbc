<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmYECX
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnCopy As System.Windows.Forms.Button
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents txtMQDH As System.Windows.Forms.TextBox
    Friend WithEvents rdbMQDH As System.Windows.Forms.RadioButton
    Friend WithEvents txtXM As System.Windows.Forms.TextBox
    Friend WithEvents rdbXM As System.Windows.Forms.RadioButton
    Friend WithEvents cboNJ As System.Windows.Forms.ComboBox
    Friend WithEvents rdbNJ As System.Windows.Forms.RadioButton
    Friend WithEvents cboBJ As System.Windows.Forms.ComboBox
    Friend WithEvents cboZT As System.Windows.Forms.ComboBox
    Friend WithEvents rdbZT As System.Windows.Forms.RadioButton
    Friend WithEvents rdbBJ As System.Windows.Forms.RadioButton
    Friend WithEvents txtFQDH As System.Windows.Forms.TextBox
    Friend WithEvents rdbFQDH As System.Windows.Forms.RadioButton
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents stsZT As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnAll As System.Windows.Forms.Button
End Class
