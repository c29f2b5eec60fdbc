Imports System.Data.SqlClient
Imports gregn6Lib

Partial Public Class FrmWZCK
    Private mDatabase As Database
    Private mView1 As DataView
    Private mView2 As DataView
    Private mConnection As SqlConnection
    Private mTable As DataTable
    Private strKey As String
    Private intIndex As Integer
    Private dblValue As Double
    Private strValue1 As String
    Private strValue2 As String
    Private strValue3 As String
    Private strValue4 As String
    Private blnFlag As Boolean
    Private strValue5 As String
    Private mReport As GridppReport

    Private Sub tsbClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub

    Private Sub dgvInfo_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvInfo.CellContentClick
        ' Both arguments are Nothing, so the clicked row and column never reach the callee, and a
        ' content click in any cell triggers the same call.
        O00O11O011O0(Nothing, Nothing)

    End Sub

End Class
