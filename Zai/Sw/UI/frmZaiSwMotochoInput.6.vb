' Sets up and draws a general-ledger entry screen for one header account, with optional
' sub-account and department. InitForm runs the setup in a fixed order. It first turns the header
' codes into the Chobo*NaibuID fields, then initialises the header, filter and input area, and
' selects the requested entry. Last, it copies those IDs and the master datasets into
' motoZanReCalcData. ReBindShiwakeDenpyo copies only the rows visible at the scrollbar position
' from ShiwakeDataView into a new table, binds the grid to it, and lays out heights, dates,
' counterpart text, amounts and colours row by row. InitFunctionKey enables keys from the active
' control, the input mode and option licences, and IsChangeColorByKeigenZei decides the
' reduced-rate row colour.
Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Gt.Data

Partial Public Class frmZaiSwMotochoInput
    Inherits Jalnorex.Ixvorio.Zai.Sw.UI.frmZaiSwZaimu2InputBase

#Region " メンバー定数"

    ''' <summary>
    ''' Kind codes compared with row.Syubetsu in ReBindShiwakeDenpyo. The same values are also
    ''' passed there as grid column indices and as width arguments for the counterpart text.
    ''' </summary>
    Private Const ShubetsuKariUkeShohizeiFurikae As Integer = 11
    Private Const ShubetsuKariHaraiShohizeiFurikae As Integer = 12
    Private Const ShubetsuKariHaraiShohizei As Integer = 16
    Private Const ShubetsuMiseiKojiFurikae As Integer = 19

#End Region

#Region " メンバー変数 "

#End Region

#Region " コントロール "

#End Region

#Region " メゾット "

    ''' <summary>
    ''' 画面の初期情報設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitForm()

        '勘定科目
        Dim kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow _
            = KanjoKamoku.M_ZaiKanjoKamoku.FirstOrDefault(Function(ed) ed.KamokuCode = MyDataHolder.KamokuCode)

        ' If the account code is not found, the two Chobo account fields keep whatever they held
        ' before, and those values flow on into motoZanReCalcData.
        If kamokuRow IsNot Nothing Then
            Me.ChoboKamokuKariKashiKbn = kamokuRow.KariKashiKbn
            Me.ChoboKamokuNaibuID = kamokuRow.KamokuNaibuID
        End If

        '補助科目
        If MyDataHolder.ShoriKubun = 2 OrElse MyDataHolder.ShoriKubun = 4 Then
            ' ShoriKubun 2 or 4 adds a sub-account. The lookup matches on ChoboKamokuNaibuID set
            ' just above, so the account must be resolved first.
            Dim hojoRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow _
                = HojoKamoku.M_ZaiHojoKamoku.FirstOrDefault(Function(ee) _
                                                                    ee.KamokuNaibuID = Me.ChoboKamokuNaibuID _
                                                                AndAlso ee.HojoCode = MyDataHolder.HojoCode)

            If hojoRow IsNot Nothing Then
                Me.ChoboHojoNaibuID = hojoRow.HojoNaibuID
            End If
        End If

        '部門
        If MyDataHolder.ShoriKubun = 3 OrElse MyDataHolder.ShoriKubun = 4 Then
            ' ShoriKubun 3 or 4 adds a department. The code is padded with spaces to three
            ' characters before the Select filter compares it, e.g. "1" is searched as "1  ".
            Dim dr As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow() _
                = DirectCast(KomonsakiBumonInfo.M_CmmZaiKomonsakiBumonInfo.Select(String.Format("BumonCode = '{0}'", MyDataHolder.BumonCode.PadRight(3))), CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())
            ' Only the first matching department row is used. With no match, ChoboBumonNaibuID is
            ' left unchanged.
            If 0 < dr.Length Then
                Me.ChoboBumonNaibuID = dr(0).BumonNaibuID
            End If
        End If

        ' The ledger result rows handed in by the caller become this form's result data, which the
        ' list and input area later work from.
        Me.CZaiMotochoResultData = Me.MyDataHolder.MotochoShiwakeDenpyoData

        ''処理区分 ">=3" 用バックアップ伝票
        Me.backupDataHolder = Me.MyDataHolder

        'テンプレート
        ''伝票に張り付けるテンプレートを初期化する
        Me.InitMotochoTemplate()

        'ヘッダー
        Me.InitHeader()

        ' Both the journal-list archive link menu and the context menus on the input panel depend
        ' on this option licence.
        If IsOptionLicence("VerR07") Then
            '仕訳リストアーカイブリンク 設定
            Me.SetShiwakeListMenu(Me.dgdMotochoList)

            Me.AddAllControlContextMenu(Me.pnlInputArea)
        End If

        '色検索指示データセット
        Me.ReSetMotochoColorFlg(Me.ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.ColorInputKbn, Me.ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.ColorZeiritsuKbn, Me.ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.ColorKazeiKbnFrom, Me.ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.ColorKazeiKbnTo, Me.ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.ColorSeikyuKbn)

        If IsOptionLicence("VerR07") Then
            ' True when either department or project management is used. It reads row 0 of the
            ' basic info table, so that table must hold at least one row here.
            Me.pnlFilter.BumonProjectShiyoKbn = If(BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn OrElse BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn, True, False)

            ''消費税項目表示設定
            Me.pnlFilter.ShohizeiEnabled = Me.IsUseShohizei(TsukisuCalcGW.GetTsukiToDateDBLess(Me.UserContext, Me.KiKbn, Me.ToTsuki, Me.ShiwakeInputStartMonth))
        Else
            ' Without the licence, the filter button and panel are hidden, so no filter setting
            ' can be shown or changed.
            Me.btnFilter.Visible = False
            Me.pnlFilter.Visible = False
        End If

        ''コントロールを再バインドする
        Me.ReBindShiwakeDenpyo(False)
        ' The first rebind, with no scroll fix, fills the list before the input area and guides
        ' are built.
        Me.InitInputArea()

        Me.ReAssignmentGuide()

        ' Selects the entry whose ID the caller passed. The second rebind then scrolls and
        ' highlights it, and focus moves to the first input control.
        Me.ShowInputAreaByIndex(Me.GetShiwakeDenpyoIndex(Me.MyDataHolder.SeletedDenpyoID), False, True, False)
        Me.ReBindShiwakeDenpyo(True)
        Me.GetFirstInputControl().Select()

        'ヘッダーを設定するコントロールに値を設定
        Me.GetsujiSelectorKiKbn = Me.KiKbn

        '元帳残再計算関数用データホルダーセット
        Me.motoZanReCalcData = New ZaiGtMotoZanReCalcData
        ' Must come after the ID lookups at the top of this method, because the last four fields
        ' copy the Chobo IDs resolved there.
        With Me.motoZanReCalcData
            .ShoriKbn = Me.MyDataHolder.ShoriKubun              '処理区分
            .KomonsakiInfoDs = Me.KomonsakiInfoData             '更正先情報データセット
            .BasicInfoDs = Me.BasicInfoData                     '基本情報データセット
            .KamokuDs = Me.KamokuGuide.GuideData                '科目マスタデータセット
            .KazeiKbnDs = Me.KazeiKbnData                       '課税区分マスタデータセット
            .ZeiritsuDs = Me.ZeiritsuData                       '税率マスタデータセット
            .YosoShikibetsuDs = Me.YosoShikibetsuData           '要素シキベツデータセット
            .KiKbn = Me.KiKbn                                   '期区分
            .KessanShiwakeKbn = Me.MyDataHolder.KessanKubun     '決算仕訳区分
            .KinouKbn = Me.MyDataHolder.SearchType              '機能区分
            .KariBaraiNaibuID = Me.KaribaraiShohizeiNaibuID     '仮払消費税内部ID
            .KariUkeNaibuID = Me.KariukeShohizeiNaibuID         '仮受消費税内部ID
            .ChoboKamokuKariKashiKbn = Me.ChoboKamokuKariKashiKbn    '頭書科目貸借区分
            .ChoboKamokuNaibuID = Me.ChoboKamokuNaibuID              '頭書科目内部ID
            .ChoboHojoNaibuID = Me.ChoboHojoNaibuID                  '頭書補助科目内部ID
            .ChoboBumonNaibuID = Me.ChoboBumonNaibuID                '頭書部門内部ID
        End With
    End Sub

    ''' <summary>
    ''' F,SFキー初期化
    ''' </summary>
    Protected Overrides Sub InitFunctionKey()
        ' Keys this screen does not offer are cleared first. The keys set afterwards override any
        ' earlier state.
        Me.ClearFunction(FunctionType.F2Key)
        Me.ClearFunction(FunctionType.F3Key)
        Me.ClearFunction(FunctionType.F7Key)
        Me.ClearFunction(FunctionType.SF6Key)
        Me.ClearFunction(FunctionType.SF7Key)
        Me.ClearFunction(FunctionType.SF8Key)
        Me.ClearFunction(FunctionType.SF9Key)
        Me.ClearFunction(FunctionType.SF10Key)

        Me.SetFunction(FunctionType.F6Key, "")   '仕訳表
        Me.SetFunction(FunctionType.F8Key, "")   '決算仕訳
        Me.SetFunction(FunctionType.F9Key, "")   '科目明細
        Me.SetFunction(FunctionType.F10Key, "")  '集計月選択

        ' SF6 is offered only while focus is in one of these entry controls. Anywhere else it is
        ' cleared.
        If Me.ActiveControl Is Me.txtDenpyoNumber OrElse _
                Me.ActiveControl Is Me.txtDenpyoDateMonth OrElse _
                Me.ActiveControl Is Me.txtDenpyoDateDay OrElse _
                Me.ActiveControl Is Me.uclKariKamokuCode OrElse _
                Me.ActiveControl Is Me.uclKashiKamokuCode OrElse _
                Me.ActiveControl Is Me.txtKingaku OrElse _
                Me.ActiveControl Is Me.txtShohizeigaku OrElse _
                Me.ActiveControl Is Me.uclTekiyo Then
            '税込入力モードから仕訳モードに移動可能
            Me.SetFunction(FunctionType.SF6Key, "")
        Else
            Me.ClearFunction(FunctionType.SF6Key)
        End If

        Me.SetFunction(FunctionType.F5Key, "")   '残高参照

        'F7キーの初期化
        If Me.CurrentInputAreaMode = InputAreaMode.Reference OrElse Me.CurrentInputAreaMode = InputAreaMode.Disabled OrElse Me.ActiveControl IsNot Me.uclTekiyo Then
            '照会モードの場合  無効状態の場合
            Me.SetFunctionF7Irowake()
            ' In the disabled mode F10 is cleared as well, even though it was set above.
            If Me.CurrentInputAreaMode = InputAreaMode.Disabled Then
                Me.ClearFunction(FunctionType.F10Key)
            End If
        Else
            '入力モードの場合
            If Not Me.ActiveControl Is Me.uclTekiyo Then
                Me.SetFunctionF7Irowake()
            Else
                ' F7 gets its own setting only in an editable mode with focus in the description
                ' field. Every other case uses the colouring setup.
                Me.SetFunction(FunctionType.F7Key, "")
            End If
        End If
        Me.SetFunction(FunctionType.SF5Key, "")

        Me.SetF11ButtonEnable()

        'SF2,SF3キー設定開始
        If Not Me.IsOptionLicence("VerR07") Then
            Me.ClearFunction(FunctionType.SF2Key)
        Else
            ' With the licence, SF2 is enabled when the journal dictionary is switched on, usable,
            ' and not being quoted. While quoting is active, it gets the skip caption instead.
            If Me.BasicInfoData.M_ZaiBasicInfo(0).ShiwakeJishoKbn AndAlso Me.IsUseShiwakeJisho() AndAlso Not Me.JishoInyoKbn Then
                Me.SetFunction(FunctionType.SF2Key, "")
            ElseIf Me.JishoInyoKbn Then
                Me.SetFunction(FunctionType.SF2Key, "引用スキップ")
            Else
                Me.ClearFunction(FunctionType.SF2Key)
            End If
        End If

        ' SF3 needs the dictionary flag, main input mode, no quoting in progress, at least one
        ' entry in the view, and the licence.
        If Me.BasicInfoData.M_ZaiBasicInfo(0).ShiwakeJishoKbn AndAlso Me.MainInputKbn AndAlso Not Me.JishoInyoKbn AndAlso Me.ShiwakeDataView.Count <> 0 AndAlso Me.IsOptionLicence("VerR07") Then
            Me.SetFunction(FunctionType.SF3Key, "")
        Else
            Me.ClearFunction(FunctionType.SF3Key)
        End If
        'SF2,SF3キー設定終了

        Me.SetShiwakeFunctionButtonEnable()

    End Sub

    ''' <summary>
    ''' ヘッダーの初期化を行います。
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub InitHeader()

        ' Header labels are copied straight from the data holder. The from and to months are
        ' formatted with a two-digit pattern.
        Me.lblKamokuCode.Text = Me.MyDataHolder.KamokuCode               '科目コード
        Me.lblHojoCode.Text = Me.MyDataHolder.HojoCode                   '補助科目コード
        Me.lblKamokuHyojiName.Text = Me.MyDataHolder.KamokuHyojiName     '科目表示名
        Me.lblKazeiKbnHyojiName.Text = Me.MyDataHolder.KazeiKbnHyojiName '課税区分表示名
        Me.lblBumonCode.Text = Me.MyDataHolder.BumonCode                 '部門コード
        Me.lblBumonName.Text = Me.MyDataHolder.BumonName                 '部門表示名
        Me.lblFromDenpyoMonth.Text = Strings.RSetFormat(Me.MyDataHolder.FromTsuki, "##", 2) '開始月
        Me.lblToDenpyoMonth.Text = Strings.RSetFormat(Me.MyDataHolder.ToTsuki, "##", 2)     '終了月

    End Sub


    ''' <summary>
    ''' 現在の伝票の内部IDを返す
    ''' </summary>
    ''' <returns>現在の伝票の内部ID(伝票未選択の場合は0)</returns>
    Public Overrides Function GetCurrentDenpyoNaibuID() As Integer

        ' Returns 0 when input is disabled or the index falls outside ShiwakeDataView. For
        ' example, with 5 entries an index of 5 or -1 gives 0. Otherwise it returns the row's
        ' SerialNumber.
        If Me.CurrentInputAreaMode = InputAreaMode.Disabled _
            OrElse Me.ShiwakeDataView.Count <= Me.CurrentDenpyoIndex _
            OrElse Me.CurrentDenpyoIndex < 0 Then
            Return 0
        Else
            Return DirectCast(Me.ShiwakeDataView(Me.CurrentDenpyoIndex).Row, CZaiMotochoResultData.C_ZaiMotochoResultRow).SerialNumber
        End If

    End Function

    ''' <summary>
    ''' 仕訳伝票リストに仕訳伝票をバインドする
    ''' </summary>
    ''' <param name="isFixPos">選択伝票位置固定フラグ(Trueで選択伝票が可視範囲に入るよう画面位置を移動する)</param>
    Protected Overrides Sub ReBindShiwakeDenpyo(Optional ByVal isFixPos As Boolean = False)

        ' Lets callers suppress rebinding entirely while IsReBindEnable is False.
        If Not Me.IsReBindEnable Then
            Return
        End If

        ' Redraw is turned off only if it was on, and restored at the end the same way. A caller
        ' that already froze drawing therefore stays frozen.
        Dim oldRedrawState As Boolean = Me.dgdMotochoList.Redraw

        If oldRedrawState Then
            Me.dgdMotochoList.Redraw = False
        End If

        '既存データのクリア
        Me.dgdMotochoList.Controller.ClearData()

        ' The scrollbar range is the number of entries that do not fit. For example, 50 entries
        ' with 20 visible rows gives a maximum of 30, so top index 30 shows entries 30 to 49.
        Dim countRow As Integer = Me.GetDispRowCount()         '行数を取得
        If countRow < Me.ShiwakeDataView.Count Then
            Me.vsbDenpyoIchiran.Maximum = Me.ShiwakeDataView.Count - countRow
        Else
            Me.vsbDenpyoIchiran.Maximum = 0
        End If
        '出力範囲の（明細）データを設定する
        Dim topRowIndex As Integer = Me.vsbDenpyoIchiran.Value
        Dim bottomRowIndex As Integer
        ' With fewer entries than visible rows, the last index is Count - 1. With 0 entries that
        ' is -1, so the copy loop below does not run.
        If Me.ShiwakeDataView.Count < countRow Then
            bottomRowIndex = Me.ShiwakeDataView.Count - 1
        Else
            bottomRowIndex = Me.vsbDenpyoIchiran.Value + countRow - 1
        End If

        ' Only the visible slice is imported into a fresh table. Grid row numbers are therefore
        ' relative to the scrollbar value, which the position fix at the end subtracts.
        Dim dspTable As New CZaiMotochoResultData
        '選択範囲のみ実データを作成してデータバインド
        For rowIndex As Integer = topRowIndex To bottomRowIndex
            dspTable.C_ZaiMotochoResult.ImportRow(Me.ShiwakeDataView(rowIndex).Row)
        Next

        Me.dgdMotochoList.DataBindingMode = GrapeCity.Win.ElTabelle.DataBindingMode.Dynamic
        Me.dgdMotochoList.DataSource = dspTable.C_ZaiMotochoResult
        ' The active cell is reset to the first row whenever the grid holds rows.
        If Me.dgdMotochoList.MaxMRows > 0 Then
            Me.dgdMotochoList.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 1)
        End If
        Me.dgdMotochoList.Controller.InitCell()

        ' Formats each bound row. rowIndex is both the grid row and the index into dspTable.
        For rowIndex As Integer = 0 To dspTable.C_ZaiMotochoResult.Count - 1
            Dim row As CZaiMotochoResultData.C_ZaiMotochoResultRow = dspTable.C_ZaiMotochoResult(rowIndex)
            Dim shubetsu As Integer = row.Syubetsu
            Dim dgdOffset As Integer = 0
            If row.IsOutsideData AndAlso shubetsu = ShubetsuMeisai Then
                Me.dgdMotochoList.MRows(rowIndex).SetRowHeight(0, 2, 0)                 '1行目と2行目
                Me.dgdMotochoList.MRows(rowIndex).SetRowHeight(2, 2, Me.MRowHeight \ 2) '3行目
                dgdOffset = 2
            Else
                Me.dgdMotochoList.MRows(rowIndex).SetRowHeight(0, 2, Me.MRowHeight \ 2) '1行目と2行目
                Me.dgdMotochoList.MRows(rowIndex).SetRowHeight(2, 2, 0)                 '3行目

            End If

            ' Detail rows with additional info get its type code in the key cell. The cell name
            ' depends on whether the row is outside data.
            If shubetsu = ShubetsuMeisai Then
                Dim kariInfo As AdditionalInfoResult = Me.GetAdditionalInfoType(row.SerialNumber)
                If kariInfo.InfoType <> AdditionalInfoType.None Then
                    Me.dgdMotochoList(rowIndex, If(row.IsOutsideData, "Key1_1-2", "Key1_1")).Value = CInt(kariInfo.InfoType)
                End If
            End If

            ' Only these kinds show a date. Kind 13 shows the date but no counterpart, and any
            ' other kind gets nothing in these cells.
            Select Case shubetsu
                Case ShubetsuMeisai, ShubetsuKariUkeShohizeiFurikae, ShubetsuKariHaraiShohizeiFurikae,
                     ShubetsuKariHaraiShohizei, ShubetsuMiseiKojiFurikae, 15, 13
                    '月
                    Me.dgdMotochoList.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(rowIndex, 2, 0 + dgdOffset), row.DenpyoDate.Month, False, False, "オーバーフローが発生しました。")
                    '日
                    Me.dgdMotochoList.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(rowIndex, 3, 0 + dgdOffset), row.DenpyoDate.Day, False, False, "オーバーフローが発生しました。")
                    '相手科目
                    If shubetsu <> 13 Then
                        '相手科目コード
                        Me.dgdMotochoList.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(rowIndex, 4, 0), row.NAiteKamokuCode, False, False, "オーバーフローが発生しました。")
                        '摘要|相手部門
                        If Strings.RemoveSpace(row.AiteBumonCode).Equals(String.Empty) Then
                            ' With a blank counterpart department, only the counterpart name is
                            ' shown. Otherwise it shows the first element of StringDivide's result
                            ' on the name padded to 16 characters, a space, and the department
                            ' code.
                            Me.dgdMotochoList.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(rowIndex, 5, 0), row.AiteHyojiName, False, False, "オーバーフローが発生しました。")
                        Else
                            Me.dgdMotochoList.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(rowIndex, 5, 0),
                                                         String.Concat(
                                                         Strings.StringDivide(row.AiteHyojiName.PadRight(ShubetsuKariHaraiShohizei), 1, ShubetsuKariHaraiShohizeiFurikae)(0),
                                                         " ",
                                                         row.AiteBumonCode),
                                                         False, False, "オーバーフローが発生しました。")
                        End If
                    End If
                Case Else

            End Select

            ' Amounts are written only for rows that are not outside data, and null columns are
            ' left empty. Debit and credit go through CutDecimal with bounds of ±99,999,999,999,
            ' and the balance with ±9,999,999,999,999.
            If Not row.IsOutsideData Then
                If Not dspTable.C_ZaiMotochoResult(rowIndex).IsMotoKariKingakuNull Then
                    '借方金額
                    Me.dgdMotochoList.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(rowIndex, ShubetsuMeisai, 0),
                                                 DecimalUtil.CutDecimal(row.MotoKariKingaku, 99999999999D, -99999999999D),
                                                 False, False, "オーバーフローが発生しました。")
                End If
                If Not dspTable.C_ZaiMotochoResult(rowIndex).IsMotoKashiKingakuNull Then
                    '貸方金額
                    Me.dgdMotochoList.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(rowIndex, ShubetsuKariUkeShohizeiFurikae, 0),
                                                    DecimalUtil.CutDecimal(row.MotoKashiKingaku, 99999999999D, -99999999999D),
                                                    False, False, "オーバーフローが発生しました。")
                End If
                If Not dspTable.C_ZaiMotochoResult(rowIndex).IsZandakaNull Then
                    '残高
                    Me.dgdMotochoList.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(rowIndex, ShubetsuKariHaraiShohizeiFurikae, 0),
                                                    DecimalUtil.CutDecimal(row.Zandaka, 9999999999999D, -9999999999999D),
                                                    False, False, "オーバーフローが発生しました。")
                End If
            End If

            '背景色
            Dim lineColor As Color = New Color()
            ' Unless isFormColorChange is set, outside rows are painted light gray and non-detail
            ' rows lavender. Only the remaining rows get colour search, reduced-rate and billing
            ' colours.
            If row.IsOutsideData AndAlso Not Me.isFormColorChange Then
                ''消費税行と摘要行の背景色を変更する()
                Me.SetRowColor(rowIndex, row.IsOutsideData, Color.LightGray)
            ElseIf dspTable.C_ZaiMotochoResult(rowIndex).Syubetsu <> ShubetsuMeisai AndAlso _
                Not Me.isFormColorChange Then
                ''消費税行と摘要行の背景色を変更する()
                Me.SetRowColor(rowIndex, row.IsOutsideData, Color.Lavender)
            Else
                ''色検索設定がある場合
                If dspTable.C_ZaiMotochoResult(rowIndex).ColorFlg Then
                    ''色検索設定
                    Me.SetRowColor(rowIndex, row.IsOutsideData, Me.ShiwakeInputBaseDataHolder.ColorSearchShijiData.BackColor)
                    ' lineColor records the last row colour applied. If neither colour applies, it
                    ' stays the empty Color, and the billing cell falls back to it.
                    lineColor = Me.ShiwakeInputBaseDataHolder.ColorSearchShijiData.BackColor
                End If
                ' The reduced-rate colour is applied after the colour-search colour, so it wins
                ' when both apply.
                If Me.IsChangeColorByKeigenZei(dspTable.C_ZaiMotochoResult(rowIndex)) Then
                    ''消費税区分の背景色を変更する()
                    Me.SetRowColor(rowIndex, row.IsOutsideData, Me.ShiwakeInputBaseDataHolder.ColorSearchShijiData.KeigenBackColor)
                    lineColor = Me.ShiwakeInputBaseDataHolder.ColorSearchShijiData.KeigenBackColor
                End If
                ' The billing colour applies only to detail rows with ShiwakeColor "0" and a date
                ' on which consumption tax is in use.
                If dspTable.C_ZaiMotochoResult(rowIndex).Syubetsu = ShubetsuMeisai AndAlso _
                    Me.ShiwakeInputBaseDataHolder.ShiwakeColor = "0" AndAlso _
                    dspTable.C_ZaiMotochoResult(rowIndex).IsDenpyoDateNull = False AndAlso _
                    Me.IsUseShohizei(dspTable.C_ZaiMotochoResult(rowIndex).DenpyoDate) Then
                    ''－設定していない場合の請求色
                    Dim shiharaiList As ReadOnlyCollection(Of ZaiFwSeikyuKbnData) = seikyuKbnLogicGW.GetSeikyuKbn(Me.UserContext, dspTable.C_ZaiMotochoResult(rowIndex).DenpyoDate, Me.BasicInfoData.M_ZaiBasicInfo(0).UseKeikasochiOutSide, Me.BasicInfoData.M_ZaiBasicInfo(0).UseKeikasochiKimatsu)
                    Dim backColor As Color = lineColor
                    ' Takes the first billing category whose BumonProjectNaibuID matches the row.
                    Dim rowItem As ZaiFwSeikyuKbnData = shiharaiList.FirstOrDefault(Function(row1) row1.BumonProjectNaibuID = dspTable.C_ZaiMotochoResult(rowIndex).BumonProjectNaibuID)
                    If Not rowItem Is Nothing Then
                        ' ControlKbn "1", "2" and "3" each give a fixed opaque colour. Any other
                        ' value, or no matching entry, keeps lineColor.
                        Select Case rowItem.ControlKbn
                            Case "1"
                                backColor = Color.FromArgb(&HFFFFFF00)
                            Case "2"
                                backColor = Color.FromArgb(&HFFFF8C00)
                            Case "3"
                                backColor = Color.FromArgb(&HFF9ACD32)
                        End Select
                    End If
                    Me.dgdMotochoList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.MPosition(rowIndex, 9, 1), backColor)
                End If

            End If

        Next rowIndex

        ' The current entry's index in the full view, minus the scrollbar value, gives its grid
        ' row. For example, index 35 with scroll 30 gives row 5. With no current entry, row 0 is
        ' used.
        If isFixPos Then

            Dim seletedRowIndex As Integer = 0
            If Not Me.CurrentShiwakeDenpyo Is Nothing Then
                seletedRowIndex = Me.GetShiwakeDenpyoIndexByMotochoResult(Me.CurrentShiwakeDenpyo.SerialNumber) - Me.vsbDenpyoIchiran.Value
            End If
            Dim prevActivePos As GrapeCity.Win.ElTabelle.MPosition = Me.dgdMotochoList.ActivePosition

            ' Inside the visible rows, the highlight moves there and keeps the previous column and
            ' line. Outside them, highlighting is switched off rather than scrolling.
            If 0 <= seletedRowIndex AndAlso seletedRowIndex <= Me.dgdMotochoList.MaxMRows - 1 Then
                Me.dgdMotochoList.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(seletedRowIndex, prevActivePos.Column, prevActivePos.Row)
                Me.dgdMotochoList.KeepHighlighted = True
            Else
                Me.dgdMotochoList.KeepHighlighted = False
            End If
        End If

        If oldRedrawState Then
            Me.dgdMotochoList.Redraw = True
        End If

    End Sub

    ''' <summary>
    ''' 仕訳行の背景色(軽減色)を変えるかを返す
    ''' </summary>
    ''' <returns></returns>
    Private Function IsChangeColorByKeigenZei( _
        ByVal row As CZaiMotochoResultData.C_ZaiMotochoResultRow _
    ) As Boolean

        ' Checks run in order and return False at the first failure: no date, consumption tax not
        ' in use on that date, reduced-rate colouring off, or no reduced-rate data.
        If row.IsDenpyoDateNull Then
            Return False
        End If
        If Not Me.IsUseShohizei(row.DenpyoDate) Then
            Return False
        End If

        If Not Me.ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.KeigenZeiColorDisplayKbn Then
            Return False
        End If

        If Me.KeigenZeiritsuData Is Nothing Then
            Return False
        End If

        ' True only when the row's tax rate ID appears in KeigenZeiritsuData.
        If (Me.KeigenZeiritsuData.Any(Function(keigen) (keigen.ShohizeiritsuNaibuID = row.ShohizeiritsuNaibuID))) Then
            Return True
        End If

        Return False
    End Function

#End Region


End Class
