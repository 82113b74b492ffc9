Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors

' Written for this build: the template of dgdMapping is the designer's .resx entry "dgdMapping.Data" (the base's and
' each screen's), which no .resx here holds. This gives the template the screens' own code reads, four rows a rule,
' made before Load so that InitData's copy and the key addresses (SetCellKeyAddress, read by key in .3.vb:315 and
' SetSheetFocus) hold them. The own-account screen (自科目): the trade name and its condition in column 0 and the
' contents, condition and amount condition in column 1 (the columns ResizeMapping widens at row 1; the accounting-book
' layout heads them 帳簿科目名称・条件 and 帳簿補助科目名称・条件 and disables (1, 3), JiKamoku.vb:835-840). The
' counter-account screen (相手科目): the first columns its InitData hides by service (0: contents, FocusKeyMostLeft
' "Contents"; 1 and 2: receipt element and contents, "ReceiptYoso"; 3 and 4: the book's account and sub-account names
' and the contents, "AiteKamokuName") and the description in (10, 0) (AiteKamoku.vb:876). Then the account, sub-account
' and department codes over their names, the categories and the special measure, each as the code names them; the
' keys one screen doesn't show stand in a hidden column. The cells bound to TokureiName (TokureiName, and
' AiteTokureiName, which the counter-account screen fills from mapping.TokureiName with the same combo,
' AiteKamoku.vb:867) and ReceiptYoso get the combo editor InitData fills (.10.vb:305-353); AiteKamokuMapping is the
' counter-account button (JiKamoku.vb:527, the only button the code handles). Headings from the screens' labels, the
' code's captions and comments, in header row 1, where the code writes its own headings and sets its filter
' (JiKamoku.vb:836-838, 1793, .3.vb:128). DummyFocusColumn is the cell the code parks the focus on (FocusKeyTemporary,
' which no file sets; the journal list control's parking cell of that name, 058 ZaiFw2ShiwakeListInputControl.4.vb:421).
Partial Public Class frmZaiFtSharedMappingBase

    ''' <summary>自科目のセル(キー, 列, 行)</summary>
    Private Shared ReadOnly JiKamokuCells As Object(,) = {
        {"TradeName", 0, 0}, {"TradeNameConditions", 0, 1},
        {"Contents", 1, 0}, {"ContentsConditions", 1, 1}, {"KingakuConditions", 1, 3},
        {"KamokuCode", 2, 0}, {"HojoCode", 2, 1}, {"BumonCode", 2, 2},
        {"KamokuName", 3, 0}, {"HojoName", 3, 1}, {"BumonName", 3, 2},
        {"InputKbn_Input", 4, 0}, {"ZeiritsuKbn_Input", 4, 1}, {"KazeiKbn_Input", 4, 2}, {"SeikyuKbn_Input", 4, 3},
        {"TokureiName", 5, 0}, {"AiteKamokuMapping", 5, 3}}

    ''' <summary>自科目の列見出しと列幅</summary>
    Private Shared ReadOnly JiKamokuHeaders As String() = {"取引先名称・条件", "内容・条件・金額条件", "科目・補助・部門", "名称", "入力・税率・課税・請求区分", "特例・相手科目"}
    Private Shared ReadOnly JiKamokuWidths As Integer() = {251, 251, 100, 110, 150, 100}

    ''' <summary>相手科目のセル(キー, 列, 行)</summary>
    Private Shared ReadOnly AiteKamokuCells As Object(,) = {
        {"Contents", 0, 0}, {"ContentsConditions", 0, 1}, {"KingakuConditions", 0, 3},
        {"ReceiptYoso", 1, 0},
        {"Contents2", 2, 0}, {"ContentsConditions2", 2, 1}, {"KingakuConditions2", 2, 3},
        {"AiteKamokuName", 3, 0}, {"AiteKamokuNameConditions", 3, 1}, {"AiteHojoName", 3, 2}, {"AiteHojoNameConditions", 3, 3},
        {"Contents3", 4, 0}, {"ContentsConditions3", 4, 1}, {"KingakuConditions3", 4, 3},
        {"KamokuCode", 5, 0}, {"HojoCode", 5, 1}, {"BumonCode", 5, 2},
        {"KamokuName", 6, 0}, {"HojoName", 6, 1}, {"BumonName", 6, 2},
        {"InputKbn_Input", 7, 0}, {"ZeiritsuKbn_Input", 7, 1},
        {"KazeiKbn_Input", 8, 0}, {"SeikyuKbn_Input", 8, 1},
        {"AiteTokureiName", 9, 0},
        {"Tekiyo", 10, 0}, {"TekiyoConditions", 10, 1}}

    ''' <summary>相手科目の列見出しと列幅</summary>
    Private Shared ReadOnly AiteKamokuHeaders As String() = {"内容・条件・金額条件", "要素", "内容・条件・金額条件", "帳簿科目・補助科目名称・条件", "内容・条件・金額条件",
                                                             "科目・補助・部門", "名称", "入力・税率区分", "課税・請求区分", "特例", "摘要・条件"}
    Private Shared ReadOnly AiteKamokuWidths As Integer() = {200, 90, 150, 160, 140, 100, 120, 80, 80, 100, 130}

    ''' <summary>どちらの画面でも見せないセル(隠し列に置きます)</summary>
    Private Shared ReadOnly HiddenCellKeys As String() = {
        "TradeName", "TradeNameConditions", "ReceiptYoso",
        "AiteKamokuName", "AiteKamokuNameConditions", "AiteHojoName", "AiteHojoNameConditions",
        "Contents2", "ContentsConditions2", "KingakuConditions2",
        "Contents3", "ContentsConditions3", "KingakuConditions3",
        "Tekiyo", "TekiyoConditions", "TokureiName", "AiteTokureiName", "AiteKamokuMapping",
        "ServiceType", "KamokuType", "DataClass", "Payment", "Renban", "AiteRenban", "PreferenceOrder", "DummyFocusColumn"}

    ''' <summary>テンプレート(1ルール4行)を作ってから読み込みます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Dim isAiteKamoku As Boolean = TypeOf Me Is frmZaiFtSharedMappingAiteKamoku
        Dim cells As Object(,) = If(isAiteKamoku, AiteKamokuCells, JiKamokuCells)
        Dim headers As String() = If(isAiteKamoku, AiteKamokuHeaders, JiKamokuHeaders)
        Dim widths As Integer() = If(isAiteKamoku, AiteKamokuWidths, JiKamokuWidths)
        Dim layout As New Template()
        layout.Cells.MaxRows = 4
        For column As Integer = 0 To headers.Length - 1
            layout.ColumnHeaders(column, 1).Value = headers(column)
            layout.Cells.SetColumnWidth(column, widths(column))
        Next
        For i As Integer = 0 To cells.GetLength(0) - 1
            layout.Cells.SetKey(CStr(cells(i, 0)), CInt(cells(i, 1)), CInt(cells(i, 2)))
        Next
        ' The keys this screen doesn't show: four a row in the hidden columns after its own.
        Dim hiddenIndex As Integer = 0
        For Each key As String In HiddenCellKeys
            If Not layout.Cells.HasKey(key) Then
                Dim column As Integer = headers.Length + hiddenIndex \ 4
                layout.Cells.SetKey(key, column, hiddenIndex Mod 4)
                layout.Cells.SetColumnWidth(column, 0)
                hiddenIndex += 1
            End If
        Next
        For Each key As String In {"TokureiName", "AiteTokureiName"}
            layout.Cells(key).DataField = "TokureiName"
            layout.Cells(key).Editor = New SuperiorComboEditor()
        Next
        layout.Cells("ReceiptYoso").DataField = "ReceiptYoso"
        layout.Cells("ReceiptYoso").Editor = New SuperiorComboEditor()
        layout.Cells("AiteKamokuMapping").Editor = New ButtonEditor()
        Me.dgdMapping.Template = layout
        FocusKeyTemporary = "DummyFocusColumn"
        MyBase.OnLoad(e)
    End Sub

End Class
