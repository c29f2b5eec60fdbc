''' <summary>
''' Keeps table, view and string fields and closes the form from the tsbClose toolbar button.
''' </summary>
Public Class FrmPJSZ
    Private dvInfo As DataView
    Private dtInfo As DataTable
    Private dtTemp As DataTable
    Private strValue As String
    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub
End Class
