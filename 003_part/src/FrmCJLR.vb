' Declares the form's data fields and closes the window when its toolbar close button is clicked.
Imports PublicDll.DataControl
Public Class FrmCJLR
    Dim dvInfo As DataView
    Dim dtInfo, dtBj, dtFJInfo, DT_YE As DataTable
    Dim drInfo As DataRow
    Dim StrCurPZLX As String
    Dim StrCurCD As String
    Dim IsDown As Boolean
    Dim StrSQL As String
    Dim StrKS As String
    Dim StrLastNJ As String
    Dim MaxDay As Integer

    ''' <summary>
    ''' The Handles clause attaches this handler to the button, so no manual wiring is needed.
    ''' </summary>
    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub
End Class
