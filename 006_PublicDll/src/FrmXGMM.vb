''' <summary>
''' Form for changing one's own password, with a new password and its confirmation.
''' </summary>
Public Class FrmXGMM

    Dim dbo As Database

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

End Class
