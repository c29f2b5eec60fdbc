Imports System.Data.SqlClient


Public Class FrmMsg
    Dim td As DataTable
    Dim tdStudq As DataTable
    Dim tdSkq As DataTable
    Dim tdSaleq As DataTable

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Clear drops every row without marking it deleted and keeps the columns, so any bound grid
    ''' stays attached.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        td.Clear()
    End Sub

    ''' <summary>
    ''' The same applies to tdSaleq: only rows go.
    ''' </summary>
    Private Sub tsbClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClear.Click
        tdSaleq.Clear()
    End Sub

    Private Sub btnTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTest.Click


    End Sub

End Class
