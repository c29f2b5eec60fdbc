Imports System.Text.RegularExpressions
Imports PublicDll.DataExtension

Public Class FrmJBCX

    Private dtInfo As DataTable
    Private fileName As String

#Region "事件"

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        QueryInfo()
    End Sub

    Private Sub rdbBJ_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbBJ.CheckedChanged
        QueryInfo()
    End Sub

    Private Sub rdbNJ_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbNJ.CheckedChanged
        QueryInfo()
    End Sub

    Private Sub rdbXM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbXM.CheckedChanged
        QueryInfo()
    End Sub

    Private Sub Condition_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs)
        QueryInfo()
    End Sub

#End Region

#Region "自定义函数"

    Private Sub QueryInfo()
        Dim BJ As String = Replace(cboBJ.SelectedValue, "'", "''")
        Dim XM As String = Replace(txtXM.Text.Trim, "'", "''")
        Dim NJ As String = Replace(cboNJ.SelectedValue, "'", "''")
        Dim KSRQ As String = dtpBegin.Value.ToStrD10()
        Dim JSRQ As String = dtpEnd.Value.ToStrD10()
        Dm.Fill(dtInfo, "select d.学号 as [学号], d.姓名 as [姓名], d.性别 as [性别], c.简称 as [班级], " _
                            & "cast(b.年 as nvarchar(4)) + '-' + cast(b.月 as nvarchar(2)) as [年月份], b.合计 as [收费额] " _
                            & "from 幼_缴费登记 a join 幼_缴费登记_缴费内容 b on a.ID=b.登记ID " _
                            & "join 幼_班级 c on a.班级ID=c.ID join 幼_儿童 d on a.儿童ID=d.ID " _
                            & "where d.姓名 like '" & XM & "%' and a.班级 like '" & BJ & "%' and a.学年 like '" & NJ & "%' " _
                            & "and a.日期>='" & KSRQ & "' and a.日期<= '" & JSRQ & "' " _
                            & "order by convert(int,d.学号)")
        dgvInfo.ReadOnly = True
        dgvInfo.DataSource = dtInfo
        dgvInfo.AllowUserToAddRows = False
        dgvInfo.AllowUserToDeleteRows = False
        dgvInfo.Columns("姓名").MinimumWidth = 100
        dgvInfo.Columns("班级").MinimumWidth = 100

    End Sub

    Private Sub QueryBJID()
        cboBJ.DataSource = Dm.Fill("BJ", "SELECT 幼_班级.NAME FROM 幼_班级 ORDER BY 幼_班级.NAME")
        cboBJ.ValueMember = "NAME"
        cboBJ.DisplayMember = "NAME"
    End Sub

    Private Sub FrmGradeCx_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        QueryBJID()
        QueryNJID()
        dtpBegin.Value = DateTime.Now.AddYears(-1).AddMonths(8).ToLongDateString
        dtpEnd.Value = DateTime.Now.AddYears(-1).AddMonths(9).ToLongDateString
        QueryInfo()
        Me.ShiQuan()
    End Sub

    Private Sub QueryNJID()
        cboNJ.DataSource = Dm.Fill("NJ", "SELECT 幼_班级.XUENIAN FROM 幼_班级 GROUP BY 幼_班级.XUENIAN ORDER BY 幼_班级.XUENIAN")
        cboNJ.ValueMember = "XUENIAN"
        cboNJ.DisplayMember = "XUENIAN"
    End Sub

    Private Sub btnAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAll.Click
        ' A data-bound ComboBox goes back to its first item on the first -1; the second one clears it.
        cboBJ.SelectedIndex = -1
        cboBJ.SelectedIndex = -1
        cboNJ.SelectedIndex = -1
        cboNJ.SelectedIndex = -1
        rdbXM.Checked = True
        txtXM.Text = ""
        QueryInfo()
    End Sub
#End Region

    Private Sub btnCopy_Click(sender As Object, e As EventArgs) Handles btnCopy.Click
        Me.CopyInfo(Me.dgvInfo, Me.dtInfo)
    End Sub
End Class
