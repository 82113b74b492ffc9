' Builds the per-tax-rate business classification totals for form VR051 by summarizing slip data
' for each division period. It also holds the helper routines used by the consumption tax
' calculation. For each division judgement row, the main method fetches a summary table through
' ZaiShShohizeiCalcLogicDac. It can fold taxable-sales and price-return rows into one row per
' business-class code, then passes the table to DivideJigyoBunruiCalcVR051. Finally it sums the
' per-division results column by column for each tax-rate code. The remaining helpers pick the
' return form from a period's end date, map form codes "4", "5" and "6" to table names or update
' method names, test for full deduction, round amounts, copy rows and append division rows.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sh.Data

Partial Public Class ZaiShShohizeiCalcLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 事業分類集計計算処理(その０)を実行します。
    ''' </summary>
    ''' <param name="userContext">利用者コンテキスト情報</param>
    ''' <param name="zaiDivideJudgementData">分割判定用Data</param>
    ''' <param name="errorSerialNumber">通番</param>
    ''' <returns>事業分類集計計算書(様式VR051)Dataクラス</returns>
    Public Function DivideJigyoBunruiCalcControlVR051(ByVal userContext As UserContextData, ByVal zaiDivideJudgementData As CZaiDivideJudgementData, ByVal errorSerialNumber() As Integer) As CZaiDivideJigyoBunruiCalcVR051Data

        ' Collects the final output: one row per tax-rate code, added only after every division
        ' has been summed into it.
        Dim ret As New CZaiDivideJigyoBunruiCalcVR051Data
        ' Holds each division's result under the same index as its judgement row, so the final
        ' summing loop can read dataWkAry(i) for each judgement row i.
        Dim dataWkAry(3) As CZaiDivideJigyoBunruiCalcVR051Data ''分割毎の事業分類集計テーブル格納用
        ' The KazeiKbn code that the current filter's totals are written under: either the
        ' taxable-sales code or the price-return code chosen below.
        Dim kazeiKbnWk As Integer

        Dim errorSerialNumberStr As String
        Dim errorSerialNumberStrList() As String

        Dim destRowNew As CZaiDivideJigyoBunruiCalcVR051Data.C_ZaiDivideJigyoBunruiCalcVR051Row
        Dim destRowOld As CZaiDivideJigyoBunruiCalcVR051Data.C_ZaiDivideJigyoBunruiCalcVR051Row
        Dim allTotalShohizeiDenpyoKekkaInfo As CZaiTotalShohizeiDenpyoKekkaInfoData
        Dim zaiZeikomiKingaku As Decimal
        Dim zaiZeigakuKingaku As Decimal
        Dim zaiFurikaegozeinukiKingaku As Decimal
        Dim zaiFurikaeshohizeiKingaku As Decimal
        Dim zaiSonotaKingakku As Decimal
        Dim zaiZeinukiKingaku As Decimal
        '課税区分用 課税売上
        Dim zeiritsuKbnKani As Integer
        '課税区分用 対価の返還
        Dim zeiritsuKbnTaikaHenkan As Integer

        ' The tax-rate code currently being handled, taken in turn from ZeiritsuKubunListVR051 in
        ' both the division loop and the final summing loop.
        Dim zeiritsuKbn As String
        Dim sikibetsuKbnRow As CZaiDivideJudgementData.C_ZaiDivideJudgementRow
        Dim drsZ() As CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow
        Dim drT As CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow
        Dim zaiKomonsakiInfoData As CmmKomonsakiInfoData
        Dim zaiKomonsakiInfoDac As CmmKomonsakiInfoDac

        ' The client settings are read once, and row 0 supplies JigyobunruiKbn and the JigyoKbn
        ' flags used below, so SelectInfo must return at least one row.
        zaiKomonsakiInfoDac = New CmmKomonsakiInfoDac
        zaiKomonsakiInfoData = DirectCast(zaiKomonsakiInfoDac.SelectInfo(userContext.JimushoID, _
                                                                         userContext.Komonsaki.NaibuID, _
                                                                         Nothing, _
                                                                         Nothing, _
                                                                         0), _
                                          CmmKomonsakiInfoData)
        zaiKomonsakiInfoDac = Nothing
        '事業部分類=0：個別対応方式の場合
        If Not zaiKomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn Then

            ' Select Case True takes the first flag that is True, so if JigyoKbn2 and JigyoKbn4
            ' are both set the pair is 12 and 22. The sales code is 10 plus the flag's number and
            ' the return code is 20 plus it.
            Select Case True
                Case zaiKomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyoKbn1
                    '課税売上
                    zeiritsuKbnKani = 11
                    '返還対価
                    zeiritsuKbnTaikaHenkan = 21
                Case zaiKomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyoKbn2
                    '課税売上
                    zeiritsuKbnKani = 12
                    '返還対価
                    zeiritsuKbnTaikaHenkan = 22
                Case zaiKomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyoKbn3
                    '課税売上
                    zeiritsuKbnKani = 13
                    '返還対価
                    zeiritsuKbnTaikaHenkan = 23
                Case zaiKomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyoKbn4
                    '課税売上
                    zeiritsuKbnKani = 14
                    '返還対価
                    zeiritsuKbnTaikaHenkan = 24
                Case zaiKomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyoKbn5
                    '課税売上
                    zeiritsuKbnKani = 15
                    '返還対価
                    zeiritsuKbnTaikaHenkan = 25
                Case zaiKomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyoKbn6
                    ''課税売上
                    zeiritsuKbnKani = 16
                    '返還対価
                    zeiritsuKbnTaikaHenkan = 26
                ' With no flag set, the pair falls back to the same codes as JigyoKbn2.
                Case Else
                    '課税売上 デフォルト値
                    zeiritsuKbnKani = 12
                    '返還対価 デフォルト値
                    zeiritsuKbnTaikaHenkan = 22
            End Select
        End If

        ' Turns the serial numbers into one comma-joined string for the DAC call; for example, {3,
        ' 17} becomes "3,17".
        ReDim errorSerialNumberStrList(errorSerialNumber.Length - 1)
        For j As Integer = 0 To errorSerialNumber.Length - 1
            errorSerialNumberStrList(j) = errorSerialNumber(j).ToString
        Next
        errorSerialNumberStr = String.Join(",", errorSerialNumberStrList)

        ' One pass per division row. Each pass gets a freshly built summary table, so the zeroing
        ' and regrouping below never carry from one division into the next.
        For i As Integer = 0 To zaiDivideJudgementData.C_ZaiDivideJudgement.Count - 1
            sikibetsuKbnRow = zaiDivideJudgementData.C_ZaiDivideJudgement(i)

            ''分割毎に集計テーブル作成
            allTotalShohizeiDenpyoKekkaInfo = New ZaiShShohizeiCalcLogicDac().ShohizeiDenpyoShukeiBase( _
                                                         userContext, _
                                                         sikibetsuKbnRow.DateFrom, _
                                                         sikibetsuKbnRow.DateTo, _
                                                         sikibetsuKbnRow.KessanKbn, _
                                                         errorSerialNumberStr, _
                                                         Nothing, _
                                                         Nothing, _
                                                         0)

            ''課税区分別に集計データ作成
            For zeiritsuKbnC = 0 To ZeiritsuKubunListVR051.Length - 1
                ' Each tax-rate code in ZeiritsuKubunListVR051 is handled on its own; both filters
                ' below combine a KazeiKbn set with this one code.
                zeiritsuKbn = ZeiritsuKubunListVR051(zeiritsuKbnC)

                Dim select10PerKazeiUriage As String
                Dim select10PerTaikaHenkan As String

                ' These are DataTable.Select expressions. The tax-rate code is quoted as a string
                ' literal, while the KazeiKbn list is inserted as written into IN (...).
                select10PerKazeiUriage = String.Format("KazeiKbn IN ({0}) AND ZeiritsuKbn = '{1}'", _
                                                           KazeiUriageKazeiKbn6Shu, zeiritsuKbn)
                select10PerTaikaHenkan = String.Format("KazeiKbn IN ({0}) AND ZeiritsuKbn = '{1}'", _
                                                           TaikaHenkanKazeiKbn6Shu, zeiritsuKbn)

                ' Regrouping happens only when JigyobunruiKbn is False. Otherwise the summary
                ' table reaches DivideJigyoBunruiCalcVR051 exactly as the DAC returned it.
                If Not zaiKomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn Then
                    'SetZ10AreaValuesICに相当

                    For Each areaCriteria As String In New String() {select10PerKazeiUriage, select10PerTaikaHenkan}

                        ' The totals restart for each of the two filters, so taxable sales and
                        ' price returns are accumulated separately.
                        zaiZeikomiKingaku = 0
                        zaiZeinukiKingaku = 0
                        zaiZeigakuKingaku = 0
                        zaiFurikaegozeinukiKingaku = 0
                        zaiFurikaeshohizeiKingaku = 0
                        zaiSonotaKingakku = 0

                        ' Select returns a plain DataRow array; the cast to the typed row array
                        ' lets the typed amount properties be read and cleared.
                        drsZ = CType(CType(allTotalShohizeiDenpyoKekkaInfo.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(areaCriteria), _
                                          CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow()), _
                                          CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow())
                        ' Each matching row's six amounts are added to the totals and the row is
                        ' then cleared, so the value is moved rather than duplicated. For example,
                        ' rows holding 1,000 and 500 tax-included end at 0, and the target row
                        ' receives 1,500.
                        For Each rowZ As CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow In drsZ
                            zaiZeikomiKingaku = zaiZeikomiKingaku + rowZ.ZeikomiKingaku
                            zaiZeinukiKingaku = zaiZeinukiKingaku + rowZ.ZeinukiKingaku

                            zaiZeigakuKingaku = zaiZeigakuKingaku + rowZ.ZeigakuKingaku
                            zaiFurikaegozeinukiKingaku = zaiFurikaegozeinukiKingaku + rowZ.FurikaegozeinukiKingaku
                            zaiFurikaeshohizeiKingaku = zaiFurikaeshohizeiKingaku + rowZ.FurikaeshohizeiKingaku
                            zaiSonotaKingakku = zaiSonotaKingakku + rowZ.SonotaKingakku

                            '課税売上、対価の返還を結果として欲しいので加算が終わった金額を0にする
                            rowZ.ZeikomiKingaku = 0
                            rowZ.ZeinukiKingaku = 0
                            rowZ.ZeigakuKingaku = 0
                            rowZ.FurikaegozeinukiKingaku = 0
                            rowZ.FurikaeshohizeiKingaku = 0
                            rowZ.SonotaKingakku = 0
                        Next

                        ' String equality tells which filter is running. The sales filter writes
                        ' under zeiritsuKbnKani and the return filter under
                        ' zeiritsuKbnTaikaHenkan.
                        If areaCriteria.Equals(select10PerKazeiUriage) Then
                            kazeiKbnWk = zeiritsuKbnKani
                        Else
                            kazeiKbnWk = zeiritsuKbnTaikaHenkan
                        End If

                        ' Looks up the row keyed by the chosen KazeiKbn and the current tax-rate
                        ' code. If that row was itself among the matches, it was just zeroed, so
                        ' overwriting it with the totals counts its amount only once.
                        drT = allTotalShohizeiDenpyoKekkaInfo.C_ZaiTotalShohizeiDenpyoKekkaInfo.FindByKazeiKbnZeiritsuKbn(kazeiKbnWk, zeiritsuKbn)
                        ' When no row has that key, a new one is added with only its two key
                        ' columns set; the amounts are written just after.
                        If drT Is Nothing Then
                            drT = allTotalShohizeiDenpyoKekkaInfo.C_ZaiTotalShohizeiDenpyoKekkaInfo.NewC_ZaiTotalShohizeiDenpyoKekkaInfoRow

                            drT.KazeiKbn = kazeiKbnWk
                            drT.ZeiritsuKbn = zeiritsuKbn

                            allTotalShohizeiDenpyoKekkaInfo.C_ZaiTotalShohizeiDenpyoKekkaInfo.AddC_ZaiTotalShohizeiDenpyoKekkaInfoRow(drT)
                        End If

                        ' The totals are assigned rather than added, so the target row ends up
                        ' holding exactly the sum of the rows matched by this filter.
                        With drT
                            .ZeikomiKingaku = zaiZeikomiKingaku
                            .ZeinukiKingaku = zaiZeinukiKingaku

                            .ZeigakuKingaku = zaiZeigakuKingaku
                            .FurikaegozeinukiKingaku = zaiFurikaegozeinukiKingaku
                            .FurikaeshohizeiKingaku = zaiFurikaeshohizeiKingaku
                            .SonotaKingakku = zaiSonotaKingakku
                        End With
                    Next
                End If
            Next

            '分割毎に集計テーブル作成
            dataWkAry(i) = DivideJigyoBunruiCalcVR051(userContext, allTotalShohizeiDenpyoKekkaInfo, zaiDivideJudgementData.C_ZaiDivideJudgement(i))

        Next

        '課税区分毎に集計データ作成
        For zeiritsuKbnC = 0 To ZeiritsuKubunListVR051.Length - 1
            ' The final pass builds one output row per tax-rate code, in list order, summing 17
            ' amount columns across every division.
            destRowNew = ret.C_ZaiDivideJigyoBunruiCalcVR051.NewC_ZaiDivideJigyoBunruiCalcVR051Row

            zeiritsuKbn = ZeiritsuKubunListVR051(zeiritsuKbnC)
            destRowNew.ZeiritsuKbn = zeiritsuKbn

            ' Walks the divisions in judgement-row order. For example, if two divisions give 300
            ' and 200 in JigyoBunrui_KazeiUriage1 for one code, the output row holds 500.
            For i As Integer = 0 To zaiDivideJudgementData.C_ZaiDivideJudgement.Count - 1

                ' The first row of division i with the same ZeiritsuKbn supplies the amounts, so
                ' each division's table needs a row for every listed code.
                destRowOld = (From row In dataWkAry(i).C_ZaiDivideJigyoBunruiCalcVR051 _
                                 Where row.ZeiritsuKbn = zeiritsuKbn _
                                 ).FirstOrDefault

                ' Each column is accumulated onto the new row, starting from the value the new row
                ' holds when created.
                destRowNew.JigyoBunrui_KazeiUriage1 = destRowNew.JigyoBunrui_KazeiUriage1 + destRowOld.JigyoBunrui_KazeiUriage1
                destRowNew.JigyoBunrui_KazeiUriage2 = destRowNew.JigyoBunrui_KazeiUriage2 + destRowOld.JigyoBunrui_KazeiUriage2
                destRowNew.JigyoBunrui_KazeiUriage3 = destRowNew.JigyoBunrui_KazeiUriage3 + destRowOld.JigyoBunrui_KazeiUriage3
                destRowNew.JigyoBunrui_KazeiUriage4 = destRowNew.JigyoBunrui_KazeiUriage4 + destRowOld.JigyoBunrui_KazeiUriage4
                destRowNew.JigyoBunrui_KazeiUriage5 = destRowNew.JigyoBunrui_KazeiUriage5 + destRowOld.JigyoBunrui_KazeiUriage5
                destRowNew.JigyoBunrui_KazeiUriage6 = destRowNew.JigyoBunrui_KazeiUriage6 + destRowOld.JigyoBunrui_KazeiUriage6
                destRowNew.JigyoBunrui_GokeiKazeiUriage = destRowNew.JigyoBunrui_GokeiKazeiUriage + destRowOld.JigyoBunrui_GokeiKazeiUriage
                destRowNew.JigyoBunrui_SonotaKazeiUriage = destRowNew.JigyoBunrui_SonotaKazeiUriage + destRowOld.JigyoBunrui_SonotaKazeiUriage
                destRowNew.JigyoBunrui_Shohizei1 = destRowNew.JigyoBunrui_Shohizei1 + destRowOld.JigyoBunrui_Shohizei1
                destRowNew.JigyoBunrui_Shohizei2 = destRowNew.JigyoBunrui_Shohizei2 + destRowOld.JigyoBunrui_Shohizei2
                destRowNew.JigyoBunrui_Shohizei3 = destRowNew.JigyoBunrui_Shohizei3 + destRowOld.JigyoBunrui_Shohizei3
                destRowNew.JigyoBunrui_Shohizei4 = destRowNew.JigyoBunrui_Shohizei4 + destRowOld.JigyoBunrui_Shohizei4
                destRowNew.JigyoBunrui_Shohizei5 = destRowNew.JigyoBunrui_Shohizei5 + destRowOld.JigyoBunrui_Shohizei5
                destRowNew.JigyoBunrui_Shohizei6 = destRowNew.JigyoBunrui_Shohizei6 + destRowOld.JigyoBunrui_Shohizei6
                destRowNew.JigyoBunrui_GokeiShouhizei = destRowNew.JigyoBunrui_GokeiShouhizei + destRowOld.JigyoBunrui_GokeiShouhizei
                destRowNew.JigyoBunrui_SonotaShohizei = destRowNew.JigyoBunrui_SonotaShohizei + destRowOld.JigyoBunrui_SonotaShohizei
                destRowNew.JigyoBunrui_SonotaShohizei_Add = destRowNew.JigyoBunrui_SonotaShohizei_Add + destRowOld.JigyoBunrui_SonotaShohizei_Add
            Next
            ' The row is added only after all divisions are summed, so ret never holds a partial
            ' row.
            ret.C_ZaiDivideJigyoBunruiCalcVR051.AddC_ZaiDivideJigyoBunruiCalcVR051Row(destRowNew)
        Next

        Return ret
    End Function

    ''' <summary>
    ''' マイナスの金額を「0」へ変換する
    ''' </summary>
    ''' <param name="kingaku">対象の金額</param>
    ''' <returns>0未満なら0、それ以外は対象の金額</returns>
    Private Function minusToZero(ByVal kingaku As Decimal) As Decimal
        Dim ret As Decimal

        ' Examples: -300 gives 0, while 0 and 1,200 are returned unchanged.
        If kingaku < 0 Then
            ret = 0
        Else
            ret = kingaku
        End If

        Return ret
    End Function

    ''' <summary>
    ''' 指定された期間(自月～至月)に対応する、消費税申告書様式を返します。
    ''' </summary>
    ''' <param name="fromMonth">自月</param>
    ''' <param name="toMonth">至月</param>
    ''' <param name="kiKbn">期間区分(本課税期間 or 連続課税期間)</param>
    ''' <param name="tsukisuData">月数用テーブル</param>
    ''' <returns>指定された期間に対応する、消費税申告書様式区分</returns>
    Private Function GetShohizeiShinkokushoYoshiki(ByVal fromMonth As Integer, ByVal toMonth As Integer, ByVal kiKbn As ZaiFwConst.KiKbn, ByVal tsukisuData As CZaiTsukisuData) As ZaiShConst.ShinkokushoYoshikiKbn

        '期間From
        Dim periodFrom As Date = DirectCast(tsukisuData.C_ZaiTsukisu.Select(String.Format("Tsuki = {0} AND KiKbn = {1}",
                                                                                fromMonth, CType(kiKbn, String)))(0), CZaiTsukisuData.C_ZaiTsukisuRow).KikanFrom

        '期間To
        Dim periodTo As Date = DirectCast(tsukisuData.C_ZaiTsukisu.Select(String.Format("Tsuki = {0} AND KiKbn = {1}",
                                                                                toMonth, CType(kiKbn, String)))(0), CZaiTsukisuData.C_ZaiTsukisuRow).KikanTo

        ' periodFrom is KikanFrom of the first row matching fromMonth, and periodTo is KikanTo of
        ' the first row matching toMonth, both under the same KiKbn; a month with no row makes the
        ' (0) index throw. The form is chosen by periodTo, testing the newest cutoff first, so a
        ' late end date returns before any older cutoff is tested.
        If periodTo >= #10/1/2023# Then
            '令和5年10月1日以降
            Return ZaiShConst.ShinkokushoYoshikiKbn.Hon30Kou
        ElseIf periodTo >= #10/1/2019# Then
            '改正法施行以降
            Return ZaiShConst.ShinkokushoYoshikiKbn.Hon26Kou
        End If

        ' Below the two newest cutoffs, a periodTo on or after this third cutoff gives
        ' Hon23kouKikansetto whatever the start date is.
        If periodTo >= #10/1/2015# Then

            Return ZaiShConst.ShinkokushoYoshikiKbn.Hon23kouKikansetto
        Else
            ' Only periods ending before the third cutoff reach here, and only this branch looks
            ' at periodFrom. A start before its cutoff gives Hon19kou; any later start gives
            ' Hon19kou2.
            If periodFrom < #4/1/2015# Then
                Return ZaiShConst.ShinkokushoYoshikiKbn.Hon19kou
            Else
                Return ZaiShConst.ShinkokushoYoshikiKbn.Hon19kou2
            End If
        End If

    End Function

    ''' <summary>
    ''' 消費税納税額計算報告書（本則課税用）の総括表テーブル更新メソッド名を返す
    ''' </summary>
    ''' <param name="shinkokushoKubun">申告書様式区分</param>
    ''' <returns>消費税納税額計算報告書（本則課税用）の総括表テーブル更新メソッド名</returns>
    Private Function GetShzShohizeiUpdateMethodNameHonsoku(ByVal shinkokushoKubun As String) As String

        ' Form codes "6", "5" and "4" map to the Ippan update method names. For example, "5"
        ' returns "SetShzVR030TableIppan".
        Dim updateMethodNameList As New Dictionary(Of String, String)
        updateMethodNameList.Add("6", "SetShzVR051TableIppan")
        updateMethodNameList.Add("5", "SetShzVR030TableIppan")
        updateMethodNameList.Add("4", "SetShz10PerTableIppan")

        Dim ret As String = String.Empty
        ' An unlisted code raises NotImplementedException instead of returning the empty default
        ' held in ret.
        If Not updateMethodNameList.Keys.Contains(shinkokushoKubun) Then
            Throw New NotImplementedException("本メソッドで未対応の申告書様式区分が指定されました")
        End If

        ret = updateMethodNameList(shinkokushoKubun)
        updateMethodNameList = Nothing

        Return ret
    End Function

    ''' <summary>
    ''' 消費税納税額計算報告書（簡易課税用）の総括表テーブル更新メソッド名を返す
    ''' </summary>
    ''' <param name="shinkokushoKubun">申告書様式区分</param>
    ''' <returns>消費税納税額計算報告書（簡易課税用）の総括表テーブル更新メソッド名</returns>
    Private Function GetShzShohizeiUpdateMethodNameKani(ByVal shinkokushoKubun As String) As String

        ' Uses the same form codes as the Honsoku version but maps them to the Kani-suffixed
        ' names; the two tables must list the same codes for both paths to support a form.
        Dim updateMethodNameList As New Dictionary(Of String, String)
        updateMethodNameList.Add("6", "SetShzVR051TableKani")
        updateMethodNameList.Add("5", "SetShzVR030TableKani")
        updateMethodNameList.Add("4", "SetShz10PerTableKani")

        Dim ret As String = String.Empty
        If Not updateMethodNameList.Keys.Contains(shinkokushoKubun) Then
            Throw New NotImplementedException("本メソッドで未対応の申告書様式区分が指定されました")
        End If

        ret = updateMethodNameList(shinkokushoKubun)
        updateMethodNameList = Nothing

        Return ret
    End Function

    ''' <summary>
    ''' 消費税納税額計算報告書（本則課税）の総括表テーブル(ZaiT_Shz〇〇)の更新に必要なDataSetを作成するメソッド
    ''' </summary>
    ''' <param name="shinkokushoKubun">申告書様式区分</param>
    ''' <param name="calcData">ZaiShHonsokuCalcDataクラス</param>
    ''' <returns>消費税納税額計算報告書（本則課税）の総括表テーブル更新に必要なDataSet</returns>
    Private Function CreateShzShohizeiUpdateDataHonsoku(ByVal shinkokushoKubun As String, calcData As ZaiShHonsokuCalcData) As DataSet
        Dim ret As New DataSet
        ' The base table from ShzBaseDs is merged first, then every table named for the form,
        ' giving one DataSet for the update.
        ret.Merge(calcData.ShzBaseDs.Tables(TableNameShzBase))

        Dim tblNames() As String = Nothing

        ' Form codes match those of GetShzShohizeiUpdateMethodNameHonsoku: "4" uses
        ' Get10PerTableNames, "5" GetVR030TableNames and "6" GetVR051TableNames. Any other code
        ' throws before anything is returned.
        If "4".Equals(shinkokushoKubun) Then
            tblNames = calcData.Get10PerTableNames
        ElseIf "5".Equals(shinkokushoKubun) Then
            tblNames = calcData.GetVR030TableNames
        ElseIf "6".Equals(shinkokushoKubun) Then
            tblNames = calcData.GetVR051TableNames
        Else
            Throw New NotImplementedException("本メソッドで未対応の申告書様式区分が指定されました")
        End If

        '該当する申告書様式のテーブルを一括でDataSetへ格納
        For Each name As String In tblNames
            ' GetMatchDataSetProperty turns each table name into the calcData member that is
            ' merged here.
            ret.Merge(calcData.GetMatchDataSetProperty(name))
        Next

        Return ret
    End Function

    ''' <summary>
    ''' 消費税納税額計算報告書（簡易課税）の総括表テーブル(ZaiT_Shz〇〇)の更新に必要なDataSetを作成するメソッド
    ''' </summary>
    ''' <param name="shinkokushoKubun">申告書様式区分</param>
    ''' <param name="shzBasicInfo">Shz基本情報(ZaiT_Shz)DataTable</param>
    ''' <param name="calcData">ZaiShKanniCalcDataクラス</param>
    ''' <returns>消費税納税額計算報告書（簡易課税）の総括表テーブル更新に必要なDataSet</returns>
    Private Function CreateShzShohizeiUpdateDataKani(ByVal shinkokushoKubun As String, shzBasicInfo As DataTable, calcData As ZaiShKanniCalcData) As DataSet
        Dim ret As New DataSet
        ' Differs from the Honsoku version only in taking the base table from the caller rather
        ' than from calcData.
        ret.Merge(shzBasicInfo)

        Dim tblNames() As String = Nothing

        ' Uses the same code-to-table-name mapping as CreateShzShohizeiUpdateDataHonsoku, with the
        ' same exception for unlisted codes.
        If "4".Equals(shinkokushoKubun) Then
            tblNames = calcData.Get10PerTableNames
        ElseIf "5".Equals(shinkokushoKubun) Then
            tblNames = calcData.GetVR030TableNames
        ElseIf "6".Equals(shinkokushoKubun) Then
            tblNames = calcData.GetVR051TableNames
        Else
            Throw New NotImplementedException("本メソッドで未対応の申告書様式区分が指定されました")
        End If

        '該当する申告書様式のテーブルを一括でDataSetへ格納
        For Each name As String In tblNames
            ret.Merge(calcData.GetMatchDataSetProperty(name))
        Next

        Return ret
    End Function


    ''' <summary>
    ''' 指定された税率区分が小計の集計対象となるかを返します。
    ''' </summary>
    ''' <param name="zeiritsuKbn">対象の税率区分</param>
    ''' <returns>集計対象ならTrue、それ以外はFalse</returns>
    Private Function IsShokeiTargetKazeiKubun(ByVal zeiritsuKbn As String) As Boolean

        ' A plain membership test against ShokeiTargetZeiritsuKubunList10Per.
        If ShokeiTargetZeiritsuKubunList10Per.Contains(zeiritsuKbn) Then

            Return True
        Else

            Return False
        End If

    End Function

    ''' <summary>
    ''' 指定された税率区分が様式VR051の小計の集計対象となるかを返します。
    ''' </summary>
    ''' <param name="zeiritsuKbn">対象の税率区分</param>
    ''' <returns>集計対象ならTrue、それ以外はFalse</returns>
    Private Function IsShokeiTargetKazeiKubunVR051(ByVal zeiritsuKbn As String) As Boolean

        ' The same test as IsShokeiTargetKazeiKubun, but against the VR051 list, so a code can
        ' count for one form and not the other.
        If ShokeiTargetZeiritsuKubunListVR051.Contains(zeiritsuKbn) Then

            Return True
        Else

            Return False
        End If

    End Function

    ''' <summary>
    ''' 5億円を超えておらず、かつ課税売上割合が95％以上の場合に全額控除と判定します。
    ''' </summary>
    ''' <param name="shohizeiUserContext">消費税コンテキスト</param>
    ''' <param name="shinkokushoKubun">申告書様式区分</param>
    ''' <param name="shinkokushoIppanData">投入情報テーブル</param>
    ''' <param name="komoku1Kingaku">控除項目1</param>
    ''' <param name="komoku2Kingaku">控除項目2</param>
    ''' <param name="kazeiUriageWariaiPercent">課税売上割合(％)</param>
    ''' <param name="menzeiuriage">免税売上</param>
    ''' <returns>全額控除が行われる場合Trueを返します</returns>
    Private Function IsZengakuKojo(shohizeiUserContext As UserContextData, shinkokushoKubun As Integer, shinkokushoIppanData As DataTable, komoku1Kingaku As Decimal, komoku2Kingaku As Decimal, kazeiUriageWariaiPercent As Decimal, menzeiuriage As Decimal) As Boolean
        Dim retValue As Boolean = False

        ''5億円に到達しているか判定
        Dim avmShohizeiPath As String = String.Format("Shz.DataAccess{0}.dll", shohizeiUserContext.SubSystemVersion)

        Dim shz As Object = InstanceUtil.CreateInstance(avmShohizeiPath, "ShzDacCommon")
        ' The first row of shinkokushoIppanData supplies the return kind and both the interim and
        ' taxable period bounds, so the table must hold at least one row with those columns.
        Dim is5okuOver As Boolean = InstanceUtil.ExcuteInstanceMethod(shz, "Check5OkuOver", _
                                                                      shohizeiUserContext, _
                                                                      shinkokushoIppanData.Rows(0)("ShinkokushoKbn"), _
                                                                      shinkokushoIppanData.Rows(0)("FromChukanShinkokuKikan"), _
                                                                      shinkokushoIppanData.Rows(0)("ToChukanShinkokuKikan"), _
                                                                      shinkokushoIppanData.Rows(0)("FromKazeiKikan"), _
                                                                      shinkokushoIppanData.Rows(0)("ToKazeiKikan"), _
                                                                      komoku1Kingaku, _
                                                                      komoku2Kingaku, _
                                                                      menzeiuriage)
        shz = Nothing

        ' Both conditions must hold: the limit is not exceeded and the ratio is at least 95. For
        ' example, 95 with no overrun gives True, while 94.9, or any overrun, gives False.
        If is5okuOver = False AndAlso 95 <= kazeiUriageWariaiPercent Then
            retValue = True
        End If

        Return retValue
    End Function

#Region "列Bool値を一括設定"
    ''' <summary>
    ''' 行のBool型の列すべてに任意の値を設定する
    ''' </summary>
    ''' <param name="targetRow">対象の行</param>
    ''' <param name="boolColumnNameArray">値を設定する列すべて</param>
    ''' <param name="initialValue">設定する値</param>
    Private Sub SetColumnBoolValuesAll(ByVal targetRow As DataRow, _
                                       ByVal boolColumnNameArray() As String, _
                                       ByVal initialValue As Boolean)
        ' Builds one value per column name, all equal to initialValue, so SetColumnValues receives
        ' a value array as long as the name array; an empty name array yields an empty value
        ' array.
        Dim inputArray() As Boolean = Enumerable.Repeat(initialValue, boolColumnNameArray.Count).ToArray

        SetColumnValues(targetRow, boolColumnNameArray, inputArray)
    End Sub
#End Region

#Region "1000未満切り下げ"
    ''' <summary>
    ''' 渡された値の1000未満を切り下げた値を返します。
    ''' </summary>
    ''' <param name="originalValue">対象値</param>
    ''' <returns>1000未満を切り下げた値</returns>
    Private Function RoundDownUnder1000(ByVal originalValue As Decimal) As Decimal

        ' Truncates at the thousands digit; for example, 12,345 becomes 12,000.
        RoundDownUnder1000 = Math.RoundDown(originalValue, -3)

    End Function
#End Region

#Region "円を千円へ変換"
    ''' <summary>
    ''' 渡された値を千円単位に変換し、四捨五入した結果を返します。
    ''' </summary>
    ''' <param name="originalValue">対象値</param>
    ''' <returns>千円単位に変換し、四捨五入した値</returns>
    Private Function ConvertUnit1000Yen(ByVal originalValue As Decimal) As Decimal

        ' Dividing first turns yen into thousands, then rounding to 0 digits gives the result. For
        ' example, 12,500 becomes 12.5 and then 13, while 12,499 becomes 12.
        ConvertUnit1000Yen = Math.ToHalfAjust(originalValue / 1000, 0)

    End Function
#End Region

    ''' <summary>
    ''' コピー元の行の内容をコピー先の行へコピーする
    ''' </summary>
    ''' <param name="destRow">コピー先の行</param>
    ''' <param name="srcRow">コピー元の行</param>
    ''' <param name="destSrcColumnMappingList">コピー先の列名とコピー元の列名の組み合わせリスト
    ''' Keyにコピー先の列名、Valueにコピー元の列名を格納する</param>
    ''' <param name="lastUpdateUserID">更新者ID</param>
    Private Sub CopyRowData(ByVal destRow As DataRow, _
                            ByVal srcRow As DataRow, _
                            ByVal destSrcColumnMappingList As Dictionary(Of String, String), _
                            ByVal lastUpdateUserID As String)

        Dim destCol As String
        Dim srcCol As String
        Dim newVal As Object

        ' Every key of the mapping is a destination column. A non-empty value names the source
        ' column, whose value, DBNull included, is written as is.
        For Each destCol In destSrcColumnMappingList.Keys
            srcCol = destSrcColumnMappingList(destCol)
            newVal = DBNull.Value
            If Not String.IsNullOrEmpty(srcCol) Then
                newVal = srcRow(srcCol)
            Else
                '初期値を設定
                Select Case destRow.Table.Columns(destCol).DataType
                    ' With no source column, Boolean columns get False and every other type,
                    ' Decimal included, gets DBNull.
                    Case GetType(Boolean)
                        newVal = False
                    Case GetType(Decimal)
                        newVal = DBNull.Value
                    Case Else
                        newVal = DBNull.Value
                End Select
            End If
            ' A destination or source name that is not in its table makes the DataRow indexer
            ' throw.
            destRow(destCol) = newVal
        Next destCol

        ' This is set after the loop, so it overrides any mapping that also names
        ' LastUpdateUserID; destRow must have that column.
        destRow("LastUpdateUserID") = lastUpdateUserID
    End Sub

    ''' <summary>
    ''' 個別対応方式の場合に分割判定ワークにデータを設定します
    ''' </summary>
    ''' <param name="destDt">格納先のデータテーブル</param>
    ''' <param name="kikan">期間区分</param>
    ''' <param name="dateFrom">集計開始日</param>
    ''' <param name="dateTo">集計終了日</param>
    ''' <param name="KessanKbn">決算区分</param>
    ''' <param name="shohizeiShoriHoho">消費税処理方法</param>
    ''' <param name="kikansetKbn">期間短縮区分</param>
    Private Sub DivideJudgementWorkAddRow(ByVal destDt As DataTable, ByVal kikan As Integer, ByVal dateFrom As Date, ByVal dateTo As Date, ByVal KessanKbn As String, ByVal shohizeiShoriHoho As String, ByVal kikansetKbn As String)
        ' The untyped table must have all six columns named below, and the row is appended only
        ' after every value is set.
        Dim destRow As DataRow = destDt.NewRow

        '期間(1:本課税期間、2:連続課税期間)
        destRow("Kikan") = kikan
        '期間From
        destRow("DateFrom") = dateFrom
        '期間To
        destRow("DateTo") = dateTo
        '決算区分
        destRow("KessanKbn") = KessanKbn
        '消費税処理方法
        destRow("ShohizeiShoriHoho") = shohizeiShoriHoho
        '期間短縮区分
        destRow("KikansetKbn") = kikansetKbn

        destDt.Rows.Add(destRow)

    End Sub

    ''' <summary>
    ''' 事業部分類集計において分割判定Rowを作成します
    ''' </summary>
    ''' <param name="destDt">格納先のデータテーブル</param>
    ''' <param name="Kikan">期間区分</param>
    ''' <param name="dateFrom">集計開始日</param>
    ''' <param name="dateTo">集計終了日</param>
    ''' <param name="KessanKbn">決算区分</param>
    ''' <param name="ShohizeiShoriHoho">消費税処理方法</param>
    Private Sub DivideJudgementAddRow(ByVal destDt As CZaiDivideJudgementData, ByVal Kikan As Integer, ByVal dateFrom As Date, ByVal dateTo As Date, ByVal KessanKbn As String, ByVal ShohizeiShoriHoho As String)

        ' This typed counterpart has no KikansetKbn. Rows added here are the division rows that
        ' DivideJigyoBunruiCalcControlVR051 walks, reading DateFrom, DateTo and KessanKbn from
        ' each, and the order of addition sets each row's index there.
        Dim destRow As CZaiDivideJudgementData.C_ZaiDivideJudgementRow = destDt.C_ZaiDivideJudgement.NewC_ZaiDivideJudgementRow
        destRow.Kikan = Kikan
        destRow.DateFrom = dateFrom
        destRow.DateTo = dateTo
        destRow.KessanKbn = KessanKbn
        destRow.ShohizeiShoriHoho = ShohizeiShoriHoho

        destDt.C_ZaiDivideJudgement.AddC_ZaiDivideJudgementRow(destRow)

    End Sub

End Class
