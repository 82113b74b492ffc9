' Edits fixed-cost ratios for five patterns (A to E) against a list of accounts in one multi-row
' sheet. On load, SetPatternList asks the business-logic gateway first for the account rows. These
' fix the sheet's row count and fill its code and name columns. It then asks once per pattern for
' ratio rows, which SetKoteihiListRow routes into columns 2 to 6 by their own pattern value. The
' five KoteihiDataPattern fields keep those fetched tables, and DataSave, run from the Closing
' event, compares each sheet cell with them and sends back through SetData only the patterns that
' changed. The F7, F8, SF2 and SF3 keys are shown or hidden as focus moves between the
' account-code lookup field and the sheet, while F7, F8 and ProcessDialogKey place the cursor
' according to the chosen direction option.
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Kb.Data.ZaiKbKoteihiHiritsuGenponResultData
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Kb.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports GrapeCity.Win.ElTabelle

<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.3.0")> _
Partial Public Class frmZaiKbKoteihiHiritsuGenponInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#Region "Declarations"

    ''' <summary>
    ''' Each pattern field keeps the ratio table fetched for that pattern. DataSave compares sheet
    ''' cells with these rows by index and writes edited values back into them before calling
    ''' SetData. Only pattern A's object also carries the account table, which sizes the sheet and
    ''' bounds F8's copy loop.
    ''' </summary>
    Private m_KoteihiDataPatternA As ZaiKbKoteihiHiritsuGenponResultData
    Private m_KoteihiDataPatternB As ZaiKbKoteihiHiritsuGenponResultData
    Private m_KoteihiDataPatternC As ZaiKbKoteihiHiritsuGenponResultData
    Private m_KoteihiDataPatternD As ZaiKbKoteihiHiritsuGenponResultData
    Private m_KoteihiDataPatternE As ZaiKbKoteihiHiritsuGenponResultData
    Private m_BasicInfoData As ZaiBasicInfoData
    ''' <summary>
    ''' Filled in SetPatternList with the account internal ID of each sheet row, index for index
    ''' with the sheet rows.
    ''' </summary>
    Private m_kamokuNaibuIDList() As Integer
    Private m_dataHolder As GeneralDataHolder
    ''' <summary>
    ''' Pattern value for the first GetData call, whose result supplies only the account list; its
    ''' ratio data is not kept.
    ''' </summary>
    Private Const KoteihiNashi As String = ""
    ''' <summary>
    ''' Pattern codes sent to GetData and matched against each ratio row's PatternKbn in
    ''' SetKoteihiListRow; code n lands in sheet column n + 2, so "0" goes to column 2 and "4" to
    ''' column 6.
    ''' </summary>
    Private Const PatternA As String = "0"      'パターンＡの文字列
    Private Const PatternB As String = "1"      'パターンＢの文字列
    Private Const PatternC As String = "2"      'パターンＣの文字列
    Private Const PatternD As String = "3"      'パターンＤの文字列
    Private Const PatternE As String = "4"      'パターンＥの文字列
    ''' <summary>
    ''' Labels placed on F7, F8, SF2 and SF3 only while those keys are enabled; whenever a key is
    ''' disabled, its label is set to an empty string.
    ''' </summary>
    Private Const F7KeyText As String = "列 項 目 複　　写"
    Private Const F8KeyText As String = "列複写"
    Private Const SF2KeyText As String = "案内前進"
    Private Const SF3KeyText As String = "案内後退"
    ''' <summary>
    ''' Sheet column layout: 0 and 1 hold the account code and name, and 2 to 6 hold the ratios of
    ''' patterns A to E. F7 and F8 copy from column c - 1, so in the first pattern column they would
    ''' pull in the account name.
    ''' </summary>
    Private Const KamokuCodeColum As Integer = 0        '科目コードカラム
    Private Const KamokuNameColum As Integer = 1        '科目名カラム
    Private Const ColumPatternA As Integer = 2          'パターンAの列番号
    Private Const ColumPatternB As Integer = 3          'パターンBの列番号
    Private Const ColumPatternC As Integer = 4          'パターンCの列番号
    Private Const ColumPatternD As Integer = 5          'パターンDの列番号
    Private Const ColumPatternE As Integer = 6          'パターンEの列番号
    Private hasExclusion As Boolean = False             '排他状態フラグ
    Private hasErrorExclusion As Boolean = False        '排他エラー発生フラグ
#End Region

#Region "Properties"

    ''' <summary>
    ''' データホルダー
    ''' </summary>
    Private Property MyDataHolder() As GeneralDataHolder
        Get
            Return Me.m_dataHolder
        End Get
        Set(ByVal value As GeneralDataHolder)
            Me.m_dataHolder = value
        End Set
    End Property

    ''' <summary>
    ''' 固定費比率リスト情報（パターンＡ）
    ''' </summary>
    Private Property KoteihiDataPatternA() As ZaiKbKoteihiHiritsuGenponResultData
        Get
            Return Me.m_KoteihiDataPatternA
        End Get
        Set(ByVal Value As ZaiKbKoteihiHiritsuGenponResultData)
            Me.m_KoteihiDataPatternA = Value
        End Set
    End Property

    ''' <summary>
    ''' 固定費比率リスト情報（パターンＢ）
    ''' </summary>
    Private Property KoteihiDataPatternB() As ZaiKbKoteihiHiritsuGenponResultData
        Get
            Return Me.m_KoteihiDataPatternB
        End Get
        Set(ByVal Value As ZaiKbKoteihiHiritsuGenponResultData)
            Me.m_KoteihiDataPatternB = Value
        End Set
    End Property

    ''' <summary>
    ''' 固定費比率リスト情報（パターンＣ）
    ''' </summary>
    Private Property KoteihiDataPatternC() As ZaiKbKoteihiHiritsuGenponResultData
        Get
            Return Me.m_KoteihiDataPatternC
        End Get
        Set(ByVal Value As ZaiKbKoteihiHiritsuGenponResultData)
            Me.m_KoteihiDataPatternC = Value
        End Set
    End Property

    ''' <summary>
    ''' 固定費比率リスト情報（パターンＤ）
    ''' </summary>
    Private Property KoteihiDataPatternD() As ZaiKbKoteihiHiritsuGenponResultData
        Get
            Return Me.m_KoteihiDataPatternD
        End Get
        Set(ByVal Value As ZaiKbKoteihiHiritsuGenponResultData)
            Me.m_KoteihiDataPatternD = Value
        End Set
    End Property

    ''' <summary>
    ''' 固定費比率リスト情報（パターンＥ）
    ''' </summary>
    Private Property KoteihiDataPatternE() As ZaiKbKoteihiHiritsuGenponResultData
        Get
            Return Me.m_KoteihiDataPatternE
        End Get
        Set(ByVal Value As ZaiKbKoteihiHiritsuGenponResultData)
            Me.m_KoteihiDataPatternE = Value
        End Set
    End Property

#End Region

#Region "Events"

    ''' <summary>
    ''' Loadイベント
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub frmZaiKbKoteihiHiritsuGenponInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' F7 and F8 start hidden; SetFunction turns them on once the sheet has focus on a column
        ' other than pattern A's. F5 is set here only and stays disabled.
        Try
            ' F5キーの表示を消去
            Me.uclBaseFunction.F5KeyText = String.Empty
            Me.uclBaseFunction.F5Enabled = False
            ' F7キーの表示を消去
            Me.uclBaseFunction.F7KeyText = String.Empty
            Me.uclBaseFunction.F7Enabled = False
            ' F8キーの表示を消去
            Me.uclBaseFunction.F8KeyText = String.Empty
            Me.uclBaseFunction.F8Enabled = False

            ' データホルダーの取得
            MyDataHolder = CType(DataHolder, GeneralDataHolder)

            ' 業務表示
            Me.uclBaseHeader.GyomuName = String.Format("{0} {1}" _
                                                       , MyDataHolder.GeneralData(1) _
                                                       , MyDataHolder.GeneralData(4))

            ' GWの取得
            uclAtamadashiKamokuCode.KamokuTaikeiNaibuID = CInt(MyDataHolder.GeneralData(0))

            ' パターンリストを設定
            SetPatternList()

        Catch ex As Exception
            ' Any failure while loading, including a gateway call inside SetPatternList, is
            ' reported here and the form stays open with whatever the sheet already holds.
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Closingイベント
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub frmZaiKbKoteihiHiritsuGenponInput_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Saving runs on every close, whether it comes from the confirm button, F12 or anything
        ' else that closes the form. A failure in DataSave is shown, but the close still goes
        ' ahead because e.Cancel is never set.
        Try
            ' データ保存処理
            DataSave()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了中に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 確認ボタン押下イベント
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub btnBaseAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        ' No save happens here directly; Close raises Closing, which runs DataSave.
        Try
            ' 画面を閉じる
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#Region "Function"

    ''' <summary>
    ''' F7キープレスイベント
    ''' </summary>
    Private Sub uclBaseFunction_F7KeyDown() Handles uclBaseFunction.F7KeyDown

        ' Copies the cell to the left into the active cell for the current row only, then moves
        ' the cursor by the direction option. For example, at row 2, column 4 (pattern C), column
        ' 3's text is copied, and in horizontal mode the cursor goes to row 2, column 5.
        Dim col, row As Integer

        Try
            ' アクティブセルの列番号および行番号
            col = dgdKoteihiHiritsuInfo.ActivePosition.Column
            row = dgdKoteihiHiritsuInfo.ActivePosition.MRow

            '科目コードの時はなにもしない
            If col = ColumPatternA Then
                Exit Sub
            End If

            ' 列複写
            With dgdKoteihiHiritsuInfo
                .Item(row, col, 0).Text = .Item(row, col - 1, 0).Text
                ' NextRow runs first, but whenever either direction option is checked, the
                ' ActivePosition assignments below decide where the cursor finally ends.
                .KeyAction(MKeyAction.NextRow)
                If optCursorIdoSettei0.Checked = True Then '横移動
                    ' Horizontal mode wraps from the last pattern column to the first pattern
                    ' column of the next row. From the bottom-right cell, it moves focus to the
                    ' confirm button instead.
                    If col = ColumPatternE Then
                        If row = (dgdKoteihiHiritsuInfo.MaxMRows - 1) Then
                            btnBaseAffirmation.Focus()
                        Else
                            dgdKoteihiHiritsuInfo.ActivePosition = New MPosition(row + 1, ColumPatternA, 0)
                        End If
                    Else
                        dgdKoteihiHiritsuInfo.ActivePosition = New MPosition(row, col + 1, 0)
                    End If
                ElseIf optCursorIdoSettei1.Checked = True Then '縦移動
                    ' Vertical mode goes down one row. From the last row it jumps to the top of
                    ' the next column, because the row argument is KamokuCodeColum, which equals
                    ' 0. From the last row of column 6, focus goes to the confirm button.
                    If row = (dgdKoteihiHiritsuInfo.MaxMRows - 1) Then
                        If col = ColumPatternE Then
                            btnBaseAffirmation.Focus()
                        Else
                            dgdKoteihiHiritsuInfo.ActivePosition = New MPosition(KamokuCodeColum, col + 1, 0)
                        End If
                    Else
                        dgdKoteihiHiritsuInfo.ActivePosition = New MPosition(row + 1, col, 0)
                    End If
                End If
            End With

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F7:列項目複写実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' F8キープレスイベント
    ''' </summary>
    Private Sub uclBaseFunction_F8KeyDown() Handles uclBaseFunction.F8KeyDown

        ' Copies the whole left-hand column into the active column for every account row, then
        ' steps one column right on the same row. For example, with the cursor in column 5
        ' (pattern D), column 4 is copied into column 5 for all rows and the cursor lands in
        ' column 6.
        Dim col, row, i As Integer

        Try
            ' アクティブセルの行番号および列番号
            row = dgdKoteihiHiritsuInfo.ActivePosition.MRow
            col = dgdKoteihiHiritsuInfo.ActivePosition.Column

            '科目コードの時はなにもしない
            If col = ColumPatternA Then
                Exit Sub
            End If

            ' 列複写
            With dgdKoteihiHiritsuInfo
                '画面表示スピードを上げるため再描画禁止
                .Redraw = False

                ' The row count comes from pattern A's account table, the same count
                ' SetPatternList gave MaxMRows, so every sheet row is covered.
                For i = 0 To KoteihiDataPatternA.KanjoKamokuGenponData.M_ZaiKanjoKamokuGenpon.Count - 1

                    .Item(i, col, 0).Text = .Item(i, col - 1, 0).Text

                Next
                .Redraw = True
                '改行
                .KeyAction(MKeyAction.NextRow)

                '一番右を複写した時には移動をしない
                If col >= ColumPatternE Then
                    ' Column 6 has no pattern column to its right, so the cursor stays where
                    ' NextRow left it.
                    Exit Sub
                End If

                '一番右以外は右に移動する
                dgdKoteihiHiritsuInfo.ActivePosition = New MPosition(row, col + 1, 0)
            End With

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F8:列複写実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try


    End Sub

    ''' <summary>
    ''' F10キーダウンイベント
    ''' </summary>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        ' Only moves focus; the save still waits until the form closes.
        Try
            ' 確認ボタンにフォーカスを設定
            btnBaseAffirmation.Focus()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10:確認へ実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F12キーダウンイベント
    ''' </summary>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            ' 画面を閉じる
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF12キーダウンイベント
    ''' </summary>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF2キーダウンイベント
    ''' </summary>
    Private Sub uclBaseFunction_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown
        Try
            ' SF2 and SF3 page the lookup control's guide forward and backward. They are enabled
            ' only while that control has focus; its Leave handler and SelectKamokuCode both
            ' withdraw them.
            Me.uclAtamadashiKamokuCode.PageScroll(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF3キーダウンイベント
    ''' </summary>
    Private Sub uclBaseFunction_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown
        Try
            Me.uclAtamadashiKamokuCode.PageScroll(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF6キーダウン（明細前進）イベント
    ''' </summary>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try
            If uclBaseFunction.SF6Enabled = False Then Exit Sub

            ' Detail paging scrolls the sheet through its Controller, separately from the guide
            ' paging done by SF2 and SF3.
            Me.dgdKoteihiHiritsuInfo.Controller.PageScroll(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF6:明細前進実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF7キーダウン（明細後退）イベント
    ''' </summary>
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try
            If uclBaseFunction.SF7Enabled = False Then Exit Sub

            Me.dgdKoteihiHiritsuInfo.Controller.PageScroll(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF6:明細後退実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "Control"

    ''' <summary>
    ''' enterイベント（頭出し科目コード）
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub uclAtamaDashiKamokuCode_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclAtamadashiKamokuCode.Enter
        ' Offering SF2 and SF3 only here keeps guide paging tied to the account-code field.
        Try
            ' 案内前進キーのセット
            uclBaseFunction.SF2KeyText = SF2KeyText
            uclBaseFunction.SF2Enabled = True

            ' 案内後退キーのセット
            uclBaseFunction.SF3KeyText = SF3KeyText
            uclBaseFunction.SF3Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("頭出し科目コードにフォーカスした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' leaveイベント（頭出し科目コード）
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub uclAtamaDashiKamokuCode_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclAtamadashiKamokuCode.Leave
        Try
            ' 案内前進キーの消去
            uclBaseFunction.SF2KeyText = String.Empty
            uclBaseFunction.SF2Enabled = False

            ' 案内後退キーの消去
            uclBaseFunction.SF3KeyText = String.Empty
            uclBaseFunction.SF3Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("頭出し科目コードからフォーカスがはずれる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Validatedイベント（頭出し科目コード）
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub uclAtamaDashiKamokuCode_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclAtamadashiKamokuCode.Validated
        ' Once the typed code is confirmed, the sheet jumps to that account's row, if one matches.
        Try
            'リストのフォーカスを設定する
            SelectKamokuCode()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("頭出し科目コードが確定した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ガイドダイアログの項目選択イベント
    ''' </summary>
    Private Sub uclAtamaDashiKamokuCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclAtamadashiKamokuCode.GuideSelected
        Try
            ' Focus first moves to the next control in tab order, wrapping at the end, and then
            ' SelectKamokuCode repositions the sheet and may move focus into it.
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            SelectKamokuCode()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("頭出し科目コードでガイド選択された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' チェック変更（カーソル移動設定）
    ''' </summary>
    Private Sub optCursorIdoSettei0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optCursorIdoSettei1.CheckedChanged, optCursorIdoSettei0.CheckedChanged
        ' Shared by both radio buttons. Option 1 makes Enter move down the sheet and anything else
        ' makes it move right; F7 checks the same pair of options for its cursor step.
        Try
            If optCursorIdoSettei1.Checked = True Then
                dgdKoteihiHiritsuInfo.EnterMoveDirection = JalnorexMultiRowSheetEx.Direction.Down
            Else
                dgdKoteihiHiritsuInfo.EnterMoveDirection = JalnorexMultiRowSheetEx.Direction.Right
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("カーソル移動設定変更実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' enterイベント（シート）
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub dgdKoteihiHiritsuInfo_EnteredCell(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgdKoteihiHiritsuInfo.EnteredCell
        ' SetFunction runs on every cell entry, so F7 and F8 follow the cursor column as it moves
        ' within the sheet.
        Try
            ' キーのセット
            SetFunction()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("固定費比率シートにフォーカスした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' enterイベント（シート）
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub dgdKoteihiHiritsuInfo_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgdKoteihiHiritsuInfo.Enter
        ' Entering the sheet also sets F7 and F8 from the current active column, not only moving
        ' between cells.
        Try
            ' キーのセット
            SetFunction()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("固定費比率シートにフォーカスする時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' leaveイベント（シート）
    ''' </summary>
    ''' <param name="sender">イベントソース</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub dgdKoteihiHiritsuInfo_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgdKoteihiHiritsuInfo.Leave
        ' F7 and F8 act on the sheet's active cell, so they are withdrawn whenever focus leaves
        ' the sheet.
        Try
            ' 列項目複写キーの表示を消去
            uclBaseFunction.F7KeyText = String.Empty
            uclBaseFunction.F7Enabled = False

            ' 列複写キーの表示を消去
            uclBaseFunction.F8KeyText = String.Empty
            uclBaseFunction.F8Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#End Region

#Region "Private Methods"

    ''' <summary>
    ''' パターンリストを設定
    ''' </summary>
    Private Sub SetPatternList()

        'sheet上のカラムの変更の際の全クリア
        dgdKoteihiHiritsuInfo.Controller.InitSheet()
        ' Reset before loading so rows and values from an earlier load do not remain; MaxMRows is
        ' zeroed and only sized once the account list arrives.
        dgdKoteihiHiritsuInfo.Clear()

        ' 行数を設定
        dgdKoteihiHiritsuInfo.MaxMRows = 0

        ' 再描画禁止
        dgdKoteihiHiritsuInfo.Redraw = False

        Dim ZaiKbKoteihiHiritsuGenponGW As ZaiKbKoteihiHiritsuGenponBusinessLogicGW ' GWクラス

        ' システムサービス会計システム体系内部ID取得
        Dim taikeiNaibuID As Integer = CInt(MyDataHolder.GeneralData(0))

        ' One gateway instance serves all six GetData calls below.
        ZaiKbKoteihiHiritsuGenponGW = New ZaiKbKoteihiHiritsuGenponBusinessLogicGW

        '固定費ありの情報の取得
        KoteihiDataPatternA = New ZaiKbKoteihiHiritsuGenponResultData
        KoteihiDataPatternA.TaikeiNaibuID = taikeiNaibuID
        KoteihiDataPatternA.PatternKbn = KoteihiNashi
        ' This first request, sent with the KoteihiNashi pattern, is used only for its account
        ' rows; they fix the row count and the code and name columns.
        KoteihiDataPatternA.KanjoKamokuGenponData = ZaiKbKoteihiHiritsuGenponGW.GetData(UserContext, KoteihiDataPatternA).KanjoKamokuGenponData
        ' MaxMRows is set before any cell is written, because SetListRow and SetKoteihiListRow
        ' address rows by index.
        dgdKoteihiHiritsuInfo.MaxMRows = KoteihiDataPatternA.KanjoKamokuGenponData.M_ZaiKanjoKamokuGenpon.Count
        'タブで一覧セルを移動
        dgdKoteihiHiritsuInfo.Controller.IsMoveOnTab = True
        'タブでセルを行ごとループ
        dgdKoteihiHiritsuInfo.Controller.IsCellMoveOnTab = True
        dgdKoteihiHiritsuInfo.Controller.InitCell()
        ' Sized to the account count. With zero accounts, ReDim to -1 gives an empty array, and
        ' both loops below do nothing.
        ReDim m_kamokuNaibuIDList(KoteihiDataPatternA.KanjoKamokuGenponData.M_ZaiKanjoKamokuGenpon.Count - 1)
        '取得した行数分予定を作成
        For KanjoKamokuAIdx As Integer = 0 To KoteihiDataPatternA.KanjoKamokuGenponData.M_ZaiKanjoKamokuGenpon.Count - 1
            SetListRow(KanjoKamokuAIdx, KoteihiDataPatternA.KanjoKamokuGenponData.M_ZaiKanjoKamokuGenpon(KanjoKamokuAIdx))
            'データの仮保持
            m_kamokuNaibuIDList(KanjoKamokuAIdx) = KoteihiDataPatternA.KanjoKamokuGenponData.M_ZaiKanjoKamokuGenpon(KanjoKamokuAIdx).KamokuNaibuID
        Next

        '固定費がありパターンA
        KoteihiDataPatternA.PatternKbn = PatternA
        ' Pattern A reuses the same result object with only its pattern changed, so it holds both
        ' the account table and its own ratio table. Patterns B to E get new objects that hold
        ' ratio data only.
        KoteihiDataPatternA.KoteihiHiritsuGenponData = ZaiKbKoteihiHiritsuGenponGW.GetData(UserContext, KoteihiDataPatternA).KoteihiHiritsuGenponData
        '固定費比率の設定
        For KoteihiHiritsuAIdx As Integer = 0 To KoteihiDataPatternA.KoteihiHiritsuGenponData.M_ZaiKoteihiHiritsuGenpon.Count - 1
            ' Ratio row n is written to sheet row n, so ratio rows are taken to be in the same
            ' order as account rows; DataSave relies on the same pairing when it reads values
            ' back.
            SetKoteihiListRow(KoteihiHiritsuAIdx, KoteihiDataPatternA.KoteihiHiritsuGenponData.M_ZaiKoteihiHiritsuGenpon(KoteihiHiritsuAIdx))
        Next

        '固定費がありパターンB
        KoteihiDataPatternB = New ZaiKbKoteihiHiritsuGenponResultData
        KoteihiDataPatternB.TaikeiNaibuID = taikeiNaibuID
        KoteihiDataPatternB.PatternKbn = PatternB
        KoteihiDataPatternB.KoteihiHiritsuGenponData = ZaiKbKoteihiHiritsuGenponGW.GetData(UserContext, KoteihiDataPatternB).KoteihiHiritsuGenponData
        '固定費比率の設定
        For KoteihiHiritsuBIdx As Integer = 0 To KoteihiDataPatternB.KoteihiHiritsuGenponData.M_ZaiKoteihiHiritsuGenpon.Count - 1
            SetKoteihiListRow(KoteihiHiritsuBIdx, KoteihiDataPatternB.KoteihiHiritsuGenponData.M_ZaiKoteihiHiritsuGenpon(KoteihiHiritsuBIdx))
        Next

        '固定費がありパターンC
        KoteihiDataPatternC = New ZaiKbKoteihiHiritsuGenponResultData
        KoteihiDataPatternC.TaikeiNaibuID = taikeiNaibuID
        KoteihiDataPatternC.PatternKbn = PatternC
        KoteihiDataPatternC.KoteihiHiritsuGenponData = ZaiKbKoteihiHiritsuGenponGW.GetData(UserContext, KoteihiDataPatternC).KoteihiHiritsuGenponData
        '固定費比率の設定
        For KoteihiHiritsuCIdx As Integer = 0 To KoteihiDataPatternC.KoteihiHiritsuGenponData.M_ZaiKoteihiHiritsuGenpon.Count - 1
            SetKoteihiListRow(KoteihiHiritsuCIdx, KoteihiDataPatternC.KoteihiHiritsuGenponData.M_ZaiKoteihiHiritsuGenpon(KoteihiHiritsuCIdx))
        Next

        '固定費がありパターンD
        KoteihiDataPatternD = New ZaiKbKoteihiHiritsuGenponResultData
        KoteihiDataPatternD.TaikeiNaibuID = taikeiNaibuID
        KoteihiDataPatternD.PatternKbn = PatternD
        KoteihiDataPatternD.KoteihiHiritsuGenponData = ZaiKbKoteihiHiritsuGenponGW.GetData(UserContext, KoteihiDataPatternD).KoteihiHiritsuGenponData
        '固定費比率の設定
        For KoteihiHiritsuDIdx As Integer = 0 To KoteihiDataPatternD.KoteihiHiritsuGenponData.M_ZaiKoteihiHiritsuGenpon.Count - 1
            SetKoteihiListRow(KoteihiHiritsuDIdx, KoteihiDataPatternD.KoteihiHiritsuGenponData.M_ZaiKoteihiHiritsuGenpon(KoteihiHiritsuDIdx))
        Next

        '固定費がありパターンE
        KoteihiDataPatternE = New ZaiKbKoteihiHiritsuGenponResultData
        KoteihiDataPatternE.TaikeiNaibuID = taikeiNaibuID
        KoteihiDataPatternE.PatternKbn = PatternE
        ' Each pattern is a separate GetData round trip; if any of them throws, the load ends in
        ' Load's handler and the later pattern columns stay empty.
        KoteihiDataPatternE.KoteihiHiritsuGenponData = ZaiKbKoteihiHiritsuGenponGW.GetData(UserContext, KoteihiDataPatternE).KoteihiHiritsuGenponData
        '固定費比率の設定
        For KoteihiHiritsuEIdx As Integer = 0 To KoteihiDataPatternE.KoteihiHiritsuGenponData.M_ZaiKoteihiHiritsuGenpon.Count - 1
            SetKoteihiListRow(KoteihiHiritsuEIdx, KoteihiDataPatternE.KoteihiHiritsuGenponData.M_ZaiKoteihiHiritsuGenpon(KoteihiHiritsuEIdx))
        Next

        ' 再描画許可
        dgdKoteihiHiritsuInfo.Redraw = True

    End Sub

    ''' <summary>
    ''' リストBOXのRowにデータセット（科目）
    ''' </summary>
    ''' <param name="rowIndex">行インデックス</param>
    ''' <param name="rowData">予定データソース行</param>
    Private Sub SetListRow(ByVal rowIndex As Integer, ByVal rowData As ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow)
        ' Fills only the two descriptive columns; SetKoteihiListRow fills the pattern columns
        ' separately.
        dgdKoteihiHiritsuInfo.Item(rowIndex, KamokuCodeColum, 0).Value = rowData.NKamokuCode          '科目コード
        dgdKoteihiHiritsuInfo.Item(rowIndex, KamokuNameColum, 0).Value = rowData.NHyojiName           '科目名
    End Sub

    ''' <summary>
    ''' リストBOXのRowにデータセット（固定比率）
    ''' </summary>
    ''' <param name="rowIndex">行インデックス</param>
    ''' <param name="rowData">予定データソース行</param>
    Private Sub SetKoteihiListRow(ByVal rowIndex As Integer, ByVal rowData As ZaiKoteihiHiritsuGenponData.M_ZaiKoteihiHiritsuGenponRow)

        'パターンA
        If rowData.PatternKbn = PatternA Then
            ' The column is picked from the row's own PatternKbn, not from which pattern was
            ' requested. For example, a row whose PatternKbn is "2" goes to column 4, and a row
            ' matching none of the five codes writes nothing.
            dgdKoteihiHiritsuInfo.Item(rowIndex, ColumPatternA, 0).Value = rowData.NKoteihiHiritsu     '固定費比率
        End If

        'パターンB
        If rowData.PatternKbn = PatternB Then
            dgdKoteihiHiritsuInfo.Item(rowIndex, ColumPatternB, 0).Value = rowData.NKoteihiHiritsu     '固定費比率
        End If

        'パターンC
        If rowData.PatternKbn = PatternC Then
            dgdKoteihiHiritsuInfo.Item(rowIndex, ColumPatternC, 0).Value = rowData.NKoteihiHiritsu     '固定費比率
        End If

        'パターンD
        If rowData.PatternKbn = PatternD Then
            dgdKoteihiHiritsuInfo.Item(rowIndex, ColumPatternD, 0).Value = rowData.NKoteihiHiritsu     '固定費比率
        End If

        'パターンE
        If rowData.PatternKbn = PatternE Then
            dgdKoteihiHiritsuInfo.Item(rowIndex, ColumPatternE, 0).Value = rowData.NKoteihiHiritsu     '固定費比率
        End If

    End Sub

    ''' <summary>
    ''' コードでの科目選択処理
    ''' </summary>
    Private Sub SelectKamokuCode()

        ' Looks up the typed code in the sheet's code column. On the first exact text match, it
        ' scrolls that row to the top-left and activates its pattern A cell; with no match, the
        ' sheet and focus stay as they were.
        Dim i As Integer
        Dim KamokuCode As String

        ' 案内前進キーの消去
        uclBaseFunction.SF2KeyText = String.Empty
        uclBaseFunction.SF2Enabled = False

        ' 案内後退キーの消去
        uclBaseFunction.SF3KeyText = String.Empty
        uclBaseFunction.SF3Enabled = False

        ' 入力された科目コードの取得
        KamokuCode = NullReplace.NStr(uclAtamadashiKamokuCode.Text)

        '科目コードから取得
        For i = 0 To dgdKoteihiHiritsuInfo.MaxMRows - 1
            ' The comparison is on cell Text as strings, so the entered code must equal the
            ' displayed code exactly.
            If KamokuCode = dgdKoteihiHiritsuInfo.Item(i, KamokuCodeColum, 0).Text Then
                ZaiFw2GridUtility.ScrollTopLeft(dgdKoteihiHiritsuInfo, New MPosition(CInt(i), ColumPatternA, 0))
                dgdKoteihiHiritsuInfo.ActivePosition = New MPosition(CInt(i), ColumPatternA, 0)
                dgdKoteihiHiritsuInfo.Focus()
                Exit For
            End If
        Next

        ' The field is emptied whether or not a row was found, leaving it ready for the next
        ' lookup.
        uclAtamadashiKamokuCode.Text = String.Empty

    End Sub

    ''' <summary>
    ''' データ保存処理
    ''' </summary>
    Private Sub DataSave()

        ' For each pattern, reads every ratio cell back from its column, converts it with CInt and
        ' compares it with the fetched row at the same index. Only if at least one value differs
        ' is that pattern's whole table passed to SetData. For example, if only one pattern C cell
        ' was edited, exactly one SetData call is made, for pattern C.
        Dim i As Integer
        Dim Hiritsu As Integer
        Dim ZaiKbKoteihiHiritsuGenponGW As ZaiKbKoteihiHiritsuGenponBusinessLogicGW
        ' One parameter object serves every pattern; its three fields are overwritten before each
        ' SetData call, so nothing carries over from one pattern to the next.
        Dim ParamData As New ZaiKbKoteihiHiritsuGenponResultData

        ZaiKbKoteihiHiritsuGenponGW = New ZaiKbKoteihiHiritsuGenponBusinessLogicGW
        '変更された時はTrueになる
        Dim IsChangedA As Boolean = False
        'NコードtoIDと比率セット（パターンＡ）
        For i = 0 To KoteihiDataPatternA.KoteihiHiritsuGenponData.M_ZaiKoteihiHiritsuGenpon.Count - 1
            Dim cellPos As New MPosition(i, ColumPatternA, 0)
            ' The loop runs over this pattern's own ratio row count, so sheet rows beyond that
            ' count are not saved for this pattern.
            Hiritsu = CInt(dgdKoteihiHiritsuInfo.GetDBValue(cellPos))
            If KoteihiDataPatternA.KoteihiHiritsuGenponData.M_ZaiKoteihiHiritsuGenpon(i).KoteihiHiritsu <> Hiritsu Then
                ' The fetched row is updated in place, so the table handed to SetData carries the
                ' new value.
                KoteihiDataPatternA.KoteihiHiritsuGenponData.M_ZaiKoteihiHiritsuGenpon(i).KoteihiHiritsu = Hiritsu
                IsChangedA = True
            End If
        Next
        ' SetData is skipped entirely when nothing in this pattern changed.
        If IsChangedA = True Then
            ParamData.TaikeiNaibuID = KoteihiDataPatternA.TaikeiNaibuID
            ParamData.PatternKbn = KoteihiDataPatternA.PatternKbn
            ' After SetData, AcceptChanges commits the edited rows, so the dataset no longer
            ' reports them as modified.
            ParamData.KoteihiHiritsuGenponData = KoteihiDataPatternA.KoteihiHiritsuGenponData
            'DB更新
            ZaiKbKoteihiHiritsuGenponGW.SetData(Me.UserContext, ParamData)
            'データセットの変更反映
            KoteihiDataPatternA.KoteihiHiritsuGenponData.AcceptChanges()
        End If

        '変更された時はTrueになる
        Dim IsChangedB As Boolean = False
        'NコードtoIDと比率セット（パターンＢ）
        For i = 0 To KoteihiDataPatternB.KoteihiHiritsuGenponData.M_ZaiKoteihiHiritsuGenpon.Count - 1
            ' Patterns B to E repeat the pattern A steps, each against its own column and its own
            ' fetched table.
            Dim cellPos As New MPosition(i, ColumPatternB, 0)
            Hiritsu = CInt(dgdKoteihiHiritsuInfo.GetDBValue(cellPos))
            If KoteihiDataPatternB.KoteihiHiritsuGenponData.M_ZaiKoteihiHiritsuGenpon(i).KoteihiHiritsu <> Hiritsu Then
                KoteihiDataPatternB.KoteihiHiritsuGenponData.M_ZaiKoteihiHiritsuGenpon(i).KoteihiHiritsu = Hiritsu
                IsChangedB = True
            End If
        Next
        If IsChangedB = True Then
            ParamData.TaikeiNaibuID = KoteihiDataPatternB.TaikeiNaibuID
            ParamData.PatternKbn = KoteihiDataPatternB.PatternKbn
            ParamData.KoteihiHiritsuGenponData = KoteihiDataPatternB.KoteihiHiritsuGenponData
            'DB更新
            ZaiKbKoteihiHiritsuGenponGW.SetData(Me.UserContext, ParamData)
            'データセットの変更反映
            KoteihiDataPatternB.KoteihiHiritsuGenponData.AcceptChanges()
        End If

        '変更された時はTrueになる
        Dim IsChangedC As Boolean = False
        'NコードtoIDと比率セット（パターンＣ）
        For i = 0 To KoteihiDataPatternC.KoteihiHiritsuGenponData.M_ZaiKoteihiHiritsuGenpon.Count - 1
            Dim cellPos As New MPosition(i, ColumPatternC, 0)
            Hiritsu = CInt(dgdKoteihiHiritsuInfo.GetDBValue(cellPos))
            If KoteihiDataPatternC.KoteihiHiritsuGenponData.M_ZaiKoteihiHiritsuGenpon(i).KoteihiHiritsu <> Hiritsu Then
                KoteihiDataPatternC.KoteihiHiritsuGenponData.M_ZaiKoteihiHiritsuGenpon(i).KoteihiHiritsu = Hiritsu
                IsChangedC = True
            End If
        Next
        If IsChangedC = True Then
            ParamData.TaikeiNaibuID = KoteihiDataPatternC.TaikeiNaibuID
            ParamData.PatternKbn = KoteihiDataPatternC.PatternKbn
            ParamData.KoteihiHiritsuGenponData = KoteihiDataPatternC.KoteihiHiritsuGenponData
            'DB更新
            ZaiKbKoteihiHiritsuGenponGW.SetData(Me.UserContext, ParamData)
            'データセットの変更反映
            KoteihiDataPatternC.KoteihiHiritsuGenponData.AcceptChanges()
        End If

        '変更された時はTrueになる
        Dim IsChangedD As Boolean = False
        'NコードtoIDと比率セット（パターンＤ）
        For i = 0 To KoteihiDataPatternD.KoteihiHiritsuGenponData.M_ZaiKoteihiHiritsuGenpon.Count - 1
            Dim cellPos As New MPosition(i, ColumPatternD, 0)
            Hiritsu = CInt(dgdKoteihiHiritsuInfo.GetDBValue(cellPos))
            If KoteihiDataPatternD.KoteihiHiritsuGenponData.M_ZaiKoteihiHiritsuGenpon(i).KoteihiHiritsu <> Hiritsu Then
                KoteihiDataPatternD.KoteihiHiritsuGenponData.M_ZaiKoteihiHiritsuGenpon(i).KoteihiHiritsu = Hiritsu
                IsChangedD = True
            End If
        Next
        If IsChangedD = True Then
            ParamData.TaikeiNaibuID = KoteihiDataPatternD.TaikeiNaibuID
            ParamData.PatternKbn = KoteihiDataPatternD.PatternKbn
            ParamData.KoteihiHiritsuGenponData = KoteihiDataPatternD.KoteihiHiritsuGenponData
            'DB更新
            ZaiKbKoteihiHiritsuGenponGW.SetData(Me.UserContext, ParamData)
            'データセットの変更反映
            KoteihiDataPatternD.KoteihiHiritsuGenponData.AcceptChanges()

        End If

        '変更された時はTrueになる
        Dim IsChangedE As Boolean = False
        'NコードtoIDと比率セット（パターンＥ）
        For i = 0 To KoteihiDataPatternE.KoteihiHiritsuGenponData.M_ZaiKoteihiHiritsuGenpon.Count - 1
            Dim cellPos As New MPosition(i, ColumPatternE, 0)
            Hiritsu = CInt(dgdKoteihiHiritsuInfo.GetDBValue(cellPos))
            If KoteihiDataPatternE.KoteihiHiritsuGenponData.M_ZaiKoteihiHiritsuGenpon(i).KoteihiHiritsu <> Hiritsu Then
                KoteihiDataPatternE.KoteihiHiritsuGenponData.M_ZaiKoteihiHiritsuGenpon(i).KoteihiHiritsu = Hiritsu
                IsChangedE = True
            End If
        Next
        If IsChangedE = True Then
            ParamData.TaikeiNaibuID = KoteihiDataPatternE.TaikeiNaibuID
            ParamData.PatternKbn = KoteihiDataPatternE.PatternKbn
            ParamData.KoteihiHiritsuGenponData = KoteihiDataPatternE.KoteihiHiritsuGenponData
            'DB更新
            ZaiKbKoteihiHiritsuGenponGW.SetData(Me.UserContext, ParamData)
            'データセットの変更反映
            KoteihiDataPatternE.KoteihiHiritsuGenponData.AcceptChanges()
        End If

    End Sub

    ''' <summary>
    ''' キーのセット制御
    ''' </summary>
    Private Sub SetFunction()

        ' Turns F7 and F8 off in the first pattern column, where the column to the left is the
        ' account name, and turns them on in every other column.
        Dim col As Integer = Me.dgdKoteihiHiritsuInfo.ActivePosition.Column
        Dim row As Integer = Me.dgdKoteihiHiritsuInfo.ActivePosition.Row

        If col = ColumPatternA Then
            ' 列項目複写キーの表示を消去
            uclBaseFunction.F7KeyText = String.Empty
            uclBaseFunction.F7Enabled = False

            ' 列複写キーの表示を消去
            uclBaseFunction.F8KeyText = String.Empty
            uclBaseFunction.F8Enabled = False

        Else
            ' 列項目複写キーの表示
            uclBaseFunction.F7KeyText = F7KeyText
            uclBaseFunction.F7Enabled = True

            ' 列複写キーの表示
            uclBaseFunction.F8KeyText = F8KeyText
            uclBaseFunction.F8Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' 逆順に移動するための処理
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' Tab or Enter on either cursor-direction option jumps straight into the sheet at row 0,
        ' column 2 (pattern A), instead of going to the next control in tab order. Returning True
        ' marks the key as handled.
        If ActiveControl.Name.Equals(Me.optCursorIdoSettei0.Name) OrElse ActiveControl.Name.Equals(Me.optCursorIdoSettei1.Name) Then
            If (keyData = Keys.Tab OrElse keyData = Keys.Enter) Then
                dgdKoteihiHiritsuInfo.ActivePosition = New MPosition(0, 2, 0)
                Me.dgdKoteihiHiritsuInfo.Focus()
                Return True
            End If
        End If

        If ActiveControl.Name.Equals(Me.btnBaseAffirmation.Name) Then
            ' Shift+Enter, or Shift+Tab (Keys.Tab's value 9 equals LButton 1 Or Back 8), on the
            ' confirm button moves back into the sheet's bottom-right cell: the last row of the
            ' pattern E column.
            If keyData = (Keys.Enter Or Keys.Shift) OrElse keyData = (Keys.Shift Or Keys.LButton Or Keys.Back) Then
                dgdKoteihiHiritsuInfo.ActivePosition = New MPosition(dgdKoteihiHiritsuInfo.MaxMRows - 1, ColumPatternE, 0)
                Me.dgdKoteihiHiritsuInfo.Focus()
                Return True
            End If
        End If

        'それ以外の場合は本来の処理へ
        Return MyBase.ProcessDialogKey(keyData)

    End Function

#End Region

End Class
