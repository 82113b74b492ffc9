' Builds the balance rows used by this report logic's cross-tabulation, either by summing ordinary
' accounts or by copying summary-account balances. GetSummaryKamokuZandaka folds the balances of
' every account in use into one signed total row and appends it to a caller's dataset.
' SetKamokuZandaka supplies a zero-filled row of the same shape. CallGokeiKamokuZandaka fetches
' three balance sets through ZaiFw2ZandakaLogic and passes each, with a summary-account master, to
' GetGokeiKamokuZandaka, which appends one copied or zero-filled row to a class-level dataset; the
' dataset's rows are then stored in a matching class-level array field. The balance columns
' handled throughout are KishuZandaka plus four columns for each index 1 to 13.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Kb.DataAccess
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Ms.Data

Partial Public Class ZaiKbIgyoKeieiNaiyoShirabeOutputCreateLogic
    Inherits BusinessLogicBase

#Region "別表一掛け合わせ（要素数多かったので別ファイルに出しました）"

#Region "勘定科目"

    ''' <summary>
    ''' 勘定科目集計処理
    ''' </summary>
    ''' <param name="kamokuZandakaData">科目残高</param>
    ''' <param name="kanjoKamokuData">勘定科目</param>
    ''' <param name="outPutStyleData">出力形式</param>
    ''' <param name="addKamokuZandakaData">加算用科目残高</param>
    ''' <remarks></remarks>
    Private Sub GetSummaryKamokuZandaka(ByVal kamokuZandakaData As CZaiKamokuZandakaData, _
                                        ByVal kanjoKamokuData As ZaiKanjoKamokuData, _
                                        ByVal outPutStyleData As ZaiOutputStyleData, _
                                        ByVal addKamokuZandakaData As CZaiKamokuZandakaData)

        ' Reused for the HasseiGaku and Zandaka names within each index pass, so each name is
        ' rebuilt just before it is read and written.
        Dim strColumnName As String
        Dim strColumnNameKessanNashi As String

        ' Holds only +1 or -1, a sign factor applied to every source value of the current balance
        ' row.
        Dim dblBairitu As Decimal

        ' With no account master the method leaves before creating a row, so nothing is appended
        ' to addKamokuZandakaData in that case.
        If kanjoKamokuData Is Nothing Then
            Return
        End If

        ' A single row accumulates the balances of every account and stays detached until the Add
        ' at the end, so the running sums are not in the table during the loop.
        Dim addKamokuZandakaDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow = addKamokuZandakaData.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow

        '全勘定科目をループ
        Dim kanjoKamoku() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        ' Only accounts with ShiyoKbn '1' take part, sorted by KamokuCodeChar ascending through
        ' DataTable.Select; the order only decides which account's code ends up in KamokuCode.
        kanjoKamoku = CType(kanjoKamokuData.M_ZaiKanjoKamoku.Select("ShiyoKbn = '1'", "KamokuCodeChar ASC"), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())

        For intRowCount As Integer = 0 To kanjoKamoku.Length - 1

            '科目残高データを科目コードで抽出
            Dim kamokuZandaka() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
            ' Takes only balance rows whose HojoNaibuID is null, so rows carrying a HojoNaibuID
            ' for the same account are not added on top of the account-level rows; the ID is
            ' placed in the filter unquoted and compared as a number.
            kamokuZandaka = CType(kamokuZandakaData.C_ZaiKamokuZandaka.Select(String.Format("KamokuNaibuID = {0} AND HojoNaibuID IS NULL", kanjoKamoku(intRowCount).KamokuNaibuID)), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

            '加算用科目残高データに科目番号を入れる
            If addKamokuZandakaDataRow.KamokuCode = 0 Then
                ' Set only while KamokuCode is still 0, so the first account in sort order wins;
                ' e.g. accounts coded 111 then 112 leave 111. An account whose code is 0 leaves
                ' the field open for the next one.
                addKamokuZandakaDataRow.KamokuCode = kanjoKamoku(intRowCount).KamokuCode
            End If

            ' An account with no matching balance row adds nothing, though it may still have
            ' supplied the code above.
            If 0 < kamokuZandaka.Length Then
                For intKamokuRowCount As Integer = 0 To kamokuZandaka.Length - 1
                    ' Sign rule: a TotalSeifuKbn of exactly "P" adds the row, any other value
                    ' subtracts it. Example: HasseiGaku1 of 100 with "P" and 30 with another value
                    ' give 100 + 30 × -1 = 70.
                    If kamokuZandaka(intKamokuRowCount).TotalSeifuKbn.Equals("P") Then
                        dblBairitu = 1
                    Else
                        dblBairitu = -1
                    End If
                    '期首残高
                    addKamokuZandakaDataRow.KishuZandaka = addKamokuZandakaDataRow.KishuZandaka + (kamokuZandaka(intKamokuRowCount).KishuZandaka * dblBairitu)
                    ' Each index 1 to 13 touches four columns, e.g. index 3 gives HasseiGaku3,
                    ' Zandaka3, HasseiGaku3KessanNashi and Zandaka3KessanNashi.
                    For loopCount As Integer = 1 To 13
                        strColumnName = String.Format("HasseiGaku{0}", loopCount)
                        ' Both sides are read through NullReplace.NDec before summing, and the
                        ' sign multiplies only the source value because * binds tighter than +.
                        addKamokuZandakaDataRow(strColumnName) = NullReplace.NDec(addKamokuZandakaDataRow(strColumnName)) + NullReplace.NDec(kamokuZandaka(intKamokuRowCount)(strColumnName)) * dblBairitu
                        strColumnName = String.Format("Zandaka{0}", loopCount)
                        addKamokuZandakaDataRow(strColumnName) = NullReplace.NDec(addKamokuZandakaDataRow(strColumnName)) + NullReplace.NDec(kamokuZandaka(intKamokuRowCount)(strColumnName)) * dblBairitu
                        ' The KessanNashi columns are summed in the same way but kept separate
                        ' from the base columns, so each pair holds its own total.
                        strColumnNameKessanNashi = String.Format("HasseiGaku{0}KessanNashi", loopCount)
                        addKamokuZandakaDataRow(strColumnNameKessanNashi) = NullReplace.NDec(addKamokuZandakaDataRow(strColumnNameKessanNashi)) + NullReplace.NDec(kamokuZandaka(intKamokuRowCount)(strColumnNameKessanNashi)) * dblBairitu
                        strColumnNameKessanNashi = String.Format("Zandaka{0}KessanNashi", loopCount)
                        addKamokuZandakaDataRow(strColumnNameKessanNashi) = NullReplace.NDec(addKamokuZandakaDataRow(strColumnNameKessanNashi)) + NullReplace.NDec(kamokuZandaka(intKamokuRowCount)(strColumnNameKessanNashi)) * dblBairitu
                    Next
                Next
            End If
        Next

        '最後に追加します
        addKamokuZandakaData.C_ZaiKamokuZandaka.AddC_ZaiKamokuZandakaRow(addKamokuZandakaDataRow)

    End Sub

    ''' <summary>
    ''' 科目行データを設定する処理
    ''' </summary>
    ''' <param name="setDataRow"></param>
    ''' <remarks></remarks>
    Private Function SetKamokuZandaka(ByVal setDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()

        ' A fresh dataset is made on each call, so the returned row belongs to no table the caller
        ' already holds.
        Dim kamokuZandakaData As New CZaiKamokuZandakaData
        Dim kamokuZandakaArrayList As New ArrayList
        Dim intLoopCount As Integer

        ' The ArrayList only converts the one new row into a typed one-element array; whatever
        ' array was passed in is discarded and its content never matters.
        kamokuZandakaArrayList.Add(kamokuZandakaData.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow)
        ' The row comes from NewC_ZaiKamokuZandakaRow and is never added to its table, so it stays
        ' detached.
        setDataRow = CType(kamokuZandakaArrayList.ToArray(GetType(CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow)), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

        '残高データに科目コードを設定
        setDataRow(0).KamokuCode = 0
        ' KamokuCode, KishuZandaka and the 52 period columns below are all set to 0, giving 53
        ' zeroed balance columns.
        setDataRow(0).KishuZandaka = 0
        'データ行を作成する
        For intLoopCount = 1 To 13
            ' Names are built by concatenation, e.g. index 13 gives "HasseiGaku13" and
            ' "HasseiGaku13KessanNashi".
            setDataRow(0)("HasseiGaku" + intLoopCount.ToString) = 0
            setDataRow(0)("Zandaka" + intLoopCount.ToString) = 0
            setDataRow(0)("HasseiGaku" + intLoopCount.ToString + "KessanNashi") = 0
            setDataRow(0)("Zandaka" + intLoopCount.ToString + "KessanNashi") = 0
        Next
        ' Always a one-element array whose single row is the zero-filled one.
        Return setDataRow

    End Function




#End Region

#Region "合計科目"

    ''' <summary>
    ''' 合計累計共通処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CallGokeiKamokuZandaka(ByVal userContext As UserContextData)

        ' One balance logic instance serves all three fetches below.
        Dim zfz2BL As New ZaiFw2ZandakaLogic

        '残高データを取得する
        Dim zaiGokeiKamokuZandakaInfo As CZaiGokeiKamokuZandakaData
        Dim zaiGokeiKamokuZandakaInfoPre As CZaiGokeiKamokuZandakaData
        Dim zaiGokeiKamokuZandakaInfoPrePre As CZaiGokeiKamokuZandakaData

        ' Arguments 1, 2 and 3 select three balance sets; the first feeds every toki field, the
        ' second every zenki field and the third every zenzenki field. All three are fetched once
        ' up front and reused by every category.
        zaiGokeiKamokuZandakaInfo = zfz2BL.GetGokeiKamokuZandakaInfo(userContext, 1)
        zaiGokeiKamokuZandakaInfoPre = zfz2BL.GetGokeiKamokuZandakaInfo(userContext, 2)
        zaiGokeiKamokuZandakaInfoPrePre = zfz2BL.GetGokeiKamokuZandakaInfo(userContext, 3)

        ' Pattern repeated for each category: append one row to the class-level dataset, then copy
        ' every row of its table into the matching array field through Select() with no filter. If
        ' that dataset already held rows from an earlier call, the new row comes last, not at
        ' index 0.
        GetGokeiKamokuZandaka(zaiGokeiKamokuZandakaInfo, Me.gokeiKamokuDataJunUriage, Me.tokiJunUriageData)
        If Me.tokiJunUriageData.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            Me.tokiJunUriageDataRow = CType(tokiJunUriageData.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            ' The fallback replaces element 0 of the existing array field with a zero-filled row
            ' rather than building a new array.
            Me.tokiJunUriageDataRow = Me.SetGokeiKamokuZandaka(Me.tokiJunUriageDataRow)
        End If

        GetGokeiKamokuZandaka(zaiGokeiKamokuZandakaInfoPre, Me.gokeiKamokuDataJunUriage, Me.zenkiJunUriageData)
        If Me.zenkiJunUriageData.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            Me.zenkiJunUriageDataRow = CType(zenkiJunUriageData.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            Me.zenkiJunUriageDataRow = Me.SetGokeiKamokuZandaka(Me.zenkiJunUriageDataRow)
        End If

        GetGokeiKamokuZandaka(zaiGokeiKamokuZandakaInfoPrePre, Me.gokeiKamokuDataJunUriage, Me.zenzenkiJunUriageData)
        If Me.zenzenkiJunUriageData.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            Me.zenzenkiJunUriageDataRow = CType(zenzenkiJunUriageData.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            Me.zenzenkiJunUriageDataRow = Me.SetGokeiKamokuZandaka(Me.zenzenkiJunUriageDataRow)
        End If

        ' Uriage genka, like jun uriage above, is built for all three sets.
        GetGokeiKamokuZandaka(zaiGokeiKamokuZandakaInfo, Me.gokeiKamokuDataUriageGenka, Me.tokiUriageGenkaData)
        If Me.tokiUriageGenkaData.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            Me.tokiUriageGenkaDataRow = CType(tokiUriageGenkaData.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            Me.tokiUriageGenkaDataRow = Me.SetGokeiKamokuZandaka(Me.tokiUriageGenkaDataRow)
        End If

        GetGokeiKamokuZandaka(zaiGokeiKamokuZandakaInfoPre, Me.gokeiKamokuDataUriageGenka, Me.zenkiUriageGenkaData)
        If Me.zenkiUriageGenkaData.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            Me.zenkiUriageGenkaDataRow = CType(zenkiUriageGenkaData.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            Me.zenkiUriageGenkaDataRow = Me.SetGokeiKamokuZandaka(Me.zenkiUriageGenkaDataRow)
        End If

        GetGokeiKamokuZandaka(zaiGokeiKamokuZandakaInfoPrePre, Me.gokeiKamokuDataUriageGenka, Me.zenzenkiUriageGenkaData)
        If Me.zenzenkiUriageGenkaData.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            Me.zenzenkiUriageGenkaDataRow = CType(zenzenkiUriageGenkaData.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            Me.zenzenkiUriageGenkaDataRow = Me.SetGokeiKamokuZandaka(Me.zenzenkiUriageGenkaDataRow)
        End If


        ' Eigyogai hiyo is built from the first set only; no zenki or zenzenki field is filled for
        ' it.
        GetGokeiKamokuZandaka(zaiGokeiKamokuZandakaInfo, Me.gokeiKamokuDataEigyogaiHiyo, Me.tokiEigyogaiHiyoData)
        If Me.tokiEigyogaiHiyoData.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            Me.tokiEigyogaiHiyoDataRow = CType(tokiEigyogaiHiyoData.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            Me.tokiEigyogaiHiyoDataRow = Me.SetGokeiKamokuZandaka(Me.tokiEigyogaiHiyoDataRow)
        End If

        ' Keijo soneki is built for all three sets.
        GetGokeiKamokuZandaka(zaiGokeiKamokuZandakaInfo, Me.gokeiKamokuDataKeijoSoneki, Me.tokiKeijoSonekiData)
        If Me.tokiKeijoSonekiData.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            Me.tokiKeijoSonekiDataRow = CType(tokiKeijoSonekiData.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            Me.tokiKeijoSonekiDataRow = Me.SetGokeiKamokuZandaka(Me.tokiKeijoSonekiDataRow)
        End If

        GetGokeiKamokuZandaka(zaiGokeiKamokuZandakaInfoPre, Me.gokeiKamokuDataKeijoSoneki, Me.zenkiKeijoSonekiData)
        If Me.zenkiKeijoSonekiData.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            Me.zenkiKeijoSonekiDataRow = CType(zenkiKeijoSonekiData.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            Me.zenkiKeijoSonekiDataRow = Me.SetGokeiKamokuZandaka(Me.zenkiKeijoSonekiDataRow)
        End If

        GetGokeiKamokuZandaka(zaiGokeiKamokuZandakaInfoPrePre, Me.gokeiKamokuDataKeijoSoneki, Me.zenzenkiKeijoSonekiData)
        If Me.zenzenkiKeijoSonekiData.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            Me.zenzenkiKeijoSonekiDataRow = CType(zenzenkiKeijoSonekiData.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            Me.zenzenkiKeijoSonekiDataRow = Me.SetGokeiKamokuZandaka(Me.zenzenkiKeijoSonekiDataRow)
        End If

        ' Tokubetsu sonshitsu, like eigyogai hiyo, is built from the first set only.
        GetGokeiKamokuZandaka(zaiGokeiKamokuZandakaInfo, Me.gokeiKamokuDataTokubetsuSonshitsu, Me.tokiTokubetsuSonshitsuData)
        If Me.tokiTokubetsuSonshitsuData.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            Me.tokiTokubetsuSonshitsuDataRow = CType(tokiTokubetsuSonshitsuData.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            Me.tokiTokubetsuSonshitsuDataRow = Me.SetGokeiKamokuZandaka(Me.tokiTokubetsuSonshitsuDataRow)
        End If

        ' Kyuyohi balances are stored in the RangeIgyo fields for all three sets.
        GetGokeiKamokuZandaka(zaiGokeiKamokuZandakaInfo, Me.gokeiKamokuDataKyuyohi, Me.tokiRangeIgyoKyuyohiData)
        If Me.tokiRangeIgyoKyuyohiData.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            Me.tokiRangeIgyoKyuyohiDataRow = CType(tokiRangeIgyoKyuyohiData.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            Me.tokiRangeIgyoKyuyohiDataRow = Me.SetGokeiKamokuZandaka(Me.tokiRangeIgyoKyuyohiDataRow)
        End If

        GetGokeiKamokuZandaka(zaiGokeiKamokuZandakaInfoPre, Me.gokeiKamokuDataKyuyohi, Me.zenkiRangeIgyoKyuyohiData)
        If Me.zenkiRangeIgyoKyuyohiData.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            Me.zenkiRangeIgyoKyuyohiDataRow = CType(zenkiRangeIgyoKyuyohiData.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            Me.zenkiRangeIgyoKyuyohiDataRow = Me.SetGokeiKamokuZandaka(Me.zenkiRangeIgyoKyuyohiDataRow)
        End If

        GetGokeiKamokuZandaka(zaiGokeiKamokuZandakaInfoPrePre, Me.gokeiKamokuDataKyuyohi, Me.zenzenkiRangeIgyoKyuyohiData)
        If Me.zenzenkiRangeIgyoKyuyohiData.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            Me.zenzenkiRangeIgyoKyuyohiDataRow = CType(zenzenkiRangeIgyoKyuyohiData.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            Me.zenzenkiRangeIgyoKyuyohiDataRow = Me.SetGokeiKamokuZandaka(Me.zenzenkiRangeIgyoKyuyohiDataRow)
        End If

        ' Zeibikimae toki rieki is built from the first and second sets only.
        GetGokeiKamokuZandaka(zaiGokeiKamokuZandakaInfo, Me.gokeiKamokuDataZeibikimaeTokiRieki, Me.tokiZeibikimaeTokiRiekiData)
        If Me.tokiZeibikimaeTokiRiekiData.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            Me.tokiZeibikimaeTokiRiekiDataRow = CType(tokiZeibikimaeTokiRiekiData.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            Me.tokiZeibikimaeTokiRiekiDataRow = Me.SetGokeiKamokuZandaka(Me.tokiZeibikimaeTokiRiekiDataRow)
        End If

        GetGokeiKamokuZandaka(zaiGokeiKamokuZandakaInfoPre, Me.gokeiKamokuDataZeibikimaeTokiRieki, Me.zenkiZeibikimaeTokiRiekiData)
        If Me.zenkiZeibikimaeTokiRiekiData.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            Me.zenkiZeibikimaeTokiRiekiDataRow = CType(zenkiZeibikimaeTokiRiekiData.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            Me.zenkiZeibikimaeTokiRiekiDataRow = Me.SetGokeiKamokuZandaka(Me.zenkiZeibikimaeTokiRiekiDataRow)
        End If

        ' Zairyohi is built for all three sets.
        GetGokeiKamokuZandaka(zaiGokeiKamokuZandakaInfo, Me.gokeiKamokuDataZairyohi, Me.tokiZairyohiData)
        If Me.tokiZairyohiData.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            Me.tokiZairyohiDataRow = CType(tokiZairyohiData.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            Me.tokiZairyohiDataRow = Me.SetGokeiKamokuZandaka(Me.tokiZairyohiDataRow)
        End If

        GetGokeiKamokuZandaka(zaiGokeiKamokuZandakaInfoPre, Me.gokeiKamokuDataZairyohi, Me.zenkiZairyohiData)
        If Me.zenkiZairyohiData.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            Me.zenkiZairyohiDataRow = CType(zenkiZairyohiData.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            Me.zenkiZairyohiDataRow = Me.SetGokeiKamokuZandaka(Me.zenkiZairyohiDataRow)
        End If

        GetGokeiKamokuZandaka(zaiGokeiKamokuZandakaInfoPrePre, Me.gokeiKamokuDataZairyohi, Me.zenzenkiZairyohiData)
        If Me.zenzenkiZairyohiData.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            Me.zenzenkiZairyohiDataRow = CType(zenzenkiZairyohiData.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            Me.zenzenkiZairyohiDataRow = Me.SetGokeiKamokuZandaka(Me.zenzenkiZairyohiDataRow)
        End If

        ' From here on RyudoShisan, KoteiShisan, Shisan, RyudoFusai and JunShisan each use only
        ' the first and second sets.
        GetGokeiKamokuZandaka(zaiGokeiKamokuZandakaInfo, Me.gokeiKamokuDataRyudoShisan, Me.tokiRyudoShisanData)
        If Me.tokiRyudoShisanData.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            Me.tokiRyudoShisanDataRow = CType(tokiRyudoShisanData.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            Me.tokiRyudoShisanDataRow = Me.SetGokeiKamokuZandaka(Me.tokiRyudoShisanDataRow)
        End If

        GetGokeiKamokuZandaka(zaiGokeiKamokuZandakaInfoPre, Me.gokeiKamokuDataRyudoShisan, Me.zenkiRyudoShisanData)
        If Me.zenkiRyudoShisanData.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            Me.zenkiRyudoShisanDataRow = CType(zenkiRyudoShisanData.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            Me.zenkiRyudoShisanDataRow = Me.SetGokeiKamokuZandaka(Me.zenkiRyudoShisanDataRow)
        End If

        GetGokeiKamokuZandaka(zaiGokeiKamokuZandakaInfo, Me.gokeiKamokuDataKoteiShisan, Me.tokiKoteiShisanData)
        If Me.tokiKoteiShisanData.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            Me.tokiKoteiShisanDataRow = CType(tokiKoteiShisanData.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            Me.tokiKoteiShisanDataRow = Me.SetGokeiKamokuZandaka(Me.tokiKoteiShisanDataRow)
        End If

        GetGokeiKamokuZandaka(zaiGokeiKamokuZandakaInfoPre, Me.gokeiKamokuDataKoteiShisan, Me.zenkiKoteiShisanData)
        If Me.zenkiKoteiShisanData.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            Me.zenkiKoteiShisanDataRow = CType(zenkiKoteiShisanData.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            Me.zenkiKoteiShisanDataRow = Me.SetGokeiKamokuZandaka(Me.zenkiKoteiShisanDataRow)
        End If

        GetGokeiKamokuZandaka(zaiGokeiKamokuZandakaInfo, Me.gokeiKamokuDataShisan, Me.tokiShisanData)
        If Me.tokiShisanData.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            Me.tokiShisanDataRow = CType(tokiShisanData.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            Me.tokiShisanDataRow = Me.SetGokeiKamokuZandaka(Me.tokiShisanDataRow)
        End If

        GetGokeiKamokuZandaka(zaiGokeiKamokuZandakaInfoPre, Me.gokeiKamokuDataShisan, Me.zenkiShisanData)
        If Me.zenkiShisanData.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            Me.zenkiShisanDataRow = CType(zenkiShisanData.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            Me.zenkiShisanDataRow = Me.SetGokeiKamokuZandaka(Me.zenkiShisanDataRow)
        End If

        GetGokeiKamokuZandaka(zaiGokeiKamokuZandakaInfo, Me.gokeiKamokuDataRyudoFusai, Me.tokiRyudoFusaiData)
        If Me.tokiRyudoFusaiData.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            Me.tokiRyudoFusaiDataRow = CType(tokiRyudoFusaiData.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            Me.tokiRyudoFusaiDataRow = Me.SetGokeiKamokuZandaka(Me.tokiRyudoFusaiDataRow)
        End If

        GetGokeiKamokuZandaka(zaiGokeiKamokuZandakaInfoPre, Me.gokeiKamokuDataRyudoFusai, Me.zenkiRyudoFusaiData)
        If Me.zenkiRyudoFusaiData.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            Me.zenkiRyudoFusaiDataRow = CType(zenkiRyudoFusaiData.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            Me.zenkiRyudoFusaiDataRow = Me.SetGokeiKamokuZandaka(Me.zenkiRyudoFusaiDataRow)
        End If

        GetGokeiKamokuZandaka(zaiGokeiKamokuZandakaInfo, Me.gokeiKamokuDataJunShisan, Me.tokiJunShisanData)
        If Me.tokiJunShisanData.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            Me.tokiJunShisanDataRow = CType(tokiJunShisanData.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            Me.tokiJunShisanDataRow = Me.SetGokeiKamokuZandaka(Me.tokiJunShisanDataRow)
        End If

        GetGokeiKamokuZandaka(zaiGokeiKamokuZandakaInfoPre, Me.gokeiKamokuDataJunShisan, Me.zenkiJunShisanData)
        If Me.zenkiJunShisanData.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            Me.zenkiJunShisanDataRow = CType(zenkiJunShisanData.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            Me.zenkiJunShisanDataRow = Me.SetGokeiKamokuZandaka(Me.zenkiJunShisanDataRow)
        End If

    End Sub

    ''' <summary>
    ''' 合計科目集計処理
    ''' </summary>
    ''' <param name="gokeiKamokuZandkaData">合計残高</param>
    ''' <param name="gokeiKamokuData">合計科目</param>
    ''' <param name="addGokeiKamokuZandakaData">足し算用残高データ</param>
    ''' <remarks></remarks>
    Private Sub GetGokeiKamokuZandaka(ByVal gokeiKamokuZandkaData As CZaiGokeiKamokuZandakaData, _
                                      ByVal gokeiKamokuData As ZaiGokeiKamokuData, _
                                      ByVal addGokeiKamokuZandakaData As CZaiGokeiKamokuZandakaData)

        ' Exactly one row is appended per call, whether or not a master or balance row is found.
        Dim addGokeiKamokuZandakaDataRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow = addGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.NewC_ZaiGokeiKamokuZandakaRow
        ' GokeiNaibuID is fixed at 0 and never copied from the source, so the appended row does
        ' not carry the summary account's ID.
        addGokeiKamokuZandakaDataRow.GokeiNaibuID = 0


        ' With no master the row is added with GokeiNaibuID 0 and every other column at its
        ' new-row default.
        If Not gokeiKamokuData Is Nothing Then

            '科目残高データを合計科目で抽出
            Dim gokeiKamokuZandaka() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
            ' The lookup key comes from the first master row only, so the master table needs at
            ' least one row for the index to succeed and any further rows are ignored.
            gokeiKamokuZandaka = CType(gokeiKamokuZandkaData.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", gokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID)), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())

            ' Only the first matching balance row is copied; further matches are ignored. Values
            ' are copied as they are, with no sign factor or NullReplace conversion, unlike the
            ' account path.
            If 0 < gokeiKamokuZandaka.Length Then
                '期首残高
                addGokeiKamokuZandakaDataRow.KishuZandaka = gokeiKamokuZandaka(0).KishuZandaka
                For loopCount As Integer = 1 To 13
                    addGokeiKamokuZandakaDataRow("HasseiGaku" + loopCount.ToString + "KessanNashi") = gokeiKamokuZandaka(0)("HasseiGaku" + loopCount.ToString + "KessanNashi")
                    addGokeiKamokuZandakaDataRow("Zandaka" + loopCount.ToString + "KessanNashi") = gokeiKamokuZandaka(0)("Zandaka" + loopCount.ToString + "KessanNashi")
                    addGokeiKamokuZandakaDataRow("HasseiGaku" + loopCount.ToString) = gokeiKamokuZandaka(0)("HasseiGaku" + loopCount.ToString)
                    addGokeiKamokuZandakaDataRow("Zandaka" + loopCount.ToString) = gokeiKamokuZandaka(0)("Zandaka" + loopCount.ToString)
                Next
            Else
                ' When no balance row matches, all 53 balance columns are zeroed so readers get 0
                ' instead of new-row defaults.
                addGokeiKamokuZandakaDataRow.KishuZandaka = 0
                For loopCount As Integer = 1 To 13
                    addGokeiKamokuZandakaDataRow("HasseiGaku" + loopCount.ToString + "KessanNashi") = 0
                    addGokeiKamokuZandakaDataRow("Zandaka" + loopCount.ToString + "KessanNashi") = 0
                    addGokeiKamokuZandakaDataRow("HasseiGaku" + loopCount.ToString) = 0
                    addGokeiKamokuZandakaDataRow("Zandaka" + loopCount.ToString) = 0
                Next
            End If

        End If

        '最後に追加します
        addGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.AddC_ZaiGokeiKamokuZandakaRow(addGokeiKamokuZandakaDataRow)

    End Sub


    ''' <summary>
    ''' カラムのデータのゴミを除去します
    ''' </summary>
    ''' <param name="setDataRow"></param>
    ''' <remarks></remarks>
    Private Function SetGokeiKamokuZandaka(ByVal setDataRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()) As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()

        Dim gokeiKamokuZandakaData As CZaiGokeiKamokuZandakaData

        ' Element 0 of the array passed in is replaced by a new detached row, so the array must
        ' already have at least one slot; any other elements are left untouched.
        setDataRow(0) = gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.NewC_ZaiGokeiKamokuZandakaRow
        ' GokeiCode, not GokeiNaibuID, is the key column reset here.
        setDataRow(0).GokeiCode = 0
        setDataRow(0).KishuZandaka = 0
        ' Same 52 period columns as the copy path, e.g. index 1 gives HasseiGaku1KessanNashi,
        ' Zandaka1KessanNashi, HasseiGaku1 and Zandaka1.
        For loopCount As Integer = 1 To 13
            setDataRow(0)("HasseiGaku" + loopCount.ToString + "KessanNashi") = 0
            setDataRow(0)("Zandaka" + loopCount.ToString + "KessanNashi") = 0
            setDataRow(0)("HasseiGaku" + loopCount.ToString) = 0
            setDataRow(0)("Zandaka" + loopCount.ToString) = 0
        Next

        ' The same array object is returned, now with the zeroed row at index 0.
        Return setDataRow

    End Function

#End Region

#End Region

End Class
