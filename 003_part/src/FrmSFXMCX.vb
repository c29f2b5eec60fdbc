''' <summary>
''' Form whose shown code closes the window when the close button is clicked.
''' </summary>
Public Class FrmSFXMCX
    Private sTab As DataTable, SqlStr As String

#Region "关闭窗体"
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
#End Region

End Class
