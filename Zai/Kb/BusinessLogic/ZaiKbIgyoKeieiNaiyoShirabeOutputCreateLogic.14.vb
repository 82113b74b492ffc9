' Builds report data for a business analysis output. A helper subtracts an offset from a month
' number and wraps negative results back into a month number. A second helper fetches a cash-flow
' row keyed by office, client, period and code, or creates one. A thin business-logic class hands
' cover data retrieval to its data access object. The main routine reads the output style and
' office information once, then loops from tsukisuFrom to tsukisuTo, building one header dataset
' and one detail dataset per month whose array indexes line up, and stores the count of report
' names beside them.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Kb.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Partial Public Class ZaiKbIgyoKeieiNaiyoShirabeOutputCreateLogic
    Inherits BusinessLogicBase

#Region "資金繰り表用処理年度算出処理"
    ''' <summary>
    ''' Subtracts minus from tsukisu and wraps negative results: a difference of -1 to -11 becomes
    ''' 12 plus the difference, so tsukisu 3 with minus 5 gives -2 and returns 10. A positive
    ''' difference is returned as is, and a difference of exactly 0 returns 13 when shoriFlag is 1.
    ''' Differences below -11, or any shoriFlag other than 1 or 2, leave the result at the Integer
    ''' default of 0.
    ''' </summary>
    Private Function GetZenkiTsukisu(ByVal tsukisu As Integer, ByVal minus As Integer, ByVal shoriFlag As Integer) As Integer

        Dim retTsukisu As Integer

        If shoriFlag = 1 Then
            Select Case tsukisu - minus
                Case 0
                    retTsukisu = 13
                Case -1
                    retTsukisu = 11
                Case -2
                    retTsukisu = 10
                Case -3
                    retTsukisu = 9
                Case -4
                    retTsukisu = 8
                Case -5
                    retTsukisu = 7
                Case -6
                    retTsukisu = 6
                Case -7
                    retTsukisu = 5
                Case -8
                    retTsukisu = 4
                Case -9
                    retTsukisu = 3
                Case -10
                    retTsukisu = 2
                Case -11
                    retTsukisu = 1
                Case Is > 0
                    retTsukisu = tsukisu - minus
            End Select

        ElseIf shoriFlag = 2 Then

            ' Same table as the shoriFlag 1 branch, except that a zero difference yields 0 rather
            ' than 13.
            Select Case tsukisu - minus
                Case 0
                    retTsukisu = 0
                Case -1
                    retTsukisu = 11
                Case -2
                    retTsukisu = 10
                Case -3
                    retTsukisu = 9
                Case -4
                    retTsukisu = 8
                Case -5
                    retTsukisu = 7
                Case -6
                    retTsukisu = 6
                Case -7
                    retTsukisu = 5
                Case -8
                    retTsukisu = 4
                Case -9
                    retTsukisu = 3
                Case -10
                    retTsukisu = 2
                Case -11
                    retTsukisu = 1
                Case Is > 0
                    retTsukisu = tsukisu - minus
            End Select

        End If

        Return retTsukisu

    End Function
#End Region

#Region "資金繰り表データ取得処理"
    ''' <summary>
    ''' Looks up the cash-flow row for the current office and client by period and code; when none
    ''' exists, a new row is filled with those keys and zeroed amounts. The row passed in is
    ''' overwritten by the lookup, so its incoming value is not used, and the new row is only
    ''' created from the table, not added to it here.
    ''' </summary>
    Private Function ShikinguriinfoData(ByVal userContext As UserContextData, ByVal shoriKiKbn As Integer, ByVal shoriCode As String, ByVal shikinguriDataRow As ZaiShikinGuriData.M_ZaiShikinGuriRow) As ZaiShikinGuriData.M_ZaiShikinGuriRow

        ' Converted with NullReplace.NStr so it matches the string KiKbn key used by the lookup
        ' and written to a new row.
        Dim KiKbn As String = NullReplace.NStr(shoriKiKbn)
        '資金繰り表データ取得
        shikinguriDataRow = shikinGuriData.M_ZaiShikinGuri.FindByJimushoIDNaibuIDKiKbnShikinGuriCode(userContext.JimushoID, userContext.Komonsaki.NaibuID, KiKbn, shoriCode)
        If shikinguriDataRow Is Nothing Then
            shikinguriDataRow = shikinGuriData.M_ZaiShikinGuri.NewM_ZaiShikinGuriRow
            shikinguriDataRow.JimushoID = userContext.JimushoID
            shikinguriDataRow.NaibuID = userContext.Komonsaki.NaibuID
            shikinguriDataRow.ShikinGuriCode = shoriCode
            shikinguriDataRow.KiKbn = NullReplace.NStr(shoriKiKbn)

            ' All thirteen numbered columns, ShikinGuriJisseki1 through ShikinGuriJisseki13, and
            ' their KessanNashi counterparts are set to 0, so a fresh row carries numbers rather
            ' than nulls in every month slot.
            For i As Integer = 1 To 13
                shikinguriDataRow("ShikinGuriJisseki" & CStr(i)) = 0
                shikinguriDataRow("ShikinGuriJisseki" & CStr(i) & "KessanNashi") = 0
            Next
        End If

        Return shikinguriDataRow
    End Function
#End Region

End Class
''' <summary>
'''事業経営分析書出力データ処理クラス
''' </summary>
''' <remarks>
''' [履歴]
''' 新規作成（1.0.0）：2016/09/18〜
''' </remarks>
<ClassVersion("1.0.0")> _
Public Class ZaiKbKeieiBunsekiOutputBusinessLogic
    Inherits BusinessLogicBase

#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Public Sub New()
    End Sub
#End Region

#Region "事業経営分析書表紙データ取得処理"
    ''' <summary>
    ''' 事業経営分析書表紙データ取得処理
    ''' </summary>
    ''' <param name="userContext">ユーザ権限別・コンテキスト情報</param>
    ''' <remarks>
    ''' 新規作成　2016/09/12～
    ''' </remarks>
    Public Function GetData(ByVal userContext As UserContextData) As ZaiKbKeieiBunsekiOutputResultData
        '集約データアクセスオブジェクト生成
        Dim dac As New ZaiKbKeieiBunsekiOutputResultDac
        '事業経営分析書検索
        Return dac.SelectData(userContext)
    End Function
#End Region
End Class
''' <summary>
'''事業経営分析書出力データ作成クラス
''' </summary>
''' <remarks>
''' [履歴]
''' 新規作成（1.0.0）：2016/09/12〜
''' 改訂　　（1.8.0）：2023/05/16〜
''' 【経済産業省】中小 会計要領 令和4年改訂対応　2023/05/15
''' </remarks>
<ClassVersion("1.8.0")>
Public Class ZaiKbKeieiBunsekiOutputCreateLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Scratch state for CreateReportData: both fields are reassigned on every loop pass, so after
    ''' the call they hold the data for the last month processed.
    ''' </summary>
    Private tsukisuData As CZaiTsukisuData
    Private tsukisuDataRow() As CZaiTsukisuData.C_ZaiTsukisuRow

#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Public Sub New()
    End Sub
#End Region

#Region "事業経営分析書帳票項目名設定処理"
    ''' <summary>
    ''' 事業経営分析書帳票項目名設定処理
    ''' </summary>
    ''' <param name="userContext">ユーザ権限別・コンテキスト情報</param>
    ''' <param name="tsukisuFrom">出力開始末日の月数</param>
    ''' <param name="tsukisuTo">出力終了末日の月数</param>
    ''' <param name="outputList">帳表項目名配列</param>
    ''' <returns>事業経営分析書用データセット</returns>
    ''' <remarks>
    ''' 新規作成 2016/09/12
    ''' </remarks>
    Public Function CreateReportData(ByVal userContext As UserContextData _
                                   , ByVal tsukisuFrom As Integer _
                                   , ByVal tsukisuTo As Integer _
                                   , ByVal outputList() As String _
                                   ) As ZaiKbHyoshiOutputResultData

        '事業経営分析書出力データセット
        Dim reportDs As New ZaiKbHyoshiOutputResultData

        '所定書式情報設定情報取得処理
        Dim dao9 As New ZaiOutputStyleDac
        ' Only the first output style row is read, so this lookup must return at least one row for
        ' the office and client.
        reportDs.OutputStyleDs = dao9.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        Dim OutputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow = reportDs.OutputStyleDs.M_ZaiOutputStyle(0)

        '自治体、任意団体の場合、事務所名を取得する
        Dim jimushoDs As CmmJimushoInfoData
        Dim jimushoDao As CmmJimushoInfoDac = New CmmJimushoInfoDac
        jimushoDs = jimushoDao.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        ' The office name stored in reportDs at the end is read after this call, so it reflects
        ' whatever ClearJimushoName did to the dataset.
        ZaiFwCommonLogic.ClearJimushoName(userContext, jimushoDs)
        Dim jimushoInfo As CmmJimushoInfoData.M_CmmJimushoInfoRow = jimushoDs.M_CmmJimushoInfo(0)

        Dim kbKeieiBunsekiHeader As CZaiHyoshiHeaderData.C_ZaiHyoshiHeaderRow

        Dim tsukisu As Integer

        ' 事業経営分析書用に資金繰り表の月数を取得
        Dim fw2TsukisuCalc As New ZaiFwTsukisuCalcLogic
        'データセット生成(ヘッダー y軸)
        Dim cntYYYY As Integer = tsukisuTo - tsukisuFrom + 1
        Dim hyoshiHeaderArray(cntYYYY - 1) As CZaiHyoshiHeaderData
        '決算項目 帳票明細データセット
        Dim hyoshiMeisaiArray(cntYYYY - 1) As CZaiHyoshiMeisaiData
        ' 出力列の年号印字処理に追加した際にさかのぼり対応 2016/01/12
        Dim dateUtility As New DateUtil
        Dim j As JapaneseEra

        Dim hyoshiMeisaiRow As CZaiHyoshiMeisaiData.C_ZaiHyoshiMeisaiRow
        For m As Integer = 0 To cntYYYY - 1
            hyoshiHeaderArray(m) = New CZaiHyoshiHeaderData

            '月数と決算対象年月
            tsukisu = tsukisuFrom + m
            '決算対象年月より最終末日を取得
            tsukisuData = fw2TsukisuCalc.GetTsukiInfo(userContext, 1)
            tsukisuDataRow = tsukisuData.C_ZaiTsukisu.Select(String.Format("KiKbn = 1 AND Tsukisu = {0} AND YukoKbn = True", tsukisu))

            kbKeieiBunsekiHeader = hyoshiHeaderArray(m).C_ZaiHyoshiHeader.NewC_ZaiHyoshiHeaderRow
            kbKeieiBunsekiHeader.KomonsakiName = userContext.Komonsaki.Name
            ' 全角スペースをはずす
            kbKeieiBunsekiHeader.HyoshiName = Replace(Replace(OutputStyleRow.KbHyoshiName, " ", ""), "　", "")
            ' 出力列の年号印字処理に追加した際にさかのぼり対応 2016/01/12
            j = dateUtility.ToJapaneseEra(userContext.Komonsaki.FromJigyoNendo)
            kbKeieiBunsekiHeader.FromJigyoNendoGGG = j.Era
            kbKeieiBunsekiHeader.FromJigyoNendoYY = j.Year
            kbKeieiBunsekiHeader.FromJigyoNendoMM = userContext.Komonsaki.FromJigyoNendo.Month
            kbKeieiBunsekiHeader.FromJigyoNendoDD = userContext.Komonsaki.FromJigyoNendo.Day
            ' 出力列の年号印字処理に追加した際にさかのぼり対応 2016/01/12
            j = dateUtility.ToJapaneseEra(userContext.Komonsaki.ToJigyoNendo)
            kbKeieiBunsekiHeader.ToJigyoNendoGGG = j.Era
            kbKeieiBunsekiHeader.ToJigyoNendoYY = j.Year
            kbKeieiBunsekiHeader.ToJigyoNendoMM = userContext.Komonsaki.ToJigyoNendo.Month
            kbKeieiBunsekiHeader.ToJigyoNendoDD = userContext.Komonsaki.ToJigyoNendo.Day
            If 0 < tsukisuDataRow.Length Then
                ' 出力列の年号印字処理に追加した際にさかのぼり対応 2016/01/12
                j = dateUtility.ToJapaneseEra(tsukisuDataRow(0).KikanTo)
                kbKeieiBunsekiHeader.TeishutsuGengo = j.Era
                kbKeieiBunsekiHeader.TeishutsuNen = j.Year
                kbKeieiBunsekiHeader.TeishutsuTsuki = j.Month
            End If

            ' 決算月の場合 決算分と印字する
            If tsukisu = 13 Then
                kbKeieiBunsekiHeader.BunKessan = "決算分"
            Else
                kbKeieiBunsekiHeader.BunKessan = "分"
            End If

            hyoshiHeaderArray(m).C_ZaiHyoshiHeader.AddC_ZaiHyoshiHeaderRow(kbKeieiBunsekiHeader)

            Dim rno As Integer = 1
            Dim num As Integer = 1

            ' When the list output flag is off, the month still gets an empty detail dataset, so
            ' the detail array has no Nothing slot beside its header.
            If OutputStyleRow.KbHyoshiIchiranOutput = False Then
                hyoshiMeisaiArray(m) = New CZaiHyoshiMeisaiData
            ElseIf OutputStyleRow.KbHyoshiIchiranOutput = True Then
                ' 出力する場合
                hyoshiMeisaiArray(m) = New CZaiHyoshiMeisaiData
                ' With fewer than 11 names, items are separated by blank spacer rows while rno
                ' stays below 19. Renban before item k is 2k+1, so items 1 to 9 each get a row "
                ' n.name" followed by a blank row. The 10th item lands on rno 19 and is written as
                ' "10.name" with no spacer and no leading space. The leading space on one-digit
                ' numbers keeps them aligned with "10.".
                If outputList.Length < 11 Then
                    For k As Integer = 0 To outputList.Length - 1
                        If rno < 19 Then
                            hyoshiMeisaiRow = hyoshiMeisaiArray(m).C_ZaiHyoshiMeisai.NewC_ZaiHyoshiMeisaiRow

                            hyoshiMeisaiRow.Renban = rno
                            hyoshiMeisaiRow.ChohyoName = " " & num.ToString() & "." & outputList(k)

                            hyoshiMeisaiArray(m).C_ZaiHyoshiMeisai.AddC_ZaiHyoshiMeisaiRow(hyoshiMeisaiRow)

                            ' This increment and the one after the If move rno past the spacer
                            ' row, advancing it by two per item in this branch.
                            rno += 1

                            hyoshiMeisaiRow = hyoshiMeisaiArray(m).C_ZaiHyoshiMeisai.NewC_ZaiHyoshiMeisaiRow
                            hyoshiMeisaiRow.Renban = rno
                            hyoshiMeisaiArray(m).C_ZaiHyoshiMeisai.AddC_ZaiHyoshiMeisaiRow(hyoshiMeisaiRow)
                        Else
                            hyoshiMeisaiRow = hyoshiMeisaiArray(m).C_ZaiHyoshiMeisai.NewC_ZaiHyoshiMeisaiRow

                            hyoshiMeisaiRow.Renban = rno
                            hyoshiMeisaiRow.ChohyoName = (num.ToString() & "." & outputList(k))

                            hyoshiMeisaiArray(m).C_ZaiHyoshiMeisai.AddC_ZaiHyoshiMeisaiRow(hyoshiMeisaiRow)
                        End If
                        rno += 1
                        num += 1
                    Next
                Else
                    ' With 11 or more names there are no spacer rows: Renban runs 1, 2, 3 in step
                    ' with num, and only numbers 1 to 9 get the leading space, e.g. " 9.name" then
                    ' "10.name".
                    For k As Integer = 0 To outputList.Length - 1
                        If num < 10 Then
                            hyoshiMeisaiRow = hyoshiMeisaiArray(m).C_ZaiHyoshiMeisai.NewC_ZaiHyoshiMeisaiRow

                            hyoshiMeisaiRow.Renban = rno
                            hyoshiMeisaiRow.ChohyoName = " " & num.ToString() & "." & outputList(k)

                            hyoshiMeisaiArray(m).C_ZaiHyoshiMeisai.AddC_ZaiHyoshiMeisaiRow(hyoshiMeisaiRow)

                        Else
                            hyoshiMeisaiRow = hyoshiMeisaiArray(m).C_ZaiHyoshiMeisai.NewC_ZaiHyoshiMeisaiRow

                            hyoshiMeisaiRow.Renban = rno
                            hyoshiMeisaiRow.ChohyoName = num.ToString() & "." & outputList(k)

                            hyoshiMeisaiArray(m).C_ZaiHyoshiMeisai.AddC_ZaiHyoshiMeisaiRow(hyoshiMeisaiRow)
                        End If
                        rno += 1
                        num += 1
                    Next
                End If
            End If

        Next

        ' The count is the full list length even when the list output flag is off and no detail
        ' rows were written.
        reportDs.Chohyosu = outputList.Length

        reportDs.JimushoName = jimushoInfo.JimushoName
        reportDs.HyoshiHeaderDs = hyoshiHeaderArray
        reportDs.HyoshiMeisaiDs = hyoshiMeisaiArray
        '出力フラグ
        reportDs.OutputDataFlg = True

        Return reportDs

    End Function
#End Region

End Class
