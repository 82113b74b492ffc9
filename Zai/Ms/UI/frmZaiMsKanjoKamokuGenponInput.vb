' Edits the account list of one account scheme in a GrapeCity ElTabelle sheet: Load fetches every
' dataset through a gateway, SetData fills one sheet row per account row, and the sheet events
' check codes and tax settings as the user moves. ValueChanged records each touched account once
' in writeZaiKanjoKamokuData; closing and F9 run IsScreenCheck, then DataSave copies sheet values
' into kanjoKamokuData through GetData and sends them back. isNoSet mutes the sheet handlers
' during programmatic writes, isExecuting blocks re-entry from the lookup control, and the
' beforeChange fields keep the value found on entry so a rejected edit can be put back.
Option Strict On
Option Explicit On

Imports System.Collections.ObjectModel
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.Library.Strings
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
'''frmZaiMsKanjoKamokuGenponInputクラス
''' </summary>
''' <remarks></remarks>
Partial Public Class frmZaiMsKanjoKamokuGenponInput
    Inherits frmZaiFwFormBase

#Region "定数定義"
    ''' <summary>
    ''' 未チェック
    ''' </summary>
    ''' <remarks></remarks>
    Private Const ShiyoUnchecked As String = "Unchecked"

    ''' <summary>
    ''' ０（使用しない）
    ''' </summary>
    ''' <remarks></remarks>
    Private Const ShiyoKbnZero As String = "0"

    ''' <summary>
    ''' １（使用）
    ''' </summary>
    ''' <remarks></remarks>
    Private Const ShiyoKbnOne As String = "1"

    ''' <summary>
    ''' 0（主要）
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Shuyo As String = "0"

    ''' <summary>
    ''' 1（非主要）
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Hishuyo As String = "1"

    ''' <summary>
    ''' 2（常に非表示）
    ''' </summary>
    ''' <remarks></remarks>
    Private Const TsuneniHishuyo As String = "2"

    ''' <summary>
    ''' 変更なし
    ''' </summary>
    ''' <remarks></remarks>
    Private Const NoChange As Integer = 0

    ''' <summary>
    ''' 変更あり
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Change As Integer = 1

    ''' <summary>
    ''' SF2Key表示文字列
    ''' </summary>
    ''' <remarks></remarks>
    Private Const SF2KeyText As String = "案内前進"

    ''' <summary>
    ''' SF3Key表示文字列
    ''' </summary>
    ''' <remarks></remarks>
    Private Const SF3KeyText As String = "案内後退"

    ''' <summary>
    ''' F5Key表示文字列
    ''' </summary>
    ''' <remarks></remarks>
    Private Const F5KeyText As String = "均等割付"


    ''' <summary>
    ''' 勘定科目コードErr
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Err_KamokuCode As String = "Zai_Err_KamokuCode"

    ''' <summary>
    ''' 勘定科目コードErr
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Err_DuplicationKanjoCode As String = "Zai_Err_DuplicationKanjoCode"

    ''' <summary>
    '''消費税課税区分
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Err_SyohizeiKazeiKbn As String = "Zai_Err_SyohizeiKazeiKbn"

    ''' <summary>
    ''' 入力区分
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Err_SelectInput As String = "Zai_Err_SelectInput"

    ''' <summary>
    ''' 税率
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Err_SelectTax As String = "Zai_Err_SelectTax"

    ''' <summary>
    ''' 請求区分
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Err_SelectSeikyu As String = "Zai_Err_SelectSeikyu"

    ''' <summary>
    ''' 均等割付変換可能文字数（半角）
    ''' </summary>
    ''' <remarks></remarks>
    Private Const KintoWariMaxByte As Integer = 12

    ''' <summary>
    ''' 表示科目セット桁数
    ''' </summary>
    ''' <remarks></remarks>
    Private Const HyojiKamokuSetKetasu As Integer = 16

    ''' <summary>
    ''' 入力区分（税抜き）
    ''' </summary>
    ''' <remarks></remarks>
    Private Const InputKbnZeinuki As String = "税抜き"


    ''' <summary>
    ''' 入力区分（税込み）
    ''' </summary>
    ''' <remarks></remarks>
    Private Const InputKbnZeikomi As String = "税込み"

    ''' <summary>
    ''' 入力区分（税外）
    ''' </summary>
    ''' <remarks></remarks>
    Private Const InputKbnZeigai As String = "税外"

    ''' <summary>
    ''' 請求区分ありの場合値
    ''' </summary>
    ''' <remarks></remarks>
    Private Const SeikyuKbnAri As String = "1"

    ''' <summary>
    ''' 消費税課税区分（適用）適用日
    ''' </summary>
    ''' <remarks></remarks>
    Private Const ZeiritsuDate As Date = #12/31/9998#
#End Region

#Region "列挙定数"

    ''' <summary>
    ''' 勘定科目シート列定義
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum KanjoKamokuColumn
        ''' <summary>
        ''' Members are sheet column indexes in display order, 0 to 14; code elsewhere also uses the
        ''' bare numbers 1, 3, 8, 11 and 14 for KamokuCode, HyojiName, KazeiKbn, InputKbn and
        ''' KamokuGuide, and loops such as ZeirituKbn To TokureiName walk this order, so inserting
        ''' or reordering members shifts every cell those loops touch.
        ''' </summary>
        ShiyoKbn = 0
        KamokuCode
        KamokuName
        HyojiName
        Furigana
        GroupName
        ''' <summary>
        ''' GroupName and YosoName are filled from yosoGenponData and never read back by GetData;
        ''' the vertical cursor wrap in KeyDown jumps between Furigana and GokeiTenkiKbn, passing
        ''' over them.
        ''' </summary>
        YosoName
        GokeiTenkiKbn
        ''' <summary>
        ''' Last column of the block that Shift+Enter walks upward column by column in vertical
        ''' mode; the tax columns start here, and their enabled state is set per row by SetGrayOut,
        ''' SetShohizeiKbnDefaultSettei, ClearInputKbn and SetTokureiEnable.
        ''' </summary>
        KazeiKbn
        ''' <summary>
        ''' ZeirituKbn through SeikyuKbn, plus KamokuGuide, hold combo texts that GetKbn turns back
        ''' into codes by array position: 0 tax rate, 1 tax-rate change, 2 input kind, 3 billing
        ''' kind, 4 guide.
        ''' </summary>
        ZeirituKbn
        ZeiritsuHenkoKbn
        InputKbn
        SeikyuKbn
        TokureiName
        ''' <summary>
        ''' Last column; Enter or Tab here on the last visible row moves focus to
        ''' btnBaseAffirmation, and Shift+Tab from that button returns to this column.
        ''' </summary>
        KamokuGuide
    End Enum

#End Region

#Region "フィールド"

    ''' <summary>
    ''' 勘定科目データ取得結果
    ''' </summary>
    ''' <remarks></remarks>
    Private kanjoKamokuResultData As ZaiMsKanjoKamokuGenponInputResultData

    ''' <summary>
    ''' 勘定科目一般データ
    ''' </summary>
    ''' <remarks></remarks>
    Private kanjoKamokuData As ZaiKanjoKamokuGenponData

    ''' <summary>
    ''' 課税区分一般データ
    ''' </summary>
    ''' <remarks></remarks>
    Private kazeiKbnData As ZaiKazeiKbnGenponData

    ''' <summary>
    ''' 予想一般データ
    ''' </summary>
    ''' <remarks></remarks>
    Private yosoGenponData As ZaiYosoGenponData

    ''' <summary>
    ''' 区分名マスタデータ
    ''' </summary>
    ''' <remarks></remarks>
    Private kbnNameInfoData As ZaiKbnNameInfoData

    ''' <summary>
    ''' 税率データ
    ''' </summary>
    ''' <remarks></remarks>
    Private zeiritsuData As ZaiZeiritsuData

    ''' <summary>
    ''' 税率リストデータを一時保存用変数
    ''' </summary>
    ''' <remarks></remarks>
    Private writeZaiKanjoKamokuData As New ZaiKanjoKamokuGenponData

    ''' <summary>
    ''' 変更前勘定科目コード格納用
    ''' </summary>
    ''' <remarks></remarks>
    Private beforeChangeKamokuCode As String = String.Empty

    ''' <summary>
    ''' 変更前課税区分格納用
    ''' </summary>
    ''' <remarks></remarks>
    Private beforeChangeKazeiKbn As String = String.Empty

    ''' <summary>
    ''' 変更前入力区分格納用
    ''' </summary>
    ''' <remarks></remarks>
    Private beforeChangeInputKbn As String = String.Empty

    ''' <summary>
    ''' 税率リストデータ
    ''' </summary>
    ''' <remarks></remarks>
    Private zaiFwZeiritsuList() As Zai.Fw.Data.ZaiFwZeiritsuListData

    ''' <summary>
    '''税率変更区分のデータリスト 
    ''' </summary>
    ''' <remarks></remarks>
    Private rowZeiritsuHenkoKbn() As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow

    ''' <summary>
    '''入力区分のデータリスト 
    ''' </summary>
    ''' <remarks></remarks>
    Private rowInputKbn() As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow

    ''' <summary>
    '''請求区分のデータリスト 
    ''' </summary>
    ''' <remarks></remarks>
    Private seikyuKbnData As ReadOnlyCollection(Of Zai.Fw.Data.ZaiFwSeikyuKbnData)

    ''' <summary>
    '''科目ガイドのデータリスト
    ''' </summary>
    ''' <remarks></remarks>
    Private rowKamokuGuide() As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow

    ''' <summary>
    ''' 主要変更区分
    ''' </summary>
    ''' <remarks></remarks>
    Private shuyoHenko As Integer = NoChange

    ''' <summary>
    ''' NoSetフラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private isNoSet As Boolean = False

    ''' <summary>
    ''' ふりがな
    ''' </summary>
    ''' <remarks></remarks>
    Private tmpFurigana As String = String.Empty

    ''' <summary>
    ''' 処理・チェック実施中を表すロックです。
    ''' </summary>
    ''' <remarks></remarks>
    Private isExecuting As Boolean = True

    ''' <summary>
    ''' 画面項目にエラーをセットしているか？
    ''' </summary>
    ''' <remarks></remarks>
    Private isActiveErr As Boolean = False

    ''' <summary>
    ''' 開始行index
    ''' </summary>
    ''' <remarks></remarks>
    Private m_StartRowIndex As Integer

    ''' <summary>
    ''' 終了行index
    ''' </summary>
    ''' <remarks></remarks>
    Private m_LastRowIndex As Integer

    ''' <summary>
    ''' データホルダ
    ''' </summary>
    ''' <remarks></remarks>
    Private m_dataHolder As GeneralDataHolder

    ''' <summary>
    ''' 無効税区分使用設定
    ''' </summary>
    ''' <remarks></remarks>
    Private isInvalidKazeiKbnUse As Zai.Fw.Data.ZaiFwInvalidKazeiKbnUseSettingData

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' 呼び出し元から引き渡された値オブジェクトを保持します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Property MyDataHolder() As GeneralDataHolder
        Get
            ' Holds the DataHolder cast made in Load; GeneralData(0) is the scheme ID passed to
            ' the load and save calls, the lookup control and the forecast lookup.
            Return m_dataHolder
        End Get
        Set(ByVal value As GeneralDataHolder)
            m_dataHolder = value
        End Set
    End Property

#End Region


#Region "初期処理 画面を読込む時の処理"

    ''' <summary>
    ''' 初期処理 画面を読込む時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiMsKanjoKamokuGenponInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' isExecuting is True from construction and is set again here, so the lookup control's
        ' Validated and GuideSelected handlers return at once while loading; it is released only
        ' at the end of the Try or in the Catch.
        Try
            ' 処理・チェック実施中ロック
            isExecuting = True
            ' 自分が排他制御の基制御を行っていない場合は抜ける。
            If Not IsSelfExclusive Then
                ' Returning here skips all loading and leaves isExecuting True, so the lookup
                ' handlers stay inactive for this instance.
                Return
            End If
            ' 呼び出し元から引き渡された値オブジェクトを取得します。
            MyDataHolder = CType(DataHolder, GeneralDataHolder)
            uclBaseHeader.GyomuName = String.Format("{0} {1}", MyDataHolder.GeneralData(1), MyDataHolder.GeneralData(4))
            '画面、帳票、コントロール等の初期処理・チェック処理を記述します。
            '変更箇所を記載
            '－－－ここから－－－
            furigana = New ImeHandler
            ' Hooks the sheet's IME handler to the furigana field, so Furigana_ResultString
            ' receives each IME result string while a cell is edited; the readings gathered there
            ' become the furigana fallback in SetHyojiKamokuName.
            furigana = shtKanjoKamoku.Ime
            '勘定科目データを取得
            kanjoKamokuResultData = (New ZaiMsKanjoKamokuGenponInputBusinessLogicGW()).GetData(UserContext, CInt(MyDataHolder.GeneralData(0)))
            kanjoKamokuData = kanjoKamokuResultData.ZaiKanjoKamokuGenponData
            kazeiKbnData = kanjoKamokuResultData.ZaiKazeiKbnGenponData
            yosoGenponData = kanjoKamokuResultData.ZaiYosoGenponData
            kbnNameInfoData = kanjoKamokuResultData.ZaiKbnNameInfoData
            zeiritsuData = kanjoKamokuResultData.ZaiZeiritsuData
            ' The billing-kind list comes from a separate gateway; SetCboList builds the billing
            ' combo from it and uses its first entry as every row's starting text.
            seikyuKbnData = (New ZaiFwSeikyuKbnLogicGW()).GetSeikyuKbnGenpon(UserContext)

            '画面クリア
            shtKanjoKamoku.SuspendLayout()
            ' Redraw is switched off and isNoSet raised before filling, so ValueChanged,
            ' LeaveCell, Enter and Leave return at once and none of the loaded values is recorded
            ' as a user change.
            shtKanjoKamoku.Redraw = False
            'データセット中
            isNoSet = True

            'シートの行数の設定
            If shtKanjoKamoku.MaxRows < kanjoKamokuData.M_ZaiKanjoKamokuGenpon.Rows.Count Then shtKanjoKamoku.MaxRows = kanjoKamokuData.M_ZaiKanjoKamokuGenpon.Rows.Count
            'シート行追加
            For i As Integer = 1 To shtKanjoKamoku.MaxRows - 1
                ' Each later row receives a TextValue copy of the range anchored at the top-left
                ' cell and takes row 0's height, so rows added by raising MaxRows to the account
                ' count look like the first row.
                shtKanjoKamoku.Copy(New Range(0, 0, shtKanjoKamoku.MaxColumns - 1, 1), New Position(0, i), GrapeCity.Win.ElTabelle.DataTransferMode.TextValue)
                shtKanjoKamoku.Rows(i).Height = shtKanjoKamoku.Rows(0).Height
            Next
            'デフォルトでセルは改行しない
            shtKanjoKamoku.Controller.IsFocusMoveOnEnter = False
            'Tabでセル内を移動する
            shtKanjoKamoku.Controller.IsCellMoveOnTab = True
            'Tabで列方向にセルが変わっても改行しない
            shtKanjoKamoku.Controller.IsMoveOnTab = False

            ' Cells disabled by SetGrayOut, SetShohizeiKbnDefaultSettei, ClearInputKbn and
            ' SetTokureiEnable are painted in the system control colour.
            shtKanjoKamoku.DisabledBackColor = SystemColors.Control
            '頭出し科目コードに科目体系コードをセット
            uclAtamaDashiKamokuCode.KamokuTaikeiNaibuID = CInt(MyDataHolder.GeneralData(0))
            '頭出し科目コードにガイドRownewDataをセット
            uclAtamaDashiKamokuCode.GetDBtoGuideData()
            '無効税区分使用設定を取得
            isInvalidKazeiKbnUse = GetInvalidKazeiKbnUse()
            '無効税区分使用設定をガイドにセット
            guiKazeiKbnGuide.IsInvalidKazeiKbnUse = isInvalidKazeiKbnUse
            'ガイドの初期化
            guiKazeiKbnGuide.InitializeGuide()
            ' Order matters: GetInvalidKazeiKbnUse reads kanjoKamokuData, so it must follow the
            ' gateway call, and SetData must follow it because CallShohizeiKbnDefaultSettei sends
            ' isInvalidKazeiKbnUse with every default lookup made while filling.
            SetData()
            '画面表示開始
            shtKanjoKamoku.Redraw = True
            shtKanjoKamoku.ResumeLayout()
            'データセット終了
            isNoSet = False

            '開始行index
            m_StartRowIndex = GetRowIndex(0, False)
            '終了行index
            m_LastRowIndex = GetRowIndex(shtKanjoKamoku.MaxRows - 1, True)
            ' The first and last visible row indexes are taken after SetData so KeyDown, the mouse
            ' wheel and ProcessDialogKey can wrap between them; only then are the lookup handlers
            ' unlocked.
            isExecuting = False
            '－－－ここまで－－－
        Catch ex As Exception
            UIUtil.ShowErrorMessage(String.Format("勘定科目情報登録・訂正を読込む時の処理でエラーが発生しました。"), ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            ' Releasing the lock on failure keeps the lookup control usable even when loading
            ' stopped part way.
            isExecuting = False
        End Try

    End Sub

#End Region

#Region "終了処理 画面をクローズする時の処理"

    ''' <summary>
    ''' 終了処理 画面をクローズする時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiMsKanjoKamokuGenponInput_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Pending edits are checked and saved when the form closes; a failed check cancels the
        ' close.
        Try
            ' 自分が排他制御の基制御を行っていない場合は抜ける。
            If Not IsSelfExclusive Then
                Return
            End If
            '変更箇所を記載
            '－－－ここから－－－
            '変更がある場合は更新
            If 0 < writeZaiKanjoKamokuData.M_ZaiKanjoKamokuGenpon.Count OrElse isActiveErr Then
                ' Checking runs only when at least one account is recorded in
                ' writeZaiKanjoKamokuData or an earlier check left isActiveErr set; with neither,
                ' DataSave also returns without calling the gateway.
                If Not IsScreenCheck() Then
                    isNoSet = True
                    '画面項目にエラーをセットした状態にする。
                    pnlCursorIdoSettei.Focus()
                    shtKanjoKamoku.Focus()
                    isNoSet = False
                    ' Cancelling keeps the form open and skips DataSave, so nothing is written
                    ' while a row is in error.
                    e.Cancel = True
                    Return
                End If
            End If
            'データ更新処理
            DataSave()

            '－－－ここまで－－－
        Catch ex As Exception
            ' e.Cancel is not set on this path, so after the message the close goes ahead.
            UIUtil.ShowErrorMessage(String.Format("勘定科目情報登録・訂正画面のクローズ処理でエラーが発生しました。"), ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "コントロールのイベント 頭出し科目コードにフォーカスが移動した時の処理"

    ''' <summary>
    ''' 頭出し科目コードにフォーカスが移動した時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclAtamaDashiKamokuCode_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclAtamaDashiKamokuCode.Enter
        ' SF2 and SF3 page the candidate list; SF2KeyDown and SF3KeyDown send the page request to
        ' both the lookup control and the tax-kind guide, and the keys are switched off again in
        ' Validated, GuideSelected and the sheet handlers.
        Try
            ' 処理された場合に行う処理
            '変更箇所を記載
            '－－－ここから－－－

            'ファンクションコントロールSF2,SF3キーテキストセット
            uclBaseFunction.SF2KeyText = SF2KeyText
            uclBaseFunction.SF2Enabled = True
            uclBaseFunction.SF3KeyText = SF3KeyText
            uclBaseFunction.SF3Enabled = True

            '－－－ここまで－－－
        Catch ex As Exception
            UIUtil.ShowErrorMessage(String.Format("頭出し科目コードにフォーカスが移動した時の処理でエラーが発生しました。"), ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "コントロールのイベント 頭出し科目コードからフォーカスが移動した場合に行う処理"

    ''' <summary>
    ''' 頭出し科目コードからフォーカスが移動した場合に行う処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclAtamaDashiKamokuCode_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclAtamaDashiKamokuCode.Validated
        Try
            ' Validated and GuideSelected both call SelectKamokuCode; the isExecuting lock keeps
            ' one from running while the other or Load is still in progress.
            If isExecuting Then
                Return
            End If
            isExecuting = True
            '変更箇所を記載
            '－－－ここから－－－
            'ファンクションコントロールSF2,SF3キークリア
            uclBaseFunction.SF2KeyText = String.Empty
            uclBaseFunction.SF3KeyText = String.Empty
            uclBaseFunction.SF2Enabled = False
            uclBaseFunction.SF3Enabled = False

            '科目検索処理呼び出し
            SelectKamokuCode()
            ActiveControl = ActiveControl
            '－－－ここまで－－－
            isExecuting = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage(String.Format("頭出し科目コードからフォーカスが移動した場合に行う処理でエラーが発生しました。"), ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            ' The lock must be released on failure too, otherwise every later lookup event would
            ' return early.
            isExecuting = False
        End Try
    End Sub

#End Region

#Region "コントロールのイベント 頭出し科目コードで選択された時の処理"

    ''' <summary>
    ''' 頭出し科目コードで選択された時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclAtamaDashiKamokuCode_GuideSelected(ByVal selectData As System.Data.DataSet) Handles uclAtamaDashiKamokuCode.GuideSelected
        Try
            ' Same lock as Validated: a selection made while Load or another lookup handler runs
            ' is ignored.
            If isExecuting Then
                Return
            End If
            isExecuting = True

            'ファンクションコントロールSF2,SF3キークリア
            uclBaseFunction.SF2KeyText = String.Empty
            uclBaseFunction.SF3KeyText = String.Empty
            uclBaseFunction.SF2Enabled = False
            uclBaseFunction.SF3Enabled = False

            '変更箇所を記載
            '－－－ここから－－－
            '科目検索処理呼び出し
            SelectKamokuCode()
            isExecuting = False
            '－－－ここまで－－－

        Catch ex As Exception
            UIUtil.ShowErrorMessage(String.Format("頭出し科目コードで選択された時の処理でエラーが発生しました。"), ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            isExecuting = False
        End Try
    End Sub

#End Region

#Region "シートのイベント 他のセルに移る前の処理"

    ''' <summary>
    ''' 他のセルに移る前の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub shtKanjoKamoku_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtKanjoKamoku.LeaveCell
        ' Runs before the cursor leaves a cell and may redirect it through e.NewPosition; isNoSet
        ' short-circuits it during programmatic writes and position changes.
        Try
            'データセット中の時は処理を行わない
            If isNoSet Then
                Return
            End If
            '課税区分の時クリア
            If shtKanjoKamoku.ActivePosition.Column = 8 Then
                ' Column 8 is KazeiKbn; leaving it closes the tax-kind guide that EnteredCell
                ' opened, and the DataSet DeleteGuide returns is not used here.
                guiKazeiKbnGuide.DeleteGuide()
            End If
            ' Column 11 is InputKbn. When the value on entry (beforeChangeInputKbn) was 税抜き or 税込み
            ' and the cell now reads 税外, ClearInputKbn resets the row and disables ZeirituKbn
            ' through TokureiName, so the pending move may target a disabled cell and is
            ' redirected.
            If shtKanjoKamoku.ActivePosition.Column = 11 Then
                If beforeChangeInputKbn.Equals(InputKbnZeinuki) OrElse beforeChangeInputKbn.Equals(InputKbnZeikomi) Then
                    If shtKanjoKamoku.ActiveCell.Text.Equals(InputKbnZeigai) Then
                        Dim row As Integer

                        ' The row is kept because the new position is built from it after
                        ' ClearInputKbn has rewritten the row.
                        row = shtKanjoKamoku.ActivePosition.Row
                        'クリア処理
                        ClearInputKbn(shtKanjoKamoku.ActivePosition)

                        ' A cancelled move goes to KamokuGuide (14) on the same row, Shift+Tab
                        ' goes back to KazeiKbn (8), and any other move is changed only when its
                        ' target is now disabled; for example moving right from InputKbn to the
                        ' locked SeikyuKbn lands on KamokuGuide.
                        If e.MoveStatus.Equals(GrapeCity.Win.ElTabelle.MoveStatus.CancelMovingCell) Then
                            'セル遷移が行われない時
                            e.NewPosition = New Position(14, row)

                        ElseIf e.MoveStatus.Equals(GrapeCity.Win.ElTabelle.MoveStatus.MovingPrevious) Then
                            'セル遷移がシフトタブの時
                            e.NewPosition = New Position(8, row)

                        Else
                            If Not shtKanjoKamoku(e.NewPosition.Column, e.NewPosition.Row).Enabled Then
                                e.NewPosition = New Position(14, row)
                            End If
                        End If

                    End If
                End If

            End If
            '科目シートフォーカスロスト処理
            SettleKamokuSheetFocusLost(shtKanjoKamoku.ActivePosition)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(String.Format("勘定科目シートで他のセルに移る前の処理でエラーが発生しました。"), ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "シートのイベント 他のセルに移った後の処理"

    ''' <summary>
    ''' 他のセルに移った後の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub shtKanjoKamoku_EnteredCell(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtKanjoKamoku.EnteredCell
        ' Runs after the cursor lands on a cell and prepares the function keys and the guide for
        ' that cell.
        Try
            Dim column As Integer
            Dim row As Integer

            ' The snapshot must come first: beforeChangeKamokuCode, beforeChangeKazeiKbn and
            ' beforeChangeInputKbn are what LeaveEdit, KeyDown, LeaveCell and ValueChanged compare
            ' with or restore once the user edits this cell.
            CurrentValueEvacuation()

            column = shtKanjoKamoku.ActivePosition.Column
            row = shtKanjoKamoku.ActivePosition.Row
            '課税区分
            If column = 8 Then
                'ファンクションコントロールSF2,SF3キーテキストセット
                uclBaseFunction.SF2KeyText = SF2KeyText
                ' On KazeiKbn the tax-kind guide opens at the active cell and SF2/SF3 page it; in
                ' any other column both keys are cleared.
                uclBaseFunction.SF2Enabled = True
                uclBaseFunction.SF3KeyText = SF3KeyText
                uclBaseFunction.SF3Enabled = True
                '課税区分ガイド表示
                guiKazeiKbnGuide.TargetWorkSheetPosition = shtKanjoKamoku.ActivePosition
                guiKazeiKbnGuide.DisplayGuide()
            Else
                'ファンクションコントロールSF2,SF3キークリア
                uclBaseFunction.SF2KeyText = String.Empty
                uclBaseFunction.SF2Enabled = False
                uclBaseFunction.SF3KeyText = String.Empty
                uclBaseFunction.SF3Enabled = False
            End If
            '科目名
            If column = 3 Then
                ' Column 3 is HyojiName; F5 is offered only there, matching the column check in
                ' uclBaseFunction_F5KeyDown.
                uclBaseFunction.F5KeyText = F5KeyText
                uclBaseFunction.F5Enabled = True
            Else
                uclBaseFunction.F5KeyText = String.Empty
                uclBaseFunction.F5Enabled = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(String.Format("勘定科目シートで他のセルに移った後の処理でエラーが発生しました。"), ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "シートのイベント シートにフォーカスが移動する時の処理"

    ''' <summary>
    ''' シートにフォーカスが移動する時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub shtKanjoKamoku_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtKanjoKamoku.Enter
        ' Repeats the function-key and guide setup of EnteredCell for the cell that is active when
        ' focus returns to the sheet; isNoSet suppresses it during the error focus bounce.
        Try
            If isNoSet Then
                Return
            End If

            ' KeepHighlighted stays True while the sheet has focus and is reset in Leave.
            dgdKanjoKamoku.KeepHighlighted = True

            Dim row As Integer

            row = shtKanjoKamoku.ActivePosition.Row
            '課税区分
            If shtKanjoKamoku.ActivePosition.Column = 8 Then
                'ファンクションコントロールSF2,SF3キーテキストセット
                uclBaseFunction.SF2KeyText = SF2KeyText
                uclBaseFunction.SF2Enabled = True
                uclBaseFunction.SF3KeyText = SF3KeyText
                uclBaseFunction.SF3Enabled = True
                '課税区分ガイド表示
                guiKazeiKbnGuide.TargetWorkSheetPosition = shtKanjoKamoku.ActivePosition
                guiKazeiKbnGuide.DisplayGuide()
            End If
            '科目名
            If shtKanjoKamoku.ActivePosition.Column = 3 Then
                uclBaseFunction.F5KeyText = F5KeyText
                uclBaseFunction.F5Enabled = True
            End If

            '画面項目チェックによりセルが選択できない場合EnteredCellイベントが発生しない対応。
            If shtKanjoKamoku(0, 0).Enabled = False Then
                ' Cell (1,0) is the first row's KamokuCode cell, the landing cell when that row's
                ' ShiyoKbn is disabled; calling EnteredCell directly takes the value snapshot and
                ' sets the keys for that cell.
                If shtKanjoKamoku.ActivePosition.Row = 0 Then
                    If shtKanjoKamoku.ActivePosition.Column = 1 Then
                        shtKanjoKamoku_EnteredCell(sender, e)
                    End If
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(String.Format("勘定科目シートにフォーカスが移動する時の処理でエラーが発生しました。"), ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "シートのイベント シートからフォーカスが移る前の処理"

    ''' <summary>
    ''' シートからフォーカスが移る前の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub shtKanjoKamoku_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtKanjoKamoku.Leave
        ' Runs when focus leaves the sheet: clears SF2, SF3 and F5, closes the guide and the
        ' highlight, and applies the same 税外 clearing as LeaveCell, without redirecting the cursor
        ' since it is leaving the sheet anyway.
        Try
            If isNoSet Then
                Return
            End If
            dgdKanjoKamoku.KeepHighlighted = False

            'ファンクションコントロールSF2,SF3キークリア
            uclBaseFunction.SF2KeyText = String.Empty
            uclBaseFunction.SF2Enabled = False
            uclBaseFunction.SF3KeyText = String.Empty
            uclBaseFunction.SF3Enabled = False
            guiKazeiKbnGuide.DeleteGuide()
            'ファンクションコントロールF5キークリア
            uclBaseFunction.F5KeyText = String.Empty
            uclBaseFunction.F5Enabled = False
            If shtKanjoKamoku.ActivePosition.Column = 11 Then
                If beforeChangeInputKbn.Equals(InputKbnZeinuki) OrElse beforeChangeInputKbn.Equals(InputKbnZeikomi) Then
                    If shtKanjoKamoku.ActiveCell.Text.Equals(InputKbnZeigai) Then
                        'クリア処理
                        ClearInputKbn(shtKanjoKamoku.ActivePosition)
                    End If
                End If
            End If
            '科目シートフォーカスロスト処理
            SettleKamokuSheetFocusLost(shtKanjoKamoku.ActivePosition)

        Catch ex As Exception
            UIUtil.ShowErrorMessage(String.Format("勘定科目シートでフォーカスが移る前の処理でエラーが発生しました。"), ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "シートのイベント フォーカスがロストした時、科目シートエラーをクリアする処理"

    ''' <summary>
    ''' フォーカスがロストした時、科目シートエラーをクリアする処理
    ''' </summary>
    ''' <param name="targetPosition">ポジション</param>
    ''' <remarks></remarks>
    Private Sub SettleKamokuSheetFocusLost(ByVal targetPosition As Position)

        ' Only the error marks on ZeirituKbn, InputKbn and SeikyuKbn are cleared when the user
        ' leaves such a cell; these are the marks IsScreenCheck sets for result codes 3, 2 and 4,
        ' while marks on KamokuCode and KazeiKbn stay until LeaveEdit or IsScreenCheck deals with
        ' them.
        Select Case targetPosition.Column
            Case KanjoKamokuColumn.ZeirituKbn
                shtKanjoKamoku.Controller.ClearCellError(New Position(KanjoKamokuColumn.ZeirituKbn, targetPosition.Row))
            Case KanjoKamokuColumn.InputKbn
                shtKanjoKamoku.Controller.ClearCellError(New Position(KanjoKamokuColumn.InputKbn, targetPosition.Row))
            Case KanjoKamokuColumn.SeikyuKbn
                shtKanjoKamoku.Controller.ClearCellError(New Position(KanjoKamokuColumn.SeikyuKbn, targetPosition.Row))
        End Select

    End Sub
#End Region

#Region "シートのイベント 表示科目部にセットする処理"

    ''' <summary>
    ''' 表示科目部にセットする処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetHyojiKamokuName(ByVal targetPosition As Position)
        ' Called from ValueChanged for the active cell; it fills HyojiName and Furigana from what
        ' was just typed in KamokuName, and Furigana from an edit of HyojiName.
        Dim kamokuNameDscnt As Cell '科目名を移す行の科目名Disconへのポインタ
        Dim hyojiNameDscnt As Cell '科目名を移す行の表示科目名Disconへのポインタ
        Dim FuriganaDscnt2 As Cell '科目名を移す行のふりがなDisconへのポインタ

        'それぞれDiscon情報を取得
        kamokuNameDscnt = shtKanjoKamoku(KanjoKamokuColumn.KamokuName, targetPosition.Row)
        hyojiNameDscnt = shtKanjoKamoku(KanjoKamokuColumn.HyojiName, targetPosition.Row)
        FuriganaDscnt2 = shtKanjoKamoku(KanjoKamokuColumn.Furigana, targetPosition.Row)

        '科目面の時
        If targetPosition.Column = KanjoKamokuColumn.KamokuName Then
            '16バイト以下
            If System.Text.Encoding.GetEncoding("shift_jis").GetByteCount(shtKanjoKamoku.ActiveCell.Text) <= HyojiKamokuSetKetasu Then
                '表示科目を入れる
                hyojiNameDscnt.Text = GetKintoWariText(shtKanjoKamoku.ActiveCell.Text)
            Else
                '表示科目に空でセットした場合
                If String.Empty.Equals(hyojiNameDscnt.Text) Then
                    ' A name over HyojiKamokuSetKetasu (16) Shift_JIS bytes fills HyojiName
                    ' through MidB only when HyojiName is empty, so a display name already typed
                    ' survives; a name of 16 bytes or less always replaces HyojiName through
                    ' GetKintoWariText, and a 14-byte name, being over 12, arrives with spaces
                    ' removed but not equalized.
                    hyojiNameDscnt.Text = MidB(shtKanjoKamoku.ActiveCell.Text, 1, HyojiKamokuSetKetasu)
                End If
            End If
            '科目名にセットしたときふりがなに空の時
            If String.Empty.Equals(FuriganaDscnt2.Text) AndAlso Not String.Empty.Equals(kamokuNameDscnt.Text) Then
                ' tmpFurigana holds the IME readings gathered since EnterEdit; it is used only
                ' when Furigana is empty and the name cell is not, so an existing reading is never
                ' overwritten.
                FuriganaDscnt2.Text = tmpFurigana
            End If
            '表示科目の時
        ElseIf targetPosition.Column = KanjoKamokuColumn.HyojiName Then

            'ふりがなが空の時
            If String.Empty.Equals(FuriganaDscnt2.Text) AndAlso Not String.Empty.Equals(hyojiNameDscnt.Text) Then
                ' Same fallback for an edit of HyojiName.
                FuriganaDscnt2.Text = tmpFurigana
            End If

        End If

    End Sub
#End Region

#Region "シートのイベント キーが押された処理"

    ''' <summary>
    ''' キーが押された処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub shtKanjoKamoku_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles shtKanjoKamoku.KeyDown
        ' Enter and Tab are marked handled and the cursor is moved here instead of by the sheet;
        ' optCursorIdoSettei0 means horizontal movement through data cells, optCursorIdoSettei1
        ' vertical movement down each column in turn.
        Try
            Dim rowIndex As Integer
            Dim columnIndex As Integer
            Dim guideRs As DataSet
            rowIndex = shtKanjoKamoku.ActivePosition.Row
            columnIndex = shtKanjoKamoku.ActivePosition.Column

            If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab Then
                e.Handled = True
                ' On KazeiKbn the guide is closed first and its current selection, if any, is
                ' written to the cell: an empty first value clears the cell, anything else goes
                ' through SetTextToNumberEditor.
                If columnIndex = KanjoKamokuColumn.KazeiKbn Then
                    guideRs = guiKazeiKbnGuide.DeleteGuide()
                    If guideRs IsNot Nothing Then
                        If CStr(guideRs.Tables(0).Rows(0)(0)).Equals(String.Empty) Then
                            shtKanjoKamoku.ActiveCell.Value = Nothing
                        Else
                            '課税区分開発対応　エディタ変更対応
                            shtKanjoKamoku.SetTextToNumberEditor(NullReplace.NStr((guideRs.Tables(0).Rows(0)(0))))
                        End If
                        ' The new code is checked with the default-setting service; result Code 1
                        ' marks the cell, shows the message and restores the code found on entry
                        ' with isNoSet raised so ValueChanged ignores it, and the cursor does not
                        ' move.
                        Dim outputData As Zai.Fw.Data.ZaiFwGetKazeiKbnbetsuShohizeiKbnDefaultGenponOutputData = CallShohizeiKbnDefaultSettei(rowIndex, shtKanjoKamoku.ActiveCell.Text)
                        If outputData.Code.Equals(1) Then
                            isActiveErr = True
                            shtKanjoKamoku.Controller.SetCellError(New Position(KanjoKamokuColumn.KazeiKbn, rowIndex))
                            UIUtil.ShowMessage(UserContext, Err_SyohizeiKazeiKbn)
                            isNoSet = True
                            shtKanjoKamoku.ActiveCell.Text = beforeChangeKazeiKbn
                            isNoSet = False
                            Exit Sub
                        End If
                        ' Passing True makes SetShohizeiKbnDefaultSettei compare with the defaults
                        ' of beforeChangeKazeiKbn, so tax rate, input kind and billing kind are
                        ' reset only when the code change switches them from not applicable to
                        ' applicable.
                        SetShohizeiKbnDefaultSettei(rowIndex, outputData, shtKanjoKamoku.ActiveCell.Text, True)
                        ' The billing kind may have changed, so TokureiName's enabled state is
                        ' refreshed before moving.
                        SetTokureiEnable(rowIndex)
                        isActiveErr = False
                    End If
                End If

                If e.Shift Then
                    ' Shift+Enter or Shift+Tab on ShiyoKbn of the first visible row leaves the
                    ' sheet for whichever cursor option is checked, the reverse of
                    ' ProcessDialogKey's entry from those options.
                    If columnIndex = 0 AndAlso rowIndex = m_StartRowIndex Then
                        If optCursorIdoSettei0.Checked Then
                            optCursorIdoSettei0.Focus()
                        Else
                            optCursorIdoSettei1.Focus()
                        End If
                    Else
                        If optCursorIdoSettei0.Checked Then
                            shtKanjoKamoku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.PreviousDataCell)
                        Else
                            ' Vertical mode, columns ShiyoKbn to KazeiKbn: move up one data cell,
                            ' and from the first visible row wrap to the previous column on the
                            ' last visible row; GokeiTenkiKbn wraps to Furigana. For example
                            ' Shift+Enter on column 7 of the first visible row lands on column 4
                            ' of the last.
                            If columnIndex >= KanjoKamokuColumn.ShiyoKbn AndAlso columnIndex <= KanjoKamokuColumn.KazeiKbn Then
                                If rowIndex = m_StartRowIndex Then
                                    If columnIndex = KanjoKamokuColumn.GokeiTenkiKbn Then
                                        shtKanjoKamoku.ActivePosition = New Position(KanjoKamokuColumn.Furigana, m_LastRowIndex)
                                    Else
                                        shtKanjoKamoku.ActivePosition = New Position(columnIndex - 1, m_LastRowIndex)
                                    End If
                                Else
                                    shtKanjoKamoku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.UpDataCell)
                                End If
                            Else
                                ' Later columns are disabled row by row, so the target is
                                ' searched: upward in the same column for a visible enabled cell,
                                ' then through each earlier column down to GokeiTenkiKbn from the
                                ' bottom row up; with no hit the cursor stays. From (12, 5) with
                                ' rows 4 and 3 disabled and row 2 enabled, it goes to (12, 2).
                                Dim cursorMoveFlag As Boolean = False

                                If rowIndex <> 0 Then
                                    For i As Integer = rowIndex - 1 To 0 Step -1
                                        If shtKanjoKamoku.Rows(i).Hidden Then
                                        Else
                                            If shtKanjoKamoku(columnIndex, i).Enabled Then
                                                shtKanjoKamoku.ActivePosition = New Position(columnIndex, i)
                                                cursorMoveFlag = True
                                                Exit For
                                            End If
                                        End If
                                    Next
                                End If

                                If Not cursorMoveFlag Then
                                    For j As Integer = columnIndex - 1 To KanjoKamokuColumn.GokeiTenkiKbn Step -1
                                        For k As Integer = shtKanjoKamoku.MaxRows - 1 To 0 Step -1
                                            If shtKanjoKamoku.Rows(k).Hidden Then
                                            Else
                                                If shtKanjoKamoku(j, k).Enabled Then
                                                    shtKanjoKamoku.ActivePosition = New Position(j, k)
                                                    cursorMoveFlag = True
                                                    Exit For
                                                End If
                                            End If
                                        Next
                                        If cursorMoveFlag Then
                                            Exit For
                                        End If
                                    Next
                                End If
                            End If
                        End If
                    End If
                Else
                    ' Enter or Tab on KamokuGuide of the last visible row leaves the sheet for
                    ' btnBaseAffirmation; ProcessDialogKey brings Shift+Tab from that button back
                    ' to the same cell.
                    If columnIndex = KanjoKamokuColumn.KamokuGuide AndAlso rowIndex = m_LastRowIndex Then
                        btnBaseAffirmation.Focus()
                    Else
                        If optCursorIdoSettei0.Checked Then
                            ' In horizontal mode an InputKbn of 税外 jumps straight to KamokuGuide
                            ' on the same row, passing SeikyuKbn and TokureiName.
                            If shtKanjoKamoku.ActivePosition.Column = KanjoKamokuColumn.InputKbn AndAlso shtKanjoKamoku.ActiveCell.Text.Equals(InputKbnZeigai) Then
                                shtKanjoKamoku.ActivePosition = New Position(KanjoKamokuColumn.KamokuGuide, shtKanjoKamoku.ActivePosition.Row)
                            Else
                                ' Leaving SeikyuKbn, SetTokureiEnable runs between a SheetHome
                                ' action and NextDataCell, so TokureiName is enabled or disabled
                                ' for the billing kind just chosen before the next cell is picked.
                                If shtKanjoKamoku.ActivePosition.Column = KanjoKamokuColumn.SeikyuKbn Then
                                    shtKanjoKamoku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.SheetHome)
                                    SetTokureiEnable(shtKanjoKamoku.ActivePosition.Row)
                                    shtKanjoKamoku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.NextDataCell)
                                Else
                                    shtKanjoKamoku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.NextDataCell)
                                End If
                            End If
                        Else
                            ' Vertical mode, columns ShiyoKbn to Furigana: move down one data
                            ' cell, and from the last visible row wrap to the next column on the
                            ' first visible row; Furigana wraps to GokeiTenkiKbn. This forward
                            ' block ends at Furigana, whereas the Shift block runs to KazeiKbn.
                            If columnIndex >= KanjoKamokuColumn.ShiyoKbn AndAlso columnIndex <= KanjoKamokuColumn.Furigana Then
                                If rowIndex = m_LastRowIndex Then
                                    If columnIndex = KanjoKamokuColumn.Furigana Then
                                        shtKanjoKamoku.ActivePosition = New Position(KanjoKamokuColumn.GokeiTenkiKbn, m_StartRowIndex)
                                    Else
                                        shtKanjoKamoku.ActivePosition = New Position(columnIndex + 1, m_StartRowIndex)
                                    End If
                                Else
                                    shtKanjoKamoku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.DownDataCell)
                                End If
                            Else
                                ' From GroupName on, the target is searched: downward in the same
                                ' column for a visible enabled cell, then through each later
                                ' column up to KamokuGuide from the top row down; with no hit the
                                ' cursor stays.
                                Dim cursorMoveFlag As Boolean = False

                                If rowIndex <> m_LastRowIndex Then
                                    For i As Integer = rowIndex + 1 To shtKanjoKamoku.MaxRows - 1
                                        If shtKanjoKamoku.Rows(i).Hidden Then
                                        Else
                                            If shtKanjoKamoku(columnIndex, i).Enabled Then
                                                shtKanjoKamoku.ActivePosition = New Position(columnIndex, i)
                                                cursorMoveFlag = True
                                                Exit For
                                            End If
                                        End If
                                    Next
                                End If

                                If Not cursorMoveFlag Then
                                    For j As Integer = columnIndex + 1 To KanjoKamokuColumn.KamokuGuide
                                        For k As Integer = 0 To shtKanjoKamoku.MaxRows - 1
                                            If shtKanjoKamoku.Rows(k).Hidden Then
                                            Else
                                                If shtKanjoKamoku(j, k).Enabled Then
                                                    shtKanjoKamoku.ActivePosition = New Position(j, k)
                                                    cursorMoveFlag = True
                                                    Exit For
                                                End If
                                            End If
                                        Next
                                        If cursorMoveFlag Then
                                            Exit For
                                        End If
                                    Next
                                End If
                            End If
                        End If
                    End If

                End If
            ElseIf e.KeyCode = Keys.Delete Then
                ' Delete on TokureiName clears the selected special case between two SheetHome
                ' actions; Delete in other columns is not marked handled and keeps the sheet's
                ' behaviour.
                Select Case columnIndex
                    Case KanjoKamokuColumn.TokureiName
                        shtKanjoKamoku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.SheetHome)
                        shtKanjoKamoku(columnIndex, rowIndex).Value = Nothing
                        shtKanjoKamoku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.SheetHome)
                End Select
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(String.Format("勘定科目シートでキーが押された処理でエラーが発生しました。"), ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "シートのイベント シートが変更されるときの処理"

    ''' <summary>
    ''' シートが変更されるときの処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub shtKanjoKamoku_ValueChanged(ByVal sender As System.Object, ByVal e As GrapeCity.Win.ElTabelle.ValueChangedEventArgs) Handles shtKanjoKamoku.ValueChanged
        ' Runs for user changes only. It refreshes HyojiName and Furigana, renames the backing row
        ' when a code changes, and records the account once in writeZaiKanjoKamokuData, which is
        ' what makes the close, F9, F11 and option handlers check and DataSave send anything.
        Try
            'データセット中の時は処理を行わない
            If isNoSet Then
                Return
            End If

            Dim row As Integer
            Dim column As Integer
            row = shtKanjoKamoku.ActivePosition.Row
            column = shtKanjoKamoku.ActivePosition.Column

            '表示科目にセットする
            SetHyojiKamokuName(shtKanjoKamoku.ActivePosition)

            Dim strKamokuCode As String
            ' Column 1 is KamokuCode; the row's code text is the key for every lookup below,
            ' whichever column changed.
            strKamokuCode = shtKanjoKamoku(1, row).Text

            '科目コード
            If column = KanjoKamokuColumn.KamokuCode Then
                '科目コードが空の場合処理を行わない
                If String.Empty.Equals(strKamokuCode) Then
                    ' An empty code is not recorded; IsKamokuCodeCheck, called from LeaveEdit,
                    ' rejects it and restores the old code.
                    Return
                End If
                '同じ科目コードがある場合処理を行わない
                For i As Integer = 0 To shtKanjoKamoku.MaxRows - 1
                    If Not row = i Then
                        If shtKanjoKamoku(1, i).Text = strKamokuCode Then
                            ' A code already shown in another row is not recorded either;
                            ' IsKamokuCodeCheck reports the duplicate.
                            Return
                        End If
                    End If
                Next

                Dim updateRows() As ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow
                '科目コードが変わった際にデータがある場合は科目コードを書き換える
                updateRows = CType(kanjoKamokuData.M_ZaiKanjoKamokuGenpon.Select(String.Format("KamokuCode = '{0}'", beforeChangeKamokuCode)), ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow())
                ' Both tables are renamed from beforeChangeKamokuCode to the new code so the
                ' lookup below and GetData still find the row; changing 101 to 105 turns the row
                ' with KamokuCode 101 into 105 in kanjoKamokuData and, if already recorded, in
                ' writeZaiKanjoKamokuData.
                If updateRows.Length <> 0 Then
                    updateRows(0).KamokuCode = NullReplace.NInt(strKamokuCode)
                End If
                'データ更新用
                updateRows = CType(writeZaiKanjoKamokuData.M_ZaiKanjoKamokuGenpon.Select(String.Format("KamokuCode = '{0}'", beforeChangeKamokuCode)), ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow())
                If updateRows.Length <> 0 Then
                    updateRows(0).KamokuCode = NullReplace.NInt(strKamokuCode)
                End If
            ElseIf column = KanjoKamokuColumn.SeikyuKbn Then
                ' A new billing kind decides whether TokureiName may be used.
                SetTokureiEnable(row)
            End If

            Dim kanjoKamokuCode As Integer

            ' 科目コード（内部ID)を取得します。
            kanjoKamokuCode = NullReplace.NInt(strKamokuCode)

            ' データがある場合、表示しているデータのコピーを取得します。
            Dim targetKanjoKamokuData() As ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow = CType(kanjoKamokuData.M_ZaiKanjoKamokuGenpon.Select(String.Format("KamokuCode = {0}", kanjoKamokuCode)), ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow())

            ' データが無い場合、何もしません。（後の処理を実施しません。）
            If targetKanjoKamokuData.Length = 0 Then
                ' With no backing row there is nothing to record.
                Return
            End If

            ' The write row is a full copy of the backing row, but the form later reads only its
            ' KamokuCode and KamokuNaibuID; the values saved come from the sheet in GetData.
            Dim writeRow As DataRow

            '書き込み行の新規作成
            writeRow = writeZaiKanjoKamokuData.M_ZaiKanjoKamokuGenpon.NewM_ZaiKanjoKamokuGenponRow()

            '科目の行の情報を新しく作成した行にデータコピー
            writeRow.ItemArray = targetKanjoKamokuData(0).ItemArray

            ' Each account is recorded once: the first write is added directly, later ones only
            ' when no recorded row has the same KamokuCode, so editing three cells of account 105
            ' leaves one row for 105.
            If writeZaiKanjoKamokuData.M_ZaiKanjoKamokuGenpon.Count = 0 Then
                '一番初めの書き込みの場合
                writeZaiKanjoKamokuData.M_ZaiKanjoKamokuGenpon.AddM_ZaiKanjoKamokuGenponRow(CType(writeRow, ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow))
            Else
                For i As Integer = 0 To writeZaiKanjoKamokuData.M_ZaiKanjoKamokuGenpon.Count - 1
                    If targetKanjoKamokuData(0).KamokuCode = writeZaiKanjoKamokuData.M_ZaiKanjoKamokuGenpon(i).KamokuCode Then
                        Exit Sub
                    End If
                Next
                'すでに入ったデータでない場合追加
                writeZaiKanjoKamokuData.M_ZaiKanjoKamokuGenpon.AddM_ZaiKanjoKamokuGenponRow(CType(writeRow, ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow))

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(String.Format("勘定科目シートが変更されるときの処理でエラーが発生しました。"), ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "シートのイベント シートのEnterEdit処理"

    ''' <summary>
    ''' EnterEdit処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub shtKanjoKamoku_EnterEdit(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.EnterEditEventArgs) Handles shtKanjoKamoku.EnterEdit
        Try
            ' Starting each edit with an empty buffer keeps readings typed into earlier cells out
            ' of the Furigana fallback.
            tmpFurigana = String.Empty
        Catch ex As Exception
            UIUtil.ShowErrorMessage(String.Format("勘定科目シートのEnterEdit処理でエラーが発生しました。"), ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "シートのイベント シートのLeaveEdit処理"

    ''' <summary>
    ''' LeaveEdit処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub shtKanjoKamoku_LeaveEdit(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveEditEventArgs) Handles shtKanjoKamoku.LeaveEdit
        ' Runs when an edit ends; setting e.Cancel keeps the user in the cell.
        Try
            Dim column As Integer
            Dim row As Integer
            Dim outputData As ZaiFwGetKazeiKbnbetsuShohizeiKbnDefaultGenponOutputData
            column = shtKanjoKamoku.ActivePosition.Column
            row = shtKanjoKamoku.ActivePosition.Row

            ' A KazeiKbn edit is checked as in KeyDown; on result Code 1 the code found on entry
            ' is restored under isNoSet and the edit is cancelled, otherwise the row's tax
            ' defaults are applied against the previous code.
            If column = KanjoKamokuColumn.KazeiKbn Then
                outputData = CallShohizeiKbnDefaultSettei(row, shtKanjoKamoku.ActiveCell.Text)
                If outputData.Code = 1 Then
                    isActiveErr = True
                    shtKanjoKamoku.Controller.SetCellError(New Position(KanjoKamokuColumn.KazeiKbn, row))
                    UIUtil.ShowMessage(UserContext, Err_SyohizeiKazeiKbn)
                    isNoSet = True
                    shtKanjoKamoku.ActiveCell.Text = beforeChangeKazeiKbn
                    isNoSet = False
                    e.Cancel = True
                    Exit Sub
                Else
                    SetShohizeiKbnDefaultSettei(row, outputData, shtKanjoKamoku.ActiveCell.Text, True)
                    isActiveErr = False
                    e.Cancel = False
                End If
            End If
            ' IsKamokuCodeCheck examines only the KamokuCode column and returns True for any
            ' other, so this rejects only empty, zero or duplicate codes.
            If Not IsKamokuCodeCheck(row, column) Then
                isActiveErr = True
                e.Cancel = True
                Exit Sub
            End If
            ' Any accepted edit clears isActiveErr, the flag that by itself makes IsScreenCheck
            ' fail and forces the check even when no account is recorded.
            isActiveErr = False

            If column = KanjoKamokuColumn.HyojiName Then
                shtKanjoKamoku(KanjoKamokuColumn.HyojiName, row).AlignHorizontal = GrapeCity.Win.ElTabelle.AlignHorizontal.Left
            End If


        Catch ex As Exception
            UIUtil.ShowErrorMessage(String.Format("勘定科目シートのLeaveEdit処理でエラーが発生しました。"), ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "シートのイベント マウスホイールをした時の処理"

    ''' <summary>
    ''' マウスホイールをした時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub shtKanjoKamoku_MouseWheel(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles shtKanjoKamoku.MouseWheel
        ' Scrolls one visible row per wheel notch instead of the sheet's own step, passing over
        ' hidden rows through GetRowIndex.
        Try

            CType(e, System.Windows.Forms.HandledMouseEventArgs).Handled = True

            '下にスクロールする場合
            If e.Delta < 0 Then
                ' At the last visible row there is nothing further to bring up. For example, with
                ' row 3 on top and rows 4 to 6 hidden, scrolling down puts row 7 on top.
                If shtKanjoKamoku.TopLeft.Row = m_LastRowIndex Then
                    Exit Sub
                End If

                shtKanjoKamoku.TopLeft = New Position(0, GetRowIndex(shtKanjoKamoku.TopLeft.Row + 1, False))

            Else
                '上にスクロールする場合
                If shtKanjoKamoku.TopLeft.Row = m_StartRowIndex Then
                    ' Mirror of the downward case, searching backwards from the row above the top
                    ' row.
                    Exit Sub
                End If

                shtKanjoKamoku.TopLeft = New Position(0, GetRowIndex(shtKanjoKamoku.TopLeft.Row - 1, True))

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(String.Format("マウスホイールのスクロール処理でエラーが発生しました"), ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

#End Region

#Region "シートのイベント 選択したコンボの情報を確定する処理"

    ''' <summary>
    ''' 選択したコンボの情報を確定する処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub shtKanjoKamoku_CellNotify(ByVal sender As System.Object, ByVal e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) Handles shtKanjoKamoku.CellNotify
        Try
            ' When a combo list closes, the editor's active value is written into the notified
            ' cell so the pick is stored in the cell at once.
            If e.Name = GrapeCity.Win.ElTabelle.CellNotifyEvents.ComboBoxEditorCloseUp Then
                shtKanjoKamoku(e.Position.Column, e.Position.Row).Value = shtKanjoKamoku.ActiveCell.Value
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage(String.Format("選択したコンボの情報を確定する処理でエラーが発生しました。"), ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "ふりがな障がい用処理"

    ''' <summary>
    ''' Ime入力が行われた場合の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Furigana_ResultString(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.ResultStringEventArgs) Handles furigana.ResultString
        Try
            ' Each IME result string is appended, so typing two words in one edit gives both
            ' readings in order; EnterEdit resets the buffer.
            tmpFurigana += e.ReadString

        Catch ex As Exception
            UIUtil.ShowErrorMessage(String.Format("勘定科目シートでIme入力が行われた場合の処理でエラーが発生しました。"), ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "ガイドのイベント　課税区分ガイドを閉じる時の処理"

    ''' <summary>
    ''' 課税区分ガイドを閉じる時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GuiKazeiKbnGuide_GuideClose(ByVal selectData As System.Data.DataSet, ByVal isOKClose As Boolean) Handles guiKazeiKbnGuide.GuideClose
        ' Runs when the tax-kind guide closes; only an OK close writes the chosen code and moves
        ' the cursor.
        Try
            Dim targetRow As Integer
            Dim columncnt As Integer
            ''OKButtonをクリック時
            If isOKClose Then
                targetRow = shtKanjoKamoku.ActivePosition.Row
                ' ProxyEdit is used while the code is written through SetTextToNumberEditor, and
                ' Direct is restored after the If on both OK and cancel.
                shtKanjoKamoku.EditType = GrapeCity.Win.ElTabelle.EditType.ProxyEdit
                '課税区分開発対応　エディタ変更対応
                shtKanjoKamoku.SetTextToNumberEditor(NullReplace.NStr((selectData.Tables(0).Rows(0)(0))))
                '税区分のクリア処理時に更新イベントが発生しないためここでルーチン呼出し
                Me.shtKanjoKamoku_LeaveEdit(Me.shtKanjoKamoku, New GrapeCity.Win.ElTabelle.LeaveEditEventArgs(shtKanjoKamoku.ActivePosition, CType(-1, GrapeCity.Win.ElTabelle.MoveStatus), False))
                ' After the direct LeaveEdit call, vertical mode moves to KazeiKbn of the next
                ' visible row, or to btnBaseAffirmation from the last one; horizontal mode moves
                ' to the first enabled column from ZeirituKbn to KamokuGuide on the same row and
                ' stays put if none is enabled.
                If optCursorIdoSettei1.Checked Then
                    If targetRow = m_LastRowIndex Then
                        btnBaseAffirmation.Focus()
                    Else
                        shtKanjoKamoku.ActivePosition = New Position(KanjoKamokuColumn.KazeiKbn, GetRowIndex(targetRow + 1, False))
                    End If
                Else
                    For columncnt = KanjoKamokuColumn.ZeirituKbn To KanjoKamokuColumn.KamokuGuide
                        If shtKanjoKamoku(columncnt, targetRow).Enabled Then
                            shtKanjoKamoku.ActivePosition = New Position(columncnt, targetRow)
                            Exit For
                        End If
                    Next
                End If
            End If
            shtKanjoKamoku.EditType = GrapeCity.Win.ElTabelle.EditType.Direct
            'ファンクションコントロールSF2,SF3キークリア
            uclBaseFunction.SF2KeyText = String.Empty
            uclBaseFunction.SF2Enabled = False
            uclBaseFunction.SF3KeyText = String.Empty
            uclBaseFunction.SF3Enabled = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage(String.Format("課税区分ガイドを閉じる時の処理でエラーが発生しました。"), ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "F5キーの時の処理"

    ''' <summary>
    '''     F5Key処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F5KeyDown() Handles uclBaseFunction.F5KeyDown
        Try
            ' F5 equalizes only HyojiName, the one column where EnteredCell and Enter enable it;
            ' GetKintoWariText removes spaces and equalizes text of at most 12 Shift_JIS bytes, so
            ' a longer name only loses its spaces.
            If shtKanjoKamoku.ActivePosition.Column <> KanjoKamokuColumn.HyojiName Then
                Exit Sub
            End If
            '均等割付する
            shtKanjoKamoku.ActiveCell.Text = GetKintoWariText(shtKanjoKamoku.ActiveCell.Text)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(String.Format("F5KeyDown時の処理でエラーが発生しました。"), ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "ファンクションバーのイベント"

#Region "ファンクション F9が押された場合に行う処理"

    ''' <summary>
    ''' F9押下時(出力指示)処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F9KeyDown() Handles uclBaseFunction.F9KeyDown
        Try
            ' SheetHome runs before pending changes are checked; the check and DataSave then
            ' happen before the output dialog opens, and a failed check keeps the dialog from
            ' opening.
            shtKanjoKamoku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.SheetHome)
            '変更があった場合
            If 0 < writeZaiKanjoKamokuData.M_ZaiKanjoKamokuGenpon.Count OrElse isActiveErr Then
                If Not IsScreenCheck() Then
                    isNoSet = True
                    '画面項目にエラーをセットした状態にする。
                    pnlCursorIdoSettei.Focus()
                    shtKanjoKamoku.Focus()
                    isNoSet = False
                    Exit Sub
                End If
            End If
            'データ更新処理
            DataSave()
            ' The output form receives the same data holder; afterwards the snapshot is taken
            ' again so the beforeChange fields match the active cell.
            Using frm As frmZaiMsKanjoKamokuGenponOutput = New frmZaiMsKanjoKamokuGenponOutput()
                '変更箇所を記載
                '－－－ここから－－－
                FormController.Instance.ShowDialog(frm, Me, MyDataHolder)
                '－－－ここまで－－－
            End Using

            'カレント値を退避
            CurrentValueEvacuation()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(String.Format("F9KeyDown時の処理でエラーが発生しました。"), ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "ファンクション F10が押下された場合に行う処理"

    ''' <summary>
    ''' F10(確認へ)が押された時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        ' F10 only moves focus to btnBaseAffirmation; nothing is checked or saved here.
        Try
            '変更箇所を記載
            '－－－ここから－－－

            btnBaseAffirmation.Focus()

            '－－－ここからまで－－－

        Catch ex As Exception
            UIUtil.ShowErrorMessage(String.Format("F10押下時(確認へ)の処理でエラーが発生しました。"), ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "ファンクション F11が押下された場合に行う処理"

    ''' <summary>
    '''  F11が押された場合に行う処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F11KeyDown() Handles uclBaseFunction.F11KeyDown
        ' F11 checks pending changes like F9 but saves nothing; on success focus returns to the
        ' lookup code, on failure it stays on the error cell.
        Try
            '変更箇所を記載
            '－－－ここから－－－

            shtKanjoKamoku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.SheetHome)
            '変更があった場合
            If 0 < writeZaiKanjoKamokuData.M_ZaiKanjoKamokuGenpon.Count OrElse isActiveErr Then
                If Not IsScreenCheck() Then
                    isNoSet = True
                    '画面項目にエラーをセットした状態にする。
                    pnlCursorIdoSettei.Focus()
                    shtKanjoKamoku.Focus()
                    isNoSet = False
                    Exit Sub
                End If
            End If

            uclAtamaDashiKamokuCode.Focus()

            '－－－ここまで－－－

        Catch ex As Exception
            UIUtil.ShowErrorMessage(String.Format("F11押下時の処理でエラーが発生しました。"), ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

#End Region

#Region "ファンクション F12が押下された場合に行う処理"

    ''' <summary>
    ''' F12キーダウン時処理(終了)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            '変更箇所を記載
            '－－－ここから－－－

            Me.CloseMe()

            '－－－ここからまで－－－

        Catch ex As Exception
            UIUtil.ShowErrorMessage(String.Format("F12KeyDown時の処理でエラーが発生しました。"), ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "ファンクション SF2が押された場合に行う処理"

    ''' <summary>
    ''' SF2Key処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown
        ' Both the lookup control and the tax-kind guide receive the page request; SF2 is enabled
        ' only while the lookup has focus or the sheet is on KazeiKbn.
        Try
            '変更箇所を記載
            '－－－ここから－－－

            uclAtamaDashiKamokuCode.PageScroll(True)
            guiKazeiKbnGuide.PageScroll(True)
            '－－－ここからまで－－－

        Catch ex As Exception
            UIUtil.ShowErrorMessage(String.Format("SF2KeyDown時(案内前進)の処理でエラーが発生しました。"), ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "ファンクション SF3が押された場合に行う処理"

    ''' <summary>
    ''' SF3キーダウン時処理(後)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown
        ' Backward counterpart of SF2, sent to the same two controls.
        Try
            '変更箇所を記載
            '－－－ここから－－－

            uclAtamaDashiKamokuCode.PageScroll(False)
            guiKazeiKbnGuide.PageScroll(False)

            '－－－ここまで－－－

        Catch ex As Exception
            UIUtil.ShowErrorMessage(String.Format("SF3KeyDown時(案内後退)の処理でエラーが発生しました。"), ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "ファンクション SF6が押された場合に行う処理"

    ''' <summary>
    ''' SF6が押された場合に行う処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try
            ' SF6 and SF7 page the sheet itself through its controller, forward and backward.
            shtKanjoKamoku.Controller.PageScroll(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(String.Format("SF6KeyDown時の処理でエラーが発生しました。"), ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "ファンクション SF7が押された場合に行う処理"

    ''' <summary>
    ''' SF7が押された場合に行う処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try
            shtKanjoKamoku.Controller.PageScroll(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(String.Format("SF7KeyDown時の処理でエラーが発生しました。"), ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "ファンクション SF12が押された場合に行う処理"

    ''' <summary>
    ''' SF12KeyDown時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(String.Format("SF12KeyDown時処理(全終了)の処理でエラーが発生しました。"), ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#End Region

#Region "コントロールのイベント 確認ボタンが押された時の処理"

    ''' <summary>
    '''     確認ボタンが押された時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnBaseAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        Try
            Me.CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage(String.Format("確認ボタンが押された時の処理でエラーが発生しました。"), ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "コントロールのイベント 使用しない科目のCheckedChanged処理"

    ''' <summary>
    ''' 使用しない科目のCheckedChanged処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub optNotUseKamoku0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optNotUseKamoku0.CheckedChanged
        ' Handles only optNotUseKamoku0, which raises CheckedChanged whenever the pair toggles
        ' either way.
        Try
            Dim visibleFlg As Boolean
            visibleFlg = False
            ' The lookup control's IsUseKamokuOnlyFlg records which mode is shown, so an event
            ' that matches it is ignored. This also ends the revert below: putting the choice back
            ' raises this event again, which then matches the flag and exits.
            If (optNotUseKamoku0.Checked AndAlso uclAtamaDashiKamokuCode.IsUseKamokuOnlyFlg) OrElse _
                (optNotUseKamoku1.Checked AndAlso Not uclAtamaDashiKamokuCode.IsUseKamokuOnlyFlg) Then
                Exit Sub
            End If
            '変更がある場合は更新
            If 0 < writeZaiKanjoKamokuData.M_ZaiKanjoKamokuGenpon.Count OrElse isActiveErr Then
                ' Pending edits must pass IsScreenCheck before rows are hidden or shown; on
                ' failure the radio choice is put back and the error cell keeps focus.
                If Not IsScreenCheck() Then
                    isNoSet = True
                    '画面項目にエラーをセットした状態にする。
                    pnlCursorIdoSettei.Focus()
                    shtKanjoKamoku.Focus()
                    isNoSet = False
                    If optNotUseKamoku0.Checked Then
                        optNotUseKamoku1.Checked = True
                    Else
                        optNotUseKamoku0.Checked = True
                    End If
                    Exit Sub
                End If
            End If
            dgdKanjoKamoku.Redraw = False
            ' With optNotUseKamoku0 checked, rows whose ShiyoKbn DB value is False are hidden,
            ' otherwise every row is shown; visibleFlg ends True when at least one row stays
            ' visible, and the grid is disabled when none does.
            For i As Integer = 0 To shtKanjoKamoku.MaxRows - 1
                If optNotUseKamoku0.Checked Then
                    'データがある場合
                    If NullReplace.NBool(shtKanjoKamoku.Controller.GetDBValue(New Position(0, i))) = False Then
                        '行非表示
                        shtKanjoKamoku.Rows(i).Hidden = True
                    Else
                        visibleFlg = True
                    End If
                Else
                    shtKanjoKamoku.Rows(i).Hidden = False
                    visibleFlg = True
                End If
            Next
            shtKanjoKamoku.Controller.InitCell()
            dgdKanjoKamoku.Enabled = visibleFlg
            '開始行index
            m_StartRowIndex = GetRowIndex(0, False)
            '終了行index
            m_LastRowIndex = GetRowIndex(shtKanjoKamoku.MaxRows - 1, True)
            'ゲッターで値を作成しているため一度複製してから渡さないと
            '更新処理の時にデータテーブルの２重管理が発生する
            Dim copyKanjoKamokuData As ZaiKanjoKamokuGenponData
            ' GetData copies the current sheet values of recorded accounts into the copy, so the
            ' lookup's candidates show unsaved edits while kanjoKamokuData itself changes only in
            ' DataSave.
            copyKanjoKamokuData = CType(kanjoKamokuData.Copy, ZaiKanjoKamokuGenponData)
            GetData(copyKanjoKamokuData)
            uclAtamaDashiKamokuCode.GuideData = copyKanjoKamokuData
            copyKanjoKamokuData.Dispose()
            copyKanjoKamokuData = Nothing
            ' The flag is updated last, after rows and indexes, and is what the early-exit test
            ' compares with.
            If optNotUseKamoku0.Checked Then
                uclAtamaDashiKamokuCode.IsUseKamokuOnlyFlg = True
            ElseIf optNotUseKamoku1.Checked Then
                uclAtamaDashiKamokuCode.IsUseKamokuOnlyFlg = False
            End If
            dgdKanjoKamoku.Redraw = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage(String.Format("使用しない科目のCheckedChanged処理でエラーが発生しました。"), ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "コントロールのイベント カーソル移動設定のCheckedChanged処理"

    ''' <summary>
    ''' カーソル移動設定のCheckedChanged処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub optCursorIdoSettei0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCursorIdoSettei0.CheckedChanged
        ' The check sits before the Try so SetData's initial selection of option 0, made with
        ' isNoSet raised, returns without touching EnterMoveDirection; KeyDown consumes Enter and
        ' Tab and moves by the same option.
        If isNoSet Then
            Exit Sub
        End If
        Try
            '縦移動の時
            If optCursorIdoSettei1.Checked Then
                shtKanjoKamoku.EnterMoveDirection = Framework.UI.JalnorexSheetEx.Direction.Down
            Else '横移動の時
                shtKanjoKamoku.EnterMoveDirection = Framework.UI.JalnorexSheetEx.Direction.Right
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage(String.Format("カーソル移動設定のCheckedChanged処理でエラーが発生しました。"), ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "キー処理"

    ''' <summary>
    ''' キー処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Try
            ' Tab or Enter from either cursor option enters the sheet at ShiyoKbn of the first
            ' visible row; the position is set with isNoSet raised so LeaveCell skips its checks
            ' on the previously active cell, and with the sheet disabled btnBaseAffirmation gets
            ' focus.
            If Me.ActiveControl.Name.Equals(optCursorIdoSettei0.Name) OrElse Me.ActiveControl.Name.Equals(optCursorIdoSettei1.Name) Then
                If keyData = Keys.Tab OrElse keyData = Keys.Enter Then
                    '先頭にフォーカス
                    If shtKanjoKamoku.Enabled Then
                        isNoSet = True
                        shtKanjoKamoku.ActivePosition = New Position(0, m_StartRowIndex)
                        isNoSet = False
                        shtKanjoKamoku.Focus()
                    Else
                        btnBaseAffirmation.Focus()
                    End If
                    Return True
                End If
            End If

            If Me.ActiveControl.Name.Equals(btnBaseAffirmation.Name) Then
                ' Shift+Tab or Shift+Enter from btnBaseAffirmation returns to KamokuGuide (column
                ' 14) of the last visible row, or to the checked cursor option when the sheet is
                ' disabled; returning True stops the base form's focus handling.
                If keyData = (Keys.Shift Or Keys.Tab) OrElse keyData = (Keys.Shift Or Keys.Enter) Then
                    '最終行にフォーカス
                    If shtKanjoKamoku.Enabled Then
                        isNoSet = True
                        shtKanjoKamoku.ActivePosition = New Position(14, m_LastRowIndex)
                        isNoSet = False
                        shtKanjoKamoku.Focus()
                    Else
                        If optCursorIdoSettei0.Checked Then
                            optCursorIdoSettei0.Focus()
                        ElseIf optCursorIdoSettei1.Checked Then
                            optCursorIdoSettei1.Focus()
                        End If
                    End If
                    Return True
                End If
            End If

            ' All other keys keep the base form's handling.
            Return MyBase.ProcessDialogKey(keyData)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(String.Format("キー処理でエラーが発生しました。"), ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Function

#End Region

#Region "閉じた後"
    ''' <summary>
    ''' FormのCloseイベント
    ''' </summary>
    ''' <param name="sender">eventSender</param>
    ''' <param name="e">eventArgs</param>
    ''' <remarks></remarks>
    Private Sub MyClosed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Closed
        ' Disposes the datasets taken from the load result before the result object itself, then
        ' the write table and the tax-kind guide, and drops the list references.
        If kanjoKamokuData IsNot Nothing Then
            kanjoKamokuData.Dispose()
        End If
        If kazeiKbnData IsNot Nothing Then
            kazeiKbnData.Dispose()
        End If
        If yosoGenponData IsNot Nothing Then
            yosoGenponData.Dispose()
        End If
        If kbnNameInfoData IsNot Nothing Then
            kbnNameInfoData.Dispose()
        End If

        If zeiritsuData IsNot Nothing Then
            zeiritsuData.Dispose()
        End If
        If writeZaiKanjoKamokuData IsNot Nothing Then
            writeZaiKanjoKamokuData.Dispose()
        End If
        If kanjoKamokuResultData IsNot Nothing Then
            kanjoKamokuResultData.Dispose()
        End If
        kanjoKamokuResultData = Nothing

        zaiFwZeiritsuList = Nothing
        rowZeiritsuHenkoKbn = Nothing
        rowInputKbn = Nothing
        seikyuKbnData = Nothing
        rowKamokuGuide = Nothing
        m_dataHolder = Nothing

        If guiKazeiKbnGuide IsNot Nothing Then
            guiKazeiKbnGuide.Dispose()
        End If

        Furigana1 = Nothing
    End Sub
#End Region

#Region "データセット"

    ''' <summary>
    ''' データのセット処理を行います
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData()
        '処理Onにする
        optCursorIdoSettei0.Checked = True

        ' SetCboList must run before SetKanjoKamoku: SetCombKbn, called per row there, maps stored
        ' codes to texts through zaiFwZeiritsuList, rowZeiritsuHenkoKbn, rowInputKbn,
        ' rowKamokuGuide and seikyuKbnData, which SetCboList fills.
        SetCboList()
        SetKanjoKamoku()
        'シートコントローラー設定
        shtKanjoKamoku.Controller.IsSubstituteTextEditor = True
        shtKanjoKamoku.Controller.InitCell()

        '均等割付の設定
        For i As Integer = 0 To shtKanjoKamoku.MaxRows - 1
            'メニューの均等割付を使用可能に
            shtKanjoKamoku.Controller.SetMenuEqualizeEnabled(New Position(KanjoKamokuColumn.HyojiName, i), True)
            ' KintoWariMaxByte (12) is the equalize length for HyojiName cells, the same byte
            ' limit GetKintoWariText uses for F5 and for names copied from KamokuName.
            shtKanjoKamoku.Controller.SetCellEqualizeLength(New Position(KanjoKamokuColumn.HyojiName, i), KintoWariMaxByte)
        Next

        'グレーアウト処理
        SetGrayOut()
        Dim outputData As Zai.Fw.Data.ZaiFwGetKazeiKbnbetsuShohizeiKbnDefaultGenponOutputData
        ' The enabled state of row 0's KazeiKbn is the switch for tax handling here and in
        ' IsScreenCheck; when it is disabled no defaults are applied.
        If shtKanjoKamoku(KanjoKamokuColumn.KazeiKbn, 0).Enabled Then
            For i As Integer = 0 To shtKanjoKamoku.MaxRows - 1
                outputData = CallShohizeiKbnDefaultSettei(i, shtKanjoKamoku(KanjoKamokuColumn.KazeiKbn, i).Text)
                ' A stored code the service rejects (Code 1) is blanked and the defaults are
                ' fetched again for an empty code; False applies them without comparing to
                ' beforeChangeKazeiKbn, since nothing has been edited yet.
                If outputData.Code.Equals(1) Then
                    shtKanjoKamoku(KanjoKamokuColumn.KazeiKbn, i).Text = String.Empty
                    outputData = CallShohizeiKbnDefaultSettei(i, shtKanjoKamoku(KanjoKamokuColumn.KazeiKbn, i).Text)
                End If
                SetShohizeiKbnDefaultSettei(i, outputData, shtKanjoKamoku(KanjoKamokuColumn.KazeiKbn, i).Text, False)
            Next
        End If

    End Sub

#End Region

#Region "コンボのデータをセット"

    ''' <summary>
    ''' コンボのデータをセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetCboList()

        'データを取得
        zaiFwZeiritsuList = (New ZaiFwShohizeiKbnLogicGW()).GetZeiritsuListInput(UserContext, zeiritsuData, 0, ZeiritsuDate)

        '税率リスト
        Dim inputEditor As GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor
        ' The tax-rate list is fetched with processing kind 0 and ZeiritsuDate; GetZeiritsuText
        ' renders each entry as input number, colon, name, and GetKbn later matches cell text
        ' against exactly that rendering.
        If zaiFwZeiritsuList.Length <> 0 Then
            inputEditor = New GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor
            inputEditor.Editable = False
            For zaiFwZeiritsuListIdx = 0 To zaiFwZeiritsuList.Length - 1
                inputEditor.Items.Add(GetZeiritsuText(CInt(zaiFwZeiritsuListIdx)))
            Next
            For i As Integer = 0 To shtKanjoKamoku.MaxRows - 1
                shtKanjoKamoku(KanjoKamokuColumn.ZeirituKbn, i).Editor = inputEditor
                shtKanjoKamoku(KanjoKamokuColumn.ZeirituKbn, i).Text = GetZeiritsuText(0)
                ' Sheet row i is paired with data row i here, as in SetKanjoKamoku and SetGrayOut;
                ' SetCombKbn later writes the rendered list entry for the stored code.
                shtKanjoKamoku(KanjoKamokuColumn.ZeirituKbn, i).Text = kanjoKamokuData.M_ZaiKanjoKamokuGenpon(i).ZeirituKbn
            Next
        End If

        '税率変更コンボ作成
        rowZeiritsuHenkoKbn = CType(kbnNameInfoData.M_ZaiKbnNameInfo.Select("KbnNameID = 2"), ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
        ' Entries with KbnNameID 2 feed the tax-rate change combo and the first entry is every
        ' row's text until SetCombKbn applies the stored code; KbnNameID 1 and 4 below do the same
        ' for input kind and the guide column.
        If rowZeiritsuHenkoKbn.Length <> 0 Then
            inputEditor = New GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor
            '編集不可
            inputEditor.Editable = False
            For zeiritsuKbnIndex = 0 To rowZeiritsuHenkoKbn.Length - 1
                inputEditor.Items.Add(rowZeiritsuHenkoKbn(zeiritsuKbnIndex).KbnNameItemName1)
            Next
            For i As Integer = 0 To shtKanjoKamoku.MaxRows - 1
                shtKanjoKamoku(KanjoKamokuColumn.ZeiritsuHenkoKbn, i).Editor = inputEditor
                shtKanjoKamoku(KanjoKamokuColumn.ZeiritsuHenkoKbn, i).Text = rowZeiritsuHenkoKbn(0).KbnNameItemName1
            Next
        End If

        '入力区分
        rowInputKbn = CType(kbnNameInfoData.M_ZaiKbnNameInfo.Select("KbnNameID = 1"), ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
        If rowInputKbn.Length <> 0 Then
            'コンボセット
            inputEditor = New GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor
            '編集不可
            inputEditor.Editable = False
            For inputKbnIndex = 0 To rowInputKbn.Length - 1
                inputEditor.Items.Add(rowInputKbn(inputKbnIndex).KbnNameItemName1)
            Next
            For i As Integer = 0 To shtKanjoKamoku.MaxRows - 1
                shtKanjoKamoku(KanjoKamokuColumn.InputKbn, i).Editor = inputEditor
                shtKanjoKamoku(KanjoKamokuColumn.InputKbn, i).Text = rowInputKbn(0).KbnNameItemName1
            Next
        End If

        '請求区分
        inputEditor = New GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor
        '編集不可
        inputEditor.Editable = False
        '実体を出力
        inputEditor.MaxDropDownItems = 16
        ' Entries flagged IsMasterHide are left out of the drop-down, yet every row starts with
        ' the first entry's text and SetCombKbn and GetKbn search the full list, so a stored
        ' hidden kind still shows and saves.
        For seikyuKbnIndex = 0 To seikyuKbnData.Count - 1
            If seikyuKbnData(seikyuKbnIndex).IsMasterHide = False Then
                ' GetSeikyuKbnItemValue pads the code to two characters before the colon, so code
                ' 1 with name X appears as "1 :X", from which GetComboItemName recovers "X" for
                ' matching.
                inputEditor.Items.Add(GetSeikyuKbnItemValue(seikyuKbnData(seikyuKbnIndex)))
            End If
        Next
        For i As Integer = 0 To shtKanjoKamoku.MaxRows - 1
            shtKanjoKamoku(KanjoKamokuColumn.SeikyuKbn, i).Editor = inputEditor
            shtKanjoKamoku(KanjoKamokuColumn.SeikyuKbn, i).Text = GetSeikyuKbnItemValue(seikyuKbnData(0))
        Next
        inputEditor = Nothing

        '科目ガイドコンボ作成
        rowKamokuGuide = CType(kbnNameInfoData.M_ZaiKbnNameInfo.Select("KbnNameID = 4"), ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
        If rowKamokuGuide.Length <> 0 Then
            inputEditor = New GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor
            '編集不可
            inputEditor.Editable = False
            For kamokuGuideIndex = 0 To rowKamokuGuide.Length - 1
                inputEditor.Items.Add(rowKamokuGuide(kamokuGuideIndex).KbnNameItemName1)
            Next
            For i As Integer = 0 To shtKanjoKamoku.MaxRows - 1
                shtKanjoKamoku(KanjoKamokuColumn.KamokuGuide, i).Editor = inputEditor
                shtKanjoKamoku(KanjoKamokuColumn.KamokuGuide, i).Text = rowKamokuGuide(0).KbnNameItemName1
            Next
        End If

        '特例
        inputEditor = New GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor
        '編集不可
        inputEditor.Editable = False
        '実体を出力
        inputEditor.MaxDropDownItems = 16
        ' The blank first item lets a special case be unselected; GetComboItemName turns it back
        ' into an empty name on save.
        inputEditor.Items.Add(String.Empty)
        ' Without special-case data the TokureiName cells get no combo editor.
        If kanjoKamokuResultData.InvoiceTokureiInfoData IsNot Nothing _
            AndAlso kanjoKamokuResultData.InvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo.Rows.Count <> 0 Then

            For tokureiIndex = 0 To kanjoKamokuResultData.InvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo.Rows.Count - 1
                inputEditor.Items.Add(GetTokureiItemValue(kanjoKamokuResultData.InvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo(tokureiIndex)))
            Next
            For i As Integer = 0 To shtKanjoKamoku.MaxRows - 1
                shtKanjoKamoku(KanjoKamokuColumn.TokureiName, i).Editor = inputEditor
                shtKanjoKamoku(KanjoKamokuColumn.TokureiName, i).Text = String.Empty
            Next
            inputEditor = Nothing

        End If
        shtKanjoKamoku.Columns(KanjoKamokuColumn.TokureiName).ImeMode = System.Windows.Forms.ImeMode.Disable
    End Sub
#End Region

#Region "勘定科目をセット"

    ''' <summary>
    ''' 勘定科目をセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetKanjoKamoku()
        ' Writes each account row into the sheet row with the same index: code and names as text,
        ' forecast group and name, KazeiKbn when present, combo texts through SetCombKbn and both
        ' check boxes.
        Dim kanjoKamokuRow As ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow
        '使用区分のエディター
        Dim shiyouEditor As New GrapeCity.Win.ElTabelle.Editors.CheckBoxEditor

        For rowIdx As Integer = 0 To kanjoKamokuData.M_ZaiKanjoKamokuGenpon.Rows.Count - 1
            kanjoKamokuRow = kanjoKamokuData.M_ZaiKanjoKamokuGenpon(rowIdx)

            With shtKanjoKamoku
                '科目コード
                .Item(KanjoKamokuColumn.KamokuCode, rowIdx).Text = kanjoKamokuRow.KamokuCode.ToString
                '科目名
                .Item(KanjoKamokuColumn.KamokuName, rowIdx).Text = kanjoKamokuRow.KamokuName
                '表示名
                .Item(KanjoKamokuColumn.HyojiName, rowIdx).Text = kanjoKamokuRow.HyojiName
                'ふりがな
                .Item(KanjoKamokuColumn.Furigana, rowIdx).Text = kanjoKamokuRow.Furigana

                ' The forecast row is found by office, scheme and the account's YosoKbn; with no
                ' match GroupName and YosoName keep their template text.
                Dim yosoRow As ZaiYosoGenponData.M_ZaiYosoGenponRow = yosoGenponData.M_ZaiYosoGenpon.FindByJimushoIDKamokuTaikeiNaibuIDYosoKbn(UserContext.JimushoID, CInt(MyDataHolder.GeneralData(0)), kanjoKamokuRow.YosoKbn)
                '予想表示
                If yosoRow IsNot Nothing Then
                    .Item(KanjoKamokuColumn.GroupName, rowIdx).Text = yosoRow.GroupName
                    .Item(KanjoKamokuColumn.YosoName, rowIdx).Text = yosoRow.YosoName
                End If

                If Not IsDBNull(kanjoKamokuRow.NKazeiKbn) Then
                    '課税区分          
                    .Item(KanjoKamokuColumn.KazeiKbn, rowIdx).Text = kanjoKamokuRow.KazeiKbn.ToString
                End If
                ' shuyoHenko serves as scratch input for SetCombKbn: Change or NoChange from
                ' ShuyoChangeKbn here, and 2 in SetShohizeiKbnDefaultSettei, a value that matches
                ' no guide case.
                If kanjoKamokuRow.ShuyoChangeKbn Then
                    shuyoHenko = Change
                Else
                    shuyoHenko = NoChange
                End If


                '各種コンボボックスに値をセットする

                SetCombKbn(rowIdx,
                           kanjoKamokuRow.ZeirituKbn,
                           kanjoKamokuRow.ZeiritsuHenkoKbn,
                           kanjoKamokuRow.InputKbn,
                           kanjoKamokuRow.SeikyuKbn,
                           kanjoKamokuRow.GuideDispKbn,
                           shuyoHenko,
                           kanjoKamokuRow.TokureiName)

                '使用、集計天記
                .Item(KanjoKamokuColumn.ShiyoKbn, rowIdx).Editor = shiyouEditor
                ' One check-box editor serves both ShiyoKbn and GokeiTenkiKbn in every row;
                ' GetData reads them back by comparing the cell text with "Unchecked".
                .Item(KanjoKamokuColumn.GokeiTenkiKbn, rowIdx).Editor = shiyouEditor

                .Item(KanjoKamokuColumn.ShiyoKbn, rowIdx).Value = kanjoKamokuRow.ShiyoKbn
                .Item(KanjoKamokuColumn.GokeiTenkiKbn, rowIdx).Value = CStr(NullReplace.NStr(kanjoKamokuRow.GokeiTenkiKbn))
            End With

        Next

    End Sub

#End Region

#Region "グレーアウト処理を行う"

    ''' <summary>
    ''' グレーアウト処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetGrayOut()
        ' Rows whose KubunHenkoKbn is False get ShiyoKbn and KazeiKbn through TokureiName
        ' disabled, leaving code, names and KamokuGuide editable.
        For rowIdx As Integer = 0 To kanjoKamokuData.M_ZaiKanjoKamokuGenpon.Count - 1
            If Not kanjoKamokuData.M_ZaiKanjoKamokuGenpon(rowIdx).KubunHenkoKbn Then
                shtKanjoKamoku.Item(KanjoKamokuColumn.ShiyoKbn, rowIdx).Enabled = False
                For columnIdx = KanjoKamokuColumn.KazeiKbn To KanjoKamokuColumn.TokureiName
                    '区分変更不可の場合、変更できないよう制御する。
                    shtKanjoKamoku.Item(columnIdx, rowIdx).Enabled = False
                Next
            End If
        Next
    End Sub

#End Region

#Region "消費税課税区分のデフォルト設定処理"

    ''' <summary>
    ''' 消費税課税区分のデフォルト設定処理呼び出し
    ''' </summary>
    ''' <param name="row"></param>
    ''' <param name="kazeiKbn"></param>
    ''' <remarks></remarks>
    Private Function CallShohizeiKbnDefaultSettei(ByVal row As Integer, ByVal kazeiKbn As String) As Zai.Fw.Data.ZaiFwGetKazeiKbnbetsuShohizeiKbnDefaultGenponOutputData
        ' Builds the default-setting request from the row's current combo texts, mapped to codes
        ' by GetKbn, plus the given KazeiKbn, which callers take from the cell or from
        ' beforeChangeKazeiKbn; the reply carries Code (1 means rejected), the KazeiYukoKbn and
        ' SeikyuYukoKbn switches and default codes.
        Dim inputRs As Zai.Fw.Data.ZaiFwGetKazeiKbnbetsuShohizeiKbnDefaultGenponInputData
        Dim outputRs As Zai.Fw.Data.ZaiFwGetKazeiKbnbetsuShohizeiKbnDefaultGenponOutputData
        Dim kbn() As String
        Dim rowIdx As ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow()
        kbn = GetKbn(shtKanjoKamoku(KanjoKamokuColumn.ZeirituKbn, row).Text, shtKanjoKamoku(KanjoKamokuColumn.ZeiritsuHenkoKbn, row).Text, shtKanjoKamoku(KanjoKamokuColumn.InputKbn, row).Text, shtKanjoKamoku(KanjoKamokuColumn.SeikyuKbn, row).Text, shtKanjoKamoku(KanjoKamokuColumn.KamokuGuide, row).Text)

        ' The backing row is found by the code shown in the sheet; its YosoKbn is sent only when
        ' exactly one row matches, otherwise an empty string.
        rowIdx = CType(kanjoKamokuData.M_ZaiKanjoKamokuGenpon.Select(String.Format("KamokuCode = {0}", shtKanjoKamoku(KanjoKamokuColumn.KamokuCode, row).Text)), ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow())

        inputRs = New Zai.Fw.Data.ZaiFwGetKazeiKbnbetsuShohizeiKbnDefaultGenponInputData()
        inputRs.KazeiKbnGenponDs = kazeiKbnData
        inputRs.ShoriKbn = "1"
        inputRs.KazeiKbn = NullReplace.NInt(kazeiKbn)
        inputRs.InputKbn = kbn(2)
        inputRs.ZeiritsuKbn = kbn(0)
        inputRs.ZeiritsuHenkoKbn = kbn(1)
        inputRs.SeikyuKbn = kbn(3)
        inputRs.IsInvalidKazeiKbnUse = isInvalidKazeiKbnUse

        outputRs = (New ZaiFwShohizeiKbnGenponLogicGW).GetKazeiKbnbetsuShohizeiKbnDefaultGenpon(UserContext, inputRs, If(rowIdx.Length = 1, rowIdx(0).YosoKbn, String.Empty))

        Return outputRs
    End Function
#End Region

#Region "消費税課税区分のデフォルト内容をセットする"

    ''' <summary>
    ''' デフォルト値をセット  
    ''' </summary>
    ''' <param name="row"></param>
    ''' <param name="outputData"></param>
    ''' <param name="kazeiKbn"></param>
    ''' <param name="isKazeiDefaultSettei"></param>
    ''' <remarks></remarks>
    Private Sub SetShohizeiKbnDefaultSettei(ByVal row As Integer, ByVal outputData As ZaiFwGetKazeiKbnbetsuShohizeiKbnDefaultGenponOutputData, ByVal kazeiKbn As String, Optional ByVal isKazeiDefaultSettei As Boolean = False)
        ' Applies service defaults to one row: KazeiYukoKbn decides whether tax rate and input
        ' kind are editable or forced to defaults, and SeikyuYukoKbn does the same for billing
        ' kind and, through it, TokureiName.
        Dim zeiritsuKbn As String
        Dim inputKbn As String
        Dim seikyuKbn As String

        '変更前の課税区分のデフォルト設定
        Dim beforeOutputData As ZaiFwGetKazeiKbnbetsuShohizeiKbnDefaultGenponOutputData = Nothing
        ' Defaults for the previous code are needed only with isKazeiDefaultSettei True;
        ' beforeOutputData stays Nothing otherwise and is read only under the same flag through
        ' AndAlso.
        If isKazeiDefaultSettei Then
            beforeOutputData = CallShohizeiKbnDefaultSettei(row, beforeChangeKazeiKbn)
        End If

        'チェックON
        If outputData.KazeiYukoKbn Then
            'チェックON
            Dim kazeiKbnBoo As Boolean = False
            Select Case NullReplace.NInt(kazeiKbn)
                ' These six codes force InputKbn to 税外 and lock it; all of them are among the
                ' codes GetInvalidKazeiKbnUse counts for IsUseVer27_2.
                Case 42, 43, 52, 53, 62, 63
                    kazeiKbnBoo = True
            End Select

            Dim columnCnt As Integer
            For columnCnt = KanjoKamokuColumn.ZeirituKbn To KanjoKamokuColumn.InputKbn

                shtKanjoKamoku(columnCnt, row).Enabled = True

            Next

            'カレント時に変わったら税率もなくす時、請求クリア
            If isKazeiDefaultSettei AndAlso Not beforeOutputData.KazeiYukoKbn Then
                ' When the previous code's tax switch was off and the new one is on, the row gets
                ' fresh values: the last entry of zaiFwZeiritsuList as tax rate and 税外 or 税込み as
                ' input kind; with three rates the text becomes GetZeiritsuText(2).
                If 0 < zaiFwZeiritsuList.Length Then
                    'ZeiritsuListの全件数分でなくZeiritsuListのMAXをクリア値としてセット
                    shtKanjoKamoku(KanjoKamokuColumn.ZeirituKbn, row).Text = GetZeiritsuText(zaiFwZeiritsuList.Length - 1)
                End If
                If kazeiKbnBoo Then
                    shtKanjoKamoku(KanjoKamokuColumn.InputKbn, row).Text = InputKbnZeigai
                    'グレーアウト
                    shtKanjoKamoku(KanjoKamokuColumn.InputKbn, row).Enabled = False
                Else
                    shtKanjoKamoku(KanjoKamokuColumn.InputKbn, row).Text = InputKbnZeikomi
                End If
            Else
                'カレント時に変わっても請求だけをなくす時、課税変換特例のクリア
                '課税変換するか
                If kazeiKbnBoo Then
                    ' Otherwise the user's choices stay and only InputKbn is corrected: the listed
                    ' codes force 税外, and a leftover 税外 under any other code becomes 税込み while the
                    ' cell stays enabled.
                    shtKanjoKamoku(KanjoKamokuColumn.InputKbn, row).Text = InputKbnZeigai
                    'グレーアウト
                    shtKanjoKamoku(KanjoKamokuColumn.InputKbn, row).Enabled = False
                Else

                    If shtKanjoKamoku(KanjoKamokuColumn.InputKbn, row).Text = InputKbnZeigai Then
                        shtKanjoKamoku(KanjoKamokuColumn.InputKbn, row).Text = InputKbnZeikomi
                    End If
                End If
            End If
        Else
            'チェックOFF
            zeiritsuKbn = outputData.ZeiritsuKbn
            ' Tax switch off: the service's codes are written with empty guide and special-case
            ' arguments, so KamokuGuide is left as it is and TokureiName is cleared, and
            ' ZeirituKbn through SeikyuKbn are then locked.
            inputKbn = outputData.InputKbn
            seikyuKbn = outputData.SeikyuKbn

            shuyoHenko = 2
            ' The caller's isNoSet is saved and restored, so a caller already inside a suppressed
            ' block stays suppressed.
            Dim preIsNoSet As Boolean = isNoSet
            isNoSet = True

            SetCombKbn(row,
                       zeiritsuKbn,
                       outputData.ZeiritsuHenkoKbn,
                       inputKbn,
                       seikyuKbn,
                       String.Empty,
                       shuyoHenko,
                       String.Empty)
            If Not preIsNoSet Then
                isNoSet = False
            End If

            For columnCnt = KanjoKamokuColumn.ZeirituKbn To KanjoKamokuColumn.SeikyuKbn
                shtKanjoKamoku(columnCnt, row).Enabled = False
            Next

        End If

        '請求チェックON
        If outputData.SeikyuYukoKbn Then
            ' Billing switch on: if the previous code's switch was off, the kind whose SeikyuKbn
            ' is "1" is chosen; TokureiName is then enabled only when the shown kind's ControlKbn
            ' is "1", the same rule as SetTokureiEnable.
            shtKanjoKamoku(KanjoKamokuColumn.SeikyuKbn, row).Enabled = True
            'カレント時に変わったときで請求ありに変わった時
            If isKazeiDefaultSettei AndAlso Not beforeOutputData.SeikyuYukoKbn Then
                Dim seikyuKbnObjVal As ZaiFwSeikyuKbnData = seikyuKbnData.FirstOrDefault(Function(x) (x.SeikyuKbn = SeikyuKbnAri))
                If seikyuKbnObjVal IsNot Nothing Then
                    shtKanjoKamoku(KanjoKamokuColumn.SeikyuKbn, row).Text = GetSeikyuKbnItemValue(seikyuKbnObjVal)
                End If
            End If
            '請求区分が１の場合は税率の特例は入力不可
            Dim seikyuKbnItem As ZaiFwSeikyuKbnData = seikyuKbnData.FirstOrDefault(Function(x) (x.MasterHyojiName = GetComboItemName(shtKanjoKamoku(KanjoKamokuColumn.SeikyuKbn, row).Text)))
            If seikyuKbnItem IsNot Nothing AndAlso seikyuKbnItem.ControlKbn = SeikyuKbnAri Then
                shtKanjoKamoku(KanjoKamokuColumn.TokureiName, row).Enabled = True
            Else
                shtKanjoKamoku(KanjoKamokuColumn.TokureiName, row).Enabled = False
            End If
        Else
            '請求のCHをOFF
            shuyoHenko = 2
            'グレーアウト
            SetCombKbn(row, String.Empty, String.Empty, String.Empty, outputData.SeikyuKbn, String.Empty, shuyoHenko, String.Empty)
            ' Billing switch off: the call carries only the service's billing code, and its empty
            ' arguments leave a cell unchanged unless a list entry has an empty code; SeikyuKbn
            ' and TokureiName are then locked.
            shtKanjoKamoku(KanjoKamokuColumn.SeikyuKbn, row).Enabled = False
            shtKanjoKamoku(KanjoKamokuColumn.TokureiName, row).Enabled = False
        End If
    End Sub

#End Region

#Region "入力された値を各種コンボボックスにセットする"

    ''' <summary>
    ''' DBから取得した値をコンボボックスにセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetCombKbn(ByVal row As Integer, ByVal zeiritsuKbn As String, ByVal zeiritsuHenkoKbn As String, ByVal inputKbn As String, ByVal seikyuKbn As String, ByVal guideHyoji As String, ByVal shuyoHenkoKbn As Integer, ByVal tokureiName As String)
        '税率
        For zeiritsuKbnIndex = 0 To zaiFwZeiritsuList.Length - 1
            ' Maps stored codes to cell texts: each list is searched for the code and the first
            ' match's text is written, and a code with no match leaves the cell text unchanged.
            If zaiFwZeiritsuList(zeiritsuKbnIndex).ZeiritsuKbn.Equals(zeiritsuKbn) Then
                shtKanjoKamoku(KanjoKamokuColumn.ZeirituKbn, row).Text = GetZeiritsuText(CInt(zeiritsuKbnIndex))
                Exit For
            End If
        Next
        '税率変更
        For zeiritsuHenkoIndex = 0 To rowZeiritsuHenkoKbn.Length - 1
            If rowZeiritsuHenkoKbn(zeiritsuHenkoIndex).KbnNameItemID.Equals(zeiritsuHenkoKbn) Then
                shtKanjoKamoku(KanjoKamokuColumn.ZeiritsuHenkoKbn, row).Text = rowZeiritsuHenkoKbn(zeiritsuHenkoIndex).KbnNameItemName1
                Exit For
            End If
        Next
        '入力区分
        For inputKbnIndex = 0 To rowInputKbn.Length - 1
            If rowInputKbn(inputKbnIndex).KbnNameItemID.Equals(inputKbn) Then
                shtKanjoKamoku(KanjoKamokuColumn.InputKbn, row).Text = rowInputKbn(inputKbnIndex).KbnNameItemName1
                Exit For
            End If
        Next

        '請求区分
        Dim seikyuKbnObjVal As ZaiFwSeikyuKbnData = seikyuKbnData.FirstOrDefault(Function(x) (x.SeikyuKbn = seikyuKbn))
        If seikyuKbnObjVal IsNot Nothing Then
            shtKanjoKamoku(KanjoKamokuColumn.SeikyuKbn, row).Text = GetSeikyuKbnItemValue(seikyuKbnObjVal)
        End If
        '特例
        Dim sheetTokureiValue As ZaiInvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfoRow
        ' Special cases are matched by name; an empty name with no match clears the cell, while an
        ' unknown non-empty name leaves it as it is.
        sheetTokureiValue = kanjoKamokuResultData.InvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo.FirstOrDefault(Function(x) (x.TokureiName = tokureiName))
        If sheetTokureiValue IsNot Nothing Then
            shtKanjoKamoku(KanjoKamokuColumn.TokureiName, row).Text = GetTokureiItemValue(sheetTokureiValue)
        ElseIf tokureiName = String.Empty Then
            shtKanjoKamoku(KanjoKamokuColumn.TokureiName, row).Text = String.Empty
        End If

        'ガイド表示
        If guideHyoji.Equals(Shuyo) AndAlso shuyoHenkoKbn.Equals(Change) Then
            ' Guide texts are chosen by list position: "0" with Change gives entry 0, "1" with
            ' Change entry 1, "1" with NoChange entry 2, any other pair changes nothing. GetData
            ' reverses this through item IDs "0", "1" and "2", so the round trip holds only when
            ' entry i has item ID i.
            shtKanjoKamoku(KanjoKamokuColumn.KamokuGuide, row).Text = rowKamokuGuide(0).KbnNameItemName1
        ElseIf guideHyoji.Equals(Hishuyo) AndAlso shuyoHenkoKbn.Equals(Change) Then
            shtKanjoKamoku(KanjoKamokuColumn.KamokuGuide, row).Text = rowKamokuGuide(1).KbnNameItemName1
        ElseIf guideHyoji.Equals(Hishuyo) AndAlso shuyoHenkoKbn.Equals(NoChange) Then
            shtKanjoKamoku(KanjoKamokuColumn.KamokuGuide, row).Text = rowKamokuGuide(2).KbnNameItemName1
        End If

    End Sub
#End Region

#Region "頭出し科目選択"

    ''' <summary>
    ''' 頭出し科目選択
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SelectKamokuCode()
        ' Finds the first sheet row whose KamokuCode text equals the lookup text exactly, so
        ' "0101" does not find "101"; the cursor goes to ShiyoKbn, or to KamokuCode when ShiyoKbn
        ' is disabled, and that cell is scrolled to the top left.
        Dim firstKamokuCode As String
        Dim selectPosition As Position

        firstKamokuCode = uclAtamaDashiKamokuCode.Text

        'カーソル移動処理

        For i As Integer = 0 To shtKanjoKamoku.MaxRows - 1
            If firstKamokuCode.Equals(shtKanjoKamoku(KanjoKamokuColumn.KamokuCode, i).Text) Then
                '使用不可なら右へ
                If Not shtKanjoKamoku(KanjoKamokuColumn.ShiyoKbn, i).Enabled Then
                    selectPosition = New Position(KanjoKamokuColumn.KamokuCode, i)
                    shtKanjoKamoku.ActivePosition = New Position(KanjoKamokuColumn.KamokuCode, i)
                Else
                    selectPosition = New Position(KanjoKamokuColumn.ShiyoKbn, i)
                    shtKanjoKamoku.ActivePosition = New Position(KanjoKamokuColumn.ShiyoKbn, i)
                End If
                ZaiFw2GridUtility.ScrollTopLeft(shtKanjoKamoku, selectPosition)
                shtKanjoKamoku.Focus()
                Exit For
            End If
        Next
        ' The lookup text is cleared whether or not a row was found.
        uclAtamaDashiKamokuCode.Text = String.Empty
    End Sub

#End Region

#Region "科目コードチェック"
    ''' <summary>
    ''' 科目コードチェック
    ''' </summary>
    ''' <remarks></remarks>
    Private Function IsKamokuCodeCheck(ByVal row As Integer, ByVal column As Integer) As Boolean

        '科目コードが空の場合エラーモードに移行
        If column = KanjoKamokuColumn.KamokuCode Then
            ' Reads the active cell, so row must be the active row; empty text and "0" are
            ' rejected, the cell is marked, the message shown and beforeChangeKamokuCode restored
            ' with isNoSet raised so ValueChanged ignores the restore.
            If shtKanjoKamoku.ActiveCell.Text.Equals(String.Empty) OrElse shtKanjoKamoku.ActiveCell.Text.Equals("0") Then
                shtKanjoKamoku.Controller.SetCellError(New Position(KanjoKamokuColumn.KamokuCode, row))
                UIUtil.ShowMessage(UserContext, Err_KamokuCode)
                isNoSet = True
                shtKanjoKamoku.ActiveCell.Text = beforeChangeKamokuCode
                isNoSet = False
                Return False
            End If

            '科目コードの重複チェック
            For i As Integer = 0 To shtKanjoKamoku.MaxRows - 1
                If Not row = i Then
                    ' Duplicates are compared as integers through NullReplace.NInt, so "0105"
                    ' clashes with "105", unlike the plain text comparison in ValueChanged.
                    If NullReplace.NInt(shtKanjoKamoku.ActiveCell.Text) = NullReplace.NInt(shtKanjoKamoku(KanjoKamokuColumn.KamokuCode, i).Text) Then
                        shtKanjoKamoku.Controller.SetCellError(New Position(KanjoKamokuColumn.KamokuCode, row))
                        UIUtil.ShowMessage(UserContext, Err_DuplicationKanjoCode)
                        isNoSet = True
                        'データセットしたテキストを以前のテキストに戻す
                        shtKanjoKamoku.ActiveCell.Text = beforeChangeKamokuCode
                        isNoSet = False
                        Return False
                    End If
                End If
            Next
        End If
        Return True
    End Function

#End Region

#Region "画面項目のチェック処理を行います。"

    ''' <summary>
    ''' 画面項目のチェック処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    ''' <returns></returns>
    Private Function IsScreenCheck() As Boolean
        '列を格納
        Dim kamokuIndex As Integer = shtKanjoKamoku.ActivePosition.Row
        ' An outstanding isActiveErr fails at once, then the active KamokuCode cell is checked,
        ' and with tax handling on each recorded account's tax settings are checked by the service
        ' and its defaults reapplied. The first problem marks a cell, shows a message, moves the
        ' cursor there and returns False.
        Dim columnIndex As Integer = shtKanjoKamoku.ActivePosition.Column

        '科目コードのチェック処理
        If isActiveErr Then
            Return False
        End If

        If Not IsKamokuCodeCheck(kamokuIndex, columnIndex) Then
            Return False
        End If

        '課税区分の整合性チェック
        If shtKanjoKamoku(KanjoKamokuColumn.KazeiKbn, 0).Enabled Then
            Dim rowIndexList As List(Of Integer) = New List(Of Integer)
            Dim targetRowIndex As Integer

            '変更があった列をリスト化する
            For Each kamokuRow As ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow In writeZaiKanjoKamokuData.M_ZaiKanjoKamokuGenpon
                For i As Integer = 0 To shtKanjoKamoku.MaxRows - 1
                    ' targetRowIndex holds the recorded account's code, not a row index; the first
                    ' sheet row showing that code is taken.
                    targetRowIndex = kamokuRow.KamokuCode
                    If targetRowIndex.Equals(NullReplace.NInt(shtKanjoKamoku(KanjoKamokuColumn.KamokuCode, i).Text)) Then
                        rowIndexList.Add(i)
                        Exit For
                    End If
                Next
            Next

            'ソート
            rowIndexList.Sort()
            ' Rows are checked in ascending sheet order after the sort, so the topmost failing row
            ' is the one reported.
            Dim clientLogic As ZaiFwShohizeiKbnGenponLogicGW
            Dim inputData As ZaiFwIsKamokuGenponKazeiKbnErrorInputData = Nothing
            Dim resultCode As Integer

            Try
                clientLogic = New ZaiFwShohizeiKbnGenponLogicGW
                inputData = New ZaiFwIsKamokuGenponKazeiKbnErrorInputData

                inputData.KazeiKbnGenponDs = kazeiKbnData
                inputData.ZeiritsuDs = zeiritsuData

                '「課税区分整合性」チェック
                For Each modifiedRowIndex As Integer In rowIndexList
                    Dim RuiseiRowArray As String()
                    RuiseiRowArray = GetKbn(shtKanjoKamoku(KanjoKamokuColumn.ZeirituKbn, modifiedRowIndex).Text,
                        shtKanjoKamoku(KanjoKamokuColumn.ZeiritsuHenkoKbn, modifiedRowIndex).Text,
                        shtKanjoKamoku(KanjoKamokuColumn.InputKbn, modifiedRowIndex).Text,
                        shtKanjoKamoku(KanjoKamokuColumn.SeikyuKbn, modifiedRowIndex).Text,
                        shtKanjoKamoku(KanjoKamokuColumn.KamokuGuide, modifiedRowIndex).Text)

                    ' The request object is reused for every row; only KazeiKbn, input kind, tax
                    ' rate, billing kind and the invalid-code setting are set, and the tax-rate
                    ' change and guide codes from GetKbn are not sent.
                    inputData.KazeiKbn = NullReplace.NInt(shtKanjoKamoku(KanjoKamokuColumn.KazeiKbn, modifiedRowIndex).Text)   '申告税区分
                    inputData.InputKbn = RuiseiRowArray(2)   '入力区分
                    inputData.ZeiritsuKbn = RuiseiRowArray(0)    '税率区分
                    inputData.SeikyuKbn = RuiseiRowArray(3)   '請求区分
                    inputData.IsInvalidKazeiKbnUse = isInvalidKazeiKbnUse

                    ' Result 1 points at KazeiKbn, 2 at InputKbn, 3 at ZeirituKbn and 4 at
                    ' SeikyuKbn; any other value passes the row.
                    resultCode = clientLogic.IsKamokuGenponKazeiKbnError(UserContext, inputData, seikyuKbnData)
                    '戻り値によってメッセージを表示し、遷移する
                    If resultCode = 1 Then
                        Dim activePosition As Position = New Position(KanjoKamokuColumn.KazeiKbn, modifiedRowIndex)
                        shtKanjoKamoku.Controller.SetCellError(activePosition)

                        '申告勘定科目コードと申告税区分の整合性が取れていない場合
                        'エラー時の移動先セルは、「課税区分」（項目のエラーが検出された項目へカーソルを移動する）
                        UIUtil.ShowMessage(UserContext, Err_SyohizeiKazeiKbn)
                        isNoSet = True
                        shtKanjoKamoku.ActivePosition = activePosition
                        shtKanjoKamoku.Focus()
                        isNoSet = False
                        Return False
                    ElseIf resultCode = 2 Then
                        Dim activePosition As Position
                        '入力区分エラーの場合
                        activePosition = New Position(KanjoKamokuColumn.InputKbn, modifiedRowIndex)
                        shtKanjoKamoku.Controller.SetCellError(activePosition)

                        UIUtil.ShowMessage(UserContext, Err_SelectInput)
                        isNoSet = True
                        shtKanjoKamoku.ActivePosition = activePosition
                        shtKanjoKamoku.Focus()
                        isNoSet = False
                        Return False
                    ElseIf resultCode = 3 Then
                        Dim activePosition As Position
                        '税区分エラーの場合
                        activePosition = New Position(KanjoKamokuColumn.ZeirituKbn, modifiedRowIndex)
                        shtKanjoKamoku.Controller.SetCellError(activePosition)

                        UIUtil.ShowMessage(UserContext, Err_SelectTax)
                        isNoSet = True
                        shtKanjoKamoku.ActivePosition = activePosition
                        shtKanjoKamoku.Focus()
                        isNoSet = False
                        Return False
                    ElseIf resultCode = 4 Then
                        Dim activePosition As Position
                        '請求区分エラーの場合
                        activePosition = New Position(KanjoKamokuColumn.SeikyuKbn, modifiedRowIndex)
                        shtKanjoKamoku.Controller.SetCellError(activePosition)

                        UIUtil.ShowMessage(UserContext, Err_SelectSeikyu)
                        isNoSet = True
                        shtKanjoKamoku.ActivePosition = activePosition
                        shtKanjoKamoku.Focus()
                        isNoSet = False
                        Return False
                    End If
                Next
            Finally
                ' The request is disposed on every exit from the Try, including the early returns
                ' inside the loop.
                inputData.Dispose()
                clientLogic = Nothing
            End Try

            Dim rowData As ZaiFwGetKazeiKbnbetsuShohizeiKbnDefaultGenponOutputData
            '「課税区分ごとの消費税区分デフォルト設定」
            For Each modifiedRowIndex As Integer In rowIndexList
                ' A second pass reapplies defaults without comparing to a previous code; Code 1
                ' here fails the check with no message or error mark.
                rowData = CallShohizeiKbnDefaultSettei(modifiedRowIndex, shtKanjoKamoku(KanjoKamokuColumn.KazeiKbn, modifiedRowIndex).Text)
                If rowData.Code.Equals(1) Then
                    Return False
                Else
                    SetShohizeiKbnDefaultSettei(modifiedRowIndex, rowData, shtKanjoKamoku(KanjoKamokuColumn.KazeiKbn, modifiedRowIndex).Text, False)

                End If
            Next
        End If

        Return True
    End Function

#End Region

#Region "データ更新処理を行います。"

    ''' <summary>
    '''  データ更新処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DataSave()
        ' With no recorded account nothing is sent. Otherwise GetData copies sheet values into
        ' kanjoKamokuData, the whole dataset goes to the gateway with the scheme ID, and the write
        ' table is replaced by an empty one, so later checks and saves see nothing pending.
        If writeZaiKanjoKamokuData.M_ZaiKanjoKamokuGenpon.Count = 0 Then
            Return
        End If
        ' データの更新
        GetData(kanjoKamokuData)

        ' ビジネスロジック呼出し
        Dim clientLogic As ZaiMsKanjoKamokuGenponInputBusinessLogicGW
        Dim inputData As ZaiKanjoKamokuGenponData
        inputData = kanjoKamokuData
        Dim kanjoKamokuDs As New Ms.Data.ZaiMsKanjoKamokuGenponInputResultData
        kanjoKamokuDs.ZaiKanjoKamokuGenponData = inputData

        ' ビジネスロジック呼出し
        clientLogic = New ZaiMsKanjoKamokuGenponInputBusinessLogicGW
        ' データの更新

        clientLogic.SetData(UserContext, kanjoKamokuDs, CInt(MyDataHolder.GeneralData(0)))
        writeZaiKanjoKamokuData.Dispose()
        writeZaiKanjoKamokuData = New ZaiKanjoKamokuGenponData

    End Sub

#End Region

#Region "Pullダウン入力"

    ''' <summary>
    ''' 初期表示の時に行う名称コードセット処理、Pullダウンリスト品目値取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetKbn(ByVal zeiritsu As String, ByVal zeiHenko As String, ByVal input As String, ByVal seikyuItem As String, ByVal kamokuGuide As String) As String()
        'KazeiKbn(0)ZeiritsuKbn
        'KazeiKbn(1)ZeirituHenkoKbn
        'KazeiKbn(2)InputKbn
        'KazeiKbn(3)SeikyuKbn
        'KazeiKbn(4)KamokuGuide

        Dim KazeiKbn() As String = {String.Empty, String.Empty, String.Empty, String.Empty, String.Empty}

        Dim seikyuKbnObjVal As ZaiFwSeikyuKbnData

        ' Reverse of SetCombKbn: tax-rate text must equal GetZeiritsuText exactly, the other lists
        ' match on their item name, and billing kind matches on the name after the first colon; an
        ' unmatched text leaves String.Empty at its index.
        For zeiritsuGuideIndex As Integer = 0 To zaiFwZeiritsuList.Length - 1
            If zeiritsu.Equals(GetZeiritsuText(CInt(zeiritsuGuideIndex))) Then
                KazeiKbn(0) = zaiFwZeiritsuList(zeiritsuGuideIndex).ZeiritsuKbn
                Exit For
            End If
        Next

        For zeiritsuHenkoIndex As Integer = 0 To rowZeiritsuHenkoKbn.Length - 1
            If zeiHenko.Equals(rowZeiritsuHenkoKbn(zeiritsuHenkoIndex).KbnNameItemName1) Then
                KazeiKbn(1) = rowZeiritsuHenkoKbn(zeiritsuHenkoIndex).KbnNameItemID
                Exit For
            End If
        Next
        '入力区分
        For i As Integer = 0 To rowInputKbn.Length - 1
            If input.Equals(rowInputKbn(i).KbnNameItemName1) Then
                KazeiKbn(2) = rowInputKbn(i).KbnNameItemID
                Exit For
            End If
        Next
        '請求区分
        seikyuKbnObjVal = seikyuKbnData.FirstOrDefault(Function(x) (x.MasterHyojiName = GetComboItemName(seikyuItem)))
        If seikyuKbnObjVal IsNot Nothing Then
            KazeiKbn(3) = seikyuKbnObjVal.SeikyuKbn
        End If

        '科目ガイド
        For i As Integer = 0 To rowKamokuGuide.Length - 1
            If kamokuGuide.Equals(rowKamokuGuide(i).KbnNameItemName1) Then
                KazeiKbn(4) = rowKamokuGuide(i).KbnNameItemID
                Exit For
            End If
        Next
        Return KazeiKbn

    End Function
#End Region

#Region "データ更新処理"

    ''' <summary>
    ''' データ更新処理
    ''' </summary>
    ''' <param name="kamokuData"></param>
    ''' <remarks></remarks>
    Private Sub GetData(ByVal kamokuData As ZaiKanjoKamokuGenponData)
        ' For each recorded account the sheet row with the same numeric code is found, and the
        ' target row is looked up by KamokuNaibuID, which code renames do not change; every field
        ' is then taken from the sheet.
        Dim updateRows() As ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow
        Dim kbn() As String
        For rowIdx As Integer = 0 To writeZaiKanjoKamokuData.M_ZaiKanjoKamokuGenpon.Count - 1
            For i As Integer = 0 To shtKanjoKamoku.MaxRows - 1

                If writeZaiKanjoKamokuData.M_ZaiKanjoKamokuGenpon(rowIdx).KamokuCode.Equals(NullReplace.NInt(shtKanjoKamoku(KanjoKamokuColumn.KamokuCode, i).Text)) Then

                    updateRows = CType(kamokuData.M_ZaiKanjoKamokuGenpon.Select(String.Format("KamokuNaibuID = {0}", writeZaiKanjoKamokuData.M_ZaiKanjoKamokuGenpon(rowIdx).KamokuNaibuID)), ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow())

                    ' An account missing from the target dataset is skipped.
                    If 0 >= updateRows.Length Then
                        Exit For
                    End If
                    '使用区分
                    If shtKanjoKamoku(KanjoKamokuColumn.ShiyoKbn, i).Text.Equals(ShiyoUnchecked) Then
                        '使用区分
                        updateRows(0).ShiyoKbn = ShiyoKbnZero
                    Else
                        ' Any ShiyoKbn text other than "Unchecked", blank included, saves as "1".
                        updateRows(0).ShiyoKbn = ShiyoKbnOne
                    End If
                    '勘定科目コード
                    updateRows(0).KamokuCode = NullReplace.NInt(shtKanjoKamoku(KanjoKamokuColumn.KamokuCode, i).Text)
                    ' KamokuCodeChar keeps the typed text, so "0105" is stored as 105 in
                    ' KamokuCode and as "0105" in KamokuCodeChar.
                    updateRows(0).KamokuCodeChar = NullReplace.NStr(shtKanjoKamoku(KanjoKamokuColumn.KamokuCode, i).Text)

                    '科目名、表示名、ふりがな、表示名は取り込み時に改行がされることがあるため改行削除


                    updateRows(0).KamokuName = shtKanjoKamoku(KanjoKamokuColumn.KamokuName, i).Text.Replace(vbCr, "").Replace(vbLf, "")
                    updateRows(0).HyojiName = shtKanjoKamoku(KanjoKamokuColumn.HyojiName, i).Text.Replace(vbCr, "").Replace(vbLf, "")
                    updateRows(0).Furigana = shtKanjoKamoku(KanjoKamokuColumn.Furigana, i).Text.Replace(vbCr, "").Replace(vbLf, "")
                    '集計対象
                    If shtKanjoKamoku(KanjoKamokuColumn.GokeiTenkiKbn, i).Text.Equals(ShiyoUnchecked) Then
                        updateRows(0).GokeiTenkiKbn = False
                    Else
                        updateRows(0).GokeiTenkiKbn = True
                    End If
                    '課税区分
                    updateRows(0).NKazeiKbn = shtKanjoKamoku.Controller.GetDBValue(New Position(KanjoKamokuColumn.KazeiKbn, i))

                    ' Combo texts pass through RemoveSpace before GetKbn here, unlike in
                    ' CallShohizeiKbnDefaultSettei and IsScreenCheck.
                    kbn = GetKbn(RemoveSpace(shtKanjoKamoku(KanjoKamokuColumn.ZeirituKbn, i).Text), RemoveSpace(shtKanjoKamoku(KanjoKamokuColumn.ZeiritsuHenkoKbn, i).Text), RemoveSpace(shtKanjoKamoku(KanjoKamokuColumn.InputKbn, i).Text), RemoveSpace(shtKanjoKamoku(KanjoKamokuColumn.SeikyuKbn, i).Text), RemoveSpace(shtKanjoKamoku(KanjoKamokuColumn.KamokuGuide, i).Text))

                    '税率区分
                    updateRows(0).ZeirituKbn = kbn(0)
                    '税率変更区分
                    updateRows(0).ZeiritsuHenkoKbn = kbn(1)

                    '入力区分 
                    updateRows(0).InputKbn = kbn(2)
                    '請求区分
                    updateRows(0).SeikyuKbn = kbn(3)
                    '特例名
                    updateRows(0).TokureiName = GetComboItemName(shtKanjoKamoku(KanjoKamokuColumn.TokureiName, i).Text)

                    '科目ガイド
                    If kbn(4).Equals(Shuyo) Then
                        ' Guide item "0" saves GuideDispKbn "0" with ShuyoChangeKbn True, "1"
                        ' saves "1" with True, "2" saves "1" with False; an unmatched guide leaves
                        ' both fields unchanged.
                        updateRows(0).GuideDispKbn = ShiyoKbnZero
                        updateRows(0).ShuyoChangeKbn = True
                    ElseIf kbn(4).Equals(Hishuyo) Then
                        updateRows(0).GuideDispKbn = ShiyoKbnOne
                        updateRows(0).ShuyoChangeKbn = True
                    ElseIf kbn(4).Equals(TsuneniHishuyo) Then
                        updateRows(0).GuideDispKbn = ShiyoKbnOne
                        updateRows(0).ShuyoChangeKbn = False
                    End If
                    Exit For
                End If
            Next
        Next

    End Sub

#End Region

#Region "インデックス取得"

    ''' <summary>
    ''' 次の編集可能インデックス取得
    ''' </summary>
    ''' <param name="startRow"></param>
    ''' <param name="shoriKbn"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetRowIndex(ByVal startRow As Integer, ByVal shoriKbn As Boolean) As Integer
        ' With shoriKbn False the search runs forward from startRow to the last row, with True
        ' backward to row 0; the first non-hidden row is returned, or -1 when every row on the way
        ' is hidden. With five rows and rows 0 and 1 hidden, GetRowIndex(0, False) gives 2.
        Dim targerRow As Integer
        Dim increment As Integer
        If Not shoriKbn Then
            targerRow = shtKanjoKamoku.MaxRows - 1
            increment = 1
        Else
            targerRow = 0
            increment = -1
        End If
        Dim actionRow As Integer = -1

        For i As Integer = startRow To targerRow Step increment
            If Not shtKanjoKamoku.Rows(i).Hidden Then
                actionRow = i
                Exit For
            End If
        Next

        Return actionRow
    End Function

#End Region

#Region "均等割付用のテキスト取得"

    ''' <summary>
    ''' 均等割付用のテキスト取得
    ''' </summary>
    ''' <param name="original"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetKintoWariText(ByVal original As String) As String
        'スペースを除去する
        Dim kintoWariBeforeText As String
        ' Half-width and full-width spaces are removed first; text of at most KintoWariMaxByte
        ' (12) Shift_JIS bytes is equalized to that width by EqualizeText, and longer text comes
        ' back with its spaces removed only. "売 掛 金" becomes "売掛金", 6 bytes, and is equalized.
        Dim kintoWariAfterText As String
        kintoWariBeforeText = original.Replace(" ", String.Empty).Replace("　", String.Empty)

        If System.Text.Encoding.GetEncoding("shift_jis").GetByteCount(kintoWariBeforeText) <= KintoWariMaxByte Then
            '均等割付する
            kintoWariAfterText = EqualizeText(kintoWariBeforeText, KintoWariMaxByte)
            Return kintoWariAfterText
        Else
            Return kintoWariBeforeText
        End If

    End Function
#End Region

#Region "入力区分クリア処理"

    ''' <summary>
    ''' 入力区分が税外から税外以外に変わった時
    ''' </summary>
    ''' <param name="targetPosition"></param>
    ''' <remarks></remarks>
    Private Sub ClearInputKbn(ByVal targetPosition As Position)
        ' Resets the active row (callers pass its position) when InputKbn changes to 税外: KazeiKbn
        ' becomes "0", tax rate, change and input codes "0", billing code TsuneniHishuyo, special
        ' case cleared and KamokuGuide left as is; ZeirituKbn through TokureiName are then locked.
        Dim preIsNoSet As Boolean
        'クリア処理
        preIsNoSet = isNoSet
        ' Writes run with ProxyEdit, redraw off and isNoSet raised, so ValueChanged records
        ' nothing; the caller's isNoSet is restored afterwards.
        shtKanjoKamoku.EditType = GrapeCity.Win.ElTabelle.EditType.ProxyEdit
        shtKanjoKamoku.Redraw = False
        '使用区分クリア
        isNoSet = True
        shtKanjoKamoku(KanjoKamokuColumn.KazeiKbn, shtKanjoKamoku.ActivePosition.Row).Text = "0"
        SetCombKbn(shtKanjoKamoku.ActivePosition.Row,
                   "0",
                   "0",
                   "0",
                   TsuneniHishuyo,
                   String.Empty,
                   2,
                   String.Empty)
        If Not preIsNoSet Then
            isNoSet = False
        End If

        For i As Integer = KanjoKamokuColumn.ZeirituKbn To KanjoKamokuColumn.TokureiName
            shtKanjoKamoku(i, shtKanjoKamoku.ActivePosition.Row).Enabled = False
        Next
        shtKanjoKamoku.Redraw = True
        shtKanjoKamoku.EditType = GrapeCity.Win.ElTabelle.EditType.Direct


    End Sub

#End Region

#Region "無効課税区分使用設定"

    ''' <summary>
    ''' 無効課税区分使用設定を取得します。
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetInvalidKazeiKbnUse() As Zai.Fw.Data.ZaiFwInvalidKazeiKbnUseSettingData
        '無効な課税区分を使用しているか取得
        Dim result As Zai.Fw.Data.ZaiFwInvalidKazeiKbnUseSettingData
        ' Counts loaded accounts whose KazeiKbn is in each listed set through DataTable.Compute,
        ' and any count above zero sets the matching flag; it runs once at load, so later edits do
        ' not change the flags passed to the guide and the service calls.
        result = New Zai.Fw.Data.ZaiFwInvalidKazeiKbnUseSettingData

        '課税区分Ver2.7において無効課税区分使用のデータがあるか
        If NullReplace.NInt(kanjoKamokuData.M_ZaiKanjoKamokuGenpon.Compute("count(KazeiKbn)", String.Format("KazeiKbn in({0})", "16,26,46,47,56,57,66,67"))) <> 0 Then
            result.IsUseVer27_0 = True
        Else
            result.IsUseVer27_0 = False
        End If
        If NullReplace.NInt(kanjoKamokuData.M_ZaiKanjoKamokuGenpon.Compute("count(KazeiKbn)", String.Format("KazeiKbn in({0})", "42,43,44,52,53,54,62,63,64"))) <> 0 Then
            result.IsUseVer27_2 = True
        Else
            result.IsUseVer27_2 = False
        End If

        Return result

    End Function
#End Region

#Region "税率テキストの取得"

    ''' <summary>
    ''' 税率テキストの取得
    ''' </summary>
    ''' <param name="rowindex"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetZeiritsuText(ByVal rowindex As Integer) As String
        ' Renders a tax-rate entry as input number, colon, name; the index must lie within
        ' zaiFwZeiritsuList.
        Return zaiFwZeiritsuList(rowindex).ZeiritsuInputNo & ":" & zaiFwZeiritsuList(rowindex).ZeiritsuName
    End Function

#End Region

#Region "カレント値を退避"

    ''' <summary>
    ''' カレント値を退避
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CurrentValueEvacuation()
        ' Snapshots the active cell only for KamokuCode, KazeiKbn and InputKbn; in other columns
        ' the earlier snapshots remain, so beforeChangeKazeiKbn keeps the last KazeiKbn cell
        ' entered, in whichever row.
        Dim column As Integer
        Dim row As Integer

        column = shtKanjoKamoku.ActivePosition.Column
        row = shtKanjoKamoku.ActivePosition.Row
        '科目コードにカーソルが移動した時カレント値を退避
        If column = KanjoKamokuColumn.KamokuCode Then
            beforeChangeKamokuCode = shtKanjoKamoku(KanjoKamokuColumn.KamokuCode, row).Text
        End If
        '課税区分にカーソルが移動した時カレント値を退避
        If column = KanjoKamokuColumn.KazeiKbn Then
            beforeChangeKazeiKbn = shtKanjoKamoku(KanjoKamokuColumn.KazeiKbn, row).Text
        End If

        '入力区分にカーソルが移動した時カレント値を退避
        If column = KanjoKamokuColumn.InputKbn Then
            beforeChangeInputKbn = shtKanjoKamoku(KanjoKamokuColumn.InputKbn, row).Text
        End If

    End Sub

#End Region

#Region "特例を使用可能か"

    ''' <summary>
    ''' 特例を使用可能か
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetTokureiEnable(ByVal rowIndex As Integer)
        ' The special case is usable only when the billing entry shown in the row, matched by the
        ' name after the colon, has ControlKbn "1"; otherwise the cell is disabled, made
        ' non-activatable and cleared, so a special case left from before is not saved.
        Dim seikyuKbnObjVal As ZaiFwSeikyuKbnData = seikyuKbnData.FirstOrDefault(Function(x) (x.MasterHyojiName = GetComboItemName(shtKanjoKamoku(KanjoKamokuColumn.SeikyuKbn, rowIndex).Text)))
        '請求区分が１の場合は税率の特例は入力不可
        If seikyuKbnObjVal IsNot Nothing AndAlso seikyuKbnObjVal.ControlKbn = SeikyuKbnAri Then
            shtKanjoKamoku(KanjoKamokuColumn.TokureiName, rowIndex).Enabled = True
            shtKanjoKamoku(KanjoKamokuColumn.TokureiName, rowIndex).CanActivate = True
        Else
            'グレーアウト
            shtKanjoKamoku.Item(KanjoKamokuColumn.TokureiName, rowIndex).Enabled = False
            shtKanjoKamoku.Item(KanjoKamokuColumn.TokureiName, rowIndex).CanActivate = False
            shtKanjoKamoku(KanjoKamokuColumn.TokureiName, rowIndex).Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' コンボボックス値に設定する値を取得
    ''' </summary>
    ''' <param name="seikyuData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetSeikyuKbnItemValue(ByVal seikyuData As ZaiFwSeikyuKbnData) As String
        ' The code is left-aligned in two characters, so code "1" with name X gives "1 :X".
        Return String.Format("{0,-2}:{1}", seikyuData.Code, seikyuData.MasterHyojiName)
    End Function

    ''' <summary>
    ''' 特例のコンボボックス値を取得
    ''' </summary>
    ''' <param name="tokureiData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetTokureiItemValue(ByVal tokureiData As ZaiInvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfoRow) As String
        ' The special-case text is serial number, colon, name; GetData keeps only the name through
        ' GetComboItemName.
        Return tokureiData.Renban & ":" & tokureiData.TokureiName
    End Function

    ''' <summary>
    ''' コンボボックスの選択された値から名称のみを取得します。
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetComboItemName(ByVal value As String) As String
        ' Blank text or text without a colon gives an empty name, so the blank special-case item
        ' saves as empty and an unknown billing text matches no entry.
        If value.Trim = String.Empty OrElse value.IndexOf(":") = -1 Then
            Return String.Empty
        End If

        ' The part after the first colon is returned whole. For example
        ' "5 :AB:C" gives "AB:C", so a name containing ":" still matches its master entry.
        Return value.Split(New Char() {":"c}, 2)(1)

    End Function

#End Region

End Class
