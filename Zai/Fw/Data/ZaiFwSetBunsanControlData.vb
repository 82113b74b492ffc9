' Holds input control settings: a main user ID, a main-input flag, a multiple-user flag and a list
' of sub user IDs.
Imports System.Xml.Serialization

Public Class ZaiFwSetBunsanControlData

	Private m_MainUserID As String
	Private m_IsMainInputKbn As Boolean

	Public Property MainUserID() As String
		Get
			Return m_MainUserID
		End Get
		Set(ByVal value As String)
			m_MainUserID = value
		End Set
	End Property

	Public Property IsMainInputKbn() As Boolean
		Get
			Return m_IsMainInputKbn
		End Get
		Set(ByVal value As Boolean)
			m_IsMainInputKbn = value
		End Set
	End Property

	''' <summary>
	''' 管理ユーザ複数指定
	''' </summary>
	Public Property IsSubInputKbn() As Boolean

	''' <summary>
	''' The list is created for each instance, so IDs can be added without assigning a list first.
	''' </summary>
	Public Property SubUserID() As New List(Of String)

End Class
