' Partial form class holding database, table, view and report fields; its close toolbar button
' shuts the form.
Partial Public Class FrmWZKC
    Private Database As Database
    Private TmpTable As DataTable
    Private dvInfo As DataView
    Private LBDM As String
    Private ReportObj As gregn6Lib.GridppReport

    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub
End Class
