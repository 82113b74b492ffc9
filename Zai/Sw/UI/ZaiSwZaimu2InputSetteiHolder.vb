' Keeps, as a DataHolder, the financial input settings, the basic financial info, a tax category,
' a flag for whether this is the main input screen, and a flag for whether a database update was
' made. Each property plainly reads or writes its field. Until set, the two data objects read as
' Nothing, the flags as False, and KazeiKbn as "2".
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI

Imports Jalnorex.Ixvorio.Zai.Fw.Data



<ClassVersion("1.4.0")> Public Class ZaiSwZaimu2InputSetteiHolder
    Inherits DataHolder

    ''' <summary>
    ''' 財務会計入力設定
    ''' </summary>
    Private m_ZaiInputSettei As ZaiInputSetteiData

    ''' <summary>
    ''' ＤＢ更新を行った場合 True  行わなかった場合 False
    ''' </summary>
    Private m_HasUpdateData As Boolean


    ''' <summary>
    ''' 主に使用する入力画面かどうか
    ''' </summary>
    Private m_MainInputKbn As Boolean

    ''' <summary>
    ''' 課税区分
    ''' </summary>
    Private m_KazeiKbn As String = "2"

    ''' <summary>
    ''' 財務基本情報
    ''' </summary>
    Private m_BasicInfoData As ZaiBasicInfoData

    Public Property ZaiInputSettei() As ZaiInputSetteiData
        Set(ByVal Value As ZaiInputSetteiData)
            m_ZaiInputSettei = Value
        End Set
        Get
            Return (m_ZaiInputSettei)
        End Get
    End Property

    ''' <summary>
    ''' Starts as False and stays False unless a caller records an update.
    ''' </summary>
    Public Property HasUpdateData() As Boolean
        Set(ByVal Value As Boolean)
            m_HasUpdateData = Value
        End Set
        Get
            Return (m_HasUpdateData)
        End Get
    End Property

    Public Property MainInputKbn() As Boolean
        Set(ByVal Value As Boolean)
            m_MainInputKbn = Value
        End Set
        Get
            Return (m_MainInputKbn)
        End Get
    End Property

    ''' <summary>
    ''' Starts as "2" rather than empty, so readers get that value until a caller sets another.
    ''' </summary>
    Public Property KazeiKbn() As String
        Set(ByVal Value As String)
            m_KazeiKbn = Value
        End Set
        Get
            Return (m_KazeiKbn)
        End Get
    End Property

    ''' <summary>
    ''' The property is named ZaiBasicInfo, but its field is m_BasicInfoData.
    ''' </summary>
    Public Property ZaiBasicInfo() As ZaiBasicInfoData
        Set(ByVal Value As ZaiBasicInfoData)
            m_BasicInfoData = Value
        End Set
        Get
            Return (m_BasicInfoData)
        End Get
    End Property

End Class
