''' <summary>
''' Members of ZaiFwSeikyuKbnData that the journal screens read (058, 083, 019); the billing-kbn logic
''' fills them. Strings start empty like the other members.
''' </summary>
Partial Public Class ZaiFwSeikyuKbnData

	''' <summary>
	''' 請求書区分契約の検索キー内部ID (compared with SeikyuKbnSearchKeyNaibuID).
	''' </summary>
	Public Const C_SeikyuKbnNaibuID_Keiyaku As Integer = 1

	''' <summary>
	''' 適用開始日
	''' </summary>
	Public Property TaishoStartDate() As DateTime

	''' <summary>
	''' 紐付く科目・部門・補助科目2・UF科目のコード
	''' </summary>
	Public Property Kamoku() As String = String.Empty
	Public Property Bumon() As String = String.Empty
	Public Property CmmHojoKamokuCode() As String = String.Empty
	Public Property CmmUfKamokuCode() As String = String.Empty
	Public Property KamokuCode() As String = String.Empty
	Public Property BumonCode() As String = String.Empty

	''' <summary>
	''' 仕訳の請求区分 / 請求区分名
	''' </summary>
	Public Property ShiwakeSeikyuKbn() As String = String.Empty
	Public Property SeikyuKbnName() As String = String.Empty

	''' <summary>
	''' 内部ID, 取引区分内部ID, 部門・プロジェクト内部ID, 検索キー内部ID
	''' </summary>
	Public Property NaibuID() As Integer
	Public Property TorihikiNaibuID() As Integer
	Public Property BumonProjectNaibuID() As Integer
	Public Property SeikyuKbnSearchKeyNaibuID() As Integer

	''' <summary>
	''' 分類区分 ("0" 借方, "1" 貸方), 取引区分, 課税区分
	''' </summary>
	Public Property BunruiKbn() As String = String.Empty
	Public Property TorihikiKbn() As String = String.Empty
	Public Property KazeiKbn() As Integer

	''' <summary>
	''' 管理区分 "3" の比較値: 入力区分, 課税区分, 税率区分, 請求区分
	''' </summary>
	Public Property ControlValue1() As String = String.Empty
	Public Property ControlValue2() As Integer
	Public Property ControlValue3() As String = String.Empty
	Public Property ControlValue4() As String = String.Empty

	''' <summary>
	''' 特例名
	''' </summary>
	Public Property TokureiName() As String = String.Empty

	''' <summary>
	''' 請求区分番号 (as in the imported CSV), 消費税区分, 税率
	''' </summary>
	Public Property SeikyuKbnBango() As String = String.Empty
	Public Property ShohizeiKbn() As String = String.Empty
	Public Property ZeiritsuValue() As Decimal

	''' <summary>
	''' コード (Nothing のとき請求区分なし), 画面項目名 (the list's item as 003 frmZaiMsKanjoKamokuInput saves it: code:name, spaces removed), 標準・問題ありの選択肢
	''' </summary>
	Public Property NCode() As String
	Public ReadOnly Property SeikyuGamenKomokuName() As String
		Get
			Return Me.Code & ":" & Me.MasterHyojiName
		End Get
	End Property
	Public Property IsStandard() As Boolean
	Public Property IsProblems() As Boolean

	''' <summary>
	''' 入出金両用, 貸方 (入金) 用
	''' </summary>
	Public Property InOutShiyoKbn() As Boolean
	Public Property IsCredit() As Boolean

	''' <summary>
	''' The code under the name the fintech mapping screens use (= Code).
	''' </summary>
	Public Property Id() As Integer
		Get
			Return Me.Code
		End Get
		Set(value As Integer)
			Me.Code = value
		End Set
	End Property

	''' <summary>
	''' The code as the journal screens' invoice-kbn box shows and looks it up (= Code).
	''' </summary>
	Public Property SeikyuCode() As String
		Get
			Return Me.Code.ToString()
		End Get
		Set(value As String)
			Me.Code = CInt(value)
		End Set
	End Property

	''' <summary>
	''' The billing-kbn code under the name the shared import screen uses (= SeikyuKbn).
	''' </summary>
	Public Property Strike_Kbn_ID() As String
		Get
			Return Me.SeikyuKbn
		End Get
		Set(value As String)
			Me.SeikyuKbn = value
		End Set
	End Property

End Class
