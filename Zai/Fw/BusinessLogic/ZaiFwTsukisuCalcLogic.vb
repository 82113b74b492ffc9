' Computes and queries a per-customer table of monthly accounting periods. GetTsukiInfoDBLess
' builds sixteen rows from the customer's fiscal start and end dates, closing month and day, and
' the journal input start month: twelve monthly periods, row 12 repeating row 11 under month 13,
' and rows 13-15 for the months after the fiscal end. The last table built and the inputs that
' produced it stay in instance fields, so a repeat call with identical inputs returns the same
' object, and any other input, such as another period division, replaces it. The query methods
' build the division 1 table and scan its rows to turn a month, a month and day, or a date into a
' month count, a period boundary, or an input or validity flag. In each plain/DBLess pair, the
' plain form passes -1 so the start month is read from the database.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Framework.Library.Attribute
Imports System
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

Public Class ZaiFwTsukisuCalcLogic
    Inherits BusinessLogicBase

#Region "Cache"
    ''' <summary>
    ''' Table last built by GetTsukiInfoDBLess; it is handed back unchanged when a later call's
    ''' inputs match every sha* field below.
    ''' </summary>
    Private shaZaiTsukisuData As CZaiTsukisuData
    ''' <summary>
    ''' Input start month the cached table was built with, after the -1 database lookup and the
    ''' -1-to-0 fallback have both been applied.
    ''' </summary>
    Private shaDenpyoInputStartMonth As Integer
    ''' <summary>
    ''' With the other sha* fields this forms the cache key; every one of them is overwritten at the
    ''' start of each rebuild, before any row is computed.
    ''' </summary>
    Private shaFromJigyoNendo As Date ' 業務開始
    Private shaToJigyoNendo As Date ' 業務終了
    Private shaShimebiMonth As Integer '締日月
    Private shaShimebiDay As Integer

    ''' <summary>
    ''' Division of the cached table; because GetJigyoNendoDBLess asks for divisions 0, 2, 3, 4 and
    ''' 5 in turn, only the last of those stays cached afterwards.
    ''' </summary>
    Private shaKikbn As Integer
#End Region 'Cache

#Region "Method"

    ''' <summary>
    ''' 指定された期区分に対応する月や期(13ヶ月)を返す
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキストデータ</param>
    ''' <returns>月等情報</returns>
    ''' <remarks>会計期間が移行した場合は、互翼元データ内の期間から算出する</remarks>
    Public Function GetTsukiInfo(ByVal userContext As UserContextData, ByVal kikbn As Integer) As CZaiTsukisuData
        ' Passing -1 makes GetTsukiInfoDBLess look up the journal input start month itself.
        Return GetTsukiInfoDBLess(userContext, kikbn, -1)
    End Function

    ''' <summary>
    ''' Returns the cached table or fills a new one. For kikbn 1 it walks back from the closing date
    ''' one period per row and then sets input flags and rows 13-15. For every other value it lays
    ''' out twelve consecutive months from an anchor date and returns early, leaving rows 13-15 as
    ''' placeholders and ignoring the start month.
    ''' </summary>
    Public Function GetTsukiInfoDBLess(ByVal userContext As UserContextData, ByVal kikbn As Integer, ByVal shiwakeInputStartMonth As Integer) As CZaiTsukisuData

        ' -1 means the caller did not supply the start month. The lookup's result is used instead,
        ' and a lookup that also yields -1 is stored as 0.
        If shiwakeInputStartMonth = -1 Then
            Dim zaiBasicInfoDac As New ZaiBasicInfoDac
            ' This lookup runs before the cache check below, so every call passing -1 queries the
            ' database even when the cached table is then returned.
            shiwakeInputStartMonth = zaiBasicInfoDac.GetShiwakeInputKaishiTsuki(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
            If shiwakeInputStartMonth = -1 Then
                shiwakeInputStartMonth = 0
            End If
            zaiBasicInfoDac = Nothing
        End If


        '月数情報の取得処理(各月の期間)
        '　現在予定では、取引開始日は各月の月初、取引終了日は各月の月末を予定。
        '　このため、取引開始、終了日の時間部分はすべて0とする。
        Dim fromJigyoNendo As DateTime = userContext.Komonsaki.FromJigyoNendo
        Dim toJigyoNendo As DateTime = userContext.Komonsaki.ToJigyoNendo

        ' Closing month and day are combined with the fiscal start year further down to get the
        ' concrete closing date.
        Dim shimebiMonth As Integer = userContext.Komonsaki.ShimebiMonth
        Dim shimebiDay As Integer = userContext.Komonsaki.ShimebiDay

        ' Set only for kikbn 1 when the closing date is the last day of its month. Periods are
        ' then whole calendar months, stepped back one month at a time.
        Dim kikanMoveFlag As Boolean = False
        ' Lets only the first filled row, the latest one since the walk starts at row 11, get the
        ' special month label; later rows take KikanTo's month.
        Dim FromCheckFLG As Boolean = False '会計開始日チェック用
        ' Chooses the period layout. True builds periods running from the 1st to month end off a
        ' first-of-month anchor. False builds periods that start the day after the anchor and end
        ' on the same day number one month later.
        Dim lastDateFlag As Boolean = False

        '取得済みの月数情報がある場合
        'かつ、取得済みの月数情報が指定された条件と同一と見なせる場合は、取得済みの月数情報をそのまま返す。
        ' (算出処理は事実上行われません)
        If IsNothing(shaZaiTsukisuData) = False AndAlso _
            shaDenpyoInputStartMonth = shiwakeInputStartMonth AndAlso _
            shaFromJigyoNendo = fromJigyoNendo AndAlso _
            shaToJigyoNendo = toJigyoNendo AndAlso _
            shaShimebiMonth = shimebiMonth AndAlso _
            shaShimebiDay = shimebiDay AndAlso _
            shaKikbn = kikbn _
            Then
            ' The cached instance itself is returned, so every caller with the same inputs shares
            ' one table object.
            Return shaZaiTsukisuData
        End If
        '新規処理を始める前に変数を更新しておく。
        'DsやDacと異なり、値幅が大きく、導出値がデータの存続時間中で同一と言う性質を利用し、データキャッシュの役割を果たすCommonVariableであるため、処理開始の時点で状態を更新しておく。

        shaZaiTsukisuData = New CZaiTsukisuData
        shaDenpyoInputStartMonth = shiwakeInputStartMonth
        shaFromJigyoNendo = fromJigyoNendo
        shaToJigyoNendo = toJigyoNendo
        shaShimebiMonth = shimebiMonth
        shaShimebiDay = shimebiDay
        shaKikbn = kikbn


        Dim i As Integer

        ' Creates the sixteen rows in index order. Rows 0-12 get 1 and 1..13 as their first two
        ' arguments, rows 13-15 get 0 and 1..3, and every period starts as 1900-01-01. Later code
        ' uses the row Tsukisu as a month offset.
        For i = 1 To 16
            If i <= 13 Then
                ' 会計月(1-13)
                shaZaiTsukisuData.C_ZaiTsukisu.AddC_ZaiTsukisuRow(1, i, 0, New Date(1900, 1, 1), New Date(1900, 1, 1), i, False, False)
            Else
                ' 決算整理仕訳期間
                shaZaiTsukisuData.C_ZaiTsukisu.AddC_ZaiTsukisuRow(0, i - 13, 0, New Date(1900, 1, 1), New Date(1900, 1, 1), i, False, False)
            End If
        Next

        ' Keeps the default DateTime value when the closing month and day are not a valid date.
        ' For kikbn 1 that period then ends before the fiscal start, so no month row gets filled.
        Dim shimebiDate As Date


        ' 2008 only carries the month and day for comparison, and as a leap year it accepts 2/29.
        ' Example: fiscal start 2023-04-01 with closing 3/31 compares 4/1 > 3/31, so the closing
        ' date is 2024-03-31. Closing 12/31 with start 2023-01-01 gives 2023-12-31.
        If IsDate("2008/" & shimebiMonth & "/" & shimebiDay) Then
            If CDate("2008/" & fromJigyoNendo.Month & "/" & fromJigyoNendo.Day) > _
                CDate("2008/" & shimebiMonth & "/" & shimebiDay) Then
                shimebiDate = New DateTime(fromJigyoNendo.Year + 1, shimebiMonth, shimebiDay)
            Else
                shimebiDate = New DateTime(fromJigyoNendo.Year, shimebiMonth, shimebiDay)
            End If
        End If

        If kikbn = 1 Then
            'ScoreCardから取得する決算月は期区分=1しか持たない。
            '期区分=0の場合は、期区分=1の最終月度を翌月とする。
            Dim checkDate As New DateTime(shimebiDate.Year, shimebiDate.Month, 1)
            ' Example: closing 2024-03-31 gives 2024-03-01, then 2024-04-01, then 2024-03-31,
            ' which equals the closing date, so the flag is set. Closing 2024-03-20 leaves it
            ' false.
            checkDate = checkDate.AddMonths(1)
            checkDate = checkDate.AddDays(-1)
            If shimebiDate = checkDate Then
                kikanMoveFlag = True
            End If
        End If

        ' For divisions 0 and 1 the flag depends on the fiscal end. Example: 2024-03-31 is the
        ' last day of March, so it is set; 2024-03-20 leaves it false.
        If kikbn = 0 OrElse kikbn = 1 Then
            '期区分=0または1の場合、終了日付(月の末日)の取得

            Dim lastDate = New DateTime(toJigyoNendo.Year, toJigyoNendo.Month, 1)
            Dim lastDateNext As DateTime = lastDate.AddMonths(1).AddDays(-1)

            'プログラム一覧の「有高入力処理」より、月度(区分)および月度(月)指定の使用をとりやめ、月度(日付)に一本化したので
            '今後は月度(日付)を使用する。
            If lastDateNext = toJigyoNendo Then
                '会計年度終了日が末日である場合は、term[13]の終了日を会計帳終了日の翌月から算出する。
                '　現在予定では、取引開始日は各月の月初、取引終了日は各月の月末を予定。
                lastDateFlag = True
            End If
        End If

        ' For past-year divisions the test moves to the fiscal start: a start on the 1st means the
        ' earlier years are laid out as calendar months too.
        If kikbn = 2 OrElse kikbn = 3 OrElse kikbn = 4 OrElse kikbn = 5 Then
            '取引終了日が決算日付の時はterm[16]の開始日は会計帳入力開始年月日(会計期間開始日付)
            If fromJigyoNendo.Day = 1 Then
                lastDateFlag = True
            End If
        End If

        ' Anchor date from which rows 0-11 are laid out for divisions other than 1, and rows 13-15
        ' for division 1.
        Dim term16Start As DateTime

        ' Division 1 falls through to the closing-date walk after this If. Every other value,
        ' including ones outside 0-5, takes the Else branch and returns from inside it.
        If kikbn = 1 Then
            '締日付による月度計算

        Else

            If kikbn = 0 Then
                '期区分0(事業年度)且つ会計帳終了日が末日のときはterm16の終了日をterm13終了日の翌日とする。
                'プログラム一覧の「有高入力処理」より、月度(区分)および月度(月)指定の使用をとりやめ、月度(日付)に一本化したので
                '今後は月度(日付)を使用する。
                If lastDateFlag Then
                    ' Division 0 covers the twelve months after the fiscal end. Example: fiscal
                    ' end 2024-03-31 gives anchor 2024-04-01, so row 0 is 2024-04-01..2024-04-30
                    ' and row 11 is 2025-03-01..2025-03-31.
                    term16Start = toJigyoNendo.AddDays(1)
                Else
                    term16Start = toJigyoNendo
                End If
            Else
                If lastDateFlag Then ' 初日なら
                    ' Steps back kikbn - 1 whole years from the fiscal start. Example: start
                    ' 2023-04-01 with kikbn 3 gives 2021-04-01, so row 0 is April 2021 and row 11
                    ' is March 2022.
                    term16Start = fromJigyoNendo.AddYears(-(kikbn - 1))
                Else
                    ' The anchor is the day before, and the loop below adds that day back.
                    ' Example: start 2023-03-21 with kikbn 2 gives 2022-03-20, so row 0 runs
                    ' 2022-03-21..2022-04-20. Values above 5 also land here, since their flag is
                    ' never set.
                    term16Start = fromJigyoNendo.AddYears(-(kikbn - 1)).AddDays(-1)
                End If
            End If

            If lastDateFlag Then
                For i = 0 To 11
                    Dim row0 = shaZaiTsukisuData.C_ZaiTsukisu(i)

                    ' Tsukisu 1..12 become month offsets 0..11 from the anchor; the end is one day
                    ' before the next row's start.
                    row0.KikanFrom = term16Start.AddMonths(row0.Tsukisu - 1)
                    row0.KikanTo = term16Start.AddMonths(row0.Tsukisu).AddDays(-1)

                    ' A row's month is the month in which its period ends.
                    row0.Tsuki = row0.KikanTo.Month
                    row0.KiKbn = kikbn
                    row0.YukoKbn = True
                    ' Journal input is opened only for division 0 and only in its first three
                    ' rows; divisions 2-5 are closed for every row.
                    If kikbn = 0 AndAlso i <= 2 Then
                        row0.ShiwakeInputUmu = True
                    Else
                        'ukeInputUmu        : 仕訳入力可否(BOOL) 通常の仕訳入力が可能なら真(仮月決算分)
                        row0.ShiwakeInputUmu = False
                    End If
                Next
            Else
                For i = 0 To 11
                    Dim row0 = shaZaiTsukisuData.C_ZaiTsukisu(i)
                    ' Offsets are taken from the anchor, not from the previous row, so month-end
                    ' clamping does not drift. Example: anchor 2024-01-31 gives row 0 =
                    ' 2024-02-01..2024-02-29 and row 1 = 2024-03-01..2024-03-31.
                    row0.KikanFrom = term16Start.AddMonths(row0.Tsukisu - 1).AddDays(1)
                    row0.KikanTo = term16Start.AddMonths(row0.Tsukisu)
                    row0.Tsuki = row0.KikanTo.Month
                    row0.KiKbn = kikbn
                    row0.YukoKbn = True
                    If kikbn = 0 AndAlso i <= 2 Then
                        row0.ShiwakeInputUmu = True
                    Else
                        'ukeInputUmu        : 仕訳入力可否(BOOL) 通常の仕訳入力が可能なら真(仮月決算分)
                        row0.ShiwakeInputUmu = False
                    End If
                Next
            End If

            '決算修正終了
            Dim row12 = shaZaiTsukisuData.C_ZaiTsukisu(12)
            ' Row 12 repeats row 11's period and flags under month 13, so the thirteenth count
            ' resolves to the final period.
            row12.KiKbn = kikbn
            row12.Tsuki = 13
            row12.KikanFrom = shaZaiTsukisuData.C_ZaiTsukisu(11).KikanFrom
            row12.KikanTo = shaZaiTsukisuData.C_ZaiTsukisu(11).KikanTo
            row12.YukoKbn = shaZaiTsukisuData.C_ZaiTsukisu(11).YukoKbn
            row12.ShiwakeInputUmu = shaZaiTsukisuData.C_ZaiTsukisu(11).ShiwakeInputUmu

            ' Early return: rows 13-15 keep their placeholder periods, and the input start month
            ' has no effect on this layout.
            Return shaZaiTsukisuData
        End If


        'ここまで来たら期区分の値は1です　基本は12がつきですが
        '月度決め(1月の場合締日付は12月)があります。それの対応です
        ''''ここから期区分1の月度計算'''''


        Dim lastMonth As Date    '月の末日付
        Dim firstMonth As Date   '月の初日付

        ' Division 1 from here on: the closing date becomes the end of row 11 and the walk goes
        ' backward from it.
        lastMonth = shimebiDate

        If kikanMoveFlag Then
            ' With month-end closing, row 11 is the whole closing month, for example
            ' 2024-03-01..2024-03-31.
            firstMonth = New DateTime(lastMonth.Year, lastMonth.Month, 1)
        Else
            ' Otherwise the period starts the day after the previous closing day. Example: closing
            ' 2024-03-20 gives row 11 = 2024-02-21..2024-03-20.
            firstMonth = shimebiDate.AddMonths(-1).AddDays(1)
        End If

        ' Walks from row 11 down to row 0 and stops as soon as a period ends before the fiscal
        ' start. Rows below that point stay unfilled.
        For i = 11 To 0 Step -1 '11月度 からstart
            Dim row = shaZaiTsukisuData.C_ZaiTsukisu(i)
            ''' 事業年度に含まれる月の場合

            If lastMonth < fromJigyoNendo Then
                '会計期間外
                Exit For
            End If '会計期間外 
            ' A period starting after the fiscal end is skipped but the walk goes on, so a closing
            ' date beyond the fiscal end leaves the top rows unfilled.
            If firstMonth <= toJigyoNendo Then

                row.KikanFrom = firstMonth    '月の初日付
                row.KikanTo = lastMonth     '月の末日付
                '会計終了後にデータが入っていた場合会計終了日で止める事
                If toJigyoNendo < lastMonth Then
                    ' Clips the period at the fiscal end.
                    row.KikanTo = toJigyoNendo
                End If
                '会計開始年月日が12月度に入っていた場合表示欄に詰める
                If firstMonth < fromJigyoNendo Then
                    ' Clips the period at the fiscal start, so a partial first period only covers
                    ' days inside the fiscal year.
                    row.KikanFrom = fromJigyoNendo
                End If

                If FromCheckFLG = False Then
                    ''月度が決め打ちの月(例 １月表示１２月)ではなくデータの会計開始日で入る最初の月度は締日がある月度で決める
                    If kikanMoveFlag = False AndAlso shimebiDate.Day < toJigyoNendo.Day Then
                        ' Example: closing 3/20 with fiscal end 2024-03-31 gives 20 < 31, so row
                        ' 11 (2024-02-21..2024-03-20) is labelled month 4. With fiscal end
                        ' 2024-03-20 the days are equal and it is labelled 3.
                        row.Tsuki = row.KikanTo.AddMonths(1).Month
                    Else
                        ''表示されている行の終了日の中に締日が含まれる場合→表示月=KikanToの月
                        '''決算日が開始日以降であればDatas[i].Tsuki=m.KikanToの月
                        row.Tsuki = row.KikanTo.Month
                    End If
                    FromCheckFLG = True
                Else
                    row.Tsuki = row.KikanTo.Month
                End If

                ' Only rows that passed the fiscal-end check become valid; rows that were skipped
                ' or never reached keep their initial flags.
                row.YukoKbn = True
            End If

            If kikanMoveFlag Then
                ' Steps back one calendar month. Example: 2024-03-01 gives 2024-02-29 and then
                ' 2024-02-01.
                lastMonth = firstMonth.AddDays(-1)
                firstMonth = New DateTime(lastMonth.Year, lastMonth.Month, 1)
            Else
                '12月度        :会計終了日または締日を超えないよう指定された月度
                lastMonth = shimebiDate.AddMonths(-(12 - i))
                firstMonth = shimebiDate.AddMonths(-(13 - i)).AddDays(1)
            End If
        Next

        ' Row 12 copies row 11 only when row 11 was filled. Its input flag is set by the pass
        ' below, like the other rows.
        If shaZaiTsukisuData.C_ZaiTsukisu(11).YukoKbn Then
            Dim row12 = shaZaiTsukisuData.C_ZaiTsukisu(12)
            row12.KikanFrom = shaZaiTsukisuData.C_ZaiTsukisu(11).KikanFrom
            row12.KikanTo = shaZaiTsukisuData.C_ZaiTsukisu(11).KikanTo
            row12.YukoKbn = shaZaiTsukisuData.C_ZaiTsukisu(11).YukoKbn
            row12.Tsuki = 13

        End If

        'データの指定月度から通しを取る
        Dim rowIndex As Integer
        ' Tsukisu of the first row among 0-12 whose month equals the input start month. It stays 0
        ' when no row matches.
        Dim shiwakeShiteiTsukisu As Integer

        For rowIndex = 0 To 12
            If shaZaiTsukisuData.C_ZaiTsukisu(rowIndex).Tsuki = shiwakeInputStartMonth Then
                shiwakeShiteiTsukisu = shaZaiTsukisuData.C_ZaiTsukisu(rowIndex).Tsukisu
                Exit For
            End If
        Next

        '12月度決め
        For rowIndex = 0 To 12
            ' Example: if the start month sits on the row with Tsukisu 3, every valid row with
            ' Tsukisu 3 or more opens for input and rows 1-2 stay closed. A count of 0 opens every
            ' valid row.
            If shiwakeShiteiTsukisu <= shaZaiTsukisuData.C_ZaiTsukisu(rowIndex).Tsukisu AndAlso shaZaiTsukisuData.C_ZaiTsukisu(rowIndex).YukoKbn Then
                shaZaiTsukisuData.C_ZaiTsukisu(rowIndex).ShiwakeInputUmu = True
            End If
        Next

        If lastDateFlag Then
            ' Rows 13-15 cover the three months after the fiscal end. Example: end 2024-03-31
            ' gives April, May and June 2024, labelled 4, 5 and 6.
            term16Start = toJigyoNendo.AddDays(1)

            For i = 13 To 15
                Dim row13 = shaZaiTsukisuData.C_ZaiTsukisu(i)

                row13.KikanFrom = term16Start.AddMonths(row13.Tsukisu - 1)
                row13.KikanTo = term16Start.AddMonths(row13.Tsukisu).AddDays(-1)

                row13.Tsuki = row13.KikanTo.Month

                row13.YukoKbn = True
                row13.ShiwakeInputUmu = True
            Next
        Else
            ' Example: fiscal end 2024-03-20 makes row 13 run 2024-03-21..2024-04-20, labelled 4.
            term16Start = toJigyoNendo

            For i = 13 To 15
                Dim row13 = shaZaiTsukisuData.C_ZaiTsukisu(i)
                row13.KikanFrom = term16Start.AddMonths(row13.Tsukisu - 1).AddDays(1)
                row13.KikanTo = term16Start.AddMonths(row13.Tsukisu)
                row13.Tsuki = row13.KikanTo.Month
                row13.YukoKbn = True
                'ukeInputUmu        : 仕訳入力可否(BOOL) 通常の仕訳入力が可能なら真(仮月決算分)
                row13.ShiwakeInputUmu = True
            Next
        End If

        ' Returns the cached instance, the same object that later calls with identical inputs
        ' receive.
        Return shaZaiTsukisuData

    End Function

    ''' <summary>
    ''' Reads the start month from the database (-1 becomes 0) and passes it on. Neither this method
    ''' nor the next one uses the cache.
    ''' </summary>
    Public Function GetTsukiInfoEx(ByVal userContext As UserContextData, ByVal kikbn As Integer) As ZaiFwTsukisuExpansionData
        Dim zaiBasicInfoDac As New ZaiBasicInfoDac
        Dim shiwakeInputKaishiTsuki As Integer

        shiwakeInputKaishiTsuki = zaiBasicInfoDac.GetShiwakeInputKaishiTsuki(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        If shiwakeInputKaishiTsuki = -1 Then
            shiwakeInputKaishiTsuki = 0
        End If
        Return GetTsukiInfoEx2(userContext, kikbn, shiwakeInputKaishiTsuki)
    End Function

    Public Function GetTsukiInfoEx2(ByVal userContext As UserContextData, ByVal kikbn As Integer, ByVal shiwakeInputKaishiTsuki As Integer) As ZaiFwTsukisuExpansionData
        Dim zaiFwTsukisuExpansionData As New ZaiFwTsukisuExpansionData
        Dim zaiTsukisuDac As New ZaiTsukisuDac

        zaiFwTsukisuExpansionData.ShiwakeInputKaishiTsuki = shiwakeInputKaishiTsuki

        ' These rows come from ZaiTsukisuDac, selected by office, customer, division and user ID,
        ' not from the calculation above. The start month is only carried alongside.
        zaiFwTsukisuExpansionData.TsukisuExpansionDs = zaiTsukisuDac.SelectInfoEx(userContext.JimushoID, _
                                                             userContext.Komonsaki.NaibuID, _
                                                             kikbn, _
                                                             userContext.User.UserID, Nothing, Nothing, 0)
        Return zaiFwTsukisuExpansionData
    End Function
    ''' <summary>
    ''' 指定された月日がデータ修正の可能なデータであるかを判定する
    ''' </summary>
    ''' <param name="kikbn">期区分</param>
    ''' <param name="checkMonth">検査対象月</param>
    ''' <param name="checkDay">検査対象日</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function IsKakuteiGappi(ByVal userContext As UserContextData, _
                                    ByVal kikbn As Integer, _
                                    ByVal checkMonth As Integer, _
                                    ByVal checkDay As Integer) _
                                    As Boolean

        ' Passing Nothing makes the DBLess form load the closing-flag data itself.
        Return IsKakuteiGappiDBLess(userContext, kikbn, checkMonth, checkDay, -1, Nothing)
    End Function

    ''' <summary>
    ''' Turns a month and day into a month count, then reads the matching closing flag. A date that
    ''' cannot be placed in a period gives False.
    ''' </summary>
    Public Function IsKakuteiGappiDBLess(ByVal userContext As UserContextData, _
                                   ByVal kikbn As Integer, _
                                   ByVal checkMonth As Integer, _
                                   ByVal checkDay As Integer, _
                                   ByVal shiwakeInputStartMonth As Integer, _
                                   ByVal dataKakuteitsuki As ZaiShiwakeKakuteiTsukiData) _
                                   As Boolean
        ' Only flag data loaded here is disposed in Finally; data passed in by the caller stays
        ' usable afterwards.
        Dim isSelfCreateKakuteitsuki As Boolean = False

        Try
            If IsNothing(dataKakuteitsuki) Then
                Dim zaiShiwakeKakuteiTsukiDac As New ZaiShiwakeKakuteiTsukiDac
                dataKakuteitsuki = zaiShiwakeKakuteiTsukiDac.SelectInfo(userContext.JimushoID, _
                                                                        userContext.Komonsaki.NaibuID, _
                                                                        Nothing, Nothing, 0)
                zaiShiwakeKakuteiTsukiDac = Nothing
                isSelfCreateKakuteitsuki = True
            End If

            Dim checkTsukisu As Integer
            ' A count of 0 means the month and day fell in no period for this division.
            checkTsukisu = _
                ConvertGappiToTsukisuDBLess(userContext, _
                                            kikbn, _
                                            checkMonth, _
                                            checkDay, _
                                            shiwakeInputStartMonth)
            If checkTsukisu = 0 Then
                ' Returning inside Try still runs the Finally block below.
                Return False
            End If

            Return IsKakuteiGappiDBLess2(userContext, kikbn, checkTsukisu, dataKakuteitsuki)
        Finally
            If isSelfCreateKakuteitsuki AndAlso IsNothing(dataKakuteitsuki) = False Then
                '自身の判定にて確定月データを生成した場合は解放する。
                dataKakuteitsuki.M_ZaiShiwakeKakuteiTsuki.Dispose()
                dataKakuteitsuki = Nothing
            End If
        End Try
    End Function

    ''' <summary>
    ''' Reads only the first row of the flag table. Division 1 picks from thirteen per-month flags,
    ''' division 0 from three next-year flags, and each uses the customer-user columns or the
    ''' office-user columns depending on the logged-in user.
    ''' </summary>
    Public Function IsKakuteiGappiDBLess2(ByVal userContext As UserContextData, _
                           ByVal kikbn As Integer, _
                           ByVal tsukisu As Integer, _
                           ByVal dataKakuteitsuki As ZaiShiwakeKakuteiTsukiData) _
                           As Boolean
        Dim userIsKomonsaki As Boolean

        ' The first row must exist; it carries every flag for the customer.
        Dim kakuteiTsukiRow As ZaiShiwakeKakuteiTsukiData.M_ZaiShiwakeKakuteiTsukiRow = dataKakuteitsuki.M_ZaiShiwakeKakuteiTsuki(0)

        If kikbn = 1 Then
            userIsKomonsaki = userContext.User.IsKomonsakiUser

            If userIsKomonsaki Then
                '顧問先の場合、人工的に付加された会計情報を確認。
                Select Case tsukisu
                    ' Counts 1-12 are the fiscal months; 13 comes from a month-13 request passed
                    ' straight through by the month-and-day conversion.
                    Case 1
                        Return kakuteiTsukiRow.KomonsakiKakuteiTsukiKbn1
                    Case 2
                        Return kakuteiTsukiRow.KomonsakiKakuteiTsukiKbn2
                    Case 3
                        Return kakuteiTsukiRow.KomonsakiKakuteiTsukiKbn3
                    Case 4
                        Return kakuteiTsukiRow.KomonsakiKakuteiTsukiKbn4
                    Case 5
                        Return kakuteiTsukiRow.KomonsakiKakuteiTsukiKbn5
                    Case 6
                        Return kakuteiTsukiRow.KomonsakiKakuteiTsukiKbn6
                    Case 7
                        Return kakuteiTsukiRow.KomonsakiKakuteiTsukiKbn7
                    Case 8
                        Return kakuteiTsukiRow.KomonsakiKakuteiTsukiKbn8
                    Case 9
                        Return kakuteiTsukiRow.KomonsakiKakuteiTsukiKbn9
                    Case 10
                        Return kakuteiTsukiRow.KomonsakiKakuteiTsukiKbn10
                    Case 11
                        Return kakuteiTsukiRow.KomonsakiKakuteiTsukiKbn11
                    Case 12
                        Return kakuteiTsukiRow.KomonsakiKakuteiTsukiKbn12
                    Case 13
                        Return kakuteiTsukiRow.KomonsakiKakuteiTsukiKbn13
                End Select
            Else
                '抽象的に指定されたTsuki値が有効な月であるかを確認
                Select Case tsukisu
                    Case 1
                        Return kakuteiTsukiRow.KakuteiTsukiKbn1
                    Case 2
                        Return kakuteiTsukiRow.KakuteiTsukiKbn2
                    Case 3
                        Return kakuteiTsukiRow.KakuteiTsukiKbn3
                    Case 4
                        Return kakuteiTsukiRow.KakuteiTsukiKbn4
                    Case 5
                        Return kakuteiTsukiRow.KakuteiTsukiKbn5
                    Case 6
                        Return kakuteiTsukiRow.KakuteiTsukiKbn6
                    Case 7
                        Return kakuteiTsukiRow.KakuteiTsukiKbn7
                    Case 8
                        Return kakuteiTsukiRow.KakuteiTsukiKbn8
                    Case 9
                        Return kakuteiTsukiRow.KakuteiTsukiKbn9
                    Case 10
                        Return kakuteiTsukiRow.KakuteiTsukiKbn10
                    Case 11
                        Return kakuteiTsukiRow.KakuteiTsukiKbn11
                    Case 12
                        Return kakuteiTsukiRow.KakuteiTsukiKbn12
                    Case 13
                        Return kakuteiTsukiRow.KakuteiTsukiKbn13
                End Select
            End If

        ElseIf kikbn = 0 Then
            ' Division 0 only has counts 1-3, matching the three next-year rows 13-15.
            userIsKomonsaki = userContext.User.IsKomonsakiUser

            If userIsKomonsaki Then
                Select Case tsukisu
                    Case 1
                        Return kakuteiTsukiRow.KomonsakiKakuteiTsukiKbnYoku1
                    Case 2
                        Return kakuteiTsukiRow.KomonsakiKakuteiTsukiKbnYoku2
                    Case 3
                        Return kakuteiTsukiRow.KomonsakiKakuteiTsukiKbnYoku3
                End Select
            Else
                '抽象的に指定されたTsuki値が有効な月であるかを確認
                Select Case tsukisu
                    Case 1
                        Return kakuteiTsukiRow.KakuteiTsukiKbnYoku1
                    Case 2
                        Return kakuteiTsukiRow.KakuteiTsukiKbnYoku2
                    Case 3
                        Return kakuteiTsukiRow.KakuteiTsukiKbnYoku3
                End Select
            End If
        End If
        ' Reached for any other division or any count outside the cases above.
        Return False
    End Function

    ''' <summary>
    ''' 指定された月が確定月から数えてデータ修正の可能なデータであるかを判定する
    ''' </summary>
    ''' <param name="kikbn">期区分</param>
    ''' <param name="checkMonth">検査対象月</param>
    ''' <returns>検査結果</returns>
    ''' <remarks></remarks>
    Public Function IsKakuteiTsuki( _
    ByVal userContext As UserContextData, _
    ByVal kikbn As Integer, _
    ByVal checkMonth As Integer _
    ) As Boolean
        ' Nothing for the flag data makes the DBLess form load it.
        Return IsKakuteiTsukiDBLess(userContext, kikbn, checkMonth, -1, Nothing)
    End Function

    ''' <summary>
    ''' Same flag choice as IsKakuteiGappiDBLess2, but the count comes from a month number, not a
    ''' month and day. Flag data is loaded here when Nothing is passed.
    ''' </summary>
    Public Function IsKakuteiTsukiDBLess( _
    ByVal userContext As UserContextData, _
    ByVal kikbn As Integer, _
    ByVal checkMonth As Integer, _
    ByVal shiwakeInputStartMonth As Integer, _
    ByVal dataKakuteitsuki As ZaiShiwakeKakuteiTsukiData _
    ) As Boolean
        Dim tsukisu As Integer = 0
        If IsNothing(dataKakuteitsuki) Then
            Dim zaiShiwakeKakuteiTsukiDac As New ZaiShiwakeKakuteiTsukiDac
            dataKakuteitsuki = zaiShiwakeKakuteiTsukiDac.SelectInfo(userContext.JimushoID, _
                                                                    userContext.Komonsaki.NaibuID, _
                                                                    Nothing, Nothing, 0)
            zaiShiwakeKakuteiTsukiDac = Nothing
        End If

        ' For division 1 only valid rows count; any other division is looked up in rows 13-15.
        tsukisu = ConvertTsukiToTsukisuDBLess(userContext, kikbn, checkMonth, shiwakeInputStartMonth)
        If tsukisu = 0 Then
            dataKakuteitsuki.M_ZaiShiwakeKakuteiTsuki.Dispose()
            Return False
        End If

        Dim kakuteiTsukiRow As ZaiShiwakeKakuteiTsukiData.M_ZaiShiwakeKakuteiTsukiRow = dataKakuteitsuki.M_ZaiShiwakeKakuteiTsuki(0)


        ' The flag selection below duplicates IsKakuteiGappiDBLess2, so a change to the flag
        ' columns has to be made in both.
        If kikbn = 1 Then
            Dim userIsKomonsaki = userContext.User.IsKomonsakiUser

            If userIsKomonsaki Then
                '顧問先の場合、人工的に付加された会計情報を確認。
                Select Case tsukisu
                    Case 1
                        Return kakuteiTsukiRow.KomonsakiKakuteiTsukiKbn1
                    Case 2
                        Return kakuteiTsukiRow.KomonsakiKakuteiTsukiKbn2
                    Case 3
                        Return kakuteiTsukiRow.KomonsakiKakuteiTsukiKbn3
                    Case 4
                        Return kakuteiTsukiRow.KomonsakiKakuteiTsukiKbn4
                    Case 5
                        Return kakuteiTsukiRow.KomonsakiKakuteiTsukiKbn5
                    Case 6
                        Return kakuteiTsukiRow.KomonsakiKakuteiTsukiKbn6
                    Case 7
                        Return kakuteiTsukiRow.KomonsakiKakuteiTsukiKbn7
                    Case 8
                        Return kakuteiTsukiRow.KomonsakiKakuteiTsukiKbn8
                    Case 9
                        Return kakuteiTsukiRow.KomonsakiKakuteiTsukiKbn9
                    Case 10
                        Return kakuteiTsukiRow.KomonsakiKakuteiTsukiKbn10
                    Case 11
                        Return kakuteiTsukiRow.KomonsakiKakuteiTsukiKbn11
                    Case 12
                        Return kakuteiTsukiRow.KomonsakiKakuteiTsukiKbn12
                    Case 13
                        Return kakuteiTsukiRow.KomonsakiKakuteiTsukiKbn13
                End Select

            Else
                '抽象的に指定されたTsuki値が有効な月であるかを確認
                Select Case tsukisu
                    Case 1
                        Return kakuteiTsukiRow.KakuteiTsukiKbn1
                    Case 2
                        Return kakuteiTsukiRow.KakuteiTsukiKbn2
                    Case 3
                        Return kakuteiTsukiRow.KakuteiTsukiKbn3
                    Case 4
                        Return kakuteiTsukiRow.KakuteiTsukiKbn4
                    Case 5
                        Return kakuteiTsukiRow.KakuteiTsukiKbn5
                    Case 6
                        Return kakuteiTsukiRow.KakuteiTsukiKbn6
                    Case 7
                        Return kakuteiTsukiRow.KakuteiTsukiKbn7
                    Case 8
                        Return kakuteiTsukiRow.KakuteiTsukiKbn8
                    Case 9
                        Return kakuteiTsukiRow.KakuteiTsukiKbn9
                    Case 10
                        Return kakuteiTsukiRow.KakuteiTsukiKbn10
                    Case 11
                        Return kakuteiTsukiRow.KakuteiTsukiKbn11
                    Case 12
                        Return kakuteiTsukiRow.KakuteiTsukiKbn12
                    Case 13
                        Return kakuteiTsukiRow.KakuteiTsukiKbn13
                End Select
            End If
        ElseIf kikbn = 0 Then
            Dim userIsKomonsaki = userContext.User.IsKomonsakiUser

            If userIsKomonsaki Then
                Select Case tsukisu
                    Case 1
                        Return kakuteiTsukiRow.KomonsakiKakuteiTsukiKbnYoku1
                    Case 2
                        Return kakuteiTsukiRow.KomonsakiKakuteiTsukiKbnYoku2
                    Case 3
                        Return kakuteiTsukiRow.KomonsakiKakuteiTsukiKbnYoku3
                End Select
            Else
                '抽象的に指定されたTsuki値が有効な月であるかを確認
                Select Case tsukisu
                    Case 1
                        Return kakuteiTsukiRow.KakuteiTsukiKbnYoku1
                    Case 2
                        Return kakuteiTsukiRow.KakuteiTsukiKbnYoku2
                    Case 3
                        Return kakuteiTsukiRow.KakuteiTsukiKbnYoku3
                End Select
            End If
        End If

        ' Reached for divisions other than 0 and 1, or counts outside the listed cases.
        Return False
    End Function

    ''' <summary>
    ''' 指定された月が月度入力対象かを返す
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="kikbn"></param>
    ''' <param name="checkMonth"></param>
    ''' <returns>pass</returns>
    ''' <remarks></remarks>
    Public Function HasTsukiInputCheck _
    (ByVal userContext As UserContextData, _
     ByVal kikbn As Integer, _
     ByVal checkMonth As Integer) As Boolean

        Return HasTsukiInputCheckDBLess(userContext, kikbn, checkMonth, -1)
    End Function

    Public Function HasTsukiInputCheckDBLess _
    (ByVal userContext As UserContextData, _
     ByVal kikbn As Integer, _
     ByVal checkMonth As Integer, _
     ByVal shiwakeInputStartMonth As Integer) As Boolean

        ' The table is always built for division 1. kikbn only filters rows by the division they
        ' were created with: 1 for rows 0-12, 0 for rows 13-15.
        Dim ds As CZaiTsukisuData = GetTsukiInfoDBLess(userContext, 1, shiwakeInputStartMonth)
        Dim pass As Boolean = False
        Dim i As Integer
        For i = 0 To 15
            Dim row = ds.C_ZaiTsukisu(i)
            ' The first row in index order wins. Month 13 finds row 12, and a month shared by two
            ' rows resolves to the lower index.
            If row.KiKbn = kikbn AndAlso row.Tsuki = checkMonth Then
                pass = row.YukoKbn
                Exit For
            End If
        Next
        ds.Dispose()
        Return pass
    End Function

    ''' <summary>
    ''' 指定された月が仕訳月度入力対象かを返す
    ''' </summary>
    ''' <param name="kikbn">期区分</param>
    ''' <param name="checkMonth">月(数)</param>
    ''' <returns>入力可否</returns>
    Public Function HasShiwakeTsukiInputCheck _
    (ByVal userContext As UserContextData, _
     ByVal kikbn As Integer, _
     ByVal checkMonth As Integer) As Boolean
        Return HasShiwakeTsukiInputCheckDBLess(userContext, kikbn, checkMonth, -1)
    End Function

    Public Function HasShiwakeTsukiInputCheckDBLess _
    (ByVal userContext As UserContextData, _
     ByVal kikbn As Integer, _
     ByVal checkMonth As Integer, _
     ByVal shiwakeInputStartMonth As Integer) As Boolean


        Dim foundPass As Boolean = False

        ' Same division 1 table and filter as HasTsukiInputCheckDBLess, but the result is the
        ' journal input flag, not the validity flag.
        Dim zaiTsukisuData As CZaiTsukisuData = GetTsukiInfoDBLess(userContext, 1, shiwakeInputStartMonth)

        For Each row As CZaiTsukisuData.C_ZaiTsukisuRow In zaiTsukisuData.C_ZaiTsukisu
            If row.KiKbn = kikbn AndAlso row.Tsuki = checkMonth Then
                foundPass = row.ShiwakeInputUmu
                Exit For
            End If
        Next

        zaiTsukisuData.Dispose()

        Return foundPass
    End Function

    ''' <summary>
    ''' 指定された月度が入力対象かを返す
    ''' </summary>
    ''' <param name="kikbn">期区分</param>
    ''' <param name="checkMonth">検査対象日</param>
    ''' <returns>入力可否</returns>
    Public Function HasGappiInputCheck _
    (ByVal userContext As UserContextData, _
     ByVal kikbn As Integer, _
     ByVal checkMonth As Integer, _
     ByVal checkDay As Integer) _
     As Boolean
        Return HasGappiInputCheckDBLess(userContext, kikbn, checkMonth, checkDay, -1)
    End Function

    Public Function HasGappiInputCheckDBLess _
    (ByVal userContext As UserContextData, _
     ByVal kikbn As Integer, _
     ByVal checkMonth As Integer, _
     ByVal checkDay As Integer, _
     ByVal shiwakeInputStartMonth As Integer) _
     As Boolean

        Dim ds As CZaiTsukisuData = GetTsukiInfoDBLess(userContext, 1, shiwakeInputStartMonth)

        ' A month and day that cannot be placed comes back as 1900-01-01, the same date the
        ' unfilled rows carry.
        Dim checkDate As Date = ConvertGappiToNengetsuDBLess(userContext, kikbn, checkMonth, checkDay, shiwakeInputStartMonth)

        Dim pass As Boolean = False
        Dim i As Integer
        For i = 0 To 15
            Dim row = ds.C_ZaiTsukisu(i)
            ' Matches on the row's division and on the date falling inside its inclusive period;
            ' the first such row in index order decides.
            If row.KiKbn = kikbn AndAlso _
               row.KikanFrom <= checkDate AndAlso _
               checkDate <= row.KikanTo Then
                pass = row.YukoKbn
                Exit For
            End If
        Next
        ds.Dispose()
        Return pass
    End Function

    ''' <summary>
    ''' 指定された月度が仕訳入力対象かを返す
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="kikbn">期区分</param>
    ''' <param name="checkMonth">検査対象日</param>
    ''' <param name="checkDay">検査対象日</param>
    ''' <returns></returns>
    Public Function HasShiwakeGappiInputCheck _
    (ByVal userContext As UserContextData, _
     ByVal kikbn As Integer, _
     ByVal checkMonth As Integer, _
     ByVal checkDay As Integer) _
     As Boolean
        Return HasShiwakeGappiInputCheckDBLess(userContext, kikbn, checkMonth, checkDay, -1)
    End Function

    Public Function HasShiwakeGappiInputCheckDBLess _
    (ByVal userContext As UserContextData, _
     ByVal kikbn As Integer, _
     ByVal checkMonth As Integer, _
     ByVal checkDay As Integer, _
     ByVal shiwakeInputStartMonth As Integer) _
     As Boolean

        Dim foundPass As Boolean = False

        Dim zaiTsukisuData As CZaiTsukisuData = GetTsukiInfoDBLess(userContext, 1, shiwakeInputStartMonth)

        ' Same lookup as HasGappiInputCheckDBLess, but the result is the journal input flag of the
        ' matching row.
        Dim checkDate As Date = ConvertGappiToNengetsuDBLess(userContext, kikbn, checkMonth, checkDay, shiwakeInputStartMonth)

        For Each row As CZaiTsukisuData.C_ZaiTsukisuRow In zaiTsukisuData.C_ZaiTsukisu
            If row.KiKbn = kikbn AndAlso _
               row.KikanFrom <= checkDate AndAlso _
               checkDate <= row.KikanTo Then

                foundPass = row.ShiwakeInputUmu
                Exit For
            End If
        Next

        zaiTsukisuData.Dispose()

        Return foundPass
    End Function

    ''' <summary>
    ''' 指定された月度を月数に変換
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="kikbn"></param>
    ''' <param name="checkMonth"></param>
    ''' <param name="checkDay"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ConvertGappiToTsukisu _
    (ByVal userContext As UserContextData, _
     ByVal kikbn As Integer, _
     ByVal checkMonth As Integer, _
     ByVal checkDay As Integer) As Integer

        Return ConvertGappiToTsukisuDBLess(userContext, kikbn, checkMonth, checkDay, -1)
    End Function

    Public Function ConvertGappiToTsukisuDBLess _
    (ByVal userContext As UserContextData, _
     ByVal kikbn As Integer, _
     ByVal checkMonth As Integer, _
     ByVal checkDay As Integer, _
     ByVal shiwakeInputStartMonth As Integer) As Integer

        Dim runner As Integer

        ' Built for division 1 whatever kikbn is; the early exits below still rely on it having
        ' been built.
        Dim ds As CZaiTsukisuData = GetTsukiInfoDBLess(userContext, 1, shiwakeInputStartMonth)
        Dim Tsukisu As Integer

        Tsukisu = 0

        ' Month 13 for division 1 is returned as count 13 directly, without checking the day or
        ' the table.
        If kikbn = 1 AndAlso checkMonth = 13 Then
            Tsukisu = checkMonth
            ds.C_ZaiTsukisu.Dispose()
            Return Tsukisu
        End If
        Dim checkDate As Date
        checkDate = ConvertGappiToNengetsuDBLess(userContext, kikbn, checkMonth, checkDay, shiwakeInputStartMonth)
        ' 1900-01-01 is the converter's failure value, so 0 is returned.
        If checkDate = New Date(1900, 1, 1) Then
            ' 変換できない月日が指定された場合
            ds.C_ZaiTsukisu.Dispose()
            Return Tsukisu
        End If
        Dim row As CZaiTsukisuData.C_ZaiTsukisuRow

        If kikbn = 1 Then
            ' Division 1 searches rows 0-11 only; row 12 repeats row 11's period and would never
            ' match first anyway.
            For runner = 0 To 11
                row = ds.C_ZaiTsukisu.Item(runner)
                If row.KikanFrom <= checkDate AndAlso checkDate <= row.KikanTo Then
                    Tsukisu = row.Tsukisu
                    Exit For
                End If
                row = Nothing
            Next
        ElseIf kikbn = 0 Then
            ' Division 0 searches the next-year rows, giving counts 1-3. Any other division
            ' returns 0.
            For runner = 13 To 15
                row = ds.C_ZaiTsukisu.Item(runner)
                If row.KikanFrom <= checkDate AndAlso checkDate <= row.KikanTo Then
                    Tsukisu = row.Tsukisu
                    Exit For
                End If
                row = Nothing
            Next
        End If
        ds.C_ZaiTsukisu.Dispose()
        Return Tsukisu
    End Function

    ''' <summary>
    ''' 指定された月日を年月に変換
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="kikbn"></param>
    ''' <param name="checkMonth"></param>
    ''' <param name="checkDay"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ConvertGappiToNengetsu _
    (ByVal userContext As UserContextData, _
     ByVal kikbn As Integer, _
     ByVal checkMonth As Integer, _
     ByVal checkDay As Integer) As Date
        Return ConvertGappiToNengetsuDBLess(userContext, kikbn, checkMonth, checkDay, -1)
    End Function

    Public Function ConvertGappiToNengetsuDBLess _
    (ByVal userContext As UserContextData, _
     ByVal kikbn As Integer, _
     ByVal checkMonth As Integer, _
     ByVal checkDay As Integer, _
     ByVal shiwakeInputStartMonth As Integer) As Date

        ' 1900-01-01 stays as the result whenever no date can be placed.
        Dim candidate As Date = New Date(1900, 01, 01)

        Dim ds As CZaiTsukisuData = GetTsukiInfoDBLess(userContext, 1, shiwakeInputStartMonth)
        Try

            If kikbn = 1 Then
                If checkMonth = 13 Then
                    ' Month 13 is resolved by placing the day inside the final period.
                    candidate = ConvertKessantsukiDateDBLess(userContext, checkDay, shiwakeInputStartMonth)
                    ds.C_ZaiTsukisu.Dispose()
                    Return candidate
                Else
                    Try
                        ' Tries the fiscal start year first. New Date throws for impossible days
                        ' such as 2/30; the empty Catch swallows that and leaves the placeholder.
                        Dim cd As New Date(userContext.Komonsaki.FromJigyoNendo.Year, checkMonth, checkDay)

                        For i = 0 To 11
                            Dim row = ds.C_ZaiTsukisu.Item(i)
                            If row.KikanFrom <= cd AndAlso cd <= row.KikanTo Then
                                candidate = cd
                                Exit For
                            End If
                            row = Nothing
                        Next
                    Catch ex As Exception
                    End Try
                    If candidate = Date.Parse("1900/01/01") Then
                        Dim toDate As Date = userContext.Komonsaki.ToJigyoNendo
                        ' Then tries the fiscal end year; an impossible day here goes to the outer
                        ' Catch. Example: fiscal 2023-04-01..2024-03-31, month 2 day 10:
                        ' 2023-02-10 fits no row, 2024-02-10 lies in row 10 and is returned.
                        Dim cd2 As New Date(toDate.Year, checkMonth, checkDay)
                        For i = 0 To 11
                            Dim row = ds.C_ZaiTsukisu.Item(i)
                            If row.KikanFrom <= cd2 AndAlso cd2 <= row.KikanTo Then
                                candidate = cd2
                                Exit For
                            End If
                            row = Nothing
                        Next

                    End If
                End If


            ElseIf kikbn = 0 Then
                Try
                    Dim toDate As Date = userContext.Komonsaki.ToJigyoNendo

                    ' Division 0 tries the fiscal end year, then the year after, against rows
                    ' 13-15. Example: fiscal end 2023-12-31 gives rows Jan-Mar 2024; month 1 day
                    ' 15 fails as 2023-01-15 and succeeds as 2024-01-15.
                    Dim cd2 As New Date(toDate.Year, checkMonth, checkDay)
                    For i = 13 To 15
                        Dim row = ds.C_ZaiTsukisu.Item(i)
                        If row.KikanFrom <= cd2 AndAlso cd2 <= row.KikanTo Then
                            candidate = cd2
                            Exit For
                        End If
                        row = Nothing
                    Next
                Catch ex As Exception
                End Try
                If candidate = Date.Parse("1900/01/01") Then
                    Try
                        Dim toDate As Date = userContext.Komonsaki.ToJigyoNendo
                        Dim cd As New Date(toDate.Year + 1, checkMonth, checkDay)
                        For i = 13 To 15
                            Dim row = ds.C_ZaiTsukisu.Item(i)
                            If row.KikanFrom <= cd AndAlso cd <= row.KikanTo Then
                                candidate = cd
                                Exit For
                            End If
                            row = Nothing

                        Next
                    Catch ex As Exception
                    End Try

                End If
            End If
        Catch ex As Exception
        Finally
            ' Runs after every path, including the month-13 return above.
            ds.C_ZaiTsukisu.Dispose()
        End Try
        ' Any division other than 0 and 1 returns the placeholder.
        Return candidate
    End Function

    Public Function GetJigyoNendo(ByVal userContext As UserContextData) As ZaiFw6JigyoNendoData()
        Return GetJigyoNendoDBLess(userContext, -1)
    End Function

    ''' <summary>
    ''' Returns six date ranges. Index i holds division 5 - i, so index 0 is the oldest past year,
    ''' index 4 the current fiscal year and index 5 the year after it.
    ''' </summary>
    Public Function GetJigyoNendoDBLess(ByVal userContext As UserContextData, ByVal shiwakeInputStartMonth As Integer) As ZaiFw6JigyoNendoData()
        Dim jigyoNendo(5) As ZaiFw6JigyoNendoData
        Dim base As Integer
        Dim prevUkeShiwakeKikan As Integer
        Dim thisUkeShiwakeKikan As Integer
        Dim kessanKikan As Integer
        Dim nextKessanKikan As Integer
        Dim kessanTsukiKikan As Integer

        Dim tsukisuData As CZaiTsukisuData = New CZaiTsukisuData()

        ' Fixed array positions for each period; each one is paired with the division passed to
        ' GetTsukiInfoDBLess below.
        base = 5
        kessanKikan = 4
        kessanTsukiKikan = 3
        prevUkeShiwakeKikan = 2
        thisUkeShiwakeKikan = 1
        nextKessanKikan = 0

        ' Every entry starts as a 1900-01-01 range marked invalid; the steps below overwrite all
        ' six.
        For i = nextKessanKikan To base
            jigyoNendo(i) = New ZaiFw6JigyoNendoData
            jigyoNendo(i).KiKbn = base - i

            jigyoNendo(i).FromJigyoNendo = Date.Parse("1900/01/01")
            jigyoNendo(i).ToJigyoNendo = Date.Parse("1900/01/01")
            jigyoNendo(i).YukoKbn = False
        Next

        '決算期間(第一画面)
        tsukisuData = GetTsukiInfoDBLess(userContext, 0, shiwakeInputStartMonth)
        ' Example: fiscal 2023-04-01..2024-03-31 gives 2024-04-01..2025-03-31 for division 0.
        jigyoNendo(base).FromJigyoNendo = tsukisuData.C_ZaiTsukisu(0).KikanFrom
        jigyoNendo(base).ToJigyoNendo = tsukisuData.C_ZaiTsukisu(11).KikanTo
        jigyoNendo(base).YukoKbn = True
        '決算期間(第二画面)
        jigyoNendo(kessanKikan).FromJigyoNendo = userContext.Komonsaki.FromJigyoNendo
        jigyoNendo(kessanKikan).ToJigyoNendo = userContext.Komonsaki.ToJigyoNendo
        jigyoNendo(kessanKikan).YukoKbn = True

        '決算整理期間
        tsukisuData = GetTsukiInfoDBLess(userContext, 2, shiwakeInputStartMonth)

        ' Example continued: division 2 gives 2022-04-01..2023-03-31, division 3 gives
        ' 2021-04-01..2022-03-31, division 4 gives 2020-04-01..2021-03-31, and division 5 gives
        ' 2019-04-01..2020-03-31.
        jigyoNendo(kessanTsukiKikan).FromJigyoNendo = tsukisuData.C_ZaiTsukisu(0).KikanFrom
        jigyoNendo(kessanTsukiKikan).ToJigyoNendo = tsukisuData.C_ZaiTsukisu(11).KikanTo
        jigyoNendo(kessanTsukiKikan).YukoKbn = True

        '受入仕訳期間(前期)
        tsukisuData = GetTsukiInfoDBLess(userContext, 3, shiwakeInputStartMonth)
        jigyoNendo(prevUkeShiwakeKikan).FromJigyoNendo = tsukisuData.C_ZaiTsukisu(0).KikanFrom
        jigyoNendo(prevUkeShiwakeKikan).ToJigyoNendo = tsukisuData.C_ZaiTsukisu(11).KikanTo
        jigyoNendo(prevUkeShiwakeKikan).YukoKbn = True

        tsukisuData = GetTsukiInfoDBLess(userContext, 4, shiwakeInputStartMonth)
        jigyoNendo(thisUkeShiwakeKikan).FromJigyoNendo = tsukisuData.C_ZaiTsukisu(0).KikanFrom
        jigyoNendo(thisUkeShiwakeKikan).ToJigyoNendo = tsukisuData.C_ZaiTsukisu(11).KikanTo
        jigyoNendo(thisUkeShiwakeKikan).YukoKbn = True

        '決算修正期間
        tsukisuData = GetTsukiInfoDBLess(userContext, 5, shiwakeInputStartMonth)
        jigyoNendo(nextKessanKikan).FromJigyoNendo = tsukisuData.C_ZaiTsukisu(0).KikanFrom
        jigyoNendo(nextKessanKikan).ToJigyoNendo = tsukisuData.C_ZaiTsukisu(11).KikanTo
        jigyoNendo(nextKessanKikan).YukoKbn = True
        tsukisuData.C_ZaiTsukisu.Dispose()

        Return jigyoNendo
    End Function

    ''' <summary>
    ''' 月度決め対応です　指定された月度日(期区分1月の場合は締日時点12月)を
    ''' 入力可能な中で最後の日付に変換
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="checkDay"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ConvertKessantsukiDate _
    (ByVal userContext As UserContextData, _
     ByVal checkDay As Integer) As Date

        Return ConvertKessantsukiDateDBLess(userContext, checkDay, -1)
    End Function

    ''' <summary>
    ''' Places a day number inside row 11, the last of the twelve division 1 periods, trying
    ''' KikanTo's month before KikanFrom's. It returns 1900-01-01 when neither fits.
    ''' </summary>
    Public Function ConvertKessantsukiDateDBLess _
    (ByVal userContext As UserContextData, _
     ByVal checkDay As Integer, _
     ByVal shiwakeInputStartMonth As Integer) As Date

        Dim candidate As Date = New Date(1900, 01, 01)
        Dim stuRow As CZaiTsukisuData.C_ZaiTsukisuRow

        Dim cd As DateTime, ds As New CZaiTsukisuData

        ds = GetTsukiInfoDBLess(userContext, 1, shiwakeInputStartMonth)

        ' Row 11 is read from the division 1 table built just above.
        stuRow = ds.C_ZaiTsukisu(11)

        Try
            ' An unfilled last period gives the placeholder at once.
            If stuRow.YukoKbn = False Then
                '無効
                Return candidate
            Else
                Try
                    ' Example: row 11 = 2024-02-21..2024-03-20 with day 10 gives 2024-03-10,
                    ' inside the period, so it is returned. Day 25 gives 2024-03-25, outside, so
                    ' the next try runs.
                    cd = New Date(stuRow.KikanTo.Year, stuRow.KikanTo.Month, checkDay)
                    If cd >= stuRow.KikanFrom And cd <= stuRow.KikanTo Then
                        Return cd
                    End If
                Catch
                End Try
                Try
                    ' Day 25 in the example gives 2024-02-25, inside the period. Day 31 throws
                    ' here (February) and the placeholder is returned.
                    cd = New Date(stuRow.KikanFrom.Year, stuRow.KikanFrom.Month, checkDay)
                    If cd >= stuRow.KikanFrom And cd <= stuRow.KikanTo Then
                        Return cd
                    End If
                Catch
                End Try
            End If
        Catch

        Finally
            ' The Finally runs on every Return above as well.
            ds.C_ZaiTsukisu.Dispose()
            ds = Nothing
        End Try

        Return candidate

    End Function

    ''' <summary>
    ''' 指定された月の期間の起点年月日を返す
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="kikbn"></param>
    ''' <param name="checkMonth"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetTsukiFromDate _
    (ByVal userContext As UserContextData, _
     ByVal kikbn As Integer, _
     ByVal checkMonth As Integer) As Date

        Return GetTsukiFromDateDBLess(userContext, kikbn, checkMonth, -1)
    End Function

    ''' <summary>
    ''' Division 1 searches rows 0-12 by month without checking validity; any other division
    ''' searches rows 13-15. It returns 1900-01-01 when no month matches.
    ''' </summary>
    Public Function GetTsukiFromDateDBLess _
    (ByVal userContext As UserContextData, _
     ByVal kikbn As Integer, _
     ByVal checkMonth As Integer, _
     ByVal shiwakeInputStartMonth As Integer) As Date

        Dim candidate As Date = New Date(1900, 01, 01)
        Dim ds As CZaiTsukisuData

        ds = GetTsukiInfoDBLess(userContext, 1, shiwakeInputStartMonth)
        If kikbn = 1 Then
            Dim i As Integer
            For i = 0 To 12
                ' The first row in index order wins; month 13 finds row 12, which shares row 11's
                ' period.
                If checkMonth = ds.C_ZaiTsukisu(i).Tsuki Then
                    candidate = ds.C_ZaiTsukisu(i).KikanFrom
                    Exit For
                End If
            Next
        Else
            Dim i As Integer
            For i = 13 To 15
                If checkMonth = ds.C_ZaiTsukisu(i).Tsuki Then
                    candidate = ds.C_ZaiTsukisu(i).KikanFrom
                    Exit For
                End If
            Next
        End If
        ds.Dispose()

        Return candidate
    End Function

    ''' <summary>
    ''' 指定された月の期間の終了年月日を返す
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="kikbn"></param>
    ''' <param name="checkMonth"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetTsukiToDate _
    (ByVal userContext As UserContextData, _
     ByVal kikbn As Integer, _
     ByVal checkMonth As Integer) As Date

        Return GetTsukiToDateDBLess(userContext, kikbn, checkMonth, -1)
    End Function

    ''' <summary>
    ''' Mirror of GetTsukiFromDateDBLess that returns the period end. The same row order and the
    ''' same missing validity check apply.
    ''' </summary>
    Public Function GetTsukiToDateDBLess _
    (ByVal userContext As UserContextData, _
     ByVal kikbn As Integer, _
     ByVal checkMonth As Integer, _
     ByVal shiwakeInputStartMonth As Integer) As Date

        Dim candidate As Date = New Date(1900, 01, 01)
        Dim ds As CZaiTsukisuData

        ds = GetTsukiInfoDBLess(userContext, 1, shiwakeInputStartMonth)
        If kikbn = 1 Then
            Dim i As Integer
            For i = 0 To 12
                If checkMonth = ds.C_ZaiTsukisu(i).Tsuki Then
                    candidate = ds.C_ZaiTsukisu(i).KikanTo
                    Exit For
                End If
            Next
        Else
            Dim i As Integer
            For i = 13 To 15
                If checkMonth = ds.C_ZaiTsukisu(i).Tsuki Then
                    candidate = ds.C_ZaiTsukisu(i).KikanTo
                    Exit For
                End If
            Next
        End If
        ds.Dispose()

        Return candidate

    End Function


    ''' <summary>
    ''' 指定された月度を月数に変換
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="kikbn"></param>
    ''' <param name="checkMonth"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ConvertTsukiToTsukisu _
    (ByVal userContext As UserContextData, _
     ByVal kikbn As Integer, _
     ByVal checkMonth As Integer) As Integer

        Return ConvertTsukiToTsukisuDBLess(userContext, kikbn, checkMonth, -1)
    End Function

    ''' <summary>
    ''' Maps a month number to the row's month count, returning 0 when nothing matches. Only
    ''' division 1 checks the validity flag.
    ''' </summary>
    Public Function ConvertTsukiToTsukisuDBLess _
    (ByVal userContext As UserContextData, _
     ByVal kikbn As Integer, _
     ByVal checkMonth As Integer, _
     ByVal shiwakeInputStartMonth As Integer) As Integer

        Dim candidate As Integer = 0
        Dim ds As CZaiTsukisuData

        ds = GetTsukiInfoDBLess(userContext, 1, shiwakeInputStartMonth)

        If kikbn = 1 Then
            For i = 0 To 12
                ' Unlike GetTsukiFromDateDBLess, this skips rows not marked valid, so an unfilled
                ' row never supplies a count.
                If (ds.C_ZaiTsukisu(i).YukoKbn) _
                AndAlso checkMonth = ds.C_ZaiTsukisu(i).Tsuki Then
                    candidate = ds.C_ZaiTsukisu(i).Tsukisu
                    Exit For
                End If
            Next
        Else
            For i = 13 To 15
                ' Any division other than 1 lands here and yields 1-3 for the next-year months.
                If checkMonth = ds.C_ZaiTsukisu(i).Tsuki Then
                    candidate = ds.C_ZaiTsukisu(i).Tsukisu
                    Exit For
                End If
            Next
        End If

        ds.Dispose()

        Return candidate
    End Function


    ''' <summary>
    ''' 指定された月日付を期月数に変換する
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="checkDate"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ConvertNengetsuToTsuki _
    (ByVal userContext As UserContextData, _
     ByVal checkDate As Date) As Integer

        Return ConvertNengetsuToTsukiDBLess(userContext, checkDate, -1)
    End Function

    ''' <summary>
    ''' Searches all sixteen rows in index order. A date in the final period matches row 11 before
    ''' row 12, so month 13 is never returned; a date in rows 13-15 gives that row's calendar month.
    ''' </summary>
    Public Function ConvertNengetsuToTsukiDBLess _
    (ByVal userContext As UserContextData, _
     ByVal checkDate As Date, _
     ByVal shiwakeInputStartMonth As Integer) As Integer

        Dim candidate As Integer = 0
        Dim ds As CZaiTsukisuData

        ds = GetTsukiInfoDBLess(userContext, 1, shiwakeInputStartMonth)

        '月数で検索
        For Each row As CZaiTsukisuData.C_ZaiTsukisuRow In ds.C_ZaiTsukisu
            If (row.KikanFrom <= checkDate) AndAlso (checkDate <= row.KikanTo) Then
                candidate = row.Tsuki
                Exit For
            End If
        Next

        ds.Dispose()

        Return candidate
    End Function


    ''' <summary>
    ''' 指定された月日付を月数に変換する
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="checkDate"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ConvertNengetsuToTsukisu _
    (ByVal userContext As UserContextData, _
     ByVal checkDate As Date) As Integer

        Return ConvertNengetsuToTsukisuDBLess(userContext, checkDate, -1)
    End Function

    ''' <summary>
    ''' Same search returning the count. A date in the next-year rows gives 1-3, the same counts
    ''' rows 0-2 carry, so the caller cannot tell which year matched.
    ''' </summary>
    Public Function ConvertNengetsuToTsukisuDBLess _
    (ByVal userContext As UserContextData, _
     ByVal checkDate As Date, _
     ByVal shiwakeInputStartMonth As Integer) As Integer

        Dim candidate As Integer = 0
        Dim ds As CZaiTsukisuData

        ds = GetTsukiInfoDBLess(userContext, 1, shiwakeInputStartMonth)

        '月数で検索
        For Each row As CZaiTsukisuData.C_ZaiTsukisuRow In ds.C_ZaiTsukisu
            If row.KikanFrom <= checkDate AndAlso _
               checkDate <= row.KikanTo Then
                candidate = row.Tsukisu
                Exit For
            End If
        Next

        ds.Dispose()

        Return candidate
    End Function

    ''' <summary>
    ''' Puts the closing month and day in the fiscal start year, or in the next year when they fall
    ''' before the start. Example: start 2023-04-01 with closing 3/31 gives 2024-03-31; start
    ''' 2023-04-20 with closing 4/15 gives 2024-04-15, and closing 4/20 gives 2023-04-20.
    ''' </summary>
    Public Function GetShimebiDate(ByVal userContext As UserContextData, ByVal fromJigyoNendo As Date, ByVal shimebiMonth As Integer, ByVal shimebiDay As Integer) As Date
        Dim shimebiYear As Integer

        shimebiYear = fromJigyoNendo.Year

        If shimebiMonth < fromJigyoNendo.Month Then
            shimebiYear += 1
        ElseIf shimebiMonth = fromJigyoNendo.Month AndAlso shimebiDay < fromJigyoNendo.Day Then
            shimebiYear += 1
        End If

        ' CDate throws when the month and day do not form a valid date in the chosen year, for
        ' example 2/30.
        GetShimebiDate = CDate(String.Format("{0}/{1}/{2}", shimebiYear, shimebiMonth, shimebiDay))

    End Function

    Public Function GetShimebiDateByUserContext(ByVal userContext As UserContextData) As Date
        ' Uses the customer's own fiscal start and closing month and day.
        Return GetShimebiDate(userContext, userContext.Komonsaki.FromJigyoNendo, userContext.Komonsaki.ShimebiMonth, userContext.Komonsaki.ShimebiDay)
    End Function

#End Region 'Method

End Class
