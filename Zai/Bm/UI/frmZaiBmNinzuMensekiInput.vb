' Edits thirteen monthly values per department for three settings: sales headcount, manufacturing
' headcount and area. All three are kept in one result dataset, and one sheet shows whichever
' setting is selected. Load fetches the dataset through a service gateway, adds zero-filled rows
' for any missing department/setting pair, builds one sheet row per department sorted by code and
' fills it with setting "1". Switching the setting options stores the sheet into the outgoing
' setting's rows before loading the incoming one. ValueChanged records the earliest edited month
' and closing-month edits, which UpdateDataBase folds into the basic-info row when saving on F9
' and on closing.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports GrapeCity.Win.ElTabelle

Public Class frmZaiBmNinzuMensekiInput
    Inherits frmZaiFwFormBase

#Region "定数"
    ''' <summary>
    ''' Sheet column layout: columns 0 and 1 hold department code and name, and columns 2 to 14 hold
    ''' the thirteen months. Column n maps to dataset field Tsuki(n-1), so column 2 is Tsuki1 and
    ''' column 14, the closing month, is Tsuki13.
    ''' </summary>
    Protected Enum ColumnIndex
        BumonCode = 0
        BumonName = 1
        FirstMonth = 2
        LastMonth = 14
    End Enum
    ''' <summary>
    ''' Row indexes into the two-row column header: row 0 carries the caption naming the current
    ''' setting, and row 1 carries the month captions set in Load.
    ''' </summary>
    Protected Enum HeaderRowIndex
        SetteiKbn = 0
        Month = 1
    End Enum

    ''' <summary>
    ''' Captions written to header cell (2, SetteiKbn) when the matching setting option becomes
    ''' checked.
    ''' </summary>
    Private Const HeaderTextEigyoNinzu As String = "営業人数（人）"
    Private Const HeaderTextSeizoNinzu As String = "製造人数（人）"
    Private Const HeaderTextMenseki As String = "面積（㎡）"
    '設定区分
    Private Const EigyoNinzu As String = "1"
    Private Const SeizouNinzu As String = "2"
    Private Const Menseki As String = "3"

    'セル
    Private Const HaifuKeisanSetYokuki As Integer = 1
    'セルの初期値
    Private Const DefaultCellValue As Decimal = 0D
#End Region

#Region "プロパティ"
    ''' <summary>
    ''' データ用プロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Property ResultData() As ZaiBmNinzuMensekiInputResultData
        Get
            Return m_ZaiBmNinzuMensekiInputResultData
        End Get
        Set(ByVal value As ZaiBmNinzuMensekiInputResultData)
            m_ZaiBmNinzuMensekiInputResultData = value
        End Set
    End Property
#End Region

#Region "変数"
    ''' <summary>
    ''' 部門別人数・面積登録・訂正の情報を格納するデータセット
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ZaiBmNinzuMensekiInputResultData As ZaiBmNinzuMensekiInputResultData

    ''' <summary>
    ''' 初期処理が終了したかどうか制御するフラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private isLoaded As Boolean = False

    ''' <summary>
    ''' クリアボタンを押下した時に処理中にイベントが発生するのを避けるフラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private isClearRunning As Boolean = False

    ''' <summary>
    ''' 行複写を押下した時に処理中にイベントが発生するのを避けるフラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private isRowCopyRunning As Boolean = False

    ''' <summary>
    ''' 配賦設定更新後、確認画面へ遷移する為の管理変数
    ''' </summary>
    ''' <remarks></remarks>
    Private haifuKeisanSetTsukisu As Integer = -1

    ''' <summary>
    ''' 決算更新フラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private isUpdateKessan As Boolean = False
#End Region

#Region "コンストラクタ"
    Public Sub New()
        InitializeComponent()
    End Sub
#End Region

#Region "画面ロード"
    ''' <summary>
    ''' 画面が表示される時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントの情報</param>
    ''' <remarks></remarks>
    Private Sub frmZaiBmNinzuMensekiInput_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Order matters here: the dataset must be loaded before department rows are built, and
        ' Redraw stays off until the end so the sheet is not repainted per cell. Any exception is
        ' reported and the form stays open with whatever was built, and isLoaded is left as it was
        ' at that point, which decides whether closing saves.
        Try
            ' データベースの読込
            GetResultData()

            'シートのロード時の描画を止める
            shtBumonNinzuMenseki.Redraw = False

            '編集できないように設定
            uclBaseFunction.SF8Enabled = False
            ' Row copy (SF8) starts disabled; the sheet's Enter and Leave handlers switch it on
            ' and off.
            uclBaseFunction.SF8KeyText = String.Empty

            '締日情報を取得
            Dim tsukisuCalcLogic As Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW = New Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW
            ' Rows 0 to 12 of the returned table are read below: YukoKbn decides whether a month
            ' column is enabled, and Tsuki supplies the month number for its caption.
            Dim tsukiInfo As CZaiTsukisuData = tsukisuCalcLogic.GetTsukiInfo(UserContext, 1)
            tsukisuCalcLogic = Nothing

            '締日情報をシートに反映
            Dim tsukiRow As CZaiTsukisuData.C_ZaiTsukisuRow

            ' Month slot i drives sheet column i + 2. Disabled months get the control color for
            ' both background and text, so any value in them is hidden as well as locked. Example:
            ' if slot 3 has YukoKbn False, column 5 is disabled and its header caption is blank.
            For i As Integer = 0 To 12
                tsukiRow = tsukiInfo.C_ZaiTsukisu(i)

                shtBumonNinzuMenseki.Columns(i + 2).DisabledBackColor = Color.FromKnownColor(KnownColor.Control)
                shtBumonNinzuMenseki.Columns(i + 2).DisabledForeColor = Color.FromKnownColor(KnownColor.Control)
                shtBumonNinzuMenseki.Columns(i + 2).Enabled = tsukiRow.YukoKbn
                If tsukiRow.YukoKbn Then
                    ' Slot 12 is the closing month and gets a fixed caption instead of its
                    ' calendar month; column 14 here is the same column as i + 2.
                    If i = 12 Then
                        '最終月の場合

                        shtBumonNinzuMenseki.ColumnHeaders(14, HeaderRowIndex.Month).Caption = "決算月"
                    Else
                        shtBumonNinzuMenseki.ColumnHeaders(i + 2, HeaderRowIndex.Month).Caption = String.Concat(CStr(tsukiRow.Tsuki), "月")
                    End If
                Else
                    shtBumonNinzuMenseki.ColumnHeaders(i + 2, HeaderRowIndex.Month).Caption = String.Empty
                End If
            Next

            ' 行の高さを指定
            shtBumonNinzuMenseki.Rows.SetAllRowsHeight(20)

            ' 表示すべき部門コードの昇順に並び替えておく
            Dim rows() As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow
            ' Sorted by BumonCode so sheet row n shows the nth department in code order; later
            ' code finds each row's department again by the code text in column 0, not by
            ' position.
            rows = ResultData.BumonInfo.M_CmmZaiKomonsakiBumonInfo.Select(filterExpression:="", sort:="BumonCode")
            ' With no departments the sheet gets no rows and is disabled along with clear (SF9),
            ' and the initial load of values is skipped; UpdateNinzuMensekiInfo then loops over
            ' zero rows when saving.
            If 0.Equals(ResultData.BumonInfo.M_CmmZaiKomonsakiBumonInfo.Count) Then
                '部門情報が0件の場合は入力不能に設定する
                uclBaseFunction.SF9Enabled = False
                shtBumonNinzuMenseki.MaxRows = 0
                shtBumonNinzuMenseki.Enabled = False
            Else
                ' シートの行数を部門情報の件数と同じにする
                shtBumonNinzuMenseki.MaxRows = ResultData.BumonInfo.M_CmmZaiKomonsakiBumonInfo.Count

                ' 表示する行数分、列のレイアウトを複写する
                For row As Integer = 0 To ResultData.BumonInfo.M_CmmZaiKomonsakiBumonInfo.Count - 1
                    ' Copies row 0's values and formulas across all columns onto the target row so
                    ' every department row starts from the same layout; code and name are
                    ' overwritten right after. For row 0 the source and target are the same row.
                    shtBumonNinzuMenseki.Copy(New GrapeCity.Win.ElTabelle.Range(0, 0, shtBumonNinzuMenseki.MaxColumns - 1, 0), New Position(0, row), GrapeCity.Win.ElTabelle.DataTransferMode.ValueAndFormula)

                    shtBumonNinzuMenseki(ColumnIndex.BumonCode, row).Text = rows(row).BumonCode
                    shtBumonNinzuMenseki(ColumnIndex.BumonName, row).Text = rows(row).BumonName
                Next row

                ' 表示情報へ反映
                LoadNinzuMensekiInfo(EigyoNinzu)
            End If

            ' シートの初期化
            shtBumonNinzuMenseki.Controller.InitSheet()
            shtBumonNinzuMenseki.Controller.IsCellMoveOnTab = True

            ' When IsPastNoEdit is set, the sheet cannot be edited and both row copy and clear are
            ' disabled with blank key captions; the sheet's Enter handler checks the same flag so
            ' SF8 is not switched back on.
            If IsPastNoEdit Then
                shtBumonNinzuMenseki.EditType = GrapeCity.Win.ElTabelle.EditType.ReadOnly
                shtBumonNinzuMenseki.ImeMode = Windows.Forms.ImeMode.Disable
                uclBaseFunction.SF8Enabled = False
                uclBaseFunction.SF9Enabled = False
                uclBaseFunction.SF8KeyText = ""
                uclBaseFunction.SF9KeyText = ""

            End If

            'シートの描画を再開する
            shtBumonNinzuMenseki.Redraw = True
            ' 初期処理終了 
            isLoaded = True
        Catch ex As Exception
            ' 予期しないエラーが発生した場合
            ShowErrorMessage("部門別人数・面積登録・訂正を読込む時の処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "画面クロ−ジング"
    ''' <summary>
    ''' 画面が閉じられる前に呼ばれる処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントの情報</param>
    ''' <remarks></remarks>
    Private Sub frmZaiBmNinzuMensekiInput_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' isLoaded is still False if Load failed before the sheet was filled, so a half-loaded
        ' form closes without writing anything.
        Try
            ' 更新用SQLの実行
            If isLoaded Then
                UpdateDataBase()
            End If
        Catch ex As Exception
            ' Cancelling keeps the form open when the save fails, so the entered values are not
            ' lost. The form saves on every close once loading has finished, even after F9 has already saved.
            e.Cancel = True
            ' 予期しないエラーが発生した場合
            ShowErrorMessage("部門別人数・面積登録・訂正を終了する時の処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "設定情報選択時イベント"
    ''' <summary>
    ''' カーソル移動設定-横移動が選択された時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントの情報</param>
    ''' <remarks></remarks>
    Private Sub optCursorIdoSettei0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optCursorIdoSettei0.CheckedChanged
        ' Ignored until Load has finished, so Checked changes made before then do not alter the
        ' sheet's Enter direction.
        If isLoaded AndAlso optCursorIdoSettei0.Checked Then
            shtBumonNinzuMenseki.EnterMoveDirection = [Framework].UI.JalnorexSheetEx.Direction.Right
        End If
    End Sub

    ''' <summary>
    ''' カーソル移動設定-縦移動が選択された時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントの情報</param>
    ''' <remarks></remarks>
    Private Sub optCursorIdoSettei1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optCursorIdoSettei0.CheckedChanged
        If isLoaded AndAlso optCursorIdoSettei1.Checked Then
            shtBumonNinzuMenseki.EnterMoveDirection = [Framework].UI.JalnorexSheetEx.Direction.Down
        End If
    End Sub

    ''' <summary>
    ''' 設定区分が選択された時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントの情報</param>
    ''' <remarks></remarks>
    Private Sub optSetteiKbn1_CheckedChenged(sender As Object, e As EventArgs) Handles optSetteiKbn1.CheckedChanged
        ' Each setting option's handler either loads or stores its own setting. The option being
        ' unchecked copies the sheet into its dataset rows, and the option being checked
        ' overwrites the sheet from its rows. The store must happen before the load, or the values
        ' typed for the outgoing setting would be lost. Redraw is off during the swap.
        If Me.isLoaded Then
            ' 再描画制御
            shtBumonNinzuMenseki.Redraw = False

            If optSetteiKbn1.Checked Then
                ' 画面初期表示時または設定区分選択時
                shtBumonNinzuMenseki.ColumnHeaders(2, HeaderRowIndex.SetteiKbn).Caption = HeaderTextEigyoNinzu
                ' LoadNinzuMensekiInfo clears isLoaded during its writes, so ValueChanged neither
                ' auto-fills nor records these values as edits.
                LoadNinzuMensekiInfo(EigyoNinzu)
            Else
                ' 設定区分の選択状態が解除される時に現在の設定区分のデータセットを更新する
                UpdateNinzuMensekiInfo(EigyoNinzu)
            End If

            ' 再描画制御
            shtBumonNinzuMenseki.Redraw = True
        End If
    End Sub

    ''' <summary>
    ''' 設定区分が選択された時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントの情報</param>
    ''' <remarks></remarks>
    Private Sub optSetteiKbn2_CheckedChenged(sender As Object, e As EventArgs) Handles optSetteiKbn2.CheckedChanged
        ' Same load-or-store pattern as optSetteiKbn1, for setting "2".
        If Me.isLoaded Then
            ' 再描画制御
            shtBumonNinzuMenseki.Redraw = False

            If optSetteiKbn2.Checked Then
                ' 設定区分選択時
                shtBumonNinzuMenseki.ColumnHeaders(2, HeaderRowIndex.SetteiKbn).Caption = HeaderTextSeizoNinzu
                LoadNinzuMensekiInfo(SeizouNinzu)
            Else
                ' 設定区分の選択状態が解除される時に現在の設定区分のデータセットを更新する
                UpdateNinzuMensekiInfo(SeizouNinzu)
            End If

            ' 再描画制御
            shtBumonNinzuMenseki.Redraw = True
        End If
    End Sub

    ''' <summary>
    ''' 設定区分が選択された時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントの情報</param>
    ''' <remarks></remarks>
    Private Sub optSetteiKbn3_CheckedChenged(sender As Object, e As EventArgs) Handles optSetteiKbn3.CheckedChanged
        ' Same load-or-store pattern as optSetteiKbn1, for setting "3".
        If Me.isLoaded Then
            ' 再描画制御
            shtBumonNinzuMenseki.Redraw = False

            If optSetteiKbn3.Checked Then
                ' 設定区分選択時
                shtBumonNinzuMenseki.ColumnHeaders(2, HeaderRowIndex.SetteiKbn).Caption = HeaderTextMenseki
                LoadNinzuMensekiInfo(Menseki)
            Else
                ' 設定区分の選択状態が解除される時に現在の設定区分のデータセットを更新する
                UpdateNinzuMensekiInfo(Menseki)
            End If

            ' 再描画制御
            shtBumonNinzuMenseki.Redraw = True
        End If
    End Sub
#End Region

#Region "シートのイベント"
    ''' <summary>
    ''' シートがアクティブになった時に行複写の処理を可能にする処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントの情報</param>
    ''' <remarks></remarks>
    Private Sub shtBumonNinzuMenseki_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles shtBumonNinzuMenseki.Enter
        ' SF8 row copy is offered only while the sheet has focus and only when IsPastNoEdit is not
        ' set; Leave turns it off again.
        If Not IsPastNoEdit Then
            uclBaseFunction.SF8Enabled = True
            uclBaseFunction.SF8KeyText = "行複写"
        End If

    End Sub

    ''' <summary>
    ''' シートが非アクティブになった時に行複写の処理を不能にする処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントの情報</param>
    ''' <remarks></remarks>
    Private Sub shtBumonNinzuMenseki_Leave(ByVal sender As Object, e As EventArgs) Handles shtBumonNinzuMenseki.Leave
        uclBaseFunction.SF8Enabled = False
        uclBaseFunction.SF8KeyText = String.Empty
    End Sub

    ''' <summary>
    ''' シートの値が変更された時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントの情報</param>
    ''' <remarks></remarks>
    Private Sub shtBumonNinzuMenseki_ValueChanged(sender As Object, e As GrapeCity.Win.ElTabelle.ValueChangedEventArgs) Handles shtBumonNinzuMenseki.ValueChanged
        ' Auto fill: when optAutoTenkiKbn1 is checked, a value entered in a month is copied to the
        ' later enabled months of the same row. It is skipped while clear, row copy or
        ' LoadNinzuMensekiInfo is writing. The copy itself sets isRowCopyRunning, so its own
        ' writes do not start further copies.
        If Not Me.isClearRunning AndAlso Not Me.isRowCopyRunning AndAlso Me.isLoaded AndAlso optAutoTenkiKbn1.Checked Then
            CellValueCopyToLastMonth(e.Range.Position.Column, e.Range.Position.Row)
        End If

        '配賦計算設定有月をセット
        If Me.isLoaded Then
            ' Only month columns 2 to 14 are tracked. This block checks isLoaded alone, so writes
            ' made by clear, row copy and auto fill can be tracked as well.
            If e.Range.Position.Column >= ColumnIndex.FirstMonth AndAlso e.Range.Position.Column <= ColumnIndex.LastMonth Then

                ' Keeps the smallest month number edited since the last save, with -1 meaning none
                ' yet; the month number is column - 1, matching Tsuki1 to Tsuki13. Example:
                ' editing column 6 gives 5, a later edit in column 3 lowers it to 2, and a further
                ' edit in column 9 leaves it at 2.
                If haifuKeisanSetTsukisu = -1 OrElse (e.Range.Position.Column - 1) < haifuKeisanSetTsukisu Then
                    haifuKeisanSetTsukisu = e.Range.Position.Column - 1
                End If

                ' A change in column 14, the closing month, sets isUpdateKessan, which
                ' UpdateDataBase turns into the two Yokuki flags.
                If e.Range.Position.Column = ColumnIndex.LastMonth Then
                    '決算が更新された場合は、配賦計算設定決算月フラグを1とする
                    isUpdateKessan = True
                End If
            End If
        End If
    End Sub
#End Region

#Region "ボタン押下時処理"
    ''' <summary>
    ''' 確認ボタンを押下時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントの情報</param>
    ''' <remarks></remarks>
    Private Sub btnBaseAffirmation_Click(sender As Object, e As EventArgs) Handles btnBaseAffirmation.Click
        Try
            ' このフォームを閉じる
            CloseMe()
        Catch ex As Exception
            ' 予期しないエラーが発生した場合
            ShowErrorMessage("確認ボタン押下処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "SPREADコントールのイベント"
    ''' <summary>
    ''' F9が押された時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F9KeyDown() Handles uclBaseFunction.F9KeyDown
        Try
            ' The key is acted on only while F9 is enabled; otherwise nothing is saved and no
            ' dialog opens.
            If Not uclBaseFunction.F9Enabled Then
                Return
            End If

            '部門別人数・面積登録・訂正の情報をDBにUPDATE
            UpdateDataBase()

            ' Runs after the save above, so the trackers are already reset and the dataset changes
            ' accepted when the output dialog opens. Using disposes the dialog once it closes.
            Using frm As New frmZaiBmNinzuMensekiOutput
                FormController.Instance.ShowDialog(frm, Me)
            End Using

        Catch ex As Exception
            ' A failure in the save also lands here, so the dialog is not shown when saving fails.
            ShowErrorMessage("出力指示画面呼出処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F10が押された時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            ' F10 only moves focus to the confirm button; it neither closes nor saves.
            btnBaseAffirmation.Focus()
        Catch ex As Exception
            ShowErrorMessage("部門別人数・面積登録・訂正画面のF10押下処理で失敗しました。", ex)
        End Try
    End Sub
    ''' <summary>
    ''' F12が押された時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            'このフォームを閉じる
            CloseMe()
        Catch ex As Exception
            ShowErrorMessage("F12押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF6が押された時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try
            '現在画面に表示されている表の最終行の表示されていないデータまで前進
            shtBumonNinzuMenseki.Controller.PageScroll(True)

        Catch ex As Exception
            ShowErrorMessage("SF6押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF7が押された時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try
            '現在画面に表示されているデータの一番前のデータまで後退
            shtBumonNinzuMenseki.Controller.PageScroll(False)
        Catch ex As Exception
            ShowErrorMessage("SF7押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF8が押された時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF8KeyDown() Handles uclBaseFunction.SF8KeyDown
        ' Copies the thirteen month values from the row above into the active row, one cell at a
        ' time. On row 0, which has no row above, nothing is copied, but Redraw is still restored
        ' and the sheet refreshed.
        Try
            shtBumonNinzuMenseki.Redraw = False

            ' アクティブセルの行を取得
            Dim currentRow As Integer = shtBumonNinzuMenseki.ActivePosition.Row
            ' 1行目が選択されていない場合 =  EnterMoveDirectionプロパティによってコードを変化させるのでDirectionのコードを参照
            If currentRow > 0 Then
                ' フラグをON
                isRowCopyRunning = True
                ' Example: with the cursor on row 4, row 3's months are copied in, including
                ' months in disabled columns, because no Enabled check is made here.
                Dim baseRow As Integer = currentRow - 1
                ' 既存のスプレッドの行コピーの動作とは不整合がある為 - 今あるコピーメソッドは1列ずつコピーできない & 最後まで処理が終わらずにエラーのメッセージが出てしまう為
                For column As Integer = ColumnIndex.FirstMonth To ColumnIndex.LastMonth
                    ' Writes happen with isRowCopyRunning set, so ValueChanged does not auto-fill
                    ' later months, though its month tracking still checks only isLoaded.
                    shtBumonNinzuMenseki(column, currentRow).Value = shtBumonNinzuMenseki(column, baseRow).Value
                Next

                ' 現在位置から次の入力位置へ移動
                shtBumonNinzuMenseki.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.Enter)
                ' フラグをOFF
                isRowCopyRunning = False
            End If
            shtBumonNinzuMenseki.Redraw = True
            'リフレッシュ
            shtBumonNinzuMenseki.Refresh()
        Catch ex As Exception
            ShowErrorMessage("SF8押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF9が押された時の処理
    ''' </summary>
    Private Sub uclBaseFunction_SF9KeyDown() Handles uclBaseFunction.SF9KeyDown
        ' Clear touches only the sheet, that is the currently selected setting. That setting's
        ' dataset rows receive the zeros when UpdateNinzuMensekiInfo runs at the next setting
        ' switch or save, and the other two settings are untouched.
        Try
            ' 「面積をクリアしますか？」と表示
            Dim answer As DialogResult = ShowMessage(UserContext, "Zai_Con_Clear")
            If System.Windows.Forms.DialogResult.Yes.Equals(answer) Then
                '再描画制御
                shtBumonNinzuMenseki.Redraw = False
                ' フラグをON
                isClearRunning = True
                ' シートの値を 0 にセット
                For row As Integer = 0 To shtBumonNinzuMenseki.Rows.Count - 1
                    For column As Integer = ColumnIndex.FirstMonth To ColumnIndex.LastMonth
                        ' Every month cell, including disabled months, is set to DefaultCellValue.
                        ' isClearRunning stops auto fill, but the tracking in ValueChanged checks
                        ' only isLoaded, so these writes can mark month 1 as edited and the
                        ' closing month as changed.
                        shtBumonNinzuMenseki(column, row).Value = DefaultCellValue
                    Next
                Next

                ' フォーカスを先頭に動かす
                shtBumonNinzuMenseki.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.EndEdit)
                ' 月を操作できるようになるまで繰り返す
                For column As Integer = ColumnIndex.FirstMonth To ColumnIndex.LastMonth
                    ' Moves the cursor to the first enabled month of row 0; if no month is
                    ' enabled, the cursor stays where EndEdit left it.
                    If shtBumonNinzuMenseki(column, 0).Enabled Then
                        ' 最初に操作できる月にカーソルを移動
                        Me.shtBumonNinzuMenseki.ActivePosition = New Position(column, 0)
                        Exit For
                    End If
                Next

                ' フラグをOFF
                isClearRunning = False
                '再描画制御
                shtBumonNinzuMenseki.Redraw = True
                'リフレッシュ
                shtBumonNinzuMenseki.Refresh()
            End If
        Catch ex As Exception
            ShowErrorMessage("SF9押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF12が押された時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            'メニュー画面以外すべてのフォームを消去
            FormController.Instance.AllClose()
        Catch ex As Exception
            ShowErrorMessage("SF12押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "クリックされた列+1の一年後～1月までの全てのセルに指定された行・列の値設定"
    ''' <summary>
    ''' クリックされた列+1の一年後～1月までの全てのセルに指定された行・列の値を設定する処理
    ''' </summary>
    ''' <param name="clickedColumnIndex">開始列インデックス</param>
    ''' <param name="rowIndex">開始行インデックス</param>
    ''' <remarks></remarks>
    Private Sub CellValueCopyToLastMonth(ByVal clickedColumnIndex As Integer, ByVal rowIndex As Integer)

        ' クリックされた値を取得
        Dim clickedValue As Object = shtBumonNinzuMenseki(clickedColumnIndex, rowIndex).Value

        ' フラグをON
        isRowCopyRunning = True
        ' シートの再描画の一時停止
        shtBumonNinzuMenseki.Redraw = False

        ' クリックされた値を12月までコピー
        For column As Integer = clickedColumnIndex + 1 To ColumnIndex.LastMonth
            ' 入力可能な場合、スプレッドに値を設定
            If shtBumonNinzuMenseki.Columns(column).Enabled Then
                ' Copies to each later month column up to 14 that is enabled, skipping disabled
                ' months. Example: a value typed in column 4 (Tsuki3) of row 2 goes to columns 5
                ' to 14 of row 2, except any column whose month had YukoKbn False.
                shtBumonNinzuMenseki(column, rowIndex).Value = clickedValue
            End If
        Next
        ' シートの再描画を許可
        shtBumonNinzuMenseki.Redraw = True
        ' フラグをOFF
        isRowCopyRunning = False
    End Sub

#End Region

#Region "データベース読込"
    ''' <summary>
    ''' データベースからデータを読込む処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetResultData()
        ' There is no Catch here, so a failure in GetData or in row creation reaches Load's
        ' handler; the gateway reference is dropped either way.
        Dim ninzuMensekiLogic As ServiceGateway.ZaiBmNinzuMensekiInputBusinessLogicGW
        Try
            ninzuMensekiLogic = New ServiceGateway.ZaiBmNinzuMensekiInputBusinessLogicGW
            ' ResultData carries the department list, the per-department monthly rows for each
            ' setting, and the basic-info table whose row 0 UpdateDataBase adjusts.
            ResultData = ninzuMensekiLogic.GetData(UserContext)

            '部門別人数・面積TBLにデータが存在しない部門については作成する
            CreateNinzuMensekiDataAllBumon()

        Finally
            ninzuMensekiLogic = Nothing
        End Try
    End Sub
#End Region

#Region "シートから指定区分のデータセットを更新"
    ''' <summary>
    ''' シートに格納されている値を指定した区分のデータセットに移す処理を行う
    ''' </summary>
    ''' <param name="setteiKbn">設定区分</param>
    ''' <remarks></remarks>
    Private Sub UpdateNinzuMensekiInfo(ByVal setteiKbn As String)
        ' シートに格納されている値を設定区分に対応したデータセットに移す
        For rowIndex As Integer = 0 To shtBumonNinzuMenseki.Rows.Count - 1
            ' シートの行indexに相当する部門を取得
            Dim bumonInfo As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow _
                = ResultData.BumonInfo.M_CmmZaiKomonsakiBumonInfo.Select( _
                    String.Format("BumonCode = '{0}'", NullReplace.NStr(shtBumonNinzuMenseki(ColumnIndex.BumonCode, rowIndex).Value)))(0)

            ' Relies on CreateNinzuMensekiDataAllBumon having made a row for every department and
            ' setting. The department is recovered from the code text in column 0, and its
            ' JimushoID, NaibuID and BumonNaibuID plus the setting form the lookup key.
            Dim row As ZaiBumonNinzuMensekiData.M_ZaiBumonNinzuMensekiRow = ResultData.BumonNinzuMensekiInfo.M_ZaiBumonNinzuMenseki.FindByJimushoIDNaibuIDBumonNaibuIDSetteiKbn( _
                bumonInfo.JimushoID, bumonInfo.NaibuID, bumonInfo.BumonNaibuID, setteiKbn)

            ' スプレッドに入力されている値をコピー
            For column As Integer = 0 To 12
                ' Loop index 0 to 12 maps to sheet column index + 2 and field Tsuki(index + 1).
                ' Index 0 reads sheet column 2 into Tsuki1, and index 12 reads sheet column 14
                ' into Tsuki13.
                row.Item(String.Format("Tsuki{0}", (column + 1))) = shtBumonNinzuMenseki.Controller.GetDBValue(New Position(column + ColumnIndex.FirstMonth, rowIndex))
            Next
        Next
    End Sub
#End Region

#Region "データセットから指定区分のシートを更新"
    ''' <summary>
    ''' データベースから読込んだデータをシートに移す処理を行う
    ''' </summary>
    ''' <param name="setteiKbn">設定区分</param>
    ''' <remarks></remarks>
    Private Sub LoadNinzuMensekiInfo(ByVal setteiKbn As String)
        ' 表示用の読込を一時停止
        isLoaded = False

        ' データセットに格納されている値をシートに設定
        For rowIndex As Integer = 0 To shtBumonNinzuMenseki.Rows.Count - 1
            ' シートの行indexに相当する部門を取得
            Dim bumonInfo As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow _
                = ResultData.BumonInfo.M_CmmZaiKomonsakiBumonInfo.Select( _
                    String.Format("BumonCode = '{0}'", NullReplace.NStr(shtBumonNinzuMenseki(ColumnIndex.BumonCode, rowIndex).Value)))(0)

            ' Uses the same department-to-row lookup as UpdateNinzuMensekiInfo. isLoaded is
            ' cleared around the writes so ValueChanged ignores them. It is set True on return,
            ' even when called from Load before Load's own final assignment.
            Dim row As ZaiBumonNinzuMensekiData.M_ZaiBumonNinzuMensekiRow = ResultData.BumonNinzuMensekiInfo.M_ZaiBumonNinzuMenseki.FindByJimushoIDNaibuIDBumonNaibuIDSetteiKbn( _
                bumonInfo.JimushoID, bumonInfo.NaibuID, bumonInfo.BumonNaibuID, setteiKbn)

            ' スプレッドに値を設定
            For column As Integer = ColumnIndex.FirstMonth To ColumnIndex.LastMonth
                ' Reverse of the mapping in UpdateNinzuMensekiInfo: sheet column c reads Tsuki(c -
                ' 1), so column 2 shows Tsuki1 and column 14 shows Tsuki13.
                shtBumonNinzuMenseki.Controller.SetDBValue(New Position(column, rowIndex), row.Item(String.Format("Tsuki{0}", column - 1)))
            Next
        Next

        ' 表示用の読込を再開
        isLoaded = True
    End Sub
#End Region

#Region "データベース更新"
    ''' <summary>
    ''' DBを更新する処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub UpdateDataBase()
        ' 設定区分
        Dim setteiKbn As String
        ' Finds which setting the sheet currently shows from the checked option, so that setting's
        ' rows receive the sheet values. The other two settings were already stored when the user
        ' switched away from them.
        Select Case True
            Case optSetteiKbn1.Checked
                setteiKbn = EigyoNinzu
            Case optSetteiKbn2.Checked
                setteiKbn = SeizouNinzu
            Case optSetteiKbn3.Checked
                setteiKbn = Menseki
        End Select

        'シートの入力を確定する
        shtBumonNinzuMenseki.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.EndEdit)

        '現在表示されている区分の内容をデータセットに反映
        UpdateNinzuMensekiInfo(setteiKbn)

        '配賦計算月有更新
        If haifuKeisanSetTsukisu <> -1 Then
            ' The allocation month fields treat 0 as unset. Each takes the tracked month when it
            ' is unset or when the tracked month is earlier, so the stored value only ever moves
            ' earlier. Example: stored 5 with tracked 3 becomes 3, stored 0 with tracked 7 becomes
            ' 7, and stored 2 with tracked 7 stays 2.
            If ResultData.BasicInfoData.M_ZaiBasicInfo(0).HaifuKeisanTokiKbn = 0 OrElse haifuKeisanSetTsukisu < ResultData.BasicInfoData.M_ZaiBasicInfo(0).HaifuKeisanTokiKbn Then
                ResultData.BasicInfoData.M_ZaiBasicInfo(0).HaifuKeisanTokiKbn = haifuKeisanSetTsukisu
            End If
            ' The KessanNashi field follows the same rule on its own, so it can end up different
            ' from HaifuKeisanTokiKbn if the two held different values before.
            If ResultData.BasicInfoData.M_ZaiBasicInfo(0).HaifuKeisanTokiKessanNashiKbn = 0 OrElse haifuKeisanSetTsukisu < ResultData.BasicInfoData.M_ZaiBasicInfo(0).HaifuKeisanTokiKessanNashiKbn Then
                ResultData.BasicInfoData.M_ZaiBasicInfo(0).HaifuKeisanTokiKessanNashiKbn = haifuKeisanSetTsukisu
            End If

            ' Set when the closing-month column has been edited since the last save; both Yokuki
            ' flags become 1, and nothing here sets them back.
            If isUpdateKessan Then
                ResultData.BasicInfoData.M_ZaiBasicInfo(0).HaifuKeisanYokukiKbn = 1
                ResultData.BasicInfoData.M_ZaiBasicInfo(0).HaifuKeisanYokukiKessanNashiKbn = 1
            End If
        End If

        ' データベースへの保存
        Dim ninzuMensekiLogic As New ServiceGateway.ZaiBmNinzuMensekiInputBusinessLogicGW
        ' Sends the whole result dataset, including the basic-info row, in one call. An exception
        ' here propagates to the caller, leaving the trackers unreset and the monthly rows
        ' unaccepted.
        ninzuMensekiLogic.SetData(Me.UserContext, ResultData)
        'DBと同じにする
        ResultData.BumonNinzuMensekiInfo.AcceptChanges()

        ' The trackers are reset only after a successful save, so the next save reflects only
        ' edits made after this one.
        haifuKeisanSetTsukisu = -1
        isUpdateKessan = False
    End Sub
#End Region

#Region "部門別人数・面積TBLの設定区分ごとのデータセットへ全部門分の行を作成する"
    ''' <summary>
    ''' 部門別人数・面積TBLの設定区分ごとのデータセットへ全部門分の行を作成する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CreateNinzuMensekiDataAllBumon()
        ' Runs right after GetData so every department has a row for each of the three settings
        ' before any sheet lookup; rows that already exist are left as they are.
        For Each row As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow In ResultData.BumonInfo.M_CmmZaiKomonsakiBumonInfo
            ' 設定区分毎に作る
            CreateNinzuMensekiData(EigyoNinzu, row)
            CreateNinzuMensekiData(SeizouNinzu, row)
            CreateNinzuMensekiData(Menseki, row)
        Next
    End Sub

    ''' <summary>
    ''' 部門別人数・面積TBLの設定区分ごとのデータセットへ指定部門、指定設定区分のデータを作成する
    ''' </summary>
    ''' <param name="setteiKbn">設定区分</param>
    ''' <param name="bumonRow">対象部門</param>
    ''' <remarks></remarks>
    Private Sub CreateNinzuMensekiData(ByVal setteiKbn As String, ByVal bumonRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow)

        ' 部門、設定区分に対応するデータが存在するか確認
        Dim row As ZaiBumonNinzuMensekiData.M_ZaiBumonNinzuMensekiRow
        ' Looks up the row by the department's JimushoID, NaibuID and BumonNaibuID together with
        ' the setting. A new row is filled from NJimushoID, NNaibuID and NBumonNaibuID instead,
        ' and gets 0 in Tsuki1 to Tsuki13.
        row = ResultData.BumonNinzuMensekiInfo.M_ZaiBumonNinzuMenseki.FindByJimushoIDNaibuIDBumonNaibuIDSetteiKbn(bumonRow.JimushoID, bumonRow.NaibuID, bumonRow.BumonNaibuID, setteiKbn)
        ' データが存在しない場合
        If row Is Nothing Then
            ' データを作成しデータセットへ追加
            row = ResultData.BumonNinzuMensekiInfo.M_ZaiBumonNinzuMenseki.NewM_ZaiBumonNinzuMensekiRow()
            row.NJimushoID = bumonRow.NJimushoID
            row.NNaibuID = bumonRow.NNaibuID
            row.NBumonNaibuID = bumonRow.NBumonNaibuID
            row.SetteiKbn = setteiKbn
            For column As Integer = 0 To 12
                row.Item(String.Format("Tsuki{0}", column + 1)) = 0D
            Next
            ' Added rows stay in the dataset as new rows until SetData and AcceptChanges run at
            ' the first save.
            ResultData.BumonNinzuMensekiInfo.M_ZaiBumonNinzuMenseki.AddM_ZaiBumonNinzuMensekiRow(row)
        End If
    End Sub
#End Region

#Region "特殊キーの処理"
    ''' <summary>
    ''' 特殊キーが押下された場合の処理
    ''' </summary>
    ''' <param name="keyData">押下されたキー</param>
    ''' <returns>キーをコントロールが処理した場合は true、それ以外の場合は false</returns>
    ''' <remarks>
    ''' ３点リーダがクリックされるとKeys.LButton + Keys.MButton + Keys.Back + Keys.Shiftが処理される。
    ''' Shift+Tabで逆順移動時にKeys.LButton + Keys.Back + Keys.Shiftが処理される。
    ''' </remarks>
    Protected Overrides Function ProcessDialogKey(keyData As System.Windows.Forms.Keys) As Boolean
        ' Routes focus among the confirm button, the cursor-direction options and the sheet, and
        ' passes unmatched keys to the base handling. Returning True marks the key as consumed, so
        ' the default focus move does not also happen.
        Try
            'Shift+Tabの逆順移動時
            If Me.ActiveControl.Name.Equals(btnBaseAffirmation.Name) Then

                ' Shift+Tab from the confirm button goes to the last row's last enabled month when
                ' the sheet is enabled and has rows; otherwise it goes to whichever
                ' cursor-direction option is checked.
                If (Keys.LButton Or Keys.Shift Or Keys.Back).Equals(keyData) _
                    OrElse (Keys.LButton Or Keys.MButton Or Keys.Shift Or Keys.Back).Equals(keyData) Then

                    If shtBumonNinzuMenseki.Enabled AndAlso 0 < shtBumonNinzuMenseki.MaxRows Then
                        Dim rowIndex As Integer = shtBumonNinzuMenseki.MaxRows - 1
                        Dim colIndex As Integer
                        ' 入力可能な月を検索
                        For colIndex = ColumnIndex.LastMonth To ColumnIndex.FirstMonth Step -1
                            ' 入力可能な場合、コントロールにフォーカスを設定し、カーソルを動かす
                            If shtBumonNinzuMenseki.Columns(colIndex).Enabled Then
                                ' Searches from column 14 back to column 2. If no column is
                                ' enabled, the active position is unchanged, but focus still moves
                                ' to the sheet.
                                shtBumonNinzuMenseki.ActivePosition = New Position(colIndex, rowIndex)
                                Exit For
                            End If
                        Next
                        shtBumonNinzuMenseki.Focus()
                        Return True
                    Else
                        '営業人数・製造人数・面積が入力不能の場合

                        If optCursorIdoSettei0.Checked = True Then
                            '横移動が選択されているとき
                            optCursorIdoSettei0.Focus()
                        Else
                            '縦移動が選択されているとき
                            optCursorIdoSettei1.Focus()
                        End If
                        Return True
                    End If

                ElseIf Keys.Tab.Equals(keyData) Then

                    ' Plain Tab from the confirm button goes to the checked setting option; the
                    ' final Else covers every case where neither option 1 nor option 2 is checked.
                    If optSetteiKbn1.Checked Then
                        '営業人数が選択されているとき
                        optSetteiKbn1.Focus()
                    ElseIf optSetteiKbn2.Checked Then
                        '製造人数が選択されているとき
                        optSetteiKbn2.Focus()
                    Else
                        '面積が選択されているとき
                        optSetteiKbn3.Focus()
                    End If
                    Return True

                Else
                    '特別な操作が発生していないとき
                    Return MyBase.ProcessDialogKey(keyData)
                End If

            ElseIf Me.ActiveControl.Name.Equals(optCursorIdoSettei0.Name) _
                OrElse Me.ActiveControl.Name.Equals(optCursorIdoSettei1.Name) Then
                'Tabの順移動でカーソル移動設定-横移動を選択中、またはカーソル移動設定-縦移動を選択中の時
                If Keys.Tab.Equals(keyData) OrElse Keys.Return.Equals(keyData) Then
                    ' Tab or Enter from either cursor-direction option goes to the first enabled
                    ' month of row 0, or to the confirm button when the sheet is disabled or has
                    ' no rows.
                    If shtBumonNinzuMenseki.Enabled AndAlso 0 < shtBumonNinzuMenseki.MaxRows Then
                        Dim colIndex As Integer
                        ' 入力可能な月を検索
                        For colIndex = ColumnIndex.FirstMonth To ColumnIndex.LastMonth
                            ' 入力可能な場合、コントロールにフォーカスを設定し、カーソルを動かす
                            If shtBumonNinzuMenseki.Columns(colIndex).Enabled Then
                                shtBumonNinzuMenseki.ActivePosition = New Position(colIndex, 0)
                                Exit For
                            End If
                        Next
                        shtBumonNinzuMenseki.Focus()
                        Return True
                    Else
                        '営業人数・製造人数・面積が入力不能の場合


                        btnBaseAffirmation.Focus()
                        Return True
                    End If

                Else
                    '特別な操作が発生していないとき
                    Return MyBase.ProcessDialogKey(keyData)
                End If
            Else
                '特別な操作が発生していないとき
                Return MyBase.ProcessDialogKey(keyData)
            End If
        Catch ex As Exception
            ' 予期しないエラーが発生した場合
            ShowErrorMessage("特殊キーが押下された時の処理でエラーが発生しました。", ex)
            ' After an error message is shown, the key is reported as not handled.
            Return False
        End Try

    End Function
#End Region

#Region "シートのマウスホイールのスクロール処理"
    ''' <summary>
    ''' マウスホイールのスクロール方向に一行スクロールする処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントの情報</param>
    ''' <remarks></remarks>
    Private Sub shtBumonNinzuMenseki_MouseWheel(sender As Object, e As MouseEventArgs) Handles shtBumonNinzuMenseki.MouseWheel
        Try
            ' Each wheel event moves the top visible row by exactly one, whatever the size of
            ' Delta, and does nothing on an empty sheet.
            If shtBumonNinzuMenseki.MaxRows > 0 Then
                If e.Delta < 0 Then
                    '手前側に回転した（スクロールダウン）場合

                    '最終行へのスクロールの場合処理終了
                    If shtBumonNinzuMenseki.TopLeft.Row.Equals(shtBumonNinzuMenseki.MaxRows - 1) Then
                        ' Stops when the top row is already the last row. Example: with 10
                        ' departments, a top row of 9 stays at 9, while a top row of 3 with Delta
                        ' -120 becomes 4.
                        Return
                    End If

                    shtBumonNinzuMenseki.TopLeft = New Position(shtBumonNinzuMenseki.TopLeft.Column, shtBumonNinzuMenseki.TopLeft.Row + 1)
                Else
                    '奥側に回転した（スクロールアップ）場合

                    '先頭行へのスクロールの場合処理終了
                    If shtBumonNinzuMenseki.TopLeft.Row.Equals(0) Then
                        ' Stops at row 0 when scrolling up; a positive or zero Delta counts as
                        ' upward.
                        Return
                    End If

                    shtBumonNinzuMenseki.TopLeft = New Position(shtBumonNinzuMenseki.TopLeft.Column, shtBumonNinzuMenseki.TopLeft.Row - 1)
                End If
            End If
        Catch ex As Exception
            ' 予期しないエラーが発生した場合
            ShowErrorMessage("マウスホイールのスクロール処理でエラーが発生しました", ex)
        End Try
    End Sub
#End Region

End Class
