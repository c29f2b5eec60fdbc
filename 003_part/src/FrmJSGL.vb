' Declares part of a form that keeps a DataView, two DataTables, two Boolean flags and type name
' and ID strings as form-wide state, and closes itself when its toolbar close button is clicked.
Imports ZalbeRa
Imports PublicDll
Partial Public Class FrmJSGL
    Private mDataView As DataView
    Private mDataTable As DataTable
    Private mTypeDataTable As DataTable
    Private mIsCHChange As Boolean
    Private mIsRZSJChange As Boolean
    Private TXT_HY_SmallTypeName As String
    Private TXT_HY_bigTypeName As String
    Private TXT_HY_SmallTypeID As String
    Private TXT_HY_bigTypeID As String
    Private TXT_HY_Temp As String

    ''' <summary>
    ''' 关闭窗体
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub
End Class
