' Form that closes itself when btnClose is clicked; its four private DataTable fields start as
' Nothing.
Option Explicit On
Imports System.Data.SqlClient
Imports 收费管理系统
Imports PublicDll.DataGridViewPrint
Imports PublicDll.ReportControl
Imports PublicDll.PubControl
Imports System.Data.OleDb
Imports PublicDll.DataGridViewExcelImport


Public Class FrmJFMX

    Private dtLoad As DataTable
    Private datatable1 As DataTable
    Private dt2 As DataTable
    Private dtVideo As DataTable

    ''' <summary>
    ''' 关闭窗体 (the close button's handler).
    ''' </summary>
    Private Sub FrmJFMX_FormClosed(ByVal sender As Object, _
      ByVal e As System.EventArgs) Handles btnClose.Click
        ' Despite the method's name, this runs on the button click, and Close then raises the
        ' form's FormClosing and FormClosed events.
        Close()
    End Sub


End Class
