' Computes monthly totals from amounts held in the shikinguriDataRow fields that this partial
' class shares with its other parts, and then lets go of those fields. Each total reads a column
' whose name is "ShikinGuriJisseki", then the month number from shoriTsukisu(tsukiCount), then the
' kessan suffix. When that month number is 13, the total adds each row's columns 12 and 13
' together. GetShunyuShishutsuKeisanGenYokin combines a carry-over with income and expenditure
' totals, while GetShunyuShishutsuKeisanTegata returns a fixed zero. ReleaseClassMemberVariables
' must run only after every calculation is done, because the totals index the row fields it sets
' to Nothing.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Kb.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Partial Public Class ZaiKbShikinguriJikokinyu1OutputCreateLogic
    Inherits BusinessLogicBase

#Region "メンバ変数"

#Region "月別資金繰予(実績)データ"

#End Region

#End Region

#Region "共通メソッド"

    ''' <summary>
    ''' 手形用支出合計の取得
    ''' </summary>
    ''' <param name="tsukiCount">月数</param>
    ''' <param name="kessan">決算[Auto0,Semi0,Auto1,Auto2]</param>
    ''' <returns>支出合計</returns>
    Private Function GetShishutsuGokeiTegata(ByVal tsukiCount As Integer, ByVal kessan As String) As Decimal
        ' The result is row 192's amount minus the sum of rows 031, 202, 212, 222, 232, 242 and
        ' 362, all taken from the same column. Each cell goes through NullReplace.NDec before any
        ' arithmetic.
        Dim gokei As Decimal

        '当月が年度末月でない場合
        If shoriTsukisu(tsukiCount) <> 13 Then
            ' Example: with shoriTsukisu(tsukiCount) = 4 and kessan "Auto0", every read uses
            ' column "ShikinGuriJisseki4Auto0". If row 192 holds 900 and the seven subtracted rows
            ' total 650, gokei is 250.
            gokei = _
                NullReplace.NDec(shikinguriDataRow192("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan)) _
                - (NullReplace.NDec(shikinguriDataRow031("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan)) _
                 + NullReplace.NDec(shikinguriDataRow202("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan)) _
                 + NullReplace.NDec(shikinguriDataRow212("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan)) _
                 + NullReplace.NDec(shikinguriDataRow222("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan)) _
                 + NullReplace.NDec(shikinguriDataRow232("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan)) _
                 + NullReplace.NDec(shikinguriDataRow242("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan)) _
                 + NullReplace.NDec(shikinguriDataRow362("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan)) _
                 )
        Else '当月が年度末月の場合
            ' For month value 13, each row contributes its column 12 plus its column 13 before the
            ' subtraction. If row 192 holds 400 and 100 and the subtracted pairs total 300, the
            ' result is 200. A month value of 12 takes the first branch and reads column 12 alone.
            gokei = _
                (NullReplace.NDec(shikinguriDataRow192("ShikinGuriJisseki12" & kessan)) + NullReplace.NDec(shikinguriDataRow192("ShikinGuriJisseki13" & kessan))) _
                - ((NullReplace.NDec(shikinguriDataRow031("ShikinGuriJisseki12" & kessan)) + NullReplace.NDec(shikinguriDataRow031("ShikinGuriJisseki13" & kessan))) _
                 + (NullReplace.NDec(shikinguriDataRow202("ShikinGuriJisseki12" & kessan)) + NullReplace.NDec(shikinguriDataRow202("ShikinGuriJisseki13" & kessan))) _
                 + (NullReplace.NDec(shikinguriDataRow212("ShikinGuriJisseki12" & kessan)) + NullReplace.NDec(shikinguriDataRow212("ShikinGuriJisseki13" & kessan))) _
                 + (NullReplace.NDec(shikinguriDataRow222("ShikinGuriJisseki12" & kessan)) + NullReplace.NDec(shikinguriDataRow222("ShikinGuriJisseki13" & kessan))) _
                 + (NullReplace.NDec(shikinguriDataRow232("ShikinGuriJisseki12" & kessan)) + NullReplace.NDec(shikinguriDataRow232("ShikinGuriJisseki13" & kessan))) _
                 + (NullReplace.NDec(shikinguriDataRow242("ShikinGuriJisseki12" & kessan)) + NullReplace.NDec(shikinguriDataRow242("ShikinGuriJisseki13" & kessan))) _
                 + (NullReplace.NDec(shikinguriDataRow362("ShikinGuriJisseki12" & kessan)) + NullReplace.NDec(shikinguriDataRow362("ShikinGuriJisseki13" & kessan))) _
                 )
        End If

        ' The result can be negative when the subtracted rows exceed row 192. No clamping is
        ' applied.
        Return gokei
    End Function

    ''' <summary>
    ''' 現金の場合 入金支出計-除く割引手形入金支出計
    ''' </summary>
    ''' <returns>入金支出計</returns>
    Private Function GetShunyuShishutsuKeisanGenYokin(ByVal tsukiCount As Integer, ByVal rangeGenAndRyudoKamokuZanRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), ByVal kessan As String) As Decimal
        ' The result is the carry-over plus income minus expenditure for the month chosen by
        ' tsukiCount and kessan.
        Dim zengetsuKurikoshi As Decimal
        Dim shunyuGokei As Decimal
        Dim shishutsuGokei As Decimal
        Dim shunyuShishutsuKeisan As Decimal

        ' rangeGenAndRyudoKamokuZanRow is used only for the carry-over. The income and expenditure
        ' totals depend only on the month index and the kessan suffix.
        zengetsuKurikoshi = GetZengetsuKurikoshi(tsukiCount, rangeGenAndRyudoKamokuZanRow, kessan)
        shunyuGokei = GetShunyuGokeiGenYokin(tsukiCount, kessan)
        shishutsuGokei = GetShishutsuGokeiGenYokin(tsukiCount, kessan)
        ' Example: a carry-over of 1,000 plus income of 500 minus expenditure of 300 gives 1,200.
        shunyuShishutsuKeisan = zengetsuKurikoshi + shunyuGokei - shishutsuGokei

        Return shunyuShishutsuKeisan
    End Function

    ''' <summary>
    ''' 手形の場合 入金支出計
    ''' </summary>
    ''' <returns>入金支出計</returns>
    Private Function GetShunyuShishutsuKeisanTegata() As Decimal
        ' This method takes no arguments and reads no rows or fields, so callers get the same
        ' value for every month and kessan.
        Dim shunyuShishutsuKeisan As Decimal

        ' Zero is returned as is, so any caller that adds this value to a running balance leaves
        ' that balance unchanged.
        shunyuShishutsuKeisan = 0

        Return shunyuShishutsuKeisan
    End Function

    ''' <summary>
    ''' 拡張設備用支出合計を計算する
    ''' </summary>
    ''' <param name="tsukiCount">月数</param>
    ''' <param name="kessan">決算[Auto0,Semi0,Auto1,Auto2]</param>
    ''' <returns>拡張設備支出合計</returns>
    ''' <remarks>拡張設備用支出合計を計算し、戻す</remarks>
    Private Function GetKakuchoShishutsuGokeiGenYokin(ByVal tsukiCount As Integer, ByVal kessan As String) As Decimal
        ' The total sums rows 201, 211, 221, 231 and 241, the rows ending in 1. Their counterparts
        ' ending in 2 are summed by GetKakuchoShishutsuGokeiTegata.
        Dim gokei As Decimal

        '当月が年度末月でない場合
        If shoriTsukisu(tsukiCount) <> 13 Then
            ' For months other than 13, each row contributes the single column for that month. For
            ' example, with month 7 and kessan "Semi0", each row contributes
            ' "ShikinGuriJisseki7Semi0".
            gokei = _
                NullReplace.NDec(shikinguriDataRow201("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan)) _
              + NullReplace.NDec(shikinguriDataRow211("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan)) _
              + NullReplace.NDec(shikinguriDataRow221("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan)) _
              + NullReplace.NDec(shikinguriDataRow231("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan)) _
              + NullReplace.NDec(shikinguriDataRow241("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan))
        Else
            ' For the month value 13, columns 12 and 13 of each row are folded together, matching
            ' the handling in the other totals, so the combined figure is reported once.
            gokei = _
                (NullReplace.NDec(shikinguriDataRow201("ShikinGuriJisseki12" & kessan)) + NullReplace.NDec(shikinguriDataRow201("ShikinGuriJisseki13" & kessan))) _
              + (NullReplace.NDec(shikinguriDataRow211("ShikinGuriJisseki12" & kessan)) + NullReplace.NDec(shikinguriDataRow211("ShikinGuriJisseki13" & kessan))) _
              + (NullReplace.NDec(shikinguriDataRow221("ShikinGuriJisseki12" & kessan)) + NullReplace.NDec(shikinguriDataRow221("ShikinGuriJisseki13" & kessan))) _
              + (NullReplace.NDec(shikinguriDataRow231("ShikinGuriJisseki12" & kessan)) + NullReplace.NDec(shikinguriDataRow231("ShikinGuriJisseki13" & kessan))) _
              + (NullReplace.NDec(shikinguriDataRow241("ShikinGuriJisseki12" & kessan)) + NullReplace.NDec(shikinguriDataRow241("ShikinGuriJisseki13" & kessan)))
        End If

        Return gokei
    End Function

    ''' <summary>
    ''' 拡張設備用支出合計を計算する
    ''' </summary>
    ''' <param name="tsukiCount">月数</param>
    ''' <param name="kessan">決算[Auto0,Semi0,Auto1,Auto2]</param>
    ''' <returns>拡張設備支出合計</returns>
    ''' <remarks>拡張設備用支出合計を計算し、戻す</remarks>
    Private Function GetKakuchoShishutsuGokeiTegata(ByVal tsukiCount As Integer, ByVal kessan As String) As Decimal
        ' The total sums rows 202, 212, 222, 232, 242, 272 and 302. The first five of these are
        ' also among the rows GetShishutsuGokeiTegata subtracts from row 192, while rows 272 and
        ' 302 are added here but not subtracted there.
        Dim gokei As Decimal

        ' Month value 13 is the only case that reads two columns per row. Every other value reads
        ' exactly one column.
        If shoriTsukisu(tsukiCount) <> 13 Then
            gokei = _
                NullReplace.NDec(shikinguriDataRow202("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan)) _
                      + NullReplace.NDec(shikinguriDataRow212("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan)) _
                      + NullReplace.NDec(shikinguriDataRow222("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan)) _
                      + NullReplace.NDec(shikinguriDataRow232("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan)) _
                      + NullReplace.NDec(shikinguriDataRow242("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan)) _
                      + NullReplace.NDec(shikinguriDataRow272("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan)) _
                      + NullReplace.NDec(shikinguriDataRow302("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan))
        Else
            ' Example: if row 272 holds 50 in column 12 and 20 in column 13, and the other six
            ' rows total 230 over both columns, gokei is 300.
            gokei = _
                (NullReplace.NDec(shikinguriDataRow202("ShikinGuriJisseki12" & kessan)) + NullReplace.NDec(shikinguriDataRow202("ShikinGuriJisseki13" & kessan))) _
                      + (NullReplace.NDec(shikinguriDataRow212("ShikinGuriJisseki12" & kessan)) + NullReplace.NDec(shikinguriDataRow212("ShikinGuriJisseki13" & kessan))) _
                      + (NullReplace.NDec(shikinguriDataRow222("ShikinGuriJisseki12" & kessan)) + NullReplace.NDec(shikinguriDataRow222("ShikinGuriJisseki13" & kessan))) _
                      + (NullReplace.NDec(shikinguriDataRow232("ShikinGuriJisseki12" & kessan)) + NullReplace.NDec(shikinguriDataRow232("ShikinGuriJisseki13" & kessan))) _
                      + (NullReplace.NDec(shikinguriDataRow242("ShikinGuriJisseki12" & kessan)) + NullReplace.NDec(shikinguriDataRow242("ShikinGuriJisseki13" & kessan))) _
                      + (NullReplace.NDec(shikinguriDataRow272("ShikinGuriJisseki12" & kessan)) + NullReplace.NDec(shikinguriDataRow272("ShikinGuriJisseki13" & kessan))) _
                      + (NullReplace.NDec(shikinguriDataRow302("ShikinGuriJisseki12" & kessan)) + NullReplace.NDec(shikinguriDataRow302("ShikinGuriJisseki13" & kessan)))
        End If

        Return gokei
    End Function

#End Region

#Region "メンバー変数の解放"

    ''' <summary>
    ''' All the shikinguriDataRow fields are set to Nothing, along with the month and balance data
    ''' and m_shikinguriData. Every Get method here indexes at least one of those row fields, so
    ''' calling one after this sub would raise a NullReferenceException.
    ''' </summary>
    Private Sub ReleaseClassMemberVariables()

        ' Rows ending in 1 run from 011 to 291 in steps of 10. Rows ending in 2 run from 012 to
        ' 302, followed by 362, which GetShishutsuGokeiTegata reads.
        shikinguriDataRow011 = Nothing
        shikinguriDataRow021 = Nothing
        shikinguriDataRow031 = Nothing
        shikinguriDataRow041 = Nothing
        shikinguriDataRow051 = Nothing
        shikinguriDataRow061 = Nothing
        shikinguriDataRow071 = Nothing
        shikinguriDataRow081 = Nothing
        shikinguriDataRow091 = Nothing
        shikinguriDataRow101 = Nothing
        shikinguriDataRow111 = Nothing
        shikinguriDataRow121 = Nothing
        shikinguriDataRow131 = Nothing
        shikinguriDataRow141 = Nothing
        shikinguriDataRow151 = Nothing
        shikinguriDataRow161 = Nothing
        shikinguriDataRow171 = Nothing
        shikinguriDataRow181 = Nothing
        shikinguriDataRow191 = Nothing
        shikinguriDataRow201 = Nothing
        shikinguriDataRow211 = Nothing
        shikinguriDataRow221 = Nothing
        shikinguriDataRow231 = Nothing
        shikinguriDataRow241 = Nothing
        shikinguriDataRow251 = Nothing
        shikinguriDataRow261 = Nothing
        shikinguriDataRow271 = Nothing
        shikinguriDataRow281 = Nothing
        shikinguriDataRow291 = Nothing
        shikinguriDataRow012 = Nothing
        shikinguriDataRow022 = Nothing
        shikinguriDataRow032 = Nothing
        shikinguriDataRow042 = Nothing
        shikinguriDataRow052 = Nothing
        shikinguriDataRow062 = Nothing
        shikinguriDataRow072 = Nothing
        shikinguriDataRow082 = Nothing
        shikinguriDataRow092 = Nothing
        shikinguriDataRow102 = Nothing
        shikinguriDataRow112 = Nothing
        shikinguriDataRow122 = Nothing
        shikinguriDataRow132 = Nothing
        shikinguriDataRow142 = Nothing
        shikinguriDataRow152 = Nothing
        shikinguriDataRow162 = Nothing
        shikinguriDataRow172 = Nothing
        shikinguriDataRow182 = Nothing
        shikinguriDataRow192 = Nothing
        shikinguriDataRow202 = Nothing
        shikinguriDataRow212 = Nothing
        shikinguriDataRow222 = Nothing
        shikinguriDataRow232 = Nothing
        shikinguriDataRow242 = Nothing
        shikinguriDataRow252 = Nothing
        shikinguriDataRow262 = Nothing
        shikinguriDataRow272 = Nothing
        shikinguriDataRow282 = Nothing
        shikinguriDataRow292 = Nothing
        shikinguriDataRow302 = Nothing
        shikinguriDataRow362 = Nothing

        ' Only shoriTsukisuData and shoriTsukisuDataRow are cleared here. shoriTsukisu, which the
        ' totals index by tsukiCount, is left as it is.
        tsukisuData = Nothing
        tsukisuDataRow = Nothing
        kamokuZanData = Nothing
        shoriTsukisuData = Nothing
        shoriTsukisuDataRow = Nothing

        ' m_shikinguriData is cleared last, after the individual row references taken from it have
        ' already been dropped.
        m_shikinguriData = Nothing

    End Sub

#End Region

End Class
