' Fills one amount column of a 29-row detail table for a processing kind (shoriKbn 1 to 4) and a
' month count, reading monthly amounts per account code and monthly balances, then deriving
' subtotals and remainders from them. The single function picks month offsets from shoriKbn,
' computes items 7 and 16 first because the loop needs them early, then walks items 1 to 29 in
' order and stores each in the column named ShikinKingaku plus the shoriKbn digit. Every per-code
' read goes through ShikinguriinfoData, which replaces the member row shikinGuriDataRow, so each
' column read has to follow its own fetch. Balances come from the member collections
' tokiRangeSknGenkinAndRyudoseiYokinDataRow and zenkiRangeSknGenkinAndRyudoseiYokinDataRow. The
' member isOutputFlag may be raised at the end, and the caller gets back the same detail object it
' passed in.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.BusinessLogic

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Kb.DataAccess

Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic

Partial Public Class ZaiKbIgyoKeieiNaiyoShirabeOutputCreateLogic
    Inherits BusinessLogicBase

#Region "帳票情報部出力用内部データロジッククラス定義"
#Region "PC"

    ''' <summary>
    ''' 資金繰り実績(金額・構成比)データ抽出
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="shoriKbn">処理区分</param>
    ''' <param name="igyoShikinguriJissekiMeisaiData">資金繰り実績(金額・構成比)_現行</param>
    ''' <param name="yukoKbn">有効区分</param>
    ''' <returns>資金繰り実績(金額・構成比)_現行</returns>
    Private Function SetIgyoShikinguriJissekiMeisaiDataSub(ByVal userContext As UserContextData _
                                                    , ByVal tsukisu As Integer _
                                                    , ByVal shoriKbn As Integer _
                                                    , ByVal igyoShikinguriJissekiMeisaiData As CZaiIgyoShikinguriJissekiMeisaiData _
                                                    , ByVal yukoKbn As Boolean) As CZaiIgyoShikinguriJissekiMeisaiData

        ' 金額格納用配列
        Dim kingaku(29) As Decimal

        ' 月数
        Dim getTsukisu As Integer

        ' 処理月数フィールド
        Dim shoriTsukisuField As String

        ' 決算仕訳区分状況
        If Not outputStyleDataRow.KbKeieiShirabeKessanShiwakeKbn Then
            ' When KbKeieiShirabeKessanShiwakeKbn is off, "KessanNashi" is appended to every
            ' ShikinGuriJisseki and Zandaka column name built below. Both the flow row and the
            ' balance rows must then carry columns with that ending for every month that can be
            ' read.
            shoriTsukisuField = "KessanNashi"
        ElseIf outputStyleDataRow.KbKeieiShirabeKessanShiwakeKbn Then
            ' With the flag on, names carry no ending, so month 5 reads ShikinGuriJisseki5 and
            ' Zandaka5 rather than the KessanNashi forms. The choice is made once here and applies
            ' to every column read in the method.
            shoriTsukisuField = String.Empty
        End If

        ' For every shoriKbn in 1 to 4, getTsukisuKonki is exactly one more than getTsukisuZenki.
        ' Flow amounts come from month tsukisu minus getTsukisuZenki. The opening balance (item 1)
        ' comes from tsukisu minus getTsukisuKonki, which is one month earlier. Example: shoriKbn
        ' 1 and tsukisu 5 read flows from month 2 and the opening balance from Zandaka1. Any
        ' shoriKbn outside 1 to 4 leaves both offsets at 0.
        Dim getTsukisuZenki As Integer
        ' With shoriKbn 4 the flow offset is 0 and the opening offset is 1, so flows come from
        ' month tsukisu itself and the opening balance from the month before it.
        Dim getTsukisuKonki As Integer

        ' 処理区分ごとに設定とデータ抽出起点月取得
        Select Case shoriKbn
            ' The offsets follow getTsukisuZenki = 4 - shoriKbn and getTsukisuKonki = 5 -
            ' shoriKbn. Example: shoriKbn 3 gives 1 and 2.
            Case 1
                ' shoriKbn 1 looks furthest back. Example: tsukisu 10 reads flows from month 7,
                ' the opening balance from Zandaka6 and the closing balance (item 29) from
                ' Zandaka7.
                getTsukisuZenki = 3
                getTsukisuKonki = 4
            Case 2
                ' shoriKbn 2 with tsukisu 10 reads flows and the closing balance at month 8 and
                ' the opening balance at month 7.
                getTsukisuZenki = 2
                getTsukisuKonki = 3
            Case 3
                ' shoriKbn 3 with tsukisu 10 reads flows and the closing balance at month 9 and
                ' the opening balance at month 8.
                getTsukisuZenki = 1
                getTsukisuKonki = 2
            Case 4
                ' shoriKbn 4 uses tsukisu directly for flows and the closing balance. Example:
                ' tsukisu 10 gives month 10 for both and Zandaka9 for the opening balance; tsukisu
                ' 13 takes the separate path below.
                getTsukisuZenki = 0
                getTsukisuKonki = 1
        End Select

        ' Items 7 and 16 are filled before the loop because the loop needs them before it reaches
        ' them. At cnt 6, item 6 subtracts from item 7, and at cnt 17, item 17 adds item 7. If
        ' this block ran after the loop, both would work from the Decimal default of 0. Item 7 is
        ' code 051 minus codes 251, 261, 271, 281 and 291. Items 23 to 27 read those same five
        ' codes later with the same month and source, so item 7 always equals code 051 minus item
        ' 28.
        If shoriKbn = 4 AndAlso tsukisu = 13 Then
            ' Each ShikinguriinfoData call replaces shikinGuriDataRow with the row returned for
            ' the given code. Every column read must therefore come after the fetch for its own
            ' code and before the next fetch; moving a read past the next call would take the
            ' amount from another code. Columns 12 and 13 are added here because, with
            ' getTsukisuZenki at 0 for shoriKbn 4, the general path would read column 13 alone.
            shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "051", shikinGuriDataRow)
            ' In this case item 7 is code 051's columns 12 and 13 minus the same two columns of
            ' each of the five codes that follow. Example: 051 with 300 and 200, and the five
            ' codes together with 40 and 60, gives 500 - 100 = 400. Code 051 must stay first,
            ' because its first read assigns kingaku(7) and would wipe out any amount subtracted
            ' before it.
            kingaku(7) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
            kingaku(7) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
            ' Each subtracted code contributes both its column 12 and its column 13, matching the
            ' pair taken from code 051, so every term covers the same two months.
            shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "251", shikinGuriDataRow)
            kingaku(7) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
            kingaku(7) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
            shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "261", shikinGuriDataRow)
            kingaku(7) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
            kingaku(7) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
            shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "271", shikinGuriDataRow)
            kingaku(7) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
            kingaku(7) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
            shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "281", shikinGuriDataRow)
            kingaku(7) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
            kingaku(7) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
            ' Code 291 is the last fetch of this block. Afterwards shikinGuriDataRow holds the 291
            ' row until the first ShikinguriinfoData call in the item 16 block replaces it.
            shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "291", shikinGuriDataRow)
            kingaku(7) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
            ' After this line item 7 is final. The loop stores it at cnt 7 and reads it at cnt 6
            ' and cnt 17, or zeroes it when yukoKbn is false.
            kingaku(7) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
        Else
            ' 処理月数取得
            getTsukisu = tsukisu - getTsukisuZenki
            ' A positive month is a column of the current-period data (source 1). Example:
            ' shoriKbn 2 and tsukisu 7 give 7 - 2 = 5, so the column read is ShikinGuriJisseki5,
            ' or ShikinGuriJisseki5KessanNashi when that suffix is in force. A result of 0 or less
            ' means the month falls before month 1, so GetZenkiTsukisu recomputes it and the
            ' amount is read from source 2.
            If getTsukisu <= 0 Then
                ' 起点月に残高が取得できない場合対象月の前期を取得
                getTsukisu = GetZenkiTsukisu(tsukisu, getTsukisuZenki, 2)
                ' When GetZenkiTsukisu returns 0, columns 12 and 13 of source 2 are added
                ' together, the same pairing the shoriKbn 4 / tsukisu 13 case uses on source 1.
                ' Any other result is used directly as the column month.
                If getTsukisu = 0 Then
                    ' Same six codes and the same column pairing as the special case, but read
                    ' from source 2. Example: shoriKbn 1 with tsukisu 2 gives 2 - 3 = -1 above, so
                    ' this branch runs only if GetZenkiTsukisu(2, 3, 2) returns 0.
                    shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "051", shikinGuriDataRow)
                    kingaku(7) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                    kingaku(7) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                    shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "251", shikinGuriDataRow)
                    kingaku(7) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                    kingaku(7) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                    shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "261", shikinGuriDataRow)
                    kingaku(7) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                    kingaku(7) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                    shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "271", shikinGuriDataRow)
                    kingaku(7) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                    kingaku(7) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                    shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "281", shikinGuriDataRow)
                    kingaku(7) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                    kingaku(7) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                    ' As in every branch for item 7, the subtracted codes come in the order 251,
                    ' 261, 271, 281 and 291; items 23 to 27 later read them again, one code per
                    ' item.
                    shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "291", shikinGuriDataRow)
                    kingaku(7) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                    kingaku(7) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                Else
                    ' The month returned by GetZenkiTsukisu is read from source 2 as a single
                    ' column per code, with no 12 and 13 pairing.
                    shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "051", shikinGuriDataRow)
                    ' The month text comes from getTsukisu.ToString, so a returned month of 11
                    ' gives ShikinGuriJisseki11, or ShikinGuriJisseki11KessanNashi with the
                    ' suffix. A column with that name has to be present in each row that source 2
                    ' returns for these codes.
                    kingaku(7) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                    shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "251", shikinGuriDataRow)
                    kingaku(7) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                    shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "261", shikinGuriDataRow)
                    kingaku(7) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                    shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "271", shikinGuriDataRow)
                    kingaku(7) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                    shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "281", shikinGuriDataRow)
                    kingaku(7) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                    shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "291", shikinGuriDataRow)
                    ' On this path item 7 covers a single prior-source month, while the 0 branch
                    ' above adds two columns together for each code.
                    kingaku(7) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                End If
            Else
                ' The current-period source is passed as 1, with one column read per code at month
                ' getTsukisu.
                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "051", shikinGuriDataRow)
                ' Example: shoriKbn 4 with tsukisu 6 gives month 6, so each code's
                ' ShikinGuriJisseki6 column is read from source 1 and item 7 is 051 less the other
                ' five.
                kingaku(7) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "251", shikinGuriDataRow)
                kingaku(7) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "261", shikinGuriDataRow)
                kingaku(7) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "271", shikinGuriDataRow)
                kingaku(7) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "281", shikinGuriDataRow)
                kingaku(7) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "291", shikinGuriDataRow)
                kingaku(7) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
            End If
        End If

        ' Item 16 must also be set before the loop, because item 15 (cnt 15) subtracts from it and
        ' item 17 (cnt 17) subtracts it. It is code 191 minus codes 211, 221, 231 and 241. Items
        ' 18, 19 and 20 read those same four codes with the same month and source, so item 16
        ' always equals code 191 minus item 21.
        If shoriKbn = 4 AndAlso tsukisu = 13 Then
            ' Item 16 in the special case is code 191's columns 12 and 13 less the same pair of
            ' each of 211, 221, 231 and 241. Example: 191 with 250 and 150, and the four codes
            ' with 60 and 30 in total, gives 400 - 90 = 310. As with item 7, code 191 must stay
            ' first because its read assigns.
            shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "191", shikinGuriDataRow)
            kingaku(16) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
            kingaku(16) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
            shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "211", shikinGuriDataRow)
            kingaku(16) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
            kingaku(16) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
            shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "221", shikinGuriDataRow)
            kingaku(16) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
            kingaku(16) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
            shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "231", shikinGuriDataRow)
            kingaku(16) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
            kingaku(16) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
            ' Code 241 is the last fetch before the loop, so shikinGuriDataRow holds the 241 row
            ' when item 1 begins. Item 1 reads only the balance collections and does not use it.
            shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "241", shikinGuriDataRow)
            kingaku(16) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
            ' Item 16 is now final for the valid-period case. The loop stores it at cnt 16 and
            ' uses it at cnt 15 and cnt 17.
            kingaku(16) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
        Else
            ' This recomputes the flow month for item 16 from getTsukisuZenki, overwriting the
            ' value left by the block for item 7. The result is the same, because tsukisu and the
            ' offset are unchanged.
            getTsukisu = tsukisu - getTsukisuZenki
            ' The same three-way choice as for item 7 follows. A positive month reads one source-1
            ' column. Otherwise the month comes from GetZenkiTsukisu, where 0 means the column 12
            ' and 13 pair from source 2 and any other value means one source-2 column.
            If getTsukisu <= 0 Then
                ' The arguments match the ones used for item 7 (tsukisu, getTsukisuZenki and 2),
                ' so both pre-loop totals ask for the prior-source month in the same way.
                getTsukisu = GetZenkiTsukisu(tsukisu, getTsukisuZenki, 2)
                If getTsukisu = 0 Then
                    ' Code 191 is assigned first, and the four other codes are then subtracted,
                    ' each as the sum of its column 12 and column 13.
                    shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "191", shikinGuriDataRow)
                    kingaku(16) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                    kingaku(16) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                    shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "211", shikinGuriDataRow)
                    kingaku(16) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                    kingaku(16) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                    shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "221", shikinGuriDataRow)
                    kingaku(16) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                    kingaku(16) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                    shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "231", shikinGuriDataRow)
                    kingaku(16) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                    kingaku(16) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                    shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "241", shikinGuriDataRow)
                    kingaku(16) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                    kingaku(16) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                Else
                    ' Single-column reads from source 2 at the month GetZenkiTsukisu returned.
                    ' Code 191 assigns and the four others subtract.
                    shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "191", shikinGuriDataRow)
                    kingaku(16) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                    shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "211", shikinGuriDataRow)
                    kingaku(16) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                    shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "221", shikinGuriDataRow)
                    kingaku(16) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                    shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "231", shikinGuriDataRow)
                    kingaku(16) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                    shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "241", shikinGuriDataRow)
                    kingaku(16) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                End If
            Else
                ' Positive-month case: source 1 at month getTsukisu. Example: shoriKbn 3 with
                ' tsukisu 5 reads ShikinGuriJisseki4 of codes 191, 211, 221, 231 and 241.
                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "191", shikinGuriDataRow)
                kingaku(16) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "211", shikinGuriDataRow)
                kingaku(16) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "221", shikinGuriDataRow)
                kingaku(16) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "231", shikinGuriDataRow)
                kingaku(16) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "241", shikinGuriDataRow)
                ' After this line getTsukisu holds either the plain flow month or a
                ' GetZenkiTsukisu result. Item 1 overwrites it before any use.
                kingaku(16) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
            End If
        End If

        ' 科目番号ごとに金額を格納
        For cnt As Integer = 1 To 29
            ' 項目番号
            igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(cnt - 1).KomokuNumber = cnt

            ' 有効期間内の場合
            If yukoKbn = True Then
                ' Item 1 is the only flow-period item that uses getTsukisuKonki. Every later item
                ' that needs a month recomputes getTsukisu, so no item depends on the value
                ' another item left behind.
                If cnt = 1 Then
                    ' 期首残高
                    If shoriKbn = 4 AndAlso tsukisu = 13 Then
                        ' For shoriKbn 4 with tsukisu 13, the flows are the sum of columns 12 and
                        ' 13. The opening balance is therefore the Zandaka column for month 11,
                        ' one month before the first month summed.
                        getTsukisu = 11
                    Else
                        ' Example: shoriKbn 2 with tsukisu 9 gives 9 - 3 = 6, so the opening
                        ' balance is Zandaka6 from the current-period row, while the flows come
                        ' from month 7. With shoriKbn 4 and tsukisu 1 the result is 0, and
                        ' KishuZandaka is used.
                        getTsukisu = tsukisu - getTsukisuKonki
                    End If

                    ' An opening month of exactly 0 takes KishuZandaka from the current-period row
                    ' instead of a numbered Zandaka column. Example: shoriKbn 1 and tsukisu 4 give
                    ' 4 - 4 = 0, so the call uses KishuZandaka, while its flows come from month 4
                    ' - 3 = 1.
                    If getTsukisu = 0 Then
                        ' Row 0 of tokiRangeSknGenkinAndRyudoseiYokinDataRow is read without a
                        ' check, so that collection must hold at least one row whenever yukoKbn is
                        ' true.
                        kingaku(cnt) = tokiRangeSknGenkinAndRyudoseiYokinDataRow(0).KishuZandaka
                    ElseIf getTsukisu < 0 Then
                        ' A negative opening month uses GetZenkiTsukisu with 1 as the last
                        ' argument, not 2 as the flow items do. The returned month is used as-is
                        ' against the prior-period row, with no extra test for 0.
                        getTsukisu = GetZenkiTsukisu(tsukisu, getTsukisuKonki, 1)
                        ' Row 0 of zenkiRangeSknGenkinAndRyudoseiYokinDataRow is read without a
                        ' check on this branch, so that collection must hold at least one row
                        ' whenever the opening month comes out negative.
                        kingaku(cnt) = NullReplace.NDec(zenkiRangeSknGenkinAndRyudoseiYokinDataRow(0).Item("Zandaka" & getTsukisu.ToString & shoriTsukisuField))
                    Else
                        ' Positive opening months read a numbered Zandaka column from row 0 of the
                        ' current-period balance collection. The 0 case takes the typed
                        ' KishuZandaka property as it is, while this value goes through
                        ' NullReplace.NDec like the flow reads.
                        kingaku(cnt) = NullReplace.NDec(tokiRangeSknGenkinAndRyudoseiYokinDataRow(0).Item("Zandaka" & getTsukisu.ToString & shoriTsukisuField))
                    End If
                    ' DataSetに金額を格納
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(cnt - 1).Item("ShikinKingaku" & shoriKbn.ToString) = kingaku(cnt)
                ElseIf cnt = 2 Then
                    ' Item 2 sets the pattern for the single-code items. The special case sums
                    ' columns 12 and 13 from source 1; otherwise the flow month picks a source-1
                    ' column, a prior-source pair or a prior-source column.
                    If shoriKbn = 4 AndAlso tsukisu = 13 Then
                        ' Item 2 reads code 011 alone, summing columns 12 and 13 in this case.
                        shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "011", shikinGuriDataRow)
                        ' Example: code 011 with 120 in column 12 and 80 in column 13 stores 200
                        ' in row 1 (item 2) of the detail table.
                        kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                        kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                    Else
                        ' Example: shoriKbn 1 with tsukisu 4 left 0 from item 1. This line resets
                        ' it to 4 - 3 = 1, so item 2 reads ShikinGuriJisseki1 from source 1.
                        getTsukisu = tsukisu - getTsukisuZenki
                        ' getTsukisu still holds the opening month from item 1, which was worked
                        ' out with getTsukisuKonki. Each flow item must recompute it from
                        ' getTsukisuZenki, as the line above does, or it would read one month too
                        ' early.
                        If getTsukisu <= 0 Then
                            ' When the month falls at or before 0, the prior-source month comes
                            ' from GetZenkiTsukisu with the flow offset and 2, the same call the
                            ' pre-loop totals made.
                            getTsukisu = GetZenkiTsukisu(tsukisu, getTsukisuZenki, 2)
                            ' A returned 0 switches to the pair of columns 12 and 13, as in the
                            ' pre-loop blocks.
                            If getTsukisu = 0 Then
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "011", shikinGuriDataRow)
                                kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                            Else
                                ' Any other returned month is read as a single column of code 011
                                ' from source 2.
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "011", shikinGuriDataRow)
                                kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                            End If
                        Else
                            ' Positive month: one column of code 011 from source 1.
                            shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "011", shikinGuriDataRow)
                            kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                        End If
                    End If
                    ' DataSetに金額を格納
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(cnt - 1).Item("ShikinKingaku" & shoriKbn.ToString) = kingaku(cnt)
                ElseIf cnt = 3 Then
                    If shoriKbn = 4 AndAlso tsukisu = 13 Then
                        ' Item 3 is code 021 plus code 311 in every path. Only the month and the
                        ' source (1 or 2) change between branches.
                        shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "021", shikinGuriDataRow)
                        ' Example: 021 with 70 and 30, plus 311 with 15 and 5, gives 120 for item
                        ' 3.
                        kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                        kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                        ' In every multi-code item the first read uses = and the rest use += or
                        ' -=. Swapping this fetch with the one for code 021 would let 021's
                        ' assignment discard the 311 amount.
                        shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "311", shikinGuriDataRow)
                        kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                        kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                    Else
                        ' Item 2 may have left a GetZenkiTsukisu result in getTsukisu, so the
                        ' plain difference is taken again here.
                        getTsukisu = tsukisu - getTsukisuZenki
                        If getTsukisu <= 0 Then
                            getTsukisu = GetZenkiTsukisu(tsukisu, getTsukisuZenki, 2)
                            If getTsukisu = 0 Then
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "021", shikinGuriDataRow)
                                kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "311", shikinGuriDataRow)
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                            Else
                                ' Both codes are read at the single month GetZenkiTsukisu
                                ' returned, from source 2.
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "021", shikinGuriDataRow)
                                kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "311", shikinGuriDataRow)
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                            End If
                        Else
                            ' Example: shoriKbn 2 with tsukisu 6 reads ShikinGuriJisseki4 of codes
                            ' 021 and 311 from source 1.
                            shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "021", shikinGuriDataRow)
                            kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                            shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "311", shikinGuriDataRow)
                            kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                        End If
                    End If
                    ' DataSetに金額を格納
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(cnt - 1).Item("ShikinKingaku" & shoriKbn.ToString) = kingaku(cnt)
                ElseIf cnt = 4 Then
                    If shoriKbn = 4 AndAlso tsukisu = 13 Then
                        ' Item 4 reads code 041 alone. All three paths read the same code and
                        ' differ only in month and source.
                        shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "041", shikinGuriDataRow)
                        ' Example: code 041 with 90 and 10 gives 100 for item 4.
                        kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                        kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                    Else
                        ' Item 3's fallback may have changed getTsukisu, so the flow month is
                        ' taken again from tsukisu and getTsukisuZenki.
                        getTsukisu = tsukisu - getTsukisuZenki
                        If getTsukisu <= 0 Then
                            getTsukisu = GetZenkiTsukisu(tsukisu, getTsukisuZenki, 2)
                            If getTsukisu = 0 Then
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "041", shikinGuriDataRow)
                                kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                            Else
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "041", shikinGuriDataRow)
                                kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                            End If
                        Else
                            ' Example: shoriKbn 1 with tsukisu 12 reads ShikinGuriJisseki9 of code
                            ' 041 from source 1.
                            shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "041", shikinGuriDataRow)
                            kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                        End If
                    End If
                    ' DataSetに金額を格納
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(cnt - 1).Item("ShikinKingaku" & shoriKbn.ToString) = kingaku(cnt)
                ElseIf cnt = 5 Then
                    If shoriKbn = 4 AndAlso tsukisu = 13 Then
                        ' Item 5 reads code 301 alone and feeds the item 6 remainder.
                        shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "301", shikinGuriDataRow)
                        ' Example: code 301 with 25 and 15 gives 40. With items 2 to 4 totalling
                        ' 260 and item 7 at 500, item 6 becomes 500 - 260 - 40 = 200.
                        kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                        kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                    Else
                        ' The flow month is taken fresh here. Results left by earlier items'
                        ' fallbacks are not reused.
                        getTsukisu = tsukisu - getTsukisuZenki
                        If getTsukisu <= 0 Then
                            getTsukisu = GetZenkiTsukisu(tsukisu, getTsukisuZenki, 2)
                            If getTsukisu = 0 Then
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "301", shikinGuriDataRow)
                                kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                            Else
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "301", shikinGuriDataRow)
                                kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                            End If
                        Else
                            ' Positive month: a single source-1 column of code 301.
                            shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "301", shikinGuriDataRow)
                            kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                        End If
                    End If
                    ' DataSetに金額を格納
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(cnt - 1).Item("ShikinKingaku" & shoriKbn.ToString) = kingaku(cnt)
                ElseIf cnt = 6 Then
                    ' Item 6 is a remainder, so items 2 to 6 always add up to item 7. Example:
                    ' item 7 of 500 with items 2 to 5 of 100, 80, 60 and 40 gives 220. It turns
                    ' negative when items 2 to 5 together exceed item 7.
                    kingaku(cnt) = kingaku(7) - kingaku(2) - kingaku(3) - kingaku(4) - kingaku(5)
                    ' DataSetに金額を格納
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(cnt - 1).Item("ShikinKingaku" & shoriKbn.ToString) = kingaku(cnt)
                ElseIf cnt = 7 Then
                    ' DataSetに金額を格納
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(cnt - 1).Item("ShikinKingaku" & shoriKbn.ToString) = kingaku(cnt)
                ElseIf cnt = 8 Then
                    If shoriKbn = 4 AndAlso tsukisu = 13 Then
                        ' Item 8 reads code 061 alone and feeds the item 15 remainder.
                        shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "061", shikinGuriDataRow)
                        ' Example: code 061 with 100 in column 12 and 50 in column 13 gives 150.
                        kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                        kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                    Else
                        ' Items 6 and 7 do no reads and leave getTsukisu as item 5 set it, so the
                        ' flow month is recomputed here as well.
                        getTsukisu = tsukisu - getTsukisuZenki
                        If getTsukisu <= 0 Then
                            getTsukisu = GetZenkiTsukisu(tsukisu, getTsukisuZenki, 2)
                            If getTsukisu = 0 Then
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "061", shikinGuriDataRow)
                                kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                            Else
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "061", shikinGuriDataRow)
                                kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                            End If
                        Else
                            ' Example: shoriKbn 3 with tsukisu 8 reads ShikinGuriJisseki7 of code
                            ' 061 from source 1.
                            shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "061", shikinGuriDataRow)
                            kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                        End If
                    End If
                    ' DataSetに金額を格納
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(cnt - 1).Item("ShikinKingaku" & shoriKbn.ToString) = kingaku(cnt)
                ElseIf cnt = 9 Then
                    ' Item 9 reads code 071 alone, summing columns 12 and 13 in the special case.
                    ' It is one of the seven items that item 15 subtracts.
                    If shoriKbn = 4 AndAlso tsukisu = 13 Then
                        shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "071", shikinGuriDataRow)
                        kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                        kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                    Else
                        getTsukisu = tsukisu - getTsukisuZenki
                        If getTsukisu <= 0 Then
                            getTsukisu = GetZenkiTsukisu(tsukisu, getTsukisuZenki, 2)
                            If getTsukisu = 0 Then
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "071", shikinGuriDataRow)
                                kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                            Else
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "071", shikinGuriDataRow)
                                kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                            End If
                        Else
                            ' Positive month: one source-1 column of code 071.
                            shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "071", shikinGuriDataRow)
                            kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                        End If
                    End If
                    ' DataSetに金額を格納
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(cnt - 1).Item("ShikinKingaku" & shoriKbn.ToString) = kingaku(cnt)
                ElseIf cnt = 10 Then
                    ' Item 10 reads code 081 alone and uses the same three-way month choice as
                    ' item 9.
                    If shoriKbn = 4 AndAlso tsukisu = 13 Then
                        shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "081", shikinGuriDataRow)
                        kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                        kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                    Else
                        getTsukisu = tsukisu - getTsukisuZenki
                        If getTsukisu <= 0 Then
                            getTsukisu = GetZenkiTsukisu(tsukisu, getTsukisuZenki, 2)
                            If getTsukisu = 0 Then
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "081", shikinGuriDataRow)
                                kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                            Else
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "081", shikinGuriDataRow)
                                kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                            End If
                        Else
                            shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "081", shikinGuriDataRow)
                            kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                        End If
                    End If
                    ' DataSetに金額を格納
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(cnt - 1).Item("ShikinKingaku" & shoriKbn.ToString) = kingaku(cnt)
                ElseIf cnt = 11 Then
                    ' Item 11 reads code 091 alone. Example: 091 with 12 and 8 gives 20, which
                    ' item 15 later subtracts from item 16.
                    If shoriKbn = 4 AndAlso tsukisu = 13 Then
                        shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "091", shikinGuriDataRow)
                        kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                        kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                    Else
                        getTsukisu = tsukisu - getTsukisuZenki
                        If getTsukisu <= 0 Then
                            getTsukisu = GetZenkiTsukisu(tsukisu, getTsukisuZenki, 2)
                            If getTsukisu = 0 Then
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "091", shikinGuriDataRow)
                                kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                            Else
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "091", shikinGuriDataRow)
                                kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                            End If
                        Else
                            shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "091", shikinGuriDataRow)
                            kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                        End If
                    End If
                    ' DataSetに金額を格納
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(cnt - 1).Item("ShikinKingaku" & shoriKbn.ToString) = kingaku(cnt)
                ElseIf cnt = 12 Then
                    If shoriKbn = 4 AndAlso tsukisu = 13 Then
                        ' Item 12 is the sum of codes 101, 111 and 121. Example: 40 + 25 + 10 =
                        ' 75.
                        shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "101", shikinGuriDataRow)
                        ' The special case reads six columns here, columns 12 and 13 of each of
                        ' the three codes, all from source 1.
                        kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                        kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                        shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "111", shikinGuriDataRow)
                        kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                        kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                        shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "121", shikinGuriDataRow)
                        kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                        kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                    Else
                        ' As in the earlier items, the flow month is taken again before the source
                        ' is chosen.
                        getTsukisu = tsukisu - getTsukisuZenki
                        If getTsukisu <= 0 Then
                            getTsukisu = GetZenkiTsukisu(tsukisu, getTsukisuZenki, 2)
                            If getTsukisu = 0 Then
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "101", shikinGuriDataRow)
                                kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "111", shikinGuriDataRow)
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "121", shikinGuriDataRow)
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                            Else
                                ' Three single-column reads from source 2, all at the same
                                ' returned month.
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "101", shikinGuriDataRow)
                                kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "111", shikinGuriDataRow)
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "121", shikinGuriDataRow)
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                            End If
                        Else
                            ' Example: shoriKbn 4 with tsukisu 3 reads ShikinGuriJisseki3 of codes
                            ' 101, 111 and 121 from source 1.
                            shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "101", shikinGuriDataRow)
                            kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                            shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "111", shikinGuriDataRow)
                            kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                            shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "121", shikinGuriDataRow)
                            kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                        End If
                    End If
                    ' DataSetに金額を格納
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(cnt - 1).Item("ShikinKingaku" & shoriKbn.ToString) = kingaku(cnt)
                ElseIf cnt = 13 Then
                    If shoriKbn = 4 AndAlso tsukisu = 13 Then
                        ' Item 13 is codes 131 and 141 less codes 161 and 171, while item 14 adds
                        ' 161 and 171 back together with 181. Example: 50 + 30 - 10 - 5 = 65 for
                        ' item 13, and 10 + 5 + 20 = 35 for item 14.
                        shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "131", shikinGuriDataRow)
                        kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                        kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                        shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "141", shikinGuriDataRow)
                        kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                        kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                        ' Codes 161 and 171 are subtracted here and added in item 14. When both
                        ' items read the same month and source, they cancel within item 15's
                        ' remainder, so items 13 and 14 together amount to codes 131, 141 and 181.
                        shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "161", shikinGuriDataRow)
                        kingaku(cnt) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                        kingaku(cnt) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                        shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "171", shikinGuriDataRow)
                        kingaku(cnt) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                        kingaku(cnt) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                    Else
                        getTsukisu = tsukisu - getTsukisuZenki
                        If getTsukisu <= 0 Then
                            getTsukisu = GetZenkiTsukisu(tsukisu, getTsukisuZenki, 2)
                            If getTsukisu = 0 Then
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "131", shikinGuriDataRow)
                                kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "141", shikinGuriDataRow)
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "161", shikinGuriDataRow)
                                kingaku(cnt) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                                kingaku(cnt) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "171", shikinGuriDataRow)
                                kingaku(cnt) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                                kingaku(cnt) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                            Else
                                ' Single-column prior-source reads: 131 and 141 add, 161 and 171
                                ' subtract.
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "131", shikinGuriDataRow)
                                kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "141", shikinGuriDataRow)
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "161", shikinGuriDataRow)
                                kingaku(cnt) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "171", shikinGuriDataRow)
                                kingaku(cnt) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                            End If
                        Else
                            ' Example: shoriKbn 2 with tsukisu 11 reads ShikinGuriJisseki9 of
                            ' codes 131, 141, 161 and 171 from source 1.
                            shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "131", shikinGuriDataRow)
                            kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                            shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "141", shikinGuriDataRow)
                            kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                            shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "161", shikinGuriDataRow)
                            kingaku(cnt) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                            shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "171", shikinGuriDataRow)
                            kingaku(cnt) -= NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                        End If
                    End If
                    ' DataSetに金額を格納
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(cnt - 1).Item("ShikinKingaku" & shoriKbn.ToString) = kingaku(cnt)
                ElseIf cnt = 14 Then
                    If shoriKbn = 4 AndAlso tsukisu = 13 Then
                        ' Item 14 is the sum of codes 161, 171 and 181; the first two are the
                        ' codes item 13 subtracts.
                        shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "161", shikinGuriDataRow)
                        ' Every read in this item adds. Code 161 assigns first, so it must keep
                        ' its place ahead of 171 and 181.
                        kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                        kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                        shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "171", shikinGuriDataRow)
                        kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                        kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                        shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "181", shikinGuriDataRow)
                        kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                        kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                    Else
                        ' Item 13's fallback may have replaced the plain difference, so it is
                        ' recomputed.
                        getTsukisu = tsukisu - getTsukisuZenki
                        If getTsukisu <= 0 Then
                            getTsukisu = GetZenkiTsukisu(tsukisu, getTsukisuZenki, 2)
                            If getTsukisu = 0 Then
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "161", shikinGuriDataRow)
                                kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "171", shikinGuriDataRow)
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "181", shikinGuriDataRow)
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                            Else
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "161", shikinGuriDataRow)
                                kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "171", shikinGuriDataRow)
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "181", shikinGuriDataRow)
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                            End If
                        Else
                            ' Positive month: codes 161, 171 and 181 from source 1 at the flow
                            ' month.
                            shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "161", shikinGuriDataRow)
                            kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                            shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "171", shikinGuriDataRow)
                            kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                            shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "181", shikinGuriDataRow)
                            kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                        End If
                    End If
                    ' DataSetに金額を格納
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(cnt - 1).Item("ShikinKingaku" & shoriKbn.ToString) = kingaku(cnt)
                ElseIf cnt = 15 Then
                    ' Item 15 is a remainder, so items 8 to 15 always add up to item 16. Example:
                    ' item 16 of 400 with items 8 to 14 totalling 370 gives 30. As with item 6, it
                    ' goes negative when the named items exceed the total.
                    kingaku(cnt) = kingaku(16) - kingaku(8) - kingaku(9) - kingaku(10) - kingaku(11) - kingaku(12) - kingaku(13) - kingaku(14)
                    ' DataSetに金額を格納
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(cnt - 1).Item("ShikinKingaku" & shoriKbn.ToString) = kingaku(cnt)
                ElseIf cnt = 16 Then
                    ' DataSetに金額を格納
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(cnt - 1).Item("ShikinKingaku" & shoriKbn.ToString) = kingaku(cnt)
                ElseIf cnt = 17 Then
                    ' Item 17 is the opening balance plus item 7 minus item 16. Example: 1,000 +
                    ' 300 - 200 = 1,100. It relies on item 1 having been set earlier in this loop
                    ' at cnt 1, and on items 7 and 16 having been set before the loop.
                    kingaku(cnt) = kingaku(1) + kingaku(7) - kingaku(16)
                    ' DataSetに金額を格納
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(cnt - 1).Item("ShikinKingaku" & shoriKbn.ToString) = kingaku(cnt)
                ElseIf cnt = 18 Then
                    If shoriKbn = 4 AndAlso tsukisu = 13 Then
                        ' Item 18 reads code 211, one of the codes item 16 subtracts.
                        shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "211", shikinGuriDataRow)
                        ' Example: code 211 with 35 and 25 gives 60 for item 18; in the special
                        ' case item 16 subtracted the same 60.
                        kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                        kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                    Else
                        getTsukisu = tsukisu - getTsukisuZenki
                        If getTsukisu <= 0 Then
                            getTsukisu = GetZenkiTsukisu(tsukisu, getTsukisuZenki, 2)
                            If getTsukisu = 0 Then
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "211", shikinGuriDataRow)
                                kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                            Else
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "211", shikinGuriDataRow)
                                kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                            End If
                        Else
                            ' Example: shoriKbn 1 with tsukisu 9 reads ShikinGuriJisseki6 of code
                            ' 211 from source 1.
                            shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "211", shikinGuriDataRow)
                            kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                        End If
                    End If
                    ' DataSetに金額を格納
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(cnt - 1).Item("ShikinKingaku" & shoriKbn.ToString) = kingaku(cnt)
                ElseIf cnt = 19 Then
                    If shoriKbn = 4 AndAlso tsukisu = 13 Then
                        ' Item 19 is code 221 plus code 231. Both are among the codes item 16
                        ' subtracts.
                        shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "221", shikinGuriDataRow)
                        ' Example: 221 with 20 and 10, plus 231 with 5 and 5, gives 40 for item
                        ' 19.
                        kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                        kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                        shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "231", shikinGuriDataRow)
                        kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                        kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                    Else
                        ' Item 18 may have left a fallback month in getTsukisu, so the difference
                        ' is taken again.
                        getTsukisu = tsukisu - getTsukisuZenki
                        If getTsukisu <= 0 Then
                            getTsukisu = GetZenkiTsukisu(tsukisu, getTsukisuZenki, 2)
                            If getTsukisu = 0 Then
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "221", shikinGuriDataRow)
                                kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "231", shikinGuriDataRow)
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                            Else
                                ' Both codes are read at the single prior-source month.
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "221", shikinGuriDataRow)
                                kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "231", shikinGuriDataRow)
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                            End If
                        Else
                            shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "221", shikinGuriDataRow)
                            kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                            shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "231", shikinGuriDataRow)
                            kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                        End If
                    End If
                    ' DataSetに金額を格納
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(cnt - 1).Item("ShikinKingaku" & shoriKbn.ToString) = kingaku(cnt)
                ElseIf cnt = 20 Then
                    If shoriKbn = 4 AndAlso tsukisu = 13 Then
                        ' Item 20 reads code 241, the last code item 16 subtracts.
                        shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "241", shikinGuriDataRow)
                        ' Example: code 241 with 30 and 20 gives 50. With items 18 and 19 at 60
                        ' and 40, item 21 becomes 150.
                        kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                        kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                    Else
                        getTsukisu = tsukisu - getTsukisuZenki
                        If getTsukisu <= 0 Then
                            getTsukisu = GetZenkiTsukisu(tsukisu, getTsukisuZenki, 2)
                            If getTsukisu = 0 Then
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "241", shikinGuriDataRow)
                                kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                            Else
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "241", shikinGuriDataRow)
                                kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                            End If
                        Else
                            ' Positive month: one source-1 column of code 241.
                            shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "241", shikinGuriDataRow)
                            kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                        End If
                    End If
                    ' DataSetに金額を格納
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(cnt - 1).Item("ShikinKingaku" & shoriKbn.ToString) = kingaku(cnt)
                ElseIf cnt = 21 Then
                    ' Item 21 is the sum of items 18 to 20. These read codes 211, 221, 231 and
                    ' 241, which item 16 subtracted, so item 21 also equals code 191 minus item
                    ' 16.
                    kingaku(cnt) = kingaku(18) + kingaku(19) + kingaku(20)
                    ' DataSetに金額を格納
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(cnt - 1).Item("ShikinKingaku" & shoriKbn.ToString) = kingaku(cnt)
                ElseIf cnt = 22 Then
                    ' Item 22 is item 17 less item 21. Example: 1,100 - 250 = 850.
                    kingaku(cnt) = kingaku(17) - kingaku(21)
                    ' DataSetに金額を格納
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(cnt - 1).Item("ShikinKingaku" & shoriKbn.ToString) = kingaku(cnt)
                ElseIf cnt = 23 Then
                    If shoriKbn = 4 AndAlso tsukisu = 13 Then
                        ' Items 23 to 27 each read one of the codes that item 7 subtracted,
                        ' starting here with code 251.
                        shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "251", shikinGuriDataRow)
                        ' Example: code 251 with 45 and 15 gives 60 for item 23.
                        kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                        kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                    Else
                        ' Items 21 and 22 do not touch getTsukisu, but item 20 may have left a
                        ' fallback month there, so the difference is taken again.
                        getTsukisu = tsukisu - getTsukisuZenki
                        If getTsukisu <= 0 Then
                            getTsukisu = GetZenkiTsukisu(tsukisu, getTsukisuZenki, 2)
                            If getTsukisu = 0 Then
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "251", shikinGuriDataRow)
                                kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                            Else
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "251", shikinGuriDataRow)
                                kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                            End If
                        Else
                            ' Example: shoriKbn 4 with tsukisu 7 reads ShikinGuriJisseki7 of code
                            ' 251 from source 1.
                            shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "251", shikinGuriDataRow)
                            kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                        End If
                    End If
                    ' DataSetに金額を格納
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(cnt - 1).Item("ShikinKingaku" & shoriKbn.ToString) = kingaku(cnt)
                ElseIf cnt = 24 Then
                    ' Item 24 reads code 261 alone, the second of the five codes summed again in
                    ' item 28.
                    If shoriKbn = 4 AndAlso tsukisu = 13 Then
                        shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "261", shikinGuriDataRow)
                        kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                        kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                    Else
                        getTsukisu = tsukisu - getTsukisuZenki
                        If getTsukisu <= 0 Then
                            getTsukisu = GetZenkiTsukisu(tsukisu, getTsukisuZenki, 2)
                            If getTsukisu = 0 Then
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "261", shikinGuriDataRow)
                                kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                            Else
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "261", shikinGuriDataRow)
                                kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                            End If
                        Else
                            shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "261", shikinGuriDataRow)
                            kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                        End If
                    End If
                    ' DataSetに金額を格納
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(cnt - 1).Item("ShikinKingaku" & shoriKbn.ToString) = kingaku(cnt)
                ElseIf cnt = 25 Then
                    ' Item 25 reads code 271 alone, the third of the codes summed in item 28.
                    If shoriKbn = 4 AndAlso tsukisu = 13 Then
                        shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "271", shikinGuriDataRow)
                        kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                        kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                    Else
                        getTsukisu = tsukisu - getTsukisuZenki
                        If getTsukisu <= 0 Then
                            getTsukisu = GetZenkiTsukisu(tsukisu, getTsukisuZenki, 2)
                            If getTsukisu = 0 Then
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "271", shikinGuriDataRow)
                                kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                            Else
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "271", shikinGuriDataRow)
                                kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                            End If
                        Else
                            shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "271", shikinGuriDataRow)
                            kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                        End If
                    End If
                    ' DataSetに金額を格納
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(cnt - 1).Item("ShikinKingaku" & shoriKbn.ToString) = kingaku(cnt)
                ElseIf cnt = 26 Then
                    If shoriKbn = 4 AndAlso tsukisu = 13 Then
                        ' Item 26 reads code 291 and item 27 reads code 281, so the items do not
                        ' follow code order here. Keep this pairing when editing either branch;
                        ' item 7 subtracts both codes, so its total does not depend on the order.
                        shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "291", shikinGuriDataRow)
                        ' Example: code 291 with 18 and 12 gives 30 for item 26.
                        kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                        kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                    Else
                        getTsukisu = tsukisu - getTsukisuZenki
                        If getTsukisu <= 0 Then
                            getTsukisu = GetZenkiTsukisu(tsukisu, getTsukisuZenki, 2)
                            If getTsukisu = 0 Then
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "291", shikinGuriDataRow)
                                kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                            Else
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "291", shikinGuriDataRow)
                                kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                            End If
                        Else
                            ' Positive month: the source-1 column of code 291, with the same
                            ' code-to-item pairing as the other branches.
                            shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "291", shikinGuriDataRow)
                            kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                        End If
                    End If
                    ' DataSetに金額を格納
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(cnt - 1).Item("ShikinKingaku" & shoriKbn.ToString) = kingaku(cnt)
                ElseIf cnt = 27 Then
                    ' Item 27 reads code 281 alone, the last of the five summed into item 28.
                    ' Example: 281 with 7 and 3 gives 10.
                    If shoriKbn = 4 AndAlso tsukisu = 13 Then
                        shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "281", shikinGuriDataRow)
                        kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                        kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                    Else
                        getTsukisu = tsukisu - getTsukisuZenki
                        If getTsukisu <= 0 Then
                            getTsukisu = GetZenkiTsukisu(tsukisu, getTsukisuZenki, 2)
                            If getTsukisu = 0 Then
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "281", shikinGuriDataRow)
                                kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki12" & shoriTsukisuField))
                                kingaku(cnt) += NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki13" & shoriTsukisuField))
                            Else
                                shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 2, "281", shikinGuriDataRow)
                                kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                            End If
                        Else
                            ' Example: shoriKbn 3 with tsukisu 13 is not the special case, so it
                            ' reads only ShikinGuriJisseki12 of code 281 from source 1.
                            shikinGuriDataRow = Me.ShikinguriinfoData(userContext, 1, "281", shikinGuriDataRow)
                            kingaku(cnt) = NullReplace.NDec(shikinGuriDataRow.Item("ShikinGuriJisseki" & getTsukisu.ToString & shoriTsukisuField))
                        End If
                    End If
                    ' DataSetに金額を格納
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(cnt - 1).Item("ShikinKingaku" & shoriKbn.ToString) = kingaku(cnt)
                ElseIf cnt = 28 Then
                    ' Item 28 is the sum of items 23 to 27. Because item 7 subtracted the same
                    ' five codes, item 28 also equals code 051 minus item 7 for the same month and
                    ' source.
                    kingaku(cnt) = kingaku(23) + kingaku(24) + kingaku(25) + kingaku(26) + kingaku(27)
                    ' DataSetに金額を格納
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(cnt - 1).Item("ShikinKingaku" & shoriKbn.ToString) = kingaku(cnt)
                ElseIf cnt = 29 Then
                    ' 期末残高
                    getTsukisu = tsukisu - getTsukisuZenki
                    ' The closing balance is read directly from the balance rows at the flow
                    ' month. It is not derived from items 17 to 28, so nothing here forces it to
                    ' match them. There is no separate case for shoriKbn 4 with tsukisu 13:
                    ' getTsukisuZenki is 0, so that call reads Zandaka13 from the current-period
                    ' row. The fallback passes 1 as the last argument of GetZenkiTsukisu and reads
                    ' the prior-period row, whereas the flow items pass 2.
                    If getTsukisu <= 0 Then
                        ' When the closing month falls at or before 0, GetZenkiTsukisu gets the
                        ' flow offset with 1, whereas item 1's fallback passed the opening offset.
                        ' Example: shoriKbn 1 with tsukisu 2 gives 2 - 3 = -1 and calls
                        ' GetZenkiTsukisu(2, 3, 1).
                        getTsukisu = GetZenkiTsukisu(tsukisu, getTsukisuZenki, 1)
                        ' Row 0 of the prior-period balance collection is read without a check
                        ' here too, so it must hold a row whenever the closing month falls at or
                        ' before 0. The returned month goes into the Zandaka column name as it is.
                        kingaku(cnt) = NullReplace.NDec(zenkiRangeSknGenkinAndRyudoseiYokinDataRow(0).Item("Zandaka" & getTsukisu.ToString & shoriTsukisuField))
                    Else
                        ' Example: shoriKbn 2 with tsukisu 8 reads Zandaka6 from the
                        ' current-period row, while item 1 read Zandaka5.
                        kingaku(cnt) = NullReplace.NDec(tokiRangeSknGenkinAndRyudoseiYokinDataRow(0).Item("Zandaka" & getTsukisu.ToString & shoriTsukisuField))
                    End If
                    ' DataSetに金額を格納
                    igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(cnt - 1).Item("ShikinKingaku" & shoriKbn.ToString) = kingaku(cnt)
                End If
            Else
                ' Outside the valid period, every item is stored as 0 and kingaku is zeroed too.
                ' This includes items 7 and 16, which were filled before the loop. The source
                ' reads above still run, but none of their values survive, so the flag check below
                ' sees only zeros.
                kingaku(cnt) = 0
                ' Each shoriKbn writes its own column, ShikinKingaku1 to ShikinKingaku4, of the
                ' same 29 rows. C_ZaiIgyoShikinguriJissekiMeisai must already hold rows 0 to 28,
                ' because row cnt - 1 is written without a check.
                igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai(cnt - 1).Item("ShikinKingaku" & shoriKbn.ToString) = 0D
            End If
        Next

        ' The print flag is raised only for shoriKbn other than 4; shoriKbn 4 amounts never set it
        ' here. Any non-zero amount among items 1 to 29, positive or negative, sets it. Element 0
        ' of kingaku is not an item and is not checked.
        If shoriKbn <> 4 Then
            ' When yukoKbn was false, the loop set every kingaku element from 1 to 29 to 0, so
            ' this scan cannot raise the flag on that call.
            For roopCnt As Integer = 1 To 29
                ' The flag is a member and is never reset in this method. Once it is true, this
                ' loop exits at once without looking at the amounts.
                If Me.isOutputFlag = True Then
                    ' The exit only saves work: the flag is already true, so skipping the
                    ' remaining amounts changes nothing.
                    Exit For
                End If

                ' The test is plain inequality with 0. Example: if every item is 0 except item 15
                ' at -30, the flag is still set.
                If kingaku(roopCnt) <> 0 Then
                    ' The member flag keeps its value after this method returns, so later calls
                    ' for other shoriKbn values find it already set and skip their scans.
                    Me.isOutputFlag = True
                End If
            Next
        End If

        ' The same object passed in is returned, filled in place, so the caller's reference
        ' already sees every value written above.
        Return igyoShikinguriJissekiMeisaiData

    End Function

#End Region
#End Region

End Class
