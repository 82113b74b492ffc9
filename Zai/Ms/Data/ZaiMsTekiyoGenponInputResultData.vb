' Holds master-copy data for associative descriptions, tax categories, category names and tax
' rates, plus a list of updated account IDs and an account-system ID, as one result object. The
' constructor creates the four datasets empty and the list starts empty, so callers can fill them
' without null checks. The invoice exception property and the ID stay unset until assigned. Each
' property reads and writes its backing field directly, so a setter replaces the instance the
' getter returns.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
'''   ZaiMsTekiyoGenponInputResultData クラス
''' </summary>
Public Class ZaiMsTekiyoGenponInputResultData
    Inherits ResultData

#Region "メンバー変数"

    Private m_ZaiTekiyoRensoGenponData As ZaiTekiyoRensoGenponData
    Private m_ZaiKazeiKbnGenponData As ZaiKazeiKbnGenponData
    Private m_ZaiKbnNameInfoData As ZaiKbnNameInfoData
    Private m_ZaiZeiritsuData As ZaiZeiritsuData
    ''' <summary>
    ''' Created up front so callers can Add updated IDs at once; the getter hands out this same
    ''' list, so additions through it change this object's contents.
    ''' </summary>
    Private m_UpdateKamokuNaibuID As ArrayList = New ArrayList

    '変更更新用科目体系内部ID
    Private m_kamokuTaikeiNaibuID As Integer

    '科目体系表示順序
    Private m_kamokuTaikeiDisplayNumber As Integer

    '科目体系名称
    Private m_kamokuTaikeiName As String

#End Region

#Region "コンストラクタ"

    ''' <summary>
    '''   コンストラクタ
    ''' </summary>
    Public Sub New()

        ' These four datasets exist from construction, so their getters return a usable object
        ' unless a setter later assigns Nothing.
        Me.m_ZaiTekiyoRensoGenponData = New ZaiTekiyoRensoGenponData
        Me.m_ZaiKazeiKbnGenponData = New ZaiKazeiKbnGenponData
        Me.m_ZaiKbnNameInfoData = New ZaiKbnNameInfoData
        Me.m_ZaiZeiritsuData = New ZaiZeiritsuData

    End Sub

#End Region

#Region "プロパティ"
    ''' <summary>
    '''   連想摘要原本データ
    ''' </summary>
    Public Property TekiyoRensoGenponData() As ZaiTekiyoRensoGenponData
        Get
            Return Me.m_ZaiTekiyoRensoGenponData
        End Get
        Set(ByVal Value As ZaiTekiyoRensoGenponData)
            Me.m_ZaiTekiyoRensoGenponData = Value
        End Set
    End Property

    ''' <summary>
    '''   課税区分原本データ
    ''' </summary>
    Public Property KazeiKbnGenponData() As ZaiKazeiKbnGenponData
        Get
            Return Me.m_ZaiKazeiKbnGenponData
        End Get
        Set(ByVal Value As ZaiKazeiKbnGenponData)
            Me.m_ZaiKazeiKbnGenponData = Value
        End Set
    End Property

    ''' <summary>
    '''   名称を求めるデータ
    ''' </summary>
    Public Property KbnNameInfoData() As ZaiKbnNameInfoData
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
    Public Property ZeiritsuData() As ZaiZeiritsuData
        Get
            Return Me.m_ZaiZeiritsuData
        End Get
        Set(ByVal Value As ZaiZeiritsuData)
            Me.m_ZaiZeiritsuData = Value
        End Set
    End Property

    ''' <summary>
    ''' Not created by the constructor, so it reads Nothing until a caller assigns it.
    ''' </summary>
    Public Property InvoiceTokureiInfoData As ZaiInvoiceTokureiInfoData

    '更新した科目内部IDを返す
    Public Property UpdateKamokuNaibuID() As ArrayList
        Get
            Return Me.m_UpdateKamokuNaibuID
        End Get
        Set(ByVal Value As ArrayList)
            Me.m_UpdateKamokuNaibuID = Value
        End Set
    End Property

    ''' <summary>
    ''' Reads 0 until a caller sets it.
    ''' </summary>
    Public Property KamokuTaikeiNaibuID() As Integer
        Get
            Return m_kamokuTaikeiNaibuID
        End Get
        Set(ByVal value As Integer)
            m_kamokuTaikeiNaibuID = value
        End Set
    End Property

#End Region

End Class
