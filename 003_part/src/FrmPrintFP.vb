' Holds report, table and view fields plus constants for Chinese capital money text: M_Cn lists
' digits zero to nine by index, and M_FomatStr gives fifteen place units ending in yuan, jiao and
' fen.
Partial Public Class FrmPrintFP
    Private dtInfo As DataTable
    Private dtTemp1 As DataTable
    Private dtTemp2 As DataTable
    Private dvInfo As DataView
    Private strValue1 As String
    Private strValue2 As String
    Private rptInfo As gregn6Lib.GridppReport

#Region "定义常量"
    '汉字中的零
    Private Const M_Zero As String = "零"
    '汉字字符集(关键字)
    Private Const M_Cn As String = "零壹贰叁肆伍陆柒捌玖"
    '汉字货币单位元
    Private Const M_Yuan As String = "元"
    '汉字中的整
    Private Const M_Tail As String = "整"
    ''' <summary>
    ''' Being Shared ReadOnly, it can be assigned only here or in a Shared constructor.
    ''' </summary>
    Private Shared ReadOnly M_MaxLength As Integer
    '格式字符串
    Private Const M_FomatStr As String = "万仟佰拾亿仟佰拾万仟佰拾元角分"
    '"零元整"
    Private Const M_Start As String = M_Zero & M_Yuan & M_Tail
#End Region
End Class
