''' <summary>
''' About dialog that closes itself when its OK button is clicked.
''' </summary>
Public NotInheritable Class FrmAbout

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

End Class
