' Fills a paged journal-ledger (仕訳日記帳) report on the report engine from a result object passed in
' through the output info. OutputEdit stores that object and its first output-style row in fields,
' then calls PrintReport. PrintReport reads the style flags once to choose the form ID, the layer
' list, sign handling and tax display, then walks the header, detail and total arrays in step by
' one shared index. Each page is opened with FormOpen and given layers, common info, position and
' bold settings and the client header, then filled row by row up to MaxRow rows, with four total
' rows after the last detail of each header. New pages start when rows run out, when the totals
' would not fit, and between headers when the client codes change or monthly paging is on; with
' OutputDataFlg off, a single empty page is still produced.
Option Strict Off
Option Explicit On
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' PrintReport depends on both fields below being set, and OutputEdit sets them before calling it;
''' helpers such as DrawInfo, PositionSetting, SetBoldAll and RSetFormatWithBrackets are called
''' unqualified.
''' </summary>
Public Class ZaiGtShiwakeNikkichoOutputEdit
    Inherits ZaiFwEditBase

    ''' <summary> 帳票項目ＩＤ </summary>
    Private Const Form1 As String = "ZaiGtShiwakeNikkichoOutputEdit"

    ''' <summary> 帳票項目ＩＤ 仕訳日記帳で伝票番号を出力する場合 </summary>
    Private Const Form2 As String = "ZaiGtShiwakeNikkichoOutputEdit2"

    ''' <summary> レイヤー </summary>
    Private Const Layer1 As String = "A,I,J,B,C,D,E,K"

    ''' <summary> レイヤー ※仕訳日記帳で「仮払消費税額」から「住民税」の残高合計を表示する場合 </summary>
    Private Const Layer2 As String = "A,I,J,F,G,H,K"

    ''' <summary> 合計出力回数 </summary>
    Private Const MaxRow As Integer = 40

    ''' <summary> レポート用データクラス </summary>
    Private reportData As ZaiGtShiwakeNikkichoOutputResultData = New ZaiGtShiwakeNikkichoOutputResultData()
    ''' <summary>
    ''' Row 0 of the output-style table; the style switches in PrintReport read this row. Unlike
    ''' reportData it is not cleared after output, so it keeps the last run's row until the next
    ''' OutputEdit replaces it.
    ''' </summary>
    Private outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow

    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        Try
            ' CType throws if Customize holds a different type; the object carries the style rows,
            ' the header/detail/total arrays and the flags PrintReport uses.
            reportData = CType(info.Customize, ZaiGtShiwakeNikkichoOutputResultData)
            ' Only the first style row is used, and indexing it needs the table to have at least
            ' one row.
            Me.outputStyleRow = reportData.OutputStyleDs.M_ZaiOutputStyle(0)

            ' 帳票出力
            Call PrintReport(report, info)

        Finally
            ' Runs even if printing throws, so the result object is not held between runs.
            Me.reportData = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' 帳票作成処理
    ''' </summary>
    Public Sub PrintReport(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' Tracks whether a form is open, so the Finally blocks close it after an exception without
        ' closing it twice.
        Dim bFormOpen As Boolean
        ' Set only after the totals of the last header are written; it ends the outer page loop.
        Dim mblnEof As Boolean

        Dim sFormID As String
        ' A true NikkiDenpyoNumberKbn selects Form1 and false selects Form2; the chosen ID is
        ' reused for every page opened below, including pages opened mid-loop for totals.
        If Me.outputStyleRow.NikkiDenpyoNumberKbn Then
            sFormID = Form1
        Else
            sFormID = Form2
        End If

        Dim sTekiyou As String
        Dim lLayers As String

        ' The same NikkiKamokuCodeKbn flag later decides whether the no-account/no-department case
        ' also fills name field 8, so layer choice and field filling stay paired.
        If Me.outputStyleRow.NikkiKamokuCodeKbn Then
            lLayers = Layer1
        Else
            lLayers = Layer2
        End If

        ' Reads the style through the data set instead of outputStyleRow, but it is the same row
        ' 0.
        If Me.reportData.OutputStyleDs.M_ZaiOutputStyle(0).NikkiKazeiKbnOutputKbn = "2" OrElse
           Me.reportData.OutputStyleDs.M_ZaiOutputStyle(0).NikkiKazeiKbnOutputKbn = "3" Then
            ' Removes layer K for kbn "2" or "3", e.g. "A,I,J,F,G,H,K" becomes "A,I,J,F,G,H"; the
            ' search text includes the comma, so no other entry is touched.
            lLayers = lLayers.Replace(",K", "")
        End If

        Dim iDetailCount As Integer
        Dim bFugoFlg As Boolean = False

        ' bFugoFlg is passed to every amount formatter, so this one setting governs sign output
        ' for detail and total amounts alike.
        If (Me.outputStyleRow.ShosaiFugoKbn.Equals("1")) Then
            bFugoFlg = True
        End If

        Dim bullIsShohizei As Boolean

        ' "2" forces the tax-exclusive layout (KingakuU plus ShohizeiKingaku), "1" forces the
        ' single Kingaku field, and any other value defers to IsShohizeigakuOutput.
        If Me.outputStyleRow.NikkiZeigakuGedanOutputKbn = "2" Then
            '計算時、税額積上げ
            bullIsShohizei = True
        ElseIf Me.outputStyleRow.NikkiZeigakuGedanOutputKbn = "1" Then
            '計算時、税込
            bullIsShohizei = False
        Else
            bullIsShohizei = Me.IsShohizeigakuOutput
        End If

        iDetailCount = 0

        '40行で１画面の、レポートの場合で
        '計算が多い、少ないは関連が出てしまう項目なので、まずは帳票の作り、文字数制限設定で
        'テストやら運用で問題点が出れば、原理的なレポート構成の変更を考える
        '合計が３つだからとか、縦の行構成なら、論理的合算で変更処理で全体変更がでる恐れあり

        '何か仕訳摘要設定のサイクリック出力機能で複数行出力パターンなど、考慮なし
        '空行ありとか、空行なしとか

        Dim iCount As Integer = 0
        ' Counts detail rows across every header's table, so the progress maximum grows by the
        ' same number of steps the detail loop later adds, one per detail row.
        If (Not (Me.reportData.ShiwakeNikkichoMeisaiDs Is Nothing)) Then
            For Each topTable As CZaiShiwakeNikkichoMeisaiData In Me.reportData.ShiwakeNikkichoMeisaiDs
                iCount += topTable.C_ZaiShiwakeNikkichoMeisai.Rows.Count
            Next
        End If

        ReportCommonInfo.Instance.ProgressMaxValue += iCount

        '存在しない場合でも１件帳票を出力する
        If Not Me.reportData.OutputDataFlg Then
            ' With OutputDataFlg off, one page is still produced with layers and common info but
            ' no client header, rows or page number.
            Try
                ' 帳票表示
                Call report.FormOpen(sFormID, True)

                ' フォームオープン
                bFormOpen = True

                ' レイヤ設定
                Call report.LayerSet(lLayers)

                ' 帳票共通情報の設定
                Call DrawInfo(report, info, info.ClassName, "", 0, False)

                ' Every page in this method is set up in the same order: FormOpen, LayerSet,
                ' DrawInfo, PositionSetting, SetBoldAll.
                Call PositionSetting(report, info, info.ClassName)
                Call SetBoldAll(report)

            Finally
                If bFormOpen Then
                    Call report.FormClose()
                    bFormOpen = False
                End If
            End Try

        Else

            Dim vHeader() As CZaiShiwakeNikkichoHeaderData
            Dim vMeisai() As CZaiShiwakeNikkichoMeisaiData
            Dim vGokei() As CZaiShiwakeNikkichoGokeiData

            ' The three arrays are indexed by the same iHeader, so a header, its detail table and
            ' its total table must sit at the same position, and each total table needs at least
            ' four rows.
            vHeader = Me.reportData.ShiwakeNikkichoHeaderDs
            vMeisai = Me.reportData.ShiwakeNikkichoMeisaiDs
            vGokei = Me.reportData.ShiwakeNikkichoGokeiDs

            Dim iPage As Integer = 1
            Dim iDetail As Integer = 0
            Dim iHeader As Integer = 0
            Dim vRowMeisai As CZaiShiwakeNikkichoMeisaiData.C_ZaiShiwakeNikkichoMeisaiRow
            ' Primed with the first header before the loop. It is later moved one header ahead
            ' when page breaks are decided, so at the top of each page it already holds the header
            ' whose rows follow.
            Dim drHead As CZaiShiwakeNikkichoHeaderData.C_ZaiGtShiwakeNikkichoHeaderRow = vHeader(iHeader).C_ZaiGtShiwakeNikkichoHeader(0)

            '伝票表示の場合
            Dim mflgChoboDenpyou As Boolean = Me.reportData.DenshiChoboShiyoKbn

            ' Each pass prints one page, plus any page opened inside for overflowing totals;
            ' iPage, iHeader, iDetail and drHead carry over between passes.
            Do While Not mblnEof
                Try
                    ' 帳票表示
                    Call report.FormOpen(sFormID, True)

                    ' フォームオープン
                    bFormOpen = True

                    Dim isKariHojo As Boolean
                    Dim isKariBumon As Boolean
                    Dim isKashiHojo As Boolean
                    Dim isKashiBumon As Boolean

                    ' 前ページの取引日付の設定
                    sTekiyou = ""

                    ' レイヤ設定
                    Call report.LayerSet(lLayers)

                    ' 帳票共通情報の設定
                    Call DrawInfo(report, info, info.ClassName, "", 0, False)

                    Call PositionSetting(report, info, info.ClassName)
                    Call SetBoldAll(report)

                    report.Text("KomonsakiID(1)", drHead.KomonsakiCode1)
                    report.Text("KomonsakiName(1)", drHead.KomonsakiName1)
                    report.Text("KomonsakiID(2)", drHead.KomonsakiCode2)
                    report.Text("KomonsakiName(2)", drHead.KomonsakiName2)

                    report.Text("Page", iPage)

                    If Me.outputStyleRow.NikkiChangePageMonthlyKbn Then
                        ' {1,2} right-aligns the month in two characters, so month 4 renders as "
                        ' 4月分" and month 12 as "12月分".
                        report.Text("TeisyutsuHizuke", String.Format("{0}{1,2}月分{2}", drHead.Nen, drHead.Tsuki, drHead.Tsukisu))
                    End If

                    '伝票表示の場合の表示切替
                    report.Visible("lblDenNumber1_c3", Not mflgChoboDenpyou)
                    report.Visible("lblDenNumber2_c3", mflgChoboDenpyou)
                    report.Visible("lblIchirenNumber_c3", mflgChoboDenpyou)

                    ' rowCount is the 1-based row slot on the current page and is used to build
                    ' field names such as "Kingaku(3)".
                    Dim rowCount As Integer = 1
                    ' Ends the page once rowCount passes MaxRow (40). A detail printed on row 40
                    ' advances iDetail before the exit, so the next page starts with the first
                    ' unprinted row.
                    Do Until rowCount > MaxRow
                        iDetailCount += 1
                        ' Bumped once per detail row printed; total rows and the Continue Do path
                        ' add no extra step, which keeps it in line with the maximum set above.
                        ReportCommonInfo.Instance.ProgressCurrentValue += 1

                        ' Reads the current header's detail table by position, so each header
                        ' needs at least one detail row.
                        vRowMeisai = vMeisai(iHeader).C_ZaiShiwakeNikkichoMeisai.Item(iDetail)

                        ' The four flags choose one of four field sets per side: set 1 for account
                        ' and department, 2 for department only, 3 for account only, 4 for
                        ' neither.
                        If vRowMeisai.KariHojoShiyoKbn = True Then
                            isKariHojo = True            '口座あり
                        Else
                            isKariHojo = False           '口座なし
                        End If

                        If vRowMeisai.KariBumonCode.Equals("") = False Then
                            isKariBumon = True           '部門コードあり
                        Else
                            isKariBumon = False          '部門コードなし
                        End If

                        If vRowMeisai.KashiHojoShiyoKbn = True Then
                            isKashiHojo = True
                        Else
                            isKashiHojo = False
                        End If

                        If vRowMeisai.KashiBumonCode.Equals("") = False Then
                            isKashiBumon = True
                        Else
                            isKashiBumon = False
                        End If

                        ' The date is written in full on the first row of each page and whenever
                        ' it changes, and as the ditto mark otherwise; e.g. dates A, A, B print as
                        ' A, 〃, B.
                        If sTekiyou.Equals("") Then
                            sTekiyou = vRowMeisai.Tsukihi
                            report.Text("DenpyoDate(" + rowCount.ToString + ")", sTekiyou)
                        Else
                            If sTekiyou.Equals(vRowMeisai.Tsukihi) = True Then
                                report.Text("DenpyoDate(" + rowCount.ToString + ")", "〃")
                            Else
                                sTekiyou = vRowMeisai.Tsukihi
                                report.Text("DenpyoDate(" + rowCount.ToString + ")", sTekiyou)
                            End If
                        End If

                        '伝票表示の場合の出力
                        If Not mflgChoboDenpyou Then
                            ' With DenshiChoboShiyoKbn off, only DenpyoNumber is filled; with it
                            ' on, the number goes to DenpyoNumber2 and the serial to
                            ' IchirenNumber, matching the label visibility set in the page header.
                            report.Text("DenpyoNumber(" + rowCount.ToString + ")", vRowMeisai.DenpyoNumber)
                        Else
                            report.Text("DenpyoNumber2(" + rowCount.ToString + ")", vRowMeisai.DenpyoNumber)
                            report.Text("IchirenNumber(" + rowCount.ToString + ")", vRowMeisai.SerialNumber)
                        End If

                        ' The row uses KingakuU plus the bracketed ShohizeiKingaku only when
                        ' either side's input kbn is "2", IsMenzei is false and tax-exclusive
                        ' display is on; every other combination writes Kingaku alone.
                        If vRowMeisai.KariInputKbn = "2" OrElse vRowMeisai.KashiInputKbn = "2" Then
                            '期首残高以降の場合
                            If vRowMeisai.IsMenzei = False Then

                                '計算時、消費税額を表示する場合
                                If bullIsShohizei Then
                                    report.Text("KingakuU(" + rowCount.ToString + ")", Strings.RSetFormat(vRowMeisai.Kingaku, "####,###,###,##0", 18, bFugoFlg))

                                    '消費税額を表示
                                    report.Text("ShohizeiKingaku(" + rowCount.ToString + ")", RSetFormatWithBrackets(vRowMeisai.ShohizeiKingaku, "####,###,###,##0", 18, bFugoFlg))
                                Else
                                    '計算時、消費税額を表示しない場合（内消費税の場合は合計に含まれているため)
                                    report.Text("Kingaku(" + rowCount.ToString + ")", Strings.RSetFormat(vRowMeisai.Kingaku, "####,###,###,##0", 18, bFugoFlg))
                                End If
                            Else
                                '期首残高の場合、消費税額を表示しない
                                report.Text("Kingaku(" + rowCount.ToString + ")", Strings.RSetFormat(vRowMeisai.Kingaku, "####,###,###,##0", 18, bFugoFlg))
                            End If
                        Else
                            '借方と貸方で入力区分が異なる場合、借方の金額を表示する
                            report.Text("Kingaku(" + rowCount.ToString + ")", Strings.RSetFormat(vRowMeisai.Kingaku, "####,###,###,##0", 18, bFugoFlg))
                        End If

                        '摘要（インボイス表記のある場合と通常の場合）
                        If vRowMeisai.InvoceAddName = String.Empty Then
                            'インボイス表記に会社の位置を設定していない場合
                            report.Text("Tekiyo(" + rowCount.ToString + ")", vRowMeisai.Tekiyo)
                        Else
                            ' A non-empty InvoceAddName switches the summary to the TekiyoS field
                            ' plus a separate InvoceAddName field, and Tekiyo is left unwritten
                            ' for this row.
                            report.Text("TekiyoS(" + rowCount.ToString + ")", vRowMeisai.Tekiyo)
                            report.Text("InvoceAddName(" + rowCount.ToString + ")", vRowMeisai.InvoceAddName)
                        End If

                        ' Tax classification and rate labels are written only for rows where
                        ' IsMenzei is false, on both sides.
                        If vRowMeisai.IsMenzei = False Then
                            report.Text("KariJodan(" + rowCount.ToString + ")", vRowMeisai.KariJodanInputKazeiKbnName)
                            report.Text("KariZeiritsuKbn(" + rowCount.ToString + ")", vRowMeisai.KariGedanZeiritsuKbnName)
                        End If

                        ' Each case fills a pair of name fields (sets 1 and 5, 2 and 6, 3 and 7)
                        ' with the same values; a KamokuCode of 0 leaves the code field blank
                        ' while the name is still printed.
                        If isKariHojo AndAlso isKariBumon Then
                            '口座あり、部門あり
                            If vRowMeisai.KariKamokuCode <> 0 Then
                                report.Text("KariKanjoKamokuCode1(" + rowCount.ToString + ")", vRowMeisai.KariKamokuCode)
                            End If
                            report.Text("KariKanjoKamokuName1(" + rowCount.ToString + ")", vRowMeisai.KariHyojiName)
                            report.Text("KariKanjoKamokuName5(" + rowCount.ToString + ")", vRowMeisai.KariHyojiName)
                            report.Text("KariBumonCode1(" + rowCount.ToString + ")", vRowMeisai.KariBumonCode)
                            report.Text("KariBumonCode5(" + rowCount.ToString + ")", vRowMeisai.KariBumonCode)
                            report.Text("KariHojoCode1(" + rowCount.ToString + ")", vRowMeisai.KariHojoCode)
                            report.Text("KariHojoKamokuName1(" + rowCount.ToString + ")", vRowMeisai.KariHojoHyojiName)
                            report.Text("KariHojoKamokuName5(" + rowCount.ToString + ")", vRowMeisai.KariHojoHyojiName)

                        ElseIf Not isKariHojo AndAlso isKariBumon Then
                            '口座なし、部門あり
                            If vRowMeisai.KariKamokuCode <> 0 Then
                                report.Text("KariKanjoKamokuCode2(" + rowCount.ToString + ")", vRowMeisai.KariKamokuCode)
                            End If
                            report.Text("KariKanjoKamokuName2(" + rowCount.ToString + ")", vRowMeisai.KariHyojiName)
                            report.Text("KariKanjoKamokuName6(" + rowCount.ToString + ")", vRowMeisai.KariHyojiName)
                            report.Text("KariBumonCode2(" + rowCount.ToString + ")", vRowMeisai.KariBumonCode)
                            report.Text("KariBumonCode6(" + rowCount.ToString + ")", vRowMeisai.KariBumonCode)

                        ElseIf isKariHojo AndAlso Not isKariBumon Then
                            '口座あり、部門なし
                            If vRowMeisai.KariKamokuCode <> 0 Then
                                report.Text("KariKanjoKamokuCode3(" + rowCount.ToString + ")", vRowMeisai.KariKamokuCode)
                            End If
                            report.Text("KariKanjoKamokuName3(" + rowCount.ToString + ")", vRowMeisai.KariHyojiName)
                            report.Text("KariKanjoKamokuName7(" + rowCount.ToString + ")", vRowMeisai.KariHyojiName)
                            report.Text("KariHojoCode3(" + rowCount.ToString + ")", vRowMeisai.KariHojoCode)
                            report.Text("KariHojoKamokuName3(" + rowCount.ToString + ")", vRowMeisai.KariHojoHyojiName)
                            report.Text("KariHojoKamokuName7(" + rowCount.ToString + ")", vRowMeisai.KariHojoHyojiName)

                        ElseIf Not isKariHojo AndAlso Not isKariBumon Then
                            '口座なし、部門なし
                            If vRowMeisai.KariKamokuCode <> 0 Then
                                report.Text("KariKanjoKamokuCode4(" + rowCount.ToString + ")", vRowMeisai.KariKamokuCode)
                            End If
                            report.Text("KariKanjoKamokuName4(" + rowCount.ToString + ")", vRowMeisai.KariHyojiName)

                            ' Field 8 gets the name only when NikkiKamokuCodeKbn is off, the same
                            ' flag that chose Layer2; the total rows below write their titles into
                            ' field 8 regardless.
                            If Not Me.outputStyleRow.NikkiKamokuCodeKbn Then
                                report.Text("KariKanjoKamokuName8(" + rowCount.ToString + ")", vRowMeisai.KariHyojiName)
                            End If
                        End If

                        If vRowMeisai.IsMenzei = False Then
                            report.Text("KashiJodan(" + rowCount.ToString + ")", vRowMeisai.KashiJodanInputKazeiKbnName)
                            report.Text("KashiZeiritsuKbn(" + rowCount.ToString + ")", vRowMeisai.KashiGedanZeiritsuKbnName)
                        End If

                        ' The credit side repeats the debit-side field selection with the Kashi
                        ' fields.
                        If isKashiHojo AndAlso isKashiBumon Then
                            '口座あり、部門あり
                            If vRowMeisai.KashiKamokuCode <> 0 Then
                                report.Text("KashiKanjoKamokuCode1(" + rowCount.ToString + ")", vRowMeisai.KashiKamokuCode)
                            End If
                            report.Text("KashiKanjoKamokuName1(" + rowCount.ToString + ")", vRowMeisai.KashiHyojiName)
                            report.Text("KashiKanjoKamokuName5(" + rowCount.ToString + ")", vRowMeisai.KashiHyojiName)
                            report.Text("KashiBumonCode1(" + rowCount.ToString + ")", vRowMeisai.KashiBumonCode)
                            report.Text("KashiBumonCode5(" + rowCount.ToString + ")", vRowMeisai.KashiBumonCode)
                            report.Text("KashiHojoCode1(" + rowCount.ToString + ")", vRowMeisai.KashiHojoCode)
                            report.Text("KashiHojoKamokuName1(" + rowCount.ToString + ")", vRowMeisai.KashiHojoHyojiName)
                            report.Text("KashiHojoKamokuName5(" + rowCount.ToString + ")", vRowMeisai.KashiHojoHyojiName)

                        ElseIf Not isKashiHojo AndAlso isKashiBumon Then
                            '口座なし、部門あり
                            If vRowMeisai.KashiKamokuCode <> 0 Then
                                report.Text("KashiKanjoKamokuCode2(" + rowCount.ToString + ")", vRowMeisai.KashiKamokuCode)
                            End If
                            report.Text("KashiKanjoKamokuName2(" + rowCount.ToString + ")", vRowMeisai.KashiHyojiName)
                            report.Text("KashiKanjoKamokuName6(" + rowCount.ToString + ")", vRowMeisai.KashiHyojiName)
                            report.Text("KashiBumonCode2(" + rowCount.ToString + ")", vRowMeisai.KashiBumonCode)
                            report.Text("KashiBumonCode6(" + rowCount.ToString + ")", vRowMeisai.KashiBumonCode)

                        ElseIf isKashiHojo AndAlso Not isKashiBumon Then
                            '口座あり、部門なし
                            If vRowMeisai.KashiKamokuCode <> 0 Then
                                report.Text("KashiKanjoKamokuCode3(" + rowCount.ToString + ")", vRowMeisai.KashiKamokuCode)
                            End If
                            report.Text("KashiKanjoKamokuName3(" + rowCount.ToString + ")", vRowMeisai.KashiHyojiName)
                            report.Text("KashiKanjoKamokuName7(" + rowCount.ToString + ")", vRowMeisai.KashiHyojiName)
                            report.Text("KashiHojoCode3(" + rowCount.ToString + ")", vRowMeisai.KashiHojoCode)
                            report.Text("KashiHojoKamokuName3(" + rowCount.ToString + ")", vRowMeisai.KashiHojoHyojiName)
                            report.Text("KashiHojoKamokuName7(" + rowCount.ToString + ")", vRowMeisai.KashiHojoHyojiName)

                        ElseIf Not isKashiHojo AndAlso Not isKashiBumon Then
                            '口座なし、部門なし
                            If vRowMeisai.KashiKamokuCode <> 0 Then
                                report.Text("KashiKanjoKamokuCode4(" + rowCount.ToString + ")", vRowMeisai.KashiKamokuCode)
                            End If
                            report.Text("KashiKanjoKamokuName4(" + rowCount.ToString + ")", vRowMeisai.KashiHyojiName)

                            If Not Me.outputStyleRow.NikkiKamokuCodeKbn Then
                                report.Text("KashiKanjoKamokuName8(" + rowCount.ToString + ")", vRowMeisai.KashiHyojiName)
                            End If
                        End If

                        ' After the last detail of the current header, its four total rows must
                        ' follow on the same page.
                        If iDetail = vMeisai(iHeader).C_ZaiShiwakeNikkichoMeisai.Count - 1 Then

                            ' The totals occupy rowCount+1 to rowCount+4, so the last detail can
                            ' sit at row 36 at most. At row 37, 37+4 = 41 > 40, and the totals
                            ' move to rows 1-4 of a new page.
                            If rowCount + 4 > MaxRow Then
                                rowCount = 1
                                report.FormClose()
                                bFormOpen = False
                                iPage += 1

                                ' The new page repeats the full setup and client header, and the
                                ' date is reset so the next detail's date prints in full.
                                report.FormOpen(sFormID, True)
                                ' 前ページの取引日付をクリアする
                                sTekiyou = ""

                                ' フォームオープン
                                bFormOpen = True

                                ' レイヤ設定
                                Call report.LayerSet(lLayers)

                                ' 帳票共通情報の設定
                                Call DrawInfo(report, info, info.ClassName, "", 0, False)
                                Call PositionSetting(report, info, info.ClassName)
                                Call SetBoldAll(report)

                                report.Text("KomonsakiID(1)", drHead.KomonsakiCode1)
                                report.Text("KomonsakiName(1)", drHead.KomonsakiName1)
                                report.Text("KomonsakiID(2)", drHead.KomonsakiCode2)
                                report.Text("KomonsakiName(2)", drHead.KomonsakiName2)

                                ' iPage was already incremented above, so the totals page carries
                                ' the next number.
                                report.Text("Page", iPage)

                                If Me.outputStyleRow.NikkiChangePageMonthlyKbn Then
                                    report.Text("TeisyutsuHizuke", String.Format("{0}{1,2}月分{2}", drHead.Nen, drHead.Tsuki, drHead.Tsukisu))
                                End If

                                '伝票表示の場合の表示切替
                                report.Visible("lblDenNumber1_c3", Not mflgChoboDenpyou)
                                report.Visible("lblDenNumber2_c3", mflgChoboDenpyou)
                                report.Visible("lblIchirenNumber_c3", mflgChoboDenpyou)

                            Else
                                rowCount += 1
                            End If

                            ' Writes total rows 0-3 of this header's total table into consecutive
                            ' rows, reusing the name-8, Kingaku and Tekiyo fields. rowCount is not
                            ' advanced after the fourth, so it ends on the last total row.
                            For k As Integer = 0 To 3
                                Dim dr As CZaiShiwakeNikkichoGokeiData.C_ZaiGtShiwakeNikkichoGokeiRow
                                dr = CType(vGokei(iHeader).C_ZaiGtShiwakeNikkichoGokei.Rows(k), CZaiShiwakeNikkichoGokeiData.C_ZaiGtShiwakeNikkichoGokeiRow)
                                report.Text("KariKanjoKamokuName8(" + rowCount.ToString + ")", dr.Title)
                                report.Text("KashiKanjoKamokuName8(" + rowCount.ToString + ")", dr.GokeiName)
                                report.Text("Kingaku(" + rowCount.ToString + ")", Strings.RSetFormat(dr.Gokei, "####,###,###,##0", 18, bFugoFlg))
                                report.Text("Tekiyo(" + rowCount.ToString + ")", dr.HojyoMaisu)

                                If k <> 3 Then
                                    rowCount += 1
                                End If
                            Next

                            ' After the last header both loops end; otherwise drHead moves to the
                            ' next header, so its codes can be compared with the one just
                            ' finished.
                            If iHeader = vHeader.Length - 1 Then
                                mblnEof = True
                                Exit Do
                            Else
                                '==よみこみについでに改頁の判定をする
                                Dim sku As String = drHead.KomonsakiCode1
                                Dim skh As String = drHead.KomonsakiCode2

                                drHead = vHeader(iHeader + 1).C_ZaiGtShiwakeNikkichoHeader(0)

                                Dim isPage As Boolean

                                ' Without monthly paging, a header with the same two client codes
                                ' continues on the same page unless the totals ended on row 40.
                                ' Different codes, or monthly paging, always start a new page and
                                ' restart the numbering.
                                If Not Me.outputStyleRow.NikkiChangePageMonthlyKbn Then
                                    If sku.Equals(drHead.KomonsakiCode1) AndAlso skh.Equals(drHead.KomonsakiCode2) Then
                                        isPage = False
                                        If MaxRow < rowCount + 1 Then
                                            isPage = True
                                        End If
                                    Else
                                        isPage = True
                                        ' Set to 0 because the increment after the inner loop
                                        ' turns it into 1 for the new page.
                                        iPage = 0
                                    End If
                                Else
                                    isPage = True
                                    iPage = 0
                                End If

                                ' On a break, the code after the inner loop closes the current
                                ' page, and the outer loop opens the next one with drHead already
                                ' on the new header.
                                If isPage Then
                                    iHeader += 1
                                    iDetail = 0
                                    rowCount = 1

                                    Exit Do
                                Else
                                    iHeader += 1
                                    iDetail = 0
                                    ' Leaves one blank row between the totals and the next
                                    ' header's first detail, e.g. totals ending on row 20 put the
                                    ' next detail on row 22. If that passes 40, the loop condition
                                    ' ends the page instead.
                                    rowCount += 2
                                    sTekiyou = ""
                                    Continue Do
                                End If
                            End If
                        Else
                            ' Moves to the next detail of the same header on the next row slot.
                            iDetail += 1
                            rowCount += 1
                        End If
                    Loop
                    ' 帳票表示
                    Call report.FormClose()
                    ' Reached when a page is full, at a header break and at the end of data alike.
                    bFormOpen = False
                    iPage += 1

                Finally
                    ' Closes a form left open when an exception escaped the page loop.
                    If bFormOpen Then
                        Call report.FormClose()
                    End If
                End Try
            Loop
        End If
    End Sub

End Class
