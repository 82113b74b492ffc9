' Holds the output for a monthly balance sheet. It keeps a data-present flag, the output style, a
' form number, header and detail arrays, a count, the output period as from/to month numbers, and
' the amount unit. Unlike the monthly profit-and-loss result, it carries no statement category
' codes, and its period fields are named OutputTsukisuFrom and OutputTsukisuTo. All members are
' plain properties over private fields with no validation, so values come back exactly as
' assigned.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 月次貸借対照表用OutputResultDataクラス
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.0.0")>
Public Class ZaiGtRengetsuTaishakuResultData
    Inherits Jalnorex.Ixvorio.Framework.Data.ResultData

#Region "プロパティ"

    ''' <summary>出力データが存在するか</summary>
    Private m_OutputDataFlg As Boolean

    ''' <summary>出力用スタイル</summary>
    Private m_OutputStyle As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData

    ''' <summary>帳票番号（用紙ID）</summary>
    Private m_ChohyoNumber As Integer

    ''' <summary>月次貸借対照表ヘッダー情報</summary>
    Private m_RengetsuTaishakuOutputHeaderDs As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiRengetsuTaishakuOutputHeaderData()

    ''' <summary>月次貸借対照表明細情報</summary>
    Private m_RengetsuTaishakuOutputMeisaiDs As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiRengetsuTaishakuOutputMeisaiData()

    ''' <summary>配列数</summary>
    Private m_HairetsuNumber As Integer

    ''' <summary>出力期間From</summary>
    Private m_OutputTsukisuFrom As Integer

    ''' <summary>出力期間To</summary>
    Private m_OutputTsukisuTo As Integer

    ''' <summary>金額単位</summary>
    Private m_KingakuTanni As Integer

#End Region

#Region "プロパティ定義"

    ''' <summary>出力データが存在するか</summary>
    Public Property OutputDataFlg() As Boolean
        Get
            ' Reads False until set; nothing here derives it from the arrays.
            Return Me.m_OutputDataFlg
        End Get
        Set(ByVal value As Boolean)
            Me.m_OutputDataFlg = value
        End Set
    End Property

    ''' <summary>出力用スタイル</summary>
    Public Property OutputStyle() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData
        Get
            ' Starts as Nothing, unlike the daily comparison balance-sheet class, which creates
            ' its style with each instance.
            Return Me.m_OutputStyle
        End Get
        Set(ByVal value As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData)
            Me.m_OutputStyle = value
        End Set
    End Property

    ''' <summary>帳票番号（用紙ID）</summary>
    Public Property ChohyoNumber() As Integer
        Get
            ' The form (paper) ID, 0 until set.
            Return Me.m_ChohyoNumber
        End Get
        Set(ByVal value As Integer)
            Me.m_ChohyoNumber = value
        End Set
    End Property

    ''' <summary>月次貸借対照表ヘッダー情報</summary>
    Public Property RengetsuTaishakuOutputHeaderDs() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiRengetsuTaishakuOutputHeaderData()
        Get
            ' Returns the stored array itself, so a caller's changes to its elements are seen
            ' here.
            Return Me.m_RengetsuTaishakuOutputHeaderDs
        End Get
        Set(ByVal value As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiRengetsuTaishakuOutputHeaderData())
            Me.m_RengetsuTaishakuOutputHeaderDs = value
        End Set
    End Property

    ''' <summary>月次貸借対照表明細情報</summary>
    Public Property RengetsuTaishakuOutputMeisaiDs() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiRengetsuTaishakuOutputMeisaiData()
        Get
            ' Nothing until assigned and not copied on assignment.
            Return Me.m_RengetsuTaishakuOutputMeisaiDs
        End Get
        Set(ByVal value As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiRengetsuTaishakuOutputMeisaiData())
            Me.m_RengetsuTaishakuOutputMeisaiDs = value
        End Set
    End Property

    ''' <summary>配列数</summary>
    Public Property HairetsuNumber() As Integer
        Get
            ' Reads 0 until set and is not tied to the array lengths, so it must be updated when
            ' the arrays are.
            Return Me.m_HairetsuNumber
        End Get
        Set(ByVal value As Integer)
            Me.m_HairetsuNumber = value
        End Set
    End Property

    ''' <summary>出力期間From</summary>
    Public Property OutputTsukisuFrom() As Integer
        Get
            ' The period months are stored as given, with no check that From does not come after
            ' To.
            Return Me.m_OutputTsukisuFrom
        End Get
        Set(ByVal value As Integer)
            Me.m_OutputTsukisuFrom = value
        End Set
    End Property

    ''' <summary>出力期間To</summary>
    Public Property OutputTsukisuTo() As Integer
        Get
            Return Me.m_OutputTsukisuTo
        End Get
        Set(ByVal value As Integer)
            Me.m_OutputTsukisuTo = value
        End Set
    End Property

    ''' <summary>金額単位</summary>
    Public Property KingakuTanni() As Integer
        Get
            ' Held as an integer code; no amounts are scaled here.
            Return Me.m_KingakuTanni
        End Get
        Set(ByVal value As Integer)
            Me.m_KingakuTanni = value
        End Set
    End Property

#End Region

End Class
