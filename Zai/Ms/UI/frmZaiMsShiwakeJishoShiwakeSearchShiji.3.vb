' Runs the journal-entry search screen: it validates the entered ranges, builds a search
' condition, checks that matching entries exist and then opens the list screen with the results.
' Init fills the debit/credit department combo and sets which code kinds the department range
' editors accept, based on the flags in the first BasicInfoData row. The confirm handler calls
' IsValidHyojiShiji first, then SetSearchJyokenData, then the search gateway, and passes the
' result on through m_ShiwakeInputBaseDataHolder. A progress dialog opens at the start of
' confirmation, and the Finally block closes it when the handler leaves. Validation also closes
' the dialog itself before it shows any message.
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports GrapeCity.Win.Input
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Library
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Library
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway

Imports Jalnorex.Ixvorio.Framework.UI.UIUtil
''' <summary>
'''設定概要/機能説明　：　仕訳検索（指示）
''' </summary>
Partial Public Class frmZaiMsShiwakeJishoShiwakeSearchShiji
    Inherits frmZaiFwFormBase

    ''' <summary>入力モード区分</summary>
    Protected Enum EntryStyle
        ''' <summary>
        ''' Zaimu2 is the only style the confirm handler acts on; with Furikae, confirmation
        ''' validates the inputs and then does nothing more.
        ''' </summary>
        Zaimu2 = 0
        Furikae
    End Enum

    ''' <summary>決算仕訳区分</summary>
    Protected Enum KessanShiwakeKbn
        ''' <summary>
        ''' These values reach the search condition as their integer text through CStr, so Fukumu
        ''' becomes "0", Fukumanai "1" and KessanShiwake "2".
        ''' </summary>
        Fukumu = 0
        Fukumanai
        KessanShiwake
    End Enum

    ''' <summary>論理区分</summary>
    Protected Enum RonriKbn
        ''' <summary>
        ''' Sent as "0" for OR and "1" for AND in both the debit and the description logic fields.
        ''' </summary>
        RonriOR = 0
        RonriAND
    End Enum

    ''' <summary>確認ボタンクリック</summary>
    Private Sub btnBaseAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        ' Any exception from validation, the search or the screen change lands in the Catch, and
        ' Finally closes the progress dialog on every exit, including the early Exit Sub paths.
        Try
            Dim svcDS As New ZaiFw2DenpyoSearchLogicGW
            Dim shiwakeSearchJyokenData As New ZaiFw2SearchJyokenData '仕訳検索用条件データ

            ' The dialog is opened before validation, so each failing check in IsValidHyojiShiji
            ' must close it before showing its message box.
            ShowProgress()    '実行中スタートコール

            If IsValidHyojiShiji() = False Then '表示指示入力チェック
                Exit Sub
            End If

            If myDataHolder.EntryStyle = EntryStyle.Zaimu2 Then
                shiwakeSearchJyokenData = SetSearchJyokenData()

                '一覧表示前に、該当する仕訳が存在するかを確認する
                Dim shiwakeSearchKekkaInfoData As CZaiShiwakeSearchKekkaInfoData
                ' The search runs here so an empty result can be reported on this screen; the same
                ' result object is then handed to the list screen rather than being searched
                ' again.
                shiwakeSearchKekkaInfoData = svcDS.ShiwakeSearch(UserContext, shiwakeSearchJyokenData, False) '仕訳検索

                '一致する仕訳がない場合メッセージを表示して終了
                If shiwakeSearchKekkaInfoData Is Nothing OrElse shiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.Count = 0 Then
                    CloseProgress() 'ローディングフォームを閉じる
                    UIUtil.ShowMessage(UserContext, "Zai_Err_UnmatchDenpyoSearch", "", "", "", "", "", "") '一致する仕訳がありません
                    Exit Sub
                End If

                Dim dataHolder As New ZaiMsShiwakeListZaimu2Holder
                dataHolder.TransitionKbn = False
                dataHolder.ShiwakeSearchKekka = shiwakeSearchKekkaInfoData
                ' The new holder goes into the shared base holder, which is the object passed to
                ' the next screen.
                m_ShiwakeInputBaseDataHolder.DataHolder = dataHolder
                ' Closed before the next screen opens; Finally calls CloseProgress once more
                ' afterwards.
                CloseProgress() 'ローディングフォームを閉じる

                '財務２の遷移
                FormController.Instance.OpenReplace("frmZaiMsShiwakeListZaimu2", Me, m_ShiwakeInputBaseDataHolder)

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            CloseProgress() 'ローディングフォームを閉じる
        End Try
    End Sub


    ''' <summary>
    ''' Disposedイベント
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub frmZaiMsShiwakeJishoShiwakeSearchShiji_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Drops both holder references when the form is disposed.
        Me.m_ShiwakeInputBaseDataHolder = Nothing
        Me.myDataHolder = Nothing
    End Sub

    ''' <summary>
    ''' 初期処理
    ''' </summary>
    Private Sub Init()

        '部門仮受区分(初期)
        Dim filter As String = String.Empty
        ' Builds a DataTable filter on the name group ID; for example, an ID of 12 gives
        ' "KbnNameID = 12".
        filter = String.Format("KbnNameID = {0}", BumonKariKashiKbn)

        ' The guard counts every row in the table, not just the rows the filter matches.
        If 0 < KbnNameInfoData.M_ZaiKbnNameInfo.Count Then
            Dim drKbnNameArray As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow() = _
            DirectCast(KbnNameInfoData.M_ZaiKbnNameInfo.Select(filter, "KbnNameItemID ASC"), ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())

            ' Rows are sorted by KbnNameItemID, so combo index i always matches row i; the item's
            ' Value is the ID that SetSearchJyokenData later sends as BumonKariKashiKbn.
            For i As Integer = 0 To drKbnNameArray.Length - 1
                cboBumonKariKashiKbn.Items.Add(New ComboItem(drKbnNameArray(i).KbnNameItemName1))
                cboBumonKariKashiKbn.Items(i).Value = drKbnNameArray(i).KbnNameItemID
            Next
            ' The first item in KbnNameItemID order is the default.
            cboBumonKariKashiKbn.SelectedIndex = 0
        End If

        '部門使用区分がオフ且つプロジェクト管理区分がオフの場合、部門項目を入力不可にする。
        If BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn = False AndAlso BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn = False Then
            uclBumonCode.Enabled = False
            cboBumonKariKashiKbn.Enabled = False
            cboBumonKariKashiKbn.SelectedIndex = -1
            uclBumonCodeFrom.Enabled = False
            lblBumonCodeFromTo.Enabled = False
            uclBumonCodeTo.Enabled = False
        End If

        ' Flags map to accepted kinds as follows: department off and project on gives project and
        ' indirect only; both on gives all four kinds; department on and project off gives
        ' occurring and common-cost departments only. When both are off, the editors keep their
        ' settings but are disabled above.
        If BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn = False Then
            If BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn = True Then
                '発生部門：使用しない、共通費部門：使用しない、　プロジェクト：使用する、　間接費：使用する
                Me.uclBumonCodeFrom.IsHasseiBumon = False
                Me.uclBumonCodeFrom.IsKyotsuhiBumon = False
                Me.uclBumonCodeFrom.IsProject = True
                Me.uclBumonCodeFrom.IsKansetsuhi = True

                Me.uclBumonCodeTo.IsHasseiBumon = False
                Me.uclBumonCodeTo.IsKyotsuhiBumon = False
                Me.uclBumonCodeTo.IsProject = True
                Me.uclBumonCodeTo.IsKansetsuhi = True
            End If
        Else
            If BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn = True Then
                '発生部門：使用する、共通費部門：使用する、　プロジェクト：使用する、　間接費：使用する
                Me.uclBumonCodeFrom.IsHasseiBumon = True
                Me.uclBumonCodeFrom.IsKyotsuhiBumon = True
                Me.uclBumonCodeFrom.IsProject = True
                Me.uclBumonCodeFrom.IsKansetsuhi = True

                Me.uclBumonCodeTo.IsHasseiBumon = True
                Me.uclBumonCodeTo.IsKyotsuhiBumon = True
                Me.uclBumonCodeTo.IsProject = True
                Me.uclBumonCodeTo.IsKansetsuhi = True
            Else
                '発生部門：使用する、共通費部門：使用する、　プロジェクト：使用しない、　間接費：使用しない
                Me.uclBumonCodeFrom.IsHasseiBumon = True
                Me.uclBumonCodeFrom.IsKyotsuhiBumon = True
                Me.uclBumonCodeFrom.IsProject = False
                Me.uclBumonCodeFrom.IsKansetsuhi = False

                Me.uclBumonCodeTo.IsHasseiBumon = True
                Me.uclBumonCodeTo.IsKyotsuhiBumon = True
                Me.uclBumonCodeTo.IsProject = False
                Me.uclBumonCodeTo.IsKansetsuhi = False
            End If
        End If


    End Sub

    ''' <summary>
    ''' 案内前進後退機能ボタンの表示
    ''' </summary>
    Protected Sub EnabledFunction_Guide()
        ' Labels function keys SF2 and SF3 for guide forward and back and enables them, only when
        ' the function bar exists.
        If Not IsNothing(Me.uclBaseFunction) Then
            Me.uclBaseFunction.SF2KeyText = "案内前進"
            Me.uclBaseFunction.SF2Enabled = True
            Me.uclBaseFunction.SF3KeyText = "案内後退"
            Me.uclBaseFunction.SF3Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' 案内前進後退機能ボタンを消す
    ''' </summary>
    Protected Sub DisabledFunction_Guide()
        ' Reverses EnabledFunction_Guide by blanking the SF2/SF3 labels and disabling the keys.
        If Not IsNothing(Me.uclBaseFunction) Then
            Me.uclBaseFunction.SF2KeyText = String.Empty
            Me.uclBaseFunction.SF2Enabled = False
            Me.uclBaseFunction.SF3KeyText = String.Empty
            Me.uclBaseFunction.SF3Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' focus抜けイベント対応
    ''' </summary>
    Protected Sub EvasionValid()
        ' Clears the modified and validation flags of the focused editor, so its leave-time checks
        ' do not fire when focus moves away; active controls of other types are left unchanged.
        If TypeOf Me.ActiveControl Is JalnorexNumericEditor Then

            Dim txtControll As JalnorexNumericEditor
            txtControll = DirectCast(Me.ActiveControl, JalnorexNumericEditor)

            'MovesFocus問題の回避
            txtControll.Modified = False

        ElseIf TypeOf Me.ActiveControl Is ZaiFwKamokuHojoIDTextEditor Then

            Dim uclControll As ZaiFwKamokuHojoIDTextEditor
            uclControll = DirectCast(Me.ActiveControl, ZaiFwKamokuHojoIDTextEditor)

            'MovesFocus問題の回避
            uclControll.KamokuUseValid = False
            uclControll.HojoUseValid = False
            uclControll.KamokuModified = False
            uclControll.HojoModified = False

        ElseIf TypeOf Me.ActiveControl Is ZaiFwBumonIDTextEditor Then

            Dim uclControll As ZaiFwBumonIDTextEditor
            uclControll = DirectCast(Me.ActiveControl, ZaiFwBumonIDTextEditor)

            'MovesFocus問題の回避
            uclControll.UseValid = False

        End If
    End Sub

    ''' <summary>
    ''' 表示指示入力チェック
    ''' </summary>
    ''' <returns>チェック結果(='FALSE'：入力不備)</returns>
    Private Function IsValidHyojiShiji() As Boolean

        ' Checks run in a fixed order: from-date, to-date, debit account range, credit account
        ' range, voucher numbers, then department codes. The first failure marks the control,
        ' shows a message, moves focus there and returns False. Fields that pass have their error
        ' marks cleared.
        Dim svcCalc As New ZaiFwTsukisuCalcLogicGW
        Dim resultOk As Boolean
        Dim kiKbn As Integer = 0
        Dim tsukisuKikanFrom As Date
        ' kiKbn is 1 when option 0 is checked and 0 otherwise; SetSearchJyokenData uses the same
        ' rule, so both methods give the period services the same period type.
        If optOutputKbn0.Checked = True Then
            kiKbn = 1
        End If

        '伝票日付（自）
        If String.Empty.Equals(txtFromDenpyoMonth.Text) = False OrElse String.Empty.Equals(txtFromDenpyoDay.Text) = False Then
            resultOk = svcCalc.HasShiwakeGappiInputCheckDBLess(Me.UserContext, kiKbn, CInt(txtFromDenpyoMonth.Value), CInt(txtFromDenpyoDay.Value), BasicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki)
            If resultOk = False Then
                CloseProgress() 'ローディングフォームを閉じる
                txtFromDenpyoDay.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_Date", "", "", "", "", "", "") '日付が不正です。
                txtFromDenpyoDay.Focus()
                Return False
            End If
            ' If the from-date is empty, tsukisuKikanFrom keeps the default Date value, the
            ' earliest possible date, so the later to-before-from comparison cannot fail.
            tsukisuKikanFrom = svcCalc.ConvertGappiToNengetsu(Me.UserContext, kiKbn, CInt(txtFromDenpyoMonth.Value), CInt(txtFromDenpyoDay.Value))
            txtFromDenpyoDay.ClearError()
        Else
            txtFromDenpyoDay.ClearError()
        End If

        '伝票日付（至）
        If String.Empty.Equals(txtToDenpyoMonth.Text) = False OrElse String.Empty.Equals(txtToDenpyoDay.Text) = False Then
            resultOk = svcCalc.HasShiwakeGappiInputCheckDBLess(Me.UserContext, kiKbn, CInt(txtToDenpyoMonth.Value), CInt(txtToDenpyoDay.Value), BasicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki)
            If resultOk = False Then
                CloseProgress() 'ローディングフォームを閉じる
                txtToDenpyoDay.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_Date", "", "", "", "", "", "") '日付が不正です。
                txtToDenpyoDay.Focus()
                Return False
            End If
            Dim tsukisuKikanTo As Date
            tsukisuKikanTo = svcCalc.ConvertGappiToNengetsu(Me.UserContext, kiKbn, CInt(txtToDenpyoMonth.Value), CInt(txtToDenpyoDay.Value))
            ' A closing-month start needs a closing-month end; for example, a from month equal to
            ' KessanTsuki with any other to month is rejected.
            If CInt(txtFromDenpyoMonth.Value) = KessanTsuki AndAlso CInt(txtToDenpyoMonth.Value) <> KessanTsuki Then
                CloseProgress() 'ローディングフォームを閉じる
                txtToDenpyoDay.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_JiOver", "", "", "", "", "", "") '時期の大小関係に誤りがあります。
                txtToDenpyoDay.Focus()
                Return False
            End If
            ' Rejects a to-date that converts to a date earlier than the converted from-date.
            If DateTime.Compare(tsukisuKikanTo, tsukisuKikanFrom) < 0 Then
                CloseProgress() 'ローディングフォームを閉じる
                txtToDenpyoDay.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_JiOver", "", "", "", "", "", "") '時期の大小関係に誤りがあります。
                txtToDenpyoDay.Focus()
                Return False
            End If
            txtToDenpyoDay.ClearError()
        Else
            txtToDenpyoDay.ClearError()
        End If

        '借方科目補助
        If uclKariKamokuHojoFrom.KamokuCode = -1 AndAlso uclKariKamokuHojoTo.KamokuCode <> -1 Then
            CloseProgress() 'ローディングフォームを閉じる
            uclKariKamokuHojoFrom.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_KamokuCode", "", "", "", "", "", "") '科目コードが未入力です。
            uclKariKamokuHojoFrom.Focus()
            Return False
        Else
            uclKariKamokuHojoFrom.ClearError()
        End If
        If uclKariKamokuHojoFrom.KamokuCode <> -1 AndAlso uclKariKamokuHojoTo.KamokuCode = -1 Then
            CloseProgress() 'ローディングフォームを閉じる
            uclKariKamokuHojoTo.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_KamokuCode", "", "", "", "", "", "") '科目コードが未入力です。
            uclKariKamokuHojoTo.Focus()
            Return False
        End If
        ' The codes are compared as text, not as numbers; when both ends are -1, the texts are
        ' equal and the check passes.
        If uclKariKamokuHojoTo.KamokuCode.ToString < uclKariKamokuHojoFrom.KamokuCode.ToString Then
            CloseProgress() 'ローディングフォームを閉じる
            uclKariKamokuHojoTo.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_JiOver", "", "", "", "", "", "") '時期の大小関係に誤りがあります。
            uclKariKamokuHojoTo.Focus()
            Return False
        Else
            uclKariKamokuHojoTo.ClearError()
        End If

        '貸方科目補助
        If uclKashiKamokuHojoFrom.KamokuCode = -1 AndAlso uclKashiKamokuHojoTo.KamokuCode <> -1 Then
            CloseProgress() 'ローディングフォームを閉じる
            uclKashiKamokuHojoFrom.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_KamokuCode", "", "", "", "", "", "") '科目コードが未入力です。
            uclKashiKamokuHojoFrom.Focus()
            Return False
        Else
            uclKashiKamokuHojoFrom.ClearError()
        End If
        If uclKashiKamokuHojoFrom.KamokuCode <> -1 AndAlso uclKashiKamokuHojoTo.KamokuCode = -1 Then
            CloseProgress() 'ローディングフォームを閉じる
            uclKashiKamokuHojoTo.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_KamokuCode", "", "", "", "", "", "") '科目コードが未入力です。
            uclKashiKamokuHojoTo.Focus()
            Return False
        End If
        If uclKashiKamokuHojoTo.KamokuCode.ToString < uclKashiKamokuHojoFrom.KamokuCode.ToString Then
            CloseProgress() 'ローディングフォームを閉じる
            uclKashiKamokuHojoTo.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_JiOver", "", "", "", "", "", "") '時期の大小関係に誤りがあります。
            uclKashiKamokuHojoTo.Focus()
            Return False
        Else
            uclKashiKamokuHojoTo.ClearError()
        End If

        '伝票番号（自）及び（至）
        If txtDenpyoNumberFrom.DisplayText.Equals(String.Empty) AndAlso Not txtDenpyoNumberTo.DisplayText.Equals(String.Empty) Then
            CloseProgress() 'ローディングフォームを閉じる
            txtDenpyoNumberFrom.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_DenpyoNumberZero", "", "", "", "", "", "") '伝票番号が入力されていません。
            txtDenpyoNumberFrom.Focus()
            Return False
        Else
            txtDenpyoNumberFrom.ClearError()
        End If

        If String.Empty.Equals(txtDenpyoNumberFrom.DisplayText) = False AndAlso String.Empty.Equals(txtDenpyoNumberTo.DisplayText) Then
            CloseProgress() 'ローディングフォームを閉じる
            txtDenpyoNumberTo.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_DenpyoNumberZero", "", "", "", "", "", "") '伝票番号が入力されていません。
            txtDenpyoNumberTo.Focus()
            Return False
        ElseIf NInt(txtDenpyoNumberTo.DBValue) < NInt(txtDenpyoNumberFrom.DBValue) Then
            CloseProgress() 'ローディングフォームを閉じる
            txtDenpyoNumberTo.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_JiOver", "", "", "", "", "", "") '時期の大小関係に誤りがあります。
            txtDenpyoNumberTo.Focus()
            Return False
        Else
            txtDenpyoNumberTo.ClearError()
        End If

        '部門プロジェクトコード（自）及び（至）
        If String.Empty.Equals(uclBumonCodeFrom.Text) AndAlso String.Empty.Equals(uclBumonCodeTo.Text) = False Then
            CloseProgress() 'ローディングフォームを閉じる
            uclBumonCodeFrom.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_BumonProjectCode", "", "", "", "", "", "") '部門プロジェクトコードが未入力です。
            uclBumonCodeFrom.Focus()
            Return False
        Else
            uclBumonCodeFrom.ClearError()
        End If

        If String.Empty.Equals(uclBumonCodeFrom.Text) = False AndAlso String.Empty.Equals(uclBumonCodeTo.Text) Then
            CloseProgress() 'ローディングフォームを閉じる
            uclBumonCodeTo.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_BumonProjectCode", "", "", "", "", "", "") '部門プロジェクトコードが未入力です。
            uclBumonCodeTo.Focus()
            Return False
        ElseIf String.Compare(uclBumonCodeTo.Text, uclBumonCodeFrom.Text) < 0 Then
            CloseProgress() 'ローディングフォームを閉じる
            uclBumonCodeTo.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_JiOver", "", "", "", "", "", "") '時期の大小関係に誤りがあります。
            uclBumonCodeTo.Focus()
            Return False
        Else
            uclBumonCodeTo.ClearError()
        End If

        ' Reached only when every check above has passed.
        Return True
    End Function

    ''' <summary>
    ''' 検索条件設定
    ''' </summary>
    ''' <returns>検索条件</returns>
    Private Function SetSearchJyokenData() As ZaiFw2SearchJyokenData
        ' Copies the validated inputs into a new condition object. Empty date ends widen to the
        ' first or last valid period from the period data, account and department ranges are
        ' copied as they stand, and criteria this screen does not offer get fixed neutral values.
        Dim wk As New ZaiFw2SearchJyokenData()
        Dim wkDate As Date '中間変数
        Dim svcCalc As New ZaiFwTsukisuCalcLogicGW
        Dim dr() As CZaiTsukisuData.C_ZaiTsukisuRow
        Dim dr2() As CZaiTsukisuData.C_ZaiTsukisuRow
        Dim dr2Date As Date
        Dim kariKamokuHojoCodeFrom As String = String.Empty
        Dim kariKamokuHojoCodeTo As String = String.Empty
        Dim kashiKamokuHojoCodeFrom As String = String.Empty
        Dim kashiKamokuHojoCodeTo As String = String.Empty
        Dim kiKbn As Integer = 0

        If optOutputKbn0.Checked = True Then
            kiKbn = 1
        End If

        '伝票日付(自)
        If txtFromDenpyoMonth.Value Is Nothing AndAlso txtFromDenpyoDay.Value Is Nothing Then
            Dim zaiTsukisuData As CZaiTsukisuData '月数期間情報
            zaiTsukisuData = svcCalc.GetTsukiInfoDBLess(UserContext, 1, BasicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki)

            ' With kiKbn 1, the filter reads "KiKbn = 1 AND YukoKbn = true AND Tsuki <> 0", sorted
            ' by Tsukisu ascending; dr(0) requires at least one matching row.
            dr = DirectCast(zaiTsukisuData.C_ZaiTsukisu.Select(String.Format("KiKbn = {0} AND YukoKbn = true AND Tsuki <> 0", kiKbn), "Tsukisu ASC"), CZaiTsukisuData.C_ZaiTsukisuRow())
            wkDate = dr(0).KikanFrom
        Else
            wkDate = svcCalc.ConvertGappiToNengetsu(Me.UserContext, kiKbn, CInt(txtFromDenpyoMonth.Value), CInt(txtFromDenpyoDay.Value))
        End If
        wk.DenpyoDateYearFrom = wkDate.Year
        ' A closing month keeps KessanTsuki as the month value instead of the calendar month of
        ' the converted date; year and day still come from wkDate.
        If CInt(txtFromDenpyoMonth.Value) = KessanTsuki Then
            wk.DenpyoDateMonthFrom = KessanTsuki
        Else
            wk.DenpyoDateMonthFrom = wkDate.Month
        End If
        wk.DenpyoDateDayFrom = wkDate.Day

        If txtToDenpyoMonth.Value Is Nothing AndAlso txtToDenpyoDay.Value Is Nothing Then
            Dim zaiTsukisuData As CZaiTsukisuData '月数期間情報
            zaiTsukisuData = CType(svcCalc.GetTsukiInfoDBLess(UserContext, 1, BasicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki), CZaiTsukisuData)

            ' Descending sort makes row 0 the last valid period; its KikanTo gives the end date,
            ' and its Tsuki, not the date's month, gives the end month.
            dr2 = DirectCast(zaiTsukisuData.C_ZaiTsukisu.Select(String.Format("KiKbn = {0} AND YukoKbn = true AND Tsuki <> 0", kiKbn), "Tsukisu DESC"), CZaiTsukisuData.C_ZaiTsukisuRow())
            dr2Date = dr2(0).KikanTo
            wk.DenpyoDateMonthTo = dr2(0).Tsuki
        Else
            dr2Date = svcCalc.ConvertGappiToNengetsu(Me.UserContext, kiKbn, CInt(txtToDenpyoMonth.Value), CInt(txtToDenpyoDay.Value))
            ' Same closing-month rule as the start, applied to the end month.
            If CInt(txtToDenpyoMonth.Value) = KessanTsuki Then
                wk.DenpyoDateMonthTo = KessanTsuki
            Else
                wk.DenpyoDateMonthTo = dr2Date.Month
            End If
        End If
        ' Year and day come from dr2Date in both branches, whether it came from the period table
        ' or from conversion.
        wk.DenpyoDateYearTo = dr2Date.Year
        wk.DenpyoDateDayTo = dr2Date.Day

        '補助科目コードFrom
        If NInt(uclKariKamokuHojoFrom.GetHojoNaibuIDDBValue) <> 0 Then
            kariKamokuHojoCodeFrom = uclKariKamokuHojoFrom.HojoCode
        End If

        '補助科目コードTo
        If NInt(uclKariKamokuHojoTo.GetHojoNaibuIDDBValue) <> 0 Then
            kariKamokuHojoCodeTo = uclKariKamokuHojoTo.HojoCode
        End If

        '貸方補助科目コードFrom
        If NInt(uclKashiKamokuHojoFrom.GetHojoNaibuIDDBValue) <> 0 Then
            kashiKamokuHojoCodeFrom = uclKashiKamokuHojoFrom.HojoCode
        End If

        '貸方補助科目コードTo
        If NInt(uclKashiKamokuHojoTo.GetHojoNaibuIDDBValue) <> 0 Then
            kashiKamokuHojoCodeTo = uclKashiKamokuHojoTo.HojoCode
        End If

        ' Account codes are copied as they are, so an account range left empty is sent as -1.
        wk.KariKamokuCodeFrom = uclKariKamokuHojoFrom.KamokuCode
        wk.KariHojoCodeFrom = kariKamokuHojoCodeFrom
        wk.KariKamokuCodeTo = uclKariKamokuHojoTo.KamokuCode
        wk.KariHojoCodeTo = kariKamokuHojoCodeTo
        ' Option 0 selects OR; any other state selects AND.
        If optKariRonriKbn0.Checked = True Then
            wk.KariRonriKbn = CStr(RonriKbn.RonriOR)
        Else
            wk.KariRonriKbn = CStr(RonriKbn.RonriAND)
        End If

        wk.KashiKamokuCodeFrom = uclKashiKamokuHojoFrom.KamokuCode
        wk.KashiHojoCodeFrom = kashiKamokuHojoCodeFrom
        wk.KashiKamokuCodeTo = uclKashiKamokuHojoTo.KamokuCode
        wk.KashiHojoCodeTo = kashiKamokuHojoCodeTo
        ' Option 0 includes closing entries, option 1 excludes them, and any other state searches
        ' closing entries only.
        If optKessanShiwakeKbn0.Checked = True Then
            wk.KessanShiwakeKbn = CStr(KessanShiwakeKbn.Fukumu)
        ElseIf optKessanShiwakeKbn1.Checked = True Then
            wk.KessanShiwakeKbn = CStr(KessanShiwakeKbn.Fukumanai)
        Else
            wk.KessanShiwakeKbn = CStr(KessanShiwakeKbn.KessanShiwake)
        End If

        wk.DenpyoNumberFrom = NInt(txtDenpyoNumberFrom.DBValue)
        wk.DenpyoNumberTo = NInt(txtDenpyoNumberTo.DBValue)

        ' The amount range is left unset, since this screen has no amount inputs.
        wk.KingakuFrom = Nothing
        wk.KingakuTo = Nothing

        '摘要1
        wk.Tekiyo1 = NStr(txtTekiyo1.Text)
        '摘要2
        wk.Tekiyo2 = NStr(txtTekiyo2.Text)
        '摘要3
        wk.Tekiyo3 = NStr(txtTekiyo3.Text)
        '摘要論理区分
        If optTekiyoRonriKbn0.Checked = True Then
            wk.TekiyoRonriKbn = CStr(RonriKbn.RonriOR)
        Else
            wk.TekiyoRonriKbn = CStr(RonriKbn.RonriAND)
        End If

        '部門区分
        If BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn = False AndAlso BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn = False Then
            wk.BumonKariKashiKbn = CStr(cboBumonKariKashiKbn.Items(0).Value)
        Else
            wk.BumonKariKashiKbn = CStr(DirectCast(cboBumonKariKashiKbn.SelectedItem, ComboItem).Value)
        End If

        '部門プロジェクトコードFrom
        wk.BumonCodeFrom = NStr(uclBumonCodeFrom.DBValue)
        '部門プロジェクトコードTo
        wk.BumonCodeTo = NStr(uclBumonCodeTo.DBValue)

        '金額区分（指定）
        wk.InputKariKashiKbn = "0"
        wk.InputMatchKbn = "0"
        wk.InputKbn = String.Empty

        '消費税金額区分（指定）
        wk.ZeiritsuKariKashiKbn = "0"
        wk.ZeiritsuMatchKbn = "0"
        wk.ZeiritsuKbn = String.Empty

        '課税取引コード（指定）
        wk.KazeiKariKashiKbn = "0"
        wk.KazeiMatchKbn = "0"
        wk.KazeiKbnFrom = -1
        wk.KazeiKbnTo = -1

        '請求コード（指定）
        wk.SeikyuKariKashiKbn = "0"
        wk.SeikyuMatchKbn = "0"
        wk.SeikyuKbn = String.Empty

        '0のみ指定
        wk.ZeikomiSanmanKbn = 0

        '確認マーク内部ID（指定）
        wk.KakuninMarkNaibuID = 0

        '付箋色（指定）
        wk.FusenColorKbn = String.Empty
        wk.FusenText = String.Empty

        '内部取引区分（指定）
        wk.NaibuTorihikiKbn = "0"

        '削除区分（指定）
        wk.DeleteKbn = "0"

        '基本情報でソートしない場合に入力順でソートする
        wk.SortNumberKbn = "0"

        '条件付仕訳検索区分
        wk.SearchJyokenKbn = False

        ' The returned object is used once, as the condition for the single search in the confirm
        ' handler.
        Return wk
    End Function

End Class
