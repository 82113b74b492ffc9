' Collects the user's choices for a comparative financial statement print job and sends them to a
' report service. The choices are paper size, which prior-period amount fills the comparison
' column, the amount unit, and which sections to output. On load, GetOutputData fills two cached
' rows, the output style and the basic info. SetChohyoSelectVisible, SetChukiEnabled,
' SetChohyoName and the F9 handler all read those rows, so the fetch must come first. F9 turns the
' radio buttons into an instruction object and asks the service gateway for report data. After a
' series of confirmations it hands the result to the report engine. F6 edits the output style in a
' dialog and then reloads the cached rows.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Ks.Data

''' <summary>
''' A print-instruction form. Its state is the two cached master rows plus the radio buttons, which
''' are read again on every F9 press.
''' </summary>
Public Class frmZaiKsHikakuOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase
    '↑ソースを手修正しました。 ZaiLibからの修正

#Region "定数定義"
    '現在の期
    Const Toki As Integer = 1
    ''' <summary>
    ''' 横打ち制御文字
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Yokogata As String = "0"

    '出力様式の決算黒塗り制御
    ''' <summary>決算黒塗り制御:する</summary>
    ''' <remarks></remarks>
    Private Const Makes As Boolean = True        '決算黒塗り制御:する
    ''' <summary>決算黒塗り制御:しない</summary>
    ''' <remarks></remarks>
    Private Const NoMakes As Boolean = False     '決算黒塗り制御:しない

    ''' <summary>出力様式 出力の種類 A4</summary>
    ''' <remarks></remarks>
    Private Const OutputSyuruiA4 As Integer = 0    '出力の種類 A4
    ''' <summary>出力様式 出力の種類 A3</summary>
    ''' <remarks></remarks>
    Private Const OutputSyuruiA3 As Integer = 1    '出力の種類 A3

    '出力様式の前年期金額制御
    ''' <summary>前期の欄の金額制御 前期末</summary>
    ''' <remarks></remarks>
    Private Const ZenkiMatsu As Integer = 0      '前期末
    ''' <summary>前期の欄の金額制御 前期同月</summary>
    ''' <remarks></remarks>
    Private Const ZenkiDotsuki As Integer = 1    '前期同月

    '出力様式の金額単位制御
    ''' <summary>出力様式の金額単位制御 円</summary>
    ''' <remarks></remarks>
    Private Const Yen As Integer = 0      '円
    ''' <summary>出力様式の金額単位制御 千円</summary>
    ''' <remarks></remarks>
    Private Const SenYen As Integer = 1   '千円

    '帳票選択制御
    ''' <summary>表紙 出力する</summary>
    ''' <remarks></remarks>
    Private Const HyoshiOut As Boolean = True    '表紙 出力する
    ''' <summary>表紙 出力しない</summary>
    ''' <remarks></remarks>
    Private Const HyoshiNoOut As Boolean = False '表紙 出力しない
    ''' <summary>資産の部 出力する</summary>
    ''' <remarks></remarks>
    Private Const ShisanOut As Boolean = True   '資産の部 出力する
    ''' <summary>資産の部 出力しない</summary>
    ''' <remarks></remarks>
    Private Const ShisanNoput As Boolean = False    '資産の部 出力しない
    ''' <summary>負債・純資産の部 出力する</summary>
    ''' <remarks></remarks>
    Private Const FusaiJunShisanOut As Boolean = True   '負債・純資産の部 出力する
    ''' <summary>負債・純資産の部 出力しない</summary>
    ''' <remarks></remarks>
    Private Const FusaiJunShisanNoOut As Boolean = False    '負債・純資産の部 出力しない
    ''' <summary>損益計算書 出力する</summary>
    ''' <remarks></remarks>
    Private Const SonekiKeisansyoOut As Boolean = True   '損益計算書 出力する
    ''' <summary>損益計算書 出力しない</summary>
    ''' <remarks></remarks>
    Private Const SonekiKeisansyoNoOut As Boolean = False    '損益計算書 出力しない
    ''' <summary>販売・一般管理費 出力する</summary>
    ''' <remarks></remarks>
    Private Const HanbaiIppankanribuOut As Boolean = True   '販売・一般管理費 出力する
    ''' <summary>販売・一般管理費 出力しない</summary>
    ''' <remarks></remarks>
    Private Const HanbaiIppankanribuNoOut As Boolean = False    '販売・一般管理費 出力しない
    ''' <summary>製造原価報告書 出力する</summary>
    ''' <remarks></remarks>
    Private Const SeizoGenkaHokokusyoOut As Boolean = True  '製造原価報告書 出力する
    ''' <summary>製造原価報告書 出力しない</summary>
    ''' <remarks></remarks>
    Private Const SeizoGenkaHokokusyoNoOut As Boolean = False   '製造原価報告書 出力しない
    ''' <summary>株主資本等変動報告書(利益金処分計算書) 出力する</summary>
    ''' <remarks></remarks>
    Private Const KabuShihoHendoHokokusyoOut As Boolean = True  '株主資本等変動報告書(利益金処分計算書) 出力する
    ''' <summary>株主資本等変動報告書(利益金処分計算書) 出力しない</summary>
    ''' <remarks></remarks>
    Private Const KabuShihoHendoHokokusyoNoOut As Boolean = False   '株主資本等変動報告書(利益金処分計算書) 出力しない
    ''' <summary>注記 出力する</summary>
    ''' <remarks></remarks>
    Private Const ChukiOut As Boolean = True '注記 出力する
    ''' <summary>注記 出力しない</summary>
    ''' <remarks></remarks>
    Private Const ChukiNoOut As Boolean = False  '注記 出力しない
    ''' <summary>役員等の情報 出力する</summary>
    ''' <remarks></remarks>
    Private Const YakuinDataOut As Boolean = True    '役員等の情報 出力する
    ''' <summary>役員等の情報 出力しない</summary>
    ''' <remarks></remarks>
    Private Const YakuinDataNoOut As Boolean = False '役員等の情報 出力しない

    ''' <summary>
    ''' Message keys for UIUtil.ShowMessage. The first is shown when every section is set to not
    ''' output, and the second when the service finds no data to print.
    ''' </summary>
    Private Const ErrChohyoSentakuNoList As String = "Zai_Err_ChohyoSentakuNoList"
    Private Const ErrOutputNoData As String = "Zai_Err_OutputNoData"
    ''' <summary>
    ''' The F9 confirmation for printing the equity statement on A3 uses one of these two keys.
    ''' Which one depends on KabunushiShihontoKeisanshoMakeKbn: "2" selects the ShainShihon key, and
    ''' any other value selects the Kabunushi key.
    ''' </summary>
    Private Const ConKabunushiA3 As String = "Zai_Con_KabunushiA3"
    Private Const ConShainA3 As String = "Zai_Con_ShainShihonA3"
    ''' <summary>
    ''' Confirmation key shown when the service result has HonShitenFlag set. Only a No answer
    ''' cancels the print.
    ''' </summary>
    Private Const ConHonshitenKanjoZandaka As String = "Zai_Con_HonshitenKanjoZandaka"

    ''' <summary>帳票選択の全帳票選択</summary>
    ''' <remarks></remarks>
    Private Const HikakuAll As String = "1"  '帳票選択の全帳票選択
    ''' <summary>表示帳票の比較決算書出力のタイトル部分表示</summary>
    ''' <remarks></remarks>
    Private Const HikakuReportName As String = "比較決算報告書"
    ''' <summary>
    ''' Suffix appended to the report title when HikakuKessanYoshiShuruiKbn is "1", giving
    ''' "比較決算報告書(全科目)".
    ''' </summary>
    Private Const ZenkamokuReportName As String = "(全科目)"
    Private Const KabuHendoKeisanshoKbn As String = "0"
    Private Const RiekiShobunKeisanshoKbn As String = "1"

#End Region

#Region "メンバー変数の定義"
    ''' <summary>
    ''' The first row of the output style table and the first row of the basic info table. Both are
    ''' filled by GetOutputData. They stay Nothing on the first load, or keep their previous values,
    ''' if that fetch fails, because GetOutputData reports the error itself instead of rethrowing.
    ''' </summary>
    Private m_ZaiOutputStyle As Zai.Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow
    Private m_ZaiBasicInfo As Zai.Fw.Data.ZaiBasicInfoData.M_ZaiBasicInfoRow
    ''' <summary>決算処理より全終了で押下されたかどうか</summary>
    ''' <remarks></remarks>
    Private m_IsAllClose As Boolean
#End Region

#Region "コンストラクタ"
    Public Sub New()
        MyBase.new()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub
#End Region

#Region "プロパティの定義"
    ''' <summary>決算処理より全終了で押下されたかどうか</summary>
    Friend Property IsAllClose() As Boolean
        Get
            ' Set by the caller before the form is shown. Load reads it once to decide whether
            ' Shift+F12 (close everything) is offered.
            Return m_IsAllClose
        End Get
        Set(ByVal Value As Boolean)
            m_IsAllClose = Value
        End Set
    End Property
#End Region


#Region "画面ロード時処理"
    ''' <summary>
    ''' 画面ロード時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiKsHikakuOutput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The order matters: GetOutputData must run before any step below, because each of them
        ' reads m_ZaiOutputStyle or m_ZaiBasicInfo.
        Try

            '出力様式マスタの出力内容をデータレイヤーに取得にいく
            GetOutputData()

            '入力情報設定
            Dim InputInfo As New ZaiKsInputHolder()
            ' If DataHolder is not a ZaiKsInputHolder, the cast throws and the Catch at the end of
            ' this method reports it.
            InputInfo = CType(DataHolder, ZaiKsInputHolder)

            ' Or evaluates both comparisons. Normal and KessanMiroku settlements let the user
            ' choose the prior-column basis; KessanHanki fixes it; any other value is rejected
            ' below.
            If InputInfo.KessanKbn = KbnKessanShori.KbnNormal Or InputInfo.KessanKbn = KbnKessanShori.KbnKessanMiroku Then '年次・４半期の場合
                pnlZenkiranOutput.Enabled = True '前期欄の選択可能
                'A3比較決算書出力の場合は前期の欄に出力する金額は円で出力するので処理で制御
                If m_ZaiBasicInfo.KabunushiShihontoKeisanshoMakeKbn = "1" Then
                    ' Only when KabunushiShihontoKeisanshoMakeKbn is "1". If prior-period balances
                    ' exist, the unit is forced to yen; otherwise the prior column is forced to
                    ' the same month of the prior period. The panel stays enabled in both cases.
                    If InputInfo.ZenkiKingakuKbn = True Then
                        '前期残高が設定されている場合
                        optOutputTanni0.Checked = True   '出力単位を円で固定
                    Else
                        '前期残高が設定されていない場合
                        optZenkiranOutput1.Checked = True '前期同月で固定
                    End If
                End If
            ElseIf InputInfo.KessanKbn = KbnKessanShori.KbnKessanHanki Then '前期実施の場合
                ' For KessanHanki the prior column is always the same month of the prior period.
                ' Disabling the panel keeps the user from changing it, so
                ' GetHikakuKessanshoOutputData always sends ZenkiDotsuki.
                optZenkiranOutput1.Checked = True '前期同月で固定
                pnlZenkiranOutput.Enabled = False '活性制御するよう変更（１／２２）
            Else
                'エラー
                Throw New Framework.Library.Pap05ArgumentException("前期の欄に出力する金額にエラーデータがあります。")
            End If

            'ロード時帳票表示設定
            SetChohyoSelectVisible()

            '注記・資産の部・役員の部の初期表示制御
            SetChukiEnabled()

            'ロード時にモジュールをロード
            GetReportList(New String() {"KsKessansho"})

            'デフォルト帳票名と帳票エンジン帳票名設定
            ChangeReportName("ZaiKsKessanshoOutputEdit") = HikakuReportName

            ' Reads the first row of m_ReportList, so it must follow GetReportList above.
            SetChohyoName()

            '取扱１２終了時からのアクセスの場合
            If IsAllClose = False Then
                '終了ボタンを非活性にする
                uclFunction.SF12KeyText = String.Empty
                ' When the form was not opened from the close-everything path, Shift+F12 is hidden
                ' and disabled, so frmZaiKsOutput_SF12KeyDown cannot be reached from the function
                ' keys.
                uclFunction.SF12Enabled = False
            End If

        Catch ex As Exception
            ' Every load failure ends here, including the unknown-KessanKbn exception and cast
            ' errors. The message is shown and the form still opens.
            UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "出力種類ラジオボタンイベント"

#Region "Ａ３選択時イベント"
    ''' <summary>
    ''' A3 printing allows one-sided output only. Simplex is checked and all three duplex choices
    ''' are locked. This happens only when printing is the selected destination.
    ''' </summary>
    Private Sub OutputSyurui1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optA3.Click
        Try
            '印刷選択の場合のみ行なう
            If Me.optPrintOut.Checked = True Then
                'Ａ３選択時 片面にチェックを入れる
                optSimplex.Checked = True
                optSimplex.Enabled = False
                optManualDuplex.Enabled = False
                optAutoDuplex.Enabled = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("Ａ３ラジオボタンの選択処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "Ａ４選択時イベント"
    ''' <summary>
    ''' Switching back to A4 while printing unlocks the duplex choices and resets the selection to
    ''' simplex.
    ''' </summary>
    Private Sub OutputSyurui0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optA4.Click
        Try
            '印刷選択の場合のみ行なう
            If Me.optPrintOut.Checked = True Then
                optSimplex.Checked = True
                optSimplex.Enabled = True
                optManualDuplex.Enabled = True
                optAutoDuplex.Enabled = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("Ａ４ラジオボタンの選択処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

#End Region

#Region "出力先選択時イベント"
    ''' <summary>
    ''' Choosing printing after A3 is already selected applies the same simplex-only lock as the A3
    ''' click. Either order of clicks therefore ends in the same state.
    ''' </summary>
    Private Sub optPrintOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optPrintOut.Click
        Try
            If optA3.Checked = True Then
                optSimplex.Checked = True
                optSimplex.Enabled = False
                optManualDuplex.Enabled = False
                optAutoDuplex.Enabled = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("印刷ラジオボタンの選択処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "F６キーのイベント(出力様式設定)"
    ''' <summary>
    ''' F６キーのイベント(出力様式設定)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKsHikakuOutput_F6KeyDown() Handles Me.F6KeyDown
        ' Opens the output style editor modally. It passes the current paper size and then reloads
        ' the cached style, because the user may have changed the notes setting or the layout
        ' kind.
        Try

            '紐付くフォームに渡す情報をデータホルダーへ格納
            Dim dh As New Zai.Fw2.UI.ZaiFw2KessanYoshikiSetteiHolder

            ' Any state other than A4 checked is passed as A3.
            If optA4.Checked Then
                dh.OutputShurui = ZaiKsOutputStyleData.KessanOutputTypeKbn.A4
            Else
                dh.OutputShurui = ZaiKsOutputStyleData.KessanOutputTypeKbn.A3
            End If

            ' Using disposes the dialog once ShowDialog returns, whatever the result was.
            Using frm As New Zai.Fw2.UI.frmZaiFw2PrintStyleInput
                FormController.Instance.ShowDialog(frm, Me, dh)
            End Using

            '出力様式設定部分を初期表示
            GetOutputData()
            '出力制御設定部分を初期表示
            SetChukiEnabled()
            SetChohyoName()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力様式登録・訂正画面の呼び出し処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "F9キーのイベント(印刷処理)"
    ''' <summary>
    ''' F9キーのイベント(印刷処理)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKsHikakuOutput_F9KeyDown() Handles Me.F9KeyDown
        Try

            ' Receives BalanceErrorKbn from the first balance-check row. The value 1 opens the
            ' balance error dialog.
            Dim Err As Integer          'エラーメッセージ格納変数

            '全ラジオボタンで非出力が選択されているかチェック
            If CheckAllNoOutput() Then
                'ワーニングメッセージを出して終了
                UIUtil.ShowMessage(Me.UserContext, ErrChohyoSentakuNoList)
                ' Stops before any service call when all nine "not output" buttons are checked,
                ' because there would be nothing to print.
                Exit Sub
            End If

            'Ａ４様式で株主資本等変動計算書をＡ３出力する場合は確認メッセージを出力する。
            If m_ZaiBasicInfo.KabunushiShihontoKeisanshoMakeKbn <> "1" Then
                ' Asks for confirmation only when all four conditions hold: the basic info kind is
                ' not "1", the equity statement is set to output, the saved style type is "0", and
                ' A3 is selected. And evaluates all the operands.
                If optKabunushiShihonsyo0.Checked = True AndAlso m_ZaiOutputStyle.KessanOutPutTypeKbn.Equals("0") And optA3.Checked = True Then
                    ' Any answer other than Yes cancels the print.
                    If UIUtil.ShowMessage(Me.UserContext, If(m_ZaiBasicInfo.KabunushiShihontoKeisanshoMakeKbn = "2", ConShainA3, ConKabunushiA3)) <> DialogResult.Yes Then
                        Exit Sub
                    End If
                End If
            End If

            '帳票出力に必要なデータを取得
            Dim outputData As New Zai.Ks.Data.ZaiKsKessanshoShijiData
            ' Throws if any radio group has neither of its buttons checked. The Catch at the end
            ' of this handler reports it.
            outputData = GetHikakuKessanshoOutputData()

            '印刷するデータを検索
            Dim result As New Zai.Ks.Data.ZaiKsKessanshoResultData
            Dim gw As New Zai.Ks.UI.ServiceGateway.ZaiKsKessanshoOutputCreateLogicGW
            result = gw.HikakuKessanshoCreateReportData(Me.UserContext, outputData)
            ' Attaches the instruction to the result so that the report receives both the data and
            ' the settings that produced it.
            result.KessanshoShiji = outputData

            '黒塗り表示する出力単位データなしの場合エラー処理を行なう
            If result.OutputDataUmuFlag = False Then
                ' The service found nothing to output for the chosen settings, so no report is
                ' started.
                UIUtil.ShowMessage(Me.UserContext, ErrOutputNoData)
                Exit Sub
            End If

            If result.HonShitenFlag = True Then
                ' Only an explicit No stops the print; any other result continues.
                Dim ret = UIUtil.ShowMessage(Me.UserContext, ConHonshitenKanjoZandaka)
                If ret = DialogResult.No Then
                    Exit Sub
                End If
            End If

            'エラーデータのチェック処理
            Err = result.ZaiBalanceCheckDS.C_ZaiBalanceCheck(0).BalanceErrorKbn
            ' Reads the first row only; an empty balance-check table raises an index error that
            ' the Catch reports. In the balance error dialog, Cancel stops the print and any other
            ' result continues.
            If Err = 1 Then
                Using frm As New Zai.Fw2.UI.frmZaiFw2BalanceError
                    frm.CallsForm = CallsBalanceCheck.ShisanShori
                    frm.BalanceCheck = result.ZaiBalanceCheckDS
                    Dim dr = FormController.Instance.ShowDialog(frm, Me, Nothing)
                    If dr = DialogResult.Cancel Then
                        Exit Sub
                    End If
                End Using
            End If

            '未知システムコードの科目が存在する場合はメッセージを表示します。
            If result.MishiteiKamokuListDs.C_ZaiChohyoMishiteiKamokuList.Count > 0 Then
                ' i starts at 0. It counts the rows appended so far and decides which separator
                ' goes before each entry.
                Dim i As Integer
                Dim demiliter As String
                Dim msg As New System.Text.StringBuilder
                Dim ent As Zai.Fw.Data.CZaiChohyoMishiteiKamokuListData.C_ZaiChohyoMishiteiKamokuListRow

                ' An empty filter with a sort string returns every row ordered by KamokuCodeChar,
                ' so the list is shown in code order.
                For Each ent In result.MishiteiKamokuListDs.C_ZaiChohyoMishiteiKamokuList.Select("", "KamokuCodeChar asc")
                    demiliter = String.Empty    '区切文字
                    ' Places two entries per line. The first entry has no prefix, odd positions
                    ' get a comma, and even positions after the first get a line break. For four
                    ' entries A, B, C and D the result is A,B, a line break, then C,D.
                    If i > 0 Then
                        If i Mod 2 = 0 Then
                            demiliter = vbCrLf
                        Else
                            demiliter = ","
                        End If
                    End If

                    ' Pads each name to 16 Shift_JIS bytes so the columns line up. A two-character
                    ' full-width name counts as 4 bytes and gets 12 spaces. Math.Max gives 0
                    ' padding for names longer than 16 bytes.
                    msg.AppendFormat("{0}{1}:{2}{3}", demiliter, ent.KamokuCodeChar, ent.KamokuHyojiName, Space(Math.Max(0, 16 - LenB(ent.KamokuHyojiName))))
                    i += 1
                Next

                ' The built list replaces the KamokuList placeholder in the message. No cancels
                ' the print; other answers continue.
                If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_NotOutputKamoku1", "KamokuList", msg.ToString) = DialogResult.No Then
                    Exit Sub
                End If
            End If

            '印刷データをセットする
            Dim shijiData As New PrintShijiDataInfo()
            ' Registers the result under the same report key that Load retitled with
            ' ChangeReportName.
            shijiData.Add("ZaiKsKessanshoOutputEdit", Nothing, result)

            '帳票データの印刷処理
            Me.ReportStartCallingAuto(shijiData)
            shijiData = Nothing

        Catch ex As Exception
            ' Any exception from the steps above ends here, including the service call and the
            ' radio-group checks.
            UIUtil.ShowErrorMessage("印刷処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "F12キーのイベント(画面終了)"
    ''' <summary>
    ''' F12キーのイベント(画面終了)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKsOutput_F12KeyDown() Handles Me.F12KeyDown
        ' Closes only this form.
        Try
            '終了処理
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "Shift+F12キーのイベント(システム全終了)"
    ''' <summary>
    ''' Shift+F12キーのイベント(システム全終了)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKsOutput_SF12KeyDown() Handles Me.SF12KeyDown
        ' Validate runs the focused control's validation first. If it fails, the close-everything
        ' call is skipped.
        Try
            '入力チェック
            If Me.Validate = False Then Exit Sub

            'システムの全終了
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("システム全終了時の処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "関数"

#Region "注記の制御を行なう(SetChukiEnabled)"
    ''' <summary>
    ''' 注記の制御を行なう
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetChukiEnabled()

        '別紙の場合
        If m_ZaiOutputStyle.KessanChukiBesshiKbn = True Then
            '注記を出力する・しないを選択できるようにする
            pnlChuki.Enabled = True
        Else
            '別紙でない場合は『する』を選択できないようにする。
            optChuki1.Checked = True
            ' When notes are not printed on a separate sheet, "not output" is checked before the
            ' panel is disabled. As a result, GetHikakuKessanshoOutputData always sends ChukiNoOut
            ' in that case.
            pnlChuki.Enabled = False
        End If

    End Sub
#End Region

    ''' <summary>
    ''' 出力様式の取得処理(GetOutputData)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetOutputData()

        ' Called from Load and again after F6. Each call overwrites both cached rows with fresh
        ' data from the service.
        Try
            Dim gw As New Zai.Ks.UI.ServiceGateway.ZaiKsOutputBusinessLogicGW
            Dim result As Zai.Ks.Data.ZaiKsOutputResultData = gw.GetData(Me.UserContext)
            ' An empty output style table is reported through the Catch below. The caller
            ' continues with whatever the fields held before.
            If result.ZaiOutputStyleData.M_ZaiOutputStyle.Count = 0 Then
                Throw New Framework.Library.Pap05ArgumentException("出力様式にデータがありません。")
            End If

            ' Only the first row of each table is used. An empty basic info table raises an index
            ' error that the same Catch reports.
            m_ZaiOutputStyle = result.ZaiOutputStyleData.M_ZaiOutputStyle(0)
            m_ZaiBasicInfo = result.ZaiBasicInfoData.M_ZaiBasicInfo(0)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力様式の取得処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 比較決算書モジュール帳票に渡す為の出力データ取得(GetHikakuKessanshoOutputData)
    ''' </summary>
    ''' <returns>出力設定データ</returns>
    ''' <remarks>期間項目 出力開始月、出力期数、出力単位は返してはダメ！</remarks>
    Private Function GetHikakuKessanshoOutputData() As Zai.Ks.Data.ZaiKsKessanshoShijiData

        '入力情報設定
        Dim InputInfo As ZaiKsInputHolder = CType(DataHolder, ZaiKsInputHolder)

        '■月数取得のためのメソッド使用準備
        Dim ConvertLogic As New Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW
        '開始年月からの月数を求める

        Dim outputData As New Zai.Ks.Data.ZaiKsKessanshoShijiData

        ' Fills a new instruction object on every call. Nothing from a previous F9 press is
        ' reused.
        outputData.KessanKbn = InputInfo.KessanKbn          '決算区分

        '共通
        If InputInfo.KessanKbn <> KbnKessanShori.KbnKessanHanki Then '前期実施以外の場合
            ' Skipped for KessanHanki, which instead sends its month counts through the two
            ' Shihanki fields below.
            outputData.OutputTsukisu = ConvertLogic.ConvertTsukiToTsukisu(Me.UserContext, 1, InputInfo.FromOutputMonth) '表１期目の開始月
        End If
        outputData.ShihankiKbn = InputInfo.ShihankiKbn      '抽出上半期

        '４半期の場合のみ設定
        If InputInfo.KessanKbn = KbnKessanShori.KbnKessanHanki Then '４半期の場合
            ' For KessanHanki the From and To months are each converted to month counts through
            ' the service gateway. All other settlement kinds send 0 in both fields.
            outputData.FromShihankiOutputTsukisuu = ConvertLogic.ConvertTsukiToTsukisu(Me.UserContext, 1, InputInfo.FromOutputMonth)   '表１期目の開始月（上半期の場合は上半期の開始月、下半期の場合は下半期の開始月）
            outputData.ToShihankiOutputTsukisuu = ConvertLogic.ConvertTsukiToTsukisu(Me.UserContext, 1, InputInfo.ToOutputMonth) '表２期目の開始月（上半期の場合は1の表の下半期開始月、下半期の場合は1の表の上半期開始月）
        Else
            outputData.FromShihankiOutputTsukisuu = 0        '値を設定されないデフォルト値
            outputData.ToShihankiOutputTsukisuu = 0          '値を設定されないデフォルト値
        End If


        'Excel出力かどうか
        If optExcel.Checked Then
            ' The Excel flag is the only destination setting copied here. Printing itself is
            ' driven by the report engine call in F9.
            outputData.ExcelOutputKbn = True
        Else
            outputData.ExcelOutputKbn = False
        End If

        '比較決算書独自項目
        'ＡＴＯＭ出力設定
        If optA4.Checked Then
            ' Each group below accepts only its two buttons. If neither button is checked the
            ' method throws instead of sending a default, and the F9 Catch reports the error.
            outputData.OutputShurui = ZaiKsOutputStyleData.KessanOutputTypeKbn.A4       'Ａ４
        ElseIf optA3.Checked Then
            outputData.OutputShurui = ZaiKsOutputStyleData.KessanOutputTypeKbn.A3       'Ａ３
        Else
            'エラー
            Throw New Framework.Library.Pap05ArgumentException("出力の種類にエラーデータがあります。")
        End If

        If optZenkiranOutput0.Checked Then
            ' Maps the radio buttons to the enum values of ZaiKsOutputStyleData. Load may have
            ' fixed this choice depending on the settlement kind.
            outputData.ZenkiOutputKingaku = ZaiKsOutputStyleData.ZenkiOutputKingakuKbn.ZenkiMatsu        '前期末
        ElseIf optZenkiranOutput1.Checked Then
            outputData.ZenkiOutputKingaku = ZaiKsOutputStyleData.ZenkiOutputKingakuKbn.ZenkiDotsuki     '前期同月
        Else
            'エラー
            Throw New Framework.Library.Pap05ArgumentException("前期の欄に出力する金額にエラーデータがあります。")
        End If

        If optOutputTanni0.Checked Then
            ' Load may have forced yen when the basic info kind is "1" and prior-period balances
            ' exist.
            outputData.KingakuTanni = ZaiKsOutputStyleData.KingakuOutputTanniKbn.Yen    '円
        ElseIf optOutputTanni1.Checked Then
            outputData.KingakuTanni = ZaiKsOutputStyleData.KingakuOutputTanniKbn.SenYen '千円
        Else
            'エラー
            Throw New Framework.Library.Pap05ArgumentException("金額単位にエラーデータがあります。")
        End If

        '表紙の出力制御
        If optHyoshi0.Checked Then
            ' The section flags use the Boolean constants: True means output and False means omit.
            ' CheckAllNoOutput has already ensured that at least one of them is True.
            outputData.HyoshiOutputKbn = HyoshiOut 'する
        ElseIf optHyoshi1.Checked Then
            outputData.HyoshiOutputKbn = HyoshiNoOut 'しない
        Else
            'エラー
            Throw New Framework.Library.Pap05ArgumentException("表紙にエラーデータがあります。")
        End If

        '資産の部の出力制御
        If optShisannobu0.Checked Then
            outputData.ShisanOutputKbn = ShisanOut 'する
        ElseIf optShisannobu1.Checked Then
            outputData.ShisanOutputKbn = ShisanNoput 'しない
        Else
            'エラー
            Throw New Framework.Library.Pap05ArgumentException("資産の部にエラーデータがあります。")
        End If

        '負債・純資産の部の出力制御
        If optFusaiJunshisannobu0.Checked Then
            outputData.FusaiJunshisanOutputKbn = FusaiJunShisanOut 'する
        ElseIf optFusaiyunshisannobu1.Checked Then
            outputData.FusaiJunshisanOutputKbn = FusaiJunShisanNoOut 'しない
        Else
            'エラー
            Throw New Framework.Library.Pap05ArgumentException("負債・純資産の部にエラーデータがあります。")
        End If

        '損益計算書の出力制御
        If optSonekiCalchyo0.Checked Then
            outputData.PlOutputKbn = SonekiKeisansyoOut 'する
        ElseIf optSonekiCalchyo1.Checked Then
            outputData.PlOutputKbn = SonekiKeisansyoNoOut 'しない
        Else
            'エラー
            Throw New Framework.Library.Pap05ArgumentException("損益計算書にエラーデータがあります。")
        End If

        '販売・一般管理費の出力制御
        If optHanbaiIppankanrihi0.Checked Then
            outputData.HanbaihiOutputKbn = HanbaiIppankanribuOut 'する
        ElseIf optHanbaiIppankanrihi1.Checked Then
            outputData.HanbaihiOutputKbn = HanbaiIppankanribuNoOut 'しない
        Else
            'エラー
            Throw New Framework.Library.Pap05ArgumentException("販売・一般管理部にエラーデータがあります。")
        End If

        ' 製造原価報告書の出力制御
        If optSeizogenkahoukokusyo0.Checked Then
            outputData.SeizoOutputKbn = SeizoGenkaHokokusyoOut 'する
        ElseIf optSeizogenkahoukokusyo1.Checked Then
            outputData.SeizoOutputKbn = SeizoGenkaHokokusyoNoOut 'しない
        Else
            'エラー
            Throw New Framework.Library.Pap05ArgumentException("製造原価報告書にエラーデータがあります。")
        End If

        '株主資本等変動報告書(利益金処分計算書)の出力制御
        If optKabunushiShihonsyo0.Checked Then
            ' The label on this group changes with KabunushiShihontoKeisanshoMakeKbn, but the flag
            ' always goes to KabunushiOutputKbn.
            outputData.KabunushiOutputKbn = KabuShihoHendoHokokusyoOut 'する
        ElseIf optKabunushiShihonsyo1.Checked Then
            outputData.KabunushiOutputKbn = KabuShihoHendoHokokusyoNoOut 'しない
        Else
            'エラー
            Throw New Framework.Library.Pap05ArgumentException("株主資本等変動報告書にエラーデータがあります。")
        End If


        '注記の出力制御
        If optChuki0.Checked Then
            ' SetChukiEnabled may have forced "not output" here when notes are not printed on a
            ' separate sheet.
            outputData.ChukiOutputKbn = ChukiOut 'する
        ElseIf optChuki1.Checked Then
            outputData.ChukiOutputKbn = ChukiNoOut 'しない
        Else
            'エラー
            Throw New Framework.Library.Pap05ArgumentException("注記にエラーデータがあります。")
        End If

        '役員等の情報の出力制御
        If optYakuintounojoho0.Checked Then
            outputData.YakuinOutputKbn = YakuinDataOut 'する
        ElseIf optYakuintounojoho1.Checked Then
            outputData.YakuinOutputKbn = YakuinDataNoOut 'しない
        Else
            'エラー
            Throw New Framework.Library.Pap05ArgumentException("役員等の情報にエラーデータがあります。")
        End If

        ' Returns the instruction that F9 passes to HikakuKessanshoCreateReportData.
        Return outputData 'モジュールに渡す出力データ

    End Function
#End Region

#Region "全てのラジオオブジェクトの状態をチェックする(CheckAllNoOutput)"
    ''' <summary>
    ''' 全てのラジオオブジェクトの状態をチェックする
    ''' </summary>
    ''' <remarks></remarks>
    Private Function CheckAllNoOutput() As Boolean

        ' Lists the "not output" button of each of the nine section groups.
        Dim optVals() As Framework.UI.JalnorexRadioButton = New Framework.UI.JalnorexRadioButton() {optHyoshi1, optShisannobu1, _
                                                                                              optFusaiyunshisannobu1, optSonekiCalchyo1, _
                                                                                              optHanbaiIppankanrihi1, optSeizogenkahoukokusyo1, _
                                                                                              optKabunushiShihonsyo1, optChuki1, optYakuintounojoho1}

        For Each opt As Framework.UI.JalnorexRadioButton In optVals
            ' The first unchecked "not output" button means at least one section will print, so
            ' the check returns False at once.
            If opt.Checked = False Then Return False
        Next

        ' Reached only when all nine sections are set to not output.
        Return True

    End Function
#End Region

#Region "比較決算書の出力帳票選択によるＢＱＥ帳票Ａ名の切り替え"
    ''' <summary>
    ''' 比較決算書の出力帳票選択によるＢＱＥ帳票Ａ名の切り替え
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetChohyoName()
        'モジュール帳票をデフォルト帳票にセット
        Dim MojuChohyoName As String = CType(m_ReportList.Tables(0).Rows(0)(0), String)

        'A3比較（全科目）の場合は帳票名を書き換える
        Select Case m_ZaiOutputStyle.HikakuKessanYoshiShuruiKbn
            ' The report key is the first cell of the first table in m_ReportList. Layout kind "1"
            ' gets the title with the all-accounts suffix; every other value, including an empty
            ' one, gets the plain title.
            Case "1"
                ChangeReportName(MojuChohyoName) = HikakuReportName & ZenkamokuReportName
            Case Else
                ChangeReportName(MojuChohyoName) = HikakuReportName
        End Select
    End Sub
#End Region

#Region "ロード時帳票表示設定"
    ''' <summary>
    ''' 株主資本等変動計算書の名称設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetChohyoSelectVisible()

        ' The same KabunushiShihontoKeisanshoMakeKbn value also controls the forced choices in
        ' Load and the A3 confirmation in F9. "1" and "2" each get their own label, and any other
        ' value gets the default equity statement label.
        Select Case m_ZaiBasicInfo.KabunushiShihontoKeisanshoMakeKbn
            Case "1"
                uclKabunushiShihonsyo.Text = "利益金処分計算書"   '利益金処分計算書
            Case "2"
                uclKabunushiShihonsyo.Text = "社員資本等変動計算書"   '社員資本等変動計算書
            Case Else
                uclKabunushiShihonsyo.Text = "株主資本等変動計算書"  '株主資本等変動計算書
        End Select

    End Sub
#End Region

#Region "Byte変換（日本文字は２で換算する)"
    ''' <summary>
    ''' Byte変換（日本文字は2で換算する）
    ''' </summary>
    ''' <param name="targetText">検査対象文字列</param>
    ''' <returns>バイト換算長</returns>
    ''' <remarks></remarks>
    Private Function LenB(ByVal targetText As String) As Integer
        ' In VB string comparison Nothing equals String.Empty, so both Nothing and an empty string
        ' return 0 without reaching the encoder.
        If targetText = String.Empty Then Return 0
        ' Counts Shift_JIS bytes: one per half-width character and two per full-width character.
        ' F9 uses this count to size the padding for the account list.
        Return Encoding.GetEncoding("Shift_JIS").GetByteCount(targetText)
    End Function
#End Region
End Class
