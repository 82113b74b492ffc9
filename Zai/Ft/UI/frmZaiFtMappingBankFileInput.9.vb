' Validates and maintains the rows of the dgdKamokuMapping grid, where each row maps statement
' text to account, sub-account and department codes plus matching conditions. ErrorCheck commits
' the current edit and runs the form's Validate. It then asks before deleting empty rows, clears
' old error marks, checks every row's codes through both ErrorCheckGuide overloads, and finally
' requires a condition wherever the matching text cell is filled. IsCredit switches between the
' CreditSummary/RiyoStore columns and the Summary column in emptiness checks, error clearing and
' focus placement. Row helpers append, insert and reset rows, and ProcEnteredCell runs on cell
' entry to open the code guide and copy stored values into their display cells.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmZaiFtMappingBankFileInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "関数"
    ''' <summary>
    ''' エラーチェック 
    ''' </summary>
    ''' <returns>チェック結果　True:正常　False:エラー</returns>
    ''' <remarks>エラーチェック</remarks>
    Private Function ErrorCheck(ByVal isClose As Boolean) As Boolean

        ' One row index is shared by the three row loops below.
        Dim mrowindex As Integer

        Try

            ' Repainting is suspended while many cells change, and the Finally block turns it back
            ' on even on an early Return or an exception.
            dgdKamokuMapping.Redraw = False

            ' Runs the grid's move-to-next-cell action before any cell text is read;
            ' ErrorCheckGuide does the same before each row check.
            dgdKamokuMapping.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.CellEnterNext)

            ''勘定科目にフォーカスがある場合、勘定科目名チェック
            Dim activePos As GrapeCity.Win.ElTabelle.MPosition = dgdKamokuMapping.ActivePosition
            ' If the cursor sits on an account code cell of any row, SetKamoku refreshes that
            ' row's account from the typed code before the checks run.
            Dim pos As CellPosition = GetIndex(CellName.KamokuCode)
            If activePos.Column = pos.Column _
                AndAlso activePos.Row = pos.Row Then
                SetKamoku(activePos.MRow)
            End If

            ' Validation failure ends the check with no grid changes made.
            If Not Validate() Then
                Return False
            End If

            'すべて正常の場合のみ処理を行う。

            Dim errMRowIndex As Integer
            ' Empty-row handling runs only when the grid has been edited, so an untouched grid
            ' keeps its rows.
            If dgdKamokuMapping.Modified Then
                '空行があれば削除
                errMRowIndex = GetEmptyRowIndex()
                ' GetEmptyRowIndex returns -1 when no row is empty, which skips the confirmation.
                If errMRowIndex <> -1 Then
                    ' メッセージボックスを表示する
                    If UIUtil.ShowMessage(MyBase.UserContext, "Zai_Con_CfDelChoseiShosai", "", "", "", "", "", "") = Windows.Forms.DialogResult.No Then
                        ' The grid leaves DataEntry mode before the active position is set,
                        ' matching SetCellError.
                        If dgdKamokuMapping.ViewMode = MViewMode.DataEntry Then
                            dgdKamokuMapping.ViewMode = MViewMode.Edit
                        End If
                        dgdKamokuMapping.ActivePosition = GetNextPosition(errMRowIndex)
                        dgdKamokuMapping.Select()
                        ' Setting the result and then exiting is the same as Return False, and the
                        ' Finally block still restores redraw.
                        ErrorCheck = False
                        Exit Function
                    End If
                End If

                ' Runs on every modified grid, even with no empty rows. If every row was empty,
                ' one fresh row remains and Modified is reset.
                DeleteEmptyRow()
            End If


            ' Clears marks left by an earlier run on the cells this check can flag, so only cells
            ' failing this run end up marked. Only the condition columns of the current mode are
            ' cleared.
            For mrowindex = 0 To (dgdKamokuMapping.MaxMRows - 1)
                If dgdKamokuMapping.Controller.IsCellError(GetMPosition(CellName.KamokuCode, mrowindex)) Then
                    dgdKamokuMapping.Controller.ClearCellError(GetMPosition(CellName.KamokuCode, mrowindex))
                End If
                If dgdKamokuMapping.Controller.IsCellError(GetMPosition(CellName.HojoCode, mrowindex)) Then
                    dgdKamokuMapping.Controller.ClearCellError(GetMPosition(CellName.HojoCode, mrowindex))
                End If
                If dgdKamokuMapping.Controller.IsCellError(GetMPosition(CellName.BumonCode, mrowindex)) Then
                    dgdKamokuMapping.Controller.ClearCellError(GetMPosition(CellName.BumonCode, mrowindex))
                End If
                If dgdKamokuMapping.Controller.IsCellError(GetMPosition(CellName.KazeiKbn, mrowindex)) Then
                    dgdKamokuMapping.Controller.ClearCellError(GetMPosition(CellName.KazeiKbn, mrowindex))
                End If
                If Not IsCredit Then
                    If dgdKamokuMapping.Controller.IsCellError(GetMPosition(CellName.SummaryConditions, mrowindex)) Then
                        dgdKamokuMapping.Controller.ClearCellError(GetMPosition(CellName.SummaryConditions, mrowindex))
                    End If
                Else
                    If dgdKamokuMapping.Controller.IsCellError(GetMPosition(CellName.CreditSummaryConditions, mrowindex)) Then
                        dgdKamokuMapping.Controller.ClearCellError(GetMPosition(CellName.CreditSummaryConditions, mrowindex))
                    End If
                    If dgdKamokuMapping.Controller.IsCellError(GetMPosition(CellName.RiyoStoreConditions, mrowindex)) Then
                        dgdKamokuMapping.Controller.ClearCellError(GetMPosition(CellName.RiyoStoreConditions, mrowindex))
                    End If
                End If
                If dgdKamokuMapping.Controller.IsCellError(GetMPosition(CellName.TekiyoConditions, mrowindex)) Then
                    dgdKamokuMapping.Controller.ClearCellError(GetMPosition(CellName.TekiyoConditions, mrowindex))
                End If
            Next


            ''データが存在する行のチェック
            For mrowindex = 0 To (dgdKamokuMapping.MaxMRows - 1)

                ' Stops at the first row whose codes fail. The message, error mark and guide are
                ' already handled inside ErrorCheckGuide.
                If Not ErrorCheckGuide(mrowindex) Then
                    'エラーの場合
                    dgdKamokuMapping.Select()
                    Return False
                End If

            Next

            ''チェックすべきものチェック
            For mrowindex = 0 To (dgdKamokuMapping.MaxMRows - 1)
                ' One flag covers both modes, so the shared message and the return happen in one
                ' place.
                Dim IsTekiyoConditionsNoSetError As Boolean = False
                If Not IsCredit Then
                    ' Emptiness uses the normalized text. For example, a summary holding only a CR
                    ' LF pair becomes "" and needs no condition, while any visible text requires
                    ' SummaryConditions.
                    If Not (GetCellValueForJudgmentEmpty(CellName.Summary, mrowindex) = String.Empty) Then
                        If GetMCell(CellName.SummaryConditions, mrowindex).Text = String.Empty Then
                            SetCellError(CellName.SummaryConditions, mrowindex)
                            IsTekiyoConditionsNoSetError = True
                        End If
                    End If
                Else
                    If Not (GetCellValueForJudgmentEmpty(CellName.CreditSummary, mrowindex) = String.Empty) Then
                        If GetMCell(CellName.CreditSummaryConditions, mrowindex).Text = String.Empty Then
                            SetCellError(CellName.CreditSummaryConditions, mrowindex)
                            IsTekiyoConditionsNoSetError = True
                        End If
                    End If
                End If
                ' A missing condition on either summary column reports the same message key as a
                ' missing Tekiyo condition.
                If IsTekiyoConditionsNoSetError Then
                    UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_TekiyoConditionsNoSet", "", "", "", "", "", "")
                    dgdKamokuMapping.Select()
                    Return False
                End If

                ''クレの場合、+利用日店舗名称
                If IsCredit Then
                    If Not (GetCellValueForJudgmentEmpty(CellName.RiyoStoreName, mrowindex) = String.Empty) Then
                        If GetMCell(CellName.RiyoStoreConditions, mrowindex).Text = String.Empty Then
                            SetCellError(CellName.RiyoStoreConditions, mrowindex)
                            UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_StoreConditionsNoSet", "", "", "", "", "", "")
                            dgdKamokuMapping.Select()
                            Return False
                        End If
                    End If
                End If
                ' The Tekiyo rule applies in both modes and is checked last for each row, so
                ' within a row a summary error is reported first.
                If Not (GetCellValueForJudgmentEmpty(CellName.Tekiyo, mrowindex) = String.Empty) Then
                    If GetMCell(CellName.TekiyoConditions, mrowindex).Text = String.Empty Then
                        SetCellError(CellName.TekiyoConditions, mrowindex)
                        UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_TekiyoConditionsNoSet", "", "", "", "", "", "")
                        dgdKamokuMapping.Select()
                        Return False
                    End If
                End If


            Next

            ' Reached only after every row passes the guide, summary, store and Tekiyo rules.
            ErrorCheck = True
        Finally
            dgdKamokuMapping.Redraw = True
        End Try

    End Function

    ''' <summary>
    ''' エラーチェック 行単位　ガイドマスタチェック
    ''' </summary>
    ''' <param name="mrowIndex">行インデックス</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ErrorCheckGuide(ByVal mrowIndex As Integer) As Boolean

        ' Like ErrorCheck, this runs the move-to-next-cell action first, then closes all guides.
        ' As a result, only a guide opened by a failing check stays visible.
        dgdKamokuMapping.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.CellEnterNext)

        AllGuideClose()

        ' The account code is checked first. Sub-account and department names are refreshed from
        ' their codes before those codes are validated.
        If Not ErrorCheckGuide(CellName.KamokuCode, mrowIndex) Then
            Return False
        End If

        ''補助科目コードから名称を取得し、表示する
        SetHojoGuide(mrowIndex)

        ''部門プロジェクトコードから名称を取得し、表示する
        SetBumonGuide(mrowIndex)

        ' A bad sub-account code fails before the department code is looked at.
        If Not ErrorCheckGuide(CellName.HojoCode, mrowIndex) Then
            Return False
        End If

        If Not ErrorCheckGuide(CellName.BumonCode, mrowIndex) Then
            Return False
        End If

        ' All three code cells are either empty or found.
        Return True

    End Function

    ''' <summary>
    ''' エラーチェック ガイドマスタチェック
    ''' </summary>
    ''' <param name="cName">CellName</param>
    ''' <param name="mrowIndex">行インデックス</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ErrorCheckGuide(ByVal cName As CellName, ByVal mrowIndex As Integer) As Boolean

        ' An empty code cell passes. A lookup result of -1 is treated as not found.
        Dim cell As MCell = GetMCell(cName, mrowIndex)

        Select Case cName

            Case CellName.KamokuCode
                If Not cell.Text = String.Empty Then
                    ''勘定科目内部ID
                    Dim kamokuNaibuID As Integer = guiKamoku.GetKamokuNaibuID(NullReplace.NInt(cell.Text))

                    If kamokuNaibuID = -1 Then
                        SetCellError(cName, mrowIndex)
                        ' The row's account is cleared along with the error mark, so no stale name
                        ' stays beside an invalid code.
                        SetKamoku(mrowIndex, Nothing)
                        UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_KamokuCode", "", "", "", "", "", "")

                        ' The guide is opened only when it is not already showing, which avoids
                        ' reopening it on repeated failures.
                        If Not guiKamoku.IsShowGuide Then
                            DispGuide(guiKamoku, CellName.KamokuCode, False)
                        End If
                        Return False
                    End If
                End If
            Case CellName.HojoCode
                If Not cell.Text = String.Empty Then
                    ''補助科目内部ID
                    Dim hojoNaibuID As Integer = GetHojoNaibuID(NullReplace.NStr(cell.Text))
                    If hojoNaibuID = -1 Then
                        SetCellError(cName, mrowIndex)
                        ' The sub-account name cell is blanked, so it never shows a name for a
                        ' code that was not found.
                        GetMCell(CellName.HojoName, mrowIndex).Text = String.Empty
                        UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_HojoCode", "", "", "", "", "", "")

                        If Not guiHojo.IsShowGuide Then
                            DispGuide(guiHojo, CellName.HojoCode, False)
                        End If
                        Return False
                    End If
                End If
            Case CellName.BumonCode
                If Not cell.Text = String.Empty Then
                    ''部門プロジェクト内部ID
                    Dim bumonNaibuID As Integer = guiBumon.GetBumonNaibuID(NullReplace.NStr(cell.Text))
                    If bumonNaibuID = -1 Then
                        SetCellError(cName, mrowIndex)
                        ' The department name cell is blanked for the same reason.
                        GetMCell(CellName.BumonName, mrowIndex).Text = String.Empty
                        UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_BumonProjectCode", "", "", "", "", "", "")

                        If Not guiBumon.IsShowGuide Then
                            DispGuide(guiBumon, CellName.BumonCode, False)
                        End If
                        Return False
                    End If
                End If
        End Select

        ' Cell names without a case always pass.
        Return True

    End Function

    ''' <summary>
    ''' エラーチェックにてエラーが発生した場合
    ''' </summary>
    ''' <param name="cName">セル名</param>
    ''' <param name="mrowIndex">行インデックス</param>
    ''' <remarks></remarks>
    Private Sub SetCellError(ByVal cName As CellName, ByVal mrowIndex As Integer)
        ' Marks the cell, leaves DataEntry mode and moves the cursor there. Callers return right
        ' after, so the last marked cell is where the user lands.
        Dim pos As MPosition = GetMPosition(cName, mrowIndex)
        dgdKamokuMapping.Controller.SetCellError(pos)
        If dgdKamokuMapping.ViewMode = MViewMode.DataEntry Then
            dgdKamokuMapping.ViewMode = MViewMode.Edit
        End If
        dgdKamokuMapping.ActivePosition = pos
    End Sub

    ''' <summary>
    ''' 末尾に空行を追加
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AddEmptyMRow()
        ' Passing MaxMRows as the index makes the overload append at the end.
        Call AddEmptyMRow(dgdKamokuMapping.MaxMRows)
    End Sub

    ''' <summary>
    ''' 空行追加
    ''' </summary>
    ''' <param name="insertIndex">行インデックス</param>
    ''' <remarks></remarks>
    Private Sub AddEmptyMRow(ByVal insertIndex As Integer)

        ' An index at or past the end appends and is reset to the new last row. For example, with
        ' 3 rows, an index of 5 appends and becomes 3. Otherwise InsertLine pushes existing rows
        ' down.
        If dgdKamokuMapping.MaxMRows <= insertIndex Then
            dgdKamokuMapping.Controller.AddLine()
            insertIndex = dgdKamokuMapping.MaxMRows - 1
        Else
            dgdKamokuMapping.Controller.InsertLine(insertIndex)
        End If

        InitMRow(insertIndex)

    End Sub

    ''' <summary>
    ''' 行の初期化
    ''' </summary>
    ''' <param name="mRowIndex">行インデックス</param>
    ''' <remarks></remarks>
    Private Sub InitMRow(ByVal mRowIndex As Integer)

        ' The row's data is cleared first. The tax data is then reset for every row, not just this
        ' one, before the row's account is cleared.
        dgdKamokuMapping.MRows(mRowIndex).Clear(GrapeCity.Win.ElTabelle.DataTransferMode.Default)             ''データを初期化
        ''消費税を初期化
        For rowindex As Integer = 0 To dgdKamokuMapping.MaxMRows - 1
            SetShohizeiData(rowindex, False)
        Next

        SetKamoku(mRowIndex, Nothing)    ''勘定科目を初期化

    End Sub

    ''' <summary>
    ''' 指定行が空行か？
    ''' </summary>
    ''' <param name="mrow">行インデックス</param>
    ''' <returns>True:空行である　False:空行でない</returns>
    ''' <remarks></remarks>
    Private Function IsEmptyRow(ByVal mrow As Integer) As Boolean

        ' A row counts as empty when all its text and code cells normalize to "". Condition cells
        ' and kubun cells are ignored, so a row holding only conditions still counts as empty and
        ' gets deleted.
        If Not IsCredit Then
            ''すべての項目が空の場合
            If GetCellValueForJudgmentEmpty(CellName.Summary, mrow) = String.Empty _
                AndAlso GetCellValueForJudgmentEmpty(CellName.KamokuCode, mrow) = String.Empty _
                AndAlso GetCellValueForJudgmentEmpty(CellName.HojoCode, mrow) = String.Empty _
                AndAlso GetCellValueForJudgmentEmpty(CellName.BumonCode, mrow) = String.Empty _
                AndAlso GetCellValueForJudgmentEmpty(CellName.Tekiyo, mrow) = String.Empty _
                Then

                ''空
                Return True
            Else
                Return False
            End If
        Else
            ''クレの場合、+利用店舗名称
            If GetCellValueForJudgmentEmpty(CellName.CreditSummary, mrow) = String.Empty _
                AndAlso GetCellValueForJudgmentEmpty(CellName.RiyoStoreName, mrow) = String.Empty _
                AndAlso GetCellValueForJudgmentEmpty(CellName.KamokuCode, mrow) = String.Empty _
                AndAlso GetCellValueForJudgmentEmpty(CellName.HojoCode, mrow) = String.Empty _
                AndAlso GetCellValueForJudgmentEmpty(CellName.BumonCode, mrow) = String.Empty _
                AndAlso GetCellValueForJudgmentEmpty(CellName.Tekiyo, mrow) = String.Empty _
                Then

                ''空
                Return True
            Else
                Return False
            End If
        End If


    End Function

    Private Function GetCellValueForJudgmentEmpty(cName As CellName, mrow As Integer) As String
        ' Strips the text through Strings.RemoveSpace and then removes CR and LF. For example, CR
        ' LF alone yields "".
        Return Strings.RemoveSpace(GetMCell(cName, mrow).Text).Replace(Chr(13), "").Replace(Chr(10), "")
    End Function

    ''' <summary>
    ''' 空行が存在する場合、最初の空行のインデックスを返す
    ''' </summary>
    ''' <returns>空行があった場合、行インデックス　なかった場合-1</returns>
    ''' <remarks></remarks>
    Private Function GetEmptyRowIndex() As Integer

        ' Scans from the top, so the first empty row is the one that gets focus when deletion is
        ' declined.
        For mrowIndex As Integer = 0 To dgdKamokuMapping.MaxMRows - 1
            If IsEmptyRow(mrowIndex) Then
                Return mrowIndex
            End If
        Next

        Return -1

    End Function

    ''' <summary>
    ''' 空行を削除する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DeleteEmptyRow()

        Try

            dgdKamokuMapping.Redraw = False

            ' Deletes from the bottom up, so removing a row never shifts rows not yet visited. For
            ' example, if rows 1 and 2 are empty, deleting 2 and then 1 is correct, while going
            ' top-down would skip the old row 2.
            For mrowIndex As Integer = (dgdKamokuMapping.MaxMRows - 1) To 0 Step -1

                If IsEmptyRow(mrowIndex) Then
                    dgdKamokuMapping.Controller.DeleteLine(mrowIndex)
                End If

            Next

            ' The grid is never left with zero rows. The replacement blank row does not count as
            ' an edit.
            If dgdKamokuMapping.MaxMRows = 0 Then
                AddEmptyMRow()
                dgdKamokuMapping.Modified = False
            End If

        Finally
            dgdKamokuMapping.Redraw = True
        End Try

    End Sub

    ''' <summary>
    ''' 次の入力位置を返す
    ''' </summary>
    ''' <param name="mrowIndex">行インデックス</param>
    ''' <returns>位置　MPosition</returns>
    ''' <remarks></remarks>
    Private Function GetNextPosition(ByVal mrowIndex As Integer) As GrapeCity.Win.ElTabelle.MPosition
        ' The first input cell of a row depends on the mode: Summary normally, RiyoStoreName in
        ' credit mode.
        If Not IsCredit Then
            Return GetMPosition(CellName.Summary, mrowIndex)
        Else
            Return GetMPosition(CellName.RiyoStoreName, mrowIndex)
        End If
    End Function

    ''' <summary>
    ''' セルが入力された時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ProcEnteredCell()

        Dim DispPos As GrapeCity.Win.ElTabelle.MPosition
        Dim InputKbn As String
        Dim seikyuKbn As ZaiFwSeikyuKbnData
        Dim searchSeikyuKbn As ZaiFwSeikyuKbnData
        Dim mrowindex As Integer

        Try
            ' Exits before any grid change in the designer or after close, though the Finally
            ' block still sets Redraw.
            If DesignMode OrElse IsClosed Then Exit Sub

            dgdKamokuMapping.Redraw = False

            '' F4キーの無効化
            dgdKamokuMapping.Shortcuts.Remove(Keys.F4)

            '' Alt+↓キーの無効化
            dgdKamokuMapping.Shortcuts.Remove(Keys.Alt Or Keys.Down)

            '' Alt+↑キーの無効化
            dgdKamokuMapping.Shortcuts.Remove(Keys.Alt Or Keys.Up)

            '' ファンクションガイドをクリア
            SetFunctionGuide("")

            ' Cases are evaluated in order and evaluation stops at the first DispGuide that
            ' returns True, so later DispGuide calls are then not made.
            Select Case True
                Case DispGuide(guiKamoku, CellName.KamokuCode)
                    ''勘定科目にフォーカスが移った場合、勘定科目ガイドを表示する
                Case DispGuide(guiHojo, CellName.HojoCode)
                    ''補助科目にフォーカスが移った場合、補助科目ガイドを表示する
                Case DispGuide(guiBumon, CellName.BumonCode)
                    ''部門にフォーカスが移った場合、部門ガイドを表示する
            End Select

            mrowindex = dgdKamokuMapping.ActiveMRowIndex
            ' For the keyed cells, the stored value cell is copied into its display cell when the
            ' cell is entered.
            Select Case dgdKamokuMapping.ActiveCellKey
                Case "Key4_3"
                    GetMCell(CellName.InputKbn, mrowindex).Value = GetMCell(CellName.InputKbnValue, mrowindex).Value
                    SetCellMaxLength(1, True, DispPos, True)
                Case "Key5_3"
                    ' A DBNull stored value becomes Nothing. Any other value is converted through
                    ' GetZeiritsuInputNo before display.
                    GetMCell(CellName.ZeiritsuKbn, mrowindex).Value = If(GetMCell(CellName.ZeiritsuKbnValue, mrowindex).Value Is DBNull.Value, Nothing, GetZeiritsuInputNo(NullReplace.NStr(GetMCell(CellName.ZeiritsuKbnValue, mrowindex).Value)))
                    SetCellMaxLength(1, True, DispPos, True)
                Case "Key6_3"
                    GetMCell(CellName.KazeiKbn, mrowindex).Value = GetMCell(CellName.KazeiKbnValue, mrowindex).Value
                Case "Key7_3"
                    SetCellMaxLength(2, True, DispPos, True)
                    InputKbn = GetMCell(CellName.SeikyuKbnValue, mrowindex).Text

                    ' An empty stored value blanks the display. An unknown key in seikyuKbnList
                    ' displays the Code of a new ZaiFwSeikyuKbnData.
                    If String.IsNullOrEmpty(InputKbn) Then
                        GetMCell(CellName.SeikyuKbn, mrowindex).Value = String.Empty
                    Else
                        searchSeikyuKbn = Nothing
                        seikyuKbn = If(seikyuKbnList.TryGetValue(InputKbn, searchSeikyuKbn), searchSeikyuKbn, New ZaiFwSeikyuKbnData)
                        GetMCell(CellName.SeikyuKbn, mrowindex).Value = seikyuKbn.Code
                    End If

            End Select
        Finally
            ' Redraw is restored however the method exits.
            dgdKamokuMapping.Redraw = True
        End Try

    End Sub

#End Region

End Class
