' Carries the input conditions for transfer-voucher output: the user context, a period code, a
' month range, whether closing entries are included, whether pages are specified with a page
' range, the search conditions, and the internal IDs of the compound and sundry accounts. Each
' property stores and returns its field with no validation. The 0/1 codes are Integers, so a new
' instance reads as code 0 for every option until the caller sets otherwise.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 振替伝票入力条件画面　データクラス
''' </summary>
''' <remarks></remarks>
<ClassVersion("1.4.0")>
Public Class ZaiSwFurikaeDenpyoInputData
    Inherits Framework.Data.ResultData

#Region "メンバ変数"
    ''' <summary><see cref="CurrentUserContext">UserContextData</see></summary>
    Private m_UserContext As Framework.Data.UserContextData
    ''' <summary>期区分(0:比較データ含む 1:当期データのみ)</summary>
    Private m_KiKbn As Integer
    ''' <summary>出力対象月度範囲(開始月)</summary>
    Private m_OutTsukiFrom As Integer
    ''' <summary>出力対象月度範囲(終了月)</summary>
    Private m_OutTsukiTo As Integer
    ''' <summary>決算仕訳(0:含める 1:含めない)</summary>
    Private m_KessanShiwake As Integer
    ''' <summary>発行頁指定(0:する 1:しない)</summary>
    Private m_OutFuriDenShitei As Integer
    ''' <summary>発行頁設定(開始)</summary>
    Private m_OutFuriDenFrom As Integer
    ''' <summary>発行頁設定(終了)</summary>
    Private m_OutFuriDenTo As Integer
    ''' <summary>検索条件</summary>
    Private m_SearchJyoken As Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2SearchJyokenData
    ''' <summary>複合科目内部ID</summary>
    Private m_FukugoKamokuNaibuID As Integer
    ''' <summary>諸口科目内部ID</summary>
    Private m_ShokuchiKamokuNaibuID As Integer
#End Region

#Region "プロパティ"
    ''' <summary><see cref="CurrentUserContext">UserContextData</see></summary>
    Public Property UserContext() As Framework.Data.UserContextData
        Get
            ' The user context starts as Nothing, and the setter keeps the caller's object without
            ' checking it.
            Return m_UserContext
        End Get
        Set(ByVal Value As Framework.Data.UserContextData)
            m_UserContext = Value
        End Set
    End Property
    ''' <summary>期区分(0:比較データ含む 1:当期データのみ)</summary>
    Public Property KiKbn() As Integer
        Get
            ' 0 and 1 are the documented codes, but any other Integer is stored unchanged; the
            ' default 0 means comparison data is included until a caller sets 1.
            Return m_KiKbn
        End Get
        Set(ByVal Value As Integer)
            m_KiKbn = Value
        End Set
    End Property
    ''' <summary>出力対象月度範囲(開始月)</summary>
    Public Property OutTsukiFrom() As Integer
        Get
            ' From and To are separate fields, and nothing checks that From is at most To or that
            ' either is a valid month.
            Return m_OutTsukiFrom
        End Get
        Set(ByVal Value As Integer)
            m_OutTsukiFrom = Value
        End Set
    End Property
    ''' <summary>出力対象月度範囲(終了月)</summary>
    Public Property OutTsukiTo() As Integer
        Get
            Return m_OutTsukiTo
        End Get
        Set(ByVal Value As Integer)
            m_OutTsukiTo = Value
        End Set
    End Property
    ''' <summary>決算仕訳(0:含める 1:含めない)</summary>
    Public Property KessanShiwake() As Integer
        Get
            ' The default 0 means closing entries are included unless a caller sets 1.
            Return m_KessanShiwake
        End Get
        Set(ByVal Value As Integer)
            m_KessanShiwake = Value
        End Set
    End Property
    ''' <summary>発行頁指定(0:する 1:しない)</summary>
    Public Property OutFuriDenShitei() As Integer
        Get
            ' The default 0 is the "する" setting, so page specification reads as on for a new
            ' instance.
            Return m_OutFuriDenShitei
        End Get
        Set(ByVal Value As Integer)
            m_OutFuriDenShitei = Value
        End Set
    End Property
    ''' <summary>発行頁設定(開始)</summary>
    Public Property OutFuriDenFrom() As Integer
        Get
            ' The page range is stored independently of OutFuriDenShitei; setting that flag to 1
            ' does not clear these values.
            Return m_OutFuriDenFrom
        End Get
        Set(ByVal Value As Integer)
            m_OutFuriDenFrom = Value
        End Set
    End Property
    ''' <summary>発行頁設定(終了)</summary>
    Public Property OutFuriDenTo() As Integer
        Get
            Return m_OutFuriDenTo
        End Get
        Set(ByVal Value As Integer)
            m_OutFuriDenTo = Value
        End Set
    End Property
    ''' <summary>検索条件</summary>
    Public Property SearchJyoken() As Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2SearchJyokenData
        Get
            ' The search conditions start as Nothing until assigned.
            Return Me.m_SearchJyoken
        End Get
        Set(ByVal value As Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2SearchJyokenData)
            m_SearchJyoken = value
        End Set
    End Property
    ''' <summary>複合科目内部ID</summary>
    Public Property FukugoKamokuNaibuID() As Integer
        Get
            ' Both internal IDs default to 0, and this class cannot tell an unassigned ID from an
            ' assigned 0.
            Return Me.m_FukugoKamokuNaibuID
        End Get
        Set(ByVal value As Integer)
            Me.m_FukugoKamokuNaibuID = value
        End Set
    End Property
    ''' <summary>諸口科目内部ID</summary>
    Public Property ShokuchiKamokuNaibuID() As Integer
        Get
            Return Me.m_ShokuchiKamokuNaibuID
        End Get
        Set(ByVal value As Integer)
            Me.m_ShokuchiKamokuNaibuID = value
        End Set
    End Property
#End Region

End Class
