' Holds the results of a check-list output run: a data flag, the output style settings, the
' check-list output data and the monthly account summary data, a month/period comment, a
' Read/ReadDo selector, and the voucher-entry date split into an era string plus year, month and
' day integers, with the entering person's name. Every property is a plain get/set over its
' private field with no validation or conversion, so each value stays exactly what the caller
' assigned. Reference and String fields start as Nothing, Integers as 0 and the flag as False
' until set.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 集計表出力処理　結果データクラス
''' </summary>
''' <remarks>
''' </remarks>
<ClassVersion("1.0.0")>
Public Class ZaiSwCheckListOutputResultData
    Inherits Framework.Data.ResultData

#Region " メンバー変数 "
    ''' <summary>出力データフラグ</summary>
    Private m_OutputDataFlag As Boolean
    ''' <summary>出力スタイル設定</summary>
    Private m_OutputStyleDs As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData
    ''' <summary>集計表出力データ</summary>
    Private m_CheckListOutputDs As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiCheckListOutputData
    ''' <summary>月次科目集計表データ</summary>
    Private m_TsukiKamokuSummaryDs As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiTsukiKamokuSummaryData
    ''' <summary>月計期コメント</summary>
    Private m_MonthKaiPage As String
    ''' <summary>Read/ReadDoの指定(0=Read,1=ReadDo)</summary>
    Private m_CheckListKbn As String

    ''' <summary>起票日付計上年月和暦</summary>
    Private m_ShiwakeInputDataEra As String
    ''' <summary>起票日付計上年月 西暦年</summary>
    Private m_ShiwakeInputDataYear As Integer
    ''' <summary>起票日付計上年月 月</summary>
    Private m_ShiwakeInputDataMonth As Integer
    ''' <summary>起票日付計上年月 日</summary>
    Private m_ShiwakeInputDataDay As Integer
    ''' <summary>起票者名</summary>
    Private m_ShiwakeInputPersonName As String

#End Region

#Region " プロパティ "

    ''' <summary>出力データフラグプロパティ</summary>
    Public Property OutputDataFlag() As Boolean
        Get
            ' The field is never initialized, so a result read before any assignment reports the
            ' flag as False.
            Return Me.m_OutputDataFlag
        End Get
        Set(ByVal Value As Boolean)
            Me.m_OutputDataFlag = Value
        End Set
    End Property

    ''' <summary>出力スタイル設定 プロパティ</summary>
    Public Property OutputStyleDs() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData
        Get
            ' No style object is created here, so this returns Nothing until a caller assigns one
            ' and members must not be read before that.
            Return Me.m_OutputStyleDs
        End Get
        Set(ByVal Value As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData)
            Me.m_OutputStyleDs = Value
        End Set
    End Property

    ''' <summary>集計表出力データ プロパティ</summary>
    Public Property CheckListOutputDs() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiCheckListOutputData
        Get
            ' Like OutputStyleDs, neither data property creates an instance; both return Nothing
            ' until assigned.
            Return Me.m_CheckListOutputDs
        End Get
        Set(ByVal Value As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiCheckListOutputData)
            Me.m_CheckListOutputDs = Value
        End Set
    End Property

    ''' <summary>月次科目集計表データプロパティ</summary>
    Public Property TsukiKamokuSummaryDs() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiTsukiKamokuSummaryData
        Get
            Return Me.m_TsukiKamokuSummaryDs
        End Get
        Set(ByVal Value As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiTsukiKamokuSummaryData)
            Me.m_TsukiKamokuSummaryDs = Value
        End Set
    End Property

    ''' <summary>月計期コメント プロパティ</summary>
    Public Property MonthKaiPage() As String
        Get
            ' The comment text is stored as given, with no trimming or formatting.
            Return Me.m_MonthKaiPage
        End Get
        Set(ByVal Value As String)
            Me.m_MonthKaiPage = Value
        End Set
    End Property

    ''' <summary>Read/ReadDoの指定(0=Read,1=ReadDo)</summary>
    Public Property CheckListKbn() As String
        Get
            ' The selector is a String, so "0" and "1" are the documented values as text; any
            ' other string, including Nothing, is stored unchanged.
            Return Me.m_CheckListKbn
        End Get
        Set(ByVal Value As String)
            Me.m_CheckListKbn = Value
        End Set
    End Property

    ''' <summary>起票日付計上年月和暦 プロパティ</summary>
    Public Property ShiwakeInputDataEra() As String
        Get
            ' The era string and the Western-year integer are independent fields; setting one
            ' never updates the other, so callers must keep them consistent.
            Return Me.m_ShiwakeInputDataEra
        End Get
        Set(ByVal Value As String)
            Me.m_ShiwakeInputDataEra = Value
        End Set
    End Property

    ''' <summary>起票日付計上年月西暦年 プロパティ</summary>
    Public Property ShiwakeInputDataYear() As Integer
        Get
            Return Me.m_ShiwakeInputDataYear
        End Get
        Set(ByVal Value As Integer)
            Me.m_ShiwakeInputDataYear = Value
        End Set
    End Property

    ''' <summary>起票日付計上年月月 プロパティ</summary>
    Public Property ShiwakeInputDataMonth() As Integer
        Get
            ' Month and day are plain Integers with no range check, so values such as month 13 or
            ' day 0 are accepted, and all three date parts read 0 until set.
            Return Me.m_ShiwakeInputDataMonth
        End Get
        Set(ByVal Value As Integer)
            Me.m_ShiwakeInputDataMonth = Value
        End Set
    End Property

    ''' <summary>起票日付計上年月日 プロパティ</summary>
    Public Property ShiwakeInputDataDay() As Integer
        Get
            Return Me.m_ShiwakeInputDataDay
        End Get
        Set(ByVal Value As Integer)
            Me.m_ShiwakeInputDataDay = Value
        End Set
    End Property

    ''' <summary>起票者名 プロパティ</summary>
    Public Property ShiwakeInputPersonName() As String
        Get
            ' The person's name is stored as given, with no trimming.
            Return Me.m_ShiwakeInputPersonName
        End Get
        Set(ByVal Value As String)
            Me.m_ShiwakeInputPersonName = Value
        End Set
    End Property

#End Region

End Class
