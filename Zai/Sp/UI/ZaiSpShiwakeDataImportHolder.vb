' Holds two values on a DataHolder: the IsShiwakeDataConvertMode flag and
' ShiwakeDataConvertFilePath, the selected file path. Both setters store their values exactly as
' given.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI


''' <summary>
''' Holderクラス にコメントを入力してください。(@version 1.2)
''' </summary>
<ClassVersion("1.2.0")> _
Public Class ZaiSpShiwakeDataImportHolder
	Inherits DataHolder

	''' <summary> 仕訳変換処理フラグ</summary>
	Dim m_IsShiwakeDataConvertMode As Boolean
	''' <summary>選択されたファイルパス</summary>
	Dim m_ShiwakeDataConvertFilePath As String


	''' <summary>
	''' Property(IsShiwakeDataConvertMode) にコメントを入力してください。(@value)
	''' </summary>
	Public Property IsShiwakeDataConvertMode() As Boolean
		Get
			Return m_IsShiwakeDataConvertMode
		End Get
		Set(ByVal value As Boolean)
			m_IsShiwakeDataConvertMode = value
		End Set
	End Property
	''' <summary>
	''' Property(ShiwakeDataConvertFilePath) にコメントを入力してください。(@value)
	''' </summary>
	Public Property ShiwakeDataConvertFilePath() As String
		Get
			' Returns Nothing until a path is set. The setter does no path checking, so any
			' validation has to happen before the value is stored.
			Return m_ShiwakeDataConvertFilePath
		End Get
		Set(ByVal value As String)
			m_ShiwakeDataConvertFilePath = value
		End Set
	End Property
End Class
