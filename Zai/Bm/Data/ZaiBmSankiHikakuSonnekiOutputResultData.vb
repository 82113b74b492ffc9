' Holds the result of the three-period comparison profit-and-loss output: a data-present flag, the
' output style, header and detail record arrays, an occurrence class and an array count. Every
' property simply stores or returns its field. The arrays and the style object are therefore
' shared with the caller by reference rather than copied.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 計算書印刷データクラス
'''　　　　    　印刷データヘッダー部
'''　　　    　印刷データ明細部
''' 　　　    　部門3期比較損益計算書
''' 　　　        cy_制限版	
'''　　　        py1_制限版	
'''　　　        py2_制限版	
''' </summary>
''' <remarks>
''' </remarks>
''' <history>
''' </history>
<ClassVersionAttribute("10.2.0")> _
Public Class ZaiBmSankiHikakuSonnekiOutputResultData
	Inherits Framework.Data.ResultData

	' 出力データがあるかの判定フラグ
	Private m_OutputDataFlg As Boolean = False

	' 出力スタイルヘッダ取得用
	Private m_OutputStyleDs As ZaiOutputStyleData

	' 3期比較損益出力
	Private m_SankiHikakuSonnekiHeaderDs As CZaiBumonSankiHikakuSonnekiOutputHeaderData()

	'3期比較損益明細
	Private m_SankiHikakuSonnekiMeisaiDs As CZaiBumonSankiHikakuSonnekiOutputMeisaiData()

	' 発生区分	
	Private m_HasseiKbn As Integer

	' 配列の件数
	Private m_HairetsuNumber As Integer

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
			' The style field has no initializer, so this returns Nothing until a caller assigns
			' one.
			Return m_OutputStyleDs
		End Get
		Set(ByVal Value As ZaiOutputStyleData)
			m_OutputStyleDs = Value
		End Set
	End Property

	' ヘッダーデータ格納用
	Public Property SankiHikakuSonnekiHeaderDs() As CZaiBumonSankiHikakuSonnekiOutputHeaderData()
		Get
			Return m_SankiHikakuSonnekiHeaderDs
		End Get
		Set(ByVal Value As CZaiBumonSankiHikakuSonnekiOutputHeaderData())
			m_SankiHikakuSonnekiHeaderDs = Value
		End Set
	End Property

	' 明細データ格納用
	Public Property SankiHikakuSonnekiMeisaiDs() As CZaiBumonSankiHikakuSonnekiOutputMeisaiData()
		Get
			Return m_SankiHikakuSonnekiMeisaiDs
		End Get
		Set(ByVal Value As CZaiBumonSankiHikakuSonnekiOutputMeisaiData())
			m_SankiHikakuSonnekiMeisaiDs = Value
		End Set
	End Property

	' 発生区分	
	Public Property HasseiKbn() As Integer
		Get
			Return m_HasseiKbn
		End Get
		Set(ByVal Value As Integer)
			' This HasseiKbn is a separate field from the one of the same name in the input class;
			' nothing here copies it across, so the caller must set it.
			m_HasseiKbn = Value
		End Set
	End Property

	' 配列の件数
	Public Property HairetsuNumber() As Integer
		Get
			' A separate count that is not computed from the arrays; it stays 0 unless set.
			Return m_HairetsuNumber
		End Get
		Set(ByVal Value As Integer)
			m_HairetsuNumber = Value
		End Set
	End Property
End Class
