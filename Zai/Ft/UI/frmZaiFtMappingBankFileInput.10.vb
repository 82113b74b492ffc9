' Handles what happens when the cursor leaves a cell of the mapping grid `dgdKamokuMapping`, and
' opens and closes the code guides and a dropdown list tied to the active cell. ProcLeaveCell
' compares the active position with template positions from GetIndex and runs the rule for that
' cell. For code cells it closes the matching guide, validates the code and fills the name cell.
' For text cells it keeps the paired conditions flag in step with the text. Its final call to
' AllGuideClose shares the four guide fields and the dropdown with DispGuide, which opens guides.
' SetHojoGuide and SetBumonGuide set guide properties from the row's account code.
Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Partial Public Class frmZaiFtMappingBankFileInput
    Inherits frmZaiFwFormBase

    ''' <summary>
    ''' カーソルがセルから離れる時の処理
    ''' </summary>
    ''' <param name="isErrorCheck">エラーチェックを行うかどうか</param>
    ''' <returns>ガイド表示または、データチェックエラーの場合はTrue</returns>
    Private Function ProcLeaveCell(ByVal isErrorCheck As Boolean) As Boolean
        ' Sends the exit key action to the grid before ActivePosition and cell text are read, so
        ' every check below sees the grid's state after that action.
        Me.dgdKamokuMapping.KeyAction(MKeyAction.Exit)

        '新しい位置
        Dim nowpos As MPosition = Me.dgdKamokuMapping.ActivePosition

        '科目取得
        Dim index As Integer

        '補助科目コード取得
        Dim indexHojo As CellPosition
        ' GetIndex gives the same template position for every record, so these lookups do not
        ' depend on which record is active.
        Dim kamokuCode As CellPosition = Me.GetIndex(CellName.KamokuCode)
        indexHojo = Me.GetIndex(CellName.HojoCode)

        '部門コード取得
        Dim indexBumon As CellPosition
        indexBumon = Me.GetIndex(CellName.BumonCode)

        '入力区分
        Dim InputKbn As CellPosition
        InputKbn = Me.GetIndex(CellName.InputKbn)

        '表示区分
        Dim hyojiKbn As CellPosition
        hyojiKbn = Me.GetIndex(CellName.ZeiritsuKbn)

        '課税区分取得
        Dim indexKazei As CellPosition
        indexKazei = Me.GetIndex(CellName.KazeiKbn)

        '請求書区分取得
        Dim seikyuKbn As CellPosition
        seikyuKbn = Me.GetIndex(CellName.SeikyuKbn)

        Dim summary As CellPosition
        Dim summaryConditions As CellPosition
        Dim creditSummary As CellPosition
        Dim creditSummaryConditions As CellPosition

        Dim storeName As CellPosition
        Dim storeConditions As CellPosition

        Dim tekiyo As CellPosition
        Dim tekiyoConditions As CellPosition

        Dim tokurei As CellPosition

        summary = Me.GetIndex(CellName.Summary)
        summaryConditions = Me.GetIndex(CellName.SummaryConditions)
        creditSummary = Me.GetIndex(CellName.CreditSummary)
        creditSummaryConditions = Me.GetIndex(CellName.CreditSummaryConditions)
        storeName = Me.GetIndex(CellName.RiyoStoreName)
        storeConditions = Me.GetIndex(CellName.RiyoStoreConditions)
        tekiyo = Me.GetIndex(CellName.Tekiyo)
        tekiyoConditions = Me.GetIndex(CellName.TekiyoConditions)
        tokurei = Me.GetIndex(CellName.Tokurei)

        ' Only the first matching branch runs; a position that matches none of the named cells
        ' goes straight to AllGuideClose.
        If nowpos.Column = kamokuCode.Column AndAlso nowpos.Row = kamokuCode.Row Then
            If Me.guiKamoku.IsShowGuide = True Then
                Me.guiKamoku.DeleteGuide()
                '科目ガイドのIMEModeをもとに戻す
                Me.dgdKamokuMapping.ActiveCell.ImeMode = Windows.Forms.ImeMode.Disable
            End If

            'データのチェック
            If isErrorCheck Then
                ' A failed check returns True at once, so SetKamoku and the closing AllGuideClose
                ' are skipped for this leave.
                If Not ErrorCheckGuide(CellName.KamokuCode, nowpos.MRow) Then
                    Return True
                End If
            End If
            'コードから科目の情報を取得して、表示する
            SetKamoku(nowpos.MRow)

        ElseIf nowpos.Column = indexHojo.Column AndAlso nowpos.Row = indexHojo.Row Then

            If Me.guiHojo.IsShowGuide = True Then
                Me.guiHojo.DeleteGuide()
                '科目ガイドのIMEModeをもとに戻す
                Me.dgdKamokuMapping.ActiveCell.ImeMode = Windows.Forms.ImeMode.Disable
            End If
            'データのチェック
            If isErrorCheck Then
                If Not ErrorCheckGuide(CellName.HojoCode, nowpos.MRow) Then
                    Return True
                End If
            End If

            ' The sub-account code text goes through GetHojoNaibuID, which replaces an empty code
            ' with a fixed literal, and the resulting ID is used to fill the name cell.
            index = Me.GetHojoNaibuID(NullReplace.NStr(Me.GetMCell(CellName.HojoCode, nowpos.MRow).Text))
            '入力されている補助コードの名称を取得する
            Me.GetMCell(CellName.HojoName, nowpos.MRow).Text = guiHojo.GetHojoName(index)

        ElseIf nowpos.Column = indexBumon.Column AndAlso nowpos.Row = indexBumon.Row Then

            If Me.guiBumon.IsShowGuide = True Then
                Me.guiBumon.DeleteGuide()
                '科目ガイドのIMEModeをもとに戻す
                Me.dgdKamokuMapping.ActiveCell.ImeMode = Windows.Forms.ImeMode.Disable
            End If
            'データのチェック
            If isErrorCheck Then
                If Not ErrorCheckGuide(CellName.BumonCode, nowpos.MRow) Then
                    Return True
                End If
            End If

            ' Unlike the sub-account branch, the department code text is passed to the guide as it
            ' stands, with no substitution for empty text.
            index = Me.guiBumon.GetBumonNaibuID(NullReplace.NStr(Me.GetMCell(CellName.BumonCode, nowpos.MRow).Text))
            '入力されている部門コードの名称を取得する
            Me.GetMCell(CellName.BumonName, nowpos.MRow).Text = guiBumon.GetBumonName(index)

        ElseIf nowpos.Column = InputKbn.Column AndAlso nowpos.Row = InputKbn.Row Then
            ' Selection-type cells only need their IME mode put back to Disable; nothing is
            ' validated here.
            Me.dgdKamokuMapping.ActiveCell.ImeMode = Windows.Forms.ImeMode.Disable
        ElseIf nowpos.Column = hyojiKbn.Column AndAlso nowpos.Row = hyojiKbn.Row Then
            Me.dgdKamokuMapping.ActiveCell.ImeMode = Windows.Forms.ImeMode.Disable
        ElseIf nowpos.Column = indexKazei.Column AndAlso nowpos.Row = indexKazei.Row Then
            Me.dgdKamokuMapping.ActiveCell.ImeMode = Windows.Forms.ImeMode.Disable
        ElseIf nowpos.Column = seikyuKbn.Column AndAlso nowpos.Row = seikyuKbn.Row Then

            Dim index_2 As Integer = Me.dgdKamokuMapping.ActiveMRowIndex
            ' The hidden value cell holds the chosen Id; when it is Nothing, the background colour
            ' is not touched.
            If GetMCell(CellName.SeikyuKbnValue, index_2).Value IsNot Nothing Then
                ' Searches seikyuKbnData for the entry whose Id equals the stored value; CInt
                ' needs that value to convert to an integer.
                Dim seikyuKbnData_2 As ZaiFwSeikyuKbnData = (From item In seikyuKbnData
                                                             Where item.Id = CInt(GetMCell(CellName.SeikyuKbnValue, index_2).Value)).FirstOrDefault

                Dim data As ZaiFwSeikyuKbnData
                If seikyuKbnData_2 IsNot Nothing Then
                    data = seikyuKbnData_2
                Else
                    ' With no matching entry, a newly constructed data object supplies its default
                    ' ControlKbn, so SetSeikyuKbnBackColor is still called for the cell.
                    data = New ZaiFwSeikyuKbnData
                End If
                Me.SetSeikyuKbnBackColor(Me.dgdKamokuMapping.ActiveCell, index_2, data.ControlKbn)
            End If

            Me.dgdKamokuMapping.ActiveCell.ImeMode = Windows.Forms.ImeMode.Disable

        ElseIf nowpos.Column = summary.Column AndAlso nowpos.Row = summary.Row Then

            ' The four free-text cells follow one rule: blank text sets the paired conditions cell
            ' to 0, and text sets it to 1 only when it is 0. For example, text "ABC" with
            ' condition 0 gives 1; "ABC" with 2 stays 2; blank text with 2 gives 0.
            If Me.dgdKamokuMapping.ActiveCell.Text.Trim = String.Empty Then
                ' Writes only when the stored condition would actually change, so an
                ' already-correct conditions cell is not rewritten.
                If NullReplace.NInt(UIUtil.GetCellValue(GetMCell(CellName.SummaryConditions, Me.dgdKamokuMapping.ActiveMRowIndex))) <> 0 Then
                    UIUtil.SetSheetValue(Me.dgdKamokuMapping, Me.dgdKamokuMapping.ActiveMRowIndex, summaryConditions.Column, summaryConditions.Row, 0)
                End If
            Else
                If NullReplace.NInt(UIUtil.GetCellValue(GetMCell(CellName.SummaryConditions, Me.dgdKamokuMapping.ActiveMRowIndex))) = 0 Then
                    UIUtil.SetSheetValue(Me.dgdKamokuMapping, Me.dgdKamokuMapping.ActiveMRowIndex, summaryConditions.Column, summaryConditions.Row, 1)
                End If
            End If

        ElseIf nowpos.Column = creditSummary.Column AndAlso nowpos.Row = creditSummary.Row Then

            If Me.dgdKamokuMapping.ActiveCell.Text.Trim = String.Empty Then
                If NullReplace.NInt(UIUtil.GetCellValue(GetMCell(CellName.CreditSummaryConditions, Me.dgdKamokuMapping.ActiveMRowIndex))) <> 0 Then
                    UIUtil.SetSheetValue(Me.dgdKamokuMapping, Me.dgdKamokuMapping.ActiveMRowIndex, creditSummaryConditions.Column, creditSummaryConditions.Row, 0)
                End If
            Else
                If NullReplace.NInt(UIUtil.GetCellValue(GetMCell(CellName.CreditSummaryConditions, Me.dgdKamokuMapping.ActiveMRowIndex))) = 0 Then
                    UIUtil.SetSheetValue(Me.dgdKamokuMapping, Me.dgdKamokuMapping.ActiveMRowIndex, creditSummaryConditions.Column, creditSummaryConditions.Row, 1)
                End If
            End If

        ElseIf nowpos.Column = storeName.Column AndAlso nowpos.Row = storeName.Row Then

            If Me.dgdKamokuMapping.ActiveCell.Text.Trim = String.Empty Then
                If NullReplace.NInt(UIUtil.GetCellValue(GetMCell(CellName.RiyoStoreConditions, Me.dgdKamokuMapping.ActiveMRowIndex))) <> 0 Then
                    UIUtil.SetSheetValue(Me.dgdKamokuMapping, Me.dgdKamokuMapping.ActiveMRowIndex, storeConditions.Column, storeConditions.Row, 0)
                End If
            Else
                If NullReplace.NInt(UIUtil.GetCellValue(GetMCell(CellName.RiyoStoreConditions, Me.dgdKamokuMapping.ActiveMRowIndex))) = 0 Then
                    UIUtil.SetSheetValue(Me.dgdKamokuMapping, Me.dgdKamokuMapping.ActiveMRowIndex, storeConditions.Column, storeConditions.Row, 1)
                End If
            End If

        ElseIf nowpos.Column = tekiyo.Column AndAlso nowpos.Row = tekiyo.Row Then

            If Me.dgdKamokuMapping.ActiveCell.Text.Trim = String.Empty Then
                If NullReplace.NInt(UIUtil.GetCellValue(GetMCell(CellName.TekiyoConditions, Me.dgdKamokuMapping.ActiveMRowIndex))) <> 0 Then
                    UIUtil.SetSheetValue(Me.dgdKamokuMapping, Me.dgdKamokuMapping.ActiveMRowIndex, tekiyoConditions.Column, tekiyoConditions.Row, 0)
                End If
            Else
                If NullReplace.NInt(UIUtil.GetCellValue(GetMCell(CellName.TekiyoConditions, Me.dgdKamokuMapping.ActiveMRowIndex))) = 0 Then
                    UIUtil.SetSheetValue(Me.dgdKamokuMapping, Me.dgdKamokuMapping.ActiveMRowIndex, tekiyoConditions.Column, tekiyoConditions.Row, 1)
                End If
            End If

        End If

        ' Reached on every path without a check error, including positions no branch matched, so
        ' guides and the dropdown close whenever a cell is left cleanly.
        Me.AllGuideClose()
        'チェックエラーなし
        Return False
    End Function

    ''' <summary>
    ''' 指定した行のエラー表示をクリアする
    ''' </summary>
    ''' <param name="mrowIndex">行インデックス</param>
    Private Sub ClearMRowError(ByVal mrowIndex As Integer)
        ' Builds one position per registered cell in indexDictionary for the given record,
        ' clearing error marks in that record only; other records keep theirs.
        For Each position As CellPosition In Me.indexDictionary.Values
            Me.dgdKamokuMapping.Controller.ClearCellError(New MPosition(mrowIndex, position.Column, position.Row))
        Next
    End Sub

    ''' <summary>
    ''' 指定したセルのエラー表示をクリアする
    ''' </summary>
    ''' <param name="mrowIndex">行インデックス</param>
    Private Sub ClearCellError(ByVal mrowIndex As Integer, ByVal cName As CellName)
        Dim position As MPosition = Me.GetMPosition(cName, mrowIndex)
        ' Clears only a cell the controller reports as marked.
        If Me.dgdKamokuMapping.Controller.IsCellError(position) Then
            Me.dgdKamokuMapping.Controller.ClearCellError(position)
        End If
    End Sub

    ''' <summary>
    ''' ガイドの表示
    ''' </summary>
    ''' <param name="guide">表示するガイド</param>
    ''' <param name="cName">ガイド表示位置</param>
    ''' <returns>ガイド表示をしたかどうか</returns>
    Private Function DispGuide( _
                    ByVal guide As JalnorexGuide2, _
                    ByVal cName As CellName) As Boolean
        ' Defaults isJudgementValue to True, so a cell that already holds text does not open its
        ' guide.
        Return Me.DispGuide(guide, cName, True)
    End Function

    ''' <summary>
    ''' ガイド表示
    ''' </summary>
    Private Function DispGuide(ByVal guide As JalnorexGuide2, ByVal cName As CellName, ByVal isJudgementValue As Boolean) As Boolean

        Dim pos As MPosition = Me.dgdKamokuMapping.ActivePosition
        Dim index As CellPosition = Me.GetIndex(cName)

        ' When the active cell is not the named cell, nothing is changed and False is returned.
        If pos.Column <> index.Column OrElse pos.Row <> index.Row Then
            Return False
        End If

        ' The sub-account guide's account ID is refreshed before the text check, so it is updated
        ' even when the method returns early below.
        If TypeOf guide Is frmZaiFwHojoKamokuGuide Then
            'ガイド前にプロパティを設定
            Me.SetHojoGuide(pos.MRow)
        End If

        '値があるならガイド表示はしない
        If isJudgementValue AndAlso dgdKamokuMapping.ActiveCell.Text <> String.Empty Then
            ' True here means the cell was handled, although no guide was opened.
            Return True
        End If

        guide.TargetMRowSheetPosition = pos
        'ガイド表示
        Select Case True
            ' Select Case True takes the first branch whose type test holds. Each of these four
            ' branches opens the form's own field (guiKamoku, guiHojo, guiBumon, guiKazei), so the
            ' guide argument only selects the branch and receives TargetMRowSheetPosition.
            Case TypeOf guide Is frmZaiFwKamokuGuide
                Me.dgdKamokuMapping.ActiveCell.ImeMode = Me.GetKamokuIMEMode
                Me.guiKamoku.DisplayGuide()
                Me.SetFunctionGuide("")

            Case TypeOf guide Is frmZaiFwHojoKamokuGuide
                Me.dgdKamokuMapping.ActiveCell.ImeMode = Windows.Forms.ImeMode.Off
                ' Set again just before display, so the guide reads the account ID for this
                ' record.
                Me.SetHojoGuide(pos.MRow)
                Me.guiHojo.DisplayGuide()

                Me.SetFunctionGuide("")

            Case TypeOf guide Is frmZaiFwBumonGuide
                Me.dgdKamokuMapping.ActiveCell.ImeMode = Windows.Forms.ImeMode.Off
                Me.SetBumonGuide(pos.MRow)
                Me.guiBumon.DisplayGuide()

                Me.SetFunctionGuide("")
            Case TypeOf guide Is frmZaiFwKazeiKbnGuide
                ' When IsShohizeiEnable is False this branch does nothing, yet the method still
                ' returns True; an already shown tax guide is not displayed again.
                If IsShohizeiEnable Then
                    If Not Me.guiKazei.IsShowGuide Then
                        Me.guiKazei.TargetMRowSheetPosition = Me.dgdKamokuMapping.ActivePosition
                        Me.guiKazei.DisplayGuide()
                    End If
                    Me.SetFunctionGuide("")
                End If

            Case Else
                ' Any other guide type is displayed through the argument itself.
                guide.DisplayGuide(Nothing)
        End Select

        Return True
    End Function

    ''' <summary>
    ''' ガイドのプロパティを設定する
    ''' </summary>
    Private Sub SetHojoGuide(ByVal mrowIndex As Integer)
        ' Converts the record's account code text with NInt and maps it to an internal ID, tying
        ' the sub-account guide to the account entered in the same record.
        Me.guiHojo.KamokuNaibuID = Me.guiKamoku.GetKamokuNaibuID(NullReplace.NInt(Me.GetMCell(CellName.KamokuCode, mrowIndex).Text))
    End Sub

    ''' <summary>
    ''' ガイドのプロパティを設定する
    ''' </summary>
    Private Sub SetBumonGuide(ByVal mrowIndex As Integer)
        ' Looks up the account row for the record's account code; if none is found, data is
        ' Nothing and all four guide flags below become False.
        Dim kamokuNaibuId As Integer = Me.guiKamoku.GetKamokuNaibuID(NullReplace.NInt(Me.GetMCell(CellName.KamokuCode, mrowIndex).Text))
        Dim data As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.guiKamoku.GetSelectRow(kamokuNaibuId)
        ' The department flag pair needs department use on the form and BumonShiyoKbn on the
        ' account; the project pair needs isProjectUsing and ProjectShiyoKbn. The two pairs are
        ' set independently.
        If Me.isBumonUsing AndAlso data IsNot Nothing AndAlso data.BumonShiyoKbn Then
            Me.guiBumon.IsHasseiBumon = True
            Me.guiBumon.IsKyotsuhiBumon = True
        Else
            Me.guiBumon.IsHasseiBumon = False
            Me.guiBumon.IsKyotsuhiBumon = False
        End If
        If Me.isProjectUsing AndAlso data IsNot Nothing AndAlso data.ProjectShiyoKbn Then
            Me.guiBumon.IsProject = True
            Me.guiBumon.IsKansetsuhi = True
        Else
            Me.guiBumon.IsProject = False
            Me.guiBumon.IsKansetsuhi = False
        End If
    End Sub

    ''' <summary>
    ''' （一行分）課税区分データをセル、DataRowにセットする
    ''' </summary>
    Private Sub SetKazeikbn(ByVal mRowIndex As Integer, ByVal kazeiRow As ZaiFwKazeiKbnData)
        ' Saves the grid's Redraw state and restores it in Finally, so painting resumes even if an
        ' update throws, and a caller that had turned redraw off keeps it off.
        Dim redrawFlag As Boolean = Me.dgdKamokuMapping.Redraw
        Try
            Me.dgdKamokuMapping.Redraw = False

            Dim viewRow As ZaiFintechMappingBankFileData.M_ZaiFintechMappingBankFileRow = Me.GetViewRow(mRowIndex)


            ' The bound data row is updated only when one exists for the record, but the grid cell
            ' below is written in every case.
            If viewRow IsNot Nothing Then
                viewRow.KazeiKbn = kazeiRow.KazeiKbn

            End If
            Me.dgdKamokuMapping(mRowIndex, "Key6_3").Value = kazeiRow.KazeiKbn
        Finally
            Me.dgdKamokuMapping.Redraw = redrawFlag
        End Try
    End Sub

    ''' <summary>
    ''' 内部ID取得
    ''' </summary>
    Private Function GetHojoNaibuID(ByVal hojoCode As String) As Integer

        ' An empty code is swapped for a fixed literal before the lookup, so the guide never
        ' receives an empty code.
        Return Me.guiHojo.GetHojoNaibuID(If(hojoCode = String.Empty, "未入力補助コード", hojoCode))
    End Function

    ''' <summary>
    ''' Returns the first entry in seikyuKbnList with the given Id, or Nothing when none matches;
    ''' ProcLeaveCell searches seikyuKbnData instead.
    ''' </summary>
    Private Function GetSeikyuCodeData(ByVal code As Integer) As ZaiFwSeikyuKbnData
        Return (From item In seikyuKbnList.Values
                Where item.Id = code).FirstOrDefault
    End Function


#Region "guideClose"
    ''' <summary>
    ''' 表示されているガイドをすべて畳む
    ''' </summary>
    Private Sub AllGuideClose()
        ' Each guide's GuideClose handler is detached around DeleteGuide and reattached in
        ' Finally. A GuideClose raised while deleting therefore does not reach the form's handler,
        ' and the handler is restored even if DeleteGuide throws.
        If Me.guiKamoku.IsShowGuide Then
            Try
                RemoveHandler Me.guiKamoku.GuideClose, AddressOf Me.guiKamoku_GuideClose
                Me.guiKamoku.DeleteGuide()
            Finally
                AddHandler Me.guiKamoku.GuideClose, AddressOf Me.guiKamoku_GuideClose
            End Try
        End If

        If Me.guiHojo.IsShowGuide Then
            Try
                RemoveHandler Me.guiHojo.GuideClose, AddressOf Me.guiHojo_GuideClose
                Me.guiHojo.DeleteGuide()
            Finally
                AddHandler Me.guiHojo.GuideClose, AddressOf Me.guiHojo_GuideClose
            End Try
        End If

        If Me.guiBumon.IsShowGuide Then
            Try
                RemoveHandler Me.guiBumon.GuideClose, AddressOf Me.guiBumon_GuideClose
                Me.guiBumon.DeleteGuide()
            Finally
                AddHandler Me.guiBumon.GuideClose, AddressOf Me.guiBumon_GuideClose
            End Try
        End If

        If Me.guiKazei.IsShowGuide Then
            Try
                RemoveHandler Me.guiKazei.GuideClose, AddressOf Me.guiKazei_GuideClose
                Me.guiKazei.DeleteGuide()
            Finally
                AddHandler Me.guiKazei.GuideClose, AddressOf Me.guiKazei_GuideClose
            End Try
        End If

        ' After the guides, the dropdown is hidden and the function guide text is cleared, leaving
        ' no popup open.
        If Me.DropDownListFrom.Visible Then Me.DropDownListFrom.Visible = False

        Me.SetFunctionGuide("")

    End Sub
#End Region

    ''' <summary>
    ''' ドロップダウンリストを表示する
    ''' </summary>
    ''' <param name="maxLength">１行の最大文字数</param>
    Private Sub DropdownShow(ByVal maxLength As Integer)
        Dim guiY As Integer

        Try
            Me.SuspendLayout()
            ' The cell rectangle is in grid coordinates; an empty rectangle returns early, while
            ' Finally still resumes layout and activates the form.
            Dim pos As Rectangle = Me.dgdKamokuMapping.PositionToRectangle(Me.dgdKamokuMapping.ActivePosition)
            If pos.IsEmpty Then Return

            '左上座標
            Dim point As Point = Me.dgdKamokuMapping.PointToScreen(New Point(0, 0))
            ' Adds the grid's screen origin to the cell offsets; subtracting 1 puts the list's top
            ' edge on the cell's last pixel row.
            Dim guiX As Integer = point.X + pos.Left
            guiY = point.Y + pos.Bottom - 1

            'スクリーン座標を取得.
            Dim sRect As System.Drawing.Rectangle = Screen.FromControl(Me).WorkingArea

            'サイズ変更
            Using g As System.Drawing.Graphics = Me.DropDownListbox.CreateGraphics()
                ' Width is sized for maxLength + 1 "X" characters in the list box font, with a
                ' layout width of 100 passed to MeasureString.
                Me.DropDownListFrom.Width = CInt(g.MeasureString(New String("X"c, maxLength + 1), Me.DropDownListbox.Font, 100).Width)
            End Using
            ' This height is overwritten at once by the list box height, so the list box's own
            ' height decides the form height.
            Me.DropDownListFrom.Height = Me.DropDownListbox.ItemHeight * (Me.DropDownListbox.Items.Count + 1)
            Me.DropDownListFrom.Height = Me.DropDownListbox.Height

            'クライアントサイズの取得
            Dim cHeight As Integer = Me.DropDownListbox.Height

            'ドロップダウンの領域がスクリーン外に出てしまう場合、
            'ドロップダウンの位置を上側にする.
            If guiY + cHeight > sRect.Bottom Then
                guiY = point.Y + pos.Top - cHeight
            End If

            ' Shown before it is moved, and the width is measured again after showing with the
            ' same formula.
            Me.DropDownListFrom.Visible = True
            Me.DropDownListFrom.Location = New System.Drawing.Point(guiX, guiY)
            Using g As System.Drawing.Graphics = Me.DropDownListbox.CreateGraphics()
                Me.DropDownListFrom.Width = CInt(g.MeasureString(New String("X"c, maxLength + 1), Me.DropDownListbox.Font, 100).Width)
            End Using
        Finally
            Me.ResumeLayout()
            ' Returns activation to this form after the dropdown form is shown.
            Me.Activate()
        End Try
    End Sub

    ''' <summary>
    ''' ドロップダウンリストのアイテム選択
    ''' </summary>
    ''' <param name="val">選択するテキスト</param>
    Private Sub DropDownListboxSelect(ByVal val As String)
        Dim item As Object
        For Each item In Me.DropDownListbox.Items
            ' The first item in list order whose text begins with val is selected; if no item
            ' matches, the selection is cleared below.
            If item.ToString.StartsWith(val) Then
                Me.DropDownListbox.SelectedItem = item
                Return
            End If
        Next

        '該当なし
        Me.DropDownListbox.SelectedItem = Nothing
    End Sub

    ''' <summary>
    ''' ガイドのデータをもとに戻し、セルに反映
    ''' </summary>
    Private Sub DeleteGuideAndSetData(ByVal guide As JalnorexGuide2)
        ' DeleteGuide returns the selection as a DataSet; the Code column of the first row of its
        ' first table becomes the cell text, and a Nothing result leaves the cell unchanged.
        Dim ds As DataSet = guide.DeleteGuide()
        If ds IsNot Nothing Then
            Me.dgdKamokuMapping.ActiveCell.Text = NullReplace.NStr(ds.Tables(0)(0)("Code"))
        End If
    End Sub
End Class
