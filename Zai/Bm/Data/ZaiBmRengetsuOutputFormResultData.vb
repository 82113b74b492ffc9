Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 印刷結果格納用
'''     部門別月計表標準様式用
''' </summary>
''' <remarks>
''' クラスの説明
''' </remarks>
''' <history>
''' </history>
<ClassVersionAttribute("1.5.0")> _
Public Class ZaiBmRengetsuOutputFormResultData
	Inherits Framework.Data.ResultData

	''' <summary> 出力データの判定フラグ</summary>
	Private m_OutputDataFlg As Boolean

	''' <summary> 出力スタイルヘッダ取得用</summary>
	Private m_OutputStyleDs As ZaiOutputStyleData = New ZaiOutputStyleData

	''' <summary> 部門月計表(標準様式)のヘッダ情報</summary>
	Private m_RengetsuOutputFormHeaderDs As CZaiBumonRengetsuOutputFormHeaderData()

	''' <summary> 部門月計表の明細情報</summary>
	Private m_RengetsuOutputFormMeisaiDs As CZaiBumonRengetsuOutputFormMeisaiData()

	''' <summary> 配列の件数</summary>
	Private m_HairetsuNumber As Integer = Nothing

	''' <summary> 損益の出力ON/OFFフラグ</summary>
	Private m_SonnekiOutputKbn As Boolean

	''' <summary> 製造原価の出力on/offフラグ</summary>
	Private m_SeizoOutputKbn As Boolean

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
			' Only this object is created with the instance. The header and detail arrays are
			' not.
			Return m_OutputStyleDs
		End Get
		Set(ByVal Value As ZaiOutputStyleData)
			m_OutputStyleDs = Value
		End Set
	End Property

	''' <summary>	
	'''  部門月計表(標準様式)のヘッダ情報
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property RengetsuOutputFormHeaderDs() As CZaiBumonRengetsuOutputFormHeaderData()
		Get
			' This is Nothing until set. A reader must check for that before indexing.
			Return m_RengetsuOutputFormHeaderDs
		End Get
		Set(ByVal Value As CZaiBumonRengetsuOutputFormHeaderData())
			m_RengetsuOutputFormHeaderDs = Value
		End Set
	End Property

	''' <summary>	
	'''  部門月計表の明細情報
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property RengetsuOutputFormMeisaiDs() As CZaiBumonRengetsuOutputFormMeisaiData()
		Get
			' This is Nothing until set. Its length is not checked against the header array or
			' against HairetsuNumber.
			Return m_RengetsuOutputFormMeisaiDs
		End Get
		Set(ByVal Value As CZaiBumonRengetsuOutputFormMeisaiData())
			m_RengetsuOutputFormMeisaiDs = Value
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
			' The field is initialised with Nothing, which for an Integer means 0, so this
			' reads 0 until set. It is not tied to the length of either array.
			Return m_HairetsuNumber
		End Get
		Set(ByVal Value As Integer)
			m_HairetsuNumber = Value
		End Set
	End Property

	''' <summary>	
	''' 損益の出力ON/OFFフラグ
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property SonnekiOutputKbn() As Boolean
		Get
			' This is False until set, since Boolean fields default to False.
			Return m_SonnekiOutputKbn
		End Get
		Set(ByVal Value As Boolean)
			m_SonnekiOutputKbn = Value
		End Set
	End Property

	''' <summary>	
	''' 製造原価の出力on/offフラグ
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property SeizoOutputKbn() As Boolean
		Get
			' This is False until set. It is stored independently of SonnekiOutputKbn, and
			' nothing here ties the two together.
			Return m_SeizoOutputKbn
		End Get
		Set(ByVal Value As Boolean)
			m_SeizoOutputKbn = Value
		End Set
	End Property

End Class	'ZaiBmRengetsuOutputFormResultData
