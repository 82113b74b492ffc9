' Handles slip lookup, dictionary quoting and slip-key handling for a transfer-slip entry form
' built on the shared journal-input base form. CreateFurikaeKeyData condenses the single-entry
' rows in ShiwakeInterfaceData into one key row per slip number, date and KessanKbn, exposed as
' FurikaeKeyView. GetDenpyoNaibuID searches that view, and ShowInputArea moves to the slip whose
' serial number it returns. GetFurikaeData turns the chosen key's rows into compound transfer data
' through the service gateway and, on a key change, rebuilds the running debit and credit totals.
' Dictionary quoting copies the selected detail rows into ShiwakeJishoMeisai, from which
' ConvertJishoMeisaiToTannitsuRow builds a new entry row.
Imports System.Collections.ObjectModel
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data

Partial Public Class frmZaiSwFurikaeDenpyoInput
    Inherits Jalnorex.Ixvorio.Zai.Sw.UI.frmZaiSwShiwakeInputBase
    '処理中プログレスバー
    '●残高金額、摘要枠横軸位置
    '●残高金額、摘要枠幅
#Region "ｒプロパティ"
#Region "入力コントロール"
#End Region
#End Region

#Region "機能制御関連"

#Region "伝票検索"

    ''' <summary>
    ''' Returns an array holding at most one serial number: that of the first tannitsu row of the
    ''' first key in FurikaeKeyView whose number and Tsukisu both match. An empty array means no
    ''' match. If a matching key has no tannitsu rows, the scan goes on to later keys.
    ''' </summary>
    Public Overrides Function GetDenpyoNaibuID(ByVal searchDenpyoNo As Integer, ByVal searchTsukisu As Integer) As Integer()
        '引数

        'ローカル変数
        Dim denpyo As CZaiFurikaeKeyData.C_ZaiFurikaeKeyRow
        Dim denpyoNaibuIDs As New ArrayList
        Dim filteredTannitsuRows() As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        Dim furikaeKeyRow As CZaiFurikaeKeyData.C_ZaiFurikaeKeyRow
        Dim index As Integer

        ' When no slip is current and a month and day are typed, the header being entered is added
        ' as a key, unless it duplicates an existing one, so the scan below can also reach it.
        If CurrentFurikaeDenpyo Is Nothing Then
            If (Not txtTsuki.DBValue Is System.DBNull.Value) AndAlso _
                (Not txtDay.DBValue Is System.DBNull.Value) Then
                If IsKakuteiGappi(CType(txtTsuki.CalculateValue, Integer), CType(txtDay.CalculateValue, Integer)) = False Then
                    '未確定月日の場合のみPresentQueryDatasを行う
                    furikaeKeyRow = FurikaeKey.C_ZaiFurikaeKey.NewC_ZaiFurikaeKeyRow
                    ' GetFurikaeHeaderArea fills the new key row from the header inputs before the
                    ' deletion flag and duplicate check are applied.
                    GetFurikaeHeaderArea(furikaeKeyRow)
                    furikaeKeyRow.NDeleteKbn = IsDeleteFurikaeDenpyo()

                    '振替重複チェック
                    If IsDuplicationFurikaeKey(furikaeKeyRow.DenpyoNumber, furikaeKeyRow.DenpyoDate, furikaeKeyRow.KessanKbn) = False Then
                        ' The added row is not accepted, so it stays in the Added state in
                        ' FurikaeKey.
                        FurikaeKey.C_ZaiFurikaeKey.AddC_ZaiFurikaeKeyRow(furikaeKeyRow)
                    End If
                End If
            End If
        End If

        For index = 0 To FurikaeKeyView.Count - 1
            denpyo = CType(FurikaeKeyView(index).Row, CZaiFurikaeKeyData.C_ZaiFurikaeKeyRow)
            If searchDenpyoNo = denpyo.DenpyoNumber AndAlso searchTsukisu = denpyo.Tsukisu Then
                ' The filter is built from the key's number, its date formatted as yyyy/MM/dd, and
                ' KessanKbn. Only element 0 of the Select result is used.
                filteredTannitsuRows = CType(ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.Select(String.Format(FilterFurikaeKey, denpyo.DenpyoNumber, denpyo.DenpyoDate.ToString("yyyy/MM/dd"), denpyo.KessanKbn)), CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow())
                If filteredTannitsuRows.Length > 0 Then
                    '存在する場合
                    denpyoNaibuIDs.Add(filteredTannitsuRows(0).SerialNumber)
                    filteredTannitsuRows = Nothing
                    Exit For
                End If
            End If
        Next

        Return CType(denpyoNaibuIDs.ToArray(GetType(Integer)), Integer())
    End Function

    Public Overrides Sub ShowInputArea(ByVal targetDenpyoNaibuID As Integer)
        Dim targetDenpyoRows As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow()

        ' The serial number is formatted straight into the filter, so at most the rows with
        ' exactly that SerialNumber are returned. Only the first is used to locate the key.
        targetDenpyoRows = CType(ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.Select(String.Format("SerialNumber = {0}", targetDenpyoNaibuID)), CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow())
        If targetDenpyoRows.Length = 0 Then
            Throw New Pap05ArgumentException("指定された一連番号の伝票は存在しません。")
        ElseIf CurrentInputAreaMode = InputAreaMode.Disabled Then
            Throw New Pap05InvalidOperationException("伝票が表示できる状態ではありません。")
        Else
            ' Runs before ResetCurrentKeyIndex, so the key index is located in the key list as
            ' UpdateFurikaeKey leaves it.
            UpdateFurikaeKey(False)
            ResetCurrentKeyIndex(targetDenpyoRows(0).DenpyoNumber, _
                targetDenpyoRows(0).DenpyoDate, targetDenpyoRows(0).KessanKbn)
            ' Loads the slip at the index just reset. Both exceptions above are thrown before any
            ' of these steps change state.
            ChangeFurikaeKey(uclBaseFunction)

        End If


        targetDenpyoRows = Nothing
    End Sub

#End Region

#Region "プログレスバー"

    'プログレスバーを表示するメソッド
    Private Sub ShowProgress(ByVal isNotClosedSleep As Boolean)
        ' Each call creates a new dialog and overwrites myProgress, so Show and Close calls are
        ' expected to come in pairs.
        myProgress = New JalnorexProgressDialog
        myProgress.Title = "処理中....."
        myProgress.Message = "ただいま処理中です。" & vbCrLf & "しばらくお待ちください。"
        myProgress.TextVisible = True
        myProgress.UseTimer = True
        ' With Maximum set to 100, values passed to SetValueProgress are read as percentages.
        myProgress.Maximum = 100
        myProgress.NotClosedSleep = isNotClosedSleep
        myProgress.Style = Infragistics.Win.UltraWinProgressBar.ProgressBarStyle.Continuous
        myProgress.Show(Me)
    End Sub
    '値をセットするメソッド
    Private Sub SetValueProgress(ByVal val As Integer)
        ' With no dialog open, for example after CloseProgress, the value is silently dropped.
        If myProgress Is Nothing = False Then
            myProgress.Value = val
        End If
    End Sub
    'プログレスバーを閉じるメソッド
    Private Sub CloseProgress()
        If myProgress Is Nothing = False Then
            myProgress.Close()
            ' Clearing the field makes a second CloseProgress call, or a later SetValueProgress
            ' call, do nothing.
            myProgress = Nothing
        End If
    End Sub
#End Region

#Region "仕訳辞書ガイド　呼び出し"
    ''' <summary>
    ''' A JishoID of -1 means no dictionary entry was chosen: focus returns to the first input
    ''' control and nothing else changes.
    ''' </summary>
    Protected Overrides Sub CallShiwakeJisho()
        '選択された辞書ＩＤを主コントロールバッファに格納(実辞書ガイド）
        If JishoID <> -1 Then
            Me.uclShiwakeJisho.SetJishoIDDBValue(JishoID)
        Else
            SelectFirstInputControl()
            Exit Sub
        End If

        Dim rows() As VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow = uclShiwakeJisho.GetSelectRow_Meisai()
        ' A fresh dataset is built and the selected rows are imported into it, so later edits do
        ' not touch the guide control's own rows.
        ShiwakeJishoMeisai = New VZaiShiwakeJishoMeisaiData
        Dim row As DataRow
        For Each row In rows
            ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.ImportRow(row)
        Next
        ' The number of imported detail rows is recorded as the number of lines this quote can
        ' supply.
        JishoInyoMaxRecodCount = ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.Rows.Count
        IsJishoShiwakeStackerMode = False

        'ガイダンス表示区分を初期化する
        ChangeImplantGuideArea(False)

        ' Focus moves to the input panel before the input area is redrawn for CurrentDenpyoIndex,
        ' and only afterwards to the amount box.
        Me.pnlBaseInput.Focus()

        ShowInputAreaByIndex(CurrentDenpyoIndex, False, True)

        Me.txtKingaku.Focus()

        '辞書ガイド項目をDBNull化
        uclShiwakeJisho.DBValue = System.DBNull.Value
        '仕訳辞書ガイドを非表示に
        pnlShiwakeJisho.Visible = False

        'ファンクションコントロールの設定
        If Me.IsOptionLicence("VerR07") Then
            '新バージョンの場合
            SetFunction(FunctionType.SF2Key, "引用スキップ")
        Else
            ' SF2 is labelled only when the option licence check passes; otherwise it is cleared.
            ' SF3 is always cleared.
            ClearFunction(FunctionType.SF2Key)
        End If
        'ファンクションメニューの設定を行う
        ClearFunction(FunctionType.SF3Key)


    End Sub
#End Region

#Region "仕訳辞書関連"

    ''' <summary>
    ''' 現在の実辞書引用結果を基本情報データに変換する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>
    ''' フレックスのデフォルト値が設定される場合の例外に対応した
    ''' </remarks>
    Private Function ConvertJishoMeisaiToTannitsuRow() As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow

        Dim jishoRow As VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow
        Dim tannitsuRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        ' Only the first detail row is converted, so ShiwakeJishoMeisai must hold at least one
        ' row.
        jishoRow = ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai(0)
        ' Example: debit is the ShokutiKamokuNaibuID account and credit is not, giving
        ' FukugoKashi; the reverse gives FukugoKari. When both sides or neither side are that
        ' account, the result is Tanisu.
        If jishoRow.KariKamokuNaibuID = ShokutiKamokuNaibuID AndAlso jishoRow.KashiKamokuNaibuID <> ShokutiKamokuNaibuID Then
            InputType = TorihikiType.FukugoKashi
        ElseIf jishoRow.KariKamokuNaibuID <> ShokutiKamokuNaibuID AndAlso jishoRow.KashiKamokuNaibuID = ShokutiKamokuNaibuID Then
            InputType = TorihikiType.FukugoKari
        Else
            InputType = TorihikiType.Tanisu
        End If
        tannitsuRow = NewTannitsuDenpyoRow()
        ' The new row's index becomes CurrentDenpyoIndex right away, so the display that follows
        ' points at it.
        CurrentDenpyoIndex = GetNewRowIndex()

        tannitsuRow.DeleteKbn = False
        '伝票月日
        If (Not txtDenpyoDateMonth.DBValue Is DBNull.Value) AndAlso (Not txtDenpyoDateDay.DBValue Is System.DBNull.Value) AndAlso CheckDenpyoDate() = DenpyoDateErr.Success Then
            tannitsuRow.NDenpyoMonth = Me.txtDenpyoDateMonth.DBValue
            tannitsuRow.NDenpyoDay = Me.txtDenpyoDateDay.DBValue
        ElseIf FurikaeData.C_ZaiFurikaeInfo.Count = 0 Then
            If Not PreFurikaeDenpyo Is Nothing Then
                'リセット後、前伝票があり振替のみの場合
                tannitsuRow.NDenpyoMonth = PreFurikaeDenpyo.NDenpyoMonth
                tannitsuRow.NDenpyoDay = PreFurikaeDenpyo.NDenpyoDay
                ' Month 13 marks a settlement slip, so KessanKbn becomes "2" along with its
                ' display name.
                If tannitsuRow.DenpyoMonth = 13 Then
                    tannitsuRow.KessanKbn = "2"
                    tannitsuRow.KessanKbnName = "決"
                End If
            Else
                '最統一、または次処理の場合
                Dim selectGetsujiExpansionRow As DateTime
                selectGetsujiExpansionRow = GetGetsujiSelectorFromDate()
                '事前準備時は１３月として処理する
                If FromTsukiEx = 13 Then
                    ' When FromTsukiEx is 13, the month is forced to 13 while the day still comes
                    ' from the selector date.
                    tannitsuRow.NDenpyoMonth = 13
                Else
                    tannitsuRow.NDenpyoMonth = CType(selectGetsujiExpansionRow.Month, Integer)
                End If
                tannitsuRow.NDenpyoDay = CType(selectGetsujiExpansionRow.Day, Integer)
            End If
        End If
        ' The resolved full date is stored both in the ValidDate field and on the row.
        ValidDate = GetDenpyoDateNenGappi(tannitsuRow.DenpyoMonth, tannitsuRow.DenpyoDay)
        tannitsuRow.DenpyoDate = ValidDate
        Dim denpyoDate As Nullable(Of DateTime)

        UpdateSeikyuKbnData(denpyoDate)

        '内部取引区分の反映
        Dim preShiwake As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = PreShiwakeRow
        ' The internal-trade flag is inherited from the previous entry row when there is one, and
        ' otherwise is False. Stacker mode replaces it at the end with the dictionary's value.
        If Not preShiwake Is Nothing Then
            tannitsuRow.NNaibuTorihikiKbn = preShiwake.NNaibuTorihikiKbn
        Else
            tannitsuRow.NNaibuTorihikiKbn = False
        End If

        tannitsuRow.NKariKamokuNaibuID = jishoRow.NKariKamokuNaibuID
        tannitsuRow.NKariKamokuCode = jishoRow.NKariKamokuCode
        tannitsuRow.NKariKamokuName = jishoRow.NKariKamokuName
        tannitsuRow.NKariHojoNaibuID = jishoRow.NKariHojoNaibuID
        tannitsuRow.NKariHojoCode = jishoRow.NKariHojoCode
        tannitsuRow.NKariHojoName = jishoRow.NKariHojoName
        tannitsuRow.NKariBumonNaibuID = jishoRow.NKariBumonNaibuID
        tannitsuRow.NKariBumonCode = jishoRow.NKariBumonCode
        tannitsuRow.NKariInputKbn = jishoRow.NKariInputKbn
        tannitsuRow.NKariZeiritsuKbn = jishoRow.NKariZeiritsuKbn
        tannitsuRow.NKariKazeiKbn = jishoRow.NKariKazeiKbn
        '課税区分がＮｕｌｌなら、計上年月日による再チェック
        If jishoRow.IsKariSeikyuKbnNull Then
            ' When the dictionary holds no value for this side, GetSeikyuKbn derives one from the
            ' tax kind just copied. Otherwise JishoSeikyuKbnCheckToSet checks the stored value,
            ' with True selecting the debit side.
            tannitsuRow.NKariSeikyuKbn = GetSeikyuKbn(tannitsuRow.NKariKazeiKbn)
        Else
            JishoSeikyuKbnCheckToSet(True, tannitsuRow, jishoRow.KariSeikyuKbn)
        End If

        tannitsuRow.NKashiKamokuNaibuID = jishoRow.NKashiKamokuNaibuID
        tannitsuRow.NKashiKamokuCode = jishoRow.NKashiKamokuCode
        tannitsuRow.NKashiKamokuName = jishoRow.NKashiKamokuName
        tannitsuRow.NKashiHojoNaibuID = jishoRow.NKashiHojoNaibuID
        tannitsuRow.NKashiHojoCode = jishoRow.NKashiHojoCode
        tannitsuRow.NKashiHojoName = jishoRow.NKashiHojoName
        tannitsuRow.NKashiBumonNaibuID = jishoRow.NKashiBumonNaibuID
        tannitsuRow.NKashiBumonCode = jishoRow.NKashiBumonCode
        tannitsuRow.NKashiInputKbn = jishoRow.NKashiInputKbn
        tannitsuRow.NKashiZeiritsuKbn = jishoRow.NKashiZeiritsuKbn
        tannitsuRow.NKashiKazeiKbn = jishoRow.NKashiKazeiKbn
        '課税区分がＮｕｌｌなら、計上年月日による再チェック
        If jishoRow.IsKashiSeikyuKbnNull Then
            tannitsuRow.NKashiSeikyuKbn = GetSeikyuKbn(tannitsuRow.NKashiKazeiKbn)
        Else
            ' Same rule as the debit side, with False selecting the credit side.
            JishoSeikyuKbnCheckToSet(False, tannitsuRow, jishoRow.KashiSeikyuKbn)
        End If

        tannitsuRow.NKingaku = jishoRow.NKingaku
        tannitsuRow.NShohizeiKingaku = jishoRow.NShohizeiKingaku
        tannitsuRow.NTekiyo = jishoRow.NTekiyo
        tannitsuRow.NTokureiName = jishoRow.NTokureiName
        tannitsuRow.NIsZeigakuOverWrite = jishoRow.NIsZeigakuOverWrite
        ' Tax is split out only when the dictionary left the tax amount empty. The split result is
        ' applied only when BunriKbn is set.
        If tannitsuRow.IsShohizeiKingakuNull Then
            Dim zeigakuBunriOutputData As ZaiFw2ZeigakuShiwakeBunriOutputData = CallZeigakuShiwakeBunri(True, tannitsuRow)
            If zeigakuBunriOutputData.BunriKbn Then
                tannitsuRow.NShohizeiTorihikiKbn = zeigakuBunriOutputData.HanteiKbn
                tannitsuRow.NShohizeiKingaku = zeigakuBunriOutputData.CShiwakeDs.M_ZaiShiwakeDenpyo(1).Kingaku '★仮伝票の２行目は消費税額行
            End If
        End If
        tannitsuRow.NIsZeigakuDenpyoOmit = jishoRow.NIsZeigakuDenpyoOmit
        ' "2" is written as the input style for every row built from the dictionary.
        tannitsuRow.NInputStyleKbn = "2"

        If Me.IsJishoShiwakeStackerMode = True Then
            tannitsuRow.NNaibuTorihikiKbn = jishoRow.NNaibuTorihikiKbn
        End If
        Return tannitsuRow
    End Function


    '実辞書引用に関する処理を初期化する
    Private Sub InitJishoInyo()

        ' The dataset is disposed and the function keys are reset only while a quote is active.
        ' The guide value and panel visibility are reset on every call.
        If JishoInyoKbn = True Then
            JishoInyoKbn = False
            If ShiwakeJishoMeisai Is Nothing = False Then
                ShiwakeJishoMeisai.Dispose()
                ShiwakeJishoMeisai = Nothing
            End If
            InitFunctionKey()
        End If
        uclShiwakeJisho.DBValue = System.DBNull.Value
        ' The dictionary panel is shown again only when the form uses the dictionary. The stacker
        ' panel is hidden either way.
        If Me.IsUseShiwakeJisho Then
            Me.pnlShiwakeJisho.Visible = True
        Else
            pnlShiwakeJisho.Visible = False
        End If
        Me.pnlShiwakeStacker.Visible = False

    End Sub
#End Region

#Region "摘要行  名称ラベルの設定"
    Private Sub InitTekiyoLabel()
        lblTekiyoDisp = New JalnorexLabel()
        ' The label is added to the base panel and then raised, so it draws over the grid. It
        ' starts hidden until the mouse reaches a summary cell.
        Me.pnlBaseArea.Controls.Add(lblTekiyoDisp)

        lblTekiyoDisp.Size = New Size(286, 41)
        lblTekiyoDisp.BackColor = SystemColors.Info
        lblTekiyoDisp.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid

        lblTekiyoDisp.Font = New Font("ＭＳ ゴシック", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
        lblTekiyoDisp.Appearance.TextHAlign = Infragistics.Win.HAlign.Left
        lblTekiyoDisp.Appearance.TextVAlign = Infragistics.Win.VAlign.Middle
        lblTekiyoDisp.BringToFront()
        lblTekiyoDisp.Visible = False

        'ユーザー幅に拡張する
        SizeChangeController.FormExpansion(lblTekiyoDisp, Me.UserContext, Me.ShiwakeInputBaseDataHolder.FormExpansionType)

    End Sub

    'マウス位置の摘要枠に合わせて名称ラベルを表示する
    Private Sub MouseMoveTekiyoLabel(ByVal e As MouseEventArgs)
        Dim tekiyoText As String
        Dim mRowIndex As Integer
        Dim labelX As Integer
        Dim labelY As Integer
        Dim headerHeight As Integer = 0
        labelX = 0
        labelY = 0
        Dim targetCell As Integer
        Dim mouseX As Integer
        Dim mRowTotalHeight As Integer

        '列ヘッダの高さ
        If Not Me.UseImplantGuideArea Then
            ' The column header height is subtracted only when the implant guide area is not in
            ' use.
            headerHeight = dgdDenpyoList.ColumnHeaders(0, 0).Size.Height
        End If
        '１明細行の高さ
        mRowTotalHeight = dgdDenpyoList.RowHeaders(0, 0, 0).Size.Height + dgdDenpyoList.RowHeaders(0, 0, 1).Size.Height
        ' Example: with headerHeight 20, MRowHeight 40 and e.Y 105, (105 - 20) / 40 = 2.125, which
        ' rounds down to row 2. labelY is then 40 × 2 + 20 = 100.
        mRowIndex = NullReplace.NInt(Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(NullReplace.NDec((e.Y - headerHeight) / MRowHeight), 0))
        labelY = MRowHeight * mRowIndex + headerHeight
        targetCell = -1
        mouseX = dgdDenpyoList.PointToClient(Control.MousePosition).X
        ' Example: with tekiyoCellX 300 and tekiyoCellWidth 150, mouse X 320 selects cell 1
        ' (300–450) and 500 selects cell 2 (451–600). Any other X leaves -1 and produces no text.
        If tekiyoCellX <= mouseX AndAlso mouseX <= tekiyoCellX + tekiyoCellWidth Then
            targetCell = 1
        ElseIf tekiyoCellX + tekiyoCellWidth < mouseX AndAlso mouseX <= tekiyoCellX + 2 * tekiyoCellWidth Then
            targetCell = 2
        End If
        tekiyoText = String.Empty
        ' Text is taken only when the row index is within MaxMRows and e.Y falls strictly inside
        ' that row's combined two-line height. Otherwise the label is hidden.
        If 0 <= mRowIndex AndAlso mRowIndex < dgdDenpyoList.MaxMRows AndAlso labelY < e.Y AndAlso e.Y < labelY + mRowTotalHeight Then
            If targetCell = 1 Then
                '借方摘要
                labelX = tekiyoCellX
                tekiyoText = dgdDenpyoList(mRowIndex, "Key13").Text
            ElseIf targetCell = 2 Then
                '貸方摘要
                labelX = tekiyoCellX + 2 * tekiyoCellWidth - lblTekiyoDisp.Size.Width + 1
                tekiyoText = dgdDenpyoList(mRowIndex, "Key17").Text
            End If
        End If
        DisplayTekiyoLabel(tekiyoText, labelX, labelY, mRowIndex)
    End Sub

    '名称ラベルを指定位置に表示する
    Private Sub DisplayTekiyoLabel(ByVal labelText As String, ByVal x As Integer, ByVal y As Integer, ByVal index As Integer)
        ' Empty text hides the label. The position is still updated and the row index still
        ' recorded.
        lblTekiyoDisp.Visible = Not labelText.Equals(String.Empty)
        lblTekiyoDisp.Text = labelText
        ' Grid coordinates are converted through screen coordinates into the base panel's
        ' coordinates, because the label belongs to pnlBaseArea.
        lblTekiyoDisp.Location = Me.pnlBaseArea.PointToClient(dgdDenpyoList.PointToScreen(New Point(x, y)))
        LabelTekiyoMRowIndex = index
    End Sub

#End Region


#End Region


#Region "部品"

    '諸口科目を取得する
    Private Sub GetKamokuByYosoShikibetsuID()
        ' shokuchiKamokuData is cleared and refilled with the single account row for
        ' ShokutiKamokuNaibuID, taken from the account guide.
        shokuchiKamokuData.Clear()
        shokuchiKamokuData.M_ZaiKanjoKamoku.ImportRow(KamokuGuide.GetSelectRow(ShokutiKamokuNaibuID))
    End Sub

    '部品Key項目をデータセットに追加
    Private Sub CreateFurikaeKeyData()
        Dim tanninsuRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow()
        Dim preDenpyoDate As Date = #1/1/1900#
        Dim preDenpyoNumber As Integer = -1
        Dim preKessanKbn As String = String.Empty
        Dim keySequence As Integer
        Dim filterStr As String
        Dim sortStr As String
        Dim enableDelete As Boolean
        Dim query As Integer
        Dim tsukisuExpansionRows As CZaiTsukisuExpansionData.C_ZaiTsukisuExpansionRow()
        '振替伝票Key作成
        If Not FurikaeKey Is Nothing Then
            FurikaeKey.Dispose()
            FurikaeKey = Nothing
        End If

        ' Any previous key dataset is disposed, and the keys are rebuilt from scratch out of the
        ' current tannitsu rows.
        FurikaeKey = New CZaiFurikaeKeyData

        '月数展開テーブルで入力可能な月数から検索範囲を取得する処理
        tsukisuExpansionRows = CType(GetsujiSelector1.TsukisuExpansionData.TsukisuExpansionDs.C_ZaiTsukisuExpansion.Select(String.Format("KiKbn = {0} AND ShiwakeInputUmu = 1", 1), "Tsukisu ASC"), CZaiTsukisuExpansionData.C_ZaiTsukisuExpansionRow())
        Dim lastTsukisu As DateTime = tsukisuExpansionRows(tsukisuExpansionRows.Length - 1).KikanTo '検索範囲上限日
        tsukisuExpansionRows = Nothing
        filterStr = String.Format("DenpyoDate <= '{0}'", lastTsukisu.ToString("yyyy/MM/dd"))
        enableDelete = False '削除フラグのON,OFFを判定する

        keySequence = 0
        sortStr = SortFurikaeNumber
        ' A ShiwakeSortNumber of "1" switches the key order from slip number to slip date.
        If "1".Equals(Me.ShiwakeSortNumber) Then
            sortStr = SortFurikaeDate '伝票日付ソート
        End If
        ' Two passes run: query 1 takes dates up to the bound, then query 0 takes dates after it.
        ' Keys inside the enterable range therefore always come before later ones.
        For query = 1 To 0 Step -1
            '検索範囲の制限をかける
            If query = 0 Then
                filterStr = String.Format("'{0}' < DenpyoDate", lastTsukisu.ToString("yyyy/MM/dd"))
            End If

            tanninsuRow = CType(ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.Select(filterStr, sortStr), CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow())
            For rowIndex As Integer = 0 To tanninsuRow.Length - 1
                ' A new key starts whenever the date, number or KessanKbn differs from the
                ' previous row. Rows sharing a key merge only when they are adjacent in the sorted
                ' result.
                If preDenpyoDate <> tanninsuRow(rowIndex).DenpyoDate OrElse preDenpyoNumber <> tanninsuRow(rowIndex).DenpyoNumber OrElse preKessanKbn.Equals(tanninsuRow(rowIndex).KessanKbn) = False Then
                    FurikaeKey.C_ZaiFurikaeKey.ImportRow(tanninsuRow(rowIndex))
                    keySequence += 1
                    preDenpyoDate = tanninsuRow(rowIndex).DenpyoDate
                    preDenpyoNumber = tanninsuRow(rowIndex).DenpyoNumber
                    preKessanKbn = tanninsuRow(rowIndex).KessanKbn
                    enableDelete = tanninsuRow(rowIndex).DeleteKbn
                Else
                    ' A key starts with its first row's deletion flag. Any later undeleted row in
                    ' the same group clears it, so a key stays deleted only if all of its rows
                    ' are. Example: flags True, then False, give a key with DeleteKbn False.
                    If enableDelete AndAlso tanninsuRow(rowIndex).DeleteKbn = False Then
                        FurikaeKey.C_ZaiFurikaeKey(keySequence - 1).DeleteKbn = False
                    End If
                End If
            Next
        Next
        tanninsuRow = Nothing
        ' Accepting the changes leaves all imported keys Unchanged. FurikaeKeyView then exposes
        ' them in keySequence order.
        FurikaeKey.AcceptChanges()
        FurikaeKeyView = FurikaeKey.C_ZaiFurikaeKey.DefaultView

    End Sub
    '振替データ取得
    Private Sub GetFurikaeData(ByVal isChangeKey As Boolean, ByVal startIndex As Integer)
        Dim denpyoHeader As CZaiFurikaeKeyData.C_ZaiFurikaeKeyRow = CurrentFurikaeDenpyo
        Dim targetDenpyoNo As Integer
        Dim targetDenpyoDate As DateTime = Nothing
        Dim targetKessanKbn As String
        Dim isMenzei As Boolean
        Dim shoriKanriIDs() As Integer

        ' The held transfer data is discarded on a key change, or when there is neither a current
        ' key nor a typed slip number.
        If isChangeKey OrElse (denpyoHeader Is Nothing AndAlso Me.txtNo.DBValue Is System.DBNull.Value) Then
            '現在保持している伝票を破棄する
            If (Not FurikaeData Is Nothing) Then
                FurikaeData.Dispose()
                FurikaeData = Nothing
            End If
        End If
        If isChangeKey Then
            txtNo.DBValue = DBNull.Value
            txtTsuki.DBValue = DBNull.Value
            txtDay.DBValue = DBNull.Value
            txtKessan.DBValue = DBNull.Value
        End If
        targetDenpyoDate = Nothing
        ' After a key change txtNo has just been cleared, so this branch is taken exactly when
        ' there is no current key. It starts empty data, and the date stays DateTime.MinValue.
        If denpyoHeader Is Nothing AndAlso Me.txtNo.DBValue Is System.DBNull.Value Then
            FurikaeData = New CZaiFurikaeInfoData
        Else
            '更新時伝票の取得
            If isChangeKey = False Then
                ' A detached copy of the current key is overlaid with the header inputs, so typed
                ' number, date and settlement changes take effect without touching the key list.
                Dim furikaeKeyRow As CZaiFurikaeKeyData.C_ZaiFurikaeKeyRow = New CZaiFurikaeKeyData().C_ZaiFurikaeKey.NewC_ZaiFurikaeKeyRow
                If denpyoHeader Is Nothing = False Then
                    furikaeKeyRow.ItemArray = denpyoHeader.ItemArray
                End If

                GetFurikaeHeaderArea(furikaeKeyRow)

                targetDenpyoNo = furikaeKeyRow.DenpyoNumber
                targetDenpyoDate = furikaeKeyRow.DenpyoDate
                targetKessanKbn = furikaeKeyRow.KessanKbn

                '現在保持している伝票を破棄する
                If (Not FurikaeData Is Nothing) Then
                    FurikaeData.Dispose()
                    FurikaeData = Nothing
                End If
                '振替重複チェック
                If IsDuplicationFurikaeKey(targetDenpyoNo, targetDenpyoDate, targetKessanKbn) AndAlso Me.shoriKanriID.Count > 0 Then
                    shoriKanriIDs = CType(Me.shoriKanriID.ToArray(GetType(Integer)), Integer())
                End If
            ElseIf isChangeKey AndAlso (denpyoHeader Is Nothing = False) Then
                targetDenpyoNo = denpyoHeader.DenpyoNumber
                targetDenpyoDate = denpyoHeader.DenpyoDate
                targetKessanKbn = denpyoHeader.KessanKbn
            End If
            isMenzei = ShohizeiSetting.GetShohizeiSetting(targetDenpyoDate).IsMenzei
            ' The gateway converts the tannitsu rows for this number, date and settlement kind
            ' into compound rows. It is given the delete-display setting, the Shokuti account and
            ' the tax-exempt flag for that date.
            FurikaeData = New ServiceGateway.ZaiSwFurikaeDenpyoLogicGW().ConvertTannitsuToFukugo(Me.UserContext, ShiwakeInterfaceData.TannitsuInfoDs, targetDenpyoNo, targetDenpyoDate, targetKessanKbn, Me.BasicInfoData.M_ZaiBasicInfo(0).DelDenpyoDispKbn, shoriKanriIDs, ShokutiKamokuNaibuID, isMenzei)

            ' The header inputs are rewritten from the resolved key, so inputs that were cleared
            ' on a key change are filled again.
            SetFurikaeHeader(targetDenpyoNo, targetDenpyoDate.Month, targetDenpyoDate.Day, targetKessanKbn)
        End If

        SetVisibleDeleteLabel()
        ' The display index is set only after FurikaeData has been replaced, so it refers to the
        ' new rows.
        SetCurrentDenpyoIndex(startIndex)
        If isChangeKey = True Then
            Dim zeigakuShiwakeBunriNecessity As Boolean '作成時：消費税額の按分必要・不要 
            Dim zeigakuKbnCollection As ReadOnlyCollection(Of ZaiFwSeikyuKbnData) '作成時：指定日付の計上年月日の各区分値取得
            InitShoriKanriID()
            ' On a key change both totals restart at zero. They are rebuilt from the sides whose
            ' delete flags are off, using the tax-exempt flag for the slip date.
            KariTotalKingaku = 0
            KashiTotalKingaku = 0
            ' On the empty-slip path the date is still DateTime.MinValue (Nothing), so no totals
            ' are summed, but SetRuikeiArea still shows the zeroed totals.
            If targetDenpyoDate <> Nothing Then
                zeigakuShiwakeBunriNecessity = ShohizeiSetting.GetShohizeiSetting(targetDenpyoDate).IsMenzei
                zeigakuKbnCollection = seikyuKbnLogicGW.GetSeikyuKbn(Me.UserContext, targetDenpyoDate, True, True)
                For Each row As CZaiFurikaeInfoData.C_ZaiFurikaeInfoRow In FurikaeData.C_ZaiFurikaeInfo
                    If row.KariDeleteKbn = False Then
                        '借方合計額
                        RuikeiKingakuOperator(row, True, True, zeigakuShiwakeBunriNecessity)
                    End If
                    If row.KashiDeleteKbn = False Then
                        '貸方合計額
                        RuikeiKingakuOperator(row, False, True, zeigakuShiwakeBunriNecessity)
                    End If
                Next
            End If
            SetRuikeiArea()
        End If
    End Sub
#End Region

End Class
