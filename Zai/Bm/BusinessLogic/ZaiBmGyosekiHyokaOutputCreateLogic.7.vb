' Part of ZaiBmGyosekiHyokaOutputCreateLogic that fills performance-evaluation detail rows and
' prepares account-balance rows. SetMeisaiE2Data writes one of six column pairs (current-month and
' cumulative amount) from the first department-total budget row. It flips the sign when the
' report-order row is marked "M", and it clears that column's Kigo value on both of its paths.
' MakeKamokuZandakaData reduces one or more account-balance rows to at most one row in a fresh
' dataset, skipping rows whose occurrence and balance amounts are both zero for the month. It
' copies each kept row through CreateKamokuZandakaData before passing it to JoinKamokuZandakaData,
' and along the way it updates the class-level kamokuCode, kamokuName and kamokuFirstFlag fields.
' GetKingakuFromKamokuZandaka reads the monthly amounts, and the column it reads depends on the
' class-level kessanFlg.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Bm.DataAccess

Partial Public Class ZaiBmGyosekiHyokaOutputCreateLogic
    Inherits BusinessLogicBase

#Region "KamokuCode"
#End Region

#Region "KamokuFirstFlag"

#End Region

#Region "KamokuName"

#End Region

#Region "データセットアイテム作成"

    ''' <summary>
    ''' 部門合計科目予算から当月金額・累計金額を明細行に設定します。
    ''' </summary>
    ''' <param name="tsukisu">対象月の取得</param>
    ''' <param name="pos">指定する列</param>
    ''' <param name="gyosekiHyokaInputData">業績入力データ</param>
    ''' <param name="syoriChohyoOrderExRow">
    ''' 帳票行描画順率データ
    ''' </param>
    ''' <param name="syoriBumonGokeiZandakaRow">
    ''' 部門内部IDから部門内部ID合計残高データを
    ''' 取得した物</param>
    ''' <param name="syoriBumonGokeiKamokuYosanRow">
    ''' 部門内部ID合計科目予算データセットの</param>
    ''' <param name="bumonGyosekiHyokaOutputMeisaiRow">
    ''' 部門業績評価（データセット）
    ''' </param>
    Private Function SetMeisaiE2Data(ByVal tsukisu As Integer, _
            ByVal pos As Integer, _
            ByVal gyosekiHyokaInputData As ZaiBmGyosekiHyokaInputData, _
            ByVal syoriChohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
            ByVal syoriBumonGokeiZandakaRow() As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow, _
            ByVal syoriBumonGokeiKamokuYosanRow() As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow, _
            ByVal bumonGyosekiHyokaOutputMeisaiRow As CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow) _
        As CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow


        ' Sign multiplier applied to every amount written: 1 normally, -1 when the first
        ' report-order row's SeifuKbn is "M". The order array must hold at least one row, or the
        ' (0) index throws.
        Dim inFugou As Decimal = 1
        If syoriChohyoOrderExRow(0).SeifuKbn.Equals("M") = True Then
            inFugou = inFugou * -1
        End If

        '予算のデータが１件も存在しない場合は Null を設定する
        If syoriBumonGokeiKamokuYosanRow Is Nothing OrElse syoriBumonGokeiKamokuYosanRow.Length = 0 Then
            ' With no budget row, the column pair for pos is set to DBNull rather than zero, and
            ' control jumps to END_PROC so the Kigo column is still cleared. A pos outside 0 to 5
            ' matches no case and leaves the amount columns untouched.
            Select Case pos
                Case 0
                    bumonGyosekiHyokaOutputMeisaiRow.SetTogetsuKingaku1Null()
                    bumonGyosekiHyokaOutputMeisaiRow.SetRuikeiKingaku1Null()
                Case 1
                    bumonGyosekiHyokaOutputMeisaiRow.SetTogetsuKingaku2Null()
                    bumonGyosekiHyokaOutputMeisaiRow.SetRuikeiKingaku2Null()
                Case 2
                    bumonGyosekiHyokaOutputMeisaiRow.SetTogetsuKingaku3Null()
                    bumonGyosekiHyokaOutputMeisaiRow.SetRuikeiKingaku3Null()
                Case 3
                    bumonGyosekiHyokaOutputMeisaiRow.SetTogetsuKingaku4Null()
                    bumonGyosekiHyokaOutputMeisaiRow.SetRuikeiKingaku4Null()
                Case 4
                    bumonGyosekiHyokaOutputMeisaiRow.SetTogetsuKingaku5Null()
                    bumonGyosekiHyokaOutputMeisaiRow.SetRuikeiKingaku5Null()
                Case 5
                    bumonGyosekiHyokaOutputMeisaiRow.SetTogetsuKingaku6Null()
                    bumonGyosekiHyokaOutputMeisaiRow.SetRuikeiKingaku6Null()
            End Select
            GoTo END_PROC
        End If

        ' Only the first budget row is read, and any further rows in the array are ignored. Each
        ' case below differs only in which numbered column pair it writes.
        Select Case pos
            Case 0
                ' Current-month amount is the YosanGaku value for month tsukisu times the sign.
                ' For example, 300 with SeifuKbn "M" becomes -300.
                bumonGyosekiHyokaOutputMeisaiRow.TogetsuKingaku1 = GetKingakuFromBumonGokeiKamokuYosan(tsukisu, "YosanGaku", syoriBumonGokeiKamokuYosanRow(0), False) * inFugou

                ' Month 13 takes the month-12 value on its own as the cumulative figure instead of
                ' summing. For any other tsukisu, months 1 to tsukisu are added below.
                If tsukisu = 13 Then
                    '選択範囲で13月が入った場合累計は期末の12月分を保持する
                    bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku1 = GetKingakuFromBumonGokeiKamokuYosan(12, "YosanGaku", syoriBumonGokeiKamokuYosanRow(0), False) * inFugou
                Else
                    ' Reset before accumulating so the sum doesn't build on a value already in the
                    ' row. Example: tsukisu = 3 with monthly budgets 100, 200, 300 and sign -1
                    ' gives -100, -300, then -600. A tsukisu of 0 or less skips the loop and
                    ' leaves 0.
                    bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku1 = 0
                    For i As Integer = 1 To tsukisu
                        bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku1 = bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku1 + _
                        (GetKingakuFromBumonGokeiKamokuYosan(i, "YosanGaku", syoriBumonGokeiKamokuYosanRow(0), False) * inFugou)
                    Next
                End If

            Case 1
                bumonGyosekiHyokaOutputMeisaiRow.TogetsuKingaku2 = GetKingakuFromBumonGokeiKamokuYosan(tsukisu, "YosanGaku", syoriBumonGokeiKamokuYosanRow(0), False) * inFugou
                If tsukisu = 13 Then
                    '選択範囲で13月が入った場合累計は期末の12月分を保持する
                    bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku2 = GetKingakuFromBumonGokeiKamokuYosan(12, "YosanGaku", syoriBumonGokeiKamokuYosanRow(0), False) * inFugou
                Else
                    bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku2 = 0
                    For i As Integer = 1 To tsukisu
                        bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku2 = bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku2 + _
                        (GetKingakuFromBumonGokeiKamokuYosan(i, "YosanGaku", syoriBumonGokeiKamokuYosanRow(0), False) * inFugou)
                    Next
                End If

            Case 2
                bumonGyosekiHyokaOutputMeisaiRow.TogetsuKingaku3 = GetKingakuFromBumonGokeiKamokuYosan(tsukisu, "YosanGaku", syoriBumonGokeiKamokuYosanRow(0), False) * inFugou
                If tsukisu = 13 Then
                    '選択範囲で13月が入った場合累計は期末の12月分を保持する
                    bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku3 = GetKingakuFromBumonGokeiKamokuYosan(12, "YosanGaku", syoriBumonGokeiKamokuYosanRow(0), False) * inFugou
                Else
                    bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku3 = 0
                    For i As Integer = 1 To tsukisu
                        bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku3 = bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku3 + _
                        (GetKingakuFromBumonGokeiKamokuYosan(i, "YosanGaku", syoriBumonGokeiKamokuYosanRow(0), False) * inFugou)
                    Next
                End If

            Case 3
                bumonGyosekiHyokaOutputMeisaiRow.TogetsuKingaku4 = GetKingakuFromBumonGokeiKamokuYosan(tsukisu, "YosanGaku", syoriBumonGokeiKamokuYosanRow(0), False) * inFugou
                If tsukisu = 13 Then
                    '選択範囲で13月が入った場合累計は期末の12月分を保持する
                    bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku4 = GetKingakuFromBumonGokeiKamokuYosan(12, "YosanGaku", syoriBumonGokeiKamokuYosanRow(0), False) * inFugou
                Else
                    bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku4 = 0
                    For i As Integer = 1 To tsukisu
                        bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku4 = bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku4 + _
                        (GetKingakuFromBumonGokeiKamokuYosan(i, "YosanGaku", syoriBumonGokeiKamokuYosanRow(0), False) * inFugou)
                    Next
                End If

            Case 4
                bumonGyosekiHyokaOutputMeisaiRow.TogetsuKingaku5 = GetKingakuFromBumonGokeiKamokuYosan(tsukisu, "YosanGaku", syoriBumonGokeiKamokuYosanRow(0), False) * inFugou
                If tsukisu = 13 Then
                    '選択範囲で13月が入った場合累計は期末の12月分を保持する
                    bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku5 = GetKingakuFromBumonGokeiKamokuYosan(12, "YosanGaku", syoriBumonGokeiKamokuYosanRow(0), False) * inFugou
                Else
                    bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku5 = 0
                    For i As Integer = 1 To tsukisu
                        bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku5 = bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku5 + _
                        (GetKingakuFromBumonGokeiKamokuYosan(i, "YosanGaku", syoriBumonGokeiKamokuYosanRow(0), False) * inFugou)
                    Next
                End If

            Case 5
                bumonGyosekiHyokaOutputMeisaiRow.TogetsuKingaku6 = GetKingakuFromBumonGokeiKamokuYosan(tsukisu, "YosanGaku", syoriBumonGokeiKamokuYosanRow(0), False) * inFugou
                If tsukisu = 13 Then
                    '選択範囲で13月が入った場合累計は期末の12月分を保持する
                    bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku6 = GetKingakuFromBumonGokeiKamokuYosan(12, "YosanGaku", syoriBumonGokeiKamokuYosanRow(0), False) * inFugou
                Else
                    bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku6 = 0
                    For i As Integer = 1 To tsukisu
                        bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku6 = bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku6 + _
                        (GetKingakuFromBumonGokeiKamokuYosan(i, "YosanGaku", syoriBumonGokeiKamokuYosanRow(0), False) * inFugou)
                    Next
                End If

        End Select

' Reached on both the no-budget path and the normal path. It clears the Kigo column for the same
' pos whether or not amounts were written.
END_PROC:
        Select Case pos
            Case 0
                bumonGyosekiHyokaOutputMeisaiRow.SetKigo1Null()

            Case 1
                bumonGyosekiHyokaOutputMeisaiRow.SetKigo2Null()

            Case 2
                bumonGyosekiHyokaOutputMeisaiRow.SetKigo3Null()

            Case 3
                bumonGyosekiHyokaOutputMeisaiRow.SetKigo4Null()

            Case 4
                bumonGyosekiHyokaOutputMeisaiRow.SetKigo5Null()

            Case 5
                bumonGyosekiHyokaOutputMeisaiRow.SetKigo6Null()

        End Select

        ' Returns the same row instance it was given, changed in place.
        Return bumonGyosekiHyokaOutputMeisaiRow
    End Function
#End Region

#Region "金額取得"

    ''' <summary>
    ''' 科目残高の金額の取得
    ''' </summary>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="itemName">項目名</param>
    ''' <param name="kamokuZandakaRow">科目残高行</param>
    ''' <returns>金額</returns>
    Private Function GetKingakuFromKamokuZandaka(ByVal tsukisu As Integer, _
            ByVal itemName As String, _
            ByVal kamokuZandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow) As Decimal

        Dim kessanName As String
        Dim kingaku As Decimal

        ' kessanFlg is a class-level field. When it is True the plain column is read; otherwise
        ' the column with the KessanNashi suffix is read.
        If kessanFlg = True Then
            kessanName = ""
        Else
            kessanName = "KessanNashi"
        End If

        ' Column name is itemName, the month number and the suffix joined. For example,
        ' "HasseiGaku" for month 3 with kessanFlg False reads column HasseiGaku3KessanNashi. A
        ' name the table lacks makes DataRow.Item throw.
        kingaku = NullReplace.NDec(kamokuZandakaRow.Item(itemName & tsukisu.ToString & kessanName))

        Return kingaku
    End Function
#End Region

    ''' <summary>
    ''' Reduces the balance rows for one report line to an array of zero or one row held in a new,
    ''' separate dataset. An empty input array matches neither branch and yields an empty array.
    ''' </summary>
    Private Function MakeKamokuZandakaData(ByVal tsukisu As Integer, _
                                      ByVal chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
                                      ByVal kamokuZandakaRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow) _
                      As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()

        ' Output rows are created in and added to this temporary dataset, not to the input rows'
        ' table.
        Dim tmpKamokuZandakaData As CZaiKamokuZandakaData = New CZaiKamokuZandakaData
        Dim kamokuZandakaRowAfter As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()
        Dim isInsert As Boolean = True
        Dim tmpKamokuCode As String = String.Empty
        Dim abstCount As Integer = 0

        ' Single row: its N-prefixed identity fields seed tmpRow, which is added only when the
        ' month has a nonzero amount.
        If kamokuZandakaRow.Length = 1 Then

            Dim tmpRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

            tmpRow = tmpKamokuZandakaData.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow
            tmpRow.NKamokuNaibuID = kamokuZandakaRow(0).NKamokuNaibuID
            tmpRow.NHojoNaibuID = kamokuZandakaRow(0).NHojoNaibuID
            tmpRow.NKamokuCode = kamokuZandakaRow(0).NKamokuCode
            tmpRow.NHojoCode = kamokuZandakaRow(0).NHojoCode
            tmpRow.NKamokuHyojiName = kamokuZandakaRow(0).NKamokuHyojiName
            tmpRow.NHojoHyojiName = kamokuZandakaRow(0).NHojoHyojiName
            tmpRow.NYosoKbn = kamokuZandakaRow(0).NYosoKbn
            tmpRow.NKariKashiKbn = kamokuZandakaRow(0).NKariKashiKbn
            tmpRow.NBSPLKbn = kamokuZandakaRow(0).NBSPLKbn
            tmpRow.NTotalHyoKbn = kamokuZandakaRow(0).NTotalHyoKbn
            tmpRow.NTotalLevelKbn = kamokuZandakaRow(0).NTotalLevelKbn
            tmpRow.NTotalSeifuKbn = kamokuZandakaRow(0).NTotalSeifuKbn
            tmpRow.NShukeisakiNaibuID = kamokuZandakaRow(0).NShukeisakiNaibuID


            isInsert = True
            ' A row counts as empty only when both the occurrence amount and the balance for month
            ' tsukisu are 0. If either one is nonzero, the row is kept.
            If GetKingakuFromKamokuZandaka(tsukisu, "HasseiGaku", kamokuZandakaRow(0)) = 0 AndAlso _
               GetKingakuFromKamokuZandaka(tsukisu, "Zandaka", kamokuZandakaRow(0)) = 0 Then
                isInsert = False
            End If

            If isInsert = True Then
                Dim proportionInsert As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
                proportionInsert = tmpKamokuZandakaData.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow
                ' The full source row is copied into a new row of the temporary table, so the
                ' caller's row itself is not passed to JoinKamokuZandakaData. The row the join
                ' returns replaces tmpRow.
                proportionInsert = CreateKamokuZandakaData(proportionInsert, kamokuZandakaRow(0))
                tmpRow = JoinKamokuZandakaData(tmpRow, proportionInsert, chohyoOrderExRow)

                tmpKamokuZandakaData.C_ZaiKamokuZandaka.AddC_ZaiKamokuZandakaRow(tmpRow)
                ' The single-row path sets kamokuName here but leaves kamokuCode and
                ' kamokuFirstFlag untouched.
                kamokuName = kamokuZandakaRow(0).KamokuHyojiName
            End If
        ElseIf 1 < kamokuZandakaRow.Length Then

            Dim tmpRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

            Dim isNotInsert As Boolean = False
            tmpRow = tmpKamokuZandakaData.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow
            Dim i As Integer
            ' Finds the report-order row with the smallest KamokuCodeChar, and the strict < keeps
            ' the earliest index on ties. The indexing below needs at least one order row, since
            ' abstCount stays 0 otherwise.
            For i = 0 To chohyoOrderExRow.Length - 1
                If tmpKamokuCode.Equals(String.Empty) OrElse String.Compare(chohyoOrderExRow(i).KamokuCodeChar, tmpKamokuCode) < 0 Then
                    tmpKamokuCode = chohyoOrderExRow(i).KamokuCodeChar
                    abstCount = i

                End If
            Next

            For loopCount As Integer = 0 To kamokuZandakaRow.Length - 1

                ' Identity fields come only from the balance row whose KamokuNaibuID equals that
                ' order row's InyoKamokuNaibuID, and they are copied whether or not that row has
                ' amounts. They are written into whatever tmpRow is at that point in the loop,
                ' possibly the row a previous join returned.
                If kamokuZandakaRow(loopCount).KamokuNaibuID = chohyoOrderExRow(abstCount).InyoKamokuNaibuID Then
                    tmpRow.NKamokuNaibuID = kamokuZandakaRow(loopCount).NKamokuNaibuID
                    tmpRow.NHojoNaibuID = kamokuZandakaRow(loopCount).NHojoNaibuID
                    tmpRow.NKamokuCode = kamokuZandakaRow(loopCount).NKamokuCode
                    tmpRow.NHojoCode = kamokuZandakaRow(loopCount).NHojoCode
                    tmpRow.NKamokuHyojiName = kamokuZandakaRow(loopCount).NKamokuHyojiName
                    tmpRow.NHojoHyojiName = kamokuZandakaRow(loopCount).NHojoHyojiName
                    tmpRow.NYosoKbn = kamokuZandakaRow(loopCount).NYosoKbn
                    tmpRow.NKariKashiKbn = kamokuZandakaRow(loopCount).NKariKashiKbn
                    tmpRow.NBSPLKbn = kamokuZandakaRow(loopCount).NBSPLKbn
                    tmpRow.NTotalHyoKbn = kamokuZandakaRow(loopCount).NTotalHyoKbn
                    tmpRow.NTotalLevelKbn = kamokuZandakaRow(loopCount).NTotalLevelKbn
                    tmpRow.NTotalSeifuKbn = kamokuZandakaRow(loopCount).NTotalSeifuKbn
                    tmpRow.NShukeisakiNaibuID = kamokuZandakaRow(loopCount).NShukeisakiNaibuID
                End If

                isInsert = True
                ' Same zero test as the single-row path, applied to each input row in turn.
                If GetKingakuFromKamokuZandaka(tsukisu, "HasseiGaku", kamokuZandakaRow(loopCount)) = 0 AndAlso _
                   GetKingakuFromKamokuZandaka(tsukisu, "Zandaka", kamokuZandakaRow(loopCount)) = 0 Then
                    isInsert = False
                End If

                If isInsert = True Then
                    Dim proportionInsert As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
                    proportionInsert = tmpKamokuZandakaData.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow
                    proportionInsert = CreateKamokuZandakaData(proportionInsert, kamokuZandakaRow(loopCount))
                    tmpRow = JoinKamokuZandakaData(tmpRow, proportionInsert, chohyoOrderExRow)
                    ' 科目コードを比較して一番若い科目コードを検索する
                    If kamokuFirstFlag = True Then
                        kamokuCode = kamokuZandakaRow(loopCount).KamokuCodeChar
                        kamokuName = kamokuZandakaRow(loopCount).KamokuHyojiName
                        kamokuFirstFlag = False
                    End If

                    ' Strict comparison, so an equal code keeps the name already stored.
                    If String.Compare(kamokuZandakaRow(loopCount).KamokuCodeChar, kamokuCode) < 0 Then
                        kamokuCode = kamokuZandakaRow(loopCount).KamokuCodeChar
                        kamokuName = kamokuZandakaRow(loopCount).KamokuHyojiName
                    End If
                    ' True here means at least one row passed the zero test, and the merged row is
                    ' added below.
                    isNotInsert = True
                End If

            Next loopCount

            ' As in the single-row case, no merged row is added when every input row
            ' was zero.
            If isNotInsert = True Then
                tmpKamokuZandakaData.C_ZaiKamokuZandaka.AddC_ZaiKamokuZandakaRow(tmpRow)
            End If
        End If

        ' Select() with no filter returns every row of the temporary table, which here is at most
        ' one.
        kamokuZandakaRowAfter = tmpKamokuZandakaData.C_ZaiKamokuZandaka.Select()

        Return kamokuZandakaRowAfter

    End Function

    ''' <summary>
    ''' Copies every column value of sourceRow into targetRow through ItemArray, so both rows must
    ''' share the C_ZaiKamokuZandaka schema. targetRow is the new row from MakeKamokuZandakaData and
    ''' is returned as the same instance.
    ''' </summary>
    Private Function CreateKamokuZandakaData(ByVal targetRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, _
                                             ByVal sourceRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow) _
                                                             As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        targetRow.ItemArray = sourceRow.ItemArray
        Return targetRow

    End Function


End Class
