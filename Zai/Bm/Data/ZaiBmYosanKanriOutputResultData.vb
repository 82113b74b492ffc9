' Carries the result of an output step as plain properties: a flag, an output style object, a
' Chohyo number, a Hairetsu number and two arrays of header and meisai records. Each property only
' reads or writes its field with no checks, so the object holds whatever a caller sets, in any
' order.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 【ZaiBmYosanKanriOutputResultData】
''' 機能：部門別残高情報出力ResultData
''' 備考：
''' </summary>
<ClassVersion("1.0.0")>
Public Class ZaiBmYosanKanriOutputResultData
	Inherits ResultData

	Private m_OutputDataFlg As Boolean
	Private m_OutputStyleDs As ZaiOutputStyleData
	Private m_ChohyoNumber As Integer
	''' <summary>
	''' Both arrays, like the style object, start as Nothing; the setters keep the caller's array
	''' reference rather than a copy, so element changes made through the getter or by the caller
	''' show on both sides.
	''' </summary>
	Private m_YosanKanriHeaderDs() As CZaiBumonYosanKanriOutputHeaderData
	Private m_YosanKanriMeisaiDs() As CZaiBumonYosanKanriOutputMeisaiData
	''' <summary>
	''' Starts at 0 until set, and no code here ties it to the length of either array.
	''' </summary>
	Private m_HairetsuNumber As Integer

	Public Sub New()
	End Sub

	Public Property OutputDataFlg As Boolean
		Get
			Return m_OutputDataFlg
		End Get
		Set(ByVal value As Boolean)
			Me.m_OutputDataFlg = value
		End Set
	End Property
	Public Property OutputStyleDs() As ZaiOutputStyleData
		Get
			Return m_OutputStyleDs
		End Get
		Set(ByVal value As ZaiOutputStyleData)
			Me.m_OutputStyleDs = value
		End Set
	End Property
	Public Property ChohyoNumber As Integer
		Get
			Return m_ChohyoNumber
		End Get
		Set(ByVal value As Integer)
			m_ChohyoNumber = value
		End Set
	End Property
	Public Property YosanKanriHeaderDs() As CZaiBumonYosanKanriOutputHeaderData()
		Get
			Return m_YosanKanriHeaderDs
		End Get
		Set(ByVal value As CZaiBumonYosanKanriOutputHeaderData())
			m_YosanKanriHeaderDs = value
		End Set
	End Property
	Public Property YosanKanriMeisaiDs() As CZaiBumonYosanKanriOutputMeisaiData()
		Get
			Return m_YosanKanriMeisaiDs
		End Get
		Set(ByVal value As CZaiBumonYosanKanriOutputMeisaiData())
			m_YosanKanriMeisaiDs = value
		End Set
	End Property
	Public Property HairetsuNumber As Integer
		Get
			Return m_HairetsuNumber
		End Get
		Set(ByVal value As Integer)
			m_HairetsuNumber = value
		End Set
	End Property
End Class
