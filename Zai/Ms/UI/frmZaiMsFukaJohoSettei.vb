' The form takes an exclusive lock on load, fetches the basic-info and additional-info master data
' through the business logic gateway, and shows whether the subject breakdown statement is used as
' a pair of option buttons. The report-specific settings button builds a holder once, gives it the
' result data's additional-info tables and passes it to a child dialog. On closing, the option
' choice is written back into the basic-info row, and missing additional info may be created after
' a confirmation. Only the tables that changed are then flagged for the gateway's SetData, and the
' lock is released. The fields fukaJohoSetteiResultData, uchiwakeshoShiyoKbn and
' fukaJohoDataHolder carry state from load to close.
Option Strict On

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Public Class frmZaiMsFukaJohoSettei
    Inherits frmZaiFwFormBase

    ''' <summary>付加情報設定処理で返動作した場合に返される値を保持するデータオブジェクトを表すフィールド</summary>
    Private fukaJohoSetteiResultData As ZaiMsFukaJohoSetteiResultData

    ''' <summary>帳表別設定ボタン押下時に作成するデータオブジェクトを表すフィールド</summary>
    Private fukaJohoDataHolder As ZaiMsFukaJohoSetteiHolder = Nothing

    '↓No.177 仕様改訂及び不具合№90対応 2010/2/23
    ''' <summary>処理開始時の科目内訳情報の値を保持するフィールド</summary>
    Private uchiwakeshoShiyoKbn As Boolean
    '↑No.177 仕様改訂及び不具合№90対応 2010/2/23

    ''' <summary>排他ロックが獲得できたかどうかの値を表すフィールド</summary>
    Private isExclusion As Boolean = False
    ''' <summary>排他処理時にエラーが発生したかどうかの値を表すフィールド</summary>
    Private isExclusionError As Boolean = False

    ''' <summary>付加情報未作成確認メッセージID</summary>
    Private Const MsgCreate As String = "Zai_Con_MakeFukaInfo"

    ''' <summary>帳表区分（科目内訳書）</summary>
    Private Const KbnUchiwakesho As Integer = 1

#Region "フォームの初期設定 ****************"
    ''' <summary>
    ''' フォームの新しいインスタンスを表すオブジェクトを初期化します。
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        MyBase.New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

#End Region

#Region "フォームイベント処理群 *************"

    ''' <summary>
    ''' フォームのLoadイベントの処理
    ''' </summary>
    ''' <param name="sender">イベントの発生源</param>
    ''' <param name="e">イベントハンドラに渡す引数を表すオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub frmZaiMsFukaJohoSettei_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' If the lock cannot be taken, isExclusionError makes the Closing handler skip all
            ' saving. isExclusion stays False, so that handler does not release a lock this form
            ' never held.
            If Not Me.SetExclusion Then
                isExclusionError = True
                Me.CloseMe()
                Return
            End If
            ' Set only after the lock succeeds, so any failure from here on still leads the
            ' Closing handler's Finally to release the lock.
            isExclusion = True

            ' Both the snapshot of UchiwakeshoShiyoKbn taken below and SetData read row 0 of the
            ' basic-info table without checking its count, so that row must exist.
            Dim logic As New ZaiMsFukaJohoSetteiBusinessLogicGW

            '付加情報設定取得処理実行
            fukaJohoSetteiResultData = DirectCast(logic.GetData(Me.UserContext), ZaiMsFukaJohoSetteiResultData)
            '↓No.177 仕様改訂及び不具合№90対応 2010/2/23
            '管理している画面状態にコピー
            uchiwakeshoShiyoKbn = fukaJohoSetteiResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).UchiwakeshoShiyoKbn
            '↑No.177 仕様改訂及び不具合№90対応 2010/2/23

            '画面表示を行う
            SetData()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            ' A failure while loading is only shown and then closes the form.
            Me.CloseMe()
        End Try
    End Sub

    ''' <summary>
    ''' フォームのClosingイベントの処理
    ''' </summary>
    ''' <param name="sender">イベントの発生源</param>
    ''' <param name="e">イベントハンドラに渡す引数を表すオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub frmZaiMsFukaJohoSettei_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            ' The Return still passes through Finally, but isExclusion is False there, so nothing
            ' is released.
            If isExclusionError Then Return

            '画面表示データ取得
            GetData()

            '帳表別設定核ボタン非活性状態の場合
            If fukaJohoDataHolder Is Nothing AndAlso optKamokuUchiwakeInfoKbn1.Checked Then
                '付加情報作成処理実行
                If Not ProcessUncreated() Then
                    ' The creation check applies only when the report-specific dialog was never
                    ' opened and the breakdown option is selected. When the user declines, the
                    ' form stays open, and because e.Cancel is True the Finally keeps the lock.
                    e.Cancel = True
                    Return
                End If

            End If


            '更新対象テーブルの更新状況取得
            Dim isZaiBasicInfoUpdate As Boolean = False
            ' Two flags choose which tables the gateway's SetData writes. Basic info is flagged
            ' when the option differs from the value taken at load. The additional-info tables are
            ' flagged when the holder reports IsUpdate or either of their datasets has pending
            ' changes.
            Dim isZaiFukaInfoShiyoUpdate As Boolean = False
            '↓No.177 仕様改訂及び不具合№90対応 2010/2/23
            '内訳書施用区分
            If Not (uchiwakeshoShiyoKbn = Me.fukaJohoSetteiResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).UchiwakeshoShiyoKbn) Then
                ' Example: the stored value at load is False and the user selects
                ' optKamokuUchiwakeInfoKbn1. GetData writes True into the row, the comparison
                ' differs, and the basic-info flag becomes True.
                isZaiBasicInfoUpdate = True
            End If
            '付加情報施用マスタ
            If Not (fukaJohoDataHolder Is Nothing) Then
                ' The button handler builds the holder with IsUpdate False, so only a True value
                ' here flags the additional-info tables.
                If DirectCast(fukaJohoDataHolder, Zai.Ms.UI.ZaiMsFukaJohoSetteiHolder).IsUpdate Then
                    isZaiFukaInfoShiyoUpdate = True
                End If
            End If

            '付加情報施用マスタ更新内容取得
            If Me.fukaJohoSetteiResultData.ZaiFukaInfoShiyoData.HasChanges Then
                ' AcceptChanges clears the dataset's pending-change state once it has been read as
                ' a flag, so the rows reach SetData marked Unchanged.
                Me.fukaJohoSetteiResultData.ZaiFukaInfoShiyoData.AcceptChanges()
                isZaiFukaInfoShiyoUpdate = True
            End If

            '付加科目設定マスタ
            If Me.fukaJohoSetteiResultData.ZaiFukaInfoKamokuSetteiData.HasChanges Then
                Me.fukaJohoSetteiResultData.ZaiFukaInfoKamokuSetteiData.AcceptChanges()
                isZaiFukaInfoShiyoUpdate = True

            End If
            '↑No.177 仕様改訂及び不具合№90対応 2010/2/23

            If isZaiBasicInfoUpdate OrElse isZaiFukaInfoShiyoUpdate Then
                ' The gateway is called only when at least one flag is set, so closing without
                ' edits makes no update call.
                Dim logic As New ZaiMsFukaJohoSetteiBusinessLogicGW

                '付加情報設定更新処理実行
                logic.SetData(Me.UserContext, Me.fukaJohoSetteiResultData, isZaiBasicInfoUpdate, isZaiFukaInfoShiyoUpdate)
            End If

        Catch ex As Exception
            ' An error while saving is only shown. Cancel is still False, so the form closes and
            ' the lock is released.
            UIUtil.ShowErrorMessage("画面クローズ時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            ' When closing is cancelled the lock is kept, because the form stays open and will go
            ' through this handler again.
            If isExclusion AndAlso Not e.Cancel Then
                Me.ReleaseExclusion()
            End If
        End Try
    End Sub

#End Region

#Region "フォームイベント処理群 *************"
    ''' <summary>
    ''' 科目内訳書情報選択時、帳表別設定ボタンの活性状態を変更する処理
    ''' </summary>
    ''' <param name="sender">イベントの発生源</param>
    ''' <param name="e">イベントハンドラに渡す引数を表すオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub optKamokuUchiwakeInfoKbn1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optKamokuUchiwakeInfoKbn1.CheckedChanged
        ' Keeps the button enabled only while the breakdown option is selected, matching the state
        ' SetData sets at load.
        Me.btnKamokuChohyobetsuSettei.Enabled = Me.optKamokuUchiwakeInfoKbn1.Checked
    End Sub

    ''' <summary>
    ''' 帳表別設定ボタン押下時の処理
    ''' </summary>
    ''' <param name="sender">イベントの発生源</param>
    ''' <param name="e">イベントハンドラに渡す引数を表すオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub btnKamokuChohyobetsuSettei_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnKamokuChohyobetsuSettei.Click
        '帳表別設定ボタン押下
        Try
            '付加情報作成処理実行
            If Not ProcessUncreated() Then
                ' If the user declines creation, the dialog is not opened.
                Return
            End If

            ' The holder is built only once and reused, so later openings see the same holder and
            ' its IsUpdate flag. Once it exists, closing also skips the creation check.
            If fukaJohoDataHolder Is Nothing Then
                Me.fukaJohoDataHolder = New ZaiMsFukaJohoSetteiHolder
                ' KbnUchiwakesho (1) is also the report category used in the lookup in
                ' IsCreateRequired.
                Me.fukaJohoDataHolder.ChohyoKbn = KbnUchiwakesho
                Me.fukaJohoDataHolder.ZaiFukaInfoShiyo = Me.fukaJohoSetteiResultData.ZaiFukaInfoShiyoData
                Me.fukaJohoDataHolder.ZaiFukaInfoKamokuSettei = Me.fukaJohoSetteiResultData.ZaiFukaInfoKamokuSetteiData
                Me.fukaJohoDataHolder.IsUpdate = False
            End If

            '帳表別設定画面を開く
            Using f As New frmZaiMsChohyoSetteiKus
                ' The holder is passed as the dialog's data argument, and Using disposes the child
                ' form after the modal dialog returns.
                FormController.Instance.ShowDialog(f, Me, Me.fukaJohoDataHolder)
            End Using

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "フォーム ファンクションイベント処理群 ***********"
    ''' <summary>
    ''' F10ボタンが押された時の確認ボタンへ移動するファンクションイベント処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            ' F10 only moves focus to the confirm button; nothing is saved until that button
            ' closes the form.
            btnBaseAffirmation.Focus()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F12ボタンが押された時の左隣りの画面へ戻るファンクションイベント処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            ' Like the confirm button, this goes through CloseMe.
            CloseMe()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF12ボタンが押された時の全部閉じるファンクションイベント処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            'パッケージをすべて閉じる。
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '\ イベント処理群 ****************
    ''' <summary>
    ''' 確認ボタンクリックイベント
    ''' </summary>
    ''' <param name="sender">イベントの発生源</param>
    ''' <param name="e">イベントハンドラに渡す引数を表すオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub btnBaseAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        Try
            Me.CloseMe()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region " 画面上の制御処理 "
    ''' <summary>
    ''' データの取り出し処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData()
        '↓No.177 仕様改訂及び不具合№90対応 2010/2/23
        '科目内訳情報
        Dim kamokuUchiwakeInfoKbn As Boolean = Me.fukaJohoSetteiResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).UchiwakeshoShiyoKbn
        '画面表示
        Me.optKamokuUchiwakeInfoKbn0.Checked = Not kamokuUchiwakeInfoKbn
        ' The two option buttons are set as opposites from the stored flag, and the settings
        ' button's enablement follows option 1.
        Me.optKamokuUchiwakeInfoKbn1.Checked = kamokuUchiwakeInfoKbn
        '帳表別設定ボタンの活性
        Me.btnKamokuChohyobetsuSettei.Enabled = kamokuUchiwakeInfoKbn
        '↑No.177 仕様改訂及び不具合№90対応 2010/2/23


    End Sub

    ''' <summary>
    ''' データのセット処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetData()
        '↓No.177 仕様改訂及び不具合№90対応 2010/2/23
        '科目内訳情報
        Me.fukaJohoSetteiResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).UchiwakeshoShiyoKbn = Me.optKamokuUchiwakeInfoKbn1.Checked
        '↑No.177 仕様改訂及び不具合№90対応 2010/2/23

    End Sub

#End Region

#Region "　付加情報未作成処理 "
    ''' <summary>
    ''' 付加情報未作成処理 
    ''' </summary>
    ''' <returns>関数の戻り値</returns>
    ''' <remarks></remarks>
    Private Function ProcessUncreated() As Boolean

        '付加情報存在確認
        If Not IsCreateRequired() Then
            ' When nothing needs creating, True lets the caller go on as if the user had agreed.
            Return True
        End If

        'メッセージ「付加情報が作成されていません。付加情報を作成しますか？」
        If UIUtil.ShowMessage(Me.UserContext, MsgCreate, "", "", "", "", "", "") = Windows.Forms.DialogResult.No Then
            ' An answer of No returns False, so callers cancel closing or skip opening the dialog.
            ' Any other answer goes on to creation.
            Return False
        End If

        ' CreateData is passed the form's own result data. True is returned afterwards without
        ' running IsCreateRequired again.
        Dim logic As New ZaiMsFukaJohoSetteiBusinessLogicGW
        '付加情報作成処理実行
        logic.CreateData(Me.UserContext, fukaJohoSetteiResultData)

        Return True
    End Function

    ''' <summary>付加情報作成要否確認処理</summary>
    ''' <returns>関数の戻り値</returns>
    ''' <remarks></remarks>
    Private Function IsCreateRequired() As Boolean

        '付加情報施用マスタが存在しない、または、接続中のデータベースのデータがすべて作成されていない場合、作成処理を実行する
        If fukaJohoSetteiResultData.ZaiFukaInfoShiyoData.M_ZaiFukaInfoShiyo.Count = 0 Then
            ' An empty usage table always requires creation, before any row-by-row check.
            Return True   '付加情報施用マスタが1件もなし
        End If

        '付加情報施用マスタにこのデータベースのデータが存在しない場合、作成処理を実行する（No.2007 2007.03.14）
        For Each zaiKbnNameInfoRow As Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow In fukaJohoSetteiResultData.ZaiKbnNameInfoData.M_ZaiKbnNameInfo
            ' Each name-info row is looked up by the office ID, the client's internal ID, report
            ' category "1" and the row's item ID converted to an integer. The first missing
            ' combination requires creation. Example: the name info holds items 10 and 20, but
            ' only 10 exists for this office and client. The lookup for 20 returns Nothing, and
            ' True is returned.
            If fukaJohoSetteiResultData.ZaiFukaInfoShiyoData.M_ZaiFukaInfoShiyo.FindByJimushoIDNaibuIDChohyoKbnChohyoID( _
                 UserContext.JimushoID, UserContext.Komonsaki.NaibuID, KbnUchiwakesho.ToString(), CInt(zaiKbnNameInfoRow.KbnNameItemID)) Is Nothing Then
                Return True
            End If
        Next

        ' False is returned only when every name-info row has a matching usage row. An empty
        ' name-info table with a non-empty usage table also gives False.
        Return False
    End Function
#End Region

End Class
