' Adds members to the partial list-input control: a default property that says whether the tax
' field can be entered for a date, tax and billing-category checks, mapping-candidate tests on a
' row's partner name and summary, and calculator setup. IsEditableZeiritsu goes through the
' default property, which calls isShohizeiEnable. CheckNTokurei builds on
' CheckTargetKamokuCandidates, which calls the shared IsConditionsHit. InitCalculator reads
' ParentForm when it runs to set the calculator form's owner.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 仕訳一覧入力コントロールのうち、呼び出し元だけが残っていたメンバー
''' （既定プロパティ、税率・請求区分の判定、取引先名による候補の判定、計算機の初期化、貼り付け位置の種別）
''' </summary>
Partial Public Class ZaiFw2ShiwakeListInputControl

#Region "貼り付け位置の種別"
    ''' <summary>
    ''' 仕訳伝票拡張情報の貼り付け位置X（AnalysisPositionX）に入れる取込元の種別
    ''' （仕訳入力の追加情報種別と同じ値）
    ''' </summary>
    Private Enum AnalysisPositionXType As Integer
        ''' <summary>領収書</summary>
        Receipt = 1
        ''' <summary>財務インポート（入出金）</summary>
        ZaimFile = 2
        ''' <summary>銀行ファイル</summary>
        Bank = 3
        ''' <summary>アップロード（スマート・ストレージ）</summary>
        Upload = 4
        ''' <summary>BillOne</summary>
        BillOnePageData = 5
        ''' <summary>スマート請求</summary>
        SmartSeikyuKanriData = 6
    End Enum
#End Region

#Region "消費税"
    ''' <summary>
    ''' 伝票日付で消費税欄を入力できるか（免税事業者の期間は False）
    ''' </summary>
    ''' <param name="targetDate">伝票日付（Date.MinValue は翌期決算の税率有効日）</param>
    Default Public ReadOnly Property Item(ByVal targetDate As Date) As Boolean
        Get
            ' Through this default property, other members can write Me(date) for the tax-enable
            ' check.
            Return isShohizeiEnable(targetDate)
        End Get
    End Property

    ''' <summary>
    ''' 伝票日付で税率区分を設定できるか（消費税欄を入力できる日付のとき True）
    ''' </summary>
    ''' <param name="targetDate">伝票日付</param>
    Private Function IsEditableZeiritsu(ByVal targetDate As Date) As Boolean
        ' Because this goes through the default property, tax-rate editing follows exactly the
        ' same date rule as the tax field.
        Return Me(targetDate)
    End Function

    ''' <summary>
    ''' 伝票日付の消費税処理方法が税込経理か（税込の明細金額の合計を総額とするとき True）
    ''' </summary>
    ''' <param name="targetDate">伝票日付</param>
    Private Function IsConsumptionTaxInclusivePricing(ByVal targetDate As Date) As Boolean
        ' Only a processing method of "0" counts as tax-inclusive, so any other value gives False.
        Return GetShohizeiSetting(targetDate).ShohizeiShoriHoho = "0"
    End Function
#End Region

#Region "請求区分"
    ''' <summary>
    ''' インボイス経過措置の請求区分か（管理区分"3"）
    ''' </summary>
    Private Function IsKeikasochiSeikyuKbn(ByVal seikyu As ZaiFwSeikyuKbnData) As Boolean
        ' A null billing category gives False here and in IsTokureiSeikyuKbn, so callers need no
        ' separate null check.
        Return seikyu IsNot Nothing AndAlso seikyu.ControlKbn = "3"
    End Function

    ''' <summary>
    ''' インボイス特例の請求区分か（管理区分"1"）
    ''' </summary>
    Private Function IsTokureiSeikyuKbn(ByVal seikyu As ZaiFwSeikyuKbnData) As Boolean
        Return seikyu IsNot Nothing AndAlso seikyu.ControlKbn = "1"
    End Function
#End Region

#Region "ジェネレータ機能"
    ''' <summary>
    ''' 自科目（科目区分"0"）の取込マッピングで、取引先名が取引先名条件に合うか
    ''' </summary>
    ''' <param name="item">取込マッピング</param>
    ''' <param name="tradeName">行の取引先名</param>
    Private Function CheckTargetKamokuCandidates(ByVal item As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow, ByVal tradeName As String) As Boolean
        ' Only category "0" mappings are candidates, and any other category is rejected before the
        ' name is looked at.
        If item.KamokuType <> "0" Then Return False
        ' Without both a name and a condition there is nothing to match, so the mapping is not a
        ' candidate.
        If item.IsTradeNameNull OrElse item.IsTradeNameConditionsNull Then Return False
        ' A null row name is treated as empty, and surrounding spaces are removed before matching.
        ' For example, " ABC " with condition "2" and mapped "AB" is a hit.
        Return IsConditionsHit(If(tradeName, String.Empty).Trim, item.TradeName, item.TradeNameConditions)
    End Function

    ''' <summary>
    ''' 科目候補のうち、摘要と摘要条件（置き換え・前・後）を持つ取込マッピングか
    ''' </summary>
    ''' <param name="item">取込マッピング</param>
    ''' <param name="tradeName">行の取引先名</param>
    Private Function CheckNTokurei(ByVal item As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow, ByVal tradeName As String) As Boolean
        ' The name condition must hold first, and only then is the summary checked.
        If Not CheckTargetKamokuCandidates(item, tradeName) Then Return False
        If item.IsTekiyoNull OrElse item.IsTekiyoConditionsNull Then Return False
        ' Condition "4" and any other value are excluded here, even though IsConditionsHit accepts
        ' "4".
        Return item.TekiyoConditions = "1" OrElse item.TekiyoConditions = "2" OrElse item.TekiyoConditions = "3"
    End Function

    ''' <summary>
    ''' 文字列が条件に合うか（"1":含む "2":前方が一致 "3":後方が一致 "4":完全に一致、それ以外は合わない）
    ''' </summary>
    Private Shared Function IsConditionsHit(ByVal targetText As String, ByVal mapText As String, ByVal conditions As String) As Boolean
        ' Without this check, an empty mapped text would match every row under Contains,
        ' StartsWith or EndsWith.
        If String.IsNullOrEmpty(mapText) Then Return False
        Select Case conditions
            Case "1"
                Return targetText.Contains(mapText)
            Case "2"
                Return targetText.StartsWith(mapText, StringComparison.Ordinal)
            Case "3"
                Return targetText.EndsWith(mapText, StringComparison.Ordinal)
            ' Only the row text is cut to 100 bytes, so a longer name still equals a mapping that
            ' holds its first 100 bytes.
            Case "4"
                ' 取込マッピングの取引先名は100バイトで切って登録される
                Return Strings.MidB(targetText, 1, 100).Equals(mapText)
            Case Else
                ' Any other code, including a null condition, never matches.
                Return False
        End Select
    End Function
#End Region

#Region "計算機"
    ''' <summary>
    ''' 計算機（金額表示ラベルと計算機を載せたフォーム）を作成します。表示は ShowCalculator で行います。
    ''' </summary>
    Private Sub InitCalculator()
        Me.objCalculator = New GrapeCity.Win.Input.Calculator()
        Me.calculatorFrom = New FormEx With {
            .ShowInTaskbar = False,
            .FormBorderStyle = FormBorderStyle.None,
            .Visible = False,
            .Owner = Me.ParentForm}
        ' Both controls dock to the top, so the order of the two Add calls decides which one sits
        ' uppermost.
        Me.lblCalculatorDisplayKingaku.Dock = DockStyle.Top
        Me.lblCalculatorDisplayKingaku.Height = 24
        Me.objCalculator.Dock = DockStyle.Top
        Me.calculatorFrom.Controls.Add(Me.objCalculator)
        Me.calculatorFrom.Controls.Add(Me.lblCalculatorDisplayKingaku)
        ' Width is fixed at 160, and height is the label's 24 plus the calculator's own height.
        Me.calculatorFrom.ClientSize = New Size(160, Me.lblCalculatorDisplayKingaku.Height + Me.objCalculator.Height)
        ' イコールキーは計算機の右端（計算機のクライアント座標）
        Me.calculatorEqualRectangle = New Rectangle(Me.objCalculator.Width - 24, 0, 24, Me.objCalculator.Height)
    End Sub
#End Region

End Class
