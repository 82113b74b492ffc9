Imports System.Xml.Serialization
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 交際費 指示追加　入力レスポンスデータクラス
''' </summary>
''' <remarks></remarks>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.0.0")> _
Public Class ZaiKsInputShijiResultData
    Inherits Framework.Data.ResultData

    Public Sub New()
        MyBase.New()
        ' The constructor creates this so ZaiBasicInfo never reads Nothing on a new object. It
        ' reads Nothing only if a caller assigns Nothing.
        m_ZaiBasicInfo = New ZaiBasicInfoData
    End Sub

    ''' <summary>
    ''' 基本情報
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ZaiBasicInfo As ZaiBasicInfoData
    ''' <summary>
    ''' 基本情報プロパティ
    ''' </summary>
    ''' <value>ZaiBasicInfoData クラスオブジェクト</value>
    ''' <returns>ZaiBasicInfoData クラスオブジェクト</returns>
    ''' <remarks></remarks>
    Public Property ZaiBasicInfo() As ZaiBasicInfoData
        Get
            Return Me.m_ZaiBasicInfo
        End Get
        Set(ByVal Value As ZaiBasicInfoData)
            Me.m_ZaiBasicInfo = Value
        End Set
    End Property

End Class
