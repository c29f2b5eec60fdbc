' Form that declares three data tables and a query string, and handles clicks on its close button
' and two other buttons.
Imports System.Data.SqlClient, PublicDll.PublicStr

Public Class FrmBYGL

    Private dtInfo As DataTable
    Private dtNJ As DataTable
    Private dtBJ As DataTable
    Private strSql As String

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnTB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnTB.Click

    End Sub

    Private Sub btnBY_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBY.Click

    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so it runs only if it is attached to an event with
    ''' AddHandler.
    ''' </summary>
    Private Sub Option_Changed(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

End Class
