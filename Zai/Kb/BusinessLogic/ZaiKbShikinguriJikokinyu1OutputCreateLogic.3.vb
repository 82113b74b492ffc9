' Builds the monthly and total rows of a seven-item reference detail table from account balance
' data. For each enabled month it selects balance rows for sales, receivables, notes receivable,
' discounted notes, payables, notes payable and non-operating notes payable. It sums them with a
' sign taken from TotalSeifuKbn and writes one row per item for the first six month slots.
' Six-month and twelve-month sums gather in class fields and become two total rows at the end,
' with balance items averaged and amounts scaled by 1000. The fields kessanFlg, shoriYukoKbn,
' shoriKiKbn, shoriTsukisu and kamokuZanData must be filled before MakeMeisaiSankouData runs, and
' the sankougokei fields must start at zero because this code only adds to them.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Kb.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.Data

Partial Public Class ZaiKbShikinguriJikokinyu1OutputCreateLogic
    Inherits BusinessLogicBase

#Region "メンバ変数"

    '決算日判定
    'Kb-14用科目残高データ
    '処理期間（1:改定前/2:改定後）
    '処理月数
    '処理有効（有効：True/無効：False）
    '出力データ有フラグ

    '参考合計６−１−０６
    '参考合計６−２−０６
    '参考合計６−３−０６
    '参考合計６−４−０６
    '参考合計６−５−０６
    '参考合計６−６−０６
    '参考合計６−７−０６

    '参考合計６−１−１２
    '参考合計６−２−１２
    '参考合計６−３−１２
    '参考合計６−４−１２
    '参考合計６−５−１２
    '参考合計６−６−１２
    '参考合計６−７−１２

#End Region

#Region " 参考明細データ作成 "
    ''' <summary>
    ''' 参考明細データ作成
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="KamokuZanData">科目残額データ（期首、期末）</param>
    ''' <param name="shikinguriJikokinyu1SankouDs">出力用帳票DSオブジェクト</param>
    ''' <returns>出力用帳票DSオブジェクト</returns>
    Private Function MakeMeisaiSankouData(ByVal userContext As UserContextData, ByVal KamokuZanData As CZaiKamokuZandakaData(), _
                                          ByVal shikinguriJikokinyu1SankouDs As CZaiShikinguriJikokinyu1SankouMeisaiData) As CZaiShikinguriJikokinyu1SankouMeisaiData

        ' One helper instance serves every master lookup below and is released once all seven
        ' account groups have been read.
        Dim kanjoKamokuLogic As ZaiFwKanjoKamokuLogic = New ZaiFwKanjoKamokuLogic

        '売上科目
        Dim uriageKamokuData(1) As ZaiKanjoKamokuData
        ' Each account group is a set of master rows keyed by an element identifier string.
        ' GetKamokuZanDataRow later turns their KamokuNaibuID values into a row filter, so a
        ' Nothing result here makes the group add zero to every month.
        uriageKamokuData(0) = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeUriage")
        If Not uriageKamokuData(0) Is Nothing Then
            'マスター未登録
            If uriageKamokuData(0).M_ZaiKanjoKamoku.Count = 0 Then
                Dim uriageKamokuRows As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow() = uriageKamokuData(0).M_ZaiKanjoKamoku.Select()
            End If
        End If
        'ｗ
        Dim uriageKamokuZandakaRows As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()

        '売掛金科目
        Dim urikakekinKamokuData(1) As ZaiKanjoKamokuData
        ' Receivables master; its balances feed item 2 and the positive side of item 7.
        urikakekinKamokuData(0) = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeUrikakekin")
        If Not urikakekinKamokuData(0) Is Nothing Then
            'マスター未登録
            If urikakekinKamokuData(0).M_ZaiKanjoKamoku.Count = 0 Then
                Dim urikakekinKamokuRows As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow() = urikakekinKamokuData(0).M_ZaiKanjoKamoku.Select()
            End If
        End If
        'ｗ
        Dim urikakekinKamokuZandakaRows As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()

        '受取手形科目
        Dim uketoritegataKamokuData(1) As ZaiKanjoKamokuData
        Dim waribikiTegataKamokuData(1) As ZaiKanjoKamokuData
        ' Notes receivable and discounted notes are read as separate groups because item 3 reports
        ' the first minus the second.
        uketoritegataKamokuData(0) = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeUketoritegata")
        waribikiTegataKamokuData(0) = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeWaribikiTegata")
        If Not uketoritegataKamokuData(0) Is Nothing Then
            'マスター未登録
            If uketoritegataKamokuData(0).M_ZaiKanjoKamoku.Count = 0 Then
                Dim uketoritegataKamokuRows As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow() = uketoritegataKamokuData(0).M_ZaiKanjoKamoku.Select()
            End If
        End If
        If Not waribikiTegataKamokuData(0) Is Nothing Then
            'マスター未登録
            If waribikiTegataKamokuData(0).M_ZaiKanjoKamoku.Count = 0 Then
                Dim waribikiTegataKamokuRows As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow() = waribikiTegataKamokuData(0).M_ZaiKanjoKamoku.Select()
            End If
        End If
        'ｗ
        Dim uketoritegataKamokuZandakaRows As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()
        Dim waribikiTegataKamokuZandakaRows As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()

        '買掛金科目
        Dim kaikakeKinKamokuData(1) As ZaiKanjoKamokuData
        ' The identifier is passed exactly as written here, with a lowercase k, so it has to match
        ' the stored key in that form.
        kaikakeKinKamokuData(0) = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "Rangekaikakekin")
        If Not kaikakeKinKamokuData(0) Is Nothing Then
            'マスター未登録
            If kaikakeKinKamokuData(0).M_ZaiKanjoKamoku.Count = 0 Then
                Dim kaikakekinKamokuRows As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow() = kaikakeKinKamokuData(0).M_ZaiKanjoKamoku.Select()
            End If
        End If
        'ｗ
        Dim kaikakekinKamokuZandakaRows As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()

        '支払手形科目
        Dim shiharaiTegataKamokuData(1) As ZaiKanjoKamokuData
        ' Notes payable master; its balances feed item 5 and the negative side of item 7.
        shiharaiTegataKamokuData(0) = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeShiharaitegata")
        If Not shiharaiTegataKamokuData(0) Is Nothing Then
            'マスター未登録
            If shiharaiTegataKamokuData(0).M_ZaiKanjoKamoku.Count = 0 Then
                Dim shiharaiTegataKamokuRows As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow() = shiharaiTegataKamokuData(0).M_ZaiKanjoKamoku.Select()
            End If
        End If
        'ｗ
        Dim shiharaiTegataKamokuZandakaRows As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()

        '営業外支払手形
        Dim eigyogaiShiharaiTegataKamokuData(1) As ZaiKanjoKamokuData
        ' Non-operating notes payable master; its balances feed item 6 and the negative side of
        ' item 7.
        eigyogaiShiharaiTegataKamokuData(0) = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeEigyogaiShiharaiTegata")
        If Not eigyogaiShiharaiTegataKamokuData(0) Is Nothing Then
            '営業外手形科目マスタ未登録
            If eigyogaiShiharaiTegataKamokuData(0).M_ZaiKanjoKamoku.Count = 0 Then
                Dim eigyogaiShiharaiTegataKamokuRows As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow() = eigyogaiShiharaiTegataKamokuData(0).M_ZaiKanjoKamoku.Select()
            End If
        End If
        'ｗ
        Dim eigyogaiShiharaiTegataKamokuZandakaRows As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()
        kanjoKamokuLogic = Nothing

        ' The suffix picks which family of amount columns is read. When kessanFlg is True the
        ' plain columns such as "Zandaka3" are used; otherwise the "KessanNashi" columns such as
        ' "Zandaka3KessanNashi" are used. The same suffix is applied in the total-row month search
        ' further down.
        Dim kessankuburi As String
        If kessanFlg Then
            kessankuburi = ""
        Else
            kessankuburi = "KessanNashi"
        End If

        ' Twelve month slots. Slots 0 to 5 each produce seven output rows and add to the six-month
        ' sums, while slots 6 to 11 only add to the twelve-month sums. The per-slot arrays
        ' shoriYukoKbn, shoriKiKbn and shoriTsukisu must each hold at least 12 entries.
        For i As Integer = 0 To 11

            ' A disabled slot produces no rows and adds nothing to any sum.
            If shoriYukoKbn(i) Then
                ' A period value of 1 takes balances from the first data set in KamokuZanData and
                ' any other value takes the second, so KamokuZanData must hold two entries
                ' whenever such a slot is enabled. Row arrays are reselected for every enabled
                ' slot because the source set can change from slot to slot.
                If shoriKiKbn(i) = 1 Then
                    uriageKamokuZandakaRows = GetKamokuZanDataRow(uriageKamokuData(0), KamokuZanData(0))
                    urikakekinKamokuZandakaRows = GetKamokuZanDataRow(urikakekinKamokuData(0), KamokuZanData(0))
                    uketoritegataKamokuZandakaRows = GetKamokuZanDataRow(uketoritegataKamokuData(0), KamokuZanData(0))
                    waribikiTegataKamokuZandakaRows = GetKamokuZanDataRow(waribikiTegataKamokuData(0), KamokuZanData(0))
                    kaikakekinKamokuZandakaRows = GetKamokuZanDataRow(kaikakeKinKamokuData(0), KamokuZanData(0))
                    shiharaiTegataKamokuZandakaRows = GetKamokuZanDataRow(shiharaiTegataKamokuData(0), KamokuZanData(0))
                    eigyogaiShiharaiTegataKamokuZandakaRows = GetKamokuZanDataRow(eigyogaiShiharaiTegataKamokuData(0), KamokuZanData(0))
                Else
                    uriageKamokuZandakaRows = GetKamokuZanDataRow(uriageKamokuData(0), KamokuZanData(1))
                    urikakekinKamokuZandakaRows = GetKamokuZanDataRow(urikakekinKamokuData(0), KamokuZanData(1))
                    uketoritegataKamokuZandakaRows = GetKamokuZanDataRow(uketoritegataKamokuData(0), KamokuZanData(1))
                    waribikiTegataKamokuZandakaRows = GetKamokuZanDataRow(waribikiTegataKamokuData(0), KamokuZanData(1))
                    kaikakekinKamokuZandakaRows = GetKamokuZanDataRow(kaikakeKinKamokuData(0), KamokuZanData(1))
                    shiharaiTegataKamokuZandakaRows = GetKamokuZanDataRow(shiharaiTegataKamokuData(0), KamokuZanData(1))
                    eigyogaiShiharaiTegataKamokuZandakaRows = GetKamokuZanDataRow(eigyogaiShiharaiTegataKamokuData(0), KamokuZanData(1))
                End If

                ' Items 1 to 6 are sums per account group. Item 7 is derived from items 2 to 6 of
                ' the same slot, so it must stay last in this loop.
                For j As Integer = 1 To 7
                    Dim meisaiSankouRow As CZaiShikinguriJikokinyu1SankouMeisaiData.C_ZaiShikinguriJikokinyu1SankouMeisaiRow
                    ' Output rows exist only for slots 0 to 5. The column number runs in reverse,
                    ' so slot 0 becomes column 6 and slot 5 becomes column 1. For slots 6 to 11
                    ' meisaiSankouRow is never assigned, and every use of it below is guarded by
                    ' the same i-not-above-5 test.
                    If i < 6 Then
                        meisaiSankouRow = shikinguriJikokinyu1SankouDs.C_ZaiShikinguriJikokinyu1SankouMeisai.NewC_ZaiShikinguriJikokinyu1SankouMeisaiRow
                        meisaiSankouRow.NKomokuNumber = j
                        Select Case i
                            Case 0
                                meisaiSankouRow.NRetsuKbn = 6
                            Case 1
                                meisaiSankouRow.NRetsuKbn = 5
                            Case 2
                                meisaiSankouRow.NRetsuKbn = 4
                            Case 3
                                meisaiSankouRow.NRetsuKbn = 3
                            Case 4
                                meisaiSankouRow.NRetsuKbn = 2
                            Case 5
                                meisaiSankouRow.NRetsuKbn = 1
                        End Select
                    End If

                    ' These are declared without an initializer, so VB keeps their values from one
                    ' j pass to the next. Passes 2 to 6 set them and pass 7 reads them. Adding "=
                    ' 0" to these declarations would reset them on every pass and make item 7
                    ' always zero.
                    Dim urikakekinKamokuZandakaGokei As Decimal    '売掛金
                    Dim uketoritegataKamokuZandakaGokei As Decimal '受取手形
                    Dim kaikakekinKamokuZandakaGokei As Decimal    '買掛金
                    Dim shiharaiTegataKamokuZandakaGokei As Decimal '支払手形
                    Dim eigyoShiharaiTegataKamokuZandakaGokei As Decimal '営業外支払手形

                    ' Each item sums the selected rows for one column and adds to it when
                    ' TotalSeifuKbn is "P" and subtracts otherwise. When a group has no rows the
                    ' sum becomes Nothing, which for Decimal is 0.
                    Select Case j

                        ' Item 1 reads the period amount (HasseiGaku) rather than the balance
                        ' (Zandaka), so its total row stays a plain sum and is not averaged.
                        Case 1 '中科目6−1
                            Dim zanGokei As Decimal = 0
                            If Not uriageKamokuZandakaRows Is Nothing Then
                                For k As Integer = 0 To uriageKamokuZandakaRows.Length - 1
                                    If (uriageKamokuZandakaRows(k).TotalSeifuKbn = "P") Then
                                        ' A month count of 13 is folded into month 12. For
                                        ' example, with kessanFlg False it adds
                                        ' HasseiGaku12KessanNashi and HasseiGaku13KessanNashi for
                                        ' each row. Any other count reads its own column, such as
                                        ' HasseiGaku4KessanNashi.
                                        If shoriTsukisu(i) <> 13 Then
                                            zanGokei += NullReplace.NDec(uriageKamokuZandakaRows(k)("HasseiGaku" & CType(shoriTsukisu(i), String) & kessankuburi))
                                        Else
                                            zanGokei += NullReplace.NDec(uriageKamokuZandakaRows(k)("HasseiGaku12" & kessankuburi)) + NullReplace.NDec(uriageKamokuZandakaRows(k)("HasseiGaku13" & kessankuburi))
                                        End If
                                    Else
                                        If shoriTsukisu(i) <> 13 Then
                                            zanGokei += NullReplace.NDec(uriageKamokuZandakaRows(k)("HasseiGaku" & CType(shoriTsukisu(i), String) & kessankuburi)) * -1
                                        Else
                                            zanGokei += NullReplace.NDec(uriageKamokuZandakaRows(k)("HasseiGaku12" & kessankuburi)) * -1 + NullReplace.NDec(uriageKamokuZandakaRows(k)("HasseiGaku13" & kessankuburi)) * -1
                                        End If
                                    End If
                                Next k
                            Else
                                zanGokei = Nothing
                            End If

                            If Not (i > 5) Then
                                meisaiSankouRow.KomokuNumber = 1
                                meisaiSankouRow.NSankoData = zanGokei
                                ' The sums take the full amount before the divide-by-1000 step
                                ' further down, so scaling happens only once on the total rows.
                                sankougokei0106 += zanGokei
                            Else
                                sankougokei0112 += zanGokei
                            End If

                        Case 2 '中科目6−2
                            Dim zanGokei As Decimal = 0

                            If Not urikakekinKamokuZandakaRows Is Nothing Then
                                For k As Integer = 0 To urikakekinKamokuZandakaRows.Length - 1
                                    If (urikakekinKamokuZandakaRows(k).TotalSeifuKbn = "P") Then
                                        ' Balance items read column "Zandaka" plus the month
                                        ' count. Unlike item 1, there is no special case for 13,
                                        ' so a count of 13 reads a "Zandaka13" column directly.
                                        zanGokei += NullReplace.NDec(urikakekinKamokuZandakaRows(k)("Zandaka" & CType(shoriTsukisu(i), String) & kessankuburi))
                                    Else
                                        zanGokei += NullReplace.NDec(urikakekinKamokuZandakaRows(k)("Zandaka" & CType(shoriTsukisu(i), String) & kessankuburi)) * -1
                                    End If
                                Next k
                            Else
                                zanGokei = Nothing
                            End If
                            ' The item 2 value is kept for item 7 on the same slot.
                            urikakekinKamokuZandakaGokei = zanGokei
                            If Not (i > 5) Then
                                meisaiSankouRow.KomokuNumber = 2
                                meisaiSankouRow.NSankoData = zanGokei
                                sankougokei0206 += zanGokei
                            Else
                                sankougokei0212 += zanGokei
                            End If

                        Case 3 '中科目6−3
                            Dim zanUGokei As Decimal = 0

                            If Not uketoritegataKamokuZandakaRows Is Nothing Then
                                For k As Integer = 0 To uketoritegataKamokuZandakaRows.Length - 1
                                    If (uketoritegataKamokuZandakaRows(k).TotalSeifuKbn = "P") Then
                                        zanUGokei += NullReplace.NDec(uketoritegataKamokuZandakaRows(k)("Zandaka" & CType(shoriTsukisu(i), String) & kessankuburi))
                                    Else
                                        zanUGokei += NullReplace.NDec(uketoritegataKamokuZandakaRows(k)("Zandaka" & CType(shoriTsukisu(i), String) & kessankuburi)) * -1
                                    End If
                                Next k
                            Else
                                zanUGokei = Nothing
                            End If

                            Dim zanWGokei As Decimal = 0
                            If Not waribikiTegataKamokuZandakaRows Is Nothing Then
                                For k As Integer = 0 To waribikiTegataKamokuZandakaRows.Length - 1
                                    If (waribikiTegataKamokuZandakaRows(k).TotalSeifuKbn = "P") Then
                                        zanWGokei += NullReplace.NDec(waribikiTegataKamokuZandakaRows(k)("Zandaka" & CType(shoriTsukisu(i), String) & kessankuburi))
                                    Else
                                        zanWGokei += NullReplace.NDec(waribikiTegataKamokuZandakaRows(k)("Zandaka" & CType(shoriTsukisu(i), String) & kessankuburi)) * -1
                                    End If
                                Next k
                            Else
                                zanWGokei = Nothing
                            End If
                            ' Item 3 is net notes receivable. For example, 5,000,000 held minus
                            ' 1,200,000 discounted gives 3,800,000, and that net figure is what is
                            ' both stored and summed.
                            uketoritegataKamokuZandakaGokei = zanUGokei - zanWGokei
                            If Not (i > 5) Then
                                meisaiSankouRow.KomokuNumber = 3
                                meisaiSankouRow.NSankoData = uketoritegataKamokuZandakaGokei
                                sankougokei0306 += uketoritegataKamokuZandakaGokei
                            Else
                                sankougokei0312 += uketoritegataKamokuZandakaGokei
                            End If

                        Case 4 '中科目6−4
                            Dim zanGokei As Decimal = 0
                            If Not kaikakekinKamokuZandakaRows Is Nothing Then
                                For k As Integer = 0 To kaikakekinKamokuZandakaRows.Length - 1
                                    If (kaikakekinKamokuZandakaRows(k).TotalSeifuKbn = "P") Then
                                        zanGokei += NullReplace.NDec(kaikakekinKamokuZandakaRows(k)("Zandaka" & CType(shoriTsukisu(i), String) & kessankuburi))
                                    Else
                                        zanGokei += NullReplace.NDec(kaikakekinKamokuZandakaRows(k)("Zandaka" & CType(shoriTsukisu(i), String) & kessankuburi)) * -1
                                    End If
                                Next k
                            Else
                                zanGokei = Nothing
                            End If
                            kaikakekinKamokuZandakaGokei = zanGokei
                            If Not (i > 5) Then
                                meisaiSankouRow.KomokuNumber = 4
                                meisaiSankouRow.NSankoData = zanGokei
                                sankougokei0406 += zanGokei
                            Else
                                sankougokei0412 += zanGokei
                            End If

                        Case 5 '中科目6−5
                            Dim zanGokei As Decimal = 0
                            If Not shiharaiTegataKamokuZandakaRows Is Nothing Then
                                For k As Integer = 0 To shiharaiTegataKamokuZandakaRows.Length - 1
                                    If (shiharaiTegataKamokuZandakaRows(k).TotalSeifuKbn = "P") Then
                                        zanGokei += NullReplace.NDec(shiharaiTegataKamokuZandakaRows(k)("Zandaka" & CType(shoriTsukisu(i), String) & kessankuburi))
                                    Else
                                        zanGokei += NullReplace.NDec(shiharaiTegataKamokuZandakaRows(k)("Zandaka" & CType(shoriTsukisu(i), String) & kessankuburi)) * -1
                                    End If
                                Next k
                            Else
                                zanGokei = Nothing
                            End If
                            shiharaiTegataKamokuZandakaGokei = zanGokei
                            If Not (i > 5) Then
                                meisaiSankouRow.KomokuNumber = 5
                                meisaiSankouRow.NSankoData = zanGokei
                                sankougokei0506 += zanGokei
                            Else
                                sankougokei0512 += zanGokei
                            End If

                        Case 6 '中科目6−6
                            Dim zanGokei As Decimal = 0
                            If Not eigyogaiShiharaiTegataKamokuZandakaRows Is Nothing Then
                                For k As Integer = 0 To eigyogaiShiharaiTegataKamokuZandakaRows.Length - 1
                                    If (eigyogaiShiharaiTegataKamokuZandakaRows(k).TotalSeifuKbn = "P") Then
                                        zanGokei += NullReplace.NDec(eigyogaiShiharaiTegataKamokuZandakaRows(k)("Zandaka" & CType(shoriTsukisu(i), String) & kessankuburi))
                                    Else
                                        zanGokei += NullReplace.NDec(eigyogaiShiharaiTegataKamokuZandakaRows(k)("Zandaka" & CType(shoriTsukisu(i), String) & kessankuburi)) * -1
                                    End If
                                Next k
                            Else
                                zanGokei = Nothing
                            End If
                            eigyoShiharaiTegataKamokuZandakaGokei = zanGokei
                            If Not (i > 5) Then
                                meisaiSankouRow.KomokuNumber = 6
                                meisaiSankouRow.NSankoData = zanGokei
                                sankougokei0606 += zanGokei
                            Else
                                sankougokei0612 += zanGokei
                            End If

                        ' Worked example: receivables 4,000 plus net notes 3,800, minus payables
                        ' 2,500, notes payable 1,000 and non-operating notes 300, gives 4,000. It
                        ' uses the full amounts saved by items 2 to 6 in this slot.
                        Case 7 '中科目6−7    売掛金、受取手形の合計-買掛金、支払手形、営支手形の合計
                            Dim gokeizan As Decimal = (urikakekinKamokuZandakaGokei + uketoritegataKamokuZandakaGokei) - _
                                                      (kaikakekinKamokuZandakaGokei + shiharaiTegataKamokuZandakaGokei + eigyoShiharaiTegataKamokuZandakaGokei)
                            If Not (i > 5) Then
                                meisaiSankouRow.KomokuNumber = 7
                                meisaiSankouRow.NSankoData = gokeizan
                                sankougokei0706 += gokeizan
                            Else
                                sankougokei0712 += gokeizan
                            End If

                    End Select

                    ' The value is set to its full amount first and rescaled here, just before the
                    ' row joins the table. Changing this order would either scale twice or store
                    ' full amounts.
                    If Not (i > 5) Then
                        ' Reads the full amount back through SankoData and stores it in thousands
                        ' with the fraction dropped, so 3,800,000 becomes 3,800.
                        meisaiSankouRow.NSankoData = Math.RoundDown(NullReplace.NDec(meisaiSankouRow.SankoData) / 1000, 0)
                        shikinguriJikokinyu1SankouDs.C_ZaiShikinguriJikokinyu1SankouMeisai.AddC_ZaiShikinguriJikokinyu1SankouMeisaiRow(meisaiSankouRow)
                    End If

                Next

            End If
        Next

        '合計行の産出
        For i As Integer = 0 To 1

            ' monthIndex is the last slot covered by the current total: slot 5 for the six-month
            ' row and slot 11 for the twelve-month row.
            Dim monthIndex As Integer
            ' wariai becomes the divisor for the balance items. It is reset to 0 for each total
            ' row because it is declared with an initializer inside the loop.
            Dim wariai As Decimal = 0

            If i = 0 Then
                monthIndex = 5
            Else
                monthIndex = 11
            End If


            ' Scans backward from the last covered slot to find the latest enabled slot where any
            ' balance is nonzero.
            For j As Integer = monthIndex To 0 Step -1

                If shoriYukoKbn(j) Then

                    '前月の科目残を取得
                    For Each r As DataRow In Me.kamokuZanData(shoriKiKbn(j) - 1).C_ZaiKamokuZandaka.Rows
                        ' The column name is built the same way as in the monthly loop, for
                        ' example "Zandaka6KessanNashi" when kessanFlg is False and the month
                        ' count is 6.
                        If NullReplace.NDec(r(String.Format("Zandaka{0}{1}", shoriTsukisu(j), kessankuburi))) <> 0 Then
                            ' The divisor is the slot number plus one. For example, if the latest
                            ' nonzero slot is 3, balance totals are divided by 4. Exit For leaves
                            ' only the row scan, and the check below then leaves the slot scan.
                            wariai = j + 1
                            Exit For
                        End If
                    Next

                    ' A slot with every balance at zero is skipped and the scan moves to the
                    ' previous slot. If none is found, wariai stays 0 and no averaging is done.
                    If wariai <> 0 Then
                        Exit For
                    End If

                End If

            Next

            '合計行データ作成
            For m As Integer = 1 To 7
                Dim meiseiRow As CZaiShikinguriJikokinyu1SankouMeisaiData.C_ZaiShikinguriJikokinyu1SankouMeisaiRow

                ' Column 7 holds the six-month totals and column 8 holds the twelve-month totals,
                ' each with one row for every item 1 to 7.
                meiseiRow = shikinguriJikokinyu1SankouDs.C_ZaiShikinguriJikokinyu1SankouMeisai.NewC_ZaiShikinguriJikokinyu1SankouMeisaiRow

                If i = 0 Then
                    meiseiRow.NRetsuKbn = 7
                Else
                    meiseiRow.NRetsuKbn = 8
                End If
                meiseiRow.NKomokuNumber = m

                Select Case m
                    Case 1
                        If i = 0 Then
                            meiseiRow.NSankoData = sankougokei0106
                        Else
                            ' The twelve-month figure is the six-month sum plus the sum for slots
                            ' 6 to 11, because the two groups were gathered separately.
                            meiseiRow.NSankoData = sankougokei0106 + sankougokei0112
                        End If
                    Case 2
                        If i = 0 Then
                            meiseiRow.NSankoData = sankougokei0206
                        Else
                            meiseiRow.NSankoData = sankougokei0206 + sankougokei0212
                        End If
                    Case 3
                        If i = 0 Then
                            meiseiRow.NSankoData = sankougokei0306
                        Else
                            meiseiRow.NSankoData = sankougokei0306 + sankougokei0312
                        End If
                    Case 4
                        If i = 0 Then
                            meiseiRow.NSankoData = sankougokei0406
                        Else
                            meiseiRow.NSankoData = sankougokei0406 + sankougokei0412
                        End If
                    Case 5
                        If i = 0 Then
                            meiseiRow.NSankoData = sankougokei0506
                        Else
                            meiseiRow.NSankoData = sankougokei0506 + sankougokei0512
                        End If
                    Case 6
                        If i = 0 Then
                            meiseiRow.NSankoData = sankougokei0606
                        Else
                            meiseiRow.NSankoData = sankougokei0606 + sankougokei0612
                        End If
                    Case 7
                        If i = 0 Then
                            meiseiRow.NSankoData = sankougokei0706
                        Else
                            meiseiRow.NSankoData = sankougokei0706 + sankougokei0712
                        End If
                End Select
                ' Item 1 is a period amount and stays a sum. Items 2 to 7 are balances and are
                ' averaged over wariai months. For example, a twelve-month receivables sum of
                ' 48,000,000 with wariai 12 gives 4,000,000.
                If m <> 1 Then
                    If wariai <> 0 Then
                        meiseiRow.NSankoData = Math.RoundDown(meiseiRow.SankoData / wariai, 0)
                    End If
                End If

                ' Scaling comes after averaging, so the example above is stored as 4,000.
                meiseiRow.NSankoData = Math.RoundDown(meiseiRow.SankoData / 1000, 0)

                ' The output flag is raised only by a total row whose stored value is nonzero
                ' after scaling. Once True it is never set back to False here.
                If Me.isOutputDataFlg = False Then
                    If Decimal.Zero <> (meiseiRow.SankoData) Then
                        Me.isOutputDataFlg = True
                    End If
                End If

                ' Total rows are added after all monthly rows, so the table holds column 6 down to
                ' 1 first and then columns 7 and 8.
                shikinguriJikokinyu1SankouDs.C_ZaiShikinguriJikokinyu1SankouMeisai.AddC_ZaiShikinguriJikokinyu1SankouMeisaiRow(meiseiRow)
            Next
        Next

        ' The same data set that came in is returned, now holding the added rows.
        Return shikinguriJikokinyu1SankouDs
    End Function
#End Region

#Region "科目残高データ取得メソッド"
    ''' <summary>
    ''' 科目残データを取得するメソッド
    ''' </summary>
    ''' <param name="kanjokamokuData">科目マスター</param>
    ''' <param name="kamokuZandakaData">科目残データ</param>
    ''' <returns>科目残データ</returns>
    Private Function GetKamokuZanDataRow(ByVal kanjokamokuData As ZaiKanjoKamokuData, _
                       ByVal kamokuZandakaData As CZaiKamokuZandakaData) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()

        ' rows is left as Nothing on every early return. Callers treat Nothing as "no balances"
        ' and sum zero.
        Dim rows As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()
        Dim whereBuf As New System.Text.StringBuilder

        ' A missing master set gives Nothing, so that account group adds nothing for any month.
        If Not kanjokamokuData Is Nothing Then
            Dim kanjokamokurows As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow() = kanjokamokuData.M_ZaiKanjoKamoku.Select()
            whereBuf = New System.Text.StringBuilder
            'WHERE句作成
            For l As Integer = 0 To kanjokamokurows.Length - 1
                whereBuf.Append("KamokuNaibuID = ")
                whereBuf.Append(kanjokamokurows(l).KamokuNaibuID.ToString())
                If l < kanjokamokurows.Length - 1 Then
                    whereBuf.Append(" OR ")
                End If
            Next
            '対象科目がない場合は抽出しない
            If whereBuf.Length = 0 Then
                Return rows
            End If
            ' DataTable.Select applies the filter to the balance table and returns the matching
            ' rows, which is an empty array when no IDs match.
            rows = kamokuZandakaData.C_ZaiKamokuZandaka.Select(whereBuf.ToString)
            Return rows
        Else
            Return rows
        End If

    End Function
#End Region

End Class
