' Keeps one row of the dgdShiwakeDenpyo grid consistent when a kamoku, hojo, bumon or kazei value
' is chosen on the Kari or Kashi side. Values are written into the backing data row from
' GetDataRow, and the dependent grid cells are enabled or disabled to match. Every setter turns
' off grid Redraw only if it was on and turns it back on in Finally, so calls nested inside an
' outer suspension leave drawing off. SetKamoku, SetHojo and SetBumon first compare the old and
' new IDs. On a change they may call SetShohizeiKbn, and when that reports True they push the row
' back into the grid with SetMRowValue. SetFunction relabels the function keys for the active cell
' and mode, and SetNoInputColor recolours cells through SetValueColor.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data.Attribute
Imports GrapeCity.Win.MultiRow
Imports GrapeCity.Win.Input.Constraints
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.Interop.GcGridReplacement

Partial Public Class ZaiFw2ShiwakeListInputControl
    Inherits ZaiFwUserControlBase

#Region "フィールド"

#End Region

#Region "プロパティ"

#End Region

#Region "メソッド"

    ''' <summary>
    ''' Applies kamokuRow, or Nothing to clear, to one side of the row at mRowIndex, then re-derives
    ''' that side's hojo and bumon values and cell enablement. It returns a cell key only when
    ''' kamokuRow is non-Nothing and its KamokuNaibuID differs from the stored one. Even then the
    ''' key is empty unless isForward is set. Example: on the Kari side with HojoCode disabled and
    ''' BumonCode enabled, the result is "KariBumonCode".
    ''' </summary>
    Private Function SetKamoku(ByVal kariKashiKbn As KariKashiKbn, ByVal mRowIndex As Integer, ByVal kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow) As String

        ' Records the Redraw state on entry so Finally re-enables drawing only when this method
        ' was the one that turned it off.
        Dim baseRedraw As Boolean = dgdShiwakeDenpyo.Redraw

        Try
            If baseRedraw Then
                dgdShiwakeDenpyo.Redraw = False
            End If

            Dim ret As String = String.Empty

            Dim isHojoUpdate As Boolean = False
            Dim hojoCode As String = String.Empty
            Dim tmpKariKashiKbn As String

            ' Everything below changes this data row rather than the cells, except the Enabled
            ' flags and the cell text read for the bumon lookup.
            Dim dataRow As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow = Me.GetDataRow(mRowIndex)

            If kariKashiKbn = KariKashiKbn.Kari Then

                ' A Nothing kamoku resets the side: ID 0, empty code and name, every use flag
                ' False, and the bumon ID set to null rather than 0.
                If kamokuRow Is Nothing Then

                    isHojoUpdate = True

                    dataRow.KariKamokuNaibuID = 0
                    dataRow.KariKamokuCode = String.Empty
                    dataRow.KariKamokuName = String.Empty
                    dataRow.KariHojoShiyoKbn = False
                    dataRow.KariSpaceHojoShiyoKbn = False
                    dataRow.KariBumonShiyoKbn = False
                    dataRow.KariProjectShiyoKbn = False

                    dataRow.SetKariBumonNaibuIDNull()
                    dataRow.KariBumonCode = String.Empty

                Else

                    ' The old ID is compared before it is overwritten, so choosing the same kamoku
                    ' again leaves isHojoUpdate False and skips both the tax update and the
                    ' returned cell key.
                    isHojoUpdate = dataRow.KariKamokuNaibuID <> kamokuRow.KamokuNaibuID

                    dataRow.KariKamokuNaibuID = kamokuRow.KamokuNaibuID
                    dataRow.KariKamokuCode = kamokuRow.KamokuCode.ToString
                    dataRow.KariKamokuName = kamokuRow.HyojiName
                    dataRow.KariHojoShiyoKbn = kamokuRow.HojoShiyoKbn
                    dataRow.KariSpaceHojoShiyoKbn = kamokuRow.SpaceHojoShiyoKbn
                    dataRow.KariBumonShiyoKbn = kamokuRow.BumonShiyoKbn
                    dataRow.KariProjectShiyoKbn = kamokuRow.ProjectShiyoKbn

                    ' The current hojo code is kept so it can be looked up again under the new
                    ' kamoku; if GetHojoRow finds nothing, the hojo fields for this side are
                    ' emptied below.
                    hojoCode = dataRow.KariHojoCode

                    ' Bumon survives only if bumon management (BumonKanriShiyoKbn and the kamoku's
                    ' BumonShiyoKbn) or project management (ProjectKanriShiyoKbn and
                    ' ProjectShiyoKbn) applies. Example: with the bumon pair True/False and the
                    ' project pair True/True, the bumon is kept.
                    If Not BumonKanriShiyoKbn OrElse Not kamokuRow.BumonShiyoKbn Then
                        If Not ProjectKanriShiyoKbn OrElse Not kamokuRow.ProjectShiyoKbn Then
                            dataRow.SetKariBumonNaibuIDNull()
                            dataRow.KariBumonCode = String.Empty
                        End If
                    End If

                End If

            Else
                ' The Kashi branch mirrors the Kari branch field for field, using the Kashi
                ' columns.
                If kamokuRow Is Nothing Then

                    isHojoUpdate = True

                    dataRow.KashiKamokuNaibuID = 0
                    dataRow.KashiKamokuCode = String.Empty
                    dataRow.KashiKamokuName = String.Empty
                    dataRow.KashiHojoShiyoKbn = False
                    dataRow.KashiSpaceHojoShiyoKbn = False
                    dataRow.KashiBumonShiyoKbn = False
                    dataRow.KashiProjectShiyoKbn = False

                    dataRow.SetKashiBumonNaibuIDNull()
                    dataRow.KashiBumonCode = String.Empty

                Else

                    isHojoUpdate = dataRow.KashiKamokuNaibuID <> kamokuRow.KamokuNaibuID

                    dataRow.KashiKamokuNaibuID = kamokuRow.KamokuNaibuID
                    dataRow.KashiKamokuCode = kamokuRow.KamokuCode.ToString
                    dataRow.KashiKamokuName = kamokuRow.HyojiName
                    dataRow.KashiHojoShiyoKbn = kamokuRow.HojoShiyoKbn
                    dataRow.KashiSpaceHojoShiyoKbn = kamokuRow.SpaceHojoShiyoKbn
                    dataRow.KashiBumonShiyoKbn = kamokuRow.BumonShiyoKbn
                    dataRow.KashiProjectShiyoKbn = kamokuRow.ProjectShiyoKbn

                    hojoCode = dataRow.KashiHojoCode

                    If Not BumonKanriShiyoKbn OrElse Not kamokuRow.BumonShiyoKbn Then
                        If Not ProjectKanriShiyoKbn OrElse Not kamokuRow.ProjectShiyoKbn Then
                            dataRow.SetKashiBumonNaibuIDNull()
                            dataRow.KashiBumonCode = String.Empty
                        End If
                    End If

                End If
            End If

            ' A hojo is looked up only when the new kamoku has HojoShiyoKbn set. Otherwise hojoRow
            ' stays Nothing and this side's hojo ID, code and name are emptied.
            Dim hojoRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = Nothing

            If Not kamokuRow Is Nothing Then
                If kamokuRow.HojoShiyoKbn Then
                    hojoRow = Me.GetHojoRow(kamokuRow.KamokuNaibuID, hojoCode)
                End If
            End If

            ' The enum name ("Kari" or "Kashi") is used as a prefix to build cell keys such as
            ' "KariHojoCode" and "KashiBumonCode".
            tmpKariKashiKbn = kariKashiKbn.ToString

            If hojoRow Is Nothing Then

                If kariKashiKbn = KariKashiKbn.Kari Then
                    dataRow.KariHojoNaibuID = 0
                    dataRow.KariHojoCode = String.Empty
                    dataRow.KariHojoName = String.Empty
                Else
                    dataRow.KashiHojoNaibuID = 0
                    dataRow.KashiHojoCode = String.Empty
                    dataRow.KashiHojoName = String.Empty
                End If
            Else
                If kariKashiKbn = KariKashiKbn.Kari Then
                    dataRow.KariHojoNaibuID = hojoRow.HojoNaibuID
                    dataRow.KariHojoCode = hojoRow.HojoCode
                    ' The hojo name is blanked when the hojo ID is 0 and the kamoku disallows
                    ' SpaceHojo. kamokuRow cannot be Nothing here, because hojoRow is only set
                    ' when kamokuRow exists.
                    dataRow.KariHojoName = If(hojoRow.HojoNaibuID = 0 AndAlso Not kamokuRow.SpaceHojoShiyoKbn, "", hojoRow.HyojiName)
                Else
                    dataRow.KashiHojoNaibuID = hojoRow.HojoNaibuID
                    dataRow.KashiHojoCode = hojoRow.HojoCode
                    dataRow.KashiHojoName = If(hojoRow.HojoNaibuID = 0 AndAlso Not kamokuRow.SpaceHojoShiyoKbn, "", hojoRow.HyojiName)
                End If
            End If


            ' Without a kamoku, the hojo and bumon cells for this side are disabled and the side's
            ' bumon is emptied.
            If kamokuRow Is Nothing Then

                dgdShiwakeDenpyo.MRows(mRowIndex).Item(tmpKariKashiKbn + "HojoCode").Enabled = False
                dgdShiwakeDenpyo.MRows(mRowIndex).Item(tmpKariKashiKbn + "BumonCode").Enabled = False

                If kariKashiKbn = KariKashiKbn.Kari Then
                    dataRow.SetKariBumonNaibuIDNull()
                    dataRow.KariBumonCode = String.Empty
                Else
                    dataRow.SetKashiBumonNaibuIDNull()
                    dataRow.KashiBumonCode = String.Empty
                End If

            Else

                dgdShiwakeDenpyo.MRows(mRowIndex).Item(tmpKariKashiKbn + "HojoCode").Enabled = kamokuRow.HojoShiyoKbn
                ' BumonCode is enabled under the same bumon-or-project rule that decides above
                ' whether the stored bumon is kept.
                dgdShiwakeDenpyo.MRows(mRowIndex).Item(tmpKariKashiKbn + "BumonCode").Enabled = If((BumonKanriShiyoKbn AndAlso kamokuRow.BumonShiyoKbn) OrElse (ProjectKanriShiyoKbn AndAlso kamokuRow.ProjectShiyoKbn), True, False)

                If dgdShiwakeDenpyo.MRows(mRowIndex).Item(tmpKariKashiKbn + "BumonCode").Enabled Then
                    ' The bumon is rechecked from the text currently in the BumonCode cell, not
                    ' from the data row, against the newly chosen kamoku.
                    Dim bumonRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = Me.GetBumonRow(dgdShiwakeDenpyo.MRows(mRowIndex).Item(tmpKariKashiKbn + "BumonCode").Text, kamokuRow)

                    If Not bumonRow Is Nothing Then

                        Dim bumonClear As Boolean = False

                        ' KyotsuhiBumon "0" or "1" is governed by the bumon flags, and "5" or "6"
                        ' by the project flags; any other value never clears. Example: "5" with
                        ' the kamoku's ProjectShiyoKbn False is cleared even when bumon management
                        ' is on.
                        Select Case bumonRow.KyotsuhiBumon
                            Case "0", "1"
                                If Not BumonKanriShiyoKbn OrElse Not kamokuRow.BumonShiyoKbn Then
                                    bumonClear = True
                                End If
                            Case "5", "6"
                                If Not ProjectKanriShiyoKbn OrElse Not kamokuRow.ProjectShiyoKbn Then
                                    bumonClear = True
                                End If
                        End Select

                        If bumonClear Then
                            If kariKashiKbn = KariKashiKbn.Kari Then
                                dataRow.SetKariBumonNaibuIDNull()
                                dataRow.KariBumonCode = String.Empty
                            Else
                                dataRow.SetKashiBumonNaibuIDNull()
                                dataRow.KashiBumonCode = String.Empty
                            End If
                        End If

                    End If
                End If

                ' Picks the next focus cell as the first enabled of HojoCode, BumonCode and
                ' InputKbn_Input on this side. If none is enabled, Kari moves on to
                ' "KashiKamokuCode" and Kashi to "Kingaku".
                If isForward Then
                    If dgdShiwakeDenpyo.MRows(mRowIndex).Item(tmpKariKashiKbn + "HojoCode").Enabled Then
                        ret = tmpKariKashiKbn + "HojoCode"
                    ElseIf dgdShiwakeDenpyo.MRows(mRowIndex).Item(tmpKariKashiKbn + "BumonCode").Enabled Then
                        ret = tmpKariKashiKbn + "BumonCode"
                    ElseIf dgdShiwakeDenpyo.MRows(mRowIndex).Item(tmpKariKashiKbn + "InputKbn_Input").Enabled Then
                        ret = tmpKariKashiKbn + "InputKbn_Input"
                    ElseIf kariKashiKbn = KariKashiKbn.Kari Then
                        ret = "KashiKamokuCode"
                    Else
                        ret = "Kingaku"
                    End If
                End If

            End If

            ' Tax categories are re-derived only on a real kamoku change, and the row is redrawn
            ' from data only when SetShohizeiKbn returns True. The Return still passes through
            ' Finally, so Redraw is restored.
            If isHojoUpdate AndAlso Not kamokuRow Is Nothing Then
                If Me.SetShohizeiKbn(kariKashiKbn, CodeUpdateKbn.Kamoku, dataRow) Then
                    SetMRowValue(mRowIndex, False, True)
                End If
                Return ret
            Else
                Return String.Empty
            End If
        Finally
            If baseRedraw Then
                dgdShiwakeDenpyo.Redraw = True
            End If
        End Try

    End Function

    ''' <summary>
    ''' Applies hojoRow, or Nothing to clear, to one side of the row. When the hojo ID changes, it
    ''' refetches the side's kamoku by ID, may copy SeikyuKbn from the hojo, and recomputes tax
    ''' before refreshing the grid row.
    ''' </summary>
    Private Sub SetHojo(ByVal kariKashiKbn As KariKashiKbn, ByVal mRowIndex As Integer, ByVal hojoRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow)

        Dim baseRedraw As Boolean = dgdShiwakeDenpyo.Redraw

        Try
            If baseRedraw Then
                dgdShiwakeDenpyo.Redraw = False
            End If

            Dim tmpKariKashiKbn As String = kariKashiKbn.ToString
            Dim isHojoUptate As Boolean = False

            Dim dataRow As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow = Me.GetDataRow(mRowIndex)

            Dim kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Nothing

            If kariKashiKbn = KariKashiKbn.Kari Then
                ' Clearing also empties the cell text directly, because with hojoRow Nothing the
                ' refresh block at the end is skipped.
                If hojoRow Is Nothing Then

                    isHojoUptate = True

                    dataRow.KariHojoNaibuID = 0
                    dataRow.KariHojoCode = String.Empty
                    dataRow.KariHojoName = String.Empty
                    dgdShiwakeDenpyo.MRows(mRowIndex).Item("KariHojoCode").Text = String.Empty

                Else

                    isHojoUptate = dataRow.KariHojoNaibuID <> hojoRow.HojoNaibuID

                    dataRow.KariHojoNaibuID = hojoRow.HojoNaibuID
                    dataRow.KariHojoCode = hojoRow.HojoCode
                    ' The SpaceHojo flag is read from the data row, where SetKamoku stored it,
                    ' rather than from a kamoku row.
                    dataRow.KariHojoName = If(hojoRow.HojoNaibuID = 0 AndAlso Not dataRow.KariSpaceHojoShiyoKbn, "", hojoRow.HyojiName)

                    ' kamokuRow is only fetched on a change. Left Nothing, it turns off both the
                    ' SeikyuKbn copy and the HojoNameTenkiKbn step below.
                    If isHojoUptate Then
                        kamokuRow = Me.GetKamouRow(dataRow.KariKamokuNaibuID)
                    End If

                End If
            Else
                If hojoRow Is Nothing Then

                    isHojoUptate = True

                    dataRow.KashiHojoNaibuID = 0
                    dataRow.KashiHojoCode = String.Empty
                    dataRow.KashiHojoName = String.Empty
                    dgdShiwakeDenpyo.MRows(mRowIndex).Item("KashiHojoCode").Text = String.Empty

                Else

                    isHojoUptate = dataRow.KashiHojoNaibuID <> hojoRow.HojoNaibuID

                    dataRow.KashiHojoNaibuID = hojoRow.HojoNaibuID
                    dataRow.KashiHojoCode = hojoRow.HojoCode
                    dataRow.KashiHojoName = If(hojoRow.HojoNaibuID = 0 AndAlso Not dataRow.KashiSpaceHojoShiyoKbn, "", hojoRow.HyojiName)

                    If isHojoUptate Then
                        kamokuRow = Me.GetKamouRow(dataRow.KashiKamokuNaibuID)

                    End If

                End If
            End If

            Dim isSeikyuUpdate As Boolean = False

            ' SeikyuKbn is copied from the hojo only when the hojo has no KazeiKbn, does have a
            ' SeikyuKbn, and that value is not "2". Example: KazeiKbn null and SeikyuKbn "1"
            ' copies "1" and marks isSeikyuUpdate.
            If isHojoUptate AndAlso Not kamokuRow Is Nothing AndAlso Not hojoRow Is Nothing AndAlso hojoRow.IsKazeiKbnNull AndAlso Not hojoRow.IsSeikyuKbnNull AndAlso hojoRow.SeikyuKbn <> "2" Then
                If kariKashiKbn = KariKashiKbn.Kari Then
                    dataRow.KariSeikyuKbn = hojoRow.SeikyuKbn
                Else
                    dataRow.KashiSeikyuKbn = hojoRow.SeikyuKbn
                End If
                isSeikyuUpdate = True
            End If

            If isHojoUptate AndAlso Not hojoRow Is Nothing Then

                Dim isHojoNameSet As Boolean = False

                ' The hojo name is passed to SetTekiyoHojoName only when the refetched kamoku has
                ' HojoNameTenkiKbn set.
                If Not kamokuRow Is Nothing AndAlso kamokuRow.HojoNameTenkiKbn Then
                    isHojoNameSet = Me.SetTekiyoHojoName(mRowIndex, hojoRow.HojoName, dataRow)
                End If

                ' Because of AndAlso, SetShohizeiKbn is skipped entirely when the hojo name was
                ' set. The method leaves without a refresh only when neither the name, the tax nor
                ' the seikyu value changed, and Exit Sub still runs Finally.
                If Not isHojoNameSet AndAlso Not Me.SetShohizeiKbn(kariKashiKbn, CodeUpdateKbn.Hojo, dataRow) Then
                    If Not isSeikyuUpdate Then Exit Sub
                End If

                ' The third argument is the negation of isHojoNameSet, so it is True whenever the
                ' name step did not report a change.
                SetMRowValue(mRowIndex, False, Not isHojoNameSet)

            End If
        Finally
            If baseRedraw Then
                dgdShiwakeDenpyo.Redraw = True
            End If
        End Try

    End Sub

    Private Function SetTekiyoHojoName(ByVal mRowIndex As Integer, hojoName As String, dataRow As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow) As Boolean

        Return False

    End Function

    ''' <summary>
    ''' Applies bumonRow, or Nothing to clear, to one side of the row. It then rechecks the bumon
    ''' against the kamoku shown in the KamokuCode cell, clearing it when that kamoku's flags do not
    ''' allow its KyotsuhiBumon kind, and recomputes tax when the ID changed.
    ''' </summary>
    Private Sub SetBumon(ByVal kariKashiKbn As KariKashiKbn, ByVal mRowIndex As Integer, ByVal bumonRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow)

        Dim baseRedraw As Boolean = dgdShiwakeDenpyo.Redraw

        Try
            If baseRedraw Then
                dgdShiwakeDenpyo.Redraw = False
            End If

            Dim tmpKariKashiKbn As String = kariKashiKbn.ToString
            Dim isBumonUptate As Boolean = False

            Dim dataRow As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow = Me.GetDataRow(mRowIndex)

            If kariKashiKbn = KariKashiKbn.Kari Then

                ' Clearing sets the bumon ID to null, not 0, and empties the cell text directly,
                ' since no refresh follows when bumonRow is Nothing.
                If bumonRow Is Nothing Then

                    isBumonUptate = True

                    dataRow.SetKariBumonNaibuIDNull()
                    dataRow.KariBumonCode = String.Empty

                    dgdShiwakeDenpyo.MRows(mRowIndex).Item("KariBumonCode").Text = String.Empty

                Else

                    ' Detects a changed bumon ID before overwriting it; an unchanged ID skips the
                    ' tax recalculation at the end.
                    isBumonUptate = dataRow.KariBumonNaibuID <> bumonRow.BumonNaibuID

                    dataRow.KariBumonNaibuID = bumonRow.BumonNaibuID
                    dataRow.KariBumonCode = bumonRow.BumonCode

                End If
            Else
                If bumonRow Is Nothing Then

                    isBumonUptate = True

                    dataRow.SetKashiBumonNaibuIDNull()
                    dataRow.KashiBumonCode = String.Empty

                    dgdShiwakeDenpyo.MRows(mRowIndex).Item("KashiBumonCode").Text = String.Empty

                Else

                    isBumonUptate = dataRow.KashiBumonNaibuID <> bumonRow.BumonNaibuID

                    dataRow.KashiBumonNaibuID = bumonRow.BumonNaibuID
                    dataRow.KashiBumonCode = bumonRow.BumonCode

                End If
            End If

            Dim kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Nothing

            ' The kamoku is found from the trimmed KamokuCode cell text, not from the stored
            ' KamokuNaibuID that SetHojo uses.
            kamokuRow = Me.GetKamouRow(dgdShiwakeDenpyo.MRows(mRowIndex).Item(tmpKariKashiKbn + "KamokuCode").Text.Trim)


            If Not kamokuRow Is Nothing AndAlso Not bumonRow Is Nothing Then

                Dim bumonClear As Boolean = False

                ' Uses the same KyotsuhiBumon rule as SetKamoku, and clearing also blanks the
                ' cell. isBumonUptate is not reset, so SetShohizeiKbn still runs afterwards with
                ' the emptied bumon.
                Select Case bumonRow.KyotsuhiBumon
                    Case "0", "1"
                        If Not BumonKanriShiyoKbn OrElse Not kamokuRow.BumonShiyoKbn Then
                            bumonClear = True
                        End If
                    Case "5", "6"
                        If Not ProjectKanriShiyoKbn OrElse Not kamokuRow.ProjectShiyoKbn Then
                            bumonClear = True
                        End If
                End Select

                If bumonClear Then
                    If kariKashiKbn = KariKashiKbn.Kari Then
                        dataRow.SetKariBumonNaibuIDNull()
                        dataRow.KariBumonCode = String.Empty
                        dgdShiwakeDenpyo.MRows(mRowIndex).Item("KariBumonCode").Text = String.Empty
                    Else
                        dataRow.SetKashiBumonNaibuIDNull()
                        dataRow.KashiBumonCode = String.Empty
                        dgdShiwakeDenpyo.MRows(mRowIndex).Item("KashiBumonCode").Text = String.Empty
                    End If
                End If
            End If

            If isBumonUptate AndAlso Not bumonRow Is Nothing Then
                If Me.SetShohizeiKbn(kariKashiKbn, CodeUpdateKbn.Bumon, dataRow) Then
                    SetMRowValue(mRowIndex, False, True)
                End If
            End If
        Finally
            If baseRedraw Then
                dgdShiwakeDenpyo.Redraw = True
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Stores kazeiRow.KazeiKbn on one side and in its input cell. On a change, it asks
    ''' CallKazeiKbnBetsuShohizeiKbnDefault for default InputKbn, ZeiritsuKbn and SeikyuKbn values
    ''' and applies them.
    ''' </summary>
    Private Sub SetKazeiKbn(ByVal kariKashiKbn As KariKashiKbn, ByVal mRowIndex As Integer, ByVal kazeiRow As ZaiFwKazeiKbnData)

        Dim baseRedraw As Boolean = dgdShiwakeDenpyo.Redraw

        Try
            If baseRedraw Then
                dgdShiwakeDenpyo.Redraw = False
            End If

            Dim tmpKariKashiKbn As String = kariKashiKbn.ToString

            ' The data row is fetched with -1 instead of mRowIndex, and the refresh below targets
            ' ActiveMRowIndex, while the KazeiKbn cell is written at mRowIndex.
            Dim dataRow As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow = Me.GetDataRow(-1)

            Dim isKazeiUptate As Boolean = False

            If kariKashiKbn = KariKashiKbn.Kari Then

                isKazeiUptate = dataRow.KariKazeiKbn <> kazeiRow.KazeiKbn
                dataRow.KariKazeiKbn = kazeiRow.KazeiKbn

            Else

                isKazeiUptate = dataRow.KashiKazeiKbn <> kazeiRow.KazeiKbn
                dataRow.KashiKazeiKbn = kazeiRow.KazeiKbn

            End If

            ' The cell is written whether or not the value changed, so it always shows the chosen
            ' KazeiKbn.
            dgdShiwakeDenpyo.MRows(mRowIndex).Item(tmpKariKashiKbn + "KazeiKbn_Input").Value = kazeiRow.KazeiKbn

            If isKazeiUptate Then

                Dim shohizeiData As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData = Nothing

                If kariKashiKbn = KariKashiKbn.Kari Then

                    ' The new KazeiKbn is already stored, so the call receives it alongside the
                    ' side's current InputKbn, ZeiritsuKbn and SeikyuKbn. Only a Code of 0 applies
                    ' the returned values and refreshes; any other code leaves them as they were.
                    shohizeiData = Me.CallKazeiKbnBetsuShohizeiKbnDefault(dataRow.DenpyoDate, dataRow.KariKamokuNaibuID, dataRow.KariInputKbn, dataRow.KariZeiritsuKbn, dataRow.KariKazeiKbn, dataRow.KariSeikyuKbn)

                    If shohizeiData.Code.Equals(0) Then
                        dataRow.KariInputKbn = shohizeiData.InputKbn
                        dataRow.KariZeiritsuKbn = shohizeiData.ZeiritsuKbn
                        dataRow.KariSeikyuKbn = shohizeiData.SeikyuKbn
                        SetMRowValue(dgdShiwakeDenpyo.ActiveMRowIndex, False, True)
                    End If

                Else
                    shohizeiData = Me.CallKazeiKbnBetsuShohizeiKbnDefault(dataRow.DenpyoDate, dataRow.KashiKamokuNaibuID, dataRow.KashiInputKbn, dataRow.KashiZeiritsuKbn, dataRow.KashiKazeiKbn, dataRow.KashiSeikyuKbn)

                    If shohizeiData.Code.Equals(0) Then
                        dataRow.KashiInputKbn = shohizeiData.InputKbn
                        dataRow.KashiZeiritsuKbn = shohizeiData.ZeiritsuKbn
                        dataRow.KashiSeikyuKbn = shohizeiData.SeikyuKbn
                        SetMRowValue(dgdShiwakeDenpyo.ActiveMRowIndex, False, True)
                    End If
                End If

            End If

        Finally
            If baseRedraw Then
                dgdShiwakeDenpyo.Redraw = True
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Relabels F2 to F4 and SF5 on FunctionControl for cellKey, and does nothing when there is no
    ''' FunctionControl.
    ''' </summary>
    Public Sub SetFunction(Optional ByVal cellKey As String = "")
        If FunctionControl Is Nothing Then
            Exit Sub
        End If

        ' An empty cellKey falls back to the active cell's key, but only when a row is active;
        ' otherwise it stays empty and the Case Else clears all three labels.
        If cellKey = "" AndAlso dgdShiwakeDenpyo.ActiveMRowIndex <> -1 Then
            cellKey = dgdShiwakeDenpyo.ActiveCellKey
        End If

        ' The SF5 label is always set in the SmartStorage, BillOne and SmartSeikyuKanri modes. In
        ' ReceiptImportMode it is set only with an active row and a cellKey other than "none". The
        ' label text flips with IsWarekiInput.
        If m_Mode = ModeType.SmartStorageMode OrElse m_Mode = ModeType.BillOneMode OrElse m_Mode = ModeType.SmartSeikyuKanriMode OrElse (m_Mode = ModeType.ReceiptImportMode AndAlso cellKey <> "none" AndAlso dgdShiwakeDenpyo.ActiveMRowIndex <> -1) Then
            FunctionControl.SF5KeyText = If(IsWarekiInput, "西暦入力", "和暦入力")
        Else
            FunctionControl.SF5KeyText = ""
        End If

        ' A cell with a guide shows the F2/F3 labels only while its guide is open; the kamoku
        ' cells check either of two guides. Kingaku and Shohizeigaku get a different F4 label, and
        ' unlisted keys clear F2 to F4.
        Select Case cellKey
            Case "DenpyoEra", "KariInputKbn_Input", "KariZeiritsuKbn_Input", "KariSeikyuKbn_Input", "KashiInputKbn_Input", "KashiZeiritsuKbn_Input", "KashiSeikyuKbn_Input"
                FunctionControl.F2KeyText = ""
                FunctionControl.F3KeyText = ""
                FunctionControl.F4KeyText = "ガイド" & vbCrLf & "表示"
            Case "KariKamokuCode", "KashiKamokuCode"

                If guiKamokuGuide.IsShowGuide() OrElse guiKamokuCandidatesGuide.IsShowGuide() Then
                    FunctionControl.F2KeyText = "案内前進"
                    FunctionControl.F3KeyText = "案内後退"
                Else
                    FunctionControl.F2KeyText = ""
                    FunctionControl.F3KeyText = ""
                End If
                FunctionControl.F4KeyText = "ガイド" & vbCrLf & "表示"
            Case "KariHojoCode", "KashiHojoCode"

                If guiHojoGuide.IsShowGuide() Then
                    FunctionControl.F2KeyText = "案内前進"
                    FunctionControl.F3KeyText = "案内後退"
                Else
                    FunctionControl.F2KeyText = ""
                    FunctionControl.F3KeyText = ""
                End If
                FunctionControl.F4KeyText = "ガイド" & vbCrLf & "表示"
            Case "KariBumonCode", "KashiBumonCode"

                If guiBumonGuide.IsShowGuide() Then
                    FunctionControl.F2KeyText = "案内前進"
                    FunctionControl.F3KeyText = "案内後退"
                Else
                    FunctionControl.F2KeyText = ""
                    FunctionControl.F3KeyText = ""
                End If
                FunctionControl.F4KeyText = "ガイド" & vbCrLf & "表示"
            Case "KariKazeiKbn_Input", "KashiKazeiKbn_Input"

                If guiKazeiKbnGuide.IsShowGuide() Then
                    FunctionControl.F2KeyText = "案内前進"
                    FunctionControl.F3KeyText = "案内後退"
                Else
                    FunctionControl.F2KeyText = ""
                    FunctionControl.F3KeyText = ""
                End If
                FunctionControl.F4KeyText = "ガイド" & vbCrLf & "表示"
            Case "Kingaku", "Shohizeigaku"
                FunctionControl.F2KeyText = ""
                FunctionControl.F3KeyText = ""
                FunctionControl.F4KeyText = "電卓"
            Case "Tekiyo"

                If guiTokureiGuide.IsShowGuide() Then
                    FunctionControl.F2KeyText = "案内前進"
                    FunctionControl.F3KeyText = "案内後退"
                Else
                    FunctionControl.F2KeyText = ""
                    FunctionControl.F3KeyText = ""
                End If
                FunctionControl.F4KeyText = "ガイド" & vbCrLf & "表示"
            Case Else
                FunctionControl.F2KeyText = ""
                FunctionControl.F3KeyText = ""
                FunctionControl.F4KeyText = ""
        End Select
    End Sub

    ''' <summary>
    ''' Chooses one list of columns, where isShohizeiOnly takes precedence over isDateOnly and both
    ''' False selects the full list. It then calls SetValueColor for each column, passing row,
    ''' isStopSeikyuUpdate and the seikyu data through unchanged. Redraw is held off so all colour
    ''' changes appear at once.
    ''' </summary>
    Private Sub SetNoInputColor(ByVal mRowIndex As Integer, ByVal isShohizeiOnly As Boolean, ByVal isDateOnly As Boolean, Optional ByVal row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow = Nothing, Optional ByVal isStopSeikyuUpdate As Boolean = False, Optional ByVal kariSeikyuData As ZaiFwSeikyuKbnData = Nothing, Optional ByVal kashiSeikyuData As ZaiFwSeikyuKbnData = Nothing)

        Dim baseRedraw As Boolean = dgdShiwakeDenpyo.Redraw

        Try
            If baseRedraw Then
                dgdShiwakeDenpyo.Redraw = False
            End If

            Dim noInputCheckColumn() As String

            If isShohizeiOnly Then
                noInputCheckColumn = noInputCheckColumnShohizei
            ElseIf isDateOnly Then
                noInputCheckColumn = noInputCheckColumnDate
            Else
                noInputCheckColumn = noInputCheckColumnAll
            End If

            For Each itm As String In noInputCheckColumn
                SetValueColor(mRowIndex, itm, row, isStopSeikyuUpdate, kariSeikyuData, kashiSeikyuData)
            Next
        Finally
            If baseRedraw Then
                dgdShiwakeDenpyo.Redraw = True
            End If
        End Try

    End Sub

#End Region

End Class
