Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 印刷結果格納用
'''     部門マスタ一覧表用
''' </summary>
''' <remarks>
''' クラスの説明
''' </remarks>
''' <history>
''' </history>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiBmOutputResultData
	Inherits Framework.Data.ResultData

	''' <summary> 出力データの判定フラグ</summary>
	Private m_OutputDataFlg As Boolean

	''' <summary> 出力スタイルヘッダ取得用</summary>
	Private m_OutputStyleDs As ZaiOutputStyleData = New ZaiOutputStyleData

	''' <summary> 部門印刷データ</summary>
	Private m_BumonOutputDs As CZaiBumonOutputData = New CZaiBumonOutputData

	''' <summary>	
	''' 出力データの判定フラグ
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property OutputDataFlg() As Boolean
		Get
			' This is False until set, so a result that was never filled reads as having no
			' output.
			Return m_OutputDataFlg
		End Get
		Set(ByVal Value As Boolean)
			m_OutputDataFlg = Value
		End Set
	End Property

	''' <summary>	
	''' 出力スタイルヘッダ取得用
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property OutputStyleDs() As ZaiOutputStyleData
		Get
			' The style object is created with the instance, so this is not Nothing unless
			' Nothing is assigned.
			Return m_OutputStyleDs
		End Get
		Set(ByVal Value As ZaiOutputStyleData)
			m_OutputStyleDs = Value
		End Set
	End Property

	''' <summary>	
	''' 部門印刷データ
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property BumonOutputDs() As CZaiBumonOutputData
		Get
			' This is created with the instance, so a reader gets an empty object rather than
			' Nothing until it is replaced.
			Return m_BumonOutputDs
		End Get
		Set(ByVal Value As CZaiBumonOutputData)
			m_BumonOutputDs = Value
		End Set
	End Property

End Class	'ZaiBmOutputResultData
