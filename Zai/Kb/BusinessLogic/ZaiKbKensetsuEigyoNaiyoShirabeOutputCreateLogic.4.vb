' Builds summary balance rows from account-level, total-account and sales balance data.
' GetSummaryKamokuZandaka folds the balances of a list of accounts into one signed row.
' GetGokeiKamokuZandaka copies one total account's balances into a new row. CreateUriagedakaTable
' adds two sales sources together for each of three periods. Each routine creates one new row in a
' target table, fills its opening balance and the columns numbered 1 to 13 (occurrence amounts and
' ending balances, with and without KessanNashi), and then appends it. The sales routine writes
' into class-level datasets and reloads the matching class-level row arrays after each append, so
' those arrays match the tables only once the call has finished.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Kb.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic

Partial Public Class ZaiKbKensetsuEigyoNaiyoShirabeOutputCreateLogic
    Inherits BusinessLogicBase

#Region "クラス変数宣言"


#End Region

#Region " 作成処理メソッド "
    ''' <summary>
    ''' 科目残高データのまとめデータを取得する
    ''' </summary>
    ''' <param name="kamokuZandakaData">科目残高データ(まとめる為の元データ)</param>
    ''' <param name="kanjoKamokuData">勘定科目データ(まとめる科目)</param>
    ''' <param name="outPutStyleData">出力形式データ(仕訳集計表は勘定科目別)</param>
    ''' <param name="addKamokuZandakaData">データ追加用科目残高データ(元データの値を反映させるデータ)</param>
    Private Sub GetSummaryKamokuZandaka(ByVal kamokuZandakaData As CZaiKamokuZandakaData, _
                                        ByVal kanjoKamokuData As ZaiKanjoKamokuData, _
                                        ByVal outPutStyleData As ZaiOutputStyleData, _
                                        ByVal addKamokuZandakaData As CZaiKamokuZandakaData)

        ' The target row is created up front and appended at the end in every case, so an empty
        ' row is still added when kanjoKamokuData is Nothing or no balance row matches.
        Dim drAdd As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow = addKamokuZandakaData.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow

        '勘定科目データがある場合
        If Not kanjoKamokuData Is Nothing Then
            '勘定科目データカウント分
            For i As Integer = 0 To kanjoKamokuData.M_ZaiKanjoKamoku.Count - 1
                ' The filter keeps only rows whose HojoNaibuID is NULL, so only account-level rows
                ' are summed and sub-account rows never are. The account ID is formatted into the
                ' filter expression as it stands.
                Dim drKamoku As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow() = _
                    CType(kamokuZandakaData.C_ZaiKamokuZandaka.Select(String.Format("KamokuNaibuID = {0} AND HojoNaibuID IS NULL", kanjoKamokuData.M_ZaiKanjoKamoku(i).KamokuNaibuID)), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
                ' posi is assigned again for every balance row below, so its value never carries
                ' over from one row to the next.
                Dim posi As Decimal
                ' Every matching row adds its opening balance and, for each column 1 to 13, its
                ' HasseiGaku, Zandaka and their KessanNashi counterparts. Each value is read
                ' through NullReplace.NDec and multiplied by posi. Column names are built from the
                ' number, so col 3 touches HasseiGaku3, Zandaka3, HasseiGaku3KessanNashi and
                ' Zandaka3KessanNashi.
                For j As Integer = 0 To drKamoku.Length - 1

                    '場合分け（減少する科目の場合は額を負にする）
                    If drKamoku(j).TotalSeifuKbn.Equals("P") Then
                        ' Only an exact, case-sensitive "P" adds. For example, a P row with
                        ' opening 100 and another row with opening 30 leave an opening balance of
                        ' 100 - 30 = 70.
                        posi = Decimal.One
                    Else
                        ' Any other TotalSeifuKbn value subtracts the whole row, including its
                        ' opening balance and all numbered columns.
                        posi = Decimal.MinusOne
                    End If

                    '以後の計算増減オン科目に応じて値をプラスするかマイナスするかを変更
                    drAdd.KishuZandaka += (drKamoku(j).KishuZandaka * posi)

                    '年間発生額、年間末残も集計
                    For col = 1 To 13
                        '発生額
                        drAdd.Item("HasseiGaku" & col.ToString) = NullReplace.NDec(drAdd.Item("HasseiGaku" & col.ToString)) + NullReplace.NDec(drKamoku(j).Item("HasseiGaku" & col.ToString)) * posi
                        '末残
                        drAdd.Item("Zandaka" & col.ToString) = NullReplace.NDec(drAdd.Item("Zandaka" & col.ToString)) + NullReplace.NDec(drKamoku(j).Item("Zandaka" & col.ToString)) * posi

                        '決算修正含まない
                        '発生額
                        drAdd.Item("HasseiGaku" & col.ToString & "KessanNashi") = NullReplace.NDec(drAdd.Item("HasseiGaku" & col.ToString & "KessanNashi")) + NullReplace.NDec(drKamoku(j).Item("HasseiGaku" & col.ToString & "KessanNashi")) * posi
                        '末残
                        drAdd.Item("Zandaka" & col.ToString & "KessanNashi") = NullReplace.NDec(drAdd.Item("Zandaka" & col.ToString & "KessanNashi")) + NullReplace.NDec(drKamoku(j).Item("Zandaka" & col.ToString & "KessanNashi")) * posi
                    Next
                Next
            Next
        End If
        ' The row is appended once, after all accounts have been processed, so the table gains
        ' exactly one row per call however many accounts or balance rows were summed.
        addKamokuZandakaData.C_ZaiKamokuZandaka.AddC_ZaiKamokuZandakaRow(drAdd)
    End Sub

    ''' <summary>
    ''' 合計科目残高データのまとめデータを取得する
    ''' </summary>
    ''' <param name="gokeiKamokuZandkaData">合計科目残高データ(まとめる為の元データ)</param>
    ''' <param name="gokeiKamokuData">合計科目データ(まとめる科目)</param>
    ''' <param name="addGokeiKamokuZandakaData">データ追加用合計科目残高データ(元データの値を反映させるデータ)</param>
    Private Sub GetGokeiKamokuZandaka(ByVal gokeiKamokuZandkaData As CZaiGokeiKamokuZandakaData, _
                                      ByVal gokeiKamokuData As ZaiGokeiKamokuData, _
                                      ByVal addGokeiKamokuZandakaData As CZaiGokeiKamokuZandakaData)

        Dim drAdd As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow = addGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.NewC_ZaiGokeiKamokuZandakaRow
        ' The ID is set to 0 rather than the source total account's GokeiNaibuID, so every row
        ' built here carries the same ID whichever account it was copied from.
        drAdd.GokeiNaibuID = 0
        '合計科目データがある場合
        If Not gokeiKamokuData Is Nothing Then
            ' Only the first total account in gokeiKamokuData is used. If that list is empty,
            ' the index (0) throws; if no balance row has a matching GokeiNaibuID, the row is
            ' added with only GokeiNaibuID set.
            Dim dr As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow() = _
                    CType(gokeiKamokuZandkaData.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", gokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID)), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
            ' When several rows share the ID, only the first row returned by Select is used.
            ' Values are copied as they are, with no NullReplace and no sign change, unlike the
            ' summing routine above.
            If 0 < dr.Length Then
                drAdd.KishuZandaka = dr(0).KishuZandaka
                For col = 1 To 13
                    drAdd.Item("HasseiGaku" & col.ToString & "KessanNashi") = dr(0).Item("HasseiGaku" & col.ToString & "KessanNashi")
                    drAdd.Item("Zandaka" & col.ToString & "KessanNashi") = dr(0).Item("Zandaka" & col.ToString & "KessanNashi")
                    drAdd.Item("HasseiGaku" & col.ToString) = dr(0).Item("HasseiGaku" & col.ToString)
                    drAdd.Item("Zandaka" & col.ToString) = dr(0).Item("Zandaka" & col.ToString)
                Next
            End If
        End If
        ' The row is appended even when nothing was copied, so each call adds exactly one row,
        ' holding either the copied values or only the ID.
        addGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.AddC_ZaiGokeiKamokuZandakaRow(drAdd)
    End Sub

    ''' <summary>
    ''' 売上高データテーブル作成
    ''' </summary>
    ''' <param name="tokiRangeKenKanseiUriagedakaDataRow">建設関連工事売上高　期首時期データロウ</param>
    ''' <param name="tokiRangeKenKengyoUriagedakaDataRow">建設関連業務売上高　期首時期データロウ</param>
    ''' <param name="zenkiRangeKenKanseiUriagedakaDataRow">建設関連工事売上高　期首前期データロウ</param>
    ''' <param name="zenkiRangeKenKengyoUriagedakaDataRow">建設関連業務売上高　期首前期データロウ</param>
    ''' <param name="zenzenkiRangeKenKanseiUriagedakaDataRow">建設関連工事売上高　期首前前期データロウ</param>
    ''' <param name="zenzenkiRangeKenKengyoUriagedakaDataRow">建設関連業務売上高　期首前前期データロウ</param>
    Private Sub CreateUriagedakaTable( _
                                      ByVal tokiRangeKenKanseiUriagedakaDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, _
                                      ByVal tokiRangeKenKengyoUriagedakaDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, _
                                      ByVal zenkiRangeKenKanseiUriagedakaDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, _
                                      ByVal zenkiRangeKenKengyoUriagedakaDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, _
                                      ByVal zenzenkiRangeKenKanseiUriagedakaDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, _
                                      ByVal zenzenkiRangeKenKengyoUriagedakaDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow _
                                      )
        ' Target rows come from the class-level tokiUriagedakaData, zenkiUriagedakaData and
        ' zenzenkiUriagedakaData tables. NewRow only builds a row with its table's schema; the row
        ' joins the table at the matching Add call below.
        Dim drAdd As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow = tokiUriagedakaData.C_ZaiGokeiKamokuZandaka.NewC_ZaiGokeiKamokuZandakaRow
        Dim drAdd2 As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow = zenkiUriagedakaData.C_ZaiGokeiKamokuZandaka.NewC_ZaiGokeiKamokuZandakaRow
        Dim drAdd3 As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow = zenzenkiUriagedakaData.C_ZaiGokeiKamokuZandaka.NewC_ZaiGokeiKamokuZandakaRow
        ' Every output row gets GokeiNaibuID 0, matching the rows built by GetGokeiKamokuZandaka.
        drAdd.GokeiNaibuID = 0
        ' Only element 0 of each input array is read, so every array must hold at least one row or
        ' the indexing throws. For example, a Kansei opening of 500 and a Kengyo opening of 200
        ' give 700.
        drAdd.KishuZandaka = NullReplace.NDec(tokiRangeKenKanseiUriagedakaDataRow(0).KishuZandaka) + NullReplace.NDec(tokiRangeKenKengyoUriagedakaDataRow(0).KishuZandaka)
        ' The same four column families as in the other routines are filled, each the sum of the
        ' two sources after NullReplace.NDec, with no sign applied.
        For col = 1 To 13
            drAdd.Item("HasseiGaku" & col.ToString & "KessanNashi") = _
            NullReplace.NDec(tokiRangeKenKanseiUriagedakaDataRow(0).Item("HasseiGaku" & col.ToString & "KessanNashi")) + NullReplace.NDec(tokiRangeKenKengyoUriagedakaDataRow(0).Item("HasseiGaku" & col.ToString & "KessanNashi"))
            drAdd.Item("Zandaka" & col.ToString & "KessanNashi") = _
            NullReplace.NDec(tokiRangeKenKanseiUriagedakaDataRow(0).Item("Zandaka" & col.ToString & "KessanNashi")) + NullReplace.NDec(tokiRangeKenKengyoUriagedakaDataRow(0).Item("Zandaka" & col.ToString & "KessanNashi"))
            drAdd.Item("HasseiGaku" & col.ToString) = _
            NullReplace.NDec(tokiRangeKenKanseiUriagedakaDataRow(0).Item("HasseiGaku" & col.ToString)) + NullReplace.NDec(tokiRangeKenKengyoUriagedakaDataRow(0).Item("HasseiGaku" & col.ToString))
            drAdd.Item("Zandaka" & col.ToString) = _
            NullReplace.NDec(tokiRangeKenKanseiUriagedakaDataRow(0).Item("Zandaka" & col.ToString)) + NullReplace.NDec(tokiRangeKenKengyoUriagedakaDataRow(0).Item("Zandaka" & col.ToString))

        Next
        tokiUriagedakaData.C_ZaiGokeiKamokuZandaka.AddC_ZaiGokeiKamokuZandakaRow(drAdd)
        ' Select with no filter returns every row now in the table, so if the table already held
        ' rows, tokiUriagedakaDataRow contains them as well as the new one.
        tokiUriagedakaDataRow = CType(tokiUriagedakaData.C_ZaiGokeiKamokuZandaka.Select, CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())

        ' The previous-period row repeats the same steps, summing the two zenki inputs from
        ' element 0 of each array.
        drAdd2.GokeiNaibuID = 0
        drAdd2.KishuZandaka = NullReplace.NDec(zenkiRangeKenKanseiUriagedakaDataRow(0).KishuZandaka) + NullReplace.NDec(zenkiRangeKenKengyoUriagedakaDataRow(0).KishuZandaka)
        For col = 1 To 13
            drAdd2.Item("HasseiGaku" & col.ToString & "KessanNashi") = _
            NullReplace.NDec(zenkiRangeKenKanseiUriagedakaDataRow(0).Item("HasseiGaku" & col.ToString & "KessanNashi")) + NullReplace.NDec(zenkiRangeKenKengyoUriagedakaDataRow(0).Item("HasseiGaku" & col.ToString & "KessanNashi"))
            drAdd2.Item("Zandaka" & col.ToString & "KessanNashi") = _
            NullReplace.NDec(zenkiRangeKenKanseiUriagedakaDataRow(0).Item("Zandaka" & col.ToString & "KessanNashi")) + NullReplace.NDec(zenkiRangeKenKengyoUriagedakaDataRow(0).Item("Zandaka" & col.ToString & "KessanNashi"))
            drAdd2.Item("HasseiGaku" & col.ToString) = _
            NullReplace.NDec(zenkiRangeKenKanseiUriagedakaDataRow(0).Item("HasseiGaku" & col.ToString)) + NullReplace.NDec(zenkiRangeKenKengyoUriagedakaDataRow(0).Item("HasseiGaku" & col.ToString))
            drAdd2.Item("Zandaka" & col.ToString) = _
            NullReplace.NDec(zenkiRangeKenKanseiUriagedakaDataRow(0).Item("Zandaka" & col.ToString)) + NullReplace.NDec(zenkiRangeKenKengyoUriagedakaDataRow(0).Item("Zandaka" & col.ToString))

        Next
        zenkiUriagedakaData.C_ZaiGokeiKamokuZandaka.AddC_ZaiGokeiKamokuZandakaRow(drAdd2)
        ' The zenki row array is refreshed from the whole table in the same way, after the new row
        ' has been added.
        zenkiUriagedakaDataRow = CType(zenkiUriagedakaData.C_ZaiGokeiKamokuZandaka.Select, CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())

        ' The period before that follows the same pattern with the zenzenki inputs, which must
        ' also be non-empty.
        drAdd3.GokeiNaibuID = 0
        drAdd3.KishuZandaka = NullReplace.NDec(zenzenkiRangeKenKanseiUriagedakaDataRow(0).KishuZandaka) + NullReplace.NDec(zenzenkiRangeKenKengyoUriagedakaDataRow(0).KishuZandaka)
        For col = 1 To 13
            drAdd3.Item("HasseiGaku" & col.ToString & "KessanNashi") = _
            NullReplace.NDec(zenzenkiRangeKenKanseiUriagedakaDataRow(0).Item("HasseiGaku" & col.ToString & "KessanNashi")) + NullReplace.NDec(zenzenkiRangeKenKengyoUriagedakaDataRow(0).Item("HasseiGaku" & col.ToString & "KessanNashi"))
            drAdd3.Item("Zandaka" & col.ToString & "KessanNashi") = _
            NullReplace.NDec(zenzenkiRangeKenKanseiUriagedakaDataRow(0).Item("Zandaka" & col.ToString & "KessanNashi")) + NullReplace.NDec(zenzenkiRangeKenKengyoUriagedakaDataRow(0).Item("Zandaka" & col.ToString & "KessanNashi"))
            drAdd3.Item("HasseiGaku" & col.ToString) = _
            NullReplace.NDec(zenzenkiRangeKenKanseiUriagedakaDataRow(0).Item("HasseiGaku" & col.ToString)) + NullReplace.NDec(zenzenkiRangeKenKengyoUriagedakaDataRow(0).Item("HasseiGaku" & col.ToString))
            drAdd3.Item("Zandaka" & col.ToString) = _
            NullReplace.NDec(zenzenkiRangeKenKanseiUriagedakaDataRow(0).Item("Zandaka" & col.ToString)) + NullReplace.NDec(zenzenkiRangeKenKengyoUriagedakaDataRow(0).Item("Zandaka" & col.ToString))

        Next
        zenzenkiUriagedakaData.C_ZaiGokeiKamokuZandaka.AddC_ZaiGokeiKamokuZandakaRow(drAdd3)
        ' The last refresh leaves all three class-level row arrays in line with their tables when
        ' the method returns.
        zenzenkiUriagedakaDataRow = CType(zenzenkiUriagedakaData.C_ZaiGokeiKamokuZandaka.Select, CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())

    End Sub
#End Region

End Class
