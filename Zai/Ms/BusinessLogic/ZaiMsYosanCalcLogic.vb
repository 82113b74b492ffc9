' Converts budget amounts between an annual NenYosanGaku and the twelve columns YosanGaku1 to
' YosanGaku12, working on BumonKamokuYosanDs or KamokuYosanDs as chosen by bumonKbn.
' NenkanToTsukigakuCalc asks ZaiFwTsukisuCalcLogic which months are valid for the given kikbn,
' spreads the first row's annual amount over them, and zeroes the other months.
' TsukigakuToNenkanGoukeiCalc goes the other way, summing the twelve columns into NenYosanGaku for
' every row. Both change the passed object in place and return it.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 予算額計算ロジック
''' </summary>
<ClassVersion("1.0.0")> _
Public Class ZaiMsYosanCalcLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 科目別予算【全科目入力】の年間ー＞月額自動計算です。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキストデータ</param>
    ''' <param name="kikbn">年間 or 上期</param>
    ''' <param name="getsugakuYosan">変更後の月額予算</param>
    ''' <param name="bumonKbn">部門or科目(0=部門、1=科目)</param>
    ''' <returns>計算された月額予算</returns>
    Public Function NenkanToTsukigakuCalc _
    (ByVal userContext As UserContextData, _
     ByVal kikbn As Integer, _
     ByVal bumonKbn As Integer, _
     ByVal getsugakuYosan As ZaiMsGetsugakuYosanData) As ZaiMsGetsugakuYosanData
        Dim bumonKamokuDs As CZaiBumonKamokuYosanData
        Dim kamokuDs As CZaiKamokuYosanData
        Dim tsukisuCalcLogic As New ZaiFwTsukisuCalcLogic
        Dim period As Integer = 0
        Dim beginMonth As Integer = 0
        Dim periodData As CZaiTsukisuData = _
        tsukisuCalcLogic.GetTsukiInfo(userContext, kikbn)

        ' Counts the entries that are valid and belong to the requested period. The first one's
        ' Tsukisu becomes beginMonth, which is compared below with the column number i, so the
        ' counted months are treated as a contiguous run starting there.
        If kikbn = ZaiFwConst.KiKbn.EndOfYear Then
            For i As Integer = 0 To 11
                With periodData.C_ZaiTsukisu(i)
                    If .YukoKbn AndAlso .KiKbn = ZaiFwConst.KiKbn.EndOfYear Then
                        period = period + 1
                        If beginMonth = 0 Then
                            beginMonth = .Tsukisu
                        End If
                    End If
                End With
            Next
        ElseIf kikbn = ZaiFwConst.KiKbn.KamikiTyuukann Then
            For i As Integer = 0 To 11
                With periodData.C_ZaiTsukisu(i)
                    If .YukoKbn AndAlso .KiKbn = ZaiFwConst.KiKbn.KamikiTyuukann Then
                        period = period + 1
                        If beginMonth = 0 Then
                            beginMonth = .Tsukisu
                        End If
                    End If
                End With
            Next
        End If
        ' Only period and beginMonth are needed after this, so the month table is disposed.
        periodData.C_ZaiTsukisu.Dispose()

        ' Any kikbn other than the two handled values, or a period with no valid month, leaves the
        ' amounts unchanged.
        If period = 0 Then
            Return getsugakuYosan
        End If

        Dim zan As Decimal
        Dim shou As Decimal
        Dim nenkanData As Decimal
        ' Only the Bumon constant selects the Bumon dataset; every other bumonKbn value goes to
        ' the Kamoku branch.
        If bumonKbn = ZaiFwConst.BumonKbn.Bumon Then
            '部門の場合
            bumonKamokuDs = getsugakuYosan.BumonKamokuYosanDs
            nenkanData = bumonKamokuDs.C_ZaiBumonKamokuYosan(0).NenYosanGaku
            ' Example: 1000 over 6 months gives shou = Truncate(166.67) = 166 and zan = 1000 Mod 6
            ' = 4. Truncate and Mod both follow the sign of the amount, so -1000 gives -166 and -4
            ' and still totals -1000.
            shou = Decimal.Truncate(nenkanData / period)
            zan = nenkanData Mod period
            ' Example: with beginMonth 7 and period 6, columns 1 to 6 get 0, columns 7 to 11 get
            ' 166, and column 12 gets 170.
            For i As Integer = 1 To 12
                If i < beginMonth Then
                    '上期の対象外期間
                    bumonKamokuDs.C_ZaiBumonKamokuYosan(0).Item("YosanGaku" & i) = 0
                ElseIf beginMonth + period - 1 < i Then
                    '下期の対象外期間
                    bumonKamokuDs.C_ZaiBumonKamokuYosan(0).Item("YosanGaku" & i) = 0
                Else
                    '対象期間
                    If i = (beginMonth + period - 1) Then
                        ' The remainder goes on the last month of the range, so the monthly
                        ' amounts add back exactly to NenYosanGaku.
                        bumonKamokuDs.C_ZaiBumonKamokuYosan(0).Item("YosanGaku" & i) = shou + zan
                    Else
                        bumonKamokuDs.C_ZaiBumonKamokuYosan(0).Item("YosanGaku" & i) = shou
                    End If
                End If
            Next
        Else
            '科目の場合
            kamokuDs = getsugakuYosan.KamokuYosanDs
            ' Same split as the Bumon branch; only row 0 of the table is recalculated, and it must
            ' exist.
            nenkanData = kamokuDs.C_ZaiKamokuYosan(0).NenYosanGaku
            shou = Decimal.Truncate(nenkanData / period)
            zan = nenkanData Mod period
            For i As Integer = 1 To 12
                If i < beginMonth Then
                    '上期の対象外期間
                    kamokuDs.C_ZaiKamokuYosan(0).Item("YosanGaku" & i) = 0
                ElseIf beginMonth + period - 1 < i Then
                    '下期の対象外期間
                    kamokuDs.C_ZaiKamokuYosan(0).Item("YosanGaku" & i) = 0
                Else
                    '対象期間
                    If i = (beginMonth + period - 1) Then
                        kamokuDs.C_ZaiKamokuYosan(0).Item("YosanGaku" & i) = shou + zan
                    Else
                        kamokuDs.C_ZaiKamokuYosan(0).Item("YosanGaku" & i) = shou
                    End If
                End If
            Next
        End If

        Return getsugakuYosan
    End Function

    ''' <summary>
    ''' 科目別予算【全科目入力】の月額ー＞年額合計自動計算です。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキストデータ</param>
    ''' <param name="getsugakuYosan">変更後の月額予算</param>
    ''' <param name="bumonKbn">部門or科目(0=部門、1=科目)</param>
    ''' <returns>計算された年間予算</returns>
    Public Function TsukigakuToNenkanGoukeiCalc _
    (ByVal userContext As UserContextData, _
     ByVal bumonKbn As Integer, _
     ByVal getsugakuYosan As ZaiMsGetsugakuYosanData) As ZaiMsGetsugakuYosanData

        ' Every row is summed here, not just row 0, so after NenkanToTsukigakuCalc this gives back
        ' the original annual amount.
        If bumonKbn = ZaiFwConst.BumonKbn.Bumon Then
            '部門の場合
            For Each taishouRow As CZaiBumonKamokuYosanData.C_ZaiBumonKamokuYosanRow In getsugakuYosan.BumonKamokuYosanDs.C_ZaiBumonKamokuYosan
                taishouRow.NenYosanGaku = _
                  taishouRow.YosanGaku1 + _
                  taishouRow.YosanGaku2 + _
                  taishouRow.YosanGaku3 + _
                  taishouRow.YosanGaku4 + _
                  taishouRow.YosanGaku5 + _
                  taishouRow.YosanGaku6 + _
                  taishouRow.YosanGaku7 + _
                  taishouRow.YosanGaku8 + _
                  taishouRow.YosanGaku9 + _
                  taishouRow.YosanGaku10 + _
                  taishouRow.YosanGaku11 + _
                  taishouRow.YosanGaku12
            Next
        Else
            '科目の場合
            For Each taishouRow As CZaiKamokuYosanData.C_ZaiKamokuYosanRow In getsugakuYosan.KamokuYosanDs.C_ZaiKamokuYosan
                taishouRow.NenYosanGaku = _
                  taishouRow.YosanGaku1 + _
                  taishouRow.YosanGaku2 + _
                  taishouRow.YosanGaku3 + _
                  taishouRow.YosanGaku4 + _
                  taishouRow.YosanGaku5 + _
                  taishouRow.YosanGaku6 + _
                  taishouRow.YosanGaku7 + _
                  taishouRow.YosanGaku8 + _
                  taishouRow.YosanGaku9 + _
                  taishouRow.YosanGaku10 + _
                  taishouRow.YosanGaku11 + _
                  taishouRow.YosanGaku12
            Next
        End If

        Return getsugakuYosan
    End Function

End Class
