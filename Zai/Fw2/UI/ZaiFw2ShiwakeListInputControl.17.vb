' Handles display and popup behaviour for a journal-entry list grid, dgdShiwakeDenpyo. It switches
' the date columns between era and Western layouts and sets each row's tax label text. It also
' picks the fixed-guide text, places a dropdown list or calculator on screen under the active
' cell, closes any open guides, sets clip-note images and prepares billing-class data before a
' tax-amount journal split. Most methods read the grid's active cell or position, so they act on
' whatever cell has focus when they are called.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2ShiwakeFunctionRecord
Imports Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2ShiwakeListColType
Imports Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2StaticStatus
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports GrapeCity.Win.ElTabelle.Editors
Imports GelEnumType = GrapeCity.Win.BaseGrid.SoftKeyFunctionType

Partial Public Class ZaiFw2ShiwakeListInputControl
    Inherits ZaiFwUserControlBase

#Region "子コントロール"

#End Region

#Region "メンバ変数 "

#End Region

    ' 日付表示モード（和暦・西暦）を切り替える
    Public Overloads Sub SetDenpyoDateInputMode(Optional ByVal IsReverse As Boolean = True, Optional ByVal isWareki As Boolean = True)
        ' The original Redraw state is saved so the Finally block turns redraw back on only if it
        ' was on at entry; a caller that already suspended redraw keeps it suspended.
        Dim redrawFlag As Boolean = dgdShiwakeDenpyo.Redraw

        Try
            If redrawFlag Then
                dgdShiwakeDenpyo.Redraw = False
            End If

            ' With IsReverse the target is the opposite of the current IsWarekiInput, and isWareki
            ' is ignored; otherwise isWareki decides. For example, IsReverse True and
            ' IsWarekiInput False gives Not False = True, so the era layout is applied.
            If If(IsReverse, Not IsWarekiInput, isWareki) Then
                '和暦
                ' 列幅設定
                dgdShiwakeDenpyo.SetColumnWidth(2, 14)
                dgdShiwakeDenpyo.SetColumnWidth(3, 21)
                dgdShiwakeDenpyo.SetColumnWidth(4, 6)
                dgdShiwakeDenpyo.SetColumnWidth(5, 21)
                dgdShiwakeDenpyo.SetColumnWidth(6, 6)
                dgdShiwakeDenpyo.SetColumnWidth(7, 21)
                ' A width of 0 hides a column, so in the era layout columns 8–12 are hidden and
                ' columns 2–7 are shown; the Western branch does the opposite.
                dgdShiwakeDenpyo.SetColumnWidth(8, 0)
                dgdShiwakeDenpyo.SetColumnWidth(9, 0)
                dgdShiwakeDenpyo.SetColumnWidth(10, 0)
                dgdShiwakeDenpyo.SetColumnWidth(11, 0)
                dgdShiwakeDenpyo.SetColumnWidth(12, 0)

                ' ActiveMRowIndex -1 means there is no active row, so the active cell is moved
                ' only when one exists. The move takes focus off an "S" cell that has just been
                ' hidden and puts it on the matching visible cell.
                If dgdShiwakeDenpyo.ActiveMRowIndex <> -1 Then
                    Select Case dgdShiwakeDenpyo.ActiveCellKey
                        Case "DenpyoYearS"
                            dgdShiwakeDenpyo.ActiveCellKey = "DenpyoYear"
                        Case "DenpyoMonthS"
                            dgdShiwakeDenpyo.ActiveCellKey = "DenpyoMonth"
                        Case "DenpyoDayS"
                            dgdShiwakeDenpyo.ActiveCellKey = "DenpyoDay"
                        Case "DenpyoNumberS"
                            dgdShiwakeDenpyo.ActiveCellKey = "DenpyoNumber"
                        Case "NaibuTorihikiKbnS"
                            dgdShiwakeDenpyo.ActiveCellKey = "NaibuTorihikiKbn"
                    End Select
                End If
            Else
                '西暦
                dgdShiwakeDenpyo.SetColumnWidth(2, 0)
                dgdShiwakeDenpyo.SetColumnWidth(3, 0)
                dgdShiwakeDenpyo.SetColumnWidth(4, 0)
                dgdShiwakeDenpyo.SetColumnWidth(5, 0)
                dgdShiwakeDenpyo.SetColumnWidth(6, 0)
                dgdShiwakeDenpyo.SetColumnWidth(7, 0)
                dgdShiwakeDenpyo.SetColumnWidth(8, 35)
                dgdShiwakeDenpyo.SetColumnWidth(9, 6)
                dgdShiwakeDenpyo.SetColumnWidth(10, 21)
                dgdShiwakeDenpyo.SetColumnWidth(11, 6)
                dgdShiwakeDenpyo.SetColumnWidth(12, 21)

                If dgdShiwakeDenpyo.ActiveMRowIndex <> -1 Then
                    Select Case dgdShiwakeDenpyo.ActiveCellKey
                        ' The Western layout has no era cell, so both the era and the year cell
                        ' map to the single Western year cell.
                        Case "DenpyoEra", "DenpyoYear"
                            dgdShiwakeDenpyo.ActiveCellKey = "DenpyoYearS"
                        Case "DenpyoMonth"
                            dgdShiwakeDenpyo.ActiveCellKey = "DenpyoMonthS"
                        Case "DenpyoDay"
                            dgdShiwakeDenpyo.ActiveCellKey = "DenpyoDayS"
                        Case "DenpyoNumber"
                            dgdShiwakeDenpyo.ActiveCellKey = "DenpyoNumberS"
                        Case "NaibuTorihikiKbn"
                            dgdShiwakeDenpyo.ActiveCellKey = "NaibuTorihikiKbnS"
                    End Select
                End If
            End If

            ' The event passes IsWarekiInput, which this method never assigns, so handlers see
            ' whatever value it held before the call.
            RaiseEvent DateDisplayTypeChange(IsWarekiInput)

            ' After the column change, the no-input colouring is applied again to every row.
            For i As Integer = 0 To dgdShiwakeDenpyo.MRows.Count - 1
                SetNoInputColor(i, False, True, Nothing, False, Nothing, Nothing)
            Next

        Catch ex As Exception
            ' The exception is rethrown unchanged; the Finally block still restores redraw first.
            Throw
        Finally
            If redrawFlag Then
                dgdShiwakeDenpyo.Redraw = True
            End If
        End Try
    End Sub

    ' 消費税ラベルの内外表示
    Private Sub SetShohizeiLabel(ByVal mRowIndex As Integer, ByVal dataRow As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow)

        ' When both the debit and credit input kinds are "0", the label is cleared and no other
        ' rule is checked.
        If dataRow.KariInputKbn = "0" AndAlso dataRow.KashiInputKbn = "0" Then
            dgdShiwakeDenpyo(mRowIndex, "ShohizeiLabel").Text = ""
            Exit Sub
        End If

        'マスタインポートモード　自動仕訳ステータス　相対　消費税外の場合（ステータス＝６）→　内外表示
        If m_Mode = ModeType.NormalImportMode _
                OrElse (dataRow.DataClass = ZaiFwConst.SharedImport.DataClass.DepositCancell.Value _
                    AndAlso dataRow.StaticStatus = 6) Then

            ' In these modes a "2" on either side gives 内, and anything else gives 外. For example,
            ' debit "1" and credit "2" gives 内, while debit "1" and credit "1" gives 外.
            If dataRow.KariInputKbn = "2" OrElse dataRow.KashiInputKbn = "2" _
                Then
                dgdShiwakeDenpyo(mRowIndex, "ShohizeiLabel").Text = "内"
            Else
                dgdShiwakeDenpyo(mRowIndex, "ShohizeiLabel").Text = "外"
            End If

        Else

            '内外の考慮は行わない
            dgdShiwakeDenpyo(mRowIndex, "ShohizeiLabel").Text = "内"

        End If
    End Sub

    ''' <summary>
    ''' ガイド取得処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitFixGuide()
        If Me.ParentForm.Controls.ContainsKey("uclBaseFixGuide") Then
            ' The field is cleared before the cast. If the control found under that name is
            ' not a JalnorexFixGuide, CType throws and fixGuide stays Nothing instead of
            ' keeping the previous guide.
            Me.fixGuide = Nothing
            Me.fixGuide = CType(Me.ParentForm.Controls("uclBaseFixGuide"), JalnorexFixGuide)
        End If
    End Sub

    ''' <summary>
    ''' フィックスガイドのガイド名設定処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetFixGuide()
        If Me.fixGuide IsNot Nothing Then
            ' The guide text is looked up in order: first by the active cell key, then by this
            ' control's name, then by the parent form's name. If none of them match, the current
            ' text is left as it is.
            If Me.fixGuideList.ContainsKey(dgdShiwakeDenpyo.ActiveCellKey) Then
                Me.fixGuide.FixGuideString = Me.fixGuideList(dgdShiwakeDenpyo.ActiveCellKey)
            ElseIf Me.fixGuideList.ContainsKey(Me.Name) Then
                Me.fixGuide.FixGuideString = Me.fixGuideList(Me.Name)
            ElseIf Me.fixGuideList.ContainsKey(Me.ParentForm.Name) Then
                Me.fixGuide.FixGuideString = Me.fixGuideList(Me.ParentForm.Name)
            End If
        End If
    End Sub

    ''' <summary>ドロップダウンリストの表示処理</summary>
    ''' <remarks></remarks>
    Private Sub DropdownShow(ByVal maxLength As Integer)
        ' The active cell's rectangle is in grid client coordinates; an empty rectangle means
        ' there is no cell area to anchor to, and the method returns without showing the list.
        Dim p As Rectangle = dgdShiwakeDenpyo.PositionToRectangle(dgdShiwakeDenpyo.ActivePosition)

        Dim pTopLeft As Point
        Dim xX As Integer
        Dim yY As Integer
        Dim rect As Rectangle

        If p.IsEmpty Then
            Return
        End If

        Dim listHeight As Integer

        pTopLeft = dgdShiwakeDenpyo.PointToScreen(New Point(0, 0))

        ' Adding the grid's screen origin turns the cell position into screen coordinates;
        ' subtracting 1 from the cell bottom makes the list overlap the cell's bottom border.
        xX = pTopLeft.X + p.Left
        yY = pTopLeft.Y + p.Bottom - 1
        rect = Screen.FromControl(Me).WorkingArea

        Using g As Graphics = DropDownListbox.CreateGraphics()
            ' The width is the measured size of maxLength + 1 "X" characters in the list font. The
            ' layout width of 100 passed to MeasureString limits how wide the measured text can
            ' come out.
            DropDownListFrom.Width = CInt(g.MeasureString(New String("X"c, maxLength + 1), DropDownListbox.Font, 100).Width)
        End Using

        DropDownListFrom.Height = DropDownListbox.ItemHeight * (DropDownListbox.Items.Count + 1)
        DropDownListFrom.Height = DropDownListbox.Height
        listHeight = DropDownListbox.Height

        ' If the list would run past the bottom of the screen's working area, it is placed above
        ' the cell instead. For example, a cell top at 700 and a list height of 150 give 550.
        If yY + listHeight > rect.Bottom Then
            yY = pTopLeft.Y + p.Top - listHeight
        End If

        DropDownListFrom.Visible = True
        DropDownListFrom.Location = New Point(xX, yY)

        Using g As Graphics = DropDownListbox.CreateGraphics()
            DropDownListFrom.Width = CInt(g.MeasureString(New String("X"c, maxLength + 1), DropDownListbox.Font, 100).Width)
        End Using

        ' The parent form is activated again after the popup form is shown, so the form keeps the
        ' active state.
        Me.ParentForm.Activate()
    End Sub

    ''' <summary>ドロップダウンリストでアクティブセルの入力値を選択する</summary>
    ''' <param name="val"></param>
    ''' <remarks></remarks>
    Private Sub DropDownListboxSelect(ByVal val As String)
        For Each o As Object In DropDownListbox.Items
            ' The first item, in list order, whose text starts with val is selected. StartsWith
            ' here is case-sensitive and culture-sensitive.
            If o.ToString().StartsWith(val) Then
                DropDownListbox.SelectedItem = o
                Exit Sub
            End If
        Next

        '入力値で始まる項目がない場合
        DropDownListbox.SelectedItem = Nothing
    End Sub

    ''' <summary>アクティブセルの入力値を全選択する</summary>
    ''' <remarks></remarks>
    Private Sub SetActiveCellAllSelect()
        ' The exact editor type is compared, so subclasses of TextEditor or NumberEditor and all
        ' other editors get no selection change.
        Dim editorType As Type = dgdShiwakeDenpyo.ActiveCell.Editor.GetType()

        If editorType Is GetType(TextEditor) Then
            DirectCast(dgdShiwakeDenpyo.ActiveCell.Editor, TextEditor).SelectAll()
        ElseIf editorType Is GetType(NumberEditor) Then
            DirectCast(dgdShiwakeDenpyo.ActiveCell.Editor, NumberEditor).SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' 各種ガイドを閉じる
    ''' </summary>
    ''' <remarks>
    '''　各種ガイドがなんらかの理由で表示されたままになっている場合がある。
    '''　それを防ぐために各メソッドの主動作の前に直前の情報をクリアする処理を呼び出す。
    ''' </remarks>
    Public Sub AllGuideClode()

        ' Closing the subject, candidate, auxiliary or department guide also sets IME to Disable
        ' on the active cell; the tax-class and special-case guides are closed without touching
        ' the IME.
        If Me.guiKamokuGuide.IsShowGuide Then
            Me.guiKamokuGuide.DeleteGuide()

            If Not dgdShiwakeDenpyo.ActiveCell Is Nothing Then
                dgdShiwakeDenpyo.ActiveCell.ImeMode = ImeMode.Disable
            End If

        End If

        If Me.guiKamokuCandidatesGuide.IsShowGuide Then
            Me.guiKamokuCandidatesGuide.DeleteGuide()
            If Not dgdShiwakeDenpyo.ActiveCell Is Nothing Then
                dgdShiwakeDenpyo.ActiveCell.ImeMode = ImeMode.Disable
            End If

        End If

        If Me.guiHojoGuide.IsShowGuide Then
            Me.guiHojoGuide.DeleteGuide()
            If Not dgdShiwakeDenpyo.ActiveCell Is Nothing Then
                dgdShiwakeDenpyo.ActiveCell.ImeMode = ImeMode.Disable
            End If
        End If

        If Me.guiBumonGuide.IsShowGuide Then
            Me.guiBumonGuide.DeleteGuide()
            If Not dgdShiwakeDenpyo.ActiveCell Is Nothing Then
                dgdShiwakeDenpyo.ActiveCell.ImeMode = ImeMode.Disable
            End If
        End If

        If Me.guiKazeiKbnGuide.IsShowGuide Then
            Me.guiKazeiKbnGuide.DeleteGuide()
        End If

        If Me.guiTokureiGuide.IsShowGuide Then
            Me.guiTokureiGuide.DeleteGuide()
        End If

        ' SetFunction is called with an empty key only after every open guide has been closed.
        SetFunction("")
    End Sub

    ''' <summary>画面初期表示時の科目イメージモード取得処理</summary>
    ''' <returns></returns>
    ''' <remarks>
    ''' 　画面初期表示時の科目はKatakanaHalf固定の挙動でいいのか否か
    ''' 　イメージモードの検討がついていないので変数化に留める
    ''' </remarks>
    Private Function GetKamokuIMEMode() As ImeMode
        ' The input setting flag chooses half-width katakana when it is set and turns IME off when
        ' it is not.
        If FwkInputSetting.Instance.KamokuInitIMEMode Then
            Return ImeMode.KatakanaHalf
        Else
            Return ImeMode.Off
        End If
    End Function

    '付箋イメージをセット
    Public Sub SetFusenImage(ByVal colorType As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.ClipNoteColorType, ByVal rowIndex As Integer)
        With Me.dgdShiwakeDenpyo(rowIndex, "FusenImage")
            ' Colours map to image indexes Blue 0, Green 1, Orange 2 and Red 3, so
            ' ClipNoteImageList must hold at least four images; None and any other value clear the
            ' cell.
            Select Case colorType
                Case Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.ClipNoteColorType.None
                    .Value = Nothing

                Case Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.ClipNoteColorType.Blue
                    .Value = ClipNoteImageList.Images(0)

                Case Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.ClipNoteColorType.Green
                    .Value = ClipNoteImageList.Images(1)

                Case Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.ClipNoteColorType.Orange
                    .Value = ClipNoteImageList.Images(2)

                Case Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.ClipNoteColorType.Red
                    .Value = ClipNoteImageList.Images(3)

                Case Else
                    .Value = Nothing

            End Select
        End With
    End Sub

    ''' <summary>
    ''' ファンクション無効
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub RmoveFunctionEvent()

        ' The F2, F3, F4 and Shift+F5 handlers are detached only when a function control exists;
        ' without one there is nothing to detach.
        If m_FunctionControl IsNot Nothing Then
            RemoveHandler m_FunctionControl.F2KeyDown, AddressOf Me.F2_KeyDown
            RemoveHandler m_FunctionControl.F3KeyDown, AddressOf Me.F3_KeyDown
            RemoveHandler m_FunctionControl.F4KeyDown, AddressOf Me.F4_KeyDown
            RemoveHandler m_FunctionControl.SF5KeyDown, AddressOf Me.SF5_KeyDown
        End If
    End Sub

    ''' <summary>
    ''' 計算機表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowCalculator()
        Dim p As Rectangle = dgdShiwakeDenpyo.PositionToRectangle(dgdShiwakeDenpyo.ActivePosition)

        Dim pTopLeft As Point = dgdShiwakeDenpyo.PointToScreen(New Point(0, 0))

        ' The active position is saved so the calculator is tied to the cell it opened from, and
        ' the Enter count starts again at 0 each time it opens.
        calculatorControl = dgdShiwakeDenpyo.ActivePosition
        calculatorEnterCount = 0
        calculatorFrom.Visible = True
        ' The calculator opens directly under the active cell, like the dropdown, but is never
        ' flipped above the cell near the screen bottom.
        calculatorFrom.Location = New Point(pTopLeft.X + p.Left, pTopLeft.Y + p.Bottom - 1)
        calculatorFrom.BringToFront()
        objCalculator.Focus()
        ' The calculator receives focus before its text is set to the cell value, which
        ' NullReplace.NDec converts to a decimal.
        objCalculator.Text = NullReplace.NDec(dgdShiwakeDenpyo.ActiveCell.Value).ToString()
    End Sub

    ''' <summary>
    ''' 計算機閉じる
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CloseCalculator()
        calculatorFrom.Visible = False
        ' After hiding the calculator, focus goes to the parent form rather than back to the grid
        ' cell.
        Me.ParentForm.Focus()
    End Sub

    ''' <summary>指定行への仕訳展開処理</summary>
    ''' <param name="mRowIndex">現在の行インデックス</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CallZeigakuShiwakeBunri(ByVal mRowIndex As Integer, Optional ByVal row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow = Nothing, Optional ByVal isStopSeikyuUpdate As Boolean = False, Optional ByVal kariSeikyu As ZaiFwSeikyuKbnData = Nothing, Optional ByVal kashiSeikyu As ZaiFwSeikyuKbnData = Nothing) As ZaiFw2ZeigakuShiwakeBunriOutputData

        ' When no row is passed, the data row is fetched by index, so mRowIndex must refer to an
        ' existing row.
        If row Is Nothing Then
            row = GetDataRow(mRowIndex)
        End If

        '請求区分情報を得る
        If Not isStopSeikyuUpdate Then
            ' Billing-class data is refreshed for the row's slip date; when that date is null or
            ' Date.MinValue, yokkiToDate is used instead.
            UpdateSeikyuKbnData(If(Not row.IsDenpyoDateNull() AndAlso Not row.DenpyoDate.Equals(Date.MinValue), row.DenpyoDate, yokkiToDate))

            isStopSeikyuUpdate = True
        End If

        If kariSeikyu Is Nothing Then
            Dim kari As ZaiFwSeikyuKbnData = Nothing
            ' A billing-class code that is not in seikyuKbnList gives a new, empty
            ' ZaiFwSeikyuKbnData, so the ControlKbn checks below never see Nothing.
            kariSeikyu = If(seikyuKbnList.TryGetValue(row.KariSeikyuKbn, kari), kari, New ZaiFwSeikyuKbnData)
        End If

        If kashiSeikyu Is Nothing Then
            Dim kashi As ZaiFwSeikyuKbnData = Nothing
            kashiSeikyu = If(seikyuKbnList.TryGetValue(row.KashiSeikyuKbn, kashi), kashi, New ZaiFwSeikyuKbnData)
        End If

        Dim controlKbn As Boolean = False

        ' The control flag is True when either the debit or the credit billing class has
        ' ControlKbn "2".
        If kariSeikyu.ControlKbn = "2" _
        OrElse kashiSeikyu.ControlKbn = "2" Then
            controlKbn = True
        End If

        '仕訳展開呼び出し
        Return CallZeigakuShiwakeBunri(controlKbn, row, False)

    End Function

End Class
