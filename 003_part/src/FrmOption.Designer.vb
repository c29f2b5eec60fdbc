<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmOption
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblZT As System.Windows.Forms.Label
    Friend WithEvents TabSF As System.Windows.Forms.TabPage
    Friend WithEvents Tab As System.Windows.Forms.TabControl
    Friend WithEvents TabCG As System.Windows.Forms.TabPage
    Friend WithEvents btnClose1 As System.Windows.Forms.Button
    Friend WithEvents btnSave1 As System.Windows.Forms.Button
    Friend WithEvents chkAutoBak As System.Windows.Forms.CheckBox
    Friend WithEvents txtJW As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnVideo As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents chkDYBY As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grb1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbBTF As System.Windows.Forms.RadioButton
    Friend WithEvents rdbQQ As System.Windows.Forms.RadioButton
    Friend WithEvents grb2 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbDJ As System.Windows.Forms.RadioButton
    Friend WithEvents rdbBJTS As System.Windows.Forms.RadioButton
    Friend WithEvents nudBYTS As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudDJ As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudDYBY As System.Windows.Forms.NumericUpDown
    Friend WithEvents TabDSF As System.Windows.Forms.TabPage
    Friend WithEvents chkDSF As System.Windows.Forms.CheckBox
    Friend WithEvents grbMsg As System.Windows.Forms.GroupBox
    Friend WithEvents txtPwd_msg As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtUser_msg As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkFYLR As System.Windows.Forms.CheckBox
    Friend WithEvents txtQM_msg As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbHFF As System.Windows.Forms.RadioButton
    Friend WithEvents rdbYSF As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboPJ As System.Windows.Forms.ComboBox
End Class
