' Form that closes itself on a close button click and declares fields for a data table, a query
' and a filter.
Imports System.Data.SqlClient, PublicDll.DateTime

Public Class FrmBQYS

    Private dtInfo As DataTable
    Private strSql As String
    Private strWhere As String

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
