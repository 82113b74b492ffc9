' Gathers the data loaded for the department input screens into one ResultData object. It holds
' department information, headcount and floor area, the allocation summary, allocation rates, two
' subject balance holders, the budget, yearly bulk subject data, and a second department
' information object exposed as BumonDataLoad. Each is a plain property over its own field.
' Dispose releases whichever of the nine are set and then clears them all.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data


Public Class ZaiBmInputResultData
	Inherits ResultData

#Region "フィールド"
       Private m_CmmZaiKomonsakiBumonInfoData As CmmZaiKomonsakiBumonInfoData
       Private m_ZaiBumonNinzuMensekiData As ZaiBumonNinzuMensekiData
       Private m_ZaiBumonHaifuShukeiData As ZaiBumonHaifuShukeiData
       Private m_ZaiBumonHaifuritsuData As ZaiBumonHaifuritsuData
       ''' <summary>
       ''' This field and m_ZaiBumonHojoKamokuZandakaData share the type
       ''' ZaiBumonHojoKamokuZandakaData but are separate slots, read through BumonKamokuZandaka and
       ''' BumonHojoKamokuZandaka. Assigning to one leaves the other unchanged.
       ''' </summary>
       Private m_ZaiBumonKamokuZandakaData As ZaiBumonHojoKamokuZandakaData
	Private m_ZaiBumonYosanData As ZaiBumonYosanData
       Private m_ZaiBumonKamokuNenIkkatsuData As ZaiBumonKamokuNenIkkatsuData
       Private m_ZaiBumonHojoKamokuZandakaData As ZaiBumonHojoKamokuZandakaData
       ''' <summary>
       ''' This field has the same type as the field behind BumonInfo but is a separate slot, set
       ''' through BumonDataLoad.
       ''' </summary>
       Private _BumonDataLoad As CmmZaiKomonsakiBumonInfoData

#End Region

#Region "プロパティー"
	''' <summary>
	''' 利用者に通知または値を割り当て、または取得します。
	''' </summary>
	Public Property BumonInfo() As CmmZaiKomonsakiBumonInfoData
		Get
			Return m_CmmZaiKomonsakiBumonInfoData
		End Get
		Set(ByVal value As CmmZaiKomonsakiBumonInfoData)
			' Value here is the parameter declared as value; Visual Basic names are not
			' case-sensitive, so this is the same variable.
			m_CmmZaiKomonsakiBumonInfoData = Value
		End Set
	End Property

	''' <summary>
	''' 部門面積設定情報を取得または設定します。
	''' </summary>
	Public Property BumonNinzuMenseki() As ZaiBumonNinzuMensekiData
		Get
			Return m_ZaiBumonNinzuMensekiData
		End Get
		Set(ByVal value As ZaiBumonNinzuMensekiData)
			m_ZaiBumonNinzuMensekiData = Value
		End Set
	End Property

	''' <summary>
	''' 部門配賦集計情報を取得または設定します。
	''' </summary>
	Public Property BumonHaifuShukei() As ZaiBumonHaifuShukeiData
		Get
			Return m_ZaiBumonHaifuShukeiData
		End Get
		Set(ByVal value As ZaiBumonHaifuShukeiData)
			m_ZaiBumonHaifuShukeiData = Value
		End Set
	End Property

	''' <summary>
	''' 部門配賦率情報を取得または設定します。
	''' </summary>
	Public Property BumonHaifuritsu() As ZaiBumonHaifuritsuData
		Get
			Return m_ZaiBumonHaifuritsuData
		End Get
		Set(ByVal value As ZaiBumonHaifuritsuData)
			m_ZaiBumonHaifuritsuData = Value
		End Set
	End Property

	''' <summary>
	''' 部門科目残高情報を取得または設定します。
	''' </summary>
	Public Property BumonKamokuZandaka As ZaiBumonHojoKamokuZandakaData
		Get
			Return m_ZaiBumonKamokuZandakaData
		End Get
		Set(ByVal value As ZaiBumonHojoKamokuZandakaData)
			m_ZaiBumonKamokuZandakaData = value
		End Set
	End Property

	''' <summary>
	''' 部門予算情報を取得または設定します。
	''' </summary>
	Public Property BumonYosan As ZaiBumonYosanData
		Get
			Return m_ZaiBumonYosanData
		End Get
		Set(ByVal value As ZaiBumonYosanData)
			m_ZaiBumonYosanData = Value
		End Set
	End Property

       ''' <summary>
       ''' 部門科目年一括情報を取得または設定します。
       ''' </summary>
       Public Property BumonKamokuNenIkkatsu As ZaiBumonKamokuNenIkkatsuData
           Get
               Return m_ZaiBumonKamokuNenIkkatsuData
           End Get
           Set(ByVal value As ZaiBumonKamokuNenIkkatsuData)
               m_ZaiBumonKamokuNenIkkatsuData = value
           End Set
       End Property

       ''' <summary>
       ''' 部門科目残高情報を設定する
       ''' </summary>
       Public Property BumonHojoKamokuZandaka() As ZaiBumonHojoKamokuZandakaData
           Get
               Return m_ZaiBumonHojoKamokuZandakaData
           End Get
           Set(ByVal value As ZaiBumonHojoKamokuZandakaData)
               m_ZaiBumonHojoKamokuZandakaData = Value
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
       ''' Overloads hides the base Dispose by signature. Every field is checked for Nothing first,
       ''' so any that were never assigned are skipped. If the same instance was assigned to two
       ''' fields, such as BumonInfo and BumonDataLoad, its Dispose runs twice.
       ''' </summary>
       Public Overloads Sub Dispose()
           If Not m_CmmZaiKomonsakiBumonInfoData Is Nothing Then
               m_CmmZaiKomonsakiBumonInfoData.Dispose()
           End If
           If Not m_ZaiBumonNinzuMensekiData Is Nothing Then
               m_ZaiBumonNinzuMensekiData.Dispose()
           End If
           If Not m_ZaiBumonHaifuShukeiData Is Nothing Then
               m_ZaiBumonHaifuShukeiData.Dispose()
           End If
           If Not m_ZaiBumonHaifuritsuData Is Nothing Then
               m_ZaiBumonHaifuritsuData.Dispose()
           End If
           If Not m_ZaiBumonKamokuZandakaData Is Nothing Then
               m_ZaiBumonKamokuZandakaData.Dispose()
           End If
           If Not m_ZaiBumonYosanData Is Nothing Then
               m_ZaiBumonYosanData.Dispose()
           End If
           If Not m_ZaiBumonKamokuNenIkkatsuData Is Nothing Then
               m_ZaiBumonKamokuNenIkkatsuData.Dispose()
           End If
           If Not m_ZaiBumonHojoKamokuZandakaData Is Nothing Then
               m_ZaiBumonHojoKamokuZandakaData.Dispose()
           End If

           ' This goes through the BumonDataLoad property, which reads and writes _BumonDataLoad
           ' directly, so it is the same as using the field.
           If Not BumonDataLoad Is Nothing Then
               BumonDataLoad.Dispose()
           End If

           ' All references are cleared after every Dispose has run, so the properties then return
           ' Nothing and a second call to this method finds nothing to release.
           m_CmmZaiKomonsakiBumonInfoData = Nothing
           m_ZaiBumonNinzuMensekiData = Nothing
           m_ZaiBumonHaifuShukeiData = Nothing
           m_ZaiBumonHaifuritsuData = Nothing
           m_ZaiBumonKamokuZandakaData = Nothing
           m_ZaiBumonYosanData = Nothing
           m_ZaiBumonKamokuNenIkkatsuData = Nothing
           m_ZaiBumonHojoKamokuZandakaData = Nothing
           BumonDataLoad = Nothing
       End Sub
#End Region
End Class
