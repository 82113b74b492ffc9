Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Kb.Data

''' <summary>
''' 五期比較限界利益　印字処理クラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiKbGokiHikakuGenkaiRiekiOutputEdit
    Inherits ZaiFwEditBase

    ''' <summary>
    ''' Form name handed to FormOpen for every page; the layout drawn by DrawInfo and
    ''' PositionSetting belongs to this form.
    ''' </summary>
    Private Const FORM As String = "ZaiKbGokiHikakuGenkaiRiekiOutputEdit"

    '印刷データテーブル
    Private reportData As ZaiKbGokiHikakuGenkaiRiekiOutputResultData = New ZaiKbGokiHikakuGenkaiRiekiOutputResultData
    '帳票様式詳細（金額表示単位、符号区分）
    Private outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow
    ''' <summary>
    ''' Set in PrintReport from ShosaiFugoKbn: False when it is "0" and True for any other value. It
    ''' is passed to RSetFormat for amounts, composition ratios and changes, but not for the rates,
    ''' which only reach RSetFormat when they are non-negative.
    ''' </summary>
    Private minusReplacement As Boolean

    ''' <summary>
    ''' 印刷処理
    ''' </summary>
    ''' <param name="Report">レポート制御クラス</param>
    ''' <param name="info">設定情報</param>
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, _
                                    ByVal info As OutputInfoItem)

        ' A Customize of another type throws InvalidCastException here. Nothing passes through the
        ' cast and then fails at the first reportData access in PrintReport.
        reportData = CType(info.Customize, ZaiKbGokiHikakuGenkaiRiekiOutputResultData)
        '帳票印字処理
        PrintReport(Report, info)

    End Sub

    ''' <summary>
    ''' 帳票印字処理
    ''' </summary>
    ''' <param name="report">レポート制御クラス</param>
    ''' <param name="info">設定情報</param>
    Private Sub PrintReport(ByVal report As EngineBase, _
                            ByVal info As OutputInfoItem)

        ' Same form name for every page, so each detail dataset produces one page of the identical
        ' layout.
        Dim FormTitle As String = FORM
        ' The same 13 is the third RSetFormat argument for every detail amount, ratio and rate
        ' below, so all those columns share one setting.
        Const Char13 As Integer = 13
        Dim GokiRows As CZaiGokiHikakuGenkaiRiekiHeaderData()
        Dim GokiRow As CZaiGokiHikakuGenkaiRiekiHeaderData.C_ZaiGokiHikakuGenkaiRiekiHeaderRow
        Dim MeisaiRows As CZaiGokiHikakuGenkaiRiekiMeisaiData()
        Dim MeisaiRow As CZaiGokiHikakuGenkaiRiekiMeisaiData.C_ZaiGokiHikakuGenkaiRiekiMeisaiRow
        Dim i As Integer
        Dim j As Integer

        '出力部課項目行番号
        Dim outputColumnNumber As Integer
        ' Both layers A and B are enabled on each page through LayerSet.
        Dim layer As String = "A,B"

        ' The header and detail arrays are parallel, and entry i of each feeds page i. The loop is
        ' bounded by the detail count but indexes the header array, so the header array needs at
        ' least as many entries as the detail array.
        GokiRows = reportData.GokiHikakuGenkaiRiekiHeaderDs
        MeisaiRows = reportData.GokiHikakuGenkaiRiekiMeisaiDs

        '帳票様式のデータを取得
        outputStyleRow = reportData.OutputStyleDs.M_ZaiOutputStyle(0)

        '符号区分
        If (outputStyleRow.ShosaiFugoKbn.Equals("0")) Then
            'マイナス値を▲で返す場合、△で返す場合
            minusReplacement = False
        Else
            '符号区分を考慮してマイナスの場合の符号を▲にする場合
            minusReplacement = True
        End If

        ' True only between FormOpen and FormClose of the current page, so Finally never closes a
        ' form twice.
        Dim formOpenFlg As Boolean = False
        Try
            'データ件数分印刷
            For i = 0 To MeisaiRows.Length - 1

                'フォーム開く
                report.FormOpen(FormTitle, True)
                ' Set immediately after FormOpen, so an exception in any later step of this page
                ' still closes the form.
                formOpenFlg = True

                ' 出力する帳票レイヤーを設定する
                report.LayerSet(layer)

                '色味の設定
                ColorSetting(report, info, ZaiFwConst.Category.A)

                'フォーム罫線印字
                DrawInfo(report, info, info.ClassName, "", 0D, False)
                ' Runs after DrawInfo with the same class name, before any text is written into
                ' the positioned fields.
                Me.PositionSetting(report, info, info.ClassName)

                'すべて太字
                SetBoldAll(report)

                '出力部課項目行番号初期化
                outputColumnNumber = 1

                'ヘッダー項目設定
                GokiRow = reportData.GokiHikakuGenkaiRiekiHeaderDs(i).C_ZaiGokiHikakuGenkaiRiekiHeader(0)

                '顧問先ID
                report.Text("KomonsakiID", GokiRow.KomonsakiID)
                '顧問先名
                report.Text("KomonsakiName", GokiRow.KomonsakiName)
                '提出元号
                report.Text("TeishutsuGengo", GokiRow.TeishutsuGengo)
                '提出年
                report.Text("TeishutsuNen", ReplaceGannen(GokiRow.TeishutsuNen))
                '提出月
                report.Text("TeishutsuTsuki", GokiRow.TeishutsuTsuki)
                '計区分
                report.Text("KeiKbn", GokiRow.KeiKbn)
                '科目タイトル1年号
                report.Text("GyoTitleEra1", GokiRow.GyoTitleEra1)
                '科目タイトル1年
                report.Text("GyoTitleNen1", ReplaceGannen(GokiRow.GyoTitleNen1))
                '科目タイトル１月
                report.Text("GyoTitleTsuki1", Strings.RSetFormat(GokiRow.GyoTitleTsuki1, "##", 2))
                '科目タイトル1
                report.Text("GyoTitle1", GokiRow.GyoTitle1)
                '科目タイトル2年号
                report.Text("GyoTitleEra2", GokiRow.GyoTitleEra2)
                '科目タイトル2年
                report.Text("GyoTitleNen2", ReplaceGannen(GokiRow.GyoTitleNen2))
                '科目タイトル2月
                report.Text("GyoTitleTsuki2", Strings.RSetFormat(GokiRow.GyoTitleTsuki2, "##", 2))
                '科目タイトル2
                report.Text("GyoTitle2", GokiRow.GyoTitle2)
                '科目タイトル3年号
                report.Text("GyoTitleEra3", GokiRow.GyoTitleEra3)
                '科目タイトル3年
                report.Text("GyoTitleNen3", ReplaceGannen(GokiRow.GyoTitleNen3))
                '科目タイトル3月
                report.Text("GyoTitleTsuki3", Strings.RSetFormat(GokiRow.GyoTitleTsuki3, "##", 2))
                '科目タイトル3
                report.Text("GyoTitle3", GokiRow.GyoTitle3)
                '科目タイトル4年号
                report.Text("GyoTitleEra4", GokiRow.GyoTitleEra4)
                '科目タイトル4年
                report.Text("GyoTitleNen4", ReplaceGannen(GokiRow.GyoTitleNen4))
                '科目タイトル4月
                report.Text("GyoTitleTsuki4", Strings.RSetFormat(GokiRow.GyoTitleTsuki4, "##", 2))
                '科目タイトル4
                report.Text("GyoTitle4", GokiRow.GyoTitle4)
                '科目タイトル5年号
                report.Text("GyoTitleEra5", GokiRow.GyoTitleEra5)
                '科目タイトル5年
                report.Text("GyoTitleNen5", ReplaceGannen(GokiRow.GyoTitleNen5))
                '科目タイトル5月
                report.Text("GyoTitleTsuki5", Strings.RSetFormat(GokiRow.GyoTitleTsuki5, "##", 2))
                '科目タイトル5
                report.Text("GyoTitle5", GokiRow.GyoTitle5)

                'タイトル項目設定
                report.Text("KamokuName2(1)", reportData.KomokuTitle)
                ' The same title text goes into both KamokuName2 slots, (1) and (2).
                report.Text("KamokuName2(2)", reportData.KomokuTitle)

                ' Rows are visited in stored order. Placement below assumes GyoRenban ascends
                ' through the rows, because outputColumnNumber only moves forward.
                For j = 0 To reportData.GokiHikakuGenkaiRiekiMeisaiDs(i).C_ZaiGokiHikakuGenkaiRiekiMeisai.Count - 1

                    ' Each detail row carries all five periods for one line of the report.
                    MeisaiRow = reportData.GokiHikakuGenkaiRiekiMeisaiDs(i).C_ZaiGokiHikakuGenkaiRiekiMeisai(j)

                    ' Walks outputColumnNumber forward until it passes this row's GyoRenban. Slots
                    ' skipped on the way stay blank. Example: the counter is 1 and the rows have
                    ' GyoRenban 1 and 3. Row 1 fills slot 1 and the counter becomes 2. For row 3,
                    ' slot 2 is skipped, slot 3 is filled, and the counter ends at 4. A row whose
                    ' GyoRenban is already below the counter, such as a duplicate or an
                    ' out-of-order row, fails the test and is not printed.
                    Do While MeisaiRow.GyoRenban >= outputColumnNumber

                        ' Only the slot equal to GyoRenban receives data; smaller slot numbers
                        ' just advance the counter.
                        If (MeisaiRow.GyoRenban = outputColumnNumber) Then

                            '構成比
                            If (MeisaiRow.GyoRenban = 11) Then
                                ' Row 11 gets a fixed upper composition ratio of 100.00 in periods
                                ' 1 to 4, but only when that period's header month is nonzero. A
                                ' month of 0 writes an empty string instead. Example:
                                ' GyoTitleTsuki1 = 0 leaves Koseihi1Jodan(11) blank.
                                If (GokiRow.GyoTitleTsuki1 = 0) Then
                                    report.Text("Koseihi1Jodan" & "(11)", "")
                                Else
                                    report.Text("Koseihi1Jodan" & "(11)", "100.00")
                                End If

                                If (GokiRow.GyoTitleTsuki2 = 0) Then
                                    report.Text("Koseihi2Jodan" & "(11)", "")
                                Else
                                    report.Text("Koseihi2Jodan" & "(11)", "100.00")
                                End If

                                If (GokiRow.GyoTitleTsuki3 = 0) Then
                                    report.Text("Koseihi3Jodan" & "(11)", "")
                                Else
                                    report.Text("Koseihi3Jodan" & "(11)", "100.00")
                                End If

                                If (GokiRow.GyoTitleTsuki4 = 0) Then
                                    report.Text("Koseihi4Jodan" & "(11)", "")
                                Else
                                    report.Text("Koseihi4Jodan" & "(11)", "100.00")
                                End If

                                ' Period 5 has no month check, so its upper ratio is always
                                ' 100.00.
                                report.Text("Koseihi5Jodan" & "(11)", "100.00")
                            End If

                            '構成比
                            If (MeisaiRow.GyoRenban = 34) Then
                                ' Row 34 follows the same rule as row 11: 100.00 per period when
                                ' the header month is nonzero, blank when it is 0, and always
                                ' 100.00 for period 5.
                                If (GokiRow.GyoTitleTsuki1 = 0) Then
                                    report.Text("Koseihi1Jodan" & "(34)", "")
                                Else
                                    report.Text("Koseihi1Jodan" & "(34)", "100.00")
                                End If

                                If (GokiRow.GyoTitleTsuki2 = 0) Then
                                    report.Text("Koseihi2Jodan" & "(34)", "")
                                Else
                                    report.Text("Koseihi2Jodan" & "(34)", "100.00")
                                End If

                                If (GokiRow.GyoTitleTsuki3 = 0) Then
                                    report.Text("Koseihi3Jodan" & "(34)", "")
                                Else
                                    report.Text("Koseihi3Jodan" & "(34)", "100.00")
                                End If

                                If (GokiRow.GyoTitleTsuki4 = 0) Then
                                    report.Text("Koseihi4Jodan" & "(34)", "")
                                Else
                                    report.Text("Koseihi4Jodan" & "(34)", "100.00")
                                End If

                                ' As with row 11, period 5 is written unconditionally.
                                report.Text("Koseihi5Jodan" & "(34)", "100.00")
                            End If

                            '項目名
                            report.Text("KamokuName" & "(" + outputColumnNumber.ToString + ")", MeisaiRow.KamokuName)
                            '１年目　金額
                            report.Text("Kingaku1" & "(" + outputColumnNumber.ToString + ")", Strings.RSetFormat(MeisaiRow.Kingaku1, "####,###,###", Char13, minusReplacement))
                            '１年目　構成比
                            If (MeisaiRow.Koseihi1 <> 0) Then
                                ' A nonzero ratio uses a pattern ending in 0.00, so a forced digit
                                ' always appears, e.g. 0.5 becomes 0.50. A zero ratio uses the
                                ' all-# pattern, which has no forced digit.
                                report.Text("Koseihi1" & "(" + outputColumnNumber.ToString + ")", Strings.RSetFormat(MeisaiRow.Koseihi1, "#####0.00", Char13, minusReplacement))
                            Else
                                report.Text("Koseihi1" & "(" + outputColumnNumber.ToString + ")", Strings.RSetFormat(MeisaiRow.Koseihi1, "######.##", Char13, minusReplacement))
                            End If
                            '２年目　金額
                            report.Text("Kingaku2" & "(" + outputColumnNumber.ToString + ")", Strings.RSetFormat(MeisaiRow.Kingaku2, "####,###,###", Char13, minusReplacement))
                            '２年目　構成比
                            If (MeisaiRow.Koseihi2 <> 0) Then
                                ' Same zero/nonzero pattern choice as period 1.
                                report.Text("Koseihi2" & "(" + outputColumnNumber.ToString + ")", Strings.RSetFormat(MeisaiRow.Koseihi2, "#####0.00", Char13, minusReplacement))
                            Else
                                report.Text("Koseihi2" & "(" + outputColumnNumber.ToString + ")", Strings.RSetFormat(MeisaiRow.Koseihi2, "######.##", Char13, minusReplacement))
                            End If
                            '２年目　前期増減
                            report.Text("ZenkiZougen2" & "(" + outputColumnNumber.ToString + ")", Strings.RSetFormat(MeisaiRow.ZenkiZogen2, "####,###,###", Char13, minusReplacement))
                            '２年目　率
                            If (MeisaiRow.Hiritsu2 <> 0) Then
                                ' A rate of 0 writes nothing, so the slot keeps whatever the form
                                ' holds. A positive rate is formatted. A negative rate prints as
                                ' dashes, e.g. Hiritsu2 = -3.5 gives "------".
                                If (0 <= MeisaiRow.Hiritsu2) Then
                                    ' No minusReplacement argument is passed, because only values
                                    ' of zero or above reach this call.
                                    report.Text("Hiritsu2" & "(" + outputColumnNumber.ToString + ")", Strings.RSetFormat(MeisaiRow.Hiritsu2, "#####0.00", Char13))
                                Else
                                    report.Text("Hiritsu2" & "(" + outputColumnNumber.ToString + ")", "------")
                                End If
                            End If
                            '３年目　金額
                            report.Text("Kingaku3" & "(" + outputColumnNumber.ToString + ")", Strings.RSetFormat(MeisaiRow.Kingaku3, "####,###,###", Char13, minusReplacement))
                            '３年目　構成比
                            If (MeisaiRow.Koseihi3 <> 0) Then
                                ' Same ratio rule as period 1; this period also has a change
                                ' amount and a rate.
                                report.Text("Koseihi3" & "(" + outputColumnNumber.ToString + ")", Strings.RSetFormat(MeisaiRow.Koseihi3, "#####0.00", Char13, minusReplacement))
                            Else
                                report.Text("Koseihi3" & "(" + outputColumnNumber.ToString + ")", Strings.RSetFormat(MeisaiRow.Koseihi3, "######.##", Char13, minusReplacement))
                            End If
                            '３年目　前期増減
                            report.Text("ZenkiZougen3" & "(" + outputColumnNumber.ToString + ")", Strings.RSetFormat(MeisaiRow.ZenkiZogen3, "####,###,###", Char13, minusReplacement))
                            '３年目　率
                            If (MeisaiRow.Hiritsu3 <> 0) Then
                                ' Same rate rule as period 2: zero skipped, negative shown as
                                ' dashes.
                                If (0 <= MeisaiRow.Hiritsu3) Then
                                    report.Text("Hiritsu3" & "(" + outputColumnNumber.ToString + ")", Strings.RSetFormat(MeisaiRow.Hiritsu3, "#####0.00", Char13))
                                Else
                                    report.Text("Hiritsu3" & "(" + outputColumnNumber.ToString + ")", "------")
                                End If
                            End If
                            '４年目　金額
                            report.Text("Kingaku4" & "(" + outputColumnNumber.ToString + ")", Strings.RSetFormat(MeisaiRow.Kingaku4, "####,###,###", Char13, minusReplacement))
                            '４年目　構成比
                            If (MeisaiRow.Koseihi4 <> 0) Then
                                ' Same ratio rule as the earlier periods.
                                report.Text("Koseihi4" & "(" + outputColumnNumber.ToString + ")", Strings.RSetFormat(MeisaiRow.Koseihi4, "#####0.00", Char13, minusReplacement))
                            Else
                                report.Text("Koseihi4" & "(" + outputColumnNumber.ToString + ")", Strings.RSetFormat(MeisaiRow.Koseihi4, "######.##", Char13, minusReplacement))
                            End If
                            '４年目　前期増減
                            report.Text("ZenkiZougen4" & "(" + outputColumnNumber.ToString + ")", Strings.RSetFormat(MeisaiRow.ZenkiZogen4, "####,###,###", Char13, minusReplacement))
                            '４年目　率
                            If (MeisaiRow.Hiritsu4 <> 0) Then
                                ' Same rate rule: zero skipped, negative shown as dashes.
                                If (0 <= MeisaiRow.Hiritsu4) Then
                                    report.Text("Hiritsu4" & "(" + outputColumnNumber.ToString + ")", Strings.RSetFormat(MeisaiRow.Hiritsu4, "#####0.00", Char13))
                                Else
                                    report.Text("Hiritsu4" & "(" + outputColumnNumber.ToString + ")", "------")
                                End If
                            End If
                            '５年目　金額
                            report.Text("Kingaku5" & "(" + outputColumnNumber.ToString + ")", Strings.RSetFormat(MeisaiRow.Kingaku5, "####,###,###", Char13, minusReplacement))
                            '５年目　構成比
                            If (MeisaiRow.Koseihi5 <> 0) Then
                                ' Same ratio rule for the last period.
                                report.Text("Koseihi5" & "(" + outputColumnNumber.ToString + ")", Strings.RSetFormat(MeisaiRow.Koseihi5, "#####0.00", Char13, minusReplacement))
                            Else
                                report.Text("Koseihi5" & "(" + outputColumnNumber.ToString + ")", Strings.RSetFormat(MeisaiRow.Koseihi5, "######.##", Char13, minusReplacement))
                            End If
                            '５年目　前期増減
                            report.Text("ZenkiZougen5" & "(" + outputColumnNumber.ToString + ")", Strings.RSetFormat(MeisaiRow.ZenkiZogen5, "####,###,###", Char13, minusReplacement))
                            '５年目　率
                            If (MeisaiRow.Hiritsu5 <> 0) Then
                                ' Same rate rule: zero skipped, negative shown as dashes.
                                If (0 <= MeisaiRow.Hiritsu5) Then
                                    report.Text("Hiritsu5" & "(" + outputColumnNumber.ToString + ")", Strings.RSetFormat(MeisaiRow.Hiritsu5, "#####0.00", Char13))
                                Else
                                    report.Text("Hiritsu5" & "(" + outputColumnNumber.ToString + ")", "------")
                                End If
                            End If

                        End If

                        ' The counter advances whether or not the slot was written; this is what
                        ' lets the loop skip over gaps between GyoRenban values.
                        outputColumnNumber += 1
                    Loop

                Next

                ' フォームを閉じる
                report.FormClose()
                ' Cleared after the normal close, so Finally does not close this page's form
                ' again.
                formOpenFlg = False

            Next

        Finally
            ' Reached with the flag still True only when an exception came between FormOpen and
            ' the normal FormClose.
            If formOpenFlg Then
                report.FormClose()
            End If
        End Try

    End Sub
End Class
