Imports PriveRex.Business.Info
Imports PriveRex.Windows
Imports PriveRex.Common.Enums
Public Class FrmGZBZ

#Region "变量声明"
    Private dvBind As DataView
    Private dtInfo As DataTable
    Private opStatus As String

#End Region




    Private Sub tsbClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub

    Shared Sub New()
        PriveRexSoft.Startup()
    End Sub
End Class
