Public Class FrmDataSet

    Private blnFlag As Boolean

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
        Application.Exit()
    End Sub

    Shared Sub New()
        PriveRexSoft.Startup()
    End Sub
End Class
