' Builds the cash-flow actuals data set for the management-indicator output for a given month
' count. It first appends blank rows. It then derives four actuals-valid flags by walking back
' month by month through the current-term and previous-term month tables. Next it makes four
' passes through SetIgyoShikinguriJissekiMeisaiDataSub, each with its own flag. It finishes with
' SetJissekiIgyoShikinguriJissekiMeisaiData, which computes the displayed months from those
' actuals.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' 経営指標（案）出力のデータを取得するロジッククラス
''' </summary>
Partial Public Class ZaiKbIgyoKeieiNaiyoShirabeOutputCreateLogic
    Inherits BusinessLogicBase

#Region " Methods "

    ''' <summary>
    ''' 指定事業の実績（差分加算考慮）を取得するストアド実行
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="tsukisu">事業終了時期期間の月数</param>
    ''' <param name="igyoShikinguriJissekiMeisaiData">キャッシュフロー実績情報データセット</param>
    ''' <returns>取得した値を設定したキャッシュフロー実績情報データセット</returns>
    Private Function SetIgyoShikinguriJissekiMeisaiData(ByVal _
        userContext As Framework.Data.UserContextData, _
        ByVal tsukisu As Integer, _
        ByVal _
        igyoShikinguriJissekiMeisaiData As Zai.Fw2.Data.CZaiIgyoShikinguriJissekiMeisaiData)  _
        As Zai.Fw2.Data.CZaiIgyoShikinguriJissekiMeisaiData
        ' Appends 29 default rows to the table before any figures are set, so later steps have
        ' rows to write into.
        For i As Integer = 1 To 29
            Dim currentRow As Zai.Fw2.Data.CZaiIgyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisaiRow _
                = _
                igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai.NewC_ZaiIgyoShikinguriJissekiMeisaiRow()

            igyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisai.AddC_ZaiIgyoShikinguriJissekiMeisaiRow( _
                currentRow)
        Next

        '事業終了時季の月数が13のとき、表示用12の値を実績（9,10,11,12月目、1月目を取得）
        '月数の変換
        Dim jissekiYukoKbnflg As Boolean() = New Boolean(3) {}
        ' A value of 1 makes the lookup read tokiTsukisuData with KiKbn 1. Once the walk wraps
        ' below month 1, it reads zenkiTsukisuData with KiKbn 2.
        Dim tsukisuCnt As Integer = 1
        Dim kijunTsukisu As Integer
        Dim shoriTsukisu As Integer
        ' Only 13 is mapped to 12 as the base count. The fourth pass still receives the unadjusted
        ' tsukisu.
        If tsukisu = 13 Then
            '編集ロジックスーパークラス用的に、一度12月目指定にしておく
            kijunTsukisu = tsukisu - 1
        Else
            kijunTsukisu = tsukisu
        End If
        shoriTsukisu = kijunTsukisu

        'DBから当該月の数字を取得し、「12月以降の実績の有無」というフラグを作成する
        Dim tukisuRow As Zai.Fw.Data.CZaiTsukisuData.C_ZaiTsukisuRow()

        'それよりも前の実績有無フラグ作成処理
        For i = 0 To jissekiYukoKbnflg.Length - 1
            ' Each flag after the first steps one month earlier. For example, tsukisu 2 visits
            ' current-term months 2 and 1, then previous-term 13, then 12, which is read as 11.
            If i <> 0 Then
                shoriTsukisu -= 1
                If shoriTsukisu <= 0 Then
                    tsukisuCnt += 1
                    shoriTsukisu = 13
                End If
            End If
            ' Month 12 is never looked up; it is read as 11. A base of 12 therefore starts at 11
            ' and visits 11, 10, 9, 8.
            If shoriTsukisu = 12 Then
                shoriTsukisu = 11
            End If

            If tsukisuCnt = 1 Then
                tukisuRow = _
                   CType(tokiTsukisuData.C_ZaiTsukisu.Select( _
                       String.Format("KiKbn = {0} AND {1} = {2}", 1, "Tsukisu", shoriTsukisu)),  _
                       Zai.Fw.Data.CZaiTsukisuData.C_ZaiTsukisuRow())
            Else
                tukisuRow = _
                    CType(zenkiTsukisuData.C_ZaiTsukisu.Select( _
                        String.Format("KiKbn = {0} AND {1} = {2}", 2, "Tsukisu", shoriTsukisu)),  _
                        Zai.Fw.Data.CZaiTsukisuData.C_ZaiTsukisuRow())
            End If
            ' When no row matches, the flag keeps its default of False.
            If 0 < tukisuRow.Length Then
                ' A False flag propagates to every later index, so the array is a run of True
                ' values followed only by False.
                If i > 0 AndAlso jissekiYukoKbnflg(i - 1) = False Then
                    '1つ前が過去数値なしなら1つ後も過去数値なしにする
                    jissekiYukoKbnflg(i) = False
                Else
                    jissekiYukoKbnflg(i) = tukisuRow(0).YukoKbn
                End If
            End If
        Next

        ' The flags are consumed in reverse. Index 3, the earliest month visited, goes to pass 1,
        ' and index 0 goes to pass 4.
        Dim isLastYearJisseki As Boolean = jissekiYukoKbnflg(3)

        igyoShikinguriJissekiMeisaiData = _
            SetIgyoShikinguriJissekiMeisaiDataSub( _
                userContext, _
                kijunTsukisu, 1, igyoShikinguriJissekiMeisaiData, isLastYearJisseki)

        igyoShikinguriJissekiMeisaiData = _
            SetIgyoShikinguriJissekiMeisaiDataSub( _
                userContext, _
                kijunTsukisu, 2, igyoShikinguriJissekiMeisaiData, jissekiYukoKbnflg(2))

        igyoShikinguriJissekiMeisaiData = _
            SetIgyoShikinguriJissekiMeisaiDataSub( _
                userContext, _
                kijunTsukisu, 3, igyoShikinguriJissekiMeisaiData, jissekiYukoKbnflg(1))

        ' Unlike passes 1 to 3, this pass receives the original tsukisu, so 13 reaches it
        ' unchanged.
        igyoShikinguriJissekiMeisaiData = _
            SetIgyoShikinguriJissekiMeisaiDataSub( _
                userContext, _
                tsukisu, 4, igyoShikinguriJissekiMeisaiData, jissekiYukoKbnflg(0))

        '指定月数の表示用17月目までを実績をもとに算出する
        igyoShikinguriJissekiMeisaiData = _
            SetJissekiIgyoShikinguriJissekiMeisaiData( _
            userContext, tsukisu, igyoShikinguriJissekiMeisaiData)

        ' Returns the data set as reassigned through all five calls.
        Return igyoShikinguriJissekiMeisaiData
    End Function


#End Region

End Class
