''' <summary>
''' Form whose only shown behavior is closing itself from the toolbar button.
''' </summary>
Public Class FrmNJSZ
    Dim dv As DataView
    Dim td As DataTable
    Dim ag As String


    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub

End Class
