' Builds the dataset behind the CF account list report for the office and client in userContext.
' CreateReportData reads the master tables through the data-access classes and passes them to
' MakeMain. MakeMain expands each CF line into output rows for the accounts, subsidiary accounts,
' total accounts and adjustment accounts it references, taking display names from one shared name
' table. CreateReportData then re-sorts those rows and blanks repeated account names within a CF
' line. It copies the rows into a fresh dataset and returns that with the output style and a
' has-data flag.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports Jalnorex.Ixvorio.Zai.Cf.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' CF科目一覧の出力データを作成するクラス
''' </summary>
''' -----------------------------------------------------
<ClassVersion("1.8.1")> _
Public Class ZaiCfKamokuOutputCreateLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Written into InyoKbn on an adjustment-account line whose account has no quote type of its own.
    ''' </summary>
    Private Const ChoseiGakuName As String = "調整額"

    ''' <summary>
    ''' The nine lookups are all keyed by the office ID, and all but the name table also by the
    ''' client's internal ID. Each table is read once here and after that only filtered in memory by
    ''' MakeMain.
    ''' </summary>
    Public Function CreateReportData(ByVal userContext As Framework.Data.UserContextData) As ZaiCfKamokuOutputResultData

        Dim cfStyleDac As New ZaiOutputStyleDac
        Dim cfStyleData As New ZaiOutputStyleData
        ' The output style rows play no part in building rows; they are only passed through to the
        ' result at the end.
        cfStyleData = CType(cfStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), ZaiOutputStyleData)

        Dim cfKamokuDac As New ZaiCfCfKamokuDac
        Dim cfKamokuData As ZaiCFKamokuData
        cfKamokuData = CType(cfKamokuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), ZaiCFKamokuData)

        Dim cfKamokuInyoSetteiDac As New ZaiCFKamokuInyoSetteiDac
        Dim cfKamokuInyoData As ZaiCFKamokuInyoSetteiData
        cfKamokuInyoData = CType(cfKamokuInyoSetteiDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), ZaiCFKamokuInyoSetteiData)

        Dim cfKanjoKamokuDac As New ZaiCFKanjoKamokuDac
        Dim cfKanjoData As ZaiCFKanjoKamokuData
        cfKanjoData = CType(cfKanjoKamokuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), ZaiCFKanjoKamokuData)

        Dim gokeiKamokuDac As New ZaiCfGokeiKamokuDac
        Dim gokeiData As ZaiGokeiKamokuData
        ' Unlike the other tables, the total accounts come from SelectInfoShiyoKbn called with
        ' True. A reference to a total account missing from that result gets no account row in
        ' MakeMain.
        gokeiData = CType(gokeiKamokuDac.SelectInfoShiyoKbn(userContext.JimushoID, userContext.Komonsaki.NaibuID, True), ZaiGokeiKamokuData)

        Dim cfHojoKamokuDac As New ZaiCFHojoKamokuDac
        Dim cfHojoData As ZaiCFHojoKamokuData
        cfHojoData = CType(cfHojoKamokuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), ZaiCFHojoKamokuData)

        Dim choseiKamokuDac As New ZaiCFChoseiKamokuDac
        Dim choseiKamokuData As ZaiCFChoseiKamokuData
        choseiKamokuData = CType(choseiKamokuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), ZaiCFChoseiKamokuData)

        Dim choseiKamokuInyoSetteiDac As New ZaiCfCfChoseiKamokuInyoSetteiDac
        Dim choseiKamokuInyoData As ZaiCFChoseiKamokuInyoSetteiData
        choseiKamokuInyoData = CType(choseiKamokuInyoSetteiDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), ZaiCFChoseiKamokuInyoSetteiData)

        Dim kbnNameDac As New ZaiCfKbnNameInfoDac
        Dim kbnData As ZaiKbnNameInfoData
        ' One table holds every name list the report uses, told apart by KbnNameID (22, 23, 24 and
        ' 38 in MakeMain), and it is keyed by office only.
        kbnData = CType(kbnNameDac.SelectKbnNameInfo(userContext.JimushoID), ZaiKbnNameInfoData)

        Dim reportResultData As New ZaiCfKamokuOutputResultData

        Dim mainData As CZaiCfKamokuOutputData
        mainData = MakeMain(cfKamokuData, cfKamokuInyoData, cfKanjoData, gokeiData, choseiKamokuData, choseiKamokuInyoData, cfHojoData, kbnData)

        ' Account code of the last row in the current CF line that kept its name. It is reset to
        ' empty whenever DisplayOrder changes, so the first account row of each line keeps its
        ' name.
        Dim strCode As String = String.Empty
        ' Display order of the CF line the current row belongs to.
        Dim strOrder As String = String.Empty
        ' These must match exactly the short names MakeMain copies into ShikibetsuKamokuKbn from
        ' name list 38. If those names differ, the blanking and code trimming below do not happen.
        Dim strKbn As String = "(勘)"
        Dim strKbnGokei As String = "(合)"
        Dim newMainData As New CZaiCfKamokuOutputData
        ' ソートした行を追加
        Dim rows As DataRow() = mainData.C_ZaiCfKamokuOutputData.Select("", "DisplayOrder,ShikibetsuKamokuKbn,ZaimuChoseiKamokuCode,HojoKamokuCode")

        Dim row As DataRow
        ' Sorting by kind before code puts rows of one account next to each other. For example, a
        ' line that references account 1110 with subsidiaries 01 and 02 yields two adjacent (勘)
        ' rows with code 1110, and the second loses its code, name and kind.
        For Each row In rows
            If Not strOrder.Equals(NullReplace.NStr(row("DisplayOrder"))) Then
                strCode = String.Empty
                strOrder = NullReplace.NStr(row("DisplayOrder"))
            End If
            '(勘)の名称は表示しない
            If NullReplace.NStr(row("ShikibetsuKamokuKbn")).Equals(strKbn) _
                AndAlso strCode.Equals(NullReplace.NStr(row("ZaimuChoseiKamokuCode"))) Then

                ' Only the account columns are cleared. The CF line columns and subsidiary columns
                ' stay, so the row reads as a continuation of the one above.
                row("ZaimuChoseiKamokuCode") = DBNull.Value
                row("ZaimuKamokuName") = DBNull.Value
                row("ShikibetsuKamokuKbn") = DBNull.Value
            ElseIf NullReplace.NStr(row("ShikibetsuKamokuKbn")).Equals(strKbnGokei) Then

                ' Passing the code through NInt and back to a string removes the zero padding
                ' MakeMain adds, e.g. "0012" is shown as "12". The sort above has already run on
                ' the padded form.
                row("ZaimuChoseiKamokuCode") = NullReplace.NStr(NullReplace.NInt(row("ZaimuChoseiKamokuCode")))
            Else
                ' Any other row, including the first (勘) row for a code, becomes the reference for
                ' the next comparison.
                strCode = NullReplace.NStr(row("ZaimuChoseiKamokuCode"))
            End If
            ' ImportRow copies the edited row into the new table, so that table receives the rows
            ' in sorted order. The edits were made on mainData's rows, but only newMainData is
            ' returned.
            newMainData.C_ZaiCfKamokuOutputData.ImportRow(row)
        Next

        reportResultData.C_ZaiCfKamokuOutputDs = newMainData
        reportResultData.OutputStyleDs = cfStyleData

        ' With no CF lines, MakeMain returns an empty table and the flag is False.
        If reportResultData.C_ZaiCfKamokuOutputDs.C_ZaiCfKamokuOutputData.Rows.Count = 0 Then
            reportResultData.OutputDataFlg = False
        Else
            reportResultData.OutputDataFlg = True
        End If

        Return reportResultData

    End Function

    ''' <summary>
    ''' Walks the CF lines in display order and adds rows to a new dataset. A line with no
    ''' references gets one bare row; otherwise each reference is handled by the line's display kind
    ''' and the reference's account kind, and a fallback row covers a line whose references add
    ''' nothing. Apart from reading, it sets the sort on the CF line table's DefaultView and leaves
    ''' a row filter on the name table's DefaultView.
    ''' </summary>
    Private Function MakeMain(ByVal cfKamokuData As ZaiCFKamokuData, ByVal cfKamokuInyoSetteiData As ZaiCFKamokuInyoSetteiData, ByVal cfKanjoData As ZaiCFKanjoKamokuData, ByVal gokeiData As ZaiGokeiKamokuData, ByVal cfChoseiKamokuData As ZaiCFChoseiKamokuData, ByVal cfChoseiKamokuInyoData As ZaiCFChoseiKamokuInyoSetteiData, ByVal cfHojoData As ZaiCFHojoKamokuData, ByVal kbnData As ZaiKbnNameInfoData) As CZaiCfKamokuOutputData

        Dim mainData As New CZaiCfKamokuOutputData

        ' Row count of the output table before the current CF line began. It is compared at the
        ' end of the reference loop to detect that the line added nothing.
        Dim oldRowCnt As Integer
        ' DefaultViewを利用して明細をソート
        cfKamokuData.M_ZaiCFKamoku.DefaultView.Sort = "DisplayOrder ASC"

        ' Loop用の初期値
        oldRowCnt = 0
        '科目の件数分ループを行う
        For i As Integer = 0 To cfKamokuData.M_ZaiCFKamoku.Count - 1

            Dim outputRow As CZaiCfKamokuOutputData.C_ZaiCfKamokuOutputDataRow
            Dim cfKamokuInyoRows As ZaiCFKamokuInyoSetteiData.M_ZaiCFKamokuInyoSetteiRow()
            Dim cfKamokuOutputRows As ZaiCFKamokuData.M_ZaiCFKamokuRow()
            Dim kbnNameInfoRows As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow()

            outputRow = mainData.C_ZaiCfKamokuOutputData.NewC_ZaiCfKamokuOutputDataRow
            ' DefaultView.Item(i) indexes the sorted view, so i follows DisplayOrder rather than
            ' physical row order. References are ordered by account kind, account ID and
            ' subsidiary ID, so their rows come out grouped by kind.
            cfKamokuInyoRows = CType(cfKamokuInyoSetteiData.M_ZaiCFKamokuInyoSettei.Select("CFKamokuNaibuID = " & NullReplace.NInt(cfKamokuData.M_ZaiCFKamoku.DefaultView.Item(i).Item("CFKamokuNaibuID")), "ShikibetsuKamokuKbn,ShikibetsuKamokuNaibuID,HojoNaibuID"), ZaiCFKamokuInyoSetteiData.M_ZaiCFKamokuInyoSetteiRow())
            '表示区分名称取得用データ
            kbnNameInfoRows = CType(kbnData.M_ZaiKbnNameInfo.Select("KbnNameID = 22 AND KbnNameItemID = " & NullReplace.NStr(cfKamokuData.M_ZaiCFKamoku.DefaultView.Item(i).Item("MidashiMeisaiKbn"))), ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
            '集計先科目名取得用データ
            cfKamokuOutputRows = CType(cfKamokuData.M_ZaiCFKamoku.Select("CfKamokuNaibuID = " & NullReplace.NInt(cfKamokuData.M_ZaiCFKamoku.DefaultView.Item(i).Item("ShukeisakiCFKamokuNaibuID")), "DisplayOrder"), ZaiCFKamokuData.M_ZaiCFKamokuRow())

            ' With no references, the line takes the bare-row branch below and the inner loop runs
            ' no times.
            Dim dtlRowCnt As Integer = cfKamokuInyoRows.Length

            '科目内容設定データがない場合は科目のみの行を追加
            If dtlRowCnt = 0 Then
                ' Only the line's own columns, its display kind name and its rollup target are
                ' filled; account columns are left unset.
                outputRow = mainData.C_ZaiCfKamokuOutputData.NewC_ZaiCfKamokuOutputDataRow
                outputRow.DisplayOrder = NullReplace.NInt(cfKamokuData.M_ZaiCFKamoku.DefaultView.Item(i).Item("DisplayOrder"))
                outputRow.CFKamokuCode = NullReplace.NStr(cfKamokuData.M_ZaiCFKamoku.DefaultView.Item(i).Item("CFKamokuCode"))
                outputRow.CFKamokuName = NullReplace.NStr(cfKamokuData.M_ZaiCFKamoku.DefaultView.Item(i).Item("CFKamokuName"))
                outputRow.MidashiMeisaiKbn = NullReplace.NStr(kbnNameInfoRows(0).KbnNameItemName1)
                ' The rollup target is looked up in the whole CF line table. A target ID that
                ' matches no line leaves the rollup columns unset.
                If cfKamokuOutputRows.Length <> 0 Then
                    outputRow.ShukeiCFKamokuCode = NullReplace.NStr(cfKamokuOutputRows(0).CFKamokuCode)
                    outputRow.ShukeiCFKamokuName = NullReplace.NStr(cfKamokuOutputRows(0).CFKamokuName)
                End If
                outputRow.NKagenKbn = DBNull.Value

                mainData.C_ZaiCfKamokuOutputData.AddC_ZaiCfKamokuOutputDataRow(outputRow)
            End If

            '科目内容設定データの件数分ループを行う
            For j As Integer = 0 To dtlRowCnt - 1

                ' Each reference starts a fresh row, and the line columns are copied onto it, so
                ' every row still carries its DisplayOrder after CreateReportData's sort.
                outputRow = mainData.C_ZaiCfKamokuOutputData.NewC_ZaiCfKamokuOutputDataRow
                outputRow.DisplayOrder = NullReplace.NInt(cfKamokuData.M_ZaiCFKamoku.DefaultView.Item(i).Item("DisplayOrder"))
                outputRow.CFKamokuCode = NullReplace.NStr(cfKamokuData.M_ZaiCFKamoku.DefaultView.Item(i).Item("CFKamokuCode"))
                outputRow.CFKamokuName = NullReplace.NStr(cfKamokuData.M_ZaiCFKamoku.DefaultView.Item(i).Item("CFKamokuName"))
                outputRow.MidashiMeisaiKbn = NullReplace.NStr(kbnNameInfoRows(0).KbnNameItemName1)
                ' 集計先科目
                If cfKamokuOutputRows.Length <> 0 Then
                    outputRow.ShukeiCFKamokuCode = NullReplace.NStr(cfKamokuOutputRows(0).CFKamokuCode)
                    outputRow.ShukeiCFKamokuName = NullReplace.NStr(cfKamokuOutputRows(0).CFKamokuName)
                End If

                ' 引用区分
                Dim cfInyoRows As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow()
                ' An empty quote type falls back to item 0 of name list 24. cfInyoRows(0) is read
                ' only in the account and total branches.
                If Not cfKamokuInyoRows(j).InyoKbn.Equals(String.Empty) Then
                    cfInyoRows = CType(kbnData.M_ZaiKbnNameInfo.Select("KbnNameID = 24 AND KbnNameItemID = " & cfKamokuInyoRows(j).InyoKbn), ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
                Else
                    cfInyoRows = CType(kbnData.M_ZaiKbnNameInfo.Select("KbnNameID = 24 AND KbnNameItemID = 0"), ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
                End If

                ' 項目表示区分が「小計」「合計」の場合
                If NullReplace.NStr(cfKamokuData.M_ZaiCFKamoku.DefaultView.Item(i).Item("MidashiMeisaiKbn")).Equals("2") Or NullReplace.NStr(cfKamokuData.M_ZaiCFKamoku.DefaultView.Item(i).Item("MidashiMeisaiKbn")).Equals("4") Then

                    ' 加減区分は発生しないため「Null」を設定
                    outputRow.NKagenKbn = DBNull.Value
                    ' The 2 and 4 checked above are compared with the line's raw display kind
                    ' code, not with the name text copied at the top of the loop. Subtotal and
                    ' total lines get one row per reference, with all account columns null.
                    outputRow.NZaimuChoseiKamokuCode = DBNull.Value
                    outputRow.NShikibetsuKamokuKbn = DBNull.Value
                    outputRow.NZaimuKamokuName = DBNull.Value
                    outputRow.NChoseiKamokuName = DBNull.Value

                    ' データセットに行を追加
                    mainData.C_ZaiCfKamokuOutputData.AddC_ZaiCfKamokuOutputDataRow(outputRow)

                Else
                    Dim rowCnt As Integer
                    Dim strKagenKbnName As String

                    ' If several rows match, the last one's name wins; no match leaves KagenKbn
                    ' empty rather than null. The filter stays on the shared view after this
                    ' method returns, but the Select calls are unaffected because DataTable.Select
                    ' does not use the DefaultView.
                    kbnData.M_ZaiKbnNameInfo.DefaultView.RowFilter = " KbnNameID = 23 AND KbnNameItemID = " & cfKamokuInyoRows(j).KagenKbn
                    rowCnt = kbnData.M_ZaiKbnNameInfo.DefaultView.Count
                    strKagenKbnName = String.Empty

                    Dim kbnRow As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow = Nothing
                    For k As Integer = 0 To rowCnt - 1
                        kbnRow = DirectCast(kbnData.M_ZaiKbnNameInfo.DefaultView.Item(k).Row, ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow)
                        strKagenKbnName = kbnRow.KbnNameItemName2
                    Next

                    outputRow.KagenKbn = strKagenKbnName

                    Dim shikibetsuKamokuKbnRows As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow()
                    ' 識別科目区分取得
                    shikibetsuKamokuKbnRows = CType(kbnData.M_ZaiKbnNameInfo.Select("KbnNameID = 38 AND KbnNameItemID = " & cfKamokuInyoRows(j).ShikibetsuKamokuKbn), ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
                    ' This short name is what CreateReportData compares with (勘) and (合). No match
                    ' leaves the column unset.
                    If shikibetsuKamokuKbnRows.Length > 0 Then
                        outputRow.ShikibetsuKamokuKbn = shikibetsuKamokuKbnRows(0).KbnNameItemName2
                    End If

                    ' A kind other than "1", "2" or "3", or a kind whose account is not found,
                    ' adds nothing here and leaves the line to the fallback check after the
                    ' branch.
                    Select Case cfKamokuInyoRows(j).ShikibetsuKamokuKbn

                        Case "1"
                            '科目内容設定データの識別科目区分が"1:勘定科目"の場合
                            Dim rows As ZaiCFKanjoKamokuData.M_ZaiCFKanjoKamokuRow()
                            ' If several account rows share the ID, the reference adds one row per
                            ' match, ordered by the character code.
                            rows = CType(cfKanjoData.M_ZaiCFKanjoKamoku.Select("KamokuNaibuID = " & CStr(cfKamokuInyoRows(j).ShikibetsuKamokuNaibuID), "KamokuCodeChar"), ZaiCFKanjoKamokuData.M_ZaiCFKanjoKamokuRow())

                            If rows.Length <> 0 Then
                                For k As Integer = 0 To rows.Length - 1
                                    outputRow.ZaimuChoseiKamokuCode = rows(k).KamokuCodeChar
                                    outputRow.ZaimuKamokuName = rows(k).HyojiName.Replace(" ", "").Replace("　", "")
                                    outputRow.NChoseiKamokuName = DBNull.Value
                                    ' For an account that uses subsidiaries, a reference with a
                                    ' subsidiary ID shows that subsidiary, or nulls if it is not
                                    ' found. A reference without a subsidiary ID shows the fixed
                                    ' all-subsidiaries marker. An account without subsidiaries
                                    ' gets nulls.
                                    If rows(k).HojoShiyoKbn = True Then
                                        If Not cfKamokuInyoRows(j).NHojoNaibuID.Equals(DBNull.Value) Then
                                            ' 補助科目データの取得と検索
                                            Dim rowsCF As ZaiCFHojoKamokuData.M_ZaiCFHojoKamokuRow()
                                            rowsCF = CType(cfHojoData.M_ZaiCFHojoKamoku.Select("KamokuNaibuID = " & CStr(cfKamokuInyoRows(j).ShikibetsuKamokuNaibuID) & " AND HojoNaibuID = " & CStr(cfKamokuInyoRows(j).HojoNaibuID), "HojoCode"), ZaiCFHojoKamokuData.M_ZaiCFHojoKamokuRow())
                                            If rowsCF.Length = 0 Then
                                                outputRow.NHojoKamokuCode = DBNull.Value
                                                outputRow.NHojoKamokuName = DBNull.Value
                                            Else
                                                outputRow.NHojoKamokuCode = rowsCF(0).NHojoCode
                                                outputRow.NHojoKamokuName = rowsCF(0).HyojiName
                                            End If
                                        ElseIf cfKamokuInyoRows(j).NHojoNaibuID.Equals(DBNull.Value) Then
                                            outputRow.HojoKamokuCode = "***"
                                            outputRow.HojoKamokuName = "全補助指定"
                                        End If
                                    Else
                                        outputRow.NHojoKamokuCode = DBNull.Value
                                        outputRow.NHojoKamokuName = DBNull.Value
                                    End If

                                    outputRow.InyoKbn = cfInyoRows(0).KbnNameItemName1

                                    mainData.C_ZaiCfKamokuOutputData.AddC_ZaiCfKamokuOutputDataRow(outputRow)
                                Next
                            End If


                        Case "2"
                            ' 識別科目が「2:合計科目」
                            Dim rows As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow()
                            rows = CType(gokeiData.M_ZaiGokeiKamoku.Select("GokeiNaibuID = " & CStr(cfKamokuInyoRows(j).ShikibetsuKamokuNaibuID), "GokeiCode"), ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())

                            If rows.Length <> 0 Then
                                ' Padded to four digits, e.g. GokeiCode 12 becomes "0012".
                                ' CreateReportData sorts on this form and then strips the padding.
                                outputRow.ZaimuChoseiKamokuCode = String.Format("{0:0000}", rows(0).GokeiCode)
                                outputRow.ZaimuKamokuName = rows(0).HyojiName.Replace(" ", "").Replace("　", "")
                                outputRow.NChoseiKamokuName = DBNull.Value
                                outputRow.NHojoKamokuCode = DBNull.Value
                                outputRow.NHojoKamokuName = DBNull.Value
                                outputRow.InyoKbn = cfInyoRows(0).KbnNameItemName1
                                mainData.C_ZaiCfKamokuOutputData.AddC_ZaiCfKamokuOutputDataRow(outputRow)
                            End If

                        Case "3"
                            ' 識別科目が「3:調整科目」
                            Dim cfCcfChoseiKamokuRows As ZaiCFChoseiKamokuData.M_ZaiCFChoseiKamokuRow()
                            Dim choseiKamokuInyoSetteiRows As ZaiCFChoseiKamokuInyoSetteiData.M_ZaiCFChoseiKamokuInyoSetteiRow()

                            ' Only the first matching adjustment account is used. Its name goes to
                            ' ChoseiKamokuName while ZaimuKamokuName is nulled below, so the name
                            ' appears only in the adjustment column.
                            cfCcfChoseiKamokuRows = CType(cfChoseiKamokuData.M_ZaiCFChoseiKamoku.Select("ChoseiKamokuNaibuID = " & CStr(cfKamokuInyoRows(j).ShikibetsuKamokuNaibuID), "ChoseiKamokuCode"), ZaiCFChoseiKamokuData.M_ZaiCFChoseiKamokuRow())

                            If cfCcfChoseiKamokuRows.Length <> 0 Then
                                outputRow.ZaimuChoseiKamokuCode = NullReplace.NStr(cfCcfChoseiKamokuRows(0).ChoseiKamokuCode)
                                outputRow.ChoseiKamokuName = NullReplace.NStr(cfCcfChoseiKamokuRows(0).ChoseiKamokuName)

                                ' The quote type shown for an adjustment account comes from
                                ' its own setting, not from the CF line's. An empty or missing
                                ' setting gives the fixed label below.
                                choseiKamokuInyoSetteiRows = CType(cfChoseiKamokuInyoData.M_ZaiCFChoseiKamokuInyoSettei.Select("ChoseiKamokuNaibuID = " & CStr(cfCcfChoseiKamokuRows(0).ChoseiKamokuNaibuID)), ZaiCFChoseiKamokuInyoSetteiData.M_ZaiCFChoseiKamokuInyoSetteiRow())
                                If choseiKamokuInyoSetteiRows.Length <> 0 Then
                                    If choseiKamokuInyoSetteiRows(0).InyoKbn.Equals(String.Empty) Then
                                        outputRow.NInyoKbn = DBNull.Value
                                    Else
                                        Dim cfChoseiInyoRows As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow()
                                        cfChoseiInyoRows = CType(kbnData.M_ZaiKbnNameInfo.Select("KbnNameID = 24 AND KbnNameItemID = " & choseiKamokuInyoSetteiRows(0).InyoKbn), ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
                                        outputRow.NInyoKbn = cfChoseiInyoRows(0).KbnNameItemName1
                                    End If
                                Else
                                    outputRow.NInyoKbn = DBNull.Value
                                End If

                                outputRow.NZaimuKamokuName = DBNull.Value
                                outputRow.NHojoKamokuCode = DBNull.Value
                                outputRow.NHojoKamokuName = DBNull.Value
                                If outputRow.IsInyoKbnNull Then outputRow.InyoKbn = ChoseiGakuName
                                mainData.C_ZaiCfKamokuOutputData.AddC_ZaiCfKamokuOutputDataRow(outputRow)
                            End If

                    End Select

                End If

                ' Fallback: if the loop reaches the last reference and the count still equals
                ' oldRowCnt, this line has added no row. The last built row is then added once
                ' with kind and sign nulled, so the CF line still appears. For example, a line
                ' whose only reference has an account ID matching no account row gives one row
                ' carrying just the line columns.
                If (mainData.C_ZaiCfKamokuOutputData.Count = oldRowCnt And j = dtlRowCnt - 1) Then
                    outputRow.NShikibetsuKamokuKbn = DBNull.Value
                    outputRow.NKagenKbn = DBNull.Value
                    mainData.C_ZaiCfKamokuOutputData.AddC_ZaiCfKamokuOutputDataRow(outputRow)
                End If
            Next

            ' Taken after both the bare-row branch and the reference loop, so the next line's
            ' check counts only that line's rows.
            oldRowCnt = mainData.C_ZaiCfKamokuOutputData.Count

        Next

        Return mainData

    End Function

End Class
