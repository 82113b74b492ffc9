' Holds the values entered for a small-company accounting output. These are the representative and
' tax-accountant details, the start and end of the fiscal year, a submission date, and two Boolean
' flags that choose which extra documents are output. It has only auto-properties, so it checks no
' rules of its own.
Option Explicit On
Option Strict On

Public Class ZaiKsChushoKaikeiOutputResultData
    Public Property DaihyoshaName As String
    ''' <summary>
    ''' Each date is kept as separate era, year, month and day properties rather than one Date, so a
    ''' caller must fill all four parts to give a complete date.
    ''' </summary>
    Public Property FromJigyoNendoEra As String
    Public Property FromJigyoNendoYear As Integer
    Public Property FromJigyoNendoMonth As Integer
    Public Property FromJigyoNendoDay As Integer
    Public Property ToJigyoNendoEra As String
    Public Property ToJigyoNendoYear As Integer
    Public Property ToJigyoNendoMonth As Integer
    Public Property ToJigyoNendoDay As Integer
    Public Property TeishutsuEra As String
    Public Property TeishutsuYear As Integer
    Public Property TeishutsuMonth As Integer
    Public Property TeishutsuDay As Integer
    Public Property ZeirishiName As String
    Public Property JimushoName As String
    Public Property ZeirishiNumber As String
    Public Property ZeirishiHojinNumber As String
    ''' <summary>
    ''' The phone number is held in three separate parts.
    ''' </summary>
    Public Property ZeirishiTel1 As String
    Public Property ZeirishiTel2 As String
    Public Property ZeirishiTel3 As String
    ''' <summary>
    ''' 所属税理士会
    ''' </summary>
    Public Property ShozokuZeirishikai As String
    ''' <summary>
    ''' チェックリスト出力区分
    ''' </summary>
    Public Property CheckListOutkbn As Boolean
    ''' <summary>
    ''' 同意書出力区分
    ''' </summary>
    Public Property DouishoOutkbn As Boolean
End Class
