Imports System.Windows.Forms
Public Class FrmUser
    Dim dbo As Database
    Dim IsEdit As Boolean
    Dim dt As DataTable
    Dim fID As String

#Region "窗体事件"
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub dgvInfo_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvInfo.CellClick
        ' Any cell click reuses the edit handler with Nothing for sender and e, so that handler
        ' must not read them.
        Call tsbEdit_Click(Nothing, Nothing)
    End Sub

#End Region

End Class
