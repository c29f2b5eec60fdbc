' Form whose close button closes it and whose dgvXM grid hides itself whenever focus leaves it.
Imports System.Management
Public Class FrmSFCX
    Dim dt As DataTable
    Dim dtCZY As DataTable

    Dim tmpTxt, tmpB As String

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub dgvXM_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvXM.Leave
        ' Once hidden here, the grid stays hidden until some code sets Visible back to True.
        dgvXM.Visible = False
    End Sub


End Class
