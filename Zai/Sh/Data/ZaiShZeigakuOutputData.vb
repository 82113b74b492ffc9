' Keeps the results of the consumption-tax payment calculation so the later output step can read
' them. It holds an output flag, style data, and one data object each for the general and the
' simplified method. Three auto-properties hold the 10% and 8% variants, including a totals sheet.
' It also holds form codes for the current and previous period, a taxation code and a flag for
' transitional output. Dispose releases only ShZeigakuOutput1Ds and ShZeigakuOutput2Ds; the style
' object and the three auto-properties are not disposed here.
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' 消費税納付額データ　※消費税納付額計算・出力処理で結果を保持しておくためのデータ
''' </summary>
Public Class ZaiShZeigakuOutputData
    Inherits Framework.Data.ResultData

#Region "プロパティ"

    ''' <summary>
    ''' 出力データがあるか
    ''' </summary>
    Public Property OutputDataFlg() As Boolean
        Get
            Return Me.m_OutputDataFlg
        End Get
        Set(ByVal Value As Boolean)
            Me.m_OutputDataFlg = Value
        End Set
    End Property
    ''' <summary>
    ''' Defaults to False until the calculation reports data.
    ''' </summary>
    Private m_OutputDataFlg As Boolean

    ''' <summary>
    ''' 出力時におけるスタイルシートの情報をセット
    ''' </summary>
    Public Property OutputStyleDs() As Zai.Fw.Data.ZaiOutputStyleData
        Get
            Return Me.m_OutputStyleDs
        End Get
        Set(ByVal Value As Zai.Fw.Data.ZaiOutputStyleData)
            Me.m_OutputStyleDs = Value
        End Set
    End Property
    ''' <summary>
    ''' Not pre-created, unlike the style member on ZaiShShohyoHozonchoOutputResultData, so it stays
    ''' Nothing until set.
    ''' </summary>
    Private m_OutputStyleDs As Zai.Fw.Data.ZaiOutputStyleData

    ''' <summary>
    ''' 原則課税方式の時のデータの内容
    ''' </summary>
    Public Property ShZeigakuOutput1Ds() As CZaiShZeigakuOutput1Data
        Get
            Return Me.m_ShZeigakuOutput1Ds
        End Get
        Set(ByVal Value As CZaiShZeigakuOutput1Data)
            Me.m_ShZeigakuOutput1Ds = Value
        End Set
    End Property
    ''' <summary>
    ''' Nothing until set, which is why Dispose checks it first.
    ''' </summary>
    Private m_ShZeigakuOutput1Ds As CZaiShZeigakuOutput1Data

    ''' <summary>
    ''' 簡易課税方式の時のデータの内容
    ''' </summary>
    Public Property ShZeigakuOutput2Ds() As CZaiShZeigakuOutput2Data
        Get
            Return Me.m_ShZeigakuOutput2Ds
        End Get
        Set(ByVal Value As CZaiShZeigakuOutput2Data)
            Me.m_ShZeigakuOutput2Ds = Value
        End Set
    End Property
    ''' <summary>
    ''' Also Nothing until set; only one of the two method-specific members may be filled for a
    ''' given run.
    ''' </summary>
    Private m_ShZeigakuOutput2Ds As CZaiShZeigakuOutput2Data

    ''' <summary>
    '''　10%および８％の消費税申告用の原則課税方式の時のデータの内容
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ShZeigakuOutput1After201910Ds As CZaiShZeigakuOutput1After201910Data

    ''' <summary>
    '''　10%および８％の消費税申告用の簡易課税方式の時のデータの内容
    ''' </summary>
    Public Property ShZeigakuOutput2After201910Ds As CZaiShZeigakuOutput2After201910Data

    ''' <summary>
    '''　10%および８％の消費税申告用の合計表の時のデータの内容
    ''' </summary>
    Public Property ShZeigakuOutput3After201910Ds As CZaiShZeigakuOutput3After201910Data

    ''' <summary>
    '''　当会計期間の用紙区分を格納
    ''' </summary>
    Public Property YoshiKbn() As String
        Get
            Return Me.m_YoshiKbn
        End Get
        Set(ByVal Value As String)
            Me.m_YoshiKbn = Value
        End Set
    End Property
    ''' <summary>
    ''' Nothing when unset.
    ''' </summary>
    Private m_YoshiKbn As String

    ''' <summary>
    '''　前会計期間の用紙区分を格納
    ''' </summary>
    Public Property YoshiKbn2() As String
        Get
            Return Me.m_YoshiKbn2
        End Get
        Set(ByVal Value As String)
            Me.m_YoshiKbn2 = Value
        End Set
    End Property
    ''' <summary>
    ''' Nothing when unset.
    ''' </summary>
    Private m_YoshiKbn2 As String

    ''' <summary>
    '''　課税標準額があるときの課税区分をセット
    ''' </summary>
    Public Property KazeiKbn() As String
        Get
            Return Me.m_KazeiKbn
        End Get
        Set(ByVal Value As String)
            Me.m_KazeiKbn = Value
        End Set
    End Property
    ''' <summary>
    ''' Nothing when unset.
    ''' </summary>
    Private m_KazeiKbn As String

    '2020/04/06 経過措置用出力向け

    ''' <summary>
    ''' 前の課税期間で課税売上割合が95%以上または前の事業年度の課税売上額が5億円以下の場合でTrue
    ''' 旧税率による取引税額があっても出力しない。
    ''' 令和2年4月申告分までは経過措置分として出力する必要はない
    ''' </summary>
    Public Property isReiwa2NenNewTaxOnly As Boolean = False

#End Region

    ''' <summary>
    ''' Disposes ShZeigakuOutput1Ds and ShZeigakuOutput2Ds, skipping either one that is
    ''' not set.
    ''' </summary>
    Public Sub Dispose()
        ' The Nothing check lets Dispose run when only one method's data was produced. The field
        ' keeps its reference afterwards, so a second Dispose call reaches the same object again.
        If Me.m_ShZeigakuOutput1Ds IsNot Nothing Then Me.m_ShZeigakuOutput1Ds.Dispose()
        ' Same guarded release for the simplified-method data.
        If Me.m_ShZeigakuOutput2Ds IsNot Nothing Then Me.m_ShZeigakuOutput2Ds.Dispose()
    End Sub

End Class
