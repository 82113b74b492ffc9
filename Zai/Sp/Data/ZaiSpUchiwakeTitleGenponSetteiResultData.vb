' Wraps a single ZaiGokeiUchiwakeGenponData in a ResultData subclass and creates it with the
' instance, so the property never starts as Nothing.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

'************************************************************************************************************************
' <summary>
' 内訳タイトル設定(原本)
' </summary>
'************************************************************************************************************************
<ClassVersion("1.0.0")> _
Public Class ZaiSpUchiwakeTitleGenponSetteiResultData : Inherits ResultData

#Region " プロパティ定義 "
    ''' <summary>在 内訳合計書式(原本)DS</summary>
    Private m_ZaiGokeiUchiwakeGenpon As New ZaiGokeiUchiwakeGenponData()

    ''' <summary>在 内訳合計書式(原本)DSプロパティ</summary>
    ''' <value>The New ZaiGokeiUchiwakeGenponData</value>
    Public Property ZaiGokeiUchiwakeGenpon() As ZaiGokeiUchiwakeGenponData
        Get
            Return Me.m_ZaiGokeiUchiwakeGenpon
        End Get
        Set(ByVal Value As ZaiGokeiUchiwakeGenponData)
            Me.m_ZaiGokeiUchiwakeGenpon = Value
        End Set
    End Property
#End Region

#Region "Dispose処理"
    Public Sub Dispose()
        ' Disposes whatever object the field holds now. An object replaced earlier through the
        ' setter is not released here, and Nothing in the field makes the call throw.
        Me.m_ZaiGokeiUchiwakeGenpon.Dispose()
    End Sub
#End Region

End Class
