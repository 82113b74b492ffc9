' Loads statement rows into grid sheets and lets the user map each row to an e-Tax account item
' picked from a taxonomy tree. SetKessanshoData fills a sheet, SetTree builds the tree for the
' selected tab, and SetTreeNode takes the selected node's key, validates it through CheckSetValue
' and, on success, writes the item into columns 3 to 5 through SetSheetValue. The active sheet of
' dgdZaimu is the shared state: SelectSheet must have set it for the current tab before
' CheckSetValue, SetSheetValue, ClearETaxName or SetDefultMapping run, because they all read or
' write rows of that sheet by index. Cell colours come from GetBackColor plus fixed industry and
' unmapped colours.
Imports GrapeCity.Win.ElTabelle
Imports Infragistics.Win.UltraWinTree
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Ks.Data

Partial Public Class frmZaiKsCSVKessanshoMappingInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "メンバ変数 "


#End Region

#Region "非同期の排他制御"
#End Region

#Region "イベントハンドラ"


    ''' <summary>
    ''' Loads one sheet: the row count becomes MaxRows, the data set is bound as data source, and
    ''' only when CheckDenshi returns False is each row's columns 0 to 5 written and coloured by
    ''' hand. Redraw is off for the whole fill so the row-by-row writes are painted once at the end.
    ''' </summary>
    Private Sub SetKessanshoData(ByRef data As CZaiCSVKessanshoData, ByRef sheet As JalnorexSheetEx, Optional ByVal isRichText As Boolean = False)

        'ローカル変数定義
        Dim rowDef As CZaiCSVKessanshoData.C_ZaiCSVKessanshoRow
        Dim rowNo As Integer
        Dim cnt As Integer
        Dim cellBackColor As Color
        'シート非表示
        sheet.Redraw = False

        ' Sizing to the table first lets rowDef.Renban be used directly as the row index below, so
        ' each Renban is expected to lie in 0 to MaxRows-1.
        sheet.MaxRows = data.C_ZaiCSVKessansho.Rows.Count

        'OnValidatingイベントを発生させない（発生すると直接入力KeyUpでエラーになる）
        sheet.Controller.IsFocusMoveOnEnter = False
        sheet.Controller.IsMoveOnTab = False

        'シートヘッダー移動抑止
        sheet.ColumnHeaders.GetRow(0).AllowResize = False
        sheet.ColumnHeaders.GetRow(1).AllowResize = False

        'シートヘッダー列幅広げること把握
        sheet.ColumnHeaders.GetColumn(4).AllowResize = False
        ' Columns 4 and 5 keep a fixed width; ColumnWidthAjust only widens columns 1 and 3.
        sheet.ColumnHeaders.GetColumn(5).AllowResize = False

        'Cell入力禁止
        sheet.Controller.InitCell()

        'データソース設定
        sheet.DataSource = data

        '電子仕訳データない場合、計算書情報シートの'マッピング済'列を更新しない
        If Not CheckDenshi() Then

            'シートに値を設定
            For Each rowDef In data.C_ZaiCSVKessansho.Rows

                rowNo = rowDef.Renban

                sheet(0, rowNo).Value = rowDef.Code

                ' Indentation is 12 per level, so Indent 2 indents the name by 24; DataTypeName
                ' appends a suffix for the row's data type.
                sheet(1, rowNo).TextIndent = rowDef.Indent * 12
                sheet(1, rowNo).Text = rowDef.Name & DataTypeName(rowDef.DataType)

                ' In rich-text mode column 2 of the note sheet receives the plain text of Naiyo
                ' instead of the amount, whichever sheet was passed in.
                If isRichText Then
                    '転記の場合
                    Me.shtChuki(2, rowNo).Value = RichTextConverter.RTFtoText(rowDef.Naiyo)
                Else
                    sheet(2, rowNo).Value = rowDef.NKingaku
                End If

                ' DataType 0 is passed as the title flag, the same rule CheckSetValue applies:
                ' DataType 0 rows map only to title items.
                sheet(3, rowNo).Value = GetEtaxName(rowDef.eTaxKamokuName, rowDef.eTaxIndustry,
                    rowDef.eTaxCategory, rowDef.DataType = 0)
                sheet(4, rowNo).Value = rowDef.eTaxIndustry

                ' Every cell of the row first gets the common colour from GetBackColor; columns 4
                ' and 5 may be overridden below.
                cellBackColor = GetBackColor(rowNo, sheet, rowDef)

                '値を設定
                For cnt = 0 To 5
                    sheet.Controller.SetCellBackColor(New Position(cnt, rowNo), cellBackColor)
                Next

                '業種列を設定
                If rowDef.eTaxIndustry <> String.Empty AndAlso
                    rowDef.eTaxIndustry <> baseIndustry Then
                    ' The industry cell is highlighted only when an industry is set and differs
                    ' from baseIndustry; an empty industry keeps the row colour.
                    sheet.Controller.SetCellBackColor(New Position(4, rowNo), BackColor_Industry)
                End If
                ' Input number 0 means unmapped: column 5 stays blank with the unmapped colour;
                ' otherwise the number is padded to three digits, so 7 shows as 007.
                If rowDef.eTaxInputNumber = 0 Then
                    sheet.Controller.SetCellBackColor(New Position(5, rowNo), BackColor_UnMapping)
                Else
                    sheet(5, rowNo).Value = String.Format("{0:000}", rowDef.eTaxInputNumber)
                End If
            Next
        End If

        'シートアクティブ位置設定
        If sheet.MaxRows <> 0 Then
            ' The cursor starts on the input-number column of row 0; an empty sheet gets no active
            ' position.
            sheet.ActivePosition = New Position(5, 0)
        End If

        'シート表示
        sheet.Redraw = True

    End Sub

    ''' <summary>
    ''' Checks whether item inputNumber of the given industry may be mapped to row rowIndex, and
    ''' writes it through SetSheetValue only when every check passes; any other result leaves the
    ''' row untouched for the caller to report. sht goes only to GetETaxData, while the row is read
    ''' from dgdZaimu's active sheet, so both should be the same sheet.
    ''' </summary>
    Private Function CheckSetValue(ByVal rowIndex As Integer, ByVal industry As String, ByVal inputNumber As Integer, ByVal sht As Sheet) As CodeCheck

        Dim eTaxKamokuRow As Fw.Data.ZaiEtaxKanjoKamokuData.M_ZaiEtaxKanjoKamokuRow
        Dim csvKessanshoRow As CZaiCSVKessanshoData.C_ZaiCSVKessanshoRow
        Dim sp As String()

        '入力番号からデータ抽出
        eTaxKamokuRow = GetETaxData(industry, inputNumber, sht)

        If eTaxKamokuRow Is Nothing Then
            Return CodeCheck.NotExistCode
        End If

        csvKessanshoRow = CType(dgdZaimu.ActiveSheet.DataSource, CZaiCSVKessanshoData).C_ZaiCSVKessansho(rowIndex)

        ' For "NT" items the row code is split on '-': a '000' row (e.g. "A-000") is rejected as
        ' MajorSetAny when RepeatSetKbn is above 1, and as MajorSetUpper when it is 1 and
        ' chukiCheckChildDisabled holds the number; a non-'000' row with RepeatSetKbn 1 is
        ' rejected as MinorSetUpper when chukiCheckChildEnabled holds it.
        If eTaxKamokuRow.Industry = "NT" Then
            ' A code without exactly one '-' yields a part count other than 2 and passes all three
            ' NT checks.
            sp = csvKessanshoRow.Code.Split(New Char() {"-"c})

            If sp.Count = 2 AndAlso sp(1) = "000" AndAlso eTaxKamokuRow.RepeatSetKbn > 1 Then
                '大項目かつ「必須」「任意」なのに「000」
                Return CodeCheck.MajorSetAny
            End If

            '前提条件　逐番4桁目=0
            '@2015/5/1 勘定科目マスター.階層>2、データタイプ=3 なのに取引先が登録されている
            'v3.6テスト項目186 3)の前提条件追加、No.69　古いアクセスマッピング問題
            If sp.Count = 2 AndAlso sp(1) = "000" AndAlso eTaxKamokuRow.RepeatSetKbn = 1 AndAlso chukiCheckChildDisabled.ContainsKey(inputNumber) Then
                '大項目なのにコードが上位に設定されている
                Return CodeCheck.MajorSetUpper
            End If

            'v3.6テスト項目195 5、No.115
            If sp.Count = 2 AndAlso sp(1) <> "000" AndAlso eTaxKamokuRow.RepeatSetKbn = 1 AndAlso chukiCheckChildEnabled.ContainsKey(inputNumber) Then
                '逐番4桁目=0　勘定科目マスター.熊手金額前残(1年)=0かつ勘定科目マスター.熊手金額後残(1年)=0かつ勘定科目マスター.熊手取引件数(1年)=0かつ
                '勘定科目マスター.熊手金額前残(2年)=0かつ勘定科目マスター.熊手金額後残(2年)=0かつ勘定科目マスター.熊手取引件数(2年)=0
                '任意をマッピングするとき、上位は必須マッピング漏れとならないため
                Return CodeCheck.MinorSetUpper
            End If

        Else
            ' For other industries the title flag must match: a DataType 0 row takes only a title
            ' item, any other row only a non-title item.
            If csvKessanshoRow.DataType = 0 Then
                If Not eTaxKamokuRow.IsTitle Then
                    'タイトルに一般科目
                    Return CodeCheck.NoneTitle
                End If
            Else
                If eTaxKamokuRow.IsTitle Then
                    '一般科目にタイトル
                    Return CodeCheck.NoneDetail
                End If
            End If
        End If

        'シート項目設定
        SetSheetValue(rowIndex, eTaxKamokuRow, csvKessanshoRow)

        'Return
        Return CodeCheck.NoError

    End Function

    ''' <summary>
    ''' Writes name, industry and three-digit input number into columns 3 to 5 of the active sheet
    ''' and recolours columns 4 and 5; column 4 gets the industry colour when the item's industry
    ''' differs from baseIndustry, otherwise the same colour as column 5.
    ''' </summary>
    Private Sub SetSheetValue(ByVal rowIndex As Integer,
                              ByVal eTaxKamokuRow As Fw.Data.ZaiEtaxKanjoKamokuData.M_ZaiEtaxKanjoKamokuRow,
                              ByVal csvKessanshoRow As CZaiCSVKessanshoData.C_ZaiCSVKessanshoRow)

        'ローカル変数定義
        Dim backColor As Color
        'シート項目設定
        Me.dgdZaimu.ActiveSheet(3, rowIndex).Value = GetEtaxName(eTaxKamokuRow.KamokuName,
                                                                 eTaxKamokuRow.Industry,
                                                                 eTaxKamokuRow.Category,
                                                                 eTaxKamokuRow.IsTitle)
        Me.dgdZaimu.ActiveSheet(4, rowIndex).Value = eTaxKamokuRow.Industry
        Me.dgdZaimu.ActiveSheet(5, rowIndex).Value = String.Format("{0:000}", eTaxKamokuRow.InputNumber)
        '背景色取得
        backColor = GetBackColor(rowIndex, CType(Me.dgdZaimu.ActiveSheet, JalnorexSheetEx), csvKessanshoRow)
        '色設定
        CType(Me.dgdZaimu.ActiveSheet, JalnorexSheetEx).Controller.SetCellBackColor(
            New Position(4, rowIndex), If(eTaxKamokuRow.Industry = baseIndustry, backColor, BackColor_Industry))
        CType(Me.dgdZaimu.ActiveSheet, JalnorexSheetEx).Controller.SetCellBackColor(
            New Position(5, rowIndex), backColor)


    End Sub

    ''' <summary>
    ''' Empties columns 3 to 5 of the row; only column 5 is recoloured, to the unmapped colour,
    ''' while column 4 keeps whatever colour it had.
    ''' </summary>
    Private Sub ClearETaxName(ByVal rowIndex As Integer)

        'シート項目クリア
        Me.dgdZaimu.ActiveSheet(3, rowIndex).Value = String.Empty
        Me.dgdZaimu.ActiveSheet(4, rowIndex).Value = String.Empty
        Me.dgdZaimu.ActiveSheet(5, rowIndex).Value = String.Empty

        'シート項目設定
        CType(Me.dgdZaimu.ActiveSheet, JalnorexSheetEx).Controller.SetCellBackColor(
           New Position(5, rowIndex),
           Me.BackColor_UnMapping)

    End Sub

    ''' <summary>
    ''' Looks up a default mapping by the row's YosoKbn and stops at the first hit: exact code with
    ''' matching title flag; then, only for codes starting with "NT", either the first five
    ''' characters when the part after the first '-' is "00000", or the part before the first '-'
    ''' and finally "NT000000", both with matching title flag. A hit whose e-Tax item exists is
    ''' applied through SetSheetValue; otherwise the row stays as it was.
    ''' </summary>
    Private Sub SetDefultMapping(ByVal targerDs As CZaiCSVKessanshoData, ByVal rowIndex As Integer)

        Dim defaultMapping As Zai.Fw.Data.ZaiEtaxKanjoKamokuMappingGenponData.M_ZaiEtaxKanjoKamokuMappingGenponRow
        Dim eTaxRow As Fw.Data.ZaiEtaxKanjoKamokuData.M_ZaiEtaxKanjoKamokuRow
        Dim cell As Position

        '一般
        defaultMapping = (From row In Me.resultData.eTaxKanjoKamokuMappingGenponData.M_ZaiEtaxKanjoKamokuMappingGenpon
                             Where row.Code = targerDs.C_ZaiCSVKessansho(rowIndex).YosoKbn _
                             AndAlso row.IsTitle = (targerDs.C_ZaiCSVKessansho(rowIndex).DataType = 0)
                             Select row
                             ).FirstOrDefault

        '取引先区分あり
        If defaultMapping Is Nothing AndAlso targerDs.C_ZaiCSVKessansho(rowIndex).YosoKbn.StartsWith("NT") Then

            '例外「00000」にてマッピングデータ未登録の場合、切り上げしないで返す
            If (targerDs.C_ZaiCSVKessansho(rowIndex).YosoKbn.Split(New Char() {"-"c})(1) = "00000") Then

                ' E.g. YosoKbn "NT123-00000" is looked up as "NT123", without the title-flag
                ' condition the other lookups use.
                defaultMapping = (From row In Me.resultData.eTaxKanjoKamokuMappingGenponData.M_ZaiEtaxKanjoKamokuMappingGenpon
                             Where row.Code = targerDs.C_ZaiCSVKessansho(rowIndex).YosoKbn.Substring(0, 5)
                             Select row
                             ).FirstOrDefault
            Else
                '取引先あり
                '伴体科目　取引先あり上位
                defaultMapping = (From row In Me.resultData.eTaxKanjoKamokuMappingGenponData.M_ZaiEtaxKanjoKamokuMappingGenpon
                            Where row.Code = targerDs.C_ZaiCSVKessansho(rowIndex).YosoKbn.Split(New Char() {"-"c}).First AndAlso
                            row.IsTitle = (targerDs.C_ZaiCSVKessansho(rowIndex).DataType = 0)
                                Select row
                                ).FirstOrDefault
                ' This last fallback applies only in the branch whose second part is not "00000".
                If defaultMapping Is Nothing Then
                    'その他
                    defaultMapping = (From row In Me.resultData.eTaxKanjoKamokuMappingGenponData.M_ZaiEtaxKanjoKamokuMappingGenpon
                                Where "NT000000" = row.Code AndAlso
                                row.IsTitle = (targerDs.C_ZaiCSVKessansho(rowIndex).DataType = 0)
                                Select row
                                ).FirstOrDefault
                End If

            End If

        End If

        ' Nothing found: the row is unchanged and its error mark is not cleared.
        If defaultMapping Is Nothing Then
            Return
        End If

        ' The mapping's Industry, Category and Code are passed here, a different argument set from
        ' the industry and input number CheckSetValue uses.
        eTaxRow = Me.GetETaxData(defaultMapping.Industry, defaultMapping.Category, defaultMapping.Code)

        If Not eTaxRow Is Nothing Then
            cell = New Position(5, rowIndex)

            ' The column 5 error is cleared only when an item is actually applied.
            CType(Me.dgdZaimu.ActiveSheet, JalnorexSheetEx).Controller.ClearCellError(cell)

            Me.SetSheetValue(rowIndex, eTaxRow, targerDs.C_ZaiCSVKessansho(rowIndex))
        End If

    End Sub

    ''' <summary>
    ''' シートカラム幅の自動設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ColumnWidthAjust()

        'ローカル変数定義
        Dim width As Integer
        Dim gridWidth As Integer
        Dim currentGridWidth As Integer
        Dim iRet As Integer
        Dim j As Integer
        Dim l As Integer

        '例外処理
        Try
            'コントロール非表示開始
            Me.dgdZaimu.SuspendLayout()

            '現在のデータグリッドの横幅設定
            currentGridWidth = Me.dgdZaimu.Width

            ' Only the active sheet's column widths are summed, yet the resulting share is added
            ' to every sheet, so all sheets are resized by the active sheet's figure.
            For l = 0 To Me.dgdZaimu.ActiveSheet.Columns.Count - 1
                'カラム数分、カラムの横幅を足し合わせる
                width = width + Me.dgdZaimu.ActiveSheet.Columns(l).Width
            Next
            '横幅の差を設定
            iRet = currentGridWidth - width - SystemInformation.VerticalScrollBarWidth
            '枠の横幅分差し引く
            gridWidth = iRet - (SystemInformation.BorderSize.Width * 3)
            '横幅を2等分する
            j = CInt(Math.Truncate(gridWidth / 2))
            '2等分した値をシートに適用する
            For Each sht As JalnorexSheetEx In Me.dgdZaimu.Sheets
                ' Example: grid 1000, columns summing to 800, scroll bar 17 and border 1 give 183,
                ' then 180, so columns 1 and 3 each grow by 90; if the columns already exceed the
                ' grid the share is negative, truncated toward zero, and both shrink.
                sht.Columns(1).Width += j
                sht.Columns(3).Width += j
            Next

        Catch ex As Exception
        Finally
            ' Finally runs even after an exception, which the empty Catch discards, so layout is
            ' always resumed.
            Me.dgdZaimu.ResumeLayout()
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the tree for the selected tab: one root keyed by the industry combo's value,
    ''' labelled with the item GetETaxData returns for input number 0, or "なし" when there is none,
    ''' holding every item that passes the tab's filter, sorted by input number and nested by
    ''' SetNode according to Depth.
    ''' </summary>
    Private Sub SetTree()

        'ローカル変数定義
        Dim fillter As FillterValue
        Dim matchItem As List(Of Zai.Fw.Data.ZaiEtaxKanjoKamokuData.M_ZaiEtaxKanjoKamokuRow)
        Dim baseRow As Zai.Fw.Data.ZaiEtaxKanjoKamokuData.M_ZaiEtaxKanjoKamokuRow
        ' A detached holder node collects the root; after Clear its children are copied into
        ' treTaxonomy, replacing the old tree in one step.
        Dim baseNode As New UltraTreeNode
        Dim parentNode As UltraTreeNode

        '例外処理
        If Me.resultData Is Nothing Then
            ' Nothing can be built until resultData is loaded.
            Exit Sub
        End If

        'フィルター設定
        fillter = GetFillter(mstMapping.SelectedTab.Index)
        baseRow = GetETaxData(fillter.Industry, 0, mstMapping.SelectedTab.Index)
        If baseRow Is Nothing Then
            baseNode.Nodes.Add(cboIndustry.SelectedItem.Value.ToString(), "なし")
        Else
            baseNode.Nodes.Add(cboIndustry.SelectedItem.Value.ToString(), baseRow.KamokuName)
        End If

        ' With an empty CategoryFrom the filter's Check decides membership, otherwise
        ' CheckNameAndCategory does.
        parentNode = baseNode.Nodes(0)

        'タイトルが条件と一致した場合
        If (fillter.CategoryFrom = String.Empty) Then
            '一致データの抽出
            matchItem = (From row In Me.resultData.eTaxKanjoKamokuData.M_ZaiEtaxKanjoKamoku
                         Where fillter.Check(row)
                         Order By row.InputNumber
                         Select row).ToList
        Else
            '一致データの抽出
            matchItem = (From row In Me.resultData.eTaxKanjoKamokuData.M_ZaiEtaxKanjoKamoku
                         Where fillter.CheckNameAndCategory(row)
                         Order By row.InputNumber
                         Select row).ToList
        End If
        'ノード設定
        SetNode(parentNode, 0, matchItem)

        'ツリークリア
        Me.treTaxonomy.Nodes.Clear()
        'ノード設定
        Me.treTaxonomy.Nodes.AddRange(New ArrayList(baseNode.Nodes).ToArray(GetType(UltraTreeNode)))
        '全てのノードを展開
        Me.treTaxonomy.ExpandAll()

    End Sub

    ''' <summary>
    ''' Applies the selected node to the active row: the key SetNode built as industry, '-' and
    ''' three-digit number (e.g. "NT-012") is split back into industry and number for CheckSetValue.
    ''' No selection, a root node or no active cell ends here with no change.
    ''' </summary>
    Private Sub SetTreeNode()

        'ローカル変数定義
        Dim column As Integer
        Dim row As Integer
        Dim sp As String()
        Dim validateResult As CodeCheck

        If Me.treTaxonomy.SelectedNodes.Count = 0 Then
            Exit Sub
        ElseIf Me.treTaxonomy.SelectedNodes(0).IsRootLevelNode Then
            Exit Sub
        End If

        '例外処理
        If Me.dgdZaimu.ActiveSheet.ActiveCell Is Nothing Then
            Exit Sub
        End If

        ' Redraw is turned off inside Try so the Finally restores it even if converting the key or
        ' the check throws.
        Try

            'シート再描画無効
            Me.dgdZaimu.ActiveSheet.Redraw = False

            'アクティブ列、行を退避
            column = Me.dgdZaimu.ActiveSheet.ActivePosition.Column
            ' Column and row are kept so a failed check can restore the cursor.
            row = Me.dgdZaimu.ActiveSheet.ActivePosition.Row

            '科目コード列をアクティブに変更（フォーカス移動しないように）
            Me.dgdZaimu.ActiveSheet.ActivePosition = New Position(0, row)

            '選択ノードの分割
            sp = Me.treTaxonomy.SelectedNodes(0).Key.Split(New Char() {"-"c})

            'エラークリア
            CType(Me.dgdZaimu.ActiveSheet, JalnorexSheetEx).Controller.ClearCellError(New Position(5, row))

            'セル値設定チェック
            validateResult = Me.CheckSetValue(row, sp(0), CInt(sp(1)), Me.dgdZaimu.ActiveSheet)

            ' On success the cursor moves to column 5 of the next row for fast consecutive entry,
            ' staying put on the last row; on failure the original cell is restored and the reason
            ' shown.
            If validateResult = CodeCheck.NoError Then

                If Me.dgdZaimu.ActiveSheet.ActivePosition.Row < (Me.dgdZaimu.ActiveSheet.Rows.Count - 1) Then

                    '値設定
                    Me.dgdZaimu.ActiveSheet.ActivePosition = New Position(5, row + 1)
                Else
                    '最終行の場合　フォーカス移動無し　高速入力遠慮
                    '値設定
                    Me.dgdZaimu.ActiveSheet.ActivePosition = New Position(5, row)

                End If

            Else

                Me.dgdZaimu.ActiveSheet.ActivePosition = New Position(column, row)
                ShowReserveCheckMessage(validateResult)

            End If

        Finally

            'シート再描画
            Me.dgdZaimu.ActiveSheet.Redraw = True

        End Try

    End Sub

    ''' <summary>
    ''' ノード設定再起処理
    ''' </summary>
    ''' <param name="node">ノード</param>
    ''' <param name="index">インデックス</param>
    ''' <param name="data">データ</param>
    ''' <remarks></remarks>
    Private Sub SetNode(node As UltraTreeNode, ByRef index As Integer, ByRef data As List(Of Zai.Fw.Data.ZaiEtaxKanjoKamokuData.M_ZaiEtaxKanjoKamokuRow))

        'ローカル変数定義
        Dim depth As Integer
        Dim nodeData As UltraTreeNode


        ' data must list children right after their parent. index is ByRef and shared by all
        ' recursion levels, so when a nested call returns it already points past the children it
        ' consumed. Depths 1,2,2,1: the first item is added here, the deeper next item starts a
        ' nested call that adds both depth-2 items under it and stops at the depth-1 item, which
        ' this level then adds as a sibling.
        While index < data.Count

            depth = data(index).Depth
            '新規取引先 20160908
            'ノード作成
            nodeData = New UltraTreeNode(String.Format("{0}-{1:000}", data(index).Industry, data(index).InputNumber),
                                          String.Format("{0:000} : {1}  {2}",
                                                        data(index).InputNumber,
                                                        data(index).KamokuName,
                                                        GetNodeKamokuType(data(index))))

            ' Disabled items stay in the tree but cannot be chosen, and SearchTaxonomy passes over
            ' them.
            nodeData.Override.NodeAppearance.BackColor = GetNodeBackColor(data(index))
            nodeData.Enabled = Not data(index).IsDisable

            '新規取引先 20160908
            node.Nodes.Add(nodeData)

            '次のデータに移行(2)
            index += 1

            If index < data.Count Then
                '一つ上の階層の場合
                If data(index).Depth > depth Then
                    '一つ上の階層を取得する
                    SetNode(node.Nodes(node.Nodes.Count - 1), index, data)
                End If

                If index < data.Count Then
                    '自分と同じ場合、再起ループ
                    If data(index).Depth < depth Then
                        ' A shallower item ends this level so the caller one level up continues
                        ' with it; a jump of several levels deeper still nests just one level per
                        ' call.
                        Exit While
                    End If
                End If
            End If

        End While

    End Sub


    ''' <summary>
    ''' ノードに表示する科目種別
    ''' </summary>
    ''' <param name="row">科目データ</param>
    ''' <returns>科目種別</returns>
    ''' <remarks></remarks>
    Private Function GetNodeKamokuType(ByVal row As Zai.Fw.Data.ZaiEtaxKanjoKamokuData.M_ZaiEtaxKanjoKamokuRow) As String

        ' NT items never get the title label, and totals are tested before the NT branch, so an NT
        ' total shows "[合計]"; RepeatSetKbn outside 1 to 3 gives no label.
        If row.IsTitle AndAlso Not row.Industry = "NT" Then
            Return "[タイトル]"
        ElseIf row.IsTotal Then
            Return "[合計]"
        ElseIf row.Industry = "NT" Then
            Select Case row.RepeatSetKbn
                Case 1 '上位チェック
                    Return "[上位]"
                Case 2 '必須チェック
                    Return "[必須]"
                Case 3 '任意チェック
                    Return "[任意]"
                Case Else
                    Return String.Empty
            End Select
        Else
            Return String.Empty
        End If

    End Function

    ''' <summary>
    ''' ノードに適用する背景色
    ''' </summary>
    ''' <param name="row">科目データ</param>
    ''' <returns>背景色</returns>
    ''' <remarks></remarks>
    Private Function GetNodeBackColor(ByVal row As Zai.Fw.Data.ZaiEtaxKanjoKamokuData.M_ZaiEtaxKanjoKamokuRow) As Color

        ' Follows the same branch order as GetNodeKamokuType so a node's colour agrees with its
        ' label; unlabelled cases return Color.Empty, no explicit colour.
        If row.IsTitle AndAlso Not row.Industry = "NT" Then
            Return Me.BackColor_Title
        ElseIf row.IsTotal Then
            Return Me.BackColor_Total
        ElseIf row.Industry = "NT" Then
            Select Case row.RepeatSetKbn
                Case 1 '上位チェック
                    Return Color.DarkOrange
                Case 2 '必須チェック
                    Return Color.Gold
                Case 3 '任意チェック
                    Return Color.NavajoWhite
            End Select
        End If
        Return Color.Empty

    End Function

#End Region

#Region "プロパティ"
#End Region

#Region "ユーティリティ "

    ''' <summary>
    ''' 次のタブのインデックス取得
    ''' </summary>
    ''' <param name="direction">検索方向</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetNextMappingTab(ByVal direction As Integer) As Integer

        'ローカル変数定義
        Dim index As Integer

        ' Steps from the selected tab in direction, wrapping past either end, until a visible tab
        ' is found; with five tabs, direction 1 from index 4 gives 0 and direction -1 from 0 gives
        ' 4. The loop ends only on reaching a visible tab.
        index = Me.mstMapping.SelectedTab.Index

        '無限ループ
        Do While True
            '添え字設定
            index += direction
            '検索方向が負の場合
            If index < 0 Then
                '添え字が負の場合　最後尾に設定
                index = Me.mstMapping.Tabs.Count - 1
            Else
                '検索方向が正の場合
                If index > Me.mstMapping.Tabs.Count - 1 Then
                    '添え字が最後尾を超えた場合
                    '添え字が正の場合　先頭に設定
                    index = 0
                End If
            End If
            '添え字のタブが表示されている場合
            If Me.mstMapping.Tabs(index).Visible Then
                'インデックスを返す
                Return index
            End If
        Loop

    End Function

    ''' <summary>
    ''' タクソノミー検索
    ''' </summary>
    ''' <param name="name">項目名</param>
    ''' <param name="node">ノード</param>
    ''' <returns>ヒットしたノード</returns>
    ''' <remarks></remarks>
    Private Function SearchTaxonomy(ByVal name As String, ByVal node As UltraTreeNode) As UltraTreeNode

        'ローカル変数定義
        Dim returnNode As UltraTreeNode = Nothing

        '取得できない場合、該当データを追加してループ終端
        While returnNode Is Nothing AndAlso Not node Is Nothing
            ' The starting node is tested first, then NextVisibleNode is followed, so collapsed
            ' branches are not searched; a substring match on a disabled node is skipped, and
            ' Nothing is returned past the last visible node.
            If node.Text.IndexOf(name) >= 0 AndAlso node.Enabled Then
                'VISIBLEのノードまわす
                returnNode = node
            Else
                node = node.NextVisibleNode
            End If
        End While
        Return returnNode


    End Function

    ''' <summary>
    ''' シートの取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SelectSheet()
        If Me.resultData Is Nothing Then
            Exit Sub
        End If

        ' The industry group is enabled only for tabs 0 and 1; any other index keeps the current
        ' active sheet, which is still selected.
        Select Case mstMapping.SelectedTab.Index
            Case 0    '貸借
                Me.dgdZaimu.ActiveSheet = Me.shtTaishaku
                Me.gpbIndustry.Enabled = True
            Case 1    '損益
                Me.dgdZaimu.ActiveSheet = Me.shtSoneki
                Me.gpbIndustry.Enabled = True
            Case 2    '製造
                Me.dgdZaimu.ActiveSheet = Me.shtSeizo
                Me.gpbIndustry.Enabled = False
            Case 3    '株主
                Me.dgdZaimu.ActiveSheet = Me.shtKabunushi
                Me.gpbIndustry.Enabled = False
            Case 4    '注記
                Me.dgdZaimu.ActiveSheet = Me.shtChuki
                Me.gpbIndustry.Enabled = False
        End Select
        Me.dgdZaimu.ActiveSheet.Select()
    End Sub

    ''' <summary>
    ''' シートからタブindex割り出し
    ''' </summary>
    ''' <param name="sheet">シート</param>
    ''' <returns>タブインデックス</returns>
    ''' <remarks></remarks>
    Private Function GetSheetToTabIndex(ByVal sheet As JalnorexSheetEx) As Integer

        ' Inverse of SelectSheet's mapping; a sheet that is none of the five falls off the end and
        ' returns 0, the Integer default, the same value as shtTaishaku.
        If sheet Is Me.shtTaishaku Then
            Return 0
        ElseIf sheet Is Me.shtSoneki Then
            Return 1
        ElseIf sheet Is Me.shtSeizo Then
            Return 2
        ElseIf sheet Is Me.shtKabunushi Then
            Return 3
        ElseIf sheet Is Me.shtChuki Then
            Return 4
        End If
    End Function

#End Region


End Class
