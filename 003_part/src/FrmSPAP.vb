''' <summary>
''' Form closing itself on the close button; its fields hold two tables, a row and two dates.
''' </summary>
Public Class FrmSPAP
    Private sTab As DataTable '‘食谱模板’
    Private DT As DataTable  '‘食品安排’目前表结构
    Private DR As DataRow, xiriqi As Date, yueriqi As Date

#Region "关闭窗口"

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
#End Region

End Class
