Imports System.Web.Mail
Imports PublicDll

Partial Public Class FrmYEKQ

    ''''''将要打印的数据集
    Dim dvPrint As DataView
    ''''''设备器材临时表
    Dim dtEquipment As DataTable
    ''''''临时实体表
    Dim dtEntity As DataTable

    Dim blnFlag As Boolean

    Dim strTemp1, strTemp2, strTemp3, strTemp4, strTemp5 As String


    ''' <summary>
    ''' Runs once, before the first form instance is created.
    ''' </summary>
    Shared Sub New()
        PriveRexSoft.Startup()
    End Sub


    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' A form opened with ShowDialog is hidden here, not disposed.
        Me.Close()
    End Sub

    Private Sub FrmYEKQ_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call OOl010()
    End Sub

End Class
