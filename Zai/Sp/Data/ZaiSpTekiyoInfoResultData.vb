Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

'************************************************************************************************************************
' <summary>
' 摘要登録情報(遷移パラメータ)
' </summary>
'************************************************************************************************************************

Public Class ZaiSpTekiyoInfoResultData : Inherits ResultData

#Region "摘要計上　計上額表示対応"
    ''' <summary>摘要登録情報</summary>
    Private m_TekiyoRensoData As ZaiTekiyoRensoData
    ''' <summary>摘要連想キー</summary>
    Private m_TekiyoKeyData As ZaiTekiyoKeyData
    ''' <summary>摘要連想キー明細</summary>
    Private m_TekiyoKeyMeisaiData As ZaiTekiyoKeyMeisaiData
    ''' <summary>摘要コード</summary>
    Private m_TekiyoCodeData As ZaiTekiyoCodeData
    ''' <summary>仕訳辞書</summary>
    Private m_ShiwakeJishoData As ZaiShiwakeJishoData
    ''' <summary>仕訳辞書明細情報</summary>
    Private m_ShiwakeJishoMeisaiData As VZaiShiwakeJishoMeisaiData
    ''' <summary>仕訳辞書明細情報</summary>
    Private m_EntryShiwakeJishoMeisaiData As ZaiShiwakeJishoMeisaiData
    '**V1.0.2
    ''' <summary>振替元補助科目情報</summary>
    Private m_BumonInfoData As CmmZaiKomonsakiBumonInfoData
    ''' <summary>振替元補助科目</summary>
    Private m_InyomotoHojoKamokuData As ZaiHojoKamokuData
    ''' <summary>振替先補助科目</summary>
    Private m_InyosakiHojoKamokuData As ZaiHojoKamokuData
    ''' <summary>引用もと基本情報</summary>
    Private m_InyomotoBasicInfoData As ZaiBasicInfoData
    ''' <summary>引用さき基本情報</summary>
    Private m_InyosakiBasicInfoData As ZaiBasicInfoData
    '**V1.0.2

    ''' <summary> 交替　引渡し用コード </summary>
    Private _HistoryMasterData As ZaiHistoryMasterData

    ''' <summary>摘要連想キー情報 プロパティ</summary>
    ''' <value>The New ZaiTekiyoRensoData</value>
    ''' <returns>Content information of departments. </returns>
    Public Property TekiyoRensoData() As ZaiTekiyoRensoData
        Get
            ' No field in this class is created on construction. Every getter returns Nothing
            ' until a caller assigns a dataset, so callers must check before use. This class
            ' has no Dispose and releases none of the datasets it holds.
            Return Me.m_TekiyoRensoData
        End Get
        Set(ByVal Value As ZaiTekiyoRensoData)
            Me.m_TekiyoRensoData = Value
        End Set
    End Property

    ''' <summary>
    ''' 摘要連想キー データセット
    ''' </summary>
    ''' <value>The New ZaiTekiyoKeyData</value>
    ''' <returns>Content information of Construction Type. </returns>
    Public Property TekiyoKeyData() As ZaiTekiyoKeyData
        Get
            ' The key header and its detail rows are held separately. Nothing here keeps them
            ' consistent with each other.
            Return Me.m_TekiyoKeyData
        End Get
        Set(ByVal Value As ZaiTekiyoKeyData)
            Me.m_TekiyoKeyData = Value
        End Set
    End Property

    ''' <summary>
    ''' 摘要連想キー明細 データセット
    ''' </summary>
    ''' <value>The New ZaiTekiyoKeyMeisaiData</value>
    ''' <returns>Content information of Construction. </returns>
    Public Property TekiyoKeyMeisaiData() As ZaiTekiyoKeyMeisaiData
        Get
            Return Me.m_TekiyoKeyMeisaiData
        End Get
        Set(ByVal Value As ZaiTekiyoKeyMeisaiData)
            Me.m_TekiyoKeyMeisaiData = Value
        End Set
    End Property

    ''' <summary>
    ''' 摘要コード データセット
    ''' </summary>
    ''' <value>The New ZaiTekiyoCodeData</value>
    ''' <returns>Content information of Construction. </returns>
    Public Property TekiyoCodeData() As ZaiTekiyoCodeData
        Get
            ' This is Nothing unless assigned, like every other dataset in this class.
            Return Me.m_TekiyoCodeData
        End Get
        Set(ByVal Value As ZaiTekiyoCodeData)
            Me.m_TekiyoCodeData = Value
        End Set
    End Property

    ''' <summary>
    ''' 仕訳辞書 データセット
    ''' </summary>
    ''' <value>The New ZaiShiwakeJishoData</value>
    ''' <returns>Content information of Construction. </returns>
    Public Property ShiwakeJishoData() As ZaiShiwakeJishoData
        Get
            Return Me.m_ShiwakeJishoData
        End Get
        Set(ByVal Value As ZaiShiwakeJishoData)
            Me.m_ShiwakeJishoData = Value
        End Set
    End Property

    ''' <summary>
    ''' 仕訳辞書明細 表示用データセット
    ''' </summary>
    ''' <value>The New VZaiShiwakeJishoMeisaiData</value>
    ''' <returns>Content information of Construction. </returns>
    Public Property ShiwakeJishoMeisaiData() As VZaiShiwakeJishoMeisaiData
        Get
            ' The display detail and the entry detail are separate fields of different types.
            ' Setting one leaves the other unchanged, and no code here copies rows between
            ' them.
            Return Me.m_ShiwakeJishoMeisaiData
        End Get
        Set(ByVal Value As VZaiShiwakeJishoMeisaiData)
            Me.m_ShiwakeJishoMeisaiData = Value
        End Set
    End Property

    ''' <summary>
    ''' 仕訳辞書明細 登録用データセット
    ''' </summary>
    ''' <value>The New ZaiShiwakeJishoMeisaiData</value>
    ''' <returns>Content information of Construction. </returns>
    Public Property EntryShiwakeJishoMeisaiData() As ZaiShiwakeJishoMeisaiData
        Get
            ' This entry dataset must be set on its own before registration. It is not filled
            ' from ShiwakeJishoMeisaiData.
            Return Me.m_EntryShiwakeJishoMeisaiData
        End Get
        Set(ByVal Value As ZaiShiwakeJishoMeisaiData)
            Me.m_EntryShiwakeJishoMeisaiData = Value
        End Set
    End Property

    '**V1.0.2
    ''' <summary>
    ''' 振替元補助科目情報 データセット
    ''' </summary>
    ''' <value>The New CmmZaiKomonsakiBumonInfoData</value>
    ''' <returns>Content information of Construction. </returns>
    Public Property BumonInfoData() As CmmZaiKomonsakiBumonInfoData
        Get
            ' The field type differs from the sub-account types below. It is held and returned
            ' as given, with no link to InyomotoHojoKamokuData.
            Return Me.m_BumonInfoData
        End Get
        Set(ByVal Value As CmmZaiKomonsakiBumonInfoData)
            Me.m_BumonInfoData = Value
        End Set
    End Property
    '**V1.0.2

    ''' <summary>
    ''' 交替　引渡し用データセット
    ''' </summary>
    Public Property HistoryMasterData() As ZaiHistoryMasterData
        Get
            ' This is handed over unchanged. It is Nothing unless a caller sets it.
            Return Me._HistoryMasterData
        End Get
        Set(ByVal Value As ZaiHistoryMasterData)
            Me._HistoryMasterData = Value
        End Set
    End Property

    ''' <summary>
    ''' 振替元補助科目 データセット
    ''' </summary>
    ''' <value>The New ZaiHojoKamokuData</value>
    ''' <returns>Content information of Construction. </returns>
    Public Property InyomotoHojoKamokuData() As ZaiHojoKamokuData
        Get
            ' The source and destination sub-account datasets share a type but live in
            ' separate fields. Nothing here compares or synchronises them.
            Return Me.m_InyomotoHojoKamokuData
        End Get
        Set(ByVal Value As ZaiHojoKamokuData)
            Me.m_InyomotoHojoKamokuData = Value
        End Set
    End Property

    ''' <summary>
    ''' 振替先補助科目 データセット
    ''' </summary>
    ''' <value>The New ZaiHojoKamokuData</value>
    ''' <returns>Content information of Construction. </returns>
    Public Property InyosakiHojoKamokuData() As ZaiHojoKamokuData
        Get
            ' This can be left Nothing while the source side is set. No check requires both to
            ' be present.
            Return Me.m_InyosakiHojoKamokuData
        End Get
        Set(ByVal Value As ZaiHojoKamokuData)
            Me.m_InyosakiHojoKamokuData = Value
        End Set
    End Property

    ''' <summary>
    ''' 引用もと基本情報 データセット
    ''' </summary>
    ''' <value>The New ZaiBasicInfoData</value>
    ''' <returns>Content information of Construction. </returns>
    Public Property InyomotoBasicInfoData() As ZaiBasicInfoData
        Get
            ' These are the source and destination basic-information counterparts of the
            ' sub-account pair above. Either one may be set without the other.
            Return Me.m_InyomotoBasicInfoData
        End Get
        Set(ByVal Value As ZaiBasicInfoData)
            Me.m_InyomotoBasicInfoData = Value
        End Set
    End Property

    ''' <summary>
    ''' 引用さき基本情報 データセット
    ''' </summary>
    ''' <value>The New ZaiBasicInfoData</value>
    ''' <returns>Content information of Construction. </returns>
    Public Property InyosakiBasicInfoData() As ZaiBasicInfoData
        Get
            Return Me.m_InyosakiBasicInfoData
        End Get
        Set(ByVal Value As ZaiBasicInfoData)
            Me.m_InyosakiBasicInfoData = Value
        End Set
    End Property
#End Region

End Class
