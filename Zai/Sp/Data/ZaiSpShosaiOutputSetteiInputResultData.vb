' Groups three data objects, ZaiChohyoNameData, ZaiOutputStyleData and ZaiBasicInfoData, into one
' ResultData subclass that serves as both input and result. Every field is created with the
' object, so a fresh instance exposes three non-Nothing objects through its properties. The
' setters store the caller's reference as it is, so the caller and this object then share one
' instance, and Dispose later releases it.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
'************************************************************************************************************************
' <summary>
' 詳細出力設定(入力値/結果情報)
' </summary>
'************************************************************************************************************************
<ClassVersion("1.0.1")> _
Public Class ZaiSpShosaiOutputSetteiInputResultData : Inherits ResultData
#Region " プロパティ定義 "
    ''' <summary>帳票名称DS</summary>
    Private m_ZaiChohyoName As New ZaiChohyoNameData()
    ''' <summary>在帳票出力DS</summary>
    Private m_ZaiOutputStyle As New ZaiOutputStyleData()
    ''' <summary>在基本情報DS(切替区分取得)</summary>
    Private m_ZaiBasicInfo As New ZaiBasicInfoData()
    ''' <summary>帳票名称DSプロパティ</summary>
    ''' <value>The New ZaiChohyoNameData</value>
    Public Property ZaiChohyoName() As ZaiChohyoNameData
        Get
            Return Me.m_ZaiChohyoName
        End Get
        Set(ByVal Value As ZaiChohyoNameData)
            Me.m_ZaiChohyoName = Value
        End Set
    End Property

    ''' <summary>在帳票出力DSプロパティ</summary>
    ''' <value>The New ZaiOutputStyleData</value>
    Public Property ZaiOutputStyle() As ZaiOutputStyleData
        Get
            Return Me.m_ZaiOutputStyle
        End Get
        Set(ByVal Value As ZaiOutputStyleData)
            Me.m_ZaiOutputStyle = Value
        End Set
    End Property

    ''' <summary>在基本情報DS(切替区分取得)プロパティ</summary>
    ''' <value>The New ZaiBasicInfoData</value>
    Public Property ZaiBasicInfo() As ZaiBasicInfoData
        Get
            Return Me.m_ZaiBasicInfo
        End Get
        Set(ByVal Value As ZaiBasicInfoData)
            Me.m_ZaiBasicInfo = Value
        End Set
    End Property
#End Region

#Region "Dispose処理"
    ''' <summary>
    ''' Disposes the three fields in declaration order. If any of them was set to Nothing, the call
    ''' throws there and the fields after it stay undisposed.
    ''' </summary>
    Public Sub Dispose()
        Me.m_ZaiChohyoName.Dispose()
        Me.m_ZaiOutputStyle.Dispose()
        Me.m_ZaiBasicInfo.Dispose()
    End Sub
#End Region

End Class
