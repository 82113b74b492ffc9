' Edits a single rule row in a ZaiFintechMappingBankFileData table. Load copies the public
' properties into the form's pickers, combos and text boxes, and OK validates them. OK then either
' reuses the row that has the same key or creates a new row numbered by Renban, and writes the
' control values into that row. The caller must set FintechMappingBankFileData, BasicInfo and the
' initial properties before the form loads, and reads the outcome from the dataset and
' DialogResult, not from the properties. Event handlers keep each condition combo in step with its
' text box, switch uclBumon by the flags of the selected Kamoku, and enable cboTokurei by the
' ControlKbn of the chosen Seikyu entry.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports GrapeCity.Win.Input


''' <summary>
''' Holds two pieces of form-level state, TokureiData and SeikyuLogicGW, which Load and the Seikyu
''' handler share; everything else lives in the controls between Load and OK.
''' </summary>
Public Class frmZaiFtSetMappingBankFile

    ''' <summary>
    ''' The table that OK searches for duplicates and then adds to or edits; the form never creates
    ''' it, so it must be assigned before OK is pressed or the duplicate query fails on Nothing.
    ''' </summary>
    Public Property FintechMappingBankFileData As ZaiFintechMappingBankFileData
    ''' <summary>
    ''' Only row 0 of M_ZaiBasicInfo is read, for its BumonKanriShiyoKbn and ProjectKanriShiyoKbn
    ''' flags, so the table needs at least one row whenever a Kamoku is selected.
    ''' </summary>
    Public Property BasicInfo As ZaiBasicInfoData
    ''' <summary>
    ''' Initial values only: Load pushes these into uclAccountKamokuHojo, and OK reads the picker
    ''' again rather than writing back here.
    ''' </summary>
    Public Property AccountKamokuNaibuID As Integer = 0
    Public Property AccountHojoNaibuID As Integer = 0
    ''' <summary>
    ''' "2" selects index 1 of cboInOutKbn and any other value selects index 0; OK stores index + 1,
    ''' so an unknown value such as "" comes back as "1".
    ''' </summary>
    Public Property InOutKbn As String = ""
    Public Property Summary As String = ""
    Public Property KamokuNaibuID As Integer = 0
    Public Property HojoNaibuID As Integer = 0
    Public Property BumonNaibuID As Integer = 0
    ''' <summary>
    ''' Text codes are looked up by Value in their combos; an empty string selects index 0, and OK
    ''' turns index 0 back into Nothing.
    ''' </summary>
    Public Property InputKbn As String = String.Empty
    ''' <summary>
    ''' -1 leaves uclKazeiKbn untouched on load; any other number is assigned as its Value.
    ''' </summary>
    Public Property KazeiKbn As Integer = 0
    Public Property ZeiritsuKbn As String = String.Empty
    Public Property Seikyukbn As String = String.Empty
    Public Property Tekiyo As String = ""
    Public Property Tokurei As String = String.Empty
    ''' <summary>
    ''' "1" shows the store-name panels and adds store name and its condition to the duplicate key;
    ''' "0" collapses the conditions box in FlpSizeChanged.
    ''' </summary>
    Public Property DataType As String = "0"
    Public Property ShiwakeDate As DateTime
    ''' <summary>
    ''' When False, the four tax-related combos are reset to index 0 and disabled, which makes OK
    ''' save Nothing for NInputKbn, NZeiritsuKbn and NSeikyuKbn.
    ''' </summary>
    Public Property IsShohizei As Boolean = True
    Public Property RiyoStoreName As String = String.Empty

    ''' <summary>
    ''' Filled by Load from ZaiFwInvoiceTokureiInfoLogicGW and read by SetTokurei; it is Nothing
    ''' until Load reaches that point.
    ''' </summary>
    Private TokureiData As ZaiInvoiceTokureiInfoData
    ''' <summary>
    ''' One gateway instance reused by Load and cboSeikyukbn_SelectedIndexChanged, which both fetch
    ''' the Seikyu list for ShiwakeDate.
    ''' </summary>
    Private SeikyuLogicGW As New ZaiFwSeikyuKbnLogicGW()

    ''' <summary>
    ''' Form Load
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub frmZaiFtSetMappingReceipt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Any exception leaves the remaining controls at their designer defaults; the error is
        ' only shown, and the form stays open.
        Try
            uclAccountKamokuHojo.SetKamokuNaibuIDDBValue(AccountKamokuNaibuID)
            uclAccountKamokuHojo.SetHojoNaibuIDDBValue(AccountHojoNaibuID)

            'フローパネル処理
            Me.flpConditions.SuspendLayout()

            ' Both branches resume and perform the flow-panel layout before FlpSizeChanged, so the
            ' panel has already re-flowed around the shown or hidden store panels when the
            ' group-box heights are adjusted.
            If DataType = "1" Then
                pnlRiyoStoreName.Visible = True
                pnlRiyoStoreName.Enabled = True
                pnlRiyoStoreConditions.Visible = True
                pnlRiyoStoreConditions.Enabled = True
                Me.flpConditions.ResumeLayout()
                Me.flpConditions.PerformLayout()

                FlpSizeChanged()
            Else
                ' Besides hiding, TabStop is cleared so the hidden store controls cannot be
                ' reached with Tab.
                pnlRiyoStoreName.Enabled = False
                txtRiyoStoreName.TabStop = False
                pnlRiyoStoreName.Visible = False
                pnlRiyoStoreConditions.Enabled = False
                cboRiyoStoreConditions.TabStop = False
                pnlRiyoStoreConditions.Visible = False

                Me.flpConditions.ResumeLayout()
                Me.flpConditions.PerformLayout()

                FlpSizeChanged()
            End If

            If InOutKbn = "2" Then
                '出金
                cboInOutKbn.SelectedIndex = 1
            Else
                '入金
                cboInOutKbn.SelectedIndex = 0
            End If

            ' Store name fields are only populated for DataType "1"; otherwise txtRiyoStoreName
            ' keeps whatever the designer gave it.
            If DataType = "1" Then
                txtRiyoStoreName.Text = RiyoStoreName
                ' Mirrors the Validated handlers: blank text means condition index 0, and any text
                ' means index 1.
                If (RiyoStoreName.Trim = String.Empty) Then
                    'なし
                    cboRiyoStoreConditions.SelectedIndex = 0
                Else
                    'あり
                    cboRiyoStoreConditions.SelectedIndex = 1
                End If
            End If

            '摘要
            txtSummary.Text = Summary
            '摘要条件
            If Summary.Trim = "" Then
                'なし
                cboSummaryConditions.SelectedIndex = 0
            Else
                'あり
                cboSummaryConditions.SelectedIndex = 1
            End If

            ''科目
            uclKamokuHojo.SetKamokuNaibuIDDBValue(KamokuNaibuID)
            uclKamokuHojo.SetHojoNaibuIDDBValue(HojoNaibuID)

            ' Runs after uclKamokuHojo has its value so that uclBumon's Enabled state and its
            ' filter flags match that Kamoku before the Bumon ID is assigned; with no Kamoku row
            ' the control is disabled and its text cleared.
            Call uclBumon_VisibleChanged()
            uclBumon.SetNaibuIDDBValue(BumonNaibuID)

            ' Tax fields are filled from the properties only when IsShohizei is True; the Else
            ' branch forces index 0 and disables the fields.
            If IsShohizei = True Then
                Me.cboInputKbn.Enabled = True
                Me.uclKazeiKbn.Enabled = True
                Me.cboZeiritsuKbn.Enabled = True
                Me.cboSeikyuKbn.Enabled = True

                '入力区分
                If InputKbn Is DBNull.Value OrElse InputKbn = String.Empty Then
                    Me.cboInputKbn.SelectedIndex = 0
                Else
                    ' FindObject searches the items by Value for the stored code, starting from
                    ' index 0.
                    Me.cboInputKbn.SelectedIndex = Me.cboInputKbn.FindObject(InputKbn, 0, TargetMember.Value)
                End If

                If KazeiKbn <> -1 Then
                    uclKazeiKbn.Value = KazeiKbn
                End If


                '税率区分
                Me.cboZeiritsuKbn.ValidDate = ZaiFwUIUtil.GetZeiritsuValidDate(Me.UserContext, ZaiFwConst.KiKbn.KI_KBN)
                ' Same rule as InputKbn: an empty code means index 0, the entry OK maps to
                ' Nothing.
                If ZeiritsuKbn Is DBNull.Value OrElse ZeiritsuKbn = String.Empty Then
                    Me.cboZeiritsuKbn.SelectedIndex = 0
                Else
                    Me.cboZeiritsuKbn.SelectedIndex = Me.cboZeiritsuKbn.FindObject(ZeiritsuKbn, 0, TargetMember.Value)
                End If
                '請求区分
                Me.cboSeikyuKbn.SelectedIndex = Me.cboSeikyuKbn.FindObject(Me.Seikyukbn, -1, TargetMember.Value)
            Else
                ' Each reset is guarded so that SelectedIndexChanged is not raised needlessly when
                ' the combo is already at index 0.
                If Me.cboInputKbn.SelectedIndex <> 0 Then
                    Me.cboInputKbn.SelectedIndex = 0
                End If
                If Me.uclKazeiKbn.Value IsNot Nothing Then
                    Me.uclKazeiKbn.Value = String.Empty
                End If
                If Me.cboZeiritsuKbn.SelectedIndex <> 0 Then
                    Me.cboZeiritsuKbn.SelectedIndex = 0
                End If
                If Me.cboSeikyuKbn.SelectedIndex <> 0 Then
                    Me.cboSeikyuKbn.SelectedIndex = 0
                End If
                Me.cboInputKbn.Enabled = False
                Me.uclKazeiKbn.Enabled = False
                Me.cboZeiritsuKbn.Enabled = False
                Me.cboSeikyuKbn.Enabled = False
            End If

            '帳簿のみ保存の特例
            '書類作成基本情報を取得
            Dim GW As New ZaiFwInvoiceTokureiInfoLogicGW
            ' TokureiData must be loaded before SetTokurei, which reads it directly.
            TokureiData = GW.GetInvoiceTokureiInfo(UserContext)
            Call Me.SetTokurei()

            '請求区分一覧を取得
            Dim SeikyuKbn As ZaiFwSeikyuKbnData
            ' Fetches the Seikyu list valid on ShiwakeDate and picks the entry whose SeikyuKbn
            ' matches the Seikyukbn property.
            Dim SeikyuKbnList = SeikyuLogicGW.GetSeikyuKbn(Me.UserContext, Me.ShiwakeDate, True, True)
            SeikyuKbn = SeikyuKbnList.FirstOrDefault(Function(x) x.SeikyuKbn = Me.Seikyukbn)
            ' When nothing matches, a new ZaiFwSeikyuKbnData is used so that ControlKbn can be
            ' read without a Nothing check.
            If SeikyuKbn Is Nothing Then SeikyuKbn = New ZaiFwSeikyuKbnData

            ''帳簿のみ保存の特例
            If SeikyuKbn.ControlKbn = "1" Then
                cboTokurei.Enabled = True
                lblTokurei.Enabled = True

                ' The items read "Renban:TokureiName", as built by SetTokurei. An empty Tokurei is
                ' looked up by Content. A non-empty one selects the first item whose text contains
                ' it anywhere. For example, Tokurei "Foo" matches "2:Foo" and stays at index 0 if
                ' no item contains "Foo".
                Select Case Me.Tokurei
                    Case String.Empty
                        cboTokurei.SelectedIndex = cboTokurei.FindObject(Me.Tokurei, -1, TargetMember.Content)
                    Case Else
                        cboTokurei.SelectedIndex = 0
                        For i As Integer = 0 To cboTokurei.Items.Count - 1
                            ' LastIndexOf returns -1 only when the substring is absent, so this is
                            ' a contains test, not an exact match.
                            If cboTokurei.Items(i).ToString.LastIndexOf(Me.Tokurei) <> -1 Then
                                cboTokurei.SelectedIndex = i
                                Exit For
                            End If
                        Next
                End Select
            Else
                cboTokurei.Enabled = False
                lblTokurei.Enabled = False
                cboTokurei.SelectedIndex = 0
            End If

            '摘要
            txtTekiyo.Text = Tekiyo
            '摘要条件
            If Tekiyo.Trim = String.Empty Then
                'なし
                cboTekiyoConditions.SelectedIndex = 0
            Else
                'あり
                cboTekiyoConditions.SelectedIndex = 1
            End If
        Catch ex As Exception

            ' The message tells the user that an exception occurred during form load processing.
            UIUtil.ShowErrorMessage("画面ロード時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' Disposedイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub frmZaiFtSetMappingBankFile_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed

        ' Releases the form's references to the caller's datasets; the caller still holds its own
        ' references to them.
        Try
            '科目マッピング設定
            Me.FintechMappingBankFileData = Nothing

            '基本情報
            Me.BasicInfo = Nothing

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' OKボタン押下
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub btnOK_Click(sender As Object, e As System.EventArgs) Handles btnOK.Click

        '科目補助内部ID
        Dim AccountKamokuNaibuID As Integer
        Dim AccountHojoNaibuID As Integer
        Dim AccountHojoShiyoKbn As Boolean


        ' Validation runs in a fixed order: the Bumon code first, then IsDataCheck. Either can
        ' stop OK before any row is touched, with the error shown and focus moved to the offending
        ' control.
        Try
            'データ条件のコンボボックスのエラーを解除する
            cboSummaryConditions.ClearError()
            cboTekiyoConditions.ClearError()

            '部門(案件・プロジェクト)の入力チェック
            If uclBumon.Text <> String.Empty AndAlso uclBumon.GetBumonNaibuID() = -1 Then
                Call UIUtil.ShowMessage(UserContext, "Zai_Err_BumonProjectCode", "", "", "", "", "", "")
                uclBumon.Focus()
                Exit Sub
            End If

            ''画面全体のデータチェック
            If IsDataCheck() = True Then
                Exit Sub
            End If

            'エラーチェックの後処理
            Dim TargetRow As ZaiFintechMappingBankFileData.M_ZaiFintechMappingBankFileRow = Nothing
            Dim AddFlg As Boolean = False

            AccountKamokuNaibuID = uclAccountKamokuHojo.GetKamokuNaibuID()
            AccountHojoNaibuID = uclAccountKamokuHojo.GetHojoNaibuID()
            ' The sub-account only joins the key when one was picked and the account Kamoku row
            ' has HojoShiyoKbn set; otherwise rules differing only in AccountHojoNaibuID count as
            ' duplicates.
            AccountHojoShiyoKbn = False
            If AccountHojoNaibuID <> -1 Then
                AccountHojoShiyoKbn = CType(uclAccountKamokuHojo.GetSelectKamokuRow(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow).HojoShiyoKbn
            End If

            ' Duplicate key: office, client, account subject, in/out, summary text, summary
            ' condition and data type. The account's sub-account counts only when that subject
            ' requires one. With DataType "1", store name and its condition are also part of the
            ' key.
            Dim duplicateRows = FintechMappingBankFileData.M_ZaiFintechMappingBankFile.Where(
               Function(x) x.JimushoID = UserContext.JimushoID AndAlso
                             x.NaibuID = UserContext.Komonsaki.NaibuID AndAlso
                             x.AccountKamokuNaibuID = AccountKamokuNaibuID AndAlso
                             (AccountHojoShiyoKbn = False OrElse (AccountHojoShiyoKbn AndAlso x.AccountHojoNaibuID = AccountHojoNaibuID)) AndAlso
                             x.InOutKbn = (cboInOutKbn.SelectedIndex + 1).ToString() AndAlso
                             x.Summary = txtSummary.Text AndAlso
                             x.SummaryConditions = cboSummaryConditions.SelectedIndex.ToString() AndAlso
                             (Me.DataType <> "1" OrElse (x.RiyoStoreName = txtRiyoStoreName.Text AndAlso
                                x.RiyoStoreConditions = cboRiyoStoreConditions.SelectedIndex.ToString())) AndAlso
                             x.DataType = Me.DataType)

            '20200818	UseEnterが動かない	要望
            'メッセージの表示方法が誤っていた為、修正
            If duplicateRows.Count = 0 Then
                ' New rule: on Yes a row is created but not yet added to the table, and on No the
                ' dialog stays open with nothing changed.
                If UIUtil.ShowMessage(UserContext, "Zai_Con_Save2", "", "", "", "", "", "") = System.Windows.Forms.DialogResult.Yes Then
                    TargetRow = Me.FintechMappingBankFileData.M_ZaiFintechMappingBankFile.NewM_ZaiFintechMappingBankFileRow
                    ' Renban is one above the highest Renban among rows with the same office,
                    ' client, account Kamoku/Hojo and in/out, ignoring summary and DataType. For
                    ' example, existing Renban 1, 2 and 5 give 6. With no such rows,
                    ' DefaultIfEmpty(0) makes the result 1.
                    TargetRow.Renban = (From row As ZaiFintechMappingBankFileData.M_ZaiFintechMappingBankFileRow
                                        In Me.FintechMappingBankFileData.M_ZaiFintechMappingBankFile
                                        Where row.JimushoID = Me.UserContext.JimushoID AndAlso
                                              row.NaibuID = Me.UserContext.Komonsaki.NaibuID AndAlso
                                              row.AccountKamokuNaibuID = AccountKamokuNaibuID AndAlso
                                              (AccountHojoShiyoKbn = False OrElse (AccountHojoShiyoKbn AndAlso row.AccountHojoNaibuID = AccountHojoNaibuID)) AndAlso
                                              row.InOutKbn = (cboInOutKbn.SelectedIndex + 1).ToString()
                                        Select row.Renban).DefaultIfEmpty(0).Max() + 1
                    AddFlg = True
                Else
                    Exit Sub
                End If

            Else

                ' Duplicate: on Yes the first matching row is overwritten in place, keeping its
                ' Renban, and on No the dialog stays open.
                If UIUtil.ShowMessage(UserContext, "Zai_Err_FintechMappingDuplication", "", "", "", "", "", "") = System.Windows.Forms.DialogResult.Yes Then
                    TargetRow = duplicateRows(0)
                Else
                    Exit Sub
                End If

            End If

            ' DialogResult is set before the row is filled, so the caller sees OK even if an
            ' exception occurs further down, and the form then stays open.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK

            '情報を設定
            TargetRow.JimushoID = Me.UserContext.JimushoID
            ' JimushoID and NaibuID are rewritten from UserContext even on an existing row; they
            ' already equal those values because the duplicate query matched on them.
            TargetRow.NaibuID = Me.UserContext.Komonsaki.NaibuID
            '科目
            TargetRow.AccountKamokuNaibuID = AccountKamokuNaibuID
            '補助科目
            TargetRow.AccountHojoNaibuID = If(AccountHojoNaibuID = -1, 0, AccountHojoNaibuID)

            '入出金区分
            TargetRow.InOutKbn = (cboInOutKbn.SelectedIndex + 1).ToString()
            '摘要
            TargetRow.Summary = txtSummary.Text
            '摘要条件
            TargetRow.SummaryConditions = cboSummaryConditions.SelectedIndex.ToString()

            '科目
            If uclKamokuHojo.GetKamokuNaibuID = -1 Then
                ' -1 from the picker means nothing is selected, and the column is set to DBNull
                ' rather than -1; the same rule applies to Hojo and Bumon below.
                TargetRow.SetKamokuNaibuIDNull()
            Else
                TargetRow.KamokuNaibuID = uclKamokuHojo.GetKamokuNaibuID
            End If

            '補助科目
            If uclKamokuHojo.GetHojoNaibuID = -1 Then
                TargetRow.SetHojoNaibuIDNull()
            Else
                TargetRow.HojoNaibuID = uclKamokuHojo.GetHojoNaibuID
            End If

            '部門(案件・プロジェクト)
            If uclBumon.GetBumonNaibuID = -1 Then
                TargetRow.SetBumonNaibuIDNull()
            Else
                TargetRow.BumonNaibuID = uclBumon.GetBumonNaibuID
            End If
            '摘要
            TargetRow.Tekiyo = txtTekiyo.Text
            '摘要条件
            TargetRow.TekiyoConditions = cboTekiyoConditions.SelectedIndex.ToString()

            TargetRow.LastUpdateUserID = Me.UserContext.User.UserID
            ' Uses the local machine clock.
            TargetRow.LastUpdateTime = Now

            TargetRow.DataType = Me.DataType

            ' Store name and condition are written for every DataType, not only "1".
            TargetRow.RiyoStoreName = txtRiyoStoreName.Text
            TargetRow.RiyoStoreConditions = cboRiyoStoreConditions.SelectedIndex.ToString()

            '入力区分
            TargetRow.NInputKbn = If(cboInputKbn.SelectedIndex = 0, Nothing, CStr(cboInputKbn.SelectedIndex - 1))
            '課税区分
            TargetRow.NKazeiKbn = uclKazeiKbn.DBValue
            '税率区分
            TargetRow.NZeiritsuKbn = If(cboZeiritsuKbn.SelectedIndex = 0, Nothing, CStr(cboZeiritsuKbn.SelectedIndex - 1))
            '請求区分
            TargetRow.NSeikyuKbn = If(cboSeikyuKbn.SelectedIndex = 0, Nothing, CStr(cboSeikyuKbn.SelectedIndex - 1))

            '帳簿のみ保存の特例
            TargetRow.NTokureiName = If(cboTokurei.SelectedIndex <> 0, CStr(DirectCast(cboTokurei.SelectedItem, ListItemBase).Content).Split(New Char() {":"c}, 2)(1), Nothing)

            ' New rows are appended to the caller's table; for a reused row the edits are
            ' committed with AcceptChanges, leaving its RowState Unchanged.
            If AddFlg Then
                Me.FintechMappingBankFileData.M_ZaiFintechMappingBankFile.AddM_ZaiFintechMappingBankFileRow(TargetRow)
            Else
                TargetRow.AcceptChanges()
            End If

            Me.Close()

        Catch ex As Exception

            UIUtil.ShowErrorMessage("OKボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As System.EventArgs) Handles btnCancel.Click

        Try

            ' Nothing in the dataset has been touched at this point, so closing with Cancel leaves
            ' the caller's table as it was.
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel

            Me.Close()

        Catch ex As Exception

            UIUtil.ShowErrorMessage("キャンセルボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

#Region "科目コントロール"

    ''' <summary>
    ''' 口座科目のガイド選択時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclAccountKamokuHojo_GuideSelected() Handles uclAccountKamokuHojo.GuideSelected
        Try
            ' After a guide pick, focus moves on to the next tab-order control after
            ' uclAccountKamokuHojo, wrapping around and including nested controls.
            Me.SelectNextControl(Me.uclAccountKamokuHojo, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("口座科目ガイド選択時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 口座科目キー入力確定処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclAccountKamokuHojo_KamokuKeyExit(sender As Object, e As KeyExitEventArgs) Handles uclAccountKamokuHojo.KamokuKeyExit
        Try
            'Enter、Tab確定の場合、次のコントロールにフォーカスを移す
            If e.Key = ExitKeys.Enter OrElse e.Key = ExitKeys.Tab Then

                Dim KamokuRow = DirectCast(Me.uclAccountKamokuHojo.GetSelectKamokuRow(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)
                ' Focus is moved only when the selected Kamoku does not require a Hojo; a Nothing
                ' row (no Kamoku) also moves on.
                If KamokuRow IsNot Nothing AndAlso KamokuRow.HojoShiyoKbn Then
                    '補助科目が必須の場合は前の処理で補助科目ガイドに遷移するのでその後の処理はしない
                Else
                    Me.SelectNextControl(Me.uclAccountKamokuHojo, True, True, True, True)
                End If

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("口座科目入力欄のキー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try


    End Sub
#End Region

#Region "摘要"
    ''' <summary>
    ''' データ条件：摘要の検証をした時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtReceiptTekiyo_Validated(sender As Object, e As System.EventArgs) Handles txtSummary.Validated
        Try
            ' Keeps cboSummaryConditions consistent with the text: blank text forces index 0 and
            ' clears any error mark. Non-blank text bumps index 0 up to 1 but keeps any other
            ' condition the user already chose.
            If txtSummary.Text.Trim() = "" Then
                cboSummaryConditions.SelectedIndex = 0
                cboSummaryConditions.ClearError()
            Else
                If cboSummaryConditions.SelectedIndex = 0 Then
                    cboSummaryConditions.SelectedIndex = 1
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("データ条件の摘要検証時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' データ条件：ご利用店名の検証をした時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtRiyoStoreName_Validated(sender As Object, e As System.EventArgs) Handles txtRiyoStoreName.Validated
        Try
            ' Same rule as the summary field, applied to the store name and its condition combo.
            If txtRiyoStoreName.Text.Trim() = String.Empty Then
                cboRiyoStoreConditions.SelectedIndex = 0
                cboRiyoStoreConditions.ClearError()
            Else
                If cboRiyoStoreConditions.SelectedIndex = 0 Then
                    cboRiyoStoreConditions.SelectedIndex = 1
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("データ条件のご利用店名検証時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 設定内容：摘要の検証をした時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtTekiyo_Validated(sender As Object, e As System.EventArgs) Handles txtTekiyo.Validated
        Try
            ' Same rule for the settings Tekiyo text and cboTekiyoConditions.
            If txtTekiyo.Text.Trim() = "" Then
                cboTekiyoConditions.SelectedIndex = 0
                cboTekiyoConditions.ClearError()
            Else
                If cboTekiyoConditions.SelectedIndex = 0 Then
                    cboTekiyoConditions.SelectedIndex = 1
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("設定内容の摘要検証時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "キー押下：ページスクロール"

    ''' <summary>
    ''' キーを押下時のイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiFtSetMappingBank_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Shift+F2 pages the active picker's list one way (PageScroll(True)) and Shift+F3 the
            ' other way (PageScroll(False)); other keys and other controls are ignored.
            If Me.ActiveControl Is uclKamokuHojo OrElse Me.ActiveControl Is uclAccountKamokuHojo Then
                If e.Shift = True AndAlso e.KeyCode = Keys.F2 Then
                    ' Both Kamoku pickers are cast to ZaiFwKamokuHojoIDTextEditor, so a control
                    ' swapped for another type here would make the cast throw.
                    CType(Me.ActiveControl, Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor).PageScroll(True)
                ElseIf e.Shift = True AndAlso e.KeyCode = Keys.F3 Then
                    CType(Me.ActiveControl, Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor).PageScroll(False)
                End If
            ElseIf Me.ActiveControl Is uclBumon Then
                If e.Shift = True AndAlso e.KeyCode = Keys.F2 Then
                    CType(Me.ActiveControl, Zai.Fw.UI.ZaiFwBumonIDTextEditor).PageScroll(True)
                ElseIf e.Shift = True AndAlso e.KeyCode = Keys.F3 Then
                    CType(Me.ActiveControl, Zai.Fw.UI.ZaiFwBumonIDTextEditor).PageScroll(False)
                End If

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("キー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "ガイド選択、キー入力確定及びフォーカスが外れる時の処理"

    ''' <summary>
    ''' ガイド選択時
    ''' </summary>
    Private Sub uclKamokuHojoCode_GuideSelected() Handles uclKamokuHojo.GuideSelected

        Try

            ' Refreshes uclBumon's state for the newly chosen Kamoku before focus moves on, so
            ' focus lands on the Bumon field only when it is enabled.
            Call uclBumon_VisibleChanged()
            Me.SelectNextControl(Me.uclKamokuHojo, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ガイド選択時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' ガイド選択時
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclBumonCode_GuideSelected(ByVal SelectData As DataSet) Handles uclBumon.GuideSelected

        Try

            Me.SelectNextControl(Me.uclBumon, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門ガイド選択時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' キー入力確定処理
    ''' </summary>
    Private Sub uclKamokuHojo_KamokuKeyExit(sender As Object, e As KeyExitEventArgs) Handles uclKamokuHojo.KamokuKeyExit

        Try

            '補助コントロールの部門、案件、プロジェクトのVisibleを設定する
            Call uclBumon_VisibleChanged()

            'Enter、Tab確定の場合、次のコントロールにフォーカスを移す
            If e.Key = ExitKeys.Enter OrElse e.Key = ExitKeys.Tab Then
                Dim BumonShiyoKbn As Boolean = False
                Dim ProjectShiyoKbn As Boolean = False

                Dim KamokuRow = DirectCast(Me.uclKamokuHojo.GetSelectKamokuRow(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)
                If KamokuRow IsNot Nothing AndAlso KamokuRow.HojoShiyoKbn Then
                    '補助科目が必須の場合は前の処理で補助科目ガイドに遷移するのでその後の処理はしない
                    Exit Sub
                Else
                    '科目マスタデータ部門利用区分、プロジェクト利用区分を取得する

                    '基本情報の部門管理利用区分がTrue、科目マスタデータの部門利用区分がTrueの場合(1番目の条件)
                    If BasicInfo.M_ZaiBasicInfo(0).BumonKanriShiyoKbn _
                        AndAlso KamokuRow IsNot Nothing AndAlso KamokuRow.BumonShiyoKbn Then
                        BumonShiyoKbn = True
                    End If

                    '基本情報のプロジェクト管理利用区分がTrue、科目マスタデータのプロジェクト利用区分がTrueの場合(3番目の条件)
                    If BasicInfo.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn _
                        AndAlso KamokuRow IsNot Nothing AndAlso KamokuRow.ProjectShiyoKbn Then
                        ProjectShiyoKbn = True
                    End If

                    ' Neither flag is set, so uclBumon is disabled; if focus has landed on it
                    ' anyway, it is pushed on to the next control.
                    If BumonShiyoKbn = False AndAlso ProjectShiyoKbn = False Then '移動元：1-3 '移動先：Next

                        If Me.ActiveControl Is Me.uclBumon Then
                            Me.SelectNextControl(Me.uclBumon, True, True, True, True)
                        End If
                    ElseIf BumonShiyoKbn OrElse ProjectShiyoKbn Then '移動元：2-4 8-12 '移動先：備考

                        ' At least one flag is set, so the Bumon field should receive focus; if
                        ' focus skipped ahead to txtTekiyo, it is sent back to the control after
                        ' uclKamokuHojo.
                        If Me.ActiveControl Is Me.txtTekiyo Then
                            Me.SelectNextControl(Me.uclKamokuHojo, True, True, True, True)
                        End If
                    End If

                End If

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目補助入力欄のキー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' フォーカスが外れる時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKamokuHojo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKamokuHojo.Leave

        Try

            '補助コントロールの部門、案件、プロジェクトのVisibleを設定する
            Call uclBumon_VisibleChanged()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目補助入力欄からフォーカスが外れる時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try


    End Sub

#End Region

#Region "条件：選択インデックス変更"
    ''' <summary>
    ''' データ条件：摘要条件を切り替える時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cboReceiptTekiyoConditions_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cboSummaryConditions.SelectedIndexChanged
        Try
            ' Any change of condition removes the error mark that IsDataCheck may have set.
            cboSummaryConditions.ClearError()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("データ条件の摘要条件を変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' データ条件：ご利用店名条件を切り替える時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cboRiyoStoreConditions_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cboRiyoStoreConditions.SelectedIndexChanged
        Try
            cboRiyoStoreConditions.ClearError()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("データ条件のご利用店名条件を変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 設定内容：摘要条件を切り替える時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cboTekiyoConditions_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cboTekiyoConditions.SelectedIndexChanged
        Try
            cboTekiyoConditions.ClearError()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("設定内容の摘要条件を変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 設定内容：請求区分 選択インデックス変更時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub cboSeikyukbn_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cboSeikyuKbn.SelectedIndexChanged
        Try
            ' cboTokurei is filled by SetTokurei partway through Load; if the event fires while
            ' the list is still empty, this handler returns without touching it.
            If cboTokurei.Items.Count <= 0 Then
                Exit Sub
            End If
            '帳簿のみ保存の特例
            Dim SeikyuKbn As ZaiFwSeikyuKbnData
            Dim SeikyuKbnList = SeikyuLogicGW.GetSeikyuKbn(Me.UserContext, Me.ShiwakeDate, True, True)
            ' Uses the selected item's Value, or the Seikyukbn property when nothing is selected,
            ' to find the matching Seikyu entry; a missing entry gives a blank ZaiFwSeikyuKbnData.
            SeikyuKbn = SeikyuKbnList.FirstOrDefault(Function(x) If(Me.cboSeikyuKbn.SelectedItem Is Nothing, x.SeikyuKbn = Me.Seikyukbn, x.SeikyuKbn = Me.cboSeikyuKbn.SelectedItem.Value.ToString))
            If SeikyuKbn Is Nothing Then SeikyuKbn = New ZaiFwSeikyuKbnData


            ' The same rule as in Load: only ControlKbn "1" enables cboTokurei, and otherwise it
            ' is reset to its blank first item.
            If SeikyuKbn.ControlKbn = "1" Then
                cboTokurei.Enabled = True
                lblTokurei.Enabled = True
            Else
                cboTokurei.Enabled = False
                lblTokurei.Enabled = False
                Me.cboTokurei.SelectedIndex = 0

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("請求区分を変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "チェック処理"
    ''' <summary>
    ''' 画面全体のデータチェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsDataCheck() As Boolean
        ' Checks run in order and stop at the first failure, which shows a message, marks and
        ' focuses the control, and returns True. False means every check passed.
        Dim HojoShiyoKbn As Boolean

        ' Clears a previous error mark first so that a corrected account field does not stay
        ' flagged.
        uclAccountKamokuHojo.ClearError()
        '科目
        If uclAccountKamokuHojo.GetKamokuNaibuID() = -1 Then
            '科目が入っていない場合
            Call UIUtil.ShowMessage(UserContext, "Zai_Err_KamokuCode", "", "", "", "", "", "")
            uclAccountKamokuHojo.SetError()
            uclAccountKamokuHojo.Focus()
            Return True
        Else
            ' The Kamoku row is only read when a Kamoku ID exists, so the cast has a row to work
            ' on.
            HojoShiyoKbn = CType(uclAccountKamokuHojo.GetSelectKamokuRow(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow).HojoShiyoKbn
            If HojoShiyoKbn = True AndAlso uclAccountKamokuHojo.GetHojoNaibuID() = -1 Then
                '補助科目が入っていない場合
                Call UIUtil.ShowMessage(UserContext, "Zai_Err_HojoCode", "", "", "", "", "", "")
                uclAccountKamokuHojo.SetError()
                uclAccountKamokuHojo.Focus()
                Return True
            End If
        End If

        ' A blank summary silently resets its condition to index 0. Summary text with condition 0
        ' is an error, because OK would save a rule whose text is never used as a condition.
        If txtSummary.Text.Trim() = "" Then
            If cboSummaryConditions.SelectedIndex <> 0 Then
                cboSummaryConditions.SelectedIndex = 0
            End If
        Else
            If cboSummaryConditions.SelectedIndex = 0 Then
                Call UIUtil.ShowMessage(UserContext, "Zai_Err_TekiyoConditionsNoSet", "", "", "", "", "", "")
                cboSummaryConditions.SetError()
                cboSummaryConditions.Focus()
                Return True
            End If
        End If

        ' Same pairing for the store name; it is checked for every DataType, including when the
        ' store panels are hidden.
        If txtRiyoStoreName.Text.Trim() = String.Empty Then
            If cboRiyoStoreConditions.SelectedIndex <> 0 Then
                cboRiyoStoreConditions.SelectedIndex = 0
            End If
        Else
            If cboRiyoStoreConditions.SelectedIndex = 0 Then
                Call UIUtil.ShowMessage(UserContext, "Zai_Err_StoreConditionsNoSet", "", "", "", "", "", "")
                cboRiyoStoreConditions.SetError()
                cboRiyoStoreConditions.Focus()
                Return True
            End If
        End If

        ' Same pairing for the settings Tekiyo and its condition.
        If txtTekiyo.Text.Trim() = "" Then
            If cboTekiyoConditions.SelectedIndex <> 0 Then
                cboTekiyoConditions.SelectedIndex = 0
            End If
        Else
            If cboTekiyoConditions.SelectedIndex = 0 Then
                Call UIUtil.ShowMessage(UserContext, "Zai_Err_TekiyoConditionsNoSet", "", "", "", "", "", "")
                cboTekiyoConditions.SetError()
                cboTekiyoConditions.Focus()
                Return True
            End If
        End If

        Return False
    End Function
#End Region

#Region "その他処理"
    ''' <summary>
    ''' 部門・案件・プロジェクト入力欄Visible属性設定処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBumon_VisibleChanged()

        ' Despite its name this is a plain method, called on load, on Kamoku guide selection, on
        ' key exit and on leaving uclKamokuHojo.
        If uclKamokuHojo.GetSelectKamokuRow() IsNot Nothing Then

            Dim KamokuRow = DirectCast(Me.uclKamokuHojo.GetSelectKamokuRow(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)

            '科目マスタデータ部門利用区分、プロジェクト利用区分を取得する

            '基本情報の部門管理利用区分がTrue、科目マスタデータの部門利用区分がTrueの場合
            ' AndAlso 基本情報のプロジェクト管理利用区分がTrue、科目マスタデータのプロジェクト利用区分がTrueの場合
            If BasicInfo.M_ZaiBasicInfo(0).BumonKanriShiyoKbn AndAlso KamokuRow.BumonShiyoKbn _
                AndAlso BasicInfo.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn AndAlso KamokuRow.ProjectShiyoKbn Then

                uclBumon.Enabled = True
                uclBumon.IsHasseiBumon = True
                uclBumon.IsKyotsuhiBumon = True
                uclBumon.IsProject = True
                uclBumon.IsKansetsuhi = True

                '基本情報の部門管理利用区分がTrue、科目マスタデータの部門利用区分がTrueの場合
                '基本情報のプロジェクト管理利用区分がFalse、または、科目マスタデータのプロジェクト利用区分がFalseの場合
            ElseIf BasicInfo.M_ZaiBasicInfo(0).BumonKanriShiyoKbn AndAlso KamokuRow.BumonShiyoKbn Then

                uclBumon.Enabled = True
                uclBumon.IsHasseiBumon = True
                uclBumon.IsKyotsuhiBumon = True
                uclBumon.IsProject = False
                uclBumon.IsKansetsuhi = False

                '基本情報のプロジェクト管理利用区分がTrue、科目マスタデータのプロジェクト利用区分がTrueの場合
                '基本情報の部門管理利用区分がFalse、または、科目マスタデータの部門利用区分がFalseの場合
            ElseIf BasicInfo.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn AndAlso KamokuRow.ProjectShiyoKbn Then

                uclBumon.Enabled = True
                uclBumon.IsProject = True
                uclBumon.IsKansetsuhi = True
                uclBumon.IsHasseiBumon = False
                uclBumon.IsKyotsuhiBumon = False

                '基本情報の部門管理利用区分がFalse、または、科目マスタデータの部門利用区分がFalseの場合
                '基本情報のプロジェクト管理利用区分がFalse、または、科目マスタデータのプロジェクト利用区分がFalseの場合
            Else

                uclBumon.Enabled = False
                uclBumon.Text = String.Empty

            End If

        ElseIf uclKamokuHojo.GetSelectKamokuRow() Is Nothing Then
            uclBumon.Enabled = False
            uclBumon.Text = String.Empty

        End If

    End Sub

    ''' <summary>
    ''' 「帳簿のみ保存の特例」を読み込む
    ''' </summary>
    Public Sub SetTokurei()

        ' Rebuilds the list from scratch. Index 0 is always the blank entry that OK treats as "no
        ' Tokurei", and each TokureiData row follows as "Renban:TokureiName".
        Me.cboTokurei.Items.Clear()
        Me.cboTokurei.Items.Add("")

        '設定した連番と特例名称を表示する
        For Each TokureiRow As ZaiInvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfoRow In TokureiData.M_ZaiInvoiceTokureiInfo
            Me.cboTokurei.Items.Add(TokureiRow.Renban.ToString & ":" & TokureiRow.TokureiName)
        Next

    End Sub

    Private Sub FlpSizeChanged()

        ' DataType "0" shrinks gpbConditions to its minimum height and moves gpbSettingContents
        ' and the form up by 70 pixels; any other DataType uses the maximum height and keeps the
        ' positions.
        If DataType = "0" Then
            gpbConditions.Height = gpbConditions.MinimumSize.Height
            gpbSettingContents.Top = gpbSettingContents.Top - 70
            Me.Height = Me.Height - 70
        Else
            gpbConditions.Height = gpbConditions.MaximumSize.Height
        End If
    End Sub

#End Region

End Class
