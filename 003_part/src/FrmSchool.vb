''' <summary>
''' Edits the school's name, address, phone and notes.
''' </summary>
Public Class FrmSchool
    Dim dt As DataTable

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
