' Builds the row data for a report of taxable journal entries. It reads the output style, the
' basic info and the month table, then runs a journal search and keeps only rows whose Tsukisu
' falls in the requested range and whose KiKbn matches. Those rows are narrowed again to
' non-exempt rows carrying one of 18 listed KazeiKbn codes, then sorted. Each remaining row
' becomes one row in a single-table DataSet, with an era-based period, a padded date, names
' stripped of spaces, a tax amount picked from one side, and a label text. An empty month table,
' search result, month selection or tax selection ends the call through MakeErrorResultData.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data

''' <summary>
''' Declares no fields of its own, so CreateReportData builds every result from its arguments and
''' fresh lookups.
''' </summary>
Public Class ZaiShShohyoHozonchoOutputCreateLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 証憑保存帳データを作成する
    ''' </summary>
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal shohyoHozonchoInputData As ZaiShShohyoHozonchoInputData) As ZaiShShohyoHozonchoOutputResultData
        Dim outputStyle As ZaiOutputStyleData

        'Return変数
        Dim resultData As New ZaiShShohyoHozonchoOutputResultData()
        Dim data As New ZaiOutputStyleDac
        outputStyle = data.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)
        ' The style is set before any early return, so an error result from MakeErrorResultData
        ' still carries it and only loses the report rows.
        resultData.OutputStyleDs = outputStyle
        resultData.OutputDataFlg = True
        Dim fwBasicInfoLogic As New ZaiFwBasicInfoLogic
        ' The loop below reads row 0 of M_ZaiBasicInfo for the two flags passed to GetSeikyuKbn,
        ' so this lookup must return at least one row.
        Dim BasicInfoData As ZaiBasicInfoData = fwBasicInfoLogic.GetBasicInfoData(userContext)

        ' 月数テーブル取得
        Dim tsukiInfo As CZaiTsukisuData = (New ZaiFwTsukisuCalcLogic).GetTsukiInfo(userContext, shohyoHozonchoInputData.KiKbn)
        ' With no month rows, no output period could be resolved, so the call stops here with the
        ' error result.
        If tsukiInfo.C_ZaiTsukisu.Count = 0 Then
            resultData = MakeErrorResultData(resultData)
            Return resultData
        End If

        Dim rowShiwake As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow()

        ' Collects copies of the matching search rows across all requested months, because
        ' ImportRow adds a copy to this table and leaves the search result unchanged.
        Dim data1 As New CZaiShiwakeSearchKekkaInfoData

        Dim shiwakeSearchKekkaInfo As CZaiShiwakeSearchKekkaInfoData = (New ZaiFw2DenpyoSearchLogic).ShiwakeSearch(userContext, shohyoHozonchoInputData.SearchJyoken, True)
        If shiwakeSearchKekkaInfo.C_ZaiShiwakeSearchKekkaInfo.Count = 0 Then
            resultData = MakeErrorResultData(resultData)
            Return resultData
        End If

        ' 月数From～Toで仕訳を取得 ※（ZaiShiwakeIchiran）
        For Moth As Integer = shohyoHozonchoInputData.TsukisuFrom To shohyoHozonchoInputData.TsukisuTo
            ' The range is inclusive; for example, From 4 To 6 selects months 4, 5 and 6 in turn.
            ' If From is greater than To, the loop never runs, data1 stays empty and the check
            ' below returns the error result.
            rowShiwake = shiwakeSearchKekkaInfo.C_ZaiShiwakeSearchKekkaInfo.Select(String.Format("Tsukisu = {0} And KiKbn = {1}", Moth, shohyoHozonchoInputData.KiKbn))
            If rowShiwake.Length > 0 Then
                For iCount As Integer = 0 To rowShiwake.Length - 1
                    data1.C_ZaiShiwakeSearchKekkaInfo.ImportRow(rowShiwake(iCount))
                Next
            End If
        Next
        If data1.C_ZaiShiwakeSearchKekkaInfo.Count = 0 Then
            resultData = MakeErrorResultData(resultData)
            Return resultData
        End If

        Dim sort As String
        ' The sort string is applied by the next Select. That Select keeps rows with IsMenzei = 0
        ' where either the debit or the credit KazeiKbn is one of the 18 codes the loop checks
        ' again. SortNumberKbn "0" orders by date and entry number within a month; any other value
        ' keeps input order.
        If shohyoHozonchoInputData.SearchJyoken.SortNumberKbn.Equals("0") Then
            sort = "Tsukisu ASC, DenpyoDate ASC, DenpyoNumber ASC, InputSortNumber ASC, SerialNumber ASC"
        Else
            sort = "Tsukisu ASC, InputSortNumber ASC, SerialNumber ASC"
        End If

        ' 上記で抽出したデータから、消費税がないものを除く
        Dim rowData As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow() = data1.C_ZaiShiwakeSearchKekkaInfo.Select(String.Format("IsMenzei = 0 AND ((KariKazeiKbn = {0} OR KariKazeiKbn = {1} OR KariKazeiKbn = {2} OR KariKazeiKbn = {3} OR KariKazeiKbn = {4} OR KariKazeiKbn = {5} OR KariKazeiKbn = {6} OR KariKazeiKbn = {7} OR KariKazeiKbn = {8} OR KariKazeiKbn = {9} OR KariKazeiKbn = {10} OR KariKazeiKbn = {11} OR KariKazeiKbn = {12} OR KariKazeiKbn = {13} OR KariKazeiKbn = {14} OR KariKazeiKbn = {15} OR KariKazeiKbn = {16} OR KariKazeiKbn = {17} ) OR (KashiKazeiKbn = {0} OR KashiKazeiKbn = {1} OR KashiKazeiKbn = {2} OR KashiKazeiKbn = {3} OR KashiKazeiKbn = {4} OR KashiKazeiKbn = {5} OR KashiKazeiKbn = {6} OR KashiKazeiKbn = {7} OR KashiKazeiKbn = {8} OR KashiKazeiKbn = {9} OR KashiKazeiKbn = {10} OR KashiKazeiKbn = {11} OR KashiKazeiKbn = {12} OR KashiKazeiKbn = {13} OR KashiKazeiKbn = {14} OR KashiKazeiKbn = {15} OR KashiKazeiKbn = {16} OR KashiKazeiKbn = {17}))", 40, 45, 46, 47, 50, 55, 56, 57, 60, 65, 66, 67, 41, 51, 61, 44, 54, 64), sort)


        Dim ds As DataSet = CreateZaiShohyoHozonchoOutputDataSet()
        Dim drg As DataRow

        Dim datu As New DateUtil
        ' The empty DataSet built above is dropped on this path, because MakeErrorResultData puts
        ' in its own empty set.
        If rowData.Length = 0 Then
            resultData = MakeErrorResultData(resultData)
            Return resultData
        End If
        For count As Integer = 0 To rowData.Length - 1
            drg = ds.Tables(0).NewRow '行の新規作成
            drg.Item("DenpyoNumber") = rowData(count).DenpyoNumber
            Dim tsuki As Integer
            ' A Tsukisu of 13 is looked up in the month table as 12, so such rows take month 12's
            ' period.
            If rowData(count).Tsukisu = 13 Then
                tsuki = 12
            Else
                tsuki = rowData(count).Tsukisu
            End If
            ' Only rows with YukoKbn True and the row's own KiKbn match. If none match,
            ' OutputGengo, OutputNen and OutputTsuki stay DBNull for this row.
            Dim TsukiRow As CZaiTsukisuData.C_ZaiTsukisuRow() = tsukiInfo.C_ZaiTsukisu.Select(String.Format("Tsukisu = {0} AND KiKbn = {1} AND YukoKbn = True", tsuki, rowData(count).KiKbn))
            If TsukiRow.Length <> 0 Then
                ' The era and year come from the first matching row's KikanTo, not from the entry
                ' date.
                Dim j As JapaneseEra = datu.ToJapaneseEra(TsukiRow(0).KikanTo)
                drg.Item("OutputGengo") = j.Era
                drg.Item("OutputNen") = j.Year
                drg.Item("OutputTsuki") = TsukiRow(0).Tsuki
            End If
            Dim S1 As String = String.Empty
            Dim S2 As String = String.Empty
            ' Pads a one-digit month or day with a leading space, so every date is five characters
            ' wide; for example, 3 January gives " 1/ 3" and 25 November gives "11/25".
            If rowData(count).DenpyoDate.Month < 10 Then
                S1 = " "
            End If
            If rowData(count).DenpyoDate.Day < 10 Then
                S2 = " "
            End If
            drg.Item("DenpyoDate") = String.Format("{0}{1}/{2}{3}", S1, rowData(count).DenpyoDate.Month, S2, rowData(count).DenpyoDate.Day)
            drg.Item("KariKamokuCode") = rowData(count).KariKamokuCode
            ' Removes both half-width and full-width spaces from the account name before output.
            drg.Item("KariHyojiName") = Replace(Replace(rowData(count).KariHyojiName, " ", ""), "　", "")
            drg.Item("KariBumonCode") = rowData(count).KariBumonCode
            drg.Item("KashiKamokuCode") = rowData(count).KashiKamokuCode
            drg.Item("KashiHyojiName") = Replace(Replace(rowData(count).KashiHyojiName, " ", ""), "　", "")
            drg.Item("KashiBumonCode") = rowData(count).KashiBumonCode
            drg.Item("KariHojoCode") = rowData(count).KariHojoCode
            drg.Item("KariHojoHyojiName") = Replace(Replace(rowData(count).KariHojoHyojiName, " ", ""), "　", "")
            drg.Item("KashiHojoCode") = rowData(count).KashiHojoCode
            drg.Item("KashiHojoHyojiName") = Replace(Replace(rowData(count).KashiHojoHyojiName, " ", ""), "　", "")
            drg.Item("Kingaku") = rowData(count).Kingaku
            drg.Item("Tekiyo") = rowData(count).Tekiyo
            ' TokureiName starts this column; the label block near the end of the loop may append
            ' tax-category names after it.
            drg.Item("InvoceAddName") = rowData(count).TokureiName

            ''消費税額
            ''貸方の課税区分が中で、金額入力区分が「入力しない」
            ''または、消費税区分が「課税取引」の場合、貸方の仮受け消費税額に出力する
            ''借方の課税区分が中で、金額入力区分が「入力しない」、
            ''または、消費税区分が「課税取引」の場合、借方の仮払消費税額 に出力する
            Dim sfw = (New ZaiFwSeikyuKbnLogic).GetSeikyuKbn(userContext, rowData(count).DenpyoDate, BasicInfoData.M_ZaiBasicInfo(0).UseKeikasochiOutSide, BasicInfoData.M_ZaiBasicInfo(0).UseKeikasochiKimatsu)

            ' The category list is fetched again for each row, because it depends on that row's
            ' entry date. With no match, the side's name and ControlKbn stay empty strings, which
            ' match neither "2" nor "3" below.
            Dim sfwKari As ZaiFwSeikyuKbnData = sfw.FirstOrDefault(Function(x) x.SeikyuKbn = rowData(count).KariSeikyuKbn)
            Dim sfwKashi As ZaiFwSeikyuKbnData = sfw.FirstOrDefault(Function(x) x.SeikyuKbn = rowData(count).KashiSeikyuKbn)

            Dim KariSeikyuKbn As String = String.Empty
            Dim KashiSeikyuKbn As String = String.Empty

            Dim KariControlKbn As String = String.Empty
            Dim KashiControlKbn As String = String.Empty

            If sfwKari IsNot Nothing Then
                KariControlKbn = sfwKari.ControlKbn
                KariSeikyuKbn = sfwKari.Name
            End If

            If sfwKashi IsNot Nothing Then
                KashiControlKbn = sfwKashi.ControlKbn
                KashiSeikyuKbn = sfwKashi.Name
            End If

            ' The debit side is tested first, so when both sides carry a listed code, only the
            ' debit branch runs. The earlier Select guarantees that at least one side matches.
            If rowData(count).KariKazeiKbn = 40 OrElse rowData(count).KariKazeiKbn = 45 OrElse
               rowData(count).KariKazeiKbn = 46 OrElse rowData(count).KariKazeiKbn = 47 OrElse
               rowData(count).KariKazeiKbn = 50 OrElse rowData(count).KariKazeiKbn = 55 OrElse
               rowData(count).KariKazeiKbn = 56 OrElse rowData(count).KariKazeiKbn = 57 OrElse
               rowData(count).KariKazeiKbn = 60 OrElse rowData(count).KariKazeiKbn = 65 OrElse
               rowData(count).KariKazeiKbn = 66 OrElse rowData(count).KariKazeiKbn = 67 OrElse
               rowData(count).KariKazeiKbn = 41 OrElse rowData(count).KariKazeiKbn = 51 OrElse
               rowData(count).KariKazeiKbn = 61 OrElse rowData(count).KariKazeiKbn = 44 OrElse
               rowData(count).KariKazeiKbn = 54 OrElse rowData(count).KariKazeiKbn = 64 Then

                ' Example: debit KazeiKbn 40, debit InputKbn "1", credit ControlKbn "2". The
                ' condition holds, and the credit side wins. Shohizeigaku becomes the credit
                ' side's KariUke plus KariBarai amounts, and SeikyuKbn takes the credit code.
                If rowData(count).IsMenzei = False AndAlso (rowData(count).KariInputKbn = "2" OrElse KariControlKbn = "2" OrElse KashiControlKbn = "2") Then
                    If KashiControlKbn = ("2") Then
                        drg.Item("Shohizeigaku") = rowData(count).KashiKariUkeShohizei + rowData(count).KashiKariBaraiShohizei
                        drg.Item("SeikyuKbn") = rowData(count).KashiSeikyuKbn
                        drg.Item("ControlKbn") = KashiControlKbn
                    Else
                        drg.Item("Shohizeigaku") = rowData(count).KariKariUkeShohizei + rowData(count).KariKariBaraiShohizei
                        drg.Item("SeikyuKbn") = rowData(count).KariSeikyuKbn
                        drg.Item("ControlKbn") = KariControlKbn
                    End If

                Else
                    ' No tax amount is shown, but the debit side's code and ControlKbn are still
                    ' written so the row keeps its category.
                    drg.Item("Shohizeigaku") = DBNull.Value
                    drg.Item("SeikyuKbn") = rowData(count).KariSeikyuKbn
                    drg.Item("ControlKbn") = KariControlKbn
                End If

            ElseIf rowData(count).KashiKazeiKbn = 40 OrElse rowData(count).KashiKazeiKbn = 45 OrElse
                rowData(count).KashiKazeiKbn = 46 OrElse rowData(count).KashiKazeiKbn = 47 OrElse
                rowData(count).KashiKazeiKbn = 50 OrElse rowData(count).KashiKazeiKbn = 55 OrElse
                rowData(count).KashiKazeiKbn = 56 OrElse rowData(count).KashiKazeiKbn = 57 OrElse
                rowData(count).KashiKazeiKbn = 60 OrElse rowData(count).KashiKazeiKbn = 65 OrElse
                rowData(count).KashiKazeiKbn = 66 OrElse rowData(count).KashiKazeiKbn = 67 OrElse
                rowData(count).KashiKazeiKbn = 41 OrElse rowData(count).KashiKazeiKbn = 51 OrElse
                rowData(count).KashiKazeiKbn = 61 OrElse rowData(count).KashiKazeiKbn = 44 OrElse
                rowData(count).KashiKazeiKbn = 54 OrElse rowData(count).KashiKazeiKbn = 64 Then

                ' Mirrors the debit branch with the sides swapped. Here a debit ControlKbn of "2"
                ' takes precedence over the credit side.
                If rowData(count).IsMenzei = False AndAlso (rowData(count).KashiInputKbn = "2" OrElse KariControlKbn = "2" OrElse KashiControlKbn = "2") Then
                    If KariControlKbn = ("2") Then
                        drg.Item("Shohizeigaku") = rowData(count).KariKariUkeShohizei + rowData(count).KariKariBaraiShohizei
                        drg.Item("SeikyuKbn") = rowData(count).KariSeikyuKbn
                        drg.Item("ControlKbn") = KariControlKbn
                    Else
                        drg.Item("Shohizeigaku") = rowData(count).KashiKariUkeShohizei + rowData(count).KashiKariBaraiShohizei
                        drg.Item("SeikyuKbn") = rowData(count).KashiSeikyuKbn
                        drg.Item("ControlKbn") = KashiControlKbn
                    End If

                Else
                    ' Leaves the amount null and keeps the credit side's code and ControlKbn.
                    drg.Item("Shohizeigaku") = DBNull.Value
                    drg.Item("SeikyuKbn") = rowData(count).KashiSeikyuKbn
                    drg.Item("ControlKbn") = KashiControlKbn
                End If

            End If
            ' Appends the category Name, not the code, for each side whose ControlKbn is "2" or
            ' "3", debit first. Example: TokureiName "A", debit name "X" with "3", credit name "Y"
            ' with "2" gives "A  X  Y", with two spaces between items.
            If KariControlKbn = "2" OrElse KariControlKbn = "3" OrElse KashiControlKbn = "2" OrElse KashiControlKbn = "3" Then
                Dim invoiceValues As New List(Of String)()
                If KariControlKbn = "2" OrElse KariControlKbn = "3" Then
                    invoiceValues.Add(KariSeikyuKbn)
                End If
                If KashiControlKbn = "2" OrElse KashiControlKbn = "3" Then
                    invoiceValues.Add(KashiSeikyuKbn)
                End If
                ' With no TokureiName, the labels are joined alone, so the text never starts with
                ' a separator.
                If NullReplace.NStr(drg.Item("InvoceAddName")) = String.Empty Then
                    drg.Item("InvoceAddName") = String.Join(Space(2), invoiceValues.ToArray())
                Else
                    drg.Item("InvoceAddName") = NullReplace.NStr(drg.Item("InvoceAddName")) + Space(2) + String.Join(Space(2), invoiceValues.ToArray())
                End If
            End If
            ' The row is added only after every column is set, so each selected source row gives
            ' exactly one output row.
            ds.Tables(0).Rows.Add(drg) '行の内容を追加
        Next


        resultData.ShohyoHozonchoOutputDs = ds

        '明細行制御用設定
        resultData.DetailNumber = shohyoHozonchoInputData.DetailNumber
        resultData.StartNumber = shohyoHozonchoInputData.StartNumber

        Return resultData

    End Function

    ''' <summary>
    ''' エラー時のデータ作成
    ''' </summary>
    Private Function MakeErrorResultData(ByVal resultData As ZaiShShohyoHozonchoOutputResultData) As ZaiShShohyoHozonchoOutputResultData
        ' The new DataSet has no tables, so callers must rely on OutputDataFlg being False rather
        ' than reading Tables(0).
        resultData.ShohyoHozonchoOutputDs = New DataSet()
        resultData.OutputDataFlg = False
        Return resultData
    End Function
    ''' <summary>
    ''' 証憑保存帳データセット作成
    ''' </summary>
    Private Function CreateZaiShohyoHozonchoOutputDataSet() As DataSet
        ' Column names must match the strings used in CreateReportData, because DataRow.Item
        ' throws ArgumentException for an unknown name. Values written to the Integer and Decimal
        ' columns must convert to those types. Shohizeigaku and the period columns allow DBNull.
        Dim ds As New DataSet
        Dim dt As New DataTable
        dt.Columns.Add("DenpyoNumber", GetType(Integer))
        dt.Columns.Add("OutputGengo", GetType(String))
        dt.Columns.Add("OutputNen", GetType(Integer))
        dt.Columns.Add("OutputTsuki", GetType(Integer))
        dt.Columns.Add("DenpyoDate", GetType(String))
        dt.Columns.Add("KariKamokuCode", GetType(Integer))
        dt.Columns.Add("KariHyojiName", GetType(String))
        dt.Columns.Add("KariBumonCode", GetType(String))
        dt.Columns.Add("KashiKamokuCode", GetType(Integer))
        dt.Columns.Add("KashiHyojiName", GetType(String))
        dt.Columns.Add("KashiBumonCode", GetType(String))
        dt.Columns.Add("KariHojoCode", GetType(String))
        dt.Columns.Add("KariHojoHyojiName", GetType(String))
        dt.Columns.Add("KashiHojoCode", GetType(String))
        dt.Columns.Add("KashiHojoHyojiName", GetType(String))
        dt.Columns.Add("Kingaku", GetType(Decimal))
        dt.Columns.Add("Shohizeigaku", GetType(Decimal))
        dt.Columns.Add("Tekiyo", GetType(String))
        dt.Columns.Add("InvoceAddName", GetType(String))
        dt.Columns.Add("SeikyuKbn", GetType(String))
        dt.Columns.Add("ControlKbn", GetType(String))
        ds.Tables.Add(dt)
        Return ds
    End Function

End Class
