' Builds parts of a department profit-and-loss report from DataSet rows. It finds which department
' items actually carry amounts on each report page, picks one report-order row when several
' candidates exist, fills the numbered per-department amount columns, and composes an OR filter
' string. SetHaifuKingaku fills the numbered columns HasseiKingakuN and RuikeiKingakuN by
' position, and MakeBumonDataLayout scans those same columns from 1 to maxKensu, so the record
' number and the page width must agree. The methods do not call one another but share class
' fields: MakeBumonDataLayout reads zenshaFlag and rewrites m_sonotaInfoList, while
' CheckChohyoOrderExRow resets and may set chohyoOrderExDataFlg.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports System.Text

Partial Public Class ZaiBmSonnekiOutputCreateLogic
    Inherits BusinessLogicBase

#Region "メンバ変数宣言"
    '全社用フラグ（前回繰越ヘッダ用）
    '帳票順序の追加データフラグ
    'ヘッドの残り項目数
#End Region

#Region "ロジック"

#Region "部門明細表（縦）:MakeBumonDataLayout()"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 配置（部門明細表（縦））
    ''' </summary>
    ''' <param name="meisaiData">処理対象明細</param>
    ''' <param name="bumonInfoList">部門情報リスト（行数分列数を項目数分を保持する2次元配列）</param>
    ''' <param name="maxKensu">帳票の最大件数（テーブル自体の件数は関係ない）</param>
    ''' <returns>確定した明細一覧</returns>
    ''' -----------------------------------------------------------------------------
    Private Function MakeBumonDataLayout( _
        ByVal meisaiData() As CZaiBumonSonnekiOutputMeisaiData, _
        ByVal bumonInfoList As ArrayList, _
        ByVal maxKensu As Integer) As ArrayList()

        '登録する部門明細表データ
        Dim newBumonSonnekiOutputMeisaiRow As CZaiBumonSonnekiOutputMeisaiData.C_ZaiBumonSonnekiOutputMeisaiRow

        'トランザクション明細データのコピー用データ
        Dim makeData() As CZaiBumonSonnekiOutputMeisaiData

        '明細データコピー用変数
        Dim meisaiRowArr() As CZaiBumonSonnekiOutputMeisaiData.C_ZaiBumonSonnekiOutputMeisaiRow

        'トランザクション明細データ
        Dim bumonInfo As ArrayList

        '１明細の計上金額項目数
        Dim kensu As Integer

        '明細に記述するデータがあれば True   
        Dim dateExist As Boolean

        '部門明細リスト内の必要項目数に足らないデータの現在の行を示す変数
        Dim m_num As Integer
        '部門明細の必要行の1部門で出力する合計件数
        Dim sumDataKensu As Integer
        '配置先の行を示す変数
        Dim m_Line As Integer

        Dim index As Integer
        Dim itemIndex As Integer
        Dim iCount1 As Integer
        Dim iCount2 As Integer
        Dim iCount3 As Integer
        Dim iCount5 As Integer
        Dim iCount6 As Integer
        Dim iCount7 As Integer
        Dim iCount8 As Integer
        Dim iCount9 As Integer
        Dim iCount10 As Integer
        Dim iCount11 As Integer

        ' Works on copies so the row removal below never touches the caller's tables. One empty
        ' dataset is created per input detail, which keeps makeData(i) aligned with meisaiData(i)
        ' and with element i of the returned array.
        ReDim makeData(meisaiData.Length - 1)
        For iCount1 = 0 To makeData.Length - 1
            makeData(iCount1) = New CZaiBumonSonnekiOutputMeisaiData
        Next

        '---------------------------------------------------------------------------
        '帳票未出力のデータを取得

        For iCount2 = 0 To meisaiData.Length - 1
            '連番順に並び替え
            meisaiRowArr = meisaiData(iCount2).C_ZaiBumonSonnekiOutputMeisai.Select("", "RenBan, TitleKbn ASC")
            For iCount3 = 0 To meisaiRowArr.Length - 1
                ' The copy goes through ItemArray into a new row of the copy's own table because a
                ' DataRow can belong to only one table. Rows arrive sorted by RenBan then
                ' TitleKbn, so the later Renban lookups see them in that order.
                newBumonSonnekiOutputMeisaiRow = makeData(iCount2).C_ZaiBumonSonnekiOutputMeisai.NewC_ZaiBumonSonnekiOutputMeisaiRow()
                newBumonSonnekiOutputMeisaiRow.ItemArray = meisaiRowArr(iCount3).ItemArray
                makeData(iCount2).C_ZaiBumonSonnekiOutputMeisai.AddC_ZaiBumonSonnekiOutputMeisaiRow(newBumonSonnekiOutputMeisaiRow)
            Next
        Next

        '全件数調査用に作成したテーブルのデータが0の行は削除する
        For iCount5 = 0 To makeData.Length - 1
            ' Select with no filter returns a snapshot array, so rows can be removed from the
            ' table while this loop walks the array without skipping any.
            meisaiRowArr = makeData(iCount5).C_ZaiBumonSonnekiOutputMeisai.Select
            For iCount6 = 0 To meisaiRowArr.Length - 1
                Dim dataExist2 As Boolean
                dataExist2 = False

                ' A row survives as soon as any column number 1..maxKensu has a non-null, non-zero
                ' HasseiKingaku or RuikeiKingaku. A row whose columns are all null or 0 is
                ' dropped. These columns must hold Decimal values or DirectCast throws.
                For iCount7 = 1 To maxKensu
                    If Not meisaiRowArr(iCount6)("HasseiKingaku" & iCount7) Is DBNull.Value Then
                        '金額に0が入っている時は処理しない
                        If Not DirectCast(meisaiRowArr(iCount6)("HasseiKingaku" & iCount7), Decimal) = 0 Then
                            dataExist2 = True
                            Exit For
                        End If
                    End If
                    If Not meisaiRowArr(iCount6)("RuikeiKingaku" & iCount7) Is DBNull.Value Then
                        '金額に0が入っている時は処理しない
                        If Not DirectCast(meisaiRowArr(iCount6)("RuikeiKingaku" & iCount7), Decimal) = 0 Then
                            dataExist2 = True
                            Exit For
                        End If
                    End If
                Next

                If Not dataExist2 Then
                    makeData(iCount5).C_ZaiBumonSonnekiOutputMeisai.RemoveC_ZaiBumonSonnekiOutputMeisaiRow(meisaiRowArr(iCount6))
                End If
            Next
        Next

        '確定した明細一覧
        '行数分列数を項目数分を保持する2次元配列（k行m列）
        '帳票の1枚目の明細を1項目目に配置し、明細がなくなるまで明細情報を列に追加していく
        Dim bumonTitleList As New ArrayList
        ' Holds one entry per detail. Each entry gets one ArrayList per group in bumonInfoList,
        ' listing the department items that carry an amount in the order their slot positions are
        ' visited.
        Dim bumonKeijoInfoList(makeData.Length - 1) As ArrayList
        index = 0
        dateExist = False
        m_Line = 0
        m_num = 1
        ' ReDim without Preserve discards whatever m_sonotaInfoList held on every call that has
        ' details; with no details the field is left as it was.
        If Not 0 >= makeData.Length Then
            ReDim m_sonotaInfoList(makeData.Length - 1)
        End If
        '帳票の1明細単位で処理
        For iCount8 = 0 To makeData.Length - 1
            '明細情報を確定した情報を保持する２次元配列(1)
            bumonKeijoInfoList(iCount8) = New ArrayList
            ' m_num restarts at 1 for every detail and then advances once per page across all
            ' groups, so Renban 1, 2, 3... of the copied rows are consumed page by page, the first
            ' group's pages first.
            m_num = 1
            ' For each group the page count is the item count divided by maxKensu and rounded up,
            ' with two extra slots counted when zenshaFlag equals ZENSHAKEIJO_1. For example, 23
            ' items with maxKensu 10 give 3 pages either way, while 9 items give 2 pages with the
            ' flag and 1 page without.
            For iCount9 = 0 To bumonInfoList.Count - 1
                ' One list object is reused for every group, so it is cleared here and a clone of
                ' it is stored after the group's pages, which keeps each stored list unaffected by
                ' later clearing.
                bumonTitleList.Clear()

                '明細１行につき１０列分（部門名）の情報を持つ配列
                bumonInfo = CType(bumonInfoList.Item(iCount9), ArrayList)
                '帳票の1明細に必要な明細の件数（現在処理中の部門）　
                kensu = bumonInfo.Count

                'MOD START 2009/4/24 
                '全社フラグが「する」の時
                If zenshaFlag = CZaiBmConst.ZENSHAKEIJO_1 Then
                    '件数の計算方法を変更
                    ''明細の件数を10件で割った件数に+2して今回出力する件数を求める(切り上げ)
                    sumDataKensu = CInt(Math.RoundUp((kensu + 2) / maxKensu, 0))
                Else
                    'それ以外
                    '明細の件数を10件で割った件数を今回出力する件数を求める(切り上げ)
                    sumDataKensu = CInt(Math.RoundUp(kensu / maxKensu, 0))
                End If
                'MOD END 2009/4/24 

                For iCount10 = 0 To sumDataKensu - 1
                    'カテゴリーで検索する 
                    'タイトル区分が真（部門情報）のデータを抜き出す
                    meisaiRowArr = makeData(iCount8).C_ZaiBumonSonnekiOutputMeisai.Select(String.Format("Renban = {0}", m_num))

                    '明細のレコードの部門の項目数分繰り返し
                    For iCount11 = 1 To maxKensu

                        '追加予定の部門明細に追加可能な明細行(レコード)を探す
                        For itemIndex = 0 To meisaiRowArr.Length - 1
                            '配置先の行を示す変数を取得する
                            index = maxKensu * iCount10
                            ' index is the offset of the page's first slot, so index + iCount11 is
                            ' a 1-based slot number running across pages. With zenshaFlag set only
                            ' slots 2 through kensu + 1 are used and slot p maps to bumonInfo item
                            ' p - 2; without it, slot p maps to item p - 1. Example: maxKensu 10,
                            ' second page (iCount10 = 1), column 3 is slot 13, meaning item 11
                            ' with the flag or item 12 without.
                            dateExist = False

                            'MOD START 2009/4/24
                            '全社フラグが「する」の時
                            If zenshaFlag = CZaiBmConst.ZENSHAKEIJO_1 Then
                                '出力行数分ループは回るが明細の件数よりも行数が多くなった時はデータを加える明細の件数とあわせるため+2された行数を減らしていく
                                If Not index + iCount11 = 1 Then
                                    'さらに減らした結果明細の件数よりも小さければデータを加える
                                    If index + iCount11 < kensu + 2 Then
                                        '明細は2行あけた行数から配置を開始するのでデータを配置する(主に最終行)
                                        dateExist = True
                                    End If
                                End If
                            Else
                                'それ以外の時データを追加する
                                dateExist = True
                            End If
                            'MOD END 2009/4/24 

                            If dateExist Then
                                '発生金額がnullでない
                                If Not meisaiRowArr(itemIndex)("HasseiKingaku" & iCount11) Is DBNull.Value Then
                                    '金額に0以外が入っている時は配置する
                                    If Not DirectCast(meisaiRowArr(itemIndex)("HasseiKingaku" & iCount11), Decimal) = 0 Then
                                        ' A non-zero HasseiKingaku alone is enough to record the
                                        ' department, so the RuikeiKingaku test is skipped.
                                        GoTo DataOK
                                    End If
                                End If

                                '累計金額がnullでない
                                If Not meisaiRowArr(itemIndex)("RuikeiKingaku" & iCount11) Is DBNull.Value Then
                                    '金額に0が入っている時は処理しない
                                    If DirectCast(meisaiRowArr(itemIndex)("RuikeiKingaku" & iCount11), Decimal) = 0 Then
                                        ' Continue For moves on to the next matching row, so a
                                        ' zero RuikeiKingaku records nothing for this row. A null
                                        ' RuikeiKingaku together with a null or zero HasseiKingaku
                                        ' also records nothing.
                                        Continue For
                                    End If

' Reached either by the jump above or by a non-zero RuikeiKingaku. Contains keeps each department
' item at most once per group, even when several rows or pages carry it.
DataOK:
                                    'MOD START 2009/4/24
                                    'データが存在する場合これ以降のデータを配置している行(明細の件数にあわせるため+2して計算されてしまった為上記で減らしたカウントを下記で追加し行数にする)がまだ存在しない配置行か
                                    '全社フラグが「する」の時
                                    If zenshaFlag = CZaiBmConst.ZENSHAKEIJO_1 Then
                                        '存在する場合下記行へ
                                        If Not bumonTitleList.Contains(bumonInfo.Item(index + iCount11 - 2)) Then
                                            ' Item p - 2 pairs with the slot range 2..kensu + 1
                                            ' allowed above, so slot 2 records item 0 and slot
                                            ' kensu + 1 records the last item.
                                            bumonTitleList.Add(bumonInfo.Item(index + iCount11 - 2))
                                        End If
                                    Else
                                        'それ以外
                                        '存在する場合下記行へ
                                        If Not bumonTitleList.Contains(bumonInfo.Item(index + iCount11 - 1)) Then
                                            ' Without the flag slot p records item p - 1, so slot
                                            ' 1 records item 0.
                                            bumonTitleList.Add(bumonInfo.Item(index + iCount11 - 1))
                                        End If
                                    End If
                                    'MOD END 2009/4/24 
                                End If
                            End If
                        Next
                    Next
                    ' Advanced per page rather than per group, so the next page, even one
                    ' belonging to the next group, reads the rows with the next Renban.
                    m_num = m_num + 1
                Next
                'データのundelimiteを防ぐためクローン作成
                bumonKeijoInfoList(iCount8).Add(bumonTitleList.Clone)
            Next

            '全社フラグが「する」の時
            If zenshaFlag = CZaiBmConst.ZENSHAKEIJO_1 Then
                'ヘッドの残り項目数
                m_Line = CType(bumonKeijoInfoList(iCount8)(0), ArrayList).Count + 2
                ' With the flag set, the first group's recorded item count plus two is reduced
                ' modulo maxKensu to the slots used on its last page. For example, 13 items with
                ' maxKensu 10 give 15 Mod 10 = 5, and 8 items give 10 Mod 10 = 0, which is stored
                ' as a full page of 10. Reading element 0 requires bumonInfoList to hold at least
                ' one group.
                m_Line = m_Line Mod maxKensu

                If m_Line = 0 Then
                    m_sonotaInfoList(iCount8) = maxKensu
                Else
                    ' For a positive maxKensu the Mod result is always below it, so every non-zero
                    ' remainder is stored.
                    If m_Line < maxKensu Then
                        m_sonotaInfoList(iCount8) = m_Line
                    End If
                End If
            End If

        Next

        ' Element i of the result belongs to input detail i; m_sonotaInfoList(i) is written only
        ' when zenshaFlag equals ZENSHAKEIJO_1.
        MakeBumonDataLayout = bumonKeijoInfoList
    End Function

#End Region

#Region "出力対象外除外処理:CheckChohyoOrderExRow()"
    ''' -----------------------------------------------------------------------------
    '''  <summary>
    '''  出力対象外除外処理
    ''' <p>機能：帳票の順序のデータを取得複数存在する場合、その部門の処理した会計期間から一番古い年月日の帳票出力対象外を除外する</p>
    ''' </summary>
    ''' <param name="syoriChohyoOrderExRow">処理対象帳票の順序データのコレクション</param>
    ''' <param name="kamokuZandakaRowList">科目残高データの行コレクション</param>
    ''' <param name="gokeiKamokuZandakaRowList">合計科目残高データの行コレクション</param>
    ''' <param name="kamokuYosanRowList">科目予算データの行コレクション</param>
    ''' <param name="gokeiKamokuYosanRowList">合計科目予算残高データの行コレクション</param>
    ''' <param name="bumonGokeiZanRowList">部門合計科目残高データの行コレクション</param>
    ''' <param name="bumonGokeiKamokuYosanRowList">部門合計科目予算データの行コレクション</param>
    ''' <returns>帳票の順序の行</returns>
    ''' -----------------------------------------------------------------------------
    Private Function CheckChohyoOrderExRow( _
        ByVal syoriChohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
        ByVal kamokuZandakaRowList As ArrayList, _
        ByVal gokeiKamokuZandakaRowList As ArrayList, _
        ByVal kamokuYosanRowList As ArrayList, _
        ByVal gokeiKamokuYosanRowList As ArrayList, _
        ByVal bumonGokeiZanRowList As ArrayList, _
        ByVal bumonGokeiKamokuYosanRowList As ArrayList) _
        As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow

        '帳票順序の追加データフラグ初期化
        chohyoOrderExDataFlg = False
        ' The flag is cleared before any return, so it ends True only on the shared-ID path
        ' further down. A single candidate is returned unchanged. Callers must pass at least one
        ' row, because the fallback paths read element 0.
        If syoriChohyoOrderExRow.Length = 1 Then
            Return syoriChohyoOrderExRow(0)
        End If

        ' Six scratch datasets, one per balance or budget list, each collect copies of the order
        ' rows whose InyoKamokuNaibuID matches a row of that list. The subject balance and subject
        ' budget lists match on KamokuNaibuID; the four total lists match on GokeiNaibuID.
        Dim chohyoOrderExDataA As VZaiChohyoOrderExData
        Dim chohyoOrderExDataB As VZaiChohyoOrderExData
        Dim chohyoOrderExDataC As VZaiChohyoOrderExData
        Dim chohyoOrderExDataD As VZaiChohyoOrderExData
        Dim chohyoOrderExDataE As VZaiChohyoOrderExData
        Dim chohyoOrderExDataF As VZaiChohyoOrderExData
        Dim chohyoOrderExDataList As New ArrayList()
        Dim kamokuNo As String = String.Empty
        Dim setOrderInfoRow As Integer = 0
        '科目残高の場合
        chohyoOrderExDataA = New VZaiChohyoOrderExData
        '合計科目残高の場合
        chohyoOrderExDataB = New VZaiChohyoOrderExData
        '科目予算の場合
        chohyoOrderExDataC = New VZaiChohyoOrderExData
        '合計科目予算の場合
        chohyoOrderExDataD = New VZaiChohyoOrderExData
        '部門別合計科目残高の場合
        chohyoOrderExDataE = New VZaiChohyoOrderExData
        '部門別合計科目予算の場合
        chohyoOrderExDataF = New VZaiChohyoOrderExData
        Dim kamokuZandakaIndex As Integer

        Dim syoriChohyoOrderDataIndex As Integer
        'パラメータ.帳票順序をmasterDataから取得する
        For kamokuZandakaIndex = 0 To kamokuZandakaRowList.Count - 1
            Dim kamokuZandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

            kamokuZandakaRow = CType(kamokuZandakaRowList.Item(kamokuZandakaIndex), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow)
            For syoriChohyoOrderDataIndex = 0 To syoriChohyoOrderExRow.Length - 1
                ' An order row is copied once per matching balance row, so two balance rows with
                ' the same KamokuNaibuID put two copies into dataset A. These counts decide the
                ' single-row test further down.
                If kamokuZandakaRow.KamokuNaibuID = syoriChohyoOrderExRow(syoriChohyoOrderDataIndex).InyoKamokuNaibuID Then
                    Dim newV_ZaiChohyoOrderExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
                    newV_ZaiChohyoOrderExRow = chohyoOrderExDataA.V_ZaiChohyoOrderEx.NewV_ZaiChohyoOrderExRow()
                    newV_ZaiChohyoOrderExRow.ItemArray = syoriChohyoOrderExRow(syoriChohyoOrderDataIndex).ItemArray()
                    chohyoOrderExDataA.V_ZaiChohyoOrderEx.AddV_ZaiChohyoOrderExRow(newV_ZaiChohyoOrderExRow)
                End If
            Next
        Next
        Dim gokeiKamokuZandakaIndex As Integer
        'パラメータ.帳票順序をmasterDataから取得する
        For gokeiKamokuZandakaIndex = 0 To gokeiKamokuZandakaRowList.Count - 1
            Dim gokeiKamokuZandakaRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
            Dim gokeiChohyoOrderDataIndex As Integer

            gokeiKamokuZandakaRow = CType(gokeiKamokuZandakaRowList.Item( _
                gokeiKamokuZandakaIndex), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow)
            For gokeiChohyoOrderDataIndex = 0 To syoriChohyoOrderExRow.Length - 1
                ' Total lists compare GokeiNaibuID against the same InyoKamokuNaibuID, so one
                ' order row can land in several datasets when its ID appears in more than one
                ' list.
                If gokeiKamokuZandakaRow.GokeiNaibuID = syoriChohyoOrderExRow(gokeiChohyoOrderDataIndex).InyoKamokuNaibuID Then
                    Dim newV_ZaiChohyoOrderExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
                    newV_ZaiChohyoOrderExRow = chohyoOrderExDataB.V_ZaiChohyoOrderEx.NewV_ZaiChohyoOrderExRow()
                    newV_ZaiChohyoOrderExRow.ItemArray = syoriChohyoOrderExRow(gokeiChohyoOrderDataIndex).ItemArray()
                    chohyoOrderExDataB.V_ZaiChohyoOrderEx.AddV_ZaiChohyoOrderExRow(newV_ZaiChohyoOrderExRow)
                End If
            Next
        Next
        Dim kamokuYosanIndex As Integer
        'パラメータ.帳票順序をmasterDataから取得する
        For kamokuYosanIndex = 0 To kamokuYosanRowList.Count - 1
            Dim kamokuYosanRow As CZaiKamokuYosanData.C_ZaiKamokuYosanRow

            kamokuYosanRow = CType(kamokuYosanRowList.Item( _
                kamokuYosanIndex), CZaiKamokuYosanData.C_ZaiKamokuYosanRow)
            For syoriChohyoOrderDataIndex = 0 To syoriChohyoOrderExRow.Length - 1
                If kamokuYosanRow.KamokuNaibuID = syoriChohyoOrderExRow(syoriChohyoOrderDataIndex).InyoKamokuNaibuID Then
                    Dim newV_ZaiChohyoOrderExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
                    newV_ZaiChohyoOrderExRow = chohyoOrderExDataC.V_ZaiChohyoOrderEx.NewV_ZaiChohyoOrderExRow()
                    newV_ZaiChohyoOrderExRow.ItemArray = syoriChohyoOrderExRow(syoriChohyoOrderDataIndex).ItemArray()
                    chohyoOrderExDataC.V_ZaiChohyoOrderEx.AddV_ZaiChohyoOrderExRow(newV_ZaiChohyoOrderExRow)
                End If
            Next
        Next
        Dim gokeiKamokuYosanIndex As Integer
        'パラメータ.帳票順序をmasterDataから取得する
        For gokeiKamokuYosanIndex = 0 To gokeiKamokuYosanRowList.Count - 1
            Dim gokeiKamokuYosanRow As CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow

            gokeiKamokuYosanRow = CType(gokeiKamokuYosanRowList.Item( _
                gokeiKamokuYosanIndex), CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow)
            For syoriChohyoOrderDataIndex = 0 To syoriChohyoOrderExRow.Length - 1
                If gokeiKamokuYosanRow.GokeiNaibuID = syoriChohyoOrderExRow(syoriChohyoOrderDataIndex).InyoKamokuNaibuID Then
                    Dim newV_ZaiChohyoOrderExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
                    newV_ZaiChohyoOrderExRow = chohyoOrderExDataD.V_ZaiChohyoOrderEx.NewV_ZaiChohyoOrderExRow()
                    newV_ZaiChohyoOrderExRow.ItemArray = syoriChohyoOrderExRow(syoriChohyoOrderDataIndex).ItemArray()
                    chohyoOrderExDataD.V_ZaiChohyoOrderEx.AddV_ZaiChohyoOrderExRow(newV_ZaiChohyoOrderExRow)
                End If
            Next
        Next

        Dim bumonGokeiZanIndex As Integer
        'パラメータ.帳票順序をmasterDataから取得する
        For bumonGokeiZanIndex = 0 To bumonGokeiZanRowList.Count - 1
            Dim bumonGokeiZanRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow

            bumonGokeiZanRow = CType(bumonGokeiZanRowList.Item( _
                bumonGokeiZanIndex), CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow)
            For syoriChohyoOrderDataIndex = 0 To syoriChohyoOrderExRow.Length - 1
                If bumonGokeiZanRow.GokeiNaibuID = syoriChohyoOrderExRow(syoriChohyoOrderDataIndex).InyoKamokuNaibuID Then
                    Dim newV_ZaiChohyoOrderExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
                    newV_ZaiChohyoOrderExRow = chohyoOrderExDataE.V_ZaiChohyoOrderEx.NewV_ZaiChohyoOrderExRow()
                    newV_ZaiChohyoOrderExRow.ItemArray = syoriChohyoOrderExRow(syoriChohyoOrderDataIndex).ItemArray()
                    chohyoOrderExDataE.V_ZaiChohyoOrderEx.AddV_ZaiChohyoOrderExRow(newV_ZaiChohyoOrderExRow)
                End If
            Next
        Next
        Dim bumonGokeiKamokuYosanIndex As Integer
        'パラメータ.帳票順序をmasterDataから取得する
        For bumonGokeiKamokuYosanIndex = 0 To bumonGokeiKamokuYosanRowList.Count - 1
            Dim bumonGokeiKamokuYosanRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow

            bumonGokeiKamokuYosanRow = CType(bumonGokeiKamokuYosanRowList.Item(bumonGokeiKamokuYosanIndex), CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow)
            For syoriChohyoOrderDataIndex = 0 To syoriChohyoOrderExRow.Length - 1
                If bumonGokeiKamokuYosanRow.GokeiNaibuID = syoriChohyoOrderExRow(syoriChohyoOrderDataIndex).InyoKamokuNaibuID Then
                    Dim newV_ZaiChohyoOrderExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
                    newV_ZaiChohyoOrderExRow = chohyoOrderExDataF.V_ZaiChohyoOrderEx.NewV_ZaiChohyoOrderExRow()
                    newV_ZaiChohyoOrderExRow.ItemArray = syoriChohyoOrderExRow(syoriChohyoOrderDataIndex).ItemArray()
                    chohyoOrderExDataF.V_ZaiChohyoOrderEx.AddV_ZaiChohyoOrderExRow(newV_ZaiChohyoOrderExRow)
                End If
            Next
        Next


        ' Only datasets with at least one match take part, kept in the fixed order A to F; the
        ' first one's rows seed the comparisons below.
        If Not chohyoOrderExDataA.V_ZaiChohyoOrderEx.Count = 0 Then
            chohyoOrderExDataList.Add(chohyoOrderExDataA)
        End If
        If Not chohyoOrderExDataB.V_ZaiChohyoOrderEx.Count = 0 Then
            chohyoOrderExDataList.Add(chohyoOrderExDataB)
        End If
        If Not chohyoOrderExDataC.V_ZaiChohyoOrderEx.Count = 0 Then
            chohyoOrderExDataList.Add(chohyoOrderExDataC)
        End If
        If Not chohyoOrderExDataD.V_ZaiChohyoOrderEx.Count = 0 Then
            chohyoOrderExDataList.Add(chohyoOrderExDataD)
        End If
        If Not chohyoOrderExDataE.V_ZaiChohyoOrderEx.Count = 0 Then
            chohyoOrderExDataList.Add(chohyoOrderExDataE)
        End If
        If Not chohyoOrderExDataF.V_ZaiChohyoOrderEx.Count = 0 Then
            chohyoOrderExDataList.Add(chohyoOrderExDataF)
        End If

        ' When no list matched any candidate, the candidate with the smallest KamokuCodeChar by
        ' String.Compare wins. Because only a strictly smaller code replaces the current choice,
        ' the earliest of equal codes is kept.
        If chohyoOrderExDataList.Count = 0 Then
            setOrderInfoRow = 0
            For syoriChohyoOrderDataIndex = 0 To syoriChohyoOrderExRow.Length - 1
                If kamokuNo.Equals(String.Empty) OrElse String.Compare(syoriChohyoOrderExRow(syoriChohyoOrderDataIndex).KamokuCodeChar, kamokuNo) < 0 Then
                    kamokuNo = syoriChohyoOrderExRow(syoriChohyoOrderDataIndex).KamokuCodeChar
                    setOrderInfoRow = syoriChohyoOrderDataIndex
                End If
            Next
            Return syoriChohyoOrderExRow(setOrderInfoRow)
        End If

        ' countFlg stays True only when every participating dataset holds exactly one copied row.
        Dim countFlg As Boolean = True
        Dim dataindex As Integer
        For dataindex = 0 To chohyoOrderExDataList.Count - 1
            Dim chohyoOrderDataA As VZaiChohyoOrderExData = CType(chohyoOrderExDataList(dataindex), VZaiChohyoOrderExData)
            If chohyoOrderDataA.V_ZaiChohyoOrderEx.Count <> 1 Then
                countFlg = False
                Exit For
            End If
        Next

        If countFlg Then
            Dim sameFlg As Boolean = True
            ' Comparing each dataset's single row with the next one's is enough to show that all
            ' of them share one InyoKamokuNaibuID.
            For chohyooderIndex = 0 To chohyoOrderExDataList.Count - 1
                Dim chohyoOrderExData As VZaiChohyoOrderExData = CType(chohyoOrderExDataList(chohyooderIndex), VZaiChohyoOrderExData)
                Dim chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow = CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select, VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
                If Not chohyooderIndex = chohyoOrderExDataList.Count - 1 Then
                    Dim chohyoOrderExData2 As VZaiChohyoOrderExData = CType(chohyoOrderExDataList(chohyooderIndex + 1), VZaiChohyoOrderExData)
                    Dim chohyoOrderExRow2() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow = CType(chohyoOrderExData2.V_ZaiChohyoOrderEx.Select, VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
                    If Not chohyoOrderExRow(0).InyoKamokuNaibuID = chohyoOrderExRow2(0).InyoKamokuNaibuID Then
                        sameFlg = False
                        Exit For
                    End If
                End If
            Next
            ' The row returned here is the copy held in a local dataset, not an element of the
            ' input array, and the flag is raised. For example, one order row matched once by a
            ' subject balance row and once by a subject budget row fills datasets A and C with it
            ' alone, so it comes back with the flag True.
            If sameFlg Then
                Dim chohyoOrderExData As VZaiChohyoOrderExData = CType(chohyoOrderExDataList(0), VZaiChohyoOrderExData)
                Dim chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow = CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select, VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
                chohyoOrderExDataFlg = True
                Return chohyoOrderExRow(0)
            Else
                For chohyooderIndex = 0 To chohyoOrderExDataList.Count - 1
                    Dim chohyoOrderExData As VZaiChohyoOrderExData = CType(chohyoOrderExDataList(chohyooderIndex), VZaiChohyoOrderExData)
                    Dim chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow = CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select, VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
                    ' When the single rows carry different IDs, the smallest KamokuCodeChar among
                    ' them is found. The first input row with exactly that code is then returned,
                    ' or element 0 if no input row has it.
                    If kamokuNo.Equals(String.Empty) OrElse String.Compare(chohyoOrderExRow(0).KamokuCodeChar, kamokuNo) < 0 Then
                        kamokuNo = chohyoOrderExRow(0).KamokuCodeChar
                    End If
                Next
                setOrderInfoRow = 0
                For syoriChohyoOrderIndex = 0 To syoriChohyoOrderExRow.Length - 1
                    If syoriChohyoOrderExRow(syoriChohyoOrderIndex).KamokuCodeChar.Equals(kamokuNo) Then
                        setOrderInfoRow = syoriChohyoOrderIndex
                        Exit For
                    End If
                Next
                Return syoriChohyoOrderExRow(setOrderInfoRow)
            End If
        Else
            ' When some dataset holds more than one copy, the smallest KamokuCodeChar over every
            ' copied row is taken. The search is seeded with the first row of the first dataset,
            ' and the result is mapped back to the first input row carrying that code.
            For chohyooderIndex = 0 To chohyoOrderExDataList.Count - 1
                Dim chohyoOrderExData As VZaiChohyoOrderExData = CType(chohyoOrderExDataList(chohyooderIndex), VZaiChohyoOrderExData)
                Dim chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow = CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select, VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
                For syoriChohyoOrderIndex = 0 To chohyoOrderExRow.Length - 1
                    If chohyooderIndex = 0 AndAlso syoriChohyoOrderIndex = 0 Then
                        kamokuNo = chohyoOrderExRow(syoriChohyoOrderIndex).KamokuCodeChar
                    End If
                    If String.Compare(chohyoOrderExRow(syoriChohyoOrderIndex).KamokuCodeChar, kamokuNo) < 0 Then
                        kamokuNo = chohyoOrderExRow(syoriChohyoOrderIndex).KamokuCodeChar
                    End If
                Next
            Next
            ' Index 0 remains the answer when no input row carries the chosen code.
            setOrderInfoRow = 0
            For syoriChohyoOrderIndex = 0 To syoriChohyoOrderExRow.Length - 1
                If syoriChohyoOrderExRow(syoriChohyoOrderIndex).KamokuCodeChar.Equals(kamokuNo) Then
                    setOrderInfoRow = syoriChohyoOrderIndex
                    Exit For
                End If
            Next
            Return syoriChohyoOrderExRow(setOrderInfoRow)
        End If
    End Function
#End Region

#Region "配付金額係数処理:SetHaifuKingaku()"
    ''' -------------------------------------------------------------------------
    ''' <summary>
    '''  部門按分別発生金額、累計金額を設定する
    ''' </summary>
    ''' <param name="newBumonSonnekiOutputMeisaiRow">部門損益計算書出力明細の行</param>
    ''' <param name="bmSonnekiInputData">部門損益計算書入力データ</param>
    ''' <param name="haifuHasseiGaku">按分方法別発生金額</param>
    ''' <param name="haifuHasseiGakuNashi">按分方法別発生金額（金額表示単位なし用）</param>
    ''' <param name="haifuRuikeiGaku">按分方法別累計金額</param>
    ''' <param name="haifuRuikeiGakuNashi">按分方法別累計金額（金額表示単位なし用）</param>
    ''' <param name="rate">部門ごとの率</param>
    ''' <param name="record">部門の項目数</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' -------------------------------------------------------------------------
    Private Function SetHaifuKingaku( _
        ByVal newBumonSonnekiOutputMeisaiRow As CZaiBumonSonnekiOutputMeisaiData.C_ZaiBumonSonnekiOutputMeisaiRow, _
        ByVal bmSonnekiInputData As ZaiBmSonnekiInputData, _
        ByVal haifuHasseiGaku As Decimal, _
        ByVal haifuHasseiGakuNashi As Decimal, _
        ByVal haifuRuikeiGaku As Decimal, _
        ByVal haifuRuikeiGakuNashi As Decimal, _
        ByVal rate As Integer, _
        ByVal [record] As Integer _
        ) As CZaiBumonSonnekiOutputMeisaiData.C_ZaiBumonSonnekiOutputMeisaiRow

        '発生金額の保持
        '単位表示が「する」の場合
        If bmSonnekiInputData.HyojiKingaku = 1 Then

            ' The target columns are HasseiKingaku and RuikeiKingaku with record appended, the
            ' same numbered columns MakeBumonDataLayout scans, so record must be a column number
            ' the table defines. HasseiKingaku gets an amount only when ShutsuKingaku is 3: the
            ' plain amount when KessanShiwake equals KESSANSHIWAKE_1, the Nashi amount when it is
            ' 0, and null otherwise. RuikeiKingaku takes the occurrence amounts when ShutsuKingaku
            ' is 1 and the cumulative amounts otherwise, chosen the same way by KessanShiwake.
            ' Each amount is multiplied by rate; for example, 1500 with rate 3 stores 4500.
            If bmSonnekiInputData.ShutsuKingaku = 3 AndAlso bmSonnekiInputData.KessanShiwake = CZaiBmConst.KESSANSHIWAKE_1 Then

                '部門按分別発生金額
                newBumonSonnekiOutputMeisaiRow("HasseiKingaku" & [record].ToString) = haifuHasseiGaku * rate

            ElseIf bmSonnekiInputData.ShutsuKingaku = 3 AndAlso bmSonnekiInputData.KessanShiwake = 0 Then

                '部門按分別発生金額
                newBumonSonnekiOutputMeisaiRow("HasseiKingaku" & [record].ToString) = haifuHasseiGakuNashi * rate

            Else

                '部門按分別発生金額
                newBumonSonnekiOutputMeisaiRow("HasseiKingaku" & [record].ToString) = DBNull.Value

            End If

            '累計金額の保持
            '出力金額　累計が選択されている場合
            If bmSonnekiInputData.ShutsuKingaku = 1 Then
                '決算仕訳　する選択されている場合
                If bmSonnekiInputData.KessanShiwake = CZaiBmConst.KESSANSHIWAKE_1 Then

                    '部門按分別累計額
                    newBumonSonnekiOutputMeisaiRow("RuikeiKingaku" & [record].ToString) = haifuHasseiGaku * rate

                Else

                    '部門按分別累計額
                    newBumonSonnekiOutputMeisaiRow("RuikeiKingaku" & [record].ToString) = haifuHasseiGakuNashi * rate

                End If
                '出力金額　累計が選択されていない場合（グランドトータルの場合）
            Else

                '決算仕訳　する選択されている場合
                If bmSonnekiInputData.KessanShiwake = CZaiBmConst.KESSANSHIWAKE_1 Then

                    '部門按分別累計額
                    newBumonSonnekiOutputMeisaiRow("RuikeiKingaku" & [record].ToString) = haifuRuikeiGaku * rate

                Else

                    '部門按分別累計額
                    newBumonSonnekiOutputMeisaiRow("RuikeiKingaku" & [record].ToString) = haifuRuikeiGakuNashi * rate

                End If

            End If

        Else

            '部門按分別累計額
            newBumonSonnekiOutputMeisaiRow("RuikeiKingaku" & [record].ToString) = DBNull.Value

        End If
        ' When HyojiKingaku is not 1, only RuikeiKingaku is set to null and HasseiKingaku keeps
        ' whatever the row already held. In every case the same row object that was passed in is
        ' returned, changed in place.
        Return newBumonSonnekiOutputMeisaiRow

    End Function
#End Region

#Region "帳票順序の出力対象外条件文を作成。"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 帳票順序の出力対象外条件文を作成。
    ''' </summary>
    ''' <param name="kamokuName">科目名</param>
    ''' <param name="syoriChohyoOrderExRow">処理対象帳票順序データコレクション</param>
    ''' <returns>帳票順序の出力対象外条件文</returns>
    ''' -----------------------------------------------------------------------------
    Private Function SetWhereCondition( _
        ByVal kamokuName As String, _
        ByVal syoriChohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow) _
        As String

        ' kamokuName is written unchanged in front of each InyoKamokuNaibuID, so it must already
        ' carry the column name and comparison operator that the filter needs.
        Dim setWhereConditionSb As New StringBuilder

        setWhereConditionSb.Append("(")
        ' Example: kamokuName "KamokuNaibuID = " with IDs 3 and 7 gives "(KamokuNaibuID = 3 OR
        ' KamokuNaibuID = 7) " including the trailing space, and a single row gives
        ' "(KamokuNaibuID = 3) ".
        For index As Integer = 0 To syoriChohyoOrderExRow.Length - 1
            setWhereConditionSb.Append(kamokuName)
            setWhereConditionSb.Append(syoriChohyoOrderExRow(index).InyoKamokuNaibuID.ToString)
            ' The closing parenthesis is written only after the last ID, and every earlier ID is
            ' followed by " OR ".
            If index = syoriChohyoOrderExRow.Length - 1 Then
                setWhereConditionSb.Append(") ")
            Else
                setWhereConditionSb.Append(" OR ")
            End If
        Next
        ' With an empty array the loop never runs and only "(" is returned.
        Return setWhereConditionSb.ToString

    End Function
#End Region

#End Region

End Class
