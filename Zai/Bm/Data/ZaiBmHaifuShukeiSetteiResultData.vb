' Carries the department allocation summary settings result: two allocation summary data sets, one
' of them paired with department codes, and an allocation flag. Dispose releases both data sets.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

<ClassVersionAttribute("1.0.1")> _
Public Class ZaiBmHaifuShukeiSetteiResultData
    Inherits ResultData

#Region "フィールド"
    Private m_ZaiBumonHaifuShukeiData As ZaiBumonHaifuShukeiData
    ''' <summary>
    ''' This data is kept in a separate field from the plain summary data, so both forms can be
    ''' returned together.
    ''' </summary>
    Private m_ZaiBumonHaifuShukeiDataWithBumonCode As ZaiBumonHaifuShukeiData
    Private m_IsHaifu As Boolean
#End Region

#Region "プロパティー"
    ''' <summary>
    ''' 部門配賦集計データを取得または設定します。
    ''' </summary>
    Public Property BumonHaifuShukeiData() As ZaiBumonHaifuShukeiData
        Get
            Return m_ZaiBumonHaifuShukeiData
        End Get
        Set(ByVal value As ZaiBumonHaifuShukeiData)
            m_ZaiBumonHaifuShukeiData = value
        End Set
    End Property

    ''' <summary>
    ''' 部門配賦集計データを取得または設定します。
    ''' </summary>
    Public Property BumonHaifuShukeiDataWithBumonCode() As ZaiBumonHaifuShukeiData
        Get
            Return m_ZaiBumonHaifuShukeiDataWithBumonCode
        End Get
        Set(ByVal value As ZaiBumonHaifuShukeiData)
            m_ZaiBumonHaifuShukeiDataWithBumonCode = value
        End Set
    End Property

    ''' <summary>
    ''' Is配賦のプロバティ
    ''' </summary>
    Public Property IsHaifu() As Boolean
        Get
            Return m_IsHaifu
        End Get
        Set(ByVal value As Boolean)
            m_IsHaifu = value
        End Set
    End Property

#End Region

#Region "メソッドリスト"
    ''' <summary>
    ''' Neither field is checked for Nothing, so both properties must be set before this is called.
    ''' The references are not cleared afterwards, so the properties still return the disposed
    ''' objects.
    ''' </summary>
    Public Overloads Sub Dispose()
        m_ZaiBumonHaifuShukeiData.Dispose()
        m_ZaiBumonHaifuShukeiDataWithBumonCode.Dispose()
    End Sub

#End Region

End Class
