' Copies the journal-entry input area into data rows and validates that area before an entry is
' accepted. AddInputDenpyo and UpdateInputDenpyo both recalculate the consumption tax first and
' then fill a detail-view row through GetInputAreaTannitsuDenpyo. Adding either appends the row or
' inserts it at the current position and renumbers the rows after it, depending on
' CurrentInputAreaMode. GetInputAreaShiwakeDenpyo fills a journal-entry row with internal IDs, tax
' codes and amount only. IsValidInputDenpyo runs its checks in a fixed order and stops at the
' first failure, marking, reporting and focusing the offending control. The methods share
' CurrentInputAreaMode, CurrentMeisaiIndex, KanriMeisaiID and CurrentShiwakeDenpyo.
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.VZaiShiwakeJishoMeisaiData
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports GrapeCity.Win.Input

Partial Public Class frmZaiMsShiwakeJishoZaimu2Input
    Inherits frmZaiFwShiwakeInputBase

#Region " コントロール操作 "

#Region " 伝票転写 "

    ''' <summary>
    ''' 単一仕訳明細ビューに登録処理
    ''' </summary>
    ''' <remarks>
    ''' 単一仕訳明細ビューに反映する
    ''' </remarks>
    Private Sub AddInputDenpyo()

        '消費税額を計算
        Me.CalcShohizeigaku()

        'GetNewData
        Dim rowTannitsu As VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow
        ' The new row is created detached from the table; office, internal and dictionary IDs come
        ' from the user context and KanriJishoID before the input area values are copied in.
        rowTannitsu = Me.ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.NewV_ZaiShiwakeJishoMeisaiRow
        rowTannitsu.JimushoID = Me.UserContext.JimushoID
        rowTannitsu.NaibuID = Me.UserContext.Komonsaki.NaibuID
        rowTannitsu.JishoID = Me.KanriJishoID

        'Set Tannitsu Data
        rowTannitsu = Me.GetInputAreaTannitsuDenpyo(rowTannitsu)

        '明細IDを設定
        If Me.CurrentInputAreaMode = InputAreaMode.Add Then
            ' In Add mode the running counter KanriMeisaiID becomes the detail ID and the row is
            ' appended at the end; the counter is then incremented after the If block whichever
            ' branch ran.
            rowTannitsu.NMeisaiID = Me.KanriMeisaiID

            '仕訳明細に追加
            Me.ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.AddV_ZaiShiwakeJishoMeisaiRow(rowTannitsu)

            'MeisaiIDを設定して挿入
        ElseIf Me.CurrentInputAreaMode = InputAreaMode.Insert Then

            '挿入場所
            Dim insertIndex As Integer = Me.CurrentMeisaiIndex

            '挿入場所とMeisaiID設定
            rowTannitsu.NMeisaiID = Me.CurrentMeisaiIndex + 1

            ' Insert mode shifts every row from the insert position onward up by one MeisaiID
            ' before the new row is placed, so the loop never touches the new row. Example:
            ' MeisaiIDs 1,2,3 with CurrentMeisaiIndex 1 give the new row 2, the old rows at index
            ' 1 and 2 become 3 and 4, and after InsertAt the order reads 1,2,3,4.
            For i As Integer = insertIndex To Me.ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.Count - 1
                Dim rowUpdate As VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow = Me.ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.Item(i)
                rowUpdate.MeisaiID = rowUpdate.MeisaiID + 1
            Next

            '現在位置に挿入
            Me.ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.Rows.InsertAt(rowTannitsu, insertIndex)

        End If

        '管理明細ID
        Me.KanriMeisaiID = Me.KanriMeisaiID + 1

    End Sub

    ''' <summary>
    ''' 単一仕訳明細ビューに対する既存データ更新処理
    ''' </summary>
    Private Sub UpdateInputDenpyo()

        '消費税額を計算
        Me.CalcShohizeigaku()

        '更新対象データ
        Dim rowTannitsu As VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow
        ' The row being edited is written in place; GetInputAreaTannitsuDenpyo returns the same
        ' object it receives, so nothing needs to be re-added to the table.
        rowTannitsu = Me.CurrentShiwakeDenpyo

        rowTannitsu = Me.GetInputAreaTannitsuDenpyo(rowTannitsu)

    End Sub

    ''' <summary>単位入力エリアのデータから単一データを取得</summary>
    ''' <param name="rowTannitsu">更新対象仕訳に対するデータを保持している単一データオブジェクト</param>
    ''' <returns>単一データ</returns>
    Private Function GetInputAreaTannitsuDenpyo(ByVal rowTannitsu As VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow) As VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow

        '借方科目
        rowTannitsu.NKariKamokuNaibuID = Me.uclKariKamokuCode.GetNaibuIDDBValue
        ' Debit account code and name are taken as displayed in the input controls; the name comes
        ' from the display text box, not from the master row.
        rowTannitsu.NKariKamokuCode = Me.uclKariKamokuCode.DBValue
        rowTannitsu.NKariKamokuName = Me.txtKariKamokuHyojiName.Text

        ' The selected master rows decide whether sub-account values are copied at all.
        Dim rowKariKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.uclKariKamokuCode.GetSelectRow()
        Dim rowKariHojo As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = Me.uclKariHojoCode.GetSelectRow()

        ' Sub-account values are copied only when an account row is selected and it uses
        ' sub-accounts; otherwise ID 0 and DBNull code and name clear any earlier sub-account. The
        ' name is set only when a sub-account row is selected, and is otherwise left as it was in
        ' the row.
        If rowKariKamoku IsNot Nothing AndAlso rowKariKamoku.HojoShiyoKbn Then

            '補助科目
            rowTannitsu.KariHojoNaibuID = NullReplace.NInt(Me.uclKariHojoCode.GetNaibuIDDBValue())
            rowTannitsu.NKariHojoCode = Me.uclKariHojoCode.DBValue
            If rowKariHojo IsNot Nothing Then
                rowTannitsu.NKariHojoName = rowKariHojo.HyojiName
            End If

        Else

            '補助科目
            rowTannitsu.KariHojoNaibuID = 0
            rowTannitsu.NKariHojoCode = DBNull.Value
            rowTannitsu.NKariHojoName = DBNull.Value

        End If

        '貸方科目
        rowTannitsu.NKashiKamokuNaibuID = Me.uclKashiKamokuCode.GetNaibuIDDBValue()
        rowTannitsu.NKashiKamokuCode = Me.uclKashiKamokuCode.DBValue
        rowTannitsu.NKashiKamokuName = Me.txtKashiKamokuHyojiName.Text

        Dim rowKashiKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.uclKashiKamokuCode.GetSelectRow()
        Dim rowKashiHojo As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = Me.uclKashiHojoCode.GetSelectRow()

        ' Same rule as the debit side: sub-account data is kept only for an account with
        ' HojoShiyoKbn set, and is cleared to 0 and DBNull otherwise.
        If rowKashiKamoku IsNot Nothing AndAlso rowKashiKamoku.HojoShiyoKbn Then

            '補助科目
            rowTannitsu.KashiHojoNaibuID = NullReplace.NInt(Me.uclKashiHojoCode.GetNaibuIDDBValue())
            rowTannitsu.NKashiHojoCode = Me.uclKashiHojoCode.DBValue
            If rowKashiHojo IsNot Nothing Then
                rowTannitsu.NKashiHojoName = rowKashiHojo.HyojiName
            End If

        Else

            '補助科目
            rowTannitsu.KashiHojoNaibuID = 0
            rowTannitsu.NKashiHojoCode = DBNull.Value
            rowTannitsu.NKashiHojoName = DBNull.Value

        End If

        '部門コード
        If Me.IsUseBumon OrElse Me.IsUseProject Then
            ' Department fields are written only when department or project use is on; otherwise
            ' the row keeps whatever department values it already holds.
            rowTannitsu.NKariBumonNaibuID = Me.uclKariBumonCode.GetNaibuIDDBValue()
            rowTannitsu.NKariBumonCode = Me.uclKariBumonCode.DBValue
            rowTannitsu.NKashiBumonNaibuID = Me.uclKashiBumonCode.GetNaibuIDDBValue()
            rowTannitsu.NKashiBumonCode = Me.uclKashiBumonCode.DBValue
        End If

        '消費税区分
        If Me.IsUseShohizei = True Then

            '消費税が有効の場合、アクティブな消費税関連項目を移送

            '借
            rowTannitsu.NKariInputKbn = Me.uclKariInputKbn.DBValue
            ' With tax enabled, each side copies the input, rate, taxation and invoice-category
            ' values together with their display names from the tax controls.
            rowTannitsu.NKariInputKbnName3 = Me.uclKariInputKbn.GetInputKbnName()
            rowTannitsu.NKariZeiritsuKbn = Me.uclKariZeiritsuKbn.DBValue
            ' A rate code of DBNull or "0" leaves the rate replacement name null; any other code
            ' stores the control's display text.
            If Me.uclKariZeiritsuKbn.DBValue Is DBNull.Value OrElse Me.uclKariZeiritsuKbn.DBValue.ToString.Equals("0") Then
                rowTannitsu.SetKariZeiritsuReplaceNameNull()
            Else
                rowTannitsu.NKariZeiritsuReplaceName = Me.uclKariZeiritsuKbn.DisplayText
            End If
            rowTannitsu.NKariKazeiKbn = Me.uclKariKazeiKbn.DBValue
            rowTannitsu.NKariKazeiKbnName1 = Me.uclKariKazeiKbn.GetKazeiKbnName()
            rowTannitsu.NKariSeikyuKbn = Me.uclKariSeikyuKbn.DBValue
            ' The invoice-category code is stored as an integer only when the control has a code;
            ' a Nothing code nulls the column so CInt never sees Nothing.
            If uclKariSeikyuKbn.Code Is Nothing Then
                rowTannitsu.SetKariSeikyuKbnCodeNull()
            Else
                rowTannitsu.KariSeikyuKbnCode = CInt(Me.uclKariSeikyuKbn.Code)
            End If

            rowTannitsu.NKariSeikyuKbnName = Me.uclKariSeikyuKbn.GetSeikyuKbnName()

            '貸
            rowTannitsu.NKashiInputKbn = Me.uclKashiInputKbn.DBValue
            rowTannitsu.NKashiInputKbnName3 = Me.uclKashiInputKbn.GetInputKbnName()
            ' The credit side follows the same rules as the debit side: a null rate replacement
            ' name for DBNull or "0", and a null category code when the control has none.
            rowTannitsu.NKashiZeiritsuKbn = Me.uclKashiZeiritsuKbn.DBValue
            If Me.uclKashiZeiritsuKbn.DBValue Is DBNull.Value OrElse Me.uclKashiZeiritsuKbn.DBValue.ToString.Equals("0") Then
                rowTannitsu.SetKashiZeiritsuReplaceNameNull()
            Else
                rowTannitsu.NKashiZeiritsuReplaceName = Me.uclKashiZeiritsuKbn.DisplayText
            End If
            rowTannitsu.NKashiKazeiKbn = Me.uclKashiKazeiKbn.DBValue
            rowTannitsu.NKashiKazeiKbnName1 = Me.uclKashiKazeiKbn.GetKazeiKbnName()
            rowTannitsu.NKashiSeikyuKbn = Me.uclKashiSeikyuKbn.DBValue
            If uclKashiSeikyuKbn.Code Is Nothing Then
                rowTannitsu.SetKashiSeikyuKbnCodeNull()
            Else
                rowTannitsu.KashiSeikyuKbnCode = CInt(Me.uclKashiSeikyuKbn.Code)
            End If

            rowTannitsu.NKashiSeikyuKbnName = Me.uclKashiSeikyuKbn.GetSeikyuKbnName()


        Else

            '消費税が無効の場合、初期仕訳の表示に基づいて消費税関連項目を移送

            'デフォルト設定
            Dim paramOut As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData
            ' With tax disabled, the default tax categories for both sides come from
            ' CallShohizeiKbnDefault in KariKashi mode and are written straight into the row; no
            ' display names are set in this branch.
            paramOut = Me.CallShohizeiKbnDefault(ShohizeiKbnDefaultMode.KariKashi)

            rowTannitsu.KariKazeiKbn = paramOut.KariKazeiKbn
            rowTannitsu.KariInputKbn = paramOut.KariInputKbn
            rowTannitsu.KariZeiritsuKbn = paramOut.KariZeiritsuKbn
            rowTannitsu.KariSeikyuKbn = paramOut.KariSeikyuKbn

            rowTannitsu.KashiKazeiKbn = paramOut.KashiKazeiKbn
            rowTannitsu.KashiInputKbn = paramOut.KashiInputKbn
            rowTannitsu.KashiZeiritsuKbn = paramOut.KashiZeiritsuKbn
            rowTannitsu.KashiSeikyuKbn = paramOut.KashiSeikyuKbn

        End If

        ''仕訳金額・消費税額
        Dim blnIsShouhineInput As Boolean = (rowTannitsu.KariInputKbn = "1" OrElse rowTannitsu.KashiInputKbn = "1")
        ' The check reads the row's input categories after the tax branch above, so with tax
        ' disabled the defaults decide it. The tax-excluded amount is stored only when that box is
        ' visible and either side has input category "1"; in every other case the plain amount box
        ' supplies NKingaku.
        If Me.txtZeinukiKingaku.Visible = True AndAlso blnIsShouhineInput = True Then
            rowTannitsu.NKingaku = Me.txtZeinukiKingaku.DBValue
        Else
            rowTannitsu.NKingaku = Me.txtKingaku.DBValue
        End If

        ' The tax amount is stored from its own box in both cases, after CalcShohizeigaku has run
        ' in the calling method.
        rowTannitsu.NShohizeiKingaku = Me.txtShohizeigaku.DBValue

        '摘要
        rowTannitsu.NTekiyo = Me.uclTekiyo.DBValue
        rowTannitsu.NTokureiName = Me.txtKakuchoTekiyo.DBValue

        '適格請求書
        rowTannitsu.NInvoiceNumber = If(txtInvoiceNumber.Text <> NotRegistedInvoiceNumber, txtInvoiceNumber.DBValue, Space(14))

        '税抜消費税額自動計算時端数処理出力区分
        If Me.CurrentInputAreaMode = InputAreaMode.Add _
            OrElse Me.CurrentInputAreaMode = InputAreaMode.Insert _
            OrElse Me.CurrentShiwakeDenpyo Is Nothing Then

            ' New or inserted entries, or an edit with no current entry, take the rounding-output
            ' flag from the first basic-info row; editing an existing entry keeps that entry's own
            ' flag.
            rowTannitsu.IsZeigakuDenpyoOmit = Me.BasicInfoData.M_ZaiBasicInfo(0).ZeinukiOmitZeiShiwakeKbn

        Else

            rowTannitsu.NIsZeigakuDenpyoOmit = Me.CurrentShiwakeDenpyo.NIsZeigakuDenpyoOmit

        End If

        ' The overwrite flag is True only when overwriting is enabled, the tax box is marked
        ' overwritten and the box is editable.
        rowTannitsu.IsZeigakuOverWrite = If((Me.txtShohizeigaku.UseOverWrite AndAlso Me.txtShohizeigaku.IsOverWrite AndAlso Not Me.txtShohizeigaku.ReadOnly), True, False)

        Return rowTannitsu

    End Function

    ''' <summary>単位入力エリアのデータから仕訳行データを取得</summary>
    ''' <param name="rowShiwake">更新対象仕訳行に対するデータを保持している単一データオブジェクト</param>
    Private Function GetInputAreaShiwakeDenpyo(ByVal rowShiwake As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow) As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow

        ' This journal-entry variant stores internal IDs only, with no codes or names, and always
        ' takes the amount from txtKingaku. It sets no tax amount and no invoice number.
        rowShiwake.DenpyoDate = Me.ValidDate

        '借方科目
        rowShiwake.NKariKamokuNaibuID = Me.uclKariKamokuCode.GetNaibuIDDBValue

        '借方補助科目
        rowShiwake.NKariHojoNaibuID = NullReplace.NInt(Me.uclKariHojoCode.GetNaibuIDDBValue())

        '貸方科目
        rowShiwake.NKashiKamokuNaibuID = Me.uclKashiKamokuCode.GetNaibuIDDBValue()

        '貸方補助科目
        rowShiwake.NKashiHojoNaibuID = NullReplace.NInt(Me.uclKashiHojoCode.GetNaibuIDDBValue())

        '部門コード
        If Me.IsUseBumon OrElse Me.IsUseProject Then
            ' As in the detail-row method, department IDs are copied only when department or
            ' project use is on.
            rowShiwake.NKariBumonNaibuID = Me.uclKariBumonCode.GetNaibuIDDBValue()
            rowShiwake.NKashiBumonNaibuID = Me.uclKashiBumonCode.GetNaibuIDDBValue()
        End If

        '消費税区分
        If Me.IsUseShohizei = True Then
            ' Tax category codes are copied only when tax is enabled; this method sets no default
            ' codes when tax is off.
            rowShiwake.NKariInputKbn = Me.uclKariInputKbn.DBValue
            rowShiwake.NKariZeiritsuKbn = Me.uclKariZeiritsuKbn.DBValue
            rowShiwake.NKariKazeiKbn = Me.uclKariKazeiKbn.DBValue
            rowShiwake.NKariSeikyuKbn = Me.uclKariSeikyuKbn.DBValue

            rowShiwake.NKashiInputKbn = Me.uclKashiInputKbn.DBValue
            rowShiwake.NKashiZeiritsuKbn = Me.uclKashiZeiritsuKbn.DBValue
            rowShiwake.NKashiKazeiKbn = Me.uclKashiKazeiKbn.DBValue
            rowShiwake.NKashiSeikyuKbn = Me.uclKashiSeikyuKbn.DBValue
        End If

        '仕訳金額
        rowShiwake.NKingaku = Me.txtKingaku.DBValue

        '摘要
        rowShiwake.NTekiyo = Me.uclTekiyo.DBValue
        rowShiwake.NTokureiName = Me.txtKakuchoTekiyo.DBValue

        '税抜消費税額自動計算時端数処理出力区分
        If Me.CurrentInputAreaMode = InputAreaMode.Add _
            OrElse Me.CurrentInputAreaMode = InputAreaMode.Insert _
            OrElse Me.CurrentShiwakeDenpyo Is Nothing Then

            ' The same rule as the detail row: the basic-info flag for new or inserted entries,
            ' and the existing entry's flag when editing.
            rowShiwake.IsZeigakuDenpyoOmit = Me.BasicInfoData.M_ZaiBasicInfo(0).ZeinukiOmitZeiShiwakeKbn

        Else

            rowShiwake.NIsZeigakuDenpyoOmit = Me.CurrentShiwakeDenpyo.NIsZeigakuDenpyoOmit


        End If

        ' True only when all three overwrite conditions hold, exactly as for the detail row.
        rowShiwake.IsZeigakuOverWrite = If((Me.txtShohizeigaku.UseOverWrite AndAlso Me.txtShohizeigaku.IsOverWrite _
                                                AndAlso Not Me.txtShohizeigaku.ReadOnly), True, False)

        Return rowShiwake

    End Function

#End Region

#End Region

#Region " 入力チェック "

    ''' <summary>
    ''' 入力エリアのチェックを行う
    ''' </summary>
    Private Function IsValidInputDenpyo() As Boolean

        'エラーをクリア
        Me.ClearErrorInputArea()

        '借方科目コード未入力はエラー
        If Me.uclKariKamokuCode.GetKamokuNaibuID.Equals(-1) Then
            ' Each failed check follows the same pattern: mark the control in error, show the
            ' message, focus the control and return False, so only the first problem is reported.
            Me.uclKariKamokuCode.SetError()
            '科目コードが入力されていません。
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_KamokuCodeNashi", "", "", "", "", "", "")
            Me.uclKariKamokuCode.Focus()
            Return False
        End If

        '科目（借方・貸方両方）が「諸口」だった場合はエラー
        If Me.uclKariKamokuCode.GetKamokuNaibuID.Equals(Me.ShokutiKamokuNaibuID) Then
            ' Only the case where both debit and credit are the suspense account is rejected; one
            ' side alone is allowed.
            If Me.uclKashiKamokuCode.GetKamokuNaibuID.Equals(Me.ShokutiKamokuNaibuID) Then
                '仕訳で借方貸方両方が諸口は入力不可です。
                Me.uclKariKamokuCode.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_KariKashiShokuchiKanjo", "", "", "", "", "", "")
                Me.uclKariKamokuCode.Focus()
                Return False
            End If
        End If

        ' The selected debit account row decides whether a sub-account and a department are
        ' mandatory.
        Dim rowKari As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.uclKariKamokuCode.GetSelectRow()
        '補助科目利用区分をチェック
        If rowKari.HojoShiyoKbn Then
            If Me.uclKariHojoCode.GetHojoNaibuID.Equals(-1) Then
                Me.uclKariHojoCode.SetError()
                '補助科目コードが入力されていません。
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_HojoCode", "", "", "", "", "", "")
                Me.uclKariHojoCode.Focus()
                Me.uclKariHojoCode.SelectAll()
                Return False
            End If
        End If

        '部門コード未入力はエラー
        If Me.uclKariBumonCode.GetBumonNaibuID() = -1 Then
            ' A missing department is an error only when department use is on and the account
            ' requires a department, or when project use is on and the account requires a project.
            If (Me.IsUseBumon AndAlso rowKari.BumonShiyoKbn) OrElse (Me.IsUseProject AndAlso rowKari.ProjectShiyoKbn) Then
                Me.uclKariBumonCode.SetError()
                '部門コードは必須項目です。
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_BumonProjectCode", "", "", "", "", "", "")
                Me.uclKariBumonCode.Focus()
                Me.uclKariBumonCode.SelectAll()
                Return False
            End If
        End If

        '貸方科目コード未入力はエラー
        If Me.uclKashiKamokuCode.GetKamokuNaibuID.Equals(-1) Then
            Me.uclKashiKamokuCode.SetError()
            '科目コードが入力されていません。
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_KamokuCodeNashi", "", "", "", "", "", "")
            Me.uclKashiKamokuCode.Focus()
            Return False
        End If

        ' The credit side repeats the debit checks in the same order: account, then sub-account,
        ' then department.
        Dim rowkashi As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.uclKashiKamokuCode.GetSelectRow()
        '補助科目利用区分をチェック
        If rowkashi.HojoShiyoKbn Then
            If Me.uclKashiHojoCode.GetHojoNaibuID.Equals(-1) Then
                Me.uclKashiHojoCode.SetError()
                '補助科目コードが入力されていません。
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_HojoCode", "", "", "", "", "", "")
                Me.uclKashiHojoCode.Focus()
                Me.uclKashiHojoCode.SelectAll()
                Return False
            End If
        End If

        '部門コード未入力はエラー
        If Me.uclKashiBumonCode.GetBumonNaibuID() = -1 Then
            If (Me.IsUseBumon AndAlso rowkashi.BumonShiyoKbn) OrElse (Me.IsUseProject AndAlso rowkashi.ProjectShiyoKbn) Then
                Me.uclKashiBumonCode.SetError()
                '部門コードは必須項目です。
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_BumonProjectCode", "", "", "", "", "", "")
                Me.uclKashiBumonCode.Focus()
                Me.uclKashiBumonCode.SelectAll()
                Return False
            End If
        End If

        '消費税チェック
        If Me.IsUseShohizei = True Then

            ' The result code decides which control is blamed: 11–14 are debit taxation, input,
            ' rate and invoice category, and 21–24 are the credit equivalents. Codes 1 and 2 are
            ' treated like 12 and 13. Any code not listed passes without an error.
            Select Case Me.CallKazeiKbnErrCheckLogic(False)

                Case 11  '借方課税区分エラー

                    Me.uclKariKazeiKbn.SetError()
                    '消費税区分エラーです。
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_SyohizeiKazeiKbn", "", "", "", "", "", "")
                    Me.uclKariKazeiKbn.Focus()
                    Me.uclKariKazeiKbn.SelectAll()
                    Return False

                Case 1, 12

                    Me.uclKariInputKbn.SetError()
                    '消費税エラーです。
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_SyohizeiInputKbn", "", "", "", "", "", "")
                    Me.uclKariInputKbn.Focus()
                    Return False

                Case 2, 13

                    Me.uclKariZeiritsuKbn.SetError()
                    '消費税エラーです。
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_SyohizeiZeirituKbn", "", "", "", "", "", "")
                    Me.uclKariZeiritsuKbn.Focus()
                    Return False

                Case 14

                    ' Codes 14 and 24 fail only when the invoice-category control holds a value;
                    ' with DBNull the Select ends and validation continues.
                    If Me.uclKariSeikyuKbn.DBValue IsNot DBNull.Value Then
                        Me.uclKariSeikyuKbn.SetError()
                        '消費税エラーです。
                        UIUtil.ShowMessage(Me.UserContext, "Zai_Err_SyohizeiSeikyuKbn", "", "", "", "", "", "")
                        Me.uclKariSeikyuKbn.Focus()
                        Return False
                    End If

                Case 21  '貸方課税区分エラー

                    Me.uclKashiKazeiKbn.SetError()
                    '消費税区分エラーです。
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_SyohizeiKazeiKbn", "", "", "", "", "", "")
                    Me.uclKashiKazeiKbn.Focus()
                    Me.uclKashiKazeiKbn.SelectAll()
                    Return False

                Case 22

                    Me.uclKashiInputKbn.SetError()
                    '消費税エラーです。
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_SyohizeiInputKbn", "", "", "", "", "", "")
                    Me.uclKashiInputKbn.Focus()
                    Return False

                Case 23

                    Me.uclKashiZeiritsuKbn.SetError()
                    '消費税エラーです。
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_SyohizeiZeirituKbn", "", "", "", "", "", "")
                    Me.uclKashiZeiritsuKbn.Focus()
                    Return False

                Case 24

                    If Me.uclKashiSeikyuKbn.DBValue IsNot DBNull.Value Then
                        Me.uclKashiSeikyuKbn.SetError()
                        '消費税エラーです。
                        UIUtil.ShowMessage(Me.UserContext, "Zai_Err_SyohizeiSeikyuKbn", "", "", "", "", "", "")
                        Me.uclKashiSeikyuKbn.Focus()
                        Return False
                    End If

            End Select

        End If

        ''仕訳金額のチェック
        If Not Me.ShiwakeKingakuMinusInputKbn AndAlso Me.txtKingaku.CalculateValue < 0 Then
            ' A negative amount is rejected unless the ShiwakeKingakuMinusInputKbn setting allows
            ' negatives.
            Me.txtKingaku.SetError()

            UIUtil.ShowMessage(Me.UserContext, ZaiFwUIUtil.GetDenpyoKingakuMinusErrorID(Me.UserContext), "", "", "", "", "", "")

            Me.txtKingaku.Focus()
            Return False
        End If

        ''仕訳金額ゼロチェック
        If Me.ShiwakeKingakuZeroInputKbn = False AndAlso Me.txtKingaku.Value IsNot Nothing AndAlso Me.txtKingaku.CalculateValue = 0 Then
            ' When zero amounts are not allowed, a zero that was entered is cleared to DBNull
            ' instead of raising an error; an empty box is left alone because of the Value check.
            Me.txtKingaku.DBValue = DBNull.Value
        End If

        ''消費税額チェック
        Dim strErrID = String.Empty

        '金額と消費税額の符号チェック
        If (Me.txtKingaku.CalculateValue > 0 AndAlso Me.txtShohizeigaku.CalculateValue < 0) _
            OrElse (Me.txtKingaku.CalculateValue < 0 AndAlso Me.txtShohizeigaku.CalculateValue > 0) Then
            ' A sign mismatch takes precedence over the size checks. Example: an amount of 1000
            ' with a tax of -80 fails here.
            strErrID = "Zai_Err_ShohizeigakuSignMismatch"

            '金額と消費税額大小チェック
            'ゼロ時の入力でシフトしている場合
        ElseIf Me.ShiwakeKingakuZeroInputKbn AndAlso Me.txtKingaku.CalculateValue = 0 AndAlso Me.txtShohizeigaku.CalculateValue <> 0 Then
            ' When zero amounts are allowed, a zero amount with any nonzero tax is reported as a
            ' tax amount that is too large.
            strErrID = "Zai_Err_ShohizeigakuOver"

            '通常チェック
        ElseIf Math.Abs(Me.txtKingaku.CalculateValue) < Math.Abs(Me.txtShohizeigaku.CalculateValue) Then
            ' Magnitudes are compared so that negative entries are checked the same way. Example:
            ' an amount of -100 with a tax of -150 fails because 100 < 150.
            strErrID = "Zai_Err_ShohizeigakuOver"
        End If

        'エラーチェック反映
        If strErrID <> String.Empty Then
            ' A single error block serves all three tax checks; it blames the tax box and uses
            ' whichever message ID was chosen.
            Me.txtShohizeigaku.SetError()

            UIUtil.ShowMessage(Me.UserContext, strErrID, "", "", "", "", "", "")

            Me.txtShohizeigaku.Focus()
            Return False
        End If

        ''請求区分と3万円以上の金額のチェック

        If Me.CheckSeikyuKbnControlKbn(SeikyuControlKbn.Tokurei) AndAlso Me.txtKakuchoTekiyo.Text <> String.Empty Then

            'マスタから特例情報を取得
            Dim InvoiceTokureiInfoRow = Me.InvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo.FirstOrDefault(Function(x) x.KensakuName = Me.txtKakuchoTekiyo.Text)

            ' This check applies only when the Tokurei invoice control is active and the extended
            ' description is filled in. The master row is the first one whose KensakuName equals
            ' the text exactly; with no match the check is skipped.
            If InvoiceTokureiInfoRow IsNot Nothing Then
                ' CheckType 1 の場合にエラーチェックを実行
                If InvoiceTokureiInfoRow.CheckType = "1" Then

                    '借方・貸方いずれかの入力区分が「1」か取得
                    Dim blnIsShouhineInput As Boolean = (Me.uclKariInputKbn.DBValue.Equals("1") OrElse Me.uclKashiInputKbn.DBValue.Equals("1"))

                    ''金額が3万円以上の場合は確認メッセージを表示
                    If ((Me.CheckSeikyuKbnControlKbn(SeikyuControlKbn.MenzeiShiire) OrElse Not blnIsShouhineInput) AndAlso Me.txtKingaku.CalculateValue >= 30000) _
                        OrElse (blnIsShouhineInput AndAlso (Me.txtKingaku.CalculateValue + Me.txtShohizeigaku.CalculateValue) >= 30000) Then

                        ' The threshold is checked against the amount alone when MenzeiShiire
                        ' control is active or neither side has input category "1"; otherwise the
                        ' amount plus tax is used. Example: input category "1" with 28000 and 2800
                        ' gives 30800 ≥ 30000, so confirmation is asked. Any answer other than No
                        ' stops validation on the amount box, while No lets it pass.
                        If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_InvoiceTokurei3ManOver", "", "", "", "", "", "") <> Windows.Forms.DialogResult.No Then
                            Me.txtKingaku.Focus()
                            Return False
                        End If
                    End If
                End If
            End If
        End If

        ' Reached only when every check passed or the 30,000 confirmation was answered No.
        Return True

    End Function

#End Region

End Class
