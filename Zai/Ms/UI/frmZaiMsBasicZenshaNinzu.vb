' Runs one page of the multi-page frmZaiMsBasicInfoInput form. On it, a sheet holds monthly head
' counts per period: columns 0 to 2 take the values for SetteiKbn codes 0, 1 and 2, and column 3
' shows their row total. On load, the page takes the user context, the basic-info data and the
' ZaiZenshaNinzuData table from the parent form and fills the period combo. On each page entry it
' lays out the rows from the period's month info, loads the stored values and recomputes the
' totals. Edits go back into the table through PageSave and GetData, which write under the period
' held in cboKikbnValue, so a combo change saves the old period before the sheet is reloaded for
' the new one. isSetFlg marks programmatic updates so the combo handler skips them, and F7 pulls
' department-registered totals into columns 1 and 2 for the first period.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library
Imports GrapeCity.Win.ElTabelle


Partial Public Class frmZaiMsBasicZenshaNinzu

#Region "定数"
    ''' <summary>
    ''' Caption put on the F7 key by SetBtnBumonInyo when the department import is offered.
    ''' </summary>
    Private Const BumonInyo As String = "部門登録人数引用"
    ''' <summary>
    ''' Yakuin, Eigyo and Seizo are the SetteiKbn codes in the table. SetshtZenshaNinzu maps them to
    ''' sheet columns 0, 1 and 2, and GetData writes column i back under code CStr(i).
    ''' </summary>
    Private Const Yakuin As String = "0"
    Private Const Eigyo As String = "1"
    Private Const Seizo As String = "2"
    ''' <summary>
    ''' Gatsu is appended to a month number in row headers; Kessan replaces it when the month value
    ''' is 13.
    ''' </summary>
    Private Const Gatsu As String = "月"
    Private Const Kessan As String = "決算月"
#End Region

#Region "変数"
    ''' <summary>ユーザコンテクスト</summary>
    ''' <remarks></remarks>
    Private userContext As UserContextData
    ''' <summary>Function制御コントロール</summary>
    ''' <remarks></remarks>
    Private uclBaseFunction As JalnorexFunctionControl
    ''' <summary>基本情報データ</summary>
    ''' <remarks></remarks>
    Private basicInfoData As ZaiBasicInfoData
    ''' <summary>全社人数データ</summary>
    ''' <remarks></remarks>
    Private zenshaNinzuData As ZaiZenshaNinzuData
    ''' <summary>期コンボキー項目</summary>
    ''' <remarks></remarks>
    Private cboKikbnValue As Integer
    ''' <summary>セル初期化フラグ</summary>
    ''' <remarks></remarks>
    Private isSetFlg As Boolean = False
    ''' <summary>
    ''' Shared editor instances that SetshtZenshaNinzu assigns to whole rows: the read-only text
    ''' editor goes on disabled rows, and the number editors go on enabled rows and their total
    ''' cell. They are configured once in the Load handler.
    ''' </summary>
    Private objTextEditor As New GrapeCity.Win.ElTabelle.Editors.TextEditor
    Private defaultNumberEditor As New GrapeCity.Win.ElTabelle.Editors.NumberEditor
    Private objTextTotalEditor As New GrapeCity.Win.ElTabelle.Editors.TextEditor
    Private defaultNumberTotalEditor As New GrapeCity.Win.ElTabelle.Editors.NumberEditor
    ''' <summary>全社人数シート変更区分</summary>
    ''' <remarks></remarks>
    Private isShtChanged As Boolean = False
#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
    End Sub
#End Region

#Region "[イベント]フォームロード"
    ''' <summary>
    ''' [イベント]フォームロード
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiMsBasicZenshaNinzu_Load(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles MyBase.Load
        ' The parent form's ResultData supplies the data sets this page reads and that GetData
        ' writes into.
        Dim form As frmZaiMsBasicInfoInput
        Try
            form = CType(Me.ParentForm, frmZaiMsBasicInfoInput)
            btnAffirmation.MoveShiftEnter = False
            userContext = form.UserContext
            basicInfoData = form.ResultData.ZaiBasicInfoData
            zenshaNinzuData = form.ResultData.ZaiZenshaNinzuData
            ' F7 is driven through the parent's function-key control, found by name;
            ' SetBtnBumonInyo and PageBeforeSelect switch it on and off.
            uclBaseFunction = CType(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)

            '全社人数シートのエディット設定
            ''デフォルト・エディタの設定
            defaultNumberEditor.Format = New GrapeCity.Win.ElTabelle.Editors.NumberFormat("##,##0.00", "", "", "-", "", "", "")

            ' Edit and display formats match, so a value looks the same while editing. Input is
            ' bounded to 0 through 99999.99 with two decimals, and spinning is turned off.
            defaultNumberEditor.DisplayFormat = New GrapeCity.Win.ElTabelle.Editors.NumberFormat("##,##0.00", "", "", "-", "", "", "")
            defaultNumberEditor.MaxValue = 99999.99
            defaultNumberEditor.MinValue = 0
            defaultNumberEditor.ShowDropDown = GrapeCity.Win.ElTabelle.Editors.Visibility.Auto
            defaultNumberEditor.SpinOnKeys = False
            defaultNumberEditor.SpinIncrement = 0

            ' Read-only text editor for rows whose month is not valid in period 1.
            objTextEditor.ReadOnly = True

            '全社人数合計欄の設定
            defaultNumberTotalEditor.Format = New GrapeCity.Win.ElTabelle.Editors.NumberFormat("###,##0.00", "", "", "-", "", "", "")
            ' The total allows up to 999999.99 because it holds the sum of three cells of up to
            ' 99999.99 each. It is read-only since SumshtZenshaNinzu fills it.
            defaultNumberTotalEditor.DisplayFormat = New GrapeCity.Win.ElTabelle.Editors.NumberFormat("###,##0.00", "", "", "-", "", "", "")
            defaultNumberTotalEditor.MaxValue = 999999.99
            defaultNumberTotalEditor.MinValue = 0
            defaultNumberTotalEditor.ShowDropDown = GrapeCity.Win.ElTabelle.Editors.Visibility.Auto
            defaultNumberTotalEditor.SpinOnKeys = False
            defaultNumberTotalEditor.SpinIncrement = 0

            defaultNumberTotalEditor.ReadOnly = True

            '期コンボ

            SetCboKiKbn()
            ' Defaults to no auto-fill down the column, and to Enter moving right, because
            ' optCursorIdoSettei0 makes the CheckedChanged handler pick Right.
            optAutoTenkiKbn0.Checked = True
            optCursorIdoSettei0.Checked = True
        Catch ex As Exception
            ' A failure here leaves the page unusable, so the message is followed by closing the
            ' parent form.
            UIUtil.ShowErrorMessage("全社人数登録・訂正を読込む時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            ' 初期処理でエラーが発生した場合画面を閉じる
            Me.ParentForm.Close()
        Finally
            form = Nothing
        End Try
    End Sub
#End Region

#Region "[メソッド]PageAfterSelect"
    ''' <summary>
    ''' [メソッド]PageAfterSelect
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()
        ' Runs each time the page is shown: it refreshes F7, resets cell state, rebuilds rows and
        ' values for the selected period, then recomputes totals. Totals must come last because
        ' they read the cells just loaded.
        Try
            '確定ボタンのデフォルト設定不可
            SetBtnBumonInyo()
            'シートのタブ有効
            shtZenshaNinzu.Controller.IsCellMoveOnTab = True
            '選択不能セルの色
            shtZenshaNinzu.DisabledBackColor = Drawing.SystemColors.Control
            'セル状態の初期化
            shtZenshaNinzu.Controller.InitCell()
            'セルの設定
            SetshtZenshaNinzu()
            'セルの集計
            SumshtZenshaNinzu()
            ' When the parent reports IsPastNoEdit, the names of the confirm button, cursor panel
            ' and period combo are passed to ZaiFwUIUtil.SetPastNoEdit.
            If (CType(Me.ParentForm, frmZaiMsBasicInfoInput).IsPastNoEdit) Then
                Dim controllist As New List(Of String)
                controllist.Add(btnAffirmation.Name)
                controllist.Add(pnlCursorIdoSettei.Name)
                controllist.Add(cboKiKbn.Name)
                Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUIUtil.SetPastNoEdit(Me, controllist)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ページに移動してきたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "[メソッド]PageBeforeSelect"
    ''' <summary>
    ''' [メソッド]PageBeforeSelect
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean
        ' Validate commits the cell being edited so its LeaveEdit runs before saving. F7 is
        ' switched off and its caption cleared on leaving, since only SetBtnBumonInyo on this page
        ' turns it on. PageSave then copies the sheet into the table.
        Try
            Me.Validate()
            '部門登録人数入力ボタンのデフォルト設定
            uclBaseFunction.F7Enabled = False
            uclBaseFunction.F7KeyText = String.Empty
            Call PageSave()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function
#End Region

#Region "[イベント]全社人数シートのLeaveEdit"
    ''' <summary>
    ''' [イベント]全社人数シートコントロールのLeaveEdit
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtZenshaNinzu_LeaveEdit(ByVal sender As System.Object, _
            ByVal e As GrapeCity.Win.ElTabelle.LeaveEditEventArgs) Handles shtZenshaNinzu.LeaveEdit
        Dim col As Integer
        Try
            Dim val As Double
            Dim val2 As Double
            Dim iRow As Integer
            Dim iCol As Integer
            ' ActivePosition still names the cell being left. If its stored text equals the editor
            ' text, the method returns early, so an unchanged cell neither marks the sheet changed
            ' nor recomputes anything.
            iRow = Me.shtZenshaNinzu.ActivePosition.Row
            col = Me.shtZenshaNinzu.ActivePosition.Column
            If shtZenshaNinzu(col, iRow).Text = shtZenshaNinzu.ActiveCell.Text Then
                Return
            End If

            Me.shtZenshaNinzu.Redraw = False
            isShtChanged = True

            ' With auto-fill selected, the new value is copied into the same column for this row
            ' and every later enabled row, and then all totals are recomputed. Example: typing 5
            ' in row 2 of column 1 sets column 1 to 5 from row 2 to the last row wherever enabled.
            If optAutoTenkiKbn1.Checked Then
                For iCol = iRow To shtZenshaNinzu.MaxRows - 1
                    If shtZenshaNinzu(col, iCol).Enabled Then
                        shtZenshaNinzu(col, iCol).Value = shtZenshaNinzu.ActiveCell.Value
                    End If
                Next
                SumshtZenshaNinzu()
            End If

            ' The row total is the two other input columns plus the new text. Example: leaving
            ' column 1 with 2.50 while columns 0 and 2 hold 1.00 and 3.25 gives 6.75 in column 3.
            ' For a column outside 0 to 2, no Case matches, so only the active text is used.
            val = 0
            val2 = 0
            Select Case col
                Case 0
                    val = Double.Parse(shtZenshaNinzu(1, iRow).Text)
                    val2 = Double.Parse(shtZenshaNinzu(2, iRow).Text)
                Case 1
                    val = Double.Parse(shtZenshaNinzu(0, iRow).Text)
                    val2 = Double.Parse(shtZenshaNinzu(2, iRow).Text)
                Case 2
                    val = Double.Parse(shtZenshaNinzu(0, iRow).Text)
                    val2 = Double.Parse(shtZenshaNinzu(1, iRow).Text)

            End Select

            shtZenshaNinzu(3, iRow).Text = (val + val2 + Double.Parse(shtZenshaNinzu.ActiveCell.Text)).ToString
            Me.shtZenshaNinzu.Redraw = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("全社人数シートでセルが移動する時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "[イベント]カーソル移動設定Changed"
    ''' <summary>
    ''' [イベント]カーソル移動設定Changed
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optCursorIdoSettei0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCursorIdoSettei0.CheckedChanged, optCursorIdoSettei1.CheckedChanged
        ' Both option buttons share this handler: Enter moves down the column when
        ' optCursorIdoSettei1 is checked, and otherwise moves right along the row.
        Try
            'カーソル移動設定（エンター押された場合の移動方向）
            If optCursorIdoSettei1.Checked Then
                shtZenshaNinzu.EnterMoveDirection = JalnorexSheetEx.Direction.Down
            Else
                shtZenshaNinzu.EnterMoveDirection = JalnorexSheetEx.Direction.Right
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("カーソル移動設定が変更された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "[イベント]部門登録人数入力"
    ''' <summary>
    ''' [イベント]部門登録人数入力ボタン F7 イベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub F7KeyDown() Handles MyBase.F7KeyDown

        Try
            ' Validate commits a pending cell edit before the import overwrites cells.
            Me.Validate()

            ' Answering No to the Zai_Con_InnyoBumonNinzu confirmation returns without touching
            ' the sheet.
            If UIUtil.ShowMessage(userContext, "Zai_Con_InnyoBumonNinzu", "", "", "", "", "", "") = DialogResult.No Then
                Return
            End If

            Dim logic As New ZaiMsBasicInfoLogicGW
            ' The gateway returns per-category monthly totals. isShtChanged is set even when the
            ' result is empty, so the next GetData raises the update flag.
            Dim zenshaInyoData As CZaiZenshaNinzuShukeiData = logic.BumonTorokuNinzuInyo(userContext)
            logic = Nothing

            isShtChanged = True

            If zenshaInyoData.C_ZaiZenshaNinzuShukei.Count < 1 Then Return

            Me.shtZenshaNinzu.Redraw = False

            ' Summary rows with SetteiKbn 1 fill column 1 and those with 2 fill column 2; column 0
            ' is left as it is, and rows whose column 0 is disabled are skipped. The field name
            ' binds as "GokeiTsuki" & (ikikbn + 1) because & ranks below +, so row 0 reads
            ' GokeiTsuki1 and row 12 reads GokeiTsuki13.
            For iData As Integer = 0 To zenshaInyoData.C_ZaiZenshaNinzuShukei.Count - 1
                If zenshaInyoData.C_ZaiZenshaNinzuShukei(iData).SetteiKbn.Equals("1") Then
                    For ikikbn As Integer = 0 To Me.shtZenshaNinzu.MaxRows - 1
                        If shtZenshaNinzu(0, ikikbn).Enabled Then
                            Me.shtZenshaNinzu.SetDBValue(New Position(1, ikikbn), zenshaInyoData.C_ZaiZenshaNinzuShukei(iData).Item("GokeiTsuki" & ikikbn + 1), False, False, "オーバーフローが発生しました。")
                        End If
                    Next
                End If

                If zenshaInyoData.C_ZaiZenshaNinzuShukei(iData).SetteiKbn.Equals("2") Then
                    For ikikbn As Integer = 0 To Me.shtZenshaNinzu.MaxRows - 1
                        If shtZenshaNinzu(0, ikikbn).Enabled Then
                            Me.shtZenshaNinzu.SetDBValue(New Position(2, ikikbn), zenshaInyoData.C_ZaiZenshaNinzuShukei(iData).Item("GokeiTsuki" & ikikbn + 1), False, False, "オーバーフローが発生しました。")
                        End If
                    Next
                End If
            Next
            ' Totals are recomputed once, after all imported values are in place.
            SumshtZenshaNinzu()
            Me.shtZenshaNinzu.Redraw = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F7キーが押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "[イベント]cboKiKbn"
    ''' <summary>
    ''' [イベント]cboKiKbn_SelectedIndexChanged
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cboKiKbn_SelectedIndexChanged(ByVal sender As Object, _
             ByVal e As System.EventArgs) Handles cboKiKbn.SelectedIndexChanged
        ' isSetFlg is true while SetCboKiKbn sets the initial selection, so that change neither
        ' saves nor reloads.
        If isSetFlg Then
            Return
        End If

        ' PageSave must run first. The sheet still shows the old period and cboKikbnValue still
        ' holds it, so the edits go to that period's rows. GetData then moves cboKikbnValue to the
        ' new selection before the sheet is rebuilt and F7 is re-evaluated.
        PageSave()

        '全社人数セル値取得
        SetshtZenshaNinzu()

        '全社人数集計
        SumshtZenshaNinzu()

        '全社人数部門取込ボタン
        SetBtnBumonInyo()
    End Sub
#End Region

#Region "[イベント]btnAffirmation_Click"
    ''' <summary>
    ''' [イベント]btnAffirmation_Click
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnAffirmation_Click(ByVal sender As Object, _
            ByVal e As System.EventArgs) Handles btnAffirmation.Click
        ' On the last page the confirm button closes the parent form; otherwise it advances to the
        ' next page.
        Try
            If Me.IsLastPage Then
                Dim form As frmZaiMsBasicInfoInput
                form = CType(Me.ParentForm, frmZaiMsBasicInfoInput)
                form.Close()
            Else
                Me.MoveNext()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "特殊キー処理検知"
    ''' <summary>
    ''' 特殊キー処理検知
    ''' </summary>
    ''' <param name="keyData"></param>
    ''' <returns>特殊キー処理有無</returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Dim i As Integer

        Try

            '全社人数オプションボタンTab
            If Me.ActiveControl.Name = optCursorIdoSettei0.Name Then
                ' From this option button, Tab or Enter jumps into the sheet at the first enabled
                ' row of column 0. Returning True marks the key handled, so the default focus move
                ' does not run.
                Select Case keyData

                    'Tabキーを処理済みにする
                    Case Keys.Tab, Keys.Enter

                        ' Rows 0 to 12 are scanned. If none is enabled, focus still goes to the
                        ' sheet at its current position.
                        For i = 0 To 12
                            If shtZenshaNinzu(0, i).Enabled Then
                                shtZenshaNinzu.ActivePosition = New Position(0, i)
                                shtZenshaNinzu.Focus()
                                Exit For
                            End If
                        Next
                        shtZenshaNinzu.Focus()
                        Return True
                End Select

                '全社人数オプションボタンTab
            ElseIf Me.ActiveControl.Name = optCursorIdoSettei1.Name Then
                ' Same jump into the sheet as for optCursorIdoSettei0.
                Select Case keyData

                    'Tabキーを処理済みにする
                    Case Keys.Tab, Keys.Enter

                        For i = 0 To 12
                            If shtZenshaNinzu(0, i).Enabled Then
                                shtZenshaNinzu.ActivePosition = New Position(0, i)
                                shtZenshaNinzu.Focus()
                                Exit For
                            End If
                        Next
                        shtZenshaNinzu.Focus()
                        Return True

                End Select

            ElseIf Me.ActiveControl.Name = btnAffirmation.Name Then
                ' Shift+Tab or Shift+Enter from the confirm button goes back into the sheet at the
                ' last enabled row of column 2, the last input column, instead of to the previous
                ' control.
                If keyData = (Keys.Tab Or Keys.Shift) OrElse _
                   keyData = (Keys.Enter Or Keys.Shift) Then

                    For i = 12 To 0 Step -1
                        If shtZenshaNinzu(2, i).Enabled Then
                            shtZenshaNinzu.ActivePosition = New Position(2, i)
                            shtZenshaNinzu.Focus()
                            Exit For
                        End If
                    Next
                    Return True
                End If
            End If

            ' Other keys fall through to the base handling. After a caught exception, the function
            ' returns its default False.
            Return MyBase.ProcessDialogKey(keyData)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("特殊キー処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function
#End Region

#Region "期コンボにデータを設定する"
    ''' <summary>
    ''' 期コンボにデータを設定する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetCboKiKbn()
        Dim logic As New ZaiFwTsukisuCalcLogicGW
        Dim data() As ZaiFw6JigyoNendoData = logic.GetJigyoNendo(userContext)
        logic = Nothing

        Dim from As String
        Dim util As New DateUtil
        ' The list is walked from the second-to-last entry back to the first, so the last element
        ' of data is never listed and items appear in reverse order. Example: with four entries,
        ' the combo lists data(2), data(1) and data(0). Each item shows its from and to dates as
        ' era, year, month and day via DateUtil.ToJapaneseEra.
        For index As Integer = data.Length - 2 To 0 Step -1
            Dim era1 As JapaneseEra = util.ToJapaneseEra(data(index).FromJigyoNendo)
            Dim era2 As JapaneseEra = util.ToJapaneseEra(data(index).ToJigyoNendo)
            from = String.Format("{0}{1}年{2}月{3}日～{4}{5}年{6}月{7}日", _
                                 era1.Era, era1.Year, era1.Month, era1.Day, _
                                 era2.Era, era2.Year, era2.Month, era2.Day)
            Dim item As New GrapeCity.Win.Input.ComboItem
            item.Value = data(index).KiKbn
            item.Content = from
            cboKiKbn.Items.Add(item)
        Next

        ' Selecting index 0 under isSetFlg keeps the change handler from saving and reloading.
        ' Throughout the page the period number is taken as SelectedIndex + 1, not from the item
        ' Value, so the first item counts as period 1.
        isSetFlg = True
        cboKiKbn.SelectedIndex = 0
        cboKikbnValue = cboKiKbn.SelectedIndex + 1
        isSetFlg = False
    End Sub

#End Region

#Region "全社人数部門取込ボタン"

    ''' <summary>
    ''' The F7 import is offered only for period 1, when the first basic-info row has
    ''' BumonKanriShiyoKbn set and the parent is not IsPastNoEdit. Otherwise F7 is disabled and its
    ''' caption cleared.
    ''' </summary>
    Private Sub SetBtnBumonInyo()
        If cboKikbnValue = 1 AndAlso _
            basicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn AndAlso _
            Not CType(Me.ParentForm, frmZaiMsBasicInfoInput).IsPastNoEdit Then
            uclBaseFunction.F7Enabled = True
            uclBaseFunction.F7KeyText = BumonInyo
        Else
            uclBaseFunction.F7Enabled = False
            uclBaseFunction.F7KeyText = String.Empty
        End If
    End Sub

#End Region

#Region "全社人数設定"

    ''' <summary>
    ''' Rebuilds the sheet for the period selected in the combo: first the row layout from the month
    ''' info, then the values from the table. isSetFlg stays true throughout and is cleared on both
    ''' return paths.
    ''' </summary>
    Private Sub SetshtZenshaNinzu()
        isSetFlg = True
        Dim shtZenshaNinzu As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx = Me.shtZenshaNinzu
        shtZenshaNinzu.Redraw = False
        Dim iKikbn As Integer = cboKiKbn.SelectedIndex + 1

        Dim logic As New ZaiFwTsukisuCalcLogicGW
        Dim tsukiInfo As CZaiTsukisuData = logic.GetTsukiInfo(userContext, iKikbn)
        logic = Nothing

        '全期集約以外の場合
        If iKikbn.Equals(1) Then

            ' For period 1, only months whose YukoKbn is set get a caption, the number editor,
            ' enabled input and the read-only total editor in column 3. Other rows are blanked,
            ' given the read-only text editor and disabled. A month value of 13 is captioned
            ' Kessan; others show the number plus Gatsu.
            For cnt As Integer = 0 To Me.shtZenshaNinzu.MaxRows - 1
                If tsukiInfo.C_ZaiTsukisu(cnt).YukoKbn Then

                    If tsukiInfo.C_ZaiTsukisu(cnt).Tsuki.Equals(13) Then
                        shtZenshaNinzu.RowHeaders(0, cnt).Caption = Kessan
                    Else
                        shtZenshaNinzu.RowHeaders(0, cnt).Caption = tsukiInfo.C_ZaiTsukisu(cnt).Tsuki.ToString + Gatsu
                    End If
                    shtZenshaNinzu.Rows(cnt).Editor = defaultNumberEditor
                    shtZenshaNinzu.Rows(cnt).Enabled = True
                    shtZenshaNinzu.Item(3, cnt).Editor = defaultNumberTotalEditor
                Else
                    shtZenshaNinzu.RowHeaders(0, cnt).Caption = String.Empty
                    shtZenshaNinzu.Rows(cnt).Editor = objTextEditor
                    shtZenshaNinzu.Rows(cnt).Enabled = False
                End If
            Next

        Else
            ' For other periods every row is enabled with the number editor, and the column 3
            ' editor is not reassigned here.
            For cnt As Integer = 0 To Me.shtZenshaNinzu.MaxRows - 1
                If tsukiInfo.C_ZaiTsukisu(cnt).Tsuki.Equals(13) Then
                    shtZenshaNinzu.RowHeaders(0, cnt).Caption = Kessan
                Else
                    shtZenshaNinzu.RowHeaders(0, cnt).Caption = tsukiInfo.C_ZaiTsukisu(cnt).Tsuki.ToString + Gatsu
                End If
                shtZenshaNinzu.Rows(cnt).Editor = defaultNumberEditor
                shtZenshaNinzu.Rows(cnt).Enabled = True
            Next
        End If

        ' Rows of the current period are picked by comparing KiKbn with a quoted string, e.g.
        ' KiKbn ='2' for the second combo item.
        Dim bumonRows() As ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow = zenshaNinzuData.M_ZaiZenshaNinzu.Select("KiKbn =" & String.Format("'{0}'", iKikbn))

        ' With no stored rows, every enabled input cell is set to 0 so a new period starts from
        ' zero; disabled cells keep their contents.
        If bumonRows.Length = 0 Then
            For i As Integer = 0 To Me.shtZenshaNinzu.MaxRows - 1
                For j As Integer = 0 To 2
                    If shtZenshaNinzu(j, i).Enabled Then
                        shtZenshaNinzu(j, i).Value = 0
                    End If
                Next
            Next

            shtZenshaNinzu.Redraw = True
            isSetFlg = False

            Return

        End If

        ' Each stored row fills one column by its SetteiKbn, with Tsuki1 to Tsuki13 going to rows
        ' 0 to 12. NullReplace.NStr turns each field into text, and disabled cells are emptied so
        ' that SumshtZenshaNinzu reads them as 0.
        For i As Integer = 0 To bumonRows.Length - 1
            Select Case bumonRows(i).SetteiKbn
                Case Yakuin
                    For j As Integer = 1 To 13
                        If shtZenshaNinzu(0, j - 1).Enabled Then
                            shtZenshaNinzu(0, j - 1).Text = NullReplace.NStr(bumonRows(i).Item("Tsuki" & CStr(j)))
                        Else
                            shtZenshaNinzu(0, j - 1).Text = String.Empty
                        End If
                    Next

                Case Eigyo
                    For j As Integer = 1 To 13
                        If shtZenshaNinzu(1, j - 1).Enabled Then
                            shtZenshaNinzu(1, j - 1).Text = NullReplace.NStr(bumonRows(i).Item("Tsuki" & CStr(j)))
                        Else
                            shtZenshaNinzu(1, j - 1).Text = String.Empty
                        End If
                    Next

                Case Seizo
                    For j As Integer = 1 To 13
                        If shtZenshaNinzu(2, j - 1).Enabled Then
                            shtZenshaNinzu(2, j - 1).Text = NullReplace.NStr(bumonRows(i).Item("Tsuki" & CStr(j)))
                        Else
                            shtZenshaNinzu(2, j - 1).Text = String.Empty
                        End If
                    Next
            End Select

        Next

        shtZenshaNinzu.Redraw = True
        isSetFlg = False
    End Sub
#End Region

#Region "全社人数集計"

    ''' <summary>
    ''' Rewrites column 3 for every row as the sum of columns 0 to 2, with blank cells counted as 0;
    ''' e.g. 1.50, 2.00 and a blank give 3.50. Disabled totals are set to Nothing, and enabled ones
    ''' go through SetDBValue with an overflow message text.
    ''' </summary>
    Private Sub SumshtZenshaNinzu()
        isSetFlg = True

        Dim IKochi As Double
        Dim IZeiban As Double
        Dim ISokei As Double

        For iKikbn As Integer = 0 To Me.shtZenshaNinzu.MaxRows - 1
            IKochi = 0
            IZeiban = 0
            ISokei = 0

            If shtZenshaNinzu(0, iKikbn).Text <> String.Empty Then
                IKochi = Double.Parse(shtZenshaNinzu(0, iKikbn).Text)
            End If
            If shtZenshaNinzu(1, iKikbn).Text <> String.Empty Then
                IZeiban = Double.Parse(shtZenshaNinzu(1, iKikbn).Text)
            End If
            If shtZenshaNinzu(2, iKikbn).Text <> String.Empty Then
                ISokei = Double.Parse(shtZenshaNinzu(2, iKikbn).Text)
            End If

            If shtZenshaNinzu(3, iKikbn).Enabled Then
                shtZenshaNinzu.SetDBValue(New Position(3, iKikbn), (IKochi + IZeiban + ISokei), False, False, "オーバーフローが発生しました。")
            Else
                shtZenshaNinzu(3, iKikbn).Value = Nothing
            End If
        Next
        isSetFlg = False
    End Sub
#End Region

#Region "[メソッド]PageSave"
    ''' <summary>
    ''' [メソッド]PageSave
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean
        ' PageSave only delegates to GetData.
        GetData()
    End Function
#End Region

#Region "[メソッド]DBへのデータ転送"
    ''' <summary>
    ''' [メソッド]DBへのデータ転送
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub GetData()
        ' Copies columns 0 up to MaxColumns - 2 into the table under the period in cboKikbnValue,
        ' leaving out the last, total column. Each column becomes one row whose SetteiKbn is the
        ' column index. The parent's IsZenshaNinzuUpdate is raised once the sheet has been edited.
        Dim shtZenshaNinzu As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx = Me.shtZenshaNinzu
        If isShtChanged Then
            CType(Me.ParentForm, frmZaiMsBasicInfoInput).ResultData.IsZenshaNinzuUpdate = True
        End If

        ' A missing key row is created with all key fields and thirteen month values; an existing
        ' one has Tsuki1 to Tsuki13 overwritten. NullReplace.NDec converts each cell's text, and
        ' sheet row ind - 1 feeds field "Tsuki" & ind.
        For i As Integer = 0 To shtZenshaNinzu.MaxColumns - 2
            Dim row As ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow = _
                zenshaNinzuData.M_ZaiZenshaNinzu.FindByJimushoIDNaibuIDKiKbnSetteiKbn(userContext.JimushoID, _
                                                                                      userContext.Komonsaki.NaibuID, _
                                                                                      CStr(cboKikbnValue), CStr(i))
            '全社人数データの存在チェック
            If row Is Nothing Then
                Dim newRow As DataRow = zenshaNinzuData.M_ZaiZenshaNinzu.NewM_ZaiZenshaNinzuRow()
                newRow("JimushoID") = userContext.JimushoID
                newRow("NaibuID") = userContext.Komonsaki.NaibuID
                newRow("KiKbn") = cboKikbnValue
                newRow("SetteiKbn") = NullReplace.NStr(i)
                For ind As Integer = 1 To 13
                    newRow("Tsuki" & CStr(ind)) = NullReplace.NDec(shtZenshaNinzu(i, ind - 1).Text)
                Next
                zenshaNinzuData.M_ZaiZenshaNinzu.AddM_ZaiZenshaNinzuRow(CType(newRow, ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow))
            Else
                For ind As Integer = 1 To 13
                    row.Item("Tsuki" & CStr(ind)) = NullReplace.NDec(shtZenshaNinzu(i, ind - 1).Text)
                Next
            End If
        Next

        ' cboKikbnValue advances to the current selection only after saving, which is what lets
        ' the combo handler save the previous period first.
        cboKikbnValue = cboKiKbn.SelectedIndex + 1
    End Sub
#End Region

End Class
