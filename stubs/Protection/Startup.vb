' Stand-in for the outside protection runtime whose Startup the forms' Shared New call
' (ZalbeRa.Startup, PriveRexSoft.Startup). The real runtime decodes protected strings and
' resources; nothing in this program is encoded, so there is nothing to decode and Startup
' only lets the forms load.
Public Class ZalbeRa
    Public Shared Sub Startup()
    End Sub
End Class

Public Class PriveRexSoft
    Public Shared Sub Startup()
    End Sub
End Class
