' Fills a summary report form with five year columns plus a sixth amount and ratio column, one
' page per detail dataset in the result data. OutputEdit stores that result data in the reportData
' field, and PrintReport then reads it. PrintReport reads the first output-style row to set the
' shared minusReplacement flag. For each page it opens the form, writes the header fields, then
' writes the detail rows into numbered layout rows matched by GyoRenban. It then writes the year
' labels a second time and closes the form. A flag records whether a page is open, so the Finally
' block closes only a form that an exception left open.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Kb.Data

Public Class ZaiKbYoyakuGokiBSPLOutputEdit
    Inherits ZaiFwEditBase

    ''' <summary>フォーム名</summary>
    Const FORM As String = "ZaiKbYoyakuGokiBSPLOutputEdit"

    ''' <summary>帳票出力データクラス</summary>
    Private reportData As New ZaiKbYoyakuGokiBSPLOutputResultData
    ''' <summary>帳票スタイルテーブル行</summary>
    Private outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow

    ''' <summary>マイナス記号置換区分</summary>
    Private minusReplacement As Boolean

    ''' <summary>
    ''' Casts info.Customize to the result type. Any other type makes DirectCast throw
    ''' InvalidCastException. The reportData field must be set here before PrintReport runs, because
    ''' PrintReport reads only the field and never reads info.Customize.
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, _
                         ByVal info As OutputInfoItem)

        ' データの取得
        reportData = DirectCast(info.Customize, ZaiKbYoyakuGokiBSPLOutputResultData)

        ' PrintReport reads reportData, which was just assigned, and refreshes minusReplacement on
        ' every call.
        PrintReport(Report, info)

    End Sub

    ''' <summary>
    ''' 帳票のレイアウトに従ってデータをセット
    ''' </summary>
    ''' <param name="report">ActiveReportエンジン</param>
    ''' <param name="info">帳票出力情報</param>
    ''' <remarks>ページ番号は出力順に振る。</remarks>
    Private Sub PrintReport(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        '----------------------------------------------------------------------------------
        'フォームの定義
        '----------------------------------------------------------------------------------
        Dim frm As String = FORM                                           'フォーム名
        'レイヤーの定義
        Dim layer As String = "A,B"                                           'A,Bレイヤー
        ' True only between FormOpen and FormClose of a page, so the Finally block can tell
        ' whether an exception left a form open and must close it.
        Dim FormAfter As Boolean = False

        '項部用変数
        Dim ZaiYoyakuGokiHeaderRow As CZaiYoyakuGokiBSPLHeaderData.C_ZaiYoyakuGokiBSPLHeaderRow
        ' The header and detail arrays are paired by index: page i uses header dataset i and
        ' detail dataset i. The header array therefore needs at least as many entries as the
        ' detail array, or indexing it throws.
        Dim ZaiYoyakuGokiHeaderDs As CZaiYoyakuGokiBSPLHeaderData()

        '明細部用変数
        Dim ZaiYoyakuGokiMeisaiRow As CZaiYoyakuGokiBSPLMeisaiData.C_ZaiYoyakuGokiBSPLMeisaiRow
        Dim ZaiYoyakuGokiMeisaiDs As CZaiYoyakuGokiBSPLMeisaiData()

        'データの取得
        ZaiYoyakuGokiHeaderDs = reportData.YoyakuGokiBSPLHeaderDs
        ' The length of the detail array sets the page count. The header array is indexed without
        ' any length check of its own.
        ZaiYoyakuGokiMeisaiDs = reportData.YoyakuGokiBSPLMeisaiDs

        'スタイルレコード取得
        outputStyleRow = reportData.OutputStyleDs.M_ZaiOutputStyle(0)

        'マイナス記号置換の判定
        If outputStyleRow.ShosaiFugoKbn.Equals("0") Then
            ' Only the exact string "0" turns replacement off. This flag is passed to RSetFormat
            ' only for amounts and for non-zero composition ratios; trend and ratio columns never
            ' receive it.
            minusReplacement = False
        Else
            ' Any other value, including an unexpected code, turns minus-sign replacement on.
            minusReplacement = True
        End If

        ' --------------------------------------------------------------------------------
        ' ページ単位ループ
        ' --------------------------------------------------------------------------------
        Try
            ' Each detail dataset becomes one page. An empty array opens no form and prints
            ' nothing.
            For i As Integer = 0 To ZaiYoyakuGokiMeisaiDs.Length - 1

                ' 出力前処理
                report.FormOpen(frm, True)
                ' Set immediately after FormOpen so that an exception in any later step of this
                ' page is caught by the Finally close.
                FormAfter = True

                ' Both layers A and B are enabled for every page before any colors, watermark or
                ' fields are written.
                report.LayerSet(layer)

                ' 色セット
                ColorSetting(report, info, ZaiFwConst.Category.TableCaption)

                '透かし書き出し
                DrawInfo(report, info, info.ClassName, "", 0D, False)

                '項目の書き出し
                PositionSetting(report, info, info.ClassName)

                '太字にする
                SetBoldAll(report)

                ' Gyo is the next 1-based layout row to fill. It restarts at 1 on every page
                ' because row numbers are per page.
                Dim Gyo As Integer = 1

                ' --------------------------------------------------------------------------------
                ' ヘッダー項目書き出し
                ' --------------------------------------------------------------------------------

                '１レコード目流用でよいので１行目を取得
                ZaiYoyakuGokiHeaderRow = reportData.YoyakuGokiBSPLHeaderDs(i).C_ZaiYoyakuGokiBSPLHeader(0)

                'Textコマンド定義(ヘッダー項目)
                report.Text("KomonsakiID", ZaiYoyakuGokiHeaderRow.KomonsakiID)               '顧問先ID
                ' The header values come from the first row of this page's header dataset, so
                ' every page shows the client and years of its own dataset.
                report.Text("KomonsakiName", ZaiYoyakuGokiHeaderRow.KomonsakiName)           '顧問先名

                ' Of the submission date parts, only the year goes through ReplaceGannen from the
                ' base class. The era, month and day are written as stored.
                report.Text("TeishutsuGengo", ZaiYoyakuGokiHeaderRow.TeishutsuGengo)            '提出日元号
                report.Text("TeishutsuNen", ReplaceGannen(ZaiYoyakuGokiHeaderRow.TeishutsuNen)) '提出日年
                report.Text("TeishutsuTsuki", ZaiYoyakuGokiHeaderRow.TeishutsuTsuki)            '提出日月
                report.Text("TeishutsuHi", ZaiYoyakuGokiHeaderRow.TeishutsuHi)                  '提出日日

                ' Each of the five year blocks follows the same pattern: era, year through
                ' ReplaceGannen, the month-range text, then the count written through SetNinzu
                ' rather than Text.
                report.Text("Nendo1Gengo", ZaiYoyakuGokiHeaderRow.Nendo1Gengo)               '年度１元号
                report.Text("Nendo1Nen", ReplaceGannen(ZaiYoyakuGokiHeaderRow.Nendo1Nen))    '年度１年
                report.Text("Nendo1", ZaiYoyakuGokiHeaderRow.Nendo1)                         '年度１月-月
                ' SetNinzu takes the field name and the raw value, leaving its formatting to the
                ' base class.
                SetNinzu(report, "Ninzu1", ZaiYoyakuGokiHeaderRow.Ninzu1)                    '年度１人数(月)

                report.Text("Nendo2Gengo", ZaiYoyakuGokiHeaderRow.Nendo2Gengo)               '年度２元号
                report.Text("Nendo2Nen", ReplaceGannen(ZaiYoyakuGokiHeaderRow.Nendo2Nen))    '年度２年
                report.Text("Nendo2", ZaiYoyakuGokiHeaderRow.Nendo2)                         '年度２月-月
                SetNinzu(report, "Ninzu2", ZaiYoyakuGokiHeaderRow.Ninzu2)                    '年度２人数(月)

                report.Text("Nendo3Gengo", ZaiYoyakuGokiHeaderRow.Nendo3Gengo)               '年度３元号
                report.Text("Nendo3Nen", ReplaceGannen(ZaiYoyakuGokiHeaderRow.Nendo3Nen))    '年度３年
                report.Text("Nendo3", ZaiYoyakuGokiHeaderRow.Nendo3)                         '年度３月-月
                SetNinzu(report, "Ninzu3", ZaiYoyakuGokiHeaderRow.Ninzu3)                    '年度３人数(月)

                report.Text("Nendo4Gengo", ZaiYoyakuGokiHeaderRow.Nendo4Gengo)               '年度４元号
                report.Text("Nendo4Nen", ReplaceGannen(ZaiYoyakuGokiHeaderRow.Nendo4Nen))    '年度４年
                report.Text("Nendo4", ZaiYoyakuGokiHeaderRow.Nendo4)                         '年度４月-月
                SetNinzu(report, "Ninzu4", ZaiYoyakuGokiHeaderRow.Ninzu4)                    '年度４人数(月)

                report.Text("Nendo5Gengo", ZaiYoyakuGokiHeaderRow.Nendo5Gengo)               '年度５元号
                report.Text("Nendo5Nen", ReplaceGannen(ZaiYoyakuGokiHeaderRow.Nendo5Nen))    '年度５年
                report.Text("Nendo5", ZaiYoyakuGokiHeaderRow.Nendo5)                         '年度５月-月
                SetNinzu(report, "Ninzu5", ZaiYoyakuGokiHeaderRow.Ninzu5)                    '年度５人数(月)

                ' --------------------------------------------------------------------------------
                '--明細項目書き出し
                ' --------------------------------------------------------------------------------
                For y As Integer = 0 To reportData.YoyakuGokiBSPLMeisaiDs(i).C_ZaiYoyakuGokiBSPLMeisai.Count - 1

                    ' Rows are taken in dataset order. The While loop below relies on GyoRenban
                    ' ascending through that order.
                    ZaiYoyakuGokiMeisaiRow = reportData.YoyakuGokiBSPLMeisaiDs(i).C_ZaiYoyakuGokiBSPLMeisai(y)

                    ' Advances Gyo until it passes this row's GyoRenban, leaving any skipped
                    ' layout rows blank. Example: Gyo is 1 and GyoRenban is 3, so rows 1 and 2 are
                    ' left empty, the row is written at 3, and Gyo ends at 4. A later row with
                    ' GyoRenban of 3 or lower never enters the loop and is not printed.
                    While (ZaiYoyakuGokiMeisaiRow.GyoRenban >= Gyo)

                        ' Writes only when Gyo reaches the row's own number; the passes before
                        ' that just step over gaps.
                        If (ZaiYoyakuGokiMeisaiRow.GyoRenban = Gyo) Then
                            'Textコマンド定義(明細項目)
                            report.Text("Kakko1(" + Gyo.ToString + ")", ZaiYoyakuGokiMeisaiRow.Kakko1)                      '科目名左括弧
                            ' Field names carry the layout row in parentheses, for example
                            ' "KamokuName(3)" for row 3.
                            report.Text("KamokuName(" + Gyo.ToString + ")", ZaiYoyakuGokiMeisaiRow.KamokuName)             '科目名
                            report.Text("Kakko2(" + Gyo.ToString + ")", ZaiYoyakuGokiMeisaiRow.Kakko2)                      '科目名右括弧
                            ' Amounts are right-aligned in a width of 13 with thousands grouping,
                            ' and minusReplacement decides how negatives are shown.
                            report.Text("Kingaku1(" + Gyo.ToString + ")", Strings.RSetFormat(ZaiYoyakuGokiMeisaiRow.Kingaku1, "####,###,###", 13, minusReplacement))    '年度1期首/決算額

                            ' A non-zero composition ratio uses a pattern with a forced integer
                            ' digit and two decimals, so 0.5 prints as "0.50". Zero uses an
                            ' all-optional pattern and omits the minus flag, so zero prints
                            ' differently from a real value.
                            If ZaiYoyakuGokiMeisaiRow.Koseihi1 <> 0 Then
                                report.Text("Koseihi1(" + Gyo.ToString + ")", Strings.RSetFormat(ZaiYoyakuGokiMeisaiRow.Koseihi1, "#####0.00", 13, minusReplacement))              '年度1構成比
                            Else
                                report.Text("Koseihi1(" + Gyo.ToString + ")", Strings.RSetFormat(ZaiYoyakuGokiMeisaiRow.Koseihi1, "######.##", 13))              '年度1構成比
                            End If

                            ' Trend values follow three cases. A negative value prints the fixed
                            ' dash string instead of a number. Zero uses the all-optional pattern.
                            ' A positive value uses the two-decimal pattern. No case passes the
                            ' minus flag, so a negative value never reaches RSetFormat.
                            If ZaiYoyakuGokiMeisaiRow.Susei1 >= 0 Then
                                If ZaiYoyakuGokiMeisaiRow.Susei1 = 0 Then
                                    report.Text("Susei1(" + Gyo.ToString + ")", Strings.RSetFormat(ZaiYoyakuGokiMeisaiRow.Susei1, "######.##", 13))                                '年度1推移
                                Else
                                    report.Text("Susei1(" + Gyo.ToString + ")", Strings.RSetFormat(ZaiYoyakuGokiMeisaiRow.Susei1, "#####0.00", 13))                                '年度1推移
                                End If
                            Else
                                ' Example: a trend of -3 shows "------" in this column instead of
                                ' a signed figure.
                                report.Text("Susei1(" + Gyo.ToString + ")", "------")                                '年度1推移
                            End If

                            ' Year 2 columns repeat the year 1 rules: a grouped amount, a ratio
                            ' split on zero, and a trend split on sign.
                            report.Text("Kingaku2(" + Gyo.ToString + ")", Strings.RSetFormat(ZaiYoyakuGokiMeisaiRow.Kingaku2, "####,###,###", 13, minusReplacement))    '年度2期首/決算額
                            If ZaiYoyakuGokiMeisaiRow.Koseihi2 <> 0 Then
                                report.Text("Koseihi2(" + Gyo.ToString + ")", Strings.RSetFormat(ZaiYoyakuGokiMeisaiRow.Koseihi2, "#####0.00", 13, minusReplacement))              '年度2構成比
                            Else
                                report.Text("Koseihi2(" + Gyo.ToString + ")", Strings.RSetFormat(ZaiYoyakuGokiMeisaiRow.Koseihi2, "######.##", 13))              '年度2構成比
                            End If

                            If ZaiYoyakuGokiMeisaiRow.Susei2 >= 0 Then
                                If ZaiYoyakuGokiMeisaiRow.Susei2 = 0 Then
                                    report.Text("Susei2(" + Gyo.ToString + ")", Strings.RSetFormat(ZaiYoyakuGokiMeisaiRow.Susei2, "######.##", 13))                                '年度2推移
                                Else
                                    report.Text("Susei2(" + Gyo.ToString + ")", Strings.RSetFormat(ZaiYoyakuGokiMeisaiRow.Susei2, "#####0.00", 13))                                '年度2推移
                                End If
                            Else
                                report.Text("Susei2(" + Gyo.ToString + ")", "------")                                '年度2推移
                            End If

                            ' Year 3 columns follow the same rules as year 1.
                            report.Text("Kingaku3(" + Gyo.ToString + ")", Strings.RSetFormat(ZaiYoyakuGokiMeisaiRow.Kingaku3, "####,###,###", 13, minusReplacement))    '年度3期首/決算額
                            If ZaiYoyakuGokiMeisaiRow.Koseihi3 <> 0 Then
                                report.Text("Koseihi3(" + Gyo.ToString + ")", Strings.RSetFormat(ZaiYoyakuGokiMeisaiRow.Koseihi3, "#####0.00", 13, minusReplacement))              '年度3構成比
                            Else
                                report.Text("Koseihi3(" + Gyo.ToString + ")", Strings.RSetFormat(ZaiYoyakuGokiMeisaiRow.Koseihi3, "######.##", 13))              '年度3構成比
                            End If

                            If ZaiYoyakuGokiMeisaiRow.Susei3 >= 0 Then
                                If ZaiYoyakuGokiMeisaiRow.Susei3 = 0 Then
                                    report.Text("Susei3(" + Gyo.ToString + ")", Strings.RSetFormat(ZaiYoyakuGokiMeisaiRow.Susei3, "######.##", 13))                                '年度3推移
                                Else
                                    report.Text("Susei3(" + Gyo.ToString + ")", Strings.RSetFormat(ZaiYoyakuGokiMeisaiRow.Susei3, "#####0.00", 13))                                '年度3推移
                                End If
                            Else
                                report.Text("Susei3(" + Gyo.ToString + ")", "------")                                '年度3推移
                            End If

                            ' Year 4 columns follow the same rules as year 1.
                            report.Text("Kingaku4(" + Gyo.ToString + ")", Strings.RSetFormat(ZaiYoyakuGokiMeisaiRow.Kingaku4, "####,###,###", 13, minusReplacement))    '年度4期首/決算額
                            If ZaiYoyakuGokiMeisaiRow.Koseihi4 <> 0 Then
                                report.Text("Koseihi4(" + Gyo.ToString + ")", Strings.RSetFormat(ZaiYoyakuGokiMeisaiRow.Koseihi4, "#####0.00", 13, minusReplacement))              '年度4構成比
                            Else
                                report.Text("Koseihi4(" + Gyo.ToString + ")", Strings.RSetFormat(ZaiYoyakuGokiMeisaiRow.Koseihi4, "######.##", 13))              '年度4構成比
                            End If

                            If ZaiYoyakuGokiMeisaiRow.Susei4 >= 0 Then
                                If ZaiYoyakuGokiMeisaiRow.Susei4 = 0 Then
                                    report.Text("Susei4(" + Gyo.ToString + ")", Strings.RSetFormat(ZaiYoyakuGokiMeisaiRow.Susei4, "######.##", 13))                                '年度4推移
                                Else
                                    report.Text("Susei4(" + Gyo.ToString + ")", Strings.RSetFormat(ZaiYoyakuGokiMeisaiRow.Susei4, "#####0.00", 13))                                '年度4推移
                                End If
                            Else
                                report.Text("Susei4(" + Gyo.ToString + ")", "------")                                '年度4推移
                            End If

                            ' Year 5 columns follow the same rules as year 1.
                            report.Text("Kingaku5(" + Gyo.ToString + ")", Strings.RSetFormat(ZaiYoyakuGokiMeisaiRow.Kingaku5, "####,###,###", 13, minusReplacement))    '年度5期首/決算額
                            If ZaiYoyakuGokiMeisaiRow.Koseihi5 <> 0 Then
                                report.Text("Koseihi5(" + Gyo.ToString + ")", Strings.RSetFormat(ZaiYoyakuGokiMeisaiRow.Koseihi5, "#####0.00", 13, minusReplacement))              '年度5構成比
                            Else
                                report.Text("Koseihi5(" + Gyo.ToString + ")", Strings.RSetFormat(ZaiYoyakuGokiMeisaiRow.Koseihi5, "######.##", 13))              '年度5構成比
                            End If

                            If ZaiYoyakuGokiMeisaiRow.Susei5 >= 0 Then
                                If ZaiYoyakuGokiMeisaiRow.Susei5 = 0 Then
                                    report.Text("Susei5(" + Gyo.ToString + ")", Strings.RSetFormat(ZaiYoyakuGokiMeisaiRow.Susei5, "######.##", 13))                                '年度5推移
                                Else
                                    report.Text("Susei5(" + Gyo.ToString + ")", Strings.RSetFormat(ZaiYoyakuGokiMeisaiRow.Susei5, "#####0.00", 13))                                '年度5推移
                                End If
                            Else
                                ' A negative year 5 trend also prints the fixed dash string.
                                report.Text("Susei5(" + Gyo.ToString + ")", "------")
                            End If

                            ' The sixth amount uses the same grouped width-13 format. Hiritsu
                            ' below follows the trend rules: a dash when negative and the
                            ' all-optional pattern when zero.
                            report.Text("Kingaku6(" + Gyo.ToString + ")", Strings.RSetFormat(ZaiYoyakuGokiMeisaiRow.Kingaku6, "####,###,###", 13, minusReplacement))    '平均
                            If ZaiYoyakuGokiMeisaiRow.Hiritsu >= 0 Then
                                If ZaiYoyakuGokiMeisaiRow.Hiritsu = 0 Then
                                    report.Text("Hiritsu(" + Gyo.ToString + ")", Strings.RSetFormat(ZaiYoyakuGokiMeisaiRow.Hiritsu, "######.##", 13))                            '比率
                                Else
                                    report.Text("Hiritsu(" + Gyo.ToString + ")", Strings.RSetFormat(ZaiYoyakuGokiMeisaiRow.Hiritsu, "#####0.00", 13))                            '比率
                                End If
                            Else
                                report.Text("Hiritsu(" + Gyo.ToString + ")", "------")                                '比率
                            End If

                        End If
                        ' Gyo advances on every pass, whether or not a row was written. After a
                        ' match it sits at GyoRenban + 1, so the next detail row resumes from
                        ' there.
                        Gyo = Gyo + 1
                    End While
                Next

                ' The same header row's year labels are written a second time to the Son-prefixed
                ' fields, again with the year through ReplaceGannen but with no counts.
                report.Text("SonNendo1Gengo", ZaiYoyakuGokiHeaderRow.Nendo1Gengo)               '年度１元号
                report.Text("SonNendo1Nen", ReplaceGannen(ZaiYoyakuGokiHeaderRow.Nendo1Nen))    '年度１年
                report.Text("SonNendo1", ZaiYoyakuGokiHeaderRow.Nendo1)                         '年度１月-月
                report.Text("SonNendo2Gengo", ZaiYoyakuGokiHeaderRow.Nendo2Gengo)               '年度２元号
                report.Text("SonNendo2Nen", ReplaceGannen(ZaiYoyakuGokiHeaderRow.Nendo2Nen))    '年度２年
                report.Text("SonNendo2", ZaiYoyakuGokiHeaderRow.Nendo2)                         '年度２月-月
                report.Text("SonNendo3Gengo", ZaiYoyakuGokiHeaderRow.Nendo3Gengo)               '年度３元号
                report.Text("SonNendo3Nen", ReplaceGannen(ZaiYoyakuGokiHeaderRow.Nendo3Nen))    '年度３年
                report.Text("SonNendo3", ZaiYoyakuGokiHeaderRow.Nendo3)                         '年度３月-月
                report.Text("SonNendo4Gengo", ZaiYoyakuGokiHeaderRow.Nendo4Gengo)               '年度４元号
                report.Text("SonNendo4Nen", ReplaceGannen(ZaiYoyakuGokiHeaderRow.Nendo4Nen))    '年度４年
                report.Text("SonNendo4", ZaiYoyakuGokiHeaderRow.Nendo4)                         '年度４月-月
                report.Text("SonNendo5Gengo", ZaiYoyakuGokiHeaderRow.Nendo5Gengo)               '年度５元号
                report.Text("SonNendo5Nen", ReplaceGannen(ZaiYoyakuGokiHeaderRow.Nendo5Nen))    '年度５年
                report.Text("SonNendo5", ZaiYoyakuGokiHeaderRow.Nendo5)                         '年度５月-月

                ' フォーム終了
                report.FormClose()
                ' Cleared right after a normal close so the Finally block does not close the same
                ' form a second time.
                FormAfter = False
            Next

        Finally
            ' Runs only when an exception stopped a page after FormOpen. The exception still
            ' propagates after the close.
            If FormAfter Then
                report.FormClose()
            End If
        End Try
    End Sub

End Class
