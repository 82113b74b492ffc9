' Holds helper routines for filling report rows. One routine folds a set of balance rows into a
' single target row, adding or subtracting them according to a sign flag. Three routines turn a
' date into Japanese-era parts and store them in the From, To or Output header columns. Another
' routine builds a cumulative period text, and two routines add up a denominator from
' total-account rows. The header routines write into the row they are given and return that same
' row. The cumulative-period and denominator routines read class-level fields such as
' shisanhyoInputData, tsukisuData, gokeiKamokuZanData and chohyoOrderExData, so those fields must
' be loaded before these routines are called.
#Region "Imports"
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Constant
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Constant
Imports Jalnorex.Ixvorio.Zai.Gt.DataAccess
Imports Jalnorex.Ixvorio.Zai.Gt.Data
#End Region
Partial Public Class ZaiGtHakushiShisanhyoOutputCreateLogic
    Inherits BusinessLogicBase
#Region "Declaration"

#End Region

#Region "Function"
    ''' --------------------------------------------------
    ''' <summary>
    '''     検索された都道府県別貸借対照表一般会計データの金額を加算する
    ''' </summary>
    ''' <param name="targetRow"></param>
    ''' <param name="sourceRow"></param>
    ''' <param name="seifuKbn"></param>
    ''' <returns>targetRow</returns>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' --------------------------------------------------
    Private Function AddKensonKamokuZandakaData( _
        ByVal targetRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, _
        ByVal sourceRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, _
        ByVal seifuKbn As String) _
        As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

        ' Every source amount is multiplied by this factor, so it must be exactly 1 or -1 for the
        ' rows to be added or subtracted unchanged in size.
        Dim wSeifuKbn As Integer

        ' The comparison is case-sensitive and exact, so only "M" subtracts; "m", an empty string
        ' or any other value adds. A Nothing seifuKbn throws here, because Equals is called on it.
        If (seifuKbn.Equals("M")) Then
            wSeifuKbn = -1
        Else
            wSeifuKbn = 1
        End If

        ' Each source row is applied in turn, so the target ends up as its starting value plus the
        ' sum of all sources times the sign. With an empty array, targetRow is returned untouched.
        ' For example, if target KishuZandaka is 1000, the sources hold 100 and 50, and seifuKbn
        ' is "M", the result is 1000 - 150 = 850.
        For ii As Integer = 0 To sourceRow.Length - 1
            ' 月別貸借対照表一般会計データへ加算を行う
            With targetRow
                ' The amount columns form two families. Each family holds four amounts (Karikata,
                ' Kashikata, HasseiGaku, Zandaka) for each of periods 1 to 13, and KishuZandaka
                ' comes before them. A column added to the row type is not carried over unless a
                ' matching line is added here.
                .KishuZandaka += (sourceRow(ii).KishuZandaka * wSeifuKbn)
                .KarikataHasseiGaku1KessanNashi += (sourceRow(ii).KarikataHasseiGaku1KessanNashi * wSeifuKbn)
                .KashikataHasseiGaku1KessanNashi += (sourceRow(ii).KashikataHasseiGaku1KessanNashi * wSeifuKbn)
                .HasseiGaku1KessanNashi += (sourceRow(ii).HasseiGaku1KessanNashi * wSeifuKbn)
                .Zandaka1KessanNashi += (sourceRow(ii).Zandaka1KessanNashi * wSeifuKbn)
                .KarikataHasseiGaku2KessanNashi += (sourceRow(ii).KarikataHasseiGaku2KessanNashi * wSeifuKbn)
                .KashikataHasseiGaku2KessanNashi += (sourceRow(ii).KashikataHasseiGaku2KessanNashi * wSeifuKbn)
                .HasseiGaku2KessanNashi += (sourceRow(ii).HasseiGaku2KessanNashi * wSeifuKbn)
                .Zandaka2KessanNashi += (sourceRow(ii).Zandaka2KessanNashi * wSeifuKbn)
                .KarikataHasseiGaku3KessanNashi += (sourceRow(ii).KarikataHasseiGaku3KessanNashi * wSeifuKbn)
                .KashikataHasseiGaku3KessanNashi += (sourceRow(ii).KashikataHasseiGaku3KessanNashi * wSeifuKbn)
                .HasseiGaku3KessanNashi += (sourceRow(ii).HasseiGaku3KessanNashi * wSeifuKbn)
                .Zandaka3KessanNashi += (sourceRow(ii).Zandaka3KessanNashi * wSeifuKbn)
                .KarikataHasseiGaku4KessanNashi += (sourceRow(ii).KarikataHasseiGaku4KessanNashi * wSeifuKbn)
                .KashikataHasseiGaku4KessanNashi += (sourceRow(ii).KashikataHasseiGaku4KessanNashi * wSeifuKbn)
                .HasseiGaku4KessanNashi += (sourceRow(ii).HasseiGaku4KessanNashi * wSeifuKbn)
                .Zandaka4KessanNashi += (sourceRow(ii).Zandaka4KessanNashi * wSeifuKbn)
                .KarikataHasseiGaku5KessanNashi += (sourceRow(ii).KarikataHasseiGaku5KessanNashi * wSeifuKbn)
                .KashikataHasseiGaku5KessanNashi += (sourceRow(ii).KashikataHasseiGaku5KessanNashi * wSeifuKbn)
                .HasseiGaku5KessanNashi += (sourceRow(ii).HasseiGaku5KessanNashi * wSeifuKbn)
                .Zandaka5KessanNashi += (sourceRow(ii).Zandaka5KessanNashi * wSeifuKbn)
                .KarikataHasseiGaku6KessanNashi += (sourceRow(ii).KarikataHasseiGaku6KessanNashi * wSeifuKbn)
                .KashikataHasseiGaku6KessanNashi += (sourceRow(ii).KashikataHasseiGaku6KessanNashi * wSeifuKbn)
                .HasseiGaku6KessanNashi += (sourceRow(ii).HasseiGaku6KessanNashi * wSeifuKbn)
                .Zandaka6KessanNashi += (sourceRow(ii).Zandaka6KessanNashi * wSeifuKbn)
                .KarikataHasseiGaku7KessanNashi += (sourceRow(ii).KarikataHasseiGaku7KessanNashi * wSeifuKbn)
                .KashikataHasseiGaku7KessanNashi += (sourceRow(ii).KashikataHasseiGaku7KessanNashi * wSeifuKbn)
                .HasseiGaku7KessanNashi += (sourceRow(ii).HasseiGaku7KessanNashi * wSeifuKbn)
                .Zandaka7KessanNashi += (sourceRow(ii).Zandaka7KessanNashi * wSeifuKbn)
                .KarikataHasseiGaku8KessanNashi += (sourceRow(ii).KarikataHasseiGaku8KessanNashi * wSeifuKbn)
                .KashikataHasseiGaku8KessanNashi += (sourceRow(ii).KashikataHasseiGaku8KessanNashi * wSeifuKbn)
                .HasseiGaku8KessanNashi += (sourceRow(ii).HasseiGaku8KessanNashi * wSeifuKbn)
                .Zandaka8KessanNashi += (sourceRow(ii).Zandaka8KessanNashi * wSeifuKbn)
                .KarikataHasseiGaku9KessanNashi += (sourceRow(ii).KarikataHasseiGaku9KessanNashi * wSeifuKbn)
                .KashikataHasseiGaku9KessanNashi += (sourceRow(ii).KashikataHasseiGaku9KessanNashi * wSeifuKbn)
                .HasseiGaku9KessanNashi += (sourceRow(ii).HasseiGaku9KessanNashi * wSeifuKbn)
                .Zandaka9KessanNashi += (sourceRow(ii).Zandaka9KessanNashi * wSeifuKbn)
                .KarikataHasseiGaku10KessanNashi += (sourceRow(ii).KarikataHasseiGaku10KessanNashi * wSeifuKbn)
                .KashikataHasseiGaku10KessanNashi += (sourceRow(ii).KashikataHasseiGaku10KessanNashi * wSeifuKbn)
                .HasseiGaku10KessanNashi += (sourceRow(ii).HasseiGaku10KessanNashi * wSeifuKbn)
                .Zandaka10KessanNashi += (sourceRow(ii).Zandaka10KessanNashi * wSeifuKbn)
                .KarikataHasseiGaku11KessanNashi += (sourceRow(ii).KarikataHasseiGaku11KessanNashi * wSeifuKbn)
                .KashikataHasseiGaku11KessanNashi += (sourceRow(ii).KashikataHasseiGaku11KessanNashi * wSeifuKbn)
                .HasseiGaku11KessanNashi += (sourceRow(ii).HasseiGaku11KessanNashi * wSeifuKbn)
                .Zandaka11KessanNashi += (sourceRow(ii).Zandaka11KessanNashi * wSeifuKbn)
                .KarikataHasseiGaku12KessanNashi += (sourceRow(ii).KarikataHasseiGaku12KessanNashi * wSeifuKbn)
                .KashikataHasseiGaku12KessanNashi += (sourceRow(ii).KashikataHasseiGaku12KessanNashi * wSeifuKbn)
                .HasseiGaku12KessanNashi += (sourceRow(ii).HasseiGaku12KessanNashi * wSeifuKbn)
                .Zandaka12KessanNashi += (sourceRow(ii).Zandaka12KessanNashi * wSeifuKbn)
                .KarikataHasseiGaku13KessanNashi += (sourceRow(ii).KarikataHasseiGaku13KessanNashi * wSeifuKbn)
                .KashikataHasseiGaku13KessanNashi += (sourceRow(ii).KashikataHasseiGaku13KessanNashi * wSeifuKbn)
                .HasseiGaku13KessanNashi += (sourceRow(ii).HasseiGaku13KessanNashi * wSeifuKbn)
                .Zandaka13KessanNashi += (sourceRow(ii).Zandaka13KessanNashi * wSeifuKbn)
                ' This is the second family, whose columns have no KessanNashi suffix. It is
                ' accumulated with the same sign, so both families stay consistent with each other
                ' for every source row.
                .KarikataHasseiGaku1 += (sourceRow(ii).KarikataHasseiGaku1 * wSeifuKbn)
                .KashikataHasseiGaku1 += (sourceRow(ii).KashikataHasseiGaku1 * wSeifuKbn)
                .HasseiGaku1 += (sourceRow(ii).HasseiGaku1 * wSeifuKbn)
                .Zandaka1 += (sourceRow(ii).Zandaka1 * wSeifuKbn)
                .KarikataHasseiGaku2 += (sourceRow(ii).KarikataHasseiGaku2 * wSeifuKbn)
                .KashikataHasseiGaku2 += (sourceRow(ii).KashikataHasseiGaku2 * wSeifuKbn)
                .HasseiGaku2 += (sourceRow(ii).HasseiGaku2 * wSeifuKbn)
                .Zandaka2 += (sourceRow(ii).Zandaka2 * wSeifuKbn)
                .KarikataHasseiGaku3 += (sourceRow(ii).KarikataHasseiGaku3 * wSeifuKbn)
                .KashikataHasseiGaku3 += (sourceRow(ii).KashikataHasseiGaku3 * wSeifuKbn)
                .HasseiGaku3 += (sourceRow(ii).HasseiGaku3 * wSeifuKbn)
                .Zandaka3 += (sourceRow(ii).Zandaka3 * wSeifuKbn)
                .KarikataHasseiGaku4 += (sourceRow(ii).KarikataHasseiGaku4 * wSeifuKbn)
                .KashikataHasseiGaku4 += (sourceRow(ii).KashikataHasseiGaku4 * wSeifuKbn)
                .HasseiGaku4 += (sourceRow(ii).HasseiGaku4 * wSeifuKbn)
                .Zandaka4 += (sourceRow(ii).Zandaka4 * wSeifuKbn)
                .KarikataHasseiGaku5 += (sourceRow(ii).KarikataHasseiGaku5 * wSeifuKbn)
                .KashikataHasseiGaku5 += (sourceRow(ii).KashikataHasseiGaku5 * wSeifuKbn)
                .HasseiGaku5 += (sourceRow(ii).HasseiGaku5 * wSeifuKbn)
                .Zandaka5 += (sourceRow(ii).Zandaka5 * wSeifuKbn)
                .KarikataHasseiGaku6 += (sourceRow(ii).KarikataHasseiGaku6 * wSeifuKbn)
                .KashikataHasseiGaku6 += (sourceRow(ii).KashikataHasseiGaku6 * wSeifuKbn)
                .HasseiGaku6 += (sourceRow(ii).HasseiGaku6 * wSeifuKbn)
                .Zandaka6 += (sourceRow(ii).Zandaka6 * wSeifuKbn)
                .KarikataHasseiGaku7 += (sourceRow(ii).KarikataHasseiGaku7 * wSeifuKbn)
                .KashikataHasseiGaku7 += (sourceRow(ii).KashikataHasseiGaku7 * wSeifuKbn)
                .HasseiGaku7 += (sourceRow(ii).HasseiGaku7 * wSeifuKbn)
                .Zandaka7 += (sourceRow(ii).Zandaka7 * wSeifuKbn)
                .KarikataHasseiGaku8 += (sourceRow(ii).KarikataHasseiGaku8 * wSeifuKbn)
                .KashikataHasseiGaku8 += (sourceRow(ii).KashikataHasseiGaku8 * wSeifuKbn)
                .HasseiGaku8 += (sourceRow(ii).HasseiGaku8 * wSeifuKbn)
                .Zandaka8 += (sourceRow(ii).Zandaka8 * wSeifuKbn)
                .KarikataHasseiGaku9 += (sourceRow(ii).KarikataHasseiGaku9 * wSeifuKbn)
                .KashikataHasseiGaku9 += (sourceRow(ii).KashikataHasseiGaku9 * wSeifuKbn)
                .HasseiGaku9 += (sourceRow(ii).HasseiGaku9 * wSeifuKbn)
                .Zandaka9 += (sourceRow(ii).Zandaka9 * wSeifuKbn)
                .KarikataHasseiGaku10 += (sourceRow(ii).KarikataHasseiGaku10 * wSeifuKbn)
                .KashikataHasseiGaku10 += (sourceRow(ii).KashikataHasseiGaku10 * wSeifuKbn)
                .HasseiGaku10 += (sourceRow(ii).HasseiGaku10 * wSeifuKbn)
                .Zandaka10 += (sourceRow(ii).Zandaka10 * wSeifuKbn)
                .KarikataHasseiGaku11 += (sourceRow(ii).KarikataHasseiGaku11 * wSeifuKbn)
                .KashikataHasseiGaku11 += (sourceRow(ii).KashikataHasseiGaku11 * wSeifuKbn)
                .HasseiGaku11 += (sourceRow(ii).HasseiGaku11 * wSeifuKbn)
                .Zandaka11 += (sourceRow(ii).Zandaka11 * wSeifuKbn)
                .KarikataHasseiGaku12 += (sourceRow(ii).KarikataHasseiGaku12 * wSeifuKbn)
                .KashikataHasseiGaku12 += (sourceRow(ii).KashikataHasseiGaku12 * wSeifuKbn)
                .HasseiGaku12 += (sourceRow(ii).HasseiGaku12 * wSeifuKbn)
                .Zandaka12 += (sourceRow(ii).Zandaka12 * wSeifuKbn)
                .KarikataHasseiGaku13 += (sourceRow(ii).KarikataHasseiGaku13 * wSeifuKbn)
                .KashikataHasseiGaku13 += (sourceRow(ii).KashikataHasseiGaku13 * wSeifuKbn)
                .HasseiGaku13 += (sourceRow(ii).HasseiGaku13 * wSeifuKbn)
                .Zandaka13 += (sourceRow(ii).Zandaka13 * wSeifuKbn)

            End With

        Next

        ' The same row object passed in is returned after being modified in place, so the caller's
        ' reference already holds the totals.
        Return targetRow

    End Function
    ''' --------------------------------------------------
    ''' <summary>
    '''     事業年度(元号、年、月)ヘッダー設定
    ''' </summary>
    ''' <param name="shisanhyoHakushiHeaderRow"></param>
    ''' <param name="kikanFrom"></param>
    ''' <returns>shisanhyoHakushiHeaderRow</returns>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' --------------------------------------------------
    Private Function SetJigyoNendoGengoFrom(ByVal shisanhyoHakushiHeaderRow As CZaiShisanhyoHakushiHeaderData.C_ZaiShisanhyoHakushiHeaderRow, ByVal kikanFrom As Date) _
                                            As CZaiShisanhyoHakushiHeaderData.C_ZaiShisanhyoHakushiHeaderRow
        ' DateUtil.ToJapaneseEra splits kikanFrom into era, year, month and day. Each part is
        ' copied as is into the From header columns.
        Dim dtUtil As New DateUtil
        Dim jpEra As JapaneseEra
        jpEra = dtUtil.ToJapaneseEra(kikanFrom)
        ' The numeric era year is stored directly here. SetRuisekiKikan, by contrast, passes the
        ' year through ChangeGannen before printing it.
        shisanhyoHakushiHeaderRow.FromJigyoNendoGengo = jpEra.Era    '開始元号
        shisanhyoHakushiHeaderRow.FromJigyoNendoNen = jpEra.Year     '開始年
        shisanhyoHakushiHeaderRow.FromJigyoNendoTsuki = jpEra.Month  '開始月
        shisanhyoHakushiHeaderRow.FromJigyoNendoHi = jpEra.Day       '開始日

        ' The caller's header row is modified in place and returned, so it can be passed on to the
        ' next setter.
        Return shisanhyoHakushiHeaderRow
    End Function

    ''' --------------------------------------------------
    ''' <summary>
    '''     事業年度(元号、年、月)ヘッダー設定
    ''' </summary>
    ''' <param name="shisanhyoHakushiHeaderRow"></param>
    ''' <param name="kikanTo"></param>
    ''' <returns>shisanhyoHakushiHeaderRow</returns>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' --------------------------------------------------
    Private Function SetJigyoNendoGengoTo(ByVal shisanhyoHakushiHeaderRow As CZaiShisanhyoHakushiHeaderData.C_ZaiShisanhyoHakushiHeaderRow, ByVal kikanTo As Date) _
                                            As CZaiShisanhyoHakushiHeaderData.C_ZaiShisanhyoHakushiHeaderRow
        ' This mirrors SetJigyoNendoGengoFrom, but the era parts of kikanTo go into the To header
        ' columns.
        Dim dtUtil As New DateUtil
        Dim jpEra As JapaneseEra
        jpEra = dtUtil.ToJapaneseEra(kikanTo)
        shisanhyoHakushiHeaderRow.ToJigyoNendoGengo = jpEra.Era    '終了元号
        shisanhyoHakushiHeaderRow.ToJigyoNendoNen = jpEra.Year     '終了年
        shisanhyoHakushiHeaderRow.ToJigyoNendoTsuki = jpEra.Month  '終了月
        shisanhyoHakushiHeaderRow.ToJigyoNendoHi = jpEra.Day       '終了日

        Return shisanhyoHakushiHeaderRow
    End Function
    ''' --------------------------------------------------
    ''' <summary>
    '''      出力年月(元号、年、月)ヘッダー設定
    ''' </summary>
    ''' <param name="shisanhyoHakushiHeaderRow"></param>
    ''' <param name="kikan"></param>
    ''' <returns>shisanhyoHakushiHeaderRow</returns>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' --------------------------------------------------
    Private Function SetJigyoNendoGengoOut(ByVal shisanhyoHakushiHeaderRow As CZaiShisanhyoHakushiHeaderData.C_ZaiShisanhyoHakushiHeaderRow, _
                                             ByVal kikan As Date) As CZaiShisanhyoHakushiHeaderData.C_ZaiShisanhyoHakushiHeaderRow

        ' This works the same way as the From and To setters, but the target is the Output header
        ' columns.
        Dim dtUtil As New DateUtil
        Dim jpEra As JapaneseEra
        jpEra = dtUtil.ToJapaneseEra(kikan) '元号取得
        shisanhyoHakushiHeaderRow.OutputGengo = jpEra.Era       '出力年元号
        shisanhyoHakushiHeaderRow.OutputNen = jpEra.Year        '出力年
        shisanhyoHakushiHeaderRow.OutputTsuki = jpEra.Month     '出力月
        shisanhyoHakushiHeaderRow.OutputHi = jpEra.Day     '出力日

        Return shisanhyoHakushiHeaderRow
    End Function

    ''' --------------------------------------------------
    ''' <summary>
    '''     累積年月(元号、年、月)ヘッダー設定
    ''' </summary>
    ''' <param name="shisanhyoHakushiHeaderRow"></param>
    ''' <returns>shisanhyoHakushiHeaderRow</returns>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' --------------------------------------------------
    Private Function SetRuisekiKikan(ByVal shisanhyoHakushiHeaderRow As CZaiShisanhyoHakushiHeaderData.C_ZaiShisanhyoHakushiHeaderRow) _
                                        As CZaiShisanhyoHakushiHeaderData.C_ZaiShisanhyoHakushiHeaderRow
        ' The cumulative text is built only when OutputRuiseki is 1. Any other value leaves
        ' RuisekiKbn2 as it was.
        If shisanhyoInputData.OutputRuiseki = 1 Then

            Dim gengo As String
            Dim dtUtil As New DateUtil

            Dim jSdate As Date
            Dim jEdate As Date
            Dim jpEra As JapaneseEra

            Dim strS As String
            Dim strE As String
            Dim rows() As CZaiTsukisuData.C_ZaiTsukisuRow

            ' The filter text is built by inserting KiKbn and TsukisuFrom unquoted, so both must
            ' format as plain numeric literals for DataTable.Select to parse them. Only rows with
            ' YukoKbn = 1 can match.
            rows = tsukisuData.C_ZaiTsukisu.Select(String.Format("KiKbn = {0} AND YukoKbn = 1 AND Tsukisu = {1}", _
                                                         shisanhyoInputData.KiKbn, _
                                                         shisanhyoInputData.TsukisuFrom))
            ' At least one row must match, because rows(0) is read without a check. If several
            ' rows match, the first one returned by Select supplies the start date.
            jSdate = rows(0).KikanFrom


            ' The same filter is used with TsukisuTo, and the result replaces rows.
            rows = tsukisuData.C_ZaiTsukisu.Select(String.Format("KiKbn = {0} AND YukoKbn = 1 AND Tsukisu = {1}", _
                                                  shisanhyoInputData.KiKbn, _
                                                  shisanhyoInputData.TsukisuTo))
            ' The start comes from KikanFrom of the first period and the end from KikanTo of the
            ' last period, so the text spans the whole range from TsukisuFrom to TsukisuTo.
            jEdate = rows(0).KikanTo

            jpEra = dtUtil.ToJapaneseEra(jSdate)
            ' The year is turned into text by ChangeGannen, and that string is printed in place of
            ' the numeric year.
            gengo = ChangeGannen(jpEra.Year)

            ' Month and day are right-aligned in a two-character field. For example, month 4 and
            ' day 1 appear as " 4月 1日". The start part ends with the range mark ～, and the end
            ' part has none.
            strS = String.Format("{0} {1}年{2,2}月{3,2}日～", jpEra.Era, gengo, jpEra.Month, jpEra.Day)

            jpEra = dtUtil.ToJapaneseEra(jEdate)
            gengo = ChangeGannen(jpEra.Year)

            strE = String.Format("{0} {1}年{2,2}月{3,2}日", jpEra.Era, gengo, jpEra.Month, jpEra.Day)

            ' Start and end are joined directly, because the range mark is already part of strS.
            shisanhyoHakushiHeaderRow.RuisekiKbn2 = strS & strE
        End If
        ' The row is returned whether or not it was changed.
        Return shisanhyoHakushiHeaderRow
    End Function

    ''' <summary>
    ''' 試算表の構成比分母データを取得(資産)
    ''' </summary>
    ''' <param name="tsukisu"></param>
    ''' <returns>構成比分母</returns>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    Private Function GetKoseihiDenominatorSisan(ByVal tsukisu As Integer) As Decimal
        Dim kingaku As Decimal
        Dim result As Decimal
        ' This call overwrites the shared field gokeiKamokuZanDataRowS, so any later reader of
        ' that field sees the rows selected here for the gokeiKamokuDataShisan set.
        gokeiKamokuZanDataRowS = GetGokeiKamokuZanDataRow(gokeiKamokuDataShisan, gokeiKamokuZanData)
        If (gokeiKamokuZanDataRowS.Length <> 0) Then
            For ii As Integer = 0 To gokeiKamokuZanDataRowS.Length - 1
                ' Each total row gives its Zandaka amount for the requested tsukisu, with
                ' TsukisuTo also passed as the end of the input range.
                kingaku = GetKingakuFromGokei(tsukisu, shisanhyoInputData.TsukisuTo, "Zandaka", _
                                              gokeiKamokuZanDataRowS(ii))
                ' The amount is adjusted by GetSeifuKingaku, using chohyoOrderExData and the row's
                ' GokeiNaibuID, before it is summed.
                kingaku = GetSeifuKingaku(chohyoOrderExData, gokeiKamokuZanDataRowS(ii).GokeiNaibuID, kingaku)
                ' The denominator is the plain sum of the adjusted amounts. If no total rows are
                ' found, result keeps its Decimal default of 0, so a caller dividing by it must
                ' handle 0.
                result += kingaku
            Next
        End If
        Return result
    End Function

    ''' <summary>
    ''' 試算表の構成比分母データを取得(純売上)
    ''' </summary>
    ''' <param name="tsukisu"></param>
    ''' <returns>構成比分母</returns>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' </history>
    Private Function GetKoseihiDenominatorJunUriage(ByVal tsukisu As Integer) As Decimal
        Dim kingaku As Decimal
        Dim result As Decimal
        ' This uses the same steps as GetKoseihiDenominatorSisan, but it takes rows from
        ' gokeiKamokuDataJunUriage and overwrites the shared field gokeiKamokuZanDataRowJ instead.
        gokeiKamokuZanDataRowJ = GetGokeiKamokuZanDataRow(gokeiKamokuDataJunUriage, gokeiKamokuZanData)
        If (gokeiKamokuZanDataRowJ.Length <> 0) Then
            For ii As Integer = 0 To gokeiKamokuZanDataRowJ.Length - 1
                ' As in the other denominator, the Zandaka amount for tsukisu is read from each
                ' row, with TsukisuTo passed as the end of the range.
                kingaku = GetKingakuFromGokei(tsukisu, shisanhyoInputData.TsukisuTo, "Zandaka", _
                                               gokeiKamokuZanDataRowJ(ii))
                kingaku = GetSeifuKingaku(chohyoOrderExData, gokeiKamokuZanDataRowJ(ii).GokeiNaibuID, kingaku)
                result += kingaku
            Next
        End If
        ' The sum of the adjusted amounts is returned, or 0 when no total rows were found.
        Return result
    End Function
#End Region

End Class
