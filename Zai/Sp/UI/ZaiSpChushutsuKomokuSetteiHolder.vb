' Holds the state of a screen that works with export patterns: SelectPatternID, EditPatternID, the
' IsExportPatternEdit flag, and three data objects for the export items, the selected pattern and
' that pattern's per-item output order. The class inherits DataHolder and adds no logic of its
' own. Every property reads or writes its backing field directly, with no validation or side
' effects. The three data objects start as new empty instances, so their getters return a usable
' object until a caller assigns Nothing. The two integer IDs start at 0 and the flag at False.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sp.Data

''' <summary>
''' Holderクラス にコメントを入力してください。(@version 1.2)
''' </summary>
<ClassVersion("1.2.0")> _
Public Class ZaiSpChushutsuKomokuSetteiHolder
	Inherits DataHolder
	''' <summary>選択中データパターンID</summary>
	Dim m_SelectPatternID As Integer
	''' <summary>出力項目情報</summary>
	Dim m_ShiwakeDataExportKoumoku As ZaiShiwakeDataExportKomokuData = New ZaiShiwakeDataExportKomokuData
	''' <summary>選択中データパターン情報</summary>
	Dim m_ShiwakeDataExportPattern As ZaiShiwakeDataExportPatternData = New ZaiShiwakeDataExportPatternData
	''' <summary>選択中データパターン情報の各項目の出力順情報</summary>
	Dim m_ShiwakeDataExportPatternMeisai As CZaiShiwakeDataExportPatternMeisaiData = New CZaiShiwakeDataExportPatternMeisaiData

	''' <summary>編集対象となっているパターンID</summary>
	Dim m_EditPatternID As Integer

	''' <summary>パターン編集内容の確定状態</summary>
	Dim m_IsExportPatternEdit As Boolean

	''' <summary>
	''' Property(SelectPatternID) にコメントを入力してください。(@value)
	''' </summary>
	Public Property SelectPatternID() As Integer
		Get
			' Returns 0 until a value is set, because Integer fields default to zero.
			' SelectPatternID and EditPatternID are separate fields, so setting one leaves the
			' other unchanged.
			Return m_SelectPatternID
		End Get
		Set(ByVal value As Integer)
			m_SelectPatternID = value
		End Set
	End Property

	''' <summary>
	''' Property(ShiwakeDataExportKoumoku) にコメントを入力してください。(@value)
	''' </summary>
	Public Property ShiwakeDataExportKoumoku() As ZaiShiwakeDataExportKomokuData
		Get
			Return m_ShiwakeDataExportKoumoku
		End Get
		Set(ByVal value As ZaiShiwakeDataExportKomokuData)
			' Stores the reference as given, so the holder and the caller share one object.
			' Nothing is accepted here and is then returned by the getter.
			m_ShiwakeDataExportKoumoku = value
		End Set
	End Property

	''' <summary>
	''' Property(ShiwakeDataExportPattern) にコメントを入力してください。(@value)
	''' </summary>
	Public Property ShiwakeDataExportPattern() As ZaiShiwakeDataExportPatternData
		Get
			Return m_ShiwakeDataExportPattern
		End Get
		Set(ByVal value As ZaiShiwakeDataExportPatternData)
			m_ShiwakeDataExportPattern = value
		End Set
	End Property

	''' <summary>
	''' Property(ShiwakeDataExportPatternMeisai) にコメントを入力してください。(@value)
	''' </summary>
	Public Property ShiwakeDataExportPatternMeisai() As CZaiShiwakeDataExportPatternMeisaiData
		Get
			Return m_ShiwakeDataExportPatternMeisai
		End Get
		Set(ByVal value As CZaiShiwakeDataExportPatternMeisaiData)
			m_ShiwakeDataExportPatternMeisai = value
		End Set
	End Property

	''' <summary>
	''' Property(EditPatternID) にコメントを入力してください。(@value)
	''' </summary>
	Public Property EditPatternID() As Integer
		Get
			Return m_EditPatternID
		End Get
		Set(ByVal value As Integer)
			m_EditPatternID = value
		End Set
	End Property

	''' <summary>
	''' Property(IsExportPatternEdit) にコメントを入力してください。(@value)
	''' </summary>
	Public Property IsExportPatternEdit() As Boolean
		Get
			Return m_IsExportPatternEdit
		End Get
		Set(ByVal value As Boolean)
			m_IsExportPatternEdit = value
		End Set
	End Property

End Class
