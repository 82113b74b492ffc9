' Fills the two sheets of a three-period cash flow Excel form, an analysis sheet and a totals
' sheet, from one result row and the current client context. OutputEdit opens the form through the
' report engine and reads the sign style from the first output-style row. It then selects each
' sheet by name and passes the matching amount and percent format strings to SetBunsekiHyo and
' then SetGokeiHyo. Both helpers cast the engine to EngineExcel to reach its XlsCreator, write a
' client header, build two-line captions for the current, prior and second-prior periods, and
' place each period's amounts into fixed cells with the chosen format. The form is closed in a
' Finally block, so FormClose runs even when opening or filling throws.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Exceptions
Imports Jalnorex.Ixvorio.Framework.Report.Utility
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports ExcelCreator
Imports System.Text


''' <summary>
''' Inherits ZaiFwEditBase, which supplies the UserContext read for the sheet headers and declares
''' the OutputEdit hook overridden below.
''' </summary>
<ClassVersionAttribute("1.2.4")> _
Public Class ZaiCfBunsekiHyoXlsOutputEdit
    Inherits ZaiFwEditBase

    ''' <summary>
    ''' Template name handed to report.FormOpen; the two sheet names below must exist in that form
    ''' for the Sheet calls to succeed.
    ''' </summary>
    Const Form As String = "ZaiCfBunsekiHyoOutputEdit"
    ''' <summary>
    ''' Sheet selected by exact name before SetBunsekiHyo writes, so every cell address in that
    ''' method refers to this sheet's layout.
    ''' </summary>
    Const BunsekiHyo As String = "３期キャッシュ・フロー分析表"
    ''' <summary>
    ''' Sheet selected before SetGokeiHyo writes; its cell addresses assume this layout.
    ''' </summary>
    Const GokeiHyo As String = "３期キャッシュ・フロー合計表"
    ''' <summary>
    ''' Replaces the numeric year whenever a period year equals 1, so that year prints as this
    ''' character instead of " 1".
    ''' </summary>
    Const GanNen As String = "元"
    ''' <summary>
    ''' Ji starts the first (start date) line of every period caption and Itaru starts the second
    ''' (end date) line.
    ''' </summary>
    Const Ji As String = "自"
    Const Itaru As String = "至"
    ''' <summary>
    ''' Nen, Tuki and Hi follow the year, month and day parts in each caption line, e.g. year 3,
    ''' month 4, day 1 gives " 3", Nen, " 4", Tuki, " 1", Hi.
    ''' </summary>
    Const Nen As String = "年"
    Const Tuki As String = "月"
    Const Hi As String = "日"
    ''' <summary>
    ''' Excel number format chosen when ShosaiFugoKbn is "0": thousands separators and a trailing
    ''' space, with negatives shown red and with a minus sign, e.g. -1234 shows as a red -1,234.
    ''' </summary>
    Const KingakuZeroFormatRed As String = "#,##0_ ;[赤]-#,##0_ "
    ''' <summary>
    ''' Used for any other ShosaiFugoKbn value. It matches the minus format, but negatives are red
    ''' with a leading △, e.g. -1234 shows as a red △1,234.
    ''' </summary>
    Const SankakuZeroFormatRed As String = "#,##0_ ;[赤]△#,##0_ "
    ''' <summary>
    ''' Paired with the minus amount format: two decimal places, and negatives get a literal "-"
    ''' before the number, e.g. -0.0512 shows as -5.12%. It has no colour section, so negative
    ''' percents are not turned red.
    ''' </summary>
    Const PercentFormatMinus As String = "0.00%;""-""0.00%" '小数点2位まで
    ''' <summary>
    ''' Paired with the △ amount format, e.g. -0.0512 shows as △5.12%.
    ''' </summary>
    Const PercentFormatSankaku As String = "0.00%;""△""0.00%" '小数点2位まで


    ''' ----------------------------------------------------------------------
    ''' <summary>
    '''     OutputEdit の処理を行います。</summary>
    ''' <param name="report">
    '''     ZaiCfBunsekiHyoXlsOutputEditを指定します。</param>
    ''' <param name="info">
    '''     OutputInfoItem を指定します。</param>
    ''' <remarks>
    ''' Excelを直接設定する場合にオーバーライドし以下にコーディングします。</remarks>
    ''' ----------------------------------------------------------------------
    Public Overrides Sub OutputEdit(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)

        ' The engine form must be opened before any sheet is selected, and the sheets are filled
        ' in a fixed order: analysis first, then totals. info.Customize must hold a
        ' ZaiCfBunsekiHyoXlsOutputResultData. Any other type makes the CType throw
        ' InvalidCastException, and the Finally still closes the form.
        Dim CustomInfo As ZaiCfBunsekiHyoXlsOutputResultData

        Try

            ' Opening must come before the Sheet calls below; the second argument is passed to the
            ' engine unchanged.
            report.FormOpen(Form, True)

            CustomInfo = CType(info.Customize, ZaiCfBunsekiHyoXlsOutputResultData)

            report.Sheet(BunsekiHyo)
            ' Only the first output-style row is read, so that table needs at least one row.
            ' Equals("0") is an exact string match: "0" selects the minus formats, and any other
            ' value, including an empty string, selects the △ formats.
            If CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).ShosaiFugoKbn.Equals("0") Then
                ' The amount and percent formats are passed as a pair, so both kinds of cell on a
                ' sheet show negatives the same way.
                Me.SetBunsekiHyo(report, CustomInfo, KingakuZeroFormatRed, PercentFormatMinus)
            Else
                Me.SetBunsekiHyo(report, CustomInfo, SankakuZeroFormatRed, PercentFormatSankaku)
            End If

            ' Switching sheets here makes SetGokeiHyo's cell addresses land on the totals sheet.
            ' Calling it before this Sheet call would write totals cells into the analysis sheet.
            report.Sheet(GokeiHyo)
            ' Same test as for the analysis sheet, so both sheets use one sign style.
            If CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).ShosaiFugoKbn.Equals("0") Then
                Me.SetGokeiHyo(report, CustomInfo, KingakuZeroFormatRed, PercentFormatMinus)
            Else
                Me.SetGokeiHyo(report, CustomInfo, SankakuZeroFormatRed, PercentFormatSankaku)
            End If

        Finally
            ' Runs on success and on any exception above, releasing the form opened by FormOpen.
            ' The exception is not caught here and still reaches the caller.
            report.FormClose()
            ' Clears only the local reference; the result object passed in info is untouched.
            CustomInfo = Nothing
        End Try

    End Sub

    ''' ----------------------------------------------------------------------
    ''' <summary>
    '''     キャッシュ・フロー分析表を設定します。</summary>
    ''' <param name="report">
    '''     ZaiCfBunsekiHyoXlsOutputEditを指定します。</param>
    ''' <param name="custominfo">
    '''     ZaiCfBunsekiHyoXlsOutputResultData を指定します。</param>
    ''' <remarks>
    ''' Excelを直接設定する場合にオーバーライドし以下にコーディングします。</remarks>
    ''' ----------------------------------------------------------------------
    Private Sub SetBunsekiHyo(ByVal report As Framework.Report.Engine.EngineBase, ByVal custominfo As ZaiCfBunsekiHyoXlsOutputResultData, ByVal format As String, ByVal percentformat As String)
        ' Fills the analysis sheet, which the caller must already have selected. A3 gets
        ' KomonsakiID joined directly to Name with no separator. Three period captions follow,
        ' then amounts in columns G (second-prior), O (prior) and W (current) of rows 48 to 73,
        ' then percent formats in columns M, U and AC. Only the first row of
        ' C_ZaiCfBunsekiHyoXlsOutputData is read, so it must exist. report must be an EngineExcel,
        ' otherwise the cast throws InvalidCastException.
        Dim xlscre As XlsCreator = CType(report, EngineExcel).xlsCreator
        Dim rep As EngineExcel = DirectCast(report, EngineExcel)

        '計算期間
        Dim CFBR = custominfo.BunsekiHyoXlsOutputDs.C_ZaiCfBunsekiHyoXlsOutputData(0)

        ' Exlに設定
        'ヘッダ
        xlscre.Cell("A3").Value = MyBase.UserContext.Komonsaki.KomonsakiID & MyBase.UserContext.Komonsaki.Name

        '計算期間
        Dim fromkeisan_GGG As String = NullReplace.NStr(CFBR.FromKeisanKikanGGG)
        ' The GGG texts pass through NullReplace.NStr and are otherwise used as they are. No space
        ' is added, so they sit directly against the year part in the caption.
        Dim tokeisan_GGG As String = NullReplace.NStr(CFBR.ToKeisanKikanGGG)

        ' Each date part is turned into text by the rules below and then concatenated into the
        ' caption. Every branch assigns its variable, so all six are set before the StringBuilder
        ' reads them.
        Dim fromkeisan_YY, fromkeisan_MM, fromkeisan_DD As String
        Dim tokeisan_YY, tokeisan_MM, tokeisan_DD As String

        ' Year 1 becomes GanNen, other years below 10 get one leading space, and years of 10 or
        ' more are used as they are: 1 gives GanNen, 7 gives " 7", 25 gives "25".
        If CFBR.FromKeisanKikanYY = 1 Then
            fromkeisan_YY = GanNen
        Else
            If CFBR.FromKeisanKikanYY < 10 Then
                fromkeisan_YY = " " & NullReplace.NStr(CFBR.FromKeisanKikanYY)
            Else
                fromkeisan_YY = NullReplace.NStr(CFBR.FromKeisanKikanYY)
            End If
        End If
        ' Months and days below 10 get a leading space so that single and double digits both take
        ' two characters, e.g. 4 gives " 4" and 11 gives "11". Unlike the year, a value of 1 has
        ' no special case here.
        If CFBR.FromKeisanKikanMM < 10 Then
            fromkeisan_MM = " " & NullReplace.NStr(CFBR.FromKeisanKikanMM)
        Else
            fromkeisan_MM = NullReplace.NStr(CFBR.FromKeisanKikanMM)
        End If
        If CFBR.FromKeisanKikanDD < 10 Then
            fromkeisan_DD = " " & NullReplace.NStr(CFBR.FromKeisanKikanDD)
        Else
            fromkeisan_DD = NullReplace.NStr(CFBR.FromKeisanKikanDD)
        End If

        ' The end date follows the same rules as the start date. The current period has no
        ' zero-year check, so its caption is always built and written.
        If CFBR.ToKeisanKikanYY = 1 Then
            tokeisan_YY = GanNen
        Else
            If CFBR.ToKeisanKikanYY < 10 Then
                tokeisan_YY = " " & NullReplace.NStr(CFBR.ToKeisanKikanYY)
            Else
                tokeisan_YY = NullReplace.NStr(CFBR.ToKeisanKikanYY)
            End If
        End If
        If CFBR.ToKeisanKikanMM < 10 Then
            tokeisan_MM = " " & NullReplace.NStr(CFBR.ToKeisanKikanMM)
        Else
            tokeisan_MM = NullReplace.NStr(CFBR.ToKeisanKikanMM)
        End If
        If CFBR.ToKeisanKikanDD < 10 Then
            tokeisan_DD = " " & NullReplace.NStr(CFBR.ToKeisanKikanDD)
        Else
            tokeisan_DD = NullReplace.NStr(CFBR.ToKeisanKikanDD)
        End If

        ' Builds a two-line caption: Ji, a space, GGG, year, Nen, month, Tuki, day, Hi, then a
        ' line feed and the same pattern led by Itaru for the end date. Example: GGG text E, start
        ' 3/4/1 and end 4/3/31 give "Ji E 3Nen 4Tuki 1Hi" over "Itaru E 4Nen 3Tuki31Hi", with each
        ' constant's character in place of its name.
        Dim userdate As New StringBuilder
        userdate.Append(Ji)
        userdate.Append(" ")
        userdate.Append(fromkeisan_GGG)
        userdate.Append(fromkeisan_YY)
        userdate.Append(Nen)
        userdate.Append(fromkeisan_MM)
        userdate.Append(Tuki)
        userdate.Append(fromkeisan_DD)
        userdate.Append(Hi)
        ' A bare line feed, with no carriage return, splits the caption into two lines inside one
        ' cell.
        userdate.Append(vbLf)
        userdate.Append(Itaru)
        userdate.Append(" ")
        userdate.Append(tokeisan_GGG)
        userdate.Append(tokeisan_YY)
        userdate.Append(Nen)
        userdate.Append(tokeisan_MM)
        userdate.Append(Tuki)
        userdate.Append(tokeisan_DD)
        userdate.Append(Hi)
        ' The same caption goes to the header cell AD3 and to V46, the heading of the
        ' current-period column block.
        xlscre.Cell("AD3").Value = userdate.ToString
        xlscre.Cell("V46").Value = userdate.ToString

        '前期期間
        Dim fromZenki_GGG As String = NullReplace.NStr(CFBR.FromZenkiKikanGGG)
        ' The prior-period GGG texts are read before the zero check below, so they are fetched
        ' even when no caption is built.
        Dim toZenki_GGG As String = NullReplace.NStr(CFBR.ToZenkiKikanGGG)

        Dim fromZenki_YY, fromZenki_MM, fromZenki_DD As String
        Dim toZenki_YY, toZenki_MM, toZenki_DD As String


        ' NInt turns the prior start year into an integer. A result of 0 is treated as "no prior
        ' period", and N46 is cleared instead of filled. Only the start year is checked; the prior
        ' amounts further down are written either way.
        If (NullReplace.NInt(CFBR.FromZenkiKikanYY) = 0) Then
            ' The empty string overwrites whatever the template holds in N46.
            xlscre.Cell("N46").Value = ""
        Else
            ' Same year, month and day rules as for the current period.
            If CFBR.FromZenkiKikanYY = 1 Then
                fromZenki_YY = GanNen
            Else
                If CFBR.FromZenkiKikanYY < 10 Then
                    fromZenki_YY = " " & NullReplace.NStr(CFBR.FromZenkiKikanYY)
                Else
                    fromZenki_YY = NullReplace.NStr(CFBR.FromZenkiKikanYY)
                End If
            End If
            If CFBR.FromZenkiKikanMM < 10 Then
                fromZenki_MM = " " & NullReplace.NStr(CFBR.FromZenkiKikanMM)
            Else
                fromZenki_MM = NullReplace.NStr(CFBR.FromZenkiKikanMM)
            End If
            If CFBR.FromZenkiKikanDD < 10 Then
                fromZenki_DD = " " & NullReplace.NStr(CFBR.FromZenkiKikanDD)
            Else
                fromZenki_DD = NullReplace.NStr(CFBR.FromZenkiKikanDD)
            End If

            If CFBR.ToZenkiKikanYY = 1 Then
                toZenki_YY = GanNen
            Else
                If CFBR.ToZenkiKikanYY < 10 Then
                    toZenki_YY = " " & NullReplace.NStr(CFBR.ToZenkiKikanYY)
                Else
                    toZenki_YY = NullReplace.NStr(CFBR.ToZenkiKikanYY)
                End If
            End If
            If CFBR.ToZenkiKikanMM < 10 Then
                toZenki_MM = " " & NullReplace.NStr(CFBR.ToZenkiKikanMM)
            Else
                toZenki_MM = NullReplace.NStr(CFBR.ToZenkiKikanMM)
            End If
            If CFBR.ToZenkiKikanDD < 10 Then
                toZenki_DD = " " & NullReplace.NStr(CFBR.ToZenkiKikanDD)
            Else
                toZenki_DD = NullReplace.NStr(CFBR.ToZenkiKikanDD)
            End If


            ' Built and written only in the Else branch, so N46 ends up holding either this
            ' caption or an empty string.
            Dim Zenkidate As New StringBuilder
            Zenkidate.Append(Ji)
            Zenkidate.Append(" ")
            Zenkidate.Append(fromZenki_GGG)
            Zenkidate.Append(fromZenki_YY)
            Zenkidate.Append(Nen)
            Zenkidate.Append(fromZenki_MM)
            Zenkidate.Append(Tuki)
            Zenkidate.Append(fromZenki_DD)
            Zenkidate.Append(Hi)
            Zenkidate.Append(vbLf)
            Zenkidate.Append(Itaru)
            Zenkidate.Append(" ")
            Zenkidate.Append(toZenki_GGG)
            Zenkidate.Append(toZenki_YY)
            Zenkidate.Append(Nen)
            Zenkidate.Append(toZenki_MM)
            Zenkidate.Append(Tuki)
            Zenkidate.Append(toZenki_DD)
            Zenkidate.Append(Hi)
            xlscre.Cell("N46").Value = Zenkidate.ToString

        End If

        '前前期期間
        Dim fromZZenki_GGG As String = NullReplace.NStr(CFBR.FromZenzenkiKikanGGG)
        ' Second-prior period, handled exactly like the prior one but captioned in F46.
        Dim toZZenki_GGG As String = NullReplace.NStr(CFBR.ToZenzenkiKikanGGG)

        Dim fromZZenki_YY, fromZZenki_MM, fromZZenki_DD As String
        Dim toZZenki_YY, toZZenki_MM, toZZenki_DD As String

        ' A zero start year clears F46, and the second-prior amounts in column G are still written
        ' below.
        If (NullReplace.NInt(CFBR.FromZenzenkiKikanYY) = 0) Then
            xlscre.Cell("F46").Value = ""

        Else
            If CFBR.FromZenzenkiKikanYY = 1 Then
                fromZZenki_YY = GanNen
            Else
                If CFBR.FromZenzenkiKikanYY < 10 Then
                    fromZZenki_YY = " " & NullReplace.NStr(CFBR.FromZenzenkiKikanYY)
                Else
                    fromZZenki_YY = NullReplace.NStr(CFBR.FromZenzenkiKikanYY)
                End If
            End If
            If CFBR.FromZenzenkiKikanMM < 10 Then
                fromZZenki_MM = " " & NullReplace.NStr(CFBR.FromZenzenkiKikanMM)
            Else
                fromZZenki_MM = NullReplace.NStr(CFBR.FromZenzenkiKikanMM)
            End If
            If CFBR.FromZenzenkiKikanDD < 10 Then
                fromZZenki_DD = " " & NullReplace.NStr(CFBR.FromZenzenkiKikanDD)
            Else
                fromZZenki_DD = NullReplace.NStr(CFBR.FromZenzenkiKikanDD)
            End If

            If CFBR.ToZenzenkiKikanYY = 1 Then
                toZZenki_YY = GanNen
            Else
                If CFBR.ToZenzenkiKikanYY < 10 Then
                    toZZenki_YY = " " & NullReplace.NStr(CFBR.ToZenzenkiKikanYY)
                Else
                    toZZenki_YY = NullReplace.NStr(CFBR.ToZenzenkiKikanYY)
                End If
            End If
            If CFBR.ToZenzenkiKikanMM < 10 Then
                toZZenki_MM = " " & NullReplace.NStr(CFBR.ToZenzenkiKikanMM)
            Else
                toZZenki_MM = NullReplace.NStr(CFBR.ToZenzenkiKikanMM)
            End If
            If CFBR.ToZenzenkiKikanDD < 10 Then
                toZZenki_DD = " " & NullReplace.NStr(CFBR.ToZenzenkiKikanDD)
            Else
                toZZenki_DD = NullReplace.NStr(CFBR.ToZenzenkiKikanDD)
            End If


            ' The second-prior caption goes to F46, left of the prior (N46) and current (V46)
            ' headings, so the three columns read oldest to newest.
            Dim ZZenkidate As New StringBuilder
            ZZenkidate.Append(Ji)
            ZZenkidate.Append(" ")
            ZZenkidate.Append(fromZZenki_GGG)
            ZZenkidate.Append(fromZZenki_YY)
            ZZenkidate.Append(Nen)
            ZZenkidate.Append(fromZZenki_MM)
            ZZenkidate.Append(Tuki)
            ZZenkidate.Append(fromZZenki_DD)
            ZZenkidate.Append(Hi)
            ZZenkidate.Append(vbLf)
            ZZenkidate.Append(Itaru)
            ZZenkidate.Append(" ")
            ZZenkidate.Append(toZZenki_GGG)
            ZZenkidate.Append(toZZenki_YY)
            ZZenkidate.Append(Nen)
            ZZenkidate.Append(toZZenki_MM)
            ZZenkidate.Append(Tuki)
            ZZenkidate.Append(toZZenki_DD)
            ZZenkidate.Append(Hi)
            xlscre.Cell("F46").Value = ZZenkidate.ToString

        End If

        '明細行行書式＋値
        '前前期期間
        xlscre.Cell("G48").Value = CFBR.ZenzenkiEigyokatsudoCF
        ' The Zenzenki operating cash flow figure is repeated in G48, G57, G61, G64, G68 and G72.
        ' Each copy gets the sign format passed in, and in each case Value is set first and Format
        ' second.
        xlscre.Cell("G48").Attr.Format = format
        xlscre.Cell("G57").Value = CFBR.ZenzenkiEigyokatsudoCF  '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("G57").Attr.Format = format
        xlscre.Cell("G61").Value = CFBR.ZenzenkiEigyokatsudoCF  '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("G61").Attr.Format = format
        xlscre.Cell("G64").Value = CFBR.ZenzenkiEigyokatsudoCF  '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("G64").Attr.Format = format
        xlscre.Cell("G68").Value = CFBR.ZenzenkiEigyokatsudoCF  '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("G68").Attr.Format = format
        xlscre.Cell("G72").Value = CFBR.ZenzenkiEigyokatsudoCF  '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("G72").Attr.Format = format
        xlscre.Cell("G49").Value = CFBR.ZenzenkiUriagedaka
        ' The sales figure goes only to row 49, while ZenzenkiJunrieki is written to rows 52, 53
        ' and 56.
        xlscre.Cell("G49").Attr.Format = format
        xlscre.Cell("G52").Value = CFBR.ZenzenkiJunrieki    '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("G52").Attr.Format = format
        xlscre.Cell("G53").Value = CFBR.ZenzenkiJunrieki  '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("G53").Attr.Format = format
        ' 追加
        xlscre.Cell("G56").Value = CFBR.ZenzenkiJunrieki  '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("G56").Attr.Format = format
        ' 追加
        xlscre.Cell("J53").Value = CFBR.ZenzenkiGenkashokyakuhi  '新訂正表(1.2.3版) 2014/04/04
        ' ZenzenkiGenkashokyakuhi goes to J53, beside the ZenzenkiJunrieki copy in G53, and again
        ' to G60.
        xlscre.Cell("J53").Attr.Format = format
        xlscre.Cell("G60").Value = CFBR.ZenzenkiGenkashokyakuhi  '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("G60").Attr.Format = format
        xlscre.Cell("G65").Value = CFBR.ZenzenkiRyudofusaiZandaka  '新訂正表(1.2.3版) 2014/04/04
        ' ZenzenkiRyudofusaiZandaka fills G65 and ZenzenkiChokiYurishifusaiZandaka fills G69, each
        ' directly below a copy of the operating cash flow.
        xlscre.Cell("G65").Attr.Format = format
        xlscre.Cell("G69").Value = CFBR.ZenzenkiChokiYurishifusaiZandaka  '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("G69").Attr.Format = format
        xlscre.Cell("I72").Value = CFBR.ZenzenkiRisokuShiharaigaku  '新訂正表(1.2.3版) 2014/04/04
        ' Row 72 carries three figures side by side: the operating cash flow in G72,
        ' ZenzenkiRisokuShiharaigaku in I72 and ZenzenkiZeikin in K72. The interest figure is
        ' repeated in G73.
        xlscre.Cell("I72").Attr.Format = format
        xlscre.Cell("G73").Value = CFBR.ZenzenkiRisokuShiharaigaku  '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("G73").Attr.Format = format
        xlscre.Cell("K72").Value = CFBR.ZenzenkiZeikin  '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("K72").Attr.Format = format

        '前期
        xlscre.Cell("O48").Value = CFBR.ZenkiEigyokatsudoCF
        xlscre.Cell("O48").Attr.Format = format
        xlscre.Cell("O57").Value = CFBR.ZenkiEigyokatsudoCF  '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("O57").Attr.Format = format
        xlscre.Cell("O61").Value = CFBR.ZenkiEigyokatsudoCF  '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("O61").Attr.Format = format
        xlscre.Cell("O64").Value = CFBR.ZenkiEigyokatsudoCF  '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("O64").Attr.Format = format
        xlscre.Cell("O68").Value = CFBR.ZenkiEigyokatsudoCF  '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("O68").Attr.Format = format
        xlscre.Cell("O72").Value = CFBR.ZenkiEigyokatsudoCF  '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("O72").Attr.Format = format
        xlscre.Cell("O49").Value = CFBR.ZenkiUriagedaka
        xlscre.Cell("O49").Attr.Format = format
        xlscre.Cell("O52").Value = CFBR.ZenkiJunrieki
        xlscre.Cell("O52").Attr.Format = format
        xlscre.Cell("O53").Value = CFBR.ZenkiJunrieki  '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("O53").Attr.Format = format
        ' 追加
        xlscre.Cell("O56").Value = CFBR.ZenkiJunrieki  '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("O56").Attr.Format = format
        ' 追加
        xlscre.Cell("R53").Value = CFBR.ZenkiGenkashokyakuhi  '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("R53").Attr.Format = format
        xlscre.Cell("O60").Value = CFBR.ZenkiGenkashokyakuhi  '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("O60").Attr.Format = format
        xlscre.Cell("O65").Value = CFBR.ZenkiRyudofusaiZandaka '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("O65").Attr.Format = format
        xlscre.Cell("O69").Value = CFBR.ZenkiChokiYurishifusaiZandaka '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("O69").Attr.Format = format
        xlscre.Cell("Q72").Value = CFBR.ZenkiRisokuShiharaigaku '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("Q72").Attr.Format = format
        xlscre.Cell("O73").Value = CFBR.ZenkiRisokuShiharaigaku '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("O73").Attr.Format = format
        xlscre.Cell("S72").Value = CFBR.ZenkiZeikin '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("S72").Attr.Format = format

        '当期
        xlscre.Cell("W48").Value = CFBR.TokiEigyokatsudoCF
        ' The current-period block is shifted a further eight columns (W, Y, Z, AA) and reads the
        ' Toki fields.
        xlscre.Cell("W48").Attr.Format = format
        xlscre.Cell("W57").Value = CFBR.TokiEigyokatsudoCF '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("W57").Attr.Format = format
        xlscre.Cell("W61").Value = CFBR.TokiEigyokatsudoCF '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("W61").Attr.Format = format
        xlscre.Cell("W64").Value = CFBR.TokiEigyokatsudoCF '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("W64").Attr.Format = format
        xlscre.Cell("W68").Value = CFBR.TokiEigyokatsudoCF '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("W68").Attr.Format = format
        xlscre.Cell("W72").Value = CFBR.TokiEigyokatsudoCF  '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("W72").Attr.Format = format
        xlscre.Cell("W49").Value = CFBR.TokiUriagedaka
        xlscre.Cell("W49").Attr.Format = format
        xlscre.Cell("W52").Value = CFBR.TokiJunrieki '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("W52").Attr.Format = format
        xlscre.Cell("W53").Value = CFBR.TokiJunrieki '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("W53").Attr.Format = format
        ' 追加
        xlscre.Cell("W56").Value = CFBR.TokiJunrieki '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("W56").Attr.Format = format
        ' 追加
        xlscre.Cell("Z53").Value = CFBR.TokiGenkashokyakuhi '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("Z53").Attr.Format = format
        xlscre.Cell("W60").Value = CFBR.TokiGenkashokyakuhi '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("W60").Attr.Format = format
        xlscre.Cell("W65").Value = CFBR.TokiRyudofusaiZandaka '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("W65").Attr.Format = format
        xlscre.Cell("W69").Value = CFBR.TokiChokiYurishifusaiZandaka '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("W69").Attr.Format = format
        xlscre.Cell("Y72").Value = CFBR.TokiRisokuShiharaigaku '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("Y72").Attr.Format = format
        xlscre.Cell("W73").Value = CFBR.TokiRisokuShiharaigaku '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("W73").Attr.Format = format
        xlscre.Cell("AA72").Value = CFBR.TokiZeikin '新訂正表(1.2.3版) 2014/04/04
        xlscre.Cell("AA72").Attr.Format = format

        '明細行% (2.00%; "△" 2 .00 %　小数点2桁まで)
        xlscre.Cell("M47").Attr.Format = percentformat
        ' Percent cells in rows 47, 51, 55, 59, 63, 67 and 71 of the second-prior block (column M)
        ' only receive a number format; this method writes no value into them.
        xlscre.Cell("M51").Attr.Format = percentformat
        xlscre.Cell("M55").Attr.Format = percentformat
        xlscre.Cell("M59").Attr.Format = percentformat
        xlscre.Cell("M63").Attr.Format = percentformat
        xlscre.Cell("M67").Attr.Format = percentformat
        xlscre.Cell("M71").Attr.Format = percentformat

        ' Column U gets the same seven percent formats for the prior-period block.
        xlscre.Cell("U47").Attr.Format = percentformat
        xlscre.Cell("U51").Attr.Format = percentformat
        xlscre.Cell("U55").Attr.Format = percentformat
        xlscre.Cell("U59").Attr.Format = percentformat
        xlscre.Cell("U63").Attr.Format = percentformat
        xlscre.Cell("U67").Attr.Format = percentformat
        xlscre.Cell("U71").Attr.Format = percentformat

        ' Column AC gets the same seven percent formats for the current-period block.
        xlscre.Cell("AC47").Attr.Format = percentformat
        xlscre.Cell("AC51").Attr.Format = percentformat
        xlscre.Cell("AC55").Attr.Format = percentformat
        xlscre.Cell("AC59").Attr.Format = percentformat
        xlscre.Cell("AC63").Attr.Format = percentformat
        xlscre.Cell("AC67").Attr.Format = percentformat
        xlscre.Cell("AC71").Attr.Format = percentformat

        ' Drops the local row reference; the dataset still holds the row.
        CFBR = Nothing

    End Sub

    ''' ----------------------------------------------------------------------
    ''' <summary>
    '''     キャッシュ・フロー合計表を設定します。</summary>
    ''' <param name="report">
    '''     ZaiCfBunsekiHyoXlsOutputEditを指定します。</param>
    ''' <param name="custominfo">
    '''     ZaiCfBunsekiHyoXlsOutputResultData を指定します。</param>
    ''' <remarks>
    ''' Excelを直接設定する場合にオーバーライドし以下にコーディングします。</remarks>
    ''' ----------------------------------------------------------------------
    Private Sub SetGokeiHyo(ByVal report As Framework.Report.Engine.EngineBase, ByVal custominfo As ZaiCfBunsekiHyoXlsOutputResultData, ByVal format As String, ByVal percentformat As String)
        ' Fills the totals sheet, which the caller must already have selected. B2 gets KomonsakiID
        ' joined to Name. Captions go in row 33 over columns C (second-prior), D (prior) and F
        ' (current), with five amounts per period in rows 34, 39, 44, 49 and 54 and percent
        ' formats in columns E and G. It reads the same first output row as SetBunsekiHyo and
        ' applies the same padding rules.
        Dim xlscre As XlsCreator = CType(report, EngineExcel).xlsCreator
        Dim rep As EngineExcel = DirectCast(report, EngineExcel)

        '計算期間
        Dim CFBR = custominfo.BunsekiHyoXlsOutputDs.C_ZaiCfBunsekiHyoXlsOutputData(0)

        ' Exlに設定
        'ヘッダ
        xlscre.Cell("B2").Value = MyBase.UserContext.Komonsaki.KomonsakiID & MyBase.UserContext.Komonsaki.Name

        '計算期間
        Dim fromkeisan_GGG As String = NullReplace.NStr(CFBR.FromKeisanKikanGGG)
        ' The GGG texts go into the caption without padding, as on the analysis sheet.
        Dim tokeisan_GGG As String = NullReplace.NStr(CFBR.ToKeisanKikanGGG)

        Dim fromkeisan_YY, fromkeisan_MM, fromkeisan_DD As String
        Dim tokeisan_YY, tokeisan_MM, tokeisan_DD As String

        ' Year rule as before: 1 gives GanNen, 2 to 9 gain a leading space, and 10 or more are
        ' used as they are.
        If CFBR.FromKeisanKikanYY = 1 Then
            fromkeisan_YY = GanNen
        Else
            If CFBR.FromKeisanKikanYY < 10 Then
                fromkeisan_YY = " " & NullReplace.NStr(CFBR.FromKeisanKikanYY)
            Else
                fromkeisan_YY = NullReplace.NStr(CFBR.FromKeisanKikanYY)
            End If
        End If
        If CFBR.FromKeisanKikanMM < 10 Then
            fromkeisan_MM = " " & NullReplace.NStr(CFBR.FromKeisanKikanMM)
        Else
            fromkeisan_MM = NullReplace.NStr(CFBR.FromKeisanKikanMM)
        End If
        If CFBR.FromKeisanKikanDD < 10 Then
            fromkeisan_DD = " " & NullReplace.NStr(CFBR.FromKeisanKikanDD)
        Else
            fromkeisan_DD = NullReplace.NStr(CFBR.FromKeisanKikanDD)
        End If

        If CFBR.ToKeisanKikanYY = 1 Then
            tokeisan_YY = GanNen
        Else
            If CFBR.ToKeisanKikanYY < 10 Then
                tokeisan_YY = " " & NullReplace.NStr(CFBR.ToKeisanKikanYY)
            Else
                tokeisan_YY = NullReplace.NStr(CFBR.ToKeisanKikanYY)
            End If
        End If
        ' Month and day below 10 get a leading space, e.g. 3 gives " 3".
        If CFBR.ToKeisanKikanMM < 10 Then
            tokeisan_MM = " " & NullReplace.NStr(CFBR.ToKeisanKikanMM)
        Else
            tokeisan_MM = NullReplace.NStr(CFBR.ToKeisanKikanMM)
        End If
        If CFBR.ToKeisanKikanDD < 10 Then
            tokeisan_DD = " " & NullReplace.NStr(CFBR.ToKeisanKikanDD)
        Else
            tokeisan_DD = NullReplace.NStr(CFBR.ToKeisanKikanDD)
        End If


        ' Same two-line layout as the analysis caption: the start date after Ji, a line feed, then
        ' the end date after Itaru.
        Dim userdate As New StringBuilder
        userdate.Append(Ji)
        userdate.Append(" ")
        userdate.Append(fromkeisan_GGG)
        userdate.Append(fromkeisan_YY)
        userdate.Append(Nen)
        userdate.Append(fromkeisan_MM)
        userdate.Append(Tuki)
        userdate.Append(fromkeisan_DD)
        userdate.Append(Hi)
        userdate.Append(vbLf)
        userdate.Append(Itaru)
        userdate.Append(" ")
        userdate.Append(tokeisan_GGG)
        userdate.Append(tokeisan_YY)
        userdate.Append(Nen)
        userdate.Append(tokeisan_MM)
        userdate.Append(Tuki)
        userdate.Append(tokeisan_DD)
        userdate.Append(Hi)
        ' Header cell H2 and the current column heading F33 both receive the current-period
        ' caption, with no zero-year check.
        xlscre.Cell("H2").Value = userdate.ToString

        xlscre.Cell("F33").Value = userdate.ToString

        '前前期期間
        Dim fromZZenki_GGG As String = NullReplace.NStr(CFBR.FromZenzenkiKikanGGG)
        Dim toZZenki_GGG As String = NullReplace.NStr(CFBR.ToZenzenkiKikanGGG)

        Dim fromZZenki_YY, fromZZenki_MM, fromZZenki_DD As String
        Dim toZZenki_YY, toZZenki_MM, toZZenki_DD As String

        ' A zero second-prior start year clears C33, while the column C amounts below are still
        ' written.
        If (NullReplace.NInt(CFBR.FromZenzenkiKikanYY) = 0) Then
            xlscre.Cell("C33").Value = ""

        Else
            If CFBR.FromZenzenkiKikanYY = 1 Then
                fromZZenki_YY = GanNen
            Else
                If CFBR.FromZenzenkiKikanYY < 10 Then
                    fromZZenki_YY = " " & NullReplace.NStr(CFBR.FromZenzenkiKikanYY)
                Else
                    fromZZenki_YY = NullReplace.NStr(CFBR.FromZenzenkiKikanYY)
                End If
            End If
            If CFBR.FromZenzenkiKikanMM < 10 Then
                fromZZenki_MM = " " & NullReplace.NStr(CFBR.FromZenzenkiKikanMM)
            Else
                fromZZenki_MM = NullReplace.NStr(CFBR.FromZenzenkiKikanMM)
            End If
            If CFBR.FromZenzenkiKikanDD < 10 Then
                fromZZenki_DD = " " & NullReplace.NStr(CFBR.FromZenzenkiKikanDD)
            Else
                fromZZenki_DD = NullReplace.NStr(CFBR.FromZenzenkiKikanDD)
            End If

            If CFBR.ToZenzenkiKikanYY = 1 Then
                toZZenki_YY = GanNen
            Else
                If CFBR.ToZenzenkiKikanYY < 10 Then
                    toZZenki_YY = " " & NullReplace.NStr(CFBR.ToZenzenkiKikanYY)
                Else
                    toZZenki_YY = NullReplace.NStr(CFBR.ToZenzenkiKikanYY)
                End If
            End If
            If CFBR.ToZenzenkiKikanMM < 10 Then
                toZZenki_MM = " " & NullReplace.NStr(CFBR.ToZenzenkiKikanMM)
            Else
                toZZenki_MM = NullReplace.NStr(CFBR.ToZenzenkiKikanMM)
            End If
            If CFBR.ToZenzenkiKikanDD < 10 Then
                toZZenki_DD = " " & NullReplace.NStr(CFBR.ToZenzenkiKikanDD)
            Else
                toZZenki_DD = NullReplace.NStr(CFBR.ToZenzenkiKikanDD)
            End If


            Dim ZZenkidate As New StringBuilder
            ZZenkidate.Append(Ji)
            ZZenkidate.Append(" ")
            ZZenkidate.Append(fromZZenki_GGG)
            ZZenkidate.Append(fromZZenki_YY)
            ZZenkidate.Append(Nen)
            ZZenkidate.Append(fromZZenki_MM)
            ZZenkidate.Append(Tuki)
            ZZenkidate.Append(fromZZenki_DD)
            ZZenkidate.Append(Hi)
            ZZenkidate.Append(vbLf)
            ZZenkidate.Append(Itaru)
            ZZenkidate.Append(" ")
            ZZenkidate.Append(toZZenki_GGG)
            ZZenkidate.Append(toZZenki_YY)
            ZZenkidate.Append(Nen)
            ZZenkidate.Append(toZZenki_MM)
            ZZenkidate.Append(Tuki)
            ZZenkidate.Append(toZZenki_DD)
            ZZenkidate.Append(Hi)
            ' C33 therefore holds either this caption or an empty string.
            xlscre.Cell("C33").Value = ZZenkidate.ToString

        End If

        ' Second-prior figures down column C: EigyokatsudoCF, ToshikatsudoCF, ZaimukatsudoCF,
        ' GenkinYokinZokagaku and GenkinYokinKishuZandaka, each formatted with the sign format.
        xlscre.Cell("C34").Value = CFBR.ZenzenkiEigyokatsudoCF
        xlscre.Cell("C34").Attr.Format = format
        xlscre.Cell("C39").Value = CFBR.ZenzenkiToshikatsudoCF
        xlscre.Cell("C39").Attr.Format = format
        xlscre.Cell("C44").Value = CFBR.ZenzenkiZaimukatsudoCF
        xlscre.Cell("C44").Attr.Format = format
        xlscre.Cell("C49").Value = CFBR.ZenzenkiGenkinYokinZokagaku
        xlscre.Cell("C49").Attr.Format = format
        xlscre.Cell("C54").Value = CFBR.ZenzenkiGenkinYokinKishuZandaka
        xlscre.Cell("C54").Attr.Format = format

        '前期期間
        Dim fromZenki_GGG As String = NullReplace.NStr(CFBR.FromZenkiKikanGGG)
        ' Here the prior caption is built after the second-prior amounts, the reverse of the
        ' analysis sheet. The order has no effect because each step writes different cells.
        Dim toZenki_GGG As String = NullReplace.NStr(CFBR.ToZenkiKikanGGG)

        Dim fromZenki_YY, fromZenki_MM, fromZenki_DD As String
        Dim toZenki_YY, toZenki_MM, toZenki_DD As String


        ' A zero prior start year clears D33 instead of building the caption.
        If (NullReplace.NInt(CFBR.FromZenkiKikanYY) = 0) Then
            xlscre.Cell("D33").Value = ""
        Else
            If CFBR.FromZenkiKikanYY = 1 Then
                fromZenki_YY = GanNen
            Else
                If CFBR.FromZenkiKikanYY < 10 Then
                    fromZenki_YY = " " & NullReplace.NStr(CFBR.FromZenkiKikanYY)
                Else
                    fromZenki_YY = NullReplace.NStr(CFBR.FromZenkiKikanYY)
                End If
            End If
            If CFBR.FromZenkiKikanMM < 10 Then
                fromZenki_MM = " " & NullReplace.NStr(CFBR.FromZenkiKikanMM)
            Else
                fromZenki_MM = NullReplace.NStr(CFBR.FromZenkiKikanMM)
            End If
            If CFBR.FromZenkiKikanDD < 10 Then
                fromZenki_DD = " " & NullReplace.NStr(CFBR.FromZenkiKikanDD)
            Else
                fromZenki_DD = NullReplace.NStr(CFBR.FromZenkiKikanDD)
            End If

            If CFBR.ToZenkiKikanYY = 1 Then
                toZenki_YY = GanNen
            Else
                If CFBR.ToZenkiKikanYY < 10 Then
                    toZenki_YY = " " & NullReplace.NStr(CFBR.ToZenkiKikanYY)
                Else
                    toZenki_YY = NullReplace.NStr(CFBR.ToZenkiKikanYY)
                End If
            End If
            If CFBR.ToZenkiKikanMM < 10 Then
                toZenki_MM = " " & NullReplace.NStr(CFBR.ToZenkiKikanMM)
            Else
                toZenki_MM = NullReplace.NStr(CFBR.ToZenkiKikanMM)
            End If
            If CFBR.ToZenkiKikanDD < 10 Then
                toZenki_DD = " " & NullReplace.NStr(CFBR.ToZenkiKikanDD)
            Else
                toZenki_DD = NullReplace.NStr(CFBR.ToZenkiKikanDD)
            End If


            Dim Zenkidate As New StringBuilder
            Zenkidate.Append(Ji)
            Zenkidate.Append(" ")
            Zenkidate.Append(fromZenki_GGG)
            Zenkidate.Append(fromZenki_YY)
            Zenkidate.Append(Nen)
            Zenkidate.Append(fromZenki_MM)
            Zenkidate.Append(Tuki)
            Zenkidate.Append(fromZenki_DD)
            Zenkidate.Append(Hi)
            Zenkidate.Append(vbLf)
            Zenkidate.Append(Itaru)
            Zenkidate.Append(" ")
            Zenkidate.Append(toZenki_GGG)
            Zenkidate.Append(toZenki_YY)
            Zenkidate.Append(Nen)
            Zenkidate.Append(toZenki_MM)
            Zenkidate.Append(Tuki)
            Zenkidate.Append(toZenki_DD)
            Zenkidate.Append(Hi)
            ' D33 holds the prior caption only when the start year was not zero.
            xlscre.Cell("D33").Value = Zenkidate.ToString

        End If


        ' Prior figures go to column D in the same five rows as column C.
        xlscre.Cell("D34").Value = CFBR.ZenkiEigyokatsudoCF
        xlscre.Cell("D34").Attr.Format = format
        xlscre.Cell("D39").Value = CFBR.ZenkiToshikatsudoCF
        xlscre.Cell("D39").Attr.Format = format
        xlscre.Cell("D44").Value = CFBR.ZenkiZaimukatsudoCF
        xlscre.Cell("D44").Attr.Format = format
        xlscre.Cell("D49").Value = CFBR.ZenkiGenkinYokinZokagaku
        xlscre.Cell("D49").Attr.Format = format
        xlscre.Cell("D54").Value = CFBR.ZenkiGenkinYokinKishuZandaka
        xlscre.Cell("D54").Attr.Format = format

        ' Current figures go to column F, under the F33 caption written above.
        xlscre.Cell("F34").Value = CFBR.TokiEigyokatsudoCF
        xlscre.Cell("F34").Attr.Format = format
        xlscre.Cell("F39").Value = CFBR.TokiToshikatsudoCF
        xlscre.Cell("F39").Attr.Format = format
        xlscre.Cell("F44").Value = CFBR.TokiZaimukatsudoCF
        xlscre.Cell("F44").Attr.Format = format
        xlscre.Cell("F49").Value = CFBR.TokiGenkinYokinZokagaku
        xlscre.Cell("F49").Attr.Format = format
        xlscre.Cell("F54").Value = CFBR.TokiGenkinYokinKishuZandaka
        xlscre.Cell("F54").Attr.Format = format

        ' Row 57 in C, D and F gets the amount format, but this method writes no value there.
        xlscre.Cell("C57").Attr.Format = format
        xlscre.Cell("D57").Attr.Format = format
        xlscre.Cell("F57").Attr.Format = format

        '明細行% (2.00%; "△" 2 .00 %　小数点2桁まで)
        xlscre.Cell("E34").Attr.Format = percentformat
        ' Column E, in rows 34, 39, 44, 49, 54 and 57, gets the percent format only, no value.
        xlscre.Cell("E39").Attr.Format = percentformat
        xlscre.Cell("E44").Attr.Format = percentformat
        xlscre.Cell("E49").Attr.Format = percentformat
        xlscre.Cell("E54").Attr.Format = percentformat
        xlscre.Cell("E57").Attr.Format = percentformat

        ' Column G gets the percent format in the same six rows, again without values.
        xlscre.Cell("G34").Attr.Format = percentformat
        xlscre.Cell("G39").Attr.Format = percentformat
        xlscre.Cell("G44").Attr.Format = percentformat
        xlscre.Cell("G49").Attr.Format = percentformat
        xlscre.Cell("G54").Attr.Format = percentformat
        xlscre.Cell("G57").Attr.Format = percentformat

        ' Releases the local row reference only.
        CFBR = Nothing

    End Sub

End Class
