' Builds a consumption tax breakdown by running every division row of the judgement data through
' CreateShohizeiUchiwakeDivide in two passes: the first runs with a ratio of zero to collect
' taxable sales totals, and the second runs with the taxable sales ratio derived from those
' totals. The per-division results are then merged into division 0's dataset and all-zero rows are
' dropped. The summary rows 1, 3, 4 and 5 are then recomputed per tax rate according to the basic
' info's DirectDebitKbn. After that the method decides whether full deduction applies, zeroes the
' calculation rows, and recomputes deductible tax per rate from a snapshot of the merged rows. It
' ends by appending one GyoKbn 1 summary row to the purchase table. SelectShohizeiUchiwakeRow,
' GetKokuzeiSum, SetFooter and RecalcKojoShohizeigaku all read or write the merged first table, so
' the order of the steps matters.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Sh.Data

Partial Public Class ZaiShShohizeiCalcLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' Returns division 0's result with the other divisions folded in. The judgement data must have
    ''' at least one row and at most three, because the working arrays below have three slots. Basic
    ''' info row 0 must exist, since it is read without checks. hojoMeisaiKbn and errorSerialNumber
    ''' are only passed to helpers, and fromMonth and toMonth only set the month count used to
    ''' annualize sales.
    ''' </summary>
    Public Function CreateShohizeiUchiwake(
                        ByVal userContext As Framework.Data.UserContextData,
                        ByVal zaiDivideJudgementData As CZaiDivideJudgementData,
                        ByVal kiKbn As Integer,
                        ByVal fromMonth As Integer,
                        ByVal toMonth As Integer,
                        ByVal zeigaiPLKamokuOutputKbn As Boolean,
                        ByVal hojoMeisaiKbn As String,
                        ByVal errorSerialNumber As Integer()
                        ) As Data.ZaiShShohizeiUchiwakeShukeiData

        ' This empty instance is replaced by the merged division 0 result before it is ever read.
        Dim zaiShohizeiUchiwakeData As Data.ZaiShShohizeiUchiwakeShukeiData = New Data.ZaiShShohizeiUchiwakeShukeiData

        Dim komonsakiInfo As Zai.Fw.DataAccess.CmmKomonsakiInfoDac
        komonsakiInfo = New Zai.Fw.DataAccess.CmmKomonsakiInfoDac()
        Dim komonsaki As Zai.Fw.Data.CmmKomonsakiInfoData
        ' Both lookups are keyed by JimushoID and the Komonsaki NaibuID from the user context, and
        ' komonsaki and basicInfo are shared by every later step.
        komonsaki = komonsakiInfo.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)

        Dim zaiBasicInfoDac As Zai.Fw.DataAccess.ZaiBasicInfoDac
        zaiBasicInfoDac = New Zai.Fw.DataAccess.ZaiBasicInfoDac()
        Dim basicInfo As Zai.Fw.Data.ZaiBasicInfoData
        basicInfo = zaiBasicInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)

        Dim needDivide As Boolean = False
        Dim i As Integer = 0

        Dim dicBasicShohizeiUchiwakeUchiwakeShukeiInfo() As Data.CZaiShohizeiUchiwakeShukeiInfoData
        ' Each array has three slots indexed by division row: the base aggregate, the aggregate
        ' built with its last flag True, and the per-division result. A fourth division row would
        ' raise IndexOutOfRangeException.
        dicBasicShohizeiUchiwakeUchiwakeShukeiInfo = New Data.CZaiShohizeiUchiwakeShukeiInfoData(2) {}
        Dim dicBasicShohizeiUchiwakeUchiwakeShukeiInfo2Kisoku95() As Data.CZaiShohizeiUchiwakeShukeiInfoData
        dicBasicShohizeiUchiwakeUchiwakeShukeiInfo2Kisoku95 = New Data.CZaiShohizeiUchiwakeShukeiInfoData(2) {}
        Dim divideUchiwakeShukeiData() As Data.ZaiShShohizeiUchiwakeShukeiData
        divideUchiwakeShukeiData = New Data.ZaiShShohizeiUchiwakeShukeiData(2) {}

        ' needDivide tells CreateShohizeiUchiwakeDivide whether the period is split into more than
        ' one division row.
        If zaiDivideJudgementData.C_ZaiDivideJudgement.Count > 1 Then
            needDivide = True
        End If

        Dim kazeiuriageRitsu As Decimal
        Dim jigyoShohizeigaku As Decimal
        Dim jigyoKazeiUriagedaka As Decimal
        Dim hiKazeiYushutsuTotal As Decimal
        Dim uriagedakaTsukiKeika As Decimal
        Dim kazeiUriageShohizei As Decimal

        Dim hiKazeiUriageTotal As Decimal
        Dim yukashojyotoTotal As Decimal
        Dim kasanHoseigaku As Decimal

        Dim zengakuKojoKbn As Boolean

        ' These totals grow only in the PreCalc pass. They then feed the ratio, the full-deduction
        ' decision and the percentage stored on the final summary row.
        kazeiuriageRitsu = 0
        jigyoShohizeigaku = 0
        jigyoKazeiUriagedaka = 0
        hiKazeiYushutsuTotal = 0

        ' PreCalc calls the division calculation while kazeiuriageRitsu is still 0, only to gather
        ' sales totals, and then computes the ratio. RealCalc calls it again with that ratio and
        ' overwrites each divideUchiwakeShukeiData slot, so only RealCalc results are kept.
        For Each calcType As String In {"PreCalc", "RealCalc"}
            For i = 0 To zaiDivideJudgementData.C_ZaiDivideJudgement.Count - 1

                Dim dividedZaiDivideJudgementData As CZaiDivideJudgementData.C_ZaiDivideJudgementRow

                dividedZaiDivideJudgementData = zaiDivideJudgementData.C_ZaiDivideJudgement(i)

                ' The base aggregate is built once per division in PreCalc and reused by RealCalc,
                ' so ShohizeiDenpyoUchiwakeShukeiBase runs once per division.
                If dicBasicShohizeiUchiwakeUchiwakeShukeiInfo(i) Is Nothing Then
                    ' 消費税区分が非課税課税集計データのデータ作成
                    dicBasicShohizeiUchiwakeUchiwakeShukeiInfo(i) = ShohizeiDenpyoUchiwakeShukeiBase(userContext, kiKbn, dividedZaiDivideJudgementData.DateFrom, dividedZaiDivideJudgementData.DateTo, dividedZaiDivideJudgementData.KessanKbn, False, hojoMeisaiKbn, False, errorSerialNumber)
                    ' The second aggregate, built with the last flag True, is made only when
                    ' DirectDebitKbn is "2", NenIkkatsuKeisanType is False and the division's
                    ' KessanKbn is not "0". Otherwise its slot stays Nothing, and Nothing is what
                    ' the division calculation receives.
                    If "2".Equals(basicInfo.M_ZaiBasicInfo(0).DirectDebitKbn) Then
                        If False.Equals(basicInfo.M_ZaiBasicInfo(0).NenIkkatsuKeisanType) AndAlso Not "0".Equals(dividedZaiDivideJudgementData.KessanKbn) Then
                            dicBasicShohizeiUchiwakeUchiwakeShukeiInfo2Kisoku95(i) = ShohizeiDenpyoUchiwakeShukeiBase(userContext, kiKbn, dividedZaiDivideJudgementData.DateFrom, dividedZaiDivideJudgementData.DateTo, dividedZaiDivideJudgementData.KessanKbn, False, hojoMeisaiKbn, True, errorSerialNumber)
                        End If
                    End If
                End If

                ' 消費税率の計算を行うために主要集計データを集計する
                divideUchiwakeShukeiData(i) = CreateShohizeiUchiwakeDivide(userContext, komonsaki, basicInfo, dicBasicShohizeiUchiwakeUchiwakeShukeiInfo(i), dividedZaiDivideJudgementData, needDivide, zeigaiPLKamokuOutputKbn, kazeiuriageRitsu, dicBasicShohizeiUchiwakeUchiwakeShukeiInfo2Kisoku95(i))

                ' Only KamokuKbn "0" rows of the division's first table count. KazeiUriagedaka
                ' plus Yushutsu minus Shohizeigaku goes to jigyoShohizeigaku, and
                ' jigyoKazeiUriagedaka also adds HiKazeiYushutsu. Example: 1,100,000 of sales with
                ' 100,000 tax and 50,000 HiKazeiYushutsu add 1,000,000 and 1,050,000.
                If calcType = "PreCalc" Then
                    Dim uchiwakeInfo As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoDataTable
                    uchiwakeInfo = divideUchiwakeShukeiData(i).CZaiShohizeiUchiwakeInfoData(0).C_ZaiShohizeiUchiwakeInfo
                    uriagedakaTsukiKeika = NullReplace.NDec(uchiwakeInfo.Where(Function(w) w.KamokuKbn = "0").Sum(Function(s) s.KazeiUriagedaka)) + NullReplace.NDec(uchiwakeInfo.Where(Function(w) w.KamokuKbn = "0").Sum(Function(s) s.Yushutsu))
                    kazeiUriageShohizei = NullReplace.NDec(uchiwakeInfo.Where(Function(w) w.KamokuKbn = "0").Sum(Function(s) s.Shohizeigaku))
                    jigyoShohizeigaku += uriagedakaTsukiKeika - kazeiUriageShohizei
                    jigyoKazeiUriagedaka += uriagedakaTsukiKeika - kazeiUriageShohizei + NullReplace.NDec(uchiwakeInfo.Where(Function(w) w.KamokuKbn = "0").Sum(Function(s) s.HiKazeiYushutsu))
                    hiKazeiYushutsuTotal += NullReplace.NDec(uchiwakeInfo.Where(Function(w) w.KamokuKbn = "0").Sum(Function(s) s.HiKazeiUriage))
                End If
            Next

            ' The ratio is jigyoKazeiUriagedaka divided by itself plus hiKazeiYushutsuTotal. A
            ' zero sum uses 1 as the divisor, giving a ratio of 0. Example: 900,000 and 100,000
            ' give 0.9. A negative hiKazeiYushutsuTotal can push the ratio above 1, which later
            ' steps cap.
            If calcType = "PreCalc" Then
                Dim bunbo As Decimal = 0
                If jigyoKazeiUriagedaka + hiKazeiYushutsuTotal = 0 Then
                    bunbo = 1
                Else
                    bunbo = jigyoKazeiUriagedaka + hiKazeiYushutsuTotal
                End If

                kazeiuriageRitsu = jigyoKazeiUriagedaka / bunbo
            End If
        Next

        ' Both passes are finished, so the base aggregates are no longer read; they are disposed
        ' and their slots cleared.
        For k As Integer = 0 To dicBasicShohizeiUchiwakeUchiwakeShukeiInfo.Length - 1
            If Not dicBasicShohizeiUchiwakeUchiwakeShukeiInfo(k) Is Nothing Then
                dicBasicShohizeiUchiwakeUchiwakeShukeiInfo(k).Dispose()
            End If
            dicBasicShohizeiUchiwakeUchiwakeShukeiInfo(k) = Nothing
        Next

        ' GyoKbn 1, 3, 4 and 5 are the summary rows that are merged and recomputed below, and 16
        ' to 999 are the detail rows.
        Dim shukeiGyoKbnList As New List(Of Integer) From {1, 3, 4, 5}
        Dim hasseiNendoIndex As New List(Of Integer)
        For gyoKbn As Integer = 16 To 999
            hasseiNendoIndex.Add(gyoKbn)
        Next

        ' 主要集計データの集計行を一つ目の項目に集める
        For i = 1 To zaiDivideJudgementData.C_ZaiDivideJudgement.Count - 1
            ' Summary rows of every division after the first are copied into division 0's first
            ' table. ItemArray.Clone builds new rows with the same values, so the source tables
            ' keep their rows.
            divideUchiwakeShukeiData(i).CZaiShohizeiUchiwakeInfoData(0).C_ZaiShohizeiUchiwakeInfo.AsEnumerable().Where(Function(wr) shukeiGyoKbnList.Contains(wr.GyoKbn)).ToList().ForEach(Sub(row) divideUchiwakeShukeiData(0).CZaiShohizeiUchiwakeInfoData(0).C_ZaiShohizeiUchiwakeInfo.Rows.Add(DirectCast(row.ItemArray.Clone(), Object())))
        Next

        ' 課税仕入情報を一つ目の項目に集める
        For i = 1 To zaiDivideJudgementData.C_ZaiDivideJudgement.Count - 1
            ' GyoKbn 0 purchase rows of later divisions go into division 0's purchase table, which
            ' is the table read when the summary row is built at the end.
            divideUchiwakeShukeiData(i).CZaiKazeiShiireKamotsuInfoData.C_ZaiKazeiShiireKamotsuInfo.AsEnumerable().Where(Function(wr) wr.GyoKbn = 0).ToList().ForEach(Sub(row) divideUchiwakeShukeiData(0).CZaiKazeiShiireKamotsuInfoData.C_ZaiKazeiShiireKamotsuInfo.Rows.Add(DirectCast(row.ItemArray.Clone(), Object())))
        Next

        ' 主要集計データの明細行を一つ目の項目に集める
        For i = 1 To zaiDivideJudgementData.C_ZaiDivideJudgement.Count - 1
            ' Detail rows are copied the same way. Each later division's own first table is then
            ' appended to division 0's list, so the loops below can index that list by division
            ' number.
            divideUchiwakeShukeiData(i).CZaiShohizeiUchiwakeInfoData(0).C_ZaiShohizeiUchiwakeInfo.AsEnumerable().Where(Function(wr) hasseiNendoIndex.Contains(wr.GyoKbn)).ToList().ForEach(Sub(row) divideUchiwakeShukeiData(0).CZaiShohizeiUchiwakeInfoData(0).C_ZaiShohizeiUchiwakeInfo.Rows.Add(DirectCast(row.ItemArray.Clone(), Object())))
            divideUchiwakeShukeiData(0).CZaiShohizeiUchiwakeInfoData.Add(divideUchiwakeShukeiData(i).CZaiShohizeiUchiwakeInfoData(0))
        Next

        ' From here on the merged division 0 result is the return value, and entry 0 of its list
        ' holds every division's summary and detail rows.
        zaiShohizeiUchiwakeData = divideUchiwakeShukeiData(0)
        divideUchiwakeShukeiData = Nothing

        ' GyoKbn 0 rows whose amount fields are all zero are removed from every table. The loop
        ' runs backward so indices stay valid when Delete removes newly added rows at once, and
        ' AcceptChanges then drops the remaining deleted rows.
        For Each dt In zaiShohizeiUchiwakeData.CZaiShohizeiUchiwakeInfoData
            For rowIndex As Integer = dt.C_ZaiShohizeiUchiwakeInfo.Rows.Count - 1 To 0 Step -1
                Dim r As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow = dt.C_ZaiShohizeiUchiwakeInfo(rowIndex)
                If r.GyoKbn = 0 AndAlso
                   r.ZeinukiTorihikiKingaku = 0 AndAlso
                   r.ZeinukiTorihikiShohizei = 0 AndAlso
                   r.ZeikomiTorihikiKingaku = 0 AndAlso
                   r.ZeikomiTorihikiFurikaeShohizei = 0 AndAlso
                   r.KazeiUriagedaka = 0 AndAlso
                   r.Yushutsu = 0 AndAlso
                   r.HiKazeiYushutsu = 0 AndAlso
                   r.HiKazeiUriage = 0 AndAlso
                   r.TokuteiKazeiShiire = 0 AndAlso
                   r.HiKazeiShiire = 0 AndAlso
                   r.YukashokenJyoto = 0 AndAlso
                   r.ZeigaiTorihiki = 0 AndAlso
                   r.TotalKingaku = 0 AndAlso
                   r.ZeinukiKingaku = 0 AndAlso
                   r.ZeinukiZeikomiKingaku = 0 AndAlso
                   r.KazeiHyojungaku = 0 AndAlso
                   r.Shohizeigaku = 0 Then

                    r.Delete()
                End If
            Next
            dt.AcceptChanges()
        Next

        Dim zeiritsuList As New List(Of String)
        Dim zeiritsuInfoList As New Dictionary(Of String, Decimal)
        Dim nationalTexRateInfoList As New Dictionary(Of String, Decimal)
        Dim isReducedTaxList As New Dictionary(Of String, Boolean)

        ' データテーブル作成
        Dim dt2 As DataView = zaiShohizeiUchiwakeData.CZaiShohizeiUchiwakeInfoData(0).C_ZaiShohizeiUchiwakeInfo.DefaultView

        ' The filter and sort are set on the table's DefaultView and stay there. Rows with
        ' ZeiritsuKbn "0" are excluded, so that rate never gets an entry in the lists.
        dt2.RowFilter = "ZeiritsuKbn<>'0'"
        dt2.Sort = "ZeiritsuKbn"

        ' 必要な項目のみ抽出
        Dim columns() As String = {
            "ZeiritsuKbn",
            "Zeiritsu",
            "NationalTexRate",
            "IsReducedTax"
            }

        ' ToTable with distinct True returns one row per distinct combination of the four columns,
        ' sorted by ZeiritsuKbn. If one ZeiritsuKbn carried two different rate values it would
        ' appear twice, and the second dictionary Add would throw ArgumentException. zeiritsuList
        ' sets the order of every per-rate loop below.
        For Each dr As DataRow In dt2.ToTable(True, columns).Rows

            ' 消費税率区分一覧
            zeiritsuList.Add(dr("ZeiritsuKbn").ToString())
            ' 消費税率一覧
            zeiritsuInfoList.Add(dr("ZeiritsuKbn").ToString(), CDec(dr("Zeiritsu")))

            nationalTexRateInfoList.Add(dr("ZeiritsuKbn").ToString(), CDec(dr("NationalTexRate")))
            isReducedTaxList.Add(dr("ZeiritsuKbn").ToString(), NullReplace.NBool(dr("IsReducedTax")))

        Next

        ' kojoUchiwakeInfo receives copies of every division's rows except detail rows and GyoKbn
        ' 0 and 4. Because ImportRow copies, this snapshot keeps the values from before the
        ' per-rate rewrites and the zeroing below. It is what RecalcKojoShohizeigaku gets as
        ' input.
        Dim kojoUchiwakeInfo As Data.CZaiShohizeiUchiwakeInfoData
        kojoUchiwakeInfo = New Data.CZaiShohizeiUchiwakeInfoData
        Dim sinkokuUchikeHasserenji = New List(Of Integer) From {0, 4}

        For i = 0 To zaiDivideJudgementData.C_ZaiDivideJudgement.Count - 1
            zaiShohizeiUchiwakeData.CZaiShohizeiUchiwakeInfoData(i).C_ZaiShohizeiUchiwakeInfo.AsEnumerable().Where(Function(w) Not (hasseiNendoIndex.Contains(w.GyoKbn) OrElse sinkokuUchikeHasserenji.Contains(w.GyoKbn))).ToList().ForEach(Sub(row) kojoUchiwakeInfo.C_ZaiShohizeiUchiwakeInfo.ImportRow(row))
        Next

        ' 消費税率毎のループ
        If basicInfo.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("0") Then

            ' 仮払消費税消費税額（税込一括）
            For Each dtZeirituKbn In zeiritsuList
                ' For DirectDebitKbn "0", row 1 of each rate gets ZeinukiTorihikiKingaku plus
                ' ZeinukiTorihikiShohizei plus ZeikomiTorihikiKingaku. Its Shohizeigaku is that
                ' sum times NationalTexRate over Zeiritsu + 100, passed through RoundDown with 0
                ' digits. Example: 110,000 at Zeiritsu 10 and NationalTexRate 7.8 gives 7,800. Any
                ' DirectDebitKbn other than "0", "1" or "2" leaves rows 1, 3, 4 and 5 unchanged.
                Dim dr() As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow

                dr = SelectShohizeiUchiwakeRow(zaiShohizeiUchiwakeData.CZaiShohizeiUchiwakeInfoData(0), 1, dtZeirituKbn)
                If Not dr.Length = 0 Then
                    dr(0).ZeinukiKingaku = dr(0).ZeinukiTorihikiKingaku + dr(0).ZeinukiTorihikiShohizei + dr(0).ZeikomiTorihikiKingaku
                    dr(0).Shohizeigaku = Framework.Library.Math.RoundDown((dr(0).ZeinukiTorihikiKingaku + dr(0).ZeinukiTorihikiShohizei + dr(0).ZeikomiTorihikiKingaku) * dr(0).NationalTexRate / (dr(0).Zeiritsu + 100), 0)
                End If
            Next
        ElseIf basicInfo.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("1") OrElse basicInfo.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("2") Then

            ' 仮払消費税額（全額振込）
            For Each dtZeirituKbn In zeiritsuList
                ' For DirectDebitKbn "1" or "2" the sums also include
                ' ZeikomiTorihikiFurikaeShohizei. That extra field is the only difference between
                ' the branches here and in the row 3, 4 and 5 blocks below.
                Dim dr() As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow

                dr = SelectShohizeiUchiwakeRow(zaiShohizeiUchiwakeData.CZaiShohizeiUchiwakeInfoData(0), 1, dtZeirituKbn)
                If Not dr.Length = 0 Then
                    dr(0).ZeinukiKingaku = dr(0).ZeinukiTorihikiKingaku + dr(0).ZeinukiTorihikiShohizei + dr(0).ZeikomiTorihikiKingaku + dr(0).ZeikomiTorihikiFurikaeShohizei
                    dr(0).Shohizeigaku = Framework.Library.Math.RoundDown((dr(0).ZeinukiTorihikiKingaku + dr(0).ZeinukiTorihikiShohizei + dr(0).ZeikomiTorihikiKingaku + dr(0).ZeikomiTorihikiFurikaeShohizei) * dr(0).NationalTexRate / (dr(0).Zeiritsu + 100), 0)
                End If
            Next
        End If

        ' 仮受消費税額（税込一括）
        If basicInfo.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("0") Then

            ' For row 3, ZeinukiKingaku is ZeinukiTorihikiKingaku plus ZeikomiTorihikiKingaku
            ' scaled by 100 over Zeiritsu + 100. Shohizeigaku adds three parts:
            ' ZeinukiTorihikiShohizei times NationalTexRate over Zeiritsu, ZeikomiTorihikiKingaku
            ' times NationalTexRate over Zeiritsu + 100, and GetKokuzeiSum. Example at 10 and 7.8:
            ' 1,000 and 11,000 give 780 + 780 plus that sum. A Zeiritsu of 0 would throw
            ' DivideByZeroException.
            For Each dtZeirituKbn In zeiritsuList
                Dim dr3() As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow

                dr3 = SelectShohizeiUchiwakeRow(zaiShohizeiUchiwakeData.CZaiShohizeiUchiwakeInfoData(0), 3, dtZeirituKbn)
                If Not dr3.Length = 0 Then
                    dr3(0).ZeinukiKingaku = dr3(0).ZeinukiTorihikiKingaku + Framework.Library.Math.RoundDown(dr3(0).ZeikomiTorihikiKingaku * 100 / (dr3(0).Zeiritsu + 100), 0)
                    dr3(0).Shohizeigaku = Framework.Library.Math.RoundDown(dr3(0).ZeinukiTorihikiShohizei * (dr3(0).NationalTexRate / dr3(0).Zeiritsu), 0) +
                                                Framework.Library.Math.RoundDown(dr3(0).ZeikomiTorihikiKingaku * dr3(0).NationalTexRate / (dr3(0).Zeiritsu + 100), 0) +
                                                GetKokuzeiSum(zaiShohizeiUchiwakeData.CZaiShohizeiUchiwakeInfoData(0), dtZeirituKbn)
                Else
                    ' When the rate has no row 3 but GetKokuzeiSum is nonzero,
                    ' AddKazeiKamotsuKokuzeiRecord creates an entry from the rate dictionaries,
                    ' with CInt turning the Decimal Zeiritsu into an Integer. A zero sum adds
                    ' nothing.
                    Dim zeiSum As Decimal
                    zeiSum = GetKokuzeiSum(zaiShohizeiUchiwakeData.CZaiShohizeiUchiwakeInfoData(0), dtZeirituKbn)

                    If zeiSum <> 0 Then
                        AddKazeiKamotsuKokuzeiRecord(zaiShohizeiUchiwakeData.CZaiShohizeiUchiwakeInfoData(0),
                                             CInt(zeiritsuInfoList(dtZeirituKbn)),
                                             dtZeirituKbn,
                                             nationalTexRateInfoList(dtZeirituKbn),
                                             isReducedTaxList(dtZeirituKbn),
                                             zeiSum)
                    End If
                End If

            Next
        ElseIf basicInfo.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("1") OrElse basicInfo.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("2") Then
            ' Same steps as the "0" branch, except that ZeikomiTorihikiFurikaeShohizei is added to
            ' ZeikomiTorihikiKingaku both in ZeinukiKingaku and in the second Shohizeigaku term.
            For Each dtZeirituKbn In zeiritsuList
                Dim dr3() As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow

                dr3 = SelectShohizeiUchiwakeRow(zaiShohizeiUchiwakeData.CZaiShohizeiUchiwakeInfoData(0), 3, dtZeirituKbn)
                If Not dr3.Length = 0 Then
                    dr3(0).ZeinukiKingaku = dr3(0).ZeinukiTorihikiKingaku + Framework.Library.Math.RoundDown((dr3(0).ZeikomiTorihikiKingaku + dr3(0).ZeikomiTorihikiFurikaeShohizei) * 100 / (dr3(0).Zeiritsu + 100), 0)
                    dr3(0).Shohizeigaku = Framework.Library.Math.RoundDown(dr3(0).ZeinukiTorihikiShohizei * (dr3(0).NationalTexRate / dr3(0).Zeiritsu), 0) +
                                                Framework.Library.Math.RoundDown((dr3(0).ZeikomiTorihikiKingaku + dr3(0).ZeikomiTorihikiFurikaeShohizei) * dr3(0).NationalTexRate / (dr3(0).Zeiritsu + 100), 0) +
                                                GetKokuzeiSum(zaiShohizeiUchiwakeData.CZaiShohizeiUchiwakeInfoData(0), dtZeirituKbn)
                Else
                    Dim zeiSum As Decimal
                    zeiSum = GetKokuzeiSum(zaiShohizeiUchiwakeData.CZaiShohizeiUchiwakeInfoData(0), dtZeirituKbn)

                    If zeiSum <> 0 Then
                        AddKazeiKamotsuKokuzeiRecord(zaiShohizeiUchiwakeData.CZaiShohizeiUchiwakeInfoData(0),
                                             CInt(zeiritsuInfoList(dtZeirituKbn)),
                                             dtZeirituKbn,
                                             nationalTexRateInfoList(dtZeirituKbn),
                                             isReducedTaxList(dtZeirituKbn),
                                             zeiSum)
                    End If
                End If
            Next
        End If

        ' 特定課税仕入れ金額
        If basicInfo.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("0") Then
            ' GetTokuteiKazeiShiireGaku is called for every rate with the RealCalc ratio, even
            ' when the rate has no row 4; in that case its result goes unused.
            For Each dtZeirituKbn In zeiritsuList
                Dim tokuteiKazeiShireGaku As Decimal
                tokuteiKazeiShireGaku = GetTokuteiKazeiShiireGaku(True, dtZeirituKbn, zaiShohizeiUchiwakeData.CZaiShohizeiUchiwakeInfoData(0), kazeiuriageRitsu, komonsaki, isReducedTaxList)

                ' 特定課税仕入れ金額
                Dim dr4() As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow
                dr4 = SelectShohizeiUchiwakeRow(zaiShohizeiUchiwakeData.CZaiShohizeiUchiwakeInfoData(0), 4, dtZeirituKbn)

                ' For row 4, ZeinukiKingaku is the combined amount scaled by 100 over Zeiritsu +
                ' 100. TokuteiKazeiShiire is the helper amount times NationalTexRate over 100, and
                ' it is added on top of the tax taken from the combined amount. Example: 100,000
                ' at NationalTexRate 7.8 gives 7,800.
                If Not dr4.Length = 0 Then
                    dr4(0).ZeinukiKingaku = Framework.Library.Math.RoundDown((dr4(0).ZeinukiTorihikiKingaku + dr4(0).ZeinukiTorihikiShohizei + dr4(0).ZeikomiTorihikiKingaku) * 100 / (dr4(0).Zeiritsu + 100), 0)
                    dr4(0).TokuteiKazeiShiire = Framework.Library.Math.RoundDown(tokuteiKazeiShireGaku * (dr4(0).NationalTexRate / 100), 0)
                    dr4(0).Shohizeigaku = Framework.Library.Math.RoundDown((dr4(0).ZeinukiTorihikiKingaku + dr4(0).ZeinukiTorihikiShohizei + dr4(0).ZeikomiTorihikiKingaku) * dr4(0).NationalTexRate / (dr4(0).Zeiritsu + 100), 0) + dr4(0).TokuteiKazeiShiire
                End If
            Next
        ElseIf basicInfo.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("1") OrElse basicInfo.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("2") Then
            For Each dtZeirituKbn In zeiritsuList
                Dim tokuteiKazeiShireGaku As Decimal
                tokuteiKazeiShireGaku = GetTokuteiKazeiShiireGaku(True, dtZeirituKbn, zaiShohizeiUchiwakeData.CZaiShohizeiUchiwakeInfoData(0), kazeiuriageRitsu, komonsaki, isReducedTaxList)

                ' 特定課税仕入れ金額
                Dim dr4() As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow
                dr4 = SelectShohizeiUchiwakeRow(zaiShohizeiUchiwakeData.CZaiShohizeiUchiwakeInfoData(0), 4, dtZeirituKbn)

                If Not dr4.Length = 0 Then
                    dr4(0).ZeinukiKingaku = Framework.Library.Math.RoundDown((dr4(0).ZeinukiTorihikiKingaku + dr4(0).ZeinukiTorihikiShohizei + dr4(0).ZeikomiTorihikiKingaku + dr4(0).ZeikomiTorihikiFurikaeShohizei) * 100 / (dr4(0).Zeiritsu + 100), 0)
                    dr4(0).TokuteiKazeiShiire = Framework.Library.Math.RoundDown(tokuteiKazeiShireGaku * (dr4(0).NationalTexRate / 100), 0)
                    dr4(0).Shohizeigaku = Framework.Library.Math.RoundDown((dr4(0).ZeinukiTorihikiKingaku + dr4(0).ZeinukiTorihikiShohizei + dr4(0).ZeikomiTorihikiKingaku + dr4(0).ZeikomiTorihikiFurikaeShohizei) * dr4(0).NationalTexRate / (dr4(0).Zeiritsu + 100), 0) + dr4(0).TokuteiKazeiShiire
                End If
            Next
        End If


        ' 未収還付消費税額
        If basicInfo.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("0") Then
            ' Row 5 is computed the same way as row 1 in the matching branch.
            For Each dtZeirituKbn In zeiritsuList
                Dim dr() As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow
                dr = SelectShohizeiUchiwakeRow(zaiShohizeiUchiwakeData.CZaiShohizeiUchiwakeInfoData(0), 5, dtZeirituKbn)

                If Not dr.Length = 0 Then
                    dr(0).ZeinukiKingaku = dr(0).ZeinukiTorihikiKingaku + dr(0).ZeinukiTorihikiShohizei + dr(0).ZeikomiTorihikiKingaku
                    dr(0).Shohizeigaku = Framework.Library.Math.RoundDown((dr(0).ZeinukiTorihikiKingaku + dr(0).ZeinukiTorihikiShohizei + dr(0).ZeikomiTorihikiKingaku) * dr(0).NationalTexRate / (dr(0).Zeiritsu + 100), 0)
                End If
            Next
        ElseIf basicInfo.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("1") OrElse basicInfo.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("2") Then
            For Each dtZeirituKbn In zeiritsuList
                Dim dr() As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow
                dr = SelectShohizeiUchiwakeRow(zaiShohizeiUchiwakeData.CZaiShohizeiUchiwakeInfoData(0), 5, dtZeirituKbn)

                If Not dr.Length = 0 Then
                    dr(0).ZeinukiKingaku = dr(0).ZeinukiTorihikiKingaku + dr(0).ZeinukiTorihikiShohizei + dr(0).ZeikomiTorihikiKingaku + dr(0).ZeikomiTorihikiFurikaeShohizei
                    dr(0).Shohizeigaku = Framework.Library.Math.RoundDown((dr(0).ZeinukiTorihikiKingaku + dr(0).ZeinukiTorihikiShohizei + dr(0).ZeikomiTorihikiKingaku + dr(0).ZeikomiTorihikiFurikaeShohizei) * dr(0).NationalTexRate / (dr(0).Zeiritsu + 100), 0)
                End If
            Next
        End If

        ' These totals come from the merged table's KamokuKbn "0" rows, so every division is
        ' included. kasanHoseigaku is HiKazeiUriage plus 5% of YukashokenJyoto through RoundDown.
        ' Example: 200,000 and 1,000,000 give 250,000.
        For Each dr As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow In zaiShohizeiUchiwakeData.CZaiShohizeiUchiwakeInfoData(0).C_ZaiShohizeiUchiwakeInfo
            If dr.KamokuKbn = "0" Then
                hiKazeiUriageTotal += dr.HiKazeiUriage
                yukashojyotoTotal += dr.YukashokenJyoto
            End If
        Next

        kasanHoseigaku = hiKazeiUriageTotal + Framework.Library.Math.RoundDown(yukashojyotoTotal * 0.05D, 0)

        ' SetFooter runs for each summary row kind only after all four kinds have been recomputed,
        ' and each call uses kasanHoseigaku.
        Dim aryKijyunBi() As Integer = {1, 3, 4, 5}
        For Each itm As Integer In aryKijyunBi
            SetFooter(itm, zaiShohizeiUchiwakeData.CZaiShohizeiUchiwakeInfoData(0), kasanHoseigaku)
        Next

        Dim zaiFwTsukisuCalcLogic As Zai.Fw.BusinessLogic.ZaiFwTsukisuCalcLogic
        zaiFwTsukisuCalcLogic = New Zai.Fw.BusinessLogic.ZaiFwTsukisuCalcLogic

        Dim jigyoKikanFromMonth As Integer
        Dim jigyoKikanToMonth As Integer
        Dim jigyoTsukiSu As Integer
        Dim jygyoShohizeigaku As Decimal

        ' If fromMonth is KessanTsuki, the span is 12 to 12, which is one month. If only toMonth
        ' is KessanTsuki, the end is fixed at 12 and only the start is converted by
        ' ConvertTsukiToTsukisu. Otherwise both ends are converted.
        If fromMonth = KessanTsuki Then
            jigyoKikanFromMonth = 12
            jigyoKikanToMonth = 12
        ElseIf toMonth = KessanTsuki Then
            jigyoKikanFromMonth = zaiFwTsukisuCalcLogic.ConvertTsukiToTsukisu(userContext, kiKbn, fromMonth)
            jigyoKikanToMonth = 12
        Else
            jigyoKikanFromMonth = zaiFwTsukisuCalcLogic.ConvertTsukiToTsukisu(userContext, kiKbn, fromMonth)
            jigyoKikanToMonth = zaiFwTsukisuCalcLogic.ConvertTsukiToTsukisu(userContext, kiKbn, toMonth)
        End If
        zaiFwTsukisuCalcLogic = Nothing

        ' The count includes both ends, so a converted span from 7 to 12 gives 6 months.
        jigyoTsukiSu = jigyoKikanToMonth - jigyoKikanFromMonth + 1

        ' 課税売上高を年換算する
        If jigyoTsukiSu >= 12 Then
            ' Spans of 12 months or more are used as they are, and shorter spans are scaled up to
            ' 12 months. Example: 300,000,000 over 6 months becomes 600,000,000. A count of 0
            ' would divide by zero, so the converted end must be at or after the start.
            jygyoShohizeigaku = jigyoShohizeigaku
        Else
            jygyoShohizeigaku = Framework.Library.Math.RoundDown((jigyoShohizeigaku * 12 / jigyoTsukiSu), 0)
        End If

        ' Full deduction applies when the ratio is at least 0.95, or when jigyoKazeiUriagedaka is
        ' positive but its sum with hiKazeiYushutsuTotal is not. For Komonsaki years starting on
        ' or after the cutoff date in the code, both cases also need the annualized amount to be
        ' at most 500,000,000. Example: ratio 0.97 with 600,000,000 gives False.
        If userContext.Komonsaki.FromJigyoNendo.Date < New Date(2012, 4, 1) Then
            ' 課税売上割合が95％以上、または課税売上割合が100％の場合は全額控除
            If 0.95 <= kazeiuriageRitsu OrElse
               (0 < jigyoKazeiUriagedaka AndAlso jigyoKazeiUriagedaka + hiKazeiYushutsuTotal <= 0) Then
                zengakuKojoKbn = True
            Else
                zengakuKojoKbn = False
            End If
        Else
            ' 課税売上高が５億円以下で、課税売上割合が95％以上または100％の場合は全額控除
            If (jygyoShohizeigaku <= 500000000 AndAlso 0.95 <= kazeiuriageRitsu) OrElse
               (jygyoShohizeigaku <= 500000000 AndAlso 0 < jigyoKazeiUriagedaka AndAlso jigyoKazeiUriagedaka + hiKazeiYushutsuTotal <= 0) Then
                zengakuKojoKbn = True
            Else
                zengakuKojoKbn = False
            End If
        End If
        ' The flag is stored on the result and is also passed to RecalcKojoShohizeigaku.
        zaiShohizeiUchiwakeData.ZengakuKojoKbn = zengakuKojoKbn

        Dim workKazeiUriageWariai As Decimal

        ' The working ratio is 0 when jigyoKazeiUriagedaka is not positive, and otherwise capped
        ' at 1. Example: 1,000,000 with a non-taxable total of -200,000 gives 1.25, which is used
        ' as 1.
        If jigyoKazeiUriagedaka <= 0 Then
            workKazeiUriageWariai = 0
        Else
            workKazeiUriageWariai = kazeiuriageRitsu
            If 1 < workKazeiUriageWariai Then
                workKazeiUriageWariai = 1
            End If
        End If

        ' The row kinds in this list, including the one equal to KessanTsuki, have every amount
        ' field reset to zero in each division's table before deductions are recomputed.
        Dim dicBasicShohizeiKeisanKbn As New List(Of Integer) From {2,
                                                                    3,
                                                                    6,
                                                                    7,
                                                                    8,
                                                                    9,
                                                                    12,
                                                                    KessanTsuki,
                                                                    10,
                                                                    11,
                                                                    14,
                                                                    15}

        For i = 0 To zaiDivideJudgementData.C_ZaiDivideJudgement.Count - 1

            zaiShohizeiUchiwakeData.CZaiShohizeiUchiwakeInfoData(i).C_ZaiShohizeiUchiwakeInfo.AsEnumerable().Where(Function(w) dicBasicShohizeiKeisanKbn.Contains(w.GyoKbn)).ToList().ForEach(
                Sub(wr)
                    wr.ZeinukiKingaku = 0
                    wr.ZeinukiTorihikiKingaku = 0
                    wr.ZeinukiTorihikiShohizei = 0
                    wr.Shohizeigaku = 0
                    wr.ZeikomiTorihikiKingaku = 0
                    wr.ZeikomiTorihikiFurikaeShohizei = 0
                    wr.KazeiUriagedaka = 0
                    wr.Yushutsu = 0
                    wr.HiKazeiYushutsu = 0
                    wr.HiKazeiUriage = 0
                    wr.TokuteiKazeiShiire = 0
                    wr.HiKazeiShiire = 0
                    wr.YukashokenJyoto = 0
                    wr.ZeigaiTorihiki = 0
                    wr.TotalKingaku = 0
                    wr.ZeinukiKingaku = 0
                    wr.ZeinukiZeikomiKingaku = 0
                    wr.KazeiHyojungaku = 0
                    wr.Shohizeigaku = 0
                End Sub)

        Next

        ' RecalcKojoShohizeigaku runs once per rate, after the reset above. It receives the merged
        ' table, the purchase data, and the snapshot taken before the reset.
        For Each dtZeirituKbn In zeiritsuList

            RecalcKojoShohizeigaku(dtZeirituKbn,
                                   zengakuKojoKbn,
                                   workKazeiUriageWariai,
                                   zaiShohizeiUchiwakeData.CZaiKazeiShiireKamotsuInfoData,
                                   zaiShohizeiUchiwakeData.CZaiShohizeiUchiwakeInfoData(0),
                                   kojoUchiwakeInfo,
                                   komonsaki,
                                   userContext)
        Next

        For Each dtZeirituKbn In zeiritsuList
            ' For GyoKbn 50 to 61 and 86 to 109 of each rate, ZeinukiTorihikiShohizei is added
            ' into ZeikomiTorihikiFurikaeShohizei; 62 to 85 are skipped. The add changes the value
            ' each time it runs, so it must run once. It must also run before the summary sums
            ' below read these same rows.
            For sashihikuKmk As Integer = 50 To 109

                If 62 <= sashihikuKmk AndAlso sashihikuKmk <= 85 Then
                    Continue For
                End If

                Dim dr() As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow
                dr = SelectShohizeiUchiwakeRow(zaiShohizeiUchiwakeData.CZaiShohizeiUchiwakeInfoData(0), sashihikuKmk.ToString(), dtZeirituKbn)

                If dr.Length > 0 Then
                    dr(0).ZeikomiTorihikiFurikaeShohizei += dr(0).ZeinukiTorihikiShohizei
                End If

            Next
        Next

        Dim KazeiShiireKamotsuInfoRow As CZaiKazeiShiireKamotsuInfoData.C_ZaiKazeiShiireKamotsuInfoRow
        ' A new GyoKbn 1 summary row is filled from GyoKbn rows taken in triples. The first of
        ' each triple (50, 53, …) feeds the Kazei fields, the second (51, 54, …) the HiKazei
        ' fields, and the third (52, 55, …) the fields without a suffix.
        KazeiShiireKamotsuInfoRow = zaiShohizeiUchiwakeData.CZaiKazeiShiireKamotsuInfoData.C_ZaiKazeiShiireKamotsuInfo.NewC_ZaiKazeiShiireKamotsuInfoRow()
        KazeiShiireKamotsuInfoRow.GyoKbn = 1
        KazeiShiireKamotsuInfoRow.ZeinukiTorihikiKingakuKazei = GetSummaryTotalKingaku(zaiShohizeiUchiwakeData.CZaiShohizeiUchiwakeInfoData(0), "ZeinukiTorihikiKingaku", 50, 53, 56, 59, 86, 89, 98, 101, 92, 95, 104, 107)
        KazeiShiireKamotsuInfoRow.ZeikomiTorihikiKingakuKazei = GetSummaryTotalKingaku(zaiShohizeiUchiwakeData.CZaiShohizeiUchiwakeInfoData(0), "ZeikomiTorihikiKingaku", 50, 53, 56, 59, 86, 89, 98, 101, 92, 95, 104, 107)
        KazeiShiireKamotsuInfoRow.ShohizeigakutoKazei = GetSummaryTotalKingaku(zaiShohizeiUchiwakeData.CZaiShohizeiUchiwakeInfoData(0), "ZeikomiTorihikiFurikaeShohizei", 50, 53, 56, 59, 86, 89, 98, 101, 92, 95, 104, 107)
        KazeiShiireKamotsuInfoRow.ZeinukiTorihikiKingakuHiKazei = GetSummaryTotalKingaku(zaiShohizeiUchiwakeData.CZaiShohizeiUchiwakeInfoData(0), "ZeinukiTorihikiKingaku", 51, 54, 57, 60, 87, 90, 99, 102, 93, 96, 105, 108)
        KazeiShiireKamotsuInfoRow.ZeikomiTorihikiKingakuHiKazei = GetSummaryTotalKingaku(zaiShohizeiUchiwakeData.CZaiShohizeiUchiwakeInfoData(0), "ZeikomiTorihikiKingaku", 51, 54, 57, 60, 87, 90, 99, 102, 93, 96, 105, 108)
        KazeiShiireKamotsuInfoRow.ShohizeigakutoHiKazei = GetSummaryTotalKingaku(zaiShohizeiUchiwakeData.CZaiShohizeiUchiwakeInfoData(0), "ZeikomiTorihikiFurikaeShohizei", 51, 54, 57, 60, 87, 90, 99, 102, 93, 96, 105, 108)
        KazeiShiireKamotsuInfoRow.ZeinukiTorihikiKingaku = GetSummaryTotalKingaku(zaiShohizeiUchiwakeData.CZaiShohizeiUchiwakeInfoData(0), "ZeinukiTorihikiKingaku", 52, 55, 58, 61, 88, 91, 100, 103, 94, 97, 106, 109)
        KazeiShiireKamotsuInfoRow.ZeikomiTorihikiKingaku = GetSummaryTotalKingaku(zaiShohizeiUchiwakeData.CZaiShohizeiUchiwakeInfoData(0), "ZeikomiTorihikiKingaku", 52, 55, 58, 61, 88, 91, 100, 103, 94, 97, 106, 109)
        KazeiShiireKamotsuInfoRow.Shohizeigakuto = GetSummaryTotalKingaku(zaiShohizeiUchiwakeData.CZaiShohizeiUchiwakeInfoData(0), "ZeikomiTorihikiFurikaeShohizei", 52, 55, 58, 61, 88, 91, 100, 103, 94, 97, 106, 109)

        ' These counters start at zero because the loop below only adds to them.
        KazeiShiireKamotsuInfoRow.KojoShohizeigakuKazei = 0
        KazeiShiireKamotsuInfoRow.ShiharaiTaikagakuKazei = 0
        KazeiShiireKamotsuInfoRow.ShiharaiTaikagakuHiKazei = 0
        KazeiShiireKamotsuInfoRow.ShiharaiTaikagaku = 0
        KazeiShiireKamotsuInfoRow.ShohizeigakuKazei = 0
        KazeiShiireKamotsuInfoRow.ShohizeigakuHiKazei = 0
        KazeiShiireKamotsuInfoRow.Shohizeigaku = 0

        ' Only GyoKbn 0 purchase rows whose ZeiritsuKbn is in zeiritsuList are summed, so rates
        ' missing from the merged breakdown table contribute nothing.
        For Each dtZeirituKbn In zeiritsuList
            ' 課税仕入集計を集計行にまとめる
            Dim drs1 As Data.CZaiKazeiShiireKamotsuInfoData.C_ZaiKazeiShiireKamotsuInfoRow()
            drs1 = DirectCast(zaiShohizeiUchiwakeData.CZaiKazeiShiireKamotsuInfoData.C_ZaiKazeiShiireKamotsuInfo.Select(String.Format("GyoKbn = 0 AND ZeiritsuKbn = '{0}'", dtZeirituKbn)), CZaiKazeiShiireKamotsuInfoData.C_ZaiKazeiShiireKamotsuInfoRow())
            For idx As Integer = 0 To drs1.Length - 1
                ' ShiireKamotsuKbn picks the source amounts. Kinds 0, 2, 3 and 11 to 18 use the
                ' Zeikomi fields, 1 uses the Zeinuki fields, and 4 and 5 use their own
                ' ShiharaiTaikagaku fields. Kind 9 adds only KojoShohizeigakuKazei, and any other
                ' value is ignored.
                Select Case drs1(idx).ShiireKamotsuKbn
                    Case 0, 2, 3
                        KazeiShiireKamotsuInfoRow.ShiharaiTaikagakuKazei += drs1(idx).ZeikomiTorihikiKingakuKazei
                        KazeiShiireKamotsuInfoRow.ShiharaiTaikagakuHiKazei += drs1(idx).ZeikomiTorihikiKingakuHiKazei
                        KazeiShiireKamotsuInfoRow.ShiharaiTaikagaku += drs1(idx).ZeikomiTorihikiKingaku

                    Case 1
                        KazeiShiireKamotsuInfoRow.ShiharaiTaikagakuKazei += drs1(idx).ZeinukiTorihikiKingakuKazei
                        KazeiShiireKamotsuInfoRow.ShiharaiTaikagakuHiKazei += drs1(idx).ZeinukiTorihikiKingakuHiKazei
                        KazeiShiireKamotsuInfoRow.ShiharaiTaikagaku += drs1(idx).ZeinukiTorihikiKingaku

                    Case 4, 5
                        KazeiShiireKamotsuInfoRow.ShiharaiTaikagakuKazei += drs1(idx).ShiharaiTaikagakuKazei
                        KazeiShiireKamotsuInfoRow.ShiharaiTaikagakuHiKazei += drs1(idx).ShiharaiTaikagakuHiKazei
                        KazeiShiireKamotsuInfoRow.ShiharaiTaikagaku += drs1(idx).ShiharaiTaikagaku

                    Case 9
                        KazeiShiireKamotsuInfoRow.KojoShohizeigakuKazei += drs1(idx).KojoShohizeigakuKazei
                        Continue For

                    Case 11, 12, 13, 14, 15, 16, 17, 18
                        KazeiShiireKamotsuInfoRow.ShiharaiTaikagakuKazei += drs1(idx).ZeikomiTorihikiKingakuKazei
                        KazeiShiireKamotsuInfoRow.ShiharaiTaikagakuHiKazei += drs1(idx).ZeikomiTorihikiKingakuHiKazei
                        KazeiShiireKamotsuInfoRow.ShiharaiTaikagaku += drs1(idx).ZeikomiTorihikiKingaku
                    Case Else
                        Continue For
                End Select

                ' The tax totals are added for every row that reaches this point, which means all
                ' handled kinds except 9.
                KazeiShiireKamotsuInfoRow.ShohizeigakuKazei = KazeiShiireKamotsuInfoRow.ShohizeigakuKazei + drs1(idx).ShohizeigakutoKazei
                KazeiShiireKamotsuInfoRow.ShohizeigakuHiKazei = KazeiShiireKamotsuInfoRow.ShohizeigakuHiKazei + drs1(idx).ShohizeigakutoHiKazei
                KazeiShiireKamotsuInfoRow.Shohizeigaku = KazeiShiireKamotsuInfoRow.Shohizeigaku + drs1(idx).Shohizeigakuto

            Next

        Next

        ' KazeiUriageRitsu is stored as a percentage. It is 0 when jigyoKazeiUriagedaka is not
        ' positive, and 100 when it is positive but its sum with hiKazeiYushutsuTotal is not.
        ' Otherwise it is the ratio times 100 through RoundDown with 2 digits, so 0.9 gives 90.
        If jigyoKazeiUriagedaka <= 0 Then
            ' 課税売上割合が0%以下の場合
            KazeiShiireKamotsuInfoRow.KazeiUriageRitsu = 0
        ElseIf 0 < jigyoKazeiUriagedaka AndAlso jigyoKazeiUriagedaka + hiKazeiYushutsuTotal <= 0 Then
            ' 課税売上割合が100%の場合
            KazeiShiireKamotsuInfoRow.KazeiUriageRitsu = 100
        Else
            ' 課税売上割合が0%より大きく100未満の場合
            KazeiShiireKamotsuInfoRow.KazeiUriageRitsu = Framework.Library.Math.RoundDown(kazeiuriageRitsu * 100, 2)

            ' The percentage is capped at 100, because the ratio can exceed 1 when
            ' hiKazeiYushutsuTotal is negative.
            If 100 < KazeiShiireKamotsuInfoRow.KazeiUriageRitsu Then
                KazeiShiireKamotsuInfoRow.KazeiUriageRitsu = 100
            End If

        End If

        ' The row is added only after every field is set, and the returned data holds it next to
        ' the merged GyoKbn 0 purchase rows.
        zaiShohizeiUchiwakeData.CZaiKazeiShiireKamotsuInfoData.C_ZaiKazeiShiireKamotsuInfo.AddC_ZaiKazeiShiireKamotsuInfoRow(KazeiShiireKamotsuInfoRow)

        Return zaiShohizeiUchiwakeData

    End Function

End Class
