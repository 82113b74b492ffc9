' Carries a client's records into the new fiscal period during month-start processing, using one
' connection and transaction passed in by the caller. UpdateCmmKomonsakiEigyoSeiseki fills the new
' period's business-results row from old-period balances, which it looks up through
' GetKamokuZandaka and GetGokeiKamokuZandaka. It also copies in staff counts and consumption-tax
' figures from the ZaiTransferLogicData, then saves the row. UpdateCmmZaiKomonsakiBumonInfo
' rebuilds the new period's department table: it drops departments named by a delete query fed by
' GetKanseiKojiZan13BumonNaibuID and logs each one as a history row in the transfer data. It then
' appends newly found unused departments with fresh IDs and sort numbers, repairs their parent
' links, and deletes and reinserts the whole set. The class members logicDac and strDeleteProject
' are shared with the rest of the class.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Common2.DataAccess
Imports Jalnorex.Ixvorio.Common2.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework

Partial Public Class ZaiTransferLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 月初処理時に経営成績を更新
    ''' </summary>
    ''' <param name="oldContext">旧当期UserContextData</param>
    ''' <param name="newContext">新当期UserContextData</param>
    ''' <param name="dataKamokuZandaka">勘定科目残高DataSet</param>
    ''' <param name="dataGokeiZandaka">合計科目残高DataSet</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataTransfer">データセット</param>
    Private Sub UpdateCmmKomonsakiEigyoSeiseki( _
        ByVal oldContext As UserContextData, _
        ByVal newContext As UserContextData, _
        ByVal dataKamokuZandaka As CZaiKamokuZandakaData, _
        ByVal dataGokeiZandaka As CZaiGokeiKamokuZandakaData, _
        ByVal con As SqlConnection, _
        ByVal trans As SqlTransaction, _
        ByVal dataTransfer As ZaiTransferLogicData)

        ' Old-period client info; row 0 is read with no count check, so the query must return at
        ' least one row.
        Dim logicKomonsakiInfo As New CmmKomonsakiInfoDac
        Dim dataKomonsakiInfo As CmmKomonsakiInfoData
        dataKomonsakiInfo = DirectCast(logicKomonsakiInfo.SelectInfo(oldContext.JimushoID, oldContext.Komonsaki.NaibuID, _
            con, trans, oldContext.SubSystemVersion), CmmKomonsakiInfoData)
        logicKomonsakiInfo = Nothing

        Dim strFilter As String
        ' Kisu is the period number. Zero means there is nothing to update, so the method releases
        ' the info dataset and returns before touching the results table.
        Dim iKisu As Integer = dataKomonsakiInfo.M_CmmKomonsakiInfo(0).Kisu
        If (iKisu = 0) Then
            dataKomonsakiInfo.Dispose()
            dataKomonsakiInfo = Nothing
            Return
        End If

        Dim logicKomonsakiEigyoSeiseki As New CmmKomonsakiEigyoSeisekiDac
        Dim dataKomonsakiEigyoSeisekiNew As CmmKomonsakiEigyoSeisekiData
        ' The new period's results are loaded, but the row is picked by the old period's Kisu. For
        ' example, Kisu 5 gives the filter "Kisu = 5", and that row must exist or the (0) index on
        ' the empty Select result throws.
        dataKomonsakiEigyoSeisekiNew = DirectCast(logicKomonsakiEigyoSeiseki.SelectInfo(newContext.JimushoID, newContext.Komonsaki.NaibuID, _
            con, trans, newContext.SubSystemVersion), CmmKomonsakiEigyoSeisekiData)

        strFilter = String.Format("Kisu = {0}", iKisu)
        Dim rowEigyoSeisekiNew As CmmKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeisekiRow = _
            DirectCast(dataKomonsakiEigyoSeisekiNew.M_CmmKomonsakiEigyoSeiseki.Select(strFilter)(0), _
                CmmKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeisekiRow)

        '各費目・経費データ
        Dim logicGokeiKamoku As New Zai.Fw.BusinessLogic.ZaiFwGokeiKamokuLogic
        Dim logicKanjoKamoku As New ZaiFwKanjoKamokuLogic

        '経営成績（当期分）
        rowEigyoSeisekiNew.NUriagedaka = GetGokeiKamokuZandaka(oldContext, logicGokeiKamoku, dataGokeiZandaka, "JunUriage")
        rowEigyoSeisekiNew.NUriageSorieki = GetGokeiKamokuZandaka(oldContext, logicGokeiKamoku, dataGokeiZandaka, "UriageSoSoneki")
        rowEigyoSeisekiNew.NEigyoRieki = GetGokeiKamokuZandaka(oldContext, logicGokeiKamoku, dataGokeiZandaka, "EigyoSonneki")
        ' Officer pay and the two consumption-tax fields come from individual account balances,
        ' not from total-account balances.
        rowEigyoSeisekiNew.NYakuinHoshu = GetKamokuZandaka(oldContext, logicKanjoKamoku, dataKamokuZandaka, "RangeYakuinhoshu")
        rowEigyoSeisekiNew.NKeijoRieki = GetGokeiKamokuZandaka(oldContext, logicGokeiKamoku, dataGokeiZandaka, "KeijoSoneki")
        rowEigyoSeisekiNew.NZeibikimaeTokirieki = GetGokeiKamokuZandaka(oldContext, logicGokeiKamoku, dataGokeiZandaka, "ZeibikimaeTokiRieki")
        rowEigyoSeisekiNew.NShisanTotal = GetGokeiKamokuZandaka(oldContext, logicGokeiKamoku, dataGokeiZandaka, "Shisan")
        rowEigyoSeisekiNew.NFusaiTotal = GetGokeiKamokuZandaka(oldContext, logicGokeiKamoku, dataGokeiZandaka, "Fusai")
        rowEigyoSeisekiNew.NShihonTotal = GetGokeiKamokuZandaka(oldContext, logicGokeiKamoku, dataGokeiZandaka, "JunShisan")
        rowEigyoSeisekiNew.NShihonkin = GetGokeiKamokuZandaka(oldContext, logicGokeiKamoku, dataGokeiZandaka, "Shihonkin")
        rowEigyoSeisekiNew.NKariukeShohizei = GetKamokuZandaka(oldContext, logicKanjoKamoku, dataKamokuZandaka, "KariukeShohizei")
        rowEigyoSeisekiNew.NKaribaraiShohizei = GetKamokuZandaka(oldContext, logicKanjoKamoku, dataKamokuZandaka, "KaribaraiShohizei")

        'C_ZaiShohizeiKentoTokuteiKikan
        If New ZaiFwSystemInfoLogic().GetOptionLicense(oldContext)(2) = 1 Then
            Dim dsZaishohizeiKento As DataSet
            dsZaishohizeiKento = logicDac.GetKamikiKazeiUriageKyuyoShiharai(oldContext, con, trans, 0)
            Dim rows As DataRowCollection = dsZaishohizeiKento.Tables("C_ZaiShohizeiKentoTokuteiKikan").Rows
            ' Only the first row is used, and an empty table leaves both Kamiki fields unchanged.
            If rows.Count > 0 Then
                rowEigyoSeisekiNew.NKamikiKazeiUriage = NullReplace.NDec(rows(0)("KamikiKazeiUriage"))
                rowEigyoSeisekiNew.NKamikiKyuyoShiharaiGaku = NullReplace.NDec(rows(0)("KamikiKyuyoShiharaiGaku"))
            End If
            rows = Nothing
            dsZaishohizeiKento.Dispose()
        End If
        logicGokeiKamoku = Nothing
        logicKanjoKamoku = Nothing

        '人数データ
        rowEigyoSeisekiNew.SetJugyoinsuNull()
        strFilter = String.Format("KiKbn={0}", 1)
        Dim rowZenShaNinzu As DataRow()
        rowZenShaNinzu = dataTransfer.ZaiZenshaNinzu.M_ZaiZenshaNinzu.Select(strFilter)

        '年平均人員
        For i As Integer = 0 To rowZenShaNinzu.Length - 1
            ' Adds NTsuki13 of every matching row; rows holding 12 and 3 give 15.
            rowEigyoSeisekiNew.Jugyoinsu += NullReplace.NInt(DirectCast(rowZenShaNinzu(i), ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow).NTsuki13)
        Next

        '課税区分、事業区分は月初処理前の年度情報から
        rowEigyoSeisekiNew.KazeiKbn = dataKomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn
        rowEigyoSeisekiNew.JigyoKbn1 = dataKomonsakiInfo.M_CmmKomonsakiInfo(0).JigyoKbn1
        rowEigyoSeisekiNew.JigyoKbn2 = dataKomonsakiInfo.M_CmmKomonsakiInfo(0).JigyoKbn2
        rowEigyoSeisekiNew.JigyoKbn3 = dataKomonsakiInfo.M_CmmKomonsakiInfo(0).JigyoKbn3
        rowEigyoSeisekiNew.JigyoKbn4 = dataKomonsakiInfo.M_CmmKomonsakiInfo(0).JigyoKbn4
        rowEigyoSeisekiNew.JigyoKbn5 = dataKomonsakiInfo.M_CmmKomonsakiInfo(0).JigyoKbn5
        rowEigyoSeisekiNew.JigyoKbn6 = dataKomonsakiInfo.M_CmmKomonsakiInfo(0).JigyoKbn6

        dataKomonsakiInfo.Dispose()
        dataKomonsakiInfo = Nothing

        '課税売上高・課税仕入・税額の算出
        Dim rowZenkiZenzenki As ZaiZenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigakuRow()
        ' Only KiKbn 1 rows are selected, and only the first of them is used below.
        rowZenkiZenzenki = DirectCast(dataTransfer.ZaiZenkiZenzenkiShohizeigaku.M_ZaiZenkiZenzenkiShohizeigaku.Select( _
            String.Format("KiKbn=1")), ZaiZenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigakuRow())

        If rowZenkiZenzenki.Length > 0 Then
            rowEigyoSeisekiNew.NKazeiUriage = rowZenkiZenzenki(0).NKazeiUriagedaka
            ' A sum becomes null only when all of its parts are null. Otherwise the parts are
            ' added and passed to DecimalUtil.CutDecimal with the bounds 9999999999999 and
            ' -9999999999999; for example, 4000000000000 + 5000000000000 + 0 gives 9000000000000,
            ' within the bounds.
            If rowZenkiZenzenki(0).IsKazeiUriageKazeiShiireNull AndAlso
                rowZenkiZenzenki(0).IsHikazeiUriageKazeiShiireNull AndAlso
                rowZenkiZenzenki(0).IsKazeiHikazeiUriageKazeiShiireNull Then
                rowEigyoSeisekiNew.SetKazeiShiireNull()
            Else
                rowEigyoSeisekiNew.KazeiShiire = DecimalUtil.CutDecimal( _
                                                    rowZenkiZenzenki(0).KazeiUriageKazeiShiire +
                                                    rowZenkiZenzenki(0).HikazeiUriageKazeiShiire +
                                                    rowZenkiZenzenki(0).KazeiHikazeiUriageKazeiShiire, _
                                                    9999999999999D, -9999999999999D)
            End If
            ' Same rule for the principle-method tax: national plus local, null only when both are
            ' null.
            If rowZenkiZenzenki(0).IsShohizeiHonsokuNull AndAlso rowZenkiZenzenki(0).IsChihoShohizeiHonsokuNull Then
                rowEigyoSeisekiNew.SetZeigakuHonsokuNull()
            Else
                rowEigyoSeisekiNew.ZeigakuHonsoku = DecimalUtil.CutDecimal( _
                                                    rowZenkiZenzenki(0).ShohizeiHonsoku +
                                                    rowZenkiZenzenki(0).ChihoShohizeiHonsoku, _
                                                    9999999999999D, -9999999999999D)
            End If
            ' Same rule for the simplified-method tax figures.
            If rowZenkiZenzenki(0).IsShohizeiKanniNull AndAlso rowZenkiZenzenki(0).IsChihoShohizeiKanniNull Then
                rowEigyoSeisekiNew.SetZeigakukaniNull()
            Else
                rowEigyoSeisekiNew.Zeigakukani = DecimalUtil.CutDecimal( _
                                                    rowZenkiZenzenki(0).ShohizeiKanni +
                                                    rowZenkiZenzenki(0).ChihoShohizeiKanni, _
                                                    9999999999999D, -9999999999999D)
            End If
        Else
            ' With no prior-period tax row, all four tax fields are nulled together so no old
            ' value survives.
            rowEigyoSeisekiNew.SetKazeiUriageNull()
            rowEigyoSeisekiNew.SetKazeiShiireNull()
            rowEigyoSeisekiNew.SetZeigakuHonsokuNull()
            rowEigyoSeisekiNew.SetZeigakukaniNull()
        End If

        ' Saves the whole new-period results dataset inside the caller's transaction, stamped with
        ' the new context's user.
        logicKomonsakiEigyoSeiseki.UpdateInfo(dataKomonsakiEigyoSeisekiNew, _
            con, trans, newContext.SubSystemVersion, newContext.User.UserID)
        dataKomonsakiEigyoSeisekiNew.Dispose()
        dataKomonsakiEigyoSeisekiNew = Nothing
        logicKomonsakiEigyoSeiseki = Nothing

    End Sub

    ''' <summary>予測識別IDから勘定科目残高を取得する</summary>
    ''' <param name="yososhikibetsu">予測識別ID</param>
    ''' <returns>標準項目の残高</returns>
    Private Function GetKamokuZandaka(ByVal uContext As UserContextData, _
            ByVal logic As ZaiFwKanjoKamokuLogic, _
            ByVal dataZandaka As CZaiKamokuZandakaData, _
            ByVal yososhikibetsu As String) As Object

        ' Looks up the account for the standard item ID; Nothing means the item is undefined, so
        ' the result is DBNull.Value rather than an error.
        Dim dataKamoku As ZaiKanjoKamokuData = logic.GetKamokuDataByYosoShikibetsuID(uContext, yososhikibetsu)
        If dataKamoku Is Nothing Then
            Return DBNull.Value
        End If

        '科目名称半角スペースの項目を取得できない為、日付条件で抽出しない
        Dim strFilter As String = String.Format("KamokuNaibuID={0}",
            dataKamoku.M_ZaiKanjoKamoku(0).KamokuNaibuID)
        ' Filters on KamokuNaibuID alone; for ID 120 the filter is "KamokuNaibuID=120", and only
        ' the first match's NZandaka13 is returned.
        Dim rows As DataRow() = dataZandaka.C_ZaiKamokuZandaka.Select(strFilter)
        If rows.Length = 0 Then
            Return DBNull.Value
        Else
            Return DirectCast(rows(0), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow).NZandaka13
        End If

    End Function

    ''' <summary>予測識別IDから合計科目残高を取得する</summary>
    ''' <param name="yososhikibetsu">予測識別ID</param>
    ''' <returns>標準項目の残高</returns>
    Private Function GetGokeiKamokuZandaka(ByVal uContext As UserContextData, _
            ByVal logic As Zai.Fw.BusinessLogic.ZaiFwGokeiKamokuLogic, _
            ByVal dataZandaka As CZaiGokeiKamokuZandakaData, _
            ByVal yososhikibetsu As String) As Object
        ' Mirrors GetKamokuZandaka but searches total accounts by GokeiNaibuID.
        Dim dataKamoku As ZaiGokeiKamokuData = logic.GetGokeiKamokuDataByYosoShikibetsuID(uContext, yososhikibetsu)
        If dataKamoku Is Nothing Then
            Return DBNull.Value
        End If

        '科目名称半角スペースの項目を取得できない為、日付条件で抽出しない
        Dim strfilter As String = String.Format("GokeiNaibuID={0}",
            dataKamoku.M_ZaiGokeiKamoku(0).GokeiNaibuID)

        Dim rows As DataRow() = dataZandaka.C_ZaiGokeiKamokuZandaka.Select(strfilter)
        If rows.Length = 0 Then
            Return DBNull.Value
        Else
            Return DirectCast(rows(0), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow).NZandaka13
        End If
    End Function

    ''' <summary>
    ''' The departments removed here are found by the delete query, which in turn depends on
    ''' GetKanseiKojiZan13BumonNaibuID. The new IDs are numbered from the old set's maxima, taken
    ''' before any removal, so IDs of removed departments are never reused.
    ''' </summary>
    Private Function UpdateCmmZaiKomonsakiBumonInfo(ByVal oldContext As UserContextData, ByVal newContext As UserContextData, _
        ByVal con As SqlConnection, ByVal trans As SqlTransaction, _
        ByVal dataTransfer As ZaiTransferLogicData) As ZaiTransferLogicData

        Dim strDeletekanseikojibumoncode As String = ""

        ' Comma-joined department IDs with a nonzero closing balance on the completed-work
        ' receivable account, or "" when there are none.
        strDeletekanseikojibumoncode = GetKanseiKojiZan13BumonNaibuID(oldContext)

        Dim dacBumonInfoFw2 As New CmmFw2ZaiKomonsakiBumonInfoDac
        Dim dsFw2 As DataSet
        ' Each returned row's dlBumonNaibuID names a department to drop from the new period.
        dsFw2 = dacBumonInfoFw2.SelectInfoFw2DeleteProject(oldContext.JimushoID, _
            oldContext.Komonsaki.NaibuID, oldContext.Komonsaki.ToJigyoNendo, strDeletekanseikojibumoncode, _
            con, trans, 0)
        dacBumonInfoFw2 = Nothing

        ' Joins the IDs into strDeleteProject; rows with 3 and 7 give "3,7".
        For i As Integer = 0 To dsFw2.Tables(0).Rows.Count - 1
            If i = 0 Then
                strDeleteProject = NullReplace.NStr(dsFw2.Tables(0).Rows(i)("dlBumonNaibuID"))
            Else
                strDeleteProject &= "," & NullReplace.NStr(dsFw2.Tables(0).Rows(i)("dlBumonNaibuID"))
            End If
        Next

        Dim zaidacBumonInfo As New Zai.Fw.DataAccess.CmmZaiKomonsakiBumonInfoDac
        Dim oldZaiBumonDs As CmmZaiKomonsakiBumonInfoData
        oldZaiBumonDs = CType(zaidacBumonInfo.SelectInfo(oldContext.JimushoID, oldContext.Komonsaki.NaibuID, con, trans, oldContext.SubSystemVersion), CmmZaiKomonsakiBumonInfoData)

        Dim deletedDs As CmmZaiKomonsakiBumonInfoData
        '影響工事を物件基本部門管理情報(M_CmmZaiKomonsakiBumonInfo)から削除
        deletedDs = CType(zaidacBumonInfo.SelectInfoFwIdx5(newContext.JimushoID, newContext.Komonsaki.NaibuID, "0", con, trans, newContext.SubSystemVersion), CmmZaiKomonsakiBumonInfoData)

        For i As Integer = 0 To oldZaiBumonDs.M_CmmZaiKomonsakiBumonInfo.Count - 1
            Dim deletedRows As DataRow()
            deletedRows = CType(deletedDs.M_CmmZaiKomonsakiBumonInfo, DataTable).Select(String.Format("BumonCode='{0}'", oldZaiBumonDs.M_CmmZaiKomonsakiBumonInfo(i).BumonCode))
            If deletedRows.Length = 1 Then
                deletedDs.M_CmmZaiKomonsakiBumonInfo.RemoveM_CmmZaiKomonsakiBumonInfoRow(CType(deletedRows(0), CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow))
            End If
        Next

        'Framework2.0　部門追加と同様の仕組に修正
        '部門の並びがズレてしまうため一旦ソート番号でソートし新しい部門をソート番号の最後に追加
        Dim sortedOldZaiBumonView As New DataView(oldZaiBumonDs.M_CmmZaiKomonsakiBumonInfo)
        sortedOldZaiBumonView.Sort = "SortNumber ASC"
        Dim oldSortedDs As New CmmZaiKomonsakiBumonInfoData
        For Each row As DataRowView In sortedOldZaiBumonView
            CType(oldSortedDs.M_CmmZaiKomonsakiBumonInfo, DataTable).ImportRow(row.Row)
        Next

        For i As Integer = 0 To oldSortedDs.M_CmmZaiKomonsakiBumonInfo.Count - 1
            ' Rekeys every copied row to the new period's client ID before insertion.
            oldSortedDs.M_CmmZaiKomonsakiBumonInfo(i).NaibuID = newContext.Komonsaki.NaibuID
        Next

        '追加行の最大BumonIDを取得
        Dim bumonIDRows As DataRow()
        Dim maxBumonNaibuID As Integer
        ' Uses the MAX aggregate in a Select expression; on an empty table the value stays 0.
        bumonIDRows = CType(oldSortedDs.M_CmmZaiKomonsakiBumonInfo, DataTable).Select("BumonNaibuID = MAX(BumonNaibuID)")
        If bumonIDRows.Length > 0 Then
            'N行のBumonNaubuIDを数値として解釈
            maxBumonNaibuID = NullReplace.NInt(bumonIDRows(0)("BumonNaibuID"))
        End If

        '最後の行のSortNumberの値を取得
        Dim sortNumberRows As DataRow()
        Dim maxSortNumber As Integer
        sortNumberRows = CType(oldSortedDs.M_CmmZaiKomonsakiBumonInfo, DataTable).Select("SortNumber = MAX(SortNumber)")
        If sortNumberRows.Length > 0 Then
            maxSortNumber = NullReplace.NInt(sortNumberRows(0)("SortNumber"))
        End If

        'Framework2.0　追加と同じ仕組 ここまで

        'Fw2の新しい未使用部門の抽出
        Dim sortedView As New DataView(deletedDs.M_CmmZaiKomonsakiBumonInfo)
        sortedView.Sort = "SortNumber ASC"
        Dim newDs As New CmmZaiKomonsakiBumonInfoData
        Dim rowCount As Integer = 0
        ' Constraints are off while rows are imported because imported rows keep their original
        ' keys until renumbered. With max ID 40 and max sort number 25, the first new row becomes
        ' 41/26 and the second 42/27.
        newDs.EnforceConstraints = False
        For Each row As DataRowView In sortedView
            CType(newDs.M_CmmZaiKomonsakiBumonInfo, DataTable).ImportRow(row.Row)
            newDs.M_CmmZaiKomonsakiBumonInfo(rowCount).BumonNaibuID = maxBumonNaibuID + rowCount + 1
            newDs.M_CmmZaiKomonsakiBumonInfo(rowCount).SortNumber = maxSortNumber + rowCount + 1
            rowCount = rowCount + 1
        Next
        newDs.EnforceConstraints = True

        '使用中部門の解除、変更履歴作成
        Dim newData As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow()

        ' For each department to drop, the matching old row is found by BumonNaibuID, logged to
        ' the history master, then removed. newData(0) assumes a match exists.
        For Each rowDelete As DataRow In dsFw2.Tables(0).Rows
            newData = CType(oldSortedDs.M_CmmZaiKomonsakiBumonInfo.Select("BumonNaibuID=" & NullReplace.NInt(rowDelete("dlBumonNaibuID"))), _
                                                CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())
            '-------- 履歴マスタ作成 --------
            Dim rowHistoryMaster As ZaiHistoryMasterData.M_ZaiHistoryMasterRow
            rowHistoryMaster = dataTransfer.ZaiHistoryMaster.M_ZaiHistoryMaster.NewM_ZaiHistoryMasterRow()
            rowHistoryMaster.JimushoID = newContext.JimushoID
            rowHistoryMaster.NaibuID = newContext.Komonsaki.NaibuID
            rowHistoryMaster.MasterKbn = "4"
            rowHistoryMaster.TimeStampDate = DateTime.Now
            rowHistoryMaster.ActionKbn = "05"
            rowHistoryMaster.UserID = newContext.User.UserID
            rowHistoryMaster.SetKamokuNaibuIDNull()
            rowHistoryMaster.SetHojoNaibuIDNull()
            ' The history row records the department's ID, code and name as they stood before
            ' removal.
            rowHistoryMaster.BumonNaibuID = newData(0).BumonNaibuID
            rowHistoryMaster.Code = newData(0).BumonCode
            rowHistoryMaster.Name = newData(0).BumonName
            rowHistoryMaster.LastUpdateUserID = newContext.User.UserID
            rowHistoryMaster.LastUpdateTime = DateTime.Now
            dataTransfer.ZaiHistoryMaster.M_ZaiHistoryMaster.Rows.Add(rowHistoryMaster)
            oldSortedDs.M_CmmZaiKomonsakiBumonInfo.RemoveM_CmmZaiKomonsakiBumonInfoRow(newData(0))
        Next

        ' Count after removals; appended rows start at this index.
        Dim oldNewBumonCount As Integer = oldSortedDs.M_CmmZaiKomonsakiBumonInfo.Count
        '古いデータテーブルに新しい行を追加
        For Each row As DataRow In newDs.M_CmmZaiKomonsakiBumonInfo
            CType(oldSortedDs.M_CmmZaiKomonsakiBumonInfo, DataTable).ImportRow(row)
        Next

        '再下位で新設された部門IDがあれば修正
        For rowCnt As Integer = oldNewBumonCount To oldSortedDs.M_CmmZaiKomonsakiBumonInfo.Count - 1
            ' Only appended rows with KyotsuhiBumon "0" get a parent. The search walks back to the
            ' nearest earlier row with a larger BumonLevel. For an appended level 2 row at index
            ' 10, where row 9 is level 2 and row 8 is level 3, the parent becomes row 8's
            ' BumonNaibuID.
            If oldSortedDs.M_CmmZaiKomonsakiBumonInfo(rowCnt).KyotsuhiBumon = "0" Then
                Dim parentbumoncheck As Boolean = False
                For rowParentCheck As Integer = rowCnt - 1 To 0 Step -1
                    If parentbumoncheck = False Then
                        If oldSortedDs.M_CmmZaiKomonsakiBumonInfo(rowCnt).BumonLevel < oldSortedDs.M_CmmZaiKomonsakiBumonInfo(rowParentCheck).BumonLevel Then
                            oldSortedDs.M_CmmZaiKomonsakiBumonInfo(rowCnt).ParentBumonNaibuID = oldSortedDs.M_CmmZaiKomonsakiBumonInfo(rowParentCheck).BumonNaibuID
                            parentbumoncheck = True
                            Exit For
                        End If
                    End If
                Next
                ' When no earlier row has a larger level, the parent is set to null.
                If parentbumoncheck = False Then
                    oldSortedDs.M_CmmZaiKomonsakiBumonInfo(rowCnt).NParentBumonNaibuID = DBNull.Value
                End If
            End If
        Next

        ' Full replace: every new-period department row is deleted, then the assembled set is
        ' inserted, all in the same transaction.
        zaidacBumonInfo.DeleteInfo(newContext.JimushoID, newContext.Komonsaki.NaibuID, con, trans, newContext.SubSystemVersion)
        zaidacBumonInfo.InsertInfo(oldSortedDs, con, trans, newContext.SubSystemVersion, newContext.User.UserID)

        Dim cmmdacBumonInfo As New Common2.DataAccess.CmmKomonsakiBumonInfoDac
        Dim cmmzaidacBumonInfo As New Common2.DataAccess.CmmZaiKomonsakiBumonInfoDac
        ' The common department table is cleared and refilled only after the Zai table has been
        ' rewritten above, under the same client and transaction.
        cmmdacBumonInfo.DeleteInfoCmmBumonInfo(newContext.JimushoID, newContext.Komonsaki.NaibuID, con, trans, newContext.SubSystemVersion)
        cmmzaidacBumonInfo.InsertInfoFw2BumonInfo(newContext.JimushoID, newContext.Komonsaki.NaibuID, newContext.User.UserID, con, trans, newContext.SubSystemVersion)

        oldSortedDs.Dispose()
        oldZaiBumonDs.Dispose()
        deletedDs.Dispose()
        newDs.Dispose()
        oldSortedDs = Nothing
        oldZaiBumonDs = Nothing
        deletedDs = Nothing
        newDs = Nothing
        zaidacBumonInfo = Nothing
        cmmdacBumonInfo = Nothing
        cmmzaidacBumonInfo = Nothing

        ' Returns the same dataTransfer instance, now holding the added history master rows.
        Return dataTransfer

    End Function

    ''' <summary>
    ''' Returns "" when the KanseiKojiMishunyukin account is undefined or when no project total
    ''' balances are found.
    ''' </summary>
    Private Function GetKanseiKojiZan13BumonNaibuID(ByVal oldContext As UserContextData) As String
        Dim strRet As String = ""

        '勘定科目を使用している場合は処理続行
        Dim logicKanjoKamoku As New ZaiFwKanjoKamokuLogic
        Dim dataKamokuKanseiKojiMishunyukin As ZaiKanjoKamokuData = _
            logicKanjoKamoku.GetKamokuDataByYosoShikibetsuID(oldContext, "KanseiKojiMishunyukin")
        If dataKamokuKanseiKojiMishunyukin Is Nothing OrElse dataKamokuKanseiKojiMishunyukin.M_ZaiKanjoKamoku.Count = 0 Then
            Return strRet
        End If

        Dim dsGokeiZandaka As CZaiTransferPjGokeiZandakaData
        ' Project total balances for the old period, read through the class's logicDac member.
        dsGokeiZandaka = logicDac.SelectProjectGokeiZandakaData(oldContext, "1", False, True, True, False, _
            "", "", Nothing, Nothing, 0)
        If dsGokeiZandaka Is Nothing OrElse dsGokeiZandaka.C_ZaiTransferPjGokeiZandaka.Count = 0 Then
            Return strRet
        End If
        Dim rowGokeiZandaka As CZaiTransferPjGokeiZandakaData.C_ZaiTransferPjGokeiZandakaRow
        ' Matches GokeiNaibuID against the account's KamokuNaibuID and keeps only nonzero closing
        ' balances. Departments 12 and 15 give "12,15".
        For Each rowGokeiZandaka In _
            dsGokeiZandaka.C_ZaiTransferPjGokeiZandaka.Select(String.Format("GokeiNaibuID={0} AND Zandaka13<>0",
                    dataKamokuKanseiKojiMishunyukin.M_ZaiKanjoKamoku(0).KamokuNaibuID))
            If strRet = "" Then
                strRet = NullReplace.NStr(rowGokeiZandaka.NBumonNaibuID)
            Else
                strRet &= "," & NullReplace.NStr(rowGokeiZandaka.NBumonNaibuID)
            End If
        Next
        Return strRet
    End Function

End Class
