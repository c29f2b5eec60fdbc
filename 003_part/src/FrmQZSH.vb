Imports System.Windows.Forms.Control
Imports System.Web
Imports System.Data.SqlClient

Partial Public Class FrmQZSH

    Private dtInfo As DataTable
    Private dtDetail As DataTable
    Private strFilter As String
    Private drCurrent As DataRow                       '当前行
    Private strKey As String

    Private Sub btnET_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Hides the grid only; its data stays.
        dgvET.Visible = False
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs)
        Me.Close()
    End Sub

    Private Sub btnFind_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' FindMX gets null sender and args here, so it must not read them.
        FindMX(Nothing, Nothing)
    End Sub

    Private Sub btnCopy_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Same rule for CopyMX's arguments.
        CopyMX(Nothing, Nothing)
    End Sub

End Class
