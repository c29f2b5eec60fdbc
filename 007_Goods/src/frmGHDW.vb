Public Class FrmGHDW

#Region "變量定義"
    Dim DB As Database
    Dim DV As DataView
    Private flagLoad As Boolean
    Private DT As DataTable
    Private sqlTable As String

#End Region

#Region "窗體事件"

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Header double-clicks land here too; e is dropped, so tsbEdit_Click must check the current
    ''' row itself.
    ''' </summary>
    Private Sub dgvInfo_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvInfo.CellDoubleClick
        tsbEdit_Click(Nothing, Nothing)
    End Sub

#End Region

End Class
