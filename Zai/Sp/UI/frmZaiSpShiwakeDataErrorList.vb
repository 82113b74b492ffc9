' Shows the list of journal (仕訳) data errors held in ZaiSpShiwakeDataErrorHolder, using the grid
' dgdShiwakeErrorList as a window over the rows and the separate scrollbar vsbShiwakeErrorIchiran
' as the position of that window. The scrollbar Value is the index of the first error row shown.
' Paging keys, the arrow keys at the grid's edges, the mouse wheel, the SF6/SF7 keys and the
' scrollbar itself all change only that Value, and ValueChanged then calls
' ReDrawShiwakeDataErrorList. That method copies the visible slice into a fresh table and writes
' each cell. Nothing is redrawn until Load has taken the holder and set IsReBindEnable, and
' IsKeyDown carries a Down-arrow step across into the redraw.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Library
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports System.ComponentModel

Public Class frmZaiSpShiwakeDataErrorList
    Inherits frmZaiFwFormBase

    Const ColumnIndexErrorDescription As Integer = 0
    Const ColumnIndexGyoNumber As Integer = 1
    Const ColumnIndexDenpyoNumber As Integer = 2
    Const ColumnIndexDenpyoDate As Integer = 3
    Const ColumnIndexKariCode As Integer = 4
    Const ColumnIndexKariName As Integer = 5
    Const ColumnIndexKariShohizei As Integer = 6
    Const ColumnIndexKashiCode As Integer = 7
    Const ColumnIndexKashiName As Integer = 8
    Const ColumnIndexKashiShohizei As Integer = 9
    Const ColumnIndexKingaku As Integer = 10
    '明細行に表示する仕訳データエラーHolder
    Private shiwakeDataErrorHolder As ZaiSpShiwakeDataErrorHolder

    ''' <summary>
    '''  再描画可能フラグ(True：可能、False：不可)
    ''' </summary>
    Private m_isReBindEnable As Boolean = False

    ''' <summary>
    '''  キーダウンフラグ（True：押している、False：意図的に押されていない）
    ''' </summary>
    Private m_IsKeyDown As Boolean = False

#Region " Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()

        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

#End Region

#Region "専用プロパティ"

    ''' <summary>
    ''' 再描画可能フラグのプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property IsReBindEnable() As Boolean
        Get
            Return m_isReBindEnable
        End Get
        Set(ByVal Value As Boolean)
            m_isReBindEnable = Value
        End Set
    End Property

    ''' <summary>
    ''' キーダウンフラグのプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property IsKeyDown() As Boolean
        Get
            Return m_IsKeyDown
        End Get
        Set(ByVal Value As Boolean)
            m_IsKeyDown = Value
        End Set
    End Property

#End Region

#Region "フォームロード処理"

    ''' <summary>
    ''' 仕訳データエラー一覧画面をロードする
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSpShiwakeDataErrorList_Load(ByVal sender As Object, _
                   ByVal e As System.EventArgs) Handles MyBase.Load
        ' The holder must be in place before IsReBindEnable turns True, because SizeChanged and
        ' ValueChanged both reach ReDrawShiwakeDataErrorList, which reads it.
        Try
            shiwakeDataErrorHolder = DirectCast(Me.DataHolder, ZaiSpShiwakeDataErrorHolder)
            Me.IsReBindEnable = True
            ' The view starts at the first error row.
            vsbShiwakeErrorIchiran.Value = 0

            '仕訳データエラー一覧画面再描画処理
            ReDrawShiwakeDataErrorList()
            ' The total shows the full count of error rows, not just the rows currently visible.
            Me.lblGokeiNumber.Text = Me.shiwakeDataErrorHolder.ShiwakeErrorData.C_ZaiImportShiwakeDenpyo.Count.ToString
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面起動時にエラーが発生しました。", ex, _
                                    Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, False)
            ' If loading fails, the form is closed rather than left showing a partial list.
            Me.CloseMe()
        End Try
    End Sub

    ''' <summary>
    ''' 明細行の行数を取得する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetDispRowCount() As Integer
        ' Counts how many whole records fit in the grid's height: each record is as tall as the
        ' row header template lines added together, plus 1.
        Dim rowHeightSum As Integer = 1

        ' For example, two template lines of 20 each give rowHeightSum = 41, and a grid 300 high
        ' fits 300 \ 41 = 7 records.
        For rowHeaderIndex As Integer = 0 To dgdShiwakeErrorList.Template.RowHeaders.MaxRows - 1
            rowHeightSum += dgdShiwakeErrorList.Template.RowHeaders(0, rowHeaderIndex).Size.Height
        Next

        ' Integer division drops a partly visible record, so the result is the number of records
        ' drawn in full.
        Return Me.dgdShiwakeErrorList.Size.Height \ rowHeightSum
    End Function

#End Region

#Region "画面サイズ変更"

    ''' <summary>
    ''' 画面のサイズが変更された時の処理を実行する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSpShiwakeDataErrorList_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.SizeChanged
        ' A new grid height can change both how many records fit and the scrollbar Maximum, so the
        ' list is rebuilt on every resize.
        Try
            '仕訳データエラー一覧画面再描画処理
            ReDrawShiwakeDataErrorList()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面のサイズが変更された時にエラーが発生しました。", ex, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "キー押下処理"

#Region "キー単位処理"

    ''' <summary>
    ''' 仕訳データエラー一覧画面でキーを押下した時の処理を実行する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSpShiwakeDataErrorList_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try

            ' Every case only moves the scrollbar Value; the ValueChanged handler then does the
            ' redraw.
            Select Case e.KeyCode
                'ページダウンが押されたら
                Case Windows.Forms.Keys.Next
                    ' Pages forward by one less than a screenful, so the last record of the old
                    ' page stays visible as the first of the new one. For example, with Value 0, 7
                    ' visible records and Maximum 13, the new Value is 6.
                    Dim newValue As Integer = Me.vsbShiwakeErrorIchiran.Value + (GetDispRowCount() - 1)
                    ' The result is clamped to Maximum so the last page still fills the grid.
                    If (newValue <= Me.vsbShiwakeErrorIchiran.Maximum) Then
                        Me.vsbShiwakeErrorIchiran.Value = newValue
                    Else
                        Me.vsbShiwakeErrorIchiran.Value = Me.vsbShiwakeErrorIchiran.Maximum
                    End If
                    ' Marking the key handled keeps the grid from also acting on the same key.
                    e.Handled = True
                Case Windows.Forms.Keys.Prior
                    ' Mirrors PageDown: it moves back one less than a screenful, and any result of
                    ' 0 or less is clamped to the first row.
                    Dim newValue As Integer = Me.vsbShiwakeErrorIchiran.Value - (GetDispRowCount() - 1)
                    If (0 < newValue) Then
                        Me.vsbShiwakeErrorIchiran.Value = newValue
                    Else
                        Me.vsbShiwakeErrorIchiran.Value = 0
                    End If
                    e.Handled = True
                Case Windows.Forms.Keys.Down
                    Dim NewValue As Integer = Me.vsbShiwakeErrorIchiran.Value + 1
                    Dim mrows As Integer = Me.dgdShiwakeErrorList.MaxMRows
                    ' The list scrolls only when the cursor is already on the last visible record.
                    ' Otherwise the key is left unhandled so the grid moves the cursor within the
                    ' page itself.
                    If (Me.dgdShiwakeErrorList.ActivePosition.MRow <> mrows - 1) Then
                        Exit Select
                    End If
                    If (NewValue <= Me.vsbShiwakeErrorIchiran.Maximum) Then
                        ' Set just before the Value changes, so the redraw this triggers puts the
                        ' cursor back on the last visible record instead of leaving it where it
                        ' was.
                        Me.IsKeyDown = True
                        Me.vsbShiwakeErrorIchiran.Value = NewValue
                    Else
                        ' At the end of the list the Value is reassigned to Maximum without
                        ' setting IsKeyDown.
                        Me.vsbShiwakeErrorIchiran.Value = Me.vsbShiwakeErrorIchiran.Maximum
                    End If
                    e.Handled = True
                Case Windows.Forms.Keys.Up
                    Dim NewValue As Integer = Me.vsbShiwakeErrorIchiran.Value - 1
                    '[↑]キーが押されたら
                    If (Me.dgdShiwakeErrorList.ActivePosition.MRow = 0) Then
                        ' Scrolling up happens only from the top visible record; from any other
                        ' record the grid moves the cursor itself.
                        If (0 < NewValue) Then
                            Me.vsbShiwakeErrorIchiran.Value = NewValue
                        Else
                            Me.vsbShiwakeErrorIchiran.Value = 0
                        End If
                        e.Handled = True
                    End If
            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳データエラー一覧画面でキーを押下した時にエラーが発生しました。", ex, _
                                    Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "明細行スクロールバー処理"

    ''' <summary>
    ''' 仕訳データエラー一覧スクロール時の処理を実行する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub vsbShiwakeErrorIchiran_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vsbShiwakeErrorIchiran.Scroll
        ' One less than a screenful, matching the PageUp and PageDown step in the KeyDown handler.
        Dim detailScreenRowCount As Integer = GetDispRowCount() - 1

        ' Clicks in the scrollbar track are redirected to move a page, overriding the control's
        ' own large-change step, and are clamped to Minimum and Maximum.
        If (e.Type = ScrollEventType.LargeDecrement) Then
            Dim ctrl As JalnorexScrollBar = DirectCast(sender, JalnorexScrollBar)
            If (ctrl.Value - detailScreenRowCount) < ctrl.Minimum Then
                e.NewValue = ctrl.Minimum
            Else
                e.NewValue = ctrl.Value - detailScreenRowCount
            End If
        ElseIf (e.Type = ScrollEventType.LargeIncrement) Then
            Dim ctrl As JalnorexScrollBar = DirectCast(sender, JalnorexScrollBar)
            If (ctrl.Maximum) < (ctrl.Value + detailScreenRowCount) Then
                e.NewValue = ctrl.Maximum
            Else
                e.NewValue = ctrl.Value + detailScreenRowCount
            End If
        End If
    End Sub

    ''' <summary>
    ''' 仕訳データエラー一覧値変更した時の処理を実行する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub vsbShiwakeErrorIchiran_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vsbShiwakeErrorIchiran.ValueChanged
        Try
            ' Redraw is False only while ReDrawShiwakeDataErrorList is running, so a Value change
            ' raised during that method, such as from setting Maximum, does not start a nested
            ' redraw.
            If Not Me.dgdShiwakeErrorList.Redraw Then
                Exit Sub
            End If

            '仕訳データエラー一覧画面再描画
            ReDrawShiwakeDataErrorList()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳データエラー一覧スクロール時にエラーが発生しました。", ex, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "仕訳データエラー一覧画面再描画"

    ''' <summary>
    ''' 仕訳データエラー一覧画面を再描画処理する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ReDrawShiwakeDataErrorList()
        Try
            '再描画フラグがFalseならば処理を中断
            If Not Me.IsReBindEnable Then
                ' This exit still passes through Finally, which sets Redraw to True.
                Exit Sub
            End If

            ' Grid painting is turned off during the rebuild. This also acts as the guard that the
            ' ValueChanged handler checks.
            Me.dgdShiwakeErrorList.Redraw = False
            dgdShiwakeErrorList.Controller.ClearData()

            '現在の最大行数
            Dim rowCount As Integer = GetDispRowCount()

            Dim dataCount As Integer = Me.shiwakeDataErrorHolder.ShiwakeErrorData.C_ZaiImportShiwakeDenpyo.Count

            ' The scrollbar Maximum is the highest first-row index that still fills the grid. For
            ' example, 20 rows with 7 visible gives 13, while 5 rows with 7 visible gives 0.
            If (rowCount < dataCount) Then
                Me.vsbShiwakeErrorIchiran.Maximum = dataCount - rowCount
            Else
                Me.vsbShiwakeErrorIchiran.Maximum = 0
            End If

            Dim endNum As Integer
            ' When every row fits on screen, the slice runs to the last row. Otherwise it covers
            ' one screenful starting at Value; for example, Value 13 with 7 visible rows gives
            ' endNum 19.
            If dataCount < rowCount Then
                endNum = dataCount - 1
            Else
                endNum = Me.vsbShiwakeErrorIchiran.Value + rowCount - 1
            End If

            ' A new table holds only the visible slice, so the grid is bound to at most one
            ' screenful, and its row positions start at 0 whatever the scrollbar Value is.
            Dim dispData As New CZaiImportShiwakeDenpyoData

            For i As Integer = Me.vsbShiwakeErrorIchiran.Value To endNum
                ' ImportRow copies the source row into dispData, so the holder's table is not
                ' changed by the display.
                dispData.C_ZaiImportShiwakeDenpyo.ImportRow(Me.shiwakeDataErrorHolder.ShiwakeErrorData.C_ZaiImportShiwakeDenpyo(i))
            Next

            'データソースをセットする
            dgdShiwakeErrorList.DataBindingMode = GrapeCity.Win.ElTabelle.DataBindingMode.DataTable
            ' The binding mode must be set before the DataSource is assigned.
            Me.dgdShiwakeErrorList.DataSource = dispData.C_ZaiImportShiwakeDenpyo

            'TABOrder情報をバインドする
            dgdShiwakeErrorList.Controller.InitCell()

            ' mRowIndex is the grid record position, counted from 0, while i above was the index
            ' in the full error list.
            Dim mRowIndex As Integer = 0

            For Each row As CZaiImportShiwakeDenpyoData.C_ZaiImportShiwakeDenpyoRow In dispData.C_ZaiImportShiwakeDenpyo
                dgdShiwakeErrorList.Controller.SetDBValue(New MPosition(mRowIndex, ColumnIndexErrorDescription, 0), _
                                                          row.ErrorDescription)

                dgdShiwakeErrorList.Controller.SetDBValue(New MPosition(mRowIndex, ColumnIndexGyoNumber, 0), _
                                                          row.GyoNumber)

                dgdShiwakeErrorList.Controller.SetDBValue(New MPosition(mRowIndex, ColumnIndexDenpyoNumber, 0), _
                                                          row.DenpyoNumber)

                dgdShiwakeErrorList.Controller.SetDBValue(New MPosition(mRowIndex, ColumnIndexDenpyoDate, 0), _
                                                          row.DenpyoDate)

                dgdShiwakeErrorList.Controller.SetDBValue(New MPosition(mRowIndex, ColumnIndexKariCode, 0), _
                                                          row.KariKamokuCode)

                dgdShiwakeErrorList.Controller.SetDBValue(New MPosition(mRowIndex, ColumnIndexKariName, 0), _
                                                          row.KariKamokuNameAndBumonCode)

                dgdShiwakeErrorList.Controller.SetDBValue(New MPosition(mRowIndex, ColumnIndexKariCode, 1), _
                                                          row.KariHojoCode)

                dgdShiwakeErrorList.Controller.SetDBValue(New MPosition(mRowIndex, ColumnIndexKariName, 1), _
                                                          row.KariHojoName)

                dgdShiwakeErrorList.Controller.SetDBValue(New MPosition(mRowIndex, ColumnIndexKariShohizei, 0), _
                                                          row.KariShohizeiKbnNameJodan)

                dgdShiwakeErrorList.Controller.SetDBValue(New MPosition(mRowIndex, ColumnIndexKariShohizei, 1), _
                                                          row.KariShohizeiKbnNameGedan)

                dgdShiwakeErrorList.Controller.SetDBValue(New MPosition(mRowIndex, ColumnIndexKashiCode, 0), _
                                                          row.KashiKamokuCode)

                dgdShiwakeErrorList.Controller.SetDBValue(New MPosition(mRowIndex, ColumnIndexKashiName, 0), _
                                                          row.KashiKamokuNameAndBumonCode)

                dgdShiwakeErrorList.Controller.SetDBValue(New MPosition(mRowIndex, ColumnIndexKashiCode, 1), _
                                                          row.KashiHojoCode)

                dgdShiwakeErrorList.Controller.SetDBValue(New MPosition(mRowIndex, ColumnIndexKashiName, 1), _
                                                          row.KashiHojoName)

                dgdShiwakeErrorList.Controller.SetDBValue(New MPosition(mRowIndex, ColumnIndexKashiShohizei, 0), _
                                                          row.KashiShohizeiKbnNameJodan)

                dgdShiwakeErrorList.Controller.SetDBValue(New MPosition(mRowIndex, ColumnIndexKashiShohizei, 1), _
                                                          row.KashiShohizeiKbnNameGedan)

                dgdShiwakeErrorList.Controller.SetDBValue(New MPosition(mRowIndex, ColumnIndexKingaku, 0), _
                                                          row.Kingaku)

                'データ表示行インデックスに(+1)してカーソルを次の行へ移動する
                mRowIndex += 1
            Next

            ' Runs only when the Down-arrow scroll set the flag. The cursor goes to the first
            ' column of the last record and the flag is cleared, so later redraws leave the cursor
            ' alone.
            If Me.IsKeyDown Then
                Me.dgdShiwakeErrorList.ActivePosition = New MPosition(dgdShiwakeErrorList.MaxMRows - 1, 0, 0)
                Me.IsKeyDown = False
            End If

        Finally
            ' Painting is turned back on in every case, including an early exit or an exception,
            ' so the grid and the ValueChanged guard are never left disabled.
            Me.dgdShiwakeErrorList.Redraw = True
        End Try
    End Sub

#End Region

#End Region

#Region "ファンクションキー処理"

    ''' <summary>
    ''' F9:出力指示実行時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F9KeyDown() Handles uclBaseFunction.F9KeyDown
        Try
            '仕訳データエラー出力画面を子画面で開く
            Using shiwakeDataErrorOutputForm As New frmZaiSpShiwakeDataErrorOutput()
                ' The output form opens as a modal child and receives the same holder. Using
                ' disposes it once the dialog returns.
                FormController.Instance.ShowDialog(shiwakeDataErrorOutputForm, Me, Me.shiwakeDataErrorHolder)
            End Using
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9:出力指示実行時にエラーが発生しました。", ex, _
                                    Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F12:終了実行時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            ' Closing this way still raises the Closing handler below.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了実行時にエラーが発生しました。", ex, _
                                    Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF6:明細前進実行時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        ' SF6 and SF7 reuse the KeyDown handler with a made-up PageDown or PageUp event, so they
        ' page by exactly the same step and clamping.
        Try
            '[PageDown]キーの機能を実施
            Call frmZaiSpShiwakeDataErrorList_KeyDown(Me, New KeyEventArgs(Windows.Forms.Keys.Next))
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF6:明細前進実行時にエラーが発生しました。", ex, _
                                    Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF7:明細後退実行時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try
            '[PageUp]キーの機能を実施
            Call frmZaiSpShiwakeDataErrorList_KeyDown(Me, New KeyEventArgs(Windows.Forms.Keys.Prior))
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF7:明細後退実行時にエラーが発生しました。", ex, _
                                    Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF12:全終了実行時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            ' Closes every form the FormController manages, not just this one.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了実行時にエラーが発生しました。", ex, _
                                    Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "画面を閉じる"

    ''' <summary>
    ''' 画面を閉じる時の処理を実行する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSpShiwakeDataErrorList_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            ' These are the form names handed to FormController.CloseAt along with this form when
            ' it closes.
            Dim arrParentRunList As String() = {"frmPckaikeiShiwakeHenkanBatch", "frmZaiFwMenu"}
            FormController.Instance.CloseAt(Me, arrParentRunList, False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時にエラーが発生しました。", ex, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "マウスホイール操作"

    Private Sub dgdShiwakeErrorList_MouseWheel(ByVal sender As Object, ByVal e As Windows.Forms.MouseEventArgs) Handles dgdShiwakeErrorList.MouseWheel
        ' Each wheel notch moves the view by exactly one record, whatever the size of Delta. A
        ' negative Delta moves forward and a positive one moves back.
        Try
            Dim scrollValue As Integer

            '前進ならば
            If e.Delta < 0 Then
                scrollValue = Me.vsbShiwakeErrorIchiran.Value + 1
            Else
                scrollValue = Me.vsbShiwakeErrorIchiran.Value - 1
            End If

            ' The result is clamped to the range 0 to Maximum before it is assigned, so the
            ' scrollbar never gets an out-of-range Value.
            If (scrollValue < 0) Then
                Me.vsbShiwakeErrorIchiran.Value = 0
            ElseIf (Me.vsbShiwakeErrorIchiran.Maximum < scrollValue) Then
                Me.vsbShiwakeErrorIchiran.Value = Me.vsbShiwakeErrorIchiran.Maximum
            Else
                Me.vsbShiwakeErrorIchiran.Value = scrollValue
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳データエラー一覧上でマウスホイールを操作した時に例外が発生しました。", ex, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region
End Class
