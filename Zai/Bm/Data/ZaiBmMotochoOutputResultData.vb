Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 印刷結果格納用
'''     部門用元帳出力パターン帳票
''' </summary>
''' <remarks>
''' クラスの説明
''' </remarks>
''' <history>
''' </history>
Public Class ZaiBmMotochoOutputResultData
	Inherits ZaiFw2MotochoOutputResultDataBase

	''' <summary> 部門元帳</summary>
	Private _BumonMotochoHeaderDs As CZaiMotochoHeaderData = Nothing

	''' <summary> 部門元帳明細</summary>
	Private _BumonMotochoMeisaiDs As CZaiMotochoMeisaiData = Nothing

	''' <summary>	
	'''  部門元帳
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property BumonMotochoHeaderDs() As CZaiMotochoHeaderData
		Get
			' The field starts as Nothing, so this returns Nothing until the setter has run.
			' Callers reading the header before it is filled must allow for that.
			Return _BumonMotochoHeaderDs
		End Get
		Set(ByVal Value As CZaiMotochoHeaderData)
			' The value is stored as given, with no check, and Nothing is accepted.
			_BumonMotochoHeaderDs = Value
		End Set
	End Property

	''' <summary>	
	'''  部門元帳明細
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	''' <history>
	''' </history>
	Public Property BumonMotochoMeisaiDs() As CZaiMotochoMeisaiData
		Get
			' The field starts as Nothing, like the header, so a detail read before it is set
			' comes back as Nothing.
			Return _BumonMotochoMeisaiDs
		End Get
		Set(ByVal Value As CZaiMotochoMeisaiData)
			_BumonMotochoMeisaiDs = Value
		End Set
	End Property

End Class	'ZaiBmMotochoOutputResultData
