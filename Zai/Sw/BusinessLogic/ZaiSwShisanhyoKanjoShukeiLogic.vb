' Builds the data for one month of the asset-table account summary. GetData loads the summary rows
' for the selected period, tidies the display names of rows with KamokuKbn '1', and totals the
' debit and credit movements of the rows linked to the "RangeGenkin" accounts. It then fetches the
' journal total for the month's date range and adds a single balance-check row comparing the
' "Shisan" total row with the "Fusaijunsisan" total row. Each step reads or fills the same result
' object, so later steps select from the summary dataset loaded first.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
''' <summary>
''' 資産表勘定科目集計のビジネスロジック
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.2.1")> _
Public Class ZaiSwShisanhyoKanjoShukeiLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' データ取得処理
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="kiKbn">期区分</param>
    ''' <param name="kessanUmuKbn">決算有無区分</param>
    ''' <param name="month">月数</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetData( _
                    ByVal userContext As UserContextData, _
                    ByVal kiKbn As ZaiFwConst.KiKbn, _
                    ByVal kessanUmuKbn As String, _
                    ByVal month As Integer) As ZaiSwShisanhyoKanjoShukeiResultData
        Dim dac As New ZaiSwShisanhyoKanjoShukeiDac
        Dim result As New ZaiSwShisanhyoKanjoShukeiResultData

        '単月対応 start
        Dim tsukiLogic As New ZaiFwTsukisuCalcLogic
        Dim tsukisu As Integer = 0
        Dim dtFrom As DateTime
        Dim dtTo As DateTime
        '【固定資産】受領済未使用利息が0でも、連携する金額が含まれている場合
        Dim RangeGenkin_ds As ZaiKanjoKamokuData
        Dim renkeiArray As CZaiShisanhyoKanjoShukeiData.C_ZaiShisanhyoKanjoShukeiRow()
        '単月対応 end

        Dim FusaiJunshisanDr As CZaiShisanhyoKanjoShukeiData.C_ZaiShisanhyoKanjoShukeiRow()
        Dim ShisanDr As CZaiShisanhyoKanjoShukeiData.C_ZaiShisanhyoKanjoShukeiRow()
        Dim FusaiJunshisan_ds As ZaiGokeiKamokuData
        Dim Shisan_ds As ZaiGokeiKamokuData
        Dim Dr As CZaiBalanceCheckData.C_ZaiBalanceCheckRow
        Dim ZaiFwKanjoKamokuLogic As ZaiFwKanjoKamokuLogic

        '単月対応 start
        Dim tsukisu_KozaTsukiFrom As Integer
        'DBから月数(実数)を取得する
        tsukisu_KozaTsukiFrom = tsukiLogic.ConvertTsukiToTsukisu(userContext, kiKbn, month)
        ' The period code passed to the query is "0" only for Zenki and "1" for every other kiKbn.
        ' The month count comes from ConvertTsukiToTsukisu, not the raw month argument.
        If kiKbn = ZaiFwConst.KiKbn.Zenki Then
            '選択月が13の場合、期間が前期の期首となっているデータをセットする
            result.ShisanhyoKanjoShukeiDs = dac.ShisanhyoSelect(userContext, "0", kessanUmuKbn, tsukisu_KozaTsukiFrom)
        Else
            result.ShisanhyoKanjoShukeiDs = dac.ShisanhyoSelect(userContext, "1", kessanUmuKbn, tsukisu_KozaTsukiFrom)
        End If

        'format "　" and " " in 勘定科目名
        For Each RangeGenkin_Dr As DataRow In result.ShisanhyoKanjoShukeiDs.C_ZaiShisanhyoKanjoShukei.Select("KamokuKbn = '1'")
            ' Both half-width and full-width spaces are removed before EqualizeText spreads the
            ' name to width 16. This way any padding already stored does not add to the new
            ' padding.
            Dim FormatString As String = NullReplace.NStr(RangeGenkin_Dr.Item("KamokuHyojiName")).Replace(" ", "").Replace("　", "")
            RangeGenkin_Dr.Item("KamokuHyojiName") = Framework.Library.Strings.EqualizeText(FormatString, 16)
        Next


        ''Create Object from Zai.Fw.BusinessLogic
        Dim gokeiKamoku As New ZaiFwGokeiKamokuLogic
        ZaiFwKanjoKamokuLogic = New ZaiFwKanjoKamokuLogic

        '【固定資産】受領済未使用利息が0でも、連携する金額が含まれている場合
        RangeGenkin_ds = ZaiFwKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeGenkin")
        ' If no "RangeGenkin" account is defined, or none of its YosoKbn values appear in the
        ' summary, NyukinTotal and ShukkinTotal are set to 0 rather than left unset.
        If RangeGenkin_ds.M_ZaiKanjoKamoku.Rows.Count > 0 Then
            Dim temp As ArrayList = New ArrayList()
            For Each RangeGenkin_Dr As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow In RangeGenkin_ds.M_ZaiKanjoKamoku.Rows
                temp.Add(RangeGenkin_Dr.YosoKbn)
            Next
            ' The values are joined with "','" so that, inside the quotes of the filter below,
            ' they form an IN list. For example, YosoKbn values A and B give "A','B", and the
            ' filter becomes YosoKbn in ('A','B').
            Dim RangeGenkin_String As String = Join(CType(temp.ToArray(GetType(String)), String()), "','")
            renkeiArray = CType(result.ShisanhyoKanjoShukeiDs.C_ZaiShisanhyoKanjoShukei.Select(String.Format("YosoKbn in ('{0}')", RangeGenkin_String)), CZaiShisanhyoKanjoShukeiData.C_ZaiShisanhyoKanjoShukeiRow())

            ''Shukkin, Nyukkin
            If renkeiArray.Length > 0 Then
                ' The totals are reset before adding. NyukinTotal gathers the debit movement
                ' (KariHassei) and ShukkinTotal gathers the credit movement (KashiHassei) of every
                ' linked row.
                result.NyukinTotal = 0 : result.ShukkinTotal = 0
                For Each renkeiDr As CZaiShisanhyoKanjoShukeiData.C_ZaiShisanhyoKanjoShukeiRow In renkeiArray
                    result.NyukinTotal += renkeiDr.KariHassei
                    result.ShukkinTotal += renkeiDr.KashiHassei
                Next
            Else
                result.NyukinTotal = 0 : result.ShukkinTotal = 0
            End If
        Else
            result.NyukinTotal = 0 : result.ShukkinTotal = 0
        End If

        '//	期間文字列取得
        dtFrom = tsukiLogic.GetTsukiFromDate(userContext, kiKbn, month)
        dtTo = tsukiLogic.GetTsukiToDate(userContext, kiKbn, month)
        Dim KessanUmu_kbn As String
        ' When the month count is 13, the journal total is queried with kessan flag "2" whatever
        ' the caller passed. For any other month, the caller's flag is used.
        If tsukisu_KozaTsukiFrom = 13 Then
            KessanUmu_kbn = "2"
        Else
            KessanUmu_kbn = kessanUmuKbn
        End If
        ''Tổng phát sinh
        If tsukisu_KozaTsukiFrom = 13 AndAlso kessanUmuKbn = "0" Then
            result.Total = 0
        Else
            result.Total = dac.ShiwakeTotalSelect(userContext, KessanUmu_kbn, dtFrom, dtTo)
        End If

        Shisan_ds = gokeiKamoku.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Shisan")
        FusaiJunshisan_ds = gokeiKamoku.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Fusaijunsisan")

        result.BalanceCheckDs = New CZaiBalanceCheckData
        Dr = result.BalanceCheckDs.C_ZaiBalanceCheck.NewC_ZaiBalanceCheckRow
        ' Only the first total-account row's YosoKbn is used, and only the first matching summary
        ' row is read. If there is no definition or no match, both balances are 0.
        If Shisan_ds.M_ZaiGokeiKamoku.Rows.Count > 0 Then
            ShisanDr = CType(result.ShisanhyoKanjoShukeiDs.C_ZaiShisanhyoKanjoShukei.Select(String.Format("YosoKbn = '{0}'", Shisan_ds.M_ZaiGokeiKamoku(0).YosoKbn)), CZaiShisanhyoKanjoShukeiData.C_ZaiShisanhyoKanjoShukeiRow())
            If ShisanDr.Length > 0 Then
                Dr.Shisannobu1 = ShisanDr(0).ZengetsuZandaka
                Dr.Shisannobu2 = ShisanDr(0).TogetsuZandaka
            Else
                Dr.Shisannobu1 = 0
                Dr.Shisannobu2 = 0
            End If
        Else
            Dr.Shisannobu1 = 0
            Dr.Shisannobu2 = 0
        End If
        If FusaiJunshisan_ds.M_ZaiGokeiKamoku.Rows.Count > 0 Then
            FusaiJunshisanDr = CType(result.ShisanhyoKanjoShukeiDs.C_ZaiShisanhyoKanjoShukei.Select(String.Format("YosoKbn = '{0}'", FusaiJunshisan_ds.M_ZaiGokeiKamoku(0).YosoKbn)), CZaiShisanhyoKanjoShukeiData.C_ZaiShisanhyoKanjoShukeiRow())
            If FusaiJunshisanDr.Length > 0 Then
                Dr.FusaiJunshisannobu1 = FusaiJunshisanDr(0).ZengetsuZandaka
                Dr.FusaiJunshisannobu2 = FusaiJunshisanDr(0).TogetsuZandaka
            Else
                Dr.FusaiJunshisannobu1 = 0
                Dr.FusaiJunshisannobu2 = 0
            End If
        Else
            Dr.FusaiJunshisannobu1 = 0
            Dr.FusaiJunshisannobu2 = 0
        End If
        ' The difference is Shisan minus FusaiJunshisan for the previous-month and current-month
        ' balances. For example, 1000 and 900 give a Sagaku of 100 and BalanceErrorKbn 1.
        ' BalanceErrorKbn is 0 only when both differences are exactly 0.
        Dr.Sagaku1 = Dr.Shisannobu1 - Dr.FusaiJunshisannobu1
        Dr.Sagaku2 = Dr.Shisannobu2 - Dr.FusaiJunshisannobu2
        If Dr.Sagaku1 = 0 AndAlso Dr.Sagaku2 = 0 Then
            Dr.BalanceErrorKbn = 0
        Else
            Dr.BalanceErrorKbn = 1
        End If
        '//	月
        Dr.Tsuki = month
        '//	データ追加
        result.BalanceCheckDs.C_ZaiBalanceCheck.AddC_ZaiBalanceCheckRow(Dr)

        '単月対応 end
        'Release Object
        RangeGenkin_ds.Dispose() : Shisan_ds.Dispose() : FusaiJunshisan_ds.Dispose()

        Return result
    End Function

End Class
