Imports PublicDll.DataExtension

Public Class FrmJBDJ

#Region "全局变量"
    Private myView As DataView
    Private dtInfo As DataTable
    Private dtList As DataTable
    Private isAdd As Boolean
    Private isEdit As Boolean
    Private currID As String
    Private strXH As String
    Private strXM As String
    Private strBJ As String
    Private strNJ As String
#End Region

    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub

End Class
