' Shows one cash-book voucher in the input area and keeps the counterpart-account fields in step
' with it. ShowInputAreaByIndex chooses a row and an input mode (insert, add, edit or reference),
' or takes the next row from the pending quote set ShiwakeJishoMeisai, then fills the form. In add
' or insert mode it copies fields from the previous voucher through FixCopyAll, and it removes a
' quoted row once that row is shown. The refresh methods run when the account, sub-account or
' counterpart account changes. They update names, enabled states, tax defaults and the guides. The
' methods share CurrentInputAreaMode, CurrentDenpyoIndex, JishoInyoKbn and the chobo tax fields,
' so the order of calls decides which values are left in place.
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class frmZaiSwSuitochoInput
    Inherits frmZaiSwShiwakeInputBase


#Region "インスタンス変数"
#End Region

#Region "コントロール"
#End Region

#Region "OverridesShow"

    ''' <summary>
    ''' 指定されたIndexの伝票を入力エリアに表示する
    ''' </summary>
    ''' <param name="index">伝票DataView内のIndex</param>
    ''' <param name="isInsertMode">行挿入かのフラグ(True=行挿入)</param>
    ''' <param name="isCloseReciptImage">伝票画像クリア判断フラグ</param>
    ''' <remarks></remarks>
    Private Overloads Sub ShowInputAreaByIndex(ByVal index As Integer, Optional ByVal isInsertMode As Boolean = False, Optional ByVal isCloseReciptImage As Boolean = True, _
                                               Optional ByVal isInyoSkip As Boolean = False)
        ' isImageOpen records the image-display setting. When the setting is on, the receipt image
        ' is not closed here; the choice is made further down, after the new voucher is shown and
        ' its additional-info type is known.
        Dim isImageOpen As Boolean = False
        If Me.BasicInfoData.M_ZaiBasicInfo(0).IsImageDisplay = True Then
            isImageOpen = True
        Else
            If isCloseReciptImage Then
                Me.CloseReciptImage()
            End If
        End If

        ' When IsSelectedNoKakuteiTsuki is False, an index at or past the end of the view is
        ' ignored unless a row is being inserted. So the add branch below is reached only while
        ' that check returns True. When image display is off, the image was already closed before
        ' this exit.
        If IsSelectedNoKakuteiTsuki() = False AndAlso _
            isInsertMode = False AndAlso Me.ShiwakeDataView.Count <= index Then
            Exit Sub
        End If

        '仕訳引用区分の初期化
        Me.JishoInyoKbn = False
        ' Quoting is worked out again on every call. It is on only while the quote set exists and
        ' still has rows. Once the set is emptied and released at the end of this method, the next
        ' call falls back to the normal branches.
        If Not Me.ShiwakeJishoMeisai Is Nothing Then
            If 0 < Me.ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.Count Then
                Me.JishoInyoKbn = True
            End If
        End If

        ' In the quote branch the input mode is left as it is. In insert mode the requested index
        ' is kept; otherwise the voucher is appended at Count. The progress message counts from
        ' the rows that are left. Example: with a maximum of 3 and 3 rows left it shows 1/3, and
        ' with 1 row left it shows 3/3.
        Dim rowChobo As Sw.Data.CZaiChoboInfoData.C_ZaiChoboInfoRow
        '仕訳引用ありかのチェック
        If Me.JishoInyoKbn = True Then
            '仕訳引用あり
            If Me.CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Insert Then
                '行挿入モード
                Me.CurrentDenpyoIndex = index
            Else
                '追加モード
                Me.CurrentDenpyoIndex = Me.ShiwakeDataView.Count
            End If

            'メイン処理
            rowChobo = Me.ConvertJishoMeisaiToChoboRow(NullReplace.NInt(Me.txtDenpyoNumber.CalculateValue), isInyoSkip)

            'メッセージ
            Me.ShowInfoPanel(String.Format("≪仕訳引用中：{0,2}/{1,2}≫", Me.JishoInyoMaxRecodCount - Me.ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.Rows.Count + 1, Me.JishoInyoMaxRecodCount), -1, False, False)
        Else    '仕訳引用なし
            ' Without quoting there are three cases, checked in order: an insert requested by the
            ' caller, an index past the view (add), or an existing row (edit or reference).
            If isInsertMode = True Then     '行挿入
                Me.CurrentInputAreaMode = InputAreaMode.Insert
                Me.CurrentDenpyoIndex = index
                ' Insert and add both start from a new blank row. FixCopyAll fills it further
                ' down.
                rowChobo = Me.NewChoboDenpyoRow(True)
            ElseIf Me.ShiwakeDataView.Count <= index Then   '追加
                Me.CurrentInputAreaMode = InputAreaMode.Add
                Me.CurrentDenpyoIndex = Me.ShiwakeDataView.Count
                rowChobo = Me.NewChoboDenpyoRow(True)
            Else    '修正
                ' The view's underlying DataRow is cast straight to the chobo row type, so the
                ' view must be backed by that table.
                rowChobo = DirectCast(Me.ShiwakeDataView(index).Row, Sw.Data.CZaiChoboInfoData.C_ZaiChoboInfoRow)

                ' A row that IsReferenceDenpyo accepts opens in reference mode, which is
                ' display-only, instead of edit mode.
                If Me.IsReferenceDenpyo(rowChobo) Then
                    Me.CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Reference
                Else
                    Me.CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Edit
                End If

                Me.CurrentDenpyoIndex = index
            End If
        End If

        '仕訳情報入力パネルの表示判定
        If Me.pnlShiwakeJisho.Visible OrElse _
            Me.pnlShiwakeStacker.Visible Then
            '仕訳引用中でなければパネルを閉じる
            If Me.JishoInyoKbn = False Then
                ' If focus sits in a panel that is about to be hidden, it is moved to the first
                ' input control first, so that focus does not stay on a hidden control.
                If Me.ActiveControl Is Me.uclShiwakeJisho OrElse _
                    Me.ActiveControl Is Me.uclShiwakeStackerEditor Then
                    Me.SelectFirstInputControl()
                End If
                Me.pnlShiwakeJisho.Visible = False
                Me.pnlShiwakeStacker.Visible = False
            End If
        End If

        '行の値を入力エリアへ反映する
        Me.ShowInputAreaChoboDenpyo(rowChobo, False)
        '伝票画像クリア
        Me.epdImage.Clear()
        ' The evidence image is shown only when image display is on and a current voucher exists.
        ' In every other path the image is closed, but only if the caller allowed it through
        ' isCloseReciptImage.
        If isImageOpen = True AndAlso Not Me.CurrentShiwakeDenpyo Is Nothing Then
            Dim result As AdditionalInfoResult = Me.GetAdditionalInfoType(Me.CurrentShiwakeDenpyo.SerialNumber)
            ' Even when an evidence image exists, one additional-info type is excluded and is
            ' handled like having no image.
            If result.IsEvidenceImage = True AndAlso result.InfoType <> AdditionalInfoType.BillOneCSV Then
                Me.ShowReciptImage(Me.CurrentShiwakeDenpyo.SerialNumber, Me.lblAdditionalInfoInput, True)
            Else
                If isCloseReciptImage Then
                    Me.CloseReciptImage()
                End If
            End If
        Else
            If isCloseReciptImage Then
                Me.CloseReciptImage()
            End If
        End If


        '追加or行挿入モードの場合は前行コピーを行う
        If Me.CurrentInputAreaMode = InputAreaMode.Add OrElse Me.CurrentInputAreaMode = InputAreaMode.Insert Then
            ' The previous-row copy is skipped while quoting, so the quoted values are not
            ' overwritten.
            If Me.JishoInyoKbn = False Then
                Me.FixCopyAll()
            End If
        End If


        If Me.JishoInyoKbn = True Then
            ' While quoting, the special taxable-purchase text is added to the description, based
            ' on the counterpart taxation class. The same call is made in the tax-default path of
            ' RefleshLinkByAitekataKamoku.
            Me.AddTokuteiKazeiShiireToTokiyo(Me.uclTekiyo, NullReplace.NInt(Me.uclAitekataKazeiKbn.DBValue), 0)
        End If

        '追加モードの状態で月が一つしか選択されていない場合は操作月をデフォルト表示する
        If Me.CurrentInputAreaMode = InputAreaMode.Add AndAlso Me.GetsujiSelector1.GetSelectedCount = 1 AndAlso _
            Me.CurrentDenpyoIndex = 1 AndAlso Me.JishoInyoKbn = False Then
            ' Example: one month is selected and the view holds one row. Add mode then sets
            ' CurrentDenpyoIndex to 1, so the month box is preset to FromTsuki. Quoting turns this
            ' off.
            Me.txtDenpyoDateMonth.Value = Me.FromTsuki
        End If

        '伝票日付存在チェック
        Me.ValidatedDenpyoDate(False, False)

        '表示・入力可制御処理----------
        'ファンクションキー
        Me.InitFunctionKey()

        ' The display steps run in this order: read-only state, tax area, amount area, then
        ' colors. Each step works on the mode and values that were set above.
        Me.SetReadOnlyInputArea()

        '消費税関連の初期設定を行う
        Me.SetShohizeiInputArea()

        Me.KingakuAreaControl(True)

        Me.SetColorInputArea()

        If Me.JishoInyoKbn = True Then

            '仕訳引用：　登録事業者（インボイス）の消費税区分チェック処理を行う #6724
            Dim rowShiwakeJisho = Me.ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai(0)
            ' fixKazeiKbnIsCorrect is passed to CheckShiwakeInvoice, and its starting value is
            ' False.
            Dim fixKazeiKbnIsCorrect As Boolean = False
            ' The invoice check runs only when the quoted row carries an invoice number. The
            ' quoted row is always the first remaining one, index 0.
            If rowShiwakeJisho.IsInvoiceNumberNull = False Then

                Dim isCheckInvoiceTargetShiwake = False
                'チェック仕訳の判定(相手方の課税区分が「1：課税」かを判断する)
                If Not Me.uclAitekataKazeiKbn.GetSelectRow Is Nothing AndAlso Me.uclAitekataKazeiKbn.GetSelectRow.SeikyuYukoKbn = "1" Then
                    ' The row counts as a check target only when the selected counterpart taxation
                    ' class has SeikyuYukoKbn "1".
                    isCheckInvoiceTargetShiwake = True
                End If

                ' When the row is not a check target, result and CheckInvoiceResultRow are never
                ' assigned and reach CheckShiwakeInvoice as Nothing, together with the False flag.
                Dim result As Fw.UI.frmZaiFwShiwakeInputBase.WebInvoiceNumberResult
                Dim CheckInvoiceResultRow As Fw.Data.CmmTorihikisakiData.M_CmmTorihikisakiRow
                If isCheckInvoiceTargetShiwake = True Then
                    ' For a target row, the invoice number is checked as of ValidDate. The partner
                    ' row is the lowest-coded partner in major class IB with CheckKbn set, or
                    ' Nothing when there is none.
                    result = Me.CheckWebInvoiceNumber(rowShiwakeJisho.InvoiceNumber, Me.ValidDate, False)
                    'インボイスチェックの取引条件でポップアップ項目ソート条件 #7688
                    CheckInvoiceResultRow = (From row In Me.TorihikisakiData.M_CmmTorihikisaki
                                                        Where row.BunruiDaibunruiID = C_DaibunruiID.IB AndAlso row.CheckKbn = True
                                                        Order By row.TorihikisakiCode).FirstOrDefault
                End If

                Me.CheckShiwakeInvoice(rowShiwakeJisho.InvoiceNumber, fixKazeiKbnIsCorrect, isCheckInvoiceTargetShiwake, CheckInvoiceResultRow, result)

            End If
            ' The row just shown is removed, so the next call takes the following one. When none
            ' are left, the set is disposed and set to Nothing. Example: 3 quoted rows are shown
            ' over three calls, and the set is released on the third.
            Me.ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.RemoveV_ZaiShiwakeJishoMeisaiRow(rowShiwakeJisho)
            If Me.ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.Count = 0 Then
                Me.ShiwakeJishoMeisai.Dispose()
                Me.ShiwakeJishoMeisai = Nothing
            End If
        End If
        'メニュー対応
        Me.SetActiveControlBackColor()
        '仕訳引用中は仕訳情報入力パネルを表示しない
        If Me.IsUseShiwakeJisho = True AndAlso Me.JishoInyoKbn = False Then
            ' The quote-entry panel is shown only when the feature is in use and no quote is in
            ' progress.
            Me.pnlShiwakeJisho.Visible = True
        Else
            Me.pnlShiwakeJisho.Visible = False
        End If

        'インプラント用摘要ガイドの消費税有無制御
        If Me.uclTekiyo.IsShowGuide AndAlso TypeOf Me.CurrentImplantGuide Is Fw.UI.ZaiFwImplantGuideRensoTekiyo Then
            ' IsInvoiceTokurei is changed, and the guide redrawn, only when the required state
            ' differs from the current one. This avoids redrawing on every voucher.
            If Me.CheckSeikyuKbnControlKbn(Fw.UI.frmZaiFwShiwakeInputBase.SeikyuControlKbn.Nyuryoku) Then
                If Me.RensoTekiyoGuide.IsInvoiceTokurei = False Then
                    Me.RensoTekiyoGuide.IsInvoiceTokurei = True
                    Me.RensoTekiyoGuide.ShowGuide()
                End If
            Else
                If Me.RensoTekiyoGuide.IsInvoiceTokurei = True Then
                    Me.RensoTekiyoGuide.IsInvoiceTokurei = False
                    Me.RensoTekiyoGuide.ShowGuide()
                End If
            End If
        End If

        ' The previous description is taken from PreShiwakeDenpyo only when CurrentDenpyoIndex is
        ' above 1. This matches FixCopyAll, which copies nothing at index 1.
        If 1 < Me.CurrentDenpyoIndex Then
            Me.uclTekiyo.MaeTekiyo = Me.PreShiwakeDenpyo.Tekiyo
        Else
            Me.uclTekiyo.MaeTekiyo = String.Empty
        End If
    End Sub

#End Region

#Region "その他のメソッド"
    ''' <summary>
    ''' 参照表示とする伝票かを判定する。
    ''' </summary>
    ''' <param name="rowChobo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Overloads Function IsReferenceDenpyo(ByVal rowChobo As Sw.Data.CZaiChoboInfoData.C_ZaiChoboInfoRow) As Boolean

        '確定月日より前
        If TsukisuCalcGW.IsKakuteiGappiDBLess(Me.UserContext, Me.KiKbn, rowChobo.DenpyoMonth, rowChobo.DenpyoDay, Me.ShiwakeInputStartMonth, Me.ShiwakeKakuteiTsukiData) = True _
            OrElse rowChobo.DeleteKbn = True OrElse Me.GetUseOtherUserFlg(rowChobo.DenpyoMonth, rowChobo.DenpyoDay) = True _
            OrElse Me.GetChangeUnFixLock(0) = True Then '変更前未確定ロック中＆変更前確定データは参照表示となるように変更(#6978)
            ' Any one of four conditions makes the voucher display-only: its date is before the
            ' confirmed month and day, it is deleted, another user holds that date, or
            ' GetChangeUnFixLock(0) reports a lock.
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' 伝票情報を全量コピーする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub FixCopyAll()
        ' Nothing is copied when the view holds exactly one row or the current index is 1.
        If Me.ShiwakeDataView.Count.Equals(1) OrElse Me.CurrentDenpyoIndex = 1 Then
            Exit Sub
        End If
        ' PreShiwakeDenpyo can return Nothing, which also ends the copy.
        Dim rowPreChobo As Sw.Data.CZaiChoboInfoData.C_ZaiChoboInfoRow = Me.PreShiwakeDenpyo

        If rowPreChobo Is Nothing Then
            Exit Sub
        End If

        ' Each field is copied only when its cash-book input setting is exactly "1". A copied
        ' month of 13 also sets the KessanKbn box to 決.
        If Me.InputSetteiRow.SuitochoMonthInputSettei.Equals("1") Then
            Me.txtDenpyoDateMonth.DBValue = rowPreChobo.NDenpyoMonth
            If Me.txtDenpyoDateMonth.CalculateValue = 13 Then
                Me.txtKessanKbn.Text = "決"
            End If
        End If

        If Me.InputSetteiRow.SuitochoDayInputSettei.Equals("1") Then
            Me.txtDenpyoDateDay.DBValue = rowPreChobo.NDenpyoDay
        End If

        If Me.InputSetteiRow.SuitochoNaibuTorihikiInputSettei.Equals("1") Then
            Me.chkNaibuTorihikiKbn.Checked = rowPreChobo.NaibuTorihikiKbn
        End If

        ' kamokuSelectRow is read after the optional counterpart-account copy, so it reflects the
        ' copied account or the one already entered.
        Dim kamokuSelectRow As Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        If Me.InputSetteiRow.SuitochoAiteKamokuInputSettei.Equals("1") Then
            Me.uclAitekataKamokuCode.DBValue = rowPreChobo.NAiteKamokuCode
            ' Passing True makes RefleshLinkByAitekataKamoku apply the tax defaults again for the
            ' copied account.
            Me.RefleshLinkByAitekataKamoku(True)
        End If

        kamokuSelectRow = Me.uclAitekataKamokuCode.GetSelectRow
        If Not kamokuSelectRow Is Nothing Then
            If kamokuSelectRow.HojoShiyoKbn Then
                If Me.InputSetteiRow.SuitochoAiteHojoInputSettei.Equals("1") Then
                    Me.uclAitekataHojoCode.DBValue = rowPreChobo.NAiteHojoCode
                    ' When the first manual-entry control is a header field, up to and including
                    ' the counterpart account, the sub-account refresh gets False as its second
                    ' argument; otherwise it gets True.
                    Dim activeCtrl As Control = Me.GetFirstTenyuryokuControl
                    If activeCtrl Is Me.txtDenpyoNumber _
                    OrElse activeCtrl Is Me.txtDenpyoDateMonth _
                    OrElse activeCtrl Is Me.txtDenpyoDateDay _
                    OrElse activeCtrl Is Me.chkNaibuTorihikiKbn _
                    OrElse activeCtrl Is Me.uclAitekataKamokuCode Then
                        Me.RefleshLinkByAitekataHojo(True, False)
                    Else
                        Me.RefleshLinkByAitekataHojo(True, True)
                    End If
                End If
            End If
        End If


        ' The department code is copied only when the counterpart account uses departments or
        ' projects, and only when the department setting is "1".
        If Not kamokuSelectRow Is Nothing Then
            '相手科目で部門またはプロジェクトを使用する場合は部門コードをコピーする
            If Not kamokuSelectRow.BumonShiyoKbn AndAlso Not kamokuSelectRow.ProjectShiyoKbn Then
                '処理無し
            ElseIf Me.InputSetteiRow.SuitochoAiteBumonInputSettei.Equals("1") Then
                Me.CopyBumonCode(Me.uclAitekataBumonCode, rowPreChobo.AiteKamokuNaibuID, rowPreChobo.NAiteBumonCode)
                Me.RefleshLinkByAitekataBumon()
            End If
        End If

        ' The description is copied last. It uses the previous row's value whole, replacing what
        ' is in the box.
        If Me.InputSetteiRow.SuitochoTekiyoInputSettei.Equals("1") Then
            Me.uclTekiyo.DBValue = rowPreChobo.NTekiyo
        End If

    End Sub

    ''' <summary>
    ''' 帳簿科目の精査
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ValidChoboKamoku() As Boolean
        ' Returns True when no account is selected, or when the account is a B/S account whose
        ' KazeiKbn is present and 0. Every other account returns False, including one with a null
        ' KazeiKbn.
        Dim kamokuRow As Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        kamokuRow = Me.uclKamokuCode.GetSelectRow
        If kamokuRow Is Nothing Then
            Return True
        End If
        If kamokuRow.BSPLKbn = "B" AndAlso Not kamokuRow.IsKazeiKbnNull AndAlso kamokuRow.KazeiKbn = 0 Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' 帳簿科目と連動する項目変更処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub RefleshLinkByChoboKamoku()

        Dim kamokuRow As Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        kamokuRow = Me.uclKamokuCode.GetSelectRow
        ' The selected account row is kept in m_rowChoboKamoku, and it can be Nothing.
        Me.m_rowChoboKamoku = kamokuRow
        If Not kamokuRow Is Nothing Then
            Me.txtKamokuHyojiName.Text = kamokuRow.HyojiName
        Else
            Me.txtKamokuHyojiName.Clear()
        End If

        ' The sub-account control is enabled and tied to the account only when the account uses
        ' sub-accounts. A sub-account ID of -1 means none is chosen, so the name box is cleared.
        If Not kamokuRow Is Nothing AndAlso kamokuRow.HojoShiyoKbn Then
            Me.uclHojoCode.Enabled = True
            '科目名連動先にセット
            Me.uclHojoCode.KamokuNaibuID = Me.uclKamokuCode.GetKamokuNaibuID
            Me.uclHojoCode.KamokuName = kamokuRow.HyojiName
            If Me.uclHojoCode.GetHojoNaibuID.Equals(-1) Then
                Me.txtHojoHyojiName.Clear()
            Else
                Me.txtHojoHyojiName.Text = Me.uclHojoCode.GetSelectRow.HyojiName
            End If
        Else
            ' Without sub-accounts, the value is cleared and the account link is reset to -1 and
            ' an empty name. This keeps the previous account's sub-account from carrying over.
            Me.uclHojoCode.DBValue = DBNull.Value
            Me.uclHojoCode.Enabled = False
            Me.uclHojoCode.KamokuNaibuID = -1
            Me.uclHojoCode.KamokuName = String.Empty
            Me.txtHojoHyojiName.Clear()
        End If

        ' The department/project box is shown only when the account uses projects and project
        ' management is on in the basic info. Otherwise it is cleared, hidden and disabled.
        If Not kamokuRow Is Nothing AndAlso kamokuRow.ProjectShiyoKbn AndAlso Me.BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn Then
            Me.uclBumonCode.Enabled = True
            Me.uclBumonCode.Visible = True
        Else
            Me.uclBumonCode.DBValue = DBNull.Value
            Me.uclBumonCode.Visible = False
            Me.uclBumonCode.Enabled = False
        End If

        'インプラント摘要ガイドに連動する項目を連携する
        Me.RensoTekiyoGuide.KamokuNaibuID_Kari = Me.uclKamokuCode.GetKamokuNaibuID
        ' The debit-side account goes to the description guide, which is redrawn only while
        ' visible.
        Me.RensoTekiyoGuide.KamokuName_Kari = Me.txtKamokuHyojiName.Text
        '表示されている時だけ処理 #5351
        If Me.RensoTekiyoGuide.Visible = True Then
            Me.RensoTekiyoGuide.ShowGuide()
        End If


        '単一仕訳ガイド
        Me.TannitsuJishoGuide.SelectJishoData(Me.uclKamokuCode.GetKamokuNaibuID, Me.uclHojoCode.GetHojoNaibuID, _
                                              Me.uclBumonCode.GetBumonNaibuID)

        '仕訳スタッカーガイドデータセット
        Me.ShiwakeStackerGuide.SelectData(Me.uclKamokuCode.GetKamokuNaibuID, Me.uclHojoCode.GetHojoNaibuID, Me.uclBumonCode.GetBumonNaibuID)

    End Sub

    ''' <summary>
    ''' 補助科目と連動する項目変更処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub RefleshLinkByChoboHojo()

        Dim rowChoboKamoku As Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.uclKamokuCode.GetSelectRow
        Dim rowChoboHojo As Fw.Data.ZaiHojoKamokuData.M_ZaiHojoKamokuRow = Me.uclHojoCode.GetSelectRow

        ' Only the name box and the two guides are updated here, and both guides get the current
        ' account, sub-account and department IDs.
        If Not rowChoboHojo Is Nothing Then
            Me.txtHojoHyojiName.Text = rowChoboHojo.HyojiName
        Else
            Me.txtHojoHyojiName.Clear()
        End If

        '単一仕訳ガイド
        Me.TannitsuJishoGuide.SelectJishoData(Me.uclKamokuCode.GetKamokuNaibuID, Me.uclHojoCode.GetHojoNaibuID, _
                                              Me.uclBumonCode.GetBumonNaibuID)

        '仕訳スタッカーガイドデータセット
        Me.ShiwakeStackerGuide.SelectData(Me.uclKamokuCode.GetKamokuNaibuID, Me.uclHojoCode.GetHojoNaibuID, Me.uclBumonCode.GetBumonNaibuID)

    End Sub

    ''' <summary>
    ''' 相手方科目と連動する項目変更処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub RefleshLinkByAitekataKamoku(ByVal isShohizeiInitialize As Boolean)

        Dim aitekataKariKashiKbn As KariKashiKbn
        Dim rowAitekataKamoku As Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim shiwakeData As Fw.Data.ZaiShiwakeDenpyoData
        Dim rowSD As Fw.Data.ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow
        Dim outputData As Fw2.Data.ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData
        Dim seikyuRow As Fw.Data.ZaiFwSeikyuKbnData

        rowAitekataKamoku = Me.uclAitekataKamokuCode.GetSelectRow

        '参照モードでない場合＆確定科目でなければ金額入力可否制御を行う
        If Me.CurrentInputAreaMode <> InputAreaMode.Reference AndAlso Me.FixKomokuKbn() = False Then
            ' The deposit/withdrawal side is set only outside reference mode and when items are
            ' not fixed. If either amount holds a value, the read-only rules apply; if both are
            ' empty, both stay editable.
            Me.nyuShukkinKbn = GetAitekataNyuShukkin()
            '入出共に空なら制御しない
            If Not Me.txtNyukingaku.Value Is Nothing OrElse Not Me.txtShukkingaku.Value Is Nothing Then
                Me.SetReadOnlyNyukingaku()
                Me.SetReadOnlyShukkingaku()
            Else
                Me.txtNyukingaku.ReadOnly = False
                Me.txtNyukingaku.TabStop = True
                Me.txtShukkingaku.ReadOnly = False
                Me.txtShukkingaku.TabStop = True
            End If
        End If

        '相手勘定科目名称
        If Not rowAitekataKamoku Is Nothing Then
            Me.txtAitekataKamokuHyojiName.Text = rowAitekataKamoku.HyojiName
        Else
            Me.txtAitekataKamokuHyojiName.Clear()
        End If

        ' The sub-account and department controls are set up before the tax defaults, so that the
        ' temporary voucher below sees their current values.
        Me.SetEnabledAitekataKamokuHojoAndBumon(rowAitekataKamoku)

        ''"5852" のバグの対応するため追加する
        shiwakeData = New Fw.Data.ZaiShiwakeDenpyoData
        ' A temporary one-row voucher is built from the input area with SerialNumber 0. It is used
        ' only to work out the counterpart debit/credit side and the tax defaults.
        rowSD = shiwakeData.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow
        '暫定的に容量のない値をセットする(要見直し削除の可能性あり)
        rowSD = Me.GetInputAreaShiwakeDenpyo(rowSD, False, True)
        rowSD.SerialNumber = 0
        shiwakeData.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(rowSD)
        aitekataKariKashiKbn = GetAitekataKariKashi(rowSD)

        ' Tax defaults are applied only when consumption tax is in use and the caller passes True.
        ' FixCopyAll passes True.
        If Me.IsUseShohizei(Nothing) Then
            '消費税項目は変更する可能性があるため
            '先に消費税のデフォルト処理を行う
            If isShohizeiInitialize = True Then
                outputData = Me.CallShohizeiKbnDefault(shiwakeData)

                ' The counterpart controls get the defaults for the counterpart's own side, and
                ' the chobo fields get the opposite side. The chobo fields are overwritten only in
                ' add or insert mode, or while choboInputKbn is still DBNull, so an edited voucher
                ' keeps its values.
                If aitekataKariKashiKbn = KariKashiKbn.Kari Then
                    '相手方科目が借方の場合
                    Me.uclAitekataInputKbn.DBValue = outputData.KariInputKbn
                    Me.uclAitekataZeiritsuKbn.DBValue = outputData.KariZeiritsuKbn
                    Me.uclAitekataKazeiKbn.DBValue = outputData.KariKazeiKbn
                    Me.uclAitekataSeikyuKbn.DBValue = outputData.KariSeikyuKbn
                    Me.tabStopAitekataZeiritsuKbn = outputData.KariZeiritsuKbnTabStopKbn
                    Me.tabStopAitekataKazeiKbn = outputData.KariKazeiKbnTabStopKbn
                    Me.SetSeikyuKbnBackColor("")

                    '帳簿項目情報に仮払消費税額を一時保持 #5622
                    If Me.CurrentInputAreaMode = InputAreaMode.Add OrElse _
                    Me.CurrentInputAreaMode = InputAreaMode.Insert OrElse _
                    Me.choboInputKbn Is DBNull.Value Then
                        '入力区分を指定する場合は上書 - #5766
                        Me.choboInputKbn = outputData.KashiInputKbn
                        '税率も割り当て(変更含む) #5581
                        Me.choboZeiritsuKbn = outputData.KashiZeiritsuKbn
                        Me.choboKazeiKbn = outputData.KashiKazeiKbn
                        Me.choboSeikyuKbn = outputData.KashiSeikyuKbn
                    End If
                ElseIf aitekataKariKashiKbn = KariKashiKbn.Kashi Then
                    '相手方科目が貸方の場合
                    Me.uclAitekataInputKbn.DBValue = outputData.KashiInputKbn
                    Me.uclAitekataZeiritsuKbn.DBValue = outputData.KashiZeiritsuKbn
                    Me.uclAitekataKazeiKbn.DBValue = outputData.KashiKazeiKbn
                    Me.uclAitekataSeikyuKbn.DBValue = outputData.KashiSeikyuKbn
                    Me.tabStopAitekataZeiritsuKbn = outputData.KashiZeiritsuKbnTabStopKbn
                    Me.tabStopAitekataKazeiKbn = outputData.KashiKazeiKbnTabStopKbn
                    Me.SetSeikyuKbnBackColor("")

                    '帳簿項目情報に仮払消費税額を一時保持 #5622
                    If Me.CurrentInputAreaMode = InputAreaMode.Add OrElse _
                    Me.CurrentInputAreaMode = InputAreaMode.Insert OrElse _
                    Me.choboInputKbn Is DBNull.Value Then
                        ' On the credit side the pattern is reversed: the chobo fields take the
                        ' debit-side defaults.
                        Me.choboInputKbn = outputData.KariInputKbn
                        '税率も割り当て(変更含む) #5581
                        Me.choboZeiritsuKbn = outputData.KariZeiritsuKbn
                        Me.choboKazeiKbn = outputData.KariKazeiKbn
                        Me.choboSeikyuKbn = outputData.KariSeikyuKbn
                    End If
                End If

                '【公益】精査内容：課税区分が空で仕訳できてしまう #5223
                Me.AddTokuteiKazeiShiireToTokiyo(Me.uclTekiyo, NullReplace.NInt(Me.uclAitekataKazeiKbn.DBValue), 0)
                ' Tab stops are applied after the description update, using the tab-stop flags
                ' that were just stored.
                Me.SetShohizeiTabStopKbn()
            End If
        End If

        If Me.IsUseShohizei(Nothing) Then
            If Not rowAitekataKamoku Is Nothing Then
                ' The exception name is copied into the extended description only when the
                ' counterpart's class has ControlKbn "1" and the name is not empty. The box is
                ' never cleared here.
                seikyuRow = Me.GetSeikyuKbnData(rowAitekataKamoku.SeikyuKbn)
                '#2505 摘要に取引先摘要特例を複写 
                If Not seikyuRow Is Nothing AndAlso seikyuRow.ControlKbn = "1" _
                AndAlso rowAitekataKamoku.TokureiName <> String.Empty Then
                    Me.txtKakuchoTekiyo.Text = rowAitekataKamoku.TokureiName
                End If
            End If

            '#4465 No2 税率変更区分が「2」の場合は消費税の色を変更
            If Not rowAitekataKamoku Is Nothing AndAlso rowAitekataKamoku.ZeiritsuHenkoKbn.Equals("2") Then
                ' ZeiritsuHenkoKbn "2" highlights the tax-rate label with the caution color and
                ' the default text color.
                Me.lblAitekataZeiritsuKbn.BackColor = ZeiritsuHenkoTyuiBackColor
                '#6881 背景色変更時は消費税の文字色をデフォルトの色にする
                Me.lblAitekataZeiritsuKbn.Appearance.ForeColor = SystemColors.ControlText
            Else
                Me.lblAitekataZeiritsuKbn.BackColor = LabelBackColor
                '#4504 No.3 入力エリアの文字色の制御
                If isFormColorChange Then
                    ' Without the highlight, the text color follows the form color setting, or
                    ' white when that setting is off.
                    Me.lblAitekataZeiritsuKbn.Appearance.ForeColor = formForeColor
                Else
                    Me.lblAitekataZeiritsuKbn.Appearance.ForeColor = Color.White
                End If
            End If
        End If

        'インプラント摘要ガイドに連動する項目を連携する
        Me.RensoTekiyoGuide.KamokuNaibuID_Kashi = Me.uclAitekataKamokuCode.GetKamokuNaibuID
        ' The credit-side account goes to the description guide, which is redrawn only while
        ' visible.
        Me.RensoTekiyoGuide.kamokuname_kashi = Me.txtAitekataKamokuHyojiName.Text
        '表示されている時だけ処理 #5351
        If Me.RensoTekiyoGuide.Visible = True Then
            Me.RensoTekiyoGuide.ShowGuide()
        End If

        ' The amount area is reset last, after the side and the tax values may have changed.
        Me.KingakuAreaControl(True)

    End Sub

    ''' <summary>
    ''' 相手科目に連なる補助科目・部門項目の制御を行うメソッドです
    ''' </summary>
    ''' <param name="rowKamoku">相手科目の行</param>
    ''' <remarks></remarks>
    Private Sub SetEnabledAitekataKamokuHojoAndBumon(ByVal rowKamoku As Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)
        If Not rowKamoku Is Nothing Then
            If rowKamoku.HojoShiyoKbn Then
                '補助科目使用有りなので、補助科目の入力を設定する
                If Me.FixKomokuKbn = False Then
                    ' The control is enabled only when items are not fixed. With fixed items, its
                    ' enabled state is left unchanged.
                    Me.uclAitekataHojoCode.Enabled = True
                End If
                Dim isChange As Boolean
                ' isChange compares the old link with the new account before the link is
                ' reassigned. The sub-account refresh runs only when the account actually changed.
                If Not Me.uclAitekataHojoCode.KamokuNaibuID = rowKamoku.KamokuNaibuID Then
                    isChange = True
                End If
                Me.uclAitekataHojoCode.KamokuNaibuID = NullReplace.NInt(Me.uclAitekataKamokuCode.GetNaibuIDDBValue)
                Me.uclAitekataHojoCode.KamokuName = rowKamoku.HyojiName
                If isChange Then
                    Me.RefleshLinkByAitekataHojo(False, False)
                End If
            Else
                ' For an account without sub-accounts, the link, name, value and name box are all
                ' reset.
                Me.uclAitekataHojoCode.KamokuNaibuID = -1
                Me.uclAitekataHojoCode.KamokuName = String.Empty
                Me.uclAitekataHojoCode.DBValue = DBNull.Value
                Me.uclAitekataHojoCode.Enabled = False
                Me.txtAitekataHojoHyojiName.Clear()
            End If

            ' AndAlso binds tighter than OrElse. So the test is (department use and account uses
            ' departments) or (project use and account uses projects).
            If (Me.IsUseBumon AndAlso rowKamoku.BumonShiyoKbn) OrElse _
                Me.IsUseProject AndAlso rowKamoku.ProjectShiyoKbn Then
                Me.SetBumonDisplayMode(Me.uclAitekataKamokuCode, Me.uclAitekataBumonCode)
                If Me.FixKomokuKbn = False Then
                    Me.uclAitekataBumonCode.Enabled = True
                End If
            Else
                ' Otherwise the department value is cleared and the control disabled. It is not
                ' hidden.
                Me.uclAitekataBumonCode.DBValue = DBNull.Value
                Me.uclAitekataBumonCode.Enabled = False
            End If
        Else
            ' With no counterpart account, both the sub-account and the department are cleared and
            ' disabled.
            Me.uclAitekataHojoCode.KamokuNaibuID = -1
            Me.uclAitekataHojoCode.KamokuName = String.Empty
            Me.uclAitekataHojoCode.DBValue = DBNull.Value
            Me.uclAitekataHojoCode.Enabled = False
            Me.txtAitekataHojoHyojiName.Clear()

            Me.uclAitekataBumonCode.DBValue = DBNull.Value
            Me.uclAitekataBumonCode.Enabled = False
        End If
    End Sub
#End Region


End Class
