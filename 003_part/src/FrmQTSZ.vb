' Closes this form when the btnClose control raises its Click event.
Partial Public Class FrmQTSZ
    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
