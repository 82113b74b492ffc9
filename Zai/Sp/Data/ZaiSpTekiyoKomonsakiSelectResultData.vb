' Pairs a name string with a CmmKomonsakiInfoData as one ResultData subclass. Neither field is
' initialized, so both properties return Nothing until a caller assigns them. The class has no
' Dispose of its own to release the info object.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

'************************************************************************************************************************
' <summary>
' 摘要工事選択結果情報
' </summary>
'************************************************************************************************************************

<ClassVersion("1.2.0")> Public Class ZaiSpTekiyoKomonsakiSelectResultData : Inherits ResultData

#Region "工事台帳_切替対応"
    ''' <summary>科目体系名称</summary>
    Private m_KamokuTaikeiName As String

    ''' <summary>工事情報</summary>
    Private m_KomonsakiInfo As CmmKomonsakiInfoData

    ''' <summary>科目体系名称プロパティ</summary>
    ''' <value>The String</value>
    Public Property KamokuTaikeiName() As String
        Get
            Return Me.m_KamokuTaikeiName
        End Get
        Set(ByVal Value As String)
            Me.m_KamokuTaikeiName = Value
        End Set
    End Property

    ''' <summary>工事情報</summary>
    ''' <value>The CmmKomonsakiInfoData</value>
    ''' <returns>Content information of Construction. </returns>
    Public Property KomonsakiInfo() As CmmKomonsakiInfoData
        Get
            ' Hands back the stored reference itself, so a caller that changes the returned object
            ' changes what this result holds.
            Return Me.m_KomonsakiInfo
        End Get
        Set(ByVal Value As CmmKomonsakiInfoData)
            Me.m_KomonsakiInfo = Value
        End Set
    End Property

#End Region

End Class
