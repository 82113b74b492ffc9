' Keeps seven string settings on a DataHolder: DataKbn, the From and To pairs
' KamokuCodeFrom/KamokuCodeTo and HojoCodeFrom/HojoCodeTo, KessanShiwakeKbn and MeisaiGokeiKbn.
' Each property simply reads or writes its own field, with no parsing, trimming or range check.
' Nothing here ensures that a From code sorts before its matching To code.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>
''' Holderクラス にコメントを入力してください。(@version 1.2)
''' </summary>
<ClassVersion("1.2.0")> _
Public Class ZaiSpCodeKbnSetteiHolder
	Inherits DataHolder
	''' <summary>
	''' All seven fields start as Nothing rather than an empty string, so a reader should handle
	''' Nothing for any setting that was never assigned.
	''' </summary>
	Private m_DataKbn As String
	Private m_KamokuCodeFrom As String
	Private m_HojoCodeFrom As String
	Private m_KamokuCodeTo As String
	Private m_HojoCodeTo As String
	Private m_KessanShiwakeKbn As String
	Private m_MeisaiGokeiKbn As String

	Public Property DataKbn() As String
		Get
			Return (Me.m_DataKbn)
		End Get
		Set(ByVal value As String)
			Me.m_DataKbn = value
		End Set
	End Property

	Public Property KamokuCodeFrom() As String
		Get
			Return (Me.m_KamokuCodeFrom)
		End Get
		Set(ByVal value As String)
			Me.m_KamokuCodeFrom = value
		End Set
	End Property

	Public Property HojoCodeFrom() As String
		Get
			Return (Me.m_HojoCodeFrom)
		End Get
		Set(ByVal value As String)
			Me.m_HojoCodeFrom = value
		End Set
	End Property

	Public Property KamokuCodeTo() As String
		Get
			Return (Me.m_KamokuCodeTo)
		End Get
		Set(ByVal value As String)
			Me.m_KamokuCodeTo = value
		End Set
	End Property

	Public Property HojoCodeTo() As String
		Get
			Return (Me.m_HojoCodeTo)
		End Get
		Set(ByVal value As String)
			Me.m_HojoCodeTo = value
		End Set
	End Property

	Public Property KessanShiwakeKbn() As String
		Get
			Return (Me.m_KessanShiwakeKbn)
		End Get
		Set(ByVal value As String)
			Me.m_KessanShiwakeKbn = value
		End Set
	End Property

	Public Property MeisaiGokeiKbn() As String
		Get
			Return (Me.m_MeisaiGokeiKbn)
		End Get
		Set(ByVal value As String)
			Me.m_MeisaiGokeiKbn = value
		End Set
	End Property

End Class
