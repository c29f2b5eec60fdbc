Imports ZalbeRa
Public Class FrmJZCX

    Private mDataTable As DataTable
    Private mWhere As String


    ''' <summary>
    ''' 关闭窗体
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' All and Find make the identical ShowInfo call here.
    ''' </summary>
    Private Sub btnAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAll.Click
        Call ShowInfo()
    End Sub

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        Call ShowInfo()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both check and uncheck, so changing the selected option among these
    ''' buttons runs ShowInfo once per button whose state changed.
    ''' </summary>
    Private Sub rdbXM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbXM.CheckedChanged
        Call ShowInfo()
    End Sub

    Private Sub rdbNJ_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbNJ.CheckedChanged
        Call ShowInfo()
    End Sub

    Private Sub rdbBJ_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbBJ.CheckedChanged
        Call ShowInfo()
    End Sub

End Class
