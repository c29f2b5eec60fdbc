' Form that shares two strings with other code and keeps a database and data view.
Imports System.Data
Imports System.Data.SqlClient
Imports gregn6Lib

Public Class FrmCXDW
    Public Shared strQYDW, strLY As String
    Private db As Database
    Dim dvName As DataView

    Private Sub FrmCXDW_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

    End Sub


End Class
