' Lets the user pick paper size, money unit and which financial statements to print, then builds a
' print instruction and hands the generated report data to the base form's report start. Load and
' F6 both run the same refresh steps in the same order. GetOutputData fills m_ZaiOutputStyle and
' m_ZaiBasicInfo. SetChohyoSelectVisible then shows either the 勘定式 or the 報告式 selection group, and
' SetChohyoName and SetChukiEnabled build on that choice. F9 reads only the visible group through
' CheckAllNoOutput and GetKessanshoOutputData, then works through a chain of confirmations where a
' negative answer stops printing.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Ks.UI.ServiceGateway

''' <summary>
''' 決算書出力
''' </summary>
Partial Public Class frmZaiKsOutput
    Inherits frmZaiFwPrintShijiBase

#Region "定数定義"
    ''' <summary>
    ''' 期初残高契約ID
    ''' </summary>
    Private Const Toki As Integer = 1

    ''' <summary>
    ''' 勘定式(内部データーコード)
    ''' </summary>
    Private Const Kanjoshiki As String = "0"
    ''' <summary>
    ''' 勘定式全科目(内部データーコード)
    ''' </summary>
    Private Const KanjoshikiAll As String = "1"
    ''' <summary>
    ''' 報告式(内部データーコード)
    ''' </summary>
    Private Const Houkokushiki As String = "2"
    ''' <summary>
    ''' 報告式全科目(内部データーコード)
    ''' </summary>
    Private Const HoukokushikiAll As String = "3"

    ''' <summary>
    ''' 横方向印刷
    ''' </summary>
    Private Const Yokogata As String = "0"

    ''' <summary>
    ''' 製造原価報告書 有り
    ''' </summary>
    Private Const Makes As Boolean = True
    ''' <summary>
    ''' 製造原価報告書 無し
    ''' </summary>
    Private Const NoMakes As Boolean = False

    ''' <summary>
    ''' 出力種類 A4(内部データーコード)
    ''' </summary>
    Private Const OutputSyuruiA4 As Integer = 0
    ''' <summary>
    ''' 出力種類 A3(内部データーコード)
    ''' </summary>
    Private Const OutputSyuruiA3 As Integer = 1

    ''' <summary>
    ''' 金額単位(円)
    ''' </summary>
    Private Const Yen As Integer = 0
    ''' <summary>
    ''' 金額単位(千円)
    ''' </summary>
    Private Const SenYen As Integer = 1

    ''' <summary>
    ''' 出力する(True)
    ''' </summary>
    Private Const HyoshiOutPut As Boolean = True
    ''' <summary>
    ''' 出力しない(False)
    ''' </summary>
    Private Const HyoshiNoOutput As Boolean = False

    ''' <summary>
    ''' 出力する(True)
    ''' </summary>
    Private Const TaisyakutaisyohyoOutPut As Boolean = True
    ''' <summary>
    ''' 出力しない(False)
    ''' </summary>
    Private Const TaisyakutaisyohyoNoOutput As Boolean = False

    ''' <summary>
    ''' 出力する(True)
    ''' </summary>
    Private Const SonekiCalchyoOutPut As Boolean = True
    ''' <summary>
    ''' 出力しない(False)
    ''' </summary>
    Private Const SonekiCalchyoNoOutput As Boolean = False

    ''' <summary>
    ''' 出力する(True)
    ''' </summary>
    Private Const HankanhiTnaoroshiOutPut As Boolean = True
    ''' <summary>
    ''' 出力しない(False)
    ''' </summary>
    Private Const HankanhiTnaoroshiNoOutput As Boolean = False

    ''' <summary>
    ''' 出力する(True)
    ''' </summary>
    Private Const SeizogenkahoukokushoOutPut As Boolean = True
    ''' <summary>
    ''' 出力しない(False)
    ''' </summary>
    Private Const SeizogenkahoukokushoNoOutput As Boolean = False

    ''' <summary>
    ''' 出力する(True)
    ''' </summary>
    Private Const KabunushiShihonshoOutPut As Boolean = True
    ''' <summary>
    ''' 出力しない(False)
    ''' </summary>
    Private Const KabunushiShihonshoNoOutput As Boolean = False

    ''' <summary>
    ''' 出力する(True)
    ''' </summary>
    Private Const ChukiOutPut As Boolean = True
    ''' <summary>
    ''' 出力しない(False)
    ''' </summary>
    Private Const ChukiNoOutput As Boolean = False

    ''' <summary>
    ''' 出力する(True)
    ''' </summary>
    Private Const YakuintounojohoOutPut As Boolean = True
    ''' <summary>
    ''' 出力しない(False)
    ''' </summary>
    Private Const YakuintounojohoNoOutput As Boolean = False

    ''' <summary>
    ''' Message IDs passed to UIUtil.ShowMessage. The two Err IDs stop F9 outright: one when every
    ''' statement is set to "not output", the other when the logic returns no output data. The three
    ''' Con IDs are confirmations, and their DialogResult decides whether F9 goes on.
    ''' </summary>
    Private Const ErrChohyoSentakuNoList As String = "Zai_Err_ChohyoSentakuNoList"
    Private Const ErrOutputNoData As String = "Zai_Err_OutputNoData"
    Private Const ConKabunushiA3 As String = "Zai_Con_KabunushiA3"
    Private Const ConShainA3 As String = "Zai_Con_ShainShihonA3"
    Private Const ConHonshitenKanjoZandaka As String = "Zai_Con_HonshitenKanjoZandaka"

    ''' <summary>
    ''' Base titles that SetChohyoName writes into the report list, chosen by the style's 用紙種類区分.
    ''' </summary>
    Private Const KanjoshikiReportName As String = "勘定式決算報告書"
    Private Const HoukokushikiReportName As String = "報告式決算報告書"

    ''' <summary>
    ''' Suffix added only for the all-accounts styles. For example, 用紙種類区分 "1" gives 勘定式決算報告書(全科目)
    ''' and "3" gives 報告式決算報告書(全科目).
    ''' </summary>
    Private Const ZenkamokuReportName As String = "(全科目)"

    ''' <summary>
    ''' 株主資本等変動計算書を作成する場合
    ''' </summary>
    Private Const KabuHendoKeisanshoKbn As String = "0"
    ''' <summary>
    ''' 株主資本等変動計算書を利益金処分計算書として使用する場合
    ''' </summary>
    Private Const RiekiShobunKeisanshoKbn As String = "1"

#End Region
#Region "メンバー変数"

    ''' <summary>
    ''' M_ZaiOutputStyleRow
    ''' </summary>
    Private m_ZaiOutputStyle As ZaiOutputStyleData.M_ZaiOutputStyleRow

    ''' <summary>
    ''' M_ZaiBasicInfoRow
    ''' </summary>
    Private m_ZaiBasicInfo As ZaiBasicInfoData.M_ZaiBasicInfoRow

    ''' <summary>
    ''' Backing field for IsAllClose. Only Load reads it, so setting it after the form has loaded
    ''' does not change the SF12 key.
    ''' </summary>
    Private m_IsAllClose As Boolean

#End Region

    ''' <summary>
    ''' Only builds the designer controls; all data loading waits for the Load event.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

#Region "プロクティブ"

    ''' <summary>
    ''' IsAllClose
    ''' </summary>
    ''' <value>True/False</value>
    ''' <returns>全端末終了しますか。</returns>
    ''' <remarks></remarks>
    Friend Property IsAllClose() As Boolean
        Get
            ' Read once in Load; False hides and disables SF12 so the system-wide close is
            ' unavailable from this form.
            Return m_IsAllClose
        End Get
        Set(ByVal value As Boolean)
            m_IsAllClose = value
        End Set
    End Property
#End Region

#Region "Nameimage状態の関数"

    ''' <summary>
    ''' Form初期化処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">このイベントに関連付けられているデータ</param>
    ''' <remarks>初期化処理を行います</remarks>
    Private Sub frmZaiKsOutput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The order matters. GetOutputData fills the two rows that the next three calls read, and
        ' SetChohyoSelectVisible must run before SetChohyoName's siblings that branch on which
        ' group is visible (SetChukiEnabled here, and CheckAllNoOutput and GetKessanshoOutputData
        ' later). Errors thrown by any step, such as an unknown 用紙種類区分, land in the catch below.
        Try
            '出力様式の取得処理
            GetOutputData()
            '帳表選択表示処理
            SetChohyoSelectVisible()
            '帳表選択ラジオボタンの表示処理
            SetChohyoName()
            '注記の操作処理
            SetChukiEnabled()
            '全終了するかどうか
            If IsAllClose = False Then
                ' Runs only when IsAllClose is False: the SF12 caption is blanked and the key
                ' disabled, so the SF12KeyDown handler cannot be reached through it.
                uclFunction.SF12KeyText = String.Empty
                'sf12がグレイにする
                uclFunction.SF12Enabled = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F6処理
    ''' </summary>
    ''' <remarks>F6キー処理を行います</remarks>
    Private Sub frmZaiKsOutput_F6KeyDown() Handles MyBase.F6KeyDown
        Try

            ' The holder passes the current paper size to the style input dialog: A4 when
            ' optOutputSyurui0 is checked, A3 in every other case.
            Dim settingHolder As New ZaiFw2KessanYoshikiSetteiHolder()
            If optOutputSyurui0.Checked = True Then
                settingHolder.OutputShurui = OutputSyuruiA4
            Else
                settingHolder.OutputShurui = OutputSyuruiA3
            End If
            ' The dialog's result is ignored, so the refresh below runs whether the user saved or
            ' cancelled. The selections are first copied from the visible group to the hidden one,
            ' and only then is the style reloaded. If the style switched between 勘定式 and 報告式, the
            ' newly shown group therefore keeps the user's choices; the one exception is the
            ' 販管費・棚卸 pair, which exists only in 勘定式.
            Using frm As New frmZaiFw2PrintStyleInput()
                FormController.Instance.ShowDialog(frm, Me, settingHolder)
            End Using

            '帳表選択ラジオボタンの選択処理
            SetChohyoSelectRadioButtonChecked()
            '出力様式の取得処理
            GetOutputData()
            '帳表選択表示処理
            SetChohyoSelectVisible()
            '帳表選択ラジオボタンの表示処理
            SetChohyoName()
            '注記の操作処理
            SetChukiEnabled()
        Catch ex As Exception
            ' Any failure in the dialog or in the refresh steps is shown here, and the form stays
            ' open with whatever state was reached.
            UIUtil.ShowErrorMessage("出力様式登録・訂正画面の呼び出し処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F9処理
    ''' </summary>
    ''' <remarks>F9キー処理を行います</remarks>
    Private Sub frmZaiKsOutput_F9KeyDown() Handles MyBase.F9KeyDown
        ' F9 runs a fixed sequence in which any failed check or negative answer ends the handler
        ' without printing: selection check, A3 confirmation, building the instruction, data
        ' generation, no-data check, 本支店 balance confirmation, balance error dialog, unassigned
        ' account list, and finally report start.
        Try
            'チェック処理
            If CheckAllNoOutput() = True Then
                ' CheckAllNoOutput returns True only when every "not output" button in the visible
                ' group is checked, meaning nothing would be printed.
                UIUtil.ShowMessage(UserContext, ErrChohyoSentakuNoList)
                Exit Sub
            End If

            '出力様式取得処理
            If m_ZaiBasicInfo.KabunushiShihontoKeisanshoMakeKbn <> RiekiShobunKeisanshoKbn Then

                ' The A3 confirmation applies only when 株主資本等変動計算書作成区分 is not "1" and the equity
                ' statement is set to output in the group that is visible. Testing Visible keeps a
                ' stale selection in the hidden group from triggering it.
                If (optKabunushiShihonsho0.Checked = True AndAlso gpbChohyoSelect.Visible) OrElse _
                    (optKabunushiShihonshoKanjoshiki0.Checked = True AndAlso gpbChohyoSelectKanjoshiki.Visible) Then

                    ' And is not short-circuit here, but both operands are plain Booleans, so the
                    ' only effect is that the prompt appears when the style's 決算出力タイプ区分 is "0" and
                    ' A3 is selected.
                    If (m_ZaiOutputStyle.KessanOutPutTypeKbn.Equals("0") And optOutputSyurui1.Checked) = True Then

                        Dim messeage As String = ""
                        ' Value "2" is the same code that SetChohyoSelectVisible labels
                        ' 社員資本等変動計算書, so the member-equity wording of the A3 message is used.
                        ' Every other value uses the shareholder wording.
                        If m_ZaiBasicInfo.KabunushiShihontoKeisanshoMakeKbn = "2" Then
                            messeage = ConShainA3
                        Else

                            messeage = ConKabunushiA3

                        End If

                        Dim ret As DialogResult = UIUtil.ShowMessage(UserContext, messeage)

                        ' Any answer other than Yes, including closing the message, cancels
                        ' printing.
                        If ret <> DialogResult.Yes Then

                            Exit Sub

                        End If

                    End If

                End If

            End If


            'データーセット
            Dim param = New ZaiKsKessanshoShijiData
            ' The instance created on the line above is replaced. GetKessanshoOutputData throws
            ' Pap05ArgumentException when a required radio pair has neither button checked, and
            ' that ends in this handler's catch.
            param = GetKessanshoOutputData()

            Dim logicGW = New ZaiKsKessanshoOutputCreateLogicGW()
            Dim rstData = New ZaiKsKessanshoResultData
            ' The logic gateway returns the report data. The instruction is attached on the next
            ' line so that report editing receives both the data and the options it was built
            ' from.
            rstData = logicGW.KessanshoCreateReportData(UserContext, param)
            rstData.KessanshoShiji = param

            'チェック処理
            If rstData.OutputDataUmuFlag = False Then
                ' When the logic reports that no output data exists, the user is told and nothing
                ' is printed.
                UIUtil.ShowMessage(UserContext, ErrOutputNoData)
                Exit Sub
            End If

            '本支店勘定残高チェック処理
            If rstData.HonShitenFlag Then
                ' Only an explicit No stops printing; any other answer continues to the balance
                ' check.
                Dim result As DialogResult = UIUtil.ShowMessage(UserContext, ConHonshitenKanjoZandaka)
                If result = Windows.Forms.DialogResult.No Then
                    Exit Sub
                End If
            End If

            ' 不整合があった場合
            If rstData.ZaiBalanceCheckDS.C_ZaiBalanceCheck(0).BalanceErrorKbn = 1 Then
                ' Only the first row of C_ZaiBalanceCheck is tested, so the dataset must hold at
                ' least one row. When BalanceErrorKbn is 1, the balance error dialog opens with
                ' calling-screen code 2. Cancel stops printing; any other result continues.
                Using frm As New frmZaiFw2BalanceError
                    ' 利用画面区分［2：決算書出力（企業）］
                    frm.CallsForm = 2
                    frm.BalanceCheck = rstData.ZaiBalanceCheckDS

                    If FormController.Instance.ShowDialog(frm, Me, Nothing) = Windows.Forms.DialogResult.Cancel Then
                        Exit Sub
                    End If
                End Using
            End If

            ' When the logic lists unassigned accounts (未指定科目), they are shown for confirmation.
            ' The list is sorted by KamokuCodeChar and laid out two entries per line.
            If rstData.MishiteiKamokuListDs.C_ZaiChohyoMishiteiKamokuList.Rows.Count > 0 Then
                Dim intCount As Integer = 0
                Dim strBuff As New System.Text.StringBuilder
                Dim strDelimiter As String

                For Each ZaiChohyoMishiteiKamokuListRow As CZaiChohyoMishiteiKamokuListData.C_ZaiChohyoMishiteiKamokuListRow In _
                    rstData.MishiteiKamokuListDs.C_ZaiChohyoMishiteiKamokuList.Select("", "KamokuCodeChar asc")

                    ' The delimiter follows the count. Entry 0 gets none, odd counts get a comma
                    ' and even counts other than zero get CrLf. For entries A, B, C, D the text
                    ' becomes "A,B" on one line and "C,D" on the next.
                    strDelimiter = String.Empty

                    If intCount > 0 Then
                        If intCount Mod 2 = 0 Then
                            strDelimiter = ControlChars.CrLf
                        Else
                            strDelimiter = ","
                        End If
                    End If

                    ' Each entry is written as code:name, followed by spaces up to 16 Shift_JIS
                    ' bytes. A name of four full-width characters (8 bytes) gets 8 spaces.
                    ' Math.Max gives names of 16 bytes or more no padding at all instead of a
                    ' negative count. The second entry on each line is padded too, so lines end in
                    ' trailing spaces.
                    strBuff.AppendFormat("{0}{1}:{2}{3}", strDelimiter, ZaiChohyoMishiteiKamokuListRow.KamokuCodeChar, ZaiChohyoMishiteiKamokuListRow.KamokuHyojiName, Space(Math.Max(0, 16 - Me.LenB(ZaiChohyoMishiteiKamokuListRow.KamokuHyojiName))))

                    intCount += 1

                Next

                ' The built text fills the message's KamokuList placeholder. No stops printing;
                ' any other answer goes on to report start.
                Dim ret As DialogResult = UIUtil.ShowMessage(UserContext, "Zai_Con_NotOutputKamoku1", "KamokuList", strBuff.ToString)

                If ret = Windows.Forms.DialogResult.No Then
                    Exit Sub
                End If

            End If

            '印刷開始
            Dim param1 As New PrintShijiDataInfo
            ' The result data is registered under the key "ZaiKsKessanshoOutputEdit" with no extra
            ' parameter, and ReportStartCallingAuto from the base form starts the report with it.
            param1.Add("ZaiKsKessanshoOutputEdit", Nothing, rstData)

            ReportStartCallingAuto(param1)

            param1 = Nothing


        Catch ex As Exception
            UIUtil.ShowErrorMessage("印刷処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F12処理
    ''' </summary>
    ''' <remarks>F12キー処理を行います</remarks>
    Private Sub frmZaiKsOutput_F12KeyDown() Handles MyBase.F12KeyDown
        Try
            ' Close is routed through the same error display as the other keys, so a failure while
            ' closing is reported instead of escaping the handler.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF12処理
    ''' </summary>
    ''' <remarks>SF12キー処理を行います</remarks>
    Private Sub frmZaiKsOutput_SF12KeyDown() Handles MyBase.SF12KeyDown
        Try
            ' AllClose runs only when Validate returns True. A control whose validation cancels
            ' keeps the whole system open.
            If Me.Validate() = True Then
                FormController.Instance.AllClose()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("システム全終了時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region
    ''' <summary>
    ''' 印刷ラジオボタン 選択処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">このイベントに関連付けられているデータ</param>
    ''' <remarks>印刷ラジオボタン選択されました</remarks>
    Private Sub optPrintOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optPrintOut.Click
        ' Choosing printer output while A3 is selected forces single-sided printing and locks all
        ' three duplex options. Together with the two paper-size handlers below, this keeps duplex
        ' choices available only for A4 printer output.
        Try
            ' 出力の種類（Ａ３）を選択、Ｐｒｅｖｉｅｗまたはプリンタ出力を選択の時
            If optOutputSyurui1.Checked = True Then
                optSimplex.Checked = True
                optSimplex.Enabled = False
                optManualDuplex.Enabled = False
                optAutoDuplex.Enabled = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("印刷ラジオボタンの選択処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Ａ4 クリック処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">このイベントに関連付けられているデータ</param>
    ''' <remarks>Ａ4 クリック処理を行います</remarks>
    Private Sub optOutputSyurui0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optOutputSyurui0.Click
        ' Returning to A4 with printer output re-enables the duplex options but also resets the
        ' choice to simplex. Any earlier duplex choice therefore has to be made again.
        Try
            ' 出力の種類（Ａ４）を選択、かつＰｒｅｖｉｅｗ以外のプリンタ出力を選択の時
            If optPrintOut.Checked = True Then
                optSimplex.Checked = True
                optSimplex.Enabled = True
                optManualDuplex.Enabled = True
                optAutoDuplex.Enabled = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("Ａ４ラジオボタンの選択処理でエラーが発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' Ａ3 クリック処理
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">このイベントに関連付けられているデータ</param>
    ''' <remarks>Ａ3 クリック処理を行います</remarks>
    Private Sub optOutputSyurui1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optOutputSyurui1.Click
        ' This is the same lock as in optPrintOut_Click, triggered from the paper side. It applies
        ' only while printer output is selected, so A3 with another output leaves the duplex
        ' options as they were.
        Try
            ' 出力の種類（Ａ３）を選択、ＰｒｅｖｉｗまたはＰｒｉｎｔｅｒのラジオボタンが選択されている時
            If optPrintOut.Checked = True Then
                optSimplex.Checked = True
                optSimplex.Enabled = False
                optManualDuplex.Enabled = False
                optAutoDuplex.Enabled = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("Ａ３ラジオボタンの選択処理でエラーが発生しました。", ex)
        End Try

    End Sub

#Region "インスタンス関数"
    ''' <summary>
    ''' 出力様式の取得処理
    ''' </summary>
    ''' <remarks>出力様式を取得してします</remarks>
    Private Sub GetOutputData()
        Try
            ' The gateway returns both the output style and the basic info. Only the first row of
            ' each table is kept, in the form-level fields that every later method reads.
            Dim logicGw As New ZaiKsOutputBusinessLogicGW()
            Dim resultData As ZaiKsOutputResultData = logicGw.GetData(UserContext)

            ' With no style row there is nothing to drive group visibility or titles. The
            ' exception is shown by the catch below and not rethrown, so callers go on with
            ' whatever the fields held before.
            If resultData.ZaiOutputStyleData.M_ZaiOutputStyle.Count = 0 Then
                Throw New Pap05ArgumentException("出力様式にデータがありません。")
            End If

            m_ZaiOutputStyle = DirectCast(resultData.ZaiOutputStyleData.M_ZaiOutputStyle.Rows(0), ZaiOutputStyleData.M_ZaiOutputStyleRow)
            m_ZaiBasicInfo = DirectCast(resultData.ZaiBasicInfoData.M_ZaiBasicInfo.Rows(0), ZaiBasicInfoData.M_ZaiBasicInfoRow)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力様式の取得処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 決算書作成用の印刷指示データを取得する
    ''' </summary>
    ''' <remarks>出力様式を取得してします</remarks>
    Private Function GetKessanshoOutputData() As ZaiKsKessanshoShijiData
        ' DataHolder must be a ZaiKsInputHolder; DirectCast throws for any other type, and F9's
        ' catch reports it.
        Dim inputHolder As ZaiKsInputHolder = DirectCast(Me.DataHolder, ZaiKsInputHolder)
        Dim zaiFwTsukisuCalcLogicGw As New ZaiFwTsukisuCalcLogicGW()


        Dim returnData As New ZaiKsKessanshoShijiData

        '決算区分
        returnData.KessanKbn = inputHolder.KessanKbn

        '出力月数
        If inputHolder.KessanKbn <> 2 Then
            ' For every KessanKbn except 2, the single month count comes from FromOutputMonth
            ' through ConvertTsukiToTsukisu, using Toki (1) as the ID. For KessanKbn 2,
            ' OutputTsukisu is left at its default.
            returnData.OutputTsukisu = zaiFwTsukisuCalcLogicGw.ConvertTsukiToTsukisu(UserContext, Toki, inputHolder.FromOutputMonth)
        End If

        '第一(二)四半期フラグ
        returnData.ShihankiKbn = inputHolder.ShihankiKbn

        '出力月数(四半期の場合、開始月と終了月の月数をセットする)
        If inputHolder.KessanKbn = 2 Then
            ' For KessanKbn 2 (the quarterly case per the comment above), both the start and end
            ' months are converted with the same ID. All other KessanKbn values send 0 for both.
            returnData.FromShihankiOutputTsukisuu = zaiFwTsukisuCalcLogicGw.ConvertTsukiToTsukisu(UserContext, Toki, inputHolder.FromOutputMonth)
            returnData.ToShihankiOutputTsukisuu = zaiFwTsukisuCalcLogicGw.ConvertTsukiToTsukisu(UserContext, Toki, inputHolder.ToOutputMonth)
        Else
            returnData.FromShihankiOutputTsukisuu = 0
            returnData.ToShihankiOutputTsukisuu = 0
        End If

        'Excel出力時の該当処理
        If optExcel.Checked Then
            ' Only the Excel radio sets the flag; every other output choice sends False.
            returnData.ExcelOutputKbn = True
        Else
            returnData.ExcelOutputKbn = False
        End If

        '出力の種類
        If optOutputSyurui0.Checked Then
            ' One of the two paper-size radios must be checked, otherwise the instruction is
            ' refused. The same rule holds for the money unit and for every statement pair below.
            returnData.OutputShurui = OutputSyuruiA4
        ElseIf optOutputSyurui1.Checked Then
            returnData.OutputShurui = OutputSyuruiA3
        Else
            Throw New Pap05ArgumentException("出力の種類にエラーデータがあります。")
        End If

        '金額単位
        If optOutputTanni0.Checked Then
            returnData.KingakuTanni = Yen
        ElseIf optOutputTanni1.Checked Then
            returnData.KingakuTanni = SenYen
        Else
            Throw New Pap05ArgumentException("金額単位にエラーデータがあります。")
        End If


        '帳票選択が0：勘定式の場合
        If gpbChohyoSelectKanjoshiki.Visible Then

            '表紙
            If optHyoshiKanjoshiki0.Checked Then
                ' The 勘定式 branch reads eight pairs, including the 販管費・棚卸 pair. In each pair,
                ' button 0 means output and button 1 means not output.
                returnData.HyoshiOutputKbn = HyoshiOutPut
            ElseIf optHyoshiKanjoshiki1.Checked Then
                returnData.HyoshiOutputKbn = HyoshiNoOutput
            Else
                Throw New Pap05ArgumentException("表紙にエラーデータがあります。")
            End If

            '貸借対照表
            If optTaisyakutaisyohyoKanjoshiki0.Checked Then
                returnData.BsOutputKbn = TaisyakutaisyohyoOutPut
            ElseIf optTaisyakutaisyohyoKanjoshiki1.Checked Then
                returnData.BsOutputKbn = TaisyakutaisyohyoNoOutput
            Else
                Throw New Pap05ArgumentException("貸借対照表にエラーデータがあります。")
            End If

            '損益計算書
            If optSonekiCalchyoKanjoshiki0.Checked Then
                returnData.PlOutputKbn = SonekiCalchyoOutPut
            ElseIf optSonekiCalchyoKanjoshiki1.Checked Then
                returnData.PlOutputKbn = SonekiCalchyoNoOutput
            Else
                Throw New Pap05ArgumentException("損益計算書にエラーデータがあります。")
            End If

            '販売費及び一般管理費の内訳及び棚卸資産の内訳
            If optHankanhiTnaoroshiKanjoshiki0.Checked Then
                ' This pair exists only in the 勘定式 group, so HanbaihiOutputKbn is set only in this
                ' branch and keeps its default when 報告式 is shown.
                returnData.HanbaihiOutputKbn = HankanhiTnaoroshiOutPut
            ElseIf optHankanhiTnaoroshiKanjoshiki1.Checked Then
                returnData.HanbaihiOutputKbn = HankanhiTnaoroshiNoOutput
            Else
                Throw New Pap05ArgumentException("販管費・棚卸内訳書にエラーデータがあります。")
            End If

            '製造原価報告書
            If optSeizogenkahoukokushoKanjoshiki0.Checked Then
                returnData.SeizoOutputKbn = SeizogenkahoukokushoOutPut
            ElseIf optSeizogenkahoukokushoKanjoshiki1.Checked Then
                returnData.SeizoOutputKbn = SeizogenkahoukokushoNoOutput
            Else
                Throw New Pap05ArgumentException("製造原価報告書にエラーデータがあります。")
            End If

            '株主資本等変動計算書
            If optKabunushiShihonshoKanjoshiki0.Checked Then
                returnData.KabunushiOutputKbn = KabunushiShihonshoOutPut
            ElseIf optKabunushiShihonshoKanjoshiki1.Checked Then
                returnData.KabunushiOutputKbn = KabunushiShihonshoNoOutput
            Else
                Throw New Pap05ArgumentException("株主資本等変動計算書にエラーデータがあります。")
            End If

            '注記
            If optChukiKanjoshiki0.Checked Then
                returnData.ChukiOutputKbn = ChukiOutPut
            ElseIf optChukiKanjoshiki1.Checked Then
                returnData.ChukiOutputKbn = ChukiNoOutput
            Else
                Throw New Pap05ArgumentException("注記にエラーデータがあります。")
            End If

            '役員等の情報
            If optYakuintounojohoKanjoshiki0.Checked Then
                returnData.YakuinOutputKbn = YakuintounojohoOutPut
            ElseIf optYakuintounojohoKanjoshiki1.Checked Then
                returnData.YakuinOutputKbn = YakuintounojohoNoOutput
            Else
                Throw New Pap05ArgumentException("役員等の情報にエラーデータがあります。")
            End If

        ElseIf gpbChohyoSelect.Visible Then

            '表紙
            If optHyoshi0.Checked Then
                ' The 報告式 branch fills the same fields as the 勘定式 branch except HanbaihiOutputKbn.
                ' If neither group is visible, none of the statement flags are set.
                returnData.HyoshiOutputKbn = HyoshiOutPut
            ElseIf optHyoshi1.Checked Then
                returnData.HyoshiOutputKbn = HyoshiNoOutput
            Else
                Throw New Pap05ArgumentException("表紙にエラーデータがあります。")
            End If

            '貸借対照表
            If optTaisyakutaisyohyo0.Checked Then
                returnData.BsOutputKbn = TaisyakutaisyohyoOutPut
            ElseIf optTaisyakutaisyohyo1.Checked Then
                returnData.BsOutputKbn = TaisyakutaisyohyoNoOutput
            Else
                Throw New Pap05ArgumentException("貸借対照表にエラーデータがあります。")
            End If

            '損益計算書
            If optSonekiCalchyo0.Checked Then
                returnData.PlOutputKbn = SonekiCalchyoOutPut
            ElseIf optSonekiCalchyo1.Checked Then
                returnData.PlOutputKbn = SonekiCalchyoNoOutput
            Else
                Throw New Pap05ArgumentException("損益計算書にエラーデータがあります。")
            End If

            '製造原価報告書
            If optSeizogenkahoukokusho0.Checked Then
                returnData.SeizoOutputKbn = SeizogenkahoukokushoOutPut
            ElseIf optSeizogenkahoukokusho1.Checked Then
                returnData.SeizoOutputKbn = SeizogenkahoukokushoNoOutput
            Else
                Throw New Pap05ArgumentException("製造原価報告書にエラーデータがあります。")
            End If

            '株主資本等変動計算書
            If optKabunushiShihonsho0.Checked Then
                returnData.KabunushiOutputKbn = KabunushiShihonshoOutPut
            ElseIf optKabunushiShihonsho1.Checked Then
                returnData.KabunushiOutputKbn = KabunushiShihonshoNoOutput
            Else
                Throw New Pap05ArgumentException("株主資本等変動計算書にエラーデータがあります。")
            End If

            '注記
            If optChuki0.Checked Then
                returnData.ChukiOutputKbn = ChukiOutPut
            ElseIf optChuki1.Checked Then
                returnData.ChukiOutputKbn = ChukiNoOutput
            Else
                Throw New Pap05ArgumentException("注記にエラーデータがあります。")
            End If

            '役員等の情報
            If optYakuintounojoho0.Checked Then
                returnData.YakuinOutputKbn = YakuintounojohoOutPut
            ElseIf optYakuintounojoho1.Checked Then
                returnData.YakuinOutputKbn = YakuintounojohoNoOutput
            Else
                Throw New Pap05ArgumentException("役員等の情報にエラーデータがあります。")
            End If

        End If

        ' The caller runs the instruction through ZaiKsKessanshoOutputCreateLogicGW and then
        ' attaches it to the result.
        Return returnData
    End Function



    ''' <summary>
    ''' 帳表選択ラジオボタンの選択処理
    ''' </summary>
    Private Sub SetChohyoSelectRadioButtonChecked()
        ' 勘定式にて出力の場合
        If gpbChohyoSelectKanjoshiki.Visible = True Then

            ' Copies the visible 勘定式 selections into the hidden 報告式 group pair by pair. The 販管費・棚卸
            ' pair has no counterpart and is not copied.
            optHyoshi0.Checked = optHyoshiKanjoshiki0.Checked
            optHyoshi1.Checked = optHyoshiKanjoshiki1.Checked
            optTaisyakutaisyohyo0.Checked = optTaisyakutaisyohyoKanjoshiki0.Checked
            optTaisyakutaisyohyo1.Checked = optTaisyakutaisyohyoKanjoshiki1.Checked
            optSonekiCalchyo0.Checked = optSonekiCalchyoKanjoshiki0.Checked
            optSonekiCalchyo1.Checked = optSonekiCalchyoKanjoshiki1.Checked
            optSeizogenkahoukokusho0.Checked = optSeizogenkahoukokushoKanjoshiki0.Checked
            optSeizogenkahoukokusho1.Checked = optSeizogenkahoukokushoKanjoshiki1.Checked
            optKabunushiShihonsho0.Checked = optKabunushiShihonshoKanjoshiki0.Checked
            optKabunushiShihonsho1.Checked = optKabunushiShihonshoKanjoshiki1.Checked
            optChuki0.Checked = optChukiKanjoshiki0.Checked
            optChuki1.Checked = optChukiKanjoshiki1.Checked
            optYakuintounojoho0.Checked = optYakuintounojohoKanjoshiki0.Checked
            optYakuintounojoho1.Checked = optYakuintounojohoKanjoshiki1.Checked

        ElseIf gpbChohyoSelect.Visible = True Then


            ' Copies in the reverse direction. The 勘定式-only 販管費・棚卸 pair keeps whatever state it
            ' had before.
            optHyoshiKanjoshiki0.Checked = optHyoshi0.Checked
            optHyoshiKanjoshiki1.Checked = optHyoshi1.Checked
            optTaisyakutaisyohyoKanjoshiki0.Checked = optTaisyakutaisyohyo0.Checked
            optTaisyakutaisyohyoKanjoshiki1.Checked = optTaisyakutaisyohyo1.Checked
            optSonekiCalchyoKanjoshiki0.Checked = optSonekiCalchyo0.Checked
            optSonekiCalchyoKanjoshiki1.Checked = optSonekiCalchyo1.Checked
            optSeizogenkahoukokushoKanjoshiki0.Checked = optSeizogenkahoukokusho0.Checked
            optSeizogenkahoukokushoKanjoshiki1.Checked = optSeizogenkahoukokusho1.Checked
            optKabunushiShihonshoKanjoshiki0.Checked = optKabunushiShihonsho0.Checked
            optKabunushiShihonshoKanjoshiki1.Checked = optKabunushiShihonsho1.Checked
            optChukiKanjoshiki0.Checked = optChuki0.Checked
            optChukiKanjoshiki1.Checked = optChuki1.Checked
            optYakuintounojohoKanjoshiki0.Checked = optYakuintounojoho0.Checked
            optYakuintounojohoKanjoshiki1.Checked = optYakuintounojoho1.Checked

        End If
    End Sub

    ''' <summary>
    ''' 帳表選択表示処理
    ''' </summary>
    ''' <remarks>帳表選択表示処理を行います</remarks>
    Private Sub SetChohyoSelectVisible()
        ' 用紙種類区分により区画選択の表示切替
        Select Case m_ZaiOutputStyle.KessanYoshiShuruiKbn
            ' Values "0" and "1" show the 勘定式 group, and "2" and "3" show the 報告式 group. Any other
            ' value throws, and the exception reaches the Load or F6 catch, leaving the visibility
            ' and labels unchanged.
            Case Kanjoshiki, KanjoshikiAll
                gpbChohyoSelectKanjoshiki.Visible = True
                gpbChohyoSelect.Visible = False
            Case Houkokushiki, HoukokushikiAll
                gpbChohyoSelectKanjoshiki.Visible = False
                gpbChohyoSelect.Visible = True
            Case Else
                Throw New Pap05ArgumentException("用紙種類区分に異常な値が設定されています。")
        End Select

        Dim strRiekiShobunKeisanshoGoup As String = "利益金処分計算書"
        Dim strShainShihonGroup As String = "社員資本等変動計算書"

        Dim strKabuNushiGroup As String = "株主資本等変動計算書"

        ' Both group captions are set the same way so that switching groups keeps the same
        ' wording: "1" gives 利益金処分計算書, "2" gives 社員資本等変動計算書, and any other value gives 株主資本等変動計算書.
        Select Case m_ZaiBasicInfo.KabunushiShihontoKeisanshoMakeKbn
            Case "1"
                uclKabunushiShihonsho.Text = strRiekiShobunKeisanshoGoup
                uclKabunushiShihonshoKanjoshiki.Text = strRiekiShobunKeisanshoGoup
            Case "2"
                uclKabunushiShihonsho.Text = strShainShihonGroup
                uclKabunushiShihonshoKanjoshiki.Text = strShainShihonGroup
            Case Else
                uclKabunushiShihonsho.Text = strKabuNushiGroup
                uclKabunushiShihonshoKanjoshiki.Text = strKabuNushiGroup
        End Select
    End Sub

    ''' <summary>
    ''' 注記の操作処理
    ''' </summary>
    ''' <remarks>出力様式を取得してします</remarks>
    Private Sub SetChukiEnabled()
        '注記別表作成区分が1：作成しないの場合
        If m_ZaiOutputStyle.KessanChukiBesshiKbn Then
            '帳表選択表示処理
            If gpbChohyoSelectKanjoshiki.Visible = True Then
                ' Under Option Strict, KessanChukiBesshiKbn is a Boolean. True only enables the 注記
                ' panel of the visible group and leaves the current choice as it is.
                pnlChukiKanjoshiki.Enabled = True
            ElseIf gpbChohyoSelect.Visible = True Then
                pnlChuki.Enabled = True
            End If
        Else
            ' 勘定式にて出力の場合
            If gpbChohyoSelectKanjoshiki.Visible = True Then
                ' When the flag is False, the visible group's 注記 panel is disabled and forced to
                ' "not output", so GetKessanshoOutputData sends ChukiOutputKbn False. The hidden
                ' group's panel is left as it was.
                pnlChukiKanjoshiki.Enabled = False
                optChukiKanjoshiki1.Checked = True
            ElseIf gpbChohyoSelect.Visible = True Then
                pnlChuki.Enabled = False
                optChuki1.Checked = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' 全ラジオボタンの表示処理
    ''' </summary>
    ''' <returns></returns>
    Private Function CheckAllNoOutput() As Boolean
        ' Collects the "not output" buttons of the visible group: eight for 勘定式, which includes
        ' 販管費・棚卸, and seven for 報告式.
        Dim radioButtons() As JalnorexRadioButton

        If gpbChohyoSelectKanjoshiki.Visible Then

            ReDim radioButtons(7)

            radioButtons(0) = optHyoshiKanjoshiki1
            radioButtons(1) = optTaisyakutaisyohyoKanjoshiki1
            radioButtons(2) = optSonekiCalchyoKanjoshiki1
            radioButtons(3) = optHankanhiTnaoroshiKanjoshiki1
            radioButtons(4) = optSeizogenkahoukokushoKanjoshiki1
            radioButtons(5) = optKabunushiShihonshoKanjoshiki1
            radioButtons(6) = optChukiKanjoshiki1
            radioButtons(7) = optYakuintounojohoKanjoshiki1

        ElseIf gpbChohyoSelect.Visible Then

            ReDim radioButtons(6)

            radioButtons(0) = optHyoshi1
            radioButtons(1) = optTaisyakutaisyohyo1
            radioButtons(2) = optSonekiCalchyo1
            radioButtons(3) = optSeizogenkahoukokusho1
            radioButtons(4) = optKabunushiShihonsho1
            radioButtons(5) = optChuki1
            radioButtons(6) = optYakuintounojoho1

        End If

        Dim radioButton As JalnorexRadioButton

        ' Returns False at the first statement still set to output, and True only when every one
        ' of them is set to not output.
        For Each radioButton In radioButtons
            If radioButton.Checked = False Then
                Return False
            End If
        Next

        Return True

    End Function

    ''' <summary>
    ''' 帳表選択ラジオボタンの表示処理
    ''' </summary>
    ''' <remarks>帳表選択ラジオボタンの表示処理を行います</remarks>
    Private Sub SetChohyoName()
        Try

            ' The first cell of the base form's report list is the current report name and is used
            ' as the key into ChangeReportName. A 用紙種類区分 outside "0" to "3" matches no Case and
            ' leaves the name unchanged.
            Dim reportName As String = CStr(m_ReportList.Tables(0).Rows(0).Item(0))

            Select Case m_ZaiOutputStyle.KessanYoshiShuruiKbn

                Case Kanjoshiki
                    ChangeReportName(reportName) = KanjoshikiReportName

                Case KanjoshikiAll
                    ChangeReportName(reportName) = KanjoshikiReportName & ZenkamokuReportName

                Case Houkokushiki
                    ChangeReportName(reportName) = HoukokushikiReportName

                Case HoukokushikiAll
                    ChangeReportName(reportName) = HoukokushikiReportName & ZenkamokuReportName

            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage("帳表名の表示処理でエラーが発生しました。", ex)
        End Try

    End Sub


    ''' <summary>
    ''' Returns the Shift_JIS byte length, so full-width characters count 2 and half-width
    ''' characters count 1; for example, 現金 gives 4. The comparison with String.Empty uses VB string
    ''' equality, so Nothing also returns 0. F9 uses this length to pad account names to 16 bytes.
    ''' </summary>
    Private Function LenB(ByVal targetText As String) As Integer
        If targetText = String.Empty Then
            Return 0
        Else
            Return System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(targetText)
        End If
    End Function


#End Region


End Class
