' Stores a search code and two department data objects, each in a private field exposed by a
' get/set property that returns or replaces the stored reference exactly as given, with no checks.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Pj.Data

''' <summary>
''' Holderクラス
''' </summary>
<ClassVersionAttribute("1.7.0")> Public Class ZaiPjInputHolder
	Inherits DataHolder
	' 検索条件
	Private m_ProjectCode As String
	''' <summary>
	''' Stays Nothing until assigned through CmmZaiKomonsakiBumonInfoDs, because nothing in this
	''' class creates it.
	''' </summary>
	Private m_CmmZaiKomonsakiBumonInfoDs As CmmZaiKomonsakiBumonInfoData
	''' <summary>
	''' Stays Nothing until assigned through CZaiProjectBumonInfoDs, because this class never
	''' creates it.
	''' </summary>
	Private m_CZaiProjectBumonInfoDs As CZaiProjectBumonInfoData
	
	''' <summary>
	''' プロジェクト情報　検索値
	''' </summary>
	Public Property ProjectCode() As String
		Get
			Return Me.m_ProjectCode
		End Get
		Set(ByVal value As String)
			' Any value, including Nothing or an empty string, is stored unchanged.
			Me.m_ProjectCode = value
		End Set
	End Property
	''' <summary>
	''' 顧問先部門情報
	''' </summary>
	Public Property CmmZaiKomonsakiBumonInfoDs() As CmmZaiKomonsakiBumonInfoData
		Get
			Return Me.m_CmmZaiKomonsakiBumonInfoDs
		End Get
		Set(ByVal value As CmmZaiKomonsakiBumonInfoData)
			Me.m_CmmZaiKomonsakiBumonInfoDs = value
		End Set
	End Property
	''' <summary>
	''' プロジェクト部門情報
	''' </summary>
       Public Property CZaiProjectBumonInfoDs() As CZaiProjectBumonInfoData
           Get
               Return Me.m_CZaiProjectBumonInfoDs
           End Get
           Set(ByVal value As CZaiProjectBumonInfoData)
               Me.m_CZaiProjectBumonInfoDs = value
           End Set
       End Property
   End Class
