' Bundles five data objects in a ResultData subclass and exposes each one through a get/set
' property. Each object is created when the result is constructed. The properties only store and
' return what they are given, so callers fill or read the nested objects directly. If a caller
' assigns Nothing to one of them, its getter returns Nothing from then on.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
<ClassVersionAttribute("1.3.0")>
Public Class ZaiFw2PrintStyleInputResultData
    Inherits ResultData
    ''' <summary>
    ''' No constructor is declared, so the implicit one runs ResultData's parameterless constructor
    ''' first and then these five initializers. As a result, every property holds a non-Nothing
    ''' value on a new instance.
    ''' </summary>
    Private m_ZaiOutputStyleData As ZaiOutputStyleData = New ZaiOutputStyleData
    Private m_ZaiKbnNameInfoData As ZaiKbnNameInfoData = New ZaiKbnNameInfoData
    Private m_ZaiBasicInfoData As ZaiBasicInfoData = New ZaiBasicInfoData
    Private m_CmmKomonsakiInfoData As CmmKomonsakiInfoData = New CmmKomonsakiInfoData
    Private m_ZaiPrintYoyakuData As ZaiPrintYoyakuData = New ZaiPrintYoyakuData

    ''' <summary>
    ''' データクラスで扱うデータクラスとして、ZaiOutputStyleDataクラスを定義します。
    ''' </summary>
    ''' <returns>ZaiOutputStyleDataクラス</returns>
    ''' <remarks>データクラスで扱うデータクラスとして、ZaiOutputStyleDataクラスを定義します。</remarks>
    Public Property ZaiOutputStyleData() As ZaiOutputStyleData
        Get
            Return Me.m_ZaiOutputStyleData
        End Get
        Set(ByVal Value As ZaiOutputStyleData)
            ' The setter takes the value as it is, Nothing included, and the other four setters
            ' behave the same way.
            Me.m_ZaiOutputStyleData = Value
        End Set
    End Property

    ''' <summary>
    ''' データクラスで扱うデータクラスとして、ZaiKbnNameInfoDataクラスを定義します。
    ''' </summary>
    ''' <returns>ZaiKbnNameInfoDataクラス</returns>
    ''' <remarks>データクラスで扱うデータクラスとして、ZaiKbnNameInfoDataクラスを定義します。</remarks>
    Public Property ZaiKbnNameInfoData() As ZaiKbnNameInfoData
        Get
            Return Me.m_ZaiKbnNameInfoData
        End Get
        Set(ByVal Value As ZaiKbnNameInfoData)
            Me.m_ZaiKbnNameInfoData = Value
        End Set
    End Property

    ''' <summary>
    ''' データクラスで扱うデータクラスとして、ZaiBasicInfoDataクラスを定義します。
    ''' </summary>
    ''' <returns>ZaiBasicInfoDataクラス</returns>
    ''' <remarks>データクラスで扱うデータクラスとして、ZaiBasicInfoDataクラスを定義します。</remarks>
    Public Property ZaiBasicInfoData() As ZaiBasicInfoData
        Get
            ' Reads the same field that Me.m_ZaiBasicInfoData would, so leaving out Me changes
            ' nothing.
            Return m_ZaiBasicInfoData
        End Get
        Set(ByVal Value As ZaiBasicInfoData)
            m_ZaiBasicInfoData = Value
        End Set
    End Property

    ''' <summary>
    ''' データクラスで扱うデータクラスとして、CmmKomonsakiInfoDataクラスを定義します。
    ''' </summary>
    ''' <returns>CmmKomonsakiInfoDataクラス</returns>
    ''' <remarks>CmmKomonsakiInfoDataクラスをデータクラスへ設定します。</remarks>
    Public Property CmmKomonsakiInfoData() As CmmKomonsakiInfoData
        Get
            Return m_CmmKomonsakiInfoData
        End Get
        Set(ByVal Value As CmmKomonsakiInfoData)
            m_CmmKomonsakiInfoData = Value
        End Set
    End Property

    ''' <summary>
    ''' データクラスで扱うデータクラスとして、ZaiPrintYoyakuDataクラスを定義します。
    ''' </summary>
    ''' <returns>ZaiPrintYoyakuDataクラス</returns>
    ''' <remarks>ZaiPrintYoyakuDataクラスをデータクラスへ設定します。</remarks>
    Public Property ZaiPrintYoyakuData() As ZaiPrintYoyakuData
        Get
            ' Like the other getters, returns whatever was last assigned, or the instance from the
            ' field initializer if the setter was never called.
            Return m_ZaiPrintYoyakuData
        End Get
        Set(ByVal Value As ZaiPrintYoyakuData)
            m_ZaiPrintYoyakuData = Value
        End Set
    End Property
End Class
