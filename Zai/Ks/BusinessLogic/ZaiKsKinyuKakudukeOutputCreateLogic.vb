' Builds one row of financial-rating indicators from monthly account balances, plus a formatted
' creation date for the requested month. CreateReportData turns the requested month number and
' settlement flag into balance column names and a month span. It stores them in instance fields
' and then calls MakeKakudukeData, which reads every figure through GetGokeiKamokuZandakaKingaku,
' GetKamokuZandakaKingaku and GetNenKanzanKingaku. Those helpers read the fields, so
' CreateReportData must set them before MakeKakudukeData runs, and the instance carries per-call
' state between them. Balances are loaded by period code: 1 for the current period, 2 for the
' previous one and, only for months 1 to 5, 3 for the one before that.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Ks.Data


''' --------------------------------------------------
''' <summary>
''' 金融格付けデータ作成ロジック
''' </summary>
''' <remarks>
''' 月次残高から金融格付け用の各指標を算出する
''' </remarks>
''' --------------------------------------------------
Public Class ZaiKsKinyuKakudukeOutputCreateLogic
    Inherits BusinessLogicBase

    '出力対象月の残高フィールド名
    Private ZandakaTargetFieldFrom As String
    ''' <summary>
    ''' Column names such as "Zandaka9" or "Zandaka9KessanNashi". The From name is the month before
    ''' the six-month window starts, or empty when the window starts at month 1, in which case the
    ''' To balance alone is the window amount.
    ''' </summary>
    Private ZandakaTargetFieldTo As String
    '前期対象月の残高フィールド名
    Private ZandakaTargetFieldFromZenki As String
    ''' <summary>
    ''' Read only when isZenzenKi is True, to take the part of the window that falls in the earlier
    ''' period; for month 3 they are "Zandaka9" and "Zandaka13" plus any suffix.
    ''' </summary>
    Private ZandakaTargetFieldToZenki As String

    'データ算出のため前々期・前期・当期すべて保持
    Private isZenzenKi As Boolean = False

    '月数期間
    Private outputTsukisuKikan As Integer

    ''' <summary>
    ''' outputTsukisu is the month number within the fiscal period, and 13 is counted as a 12-month
    ''' span. A kessanKbn of "0" reads the plain balance columns, and any other value reads the
    ''' columns suffixed "KessanNashi". OutputDataFlg is always set True.
    ''' </summary>
    Public Function CreateReportData( _
       ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, _
       ByVal outputTsukisu As Integer, ByVal kessanKbn As String) As ZaiKsKinyuKakudukeResultData
        Dim gennen As String
        Dim yy As String
        Dim mm As String
        Dim dd As String

        'データソース取得
        Dim rtnData As New ZaiKsKinyuKakudukeResultData
        rtnData.OutputDataFlg = True

        '出力スタイル代入
        Dim outputStyleDac As New ZaiOutputStyleDac()
        rtnData.OutputStyleDs = outputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)


        '要素識別の取得
        Dim yosoDac As New ZaiYosoShikibetsuDac()
        Dim yosoData As ZaiYosoShikibetsuData = yosoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)

        '事業年度管理取得
        Dim outputCommon As New ZaiFw2OutputCommonLogic()
        ' Only its OutputTsukisuData is used, and only at the end, to find the end date of the
        ' requested month.
        Dim outputJigyoData As ZaiFw2OutputJigyoNendoInfoData = outputCommon.GetOutputJigyoNendo(userContext, 1)


        '残高データ取得
        Dim zandakaLogic As New ZaiFw2ZandakaLogic()
        Dim zaiKamokuZandakaData As CZaiKamokuZandakaData '科目別月次残高(当期)
        ' Account-level balances are read for the current period only; previous-period figures
        ' come solely from the total-account data.
        zaiKamokuZandakaData = zandakaLogic.GetKamokuZandakaInfo(userContext, 1)
        '合計科目別月次残高(当期)
        Dim zaiGokeiKamokuZandakaDataToki As CZaiGokeiKamokuZandakaData
        zaiGokeiKamokuZandakaDataToki = zandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 1)
        '合計科目別月次残高(前期)
        Dim zaiGokeiKamokuZandakaDataZenki As CZaiGokeiKamokuZandakaData
        zaiGokeiKamokuZandakaDataZenki = zandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 2)
        '合計科目別月次残高(前々期)
        Dim zaiGokeiKamokuZandakaDataZenzenki As CZaiGokeiKamokuZandakaData

        Dim kessanKbnStr = ""
        ' The suffix selects a parallel set of balance columns. It is appended to every column
        ' name built below, but not to the fixed "Zandaka13" used for previous-period sales.
        If kessanKbn = "0" Then
            '本決算
            kessanKbnStr = ""
        Else
            '本決算以外
            kessanKbnStr = "KessanNashi"
        End If

        '範囲外月数も含めた出力対象月数の算出
        Dim ToTsukisu As Integer
        Dim FromTsukisu As Integer
        Dim ZenkiFromTsukisu As Integer

        ' The window is six months ending at the requested month. For month 9, From is 4, so the
        ' period amount is Zandaka9 minus Zandaka3. For month 13, From is 7, giving Zandaka13
        ' minus Zandaka6. For month 6, From is 1 and the To balance is used alone.
        If outputTsukisu > 5 Then
            '上期以外を対象とした場合
            If outputTsukisu = 13 Then
                FromTsukisu = 7
            Else
                FromTsukisu = outputTsukisu - 5
            End If
            ZenkiFromTsukisu = FromTsukisu
            ToTsukisu = outputTsukisu
            isZenzenKi = False

        Else
            '上期を対象とした場合 前々期のデータも集計する
            FromTsukisu = 1
            ' For months 1 to 5 the window reaches back into the previous period. For month 3,
            ' ZenkiFrom is 12 - 2 = 10, so the earlier part is Zandaka13 minus Zandaka9 of one
            ' period and the later part is Zandaka3 of the next.
            ZenkiFromTsukisu = 12 - (5 - outputTsukisu)
            ToTsukisu = 13
            '前々期の残高も取得する
            isZenzenKi = True
            ' Only this branch loads the period before last. Otherwise that variable stays Nothing
            ' and is passed on unread, since MakeKakudukeData uses it only when isZenzenKi is
            ' True.
            zaiGokeiKamokuZandakaDataZenzenki = zandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 3)
        End If
        '各残高参照先項目名セット
        If FromTsukisu = 1 Then
            ZandakaTargetFieldFrom = ""
        Else
            ZandakaTargetFieldFrom = "Zandaka" & CStr(FromTsukisu - 1) & kessanKbnStr
        End If
        ZandakaTargetFieldTo = "Zandaka" & CStr(outputTsukisu) & kessanKbnStr

        If ZenkiFromTsukisu = 1 Then
            ZandakaTargetFieldFromZenki = ""
        Else
            ZandakaTargetFieldFromZenki = "Zandaka" & CStr(ZenkiFromTsukisu - 1) & kessanKbnStr
        End If
        ' In the month 6 to 13 branch ToTsukisu equals outputTsukisu, so these Zenki names are set
        ' but never read, because isZenzenKi is False.
        ZandakaTargetFieldToZenki = "Zandaka" & CStr(ToTsukisu) & kessanKbnStr

        ' This span is the divisor for the monthly and annualized figures. A span of 0 would make
        ' those Decimal divisions raise DivideByZeroException.
        If outputTsukisu = 13 Then
            outputTsukisuKikan = 12
        Else
            outputTsukisuKikan = outputTsukisu
        End If

        '金融格付けのデータを作成
        Dim kinyuData As New CZaiKsKinyuKakudukeData
        ' A new empty data set goes in and comes back with one row appended.
        kinyuData = MakeKakudukeData(userContext, kinyuData, _
                                        yosoData, zaiKamokuZandakaData, zaiGokeiKamokuZandakaDataToki, zaiGokeiKamokuZandakaDataZenki, zaiGokeiKamokuZandakaDataZenzenki)
        '戻り値セット
        rtnData.kinyuKakudukeData = kinyuData

        '作成日付の算出
        Dim kikanTo() As CZaiOutputTsukisuData.C_ZaiOutputTsukisuRow

        ' The lookup is for the current period (KiKbn 1) and the requested month, and only the
        ' first matching row is used.
        kikanTo = outputJigyoData.OutputTsukisuData.C_ZaiOutputTsukisu.Select(String.Format("KiKbn={0} AND Tsukisu={1}", 1, outputTsukisu))
        ' If no row matches, the era and date parts stay Nothing, and the string below is built
        ' from empty values with blank padded fields.
        If kikanTo IsNot Nothing AndAlso kikanTo.Length > 0 Then
            Dim du As New DateUtil()
            Dim jd As Jalnorex.Ixvorio.Framework.Library.JapaneseEra = du.ToJapaneseEra(kikanTo(0).KikanTo)
            gennen = jd.Era
            yy = jd.Year.ToString()
            mm = jd.Month.ToString()
            dd = jd.Day.ToString()

        End If

        ' Year, month and day are right-aligned in two characters, so month 3 prints as " 3". Era
        ' year 1 is printed as 元 instead of a number.
        rtnData.CreateDateStr = String.Format("{0} {1}年{2,2}月{3,2}日", gennen, If(yy = "1", "元", String.Format("{0,2}", yy)), mm, dd)
        Return rtnData
    End Function

    ''' --------------------------------------------------
    ''' <summary>
    ''' 金融格付けデータをセットする
    ''' </summary>
    ''' <param name="kakudukeData">金融格付けデータ本体</param>
    ''' <param name="yosoData">要素識別データ</param>
    ''' <param name="zandakaDataToki">科目別月次残高(当期)</param>
    ''' <param name="gokeiZandakaDataToki">合計科目別月次残高(当期)</param>
    ''' <param name="gokeiZandakaDataZenki">合計科目別月次残高(前期)</param>
    ''' <param name="gokeiZandakaDataZenzenki">合計科目別月次残高(前々期)</param>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------
    Private Function MakeKakudukeData(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, _
                                ByVal kakudukeData As CZaiKsKinyuKakudukeData, _
                                ByVal yosoData As ZaiYosoShikibetsuData, _
                                ByVal zandakaDataToki As CZaiKamokuZandakaData, _
                                ByVal gokeiZandakaDataToki As CZaiGokeiKamokuZandakaData, _
                                ByVal gokeiZandakaDataZenki As CZaiGokeiKamokuZandakaData, _
                                ByVal gokeiZandakaDataZenzenki As CZaiGokeiKamokuZandakaData _
                                ) As CZaiKsKinyuKakudukeData

        ' Every amount is first gathered in raw balance units, and the derived sums such as
        ' SoShihon, KinyuYoryoku and ShikinChotatsuYoryoku are formed from those. Only then are
        ' all fields scaled, so no sum is built from already-rounded parts. JikoShihon and Kariire
        ' must be filled before the lines that add or subtract them.
        Dim kakudukeRow As CZaiKsKinyuKakudukeData.C_ZaiKsKinyuKakudukeRow = kakudukeData.C_ZaiKsKinyuKakuduke.NewC_ZaiKsKinyuKakudukeRow()

        '自己資本に、純資産を入力する
        kakudukeRow.JikoShihon = GetGokeiKamokuZandakaKingaku(userContext, yosoData, gokeiZandakaDataToki, "JunShisan", False, "", ZandakaTargetFieldTo)
        '総資本に、純資産 + 負債を入力する
        kakudukeRow.SoShihon = kakudukeRow.JikoShihon + GetGokeiKamokuZandakaKingaku(userContext, yosoData, gokeiZandakaDataToki, "Fusai", False, "", ZandakaTargetFieldTo)
        '現預金に、現金預金を入力する
        kakudukeRow.GenkinYokin = GetGokeiKamokuZandakaKingaku(userContext, yosoData, gokeiZandakaDataToki, "GenkinYokin", False, "", ZandakaTargetFieldTo)

        '月商に、（純売上 + 兼業売上高）/ 出力対象月数を入力する
        Dim tsukishou As Decimal = GetGokeiKamokuZandakaKingaku(userContext, yosoData, gokeiZandakaDataToki, "JunUriage", False, "", ZandakaTargetFieldTo) + GetGokeiKamokuZandakaKingaku(userContext, yosoData, gokeiZandakaDataToki, "KengyoUriagedaka", False, "", ZandakaTargetFieldTo)
        ' tsukishou is the cumulative sales up to the requested month. For month 9 with 90,000,000
        ' in sales, Gessho is 10,000,000, which is later scaled to 10,000. NenSho becomes
        ' 90,000,000 × 12 / 9 = 120,000,000, which is scaled to 120.
        kakudukeRow.Gessho = Math.RoundDown(tsukishou / CDec(outputTsukisuKikan), 0)


        '営業利益に、営業損益を年換算して入力する
        kakudukeRow.EigyoRieki = GetNenKanzanKingaku(GetGokeiKamokuZandakaKingaku(userContext, yosoData, gokeiZandakaDataToki, "EigyoSonneki", False, "", ZandakaTargetFieldTo))

        '受取利息に、受取利息を年換算して入力する
        kakudukeRow.UketoriRisoku = GetNenKanzanKingaku(GetKamokuZandakaKingaku(userContext, yosoData, zandakaDataToki, "RangeUketoriRisokuHojinKojin"))

        '支払利息に、支払利息を年換算して入力する
        kakudukeRow.ShiharaiRisoku = GetNenKanzanKingaku(GetKamokuZandakaKingaku(userContext, yosoData, zandakaDataToki, "RangeShiharaiRisoku"))

        '金融余力に、（純資産 + 固定負債）− 固定資産を入力する
        kakudukeRow.KinyuYoryoku = kakudukeRow.JikoShihon + GetGokeiKamokuZandakaKingaku(userContext, yosoData, gokeiZandakaDataToki, "KoteiFusai", False, "", ZandakaTargetFieldTo) - GetGokeiKamokuZandakaKingaku(userContext, yosoData, gokeiZandakaDataToki, "KoteiShisan", False, "", ZandakaTargetFieldTo)

        '借入額に、短期借入金・社債 ＋ 長期借入金・社債を入力する
        kakudukeRow.Kariire = GetKamokuZandakaKingaku(userContext, yosoData, zandakaDataToki, "RangeTankiKariirekinShasai") + _
         GetKamokuZandakaKingaku(userContext, yosoData, zandakaDataToki, "RangeChokiKariirekinShasai")

        '資金調達余力に、定期性預金 ＋ 上場有価証券 ＋ 有形固定資産 − 借入額を入力する
        kakudukeRow.ShikinChotatsuYoryoku = GetGokeiKamokuZandakaKingaku(userContext, yosoData, gokeiZandakaDataToki, "TeikiseiYokin", False, "", ZandakaTargetFieldTo) + _
          GetKamokuZandakaKingaku(userContext, yosoData, zandakaDataToki, "RangeJojoYukaShoken") + _
          GetGokeiKamokuZandakaKingaku(userContext, yosoData, gokeiZandakaDataToki, "YukeiKoteiShisan", False, "", ZandakaTargetFieldTo) - _
          kakudukeRow.Kariire

        '年商に、（純売上 + 兼業売上高）を年換算して入力する
        kakudukeRow.NenSho = GetNenKanzanKingaku(tsukishou)

        '期間収益（一昨半期）に、前期の同期間の経常損益を入力する
        kakudukeRow.KikanShuekiIssakuHanki = GetGokeiKamokuZandakaKingaku(userContext, yosoData, gokeiZandakaDataZenki, "KeijoSoneki", True, ZandakaTargetFieldFrom, ZandakaTargetFieldTo)
        ' For months 6 to 13 the earlier half is the same window one period back, e.g. previous
        ' Zandaka9 minus Zandaka3 for month 9. For months 1 to 5 it also adds the tail of the
        ' period before last; for month 3 that is previous Zandaka3 plus Zandaka13 minus Zandaka9
        ' of the period before.
        If isZenzenKi Then
            kakudukeRow.KikanShuekiIssakuHanki = kakudukeRow.KikanShuekiIssakuHanki + GetGokeiKamokuZandakaKingaku(userContext, yosoData, gokeiZandakaDataZenzenki, _
                                        "KeijoSoneki", True, ZandakaTargetFieldFromZenki, ZandakaTargetFieldToZenki)
        End If

        '期間収益（直近半期）に、当期の経常損益を入力する
        kakudukeRow.KikanShuekiChokkinHanki = GetGokeiKamokuZandakaKingaku(userContext, yosoData, gokeiZandakaDataToki, "KeijoSoneki", True, ZandakaTargetFieldFrom, ZandakaTargetFieldTo)
        ' Same split shifted one period later: for month 3, current Zandaka3 plus previous
        ' Zandaka13 minus Zandaka9.
        If isZenzenKi Then
            kakudukeRow.KikanShuekiChokkinHanki = kakudukeRow.KikanShuekiChokkinHanki + GetGokeiKamokuZandakaKingaku(userContext, yosoData, gokeiZandakaDataZenki, _
                                        "KeijoSoneki", True, ZandakaTargetFieldFromZenki, ZandakaTargetFieldToZenki)
        End If

        '期間利益額に、経常損益を年換算して入力する
        kakudukeRow.KikanRiekigaku = GetNenKanzanKingaku(GetGokeiKamokuZandakaKingaku(userContext, yosoData, gokeiZandakaDataToki, "KeijoSoneki", False, "", ZandakaTargetFieldTo))
        '経常利益にも同金額をセット
        kakudukeRow.KeijoRieki = kakudukeRow.KikanRiekigaku

        '売上高に、（純売上 + 兼業売上高）を年換算して入力する
        kakudukeRow.Uriagedaka = GetNenKanzanKingaku(tsukishou)

        '当期売上高に、売上高を入力する
        kakudukeRow.TokiUriagedaka = kakudukeRow.Uriagedaka
        '前期売上高に、前期の（純売上 + 兼業売上高）を入力する
        kakudukeRow.ZenkiUriagedaka = GetGokeiKamokuZandakaKingaku(userContext, yosoData, gokeiZandakaDataZenki, "JunUriage", False, "", "Zandaka13") + _
         GetGokeiKamokuZandakaKingaku(userContext, yosoData, gokeiZandakaDataZenki, "KengyoUriagedaka", False, "", "Zandaka13")

        '減価償却に、キャッシュフローの減価償却費を入力する
        kakudukeRow.Genkashokyaku = GetKamokuZandakaKingaku(userContext, yosoData, zandakaDataToki, "RangeCFGenkaShokyakuhi")


        '単位の変換を行う
        kakudukeRow.JikoShihon = Math.RoundDown(kakudukeRow.JikoShihon / 1000, 0)                   '自己資本
        kakudukeRow.SoShihon = Math.RoundDown(kakudukeRow.SoShihon / 1000, 0)                       '総資本
        kakudukeRow.GenkinYokin = Math.RoundDown(kakudukeRow.GenkinYokin / 1000, 0)                 '現預金
        kakudukeRow.Gessho = Math.RoundDown(kakudukeRow.Gessho / 1000, 0)                           '月商
        kakudukeRow.EigyoRieki = Math.RoundDown(kakudukeRow.EigyoRieki / 1000, 0)                   '営業利益
        kakudukeRow.UketoriRisoku = Math.RoundDown(kakudukeRow.UketoriRisoku / 1000, 0)             '受取利息
        kakudukeRow.ShiharaiRisoku = Math.RoundDown(kakudukeRow.ShiharaiRisoku / 1000, 0)           '支払利息
        ' The margin, annual sales and period-profit figures are scaled to millions and the rest
        ' to thousands.
        kakudukeRow.KinyuYoryoku = Math.RoundDown(kakudukeRow.KinyuYoryoku / 1000000, 0)            '金融余力(百万)
        kakudukeRow.ShikinChotatsuYoryoku = Math.RoundDown(kakudukeRow.ShikinChotatsuYoryoku / 1000000, 0)  '資金調達余力(百万)
        kakudukeRow.NenSho = Math.RoundDown(kakudukeRow.NenSho / 1000000, 0)                        '年商(百万)
        kakudukeRow.KikanShuekiIssakuHanki = Math.RoundDown(kakudukeRow.KikanShuekiIssakuHanki / 1000000, 0)                '期間収益(百万)
        kakudukeRow.KikanShuekiChokkinHanki = Math.RoundDown(kakudukeRow.KikanShuekiChokkinHanki / 1000000, 0)              '期間収益(百万)
        kakudukeRow.KikanRiekigaku = Math.RoundDown(kakudukeRow.KikanRiekigaku / 1000000, 0)            '期間利益額(百万)
        ' KeijoRieki starts from the same annualized amount as KikanRiekigaku but is divided by
        ' 1,000 rather than 1,000,000, so after this step the two no longer match.
        kakudukeRow.KeijoRieki = Math.RoundDown(kakudukeRow.KeijoRieki / 1000, 0)                      '経常利益
        kakudukeRow.Uriagedaka = Math.RoundDown(kakudukeRow.Uriagedaka / 1000, 0)                '売上高
        kakudukeRow.TokiUriagedaka = Math.RoundDown(kakudukeRow.TokiUriagedaka / 1000, 0)            '当期売上高
        kakudukeRow.ZenkiUriagedaka = Math.RoundDown(kakudukeRow.ZenkiUriagedaka / 1000, 0)            '前期売上高
        kakudukeRow.Kariire = Math.RoundDown(kakudukeRow.Kariire / 1000, 0)                         '借入額
        kakudukeRow.Genkashokyaku = Math.RoundDown(kakudukeRow.Genkashokyaku / 1000, 0)             '減価償却

        ' The row from NewC_ZaiKsKinyuKakudukeRow belongs to no table until it is added here. Each
        ' call appends one row to the data set that was passed in.
        kakudukeData.C_ZaiKsKinyuKakuduke.AddC_ZaiKsKinyuKakudukeRow(kakudukeRow)

        Return kakudukeData
    End Function

    ''' --------------------------------------------------
    ''' <summary>
    ''' 合計科目別残高から要素ごとの残高を集計する。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="yosoData">要素識別データ</param>
    ''' <param name="targetZandakaData">対象になる残高データ</param>
    ''' <param name="yosoShikibetsuID">要素識別ID</param>
    ''' <param name="iskikanShukei">期間集計かどうか</param>
    ''' <param name="tagetetFrom">期間開始前月の残高フィールド名</param>
    ''' <param name="tagetetTo">対象月の残高フィールド名</param>
    ''' <returns>集計金額</returns>
    ''' --------------------------------------------------
    Private Function GetGokeiKamokuZandakaKingaku(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, _
            ByVal yosoData As ZaiYosoShikibetsuData, ByVal targetZandakaData As CZaiGokeiKamokuZandakaData, _
            ByVal yosoShikibetsuID As String, _
            ByVal iskikanShukei As Boolean, _
            ByVal tagetetFrom As String, ByVal tagetetTo As String _
            ) As Decimal

        ' A Decimal set to Nothing is 0, so an ID with no mapping rows or no matching balances
        ' yields 0.
        Dim result As Decimal = Nothing
        Dim yosoRows() As ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow
        Dim yosoTotalRows() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
        Dim yosoRow As ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow
        Dim zandakaRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

        yosoRows = yosoData.M_ZaiYosoShikibetsu.[Select](String.Format("YosoShikibetsuID='{0}'", yosoShikibetsuID), "")

        For Each yosoRow In yosoRows

            ' LIKE with a trailing % takes every balance row whose YosoKbn begins with the mapped
            ' value. One ID can map to several values, so a balance row that starts with two of
            ' them is added once for each.
            yosoTotalRows = targetZandakaData.C_ZaiGokeiKamokuZandaka.[Select](String.Format("YosoKbn like '{0}%'", yosoRow.YosoKbn))

            For Each zandakaRow In yosoTotalRows

                ' In period mode the From balance is subtracted from the To balance, turning
                ' cumulative balances into the change over the window. Outside period mode the
                ' From name is ignored.
                If iskikanShukei Then
                    ' An empty From means the window starts at month 1, so the To balance is
                    ' already the window amount. Skipping the subtraction also avoids indexing the
                    ' row with an empty column name.
                    If tagetetFrom = "" Then
                        result += NullReplace.NDec(zandakaRow(tagetetTo))
                    Else
                        result += NullReplace.NDec(zandakaRow(tagetetTo)) - NullReplace.NDec(zandakaRow(tagetetFrom))
                    End If
                Else
                    result += NullReplace.NDec(zandakaRow(tagetetTo))
                End If
            Next
        Next

        Return result

    End Function


    ''' --------------------------------------------------
    ''' <summary>
    ''' 科目ごとの残高を集計する。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="yosoData">要素識別データ</param>
    ''' <param name="targetZandakaData">対象になる残高データ</param>
    ''' <param name="yosoShikibetsuID">要素識別ID</param>
    ''' <returns>集計金額</returns>
    ''' --------------------------------------------------
    Private Function GetKamokuZandakaKingaku(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, _
            ByVal yosoData As ZaiYosoShikibetsuData, ByVal targetZandakaData As CZaiKamokuZandakaData, _
            ByVal yosoShikibetsuID As String _
            ) As Decimal

        ' Works like GetGokeiKamokuZandakaKingaku in non-period mode, but against account-level
        ' balances and with no column parameter.
        Dim result As Decimal = Nothing
        Dim yosoRows() As ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow
        Dim yosoTotalRows() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        Dim yosoRow As ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow
        Dim zandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

        yosoRows = yosoData.M_ZaiYosoShikibetsu.[Select](String.Format("YosoShikibetsuID='{0}'", yosoShikibetsuID), "")

        For Each yosoRow In yosoRows

            yosoTotalRows = targetZandakaData.C_ZaiKamokuZandaka.Select(String.Format("YosoKbn like '{0}%'", yosoRow.YosoKbn))

            For Each zandakaRow In yosoTotalRows
                ' Always reads the field ZandakaTargetFieldTo, so it gives the cumulative amount
                ' up to the requested month and relies on CreateReportData having set that field
                ' first.
                result += NullReplace.NDec(zandakaRow(ZandakaTargetFieldTo))
            Next
        Next

        Return result

    End Function

    ''' --------------------------------------------------
    ''' <summary>
    ''' 金額を年換算します。
    ''' </summary>
    ''' <param name="tagetKingaku">対象金額</param>
    ''' <returns>年換算金額</returns>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------
    Private Function GetNenKanzanKingaku(ByVal tagetKingaku As Decimal) As Decimal

        '対象金額 × 12 ÷ 出力対象月数（切り捨て）
        Return Math.RoundDown((tagetKingaku * 12 / CDec(outputTsukisuKikan)), 0)


    End Function

End Class
