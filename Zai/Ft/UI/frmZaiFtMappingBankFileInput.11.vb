' Loads and refreshes the lookup data behind the mapping grid dgdKamokuMapping and keeps each
' row's consumption-tax display cells in step with that data. Account, tax-rate, taxation and
' billing lists are fetched once into fields, and the per-row routines and the guide drop-downs
' read from those fields. SetShohizeiData is the central per-row routine: it enables or clears the
' tax cells, rebuilds their display text from the hidden value cells, and sets the
' billing-category colour and the Tokurei cell. Most grid routines save the Redraw flag, turn it
' off, and restore it in Finally, so they can nest without leaving painting disabled.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Ft.Data
Imports Jalnorex.Ixvorio.Zai.Ft.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.Common
Imports Jalnorex.Ixvorio.Zai.Fw2.Data


Partial Public Class frmZaiFtMappingBankFileInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    '================================================================================
    '初期表示用処理
    '================================================================================
#Region "初期表示用処理"
    ''' <summary>
    '''   前回の科目を設定する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetCurrentAccount()
        ' The stored account and sub-account IDs are pushed into the picker before reading back,
        ' so the label below reflects the picker's resolved selection, not the raw IDs.
        uclAccountKamokuHojo.SetKamokuNaibuIDDBValue(currentAccountKamokuNaibuID)
        uclAccountKamokuHojo.SetHojoNaibuIDDBValue(currentAccountHojoNaibuID)
        ' Three outcomes follow. With no account row, the label is blanked. If the account uses
        ' sub-accounts and a sub-account ID other than -1 is chosen, the sub-account's name is
        ' shown. Otherwise the account's own name is shown.
        Dim kaikeiKamokuData As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = uclAccountKamokuHojo.GetSelectKamokuRow()
        '科目が未設定の時は無処理
        If kaikeiKamokuData Is Nothing Then
            lblKamokuHyojiName.Text = ""
        ElseIf kaikeiKamokuData.HojoShiyoKbn AndAlso uclAccountKamokuHojo.GetHojoNaibuID <> -1 Then
            lblKamokuHyojiName.Text = CType(uclAccountKamokuHojo.GetSelectHojoRow(), ZaiHojoKamokuData.M_ZaiHojoKamokuRow).HyojiName
        Else
            lblKamokuHyojiName.Text = kaikeiKamokuData.HyojiName
        End If
    End Sub
#End Region

    '================================================================================
    'データ取得系処理
    '================================================================================
    Private Function GetKazeiRow(kazeiKbn As Integer) As ZaiFwKazeiKbnData
        ' Returns the first guide entry whose KazeiKbn matches, or Nothing when none does, so
        ' callers must check for Nothing.
        Dim founds = From dr As ZaiFwKazeiKbnData In guiKazei.GuideData
                     Where dr.KazeiKbn = kazeiKbn

        If founds.Count = 0 Then
            Return Nothing
        Else
            Return founds(0)
        End If
    End Function
    ''' <summary>
    '''   消費税率区分を取得する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetZeiritsuList()
        ' 該当期の消費税率区分を取得する(規則で定められている全ての税率区分)
        Me.zeiritsuKbnList = (New ZaiFwShohizeiKbnLogicGW()).GetZeiritsuListUnknownTax(
            Me.UserContext, Me.ZeiritsuData, Me.BasicInfoRow.UseBeforeTermNewTax, yokkiToDate, True)
    End Sub

    ''' <summary>
    '''   請求区分マスタ情報を更新する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub UpdateSeikyuKbnData()
        ' seikyuKbnData is the source SetShohizeiData searches for a row's ControlKbn, so this
        ' must run before rows are initialised or after the date range or the two BasicInfoRow
        ' flags change.
        seikyuKbnData = seikyuKbnLogicGW.GetSeikyuKbnMaster(Me.UserContext,
                                                            UserContext.Komonsaki.FromJigyoNendo,
                                                            yokkiToDate,
                                                            BasicInfoRow.UseKeikasochiOutSide,
                                                            BasicInfoRow.UseKeikasochiKimatsu)
    End Sub

    ''' <summary>
    '''   請求区分の背景色を設定
    ''' </summary>
    ''' <param name="targerCell">設定先セル</param>
    ''' <param name="mRowIndex">行index</param>
    ''' <param name="controlKbn">制御区分</param>
    ''' <remarks></remarks>
    Private Sub SetSeikyuKbnBackColor(targerCell As GrapeCity.Win.ElTabelle.MCell,
                                      mRowIndex As Integer,
                                      controlKbn As String)
        ' Only ControlKbn "1", "2" and "3" map to a colour; any other value, including the empty
        ' default of a new ZaiFwSeikyuKbnData, leaves the cell with an empty Color.
        Dim cellColor As Color = New Color
        If controlKbn = "1" Then
            cellColor = Color.FromArgb(-256)
        ElseIf controlKbn = "2" Then
            cellColor = Color.FromArgb(-29696)
        ElseIf controlKbn = "3" Then
            cellColor = Color.FromArgb(-6632142)
        End If
        targerCell.BackColor = cellColor
    End Sub


    ''' <summary>
    ''' Omitting the index uses the grid's active row; any index outside 0..Count-1 returns Nothing,
    ''' e.g. with 3 view rows, index 3 returns Nothing.
    ''' </summary>
    Private Function GetViewRow(Optional mRowIndex As Integer = -1) As ZaiFintechMappingBankFileData.M_ZaiFintechMappingBankFileRow
        If mRowIndex = -1 Then mRowIndex = dgdKamokuMapping.ActiveMRowIndex
        If mRowIndex < 0 OrElse mRowIndex > m_mappingView.Count - 1 Then
            Return Nothing
        End If
        Return m_mappingView(mRowIndex).Row
    End Function

    ''' <summary>
    ''' 消費税率区分名称取得
    ''' </summary>
    Private Function GetZeiritsuName(zeiritsuKbn As String) As String

        ' zeiritsuKbnList must already be filled by GetZeiritsuList; a code with no match returns
        ' String.Empty, which the display cell then shows as blank.
        Dim founds = From dr As ZaiFwZeiritsuListData In zeiritsuKbnList
                     Where dr.ZeiritsuKbn = zeiritsuKbn.ToString()

        If founds.Count = 0 Then
            Return String.Empty
        Else
            Return founds(0).ZeiritsuName.Replace("0%", "%").Replace(".0%", "%")
        End If
    End Function

    ''' <summary>
    ''' Converts the number typed by the user into the stored rate category; GetZeiritsuInputNo
    ''' performs the reverse lookup, and both return String.Empty when nothing matches.
    ''' </summary>
    Private Function GetZeiritsuKbn(zeiritsuInputNo As String) As String
        '消費税率区分取得(入力NO指定)
        Dim founds = From dr As ZaiFwZeiritsuListData In zeiritsuKbnList
                     Where dr.ZeiritsuInputNo = zeiritsuInputNo.ToString()

        If founds.Count = 0 Then
            Return String.Empty
        Else
            Return founds(0).ZeiritsuKbn
        End If
    End Function

    Private Function GetZeiritsuInputNo(zeiritsuKbn As String) As String
        '入力NO取得(消費税率区分指定)
        Dim founds = From dr As ZaiFwZeiritsuListData In zeiritsuKbnList
                     Where dr.ZeiritsuKbn = zeiritsuKbn.ToString()

        If founds.Count = 0 Then
            Return String.Empty
        Else
            Return founds(0).ZeiritsuInputNo
        End If
    End Function
    Private Sub SetActiveCellAllSelect()
        ' Assumes the active cell's editor is a TextEditor; it is only meaningful while a text
        ' cell is being edited.
        Dim t As GrapeCity.Win.ElTabelle.Editors.TextEditor = dgdKamokuMapping.ActiveCell.Editor()
        t.SelectAll()
    End Sub

    '================================================================================
    '消費税操作系処理
    '================================================================================
#Region "消費税操作系処理"
    ''' <summary>
    '''   消費税関連項目の入力可/不可を設定する
    ''' </summary>
    ''' <param name="mRowIndex">Mの行Index</param>
    ''' <param name="isEnable">入力可：True</param>
    ''' <remarks></remarks>
    Private Sub SetShohizeiInputColumnEnable(mRowIndex As Integer, isEnable As Boolean)
        ' The caller's Redraw setting is kept and put back in Finally, so a caller that already
        ' turned painting off is not switched back on here.
        Dim redraw As Boolean = dgdKamokuMapping.Redraw
        Try
            dgdKamokuMapping.Redraw = False
            GetMCell(CellName.InputKbn, mRowIndex).Enabled = isEnable
            GetMCell(CellName.ZeiritsuKbn, mRowIndex).Enabled = isEnable
            GetMCell(CellName.KazeiKbn, mRowIndex).Enabled = isEnable
            GetMCell(CellName.SeikyuKbn, mRowIndex).Enabled = isEnable

            ' Only the four display cells are cleared; the matching hidden value cells such as
            ' InputKbnValue are left unchanged.
            If isEnable = False Then
                '不可にした場合、入力区分、税率区分、課税区分、請求区分は固定でクリアする
                GetMCell(CellName.InputKbn, mRowIndex).Value = String.Empty
                GetMCell(CellName.ZeiritsuKbn, mRowIndex).Value = String.Empty
                GetMCell(CellName.KazeiKbn, mRowIndex).Value = String.Empty
                GetMCell(CellName.SeikyuKbn, mRowIndex).Value = String.Empty
            End If
        Finally
            dgdKamokuMapping.Redraw = redraw
        End Try
    End Sub
    ''' <summary>
    '''   消費税区分を再描画する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub RedrawShohizeiKbn(mRowIndex As Integer)

        '入力区分
        GetMCell(CellName.InputKbn, mRowIndex).Value = If(inputKbnList.ContainsKey(NullReplace.NStr(GetMCell(CellName.InputKbnValue, mRowIndex).Text)),
                                                          inputKbnList(NullReplace.NStr(GetMCell(CellName.InputKbnValue, mRowIndex).Text)),
                                                          "")


        '消費税率区分
        GetMCell(CellName.ZeiritsuKbn, mRowIndex).Value = GetZeiritsuName(NullReplace.NStr(GetMCell(CellName.ZeiritsuKbnValue, mRowIndex).Text))
        '課税の名称
        GetMCell(CellName.KazeiKbn, mRowIndex).Value = NullReplace.NStr(GetMCell(CellName.KazeiKbnValue, mRowIndex).Text)

        '請求区分
        Dim seikyuKbn As String = GetMCell(CellName.SeikyuKbnValue, mRowIndex).Text
        ' Each display cell is rebuilt from its hidden value cell, and a code missing from its
        ' dictionary or list becomes an empty display, so stale codes never show a name.
        GetMCell(CellName.SeikyuKbn, mRowIndex).Value = If(seikyuKbnList.ContainsKey(seikyuKbn),
                                                           seikyuKbnList(seikyuKbn.ToString).MasterHyojiName,
                                                           "")

    End Sub

    ''' <summary>
    '''   セルの最大長を変更する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetCellMaxLength(maxLength As Integer, isNumericOnly As Boolean, Optional pos As GrapeCity.Win.ElTabelle.MPosition = Nothing, Optional isAllSelect As Boolean = True)

        ' Passing no position targets the active cell; only TextEditor cells are changed, and any
        ' other editor type is ignored.
        Dim targetCell = If(pos = Nothing, dgdKamokuMapping.ActiveCell, dgdKamokuMapping(pos))

        If TypeOf targetCell.Editor Is GrapeCity.Win.ElTabelle.Editors.TextEditor Then
            Dim textEditor = DirectCast(targetCell.Editor, GrapeCity.Win.ElTabelle.Editors.TextEditor)
            ' Returning early when the length is unchanged avoids re-entering edit mode and
            ' disturbing the caret on every call.
            If textEditor.MaxLength = maxLength Then
                Exit Sub
            End If

            ' The selection and caret are captured before the editor is reassigned, because the
            ' edit action below resets them.
            Dim selectStart = textEditor.SelectionStart
            Dim selectLen = textEditor.SelectionLength
            Dim cursorPos = textEditor.CursorPosition

            textEditor.MaxLength = maxLength
            ' Numeric-only cells get the format "9", and other cells get an empty format.
            textEditor.Format = If(isNumericOnly, "9", "")
            targetCell.Editor = textEditor

            'エディタをセット(Editorの値が書き変わらない時があるので)
            If pos = Nothing OrElse dgdKamokuMapping.ActivePosition.Equals(pos) Then
                Dim redraw As Boolean = dgdKamokuMapping.Redraw
                ' Re-entering edit mode makes the reassigned editor take effect, but only when the
                ' target is the active cell; a non-active cell just keeps the new settings for its
                ' next edit.
                dgdKamokuMapping.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.EditFirstChar)
                dgdKamokuMapping.Redraw = redraw
            End If

            ' With isAllSelect True, the selection is left as the edit action set it; with False,
            ' the saved selection and caret are restored.
            If isAllSelect = False Then
                textEditor.SelectionStart = selectStart
                textEditor.SelectionLength = selectLen
                textEditor.CursorPosition = cursorPos
            End If


        End If
    End Sub

    Private Sub GuideControl()

        ' Guides respond only while the grid has focus; key presses elsewhere do nothing here.
        If ActiveControl IsNot Me.dgdKamokuMapping Then Exit Sub

        ' コンボボックスの場合
        If TypeOf dgdKamokuMapping.ActiveCell.Editor Is GrapeCity.Win.ElTabelle.Editors.SuperiorComboEditor Then
            Dim sec As GrapeCity.Win.ElTabelle.Editors.SuperiorComboEditor = dgdKamokuMapping.ActiveCell.Editor
            ' For combo cells, the same key toggles the list: it closes the list if it is open and
            ' opens it if it is closed.
            If sec.DropDown = True Then
                sec.CloseDropDownList()
            Else
                sec.ShowDropDownList()
            End If
        Else
            ' Select Case True evaluates the cases in order and stops at the first one that is
            ' True, so a DispGuide call that returns True prevents the later guides and the key
            ' checks from running.
            Select Case True

                Case DispGuide(guiKamoku, CellName.KamokuCode, False)        '科目コード変更時にガイドを表示
                Case DispGuide(guiHojo, CellName.HojoCode, False)            '補助科目コード変更時にガイドを表示
                Case DispGuide(guiBumon, CellName.BumonCode, False)           '部門コード変更時にガイドを表示
                Case DispGuide(guiKazei, CellName.KazeiKbn, False)           '課税区分コード変更時にガイドを表示
                Case dgdKamokuMapping.ActiveCellKey = "Key4_3"        '入力区分コード変更時にガイドを表示
                    ' The shared DropDownListFrom acts as a toggle: a second press hides it and
                    ' exits without rebuilding the list.
                    If DropDownListFrom.Visible Then
                        DropDownListFrom.Visible = False
                        Exit Sub
                    Else
                        DropDownListbox.Items.Clear()
                        Dim selectValue As String = String.Empty
                        For Each inputKbn In inputKbnList

                            ' Items are shown as "key:name", and the item whose key equals the
                            ' cell text is preselected after the form is shown.
                            Dim ListValue As String = String.Format("{0}:{1}", inputKbn.Key, inputKbn.Value)
                            DropDownListbox.Items.Add(ListValue)
                            If inputKbn.Key = dgdKamokuMapping.ActiveCell.Text Then selectValue = ListValue
                        Next
                        DropdownShow(DataNo.No6)
                        If selectValue <> String.Empty Then DropDownListbox.SelectedItem = (selectValue)
                    End If

                Case dgdKamokuMapping.ActiveCellKey = "Key5_3"       '消費税率区分コード変更時にガイドを表示
                    If DropDownListFrom.Visible Then
                        DropDownListFrom.Visible = False
                        Exit Sub
                    Else
                        DropDownListbox.Items.Clear()
                        '消費税率区分取得(入力NO指定)
                        Dim selectValue As String = String.Empty
                        For Each zeiritsu In zeiritsuKbnList
                            ' Only rates flagged DisplayKbn are offered, plus the rate already in
                            ' the cell, so a hidden rate that is already entered stays visible and
                            ' selectable.
                            If zeiritsu.DisplayKbn OrElse zeiritsu.ZeiritsuInputNo = dgdKamokuMapping.ActiveCell.Text Then
                                Dim ListValue As String = String.Format("{0}:{1}", zeiritsu.ZeiritsuInputNo, zeiritsu.ZeiritsuName.Replace("0%", "%").Replace(".0%", "%"))
                                DropDownListbox.Items.Add(ListValue)
                                If zeiritsu.ZeiritsuInputNo = dgdKamokuMapping.ActiveCell.Text Then selectValue = ListValue
                            End If
                        Next
                        DropdownShow(DataNo.No7)
                        If selectValue <> String.Empty Then DropDownListbox.SelectedItem = (selectValue)
                    End If
                Case dgdKamokuMapping.ActiveCellKey = "Key7_3"
                    If DropDownListFrom.Visible Then
                        DropDownListFrom.Visible = False
                        Exit Sub
                    Else
                        DropDownListbox.Items.Clear()
                        '請求区分取得(入力NO指定)
                        Dim selectValue As String = String.Empty
                        For Each seikyu In seikyuKbnList
                            ' The {0,-2} format left-aligns the code in two characters, e.g. code
                            ' 5 becomes "5 :name", which keeps one- and two-digit codes lined up.
                            Dim ListValue As String = String.Format("{0,-2}:{1}", seikyu.Value.Code, seikyu.Value.MasterHyojiName)
                            DropDownListbox.Items.Add(ListValue)
                            If seikyu.Value.Code.ToString = dgdKamokuMapping.ActiveCell.Text Then selectValue = ListValue
                        Next
                        DropdownShow(DataNo.No8)
                        If selectValue <> String.Empty Then DropDownListbox.SelectedItem = selectValue
                    End If

            End Select
        End If
    End Sub

    ''' <summary>
    '''   消費税項目の初期化を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetShohizeiData(mRowIndex As Integer, Optional isRowAdd As Boolean = False)
        Dim redraw As Boolean = dgdKamokuMapping.Redraw
        Try
            dgdKamokuMapping.Redraw = False
            ' The edit action runs only for a newly added row that is also active; other rows skip
            ' it.
            If isRowAdd AndAlso dgdKamokuMapping.ActiveMRowIndex = mRowIndex Then
                'アクティブになった場合再表示(消費税等直接入力がアクティブの場合は使用不可の為)
                dgdKamokuMapping.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.EditFirstChar)
            End If

            If IsShohizeiEnable Then
                '消費税に関連する項目の入力可/不可を変更
                SetShohizeiInputColumnEnable(mRowIndex, True)
                '消費税区分を再描画(CheckBox変更イベントも発生する)
                RedrawShohizeiKbn(mRowIndex)
            Else
                SetShohizeiInputColumnEnable(mRowIndex, False)
            End If

            ' The row's billing category is found by matching the hidden SeikyuKbnValue text
            ' against seikyuKbnData.
            Dim selectedSeikyuKbn = (From dr As ZaiFwSeikyuKbnData In seikyuKbnData
                             Where dr.SeikyuKbn = GetMCell(CellName.SeikyuKbnValue, mRowIndex).Text).FirstOrDefault
            ' Substituting a new empty object when there is no match keeps the ControlKbn reads
            ' below from hitting Nothing.
            selectedSeikyuKbn = If(selectedSeikyuKbn IsNot Nothing, selectedSeikyuKbn, New ZaiFwSeikyuKbnData)
            'コードで色を取得して格納
            SetSeikyuKbnBackColor(GetMCell(CellName.SeikyuKbn, mRowIndex), mRowIndex, selectedSeikyuKbn.ControlKbn)

            ' The Tokurei cell is editable only when tax input is enabled and the billing
            ' category's ControlKbn is "1"; the Return still runs Finally, so Redraw is restored.
            If IsShohizeiEnable AndAlso selectedSeikyuKbn.ControlKbn = "1" Then
                GetMCell(CellName.Tokurei, mRowIndex).Enabled = True
                ' The cell value becomes the index that FindString returns when it searches the
                ' combo's Text member for the saved TokureiNameValue name.
                Dim tokureiEditor = DirectCast(GetMCell(CellName.Tokurei, mRowIndex).Editor, GrapeCity.Win.ElTabelle.Editors.SuperiorComboEditor)
                '選択（名称）
                GetMCell(CellName.Tokurei, mRowIndex).Value = tokureiEditor.FindString(GetMCell(CellName.TokureiNameValue, mRowIndex).Text,
                                                                       GrapeCity.Win.ElTabelle.Editors.TargetMember.Text)
                Return
            End If
            ' In every other case Tokurei is disabled and emptied, so a row that leaves ControlKbn
            ' "1" drops its previous choice.
            GetMCell(CellName.Tokurei, mRowIndex).Enabled = False
            GetMCell(CellName.Tokurei, mRowIndex).Value = String.Empty
        Finally
            dgdKamokuMapping.Redraw = redraw
        End Try
    End Sub


    Private Sub ResetShohizei(Optional mRowIndex As Integer = -1)
        Dim redraw As Boolean = dgdKamokuMapping.Redraw
        Try
            dgdKamokuMapping.Redraw = False
            ' With -1, only the last row is initialised; with an index, every row from the last
            ' down to that index is initialised, e.g. MaxMRows 5 and index 2 process rows 4, 3 and
            ' 2.
            If mRowIndex = -1 Then
                SetShohizeiData(dgdKamokuMapping.MaxMRows - 1, True)
            Else
                For rowIndex As Integer = dgdKamokuMapping.MaxMRows - 1 To mRowIndex Step -1
                    'キー入力により行追加の処理が走るため一度アクティブに移動する処理を実行
                    SetShohizeiData(rowIndex, True)
                Next
            End If
        Finally
            dgdKamokuMapping.Redraw = redraw
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' A form that ignores system-menu close and maximize commands, so the title-bar buttons and
    ''' the equivalent menu items have no effect.
    ''' </summary>
    Friend Class FormEx
        Inherits System.Windows.Forms.Form

        Private Const WM_SYSCOMMAND As Integer = &H112
        Private Const SC_CLOSE As Long = &HF060, SC_MAXIMIZE As Long = &HF030


        <Security.Permissions.SecurityPermission(Security.Permissions.SecurityAction.Demand, Flags:=Security.Permissions.SecurityPermissionFlag.UnmanagedCode)>
        Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
            If m.Msg = WM_SYSCOMMAND Then
                ' The low four bits of WParam are masked off before comparing, as WM_SYSCOMMAND
                ' requires, and a matching command returns without calling the base handler.
                If (m.WParam.ToInt64() And &HFFF0) = SC_CLOSE Then Return
                If (m.WParam.ToInt64() And &HFFF0) = SC_MAXIMIZE Then Return
            End If
            ' Every other message, including other system commands, goes to the normal Form
            ' handling.
            MyBase.WndProc(m)
        End Sub

    End Class

    ''' <summary>
    ''' MRowのCell位置を一意に示すクラス
    ''' </summary>
    ''' <remarks></remarks>
    Private Class CellPosition
#Region "前から伝達するPropertyを定義(初期値-1)"
        ''' <summary>
        ''' The -1 initial values are always replaced by the constructor arguments, because the only
        ''' constructor takes both a column and a row.
        ''' </summary>
        Public Property Column As Integer = -1
        Public Property Row As Integer = -1
#End Region
        Sub New(column As Integer, row As Integer)
            Me.Column = column
            Me.Row = row
        End Sub

    End Class

End Class
