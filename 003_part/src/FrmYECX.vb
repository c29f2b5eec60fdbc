Imports PublicDll
Partial Public Class FrmYECX
    Inherits System.Windows.Forms.Form
    Dim dtbInfo As DataTable
    Dim strSQL As String

    ''' <summary>
    ''' Runs once, before the first form instance is created or any shared member is used.
    ''' </summary>
    Shared Sub New()
        ZalbeRa.Startup()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Handling Click rather than CheckedChanged reruns the search even when this option is already
    ''' selected.
    ''' </summary>
    Private Sub rdbMQDH_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbMQDH.Click
        QueryInfo()
    End Sub

    Private Sub rdbXM_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbXM.Click
        QueryInfo()
    End Sub

    Private Sub rdbNJ_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbNJ.Click
        QueryInfo()
    End Sub

    Private Sub rdbZT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbZT.Click
        QueryInfo()
    End Sub

    Private Sub rdbBJ_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbBJ.Click
        QueryInfo()
    End Sub

    Private Sub rdbFQDH_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbFQDH.Click
        QueryInfo()
    End Sub

End Class
