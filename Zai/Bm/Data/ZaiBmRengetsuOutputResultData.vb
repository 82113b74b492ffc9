Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 印刷結果格納用
'''     部門月計表
''' </summary>
''' <remarks>
''' クラスの説明
''' </remarks>
''' <history>
''' </history>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiBmRengetsuOutputResultData
	Inherits Framework.Data.ResultData

	''' <summary> 出力データの判定フラグ</summary>
	Private m_OutputDataFlg As Boolean

	''' <summary> 出力スタイル取得用</summary>
	Private m_OutputStyleDs As ZaiOutputStyleData

	''' <summary> 単位</summary>
	Private m_Tanni As Integer

	''' <summary> 部門月計表のヘッダ情報</summary>
	Private m_RengetsuOutputHeaderDs As CZaiBumonRengetsuOutputHeaderData()

	''' <summary> 部門月計表の明細情報</summary>
	Private m_RengetsuOutputMeisaiDs As CZaiBumonRengetsuOutputMeisaiData()

	''' <summary> 配列の件数</summary>
	Private m_HairetsuNumber As Integer

	''' <summary>	
	'''  出力データの判定フラグ
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property OutputDataFlg() As Boolean
		Get
			' This is False until set, because the field has no initializer.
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
			' Unlike ZaiBmRengetsuOutputFormResultData, this class does not create the style
			' object, so it is Nothing until set.
			Return m_OutputStyleDs
		End Get
		Set(ByVal Value As ZaiOutputStyleData)
			m_OutputStyleDs = Value
		End Set
	End Property

	''' <summary>	
	'''  単位
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property Tanni() As Integer
		Get
			' This is 0 until set. It is stored as given, with no check on the allowed values.
			Return m_Tanni
		End Get
		Set(ByVal Value As Integer)
			m_Tanni = Value
		End Set
	End Property

	''' <summary>	
	''' 	部門月計表のヘッダ情報
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property RengetsuOutputHeaderDs() As CZaiBumonRengetsuOutputHeaderData()
		Get
			' This is Nothing until set. A reader must check before indexing.
			Return m_RengetsuOutputHeaderDs
		End Get
		Set(ByVal Value As CZaiBumonRengetsuOutputHeaderData())
			m_RengetsuOutputHeaderDs = Value
		End Set
	End Property

	''' <summary>	
	''' 部門月計表の明細情報
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property RengetsuOutputMeisaiDs() As CZaiBumonRengetsuOutputMeisaiData()
		Get
			' This is Nothing until set. Nothing here checks its length against the header
			' array.
			Return m_RengetsuOutputMeisaiDs
		End Get
		Set(ByVal Value As CZaiBumonRengetsuOutputMeisaiData())
			m_RengetsuOutputMeisaiDs = Value
		End Set
	End Property

	''' <summary>	
	'''  配列数
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property HairetsuNumber() As Integer
		Get
			' The count is stored on its own. Assigning either array does not change it, and a
			' value of 0 does not mean the arrays are empty.
			Return m_HairetsuNumber
		End Get
		Set(ByVal Value As Integer)
			m_HairetsuNumber = Value
		End Set
	End Property

End Class	'ZaiBmRengetsuOutputResultData
