' A multi-page settings form for a client's basic accounting information, navigated through a tree
' of sub-pages, with the form holding one shared ResultData. Load takes a control-exclusion lock
' and checks for sub-input users, closing the form if either check fails. It then loads
' ResultData, keeps detached copies of four of its datasets as a baseline, works out the
' new-tax-rate month counts and the early-application flag, and builds the tree. Closing reads and
' checks the current page, compares ResultData with the baseline and asks whether to save. On yes
' it runs the consumption-tax, electronic-ledger, invoice and history steps before SetData; on no
' it writes back only part of the original data. FormClosed releases the lock only if Load
' obtained it.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway

''' <summary>
''' The base class hosts the sub-pages named in SetNode; treeActiveControl switches among them by
''' node key, and CurrentPage is the page being shown.
''' </summary>
Public Class frmZaiMsBasicInfoInput
    Inherits TreeInputBase2

#Region "定数"
    ''' <summary>
    ''' These three column names are skipped by IsDsCheck, so a difference in them alone never
    ''' counts as a change.
    ''' </summary>
    Private Const RowVersion As String = "RowVersion"
    Private Const LastUpdateUserID As String = "LastUpdateUserID"
    Private Const LastUpdateTime As String = "LastUpdateTime"
    ''' <summary>
    ''' Used as the KiKbn value when Closing filters month rows to find the first and last months to
    ''' check for confirmed months.
    ''' </summary>
    Private Const KikbnToki As Integer = 1
#End Region

#Region "フィールド"
    ''' <summary>
    ''' Backing field of ResultData, filled once in Load by the business-logic GetData call.
    ''' </summary>
    Private m_ZaiMsBasicInfoResultData As ZaiMsBasicInfoResultData
    ''' <summary>
    ''' The original* fields are DataSet copies taken right after loading. They are the baseline for
    ''' HasChangedData and for the before/after checks in Closing. When the user declines to save,
    ''' originalBasicInfoData itself is what gets written back.
    ''' </summary>
    Private originalBasicInfoData As ZaiBasicInfoData
    Private originalKomonsakiInfoData As CmmKomonsakiInfoData
    Private originalZenshaNinzuData As ZaiZenshaNinzuData
    Private originalKomonsakiEarlyShohizeiInfoData As CmmKomonsakiEarlyShohizeiInfoData
#End Region

#Region "変数"
    'コントロール排他のキー情報
    Protected exParam As Framework.Data.ExclusionResultData.ExclusionParameters

    ''' <summary>仕訳入力開始月使用不可経理期のNEW税率</summary>
    Friend useShiwakeBeforeTermNewTaxMonth As Integer = 0

    ''' <summary>時期使用不可経理期のNEW税率</summary>
    Friend useBeforeTermNewTaxMonth As Integer = 0

    ''' <summary>
    ''' Ver31 をもちますか？
    ''' </summary>
    Friend haveVer31License As Boolean = False

    ''' <summary>
    ''' Set only at the end of a successful Load. Closing exits at once while it is false, so a form
    ''' closed after a failed or refused load never prompts or saves.
    ''' </summary>
    Private isLoadComplete As Boolean = False
    ''' <summary>
    ''' Set only after ExclusionRegister succeeds, so FormClosed releases only a registration this
    ''' form made.
    ''' </summary>
    Private hasExclusion As Boolean = False
#End Region

#Region "プロパティ"
    ''' <summary>
    ''' 基本情報
    ''' </summary>
    Friend Property ResultData() As ZaiMsBasicInfoResultData
        Get
            Return Me.m_ZaiMsBasicInfoResultData
        End Get
        Set(ByVal value As ZaiMsBasicInfoResultData)
            Me.m_ZaiMsBasicInfoResultData = value
        End Set
    End Property

    ''' <summary>
    ''' Set in Load from CommonControl; in this form it only adds a view-only marker to the title.
    ''' </summary>
    Friend Property IsPastNoEdit As Boolean = False

    '早期適用事業者かを識別
    Public Property isBeginInvoice As Boolean = False

#End Region

#Region "イベントプロシージャ"

    ''' <summary>
    ''' 画面ロード時の処理。
    ''' </summary>
    Private Sub frmZaiMsBasicInfoInput_Load( _
        ByVal sender As Object, _
        ByVal e As System.EventArgs) _
        Handles MyBase.Load

        ' The order matters: lock first, then the sub-input-user check, then data loading. A
        ' refusal at either early step closes the form before any data is read, so isLoadComplete
        ' stays false.
        Try
            Dim exController As New ExclusionController()


            'コントロール排他のための処理を行うキー情報を設定する
            exParam.ExclusionGuid = System.Guid.NewGuid.ToString
            ' The key identifies the office, user, client and both the basic and system
            ' fiscal-year ranges, under a fresh GUID for this form instance and the basic-info
            ' function code.
            exParam.JimushoID = UserContext.JimushoID
            exParam.UserID = UserContext.User.UserID
            exParam.NaibuID = UserContext.Komonsaki.NaibuID
            exParam.FromNendo = UserContext.Komonsaki.FromBasicJigyoNendo
            exParam.ToNendo = UserContext.Komonsaki.ToBasicJigyoNendo
            exParam.SystemFromNendo = UserContext.Komonsaki.FromJigyoNendo
            exParam.SystemToNendo = UserContext.Komonsaki.ToJigyoNendo

            exParam.SubSystemID = UserContext.SubSystemID
            exParam.DetailesFuncID = ZaiFwUIUtil.FuncCodeZaiKihonJohoToroku

            'コントロール排他のための処理
            Dim ExResultData As ExclusionResultData
            ' A failed CheckResult means the registration was refused. The form is hidden,
            ' minimized and closed without setting hasExclusion, so FormClosed releases nothing.
            ExResultData = exController.ExclusionRegister(UserContext, exParam, ExclusionResultData.ExclusionLevel.Other, False)
            If Not ExResultData.CheckResult Then
                UIUtil.ShowMessage(UserContext, "Exclusion_Err_Komonsaki", "", "", "", "", "", "")
                Me.Hide()
                Me.WindowState = FormWindowState.Minimized
                Me.CloseMe()
                Exit Sub
            End If

            ' From here on any close, including the early exit below, goes through FormClosed and
            ' releases the lock.
            hasExclusion = True

            Dim msg As String
            ' A non-empty result is shown as the UserID parameter of the message and stops the
            ' load; an empty string lets it continue.
            msg = New ZaiMsBasicInfoBusinessLogicGW().GetSubInputUser(UserContext)
            If msg <> String.Empty Then
                UIUtil.ShowMessage(UserContext, "Zai_Err_UseSubInputUser1", "UserID", msg, "", "", "", "")
                Me.Hide()
                Me.WindowState = FormWindowState.Minimized
                Me.CloseMe()
                Exit Sub
            End If

            Me.IsPastNoEdit = ZaiFwUIUtil.CommonControl(UserContext).isPastNoEdit
            If Me.IsPastNoEdit Then
                Me.Text = Me.Text + "    " + "≪閲覧≫"
            End If

            ' DataSet.Copy duplicates schema and rows, so later edits made through ResultData
            ' leave the baseline copies unchanged.
            m_ZaiMsBasicInfoResultData = New ZaiMsBasicInfoBusinessLogicGW().GetData(UserContext)
            originalBasicInfoData = CType(ResultData.ZaiBasicInfoData.Copy, ZaiBasicInfoData)
            originalKomonsakiInfoData = CType(ResultData.CmmKomonsakiInfoData.Copy, CmmKomonsakiInfoData)
            originalZenshaNinzuData = CType(ResultData.ZaiZenshaNinzuData.Copy, ZaiZenshaNinzuData)
            originalKomonsakiEarlyShohizeiInfoData = CType(ResultData.CmmKomonsakiEarlyShohizeiInfoData.Copy, CmmKomonsakiEarlyShohizeiInfoData)
            ' Negative counts are clamped to 0, so UseBeforeTermNewTaxCheck (which tests > 0)
            ' treats them as "no month". The other count below is not clamped and is written as is
            ' into NUseBeforeTermNewTax.
            useShiwakeBeforeTermNewTaxMonth = New ZaiMsBasicInfoBusinessLogicGW().GetShiwakeUseBeforeTermNewTaxMonth(UserContext)
            If useShiwakeBeforeTermNewTaxMonth < 0 Then
                useShiwakeBeforeTermNewTaxMonth = 0
            End If

            useBeforeTermNewTaxMonth = New ZaiMsBasicInfoBusinessLogicGW().GetTokiUseBeforeTermNewTaxMonth(UserContext)

            ' With this option licence, Closing sends the user to the consumption-tax page instead
            ' of setting the new-tax-rate field automatically.
            haveVer31License = (ZaiFwUIUtil.GetCmmOptionLicense(UserContext, "Ver31") = FwkConst.OptionLicenceKbn.Have)
            '早期適用時
            If Not CType(ResultData.CmmKomonsakiEarlyShohizeiInfoData, CmmKomonsakiEarlyShohizeiInfoData) Is Nothing _
                        AndAlso ResultData.CmmKomonsakiEarlyShohizeiInfoData.M_CmmKomonsakiEarlyShohizeiInfo.Rows.Count <> 0 Then

                ' Only the first row is read. The lower bound is strict, so an ApplyDate equal to
                ' FromBasicJigyoNendo does not set isBeginInvoice. isBeginInvoice controls whether
                ' HasChangedData compares the early-application data.
                Dim shohizeiInfo As CmmKomonsakiEarlyShohizeiInfoData.M_CmmKomonsakiEarlyShohizeiInfoRow = ResultData.CmmKomonsakiEarlyShohizeiInfoData.M_CmmKomonsakiEarlyShohizeiInfo(0)
                ' 適用開始日が該当事業期間に含まれていたら、早期適用あり
                If UserContext.Komonsaki.FromBasicJigyoNendo < shohizeiInfo.ApplyDate AndAlso _
                    UserContext.Komonsaki.ToBasicJigyoNendo >= shohizeiInfo.ApplyDate Then
                    Me.isBeginInvoice = True
                End If
                shohizeiInfo = Nothing

            End If

            ' SetNode must register the nodes before CreateInstance runs; isLoadComplete is set
            ' only after both finish.
            SetNode()
            Me.CreateInstance()

            isLoadComplete = True

        Catch ex As Exception
            ' Any exception during loading shows the error and closes the form. isLoadComplete is
            ' still false, so Closing skips all save logic.
            UIUtil.ShowErrorMessage("基本情報登録・訂正を読込む時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Me.CloseMe()
        End Try
    End Sub

    ''' <summary>
    ''' F10押下時にフォーカスを確定ボタンに当てる。
    ''' </summary>
    Private Sub frmZaiMsBasicInfoInput_F10KeyDown() Handles MyBase.F10KeyDown
        Try
            ' The button is looked up by name on the current page; a page without it is left as
            ' is.
            Dim btn As JalnorexButton = CType(UIUtil.FindControl(CurrentPage, "btnAffirmation"), JalnorexButton)
            If btn IsNot Nothing Then
                btn.Focus()
            End If
            btn = Nothing
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F12押下時に画面を閉じる
    ''' </summary>
    Private Sub frmZaiMsBasicInfoInput_F12KeyDown() Handles MyBase.F12KeyDown
        Try
            Me.CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF12押下時にすべてのインスタンスを閉じる
    ''' </summary>
    Private Sub uclBaseFunction_SF12KeyDown() Handles MyBase.SF12KeyDown
        Try
            ' Closes every form through the shared FormController, not just this one.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 閉じる処理（保存するかも確認）。
    ''' </summary>
    Private Sub frmZaiMsBasicInfoInput_Closing( _
        ByVal sender As Object, _
        ByVal e As System.ComponentModel.CancelEventArgs) _
        Handles MyBase.Closing

        ' Stays Nothing unless the no-calculation-to-calculation path below reads month rows.
        ' SetData then receives -1 for both the start and end month.
        Dim ZaiTsukisuRow() As CZaiTsukisuData.C_ZaiTsukisuRow = Nothing

        If Not isLoadComplete Then
            Exit Sub
        End If

        Try
            Dim btnAffirmationClick As Boolean
            Dim bckScreen As frmZaiMsBasicShiwakeInputMonth

            ' Only the page currently shown is validated and read here. A failed check sets
            ' e.Cancel so the form stays open on that page.
            Select Case CurrentPage.Name
                Case GetType(frmZaiMsBasicShiwakeInputMonth).Name
                    ' 会計期間チェック時に開始終了月を取得する必要があるため先に実行
                    bckScreen = CType(CurrentPage, frmZaiMsBasicShiwakeInputMonth)

                    ' The month page must be read first because the later checks use its start and
                    ' end months.
                    If bckScreen.HasInpuError OrElse bckScreen.Validate() = False Then
                        e.Cancel = True
                        Exit Sub
                    Else
                        bckScreen.GetData()
                    End If
                Case GetType(frmZaiMsBasicShohizeiSettei).Name
                    ' Each of the three checks returns True when it finds a problem, and any True
                    ' cancels the close. GetData runs only when all three return False and
                    ' Validate passes.
                    With CType(CurrentPage, frmZaiMsBasicShohizeiSettei)
                        If Not .GpbJigyoNameInputCheck() Then
                            'New税率使用チェック
                            If Not .UseBeforeTermNewTaxCheck() Then
                                '消費税計算区分のチェック
                                If Not .ShohizeiCalcMethodKbnCheck() Then
                                    If .Validate() = False Then
                                        e.Cancel = True
                                        Exit Sub
                                    End If
                                Else
                                    e.Cancel = True
                                    Exit Sub
                                End If
                            Else
                                e.Cancel = True
                                Exit Sub
                            End If
                        Else
                            e.Cancel = True
                            Exit Sub
                        End If
                        .GetData()
                    End With
                Case GetType(frmZaiMsBasicShoriSettei).Name
                    CType(CurrentPage, frmZaiMsBasicShoriSettei).Getdata()
                Case GetType(frmZaiMsBasicOptionSettei).Name
                    CType(CurrentPage, frmZaiMsBasicOptionSettei).GetData()
                Case GetType(frmZaiMsBasicKeieiBunseki).Name
                    CType(CurrentPage, frmZaiMsBasicKeieiBunseki).GetData()
                Case GetType(frmZaiMsBasicZenshaNinzu).Name
                    CType(CurrentPage, frmZaiMsBasicZenshaNinzu).GetData()
            End Select

            '「New税率を使用」判定
            If UseBeforeTermNewTaxCheck(CLng(ResultData.ZaiBasicInfoData.M_ZaiBasicInfo.Item(0).UseBeforeTermNewTax) <> 0) Then
                If haveVer31License Then
                    treeActiveControl("ShohizeiSettei")
                    CType(CurrentPage, frmZaiMsBasicShohizeiSettei).UseBeforeTermNewTaxCheck()
                    e.Cancel = True
                    Exit Sub
                Else
                    Me.ResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).NUseBeforeTermNewTax = useBeforeTermNewTaxMonth
                End If
            End If

            Dim isKakuteitukiUpdate As Boolean = False
            ' With no change detected nothing is saved and the form simply closes.
            If HasChangedData() Then
                btnAffirmationClick = False
                ' Any answer other than Yes takes the discard path. Even then, the edited
                ' journal-entry start month and possibly the new-tax-rate month are copied onto
                ' the original row and saved.
                If UIUtil.ShowMessage(UserContext, "Zai_Con_Save", "", "", "", "", "", "") <> Windows.Forms.DialogResult.Yes Then

                    originalBasicInfoData.M_ZaiBasicInfo(0).NShiwakeInputKaishiTsuki = ResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).NShiwakeInputKaishiTsuki

                    ' This is the same condition as above, applied to the original row. It only
                    ' fills NUseBeforeTermNewTax while the original flag is 0.
                    If originalBasicInfoData.M_ZaiBasicInfo(0).UseBeforeTermNewTax = 0 _
                        AndAlso UseBeforeTermNewTaxCheck(CLng(originalBasicInfoData.M_ZaiBasicInfo.Item(0).UseBeforeTermNewTax) <> 0) Then

                        originalBasicInfoData.M_ZaiBasicInfo(0).NUseBeforeTermNewTax = useBeforeTermNewTaxMonth
                    End If

                    Call New ZaiFwBasicInfoLogicGW().UpdateBasicInfoData(UserContext, originalBasicInfoData)

                Else
                    '電子帳簿の使用区分を使用から未使用に変更した場合、確認メッセージを出す
                    If Not ResultData.IsDenshiChoboAvailable _
                        AndAlso originalBasicInfoData.M_ZaiBasicInfo(0).DenshiChoboShiyoKbn = True _
                        AndAlso ResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).DenshiChoboShiyoKbn = False Then

                        'いいえを選択した場合はリターンする
                        If UIUtil.ShowMessage(UserContext, "Zai_Con_DenshiChoboDeactivation", "", "", "", "", "", "") = Windows.Forms.DialogResult.No Then
                            e.Cancel = True '一応CLoseもキャンセルしておく
                            treeActiveControl("OptionSettei")
                            CType(CurrentPage, frmZaiMsBasicOptionSettei).optDenshiChoboShiyoKbn0.Select()
                            Exit Sub
                        End If

                    End If

                    '適格請求書発行事業者の登録日が本会計期間の開始日以前の場合
                    If Not ResultData.CmmKomonsakiInvoiceData Is Nothing AndAlso _
                            ResultData.CmmKomonsakiInvoiceData.M_CmmKomonsakiInvoiceInfo.Count <> 0 AndAlso _
                            ResultData.CmmKomonsakiInvoiceData.M_CmmKomonsakiInvoiceInfo(0).RegistrationDate <= UserContext.Komonsaki.FromJigyoNendo Then

                        '課税区分に「0」（免税）は選択不可
                        If ResultData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn = "0" Then
                            UIUtil.ShowErrorMessage(My.Resources.frmZaiMsBasicInfoInput_InvoiceMenzeiSelect, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
                            e.Cancel = True '一応CLoseもキャンセルしておく
                            treeActiveControl("ShohizeiSettei")
                            CType(CurrentPage, frmZaiMsBasicShohizeiSettei).optKazeiKbn0.Select()
                            Exit Sub
                        End If

                    End If

                    '免税計算・消費税計算区分
                    Dim isNeedShohizeiCalcOriginal As Boolean = IsNeedShohizeiCalc(originalKomonsakiInfoData.M_CmmKomonsakiInfo.Item(0).KazeiKbn, _
                                                                           originalBasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn)
                    Dim isNeedShohizeiCalcResult As Boolean = IsNeedShohizeiCalc(ResultData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo.Item(0).KazeiKbn, _
                                                                            ResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn)
                    If isNeedShohizeiCalcOriginal <> isNeedShohizeiCalcResult Then
                        ' Only a change from not calculating to calculating is handled. The
                        ' reverse change skips this block and saves with btnAffirmationClick
                        ' False.
                        If isNeedShohizeiCalcOriginal = False Then
                            ' Month rows are fetched from the edited start month, filtered to
                            ' KiKbn = KikbnToki with journal input enabled, and sorted by Tsukisu.
                            ' The first and last rows give the range to check.
                            Dim ZaiFwTsukisuData As CZaiTsukisuData = New ZaiFwTsukisuCalcLogicGW().GetTsukiInfoDBLess(UserContext, 1, ResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki)
                            ZaiTsukisuRow = _
                                        CType(ZaiFwTsukisuData.C_ZaiTsukisu.Select(String.Format("KiKbn={0} AND ShiwakeInputUmu=True", KikbnToki), "Tsukisu ASC"), _
                                              CZaiTsukisuData.C_ZaiTsukisuRow())
                            Dim StartTukisu As Integer = ZaiTsukisuRow(0).Tsukisu
                            Dim LastTukisu As Integer = ZaiTsukisuRow(ZaiTsukisuRow.Length - 1).Tsukisu

                            '確定月の確認
                            Dim KakuteiCheck As Boolean = False
                            Dim ZaiShiwakeKakuteiTukiRow As ZaiShiwakeKakuteiTsukiData.M_ZaiShiwakeKakuteiTsukiRow = ResultData.ZaiShiwakeKakuteiTsukiData.M_ZaiShiwakeKakuteiTsuki(0)
                            Dim ColName As String
                            ' Example: StartTukisu 1 and LastTukisu 12 check columns
                            ' KakuteiTsukiKbn1 through KakuteiTsukiKbn12. The loop stops at the
                            ' first true flag.
                            For i As Integer = StartTukisu To LastTukisu
                                ColName = String.Format("KakuteiTsukiKbn{0}", i.ToString())
                                If NullReplace.NBool(ZaiShiwakeKakuteiTukiRow(ColName)) Then
                                    KakuteiCheck = True
                                    Exit For
                                End If
                            Next
                            ' With a confirmed month the user is only informed. Saving continues
                            ' with btnAffirmationClick False, so no tax recalculation is
                            ' requested.
                            If KakuteiCheck Then
                                '確定月がある場合
                                UIUtil.ShowMessage(UserContext, "Zai_Inf_ChangeKazeiKbnKakuteitsuki", "", "", "", "", "", "")
                            Else
                                '確定月がない場合、消費税を計算処理する場合
                                If UIUtil.ShowMessage(UserContext, "Zai_Con_ChangeKomonsakiKazeiKbn", "", "", "", "", "", "") = Windows.Forms.DialogResult.Yes Then
                                    btnAffirmationClick = True
                                Else
                                    '消費税を計算処理しない場合。
                                    '消費税計算区分をoriginalに、元に戻して画面を再表示
                                    ResultData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn = originalKomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn
                                    ResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn = originalBasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn
                                    e.Cancel = True
                                    If (CType(Me.CurrentPage, Control).Name).Equals(GetType(frmZaiMsBasicShohizeiSettei).Name) Then
                                        Dim shohizeiSetteiPage As frmZaiMsBasicShohizeiSettei = CType(CurrentPage, frmZaiMsBasicShohizeiSettei)
                                        shohizeiSetteiPage.SetData()
                                        Select Case ResultData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn
                                            Case "0" : shohizeiSetteiPage.optKazeiKbn0.Focus()
                                            Case "1" : shohizeiSetteiPage.optKazeiKbn1.Focus()
                                            Case "2" : shohizeiSetteiPage.optKazeiKbn2.Focus()
                                        End Select
                                    Else
                                        treeActiveControl("ShohizeiSettei")
                                    End If
                                    'キャンセルしたのでリターンする。
                                    Exit Sub
                                End If
                            End If
                        End If
                    End If


                    ' 免税計算・消費税計算区分が「計算する」option(1 or 2)に変更された場合
                    Dim judgeKomonsaki As Integer
                    ' Each pair of flags marks the "tax class 0 without calculation" state for the
                    ' baseline and the edited data. A difference between them is one of the
                    ' triggers for isKakuteitukiUpdate.
                    If originalKomonsakiInfoData.M_CmmKomonsakiInfo.Item(0).KazeiKbn.Equals("0") _
                        AndAlso originalBasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn.Equals(False) Then
                        judgeKomonsaki = 1
                    Else
                        judgeKomonsaki = 0
                    End If
                    Dim preJudgeShohizeiCalcKbn_Komonsaki As Boolean
                    preJudgeShohizeiCalcKbn_Komonsaki = CBool(judgeKomonsaki)

                    Dim judgeSetKomonsaki As Integer
                    If ResultData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo.Item(0).KazeiKbn.Equals("0") _
                        AndAlso ResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn.Equals(False) Then
                        judgeSetKomonsaki = 1
                    Else
                        judgeSetKomonsaki = 0
                    End If
                    Dim preJudgeShohizeiCalcKbn_SetKomonsaki As Boolean
                    preJudgeShohizeiCalcKbn_SetKomonsaki = CBool(judgeSetKomonsaki)

                    ' These default to False, so they compare equal whenever either side has no
                    ' early-application row.
                    Dim preJudgeShohizeiCalcKbn_EarlyKomonsaki As Boolean = False
                    Dim preJudgeShohizeiCalcKbn_SetEarlyKomonsaki As Boolean = False

                    ' 早期適用事業者の場合
                    ' 免税計算・消費税計算区分が「計算する」option(1 or 2)に変更された場合
                    If originalKomonsakiEarlyShohizeiInfoData IsNot Nothing _
                        AndAlso Not ResultData.CmmKomonsakiEarlyShohizeiInfoData Is Nothing _
                        AndAlso originalKomonsakiEarlyShohizeiInfoData.M_CmmKomonsakiEarlyShohizeiInfo.Rows.Count <> 0 _
                        AndAlso ResultData.CmmKomonsakiEarlyShohizeiInfoData.M_CmmKomonsakiEarlyShohizeiInfo.Rows.Count <> 0 Then

                        If originalKomonsakiEarlyShohizeiInfoData.M_CmmKomonsakiEarlyShohizeiInfo.Item(0).KazeiKbn.Equals("0") _
                            AndAlso originalKomonsakiEarlyShohizeiInfoData.M_CmmKomonsakiEarlyShohizeiInfo.Item(0).MenzeiShohizeiCalcKbn.Equals(False) Then

                            preJudgeShohizeiCalcKbn_EarlyKomonsaki = True
                        End If

                        If ResultData.CmmKomonsakiEarlyShohizeiInfoData.M_CmmKomonsakiEarlyShohizeiInfo.Item(0).KazeiKbn.Equals("0") _
                            AndAlso ResultData.CmmKomonsakiEarlyShohizeiInfoData.M_CmmKomonsakiEarlyShohizeiInfo.Item(0).MenzeiShohizeiCalcKbn.Equals(False) Then

                            preJudgeShohizeiCalcKbn_SetEarlyKomonsaki = True
                        End If
                    End If

                    ' 消費税関連の設定が変更された場合、更新処理を実行
                    If originalKomonsakiInfoData.M_CmmKomonsakiInfo.Item(0).ShohizeigakuHasuShori.Equals(ResultData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo.Item(0).ShohizeigakuHasuShori) _
                        AndAlso originalBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals(ResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn) _
                        AndAlso originalBasicInfoData.M_ZaiBasicInfo(0).NenIkkatsuKeisanType.Equals(ResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).NenIkkatsuKeisanType) _
                        AndAlso preJudgeShohizeiCalcKbn_Komonsaki.Equals(preJudgeShohizeiCalcKbn_SetKomonsaki) _
                        AndAlso preJudgeShohizeiCalcKbn_EarlyKomonsaki.Equals(preJudgeShohizeiCalcKbn_SetEarlyKomonsaki) Then

                    Else
                        isKakuteitukiUpdate = True

                    End If

                    ' The account flags are adjusted only when the project-management usage
                    ' setting actually changed.
                    If Not originalBasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn.Equals(ResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn) Then
                        SetKanjoKamoku(ResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn)
                    End If

                    ' History rows are added to ResultData here so that SetData receives them in
                    ' the same call.
                    CreateHistoryMaster()

                    '決算書の株主資本等変動計算書タイトルを変更
                    Dim isChangeShihontoTitle As Boolean = False
                    ' The title is rewritten only when the setting changed to a value other than
                    ' "1": "2" gives one title and any other value gives the other.
                    ' isChangeShihontoTitle tells SetData to save it.
                    If Not ResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).KabunushiShihontoKeisanshoMakeKbn.Equals(originalBasicInfoData.M_ZaiBasicInfo(0).KabunushiShihontoKeisanshoMakeKbn) _
                        AndAlso Not ResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).KabunushiShihontoKeisanshoMakeKbn.Equals("1") Then
                        If ResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).KabunushiShihontoKeisanshoMakeKbn.Equals("2") Then
                            ResultData.KessanshoData.M_ZaiKessansho(0).KabunushiShihontoHendoKeisanshoTitle = "社員資本等変動計算書"
                        Else
                            ResultData.KessanshoData.M_ZaiKessansho(0).KabunushiShihontoHendoKeisanshoTitle = "株主資本等変動計算書"
                        End If
                        isChangeShihontoTitle = True
                    End If

                    ' SetData receives all the flags and the month range, or -1 for both when no
                    ' month rows were read. A non-empty return is reported as the UserID in the
                    ' sub-input-user message.
                    Dim msg As String = New ZaiMsBasicInfoBusinessLogicGW().SetData(UserContext, ResultData, _
                                                                                    ZaiFwUIUtil.IsMultiUserEnable, isChangeShihontoTitle, isKakuteitukiUpdate, btnAffirmationClick _
                                                                                    , If(ZaiTsukisuRow Is Nothing, -1, ZaiTsukisuRow(0).Tsuki) _
                                                                                    , If(ZaiTsukisuRow Is Nothing, -1, ZaiTsukisuRow(ZaiTsukisuRow.Length - 1).Tsuki))

                    If msg <> String.Empty Then
                        UIUtil.ShowMessage(UserContext, "Zai_Err_UseSubInputUser2", "UserID", msg, "", "", "", "")

                    ElseIf btnAffirmationClick Then
                        UIUtil.ShowMessage(UserContext, "Zai_Inf_ShoriEnd", "", "", "", "", "", "")
                    End If
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面クローズ時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' コントロール排他の解除を行う
    ''' </summary>
    Private Sub frmZaiMsBasicInfoInput_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Runs after any close, including refused loads, but only releases when the lock was
        ' registered.
        Try
            If Me.hasExclusion Then
                Dim exController As New ExclusionController()

                exController.ExclusionRelease(Me.UserContext, exParam, True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面クローズ後の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "プライベートメソッド"

    ''' <summary>
    ''' ノードのセット。
    ''' </summary>
    Private Sub SetNode()
        ' The root node opens no form. The keys of the six child nodes are the names Closing
        ' passes to treeActiveControl, and their form names match the page type names Closing
        ' switches on.
        NodeAdd("BasicInfo", "基本情報登録・訂正", Nothing, Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Default, CheckState.Indeterminate, Nothing, False)
        NodeAdd("ShiwakeInputMonth", "仕訳入力開始月設定", "frmZaiMsBasicShiwakeInputMonth", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Default, CheckState.Checked, "BasicInfo", True)
        NodeAdd("ShohizeiSettei", "消費税処理設定", "frmZaiMsBasicShohizeiSettei", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Default, CheckState.Checked, "BasicInfo", True)
        NodeAdd("ShoriSettei", "処理設定", "frmZaiMsBasicShoriSettei", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Default, CheckState.Checked, "BasicInfo", True)
        NodeAdd("OptionSettei", "機能設定", "frmZaiMsBasicOptionSettei", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Default, CheckState.Checked, "BasicInfo", True)
        NodeAdd("KeieiBunseki", "経営分析基本情報設定", "frmZaiMsBasicKeieiBunseki", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Default, CheckState.Checked, "BasicInfo", True)
        NodeAdd("ZenshaNinzu", "全社人数登録・訂正", "frmZaiMsBasicZenshaNinzu", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Default, CheckState.Checked, "BasicInfo", True)

    End Sub

    ''' <summary>
    ''' データが変更されたか
    ''' </summary>
    Private Function HasChangedData() As Boolean

        ' Checks run in a fixed order and return True at the first difference: basic info, then
        ' client info, then the head-count update flag, then the early-application data. The
        ' early-application data is checked only when isBeginInvoice is set. Head counts are
        ' judged by the IsZenshaNinzuUpdate flag rather than by comparing datasets.
        Dim CopyBasicInfoData As ZaiBasicInfoData = CType(ResultData.ZaiBasicInfoData.Copy, ZaiBasicInfoData)

        '変更チェック
        If IsDsCheck(originalBasicInfoData, CopyBasicInfoData) Then
            Return True
        End If

        Dim CopyKomonsakiInfoData As CmmKomonsakiInfoData = CType(ResultData.CmmKomonsakiInfoData.Copy, CmmKomonsakiInfoData)

        '変更チェック
        If IsDsCheck(originalKomonsakiInfoData, CopyKomonsakiInfoData) Then
            Return True
        End If

        Dim CopyZenshaNinzuData As ZaiZenshaNinzuData = CType(ResultData.ZaiZenshaNinzuData.Copy, ZaiZenshaNinzuData)

        '全社人数情報が更新されているか
        If ResultData.IsZenshaNinzuUpdate Then
            Return True
        End If

        If isBeginInvoice = True Then

            Dim CopyKomonsakiEarlyShohizeiInfoData As CmmKomonsakiEarlyShohizeiInfoData = CType(ResultData.CmmKomonsakiEarlyShohizeiInfoData.Copy, CmmKomonsakiEarlyShohizeiInfoData)

            '変更チェック
            If IsDsCheck(originalKomonsakiEarlyShohizeiInfoData, CopyKomonsakiEarlyShohizeiInfoData) Then
                Return True
            End If

        End If

        Return False

    End Function

    ''' <summary>
    ''' DataSet内に変更があるかチェック
    ''' </summary>
    Private Function IsDsCheck(ByVal InDs As DataSet, _
                               ByVal OutDs As DataSet) As Boolean

        '変更されているかを確認する。
        If InDs IsNot Nothing OrElse OutDs IsNot Nothing Then
            ' Only the first table is compared. Rows are paired by index, and the row count comes
            ' from InDs.
            For i As Integer = 0 To InDs.Tables(0).Rows.Count - 1
                Dim inRow As System.Data.DataRow = InDs.Tables(0).Rows(i)
                Dim outRow As System.Data.DataRow = OutDs.Tables(0).Rows(i)
                For j As Integer = 0 To inRow.ItemArray.Length - 1
                    Dim dataColumn As System.Data.DataColumn = inRow.Table.Columns(j)

                    If dataColumn.ColumnName <> RowVersion _
                        AndAlso dataColumn.ColumnName <> LastUpdateUserID _
                        AndAlso dataColumn.ColumnName <> LastUpdateTime Then

                        ' These two columns are compared after formatting to one decimal place.
                        ' For example, 12.34 and 12.31 both become "12.3" and count as unchanged.
                        If dataColumn.ColumnName.Equals("YosoLimitRiekiRitsu") OrElse dataColumn.ColumnName.Equals("JunzuruWariai") Then
                            Dim strIN As String = String.Format("{0:##0.0}", inRow(j))
                            Dim strOUT As String = String.Format("{0:##0.0}", outRow(j))
                            If strIN <> strOUT Then
                                '変更あり
                                Return True
                            End If
                        Else
                            ' All other columns are compared as strings after NullReplace.NStr.
                            If NullReplace.NStr(inRow(j)) <> NullReplace.NStr(outRow(j)) Then
                                '変更あり
                                Return True
                            End If
                        End If
                    End If
                Next
            Next
        End If

        Return False
    End Function


    ''' <summary>
    ''' 消費税計算が必要かどうか
    ''' </summary>
    Private Function IsNeedShohizeiCalc(ByVal komonsakiKazeiKubun As String, _
                                        ByVal menzeiShohizeiCalculateKubun As Boolean) _
        As Boolean

        Dim result As Boolean = False

        ' Tax class "1" or "2" always needs calculation. "0" needs it only when the
        ' exempt-calculation flag is True, and any other value never does.
        If "1".Equals(komonsakiKazeiKubun) OrElse _
           "2".Equals(komonsakiKazeiKubun) Then
            result = True
        ElseIf "0".Equals(komonsakiKazeiKubun) AndAlso _
               menzeiShohizeiCalculateKubun = True Then
            result = True
        Else
            result = False
        End If

        Return result
    End Function

    ''' <summary>
    ''' PJ管理区分変更時、勘定科目の区分変更フラグを操作
    ''' </summary>
    ''' <param name="isPjUse">PJ管理を利用する場合、True</param>
    Private Sub SetKanjoKamoku(ByVal isPjUse As Boolean)
        Dim MasterRows() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

        '勘定科目体系IDが4以外の場合のみ、未成工事支出金を操作する
        If ResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).KamokuTaikeiID <> 4 Then
            ' 未成工事支出金
            MasterRows = CType(ResultData.ZaiKanjoKamokuData.M_ZaiKanjoKamoku.Select("YosoKbn = " & ResultData.MiseiKojiShisyutsukin), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
            If MasterRows.Length <> 0 Then
                If isPjUse Then
                    MasterRows(0).KubunHenkoKbn = False
                    MasterRows(0).ShiyoKbn = "1"
                Else
                    MasterRows(0).KubunHenkoKbn = True
                End If
            End If
        End If

        ' 完成工事未収入金
        MasterRows = CType(ResultData.ZaiKanjoKamokuData.M_ZaiKanjoKamoku.Select("YosoKbn = " & ResultData.KanseiKojiMishunyukin), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        ' The same on/off rule applies here, without the KamokuTaikeiID condition.
        If MasterRows.Length <> 0 Then
            If isPjUse Then
                MasterRows(0).KubunHenkoKbn = False
                MasterRows(0).ShiyoKbn = "1"
            Else
                MasterRows(0).KubunHenkoKbn = True
            End If
        End If

        ' 未成工事受入金
        MasterRows = CType(ResultData.ZaiKanjoKamokuData.M_ZaiKanjoKamoku.Select("YosoKbn = " & ResultData.MiseiKojiUkeirekin), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        ' The same on/off rule applies here as well.
        If MasterRows.Length <> 0 Then
            If isPjUse Then
                MasterRows(0).KubunHenkoKbn = False
                MasterRows(0).ShiyoKbn = "1"
            Else
                MasterRows(0).KubunHenkoKbn = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' New税率を使用するかを判定する
    ''' </summary>
    ''' <param name="isUse">「New税率を使用」</param>
    ''' <returns>判定結果 True:仕訳入力開始月以前にNew税率を使用する月があり、「New税率を使用」でない</returns>
    Friend Function UseBeforeTermNewTaxCheck(isUse As Boolean) As Boolean

        ' Returns True only when a positive month count exists and the flag passed in is off.
        ' Callers pass CLng(UseBeforeTermNewTax) <> 0 as the flag.
        If useShiwakeBeforeTermNewTaxMonth > 0 AndAlso Not isUse Then
            Return True
        End If

        Return False

    End Function
    ''' <summary>
    ''' マスター履歴情報生成
    ''' </summary>
    Private Sub CreateHistoryMaster()
        ' Each changed usage flag adds one history row: master class "2" for department management
        ' and "4" for project management.
        Dim afterBasicInfoRow As ZaiBasicInfoData.M_ZaiBasicInfoRow = ResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0)

        '部門管理の使用区分
        If Not originalBasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn.Equals(afterBasicInfoRow.BumonKanriShiyoKbn) Then
            CreateHistory_ChangeShiyoKbn("2", afterBasicInfoRow.BumonKanriShiyoKbn)
        End If

        'PJ管理の使用区分
        If Not originalBasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn.Equals(afterBasicInfoRow.ProjectKanriShiyoKbn) Then
            CreateHistory_ChangeShiyoKbn("4", afterBasicInfoRow.ProjectKanriShiyoKbn)
        End If

        afterBasicInfoRow = Nothing
    End Sub

    Private Sub CreateHistory_ChangeShiyoKbn(ByVal masterKbn As String, ByVal shiyoKbn As Boolean)

        ' The history dataset is created on first use, so two changes in one save end up in the
        ' same table.
        If ResultData.ZaiHistoryMasterData Is Nothing Then
            ResultData.ZaiHistoryMasterData = New ZaiHistoryMasterData
        End If

        Dim NewRow As ZaiHistoryMasterData.M_ZaiHistoryMasterRow = ResultData.ZaiHistoryMasterData.M_ZaiHistoryMaster.NewM_ZaiHistoryMasterRow

        'カラムに値を設定
        NewRow.NJimushoID = UserContext.JimushoID
        NewRow.NNaibuID = UserContext.Komonsaki.NaibuID
        NewRow.NMasterKbn = masterKbn
        NewRow.NTimeStampDate = DateTime.Now
        ' The action class depends only on whether the setting was turned on ("20") or off ("21").
        ' The item-level ID, code and name columns are left as DBNull.
        NewRow.NActionKbn = If(shiyoKbn, "20", "21")
        NewRow.NUserID = UserContext.User.UserID
        NewRow.NKamokuNaibuID = System.DBNull.Value
        NewRow.NHojoNaibuID = System.DBNull.Value
        NewRow.NBumonNaibuID = System.DBNull.Value
        NewRow.NCode = System.DBNull.Value
        NewRow.NName = System.DBNull.Value

        'データセットにレコードを追加
        ResultData.ZaiHistoryMasterData.M_ZaiHistoryMaster.AddM_ZaiHistoryMasterRow(NewRow)

    End Sub

#End Region

End Class
