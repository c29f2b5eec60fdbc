<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPrintFP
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

    Friend WithEvents lblID As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents txtZL As System.Windows.Forms.TextBox
    Friend WithEvents txtYS As System.Windows.Forms.TextBox
    Friend WithEvents txtSS As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents pgbJD As System.Windows.Forms.ProgressBar
    Friend WithEvents lblSum As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btn5_8 As System.Windows.Forms.Button
    Friend WithEvents btn12_9 As System.Windows.Forms.Button
    Friend WithEvents AxGRDisplayViewer1 As gregn6Lib.GRDisplayViewer
    Friend WithEvents ckbLandScape As System.Windows.Forms.CheckBox
    Friend WithEvents btn241_3_2 As System.Windows.Forms.Button
    Friend WithEvents btn241_3_ye As System.Windows.Forms.Button
    Friend WithEvents btn241_14 As System.Windows.Forms.Button
    Friend WithEvents btn241_931 As System.Windows.Forms.Button
End Class
