' Shows the journal entries for a chosen month range in a grid and lets the user narrow, reset,
' bulk-replace and page through them. On load the form takes an exclusion lock and asks for the
' month range in a dialog. It then fills searchJoken with default conditions, runs the search
' through a gateway into denpyoSearchKekka and binds only the visible slice of rows via
' ReBindShiwakeList. The scrollbar vsbShiwakeIchiran holds the index of the first visible result
' row, and every key, wheel, resize and scroll handler only moves that value or asks for a rebind.
' The row heights measured in Load and IsReBindEnable must be set before the first search, and
' FormOpend must run before scrolling triggers rebinds. Closing releases the lock and the server
' write permission that Load took.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

''' <summary>
''' 【 会計（財務） - 傳票データ入力 】
''' 仕 訳 一 覧 画 面
''' </summary>
Public Class frmZaiSpShiwakeList
    Inherits frmZaiFwFormBase

#Region "定数(列インデックス)定義"
    ''' <summary>列インデックス定数 : 伝票番号</summary>
    Private Const ColumnIndexDenpyoNumber As Integer = 0
    ''' <summary>列インデックス定数 : 月</summary>
    Private Const ColumnIndexMonth As Integer = 1
    ''' <summary>列インデックス定数 : 日</summary>
    Private Const ColumnIndexDay As Integer = 2
    ''' <summary>列インデックス定数 : 勘定科目(借方)</summary>
    Private Const ColumnIndexKariKamoku As Integer = 3
    ''' <summary>列インデックス定数 : 補助科目名・部門名(借方)</summary>
    Private Const ColumnIndexKariHyojiName As Integer = 4
    ''' <summary>列インデックス定数 : 入力区分名(借方)</summary>
    Private Const ColumnIndexKariInputKbnName As Integer = 5
    ''' <summary>列インデックス定数 : 勘定科目(貸方)</summary>
    Private Const ColumnIndexKashiKamoku As Integer = 6
    ''' <summary>列インデックス定数 : 補助科目名・部門名(貸方)</summary>
    Private Const ColumnIndexKashiHyojiName As Integer = 7
    ''' <summary>列インデックス定数 : 入力区分名(貸方)</summary>
    Private Const ColumnIndexKashiInputKbnName As Integer = 8
    ''' <summary>列インデックス定数 : 金額</summary>
    Private Const ColumnIndexKingaku As Integer = 9
    ''' <summary>列インデックス定数 : 摘要</summary>
    Private Const ColumnIndexTekiyo As Integer = 10
    ''' <summary>決算月 : 13</summary>
    Private Const KessanTsuki As Integer = 13
    ''' <summary>決算区分 : 本決算</summary>
    Private Const KessanKbnHonKessan As String = "2"

#End Region

#Region "メンバ変数の定義"
    ''' <summary>今回検索条件</summary>
    Private searchJoken As New ZaiFw2SearchJyokenData
    ''' <summary>仕訳検索結果</summary>
    Private denpyoSearchKekka As CZaiShiwakeSearchKekkaInfoData
    ''' <summary>期区分</summary>
    Private tsukiShiteiKiKbn As Integer
    ''' <summary>月指定開始月</summary>
    Private tsukiShiteiFromMonth As Integer
    ''' <summary>月指定終了月</summary>
    Private tsukiShiteiToMonth As Integer
    ''' <summary>仕訳検索指示画面と情報保持用クラスオブジェクト</summary>
    Private shiwakeSearchShijiHolder As ZaiSpShiwakeSearchShijiHolder = New ZaiSpShiwakeSearchShijiHolder
    ''' <summary>排他制御</summary>
    Private hasExclusion As Boolean = False
    ''' <summary>列ヘッダー高さ</summary>
    Private colHeadHeight As Integer
    ''' <summary>行高さ</summary>
    Private mRowHeight As Integer
    ''' <summary>明細シートのサイズが変化したフラグ</summary>
    Private m_mRowSheetSizeChanged As Boolean = True
    ''' <summary>仕訳一覧KeyDown済フラグ</summary>
    Private m_IsKeyDown As Boolean = False
    ''' <summary>仕訳一覧ReBind可能フラグ</summary>
    Private m_isReBindEnable As Boolean = False
    ''' <summary>VSPサーバに書込可能フラグ</summary>
    Private isLockWrite As Boolean = False
#End Region

#Region "初期設定"

    ''' <summary>
    ''' Only builds the designer controls; the lock, the month dialog and the first search all
    ''' happen later in the Load handler.
    ''' </summary>
    Public Sub New()

        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナを使用するために必要です。
        InitializeComponent()

    End Sub

#End Region

#Region "画面情報保持用クラス"

    ''' <summary>
    ''' Set only by the Down-key handler just before it scrolls one row. ReBindShiwakeList reads it
    ''' to move the active cell onto the last displayed row and then resets it, so the flag covers
    ''' exactly one rebind.
    ''' </summary>
    Private Property IsKeyDown() As Boolean
        Get
            Return (Me.m_IsKeyDown)
        End Get
        Set(ByVal Value As Boolean)
            Me.m_IsKeyDown = Value
        End Set
    End Property

    ''' <summary>
    ''' Stays False until the month dialog returns OK in Load. ReBindShiwakeList exits at once while
    ''' it is False, because denpyoSearchKekka is still Nothing then and resize or scroll events
    ''' would otherwise dereference it.
    ''' </summary>
    Private Property IsReBindEnable() As Boolean
        Get
            Return (Me.m_isReBindEnable)
        End Get
        Set(ByVal Value As Boolean)
            Me.m_isReBindEnable = Value
        End Set
    End Property

#End Region

#Region "画面起動時の処理"
    ''' <summary>
    ''' 画面起動時の処理
    ''' </summary>
    Private Sub frmZaiSpShiwakeList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The month dialog is shown from inside Load, so the grid is only filled after the user
        ' confirms a period. Cancelling closes the form before any search is run.
        Try
            '-------------------------------------------------------------
            '排他処理
            If Not Me.SetExclusion Then
                ' When the lock cannot be taken, hasExclusion stays False, so the Closing handler
                ' will not release a lock this form never held.
                Me.CloseMe()
                Exit Sub
            End If

            '-------------------------------------------------------------
            '排他された
            hasExclusion = True

            '-------------------------------------------------------------
            '基礎画面に行く
            Me.Visible = False
            ' The form is hidden while the modal dialog is up. The Using block disposes the dialog
            ' only after its KiKbn, FromTsuki and ToTsuki have been copied into fields that F5, F6
            ' and F7 reuse later.
            Using frm As New frmZaiSpTsukiShitei
                ' Any result other than OK, including closing the dialog, takes the Else branch
                ' and closes the form.
                If DialogResult.OK.Equals(FormController.Instance.ShowDialog(frm, Me, Nothing)) Then

                    'OKボタン押下
                    Me.Visible = True

                    ' isLockWrite is set only in multi-user mode, and the Closing handler uses it
                    ' to decide whether the server write permission must be cleared again.
                    If ZaiFwUIUtil.IsMultiUserEnable Then
                        'サーバ書込許可をする
                        isLockWrite = True
                    End If

                    '月指定期区分を保持
                    tsukiShiteiKiKbn = frm.KiKbn
                    '月指定開始月を保持
                    tsukiShiteiFromMonth = frm.FromTsuki
                    '月指定終了月を保持
                    tsukiShiteiToMonth = frm.ToTsuki

                    '今回検索条件を設定
                    SetValueSearchJoken(tsukiShiteiKiKbn, tsukiShiteiFromMonth, tsukiShiteiToMonth)

                    '初期表示時にシートをクリアさせないため、ReBindにより制御する
                    dgdShiwakeDenpyo.DataBindingMode = GrapeCity.Win.ElTabelle.DataBindingMode.IList
                    ' This must be set before SetDataDgdShiwakeDenpyo below, otherwise its
                    ' ReBindShiwakeList call would return without binding anything.
                    Me.IsReBindEnable = True

                    'スクロール時(SF6,SF7,SHIFT+↓,SHIFT+↑,マウスホイール)に表示できる行数を求める為の事前処理
                    '------------ start
                    For iLoop As Integer = 0 To dgdShiwakeDenpyo.Template.ColumnHeaders.MaxRows - 1
                        '列ヘッダー高さを計算する
                        colHeadHeight += dgdShiwakeDenpyo.Template.ColumnHeaders.GetRowHeight(iLoop)
                    Next
                    '------------ end

                    '------------ start
                    For iLoop As Integer = 0 To dgdShiwakeDenpyo.Template.RowHeaders.MaxRows - 1
                        '行高さを計算する
                        mRowHeight += Me.dgdShiwakeDenpyo.Template.RowHeaders(0, iLoop).Size.Height
                    Next
                    '------------ end

                    '仕訳伝票明細をセットする
                    SetDataDgdShiwakeDenpyo(searchJoken)

                Else
                    'キャンセルボタン押下
                    Me.CloseMe()
                End If
            End Using

        Catch ex As Exception
            ' The error is only reported and the form stays as it is. If the failure happens after
            ' the lock was taken, hasExclusion is already True, so closing still releases the
            ' lock.
            UIUtil.ShowErrorMessage("画面起動時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub
#End Region

#Region "画面終了時の処理"
    ''' <summary>
    ''' 画面終了時の処理
    ''' </summary>
    Private Sub frmZaiSpShiwakeList_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' The lock is released and the write permission is cleared independently, so one can run
        ' even when the other was never acquired.
        Try
            ' 排他された場合は書込可否を可にする
            If hasExclusion Then
                ' Runs only when SetExclusion succeeded in Load, so a form that closed itself
                ' because the lock was held elsewhere leaves the other holder's lock alone.
                ReleaseExclusion()
            End If

            '書込可否をはずす
            If isLockWrite Then
                ' An empty month list is sent to the same update the server uses for month
                ' selection, which clears this user's write selection.
                Dim gw As New ZaiFwCommonLogicGW
                '空の月リストを渡して書込をはずす
                gw.UpdateGetsujiSelecterData(UserContext, New List(Of Integer))
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了中に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "F5:仕訳検索実行"

    ''' <summary>
    ''' F5:仕訳検索実行
    ''' </summary>
    Private Sub uclBaseFunction_F5KeyDown() Handles uclBaseFunction.F5KeyDown
        ' The holder carries the month range and the current conditions to the search-instruction
        ' form. ResultValue is reset to False first, so ChildFormClosed only re-searches when that
        ' form explicitly reports a confirmed search.
        Try
            '月指定期区分
            shiwakeSearchShijiHolder.KiKbn = tsukiShiteiKiKbn
            '月指定開始月
            shiwakeSearchShijiHolder.FromTsuki = tsukiShiteiFromMonth
            '月指定終了月
            shiwakeSearchShijiHolder.ToTsuki = tsukiShiteiToMonth
            '戻り値は初期値にしておく
            shiwakeSearchShijiHolder.ResultValue = False
            '検索条件
            shiwakeSearchShijiHolder.SearchShiji = searchJoken
            '仕訳検索指示画面へ遷移
            FormController.Instance.OpenReplace(GetType(frmZaiSpShiwakeSearchShiji).Name, Me, shiwakeSearchShijiHolder)
        Catch ex As Exception
            ' A failure to open the search form leaves the current conditions and results
            ' untouched.
            UIUtil.ShowErrorMessage("F5:画面遷移時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "仕訳検索指示"
    ''' <summary>
    ''' 仕訳検索指示画面が閉じられた場合の処理
    ''' </summary>
    ''' <param name="childFormName">閉じた子画面名</param>
    Public Overrides Sub ChildFormClosed(ByVal childFormName As String)

        ' This override runs for any child form that closes, but it acts only on the holder's
        ' ResultValue. A cancelled search therefore leaves searchJoken and the grid unchanged.
        Try

            ' When True, the holder's SearchShiji becomes the current condition, so later F6, F7
            ' and rebinds work from the narrowed search.
            If Me.shiwakeSearchShijiHolder.ResultValue Then

                '結果情報を設定
                Me.searchJoken = Me.shiwakeSearchShijiHolder.SearchShiji

                '仕訳伝票明細をセットする
                SetDataDgdShiwakeDenpyo(Me.searchJoken)

            End If

        Catch ex As Exception
            ' If the search fails here, searchJoken may already hold the new conditions even
            ' though the grid still shows the earlier results.
            UIUtil.ShowErrorMessage("仕訳検索指示画面が閉じられた場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "F6:絞込解除"
    ''' <summary>
    ''' F6:絞込解除
    ''' 初期検索条件にて再検索をする
    ''' </summary>
    Private Sub uclBaseFunction_F6KeyDown() Handles uclBaseFunction.F6KeyDown
        ' Restores the default conditions for the month range chosen at load, discarding every
        ' narrowing made through F5, and searches again.
        Try
            ' The old results are dropped before the new search replaces them.
            denpyoSearchKekka = Nothing
            '今回検索条件を設定
            SetValueSearchJoken(tsukiShiteiKiKbn, tsukiShiteiFromMonth, tsukiShiteiToMonth)
            '仕訳検索を行う
            SetDataDgdShiwakeDenpyo(searchJoken)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F6:絞込解除時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "F7:一括置換実行"
    ''' <summary>
    ''' F7:一括置換実行
    ''' </summary>
    Private Sub uclBaseFunction_F7KeyDown() Handles uclBaseFunction.F7KeyDown
        ' The bulk-replace dialog gets the period from the current conditions and the full current
        ' result set, not just the visible rows. On OK the same conditions are searched again so
        ' the grid shows the replaced data.
        Try
            '仕訳一括置換画面へ遷移
            Using frm As New frmZaiSpIkkatsuChikan
                '月指定期区分
                frm.KiKbn = tsukiShiteiKiKbn
                '伝票日付年度（開始）
                frm.DenpyoDateYearFrom = searchJoken.DenpyoDateYearFrom
                '伝票日付月（開始）
                frm.DenpyoDateMonthFrom = searchJoken.DenpyoDateMonthFrom
                '伝票日付年度（終了）
                frm.DenpyoDateYearTo = searchJoken.DenpyoDateYearTo
                '伝票日付月（終了）
                frm.DenpyoDateMonthTo = searchJoken.DenpyoDateMonthTo
                '検索結果
                frm.ChikanInfo = Me.denpyoSearchKekka
                ' Only an OK result triggers the re-search; cancelling keeps the grid as it was.
                If DialogResult.OK.Equals(FormController.Instance.ShowDialog(frm, Me, Nothing)) Then
                    SetDataDgdShiwakeDenpyo(searchJoken)
                End If
            End Using
        Catch ex As Exception
            ' The dialog is disposed by the Using block even when an exception is reported here.
            UIUtil.ShowErrorMessage("F7:画面遷移時に時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "F12:終了実行"
    ''' <summary>
    ''' F12:終了実行
    ''' </summary>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        ' Close raises the Closing handler, which releases the lock and the write permission.
        Try
            '仕訳一覧画を閉じる
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "SF6:明細前進"
    ''' <summary>
    ''' SF6:明細前進
    ''' </summary>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown

        ' One page forward keeps one row of overlap: the new first row is the old last visible
        ' row. For example, with Value 5 and 10 visible rows the target is 14, and it is clamped
        ' to Maximum when it would pass the end.
        Try
            'CurrentScrollValue = 現在選択スクロールバーの値
            Dim CurrentScrollValue As Integer
            'CurrentScrollValue = 現在選択スクロールバーの値 +(DispRowCount - 1)  
            CurrentScrollValue = vsbShiwakeIchiran.Value + (GetDispRowCount() - 1)

            '明細前進しているとき
            If CurrentScrollValue <= vsbShiwakeIchiran.Maximum Then
                'CurrentScrollValue < = スクロールバーの最大値の場合は、CurrentScrollValueをスクロールバーの値とする
                vsbShiwakeIchiran.Value = CurrentScrollValue
            Else
                'CurrentScrollValue > スクロールバーの最大値の場合、スクロールバーの値を最大値とする
                vsbShiwakeIchiran.Value = vsbShiwakeIchiran.Maximum
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF6:明細前進実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "SF7:明細後退"
    ''' <summary>
    ''' SF7:明細後退
    ''' </summary>
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        ' One page back moves by the visible row count minus one and clamps at 0. For example,
        ' with 10 visible rows, Value 12 becomes 3 and Value 5 becomes 0.
        Try
            'CurrentScrollValue = 現在選択スクロールバーの値
            Dim CurrentScrollValue As Integer
            'CurrentScrollValue = 現在選択スクロールバーの値 -(DispRowCount - 1)  
            CurrentScrollValue = vsbShiwakeIchiran.Value - (GetDispRowCount() - 1)

            '明細後退しているとき
            If 0 < CurrentScrollValue Then
                ' A target of exactly 0 falls to the Else branch, which also sets 0, so the result
                ' is the same either way.
                vsbShiwakeIchiran.Value = CurrentScrollValue
            Else
                'CurrentScrollValue =< 0 の場合、スクロールバーの値を最小値0とする
                vsbShiwakeIchiran.Value = 0
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF7:明細後退実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "SF12:全終了実行"

    ''' <summary>
    ''' Closes every form through FormController instead of only this one.
    ''' </summary>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            '全てのフォームを閉じる（即時閉じる）
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "画面のリサイズ"
    ''' <summary>
    ''' Any change in form size changes how many rows fit, so the visible slice and the scrollbar
    ''' Maximum are recomputed.
    ''' </summary>
    Private Sub frmZaiSpShiwakeList_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.SizeChanged
        Try
            ' No rebind is attempted while the form is being torn down.
            If Me.Disposing Then
                Exit Sub
            End If
            ' With Redraw False, any ValueChanged raised while ReBindShiwakeList adjusts the
            ' scrollbar Maximum returns early instead of starting a nested rebind.
            dgdShiwakeDenpyo.Redraw = False

            ' Does nothing until Load has set IsReBindEnable, so resizes during construction are
            ' harmless.
            ReBindShiwakeList()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面のサイズが変更された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            ' Restores drawing even when the rebind exits early because IsReBindEnable is still
            ' False, or when it throws.
            dgdShiwakeDenpyo.Redraw = True
        End Try
    End Sub
#End Region

#Region "画面のKeyDownイベント （Page Up、Page Down）"
    ''' <summary>
    ''' Paging keys reuse the SF6/SF7 arithmetic. Up and Down are taken over only at the top or
    ''' bottom edge of the displayed rows so the list scrolls by one row; anywhere else they are
    ''' left to the grid.
    ''' </summary>
    Private Sub frmZaiMsShiwakeListZaimu2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Dim CurrentScrollValuePrior As Integer
        Dim CurrentScrollValueNext As Integer
        Dim CurrentScrollValueDown As Integer
        Dim CurrentScrollValueUp As Integer

        Try
            ' Setting e.Handled in a branch stops the key from also being processed by the grid,
            ' so a single press does not move both the list and the cursor.
            Select Case e.KeyCode

                ' Same result as SF7: back by the visible row count minus one, never below 0.
                Case Keys.PageUp
                    ' PageUpの場合 仕訳伝票を1ページ前に送る
                    CurrentScrollValuePrior = vsbShiwakeIchiran.Value - (GetDispRowCount() - 1)
                    If 0 < CurrentScrollValuePrior Then
                        vsbShiwakeIchiran.Value = CurrentScrollValuePrior
                    Else
                        vsbShiwakeIchiran.Value = 0
                    End If
                    e.Handled = True

                ' Same result as SF6: forward by the visible row count minus one, never past
                ' Maximum.
                Case Keys.PageDown
                    ' PageDownの場合 仕訳伝票を1ページ先に送る
                    CurrentScrollValueNext = vsbShiwakeIchiran.Value + (GetDispRowCount() - 1)
                    If CurrentScrollValueNext <= vsbShiwakeIchiran.Maximum Then
                        vsbShiwakeIchiran.Value = CurrentScrollValueNext
                    Else
                        vsbShiwakeIchiran.Value = vsbShiwakeIchiran.Maximum
                    End If
                    e.Handled = True
                ' Acts only when the active cell is on the last displayed record row; otherwise
                ' Return lets the grid move the cursor down normally.
                Case Keys.Down
                    If dgdShiwakeDenpyo.ActivePosition.MRow = dgdShiwakeDenpyo.MaxMRows - 1 Then
                    Else
                        Return
                    End If
                    ' 一番下の行で↓キー
                    CurrentScrollValueDown = vsbShiwakeIchiran.Value + 1
                    ' IsKeyDown is raised only when there is really a further row to scroll to, so
                    ' the following rebind puts the cursor on the newly shown bottom row.
                    If CurrentScrollValueDown <= vsbShiwakeIchiran.Maximum Then
                        ' 一番下の行で↓キー押下．まだ，下にコントロールがある場合，次の行を自動的に選択
                        Me.IsKeyDown = True
                        vsbShiwakeIchiran.Value = CurrentScrollValueDown
                    Else
                        vsbShiwakeIchiran.Value = vsbShiwakeIchiran.Maximum
                    End If
                    e.Handled = True

                ' Acts only on the first displayed record row. It scrolls one row back and never
                ' goes below 0; the active cell position is not changed.
                Case Keys.Up
                    If dgdShiwakeDenpyo.ActivePosition.MRow = 0 Then
                    Else
                        Return
                    End If
                    ' 一番上の行で↑キー
                    CurrentScrollValueUp = vsbShiwakeIchiran.Value - 1
                    If 0 < CurrentScrollValueUp Then
                        vsbShiwakeIchiran.Value = CurrentScrollValueUp
                    Else
                        vsbShiwakeIchiran.Value = 0
                    End If
                    e.Handled = True

                Case Keys.End

                Case Keys.Home

                Case Keys.Left

                Case Keys.Right

            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面でキーを押下した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "マウスのセンタボタン"
    ''' <summary>
    ''' マウスのセンタボタン
    ''' </summary>
    Private Sub dgdShiwakeDenpyo_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgdShiwakeDenpyo.MouseWheel
        ' Each wheel event moves exactly one row whatever the size of Delta. A negative Delta
        ' scrolls down, and zero or positive scrolls up.
        Try
            ' The new value is clamped to 0 and Maximum in both directions before it is assigned.
            Dim CurrentScrollValue As Integer
            ' マウスのセンタボタン下の場合
            If e.Delta < 0 Then
                ' 1行だけスクロールダウン
                CurrentScrollValue = vsbShiwakeIchiran.Value + 1
                If CurrentScrollValue <= vsbShiwakeIchiran.Maximum Then
                    vsbShiwakeIchiran.Value = CurrentScrollValue
                Else
                    vsbShiwakeIchiran.Value = vsbShiwakeIchiran.Maximum
                End If
            Else
                ' 1行だけスクロールアップ
                CurrentScrollValue = vsbShiwakeIchiran.Value - 1
                If 0 < CurrentScrollValue Then
                    vsbShiwakeIchiran.Value = CurrentScrollValue
                Else
                    vsbShiwakeIchiran.Value = 0
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("マウスホイールのスクロール処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "仕訳伝票一覧スクロールバーのValueChanged"
    ''' <summary>
    ''' 仕訳伝票一覧スクロールバーのValueChanged
    ''' </summary>
    Private Sub vsbShiwakeIchiran_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vsbShiwakeIchiran.ValueChanged
        ' The earlier Redraw state is saved so the Finally block restores drawing only if this
        ' call turned it off.
        Dim wasRedraw As Boolean = dgdShiwakeDenpyo.Redraw
        Try
            '画面初回起動時の場合，return
            If m_mRowSheetSizeChanged Then
                Exit Sub
            End If
            ' Redraw False means a rebind or resize is already running and is changing the
            ' scrollbar itself, so rebinding again here would nest.
            If Not dgdShiwakeDenpyo.Redraw Then
                Exit Sub
            End If

            ' The scrollbar value is the index of the first result row, so rebinding with the new
            ' value shows the matching slice.
            ReBindShiwakeList()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳伝票一覧スクロール時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            ' ReBindShiwakeList normally sets Redraw True itself; this only covers an exception or
            ' early exit part way through.
            If wasRedraw AndAlso Not dgdShiwakeDenpyo.Redraw Then
                dgdShiwakeDenpyo.Redraw = True
            End If
        End Try
    End Sub
#End Region

#Region "仕訳伝票一覧スクロールバーのScroll"
    ''' <summary>
    ''' 仕訳伝票一覧スクロールバーのScroll
    ''' </summary>
    Private Sub vsbShiwakeIchiran_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbShiwakeIchiran.Scroll
        ' Clicks in the scrollbar track page by the full visible row count, with no overlap row,
        ' unlike SF6/SF7 and PageUp/PageDown. Line arrows and thumb drags keep their default
        ' values.
        Try
            Dim dispRowCount As Integer
            ' This is the same row count GetDispRowCount returns for every paging path, so the
            ' page size follows the current grid height.
            dispRowCount = GetDispRowCount() '１ページで表示できる行数
            If e.Type = ScrollEventType.LargeDecrement Then
                '前のページへ
                Dim evtsender As JalnorexScrollBar = CType(sender, JalnorexScrollBar)
                ' For example, Value 4 with 10 visible rows would give -6, so NewValue becomes
                ' Minimum instead.
                If (evtsender.Value - dispRowCount < evtsender.Minimum) Then
                    e.NewValue = evtsender.Minimum
                Else
                    e.NewValue = evtsender.Value - dispRowCount
                End If
            ElseIf e.Type = ScrollEventType.LargeIncrement Then
                '次のページへ
                Dim evtsender As JalnorexScrollBar = CType(sender, JalnorexScrollBar)
                ' For example, with Maximum 15, Value 10 and 10 visible rows would give 20, so
                ' NewValue becomes 15.
                If (evtsender.Value + dispRowCount > evtsender.Maximum) Then
                    e.NewValue = evtsender.Maximum
                Else
                    e.NewValue = evtsender.Value + dispRowCount
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票一覧スクロール時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "今回検索条件を設定する"
    ''' <summary>
    ''' Clearing this flag is the step that lets vsbShiwakeIchiran_ValueChanged start rebinding on
    ''' scroll.
    ''' </summary>
    Public Overrides Sub FormOpend()
        ' スクロール時の再表示を有効にする
        m_mRowSheetSizeChanged = False
    End Sub

    ''' <summary>
    ''' 今回検索条件を設定する
    ''' </summary>
    ''' <param name="tsukiShiteiKiKbn">期区分</param>
    ''' <param name="tsukiShiteiFromMonth">月指定開始月</param>
    ''' <param name="tsukiShiteiToMonth">月指定終了月</param>
    Private Sub SetValueSearchJoken(ByVal tsukiShiteiKiKbn As Integer, ByVal tsukiShiteiFromMonth As Integer, ByVal tsukiShiteiToMonth As Integer)
        ' Rebuilds every field of the shared searchJoken: only the date range depends on the
        ' arguments, and all other filters are reset to their defaults. Calling it therefore
        ' discards any conditions set through the search-instruction form.
        Dim dtmFromDate As DateTime
        Dim dtmToDate As DateTime

        ' 期区分、月指定開始月、月指定終了月を渡し、該当月の開始年月日、終了年月日を取得
        Dim zaiFwTsukisuCalcLogicGW As New ZaiFwTsukisuCalcLogicGW
        ' The gateway turns the period kind plus a month number into an actual date. The start
        ' uses the first month and the end uses the last month.
        dtmFromDate = zaiFwTsukisuCalcLogicGW.GetTsukiFromDate(UserContext, tsukiShiteiKiKbn, tsukiShiteiFromMonth)
        ' When a bound is month 13, the Year and Day still come from the returned date, but the
        ' Month field is then overwritten with 13, so the search receives 13 rather than a
        ' calendar month.
        dtmToDate = zaiFwTsukisuCalcLogicGW.GetTsukiToDate(UserContext, tsukiShiteiKiKbn, tsukiShiteiToMonth)
        ' The gateway is only needed for these two date lookups.
        zaiFwTsukisuCalcLogicGW = Nothing

        ' 伝票日付年度開始
        searchJoken.DenpyoDateYearFrom = dtmFromDate.Year
        '伝票日付月開始
        searchJoken.DenpyoDateMonthFrom = dtmFromDate.Month
        ' 伝票日付日開始
        searchJoken.DenpyoDateDayFrom = dtmFromDate.Day
        ' 伝票日付年度終了
        searchJoken.DenpyoDateYearTo = dtmToDate.Year
        ' 伝票日付月終了
        searchJoken.DenpyoDateMonthTo = dtmToDate.Month
        ' 伝票日付日終了
        searchJoken.DenpyoDateDayTo = dtmToDate.Day
        '開始の月が決算月の場合
        If KessanTsuki.Equals(tsukiShiteiFromMonth) Then
            '決算月とする
            searchJoken.DenpyoDateMonthFrom = tsukiShiteiFromMonth
        End If
        '終了の月が決算月の場合
        If KessanTsuki.Equals(tsukiShiteiToMonth) Then
            '決算月とする
            searchJoken.DenpyoDateMonthTo = tsukiShiteiToMonth
        End If

        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '借方勘定科目（開始）初期固定
        '借方勘定科目（開始）に「全て」を設定する為「-1」を設定
        ' 借方勘定科目（開始）
        searchJoken.KariKamokuCodeFrom = -1
        ' 借方補助科目（開始）
        searchJoken.KariHojoCodeFrom = String.Empty
        ' 借方勘定科目（終了）
        searchJoken.KariKamokuCodeTo = -1
        ' 借方補助科目（終了）
        searchJoken.KariHojoCodeTo = String.Empty
        ' 借方論理和（補助科目で「論理和」が検索された時）
        searchJoken.KariRonriKbn = "0"
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '貸方勘定科目（開始）初期固定
        '貸方勘定科目（開始）に「全て」を設定する為「-1」を設定
        ' 貸方勘定科目（開始）
        searchJoken.KashiKamokuCodeFrom = -1
        ' 貸方補助科目（開始）
        searchJoken.KashiHojoCodeFrom = String.Empty
        ' 貸方勘定科目（終了）
        searchJoken.KashiKamokuCodeTo = -1
        ' 貸方補助科目（終了）
        searchJoken.KashiHojoCodeTo = String.Empty
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' 決算仕訳区分選択
        searchJoken.KessanShiwakeKbn = "0"

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' 伝票番号指定（開始）
        searchJoken.DenpyoNumberFrom = 0
        ' 伝票番号指定（終了）
        searchJoken.DenpyoNumberTo = 0
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' 金額指定（開始）
        searchJoken.KingakuFrom = Nothing
        ' 金額指定（終了）
        searchJoken.KingakuTo = Nothing
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        ' 摘要一（文字列）
        searchJoken.Tekiyo1 = String.Empty
        ' 摘要二（文字列）
        searchJoken.Tekiyo2 = String.Empty
        ' 摘要三（文字列）
        searchJoken.Tekiyo3 = String.Empty
        ' 摘要論理和
        searchJoken.TekiyoRonriKbn = "0"

        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '部門検索のみ
        ' 部門の選択
        searchJoken.BumonKariKashiKbn = "0"
        ' 部門（開始）
        searchJoken.BumonCodeFrom = String.Empty
        ' 部門（終了）
        searchJoken.BumonCodeTo = String.Empty
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' 入力区分の選択
        searchJoken.InputKariKashiKbn = "0"
        ' 入力区分の有無
        searchJoken.InputMatchKbn = "0"
        '  入力区分（最大文字数3桁）
        searchJoken.InputKbn = String.Empty

        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' 消費税率区分の選択
        searchJoken.ZeiritsuKariKashiKbn = "0"
        ' 消費税率区分の有無
        searchJoken.ZeiritsuMatchKbn = "0"
        '  消費税率区分（数字２桁）
        searchJoken.ZeiritsuKbn = String.Empty
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' 課税区分の選択
        searchJoken.KazeiKariKashiKbn = "0"
        ' 課税区分の有無
        searchJoken.KazeiMatchKbn = "0"
        '  課税区分（最大文字数2桁）
        searchJoken.KazeiKbnFrom = -1
        ' Both bounds get the same -1 that the account-code fields above use to mean all.
        searchJoken.KazeiKbnTo = -1
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' 請求書区分の選択
        searchJoken.SeikyuKariKashiKbn = "0"
        ' 請求書区分の有無
        searchJoken.SeikyuMatchKbn = "0"
        '  請求書区分（最大文字数3桁）
        searchJoken.SeikyuKbn = String.Empty
        '''''''''''''''''''''''
        ' 税込入力３万分の選択
        searchJoken.ZeikomiSanmanKbn = 0

        ''''''''''''''''''''''''''''''''
        ' 確認マーク
        searchJoken.KakuninMarkNaibuID = 0

        ''''''''''''''''''''''''''''''''''
        ' 付箋
        ' [付箋色区分] 付箋色区分
        searchJoken.FusenColorKbn = String.Empty
        '[付箋テキスト] 付箋テキスト
        searchJoken.FusenText = String.Empty

        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' 内部取引区分
        searchJoken.NaibuTorihikiKbn = "0"
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        'データ区分
        searchJoken.DeleteKbn = "0"
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' 伝票日付読替方法
        searchJoken.SortNumberKbn = "0"

        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '特例法人名
        searchJoken.TokureiName = String.Empty

    End Sub
#End Region

#Region "仕訳伝票明細をセットする"
    ''' <summary>
    ''' The parameter shadows the field of the same name, so the search uses the argument. Callers
    ''' pass either the field itself or the conditions just copied into it. The scrollbar value is
    ''' not reset, so the new results are shown from the current first-row index.
    ''' </summary>
    Private Sub SetDataDgdShiwakeDenpyo(ByVal searchJoken As ZaiFw2SearchJyokenData)

        'フォーカス移動禁止
        dgdShiwakeDenpyo.Controller.IsFocusMoveOnEnter = False
        ' Enter and Tab are kept from moving the focus between cells, so the grid acts as a
        ' read-only list.
        dgdShiwakeDenpyo.Controller.IsMoveOnTab = False

        ' The sheet is reset before the search, so a failing search leaves an emptied grid rather
        ' than stale rows.
        dgdShiwakeDenpyo.Controller.InitSheet()

        '仕訳検索ロジック
        Dim zaiFw2DenpyoSearchLogicGW As New ZaiFw2DenpyoSearchLogicGW

        '仕訳検索を行う
        denpyoSearchKekka = zaiFw2DenpyoSearchLogicGW.ShiwakeSearch(UserContext, searchJoken, False)
        ' Makes string comparisons in the result data case-sensitive.
        denpyoSearchKekka.CaseSensitive = True

        ' The gateway is only needed for this one search call.
        zaiFw2DenpyoSearchLogicGW = Nothing

        ' Displays the slice that starts at the current scrollbar value and recomputes Maximum for
        ' the new result count.
        ReBindShiwakeList()

    End Sub
#End Region

#Region "文字数の場合、半角の場合、1を増加する"
    ''' <summary>
    ''' 文字数の場合、半角の場合、1を増加する
    ''' </summary>
    ''' <param name="mojiretsu">文字列</param>
    Private Function GetByteCount(ByVal mojiretsu As String) As Integer
        ' Counts width in Shift_JIS bytes, so a half-width character counts as 1 and a full-width
        ' character as 2. For example, "ABC" gives 3 and "会計" gives 4; the name columns use this
        ' to decide when to pad.
        Return System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(mojiretsu)
    End Function

#End Region

#Region "DispRowCountを取得する"
    ''' <summary>
    ''' DispRowCount(仕訳明細に表示できる行数)
    ''' </summary>
    Private Function GetDispRowCount() As Integer
        ' Uses integer division, so a partly visible row is not counted. For example, header rows
        ' of 20 and 20 and record rows of 18 and 18 in a 400-pixel grid give (400 - 40) \ 36 = 10.
        ' mRowHeight is 0 until Load measures it.
        Return (dgdShiwakeDenpyo.Size.Height - colHeadHeight) \ mRowHeight
    End Function

#End Region

#Region "[仕訳伝票一覧]のRebind処理"
    ''' <summary>
    ''' [仕訳伝票一覧]のRebind処理
    ''' </summary>
    Private Sub ReBindShiwakeList()

        ' Resize and scroll events can arrive before the first search; without this guard
        ' denpyoSearchKekka would still be Nothing below.
        If Not Me.IsReBindEnable Then
            '初期表示前は何もしない
            Exit Sub
        End If

        ' Redraw stays off while the scrollbar Maximum is changed, so the resulting ValueChanged
        ' returns early instead of starting a nested rebind.
        dgdShiwakeDenpyo.Redraw = False

        ' Clears the grid before the new slice is bound.
        Me.dgdShiwakeDenpyo.Controller.ClearData()

        ' The page size is recomputed on every rebind, because it follows the current grid height.
        Dim rowCount As Integer
        'rowCount = １ページで表示できる行数
        rowCount = Me.GetDispRowCount

        'DispRowCount(シートサイズとデータサイズを比較し、大きい・小さい場合を判断)
        If rowCount < denpyoSearchKekka.C_ZaiShiwakeSearchKekkaInfo.Count Then
            ' DispRowCount が 検索データより小さい場合
            'スクロールバーの最大値 = 検索データ（全部）の行数－DispRowCount
            Me.vsbShiwakeIchiran.Maximum = CType(denpyoSearchKekka.C_ZaiShiwakeSearchKekkaInfo.Count - rowCount, Integer)
        Else
            ' DispRowCount が 検索データ（全部）より大きいまたは同じ場合
            'スクロールバーの最大値 = 0
            Me.vsbShiwakeIchiran.Maximum = 0
        End If

        ' The last result index to show. With fewer results than fit, for example 4 results and 10
        ' rows, Maximum is 0 and rows 0 to 3 are shown. With 0 results the index is -1 and nothing
        ' is copied. Otherwise, for example 25 results, 10 rows and Value 15, rows 15 to 24 are
        ' shown.
        Dim maxRowCount As Integer
        ' When the counts are equal, Maximum is 0, so Value is expected to be 0 and the Else
        ' branch reaches exactly the last index.
        If denpyoSearchKekka.C_ZaiShiwakeSearchKekkaInfo.Count < rowCount Then
            ' DispRowCount が 検索データ数より大きい場合
            ' 表示件数 = 検索データ数 - 1
            maxRowCount = CType(denpyoSearchKekka.C_ZaiShiwakeSearchKekkaInfo.Count - 1, Integer)
        Else
            ' 上記以外の場合  
            ' 表示件数 = スクロールバー現在の値 + 上記で求めた１ページで表示できる行数 - 1
            maxRowCount = CType(vsbShiwakeIchiran.Value + rowCount - 1, Integer)
        End If

        '検索データより新次データテーブルを作る
        Dim shiwakeDenpyoKekkaInfo As New CZaiShiwakeSearchKekkaInfoData

        ' スクロールバー現在のValue 〜 maxRowCountまで，検索データを取得する
        For row As Integer = CType(Me.vsbShiwakeIchiran.Value, Integer) To maxRowCount
            '現在のRowの検索データを取得
            shiwakeDenpyoKekkaInfo.C_ZaiShiwakeSearchKekkaInfo.ImportRow(denpyoSearchKekka.C_ZaiShiwakeSearchKekkaInfo.Rows(row))
        Next

        'シートに結果を設定する
        dgdShiwakeDenpyo.DataBindingMode = GrapeCity.Win.ElTabelle.DataBindingMode.IList
        '表示データとの結合
        dgdShiwakeDenpyo.DataSource = shiwakeDenpyoKekkaInfo.C_ZaiShiwakeSearchKekkaInfo

        'シートに結果を設定する
        dgdShiwakeDenpyo.Controller.InitCell()

        ' Works over the rows just bound, in the same order as the slice table. Month, day and the
        ' two name columns are written into cells directly instead of being shown as the raw
        ' fields.
        For row As Integer = 0 To dgdShiwakeDenpyo.MaxMRows - 1

            ' 月
            '決算月の場合 決算月を設定  
            If (shiwakeDenpyoKekkaInfo.C_ZaiShiwakeSearchKekkaInfo(row).KessanKbn.Equals(KessanKbnHonKessan)) Then
                ' A row whose KessanKbn equals KessanKbnHonKessan shows month 13 instead of the
                ' calendar month of its date, matching how SetValueSearchJoken treats month 13.
                dgdShiwakeDenpyo.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(row, ColumnIndexMonth, 0), KessanTsuki)
            Else
                ' Every other row shows the calendar month of its entry date.
                dgdShiwakeDenpyo.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(row, ColumnIndexMonth, 0), shiwakeDenpyoKekkaInfo.C_ZaiShiwakeSearchKekkaInfo(row).DenpyoDate.Month)
            End If

            ' 日
            dgdShiwakeDenpyo.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(row, ColumnIndexDay, 0), shiwakeDenpyoKekkaInfo.C_ZaiShiwakeSearchKekkaInfo(row).DenpyoDate.Day)

            ' 借方リスト表示部門名
            Dim kariHyojiName As String      ' 表示名称

            ' With no debit department code, the name is shown as it is, with no padding and no
            ' code appended.
            If shiwakeDenpyoKekkaInfo.C_ZaiShiwakeSearchKekkaInfo(row).KariBumonCode.Equals(String.Empty) Then
                ' The unpadded name goes straight into the debit name column.
                dgdShiwakeDenpyo.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(row, ColumnIndexKariHyojiName, 0), shiwakeDenpyoKekkaInfo.C_ZaiShiwakeSearchKekkaInfo(row).KariHyojiName)
            Else
                ' 部門コードがある場合
                '借方リスト表示部門名を12文字まで取得
                kariHyojiName = Jalnorex.Ixvorio.Framework.Library.Strings.StringDivide(shiwakeDenpyoKekkaInfo.C_ZaiShiwakeSearchKekkaInfo(row).KariHyojiName, 1, 12)(0)

                ' 半角の場合，頭から12文字まで取る。但し文字列の長さが12未満の場合、空白を付ける
                If GetByteCount(kariHyojiName) < 12 Then
                    ' 空白を付ける「名称」
                    kariHyojiName = Jalnorex.Ixvorio.Framework.Library.Strings.EqualizeText(kariHyojiName, 12)
                End If

                ' The name is first cut with StringDivide(..., 1, 12) and then padded with
                ' EqualizeText when it is under 12 Shift_JIS bytes, so the department code after
                ' the space starts at the same position on every row. For example, a 5-byte name
                ' is padded to 12 before the space and code are appended.
                dgdShiwakeDenpyo.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(row, ColumnIndexKariHyojiName, 0), kariHyojiName + " " + shiwakeDenpyoKekkaInfo.C_ZaiShiwakeSearchKekkaInfo(row).KariBumonCode)
            End If

            ' 貸方リスト表示部門名
            Dim kashiHyojiName As String     ' 表示名称

            ' The credit side follows the same rule as the debit side: no code means the name is
            ' shown unchanged.
            If shiwakeDenpyoKekkaInfo.C_ZaiShiwakeSearchKekkaInfo(row).KashiBumonCode.Equals(String.Empty) Then
                ' The unpadded name goes straight into the credit name column.
                dgdShiwakeDenpyo.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(row, ColumnIndexKashiHyojiName, 0), shiwakeDenpyoKekkaInfo.C_ZaiShiwakeSearchKekkaInfo(row).KashiHyojiName)
            Else
                ' 部門コードがある場合
                ' 貸方リスト表示部門名を12文字まで取得
                kashiHyojiName = Jalnorex.Ixvorio.Framework.Library.Strings.StringDivide(shiwakeDenpyoKekkaInfo.C_ZaiShiwakeSearchKekkaInfo(row).KashiHyojiName, 1, 12)(0)

                ' 半角の場合，頭から12文字まで取る。但し文字列の長さが12未満の場合、空白を付ける
                If GetByteCount(kashiHyojiName) < 12 Then
                    ' 空白を付ける「名称」
                    kashiHyojiName = Jalnorex.Ixvorio.Framework.Library.Strings.EqualizeText(kashiHyojiName, 12)
                End If

                ' Same 12-byte cut, padding and code suffix as the debit column, so the codes line
                ' up on both sides.
                dgdShiwakeDenpyo.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(row, ColumnIndexKashiHyojiName, 0), kashiHyojiName + " " + shiwakeDenpyoKekkaInfo.C_ZaiShiwakeSearchKekkaInfo(row).KashiBumonCode)
            End If

        Next

        ' Set by the Down-key handler: after the one-row scroll, the cursor is put on the last
        ' displayed record row in column 0, so repeated Down presses keep stepping through the
        ' list.
        If Me.IsKeyDown Then
            ' The flag is cleared at once, so later rebinds from resizing or scrolling leave the
            ' cursor where it is.
            dgdShiwakeDenpyo.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(dgdShiwakeDenpyo.MaxMRows - 1, 0, 0)
            Me.IsKeyDown = False
        End If
        ' Drawing is turned back on here. The callers' Finally blocks handle the paths that throw
        ' before reaching this line.
        dgdShiwakeDenpyo.Redraw = True

    End Sub

#End Region

#Region "一覧スクロール処理"

    ''' <summary>
    ''' 一覧スクロール処理
    ''' </summary>
    ''' <param name="value">スクロール位置</param>
    Private Sub ScrollDenpyo(ByVal value As Integer)

        ' Only the upper bound is clamped here; a negative value is passed on unchanged.
        If vsbShiwakeIchiran.Maximum < value Then
            value = vsbShiwakeIchiran.Maximum
        End If


        ' Assigning an unchanged value may not raise ValueChanged, so the handler is called
        ' directly to make sure the list is rebound.
        If vsbShiwakeIchiran.Value = value Then
            vsbShiwakeIchiran.Value = value
            ' The direct call goes through the same guards, so nothing happens before FormOpend or
            ' while Redraw is off.
            vsbShiwakeIchiran_ValueChanged(vsbShiwakeIchiran, New EventArgs)
        Else
            ' A different value is left to the ValueChanged event to rebind.
            vsbShiwakeIchiran.Value = value
        End If

    End Sub

#End Region

End Class
