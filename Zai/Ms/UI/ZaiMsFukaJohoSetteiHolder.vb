' Stores six values for other code to set and read: two Integer codes, a name string, two data
' objects and an update flag. Each is a property over a private field with no validation,
' conversion or change notification, so whatever is assigned is returned unchanged.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersion("1.3.0")>
Public Class ZaiMsFukaJohoSetteiHolder
    Inherits Framework.UI.DataHolder

    ' 帳票区分
    Private m_ChohyoKbn As Integer
    ''' <summary>
    ''' Starts at 0 until assigned, and 0 is accepted, so a reader cannot tell an unset value from a
    ''' stored zero.
    ''' </summary>
    Public Property ChohyoKbn() As Integer
        Get
            Return (m_ChohyoKbn)
        End Get
        Set(ByVal Value As Integer)
            m_ChohyoKbn = Value
        End Set
    End Property

    ' 帳票番号
    Private m_ChohyoID As Integer
    Public Property ChohyoID() As Integer
        Get
            Return (m_ChohyoID)
        End Get
        Set(ByVal Value As Integer)
            m_ChohyoID = Value
        End Set
    End Property

    ' 内訳書名称
    Private m_UchiwakeshoName As String
    Public Property UchiwakeshoName() As String
        Get
            Return (m_UchiwakeshoName)
        End Get
        Set(ByVal Value As String)
            m_UchiwakeshoName = Value
        End Set
    End Property

    ' 財務課税情報使用データ
    Private m_ZaiFukaInfoShiyo As ZaiFukaInfoShiyoData
    ''' <summary>
    ''' The getter returns the object last assigned, or Nothing until then; the holder neither
    ''' creates nor releases it.
    ''' </summary>
    Public Property ZaiFukaInfoShiyo() As ZaiFukaInfoShiyoData
        Get
            Return (m_ZaiFukaInfoShiyo)
        End Get
        Set(ByVal Value As ZaiFukaInfoShiyoData)
            m_ZaiFukaInfoShiyo = Value
        End Set
    End Property

    ' 財務課税情報科目設定データ
    Private m_ZaiFukaInfoKamokuSettei As CZaiFukaInfoKamokuSetteiData
    Public Property ZaiFukaInfoKamokuSettei() As CZaiFukaInfoKamokuSetteiData
        Get
            Return (m_ZaiFukaInfoKamokuSettei)
        End Get
        Set(ByVal Value As CZaiFukaInfoKamokuSetteiData)
            m_ZaiFukaInfoKamokuSettei = Value
        End Set
    End Property

    ' 更新フラグ
    ' TRUE:更新 　FALSE:未更新
    Private m_IsUpdate As Boolean
    ''' <summary>
    ''' Defaults to False; nothing in this class sets it, so it turns True only when a caller
    ''' assigns it.
    ''' </summary>
    Public Property IsUpdate() As Boolean
        Get
            Return (m_IsUpdate)
        End Get
        Set(ByVal Value As Boolean)
            m_IsUpdate = Value
        End Set
    End Property

End Class
