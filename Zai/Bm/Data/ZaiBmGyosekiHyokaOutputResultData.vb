' Carries the parameters and results of a department performance evaluation output between layers
' as ResultData objects. ZaiBmGyosekiHyokaInputData holds the selection conditions: a period kind,
' a month range, closing-entry and display-amount options, an allocation-amount switch, a
' department kind, a department code range, and parent and child levels.
' ZaiBmGyosekiHyokaOutputResultData holds what comes back: an output-exists flag, a report style
' object, a header array, a detail array and a stored array size. Both classes are plain property
' bags whose accessors read and write their backing fields directly, with no checks and no derived
' values.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data


''' <summary>
''' Every setter stores its value as given, so no range is enforced here. For example, TsukisuFrom
''' 12 with TsukisuTo 3, or a FromBumonCode that sorts after ToBumonCode, is kept unchanged, and
''' ordering and bounds must be checked by whoever fills or reads this object. Until set, the
''' Integer fields read 0, HaifuGakuSettei reads False, and both department codes read Nothing.
''' </summary>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiBmGyosekiHyokaInputData
    Inherits ResultData

#Region "フィールド"

    ''' <summary>
    ''' 期区分
    ''' </summary>
    Private m_KiKbn As Integer
    ''' <summary>
    ''' 月数From
    ''' </summary>
    Private m_TsukisuFrom As Integer
    ''' <summary>
    ''' 月数To
    ''' </summary>
    Private m_TsukisuTo As Integer
    ''' <summary>
    ''' 決算仕訳
    ''' </summary>
    Private m_KessanShiwake As Integer
    ''' <summary>
    ''' 表示金額
    ''' </summary>
    Private m_HyojiKingaku As Integer

    ''' <summary>
    ''' 配賦額設定
    ''' </summary>
    Private m_HaifuGakuSettei As Boolean
    ''' <summary>
    ''' 部門区分
    ''' </summary>
    Private m_BumonKbn As Integer
    ''' <summary>
    ''' 部門コードFrom
    ''' </summary>
    Private m_FromBumonCode As String
    ''' <summary>
    ''' 部門コードTo
    ''' </summary>
    Private m_ToBumonCode As String
    ''' <summary>
    ''' 親部門レベル
    ''' </summary>
    Private m_OyaBumonLevel As Integer
    ''' <summary>
    ''' 子部門レベル
    ''' </summary>
    Private m_KoBumonLevel As Integer

#End Region

#Region "プロパティー"
    ''' <summary>
    ''' 期区分
    ''' </summary>
    Public Property KiKbn As Integer
        Get
            Return Me.m_KiKbn
        End Get
        Set(ByVal Value As Integer)
            Me.m_KiKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 月数From
    ''' </summary>
    Public Property TsukisuFrom As Integer
        Get
            Return Me.m_TsukisuFrom
        End Get
        Set(ByVal Value As Integer)
            Me.m_TsukisuFrom = Value
        End Set
    End Property

    ''' <summary>
    ''' 月数To
    ''' </summary>
    Public Property TsukisuTo As Integer
        Get
            Return Me.m_TsukisuTo
        End Get
        Set(ByVal Value As Integer)
            Me.m_TsukisuTo = Value
        End Set
    End Property

    ''' <summary>
    ''' 決算仕訳
    ''' </summary>
    Public Property KessanShiwake As Integer
        Get
            Return Me.m_KessanShiwake
        End Get
        Set(ByVal Value As Integer)
            Me.m_KessanShiwake = Value
        End Set
    End Property

    ''' <summary>
    ''' 表示金額
    ''' </summary>
    Public Property HyojiKingaku As Integer
        Get
            Return Me.m_HyojiKingaku
        End Get
        Set(ByVal Value As Integer)
            Me.m_HyojiKingaku = Value
        End Set
    End Property

    ''' <summary>
    ''' 配賦額設定
    ''' </summary>
    Public Property HaifuGakuSettei As Boolean
        Get
            Return Me.m_HaifuGakuSettei
        End Get
        Set(ByVal Value As Boolean)
            Me.m_HaifuGakuSettei = Value
        End Set
    End Property

    ''' <summary>
    ''' 部門区分
    ''' </summary>
    Public Property BumonKbn As Integer
        Get
            Return Me.m_BumonKbn
        End Get
        Set(ByVal Value As Integer)
            Me.m_BumonKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 部門コードFrom
    ''' </summary>
    Public Property FromBumonCode As String
        Get
            Return Me.m_FromBumonCode
        End Get
        Set(ByVal Value As String)
            Me.m_FromBumonCode = Value
        End Set
    End Property

    ''' <summary>
    ''' 部門コードTo
    ''' </summary>
    Public Property ToBumonCode As String
        Get
            Return Me.m_ToBumonCode
        End Get
        Set(ByVal Value As String)
            Me.m_ToBumonCode = Value
        End Set
    End Property

    ''' <summary>
    ''' 親部門レベル
    ''' </summary>
    Public Property OyaBumonLevel As Integer
        Get
            Return Me.m_OyaBumonLevel
        End Get
        Set(ByVal Value As Integer)
            ' OyaBumonLevel and KoBumonLevel are independent Integers, and no relation between the
            ' two levels is kept here.
            Me.m_OyaBumonLevel = Value
        End Set
    End Property

    ''' <summary>
    ''' 子部門レベル
    ''' </summary>
    Public Property KoBumonLevel As Integer
        Get
            Return Me.m_KoBumonLevel
        End Get
        Set(ByVal Value As Integer)
            Me.m_KoBumonLevel = Value
        End Set
    End Property


#End Region

End Class

''' <summary>
''' OutputDataFlg starts False, so a fresh instance reports no output data until a caller sets it.
''' </summary>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiBmGyosekiHyokaOutputResultData
    Inherits ResultData

#Region "フィールド"
    Private m_OutputDataFlg As Boolean
    ''' <summary>
    ''' This object is created with New when the instance is constructed, so OutputStyleDs is not
    ''' Nothing unless a caller assigns Nothing through the setter.
    ''' </summary>
    Private m_OutputStyleDs As New ZaiOutputStyleData

    ''' <summary>
    ''' 部門別配賦額アウトプットMeisaiDs
    '''　(ヘッダ）
    ''' </summary>
    Private m_GyosekiHyokaOutputHeaderDs() As CZaiBumonGyosekiHyokaOutputHeaderData
    ''' <summary>
    ''' 部門別配賦額アウトプットMeisaiDs
    '''　配列(親部門だけ）
    ''' </summary>
    Private m_GyosekiHyokaOutputMeisaiDs() As CZaiBumonGyosekiHyokaOutputMeisaiData
    ''' <summary>
    ''' 配列の大きさ
    ''' </summary>
    Private m_HairetsuNumber As Integer

#End Region

#Region "プロパティー"
    ''' <summary>
    ''' 出力対象データの有無
    ''' </summary>
    Public Property OutputDataFlg As Boolean
        Get
            Return m_OutputDataFlg
        End Get
        Set(ByVal Value As Boolean)
            m_OutputDataFlg = Value
        End Set
    End Property

    ''' <summary>
    ''' 帳票出力共通クラスのインスタンス
    ''' </summary>
    Public Property OutputStyleDs() As ZaiOutputStyleData
        Get
            Return m_OutputStyleDs
        End Get
        Set(ByVal Value As ZaiOutputStyleData)
            m_OutputStyleDs = Value
        End Set
    End Property

    ''' <summary>
    ''' 部門別配賦額アウトプットMeisaiDs
    '''　(ヘッダ）
    ''' </summary>
    Public Property GyosekiHyokaOutputHeaderDs() As CZaiBumonGyosekiHyokaOutputHeaderData()
        Get
            Return m_GyosekiHyokaOutputHeaderDs
        End Get
        Set(ByVal value As CZaiBumonGyosekiHyokaOutputHeaderData())
            ' Only the array reference is stored and the array is not copied, so later changes the
            ' caller makes to its elements show through this property.
            m_GyosekiHyokaOutputHeaderDs = value
        End Set
    End Property

    ''' <summary>
    ''' 部門別配賦額アウトプットMeisaiDs
    '''　配列(親部門だけ）
    ''' </summary>
    Public Property GyosekiHyokaOutputMeisaiDs() As CZaiBumonGyosekiHyokaOutputMeisaiData()
        Get
            Return m_GyosekiHyokaOutputMeisaiDs
        End Get
        Set(ByVal value As CZaiBumonGyosekiHyokaOutputMeisaiData())
            ' The detail array is held the same way as the header array, by reference, and it
            ' reads Nothing until it is assigned.
            m_GyosekiHyokaOutputMeisaiDs = value
        End Set
    End Property

    ''' <summary>
    ''' 配列の大きさ
    ''' </summary>
    Public Property HairetsuNumber() As Integer
        Get
            Return m_HairetsuNumber
        End Get
        Set(ByVal value As Integer)
            ' HairetsuNumber is stored on its own and is not recomputed from either array. It
            ' changes only when set here and can differ from the Length of the header or detail
            ' array, so code that loops by it must keep it matched to the arrays it assigns.
            m_HairetsuNumber = value
        End Set
    End Property


#End Region

End Class
