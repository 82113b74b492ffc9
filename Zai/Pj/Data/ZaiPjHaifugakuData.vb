' Defines the input and result objects of an indirect-cost allocation report. The input carries
' start and end month counts, a closing-entry flag, an output-amount choice, an amount unit and a
' range of indirect-cost codes. The result extends ResultData with a data-found flag, header and
' detail data sets, a title and its own start and end month counts, which are separate fields
' rather than references to the input. Every member stores and returns its value without checks.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 財務PJ費用配賦額作表処理　入力データクラス
''' </summary>
''' <remarks></remarks>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("1.7.0")> _
Public Class ZaiPjHaifugakuInputData

    ''' <summary>
    ''' 機区分
    ''' </summary>
    ''' <remarks></remarks>
    Public Property KiKbn() As String
        Get
            Return m_KiKbn
        End Get
        Set(ByVal value As String)
            m_KiKbn = value
        End Set
    End Property
    Private m_KiKbn As String

    ''' <summary>
    ''' 開始月
    ''' </summary>
    ''' <remarks></remarks>
    Public Property FromTsukisu() As Integer
        Get
            Return m_FromTsukisu
        End Get
        Set(ByVal value As Integer)
            m_FromTsukisu = value
        End Set
    End Property
    ''' <summary>
    ''' Both month counts start at 0 and are kept as given; a start greater than the end is not
    ''' rejected here.
    ''' </summary>
    Private m_FromTsukisu As Integer

    ''' <summary>
    ''' 終了月
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ToTsukisu() As Integer
        Get
            Return m_ToTsukisu
        End Get
        Set(ByVal value As Integer)
            m_ToTsukisu = value
        End Set
    End Property
    Private m_ToTsukisu As Integer

    ''' <summary>
    ''' 決算仕訳を含む
    ''' </summary>
    ''' <remarks></remarks>
    Public Property KessanShiwake() As Boolean
        Get
            Return m_KessanShiwake
        End Get
        Set(ByVal value As Boolean)
            m_KessanShiwake = value
        End Set
    End Property
    ''' <summary>
    ''' A Boolean here, matching ZaiPjCommonInputData but not the String or Integer versions in the
    ''' ledger and consecutive-month inputs.
    ''' </summary>
    Private m_KessanShiwake As Boolean

    ''' <summary>
    ''' 出力金額
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ShutsuKingaku() As String
        Get
            Return m_ShutsuKingaku
        End Get
        Set(ByVal value As String)
            m_ShutsuKingaku = value
        End Set
    End Property
    ''' <summary>
    ''' The output-amount choice is free text; no member lists or checks the allowed values, and
    ''' Nothing is stored like any other string.
    ''' </summary>
    Private m_ShutsuKingaku As String

    ''' <summary>
    ''' 金額単位
    ''' </summary>
    ''' <remarks></remarks>
    Public Property KingakuTanni() As String
        Get
            Return m_KingakuTanni
        End Get
        Set(ByVal value As String)
            m_KingakuTanni = value
        End Set
    End Property
    Private m_KingakuTanni As String

    ''' <summary>
    ''' 開始間接費コード
    ''' </summary>
    ''' <remarks></remarks>
    Public Property FromKansetsuhiCode() As String
        Get
            Return m_FromKansetsuhiCode
        End Get
        Set(ByVal value As String)
            m_FromKansetsuhiCode = value
        End Set
    End Property
    Private m_FromKansetsuhiCode As String

    ''' <summary>
    ''' 終了間接費コード
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ToKansetsuhiCode() As String
        Get
            Return m_ToKansetsuhiCode
        End Get
        Set(ByVal value As String)
            m_ToKansetsuhiCode = value
        End Set
    End Property
    ''' <summary>
    ''' The indirect-cost code range is two raw strings, compared however the consumer chooses; as
    ''' text, 9 sorts after 10.
    ''' </summary>
    Private m_ToKansetsuhiCode As String

End Class

''' <summary>
''' 財務PJ間接費配賦額作表処理　結果出力データクラス
''' </summary>
''' <remarks></remarks>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("1.7.0")> _
Public Class ZaiPjHaifugakuOutputResultData
    Inherits ResultData

    ''' <summary>
    ''' 出力データ有フラグを取得、または設定します。
    ''' </summary>
    ''' <value>出力データ有フラグ</value>
    ''' <returns>出力データ有フラグ</returns>
    ''' <remarks></remarks>
    Public Property OutputDataFlg() As Boolean
        Get
            Return m_OutputDataFlg
        End Get
        Set(ByVal value As Boolean)
            m_OutputDataFlg = value
        End Set
    End Property
    ''' <summary>
    ''' Because the class inherits ResultData, an instance can be passed where a ResultData is
    ''' expected, and members declared here are reachable from such a reference only after a cast
    ''' back. This flag has no initializer but still starts False, the Boolean default.
    ''' </summary>
    Private m_OutputDataFlg As Boolean

    ''' <summary>
    ''' 配賦額一覧表ヘッダー用データを取得、または設定します。
    ''' </summary>
    ''' <value>配賦額一覧表ヘッダー用データ</value>
    ''' <returns>配賦額一覧表ヘッダー用データ</returns>
    ''' <remarks></remarks>
    Public Property HaifugakuOutputHeaderDs() As CZaiKansetsuhiHaifugakuOutputHeaderData
        Get
            Return m_HaifugakuOutputHeaderDs
        End Get
        Set(ByVal value As CZaiKansetsuhiHaifugakuOutputHeaderData)
            m_HaifugakuOutputHeaderDs = value
        End Set
    End Property
    ''' <summary>
    ''' The header data set starts as Nothing and is never created here.
    ''' </summary>
    Private m_HaifugakuOutputHeaderDs As CZaiKansetsuhiHaifugakuOutputHeaderData

    ''' <summary>
    ''' 配賦額一覧表明細用データを取得、または設定します。
    ''' </summary>
    ''' <value>配賦額一覧表明細用データ</value>
    ''' <returns>配賦額一覧表明細用データ</returns>
    ''' <remarks></remarks>
    Public Property HaifugakuOutputMeisaiDs() As CZaiKansetsuhiHaifugakuOutputMeisaiData
        Get
            Return m_HaifugakuOutputMeisaiDs
        End Get
        Set(ByVal value As CZaiKansetsuhiHaifugakuOutputMeisaiData)
            m_HaifugakuOutputMeisaiDs = value
        End Set
    End Property
    ''' <summary>
    ''' The detail data set is set separately from the header, and nothing here checks that the two
    ''' describe the same period.
    ''' </summary>
    Private m_HaifugakuOutputMeisaiDs As CZaiKansetsuhiHaifugakuOutputMeisaiData

    ''' <summary>
    ''' タイトルを取得、または設定します。
    ''' </summary>
    ''' <value>タイトル</value>
    ''' <returns>タイトル</returns>
    ''' <remarks></remarks>
    Public Property Title() As String
        Get
            Return m_Title
        End Get
        Set(ByVal value As String)
            m_Title = value
        End Set
    End Property
    Private m_Title As String

    ''' <summary>
    ''' 開始月数を取得、または設定します。
    ''' </summary>
    ''' <value>開始月数</value>
    ''' <returns>開始月数</returns>
    ''' <remarks></remarks>
    Public Property FromTsukisu() As Integer
        Get
            Return m_FromTsukisu
        End Get
        Set(ByVal value As Integer)
            m_FromTsukisu = value
        End Set
    End Property
    ''' <summary>
    ''' These month counts share names with the input's FromTsukisu and ToTsukisu but are separate
    ''' fields, so the result holds whatever was copied in, not a live view of the input.
    ''' </summary>
    Private m_FromTsukisu As Integer

    ''' <summary>
    ''' 終了月数を取得、または設定します。
    ''' </summary>
    ''' <value>終了月数</value>
    ''' <returns>終了月数</returns>
    ''' <remarks></remarks>
    Public Property ToTsukisu() As Integer
        Get
            Return m_ToTsukisu
        End Get
        Set(ByVal value As Integer)
            m_ToTsukisu = value
        End Set
    End Property
    Private m_ToTsukisu As Integer

End Class
