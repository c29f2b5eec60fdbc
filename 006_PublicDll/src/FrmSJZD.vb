Public Class FrmSJZD
    Private MyDB As Database
    Private MyDv As DataView, MyLBDV As DataView
    Private MyDt As DataTable, MyLBDT As DataTable

    Private Sub tsbClose_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    '新增词库
    Private Sub AppendDMCL(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Passes Nothing as sender and e, so init_AddDM must not rely on either argument.
        Call init_AddDM(Nothing, Nothing)
    End Sub

    Private Sub 添加ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call init_AddDMLB(Nothing, Nothing)
    End Sub

    Private Sub InvokeDMLB(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same Nothing arguments as above; init_DMLB must not read them.
        Call init_DMLB(Nothing, Nothing)
    End Sub

End Class
