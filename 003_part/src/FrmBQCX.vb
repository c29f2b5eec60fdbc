' Form whose close button handler closes it; it also declares fields for a data table, SQL text
' and a filter.
Imports PublicDll.DateTime, System.Data.SqlClient

Public Class FrmBQCX

    Private dtInfo As DataTable
    Private strSql As String
    Private strWhere As String

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
