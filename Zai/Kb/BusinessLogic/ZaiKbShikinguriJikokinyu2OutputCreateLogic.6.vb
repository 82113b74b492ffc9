' Aggregates account balances and cash-flow rows for the ShikinGuri output. Balance rows are
' picked from the KamokuZandaka and GokeiKamokuZandaka tables with an OR filter built from master
' IDs. They are then summed per month with a sign, where TotalSeifuKbn or SeifuKbn "P" adds and
' any other value subtracts, and the class field kessanFlg chooses between the plain columns and
' their "KessanNashi" variants. shikinguriDataCreate loads one M_ZaiShikinGuri row per code into
' class fields through ShikinguriInfoData, and GetShunyuGokeiGenYokin and GetShunyuGokeiTegata
' read those fields, so it has to run before them. The class array shoriTsukisu maps a month
' counter to a month number, where 13 is the closing period and the cash-flow getters merge
' columns 12 and 13 for it.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports System.Text
Imports Jalnorex.Ixvorio.Zai.Fw2

Partial Public Class ZaiKbShikinguriJikokinyu2OutputCreateLogic
    Inherits BusinessLogicBase

#Region " 残高変数取得Private関数 "


    ''' <summary>
    ''' 各科目の残高Data行を取得します
    ''' </summary>
    ''' <param name="kanjokamokuData">勘定科目マスタデータ</param>
    ''' <param name="kamokuZandakaData">科目残高データ</param>
    ''' <returns>各科目の残高Data行</returns>
    ''' <remarks></remarks>
    Private Function GetKamokuZanDataRow(ByVal kanjokamokuData As Zai.Fw.Data.ZaiKanjoKamokuData, _
            ByVal kamokuZandakaData As CZaiKamokuZandakaData) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()


        'データが存在しない場合はNothingを返す
        Dim value() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

        '抽出した科目残高データ行をを格納する配列

        Dim strKanjoKamokuZan As New StringBuilder

        ' A Nothing master makes the function return Nothing rather than an empty array, so
        ' callers must handle both; the summing helpers in this class turn Nothing into a total of
        ' 0.
        If kanjokamokuData Is Nothing = False Then

            ' Select() with no filter returns every master row in table order, cast to the typed
            ' row array.
            Dim M_ZaiKanjoKamokuRows As Zai.Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow() = CType(kanjokamokuData.M_ZaiKanjoKamoku.Select(), Zai.Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())

            strKanjoKamokuZan = New StringBuilder

            ' Builds a DataTable filter such as "KamokuNaibuID = 3 OR KamokuNaibuID = 7" for
            ' master IDs 3 and 7; the separator is appended only between terms, so the string
            ' never ends in OR.
            For i As Integer = 0 To M_ZaiKanjoKamokuRows.Length - 1
                strKanjoKamokuZan.Append("KamokuNaibuID = ")
                strKanjoKamokuZan.Append(M_ZaiKanjoKamokuRows(i).KamokuNaibuID.ToString)


                If i < M_ZaiKanjoKamokuRows.Length - 1 Then
                    strKanjoKamokuZan.Append(" OR ")
                End If
            Next

            ' If the master has no rows, no balance rows are selected, since DataTable.Select
            ' with an empty filter would return every row of C_ZaiKamokuZandaka.
            ' The rows come back in table order, not master order.
            If M_ZaiKanjoKamokuRows.Length = 0 Then
                Return New CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow() {}
            End If
            ' Picks the C_ZaiKamokuZandaka rows whose KamokuNaibuID matches any master ID; a
            ' master ID with no balance row adds nothing, so the result can be shorter than the
            ' master.
            Dim C_ZaiKamokuZandakarow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow = CType(kamokuZandakaData.C_ZaiKamokuZandaka.Select(strKanjoKamokuZan.ToString()) _
                                , CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

            Return C_ZaiKamokuZandakarow
        Else
            ' value is never assigned, so this branch returns Nothing.
            Return value
        End If
    End Function


    ''' <summary>
    ''' 各合計科目の残高Data行を取得します
    ''' </summary>
    ''' <param name="gokeiKamokuData">合計科目マスタデータ</param>
    ''' <param name="gokeiKamokuZandakaData">合計科目残高データ</param>
    ''' <returns>各合計科目の残高Data行</returns>
    ''' <remarks></remarks>
    Private Function GetGokeiKamokuZanData(ByVal gokeiKamokuData As Zai.Fw.Data.ZaiGokeiKamokuData, _
         ByVal gokeiKamokuZandakaData As CZaiGokeiKamokuZandakaData) As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()

        ' Uses the same filter scheme as GetKamokuZanDataRow but keyed on GokeiNaibuID, e.g.
        ' "GokeiNaibuID = 2 OR GokeiNaibuID = 5". gokeiKamokuData must not be Nothing, as it is
        ' read without a check. An empty master leaves the filter string empty, which
        ' DataTable.Select treats as no filter at all.
        Dim strGokeiKamokuZan As New StringBuilder

        '抽出した合計科目データ行をを格納する配列
        Dim M_ZaiGokeiKamokuRows As Zai.Fw.Data.ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow() = CType(gokeiKamokuData.M_ZaiGokeiKamoku.Select(), Zai.Fw.Data.ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())

        strGokeiKamokuZan = New StringBuilder

        For i As Integer = 0 To M_ZaiGokeiKamokuRows.Length - 1
            strGokeiKamokuZan.Append("GokeiNaibuID = ")
            strGokeiKamokuZan.Append(M_ZaiGokeiKamokuRows(i).GokeiNaibuID.ToString)


            If i < M_ZaiGokeiKamokuRows.Length - 1 Then
                strGokeiKamokuZan.Append(" OR ")
            End If
        Next

        ' Rows come back in C_ZaiGokeiKamokuZandaka table order, not in master order.
        Dim C_ZaiGokeiKamokuZandakaRows() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow = CType(gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.Select(strGokeiKamokuZan.ToString()) _
                            , CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())

        Return C_ZaiGokeiKamokuZandakaRows
    End Function

    ''' <summary>
    ''' 指定された勘定科目の残高を集計します(金額のみ)
    ''' </summary>
    ''' <param name="kanjoKamokuZandakaRow">勘定科目の残高データ行</param>
    ''' <param name="tsukisu">取得する月数</param>
    ''' <returns>各科目の（月数）月までの残高を合計した金額</returns>
    ''' <remarks></remarks>
    Private Function KanjoKamokuZandakaShukei(ByVal kanjoKamokuZandakaRow() As _
      CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal tsukisu As Integer) As Decimal

        Dim zandaka As Decimal = 0

        '決算含むか否かのフラグをセット
        Dim strKessan As String
        ' kessanFlg is a class field and picks the column family: True reads Zandaka{n}, False
        ' reads Zandaka{n}KessanNashi, so tsukisu 5 with kessanFlg False reads
        ' "Zandaka5KessanNashi".
        If kessanFlg = True Then
            strKessan = ""
        Else
            strKessan = "KessanNashi"
        End If

        ' Each row's value for the month is read through NDec; TotalSeifuKbn "P" adds it and any
        ' other value subtracts it. Example: a P row of 1,000 and an M row of 300 give 700. A
        ' Nothing or empty array gives 0.
        If kanjoKamokuZandakaRow Is Nothing = False Then
            '各対象勘定科目残高について
            For i As Integer = 0 To kanjoKamokuZandakaRow.Length - 1
                '借方区分の場合
                If kanjoKamokuZandakaRow(i).TotalSeifuKbn = "P" Then
                    '集計対象月までの残高を取得し集計データに加算
                    zandaka += NDec(kanjoKamokuZandakaRow(i).Item("Zandaka" & tsukisu & strKessan))
                Else
                    '貸方区分の場合
                    '集計対象月までの残高を取得し集計データから減算
                    zandaka -= NDec(kanjoKamokuZandakaRow(i).Item("Zandaka" & tsukisu & strKessan))
                End If
            Next
        Else
            zandaka = 0
        End If

        Return zandaka
    End Function

    ''' <summary>
    ''' 指定された合計科目の残高を集計します(金額のみ)
    ''' </summary>
    ''' <param name="gokeiKamokuZandakaRow">勘定科目の残高データ行</param>
    ''' <param name="tsukisu">取得する月数</param>
    ''' <returns>各科目の（月数）月までの残高を合計した金額</returns>
    ''' <remarks></remarks>
    Private Function GokeiKamokuZandakaShukei(ByVal gokeiKamokuZandakaRow() As _
          CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, ByVal tsukisu As Integer) As Decimal

        Dim zandaka As Decimal = 0

        '決算含むか否かのフラグをセット
        Dim strKessan As String
        ' Column suffix rule is the same as in KanjoKamokuZandakaShukei: an empty suffix when
        ' kessanFlg is True, "KessanNashi" otherwise.
        If kessanFlg = True Then
            strKessan = ""
        Else
            strKessan = "KessanNashi"
        End If

        ' Sums the same way as KanjoKamokuZandakaShukei, but the sign comes from SeifuKbn of the
        ' total-account row rather than TotalSeifuKbn.
        If gokeiKamokuZandakaRow Is Nothing = False Then
            '各対象勘定科目残高について
            For i As Integer = 0 To gokeiKamokuZandakaRow.Length - 1
                '借方区分の場合
                If gokeiKamokuZandakaRow(i).SeifuKbn = "P" Then
                    '集計対象月までの残高を取得し集計データに加算
                    zandaka += NDec(gokeiKamokuZandakaRow(i).Item("Zandaka" & tsukisu & strKessan))
                Else
                    '貸方区分の場合
                    '集計対象月までの残高を取得し集計データから減算
                    zandaka -= NDec(gokeiKamokuZandakaRow(i).Item("Zandaka" & tsukisu & strKessan))
                End If
            Next
        Else
            zandaka = 0
        End If

        Return zandaka
    End Function

    ''' <summary>
    ''' 指定された勘定科目の残高を集計します(金利)
    ''' </summary>
    ''' <param name="kanjoKamokuZandakaRow">勘定科目の残高データ行</param>
    ''' <param name="tsukisu">取得する月数</param>
    ''' <returns>各科目の（月数）月までの残高を合計した金額</returns>
    ''' <remarks></remarks>
    Private Function KinriKanjoKamokuZandakaShukei(ByVal kanjoKamokuZandakaRow() As _
      CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal tsukisu As Integer) As Decimal

        ' Computes exactly the same sum as KanjoKamokuZandakaShukei, with the same columns, the
        ' same TotalSeifuKbn sign rule and the same kessanFlg suffix; a change made to one of them
        ' does not carry over to the other.
        Dim zandaka As Decimal = 0

        '決算含むか否かのフラグをセット
        Dim strKessan As String
        If kessanFlg = True Then
            strKessan = ""
        Else
            strKessan = "KessanNashi"
        End If

        If kanjoKamokuZandakaRow Is Nothing = False Then
            '各対象勘定科目残高について
            For i As Integer = 0 To kanjoKamokuZandakaRow.Length - 1
                '借方区分の場合
                If kanjoKamokuZandakaRow(i).TotalSeifuKbn = "P" Then
                    '集計対象月までの残高を取得し集計データに加算
                    zandaka += NDec(kanjoKamokuZandakaRow(i).Item("Zandaka" & tsukisu & strKessan))
                Else
                    '貸方区分の場合
                    '集計対象月までの残高を取得し集計データから減算
                    zandaka -= NDec(kanjoKamokuZandakaRow(i).Item("Zandaka" & tsukisu & strKessan))
                End If
            Next
        Else
            zandaka = 0
        End If

        Return zandaka
    End Function

    ''' <summary>
    ''' 指定された勘定科目の発生額を集計します(金利)
    ''' </summary>
    ''' <param name="kanjoKamokuZandakaRow">勘定科目の残高データ行</param>
    ''' <param name="tsukisu">取得する月数</param>
    ''' <returns>各科目の（月数）月の発生額を合計した金額</returns>
    ''' <remarks></remarks>
    Private Function KinriKanjoKamokuHasseiShukei(ByVal kanjoKamokuZandakaRow() As _
      CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal tsukisu As Integer) As Decimal

        ' hasseiGaku accumulates the signed total over all rows and is returned as 0 for Nothing
        ' or an empty array.
        Dim hasseiGaku As Decimal = 0
        ' hasseiGaku12 is overwritten for each row and only holds that row's month-12 amount when
        ' tsukisu is 13.
        Dim hasseiGaku12 As Decimal = 0

        '決算含むか否かのフラグをセット
        Dim strKessan As String
        ' Selects HasseiGaku{n} when kessanFlg is True and HasseiGaku{n}KessanNashi otherwise,
        ' e.g. "HasseiGaku3KessanNashi" for month 3.
        If kessanFlg = True Then
            strKessan = ""
        Else
            strKessan = "KessanNashi"
        End If

        If kanjoKamokuZandakaRow Is Nothing = False Then
            '各対象勘定科目残高について
            For i As Integer = 0 To kanjoKamokuZandakaRow.Length - 1
                '借方区分の場合
                If kanjoKamokuZandakaRow(i).TotalSeifuKbn = "P" Then
                    '集計対象月の発生額を取得し集計データに加算
                    hasseiGaku += NDec(kanjoKamokuZandakaRow(i).Item("HasseiGaku" & tsukisu & strKessan))
                Else
                    '貸方区分の場合
                    '集計対象月の発生額を取得し集計データから減算
                    hasseiGaku -= NDec(kanjoKamokuZandakaRow(i).Item("HasseiGaku" & tsukisu & strKessan))
                End If

                '決算月の場合は12月の発生額を加算
                If tsukisu = 13 Then
                    ' For tsukisu 13 the row's month-12 amount is added as well, so the closing
                    ' period reports months 12 and 13 together. Example: a P row with HasseiGaku12
                    ' = 40 and HasseiGaku13 = 100 gives 140; the same amounts on an M row give
                    ' -140.
                    hasseiGaku12 = NDec(kanjoKamokuZandakaRow(i).Item(String.Format("HasseiGaku12{0}", strKessan)))
                    ' The month-12 amount is negated only when TotalSeifuKbn equals "M"; any other
                    ' non-"P" value leaves it positive, although the month-13 amount above was
                    ' subtracted for such a row.
                    If kanjoKamokuZandakaRow(i).TotalSeifuKbn.Equals("M") Then
                        hasseiGaku12 *= -1
                    End If
                    hasseiGaku += hasseiGaku12
                End If
            Next
        End If

        Return hasseiGaku
    End Function

    ''' <summary>
    ''' 指定された合計科目の残高を集計します(金利)
    ''' </summary>
    ''' <param name="gokeiKamokuZandakaRow">合計科目の残高データ行</param>
    ''' <param name="tsukisu">取得する月数</param>
    ''' <returns>各科目の（月数）月までの残高を合計した金額</returns>
    ''' <remarks></remarks>
    Private Function KinriGokeiKamokuZandakaShukei(ByVal gokeiKamokuZandakaRow() As _
          CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, ByVal tsukisu As Integer) As Decimal

        Dim zandaka As Decimal = 0

        '決算含むか否かのフラグをセット
        Dim strKessan As String
        If kessanFlg = True Then
            strKessan = ""
        Else
            strKessan = "KessanNashi"
        End If

        ' Gives the same sum as GokeiKamokuZandakaShukei, signed by SeifuKbn, with Nothing giving
        ' 0.
        If gokeiKamokuZandakaRow Is Nothing = False Then
            '各対象合計科目残高について
            For i As Integer = 0 To gokeiKamokuZandakaRow.Length - 1
                '借方区分の場合
                If gokeiKamokuZandakaRow(i).SeifuKbn = "P" Then
                    '集計対象月までの残高を取得し集計データに加算
                    zandaka += NDec(gokeiKamokuZandakaRow(i).Item("Zandaka" & tsukisu & strKessan))
                Else
                    '貸方区分の場合
                    '集計対象月までの残高を取得し集計データから減算
                    zandaka -= NDec(gokeiKamokuZandakaRow(i).Item("Zandaka" & tsukisu & strKessan))
                End If
            Next
        Else
            zandaka = 0
        End If

        Return zandaka
    End Function

#Region " 資金区分別データ決定処理 "

    ''' <summary>
    ''' 資金区分別年度金科目別データ(M_ZaiNendoKanaKamoku)を作成します。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="shoriKiKbn">処理期区分</param>
    ''' <param name="meisaiRow">資金繰明細行</param>
    ''' <remarks></remarks>
    Private Sub shikinguriDataCreate(ByVal userContext As UserContextData, _
          ByVal shoriKiKbn As Integer, _
          ByVal meisaiRow As Zai.Fw.Data.ZaiShikinGuriData.M_ZaiShikinGuriRow)

        ''経常使用料収入(計)
        ' 使用料手数料(一般会計)
        shikinguriDataRow011 = ShikinguriInfoData(userContext, shoriKiKbn, "011")
        ' 使用料手数料(宝くじ事業特別会計)
        shikinguriDataRow021 = ShikinguriInfoData(userContext, shoriKiKbn, "021")
        ' 使用料手数料(競馬事業特別会計)
        shikinguriDataRow031 = ShikinguriInfoData(userContext, shoriKiKbn, "031")
        ' 使用料手数料(競輪事業特別会計)
        shikinguriDataRow041 = ShikinguriInfoData(userContext, shoriKiKbn, "041")
        ' 使用料手数料(小型自動車競争事業特別会計)
        shikinguriDataRow051 = ShikinguriInfoData(userContext, shoriKiKbn, "051")
        ' 使用料手数料(諸税収入(計))
        shikinguriDataRow061 = ShikinguriInfoData(userContext, shoriKiKbn, "061")
        ' 使用料手数料(国庫補助金収入)
        shikinguriDataRow071 = ShikinguriInfoData(userContext, shoriKiKbn, "071")
        ' 使用料手数料(県単補助金収入)
        shikinguriDataRow081 = ShikinguriInfoData(userContext, shoriKiKbn, "081")
        ' 使用料手数料(国庫支出金収入)
        shikinguriDataRow091 = ShikinguriInfoData(userContext, shoriKiKbn, "091")
        ' 使用料手数料(県債収入)
        shikinguriDataRow101 = ShikinguriInfoData(userContext, shoriKiKbn, "101")
        ' 使用料手数料(地方譲与税収入)
        shikinguriDataRow111 = ShikinguriInfoData(userContext, shoriKiKbn, "111")
        ' 使用料手数料(地方消費税収入）
        shikinguriDataRow121 = ShikinguriInfoData(userContext, shoriKiKbn, "121")
        ' 使用料手数料(繰入金収入(計))
        shikinguriDataRow131 = ShikinguriInfoData(userContext, shoriKiKbn, "131")
        ' 使用料手数料(その他の経常収入（基本3科目以外の収入）)
        shikinguriDataRow141 = ShikinguriInfoData(userContext, shoriKiKbn, "141")
        ' 使用料手数料(一般財源以外の収入（経常経費分担金充当分）)
        shikinguriDataRow151 = ShikinguriInfoData(userContext, shoriKiKbn, "151")
        ' 使用料手数料(経常一般財源収入（基本3科目）)
        shikinguriDataRow161 = ShikinguriInfoData(userContext, shoriKiKbn, "161")
        ' 使用料手数料(経常一般財源収入（貸付金回収除く）)
        shikinguriDataRow171 = ShikinguriInfoData(userContext, shoriKiKbn, "171")
        ' 使用料手数料(　うち貸付金回収（歳出還付金を含む）)
        shikinguriDataRow181 = ShikinguriInfoData(userContext, shoriKiKbn, "181")
        ' 使用料手数料(　うち地方出資・地方債償還金（１月へ分離集計）)
        shikinguriDataRow191 = ShikinguriInfoData(userContext, shoriKiKbn, "191")

        ''資本的収入(計)
        ' 使用料手数料(資本的収入(計))
        shikinguriDataRow201 = ShikinguriInfoData(userContext, shoriKiKbn, "201")
        ' 使用料手数料(うち　国庫補助金の収入)
        shikinguriDataRow211 = ShikinguriInfoData(userContext, shoriKiKbn, "211")
        ' 使用料手数料(うち　県単の収入)
        shikinguriDataRow221 = ShikinguriInfoData(userContext, shoriKiKbn, "221")
        ' 使用料手数料(うち　県債の収入)
        shikinguriDataRow231 = ShikinguriInfoData(userContext, shoriKiKbn, "231")
        ' 使用料手数料(うち　出資金・貸付金回収の収入)
        shikinguriDataRow241 = ShikinguriInfoData(userContext, shoriKiKbn, "241")
        ' 使用料手数料(うち　その他の資本収入(基本３科目以外の収入))
        shikinguriDataRow251 = ShikinguriInfoData(userContext, shoriKiKbn, "251")
        ' 使用料手数料(その他の資本的経常的収入（物品売払等）)
        shikinguriDataRow261 = ShikinguriInfoData(userContext, shoriKiKbn, "261")
        ' 使用料手数料(一般財源以外の資本的収入（基金充当分）)
        shikinguriDataRow271 = ShikinguriInfoData(userContext, shoriKiKbn, "271")
        ' 使用料手数料(資本的一般財源収入（基本3科目）)
        shikinguriDataRow281 = ShikinguriInfoData(userContext, shoriKiKbn, "281")
        ' 使用料手数料(資本的一般財源収入（貸付金回収除く）)
        shikinguriDataRow291 = ShikinguriInfoData(userContext, shoriKiKbn, "291")


        ''資金収入(計)
        '使用料手数料(資金収入（ケイ）)
        shikinguriDataRow012 = ShikinguriInfoData(userContext, shoriKiKbn, "012")
        '使用料手数料(　前年度からの繰越金)
        shikinguriDataRow022 = ShikinguriInfoData(userContext, shoriKiKbn, "022")
        '使用料手数料(　一般財源(地方譲与税を除く))
        shikinguriDataRow032 = ShikinguriInfoData(userContext, shoriKiKbn, "032")
        '使用料手数料(うち歳入【退職手当組合】)
        shikinguriDataRow042 = ShikinguriInfoData(userContext, shoriKiKbn, "042")
        '使用料手数料(　うち歳出【退職手当組合】)
        shikinguriDataRow052 = ShikinguriInfoData(userContext, shoriKiKbn, "052")
        ' 使用料手数料(　うち出資・過年度以前に係る地方債償還金)
        shikinguriDataRow062 = ShikinguriInfoData(userContext, shoriKiKbn, "062")
        ' 使用料手数料(　差　引)
        shikinguriDataRow072 = ShikinguriInfoData(userContext, shoriKiKbn, "072")
        ' 使用料手数料(　うち　一般財源（翌月繰入分）)
        shikinguriDataRow082 = ShikinguriInfoData(userContext, shoriKiKbn, "082")
        ' 使用料手数料(　うち　基金充当)
        shikinguriDataRow092 = ShikinguriInfoData(userContext, shoriKiKbn, "092")
        ' 使用料手数料(　うち　貸付金回収)
        shikinguriDataRow102 = ShikinguriInfoData(userContext, shoriKiKbn, "102")
        ' 使用料手数料(　うち　特別昇給繰入)
        shikinguriDataRow112 = ShikinguriInfoData(userContext, shoriKiKbn, "112")
        ' 使用料手数料(　うち　一般財源収入（翌月分以外の一般財源）)
        shikinguriDataRow122 = ShikinguriInfoData(userContext, shoriKiKbn, "122")
        ' 使用料手数料(資金支出(計))
        shikinguriDataRow132 = ShikinguriInfoData(userContext, shoriKiKbn, "132")
        ' 使用料手数料(　人件費)
        shikinguriDataRow142 = ShikinguriInfoData(userContext, shoriKiKbn, "142")
        ' 使用料手数料(　　うち旅費)
        shikinguriDataRow152 = ShikinguriInfoData(userContext, shoriKiKbn, "152")
        ' 使用料手数料(　　うち特別昇給繰入)
        shikinguriDataRow162 = ShikinguriInfoData(userContext, shoriKiKbn, "162")
        '使用料手数料(　　うち退職手当 (基本３科目))
        shikinguriDataRow172 = ShikinguriInfoData(userContext, shoriKiKbn, "172")
        '使用料手数料(　　うち扶助費の一部と医療費の一部 （１月へ分離集計）)
        shikinguriDataRow182 = ShikinguriInfoData(userContext, shoriKiKbn, "182")
        ' 使用料手数料(　扶助費（医療費を除く。）)
        shikinguriDataRow192 = ShikinguriInfoData(userContext, shoriKiKbn, "192")
        ' 使用料手数料(　その他の経常支出（物件費等）)
        shikinguriDataRow202 = ShikinguriInfoData(userContext, shoriKiKbn, "202")
        ' 使用料手数料(　(※貸付金の貸付額含む))
        shikinguriDataRow212 = ShikinguriInfoData(userContext, shoriKiKbn, "212")
        ' 使用料手数料(　前年度以前に係る地方債償還金)
        shikinguriDataRow222 = ShikinguriInfoData(userContext, shoriKiKbn, "222")
        ' 使用料手数料(　基金積立金)
        shikinguriDataRow232 = ShikinguriInfoData(userContext, shoriKiKbn, "232")
        ' 使用料手数料(　地方債の償還金)
        shikinguriDataRow242 = ShikinguriInfoData(userContext, shoriKiKbn, "242")
        ' 使用料手数料(　資本的な支出（建設改良費）)
        shikinguriDataRow252 = ShikinguriInfoData(userContext, shoriKiKbn, "252")
        ' 使用料手数料(　経　常　的　支　出　額)
        shikinguriDataRow262 = ShikinguriInfoData(userContext, shoriKiKbn, "262")
        ' 使用料手数料(　資　本　的　支　出　額)
        shikinguriDataRow272 = ShikinguriInfoData(userContext, shoriKiKbn, "272")
        ' 使用料手数料(　投資的経費　　待機時（計）)
        shikinguriDataRow282 = ShikinguriInfoData(userContext, shoriKiKbn, "282")
        ' 使用料手数料(　前年度以前地方債償還金（待機児童ゼロ事業）)
        shikinguriDataRow292 = ShikinguriInfoData(userContext, shoriKiKbn, "292")
        ' 使用料手数料(　うち　基金積立金（不動産売却収入を除く）)
        shikinguriDataRow302 = ShikinguriInfoData(userContext, shoriKiKbn, "302")
        ' 使用料手数料(　うち　待機児童ゼロ及び学校耐震化対策基金積立金)
        shikinguriDataRow362 = ShikinguriInfoData(userContext, shoriKiKbn, "362")

    End Sub

    ''' <summary>
    ''' 資金繰Dataを取得します
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="shoriKiKbn">処理期区分</param>
    ''' <param name="shoriCode">処理コード</param>
    ''' <returns>資金繰Data</returns>
    ''' <remarks></remarks>
    Private Function ShikinguriInfoData(ByVal userContext As UserContextData, _
         ByVal shoriKiKbn As Integer, _
         ByVal shoriCode As String _
    ) As Zai.Fw.Data.ZaiShikinGuriData.M_ZaiShikinGuriRow
        ' The lookup uses a four-part key of office ID, client NaibuID, period and code, and the
        ' period key is a string, so the integer period is converted first, e.g. 2 becomes "2".
        Dim kiKbn As String = shoriKiKbn.ToString()

        ' マスタを取得します
        Dim dataRow As Zai.Fw.Data.ZaiShikinGuriData.M_ZaiShikinGuriRow _
         = Me.m_shikinguriData.M_ZaiShikinGuri.FindByJimushoIDNaibuIDKiKbnShikinGuriCode( _
            userContext.JimushoID, _
            userContext.Komonsaki.NaibuID, _
            kiKbn, _
            shoriCode _
            )

        ' データがなければ追加します
        If dataRow Is Nothing Then
            ' For a missing key a new row is built from the table's schema and given the same four
            ' key values; this method does not add it to M_ZaiShikinGuri, so the caller gets a row
            ' that is not in the table.
            dataRow = Me.m_shikinguriData.M_ZaiShikinGuri.NewM_ZaiShikinGuriRow()
            dataRow.JimushoID = userContext.JimushoID
            dataRow.NaibuID = userContext.Komonsaki.NaibuID
            dataRow.KiKbn = kiKbn
            dataRow.ShikinGuriCode = shoriCode

            ' Months 1 to 13 each get both column variants set to 0D, 26 cells in all, e.g.
            ' ShikinGuriJisseki13 and ShikinGuriJisseki13KessanNashi, so every month column read
            ' later starts from zero.
            For index As Integer = 1 To 13
                dataRow(String.Format("ShikinGuriJisseki{0}", index)) = 0D
                dataRow(String.Format("ShikinGuriJisseki{0}KessanNashi", index)) = 0D
            Next
        End If

        ' A row found by the lookup is returned with its stored amounts untouched.
        Return dataRow
    End Function

#End Region

#End Region

#Region " Privateメソッド "

    ''' <summary>
    ''' 月数Data行を取得します
    ''' </summary>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="kikbn">期区分</param>
    ''' <returns>月数Data行</returns>
    ''' <remarks></remarks>
    Private Function GetTsukisuRow(ByVal tsukisu As Integer, ByVal kikbn As Integer, _
        ByVal tsukisuData As Zai.Fw.Data.CZaiTsukisuData()) As Zai.Fw.Data.CZaiTsukisuData.C_ZaiTsukisuRow()

        ' tsukisuData must hold at least two data sets: index 0 is used for kikbn 1 and index 1
        ' for any other value. The filter tests KiKbn as well, so kikbn 2 with tsukisu 4 selects
        ' the rows of tsukisuData(1) that match "KiKbn = 2 AND Tsukisu = 4".
        Dim tsukisuDataRows As Zai.Fw.Data.CZaiTsukisuData.C_ZaiTsukisuRow() _
             = CType(tsukisuData(If(kikbn = 1, 0, 1)).C_ZaiTsukisu.Select(String.Format("KiKbn = {0} AND Tsukisu = {1}", kikbn, tsukisu)), _
                                    Zai.Fw.Data.CZaiTsukisuData.C_ZaiTsukisuRow())

        ' The result is an empty array when no row matches.
        Return tsukisuDataRows
    End Function

    ''' <summary>
    ''' 前月繰越金額を取得します
    ''' </summary>
    ''' <param name="tsukiCount">月のカウント</param>
    ''' <param name="zenKamokuZanRow">前月の科目残高データ</param>
    ''' <param name="kamokuZanRow">今月の科目残高データ</param>
    ''' <param name="kessan">決算フラグ</param>
    ''' <param name="koumokukingaku33"></param>
    ''' <returns>前月繰越金額</returns>
    ''' <remarks></remarks>
    Private Function GetZengetsuKurikoshi(ByVal tsukiCount As Integer, _
        ByVal zenKamokuZanRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
        ByVal kamokuZanRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
        ByVal kessan As String, _
        ByVal koumokukingaku33 As Decimal) As Decimal

        Dim kurikoshiKingaku As Decimal = 0

        ' Only the first processed month (tsukiCount 0) is worked out from account balances; for
        ' any later month the amount passed in koumokukingaku33 is returned unchanged.
        If tsukiCount = 0 Then
            ' zenKamokuZanRow is read with the same index as kamokuZanRow, so both arrays must
            ' list the same accounts in the same order. The sign for both comes from
            ' kamokuZanRow's TotalSeifuKbn.
            For i As Integer = 0 To kamokuZanRow.Length - 1
                If kamokuZanRow(i).TotalSeifuKbn = "P" Then
                    ' Month 1 has no earlier month in the same year, so its carry-over is the
                    ' previous year's month-13 closing balance.
                    If shoriTsukisu(tsukiCount) = 1 Then
                        kurikoshiKingaku += NDec(zenKamokuZanRow(i).Item("Zandaka13" & kessan))

                    ElseIf shoriTsukisu(tsukiCount) = 13 Then
                        ' Month 13 reads the month-11 balance; month-13 figures merge months 12
                        ' and 13 (see GetShunyuGokeiGenYokin), so the carry-over is the balance
                        ' before month 12.
                        kurikoshiKingaku += NDec(kamokuZanRow(i).Item("Zandaka11" & kessan))
                    Else
                        ' & binds more loosely than -, so the month is decremented before the
                        ' concatenation: month 5 with kessan "KessanNashi" reads
                        ' "Zandaka4KessanNashi".
                        kurikoshiKingaku += NDec(kamokuZanRow(i).Item("Zandaka" & shoriTsukisu(tsukiCount) - 1 & kessan))
                    End If

                Else
                    ' Non-"P" rows follow the same three cases with the amount negated; e.g. a P
                    ' row of 800 and an M row of 200 give a carry-over of 600.
                    If shoriTsukisu(tsukiCount) = 1 Then
                        kurikoshiKingaku += NDec(zenKamokuZanRow(i).Item("Zandaka13" & kessan)) * -1
                    ElseIf shoriTsukisu(tsukiCount) = 13 Then
                        kurikoshiKingaku += NDec(kamokuZanRow(i).Item("Zandaka11" & kessan)) * -1
                    Else
                        kurikoshiKingaku += NDec(kamokuZanRow(i).Item("Zandaka" & shoriTsukisu(tsukiCount) - 1 & kessan)) * -1
                    End If

                End If


            Next
            Return kurikoshiKingaku
        Else
            Return koumokukingaku33
        End If
    End Function

    ''' <summary>
    ''' （当月末現在）収入小計現金残高(Ｆ) の金額 を返します 
    ''' </summary>
    ''' <param name="tsukiCount">月のカウント</param>
    ''' <param name="kessan">決算フラグ</param>
    ''' <returns>（当月末現在）収入小計現金残高(Ｆ)</returns>
    ''' <remarks></remarks>
    Private Function GetShunyuGokeiGenYokin(ByVal tsukiCount As Integer, ByVal kessan As String) As Decimal
        ' The result is code 051 minus codes 251 and 252, plus codes 261, 271, 281 and 291, read
        ' from the fields that shikinguriDataCreate fills. Example: month 4 with 500, 100, 50, 10,
        ' 0, 5 and 5 gives 370. kessan is appended to each column name as given.
        Dim zandaka As Decimal = 0

        ' Month 13 first adds columns 12 and 13 of each code, so code 051 with 100 and 20
        ' contributes 120 to the formula.
        If shoriTsukisu(tsukiCount) = 13 Then
            ' 収入(計) ー 支出(計) ＝ 翌月繰越
            zandaka = NDec(shikinguriDataRow051.Item("ShikinGuriJisseki12" & kessan)) + NDec(shikinguriDataRow051.Item("ShikinGuriJisseki13" & kessan)) _
                        - (NDec(shikinguriDataRow251.Item("ShikinGuriJisseki12" & kessan)) + NDec(shikinguriDataRow251.Item("ShikinGuriJisseki13" & kessan))) _
                         - (NDec(shikinguriDataRow252.Item("ShikinGuriJisseki12" & kessan)) + NDec(shikinguriDataRow252.Item("ShikinGuriJisseki13" & kessan))) _
                         + (NDec(shikinguriDataRow261.Item("ShikinGuriJisseki12" & kessan)) + NDec(shikinguriDataRow261.Item("ShikinGuriJisseki13" & kessan))) _
                         + (NDec(shikinguriDataRow271.Item("ShikinGuriJisseki12" & kessan)) + NDec(shikinguriDataRow271.Item("ShikinGuriJisseki13" & kessan))) _
                         + (NDec(shikinguriDataRow281.Item("ShikinGuriJisseki12" & kessan)) + NDec(shikinguriDataRow281.Item("ShikinGuriJisseki13" & kessan))) _
                         + (NDec(shikinguriDataRow291.Item("ShikinGuriJisseki12" & kessan)) + NDec(shikinguriDataRow291.Item("ShikinGuriJisseki13" & kessan)))
        Else
            ' 翌月繰越
            zandaka = NDec(shikinguriDataRow051.Item("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan)) _
                - NDec(shikinguriDataRow251.Item("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan)) _
            - NDec(shikinguriDataRow252.Item("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan)) _
         + NDec(shikinguriDataRow261.Item("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan)) _
         + NDec(shikinguriDataRow271.Item("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan)) _
         + NDec(shikinguriDataRow281.Item("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan)) _
         + NDec(shikinguriDataRow291.Item("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan))
        End If

        Return zandaka
    End Function

    ''' <summary>
    ''' 収入小計(Ａ)－(Ｂ+Ｃ+Ｄ+Ｅ) の金額 を返します 
    ''' </summary>
    ''' <param name="tsukiCount">月のカウント</param>
    ''' <param name="kessan">決算フラグ</param>
    ''' <returns>収入小計(Ａ)－(Ｂ+Ｃ+Ｄ+Ｅ)</returns>
    ''' <remarks></remarks>
    Private Function GetShunyuGokeiTegata(ByVal tsukiCount As Integer, ByVal kessan As String) As Decimal
        ' Only code 052 is read. For month 13 its columns 12 and 13 are added, e.g. 300 and 40
        ' give 340; any other month returns that month's single column.
        Dim zandaka As Decimal = 0

        If shoriTsukisu(tsukiCount) = 13 Then
            ' 翌月繰越
            zandaka = NDec(shikinguriDataRow052.Item("ShikinGuriJisseki12" & kessan)) + NDec(shikinguriDataRow052.Item("ShikinGuriJisseki13" & kessan))
        Else
            ' 翌月繰越
            zandaka = NDec(shikinguriDataRow052.Item("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan))
        End If

        Return zandaka
    End Function

#End Region

End Class
