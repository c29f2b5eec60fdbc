Imports PriveRex.Data
Imports PriveRex.Invoice
Partial Public Class FrmRKCX

    Private db As Database                                   '定义数据库连接
    Private dvInfo As DataView                               '定义数据视图
    Private dtInfo As DataTable
    Private dtDetail As DataTable
    Private rptReport As gregn6Lib.GridppReport
    Private dtPrint As DataTable
    Private strLegalName As String                           '法定名称
    Private strInputTaxRate As String                        '进项税率

    ''' <summary>
    ''' Runs once per AppDomain, before the first FrmRKCX is created or any shared member is used.
    ''' </summary>
    Shared Sub New()
        ZalbeRa.Startup()
    End Sub

    '定义关闭按钮的事件代码
    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Close()
    End Sub

    Private Sub tsbFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbFind.Click
        ' Reuses the query handler with Nothing sender and event args, so that handler must not
        ' rely on either.
        btnOk_Click(Nothing, Nothing)
    End Sub

End Class
