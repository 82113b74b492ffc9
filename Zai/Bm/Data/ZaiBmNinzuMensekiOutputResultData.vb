Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 部門人件費・面積比較表データクラス
''' </summary>
''' <remarks>
''' 
''' </remarks>
''' <history>
''' </history>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiBmNinzuMensekiOutputResultData
	Inherits Framework.Data.ResultData

	''' <summary> 出力データがあるかの判定フラグ</summary>
	Private m_OutputDataFlg As Boolean

	''' <summary> 出力スタイルヘッダ取得用</summary>
	Private m_OutputStyleDs As ZaiOutputStyleData = New ZaiOutputStyleData

	''' <summary> 人件費・面積比較(計上先)</summary>
	Private m_NinniShukeisakiOutputHeaderDs As CZaiBumonNinzuMensekiOutputHeaderData = New CZaiBumonNinzuMensekiOutputHeaderData

	''' <summary> 人件費・面積比較(計上先)</summary>
	Private m_NinniShukeisakiOutputMeisaiDs As CZaiBumonNinzuMensekiOutputMeisaiData = New CZaiBumonNinzuMensekiOutputMeisaiData

	''' <summary>	
	'''  出力データがあるかの判定フラグ
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property OutputDataFlg() As Boolean
		Get
			' This is False until the producer sets it, as the field has no initializer.
			Return m_OutputDataFlg
		End Get
		Set(ByVal Value As Boolean)
			m_OutputDataFlg = Value
		End Set
	End Property

	''' <summary>	
	'''  出力スタイルヘッダ取得用
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property OutputStyleDs() As ZaiOutputStyleData
		Get
			' The style object is created with the instance, so this returns an empty object
			' rather than Nothing until replaced. Assigning Nothing through the setter would
			' undo that.
			Return m_OutputStyleDs
		End Get
		Set(ByVal Value As ZaiOutputStyleData)
			m_OutputStyleDs = Value
		End Set
	End Property

	''' <summary>	
	'''  人件費・面積比較(計上先)
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property NinniShukeisakiOutputHeaderDs() As CZaiBumonNinzuMensekiOutputHeaderData
		Get
			' Header and detail are each a single object here, not an array as in the
			' comparison and monthly classes. Both are created with the instance.
			Return m_NinniShukeisakiOutputHeaderDs
		End Get
		Set(ByVal Value As CZaiBumonNinzuMensekiOutputHeaderData)
			m_NinniShukeisakiOutputHeaderDs = Value
		End Set
	End Property

	''' <summary>	
	'''  人件費・面積比較(計上先)
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property NinniShukeisakiOutputMeisaiDs() As CZaiBumonNinzuMensekiOutputMeisaiData
		Get
			' This is created with the instance, like the header, so it reads as an empty
			' object until the producer replaces it.
			Return m_NinniShukeisakiOutputMeisaiDs
		End Get
		Set(ByVal Value As CZaiBumonNinzuMensekiOutputMeisaiData)
			m_NinniShukeisakiOutputMeisaiDs = Value
		End Set
	End Property
End Class	'ZaiBmNinzuMensekiOutputResultData
