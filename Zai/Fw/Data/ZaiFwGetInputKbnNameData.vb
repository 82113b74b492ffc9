' Holds three name strings for one input division on top of the ResultData base class. Each
' property reads or writes only its own private field, with no conversion or validation, so a name
' that was never assigned stays Nothing.
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' 入力区分名データ抽出クラス
''' </summary>
''' <remarks></remarks>
<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.0.0")>
Public Class ZaiFwGetInputKbnNameData
    Inherits ResultData

#Region "データ項目"

	''' <summary>三文字区分名称データ</summary>
	Private m_SanmojiName As String
	''' <summary>一文字区分名称データ</summary>
	Private m_IchimojiName As String
	''' <summary>二文字区分名称データ</summary>
	Private m_NimojiName As String

#End Region

#Region "プロパティ"

	''' <summary>
	''' 三文字区分名称データプロパティ
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Property SanmojiName() As String
		Get
			Return Me.m_SanmojiName
		End Get
		Set(ByVal value As String)
			' No trimming or length check is done here, so whatever the caller assigns, including
			' Nothing or an empty string, is returned unchanged by the getter.
			Me.m_SanmojiName = value
		End Set
	End Property

	''' <summary>
	''' 一文字区分名称データプロパティ
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Property IchimojiName() As String
		Get
			Return Me.m_IchimojiName
		End Get
		Set(ByVal value As String)
			Me.m_IchimojiName = value
		End Set
	End Property

	''' <summary>
	''' 二文字区分名称データプロパティ
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Property NimojiName() As String
		Get
			Return Me.m_NimojiName
		End Get
		Set(ByVal value As String)
			Me.m_NimojiName = value
		End Set
	End Property

#End Region

End Class
