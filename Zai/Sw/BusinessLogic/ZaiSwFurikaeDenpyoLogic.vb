' Turns the single-entry transfer voucher lines of one voucher (number, date, KessanKbn) into a
' compound-voucher table. ConvertTannitsuToFukugo splits the source rows by where the account
' passed as shokutiKamokuNaibuID appears. Lines that use that account on neither side become rows
' that carry both of their own sides. Lines that use it on exactly one side are paired by position
' into rows whose debit (kari) and credit (kashi) halves come from different source lines.
' SetKariFurikae and SetKashiFurikae fill one half each and adjust amounts and tax using the
' SeikyuKbn table. The result is then reordered, renumbered from 1 and accepted before it is
' returned.
Option Explicit On
Option Strict On

Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic

Public Class ZaiSwFurikaeDenpyoLogic

    Inherits BusinessLogicBase

#Region " CONST "

    ''' <summary>
    ''' Sorts source rows by input order, so both the single rows and the positional kari/kashi
    ''' pairing follow the order the lines were entered.
    ''' </summary>
    Private Const SortInputSortNumber As String = "InputSortNumber ASC"

    ''' <summary>
    ''' Used when splitting the intermediate table back out, so each group keeps the MeisaiID order
    ''' it was created in.
    ''' </summary>
    Private Const SortMeisaiID As String = "MeisaiID ASC"

    '基本のフィルタ
    Private Const FilterBase As String = "DenpyoNumber = {0} AND " _
                                       & "DenpyoDate = '{1}' AND " _
                                       & "KessanKbn = '{2}' AND "

    '削除区分のフィルタ
    Private Const FilterDeleteKbn As String = "DeleteKbn = 0 AND "

    '単一UI管理IDのフィルタ
    Private Const FilterTanitsuUIKanriID As String = "TanitsuUIKanriID IN ({0}) AND "

    '単一のフィルタ。指定した勘定科目以外。
    Private Const FilterTannitsu As String = "KariKamokuNaibuID <> {0} AND " _
                                            & "KashiKamokuNaibuID <> {0}"
    ''' <summary>
    ''' Selects lines whose credit side is the account given as {0}; only their debit half is
    ''' carried over, through SetKariFurikae. Lines with that account on both sides match none of
    ''' the three tails and are dropped.
    ''' </summary>
    Private Const FilterFukugoKari As String = "KariKamokuNaibuID <> {0} AND " _
                                            & "KashiKamokuNaibuID = {0}"

    ''' <summary>
    ''' The mirror of FilterFukugoKari: it selects lines whose debit side is the {0} account, and
    ''' only their credit half is carried over.
    ''' </summary>
    Private Const FilterFukugoKashi As String = "KariKamokuNaibuID = {0} AND " _
                                        & "KashiKamokuNaibuID <> {0}"

    '単一か複合のフィルタ。
    Private Const FilterTanitsuFukugoKbn As String = "TanitsuFukugoKbn = {0}"

#End Region

    ''' <summary>
    ''' Holds the KazeiKbn codes for which a side's tax amount is forced to 0 and its
    ''' ShohizeiTorihikiKbn is blanked, whatever its input kbn. Both Set methods apply this rule.
    ''' </summary>
    Private kazeiKamotsuKazeiKbn As ReadOnlyCollection(Of Integer)
    ''' <summary>
    ''' Fills the read-only set once per instance, so SetKariFurikae and SetKashiFurikae can call
    ''' Contains on it without rebuilding it for each row.
    ''' </summary>
    Sub New()
        kazeiKamotsuKazeiKbn = New ReadOnlyCollection(Of Integer)(New Integer() {45, 55, 65})
    End Sub

#Region " 単一の振り替え伝票を複合に変換する "

    ''' <summary>
    ''' 単一の振り替え伝票一覧を複合伝票形式に変換する
    ''' </summary>
    ''' <param name="usercontext">ユーザー情報</param>
    ''' <param name="tannitsuData">単一の振り替え伝票一覧</param>
    ''' <param name="denpyoNumber">伝票番号</param>
    ''' <param name="denpyoDate">伝票日付</param>
    ''' <param name="kessanKbn">決算区分</param>
    ''' <param name="delDenpyoDispKbn">削除伝票表示区分</param>
    ''' <param name="kanriID">単一UI管理ID</param>
    ''' <param name="shokutiKamokuNaibuID">諸口科目内部ID</param>
    ''' <returns>複合伝票形式の振り替え伝票</returns>
    ''' <remarks></remarks>
    Public Function ConvertTannitsuToFukugo(ByVal usercontext As UserContextData, ByVal tannitsuData As CZaiTannitsuInfoData _
                                        , ByVal denpyoNumber As Integer, ByVal denpyoDate As Date, ByVal kessanKbn As String _
                                        , ByVal delDenpyoDispKbn As Boolean _
                                        , ByVal kanriID() As Integer, ByVal shokutiKamokuNaibuID As Integer, ByVal isMenzei As Boolean) As CZaiFurikaeInfoData

        '基本のフィルタ
        Dim baseFilter As String = String.Format(ZaiSwFurikaeDenpyoLogic.FilterBase, denpyoNumber, denpyoDate, kessanKbn)

        ' FilterBase ends in "AND ", so every optional piece appended here must also end in "AND
        ' ", leaving the final tail to complete the expression.
        If delDenpyoDispKbn = True Then
            '削除伝票を表示する場合、削除区分のフィルタは必要なし
        Else
            '削除区分のフィルタを追加
            baseFilter &= ZaiSwFurikaeDenpyoLogic.FilterDeleteKbn

        End If

        ' Passing Nothing applies no TanitsuUIKanriID restriction. Otherwise the IDs are joined
        ' with commas into the IN list, e.g. {3,7} gives "TanitsuUIKanriID IN (3,7) AND ".
        If kanriID Is Nothing = False Then
            Dim listKanriID As ArrayList = New ArrayList

            For Each workKanriID As Integer In kanriID
                listKanriID.Add(CType(workKanriID, String))
            Next

            Dim arrayKanriID() As String = DirectCast(listKanriID.ToArray(GetType(String)), String())

            '単一UI管理IDのフィルタを追加
            baseFilter &=
                String.Format(ZaiSwFurikaeDenpyoLogic.FilterTanitsuUIKanriID, String.Join(",", arrayKanriID))
        End If

        'フィルタ文字列生成
        Dim filter As String = baseFilter & ZaiSwFurikaeDenpyoLogic.FilterTannitsu

        ' baseFilter already has its own values formatted in, so the second String.Format below
        ' only fills the {0} placeholders of these tails with shokutiKamokuNaibuID.
        Dim filterKari As String = baseFilter & ZaiSwFurikaeDenpyoLogic.FilterFukugoKari
        Dim filterKashi As String = baseFilter & ZaiSwFurikaeDenpyoLogic.FilterFukugoKashi


        'データ抽出
        Dim dataTannitsu() As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow _
            = DirectCast(tannitsuData.C_ZaiTannitsuInfo.Select(String.Format(filter, shokutiKamokuNaibuID), ZaiSwFurikaeDenpyoLogic.SortInputSortNumber), CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow())
        ' dataKari and dataKashi are both sorted by InputSortNumber, so the i-th entries of the
        ' two arrays are the ones paired into a compound row.
        Dim dataKari() As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow _
            = DirectCast(tannitsuData.C_ZaiTannitsuInfo.Select(String.Format(filterKari, shokutiKamokuNaibuID), ZaiSwFurikaeDenpyoLogic.SortInputSortNumber), CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow())
        Dim dataKashi() As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow _
            = DirectCast(tannitsuData.C_ZaiTannitsuInfo.Select(String.Format(filterKashi, shokutiKamokuNaibuID), ZaiSwFurikaeDenpyoLogic.SortInputSortNumber), CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow())

        ' MeisaiID here only needs to be unique and ordered (single rows first, then compound
        ' rows). It is reassigned later, once the final row order is known.
        Dim meisaiID As Integer = 1
        Dim furikaeData As CZaiFurikaeInfoData
        Dim furikaeRow As CZaiFurikaeInfoData.C_ZaiFurikaeInfoRow


        '単一の明細を複合へと変換

        furikaeData = New CZaiFurikaeInfoData


        '単一データ追加
        For Each dataRowT As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In dataTannitsu

            Dim kariKbnDataArray As ReadOnlyCollection(Of ZaiFwSeikyuKbnData)
            Dim kashiKbnDataArray As ReadOnlyCollection(Of ZaiFwSeikyuKbnData)

            furikaeRow = furikaeData.C_ZaiFurikaeInfo.NewC_ZaiFurikaeInfoRow

            furikaeRow.MeisaiID = meisaiID

            '単一・複合区分の設定
            furikaeRow.TanitsuFukugoKbn = CInt(TanitsuFukugoKbn.Tanitsu)

            '消費税計算区分の取得
            kariKbnDataArray = (New ZaiFwSeikyuKbnLogic).GetSeikyuKbn(usercontext, dataRowT.DenpyoDate, True, True)
            ' Both halves of a single row come from the same source line and date, so one
            ' SeikyuKbn lookup serves both sides.
            kashiKbnDataArray = kariKbnDataArray

            Call SetKariFurikae(usercontext, furikaeRow, dataRowT, kariKbnDataArray, isMenzei)
            Call SetKashiFurikae(usercontext, furikaeRow, dataRowT, kashiKbnDataArray, isMenzei)

            furikaeData.C_ZaiFurikaeInfo.AddC_ZaiFurikaeInfoRow(furikaeRow)

            meisaiID += 1

        Next
        ' The number of compound rows is the longer of the two arrays. With 3 kari-only lines and
        ' 1 kashi-only line, 3 rows are made: row 0 has both halves, and rows 1 and 2 have only a
        ' debit half.
        Dim dataKariAfterKashi As Integer = dataKari.Length
        If dataKari.Length < dataKashi.Length Then
            dataKariAfterKashi = dataKashi.Length
        End If

        '複合データの追加
        For i As Integer = 0 To CInt(dataKariAfterKashi - 1)

            Dim kariKbnDataArray As ReadOnlyCollection(Of ZaiFwSeikyuKbnData)
            Dim kashiKbnDataArray As ReadOnlyCollection(Of ZaiFwSeikyuKbnData)

            furikaeRow = furikaeData.C_ZaiFurikaeInfo.NewC_ZaiFurikaeInfoRow

            furikaeRow.MeisaiID = meisaiID

            '単一・複合区分の設定
            furikaeRow.TanitsuFukugoKbn = CInt(TanitsuFukugoKbn.Fukugo)

            ' When one array runs out, that half of the row is never filled and keeps the new
            ' row's defaults.
            If i < dataKari.Length Then
                '消費税計算区分の取得
                kariKbnDataArray = (New ZaiFwSeikyuKbnLogic).GetSeikyuKbn(usercontext, dataKari(i).DenpyoDate, True, True)
                Call SetKariFurikae(usercontext, furikaeRow, dataKari(i), kariKbnDataArray, isMenzei)
            End If

            If i < dataKashi.Length Then
                '消費税計算区分の取得
                kashiKbnDataArray = (New ZaiFwSeikyuKbnLogic).GetSeikyuKbn(usercontext, dataKashi(i).DenpyoDate, True, True)
                Call SetKashiFurikae(usercontext, furikaeRow, dataKashi(i), kashiKbnDataArray, isMenzei)
            End If

            furikaeData.C_ZaiFurikaeInfo.AddC_ZaiFurikaeInfoRow(furikaeRow)

            meisaiID += 1

        Next


        dataTannitsu = Nothing
        dataKari = Nothing
        dataKashi = Nothing

        '単一データと複合データをソートし合体
        Dim dataAll As CZaiFurikaeInfoData

        dataAll = New CZaiFurikaeInfoData

        ' The key is saved and removed so that rows can be inserted at a position and have their
        ' MeisaiID rewritten without key checks in between. It is restored once renumbering is
        ' done.
        Dim primaryKes() As DataColumn = dataAll.C_ZaiFurikaeInfo.PrimaryKey
        dataAll.C_ZaiFurikaeInfo.PrimaryKey = Nothing

        Dim dataFukugo As CZaiFurikaeInfoData.C_ZaiFurikaeInfoRow() _
            = DirectCast(furikaeData.C_ZaiFurikaeInfo.Select(String.Format(ZaiSwFurikaeDenpyoLogic.FilterTanitsuFukugoKbn, CInt(TanitsuFukugoKbn.Fukugo)), ZaiSwFurikaeDenpyoLogic.SortMeisaiID), CZaiFurikaeInfoData.C_ZaiFurikaeInfoRow())

        Dim dataTanitsu As CZaiFurikaeInfoData.C_ZaiFurikaeInfoRow() _
            = DirectCast(furikaeData.C_ZaiFurikaeInfo.Select(String.Format(ZaiSwFurikaeDenpyoLogic.FilterTanitsuFukugoKbn, CInt(TanitsuFukugoKbn.Tanitsu)), ZaiSwFurikaeDenpyoLogic.SortMeisaiID), CZaiFurikaeInfoData.C_ZaiFurikaeInfoRow())

        Dim furikaeDataRow As CZaiFurikaeInfoData.C_ZaiFurikaeInfoRow 'データ行
        Dim furikaeDataAfterRow As CZaiFurikaeInfoData.C_ZaiFurikaeInfoRow
        ' Compound rows go in first, in MeisaiID order. Single rows are then placed before or
        ' after them as a block, never interleaved inside it.
        For Each furikaeDataRow In dataFukugo 'まず複合部分を後へ

            dataAll.C_ZaiFurikaeInfo.ImportRow(furikaeDataRow)

        Next

        ' With no compound rows, the single rows simply keep their creation order, which is
        ' InputSortNumber order.
        If dataAll.C_ZaiFurikaeInfo.Count = 0 Then
            '複合が無ければ単一をそのままあと追い
            For Each furikaeDataAfterRow In dataTanitsu

                dataAll.C_ZaiFurikaeInfo.ImportRow(furikaeDataAfterRow)

            Next
        Else

            ' Takes the start of the compound block from the first compound row: its kari
            ' InputSortNumber if its debit account is non-zero, or its kashi InputSortNumber when
            ' the debit is 0 or the credit's number is smaller. For example, kari 5 and kashi 3
            ' give 3.
            Dim insertStartSortNumber As Integer = -1

            If dataAll.C_ZaiFurikaeInfo(0).KariKamokuNaibuID <> 0 Then
                insertStartSortNumber = dataAll.C_ZaiFurikaeInfo(0).KariInputSortNumber
            End If

            If insertStartSortNumber = -1 OrElse (dataAll.C_ZaiFurikaeInfo(0).KashiKamokuNaibuID <> 0 AndAlso dataAll.C_ZaiFurikaeInfo(0).KashiInputSortNumber < insertStartSortNumber) Then
                insertStartSortNumber = dataAll.C_ZaiFurikaeInfo(0).KashiInputSortNumber
            End If

            Dim insertIndex As Integer = 0

            ' Single rows whose KariInputSortNumber is below the block start are inserted in order
            ' ahead of the compound rows, and the rest are appended after them. With start 3 and
            ' single rows numbered 1, 2 and 7, the order is 1, 2, compound rows, 7.
            For Each furikaeDataAfterRow In dataTanitsu
                Dim insertRow As CZaiFurikaeInfoData.C_ZaiFurikaeInfoRow
                If furikaeDataAfterRow.KariInputSortNumber < insertStartSortNumber Then
                    ' ImportRow always appends, so placing a row at an index needs a new row of
                    ' this table, filled by copying ItemArray, and then Rows.InsertAt.
                    insertRow = dataAll.C_ZaiFurikaeInfo.NewC_ZaiFurikaeInfoRow
                    insertRow.ItemArray = furikaeDataAfterRow.ItemArray
                    dataAll.C_ZaiFurikaeInfo.Rows.InsertAt(insertRow, insertIndex)
                    insertIndex += 1
                Else

                    dataAll.C_ZaiFurikaeInfo.ImportRow(furikaeDataAfterRow)
                End If

            Next
        End If

        ' The intermediate table is no longer needed: every row has been copied into dataAll.
        Call furikaeData.Dispose() : furikaeData = Nothing

        If 0 < dataAll.C_ZaiFurikaeInfo.Count Then
            '複合の明細IDを割り振りなおし
            meisaiID = 1
            ' Numbers the rows 1, 2, 3… in their final visual order, overwriting the MeisaiIDs
            ' assigned while building the intermediate table.
            For Each afterData As CZaiFurikaeInfoData.C_ZaiFurikaeInfoRow In dataAll.C_ZaiFurikaeInfo.Rows
                afterData.MeisaiID = meisaiID
                meisaiID += 1
            Next
        End If

        dataAll.C_ZaiFurikaeInfo.PrimaryKey = primaryKes

        ' Imported and inserted rows carry mixed row states. Accepting changes returns every row
        ' as unchanged.
        dataAll.AcceptChanges()

        Return dataAll

    End Function

    ''' <summary>
    ''' 列挙：単一と複合
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum TanitsuFukugoKbn
        ''' <summary>
        ''' Stored in each row's TanitsuFukugoKbn column. It is used both to split the intermediate
        ''' table and to tell SetKashiFurikae which kind of row it is filling.
        ''' </summary>
        Tanitsu = 0
        Fukugo = 1
    End Enum

    ''' <summary>
    ''' 単一明細の借方項目を複合伝票明細に設定する
    ''' </summary>
    ''' <param name="usercontext">ユーザー情報</param>
    ''' <param name="furikaeRow">複合情報を設定する対象の行</param>
    ''' <param name="tannitsuRow">複合元の単一行</param>
    ''' <param name="seikyuKbnData">消費税請求区分テーブル</param>
    ''' <remarks></remarks>
    Private Sub SetKariFurikae(ByVal usercontext As UserContextData _
                                    , ByRef furikaeRow As CZaiFurikaeInfoData.C_ZaiFurikaeInfoRow _
                                    , ByVal tannitsuRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow _
                                    , ByVal seikyuKbnData As ReadOnlyCollection(Of ZaiFwSeikyuKbnData) _
                                    , ByVal isMenzei As Boolean)

        ' Copies the source line's debit columns through its N-prefixed properties. The amount
        ' comes from the line's single NKingaku, and the tax from the sum of KariKariUkeShohizei
        ' and KariKariBaraiShohizei, before the adjustments below.
        furikaeRow.NKariTanitsuUIKanriID = tannitsuRow.NTanitsuUIKanriID
        furikaeRow.NKariDeleteKbn = tannitsuRow.NDeleteKbn
        furikaeRow.NKariInputSortNumber = tannitsuRow.NInputSortNumber
        furikaeRow.NKariKamokuNaibuID = tannitsuRow.NKariKamokuNaibuID
        furikaeRow.NKariHojoNaibuID = tannitsuRow.NKariHojoNaibuID
        furikaeRow.NKariBumonNaibuID = tannitsuRow.NKariBumonNaibuID
        furikaeRow.NKariKamokuCode = tannitsuRow.NKariKamokuCode
        furikaeRow.NKariHojoCode = tannitsuRow.NKariHojoCode
        furikaeRow.NKariBumonCode = tannitsuRow.NKariBumonCode
        furikaeRow.NKariInputKbn = tannitsuRow.NKariInputKbn
        furikaeRow.NKariZeiritsuKbn = tannitsuRow.NKariZeiritsuKbn
        furikaeRow.NKariKazeiKbn = tannitsuRow.NKariKazeiKbn
        furikaeRow.NKariSeikyuKbn = tannitsuRow.NKariSeikyuKbn
        furikaeRow.NKariKamokuName = tannitsuRow.NKariKamokuName
        furikaeRow.NKariHojoName = tannitsuRow.NKariHojoName
        furikaeRow.NKariInputKbnName = tannitsuRow.NKariInputKbnName
        furikaeRow.NKariZeiritsuKbnName = tannitsuRow.NKariZeiritsuKbnName
        furikaeRow.NKariKazeiKbnName = tannitsuRow.NKariKazeiKbnName
        furikaeRow.NKariSeikyuKbnName = tannitsuRow.NKariSeikyuKbnName
        furikaeRow.NKariShohizeiTorihikiKbn = tannitsuRow.NShohizeiTorihikiKbn
        'ブランク対応
        furikaeRow.NKariShohizeiKingaku = tannitsuRow.KariKariUkeShohizei + tannitsuRow.KariKariBaraiShohizei
        furikaeRow.NKariKingaku = tannitsuRow.NKingaku
        ' Amount adjustments only run when not tax-exempt and when either side of the source line
        ' has input kbn "1". A SeikyuKbn that is not found in the table is replaced by a new
        ' ZaiFwSeikyuKbnData, so the ControlKbn checks never meet Nothing.
        If isMenzei = False Then
            Dim kariSeikyuKbnInfo As ZaiFwSeikyuKbnData
            Dim kashiSeikyuKbnInfo As ZaiFwSeikyuKbnData
            If tannitsuRow.KariInputKbn = "1" OrElse _
               tannitsuRow.KashiInputKbn = "1" Then

                kariSeikyuKbnInfo = seikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = tannitsuRow.KariSeikyuKbn)
                If kariSeikyuKbnInfo Is Nothing Then kariSeikyuKbnInfo = New ZaiFwSeikyuKbnData
                kashiSeikyuKbnInfo = seikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = tannitsuRow.KashiSeikyuKbn)
                If kashiSeikyuKbnInfo Is Nothing Then kashiSeikyuKbnInfo = New ZaiFwSeikyuKbnData
                ' The debit amount reacts to the credit side's ControlKbn. With "2" and debit
                ' input "0", tax is folded in (e.g. 1000 + 100 = 1100). With debit input "1", the
                ' amount becomes KariHasseigaku. If only the debit side has "2", nothing here
                ' changes.
                If kashiSeikyuKbnInfo.ControlKbn = "2" Then
                    If tannitsuRow.KariInputKbn = "0" Then
                        furikaeRow.KariKingaku += tannitsuRow.ShohizeiKingaku
                    ElseIf tannitsuRow.KariInputKbn = "1" Then
                        furikaeRow.KariKingaku = tannitsuRow.KariHasseigaku
                    End If
                ElseIf kariSeikyuKbnInfo.ControlKbn <> "2" AndAlso kashiSeikyuKbnInfo.ControlKbn <> "2" Then
                    ' When neither side has ControlKbn "2": if the tax line is omitted, tax is
                    ' folded into a debit amount with input "0"; otherwise the summed tax is
                    ' replaced by the line's own ShohizeiKingaku.
                    If tannitsuRow.IsZeigakuDenpyoOmit() = True Then
                        If tannitsuRow.KariInputKbn = "0" Then
                            furikaeRow.KariKingaku += tannitsuRow.ShohizeiKingaku
                        End If
                    Else
                        furikaeRow.NKariShohizeiKingaku = tannitsuRow.NShohizeiKingaku
                    End If
                End If
            End If
        End If
        ' Runs after the adjustments and even when tax-exempt. A side with input "0", or with a
        ' KazeiKbn in kazeiKamotsuKazeiKbn, ends with zero tax and a blank trade kbn, although any
        ' tax already folded into KariKingaku stays there.
        If furikaeRow.KariInputKbn = "0" OrElse Me.kazeiKamotsuKazeiKbn.Contains(furikaeRow.KariKazeiKbn) Then
            furikaeRow.NKariShohizeiTorihikiKbn = String.Empty
            furikaeRow.KariShohizeiKingaku = 0D
        End If

        ' The remark, confirmation mark, sticky-note colour and special-case name are always taken
        ' on the debit half. For single rows, this is the only place they are kept.
        furikaeRow.NKariTekiyo = tannitsuRow.NTekiyo
        furikaeRow.NKariKakuninMarkName = tannitsuRow.NKakuninMarkName
        furikaeRow.NKariFusenColorKbn = tannitsuRow.NFusenColorKbn
        furikaeRow.NKariTokureiName = tannitsuRow.NTokureiName
        furikaeRow.NKariIsZeigakuOverWrite = tannitsuRow.NIsZeigakuOverWrite
        furikaeRow.NKariIsZeigakuDenpyoOmit = tannitsuRow.NIsZeigakuDenpyoOmit

    End Sub


    ''' <summary>
    ''' 単一明細の貸方項目を複合伝票明細に設定する
    ''' </summary>
    ''' <param name="usercontext">ユーザー情報</param>
    ''' <param name="furikaeRow">複合情報を設定する対象の行</param>
    ''' <param name="tannitsuRow">複合元の単一行</param>
    ''' <param name="seikyuKbnData">消費税請求区分テーブル</param>
    ''' <remarks></remarks>
    Private Sub SetKashiFurikae(ByVal usercontext As UserContextData _
                                    , ByRef furikaeRow As CZaiFurikaeInfoData.C_ZaiFurikaeInfoRow _
                                    , ByVal tannitsuRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow _
                                    , ByVal seikyuKbnData As ReadOnlyCollection(Of ZaiFwSeikyuKbnData) _
                                    , ByVal isMenzei As Boolean)

        ' Mirrors SetKariFurikae for the credit columns. The amount again starts from the line's
        ' NKingaku, and the tax from KashiKariUkeShohizei plus KashiKariBaraiShohizei.
        furikaeRow.NKashiTanitsuUIKanriID = tannitsuRow.NTanitsuUIKanriID
        furikaeRow.NKashiDeleteKbn = tannitsuRow.NDeleteKbn
        furikaeRow.NKashiInputSortNumber = tannitsuRow.NInputSortNumber
        furikaeRow.NKashiKamokuNaibuID = tannitsuRow.NKashiKamokuNaibuID
        furikaeRow.NKashiHojoNaibuID = tannitsuRow.NKashiHojoNaibuID
        furikaeRow.NKashiBumonNaibuID = tannitsuRow.NKashiBumonNaibuID
        furikaeRow.NKashiKamokuCode = tannitsuRow.NKashiKamokuCode
        furikaeRow.NKashiHojoCode = tannitsuRow.NKashiHojoCode
        furikaeRow.NKashiBumonCode = tannitsuRow.NKashiBumonCode
        furikaeRow.NKashiInputKbn = tannitsuRow.NKashiInputKbn
        furikaeRow.NKashiZeiritsuKbn = tannitsuRow.NKashiZeiritsuKbn
        furikaeRow.NKashiKazeiKbn = tannitsuRow.NKashiKazeiKbn
        furikaeRow.NKashiSeikyuKbn = tannitsuRow.NKashiSeikyuKbn
        furikaeRow.NKashiKamokuName = tannitsuRow.NKashiKamokuName
        furikaeRow.NKashiHojoName = tannitsuRow.NKashiHojoName
        furikaeRow.NKashiInputKbnName = tannitsuRow.NKashiInputKbnName
        furikaeRow.NKashiZeiritsuKbnName = tannitsuRow.NKashiZeiritsuKbnName
        furikaeRow.NKashiKazeiKbnName = tannitsuRow.NKashiKazeiKbnName
        furikaeRow.NKashiSeikyuKbnName = tannitsuRow.NKashiSeikyuKbnName

        furikaeRow.NKashiShohizeiTorihikiKbn = tannitsuRow.NShohizeiTorihikiKbn

        'ブランク対応
        furikaeRow.NKashiShohizeiKingaku = tannitsuRow.KashiKariUkeShohizei + tannitsuRow.KashiKariBaraiShohizei


        furikaeRow.NKashiKingaku = tannitsuRow.NKingaku
        If isMenzei = False Then
            Dim kariSeikyuKbnInfo As ZaiFwSeikyuKbnData
            Dim kashiSeikyuKbnInfo As ZaiFwSeikyuKbnData
            If tannitsuRow.KariInputKbn = "1" OrElse _
               tannitsuRow.KashiInputKbn = "1" Then

                kariSeikyuKbnInfo = seikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = tannitsuRow.KariSeikyuKbn)
                If kariSeikyuKbnInfo Is Nothing Then kariSeikyuKbnInfo = New ZaiFwSeikyuKbnData
                kashiSeikyuKbnInfo = seikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = tannitsuRow.KashiSeikyuKbn)
                If kashiSeikyuKbnInfo Is Nothing Then kashiSeikyuKbnInfo = New ZaiFwSeikyuKbnData
                ' Here the credit amount reacts to the debit side's ControlKbn "2": tax is added
                ' for credit input "0", or KashiHasseigaku is used for input "1". This is the
                ' mirror of the check in SetKariFurikae.
                If kariSeikyuKbnInfo.ControlKbn = "2" Then
                    If tannitsuRow.KashiInputKbn = "0" Then
                        furikaeRow.KashiKingaku += tannitsuRow.ShohizeiKingaku
                    ElseIf tannitsuRow.KashiInputKbn = "1" Then
                        furikaeRow.KashiKingaku = tannitsuRow.KashiHasseigaku
                    End If
                ElseIf kariSeikyuKbnInfo.ControlKbn <> "2" AndAlso kashiSeikyuKbnInfo.ControlKbn <> "2" Then
                    ' Same rule as the debit side: an omitted tax line folds the tax into a credit
                    ' amount with input "0", and otherwise the line's ShohizeiKingaku replaces the
                    ' summed tax.
                    If tannitsuRow.IsZeigakuDenpyoOmit() = True Then
                        If tannitsuRow.KashiInputKbn = "0" Then
                            furikaeRow.KashiKingaku += tannitsuRow.ShohizeiKingaku
                        End If
                    Else
                        furikaeRow.NKashiShohizeiKingaku = tannitsuRow.NShohizeiKingaku
                    End If
                End If
            End If
        End If
        ' Applied after the adjustments, exactly as on the debit side, using the credit side's own
        ' input kbn and KazeiKbn.
        If furikaeRow.KashiInputKbn = "0" OrElse Me.kazeiKamotsuKazeiKbn.Contains(furikaeRow.KashiKazeiKbn) Then
            furikaeRow.NKashiShohizeiTorihikiKbn = String.Empty
            furikaeRow.KashiShohizeiKingaku = 0D
        End If
        furikaeRow.NKashiIsZeigakuOverWrite = tannitsuRow.NIsZeigakuOverWrite
        furikaeRow.NKashiIsZeigakuDenpyoOmit = tannitsuRow.NIsZeigakuDenpyoOmit

        ' Compound rows take these fields for their credit half from its own source line. Single
        ' rows already hold them on the debit half, copied from the same line.
        If furikaeRow.TanitsuFukugoKbn = CInt(TanitsuFukugoKbn.Fukugo) Then

            furikaeRow.NKashiTekiyo = tannitsuRow.NTekiyo
            furikaeRow.NKashiKakuninMarkName = tannitsuRow.NKakuninMarkName
            furikaeRow.NKashiFusenColorKbn = tannitsuRow.NFusenColorKbn
            furikaeRow.NKashiTokureiName = tannitsuRow.NTokureiName

        Else
            '貸方は摘要、確認マーク、付箋色、特例名は使用しない
        End If

    End Sub

#End Region

End Class
