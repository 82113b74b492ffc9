' Carries the result of a transfer-voucher report output: a data flag, the output style settings,
' the transfer-voucher output data, and three String codes that place the trademark and the
' timestamp and select the trademark. All properties are plain get/set with no validation.
' Reference and String fields start as Nothing and the flag as False until assigned.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 振替伝票出力結果データクラス
''' </summary>
''' <remarks>
''' </remarks>
<ClassVersion("1.0.0")>
Public Class ZaiSwFurikaeReportOutputResultData
    Inherits Framework.Data.ResultData

#Region "メンバー変数"

    ''' <summary>出力データフラグ</summary>
    Private m_OutputDataFlg As Boolean
    ''' <summary>出力スタイル設定</summary>
    Private m_OutputStyleDs As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData
    ''' <summary>振替伝票出力データ</summary>
    Private m_FurikaeDenpyoOutputDs As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiFurikaeDenpyoOutputData
    ''' <summary>商標出力位置区分:0=出力しない　1=フッター</summary>
    Private m_TrademarkPosKbn As String
    ''' <summary>タイムスタンプ位置区分:0=出力しない　1=フッター　2=ヘッダー</summary>
    Private m_TimeStampPosKbn As String
    ''' <summary>商標区分</summary>
    Private m_TrademarkKbn As String

#End Region

#Region "プロパティ"

    ''' <summary>出力データフラグ プロパティ</summary>
    Public Property OutputDataFlg() As Boolean
        Get
            ' The flag defaults to False until a caller sets it.
            Return Me.m_OutputDataFlg
        End Get
        Set(ByVal Value As Boolean)
            Me.m_OutputDataFlg = Value
        End Set
    End Property


    ''' <summary>出力スタイル設定 プロパティ</summary>
    Public Property OutputStyleDs() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData
        Get
            Return Me.m_OutputStyleDs
        End Get
        Set(ByVal Value As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData)
            Me.m_OutputStyleDs = Value
        End Set
    End Property

    ''' <summary>振替伝票出力データ プロパティ</summary>
    Public Property FurikaeDenpyoOutputDs() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiFurikaeDenpyoOutputData
        Get
            Return Me.m_FurikaeDenpyoOutputDs
        End Get
        Set(ByVal Value As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiFurikaeDenpyoOutputData)
            Me.m_FurikaeDenpyoOutputDs = Value
        End Set
    End Property

    ''' <summary>商標出力位置区分:0=出力しない　1=フッター プロパティ</summary>
    Public Property TrademarkPosKbn() As String
        Get
            ' Position codes are Strings, so "0", "1" and "2" must match as text. TrademarkPosKbn
            ' documents only 0 and 1, while TimeStampPosKbn also allows 2 for the header; any
            ' other string or Nothing is stored unchanged.
            Return Me.m_TrademarkPosKbn
        End Get
        Set(ByVal Value As String)
            Me.m_TrademarkPosKbn = Value
        End Set
    End Property


    ''' <summary>タイムスタンプ位置区分:0=出力しない　1=フッター　2=ヘッダー プロパティ</summary>
    Public Property TimeStampPosKbn() As String
        Get
            Return Me.m_TimeStampPosKbn
        End Get
        Set(ByVal Value As String)
            Me.m_TimeStampPosKbn = Value
        End Set
    End Property

    ''' <summary>商標区分 プロパティ</summary>
    Public Property TrademarkKbn() As String
        Get
            ' No values are documented for this code here, and it is stored as given.
            Return Me.m_TrademarkKbn
        End Get
        Set(ByVal Value As String)
            Me.m_TrademarkKbn = Value
        End Set
    End Property

#End Region


End Class
