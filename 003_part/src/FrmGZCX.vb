Imports PriveRex.Windows
Public Class FrmGZCX
    Private dtInfo As DataTable

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Shared Sub New()
        PriveRexSoft.Startup()
    End Sub
End Class
