Imports gregn6Lib
Imports System.Data
Imports System.Data.SqlClient
Imports System

Public Class FrmCKCX
    Private db As Database
    Dim dtInfo As DataTable
    Dim dvInfo As DataView

    Dim report As GridppReport
    Dim dtDetail As DataTable
    Dim dtPrint As DataTable
    Dim strQuery As String
    Dim strFilter As String
    Sub InitOptions()
        '添加查询类别
        cboLB.Items.Add("收料")
        cboLB.Items.Add("出库")
        ' Index 1 is 出库, so the form opens on outbound records.
        cboLB.SelectedIndex = 1
        Dim stOString As String
        stOString = "称重-自主/转账/销帐"
        '在仓库类别下拉框中添加正常库或垫资库
        cboLX.Items.Add(stOString)
        cboLX.SelectedIndex = 0
        RiQi()
    End Sub
    '根据窗体打开时，日期选择框允许输入的日期
    Private Sub RiQi()
        Dim ODate As Date = Format(Date.Now, "yyyy")
        Dim S1 As String
        S1 = ODate.ToString("yyyy-MM-dd")
        ' Both pickers start on the same value, so the first range spans a single day.
        Me.dtpBegin.Text = S1
        Me.dtpEnd.Text = S1
    End Sub
    Private Sub LoadWarehouses()
        cboKF.Items.Clear()
        sqlHelper.AddRMS(cboKF, "Warehouse")
        ' 全部 is added after the loaded warehouses, so index 0 picks the first loaded one, or 全部
        ' when none load.
        cboKF.Items.Add("全部")
        cboKF.SelectedIndex = 0
    End Sub
    '退出当前页面
    Private Sub tsbClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub
    Private Sub tsbFind_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbFind.Click
        Query(Nothing, Nothing)
    End Sub
End Class
