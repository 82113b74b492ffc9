' Edits the officer section of a financial statement as one page of a multi-page input form whose
' parent is frmZaiKsInput: free text, two era combos with year, month and day boxes, a company
' name that either follows the client master or is overwritten, and two grids of post and name
' pairs. On load the page copies the parent's ResultData row 0 into the controls, fills the grid
' combo editors from division name data, and binds each grid to its own copy of the officer table
' filtered by YakushokuKbn 0 or 1, padded to 12 and 2 rows. Function keys add, insert, delete and
' scroll grid rows, and Shift+F5 replaces both grids with officer data fetched through the
' gateway. Nothing reaches ResultData until GetData runs from PageBeforeSelect, which writes the
' controls back into row 0 and rebuilds the whole officer table from both grids. GetData reads the
' grids and controls that the load handler sets up, so the load must have run first.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors
Imports Jalnorex.Ixvorio.Zai.Ks.UI.ServiceGateway

''' <summary>
''' 役員等のフォームクラス
''' </summary>
''' <remarks></remarks>
Public Class frmZaiKsYakuin
    Inherits TreePageBase2

#Region "定数"

    ''' <summary>
    ''' シートの行高さ
    ''' </summary>
    ''' <remarks></remarks>
    Private Const RowHeight As Integer = 20

    ''' <summary>
    ''' 役員等の行数
    ''' </summary>
    ''' <remarks></remarks>
    Private Const MaxYakuinRow As Integer = 12

    ''' <summary>
    ''' 監事等の行数
    ''' </summary>
    ''' <remarks></remarks>
    Private Const MaxKansayakuRow As Integer = 2

    ''' <summary>
    ''' メッセージID(行削除)
    ''' </summary>
    ''' <remarks></remarks>
    Private Const MessageID As String = "Zai_Con_Delete"

#End Region

#Region "変数"

    ''' <summary>
    ''' Combo editor for column 0 of the officer grid. The load handler replaces this instance with
    ''' the grid's own column editor, and CmbCellSettei then fills it with the KbnNameID 61 names.
    ''' RowsAdd assigns it to padding rows.
    ''' </summary>
    Private m_CmbCell1 As New ComboBoxEditor
    ''' <summary>
    ''' Combo editor for column 0 of the auditor grid, filled with the KbnNameID 62 names. Its item
    ''' list also builds the post name filters in the Shift+F5 handler, so changing those names
    ''' changes which quoted officers land in which grid.
    ''' </summary>
    Private m_CmbCell2 As New ComboBoxEditor

    ''' <summary>
    ''' 決算書データ
    ''' </summary>
    ''' <remarks></remarks>
    Private m_KessanshoRow As ZaiKessanshoData.M_ZaiKessanshoRow

    ''' <summary>
    ''' 顧問先情報データ
    ''' </summary>
    ''' <remarks></remarks>
    Private m_KomonsakiRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow

    ''' <summary>
    ''' 日付ユーティリティ
    ''' </summary>
    ''' <remarks></remarks>
    Private m_DateUtil As New Library.DateUtil

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        InitializeComponent()
    End Sub

#End Region

#Region "コントロールイベント"

    ''' <summary>
    ''' 役員等のロード処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Yakuin_Load( _
        ByVal sender As System.Object, ByVal e As System.EventArgs _
        ) Handles MyBase.Load
        ' Any exception here, including a parent that is not frmZaiKsInput or an empty ResultData
        ' table, is reported and ends the load part way, leaving later controls and both grids
        ' unfilled.
        Try

            ' 役員等シートのコンボボタンの作成
            m_CmbCell1 = CType(Me.shtKessanshoYakuin.Columns(0).Editor, ComboBoxEditor)
            ' After these casts the fields point to the same editors the columns use, so items
            ' added to them later appear in those columns.
            m_CmbCell2 = CType(Me.shtKessanshoKansayaku.Columns(0).Editor, ComboBoxEditor)

            ' Tab moves between cells instead of leaving the grid.
            Me.shtKessanshoYakuin.Controller.IsCellMoveOnTab = True
            Me.shtKessanshoKansayaku.Controller.IsCellMoveOnTab = True

            ' シートの行高さを設定
            Me.shtKessanshoYakuin.Rows.SetAllRowsHeight(rowHeight)
            Me.shtKessanshoKansayaku.Rows.SetAllRowsHeight(rowHeight)

            ' The page depends on its parent form for all data and context. The cast throws when
            ' the page is hosted by any other form, and the catch below reports it.
            Dim inputForm As frmZaiKsInput = DirectCast(Me.ParentForm, frmZaiKsInput)
            ' Only the first row of each table is used. An empty table throws here.
            Me.m_KessanshoRow = inputForm.ResultData.ZaiKessanshoData.M_ZaiKessansho(0)
            Me.m_KomonsakiRow = inputForm.ResultData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0)

            '役員等
            If Not m_KessanshoRow.IsYakuinText1Null Then
                txtYakuinText1.Text = m_KessanshoRow.YakuinText1
            Else
                txtYakuinText1.Text = String.Empty

            End If

            ' コンボボックスに値を設定
            ' 空白なのか"-1"なのかを分けるために初期値"-1"にする
            For JpEraCnt As Integer = -1 To m_DateUtil.JapaneseEraInfoCollectionCount - 1
                ' Index -1 adds a blank item first, so collection entry n sits at combo index n+1
                ' and combo index 0 means no era. GengoKbn values are stored as the combo index
                ' itself, so a stored "0" selects the blank item.
                If JpEraCnt = -1 Then
                    Me.cboGengoKbn1.Items.Add("")
                    Me.cboGengoKbn2.Items.Add("")
                Else
                    Me.cboGengoKbn1.Items.Add(m_DateUtil.JapaneseEraInfoCollectionInfo(JpEraCnt).Name)
                    Me.cboGengoKbn2.Items.Add(m_DateUtil.JapaneseEraInfoCollectionInfo(JpEraCnt).Name)
                End If
            Next

            ' Era of the client's fiscal period, used directly as a combo index when the stored
            ' era code is a single space.
            Dim currentEraNumber As Integer = Me.m_DateUtil.ToJapaneseEra( _
                                                    inputForm.UserContext.Komonsaki.ToJigyoNendo).EraNumber

            '19.1.x 元号デフォルト登録時対応
            If Not m_KessanshoRow.IsGengoKbn1Null Then
                ' Three cases: a null code selects the blank item, a single space selects the
                ' current era computed above, and any other value is parsed as the combo index.
                ' For example, a stored "2" selects index 2. A non-numeric code makes CInt throw,
                ' which the catch reports.
                If m_KessanshoRow.GengoKbn1 = Space(1) Then
                    Me.cboGengoKbn1.SelectedIndex = currentEraNumber
                Else
                    Me.cboGengoKbn1.SelectedIndex = CInt(m_KessanshoRow.GengoKbn1)
                End If
            Else
                Me.cboGengoKbn1.SelectedIndex = 0
            End If

            '19.1.x 元号デフォルト登録時対応
            If Not m_KessanshoRow.IsGengoKbn2Null Then
                If m_KessanshoRow.GengoKbn2 = Space(1) Then
                    Me.cboGengoKbn2.SelectedIndex = currentEraNumber
                Else
                    Me.cboGengoKbn2.SelectedIndex = CInt(m_KessanshoRow.GengoKbn2)
                End If
            Else
                Me.cboGengoKbn2.SelectedIndex = 0
            End If

            ' Null date parts show as empty text. GetData turns empty text back into DBNull, so a
            ' load followed by a save without edits keeps them null.
            If Not m_KessanshoRow.IsYakuinKessanYear1Null Then
                txtYakuinKessanYear1.Text = m_KessanshoRow.YakuinKessanYear1.ToString
            Else
                txtYakuinKessanYear1.Text = String.Empty
            End If
            If Not m_KessanshoRow.IsYakuinKessanMonth1Null Then
                txtYakuinKessanMonth1.Text = m_KessanshoRow.YakuinKessanMonth1.ToString
            Else
                txtYakuinKessanMonth1.Text = String.Empty
            End If
            If Not m_KessanshoRow.IsYakuinKessanDay1Null Then
                txtYakuinKessanDay1.Text = m_KessanshoRow.YakuinKessanDay1.ToString
            Else
                txtYakuinKessanDay1.Text = String.Empty
            End If
            ' True means the company name was overwritten by the user on an earlier save. A null
            ' value is read as False, so the client master name is shown.
            Dim yakuinkomonsakiNameKbn As Boolean
            If Not m_KessanshoRow.IsYakuinkomonsakiNameKbnNull Then
                yakuinkomonsakiNameKbn = m_KessanshoRow.YakuinkomonsakiNameKbn
            Else
                yakuinkomonsakiNameKbn = False
            End If

            ' Overwritten case: the stored custom name is shown, and the final IsOverWrite state
            ' is True. GetData saves that state back as YakuinkomonsakiNameKbn.
            If yakuinkomonsakiNameKbn = True Then
                If Not m_KessanshoRow.IsYakuinkomonsakiNameNull Then
                    txtKomonsakiName.Text = m_KessanshoRow.YakuinkomonsakiName
                Else
                    txtKomonsakiName.Text = String.Empty
                End If
                ' The pair of assignments passes through False before settling on True. The change
                ' handler only rewrites the text while the mode is False.
                txtKomonsakiName.IsOverWrite = False
                txtKomonsakiName.IsOverWrite = True
            Else
                If yakuinkomonsakiNameKbn = False Then
                    If Not m_KomonsakiRow.IsKomonsakiNameNull Then
                        ' Default case: the client master name is shown and the final mode is
                        ' False, which matches what the change handler would restore.
                        txtKomonsakiName.Text = m_KomonsakiRow.KomonsakiName
                    Else
                        txtKomonsakiName.Text = String.Empty
                    End If
                    txtKomonsakiName.IsOverWrite = True
                    txtKomonsakiName.IsOverWrite = False
                End If
            End If

            If Not m_KessanshoRow.IsYakuinText2Null Then
                txtYakuinText2.Text = m_KessanshoRow.YakuinText2
            Else
                txtYakuinText2.Text = String.Empty
            End If
            If Not m_KessanshoRow.IsYakuinText3Null Then
                txtYakuinText3.Text = m_KessanshoRow.YakuinText3
            Else
                txtYakuinText3.Text = String.Empty
            End If
            If Not m_KessanshoRow.IsYakuinKessanYear2Null Then
                txtYakuinKessanYear2.Text = m_KessanshoRow.YakuinKessanYear2.ToString
            Else
                txtYakuinKessanYear2.Text = String.Empty
            End If
            If Not m_KessanshoRow.IsYakuinKessanMonth2Null Then
                txtYakuinKessanMonth2.Text = m_KessanshoRow.YakuinKessanMonth2.ToString
            Else
                txtYakuinKessanMonth2.Text = String.Empty
            End If
            If Not m_KessanshoRow.IsYakuinKessanDay2Null Then
                txtYakuinKessanDay2.Text = m_KessanshoRow.YakuinKessanDay2.ToString
            Else
                txtYakuinKessanDay2.Text = String.Empty
            End If

            ' Combo lists are filled before the grids are bound and padded, so every combo cell
            ' offers the division names once the page appears.
            Dim dt As UserContextData = inputForm.UserContext
            CmbCellSettei(dt)

            ShtKessanshoYakuin_Show()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面読み込み処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' 確認ボタン押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnAffirmation_Click( _
                ByVal sender As System.Object, ByVal e As System.EventArgs _
                ) Handles btnAffirmation.Click
        Try
            ' Closes the whole input form on the last page and otherwise moves to the next page.
            Dim pw As frmZaiKsInput = DirectCast(Me.ParentForm, Jalnorex.Ixvorio.Zai.Ks.UI.frmZaiKsInput)

            '次の入力対象のページが無い場合は画面を閉じる
            If Me.IsLastNode Then
                pw.Close()
            Else
                Me.MoveNext()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタン押下時の処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

#End Region

#Region "ファンクションボタンの処理"

    ''' <summary>
    ''' 上書切替の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKsYakuin_F5KeyDown() Handles Me.F5KeyDown
        ' F5 only acts while the company name box has focus. Switching to non-overwrite mode makes
        ' the change handler restore the client master name and discard the typed text.
        Try
            Dim ActCon As System.Windows.Forms.Control = Me.ActiveControl
            If ActCon IsNot Nothing Then
                Select Case ActCon.Name
                    Case Me.txtKomonsakiName.Name
                        '上書モード切り替え
                        Me.txtKomonsakiName.IsOverWrite = Not Me.txtKomonsakiName.IsOverWrite
                End Select
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("上書切替処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 行追加の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKsYakuin_F6KeyDown() Handles Me.F6KeyDown
        ' Row indexes of the first fully empty row in each grid, with -1 meaning none was found.
        Try
            Dim ytRowAdd As Integer = -1
            Dim kkRowAdd As Integer = -1

            If Me.shtKessanshoYakuin.ContainsFocus Then

                ' Redraw is turned off while the cursor moves or a row is added, and turned back
                ' on afterwards to avoid flicker.
                Me.shtKessanshoYakuin.Redraw = False

                ' Finds the first row whose post and name cells are both empty and puts the cursor
                ' there. For example, if rows 0 to 4 are filled in a 12 row grid, the cursor goes
                ' to row 5. If every row is filled, a row is appended and selected, so the grid
                ' can grow past MaxYakuinRow.
                For i As Integer = 0 To Me.shtKessanshoYakuin.Rows.Count - 1
                    If Me.shtKessanshoYakuin(0, i).Value Is Nothing And Me.shtKessanshoYakuin(1, i).Value Is Nothing Then
                        ytRowAdd = i
                        Exit For
                    End If
                Next

                If ytRowAdd <> -1 Then
                    Me.shtKessanshoYakuin.ActivePosition = New Position(0, ytRowAdd)
                Else
                    Me.shtKessanshoYakuin.Controller.AddLine()
                    Me.shtKessanshoYakuin.ActivePosition = _
                        New Position(0, Me.shtKessanshoYakuin.Rows.Count - 1)
                End If

                Me.shtKessanshoYakuin.Redraw = True

            ElseIf Me.shtKessanshoKansayaku.ContainsFocus Then

                Me.shtKessanshoKansayaku.Redraw = False

                ' Same search as the officer grid. Once both padded auditor rows are filled, F6
                ' appends a third.
                For i As Integer = 0 To Me.shtKessanshoKansayaku.Rows.Count - 1
                    If Me.shtKessanshoKansayaku(0, i).Value Is Nothing And Me.shtKessanshoKansayaku(1, i).Value Is Nothing Then
                        kkRowAdd = i
                        Exit For
                    End If
                Next

                If kkRowAdd <> -1 Then
                    Me.shtKessanshoKansayaku.ActivePosition = New Position(0, kkRowAdd)
                Else
                    Me.shtKessanshoKansayaku.Controller.AddLine()
                    Me.shtKessanshoKansayaku.ActivePosition = _
                        New Position(0, Me.shtKessanshoKansayaku.Rows.Count - 1)
                End If

                Me.shtKessanshoKansayaku.Redraw = True

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("行追加処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 行挿入の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKsYakuin_F7KeyDown() Handles Me.F7KeyDown
        Try
            ' Row counts and active rows of both grids are read before the insert, because the
            ' insert shifts rows and raises the count.
            Dim nowYtBn As Integer = 0
            Dim nowKkBn As Integer = 0
            Dim ytRowChk As Integer = 0
            Dim kkRowChk As Integer = 0
            ytRowChk = Me.shtKessanshoYakuin.Rows.Count
            kkRowChk = Me.shtKessanshoKansayaku.Rows.Count

            nowYtBn = Me.shtKessanshoYakuin.ActivePosition.Row

            nowKkBn = Me.shtKessanshoKansayaku.ActivePosition.Row

            ' Validation of the active control runs before any rows shift.
            Me.Validate()

            If Me.shtKessanshoYakuin.ContainsFocus Then

                Me.shtKessanshoYakuin.Redraw = False
                ' Inserting at the active row pushes that row and everything below it down by one,
                ' and the former last row moves to index ytRowChk.
                Me.shtKessanshoYakuin.Controller.InsertLine(nowYtBn)

                Me.shtKessanshoYakuin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, nowYtBn)
                ' If the row pushed to the end is fully empty it is removed, so the grid keeps its
                ' size. For example, with 12 rows and the cursor on row 3, the insert makes 13
                ' rows and an empty row 12 is deleted, leaving 12. If that row holds data, the
                ' grid grows to 13.
                If Me.shtKessanshoYakuin(0, ytRowChk).Value Is Nothing And Me.shtKessanshoYakuin(1, ytRowChk).Value Is Nothing Then
                    Me.shtKessanshoYakuin.Controller.DeleteLine(ytRowChk)
                End If

                Me.shtKessanshoYakuin.Redraw = True

            ElseIf Me.shtKessanshoKansayaku.ContainsFocus Then

                Me.shtKessanshoKansayaku.Redraw = False

                Me.shtKessanshoKansayaku.Controller.InsertLine(nowKkBn)

                ' The inserted auditor row gets the combo editor on its first cell before the
                ' cursor is placed on it.
                Me.shtKessanshoKansayaku.CellPosition = New GrapeCity.Win.ElTabelle.Position(0, nowKkBn)
                Me.shtKessanshoKansayaku.CellEditor = m_CmbCell2
                Me.shtKessanshoKansayaku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, nowKkBn)
                If Me.shtKessanshoKansayaku(0, kkRowChk).Value Is Nothing And Me.shtKessanshoKansayaku(1, kkRowChk).Value Is Nothing Then
                    Me.shtKessanshoKansayaku.Controller.DeleteLine(kkRowChk)
                End If

                Me.shtKessanshoKansayaku.Redraw = True

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("行挿入処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' 行削除の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKsYakuin_F8KeyDown() Handles Me.F8KeyDown
        Try
            ' The active rows are read before the confirmation dialog. AddLine only appends at the
            ' end, so these indexes still point to the same rows when the delete runs.
            Dim pw As frmZaiKsInput = DirectCast(Me.ParentForm, Jalnorex.Ixvorio.Zai.Ks.UI.frmZaiKsInput)
            Dim dt As UserContextData = pw.UserContext
            Dim ytRow As Integer = Me.shtKessanshoYakuin.ActivePosition.Row
            Dim kkRow As Integer = Me.shtKessanshoKansayaku.ActivePosition.Row

            If Me.shtKessanshoYakuin.ContainsFocus Then

                ' Deletion only happens when the user answers Yes to the Zai_Con_Delete
                ' confirmation.
                If Equals(DialogResult.Yes, UIUtil.ShowMessage(dt, MessageID, _
                    "", "", "", "", "", "")) Then

                    Me.shtKessanshoYakuin.Redraw = False

                    ' When the grid has MaxYakuinRow rows or fewer, a blank row is appended before
                    ' deleting, so the grid never drops below its padded size. For example,
                    ' deleting row 4 of 12 appends row 12 and then deletes row 4, leaving 12 rows
                    ' with a blank at the bottom. With 14 rows, no row is appended and 13 remain.
                    If Me.shtKessanshoYakuin.Rows.Count <= MaxYakuinRow Then
                        Me.shtKessanshoYakuin.Controller.AddLine()
                    End If

                    Me.shtKessanshoYakuin.Controller.DeleteLine(ytRow)

                    Me.shtKessanshoYakuin.Redraw = True

                End If

            ElseIf Me.shtKessanshoKansayaku.ContainsFocus Then

                If Equals(DialogResult.Yes, UIUtil.ShowMessage(dt, MessageID, _
                    "", "", "", "", "", "")) Then

                    Me.shtKessanshoKansayaku.Redraw = False

                    ' Same rule for the auditor grid with its minimum of MaxKansayakuRow rows.
                    If Me.shtKessanshoKansayaku.Rows.Count <= MaxKansayakuRow Then
                        Me.shtKessanshoKansayaku.Controller.AddLine()
                    End If

                    Me.shtKessanshoKansayaku.Controller.DeleteLine(kkRow)

                    Me.shtKessanshoKansayaku.Redraw = True

                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("行削除処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' Shift+F5 quotes officers from the officer info data into both grids, replacing what the
    ''' grids show. The data only reaches ResultData when GetData runs later.
    ''' </summary>
    Private Sub frmZaiKsYakuin_SF5KeyDown() Handles Me.SF5KeyDown
        Try
            Dim inputResultData As New ZaiKsInputResultData    '決算書テーブルデータの取得
            inputResultData = DirectCast(Me.ParentForm, frmZaiKsInput).ResultData
            Dim frmZaiKsInput As frmZaiKsInput = DirectCast(Me.ParentForm, frmZaiKsInput)
            Dim userContext As UserContextData = frmZaiKsInput.UserContext
            Dim messageForm As String
            messageForm = "Zai_Con_InnyoYakuinInfo"
            ' Answering No to the Zai_Con_InnyoYakuinInfo question leaves both grids unchanged.
            If UIUtil.ShowMessage(userContext, messageForm, "", "", "", "", "", "") = System.Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
            Dim uclsZaiKsYakuin As ZaiKsYakuinBusinessLogicGW = New ZaiKsYakuinBusinessLogicGW

            'この画面には、コンボに登録されているアイテムを除外するフィルター、
            'コンボに登録されているアイテムのみ許可するフィルターが存在している為、
            'フィルターを解除してから、データの再読み込みを行う。

            Dim YakuinData As CmmKomonsakiYakuinInfoData
            Dim dvZaiKsYakuin As New DataView
            ' Officer info is fetched once per grid so each grid gets its own table. A table has
            ' only one DefaultView, so sharing one would let the second RowFilter replace the
            ' first.
            YakuinData = uclsZaiKsYakuin.GetData_YakuinInfo(userContext)

            Dim CmbItems As List(Of String) = New List(Of String)
            For Each YakuinKey As String In m_CmbCell2.Items
                ' One LIKE clause per auditor post name, matching any post that contains the name
                ' anywhere. Quotes are doubled so the name stays a literal. For example, a name A
                ' gives "PostName LIKE '%A%'".
                CmbItems.Add(String.Format("PostName LIKE '%{0}%'", YakuinKey.Replace("'", "''")))
            Next

            dvZaiKsYakuin = YakuinData.M_CmmKomonsakiYakuinInfo.DefaultView
            ' The officer grid gets the posts that match none of the auditor names. The auditor
            ' grid below gets those that match at least one, so each quoted officer appears in
            ' exactly one grid.
            dvZaiKsYakuin.RowFilter = "NOT (" & String.Join(" OR ", CmbItems.ToArray) & ")"


            Dim PostNameField As String = "PostName"               '役職名選択項目
            Dim YakuinNameField As String = "YakuinName"               '役員名選択項目
            ' The columns now bind to PostName and YakuinName of the quoted data instead of
            ' YakushokuName. GetData reads the cell text, so either binding saves the same way.
            Me.shtKessanshoYakuin.Columns(0).DataField = PostNameField
            Me.shtKessanshoYakuin.Columns(1).DataField = YakuinNameField

            Dim dvZaiKsKansayaku As New DataView
            YakuinData = uclsZaiKsYakuin.GetData_YakuinInfo(userContext)
            dvZaiKsKansayaku = YakuinData.M_CmmKomonsakiYakuinInfo.DefaultView

            dvZaiKsKansayaku.RowFilter = String.Join(" OR ", CmbItems.ToArray)
            Me.shtKessanshoKansayaku.Columns(0).DataField = PostNameField
            Me.shtKessanshoKansayaku.Columns(1).DataField = YakuinNameField
            Dim CtrlFc1 As System.Windows.Forms.Control
            ' Focus moves to the title label while the grids are rebound, and then returns to the
            ' control that was active.
            CtrlFc1 = Me.ActiveControl
            Me.lblTitle.Focus()
            Me.shtKessanshoYakuin.Redraw = False
            Me.shtKessanshoKansayaku.Redraw = False
            Me.shtKessanshoYakuin.DataSource = dvZaiKsYakuin
            Me.shtKessanshoKansayaku.DataSource = dvZaiKsKansayaku

            ' Cells are reinitialised for the new sources, then RowsAdd pads the quoted rows to 12
            ' and 2 with blank combo rows.
            Me.shtKessanshoYakuin.Controller.InitCell()
            Me.shtKessanshoKansayaku.Controller.InitCell()
            RowsAdd()
            Me.shtKessanshoYakuin.Redraw = True
            Me.shtKessanshoKansayaku.Redraw = True

            CtrlFc1.Focus()

        Catch ex As Exception
            'エラーメッセージ表示
            UIUtil.ShowErrorMessage("役員情報引用処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub
    ''' <summary>
    ''' Shift+F6 scrolls the focused grid down one row when its last visible row is not the final
    ''' row. For example, with 15 rows and row 11 visible at the bottom, the first visible row moves
    ''' down by one. Only the view moves, not the active cell.
    ''' </summary>
    Private Sub frmZaiKsYakuin_SF6KeyDown() Handles Me.SF6KeyDown
        Try
            Dim ytMax As Position
            If Me.shtKessanshoYakuin.ContainsFocus Then

                ytMax = Me.shtKessanshoYakuin.BottomRight
                If ytMax.Row < Me.shtKessanshoYakuin.Rows.Count - 1 Then
                    Me.shtKessanshoYakuin.TopLeft = New _
                        Position(Me.shtKessanshoYakuin.TopLeft.Column, Me.shtKessanshoYakuin.TopLeft.Row + 1)
                End If

            ElseIf Me.shtKessanshoKansayaku.ContainsFocus Then

                ytMax = Me.shtKessanshoKansayaku.BottomRight
                If ytMax.Row < Me.shtKessanshoKansayaku.Rows.Count - 1 Then
                    Me.shtKessanshoKansayaku.TopLeft = New _
                        Position(Me.shtKessanshoKansayaku.TopLeft.Column, Me.shtKessanshoKansayaku.TopLeft.Row + 1)
                End If

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("明細前進処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Shift+F7 scrolls the focused grid up one row until the first row is visible at the top.
    ''' </summary>
    Private Sub frmZaiKsYakuin_SF7KeyDown() Handles Me.SF7KeyDown
        Try
            If Me.shtKessanshoYakuin.ContainsFocus Then

                If 0 < Me.shtKessanshoYakuin.TopLeft.Row Then
                    Me.shtKessanshoYakuin.TopLeft = New _
                        Position(Me.shtKessanshoYakuin.TopLeft.Column, Me.shtKessanshoYakuin.TopLeft.Row - 1)
                End If

            ElseIf Me.shtKessanshoKansayaku.ContainsFocus Then

                If 0 < Me.shtKessanshoKansayaku.TopLeft.Row Then
                    Me.shtKessanshoKansayaku.TopLeft = New Position(Me.shtKessanshoKansayaku.TopLeft.Column, Me.shtKessanshoKansayaku.TopLeft.Row - 1)
                End If

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("明細後退処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "入力画面遷移・保存関連処理"

    ''' <summary>
    ''' ページに移動してきたときの処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()
        ' Runs each time this page is shown. It resets the shared function key bar to this page's
        ' keys.
        Try
            '21.1.2独自の実装がない場合はコメントOFF
            SetFunctionText()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ページに移動してきたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' ページ遷移前処理
    ''' </summary>
    ''' <returns>ページ遷移の可否</returns>
    Protected Overrides Function PageBeforeSelect() As Boolean
        ' Saves the page into the parent's ResultData before leaving it. The function reaches no
        ' Return, so it returns the Boolean default False on both the success and the error path.
        Try
            GetData()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Function

#End Region

#Region "上書切替"

    ''' <summary>
    ''' Leaving overwrite mode throws away the typed name and shows the client master name again, or
    ''' empty text when that name is null. Entering overwrite mode keeps the current text so the
    ''' user can edit it.
    ''' </summary>
    Private Sub txtKomonsakiName_OverWriteCheckedChanged() Handles txtKomonsakiName.OverWriteCheckedChanged
        If Me.txtKomonsakiName.IsOverWrite = False Then
            If Not m_KomonsakiRow.IsKomonsakiNameNull Then
                Me.txtKomonsakiName.Text = m_KomonsakiRow.KomonsakiName
            Else
                Me.txtKomonsakiName.Text = String.Empty
            End If
        End If

    End Sub

#End Region

#Region "元号値入力"
    ''' <summary>
    ''' 元号値入力
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub cboGengoKbn_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboGengoKbn1.KeyPress, cboGengoKbn2.KeyPress
        ' Lets a key press pick an era: a digit equal to an era number, or that era's symbol in
        ' either case, sets the combo to the era name and the key itself is discarded. Only
        ' single-digit era numbers can match one key press. Keys that match no era are passed on
        ' unchanged.
        Try
            Dim cbo As JalnorexComboEditor = CType(sender, JalnorexComboEditor)

            For JpEraCnt As Integer = 0 To m_DateUtil.JapaneseEraInfoCollectionCount - 1

                Dim JE As Library.DateUtil.JapaneseEraInfo = m_DateUtil.JapaneseEraInfoCollectionInfo(JpEraCnt)

                If e.KeyChar = CStr(JE.EraNumber) OrElse Char.ToUpper(e.KeyChar) = Char.ToUpper(JE.Symbol) Then
                    cbo.Text = JE.Name
                    e.Handled = True
                    Exit For
                End If

                JE = Nothing
            Next


        Catch ex As Exception
            UIUtil.ShowErrorMessage("元号入力欄のキー押下時処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

#End Region

#Region "前回表示取得処理"

    ''' <summary>
    ''' Fills both combo editors from the division name data fetched through the gateway: KbnNameID
    ''' 61 gives officer posts and 62 gives auditor posts, each in KbnNameItemID order, using
    ''' KbnNameItemName1. Items are appended to the lists.
    ''' </summary>
    Private Sub CmbCellSettei(ByVal parentUserContext As UserContextData)
        Dim uclsZaiKsYakuin As ZaiKsYakuinBusinessLogicGW = New ZaiKsYakuinBusinessLogicGW
        Dim dataYakuin As ZaiKbnNameInfoData
        Dim KbnItemName As String = Nothing
        Dim zaiKbnNameRow1 As DataRowView
        Dim zaiKbnNameRow2 As DataRowView
        Dim dvZaiKsYakuin As New DataView
        Dim dvZaiKsKansayaku As New DataView
        dataYakuin = uclsZaiKsYakuin.GetData(parentUserContext)
        ' Both DataView variables end up holding the same DefaultView of one table. This works
        ' only because the first loop finishes before the filter is changed to 62.
        dvZaiKsYakuin = dataYakuin.M_ZaiKbnNameInfo.DefaultView
        dvZaiKsYakuin.RowFilter = "KbnNameID = 61"
        dvZaiKsYakuin.Sort = "KbnNameItemID ASC"
        For Each zaiKbnNameRow1 In dvZaiKsYakuin
            ' CStr of a null name throws InvalidCastException, which reaches the load handler's
            ' catch.
            KbnItemName = CStr(zaiKbnNameRow1.Item("KbnNameItemName1"))
            m_CmbCell1.Items.Add(KbnItemName)
            Me.shtKessanshoYakuin.CellPosition = New Position(0, 0)

        Next

        dvZaiKsKansayaku = dataYakuin.M_ZaiKbnNameInfo.DefaultView
        dvZaiKsKansayaku.RowFilter = "KbnNameID = 62"
        dvZaiKsKansayaku.Sort = "KbnNameItemID ASC"
        For Each zaiKbnNameRow2 In dvZaiKsKansayaku
            KbnItemName = CStr(zaiKbnNameRow2.Item("KbnNameItemName1"))
            m_CmbCell2.Items.Add(KbnItemName)
            Me.shtKessanshoKansayaku.CellPosition = New Position(0, 0)

        Next

    End Sub
#End Region

#Region "前回表示取得処理"


    ''' <summary>
    ''' 役員等・監事等のシートに取得データを表示します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShtKessanshoYakuin_Show()

        ' 入力画面用のフォームを取得します
        Dim inputResultData As New ZaiKsInputResultData
        ' Each grid is bound to its own copy of the officer table. Edits therefore stay out of
        ' ResultData until GetData clears and rebuilds the table, and two separate tables let each
        ' DefaultView keep its own filter.
        inputResultData = DirectCast(Me.ParentForm, frmZaiKsInput).ResultData

        Dim dvZaiKsYakuin As New DataView

        Dim dvZaiKsKansayaku As New DataView
        Dim DsYakuin As ZaiKessanshoYakuinKansayakuData
        Dim CopySet As ZaiKessanshoYakuinKansayakuData
        CopySet = DirectCast(inputResultData.ZaiKessanshoYakuinKansayakuData.Copy, ZaiKessanshoYakuinKansayakuData)
        dvZaiKsYakuin = CopySet.M_ZaiKessanshoYakuinKansayaku.DefaultView
        ' YakushokuKbn 0 marks officer rows and 1 marks auditor rows, the same codes GetData
        ' writes.
        dvZaiKsYakuin.RowFilter = "YakushokuKbn = 0"

        Me.shtKessanshoYakuin.Columns(0).DataField = "YakushokuName"
        Me.shtKessanshoYakuin.Columns(1).DataField = "YakuinName"
        Me.shtKessanshoYakuin.DataSource = dvZaiKsYakuin
        Me.shtKessanshoYakuin.Controller.InitCell()

        DsYakuin = DirectCast(inputResultData.ZaiKessanshoYakuinKansayakuData.Copy, ZaiKessanshoYakuinKansayakuData)
        dvZaiKsKansayaku = DsYakuin.M_ZaiKessanshoYakuinKansayaku.DefaultView
        dvZaiKsKansayaku.RowFilter = "YakushokuKbn = 1"

        Me.shtKessanshoKansayaku.Columns(0).DataField = "YakushokuName"
        Me.shtKessanshoKansayaku.Columns(1).DataField = "YakuinName"
        Me.shtKessanshoKansayaku.DataSource = dvZaiKsKansayaku
        Me.shtKessanshoKansayaku.Controller.InitCell()

        ' Pads both grids after binding so short data still shows the fixed number of input rows.
        RowsAdd()

    End Sub


#End Region

#Region "前回表示追加処理"

    ''' <summary>
    ''' Appends blank rows until the officer grid has MaxYakuinRow rows and the auditor grid has
    ''' MaxKansayakuRow rows, giving each new row the combo editor on its first cell. For example, 3
    ''' bound officer rows get 9 added and an empty auditor grid gets 2. Grids already at or above
    ''' the size are left as they are.
    ''' </summary>
    Private Sub RowsAdd()
        Dim ytRow As Integer
        Dim kkRow As Integer
        Me.shtKessanshoYakuin.Redraw = False
        For ytRow = Me.shtKessanshoYakuin.Rows.Count To MaxYakuinRow - 1
            Me.shtKessanshoYakuin.Controller.AddLine()
            Me.shtKessanshoYakuin.CellPosition = New GrapeCity.Win.ElTabelle.Position(0, Me.shtKessanshoYakuin.Rows.Count - 1)
            'コンボボックス追加 20121218
            Me.shtKessanshoYakuin.CellEditor = m_CmbCell1
        Next ytRow

        Me.shtKessanshoYakuin.Redraw = True
        Me.shtKessanshoKansayaku.Redraw = False
        For kkRow = Me.shtKessanshoKansayaku.Rows.Count To MaxKansayakuRow - 1
            Me.shtKessanshoKansayaku.Controller.AddLine()
            Me.shtKessanshoKansayaku.CellPosition = New GrapeCity.Win.ElTabelle.Position(0, Me.shtKessanshoKansayaku.Rows.Count - 1)
            'コンボボックス追加 20121218
            Me.shtKessanshoKansayaku.CellEditor = m_CmbCell2
        Next kkRow

        Me.shtKessanshoKansayaku.Redraw = True

    End Sub

#End Region

#Region "内部メソッド"

    ''' <summary>
    ''' 画面項目からデータを取得する処理
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub GetData()

        ' 入力画面用のフォームを取得します
        Dim inputForm As frmZaiKsInput = DirectCast(Me.ParentForm, frmZaiKsInput)
        ' Writes into the parent's live ResultData, not a copy, so the values take effect as soon
        ' as this returns.
        Dim userContext As UserContextData = inputForm.UserContext

        Dim inputResultData_t As New ZaiKsInputResultData
        Dim DsYakuin As ZaiKessanshoYakuinKansayakuData
        inputResultData_t = DirectCast(Me.ParentForm, frmZaiKsInput).ResultData

        '役員等

        inputResultData_t.ZaiKessanshoData.M_ZaiKessansho(0).YakuinText1 = txtYakuinText1.Text
        ' The era is saved as the combo index in text form, so the blank item saves "0". The load
        ' handler reads this back as an index.
        inputResultData_t.ZaiKessanshoData.M_ZaiKessansho(0).GengoKbn1 = CStr(Me.cboGengoKbn1.SelectedIndex)

        ' Empty text saves DBNull through the N-prefixed property. Non-numeric text makes CInt
        ' throw, and the exception goes to the caller, where PageBeforeSelect reports it.
        If Not txtYakuinKessanYear1.Text.Equals("") Then
            inputResultData_t.ZaiKessanshoData.M_ZaiKessansho(0).YakuinKessanYear1 = CInt(txtYakuinKessanYear1.Text)
        Else
            inputResultData_t.ZaiKessanshoData.M_ZaiKessansho(0).NYakuinKessanYear1 = DBNull.Value
        End If

        If Not txtYakuinKessanMonth1.Text.Equals("") Then
            inputResultData_t.ZaiKessanshoData.M_ZaiKessansho(0).YakuinKessanMonth1 = CInt(txtYakuinKessanMonth1.Text)
        Else
            inputResultData_t.ZaiKessanshoData.M_ZaiKessansho(0).NYakuinKessanMonth1 = DBNull.Value
        End If

        If Not txtYakuinKessanDay1.Text.Equals("") Then
            inputResultData_t.ZaiKessanshoData.M_ZaiKessansho(0).YakuinKessanDay1 = CInt(txtYakuinKessanDay1.Text)
        Else
            inputResultData_t.ZaiKessanshoData.M_ZaiKessansho(0).NYakuinKessanDay1 = DBNull.Value
        End If

        ' The name text is saved in both modes, and the mode flag records whether it was
        ' overwritten, so the next load shows the custom name only when the flag is True.
        inputResultData_t.ZaiKessanshoData.M_ZaiKessansho(0).YakuinkomonsakiName = txtKomonsakiName.Text
        inputResultData_t.ZaiKessanshoData.M_ZaiKessansho(0).YakuinkomonsakiNameKbn = txtKomonsakiName.IsOverWrite


        inputResultData_t.ZaiKessanshoData.M_ZaiKessansho(0).YakuinText2 = txtYakuinText2.Text
        inputResultData_t.ZaiKessanshoData.M_ZaiKessansho(0).YakuinText3 = txtYakuinText3.Text

        inputResultData_t.ZaiKessanshoData.M_ZaiKessansho(0).GengoKbn2 = CStr(Me.cboGengoKbn2.SelectedIndex)
        If Not txtYakuinKessanYear2.Text.Equals("") Then
            inputResultData_t.ZaiKessanshoData.M_ZaiKessansho(0).YakuinKessanYear2 = CInt(txtYakuinKessanYear2.Text)
        Else
            inputResultData_t.ZaiKessanshoData.M_ZaiKessansho(0).NYakuinKessanYear2 = DBNull.Value
        End If

        If Not txtYakuinKessanMonth2.Text.Equals("") Then
            inputResultData_t.ZaiKessanshoData.M_ZaiKessansho(0).YakuinKessanMonth2 = CInt(txtYakuinKessanMonth2.Text)
        Else
            inputResultData_t.ZaiKessanshoData.M_ZaiKessansho(0).NYakuinKessanMonth2 = DBNull.Value
        End If

        If Not txtYakuinKessanDay2.Text.Equals("") Then
            inputResultData_t.ZaiKessanshoData.M_ZaiKessansho(0).YakuinKessanDay2 = CInt(txtYakuinKessanDay2.Text)
        Else
            inputResultData_t.ZaiKessanshoData.M_ZaiKessansho(0).NYakuinKessanDay2 = DBNull.Value
        End If
        '20.1.x Change YK Serial
        Dim i As Integer = 0
        ' The officer table is cleared and rebuilt from both grids on every save. The grids are
        ' bound to copies, so clearing it does not empty them.
        DsYakuin = inputResultData_t.ZaiKessanshoYakuinKansayakuData
        DsYakuin.M_ZaiKessanshoYakuinKansayaku.Clear()
        Dim DsRowY As ZaiKessanshoYakuinKansayakuData.M_ZaiKessanshoYakuinKansayakuRow
        ' Only rows whose post and name cells both hold a value are saved. Rows with one cell
        ' filled are dropped.
        For a As Integer = 0 To Me.shtKessanshoYakuin.Rows.Count - 1
            If Not Me.shtKessanshoYakuin(0, a).Value Is Nothing And Not Me.shtKessanshoYakuin(1, a).Value Is Nothing Then
                i += 1
                DsRowY = DsYakuin.M_ZaiKessanshoYakuinKansayaku.NewM_ZaiKessanshoYakuinKansayakuRow
                DsRowY.JimushoID = userContext.JimushoID
                DsRowY.NaibuID = userContext.Komonsaki.NaibuID
                DsRowY.YakushokuKbn = "0"
                '連番Add Start 20121220
                DsRowY.Renban = i
                '連番Add End
                DsRowY.YakushokuName = CStr(Me.shtKessanshoYakuin(0, a).Text)
                DsRowY.YakuinName = CStr(Me.shtKessanshoYakuin(1, a).Text)
                DsYakuin.M_ZaiKessanshoYakuinKansayaku.AddM_ZaiKessanshoYakuinKansayakuRow(DsRowY)
            End If
        Next a

        For q As Integer = 0 To Me.shtKessanshoKansayaku.Rows.Count - 1
            If Not Me.shtKessanshoKansayaku(0, q).Value Is Nothing And Not Me.shtKessanshoKansayaku(1, q).Value Is Nothing Then
                i += 1
                DsRowY = DsYakuin.M_ZaiKessanshoYakuinKansayaku.NewM_ZaiKessanshoYakuinKansayakuRow
                DsRowY.JimushoID = userContext.JimushoID
                DsRowY.NaibuID = userContext.Komonsaki.NaibuID
                DsRowY.YakushokuKbn = "1"
                '連番Add Start 20121220
                DsRowY.Renban = i
                '連番Add End
                DsRowY.YakushokuName = CStr(Me.shtKessanshoKansayaku(0, q).Text)
                DsRowY.YakuinName = CStr(Me.shtKessanshoKansayaku(1, q).Text)
                DsYakuin.M_ZaiKessanshoYakuinKansayaku.AddM_ZaiKessanshoYakuinKansayakuRow(DsRowY)
            End If
        Next q

    End Sub


#End Region

#Region "ファンクションボタン設定値取得処理"

    ''' <summary>
    ''' 21.1.2ファンクションキーの個別対応が無い場合は機能名を設定します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetFunctionText()
        ' Finds the function key bar among the parent form's direct controls by the name
        ' uclBaseFunction and sets its labels. If no control has that name, the bar is left
        ' unchanged.
        Dim frm As frmZaiKsInput
        Dim ctl As System.Windows.Forms.Control
        Dim Fnc As Jalnorex.Ixvorio.Framework.UI.JalnorexFunctionControl

        frm = CType(Me.ParentForm, frmZaiKsInput)

        For Each ctl In frm.Controls

            If ctl.Name = "uclBaseFunction" Then

                Fnc = CType(ctl, Jalnorex.Ixvorio.Framework.UI.JalnorexFunctionControl)

                '20.1.x YK改修：定型ファンクション変更 2010/12/16 START
                'F3,F7は元々のメソッド名をデフォルトのメソッド名に変更 2011/02/23 START

                'この画面独自の機能のみ定義
                '削除はスコーピングに入っているため現状と同じ
                Fnc.F4KeyText = String.Empty            'F4KeyDown BrowseData
                ' F5 to F8 and Shift+F5 to Shift+F7 get labels and are enabled to match the key
                ' handlers in this class. The other listed keys only have their labels cleared,
                ' and their enabled state is not changed here.
                Fnc.F5KeyText = "上書切替"              'F5KeyDown SetInOverType
                Fnc.F5Enabled = True
                Fnc.F6KeyText = "追加"                  'F6KeyDown AddRow
                Fnc.F6Enabled = True
                Fnc.F7KeyText = "挿入"                  'F7KeyDown InsertRow
                Fnc.F7Enabled = True
                Fnc.F8KeyText = "削除"                  'F8KeyDown DeleteRow
                Fnc.F8Enabled = True
                Fnc.F11KeyText = String.Empty           'F11KeyDown SaveData
                Fnc.SF1KeyText = String.Empty           'SF1KeyDown 
                Fnc.SF2KeyText = String.Empty           'SF2KeyDown ReadbackData
                Fnc.SF3KeyText = String.Empty           'SF3KeyDown GoNextPage_MultiSheet
                Fnc.SF4KeyText = String.Empty           'SF4KeyDown GoBackPage_MultiSheet
                Fnc.SF5KeyText = "役員引用" 'SF5KeyDown SelectInput
                Fnc.SF5Enabled = True
                Fnc.SF6KeyText = "明細前進"             'SF6KeyDown GoToNextRow
                Fnc.SF6Enabled = True
                Fnc.SF7KeyText = "明細後退"             'SF7KeyDown GoToPreviousRow
                Fnc.SF7Enabled = True
                Fnc.SF8KeyText = String.Empty           'SF8KeyDown ProductCareerPaper
                Fnc.SF9KeyText = String.Empty           'SF9KeyDown SelectPrintData
                Fnc.SF10KeyText = String.Empty          'SF10KeyDown PickRowsToEmbed
                Fnc.SF11KeyText = String.Empty          'SF11KeyDwon OpenMaster
            End If
        Next
    End Sub

#End Region

End Class
