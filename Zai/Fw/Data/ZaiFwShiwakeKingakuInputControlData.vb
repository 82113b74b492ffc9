' Holds two independent Boolean flags, one for zero-amount input and one for negative-amount
' input, each False until set and stored or returned through its property without any check.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute


''' <summary>
''' 仕訳金額入力制御マスターデータクラス
''' </summary>
''' <remarks>
'''		履歴: 2004.05.31.新規作成
''' </remarks>
<ClassVersion("10.1.0")> Public Class ZaiFwShiwakeKingakuInputControlData

	''' <summary>0円入力区分</summary>
	Private m_ShiwakeKingakuZeroInputKbn As Boolean = False
	''' <summary>マイナス入力区分</summary>
	Private m_ShiwakeKingakuMinusInputKbn As Boolean = False

	''' <summary>
	''' 0円入力区分プロパティ
	''' </summary>
	''' <value>0円入力区分</value>
	Public Property ShiwakeKingakuZeroInputKbn() As Boolean
		Get
			' Returns False unless the setter has stored True.
			Return m_ShiwakeKingakuZeroInputKbn
		End Get

		Set(ByVal Value As Boolean)
			m_ShiwakeKingakuZeroInputKbn = Value
		End Set
	End Property

	''' <summary>
	''' マイナス入力区分プロパティ
	''' </summary>
	''' <value>マイナス入力区分</value>
	Public Property ShiwakeKingakuMinusInputKbn() As Boolean
		Get
			Return m_ShiwakeKingakuMinusInputKbn
		End Get

		Set(ByVal Value As Boolean)
			' The zero-amount flag is not checked here, so any combination of the two flags can be
			' stored.
			m_ShiwakeKingakuMinusInputKbn = Value
		End Set
	End Property

End Class
