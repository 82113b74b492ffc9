' Holds one ZaiZeiritsuData in a ResultData subclass and exposes it under the property
' ZaiSpZeiritsuSetteiDs.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

'************************************************************************************************************************
' <summary>
' 税率管理_切替対応
' </summary>
'************************************************************************************************************************

<ClassVersion("1.0.0")> Public Class ZaiSpZeiritsuSetteiResultData : Inherits ResultData


#Region " プロパティ定義 "

    Private m_ZaiZeiritsuDs As ZaiZeiritsuData

    ''' <summary>在 税率と来期情報</summary>
    ''' <value>The ZaiZeiritsuData</value>
    Public Property ZaiSpZeiritsuSetteiDs() As ZaiZeiritsuData
        Get
            ' Returns Nothing until a caller assigns an object, since the field has no
            ' initializer. This class has no Dispose to release what it holds.
            Return Me.m_ZaiZeiritsuDs
        End Get
        Set(ByVal Value As ZaiZeiritsuData)
            Me.m_ZaiZeiritsuDs = Value
        End Set
    End Property

#End Region

End Class
