' Carries one fiscal year's ZaiTransferLogicData into the next year by editing its typed
' DataTables in memory and returning the same object. Some tables are emptied outright; others
' lose the rows of one KiKbn code and have the remaining codes shifted down one step; two tables
' have capture dates on or before the old year's end cleared. Several methods call AcceptChanges
' so their edits become the tables' unchanged baseline, while the others leave them as pending
' changes. The remaining helpers write the new closing month and day to the database, measure the
' month offset between two month tables, and look up balances, BS/PL codes and internal IDs,
' returning DBNull.Value, an empty string or -1 when nothing matches.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports System.Data.SqlClient

Partial Public Class ZaiTransferLogic
    Inherits BusinessLogicBase


#Region "在・振込元年度更新（旧バージョンのデータ保持向け暫定対応）"

    ''' <summary>
    ''' 在・本支店合併子項目テーブルに退避された旧年度のデータを破棄します。
    ''' </summary>
    Private Function UpdateZaiHonshitenGappeiKomonsaki(ByVal dataTransfer As ZaiTransferLogicData) As ZaiTransferLogicData
        ' Select with no filter returns every row, so the loop empties the table; the result is an
        ' array snapshot, which is why rows can be removed while iterating it.
        Dim matcheddataRows() As DataRow = dataTransfer.ZaiHonshitenGappeiKomonsaki.M_ZaiHonshitenGappeiKomonsaki.Select
        If 0 < matcheddataRows.Length Then
            For Each matcheddataRow As ZaiHonshitenGappeiKomonsakiData.M_ZaiHonshitenGappeiKomonsakiRow In matcheddataRows
                dataTransfer.ZaiHonshitenGappeiKomonsaki.M_ZaiHonshitenGappeiKomonsaki.RemoveM_ZaiHonshitenGappeiKomonsakiRow(matcheddataRow)
            Next
        End If
        ' No AcceptChanges is called here, unlike the CF tables below.
        Return dataTransfer
    End Function

    ''' <summary>
    ''' 在・前期前繰消費税額計算表内訳書のデータを更新します。
    ''' </summary>
    Private Function UpdateZaiZenkiZenzenkiShohizeigaku(ByVal dataTransfer As ZaiTransferLogicData) As ZaiTransferLogicData

        '基金レコードを削除する。
        Dim delRows() As DataRow = dataTransfer.ZaiZenkiZenzenkiShohizeigaku.M_ZaiZenkiZenzenkiShohizeigaku.Select(String.Format("KiKbn = {0}", "3"))
        ' The rows with code 3 must go first: if they were deleted after the 2-to-3 shift, the
        ' shifted rows would be deleted too.
        For i As Integer = 0 To delRows.Length - 1
            Dim ZaiZenkiZenzenkiShohizeigakuRow As ZaiZenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigakuRow = CType(delRows(i), ZaiZenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigakuRow)
            dataTransfer.ZaiZenkiZenzenkiShohizeigaku.M_ZaiZenkiZenzenkiShohizeigaku.RemoveM_ZaiZenkiZenzenkiShohizeigakuRow(ZaiZenkiZenzenkiShohizeigakuRow)
        Next

        '本部データの機関区分（本部＝2）を補助（＝3）に更新する。
        Dim updRows() As DataRow = dataTransfer.ZaiZenkiZenzenkiShohizeigaku.M_ZaiZenkiZenzenkiShohizeigaku.Select(String.Format("KiKbn = {0}", "2"))
        ' This shift must run before the 1-to-2 shift. In the reverse order, the Select for "2"
        ' would also pick up the former 1 rows and push them on to 3.
        For i As Integer = 0 To updRows.Length - 1
            Dim ZaiZenkiZenzenkiShohizeigakuRow As ZaiZenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigakuRow = CType(updRows(i), ZaiZenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigakuRow)
            ' A row arriving with KiKbn "2" ends as "3" and is not touched again, because the next
            ' Select runs only for "1".
            ZaiZenkiZenzenkiShohizeigakuRow.KiKbn = "3"
        Next

        '一般データ（区分=1）を本部（＝2）に更新する。
        updRows = dataTransfer.ZaiZenkiZenzenkiShohizeigaku.M_ZaiZenkiZenzenkiShohizeigaku.Select(String.Format("KiKbn = {0}", "1"))
        ' Example: KiKbn values 1, 2 and 3 arrive; the 3 rows are gone, the 2 rows are now 3, and
        ' the 1 rows become 2, so no 1 rows remain.
        For i As Integer = 0 To updRows.Length - 1
            Dim ZaiZenkiZenzenkiShohizeigakuRow As ZaiZenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigakuRow = CType(updRows(i), ZaiZenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigakuRow)
            ZaiZenkiZenzenkiShohizeigakuRow.KiKbn = "2"
        Next

        ' The KiKbn edits stay as pending modified rows, since this method calls no AcceptChanges.
        Return dataTransfer
    End Function

    ''' <summary>
    ''' 在・財務諸表（ＣＦ）のデータを更新します。
    ''' </summary>
    Private Function UpdateZaiCFZaimuZandaka(ByVal dataTransfer As ZaiTransferLogicData) As ZaiTransferLogicData

        '基金のレコードを削除する。
        Dim delRows() As ZaiCFZaimuZandakaData.M_ZaiCFZaimuZandakaRow = CType( _
                            dataTransfer.ZaiCFZaimuZandaka.M_ZaiCFZaimuZandaka.Select(String.Format("Kikbn={0}", "3")), _
                            ZaiCFZaimuZandakaData.M_ZaiCFZaimuZandakaRow())
        ' Same remove-then-shift order as the consumption-tax table, so deletion has to precede
        ' both shifts.
        For Each delrow As ZaiCFZaimuZandakaData.M_ZaiCFZaimuZandakaRow In delRows
            dataTransfer.ZaiCFZaimuZandaka.M_ZaiCFZaimuZandaka.RemoveM_ZaiCFZaimuZandakaRow(delrow)
        Next

        '本部のKiKbnを補助に。
        Dim updRows() = CType( _
                            dataTransfer.ZaiCFZaimuZandaka.M_ZaiCFZaimuZandaka.Select(String.Format("Kikbn={0}", "2")), _
                            ZaiCFZaimuZandakaData.M_ZaiCFZaimuZandakaRow())
        ' The CType is needed because Select returns DataRow(), while the loop variable is the
        ' typed row, which exposes KiKbn.
        For Each row As ZaiCFZaimuZandakaData.M_ZaiCFZaimuZandakaRow In updRows
            row.KiKbn = "3"
        Next

        '一般のKiKbnを本部に。
        Dim savRows() = CType( _
                            dataTransfer.ZaiCFZaimuZandaka.M_ZaiCFZaimuZandaka.Select(String.Format("Kikbn={0}", "1")), _
                            ZaiCFZaimuZandakaData.M_ZaiCFZaimuZandakaRow())
        ' After this loop the table holds only codes 2 and 3.
        For Each row As ZaiCFZaimuZandakaData.M_ZaiCFZaimuZandakaRow In savRows
            row.KiKbn = "2"
        Next

        ' Commits the removals and KiKbn changes, so the table reports no pending row states
        ' afterwards.
        dataTransfer.ZaiCFZaimuZandaka.M_ZaiCFZaimuZandaka.AcceptChanges()

        Return dataTransfer
    End Function

    ''' <summary>
    ''' 在・資金収支内訳表（前期繰越合計額）のデータを更新します。
    ''' </summary>
    Private Function UpdateZaiCFZandaka(ByVal dataTransfer As ZaiTransferLogicData) As ZaiTransferLogicData

        '基金のレコードを削除する。
        Dim delRows() As ZaiCFZandakaData.M_ZaiCFZandakaRow = CType( _
                            dataTransfer.ZaiCFZandaka.M_ZaiCFZandaka.Select(String.Format("Kikbn={0}", "3")), _
                            ZaiCFZandakaData.M_ZaiCFZandakaRow())
        ' Same three-step sequence as UpdateZaiCFZaimuZandaka, applied to the carried-forward
        ' totals table.
        For Each delrow As ZaiCFZandakaData.M_ZaiCFZandakaRow In delRows
            dataTransfer.ZaiCFZandaka.M_ZaiCFZandaka.RemoveM_ZaiCFZandakaRow(delrow)
        Next

        '本部のKiKbnを補助に。
        Dim updRows() = CType( _
                            dataTransfer.ZaiCFZandaka.M_ZaiCFZandaka.Select(String.Format("Kikbn={0}", "2")), _
                            ZaiCFZandakaData.M_ZaiCFZandakaRow())
        ' Must precede the 1-to-2 shift, for the same reason as in the other tables.
        For Each row As ZaiCFZandakaData.M_ZaiCFZandakaRow In updRows
            row.KiKbn = "3"
        Next

        '一般のKiKbnを本部に。
        Dim savRows() = CType( _
                            dataTransfer.ZaiCFZandaka.M_ZaiCFZandaka.Select(String.Format("Kikbn={0}", "1")), _
                            ZaiCFZandakaData.M_ZaiCFZandakaRow())
        For Each row As ZaiCFZandakaData.M_ZaiCFZandakaRow In savRows
            row.KiKbn = "2"
        Next

        ' Commits the edits so the table holds no pending changes afterwards.
        dataTransfer.ZaiCFZandaka.M_ZaiCFZandaka.AcceptChanges()

        Return dataTransfer
    End Function

    ''' <summary>
    ''' 在・エラーチェック月別事由を削除する
    ''' </summary>
    Private Function UpdateZaiShzErrCheckTsukibetsuJokyo(ByVal dataTransfer As ZaiTransferLogicData) As ZaiTransferLogicData
        ' Clear removes every row; the guard only skips it when the table is already empty.
        If 0 < dataTransfer.ZaiShzErrCheckTsukibetsuJokyo.M_ZaiShzErrCheckTsukibetsuJokyo.Count Then
            dataTransfer.ZaiShzErrCheckTsukibetsuJokyo.M_ZaiShzErrCheckTsukibetsuJokyo.Clear()
        End If
        ' Runs even when nothing was cleared, so the table leaves with no pending changes either
        ' way.
        dataTransfer.ZaiShzErrCheckTsukibetsuJokyo.M_ZaiShzErrCheckTsukibetsuJokyo.AcceptChanges()

        Return dataTransfer
    End Function

    ''' <summary>
    ''' 在・プロジェクト別科目残高データ書き換え
    ''' </summary>
    ''' <param name="dataTransfer">新年度データ</param>
    Private Function UpdateZaiProjectKamokuZandaka( _
        ByVal dataTransfer As ZaiTransferLogicData, _
        ByVal basicInfoData As ZaiBasicInfoData.M_ZaiBasicInfoRow) As ZaiTransferLogicData

        'プロジェクト管理使用区分が利用しない場合
        If basicInfoData.ProjectKanriShiyoKbn = False Then
            'テーブルをクリア
            dataTransfer.ZaiProjectKamokuZandaka.M_ZaiProjectKamokuZandaka.Rows.Clear()
            ' Returns before any KiKbn handling, so with project management off the table ends
            ' empty, and no AcceptChanges is run.
            Return dataTransfer
        End If

        '本部レコードを削除する。
        Dim data As ZaiProjectKamokuZandakaData.M_ZaiProjectKamokuZandakaRow
        ' These project tables use different codes from the tables above: rows with 1 are dropped
        ' and rows with 0 become 1. The deletion must come first, or the shifted rows would be
        ' deleted as well.
        Dim delRows() = dataTransfer.ZaiProjectKamokuZandaka.M_ZaiProjectKamokuZandaka.Select(String.Format("KiKbn = {0}", "1"))
        For i As Integer = 0 To delRows.Length - 1
            data = CType(delRows(i), ZaiProjectKamokuZandakaData.M_ZaiProjectKamokuZandakaRow)
            dataTransfer.ZaiProjectKamokuZandaka.M_ZaiProjectKamokuZandaka.RemoveM_ZaiProjectKamokuZandakaRow(data)
        Next

        '一般データの機関区分（一般＝0）を本部（＝1）に更新する。
        Dim updRows() = dataTransfer.ZaiProjectKamokuZandaka.M_ZaiProjectKamokuZandaka.Select(String.Format("KiKbn = {0}", "0"))
        ' Example: rows with KiKbn 0, 0 and 1 arrive; the 1 row is removed and both 0 rows become
        ' 1.
        For i As Integer = 0 To updRows.Length - 1
            data = CType(updRows(i), ZaiProjectKamokuZandakaData.M_ZaiProjectKamokuZandakaRow)
            data.KiKbn = "1"
        Next

        ' The edits are left as pending changes.
        Return dataTransfer
    End Function

    ''' <summary>
    ''' プロジェクト別按分発生データ書き換え
    ''' </summary>
    ''' <param name="dataTransfer">新年度データ</param>
    Private Function UpdateZaiProjectHaifuHassei( _
        ByVal dataTransfer As ZaiTransferLogicData, _
        ByVal basicInfoData As ZaiBasicInfoData.M_ZaiBasicInfoRow) As ZaiTransferLogicData

        'プロジェクト管理使用区分が利用しない場合
        If basicInfoData.ProjectKanriShiyoKbn = False Then
            'テーブルをクリア
            dataTransfer.ZaiProjectHaifuHassei.M_ZaiProjectHaifuHassei.Rows.Clear()
            ' With project management off, the table is cleared and the method ends here.
            Return dataTransfer
        End If

        '本部レコードを削除する。
        Dim data As ZaiProjectHaifuHasseiData.M_ZaiProjectHaifuHasseiRow
        ' Delete 1, then move 0 to 1, in the same order as UpdateZaiProjectKamokuZandaka.
        Dim delRows() = dataTransfer.ZaiProjectHaifuHassei.M_ZaiProjectHaifuHassei.Select(String.Format("KiKbn = {0}", "1"))
        For i As Integer = 0 To delRows.Length - 1
            data = CType(delRows(i), ZaiProjectHaifuHasseiData.M_ZaiProjectHaifuHasseiRow)
            dataTransfer.ZaiProjectHaifuHassei.M_ZaiProjectHaifuHassei.RemoveM_ZaiProjectHaifuHasseiRow(data)
        Next

        '一般データの機関区分（一般＝0）を本部（＝1）に更新する。
        Dim updRows() = dataTransfer.ZaiProjectHaifuHassei.M_ZaiProjectHaifuHassei.Select(String.Format("KiKbn = {0}", "0"))
        ' Only rows still coded 0 are shifted; the rows removed above are no longer in the table.
        For i As Integer = 0 To updRows.Length - 1
            data = CType(updRows(i), ZaiProjectHaifuHasseiData.M_ZaiProjectHaifuHasseiRow)
            data.KiKbn = "1"
        Next

        ' The edits are left as pending changes.
        Return dataTransfer
    End Function

    ''' <summary>
    ''' プロジェクト別按分率登録データ書き換え
    ''' </summary>
    ''' <param name="dataTransfer">新年度データ</param>
    Private Function UpdateZaiProjectHaifuRitsu( _
        ByVal dataTransfer As ZaiTransferLogicData, _
        ByVal basicInfoData As ZaiBasicInfoData.M_ZaiBasicInfoRow) As ZaiTransferLogicData

        'プロジェクト管理使用区分が利用しない場合
        If basicInfoData.ProjectKanriShiyoKbn = False Then
            'テーブルをクリア
            dataTransfer.ZaiProjectHaifuRitsu.M_ZaiProjectHaifuRitsu.Rows.Clear()
            ' Early exit with an empty table when project management is not used.
            Return dataTransfer
        End If

        '本部レコードを削除する。
        Dim data As ZaiProjectHaifuRitsuData.M_ZaiProjectHaifuRitsuRow
        ' Same delete-then-shift order as the other two project tables.
        Dim delRows() = dataTransfer.ZaiProjectHaifuRitsu.M_ZaiProjectHaifuRitsu.Select(String.Format("KiKbn = {0}", "1"))
        For i As Integer = 0 To delRows.Length - 1
            data = CType(delRows(i), ZaiProjectHaifuRitsuData.M_ZaiProjectHaifuRitsuRow)
            dataTransfer.ZaiProjectHaifuRitsu.M_ZaiProjectHaifuRitsu.RemoveM_ZaiProjectHaifuRitsuRow(data)
        Next

        '一般データの機関区分（一般＝0）を本部（＝1）に更新する。
        Dim updRows() = dataTransfer.ZaiProjectHaifuRitsu.M_ZaiProjectHaifuRitsu.Select(String.Format("KiKbn = {0}", "0"))
        ' Rows coded 0 become 1, the only code left after this method.
        For i As Integer = 0 To updRows.Length - 1
            data = CType(updRows(i), ZaiProjectHaifuRitsuData.M_ZaiProjectHaifuRitsuRow)
            data.KiKbn = "1"
        Next

        ' The edits are left as pending changes.
        Return dataTransfer
    End Function

    ''' <summary>
    ''' Clears CaptureDate on rows whose date falls on or before the old year's end date; null dates
    ''' and later dates are kept. Example: a date equal to ToJigyoNendo is cleared, one a day later
    ''' is kept.
    ''' </summary>
    Private Function UpdateZaiFintechMappingAccount(ByVal oldContext As UserContextData, ByVal dataTransfer As ZaiTransferLogicData) As ZaiTransferLogicData

        ' ToList turns the filtered sequence into a List so that ForEach can be called on it; only
        ' column values change, not the row collection.
        dataTransfer.ZaiFintechMappingAccount.M_ZaiFintechMappingAccount _
            .Where(Function(r) Not r.IsCaptureDateNull() AndAlso r.CaptureDate <= oldContext.Komonsaki.ToJigyoNendo) _
            .ToList() _
            .ForEach(Sub(r) r.SetCaptureDateNull())

        ' Commits the cleared dates as the table's baseline.
        dataTransfer.ZaiFintechMappingAccount.M_ZaiFintechMappingAccount.AcceptChanges()

        Return dataTransfer

    End Function

    ''' <summary>
    ''' Applies the same CaptureDate rule as UpdateZaiFintechMappingAccount, written as a plain loop
    ''' over Rows.
    ''' </summary>
    Private Function UpdateZaiSharedImportSelectInfo(ByVal oldContext As UserContextData, ByVal dataTransfer As ZaiTransferLogicData) As ZaiTransferLogicData

        For Each r As ZaiSharedImportSelectInfoData.M_ZaiSharedImportSelectInfoRow In dataTransfer.ZaiSharedImportSelectInfo.M_ZaiSharedImportSelectInfo.Rows
            ' The null check comes first because reading CaptureDate from a null cell of a typed
            ' row throws.
            If (Not r.IsCaptureDateNull() AndAlso r.CaptureDate <= oldContext.Komonsaki.ToJigyoNendo) Then
                r.SetCaptureDateNull()
            End If
        Next

        ' Commits the cleared dates.
        dataTransfer.ZaiSharedImportSelectInfo.M_ZaiSharedImportSelectInfo.AcceptChanges()

        Return dataTransfer

    End Function

#End Region

    ''' <summary>
    ''' 新旧年度の決算日を年またがりに設定する
    ''' </summary>
    ''' <param name="newContext">更新する会計年度情報</param>
    Private Sub UpdateCmmKomonsakiInfo(ByVal oldContext As UserContextData, ByVal newContext As UserContextData, ByVal con As SqlConnection, ByVal trans As SqlTransaction)

        ' The new year starts the day after the old year's end and runs one year less a day.
        ' Example: an old end of day 31 in month 3 gives a start of day 1 in month 4 and a new end
        ' of day 31 in month 3; an end in month 2 lands on day 29 when the following year is a
        ' leap year.
        Dim newStartDate As Date = oldContext.Komonsaki.ToJigyoNendo.AddDays(1)
        Dim newEndDate As Date = newStartDate.AddYears(1).AddDays(-1)

        Dim dao As CmmFw2KomonsakiInfoDac = New CmmFw2KomonsakiInfoDac
        ' Only the month and day of the computed end are written, for newContext, on the caller's
        ' connection and transaction.
        dao.UpdateInfoFw2Shimebi(newContext, newEndDate.Month, newEndDate.Day, con, trans, 0)
        dao = Nothing

    End Sub

#Region "[PRIVATE METHODS]"

    ''' <summary>
    ''' 旧年度の月数算出値を返します。
    ''' </summary>
    ''' <param name="oldTsukisuTable">前年度の月数</param>
    ''' <param name="newTsukisuTable">現年度の月数</param>
    ''' <returns>12:ズレ無し 1～11:ズレ有り</returns>
    Private Function GetZure(ByVal uContext As UserContextData, ByVal oldTsukisuTable As CZaiTsukisuData, ByVal newTsukisuTable As CZaiTsukisuData) As Integer
        ' If the old year's span, as counted by TsukisuCalcDown, is 12 months or more, there is no
        ' offset.
        Dim tsukisu As Long = TsukisuUtil.TsukisuCalcDown(uContext.Komonsaki.FromJigyoNendo, uContext.Komonsaki.ToJigyoNendo)
        If tsukisu >= 12 Then
            'ズレなし
            Return 12
        End If

        '事業年度終了日が補助簿の締日と同じでない場合
        If uContext.Komonsaki.ToJigyoNendo.Month <> uContext.Komonsaki.ShimebiMonth OrElse _
            uContext.Komonsaki.ToJigyoNendo.Day <> uContext.Komonsaki.ShimebiDay Then

            '有効な月で月数が最小の行を取得する（比較基準として！）
            Dim minOldTukisu As Integer = NullReplace.NInt(oldTsukisuTable.C_ZaiTsukisu.Compute("Min(Tsukisu)", "YukoKbn=True"))
            ' Indexing with (0) requires a row with that Tsukisu to exist; if none does, an
            ' exception is thrown.
            Dim selectedoldData As DataRow = oldTsukisuTable.C_ZaiTsukisu.Select(String.Format("Tsukisu={0}", minOldTukisu))(0)

            'それが含む月を知る
            Dim picMnt As Integer = CType(selectedoldData, CZaiTsukisuData.C_ZaiTsukisuRow).Tsuki

            '比較する月をもつ行を探す（比較対象！）
            Dim selectedNewData As DataRow = newTsukisuTable.C_ZaiTsukisu.Select(String.Format("Tsuki={0}", picMnt))(0)
            ' Example: in the old table, Tsukisu 1 falls on Tsuki 4, and in the new table Tsuki 4
            ' has Tsukisu 3. The difference is 2, so the method returns 10. Swapping the two
            ' tables gives -2, which is made positive, so the result is also 10.
            Dim mintukisu As Integer = CType(selectedNewData, CZaiTsukisuData.C_ZaiTsukisuRow).Tsukisu

            'それぞれの月数の差をとってズレを計算する。
            Dim zure As Integer = mintukisu - minOldTukisu
            '負の場合は正にする。
            If zure < 0 Then zure = zure * -1
            Return 12 - zure
        End If

        Return 12

    End Function

    ''' <summary>
    ''' 残高を返します。
    ''' </summary>
    ''' <param name="dataKamokuZandaka">科目残高データ</param>
    ''' <param name="kamokuNaibuId">科目内部ID</param>
    ''' <param name="tsukisu">月数</param>
    ''' <returns>残高、適切なデータがない場合、DBNull.Valueを返します。</returns>
    Private Function GetZandaka(ByVal dataKamokuZandaka As CZaiKamokuZandakaData, ByVal kamokuNaibuId As Integer, ByVal tsukisu As Integer) As Object
        ' Only the first row matching the ID is read.
        Dim rows() As DataRow = dataKamokuZandaka.C_ZaiKamokuZandaka.Select(String.Format("KamokuNaibuId={0}", kamokuNaibuId))
        If 0 < rows.Length Then
            ' The column name is built from tsukisu, so 5 reads Zandaka5; a tsukisu with no such
            ' column makes Item throw, and a null cell comes back as DBNull.Value just like a
            ' missing row.
            Return rows(0).Item(String.Format("Zandaka{0}", tsukisu))
        End If
        Return DBNull.Value
    End Function

    ''' <summary>
    ''' 残高を返します。
    ''' </summary>
    ''' <param name="dataHojoZandaka">補助科目残高データ</param>
    ''' <param name="kamokuNaibuId">科目内部ID</param>
    ''' <param name="hojoNaibuId">補助科目内部ID</param>
    ''' <param name="tsukisu">月数</param>
    ''' <returns>残高、適切なデータがない場合、DBNull.Valueを返します。</returns>
    Private Function GetZandaka(ByVal dataHojoZandaka As CZaiKamokuZandakaData, ByVal kamokuNaibuId As Integer, ByVal hojoNaibuId As Integer, ByVal tsukisu As Integer) As Object
        ' This overload takes the same table type as the first and is told apart by its extra
        ' hojoNaibuId argument; both IDs must match.
        Dim rows() As DataRow = dataHojoZandaka.C_ZaiKamokuZandaka.Select(String.Format("KamokuNaibuID={0} AND HojoNaibuID={1}", kamokuNaibuId, hojoNaibuId))
        If 0 < rows.Length Then
            ' The column is chosen by tsukisu, as in the account-level overload.
            Return rows(0).Item(String.Format("Zandaka{0}", tsukisu))
        End If
        Return DBNull.Value
    End Function

    ''' <summary>
    ''' 残高を返します。
    ''' </summary>
    ''' <param name="dataGokeiKamokuZandaka">合計科目残高データ</param>
    ''' <param name="gokeiNaibuId">合計科目内部ID</param>
    ''' <param name="tsukisu">月数</param>
    ''' <returns>残高、適切なデータがない場合、DBNull.Valueを返します。</returns>
    Private Function GetZandaka(ByVal dataGokeiKamokuZandaka As CZaiGokeiKamokuZandakaData, ByVal gokeiNaibuId As Integer, ByVal tsukisu As Integer) As Object
        ' This overload is picked by the CZaiGokeiKamokuZandakaData type of its first argument and
        ' filters on GokeiNaibuID.
        Dim rows() As DataRow = dataGokeiKamokuZandaka.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID={0}", gokeiNaibuId))
        If 0 < rows.Length Then
            Return rows(0).Item(String.Format("Zandaka{0}", tsukisu))
        End If
        Return DBNull.Value
    End Function

    ''' <summary>
    ''' 科目の貸借対照表・損益計算書区分を返します。
    ''' </summary>
    Private Function GetBSPLKbn(ByVal dataKanjoKamoku As ZaiKanjoKamokuData, ByVal kamokuNaibuId As Integer) As String

        ' The first row matching the internal ID decides the result.
        Dim dr() As DataRow = dataKanjoKamoku.M_ZaiKanjoKamoku.Select(String.Format("KamokuNaibuID={0}", kamokuNaibuId))

        If dr.Length > 0 Then
            Return CType(dr(0), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow).BSPLKbn
        Else
            ' An unknown account yields String.Empty rather than Nothing.
            Return String.Empty
        End If

    End Function

    ''' <summary>
    ''' 科目内部IDを取得します。
    ''' </summary>
    Private Function GetKamokuNaibuID(ByVal uContext As UserContextData, ByVal yososhikibetsuId As String) As Integer

        Dim dl As New ZaiFwKanjoKamokuLogic
        ' The lookup goes through ZaiFwKanjoKamokuLogic by element identifier; only the first
        ' returned row is used.
        Dim dt As ZaiKanjoKamokuData = dl.GetKamokuDataByYosoShikibetsuID(uContext, yososhikibetsuId)

        Dim result As Integer

        If dt IsNot Nothing AndAlso 0 < dt.M_ZaiKanjoKamoku.Count Then
            result = dt.M_ZaiKanjoKamoku(0).KamokuNaibuID
        Else
            ' -1 signals that no account was found, whether the call returned Nothing or an empty
            ' table.
            result = -1
        End If
        dl = Nothing
        If dt IsNot Nothing Then
            ' The ID has already been copied into result, so disposing the dataset does not affect
            ' the return value.
            dt.Dispose()
            dt = Nothing
        End If

        Return result
    End Function

    ''' <summary>
    ''' 合計科目内部IDを取得します。
    ''' </summary>
    Private Function GetGokeiNaibuID(ByVal uContext As UserContextData, ByVal yososhikibetsuId As String) As Integer
        ' This mirrors GetKamokuNaibuID, but looks up total accounts through
        ' ZaiFwGokeiKamokuLogic.
        Dim dl As New ZaiFwGokeiKamokuLogic
        Dim dt As ZaiGokeiKamokuData = dl.GetGokeiKamokuDataByYosoShikibetsuID(uContext, yososhikibetsuId)

        Dim result As Integer

        If dt IsNot Nothing AndAlso 0 < dt.M_ZaiGokeiKamoku.Count Then
            result = dt.M_ZaiGokeiKamoku(0).GokeiNaibuID
        Else
            ' -1 signals that no total account was found.
            result = -1
        End If
        dl = Nothing
        If dt IsNot Nothing Then
            ' The dataset is disposed only after its ID has been read into result.
            dt.Dispose()
            dt = Nothing
        End If

        Return result
    End Function

#End Region

End Class
