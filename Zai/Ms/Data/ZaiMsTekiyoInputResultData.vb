' Collects client, basic financial, associative description, description key, key detail,
' description code, category name and tax rate datasets, together with what an update changed,
' into one result object. The constructor creates each of those eight datasets empty; the early
' consumption-tax and invoice exception properties are not created and read Nothing until set. The
' change-tracking members start as two empty lists, a False flag and an empty key dataset, so
' callers can record updates straight away. This class defines no Dispose, so it never releases
' the datasets it holds.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
'''   ZaiMsTekiyoInputResultData クラス
''' </summary>
Public Class ZaiMsTekiyoInputResultData
    Inherits ResultData

#Region "メンバー変数"

    Private m_CmmKomonsakiInfoData As CmmKomonsakiInfoData
    Private m_ZaiBasicInfoData As ZaiBasicInfoData
    Private m_ZaiTekiyoRensoData As ZaiTekiyoRensoData
    Private m_ZaiTekiyoKeyData As ZaiTekiyoKeyData
    Private m_ZaiTekiyoKeyMeisaiData As ZaiTekiyoKeyMeisaiData
    Private m_ZaiTekiyoCodeData As ZaiTekiyoCodeData
    Private m_ZaiKbnNameInfoData As ZaiKbnNameInfoData
    Private m_ZaiZeiritsuData As ZaiZeiritsuData
    ''' <summary>
    ''' Both lists are untyped ArrayLists, so items are stored as Object and a reader must cast them
    ''' back; the getters return these same instances, so Add calls through them change this object.
    ''' </summary>
    Private m_UpdateKamokuNaibuID As ArrayList = New ArrayList
    Private m_UpdateTekiyoCodeData As ArrayList = New ArrayList
    ''' <summary>
    ''' A Boolean field, so it reads False until a caller marks the key data as updated.
    ''' </summary>
    Private m_UpdateTekiyoKeyData As Boolean
    ''' <summary>
    ''' Typed as ZaiTekiyoKeyData, the same type as the ZaiTekiyoKeyData property rather than
    ''' ZaiTekiyoKeyMeisaiData; it starts as an empty instance separate from m_ZaiTekiyoKeyData.
    ''' </summary>
    Private m_UpdateTekiyoKeyMeisaiData As ZaiTekiyoKeyData = New ZaiTekiyoKeyData

#End Region

#Region "コンストラクタ"

    ''' <summary>
    '''   コンストラクタ
    ''' </summary>
    Public Sub New()
        ' Each of the eight datasets gets its own new instance, so the properties never share an
        ' object unless a setter makes them.
        Me.m_CmmKomonsakiInfoData = New CmmKomonsakiInfoData
        Me.m_ZaiBasicInfoData = New ZaiBasicInfoData
        Me.m_ZaiTekiyoRensoData = New ZaiTekiyoRensoData
        Me.m_ZaiTekiyoKeyData = New ZaiTekiyoKeyData
        Me.m_ZaiTekiyoKeyMeisaiData = New ZaiTekiyoKeyMeisaiData
        Me.m_ZaiTekiyoCodeData = New ZaiTekiyoCodeData
        Me.m_ZaiKbnNameInfoData = New ZaiKbnNameInfoData
        Me.m_ZaiZeiritsuData = New ZaiZeiritsuData
    End Sub

#End Region

#Region "プロパティ"
    ''' <summary>
    '''   顧問先データ
    ''' </summary>
    Public Property CmmKomonsakiInfoData() As CmmKomonsakiInfoData
        Get
            Return Me.m_CmmKomonsakiInfoData
        End Get
        Set(ByVal Value As CmmKomonsakiInfoData)
            Me.m_CmmKomonsakiInfoData = Value
        End Set
    End Property

    ''' <summary>
    ''' An auto-property the constructor does not touch, so it is Nothing until assigned.
    ''' </summary>
    Public Property CmmKomonsakiEarlyShohizeiInfoData As CmmKomonsakiEarlyShohizeiInfoData

    ''' <summary>
    '''   財務基本情報データ
    ''' </summary>
    Public Property ZaiBasicInfoData() As ZaiBasicInfoData
        Get
            Return Me.m_ZaiBasicInfoData
        End Get
        Set(ByVal Value As ZaiBasicInfoData)
            Me.m_ZaiBasicInfoData = Value
        End Set
    End Property

    ''' <summary>
    '''   連想摘要データ
    ''' </summary>
    Public Property ZaiTekiyoRensoData() As ZaiTekiyoRensoData
        Get
            Return Me.m_ZaiTekiyoRensoData
        End Get
        Set(ByVal Value As ZaiTekiyoRensoData)
            Me.m_ZaiTekiyoRensoData = Value
        End Set
    End Property

    ''' <summary>
    '''   摘要キーデータ
    ''' </summary>
    Public Property ZaiTekiyoKeyData() As ZaiTekiyoKeyData
        Get
            Return Me.m_ZaiTekiyoKeyData
        End Get
        Set(ByVal Value As ZaiTekiyoKeyData)
            Me.m_ZaiTekiyoKeyData = Value
        End Set
    End Property

    ''' <summary>
    '''   摘要キーデータ【明細】
    ''' </summary>
    Public Property ZaiTekiyoKeyMeisaiData() As ZaiTekiyoKeyMeisaiData
        Get
            Return Me.m_ZaiTekiyoKeyMeisaiData
        End Get
        Set(ByVal Value As ZaiTekiyoKeyMeisaiData)
            Me.m_ZaiTekiyoKeyMeisaiData = Value
        End Set
    End Property

    ''' <summary>
    '''   摘要コードデータ
    ''' </summary>
    Public Property ZaiTekiyoCodeData() As ZaiTekiyoCodeData
        Get
            Return Me.m_ZaiTekiyoCodeData
        End Get
        Set(ByVal Value As ZaiTekiyoCodeData)
            Me.m_ZaiTekiyoCodeData = Value
        End Set
    End Property

    ''' <summary>
    '''   名称を求めるデータ
    ''' </summary>
    Public Property ZaiKbnNameInfoData() As ZaiKbnNameInfoData
        Get
            Return Me.m_ZaiKbnNameInfoData
        End Get
        Set(ByVal Value As ZaiKbnNameInfoData)
            Me.m_ZaiKbnNameInfoData = Value
        End Set
    End Property

    ''' <summary>
    '''   税率データ
    ''' </summary>
    Public Property ZaiZeiritsuData() As ZaiZeiritsuData
        Get
            Return Me.m_ZaiZeiritsuData
        End Get
        Set(ByVal Value As ZaiZeiritsuData)
            Me.m_ZaiZeiritsuData = Value
        End Set
    End Property

    ''' <summary>
    ''' Like the early consumption-tax property, left Nothing by the constructor.
    ''' </summary>
    Public Property InvoiceTokureiInfoData As ZaiInvoiceTokureiInfoData

    ''' <summary>
    '''   更新した科目内部IDを返す
    ''' </summary>
    Public Property UpdateKamokuNaibuID() As ArrayList
        Get
            Return Me.m_UpdateKamokuNaibuID
        End Get
        Set(ByVal Value As ArrayList)
            ' Assigning Nothing here would make later Add calls through the getter fail, since the
            ' getter returns the field as it is.
            Me.m_UpdateKamokuNaibuID = Value
        End Set
    End Property

    ''' <summary>
    '''   更新した摘要コードデータを返す
    ''' </summary>
    Public Property UpdateTekiyoCodeData() As ArrayList
        Get
            Return Me.m_UpdateTekiyoCodeData
        End Get
        Set(ByVal Value As ArrayList)
            Me.m_UpdateTekiyoCodeData = Value
        End Set
    End Property

    ''' <summary>
    '''   更新した摘要キーデータを返す
    ''' </summary>
    Public Property UpdateTekiyoKeyData() As Boolean
        Get
            Return Me.m_UpdateTekiyoKeyData
        End Get
        Set(ByVal Value As Boolean)
            Me.m_UpdateTekiyoKeyData = Value
        End Set
    End Property

    ''' <summary>
    '''   更新する摘要キーデータを返す（明細用）
    ''' </summary>
    Public Property UpdateTekiyoKeyMeisaiData() As ZaiTekiyoKeyData
        Get
            Return Me.m_UpdateTekiyoKeyMeisaiData
        End Get
        Set(ByVal Value As ZaiTekiyoKeyData)
            ' The setter replaces the instance created with the field, so a caller still holding
            ' the old one no longer sees it through this property.
            Me.m_UpdateTekiyoKeyMeisaiData = Value
        End Set
    End Property

#End Region

End Class
