' Validates and collects the print settings of a report output form before a report run.
' IsInvalidInputData checks the month range, the period kind chosen by radio buttons and that at
' least one report is selected. It stops at the first failure with a message and moves focus to
' the control at fault. SetZaiGtShisanhyouInputData then turns the same radio buttons into a
' ZaiGtShisanhyoInputData object. MishiteiKamokuCheck shows a list of accounts in a confirmation
' message and reports whether the user answered No. The validator and the builder map the period
' options to the same KiKbn numbers, so a change to one mapping has to be mirrored in the other.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports GrapeCity.Win.Input

Partial Public Class frmZaiGtShisanhyoOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    ''' <summary>
    ''' Members take the implicit values 0 and 1. ChohyoType holds one of them and
    ''' SetZaiGtShisanhyouInputData copies it into ChohyoKbn, where SeisanHyo combined with Excel
    ''' output collapses the month range to a single month.
    ''' </summary>
    Public Enum ShisanSeisanKubun
        ShisanHyo
        SeisanHyo
    End Enum


    ''' <summary>
    ''' Returns False as soon as one check fails, and True only when every check passes. The checks
    ''' run in a fixed order: form validation, empty months, months valid for the chosen kiKbn, To
    ''' not before From, and at least one report chosen.
    ''' </summary>
    Private Function IsInvalidInputData() As Boolean
        Dim zTsuki As Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW
        Dim tsukisuData As Zai.Fw.Data.CZaiTsukisuData
        Dim rowsTsukiInput() As CZaiTsukisuData.C_ZaiTsukisuRow
        Dim rowsTsukiTo() As CZaiTsukisuData.C_ZaiTsukisuRow

        SetKikbnOutputMonthId()

        If Not Validate() Then
            Return False
        End If

        ' The To month is required only while its control is visible; when it is hidden, only From
        ' is checked here and in the steps below.
        If uclFromOutputMonthID.Value Is Nothing Then
            ' SetError is raised just around the message and cleared right after it, so the
            ' control is marked only while the message is up; the same pattern repeats for every
            ' check below.
            uclFromOutputMonthID.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
            uclFromOutputMonthID.ClearError()
            uclFromOutputMonthID.Focus()
            Return False
        ElseIf uclToOutputMonthID.Value Is Nothing AndAlso uclToOutputMonthID.Visible Then
            uclToOutputMonthID.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
            uclToOutputMonthID.ClearError()
            uclToOutputMonthID.Focus()
            Return False
        End If

        ' Maps the checked period option to kiKbn: optOutputKbn0 gives 1, optOutputKbn3 gives 0,
        ' optOutputKbn1 gives 2 and optOutputKbn2 gives 3, while on the Eigyo panel option 0 gives
        ' 1 and option 1 gives 0. Only the first enabled panel counts. If neither panel is enabled
        ' or no option is checked, kiKbn keeps whatever value it already had.
        If pnlOutputKbn.Enabled Then
            If optOutputKbn0.Checked Then
                kiKbn = 1
            ElseIf optOutputKbn3.Checked Then
                kiKbn = 0
            ElseIf optOutputKbn1.Checked Then
                kiKbn = 2
            ElseIf optOutputKbn2.Checked Then
                kiKbn = 3
            End If
        ElseIf pnlEigyoOutputKbn.Enabled Then
            If optEigyoOutputKbn0.Checked Then
                kiKbn = 1
            ElseIf optEigyoOutputKbn1.Checked Then
                kiKbn = 0
            End If
        End If

        Try
            zTsuki = New Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW
            ' For kiKbn 0 and 1, the gateway checks each month directly. Any other value takes the
            ' Else path, which loads the month table for kiKbn and looks for a row matching the
            ' month.
            If kiKbn.Equals(0) Or kiKbn.Equals(1) Then
                If Not zTsuki.HasTsukiInputCheck(UserContext, kiKbn, NullReplace.NInt(uclFromOutputMonthID.Value)) Then
                    uclFromOutputMonthID.SetError()
                    UIUtil.ShowMessage(UserContext, "Zai_Err_JigyonendoHanni", "", "", "", "", "", "")
                    uclFromOutputMonthID.ClearError()
                    uclFromOutputMonthID.Focus()
                    Return False
                End If

                If uclToOutputMonthID.Visible Then
                    If Not zTsuki.HasTsukiInputCheck(UserContext, kiKbn, NullReplace.NInt(uclToOutputMonthID.Value)) Then
                        uclToOutputMonthID.SetError()
                        UIUtil.ShowMessage(UserContext, "Zai_Err_JigyonendoHanni", "", "", "", "", "", "")
                        uclToOutputMonthID.ClearError()
                        uclToOutputMonthID.Focus()
                        Return False
                    End If
                End If

            Else
                tsukisuData = zTsuki.GetTsukiInfo(UserContext, kiKbn)
                ' The filter keeps rows with this Kikbn, YukoKbn 'TRUE' and Tsuki equal to the
                ' From value as entered. For example, kiKbn 2 with a From value of 4 gives "Kikbn
                ' = 2 AND YukoKbn = 'TRUE' AND Tsuki = 4 ", and no match fails validation.
                rowsTsukiInput = tsukisuData.C_ZaiTsukisu.Select(String.Format("Kikbn = {0} AND YukoKbn = 'TRUE' AND Tsuki = {1} ", kiKbn, uclFromOutputMonthID.Value))
                If rowsTsukiInput.Length < 1 Then
                    uclFromOutputMonthID.SetError()
                    UIUtil.ShowMessage(UserContext, "Zai_Err_JigyonendoHanni", "", "", "", "", "", "")
                    uclFromOutputMonthID.ClearError()
                    uclFromOutputMonthID.Focus()
                    Return False
                End If

                If uclToOutputMonthID.Visible Then
                    rowsTsukiTo = tsukisuData.C_ZaiTsukisu.Select(String.Format("Kikbn = {0} AND YukoKbn = 'TRUE' AND Tsuki = {1} ", kiKbn, uclToOutputMonthID.Value))
                    If rowsTsukiTo.Length < 1 Then
                        uclToOutputMonthID.SetError()
                        UIUtil.ShowMessage(UserContext, "Zai_Err_JigyonendoHanni", "", "", "", "", "", "")
                        uclToOutputMonthID.ClearError()
                        uclToOutputMonthID.Focus()
                        Return False
                    End If
                End If
            End If

            ' Compares GetTsukisu results rather than the raw control values. A From giving 5 with
            ' a To giving 3 fails with Zai_Err_JiOver, while equal values pass, so a one-month
            ' range is allowed.
            If uclToOutputMonthID.Visible Then
                If uclToOutputMonthID.GetTsukisu() < uclFromOutputMonthID.GetTsukisu() Then
                    uclToOutputMonthID.SetError()
                    UIUtil.ShowMessage(UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
                    uclToOutputMonthID.ClearError()
                    uclToOutputMonthID.Focus()
                    Return False
                End If
            End If

        Finally
            ' Runs even when a check above returns early, so the gateway reference is dropped on
            ' every exit from the Try.
            zTsuki = Nothing
        End Try

        ' Only the first visible panel among A4, Hakushi, Form and Eigyo is checked. Each test
        ' fails when every tested report option on that panel is at its second choice, which
        ' SetZaiGtShisanhyouInputData records as 1, so at least one report must stay at 0.
        If pnlA4.Visible Then
            If optTaishakuTaishohyoA41.Checked _
                AndAlso optSonnekiKeisanshoA41.Checked _
                AndAlso optSeizouGenkaHoukokusho1.Checked Then
                UIUtil.ShowMessage(UserContext, "Zai_Err_ChohyoSentakuNoList", "", "", "", "", "", "")
                Return False
            End If
        ElseIf pnlHakushi.Visible Then
            If uclUchiwakemeisaisho.Visible Then
                If optTaishakuTaishohyoHakushi1.Checked _
                    AndAlso optSonnekiKeisanshoHakushi1.Checked _
                    AndAlso optUchiwakesho1.Checked Then
                    UIUtil.ShowMessage(UserContext, "Zai_Err_ChohyoSentakuNoList", "", "", "", "", "", "")
                    Return False
                End If
            Else
                If optTaishakuTaishohyoHakushi1.Checked _
                    AndAlso optSonnekiKeisanshoHakushi1.Checked _
                    AndAlso optUchiwakesho1.Checked Then
                    UIUtil.ShowMessage(UserContext, "Zai_Err_ChohyoSentakuNoList", "", "", "", "", "", "")
                    Return False
                End If
            End If
        ElseIf pnlForm.Visible Then
            ' When uclUchiwakemeisaisho is hidden, its option is left out of the test and only the
            ' two remaining reports decide.
            If uclUchiwakemeisaisho.Visible Then
                If optTaishakuTaishohyoForm1.Checked _
                    AndAlso optSonnekiKeisanshoForm1.Checked _
                    AndAlso optUchiwakemeisaisho1.Checked Then
                    UIUtil.ShowMessage(UserContext, "Zai_Err_ChohyoSentakuNoList", "", "", "", "", "", "")
                    Return False
                End If
            Else
                If optTaishakuTaishohyoForm1.Checked _
                    AndAlso optSonnekiKeisanshoForm1.Checked Then
                    UIUtil.ShowMessage(UserContext, "Zai_Err_ChohyoSentakuNoList", "", "", "", "", "", "")
                    Return False
                End If
            End If
        ElseIf pnlEigyo.Visible Then
            If optEigyoShushihyo1.Checked _
                AndAlso optShisanFusaicho1.Checked Then
                UIUtil.ShowMessage(UserContext, "Zai_Err_ChohyoSentakuNoList", "", "", "", "", "", "")
                Return False
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Reads the same controls that IsInvalidInputData checked. Wherever neither option of a pair
    ''' is checked, the field keeps the default value of ZaiGtShisanhyoInputData.
    ''' </summary>
    Private Function SetZaiGtShisanhyouInputData() As ZaiGtShisanhyoInputData
        Dim shisanhyoInput As New ZaiGtShisanhyoInputData

        If optRuisekiOutput0.Checked Then
            shisanhyoInput.OutputRuiseki = 0
        ElseIf optRuisekiOutput1.Checked Then
            shisanhyoInput.OutputRuiseki = 1
        End If

        ' KiKbn here comes from the optOutputKbn options only, using the same mapping as
        ' IsInvalidInputData.
        If optOutputKbn0.Checked Then
            shisanhyoInput.KiKbn = 1
        ElseIf optOutputKbn1.Checked Then
            shisanhyoInput.KiKbn = 2
        ElseIf optOutputKbn2.Checked Then
            shisanhyoInput.KiKbn = 3
        ElseIf optOutputKbn3.Checked Then
            shisanhyoInput.KiKbn = 0
        End If

        shisanhyoInput.TsukisuFrom = uclFromOutputMonthID.GetTsukisu()

        ' For SeisanHyo output to Excel, TsukisuTo is set equal to TsukisuFrom, so a From value of
        ' 6 yields the range 6 to 6 whatever the To control holds.
        If ChohyoType = ShisanSeisanKubun.SeisanHyo AndAlso optExcel.Checked Then
            shisanhyoInput.TsukisuTo = shisanhyoInput.TsukisuFrom
        Else
            shisanhyoInput.TsukisuTo = uclToOutputMonthID.GetTsukisu()
        End If

        ' The mapping is reversed here: option 0 gives KessanShiwakeKbn 1 and option 1 gives 0,
        ' unlike the other option pairs.
        If optKessanShiwake0.Checked Then
            shisanhyoInput.KessanShiwakeKbn = 1
        ElseIf optKessanShiwake1.Checked Then
            shisanhyoInput.KessanShiwakeKbn = 0
        End If

        If optKingakuTanni0.Checked Then
            shisanhyoInput.KingakuTanni = 0
        ElseIf optKingakuTanni1.Checked Then
            shisanhyoInput.KingakuTanni = 1
        End If

        ' group(0) selects which set of option buttons is read. If it matches none of the listed
        ' names, the three output kinds stay at their defaults.
        If group(0).Equals("GtHokokushikiShisanhyoA4") Then
            If optTaishakuTaishohyoA40.Checked Then
                shisanhyoInput.TaishakuOutputKbn = 0
            ElseIf optTaishakuTaishohyoA41.Checked Then
                shisanhyoInput.TaishakuOutputKbn = 1
            End If

            If optSonnekiKeisanshoA40.Checked Then
                shisanhyoInput.SonnekiOutputKbn = 0
            ElseIf optSonnekiKeisanshoA41.Checked Then
                shisanhyoInput.SonnekiOutputKbn = 1
            End If

            If optSeizouGenkaHoukokusho0.Checked Then
                shisanhyoInput.UchiwakeOutputKbn = 0
            ElseIf optSeizouGenkaHoukokusho1.Checked Then
                shisanhyoInput.UchiwakeOutputKbn = 1
            End If
        ElseIf group(0).Equals("GtHokokushikiShisanhyo") OrElse group(0).Equals("GtKanjoshikiShisanhyo") Then
            If optTaishakuTaishohyoHakushi0.Checked Then
                shisanhyoInput.TaishakuOutputKbn = 0
            ElseIf optTaishakuTaishohyoHakushi1.Checked Then
                shisanhyoInput.TaishakuOutputKbn = 1
            End If

            If optSonnekiKeisanshoHakushi0.Checked Then
                shisanhyoInput.SonnekiOutputKbn = 0
            ElseIf optSonnekiKeisanshoHakushi1.Checked Then
                shisanhyoInput.SonnekiOutputKbn = 1
            End If

            If optUchiwakesho0.Checked Then
                shisanhyoInput.UchiwakeOutputKbn = 0
            ElseIf optUchiwakesho1.Checked Then
                shisanhyoInput.UchiwakeOutputKbn = 1
            End If
        ElseIf group(0).Equals("GtHokokuShisanhyoForm") _
            OrElse group(0).Equals("GtKanjoshikiShisanhyoForm") _
            OrElse group(0).Equals("GtKojinShisanhyoForm") Then
            If optTaishakuTaishohyoForm0.Checked Then
                shisanhyoInput.TaishakuOutputKbn = 0
            ElseIf optTaishakuTaishohyoForm1.Checked Then
                shisanhyoInput.TaishakuOutputKbn = 1
            End If

            If optSonnekiKeisanshoForm0.Checked Then
                shisanhyoInput.SonnekiOutputKbn = 0
            ElseIf optSonnekiKeisanshoForm1.Checked Then
                shisanhyoInput.SonnekiOutputKbn = 1
            End If

            ' UmeisaiOutputKbn is filled only while pnlUchiwakemeisaisho is visible; this tests
            ' the panel, whereas validation tests uclUchiwakemeisaisho.
            If pnlUchiwakemeisaisho.Visible Then
                If optUchiwakemeisaisho0.Checked Then
                    shisanhyoInput.UmeisaiOutputKbn = 0
                ElseIf optUchiwakemeisaisho1.Checked Then
                    shisanhyoInput.UmeisaiOutputKbn = 1
                End If
            End If
        End If

        shisanhyoInput.ChohyoKbn = ChohyoType

        Return shisanhyoInput
    End Function

    ''' <summary>
    ''' Shows or hides uclUchiwakemeisaisho and both of its option buttons together.
    ''' IsInvalidInputData reads uclUchiwakemeisaisho.Visible to decide whether that option joins
    ''' the at-least-one-report check.
    ''' </summary>
    Private Sub SetVisibleUchiwakeSho(ByVal isShow As Boolean)
        uclUchiwakemeisaisho.Visible = isShow
        optUchiwakemeisaisho0.Visible = isShow
        optUchiwakemeisaisho1.Visible = isShow
    End Sub

    ''' <summary>
    ''' Returns True only when the table has rows and the user answers No to the confirmation
    ''' listing them. An empty table returns False without showing any message.
    ''' </summary>
    Private Function MishiteiKamokuCheck(ByVal mishiteiKamokuListDs As CZaiChohyoMishiteiKamokuListData) As Boolean
        Dim listRow() As DataRow
        Dim funRow As CZaiChohyoMishiteiKamokuListData.C_ZaiChohyoMishiteiKamokuListRow
        Dim Msg As New StringBuilder
        Dim i As Integer
        Dim temp As Integer = 0
        Dim conMark As String

        If mishiteiKamokuListDs.C_ZaiChohyoMishiteiKamokuList.Rows.Count > 0 Then
            ' Sorting is on the KamokuCodeChar text, so codes order as strings, for example "10"
            ' before "9".
            listRow = mishiteiKamokuListDs.C_ZaiChohyoMishiteiKamokuList.Select("", "KamokuCodeChar asc")
            For i = 0 To listRow.Length - 1
                funRow = DirectCast(listRow(i), CZaiChohyoMishiteiKamokuListData.C_ZaiChohyoMishiteiKamokuListRow)
                conMark = String.Empty
                ' Entries are laid out two per line: the first has no prefix, odd positions get a
                ' comma, and even positions after the first start a new line. Four entries
                ' therefore give "a,b", a new line, then "c,d".
                If temp > 0 Then
                    If temp Mod 2 = 0 Then
                        conMark = ControlChars.NewLine
                    Else
                        conMark = ","
                    End If
                End If
                ' Pads each name to 16 bytes as measured by LenB so the columns line up. A name
                ' wider than 16 gets no padding.
                Msg.AppendFormat("{0}{1}:{2}{3}", conMark, _
                                                          funRow.KamokuCodeChar, _
                                                          funRow.KamokuHyojiName, _
                                                          Space(Math.Max(0, 16 - ZaiFwUIUtil.LenB(funRow.KamokuHyojiName))))
                temp = temp + 1
            Next
            ' The built list is passed as the KamokuList parameter of the message, and only a No
            ' answer makes the method return True.
            If UIUtil.ShowMessage(UserContext, "Zai_Con_NotOutputKamoku1", "KamokuList", Msg.ToString(), "", "", "", "") = System.Windows.Forms.DialogResult.No Then
                Return True
            End If
        End If

        Return False
    End Function

End Class
