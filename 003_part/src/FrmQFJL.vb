''' <summary>
''' Keeps a table and string field and closes the form on btnClose.
''' </summary>
Public Class FrmQFJL
    Private dtInfo As DataTable
    Private strValue As String
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
