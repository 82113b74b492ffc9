' Erases slips either across all months or for the single month chosen in uclMonth, and targets
' either the optEraseObject0 slips or the optEraseObject1 slips. Load and the two radio handlers
' keep the month inputs enabled and keep uclMonth.KiKbn in step with the period buttons. F10
' validates through IsValidData and CheckShiwakeMonth and asks for confirmation. When multi-user
' checking is on, it also occupies the target months through UpdateGetsujiSelecterData. It then
' calls DeleteShiwakeData and CallZandakaCalc in that order, and releases the month lock in its
' Finally block.
Imports Jalnorex.Ixvorio.Framework.UI
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway

Public Class frmZaiSpShiwakeErase
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "定数"

#End Region

#Region "変数"
    ''' <summary>
    ''' Filled only inside CallZandakaCalc, just before that method reads ShiwakeInputKaishiTsuki
    ''' from it.
    ''' </summary>
    Private m_BasicInfoData As ZaiBasicInfoData
#End Region

#Region "プロパティ"
    Private Property BasicInfoData() As ZaiBasicInfoData
        Get
            Return m_BasicInfoData
        End Get
        Set(ByVal Value As ZaiBasicInfoData)
            m_BasicInfoData = Value
        End Set
    End Property

#End Region

#Region "メソッド"

    '******************************************************************************
    '機能：コンストラクタ
    '引数：なし
    '戻値：なし
    '備考：
    '******************************************************************************
    Public Sub New()
        InitializeComponent()
    End Sub

    '******************************************************************************
    '機能：画面起動時に初期処理（データの設定等）を行う。
    '引数：sender（オブジェクト）,e（イベントアーギュメント）
    '戻値：
    '備考：
    '******************************************************************************
    Private Sub frmZaiSpShiwakeErase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The month inputs start enabled and uclMonth starts on TOUKI, so month numbers are
            ' read against the current period until optKiKbn1 is chosen.
            pnlKiKbn.Enabled = True
            uclMonth.KiKbn = ZaiFwConst.KiKbn.TOUKI
            uclMonth.Enabled = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '******************************************************************************
    '機能 ：画面終了時に終了処理を行う
    '引数 ：sender（オブジェクト）、e（キャンセルイベントアーギュメント）
    '戻値 ：
    '備考 ：
    '******************************************************************************
    Private Sub frmZaiSpShiwakeErase_Closing(ByVal sender As System.Object, ByVal e As CancelEventArgs) Handles MyBase.Closing
        Try
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '******************************************************************************
    '機能 ：消去対象範囲変更時に消去伝票ガイダンス表示件数変更する
    '引数 ：sender（オブジェクト）、e（イベントアーギュメント）
    '戻値 ：
    '備考 ：
    '******************************************************************************
    Private Sub optAllDelete_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optAllDelete1.CheckedChanged, optAllDelete0.CheckedChanged
        Try
            ' Shared by both range buttons. The Checked = False guard drops the event raised by
            ' the button losing selection, so each switch is handled once.
            Dim optAllDelete As JalnorexRadioButton = DirectCast(sender, JalnorexRadioButton)
            If optAllDelete.Checked = False Then
                Return
            End If

            ' optAllDelete0 is the all-months range (F10 locks months 1 to 16 for it), so the
            ' period panel and month input are disabled; optAllDelete1 turns them back on.
            If optAllDelete0.Name.Equals(optAllDelete.Name) = True Then
                pnlKiKbn.Enabled = False
                uclMonth.Enabled = False
            ElseIf optAllDelete1.Name.Equals(optAllDelete.Name) = True Then
                pnlKiKbn.Enabled = True
                uclMonth.Enabled = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("消去対象範囲切替時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '************************************************************************************
    '機能：当期・翌期の選択が変更された時のイベント処理
    '引数：sender（オブジェクト）,e（イベントアーギュメント）
    '戻値：
    '備考：
    '************************************************************************************
    Private Sub optKiKbn_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optKiKbn0.CheckedChanged, optKiKbn1.CheckedChanged
        Try
            ' IsValidData, CheckShiwakeMonth and DeleteShiwakeData read uclMonth.KiKbn rather than
            ' these buttons, so this handler must keep the two in step; CallZandakaCalc reads
            ' optKiKbn0 directly instead.
            Dim optRadio As JalnorexRadioButton = DirectCast(sender, JalnorexRadioButton)
            'チェック時のみ処理を実行
            If optRadio.Checked = False Then Return
            If optKiKbn0.Name.Equals(optRadio.Name) = True Then
                Me.uclMonth.KiKbn = ZaiFwConst.KiKbn.TOUKI
            ElseIf optKiKbn1.Name.Equals(optRadio.Name) = True Then
                Me.uclMonth.KiKbn = ZaiFwConst.KiKbn.YOKUKI
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("当期・翌期切替時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '******************************************************************************
    '機能 ：開始実行
    '引数 ：
    '戻値 ：
    '備考 ：
    '******************************************************************************
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Dim dlgResult As DialogResult
        Dim isLocked As Boolean = False

        Try
            ' IsValidData shows its own message before returning False, so nothing more is shown
            ' here.
            If Me.Validate = False OrElse Me.IsValidData() = False Then
                Return
            End If
            '開始してもよろしいですか？
            dlgResult = UIUtil.ShowMessage(Me.UserContext, "Zai_Con_DenpyoClearStart", "", "", "", "", "", "")
            If dlgResult = DialogResult.Yes Then
                ' For optEraseObject0 a second warning appears, and the erase continues only when
                ' the user answers No; any other answer returns before anything is locked or
                ' erased.
                If Me.optEraseObject0.Checked AndAlso UIUtil.ShowWarningMessage(My.Resources.frmZaiSpShiwakeErase_ShiwakeErase, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, False) <> DialogResult.No Then
                    Return
                End If

                '2013/01/09 消去処理の処理速度向上のため、二重起動チェックを行う (start)
                '同時起動警告がON の場合、二重起動チェックを行う
                If ZaiFwUIUtil.IsMultiUserEnable Then

                    Dim menuLogicGW As New ZaiFwMenuLogicGW
                    Dim bunsanControlTable As DataTable = menuLogicGW.GetBunsanControl(Me.UserContext).M_ZaiBunsanControl

                    ' Any control row with SubInputKbn = 1 stops the erase before a lock is taken.
                    Dim bunsanControlRows As DataRow() = bunsanControlTable.Select("SubInputKbn = 1")
                    '仕訳入力オーナーをチェックする
                    If bunsanControlRows.Length <> 0 Then
                        UIUtil.ShowMessage(Me.UserContext, "Zai_Err_SubInputting", "", "", "", "", "", "")
                        Return
                    End If

                    ' The lock uses one number range for both periods: all months sends 1 to 16,
                    ' and a single month adds 13 for YOKUKI. For example, month 2 of the next
                    ' period is sent as 15, while month 2 of the current period stays 2.
                    Dim targetMonthList As List(Of Integer) = New List(Of Integer)
                    '全伝票の場合
                    If Me.optAllDelete0.Checked = True Then
                        For i As Integer = 1 To 16
                            targetMonthList.Add(i)
                        Next
                    Else
                        targetMonthList.Add(uclMonth.GetTsukisu() + If(uclMonth.KiKbn = ZaiFwConst.KiKbn.YOKUKI, 13, 0))
                    End If

                    '月占有ロック
                    Dim commonLogicGW As New ZaiFwCommonLogicGW
                    ' A result of 1 means the months could not be occupied. isLocked is still
                    ' False at this point, so Finally does not release a lock this call never got.
                    If commonLogicGW.UpdateGetsujiSelecterData(Me.UserContext, targetMonthList) = 1 Then
                        'プログレスバーを閉じる
                        Me.CloseProgress()

                        UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OccupyShiwakeTsukiFirst", "", "", "", "", "", "")
                        Return
                    End If

                    'ロック確認済
                    isLocked = True
                End If
                '2013/01/09 消去処理の処理速度向上のため、二重起動チェックを行う (end)

                DeleteShiwakeData()

                ' Runs after the deletion so balances are rebuilt from the data that remains; it
                ' returns at once when optEraseObject1 is selected.
                CallZandakaCalc()

                UIUtil.ShowMessage(Me.UserContext, "Zai_Inf_ShoriEnd", "", "", "", "", "", "")
                ' The form closes only on success; after an exception it stays open with its
                ' inputs unchanged.
                Me.Close()
            End If
        Catch ex As Exception
            KaishiException(ex)
        Finally
            ' Once isLocked is True, this release runs both on success and after any exception;
            ' the empty list frees the months this form occupied.
            If isLocked Then
                Dim releaseLogicGW As New ZaiFwCommonLogicGW
                releaseLogicGW.UpdateGetsujiSelecterData(Me.UserContext, New List(Of Integer))
            End If
        End Try
    End Sub

    '******************************************************************************
    '機能 ：終了実行（F12）
    '引数 ：
    '戻値 ：
    '備考 ：
    '******************************************************************************
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            ' The Closing handler above has an empty Try, so closing here runs no cleanup of its
            ' own.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '******************************************************************************
    '機能 ：sf12終了実行
    '引数 ：
    '戻値 ：
    '備考 ：
    '******************************************************************************
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            ' Ignores SF12 while the key is disabled; otherwise every form under FormController is
            ' closed.
            If uclBaseFunction.SF12Enabled = False Then
                Return
            End If
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '************************************************************************************
    '機能：入力チェックを行う
    '引数：なし
    '戻り値：エラーなし時に、True、それ以外は、Falseを返す
    '備考：
    '************************************************************************************
    Private Function IsValidData() As Boolean
        ' Both counts are summed over the uclShiwakeList.GuideData rows that are in scope and feed
        ' the has-data check below.
        Dim shiwakeCount As Integer = 0 '仕訳枚数
        Dim deleteCount As Integer = 0 '削除枚数

        '単月選択時の確定月チェックを行う
        If Me.optAllDelete1.Checked AndAlso Me.CheckShiwakeMonth = False Then
            '仕訳集計が無いまたは、確定済み月の月を指定している場合
            Me.uclMonth.SetError()
            Me.uclMonth.Focus()
            'メッセージ表示
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
            Return False
        End If

        '消去対象範囲指定時の枚数計算
        For Each targetGuideData As ZaiShiwakeMaisuData In Me.uclShiwakeList.GuideData
            If Me.optAllDelete1.Checked = True Then
                ' In single-month mode only rows matching the chosen period and month are counted.
                ' Tsuki is compared as text with CStr of the month value, so month 3 matches "3"
                ' but not "03".
                If targetGuideData.KiKbn <> Me.uclMonth.KiKbn OrElse targetGuideData.Tsuki <> CStr(Me.uclMonth.Value) Then
                    Continue For
                End If
                If targetGuideData.KakuteiTsukiStatus = True Then
                    Me.uclMonth.SetError()
                    Me.uclMonth.Focus()
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_ShiwakeKakuteiTsuki", "", "", "", "", "", "")
                    Return False
                End If
            Else
                ' In all-months mode every row counts, and any row with KakuteiTsukiStatus blocks
                ' the whole erase.
                If targetGuideData.KakuteiTsukiStatus = True Then
                    Me.uclMonth.SetError()
                    Me.uclMonth.Focus()
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_ShiwakeKakuteiTsuki", "", "", "", "", "", "")
                    Return False
                End If
            End If

            shiwakeCount = shiwakeCount + targetGuideData.ShiwakeCount '仕訳枚数
            deleteCount = deleteCount + targetGuideData.DeleteCount '削除枚数
        Next

        Dim checkObject As Boolean = False
        ' For optEraseObject0 either count makes the range non-empty; otherwise only deleteCount
        ' does. For example, shiwakeCount 5 with deleteCount 0 passes for optEraseObject0 but
        ' fails with Zai_Err_TsukiHanni for optEraseObject1.
        If optEraseObject0.Checked = True Then
            '消去対象伝票が仕訳伝票の時の消去データ有りチェック
            checkObject = (shiwakeCount + deleteCount) <> 0
        Else
            '消去対象伝票が削除伝票の時の消去データ有りチェック
            checkObject = deleteCount <> 0
        End If
        If checkObject = False Then
            Me.uclMonth.SetError()
            Me.uclMonth.Focus()
            'メッセージ表示
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
            Return False
        End If

        '月枚数が指定された
        Me.uclMonth.ClearError()

        Return True
    End Function

    ''' <summary>
    ''' An empty month (DBNull) returns False without calling the service, which makes IsValidData
    ''' report Zai_Err_TsukiHanni. Otherwise the result of HasShiwakeTsukiInputCheck for the chosen
    ''' period and month is returned.
    ''' </summary>
    Private Function CheckShiwakeMonth() As Boolean
        Dim result As Boolean

        '消去月未入力時はチェックしない
        If uclMonth.Value Is DBNull.Value Then
            Return False
        End If

        Dim tsukisuCalcLogicGW As New ZaiFwTsukisuCalcLogicGW
        'チェック
        result = tsukisuCalcLogicGW.HasShiwakeTsukiInputCheck(Me.UserContext, uclMonth.KiKbn, CInt(uclMonth.Value))

        Return result
    End Function

    '******************************************************************************
    '機能：仕訳データの削除処理
    '引数：なし
    '戻値：なし
    '備考：
    '******************************************************************************
    Private Sub DeleteShiwakeData()
        ' Builds one ZaiSpShiwakeEraseResultData and sends it in a single SetData call.
        Dim logic As New ZaiSpShiwakeEraseBusinessLogicGW()
        Dim data As New ZaiSpShiwakeEraseResultData()

        '全消去の場合
        If Me.optAllDelete0.Checked = True Then
            ' AllDateKbn "0" leaves FromDate, ToDate and KessanKbn unset. AllDateKbn "1" fills
            ' them from the date range the tsukisu service returns for the chosen period and
            ' month.
            data.AllDateKbn = "0"
        Else
            data.AllDateKbn = "1"

            '月の開始日と終了日を取得する
            Dim tsukisuCalcLogicGW As New ZaiFwTsukisuCalcLogicGW
            data.FromDate = tsukisuCalcLogicGW.GetTsukiFromDate(Me.UserContext, uclMonth.KiKbn, CInt(Me.uclMonth.Value))
            data.ToDate = tsukisuCalcLogicGW.GetTsukiToDate(Me.UserContext, uclMonth.KiKbn, CInt(Me.uclMonth.Value))

            '13月の場合は調整期
            If CInt(uclMonth.Value) = 13 Then
                data.KessanKbn = 2
            Else
                data.KessanKbn = 0
            End If
        End If

        '消去対象伝票が仕訳伝票の場合
        If Me.optEraseObject0.Checked = True Then
            ' DeleteKbn mirrors the erase target: "0" for optEraseObject0 and "1" for
            ' optEraseObject1.
            data.DeleteKbn = "0"
        Else
            data.DeleteKbn = "1"
        End If

        logic.SetData(Me.UserContext, data)
    End Sub

    '******************************************************************************
    '機能：残高再計算処理呼び出し
    '引数：なし
    '戻値：なし
    '備考：消去対象伝票が仕訳の場合のみ動作
    '******************************************************************************
    Private Sub CallZandakaCalc()
        '消去対象伝票が仕訳の場合のみ処理する
        If optEraseObject1.Checked Then
            ' No balance recalculation is done when optEraseObject1 is the target.
            Return
        End If

        '基本情報を取得(残高再計算呼び出しに必要)
        Dim infoGW As New ZaiFwBasicInfoLogicGW
        ' Both uses below index row 0 of M_ZaiBasicInfo, so the basic info must contain at least
        ' one row.
        Me.BasicInfoData = infoGW.GetBasicInfoData(Me.UserContext)

        Dim StartTsuki As Integer = 0 '開始月対象月

        ' The start month comes from the range. All months starts at ShiwakeInputKaishiTsuki; a
        ' current-period month starts at itself (month 7 gives 7); any next-period month starts at
        ' 13, whatever month was chosen.
        If optAllDelete0.Checked Then
            '範囲が全伝票の場合は、開始月は仕訳入力開始月
            StartTsuki = Me.BasicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki

        ElseIf optKiKbn0.Checked Then
            '範囲が月選択の場合で、選択月が当期の場合、開始月は選択月
            StartTsuki = CInt(uclMonth.Value)
        Else
            '範囲が月選択の場合で、選択月が翌期の場合、開始月は調整月
            StartTsuki = 13
        End If

        Dim gw As New ZaiFw2ZandakaCalcLogicGW
        ' Passes the chosen start month and ShiwakeInputKaishiTsuki, with Nothing, Nothing and 0
        ' for the remaining arguments.
        gw.ZandakaRecalcOnly(Me.UserContext, StartTsuki, Me.BasicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki, Nothing, Nothing, 0)
    End Sub

    '******************************************************************************
    '機能：開始処理での例外処理
    '引数：ex（例外）
    '戻値：
    '備考：
    '******************************************************************************
    Private Sub KaishiException(ByVal ex As Exception)
        ' GetBaseException unwraps to the innermost exception, so a SqlException wrapped by the
        ' gateway is still recognised.
        Dim baseEx As Exception = ex.GetBaseException

        If TypeOf baseEx Is System.Data.SqlClient.SqlException Then
            Dim sqlEx As System.Data.SqlClient.SqlException = DirectCast(baseEx, System.Data.SqlClient.SqlException)
            'Sqlexceptionの場合、タイムアウトor Deadlockの可能性があるので、メッセージをだしわけます。
            If sqlEx.Number = -2 OrElse sqlEx.Number = 1205 Then
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_WriteWaitShiwakeShori", "Shori", Me.uclBaseFunction.F10KeyText, "", "", "", "")
                Return
            End If
        End If

        ' Every other failure, including other SQL errors, shows the generic start error with the
        ' original exception.
        UIUtil.ShowErrorMessage("F10:開始実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
    End Sub
#End Region

End Class
