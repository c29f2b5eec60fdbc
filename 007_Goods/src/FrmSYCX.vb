''' <summary>
''' Form with fields for database data, tables and a print report; its only wired action closes the
''' form from the toolbar button.
''' </summary>
Public Class FrmSYCX

    Dim DBA As Database
    Dim DAT As DataTable
    Dim DAT2 As DataTable
    Dim DV As DataView
    Dim GridppReport As gregn6Lib.GridppReport
    Dim DataTable_Bind As DataTable
    Private strReportName As String '打印所需的变量
    Private strSQL As String
    Private Sub Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Close()
    End Sub
End Class
