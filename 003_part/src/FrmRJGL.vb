Public Class FrmRJGL
    Dim dv As DataView
    Dim dt As DataTable
    Dim dtLB As DataTable
    ''' <summary>
    ''' Shared, so every FrmRJGL instance sees one value.
    ''' </summary>
    Public Shared strLB As String = "校园日记"
    Dim strMSG As String
    Dim LBFLag As Boolean
    Dim RowIndex As Integer
#Region "格式化表格RJJLTable DataGridViewTextBoxColumn4"
    ''' <summary>
    ''' Double-clicking a cell acts like the Edit button.
    ''' </summary>
    Private Sub dgvInfo_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvInfo.CellDoubleClick
        ' Sender and e are Nothing here, so tsbEdit_Click must not read either.
        tsbEdit_Click(Nothing, Nothing)
    End Sub
#End Region

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub


End Class
