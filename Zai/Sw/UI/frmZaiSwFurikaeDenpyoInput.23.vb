' Keeps the transfer-voucher input screen in step with changed data, both when another user's
' update is reflected and when the account, sub-account, confirmation-mark or function-selection
' sub-screens close with changes. For another user's update, the key rows are rebuilt and
' filtered, FurikaeData is rebuilt from the single-entry journal data, the journal grid is
' rebound, the saved input values in preReflectionInputData are pushed back into the controls, and
' then the row to display is chosen again. Each Closed handler reloads the guide master data,
' rewrites the codes and names held in FurikaeData through the ReBind…Furikae methods, and redraws
' the grid with ReBindShiwakeDenpyo. The form-level state is shared across all of these:
' FurikaeData, CurrentDenpyoIndex, CurrentFurikaeDenpyo and the bef-prefixed fields that are
' compared with current settings to decide whether the balance guide, the template or the key list
' must be rebuilt.
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Ms.UI
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports GrapeCity.Win.MultiRow
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.Input

Partial Public Class frmZaiSwFurikaeDenpyoInput
    Inherits frmZaiSwShiwakeInputBase

#Region "コントロール_振替フォーム固有"

#End Region

#Region "コントロール_マルチロウシート関連"

#End Region

#Region "プロパティ_全般"


#End Region

#Region "変数"

    '前回状態

#End Region

#Region "イベント_協調"

    ''' <summary>
    ''' Does nothing unless multi-user mode is enabled and isOtherUserUpdate is True. The order
    ''' matters: key rows are rebuilt before FurikaeData is reloaded, the grid is rebound before the
    ''' input controls are restored, and the displayed row is chosen last, after the controls
    ''' already hold their restored values. While the input area is Disabled, the reload still runs
    ''' but the controls and the current row are left alone.
    ''' </summary>
    Private Sub OtherUserDataReflect(ByVal isOtherUserUpdate As Boolean)

        If ZaiFwUIUtil.IsMultiUserEnable Then
            '-------------------------------------------------
            '他ユーザーデータがある場合
            '-------------------------------------------------

            If isOtherUserUpdate Then
                '更新の場合 

                'パック固有の対応------------------------------------
                '対象データの取込
                CreateFurikaeKeyData()

                ' Runs straight after CreateFurikaeKeyData so that the filter applies to the
                ' freshly built key rows; this path passes True, while ClosedKinoSelect passes
                ' False.
                FilterFurikaeKeyView(True)

                '他人更新データを反映する。-------------------------
                OtherUserUpdateFurikaeDateReflect()
                '----------------------------------------------------

                ' 他ユーザー更新時 仕訳データ テーブルの内容から 再表示する機能
                ReBindShiwakeDenpyo(False)

                '入力済の入力項目への反映-------------------
                If CurrentInputAreaMode <> InputAreaMode.Disabled Then
                    '借方科目
                    uclKariKamokuCode.SetNaibuIDDBValue(preReflectionInputData.KariKamokuNaibuID)
                    ' The debit account ID is restored on the line before, so the account code is
                    ' in place when the sub-account code and both display-name boxes are handed
                    ' over with the saved sub-account ID.
                    OtherUserReflectionInputDataKamokuHojo(uclKariKamokuCode, _
                                                           txtKariKamokuHyojiName, _
                                                           uclKariHojoCode, _
                                                           txtKariHojoHyojiName, _
                                                           preReflectionInputData.KariHojoNaibuID)
                    '借方部門
                    uclKariBumonCode.SetNaibuIDDBValue(preReflectionInputData.KariBumonNaibuID)
                    '貸方科目
                    uclKashiKamokuCode.SetNaibuIDDBValue(preReflectionInputData.KashiKamokuNaibuID)
                    ' Mirrors the debit call for the credit side, again after the credit account
                    ' ID has been restored.
                    OtherUserReflectionInputDataKamokuHojo(uclKashiKamokuCode, _
                                                           txtKashiKamokuHyojiName, _
                                                           uclKashiHojoCode, _
                                                           txtKashiHojoHyojiName, _
                                                           preReflectionInputData.KashiHojoNaibuID)
                    '貸方部門
                    uclKashiBumonCode.SetNaibuIDDBValue(preReflectionInputData.KashiBumonNaibuID)
                    '確認マーク
                    uclKakuninMark.SetKakuninMarkNaibuID(NullReplace.NInt(preReflectionInputData.kakuninMarkValue))

                    '画面表示上の入力項目の対象行の決定-----------------
                    If CurrentInputAreaMode = InputAreaMode.Edit OrElse _
                       CurrentInputAreaMode = InputAreaMode.Reference Then
                        '更新
                        If FurikaeData.C_ZaiFurikaeInfo.Count = 0 Then
                            '取得データが0件になった場合
                            RefreshForm(False, True, True, CurrentDenpyoIndex, True)
                        Else
                            ' Handles rows that disappeared under the current index: with 3 rows
                            ' left and CurrentDenpyoIndex 5, 3 - 1 = 2 is less than 5, so index 2,
                            ' the last row, is shown instead.
                            If FurikaeData.C_ZaiFurikaeInfo.Count - 1 < CurrentDenpyoIndex Then
                                'インデックス不整合が発生した場合、最終行を表示する
                                SetCurrentDenpyoIndex(FurikaeData.C_ZaiFurikaeInfo.Count - 1)
                                ' The index is stored first and the input area is then filled from
                                ' that same row; focus goes to the first input field last, once
                                ' the controls hold the new values.
                                ShowInputAreaByIndex(FurikaeData.C_ZaiFurikaeInfo.Count - 1, False, True)
                                SelectFirstInputControl()
                            Else
                                ' CurrentShiwakeRow is read once into a local so that every test
                                ' below checks the same row.
                                Dim shiwakeRow = CurrentShiwakeRow
                                ' The row is left untouched only when all of these hold: its row
                                ' version still equals the one saved before the reload, it is not
                                ' a reference voucher, and its single-entry UI management ID is
                                ' unchanged. A null row version is compared as the one-byte array
                                ' {0}, so SequenceEqual always gets an array to compare. If any
                                ' test fails, the row at the same index is redisplayed.
                                If shiwakeRow IsNot Nothing _
                                    AndAlso _
                                    CType(preReflectionInputData.RowVersion, Byte()).SequenceEqual(CType(If(Not shiwakeRow.IsRowVersionNull(), shiwakeRow.NRowVersion, New Byte() {0}), Byte())) _
                                    AndAlso Not IsReferenceDenpyo(shiwakeRow) _
                                    AndAlso shiwakeRow.TanitsuUIKanriID.Equals(preReflectionInputData.UIKanriID) Then
                                    '行データが参照データでなく行バージョンと対象行の内部処理管理IDがCreate時点と同じ
                                    '------------------------------------------------------
                                Else
                                    '対象行が変わった場合、現在のインデックスで表示し直す
                                    SetCurrentDenpyoIndex(CurrentDenpyoIndex)
                                    ' The index stays the same, but the row at that position may
                                    ' now be a different voucher, so the input area is filled
                                    ' again from the current data.
                                    ShowInputAreaByIndex(CurrentDenpyoIndex, False, True)
                                    SelectFirstInputControl()
                                End If
                            End If
                        End If
                        '------------------
                    ElseIf CurrentInputAreaMode = InputAreaMode.Add Then
                        '追加
                        If CurrentFurikaeDenpyo Is Nothing Then
                            ' In add mode, the form is refreshed starting from index 0 only when
                            ' there is no current key row; otherwise the entry in progress is kept
                            ' as it is.
                            RefreshForm(False, True, True, 0, False)
                        End If
                        '------------------
                    End If
                End If
                '---------------------------------------------------------------------------
            End If
        End If

    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''   他人更新時に振替データを再取得する
    ''' </summary>
    ''' <remarks></remarks>
    ''' -----------------------------------------------------------------------------
    Private Sub OtherUserUpdateFurikaeDateReflect()
        ' When there is no current key row and the voucher number box is DBNull, the screen is
        ' treated as new input, and FurikaeData is only replaced with an empty
        ' CZaiFurikaeInfoData. Otherwise the transfer data is rebuilt for the voucher named by the
        ' header.
        Dim otherUserDenpyo = CurrentFurikaeDenpyo
        If otherUserDenpyo Is Nothing AndAlso txtNo.DBValue Is DBNull.Value Then
            '新規用入力系クリア
            If FurikaeData IsNot Nothing Then
                ' Both branches dispose the old FurikaeData before assigning the new instance.
                FurikaeData.Dispose()
                FurikaeData = Nothing
            End If
            FurikaeData = New CZaiFurikaeInfoData
        Else
            ' kanriIdList stays Nothing unless the key is a duplicate and shoriKanriID holds
            ' entries; in that case ConvertTannitsuToFukugo receives Nothing.
            Dim denpyoNo As Integer, denpyoDate As Date, kessanKbn As String
            Dim isDuplication As Boolean
            Dim kanriIdList() As Integer
            Dim isMenzei As Boolean
            'キー行を作業用にコピーする
            Dim otherUserFukugoDenpyo As CZaiFurikaeKeyData.C_ZaiFurikaeKeyRow = New CZaiFurikaeKeyData().C_ZaiFurikaeKey.NewC_ZaiFurikaeKeyRow()
            ' Assigning ItemArray copies the column values into a detached row that belongs to a
            ' separate, new key table, so later reads and writes on the scratch row leave the live
            ' key row alone. When there is no current key row but a voucher number is entered, the
            ' scratch row keeps the defaults that NewRow gives it.
            If otherUserDenpyo IsNot Nothing Then
                otherUserFukugoDenpyo.ItemArray = otherUserDenpyo.ItemArray
            End If

            ' Called on the scratch row before FurikaeData is disposed and before the number, date
            ' and settlement type are read from it.
            GetFurikaeHeaderArea(otherUserFukugoDenpyo)
            '振替データを破棄
            If FurikaeData IsNot Nothing Then
                FurikaeData.Dispose()
                FurikaeData = Nothing
            End If

            ' These three values become the lookup key for the rebuild and are written back to the
            ' header afterwards.
            denpyoNo = otherUserFukugoDenpyo.DenpyoNumber
            denpyoDate = otherUserFukugoDenpyo.DenpyoDate
            kessanKbn = otherUserFukugoDenpyo.KessanKbn
            '処理起票済みであり、処理管理IDが存在する場合はその処理管理IDで再取得
            isDuplication = IsDuplicationFurikaeKey(denpyoNo, denpyoDate, kessanKbn)

            ' ToArray with a Type argument returns an untyped Array, which is why CType to
            ' Integer() is needed.
            If isDuplication Then
                If shoriKanriID.Count > 0 Then
                    kanriIdList = CType(shoriKanriID.ToArray(GetType(Integer)), Integer())
                End If
            End If

            '入力データを取得
            isMenzei = ShohizeiSetting.GetShohizeiSetting(denpyoDate).IsMenzei
            ' The tax-exempt flag comes from the consumption-tax setting for the voucher date, so
            ' a different date can pick a different setting. The rebuild also takes the
            ' deleted-voucher display flag from basic info and the internal ID of the sundry
            ' account. SetFurikaeHeader then writes the number, month, day and settlement type
            ' back to the header.
            FurikaeData = New ZaiSwFurikaeDenpyoLogicGW().ConvertTannitsuToFukugo( _
                           UserContext,
                           ShiwakeInterfaceData.TannitsuInfoDs,
                           denpyoNo,
                           denpyoDate,
                           kessanKbn,
                           BasicInfoData.M_ZaiBasicInfo(0).DelDenpyoDispKbn,
                           kanriIdList,
                           ShokutiKamokuNaibuID,
                           isMenzei
                       )

            'ヘッダーにセット
            SetFurikaeHeader(denpyoNo, denpyoDate.Month, denpyoDate.Day, kessanKbn)
        End If
    End Sub

    ''' <summary>
    ''' Acts only when the account sub-screen reports an update. The four internal IDs are read
    ''' before the guides are reloaded, and they are pushed back into the controls afterwards, so
    ''' each control resolves its code and name again against the fresh master data. The sub-account
    ''' enable state and the name boxes are then rebuilt from whatever the account controls resolve
    ''' to.
    ''' </summary>
    Private Sub ClosedKanjoKamokuInput()
        Dim updateKariKanjoKamokuNaibuID As Integer, updateKariHojoNaibuID As Integer '更新借方科目内部ID
        Dim updateKashiKanjoKamokuNaibuID As Integer, updateKashiHojoNaibuID As Integer '更新貸方科目内部ID

        '勘定科目の選択画面から更新があった場合
        If m_holderKamokuInput.HasUpdateData Then
            'ガイド情報を再取得
            updateKariKanjoKamokuNaibuID = uclKariKamokuCode.GetKamokuNaibuID()
            updateKariHojoNaibuID = uclKariHojoCode.GetHojoNaibuID()
            updateKashiKanjoKamokuNaibuID = uclKashiKamokuCode.GetKamokuNaibuID()
            updateKashiHojoNaibuID = uclKashiHojoCode.GetHojoNaibuID()

            ' Reloading the guides replaces the master rows the controls look codes up in; that is
            ' why the IDs were taken first.
            KamokuGuide.GetDBtoGuideData()
            HojoGuide.GetDBtoGuideData()
            TannitsuJishoGuide.GetDBtoGuideData()

            '諸口科目の再設定
            shokuchiKamokuData.Clear()
            ' The sundry-account table is emptied and refilled with the one row KamokuGuide
            ' returns for ShokutiKamokuNaibuID; ImportRow copies that row into the table.
            shokuchiKamokuData.M_ZaiKanjoKamoku.ImportRow(KamokuGuide.GetSelectRow(ShokutiKamokuNaibuID))

            '辞書引用・科目情報を再設定する(DBサーバーから値を読み直さない)
            InitJishoInyo()
            ' The ReBind…Furikae variants rewrite the code and name columns stored in each
            ' FurikaeData row, and the plain ReBind calls handle the rest of the screen data.
            ReBindKamokuInfo()
            ReBindKamokuInfoFurikae()
            ReBindHojoInfo()
            ReBindHojoInfoFurikae()

            '表示するコントロールのDBValueを更新する
            uclKariKamokuCode.SetNaibuIDDBValue(updateKariKanjoKamokuNaibuID)
            uclKariHojoCode.SetNaibuIDDBValue(updateKariHojoNaibuID)
            uclKashiKamokuCode.SetNaibuIDDBValue(updateKashiKanjoKamokuNaibuID)
            uclKashiHojoCode.SetNaibuIDDBValue(updateKashiHojoNaibuID)

            ' Debit side: if the account resolves, its name is shown and the sub-account field is
            ' enabled only when the account uses sub-accounts. If it does not resolve, the
            ' account, the sub-account and both names are cleared and the sub-account field is
            ' disabled.
            Dim selectedKanjoKamokuRow = uclKariKamokuCode.GetSelectRow()
            Dim selectedHojoKamokuRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow

            If selectedKanjoKamokuRow IsNot Nothing Then
                txtKariKamokuHyojiName.Text = selectedKanjoKamokuRow.HyojiName

                If selectedKanjoKamokuRow.HojoShiyoKbn Then
                    uclKariHojoCode.Enabled = True
                    uclKariHojoCode.KamokuNaibuID = selectedKanjoKamokuRow.KamokuNaibuID
                    uclKariHojoCode.KamokuName = selectedKanjoKamokuRow.HyojiName
                Else
                    ' -1 marks "no account" for the sub-account control, the same value
                    ' GetHojoNaibuID returns when no sub-account is found.
                    uclKariHojoCode.KamokuNaibuID = -1
                    uclKariHojoCode.DBValue = DBNull.Value
                    uclKariHojoCode.Enabled = False
                    txtKariHojoHyojiName.DBValue = DBNull.Value

                End If
            Else
                uclKariKamokuCode.DBValue = DBNull.Value
                txtKariKamokuHyojiName.DBValue = DBNull.Value
                uclKariHojoCode.KamokuNaibuID = -1
                uclKariHojoCode.DBValue = DBNull.Value
                uclKariHojoCode.Enabled = False
                txtKariHojoHyojiName.DBValue = DBNull.Value
            End If


            ' The credit side repeats the debit logic on the credit controls.
            selectedKanjoKamokuRow = uclKashiKamokuCode.GetSelectRow()

            If selectedKanjoKamokuRow IsNot Nothing Then
                txtKashiKamokuHyojiName.Text = selectedKanjoKamokuRow.HyojiName

                If selectedKanjoKamokuRow.HojoShiyoKbn Then
                    uclKashiHojoCode.Enabled = True
                    uclKashiHojoCode.KamokuNaibuID = selectedKanjoKamokuRow.KamokuNaibuID
                    uclKashiHojoCode.KamokuName = selectedKanjoKamokuRow.HyojiName
                Else
                    uclKashiHojoCode.KamokuNaibuID = -1
                    uclKashiHojoCode.DBValue = DBNull.Value
                    uclKashiHojoCode.Enabled = False
                    txtKashiHojoHyojiName.DBValue = DBNull.Value

                End If
            Else
                uclKashiKamokuCode.DBValue = DBNull.Value
                txtKashiKamokuHyojiName.DBValue = DBNull.Value
                uclKashiHojoCode.KamokuNaibuID = -1
                uclKashiHojoCode.DBValue = DBNull.Value
                uclKashiHojoCode.Enabled = False
                txtKashiHojoHyojiName.DBValue = DBNull.Value

            End If

            ' Sub-account names are resolved after the enable and clear steps above, so a
            ' sub-account cleared there resolves to Nothing and its name box is cleared.
            selectedHojoKamokuRow = uclKariHojoCode.GetSelectRow()

            If selectedHojoKamokuRow IsNot Nothing Then
                txtKariHojoHyojiName.Text = selectedHojoKamokuRow.HyojiName
            Else
                txtKariHojoHyojiName.DBValue = DBNull.Value
            End If

            selectedHojoKamokuRow = uclKashiHojoCode.GetSelectRow()

            If selectedHojoKamokuRow IsNot Nothing Then
                txtKashiHojoHyojiName.Text = selectedHojoKamokuRow.HyojiName
            Else
                txtKashiHojoHyojiName.DBValue = DBNull.Value
            End If

            '再描画
            ReBindShiwakeDenpyo(False)

            ' The balance guide is rebuilt only when the check data no longer matches the saved
            ' sequence; this handler passes True to GetZandakaPopupUpdateCheckData, and
            ' ClosedHojoKamokuInput passes False.
            If Not befZandakaPopupUpdateCheckData.SequenceEqual(GetZandakaPopupUpdateCheckData(True)) Then
                InitZandakaGuide(True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unlike the account handler, a sub-account that did not resolve before the reload keeps the
    ''' raw value the user typed instead of being cleared. That code is checked again against the
    ''' reloaded data, and its error is removed if it is now valid.
    ''' </summary>
    Private Sub ClosedHojoKamokuInput()
        Dim selectedHojoKanjoKamokuRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow, selectedKanjoKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim befHojoKariKamokuCode As Object, befHojoKashiKamokuCode As Object, updateKariHojoNaibuID As Integer, updateKashiHojoNaibuID As Integer '更新後補助科目内部ID(変更がない時-1)

        '補助科目の選択画面から更新があった場合
        If m_holderHojoInput.HasUpdateData Then
            '遷移を閉じる前の補助科目のDB値を記憶する(該当補助科目が存在しない場合,復元するため)
            befHojoKariKamokuCode = uclKariHojoCode.DBValue
            ' Both raw DBValues are saved before the reload so they can be restored for codes that
            ' had no internal ID.
            befHojoKashiKamokuCode = uclKashiHojoCode.DBValue

            '遷移を閉じる前の補助科目の内部ID(存在しない場合=-1)
            updateKariHojoNaibuID = uclKariHojoCode.GetHojoNaibuID()
            updateKashiHojoNaibuID = uclKashiHojoCode.GetHojoNaibuID()

            KamokuGuide.GetDBtoGuideData()
            HojoGuide.GetDBtoGuideData()
            TannitsuJishoGuide.GetDBtoGuideData()

            '辞書引用・補助科目情報を再設定する(DBサーバーから値を読み直さない)
            InitJishoInyo()
            ReBindHojoInfo()
            ReBindHojoInfoFurikae()

            '遷移を閉じる前の補助科目が存在しなかった場合は、入っていた値に復元する
            If updateKariHojoNaibuID = -1 Then
                ' Example: the user types an unregistered code, so the ID is -1, and then
                ' registers that code in the sub-screen. After the reload, the restored code
                ' resolves to an ID other than -1 and its error mark is cleared.
                uclKariHojoCode.DBValue = befHojoKariKamokuCode
                'DBの再取得で有効コードになった場合、エラーを削除する
                If uclKariHojoCode.GetHojoNaibuID() <> -1 Then
                    uclKariHojoCode.ClearError()
                End If
            Else
                ' A code that already resolved is reassigned by its internal ID, so it is read
                ' again against the fresh master data.
                uclKariHojoCode.SetNaibuIDDBValue(updateKariHojoNaibuID)
            End If

            '遷移を閉じる前の補助科目が存在しなかった場合は、入っていた値に復元する
            If updateKashiHojoNaibuID = -1 Then
                uclKashiHojoCode.DBValue = befHojoKashiKamokuCode
                'DBの再取得で有効コードになった場合、エラーを削除する
                If uclKashiHojoCode.GetHojoNaibuID() <> -1 Then
                    uclKashiHojoCode.ClearError()
                End If
            Else
                uclKashiHojoCode.SetNaibuIDDBValue(updateKashiHojoNaibuID)
            End If

            ' Debit sub-account availability follows the account again, because the reloaded
            ' master can change whether the account uses sub-accounts.
            selectedKanjoKamokuRow = uclKariKamokuCode.GetSelectRow()

            If selectedKanjoKamokuRow IsNot Nothing Then
                If selectedKanjoKamokuRow.HojoShiyoKbn Then
                    uclKariHojoCode.Enabled = True
                    uclKariHojoCode.KamokuNaibuID = selectedKanjoKamokuRow.KamokuNaibuID
                    uclKariHojoCode.KamokuName = selectedKanjoKamokuRow.HyojiName
                Else
                    uclKariHojoCode.KamokuNaibuID = -1
                    uclKariHojoCode.DBValue = DBNull.Value
                    txtKariHojoHyojiName.DBValue = DBNull.Value
                    ' If the sub-account field has focus, focus is moved to the account field
                    ' before the field is disabled, so it goes to a known place rather than
                    ' wherever WinForms sends it.
                    If uclKariHojoCode Is Me.ActiveControl Then
                        uclKariKamokuCode.Focus()
                    End If
                    uclKariHojoCode.Enabled = False
                End If
            Else
                uclKariHojoCode.KamokuNaibuID = -1
                uclKariHojoCode.DBValue = DBNull.Value
                uclKariHojoCode.Enabled = False
                txtKariHojoHyojiName.DBValue = DBNull.Value
            End If
            '--------------------------------------------------------------------'

            selectedKanjoKamokuRow = uclKashiKamokuCode.GetSelectRow()

            ' The credit side repeats the debit logic.
            If selectedKanjoKamokuRow IsNot Nothing Then
                If selectedKanjoKamokuRow.HojoShiyoKbn Then
                    uclKashiHojoCode.Enabled = True
                    uclKashiHojoCode.KamokuNaibuID = selectedKanjoKamokuRow.KamokuNaibuID
                    uclKashiHojoCode.KamokuName = selectedKanjoKamokuRow.HyojiName
                Else
                    uclKashiHojoCode.KamokuNaibuID = -1
                    uclKashiHojoCode.DBValue = DBNull.Value
                    txtKashiHojoHyojiName.DBValue = DBNull.Value
                    If uclKashiHojoCode Is Me.ActiveControl Then
                        uclKashiKamokuCode.Focus()
                    End If
                    uclKashiHojoCode.Enabled = False
                End If
            Else
                uclKashiHojoCode.KamokuNaibuID = -1
                uclKashiHojoCode.DBValue = DBNull.Value
                uclKashiHojoCode.Enabled = False
                txtKashiHojoHyojiName.DBValue = DBNull.Value
            End If

            ' Names are filled last, after any sub-account that was cleared above, so that cleared
            ' value leaves an empty name box.
            selectedHojoKanjoKamokuRow = uclKariHojoCode.GetSelectRow()

            If selectedHojoKanjoKamokuRow IsNot Nothing Then
                txtKariHojoHyojiName.Text = selectedHojoKanjoKamokuRow.HyojiName
            Else
                txtKariHojoHyojiName.DBValue = DBNull.Value
            End If

            selectedHojoKanjoKamokuRow = uclKashiHojoCode.GetSelectRow()

            If selectedHojoKanjoKamokuRow IsNot Nothing Then
                txtKashiHojoHyojiName.Text = selectedHojoKanjoKamokuRow.HyojiName
            Else
                txtKashiHojoHyojiName.DBValue = DBNull.Value
            End If

            '再描画
            ReBindShiwakeDenpyo(False)

            ' Same check as in the account handler, but with False as the argument.
            If Not befZandakaPopupUpdateCheckData.SequenceEqual(GetZandakaPopupUpdateCheckData(False)) Then
                InitZandakaGuide(True)
            End If
        End If
    End Sub

    Private Sub ClosedKakuninMarkInput()
        ' Reloads the confirmation-mark list, rewrites the mark names in the journal and transfer
        ' data, restores the previously selected index if it still exists, and redraws the grid.
        RefrashKakuninMark()
        uclKakuninMark.GetDBtoGuideData()

        '再描画
        ReBindKakuninMark()
        ReBindKakuninMarkFurikae()

        '更新後の表示に切り替え
        If befKakuninMark <= CType(uclKakuninMark.Controls(0), JalnorexComboEditor).Items.Count - 1 Then
            ' befKakuninMark is kept only while it is a valid index into the reloaded combo list:
            ' with 3 items and a saved index of 4, 4 <= 2 fails and index 0 is selected.
            uclKakuninMark.SelectedIndex = befKakuninMark
        Else
            uclKakuninMark.SelectedIndex = 0
        End If

        '再描画
        ReBindShiwakeDenpyo(False)
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''   機能選択画面で更新があった場合の処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' -----------------------------------------------------------------------------
    Private Sub ClosedKinoSelect()
        ' When the function-selection screen reports an update, basic info and, if supplied, the
        ' balance popup data are taken from the holder. If the input expansion type is unchanged,
        ' guides, the template and the key list are refreshed in place. If it changed, formRefresh
        ' is False and the input style is switched instead of calling RefreshForm.
        Dim refreshDispTypeChange As Boolean, refreshFuriwakeRow As Boolean
        '現在の振替伝票のキーを退避する
        Dim otherUserFurikaeDenpyo As CZaiFurikaeKeyData.C_ZaiFurikaeKeyRow

        If m_holderKinoSelect.HasUpdateData Then
            '機能選択画面から更新があった場合
            BasicInfoData = m_holderKinoSelect.ZaiBasicInfo
            If m_holderKinoSelect.HasZandakaPopupData Then
                ZandakaPopupData = m_holderKinoSelect.ZandakaPopupData
            End If

            '拡張区分を取得する -----------------------------------
            Dim formRefresh As Boolean = True
            ' When the expansion type differs from FormExpansionType, formRefresh becomes False,
            ' so everything under the two formRefresh blocks is skipped and the style change at
            ' the end runs instead.
            Dim expansionType As Integer = GetExpansionType()
            '前回と拡張区分が異なる場合、入力フォームを変更する。
            If Not FormExpansionType.Equals(expansionType) Then
                formRefresh = False
            End If

            If formRefresh Then
                'ガイド表示の切り替え
                If Not GetGuideDispKbn(ActiveControl) Then
                    'ガイドを表示しない場合
                    UseImplantGuideArea = False

                ElseIf ActiveControl Is GetFirstTenyuryokuControl() Then
                    '先頭の入力項目の場合
                    UseImplantGuideArea = False
                    UseImplantGuideArea = True
                End If

                ' The IME mode is set only when the active control is an account editor and is
                ' also the first input field: IME is disabled without a guide and half-width
                ' katakana is used with one.
                If TypeOf ActiveControl Is ZaiFwSwKamokuIDTextEditor Then
                    '科目コントロールでIME切り替えの必要がある場合
                    If ActiveControl Is GetFirstTenyuryokuControl() Then

                        If Not GetGuideDispKbn(ActiveControl) Then
                            'ガイドを表示しない場合：IME無効
                            ActiveControl.Controls(0).ImeMode = System.Windows.Forms.ImeMode.Disable
                        Else
                            'ガイドを表示する場合：半角ｶﾅ
                            ActiveControl.Controls(0).ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf

                            ShowImplantGuide(ZaiFwConst.ImplantGuideNumber.Kamoku, ActiveControl)
                        End If
                    End If
                End If

                ' The grid template is rebuilt only when the journal row setting differs from
                ' befShiwaRowKbn.
                If Not befShiwaRowKbn.Equals(BasicInfoData.M_ZaiBasicInfo(0).ShiwakeRowKbn) Then
                    '仕訳行区分が変わった場合テンプレートを作り直す -----------------------------------
                    InitShiwakeDenpyoTemplate()
                End If

                'カラムヘッダーの表示・非表示
                dgdDenpyoList.ColumnHeaders.Visible = Not UseImplantGuideArea

                ' Column headers are hidden whenever the implanted guide area is in use, and the
                ' guide area is then renewed.
                RenewGuideArea()
            End If

            ' A detached copy of the current key row is taken before the key list can be rebuilt,
            ' so the same voucher can be found again afterwards by number, date and settlement
            ' type.
            If CurrentFurikaeDenpyo IsNot Nothing Then
                otherUserFurikaeDenpyo = New CZaiFurikaeKeyData().C_ZaiFurikaeKey.NewC_ZaiFurikaeKeyRow()
                otherUserFurikaeDenpyo.ItemArray = CurrentFurikaeDenpyo.ItemArray
            End If
            refreshDispTypeChange = False
            refreshFuriwakeRow = False
            ' When deleted vouchers stop being shown and the current voucher is deleted, the key
            ' is updated and refreshFuriwakeRow is set, which skips the relocation below.
            If befDelDenpyoDispKbn <> BasicInfoData.M_ZaiBasicInfo(0).DelDenpyoDispKbn Then
                refreshDispTypeChange = True
                'キーデータの編集(振替伝票)
                If Not BasicInfoData.M_ZaiBasicInfo(0).DelDenpyoDispKbn _
                    AndAlso IsDeleteFurikaeDenpyo() Then
                    UpdateFurikaeKey(True)
                    refreshFuriwakeRow = True
                End If
                '仕訳のソートが異なる場合キーデータを再度編集
                If Not befShiwakeSortNumber.Equals(ShiwakeSortNumber) Then
                    ' Inside this block the sort change is handled together with the
                    ' deletion-display change; the next block covers a sort change when the
                    ' deletion setting stayed the same, so the two are never both run.
                    CreateFurikaeKeyData()
                End If
                FilterFurikaeKeyView(False)
                If otherUserFurikaeDenpyo IsNot Nothing AndAlso Not refreshFuriwakeRow Then
                    ResetCurrentKeyIndex(otherUserFurikaeDenpyo.DenpyoNumber,
                                     otherUserFurikaeDenpyo.DenpyoDate,
                                     otherUserFurikaeDenpyo.KessanKbn)
                End If
            End If

            ' A sort change alone rebuilds and refilters the key list, then moves the current
            ' index back onto the saved voucher.
            If (Not befShiwakeSortNumber.Equals(ShiwakeSortNumber)) AndAlso _
                befDelDenpyoDispKbn = BasicInfoData.M_ZaiBasicInfo(0).DelDenpyoDispKbn Then
                CreateFurikaeKeyData()
                FilterFurikaeKeyView(False)
                If otherUserFurikaeDenpyo IsNot Nothing Then
                    ResetCurrentKeyIndex(otherUserFurikaeDenpyo.DenpyoNumber,
                                         otherUserFurikaeDenpyo.DenpyoDate,
                                         otherUserFurikaeDenpyo.KessanKbn)
                End If

            End If

            '-----------------------------------------------------------
            '項目の変更があった場合再描画
            '-----------------------------------------------------------
            If formRefresh Then
                ' The index argument is -1 here, while the other-user path passes
                ' CurrentDenpyoIndex or 0.
                RefreshForm(False, refreshDispTypeChange, refreshFuriwakeRow, -1, True)
                '残高表示の設定が変わった場合入れ直し
                If befZandakaDispKbn <> BasicInfoData.M_ZaiBasicInfo(0).ZandakaDispKbn OrElse _
                    Not befZandakaDispPosition.Equals(BasicInfoData.M_ZaiBasicInfo(0).ZandakaDispPosition) OrElse _
                    Not befZandakaDispEmbedPosition.Equals(BasicInfoData.M_ZaiBasicInfo(0).ZandakaDispEmbedPosition) OrElse _
                    Not befZandakaDispOptimumFont.Equals(If(BasicInfoData.M_ZaiBasicInfo(0).ZandakaKamokuNaibuID5 = 1, 0, 1) <> 0) OrElse _
                    m_holderKinoSelect.HasZandakaPopupData _
                Then
                    ' Runs when any balance display setting changed or new popup data arrived. For
                    ' the optimum-font test, ZandakaKamokuNaibuID5 = 1 maps to 0, so the compared
                    ' value is False; any other value gives True, which is then compared with
                    ' befZandakaDispOptimumFont.
                    KinoSelectAfterZandakaDisp(False)
                End If
            End If
            ' On an expansion type change, the existing balance guide is removed and disposed, the
            ' new type is stored in the data holder, and the input area is restyled for this form.
            If Not formRefresh Then
                If m_zandakaGuide IsNot Nothing Then
                    m_zandakaGuide.DeleteGuide()
                    m_zandakaGuide.Dispose()
                    m_zandakaGuide = Nothing
                End If

                ShiwakeInputBaseDataHolder.FormExpansionType = expansionType

                '入力形態区分に応じて、標準入力領域の入力項目を変更する
                CommonShiwakeInputChangeStyle(InputChangeStyle.frmZaiSwFurikaeDenpyoInput, True, jigyoNendoData)
            End If
        Else
            '機能選択画面から更新がない場合
            '残高表示のみ切換
            If Not befZandakaDispKbn.Equals(BasicInfoData.M_ZaiBasicInfo(0).ZandakaDispKbn) Then
                '残高表示の切換
                KinoSelectAfterZandakaDisp(True)
            End If
        End If

    End Sub
#End Region

#Region "メソッド_振替情報再設定"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''   振替情報の勘定科目情報を再設定する
    ''' </summary>
    ''' <remarks></remarks>
    ''' -----------------------------------------------------------------------------
    Private Sub ReBindKamokuInfoFurikae()
        ' For each transfer row, the debit and credit account IDs are looked up for the current
        ' office and client. A match writes the code and display name into the row, and no match
        ' sets both columns to null. The sub-account columns are left to ReBindHojoInfoFurikae.
        Dim dtKanjo As ZaiKanjoKamokuData.M_ZaiKanjoKamokuDataTable = KamokuGuide.GuideData.M_ZaiKanjoKamoku
        Dim ro As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        For Each row As CZaiFurikaeInfoData.C_ZaiFurikaeInfoRow In FurikaeData.C_ZaiFurikaeInfo.Rows
            '科目情報再取得
            ro = dtKanjo.FindByJimushoIDNaibuIDKamokuNaibuID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, row.KariKamokuNaibuID)
            If ro IsNot Nothing Then
                row.KariKamokuCode = ro.KamokuCode
                row.KariKamokuName = ro.HyojiName
            Else
                row.SetKariKamokuCodeNull()
                row.SetKariKamokuNameNull()
            End If

            ' The credit account is resolved the same way as the debit account above.
            ro = dtKanjo.FindByJimushoIDNaibuIDKamokuNaibuID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, row.KashiKamokuNaibuID)
            If ro IsNot Nothing Then
                row.KashiKamokuCode = ro.KamokuCode
                row.KashiKamokuName = ro.HyojiName
            Else
                row.SetKashiKamokuCodeNull()
                row.SetKashiKamokuNameNull()
            End If
        Next
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''   振替情報の補助科目情報を再設定する
    ''' </summary>
    ''' <remarks></remarks>
    ''' -----------------------------------------------------------------------------
    Private Sub ReBindHojoInfoFurikae()
        ' Rows with a null sub-account ID are left unchanged. Otherwise the sub-account code and
        ' name are written only when the account exists, uses sub-accounts and the sub-account row
        ' is found; in every other case both columns are set to null.
        Dim dtKanjo As ZaiKanjoKamokuData.M_ZaiKanjoKamokuDataTable = KamokuGuide.GuideData.M_ZaiKanjoKamoku
        Dim dtHojo As ZaiHojoKamokuData.M_ZaiHojoKamokuDataTable = HojoGuide.GuideData.M_ZaiHojoKamoku
        Dim ro As ZaiHojoKamokuData.M_ZaiHojoKamokuRow, rk As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

        For Each row As CZaiFurikaeInfoData.C_ZaiFurikaeInfoRow In FurikaeData.C_ZaiFurikaeInfo.Rows
            '科目情報再取得
            If Not row.IsKariHojoNaibuIDNull Then
                rk = dtKanjo.FindByJimushoIDNaibuIDKamokuNaibuID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, row.KariKamokuNaibuID)
                If rk IsNot Nothing AndAlso rk.HojoShiyoKbn Then

                    ro = dtHojo.FindByJimushoIDNaibuIDKamokuNaibuIDHojoNaibuID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, row.KariKamokuNaibuID, row.KariHojoNaibuID)
                    If ro IsNot Nothing Then
                        row.KariHojoCode = ro.HojoCode
                        row.KariHojoName = ro.HyojiName
                    Else
                        row.SetKariHojoCodeNull()
                        row.SetKariHojoNameNull()
                    End If
                Else
                    row.SetKariHojoCodeNull()
                    row.SetKariHojoNameNull()
                End If
            End If

            ' The credit side follows the same three-way rule as the debit side.
            If Not row.IsKashiHojoNaibuIDNull Then
                rk = dtKanjo.FindByJimushoIDNaibuIDKamokuNaibuID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, row.KashiKamokuNaibuID)
                If rk IsNot Nothing AndAlso rk.HojoShiyoKbn Then

                    ro = dtHojo.FindByJimushoIDNaibuIDKamokuNaibuIDHojoNaibuID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, row.KashiKamokuNaibuID, row.KashiHojoNaibuID)
                    If ro IsNot Nothing Then
                        row.KashiHojoCode = ro.HojoCode
                        row.KashiHojoName = ro.HyojiName
                    Else
                        row.SetKashiHojoCodeNull()
                        row.SetKashiHojoNameNull()
                    End If
                Else
                    row.SetKashiHojoCodeNull()
                    row.SetKashiHojoNameNull()
                End If
            End If
        Next
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''   確認マークを再取得する
    ''' </summary>
    ''' <remarks></remarks>
    ''' -----------------------------------------------------------------------------
    Private Sub ReBindKakuninMarkFurikae()
        ' Copies confirmation-mark names from the journal rows into each transfer row, matched by
        ' UI management ID. The debit side is copied whenever its ID is present, and the credit
        ' side only when TanitsuFukugoKbn is 1.
        Dim tr As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        For Each row As CZaiFurikaeInfoData.C_ZaiFurikaeInfoRow In FurikaeData.C_ZaiFurikaeInfo.Rows
            If Not row.IsKariTanitsuUIKanriIDNull Then
                tr = GetShiwakeRowByKanriID(row.KariTanitsuUIKanriID)
                row.NKariKakuninMarkName = tr.NKakuninMarkName
            End If

            If Not row.IsKashiTanitsuUIKanriIDNull Then
                ' Credit mark names are taken only for rows whose TanitsuFukugoKbn is 1; for any
                ' other value the credit mark name is left as it was.
                If row.TanitsuFukugoKbn = 1 Then
                    tr = GetShiwakeRowByKanriID(row.KashiTanitsuUIKanriID)
                    row.NKashiKakuninMarkName = tr.NKakuninMarkName
                End If
            End If
        Next

    End Sub

#End Region

End Class
