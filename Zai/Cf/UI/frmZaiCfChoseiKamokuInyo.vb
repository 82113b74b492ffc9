' Edits the list of accounts that an adjustment account draws its cash-flow figures from, in a
' worksheet whose rows mirror the rows of a typed DataSet table. Load fetches the category names
' and the saved rows through the service gateway, and SetSheet fills the worksheet from them.
' Every row carries a serial number in the Renban column, which GetRowData uses to find the
' matching DataSet row when rows are added, inserted, deleted or saved. Cell leave, key and
' guide-close events run one chain: commit the edit, look up names, fill in the sub-account, then
' validate with IsErrorCheck, reopening the lookup guide when a check fails. Closeing removes
' blank rows, copies the worksheet values back into the DataSet and saves it through the gateway.
' comboBoxListCreate has to run before any row is filled, because row types and quote types are
' stored as display texts that it reads from the category data.
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class frmZaiCfChoseiKamokuInyo
    Inherits Zai.Fw.UI.ZaiFwUserControlBase

#Region "変数"

    'シート列
    Private Const ShikibetsuKamokuKbnColum As Integer = 0
    ''' <summary>
    ''' Column indexes into shtKamokuList, in left-to-right order. The Tab and Enter navigation in
    ''' shtKamokuList_KeyDown relies on this order.
    ''' </summary>
    Private Const ZaimuKamokuCodeColum As Integer = 1
    Private Const ZaimuKamokuNameColum As Integer = 2
    Private Const HojoKamokuCodeColum As Integer = 3
    Private Const HojoKamokuNameColum As Integer = 4
    Private Const InyoKbnColum As Integer = 5
    ''' <summary>
    ''' The Renban column holds the row's serial number, and that number is the only link between a
    ''' worksheet row and its DataSet row.
    ''' </summary>
    Private Const RenbanColum As Integer = 6
    ''' <summary>
    ''' Message ID passed to UIUtil.ShowMessage for the row-delete confirmation in F8keyDown.
    ''' </summary>
    Private Const RowDeleteMessage As String = "Zai_Con_Delete"

    ''' <summary>
    ''' Row height applied again after every AddLine or InsertLine, because new lines do not keep
    ''' the sheet's row height.
    ''' </summary>
    Private Const RowHight As Integer = 20
    Private Const Zenshin As Boolean = True
    Private Const Kotai As Boolean = False

    ''' <summary>
    ''' 詳細設定データホルダー
    ''' </summary>
    ''' <remarks></remarks>
    Private shosaiSetteiDataholder As ZaiCfChoseiKamokuShosaiSetteiHolder

    '''<summary>
    ''' 訂正科目の詳細設定データ変数
    ''' </summary>
    ''' <remarks></remarks>
    Private InyoKomokuData As Zai.Cf.Data.CZaiCfChoseiKamokuInyoKomokuData
    ''' <summary>
    ''' Category name master, loaded once in Load. comboBoxListCreate filters its DefaultView to
    ''' build both combo lists, and the Disposed handler disposes it.
    ''' </summary>
    Private kbnNameData As Zai.Fw.Data.ZaiKbnNameInfoData
    Private isGuideOpen As Boolean = False
    ''' <summary>
    ''' True only while F8keyDown runs. Cell leaves caused by the row removal then only close the
    ''' guides and skip validation.
    ''' </summary>
    Private isRowDelete As Boolean = False
    Private isRowInsert As Boolean = False
    ''' <summary>
    ''' Parent form, cast in Load. The parent must be this form type, otherwise the cast throws and
    ''' the Load error message is shown.
    ''' </summary>
    Private kamokuShosaiSettei As frmZaiCfChoseiKamokuShosaiSettei
    ''' <summary>
    ''' Combo editor instances captured from row 0 in SetSheet. The same instances are filled once
    ''' and assigned to every row, including the row that F8keyDown rebuilds.
    ''' </summary>
    Private copyShikibetuComboBox As GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor
    Private copyInyoComboBox As GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor
    Private copyInyoComboBoxClear As GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor

    ''' <summary>
    ''' Display texts of category items 1 and 2 from the row-type list. The worksheet stores only
    ''' this text, so every row-type decision compares a cell's text against these two fields.
    ''' </summary>
    Private kanjoKamokuMark As String
    Private gokeiKamokuMark As String

    ''' <summary>
    ''' Display texts of quote-type codes "0" to "4". SetSheet maps each code to its text, and
    ''' Closeing maps the text back to the code.
    ''' </summary>
    Private inyoKbnZoGenSagaku As String
    Private inyoKbnKarikataHassei As String
    Private inyoKbnKashikataHasse As String
    Private inyoKbnKishuZan As String
    Private inyoKbnKimathuZan As String
    ''' <summary>
    ''' Highest serial number already stored in the database for this account. GetMaxRenban never
    ''' returns less than this, so serial numbers of rows deleted during the session are not reused.
    ''' </summary>
    Private DBMaxRenban As Integer

    ''' <summary>
    ''' IME handler whose ResultString event starts the account-guide search. OpenGuide points it at
    ''' the sheet's IME for account-code cells and clears it for total-account cells, and a
    ''' cancelled account guide clears it too.
    ''' </summary>
    Friend WithEvents furigana As GrapeCity.Win.ElTabelle.ImeHandler = New GrapeCity.Win.ElTabelle.ImeHandler()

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

    ''' <summary>
    ''' 画面ロード時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiCfChoseiKamokuInyo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Any failure in the loading steps is reported with a single message box, and the sheet is
        ' left in whatever state it reached.
        Try
            furigana = New GrapeCity.Win.ElTabelle.ImeHandler()
            ' Redraw stays off until SetSheet has built every row, so rows do not flicker while
            ' they are added one by one.
            shtKamokuList.Redraw = False
            ' Automatic moves on Enter and Tab are turned off because shtKamokuList_KeyDown does
            ' its own cell-to-cell navigation, including skipping a disabled sub-account cell.
            shtKamokuList.Controller.IsFocusMoveOnEnter = False
            shtKamokuList.Controller.IsMoveOnTab = False

            Dim ZaiCfChoseiKamokuInyoLogicGW1 As New Zai.Cf.UI.ServiceGateway.ZaiCfChoseiKamokuInyoLogicGW
            kbnNameData = ZaiCfChoseiKamokuInyoLogicGW1.GetkbnNameInfo(Me.UserContext)
            ' The parent form's holder supplies the input category and internal account ID, which
            ' are the keys for loading here and for saving in Closeing.
            kamokuShosaiSettei = CType(Me.ParentForm, frmZaiCfChoseiKamokuShosaiSettei)
            shosaiSetteiDataholder = New ZaiCfChoseiKamokuShosaiSetteiHolder
            shosaiSetteiDataholder = kamokuShosaiSettei.choseiKamokuShosaiSetteiData
            Dim ChoseiInputKbn As String = shosaiSetteiDataholder.ZaiChoseiKamokuInput.ChoseiInputKbn
            Dim ChoseiKamokuNaibuID As Integer = shosaiSetteiDataholder.ZaiChoseiKamoku.ChoseiKamokuNaibuID
            InyoKomokuData = New Zai.Cf.Data.CZaiCfChoseiKamokuInyoKomokuData
            ' Loads the saved quote rows for this adjustment account, keyed by input category and
            ' internal ID.
            InyoKomokuData = ZaiCfChoseiKamokuInyoLogicGW1.GetCfChoseiKamokuShosaiSettei(Me.UserContext, ChoseiInputKbn, ChoseiKamokuNaibuID)
            ' AcceptChanges marks the loaded rows as Unchanged. Only the additions, edits and
            ' deletions made on this screen then carry a row state when the DataSet goes back to
            ' the gateway.
            InyoKomokuData.AcceptChanges()
            ' Loaded once here and used as a floor by GetMaxRenban.
            DBMaxRenban = ZaiCfChoseiKamokuInyoLogicGW1.GetMaxRenban(Me.UserContext, ChoseiInputKbn, ChoseiKamokuNaibuID)

            'ガイドの初期化
            Me.guiKamokuGuide.ParentForm = Me.ParentForm
            ' Each guide is given the parent form before InitializeGuide runs.
            Me.guiHojoGuide.ParentForm = Me.ParentForm
            Me.guiGokeiGuide.ParentForm = Me.ParentForm
            Me.guiKamokuGuide.InitializeGuide()
            Me.guiHojoGuide.InitializeGuide()
            Me.guiGokeiGuide.InitializeGuide()

            'シートの設定
            SetSheet()
            shtKamokuList.Redraw = True
            _furigana = shtKamokuList.Ime

            ' Starts the cursor in the account-code column of the first row, which also fires
            ' EnteredCell and opens its guide.
            If shtKamokuList.MaxRows > 0 Then
                shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(ZaimuKamokuCodeColum, 0)
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", _
                                                 ex, _
                                                 MessageBoxButtons.OK, _
                                                 MessageBoxIcon.Error, _
                                                 False)
        End Try

    End Sub

    ''' <summary>
    ''' 破棄時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiCfChoseiKamokuInyo_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed

        ' Releases the three guides and the category data, and drops the references. Any exception
        ' during teardown is swallowed so disposal always completes.
        Try
            If Not guiKamokuGuide Is Nothing Then
                guiKamokuGuide.Dispose()
            End If
            guiKamokuGuide = Nothing
            If Not guiHojoGuide Is Nothing Then
                guiHojoGuide.Dispose()
            End If
            guiHojoGuide = Nothing
            If Not guiGokeiGuide Is Nothing Then
                guiGokeiGuide.Dispose()
            End If
            guiGokeiGuide = Nothing
            shosaiSetteiDataholder = Nothing
            InyoKomokuData = Nothing
            If Not kbnNameData Is Nothing Then
                kbnNameData.Dispose()
            End If
            kbnNameData = Nothing
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' シートの設定を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetSheet()


        'シート初期化
        shtKamokuList.Controller.InitCell()
        'シートの行数初期化
        shtKamokuList.MaxRows = 1

        ' Resets the sheet to a single row and clears its data cells before the combo editors are
        ' captured and the rows are rebuilt.
        shtKamokuList.Clear(New GrapeCity.Win.ElTabelle.Range(0, 0, 5, shtKamokuList.MaxRows - 1), GrapeCity.Win.ElTabelle.DataTransferMode.Data)

        'コンボリストを0行目にコピー
        shtKamokuList.Controller.CopyLine(ShikibetsuKamokuKbnColum, 0)

        'コピーされたコンボボックスオブジェクトを変数に保持
        copyInyoComboBox = shtKamokuList(InyoKbnColum, 0).Editor
        copyShikibetuComboBox = shtKamokuList(ShikibetsuKamokuKbnColum, 0).Editor
        'コンボリストを作成
        Call comboBoxListCreate()

        ' With no saved rows, the sheet gets one default row: account-type mark, default quote
        ' type, the next serial number, and a DataSet row with the matching codes ("1", "0", null
        ' IDs, KagenKbn "0"). For example, if DBMaxRenban is 4, both the cell and the DataSet row
        ' get serial number 5.
        If InyoKomokuData.C_ZaiCFChoseiKamokuInyoKomokuData.Count = 0 Then
            Dim nextRenban As Integer = GetMaxRenban() + 1
            shtKamokuList(ShikibetsuKamokuKbnColum, 0).Text = kanjoKamokuMark
            shtKamokuList(InyoKbnColum, 0).Text = inyoKbnZoGenSagaku
            shtKamokuList(RenbanColum, 0).Text = Framework.Library.NullReplace.NStr(nextRenban)
            ' The sub-account cell is greyed here, but unlike SetDefalutRow it is not disabled.
            shtKamokuList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(HojoKamokuCodeColum, 0), System.Drawing.SystemColors.Control)
            shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(ShikibetsuKamokuKbnColum, 0)
            shtKamokuList.Focus()
            Dim newRow As Zai.Cf.Data.CZaiCfChoseiKamokuInyoKomokuData.C_ZaiCFChoseiKamokuInyoKomokuDataRow
            newRow = InyoKomokuData.C_ZaiCFChoseiKamokuInyoKomokuData.NewC_ZaiCFChoseiKamokuInyoKomokuDataRow
            newRow.Renban = nextRenban
            newRow.ShikibetsuKamokuKbn = "1"
            newRow.InyoKbn = "0"
            newRow.NShikibetsuKamokuNaibuID = DBNull.Value
            newRow.NHojoNaibuID = DBNull.Value
            newRow.KagenKbn = "0"
            InyoKomokuData.C_ZaiCFChoseiKamokuInyoKomokuData.AddC_ZaiCFChoseiKamokuInyoKomokuDataRow(newRow)
            Exit Sub
        End If

        Dim i As Integer
        ' The sheet already has one row, so Count - 1 lines are added. For example, 3 saved rows
        ' call AddLine twice, giving 3 rows in total.
        For i = 0 To InyoKomokuData.C_ZaiCFChoseiKamokuInyoKomokuData.Count - 2
            shtKamokuList.Controller.AddLine()
            shtKamokuList.Rows.SetAllRowsHeight(RowHight)
        Next

        Dim j As Integer
        For j = 0 To InyoKomokuData.C_ZaiCFChoseiKamokuInyoKomokuData.Count - 1

            ' Row type "1" shows the account mark. A blank sub-account code disables and greys the
            ' sub-account cell. Row type "2" shows the total-account mark and always disables the
            ' sub-account. Any other type leaves the type cell blank.
            If Me.InyoKomokuData.C_ZaiCFChoseiKamokuInyoKomokuData(j).ShikibetsuKamokuKbn = "1" Then
                shtKamokuList(ShikibetsuKamokuKbnColum, j).Text = kanjoKamokuMark
                shtKamokuList(ZaimuKamokuCodeColum, j).Text = Me.InyoKomokuData.C_ZaiCFChoseiKamokuInyoKomokuData(j).KanjoGokeiCodeChar.Trim
                shtKamokuList(ZaimuKamokuNameColum, j).Text = Me.InyoKomokuData.C_ZaiCFChoseiKamokuInyoKomokuData(j).KanjoGokeiHyojiName
                If Not String.Empty.Equals(Me.InyoKomokuData.C_ZaiCFChoseiKamokuInyoKomokuData(j).HojoCode) Then
                    shtKamokuList(HojoKamokuCodeColum, j).Text = Me.InyoKomokuData.C_ZaiCFChoseiKamokuInyoKomokuData(j).HojoCode
                    shtKamokuList(HojoKamokuNameColum, j).Text = Me.InyoKomokuData.C_ZaiCFChoseiKamokuInyoKomokuData(j).HojoName
                Else
                    shtKamokuList(HojoKamokuCodeColum, j).Enabled = False
                    shtKamokuList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(HojoKamokuCodeColum, j), System.Drawing.SystemColors.Control)

                End If
            ElseIf Me.InyoKomokuData.C_ZaiCFChoseiKamokuInyoKomokuData(j).ShikibetsuKamokuKbn = "2" Then

                shtKamokuList(ShikibetsuKamokuKbnColum, j).Text = gokeiKamokuMark
                shtKamokuList(ZaimuKamokuCodeColum, j).Text = Me.InyoKomokuData.C_ZaiCFChoseiKamokuInyoKomokuData(j).KanjoGokeiCodeChar.Trim
                shtKamokuList(ZaimuKamokuNameColum, j).Text = Me.InyoKomokuData.C_ZaiCFChoseiKamokuInyoKomokuData(j).KanjoGokeiHyojiName

                shtKamokuList(HojoKamokuCodeColum, j).Enabled = False
                shtKamokuList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(HojoKamokuCodeColum, j), System.Drawing.SystemColors.Control)

            End If

            ' Maps the stored quote code to its display text. An unknown code falls back to the
            ' text for code "0".
            Select Case Me.InyoKomokuData.C_ZaiCFChoseiKamokuInyoKomokuData(j).InyoKbn
                Case "0"
                    shtKamokuList(InyoKbnColum, j).Text = inyoKbnZoGenSagaku
                Case "1"
                    shtKamokuList(InyoKbnColum, j).Text = inyoKbnKarikataHassei
                Case "2"
                    shtKamokuList(InyoKbnColum, j).Text = inyoKbnKashikataHasse
                Case "3"
                    shtKamokuList(InyoKbnColum, j).Text = inyoKbnKishuZan
                Case "4"
                    shtKamokuList(InyoKbnColum, j).Text = inyoKbnKimathuZan
                Case Else
                    shtKamokuList(InyoKbnColum, j).Text = inyoKbnZoGenSagaku
            End Select
            ' Writes the serial number that ties this worksheet row to DataSet row j.
            shtKamokuList(RenbanColum, j).Value = Me.InyoKomokuData.C_ZaiCFChoseiKamokuInyoKomokuData(j).Renban

        Next

    End Sub


    ''' <summary>
    ''' During a row delete, validation is skipped and only the guides are closed, so the removal is
    ''' not blocked by an error check on a row that is going away.
    ''' </summary>
    Private Sub shtKamokuList_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtKamokuList.LeaveCell

        '行削除時の処理
        If isRowDelete Then
            guiKamokuGuide.DeleteGuide()
            guiHojoGuide.DeleteGuide()
            guiGokeiGuide.DeleteGuide()
            Exit Sub
        End If
        shtKamokuList.Redraw = False

        ' Cancelling the leave keeps focus on the cell when validation fails. AllLeaveCell returns
        ' True exactly in that case.
        e.Cancel = AllLeaveCell(shtKamokuList.ActivePosition.Column, shtKamokuList.ActivePosition.Row)

        shtKamokuList.Redraw = True

    End Sub

    ''' <summary>
    ''' Runs the same validation when focus leaves the whole sheet. On failure it exits early, and
    ''' AllLeaveCell has already turned redraw back on.
    ''' </summary>
    Private Sub shtKamokuList_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtKamokuList.Leave

        '再描画を止める
        shtKamokuList.Redraw = False
        '全てのリーブセルの処理を行う
        If AllLeaveCell(shtKamokuList.ActivePosition.Column, shtKamokuList.ActivePosition.Row) Then
            Exit Sub
        End If
        ' SF2 page-scrolling applies only to guides, so it is disabled once focus leaves the
        ' sheet.
        kamokuShosaiSettei.SF2Key_Enabled(False)
        shtKamokuList.Redraw = True

    End Sub

    ''' <summary>
    ''' シートにフォーカスが来た時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtKamokuList_EnteredCell(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtKamokuList.EnteredCell

        ' Entering a code cell opens the matching guide, and SF2 is enabled only while such a
        ' guide is available. Other columns disable it.
        Try
            Dim isPopGuideOpen As Boolean = False
            If (shtKamokuList.ActivePosition.Column = ZaimuKamokuCodeColum OrElse shtKamokuList.ActivePosition.Column = HojoKamokuCodeColum) Then
                OpenGuide(shtKamokuList.ActivePosition.Column, shtKamokuList.ActivePosition.Row)
                isPopGuideOpen = True
            End If

            kamokuShosaiSettei.SF2Key_Enabled(isPopGuideOpen)
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("使用勘定科目一覧シート内にフォーカスが移動した場合の処理でエラーが発生しました。", _
                                                 ex, _
                                                 MessageBoxButtons.OK, _
                                                 MessageBoxIcon.Error, _
                                                 False)
        End Try

    End Sub

    ''' <summary>
    ''' 科目コードから名称を取得し表示する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetKamokuName()
        ' Refreshes the name cell from the code cell of the active row, using the guide that
        ' matches the row's type. Nothing happens for other columns or for a row with a blank
        ' type.
        Try

            Dim currentRow As Integer = shtKamokuList.ActivePosition.Row
            Dim currentColum As Integer = shtKamokuList.ActivePosition.Column

            '科目コードを変更
            If shtKamokuList.ActivePosition.Column = ZaimuKamokuCodeColum Then
                If shtKamokuList(ShikibetsuKamokuKbnColum, currentRow).Text = kanjoKamokuMark Then
                    ' The typed code goes through NInt, then GetKamokuNaibuID, then GetKamokuName.
                    ' The name therefore reflects whatever internal ID the guide resolves for that
                    ' code.
                    shtKamokuList(ZaimuKamokuNameColum, currentRow).Text = Me.guiKamokuGuide.GetKamokuName(Me.guiKamokuGuide.GetKamokuNaibuID(Framework.Library.NullReplace.NInt(shtKamokuList.ActiveCell.Text)))
                ElseIf shtKamokuList(ShikibetsuKamokuKbnColum, currentRow).Text = gokeiKamokuMark Then
                    shtKamokuList(ZaimuKamokuNameColum, currentRow).Text = Me.guiGokeiGuide.GetKamokuName(Me.guiGokeiGuide.GetKamokuNaibuID(Framework.Library.NullReplace.NInt(shtKamokuList.ActiveCell.Text)))
                End If
            ElseIf shtKamokuList.ActivePosition.Column = HojoKamokuCodeColum Then
                ' hojoKamokuHokanLogic runs first, so a blank sub-account code may already have
                ' been turned into "***" or blanks. The sub guide is then scoped to the row's
                ' account before the name lookup.
                hojoKamokuHokanLogic(shtKamokuList.ActivePosition.Row)
                Dim kamokuNaibuID1 As Integer = Me.guiKamokuGuide.GetKamokuNaibuID(Framework.Library.NullReplace.NInt(shtKamokuList(ZaimuKamokuCodeColum, currentRow).Text))
                Me.guiHojoGuide.KamokuNaibuID = kamokuNaibuID1

                shtKamokuList(HojoKamokuNameColum, currentRow).Text = Me.guiHojoGuide.GetHojoName(Me.guiHojoGuide.GetHojoNaibuID(shtKamokuList.ActiveCell.Text))

            End If

            ' Commits the active cell's edit.
            shtKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.Return)

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("科目コードの値が変化した時の処理でエラーが発生しました。", _
                                                 ex, _
                                                 MessageBoxButtons.OK, _
                                                 MessageBoxIcon.Error, _
                                                 False)
        End Try


    End Sub

    ''' <summary>
    ''' ポップアップガイドが閉じた時に呼ばれる
    ''' </summary>
    ''' <param name="SelectData">選択された行</param>
    ''' <param name="IsOKClose">OKで閉じたか？</param>
    ''' <remarks></remarks>
    Private Sub kamokuGuide_Close(ByVal SelectData As System.Data.DataSet, ByVal IsOKClose As Boolean) _
                                   Handles guiGokeiGuide.GuideClose, guiKamokuGuide.GuideClose, guiHojoGuide.GuideClose

        ' One handler serves all three guides. The row type and the active column decide which
        ' guide's selection is being applied.
        Try

            Dim currentRow As Integer = shtKamokuList.ActivePosition.Row
            Dim currentColum As Integer = shtKamokuList.ActivePosition.Column
            Dim getData As Object = Nothing
            isGuideOpen = False
            If IsOKClose Then

                ' The selection's first column of its first row is taken as the chosen key. When
                ' IsOKClose is True the DataSet is expected to contain at least one row.
                getData = SelectData.Tables(0).Rows(0)(0)

                If shtKamokuList(ShikibetsuKamokuKbnColum, currentRow).Text = kanjoKamokuMark Then

                    ' For an account row in the code column, the selected account's trimmed code
                    ' is written. If that changes the cell's text, the old sub-account code and
                    ' name are cleared because they belonged to the previous account.
                    If shtKamokuList.ActivePosition.Column = ZaimuKamokuCodeColum Then
                        Dim selctrow As Zai.Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.guiKamokuGuide.GetSelectRow(Me.guiKamokuGuide.GetKamokuNaibuID(Framework.Library.NullReplace.NInt(getData)))
                        shtKamokuList.ActiveCell.Value = selctrow.KamokuCodeChar.Trim
                        If IsValueChange() Then
                            shtKamokuList(HojoKamokuCodeColum, shtKamokuList.ActivePosition.Row).Value = String.Empty
                            shtKamokuList(HojoKamokuNameColum, shtKamokuList.ActivePosition.Row).Value = String.Empty
                        End If
                    End If
                End If

                If shtKamokuList(ShikibetsuKamokuKbnColum, currentRow).Text = kanjoKamokuMark AndAlso shtKamokuList.ActivePosition.Column = HojoKamokuCodeColum Then

                    ' "***" means all sub-accounts and is written through as is. Any other key is
                    ' resolved within the current row's account to get the sub-account code.
                    If Framework.Library.NullReplace.NStr(getData) = "***" Then
                        shtKamokuList.ActiveCell.Value = "***"
                    Else
                        Dim kamokuNaibuID As Integer = Me.guiKamokuGuide.GetKamokuNaibuID(Framework.Library.NullReplace.NInt(shtKamokuList(ZaimuKamokuCodeColum, currentRow).Text))
                        Me.guiHojoGuide.KamokuNaibuID = kamokuNaibuID
                        Dim selctrow As Zai.Fw.Data.ZaiHojoKamokuData.M_ZaiHojoKamokuRow = Me.guiHojoGuide.GetSelectRow(Me.guiHojoGuide.GetHojoNaibuID(Framework.Library.NullReplace.NStr(getData)))
                        shtKamokuList.ActiveCell.Value = selctrow.HojoCode
                    End If

                ElseIf shtKamokuList(ShikibetsuKamokuKbnColum, currentRow).Text = gokeiKamokuMark Then
                    Dim selctrow As Zai.Fw.Data.ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow = Me.guiGokeiGuide.GetSelectRow(Me.guiGokeiGuide.GetKamokuNaibuID(Framework.Library.NullReplace.NInt(getData)))
                    shtKamokuList.ActiveCell.Value = selctrow.GokeiCodeChar
                End If

                ' After a selection, AfterValueInput re-evaluates whether the sub-account cell is
                ' usable, and AfterGuideFocus moves the cursor forward.
                AfterValueInput(currentColum, currentRow)
                AfterGuideFocus(currentColum, currentRow)
            Else

                ' A cancelled account guide drops the IME handler, so later conversions stop
                ' starting guide searches.
                If (currentColum = ZaimuKamokuCodeColum) Then
                    furigana = Nothing
                End If
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("ポップアップガイドを閉じた時の処理でエラーが発生しました。", _
                                 ex, _
                                 MessageBoxButtons.OK, _
                                 MessageBoxIcon.Error, _
                                 False)
        End Try

    End Sub

    ''' <summary>
    ''' マウスホイール回転時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtKamokuList_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles shtKamokuList.MouseWheel

        ' Scrolls one row per wheel notch by moving TopLeft, and stops at the first and last row.
        ' For example, a negative delta with the top row at 3 of 10 rows moves it to 4, while at
        ' row 9 it does nothing.
        Try
            If e.Delta < 0 Then
                If Me.shtKamokuList.TopLeft.Row = Me.shtKamokuList.MaxRows - 1 Then
                    Exit Sub
                End If
                Me.shtKamokuList.TopLeft = New GrapeCity.Win.ElTabelle.Position(Me.shtKamokuList.TopLeft.Column, Me.shtKamokuList.TopLeft.Row + 1)
            Else
                If Me.shtKamokuList.TopLeft.Row = 0 Then
                    Exit Sub
                End If
                Me.shtKamokuList.TopLeft = New GrapeCity.Win.ElTabelle.Position(Me.shtKamokuList.TopLeft.Column, Me.shtKamokuList.TopLeft.Row - 1)
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("マウスホイール制御処理でエラーが発生しました。", _
                                                 ex, _
                                                 MessageBoxButtons.OK, _
                                                 MessageBoxIcon.Error, _
                                                 False)
        End Try

    End Sub

    ''' <summary>
    ''' エンター・タブを押下した処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtKamokuList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtKamokuList.KeyDown
        ' Replaces the sheet's own Enter and Tab moves. Forward order is type, code, name,
        ' sub-account code when enabled, sub-account name, quote type, then the next row's type.
        ' Shift reverses the order.
        Dim activeRowIndex As Integer = shtKamokuList.ActivePosition.Row

        If shtKamokuList.ActivePosition.Column = ShikibetsuKamokuKbnColum Then
            If e.KeyCode = Keys.Tab OrElse e.KeyCode = Keys.Enter Then
                If Not e.Shift Then
                    shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(ZaimuKamokuCodeColum, activeRowIndex)
                    shtKamokuList.Focus()
                ElseIf e.Shift Then
                    If activeRowIndex = 0 Then
                        ' Shift+Enter or Shift+Tab on the first row's type cell moves focus to the
                        ' previous control on the form.
                        shtKamokuList.FindForm.SelectNextControl(shtKamokuList, False, True, True, True)
                    Else
                        shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(InyoKbnColum, activeRowIndex - 1)
                        shtKamokuList.Focus()
                    End If
                End If
            End If
        ElseIf shtKamokuList.ActivePosition.Column = ZaimuKamokuCodeColum Then

            If e.KeyCode = Keys.Tab OrElse e.KeyCode = Keys.Enter Then
                '勘定科目コードを取得
                Dim kanjyoKamoku As System.Data.DataSet = DeleteGuide(ZaimuKamokuCodeColum, activeRowIndex)
                If Not kanjyoKamoku Is Nothing Then
                    shtKamokuList.ActiveCell.Value = Framework.Library.NullReplace.NStr(kanjyoKamoku.Tables(0).Rows(0).Item(0))
                End If
                ' When the code changed, the old sub-account is cleared on a forward move only.
                ' AfterValueInput then recomputes whether a sub-account may be entered.
                If IsValueChange() Then
                    If Not e.Shift Then
                        shtKamokuList(HojoKamokuCodeColum, shtKamokuList.ActivePosition.Row).Value = String.Empty
                        shtKamokuList(HojoKamokuNameColum, shtKamokuList.ActivePosition.Row).Value = String.Empty
                    End If
                    AfterValueInput(ZaimuKamokuCodeColum, activeRowIndex)
                End If
                AfterGuideFocus(ZaimuKamokuCodeColum, activeRowIndex, e.Shift)
            ElseIf e.KeyCode = Keys.ProcessKey Then


                With shtKamokuList


                    '科目選択区分が「勘定科目」の場合
                    If shtKamokuList(ShikibetsuKamokuKbnColum, shtKamokuList.ActivePosition.Row).Text = kanjoKamokuMark Then
                        'シートのImeModeが「Off」「KatakanaHalf」以外の場合
                        If shtKamokuList.ActiveCell.ImeMode <> Windows.Forms.ImeMode.KatakanaHalf AndAlso shtKamokuList.ActiveCell.ImeMode <> Windows.Forms.ImeMode.Off Then
                            shtKamokuList.ActiveCell.ImeMode = Windows.Forms.ImeMode.KatakanaHalf
                            e.Handled = True
                        End If
                    End If
                End With

            End If

        ElseIf shtKamokuList.ActivePosition.Column = ZaimuKamokuNameColum Then
            If e.KeyCode = Keys.Tab OrElse e.KeyCode = Keys.Enter Then
                If Not e.Shift Then
                    ' A disabled sub-account cell is skipped, so the cursor goes straight to the
                    ' quote-type column.
                    If shtKamokuList(HojoKamokuCodeColum, activeRowIndex).Enabled = False Then
                        shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(InyoKbnColum, activeRowIndex)
                        shtKamokuList.Focus()
                    Else

                        shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(HojoKamokuCodeColum, activeRowIndex)
                        shtKamokuList.Focus()
                    End If
                ElseIf e.Shift Then
                    shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(ZaimuKamokuCodeColum, activeRowIndex)
                    shtKamokuList.Focus()
                End If
            End If
        ElseIf shtKamokuList.ActivePosition.Column = HojoKamokuCodeColum Then
            If e.KeyCode = Keys.Tab OrElse e.KeyCode = Keys.Enter Then
                ' Closes the sub-account guide and takes its highlighted code only when it differs
                ' from the cell's current value, so an untouched cell is not reported as changed.
                Dim data As System.Data.DataSet = DeleteGuide(HojoKamokuCodeColum, activeRowIndex)

                If Not data Is Nothing AndAlso Not Framework.Library.NullReplace.NStr(data.Tables(0).Rows(0).Item(0)).Equals(Framework.Library.NullReplace.NStr(shtKamokuList.ActiveCell.Value)) Then
                    shtKamokuList.ActiveCell.Value = Framework.Library.NullReplace.NStr(data.Tables(0).Rows(0).Item(0))
                End If
                If IsValueChange() Then
                    AfterValueInput(HojoKamokuCodeColum, activeRowIndex)
                End If
                AfterGuideFocus(HojoKamokuCodeColum, activeRowIndex, e.Shift)
            End If
        ElseIf shtKamokuList.ActivePosition.Column = HojoKamokuNameColum Then
            If e.KeyCode = Keys.Tab OrElse e.KeyCode = Keys.Enter Then
                If Not e.Shift Then
                    shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(InyoKbnColum, activeRowIndex)
                    shtKamokuList.Focus()
                ElseIf e.Shift Then
                    If shtKamokuList(HojoKamokuCodeColum, activeRowIndex).Enabled = False Then
                        shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(ZaimuKamokuCodeColum, activeRowIndex)
                        shtKamokuList.Focus()
                    Else
                        shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(HojoKamokuCodeColum, activeRowIndex)
                        shtKamokuList.Focus()
                    End If
                End If
            End If
        ElseIf shtKamokuList.ActivePosition.Column = InyoKbnColum Then
            If e.KeyCode = Keys.Tab OrElse e.KeyCode = Keys.Enter Then
                If Not e.Shift Then
                    ' Enter or Tab on the last row's quote-type cell leaves the sheet for the next
                    ' control, rather than adding a row.
                    If activeRowIndex = shtKamokuList.Rows.Count - 1 Then
                        shtKamokuList.FindForm.SelectNextControl(shtKamokuList, True, True, True, True)
                    Else
                        shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(ShikibetsuKamokuKbnColum, activeRowIndex + 1)
                        shtKamokuList.Focus()
                    End If
                ElseIf e.Shift Then
                    If shtKamokuList(HojoKamokuCodeColum, activeRowIndex).Enabled = False Then
                        shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(ZaimuKamokuCodeColum, activeRowIndex)
                        shtKamokuList.Focus()
                    Else
                        shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(HojoKamokuCodeColum, activeRowIndex)
                        shtKamokuList.Focus()
                    End If
                End If

            End If

        End If

        ' Marks Tab as handled after the navigation above, so the form does not also move focus
        ' away.
        If e.KeyCode = Keys.Tab Then
            'TABキーなどのフォーカスイベントを動作を中断
            e.Handled = True
        End If

    End Sub


    ''' <summary>
    ''' F6キー押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub F6keyDown()

        ' Commits and validates before adding a row. If validation fails, the guide for the
        ' offending cell is reopened and no row is added.
        Try
            shtKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.Return)
            GetKamokuName()
            GetHojoNameDirect()

            '入力項目にエラーがある場合
            If Not IsErrorCheck() Then
                OpenGuide(shtKamokuList.ActivePosition.Column, shtKamokuList.ActivePosition.Row)
                Exit Sub
            End If

            ' When a row with a blank code already exists, the cursor moves there instead of
            ' adding another row.
            Dim EmptyRowIndex As Integer = GetEmptyRowIndex()
            If EmptyRowIndex <> -1 Then
                shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(ShikibetsuKamokuKbnColum, EmptyRowIndex)
                shtKamokuList.Focus()
                Exit Sub
            End If

            isRowInsert = True
            shtKamokuList.Redraw = False

            ' The DataSet row is created first, and its serial number is what SetDefalutRow writes
            ' into the new sheet row. For example, with rows numbered 1 to 3 and DBMaxRenban 3,
            ' the new row gets 4.
            Dim renban As Integer = SetDataSet()
            shtKamokuList.Controller.AddLine()  'AddLine()は選択行の下に行が追加される

            shtKamokuList.Rows.SetAllRowsHeight(RowHight)
            ' Copies into the new last row so it gets the same cell setup, before SetDefalutRow
            ' overwrites its values.
            shtKamokuList.Controller.CopyLine(ShikibetsuKamokuKbnColum, shtKamokuList.Rows.Count - 1)    'CopyLine()は選択行に行がコピーされる

            SetDefalutRow(shtKamokuList.MaxRows - 1, renban)

            shtKamokuList.Redraw = True

            shtKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.Return)
            shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(ShikibetsuKamokuKbnColum, shtKamokuList.MaxRows - 1)
            shtKamokuList.Focus()
            isRowInsert = False
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("行追加ボタン押下処理でエラーが発生しました。", _
                                                    ex, _
                                                    MessageBoxButtons.OK, _
                                                    MessageBoxIcon.Error, _
                                                    False)
        End Try

    End Sub

    ''' <summary>
    ''' F7キー押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub F7keyDown()

        ' Inserts a default row above the active row after the same commit-and-validate step as
        ' F6keyDown. Unlike F6keyDown, it does not look for an existing blank row first.
        Try
            shtKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.Return)
            GetKamokuName()
            GetHojoNameDirect()

            '入力項目にエラーがある場合
            If Not IsErrorCheck() Then
                OpenGuide(shtKamokuList.ActivePosition.Column, shtKamokuList.ActivePosition.Row)
                Exit Sub
            End If
            isRowInsert = True
            Dim InsertedIndex As Integer = 0
            '再描画を止める
            shtKamokuList.Redraw = False
            If shtKamokuList.ActivePosition.Row = 0 Then
                InsertedIndex = 0
            Else
                InsertedIndex = shtKamokuList.ActivePosition.Row
            End If
            ' After InsertLine, the row that was active sits at InsertedIndex + 1.
            shtKamokuList.Controller.InsertLine(InsertedIndex)  'InsertLine()は選択行の上に行が追加される

            shtKamokuList.Rows.SetAllRowsHeight(RowHight)
            ' Copies the pushed-down row into the new row at InsertedIndex so it gets the same
            ' cell setup. The default values are written afterwards.
            shtKamokuList.Controller.CopyLine(InsertedIndex + 1, InsertedIndex)

            ' Called after the insert and copy, so the serial-number scan in GetMaxRenban already
            ' includes the copied row.
            Dim renban As Integer = SetDataSet()

            SetDefalutRow(InsertedIndex, renban)

            '再描画を再開
            shtKamokuList.Redraw = True
            shtKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.Return)
            shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(ShikibetsuKamokuKbnColum, InsertedIndex)
            shtKamokuList.Focus()
            isRowInsert = False
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("行追加ボタン押下処理でエラーが発生しました。", _
                                                    ex, _
                                                    MessageBoxButtons.OK, _
                                                    MessageBoxIcon.Error, _
                                                    False)
        End Try

    End Sub

    ''' <summary>
    ''' F8キー押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub F8keyDown()

        ' Deletes the active row after confirmation. isRowDelete stays True for the whole call,
        ' and the Finally block resets it and redraw even if an error occurs.
        Dim frmShosaiSettei As frmZaiCfChoseiKamokuShosaiSettei
        Dim frmShosaiSetteiuserContex As Framework.Data.UserContextData

        Try
            isRowDelete = True
            frmShosaiSettei = Me.ParentForm
            frmShosaiSetteiuserContex = frmShosaiSettei.UserContext

            Dim result As DialogResult = Framework.UI.UIUtil.ShowMessage(frmShosaiSetteiuserContex, RowDeleteMessage)
            If result = System.Windows.Forms.DialogResult.Yes Then

                shtKamokuList.Redraw = False

                ' With one row left, the row is cleared and rebuilt rather than removed, so the
                ' sheet always keeps at least one row. The old DataSet row is deleted and a fresh
                ' one is added under a new serial number.
                If shtKamokuList.Rows.Count = 1 Then
                    Dim removedRow As Zai.Cf.Data.CZaiCfChoseiKamokuInyoKomokuData.C_ZaiCFChoseiKamokuInyoKomokuDataRow = GetRowData(shtKamokuList.MaxRows - 1)
                    If Not removedRow Is Nothing Then
                        ' Delete detaches a row added in this session outright. A row loaded from
                        ' the database stays in the table marked Deleted, and that mark goes to
                        ' the gateway on save.
                        removedRow.Delete()
                    End If

                    'アクティブなセルの行数が１行しかない場合

                    '該当行の中身を空欄にする
                    shtKamokuList.Clear(New GrapeCity.Win.ElTabelle.Range(0, 0, 4, shtKamokuList.MaxRows - 1), GrapeCity.Win.ElTabelle.DataTransferMode.Data)
                    Dim renban As Integer = SetDataSet()

                    '2次元プルダウンを設定する
                    Dim cloneInyoComboBox As GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor = copyInyoComboBox
                    Dim cloneShikibetsuComboBox As GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor = copyShikibetuComboBox

                    ' Reattaches the shared combo editors, so the rebuilt row offers the same
                    ' lists as the other rows.
                    shtKamokuList(ShikibetsuKamokuKbnColum, shtKamokuList.MaxRows - 1).Editor = cloneShikibetsuComboBox
                    shtKamokuList(InyoKbnColum, shtKamokuList.MaxRows - 1).Editor = cloneInyoComboBox
                    SetDefalutRow(shtKamokuList.MaxRows - 1, renban)

                    shtKamokuList.KeyAction(CType(0, GrapeCity.Win.ElTabelle.KeyAction))

                ElseIf shtKamokuList.Rows.Count > 1 Then

                    '複数行の場合
                    Dim removeCell As Integer = shtKamokuList.ActivePosition.Row
                    ' The DataSet row is found by the serial number in the sheet row, so it must
                    ' be looked up before RemoveRow discards that cell.
                    Dim removedRow As Zai.Cf.Data.CZaiCfChoseiKamokuInyoKomokuData.C_ZaiCFChoseiKamokuInyoKomokuDataRow = GetRowData(removeCell)
                    If Not removedRow Is Nothing Then
                        removedRow.Delete()
                    End If
                    shtKamokuList.RemoveRow(removeCell, False)
                    shtKamokuList.KeyAction(CType(0, GrapeCity.Win.ElTabelle.KeyAction))
                End If

                '再描画を再開
                shtKamokuList.Redraw = True
                shtKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.Return)

            End If

            isRowDelete = False

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("行削除ボタン押下処理でエラーが発生しました。", _
                                                    ex, _
                                                    MessageBoxButtons.OK, _
                                                    MessageBoxIcon.Error, _
                                                    False)
        Finally
            isRowDelete = False
            shtKamokuList.Redraw = True
        End Try

    End Sub

    ''' <summary>
    ''' 行が追加される場合の共通処理
    ''' </summary>
    ''' <param name="rowIndex">追加される行インデックス</param>
    ''' <remarks></remarks>
    Private Sub SetDefalutRow(ByVal rowIndex As Integer, ByVal renban As Integer)
        ' Puts a row into its initial state: account type, blank codes and names, a disabled
        ' sub-account cell, the default quote type and the given serial number. Both the add and
        ' insert paths call it.
        shtKamokuList(ShikibetsuKamokuKbnColum, rowIndex).Text = kanjoKamokuMark
        shtKamokuList(ZaimuKamokuCodeColum, rowIndex).Text = String.Empty
        shtKamokuList(ZaimuKamokuNameColum, rowIndex).Text = String.Empty
        shtKamokuList(HojoKamokuCodeColum, rowIndex).Text = String.Empty
        shtKamokuList(HojoKamokuCodeColum, rowIndex).Enabled = False
        shtKamokuList(HojoKamokuNameColum, rowIndex).Text = String.Empty
        shtKamokuList(InyoKbnColum, rowIndex).Text = inyoKbnZoGenSagaku
        shtKamokuList(RenbanColum, rowIndex).Value = renban
    End Sub

    ''' <summary>
    ''' Adds a DataSet row with the same defaults SetDefalutRow shows (type "1", quote "0", null
    ''' IDs, KagenKbn "0") and returns its serial number, which is one above GetMaxRenban.
    ''' </summary>
    Private Function SetDataSet() As Integer
        Dim renban As Integer = -1
        Dim newRow As Zai.Cf.Data.CZaiCfChoseiKamokuInyoKomokuData.C_ZaiCFChoseiKamokuInyoKomokuDataRow
        newRow = InyoKomokuData.C_ZaiCFChoseiKamokuInyoKomokuData.NewC_ZaiCFChoseiKamokuInyoKomokuDataRow
        newRow.Renban = GetMaxRenban() + 1
        newRow.ShikibetsuKamokuKbn = "1"
        newRow.InyoKbn = "0"
        newRow.NShikibetsuKamokuNaibuID = DBNull.Value
        newRow.NHojoNaibuID = DBNull.Value
        newRow.KagenKbn = "0"
        InyoKomokuData.C_ZaiCFChoseiKamokuInyoKomokuData.AddC_ZaiCFChoseiKamokuInyoKomokuDataRow(newRow)
        renban = newRow.Renban
        Return renban

    End Function

    ''' <summary>
    ''' SF2キー押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub SF2key_Down()

        ' Pages the visible guide down. The guides are checked in the order account, sub-account,
        ' total account, and only the first one showing is scrolled.
        Try
            'ガイドの場合新しい方のガイドがスクロールするようにする
            If Me.guiKamokuGuide.IsShowGuide Then
                Me.guiKamokuGuide.PageScroll(True)
                Exit Sub
            End If
            If Me.guiHojoGuide.IsShowGuide Then
                Me.guiHojoGuide.PageScroll(True)
                Exit Sub
            End If
            If Me.guiGokeiGuide.IsShowGuide Then
                Me.guiGokeiGuide.PageScroll(True)
                Exit Sub
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("行追加ボタン押下処理でエラーが発生しました。", _
                                                    ex, _
                                                    MessageBoxButtons.OK, _
                                                    MessageBoxIcon.Error, _
                                                    False)
        End Try

    End Sub

    ''' <summary>
    ''' SF3キー押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub SF3key_Down()

        ' Same as SF2key_Down but pages up, by passing False to PageScroll.
        Try
            'ガイドの場合新しい方のガイドがスクロールするようにする
            If Me.guiKamokuGuide.IsShowGuide Then
                Me.guiKamokuGuide.PageScroll(False)
                Exit Sub
            End If
            If Me.guiHojoGuide.IsShowGuide Then
                Me.guiHojoGuide.PageScroll(False)
                Exit Sub
            End If
            If Me.guiGokeiGuide.IsShowGuide Then
                Me.guiGokeiGuide.PageScroll(False)
                Exit Sub
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("行追加ボタン押下処理でエラーが発生しました。", _
                                                    ex, _
                                                    MessageBoxButtons.OK, _
                                                    MessageBoxIcon.Error, _
                                                    False)
        End Try

    End Sub

    ''' <summary>
    ''' SF6キー押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub SF6key_Down()

        ' Pages the worksheet itself, forward for SF6 and back for SF7.
        Try
            shtKamokuList.Controller.PageScroll(True)
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("行追加ボタン押下処理でエラーが発生しました。", _
                                                    ex, _
                                                    MessageBoxButtons.OK, _
                                                    MessageBoxIcon.Error, _
                                                    False)
        End Try

    End Sub

    ''' <summary>
    ''' SF7キー押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub SF7key_Down()

        Try
            shtKamokuList.Controller.PageScroll(False)
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("行追加ボタン押下処理でエラーが発生しました。", _
                                                    ex, _
                                                    MessageBoxButtons.OK, _
                                                    MessageBoxIcon.Error, _
                                                    False)
        End Try

    End Sub

    ''' <summary>
    ''' 補助科目引用区分チェック
    ''' </summary>
    ''' <param name="index">行数</param>
    ''' <remarks></remarks>
    Private Sub checkHojoShiyoKbn(ByVal index As Integer)

        ' Enables or disables the row's sub-account cell. Total-account rows always disable it.
        ' Account rows follow the account's sub-account-use flag, which is found through the code,
        ' then the internal ID, then GetHojoUseKbn.
        Try

            Dim ZaiCfChoseiKamokuInyoLogicGW1 As New Zai.Cf.UI.ServiceGateway.ZaiCfChoseiKamokuInyoLogicGW
            Dim hojoShiyoKbn As Boolean = True
            Dim hojoKamokuNaibuID As Integer = 0
            If shtKamokuList(ShikibetsuKamokuKbnColum, index).Text = gokeiKamokuMark Then
                shtKamokuList(HojoKamokuCodeColum, index).Enabled = False
                shtKamokuList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(HojoKamokuCodeColum, index), System.Drawing.SystemColors.Control)
            Else
                hojoKamokuNaibuID = Framework.Library.NullReplace.NInt(shtKamokuList(ZaimuKamokuCodeColum, index).Text)
                hojoKamokuNaibuID = Me.guiKamokuGuide.GetKamokuNaibuID(hojoKamokuNaibuID)
                hojoShiyoKbn = Me.guiKamokuGuide.GetHojoUseKbn(hojoKamokuNaibuID)
                ' Only the enabling branch resets the background to white. Disabling leaves the
                ' existing background as it is.
                If hojoShiyoKbn Then
                    shtKamokuList(HojoKamokuCodeColum, index).Enabled = True
                    shtKamokuList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(HojoKamokuCodeColum, index), System.Drawing.Color.White)
                Else
                    shtKamokuList(HojoKamokuCodeColum, index).Enabled = False
                End If
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("補助使用区分の判定を行いグリッドを操作した時にエラーが発生しました", _
                                                     ex, _
                                                     MessageBoxButtons.OK, _
                                                     MessageBoxIcon.Error, _
                                                     False)
        End Try

    End Sub

    ''' <summary>
    ''' ガイドを出す処理
    ''' </summary>
    ''' <param name="columnNumber">出すガイドのカラム番号を指定する</param>
    ''' <remarks></remarks>
    Private Sub OpenGuide(ByVal columnNumber As Integer, ByVal rowNumber As Integer)

        ' Opens the guide that matches the column and the row's type. Code cells get an editor
        ' limited to 4 characters and sub-account cells one limited to 3, counted as characters
        ' because LengthAsByte is False.
        isGuideOpen = True

        If columnNumber = ZaimuKamokuCodeColum Then

            If shtKamokuList(ShikibetsuKamokuKbnColum, rowNumber).Text.Equals(kanjoKamokuMark) Then

                ' The framework input setting decides whether account codes start in half-width
                ' katakana or with the IME off.
                If Framework.UI.FwkInputSetting.Instance().KamokuInitIMEMode Then
                    shtKamokuList(ZaimuKamokuCodeColum, rowNumber).ImeMode = Windows.Forms.ImeMode.KatakanaHalf
                Else
                    shtKamokuList(ZaimuKamokuCodeColum, rowNumber).ImeMode = Windows.Forms.ImeMode.Off
                End If

                Dim kanjoGokeiCodeKeditor As GrapeCity.Win.ElTabelle.Editors.TextEditor = CType(shtKamokuList(ZaimuKamokuCodeColum, rowNumber).Editor, GrapeCity.Win.ElTabelle.Editors.TextEditor)
                kanjoGokeiCodeKeditor.LengthAsByte = False
                kanjoGokeiCodeKeditor.MaxLength = 4
                shtKamokuList(ZaimuKamokuCodeColum, rowNumber).Editor = kanjoGokeiCodeKeditor
                ' Hooks the sheet's IME to furigana, so a converted reading typed in this cell
                ' runs furigana_ResultString and a guide search.
                furigana = shtKamokuList.Ime

                guiKamokuGuide.TargetWorkSheetPosition = shtKamokuList.ActivePosition
                guiKamokuGuide.DisplayGuide()
            ElseIf shtKamokuList(ShikibetsuKamokuKbnColum, rowNumber).Text.Equals(gokeiKamokuMark) Then

                ' Total-account codes are entered with the IME disabled and without the reading
                ' search, so furigana is cleared.
                shtKamokuList(ZaimuKamokuCodeColum, rowNumber).ImeMode = Windows.Forms.ImeMode.Disable

                Dim kanjoGokeiCodeKeditor As GrapeCity.Win.ElTabelle.Editors.TextEditor = CType(shtKamokuList(ZaimuKamokuCodeColum, rowNumber).Editor, GrapeCity.Win.ElTabelle.Editors.TextEditor)
                kanjoGokeiCodeKeditor.LengthAsByte = False
                kanjoGokeiCodeKeditor.MaxLength = 4
                shtKamokuList(ZaimuKamokuCodeColum, rowNumber).Editor = kanjoGokeiCodeKeditor
                furigana = Nothing
                guiGokeiGuide.TargetWorkSheetPosition = shtKamokuList.ActivePosition
                guiGokeiGuide.DisplayGuide()
            End If
        ElseIf columnNumber = HojoKamokuCodeColum Then
            If shtKamokuList(ShikibetsuKamokuKbnColum, rowNumber).Text.Equals(kanjoKamokuMark) Then

                Dim hojoKamokuCeditor As GrapeCity.Win.ElTabelle.Editors.TextEditor = CType(shtKamokuList(HojoKamokuCodeColum, rowNumber).Editor, GrapeCity.Win.ElTabelle.Editors.TextEditor)

                hojoKamokuCeditor.LengthAsByte = False
                hojoKamokuCeditor.MaxLength = 3
                shtKamokuList(HojoKamokuCodeColum, rowNumber).Editor = hojoKamokuCeditor
                ' The sub-account guide is scoped to the account in the same row before it is
                ' shown, so it lists only that account's sub-accounts.
                Me.guiHojoGuide.KamokuNaibuID = Me.guiKamokuGuide.GetKamokuNaibuID(Framework.Library.NullReplace.NInt(shtKamokuList(ZaimuKamokuCodeColum, rowNumber).Text))
                guiHojoGuide.TargetWorkSheetPosition = shtKamokuList.ActivePosition
                guiHojoGuide.DisplayGuide()
            End If


        End If

    End Sub

    ''' <summary>
    ''' ガイドを消す処理
    ''' </summary>
    ''' <param name="columPosition">アクティブセルのカラム位置</param>
    ''' <param name="rowPosition">アクティブセルの行位置</param>
    ''' <remarks></remarks>
    Private Function DeleteGuide(ByVal columPosition As Integer, _
                                 ByVal rowPosition As Integer) As System.Data.DataSet

        ' Closes the guide that matches the row type and column, and returns that guide's
        ' selection. It returns Nothing for other combinations, such as a total-account row's
        ' sub-account column, or a row with a blank type.
        Dim result As System.Data.DataSet = Nothing
        Dim selectRowKind As String = shtKamokuList(ShikibetsuKamokuKbnColum, rowPosition).Text

        If selectRowKind = kanjoKamokuMark Then
            If columPosition = ZaimuKamokuCodeColum Then
                result = guiKamokuGuide.DeleteGuide
            ElseIf columPosition = HojoKamokuCodeColum Then
                result = guiHojoGuide.DeleteGuide
            End If
        ElseIf selectRowKind = gokeiKamokuMark Then
            If columPosition = ZaimuKamokuCodeColum Then
                result = guiGokeiGuide.DeleteGuide()
            End If
        End If

        Return result
    End Function

#Region "閉じる処理"

    ''' <summary>
    ''' フォームを閉じる事ができるかどうかを返す
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function Closeing() As Boolean

        ' Returns True to keep the form open and False once the data has been saved. The steps run
        ' in order: commit the edit, refresh the name, fill the sub-account, then validate.
        shtKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.Return)
        GetKamokuName()
        hojoKamokuHokanLogic(shtKamokuList.ActivePosition.Row)
        '入力項目にエラーがある場合
        If Not IsErrorCheck() Then
            OpenGuide(shtKamokuList.ActivePosition.Column, shtKamokuList.ActivePosition.Row)
            Return True
        End If

        '空行チェック
        If CheckEmptyRow() AndAlso shtKamokuList.MaxRows > 1 Then
            '確認メッセージ
            Dim result As DialogResult = Framework.UI.UIUtil.ShowMessage(Me.UserContext, "Zai_Con_CfDelChoseiShosai")
            If result = System.Windows.Forms.DialogResult.No Then
                Return True
            End If
        End If

        '再描画を止める
        shtKamokuList.Redraw = False
        ' Removes rows from the bottom up so removals do not shift rows not yet visited. For
        ' example, with rows 1 and 3 blank out of 0 to 3, row 3 goes first and then row 1.
        For lineCount As Integer = shtKamokuList.Rows.Count - 1 To 0 Step -1
            If shtKamokuList(ZaimuKamokuCodeColum, lineCount).Text = String.Empty Then
                Dim removedRow As Zai.Cf.Data.CZaiCfChoseiKamokuInyoKomokuData.C_ZaiCFChoseiKamokuInyoKomokuDataRow = GetRowData(lineCount)
                If Not removedRow Is Nothing Then
                    removedRow.Delete()
                End If
                shtKamokuList.RemoveRow(lineCount, False)
            End If
        Next
        '再描画を再開
        shtKamokuList.Redraw = True

        Dim shosaiSetteiFrm As frmZaiCfChoseiKamokuShosaiSettei = Me.ParentForm
        Dim frmShosaiSetteiuserContex As Framework.Data.UserContextData = shosaiSetteiFrm.userContext
        Dim ChoseiInputKbn As String = shosaiSetteiDataholder.ZaiChoseiKamokuInput.ChoseiInputKbn
        Dim ChoseiKamokuNaibuID As Integer = shosaiSetteiDataholder.ZaiChoseiKamoku.ChoseiKamokuNaibuID
        ' Copies each remaining sheet row into its DataSet row, found by serial number. Values are
        ' assigned only when they differ, so rows the user did not touch stay Unchanged.
        For i As Integer = 0 To shtKamokuList.Rows.Count - 1
            Dim selectRow As Zai.Cf.Data.CZaiCfChoseiKamokuInyoKomokuData.C_ZaiCFChoseiKamokuInyoKomokuDataRow = GetRowData(i)
            If Not selectRow Is Nothing Then
                '勘定科目区分をセット
                If shtKamokuList(ShikibetsuKamokuKbnColum, i).Text = kanjoKamokuMark Then
                    If Not selectRow.ShikibetsuKamokuKbn = "1" Then
                        selectRow.ShikibetsuKamokuKbn = "1"
                    End If
                    '勘定科目ID
                    Dim kanjoKamokuNaibuID As Integer = _
                        guiKamokuGuide.GetKamokuNaibuID _
                                       (Framework.Library.NullReplace.NInt _
                                                        (shtKamokuList(ZaimuKamokuCodeColum, i).Text))
                    If selectRow.ShikibetsuKamokuNaibuID <> kanjoKamokuNaibuID Then
                        selectRow.ShikibetsuKamokuNaibuID = kanjoKamokuNaibuID
                    End If
                    'セルが使用可能で値が「***」以外の場合
                    If shtKamokuList(HojoKamokuCodeColum, i).Enabled AndAlso Not shtKamokuList(HojoKamokuCodeColum, i).Text.Equals("***") Then
                        guiHojoGuide.KamokuNaibuID = guiKamokuGuide.GetKamokuNaibuID(Framework.Library.NullReplace.NInt(shtKamokuList(ZaimuKamokuCodeColum, i).Text))

                        Dim HojoKamokuNaibuID As Object _
                                           = guiHojoGuide.GetHojoNaibuID _
                                                          (shtKamokuList(HojoKamokuCodeColum, i).Text)

                        If Not Object.Equals(selectRow.NHojoNaibuID, HojoKamokuNaibuID) Then
                            selectRow.NHojoNaibuID = HojoKamokuNaibuID
                        End If
                    Else
                        If Not selectRow.NHojoNaibuID Is DBNull.Value Then
                            selectRow.NHojoNaibuID = DBNull.Value
                        End If
                    End If
                Else

                    If Not selectRow.ShikibetsuKamokuKbn = "2" Then
                        selectRow.ShikibetsuKamokuKbn = "2"
                    End If

                    Dim gokeiKamokuNaibuID As Integer = guiGokeiGuide.GetKamokuNaibuID(Framework.Library.NullReplace.NInt(shtKamokuList(ZaimuKamokuCodeColum, i).Text))

                    If selectRow.ShikibetsuKamokuNaibuID <> gokeiKamokuNaibuID Then
                        selectRow.ShikibetsuKamokuNaibuID = gokeiKamokuNaibuID
                    End If

                End If

                ' NShosaiChoseiInputKbn is cleared to DBNull on every saved row.
                If Not selectRow.NShosaiChoseiInputKbn Is DBNull.Value Then
                    selectRow.NShosaiChoseiInputKbn = DBNull.Value
                End If

                Dim inyoKbn As String = String.Empty

                ' Maps the displayed quote text back to its code. A text that matches none of the
                ' five leaves an empty string, which is then written to the row if it differs.
                Select Case shtKamokuList(InyoKbnColum, i).Text
                    Case inyoKbnZoGenSagaku
                        inyoKbn = "0"
                    Case inyoKbnKarikataHassei
                        inyoKbn = "1"
                    Case inyoKbnKashikataHasse
                        inyoKbn = "2"
                    Case inyoKbnKishuZan
                        inyoKbn = "3"
                    Case inyoKbnKimathuZan
                        inyoKbn = "4"
                End Select
                'DBから取得した値と、表示している内容が異なる場合のみ行を変更
                If Not inyoKbn.Equals(selectRow.InyoKbn) Then
                    selectRow.InyoKbn = inyoKbn
                End If
            End If

        Next
        Dim ZaiCfChoseiKamokuInyoLogicGW1 As New Zai.Cf.UI.ServiceGateway.ZaiCfChoseiKamokuInyoLogicGW
        ' Saves the whole DataSet, including rows marked Deleted and Added, under the same keys
        ' used in Load.
        ZaiCfChoseiKamokuInyoLogicGW1.DeleteInsertCfChosei(Me.UserContext, ChoseiInputKbn, ChoseiKamokuNaibuID, InyoKomokuData)
        Return False
    End Function

#End Region

    ''' <summary>
    ''' セルの値が変更された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtKamokuList_CellNotify(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) Handles shtKamokuList.CellNotify
        '文字列が変更されたときの処理を行なう
        If e.Name = GrapeCity.Win.ElTabelle.CellNotifyEvents.Change Then
            ' A change in the type combo resets the whole row, because codes and sub-accounts
            ' entered under one type are not valid under the other. Writing the active cell's
            ' value back commits the combo choice into the cell.
            Select Case shtKamokuList.ActivePosition.Column
                Case ShikibetsuKamokuKbnColum
                    shtKamokuList(ZaimuKamokuCodeColum, shtKamokuList.ActivePosition.Row).Text = String.Empty
                    shtKamokuList(ZaimuKamokuNameColum, shtKamokuList.ActivePosition.Row).Text = String.Empty
                    shtKamokuList(HojoKamokuCodeColum, shtKamokuList.ActivePosition.Row).Text = String.Empty
                    shtKamokuList(HojoKamokuNameColum, shtKamokuList.ActivePosition.Row).Text = String.Empty
                    shtKamokuList(InyoKbnColum, shtKamokuList.ActivePosition.Row).Text = inyoKbnZoGenSagaku

                    shtKamokuList(HojoKamokuCodeColum, shtKamokuList.ActivePosition.Row).Enabled = False
                    shtKamokuList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(HojoKamokuCodeColum, shtKamokuList.ActivePosition.Row), System.Drawing.SystemColors.Control)
                    shtKamokuList(e.Position.Column, e.Position.Row).Value = shtKamokuList.ActiveCell.Value
                Case InyoKbnColum
                    shtKamokuList(e.Position.Column, e.Position.Row).Value = shtKamokuList.ActiveCell.Value
            End Select
        End If
    End Sub

    ''' <summary>
    ''' 補助科目の補完処理
    ''' </summary>
    ''' <param name="rowCount">行インデックス</param>
    ''' <remarks></remarks>
    Private Sub hojoKamokuHokanLogic(ByVal rowCount As Integer)
        ' Fills in the sub-account code of account rows. A blank cell on an account that uses
        ' sub-accounts becomes "***" with its all-sub-accounts name and is enabled. A
        ' whitespace-only cell becomes three spaces when GetSpaceHojoShiyoKbn allows it. An
        ' account without sub-accounts, or any non-account row, clears and disables the cell.
        Dim hojoKamoku As String = shtKamokuList(HojoKamokuCodeColum, rowCount).Text.Trim

        Dim hojoShiyoKbn As Boolean = True
        Dim hojoKamokuNaibuID As Integer = Framework.Library.NullReplace.NInt(shtKamokuList(ZaimuKamokuCodeColum, rowCount).Text)
        hojoKamokuNaibuID = Me.guiKamokuGuide.GetKamokuNaibuID(hojoKamokuNaibuID)
        hojoShiyoKbn = Me.guiKamokuGuide.GetHojoUseKbn(hojoKamokuNaibuID)

        If shtKamokuList(ShikibetsuKamokuKbnColum, rowCount).Text = kanjoKamokuMark Then

            ' The empty test is on the untrimmed text, so "***" is filled only for a truly empty
            ' cell. A cell holding only spaces fails this test and falls through to the next
            ' branch, because its trimmed length is 0.
            If hojoShiyoKbn AndAlso String.Empty.Equals(shtKamokuList(HojoKamokuCodeColum, rowCount).Text) Then
                shtKamokuList(HojoKamokuCodeColum, rowCount).Text = "***"
                shtKamokuList(HojoKamokuNameColum, rowCount).Text = "全補助指定"
                shtKamokuList(HojoKamokuCodeColum, rowCount).Enabled = True
                shtKamokuList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(HojoKamokuCodeColum, rowCount), System.Drawing.Color.White)
            ElseIf hojoShiyoKbn AndAlso hojoKamoku.Length = 0 AndAlso Me.guiKamokuGuide.GetSpaceHojoShiyoKbn(hojoKamokuNaibuID) Then
                shtKamokuList(HojoKamokuCodeColum, rowCount).Text = "   "
            ElseIf hojoShiyoKbn = False Then
                shtKamokuList(HojoKamokuCodeColum, rowCount).Text = String.Empty
                shtKamokuList(HojoKamokuNameColum, rowCount).Text = String.Empty
                shtKamokuList(HojoKamokuCodeColum, rowCount).Enabled = False
                shtKamokuList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(HojoKamokuCodeColum, rowCount), System.Drawing.SystemColors.Control)
            End If
        Else
            shtKamokuList(HojoKamokuCodeColum, rowCount).Text = String.Empty
            shtKamokuList(HojoKamokuNameColum, rowCount).Text = String.Empty
            shtKamokuList(HojoKamokuCodeColum, rowCount).Enabled = False
            shtKamokuList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(HojoKamokuCodeColum, rowCount), System.Drawing.SystemColors.Control)


        End If

        ' Commits the active cell so the values written above are not replaced by a pending edit.
        shtKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.Return)

    End Sub

    ''' <summary>
    ''' コンボリスト作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub comboBoxListCreate()

        ' Fills the two shared combo editors from the category data and records the display text
        ' of each item in the mark fields. The editors are then assigned to every existing row.
        Dim i As Integer
        Dim rowCount As Integer

        'DataViewをフィルタ
        kbnNameData.M_ZaiKbnNameInfo.DefaultView.RowFilter = _
                    "KbnNameID = 38 AND KbnNameItemID <> 3 AND KbnNameItemID <> 4"
        '行数を取得
        rowCount = kbnNameData.M_ZaiKbnNameInfo.DefaultView.Count

        ' This is the editor instance captured in SetSheet, not a copy. Its Items are cleared
        ' first so reloading does not duplicate the entries.
        Dim clonShikibetsuComboBox As GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor = copyShikibetuComboBox

        clonShikibetsuComboBox.Items.Clear()
        Dim inyoKbnDataRow As Zai.Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow = Nothing

        'コンボリストを作成
        For i = 0 To rowCount - 1

            '行を取得
            inyoKbnDataRow = CType(kbnNameData.M_ZaiKbnNameInfo.DefaultView.Item(i).Row, Zai.Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow)
            clonShikibetsuComboBox.Items.Add(inyoKbnDataRow.KbnNameItemName2)
            ' KbnNameItemID "1" supplies the account-row mark and "2" the total-account mark. All
            ' later row-type tests compare against these two texts.
            If inyoKbnDataRow.KbnNameItemID = "1" Then
                kanjoKamokuMark = inyoKbnDataRow.KbnNameItemName2
            ElseIf inyoKbnDataRow.KbnNameItemID = "2" Then
                'グリッド内にある合計科目マーク
                gokeiKamokuMark = inyoKbnDataRow.KbnNameItemName2
            End If

        Next

        ' The second list uses KbnNameItemName1 instead of Name2 and records the text for each
        ' quote code "0" to "4".
        kbnNameData.M_ZaiKbnNameInfo.DefaultView.RowFilter = _
                " KbnNameID = 24"

        rowCount = kbnNameData.M_ZaiKbnNameInfo.DefaultView.Count

        Dim clonInyoComboBox As GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor = copyInyoComboBox

        clonInyoComboBox.Items.Clear()
        'コンボリストを作成
        For i = 0 To rowCount - 1

            '行を取得
            inyoKbnDataRow = CType(kbnNameData.M_ZaiKbnNameInfo.DefaultView.Item(i).Row, Zai.Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow)
            clonInyoComboBox.Items.Add(inyoKbnDataRow.KbnNameItemName1)
            Select Case inyoKbnDataRow.KbnNameItemID
                Case "0"
                    inyoKbnZoGenSagaku = inyoKbnDataRow.KbnNameItemName1
                Case "1"
                    inyoKbnKarikataHassei = inyoKbnDataRow.KbnNameItemName1
                Case "2"
                    inyoKbnKashikataHasse = inyoKbnDataRow.KbnNameItemName1
                Case "3"
                    inyoKbnKishuZan = inyoKbnDataRow.KbnNameItemName1
                Case "4"
                    inyoKbnKimathuZan = inyoKbnDataRow.KbnNameItemName1
            End Select
        Next

        ' Every row shares the same two editor instances, so changing an editor's items changes
        ' every row's list.
        Dim ii As Integer
        For ii = 0 To shtKamokuList.Rows.Count - 1
            '2次元プルダウンを設定する
            shtKamokuList(ShikibetsuKamokuKbnColum, ii).Editor = clonShikibetsuComboBox


            shtKamokuList(InyoKbnColum, ii).Editor = clonInyoComboBox
        Next
    End Sub

    ''' <summary>
    ''' 補助科目を全て参照する関数
    ''' </summary>
    ''' <param name="kamokuCode">科目コード</param>
    ''' <param name="rowIndex">行インデックス</param>
    ''' <param name="zenHojoFlg">補助全参照か？</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckAllHojoKamoku(ByVal kamokuCode As String, ByVal rowIndex As Integer, ByVal zenHojoFlg As Boolean) As Boolean
        ' Returns True when another row has the same non-empty code and whose sub-account equality
        ' with "***" matches zenHojoFlg. Called with False, it finds a specific sub-account that
        ' conflicts with this row's "***". Called with True, it finds a "***" that conflicts with
        ' this row's specific sub-account.
        CheckAllHojoKamoku = False

        For i As Integer = 0 To shtKamokuList.MaxRows - 1
            If Not rowIndex = i Then
                If shtKamokuList(ZaimuKamokuCodeColum, i).Text.Equals(kamokuCode) AndAlso Not shtKamokuList(ZaimuKamokuCodeColum, i).Text.Equals(String.Empty) AndAlso shtKamokuList(HojoKamokuCodeColum, i).Text.Equals("***") = zenHojoFlg Then
                    CheckAllHojoKamoku = True
                    Exit For
                End If
            End If

        Next

    End Function


    ''' <summary>
    ''' 入力内容にエラーがないかをチェックするメソッド
    ''' </summary>
    ''' <returns>エラーがない場合はTrue、検出された場合はFalseを返す。</returns>
    ''' <remarks></remarks>
    Private Function IsErrorCheck() As Boolean
        ' Returns False at the first problem after showing its message and moving the cursor.
        ' Unknown or unusable codes are cleared from their row before the message.
        Dim currentRow As Integer = shtKamokuList.ActivePosition.Row
        Dim naibuID As Integer = 0

        Dim zaimuKamokuHojo As Zai.Fw.Data.ZaiCFHojoKamokuData = Nothing
        Dim kamokuHojo As String
        Select Case shtKamokuList.ActivePosition.Column

            ' A code typed in the code column is normalised to its numeric form before the checks,
            ' so two spellings of the same number compare equal.
            Case ZaimuKamokuCodeColum
                'セルに数字コードをセット
                kamokuHojo = GetNumericCode(shtKamokuList.ActiveCell.Text)
                shtKamokuList(shtKamokuList.ActivePosition.Column, shtKamokuList.ActivePosition.Row).Text = kamokuHojo
                shtKamokuList.ActiveCell.Text = kamokuHojo
        End Select

        ' The key of the current row is its type mark, code and sub-account code joined together.
        ' Any other non-blank row with the same key is a duplicate.
        Dim checkData As New System.Text.StringBuilder("")
        checkData.Append(shtKamokuList(ShikibetsuKamokuKbnColum, currentRow).Text)
        checkData.Append(shtKamokuList(ZaimuKamokuCodeColum, currentRow).Text)
        checkData.Append(shtKamokuList(HojoKamokuCodeColum, currentRow).Text)

        Dim Data As String
        For i As Integer = 0 To shtKamokuList.Rows.Count - 1
            Data = ""
            Data = Data + shtKamokuList(ShikibetsuKamokuKbnColum, i).Text
            Data = Data + shtKamokuList(ZaimuKamokuCodeColum, i).Text
            Data = Data + shtKamokuList(HojoKamokuCodeColum, i).Text

            If Not currentRow = i AndAlso checkData.ToString.Equals(Data) AndAlso Not shtKamokuList(ZaimuKamokuCodeColum, i).Text.Equals(String.Empty) Then
                Framework.UI.UIUtil.ShowMessage(UserContext, "Zai_Err_CfDuplicationKamoku")
                shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(shtKamokuList.ActivePosition.Column, currentRow)
                shtKamokuList.Focus()
                Return False
            End If

            ' Each row is checked in turn: total-account codes must resolve and must not be marked
            ' ShiyoKbn "0", and account codes must resolve. An unresolved code gives an internal
            ' ID of -1.
            If shtKamokuList(ShikibetsuKamokuKbnColum, i).Text = gokeiKamokuMark Then

                If Not String.Empty.Equals(shtKamokuList(ZaimuKamokuCodeColum, i).Text) Then
                    naibuID = Me.guiGokeiGuide.GetKamokuNaibuID(Framework.Library.NullReplace.NInt(shtKamokuList(ZaimuKamokuCodeColum, i).Text))
                    If naibuID = -1 Then

                        shtKamokuList(ZaimuKamokuCodeColum, i).Text = String.Empty
                        shtKamokuList(ZaimuKamokuNameColum, i).Text = String.Empty
                        shtKamokuList(HojoKamokuCodeColum, i).Text = String.Empty
                        shtKamokuList(HojoKamokuNameColum, i).Text = String.Empty
                        shtKamokuList(HojoKamokuCodeColum, i).Enabled = False
                        shtKamokuList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(HojoKamokuCodeColum, i), System.Drawing.SystemColors.Control)
                        Framework.UI.UIUtil.ShowMessage(UserContext, "Zai_Err_GokeiKamokuCode")
                        shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(ZaimuKamokuCodeColum, currentRow)
                        shtKamokuList.Focus()
                        Return False
                    Else
                        'DBからこの合計科目の情報を取得する
                        Dim gokeiData As Zai.Fw.Data.ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow()
                        ' Reads this total account's record from the data already held by the
                        ' guide, selected by its internal ID.
                        gokeiData = Me.guiGokeiGuide.GuideData.M_ZaiGokeiKamoku.Select("GokeiNaibuID = " & naibuID)

                        '仮設定科目の場合
                        If gokeiData.Length > 0 Then
                            If gokeiData(0).ShiyoKbn = "0" Then
                                shtKamokuList(ZaimuKamokuCodeColum, i).Text = String.Empty
                                shtKamokuList(ZaimuKamokuNameColum, i).Text = String.Empty
                                shtKamokuList(HojoKamokuCodeColum, i).Text = String.Empty
                                shtKamokuList(HojoKamokuNameColum, i).Text = String.Empty
                                shtKamokuList(HojoKamokuCodeColum, i).Enabled = False
                                shtKamokuList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(HojoKamokuCodeColum, i), System.Drawing.SystemColors.Control)
                                Framework.UI.UIUtil.ShowMessage(UserContext, "Zai_Err_GokeiKamokuCode")
                                shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(ZaimuKamokuCodeColum, currentRow)
                                shtKamokuList.Focus()
                                Return False
                            End If
                        End If
                    End If
                End If

            ElseIf shtKamokuList(ShikibetsuKamokuKbnColum, i).Text = kanjoKamokuMark Then
                If Not String.Empty.Equals(shtKamokuList(ZaimuKamokuCodeColum, i).Text) Then

                    naibuID = Framework.Library.NullReplace.NInt(shtKamokuList(ZaimuKamokuCodeColum, i).Text)
                    naibuID = Me.guiKamokuGuide.GetKamokuNaibuID(naibuID)
                    If naibuID = -1 Then
                        shtKamokuList(ZaimuKamokuCodeColum, i).Text = String.Empty
                        shtKamokuList(ZaimuKamokuNameColum, i).Text = String.Empty
                        shtKamokuList(HojoKamokuCodeColum, i).Text = String.Empty
                        shtKamokuList(HojoKamokuNameColum, i).Text = String.Empty
                        shtKamokuList(HojoKamokuCodeColum, i).Enabled = False
                        shtKamokuList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(HojoKamokuCodeColum, i), System.Drawing.SystemColors.Control)
                        Framework.UI.UIUtil.ShowMessage(UserContext, "Zai_Err_KamokuCode")
                        shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(ZaimuKamokuCodeColum, currentRow)
                        shtKamokuList.Focus()
                        Return False
                    End If
                Else
                    shtKamokuList(HojoKamokuCodeColum, i).Text = String.Empty
                    shtKamokuList(HojoKamokuNameColum, i).Text = String.Empty
                    shtKamokuList(HojoKamokuCodeColum, i).Enabled = False
                    shtKamokuList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(HojoKamokuCodeColum, i), System.Drawing.SystemColors.Control)
                End If

                ' Sub-account checks run only while the cursor is in the sub-account column.
                ' naibuID then holds this row's internal account ID, resolved above.
                If Not String.Empty.Equals(shtKamokuList(ZaimuKamokuCodeColum, i).Text) And shtKamokuList.ActivePosition.Column = HojoKamokuCodeColum Then
                    Dim inHojoShiyoKbn As Boolean = True
                    inHojoShiyoKbn = Me.guiKamokuGuide.GetHojoUseKbn(naibuID)
                    Me.guiHojoGuide.KamokuNaibuID = naibuID
                    If inHojoShiyoKbn Then
                        Dim InHojoKamokuNaibuId As Integer

                        InHojoKamokuNaibuId = Me.guiHojoGuide.GetHojoNaibuID(shtKamokuList(HojoKamokuCodeColum, i).Text)

                        ' A sub-account code that the account's guide cannot resolve is cleared
                        ' and reported.
                        If InHojoKamokuNaibuId = -1 Then
                            shtKamokuList(HojoKamokuCodeColum, i).Text = String.Empty
                            shtKamokuList(HojoKamokuNameColum, i).Text = String.Empty
                            Framework.UI.UIUtil.ShowMessage(UserContext, "Zai_Err_HojoCode")
                            shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(HojoKamokuCodeColum, currentRow)
                            shtKamokuList.Focus()
                            Return False
                        Else
                            ' "***" on the row being edited clashes with any other row of the same
                            ' account that has a specific sub-account. Likewise, a specific
                            ' sub-account clashes with "***" on another row. Both checks are
                            ' skipped when the sheet has only one row.
                            If shtKamokuList(HojoKamokuCodeColum, shtKamokuList.ActivePosition.Row).Text.Equals("***") Then
                                If i = shtKamokuList.ActivePosition.Row AndAlso Not shtKamokuList(HojoKamokuCodeColum, i).Text.Equals(String.Empty) AndAlso shtKamokuList.Rows.Count <> 1 Then
                                    If CheckAllHojoKamoku(shtKamokuList(ZaimuKamokuCodeColum, i).Text, i, False) Then
                                        Framework.UI.UIUtil.ShowMessage(UserContext, "Zai_Inf_CfAllHojoKamoku")
                                        shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(shtKamokuList.ActivePosition.Column, currentRow)
                                        shtKamokuList.Focus()
                                        Return False
                                    End If
                                End If
                            Else
                                If CheckAllHojoKamoku(shtKamokuList(ZaimuKamokuCodeColum, i).Text, i, True) Then
                                    If Not shtKamokuList(HojoKamokuCodeColum, i).Text.Equals(String.Empty) AndAlso shtKamokuList.Rows.Count <> 1 Then
                                        Framework.UI.UIUtil.ShowMessage(UserContext, "Zai_Inf_CfHojoKamoku")
                                        shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(shtKamokuList.ActivePosition.Column, currentRow)
                                        shtKamokuList.Focus()
                                        Return False
                                    End If
                                End If
                            End If
                        End If
                    Else
                        shtKamokuList(HojoKamokuCodeColum, i).Text = String.Empty
                        shtKamokuList(HojoKamokuNameColum, i).Text = String.Empty
                        shtKamokuList(HojoKamokuCodeColum, i).Enabled = False
                        shtKamokuList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(HojoKamokuCodeColum, i), System.Drawing.SystemColors.Control)
                    End If
                End If

            End If

        Next

        Return True

    End Function

    ''' <summary>
    ''' 入力が可能になった時点でのバリデート前処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub furigana_ResultString(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.ResultStringEventArgs) Handles furigana.ResultString

        ' Runs when the IME commits a reading in an account-code cell. The cell is cleared and the
        ' reading is passed to the account guide as its search text.
        shtKamokuList.ActiveCell.Text = String.Empty
        guiKamokuGuide.SearchGuide(e.ReadString)

    End Sub

    ''' <summary>
    ''' 空行が存在するか調べる関数
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckEmptyRow() As Boolean
        ' Returns True at the first row with a blank code. Rows before it that have an enabled,
        ' empty sub-account cell get it filled by hojoKamokuHokanLogic along the way.
        CheckEmptyRow = False

        For i As Integer = 0 To shtKamokuList.Rows.Count - 1
            If shtKamokuList(ZaimuKamokuCodeColum, i).Text = String.Empty Then
                CheckEmptyRow = True
                Exit For
            End If
            If shtKamokuList(HojoKamokuCodeColum, i).Enabled = True AndAlso shtKamokuList(HojoKamokuCodeColum, i).Text = String.Empty Then
                hojoKamokuHokanLogic(i)
            End If
        Next

        Return CheckEmptyRow

    End Function

#Region "値入力後・ガイド操作後の処理"

    ''' <summary>
    ''' 値を入力した後の処理
    ''' </summary>
    ''' <param name="columPosition">アクティブセルの列位置</param>
    ''' <param name="rowPosition">アクティブセルの行位置</param>
    ''' <remarks></remarks>
    Private Sub AfterValueInput(ByVal columPosition As Integer, _
                               ByVal rowPosition As Integer)

        ' Commits the edit, then recomputes whether the active row's sub-account cell is usable
        ' for the code now in place.
        shtKamokuList.Redraw = False
        shtKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.Return)
        checkHojoShiyoKbn(shtKamokuList.ActivePosition.Row)

        shtKamokuList.Redraw = True

    End Sub

    ''' <summary>
    ''' ガイド操作を終えた後の処理
    ''' </summary>
    ''' <param name="columPosition">ガイド操作を行なっていた列位置</param>
    ''' <param name="rowPosition">ガイド操作を行なっていた行位置</param>
    ''' <remarks></remarks>
    Private Sub AfterGuideFocus(ByVal columPosition As Integer, _
                                ByVal rowPosition As Integer, Optional ByVal isShift As Boolean = False)

        ' Moving forward from the sub-account column goes to quote type. From the code column it
        ' goes to the sub-account cell, or to quote type when that cell is disabled. Moving back
        ' from the code column first fills the sub-account, then returns to the type cell. From
        ' the sub-account column it goes back to the code.
        If isShift = False Then

            If columPosition = HojoKamokuCodeColum Then
                shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(InyoKbnColum, rowPosition)
                shtKamokuList.Focus()
            ElseIf columPosition = ZaimuKamokuCodeColum Then
                If Not shtKamokuList(HojoKamokuCodeColum, rowPosition).Enabled Then
                    shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(InyoKbnColum, rowPosition)
                    shtKamokuList.Focus()
                Else
                    shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(HojoKamokuCodeColum, rowPosition)
                    shtKamokuList.Focus()
                End If

            End If
        Else
            If columPosition = ZaimuKamokuCodeColum Then
                hojoKamokuHokanLogic(shtKamokuList.ActivePosition.Row)
                shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(ShikibetsuKamokuKbnColum, rowPosition)
                shtKamokuList.Focus()
            ElseIf columPosition = HojoKamokuCodeColum Then

                shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(ZaimuKamokuCodeColum, rowPosition)
                shtKamokuList.Focus()
            End If
        End If


    End Sub

    ''' <summary>
    ''' 値が変わったか調べる関数
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsValueChange() As Boolean
        ' Returns True when the cell's stored text differs from the active cell's Value read
        ' through NStr. Callers use it to tell whether a guide pick or a typed code changed the
        ' cell.
        IsValueChange = False

        Dim beforeCodeText As String = shtKamokuList(shtKamokuList.ActivePosition.Column, shtKamokuList.ActivePosition.Row).Text
        Dim afterCodeText As String = Framework.Library.NullReplace.NStr(shtKamokuList.ActiveCell.Value)

        Return (Not beforeCodeText.Equals(afterCodeText))

    End Function


#End Region

    ''' <summary>
    ''' 補助科目名の直接取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetHojoNameDirect()

        ' Fills the sub-account first, then looks up the sub-account name within the row's
        ' account. A blank, "***" or three-space code gets whatever name GetHojoName returns for
        ' the resolved ID.
        Dim currentRow As Integer = shtKamokuList.ActivePosition.Row
        hojoKamokuHokanLogic(currentRow)

        Dim kamokuNaibuID As Integer = Me.guiKamokuGuide.GetKamokuNaibuID(Framework.Library.NullReplace.NInt(shtKamokuList(ZaimuKamokuCodeColum, currentRow).Text))
        Me.guiHojoGuide.KamokuNaibuID = kamokuNaibuID

        shtKamokuList(HojoKamokuNameColum, currentRow).Text = Me.guiHojoGuide.GetHojoName(Me.guiHojoGuide.GetHojoNaibuID(shtKamokuList(HojoKamokuCodeColum, currentRow).Text))

    End Sub

    ''' <summary>
    ''' 全てのリーブセル処理
    ''' </summary>
    ''' <param name="columPosition">リーブするセルの列インデックス</param>
    ''' <param name="rowPosition">リーブするセルの行インデックス</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function AllLeaveCell(ByVal columPosition As Integer, _
                                 ByVal rowPosition As Integer) As Boolean

        ' Returns True when validation failed, which callers use to cancel the leave. In that case
        ' the guide for the active cell is reopened. Otherwise all three guides are closed.
        AllLeaveCell = False

        shtKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.Return)
        GetKamokuName()

        '補助名を消して、補助コードの値で直接ガイドから取得
        GetHojoNameDirect()

        If Not IsErrorCheck() Then
            OpenGuide(shtKamokuList.ActivePosition.Column, shtKamokuList.ActivePosition.Row)
            AllLeaveCell = True
            ' Redraw is turned back on here because callers turn it off before calling and then
            ' return early on failure.
            shtKamokuList.Redraw = True
            Return AllLeaveCell
        End If
        'ガイドを消す
        guiKamokuGuide.DeleteGuide()
        guiHojoGuide.DeleteGuide()
        guiGokeiGuide.DeleteGuide()
        Return AllLeaveCell

    End Function

    ''' <summary>
    ''' 入力されていない行があればその行のインデックスを返す
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetEmptyRowIndex() As Integer
        ' Returns the index of the first row whose code cell is empty, or -1 when every row has a
        ' code.
        Dim emptyRowIndex As Integer = -1

        For rowIndex As Integer = 0 To shtKamokuList.Rows.Count - 1
            '科目コード項目が空だったらその行は空行
            If String.Empty.Equals(shtKamokuList(ZaimuKamokuCodeColum, rowIndex).Text) Then
                emptyRowIndex = rowIndex
                Return emptyRowIndex
            End If
        Next

        Return emptyRowIndex
    End Function

    ''' <summary>
    ''' シート行に対応するDataSetの行を返す
    ''' </summary>
    ''' <param name="sheetRowIndex"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetRowData(ByVal sheetRowIndex As Integer) As Zai.Cf.Data.CZaiCfChoseiKamokuInyoKomokuData.C_ZaiCFChoseiKamokuInyoKomokuDataRow
        ' Selects by serial number. DataTable.Select returns only current rows, so a row already
        ' deleted is not found. Anything but exactly one match returns Nothing, and callers skip
        ' such rows.
        Dim returnRow As Zai.Cf.Data.CZaiCfChoseiKamokuInyoKomokuData.C_ZaiCFChoseiKamokuInyoKomokuDataRow = Nothing
        '連番で行を検索
        Dim renban As String = shtKamokuList(RenbanColum, sheetRowIndex).Text
        Dim rows As Zai.Cf.Data.CZaiCfChoseiKamokuInyoKomokuData.C_ZaiCFChoseiKamokuInyoKomokuDataRow() = CType(InyoKomokuData.C_ZaiCFChoseiKamokuInyoKomokuData.Select("Renban = " & renban), Zai.Cf.Data.CZaiCfChoseiKamokuInyoKomokuData.C_ZaiCFChoseiKamokuInyoKomokuDataRow())

        If rows.Length = 1 Then
            returnRow = rows(0)
        End If

        Return returnRow

    End Function

    ''' <summary>
    ''' Takes the largest serial number in the sheet, raises it to DBMaxRenban when that is higher,
    ''' and turns -1 into 0. For example, sheet numbers 3 and 7 with DBMaxRenban 5 give 7, so the
    ''' next row gets 8. With no numbers and DBMaxRenban at -1, the result is 0 and the first row
    ''' gets 1.
    ''' </summary>
    Private Function GetMaxRenban() As Integer
        Dim maxRenban As Integer = -1
        Dim rowData As Integer = -1
        For i As Integer = 0 To shtKamokuList.MaxRows - 1
            rowData = Framework.Library.NullReplace.NInt(shtKamokuList(RenbanColum, i).Text)
            If maxRenban < rowData Then
                maxRenban = rowData
            End If
        Next

        If maxRenban < DBMaxRenban Then
            maxRenban = DBMaxRenban
        End If

        If maxRenban = -1 Then
            maxRenban = 0
        End If

        Return maxRenban

    End Function

    ''' <summary>
    ''' 数字のコードを返すメソッド
    ''' </summary>
    ''' <param name="code">変換する値</param>
    ''' <returns>変換した後のコード</returns>
    ''' <remarks></remarks>
    Private Function GetNumericCode(ByVal code As String) As String
        ' Trims the code. Empty text stays empty, and any other text is replaced by the text form
        ' of the integer that NInt returns for it.
        Dim returnCode As String = code.Trim
        If Not returnCode = String.Empty Then
            returnCode = CStr(Framework.Library.NullReplace.NInt(returnCode))
        End If
        Return returnCode
    End Function

End Class
