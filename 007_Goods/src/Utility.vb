' Holds a private structure that pairs a report field with the index of its matching column.
Imports System.Security.Cryptography
Imports System.Data.SqlDbType
Imports System.Data.SqlClient
Imports gregn6Lib

Public Class Utility
    Private Structure FieldDef
        Dim grField As IGRField
        Dim MatchColumnIndex As Integer
    End Structure
End Class
