' Holds the output of the second statement's internal processing: a data-present flag, the output
' style, one header, five detail datasets and an Integer marker for 不全資産 data. The constructor
' allocates the header and all five detail containers so a producer can fill them in place. The
' output style starts as Nothing, the flag as False and the marker as 0.
' ZaiGtEigyoShushihyoOutputResultData creates one of these in its own constructor and exposes it
' as EigyoShushihyo2NaibuResultDs, so building that wrapper also builds this tree.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 【内部処理用】国立大学会計用営業収支計算書２内部処理結果用クラス
''' </summary>
<ClassVersion("1.2.0")> _
Public Class ZaiGtEigyoShushihyo2NaibuResultData
    Inherits ResultData

    ' データ有無
    Private m_OutputDataFlg As Boolean
    ' 出力形式クラス
    Private m_OutputStyleDs As ZaiOutputStyleData
    ' 資産負債内訳書ヘッダー
    Private m_ShisanFusaiShirabeHeaderDs As CZaiShisanFusaiShirabeHeaderData
    ' 資産負債内訳書明細クラス
    Private m_ShisanFusaiShirabeMeisaiDs As CZaiShisanFusaiShirabeMeisaiData
    ' 損益計算書内訳表明細クラス
    Private m_SonnekiKoumokuMeisaiDs As CZaiSonnekiKoumokuMeisaiData
    ' 製作原価報告書内訳表明細クラス
    Private m_SeisanseiMeisaiDs As CZaiSeisanseiMeisaiData
    ' 経営内容明細クラス
    Private m_KeieiNaiyoMeisaiDs As CZaiKeieiNaiyoMeisaiData
    ' 売上計画見込書明細クラス
    Private m_UriageKeikaMikomiMeisaiDs As CZaiUriageKeikaMikomiMeisaiData

    '不全資産データ有無（0：なし, 1:あり）
    Private m_FusenshiKbn As Integer

    ''' <summary>
    ''' Creates six containers. OutputStyleDs is not among them, so it stays Nothing until someone
    ''' assigns it.
    ''' </summary>
    Public Sub New()
        Me.m_ShisanFusaiShirabeHeaderDs = New CZaiShisanFusaiShirabeHeaderData()
        Me.m_ShisanFusaiShirabeMeisaiDs = New CZaiShisanFusaiShirabeMeisaiData()
        Me.m_SonnekiKoumokuMeisaiDs = New CZaiSonnekiKoumokuMeisaiData()
        Me.m_SeisanseiMeisaiDs = New CZaiSeisanseiMeisaiData()
        Me.m_KeieiNaiyoMeisaiDs = New CZaiKeieiNaiyoMeisaiData()
        Me.m_UriageKeikaMikomiMeisaiDs = New CZaiUriageKeikaMikomiMeisaiData()
    End Sub

    ''' <summary>
    ''' データ有無
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property OutputDataFlg() As Boolean
        Get
            ' False until set, so a result object that nobody filled reports no data.
            Return Me.m_OutputDataFlg
        End Get
        Set(ByVal Value As Boolean)
            Me.m_OutputDataFlg = Value
        End Set
    End Property

    ''' <summary>
    ''' 出力形式クラス
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property OutputStyleDs() As ZaiOutputStyleData
        Get
            Return Me.m_OutputStyleDs
        End Get
        Set(ByVal Value As ZaiOutputStyleData)
            ' Stores whatever it receives, including Nothing; no default style is substituted.
            Me.m_OutputStyleDs = Value
        End Set
    End Property

    ''' <summary>
    ''' 資産負債内訳書ヘッダー
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ShisanFusaiShirabeHeaderDs() As CZaiShisanFusaiShirabeHeaderData
        Get
            Return Me.m_ShisanFusaiShirabeHeaderDs
        End Get
        Set(ByVal Value As CZaiShisanFusaiShirabeHeaderData)
            ' Replacing the header discards the instance the constructor built; the detail
            ' datasets are separate fields and are not touched.
            Me.m_ShisanFusaiShirabeHeaderDs = Value
        End Set
    End Property

    ''' <summary>
    ''' 資産負債内訳書明細クラス
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ShisanFusaiShirabeMeisaiDs() As CZaiShisanFusaiShirabeMeisaiData
        Get
            Return Me.m_ShisanFusaiShirabeMeisaiDs
        End Get
        Set(ByVal Value As CZaiShisanFusaiShirabeMeisaiData)
            ' Each detail dataset is independent, so assigning one leaves the other four as they
            ' were.
            Me.m_ShisanFusaiShirabeMeisaiDs = Value
        End Set
    End Property

    ''' <summary>
    ''' 損益計算書内訳表明細クラス
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property SonnekiKoumokuMeisaiDs() As CZaiSonnekiKoumokuMeisaiData
        Get
            Return Me.m_SonnekiKoumokuMeisaiDs
        End Get
        Set(ByVal Value As CZaiSonnekiKoumokuMeisaiData)
            Me.m_SonnekiKoumokuMeisaiDs = Value
        End Set
    End Property

    ''' <summary>
    ''' 製作原価報告書内訳表明細クラス
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property SeisanseiMeisaiDs() As CZaiSeisanseiMeisaiData
        Get
            Return Me.m_SeisanseiMeisaiDs
        End Get
        Set(ByVal Value As CZaiSeisanseiMeisaiData)
            Me.m_SeisanseiMeisaiDs = Value
        End Set
    End Property

    ''' <summary>
    ''' 経営内容明細クラス
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property KeieiNaiyoMeisaiDs() As CZaiKeieiNaiyoMeisaiData
        Get
            Return Me.m_KeieiNaiyoMeisaiDs
        End Get
        Set(ByVal Value As CZaiKeieiNaiyoMeisaiData)
            ' As with the other detail slots, this one holds whatever object was last assigned, or
            ' the constructor's empty one if none was.
            Me.m_KeieiNaiyoMeisaiDs = Value
        End Set
    End Property

    ''' <summary>
    ''' 売上計画見込書明細クラス
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property UriageKeikaMikomiMeisaiDs() As CZaiUriageKeikaMikomiMeisaiData
        Get
            Return Me.m_UriageKeikaMikomiMeisaiDs
        End Get
        Set(ByVal Value As CZaiUriageKeikaMikomiMeisaiData)
            Me.m_UriageKeikaMikomiMeisaiDs = Value
        End Set
    End Property

    ''' <summary>
    ''' 不全資産データ有無（0：なし, 1:あり）
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property FusenshiKbn() As Integer
        Get
            ' Starts at 0, the value the field comment gives for none.
            Return Me.m_FusenshiKbn
        End Get
        Set(ByVal Value As Integer)
            ' Takes any Integer, so values other than the documented 0 and 1 are stored without a
            ' check.
            Me.m_FusenshiKbn = Value
        End Set
    End Property

End Class
