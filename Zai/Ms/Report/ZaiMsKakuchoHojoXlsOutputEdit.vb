' Fills an Excel report template with breakdown listings of subsidiary accounts grouped under
' their account headings, one sheet per breakdown form. OutputEdit opens the template form, takes
' the result dataset from the output info and hands control to EditDataSet. EditDataSet walks
' every form ID, asks GetOutputSheetName for that form's sheet name and layout, then fills the
' sheet through XlsSheetDataSet or deletes it when no rows match. The layout values live in shared
' fields that GetOutputSheetName writes and XlsSheetDataSet reads, so the name lookup for a form
' has to run before its sheet is filled. The template form is closed and the dataset disposed
' whether or not filling succeeds.
Option Strict Off
Option Explicit On

Imports ExcelCreator
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Ms.Data

''' <summary>
''' Report editor derived from ZaiFwEditBase; OutputEdit expects an Excel engine and an output info
''' whose Customize property holds a ZaiMsKakuchoHojoXlsOutputResultData.
''' </summary>
Public Class ZaiMsKakuchoHojoXlsOutputEdit

    Inherits ZaiFwEditBase

#Region "列挙体定義"
    '内訳書ID
    Private Enum ChohyoIDUchiwakesho
        ''' <summary>
        ''' Form IDs 1 to 26. EditDataSet iterates them in declared order and compares each value
        ''' with the ChohyoID column in its row filter, so these numbers have to match the data.
        ''' </summary>
        Yochokin = 1
        UketoriTegata = 2
        Urikakekin = 3
        Karibaraikin = 4
        Kashitsukekin = 5
        TanaoroshiShisan = 6
        YukaShoken = 7
        KoteShisan = 8
        ShiharaiTegata = 9
        KaikakeKin = 10
        KariukeKin = 11
        GensenSyotokuAzukarikin = 12
        Kariirekin = 13
        TochiUriageDaka = 14
        UriageJigyoshobetsu = 15
        YakuinHoshu = 16
        Jinkenhi = 17
        ChidaiYachin = 18
        KenrikinYachin = 19
        KogyoShoyuken = 20
        ZatsuEkiSonshitsu = 21
        ZatsuSonshitsu = 22
        Hanyo1 = 23
        Hanyo2 = 24
        Hanyo3 = 25
        Hanyo4 = 26
    End Enum

    ''' <summary>
    ''' Number of template detail rows each subsidiary entry occupies on a form's sheet. Several
    ''' members share a value, which is harmless because the code reads them only by member name;
    ''' forms with 0 have no case in GetOutputSheetName.
    ''' </summary>
    Private Enum KakuchoRowCountUchiwakesho
        Yochokin = 2
        UketoriTegata = 2
        Urikakekin = 1
        Karibaraikin = 1
        Kashitsukekin = 1
        TanaoroshiShisan = 1
        YukaShoken = 1
        KoteShisan = 0
        ShiharaiTegata = 2
        KaikakeKin = 1
        KariukeKin = 1
        GensenSyotokuAzukarikin = 0
        Kariirekin = 1
        TochiUriageDaka = 0
        UriageJigyoshobetsu = 0
        YakuinHoshu = 0
        Jinkenhi = 0
        ChidaiYachin = 4
        KenrikinYachin = 0
        KogyoShoyuken = 0
        ZatsuEkiSonshitsu = 0
        ZatsuSonshitsu = 0
        Hanyo1 = 0
        Hanyo2 = 0
        Hanyo3 = 0
        Hanyo4 = 0
    End Enum

    ''' <summary>
    ''' A1 row number of the account heading row in each form's template, with the detail template
    ''' rows directly below it; zero marks forms GetOutputSheetName does not handle.
    ''' </summary>
    Private Enum StartIndexUchiwakesho
        Yochokin = 6
        UketoriTegata = 6
        Urikakekin = 6
        Karibaraikin = 6
        Kashitsukekin = 6
        TanaoroshiShisan = 6
        YukaShoken = 6
        KoteShisan = 0
        ShiharaiTegata = 6
        KaikakeKin = 6
        KariukeKin = 6
        GensenSyotokuAzukarikin = 0
        Kariirekin = 6
        TochiUriageDaka = 0
        UriageJigyoshobetsu = 0
        YakuinHoshu = 0
        Jinkenhi = 0
        ChidaiYachin = 7
        KenrikinYachin = 0
        KogyoShoyuken = 0
        ZatsuEkiSonshitsu = 0
        ZatsuSonshitsu = 0
        Hanyo1 = 0
        Hanyo2 = 0
        Hanyo3 = 0
        Hanyo4 = 0
    End Enum

#End Region

    ''' <summary>
    ''' Set from info.Customize in OutputEdit, read by EditDataSet and XlsSheetDataSet, and disposed
    ''' at the end of OutputEdit.
    ''' </summary>
    Private resultData As ZaiMsKakuchoHojoXlsOutputResultData
    ''' <summary>
    ''' startIndex, kakuchoRowCount and the two underline column letters describe the form currently
    ''' being processed. GetOutputSheetName overwrites them for each handled form and
    ''' XlsSheetDataSet reads them, so they are valid only between those two calls.
    ''' </summary>
    Private startIndex As Integer
    Private kakuchoRowCount As Integer
    ''' <summary>
    ''' Left and right column letters of the range that gets a bottom border, for example A and M
    ''' for the deposits form.
    ''' </summary>
    Private underLineFrom As String
    Private underLneTo As String

    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

        Dim isformNo As Boolean = False

        Try
            Report.FormOpen("ZaiMsKakuchoHojoOutputEdit", True)
            isformNo = True

            ' DirectCast throws if Customize holds another type; the Finally block still closes
            ' the form.
            resultData = DirectCast(info.Customize, ZaiMsKakuchoHojoXlsOutputResultData)

            '加工出力データ設定
            EditDataSet(Report)
        Finally
            ' FormClose is called only if FormOpen returned. The dataset is disposed whenever
            ' it has been assigned.
            If isformNo Then
                Report.FormClose()
            End If
            '帳票データセットを解放
            If resultData IsNot Nothing Then
                resultData.Dispose()
            End If
        End Try

    End Sub

    Private Sub EditDataSet(ByVal report As EngineBase)
        ' The sheet selection, sheet deletion, border calls and the XlsCreator writer are reached
        ' only through EngineExcel, so an engine of another type makes this cast throw.
        Dim engineExcel As EngineExcel = DirectCast(report, EngineExcel)

        '帳票区分.
        Dim chohyoKbn As String = resultData.ZaiKakuchoOutputDs.C_ZaiKakuchoHojoKamokuOutput(0).ChohyoKbn
        Dim condition As String
        Dim chohyoID As Integer
        Dim outputSheet As String

        ' With Option Strict Off each enum value converts implicitly to the Integer loop variable,
        ' giving IDs 1 to 26 in order.
        For Each chohyoID In System.Enum.GetValues(GetType(ChohyoIDUchiwakesho))

            ' Besides returning the sheet name, this call loads the layout fields that
            ' XlsSheetDataSet relies on below. An empty name (category "2", or a form without a
            ' case) means the sheet is neither filled nor deleted.
            outputSheet = GetOutputSheetName(chohyoKbn, chohyoID)
            If Not outputSheet.Equals(String.Empty) Then
                '条件式.
                condition = String.Format("ChohyoKbn = '{0}' AND ChohyoID = {1}", chohyoKbn, chohyoID)
                ' With no sort expression, Select returns matching rows in table order, and
                ' XlsSheetDataSet groups headings only over adjacent rows of the same account.
                Dim rowkakuchohojokamoku As CZaiKakuchoHojoKamokuOutputData.C_ZaiKakuchoHojoKamokuOutputRow() = _
                 DirectCast(resultData.ZaiKakuchoOutputDs.C_ZaiKakuchoHojoKamokuOutput.Select(condition), _
                    CZaiKakuchoHojoKamokuOutputData.C_ZaiKakuchoHojoKamokuOutputRow())


                '内訳書データがある場合データセット
                If 0 < rowkakuchohojokamoku.Length Then
                    'シートを指定する
                    engineExcel.Sheet(outputSheet)
                    'データセットを呼出す
                    XlsSheetDataSet(engineExcel, chohyoID, rowkakuchohojokamoku)
                Else
                    'シートを削除する
                    engineExcel.SheetDelete(outputSheet)
                End If
            End If
        Next

    End Sub
    ''' <summary>
    ''' Expands one form's template for the given rows, then removes the template rows. The template
    ''' block is the heading row at A1 row startIndex plus kakuchoRowCount detail rows below it, and
    ''' output is built beneath that block. RowCopy and RowDelete take row numbers one lower than
    ''' the A1 numbers used in Cell addresses.
    ''' </summary>
    Private Sub XlsSheetDataSet(ByVal engExcel As EngineExcel, ByVal chohyoID As Integer, ByVal rowKakuchoHojoKamoku As CZaiKakuchoHojoKamokuOutputData.C_ZaiKakuchoHojoKamokuOutputRow())
        Dim xlsWriter As XlsCreator = engExcel.xlsCreator
        Dim nenTmp As String
        Dim monthTmp As String
        Dim nenInt As Integer
        ' Holds the account of the previous row; starting at 0 forces a heading for the first row,
        ' unless that row's KamokuNaibuID is itself 0.
        Dim kamokuNaibuIDTmp As Integer = 0
        Dim rowIndex As Integer
        ' Only the rent form uses this, to split its period dates into Japanese era parts.
        Dim dateUtilObj As New DateUtil

        ' Cell B4 gets the client's ID and name joined by a full-width space.
        xlsWriter.Cell("B4").Str =
         String.Format("{0}　{1}", UserContext.Komonsaki.KomonsakiID, UserContext.Komonsaki.Name)

        ' The thin bottom border is drawn on the last template detail row before any copying, so
        ' detail blocks copied from it carry the border. For deposits (start 6, 2 detail rows)
        ' that is row 8 across A to M.
        engExcel.LineSetting(String.Format("{0}{2}:{1}{2}", underLineFrom, underLneTo, (startIndex + kakuchoRowCount)), _
         FwkConst.LinePosition.xlLineBottom, FwkConst.xlLineStyle.xlThin, 8)
        ' The first output row sits just below the template block; for deposits, 6 + 2 + 1 gives
        ' row 9.
        rowIndex = startIndex + kakuchoRowCount + 1

        Dim KakuchoHojoCount As Integer
        For KakuchoHojoCount = 0 To rowKakuchoHojoKamoku.Length - 1
            Dim indexRow As Integer
            ' A heading row is written each time the account differs from the previous row's, so
            ' an account whose rows are not adjacent gets more than one heading.
            If rowKakuchoHojoKamoku(KakuchoHojoCount).KamokuNaibuID <> kamokuNaibuIDTmp Then
                ' Before a new heading, the border under the previous account's last written row
                ' is cleared; for the first heading there is no previous account, so nothing is
                ' cleared.
                If kamokuNaibuIDTmp <> 0 Then
                    engExcel.LineSetting(String.Format("{0}{2}:{1}{2}", underLineFrom, underLneTo, (rowIndex - 1)), _
                     FwkConst.LinePosition.xlLineBottom, FwkConst.xlLineStyle.xlNone, 8)
                End If
                ' Copies the template heading row to the current output row. For the first
                ' deposits row, A1 row 6 is copied to row 9, B9, D9 and F9 are filled, and
                ' rowIndex moves to 10.
                xlsWriter.RowCopy(startIndex - 1, (rowIndex - 1))

                xlsWriter.Cell(String.Format("B{0}", rowIndex)).Str = rowKakuchoHojoKamoku(KakuchoHojoCount).KamokuCode
                xlsWriter.Cell(String.Format("D{0}", rowIndex)).Str = rowKakuchoHojoKamoku(KakuchoHojoCount).KamokuName
                xlsWriter.Cell(String.Format("F{0}", rowIndex)).Str = "】"

                kamokuNaibuIDTmp = rowKakuchoHojoKamoku(KakuchoHojoCount).KamokuNaibuID
                rowIndex = rowIndex + 1
            End If

            ' Copies the whole detail template block to the current position. For deposits, rows 7
            ' and 8 land on 10 and 11, so the subsidiary code and name go in B10 and D10 and the
            ' second line uses row 11.
            For indexRow = 0 To kakuchoRowCount - 1
                xlsWriter.RowCopy(startIndex + indexRow, (rowIndex - 1 + indexRow))
            Next

            xlsWriter.Cell(String.Format("B{0}", rowIndex)).Str = rowKakuchoHojoKamoku(KakuchoHojoCount).HojoCode
            xlsWriter.Cell(String.Format("D{0}", rowIndex)).Str = rowKakuchoHojoKamoku(KakuchoHojoCount).HojoName

            '内訳書ID
            Select Case chohyoID
                ' Each case fills the form-specific columns of the current block. Cases with
                ' multi-row blocks also merge the fixed columns down the block, where rowIndex + 1
                ' is the block's second row.
                Case ChohyoIDUchiwakesho.Yochokin
                    xlsWriter.Cell(String.Format("G{0}", rowIndex)).Str = rowKakuchoHojoKamoku(KakuchoHojoCount).YochokinKinyuKikanName
                    xlsWriter.Cell(String.Format("G{0}", (rowIndex + 1))).Str = rowKakuchoHojoKamoku(KakuchoHojoCount).YochokinShitenName
                    xlsWriter.Cell(String.Format("I{0}", rowIndex)).Str = rowKakuchoHojoKamoku(KakuchoHojoCount).YochokinKind
                    xlsWriter.Cell(String.Format("K{0}", rowIndex)).Str = rowKakuchoHojoKamoku(KakuchoHojoCount).YochokinKozaCode
                    xlsWriter.Cell(String.Format("M{0}", rowIndex)).Str = rowKakuchoHojoKamoku(KakuchoHojoCount).YochokinTekiyo

                    ' The deposits block is two rows: bank name above branch name in G, with code,
                    ' name, kind, account number and remarks merged across both rows.
                    xlsWriter.Cell(String.Format("B{0}:B{1}", rowIndex, (rowIndex + 1))).Attr.Joint = True
                    xlsWriter.Cell(String.Format("D{0}:E{1}", rowIndex, (rowIndex + 1))).Attr.Joint = True
                    xlsWriter.Cell(String.Format("I{0}:I{1}", rowIndex, (rowIndex + 1))).Attr.Joint = True
                    xlsWriter.Cell(String.Format("K{0}:K{1}", rowIndex, (rowIndex + 1))).Attr.Joint = True
                    xlsWriter.Cell(String.Format("M{0}:M{1}", rowIndex, (rowIndex + 1))).Attr.Joint = True

                Case ChohyoIDUchiwakesho.UketoriTegata
                    xlsWriter.Cell(String.Format("G{0}", rowIndex)).Str = rowKakuchoHojoKamoku(KakuchoHojoCount).UketoriTegataBankName
                    xlsWriter.Cell(String.Format("G{0}", (rowIndex + 1))).Str = rowKakuchoHojoKamoku(KakuchoHojoCount).UketoriTegataShitenName

                    xlsWriter.Cell(String.Format("B{0}:B{1}", rowIndex, (rowIndex + 1))).Attr.Joint = True
                    xlsWriter.Cell(String.Format("C{0}:C{1}", rowIndex, (rowIndex + 1))).Attr.Joint = True
                    xlsWriter.Cell(String.Format("D{0}:E{1}", rowIndex, (rowIndex + 1))).Attr.Joint = True
                    xlsWriter.Cell(String.Format("F{0}:F{1}", rowIndex, (rowIndex + 1))).Attr.Joint = True

                ' Forms with a one-row block write only G and I (only G for inventory) on the same
                ' row as the subsidiary, with nothing to merge.
                Case ChohyoIDUchiwakesho.Urikakekin
                    xlsWriter.Cell(String.Format("G{0}", rowIndex)).Str = rowKakuchoHojoKamoku(KakuchoHojoCount).UrikakekinAitesakiAddress
                    xlsWriter.Cell(String.Format("I{0}", rowIndex)).Str = rowKakuchoHojoKamoku(KakuchoHojoCount).UrikakekinTekiyo

                Case ChohyoIDUchiwakesho.Karibaraikin
                    xlsWriter.Cell(String.Format("G{0}", rowIndex)).Str = rowKakuchoHojoKamoku(KakuchoHojoCount).KaribaraikinAitesakiAddress
                    xlsWriter.Cell(String.Format("I{0}", rowIndex)).Str = rowKakuchoHojoKamoku(KakuchoHojoCount).KaribaraikinKankei

                Case ChohyoIDUchiwakesho.Kashitsukekin
                    xlsWriter.Cell(String.Format("G{0}", rowIndex)).Str = rowKakuchoHojoKamoku(KakuchoHojoCount).KashitsukekinKankei
                    xlsWriter.Cell(String.Format("I{0}", rowIndex)).Str = rowKakuchoHojoKamoku(KakuchoHojoCount).KashitsukekinAddress

                Case ChohyoIDUchiwakesho.TanaoroshiShisan
                    xlsWriter.Cell(String.Format("G{0}", rowIndex)).Str = rowKakuchoHojoKamoku(KakuchoHojoCount).TanaoroshiTekiyo

                Case ChohyoIDUchiwakesho.YukaShoken
                    xlsWriter.Cell(String.Format("G{0}", rowIndex)).Str = rowKakuchoHojoKamoku(KakuchoHojoCount).YukashokenKbn
                    xlsWriter.Cell(String.Format("I{0}", rowIndex)).Str = rowKakuchoHojoKamoku(KakuchoHojoCount).YukashokenTekiyo


                ' Bills payable uses the same two-row layout as bills receivable: bank above
                ' branch in G, with B, C, D:E and F merged over both rows.
                Case ChohyoIDUchiwakesho.ShiharaiTegata
                    xlsWriter.Cell(String.Format("G{0}", rowIndex)).Str = rowKakuchoHojoKamoku(KakuchoHojoCount).ShiharaiTegataBankName
                    xlsWriter.Cell(String.Format("G{0}", (rowIndex + 1))).Str = rowKakuchoHojoKamoku(KakuchoHojoCount).ShiharaiTegataShitenName

                    xlsWriter.Cell(String.Format("B{0}:B{1}", rowIndex, (rowIndex + 1))).Attr.Joint = True
                    xlsWriter.Cell(String.Format("C{0}:C{1}", rowIndex, (rowIndex + 1))).Attr.Joint = True
                    xlsWriter.Cell(String.Format("D{0}:E{1}", rowIndex, (rowIndex + 1))).Attr.Joint = True
                    xlsWriter.Cell(String.Format("F{0}:F{1}", rowIndex, (rowIndex + 1))).Attr.Joint = True

                Case ChohyoIDUchiwakesho.KaikakeKin
                    xlsWriter.Cell(String.Format("G{0}", rowIndex)).Str = rowKakuchoHojoKamoku(KakuchoHojoCount).KaikakekinAitesakiAddress
                    xlsWriter.Cell(String.Format("I{0}", rowIndex)).Str = rowKakuchoHojoKamoku(KakuchoHojoCount).KaikakekinTekiyo

                Case ChohyoIDUchiwakesho.KariukeKin
                    xlsWriter.Cell(String.Format("G{0}", rowIndex)).Str = rowKakuchoHojoKamoku(KakuchoHojoCount).KariukekinAitesakiAddress
                    xlsWriter.Cell(String.Format("I{0}", rowIndex)).Str = rowKakuchoHojoKamoku(KakuchoHojoCount).KariukekinKankei

                Case ChohyoIDUchiwakesho.Kariirekin
                    xlsWriter.Cell(String.Format("G{0}", rowIndex)).Str = rowKakuchoHojoKamoku(KakuchoHojoCount).KariirekinKankei
                    xlsWriter.Cell(String.Format("I{0}", rowIndex)).Str = rowKakuchoHojoKamoku(KakuchoHojoCount).KariirekinAddress

                Case ChohyoIDUchiwakesho.ChidaiYachin
                    xlsWriter.Cell(String.Format("G{0}", rowIndex)).Str = rowKakuchoHojoKamoku(KakuchoHojoCount).ChidaiYachinBukkenAddress
                    xlsWriter.Cell(String.Format("I{0}", rowIndex)).Str = "(自)"

                    ' A null start date leaves era, year and month blank, and ChangeGannen(0)
                    ' returns an empty string, so column L stays blank too. For a date whose era
                    ' year is 1 and month is 4, K gets the era name, L gets 元 and N gets " 4".
                    If Not rowKakuchoHojoKamoku(KakuchoHojoCount).IsChidaiYachinFromTaishoKikanNull() Then
                        Dim jpEraObj As JapaneseEra = dateUtilObj.ToJapaneseEra(rowKakuchoHojoKamoku(KakuchoHojoCount).ChidaiYachinFromTaishoKikan)
                        nenTmp = jpEraObj.Era
                        nenInt = jpEraObj.Year
                        ' The month is right-aligned to two characters, so 4 becomes " 4" and 11
                        ' stays "11".
                        monthTmp = String.Format("{0,2}", jpEraObj.Month)
                    Else
                        nenTmp = String.Empty
                        nenInt = 0
                        monthTmp = String.Empty
                    End If
                    xlsWriter.Cell(String.Format("K{0}", rowIndex)).Str = nenTmp
                    xlsWriter.Cell(String.Format("L{0}", rowIndex)).Str = ChangeGannen(nenInt)
                    xlsWriter.Cell(String.Format("M{0}", rowIndex)).Str = "年"
                    xlsWriter.Cell(String.Format("N{0}", rowIndex)).Str = monthTmp
                    xlsWriter.Cell(String.Format("O{0}", rowIndex)).Str = "月"
                    xlsWriter.Cell(String.Format("I{0}", (rowIndex + 1))).Str = "(至)"

                    ' The end of the period gets the same conversion on the block's second row.
                    ' All three temporaries are reassigned on both branches, so nothing carries
                    ' over from the start date or from an earlier row.
                    If Not rowKakuchoHojoKamoku(KakuchoHojoCount).IsChidaiYachinToTaishoKikanNull() Then
                        Dim jpEraObj As JapaneseEra = dateUtilObj.ToJapaneseEra(rowKakuchoHojoKamoku(KakuchoHojoCount).ChidaiYachinToTaishoKikan)
                        nenTmp = jpEraObj.Era
                        nenInt = jpEraObj.Year
                        monthTmp = String.Format("{0,2}", jpEraObj.Month)
                    Else
                        nenTmp = String.Empty
                        nenInt = 0
                        monthTmp = String.Empty
                    End If
                    xlsWriter.Cell(String.Format("K{0}", (rowIndex + 1))).Str = nenTmp
                    xlsWriter.Cell(String.Format("L{0}", (rowIndex + 1))).Str = ChangeGannen(nenInt)
                    xlsWriter.Cell(String.Format("M{0}", (rowIndex + 1))).Str = "年"
                    xlsWriter.Cell(String.Format("N{0}", (rowIndex + 1))).Str = monthTmp
                    xlsWriter.Cell(String.Format("O{0}", (rowIndex + 1))).Str = "月"

                    xlsWriter.Cell(String.Format("G{0}", (rowIndex + 2))).Str = rowKakuchoHojoKamoku(KakuchoHojoCount).ChidaiYachinKashinushiName
                    xlsWriter.Cell(String.Format("I{0}", (rowIndex + 2))).Str = rowKakuchoHojoKamoku(KakuchoHojoCount).ChidaiYachinTekiyo
                    xlsWriter.Cell(String.Format("G{0}", (rowIndex + 3))).Str = rowKakuchoHojoKamoku(KakuchoHojoCount).ChidaiYachinKashinushiAddress

                    xlsWriter.Cell(String.Format("B{0}:B{1}", rowIndex, (rowIndex + 1))).Attr.Joint = True
                    xlsWriter.Cell(String.Format("C{0}:C{1}", rowIndex, (rowIndex + 1))).Attr.Joint = True
                    xlsWriter.Cell(String.Format("D{0}:E{1}", rowIndex, (rowIndex + 1))).Attr.Joint = True
                    xlsWriter.Cell(String.Format("F{0}:F{1}", rowIndex, (rowIndex + 1))).Attr.Joint = True
                    xlsWriter.Cell(String.Format("G{0}:G{1}", rowIndex, (rowIndex + 1))).Attr.Joint = True
                    xlsWriter.Cell(String.Format("I{0}:N{1}", (rowIndex + 2), (rowIndex + 3))).Attr.Joint = True

            End Select

            ' Moves past the detail block. For deposits each entry advances two rows, and a
            ' heading adds one more.
            rowIndex = rowIndex + kakuchoRowCount
        Next
        ' Clears the bottom border under the last row written, so the final block does not end
        ' with the border inherited from the template.
        engExcel.LineSetting(String.Format("{0}{2}:{1}{2}", underLineFrom, underLneTo, (rowIndex - 1)), _
         FwkConst.LinePosition.xlLineBottom, FwkConst.xlLineStyle.xlNone, 8)

        ' Deletes the template heading and detail rows so the output moves up to start at row
        ' startIndex. For deposits, rows 6 to 8 go and the first heading, written at row 9, ends
        ' up on row 6.
        xlsWriter.RowDelete(startIndex - 1, kakuchoRowCount + 1)

    End Sub

    ''' <summary>
    ''' シート名取得
    ''' </summary>
    Private Function GetOutputSheetName(ByVal chohyoKbn As String, ByVal chohyoID As Integer) As String

        GetOutputSheetName = String.Empty

        ' Category "2" yields an empty name for every form, so EditDataSet leaves all sheets as
        ' they are and the layout fields are not touched.
        If chohyoKbn.Equals("2") Then
            GetOutputSheetName = String.Empty
        Else
            ' Each handled case sets the layout fields as a side effect along with the name, and
            ' the twelve handled forms are the twelve that XlsSheetDataSet has cases for. For
            ' example, form 18 (rent) sets start row 7, four detail rows and border columns A to
            ' P.
            Select Case chohyoID
                Case ChohyoIDUchiwakesho.Yochokin
                    startIndex = StartIndexUchiwakesho.Yochokin
                    kakuchoRowCount = KakuchoRowCountUchiwakesho.Yochokin
                    underLineFrom = "A"
                    underLneTo = "M"
                    ' The returned name is used unchanged to select or delete the sheet, so it has
                    ' to match the template's sheet name exactly, including any trailing space.
                    GetOutputSheetName = "預貯金等の内訳書"

                Case ChohyoIDUchiwakesho.UketoriTegata
                    startIndex = StartIndexUchiwakesho.UketoriTegata
                    kakuchoRowCount = KakuchoRowCountUchiwakesho.UketoriTegata
                    underLineFrom = "A"
                    underLneTo = "H"
                    GetOutputSheetName = "受取手形の内訳書 "

                Case ChohyoIDUchiwakesho.Urikakekin
                    startIndex = StartIndexUchiwakesho.Urikakekin
                    kakuchoRowCount = KakuchoRowCountUchiwakesho.Urikakekin
                    underLineFrom = "A"
                    underLneTo = "J"
                    GetOutputSheetName = "売掛金（未収入金）の内訳書"

                Case ChohyoIDUchiwakesho.Karibaraikin
                    startIndex = StartIndexUchiwakesho.Karibaraikin
                    kakuchoRowCount = KakuchoRowCountUchiwakesho.Karibaraikin
                    underLineFrom = "A"
                    underLneTo = "J"
                    GetOutputSheetName = "仮払金（前渡金）の内訳書"

                Case ChohyoIDUchiwakesho.Kashitsukekin
                    startIndex = StartIndexUchiwakesho.Kashitsukekin
                    kakuchoRowCount = KakuchoRowCountUchiwakesho.Kashitsukekin
                    underLineFrom = "A"
                    underLneTo = "J"
                    GetOutputSheetName = "貸付金及び受取利息の内訳書"

                Case ChohyoIDUchiwakesho.TanaoroshiShisan
                    startIndex = StartIndexUchiwakesho.TanaoroshiShisan
                    kakuchoRowCount = KakuchoRowCountUchiwakesho.TanaoroshiShisan
                    underLineFrom = "A"
                    underLneTo = "H"
                    GetOutputSheetName = "棚卸資産の内訳書"

                Case ChohyoIDUchiwakesho.YukaShoken
                    startIndex = StartIndexUchiwakesho.YukaShoken
                    kakuchoRowCount = KakuchoRowCountUchiwakesho.YukaShoken
                    underLineFrom = "A"
                    underLneTo = "J"
                    GetOutputSheetName = "有価証券の内訳書"


                Case ChohyoIDUchiwakesho.ShiharaiTegata
                    startIndex = StartIndexUchiwakesho.ShiharaiTegata
                    kakuchoRowCount = KakuchoRowCountUchiwakesho.ShiharaiTegata
                    underLineFrom = "A"
                    underLneTo = "H"
                    GetOutputSheetName = "支払手形の内訳書"

                Case ChohyoIDUchiwakesho.KaikakeKin
                    startIndex = StartIndexUchiwakesho.KaikakeKin
                    kakuchoRowCount = KakuchoRowCountUchiwakesho.KaikakeKin
                    underLineFrom = "A"
                    underLneTo = "J"
                    GetOutputSheetName = "買掛金（未払金・未払費用）の内訳書 "

                Case ChohyoIDUchiwakesho.KariukeKin
                    startIndex = StartIndexUchiwakesho.KariukeKin
                    kakuchoRowCount = KakuchoRowCountUchiwakesho.KariukeKin
                    underLineFrom = "A"
                    underLneTo = "J"
                    GetOutputSheetName = "仮受金（前受金・預り金）の内訳書"

                Case ChohyoIDUchiwakesho.Kariirekin
                    startIndex = StartIndexUchiwakesho.Kariirekin
                    kakuchoRowCount = KakuchoRowCountUchiwakesho.Kariirekin
                    underLineFrom = "A"
                    underLneTo = "J"
                    GetOutputSheetName = "借入金及び支払利子の内訳書"

                Case ChohyoIDUchiwakesho.ChidaiYachin
                    startIndex = StartIndexUchiwakesho.ChidaiYachin
                    kakuchoRowCount = KakuchoRowCountUchiwakesho.ChidaiYachin
                    underLineFrom = "A"
                    underLneTo = "P"
                    GetOutputSheetName = "地代家賃等の内訳書 "

                ' Forms without a case return the empty name set at the start and leave the layout
                ' fields holding the previous form's values; those values are not read, because
                ' EditDataSet skips the sheet.
                Case Else
            End Select
        End If
    End Function

    ''' <summary>
    ''' 元表示の変換処理(サブ)
    ''' </summary>
    ''' <remarks>"元"なら"1","2"～"9"なら" "がついて1バイトにならない可能性があるため、つぶす処理を行う。</remarks>
    Private Function ChangeGannen(ByVal val As Integer) As String

        ' 1 gives 元 and 0 (a missing date) gives an empty string; other values are right-aligned
        ' to two characters, so 5 gives " 5", 30 gives "30" and 123 gives "123".
        If val = 1 Then
            Return "元"
        ElseIf val = 0 Then
            Return String.Empty
        Else
            Return String.Format("{0,2}", val)
        End If

    End Function

End Class
