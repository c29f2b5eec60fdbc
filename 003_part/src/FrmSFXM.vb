' Closes the form from its toolbar close button; the grid's cell click handler has an empty body.
Imports System.Drawing.Printing
Imports System.Security.Permissions
Imports System.Windows.Forms
Imports PriveRexPublic

Public Class FrmSFXM
    Private rv As DataView
    Private sVd As DataTable
    Private SqlD As DataTable
    Private Mess As String

#Region "关闭窗口"

    '关闭窗体
    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub

#End Region

#Region "datagridview 选择行事件 "

    ''' <summary>
    ''' Fires for header cells too, with a row index of -1, but does nothing.
    ''' </summary>
    Private Sub dgvInfo_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvInfo.CellClick

    End Sub

#End Region

End Class
