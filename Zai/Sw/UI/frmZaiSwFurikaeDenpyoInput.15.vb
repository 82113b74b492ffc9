' Handles the confirm, delete and restore actions of the voucher input area. On confirm,
' AddAffirmation or EditAffirmation validates the input, computes consumption tax and checks for
' key or date changes, then calls AddInputDenpyo or UpdateInputDenpyo. Those write the input area
' into a row of ShiwakeInterfaceData.TannitsuInfoDs, refresh the Furikae voucher and header, and
' redraw the Zanda popup from before and after snapshots of the row. They end with a temporary
' registration through a gateway, which replaces TannitsuInfoDs. The shared fields isValidDenpyo,
' updateKanriID, shoriKanriID and IsAddedBunsan carry the outcome to the rest of the form.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class frmZaiSwFurikaeDenpyoInput
    Inherits frmZaiSwShiwakeInputBase

#Region "Private変数 "

#End Region

#Region "コントロール "

#End Region

#Region "Friend変数 "
#End Region

#Region "ViewAddress "
#End Region

#Region "Private Property "
#End Region

    ''' <summary>
    ''' 貸方項目の有効無効の設定を行う
    ''' </summary>
    ''' <param name="isEnabled">有効無効</param>
    ''' <remarks></remarks>
    Private Sub SetEnabledKashikata(ByVal isEnabled As Boolean)
        ' The disabled colours are repainted only when the form-colour option is on and the credit
        ' side is being disabled. Fore and back colours are both set to formBackColor, so the
        ' disabled labels show no visible text against the form. Nothing here resets these colours
        ' when the side is enabled again.
        If Me.isFormColorChange AndAlso isEnabled = False Then
            Me.lblKashi.Appearance.ForeColorDisabled = Me.formBackColor
            Me.lblKashiBumon.Appearance.ForeColorDisabled = Me.formBackColor
            Me.lblKashiInputKbn.Appearance.ForeColorDisabled = Me.formBackColor
            Me.lblKashiZeiritsuKbn.Appearance.ForeColorDisabled = Me.formBackColor
            Me.lblKashiKazeiKbn.Appearance.ForeColorDisabled = Me.formBackColor
            Me.lblKashiSeikyuKbn.Appearance.ForeColorDisabled = Me.formBackColor

            Me.lblKashi.Appearance.BackColorDisabled = Me.formBackColor
            Me.lblKashiBumon.Appearance.BackColorDisabled = Me.formBackColor
            Me.lblKashiInputKbn.Appearance.BackColorDisabled = Me.formBackColor
            Me.lblKashiZeiritsuKbn.Appearance.BackColorDisabled = Me.formBackColor
            Me.lblKashiKazeiKbn.Appearance.BackColorDisabled = Me.formBackColor
            Me.lblKashiSeikyuKbn.Appearance.BackColorDisabled = Me.formBackColor
        End If
        Me.lblKashi.Enabled = isEnabled
        Me.lblKashiBumon.Enabled = isEnabled
        Me.lblKashiInputKbn.Enabled = isEnabled
        Me.lblKashiZeiritsuKbn.Enabled = isEnabled
        Me.lblKashiKazeiKbn.Enabled = isEnabled
        Me.lblKashiSeikyuKbn.Enabled = isEnabled

        ' The four tax-class controls follow isEnabled only when consumption tax is in use,
        ' checked with Nothing instead of a voucher date. Otherwise their enabled state is left as
        ' it was.
        If Me.IsUseShohizei(Nothing) Then
            Me.uclKashiSeikyuKbn.Enabled = isEnabled
            Me.uclKashiKazeiKbn.Enabled = isEnabled
            Me.uclKashiZeiritsuKbn.Enabled = isEnabled
            Me.uclKashiInputKbn.Enabled = isEnabled
        End If

        ' The account code and the name display boxes always follow isEnabled, whether or not tax
        ' is in use.
        Me.txtKashiHojoHyojiName.Enabled = isEnabled
        Me.txtKashiKamokuHyojiName.Enabled = isEnabled
        Me.uclKashiKamokuCode.Enabled = isEnabled
    End Sub

    ''' <summary>
    ''' [決定]ボタン（追加）押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AddAffirmation()
        ' Tax is computed before IsValidInputDenpyo so that the check sees the calculated amounts.
        ' isValidDenpyo holds the final outcome for the caller: False on any failed check,
        ' cancelled prompt or date error.
        Me.isValidDenpyo = Me.Validate()
        If Me.isValidDenpyo Then
            ' 消費税の計算処理
            Me.CalcShohizeigaku(True)
            Me.isValidDenpyo = Me.IsValidInputDenpyo()
        End If

        If Me.isValidDenpyo Then
            Dim isModifiedDate As Boolean = False
            ' The date is checked only when a key item changed. Key and date changed gives an
            ' error. A key change alone gives a confirmation prompt, and the add goes ahead only
            ' when the key is unchanged or the prompt returns No.
            Dim isModifiedFurikaeKey As Boolean = Me.IsModifiedFurikaeKey()
            If isModifiedFurikaeKey Then
                isModifiedDate = Me.IsModifiedDate()
            End If

            ' 項目のチェック（日付）
            If isModifiedDate Then
                Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowErrorMessage(My.Resources.frmZaiSwFurikaeDenpyoInput_DateChangeError, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
                Me.txtDenpyoDateMonth.Focus()
                Me.isValidDenpyo = False
            Else
                If Not isModifiedFurikaeKey OrElse _
                    Framework.UI.UIUtil.ShowMessage(MyBase.UserContext, _
                    "Zai_Con_ChangeNumberDate", "", "", "", "", "", "") = Windows.Forms.DialogResult.No Then

                    ' 伝票入力値の登録
                    Me.AddInputDenpyo()

                    ' 貸借の存在しない入力エリアのキー項目変更を全行に反映
                    If isModifiedFurikaeKey Then
                        ' This runs after AddInputDenpyo, so the key change also reaches the newly
                        ' added row.
                        Me.ChangeKeyAllShiwakeRow()
                    End If

                    Me.ReBindShiwakeDenpyo()

                    ' 追加後処理

                    ' 現在の行がデータグリッドの最終行でない場合,次の行に遷移する
                    ' 貸借伝票入力
                    Dim nextRowIndex As Integer = Me.CurrentDenpyoIndex + 1
                    If Me.InputType <> TorihikiType.Tanisu Then
                        Dim newRowIdx As Integer = Me.GetNewRowIndex()
                        nextRowIndex = newRowIdx
                    End If

                    Me.ShowInputAreaByIndex(nextRowIndex, False, True)
                    Me.SelectFirstInputControl()
                Else
                    ' フォーカスを伝票番号に移す
                    Me.txtDenpyoNumber.Focus()
                    Me.isValidDenpyo = False
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' [決定]ボタン（編集）押下時処理
    ''' </summary>
    ''' <remarks>汎用データグリッドの該当行へデータを更新する</remarks>
    Private Sub EditAffirmation()
        ' Unlike adding, the input check is skipped in Reference mode; only Validate and the tax
        ' calculation run.
        Me.isValidDenpyo = Me.Validate()

        If Me.isValidDenpyo Then
            ' 消費税の計算処理
            Me.CalcShohizeigaku(True)

            If Me.CurrentInputAreaMode <> InputAreaMode.Reference Then
                Me.isValidDenpyo = Me.IsValidInputDenpyo()
            End If
        End If

        If Me.isValidDenpyo Then
            ' Data is written back only for Modified or ModifiedFunsenOnly in Edit mode. UnChange,
            ' Added or any other mode skips straight to moving to the next row.
            Dim modifiedState As ModifiedStateType = Me.IsInputAreaModifiedState()

            If modifiedState = ModifiedStateType.Modified _
                OrElse modifiedState = ModifiedStateType.ModifiedFunsenOnly Then

                If Me.CurrentInputAreaMode = InputAreaMode.Edit Then
                    Dim isModifiedDate As Boolean = False
                    Dim isModifiedFurikaeKey As Boolean = False
                    Dim isFusenOnly As Boolean = False

                    ' 編集状態
                    If modifiedState = ModifiedStateType.ModifiedFunsenOnly Then
                        isFusenOnly = True
                    Else
                        isModifiedFurikaeKey = Me.IsModifiedFurikaeKey()
                        If isModifiedFurikaeKey Then
                            isModifiedDate = Me.IsModifiedDate()
                        End If
                    End If

                    ' 項目のチェック（日付）
                    If isModifiedDate Then
                        Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowErrorMessage(My.Resources.frmZaiSwFurikaeDenpyoInput_DateChangeError, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
                        Me.txtDenpyoDateMonth.Focus()
                        Me.isValidDenpyo = False
                        ' Returning here keeps the input area on the current row so the date can
                        ' be corrected. Only the success paths move on.
                        Return
                    Else
                        If Not isModifiedFurikaeKey OrElse _
                            Framework.UI.UIUtil.ShowMessage(MyBase.UserContext, _
                            "Zai_Con_ChangeNumberDate", "", "", "", "", "", "") = Windows.Forms.DialogResult.No Then
                            ' 汎用データグリッド行のレコードを、再セット
                            Me.UpdateInputDenpyo(isFusenOnly)

                            ' 貸借の存在しない入力エリアのキー項目変更を全行に反映
                            If isModifiedFurikaeKey Then
                                Me.ChangeKeyAllShiwakeRow()
                            End If

                            Me.ReBindShiwakeDenpyo()
                        Else
                            ' フォーカスを伝票番号に移す
                            Me.txtDenpyoNumber.Focus()
                            Me.isValidDenpyo = False
                            Return
                        End If
                    End If
                End If
            End If

            ' 現在の行がデータグリッドの最終行でない場合,次の行に遷移する
            Dim nextIndex As Integer = Me.GetMoveNextIndex(Me.CurrentDenpyoIndex)
            ' An index outside 0 to Count-1 of FurikaeData.C_ZaiFurikaeInfo falls back to the
            ' new-row index. For example, with 5 rows a next index of 5 opens a blank row.
            If nextIndex < 0 OrElse nextIndex >= Me.FurikaeData.C_ZaiFurikaeInfo.Count Then
                nextIndex = Me.GetNewRowIndex()
            End If

            Me.ShowInputAreaByIndex(nextIndex, False, True)
            Me.SelectFirstInputControl()
        End If
    End Sub

    ''' <summary>
    ''' 現在表示中の入力エリアの伝票の汎用データグリッド行からの変更状態を返す
    ''' </summary>
    ''' <returns>ModifiedStateType*</returns>
    ''' <remarks>
    ''' ModifiedStateType.UnChange
    ''' ModifiedStateType.ModifiedFunsenOnly
    ''' ModifiedStateType.Modified
    ''' </remarks>
    Private Function IsInputAreaModifiedState() As ModifiedStateType
        ' Added is what the caller gets when there is no current grid row, i.e. the input area is
        ' on a new row.
        Dim modifiedState As ModifiedStateType = ModifiedStateType.Added
        Dim shiwakeRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = Me.CurrentShiwakeRow

        If shiwakeRow IsNot Nothing Then
            ' The input area is read into a detached copy made from a throwaway dataset. This
            ' leaves the grid row itself unchanged for the comparison below.
            Dim currentShiwakeBan As CZaiTannitsuInfoData = _
                New CZaiTannitsuInfoData()
            Dim inputedData As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = _
                currentShiwakeBan.C_ZaiTannitsuInfo.NewC_ZaiTannitsuInfoRow()
            inputedData.ItemArray = shiwakeRow.ItemArray

            ' 貸借データの入力エリアの値の取得
            inputedData = Me.GetInputAreaTannitsuDenpyo(inputedData)

            ' This is True only when the account is found and its HojoShiyoKbn is set. When False,
            ' differences in the sub-account ID are ignored. The same rule applies to the credit
            ' side below.
            Dim isHojoKariUse As Boolean _
                = KanjoKamoku.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, inputedData.KariKamokuNaibuID) IsNot Nothing AndAlso KanjoKamoku.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, inputedData.KariKamokuNaibuID).HojoShiyoKbn
            Dim isHojoKashiUse As Boolean _
                = KanjoKamoku.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, inputedData.KashiKamokuNaibuID) IsNot Nothing AndAlso KanjoKamoku.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, inputedData.KashiKamokuNaibuID).HojoShiyoKbn

            ' The tax fields count only when tax applies on the entered voucher date. Sticky-note
            ' fields are left out here and checked separately. Any difference here, e.g. only
            ' Tekiyo, gives Modified even if the notes also changed.
            If inputedData.DeleteKbn = shiwakeRow.DeleteKbn _
                AndAlso inputedData.KessanKbn = shiwakeRow.KessanKbn _
                AndAlso inputedData.NaibuTorihikiKbn = shiwakeRow.NaibuTorihikiKbn _
                AndAlso inputedData.DenpyoNumber = shiwakeRow.DenpyoNumber _
                AndAlso inputedData.DenpyoDate = shiwakeRow.DenpyoDate _
                AndAlso inputedData.KariKamokuNaibuID = shiwakeRow.KariKamokuNaibuID _
                AndAlso (Not isHojoKariUse OrElse inputedData.KariHojoNaibuID = shiwakeRow.KariHojoNaibuID) _
                AndAlso inputedData.KariBumonNaibuID = shiwakeRow.KariBumonNaibuID _
                AndAlso inputedData.KashiKamokuNaibuID = shiwakeRow.KashiKamokuNaibuID _
                AndAlso (Not isHojoKashiUse OrElse inputedData.KashiHojoNaibuID = shiwakeRow.KashiHojoNaibuID) _
                AndAlso inputedData.KashiBumonNaibuID = shiwakeRow.KashiBumonNaibuID _
                AndAlso inputedData.Kingaku = shiwakeRow.Kingaku _
                AndAlso inputedData.Tekiyo = shiwakeRow.Tekiyo AndAlso inputedData.KakuninMarkNaibuID = shiwakeRow.KakuninMarkNaibuID _
                AndAlso (Not IsUseShohizei(inputedData.DenpyoDate) OrElse (inputedData.KariInputKbn = shiwakeRow.KariInputKbn _
                AndAlso inputedData.KariZeiritsuKbn = shiwakeRow.KariZeiritsuKbn AndAlso inputedData.KariKazeiKbn = shiwakeRow.KariKazeiKbn _
                AndAlso inputedData.KariSeikyuKbn = shiwakeRow.KariSeikyuKbn _
                AndAlso inputedData.KashiInputKbn = shiwakeRow.KashiInputKbn AndAlso inputedData.KashiZeiritsuKbn = shiwakeRow.KashiZeiritsuKbn _
                AndAlso inputedData.KashiKazeiKbn = shiwakeRow.KashiKazeiKbn _
                AndAlso inputedData.KashiSeikyuKbn = shiwakeRow.KashiSeikyuKbn _
                AndAlso inputedData.KariKariBaraiShohizei = shiwakeRow.KariKariBaraiShohizei _
                AndAlso inputedData.KariKariUkeShohizei = shiwakeRow.KariKariUkeShohizei _
                AndAlso inputedData.KashiKariBaraiShohizei = shiwakeRow.KashiKariBaraiShohizei _
                AndAlso inputedData.KashiKariUkeShohizei = shiwakeRow.KashiKariUkeShohizei _
                AndAlso inputedData.TokureiName = shiwakeRow.TokureiName _
                AndAlso inputedData.IsZeigakuOverWrite = shiwakeRow.IsZeigakuOverWrite)) Then

                ' 付箋以外に変更がない場合は、付箋のみのチェックをする
                If inputedData.FusenDeleteKbn = shiwakeRow.FusenDeleteKbn _
                    AndAlso inputedData.FusenColorKbn = shiwakeRow.FusenColorKbn _
                    AndAlso inputedData.FusenTitle = shiwakeRow.FusenTitle _
                    AndAlso inputedData.FusenText = shiwakeRow.FusenText Then

                    modifiedState = ModifiedStateType.UnChange
                Else
                    ' 付箋のみ変更
                    modifiedState = ModifiedStateType.ModifiedFunsenOnly
                End If
            Else
                modifiedState = ModifiedStateType.Modified
            End If
        End If

        Return modifiedState
    End Function

    ''' <summary>
    ''' 伝票削除
    ''' </summary>
    ''' <remarks>データグリッドの選択行を削除扱いにする</remarks>
    Private Sub DeleteShiwakeDenpyo()

        ' This is a detached snapshot of the row before deletion. ReCalcZandaPopup compares it
        ' with the row after the change.
        Dim shiwakeRow As Fw.Data.CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = Me.CurrentShiwakeRow
        Dim beforeEditRow As Fw.Data.CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow _
            = New Fw.Data.CZaiTannitsuInfoData().C_ZaiTannitsuInfo.NewC_ZaiTannitsuInfoRow()
        beforeEditRow.ItemArray = shiwakeRow.ItemArray

        ' Deletion only marks the row and leaves it in the table. ActionKbn is "2" for delete, "1"
        ' for restore or edit, and "0" for add.
        shiwakeRow.DeleteKbn = True
        shiwakeRow.DeleteKbnName = "削"
        shiwakeRow.ActionKbn = "2"

        ' The same rule appears in restore, add and update: SakuseiKbn is "0" when MainInputKbn or
        ' SubInputKbn is set, otherwise "1".
        If Me.MainInputKbn OrElse Me.SubInputKbn Then
            shiwakeRow.SakuseiKbn = "0"
        Else
            shiwakeRow.SakuseiKbn = "1"
        End If
        ' KoshinKbn is filled only when null: "1" here, in restore and in update, but "0" for an
        ' added row.
        If shiwakeRow.IsKoshinKbnNull() Then
            shiwakeRow.KoshinKbn = "1"
        End If

        ' 振替伝票の削除
        Me.DeleteFurikaeDenpyo()

        Me.SetVisibleDeleteLabel()

        ' ザンダデータ再取得用元データ作成
        Dim tanitsuInfo As Fw.Data.CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow _
            = New Fw.Data.CZaiTannitsuInfoData().C_ZaiTannitsuInfo.NewC_ZaiTannitsuInfoRow()
        ' This second copy is taken after the flags change, so the popup receives both the
        ' pre-delete and post-delete values.
        tanitsuInfo.ItemArray = shiwakeRow.ItemArray

        ' ポップアップザンダデータの再取得＆表示
        Me.ReCalcZandaPopup(beforeEditRow, tanitsuInfo)

        ' 編集処理
        Me.CallEntryTempTannitsuInfoEditData(False)
    End Sub

    ''' <summary>
    ''' 伝票復元
    ''' </summary>
    ''' <remarks>
    ''' データグリッドの選択行の削除フラグを外す
    ''' </remarks>
    Private Sub RecoveryShiwakeDenpyo()

        Dim shiwakeRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = Me.CurrentShiwakeRow
        Dim beforeEditRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow _
            = New CZaiTannitsuInfoData().C_ZaiTannitsuInfo.NewC_ZaiTannitsuInfoRow()
        beforeEditRow.ItemArray = shiwakeRow.ItemArray

        ' Restoring reverses the delete flags. Unlike delete, it refreshes the Furikae voucher
        ' through UpdateFurikaeDenpyo, passing the snapshot taken before the change.
        shiwakeRow.DeleteKbn = False
        shiwakeRow.SetDeleteKbnNameNull()
        shiwakeRow.ActionKbn = "1"

        If Me.MainInputKbn OrElse Me.SubInputKbn Then
            shiwakeRow.SakuseiKbn = "0"
        Else
            shiwakeRow.SakuseiKbn = "1"
        End If
        If shiwakeRow.IsKoshinKbnNull() Then
            shiwakeRow.KoshinKbn = "1"
        End If

        ' 振替伝票の更新
        Me.UpdateFurikaeDenpyo(shiwakeRow, beforeEditRow)

        Me.SetVisibleDeleteLabel()

        ' ザンダデータ再取得用元データ作成
        Dim tanitsuInfo As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow _
            = New CZaiTannitsuInfoData().C_ZaiTannitsuInfo.NewC_ZaiTannitsuInfoRow()
        tanitsuInfo.ItemArray = shiwakeRow.ItemArray

        ' ポップアップザンダデータの再取得＆表示
        Me.ReCalcZandaPopup(beforeEditRow, tanitsuInfo)

        ' 編集処理
        Me.CallEntryTempTannitsuInfoEditData(False)
    End Sub

    ''' <summary>
    ''' 伝票入力値の登録
    ''' </summary>
    ''' <remarks>
    ''' データテーブルに新たな行を追加する
    ''' </remarks>
    Private Sub AddInputDenpyo()

        ' The row is created from the target table but is added only after the input area has been
        ' copied into it.
        Dim shiwakeRow As Fw.Data.CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow _
                = Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.NewC_ZaiTannitsuInfoRow()

        shiwakeRow.JimushoID = Me.UserContext.JimushoID
        shiwakeRow.NaibuID = Me.UserContext.Komonsaki.NaibuID
        ' SerialNumber is the table's current maximum plus one, e.g. a maximum of 12 gives 13.
        ' TanitsuUIKanriID is built the same way from GetMaxTannitsuUIKanriID.
        shiwakeRow.SerialNumber = NullReplace.NInt(Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.Compute("MAX(SerialNumber)", String.Empty)) + 1
        shiwakeRow.TanitsuUIKanriID = Me.GetMaxTannitsuUIKanriID() + 1
        shiwakeRow.DeleteKbn = False
        shiwakeRow.SetDeleteKbnNameNull()
        shiwakeRow.ActionKbn = "0"
        shiwakeRow.InputStyleKbn = "2"
        shiwakeRow.ModeKbn = "0"
        If Me.MainInputKbn OrElse Me.SubInputKbn Then
            shiwakeRow.SakuseiKbn = "0"
        Else
            shiwakeRow.SakuseiKbn = "1"
        End If
        If shiwakeRow.IsKoshinKbnNull() Then
            shiwakeRow.KoshinKbn = "0"
        End If

        ' 入力エリアの内容の反映
        shiwakeRow = Me.GetInputAreaTannitsuDenpyo(shiwakeRow)

        ' データテーブルに追加
        Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.AddC_ZaiTannitsuInfoRow(shiwakeRow)

        ' 追加された行に連番を振る
        Me.ShiwakeInterfaceData = New ZaiSwShiwakeInputLogicGW _
            ().GetInputOrderNumberingDBLess(Me.UserContext, _
                CInt(Me.KiKbnEx), 0, Me.ShiwakeInterfaceData, Me.jigyoNendoData, Me.BunsanMaxInputSortNumber)
        ' shoriKanriID collects the IDs of rows added in this form, and updateKanriID records the
        ' row written most recently.
        Me.shoriKanriID.Add(shiwakeRow.TanitsuUIKanriID)

        Me.updateKanriID = shiwakeRow.TanitsuUIKanriID

        ' 振替伝票の更新
        Me.UpdateFurikaeDenpyo(shiwakeRow, Nothing)

        ' 伝票のヘッダ情報を、データグリッドの選択行の値に更新する（伝票番号、月、日）
        Me.SetFurikaeHeader(shiwakeRow.DenpyoNumber, shiwakeRow.DenpyoMonth, shiwakeRow.DenpyoDay, shiwakeRow.KessanKbn)

        Me.SetVisibleDeleteLabel()

        ' ザンダデータ再取得用元データ作成
        Dim tanitsuInfo As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow _
            = New CZaiTannitsuInfoData().C_ZaiTannitsuInfo.NewC_ZaiTannitsuInfoRow()
        tanitsuInfo.ItemArray = shiwakeRow.ItemArray

        ' ポップアップザンダデータの再取得＆表示
        Me.ReCalcZandaPopup(Nothing, tanitsuInfo)

        ' 編集処理
        Me.CallEntryTempTannitsuInfoAddData()

    End Sub

    ''' <summary>
    ''' 伝票入力値の登録
    ''' </summary>
    ''' <remarks>
    ''' 汎用データグリッドの該当行へデータを更新する
    ''' </remarks>
    Private Sub UpdateInputDenpyo(ByVal isFusenOnly As Boolean)
        ' The grid row is edited in place. The detached beforeEditRow keeps the old values for the
        ' Furikae voucher update and for the popup.
        Dim shiwakeRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = Me.CurrentShiwakeRow
        Dim beforeEditRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow _
            = New CZaiTannitsuInfoData().C_ZaiTannitsuInfo.NewC_ZaiTannitsuInfoRow
        beforeEditRow.ItemArray = shiwakeRow.ItemArray

        shiwakeRow.ActionKbn = "1"

        If Me.MainInputKbn OrElse Me.SubInputKbn Then
            shiwakeRow.SakuseiKbn = "0"
        Else
            shiwakeRow.SakuseiKbn = "1"
        End If
        If shiwakeRow.IsKoshinKbnNull() Then
            shiwakeRow.KoshinKbn = "1"
        End If

        ' 入力エリアの内容の反映
        shiwakeRow = Me.GetInputAreaTannitsuDenpyo(shiwakeRow)
        ' updateKanriID is set to the ID of the row just edited, just as AddInputDenpyo sets it
        ' for a new row.
        Me.updateKanriID = shiwakeRow.TanitsuUIKanriID

        ' 振替伝票の更新
        Me.UpdateFurikaeDenpyo(shiwakeRow, beforeEditRow)

        ' 伝票のヘッダ情報を、データグリッドの選択行の値に更新する（伝票番号、月、日）
        Me.SetFurikaeHeader(shiwakeRow.DenpyoNumber, shiwakeRow.DenpyoMonth, shiwakeRow.DenpyoDay, shiwakeRow.KessanKbn)

        ' ザンダデータ再取得用元データ作成
        Dim tanitsuInfo As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow _
            = New CZaiTannitsuInfoData().C_ZaiTannitsuInfo.NewC_ZaiTannitsuInfoRow()
        tanitsuInfo.ItemArray = shiwakeRow.ItemArray

        ' ポップアップザンダデータの再取得＆表示
        Me.ReCalcZandaPopup(beforeEditRow, tanitsuInfo)

        ' 編集処理
        Me.CallEntryTempTannitsuInfoEditData(isFusenOnly)
    End Sub

    ''' <summary>
    ''' 追加仮登録処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CallEntryTempTannitsuInfoAddData()
        ' The dataset is replaced by the gateway's returned copy, with DateTime.MinValue for both
        ' dates. IsAddedBunsan is set to True after both the add and the edit registration.
        Me.ShiwakeInterfaceData.TannitsuInfoDs = New ZaiSwSuitochoLogicGW _
            ().EntryTempTannitsuInfoAddData(Me.UserContext, _
                Me.ShiwakeInterfaceData.TannitsuInfoDs, DateTime.MinValue, DateTime.MinValue, False, ZaiFwUIUtil.IsMultiUserEnable)
        Me.IsAddedBunsan = True
    End Sub

    ''' <summary>
    ''' 編集仮登録処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CallEntryTempTannitsuInfoEditData(ByVal isFusenOnly As Boolean)
        Me.ShiwakeInterfaceData.TannitsuInfoDs = New ZaiSwSuitochoLogicGW _
            ().EntryTempTannitsuInfoEditData(Me.UserContext, _
                Me.ShiwakeInterfaceData.TannitsuInfoDs, isFusenOnly)
        Me.IsAddedBunsan = True
    End Sub

End Class
