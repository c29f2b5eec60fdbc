Imports System.Runtime.CompilerServices
Imports System.Text

''' <summary>
''' 窗体和日期的公用扩展方法
''' </summary>
Public Module DataExtension

    ''' <summary>
    ''' 日期转为 yyyy-MM-dd
    ''' </summary>
    <Extension()> _
    Public Function ToStrD10(ByVal d As Date) As String
        Return d.ToString("yyyy-MM-dd")
    End Function

    ''' <summary>
    ''' 权限检查：当前用户没有此窗体的权限时，窗体的操作按钮不可用（admin 拥有全部权限）
    ''' </summary>
    <Extension()> _
    Public Sub ShiQuan(ByVal frm As Form)
        If String.Equals(Database.strUser, "admin", StringComparison.OrdinalIgnoreCase) Then Return
        Dim n As Object = New Database().GetValue("select count(*) from 系统_权限 where 用户ID=@id and 权限=@qx", "@id", Database.strUserID, "@qx", frm.Name)
        If CInt(n) > 0 Then Return
        DisableActions(frm.Controls)
    End Sub

    Private Function IsAction(ByVal strName As String) As Boolean
        Return Not (strName.Contains("Close") OrElse strName.Contains("Exit") OrElse strName.Contains("Quit"))
    End Function

    Private Sub DisableActions(ByVal ctls As Control.ControlCollection)
        For Each c As Control In ctls
            If TypeOf c Is Button AndAlso IsAction(c.Name) Then c.Enabled = False
            If TypeOf c Is ToolStrip Then
                For Each item As ToolStripItem In CType(c, ToolStrip).Items
                    If TypeOf item Is ToolStripButton AndAlso IsAction(item.Name) Then item.Enabled = False
                Next
            End If
            DisableActions(c.Controls)
        Next
    End Sub

    ''' <summary>
    ''' 把表格中显示的行（含列标题）复制到剪贴板
    ''' </summary>
    <Extension()> _
    Public Sub CopyInfo(ByVal frm As Form, ByVal dgv As DataGridView, ByVal dt As DataTable)
        If dt Is Nothing OrElse dgv.Rows.Count = 0 Then
            MessageBox.Show("没有可复制的数据！", frm.Text)
            Return
        End If
        Dim cols = dgv.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList()
        Dim sb As New StringBuilder
        sb.AppendLine(String.Join(vbTab, cols.Select(Function(c) c.HeaderText)))
        For Each r As DataGridViewRow In dgv.Rows
            If r.IsNewRow OrElse Not r.Visible Then Continue For
            sb.AppendLine(String.Join(vbTab, cols.Select(Function(c) Convert.ToString(r.Cells(c.Index).FormattedValue))))
        Next
        Clipboard.SetText(sb.ToString())
    End Sub
End Module
