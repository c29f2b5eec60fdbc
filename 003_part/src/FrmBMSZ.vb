' Form that closes itself when its toolbar close button is clicked.
Imports System.Data.SqlClient

Public Class FrmBMSZ
#Region "变量"
    Dim dvBM As DataView
    Dim BM As DataTable
    Dim strBM As String
#End Region

    ''' <summary>
    ''' The Handles clause ties this to tsbClose, whatever the cmdClose name suggests.
    ''' </summary>
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub

End Class
