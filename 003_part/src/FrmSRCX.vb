' Form holding a table and a filter string; its Load handler has an empty body, and btnClose
' closes it.
Imports 幼儿园管理系统.PublicVariable

Public Class FrmSRCX
    Dim dt As DataTable
    Dim strWhere As String

    Private Sub FrmSRCX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
