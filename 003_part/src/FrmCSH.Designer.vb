<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCSH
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

    Friend WithEvents gboBox As System.Windows.Forms.GroupBox
    Friend WithEvents btnTJ As System.Windows.Forms.Button
    Friend WithEvents btnBR As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnZF As System.Windows.Forms.Button
    Friend WithEvents btnKC As System.Windows.Forms.Button
    Friend WithEvents btnRK As System.Windows.Forms.Button
    Friend WithEvents btnSF As System.Windows.Forms.Button
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents txtID As System.Windows.Forms.MaskedTextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnXXRJ As System.Windows.Forms.Button
    Friend WithEvents btnJG As System.Windows.Forms.Button
    Friend WithEvents btnSZJL As System.Windows.Forms.Button
    Friend WithEvents btnJKJL As System.Windows.Forms.Button
    Friend WithEvents btnSP As System.Windows.Forms.Button
    Friend WithEvents btnWZJL As System.Windows.Forms.Button
    Friend WithEvents btnWZML As System.Windows.Forms.Button
    Friend WithEvents btnWZKC As System.Windows.Forms.Button

End Class
