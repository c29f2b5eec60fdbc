''' <summary>
''' Form that closes itself from btnClose or tsmClose, both wired to one handler.
''' </summary>
Public Class FrmSKTJ
    Private DT As DataTable

#Region "关闭窗口"
    '关闭窗口
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click, tsmClose.Click
        Me.Close()
    End Sub
#End Region

End Class
