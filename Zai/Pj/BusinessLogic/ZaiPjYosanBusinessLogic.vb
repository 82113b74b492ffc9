' Builds the data for a project budget report. One class hands budget reads and writes straight to
' a data-access object; the other turns budget rows into report detail rows grouped by department.
' CreateReportData reads the title, departments, budget rows, the total-manufacturing-cost element
' and the report layout rows, then for each department walks a fresh copy of the layout, drops
' unused lines and emits one detail row per line or per merged group of account lines.
' SetYosanMeisaiData fills each detail row from two instance fields that the caller sets first.
' Amounts are then scaled for thousand-yen output, underline flags are carried up one line, and
' the result flags whether any detail row exists.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Zai.Pj.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess


''' <summary>
''' Each method builds a new ZaiPjYosanResultDac and forwards its arguments with Nothing, Nothing
''' and 0 appended, so no state is kept between calls.
''' </summary>
<ClassVersionAttribute("1.7.0")> _
Public Class ZaiPjYosanBusinessLogic
    Inherits BusinessLogicBase

    Public Function SelectData(ByVal userContext As UserContextData, _
                            ByVal GokeiKamokuKbn As Boolean, _
                            ByVal FromBumonCode As String, _
                            ByVal ToBumonCode As String) _
                            As CZaiProjectYosanData
        Dim ZaiPjYosanDac As New ZaiPjYosanResultDac
        Return ZaiPjYosanDac.SelectData(userContext, GokeiKamokuKbn, FromBumonCode, ToBumonCode, Nothing, Nothing, 0)
    End Function

    Public Function SelectInfoPjYosanTotal(ByVal userContext As UserContextData) As CZaiProjectYosanTotalData
        Dim ZaiPjYosanDac As New ZaiPjYosanResultDac
        Return ZaiPjYosanDac.SelectInfoPjYosanTotal(userContext, Nothing, Nothing, 0)
    End Function

    Public Sub WriteData(ByVal userContext As UserContextData, _
                         ByVal ZaiProjectYosanData As CZaiProjectYosanData, _
                         ByVal BumonNaibuID As Integer)
        Dim ZaiPjYosanDac As New ZaiPjYosanResultDac
        ZaiPjYosanDac.WriteData(userContext, ZaiProjectYosanData, BumonNaibuID, Nothing, Nothing, 0)
    End Sub

End Class

<ClassVersionAttribute("1.7.1")> _
Public Class ZaiPjYosanOutputCreateLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' BumonSortKbn, BumonDataKbn and ChohyoNumber are passed unchanged to the department and
    ''' layout queries; the other codes are compared with layout-row columns, so they must match the
    ''' stored text exactly.
    ''' </summary>
    Private Const BumonSortKbn As String = "0"
    Private Const BumonDataKbn As String = "0"
    Private Const ChohyoNumber As Integer = 1
    Private Const KanjoKamokuKbn As String = "0"
    Private Const KanjoKamokuShiyoKbn As String = "1"
    Private Const GokeiKbn As String = "2"
    Private Const AutoName As String = "0"
    Private Const SeifuKbnM As String = "M"
    Private Const Mishiyo As String = "0"
    Private Const YosoTokiSoSeizoHiyo As String = "TokiSoSeizoHiyo"

    Private Const CodeOutputKbnSento As String = "1"
    Private Const CodeOutputKbnAsta As String = "****"
    ''' <summary>
    ''' Used for every group select: within one GyoRenban the row with the lowest KamokuCodeChar
    ''' comes first, and that first row is the one that carries a merged group total.
    ''' </summary>
    Private Const SortOrder As String = "GyoRenban ASC, KamokuCodeChar ASC, GokeiCodeChar ASC"

    ''' <summary>
    ''' Instance state shared with SetYosanMeisaiData: SeizoHiyoKingaku is reset per department and
    ''' is the base for the composition ratio, while totalYosangaku is reset per multi-row group and
    ''' becomes the amount when IsYosangakuCalc is False.
    ''' </summary>
    Private SeizoHiyoKingaku As Decimal = 0
    Private totalYosangaku As Decimal = 0

    Public Function CreateReportData(ByVal userContext As UserContextData, _
                                     ByVal KingakuTani As Integer, _
                                     ByVal FromProjectCode As String, _
                                     ByVal ToProjectCode As String) As ZaiPjYosanOutputResultData

        Dim resultData As New ZaiPjYosanOutputResultData

        'PJ予算書タイトル取得
        Dim ZaiChohyoNameDac As New ZaiProjectChohyoNameDac
        Dim ZaiChohyoNameData As ZaiProjectChohyoNameData
        ZaiChohyoNameData = ZaiChohyoNameDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        ' Only the first title row is read; an empty result throws at this index.
        resultData.Title = ZaiChohyoNameData.M_ZaiProjectChohyoName(0).ChohyoNameYosan
        '抽出対象閲覧先の設定
        resultData.KomonsakiCode = userContext.Komonsaki.KomonsakiID
        resultData.KomonsakiName = userContext.Komonsaki.Name
        '金額単位が'0'の場合は'円単位'を出し、'1'の場合は'千円単位'と出す
        If KingakuTani = 0 Then
            resultData.Tanni = "円"
        Else
            resultData.Tanni = "千円"
        End If

        'PJ部門情報データを取得する
        Dim ZaiPjBasicInfoDac As New ZaiPjBasicInfoResultDac
        Dim ZaiPjBumonData As CZaiProjectBumonInfoData
        ' Departments are selected by the project code range, and the main loop below runs once
        ' per department row returned.
        ZaiPjBumonData = ZaiPjBasicInfoDac.SelectProjectBumonInfo(userContext, _
                                                                  BumonSortKbn, _
                                                                  BumonDataKbn, _
                                                                  FromProjectCode, _
                                                                  ToProjectCode, _
                                                                  "", _
                                                                  "", _
                                                                  False, _
                                                                  Nothing, _
                                                                  Nothing, _
                                                                  0)

        'PJ予算情報データを取得する
        Dim YosanDac As New ZaiPjYosanResultDac
        Dim ZaiPjYosanData As CZaiProjectYosanData
        ' The project code range goes to the same SelectData used by ZaiPjYosanBusinessLogic, with
        ' True as its second argument; all filtering below is done in memory on this one result.
        ZaiPjYosanData = YosanDac.SelectData(userContext, True, FromProjectCode, ToProjectCode, Nothing, Nothing, 0)
        Dim YosanRow As CZaiProjectYosanData.C_ZaiProjectYosanRow()
        Dim ChohyoYosanRow As CZaiProjectYosanData.C_ZaiProjectYosanRow()

        '当期総製造費用の要素識別データを取得
        Dim ZaiYosoShikibetsuDac As New ZaiYosoShikibetsuDac
        Dim ZaiYosoShikibetsuData As ZaiYosoShikibetsuData
        ' Only the first row's YosoKbn is used, and it is read inside the department loop, so a
        ' row must exist whenever any department is returned.
        ZaiYosoShikibetsuData = ZaiYosoShikibetsuDac.SelectInfoByGokei(userContext.JimushoID, YosoTokiSoSeizoHiyo, Nothing, Nothing, 0)

        'PJ予算明細返却用データのインスタンスを生成
        Dim YosanMeisaiData As New CZaiProjectYosanMeisaiData

        '帳票順表用データの取得
        Dim Fw2VChoyoOrderExDac As New ZaiFw2VChohyoOrderExDac
        Dim VChohyoOrderExData As VZaiChohyoOrderExData
        VChohyoOrderExData = Fw2VChoyoOrderExDac.SelectInfoFw2VChohyoOrderExYosanIchiran(userContext.JimushoID, userContext.Komonsaki.NaibuID, ChohyoNumber, False, Nothing, Nothing, 0)
        VChohyoOrderExData.V_ZaiChohyoOrderEx.Select("HyoKbn=5", SortOrder)

        Dim YosanSelectSql As String
        YosanSelectSql = ""
        Dim ChohyoSelectSql As String
        ChohyoSelectSql = ""

        Dim g As Integer
        g = 0

        ' Template for account lines: zero budgets are excluded, so an account with YosanGaku 0
        ' counts as having no data.
        Dim ChohyoSelectSqlKey As String = "GokeiNaibuID = {0} AND BumonNaibuID = {1} AND KamokuKbn = 0 AND YosanGaku <> 0"

        Dim VChohyoOrderExDataCp As VZaiChohyoOrderExData = Nothing

        For Each ZaiPjBumonRow As CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow In ZaiPjBumonData.C_ZaiProjectBumonInfo
            '製造費用の予算額を取得
            YosanRow = ZaiPjYosanData.C_ZaiProjectYosan.Select(String.Format("YosoKbn= {0} AND BumonNaibuID = {1}", ZaiYosoShikibetsuData.M_ZaiYosoShikibetsu(0).YosoKbn, ZaiPjBumonRow.BumonNaibuID))

            ' The first match, if any, gives the base for every ratio this department produces;
            ' with no match the base is 0 and every ratio is written as 0.
            If YosanRow.Length > 0 Then
                SeizoHiyoKingaku = YosanRow(0).YosanGaku
            Else
                SeizoHiyoKingaku = 0
            End If

            '予算書データのコピーを実施
            VChohyoOrderExDataCp = CType(VChohyoOrderExData.Copy, VZaiChohyoOrderExData)

            ' The copy just taken lets each department delete layout rows freely; the next
            ' department starts again from the full layout in VChohyoOrderExData.
            Dim j As Integer
            Dim VChohyoOrderExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
            Dim row As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()

            ' The upper bound is fixed when the loop starts while rows are removed inside it; j is
            ' stepped back after a removal, and the check at the end of the body stops the loop
            ' once j reaches the last remaining row.
            For j = 0 To VChohyoOrderExDataCp.V_ZaiChohyoOrderEx.Rows.Count() - 1


                VChohyoOrderExRow = VChohyoOrderExDataCp.V_ZaiChohyoOrderEx.NewV_ZaiChohyoOrderExRow
                VChohyoOrderExRow = VChohyoOrderExDataCp.V_ZaiChohyoOrderEx(j)

                Dim YosanMeisaiRow As CZaiProjectYosanMeisaiData.C_ZaiProjectYosanMeisaiRow
                ' A fresh detail row is made on each pass but is only added to the table when a
                ' budget amount is found, so layout lines with no data produce no output.
                YosanMeisaiRow = YosanMeisaiData.C_ZaiProjectYosanMeisai.NewC_ZaiProjectYosanMeisaiRow

                '使用区分が未使用の勘定科目行・合計科目行は帳票順表用データから削除する
                If (VChohyoOrderExRow.GyoKbn.Equals(KanjoKamokuKbn) AndAlso _
                    VChohyoOrderExRow.KamokuShiyoKbn.Equals(Mishiyo)) OrElse _
                   (VChohyoOrderExRow.GyoKbn.Equals(GokeiKbn) AndAlso _
                    VChohyoOrderExRow.GokeiShiyoKbn.Equals(Mishiyo)) Then
                    VChohyoOrderExDataCp.V_ZaiChohyoOrderEx.RemoveV_ZaiChohyoOrderExRow(VChohyoOrderExRow)
                    '行を削除した場合、次の行が自分のインデックスにくるので、インデックスを下げる
                    j = j - 1
                Else

                    ' Rows sharing a GyoRenban form one printed line; the group is found by line
                    ' number and by the usage flag of the row's own kind.
                    If VChohyoOrderExRow.GyoKbn = KanjoKamokuKbn Then
                        '科目項目が勘定科目の場合
                        YosanSelectSql = String.Format("GyoRenban = {0} AND KamokuShiyoKbn = '1'", VChohyoOrderExRow.GyoRenban)
                    ElseIf VChohyoOrderExRow.GyoKbn = GokeiKbn Then
                        '科目項目が合計科目の場合
                        YosanSelectSql = String.Format("GyoRenban = {0} AND GokeiShiyoKbn = '1'", VChohyoOrderExRow.GyoRenban)
                    End If

                    '帳票順表から行番号単位でデータを取得
                    row = VChohyoOrderExDataCp.V_ZaiChohyoOrderEx.Select(YosanSelectSql, SortOrder)

                    ChohyoSelectSql = Nothing
                    ' One row in the group means a single printed line; zero or several rows fall
                    ' to Case Else, where account rows are summed.
                    Select Case row.Length()
                        Case 1
                            '帳票データかつ一行1件の場合(１行帳票の場合)
                            'PJ予算情報データを科目、部門、科目区分で絞り込む
                            ChohyoSelectSql = String.Format("GokeiNaibuID = {0} AND BumonNaibuID = {1}", VChohyoOrderExRow.InyoKamokuNaibuID, ZaiPjBumonRow.BumonNaibuID)

                            ' The kind of layout row picks KamokuKbn 0 or 1 in the budget data;
                            ' for example a total line with InyoKamokuNaibuID 12 in department 3
                            ' matches GokeiNaibuID = 12 AND BumonNaibuID = 3 AND KamokuKbn = 1 AND
                            ' YosanGaku <> 0.
                            If VChohyoOrderExRow.GyoKbn = KanjoKamokuKbn Then
                                '科目項目が勘定科目の場合
                                ChohyoSelectSql = ChohyoSelectSql & " AND KamokuKbn = 0 AND YosanGaku <> 0"
                            ElseIf VChohyoOrderExRow.GyoKbn = GokeiKbn Then
                                '科目項目が合計科目の場合
                                ChohyoSelectSql = ChohyoSelectSql & " AND KamokuKbn = 1 AND YosanGaku <> 0"
                            End If

                            'PJ予算情報データを取得
                            ChohyoYosanRow = ZaiPjYosanData.C_ZaiProjectYosan.Select(ChohyoSelectSql)
                            ' Only the first matching budget row is used, with its own amount and
                            ' sign.
                            If ChohyoYosanRow.Length >= 1 Then
                                YosanMeisaiRow = SetYosanMeisaiData(YosanMeisaiRow, ZaiPjBumonRow, VChohyoOrderExRow, ChohyoYosanRow(0), True)
                                YosanMeisaiData.C_ZaiProjectYosanMeisai.AddC_ZaiProjectYosanMeisaiRow(YosanMeisaiRow)
                            End If

                        Case Else

                            '帳票データかつ一行複数件の場合
                            totalYosangaku = 0
                            ' The total starts from zero for each group, so it never carries over
                            ' between lines or departments.
                            Dim k As Integer
                            '勘定科目の場合
                            For k = 0 To row.Length - 1
                                ' Only account rows are summed and total rows in the same group
                                ' are skipped; a row whose KamokuTotalSeifuKbn is M is subtracted,
                                ' so 500 and 200 with the second marked M give 300.
                                If row(k).GyoKbn.Equals(KanjoKamokuKbn) Then
                                    ChohyoSelectSql = String.Format(ChohyoSelectSqlKey, row(k).InyoKamokuNaibuID, ZaiPjBumonRow.BumonNaibuID)
                                    ChohyoYosanRow = ZaiPjYosanData.C_ZaiProjectYosan.Select(ChohyoSelectSql)

                                    If ChohyoYosanRow.Length() >= 1 Then
                                        If row(k).KamokuTotalSeifuKbn.Equals(SeifuKbnM) Then
                                            totalYosangaku += ChohyoYosanRow(0).YosanGaku * -1
                                        Else
                                            totalYosangaku += ChohyoYosanRow(0).YosanGaku
                                        End If
                                    Else
                                        ' An account with no nonzero budget for this department is
                                        ' removed from the copy, so it is neither counted nor
                                        ' printed when the group is re-selected.
                                        VChohyoOrderExDataCp.V_ZaiChohyoOrderEx.RemoveV_ZaiChohyoOrderExRow(row(k))
                                    End If

                                End If
                            Next

                            '帳票順表から行番号単位でデータを取得
                            row = VChohyoOrderExDataCp.V_ZaiChohyoOrderEx.Select(YosanSelectSql, SortOrder)

                            '再度帳票に出力する科目情報を取得
                            Select Case row.Length
                                Case 1
                                    ' When one row is left, it is printed with its own budget
                                    ' row's amount and sign rather than totalYosangaku, and only
                                    ' if it is an account row.
                                    If row(0).GyoKbn.Equals(KanjoKamokuKbn) Then
                                        ChohyoYosanRow = Nothing
                                        'PJ予算情報データを科目、部門、科目区分で絞り込む
                                        ChohyoSelectSql = String.Format(ChohyoSelectSqlKey, row(0).InyoKamokuNaibuID, ZaiPjBumonRow.BumonNaibuID)
                                        ChohyoYosanRow = ZaiPjYosanData.C_ZaiProjectYosan.Select(ChohyoSelectSql)
                                        If ChohyoYosanRow.Length >= 1 Then
                                            YosanMeisaiRow = SetYosanMeisaiData(YosanMeisaiRow, ZaiPjBumonRow, row(0), ChohyoYosanRow(0), True)
                                            YosanMeisaiData.C_ZaiProjectYosanMeisai.AddC_ZaiProjectYosanMeisaiRow(YosanMeisaiRow)
                                        End If
                                    End If
                                ' When two or more rows remain, the first row by SortOrder is
                                ' printed with totalYosangaku, passing no budget row, provided it
                                ' is an account row.
                                Case Is >= 2
                                    If row(0).GyoKbn.Equals(KanjoKamokuKbn) Then
                                        '帳票に科目を出力する処理を行う
                                        YosanMeisaiRow = SetYosanMeisaiData(YosanMeisaiRow, ZaiPjBumonRow, row(0), Nothing, False)

                                        'コードが'1'の場合にコードを出す。'1'以外は'****'を出す
                                        If row(0).CodeOutputKbn.Equals(CodeOutputKbnSento) Then
                                            YosanMeisaiRow.NKamokuCode = row(0).KamokuCode
                                        Else
                                            YosanMeisaiRow.NKamokuCode = CodeOutputKbnAsta
                                        End If
                                        YosanMeisaiData.C_ZaiProjectYosanMeisai.AddC_ZaiProjectYosanMeisaiRow(YosanMeisaiRow)

                                        '抽出した科目は出力する必要がないため、削除する
                                        For g = 1 To row.Length - 1
                                            ' Index 0 stays in the copy; g starts at 1 so only the
                                            ' rows merged into it are removed.
                                            VChohyoOrderExDataCp.V_ZaiChohyoOrderEx.RemoveV_ZaiChohyoOrderExRow(row(g))
                                        Next
                                    End If
                            End Select
                    End Select
                End If

                ' The For bound was computed from the original row count, so after removals j may
                ' already be at or past the last row, and reading V_ZaiChohyoOrderEx(j) there
                ' would fail.
                If VChohyoOrderExDataCp.V_ZaiChohyoOrderEx.Count - 1 <= j Then
                    Exit For
                End If
            Next
        Next


        '金額単位が'0'の場合は'円単位'を出し、'1'の場合は'千円単位'と出す
        If KingakuTani = 1 Then
            ' This runs after all departments are built, so every ratio was computed on unscaled
            ' yen amounts; only a value of exactly 1 scales, dividing by 1000 before RoundDown
            ' with 0 digits, so 12,345 becomes 12.345 before rounding.
            For Each YosanMeisaiRow As CZaiProjectYosanMeisaiData.C_ZaiProjectYosanMeisaiRow In YosanMeisaiData.C_ZaiProjectYosanMeisai
                YosanMeisaiRow.YosanGaku = Framework.Library.Math.RoundDown(YosanMeisaiRow.YosanGaku / 1000, 0)
            Next
        End If

        Dim ZaiProjectYosanMeisaiRows As CZaiProjectYosanMeisaiData.C_ZaiProjectYosanMeisaiRow()

        For Each ZaiPjBumonRow As CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow In ZaiPjBumonData.C_ZaiProjectBumonInfo
            'PJ予算明細(表示用)の取得
            ZaiProjectYosanMeisaiRows = YosanMeisaiData.C_ZaiProjectYosanMeisai.Select(String.Format("BumonCode = '{0}'", ZaiPjBumonRow.BumonCode), "GyoRenban")

            Dim m As Integer
            ' Rows are matched by BumonCode text. Each row takes the larger of its own KasenKbn
            ' and the next row's, which is not yet changed when compared, so 0, 0, 2 in GyoRenban
            ' order become 0, 2, 2; the bound Length - 2 keeps m + 1 in range and skips
            ' departments with fewer than two rows.
            For m = 0 To ZaiProjectYosanMeisaiRows.Length - 2
                If ZaiProjectYosanMeisaiRows(m).KasenKbn < ZaiProjectYosanMeisaiRows(m + 1).KasenKbn Then
                    ZaiProjectYosanMeisaiRows(m).KasenKbn = ZaiProjectYosanMeisaiRows(m + 1).KasenKbn
                End If
            Next
        Next

        'PJ予算明細の件数が1件以上の場合
        If YosanMeisaiData.C_ZaiProjectYosanMeisai.Rows.Count >= 1 Then

            resultData.ProjectYosanMeisaiDs = YosanMeisaiData
            resultData.OutputDataFlg = True
        Else
            resultData.OutputDataFlg = False
        End If

        ZaiPjBumonData.Dispose()
        ZaiChohyoNameData.Dispose()
        ZaiPjYosanData.Dispose()
        ZaiYosoShikibetsuData.Dispose()
        ' VChohyoOrderExDataCp holds only the copy from the last department and is Nothing when no
        ' department was read.
        If VChohyoOrderExDataCp IsNot Nothing Then
            VChohyoOrderExDataCp.Dispose()
        End If
        YosanMeisaiData.Dispose()
        VChohyoOrderExData.Dispose()

        Return resultData
    End Function


    ''' <summary>
    ''' Fills one detail row from a department row, a layout row and optionally a budget row, and
    ''' returns the same row object it was given; when IsYosangakuCalc is False, YosanRow is not
    ''' read and may be Nothing, and the amount comes from totalYosangaku, which the caller must
    ''' have set for the current group.
    ''' </summary>
    Private Function SetYosanMeisaiData(ByVal YosanMeisaiRow As CZaiProjectYosanMeisaiData.C_ZaiProjectYosanMeisaiRow, _
                                        ByVal ProjectRow As CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow, _
                                        ByVal ChohyoOrderRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
                                        ByVal YosanRow As CZaiProjectYosanData.C_ZaiProjectYosanRow, _
                                        ByVal IsYosangakuCalc As Boolean) _
                                        As CZaiProjectYosanMeisaiData.C_ZaiProjectYosanMeisaiRow

        'PJ部門内部ID
        YosanMeisaiRow.BumonNaibuID = ProjectRow.BumonNaibuID
        'PJ部門コード
        YosanMeisaiRow.BumonCode = ProjectRow.BumonCode
        'PJ部門名称
        YosanMeisaiRow.BumonName = ProjectRow.BumonName
        '帳表区分
        YosanMeisaiRow.HyoKbn = ChohyoOrderRow.HyoKbn
        '行連番
        YosanMeisaiRow.GyoRenban = ChohyoOrderRow.GyoRenban

        '行区分
        YosanMeisaiRow.RowKbn = ChohyoOrderRow.GyoKbn

        '名称括弧区分(表示用の処理)
        Select Case ChohyoOrderRow.NameKakkoKbn
            ' Any NameKakkoKbn other than 0 to 3 leaves both bracket fields as they were on the
            ' new row.
            Case "0"
                YosanMeisaiRow.MeishoKakkoKbnHidari = ""
                YosanMeisaiRow.MeishoKakkoKbnMigi = ""
            Case "1"
                YosanMeisaiRow.MeishoKakkoKbnHidari = "【"
                YosanMeisaiRow.MeishoKakkoKbnMigi = "】"
            Case "2"
                YosanMeisaiRow.MeishoKakkoKbnHidari = "〔"
                YosanMeisaiRow.MeishoKakkoKbnMigi = "〕"
            Case "3"
                YosanMeisaiRow.MeishoKakkoKbnHidari = "（"
                YosanMeisaiRow.MeishoKakkoKbnMigi = "）"
        End Select

        '予算額
        '引数により予算行の金額を使うか、合算した金額を使うかを判断する
        If IsYosangakuCalc Then
            ' Signs can be flipped twice, once by the budget row's SeifuKbn and again by the
            ' layout row's, so 800 with both marked M gives -800 and then 800.
            If YosanRow.SeifuKbn.Equals(SeifuKbnM) Then
                YosanMeisaiRow.YosanGaku = YosanRow.YosanGaku * -1
            Else
                YosanMeisaiRow.YosanGaku = YosanRow.YosanGaku
            End If
        Else
            YosanMeisaiRow.YosanGaku = totalYosangaku
        End If

        '帳票順表の正負区分がマイナスの場合は符号を反転する
        If ChohyoOrderRow.SeifuKbn = SeifuKbnM Then
            YosanMeisaiRow.YosanGaku = YosanMeisaiRow.YosanGaku * -1
        End If

        '構成比
        If SeizoHiyoKingaku = 0 Then
            ' A zero base would make the Decimal division throw, so the ratio is set to 0 instead.
            YosanMeisaiRow.Koseihi = 0
        Else
            ' The ratio uses the amount after both sign flips and is a percentage passed to
            ' RoundDown with two decimals; 1,234 against a base of 10,000 gives 12.34.
            YosanMeisaiRow.Koseihi = Framework.Library.Math.RoundDown((YosanMeisaiRow.YosanGaku / SeizoHiyoKingaku) * 100, 2)
        End If

        ' With automatic naming the name follows the row kind; with fixed naming it follows the
        ' sign of the final amount, zero counting as positive, so a fixed-name line changes
        ' wording when its amount turns negative.
        If ChohyoOrderRow.NameKbn.Equals(AutoName) Then
            '名称区分が'0'(自動出力)か?
            If ChohyoOrderRow.GyoKbn.Equals(KanjoKamokuKbn) Then
                '行区分が'0'(勘定科目)の以下の処理
                YosanMeisaiRow.KamokuName = ChohyoOrderRow.KamokuHyojiName
            Else
                '行区分が'2'(合計科目)の以下の処理
                YosanMeisaiRow.KamokuName = ChohyoOrderRow.GokeiHyojiName
            End If
        Else
            '名称区分が'1'(固定出力)の以下の処理
            If YosanMeisaiRow.YosanGaku >= 0 Then
                YosanMeisaiRow.KamokuName = ChohyoOrderRow.ShiteiHyojiNameP
            Else
                YosanMeisaiRow.KamokuName = ChohyoOrderRow.ShiteiHyojiNameM
            End If
        End If

        ' Only account rows carry a code, and total rows get a null KamokuCode; for merged groups
        ' the caller sets NKamokuCode separately after this returns.
        If ChohyoOrderRow.GyoKbn.Equals(KanjoKamokuKbn) Then
            YosanMeisaiRow.KamokuCode = ChohyoOrderRow.KamokuCodeChar
        Else
            YosanMeisaiRow.SetKamokuCodeNull()
        End If
        '下線区分
        YosanMeisaiRow.KasenKbn = ChohyoOrderRow.KasenKbn

        YosanMeisaiRow.AmikakeKbn = ChohyoOrderRow.KasenKbn

        Return YosanMeisaiRow
    End Function

End Class
