' Shows and edits the option flags of the first financial basic info row, which is held by the
' parent frmZaiMsBasicInfoInput wizard form. The Load handler copies shared data from the parent
' into fields: the basic info and account subject tables, two account-element strings, the option
' license array and the system kind. It then sets up the electronic ledger group. PageAfterSelect
' copies the row's flags into radio pairs and enables groups by license and system kind, and
' GetData writes them back through PageBeforeSelect and PageSave. While controls are being filled,
' isErrCheck is cleared so the project-cost handler skips ProjectKanriShiyoCheck. Load must run
' before PageAfterSelect and the handlers, because they read the fields it sets.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library
Imports IG = Infragistics.Win
Imports IGEM = Infragistics.Win.EditorWithMask
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiBasicInfoData

''' <summary>
''' 機能設定（オプション設定）画面
''' </summary>
''' <remarks></remarks>
Public Class frmZaiMsBasicOptionSettei
    Inherits TreePageBase2

#Region " フィールド定数 "

    ''' <summary>財務基本情報</summary>
    Private basicInfo As ZaiBasicInfoData

    ''' <summary>勘定科目</summary>
    Private kanjoKamoku As ZaiKanjoKamokuData

    ''' <summary>ユーザコンテキスト</summary>
    Private userContext As Framework.Data.UserContextData

    ''' <summary>
    '''製品、造形品
    ''' </summary>
    Private rangeSeizogenka As String

    ''' <summary>
    '''未成工事支出金
    ''' </summary>
    Private miseiKojiShisyutsukin As String

    ''' <summary>
    '''エラーチェック
    ''' </summary>
    Private isErrCheck As Boolean = True

    ''' <summary>
    ''' オプション契約
    ''' </summary>
    Private licenseInfo() As Integer

    ''' <summary>
    ''' 財務システム区分
    ''' </summary>
    Private isZaimu As Framework.Data.FwkConst.ZaiSystemKbn
#End Region


#Region " コンストラクタ "

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
	Public Sub New()
		MyBase.New()

		'この呼び出しは、Windows フォーム デザイナで必要です。
		InitializeComponent()

	End Sub

#End Region

#Region " FormLoadイベント "

    ''' <summary>
    ''' FormLoadイベント
    ''' </summary>
    ''' <param name="sender">Sender</param>
    ''' <param name="e">イベント情報</param>
    ''' <remarks></remarks>
    Private Sub frmZaiMsBasicShiwakeInputMonth_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' Every field comes from the parent form's UserContext or ResultData. If the page is
            ' not hosted in frmZaiMsBasicInfoInput, the cast or member access throws and the catch
            ' below handles it. DenshiChoboShiyoKbnSettei runs last because it reads userContext,
            ' isZaimu and the basic info row loaded here.
            userContext = CType(Me.ParentForm, frmZaiMsBasicInfoInput).UserContext

            ' 財務基本情報データクラスを取得
            basicInfo = CType(ParentForm, frmZaiMsBasicInfoInput).ResultData.ZaiBasicInfoData

            '勘定科目マスタ
            kanjoKamoku = CType(Me.ParentForm, frmZaiMsBasicInfoInput).ResultData.ZaiKanjoKamokuData

            '設定仕掛品範囲
            rangeSeizogenka = CType(Me.ParentForm, frmZaiMsBasicInfoInput).ResultData.RangeSeizogenka

            '未成工事支出金
            miseiKojiShisyutsukin = CType(Me.ParentForm, frmZaiMsBasicInfoInput).ResultData.MiseiKojiShisyutsukin

            'オプション契約取得
            licenseInfo = ZaiFwUIUtil.GetOptionLicense(userContext, Nothing)

            '財務システム区分を取得
            isZaimu = AccessController.Instance.isZaimu(userContext)

            'データ取得
            DenshiChoboShiyoKbnSettei()

        Catch ex As Exception
            ' A failure anywhere in loading only shows a message, so fields set before the failing
            ' step keep their values and later fields stay Nothing.
            UIUtil.ShowErrorMessage(" データを取得し、コントロールへセットを行う処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

#End Region

#Region " 確定ボタン押下イベント "

    ''' --------------------------------------------------
    ''' <summary>
    '''     確定ボタン押下イベントです。（カレント画面を閉じる処理）</summary>
    ''' <remarks>
    ''' </remarks>
    ''' <hisotry>
    ''' </hisotry>
    ''' --------------------------------------------------
    Private Sub btnAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        Try
            Dim frm As frmZaiMsBasicInfoInput = CType(Me.ParentForm, frmZaiMsBasicInfoInput)

            ' The confirm button acts as "next" on every page except the last, where it closes the
            ' whole parent input form instead.
            If Me.IsLastPage Then
                frm.Close()
                Return
            Else
                Me.MoveNext()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region " PageAfterSelectイベント "
    ''' --------------------------------------------------
    ''' <summary>
    '''     PageAfterSelectイベントです。</summary>
    ''' <remarks>
    ''' </remarks>
    ''' <hisotry>
    ''' </hisotry>
    ''' --------------------------------------------------
    Protected Overrides Sub PageAfterSelect()

        ' With no basic info row, no control is filled, but the past-year lock below still runs.
        If basicInfo.M_ZaiBasicInfo.Count = 0 Then
            '何もしない
        Else
            'エラーチェック
            isErrCheck = False
            '財務基本情報
            Dim dr As ZaiBasicInfoData.M_ZaiBasicInfoRow = basicInfo.M_ZaiBasicInfo(0)
            '部門別管理の使用
            If dr.BumonKanriShiyoKbn Then
                ' Each option is a pair of radio buttons, and only the one matching the row's
                ' Boolean is checked.
                optBumonKanriShiyoKbn1.Checked = True
            Else
                optBumonKanriShiyoKbn0.Checked = True
            End If
            'CF使用区分
            If dr.CFShiyoKbn Then
                optCFShiyoKbn1.Checked = True
            Else
                optCFShiyoKbn0.Checked = True
            End If
            'プロジェクト原価管理の使用
            If licenseInfo(1) = FwkConst.OptionLicenceKbn.Contract AndAlso _
                                                    isZaimu <> FwkConst.ZaiSystemKbn.Zaimuc AndAlso _
                                                    isZaimu <> FwkConst.ZaiSystemKbn.Zaimue AndAlso _
                                                    isZaimu <> FwkConst.ZaiSystemKbn.Zaimuf AndAlso _
                                                     dr.KamokuTaikeiID <> 2 AndAlso _
                                                     dr.KamokuTaikeiID <> 3 Then
                ' Both branches load the same stored flag, and only the group's Enabled differs.
                ' The group is editable only when licenseInfo(1) is Contract, the system kind is
                ' none of Zaimuc, Zaimue or Zaimuf, and KamokuTaikeiID is neither 2 nor 3. Setting
                ' Checked here raises optPjGenkaKanriShiyoKbnKbn_CheckedChanged, but because
                ' isErrCheck is False, that handler enables the calculation panel without running
                ' ProjectKanriShiyoCheck.
                optPjGenkaKanriShiyoKbnKbn1.Checked = dr.ProjectKanriShiyoKbn
                gpbPjGenkaKanriShiyoKbn.Enabled = True
            Else
                optPjGenkaKanriShiyoKbnKbn1.Checked = dr.ProjectKanriShiyoKbn
                gpbPjGenkaKanriShiyoKbn.Enabled = False
            End If
            'プロジェクト原価計算の計算方法
            If dr.ProjectCalcHoho Then
                optPjGenkaCalcHohoKbn1.Checked = True
            Else
                optPjGenkaCalcHohoKbn0.Checked = True
            End If

            'スマート・インプットの使用


            Dim logicGW As New FwkHirobaLogicGW()
            ' ログイン設定を取得
            Dim hirobaContext As HirobaLoginData = logicGW.GetLoginSetting(userContext, userContext.User.UserID)

            ' The smart input option stays editable when it is already on, or when the login
            ' settings carry a user ID that is still non-blank after RemoveSpace. Otherwise it is
            ' locked with option 0 checked, so GetData will then store False.
            If dr.FintechShiyoKbn OrElse Framework.Library.Strings.RemoveSpace(hirobaContext.HirobaUserID) <> "" Then
                gpbFintechShiyoKbn.Enabled = True
                optFintechShiyoKbn0.Checked = Not dr.FintechShiyoKbn
                optFintechShiyoKbn1.Checked = dr.FintechShiyoKbn
            Else
                gpbFintechShiyoKbn.Enabled = False
                optFintechShiyoKbn0.Checked = True
            End If

            'エラーチェック
            isErrCheck = True

            '電子帳簿保存法の使用
            If dr.DenshiChoboShiyoKbn Then
                ' Checking either button raises optDenshiChoboShiyoKbn_CheckedChanged, which
                ' enables or disables the history period label and combo to match. This runs after
                ' isErrCheck is restored, which does not affect that handler.
                optDenshiChoboShiyoKbn1.Checked = True
            Else
                optDenshiChoboShiyoKbn0.Checked = True
            End If
            UIUtil.SetValue(cboHistoryNonOutputPeriod, dr.NHistoryNonOutputPeriodKbn, 7)
        End If
        ' Runs on every page selection. It passes the confirm button's name to
        ' ZaiFwUIUtil.SetPastNoEdit in a one-item list.
        If CType(ParentForm, frmZaiMsBasicInfoInput).IsPastNoEdit Then
            ZaiFwUIUtil.SetPastNoEdit(Me, New List(Of String)({btnAffirmation.Name}))
        End If
    End Sub

#End Region

#Region " プロジェクト原価管理使用区分変更イベント"
    ''' --------------------------------------------------
    ''' <summary>
    '''     プロジェクト原価管理使用区分変更イベントです。</summary>
    ''' <remarks>
    ''' </remarks>
    ''' <hisotry>
    ''' </hisotry>
    ''' --------------------------------------------------
    Private Sub optPjGenkaKanriShiyoKbnKbn_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optPjGenkaKanriShiyoKbnKbn1.CheckedChanged, optPjGenkaKanriShiyoKbnKbn0.CheckedChanged
        ' Both buttons share this handler, so one switch raises it twice. The event for the button
        ' that becomes unchecked disables the panel first, then the checked button's event
        ' decides. Choosing Kbn1 keeps the calculation panel disabled when ProjectKanriShiyoCheck
        ' finds a blocking rule, and that check has already shown a message and focused Kbn0.
        If Me.optPjGenkaKanriShiyoKbnKbn1.Checked Then
            If isErrCheck Then
                If ProjectKanriShiyoCheck() Then
                    Me.pnlPjGenkaCalcHohoKbn.Enabled = False
                Else
                    Me.pnlPjGenkaCalcHohoKbn.Enabled = True
                End If
            Else
                Me.pnlPjGenkaCalcHohoKbn.Enabled = True
            End If
        Else
            Me.pnlPjGenkaCalcHohoKbn.Enabled = False
        End If


    End Sub
#End Region

#Region " 電子帳簿保存法の使用区分変更イベント"
    ''' --------------------------------------------------
    ''' <summary>
    '''     電子帳簿保存法の使用区分変更イベントです。</summary>
    ''' <remarks>
    ''' </remarks>
    ''' <hisotry>
    ''' </hisotry>
    ''' --------------------------------------------------
    Private Sub optDenshiChoboShiyoKbn_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optDenshiChoboShiyoKbn0.CheckedChanged, optDenshiChoboShiyoKbn1.CheckedChanged
        Try
            ' Ignores the event from the button that was just unchecked, so the label and combo
            ' are updated once per switch.
            If Not CType(sender, JalnorexRadioButton).Checked Then Return

            If optDenshiChoboShiyoKbn1.Checked Then
                lblHistoryNonOutputPeriod.Enabled = True
                cboHistoryNonOutputPeriod.Enabled = True
            Else
                lblHistoryNonOutputPeriod.Enabled = False
                cboHistoryNonOutputPeriod.Enabled = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("電子帳簿保存法の使用区分変更時処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try


    End Sub
#End Region

#Region " PageBeforeSelectイベント "

    ''' --------------------------------------------------
    ''' <summary>
    '''     PageBeforeSelectイベントです。</summary>
    ''' <returns>ページ遷移の可否</returns>
    ''' <remarks>
    ''' </remarks>
    ''' <hisotry>
    ''' </hisotry>
    ''' --------------------------------------------------
    Protected Overrides Function PageBeforeSelect() As Boolean

        Try
            ' Saves the controls into the row before the page changes. An exception is shown as a
            ' message instead of being passed to the caller.
            Me.PageSave()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Function

#End Region

#Region " PageSaveイベント "

    ''' --------------------------------------------------
    ''' <summary>
    '''     PageSaveイベントです。</summary>
    ''' <returns>ページ遷移の可否</returns>
    ''' <remarks>
    ''' </remarks>
    ''' <hisotry>
    ''' </hisotry>
    ''' --------------------------------------------------
    Protected Overrides Function PageSave() As Boolean
        ' Delegates to GetData, which writes straight into the parent's shared ResultData row.
        GetData()
    End Function

#End Region

#Region " データ取得 "

    ''' --------------------------------------------------
    ''' <summary>
    '''     画面 → データクラスへのセット処理 ／ データクラスへ保存します。</summary>
    ''' <remarks>
    ''' </remarks>
    ''' <hisotry>
    ''' </hisotry>
    ''' --------------------------------------------------
    Friend Sub GetData()
        ' 財務基本情報行
        Dim dr As ZaiBasicInfoData.M_ZaiBasicInfoRow = CType(ParentForm, frmZaiMsBasicInfoInput).ResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0)

        '部門別管理の使用
        If optBumonKanriShiyoKbn0.Checked Then
            ' When neither radio is checked, the row keeps its current value. The CF pair below
            ' follows the same rule.
            dr.BumonKanriShiyoKbn = False
        ElseIf optBumonKanriShiyoKbn1.Checked Then
            dr.BumonKanriShiyoKbn = True
        End If

        'CF使用区分
        If optCFShiyoKbn0.Checked Then
            dr.CFShiyoKbn = False
        ElseIf optCFShiyoKbn1.Checked Then
            dr.CFShiyoKbn = True
        End If

        'プロジェクト原価管理の使用
        If optPjGenkaKanriShiyoKbnKbn0.Checked Then
            ' Unlike the pairs above, any state other than Kbn0 checked stores True, even when
            ' neither button is checked. The calculation-method pair below works the same way.
            dr.ProjectKanriShiyoKbn = False
        Else
            dr.ProjectKanriShiyoKbn = True
        End If

        'プロジェクト原価計算の計算方法
        If optPjGenkaCalcHohoKbn0.Checked Then
            dr.ProjectCalcHoho = False
        Else
            dr.ProjectCalcHoho = True
        End If

        'スマート・インプットの使用
        dr.FintechShiyoKbn = optFintechShiyoKbn1.Checked

        '電子帳簿保存法の使用
        If optDenshiChoboShiyoKbn1.Checked Then
            ' Only Kbn1 turns the flag on. The period combo value below is stored whether or not
            ' the flag is on.
            dr.DenshiChoboShiyoKbn = True
        Else
            dr.DenshiChoboShiyoKbn = False
        End If

        '訂正削除の履歴を残さない期間
        dr.NHistoryNonOutputPeriodKbn = UIUtil.GetValue(cboHistoryNonOutputPeriod)
    End Sub
#End Region

#Region "プロジェクト原価管理使用区分のチェックメソッド"
    ''' --------------------------------------------------
    ''' <summary>
    ''' プロジェクト原価管理使用区分のチェックメソッド</summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    ''' --------------------------------------------------
    Friend Function ProjectKanriShiyoCheck() As Boolean
        ' This is the first of three rules that block project cost management. Each rule shows a
        ' message by key, moves focus to the "not used" button and returns True. True means
        ' "blocked", and the caller disables the calculation panel.
        If basicInfo.M_ZaiBasicInfo(0).DirectDebitKbn = "2" Then
            'エラーメッセージ
            UIUtil.ShowMessage(userContext, "Zai_Err_SelectNenIkkatsuFurikae", "", "", "", "", "", "")
            optPjGenkaKanriShiyoKbnKbn0.Focus()
            Return True
        End If
        Dim arrRows() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        ' The second rule looks for account rows with ShiyoKbn 1 whose YosoKbn starts with
        ' rangeSeizogenka, because the filter appends % for a prefix LIKE match.
        arrRows = CType(kanjoKamoku.M_ZaiKanjoKamoku.Select("ShiyoKbn = 1" _
                        & "AND YosoKbn like '" & rangeSeizogenka & "%'"), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        ' If no such account is in use, project cost management is refused with
        ' Zai_Err_UnUsedSeizo.
        If arrRows.Length = 0 Then
            'エラーメッセージ
            UIUtil.ShowMessage(userContext, "Zai_Err_UnUsedSeizo", "", "", "", "", "", "")
            optPjGenkaKanriShiyoKbnKbn0.Focus()
            Return True
        End If
        Dim rowsProjectKanriKamoku() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        ' The third rule looks for rows with HojoShiyoKbn 1 whose YosoKbn either starts with
        ' rangeSeizogenka or equals miseiKojiShisyutsukin. That value is concatenated into the
        ' filter without quotes.
        rowsProjectKanriKamoku = CType(kanjoKamoku.M_ZaiKanjoKamoku.Select("HojoShiyoKbn = 1" _
                        & "AND (YosoKbn like '" & rangeSeizogenka & "%' OR YosoKbn = " & miseiKojiShisyutsukin & ")"), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())

        ' Even one matching row blocks the setting.
        If rowsProjectKanriKamoku.Length >= 1 Then
            UIUtil.ShowMessage(userContext, "Zai_Err_UsedHojoKamoku", "", "", "", "", "", "")
            optPjGenkaKanriShiyoKbnKbn0.Focus()
            Return True
        End If
        ' All three rules passed, so the caller leaves the calculation panel enabled.
        Return False
    End Function
#End Region

#Region "電子帳簿保存法の使用設定"
    ''' --------------------------------------------------
    ''' <summary>
    '''     電子帳簿保存法の使用設定です。</summary>
    ''' <remarks>
    ''' </remarks>
    ''' <hisotry>
    ''' </hisotry>
    ''' --------------------------------------------------
    Private Sub DenshiChoboShiyoKbnSettei()
        ' 電子帳簿のライセンス契約有無の取得
        Dim corporateLicense = ZaiFwUIUtil.GetCmmOptionLicense(userContext, "VerR04")

        ' The ledger group is shown and enabled only under the "VerR04" common option license at
        ' Contract status, and only when the system kind is not Zaimue.
        If corporateLicense = Framework.Data.FwkConst.OptionLicenceKbn.Contract AndAlso
            isZaimu <> Framework.Data.FwkConst.ZaiSystemKbn.Zaimue Then
            gpbDenshiChoboShiyoKbn.Enabled = True
            gpbDenshiChoboShiyoKbn.Visible = True
        Else
            gpbDenshiChoboShiyoKbn.Enabled = False
            gpbDenshiChoboShiyoKbn.Visible = False
        End If

        ' A row that already has the flag on makes the group visible even without the license,
        ' although it stays disabled in that case. When the flag is off, the period label and
        ' combo start disabled.
        If basicInfo.M_ZaiBasicInfo(0).DenshiChoboShiyoKbn Then
            gpbDenshiChoboShiyoKbn.Visible = True
        Else
            cboHistoryNonOutputPeriod.Enabled = False
            lblHistoryNonOutputPeriod.Enabled = False
        End If

        ' When ResultData reports IsDenshiChoboAvailable, the notice label is hidden and the group
        ' is cut down to the label's top edge. Otherwise, if the flag is off, both inner panels
        ' are disabled.
        If (CType(ParentForm, frmZaiMsBasicInfoInput).ResultData.IsDenshiChoboAvailable) Then
            lblDenshiChoboShiyoKbn.Visible = False
            gpbDenshiChoboShiyoKbn.Height = lblDenshiChoboShiyoKbn.Top
        ElseIf Not basicInfo.M_ZaiBasicInfo(0).DenshiChoboShiyoKbn Then
            pnlDenshiChoboShiyoKbn.Enabled = False
            pnlHistoryNonOutputPeriod.Enabled = False
        End If

        ' For a past fiscal year the whole group is disabled, and this overrides every earlier
        ' Enabled setting.
        If userContext.IsKanendo Then
            gpbDenshiChoboShiyoKbn.Enabled = False
        End If

    End Sub
#End Region

End Class
