' Form that closes itself when the toolbar close button is clicked.
Imports System.Data.SqlClient

Public Class FrmBJSZ
    Dim dvBJFor365 As DataView
#Region "变量"
    Dim BJTem As DataTable
    Dim BJ As DataTable
    Dim NJ As String
#End Region

    ''' <summary>
    ''' Bound through Handles to the tsbClose toolbar button, not to a control named cmdClose.
    ''' </summary>
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub

End Class
