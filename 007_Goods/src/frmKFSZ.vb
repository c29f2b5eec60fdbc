Public Class FrmKFSZ


#Region "變量定義"
    Dim DB As Database
    Dim flagLoad As Boolean
    Dim DV As DataView
    Dim Title As String
    Dim DefaultStockID As String

#End Region

#Region "窗體事件"
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Close()
    End Sub

    ''' <summary>
    ''' 雙擊記錄化為修改模式
    ''' </summary>
    Private Sub dgvInfo_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvInfo.CellDoubleClick
        ' Header cells also raise this; btnEdit_Click gets Nothing for sender and e, so it must
        ' check the current row.
        btnEdit_Click(Nothing, Nothing)
    End Sub

#End Region

End Class
