' Handles editing of the shared import mapping grid: it writes a chosen sub-account, department or
' tax category into the bound view row and the matching grid cells, and moves a row up or down by
' swapping its preference order with the next visible row. It also loads the code lists, builds
' combo editors on a cloned template, indexes cell keys by position, restores hidden rows and
' reads the dropdown filter state. Grid updates are done with redraw off and then restored, and
' any real change ends with SetMRowValue re-rendering the affected rows. The overridable
' row-building, validation and save members are empty here, so a derived form supplies that
' behaviour.
Option Strict On


Imports System.Linq
Imports System.Reflection
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Control
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ft.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.BaseGrid
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ComboItemEditor

''' <summary>
''' データ取込共有マスタマッピング設定の基礎画面
''' </summary>
''' <remarks></remarks>
Partial Public Class frmZaiFtSharedMappingBase : Inherits frmZaiFwFormBase


#Region "定数"

    ''' <summary>コード更新区分列挙体</summary>
    Private Enum CodeUpdateKbn
        Other = 0
        Kamoku = 1
        Hojo = 2
        Bumon = 3
    End Enum

#End Region


#Region "変数"


#End Region

#Region "メソッド"

    ''' <summary>
    ''' Passing Nothing clears HojoNaibuID and both cells. Redraw is switched back on only if it was
    ''' on at entry, so a caller that already suspended redraw keeps it off.
    ''' </summary>
    Private Sub SetHojo(ByVal mRowIndex As Integer, ByVal hojoRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow)
        Dim redrawDefault As Boolean = dgdMapping.Redraw
        Try
            dgdMapping.Redraw = False
            Dim dataRow As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow
            Dim changed As Boolean = False

            dataRow = GetViewRow(mRowIndex)
            If hojoRow Is Nothing Then
                changed = True
                dataRow.SetHojoNaibuIDNull()
                dgdMapping(mRowIndex, "HojoCode").Text = String.Empty
                dgdMapping(mRowIndex, "HojoName").Text = String.Empty
            Else
                ' Same ID means no refresh: old 12 and new 12 give False, old 12 and new 15 give
                ' True.
                changed = (dataRow.HojoNaibuID <> hojoRow.HojoNaibuID)
                dataRow.HojoNaibuID = hojoRow.HojoNaibuID
                dgdMapping(mRowIndex, "HojoCode").Text = hojoRow.HojoCode
                dgdMapping(mRowIndex, "HojoName").Text = hojoRow.HyojiName
            End If

            ' A clear sets changed but is excluded here, so only a new, different selection
            ' re-renders the row.
            If changed AndAlso hojoRow IsNot Nothing Then
                SetMRowValue(mRowIndex, False)
            End If

        Finally
            If redrawDefault Then
                dgdMapping.Redraw = True
            End If
        End Try
    End Sub

    Private Sub SetBumon(ByVal mRowIndex As Integer, ByVal bumonRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow)
        Dim redrawDefault As Boolean = dgdMapping.Redraw
        Try
            dgdMapping.Redraw = False
            Dim dataRow As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow
            Dim changed As Boolean = False

            dataRow = GetViewRow(mRowIndex)
            If bumonRow Is Nothing Then
                changed = True
                dataRow.SetBumonNaibuIDNull()
                dgdMapping(mRowIndex, "BumonCode").Text = String.Empty
                dgdMapping(mRowIndex, "BumonName").Text = String.Empty

            Else

                ' The department is validated against the account whose code is in the row's
                ' KamokuCode cell (trimmed). If no account matches, neither the ID nor the cells
                ' change and changed stays False.
                Dim kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.GetKamouRow(dgdMapping.Item(mRowIndex, "KamokuCode").Text.Trim())
                If kamokuRow IsNot Nothing Then
                    Dim isNull As Boolean = False

                    ' Kinds "0" and "1" are rejected when department management is off in the
                    ' basic info or for the account, and kinds "5" and "6" are rejected when
                    ' project management is off in either place. Any other kind is accepted.
                    Select Case bumonRow.KyotsuhiBumon
                        Case "0", "1"
                            If (Me.BasicInfoRow.BumonKanriShiyoKbn = False) OrElse kamokuRow.BumonShiyoKbn = False Then
                                isNull = True
                            End If

                        Case "5", "6"
                            If (Me.BasicInfoRow.ProjectKanriShiyoKbn = False) OrElse kamokuRow.ProjectShiyoKbn = False Then
                                isNull = True
                            End If
                    End Select

                    ' A rejected department clears the ID and cells, but changed stays False, so
                    ' the row is not re-rendered.
                    If isNull = True Then
                        dataRow.SetBumonNaibuIDNull()
                        Me.dgdMapping.MRows(mRowIndex).Item("BumonCode").Text = String.Empty
                        Me.dgdMapping.MRows(mRowIndex).Item("BumonName").Text = String.Empty

                    Else
                        changed = (dataRow.BumonNaibuID <> bumonRow.BumonNaibuID)
                        dataRow.BumonNaibuID = bumonRow.BumonNaibuID
                        dgdMapping(mRowIndex, "BumonCode").Text = bumonRow.BumonCode
                        dgdMapping(mRowIndex, "BumonName").Text = bumonRow.BumonName

                    End If
                End If

            End If

            If changed AndAlso bumonRow IsNot Nothing Then
                SetMRowValue(mRowIndex, False)
            End If

        Finally
            If redrawDefault Then
                dgdMapping.Redraw = True
            End If
        End Try
    End Sub


    ''' <summary>
    ''' kazeiRow must not be Nothing, because its KazeiKbn is read directly. The value goes both to
    ''' the data row and to the KazeiKbn_Input cell.
    ''' </summary>
    Private Sub SetKazeiKbn(ByVal mRowIndex As Integer, ByVal kazeiRow As ZaiFwKazeiKbnData)
        Dim redrawDefault As Boolean = dgdMapping.Redraw
        Try
            dgdMapping.Redraw = False

            Dim dataRow As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow = GetViewRow(mRowIndex)
            Dim changed As Boolean = False
            changed = (dataRow.KazeiKbn <> kazeiRow.KazeiKbn)
            dataRow.KazeiKbn = kazeiRow.KazeiKbn
            dgdMapping(mRowIndex, "KazeiKbn_Input").Value = kazeiRow.KazeiKbn

        Finally
            ' Unlike the sub-account and department setters, this restores the saved redraw state
            ' directly.
            dgdMapping.Redraw = redrawDefault
        End Try
    End Sub

    Friend Function ConditionsCheckValue(ByVal value As String) As String
        ' Under VB string comparison, Nothing also equals String.Empty, so both "" and Nothing
        ' give "0". Whitespace such as " " is returned unchanged.
        If value = String.Empty Then Return "0"
        Return value
    End Function

    Private Sub SheetMovePosition(ByVal isNext As Boolean)
        Dim activePos As MPosition = dgdMapping.ActivePosition
        Dim step1 As Integer = If(isNext, 1, -1)
        ' Moving up stops at MRow 1, so MRow 0 is never a swap target. Moving down stops at the
        ' last MRow.
        Dim end1 As Integer = If(isNext, dgdMapping.MaxMRows - 1, 1)

        Try
            ' Focus is parked on the FocusKeyTemporary cell, which is made activatable only for
            ' this move and locked again afterwards.
            dgdMapping.KeyAction(MKeyAction.ActivateFirstColumnInCurrentRow)
            dgdMapping.Redraw = False

            Dim rowIndex As Integer = dgdMapping.ActiveMRowIndex
            dgdMapping(rowIndex, FocusKeyTemporary).CanActivate = True
            dgdMapping.ActiveCellKey = FocusKeyTemporary

            Dim target1 As Integer = -1
            ' Rows whose first template row has height 0 are hidden and are skipped. For example,
            ' with the active row 3 moving down, row 4 hidden and row 5 visible, the target is 5.
            For i1 As Integer = activePos.MRow + step1 To end1 Step step1
                If dgdMapping.MRows(i1).GetRowHeight(0) <> 0 Then
                    target1 = i1
                    Exit For
                End If
            Next

            If target1 <> -1 Then

                Dim row1 As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow = GetViewRow(activePos.MRow)
                Dim row2 As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow = GetViewRow(target1)
                ' Only the two data rows' PreferenceOrder values are exchanged. Both grid rows are
                ' then re-rendered from data, and the selection follows the moved row to the same
                ' column and sub-row in the target.
                ZaiFwUIUtil.Swap(row1.PreferenceOrder, row2.PreferenceOrder)

                SetRegistMRowIndex()

                SetMRowValue(activePos.MRow, True)
                SetMRowValue(target1, True)

                dgdMapping.ActivePosition = New MPosition(target1, activePos.Column, activePos.Row)
            Else
                ' With no visible neighbour in that direction, the original position is restored
                ' and nothing is swapped.
                dgdMapping.ActivePosition = activePos
            End If

            dgdMapping(rowIndex, FocusKeyTemporary).CanActivate = False

        Finally
            ' Redraw is forced on here whatever its state was at entry.
            dgdMapping.Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' Maps each non-empty template cell key to its column and row. When a key repeats, the first
    ''' one found (scanning column by column, then row by row) is kept.
    ''' </summary>
    Private Sub SetCellKeyAddress()
        Me.celKeyAddress.Clear()
        Dim template As Template = dgdMapping.Template
        For columnIndex As Integer = 0 To template.Cells.MaxColumns - 1
            For rowIndex As Integer = 0 To template.Cells.MaxRows - 1
                If template.Cells(columnIndex, rowIndex).Key <> String.Empty Then
                    If Not celKeyAddress.ContainsKey(template.Cells(columnIndex, rowIndex).Key) Then
                        celKeyAddress.Add(template.Cells(columnIndex, rowIndex).Key, New TPosition(columnIndex, rowIndex))
                    End If
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Restores every sub-row of the given MRow to its template height, undoing the zero heights
    ''' that hide it. disableFilterSet is held True during this and reset even if an exception
    ''' occurs.
    ''' </summary>
    Private Sub ShowHiddenRow(ByVal mRowIndex As Integer)
        Try
            Me.disableFilterSet = True
            Dim template As Template = dgdMapping.Template
            For i As Integer = 0 To template.Cells.MaxRows - 1
                dgdMapping.MRows(mRowIndex).SetRowHeight(i, template.Cells.GetRowHeight(i))
            Next
        Finally
            Me.disableFilterSet = False
        End Try
    End Sub

    Private Sub CheckFilterStatus()
        If Me._DropDownFilterObject Is Nothing Then
        Else
            ' The selected filter text comes from a non-public field read by reflection. If the
            ' object, field or value is missing, IsFilter keeps its previous value.
            Dim info As FieldInfo = Me._DropDownFilterObject.GetType().GetField("_selectedFilterItemText", BindingFlags.NonPublic Or BindingFlags.Instance)
            If info IsNot Nothing Then
                If info.GetValue(Me._DropDownFilterObject) IsNot Nothing Then
                    ' Only the "(すべて表示)" entry counts as unfiltered; any other non-null text sets
                    ' IsFilter.
                    If info.GetValue(Me._DropDownFilterObject).Equals("(すべて表示)") Then
                        IsFilter = False
                    Else
                        IsFilter = True
                    End If
                End If
            End If
        End If
    End Sub


    Private Function GetSeikyuCodeData(ByVal code As Integer) As ZaiFwSeikyuKbnData
        ' Searches only the non-hidden entries loaded by InitData, and returns Nothing when no
        ' Code matches.
        Return Me.seikyuKbnList.Values.FirstOrDefault(Function(x) x.Code = code)
    End Function

    ''' <summary>
    ''' データを初期化します。
    ''' </summary>
    ''' <remarks></remarks>
    Friend Overridable Sub InitData()

        For Each row As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow In Me.InputKbnNameData.M_ZaiKbnNameInfo.Select("", "KbnNameItemID")
            Me.inputKbnList.Add(row.KbnNameItemID, row.KbnNameItemName3)
        Next


        ' 消費税率データの取得
        Me.GetZeiritsuList()

        ' 請求区分データの取得
        Me.UpdateSeikyuKbnData()

        ' Rebuilt from scratch, keyed by SeikyuKbn and inserted in Code order, excluding entries
        ' flagged IsMasterHide.
        Me.seikyuKbnList.Clear()
        For Each item As ZaiFwSeikyuKbnData In Me.seikyuKbnData.Where(Function(x) x.IsMasterHide = False).OrderBy(Function(x) x.Code)
            Me.seikyuKbnList.Add(item.SeikyuKbn, item)
        Next

        ' レイアウトのコピー
        Dim template As Template = DirectCast(dgdMapping.Template.Clone, Template)

        ' Editors are changed on a clone and take effect only when it is assigned back to the
        ' grid. At least one TokureiName cell must exist, because the first cell's editor is
        ' filled and then shared by all such cells.
        Dim editList As New List(Of TCell)
        For i1 As Integer = 0 To template.Cells.MaxColumns - 1
            For i2 As Integer = 0 To template.Cells.MaxRows - 1
                If template.Cells(i1, i2).DataField = "TokureiName" Then
                    editList.Add(template.Cells(i1, i2))
                End If
            Next
        Next
        Dim cbTokureiName As SuperiorComboEditor = DirectCast(editList(0).Editor, SuperiorComboEditor)
        ' The leading blank item carries DBNull so the selection can be cleared. Each later item
        ' shows Renban, a colon and the name, such as "2:" plus the name, but stores only the
        ' name.
        cbTokureiName.Items.Add(New GrapeCity.Win.ElTabelle.Editors.ComboItem(0, Nothing, "", "", DBNull.Value))

        For Each row As ZaiInvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfoRow In Me.InvoiceTokureiData.M_ZaiInvoiceTokureiInfo
            cbTokureiName.Items.Add(New GrapeCity.Win.ElTabelle.Editors.ComboItem(0, Nothing, row.Renban.ToString & ":" & row.TokureiName, "", row.TokureiName))
        Next

        For Each exEditor As TCell In editList
            exEditor.Editor = cbTokureiName
        Next


        ' Built only when KamokuType is "1" and receipt element data exists. "[指定しない]" stores an
        ' empty string, and the other items follow in ReceiptYoso order.
        If Me.KamokuType = "1" AndAlso Me.FintechYosoConvertReceiptData IsNot Nothing Then
            Dim editRcList As New List(Of TCell)
            For i1 As Integer = 0 To template.Cells.MaxColumns - 1
                For i2 As Integer = 0 To template.Cells.MaxRows - 1
                    If template.Cells(i1, i2).DataField = "ReceiptYoso" Then
                        editRcList.Add(template.Cells(i1, i2))
                    End If
                Next
            Next
            Dim cbReceiptYoso As SuperiorComboEditor = DirectCast(editRcList(0).Editor, SuperiorComboEditor)
            cbReceiptYoso.Items.Add(New GrapeCity.Win.ElTabelle.Editors.ComboItem(0, Nothing, "[指定しない]", "", String.Empty))

            For Each item As ZaiFintechYosoConvertReceiptData.M_ZaiFintechYosoConvertReceiptRow In Me.FintechYosoConvertReceiptData.M_ZaiFintechYosoConvertReceipt.OrderBy(Function(x) x.ReceiptYoso)
                cbReceiptYoso.Items.Add(New GrapeCity.Win.ElTabelle.Editors.ComboItem(0, Nothing, item.ReceiptYosoName, "", item.ReceiptYoso))
            Next

            For Each exEditor As TCell In editRcList
                exEditor.Editor = cbReceiptYoso
            Next
        End If

        ' Assigning the clone applies both combo editors. The cell key index is then rebuilt
        ' against this new template.
        dgdMapping.Template = template

        dgdMapping.ColumnHeaders.HideSplitLine = DirectionMode.Both

        Me.SetCellKeyAddress()

    End Sub

    ''' <summary>
    ''' Here this and the following overridable members have empty bodies, so the functions return
    ''' Nothing or False unless a derived form overrides them.
    ''' </summary>
    Public Overridable Function GetNewMappingRow(Optional ByVal orderNumber As Integer = -1, Optional ByVal pramPayment As String = "") As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow

    End Function

    Friend Overridable Sub SetMappingView(Optional ByVal isFocus As Boolean = True)

    End Sub

    Friend Overridable Sub SetMRowValue(ByVal mRowIndex As Integer, ByVal isBackColor As Boolean, Optional ByVal isRowAdd As Boolean = False, Optional ByVal isShohizeiOnly As Boolean = False)

    End Sub

    Friend Overridable Sub SetRegistMRowIndex()

    End Sub

    Friend Overridable Sub SetRegistBackColor(ByVal mRowIndex As Integer)

    End Sub

    Friend Overridable Sub AddNewRow(Optional ByVal mRowIndex As Integer = -1)

    End Sub

    Friend Overridable Function IsEmptyRow(ByVal row As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow) As Boolean

    End Function

    Friend Overridable Function IsValid() As Boolean

    End Function

    Friend Overridable Sub DataSave()

    End Sub

#End Region


#Region "サブクラス"

    ''' <summary>
    ''' A form that ignores the system close and maximize commands, so the title-bar X and the
    ''' maximize action do nothing.
    ''' </summary>
    Friend Class FormEx : Inherits Form

        Private Const WM_SYSCOMMAND As Integer = &H112
        Private Const SC_CLOSE As Long = &HF060 ' Xボタンクリック
        Private Const SC_MAXIMIZE As Long = &HF030 ' 最大化ボタンクリック
        <System.Security.Permissions.SecurityPermission(System.Security.Permissions.SecurityAction.Demand, Flags:=System.Security.Permissions.SecurityPermissionFlag.UnmanagedCode)>
        Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
            ' The low four bits of a system command WParam are masked off before comparing. For
            ' example, &HF062 And &HFFF0 gives &HF060, which is treated as close.
            If m.Msg = WM_SYSCOMMAND _
                    AndAlso (m.WParam.ToInt64() And &HFFF0L) = SC_CLOSE Then
                Return 'Close無効

            ElseIf m.Msg = WM_SYSCOMMAND _
                    AndAlso (m.WParam.ToInt64() And &HFFF0L) = SC_MAXIMIZE Then
                Return '最大化無効

            End If
            ' Every other message, including other system commands, gets default handling.
            MyBase.WndProc(m)
        End Sub
    End Class

#End Region


End Class
