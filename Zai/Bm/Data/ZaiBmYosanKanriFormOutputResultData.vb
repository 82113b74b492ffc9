' Holds the result for the department budget-management standard-form output. It has a
' data-present flag, the output style, a report number, header and detail record arrays, an array
' count, and two Boolean switches for the profit-and-loss and manufacturing-cost sections. All
' members are plain fields behind get/set properties with no logic. The object is a passive
' container that the report builder fills and the printing side reads, and no order of calls is
' enforced.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 印刷結果格納用
'''     部門予算管理表 標準様式用
''' </summary>
''' <remarks></remarks>
''' <history>
''' </history>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiBmYosanKanriFormOutputResultData
	Inherits Framework.Data.ResultData

	Private m_OutputDataFlg As Boolean 'OutputDataFlg
	''' <summary>
	''' This field has no initializer, so OutputStyleDs returns Nothing until assigned, unlike the
	''' output classes that create the style object up front.
	''' </summary>
	Private m_OutputStyleDs As ZaiOutputStyleData 'OutputStyleDs
	''' <summary>
	''' ChohyoNumber is an integer report number that defaults to 0; this class accepts any Integer
	''' without checking it.
	''' </summary>
	Private m_ChohyoNumber As Integer
	Private m_YosanKanriHeaderDs As CZaiBumonYosanKanriFormOutputHeaderData()
	Private m_YosanKanriMeisaiDs As CZaiBumonYosanKanriFormOutputMeisaiData()
	''' <summary>
	''' HairetsuNumber is independent of the two arrays' lengths, and nothing here keeps them in
	''' step.
	''' </summary>
	Private m_HairetsuNumber As Integer
	''' <summary>
	''' Both output switches default to False, so neither section is flagged for output unless a
	''' caller sets it.
	''' </summary>
	Private m_SonnekiOutputKbn As Boolean
	Private m_SeizoOutputKbn As Boolean

	''' <summary>
	''' 出力データの判定フラグ
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Property OutputDataFlg() As Boolean
		Get
			Return m_OutputDataFlg
		End Get
		Set(ByVal value As Boolean)
			m_OutputDataFlg = value
		End Set
	End Property

	''' <summary>
	''' 出力スタイルデータ取得用 
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Property OutputStyleDs() As ZaiOutputStyleData
		Get
			Return m_OutputStyleDs
		End Get
		Set(ByVal value As ZaiOutputStyleData)
			m_OutputStyleDs = value
		End Set
	End Property

	''' <summary>
	''' 帳票番号のデータ
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Property ChohyoNumber() As Integer
		Get
			Return m_ChohyoNumber
		End Get
		Set(ByVal value As Integer)
			m_ChohyoNumber = value
		End Set
	End Property

	''' <summary>
	''' 部門予算管理標準のヘッダ情報
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Property YosanKanriHeaderDs() As CZaiBumonYosanKanriFormOutputHeaderData()
		Get
			Return m_YosanKanriHeaderDs
		End Get
		Set(ByVal value As CZaiBumonYosanKanriFormOutputHeaderData())
			m_YosanKanriHeaderDs = value
		End Set
	End Property

	''' <summary>
	''' 部門予算管理標準の明細情報
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Property YosanKanriMeisaiDs() As CZaiBumonYosanKanriFormOutputMeisaiData()
		Get
			Return m_YosanKanriMeisaiDs
		End Get
		Set(ByVal value As CZaiBumonYosanKanriFormOutputMeisaiData())
			m_YosanKanriMeisaiDs = value
		End Set
	End Property

	''' <summary>
	''' 配列用
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Property HairetsuNumber() As Integer
		Get
			Return m_HairetsuNumber
		End Get
		Set(ByVal value As Integer)
			m_HairetsuNumber = value
		End Set
	End Property

	''' <summary>
	''' 部門予算管理標準の損益計算書出力用出力区分
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Property SonnekiOutputKbn() As Boolean
		Get
			Return m_SonnekiOutputKbn
		End Get
		Set(ByVal value As Boolean)
			m_SonnekiOutputKbn = value
		End Set
	End Property

	''' <summary>
	''' 部門予算管理標準の製造原価設定覧出力用出力区分
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Property SeizoOutputKbn() As Boolean
		Get
			Return m_SeizoOutputKbn
		End Get
		Set(ByVal value As Boolean)
			m_SeizoOutputKbn = value
		End Set
	End Property

End Class	'ZaiBmYosanKanriFormOutputResultData
