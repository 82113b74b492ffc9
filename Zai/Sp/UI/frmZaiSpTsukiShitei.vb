' Runs a dialog where the user picks a term (current or next) and a from/to month range, validates
' the choice and hands it back to the caller through KiKbn, FromTsuki and ToTsuki. On load, the
' company's last processed months decide which term radio button is preselected and which month,
' if any, appears in both month editors. ShokiSettei applies that choice, and the isLoaded flag
' keeps the radio handlers idle while it does. The OK handler runs a chain of checks: both months
' filled, not reversed, inside the fiscal year, at least one unconfirmed month, journal data
' present and, in multi-user mode, no conflicting lock. Any failure shows a message, focuses the
' offending control and sets DialogResult to None so the form stays open. A progress dialog opens
' at the start of OK, and CloseProgress closes it before each validation message and again in
' Finally.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Partial Public Class frmZaiSpTsukiShitei
    Inherits FormBase

#Region "変数定義"

    ''' <summary>選択中の入力区分データ格納用プロパティ</summary>
    Private m_KiKbn As Integer
    ''' <summary>選択月（自）格納用プロパティ</summary>
    Private m_FromTsuki As Integer
    ''' <summary> 選択月（至）格納用プロパティ</summary>
    Private m_ToTsuki As Integer
    ''' <summary> 初回ロード時の状態を表すフラグ</summary>
    Private isLoaded As Boolean
    ''' <summary>プログレスバーオブジェクト</summary>
    Private myProgress As JalnorexProgressDialog
#End Region

    ''' <summary>
    ''' 出力区分を格納する用プロパティ
    ''' </summary>
    ''' <value>出力区分</value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property KiKbn() As Integer
        Get
            ' After OK this holds 1 for the current term and 0 for the next term, the same
            ' convention as senntakuKikbn; Cancel leaves it untouched.
            Return m_KiKbn
        End Get
        Set(ByVal value As Integer)
            m_KiKbn = value
        End Set
    End Property

    ''' <summary>
    ''' 選択月（自）を格納する用プロパティ
    ''' </summary>
    ''' <value>選択月（自）</value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property FromTsuki() As Integer
        Get
            ' After OK this is the From editor's raw Value, which can be 13, not its GetTsukisu;
            ' after Cancel it is -1.
            Return m_FromTsuki
        End Get
        Set(ByVal value As Integer)
            m_FromTsuki = value
        End Set
    End Property

    ''' <summary>
    ''' 選択月（至）を格納する用プロパティ
    ''' </summary>
    ''' <value>選択月（至）</value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ToTsuki() As Integer
        Get
            ' Mirrors FromTsuki for the To editor: raw Value after OK, -1 after Cancel.
            Return m_ToTsuki
        End Get
        Set(ByVal value As Integer)
            m_ToTsuki = value
        End Set
    End Property

#Region "イベントハンドラー"

    ''' <summary>
    ''' 「帳票パターン指定」画面ロード処理
    ''' </summary>
    ''' <param name="sender">センダー元</param>
    ''' <param name="e">EventArgs</param>
    ''' <remarks></remarks>
    Private Sub frmZaiSpTsukiShitei_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' isLoaded is set only when every step below succeeds, so an exception here leaves the
        ' radio handlers inactive.
        Try

            'チェック対象の会社設定を取得する為、「会社基本情報検索 」を呼ぶ
            Dim LogicGWSharedData As ZaiFwBasicInfoLogicGW = New ZaiFwBasicInfoLogicGW()
            Dim gwdataSharedData As ZaiBasicInfoData
            Try
                gwdataSharedData = LogicGWSharedData.GetBasicInfoData(UserContext)
            Finally
                ' The gateway reference is dropped in Finally, whether or not the lookup threw.
                LogicGWSharedData = Nothing
            End Try
            Dim tsuki As Integer = 0
            '年度データ取得用ロジック
            Dim Logic As New ZaiFwTsukisuCalcLogicGW
            ' Three cases use row 0 of the basic info. If the current-term month is set and the
            ' next-term month is 0 (e.g. 5 and 0), the current term is preselected. If the
            ' current-term month is 13 and a next-term month exists (e.g. 13 and 2), the next term
            ' is preselected. Anything else falls through to an empty current-term setup.
            If gwdataSharedData.M_ZaiBasicInfo(0).SaishuShoriTsukiToki <> 0 AndAlso gwdataSharedData.M_ZaiBasicInfo(0).SaishuShoriTsukiYokuki = 0 Then

                ' A month with no input in the term becomes 0, which ShokiSettei turns into empty
                ' editors rather than a preset month.
                If Logic.HasTsukiInputCheck(UserContext, ZaiFwConst.KiKbn.TOUKI, gwdataSharedData.M_ZaiBasicInfo(0).SaishuShoriTsukiToki) = False Then
                    '事業年度内に無い場合は計算できないため終了
                    tsuki = 0
                Else
                    tsuki = gwdataSharedData.M_ZaiBasicInfo(0).SaishuShoriTsukiToki
                End If

                '最終処理月取得時候補に対して、入力が0件だった場合、候補無しにする
                ShokiSettei(optKiKbn0, ZaiFwConst.KiKbn.TOUKI, tsuki)

            ElseIf gwdataSharedData.M_ZaiBasicInfo(0).SaishuShoriTsukiToki = 13 AndAlso gwdataSharedData.M_ZaiBasicInfo(0).SaishuShoriTsukiYokuki <> 0 Then
                '最終処理月取得時候補に対して、入力が0件だった場合、候補無しにする
                If Logic.HasTsukiInputCheck(UserContext, ZaiFwConst.KiKbn.YOKUKI, gwdataSharedData.M_ZaiBasicInfo(0).SaishuShoriTsukiYokuki) = False Then
                    '事業年度内に無い場合は計算できないため終了
                    tsuki = 0
                Else
                    tsuki = gwdataSharedData.M_ZaiBasicInfo(0).SaishuShoriTsukiYokuki
                End If

                ' Same test for the next term; the next-term radio is checked and its month is
                ' preset only if HasTsukiInputCheck accepts it.
                ShokiSettei(optKiKbn1, ZaiFwConst.KiKbn.YOKUKI, tsuki)
            Else
                ' Covers, for example, both months being 0, or a current-term month other than 13
                ' while a next-term month is set.
                tsuki = 0
                ShokiSettei(optKiKbn0, ZaiFwConst.KiKbn.TOUKI, tsuki)
            End If
            'ここまで処理終了時点で初回ロード時処理フラグを立てる.
            isLoaded = True
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("画面読込時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' キーダウン時にファンクションキーを利かせるイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSpTsukiShitei_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            'F2 ← ボタン
            If e.Shift AndAlso e.KeyCode = Keys.F2 Then
                ' Shift+F2 pages the active month editor with True and Shift+F3 with False; the
                ' key is marked handled even when another control has focus.
                If TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                    CType(Me.ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(True)
                End If
                e.Handled = True
                Return
            End If
            'F3   →　ボタン
            If e.Shift AndAlso e.KeyCode = Keys.F3 Then
                If TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                    CType(Me.ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(False)
                End If
                e.Handled = True
            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("キーが押された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
    '"OK"押下時の処理。
    '選択された情報をもつDataSetを作成し、呼び出し元に返す
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        ' Steps run in a fixed order, and each failure returns to the user without evaluating the
        ' later steps.
        Try
            ShowProgress()
            '月の必須入力を行うメソッドを実行する
            '表示月(自)・(至)が必須なので両方の値がはいっていたらチェックを行う
            If IsHyoujiTsukiNotEmpty(uclFromDenpyoMonth) AndAlso IsHyoujiTsukiNotEmpty(uclToDenpyoMonth) Then

                '表示月は逆順になってはいけないため逆順になっていないかをチェックする
                If uclFromDenpyoMonth.GetTsukisu <= uclToDenpyoMonth.GetTsukisu Then

                    '選択されている期区分を取得する.デフォルト当期とする.
                    Dim senntakuKikbn As Integer = 1
                    '"翌期"がクリックされている場合は"0:翌期"を設定する.
                    If optKiKbn1.Checked Then
                        ' The 1/0 value is passed both to HasTsukiInputCheck and to the KiKbn
                        ' filter below, and matches what OK returns through KiKbn.
                        senntakuKikbn = 0
                    End If
                    '選択された月が、事業年度内に存在するかチェックする
                    '時期区分と表示月(自)チェック
                    If IsTsukiHanniNai(uclFromDenpyoMonth, senntakuKikbn) = True AndAlso IsTsukiHanniNai(uclToDenpyoMonth, senntakuKikbn) = True Then
                        Dim gw As ZaiFwTsukisuCalcLogicGW = New ZaiFwTsukisuCalcLogicGW
                        Dim expansionData As ZaiFwTsukisuExpansionData = gw.GetTsukiInfoEx(UserContext, 1)
                        ' With the current term and tsukisu 3 to 5, the filter reads "KiKbn = 1
                        ' AND (3 <= Tsukisu AND Tsukisu <= 5) AND KakuteiTsukiStatus = False". An
                        ' empty result means every month in the range is confirmed and leads to
                        ' the Zai_Err_ShiwakeKakuteiTsuki branch.
                        Dim tsukisuExpansionRows As CZaiTsukisuExpansionData.C_ZaiTsukisuExpansionRow() = CType(expansionData.TsukisuExpansionDs.C_ZaiTsukisuExpansion.Select(
                        String.Format("KiKbn = {0} AND ({1}  <= Tsukisu AND Tsukisu <= {2}) AND KakuteiTsukiStatus = False", senntakuKikbn, uclFromDenpyoMonth.GetTsukisu, uclToDenpyoMonth.GetTsukisu)),
                        CZaiTsukisuExpansionData.C_ZaiTsukisuExpansionRow())

                        '変換し、配列にいれいれる
                        '最終抽出仕訳月度が仮確定のものでない場合に処理を行う
                        If tsukisuExpansionRows.Length <> 0 Then

                            '仕訳検索年度、月度用に各年月度からの日付を取得する

                            Dim DenpyoDateFrom As Date
                            Dim DenpyoDateTo As Date
                            Try
                                ' Dates come from the editors' raw Value plus the term number, not
                                ' from GetTsukisu.
                                DenpyoDateFrom = gw.GetTsukiFromDate(UserContext, senntakuKikbn, NInt(uclFromDenpyoMonth.Value))
                                DenpyoDateTo = gw.GetTsukiToDate(UserContext, senntakuKikbn, NInt(uclToDenpyoMonth.Value))
                            Finally
                                gw = Nothing
                            End Try

                            ' The search conditions are used only to ask whether any journal data
                            ' exists in the chosen date range.
                            Dim inpData As New ZaiFw2SearchJyokenData
                            inpData.DenpyoDateYearFrom = DenpyoDateFrom.Year
                            inpData.DenpyoDateYearTo = DenpyoDateTo.Year
                            '翌年度開始月のチェックを行う
                            If CInt(uclFromDenpyoMonth.Value) = 13 Then
                                ' Month 13 is passed on as 13 instead of the calendar month of the
                                ' returned date.
                                inpData.DenpyoDateMonthFrom = CInt(uclFromDenpyoMonth.Value)
                            Else
                                inpData.DenpyoDateMonthFrom = DenpyoDateFrom.Month
                            End If
                            '翌年度開始月のチェックを行う
                            If CInt(uclToDenpyoMonth.Value) = 13 Then
                                ' Same 13 handling for the end month.
                                inpData.DenpyoDateMonthTo = CInt(uclToDenpyoMonth.Value)
                            Else
                                inpData.DenpyoDateMonthTo = DenpyoDateTo.Month
                            End If
                            inpData.DenpyoDateDayFrom = DenpyoDateFrom.Day
                            inpData.DenpyoDateDayTo = DenpyoDateTo.Day
                            ' All remaining criteria get fixed values (-1 codes, empty strings,
                            ' "0" switches, Nothing amounts), so only the date fields above
                            ' reflect the user's choice.
                            inpData.KariKamokuCodeFrom = -1
                            inpData.KariHojoCodeFrom = String.Empty
                            inpData.KariKamokuCodeTo = -1
                            inpData.KariHojoCodeTo = String.Empty
                            inpData.KariRonriKbn = "0"
                            inpData.KashiKamokuCodeFrom = -1
                            inpData.KashiHojoCodeFrom = String.Empty
                            inpData.KashiKamokuCodeTo = -1
                            inpData.KashiHojoCodeTo = String.Empty
                            inpData.KessanShiwakeKbn = "0"
                            inpData.DenpyoNumberFrom = 0
                            inpData.DenpyoNumberTo = 0
                            inpData.KingakuFrom = Nothing
                            inpData.KingakuTo = Nothing
                            inpData.Tekiyo1 = String.Empty
                            inpData.Tekiyo2 = String.Empty
                            inpData.Tekiyo3 = String.Empty
                            inpData.TekiyoRonriKbn = "0"
                            inpData.BumonKariKashiKbn = "0"
                            inpData.BumonCodeFrom = String.Empty
                            inpData.BumonCodeTo = String.Empty
                            inpData.InputKariKashiKbn = "0"
                            inpData.InputMatchKbn = "0"
                            inpData.InputKbn = String.Empty
                            inpData.ZeiritsuKariKashiKbn = "0"
                            inpData.ZeiritsuMatchKbn = "0"
                            inpData.ZeiritsuKbn = String.Empty
                            inpData.KazeiKariKashiKbn = "0"
                            inpData.KazeiMatchKbn = "0"
                            inpData.KazeiKbnFrom = -1
                            inpData.KazeiKbnTo = -1
                            inpData.SeikyuKariKashiKbn = "0"
                            inpData.SeikyuMatchKbn = "0"
                            inpData.SeikyuKbn = String.Empty
                            inpData.ZeikomiSanmanKbn = 0
                            inpData.KakuninMarkNaibuID = 0
                            inpData.FusenColorKbn = String.Empty
                            inpData.FusenText = String.Empty
                            inpData.NaibuTorihikiKbn = "0"
                            inpData.DeleteKbn = "0"
                            inpData.SortNumberKbn = "0"

                            '仕訳抽出データが存在するかを確認する
                            Dim isData As Boolean = (New ZaiFw2DenpyoSearchLogicGW()).IsShiwakeSearchData(UserContext, inpData)
                            ' The progress dialog closes before any outcome message so it does not
                            ' sit over it; the later CloseProgress calls are no-ops.
                            CloseProgress()

                            '検索処理の結果、取得出来た場合は仕訳データが存在する.
                            If isData = True Then

                                '更新処理に介入していない事をチェックする為の処理を行う
                                If ZaiFwUIUtil.IsMultiUserEnable = True Then
                                    ' The lock list uses tsukisu offset by 13 for the next term.
                                    ' For example, the next term with 2 to 4 sends 15, 16, 17,
                                    ' while the current term sends 2, 3, 4.
                                    Dim updateGetsujiSelectedData As New List(Of Integer)
                                    '更新する月情報を作成する
                                    For i As Integer = uclFromDenpyoMonth.GetTsukisu To uclToDenpyoMonth.GetTsukisu

                                        '選択された月度情報を返す
                                        updateGetsujiSelectedData.Add(i + If(optKiKbn1.Checked, 13, 0))
                                    Next

                                    Dim retCode As Integer = (New ZaiFwCommonLogicGW()).UpdateGetsujiSelecterData(UserContext, updateGetsujiSelectedData)
                                    ' Only a return code of 1 blocks OK; any other value lets the
                                    ' dialog finish.
                                    If retCode = 1 Then
                                        CloseProgress()
                                        UIUtil.ShowMessage(UserContext, "Zai_Err_OccupyShiwakeTsuki", "", "", "", "", "", "")
                                        uclFromDenpyoMonth.Focus()
                                        DialogResult = Windows.Forms.DialogResult.None
                                        Return
                                    End If

                                End If

                                '本処理に問題がなければ、遷移処理を行う

                                Me.DialogResult = Windows.Forms.DialogResult.OK
                                ' Properties are filled after DialogResult is set to OK and before
                                ' Close, so the caller reads them once the dialog returns.
                                Me.FromTsuki = CType(uclFromDenpyoMonth.Value, Integer)
                                Me.ToTsuki = CType(uclToDenpyoMonth.Value, Integer)
                                Me.KiKbn = If(optKiKbn1.Checked, 0, 1)
                                Me.Close()
                            Else
                                'データが取得出来ない場合はメッセージを表示し、終了
                                Call UIUtil.ShowMessage(UserContext, "Zai_Err_ShowNoData", "", "", "", "", "", "")
                                ' Focus goes back to the current-term radio so the user can change
                                ' the term or range.
                                optKiKbn0.Focus()
                                DialogResult = Windows.Forms.DialogResult.None
                            End If
                        Else
                            'メッセージをだし終了する
                            CloseProgress()
                            ' No unconfirmed month exists in the selected range for this term.
                            Call UIUtil.ShowMessage(UserContext, "Zai_Err_ShiwakeKakuteiTsuki", "", "", "", "", "", "")
                            optKiKbn0.Focus()
                            DialogResult = Windows.Forms.DialogResult.None
                        End If

                    End If

                Else
                    ' A From month after the To month is rejected; SetError highlights the To
                    ' editor only while the message is up.
                    CloseProgress()
                    '逆順だったらメッセージをだす
                    uclToDenpyoMonth.SetError()
                    Call UIUtil.ShowMessage(UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
                    uclToDenpyoMonth.ClearError()
                    uclToDenpyoMonth.Focus()
                    DialogResult = Windows.Forms.DialogResult.None

                End If
            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("OKボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            ' A failure anywhere in the chain keeps the dialog open instead of returning OK.
            DialogResult = Windows.Forms.DialogResult.None
        Finally
            CloseProgress()
        End Try
    End Sub

    '"キャンセル"ボタン押下時の処理。
    '値を代入せず、終了する
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            ' FromTsuki and ToTsuki set to -1 tell the caller nothing was chosen.
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.FromTsuki = -1
            Me.ToTsuki = -1
            Me.Close()
        Catch ex As Exception
            '例外が発生した時の処理
            Call UIUtil.ShowErrorMessage("キャンセルボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
    ''' <summary>
    ''' 当期押下時のイベントに対する処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub optKiKbn0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optKiKbn0.CheckedChanged
        Try

            '"当期"押下イベント
            If isLoaded AndAlso optKiKbn0.Checked = True Then
                '表示月（自）・（至）を当期に変更
                uclFromDenpyoMonth.KiKbn = ZaiFwConst.KiKbn.TOUKI
                ' Unchecking a radio button also raises CheckedChanged, so the Checked test makes
                ' only the newly selected button act. The isLoaded test skips the Checked = True
                ' that ShokiSettei sets during load.
                uclToDenpyoMonth.KiKbn = ZaiFwConst.KiKbn.TOUKI
            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("当期選択時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
    ''' <summary>
    ''' 翌期押下時のイベントに対する処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub optKiKbn1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optKiKbn1.CheckedChanged
        Try

            '翌期押下時のイベント
            If isLoaded AndAlso optKiKbn1.Checked = True Then
                '表示月（自）・（至）を翌期に変更
                uclFromDenpyoMonth.KiKbn = ZaiFwConst.KiKbn.YOKUKI
                ' Mirrors the current-term handler, switching both editors to the next term.
                uclToDenpyoMonth.KiKbn = ZaiFwConst.KiKbn.YOKUKI

            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("翌期選択時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
    ''' <summary>
    ''' 帳票パターン指定(至)KeyExitイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToDenpyoMonth_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToDenpyoMonth.KeyExit
        Try
            '表示月(至)のキー押下時に下向きキーでの遷移があった場合かつ入力が空の場合、表示月（自）の値をセットする
            If e.Key = GrapeCity.Win.Input.ExitKeys.Down AndAlso uclToDenpyoMonth.Value Is Nothing Then
                ' Leaving an empty To editor with the Down key copies From, giving a one-month
                ' range such as 4 to 4.
                uclToDenpyoMonth.Value = uclFromDenpyoMonth.Value
            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("表示月(至)からキー押下での遷移時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 表示月(自)のGuideSelectedイベント
    ''' </summary>
    ''' <param name="selectData"></param>
    ''' <remarks></remarks>
    Private Sub uclFromDenpyoMonth_GuideSelected(ByVal selectData As System.Data.DataSet) Handles uclFromDenpyoMonth.GuideSelected
        ' After a guide pick in From, focus moves on to To, and then to OK after a pick in To.
        Try
            '帳票出力（表示月（至））へフォーカスを移す
            uclToDenpyoMonth.Focus()
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("表示月(自)のガイド選択時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 表示月(至)のGuideSelectedイベント
    ''' </summary>
    ''' <param name="selectData"></param>
    ''' <remarks></remarks>
    Private Sub uclToDenpyoMonth_GuideSelected(ByVal selectData As System.Data.DataSet) Handles uclToDenpyoMonth.GuideSelected
        ' Choosing a To month from the guide leaves the user on OK, ready to confirm.
        Try
            'OKボタン押下へフォーカスを移す
            btnOK.Focus()
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("表示月(至)のガイド選択時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "Privateメソッド"

    ''' <summary>
    ''' 初期設定処理
    ''' </summary>
    ''' <param name="kikbnRadioButton">対象オブジェクト</param>
    ''' <param name="outputKiKbn">出力区分</param>
    ''' <param name="shoriTsuki">処理月</param>
    ''' <remarks></remarks>
    Private Sub ShokiSettei(ByVal kikbnRadioButton As JalnorexRadioButton, ByVal outputKiKbn As ZaiFwConst.KiKbn, ByVal shoriTsuki As Integer)

        '処理区分要素「期区分」設定
        kikbnRadioButton.Checked = True

        '表示月要素「期区分」設定
        Me.uclFromDenpyoMonth.KiKbn = outputKiKbn
        ' Checked = True above raises CheckedChanged, which does nothing during load, so the
        ' editors' term is set here directly.
        Me.uclToDenpyoMonth.KiKbn = outputKiKbn
        '表示月要素「初期表示設定」設定
        If shoriTsuki = 0 Then
            ' A shoriTsuki of 0 means no usable month, so both editors start empty; otherwise both
            ' show the same month.
            Me.uclFromDenpyoMonth.Value = Nothing
            Me.uclToDenpyoMonth.Value = Nothing
        Else
            Me.uclFromDenpyoMonth.Value = shoriTsuki
            Me.uclToDenpyoMonth.Value = shoriTsuki

        End If

    End Sub

    ''' <summary>
    ''' 月指定入力判定
    ''' </summary>
    ''' <param name="denpyoMonth">対象オブジェクト</param>
    ''' <returns>月入力済の場合、TRUE</returns>
    ''' <remarks></remarks>
    Private Function IsHyoujiTsukiNotEmpty(ByVal denpyoMonth As ZaiFwTsukiAppointTextEditor) As Boolean

        ' The result starts as False and becomes True only when the editor has a value.
        IsHyoujiTsukiNotEmpty = False

        '月が入力されているか判定
        If denpyoMonth.Value Is Nothing Then
            'メッセージをだし終了する
            CloseProgress()
            '月が未入力の場合、メッセージをだして終了する
            denpyoMonth.SetError()
            ' The progress dialog is closed first so the message is not hidden, and DialogResult
            ' None keeps the form open.
            Call UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
            denpyoMonth.ClearError()
            denpyoMonth.Focus()
            DialogResult = Windows.Forms.DialogResult.None

        Else
            IsHyoujiTsukiNotEmpty = True
        End If

    End Function

    ''' <summary>
    ''' 入力された月が事業年度内に存在するかチェック
    ''' </summary>
    ''' <param name="denpyoMonth">対象オブジェクト</param>
    ''' <param name="senntakuKikbn">選択されている期区分</param>
    ''' <returns>存在するならTRUE</returns>
    ''' <remarks></remarks>
    Private Function IsTsukiHanniNai(ByVal denpyoMonth As ZaiFwTsukiAppointTextEditor, ByVal senntakuKikbn As Integer) As Boolean

        ' The False branch has no Return, so the function returns the default False after showing
        ' Zai_Err_JigyonendoHanni.
        Dim Logic As New ZaiFwTsukisuCalcLogicGW
        '時期区分と表示月(自)チェック
        If Logic.HasTsukiInputCheck(UserContext, senntakuKikbn, CInt(denpyoMonth.Value)) = False Then
            CloseProgress()
            denpyoMonth.SetError()
            '表示月(自)が事業年度内に無い場合は終了
            Call UIUtil.ShowMessage(UserContext, "Zai_Err_JigyonendoHanni", "", "", "", "", "", "")
            denpyoMonth.ClearError()
            denpyoMonth.Focus()
            DialogResult = Windows.Forms.DialogResult.None
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' プログレス生成処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowProgress()
        ' A new progress dialog is created on each call and tracked in myProgress so CloseProgress
        ' can find it.
        myProgress = New JalnorexProgressDialog()
        myProgress.Title = "処理中....."
        myProgress.Message = "ただいま処理中です。" & vbCrLf & "しばらくお待ちください。"
        myProgress.TextVisible = True
        myProgress.UseTimer = True
        myProgress.Maximum = 100
        myProgress.Style = Infragistics.Win.UltraWinProgressBar.ProgressBarStyle.Default
        ' Show(Me) is modeless and owned by this form, so the OK handler keeps running while the
        ' dialog is visible.
        myProgress.Show(Me)
    End Sub
    ''' <summary>
    ''' プログレス終了処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CloseProgress()
        ' The null check and reset make repeated calls harmless, which lets validation paths and
        ' Finally both call this.
        If myProgress IsNot Nothing Then
            myProgress.Close()
            myProgress = Nothing
        End If
    End Sub

#End Region

End Class
