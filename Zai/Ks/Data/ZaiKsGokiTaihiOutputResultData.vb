Imports System.Xml.Serialization
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 合計対比表 （売上カスタマイズ）  出力レスポンスクラス
''' </summary>
''' <remarks></remarks>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.0.0")> _
Public Class ZaiKsGokiTaihiOutputResultData
    Inherits Framework.Data.ResultData

    Public Sub New()
        ' The base constructor runs first, and then the flag is set.
        MyBase.New()
        ' A new result reports no output data until a service sets OutputDataFlg to True.
        m_OutputDataFlg = False
    End Sub

    ''' <summary>
    ''' 出力データ有無フラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private m_OutputDataFlg As Boolean
    ''' <summary>
    ''' 出力データ有無フラグプロパティ
    ''' </summary>
    ''' <value>Boolean</value>
    ''' <returns>出力データ有無フラグ</returns>
    ''' <remarks></remarks>
    Public Property OutputDataFlg() As Boolean
        Get
            Return Me.m_OutputDataFlg
        End Get
        Set(ByVal Value As Boolean)
            Me.m_OutputDataFlg = Value
        End Set
    End Property

    ''' <summary>
    '''　出力スタイル
    ''' </summary>
    ''' <remarks></remarks>
    Private m_OutputStyle As ZaiOutputStyleData
    ''' <summary>
    ''' 帳票の改行スタイル設定情報プロパティ
    ''' </summary>
    ''' <value>ZaiOutputStyleDataクラス</value>
    ''' <returns>ZaiOutputStyleDataクラス</returns>
    ''' <remarks></remarks>
    Public Property OutputStyleDs() As ZaiOutputStyleData
        Get
            ' This backs OutputStyleDs even though the field is named m_OutputStyle. It starts
            ' as Nothing, unlike ZaiKsInputResultData, which creates its style object up
            ' front.
            Return Me.m_OutputStyle
        End Get
        Set(ByVal Value As ZaiOutputStyleData)
            Me.m_OutputStyle = Value
        End Set
    End Property

    ''' <summary>
    ''' 帳票番号
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ChohyoNumber As Integer
    ''' <summary>
    ''' 帳票番号プロパティ
    ''' </summary>
    ''' <value>Integer</value>
    ''' <returns>帳票番号</returns>
    ''' <remarks></remarks>
    Public Property ChohyoNumber() As Integer
        Get
            ' This reads 0 when no report number has been assigned.
            Return Me.m_ChohyoNumber
        End Get
        Set(ByVal Value As Integer)
            Me.m_ChohyoNumber = Value
        End Set
    End Property

    ''' <summary>
    ''' ヘッダーデータ
    ''' </summary>
    ''' <remarks></remarks>
    Private m_GokitaihiHeaderDs As Zai.Fw2.Data.CZaiGokiTaihiHeaderData
    ''' <summary>
    ''' ヘッダーデータプロパティ
    ''' </summary>
    ''' <value>GokiTaihiHeaderDs クラスオブジェクト</value>
    ''' <returns>GokiTaihiHeaderDs</returns>
    ''' <remarks></remarks>
    Public Property GokiTaihiHeaderDs() As Zai.Fw2.Data.CZaiGokiTaihiHeaderData
        Get
            Return Me.m_GokitaihiHeaderDs
        End Get
        Set(ByVal Value As Zai.Fw2.Data.CZaiGokiTaihiHeaderData)
            ' Header and detail data are stored separately and both start as Nothing. Setting
            ' one leaves the other unset.
            Me.m_GokitaihiHeaderDs = Value
        End Set
    End Property

    ''' <summary>
    ''' 明細データクラス
    ''' </summary>
    ''' <remarks></remarks>
    Private m_GokitaihiMeisaiDs As Zai.Fw2.Data.CZaiGokiTaihiMeisaiData
    ''' <summary>
    ''' 明細データプロパティ
    ''' </summary>
    ''' <value>GokiTaihiMeisaiData クラスオブジェクト</value>
    ''' <returns>GokiTaihiMeisaiData</returns>
    ''' <remarks></remarks>
    Public Property GokiTaihiMeisaiDs() As Zai.Fw2.Data.CZaiGokiTaihiMeisaiData
        Get
            Return Me.m_GokitaihiMeisaiDs
        End Get
        Set(ByVal Value As Zai.Fw2.Data.CZaiGokiTaihiMeisaiData)
            Me.m_GokitaihiMeisaiDs = Value
        End Set
    End Property

End Class
