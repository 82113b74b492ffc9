' Collects the options for a consecutive-month subsidiary-account report and checks them. It packs
' them into a ZaiHjRengetsuInputData, sends that to ZaiHjRengetsuOutputCreateLogicGW and passes
' the result to the print pipeline. Picking an account in uclOutputKamokuCode drives OutputSet,
' which enables the subsidiary-account groups and scopes every subsidiary-code editor to that
' account's internal ID. On F9, IsValidInputData must run before SetZaiHjRengetsuOutputData,
' because its GetListControls call rebuilds m_JogaiList and m_ShiteiKamokuCodeData, which the
' duplicate check and the request data both read. Every handler reports failures through
' UIUtil.ShowErrorMessage instead of letting exceptions escape.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Hj.Data
Imports Jalnorex.Ixvorio.Zai.Hj.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports GrapeCity.Win.Input
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Report

Public Class frmZaiHjRengetsuOutput

#Region "プライベート定数宣言"

    ''' <summary>
    ''' Direction flags passed to each guide control's PageScroll by the Shift+F2 (True) and
    ''' Shift+F3 (False) handlers.
    ''' </summary>
    Private Const ScrollUp As Boolean = True
    Private Const ScrollDown As Boolean = False

    ''' <summary>
    ''' Report-list keys handed to GetReportList: the first is used for output types 0–3, the second
    ''' for type 4.
    ''' </summary>
    Private Const HjRengetsuHasseiZan As String = "HjRengetsuHasseiZan"
    Private Const HjRengetsuKariKashi As String = "HjRengetsuKariKashi"
    Private Const HojoIDAllEmpty As Integer = 10
    ''' <summary>
    ''' Message keys passed to UIUtil.ShowMessage by the validation checks below.
    ''' </summary>
    Private Const Zai_Err_JiOver As String = "Zai_Err_JiOver"
    Private Const Zai_Err_HojoCode As String = "Zai_Err_HojoCode"
    Private Const Zai_Err_AppointHojoHanni As String = "Zai_Err_AppointHojoHanni"
    Private Const Zai_Err_KamokuCode As String = "Zai_Err_KamokuCode"
    Private Const Zai_Err_AppointKamokuHanni As String = "Zai_Err_AppointKamokuHanni"
    Private Const Zai_Err_TsukiHanni As String = "Zai_Err_TsukiHanni"

    Private Const Zai_Err_OutputNoData As String = "Zai_Err_OutputNoData"
    Private Const Zai_Err_DuplicationHojoCode As String = "Zai_Err_DuplicationHojoCode"
    Private Const Zai_Err_JigyonendoHanni As String = "Zai_Err_JigyonendoHanni"

    '決算仕訳
    Private Const Fukumu As Integer = 0
    Private Const Fukumanai As Integer = 1

    '出力タイプ
    Private Const Hassei As Integer = 1
    ''' <summary>
    ''' Values 1 to 5 equal the literals SetZaiHjRengetsuOutputData writes to OutType for option
    ''' buttons optSelectOutputType0 to optSelectOutputType4.
    ''' </summary>
    Private Const Karikata As Integer = 2
    Private Const Kasikata As Integer = 3
    Private Const Zandaka As Integer = 4
    Private Const KariKasiZandaka As Integer = 5

    '金額単位
    Private Const Yen As Integer = 0
    Private Const SenYen As Integer = 1

    '残高のない科目
    Private Const ZandakaZeroOutput As Integer = 0
    Private Const ZandakaZeroNoOutput As Integer = 1

    '出力する補助科目
    Private Const HOutputAll As Integer = 1
    ''' <summary>
    ''' Values 1 to 3 equal the literals written to OutHojoKbn for optOutputHojo0 (all),
    ''' optOutputHojo1 (range) and optOutputHojo2 (named codes).
    ''' </summary>
    Private Const HOutputRenjiShitei As Integer = 2
    Private Const HOutputHojoKamokuShitei As Integer = 3
#End Region


#Region " プライベート変数 "
    ''' <summary>
    ''' Non-empty codes from the enabled editors in gpbJogaiShiteiHojo, refilled and sorted by
    ''' GetListControls on each validation. It holds excluded codes in "all" and range modes and
    ''' chosen codes in named mode; CheckOutputHojo0 scans it for duplicates.
    ''' </summary>
    Private m_JogaiList As New ArrayList

    ''' <summary>
    ''' Same codes as m_JogaiList, in control order, as numbered rows; replaced by GetListControls
    ''' and sent to the logic layer as ShiteiKamokuCodeDs.
    ''' </summary>
    Private m_ShiteiKamokuCodeData As New CZaiShiteiKamokuCodeData
#End Region

#Region "コンストラクタ処理"
    Public Sub New()
        Me.InitializeComponent()
    End Sub
#End Region

#Region "Loadイベント"
    Private Sub frmZaiHjRengetsuOutput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            '帳票リストの作成
            Dim reportList() As String = {HjRengetsuHasseiZan}

            ' Starts with the occurrence/balance report list; SetOutputTypeRadioButton_Click
            ' switches it when the output type changes.
            GetReportList(reportList)

            Dim logic As New ZaiFwBasicInfoLogicGW
            Dim BasicInfoData As ZaiBasicInfoData

            'Zaiの基本情報Data
            BasicInfoData = logic.GetBasicInfoData(UserContext)

            ' Range entry stays off until the range option is chosen; OutputSet below may also
            ' disable the other groups when no account is entered yet.
            gpbHojoHanni.Enabled = False

            '出力制御
            OutputSet()

            '出力月
            If BasicInfoData.M_ZaiBasicInfo(0).IsSaishuShoriTsukiTokiNull = False Then
                ' A stored value of 0 means no month has been processed, so the month field keeps
                ' its designer default. A nonzero month is used only if HasTsukiInputCheck accepts
                ' it for period kind 1; otherwise the field is cleared.
                If BasicInfoData.M_ZaiBasicInfo(0).SaishuShoriTsukiToki <> 0 Then
                    Dim Logic2 As New ZaiFwTsukisuCalcLogicGW
                    If Logic2.HasTsukiInputCheck(Me.UserContext, 1, BasicInfoData.M_ZaiBasicInfo(0).SaishuShoriTsukiToki) = False Then
                        uclOutputMonth.Value = Nothing
                    Else
                        uclOutputMonth.Value = CStr(BasicInfoData.M_ZaiBasicInfo(0).SaishuShoriTsukiToki)
                    End If
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "PF9イベント"
    Private Sub frmZaiHjRengetsuOutput_F9KeyDown() Handles Me.F9KeyDown
        Try

            ' Validate forces the active control's pending input through its validation before
            ' anything is read.
            If Not Me.Validate() Then
                Return
            End If

            ' IsValidInputData returns True when a check fails; by then it has already shown the
            ' message and focused the offending field.
            If Me.IsValidInputData() Then Return

            Dim editor As PrintShijiDataInfo = Nothing

            ShowProgress()

            ' Built only after validation, so the shared code table has just been refreshed by
            ' GetListControls.
            Dim OutputDs As ZaiHjRengetsuInputData = SetZaiHjRengetsuOutputData()

            Dim zaiOutput As New ZaiHjRengetsuOutputCreateLogicGW
            Dim zaiOutputResult As New ZaiHjRengetsuOutputResultData
            editor = New PrintShijiDataInfo

            '  ' 集計処理
            zaiOutputResult = zaiOutput.CreateReportData(Me.UserContext, OutputDs)


            ' Closed here so the no-data message or the print preview is not covered by the
            ' progress display; the Finally block closes it again when an exception skips this
            ' line.
            CloseProgress()

            '集計実行結果(True=データあり / False=データEmpty)
            If zaiOutputResult IsNot Nothing AndAlso zaiOutputResult.OutputDataFlg Then
                ' Output types 0–3 share one edit class and type 4 uses the combined
                ' debit/credit/balance edit, mirroring the report-list choice in
                ' SetOutputTypeRadioButton_Click.
                If optSelectOutputType0.Checked = True _
                    Or optSelectOutputType1.Checked = True _
                    Or optSelectOutputType2.Checked = True _
                    Or optSelectOutputType3.Checked = True Then
                    '発生残
                    editor.Add("ZaiHjRengetsuHasseiZanOutputEdit", Nothing, zaiOutputResult)
                ElseIf optSelectOutputType4.Checked = True Then
                    '借方・貸方・残高
                    editor.Add("ZaiHjRengetsuKariKashiOutputEdit", Nothing, zaiOutputResult)
                Else
                    Throw New Pap05ArgumentException("出力タイプにエラーデータがあります。")
                End If
                ' The editor is passed on only when the result exists and its OutputDataFlg is
                ' set; a Nothing result falls to the no-data message.
                ReportStartCallingAuto(editor)

            Else
                UIUtil.ShowMessage(Me.UserContext, Zai_Err_OutputNoData, "", "", "", "", "", "")
            End If
            editor = Nothing

        Catch ex As Exception
            UIUtil.ShowErrorMessage("印刷処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            CloseProgress()
        End Try
    End Sub
#End Region

#Region "PF12イベント"
    Private Sub frmZaiHjRengetsuOutput_F12KeyDown() Handles Me.F12KeyDown
        Try
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "SHIFT + PF2キーイベント 案内前進"
    Private Sub frmZaiHjRengetsuOutput_SF2KeyDown() Handles Me.SF2KeyDown
        Try
            If Me.uclFunction.SF2Enabled = True Then
                uclOutputKamokuCode.PageScroll(ScrollUp)
                uclFromHojoCode.PageScroll(ScrollUp)
                uclToHojoCode.PageScroll(ScrollUp)
                uclHojoCode1.PageScroll(ScrollUp)
                uclHojoCode2.PageScroll(ScrollUp)
                uclHojoCode3.PageScroll(ScrollUp)
                uclHojoCode4.PageScroll(ScrollUp)
                uclHojoCode5.PageScroll(ScrollUp)
                uclHojoCode6.PageScroll(ScrollUp)
                uclHojoCode7.PageScroll(ScrollUp)
                uclHojoCode8.PageScroll(ScrollUp)
                uclHojoCode9.PageScroll(ScrollUp)
                uclHojoCode10.PageScroll(ScrollUp)
                uclOutputMonth.PageScroll(ScrollUp)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("案内前進処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "SHIFT + PF3イベント 案内後退"
    Private Sub frmZaiHjRengetsuOutput_SF3KeyDown() Handles Me.SF3KeyDown
        Try
            If Me.uclFunction.SF3Enabled = True Then
                uclOutputKamokuCode.PageScroll(ScrollDown)
                uclFromHojoCode.PageScroll(ScrollDown)
                uclToHojoCode.PageScroll(ScrollDown)
                uclHojoCode1.PageScroll(ScrollDown)
                uclHojoCode2.PageScroll(ScrollDown)
                uclHojoCode3.PageScroll(ScrollDown)
                uclHojoCode4.PageScroll(ScrollDown)
                uclHojoCode5.PageScroll(ScrollDown)
                uclHojoCode6.PageScroll(ScrollDown)
                uclHojoCode7.PageScroll(ScrollDown)
                uclHojoCode8.PageScroll(ScrollDown)
                uclHojoCode9.PageScroll(ScrollDown)
                uclHojoCode10.PageScroll(ScrollDown)
                uclOutputMonth.PageScroll(ScrollDown)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("案内後退処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "SHIFT + PF12イベント システム全終了"
    Private Sub frmZaiHjRengetsuOutput_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            ' As with F9, pending input is validated first; if the active control refuses, the
            ' whole-system close is cancelled.
            If Not Me.Validate() Then
                Return
            End If

            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("システム全終了時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "uclControl_GuideSelected"
    Private Sub uclControl_GuideSelected(ByVal selectData As System.Data.DataSet) Handles uclFromHojoCode.GuideSelected, _
                                                                                          uclToHojoCode.GuideSelected, _
                                                                                          uclHojoCode1.GuideSelected, _
                                                                                          uclHojoCode2.GuideSelected, _
                                                                                          uclHojoCode3.GuideSelected, _
                                                                                          uclHojoCode4.GuideSelected, _
                                                                                          uclHojoCode5.GuideSelected, _
                                                                                          uclHojoCode6.GuideSelected, _
                                                                                          uclHojoCode7.GuideSelected, _
                                                                                          uclHojoCode8.GuideSelected, _
                                                                                          uclHojoCode9.GuideSelected, _
                                                                                          uclHojoCode10.GuideSelected, _
                                                                                          uclOutputMonth.GuideSelected, _
                                                                                          uclOutputKamokuCode.GuideSelected
        ' Any guide selection moves focus to the next tab stop. For uclOutputKamokuCode,
        ' uclOutputKamokuCode_GuideSelected also handles the same event.
        Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
    End Sub
#End Region

#Region "出力タイプラジオボタン押下イベント"
    ''' <summary>
    ''' Keeps the report list in step with the selected output type so the report offered matches
    ''' the edit chosen at F9.
    ''' </summary>
    Private Sub SetOutputTypeRadioButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles optSelectOutputType0.Click, optSelectOutputType1.Click, optSelectOutputType2.Click, optSelectOutputType3.Click, optSelectOutputType4.Click
        Try
            '出力タイプラジオボタンの選択により、報告書を絞り込む。
            If optSelectOutputType0.Checked = True _
                Or optSelectOutputType1.Checked = True _
                Or optSelectOutputType2.Checked = True _
                Or optSelectOutputType3.Checked = True Then

                '発生残
                Dim reportList() As String = {HjRengetsuHasseiZan}
                GetReportList(reportList)

            ElseIf optSelectOutputType4.Checked = True Then
                '借方・貸方・残高
                Dim reportList() As String = {HjRengetsuKariKashi}
                GetReportList(reportList)

            Else
                Throw New Pap05ArgumentException("出力タイプにエラーデータがあります。")
            End If


        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力タイプラジオボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "補助科目ラジオボタン押下イベント"
    ''' <summary>
    ''' Also called directly by OutputSet with Nothing arguments to reapply group state from
    ''' whichever option is checked. Only the range option enables gpbHojoHanni. The code group
    ''' stays enabled in every mode, but its caption shows whether its codes are excluded (all,
    ''' range) or chosen (named codes).
    ''' </summary>
    Private Sub optOutputHojo1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    optOutputHojo1.CheckedChanged, optOutputHojo2.CheckedChanged, optOutputHojo0.CheckedChanged
        Try
            If optOutputHojo1.Checked Then
                '範囲指定
                gpbHojoHanni.Enabled = True
                gpbJogaiShiteiHojo.Enabled = True
                gpbJogaiShiteiHojo.Text = "除外補助"
            ElseIf optOutputHojo2.Checked Then
                '補助科目指定
                gpbHojoHanni.Enabled = False
                gpbJogaiShiteiHojo.Enabled = True
                gpbJogaiShiteiHojo.Text = "指定補助"
            ElseIf optOutputHojo0.Checked Then
                '全て
                gpbHojoHanni.Enabled = False
                gpbJogaiShiteiHojo.Enabled = True
                gpbJogaiShiteiHojo.Text = "除外補助"
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("補助科目ラジオボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try


    End Sub

#End Region

#Region "setHojoCode TextChanged イベント"

    ''' <summary>
    ''' Shows the name for a typed code in the matching name box and opens the next code editor, so
    ''' codes are entered in sequence.
    ''' </summary>
    Private Sub setHojoCode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclHojoCode1.TextChanged, _
                                                                                                      uclHojoCode2.TextChanged, _
                                                                                                      uclHojoCode3.TextChanged, _
                                                                                                      uclHojoCode4.TextChanged, _
                                                                                                      uclHojoCode5.TextChanged, _
                                                                                                      uclHojoCode6.TextChanged, _
                                                                                                      uclHojoCode7.TextChanged, _
                                                                                                      uclHojoCode8.TextChanged, _
                                                                                                      uclHojoCode9.TextChanged, _
                                                                                                      uclHojoCode10.TextChanged
        Try
            Dim SenderUC As ZaiFwHojoIDTextEditor = CType(sender, ZaiFwHojoIDTextEditor)

            '入力されたUC判断用
            Dim SenderKind As String = SenderUC.Name.Substring(uclHojoCode1.Name.Length - 1)
            '自身のコントロールコレクションから
            For Each ctrl As Control In gpbJogaiShiteiHojo.Controls
                If TypeOf ctrl Is JalnorexTextEditor = True Then
                    Dim kind As String = ctrl.Name.Substring(txtHojoName1.Name.Length - 1)
                    If kind.Equals(SenderKind) = True Then
                        If 0 < SenderUC.Text.Length Then
                            ' An empty code clears the name box without looking up a name.
                            ctrl.Text = SenderUC.GetHojoName
                        Else
                            ctrl.Text = String.Empty
                        End If

                        ' uclHojoCode10 is the last code editor, so no further control is enabled.
                        If SenderUC Is uclHojoCode10 Then
                            Exit For
                        End If

                        ' The next control in tab order is enabled even when the code was just
                        ' cleared, so emptying a field does not lock later fields.
                        Me.GetNextControl(SenderUC, True).Enabled = True
                        Return
                    End If
                End If
            Next

        Catch ex As Exception
            UIUtil.ShowErrorMessage("除外科目の活性不活性・表示制御でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "SetFromHojoCode TextChanged イベント"
    ''' <summary>
    ''' Both name boxes are refreshed whenever either end of the range changes.
    ''' </summary>
    Private Sub SetFromHojoCode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
            uclFromHojoCode.TextChanged, _
            uclToHojoCode.TextChanged
        Try
            txtFromHojoName.Text = uclFromHojoCode.GetHojoName
            txtToHojoName.Text = uclToHojoCode.GetHojoName
        Catch ex As Exception
            UIUtil.ShowErrorMessage("補助科目範囲の表示制御でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "uclOutputKamokuCode_GuideSelected"
    ''' <summary>
    ''' Only the range start is rescoped here; the text change on uclOutputKamokuCode also reaches
    ''' OutputSet, which rescopes every code editor.
    ''' </summary>
    Private Sub uclOutputKamokuCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclOutputKamokuCode.GuideSelected
        Try
            '補助科目範囲設定
            uclFromHojoCode.KamokuNaibuID = uclOutputKamokuCode.GetKamokuNaibuID

        Catch ex As Exception
            UIUtil.ShowErrorMessage("補助科目範囲設定でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "uclOutputKamokuCode_textchanged"
    Private Sub uclOutputKamokuCode_textchenged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclOutputKamokuCode.TextChanged
        Try
            '出力科目名称
            txtOutputKamokuName.Text = uclOutputKamokuCode.GetKamokuname

            '出力タイトル
            Me.txtOutputTitle.Text = uclOutputKamokuCode.GetKamokuname

            '出力科目以外の設定
            OutputSet()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力科目の表示制御でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "OutputSet"
    ''' <summary>
    ''' Called on load and on each account change. An empty account disables all subsidiary-account
    ''' groups. Otherwise the groups follow the current mode, and all twelve code editors are scoped
    ''' to the account's internal ID so their lookups and names come from that account.
    ''' </summary>
    Private Sub OutputSet()

        '出力科目がクリアされている場合
        If uclOutputKamokuCode.Text.Length = 0 Then
            txtOutputKamokuName.Text = Nothing

            gpbOutputHojo.Enabled = False
            gpbHojoHanni.Enabled = False
            gpbJogaiShiteiHojo.Enabled = False
        Else
            gpbOutputHojo.Enabled = True

            ' Reapplies range and code group state for the checked mode, since this branch enabled
            ' only the outer group.
            optOutputHojo1_CheckedChanged(Nothing, Nothing)


            Dim KamokuNaiboID As Integer = uclOutputKamokuCode.GetKamokuNaibuID

            uclFromHojoCode.KamokuNaibuID = KamokuNaiboID
            uclToHojoCode.KamokuNaibuID = KamokuNaiboID

            uclHojoCode1.KamokuNaibuID = KamokuNaiboID
            uclHojoCode2.KamokuNaibuID = KamokuNaiboID
            uclHojoCode3.KamokuNaibuID = KamokuNaiboID
            uclHojoCode4.KamokuNaibuID = KamokuNaiboID
            uclHojoCode5.KamokuNaibuID = KamokuNaiboID
            uclHojoCode6.KamokuNaibuID = KamokuNaiboID
            uclHojoCode7.KamokuNaibuID = KamokuNaiboID
            uclHojoCode8.KamokuNaibuID = KamokuNaiboID
            uclHojoCode9.KamokuNaibuID = KamokuNaiboID
            uclHojoCode10.KamokuNaibuID = KamokuNaiboID
        End If
    End Sub
#End Region

#Region "IsValidInputData"
    ' 入力チェック
    Private Function IsValidInputData() As Boolean
        ' Error marks from an earlier F9 are cleared first so only the fields failing this pass
        ' stay marked.
        uclOutputKamokuCode.ClearError()

        uclOutputMonth.ClearError()
        uclFromHojoCode.ClearError()
        uclToHojoCode.ClearError()
        uclHojoCode1.ClearError()
        uclHojoCode2.ClearError()
        uclHojoCode3.ClearError()
        uclHojoCode4.ClearError()
        uclHojoCode5.ClearError()
        uclHojoCode6.ClearError()
        uclHojoCode7.ClearError()
        uclHojoCode8.ClearError()
        uclHojoCode9.ClearError()
        uclHojoCode10.ClearError()

        ' Must run before CheckOutputHojo0, which reads the refreshed m_JogaiList.
        GetListControls()

        '1. 科目入力チェック・・・必須入力
        If uclOutputKamokuCode.Text.Length = 0 Then
            UIUtil.ShowMessage(Me.UserContext, Zai_Err_KamokuCode, "", "", "", "", "", "")

            uclOutputKamokuCode.SetError()
            uclOutputKamokuCode.Focus()

            Return True
        End If

        '2。 出力する補助科目
        If optOutputHojo0.Checked = True Then
            '出力する補助科目 (0:全て)

            '03. 重複チェック
            If CheckOutputHojo0() Then Return True

        ElseIf optOutputHojo1.Checked = True Then
            ' 出力する補助科目 (1:範囲指定)
            '01. 範囲検証
            If Me.CheckOutputHojo1 = True Then
                Return True
            Else
                '02. 相互範囲検証
                If Me.CheckOutputHojo1_2() = True Then
                    Return True
                Else
                    '03. 重複チェック
                    If CheckOutputHojo0() Then Return True
                End If
            End If

        ElseIf optOutputHojo2.Checked = True Then
            ' 出力する補助科目　(2:補助科目指定）
            '01. 重複チェック
            '02. 必須チェック(uclHojoCode1)
            If CheckOutputHojo0() Then Return True
            If CheckOutputHojo2() Then Return True

        Else
            Throw New Pap05ArgumentException("出力する補助科目ラジオボタンにエラーデータがあります。")
        End If

        '出力月
        If CheckOutputMonth() = True Then Return True


        Return False
    End Function
#End Region

#Region "SetZaiHjRengetsuOutputData"
    Private Function SetZaiHjRengetsuOutputData() As ZaiHjRengetsuInputData

        Dim Data As New ZaiHjRengetsuInputData

        '出力月
        Data.OutTsuki = Me.uclOutputMonth.GetTsukisu

        '決算仕訳
        If optKessanShiwake0.Checked Then
            '含む
            Data.KessanShiwake = 0
        ElseIf optKessanShiwake1.Checked Then
            '含まない
            Data.KessanShiwake = 1
        Else
            Throw New Pap05ArgumentException("決算仕訳にエラーデータがあります。")
        End If

        '出力タイプ
        If Me.optSelectOutputType0.Checked Then
            '発生
            Data.OutType = 1
        ElseIf Me.optSelectOutputType1.Checked Then
            '借方
            Data.OutType = 2
        ElseIf Me.optSelectOutputType2.Checked Then
            '貸方
            Data.OutType = 3
        ElseIf Me.optSelectOutputType3.Checked Then
            '残高
            Data.OutType = 4
        ElseIf Me.optSelectOutputType4.Checked Then
            '借方・貸方・残高
            Data.OutType = 5
        Else
            Throw New Pap05ArgumentException("出力タイプにエラーデータがあります。")
        End If

        '出力単位
        If optKingakuTanni0.Checked Then
            '円単位
            Data.OutTanni = 0
        ElseIf optKingakuTanni1.Checked Then
            '千円単位
            Data.OutTanni = 1
        Else
            Throw New Pap05ArgumentException("出力単位にエラーデータがあります。")
        End If

        '出力科目コード
        Data.OutKamokuCode = NullReplace.NInt(uclOutputKamokuCode.Text)

        '出力科目名
        Data.OutKamokuName = txtOutputTitle.Text

        '残高なし科目
        If optOutputZandakaNashiKamoku0.Checked Then
            '出力しない
            Data.OutZeroKamoku = 0
        ElseIf optOutputZandakaNashiKamoku1.Checked Then
            '出力する
            Data.OutZeroKamoku = 1
        Else
            Throw New Pap05ArgumentException("残高０科目にエラーデータがあります。")
        End If

        '出力補助
        If Me.optOutputHojo0.Checked Then
            '0:全て
            Data.OutHojoKbn = 1
        ElseIf Me.optOutputHojo1.Checked Then
            '1:範囲指定
            Data.OutHojoKbn = 2
        ElseIf Me.optOutputHojo2.Checked Then
            '2:補助科目指定
            Data.OutHojoKbn = 3
        Else
            Throw New Pap05ArgumentException("出力補助にエラーデータがあります。")
        End If

        ' Range ends are sent as typed in every mode, even when the range group is disabled.
        Data.OutHojoCodeFrom = uclFromHojoCode.Text
        Data.OutHojoCodeTo = uclToHojoCode.Text


        ' The table built by the latest GetListControls call, holding excluded or chosen codes
        ' depending on OutHojoKbn.
        Data.ShiteiKamokuCodeDs = m_ShiteiKamokuCodeData

        Return Data
    End Function

#End Region

#Region " GetListControls "
    ''' <summary>
    ''' Rebuilds the code list and code table from the enabled, non-empty code editors in
    ''' gpbJogaiShiteiHojo. Disabled editors are skipped even if they hold text. Renban counts from
    ''' 0 over the kept codes only; codes in editors 1 and 3 get Renban 0 and 1.
    ''' </summary>
    Private Sub GetListControls()

        Dim enableHojo As ZaiFwHojoIDTextEditor
        ' Not initialised explicitly, so it starts at the Integer default of 0 as the first
        ' Renban.
        Dim i As Integer
        Dim enableHojoCode As CZaiShiteiKamokuCodeData.C_ZaiShiteiKamokuCodeRow

        Dim sCodeList As New CZaiShiteiKamokuCodeData

        m_JogaiList.Clear()

        For Each Ctrl As Control In Me.gpbJogaiShiteiHojo.Controls

            If TypeOf Ctrl Is ZaiFwHojoIDTextEditor Then

                enableHojo = CType(Ctrl, ZaiFwHojoIDTextEditor)

                If enableHojo.Enabled = True Then
                    If 0 < enableHojo.Text.Length Then
                        m_JogaiList.Add(enableHojo.Text)

                        enableHojoCode = sCodeList.C_ZaiShiteiKamokuCode.NewC_ZaiShiteiKamokuCodeRow
                        enableHojoCode.KamokuCode = enableHojo.Text
                        enableHojoCode.Renban = i
                        sCodeList.C_ZaiShiteiKamokuCode.AddC_ZaiShiteiKamokuCodeRow(enableHojoCode)

                        i = i + 1
                    End If
                End If
            End If
        Next

        m_ShiteiKamokuCodeData = sCodeList

        ' Sorting makes equal codes adjacent; the table keeps control order because it was filled
        ' before the sort.
        m_JogaiList.Sort()
    End Sub
#End Region

#Region "ValidationCheck"

#Region "CheckOutputHojo0"
    ''' <summary>
    ''' Compares every pair in m_JogaiList and returns True on the first equal pair. It marks and
    ''' focuses the first editor in the group that holds that code. With fewer than two codes the
    ''' outer loop does not run.
    ''' </summary>
    Private Function CheckOutputHojo0() As Boolean

        Dim enableHojo As ZaiFwHojoIDTextEditor

        ' 重複チェック
        For i As Integer = 0 To m_JogaiList.Count - 1 - 1
            ' For ["101","103","103"]: i=1, j=2 match, so the first editor with "103" is marked.
            For j As Integer = i + 1 To m_JogaiList.Count - 1

                If m_JogaiList(i).Equals(m_JogaiList(j)) Then

                    '重複エラー
                    UIUtil.ShowMessage(Me.UserContext, Zai_Err_DuplicationHojoCode, "", "", "", "", "", "")

                    For Each Ctrl As Control In Me.gpbJogaiShiteiHojo.Controls
                        If TypeOf Ctrl Is ZaiFwHojoIDTextEditor Then

                            enableHojo = CType(Ctrl, ZaiFwHojoIDTextEditor)

                            '値が入っている場合
                            If 0 < enableHojo.Text.Length Then
                                If enableHojo.Text.Equals(m_JogaiList(i)) Then
                                    enableHojo.SetError()
                                    enableHojo.Focus()
                                    Return True
                                End If
                            End If
                        End If
                    Next
                End If
            Next
        Next

        Return False
    End Function
#End Region

#Region "CheckOutputHojo1"
    ''' <summary>
    ''' Runs only while the range start editor is enabled. Both ends are required, and the end must
    ''' not sort before the start.
    ''' </summary>
    Private Function CheckOutputHojo1() As Boolean

        If Me.uclFromHojoCode.Enabled Then

            ' from-to 検証
            If Me.uclFromHojoCode.Text.Length = 0 Then
                '必須エラー
                UIUtil.ShowMessage(Me.UserContext, Zai_Err_HojoCode, "", "", "", "", "", "")
                uclFromHojoCode.SetError()
                uclFromHojoCode.Focus()
                Return True
            End If

            '  to
            If Me.uclToHojoCode.Text.Length = 0 Then
                '必須エラー
                UIUtil.ShowMessage(Me.UserContext, Zai_Err_HojoCode, "", "", "", "", "", "")
                uclToHojoCode.SetError()
                uclToHojoCode.Focus()
                Return True
            End If

            ' 比較チェック
            If String.Compare(uclToHojoCode.Text, uclFromHojoCode.Text) < 0 Then
                '範囲エラー
                UIUtil.ShowMessage(Me.UserContext, Zai_Err_JiOver, "", "", "", "", "", "")

                uclFromHojoCode.SetError()
                uclToHojoCode.SetError()

                uclFromHojoCode.Focus()
                Return True
            End If

        End If

        Return False

    End Function

#End Region

#Region "CheckOutputHojo1_2"
    ''' <summary>
    ''' Checks that each enabled, non-empty code editor lies between the range start and end,
    ''' inclusive. The first code outside the range is marked. For range "100"–"199", code "250"
    ''' fails because "199" sorts before it.
    ''' </summary>
    Private Function CheckOutputHojo1_2() As Boolean

        '相互比較チェック
        Dim enableHojo As ZaiFwHojoIDTextEditor

        '全ての除外科目コードから
        For Each Ctrl As Control In Me.gpbJogaiShiteiHojo.Controls
            If TypeOf Ctrl Is ZaiFwHojoIDTextEditor Then

                enableHojo = CType(Ctrl, ZaiFwHojoIDTextEditor)

                If 0 < enableHojo.Text.Length Then
                    ' 活性 and 相互比較チェック
                    If enableHojo.Enabled = True Then
                        ' 比較チェック
                        If (String.Compare(uclToHojoCode.Text, enableHojo.Text) < 0 Or _
                            String.Compare(enableHojo.Text, uclFromHojoCode.Text) < 0) Then
                            '範囲エラー
                            UIUtil.ShowMessage(Me.UserContext, Zai_Err_AppointHojoHanni, "", "", "", "", "", "")

                            enableHojo.SetError()
                            enableHojo.Focus()
                            Return True
                        End If
                    End If
                End If
            End If
        Next

        Return False

    End Function

#End Region

#Region "CheckOutputHojo2"
    ''' <summary>
    ''' In named mode at least one enabled editor must hold text. The texts are joined and only the
    ''' total length is checked, so any one filled editor passes; the error mark goes on
    ''' uclHojoCode1.
    ''' </summary>
    Private Function CheckOutputHojo2() As Boolean

        '必須チェック
        Dim enableHojo As New ZaiFwHojoIDTextEditor
        '全ての指定科目コードから
        Dim all As String = Nothing

        For Each Ctrl As Control In Me.gpbJogaiShiteiHojo.Controls
            If TypeOf Ctrl Is ZaiFwHojoIDTextEditor Then
                enableHojo = CType(Ctrl, ZaiFwHojoIDTextEditor)
                If enableHojo.Enabled Then
                    all &= enableHojo.Text
                End If
            End If
        Next

        If all.Length = 0 Then
            '必須エラー
            UIUtil.ShowMessage(Me.UserContext, Zai_Err_HojoCode, "", "", "", "", "", "")

            uclHojoCode1.SetError()
            uclHojoCode1.Focus()
            Return True
        End If

        Return False

    End Function
#End Region

#Region "CheckOutputMonth"
    ''' <summary>
    ''' The result is set through the function name and never returned early. An empty month and a
    ''' month outside the fiscal year are checked in turn, so both messages can appear in one pass.
    ''' </summary>
    Private Function CheckOutputMonth() As Boolean

        '初期値はエラーでない状態
        CheckOutputMonth = False

        Dim Logic2 As New ZaiFwTsukisuCalcLogicGW
        '「月」の必須チェック
        If uclOutputMonth.Value Is Nothing Then
            CheckOutputMonth = True

            '必須エラー
            UIUtil.ShowMessage(Me.UserContext, Zai_Err_TsukiHanni, "", "", "", "", "", "")

            uclOutputMonth.SetError()
            uclOutputMonth.Focus()
        End If

        '「月」の事業年度範囲チェック
        If Logic2.HasTsukiInputCheck(Me.UserContext, uclOutputMonth.KiKbn, NullReplace.NInt(uclOutputMonth.Value)) = False Then
            CheckOutputMonth = True

            '範囲エラー
            UIUtil.ShowMessage(Me.UserContext, Zai_Err_JigyonendoHanni, "", "", "", "", "", "")

            uclOutputMonth.SetError()
            uclOutputMonth.Focus()
        End If

    End Function
#End Region

#End Region

End Class
