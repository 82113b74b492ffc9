' Keeps monthly account balances in typed DataSets consistent and checks them. It sums debit-side
' and credit-side balances per month, and converts between a month's balance and its movement
' (HasseiGaku) for account and sub-account rows, and separately for department rows.
' ZandakaToHasseiCalc derives one month's movement from the edited balance and then hands off to
' HasseiToZandakaCalc in continuous-month style. That method splits the movement into debit and
' credit parts and reruns the running balances from that month through month 13. The Bumon pair
' works the same way on department rows. Every figure is computed twice, once in the plain columns
' and once in the parallel KessanNashi columns. Month 0 stands for the opening balance
' (KishuZandaka) and months 1 to 13 map to the numbered columns.
Option Explicit On
Option Strict Off

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.BusinessLogic

Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Fw2
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 残高系のビジネスロジッククラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiMsZandakaKeiLogic
    Inherits BusinessLogicBase

#Region "クラスメンバー変数定義"

    ''' <summary>入力形式（月別）</summary>
    Private Const InputStyleTsukibetsu As String = "0"
    ''' <summary>入力形式（連続月）</summary>
    Private Const InputStyleRengetsu As String = "1"

    ''' <summary>借貸区分（借(0)）</summary>
    Private Const KariKashiKbnKarikata As String = "0"
    ''' <summary>借貸区分（貸(1)）</summary>
    Private Const KariKashiKbnKashikata As String = "1"

    ''' <summary>期首の月数値</summary>
    Private Const TsukisuKisyu As Integer = 0

    ''' <summary>月数値の先頭</summary>
    Private Const Tsuki1 As Integer = 1

    ''' <summary>金額初期化値</summary>
    Private Const KingakuClear As Decimal = 0

#End Region

#Region "クラスメソッド"

    ''' <summary>
    ''' 貸借累計の計算を行う
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキストデータ</param>
    ''' <param name="CZaiKamokuZandaka">科目残高</param>
    ''' <param name="tsukisu">月数</param>
    ''' <returns>貸借累計データ(ZaiMsZandakaKariKashiSumData)</returns>
    ''' <remarks></remarks>
    Public Function KariKashiGokeiCalc(ByVal userContext As UserContextData, _
                                          ByVal CZaiKamokuZandaka As CZaiKamokuZandakaData, _
                                          ByVal tsukisu() As Integer) As ZaiMsZandakaKariKashiSumData()

        ' Builds one result per requested month, in the same order as tsukisu, so callers can read
        ' results by position. An empty tsukisu array gives an empty result.
        Dim zaiMsZandakaKariKashiSum(tsukisu.Length - 1) As ZaiMsZandakaKariKashiSumData

        '初期化処理
        For i As Integer = 0 To tsukisu.Length - 1
            zaiMsZandakaKariKashiSum(i) = New ZaiMsZandakaKariKashiSumData
            zaiMsZandakaKariKashiSum(i).Tsukisu = tsukisu(i)
            ' These zeros are placeholders only; the loop at the end always overwrites both
            ' totals.
            zaiMsZandakaKariKashiSum(i).KarikataZandakaGakuSum = 0
            zaiMsZandakaKariKashiSum(i).KashikataZandakaGakuSum = 0
        Next

        '補助科目を除いた勘定科目を抽出
        Dim whereSb As New System.Text.StringBuilder
        ' Only rows without a sub-account code are summed, so each account enters the totals once
        ' through its main row and not again through its sub-account rows.
        whereSb.Append("HojoCode is null")
        ' The filter expression is sent as a string to DataTable.Select, which returns matching
        ' rows in table order.
        Dim zaiKamokuZandakaRows As DataRow() = DirectCast(CZaiKamokuZandaka.C_ZaiKamokuZandaka, DataTable).Select(whereSb.ToString())

        '月数（期首～13月）ごとの合計値
        Dim karikataKishHasseiGakuSum(14) As Decimal
        ' Both arrays are indexed by month number: 0 holds opening balances and 1 to 13 hold the
        ' Zandaka1 to Zandaka13 totals.
        Dim kashikataKishHasseiGakuSum(14) As Decimal

        ' Each main row adds its opening balance and all thirteen month balances to one side only.
        ' KariKashiKbn "0" selects the debit side, and any other value falls to the credit side.
        For Each zaiKamokuZandakaRow As DataRow In zaiKamokuZandakaRows

            '期首の集計処理
            If NStr(zaiKamokuZandakaRow.Item("KariKashiKbn")).Equals(Me.KariKashiKbnKarikata) Then
                karikataKishHasseiGakuSum(TsukisuKisyu) = _
                    NDec(karikataKishHasseiGakuSum(TsukisuKisyu)) + NDec(zaiKamokuZandakaRow.Item("KishuZandaka"))
            Else
                kashikataKishHasseiGakuSum(TsukisuKisyu) = _
                    NDec(kashikataKishHasseiGakuSum(TsukisuKisyu)) + NDec(zaiKamokuZandakaRow.Item("KishuZandaka"))
            End If

            '各月の集計処理
            For j As Integer = 1 To 13
                ' The side test is repeated for every month, but its outcome is the same for all
                ' thirteen months of one row.
                If NStr(zaiKamokuZandakaRow.Item("KariKashiKbn")).Equals(Me.KariKashiKbnKarikata) Then
                    ' The column name is built from the month number, so the table must have
                    ' columns Zandaka1 through Zandaka13.
                    karikataKishHasseiGakuSum(j) = _
                        NDec(karikataKishHasseiGakuSum(j)) + NDec(zaiKamokuZandakaRow.Item("Zandaka" & j))
                Else
                    kashikataKishHasseiGakuSum(j) = _
                        NDec(kashikataKishHasseiGakuSum(j)) + NDec(zaiKamokuZandakaRow.Item("Zandaka" & j))
                End If
            Next j

        Next zaiKamokuZandakaRow

        ' Each requested month reads its totals straight from the arrays. For example, two debit
        ' rows with Zandaka3 of 100 and 250 and one credit row with Zandaka3 of 80 give, for
        ' tsukisu {3}, a debit total of 350 and a credit total of 80. A month number outside 0 to
        ' 14 raises IndexOutOfRangeException here.
        For k As Integer = 0 To tsukisu.Length - 1
            zaiMsZandakaKariKashiSum(k).KarikataZandakaGakuSum = karikataKishHasseiGakuSum(zaiMsZandakaKariKashiSum(k).Tsukisu)
            zaiMsZandakaKariKashiSum(k).KashikataZandakaGakuSum = kashikataKishHasseiGakuSum(zaiMsZandakaKariKashiSum(k).Tsukisu)
        Next

        Return zaiMsZandakaKariKashiSum
    End Function

    ''' <summary>
    ''' 科目残高計算（残高から発生額に切り替え）処理
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキストデータ</param>
    ''' <param name="kamokuZandaka">科目残高データ(CZaiKamokuZandakaData)</param>
    ''' <param name="kamokuNaibuID">科目内部ID</param>
    ''' <param name="hojoNaibuID">補助内部ID</param>
    ''' <param name="tsukisu">月数</param>
    ''' <returns>科目残高データ(CZaiKamokuZandakaData)</returns>
    ''' <remarks></remarks>
    Public Function ZandakaToHasseiCalc(ByVal userContext As UserContextData, _
                                        ByVal kamokuZandaka As CZaiKamokuZandakaData, _
                                        ByVal kamokuNaibuID As Integer, _
                                        ByVal hojoNaibuID As Object, _
                                        ByVal tsukisu As Integer) As CZaiKamokuZandakaData

        '月数範囲外なら例外発生
        If tsukisu < 0 OrElse 13 < tsukisu Then
            ' Month 0 is accepted here because an edit to the opening balance also has to be
            ' pushed through all later months.
            Throw New Pap05Exception("月数が0～13の範囲外です。")
        End If

        Dim i As Integer = 0
        Dim index As Integer
        Dim row As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

        '画面で表示中の科目のデータを抽出
        For i = 0 To kamokuZandaka.C_ZaiKamokuZandaka.Count - 1

            ' Linear scan for the single row matching both the account ID and the sub-account ID
            ' passed in.
            row = kamokuZandaka.C_ZaiKamokuZandaka(i)
            '科目内部IDが等しいか
            If row.KamokuNaibuID.Equals(kamokuNaibuID) Then
                '補助内部IDがDBNullであり、データ中の補助内部IDもDBNullならbreak
                If IsDBNull(hojoNaibuID) AndAlso row.IsHojoNaibuIDNull Then
                    ' A DBNull sub-account ID selects the account's main row, the one whose
                    ' HojoNaibuID is null.
                    Exit For
                    '補助内部IDさえ一致すればよい
                ElseIf Not IsDBNull(hojoNaibuID) AndAlso _
                        Not row.IsHojoNaibuIDNull AndAlso _
                        row.HojoNaibuID = DirectCast(hojoNaibuID, Integer) Then

                    ' DirectCast requires hojoNaibuID to be a boxed Integer; any other boxed
                    ' numeric type raises InvalidCastException before a match can be made.
                    Exit For
                End If
            End If

        Next
        ' When the loop runs to the end without Exit For, i finishes at Count, and that value
        ' serves as the "not found" marker.
        index = i

        '該当データがゼロ件の場合でもすべてのデータを読み込んでいるため、ありえないが
        If index.Equals(kamokuZandaka.C_ZaiKamokuZandaka.Count) Then
            ' This check also covers an empty table: i stays 0, equal to Count, and row was never
            ' assigned.
            Throw New Pap05Exception("科目残高テーブルから勘定（補助）科目のデータを抽出できませんでした。")
        End If

        '月数ごとに残高から発生額を計算する
        Select Case tsukisu

            ' No movement is derived for month 0. The recalculation called below reruns months 1
            ' to 13 from the new opening balance instead.
            Case TsukisuKisyu
                '期首は発生額を計算しない

            Case Tsuki1
                '1月の発生額は期首残高との差額
                row.HasseiGaku1 = NDec(row.Zandaka1) - NDec(row.KishuZandaka)
                ' The KessanNashi movement for month 1 is also taken against KishuZandaka, because
                ' the row has no separate KessanNashi opening balance.
                row.HasseiGaku1KessanNashi = NDec(row.Zandaka1KessanNashi) - NDec(row.KishuZandaka)

            ' For months 2 to 13 the movement is the change from the previous month, read through
            ' name-built columns. For example, Zandaka5 of 800 and Zandaka4 of 650 give
            ' HasseiGaku5 of 150.
            Case Else
                '2月以降の発生額は前月残高との差額
                row.Item("HasseiGaku" & tsukisu.ToString) = NDec(row.Item("Zandaka" & tsukisu.ToString)) - NDec(row.Item("Zandaka" & (tsukisu - 1).ToString))
                row.Item(String.Format("HasseiGaku{0}KessanNashi", tsukisu)) = NDec(row.Item(String.Format("Zandaka{0}KessanNashi", tsukisu))) - NDec(row.Item(String.Format("Zandaka{0}KessanNashi", tsukisu - 1)))
        End Select

        '念のため計算処理を呼ぶ（手入力と同じ処理）
        kamokuZandaka = HasseiToZandakaCalc(userContext, kamokuZandaka, kamokuNaibuID, hojoNaibuID, tsukisu, Me.InputStyleRengetsu)

        ' The same dataset instance passed in comes back, changed in place. HasseiToZandakaCalc
        ' has split the new movement by its sign and recomputed balances from this month on. Later
        ' months keep their stored movements, so raising Zandaka3 from 500 to 600 with a
        ' HasseiGaku4 of 50 makes Zandaka4 become 650.
        Return kamokuZandaka

    End Function

    ''' <summary>
    ''' 部門別科目残高計算（残高から発生額に切り替え）処理
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキストデータ</param>
    ''' <param name="bumonZandaka">部門残高データ(CZaiBumonZandakaData)</param>
    ''' <param name="bumonNaibuID">部門内部ID</param>
    ''' <param name="kamokuNaibuID">科目内部ID</param>
    ''' <param name="tsukisu">月数</param>
    ''' <returns>部門残高データ(CZaiBumonZandakaData)</returns>
    ''' <remarks></remarks>
    Public Function BumonZandakaToHasseiCalc(ByVal userContext As UserContextData, _
                                          ByVal bumonZandaka As CZaiBumonZandakaData, _
                                          ByVal bumonNaibuID As Integer, _
                                          ByVal kamokuNaibuID As Integer, _
                                          ByVal tsukisu As Integer) As CZaiBumonZandakaData

        '月数範囲外なら例外発生
        If tsukisu < 1 Or 13 < tsukisu Then
            ' Department rows carry no opening-balance month, so only months 1 to 13 are allowed.
            Throw New Pap05Exception("月数が1～13の範囲外です。")
        End If

        ' The typed table's primary-key lookup returns Nothing when no row has this department and
        ' account pair.
        Dim row As DataRow = bumonZandaka.C_ZaiBumonZandaka.FindByBumonNaibuIDKamokuNaibuID(bumonNaibuID, kamokuNaibuID)

        If row Is Nothing Then
            Throw New Pap05Exception("部門別残高テーブルから、部門内部ID・勘定科目IDのデータを抽出できませんでした。")
        End If


        Dim ZandakaNow As Decimal
        Dim ZandakaBefore As Decimal

        ZandakaNow = 0
        ZandakaBefore = 0
        '月数ごとに当月残高と前月残高を取得する
        If tsukisu.Equals(TsukisuKisyu) Then
            '期首は計算しない
        ElseIf tsukisu.Equals(Tsuki1) Then
            ' The previous balance for month 1 is taken as 0. This matches
            ' BumonHasseiToZandakaCalc, which sets Zandaka1 equal to HasseiGaku1 for department
            ' rows.
            ZandakaNow = NDec(row.Item("Zandaka" & tsukisu))
            ZandakaBefore = 0
        Else
            ZandakaNow = NDec(row.Item("Zandaka" & tsukisu))
            ZandakaBefore = NDec(row.Item("Zandaka" & (tsukisu - 1)))
        End If
        '発生額設定
        Dim wHasseiGaku As Decimal
        Dim bumonZandakaDs As CZaiBumonZandakaData
        ' The plain movement comes from the balances fetched above. The KessanNashi movement on
        ' the next line repeats the same rule with its own columns, again using 0 for month 1.
        wHasseiGaku = ZandakaNow - ZandakaBefore
        row.Item("HasseiGaku" & tsukisu) = wHasseiGaku
        ' Each movement column takes the difference of its own balances. For example,
        ' Zandaka4 of 900 and Zandaka3 of 650 give HasseiGaku4 of 250.
        row.Item(String.Format("HasseiGaku{0}KessanNashi", tsukisu)) = NDec(row.Item(String.Format("Zandaka{0}KessanNashi", tsukisu))) - If(tsukisu.Equals(Tsuki1), 0D, NDec(row.Item(String.Format("Zandaka{0}KessanNashi", tsukisu - 1))))

        '念のため計算処理を呼ぶ（手入力と同じ処理）
        bumonZandakaDs = BumonHasseiToZandakaCalc(userContext, bumonZandaka, bumonNaibuID, kamokuNaibuID, tsukisu, Me.InputStyleRengetsu)
        ' The department dataset passed in is returned, after BumonHasseiToZandakaCalc has split
        ' the movement by sign and rerun the balances from this month through 13.
        Return bumonZandakaDs

    End Function

    ''' <summary>
    ''' 科目残高補助再計算後エラーチェック処理
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキストデータ</param>
    ''' <param name="zaiKamokuZandaka">科目残高データ(CZaiKamokuZandakaData)</param>
    ''' <param name="tsukisu">月数</param>
    ''' <returns>エラーデータ(ZaiMsZandakaKamokuSagakuCheckErrorData)</returns>
    ''' <remarks></remarks>
    Public Function CheckKamokuHojoSagaku(ByVal userContext As UserContextData, _
                                          ByVal zaiKamokuZandaka As CZaiKamokuZandakaData, _
                                          ByVal tsukisu() As Integer) As ZaiMsZandakaKamokuSagakuCheckErrorData

        ' One error object is filled and returned at the first mismatch found. When every
        ' comparison agrees, the method returns Nothing instead.
        Dim errorData As New ZaiMsZandakaKamokuSagakuCheckErrorData

        Dim existsHojoRow As Boolean
        Dim sortSb As New System.Text.StringBuilder
        sortSb.Append("KamokuNaibuID ASC, HojoNaibuID ASC")
        ' Rows are sorted by account and then sub-account. A null HojoNaibuID sorts ahead of
        ' values in an ascending DataTable sort, so each account's main row comes before its
        ' sub-account rows, and the grouping logic below depends on that order.
        Dim zaiKamokuZandakaRows As DataRow() = DirectCast(zaiKamokuZandaka.C_ZaiKamokuZandaka, DataTable).Select("", sortSb.ToString())

        ' An ID of 0 means "no account seen yet", so the first row starts a new group as long as
        ' no account uses ID 0.
        Dim temporaryKamokuNaibuID As Integer = 0
        Dim temporaryKanjoZandaka As Decimal = 0
        Dim temporaryHojoZandakaSum As Decimal = 0
        Dim targetZandaka As String = ""

        ' Months are checked in the order given, and the first mismatch ends the method. An
        ' out-of-range month throws only when it is reached, after the earlier months have already
        ' been checked.
        For i As Integer = 0 To tsukisu.Length - 1

            '月数の範囲チェック
            If tsukisu(i) < 0 Or 13 < tsukisu(i) Then
                Throw New Pap05Exception("月数が0～13の範囲外です。")
            End If

            '月数に対応する残高項目をセット
            If tsukisu(i).Equals(Tsuki1 - 1) Then
                '月数が0の場合、期首残高をターゲットとする
                targetZandaka = "KishuZandaka"
            Else
                '月数が0以外の場合、その月の残高をターゲットとする
                targetZandaka = "Zandaka" & tsukisu(i)
            End If

            '科目内部ID、補助内部IDの順に並んでいるため、主勘定の行の後に補助科目の行が続く
            For j As Integer = 0 To zaiKamokuZandakaRows.Length - 1

                ' The same account ID as the current group means this row continues it, so the row
                ' must be a sub-account row.
                If temporaryKamokuNaibuID = NInt(zaiKamokuZandakaRows(j).Item("KamokuNaibuID")) Then

                    If zaiKamokuZandakaRows(j).Item("HojoNaibuID") Is System.DBNull.Value Then
                        ' A second main row for the same account breaks the expected layout of one
                        ' main row followed by its sub rows.
                        Throw New Pap05Exception("科目残高テーブルの主勘定残高、補助残高の構成でエラーが発生しました。")
                    End If
                    '補助科目の残高を合計する
                    temporaryHojoZandakaSum += NDec(zaiKamokuZandakaRows(j).Item(targetZandaka))

                    ' This flag ensures that only accounts with at least one sub-account row are
                    ' compared. Accounts standing alone are never flagged.
                    existsHojoRow = True
                Else
                    '前の主勘定の残高と補助残高合計の比較
                    If existsHojoRow AndAlso temporaryKanjoZandaka <> temporaryHojoZandakaSum Then
                        ' A new account ID closes the previous group. Row j-1 is that group's last
                        ' row, so its code and name identify the account reported. For example, a
                        ' main balance of 1000 against sub balances of 600 and 350 reports 1000
                        ' and 950.
                        errorData.ErrorKamokuNaibuID = temporaryKamokuNaibuID
                        errorData.ErrorKamokuCode = NInt(zaiKamokuZandakaRows(j - 1).Item("KamokuCode"))
                        errorData.ErrorHyojiName = NStr(zaiKamokuZandakaRows(j - 1).Item("KamokuHyojiName"))
                        errorData.KanjoZandaka = temporaryKanjoZandaka
                        errorData.HojoZandakaSum = temporaryHojoZandakaSum
                        errorData.Tsukisu = tsukisu(i)
                        errorData.MessageID = "Zai_Con_DifferenceHojo"

                        Return errorData
                    End If
                    ' Every new group has to open with its main row; a sub-account row arriving
                    ' first throws.
                    If zaiKamokuZandakaRows(j).Item("HojoNaibuID") Is System.DBNull.Value Then
                        temporaryKanjoZandaka = NDec(zaiKamokuZandakaRows(j).Item(targetZandaka))
                        existsHojoRow = False
                    Else
                        Throw New Pap05Exception("科目残高テーブルの主勘定残高、補助残高の構成でエラーが発生しました。")
                    End If
                    '補助残高合計の初期化
                    temporaryHojoZandakaSum = 0
                    '主科目の内部ID記憶
                    temporaryKamokuNaibuID = NInt(zaiKamokuZandakaRows(j).Item("KamokuNaibuID"))

                End If
            Next

            ' The loop closes a group only when the next account begins, so the last account in
            ' the sorted rows is compared here, using the last row for its code and name.
            If existsHojoRow AndAlso temporaryKanjoZandaka <> temporaryHojoZandakaSum Then
                errorData.ErrorKamokuNaibuID = temporaryKamokuNaibuID
                errorData.ErrorKamokuCode = NInt(zaiKamokuZandakaRows(zaiKamokuZandakaRows.Length - 1).Item("KamokuCode"))
                errorData.ErrorHyojiName = NStr(zaiKamokuZandakaRows(zaiKamokuZandakaRows.Length - 1).Item("KamokuHyojiName"))
                errorData.KanjoZandaka = temporaryKanjoZandaka
                errorData.HojoZandakaSum = temporaryHojoZandakaSum
                errorData.Tsukisu = tsukisu(i)
                errorData.MessageID = "Zai_Con_DifferenceHojo"

                Return errorData
            End If

            '1ループ（月数）終了後で初期化処理
            temporaryKamokuNaibuID = 0
            ' existsHojoRow is not reset between months. Zeroing both totals makes the first
            ' comparison of the next month compare 0 with 0, so it cannot report an error.
            temporaryKanjoZandaka = 0
            temporaryHojoZandakaSum = 0

        Next

        ' Nothing means every requested month matched for every account that has sub-account rows.
        Return Nothing

    End Function

    ''' <summary>
    ''' 科目残高計算（発生額から残高に切り替え）処理
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキストデータ</param>
    ''' <param name="kamokuZandaka">科目残高データ(CZaiKamokuZandakaData)</param>
    ''' <param name="kamokuNaibuID">科目内部ID</param>
    ''' <param name="hojoNaibuID">補助内部ID</param>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="inputStyle">入力形式（0：一ヶ月ごと入力 | 1：連続入力）</param>
    ''' <returns>科目残高データ(CZaiKamokuZandakaData)</returns>
    ''' <remarks></remarks>
    Public Function HasseiToZandakaCalc(ByVal userContext As UserContextData, _
                                        ByVal kamokuZandaka As CZaiKamokuZandakaData, _
                                        ByVal kamokuNaibuID As Integer, _
                                        ByVal hojoNaibuID As Object, _
                                        ByVal tsukisu As Integer, _
                                        ByVal inputStyle As String) As CZaiKamokuZandakaData

        '月数範囲外なら例外発生
        If tsukisu < 0 OrElse 13 < tsukisu Then
            ' Month 0 is allowed so that a changed opening balance can be pushed through all
            ' months.
            Throw New Pap05Exception("月数が0～13の範囲外です。")
        End If

        Dim i As Integer = 0
        Dim count As Integer
        Dim row As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

        '画面で入力された科目のデータを抽出
        For i = 0 To kamokuZandaka.C_ZaiKamokuZandaka.Count - 1

            row = kamokuZandaka.C_ZaiKamokuZandaka(i)
            '科目内部IDが等しいか
            If row.KamokuNaibuID.Equals(kamokuNaibuID) Then
                '補助内部IDがDBNullであり、データ中の補助内部IDもDBNullならbreak
                If IsDBNull(hojoNaibuID) AndAlso row.IsHojoNaibuIDNull Then
                    Exit For
                    '補助内部IDさえ一致すればよい
                ElseIf Not IsDBNull(hojoNaibuID) AndAlso _
                        Not row.IsHojoNaibuIDNull AndAlso _
                        row.HojoNaibuID = CInt(hojoNaibuID) Then

                    ' CInt converts any numeric boxed value, so any numeric sub-account ID matches
                    ' here.
                    Exit For
                End If
            End If

        Next
        ' As in the other searches, finishing the loop leaves count equal to Count, which marks
        ' "no row found".
        count = i

        '該当データがゼロ件の場合でもすべてのデータを読み込んでいるため、ありえないが
        If count.Equals(kamokuZandaka.C_ZaiKamokuZandaka.Count) Then
            Throw New Pap05Exception("科目残高テーブルから、画面で修正した勘定（補助）科目のデータを抽出できませんでした。")
        End If

        ' For month 0 there is no debit or credit split to derive; only the balance rerun below
        ' applies.
        If tsukisu.Equals(TsukisuKisyu) Then
            '期首は借貸無しデータなのでなにもしない
        Else

            '入力形式が一ヶ月ごとの場合
            If inputStyle.Equals(Me.InputStyleTsukibetsu) Then
                '借方発生額と貸方発生額の差額を発生額とする
                If row.KariKashiKbn.Equals(Me.KariKashiKbnKarikata) Then

                    ' In per-month input the debit and credit parts are the source and the net
                    ' movement is derived from them. For a debit-natured account, a debit of 300
                    ' and a credit of 120 give HasseiGaku 180. Rows with any other KariKashiKbn
                    ' keep their movement unchanged.
                    row.Item("HasseiGaku" & tsukisu.ToString) = _
                        NDec(row.Item("KarikataHasseiGaku" & tsukisu.ToString)) - _
                        NDec(row.Item("KashikataHasseiGaku" & tsukisu.ToString))

                    row.Item(String.Format("HasseiGaku{0}KessanNashi", tsukisu)) = _
                        NDec(row.Item(String.Format("KarikataHasseiGaku{0}KessanNashi", tsukisu))) - _
                        NDec(row.Item(String.Format("KashikataHasseiGaku{0}KessanNashi", tsukisu)))

                ElseIf row.KariKashiKbn.Equals(Me.KariKashiKbnKashikata) Then

                    ' For a credit-natured account the sign is reversed, so a credit of 300 and a
                    ' debit of 120 give 180.
                    row.Item("HasseiGaku" & tsukisu.ToString) = _
                        NDec(row.Item("KashikataHasseiGaku" & tsukisu.ToString)) - _
                        NDec(row.Item("KarikataHasseiGaku" & tsukisu.ToString))

                    row.Item(String.Format("HasseiGaku{0}KessanNashi", tsukisu)) = _
                        NDec(row.Item(String.Format("KashikataHasseiGaku{0}KessanNashi", tsukisu))) - _
                        NDec(row.Item(String.Format("KarikataHasseiGaku{0}KessanNashi", tsukisu)))

                End If
                '入力形式が連続月(入力)形式の場合
            ElseIf inputStyle.Equals(Me.InputStyleRengetsu) Then
                '発生額の符号により借方発生額と貸方発生額に振り分ける
                If row.KariKashiKbn.Equals(Me.KariKashiKbnKarikata) Then
                    ' In continuous input the net movement is the source, and it is split by sign.
                    ' Zero counts as non-negative, so it produces zeros on both sides.
                    If KingakuClear <= NDec(row.Item("HasseiGaku" & tsukisu.ToString)) Then
                        row.Item("KarikataHasseiGaku" & tsukisu.ToString) = NDec(row.Item("HasseiGaku" & tsukisu.ToString))
                        row.Item("KashikataHasseiGaku" & tsukisu.ToString) = 0
                        row.Item(String.Format("KarikataHasseiGaku{0}KessanNashi", tsukisu)) = NDec(row.Item(String.Format("HasseiGaku{0}KessanNashi", tsukisu)))
                        row.Item(String.Format("KashikataHasseiGaku{0}KessanNashi", tsukisu)) = 0
                    ElseIf NDec(row.Item("HasseiGaku" & tsukisu.ToString)) < KingakuClear Then
                        row.Item("KarikataHasseiGaku" & tsukisu.ToString) = 0
                        ' A negative movement on a debit-natured account is moved to the credit
                        ' side as a positive amount.
                        row.Item("KashikataHasseiGaku" & tsukisu.ToString) = Math.Abs(NDec(row.Item("HasseiGaku" & tsukisu.ToString)))
                        row.Item(String.Format("KarikataHasseiGaku{0}KessanNashi", tsukisu)) = 0
                        ' The side for the KessanNashi pair is chosen by the sign of HasseiGaku,
                        ' not by the sign of the KessanNashi movement itself.
                        row.Item(String.Format("KashikataHasseiGaku{0}KessanNashi", tsukisu)) = Math.Abs(NDec(row.Item(String.Format("HasseiGaku{0}KessanNashi", tsukisu))))
                    End If

                ElseIf row.KariKashiKbn.Equals(Me.KariKashiKbnKashikata) Then
                    ' For credit-natured accounts a non-negative movement goes to the credit side.
                    If KingakuClear <= NDec(row.Item("HasseiGaku" & tsukisu.ToString)) Then
                        row.Item("KarikataHasseiGaku" & tsukisu.ToString) = 0
                        row.Item("KashikataHasseiGaku" & tsukisu.ToString) = NDec(row.Item("HasseiGaku" & tsukisu.ToString))
                        row.Item(String.Format("KarikataHasseiGaku{0}KessanNashi", tsukisu)) = 0
                        row.Item(String.Format("KashikataHasseiGaku{0}KessanNashi", tsukisu)) = NDec(row.Item(String.Format("HasseiGaku{0}KessanNashi", tsukisu)))
                    ElseIf NDec(row.Item("HasseiGaku" & tsukisu.ToString)) < KingakuClear Then
                        ' A negative movement goes to the debit side as its absolute value. For
                        ' example, HasseiGaku -70 gives a debit of 70 and a credit of 0.
                        row.Item("KarikataHasseiGaku" & tsukisu.ToString) = Math.Abs(NDec(row.Item("HasseiGaku" & tsukisu.ToString)))
                        row.Item("KashikataHasseiGaku" & tsukisu.ToString) = 0
                        row.Item(String.Format("KarikataHasseiGaku{0}KessanNashi", tsukisu)) = Math.Abs(NDec(row.Item(String.Format("HasseiGaku{0}KessanNashi", tsukisu))))
                        row.Item(String.Format("KashikataHasseiGaku{0}KessanNashi", tsukisu)) = 0
                    End If

                End If
            End If

        End If

        '残高計算
        Dim startTsukisu As Integer = tsukisu

        '初期化による呼出の場合は、１月～１３月の残高計算処理
        If tsukisu.Equals(TsukisuKisyu) Then
            ' A call for month 0 reruns every month, because month 1 depends on the opening
            ' balance.
            startTsukisu = Tsuki1
        End If

        ' Only this month and later months are rewritten; earlier balances stay as stored. Any
        ' inputStyle value other than "0" or "1" skips the split above but still reaches this
        ' rerun.
        For i = startTsukisu To 13
            If Not i.Equals(Tsuki1) Then
                row.Item("Zandaka" & i.ToString) = NDec(row.Item("Zandaka" & (i - 1).ToString)) + NDec(row.Item("HasseiGaku" & i.ToString))
                row.Item(String.Format("Zandaka{0}KessanNashi", i)) = NDec(row.Item(String.Format("Zandaka{0}KessanNashi", i - 1))) + NDec(row.Item(String.Format("HasseiGaku{0}KessanNashi", i)))
            Else
                ' Month 1 builds on KishuZandaka for both the plain and KessanNashi columns. For
                ' example, an opening balance of 1000 with HasseiGaku1 of 200 and HasseiGaku2 of
                ' -50 gives Zandaka1 1200 and Zandaka2 1150.
                row.Item("Zandaka" & i.ToString) = NDec(row.Item("KishuZandaka")) + NDec(row.Item("HasseiGaku" & i.ToString))
                row.Item(String.Format("Zandaka{0}KessanNashi", i)) = NDec(row.Item("KishuZandaka")) + NDec(row.Item(String.Format("HasseiGaku{0}KessanNashi", i)))
            End If
        Next


        '計算後テーブルの返却
        Return kamokuZandaka

    End Function

    ''' <summary>
    ''' 部門別科目残高計算（発生額から残高に切り替え）処理
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキストデータ</param>
    ''' <param name="bumonZandaka">部門科目残高データ(CZaiBumonZandakaData)</param>
    ''' <param name="bumonNaibuID">部門内部ID</param>
    ''' <param name="kamokuNaibuID">科目内部ID</param>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="inputStyle">入力形式（0：一ヶ月ごと入力 | 1：連続入力）</param>
    ''' <returns>科目残高データ(CZaiBumonZandakaData)</returns>
    ''' <remarks></remarks>
    Public Function BumonHasseiToZandakaCalc(ByVal userContext As UserContextData, _
                                        ByVal bumonZandaka As CZaiBumonZandakaData, _
                                        ByVal bumonNaibuID As Integer, _
                                        ByVal kamokuNaibuID As Integer, _
                                        ByVal tsukisu As Integer, _
                                        ByVal inputStyle As String) As CZaiBumonZandakaData

        '月数範囲外なら例外発生
        If tsukisu < 1 OrElse 13 < tsukisu Then
            ' Department rows start at month 1; there is no opening-balance month to rerun from.
            Throw New Pap05Exception("月数が1～13の範囲外です。")
        End If

        Dim i As Integer = 0
        Dim count As Integer
        Dim row As CZaiBumonZandakaData.C_ZaiBumonZandakaRow

        '画面で入力された科目のデータを抽出
        For i = 0 To bumonZandaka.C_ZaiBumonZandaka.Count - 1

            ' Linear scan for the row with both the department ID and the account ID requested.
            row = bumonZandaka.C_ZaiBumonZandaka(i)
            '部門内部ID、科目内部IDが等しいか
            If row.BumonNaibuID.Equals(bumonNaibuID) Then
                If row.KamokuNaibuID.Equals(kamokuNaibuID) Then
                    Exit For
                End If
            End If

        Next
        ' Finishing the loop leaves count equal to Count, which marks "no row found".
        count = i

        '該当データがゼロ件の場合でもすべてのデータを読み込んでいるため、ありえないが
        If count.Equals(bumonZandaka.C_ZaiBumonZandaka.Count) Then
            Throw New Pap05Exception("部門残高テーブルから、画面で修正した勘定科目の残高データを抽出できませんでした。")
        End If
        '入力形式が一ヶ月ごとの場合
        If inputStyle.Equals(Me.InputStyleTsukibetsu) Then
            '借方発生額と貸方発生額の差額を発生額とする
            If row.KariKashiKbn.Equals(Me.KariKashiKbnKarikata) Then

                ' The per-month split works as in HasseiToZandakaCalc: the net movement is the
                ' account's own side minus the opposite side, and rows with any other KariKashiKbn
                ' are left unchanged.
                row.Item("HasseiGaku" & tsukisu.ToString) = _
                    NDec(row.Item("KarikataHasseiGaku" & tsukisu.ToString)) - _
                    NDec(row.Item("KashikataHasseiGaku" & tsukisu.ToString))

                row.Item(String.Format("HasseiGaku{0}KessanNashi", tsukisu)) = _
                    NDec(row.Item(String.Format("KarikataHasseiGaku{0}KessanNashi", tsukisu))) - _
                    NDec(row.Item(String.Format("KashikataHasseiGaku{0}KessanNashi", tsukisu)))

            ElseIf row.KariKashiKbn.Equals(Me.KariKashiKbnKashikata) Then

                row.Item("HasseiGaku" & tsukisu.ToString) = _
                    NDec(row.Item("KashikataHasseiGaku" & tsukisu.ToString)) - _
                    NDec(row.Item("KarikataHasseiGaku" & tsukisu.ToString))

                row.Item(String.Format("HasseiGaku{0}KessanNashi", tsukisu)) = _
                    NDec(row.Item(String.Format("KashikataHasseiGaku{0}KessanNashi", tsukisu))) - _
                    NDec(row.Item(String.Format("KarikataHasseiGaku{0}KessanNashi", tsukisu)))

            End If
            '入力形式が連続月(入力)形式の場合
        ElseIf inputStyle.Equals(Me.InputStyleRengetsu) Then
            '発生額の符号により借方発生額と貸方発生額に振り分ける
            If row.KariKashiKbn.Equals(Me.KariKashiKbnKarikata) Then
                ' As for accounts, the split follows the sign of HasseiGaku. Zero is treated as
                ' non-negative, and negative amounts move to the opposite side as absolute values.
                If KingakuClear <= NDec(row.Item("HasseiGaku" & tsukisu.ToString)) Then
                    row.Item("KarikataHasseiGaku" & tsukisu.ToString) = NDec(row.Item("HasseiGaku" & tsukisu.ToString))
                    row.Item("KashikataHasseiGaku" & tsukisu.ToString) = 0
                    row.Item(String.Format("KarikataHasseiGaku{0}KessanNashi", tsukisu)) = NDec(row.Item(String.Format("HasseiGaku{0}KessanNashi", tsukisu)))
                    row.Item(String.Format("KashikataHasseiGaku{0}KessanNashi", tsukisu)) = 0
                ElseIf NDec(row.Item("HasseiGaku" & tsukisu.ToString)) < KingakuClear Then
                    row.Item("KarikataHasseiGaku" & tsukisu.ToString) = 0
                    row.Item("KashikataHasseiGaku" & tsukisu.ToString) = Math.Abs(NDec(row.Item("HasseiGaku" & tsukisu.ToString)))
                    row.Item(String.Format("KarikataHasseiGaku{0}KessanNashi", tsukisu)) = 0
                    row.Item(String.Format("KashikataHasseiGaku{0}KessanNashi", tsukisu)) = Math.Abs(NDec(row.Item(String.Format("HasseiGaku{0}KessanNashi", tsukisu))))
                End If

            ElseIf row.KariKashiKbn.Equals(Me.KariKashiKbnKashikata) Then
                If KingakuClear <= NDec(row.Item("HasseiGaku" & tsukisu.ToString)) Then
                    row.Item("KarikataHasseiGaku" & tsukisu.ToString) = 0
                    row.Item("KashikataHasseiGaku" & tsukisu.ToString) = NDec(row.Item("HasseiGaku" & tsukisu.ToString))
                    row.Item(String.Format("KarikataHasseiGaku{0}KessanNashi", tsukisu)) = 0
                    row.Item(String.Format("KashikataHasseiGaku{0}KessanNashi", tsukisu)) = NDec(row.Item(String.Format("HasseiGaku{0}KessanNashi", tsukisu)))
                ElseIf NDec(row.Item("HasseiGaku" & tsukisu.ToString)) < KingakuClear Then
                    row.Item("KarikataHasseiGaku" & tsukisu.ToString) = Math.Abs(NDec(row.Item("HasseiGaku" & tsukisu.ToString)))
                    row.Item("KashikataHasseiGaku" & tsukisu.ToString) = 0
                    row.Item(String.Format("KarikataHasseiGaku{0}KessanNashi", tsukisu)) = Math.Abs(NDec(row.Item(String.Format("HasseiGaku{0}KessanNashi", tsukisu))))
                    row.Item(String.Format("KashikataHasseiGaku{0}KessanNashi", tsukisu)) = 0
                End If

            End If
        End If

        '残高計算
        For i = tsukisu To 13
            ' The running balance starts at the edited month, and each later month adds its stored
            ' movement to the balance before it.
            If Not i.Equals(Me.Tsuki1) Then
                row.Item("Zandaka" & i.ToString) = NDec(row.Item("Zandaka" & (i - 1).ToString)) + NDec(row.Item("HasseiGaku" & i.ToString))
                row.Item(String.Format("Zandaka{0}KessanNashi", i)) = NDec(row.Item(String.Format("Zandaka{0}KessanNashi", i - 1))) + NDec(row.Item(String.Format("HasseiGaku{0}KessanNashi", i)))
            Else
                ' Department rows have no opening balance, so Zandaka1 equals HasseiGaku1. For
                ' example, movements of 300 and 120 give Zandaka1 300 and Zandaka2 420.
                row.Item("Zandaka" & i.ToString) = NDec(row.Item("HasseiGaku" & i.ToString))
                row.Item(String.Format("Zandaka{0}KessanNashi", i)) = NDec(row.Item(String.Format("HasseiGaku{0}KessanNashi", i)))

            End If
        Next

        '計算後テーブルの返却
        Return bumonZandaka

    End Function
#End Region

End Class
