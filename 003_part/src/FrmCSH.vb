''' <summary>
''' Takes its window caption from Database.strDialog on load; the Cancel button closes the form.
''' </summary>
Public Class FrmCSH
    Private Sub FrmLogon_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Text = Database.strDialog
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
