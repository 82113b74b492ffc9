' Edits the adjustment accounts attached to one adjustment item, using a five-column sheet whose
' rows match the rows of choseiKamokuInyoSetteiData by index. Load reads the item's keys from the
' parent frmZaiCfChoseiKamokuShosaiSettei's holder. It then fetches the stored rows and the
' plus/minus display names through ZaiCfChoseiKamokuShukeiCheckLogicGW and fills the sheet. Cell
' events open the two popup guides on the input-kbn and code columns, validate through ErrorCheck,
' CheckOverlap and CheckChoseiKamokuCode, and fill the name columns from guide lookups. The parent
' form calls the Friend key handlers to add, insert and delete rows or page through guides and
' sheet, and calls Closeing last, which drops incomplete rows, saves through DeleteInsertCfChosei
' and writes a summary string to the parent's bikoData.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Cf.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwGuideBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports GrapeCity.Win.ElTabelle
Imports System.Text

''' <summary>
''' 詳細使用勘定科目設定UserControlクラス (科目集計使用区分が「2：集計」又は「3：チェック」の場合)
''' </summary>
''' <remarks></remarks>
Public Class frmZaiCfChoseiKamokuShukeiCheck


#Region "固定値"

    ''' <summary>
    ''' Sheet column indexes: column 0 shows the plus/minus display text, columns 1 and 3 hold the
    ''' input kbn and account code the user types or picks from a guide, and columns 2 and 4 hold
    ''' names looked up from those two values.
    ''' </summary>
    Private Const colKagenkbn As Integer = 0
    Private Const colChoseiInputkbn As Integer = 1
    Private Const colChoseiInputkbnName As Integer = 2
    Private Const colChoseiCode As Integer = 3
    Private Const colChoseiKamokuName As Integer = 4

    ''' <summary>
    ''' Maximum length of the bikoData string built by BikoKeisan; anything past 60 characters is
    ''' cut off.
    ''' </summary>
    Const sixtiethDelete As Integer = 60
    ''' <summary>
    ''' Group box captions chosen in Load: the first when the item's ChoseiKamokuKbn is "2", the
    ''' second for any other value.
    ''' </summary>
    Const gpbshukeiText As String = "＜集計項目設定＞"
    Const gpbcheckText As String = "＜チェック項目設定＞"

    ' 行高さの定数
    Const rowHight As Integer = 20

    ''' <summary>
    ''' Set True by OpenGuide and back to False when either guide raises GuideClose.
    ''' </summary>
    Private isGuideOpen As Boolean = False
    ''' <summary>
    ''' Flags passed to PageScroll by the Shift+function-key handlers: SF2 and SF6 pass Zenshin
    ''' (True), SF3 and SF7 pass Kotai (False).
    ''' </summary>
    Const Zenshin As Boolean = True
    Const Kotai As Boolean = False
#End Region


#Region "静的変数"
    ' 使用勘定科目管理データ
    Private choseiKamokuInyoSetteiData As CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData

    ' 区分積み上げデータ
    Private kbnNameInfoData As ZaiKbnNameInfoData

#End Region

#Region "private変数"
    ' 詳細データ保持用
    Private shosaiSetteiDataholder As ZaiCfChoseiKamokuShosaiSetteiHolder
    ' 詳細設定親フォーム
    Private kamokuShosaiSettei As frmZaiCfChoseiKamokuShosaiSettei

    ' 科目データ保持用
    Private kagenPlus As String
    ''' <summary>
    ''' kagenPlus and kagenMinus hold the display text for KagenKbn "0" and "1", read in Load from
    ''' the name rows with item IDs "0" and "1"; SetSheetToDataSet maps sheet text back to the code
    ''' by comparing against these same strings.
    ''' </summary>
    Private kagenMinus As String
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "イベント"
    ''' <summary>
    ''' 画面ロード処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiCfChoseiKamokuShukeiCheck_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load runs in a fixed order: the parent holder is read before the gateway calls, the
        ' plus/minus texts are set before rows are filled, and the sheet is filled before the
        ' guides are initialised. Any exception is reported in a message box and leaves the
        ' control partly loaded.
        Try

            ' シートを再描画しない
            shtKamokuList.Redraw = False

            ' サービスゲートウェイ
            Dim gw As New ZaiCfChoseiKamokuShukeiCheckLogicGW

            ' 詳細設定親フォームからデータを取得
            kamokuShosaiSettei = CType(Me.ParentForm, frmZaiCfChoseiKamokuShosaiSettei)
            ' The control only works inside frmZaiCfChoseiKamokuShosaiSettei; the CType throws if
            ' the parent form is of another type, and the catch below reports it.
            shosaiSetteiDataholder = kamokuShosaiSettei.choseiKamokuShosaiSetteiData

            ' These three values identify the adjustment item being edited: the input kbn and
            ' internal ID select the stored rows, and the kbn picks the group box caption.
            Dim choseiInputKbnDefault As String = shosaiSetteiDataholder.ZaiChoseiKamokuInput.ChoseiInputKbn
            Dim naibuID As Integer = shosaiSetteiDataholder.ZaiChoseiKamoku.ChoseiKamokuNaibuID
            Dim choseiKamokuKbn As String = shosaiSetteiDataholder.ZaiChoseiKamoku.ChoseiKamokuKbn

            ' 使用勘定科目取得処理
            choseiKamokuInyoSetteiData = gw.GetChoseiKamokuInyoSettei(UserContext, choseiInputKbnDefault, naibuID)

            '区分名の初期化
            kbnNameInfoData = gw.GetKbnNameInfo(UserContext)
            ' Scans every name row; with duplicate item IDs the last one wins, and if an ID is
            ' absent the matching field stays Nothing.
            For j As Integer = 0 To kbnNameInfoData.M_ZaiKbnNameInfo.Count - 1
                Select Case kbnNameInfoData.M_ZaiKbnNameInfo(j).KbnNameItemID
                    Case "0"
                        kagenPlus = kbnNameInfoData.M_ZaiKbnNameInfo(j).KbnNameItemName2
                    Case "1"
                        kagenMinus = kbnNameInfoData.M_ZaiKbnNameInfo(j).KbnNameItemName2
                End Select
            Next


            ' シートを再描画しない
            shtKamokuList.Redraw = False

            ' DBにデータが格納されていない場合
            If choseiKamokuInyoSetteiData.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.Rows.Count = 0 Then

                ' With nothing stored, one blank sheet row is shown and SetDataSet adds one
                ' matching data row, so the sheet and the data table both start with exactly one
                ' row.
                shtKamokuList.MaxRows = 1
                SetDataSet()

                SetDefalutRow(0)

                ' すでにDBにデータが格納されている場合
            Else

                ' Otherwise the sheet gets one row per stored data row, and sheet row i is filled
                ' from data row i; SetSheetToDataSet and the delete paths rely on this index
                ' correspondence.
                shtKamokuList.MaxRows = choseiKamokuInyoSetteiData.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.Rows.Count
                shtKamokuList.Controller.InitSheet()

                For i As Integer = 0 To choseiKamokuInyoSetteiData.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.Rows.Count - 1

                    ' Row 0 is the template copied onto each row before its cells are written.
                    shtKamokuList.Controller.CopyLine(0, i)

                    ' KagenKbn "0" shows kagenPlus and "1" shows kagenMinus; any other code leaves
                    ' column 0 as copied from the template.
                    If choseiKamokuInyoSetteiData.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData(i).KagenKbn.Equals("0") Then
                        shtKamokuList(0, i).Text = kagenPlus
                    ElseIf choseiKamokuInyoSetteiData.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData(i).KagenKbn.Equals("1") Then
                        shtKamokuList(0, i).Text = kagenMinus
                    End If

                    ' Column 1 is filled from ShosaiChoseiInputKbn, the per-row input kbn, not
                    ' from the item's own ChoseiInputKbn.
                    shtKamokuList(1, i).Text = choseiKamokuInyoSetteiData.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData(i).ShosaiChoseiInputKbn
                    shtKamokuList(2, i).Text = choseiKamokuInyoSetteiData.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData(i).ChoseiInputKbnName
                    shtKamokuList(3, i).Text = choseiKamokuInyoSetteiData.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData(i).ChoseiKamokuCode
                    shtKamokuList(4, i).Text = choseiKamokuInyoSetteiData.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData(i).ChoseiKamokuName

                Next

            End If

            ' 行高さを設定
            shtKamokuList.Rows.SetAllRowsHeight(rowHight)

            shtKamokuList.Controller.InitSheet()

            ' シートを再描画する
            shtKamokuList.Redraw = True

            If choseiKamokuKbn.Equals("2") Then
                gpbItemSettei.Text = gpbshukeiText
            Else
                gpbItemSettei.Text = gpbcheckText
            End If

            ' ガイドの設定
            guiChoseiKamokuGuide.ParentForm = kamokuShosaiSettei
            ' The account guide starts scoped to the item's own input kbn; OpenGuide and
            ' CheckChoseiKamokuCode later switch it to the input kbn of the row in use.
            guiChoseiKamokuGuide.ChoseiInputKbn = choseiInputKbnDefault
            guiChoseiKamokuGuide.InitializeGuide()
            guiChoseiNyuryokuGuide.ParentForm = kamokuShosaiSettei
            guiChoseiNyuryokuGuide.InitializeGuide()

            ' フォーカス自動遷移を止める
            shtKamokuList.Controller.IsFocusMoveOnEnter = False
            ' Enter and Tab movement is handled by shtKamokuList_KeyDown and FromGuideFocus
            ' instead of by the sheet's own focus moves.
            shtKamokuList.Controller.IsMoveOnTab = False
            shtKamokuList.ExitOnArrows = True

            ' Focus starts on the input-kbn cell of the first row; the check guards against an
            ' empty sheet.
            If shtKamokuList.MaxRows > 0 Then
                '最初にフォーカスを置く位置設定
                shtKamokuList.ActivePosition = New Position(1, 0)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try


    End Sub

    ''' <summary>
    ''' Releases both guides and the name dataset and drops the references to the parent form and
    ''' its holder; any exception during teardown is ignored.
    ''' </summary>
    Private Sub frmZaiCfChoseiKamokuShukeiCheck_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Disposed
        Try
            If guiChoseiKamokuGuide IsNot Nothing Then
                guiChoseiKamokuGuide.Dispose()
            End If

            If guiChoseiNyuryokuGuide IsNot Nothing Then
                guiChoseiNyuryokuGuide.Dispose()
            End If

            choseiKamokuInyoSetteiData = Nothing

            If Not kbnNameInfoData Is Nothing Then
                kbnNameInfoData.Dispose()
            End If

            kbnNameInfoData = Nothing
            shosaiSetteiDataholder = Nothing
            kamokuShosaiSettei = Nothing

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' リーブセル時ガイド表示
    ''' </summary>
    ''' <param name="sender">コントロール</param>
    ''' <param name="e">シート移動イベント</param>
    ''' <remarks></remarks>
    Private Sub shtKamokuList_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) _
                                                   Handles shtKamokuList.LeaveCell

        ' Runs when the focus leaves a cell. A failed ErrorCheck reopens the guide for the current
        ' cell and cancels the move, so the user stays in the invalid cell until it is corrected.
        Dim column As Integer = shtKamokuList.ActivePosition.Column
        Dim row As Integer = shtKamokuList.ActivePosition.Row

        If ErrorCheck() Then
            OpenGuide(shtKamokuList.ActivePosition.Column, shtKamokuList.ActivePosition.Row)
            e.Cancel = True
            Exit Sub
        End If

        ' Leaving the input-kbn cell of a row that has either value filled re-runs the duplicate
        ' and code checks. The exception is a move straight to the code cell of the same row,
        ' where the code is about to be entered: with the kbn entered and the code blank, Tab to
        ' column 3 skips the checks, but clicking another row runs them.
        If shtKamokuList.ActivePosition.Column = colChoseiInputkbn Then
            If Not String.Empty.Equals(shtKamokuList.Item(colChoseiInputkbn, shtKamokuList.ActivePosition.Row).Text) _
                Or Not String.Empty.Equals(shtKamokuList.Item(colChoseiCode, shtKamokuList.ActivePosition.Row).Text) Then

                If e.NewPosition.Column <> colChoseiCode Or e.NewPosition.Row <> shtKamokuList.ActivePosition.Row Then
                    ' 科目入力区分重複チェック
                    If CheckOverlap(shtKamokuList.ActivePosition.Row) Then
                        OpenGuide(shtKamokuList.ActivePosition.Column, shtKamokuList.ActivePosition.Row)
                        e.Cancel = True
                        Exit Sub
                    End If

                    ' 科目コード所有チェック
                    If CheckChoseiKamokuCode(shtKamokuList.ActivePosition.Row) Then
                        OpenGuide(shtKamokuList.ActivePosition.Column, shtKamokuList.ActivePosition.Row)
                        e.Cancel = True
                        Exit Sub
                    End If
                End If
            End If
        End If

        ' ガイド削除
        guiChoseiKamokuGuide.DeleteGuide()
        ' Once the move is allowed, both guides are closed and the name column of the cell being
        ' left is refreshed from its typed value.
        guiChoseiNyuryokuGuide.DeleteGuide()

        ' 調整科目名を直接入力セット
        GetChoseiNameDirect()
    End Sub

    ''' <summary>
    ''' シートリーブ時処理
    ''' </summary>
    ''' <param name="sender">コントロール</param>
    ''' <param name="e">イベント</param>
    ''' <remarks></remarks>
    Private Sub shtKamokuList_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
                                               Handles shtKamokuList.Leave

        ' When the sheet loses focus with an invalid active cell, Select pulls the focus back and
        ' the guide is reopened. Otherwise the guides close, the name is refreshed and the
        ' parent's Shift+F2 key is disabled, matching EnteredCell, which enables it only while a
        ' guide column is active.
        If ErrorCheck() Then
            shtKamokuList.Select()
            OpenGuide(shtKamokuList.ActivePosition.Column, shtKamokuList.ActivePosition.Row)
            Exit Sub
        End If

        guiChoseiKamokuGuide.DeleteGuide()
        guiChoseiNyuryokuGuide.DeleteGuide()

        ' 調整科目名を直接入力セット
        GetChoseiNameDirect()

        kamokuShosaiSettei.SF2Key_Enabled(False)
    End Sub
    ''' <summary>
    ''' シートマウスホイール時処理
    ''' </summary>
    ''' <param name="sender">コントロール</param>
    ''' <param name="e">イベント</param>
    ''' <remarks></remarks>
    Private Sub shtKamokuList_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
                                              Handles shtKamokuList.MouseWheel
        ' Scrolls the sheet by exactly one row per MouseWheel event, whatever the delta size. A
        ' negative delta moves the top row down, stopping once the last row is at the top; a
        ' positive or zero delta moves it up, stopping at row 0.
        Try
            If e.Delta < 0 Then
                '下回転
                If shtKamokuList.TopLeft.Row = shtKamokuList.MaxRows - 1 Then
                    Exit Sub
                End If
                shtKamokuList.TopLeft = New Position(shtKamokuList.TopLeft.Column, shtKamokuList.TopLeft.Row + 1)
            Else
                '上回転
                If shtKamokuList.TopLeft.Row = 0 Then
                    Exit Sub
                End If
                shtKamokuList.TopLeft = New Position(shtKamokuList.TopLeft.Column, shtKamokuList.TopLeft.Row - 1)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("マウスホイール制御処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 使用勘定科目シート内にフォーカスが移動した場合の処理
    ''' </summary>
    ''' <param name="sender">使用勘定科目シート</param>
    ''' <param name="e">使用勘定科目シートに新しくフォーカスが移動した</param>
    ''' <remarks></remarks>
    Private Sub shtKamokuList_EnteredCell(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtKamokuList.EnteredCell
        ' Entering an input-kbn or code cell opens its guide and enables the parent's Shift+F2
        ' key; entering any other cell disables that key.
        Try
            Dim flg As Boolean = False
            ' アクティセルが科目入力区分コード及び科目コードの場合
            If shtKamokuList.ActivePosition.Column = colChoseiInputkbn _
                   OrElse shtKamokuList.ActivePosition.Column = colChoseiCode Then
                OpenGuide(shtKamokuList.ActivePosition.Column, shtKamokuList.ActivePosition.Row)
                flg = True
            End If
            kamokuShosaiSettei.SF2Key_Enabled(flg)
        Catch ex As Exception

            UIUtil.ShowErrorMessage("使用勘定科目一覧シート内にフォーカスが移動した場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub


    ''' <summary>
    ''' 科目コード・名称ガイドを閉じた時の処理
    ''' </summary>
    ''' <param name="SelectData">ガイドから返されたデータを格納しているデータセット</param>
    ''' <param name="IsOKClose">ガイドがEnter・ダブルクリックで閉じた場合、返される値</param>
    ''' <remarks></remarks>
    Private Sub kamokuGuide_Close(ByVal SelectData As System.Data.DataSet, ByVal IsOKClose As Boolean) _
        Handles guiChoseiKamokuGuide.GuideClose, guiChoseiNyuryokuGuide.GuideClose

        ' Handles GuideClose from both guides. Only an OK close (Enter or double-click) changes
        ' the sheet: the first column of the first returned row goes into the active cell's edit
        ' value, which IsValueChange then compares with the committed text.
        Try

            Dim col As Integer
            Dim guideCode As String

            Dim row As Integer = shtKamokuList.ActivePosition.Row

            col = shtKamokuList.ActivePosition.Column
            isGuideOpen = False

            If IsOKClose Then

                ' A null value in the returned row becomes an empty string through NStr.
                guideCode = NullReplace.NStr(SelectData.Tables(0).Rows(0)(0))
                shtKamokuList.ActiveCell.Value = NullReplace.NStr(guideCode)

                ' 科目入力区分の場合
                If col = colChoseiInputkbn Then
                    ' 入力区分に変化があった場合
                    If IsValueChange() Then
                        ' A new input kbn makes the row's account code and name meaningless, so
                        ' both are cleared. For example, a row holding kbn X with code 10 loses
                        ' its code and name when kbn Y is picked from the guide.
                        shtKamokuList(colChoseiCode, shtKamokuList.ActivePosition.Row).Value = String.Empty
                        shtKamokuList(colChoseiKamokuName, shtKamokuList.ActivePosition.Row).Value = String.Empty
                    End If
                End If

                'ガイドからセル名をセット
                GetChoseiNameFromGuide()

                ' フォーカスを動かさずガイド制御でフォーカスを動かしフォーカス自動遷移を行う
                FromGuideFocus(False)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ポップアップガイドを閉じた時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' シートキーダウン時処理
    ''' </summary>
    ''' <param name="sender">コントロール</param>
    ''' <param name="e">イベント</param>
    ''' <remarks></remarks>
    Private Sub shtKamokuList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
                                            Handles shtKamokuList.KeyDown

        ' Handles Tab and Enter itself for the three editable columns, moving the focus and
        ' filling names explicitly; Shift reverses the direction.
        Dim row As Integer = shtKamokuList.ActivePosition.Row
        Dim targetDataSet As DataSet

        ' アクティセルが科目集計区分の場合
        If shtKamokuList.ActivePosition.Column = colKagenkbn Then

            ' From the plus/minus column, a forward move goes to the input kbn of the same row. A
            ' backward move goes to the code cell of the previous row, or to the previous control
            ' on the form when already on row 0.
            If e.KeyCode = Keys.Tab OrElse e.KeyCode = Keys.Return Then

                If Not e.Shift Then
                    ' タブ押下時,科目入力区分にフォーカス
                    shtKamokuList.ActivePosition = New Position(colChoseiInputkbn, row)
                    shtKamokuList.Focus()
                ElseIf e.Shift Then
                    ' 事由の先頭の行なら抜ける
                    If row = 0 Then
                        shtKamokuList.FindForm().SelectNextControl(shtKamokuList, False, True, True, True)
                    Else
                        ' その他の場合、事由にフォーカス
                        shtKamokuList.ActivePosition = New Position(colChoseiCode, row - 1)
                        shtKamokuList.Focus()
                    End If
                End If

            End If

            ' アクティセルが科目入力区分の場合
        ElseIf shtKamokuList.ActivePosition.Column = colChoseiInputkbn Then

            If e.KeyCode = Keys.Tab OrElse e.KeyCode = Keys.Return Then

                ' DeleteGuide closes the input-kbn guide and returns its selected row, if any;
                ' that selection replaces what was typed.
                targetDataSet = DeleteGuide(colChoseiInputkbn, row)

                If (targetDataSet IsNot Nothing) Then
                    ' テキストボックスに選択したデータを格納
                    shtKamokuList.ActiveCell.Value = NullReplace.NStr(targetDataSet.Tables(0).Rows(0)(0))
                End If

                ' 科目入力区分に変化があった場合
                If Not e.Shift Then
                    ' Only a forward move clears the code and name after a kbn change; with Shift
                    ' the new kbn is written but the old code stays.
                    If IsValueChange() Then
                        shtKamokuList(colChoseiCode, shtKamokuList.ActivePosition.Row).Value = String.Empty
                        shtKamokuList(colChoseiKamokuName, shtKamokuList.ActivePosition.Row).Value = String.Empty
                    End If
                End If

                'ガイドからセル名をセット
                GetChoseiNameFromGuide()

                FromGuideFocus(e.Shift)

            End If

            ' アクティセルが科目コードの場合
        ElseIf shtKamokuList.ActivePosition.Column = colChoseiCode Then

            If e.KeyCode = Keys.Tab OrElse e.KeyCode = Keys.Return Then

                ' Works like the input-kbn branch, except that the account name is looked up only
                ' when the code changed and nothing is cleared.
                targetDataSet = DeleteGuide(colChoseiCode, row)

                If (targetDataSet IsNot Nothing) Then
                    ' テキストボックスに選択したデータを格納
                    shtKamokuList.ActiveCell.Value = NullReplace.NStr(targetDataSet.Tables(0).Rows(0)(0))
                End If

                ' 科目コードに変化があった場合
                If IsValueChange() Then
                    'ガイドからセル名をセット
                    GetChoseiNameFromGuide()
                End If

                FromGuideFocus(e.Shift)

            End If

        End If

        ' シフトタブ無効
        If e.KeyCode = Keys.Tab Then
            ' Tab, including Shift+Tab, is always marked handled, so the sheet's default Tab
            ' handling never runs after the moves above.
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' セルに値が入ったイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub shtKamokuList_CellNotify(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) _
         Handles shtKamokuList.CellNotify

        ' When the plus/minus cell's text changes, the active cell's edit value is written
        ' straight into that cell so the choice is committed without leaving it.
        If e.Name = CellNotifyEvents.TextChanged Then
            If e.Position.Column = colKagenkbn Then

                shtKamokuList(e.Position.Column, e.Position.Row).Value = shtKamokuList.ActiveCell.Value()
            End If
        End If

    End Sub

#End Region

#Region "プライベートメソッド"


    ''' <summary>
    ''' エラーチェック
    ''' </summary>
    ''' <remarks></remarks>
    Private Function ErrorCheck() As Boolean

        ' Validates the active cell only when it is in the input-kbn or code column and that row's
        ' input kbn is filled. It returns True on the first failure, after the failing check has
        ' shown its own message, and False otherwise, including for every other column.
        Dim i As Integer
        Dim j As Integer
        Dim str As String

        If shtKamokuList.ActivePosition.Column = colChoseiInputkbn Then
            ' 科目入力区分が格納されている場合
            If Not String.Empty.Equals(shtKamokuList.Item(colChoseiInputkbn, shtKamokuList.ActivePosition.Row).Text) Then

                For i = 0 To shtKamokuList.Rows.Count - 1
                    ' 行が１行の場合
                    If shtKamokuList.Rows.Count = 1 Then
                        Exit For
                    End If
                    ' アクティブ行に達した場合
                    If shtKamokuList.ActivePosition.Row = i Then
                        Exit For
                    End If
                Next
                ' 科目重複チェック
                If CheckOverlap(shtKamokuList.ActivePosition.Row) Then
                    Return True
                End If

                ' 科目入力区分存在チェック
                str = "0"
                ' The input kbn must equal one of the ChoseiInputKbn values in the input-kbn
                ' guide's data; str stays "0" when no entry matches.
                For j = 0 To guiChoseiNyuryokuGuide.GuideData.M_ZaiCFChoseiInputKbnName.Count - 1
                    If (shtKamokuList(colChoseiInputkbn, shtKamokuList.ActivePosition.Row).Text.Equals(guiChoseiNyuryokuGuide.GuideData.M_ZaiCFChoseiInputKbnName(j).ChoseiInputKbn)) Then
                        str = "1"
                    End If
                Next

                If str = "0" Then
                    UIUtil.ShowMessage(UserContext, "Zai_Err_ChoseiInputKbn", "", "", "", "", "", "")
                    Return True
                End If

                ' 科目コード所有チェック
                If Not (String.Empty.Equals(shtKamokuList.Item(colChoseiCode, shtKamokuList.ActivePosition.Row).Text)) Then
                    ' The code check is skipped while the code is still empty, so a row that has
                    ' only a kbn passes from this column.
                    If CheckChoseiKamokuCode(shtKamokuList.ActivePosition.Row) Then
                        Return True
                    End If
                End If

            End If
        End If


        ' From the code column the code check runs even with an empty code, as long as the row has
        ' a kbn.
        If shtKamokuList.ActivePosition.Column = colChoseiCode Then
            ' 科目入力区分が格納されている場合
            If Not String.Empty.Equals(shtKamokuList.Item(colChoseiInputkbn, shtKamokuList.ActivePosition.Row).Text) Then
                ' 科目重複チェック
                If CheckOverlap(shtKamokuList.ActivePosition.Row) Then
                    Return True
                End If

                ' 科目コード所有チェック
                If CheckChoseiKamokuCode(shtKamokuList.ActivePosition.Row) Then
                    Return True
                End If
            End If
        End If

        Return False

    End Function

    ''' <summary>
    ''' 科目重複チェック
    ''' </summary>
    ''' <remarks></remarks>
    Private Function CheckOverlap(ByVal row As Integer) As Boolean

        ' A row duplicates another when both have the same non-empty input kbn and the same code.
        ' For example, rows 0 and 2 both holding kbn X with code 10 are duplicates, while kbn X
        ' with codes 10 and 11 are not. A one-row sheet never has a duplicate, and the scan stops
        ' at the first hit with a single message.
        Dim i As Integer
        Dim ret As Boolean = False

        For i = 0 To shtKamokuList.Rows.Count - 1
            ' 行が１行の場合
            If shtKamokuList.Rows.Count = 1 Then
                Exit For
            End If
            ' 重複してたら
            If shtKamokuList.ActivePosition.Row <> i AndAlso _
                Not shtKamokuList(colChoseiInputkbn, row).Text.Equals(String.Empty) AndAlso _
                shtKamokuList(colChoseiInputkbn, row).Text.Equals(shtKamokuList(colChoseiInputkbn, i).Text) AndAlso _
                shtKamokuList(colChoseiCode, row).Text.Equals(shtKamokuList(colChoseiCode, i).Text) Then
                ' 重複しているなら警告メッセージを表示
                UIUtil.ShowMessage(UserContext, "Zai_Err_CfDuplicationChoseiKamoku", "", "", "", "", "", "")
                ret = True
                Exit For
            End If
        Next
        Return ret

    End Function

    ''' <summary>
    ''' 科目コード所有チェック
    ''' </summary>
    ''' <remarks></remarks>
    Private Function CheckChoseiKamokuCode(ByVal row As Integer) As Boolean

        ' The account guide is scoped to this row's input kbn before the lookup, so a code is
        ' valid only under its own kbn, and the guide stays set to that kbn afterwards.
        ' GetChoseiKamokuNaibuID returning -1 means not found, which shows a message and returns
        ' True.
        Dim naibuID As Integer
        Dim ret As Boolean = False

        guiChoseiKamokuGuide.ChoseiInputKbn = shtKamokuList(colChoseiInputkbn, row).Text

        ' 科目名取得
        naibuID = guiChoseiKamokuGuide.GetChoseiKamokuNaibuID(shtKamokuList(colChoseiCode, row).Text)
        ' ヒットしない場合は
        If naibuID = -1 Then
            ' 警告メッセージを表示
            UIUtil.ShowMessage(UserContext, "Zai_Err_ChoseiKamokuCode", "", "", "", "", "", "")
            ret = True
        End If

        Return ret

    End Function

#End Region

#Region "内部メソッド"

    ''' <summary>
    ''' F6キーの処理
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub F6keyDown()
        ' Appends a row at the end. The current cell is validated first, and if any row still has
        ' an empty input kbn the focus goes to that row's first column instead of adding another
        ' blank row.
        Try
            If ErrorCheck() Then
                OpenGuide(shtKamokuList.ActivePosition.Column, shtKamokuList.ActivePosition.Row)
                Exit Sub
            End If

            '中身が空の行があればそこにフォーカス遷移
            Dim emptyRow As Integer = GetEmptyRowIndex()
            If emptyRow <> -1 Then
                shtKamokuList.ActivePosition = New Position(0, emptyRow)
                shtKamokuList.Focus()
                Exit Sub
            End If

            shtKamokuList.KeyAction(KeyAction.EnterCell)

            ' 科目コードの各ガイドを消去
            guiChoseiNyuryokuGuide.DeleteGuide()
            guiChoseiKamokuGuide.DeleteGuide()

            ' シートを再描画しない
            shtKamokuList.Redraw = False
            ' 追加行作成
            shtKamokuList.Controller.AddLine()

            ' 行高さを設定
            shtKamokuList.Rows.SetAllRowsHeight(rowHight)

            ' アクティブセルを追加された行の科目集計区分へ
            shtKamokuList.Controller.CopyLine(0, shtKamokuList.Rows.Count - 1)

            ' The new sheet row gets default values, and SetDataSet appends the matching data row,
            ' keeping the sheet and the data table the same length.
            SetDefalutRow(shtKamokuList.Rows.Count - 1)

            SetDataSet()

            ' シートを再描画する
            shtKamokuList.Redraw = True

            ' Focus moves to the plus/minus cell of the new last row.
            shtKamokuList.ActivePosition = New Position(colKagenkbn, shtKamokuList.MaxRows - 1)
            shtKamokuList.Focus()
            shtKamokuList.KeyAction(KeyAction.EnterCell)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("行追加ボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' F7キーの処理
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub F7keyDown()
        ' Inserts a blank row at the active row's index, pushing the active row and those below it
        ' down by one.
        Try
            shtKamokuList.KeyAction(KeyAction.EnterCell)

            If ErrorCheck() Then
                OpenGuide(shtKamokuList.ActivePosition.Column, shtKamokuList.ActivePosition.Row)
                Exit Sub
            End If

            ' 科目コードの各ガイドを消去
            guiChoseiNyuryokuGuide.DeleteGuide()
            guiChoseiKamokuGuide.DeleteGuide()

            ' 行0の場合には追加操作は行0に行われる。
            ' それ以外の場合にはアクティブセルの行の１行下に行を挿入する
            Dim newRow As Integer
            If shtKamokuList.ActivePosition.Row = 0 Then
                newRow = 0
            Else
                newRow = shtKamokuList.ActivePosition.Row
            End If

            ' シートを再描画しない
            shtKamokuList.Redraw = False
            ' 指定された行に新規の行を追加する
            shtKamokuList.Controller.InsertLine(newRow)
            ' 行高さを設定
            shtKamokuList.Rows.SetAllRowsHeight(rowHight)

            ' アクティブセルを追加された行の科目集計区分へ
            shtKamokuList.Controller.CopyLine(newRow + 1, newRow)

            ' The row just below the new one, which is the former active row, served as the layout
            ' template. The new row is then reset to defaults, and SetDataSet appends a data row
            ' at the end of the table.
            SetDefalutRow(newRow)

            SetDataSet()

            ' シートを再描画する
            shtKamokuList.Redraw = True
            ' 行につづいてセルにフォーカス
            shtKamokuList.KeyAction(KeyAction.NextRow)
            shtKamokuList.KeyAction(KeyAction.EnterCell)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("行追加ボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F8キーの処理
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub F8key_Down()

        ' Deletes the active row only after the user answers Yes to the confirmation; any other
        ' answer does nothing.
        Try

            shtKamokuList.KeyAction(KeyAction.EnterCell)
            ' 実行確認メッセージの表示(Yの場合のみ処理実行)
            Dim detailSettei As frmZaiCfChoseiKamokuShosaiSettei = CType(Me.ParentForm, frmZaiCfChoseiKamokuShosaiSettei)
            Dim useContext As UserContextData = detailSettei.UserContext

            If DialogResult.Yes.Equals(UIUtil.ShowMessage(useContext, "Zai_Con_Delete", _
                                                                      "", "", "", "", "", "")) Then
                ' シートを再描画しない
                shtKamokuList.Redraw = False

                ' 各ガイドを消去
                guiChoseiNyuryokuGuide.DeleteGuide()
                guiChoseiKamokuGuide.DeleteGuide()

                ' The sheet never drops to zero rows: the last remaining row is emptied and reset
                ' to defaults instead of removed, and its data row is kept.
                If shtKamokuList.Rows.Count = 1 Then
                    ' 消す行がシートにひとつの場合
                    shtKamokuList.Clear(New Range(0, 0, 4, shtKamokuList.MaxRows - 1), DataTransferMode.Values)
                    SetDefalutRow(shtKamokuList.MaxRows - 1)
                    shtKamokuList.KeyAction(KeyAction.NextRow)
                ElseIf shtKamokuList.Rows.Count > 1 Then
                    ' アクティブ行を削除
                    Dim delRow As Integer = shtKamokuList.ActivePosition.Row
                    ' NextRow runs before the data row is removed, and the removed data row is the
                    ' one at delRow, matching the removed sheet row.
                    shtKamokuList.RemoveRow(delRow, False)
                    shtKamokuList.KeyAction(KeyAction.NextRow)

                    choseiKamokuInyoSetteiData.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.RemoveCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRow(choseiKamokuInyoSetteiData.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.Item(delRow))
                End If

                ' シートを再描画する
                shtKamokuList.Redraw = True

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("行削除ボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' ShiftF2キーの処理
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub SF2key_Down()
        Try
            ' Pages whichever guide is showing, preferring the input-kbn guide when both are; with
            ' neither shown, the key does nothing.
            If guiChoseiNyuryokuGuide.IsShowGuide() Then
                guiChoseiNyuryokuGuide.PageScroll(Zenshin)
            ElseIf guiChoseiKamokuGuide.IsShowGuide() Then
                guiChoseiKamokuGuide.PageScroll(Zenshin)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("行追加ボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ShiftF3キーの処理
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub SF3key_Down()
        ' Same as SF2key_Down, but passes Kotai (False) to PageScroll.
        Try
            If guiChoseiNyuryokuGuide.IsShowGuide() Then
                guiChoseiNyuryokuGuide.PageScroll(Kotai)
            ElseIf guiChoseiKamokuGuide.IsShowGuide() Then
                guiChoseiKamokuGuide.PageScroll(Kotai)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("行追加ボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ShiftF6キーの処理
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub SF6key_Down()
        Try
            ' Pages the sheet itself rather than a guide; SF7key_Down makes the same call with
            ' Kotai.
            shtKamokuList.Controller.PageScroll(Zenshin)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("行追加ボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ShiftF7キーの処理
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub SF7key_Down()
        Try
            shtKamokuList.Controller.PageScroll(Kotai)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("行追加ボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' クローズイベント
    ''' </summary>
    ''' <remarks></remarks>
    Friend Function Closeing() As Boolean

        ' Saves on close. It returns True without saving when the active cell fails validation or
        ' the user declines to drop incomplete rows; otherwise it removes incomplete rows, saves
        ' and returns False.
        Dim choseiInputKbnDefault As String
        Dim naibuID As Integer

        shtKamokuList.KeyAction(KeyAction.EnterCell)

        ' エラーチェックNGの場合
        If ErrorCheck() Then
            OpenGuide(shtKamokuList.ActivePosition.Column, shtKamokuList.ActivePosition.Row)
            Return True
        End If

        ' 詳細設定親フォームからデータを取得
        Dim detailSettei As frmZaiCfChoseiKamokuShosaiSettei = CType(Me.ParentForm, frmZaiCfChoseiKamokuShosaiSettei)
        Dim useContext As UserContextData = detailSettei.UserContext

        ' The confirmation is asked only when there is more than one row and at least one row
        ' lacks its input kbn or code; a single incomplete row is cleared without asking.
        If shtKamokuList.MaxRows > 1 AndAlso CheckEmptyRow() Then
            ' 確認メッセージ表示 「いいえ」選択時の処理
            If UIUtil.ShowMessage(UserContext, "Zai_Con_CfDelChoseiShosai", _
                                                  "", "", "", "", "", "") = DialogResult.No Then
                Return True
            End If
        End If

        ' シートを再描画しない
        shtKamokuList.Redraw = False

        ' Removes every row whose input kbn or code is empty. i advances only past kept rows,
        ' because removing row i shifts the next row into index i, and lastRow shrinks with each
        ' removal. For example, with rows 0, 1 and 2 and row 1 empty, row 1 is removed, lastRow
        ' becomes 1, and the former row 2 is checked at index 1.
        Dim i As Integer = 0
        Dim lastRow As Integer = shtKamokuList.Rows.Count - 1
        Do While i <= lastRow
            If String.Empty.Equals(shtKamokuList.Item(colChoseiInputkbn, i).Text) OrElse _
               String.Empty.Equals(shtKamokuList.Item(colChoseiCode, i).Text) Then
                ' A sole remaining row is cleared rather than removed, and a data row is deleted
                ' only when one exists; lastRow then drops below i, so the loop ends.
                If shtKamokuList.Rows.Count = 1 Then
                    ' 消す行がシートにひとつの場合
                    shtKamokuList.Clear(New Range(0, 0, 4, shtKamokuList.MaxRows - 1), DataTransferMode.Values)

                    If choseiKamokuInyoSetteiData.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.Rows.Count <> 0 Then
                        ' 科目詳細データから削除
                        choseiKamokuInyoSetteiData.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.RemoveCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRow(choseiKamokuInyoSetteiData.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.Item(shtKamokuList.ActivePosition.Row))

                    End If

                ElseIf shtKamokuList.Rows.Count > 1 Then
                    ' 空行を削除
                    Dim delRow As Integer = shtKamokuList.ActivePosition.Row
                    ' Sheet row i and data row i are removed together.
                    shtKamokuList.RemoveRow(i, False)
                    choseiKamokuInyoSetteiData.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.RemoveCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRow(choseiKamokuInyoSetteiData.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.Item(i))
                End If
                lastRow -= 1
            Else
                i += 1
            End If
        Loop

        ' シートを再描画する
        shtKamokuList.Redraw = True

        ' 詳細データをホルダーから取得
        choseiInputKbnDefault = shosaiSetteiDataholder.ZaiChoseiKamokuInput.ChoseiInputKbn
        naibuID = shosaiSetteiDataholder.ZaiChoseiKamoku.ChoseiKamokuNaibuID

        ' When rows remain, the sheet values are first copied into the data rows by
        ' SetSheetToDataSet; when none remain, the empty table is passed as it is, so
        ' DeleteInsertCfChosei receives no rows for this item.
        If choseiKamokuInyoSetteiData.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.Rows.Count <> 0 Then
            Dim gw As New ZaiCfChoseiKamokuShukeiCheckLogicGW
            gw.DeleteInsertCfChosei(UserContext, shosaiSetteiDataholder.ZaiChoseiKamokuInput.ChoseiInputKbn, shosaiSetteiDataholder.ZaiChoseiKamoku.ChoseiKamokuNaibuID, SetSheetToDataSet())
        Else
            Dim gw As New ZaiCfChoseiKamokuShukeiCheckLogicGW
            gw.DeleteInsertCfChosei(UserContext, shosaiSetteiDataholder.ZaiChoseiKamokuInput.ChoseiInputKbn, shosaiSetteiDataholder.ZaiChoseiKamoku.ChoseiKamokuNaibuID, choseiKamokuInyoSetteiData)
        End If

        ' bikoData is rebuilt from the remaining rows only after the save call.
        Call BikoKeisan()
        Return False

    End Function

    ''' <summary>
    ''' 摘要１と調整科目に設定する文字列の作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub BikoKeisan()

        ' 詳細設定親フォームからデータを取得
        Dim detailSettei As frmZaiCfChoseiKamokuShosaiSettei = CType(Me.ParentForm, frmZaiCfChoseiKamokuShosaiSettei)

        ' With no rows, bikoData on the parent form is cleared.
        If choseiKamokuInyoSetteiData.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.Rows.Count = 0 Then
            detailSettei.bikoData = String.Empty
            Exit Sub
        End If
        ' Builds "(", then each row's sign and code in ChoseiKamokuCode order, then ")". For
        ' example, rows with KagenKbn "1" and code 200 and with KagenKbn "0" and code 100 give
        ' "(+100-200)"; a KagenKbn other than "0" or "1" adds the code without a sign.
        Dim sb As New StringBuilder
        Dim row As CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRow

        sb.Append("(")

        ' An empty filter returns all rows, sorted by ChoseiKamokuCode, without changing the
        ' table's own row order.
        Dim dr() As DataRow = choseiKamokuInyoSetteiData.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.Select("", "ChoseiKamokuCode")

        For i As Integer = 0 To dr.Length - 1
            row = CType(dr(i), CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRow)

            If row.KagenKbn.Equals("0") Then
                sb.Append("+")
            ElseIf row.KagenKbn.Equals("1") Then
                sb.Append("-")
            End If
            sb.Append(row.ChoseiKamokuCode)
        Next

        sb.Append(")")

        ' 60文字目以降は削除する。
        If sb.Length > sixtiethDelete Then
            ' Keeps only the first 60 characters, so a long list loses its tail, closing
            ' parenthesis included.
            sb.Remove(sixtiethDelete, sb.Length - sixtiethDelete)
        End If

        detailSettei.bikoData = sb.ToString

    End Sub


    ''' <summary>
    ''' 行追加・挿入時の初期値設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDefalutRow(ByVal rowIndex As Integer)

        ' Resets one sheet row: the plus/minus text becomes kagenPlus, matching the KagenKbn "0"
        ' that SetDataSet gives new data rows, and every other column becomes empty.
        shtKamokuList.Item(colKagenkbn, rowIndex).Text = kagenPlus
        shtKamokuList.Item(colChoseiInputkbn, rowIndex).Text = String.Empty
        shtKamokuList.Item(colChoseiInputkbnName, rowIndex).Text = String.Empty
        shtKamokuList.Item(colChoseiCode, rowIndex).Text = String.Empty
        shtKamokuList.Item(colChoseiKamokuName, rowIndex).Text = String.Empty

    End Sub

    ''' <summary>
    ''' 行追加時のデータセット操作
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDataSet()

        ' Appends one data row for the item being edited, with keys taken from UserContext and the
        ' parent's holder. It touches no sheet row, so callers pair it with a sheet row they have
        ' just added.
        Dim gw As New ZaiCfChoseiKamokuShukeiCheckLogicGW
        Dim inyoSetteiData As ZaiCFChoseiKamokuInyoSetteiData = gw.GetChoseiKamokuInyoSetteiData(UserContext)
        Dim choseiKamokuInyoData As CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRow

        choseiKamokuInyoData = CType(choseiKamokuInyoSetteiData.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.NewCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRow(), CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRow)

        choseiKamokuInyoData.JimushoID = UserContext.JimushoID
        choseiKamokuInyoData.NaibuID = UserContext.Komonsaki.NaibuID
        choseiKamokuInyoData.ChoseiInputKbn = shosaiSetteiDataholder.ZaiChoseiKamokuInput.ChoseiInputKbn
        choseiKamokuInyoData.ChoseiKamokuNaibuID = shosaiSetteiDataholder.ZaiChoseiKamoku.ChoseiKamokuNaibuID
        ' 調整項目管理データの連番の最大値を求める
        If choseiKamokuInyoSetteiData.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.Count = 0 Then
            ' An empty table starts Renban at 1.
            choseiKamokuInyoData.Renban = 1
        Else
            ' Otherwise Renban is the current highest value plus one, found by sorting the default
            ' view in descending order; the sort is cleared again afterwards. For example,
            ' existing Renban values 1, 3 and 2 give 4.
            choseiKamokuInyoSetteiData.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.DefaultView.Sort = "Renban DESC"
            choseiKamokuInyoData.Renban = NullReplace.NInt(choseiKamokuInyoSetteiData.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.DefaultView.Item(0)("Renban")) + 1
            choseiKamokuInyoSetteiData.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.DefaultView.Sort = String.Empty
        End If

        ' Fixed defaults for a new row are ShikibetsuKamokuKbn "3", KagenKbn "0" and DBNull for
        ' the columns set below. The per-row input kbn and account ID are filled later by
        ' SetSheetToDataSet.
        choseiKamokuInyoData.ShikibetsuKamokuKbn = "3"
        choseiKamokuInyoData.NShosaiChoseiInputKbn = DBNull.Value
        choseiKamokuInyoData.NShikibetsuKamokuNaibuID = DBNull.Value
        choseiKamokuInyoData.NHojoNaibuID = DBNull.Value
        choseiKamokuInyoData.KagenKbn = "0"
        choseiKamokuInyoData.NInyoKbn = DBNull.Value

        choseiKamokuInyoSetteiData.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.AddCZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRow(choseiKamokuInyoData)

    End Sub

    ''' <summary>
    ''' シートの値をデータセットに格納
    ''' </summary>
    ''' <remarks></remarks>
    Private Function SetSheetToDataSet() As CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData

        ' Writes each sheet row i into data row i of choseiKamokuInyoSetteiData itself, since re
        ' refers to the same object. The data table therefore needs at least as many rows as the
        ' sheet.
        Dim re As CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData = choseiKamokuInyoSetteiData
        Dim naibuID As Integer
        Dim str As String = ""
        For i As Integer = 0 To shtKamokuList.Rows.Count - 1

            ' 集計区分をコード値に変換してデータを設定
            If shtKamokuList(colKagenkbn, i).Text = kagenPlus Then
                ' Sheet text equal to kagenPlus becomes "0" and text equal to kagenMinus becomes
                ' "1"; any other text leaves KagenKbn as it was.
                re.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData(i).KagenKbn = "0"
            ElseIf shtKamokuList(colKagenkbn, i).Text = kagenMinus Then
                re.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData(i).KagenKbn = "1"
            End If

            re.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData(i).ShosaiChoseiInputKbn = NullReplace.NStr(shtKamokuList(colChoseiInputkbn, i).Text)
            ' The account guide is re-scoped only when this row's input kbn differs from the
            ' previous row's, so consecutive rows with the same kbn reuse the scope.
            If (str <> shtKamokuList(colChoseiInputkbn, i).Text) Then
                str = shtKamokuList(colChoseiInputkbn, i).Text
                guiChoseiKamokuGuide.ChoseiInputKbn = str
            End If

            ' 科目コードから内部IDに変換
            naibuID = guiChoseiKamokuGuide.GetChoseiKamokuNaibuID(shtKamokuList(colChoseiCode, i).Text)
            ' The code is stored as the account's internal ID; a code the guide cannot find gives
            ' -1 here.
            re.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData(i).ShikibetsuKamokuNaibuID = naibuID

            choseiKamokuInyoSetteiData.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData(i).ChoseiKamokuCode = shtKamokuList(colChoseiCode, i).Text

        Next

        Return re

    End Function


    ''' <summary>
    ''' ガイドを開く処理
    ''' </summary>
    ''' <param name="columnNumber">アクティブセルの列番号</param>
    ''' <param name="rowNumber">アクティブセルの行番号</param>
    ''' <remarks></remarks>
    Private Sub OpenGuide(ByVal columnNumber As Integer, ByVal rowNumber As Integer)
        Try
            ' Only the input-kbn and code columns have guides; for any other column, isGuideOpen
            ' is still set but nothing is shown.
            isGuideOpen = True

            If columnNumber = colChoseiInputkbn Then

                guiChoseiNyuryokuGuide.TargetWorkSheetPosition = shtKamokuList.ActivePosition()
                guiChoseiNyuryokuGuide.DisplayGuide()

            ElseIf columnNumber = colChoseiCode Then

                ' The account guide is scoped to the row's input kbn, so it lists only codes under
                ' that kbn.
                guiChoseiKamokuGuide.ChoseiInputKbn = shtKamokuList(colChoseiInputkbn, shtKamokuList.ActivePosition.Row).Text
                guiChoseiKamokuGuide.TargetWorkSheetPosition = shtKamokuList.ActivePosition()
                guiChoseiKamokuGuide.DisplayGuide()

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ポップアップガイドの表示を行う際にエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' ガイドの削除
    ''' </summary>
    ''' <param name="columnNumber">アクティブセルの列番号</param>
    ''' <param name="rowNumber">アクティブセルの行番号</param>
    ''' <remarks></remarks>
    Private Function DeleteGuide(ByVal columnNumber As Integer, ByVal rowNumber As Integer) As DataSet

        ' Closes the guide for the given column and returns what that guide hands back, which
        ' callers treat as the chosen row when it is not Nothing; any other column returns
        ' Nothing.
        Dim targetDataSet As DataSet = Nothing

        If columnNumber = colChoseiInputkbn Then

            targetDataSet = guiChoseiNyuryokuGuide.DeleteGuide()

        ElseIf columnNumber = colChoseiCode Then

            targetDataSet = guiChoseiKamokuGuide.DeleteGuide()

        End If

        Return targetDataSet

    End Function

    ''' <summary>
    ''' ガイドから名称をセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetChoseiNameFromGuide()
        Try
            Dim row As Integer = shtKamokuList.ActivePosition.Row
            Dim column As Integer = shtKamokuList.ActivePosition.Column

            ' Fills the name column next to the active cell. The input-kbn name comes straight
            ' from the input-kbn guide, and the account name comes from the code through its
            ' internal ID. Errors are shown in a message box.
            If shtKamokuList.ActivePosition.Column = colChoseiInputkbn Then
                shtKamokuList.Item(colChoseiInputkbnName, row).Text = guiChoseiNyuryokuGuide.GetChoseiKbnName(NullReplace.NStr(shtKamokuList.Item(colChoseiInputkbn, row).Text))

            ElseIf shtKamokuList.ActivePosition.Column = colChoseiCode Then
                shtKamokuList.Item(colChoseiKamokuName, row).Text = guiChoseiKamokuGuide.GetChoseiKamokuName( _
                guiChoseiKamokuGuide.GetChoseiKamokuNaibuID(NullReplace.NStr(shtKamokuList.Item(colChoseiCode, row).Text)))
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コードの値が変化した時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' シート上の入力から名称を直接セット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetChoseiNameDirect()

        Dim row As Integer = shtKamokuList.ActivePosition.Row
        Dim column As Integer = shtKamokuList.ActivePosition.Column

        ' Same lookups as GetChoseiNameFromGuide, run on leaving a cell or the sheet so the names
        ' follow typed values; this method has no exception handling of its own.
        If shtKamokuList.ActivePosition.Column = colChoseiInputkbn Then
            shtKamokuList.Item(colChoseiInputkbnName, row).Text = guiChoseiNyuryokuGuide.GetChoseiKbnName(NullReplace.NStr(shtKamokuList.Item(colChoseiInputkbn, row).Text))

        ElseIf shtKamokuList.ActivePosition.Column = colChoseiCode Then
            shtKamokuList.Item(colChoseiKamokuName, row).Text = guiChoseiKamokuGuide.GetChoseiKamokuName( _
            guiChoseiKamokuGuide.GetChoseiKamokuNaibuID(NullReplace.NStr(shtKamokuList.Item(colChoseiCode, row).Text)))
        End If

    End Sub

    ''' <summary>
    ''' ガイドの制御によりフォーカスを移動
    ''' </summary>
    ''' <param name="isShift">シフトキーを押したかどうか</param>
    ''' <remarks></remarks>
    Private Sub FromGuideFocus(ByVal isShift As Boolean)

        Dim row As Integer = shtKamokuList.ActivePosition.Row
        Dim column As Integer = shtKamokuList.ActivePosition.Column

        ' Moves between the editable cells in the order plus/minus, input kbn, code, then the next
        ' row's plus/minus; isShift steps one cell back instead.
        If shtKamokuList.ActivePosition.Column = colChoseiInputkbn Then
            If Not isShift Then
                shtKamokuList.ActivePosition = New Position(colChoseiCode, row)
                shtKamokuList.Focus()
            Else
                shtKamokuList.ActivePosition = New Position(colKagenkbn, row)
                shtKamokuList.Focus()
            End If

        ElseIf shtKamokuList.ActivePosition.Column = colChoseiCode Then
            If Not isShift Then
                ' A forward move from the code cell of the last row leaves the sheet for the next
                ' control on the form.
                If row = shtKamokuList.MaxRows - 1 Then
                    shtKamokuList.FindForm().SelectNextControl(shtKamokuList, True, True, True, True)
                Else
                    shtKamokuList.ActivePosition = New Position(colKagenkbn, row + 1)
                End If
            Else
                shtKamokuList.ActivePosition = New Position(colChoseiInputkbn, row)
                shtKamokuList.Focus()
            End If
        End If

    End Sub

    ''' <summary>
    ''' シートに空行があるかどうか
    ''' </summary>
    ''' <remarks></remarks>
    Private Function CheckEmptyRow() As Boolean

        Dim ret As Boolean = False
        ' Returns True as soon as any row has an empty input kbn or an empty code, and False when
        ' every row is complete.
        For j As Integer = 0 To shtKamokuList.MaxRows - 1
            ' 科目入力区分または科目コードが空の場合
            If shtKamokuList.Item(colChoseiInputkbn, j).Text.Equals(String.Empty) Then
                ret = True
                Exit For
            End If
            If shtKamokuList.Item(colChoseiCode, j).Text.Equals(String.Empty) Then
                ret = True
                Exit For
            End If
        Next
        Return ret

    End Function

    ''' <summary>
    ''' 現在のセルの値とテキストボックスの値が異なっているか
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsValueChange() As Boolean

        ' Compares the cell's committed Text with the active cell's current edit value, with
        ' Nothing counted as empty through NStr. Callers use it after writing a guide selection
        ' into Value to tell whether the cell really changed.
        Dim sheetValue As String = shtKamokuList.Item(shtKamokuList.ActivePosition.Column, shtKamokuList.ActivePosition.Row).Text
        Dim editValue As String = NullReplace.NStr(shtKamokuList.ActiveCell.Value)

        Return Not sheetValue.Equals(editValue)

    End Function

    ''' <summary>
    ''' 空行のインデックスを返す
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetEmptyRowIndex() As Integer

        Dim ret As Integer = -1

        ' Returns the first row whose input kbn is empty, checking only that column, or -1 when
        ' every row has one; F6keyDown uses it to reuse a blank row instead of adding one.
        For i As Integer = 0 To shtKamokuList.Rows.Count - 1
            If String.Empty.Equals(shtKamokuList.Item(colChoseiInputkbn, i).Text) Then
                ret = i
                Return ret
            End If
        Next

        Return ret

    End Function
#End Region

End Class
