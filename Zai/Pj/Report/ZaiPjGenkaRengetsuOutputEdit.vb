' Prints a report form page by page from the detail rows held in the output info's Customize
' object, stopping once a flagged total row has been written. OutputEdit passes that result data
' to PrintReport. For every page, PrintReport opens the form, applies the base-class layer, color,
' position and bold settings, writes the header and twelve month columns, then fills up to 48
' detail rows. GetOutputEra, GetOutputYear and GetOutputMonth map a column number from 1 to 12 to
' the matching numbered property of the result data. Renban is carried from one page to the next
' and marks where the next page's detail rows begin.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Pj.Data

''' <summary>
''' 事業INF帳票出力用クラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiPjGenkaRengetsuOutputEdit
    Inherits ZaiFwEditBase

    '定数
    Private Const FORM As String = "ZaiPjGenkaRengetsuOutputEdit"       '使用するフォーム名

    ''' <summary>
    ''' イベント：「帳票を出力する」ボタン押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

        ' Without Customize data nothing is printed, and no exception or message is raised here.
        If Not info.Customize Is Nothing Then

            Me.PrintReport(Report, info)
        End If
    End Sub

    ''' <summary>
    ''' 帳票印刷
    ''' </summary>
    ''' <param name="report"></param>
    ''' <remarks></remarks>
    Private Sub PrintReport(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        ' Customize is treated here as the result data, so an object of any other type fails at
        ' this conversion before any form is opened.
        Dim ResultData As ZaiPjGenkaRengetsuOutputResultData = info.Customize
        Dim ItemPrefix As String      '項目プレフィックス
        Dim ReportForm As String = FORM             'フォーム名
        ' Both layers are passed to LayerSet as one comma-joined string on every page.
        Dim Layer As String = "A,B"           'レイヤー
        Dim ProjectGenkaRengetsuMeisai As CZaiGenkaRengetsuMeisaiData = ResultData.ProjectGenkaRengetsuMeisai
        ' This flag is the only exit condition of the page loop, and it turns True only when the
        ' total row is met on row 8.
        Dim SumRowFlg As Boolean = False      '合計行出力フラグ
        ' The page number is printed in the header and goes up by one after each finished page.
        Dim Page As Integer = 1               'ページ
        Dim FormName As String
        ' Tracks whether the Finally block still has to close the form.
        Dim isOpenForm As Boolean = False
        Dim IsDataInformation As Boolean = False

        ' Zero-based index in the detail table where the current page begins; it is 0 for the
        ' first page and is reset from the row that ends each page.
        Dim Renban As Integer = 0  '連番
        Dim MeisaiIndex As Integer = 0 '明細

        ' Only the first output-style row is read. A ShosaiFugoKbn of "0" gives False and any
        ' other value gives True. The result is passed as the last argument of every amount's
        ' RSetFormat call.
        If ResultData.OutputStyleDs.M_ZaiOutputStyle(0).ShosaiFugoKbn.Equals("0") Then
            IsDataInformation = False
        Else
            IsDataInformation = True
        End If
        ' Each pass prints one page, and the test runs after the page, so at least one page is
        ' always printed.
        Do
            Try


                ' All of the settings below work on an open form, so FormOpen must come first and
                ' isOpenForm is set right after it.
                report.FormOpen(ReportForm, True)    'フォームオープン
                isOpenForm = True

                'レイヤー設定
                report.LayerSet(Layer)
                ColorSetting(report, info, ZaiFwConst.Category.MeisaiPj)

                '位置情報書き込み
                DrawInfo(report, info, info.ClassName, "", 0D, False)

                '位置情報の書き込み
                Me.PositionSetting(report, info, info.ClassName)

                SetBoldAll(report)

                report.Text("Title_c1", ResultData.Title)                                                           'タイトル

                ' The client ID and name come from the user context, not from the result data.
                report.Text("KomonsakiID", UserContext.Komonsaki.KomonsakiID)                               '顧問先ID
                report.Text("KomonsakiName", UserContext.Komonsaki.Name)                                    '会社名称

                report.Text("FromJigyoNendoEra", ResultData.FromJigyoNendoEra)                                                    '事業年度開始日付
                report.Text("FromJigyoNendoNen", ReplaceGannen(ResultData.FromJigyoNendoYY))
                report.Text("FromJigyoNendoTsuki", ResultData.FromJigyoNendoMM)
                report.Text("FromJigyoNendoHi", ResultData.FromJigyoNendoDD)

                report.Text("ToJigyoNendoEra", ResultData.ToJigyoNendoEra)                                                      '事業年度終了日付
                report.Text("ToJigyoNendoNen", ReplaceGannen(ResultData.ToJigyoNendoYY))
                report.Text("ToJigyoNendoTsuki", ResultData.ToJigyoNendoMM)
                report.Text("ToJigyoNendoHi", ResultData.ToJigyoNendoDD)

                report.Text("TeishutsuEra", ResultData.TeishutsuEra)                                                  '提出日付（事業）
                report.Text("TeishutsuNen", ReplaceGannen(ResultData.TeishutsuYear))
                report.Text("TeishutsuTsuki", ResultData.TeishutsuMonth)
                report.Text("Tsukisu", ResultData.TeishutsuTsukiSu)                                               '月数
                report.Text("Tanni", ResultData.Tanni)                                                               '単位

                report.Text("Page", Page)                                         '頁

                ItemPrefix = ""
                '日付
                For i As Integer = 1 To 12 Step 1
                    ' A year of 0 marks an unused month column: its year and month labels are
                    ' hidden and no era, year or month text is written for it.
                    If GetOutputYear(i, ResultData) = 0 Then
                        report.Visible("lblNen" & i & "_c3", False)
                        report.Visible("lblTsuki" & i & "_c3", False)
                    Else
                        report.Text("Era" & i, GetOutputEra(i, ResultData))
                        report.Text("Nen" & i, ReplaceGannen(GetOutputYear(i, ResultData)))
                        report.Text("Tsuki" & i, GetOutputMonth(i, ResultData))
                    End If
                Next

                ' On every page the total line and label start hidden and the row-8 code and name
                ' start shown; they are switched only when row 8 turns out to be the total row.
                report.Visible("linGokei_c2", False)
                report.Visible("lblGokei_c2", False)

                report.Visible("PjCode8", True)
                report.Visible("PjName8", True)

                ' At most 48 detail rows are read per page, and MeisaiIndex runs from Renban to
                ' Renban plus 47; for example, a Renban of 48 reads indices 48 to 95.
                For index As Integer = 1 To 48 Step 1
                    MeisaiIndex = Renban + index - 1

                    Dim zaiGenkaRengetsuMeisaiRow As CZaiGenkaRengetsuMeisaiData.C_ZaiGenkaRengetsuMeisaiRow
                    zaiGenkaRengetsuMeisaiRow = ProjectGenkaRengetsuMeisai.C_ZaiGenkaRengetsuMeisai(MeisaiIndex)

                    ' Fields are addressed by the row's own RowNumber, not by the loop index, so
                    ' every detail row that shares a RowNumber writes into the same form row, and
                    ' the code and name are written again for each of them.
                    report.Text("PjCode" & zaiGenkaRengetsuMeisaiRow.RowNumber, zaiGenkaRengetsuMeisaiRow.BumonCode)         '事業ID
                    report.Text("PjName" & zaiGenkaRengetsuMeisaiRow.RowNumber, zaiGenkaRengetsuMeisaiRow.BumonName)

                    ' RowKbn picks the stem of the amount field names; a value outside "1" to "6"
                    ' leaves FormName as the previous row set it.
                    Select Case zaiGenkaRengetsuMeisaiRow.RowKbn
                        Case "1"
                            FormName = "Ukeire"
                        Case "2"
                            FormName = "Zairyo"
                        Case "3"
                            FormName = "Romu"
                        Case "4"
                            FormName = "Gaichu"
                        Case "5"
                            FormName = "Keihi"
                        Case "6"
                            FormName = "Kei"
                    End Select

                    ' Field names join a prefix, the stem and the row number: RowKbn "2" on
                    ' RowNumber 3 gives "KurikoshiZairyo(3)", then "Zairyo1(3)" to "Zairyo12(3)",
                    ' then "RuikeiZairyo(3)". The carry-over and cumulative amounts use width 16,
                    ' and the twelve monthly amounts use width 15.
                    report.Text("Kurikoshi" & FormName & "(" & zaiGenkaRengetsuMeisaiRow.RowNumber & ")", Strings.RSetFormat(zaiGenkaRengetsuMeisaiRow.KurikoshiZan, "#,###,###,###,###", 16, IsDataInformation))          '繰越残高

                    report.Text(FormName & "1" & "(" & zaiGenkaRengetsuMeisaiRow.RowNumber & ")", Strings.RSetFormat(zaiGenkaRengetsuMeisaiRow.Kingaku1, "#,###,###,###,###", 15, IsDataInformation))          '金額１
                    report.Text(FormName & "2" & "(" & zaiGenkaRengetsuMeisaiRow.RowNumber & ")", Strings.RSetFormat(zaiGenkaRengetsuMeisaiRow.Kingaku2, "#,###,###,###,###", 15, IsDataInformation))          '金額２
                    report.Text(FormName & "3" & "(" & zaiGenkaRengetsuMeisaiRow.RowNumber & ")", Strings.RSetFormat(zaiGenkaRengetsuMeisaiRow.Kingaku3, "#,###,###,###,###", 15, IsDataInformation))          '金額３
                    report.Text(FormName & "4" & "(" & zaiGenkaRengetsuMeisaiRow.RowNumber & ")", Strings.RSetFormat(zaiGenkaRengetsuMeisaiRow.Kingaku4, "#,###,###,###,###", 15, IsDataInformation))          '金額４
                    report.Text(FormName & "5" & "(" & zaiGenkaRengetsuMeisaiRow.RowNumber & ")", Strings.RSetFormat(zaiGenkaRengetsuMeisaiRow.Kingaku5, "#,###,###,###,###", 15, IsDataInformation))          '金額５
                    report.Text(FormName & "6" & "(" & zaiGenkaRengetsuMeisaiRow.RowNumber & ")", Strings.RSetFormat(zaiGenkaRengetsuMeisaiRow.Kingaku6, "#,###,###,###,###", 15, IsDataInformation))          '金額６
                    report.Text(FormName & "7" & "(" & zaiGenkaRengetsuMeisaiRow.RowNumber & ")", Strings.RSetFormat(zaiGenkaRengetsuMeisaiRow.Kingaku7, "#,###,###,###,###", 15, IsDataInformation))          '金額７
                    report.Text(FormName & "8" & "(" & zaiGenkaRengetsuMeisaiRow.RowNumber & ")", Strings.RSetFormat(zaiGenkaRengetsuMeisaiRow.Kingaku8, "#,###,###,###,###", 15, IsDataInformation))          '金額８
                    report.Text(FormName & "9" & "(" & zaiGenkaRengetsuMeisaiRow.RowNumber & ")", Strings.RSetFormat(zaiGenkaRengetsuMeisaiRow.Kingaku9, "#,###,###,###,###", 15, IsDataInformation))          '金額９
                    report.Text(FormName & "10" & "(" & zaiGenkaRengetsuMeisaiRow.RowNumber & ")", Strings.RSetFormat(zaiGenkaRengetsuMeisaiRow.Kingaku10, "#,###,###,###,###", 15, IsDataInformation))      '金額１０
                    report.Text(FormName & "11" & "(" & zaiGenkaRengetsuMeisaiRow.RowNumber & ")", Strings.RSetFormat(zaiGenkaRengetsuMeisaiRow.Kingaku11, "#,###,###,###,###", 15, IsDataInformation))      '金額１１
                    report.Text(FormName & "12" & "(" & zaiGenkaRengetsuMeisaiRow.RowNumber & ")", Strings.RSetFormat(zaiGenkaRengetsuMeisaiRow.Kingaku12, "#,###,###,###,###", 15, IsDataInformation))      '金額１２

                    report.Text("Ruikei" & FormName & "(" & zaiGenkaRengetsuMeisaiRow.RowNumber & ")", Strings.RSetFormat(zaiGenkaRengetsuMeisaiRow.Ruikei, "#,###,###,###,###", 16, IsDataInformation))                          '累計

                    ' A row of kind "6" on RowNumber 8 ends the page. If its TotalRowKbn is also
                    ' "1", this page is the last one: the total line and label are shown, the
                    ' row-8 code and name are hidden, and SumRowFlg stops the page loop.
                    If zaiGenkaRengetsuMeisaiRow.RowNumber = 8 Then
                        If zaiGenkaRengetsuMeisaiRow.RowKbn = "6" Then
                            If zaiGenkaRengetsuMeisaiRow.TotalRowKbn = "1" Then
                                report.Visible("linGokei_c2", True)
                                report.Visible("lblGokei_c2", True)

                                report.Visible("PjCode8", False)
                                report.Visible("PjName8", False)

                                SumRowFlg = True
                            End If
                            ' The row's Renban becomes the starting index of the next page, so it
                            ' must equal the zero-based position of the following detail row; for
                            ' example, a Renban of 48 here starts the next page at index 48.
                            Renban = zaiGenkaRengetsuMeisaiRow.Renban
                            Exit For
                        End If
                    End If
                Next


                ProjectGenkaRengetsuMeisai.Dispose()

                ' Closing the form here and clearing isOpenForm keeps the Finally block from
                ' closing the same form a second time.
                report.FormClose()             'フォームクローズ
                isOpenForm = False
                ' Only incremented after a page has been completed and closed, so a page that
                ' fails does not advance the number.
                Page = Page + 1
            Finally
                ' isOpenForm is still True here only when an exception cut the page short; the
                ' form is closed, and the exception then passes to the caller and ends the page
                ' loop.
                If isOpenForm = True Then
                    report.FormClose()
                End If
            End Try
        Loop Until SumRowFlg = True

    End Sub

    ''' <summary>
    ''' 出力対象月の和暦元号を返します
    ''' </summary>
    ''' <param name="Column"></param>
    ''' <param name="ResultData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetOutputEra(ByVal Column As Integer, ByVal ResultData As ZaiPjGenkaRengetsuOutputResultData) As String

        ' A column outside 1 to 12 matches no case, and the function then returns Nothing.
        Select Case Column
            Case 1
                Return ResultData.Era1
            Case 2
                Return ResultData.Era2
            Case 3
                Return ResultData.Era3
            Case 4
                Return ResultData.Era4
            Case 5
                Return ResultData.Era5
            Case 6
                Return ResultData.Era6
            Case 7
                Return ResultData.Era7
            Case 8
                Return ResultData.Era8
            Case 9
                Return ResultData.Era9
            Case 10
                Return ResultData.Era10
            Case 11
                Return ResultData.Era11
            Case 12
                Return ResultData.Era12
        End Select

    End Function

    ''' <summary>
    ''' 出力対象月の和暦年を返します
    ''' </summary>
    ''' <param name="Column"></param>
    ''' <param name="ResultData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetOutputYear(ByVal Column As Integer, ByVal ResultData As ZaiPjGenkaRengetsuOutputResultData) As Integer

        ' Any other column returns 0, which PrintReport treats the same as an empty month column
        ' and hides.
        Select Case Column
            Case 1
                Return ResultData.Year1
            Case 2
                Return ResultData.Year2
            Case 3
                Return ResultData.Year3
            Case 4
                Return ResultData.Year4
            Case 5
                Return ResultData.Year5
            Case 6
                Return ResultData.Year6
            Case 7
                Return ResultData.Year7
            Case 8
                Return ResultData.Year8
            Case 9
                Return ResultData.Year9
            Case 10
                Return ResultData.Year10
            Case 11
                Return ResultData.Year11
            Case 12
                Return ResultData.Year12
        End Select

    End Function

    ''' <summary>
    ''' 出力対象月の月を返します
    ''' </summary>
    ''' <param name="Column"></param>
    ''' <param name="ResultData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetOutputMonth(ByVal Column As Integer, ByVal ResultData As ZaiPjGenkaRengetsuOutputResultData) As Integer

        ' A column outside 1 to 12 matches no case and returns 0; PrintReport only asks for the
        ' month after GetOutputYear has returned a nonzero year for that column.
        Select Case Column
            Case 1
                Return ResultData.Month1
            Case 2
                Return ResultData.Month2
            Case 3
                Return ResultData.Month3
            Case 4
                Return ResultData.Month4
            Case 5
                Return ResultData.Month5
            Case 6
                Return ResultData.Month6
            Case 7
                Return ResultData.Month7
            Case 8
                Return ResultData.Month8
            Case 9
                Return ResultData.Month9
            Case 10
                Return ResultData.Month10
            Case 11
                Return ResultData.Month11
            Case 12
                Return ResultData.Month12
        End Select

    End Function

End Class
