<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmGNMK
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents chkSP As System.Windows.Forms.CheckBox
    Friend WithEvents chkJK As System.Windows.Forms.CheckBox
    Friend WithEvents chkPJ As System.Windows.Forms.CheckBox
    Friend WithEvents chkJG As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnVideo As System.Windows.Forms.Button
    Friend WithEvents chkKQHS As System.Windows.Forms.CheckBox
    Friend WithEvents chkWZGL As System.Windows.Forms.CheckBox
End Class
