' Fills and controls a two-record journal grid, where record 0 holds the month-start inventory
' slip and any other record the month-end slip. SetSheet copies one record's slip, amount and
' occurrence category from dispData into the grid. It then sets that record's colours and locks
' through SetSheetBackColor and SetSheetReadOnly, which must stay aligned cell for cell. When a
' cell is left, AllLeave sends the edit to the tax-category, input-category or amount handlers.
' ShohizeiKbnChanged recalculates balances through TanaoroshiKeisanLogic and writes the sheet slip
' back into dispData. The handlers share dispData, logicData, oldCellValue and four per-record,
' per-side seikyu fields.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmZaiSwJidoTanaoroshiKeisan

    Inherits frmZaiFwFormBase
#Region "定数"

    'シートの列定数

#End Region

#Region "変数"

#End Region

#Region "シート制御メソッド"

    ''' <summary>
    ''' シートセット処理
    ''' </summary>
    ''' <param name="rowIndex"></param>
    ''' <remarks></remarks>
    Private Sub SetSheet(ByVal rowIndex As Integer)

        Dim gesshoDenpyo As VZaiShiwakeDenpyoData = Nothing

        Dim tanaoroshiKingaku As Decimal = 0
        Dim hasseiKbn As String = ""
        Dim dispState As Integer = -1

        ' Row 0 reads the month-start half of dispData and any other index reads the month-end
        ' half, so the grid is expected to hold exactly these two records.
        If rowIndex = 0 Then
            dgdShohinTanaoroshiKeisan(rowIndex, ColGesshoGetsumatsu).Value = dispData.Gessho
            gesshoDenpyo = dispData.GesshoShiwakeDenpyo
            tanaoroshiKingaku = dispData.GesshoTanaoroshiKingaku
            hasseiKbn = dispData.GesshoHasseiKbn
            dispState = dispData.GesshoDispState
        Else
            dgdShohinTanaoroshiKeisan(rowIndex, ColGesshoGetsumatsu).Value = dispData.Gestumatsu
            gesshoDenpyo = dispData.GetsumatsuShiwakeDenpyo
            tanaoroshiKingaku = dispData.GetsumatsuTanaoroshiKingaku
            hasseiKbn = dispData.GetsumatsuHasseiKbn
            dispState = dispData.GetsumatsuDispState
        End If

        ' With no slip data the slip columns are left untouched; only the amount and occurrence
        ' category below are written.
        If gesshoDenpyo IsNot Nothing Then
            ' Or and OrElse share one precedence level and group left to right, so this reads
            ' (state 1 Or state 2) OrElse the amount check. CheckTanaoroshiKingakuInput therefore
            ' runs only when the state is neither 1 nor 2. If every test fails, the slip columns
            ' are blanked with DBNull, so no slip values from an earlier display remain.
            If dispState = 1 Or dispState = 2 _
                OrElse CheckTanaoroshiKingakuInput(tanaoroshiKingaku) Then

                dgdShohinTanaoroshiKeisan(rowIndex, ColDenpyoNumber).Value = gesshoDenpyo.V_ZaiShiwakeDenpyo(0).NDenpyoNumber
                dgdShohinTanaoroshiKeisan(rowIndex, ColDenpyoDate).Value = gesshoDenpyo.V_ZaiShiwakeDenpyo(0).NDenpyoDate
                dgdShohinTanaoroshiKeisan(rowIndex, ColTekiyo).Value = gesshoDenpyo.V_ZaiShiwakeDenpyo(0).NTekiyo

                dgdShohinTanaoroshiKeisan(rowIndex, ColKariKamokuCode).Value = gesshoDenpyo.V_ZaiShiwakeDenpyo(0).NKariKamokuCode
                dgdShohinTanaoroshiKeisan(rowIndex, ColKariKamokuName).Value = gesshoDenpyo.V_ZaiShiwakeDenpyo(0).NKariHyojiName
                dgdShohinTanaoroshiKeisan(rowIndex, ColKariInputKbn).Value = gesshoDenpyo.V_ZaiShiwakeDenpyo(0).NKariInputKbn
                dgdShohinTanaoroshiKeisan(rowIndex, ColKariZeiritsuKbn).Value = gesshoDenpyo.V_ZaiShiwakeDenpyo(0).NKariZeiritsuKbn
                dgdShohinTanaoroshiKeisan(rowIndex, ColKariKazeiKbn).Value = gesshoDenpyo.V_ZaiShiwakeDenpyo(0).NKariKazeiKbn

                dgdShohinTanaoroshiKeisan(rowIndex, ColKashiKamokuCode).Value = gesshoDenpyo.V_ZaiShiwakeDenpyo(0).NKashiKamokuCode
                dgdShohinTanaoroshiKeisan(rowIndex, ColKashiKamokuName).Value = gesshoDenpyo.V_ZaiShiwakeDenpyo(0).NKashiHyojiName
                dgdShohinTanaoroshiKeisan(rowIndex, ColKashiInputKbn).Value = gesshoDenpyo.V_ZaiShiwakeDenpyo(0).NKashiInputKbn
                dgdShohinTanaoroshiKeisan(rowIndex, ColKashiZeiritsuKbn).Value = gesshoDenpyo.V_ZaiShiwakeDenpyo(0).NKashiZeiritsuKbn
                dgdShohinTanaoroshiKeisan(rowIndex, ColKashiKazeiKbn).Value = gesshoDenpyo.V_ZaiShiwakeDenpyo(0).NKashiKazeiKbn
            Else
                dgdShohinTanaoroshiKeisan(rowIndex, ColDenpyoNumber).Value = DBNull.Value
                dgdShohinTanaoroshiKeisan(rowIndex, ColDenpyoDate).Value = DBNull.Value
                dgdShohinTanaoroshiKeisan(rowIndex, ColTekiyo).Value = DBNull.Value

                dgdShohinTanaoroshiKeisan(rowIndex, ColKariKamokuCode).Value = DBNull.Value
                dgdShohinTanaoroshiKeisan(rowIndex, ColKariKamokuName).Value = DBNull.Value
                dgdShohinTanaoroshiKeisan(rowIndex, ColKariInputKbn).Value = DBNull.Value
                dgdShohinTanaoroshiKeisan(rowIndex, ColKariZeiritsuKbn).Value = DBNull.Value
                dgdShohinTanaoroshiKeisan(rowIndex, ColKariKazeiKbn).Value = DBNull.Value

                dgdShohinTanaoroshiKeisan(rowIndex, ColKashiKamokuCode).Value = DBNull.Value
                dgdShohinTanaoroshiKeisan(rowIndex, ColKashiKamokuName).Value = DBNull.Value
                dgdShohinTanaoroshiKeisan(rowIndex, ColKashiInputKbn).Value = DBNull.Value
                dgdShohinTanaoroshiKeisan(rowIndex, ColKashiZeiritsuKbn).Value = DBNull.Value
                dgdShohinTanaoroshiKeisan(rowIndex, ColKashiKazeiKbn).Value = DBNull.Value

            End If

        End If

        ' The amount and occurrence category are written in every case, even when the slip columns
        ' were cleared.
        dgdShohinTanaoroshiKeisan(rowIndex, ColTanaoroshiKingaku).Value = tanaoroshiKingaku
        dgdShohinTanaoroshiKeisan(rowIndex, ColHasseiKbn).Value = hasseiKbn

        ' When the slip table holds two or more rows, the record is greyed and fully locked.
        ' Otherwise, the consumption-tax setting for the first row's date decides between
        ' tax-exempt handling and normal editing.
        If gesshoDenpyo.V_ZaiShiwakeDenpyo.Count >= 2 Then
            '処理対象伝票が複数
            SetSheetBackColor(rowIndex, 1, False)
            ' State 1 greys every cell, and (True, False) locks every cell that SetSheetReadOnly
            ' controls.
            SetSheetReadOnly(rowIndex, True, False)
        ElseIf Me.shohizeiSetting.GetShohizeiSetting(gesshoDenpyo.V_ZaiShiwakeDenpyo(0).DenpyoDate).IsMenzei = True Then
            '免税事業者の場合

            '消費税区分は空にする
            dgdShohinTanaoroshiKeisan(rowIndex, ColKariInputKbn).Value = DBNull.Value
            dgdShohinTanaoroshiKeisan(rowIndex, ColKariZeiritsuKbn).Value = DBNull.Value
            dgdShohinTanaoroshiKeisan(rowIndex, ColKariKazeiKbn).Value = DBNull.Value

            dgdShohinTanaoroshiKeisan(rowIndex, ColKashiInputKbn).Value = DBNull.Value
            dgdShohinTanaoroshiKeisan(rowIndex, ColKashiZeiritsuKbn).Value = DBNull.Value
            dgdShohinTanaoroshiKeisan(rowIndex, ColKashiKazeiKbn).Value = DBNull.Value

            ' Passing True greys and locks only the six tax-category cells, so columns 1 and 3 and
            ' the inventory amount stay editable for a tax-exempt business.
            SetSheetBackColor(rowIndex, 0, True)
            SetSheetReadOnly(rowIndex, True, True)
        Else
            '処理対象伝票が単数
            SetSheetBackColor(rowIndex, 0, False)
            ' State 0 with no flag gives normal input colours and unlocks every controlled cell.
            SetSheetReadOnly(rowIndex, False, False)
        End If

    End Sub

    ''' <summary>
    ''' シートセル読取専用制御
    ''' </summary>
    ''' <param name="rowIndex"></param>
    ''' <param name="onOff"></param>
    Private Sub SetSheetReadOnly(ByVal rowIndex As Integer, ByVal onOff As Boolean, ByVal shohizeiFlg As Boolean)

        ' VB evaluates the comparison before And, so this means onOff And (shohizeiFlg = False).
        ' Columns 1 and 3 of inner row 0 and the amount cell lock only for onOff True with the
        ' flag False. With (True, True) only the tax-category cells lock, and (False, False)
        ' unlocks everything.
        dgdShohinTanaoroshiKeisan(New MPosition(rowIndex, 1, 0)).Lock = onOff And shohizeiFlg = False
        dgdShohinTanaoroshiKeisan(New MPosition(rowIndex, 3, 0)).Lock = onOff And shohizeiFlg = False

        ' The debit and credit tax-category cells on inner row 1 follow onOff alone, so the
        ' tax-exempt case still locks them.
        dgdShohinTanaoroshiKeisan(New MPosition(rowIndex, 5, 1)).Lock = onOff
        dgdShohinTanaoroshiKeisan(New MPosition(rowIndex, 6, 1)).Lock = onOff
        dgdShohinTanaoroshiKeisan(New MPosition(rowIndex, 7, 1)).Lock = onOff

        dgdShohinTanaoroshiKeisan(New MPosition(rowIndex, 9, 1)).Lock = onOff
        dgdShohinTanaoroshiKeisan(New MPosition(rowIndex, ColIndexKashiZeiritsuKbn, 1)).Lock = onOff
        dgdShohinTanaoroshiKeisan(New MPosition(rowIndex, ColIndexKashiKazeiKbn, 1)).Lock = onOff

        dgdShohinTanaoroshiKeisan(New MPosition(rowIndex, ColIndexTanaoroshiKingaku, 0)).Lock = onOff And shohizeiFlg = False

    End Sub

    ''' <summary>
    ''' 背景色セット
    ''' </summary>
    ''' <param name="rowIndex">行インデックス</param>
    ''' <param name="setDispState">設定したい表示状態</param>
    ''' <remarks></remarks>
    Private Sub SetSheetBackColor(ByVal rowIndex As Integer, ByVal setDispState As Integer, ByVal shohizeiFlg As Boolean)

        ' Three colour groups: inputColor marks editable cells, readOnlyColor marks display-only
        ' cells, and denpyoInputColor marks the six tax-category cells.
        Dim inputColor As System.Drawing.Color
        Dim readOnlyColor As System.Drawing.Color
        Dim denpyoInputColor As System.Drawing.Color

        ' Any state other than 0 greys every cell, matching the fully locked case in
        ' SetSheetReadOnly.
        If setDispState = 0 Then
            inputColor = inputCellColor
            readOnlyColor = readOnlyCellColor
            ' The flag greys only the tax-category cells, the same cells SetSheetReadOnly locks
            ' when called with (True, True).
            If shohizeiFlg = True Then
                denpyoInputColor = grayCellColor
            Else
                denpyoInputColor = inputCellColor
            End If
        Else
            inputColor = grayCellColor
            readOnlyColor = grayCellColor
            denpyoInputColor = grayCellColor
        End If

        ' 月初 / 月末
        dgdShohinTanaoroshiKeisan.Controller.SetCellBackColor(New MPosition(rowIndex, 0, 0), readOnlyColor)
        ' Columns 1 and 3 take inputColor, because they are the inner-row-0 cells SetSheetReadOnly
        ' can leave editable.
        dgdShohinTanaoroshiKeisan.Controller.SetCellBackColor(New MPosition(rowIndex, 1, 0), inputColor)
        dgdShohinTanaoroshiKeisan.Controller.SetCellBackColor(New MPosition(rowIndex, 2, 0), readOnlyColor)
        dgdShohinTanaoroshiKeisan.Controller.SetCellBackColor(New MPosition(rowIndex, 3, 0), inputColor)
        dgdShohinTanaoroshiKeisan.Controller.SetCellBackColor(New MPosition(rowIndex, 4, 0), readOnlyColor)

        '借方
        dgdShohinTanaoroshiKeisan.Controller.SetCellBackColor(New MPosition(rowIndex, 5, 0), readOnlyColor)
        '入力区分
        dgdShohinTanaoroshiKeisan.Controller.SetCellBackColor(New MPosition(rowIndex, 5, 1), denpyoInputColor)
        '税率
        dgdShohinTanaoroshiKeisan.Controller.SetCellBackColor(New MPosition(rowIndex, 6, 1), denpyoInputColor)
        '課税区分
        dgdShohinTanaoroshiKeisan.Controller.SetCellBackColor(New MPosition(rowIndex, 7, 1), denpyoInputColor)
        dgdShohinTanaoroshiKeisan.Controller.SetCellBackColor(New MPosition(rowIndex, 8, 0), readOnlyColor)

        '貸方
        dgdShohinTanaoroshiKeisan.Controller.SetCellBackColor(New MPosition(rowIndex, 9, 0), readOnlyColor)
        '入力区分
        dgdShohinTanaoroshiKeisan.Controller.SetCellBackColor(New MPosition(rowIndex, 9, 1), denpyoInputColor)
        '税率
        dgdShohinTanaoroshiKeisan.Controller.SetCellBackColor(New MPosition(rowIndex, ColIndexKashiZeiritsuKbn, 1), denpyoInputColor)
        '課税区分
        dgdShohinTanaoroshiKeisan.Controller.SetCellBackColor(New MPosition(rowIndex, ColIndexKashiKazeiKbn, 1), denpyoInputColor)

        ' 棚卸金額
        dgdShohinTanaoroshiKeisan.Controller.SetCellBackColor(New MPosition(rowIndex, ColIndexTanaoroshiKingaku, 0), inputColor)

        ' 発生区分
        dgdShohinTanaoroshiKeisan.Controller.SetCellBackColor(New MPosition(rowIndex, ColIndexHasseiKbn, 0), readOnlyColor)

    End Sub

    ''' <summary>
    ''' 全セルリーブ時のチェック
    ''' </summary>
    ''' <returns></returns>
    Private Function AllLeave() As Boolean

        ' isLeave becomes True only when KazeiKbnChanged fails, so a True result marks a rejected
        ' tax-category entry; every other path returns False.
        Dim isLeave As Boolean = False
        Dim actPos As MPosition = dgdShohinTanaoroshiKeisan.ActivePosition
        Dim targetDispState As Integer = 0
        ' The active record picks whose display state is checked: record 0 uses the month-start
        ' state, and any other record uses the month-end state.
        If actPos.MRow = 0 Then
            targetDispState = dispData.GesshoDispState
        Else
            targetDispState = dispData.GetsumatsuDispState
        End If

        '表示状態だった場合のみ処理する
        If targetDispState <> 2 Then
            ' Nothing is processed when the record's display state is 2.
            Select Case actPos.Column

                Case ColIndexTanaoroshiKingaku
                    TanaoroshiKingakuChanged(actPos)

                ' These are the debit and credit input-category, rate and tax-category columns.
                ' Only inner row 1 is handled, where SetSheetReadOnly places those cells.
                Case 5, 6, 7, 9, 10, 11
                    If oldCellValue IsNot dgdShohinTanaoroshiKeisan(actPos).Value Then       'セルの値が変化してた時

                        '行が伝票の時
                        If actPos.Row = 1 Then

                            ' A failed lookup sets isLeave and also skips ShohizeiKbnChanged
                            ' below. An empty tax category counts as success in KazeiKbnChanged,
                            ' so the recalculation still runs in that case.
                            If actPos.Column = 7 Or actPos.Column = ColIndexKashiKazeiKbn Then
                                isLeave = Not KazeiKbnChanged(actPos)
                            End If

                            ' Columns 5 and 9 are the input categories. Their handler runs before
                            ' the recalculation, so reset rate values are included in it.
                            If actPos.Column = 5 Or actPos.Column = 9 Then
                                InputKbnChanged(actPos)
                            End If

                            ' Rate columns reach only this recalculation, since neither handler
                            ' above applies to them.
                            If isLeave = False Then
                                ShohizeiKbnChanged(actPos)
                            End If
                        End If
                    End If

            End Select
        End If

        Return isLeave

    End Function


    ''' <summary>
    ''' 入力区分変更時
    ''' </summary>
    ''' <param name="mPos">操作行</param>
    ''' <remarks></remarks>
    Private Sub InputKbnChanged(ByVal mPos As MPosition)

        If oldCellValue IsNot dgdShohinTanaoroshiKeisan(mPos).Value Then
            ' Only input category 0, meaning out of scope, triggers the reset. Any other value
            ' leaves the rate and tax-category cells as they are.
            If NullReplace.NInt(dgdShohinTanaoroshiKeisan(mPos).Value) = 0 Then                  '対象外の場合

                If mPos.Column = 5 Then                 '借方

                    '対象外の場合、税率、課税区分は空にする
                    dgdShohinTanaoroshiKeisan(mPos.MRow, ColKariZeiritsuKbn).Value = "0"
                    dgdShohinTanaoroshiKeisan(mPos.MRow, ColKariKazeiKbn).Value = "0"

                    ' The seikyu fields are per record and per side. Row 0 writes the month-start
                    ' field and any other row the month-end one; KazeiKbnChanged writes the same
                    ' four fields.
                    If mPos.MRow = 0 Then
                        gesshoKariSeikyuKbn = "2"
                    Else
                        getsumatsuKariSeikyuKbn = "2"
                    End If

                Else

                    '対象外の場合、税率、課税区分は空にする
                    dgdShohinTanaoroshiKeisan(mPos.MRow, ColKashiZeiritsuKbn).Value = "0"
                    dgdShohinTanaoroshiKeisan(mPos.MRow, ColKashiKazeiKbn).Value = "0"

                    If mPos.MRow = 0 Then
                        gesshoKashiSeikyuKbn = "2"
                    Else
                        getsumatsuKashiSeikyuKbn = "2"
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Looks up the default input category, rate and seikyu category for the entered tax category.
    ''' Returns True on success or when the tax category is empty, and False after marking the cell
    ''' and showing an error.
    ''' </summary>
    Private Function KazeiKbnChanged(ByVal mPos As MPosition) As Boolean

        Dim result As Boolean = False

        ' Error marks from an earlier check are cleared first, so only this check's result remains
        ' on the grid.
        AllCellClearError()

        Dim denpyoDatas As VZaiShiwakeDenpyoData = Nothing

        If mPos.MRow = 0 Then
            denpyoDatas = dispData.GesshoShiwakeDenpyo
        Else
            denpyoDatas = dispData.GetsumatsuShiwakeDenpyo
        End If

        ' GetSheetDenpyo is given this record's index and its first stored slip row. The tax
        ' values below are read from the row it returns, not from the stored row directly.
        Dim denpyoData As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow = GetSheetDenpyo(mPos.MRow, denpyoDatas.V_ZaiShiwakeDenpyo(0))

        Dim kazeiKbn As Object = Nothing
        Dim inputKbn As String = ""
        Dim zeiritsuKbn As String = ""
        Dim sheetKamokuCode As Integer
        ' Column 7 is the debit tax category; every other column reaching here is treated as the
        ' credit side.
        If mPos.Column = 7 Then
            '借方の場合
            sheetKamokuCode = denpyoData.KariKamokuCode
            kazeiKbn = denpyoData.NKariKazeiKbn
            inputKbn = denpyoData.KariInputKbn
            zeiritsuKbn = denpyoData.KariZeiritsuKbn
        Else
            '貸方の場合
            sheetKamokuCode = denpyoData.KashiKamokuCode
            kazeiKbn = denpyoData.NKashiKazeiKbn
            inputKbn = denpyoData.KashiInputKbn
            zeiritsuKbn = denpyoData.KashiZeiritsuKbn
        End If
        '税区分取得

        Dim kamokus As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow() = logicData.KanjoKamokuData.M_ZaiKanjoKamoku.Select("KamokuCode=" & sheetKamokuCode.ToString)
        ' An empty tax category returns True before the account lookup result is used, so the
        ' sheet and seikyu fields stay unchanged.
        If kazeiKbn Is DBNull.Value Then
            result = True
            Return result
        End If

        ' The account master is filtered with a string such as KamokuCode=410 for code 410. When
        ' no account matches, an empty YosoKbn is passed to the logic.
        Dim shohizeiKbnAndKaishuKubunDefault As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData = _
            TanaoroshiKeisanLogic.GetKazeiKbnbetsuShohizeiKbnDefault(Me.UserContext, _
                                                                    logicData, _
                                                                    dispData, _
                                                                    denpyoData.DenpyoDate, _
                                                                    If(kamokus Is Nothing OrElse kamokus.Length = 0, _
                                                                       String.Empty, kamokus(0).YosoKbn), _
                                                                    NullReplace.NInt(kazeiKbn), _
                                                                    inputKbn, _
                                                                    zeiritsuKbn)

        ' Code 0 is the success case. Only then are the input category and rate written back to
        ' the same side as the edited column.
        If shohizeiKbnAndKaishuKubunDefault.Code = 0 Then


            If mPos.Column = 7 Then
                dgdShohinTanaoroshiKeisan(mPos.MRow, ColKariInputKbn).Value = shohizeiKbnAndKaishuKubunDefault.InputKbn
                dgdShohinTanaoroshiKeisan(mPos.MRow, ColKariZeiritsuKbn).Value = shohizeiKbnAndKaishuKubunDefault.ZeiritsuKbn

                If mPos.MRow = 0 Then
                    gesshoKariSeikyuKbn = shohizeiKbnAndKaishuKubunDefault.SeikyuKbn
                Else
                    getsumatsuKariSeikyuKbn = shohizeiKbnAndKaishuKubunDefault.SeikyuKbn
                End If

            Else
                dgdShohinTanaoroshiKeisan(mPos.MRow, ColKashiInputKbn).Value = shohizeiKbnAndKaishuKubunDefault.InputKbn
                dgdShohinTanaoroshiKeisan(mPos.MRow, ColKashiZeiritsuKbn).Value = shohizeiKbnAndKaishuKubunDefault.ZeiritsuKbn

                If mPos.MRow = 0 Then
                    gesshoKashiSeikyuKbn = shohizeiKbnAndKaishuKubunDefault.SeikyuKbn
                Else
                    getsumatsuKashiSeikyuKbn = shohizeiKbnAndKaishuKubunDefault.SeikyuKbn
                End If
            End If
            result = True
        Else
            ' On failure the sheet values are left as entered, and the cell is marked so the error
            ' is visible after the message.
            dgdShohinTanaoroshiKeisan.Controller.SetCellError(mPos)
            UIUtil.ShowMessage(Me.UserContext, ErrSyohizeiKazeiKbn, "", "", "", "", "", "")
        End If

        Return result

    End Function

    ''' <summary>
    ''' 消費税区分変更時
    ''' </summary>
    ''' <param name="mPos">操作行</param>
    ''' <remarks></remarks>
    Private Sub ShohizeiKbnChanged(ByVal mPos As MPosition)

        Dim denpyoDatas As VZaiShiwakeDenpyoData = Nothing
        Dim dispState As Integer = 0

        If mPos.MRow = 0 Then
            denpyoDatas = dispData.GesshoShiwakeDenpyo
            dispState = dispData.GesshoDispState
        Else
            denpyoDatas = dispData.GetsumatsuShiwakeDenpyo
            dispState = dispData.GetsumatsuDispState
        End If

        ' Any recalculated entry gets a regenerated description and its occurrence category set to
        ' 発生.
        SetTekiyoString(mPos.MRow)
        dgdShohinTanaoroshiKeisan(mPos.MRow, ColHasseiKbn).Value = "発生"

        ' zandakaPopupRow is the stored slip row object itself, while denpyoData is the version
        ' GetSheetDenpyo builds for this record.
        Dim zandakaPopupRow As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow _
                = denpyoDatas.V_ZaiShiwakeDenpyo(0)

        Dim denpyoData As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow _
                = GetSheetDenpyo(mPos.MRow, denpyoDatas.V_ZaiShiwakeDenpyo(0))

        ' Both logic calls replace dispData. The balance calculation runs after the popup update
        ' so it works on the updated data, and SetTextBox then displays the result.
        dispData = TanaoroshiKeisanLogic.UpdateZandakaPopup(Me.UserContext, _
                                                            logicData, _
                                                            dispData, _
                                                            zandakaPopupRow, _
                                                            denpyoData, _
                                                            dispState, _
                                                            shoriTsukisu)

        dispData = TanaoroshiKeisanLogic.CalcZaimuZandaka(Me.UserContext, _
                                                          logicData, _
                                                          dispData, _
                                                          shoriTsukisu)

        SetTextBox()

        ' The sheet values are copied into the stored row last. As a result, both logic calls
        ' still see the previous stored values through zandakaPopupRow, which refers to that same
        ' row.
        denpyoDatas.V_ZaiShiwakeDenpyo(0).ItemArray = denpyoData.ItemArray

    End Sub

    ''' <summary>
    ''' Returns the next free slip number: one above the highest number on any grid record, and
    ''' never below dispData.MaxDenpyoNumber plus one.
    ''' </summary>
    Private Function GetMaxDenpyoNumber() As Integer

        Dim ret As Integer = 0

        ' Every record is scanned, so both the month-start and month-end slip numbers count.
        For idx As Integer = 0 To dgdShohinTanaoroshiKeisan.MaxMRows - 1
            If ret < NullReplace.NInt(dgdShohinTanaoroshiKeisan(idx, ColDenpyoNumber).Value) + 1 Then
                ret = NullReplace.NInt(dgdShohinTanaoroshiKeisan(idx, ColDenpyoNumber).Value) + 1
            End If
        Next

        ' Example: grid numbers 12 and 15 give 16. If MaxDenpyoNumber is 20, this raises the
        ' result to 21.
        If ret < dispData.MaxDenpyoNumber + 1 Then
            ret = dispData.MaxDenpyoNumber + 1
        End If

        Return ret

    End Function

#End Region


End Class
