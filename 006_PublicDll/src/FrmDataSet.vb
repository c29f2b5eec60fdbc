''' <summary>
''' Keeps a private flag for whether the user has logged in, which callers can set but not read.
''' </summary>
Public Class FrmDataSet

    ''' <summary>
    ''' 是否已经登陆到系统
    ''' </summary>
    Private _blnLogined As Boolean

    ''' <summary>
    ''' Write-only: outside code records the login state here, and only this class reads it.
    ''' </summary>
    Public WriteOnly Property blnLogined() As Boolean
        Set(ByVal value As Boolean)
            _blnLogined = value
        End Set
    End Property


End Class
