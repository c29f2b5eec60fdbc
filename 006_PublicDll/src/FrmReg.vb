''' <summary>
''' Form whose close button shuts down the whole application, not just this form.
''' </summary>
Public Class FrmReg
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Application.Exit()
    End Sub

    Private MyDB As Database
    Private MyDv As DataView
    Private MyDt As DataTable
End Class
