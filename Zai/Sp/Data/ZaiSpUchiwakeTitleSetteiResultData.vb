' Wraps one ZaiGokeiUchiwakeData in a ResultData subclass. The object is created with the instance
' and exposed through a read-write property.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

'************************************************************************************************************************
' <summary>
' 内訳タイトル設定
' </summary>
'************************************************************************************************************************
<ClassVersion("1.0.0")> _
Public Class ZaiSpUchiwakeTitleSetteiResultData : Inherits ResultData

#Region " プロパティ定義 "
    ''' <summary>在 内訳合計書式DS</summary>
    Private m_ZaiGokeiUchiwake As New ZaiGokeiUchiwakeData()

    ''' <summary>在 内訳合計書式DSプロパティ</summary>
    ''' <value>The New ZaiGokeiUchiwakeData</value>
    Public Property ZaiGokeiUchiwake() As ZaiGokeiUchiwakeData
        Get
            Return Me.m_ZaiGokeiUchiwake
        End Get
        Set(ByVal Value As ZaiGokeiUchiwakeData)
            Me.m_ZaiGokeiUchiwake = Value
        End Set
    End Property
#End Region

#Region "Dispose処理"
    Public Sub Dispose()
        ' Releases only the object held now, so an object swapped out through the setter is left
        ' to whoever holds it. Nothing in the field makes this call throw.
        Me.m_ZaiGokeiUchiwake.Dispose()
    End Sub

#End Region

End Class
