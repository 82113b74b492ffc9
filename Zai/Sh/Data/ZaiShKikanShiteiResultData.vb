' Holds the data the consumption tax period selection step works with: client info, basic info,
' processing category, the transitional ratio data and invoice info. These five are created when
' the object is built. The previous and prior-period tax data starts as Nothing and exists only
' once a caller assigns it. Dispose releases the five unconditionally and the optional one only
' when present, then clears it.
Imports System.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports System.Xml.Serialization
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 消費税対象期間指定の入力データを保持するクラス
''' </summary>
''' <remarks>
''' </remarks>
Public Class ZaiShKikanShiteiResultData
    Inherits ResultData

    ''' <summary>
    ''' 顧問先情報データを保持します
    ''' </summary>
    ''' <remarks></remarks>
    Private m_CmmKomonsakiInfo As New CmmKomonsakiInfoData

    ''' <summary>
    ''' Created eagerly like the neighbouring fields, so ZaiBasicInfo reads as an empty instance
    ''' rather than Nothing until it is replaced.
    ''' </summary>
    Private m_ZaiBasicInfo As New ZaiBasicInfoData

    ''' <summary>
    ''' 税理士等処理区分情報
    ''' </summary>
    Private m_CmmKomonsakiShoriKbn As New CmmKomonsakiShoriKbnData
    ''' <summary>
    ''' 消費税顧問先別経過措置対象課税取引割合の情報 
    ''' </summary>
    Private m_CmmKomonsakiEarlyShohizeiInfo As New CmmKomonsakiEarlyShohizeiInfoData

    Private m_CmmKomonsakiInvoiceInfo As New CmmKomonsakiInvoiceInfoData

    ''' <summary>
    ''' Starts as Nothing and is reachable only through the private ShzBaseData property.
    ''' </summary>
    Private _ShzBaseData As DataSet = Nothing

    ''' <summary>
    ''' 消費税顧問先損益継承Serviceのデータを保持します
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private _ZenkiZenzenkiShohizeigakuData As ZaiZenkiZenzenkiShohizeigakuData

    Private Property ShzBaseData() As DataSet
        Get
            Return _ShzBaseData
        End Get
        Set(ByVal value As DataSet)
            _ShzBaseData = value
        End Set
    End Property

    ''' <summary>
    ''' 顧問先情報データを取得または設定します
    ''' </summary>
    ''' <remarks></remarks>
    Public Property CmmKomonsakiInfo() As CmmKomonsakiInfoData
        Get
            Return m_CmmKomonsakiInfo
        End Get
        Set(ByVal value As CmmKomonsakiInfoData)
            m_CmmKomonsakiInfo = value
        End Set
    End Property

    Public Property ZaiBasicInfo() As ZaiBasicInfoData
        Get
            Return m_ZaiBasicInfo
        End Get
        Set(ByVal value As ZaiBasicInfoData)
            m_ZaiBasicInfo = value
        End Set
    End Property
    ''' <summary>
    ''' 税理士等処理区分情報
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property CmmKomonsakiShoriKbn() As CmmKomonsakiShoriKbnData
        Get
            Return m_CmmKomonsakiShoriKbn
        End Get
        Set(ByVal value As CmmKomonsakiShoriKbnData)
            m_CmmKomonsakiShoriKbn = value
        End Set
    End Property
    ''' <summary>
    ''' 消費税顧問先別経過措置対象課税取引割合の情報 
    ''' </summary>
    ''' <value></value>
    ''' <returns>
    ''' 消費税顧問先別経過措置対象課税取引割合の情報 
    ''' </returns>
    ''' <remarks></remarks>
    Public Property CmmKomonsakiEarlyShohizeiInfo() As CmmKomonsakiEarlyShohizeiInfoData
        Get
            Return m_CmmKomonsakiEarlyShohizeiInfo
        End Get
        Set(ByVal value As CmmKomonsakiEarlyShohizeiInfoData)
            m_CmmKomonsakiEarlyShohizeiInfo = value
        End Set
    End Property
    ''' <summary>
    ''' 消費税顧問先インボイス情報の情報 
    ''' </summary>
    ''' <returns>
    ''' 消費税顧問先インボイス情報の情報
    ''' </returns>
    ''' <remarks></remarks>
    Public Property CmmKomonsakiInvoiceInfo() As CmmKomonsakiInvoiceInfoData
        Get
            Return m_CmmKomonsakiInvoiceInfo
        End Get
        Set(ByVal value As CmmKomonsakiInvoiceInfoData)
            m_CmmKomonsakiInvoiceInfo = value
        End Set
    End Property

    ''' <summary>
    ''' 消費税継承データ(半製品)を取得します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Public Property ZenkiZenzenkiShohizeigakuData() As ZaiZenkiZenzenkiShohizeigakuData
        Get
            ' Can return Nothing, since the backing field has no initializer, so callers must test
            ' it before reading.
            Return _ZenkiZenzenkiShohizeigakuData
        End Get
        Set(ByVal value As ZaiZenkiZenzenkiShohizeigakuData)
            _ZenkiZenzenkiShohizeigakuData = value
        End Set
    End Property

    ''' <summary>
    ''' 開放処理を行います。
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Public Sub Dispose()

        Me.m_CmmKomonsakiInfo.Dispose()
        Me.m_ZaiBasicInfo.Dispose()
        Me.m_CmmKomonsakiShoriKbn.Dispose()
        ' These two lines reach the objects through the public properties rather than the fields.
        ' That gives the same instances, so a Nothing assigned through either setter makes this
        ' throw.
        Me.CmmKomonsakiEarlyShohizeiInfo.Dispose()
        Me.CmmKomonsakiInvoiceInfo.Dispose()

        ' 消費税継承データ(半製品)
        If Me.ZenkiZenzenkiShohizeigakuData IsNot Nothing Then

            ' Guarded because this object exists only when a caller has assigned it, unlike the
            ' five created at construction.
            Me.ZenkiZenzenkiShohizeigakuData.Dispose()
        End If
        ' Clearing the reference makes a repeated Dispose skip this object. The five eager fields
        ' are not reset, so a second call disposes them again.
        Me.ZenkiZenzenkiShohizeigakuData = Nothing
    End Sub

End Class
