' Helper routines for a Partial form class that edits the rows of cKamokuZandakaData in one of two
' grids, shtBumonKamokuZandakaRengetsu or shtBumonKamokuZandakaTsuki, depending on whether
' optInputStyle1 is checked. cboKiKbn is filled from JigyoNendo records fetched through a gateway,
' and the SF2 and SF3 keys are switched on and off together with their captions.
' SearchAtamaDashiKamokuCode finds the first row whose KamokuCodeChar sorts at or after the typed
' code, then moves the active cell and scroll position of whichever grid is in use. The
' SetActiveCell functions walk a grid row by row or column by column to the next unlocked cell in
' a visible row. GetTsukisu and CutData convert single values using tsukisuData and DecimalUtil.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.C_ZaiBoultInfo
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Bm.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmZaiBmZandakaInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region " Definition"

    ''' <summary>
    ''' Rengetsu1 to Rengetsu3 and Tsuki1 to Tsuki3 share the values 1 to 3, so a DataPattern number
    ''' by itself does not say which group it belongs to.
    ''' </summary>
    Private Enum DataPattern
        Rengetsu1 = 1
        Rengetsu2 = 2
        Rengetsu3 = 3
        Rengetsu4 = 4
        Tsuki1 = 1
        Tsuki2 = 2
        Tsuki3 = 3

    End Enum

    ''' <summary>
    ''' Here the Tsuki members take 1 to 3 and the Rengetsu members take 4 to 6, so every
    ''' DrawPattern value is distinct.
    ''' </summary>
    Private Enum DrawPattern
        Rengetsu1 = 4
        Rengetsu2 = 5
        Rengetsu3 = 6
        Tsuki1 = 1
        Tsuki2 = 2
        Tsuki3 = 3
    End Enum

    ''' <summary>
    ''' Header and Top are both row index 0. Top serves as the first-row bound in the SetActiveCell
    ''' navigation functions, including those that work on the Rengetsu sheet.
    ''' </summary>
    Private Enum TsukiRow
        Header = 0
        Top = 0
    End Enum

    ''' <summary>
    ''' Column indices of shtBumonKamokuZandakaRengetsu; indices 3 to 12 are not named here.
    ''' Rengetsu3 (2) and Rengetsu16 (14) bound the columns that the navigation and search code
    ''' scan.
    ''' </summary>
    Private Enum RengetsuColumn
        Rengetsu1 = 0
        Rengetsu2 = 1
        Rengetsu3 = 2
        Rengetsu15 = 13
        Rengetsu16 = 14
        Rengetsu17 = 15
    End Enum

    Private Enum RengetsuRow
        Header = 0
        Top = 0
    End Enum

    ''' <summary>
    ''' Column indices of shtBumonKamokuZandakaTsuki. Tsuki3 (2) to Tsuki5 (4) is the range
    ''' SetActiveCellHorizontalTsuki walks, and the search routine scans columns 1 to Tsuki7 (6).
    ''' </summary>
    Private Enum TsukiColumn
        Tsuki1 = 0
        Tsuki2 = 1
        Tsuki3 = 2
        Tsuki4 = 3
        Tsuki5 = 4
        Tsuki6 = 5
        Tsuki7 = 6
        Tsuki8 = 7
    End Enum

#End Region

#Region "Class Field"

#End Region

#Region "Utilities"
    ''' <summary>
    ''' Adds one item to cboKiKbn for each JigyoNendo record whose KiKbn is between 1 and 3. The
    ''' item text is an era date range from FromJigyoNendo to ToJigyoNendo, and the item value is
    ''' the KiKbn itself.
    ''' </summary>
    Private Sub SetListComboBoxKikbn()

        Dim cboItem As GrapeCity.Win.Input.ComboItem
        Dim dtUtil As DateUtil
        Dim arrJigyoNendoData() As ZaiFw6JigyoNendoData
        'ťĖčŚßčŚĻīśúą
        Dim frDayJ, toDayJ As JapaneseEra
        Dim cLogic As ZaiFwTsukisuCalcLogicGW
        ' The gateway reference is dropped in Finally whether or not GetJigyoNendo succeeds; any
        ' exception still reaches the caller.
        Try
            cLogic = New ZaiFwTsukisuCalcLogicGW
            arrJigyoNendoData = cLogic.GetJigyoNendo(UserContext)
        Finally
            cLogic = Nothing
        End Try
        dtUtil = New DateUtil
        ' The array is walked from last to first, so items appear in reverse array order. For
        ' example, records with KiKbn 1, 2, 3 in that order are listed as 3, 2, 1.
        For cnt As Integer = arrJigyoNendoData.Length - 1 To 0 Step -1
            If 1 <= arrJigyoNendoData(cnt).KiKbn AndAlso arrJigyoNendoData(cnt).KiKbn <= 3 Then
                'ťĖčŚßčŚĻīśúą
                frDayJ = dtUtil.ToJapaneseEra(arrJigyoNendoData(cnt).FromJigyoNendo)
                'ÁĶāšļÜŚĻīśúą
                toDayJ = dtUtil.ToJapaneseEra(arrJigyoNendoData(cnt).ToJigyoNendo)

                cboItem = New GrapeCity.Win.Input.ComboItem()
                cboItem.Content = String.Format("{0}{1}年{2}月{3}日～{4}{5}年{6}月{7}日",
                                                frDayJ.Era, frDayJ.Year, frDayJ.Month, frDayJ.Day,
                                                toDayJ.Era, toDayJ.Year, toDayJ.Month, toDayJ.Day)
                cboItem.Value = arrJigyoNendoData(cnt).KiKbn
                cboKiKbn.Items.Add(cboItem)
            End If
        Next
        ' Index 0 is the first item added, which comes from the last qualifying element of the
        ' array.
        cboKiKbn.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' SF2„ÄĀSF3„Éú„āŅ„É≥„ĀģśúČŚäĻŤ®≠ŚģöśĒĻšŅģ
    ''' </summary>
    ''' <param name="isEnabled">
    ''' True:śúČŚäĻŤ®≠ŚģöFalse:ÁĄ°ŚäĻŤ®≠Śģö
    ''' </param>
    Private Sub SetEnabledSF2AndSF3(ByVal isEnabled As Boolean)
        uclBaseFunction.SF2Enabled = isEnabled
        uclBaseFunction.SF3Enabled = isEnabled
        ' When the keys are disabled, both captions are set to empty so the keys show no text.
        If isEnabled Then
            uclBaseFunction.SF2KeyText = "案内前進"
            uclBaseFunction.SF3KeyText = "案内後退"
        Else
            uclBaseFunction.SF2KeyText = String.Empty
            uclBaseFunction.SF3KeyText = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' Jumps to the row for the code typed into uclAtamadashiKamokuCode. Nothing happens when the
    ''' box is empty or the table has no rows, and the box is cleared as soon as a search runs.
    ''' </summary>
    Private Sub SearchAtamaDashiKamokuCode()
        Dim cKamokuCode As String
        Dim cRowIndex As Integer

        cKamokuCode = Me.uclAtamadashiKamokuCode.Text
        If (Not String.Empty.Equals(cKamokuCode)) Then
            If 0 < cKamokuZandakaData.C_ZaiBumonZandaka.Count Then
                Me.uclAtamadashiKamokuCode.Text = String.Empty

                ' The filter keeps rows whose KamokuCodeChar is at or above the typed code, sorted
                ' by KamokuCodeChar. Single quotes are doubled so the code stays a string literal
                ' inside the DataTable expression.
                Dim columnSelect() As CZaiBumonZandakaData.C_ZaiBumonZandakaRow =
                    CType(cKamokuZandakaData.C_ZaiBumonZandaka.Select(String.Format("'{0}' <= KamokuCodeChar",
                        Replace(cKamokuCode, "'", "''")), "KamokuCodeChar"),
                        CZaiBumonZandakaData.C_ZaiBumonZandakaRow())
                Dim columnCompare As CZaiBumonZandakaData.C_ZaiBumonZandakaRow

                ' Example: with codes 100, 200 and 300, typing 150 selects 200 and 300 and targets
                ' the row of 200. Typing 400 selects nothing and targets the last row (index 2).
                If columnSelect.Length = 0 Then
                    cRowIndex = cKamokuZandakaData.C_ZaiBumonZandaka.Count - 1
                Else
                    ' Select returns rows sorted by code rather than their positions, so the
                    ' table-order index is found by matching KamokuNaibuID. If no row matches,
                    ' cRowIndex keeps its default of 0.
                    For cnt As Integer = 0 To cKamokuZandakaData.C_ZaiBumonZandaka.Count - 1
                        columnCompare = cKamokuZandakaData.C_ZaiBumonZandaka.Item(cnt)
                        If columnSelect(0).KamokuNaibuID = columnCompare.KamokuNaibuID Then
                            cRowIndex = cnt
                            Exit For
                        End If
                    Next
                End If

                ' In the Rengetsu layout, firstPosition is the column scrolled to when no cell can
                ' be activated: column 2 when optInputTanni0 is checked, otherwise column 14.
                If Me.optInputStyle1.Checked Then
                    Dim firstPosition As Integer
                    Dim enablePosition As Integer = -1
                    If Me.optInputTanni0.Checked Then
                        firstPosition = RengetsuColumn.Rengetsu3
                    Else
                        firstPosition = RengetsuColumn.Rengetsu16
                    End If
                    ' Scans columns 2 to 14 for a target column. It takes the first visible
                    ' unlocked column, or the first hidden column as long as column 14 is
                    ' unlocked. Meeting a hidden column while column 14 is locked ends the scan
                    ' with -1.
                    For intI As Integer = 2 To RengetsuColumn.Rengetsu16
                        If shtBumonKamokuZandakaRengetsu.Columns(intI).Hidden Then
                            If shtBumonKamokuZandakaRengetsu.Columns(RengetsuColumn.Rengetsu16).Lock Then
                                Exit For
                            End If
                            enablePosition = intI
                            Exit For

                        End If
                        If Not shtBumonKamokuZandakaRengetsu.Columns(intI).Lock Then
                            enablePosition = intI
                            Exit For
                        End If
                    Next

                    ' With no active cell, a found column becomes active on row 0 and the grid is
                    ' not scrolled. If no column was found, the grid scrolls to the target row and
                    ' focus goes to btnBaseAffirmation instead of the sheet.
                    If shtBumonKamokuZandakaRengetsu.ActivePosition.IsEmpty Then
                        If (enablePosition = -1) Then
                            ZaiFw2GridUtility.ScrollTopLeft(shtBumonKamokuZandakaRengetsu, New Position(firstPosition, cRowIndex))
                            Me.btnBaseAffirmation.Focus()
                            Return
                        Else
                            With Me.shtBumonKamokuZandakaRengetsu
                                .ActivePosition = New Position(enablePosition, 0)
                            End With
                        End If

                    Else
                        ' With an active cell, the row moves to cRowIndex. The column stays the
                        ' same unless a target column was found, and then the target row is
                        ' scrolled to the top-left.
                        If (enablePosition = -1) Then
                            Me.shtBumonKamokuZandakaRengetsu.ActivePosition =
                                New Position(shtBumonKamokuZandakaRengetsu.ActivePosition.Column, cRowIndex)
                        Else
                            Me.shtBumonKamokuZandakaRengetsu.ActivePosition =
                                New Position(enablePosition, cRowIndex)
                        End If
                        ZaiFw2GridUtility.ScrollTopLeft(shtBumonKamokuZandakaRengetsu,
                            New Position(shtBumonKamokuZandakaRengetsu.ActivePosition.Column, cRowIndex))
                    End If

                    shtBumonKamokuZandakaRengetsu.Focus()
                Else
                    ' In display mode, the Tsuki sheet is only scrolled so the target row is at
                    ' the top; no cell is activated and focus does not change.
                    If shtBumonKamokuZandakaTsuki.ViewMode = ViewMode.Display Then
                        ZaiFw2GridUtility.ScrollTopLeft(shtBumonKamokuZandakaTsuki, New Position(0, cRowIndex))
                    Else
                        ' firstPosition is column 5 when optInputTanni0 is checked, otherwise
                        ' column 2. The scan takes the first column from 1 to 6 that is neither
                        ' hidden nor locked.
                        Dim firstPosition As Integer
                        Dim enablePosition As Integer = -1
                        If Me.optInputTanni0.Checked Then
                            firstPosition = TsukiColumn.Tsuki6
                        Else
                            firstPosition = TsukiColumn.Tsuki3
                        End If
                        For intI As Integer = 1 To TsukiColumn.Tsuki7
                            If (Not shtBumonKamokuZandakaTsuki.Columns(intI).Hidden) AndAlso
                                (Not shtBumonKamokuZandakaTsuki.Columns(intI).Lock) Then

                                enablePosition = intI
                                Exit For
                            End If
                        Next

                        ' The cell moves and the sheet gets focus only when uclKeikaTsuki holds a
                        ' value. With DBNull, the search only clears the code box.
                        If Not Me.uclKeikaTsuki.DBValue Is DBNull.Value Then
                            If shtBumonKamokuZandakaTsuki.ActivePosition.IsEmpty Then
                                If (enablePosition = -1) Then
                                    ZaiFw2GridUtility.ScrollTopLeft(shtBumonKamokuZandakaTsuki, New Position(firstPosition, cRowIndex))
                                    Me.btnBaseAffirmation.Focus()
                                    Return
                                Else
                                    With Me.shtBumonKamokuZandakaTsuki
                                        .ActivePosition = New Position(enablePosition, 0)
                                    End With
                                End If
                            Else
                                If (enablePosition = -1) Then
                                    Me.shtBumonKamokuZandakaTsuki.ActivePosition =
                                        New Position(shtBumonKamokuZandakaTsuki.ActivePosition.Column, cRowIndex)
                                Else
                                    Me.shtBumonKamokuZandakaTsuki.ActivePosition =
                                        New Position(enablePosition, cRowIndex)
                                End If
                                ZaiFw2GridUtility.ScrollTopLeft(shtBumonKamokuZandakaTsuki,
                                    New Position(shtBumonKamokuZandakaTsuki.ActivePosition.Column, cRowIndex))
                            End If
                            shtBumonKamokuZandakaTsuki.Focus()
                        End If
                    End If
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Looks up a Tsuki value among the first 12 rows of tsukisuData.C_ZaiTsukisu and returns the
    ''' matching Tsukisu. A value of 0 or below, a value at or above KessanTsuki, or a value with no
    ''' matching row is returned unchanged.
    ''' </summary>
    Private Function GetTsukisu(ByVal tsuki As Object) As Integer

        ' CType throws if the argument cannot convert to Integer, for example DBNull.
        Dim tsukisu As Integer = CType(tsuki, Integer)

        If (0 < tsukisu AndAlso tsukisu < KessanTsuki) Then
            For cntI As Integer = 0 To 11
                If Me.tsukisuData.C_ZaiTsukisu(cntI).Tsuki = tsukisu Then
                    tsukisu = Me.tsukisuData.C_ZaiTsukisu(cntI).Tsukisu
                    Exit For
                End If
            Next cntI
        End If

        Return tsukisu

    End Function

    ''' <summary>
    ''' DBNull becomes a boxed Integer 0. Any other value is converted to Decimal and passed to
    ''' DecimalUtil.CutDecimal with bounds of plus and minus 9999999999999, so the type inside the
    ''' returned Object depends on which branch ran.
    ''' </summary>
    Private Function CutData(ByVal zandakaData As Object) As Object

        If IsDBNull(zandakaData) Then
            Return 0
        End If
        Return DecimalUtil.CutDecimal(
                CType(zandakaData, Decimal),
                9999999999999D,
                -9999999999999D)

    End Function

    ''' <summary>
    ''' Moves the Rengetsu sheet's active cell to the next unlocked cell in row-major order,
    ''' skipping hidden rows and staying within columns 2 to 14. Returns False and leaves the active
    ''' cell unchanged when no such cell remains.
    ''' </summary>
    Private Function SetActiveCellHorizontal(ByVal x As Integer,
                                             ByVal y As Integer,
                                             ByVal isFoward As Boolean) As Boolean
        Dim limit As Integer
        Dim endY As Integer
        Dim increment As Integer
        Dim startX As Integer
        ' A forward scan moves right, then down to the last row, starting each later row at column
        ' 2. A backward scan moves left, then up to row 0, starting each earlier row at column 14.
        If isFoward Then
            increment = 1
            limit = RengetsuColumn.Rengetsu16
            endY = shtBumonKamokuZandakaRengetsu.MaxRows - 1
            startX = RengetsuColumn.Rengetsu3
        Else
            increment = -1
            limit = RengetsuColumn.Rengetsu3
            endY = TsukiRow.Top
            startX = RengetsuColumn.Rengetsu16
        End If
        ' Starting one column past x skips the current cell. Example: going forward from (14, 3)
        ' makes x 15, the inner loop from 15 to 14 does not run, and the search continues at (2,
        ' 4).
        x += increment
        For i As Integer = y To endY Step increment
            If Not shtBumonKamokuZandakaRengetsu.Rows(i).Hidden Then
                For j As Integer = x To limit Step increment
                    If Not shtBumonKamokuZandakaRengetsu(j, i).Lock Then
                        shtBumonKamokuZandakaRengetsu.ActivePosition = New Position(j, i)
                        Return True
                    End If
                Next
            End If
            x = startX
        Next

        Return False
    End Function

    ''' <summary>
    ''' Column-major version of SetActiveCellHorizontal. It searches down (or up) the current column
    ''' first, then moves to the next (or previous) column, within columns 2 to 14.
    ''' </summary>
    Private Function SetActiveCellVertical(ByVal x As Integer,
                                           ByVal y As Integer,
                                           ByVal isFoward As Boolean) As Boolean
        Dim limit As Integer
        Dim startY As Integer
        Dim increment As Integer
        Dim endX As Integer
        ' startY holds the row where each column's scan stops, and endX the row where each later
        ' column's scan starts. Going forward, a column stops at the last row and the next starts
        ' at 0; going backward, a column stops at 0 and the next starts at the last row.
        If isFoward Then
            increment = 1
            limit = RengetsuColumn.Rengetsu16
            startY = shtBumonKamokuZandakaRengetsu.MaxRows - 1
            endX = TsukiRow.Top
        Else
            increment = -1
            limit = RengetsuColumn.Rengetsu3
            startY = TsukiRow.Top
            endX = shtBumonKamokuZandakaRengetsu.MaxRows - 1
        End If
        ' Example: going forward from (5, last row) puts y one past the end, so column 5 gives
        ' nothing and column 6 is scanned from row 0.
        y += increment
        For i As Integer = x To limit Step increment
            For j As Integer = y To startY Step increment
                ' Here hidden rows and locked cells are checked cell by cell, while the horizontal
                ' functions skip a hidden row as a whole.
                If Not shtBumonKamokuZandakaRengetsu.Rows(j).Hidden AndAlso
                   Not shtBumonKamokuZandakaRengetsu(i, j).Lock Then
                    shtBumonKamokuZandakaRengetsu.ActivePosition = New Position(i, j)
                    Return True
                End If
            Next
            y = endX
        Next

        Return False
    End Function

    ''' <summary>
    ''' Same row-major walk as SetActiveCellHorizontal, but on shtBumonKamokuZandakaTsuki and
    ''' limited to columns 2 to 4, continuing on the next or previous row.
    ''' </summary>
    Private Function SetActiveCellHorizontalTsuki(ByVal x As Integer,
                                             ByVal y As Integer,
                                             ByVal isFoward As Boolean) As Boolean
        Dim limit As Integer
        Dim endY As Integer
        Dim increment As Integer
        Dim startX As Integer
        If isFoward Then
            increment = 1
            limit = TsukiColumn.Tsuki5
            endY = shtBumonKamokuZandakaTsuki.MaxRows - 1
            startX = TsukiColumn.Tsuki3
        Else
            increment = -1
            limit = TsukiColumn.Tsuki3
            endY = TsukiRow.Top
            startX = TsukiColumn.Tsuki5
        End If
        ' Example: going backward from (2, 1) makes x 1, so row 1 gives nothing and row 0 is
        ' scanned from column 4 down to 2. If all those cells are locked, the function returns
        ' False.
        x += increment
        For i As Integer = y To endY Step increment
            If Not shtBumonKamokuZandakaTsuki.Rows(i).Hidden Then
                For j As Integer = x To limit Step increment
                    If Not shtBumonKamokuZandakaTsuki(j, i).Lock Then
                        shtBumonKamokuZandakaTsuki.ActivePosition = New Position(j, i)
                        Return True
                    End If
                Next
            End If
            x = startX
        Next

        Return False
    End Function
#End Region

End Class
