' Holds a typed month-extension dataset and an integer start-month flag for journal input, as a
' result object derived from ResultData. FindDataset, Copy and Dispose all work on the same
' dataset field. That field starts as a new empty dataset but can be set to Nothing through the
' property, so Copy and Dispose check for Nothing first.
Imports System.Data
Imports Jalnorex.Ixvorio.Framework.Data

''=========================================================================================
''　クラス名    ：ZaiFwTsukisuExpansionData
''　クラス概要  ：在庫システム 月数拡張情報データクラス
''　備考　　　  ：データセットの内容をカプセル化する
''=========================================================================================
Public Class ZaiFwTsukisuExpansionData
	Inherits ResultData

	' 月数拡張情報データセットデータ
	Private m_TsukisuExpansionDs As New CZaiTsukisuExpansionData
	''' <summary>月数拡張情報データセットデータプロパティ</summary>
	Public Property TsukisuExpansionDs() As CZaiTsukisuExpansionData
		Get
			Return m_TsukisuExpansionDs
		End Get
		Set(ByVal Value As CZaiTsukisuExpansionData)
			m_TsukisuExpansionDs = Value
		End Set
	End Property

	' 仕訳入力起算月フラグ
	Private m_ShiwakeInputKaishiTsuki As Integer

	''' <summary>仕訳入力起算月フラグプロパティ</summary>
	Public Property ShiwakeInputKaishiTsuki() As Integer
		Get
			Return m_ShiwakeInputKaishiTsuki
		End Get
		Set(ByVal Value As Integer)
			m_ShiwakeInputKaishiTsuki = Value
		End Set
	End Property

	'''-------------------------------------------------------------------------------------
	''' <summary>
	'''     指定されたデータセットタイプのデータセットを検索する</summary>
	''' <param name="TypeDataSetId">データセットタイプID</param>
	''' <returns>データセット</returns>
	''' <remarks>
	'''		<para>Histories 1.0	2008.08.07</para>
	'''</remarks>
	'''-------------------------------------------------------------------------------------
	Public Function FindDataset(ByVal TypeDataSetId As String) As DataSet
	   ' Only the exact string "CZaiTsukisuExpansionData" matches. Any other id, including
	   ' Nothing, falls to Case Else and gets Nothing instead of an error.
	   Select Case TypeDataSetId
			' 月数拡張情報のデータセットを返す
			Case "CZaiTsukisuExpansionData"
				' Hands out the held instance itself, not a copy, so edits made by the caller show
				' up in this object.
				Return m_TsukisuExpansionDs

			' 指定されたデータセットタイプが一致しない場合
			Case Else
				Return Nothing

		End Select
	End Function

	'''-------------------------------------------------------------------------------------
	''' <summary>
	'''		自クラスのインスタンスを新規作成し、全プロパティに現在のインスタンスの全プロパティを
	'''		コピーしてから、新規作成したインスタンスへの参照を戻します。</summary>
	''' <returns>自クラスのコピー</returns>
	''' <remarks>
	'''		<para>Histories 1.00 2008.05.20</para>
	'''</remarks>
	'''-------------------------------------------------------------------------------------
	Public Function Copy() As ZaiFwTsukisuExpansionData

		' The constructor gives the new instance its own empty dataset, which is then replaced
		' below.
		Dim CopyInstance As New ZaiFwTsukisuExpansionData

		' 仕訳入力起算月フラグをコピー
		CopyInstance.ShiwakeInputKaishiTsuki = Me.m_ShiwakeInputKaishiTsuki

		' 月数拡張情報データセットをコピー
		If Me.m_TsukisuExpansionDs Is Nothing Then
			' Keeps a missing dataset missing in the copy instead of leaving the empty dataset the
			' constructor made.
			CopyInstance.TsukisuExpansionDs = Nothing
		Else
			' DataSet.Copy copies both schema and rows, so the two objects can be edited or
			' disposed separately. The cast is needed because Copy is declared to return DataSet.
			CopyInstance.TsukisuExpansionDs = DirectCast(Me.m_TsukisuExpansionDs.Copy, CZaiTsukisuExpansionData)
		End If

		' メソッドの呼び出し元に新規作成したインスタンスへの参照を戻す
		Return CopyInstance

	End Function

	''' <summary>
	''' データセットの解放
	''' </summary>
	Public Sub Dispose()
		' 月数拡張情報データセットの破棄
		If m_TsukisuExpansionDs IsNot Nothing Then
			' The field still refers to the disposed dataset afterwards, so FindDataset and Copy
			' would hand out that disposed object.
			m_TsukisuExpansionDs.Dispose()
		End If
	End Sub
End Class
