<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmJSGL
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents tstName As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents cboCH As System.Windows.Forms.ComboBox
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents txtBZ As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents cboZJLX As System.Windows.Forms.ComboBox
    Friend WithEvents txtDH As System.Windows.Forms.TextBox
    Friend WithEvents stsZT As System.Windows.Forms.StatusStrip
    Friend WithEvents txtZJHM As System.Windows.Forms.TextBox
    Friend WithEvents grbTJ As System.Windows.Forms.GroupBox
    Friend WithEvents txtXH As System.Windows.Forms.TextBox
    Friend WithEvents txtXM As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents tss2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents tss1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbCopy As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents pnlLeft As System.Windows.Forms.Panel
    Friend WithEvents trvInfo As System.Windows.Forms.TreeView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cboBJ As System.Windows.Forms.ComboBox
    Friend WithEvents cboNJ As System.Windows.Forms.ComboBox
    Friend WithEvents tools As System.Windows.Forms.ToolStrip
    Friend WithEvents tslName As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tsbFind As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents timeInfo As System.Windows.Forms.Timer
    Friend WithEvents txtJSRXM As System.Windows.Forms.TextBox
    Friend WithEvents tsbVideo As System.Windows.Forms.ToolStripButton
End Class
