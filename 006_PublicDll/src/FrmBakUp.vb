''' <summary>
''' Form for backing up the database to a folder picked in FolderBrowserDialog1.
''' </summary>
Public Class FrmBakUp

    Private _db As Database
    Private _table As DataTable


    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
