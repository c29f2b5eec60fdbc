Imports 幼儿园管理系统.PublicVariable

Public Class FrmSZSZ
    Dim dv As DataView
    Dim dt As DataTable
    Dim MDT As DataTable
    Dim strCurrent As String

    ''' <summary>
    ''' No Handles clause: this runs only when wired with AddHandler or called directly. Sender and
    ''' e are ignored.
    ''' </summary>
    Private Sub ReloadInfo(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadData()
    End Sub

#Region "删除"
    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub
#End Region
End Class
