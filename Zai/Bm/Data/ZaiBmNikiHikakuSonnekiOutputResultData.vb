' Holds the result of the month-comparison profit-and-loss output: a flag saying whether there is
' data to print, the output style, arrays of header and detail records, and a separate count. The
' properties only store and return references, so the arrays handed in are the same ones read
' back. Later changes the caller makes to those arrays show up here too.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 部門損益計算書印刷データクラス
''' 		  　　　　 　印刷データヘッダー部
''' 　　　    　印刷データ明細部
''' 　　　　　　 月比較出力パターン帳票
''' 　　　    　　月比較_From
''' 　　　    　　月比較_To
''' 　　　        損益金額
''' 　　　        構成比　％
''' </summary>
''' <remarks>
''' </remarks>
''' <history>
''' </history>
<ClassVersionAttribute("10.2.0")> _
Public Class ZaiBmNikiHikakuSonnekiOutputResultData
	Inherits Framework.Data.ResultData

	' 出力データがあるかの判定フラグ
	Private m_OutputDataFlg As Boolean = False

	' 出力スタイルヘッダ取得用
	Private m_OutputStyleDs As ZaiOutputStyleData

	''' <summary>
	''' Both arrays and the output style start as Nothing, so a reader must check them before
	''' indexing until a caller assigns them.
	''' </summary>
	Private m_NikiHikakuSonnekiOutputHeaderDs As CZaiBumonNikiHikakuSonnekiOutputHeaderData()

	Private m_NikiHikakuSonnekiOutputMeisaiDs As CZaiBumonNikiHikakuSonnekiOutputMeisaiData()

	' 配列の件数
	Private m_HairetsuNumber As Integer = 0

	' 出力データがあるかの判定フラグ
	Public Property OutputDataFlg() As Boolean
		Get
			Return m_OutputDataFlg
		End Get
		Set(ByVal Value As Boolean)
			m_OutputDataFlg = Value
		End Set
	End Property

	' 出力スタイルヘッダ取得用
	Public Property OutputStyleDs() As ZaiOutputStyleData
		Get
			Return m_OutputStyleDs
		End Get
		Set(ByVal Value As ZaiOutputStyleData)
			m_OutputStyleDs = Value
		End Set
	End Property

	' 月比較損益のヘッダ情報
	Public Property NikiHikakuSonnekiOutputHeaderDs() As CZaiBumonNikiHikakuSonnekiOutputHeaderData()
		Get
			Return m_NikiHikakuSonnekiOutputHeaderDs
		End Get
		Set(ByVal Value As CZaiBumonNikiHikakuSonnekiOutputHeaderData())
			m_NikiHikakuSonnekiOutputHeaderDs = Value
		End Set
	End Property

	' 月比較損益の明細情報
	Public Property NikiHikakuSonnekiOutputMeisaiDs() As CZaiBumonNikiHikakuSonnekiOutputMeisaiData()
		Get
			Return m_NikiHikakuSonnekiOutputMeisaiDs
		End Get
		Set(ByVal Value As CZaiBumonNikiHikakuSonnekiOutputMeisaiData())
			m_NikiHikakuSonnekiOutputMeisaiDs = Value
		End Set
	End Property

	' 配列の件数
	Public Property HairetsuNumber() As Integer
		Get
			' HairetsuNumber is kept apart from the arrays and is not derived from their lengths;
			' whoever fills them must set it to match.
			Return m_HairetsuNumber
		End Get
		Set(ByVal Value As Integer)
			m_HairetsuNumber = Value
		End Set
	End Property
End Class
