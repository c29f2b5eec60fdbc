' Form that closes itself when btnClose is clicked; it holds fields for two tables, a row, begin
' and end dates and a filter string.
Imports 幼儿园管理系统.PublicVariable

Public Class FrmSPCX
    Dim dt As DataTable
    Dim dtTotal As DataTable
    Dim dr As DataRow
    Dim dBegin As Date
    Dim dEnd As Date
    Dim strWhere As String

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
