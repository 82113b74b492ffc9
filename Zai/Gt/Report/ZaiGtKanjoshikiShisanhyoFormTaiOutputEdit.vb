' Fills the ZaiGtKanjoshikiShisanhyoFormTaiOutputEdit report form from the
' ZaiGtShisanhyoFormOutputResultData passed in info.Customize. OutputEdit caches the data and the
' first output style row, and PrintReport then opens the form, runs the base-class colour,
' drawing, position and bold steps, writes the header, and places detail rows by GyoRenban into
' the "1" fields for HyoKbn 1 and the "2" fields for HyoKbn 2. The ratio column goes to Koseihi
' fields, and Fusen is written on every print. FormClose runs in a Finally block.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 貸借対照表単位レポートクラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiGtKanjoshikiShisanhyoFormTaiOutputEdit
    Inherits ZaiFwEditBase

    ' <summary>フォーム名</summary>
    Private Const FORM As String = "ZaiGtKanjoshikiShisanhyoFormTaiOutputEdit"

    ' <summary>
    ' コンストラクタ
    ' </summary>
    ' <remarks></remarks>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Set by OutputEdit before each print; PrintReport reads only this field, so a direct call
    ''' uses the default instance created here.
    ''' </summary>
    Private reportData As New ZaiGtShisanhyoFormOutputResultData()
    Private outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow
    ''' <summary>
    ''' Set from ShosaiFugoKbn in PrintReport and forwarded to every RSetFormat call.
    ''' </summary>
    Private minusReplacement As Boolean

    ' <summary>印刷処理（public)</summary>
    Public Overloads Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' A Customize of another type throws InvalidCastException here; Nothing casts to Nothing
        ' and fails on the next line.
        reportData = CType(info.Customize, ZaiGtShisanhyoFormOutputResultData)
        ' Only the first style row is used; an empty style table throws.
        outputStyleRow = reportData.OutputStyleDs.M_ZaiOutputStyle(0)
        PrintReport(report, info)
    End Sub

    ' <summary>印刷処理</summary>
    Public Sub PrintReport(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        Dim formName As String = FORM
        'レポートフォームに渡すレイヤー配列
        Dim LAYER As String = "A,B,C"

        ' The header and the detail rows are both taken from the dataset at this same index.
        Dim hairetsuNumber As Integer = reportData.HairetsuNumber

        ' Only the first header row is read.
        Dim headerData As CZaiShisanhyoFormHeaderData.C_ZaiShisanhyoFormHeaderRow = reportData.ShisanhyoFormHeaderDs(hairetsuNumber).C_ZaiShisanhyoFormHeader(0)
        Dim meisaiData As CZaiShisanhyoFormMeisaiData.C_ZaiShisanhyoFormMeisaiRow

        ' Re-reads the row OutputEdit set, so PrintReport gets a style row even if called on its
        ' own.
        outputStyleRow = reportData.OutputStyleDs.M_ZaiOutputStyle(0)
        ' The exact string "0" disables the replacement; every other value, even an empty string,
        ' enables it.
        If outputStyleRow.ShosaiFugoKbn.Equals("0") Then
            minusReplacement = False
        Else
            minusReplacement = True
        End If

        Try

            report.FormOpen(formName, True)

            report.LayerSet(LAYER)

            ColorSetting(report, info, ZaiFwConst.Category.Chohyo)

            '項目情報を描画する
            DrawInfo(report, info, info.ClassName, "", 0, False)

            '帳票項目の位置を設定する
            PositionSetting(report, info, info.ClassName)

            '画面で項目を太字に設定されている場合、レポート項目を太字にする
            SetBoldAll(report)

            ' ChohyoKbn 0 clears SeisanKbn and 1 writes the marker; other values leave the form's
            ' content as it is.
            If headerData.ChohyoKbn.Equals(0) Then
                report.Text("SeisanKbn", "")
            ElseIf headerData.ChohyoKbn.Equals(1) Then
                report.Text("SeisanKbn", "※精算表※")
            End If

            ' ヘッダー情報表示
            report.Text("RuikeiKbn1", headerData.RuisekiKbn1)
            report.Text("RuikeiKbn2", headerData.RuisekiKbn2)

            ' KomonsakiNumberOutputKbn False blanks the code, while the name on the following
            ' lines is always written.
            If outputStyleRow.KomonsakiNumberOutputKbn = False Then
                report.Text("KomonsakiID", String.Empty)
            Else
                report.Text("KomonsakiID", headerData.KomonsakiCode)
            End If

            report.Text("KomonsakiName", headerData.KomonsakiName)
            report.Text("FromJigyoNendoEra", headerData.FromJigyoNendoEra)
            ' ReplaceGannen is applied only to the year values; month and day go straight through.
            report.Text("FromJigyoNendoNen", ReplaceGannen(headerData.FromJigyoNendoYear))
            report.Text("FromJigyoNendoTsuki", headerData.FromJigyoNendoMonth)
            report.Text("FromJigyoNendoHi", headerData.FromJigyoNendoDay)
            report.Text("ToJigyoNendoEra", headerData.ToJigyoNendoEra)
            report.Text("ToJigyoNendoNen", ReplaceGannen(headerData.ToJigyoNendoYear))
            report.Text("ToJigyoNendoTsuki", headerData.ToJigyoNendoMonth)
            report.Text("ToJigyoNendoHi", headerData.ToJigyoNendoDay)
            report.Text("TeishutsuEra", headerData.OutputEra)
            report.Text("TeishutsuNen", ReplaceGannen(headerData.OutputNen))
            report.Text("TeishutsuTsuki", headerData.OutputTsuki)
            report.Text("Tsukisu", headerData.OutputTsukisu)
            report.Text("Tanni", headerData.Tanni)

            ' Next expected slot for each column, starting at 1; rows with GyoRenban below 1 never
            ' match.
            Dim gyoRenban1 As Integer = 1
            Dim gyoRenban2 As Integer = 1

            ' Stored row order matters, because the counters never move back.
            For meisaiIndex As Integer = 0 To reportData.ShisanhyoFormMeisaiDs(hairetsuNumber).C_ZaiShisanhyoFormMeisai.Count - 1
                meisaiData = reportData.ShisanhyoFormMeisaiDs(hairetsuNumber).C_ZaiShisanhyoFormMeisai(meisaiIndex)

                ' Rows with any HyoKbn other than 1 or 2 are not printed.
                If meisaiData.HyoKbn.Equals(1) Then
                    ' Runs while GyoRenban is at least the counter and writes only when they
                    ' match. Example: counter 2 and GyoRenban 4 skips 2 and 3, writes slot 4 and
                    ' leaves the counter at 5. A later row numbered 4 or lower is dropped.
                    Do Until Not meisaiData.GyoRenban >= gyoRenban1

                        If gyoRenban1.Equals(meisaiData.GyoRenban) Then

                            report.Text("KamokuName1(" & gyoRenban1.ToString() & ")", meisaiData.KamokuName)
                            report.Text("KamokuCode1(" & gyoRenban1.ToString() & ")", meisaiData.KamokuCode)
                            report.Text("ZenZandaka1(" & gyoRenban1.ToString() & ")", RSetFormat(meisaiData.ZengetsuZandaka, "###,###,###,###,##0", 19, minusReplacement))
                            report.Text("KariKingaku1(" & gyoRenban1.ToString() & ")", RSetFormat(meisaiData.KarikataHasseiGaku, "####,###,###,###", 16, minusReplacement))
                            report.Text("KashiKingaku1(" & gyoRenban1.ToString() & ")", RSetFormat(meisaiData.KashikataHasseiGaku, "####,###,###,###", 16, minusReplacement))

                            ' With ChohyoKbn 0 the pattern ends in 0, so a zero balance still
                            ' shows a digit; otherwise the all-# pattern has no forced digit.
                            If headerData.ChohyoKbn.Equals(0) Then
                                report.Text("Zandaka1(" & gyoRenban1.ToString() & ")", RSetFormat(meisaiData.TougetsuZandaka, "###,###,###,###,##0", 19, minusReplacement))
                            Else
                                report.Text("Zandaka1(" & gyoRenban1.ToString() & ")", RSetFormat(meisaiData.TougetsuZandaka, "###,###,###,###,###", 19, minusReplacement))
                            End If

                            ' A zero ratio uses the pattern without forced digits and a positive
                            ' one shows two decimals. A negative ratio shows dashes when
                            ' ShisanhyoRedKouseihiKbn is False and a formatted value when it is
                            ' True.
                            If 0 <= meisaiData.Kouseihi Then

                                If meisaiData.Kouseihi = 0 Then
                                    report.Text("Koseihi1(" & gyoRenban1.ToString() & ")", RSetFormat(meisaiData.Kouseihi, "######.##", 9, minusReplacement))
                                Else
                                    report.Text("Koseihi1(" & gyoRenban1.ToString() & ")", RSetFormat(meisaiData.Kouseihi, "#####0.00", 9, minusReplacement))
                                End If

                            ElseIf outputStyleRow.ShisanhyoRedKouseihiKbn = False Then
                                report.Text("Koseihi1(" & gyoRenban1.ToString() & ")", "------")
                            ElseIf outputStyleRow.ShisanhyoRedKouseihiKbn = True Then
                                report.Text("Koseihi1(" & gyoRenban1.ToString() & ")", RSetFormat(meisaiData.Kouseihi, "#####0.00", 9, minusReplacement))

                            End If

                        End If
                        ' The counter grows on every pass, so unmatched slot numbers are left
                        ' blank.
                        gyoRenban1 += 1
                    Loop
                ElseIf meisaiData.HyoKbn.Equals(2) Then
                    ' Same forward-only placement as the HyoKbn 1 branch, with its own counter.
                    Do Until Not meisaiData.GyoRenban >= gyoRenban2
                        If meisaiData.GyoRenban.Equals(gyoRenban2) Then

                            report.Text("KamokuName2(" & gyoRenban2.ToString() & ")", meisaiData.KamokuName)
                            report.Text("KamokuCode2(" & gyoRenban2.ToString() & ")", meisaiData.KamokuCode)
                            report.Text("ZenZandaka2(" & gyoRenban2.ToString() & ")", RSetFormat(meisaiData.ZengetsuZandaka, "###,###,###,###,##0", 19, minusReplacement))
                            report.Text("KariKingaku2(" & gyoRenban2.ToString() & ")", RSetFormat(meisaiData.KarikataHasseiGaku, "####,###,###,###", 16, minusReplacement))
                            report.Text("KashiKingaku2(" & gyoRenban2.ToString() & ")", RSetFormat(meisaiData.KashikataHasseiGaku, "####,###,###,###", 16, minusReplacement))

                            If headerData.ChohyoKbn.Equals(0) Then
                                report.Text("Zandaka2(" & gyoRenban2.ToString() & ")", RSetFormat(meisaiData.TougetsuZandaka, "###,###,###,###,##0", 19, minusReplacement))
                            Else
                                report.Text("Zandaka2(" & gyoRenban2.ToString() & ")", RSetFormat(meisaiData.TougetsuZandaka, "###,###,###,###,###", 19, minusReplacement))

                            End If

                            If 0 <= meisaiData.Kouseihi Then

                                If meisaiData.Kouseihi = 0 Then
                                    report.Text("Koseihi2(" & gyoRenban2.ToString() & ")", RSetFormat(meisaiData.Kouseihi, "######.##", 9, minusReplacement))
                                Else
                                    report.Text("Koseihi2(" & gyoRenban2.ToString() & ")", RSetFormat(meisaiData.Kouseihi, "#####0.00", 9, minusReplacement))
                                End If

                            ElseIf outputStyleRow.ShisanhyoRedKouseihiKbn = False Then

                                report.Text("Koseihi2(" & gyoRenban2.ToString() & ")", "------")
                            ElseIf outputStyleRow.ShisanhyoRedKouseihiKbn = True Then

                                report.Text("Koseihi2(" & gyoRenban2.ToString() & ")", RSetFormat(meisaiData.Kouseihi, "#####0.00", 9, minusReplacement))
                            End If

                        End If

                        gyoRenban2 += 1
                    Loop

                End If

            Next

            ' The office name is cleared unless JimushoNameOutputKbn is set.
            If outputStyleRow.JimushoNameOutputKbn = False Then
                report.Text("JimushoName", String.Empty)
            Else
                report.Text("JimushoName", headerData.JimushoName)
            End If

            ' Label1_c1 is shown for 1 and hidden for 0; other values keep the form setting.
            If reportData.OutputSyugouKbn.Equals(1) Then
                report.Visible("Label1_c1", True)
            ElseIf reportData.OutputSyugouKbn.Equals(0) Then
                report.Visible("Label1_c1", False)
            End If

            ' Written on every print, with no condition on OutputTaiKbn.
            report.Text("Fusen", headerData.Fusen)

        Finally

            ' Reached after an exception too, so the form is closed in every case.
            report.FormClose()

        End Try

    End Sub

End Class
