''' <summary>
''' Pairs a menu button name with an enabled flag that is False until set; this type does not
''' inherit ResultData.
''' </summary>
Public Class ZaiFwMenuButtonData
	Private m_Name 					As String
	Private m_Enabled 				As Boolean

	Public Property Name() As String
		Get
			Return m_Name
		End Get
		Set(ByVal value As String)
			m_Name = value
		End Set
	End Property

	Public Property Enabled() As Boolean
		Get
			Return m_Enabled
		End Get
		Set(ByVal value As Boolean)
			m_Enabled = value
		End Set
	End Property
End Class
