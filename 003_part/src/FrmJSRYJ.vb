Imports ZalbeRa
Imports PublicDll

Partial Public Class FrmJSRYJ
    Private mDataTable As DataTable

    ''' <summary>
    ''' 关闭窗体
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Close lets FormClosing handlers cancel; a modeless form is disposed once closed.
        Me.Close()
    End Sub
End Class
