' Lays out one report form for each detail dataset in the customized result data, pairing it with
' the header dataset at the same index. OutputEdit stores that data in a field and hands control
' to PrintReport. For each form, PrintReport opens the form, sets layers, colours, drawing info,
' positions and bold text, then writes header titles and one slot of amounts and ratios per detail
' row. Each detail row is placed by its GyoRenban value, and skipped slot numbers stay blank. The
' sign-display flag comes from the first output style row. A Finally block closes any form an
' exception leaves open.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' Per-run state is kept in instance fields that OutputEdit and PrintReport share, so an instance
''' works on one report at a time.
''' </summary>
Public Class ZaiKbRengetsuGenkaiRiekiOutputEdit
    Inherits ZaiFwEditBase

#Region "定数の宣言"
    ''' <summary>
    ''' Form name passed to FormOpen for every page this class produces.
    ''' </summary>
    Private Const FORM As String = "ZaiKbRengetsuGenkaiRiekiOutputEdit"

#End Region

#Region "メンバー変数宣言"
    ''' <summary>
    ''' Replaced by info.Customize on every OutputEdit call before PrintReport reads it, so the
    ''' initial empty object is never printed.
    ''' </summary>
    Dim reportData As New ZaiKbRengetsuGenkaiRiekiOutputResultData
    ''' <summary>
    ''' Taken from the first row of OutputStyleDs; an empty style table makes the (0) index throw
    ''' before any form is opened.
    ''' </summary>
    Dim outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow

    ''' <summary>
    ''' False when ShosaiFugoKbn is "0" and True for any other value; it is the last argument of
    ''' every amount and ratio RSetFormat call.
    ''' </summary>
    Dim minusReplacement As Boolean

#End Region

#Region "帳票設定"
    ''' <summary>
    ''' The assignment needs info.Customize to hold a ZaiKbRengetsuGenkaiRiekiOutputResultData,
    ''' because any other object fails the conversion before printing starts.
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal [Report] As EngineBase, ByVal info As OutputInfoItem)
        reportData = info.Customize
        PrintReport(Report, info)
    End Sub

    ''' <summary>
    ''' Writes every form in sequence; reportData must already be set, so OutputEdit is its only
    ''' entry point.
    ''' </summary>
    Private Sub PrintReport(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        Const FORM_NAME = FORM
        ' Layer list applied right after each FormOpen, so both layers are active on every form.
        Const LAYER_SETTING_1 As String = "A,B"
        ' True only while a form is open, so the Finally block closes a form only when the normal
        ' close has not happened yet.
        Dim reportStarted As Boolean = False

        ' Header and detail datasets are matched by index, so the header array needs at least as
        ' many entries as the detail array, or reading header i throws.
        Dim rengetsuGenkaiRiekiHeaderArray() As CZaiRengetsuGenkaiRiekiHeaderData = reportData.RengetsuGenkaiRiekiHeaderDs
        Dim rengetsuGenkaiRiekiHeaderRow As CZaiRengetsuGenkaiRiekiHeaderData.C_ZaiRengetsuGenkaiRiekiHeaderRow
        Dim rengetsuGenkaiRiekiMeisaiArray() As CZaiRengetsuGenkaiRiekiMeisaiData = reportData.RengetsuGenkaiRiekiMeisaiDs

        outputStyleRow = reportData.OutputStyleDs.M_ZaiOutputStyle(0)
        ' Example: ShosaiFugoKbn "0" gives False and "1" gives True; the value is fixed for all
        ' forms in this run.
        If outputStyleRow.ShosaiFugoKbn.Equals("0") Then
            minusReplacement = False
        Else
            minusReplacement = True
        End If

        ' The style lookup sits outside this Try because no form can be open yet when it fails.
        Try

            Dim i As Integer
            Dim j As Integer

            ' One form per detail dataset; an empty detail array opens no form and prints nothing.
            For i = 0 To rengetsuGenkaiRiekiMeisaiArray.Length - 1

                '開始処理
                report.FormOpen(FORM_NAME)
                ' Set immediately after FormOpen so that a failure while filling fields still
                ' leads to FormClose in Finally.
                reportStarted = True
                report.LayerSet(LAYER_SETTING_1)

                ' Colour, drawing info, position and bold settings run once per form, before any
                ' field text is written.
                ColorSetting(report, info, ZaiFwConst.Category.改訂)
                DrawInfo(report, info, info.ClassName)
                Me.PositionSetting(report, info, info.ClassName)

                SetBoldAll(report)

                ' Slot counter for detail lines; it restarts at 1 for each form, so every form's
                ' lines begin in slot 1.
                Dim l As Integer = 1

                ' Only the first row of the i-th header dataset is used for this form's titles.
                rengetsuGenkaiRiekiHeaderRow = reportData.RengetsuGenkaiRiekiHeaderDs(i).C_ZaiRengetsuGenkaiRiekiHeader(0)

                report.Text("KomonsakiID", rengetsuGenkaiRiekiHeaderRow.KomonsakiID)
                report.Text("KomonsakiName", rengetsuGenkaiRiekiHeaderRow.KomonsakiName)
                report.Text("TeishutsuGengo", rengetsuGenkaiRiekiHeaderRow.TeishutsuGengo)
                ' Year values go through ReplaceGannen, while era names and other header values
                ' are written as stored.
                report.Text("TeishutsuNen", ReplaceGannen(rengetsuGenkaiRiekiHeaderRow.TeishutsuNen))
                report.Text("TeishutsuTsuki", rengetsuGenkaiRiekiHeaderRow.TeishutsuTsuki)
                report.Text("KessanKbn", rengetsuGenkaiRiekiHeaderRow.KessanKbn)
                report.Text("KeiKbn", rengetsuGenkaiRiekiHeaderRow.KeiKbn)
                report.Text("GyoTitleEra1", rengetsuGenkaiRiekiHeaderRow.GyoTitleEra1)
                report.Text("GyoTitleNen1", ReplaceGannen(rengetsuGenkaiRiekiHeaderRow.GyoTitleNen1))
                ' Month values are right-set to two characters with the "##" pattern for each of
                ' the six dated column titles.
                report.Text("GyoTitleTsuki1", RSetFormat(rengetsuGenkaiRiekiHeaderRow.GyoTitleTsuki1, "##", 2))
                report.Text("GyoTitle1", rengetsuGenkaiRiekiHeaderRow.GyoTitle1)
                report.Text("GyoTitleEra2", rengetsuGenkaiRiekiHeaderRow.GyoTitleEra2)
                report.Text("GyoTitleNen2", ReplaceGannen(rengetsuGenkaiRiekiHeaderRow.GyoTitleNen2))
                report.Text("GyoTitleTsuki2", RSetFormat(rengetsuGenkaiRiekiHeaderRow.GyoTitleTsuki2, "##", 2))
                report.Text("GyoTitle2", rengetsuGenkaiRiekiHeaderRow.GyoTitle2)
                report.Text("GyoTitleEra3", rengetsuGenkaiRiekiHeaderRow.GyoTitleEra3)
                report.Text("GyoTitleNen3", ReplaceGannen(rengetsuGenkaiRiekiHeaderRow.GyoTitleNen3))
                report.Text("GyoTitleTsuki3", RSetFormat(rengetsuGenkaiRiekiHeaderRow.GyoTitleTsuki3, "##", 2))
                report.Text("GyoTitle3", rengetsuGenkaiRiekiHeaderRow.GyoTitle3)
                report.Text("GyoTitleEra4", rengetsuGenkaiRiekiHeaderRow.GyoTitleEra4)
                report.Text("GyoTitleNen4", ReplaceGannen(rengetsuGenkaiRiekiHeaderRow.GyoTitleNen4))
                report.Text("GyoTitleTsuki4", RSetFormat(rengetsuGenkaiRiekiHeaderRow.GyoTitleTsuki4, "##", 2))
                report.Text("GyoTitle4", rengetsuGenkaiRiekiHeaderRow.GyoTitle4)
                report.Text("GyoTitleEra5", rengetsuGenkaiRiekiHeaderRow.GyoTitleEra5)
                report.Text("GyoTitleNen5", ReplaceGannen(rengetsuGenkaiRiekiHeaderRow.GyoTitleNen5))
                report.Text("GyoTitleTsuki5", RSetFormat(rengetsuGenkaiRiekiHeaderRow.GyoTitleTsuki5, "##", 2))
                report.Text("GyoTitle5", rengetsuGenkaiRiekiHeaderRow.GyoTitle5)
                report.Text("GyoTitleEra6", rengetsuGenkaiRiekiHeaderRow.GyoTitleEra6)
                report.Text("GyoTitleNen6", ReplaceGannen(rengetsuGenkaiRiekiHeaderRow.GyoTitleNen6))
                report.Text("GyoTitleTsuki6", RSetFormat(rengetsuGenkaiRiekiHeaderRow.GyoTitleTsuki6, "##", 2))
                report.Text("GyoTitle6", rengetsuGenkaiRiekiHeaderRow.GyoTitle6)
                ' Column titles 7 and 8 have no era, year or month parts.
                report.Text("GyoTitle7", rengetsuGenkaiRiekiHeaderRow.GyoTitle7)
                report.Text("GyoTitle8", rengetsuGenkaiRiekiHeaderRow.GyoTitle8)

                ' The same KomokuTitle fills both KamokuName2 fields.
                report.Text("KamokuName2(1)", reportData.KomokuTitle)
                report.Text("KamokuName2(2)", reportData.KomokuTitle)

                ' Detail rows are read in table order, and the slot walk below relies on that
                ' order rising by GyoRenban.
                For j = 0 To reportData.RengetsuGenkaiRiekiMeisaiDs(i).C_ZaiRengetsuGenkaiRiekiMeisai.Count - 1

                    Dim rengetsuGenkaiRiekiMeisaiRow As CZaiRengetsuGenkaiRiekiMeisaiData.C_ZaiRengetsuGenkaiRiekiMeisaiRow = _
                            reportData.RengetsuGenkaiRiekiMeisaiDs(i).C_ZaiRengetsuGenkaiRiekiMeisai(j)

                    ' Advances l up to the row's GyoRenban and writes only when the two are equal.
                    ' Example: rows with GyoRenban 1 and 3 write slot 1 (l becomes 2), then pass
                    ' slot 2 unwritten and write slot 3 (l becomes 4). A row whose GyoRenban is
                    ' below l, such as a duplicate, a row out of order, or a value of 0, fails
                    ' this test and is not printed.
                    Do While rengetsuGenkaiRiekiMeisaiRow.GyoRenban >= l

                        If rengetsuGenkaiRiekiMeisaiRow.GyoRenban = l Then

                            ' Slot 11 gets "100.00" in the upper ratio field of each column whose
                            ' header month is nonzero, and a blank where that month is 0.
                            If rengetsuGenkaiRiekiMeisaiRow.GyoRenban = 11 Then

                                If rengetsuGenkaiRiekiHeaderRow.GyoTitleTsuki1 = 0 Then
                                    report.Text("Koseihi1Jodan(11)", "")
                                Else
                                    report.Text("Koseihi1Jodan(11)", "100.00")
                                End If
                                If rengetsuGenkaiRiekiHeaderRow.GyoTitleTsuki2 = 0 Then
                                    report.Text("Koseihi2Jodan(11)", "")
                                Else
                                    report.Text("Koseihi2Jodan(11)", "100.00")
                                End If
                                If rengetsuGenkaiRiekiHeaderRow.GyoTitleTsuki3 = 0 Then
                                    report.Text("Koseihi3Jodan(11)", "")
                                Else
                                    report.Text("Koseihi3Jodan(11)", "100.00")
                                End If
                                If rengetsuGenkaiRiekiHeaderRow.GyoTitleTsuki4 = 0 Then
                                    report.Text("Koseihi4Jodan(11)", "")
                                Else
                                    report.Text("Koseihi4Jodan(11)", "100.00")
                                End If
                                If rengetsuGenkaiRiekiHeaderRow.GyoTitleTsuki5 = 0 Then
                                    report.Text("Koseihi5Jodan(11)", "")
                                Else
                                    report.Text("Koseihi5Jodan(11)", "100.00")
                                End If
                                If rengetsuGenkaiRiekiHeaderRow.GyoTitleTsuki6 = 0 Then
                                    report.Text("Koseihi6Jodan(11)", "")
                                Else
                                    report.Text("Koseihi6Jodan(11)", "100.00")
                                End If
                                ' Column 7 is tested against TeishutsuTsuki rather than a
                                ' GyoTitleTsuki value.
                                If rengetsuGenkaiRiekiHeaderRow.TeishutsuTsuki = 0 Then
                                    report.Text("Koseihi7Jodan(11)", "")
                                Else
                                    report.Text("Koseihi7Jodan(11)", "100.00")
                                End If
                                ' Column 8 and the previous-period ratio always show "100.00" in
                                ' this slot.
                                report.Text("Koseihi8Jodan(11)", "100.00")
                                report.Text("ZenkiHiritsuJodan(11)", "100.00")
                            End If

                            ' Slot 34 follows the same month-based rule as slot 11.
                            If rengetsuGenkaiRiekiMeisaiRow.GyoRenban = 34 Then

                                If rengetsuGenkaiRiekiHeaderRow.GyoTitleTsuki1 = 0 Then
                                    report.Text("Koseihi1Jodan(34)", "")
                                Else
                                    report.Text("Koseihi1Jodan(34)", "100.00")
                                End If
                                If rengetsuGenkaiRiekiHeaderRow.GyoTitleTsuki2 = 0 Then
                                    report.Text("Koseihi2Jodan(34)", "")
                                Else
                                    report.Text("Koseihi2Jodan(34)", "100.00")
                                End If
                                If rengetsuGenkaiRiekiHeaderRow.GyoTitleTsuki3 = 0 Then
                                    report.Text("Koseihi3Jodan(34)", "")
                                Else
                                    report.Text("Koseihi3Jodan(34)", "100.00")
                                End If
                                If rengetsuGenkaiRiekiHeaderRow.GyoTitleTsuki4 = 0 Then
                                    report.Text("Koseihi4Jodan(34)", "")
                                Else
                                    report.Text("Koseihi4Jodan(34)", "100.00")
                                End If
                                If rengetsuGenkaiRiekiHeaderRow.GyoTitleTsuki5 = 0 Then
                                    report.Text("Koseihi5Jodan(34)", "")
                                Else
                                    report.Text("Koseihi5Jodan(34)", "100.00")
                                End If
                                If rengetsuGenkaiRiekiHeaderRow.GyoTitleTsuki6 = 0 Then
                                    report.Text("Koseihi6Jodan(34)", "")
                                Else
                                    report.Text("Koseihi6Jodan(34)", "100.00")
                                End If
                                If rengetsuGenkaiRiekiHeaderRow.TeishutsuTsuki = 0 Then
                                    report.Text("Koseihi7Jodan(34)", "")
                                Else
                                    report.Text("Koseihi7Jodan(34)", "100.00")
                                End If
                                report.Text("Koseihi8Jodan(34)", "100.00")
                                report.Text("ZenkiHiritsuJodan(34)", "100.00")
                            End If

                            ' Field names are built from the slot number; for example, l = 5
                            ' targets "KamokuName(5)".
                            report.Text("KamokuName(" & l.ToString & ")", rengetsuGenkaiRiekiMeisaiRow.KamokuName)
                            ' Every amount, including ZenkiZougen, uses the "####,###,###" pattern
                            ' with width 13 and the shared sign flag.
                            report.Text("Kingaku1(" & l.ToString & ")", RSetFormat(rengetsuGenkaiRiekiMeisaiRow.Kingaku1, "####,###,###", 13, minusReplacement))
                            ' Nonzero ratios use "#####0.00" at width 9. Zero ratios use
                            ' "####,###,###" in columns 1 to 4 but "######.##" in columns 5 to 8.
                            If rengetsuGenkaiRiekiMeisaiRow.Koseihi1 <> 0 Then
                                report.Text("Koseihi1(" & l.ToString & ")", RSetFormat(rengetsuGenkaiRiekiMeisaiRow.Koseihi1, "#####0.00", 9, minusReplacement))
                            Else
                                report.Text("Koseihi1(" & l.ToString & ")", RSetFormat(rengetsuGenkaiRiekiMeisaiRow.Koseihi1, "####,###,###", 9, minusReplacement))
                            End If
                            report.Text("Kingaku2(" & l.ToString & ")", RSetFormat(rengetsuGenkaiRiekiMeisaiRow.Kingaku2, "####,###,###", 13, minusReplacement))
                            If rengetsuGenkaiRiekiMeisaiRow.Koseihi2 <> 0 Then
                                report.Text("Koseihi2(" & l.ToString & ")", RSetFormat(rengetsuGenkaiRiekiMeisaiRow.Koseihi2, "#####0.00", 9, minusReplacement))
                            Else
                                report.Text("Koseihi2(" & l.ToString & ")", RSetFormat(rengetsuGenkaiRiekiMeisaiRow.Koseihi2, "####,###,###", 9, minusReplacement))
                            End If
                            report.Text("Kingaku3(" & l.ToString & ")", RSetFormat(rengetsuGenkaiRiekiMeisaiRow.Kingaku3, "####,###,###", 13, minusReplacement))
                            If rengetsuGenkaiRiekiMeisaiRow.Koseihi3 <> 0 Then
                                report.Text("Koseihi3(" & l.ToString & ")", RSetFormat(rengetsuGenkaiRiekiMeisaiRow.Koseihi3, "#####0.00", 9, minusReplacement))
                            Else
                                report.Text("Koseihi3(" & l.ToString & ")", RSetFormat(rengetsuGenkaiRiekiMeisaiRow.Koseihi3, "####,###,###", 9, minusReplacement))
                            End If
                            report.Text("Kingaku4(" & l.ToString & ")", RSetFormat(rengetsuGenkaiRiekiMeisaiRow.Kingaku4, "####,###,###", 13, minusReplacement))
                            If rengetsuGenkaiRiekiMeisaiRow.Koseihi4 <> 0 Then
                                report.Text("Koseihi4(" & l.ToString & ")", RSetFormat(rengetsuGenkaiRiekiMeisaiRow.Koseihi4, "#####0.00", 9, minusReplacement))
                            Else
                                report.Text("Koseihi4(" & l.ToString & ")", RSetFormat(rengetsuGenkaiRiekiMeisaiRow.Koseihi4, "####,###,###", 9, minusReplacement))
                            End If
                            report.Text("Kingaku5(" & l.ToString & ")", RSetFormat(rengetsuGenkaiRiekiMeisaiRow.Kingaku5, "####,###,###", 13, minusReplacement))
                            If rengetsuGenkaiRiekiMeisaiRow.Koseihi5 <> 0 Then
                                report.Text("Koseihi5(" & l.ToString & ")", RSetFormat(rengetsuGenkaiRiekiMeisaiRow.Koseihi5, "#####0.00", 9, minusReplacement))
                            Else
                                report.Text("Koseihi5(" & l.ToString & ")", RSetFormat(rengetsuGenkaiRiekiMeisaiRow.Koseihi5, "######.##", 9, minusReplacement))
                            End If
                            report.Text("Kingaku6(" & l.ToString & ")", RSetFormat(rengetsuGenkaiRiekiMeisaiRow.Kingaku6, "####,###,###", 13, minusReplacement))
                            If rengetsuGenkaiRiekiMeisaiRow.Koseihi6 <> 0 Then
                                report.Text("Koseihi6(" & l.ToString & ")", RSetFormat(rengetsuGenkaiRiekiMeisaiRow.Koseihi6, "#####0.00", 9, minusReplacement))
                            Else
                                report.Text("Koseihi6(" & l.ToString & ")", RSetFormat(rengetsuGenkaiRiekiMeisaiRow.Koseihi6, "######.##", 9, minusReplacement))
                            End If
                            report.Text("Kingaku7(" & l.ToString & ")", RSetFormat(rengetsuGenkaiRiekiMeisaiRow.Kingaku7, "####,###,###", 13, minusReplacement))
                            If rengetsuGenkaiRiekiMeisaiRow.Koseihi7 <> 0 Then
                                report.Text("Koseihi7(" & l.ToString & ")", RSetFormat(rengetsuGenkaiRiekiMeisaiRow.Koseihi7, "#####0.00", 9, minusReplacement))
                            Else
                                report.Text("Koseihi7(" & l.ToString & ")", RSetFormat(rengetsuGenkaiRiekiMeisaiRow.Koseihi7, "######.##", 9, minusReplacement))
                            End If
                            report.Text("Kingaku8(" & l.ToString & ")", RSetFormat(rengetsuGenkaiRiekiMeisaiRow.Kingaku8, "####,###,###", 13, minusReplacement))
                            If rengetsuGenkaiRiekiMeisaiRow.Koseihi8 <> 0 Then
                                report.Text("Koseihi8(" & l.ToString & ")", RSetFormat(rengetsuGenkaiRiekiMeisaiRow.Koseihi8, "#####0.00", 9, minusReplacement))
                            Else
                                report.Text("Koseihi8(" & l.ToString & ")", RSetFormat(rengetsuGenkaiRiekiMeisaiRow.Koseihi8, "######.##", 9, minusReplacement))
                            End If
                            report.Text("ZenkiZougen(" & l.ToString & ")", RSetFormat(rengetsuGenkaiRiekiMeisaiRow.ZenkiZogen, "####,###,###", 13, minusReplacement))
                            ' A negative previous-period ratio prints "------" instead of a
                            ' number, a positive one uses "#####0.00", and zero uses "######.##".
                            If rengetsuGenkaiRiekiMeisaiRow.ZenkiHiritsu <> 0 Then
                                If rengetsuGenkaiRiekiMeisaiRow.ZenkiHiritsu < 0 Then
                                    report.Text("ZenkiHiritsu(" & l.ToString & ")", "------")
                                Else
                                    report.Text("ZenkiHiritsu(" & l.ToString & ")", RSetFormat(rengetsuGenkaiRiekiMeisaiRow.ZenkiHiritsu, "#####0.00", 9, minusReplacement))
                                End If
                            Else
                                report.Text("ZenkiHiritsu(" & l.ToString & ")", RSetFormat(rengetsuGenkaiRiekiMeisaiRow.ZenkiHiritsu, "######.##", 9, minusReplacement))
                            End If
                        End If

                        ' l grows on every pass, whether or not a slot was written, so after a
                        ' write it points one past that row's slot.
                        l = l + 1
                    Loop

                Next

                'フォームクローズ
                report.FormClose()
                ' Cleared after the normal close so the Finally block does not close the same form
                ' a second time.
                reportStarted = False

            Next

        Finally
            ' Reached on both normal and exceptional exits. With no Catch, the exception still
            ' propagates after the open form is closed.
            If reportStarted Then
                report.FormClose()
            End If
        End Try

    End Sub
#End Region

End Class
