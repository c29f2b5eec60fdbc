' Keeps per-form state for database access, SQL text pieces, a data table and view, and a
' gregn6Lib report, and closes the form when the close toolbar button is clicked.
Imports System.Data.SqlClient
Partial Public Class FrmPYPK
    Dim db As Database
    Dim dtData As DataTable
    Dim dvData As DataView
    Dim conn As SqlConnection
    Dim strSql As String
    Dim strWhere As String
    Dim strOrder As String
    Dim strFilter As String
    Dim report As gregn6Lib.GridppReport
    Dim dtReport As DataTable

    ''' <summary>
    ''' 关闭按钮：关闭本窗体
    ''' </summary>
    Private Sub CloseForm(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub

End Class
