' Holds the data loaded for the department allocation summary input screen: department
' information, the allocation summary data, the basic information, and a second department
' information object exposed as BumonDataLoad. Dispose releases whichever of these four are set
' and then drops all the references.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data


Public Class ZaiBmHaifuShukeiInputResultData
	Inherits ResultData

#Region "フィールド"
	Private m_CmmZaiKomonsakiBumonInfoData As CmmZaiKomonsakiBumonInfoData
       Private m_ZaiBumonHaifuShukeiData As ZaiBumonHaifuShukeiData
       Private m_ZaiBasicInfoData As ZaiBasicInfoData
       ''' <summary>
       ''' This field has the same type as the field behind BumonInfo but is a separate slot. Both
       ''' are disposed independently, so if one instance is assigned to both, its Dispose runs
       ''' twice.
       ''' </summary>
       Private _BumonDataLoad As CmmZaiKomonsakiBumonInfoData

#End Region

#Region "プロパティー"
       ''' <summary>
       ''' 利用者に通知または値を割り当て、または取得します。
       ''' </summary>
       ''' <value>CmmZaiKomonsakiBumonInfoData</value>
       ''' <returns>CmmZaiKomonsakiBumonInfoData</returns>
       Public Property BumonInfo() As CmmZaiKomonsakiBumonInfoData
           Get
               Return m_CmmZaiKomonsakiBumonInfoData
           End Get
           Set(ByVal Value As CmmZaiKomonsakiBumonInfoData)
               m_CmmZaiKomonsakiBumonInfoData = Value
           End Set
       End Property

       ''' <summary>
       ''' 部門配賦集計情報を取得または設定します。
       ''' </summary>
       ''' <value>ZaiBumonHaifuShukeiData</value>
       ''' <returns>ZaiBumonHaifuShukeiData</returns>
       Public Property BumonHaifuShukeiData() As ZaiBumonHaifuShukeiData
           Get
               Return m_ZaiBumonHaifuShukeiData
           End Get
           Set(ByVal Value As ZaiBumonHaifuShukeiData)
               m_ZaiBumonHaifuShukeiData = Value
           End Set
       End Property

       ''' <summary>
       ''' 基本情報データを取得または設定します。
       ''' </summary>
       Public Property BasicInfoData() As ZaiBasicInfoData
           Get
               Return m_ZaiBasicInfoData
           End Get
           Set(ByVal Value As ZaiBasicInfoData)
               m_ZaiBasicInfoData = Value
           End Set
       End Property

       Public Property BumonDataLoad() As CmmZaiKomonsakiBumonInfoData
           Get
               Return _BumonDataLoad
           End Get

           Set(ByVal value As CmmZaiKomonsakiBumonInfoData)
               _BumonDataLoad = value
           End Set
       End Property
#End Region

#Region "メソッドリスト"
       ''' <summary>
       ''' Overloads hides the base Dispose by signature. Each field is checked for Nothing first,
       ''' so fields that were never assigned are skipped. Because all the fields are cleared at the
       ''' end, a second call finds nothing to release.
       ''' </summary>
       Public Overloads Sub Dispose()
           If Not m_CmmZaiKomonsakiBumonInfoData Is Nothing Then
               m_CmmZaiKomonsakiBumonInfoData.Dispose()
           End If
           If Not m_ZaiBumonHaifuShukeiData Is Nothing Then
               m_ZaiBumonHaifuShukeiData.Dispose()
           End If
           If Not m_ZaiBasicInfoData Is Nothing Then
               m_ZaiBasicInfoData.Dispose()
           End If
           If Not BumonDataLoad Is Nothing Then
               BumonDataLoad.Dispose()
           End If

           ' Clearing after disposal means the properties return Nothing rather than disposed
           ' objects.
           m_CmmZaiKomonsakiBumonInfoData = Nothing
           m_ZaiBumonHaifuShukeiData = Nothing
           m_ZaiBasicInfoData = Nothing
           BumonDataLoad = Nothing
       End Sub
#End Region

End Class
