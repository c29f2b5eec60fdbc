''' <summary>
''' Form that handles a click on btnClose1 by closing itself.
''' </summary>
Public Class FrmOption
    Dim m_OptionTable As DataTable

    Private Sub btnClose1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose1.Click
        Me.Close()
    End Sub
End Class
