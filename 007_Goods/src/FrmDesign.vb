' Form that holds a report object; its close button just closes the form.
Imports gregn6Lib


Public Class FrmDesign
    Dim report As GridppReport
    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub


End Class
