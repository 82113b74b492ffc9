' Builds intermediate financial-statement data from the balance rows of a typed zandaka dataset.
' ProcMeisaiDelete deletes or restyles balance-sheet rows, driven by the first basic-info row and
' the first output-style row. ProcGassan merges source rows that share HyoKbn and Renban into a
' new dataset. It then fills the L, C and R amount columns, applies sign reversal, chooses the
' name fields and can truncate to thousands. ProcKanjoshiki and ProcHokokushiki each cut one
' zandaka table into per-statement datasets and store them on the result object they receive. The
' YosoKanri member supplies YosoKbn codes to the delete logic, and several row helpers of this
' class do the column-level work.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ks.Data

Partial Public Class ZaiKsCreateChukanKessanBusinessLogic
    Inherits BusinessLogicBase

#Region "フィールド定義"

#End Region

#Region "明細情報削除関連"
    ''' <summary>
    ''' 明細情報削除関連
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="hikakuKessanshoKbn"></param>
    ''' <param name="zaiKessanshoZandakaData"></param>
    ''' <param name="zaiOutputStyle"></param>
    ''' <param name="zaiBasicInfo"></param>
    ''' <param name="zaiYosoData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function ProcMeisaiDelete(ByVal userContext As Framework.Data.UserContextData, ByVal hikakuKessanshoKbn As Boolean,
                                        ByVal zaiKessanshoZandakaData As CZaiKessanshoZandakaData,
                                        ByVal zaiOutputStyle As ZaiOutputStyleData,
                                        ByVal zaiBasicInfo As ZaiBasicInfoData,
                                        ByVal zaiYosoData As ZaiYosoShikibetsuData) As CZaiKessanshoZandakaData
        ' Only row 0 of the basic-info table and row 0 of the output-style table are read, so each
        ' table must hold at least one row or the indexer throws.
        With zaiBasicInfo.M_ZaiBasicInfo(0)
            Dim outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow = zaiOutputStyle.M_ZaiOutputStyle(0)
            ' 要否処理
            If Not .KabunushiShihontoKeisanshoMakeKbn = "1" OrElse .KabunushiShihontoKeisanshoMakeKbn = "1" AndAlso Not .RiekikinUchiTokiJunriekiOutputKbn Then
                ' This block runs when KabunushiShihontoKeisanshoMakeKbn is anything but "1", or
                ' is "1" while RiekikinUchiTokiJunriekiOutputKbn is False. The rows survive only
                ' when the flag is "1" and the output switch is on.
                Dim Yoso As String = Me.YosoKanri.GetYosoKbn(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.UchiTokiJunSoneki.ToString(), "1")
                ' Select returns a snapshot array, so calling Delete inside the loop is allowed.
                ' The rows are only marked Deleted until AcceptChanges runs at the end of the
                ' method.
                For Each dr As DataRow In CType(zaiKessanshoZandakaData.C_ZaiKessanshoZandaka, DataTable).Select(String.Format("BSPLKbn = 'B' AND YosoKbn='{0}'", Yoso))
                    dr.Delete()
                Next
            End If
            ' 要否処理
            If .KabunushiShihontoKeisanshoMakeKbn = "1" AndAlso Not .RiekikinKabunushiShihonOutputKbn Then
                ' Inside this nested With, unqualified members such as KessanYoshiShuruiKbn refer
                ' to the output-style row and no longer to the basic-info row.
                With outputStyleRow
                    Dim YosoShikibetsuId As String
                    ' The Hokoku code list is used only for non-comparison output on paper kinds
                    ' "2" or "3". Comparison output, and every other paper kind, uses the Kanjo
                    ' list.
                    If hikakuKessanshoKbn = False AndAlso (.KessanYoshiShuruiKbn = "2" OrElse .KessanYoshiShuruiKbn = "3") Then
                        YosoShikibetsuId = ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.RangeKessanJunShisanHokokuDel.ToString()
                    Else
                        YosoShikibetsuId = ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.RangeKessanJunShisanKanjoDel.ToString()
                    End If
                    Dim YosoArrayUriage() As String = Me.YosoKanri.GetYosoKbnArray(YosoShikibetsuId, "1")
                    ' String.Join builds a quoted IN list. For example, codes {"A1","B2"} give
                    ' "YosoKbn in ('A1','B2')". An empty array gives "in ('')", which matches only
                    ' empty codes.
                    For Each dr As DataRow In CType(zaiKessanshoZandakaData.C_ZaiKessanshoZandaka, DataTable).Select(String.Format("BSPLKbn = 'B' AND YosoKbn in ('{0}')", String.Join("','", YosoArrayUriage)))
                        dr.Delete()
                    Next

                    Dim cdrData As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow
                    ' These Setting rows are kept, not deleted, and only their layout fields are
                    ' changed below. The lookup passes "0" where the delete lookups pass "1".
                    Dim YosoArrayNum() As String = Me.YosoKanri.GetYosoKbnArray(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.RangeKessanJunShisanSetting.ToString(), "0")
                    ' The branch test repeats the condition used when the deletion list was
                    ' chosen, so Hokoku deletions always pair with the KingakuHaichiKbn = "R"
                    ' restyle.
                    If hikakuKessanshoKbn = False AndAlso (.KessanYoshiShuruiKbn = "2" OrElse .KessanYoshiShuruiKbn = "3") Then
                        For Each dr As DataRow In CType(zaiKessanshoZandakaData.C_ZaiKessanshoZandaka, DataTable).Select(String.Format("BSPLKbn = 'B' AND YosoKbn in ('{0}')", String.Join("','", YosoArrayNum)))
                            cdrData = CType(dr, CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow)
                            cdrData.KingakuHaichiKbn = "R"
                        Next
                    Else
                        For Each dr As DataRow In CType(zaiKessanshoZandakaData.C_ZaiKessanshoZandaka, DataTable).Select(String.Format("BSPLKbn = 'B' AND YosoKbn in ('{0}')", String.Join("','", YosoArrayNum)))
                            cdrData = CType(dr, CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow)
                            ' In every other case, including all comparison output, the same rows
                            ' keep their column and get TitleNumberingKbn 2 instead.
                            cdrData.TitleNumberingKbn = 2
                        Next
                    End If

                    ' This step applies only to non-comparison output on paper kinds "0" or "1".
                    ' Within this code list, rows with TokushuLineKbn 3 are removed and every
                    ' other matching row is renumbered with kind 2.
                    If hikakuKessanshoKbn = False AndAlso (.KessanYoshiShuruiKbn = "0" OrElse .KessanYoshiShuruiKbn = "1") Then
                        'リース売上割賦売上仮勘定手形割引
                        Dim YosoArrayRiesu() As String = Me.YosoKanri.GetYosoKbnArray(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.RangeKessanJunShisanKanjoSP.ToString(), "1")
                        For Each dr As DataRow In CType(zaiKessanshoZandakaData.C_ZaiKessanshoZandaka, DataTable).Select(String.Format("BSPLKbn = 'B' AND YosoKbn in ('{0}')", String.Join("','", YosoArrayRiesu)))
                            cdrData = CType(dr, CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow)
                            If cdrData.TokushuLineKbn = 3 Then
                                cdrData.Delete()
                            Else
                                cdrData.TitleNumberingKbn = 2
                            End If
                        Next
                    End If
                    ' For comparison output, NameOutPutPos is cleared on the rows of the Hikaku
                    ' list. This runs after the deletions above, so rows that were already deleted
                    ' are not touched.
                    If hikakuKessanshoKbn = True Then
                        'その他の比較簿
                        Dim YosoArrayHikaku() As String = Me.YosoKanri.GetYosoKbnArray(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.RangeKessanJunShisanHikaku.ToString(), "0")
                        For Each dr As DataRow In CType(zaiKessanshoZandakaData.C_ZaiKessanshoZandaka, DataTable).Select(String.Format("BSPLKbn = 'B' AND YosoKbn in ('{0}')", String.Join("','", YosoArrayHikaku)))
                            cdrData = CType(dr, CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow)
                            cdrData.NameOutPutPos = Nothing
                        Next
                    End If
                End With
            End If
            ' This runs whether or not either block ran. Deleted rows are physically removed and
            ' changed rows become Unchanged, so later Select calls no longer see them and RowState
            ' no longer shows these edits.
            Call zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.AcceptChanges()
        End With

        ' The same dataset instance that was passed in is returned, modified in place.
        Return zaiKessanshoZandakaData
    End Function

#End Region

#Region "合算処理関連"
    ' 以下合算処理
    Public Function ProcGassan(ByVal userContext As Framework.Data.UserContextData,
                               ByVal zaiKessanshoShijiData As ZaiKsKessanshoShijiData,
                               ByVal zaiOutputStyle As ZaiOutputStyleData,
                               ByVal zaiKessanshoZandakaData As CZaiKessanshoZandakaData) As CZaiKessanshoZandakaData
        ' The merged rows are collected in a new dataset. The input table is only selected from
        ' and copied from in the loop below.
        Dim retZandakaData As New CZaiKessanshoZandakaData
        Dim dt As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaDataTable = retZandakaData.C_ZaiKessanshoZandaka
        Dim kamokuData As ZaiKanjoKamokuData
        ' 科目M存在レコード
        With New ZaiFwKanjoKamokuLogic
            ' This holds the account-master rows found for RangeKoteishisanKashidaore. It is
            ' checked for Nothing before the second pass uses it.
            kamokuData = .GetKamokuDataByYosoShikibetsuID(userContext, ZaiKsCreateChukanKessanBusinessLogic.RangeKoteishisanKashidaore)
        End With
        Dim M_ZaiOutputStyle As ZaiOutputStyleData.M_ZaiOutputStyleRow = zaiOutputStyle.M_ZaiOutputStyle(0)

        Dim zandakaRow As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow
        ' 一般科目、特殊科目ともに残高が0で出力なし
        ' ソートされたレコードを取得する
        For Each zandakaRow In CType(zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("", "HyoKbn, Renban, CodeChar"), CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow())

            ' Rows are visited sorted by HyoKbn, Renban, CodeChar, so the first row of each
            ' HyoKbn/Renban group creates the result line and later rows merge into it. A zero
            ' balance is skipped only when the row is not an item and ZeroOutputKbn is "0".
            If zandakaRow.Zandaka = 0 AndAlso (Not zandakaRow.IsItem AndAlso zandakaRow.ZeroOutputKbn.Equals("0")) Then
                Continue For
            End If

            ' Rows with TokushuLineKbn 1 never become result lines of their own. They are handled
            ' in the Else branch below.
            If zandakaRow.TokushuLineKbn <> 1 Then
                Dim where As New StringBuilder("HyoKbn = ")
                where.Append(zandakaRow.HyoKbn)
                where.Append(" AND Renban = ")
                where.Append(zandakaRow.Renban)
                ' This looks for a result line already built for the same HyoKbn and Renban.
                Dim DataRowArray As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow() = CType(retZandakaData.C_ZaiKessanshoZandaka.Select(where.ToString()), CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow())
                ' A new line is added when none exists yet, and always for paper kinds "1" or "3"
                ' or for Excel output. For example, two source rows with HyoKbn 1 and Renban 10
                ' merge into one line on kind "0", but stay as two lines on kind "1".
                If DataRowArray.Length = 0 OrElse M_ZaiOutputStyle.KessanYoshiShuruiKbn = "1" OrElse M_ZaiOutputStyle.KessanYoshiShuruiKbn = "3" OrElse zaiKessanshoShijiData.ExcelOutputKbn Then
                    ' 決算書残高データにレコードがない場合等、レコードを追加する
                    Dim newRow As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = dt.NewC_ZaiKessanshoZandakaRow
                    ' ItemArray copies every column value of the source row, including Zandaka and
                    ' the L, C and R columns, before the amount helper runs.
                    newRow.ItemArray = zandakaRow.ItemArray

                    ' 「金額表示あり」かつ「特殊行区分=2,3」以外の場合、残高を設定
                    ' 「ゼロ金額の出力」が「非表示」かつ残高0は設定なし
                    If zandakaRow.KingakuOutputKbn AndAlso zandakaRow.TokushuLineKbn <> 2 AndAlso zandakaRow.TokushuLineKbn <> 3 Then
                        ' SetZandakLCR is called with False for a fresh line. It is skipped for a
                        ' zero balance when ZeroOutputKbn is "1".
                        If Not (zandakaRow.ZeroOutputKbn.Equals("1") AndAlso zandakaRow.Zandaka = 0) Then
                            SetZandakLCR(zandakaRow, newRow, False)
                        End If
                    End If

                    ' 割賦売上のみ
                    If zandakaRow.KasenKbn = "2" Then
                        ' The flag goes only into the column named by KingakuHaichiKbn. Any value
                        ' other than "L", "C" or "R" leaves all three unset.
                        Select Case zandakaRow.KingakuHaichiKbn
                            Case "L" : newRow.KasenKbnL = "2"
                            Case "C" : newRow.KasenKbnC = "2"
                            Case "R" : newRow.KasenKbnR = "2"
                        End Select
                    End If

                    ' The line is added before GetKensakuRow runs, so the search sees it as part
                    ' of retZandakaData.
                    dt.AddC_ZaiKessanshoZandakaRow(newRow)

                    If zandakaRow.KasenKbn = "1" OrElse zandakaRow.KasenKbn = "2" Then
                        ' 仮設売上、支払の場合、検索行に仮設金額区分を設定
                        Dim groupParentLineData As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow() = GetKensakuRow(retZandakaData, zandakaRow.HyoKbn, zandakaRow.Renban)
                        ' Only the first search row is updated. A kind-3 parent gets "1" in the
                        ' matching column only, while any other parent goes through
                        ' SetKasenKbnLCR.
                        If groupParentLineData.Length > 0 AndAlso groupParentLineData(0).TokushuLineKbn = 3 Then
                            Select Case zandakaRow.KingakuHaichiKbn
                                Case "L" : groupParentLineData(0).KasenKbnL = "1"
                                Case "C" : groupParentLineData(0).KasenKbnC = "1"
                                Case "R" : groupParentLineData(0).KasenKbnR = "1"
                            End Select
                        ElseIf groupParentLineData.Length > 0 Then
                            SetKasenKbnLCR(groupParentLineData(0), "1") ' 仮設金額区分設定
                        End If
                    End If
                Else
                    ' 補助行を含めて対象レコードが1レコードのみの処理
                    If DataRowArray.Length = 1 AndAlso zandakaRow.KingakuOutputKbn Then
                        ' 残高が0で、L,C,Rのいずれかが未設定または加算する残高が0の場合は上書きする
                        If DataRowArray(0).Zandaka = 0 AndAlso
                           (DataRowArray(0).IsZandakaLNull OrElse DataRowArray(0).IsZandakaCNull OrElse
                            DataRowArray(0).IsZandakaRNull OrElse zandakaRow.Zandaka = 0) Then
                            ' A merge happens only when exactly one line matches and
                            ' KingakuOutputKbn is on; otherwise the source row adds nothing. If
                            ' the existing total is 0 and an L, C or R value is missing, or the
                            ' incoming balance is 0, the line is replaced by the source row. For
                            ' example, an existing 0 with a null ZandakaL and an incoming 500
                            ' gives 500.
                            DataRowArray(0).ItemArray = zandakaRow.ItemArray
                            SetZandakLCR(zandakaRow, DataRowArray(0), False)
                        Else
                            ' Otherwise the balances add up, for example 300 + 200 = 500, and
                            ' SetZandakLCR is called with True instead of False.
                            DataRowArray(0).Zandaka += zandakaRow.Zandaka
                            SetZandakLCR(zandakaRow, DataRowArray(0), True)
                        End If
                    End If
                End If
            Else
                ' 特殊行区分=1:特殊科目行の場合、レコードを検索行とする
                ' 検索結果が特殊行区分0：内訳明細科目なら残高を設定する
                Dim chkDataRowArray As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow() = GetKensakuRow(retZandakaData, zandakaRow.HyoKbn, zandakaRow.Renban)
                ' A special row's balance reaches the result only when the search row has
                ' TokushuLineKbn 0. In every other case the row contributes nothing.
                If chkDataRowArray.Length > 0 AndAlso chkDataRowArray(0).TokushuLineKbn = 0 Then
                    SetZandakLCRwithSeifuKbn(zandakaRow, chkDataRowArray(0)) ' 残高設定
                    SetKasenKbnLCR(chkDataRowArray(0), zandakaRow) ' 仮設金額区分設定
                End If
            End If
        Next

        ' The second pass runs over the finished lines only, after all merging is done, so the
        ' sign, clearing, naming and unit steps see the merged totals.
        For Each resultRow As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow In dt
            '正負区分が正負入替の場合、正負反転を行う
            ' 借方の場合、残高を反転(借方の割賦売上対応)
            If resultRow.SeifuKbn.Equals(ZaiKsConst.SeiFuKbn.M.ToString()) Then
                ' When SeifuKbn equals ZaiKsConst.SeiFuKbn.M, Zandaka is negated but only the L, C
                ' or R column named by KingakuHaichiKbn is. For example, with "C", Zandaka 100,
                ' ZandakaC 100 and ZandakaL 40, the result is -100, -100 and 40.
                If Not resultRow.IsZandakaNull Then
                    resultRow.Zandaka *= -1
                End If
                If Not resultRow.IsZandakaLNull AndAlso resultRow.KingakuHaichiKbn = "L" Then
                    resultRow.ZandakaL *= -1
                End If
                If Not resultRow.IsZandakaCNull AndAlso resultRow.KingakuHaichiKbn = "C" Then
                    resultRow.ZandakaC *= -1
                End If
                If Not resultRow.IsZandakaRNull AndAlso resultRow.KingakuHaichiKbn = "R" Then
                    resultRow.ZandakaR *= -1
                End If
            End If

            ' 固定資産システム科目に対してレコードカウントが0より多いか？
            If kamokuData IsNot Nothing AndAlso kamokuData.M_ZaiKanjoKamoku.Select(String.Format(KoteishisanKashidaoreFilter, resultRow.YosoKbn)).Length > 0 Then
                ' 貸方金額に同額がある場合、貸方金額と内訳明細の金額をクリア. 
                If (resultRow.ZandakaL = resultRow.ZandakaC Or resultRow.ZandakaL = resultRow.ZandakaR) And
                    Not resultRow.ZandakaL = 0 Then
                    ' This applies only to rows whose YosoKbn, formatted into
                    ' KoteishisanKashidaoreFilter, hits the account data. For example, with L = C
                    ' = R = 50, L is cleared, then C is cleared because C still equals R, so only
                    ' R keeps 50. These checks use the full amounts, before the thousands step.
                    resultRow.NZandakaL = DBNull.Value
                    resultRow.KasenKbnL = "0"
                End If
                If resultRow.ZandakaC = resultRow.ZandakaR And
                    Not resultRow.ZandakaC = 0 Then
                    resultRow.NZandakaC = DBNull.Value
                    resultRow.KasenKbnC = "0"
                End If
            End If

            ' 出力区分（科目名）に関する処理
            If resultRow.TokushuLineKbn = 0 OrElse resultRow.TokushuLineKbn = 2 Then
                ' Naming applies only to lines of kind 0 or 2. When NameKbn is "1", the designated
                ' name goes to a single line; on kinds "1" or "3" or Excel, the plain name is used
                ' whenever several lines share HyoKbn and Renban.
                If resultRow.NameKbn.Equals("1") Then
                    If M_ZaiOutputStyle.KessanYoshiShuruiKbn = "1" OrElse M_ZaiOutputStyle.KessanYoshiShuruiKbn = "3" OrElse zaiKessanshoShijiData.ExcelOutputKbn Then
                        Dim where As New StringBuilder("HyoKbn = ")
                        where.Append(resultRow.HyoKbn)
                        where.Append(" AND Renban = ")
                        where.Append(resultRow.Renban)
                        Dim DataRowArray As DataRow() = dt.Select(where.ToString())
                        ' The count comes from the finished result table, so it reflects the
                        ' separate lines that those output modes keep.
                        If DataRowArray.Length = 1 Then
                            '　補助行に指定科目名を設定する
                            CopyShiteiNameToNameLR(resultRow)
                        Else
                            '　科目名を名称欄に設定する
                            CopyNameToNameLR(resultRow)
                        End If
                    Else
                        '補助行に指定科目名を設定する
                        CopyShiteiNameToNameLR(resultRow)
                    End If
                Else
                    ' When NameKbn is any value other than "1", the plain account name is always
                    ' used.
                    CopyNameToNameLR(resultRow)
                End If
            End If

            ' 単位処理
            If zaiKessanshoShijiData.KingakuTanni = 1 Then
                If Not resultRow.IsZandakaNull Then
                    ' When KingakuTanni is 1, every non-null amount is divided by 1000 and cut to
                    ' 0 decimal places. For example, 1,234,567 becomes 1234. Sign reversal has
                    ' already run, so negative amounts reach this step already negated.
                    resultRow.Zandaka = Framework.Library.Math.RoundDownAfterPoint(resultRow.Zandaka / 1000, 0)
                End If
                If Not resultRow.IsZandakaLNull Then
                    resultRow.ZandakaL = Framework.Library.Math.RoundDownAfterPoint(resultRow.ZandakaL / 1000, 0)
                End If
                If Not resultRow.IsZandakaCNull Then
                    resultRow.ZandakaC = Framework.Library.Math.RoundDownAfterPoint(resultRow.ZandakaC / 1000, 0)
                End If
                If Not resultRow.IsZandakaRNull Then
                    resultRow.ZandakaR = Framework.Library.Math.RoundDownAfterPoint(resultRow.ZandakaR / 1000, 0)
                End If
            End If
        Next
        ' All added lines become Unchanged before the dataset is returned to the caller.
        Call dt.AcceptChanges()
        Return retZandakaData
    End Function
#End Region

#Region "貸借対照表勘定式の処理"

    ''' <summary>
    ''' 勘定式の処理
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="zaiKessanshoResultData"></param>
    ''' <param name="zaiKessanshoZandakaData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ProcKanjoshiki(ByVal userContext As Framework.Data.UserContextData, ByVal zaiKessanshoResultData As ZaiKsKessanshoResultData, ByVal zaiKessanshoZandakaData As CZaiKessanshoZandakaData) As ZaiKsKessanshoResultData
        ' tanaoroshiDsの作成　登録処理Appendメソッドで作成されているものを使用する。
        Dim tanaoroshiDs As CZaiKessanshoZandakaData = ExecuteTanaoroshiUchiwakeKa(zaiKessanshoZandakaData)

        ' ノードID設定後、通し番号再採番
        Renumbering(zaiKessanshoZandakaData.C_ZaiKessanshoZandaka, 1)
        ' The inventory dataset is built before any renumbering. Renumbering for 1, 2 and 3 must
        ' run before the asset and liability datasets are cut, because those datasets are built
        ' from the renumbered table.
        Renumbering(zaiKessanshoZandakaData.C_ZaiKessanshoZandaka, 2)
        Renumbering(zaiKessanshoZandakaData.C_ZaiKessanshoZandaka, 3)

        Dim shisanDs As CZaiKessanshoZandakaData = CreateShisanDs(zaiKessanshoZandakaData)
        Dim fusaiJunshisanDs As CZaiKessanshoZandakaData = CreateFusaiJunshisanDs(zaiKessanshoZandakaData, "HyoKbn ASC, Renban ASC")
        Dim shisanCount As Integer = shisanDs.C_ZaiKessanshoZandaka.Rows.Count
        Dim fusaiCount As Integer = fusaiJunshisanDs.C_ZaiKessanshoZandaka.Rows.Count
        ' The liability side is padded or the asset side is extended so that, afterwards, the
        ' asset count equals the liability count plus 2. For example, 20 and 15 insert 3 rows into
        ' the liability side at index 13, and 10 and 15 insert 7 rows into the asset side at index
        ' 9. Nothing is inserted if either side is empty or the sides already fit.
        If shisanCount > 0 AndAlso fusaiCount > 0 AndAlso shisanCount > (fusaiCount + 2) Then
            ' 資産の行数と負債純資産の行数を比較し、差分（資産の行数 - 負債純資産 の行数）分だけ
            ' 末尾から3行目に行追加する。貸借対照表の合計行の手前の行にする。
            InsertRowToZandakaData(fusaiJunshisanDs, shisanCount - (fusaiCount + 2), fusaiJunshisanDs.C_ZaiKessanshoZandaka.Count - 2)
        ElseIf shisanCount > 0 AndAlso fusaiCount > 0 AndAlso (fusaiCount + 2) > shisanCount Then
            ' 負債純資産の行数と資産の行数を比較し、差分（負債純資産 - 資産の行数 の行数）分だけ
            ' 末尾から2行目に行追加する。貸借対照表の合計行の手前の行にする。
            InsertRowToZandakaData(shisanDs, fusaiCount + 2 - shisanCount, shisanDs.C_ZaiKessanshoZandaka.Count - 1)
        End If

        ' Renumbering for 4 runs after balancing and before the profit-and-loss and
        ' selling-expense datasets are built from the table.
        Renumbering(zaiKessanshoZandakaData.C_ZaiKessanshoZandaka, 4)

        Dim sonekiDs As CZaiKessanshoZandakaData = CreateSonekiDs(zaiKessanshoZandakaData)
        Dim hankanhiDs As CZaiKessanshoZandakaData = CreateHankanhiDs(zaiKessanshoZandakaData)

        ' Renumbering for 6 runs only now, so the manufacturing-cost dataset is the only one that
        ' sees it.
        Renumbering(zaiKessanshoZandakaData.C_ZaiKessanshoZandaka, 6)
        Dim seizogenkaDs As CZaiKessanshoZandakaData = CreateSeizogenkaDs(zaiKessanshoZandakaData)

        ' The datasets are stored on the passed-in result object, which is then returned.
        ' TaishakuDs is not set here.
        zaiKessanshoResultData.ShisanDs = shisanDs
        zaiKessanshoResultData.FusaiJunshisanDs = fusaiJunshisanDs
        zaiKessanshoResultData.SonekiDs = sonekiDs
        zaiKessanshoResultData.HankanhiDs = hankanhiDs
        zaiKessanshoResultData.TanaoroshiDs = tanaoroshiDs
        zaiKessanshoResultData.SeizogenkaDs = seizogenkaDs

        Return zaiKessanshoResultData
    End Function
#End Region

#Region "貸借対照表報告式の処理"

    ''' <summary>
    ''' 報告式の処理
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="zaiKessanshoResultData"></param>
    ''' <param name="zaiKessanshoZandakaData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ProcHokokushiki(ByVal userContext As Framework.Data.UserContextData, ByVal zaiKessanshoResultData As ZaiKsKessanshoResultData, ByVal zaiKessanshoZandakaData As CZaiKessanshoZandakaData) As ZaiKsKessanshoResultData

        ' The filter text is "HyoKbn = 1 OR HyoKbn = 2 OR HyoKbn = 3", so tables 1 to 3 go
        ' together into one balance-sheet dataset.
        Dim sb As New StringBuilder("HyoKbn = ")
        sb.Append(1)
        sb.Append(" OR HyoKbn = ")
        sb.Append(2)
        sb.Append(" OR HyoKbn = ")
        sb.Append(3)

        ' 科目を抽出し、それぞれのデータセットを生成する
        Dim sortedRows As DataRow() = CType(zaiKessanshoZandakaData.C_ZaiKessanshoZandaka, DataTable).Select(sb.ToString(), "HyoKbn ASC, Renban ASC")
        ' Each selected row is copied by value into a new dataset in HyoKbn and Renban order, so
        ' the source table is not changed.
        Dim datasetFiltered As New CZaiKessanshoZandakaData
        Dim RowFiltered, FilterRow As DataRow
        For Each FilterRow In sortedRows
            RowFiltered = datasetFiltered.C_ZaiKessanshoZandaka.NewC_ZaiKessanshoZandakaRow
            RowFiltered.ItemArray = FilterRow.ItemArray
            datasetFiltered.C_ZaiKessanshoZandaka.AddC_ZaiKessanshoZandakaRow(RowFiltered)
        Next

        ' 表番号:=4に該当する場合、データセットを生成する
        Dim wStrSQL As New StringBuilder("HyoKbn = ")
        wStrSQL.Append(4)
        ' Rows with table 4 form their own dataset, which is stored as SonekiDs.
        Dim sortedRows2 As DataRow() = CType(zaiKessanshoZandakaData.C_ZaiKessanshoZandaka, DataTable).Select(wStrSQL.ToString(), "HyoKbn, Renban")
        Dim datasetFiltered2 As New CZaiKessanshoZandakaData
        Dim RowFiltered2, FilterRow2 As DataRow
        For Each FilterRow2 In sortedRows2
            RowFiltered2 = datasetFiltered2.C_ZaiKessanshoZandaka.NewC_ZaiKessanshoZandakaRow
            RowFiltered2.ItemArray = FilterRow2.ItemArray
            datasetFiltered2.C_ZaiKessanshoZandaka.AddC_ZaiKessanshoZandakaRow(RowFiltered2)
        Next

        ' 表番号:=5に該当する場合、データセットを生成する
        Dim wStrSQL3 As New StringBuilder("HyoKbn = ")
        wStrSQL3.Append(5)
        ' Rows with table 5 form the dataset stored as SeizogenkaDs. Rows of any other table reach
        ' none of the three datasets.
        Dim sortedRows3 As DataRow() = CType(zaiKessanshoZandakaData.C_ZaiKessanshoZandaka, DataTable).Select(wStrSQL3.ToString(), "HyoKbn, Renban")
        Dim datasetFiltered3 As New CZaiKessanshoZandakaData
        Dim RowFiltered3, FilterRow3 As DataRow
        For Each FilterRow3 In sortedRows3
            RowFiltered3 = datasetFiltered3.C_ZaiKessanshoZandaka.NewC_ZaiKessanshoZandakaRow
            RowFiltered3.ItemArray = FilterRow3.ItemArray
            datasetFiltered3.C_ZaiKessanshoZandaka.AddC_ZaiKessanshoZandakaRow(RowFiltered3)
        Next

        ' Only TaishakuDs, SonekiDs and SeizogenkaDs are set here. Other datasets on the result
        ' object keep whatever values they held before.
        zaiKessanshoResultData.TaishakuDs = datasetFiltered
        zaiKessanshoResultData.SonekiDs = datasetFiltered2
        zaiKessanshoResultData.SeizogenkaDs = datasetFiltered3

        Return zaiKessanshoResultData
    End Function
#End Region


#Region "貸借対照表作成関連、その他プライべートメソッド"

    ' 指定した年号文字列をデータベースから抽出する
    Private Function GetGengoName(ByVal gengoKbn As String) As String
        ' Code "0" returns two full-width spaces instead of an era name.
        If "0".Equals(gengoKbn) Then
            Return "　　"
        End If
        Dim dateu As New Framework.Library.DateUtil
        ' The era name comes from the DateUtil era collection. It matches on the text of
        ' EraNumber, so gengoKbn must be the plain number, such as "4".
        For i As Integer = 0 To dateu.JapaneseEraInfoCollectionCount - 1
            Dim era As Framework.Library.DateUtil.JapaneseEraInfo = dateu.JapaneseEraInfoCollectionInfo(i)
            If era.EraNumber.ToString().Equals(gengoKbn) Then
                Return era.Name
            End If
        Next
    End Function

    ' 「yyyy年MM月dd日」形式の株主役員の生年月日のフォーマットを行う。
    Private Function GetYakuinNengappi(ByVal year As Object, ByVal month As Object, ByVal day As Object) As String
        ' DBNull parts become 0. Non-null parts must be boxed Integer values, because DirectCast
        ' throws an InvalidCastException for any other boxed type.
        If TypeOf year Is DBNull Then
            year = 0
        End If
        If TypeOf month Is DBNull Then
            month = 0
        End If
        If TypeOf day Is DBNull Then
            day = 0
        End If
        ' The "##" format prints zero as empty text, padded to width 2. For example, 1985, 4 and 7
        ' give "1985年 4月 7日", and a null month gives two spaces before 月.
        Return String.Format("{0,2:##}年{1,2:##}月{2,2:##}日", DirectCast(year, Integer), DirectCast(month, Integer), DirectCast(day, Integer))
    End Function

#End Region

End Class
