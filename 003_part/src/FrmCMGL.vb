' Keeps view and table fields and closes the form from its toolbar close button.
Imports PublicDll.DataControl
Public Class FrmCMGL
    Dim dvInfo As DataView
    Dim dtInfo, dtBJ As System.Data.DataTable
    Dim strKS As String

    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub
 
End Class
