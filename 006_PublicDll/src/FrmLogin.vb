''' <summary>
''' Lists the user names from 系统_用户 in a grid, where clicking a row fills the name box, then checks
''' the typed name and password against that table. On a match it stores the user's name and ID in
''' shared fields on Database, sets bResult to True and closes, so whoever shows the form reads
''' bResult afterwards to know whether login succeeded. The Close button ends the application
''' instead.
''' </summary>
Public Class FrmLogin
    ''' <summary>
    ''' Stays False unless btnOk_Click finds a match, so closing the form any other way reports
    ''' failure.
    ''' </summary>
    Public bResult As Boolean '登录返回值
    ''' <summary>
    ''' Shared, so one value for all instances.
    ''' </summary>
    Public Shared RemainDay As Long '用于记录试用期剩余天数
    '不许更改此段代码---------------------------------------------------------------------呀呀呀呀
    Private strKey As String '记录注册卡密码
    Private MyDB As Database
    Private MyDv As DataView
    Private MyDt As DataTable
    Private intRow As Integer
    Private MyFirstDate As String ' 记录首次登录时间
    Private MyRemainDay As String ' 记录软件使用剩余天数

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Ends the whole application, not only this login form.
        Application.Exit()
    End Sub

    Private Sub FrmLogin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Created before the Try so btnOk_Click still has a Database to query even if loading the
        ' user list fails.
        MyDB = New Database
        Try
            ' CellClick reads MyDv by the grid's row index, so the grid must stay bound to this
            ' same view for the name to match the clicked row.
            MyDt = MyDB.GetTable("select 用户名 from 系统_用户 order by ID")
            MyDv = MyDt.DefaultView
            dgvInfo.DataSource = MyDv
        Catch ex As Exception
            MessageBox.Show("无法读取用户：" & ex.Message, Me.Text)
        End Try
    End Sub

    Private Sub dgvInfo_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvInfo.CellClick
        ' A header click gives RowIndex -1, which would index outside the view.
        If e.RowIndex < 0 Then Return
        intRow = e.RowIndex
        txtName.Text = CStr(MyDv(intRow)("用户名"))
        txtPwd.Focus()
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        If txtName.Text.Trim = "" Then
            MessageBox.Show("请输入用户名！", Me.Text)
            Return
        End If
        ' The name is trimmed but the password is passed exactly as typed, so leading or trailing
        ' spaces in it count; no rows back means no user has that pair.
        Dim dt As DataTable = MyDB.GetTable("select ID, 用户名 from 系统_用户 where 用户名=@name and 密码=@pwd", "@name", txtName.Text.Trim, "@pwd", txtPwd.Text)
        If dt.Rows.Count = 0 Then
            MessageBox.Show("用户名或密码错误！", Me.Text)
            txtPwd.SelectAll()
            Return
        End If
        ' If several rows match, the first one decides the logged-in user.
        Database.strUser = CStr(dt.Rows(0)("用户名"))
        Database.strUserID = CStr(dt.Rows(0)("ID"))
        bResult = True
        Me.Close()
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtName.Text = ""
        txtPwd.Text = ""
    End Sub
End Class
