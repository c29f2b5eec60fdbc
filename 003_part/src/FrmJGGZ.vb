Public Class FrmJGGZ

    Dim dvInfo As DataView
    Dim dtInfo As DataTable
    Dim dtList As DataTable
    Dim blnNew As Boolean
    Dim blnEdit As Boolean
    Dim strNew As String
    Dim strDel As String
    Dim strCodeHead As String
    Dim strCodeTail As String

    ''' <summary>
    ''' Runs once per application, before the first FrmJGGZ is created or any of its shared members
    ''' is used.
    ''' </summary>
    Shared Sub New()
        ZalbeRa.Startup()
    End Sub

    Private Sub CloseForm(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
    Close()
    End Sub

    Private Sub InputKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tstName.KeyPress
        ' Enter exits early and e.Handled stays unset, so no key is suppressed here.
        If e.KeyChar = ControlChars.Cr Then Exit Sub
    End Sub

    ''' <summary>
    ''' Every toolbar handler makes the same argument-free call, so the sender does not change what
    ''' runs.
    ''' </summary>
    Private Sub OnAction(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbNew.Click, tsbSave.Click, tsbDel.Click
        ShowGZ()
    End Sub

    Private Sub OnCancel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCancel.Click
        ShowGZ()
    End Sub

    Private Sub OnCopy(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCopy.Click
        ShowGZ()
    End Sub

    Private Sub OnFind(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbFind.Click
        ShowGZ()

    End Sub

    Private Sub OnEdit(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbEdit.Click
        ShowGZ()

    End Sub

    Private Sub FrmJGGZ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cboBM.Items.Add("全部")
        For Each dr As DataRow In New Database().GetTable("select distinct 部门 from 幼_教工 where 部门 is not null order by 部门").Rows
            cboBM.Items.Add(dr("部门").ToString)
        Next
        cboBM.SelectedIndex = 0
        ShowGZ()
    End Sub

    ''' <summary>
    ''' 列出 cboBM 所选部门、姓名以 tstName 开头的教工工资
    ''' </summary>
    Private Sub ShowGZ()
        Dim strBM As String = cboBM.Text
        If strBM = "全部" Then strBM = ""
        dtInfo = New Database().GetTable("select a.ID, b.工号, b.姓名, b.部门, a.日期, a.基本工资, a.补贴, a.奖金, a.其他, a.扣除, a.合计, a.备注 " _
            & "from 幼_教工工资 a join 幼_教工 b on a.教工ID = b.ID " _
            & "where (@bm = '' or b.部门 = @bm) and b.姓名 like @xm order by a.日期, b.工号", _
            "@bm", strBM, "@xm", tstName.Text.Trim & "%")
        dvInfo = New DataView(dtInfo)
        dgvInfo.DataSource = dvInfo
        dgvInfo.Columns("ID").Visible = False
        tslZT.Text = "共 " & dtInfo.Rows.Count & " 条记录"
    End Sub

End Class
