Imports PublicDll.DataControl
Imports System.Data.SqlClient
Imports System.Data.OleDb

Public Class FrmCreatDb
	Dim dt As DataTable
	Dim myDB As Database
    Dim StrDBID As String
    Dim StrDBVer As String

    ''' <summary>
    ''' Closing this form is the only action this handler takes.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
End Class
