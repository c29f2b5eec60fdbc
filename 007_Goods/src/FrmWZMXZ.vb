' Declares form-level database, view, table, row and text fields, and closes the form when its
' close button is clicked.
Public Partial Class FrmWZMXZ
#Region "变量定义"
    Dim mDb As Database                       '连接池
    Dim mView1 As DataView
    Dim mView2 As DataView
    Dim mView3 As DataView
    Dim mTable1 As DataTable
    Dim mTable2 As DataTable
    Dim mRow As DataRow
    Dim mText As String
#End Region
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
