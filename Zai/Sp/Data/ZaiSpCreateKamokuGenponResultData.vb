' Gathers the data of the Genpon account creation step into one ResultData. It holds client info,
' basic info and the account framework, plus working sets for ledger accounts, forecasts, total
' accounts, report order, quoted accounts, total breakdown, description association and fixed cost
' ratios, each paired with a Genpon set. It also holds the highest framework internal id and
' display number, the in-use ledger account count, and the ids and industry division stored after
' registration. The constructor builds all 19 data sets empty, Dispose releases the same 19, and
' FindDataSet returns one of them from its type name. The eight scalar values are neither created
' nor released; they hold 0 or Nothing until set.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports Jalnorex.Ixvorio.Zai.Fw.Data

<ClassVersionAttribute("1.0.1")> _
Public Class ZaiSpCreateKamokuGenponResultData

    Inherits ResultData

#Region "メンバ変数"

    ''' <summary> 顧問先情報 </summary>
    Private m_CmmKomonsakiInfo As Fw.Data.CmmKomonsakiInfoData

    ''' <summary> 財務基本情報 </summary>
    Private m_ZaiBasicInfo As Fw.Data.ZaiBasicInfoData

    ''' <summary> 財務科目体系 </summary>
    Private m_ZaiKamokuTaikei As Fw.Data.ZaiKamokuTaikeiData

    ''' <summary> 財務科目体系内部ID（原本）(最大) </summary>
    Private m_MaxKamokuTaikeiNaibuID As Integer

    ''' <summary> 表示順（原本）(最大) </summary>
    Private m_MaxKamokuTaikeiDispNo As Integer

    ''' <summary> 使用中勘定科目件数(原本) </summary>
    Private m_UseKanjoKamokuCnt As Integer

    ''' <summary> 財務勘定科目 </summary>
    Private m_ZaiKanjoKamoku As Fw.Data.ZaiKanjoKamokuData

    ''' <summary> 財務予想 </summary>
    Private m_ZaiYoso As Fw.Data.ZaiYosoData

    ''' <summary> 財務合計科目 </summary>
    Private m_ZaiGokeiKamoku As Fw.Data.ZaiGokeiKamokuData

    ''' <summary> 財務帳票Order </summary>
    Private m_ZaiChohyoOrder As Fw.Data.ZaiChohyoOrderData

    ''' <summary> 財務帳票引用科目 </summary>
    Private m_ZaiChohyoInyoKamoku As Fw.Data.ZaiChohyoInyoKamokuData

    ''' <summary> 財務合計科目内訳 </summary>
    Private m_ZaiGokeiUchiwake As Fw.Data.ZaiGokeiUchiwakeData

    ''' <summary> 適用連想 </summary>
    Private m_ZaiTekiyoRenso As Fw.Data.ZaiTekiyoRensoData

    ''' <summary> 固定費率 </summary>
    Private m_ZaiKoteihiHiritsu As Fw.Data.ZaiKoteihiHiritsuData

    ''' <summary> 財務勘定科目（原本） </summary>
    Private m_ZaiKanjoKamokuGenpon As Fw.Data.ZaiKanjoKamokuGenponData

    ''' <summary> 財務予想（原本） </summary>
    Private m_ZaiYosoGenpon As Fw.Data.ZaiYosoGenponData

    ''' <summary> 財務合計科目（原本） </summary>
    Private m_ZaiGokeiKamokuGenpon As Fw.Data.ZaiGokeiKamokuGenponData

    ''' <summary> 財務帳票Order（原本） </summary>
    Private m_ZaiChohyoOrderGenpon As Fw.Data.ZaiChohyoOrderGenponData

    ''' <summary> 財務帳票引用科目（原本） </summary>
    Private m_ZaiChohyoInyoKamokuGenpon As Fw.Data.ZaiChohyoInyoKamokuGenponData

    ''' <summary> 財務合計科目内訳（原本） </summary>
    Private m_ZaiGokeiUchiwakeGenpon As Fw.Data.ZaiGokeiUchiwakeGenponData

    ''' <summary> 適用連想（原本） </summary>
    Private m_ZaiTekiyoRensoGenpon As Fw.Data.ZaiTekiyoRensoGenponData

    ''' <summary> 固定費率（原本） </summary>
    Private m_ZaiKoteihiHiritsuGenpon As Fw.Data.ZaiKoteihiHiritsuGenponData

    ''' <summary> [変更後] 登録後財務科目体系内部ID </summary>
    Private m_RegistAfterKamokuTaikeiNaibuID As Integer

    ''' <summary> [変更後] 登録後表示順 </summary>
    Private m_RegistAfterKamokuTaikeiDispNo As Integer

    ''' <summary> [変更後] 登録後財務科目体系ID </summary>
    Private m_RegistAfterKamokuTaikeiID As Integer

    ''' <summary> [変更後] 登録後科目体系サブID </summary>
    Private m_RegistAfterKamokuTaikeiSubID As Integer

    ''' <summary> [変更後] 登録後業種区分 </summary>
    Private m_RegistAfterGyoshuKbn As String

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' All 19 data sets are built empty so that Dispose and FindDataSet, which use each field
        ' without a Nothing check, work on a fresh object. The seven integers and one string are
        ' not touched here and start at 0 or Nothing.
        Me.m_CmmKomonsakiInfo = New Fw.Data.CmmKomonsakiInfoData()
        Me.m_ZaiBasicInfo = New Fw.Data.ZaiBasicInfoData()
        Me.m_ZaiKamokuTaikei = New Fw.Data.ZaiKamokuTaikeiData()
        Me.m_ZaiKanjoKamoku = New Fw.Data.ZaiKanjoKamokuData()
        Me.m_ZaiYoso = New Fw.Data.ZaiYosoData()
        Me.m_ZaiGokeiKamoku = New Fw.Data.ZaiGokeiKamokuData()
        Me.m_ZaiChohyoOrder = New Fw.Data.ZaiChohyoOrderData()
        Me.m_ZaiChohyoInyoKamoku = New Fw.Data.ZaiChohyoInyoKamokuData()
        Me.m_ZaiGokeiUchiwake = New Fw.Data.ZaiGokeiUchiwakeData()
        Me.m_ZaiTekiyoRenso = New Fw.Data.ZaiTekiyoRensoData()
        Me.m_ZaiKoteihiHiritsu = New Fw.Data.ZaiKoteihiHiritsuData()
        ' The Genpon sets are built from here on, one for each working set above. Client info,
        ' basic info and the account framework have no Genpon pair.
        Me.m_ZaiKanjoKamokuGenpon = New Fw.Data.ZaiKanjoKamokuGenponData()
        Me.m_ZaiYosoGenpon = New Fw.Data.ZaiYosoGenponData()
        Me.m_ZaiGokeiKamokuGenpon = New Fw.Data.ZaiGokeiKamokuGenponData()
        Me.m_ZaiChohyoOrderGenpon = New Fw.Data.ZaiChohyoOrderGenponData()
        Me.m_ZaiChohyoInyoKamokuGenpon = New Fw.Data.ZaiChohyoInyoKamokuGenponData()
        Me.m_ZaiGokeiUchiwakeGenpon = New Fw.Data.ZaiGokeiUchiwakeGenponData()
        Me.m_ZaiTekiyoRensoGenpon = New Fw.Data.ZaiTekiyoRensoGenponData()
        Me.m_ZaiKoteihiHiritsuGenpon = New Fw.Data.ZaiKoteihiHiritsuGenponData()
    End Sub

#End Region

#Region "プロパティ"

    ''' <summary> 顧問先情報 </summary>
    Public Property CmmKomonsakiInfo() As Fw.Data.CmmKomonsakiInfoData
        Get
            ' Each getter returns the stored reference, so two reads give the same object and
            ' edits made through either one are shared.
            Return Me.m_CmmKomonsakiInfo
        End Get
        Set(ByVal Value As Fw.Data.CmmKomonsakiInfoData)
            ' A setter replaces the reference only; the instance built by the constructor is not
            ' disposed, and Dispose and FindDataSet act on the new one afterwards. Assigning
            ' Nothing makes Dispose throw NullReferenceException at this set and makes FindDataSet
            ' return Nothing for its id.
            Me.m_CmmKomonsakiInfo = Value
        End Set
    End Property

    ''' <summary> 財務基本情報 </summary>
    Public Property ZaiBasicInfo() As Fw.Data.ZaiBasicInfoData
        Get
            Return Me.m_ZaiBasicInfo
        End Get
        Set(ByVal Value As Fw.Data.ZaiBasicInfoData)
            Me.m_ZaiBasicInfo = Value
        End Set
    End Property

    ''' <summary> 財務科目体系 </summary>
    Public Property ZaiKamokuTaikei() As Fw.Data.ZaiKamokuTaikeiData
        Get
            Return Me.m_ZaiKamokuTaikei
        End Get
        Set(ByVal Value As Fw.Data.ZaiKamokuTaikeiData)
            Me.m_ZaiKamokuTaikei = Value
        End Set
    End Property

    ''' <summary> 財務科目体系内部ID（原本）(最大) </summary>
    Public Property MaxKamokuTaikeiNaibuID() As Integer
        Get
            ' Not derived here: this value and MaxKamokuTaikeiDispNo start at 0 and hold whatever
            ' maximum the producer stores. Neither Dispose nor FindDataSet reads them.
            Return Me.m_MaxKamokuTaikeiNaibuID
        End Get
        Set(ByVal Value As Integer)
            Me.m_MaxKamokuTaikeiNaibuID = Value
        End Set
    End Property

    ''' <summary> 表示順（原本）(最大) </summary>
    Public Property MaxKamokuTaikeiDispNo() As Integer
        Get
            Return Me.m_MaxKamokuTaikeiDispNo
        End Get
        Set(ByVal Value As Integer)
            Me.m_MaxKamokuTaikeiDispNo = Value
        End Set
    End Property

    ''' <summary> 使用中勘定科目件数(原本) </summary>
    Public Property UseKanjoKamokuCnt() As Integer
        Get
            Return Me.m_UseKanjoKamokuCnt
        End Get
        Set(ByVal Value As Integer)
            ' A plain count with no range check; negative values are stored as given.
            Me.m_UseKanjoKamokuCnt = Value
        End Set
    End Property

    ''' <summary> 財務勘定科目 </summary>
    Public Property ZaiKanjoKamoku() As Fw.Data.ZaiKanjoKamokuData
        Get
            Return Me.m_ZaiKanjoKamoku
        End Get
        Set(ByVal Value As Fw.Data.ZaiKanjoKamokuData)
            Me.m_ZaiKanjoKamoku = Value
        End Set
    End Property

    ''' <summary> 財務予想 </summary>
    Public Property ZaiYoso() As Fw.Data.ZaiYosoData
        Get
            Return Me.m_ZaiYoso
        End Get
        Set(ByVal Value As Fw.Data.ZaiYosoData)
            Me.m_ZaiYoso = Value
        End Set
    End Property

    ''' <summary> 財務合計科目 </summary>
    Public Property ZaiGokeiKamoku() As Fw.Data.ZaiGokeiKamokuData
        Get
            Return Me.m_ZaiGokeiKamoku
        End Get
        Set(ByVal Value As Fw.Data.ZaiGokeiKamokuData)
            Me.m_ZaiGokeiKamoku = Value
        End Set
    End Property

    ''' <summary> 財務帳票Order </summary>
    Public Property ZaiChohyoOrder() As Fw.Data.ZaiChohyoOrderData
        Get
            Return Me.m_ZaiChohyoOrder
        End Get
        Set(ByVal Value As Fw.Data.ZaiChohyoOrderData)
            Me.m_ZaiChohyoOrder = Value
        End Set
    End Property

    ''' <summary> 財務帳票引用科目 </summary>
    Public Property ZaiChohyoInyoKamoku() As Fw.Data.ZaiChohyoInyoKamokuData
        Get
            Return Me.m_ZaiChohyoInyoKamoku
        End Get
        Set(ByVal Value As Fw.Data.ZaiChohyoInyoKamokuData)
            Me.m_ZaiChohyoInyoKamoku = Value
        End Set
    End Property

    ''' <summary> 財務合計科目内訳 </summary>
    Public Property ZaiGokeiUchiwake() As Fw.Data.ZaiGokeiUchiwakeData
        Get
            Return Me.m_ZaiGokeiUchiwake
        End Get
        Set(ByVal Value As Fw.Data.ZaiGokeiUchiwakeData)
            Me.m_ZaiGokeiUchiwake = Value
        End Set
    End Property

    ''' <summary> 適用連想 </summary>
    Public Property ZaiTekiyoRenso() As Fw.Data.ZaiTekiyoRensoData
        Get
            Return Me.m_ZaiTekiyoRenso
        End Get
        Set(ByVal Value As Fw.Data.ZaiTekiyoRensoData)
            Me.m_ZaiTekiyoRenso = Value
        End Set
    End Property

    ''' <summary> 固定費率 </summary>
    Public Property ZaiKoteihiHiritsu() As Fw.Data.ZaiKoteihiHiritsuData
        Get
            Return Me.m_ZaiKoteihiHiritsu
        End Get
        Set(ByVal Value As Fw.Data.ZaiKoteihiHiritsuData)
            Me.m_ZaiKoteihiHiritsu = Value
        End Set
    End Property

    ''' <summary> 財務勘定科目（原本） </summary>
    Public Property ZaiKanjoKamokuGenpon() As Fw.Data.ZaiKanjoKamokuGenponData
        Get
            Return Me.m_ZaiKanjoKamokuGenpon
        End Get
        Set(ByVal Value As Fw.Data.ZaiKanjoKamokuGenponData)
            Me.m_ZaiKanjoKamokuGenpon = Value
        End Set
    End Property

    ''' <summary> 財務予想（原本） </summary>
    Public Property ZaiYosoGenpon() As Fw.Data.ZaiYosoGenponData
        Get
            ' The Genpon getters work like the working ones: nothing is created lazily, and the
            ' result is Nothing only if a setter put Nothing there.
            Return Me.m_ZaiYosoGenpon
        End Get
        Set(ByVal Value As Fw.Data.ZaiYosoGenponData)
            Me.m_ZaiYosoGenpon = Value
        End Set
    End Property

    ''' <summary> 財務合計科目（原本） </summary>
    Public Property ZaiGokeiKamokuGenpon() As Fw.Data.ZaiGokeiKamokuGenponData
        Get
            Return Me.m_ZaiGokeiKamokuGenpon
        End Get
        Set(ByVal Value As Fw.Data.ZaiGokeiKamokuGenponData)
            Me.m_ZaiGokeiKamokuGenpon = Value
        End Set
    End Property

    ''' <summary> 財務帳票Order（原本） </summary>
    Public Property ZaiChohyoOrderGenpon() As Fw.Data.ZaiChohyoOrderGenponData
        Get
            Return Me.m_ZaiChohyoOrderGenpon
        End Get
        Set(ByVal Value As Fw.Data.ZaiChohyoOrderGenponData)
            Me.m_ZaiChohyoOrderGenpon = Value
        End Set
    End Property

    ''' <summary> 財務帳票引用科目（原本） </summary>
    Public Property ZaiChohyoInyoKamokuGenpon() As Fw.Data.ZaiChohyoInyoKamokuGenponData
        Get
            Return Me.m_ZaiChohyoInyoKamokuGenpon
        End Get
        Set(ByVal Value As Fw.Data.ZaiChohyoInyoKamokuGenponData)
            Me.m_ZaiChohyoInyoKamokuGenpon = Value
        End Set
    End Property

    ''' <summary> 財務合計科目内訳（原本） </summary>
    Public Property ZaiGokeiUchiwakeGenpon() As Fw.Data.ZaiGokeiUchiwakeGenponData
        Get
            Return Me.m_ZaiGokeiUchiwakeGenpon
        End Get
        Set(ByVal Value As Fw.Data.ZaiGokeiUchiwakeGenponData)
            Me.m_ZaiGokeiUchiwakeGenpon = Value
        End Set
    End Property

    ''' <summary> 適用連想（原本） </summary>
    Public Property ZaiTekiyoRensoGenpon() As Fw.Data.ZaiTekiyoRensoGenponData
        Get
            Return Me.m_ZaiTekiyoRensoGenpon
        End Get
        Set(ByVal Value As Fw.Data.ZaiTekiyoRensoGenponData)
            Me.m_ZaiTekiyoRensoGenpon = Value
        End Set
    End Property

    ''' <summary> 固定費率（原本） </summary>
    Public Property ZaiKoteihiHiritsuGenpon() As Fw.Data.ZaiKoteihiHiritsuGenponData
        Get
            Return Me.m_ZaiKoteihiHiritsuGenpon
        End Get
        Set(ByVal Value As Fw.Data.ZaiKoteihiHiritsuGenponData)
            Me.m_ZaiKoteihiHiritsuGenpon = Value
        End Set
    End Property

    ''' <summary> [変更後] 登録後財務科目体系内部ID </summary>
    Public Property RegistAfterKamokuTaikeiNaibuID() As Integer
        Get
            ' The values stored after registration are set independently of the working sets and
            ' of ZaiKamokuTaikei; nothing in this class keeps them consistent with the rows in
            ' those sets.
            Return Me.m_RegistAfterKamokuTaikeiNaibuID
        End Get
        Set(ByVal Value As Integer)
            Me.m_RegistAfterKamokuTaikeiNaibuID = Value
        End Set
    End Property

    ''' <summary> [変更後] 登録後表示順 </summary>
    Public Property RegistAfterKamokuTaikeiDispNo() As Integer
        Get
            ' Stored as given; the display order is not compared with MaxKamokuTaikeiDispNo.
            Return Me.m_RegistAfterKamokuTaikeiDispNo
        End Get
        Set(ByVal Value As Integer)
            Me.m_RegistAfterKamokuTaikeiDispNo = Value
        End Set
    End Property

    ''' <summary>
    ''' [変更後] 登録後科目体系ＩＤ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property RegistAfterKamokuTaikeiID() As Integer
        Get
            Return Me.m_RegistAfterKamokuTaikeiID
        End Get
        Set(ByVal Value As Integer)
            ' As with the other integer ids, a reader sees 0 if no producer has assigned a value.
            Me.m_RegistAfterKamokuTaikeiID = Value
        End Set
    End Property

    ''' <summary>
    ''' [変更後] 登録後科目体系サブID
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property RegistAfterKamokuTaikeiSubID() As Integer
        Get
            Return Me.m_RegistAfterKamokuTaikeiSubID
        End Get
        Set(ByVal Value As Integer)
            Me.m_RegistAfterKamokuTaikeiSubID = Value
        End Set
    End Property

    ''' <summary> [変更後] 登録後業種区分 </summary>
    Public Property RegistAfterGyoshuKbn() As String
        Get
            Return Me.m_RegistAfterGyoshuKbn
        End Get
        Set(ByVal Value As String)
            ' The only String among the scalar values; it starts as Nothing and is stored without
            ' any length or format check.
            Me.m_RegistAfterGyoshuKbn = Value
        End Set
    End Property

#End Region

#Region "メソッド"

    ''' <summary>
    ''' Disposes the 19 sets in the same order the constructor builds them, working sets first and
    ''' then the Genpon sets. The integer and string values need no release. A set replaced by
    ''' Nothing stops the sequence with NullReferenceException and leaves the sets after it
    ''' undisposed.
    ''' </summary>
    Public Overloads Sub Dispose()
        ' Client info is released first, so if it was replaced by Nothing, no other set is
        ' disposed.
        Me.m_CmmKomonsakiInfo.Dispose()
        Me.m_ZaiBasicInfo.Dispose()
        Me.m_ZaiKamokuTaikei.Dispose()
        Me.m_ZaiKanjoKamoku.Dispose()
        Me.m_ZaiYoso.Dispose()
        Me.m_ZaiGokeiKamoku.Dispose()
        Me.m_ZaiChohyoOrder.Dispose()
        Me.m_ZaiChohyoInyoKamoku.Dispose()
        Me.m_ZaiGokeiUchiwake.Dispose()
        Me.m_ZaiTekiyoRenso.Dispose()
        Me.m_ZaiKoteihiHiritsu.Dispose()
        ' The Genpon sets follow, in the same order as the working sets above.
        Me.m_ZaiKanjoKamokuGenpon.Dispose()
        Me.m_ZaiYosoGenpon.Dispose()
        Me.m_ZaiGokeiKamokuGenpon.Dispose()
        Me.m_ZaiChohyoOrderGenpon.Dispose()
        Me.m_ZaiChohyoInyoKamokuGenpon.Dispose()
        Me.m_ZaiGokeiUchiwakeGenpon.Dispose()
        Me.m_ZaiTekiyoRensoGenpon.Dispose()
        ' The fields are not cleared afterwards, so the getters and FindDataSet still return the
        ' disposed instances.
        Me.m_ZaiKoteihiHiritsuGenpon.Dispose()
    End Sub

    ''' <summary>
    ''' Maps a type name string to the field of that type, so generic code can reach a set by name.
    ''' The id must equal the class name: FindDataSet("ZaiYosoGenponData") returns the current
    ''' ZaiYosoGenpon instance, while "ZaiYosoGenpon" without the Data suffix matches nothing. The
    ''' reference itself is returned, so rows added through it appear in the matching property.
    ''' </summary>
    Public Function FindDataSet(ByVal TypeDataSetId As String) As DataSet
        ' Any id not listed leaves the Select Case without reaching a Return, so the function
        ' returns Nothing. Callers must check for Nothing rather than expect an exception.
        Select Case TypeDataSetId
            ' Each case returns whatever the field holds now, which is the constructor's instance
            ' unless a setter replaced it.
            Case "CmmKomonsakiInfoData"
                Return Me.m_CmmKomonsakiInfo
            Case "ZaiBasicInfoData"
                Return Me.m_ZaiBasicInfo
            Case "ZaiKamokuTaikeiData"
                Return Me.m_ZaiKamokuTaikei
            Case "ZaiKanjoKamokuData"
                Return Me.m_ZaiKanjoKamoku
            Case "ZaiYosoData"
                Return Me.m_ZaiYoso
            Case "ZaiGokeiKamokuData"
                Return Me.m_ZaiGokeiKamoku
            Case "ZaiChohyoOrderData"
                Return Me.m_ZaiChohyoOrder
            Case "ZaiChohyoInyoKamokuData"
                Return Me.m_ZaiChohyoInyoKamoku
            Case "ZaiGokeiUchiwakeData"
                Return Me.m_ZaiGokeiUchiwake
            Case "ZaiTekiyoRensoData"
                Return Me.m_ZaiTekiyoRenso
            Case "ZaiKoteihiHiritsuData"
                Return Me.m_ZaiKoteihiHiritsu
            ' The Genpon ids begin here; each one is the working id with Genpon placed before the
            ' Data suffix.
            Case "ZaiKanjoKamokuGenponData"
                Return Me.m_ZaiKanjoKamokuGenpon
            Case "ZaiYosoGenponData"
                Return Me.m_ZaiYosoGenpon
            Case "ZaiGokeiKamokuGenponData"
                Return Me.m_ZaiGokeiKamokuGenpon
            Case "ZaiChohyoOrderGenponData"
                Return Me.m_ZaiChohyoOrderGenpon
            Case "ZaiChohyoInyoKamokuGenponData"
                Return Me.m_ZaiChohyoInyoKamokuGenpon
            Case "ZaiGokeiUchiwakeGenponData"
                Return Me.m_ZaiGokeiUchiwakeGenpon
            Case "ZaiTekiyoRensoGenponData"
                Return Me.m_ZaiTekiyoRensoGenpon
            ' The 19 cases cover the same 19 sets that are built in the constructor and disposed
            ' in Dispose. A new set needs an entry in all three places to be reachable and
            ' released.
            Case "ZaiKoteihiHiritsuGenponData"
                Return Me.m_ZaiKoteihiHiritsuGenpon
        End Select
    End Function

#End Region

End Class
