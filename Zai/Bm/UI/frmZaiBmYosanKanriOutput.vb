' Collects the conditions for the budget control report, checks them, recalculates department
' allocation amounts and builds the report data, then opens the report output screen. Basic info
' is loaded once at load time into m_BasicInfoData, which the F9 handler reads again later. The
' radio-button handlers keep the month editors' KiKbn and the department editors' filters in step
' with the chosen options. The Enter and Leave handlers turn the SF2/SF3 guide keys on and off. F9
' runs its steps in a fixed order: Validate, then IsValidInputData, then the optional project
' calculation, then building the ZaiBmYosanKanriShijiData, then SetBumonHaifugaku, then one of two
' report-data gateways chosen by paper kind, and finally ReportStartCallingAuto.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Bm.Data

''' <summary>
''' 帳票出力画面クラス
''' </summary>
''' <remarks></remarks>
Public Class frmZaiBmYosanKanriOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

#Region "■ 定数定義 "
    ''' <summary>
    ''' Title and text for the progress display shown only while SetBumonHaifugaku runs in the F9
    ''' handler. A plain ShowProgress call replaces it while the report data is created.
    ''' </summary>
    Private Const HaifugakuTitle As String = "処理中....."
    Private Const HaifugakuMessage As String = "配賦計算処理中です。" & vbCrLf _
                                              & "しばらくお待ちください。"

    '決算含む
    Private Const KessanFukumu = "1"
    ''' <summary>
    ''' The F9 handler passes one of these strings to SetBumonHaifugaku as KessanShiwake. It sends
    ''' "1" when optKessanShiwake0 is checked and "0" otherwise. The same choice also sets
    ''' wData.KessanShiwakeKbn to True or False.
    ''' </summary>
    Private Const KessanFukumanai = "0"
#End Region

#Region "モジュール変数宣言"
    ''' <summary>
    ''' Filled in MyLoad. Only row 0 of M_ZaiBasicInfo is read: for the industry-type check at load,
    ''' and for ProjectKanriShiyoKbn when F9 is pressed.
    ''' </summary>
    Private m_BasicInfoData As ZaiBasicInfoData
#End Region

#Region "コンストラクタ・問題点④対応"
    ''' <summary>コンストラクタ</summary>
    ''' <remarks></remarks>
    Public Sub New()
        Me.InitializeComponent()

    End Sub

#End Region

#Region "Form_Load"
    ''' <summary>フォームロード</summary>
    ''' <remarks> </remarks>
    Private Sub MyLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim LogicGw As Zai.Fw.UI.ServiceGateway.ZaiFwBasicInfoLogicGW
        Try
            '基本情報テーブルの取得
            LogicGw = New Zai.Fw.UI.ServiceGateway.ZaiFwBasicInfoLogicGW
            ' The result is kept in the field because the F9 handler needs the same basic info
            ' later and does not load it again.
            m_BasicInfoData = LogicGw.GetBasicInfoData(Me.UserContext)

            Dim wBasicInfo As ZaiBasicInfoData.M_ZaiBasicInfoRow

            ' Only the first row is used. An empty table throws here, and the Catch below reports
            ' that and closes the screen.
            wBasicInfo = m_BasicInfoData.M_ZaiBasicInfo(0)

            'サブシステムが共通賄建家もしくは、共通賄建家雇人の場合使用不可にする
            If Zai.Fw2.UI.ZaiFw2BasicInfoUtility.IsMatchGyoshu(wBasicInfo, _
                New Zai.Fw2.UI.ZaiFw2BasicInfoUtility.GyoshuType() { _
                                                       Zai.Fw2.UI.ZaiFw2BasicInfoUtility.GyoshuType.KyotsuShokudoShingi _
                                                       , Zai.Fw2.UI.ZaiFw2BasicInfoUtility.GyoshuType.KyotsuShokudoKoyoShingi _
                                                   }) = True Then
                ' When the basic info matches either listed GyoshuType, the paper-kind panel is
                ' disabled. The user then cannot switch between blank-paper and form output, and
                ' whichever option is checked stays in effect.
                pnlPaperKbn.Enabled = False
            End If

        Catch ex As Exception
            ' Any failure while loading shows the message and closes the screen, because F9
            ' depends on m_BasicInfoData being loaded here.
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex)

            Me.CloseMe()
        End Try

    End Sub
#End Region

#Region "出力区分が変わった時"

    '-------------------------------------------------------------------------------
    ' 出力区分が変わった時に期首・期末区分を設定する
    '-------------------------------------------------------------------------------
    Private Sub optOutputKbn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optOutputKbn0.CheckedChanged, optOutputKbn1.CheckedChanged
        Try

            ' Both buttons share this handler, and CheckedChanged also fires for the button being
            ' unchecked. The early exit makes each switch take effect only once, through the newly
            ' checked button.
            Dim wOptKubun As JalnorexRadioButton = DirectCast(sender, JalnorexRadioButton)

            'チェックされていなければ戻る
            If wOptKubun.Checked = False Then
                Exit Sub
            End If

            ' The sender is identified by Name. optOutputKbn0 sets both month editors to Kiou and
            ' optOutputKbn1 sets both to Kimatsu. IsValidInputData and the F9 handler derive their
            ' KiKbn from these same radios, so the editors and the value sent to the server agree.
            If wOptKubun.Name.Equals(optOutputKbn0.Name) Then
                '当期の場合

                uclFromOutputMonth.KiKbn = ZaiFwConst.KiKbn.Kiou '期首
                uclToOutputMonth.KiKbn = ZaiFwConst.KiKbn.Kiou   '期首

            ElseIf wOptKubun.Name.Equals(optOutputKbn1.Name) Then
                '翌期の場合

                uclFromOutputMonth.KiKbn = ZaiFwConst.KiKbn.Kimatsu '期末
                uclToOutputMonth.KiKbn = ZaiFwConst.KiKbn.Kimatsu   '期末

            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage("出力区分が切り替わった時に例外が発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "仕訳月(自)関連イベント"

    ''' <summary>
    ''' 仕訳月(自)にフォーカスが移った時、Fkey制御を行う
    ''' </summary>
    Private Sub uclFromOutputMonth_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles uclFromOutputMonth.Enter
        ' Entering any month or department editor shows and enables the SF2/SF3 guide keys, and
        ' leaving it hides them again. SF2 and SF3 therefore only act while one of these editors
        ' has focus.
        Try
            '案内を選択可能にする
            EnabledFunction_Guide()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)にフォーカスが移った時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 仕訳月(自)からフォーカスが外れる時、Fキー制御を行う
    ''' </summary>
    Private Sub uclFromOutputMonth_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles uclFromOutputMonth.Leave
        ' Disables SF2/SF3 on leaving, so the guide keys do not stay enabled once focus has moved
        ' off the month editors and department code editors.
        Try
            '案内を選択不可にする
            DisabledFunction_Guide()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)からフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 仕訳月(自)のガイド選択後に呼ばれる
    ''' </summary>
    Private Sub uclFromOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclFromOutputMonth.GuideSelected
        Try
            ' After a guide pick, focus moves on as a key press would. The arguments mean forward,
            ' tab stops only, nested controls included, wrap at the end.
            Me.SelectNextControl(uclFromOutputMonth, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月（自）でポップアップガイドを選択した時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "仕訳月(至)関連イベント"

    ''' <summary>
    ''' 仕訳月(至)にフォーカスが移った時、Fkey制御を行う
    ''' </summary>
    Private Sub uclToOutputMonth_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles uclToOutputMonth.Enter

        Try
            '案内を選択可能にする
            EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)にフォーカスが移った時に例外が発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' 仕訳月(至)からフォーカスが外れる時、Fキー制御を行う
    ''' </summary>
    Private Sub uclToOutputMonth_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles uclToOutputMonth.Leave
        Try
            '案内を選択不可にする
            DisabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)からフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 仕訳月(至)からキー押下時に呼ばれる
    ''' </summary>
    Private Sub uclToOutputMonth_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToOutputMonth.KeyExit
        Try
            ' ガイド遷移のキーの場合、仕訳月(至)が空の場合、
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter _
               AndAlso uclToOutputMonth.DBValue Is DBNull.Value Then

                ' Pressing Enter on an empty to-month copies the from-month, so a one-month range
                ' needs only one entry. Other keys, or a to-month that already has a value, leave
                ' it unchanged.
                uclToOutputMonth.DBValue = uclFromOutputMonth.DBValue

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月（至）からキー押下でフォーカスが外れる時に例外が発生しました。", ex)

        End Try

    End Sub

    ''' <summary>
    ''' 仕訳月(至)のガイド選択後に呼ばれる
    ''' </summary>
    Private Sub uclToOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclToOutputMonth.GuideSelected

        Try
            ' Moves to the next control once a month has been picked from the guide, so the pick
            ' ends the entry in this field.
            Me.SelectNextControl(uclToOutputMonth, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月（至）でポップアップガイドを選択した時に例外が発生しました。", ex)

        End Try

    End Sub

#End Region

#Region "用紙の種類が変わった時"
    '-------------------------------------------------------------------------------
    ' 用紙の種類が変わった時に出力の種類を設定する
    '-------------------------------------------------------------------------------
    Private Sub optPaperKbn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optPaperKbn0.CheckedChanged, optPaperKbn1.CheckedChanged
        Dim wOptKubun As JalnorexRadioButton

        Try
            ' Uses the same Checked = False early exit as the output-kind handler, so only the
            ' newly checked paper option is acted on.
            wOptKubun = DirectCast(sender, JalnorexRadioButton)

            'チェックされていなければ戻る
            If wOptKubun.Checked = False Then
                Exit Sub
            End If

            ' Blank paper (optPaperKbn0) loads report list "BmYosanKanri" and shows the
            ' output-unit panel. Form paper (optPaperKbn1) loads "BmYosanKanriForm" and hides that
            ' panel. F9 makes the same split on optPaperKbn0 when it chooses the data gateway.
            If wOptKubun.Name.Equals(optPaperKbn0.Name) Then
                '白紙の場合
                GetReportList(New String() {"BmYosanKanri"})

                pnlOutputTanni.Visible = True
            ElseIf wOptKubun.Name.Equals(optPaperKbn1.Name) Then
                'フォームの場合
                GetReportList(New String() {"BmYosanKanriForm"})

                ' The panel is only hidden; F9 still reads optOutputTanni0 to set TanniKbn when
                ' form paper is chosen.
                pnlOutputTanni.Visible = False
            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage("用紙の種類が切り替わった時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "部門範囲選択が変わった時"
    '-------------------------------------------------------------------------------
    ' 部門範囲選択が変わった時に部門範囲選択を設定する
    '-------------------------------------------------------------------------------
    Private Sub optBumonHanniSelect_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optBumonHanniSelect0.CheckedChanged, optBumonHanniSelect1.CheckedChanged
        Try
            Dim wOptKubun As JalnorexRadioButton

            wOptKubun = DirectCast(sender, JalnorexRadioButton)

            'チェックされていなければ戻る
            If wOptKubun.Checked = False Then
                Exit Sub
            End If
            '部門範囲選択が部門の場合
            If wOptKubun.Name.Equals(optBumonHanniSelect0.Name) Then
                ' For range kind 0, both editors accept Hassei departments and get BumonLevel -1.
                ' For range kind 1, both accept only IsNinniShukeisaki departments and get
                ' BumonLevel 1. From and to always get identical settings. Codes already typed
                ' stay in place; IsValidInputData checks them through GetBumonNaibuID when F9 is
                ' pressed.
                uclFromBumonCode.IsHasseiBumon = True
                uclFromBumonCode.IsKyotsuhiBumon = False
                uclFromBumonCode.IsNinniShukeisaki = False
                uclFromBumonCode.BumonLevel = -1

                uclToBumonCode.IsHasseiBumon = True
                uclToBumonCode.IsKyotsuhiBumon = False
                uclToBumonCode.IsNinniShukeisaki = False
                uclToBumonCode.BumonLevel = -1
            ElseIf wOptKubun.Name.Equals(optBumonHanniSelect1.Name) Then
                '任意集計先の場合
                uclFromBumonCode.IsHasseiBumon = False
                uclFromBumonCode.IsKyotsuhiBumon = False
                uclFromBumonCode.IsNinniShukeisaki = True
                uclFromBumonCode.BumonLevel = 1

                uclToBumonCode.IsHasseiBumon = False
                uclToBumonCode.IsKyotsuhiBumon = False
                uclToBumonCode.IsNinniShukeisaki = True
                uclToBumonCode.BumonLevel = 1
            End If
        Catch ex As Exception

            UIUtil.ShowErrorMessage("部門範囲選択が切り替わった時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "部門コード(自)関連イベント"

    ''' <summary>
    ''' 部門コード(自)にフォーカスが移った時、ガイド制御を行う
    ''' </summary>
    Private Sub uclFromBumonCode_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles uclFromBumonCode.Enter
        Try
            '案内を選択可能にする
            EnabledFunction_Guide()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（自）にフォーカスする時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 部門コード（自）のバリデートが完了した時、部門名テキストに部門名称を表示する
    ''' </summary>
    Private Sub uclFromBumonCode_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles uclFromBumonCode.Validated
        Try
            ' The department name is looked up only when the code changed since the last lookup.
            ' Resetting Modified afterwards stops repeated lookups on later validations. Exit Try
            ' and Return both simply leave the method.
            If uclFromBumonCode.Modified = False Then
                Exit Try
            End If

            txtFromBumonName.Text = uclFromBumonCode.GetBumonName()
            uclFromBumonCode.Modified = False
            Return
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（自）が確定した後に例外が発生しました。", ex)

        End Try
    End Sub

    ''' <summary>
    ''' 部門コード（自）からキー押下時に呼ばれる
    ''' </summary>
    Private Sub uclFromBumonCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclFromBumonCode.KeyExit
        ' Pressing Enter on an empty from-code clears the to-code and its name. Focus then jumps
        ' to the control after the to-code editor, skipping it, so the department range is left
        ' fully open.
        Try
            ' ガイド遷移のキーの場合、ID（自)が空の場合、
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter _
               AndAlso uclFromBumonCode.Text.Equals(String.Empty) Then

                '部門コード(至)をクリア
                uclToBumonCode.DBValue = DBNull.Value
                txtToBumonName.Text = String.Empty
                '次にフォーカスを移送
                Me.SelectNextControl(uclToBumonCode, True, True, True, True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（自）からキー押下でフォーカスが外れる時に例外が発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' 部門コード（自）のフォーカスが外れた時、Fキー制御を行う
    ''' </summary>
    Private Sub uclFromBumonCode_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles uclFromBumonCode.Leave
        Try
            '案内を選択不可にする
            DisabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（自）からフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 部門コード（自）のガイド選択後に呼ばれる
    ''' </summary>
    Private Sub uclFromBumonCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclFromBumonCode.GuideSelected
        Try
            ' The name is filled directly from the picked code here, then focus moves to the next
            ' control.
            txtFromBumonName.Text = uclFromBumonCode.GetBumonName()
            Me.SelectNextControl(uclFromBumonCode, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（自）でポップアップガイドを選択した時に例外が発生しました。", ex)

        End Try
    End Sub
#End Region

#Region "部門コード(至)関連イベント"

    ''' <summary>
    ''' 部門コード(至)にフォーカスが移った時、ガイド制御を行う
    ''' </summary>
    Private Sub uclToBumonCode_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles uclToBumonCode.Enter
        Try
            '案内を選択可能にする
            EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（至）にフォーカスする時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 部門コード（至）のバリデートが完了した時、部門名テキストに部門名称を表示する
    ''' </summary>
    Private Sub uclToBumonCode_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles uclToBumonCode.Validated
        Try
            If uclToBumonCode.Modified = False Then
                Exit Try
            End If
            ' Same as the from-side handler: the name is refreshed only when Modified is set, and
            ' the flag is cleared again.
            txtToBumonName.Text = uclToBumonCode.GetBumonName()
            uclToBumonCode.Modified = False
            Return
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（至）が確定した後に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 部門コード（至）からキー押下時に呼ばれる
    ''' </summary>
    Private Sub uclToBumonCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToBumonCode.KeyExit
        ' Pressing Enter on an empty to-code copies the from-code and its displayed name, making a
        ' one-department range. If the from-code is also empty, both stay empty and the range is
        ' open.
        Try
            ' ガイド遷移のキーの場合、ID（至)が空の場合、
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter _
               AndAlso uclToBumonCode.Text.Equals(String.Empty) Then

                '部門コード(至)に値を設定
                uclToBumonCode.DBValue = uclFromBumonCode.DBValue
                txtToBumonName.Text = txtFromBumonName.Text
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（至）からキー押下でフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 部門コード（至）のフォーカスが外れた時、Fキー制御を行う
    ''' </summary>
    Private Sub uclToBumonCode_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles uclToBumonCode.Leave
        Try
            '案内を選択不可にする
            DisabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（至）からフォーカスが外れる時に例外が発生しました。", ex)

        End Try
    End Sub

    ''' <summary>
    ''' 部門コード（至）のガイド選択後に呼ばれる
    ''' </summary>
    Private Sub uclToBumonCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclToBumonCode.GuideSelected
        Try
            ' Shows the picked department's name before focus moves on, just as the from-side
            ' guide handler does.
            txtToBumonName.Text = uclToBumonCode.GetBumonName()
            Me.SelectNextControl(uclToBumonCode, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（至）でポップアップガイドを選択した時に例外が発生しました。", ex)

        End Try
    End Sub
#End Region

#Region "Fキーイベント(F9固定)---------------------------------------------------------------------"

#Region "F9:出力開始"
    ''' <summary>F9キー押下時のイベントです。</summary>
    Private Sub uclFunction_F9KeyDown() Handles uclFunction.F9KeyDown
        Dim KessanShiwake As String
        Dim Logic As Zai.Bm.UI.ServiceGateway.ZaiBmYosanKanriOutputCreateLogicGW

        Try
            ' Does nothing while the F9 key is disabled.
            If uclFunction.F9Enabled = False Then
                Exit Try
            End If

            ' Validate runs the focused editor's Validated handler first, so department names and
            ' Modified flags are current. A failed validation stops output.
            If Me.Validate = False Then
                Return
            End If

            ' IsValidInputData has already shown its own message and moved focus by the time it
            ' returns False.
            If IsValidInputData() = False Then
                Return
            End If

            'プロジェクト管理使用区分が使用の場合のみ
            If (m_BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn = True) Then
                ' 部ファイル・課ファイルの作成・更新
                MyBase.IsProjectCalcErr(uclToOutputMonth.GetTsukisu(), _
                                        IIf(optOutputKbn1.Checked, "0", "1"))
            End If

            ' Before this, IsProjectCalcErr runs only when ProjectKanriShiyoKbn is True. It
            ' receives the to-month count and "0" when optOutputKbn1 is checked, "1" otherwise.
            ' Refresh then repaints the form before the long-running steps.
            Me.Refresh()

            '-------------------------------------------------------------------
            ' 予算管理表帳票表示データの作成
            '-------------------------------------------------------------------
            Dim wData As New ZaiBmYosanKanriShijiData

            '基本条件
            If optOutputKbn0.Checked Then
                ' KiKbn follows the output-kind radio, with the same mapping the month editors
                ' received in optOutputKbn_CheckedChanged.
                wData.KiKbn = ZaiFwConst.KiKbn.Kiou
            Else
                wData.KiKbn = ZaiFwConst.KiKbn.Kimatsu
            End If
            ' Month counts come from GetTsukisu. IsValidInputData has already ensured the from
            ' count is not greater than the to count.
            wData.TsukisuFrom = uclFromOutputMonth.GetTsukisu()
            wData.TsukisuTo = uclToOutputMonth.GetTsukisu()
            If optKessanShiwake0.Checked = True Then
                wData.KessanShiwakeKbn = True
                ' The closing-entry option is kept in two forms: a Boolean in the report
                ' conditions and a "1"/"0" string for SetBumonHaifugaku.
                KessanShiwake = KessanFukumu
            Else
                wData.KessanShiwakeKbn = False
                KessanShiwake = KessanFukumanai
            End If
            If optOutputTanni0.Checked Then
                ' TanniKbn is "0" for optOutputTanni0 and "1" otherwise. It is set even when the
                ' panel is hidden for form paper.
                wData.TanniKbn = "0"
            Else
                wData.TanniKbn = "1"
            End If

            ' 配賦額設定
            If optHaifugakuSettei0.Checked = True Then
                ' Set from optHaifugakuSettei0, like the two report-kind flags below, which are
                ' each True when their 0 option is checked.
                wData.HaifuKbn = True
            Else
                wData.HaifuKbn = False
            End If
            ' 損益計算書出力区分
            If optSonekiKeisanshoOutputKbn0.Checked = True Then
                wData.SonnekiOutputKbn = True
            Else
                wData.SonnekiOutputKbn = False
            End If
            ' 製造原価報告書出力区分
            If optSeizogenkaOutputKbn0.Checked = True Then
                ' IsValidInputData has already rejected the case where SonnekiOutputKbn and
                ' SeizoOutputKbn would both be False.
                wData.SeizoOutputKbn = True
            Else
                wData.SeizoOutputKbn = False
            End If
            '部門範囲指定
            If optBumonHanniSelect0.Checked Then
                ' "0" means the department-code range kind (optBumonHanniSelect0) and "1" the
                ' other kind, matching the editor filters set when the range option changed.
                wData.BumonHanniKbn = "0"
            Else
                wData.BumonHanniKbn = "1"

            End If
            If Not uclFromBumonCode.Text.Trim.Equals(String.Empty) Then
                ' Blank or space-only codes become String.Empty, which leaves that end of the
                ' range open. Any other text is passed as typed, untrimmed; for example " "
                ' becomes "" while "A01" stays "A01".
                wData.BumonCodeFrom = uclFromBumonCode.Text
            Else
                wData.BumonCodeFrom = String.Empty
            End If

            If Not uclToBumonCode.Text.Trim.Equals(String.Empty) Then
                wData.BumonCodeTo = uclToBumonCode.Text
            Else
                wData.BumonCodeTo = String.Empty
            End If
            '-------------------------------------------------------------------
            ' 配賦額の再計算
            '-------------------------------------------------------------------

            Me.ShowProgress(HaifugakuTitle, HaifugakuMessage)

            ' Allocation amounts are recalculated before the report data is built. The call gets
            ' KiKbn, the to-month editor's raw Value converted with CInt (not GetTsukisu), and the
            ' KessanShiwake string.
            Dim LogicGw As New Zai.Fw2.UI.ServiceGateway.ZaiFw2SetBumonHaifugakuLogicGW

            '部門配賦額設定実行
            LogicGw.SetBumonHaifugaku(Me.UserContext, _
                                                    wData.KiKbn, _
                                                    CInt(uclToOutputMonth.Value), _
                                                    KessanShiwake)
            ' Swaps the titled allocation progress for a plain progress display for report
            ' creation. The Finally block closes whichever one is still showing.
            Me.CloseProgress()
            Me.ShowProgress()

            ' Blank paper uses ZaiBmYosanKanriOutputCreateLogicGW; form paper uses
            ' ZaiBmYosanKanriFormOutputCreateLogicGW. Both receive the same wData.
            If optPaperKbn0.Checked = True Then
                '用紙の種類が白紙の時


                '-------------------------------------------------------------------
                ' 帳票生成ロジックの設定
                '-------------------------------------------------------------------

                '帳票表示データロジッククラスのインスタンス化
                Logic = New ServiceGateway.ZaiBmYosanKanriOutputCreateLogicGW
                Dim OutputData As ZaiBmYosanKanriOutputResultData

                '帳票表示データロジックの実行
                OutputData = Logic.CreateReportData(Me.UserContext, wData)

                ' Progress is closed before any message box or the report screen appears.
                Me.CloseProgress()

                'データが取得できていなかったらメッセージを表示
                '出力データがない場合
                If OutputData.OutputDataFlg = False Then
                    ' For blank paper, no data means only a message is shown and no report screen
                    ' opens.
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OutputNoData")

                Else

                    Dim ShijiInfoForm As New PrintShijiDataInfo

                    ' The edit-control key paired with the result data is what PrintShijiDataInfo
                    ' hands to ReportStartCallingAuto for display.
                    ShijiInfoForm.Add("ZaiBmYosanKanriOutputEditControl", Nothing, OutputData)

                    '帳票出力画面を開く
                    ReportStartCallingAuto(ShijiInfoForm)

                End If

                ' Releases the reference to the result data once it has been handed to the report
                ' screen or found empty.
                OutputData = Nothing

            Else
                '用紙の種類がフォームの時

                '-------------------------------------------------------------------
                ' 帳票生成ロジックの設定
                '-------------------------------------------------------------------
                Dim OutputKakunin As Boolean

                '帳票表示データロジッククラスのインスタンス化
                Dim FormLogic As New ServiceGateway.ZaiBmYosanKanriFormOutputCreateLogicGW
                Dim OutputData As ZaiBmYosanKanriFormOutputResultData

                '帳票表示データロジックの実行
                OutputData = FormLogic.CreateReportData(Me.UserContext, wData)

                Me.CloseProgress()

                '出力データがない場合
                OutputKakunin = True

                ' OutputKakunin starts as True, so form output always goes ahead when there is
                ' data. With no data the user is asked to confirm: Yes still outputs the empty
                ' form, and any other answer cancels.
                If OutputData.OutputDataFlg = False Then
                    If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_OutputNoData") = Windows.Forms.DialogResult.Yes Then
                        OutputKakunin = True
                    Else
                        OutputKakunin = False
                    End If
                End If

                If OutputKakunin Then

                    Dim ShijiInfoForm As New PrintShijiDataInfo

                    ' Same hand-off as the blank-paper branch, but keyed to the form edit control
                    ' with the form result data.
                    ShijiInfoForm.Add("ZaiBmYosanKanriFormOutputEditControl", Nothing, OutputData)
                    '帳票出力画面を開く
                    ReportStartCallingAuto(ShijiInfoForm)

                End If

                ' Releases the form result data reference after output or cancellation.
                OutputData = Nothing
            End If

        Catch ex As Exception

            ' Any exception from the checks, the gateways or report start is shown here. Finally
            ' then closes progress on every path, including the early Returns after Validate and
            ' IsValidInputData.
            UIUtil.ShowErrorMessage("F9:出力開始実行時に例外が発生しました。", ex)

        Finally
            '進捗状況を閉じる
            CloseProgress()
        End Try
    End Sub

#End Region


#Region "F12:終了"
    ''' <summary>F12キー押下時のイベントです。</summary>
    Private Sub uclFunction_F12KeyDown() Handles uclFunction.F12KeyDown
        Try
            'Fキーが押下可能ではない場合は、処理を行わない
            If uclFunction.F12Enabled = False Then
                ' F12 closes only this form when its key is enabled; SF12 closes every form.
                Exit Try
            End If

            '閉じる
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了実行時に例外が発生しました。", ex)
        End Try

    End Sub
#End Region

#Region "【機能】SF2:案内前進"
    ''' <summary>SF2キー押下時のイベントです。</summary>
    ''' <remarks>カーソルがあるコントロールが日付指定コントロールの場合、案内ダイアログ表示します</remarks>
    Private Sub uclFunction_SF2KeyDown() Handles uclFunction.SF2KeyDown
        Try

            'Fキーが押下可能ではない場合は、処理を行わない
            If uclFunction.SF2Enabled = False Then
                Exit Try
            End If

            ' SF2 pages the guide forward for a focused department or month editor. With any other
            ' control focused, nothing happens.
            If TypeOf Me.ActiveControl Is ZaiFwBumonIDTextEditor Then
                Dim ActiveTextEditor As ZaiFwBumonIDTextEditor = CType(Me.ActiveControl, ZaiFwBumonIDTextEditor)
                ActiveTextEditor.PageScroll(True)
            ElseIf TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                CType(Me.ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(True)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進実行時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "【機能】SF3:案内後退"
    ''' <summary>SF3キー押下時のイベントです。</summary>
    ''' <remarks>カーソルがあるコントロールが日付指定コントロールの場合、案内ダイアログ表示します</remarks>
    Private Sub uclBaseFunction_SF3KeyDown() Handles uclFunction.SF3KeyDown
        Try

            'Fキーが押下可能ではない場合は、処理を行わない
            If uclFunction.SF3Enabled = False Then
                Exit Try
            End If

            ' SF3 pages the guide backward, with the same two editor types and the same silent
            ' no-op for any other control.
            If TypeOf Me.ActiveControl Is ZaiFwBumonIDTextEditor Then
                Dim ActiveZaiFwBumonIDTextEditor As ZaiFwBumonIDTextEditor = CType(Me.ActiveControl, ZaiFwBumonIDTextEditor)
                ActiveZaiFwBumonIDTextEditor.PageScroll(False)
            ElseIf TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                CType(Me.ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(False)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退実行時に例外が発生しました。", ex)

        End Try
    End Sub
#End Region

#Region "SF12:全終了"
    ''' <summary>SF12キー押下時のイベントです。</summary>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclFunction.SF12KeyDown
        Try

            'Fキーが押下可能ではない場合は、処理を行わない
            If uclFunction.SF12Enabled = False Then
                Exit Try
            End If

            ' Closes all open forms through the shared FormController instance, not just this
            ' screen.
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了実行時に例外が発生しました。", ex)

        End Try
    End Sub

#End Region

#End Region

#Region " Fキー制御関連メソッド "
    ''' <summary>
    ''' 案内に関するボタンを活性化する
    ''' </summary>
    Private Sub EnabledFunction_Guide()

        ' Skips the change when uclFunction is Nothing. Otherwise SF2/SF3 get their guide labels
        ' and are enabled.
        If IsNothing(uclFunction) = False Then
            uclFunction.SF2KeyText = "案内前進"
            uclFunction.SF2Enabled = True
            uclFunction.SF3KeyText = "案内後退"
            uclFunction.SF3Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' 案内に関するボタンを非活性化する
    ''' </summary>
    Private Sub DisabledFunction_Guide()

        If IsNothing(uclFunction) = False Then

            ' Blanks the SF2/SF3 labels and disables the keys, so their handlers exit at the
            ' enabled check.
            uclFunction.SF2KeyText = String.Empty
            uclFunction.SF2Enabled = False
            uclFunction.SF3KeyText = String.Empty
            uclFunction.SF3Enabled = False

        End If
    End Sub

#End Region

#Region "帳票出力前チェック関数"

    ''' <summary>
    ''' 帳票出力前チェックを行う
    ''' </summary>
    Private Function IsValidInputData() As Boolean
        ' Checks run in a fixed order: from-month, to-month, month order, department codes, then
        ' report selection. The first failure marks the control with SetError, shows a message,
        ' focuses the control and returns False.
        Dim LogicGw As New Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW

        '仕訳月(自)に入っている期区分の年度で事業年度内かどうかをチェックする
        Dim ShubetuKiKbn As ZaiFwConst.KiKbn
        Dim FlgJigyou As Boolean = False

        ' ShubetuKiKbn comes from the same output-kind radios as wData.KiKbn in F9, so the range
        ' check uses the period kind that will be sent.
        If optOutputKbn0.Checked = True Then
            ShubetuKiKbn = ZaiFwConst.KiKbn.Kiou
        ElseIf optOutputKbn1.Checked = True Then
            ShubetuKiKbn = ZaiFwConst.KiKbn.Kimatsu
        End If

        '仕訳月(自)に入っている期区分の年度で事業年度内かどうかをチェックする
        If uclFromOutputMonth.DBValue Is DBNull.Value Then

            '仕訳月(自)に値が設定されていない場合、エラーとする

            uclFromOutputMonth.SetError()

            'XX月は出力対象月の範囲外です
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni")

            ' An empty from-month stops the checks here, before the business-year lookup is
            ' called.
            uclFromOutputMonth.Focus()

            Return False

        End If

        ' HasTsukiInputCheck decides whether the month falls inside the business year for the
        ' chosen period kind. False is reported as Zai_Err_JigyonendoHanni.
        FlgJigyou = LogicGw.HasTsukiInputCheck(Me.UserContext, _
                                        ShubetuKiKbn, _
                                        uclFromOutputMonth.Value)
        If FlgJigyou = False Then
            '仕訳月(自)にエラーを表示
            uclFromOutputMonth.SetError()

            '年度が正しくない場合エラー

            'XX月は事業年度の範囲外です
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JigyonendoHanni")

            uclFromOutputMonth.Focus()
            '戻り値はFalse
            Return False
        End If
        '仕訳月(自)のエラーを解除
        If uclFromOutputMonth.IsError Then
            ' Clears the error mark only after both from-month checks have passed.
            uclFromOutputMonth.ClearError()
        End If

        '仕訳月(至)に入っている期区分の年度で事業年度内かどうかをチェックする
        If uclToOutputMonth.DBValue Is DBNull.Value Then

            '仕訳月(至)に値が設定されていない場合、エラーとする

            uclToOutputMonth.SetError()

            'XX月は出力対象月の範囲外です
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni")

            uclToOutputMonth.Focus()

            Return False

        End If

        ' Runs the same business-year check for the to-month, with the same period kind.
        FlgJigyou = LogicGw.HasTsukiInputCheck(Me.UserContext, _
                                    ShubetuKiKbn, _
                                    uclToOutputMonth.Value)
        If FlgJigyou = False Then
            '仕訳月(至)にエラーを表示
            uclToOutputMonth.SetError()

            '年度が正しくない場合エラー

            'XX月は事業年度の範囲外です
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JigyonendoHanni")

            uclToOutputMonth.Focus()
            '戻り値はFalse
            Return False
        End If
        ' Month order is compared by GetTsukisu counts. For example, a from count of 5 and a to
        ' count of 3 fails with Zai_Err_JiOver.
        If uclToOutputMonth.GetTsukisu < uclFromOutputMonth.GetTsukisu Then
            'エラー設定
            uclToOutputMonth.SetError()

            '自>至エラー
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver")

            uclToOutputMonth.Focus()

            Return False

        Else
            '仕訳月(至)の設定エラーを解除
            If uclToOutputMonth.IsError Then
                uclToOutputMonth.ClearError()
            End If

        End If

        ' Department rules: a to-code without a from-code fails on the from editor; a from-code
        ' with no master entry (GetBumonNaibuID = -1) fails; a from-code without a to-code fails
        ' on the to editor; an unknown to-code fails. Two empty codes pass every check.
        If uclFromBumonCode.Text.Equals(String.Empty) = True AndAlso _
            uclToBumonCode.Text.Equals(String.Empty) = False Then
            '部門コード（自）に何も入力されていない場合
            '部門コード（自）にエラーを表示
            uclFromBumonCode.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_BumonCode")
            '部門コード（自）にフォーカスを移せる
            uclFromBumonCode.Focus()

            '戻り値をFalseに設定してリターン
            Return False
        End If

        ' A from-code that looks up to -1 has no master entry. The from editor is marked and
        ' focused.
        If uclFromBumonCode.Text.Equals(String.Empty) = False AndAlso uclFromBumonCode.GetBumonNaibuID = -1 Then
            '部門コード（自）がマスタに登録されていない
            '部門コード（自）にエラーを表示
            uclFromBumonCode.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_BumonCode")

            '部門コード（自）にフォーカスを移せる
            uclFromBumonCode.Focus()

            '戻り値をFalseに設定してリターン
            Return False
        End If
        '元に戻す
        uclFromBumonCode.ClearError()

        ' This check comes after the from-side error is cleared, so only the to editor is marked
        ' here.
        If uclFromBumonCode.Text.Equals(String.Empty) = False AndAlso _
            uclToBumonCode.Text.Equals(String.Empty) = True Then
            '部門コード（至）に何も入力されていない場合
            '部門コード（至）にエラーを表示
            uclToBumonCode.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_BumonCode")

            '部門コード（至）にフォーカスを移せる
            uclToBumonCode.Focus()

            '戻り値をFalseに設定してリターン
            Return False
        End If

        ' An entered to-code is looked up the same way. -1 means no master entry, and the to
        ' editor is marked and focused.
        If uclToBumonCode.Text.Equals(String.Empty) = False AndAlso uclToBumonCode.GetBumonNaibuID = -1 Then
            '部門コード（至）がマスタに登録されていない
            '部門コード（至）にエラーを表示
            uclToBumonCode.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_BumonCode")

            '部門コード（至）にフォーカスを移せる
            uclToBumonCode.Focus()

            '戻り値をFalseに設定してリターン
            Return False
        End If

        '自,至のID比較を行う
        '自＞至の場合、エラー
        If String.Compare(uclToBumonCode.Text, uclFromBumonCode.Text) < 0 Then
            'エラー設定
            uclToBumonCode.SetError()

            '自>至エラー
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver")

            ' The codes are compared as strings under the current culture, not as numbers. For
            ' example, from "9" to "10" fails because "10" sorts before "9". Two empty codes
            ' compare equal and pass.
            uclToBumonCode.Focus()

            Return False
        Else
            '部門コード（至）の設定エラーを解除
            uclToBumonCode.ClearError()
        End If

        '帳票選択で決算書帳票がどちらも選択されていないときにはエラーとする
        If optSonekiKeisanshoOutputKbn1.Checked = True AndAlso _
            optSeizogenkaOutputKbn1.Checked = True Then
            ' Fails when neither the income-statement report nor the manufacturing-cost report is
            ' selected. No control is marked or focused.
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_ChohyoSentakuNoList")
            Return False
        End If

        ' Reached only when every check above has passed.
        Return True

    End Function

#End Region


End Class
