' Prepares the bank-file mapping input form and keeps its grid and function keys in step with what
' the user is editing. InitControl checks the bank data link first and stops early if it is
' absent. Otherwise it loads every dataset in one gateway call, builds the input-type and
' billing-type lists, adds the invoice special-case choices to a clone of the grid template, and
' sets column widths by debit or credit mode. The SetFunction methods change function-key captions
' to match the active cell and whether its guide is open. The two SetKamoku overloads turn an
' entered account code into an account row, then enable or clear the sub-account and department
' cells, so InitControl must have set isBumonUsing and isProjectUsing first.
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ft.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ft.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports System.Data
Imports System.Collections.ObjectModel
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.Input
Imports System.Linq

Partial Public Class frmZaiFtMappingBankFileInput
    Inherits frmZaiFwFormBase

#Region "Struct"

#End Region

#Region "private valiable"

    '管理科目使用区分
#End Region

#Region "Methods"

#Region "Init"
    ''' <summary>
    ''' Returns False only when CheckReturnCode reports the bank link check as failing, and True
    ''' after the whole setup has run.
    ''' </summary>
    Private Function InitControl() As Boolean
        Dim guiResult As ZaiFwFintechInfoResultModel
        guiResult = (New ZaiFwFintechUILogic).GetFintechInfo(UserContext)

        '戻り値チェック（銀行データ連携無しの場合は終了）
        If ZaiFtUiUtil.CheckReturnCode(UserContext, ZaiFtUiUtil.CheckType.Bank, guiResult) Then
            ' The early return happens before any data is loaded, any list is filled or any
            ' handler is added, so the form stays unconfigured.
            Return False
        End If

        ' A single gateway call returns every dataset, and the lines below split it into fields
        ' that the other methods of the form read.
        bankFileMappingData = New ZaiFtFintechBusinessLogicGW().GetMappingBankFileData(UserContext)

        basicInfo = bankFileMappingData.BasicInfoData
        fintechInfoData = bankFileMappingData.FintechInfoData
        mappingBankFileData = bankFileMappingData.FintechMappingBankFileData
        komonsakiInfoData = bankFileMappingData.KomonsakiData
        InputKbnNameData = bankFileMappingData.InputKbnNameData
        ZeiritsuData = bankFileMappingData.ZeiritsuData
        InvoiceTokureiData = bankFileMappingData.InvoiceTokureiData
        komonsakiEarlyShohizeiData = bankFileMappingData.KomonsakiEarlyShohizeiData

        ' The view is the mapping table's DefaultView, so any sort or filter set on m_mappingView
        ' applies to that same table rather than to a copy.
        m_mappingView = DirectCast(mappingBankFileData.M_ZaiFintechMappingBankFile, DataTable).DefaultView

        dgdKamokuMapping.Controller.ClearData()

        ' An empty filter selects every row, and sorting on KbnNameItemID adds the input types to
        ' inputKbnList in ID order, keyed by ID with KbnNameItemName3 as the text.
        Dim KbnNameinputRows As DataRow() = DirectCast(InputKbnNameData.M_ZaiKbnNameInfo, DataTable).Select("", "KbnNameItemID")

        Dim inputKbnNameRow As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow
        For Each inputKbnNameRow In KbnNameinputRows
            '入力区分 List
            inputKbnList.Add(inputKbnNameRow.KbnNameItemID, inputKbnNameRow.KbnNameItemName3)
        Next
        ' seikyuKbnData must be refreshed by UpdateSeikyuKbnData before the loop below reads it.
        ' Clearing seikyuKbnList makes a repeated initialisation start from an empty list.
        GetZeiritsuList()
        UpdateSeikyuKbnData()
        seikyuKbnList.Clear()

        ' A billing type is kept when InOutShiyoKbn is set or its IsCredit matches the form's
        ' mode. For example, in credit mode a row with InOutShiyoKbn False and IsCredit False is
        ' dropped, while any row with InOutShiyoKbn True is kept in both modes.
        For Each seikyuKbnRow In seikyuKbnData.Where(Function(x) x.InOutShiyoKbn Or
                                                          x.IsCredit = IsCredit)


            seikyuKbnList.Add(seikyuKbnRow.SeikyuKbn, seikyuKbnRow)
        Next

        ' Only the first basic-info row is read, so the table must hold at least one row or this
        ' index fails.
        With basicInfo.M_ZaiBasicInfo(0)
            '管理科目使用区分
            isBumonUsing = .BumonKanriShiyoKbn
            isProjectUsing = .ProjectKanriShiyoKbn
        End With

        '入出金区分設定
        If IsCredit Then
            ' Index 1 is used for credit and 0 for debit. currentInOutKbn then stores the selected
            ' item's Value as a string.
            cboInOutKbn.SelectedIndex = 1
        Else
            cboInOutKbn.SelectedIndex = 0
        End If
        currentInOutKbn = NullReplace.NStr(cboInOutKbn.SelectedItem.Value)

        '事前にテンプレートクローンしておく
        Dim clone As Template = CType(dgdKamokuMapping.Template.Clone, Template)
        ' The editor of template cell (8, 3) is fetched from the clone and filled here, before the
        ' clone replaces the grid's template.
        Dim editorcbo As Editors.SuperiorComboEditor = CType(clone.Cells(8, 3).Editor, Editors.SuperiorComboEditor)

        '空白の選択肢を登録します
        editorcbo.Items.Add(New Editors.ComboItem(Nothing, Nothing, "", "", DBNull.Value))

        'テーブルループ
        For Each rowInvoice As ZaiInvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfoRow In InvoiceTokureiData.M_ZaiInvoiceTokureiInfo
            '一行データごとに、「区分値」を登録します
            editorcbo.Items.Add(New Editors.ComboItem(Nothing, Nothing, rowInvoice.Renban.ToString() + ":" + rowInvoice.TokureiName, "", rowInvoice.TokureiName))
        Next rowInvoice

        ' The blank item carries DBNull so the cell can be cleared. Each special-case item shows
        ' "Renban:TokureiName" (Renban 2 gives "2:" followed by the name) and stores TokureiName
        ' as its value.
        clone.Cells(8, 3).Editor = editorcbo

        ' Putting the modified clone back as the template is what makes the new combo items
        ' available in the grid.
        dgdKamokuMapping.Template = clone

        ' SetKamokuIMEMode reads and reassigns dgdKamokuMapping.Template, so it acts on the
        ' template that already holds the invoice combo.
        SetKamokuIMEMode()
        dgdKamokuMapping.DisabledBackColor = SystemColors.Control
        dgdKamokuMapping.Controller.IsFocusMoveOnEnter = False
        dgdKamokuMapping.Controller.IsMoveOnTab = False
        dgdKamokuMapping.Controller.InitCell()
        Furigana = dgdKamokuMapping.Ime

        ' In debit mode column 0 is 295 wide and columns 1 and 2 are hidden at width 0. In credit
        ' mode column 0 is hidden and columns 1 and 2 take 205 + 90 = 295, so the total width is
        ' the same in both modes.
        If Not IsCredit Then
            Me.dgdKamokuMapping.SetColumnWidth(0, 295)
            Me.dgdKamokuMapping.SetColumnWidth(1, 0)
            Me.dgdKamokuMapping.SetColumnWidth(2, 0)
        Else
            Me.dgdKamokuMapping.SetColumnWidth(0, 0)
            Me.dgdKamokuMapping.SetColumnWidth(1, 205)
            Me.dgdKamokuMapping.SetColumnWidth(2, 90)
        End If
        dgdKamokuMapping.ColumnHeaders.HideSplitLine = DirectionMode.Both

        'F4を無効にする
        dgdKamokuMapping.Shortcuts.Add(Keys.F4, New Integer() {-1})
        'Alt＋↓を無効にする
        dgdKamokuMapping.Shortcuts.Add(Keys.Down Or Keys.Alt, New Integer() {-1})
        'Alt＋↑を無効にする
        dgdKamokuMapping.Shortcuts.Add(Keys.Up Or Keys.Alt, New Integer() {-1})

        'ガイド初期化
        Me.guiKamoku.InitializeGuide()
        Me.guiHojo.InitializeGuide()
        Me.guiBumon.InitializeGuide()

        '確認ボタンのEnterキー無効
        btnBaseAffirmation.ExecuteEnterClick = False
        btnBaseAffirmation.MoveShiftEnter = True

        ' The list box fills the drop-down host, and the host is owned by this form. Both Move and
        ' SizeChanged go to Parent_Move, so the host can follow the form when it moves or is
        ' resized.
        DropDownListFrom.Controls.Add(DropDownListbox)
        DropDownListFrom.Owner = Me
        DropDownListbox.Dock = DockStyle.Fill
        AddHandler DropDownListbox.Click, AddressOf DropDownListbox_Click

        AddHandler Me.Move, AddressOf Parent_Move
        AddHandler Me.SizeChanged, AddressOf Parent_Move


        Return True
    End Function

#Region "Function "
    ''' <summary>
    ''' Functionキー初期化
    ''' </summary>
    Private Sub InitFunction()

        '画面全体
        SetFunctionSheet(False)

        ' "none" matches no Case in SetFunctionGuide, so F4, SF2 and SF3 are cleared and disabled.
        ' Because the argument is not empty, the active grid cell is not read.
        SetFunctionGuide("none")

    End Sub
    ''' <summary>
    ''' The row and detail keys F2, F3, F6, F7, F8, SF6 and SF7 are always shown or hidden together,
    ''' with caption and Enabled changed as a pair.
    ''' </summary>
    Private Sub SetFunctionSheet(isSet As Boolean)

        With uclBaseFunction

            If isSet = True Then
                'Function表示
                .F2KeyText = "上へ"
                .F2Enabled = True
                .F3KeyText = "下へ"
                .F3Enabled = True
                .F6KeyText = "行追加"
                .F6Enabled = True
                .F7KeyText = "行挿入"
                .F7Enabled = True
                .F8KeyText = "行削除"
                .F8Enabled = True
                .SF6KeyText = "明細前進"
                .SF6Enabled = True
                .SF7KeyText = "明細後退"
                .SF7Enabled = True

            Else
                'Functionを非表示
                .F2KeyText = ""
                .F2Enabled = False
                .F3KeyText = ""
                .F3Enabled = False
                .F6KeyText = ""
                .F6Enabled = False
                .F7KeyText = ""
                .F7Enabled = False
                .F8KeyText = ""
                .F8Enabled = False
                .SF6KeyText = ""
                .SF6Enabled = False
                .SF7KeyText = ""
                .SF7Enabled = False

            End If
        End With
    End Sub
    Private Sub SetFunctionGuide(Optional cellkey As String = "")
        Dim function02 As JalnorexFunctionControl
        function02 = uclBaseFunction
        ' An empty key falls back to the active cell only when a grid row is active
        ' (ActiveMRowIndex is not -1). Otherwise it stays empty and goes to Case Else.
        If cellkey = "" AndAlso (dgdKamokuMapping.ActiveMRowIndex <> -1) Then
            cellkey = dgdKamokuMapping.ActiveCellKey
        End If

        'ガイド表示、案内前進、案内後退
        Select Case cellkey
            ' These cells offer F4 for the guide but never guide forward or back. Only the SF2 and
            ' SF3 captions are blanked here, and their Enabled state is left as it was.
            Case "Key0_2", "Key2_0", "Key1_3", "Key4_3", "Key5_3", "Key7_3", "Key8_2", "Key8_3"
                'ガイドの表示・選択
                function02.F4KeyText = "ガイド" & vbCrLf & "表示"
                function02.F4Enabled = True
                '案内前進・案内後退
                function02.SF2KeyText = ""
                function02.SF3KeyText = ""
            ' Each of the next four cases is tied to one guide: Key3_0 to guiKamoku, Key3_1 to
            ' guiHojo, Key3_2 to guiBumon and Key6_3 to guiKazei. SF2 and SF3 are offered only
            ' while that guide is showing.
            Case "Key3_0"
                'ガイドの表示・選択
                function02.F4KeyText = "ガイド" & vbCrLf & "表示"
                function02.F4Enabled = True
                '案内前進
                If guiKamoku.IsShowGuide() Then
                    function02.SF2KeyText = "案内前進"
                    function02.SF2Enabled = True
                    '案内後退
                    function02.SF3KeyText = "案内後退"
                    function02.SF3Enabled = True
                Else
                    '案内前進・案内後退
                    function02.SF2KeyText = ""
                    function02.SF3KeyText = ""
                End If
            Case "Key3_1"
                'ガイドの表示・選択
                function02.F4KeyText = "ガイド" & vbCrLf & "表示"
                function02.F4Enabled = True
                '案内前進
                If guiHojo.IsShowGuide() Then
                    function02.SF2KeyText = "案内前進"
                    function02.SF2Enabled = True
                    '案内後退
                    function02.SF3KeyText = "案内後退"
                    function02.SF3Enabled = True
                Else
                    '案内前進・案内後退
                    function02.SF2KeyText = ""
                    function02.SF3KeyText = ""
                End If
            Case "Key3_2"
                'ガイドの表示・選択
                function02.F4KeyText = "ガイド" & vbCrLf & "表示"
                function02.F4Enabled = True
                '案内前進
                If guiBumon.IsShowGuide() Then
                    function02.SF2KeyText = "案内前進"
                    function02.SF2Enabled = True
                    '案内後退
                    function02.SF3KeyText = "案内後退"
                    function02.SF3Enabled = True
                Else
                    '案内前進・案内後退
                    function02.SF2KeyText = ""
                    function02.SF3KeyText = ""
                End If
            Case "Key6_3"
                'ガイドの表示・選択
                function02.F4KeyText = "ガイド" & vbCrLf & "表示"
                function02.F4Enabled = True
                '案内前進
                If guiKazei.IsShowGuide() Then
                    function02.SF2KeyText = "案内前進"
                    function02.SF2Enabled = True
                    '案内後退
                    function02.SF3KeyText = "案内後退"
                    function02.SF3Enabled = True
                Else
                    '案内前進・案内後退
                    function02.SF2KeyText = ""
                    function02.SF3KeyText = ""
                End If
            Case Else
                'ガイドの表示・選択を非表示
                function02.F4KeyText = ""
                function02.F4Enabled = False
                '案内前進・案内後退を非表示
                function02.SF2KeyText = ""
                function02.SF2Enabled = False
                function02.SF3KeyText = ""
                function02.SF3Enabled = False
        End Select

    End Sub
    ''' <summary>
    ''' F4 is always cleared and disabled here. isSet only decides whether SF2 and SF3 offer guide
    ''' forward and back.
    ''' </summary>
    Private Sub SetFunctionKamouHojo(isSet As Boolean)

        With uclBaseFunction

            If isSet = True Then
                .F4KeyText = ""
                .F4Enabled = False
                .SF2KeyText = "案内前進"
                .SF2Enabled = True
                .SF3KeyText = "案内後退"
                .SF3Enabled = True

            Else
                .F4KeyText = ""
                .F4Enabled = False
                .SF2KeyText = ""
                .SF2Enabled = False
                .SF3KeyText = ""
                .SF3Enabled = False

            End If
        End With
    End Sub
    ''' <summary>
    ''' GetIndex gives the position of the account code cell in the template. Cells is indexed as
    ''' (column, row), and the template is reassigned so the disabled IME takes effect.
    ''' </summary>
    Private Sub SetKamokuIMEMode()
        '科目コードをIME制御OFF
        Dim sheetTemplate As Template = dgdKamokuMapping.Template
        Dim cellstructure = GetIndex(CellName.KamokuCode)
        sheetTemplate.Cells(cellstructure.Column, cellstructure.Row).ImeMode = Windows.Forms.ImeMode.Disable
        dgdKamokuMapping.Template = sheetTemplate

    End Sub
    ''' <summary>科目入力時の初期IMEモードを返す(T752)</summary>
    Private Function GetKamokuIMEMode() As Windows.Forms.ImeMode
        ' Returns half-width katakana when the KamokuInitIMEMode setting is on, and Off when it is
        ' not.
        If Not FwkInputSetting.Instance.KamokuInitIMEMode Then
            Return Windows.Forms.ImeMode.Off
        End If
        Return Windows.Forms.ImeMode.KatakanaHalf
    End Function
#End Region

#Region "科目補助設定"


    ''' <summary>
    ''' 科目入力後のタスク
    ''' </summary>
    ''' <param name="mrowIndex">更新された科目行（相対座標）</param>
    ''' <remarks></remarks>
    Private Sub SetKamoku(ByVal mrowIndex As Integer)
        Dim kamokuNaibuID As Integer
        ' The cell text is turned into an integer by NInt, resolved to an internal ID by the
        ' guide, and the guide's row for that ID is passed to the overload. The overload treats a
        ' Nothing row as no account.
        kamokuNaibuID = guiKamoku.GetKamokuNaibuID(NullReplace.NInt(GetMCell(CellName.KamokuCode, mrowIndex).Text))

        SetKamoku(mrowIndex, guiKamoku.GetSelectRow(kamokuNaibuID))
    End Sub

    ''' <summary>
    ''' 科目設定後のタスク
    ''' </summary>
    ''' <param name="mrowIndex">更新された科目行（相対座標）</param>
    ''' <param name="row">ガイドで選択された科目行</param>
    ''' <remarks></remarks>
    Private Sub SetKamoku(ByVal mrowIndex As Integer, ByVal row As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)

        Dim drawSuspend As Boolean = False
        Try
            ' Redraw is suspended only if it was on, and the Finally block turns it back on only
            ' in that case. A caller that had already suspended drawing keeps it suspended.
            If dgdKamokuMapping.Redraw Then
                dgdKamokuMapping.Redraw = False
                drawSuspend = True
            End If

            GetMCell(CellName.KamokuName, mrowIndex).Text = If(row IsNot Nothing, row.HyojiName, String.Empty)

            '補助コード＆補助コードガイド制御
            If row IsNot Nothing AndAlso row.HojoShiyoKbn Then
                ' When the account uses sub-accounts, both sub-account cells are enabled and the
                ' sub-account name is looked up again from the code already in the row. Changing
                ' the account therefore refreshes the displayed name. The variable kamokuNaibuID
                ' here holds the sub-account's ID.
                GetMCell(CellName.HojoCode, mrowIndex).Enabled = True
                GetMCell(CellName.HojoName, mrowIndex).Enabled = True
                SetHojoGuide(mrowIndex)

                Dim kamokuNaibuID As Integer
                Dim hojoText As MCell = GetMCell(CellName.HojoName, mrowIndex)

                kamokuNaibuID = GetHojoNaibuID(NullReplace.NStr(GetMCell(CellName.HojoCode, mrowIndex).Text))
                GetMCell(CellName.HojoName, mrowIndex).Text = Me.guiHojo.GetHojoName(kamokuNaibuID)

            Else
                ' For no account, or an account without sub-accounts, the code and name are both
                ' emptied and locked, so a value from an earlier account cannot stay in the row.
                With GetMCell(CellName.HojoCode, mrowIndex)
                    .Text = String.Empty
                    .Enabled = False
                End With
                With GetMCell(CellName.HojoName, mrowIndex)
                    .Text = String.Empty
                    .Enabled = False
                End With
            End If

            '部門コード＆部門コードガイド制御
            If row IsNot Nothing AndAlso
                ((isBumonUsing AndAlso row.BumonShiyoKbn) OrElse (isProjectUsing AndAlso row.ProjectShiyoKbn)) Then
                ' The department cells open if department management is on and the account allows
                ' departments, or if project management is on and the account allows projects. For
                ' example, with isBumonUsing False, isProjectUsing True and ProjectShiyoKbn True,
                ' they are enabled. Unlike the sub-account cells, the department name is not
                ' looked up again here.
                GetMCell(CellName.BumonCode, mrowIndex).Enabled = True
                GetMCell(CellName.BumonName, mrowIndex).Enabled = True
                SetBumonGuide(mrowIndex)
            Else
                With GetMCell(CellName.BumonCode, mrowIndex)
                    .Text = String.Empty
                    .Enabled = False
                End With
                With GetMCell(CellName.BumonName, mrowIndex)
                    .Text = String.Empty
                    .Enabled = False
                End With

            End If

        Finally
            ' Redraw is restored even when an exception is thrown, so the grid is not left without
            ' drawing.
            If drawSuspend Then
                dgdKamokuMapping.Redraw = True
            End If
        End Try

    End Sub

#Region "部門"
#End Region
#End Region

#End Region

#End Region
End Class
