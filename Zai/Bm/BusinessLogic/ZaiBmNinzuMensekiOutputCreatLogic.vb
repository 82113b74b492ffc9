' Builds the data for the person-count and area-count report in three parts, all stored on one
' result object. A single header row is filled from the month information that
' ZaiFwTsukisuCalcLogic.GetTsukiInfo returns. Month numbers 1 to 12 get a Japanese era, a year and
' a month, or nulls when the month is not valid, and month 13 sets the settlement-month flag. The
' detail rows come from ZaiFw2BumonNinzuMensekiDac and decide OutputDataFlg. The output style rows
' come from ZaiOutputStyleDac.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess


''' <summary>
''' その他単位の人数・面積数入力機能ボタン
''' </summary>
Public Class ZaiBmNinzuMensekiOutputCreatLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' レポート用データの作成処理
    ''' </summary>
    Function CreateReportData(ByVal userContext As UserContextData) As ZaiBmNinzuMensekiOutputResultData
        Dim resultData As New ZaiBmNinzuMensekiOutputResultData
        Dim TsukisuLogic As New ZaiFwTsukisuCalcLogic
        ' Each returned C_ZaiTsukisu row supplies the SortNumber, Tsukisu, YukoKbn, KikanTo and
        ' Tsuki columns that the loop below reads.
        Dim TsukisuDs As CZaiTsukisuData = TsukisuLogic.GetTsukiInfo(userContext, 1)

        Dim dsOutputHead As New CZaiBumonNinzuMensekiOutputHeaderData
        Dim drOutputHead As CZaiBumonNinzuMensekiOutputHeaderData.C_ZaiBumonNinzuMensekiOutputHeaderRow
        ' Only this one header row is built; each month number writes into its own numbered
        ' columns on it, and the row joins the table only after the loop.
        drOutputHead = dsOutputHead.C_ZaiBumonNinzuMensekiOutputHeader.NewC_ZaiBumonNinzuMensekiOutputHeaderRow
        ' 和暦への変換
        Dim convDate As New DateUtil
        ' Reassigned on every pass; it holds the era and year of the current row's KikanTo.
        Dim convEra As JapaneseEra

        For cnt As Integer = 0 To TsukisuDs.C_ZaiTsukisu.Count - 1
            ' Rows whose SortNumber is above 13 are dropped before any conversion, so a row with
            ' SortNumber 14 never reaches the header even if its Tsukisu is between 1 and 13.
            If TsukisuDs.C_ZaiTsukisu.Item(cnt).SortNumber > 13 Then
                Continue For
            End If
            ' The conversion runs for every row that passes the filter, including rows that are
            ' not valid and rows with Tsukisu 13, whose era is never used.
            convEra = convDate.ToJapaneseEra(TsukisuDs.C_ZaiTsukisu.Item(cnt).KikanTo)

            ' Dispatch is on Tsukisu, not on the loop index or SortNumber. A Tsukisu outside 1 to
            ' 13 matches no case and leaves the header unchanged. If two rows share a Tsukisu, the
            ' later row overwrites the earlier one's columns.
            Select Case TsukisuDs.C_ZaiTsukisu.Item(cnt).Tsukisu
                Case 1
                    ' For a valid month, the era and year come from KikanTo but the month comes
                    ' from the row's Tsuki column. For example, a valid row with Tsukisu 1 fills
                    ' Era1, Nen1 and Tsuki1.
                    If TsukisuDs.C_ZaiTsukisu.Item(cnt).YukoKbn = True Then
                        drOutputHead.Era1 = convEra.Era
                        drOutputHead.Nen1 = convEra.Year
                        drOutputHead.Tsuki1 = TsukisuDs.C_ZaiTsukisu.Item(cnt).Tsuki
                    Else
                        ' For a month that is not valid, the three columns are set to DBNull
                        ' explicitly, which also clears values that an earlier row with the same
                        ' Tsukisu wrote.
                        drOutputHead.SetEra1Null()
                        drOutputHead.SetNen1Null()
                        drOutputHead.SetTsuki1Null()
                    End If
                Case 2
                    If TsukisuDs.C_ZaiTsukisu.Item(cnt).YukoKbn = True Then
                        drOutputHead.Era2 = convEra.Era
                        drOutputHead.Nen2 = convEra.Year
                        drOutputHead.Tsuki2 = TsukisuDs.C_ZaiTsukisu.Item(cnt).Tsuki
                    Else
                        drOutputHead.SetEra2Null()
                        drOutputHead.SetNen2Null()
                        drOutputHead.SetTsuki2Null()
                    End If
                Case 3
                    If TsukisuDs.C_ZaiTsukisu.Item(cnt).YukoKbn = True Then
                        drOutputHead.Era3 = convEra.Era
                        drOutputHead.Nen3 = convEra.Year
                        drOutputHead.Tsuki3 = TsukisuDs.C_ZaiTsukisu.Item(cnt).Tsuki
                    Else
                        drOutputHead.SetEra3Null()
                        drOutputHead.SetNen3Null()
                        drOutputHead.SetTsuki3Null()
                    End If
                Case 4
                    If TsukisuDs.C_ZaiTsukisu.Item(cnt).YukoKbn = True Then
                        drOutputHead.Era4 = convEra.Era
                        drOutputHead.Nen4 = convEra.Year
                        drOutputHead.Tsuki4 = TsukisuDs.C_ZaiTsukisu.Item(cnt).Tsuki
                    Else
                        drOutputHead.SetEra4Null()
                        drOutputHead.SetNen4Null()
                        drOutputHead.SetTsuki4Null()
                    End If
                Case 5
                    If TsukisuDs.C_ZaiTsukisu.Item(cnt).YukoKbn = True Then
                        drOutputHead.Era5 = convEra.Era
                        drOutputHead.Nen5 = convEra.Year
                        drOutputHead.Tsuki5 = TsukisuDs.C_ZaiTsukisu.Item(cnt).Tsuki
                    Else
                        drOutputHead.SetEra5Null()
                        drOutputHead.SetNen5Null()
                        drOutputHead.SetTsuki5Null()
                    End If
                Case 6
                    If TsukisuDs.C_ZaiTsukisu.Item(cnt).YukoKbn = True Then
                        drOutputHead.Era6 = convEra.Era
                        drOutputHead.Nen6 = convEra.Year
                        drOutputHead.Tsuki6 = TsukisuDs.C_ZaiTsukisu.Item(cnt).Tsuki
                    Else
                        drOutputHead.SetEra6Null()
                        drOutputHead.SetNen6Null()
                        drOutputHead.SetTsuki6Null()
                    End If
                Case 7
                    If TsukisuDs.C_ZaiTsukisu.Item(cnt).YukoKbn = True Then
                        drOutputHead.Era7 = convEra.Era
                        drOutputHead.Nen7 = convEra.Year
                        drOutputHead.Tsuki7 = TsukisuDs.C_ZaiTsukisu.Item(cnt).Tsuki
                    Else
                        drOutputHead.SetEra7Null()
                        drOutputHead.SetNen7Null()
                        drOutputHead.SetTsuki7Null()
                    End If
                Case 8
                    If TsukisuDs.C_ZaiTsukisu.Item(cnt).YukoKbn = True Then
                        drOutputHead.Era8 = convEra.Era
                        drOutputHead.Nen8 = convEra.Year
                        drOutputHead.Tsuki8 = TsukisuDs.C_ZaiTsukisu.Item(cnt).Tsuki
                    Else
                        drOutputHead.SetEra8Null()
                        drOutputHead.SetNen8Null()
                        drOutputHead.SetTsuki8Null()
                    End If
                Case 9
                    If TsukisuDs.C_ZaiTsukisu.Item(cnt).YukoKbn = True Then
                        drOutputHead.Era9 = convEra.Era
                        drOutputHead.Nen9 = convEra.Year
                        drOutputHead.Tsuki9 = TsukisuDs.C_ZaiTsukisu.Item(cnt).Tsuki
                    Else
                        drOutputHead.SetEra9Null()
                        drOutputHead.SetNen9Null()
                        drOutputHead.SetTsuki9Null()
                    End If
                ' Cases 2 to 12 repeat the case 1 pattern, with the case number picking the
                ' numbered column set.
                Case 10
                    If TsukisuDs.C_ZaiTsukisu.Item(cnt).YukoKbn = True Then
                        drOutputHead.Era10 = convEra.Era
                        drOutputHead.Nen10 = convEra.Year
                        drOutputHead.Tsuki10 = TsukisuDs.C_ZaiTsukisu.Item(cnt).Tsuki
                    Else
                        drOutputHead.SetEra10Null()
                        drOutputHead.SetNen10Null()
                        drOutputHead.SetTsuki10Null()
                    End If
                Case 11
                    If TsukisuDs.C_ZaiTsukisu.Item(cnt).YukoKbn = True Then
                        drOutputHead.Era11 = convEra.Era
                        drOutputHead.Nen11 = convEra.Year
                        drOutputHead.Tsuki11 = TsukisuDs.C_ZaiTsukisu.Item(cnt).Tsuki
                    Else
                        drOutputHead.SetEra11Null()
                        drOutputHead.SetNen11Null()
                        drOutputHead.SetTsuki11Null()
                    End If
                Case 12
                    If TsukisuDs.C_ZaiTsukisu.Item(cnt).YukoKbn = True Then
                        drOutputHead.Era12 = convEra.Era
                        drOutputHead.Nen12 = convEra.Year
                        drOutputHead.Tsuki12 = TsukisuDs.C_ZaiTsukisu.Item(cnt).Tsuki
                    Else
                        drOutputHead.SetEra12Null()
                        drOutputHead.SetNen12Null()
                        drOutputHead.SetTsuki12Null()
                    End If
                Case 13
                    ' Tsukisu 13 carries no era or month; only its YukoKbn is copied to
                    ' KessanTsukiKbn. If no row has Tsukisu 13, this method never assigns
                    ' KessanTsukiKbn.
                    drOutputHead.KessanTsukiKbn = TsukisuDs.C_ZaiTsukisu.Item(cnt).YukoKbn
            End Select

        Next

        ' The row is added once, after the loop, so month slots whose Tsukisu never appeared in
        ' the data are left as the new row holds them.
        dsOutputHead.C_ZaiBumonNinzuMensekiOutputHeader.AddC_ZaiBumonNinzuMensekiOutputHeaderRow(drOutputHead)

        resultData.NinniShukeisakiOutputHeaderDs = dsOutputHead


        ' -------------------------------------------------------------------------------------------------------
        ' 出力データセット
        ' -------------------------------------------------------------------------------------------------------
        ' 部門 人数面積数出力中間データ取得
        Dim daNinniShukeisakiin As New ZaiFw2BumonNinzuMensekiDac
        resultData.NinniShukeisakiOutputMeisaiDs = daNinniShukeisakiin.SelectInfoFw2BumonNinzuMensekiOutputJoin(userContext, "0", "0", Nothing, Nothing, 0)
        ' OutputDataFlg is True only when at least one detail row exists. The header is built
        ' either way, so callers should check the flag to learn whether there is anything to
        ' print.
        If resultData.NinniShukeisakiOutputMeisaiDs.C_ZaiBumonNinzuMensekiOutputMeisai.Count = 0 Then
            resultData.OutputDataFlg = False
        Else
            resultData.OutputDataFlg = True
        End If
        '帳票出力スタイル情報取得
        Dim dacZaiOutputStyle As New ZaiOutputStyleDac
        ' The style rows are keyed by the user context's JimushoID and Komonsaki.NaibuID. The last
        ' argument is the literal 0, whereas ZaiBmOutputCreateLogic passes
        ' userContext.SubSystemVersion in the same position.
        resultData.OutputStyleDs = dacZaiOutputStyle.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        Return resultData
    End Function

End Class
