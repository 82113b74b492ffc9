' A ResultData holding two names of a 請求区分, a full name and a 二文字 name, each stored and returned
' unchanged.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data

<ClassVersionAttribute("1.0.0")> _
Public Class ZaiFwGetSeikyuKbnNameData
	Inherits ResultData
	
	Private m_Name												As String
	Private m_NimojiName									As String

	Public Property Name() As String
		Get
			Return m_Name
		End Get
		Set(ByVal Value As String)
			m_Name = Value
		End Set
	End Property

	Public Property NimojiName() As String
		Get
			Return m_NimojiName
		End Get
		Set(ByVal Value As String)
			m_NimojiName = Value
		End Set
	End Property
End Class
