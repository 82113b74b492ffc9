' Holds two values on a DataHolder: JisshiDate and ShiwakeErrorData. The field's own note names
' ShiwakeErrorData as the target for building error data during import. Both properties pass
' straight through to their fields.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sp.Data

''' <summary>
''' Holderクラス にコメントを入力してください。(@version 1.2)
''' </summary>
<ClassVersion("1.2.0")> _
Public Class ZaiSpShiwakeDataErrorHolder
	Inherits DataHolder
	''' <summary>実施日</summary>
	Dim m_JisshiDate As Date

	'仕訳データ　IMPORT時エラーデータ作成対象
	''' <summary>仕訳エラーデータ</summary>
	Dim m_ShiwakeErrorData As CZaiImportShiwakeDenpyoData

	''' <summary>
	''' Property(JisshiDate) にコメントを入力してください。(@value)
	''' </summary>
	Public Property JisshiDate() As Date
		Get
			Return m_JisshiDate
		End Get
		Set(ByVal Value As Date)
			m_JisshiDate = Value
		End Set
	End Property

	''' <summary>
	''' Property(ShiwakeErrorData) にコメントを入力してください。(@value)
	''' </summary>
	Public Property ShiwakeErrorData() As CZaiImportShiwakeDenpyoData
		Get
			' The field is not initialized, so this returns Nothing until a value is set.
			Return m_ShiwakeErrorData
		End Get
		Set(ByVal value As CZaiImportShiwakeDenpyoData)
			m_ShiwakeErrorData = value
		End Set
	End Property

End Class
