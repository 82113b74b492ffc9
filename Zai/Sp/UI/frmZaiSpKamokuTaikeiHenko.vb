' Lets the user replace the account structure currently in use with one picked from a list, then
' runs the change on the server side. On Load the initial data is fetched once and fills the upper
' grid with the current structure, while the lower grid is cleared and F10 is disabled.
' btnUpdate_Click opens the structure list dialog, keeps the chosen structure's IDs and name in
' fields, shows it in the lower grid and enables F10. The F10 handler runs the usage,
' distributed-input and confirmation checks, passes those saved fields and the checkbox choices to
' KamokuTaikeiHenko, and closes the form on success. F10 can therefore only run after a structure
' has been picked.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway

''' <summary>
''' The to* fields are written only by btnUpdate_Click and read by the F10 handler; hojinKbn and
''' gyoshuKbn come from Load and are reused for the lower grid.
''' </summary>
Public Class frmZaiSpKamokuTaikeiHenko
    ''' <summary>分散入力中</summary>
    Private Const MessageZaiErrBunsanNyuryokuChu As String = "Zai_Err_BunsanNyuryokuChu"
    ''' <summary>処理終了</summary>
    Private Const MessageZaiInfShoriEnd As String = "Zai_Inf_ShoriEnd"
    ''' <summary>科目体系変更を開始しますか?</summary>
    Private Const MessageZaiConKamokuTaikeiHenkoStart As String = "Zai_Con_KamokuTaikeiHenkoStart"

    ''' <summary>法人・個人区分：法人タイトル</summary>
    Private Const HojinKojinKbnHojinTitle As String = "法人"
    ''' <summary>法人・個人区分：個人タイトル</summary>
    Private Const HojinKojinKbnKojinTitle As String = "個人"
    ''' <summary>法人</summary>
    Private Const HojinKojinKbnHojin As Boolean = False
    ''' <summary>個人</summary>
    Private Const HojinKojinKbnKojin As Boolean = True
    ''' <summary>IDを取得（法人・個人区分）</summary>
    Private Const KbnNameIDGyoshuKbn As String = "59"

    ''' <summary>科目体系名</summary>
    Private Const ColumnTaikeiName As Integer = 0
    ''' <summary>使用科目数</summary>
    Private Const ColumnShiyoCount As Integer = 1
    ''' <summary>法人・個人区分</summary>
    Private Const ColumnHojinKbn As Integer = 2
    ''' <summary>業種区分</summary>
    Private Const ColumnGhoshuKbn As Integer = 3

#Region "フィールド"
    ''' <summary>科目体系変更画面データクラス</summary>
    Private kamokuTaikeiHenkoData As ZaiSpKamokuTaikeiHenkoData
    ''' <summary>法人個人区分</summary>
    Private hojinKbn As Boolean
    ''' <summary>業種区分</summary>
    Private gyoshuKbn As String
    ''' <summary>科目体系内部ID（変更後）</summary>
    Private toKamokuTaikeiNaibuID As Integer
    ''' <summary>科目体系表示番号（変更後）</summary>
    Private toKamokuTaikeiDisplayNumber As Integer
    ''' <summary>科目体系名（変更後）</summary>
    Private toKamokuTaikeiName As String
    ''' <summary>科目体系サブID（変更後）</summary>
    Private toKamokuTaikeiSubID As Integer
    ''' <summary>科目数（変更後）</summary>
    Private toKamokuCount As Integer
#End Region

#Region "コンストラクタ"
    ''' <summary>コンストラクタ</summary>
    Sub New()
        InitializeComponent()
    End Sub
#End Region

#Region "フォームイベント処理"
    ''' <summary>
    ''' Load イベント(Form)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSpKamokuTaikeiHenko_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Any failure while loading or filling the grids shows an error and closes the form, so
        ' the screen never stays open half-initialised.
        Try
            'ビジネスロジック
            Dim bl As ZaiSpKamokuTaikeiHenkoBusinessLogicGW = New ZaiSpKamokuTaikeiHenkoBusinessLogicGW
            ' Row 0 of the basic-info and client-info tables is read without a count check, so the
            ' returned data must hold at least one row in each; kamokuTaikeiHenkoData is also kept
            ' for GetKbnName and btnUpdate_Click.
            kamokuTaikeiHenkoData = bl.GetInitializeData(Me.UserContext)
            bl = Nothing
            '---------------------------------------------------------
            '   変更前のデータを設定
            '---------------------------------------------------------
            '再描画を停止
            dgdGenzaiShiyoKamokuTaikei.Redraw = False

            '現在使用している科目体系を設定
            '科目体系名
            dgdGenzaiShiyoKamokuTaikei(0, ColumnTaikeiName, 0).Value = kamokuTaikeiHenkoData.InitBasicInfoData.M_ZaiBasicInfo(0).KamokuTaikeiName
            '使用科目数
            dgdGenzaiShiyoKamokuTaikei(0, ColumnShiyoCount, 0).Value = kamokuTaikeiHenkoData.InitKamokuCount
            '法人・個人区分
            hojinKbn = kamokuTaikeiHenkoData.InitKomonsakiInfoData.M_CmmKomonsakiInfo(0).HojinKojinKbn
            ' By the constants, False means the corporate title and True the individual title.
            If hojinKbn = HojinKojinKbnHojin Then
                dgdGenzaiShiyoKamokuTaikei(0, ColumnHojinKbn, 0).Value = HojinKojinKbnHojinTitle
            Else
                dgdGenzaiShiyoKamokuTaikei(0, ColumnHojinKbn, 0).Value = HojinKojinKbnKojinTitle
            End If
            '業種区分
            gyoshuKbn = kamokuTaikeiHenkoData.InitBasicInfoData.M_ZaiBasicInfo(0).GyoshuKbn
            ' The industry code is shown by its display name; GetKbnName returns an empty string
            ' when no matching row exists, leaving the cell blank.
            dgdGenzaiShiyoKamokuTaikei(0, ColumnGhoshuKbn, 0).Value = GetKbnName(KbnNameIDGyoshuKbn, gyoshuKbn)

            '---------------------------------------------------------
            '   変更項目設定を設定
            '---------------------------------------------------------
            ' 製造原価科目設定
            If kamokuTaikeiHenkoData.InitBasicInfoData.M_ZaiBasicInfo(0).SeizogenkaShiyoKbn Then
                ' A True manufacturing-cost flag selects option 0; False selects option 1. F10
                ' reads these same buttons back.
                optSeizoGenkaKamoku0.Checked = True
            Else
                optSeizoGenkaKamoku1.Checked = True
            End If

            '再描画を開始
            dgdGenzaiShiyoKamokuTaikei.Redraw = True

            '---------------------------------------------------------
            '   変更後のデータの項目をクリア
            '---------------------------------------------------------
            '再描画を停止
            dgdHenkoKamokuTaikei.Redraw = False
            '科目体系名
            dgdHenkoKamokuTaikei(0, ColumnTaikeiName, 0).Value = Nothing
            '使用科目数
            dgdHenkoKamokuTaikei(0, ColumnShiyoCount, 0).Value = Nothing
            '法人・個人区分
            dgdHenkoKamokuTaikei(0, ColumnHojinKbn, 0).Value = Nothing
            '業種区分
            dgdHenkoKamokuTaikei(0, ColumnGhoshuKbn, 0).Value = Nothing
            '再描画を開始
            dgdHenkoKamokuTaikei.Redraw = True
            'F10無効値を設定
            SetEnabledF10Function(False)

        Catch ex As Exception
            ' The message box is shown before CloseMe so the user sees why the screen disappeared.
            UIUtil.ShowErrorMessage("科目体系変更画面：初期処理でエラーが発生しました。", ex, MessageBoxButtons.OK,
                                    MessageBoxIcon.Error, False)
            CloseMe()
        End Try

    End Sub
#End Region

#Region "コントロールイベント処理"
    ''' <summary>
    ''' F10KeyDown イベント (JalnorexFunctionControl)
    ''' </summary>
    ''' <remarks>開始</remarks>
    Private Sub frmZaiSpKamokuTaikeiHenko_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            '画面の「製造原価科目の設定」の設定内容を退避
            Dim seizogenkaKamokuKbn As Boolean
            ' The HojinKojinKbn constants are used here only as plain values: option 0 gives True
            ' and option 1 gives False.
            If optSeizoGenkaKamoku0.Checked Then
                seizogenkaKamokuKbn = HojinKojinKbnKojin
            Else
                seizogenkaKamokuKbn = HojinKojinKbnHojin
            End If
            ' The usage check runs only when option 1 (False) is chosen. A non-empty result means
            ' the check failed; the change stops and the form stays open.
            If seizogenkaKamokuKbn = HojinKojinKbnHojin Then
                '科目使用有無チェック
                Dim umuBl As ZaiSpKamokuTaikeiHenkoBusinessLogicGW = New ZaiSpKamokuTaikeiHenkoBusinessLogicGW
                Dim message As String = umuBl.CheckKamokuShiyoUmu(Me.UserContext)
                umuBl = Nothing
                If Not message.Equals(String.Empty) Then
                    '製造原価の使用がなされているとき処理しない
                    UIUtil.ShowMessage(Me.UserContext, message & "Seizo", "", "", "", "", "", "")
                    Exit Sub
                End If
            End If
            ' 分散入力ステータスを確認する
            Dim bl = New ZaiSpKamokuTaikeiHenkoBusinessLogicGW
            ' An empty string means no distributed input is in progress; any other value is passed
            ' to the message as its "UserID" parameter.
            Dim kbn As String = bl.CheckBunsanNyuryoku(Me.UserContext)
            bl = Nothing
            ' 分散入力中の場合、エラーメッセージ出力
            If Not kbn.Equals(String.Empty) Then
                UIUtil.ShowMessage(Me.UserContext, MessageZaiErrBunsanNyuryokuChu, "UserID", kbn, "", "", "", "")
                ' Unlike the other checks, this one closes the whole form, not just the F10 run.
                Me.CloseMe()
                Exit Sub
            End If

            '処理確認メッセージ（科目体系変更を開始しますか?）
            If UIUtil.ShowMessage(Me.UserContext, MessageZaiConKamokuTaikeiHenkoStart, "", "", "", "", "", "") <> DialogResult.Yes Then
                Exit Sub
            End If

            ' From here on, every exit (the sub-input block, success and the Catch) calls
            ' CloseProgress so the progress display never stays open.
            ShowProgress()
            '複数ユーザー制御が有効か確認
            If ZaiFwUIUtil.IsMultiUserEnable Then
                '伝票分散フラグ更新
                Dim dt As DataRow() = (New ZaiFwMenuLogicGW()).GetBunsanControl(Me.UserContext).M_ZaiBunsanControl.Select("SubInputKbn = 1")
                ' 分散入力中のデータが存在する場合
                If Not dt.Length = 0 Then
                    CloseProgress()
                    'Zai_Err_SubInputting メッセージ出力
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_SubInputting", "", "", "", "", "", "")
                    Exit Sub
                End If
            End If
            '製造原価科目の設定をDBに保存
            Dim logic = New ZaiSpKamokuTaikeiHenkoLogicGW
            ' The six checkbox states are passed to KamokuTaikeiHenko in this order, so the order
            ' must match its parameter list.
            Dim cdKbn As Boolean = chkKamokuCodeKbn.Checked
            Dim nmKbn As Boolean = chkKamokuNameKbn.Checked
            Dim zeiInfo As Boolean = chkShohizeiInfoKbn.Checked
            Dim dtlInfo As Boolean = chkDetailOutputSetteiKbn.Checked
            Dim utiInfo As Boolean = chkKamokuUchiwakeKbn.Checked
            Dim rensoInfo As Boolean = chkRensoTekiyoKbn.Checked

            'デフォルト設定を行う科目が存在する場合
            '科目データ(変更前)を退避しておく
            Dim fromKanjoKamoku As ZaiKanjoKamokuData = Nothing
            ' The current account data is captured only when the code or name option is checked.
            ' It must be read before KamokuTaikeiHenko, because afterwards only the new data can
            ' be read.
            If cdKbn = True OrElse nmKbn = True Then
                Dim syoriGW As New ZaiFwKanjoKamokuLogicGW
                fromKanjoKamoku = syoriGW.GetKanjoKamoku(Me.UserContext)
            End If

            ' toKamokuTaikeiNaibuID, SubID and Name were set by btnUpdate_Click; F10 is disabled
            ' until that method succeeds, so they are not at their initial values here.
            logic.KamokuTaikeiHenko(Me.UserContext, toKamokuTaikeiNaibuID, toKamokuTaikeiSubID, toKamokuTaikeiName, cdKbn, nmKbn, zeiInfo, dtlInfo, utiInfo, rensoInfo, seizogenkaKamokuKbn)
            logic = Nothing

            '科目データの更新処理
            If fromKanjoKamoku IsNot Nothing Then
                ' Re-reading the account data after the change gives the "after" side to pair with
                ' fromKanjoKamoku in UpdateKamokuData.
                Dim toKanjoKamoku As ZaiKanjoKamokuData = ( _
                        New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwKanjoKamokuLogicGW).GetKanjoKamoku(Me.UserContext)
                '相手科目退避処理
                ZaiFwUIUtil.ShiwakeStaker.UpdateKamokuData(Me.UserContext, fromKanjoKamoku, toKanjoKamoku)
                ' The after data is disposed right after use; the before data is disposed in the
                ' following block, outside this If.
                If toKanjoKamoku IsNot Nothing Then
                    toKanjoKamoku.Dispose()
                End If
                toKanjoKamoku = Nothing
            End If

            ' fromKanjoKamoku is Nothing when neither the code nor the name option was checked, so
            ' the Dispose is guarded.
            If fromKanjoKamoku IsNot Nothing Then
                fromKanjoKamoku.Dispose()
            End If
            fromKanjoKamoku = Nothing

            ' The progress display is closed before the completion message so the two do not
            ' overlap.
            CloseProgress()
            '処理終了メッセージを表示
            UIUtil.ShowMessage(Me.UserContext, MessageZaiInfShoriEnd, "", "", "", "", "", "")

            '科目体系変更画面を閉じる
            Me.Close()

        Catch ex As Exception
            ' The error path closes the progress display and then the form, even if the failure
            ' happened before ShowProgress.
            CloseProgress()
            UIUtil.ShowErrorMessage("科目体系変更画面：F10KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error, False)
            CloseMe()
        End Try
    End Sub

    ''' <summary>
    ''' F12KeyDownイベント (JalnorexFunctionControl)
    ''' </summary>
    ''' <remarks>戻る</remarks>
    Private Sub frmZaiSpKamokuTaikeiHenko_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            '科目体系変更画面を閉じる
            Me.Close()
        Catch ex As Exception
            ' A failure while closing still routes through CloseMe so the form is not left open.
            UIUtil.ShowErrorMessage("科目体系変更画面：F12KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error, False)
            CloseMe()
        End Try
    End Sub

    ''' <summary>
    ''' SF12KeyDownイベント (JalnorexFunctionControl)
    ''' </summary>
    ''' <remarks>全画面戻る</remarks>
    Private Sub frmZaiSpKamokuTaikeiHenko_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            ' Closes every screen through the form controller, not just this one.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目体系変更画面：SF12KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, _
                                    MessageBoxIcon.Error, False)
            CloseMe()
        End Try
    End Sub
#End Region

#Region "共通ボタンクリック"
    ''' <summary>
    ''' クリック処理(変更ボタン)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try
            '科目体系一覧画面
            Using frm As New frmZaiFwKamokuTaikeiList
                'プロパティセット
                Dim tmpSeizogenkaKamokuKbn As Boolean = hojinKbn
                frm.HojinKojinKbn = tmpSeizogenkaKamokuKbn
                frm.ShowSeizouGenkaKamoku = False
                ' The current structure's ID is passed together with MatchKamokuTaikei = True so
                ' the list can match against it.
                frm.KamokuTaikeiID = kamokuTaikeiHenkoData.InitBasicInfoData.M_ZaiBasicInfo(0).KamokuTaikeiID
                'マッチング処理フラグに真を設定する
                frm.MatchKamokuTaikei = True

                'フォームを表示
                Dim res As DialogResult = Jalnorex.Ixvorio.Framework.UI.FormController.Instance.ShowDialog(frm, Me, Nothing)

                'Cancel時なにもしない
                If res = DialogResult.Cancel Then
                    ' On Cancel the earlier selection, the lower grid and the F10 state are all
                    ' left unchanged.
                    Exit Sub
                End If

                ' These four values are what the F10 handler later sends to KamokuTaikeiHenko.
                Me.toKamokuTaikeiNaibuID = frm.KamokuTaikeiNaibuID
                Me.toKamokuTaikeiDisplayNumber = frm.KamokuTaikeiDisplayNumber
                Me.toKamokuTaikeiName = frm.KamokuTaikeiName
                Me.toKamokuTaikeiSubID = frm.KamokuTaikeiSubID

                '科目数
                Dim bl As ZaiSpKamokuTaikeiHenkoBusinessLogicGW = New ZaiSpKamokuTaikeiHenkoBusinessLogicGW
                ' The account count is fetched separately by internal ID because the dialog does
                ' not return it.
                Me.toKamokuCount = bl.GetKamokuCount(Me.UserContext, Me.toKamokuTaikeiNaibuID)
                bl = Nothing

                '再描画を停止
                dgdHenkoKamokuTaikei.Redraw = False
                '科目体系名
                dgdHenkoKamokuTaikei(0, 0, 0).Value = Me.toKamokuTaikeiName
                '使用科目数
                dgdHenkoKamokuTaikei(0, 1, 0).Value = Me.toKamokuCount
                '法人・個人区分
                If hojinKbn = HojinKojinKbnHojin Then
                    ' The corporate/individual and industry cells copy the current structure's
                    ' values from Load, not values from the chosen structure.
                    dgdHenkoKamokuTaikei(0, 2, 0).Value = HojinKojinKbnHojinTitle
                Else
                    dgdHenkoKamokuTaikei(0, 2, 0).Value = HojinKojinKbnKojinTitle
                End If
                '業種区分
                dgdHenkoKamokuTaikei(0, 3, 0).Value = GetKbnName(KbnNameIDGyoshuKbn, gyoshuKbn)
                '再描画を開始
                dgdHenkoKamokuTaikei.Redraw = True

                'F10有効値を設定
                SetEnabledF10Function(True)
            End Using

        Catch ex As Exception
            ' A selection error shows a message but keeps the form open so the user can try again.
            UIUtil.ShowErrorMessage("科目体系変更画面：選択処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "privateメソッド"
    ''' <summary>
    ''' F10ファンクション有効無効値を設定メソッド
    ''' </summary>
    ''' <param name="isEnabled">有効無効値</param>
    ''' <remarks>
    ''' 設定有：F10キー表示あり
    ''' 設定無：F10キー表示なし
    ''' </remarks>
    Private Sub SetEnabledF10Function(ByVal isEnabled As Boolean)
        ' Disabling F10 also blanks its label, so the key shows neither "開始" nor any action until
        ' a structure is chosen.
        If isEnabled Then
            uclBaseFunction.F10KeyText = "開始"
        Else
            uclBaseFunction.F10KeyText = ""
        End If
        uclBaseFunction.F10Enabled = isEnabled
    End Sub

    ''' <summary>
    ''' 区分名称を取得するメソッド
    ''' </summary>
    ''' <param name="kbnNameID">区分名称ID</param>
    ''' <param name="kbnNameItemID">区分名称項目ID</param>
    ''' <returns>区分名称項目名1</returns>
    ''' <remarks></remarks>
    Private Function GetKbnName(ByVal kbnNameID As String, ByVal kbnNameItemID As String) As String
        '戻り値を初期化
        Dim kbnName As String = String.Empty

        'パラメータを設定
        Dim rStr As String = String.Format("KbnNameID = '{0}' AND KbnNameItemID = '{1}'", kbnNameID, kbnNameItemID)

        '取得予定データよりWHERE選択する
        Dim drs As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow() = _
            CType(kamokuTaikeiHenkoData.KbnNameInfoData.M_ZaiKbnNameInfo.Select(rStr), ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())

        '取得結果確認
        If 0 < drs.Length Then
            '結果の場合、結果を返す
            kbnName = drs(0).KbnNameItemName1
        End If

        ' With several matching rows only the first is used; with none the result is String.Empty.
        Return kbnName
    End Function
#End Region

End Class
