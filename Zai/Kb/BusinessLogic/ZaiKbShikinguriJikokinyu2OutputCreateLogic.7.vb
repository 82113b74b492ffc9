' Works out monthly cash and bill (tegata) totals for a funds-flow schedule, reading each amount
' from shikinguri data rows held in class fields. The column read is built from
' "ShikinGuriJisseki", the month number that shoriTsukisu gives for tsukiCount, and the kessan
' suffix. When that month number is 13, the month-12 and month-13 values are added together
' instead of reading a single column. GetShunyuShishutsuKeisanGenYokin combines a carried-forward
' amount, an income total and GetShishutsuGokeiGenYokin into a running cash balance, and the bill
' balance is the constant 0. ReleaseClassMemberVariables sets the row, table and range fields to
' Nothing, so it has to run after every calculation that reads them.
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Kb.Data
Imports Jalnorex.Ixvorio.Kb.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Partial Public Class ZaiKbShikinguriJikokinyu2OutputCreateLogic
    Inherits BusinessLogicBase


    ''' <summary>[資金繰り – 次回月次残高]
    ''' 
    '''   当月[次回]繰越＝当月[次回]収入合計-当月[次回]支出合計+前月[次回]繰越
    ''' </summary>
    ''' <param name="tsukiCount">月次インデックス</param>
    ''' <param name="kessan">決算情報</param>
    ''' <returns>当月現金残高</returns>
    Private Function GetShishutsuGokeiGenYokin(ByVal tsukiCount As Integer, ByVal kessan As String) As Decimal

        ' Any month number other than 13 reads one column per row; 13 goes to the Else branch,
        ' which merges columns 12 and 13.
        If Me.shoriTsukisu(tsukiCount) <> 13 Then
            ' Rows 191 and 252 are added and rows 201, 211, 221, 231 and 241 are subtracted, each
            ' read from the same column and passed through NullReplace.NDec. For example, month 4
            ' reads "ShikinGuriJisseki4" plus kessan; with row191 = 500, row252 = 50 and the five
            ' subtracted rows totalling 120, the result is 430.
            Return NullReplace.NDec(shikinguriDataRow191.Item("ShikinGuriJisseki" + CType(Me.shoriTsukisu(tsukiCount), String) + kessan)) _
     + NullReplace.NDec(shikinguriDataRow252.Item("ShikinGuriJisseki" + CType(Me.shoriTsukisu(tsukiCount), String) + kessan)) _
     - (NullReplace.NDec(shikinguriDataRow201.Item("ShikinGuriJisseki" + CType(Me.shoriTsukisu(tsukiCount), String) + kessan)) _
     + NullReplace.NDec(shikinguriDataRow211.Item("ShikinGuriJisseki" + CType(Me.shoriTsukisu(tsukiCount), String) + kessan)) _
     + NullReplace.NDec(shikinguriDataRow221.Item("ShikinGuriJisseki" + CType(Me.shoriTsukisu(tsukiCount), String) + kessan)) _
     + NullReplace.NDec(shikinguriDataRow231.Item("ShikinGuriJisseki" + CType(Me.shoriTsukisu(tsukiCount), String) + kessan)) _
     + NullReplace.NDec(shikinguriDataRow241.Item("ShikinGuriJisseki" + CType(Me.shoriTsukisu(tsukiCount), String) + kessan)))
        Else
            ' Every row contributes its month-12 value plus its month-13 value, with the same
            ' signs as above. For example, row191 = 300 + 40, row252 = 0 + 0 and subtracted rows =
            ' 90 + 10 gives 340 − 100 = 240.
            Return (NullReplace.NDec(shikinguriDataRow191.Item("ShikinGuriJisseki12" + kessan)) _
     + NullReplace.NDec(shikinguriDataRow191.Item("ShikinGuriJisseki13" + kessan))) _
     + (NullReplace.NDec(shikinguriDataRow252.Item("ShikinGuriJisseki12" + kessan)) _
     + NullReplace.NDec(shikinguriDataRow252.Item("ShikinGuriJisseki13" + kessan))) _
     - ((NullReplace.NDec(shikinguriDataRow201.Item("ShikinGuriJisseki12" + kessan)) _
     + NullReplace.NDec(shikinguriDataRow201.Item("ShikinGuriJisseki13" + kessan))) _
     + (NullReplace.NDec(shikinguriDataRow211.Item("ShikinGuriJisseki12" + kessan)) _
     + NullReplace.NDec(shikinguriDataRow211.Item("ShikinGuriJisseki13" + kessan))) _
     + (NullReplace.NDec(shikinguriDataRow221.Item("ShikinGuriJisseki12" + kessan)) _
     + NullReplace.NDec(shikinguriDataRow221.Item("ShikinGuriJisseki13" + kessan))) _
     + (NullReplace.NDec(shikinguriDataRow231.Item("ShikinGuriJisseki12" + kessan)) _
     + NullReplace.NDec(shikinguriDataRow231.Item("ShikinGuriJisseki13" + kessan))) _
     + (NullReplace.NDec(shikinguriDataRow241.Item("ShikinGuriJisseki12" + kessan)) _
     + NullReplace.NDec(shikinguriDataRow241.Item("ShikinGuriJisseki13" + kessan))))
        End If
    End Function

    ''手形繰越の場合
    Private Function GetShishutsuGokeiTegata(ByVal tsukiCount As Integer, ByVal kessan As String) As Decimal

        ' Same month-13 split as the cash version: 13 merges columns 12 and 13, and any other
        ' month reads one column.
        If Me.shoriTsukisu(tsukiCount) <> 13 Then
            ' Only row192 is positive. Row031 from the suffix-1 group and rows 202, 212, 222, 232,
            ' 242 and 362 from the suffix-2 group are subtracted. For example, row192 = 800 with
            ' the seven rows totalling 650 returns 150, and a negative result is returned as it
            ' stands.
            Return NullReplace.NDec(shikinguriDataRow192.Item("ShikinGuriJisseki" + CType(Me.shoriTsukisu(tsukiCount), String) + kessan)) _
         - (NullReplace.NDec(shikinguriDataRow031.Item("ShikinGuriJisseki" + CType(Me.shoriTsukisu(tsukiCount), String) + kessan)) _
     + NullReplace.NDec(shikinguriDataRow202.Item("ShikinGuriJisseki" + CType(Me.shoriTsukisu(tsukiCount), String) + kessan)) _
     + NullReplace.NDec(shikinguriDataRow212.Item("ShikinGuriJisseki" + CType(Me.shoriTsukisu(tsukiCount), String) + kessan)) _
     + NullReplace.NDec(shikinguriDataRow222.Item("ShikinGuriJisseki" + CType(Me.shoriTsukisu(tsukiCount), String) + kessan)) _
     + NullReplace.NDec(shikinguriDataRow232.Item("ShikinGuriJisseki" + CType(Me.shoriTsukisu(tsukiCount), String) + kessan)) _
     + NullReplace.NDec(shikinguriDataRow242.Item("ShikinGuriJisseki" + CType(Me.shoriTsukisu(tsukiCount), String) + kessan)) _
     + NullReplace.NDec(shikinguriDataRow362.Item("ShikinGuriJisseki" + CType(Me.shoriTsukisu(tsukiCount), String) + kessan)))
        Else
            ' Merged month-13 form of the line above: each of the eight rows uses its column-12
            ' value plus its column-13 value before the subtraction.
            Return (NullReplace.NDec(shikinguriDataRow192.Item("ShikinGuriJisseki12" + kessan)) _
     + NullReplace.NDec(shikinguriDataRow192.Item("ShikinGuriJisseki13" + kessan))) _
     - ((NullReplace.NDec(shikinguriDataRow031.Item("ShikinGuriJisseki12" + kessan)) _
     + NullReplace.NDec(shikinguriDataRow031.Item("ShikinGuriJisseki13" + kessan))) _
      + (NullReplace.NDec(shikinguriDataRow202.Item("ShikinGuriJisseki12" + kessan)) _
     + NullReplace.NDec(shikinguriDataRow202.Item("ShikinGuriJisseki13" + kessan))) _
     + (NullReplace.NDec(shikinguriDataRow212.Item("ShikinGuriJisseki12" + kessan)) _
     + NullReplace.NDec(shikinguriDataRow212.Item("ShikinGuriJisseki13" + kessan))) _
     + (NullReplace.NDec(shikinguriDataRow222.Item("ShikinGuriJisseki12" + kessan)) _
     + NullReplace.NDec(shikinguriDataRow222.Item("ShikinGuriJisseki13" + kessan))) _
     + (NullReplace.NDec(shikinguriDataRow232.Item("ShikinGuriJisseki12" + kessan)) _
     + NullReplace.NDec(shikinguriDataRow232.Item("ShikinGuriJisseki13" + kessan))) _
     + (NullReplace.NDec(shikinguriDataRow242.Item("ShikinGuriJisseki12" + kessan)) _
     + NullReplace.NDec(shikinguriDataRow242.Item("ShikinGuriJisseki13" + kessan))) _
     + (NullReplace.NDec(shikinguriDataRow362.Item("ShikinGuriJisseki12" + kessan)) _
     + NullReplace.NDec(shikinguriDataRow362.Item("ShikinGuriJisseki13" + kessan))))
        End If
    End Function

    ''' <summary>[資金繰り – 次回資金]
    ''' 
    '''   当月[次回]手許現金及び流動性預金＝前月[次回]手許現金及び流動性預金＋当月[次回]資金収入合計－当月[次回]資金支出合計－当月[次回]手形支出
    ''' </summary>
    ''' <param name="tsukiCount">月次インデックス</param>
    ''' <returns>現金及び流動資金計算結果</returns>
    Private Function GetShunyuShishutsuKeisanGenYokin(ByVal tsukiCount As Integer, ByVal zenKamokuZanRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal kamokuZanRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow _
           , ByVal kessan As String, ByVal koumokukingaku33 As Decimal) As Decimal
        ' Adds GetZengetsuKurikoshi and GetShunyuGokeiGenYokin, then subtracts
        ' GetShishutsuGokeiGenYokin. zenKamokuZanRow, kamokuZanRow and koumokukingaku33 are only
        ' handed on to GetZengetsuKurikoshi, and the same tsukiCount and kessan go to all three
        ' calls so they read the same month columns.
        Return GetZengetsuKurikoshi(tsukiCount, zenKamokuZanRow, kamokuZanRow, kessan, koumokukingaku33) + Me.GetShunyuGokeiGenYokin(tsukiCount, kessan) _
                           - Me.GetShishutsuGokeiGenYokin(tsukiCount, kessan)
    End Function

    ''' <summary>[資金繰り – 次回手形残高]
    ''' 
    '''  0を返す
    ''' </summary>
    Private Function GetShunyuShishutsuKeisanTegata() As Decimal
        ' The result does not depend on any month or row, so callers get 0 for every month.
        Return 0
    End Function

#Region "減算対象取得"

    ''' <summary>
    ''' 【取得項目】資金明細 (減算対象)
    ''' {+}現金過剰(当月)
    ''' {+}預金過剰(当月)
    ''' {+}雑収入(当月)
    ''' {+}雑所得(当月)
    ''' {+}その他1(科目残高)(当月)
    ''' {+}その他2(科目残高)(当月)
    ''' {+}その他3(科目残高)(当月)
    ''' </summary>
    ''' <param name="tsukiCount">月次インデックス</param>
    ''' <param name="kessan">決算情報</param>
    Private Function GetKakuchoShishutsuGokeiGenYokin(ByVal tsukiCount As Integer, ByVal kessan As String) As Decimal

        ' Same split as the other totals: month 13 merges columns 12 and 13.
        If Me.shoriTsukisu(tsukiCount) <> 13 Then
            ' These are the same five rows that GetShishutsuGokeiGenYokin subtracts. For the same
            ' month, that function therefore equals row191 + row252 minus this sum. Here all five
            ' are added, with no row subtracted.
            Return NullReplace.NDec(shikinguriDataRow201.Item("ShikinGuriJisseki" + CType(Me.shoriTsukisu(tsukiCount), String) + kessan)) _
     + NullReplace.NDec(shikinguriDataRow211.Item("ShikinGuriJisseki" + CType(Me.shoriTsukisu(tsukiCount), String) + kessan)) _
     + NullReplace.NDec(shikinguriDataRow221.Item("ShikinGuriJisseki" + CType(Me.shoriTsukisu(tsukiCount), String) + kessan)) _
     + NullReplace.NDec(shikinguriDataRow231.Item("ShikinGuriJisseki" + CType(Me.shoriTsukisu(tsukiCount), String) + kessan)) _
     + NullReplace.NDec(shikinguriDataRow241.Item("ShikinGuriJisseki" + CType(Me.shoriTsukisu(tsukiCount), String) + kessan))
        Else
            ' Each of the five rows contributes its column-12 plus column-13 value. For example,
            ' row201 = 20 + 5 and the other four = 0 gives 25.
            Return (NullReplace.NDec(shikinguriDataRow201.Item("ShikinGuriJisseki12" + kessan)) _
     + NullReplace.NDec(shikinguriDataRow201.Item("ShikinGuriJisseki13" + kessan))) _
     + (NullReplace.NDec(shikinguriDataRow211.Item("ShikinGuriJisseki12" + kessan)) _
     + NullReplace.NDec(shikinguriDataRow211.Item("ShikinGuriJisseki13" + kessan))) _
     + (NullReplace.NDec(shikinguriDataRow221.Item("ShikinGuriJisseki12" + kessan)) _
     + NullReplace.NDec(shikinguriDataRow221.Item("ShikinGuriJisseki13" + kessan))) _
     + (NullReplace.NDec(shikinguriDataRow231.Item("ShikinGuriJisseki12" + kessan)) _
     + NullReplace.NDec(shikinguriDataRow231.Item("ShikinGuriJisseki13" + kessan))) _
     + (NullReplace.NDec(shikinguriDataRow241.Item("ShikinGuriJisseki12" + kessan)) _
     + NullReplace.NDec(shikinguriDataRow241.Item("ShikinGuriJisseki13" + kessan)))
        End If
    End Function

    ''手形繰越の場合
    Private Function GetKakuchoShishutsuGokeiTegata(ByVal tsukiCount As Integer, ByVal kessan As String) As Decimal

        ' Month 13 again takes the Else branch so that columns 12 and 13 are summed.
        If Me.shoriTsukisu(tsukiCount) <> 13 Then
            ' Seven suffix-2 rows are added. Rows 202 through 242 overlap the rows
            ' GetShishutsuGokeiTegata subtracts, but this sum uses rows 272 and 302 where that one
            ' uses row031 and row362, so the two totals are not mirror images.
            Return NullReplace.NDec(shikinguriDataRow202.Item("ShikinGuriJisseki" + CType(Me.shoriTsukisu(tsukiCount), String) + kessan)) _
     + NullReplace.NDec(shikinguriDataRow212.Item("ShikinGuriJisseki" + CType(Me.shoriTsukisu(tsukiCount), String) + kessan)) _
     + NullReplace.NDec(shikinguriDataRow222.Item("ShikinGuriJisseki" + CType(Me.shoriTsukisu(tsukiCount), String) + kessan)) _
     + NullReplace.NDec(shikinguriDataRow232.Item("ShikinGuriJisseki" + CType(Me.shoriTsukisu(tsukiCount), String) + kessan)) _
     + NullReplace.NDec(shikinguriDataRow242.Item("ShikinGuriJisseki" + CType(Me.shoriTsukisu(tsukiCount), String) + kessan)) _
     + NullReplace.NDec(shikinguriDataRow272.Item("ShikinGuriJisseki" + CType(Me.shoriTsukisu(tsukiCount), String) + kessan)) _
     + NullReplace.NDec(shikinguriDataRow302.Item("ShikinGuriJisseki" + CType(Me.shoriTsukisu(tsukiCount), String) + kessan))
        Else
            ' Merged month-13 version of the seven-row sum, adding column 12 and column 13 of each
            ' row.
            Return (NullReplace.NDec(shikinguriDataRow202.Item("ShikinGuriJisseki12" + kessan)) _
    + NullReplace.NDec(shikinguriDataRow202.Item("ShikinGuriJisseki13" + kessan))) _
     + (NullReplace.NDec(shikinguriDataRow212.Item("ShikinGuriJisseki12" + kessan)) _
     + NullReplace.NDec(shikinguriDataRow212.Item("ShikinGuriJisseki13" + kessan))) _
     + (NullReplace.NDec(shikinguriDataRow222.Item("ShikinGuriJisseki12" + kessan)) _
     + NullReplace.NDec(shikinguriDataRow222.Item("ShikinGuriJisseki13" + kessan))) _
     + (NullReplace.NDec(shikinguriDataRow232.Item("ShikinGuriJisseki12" + kessan)) _
     + NullReplace.NDec(shikinguriDataRow232.Item("ShikinGuriJisseki13" + kessan))) _
     + (NullReplace.NDec(shikinguriDataRow242.Item("ShikinGuriJisseki12" + kessan)) _
     + NullReplace.NDec(shikinguriDataRow242.Item("ShikinGuriJisseki13" + kessan))) _
     + (NullReplace.NDec(shikinguriDataRow272.Item("ShikinGuriJisseki12" + kessan)) _
     + NullReplace.NDec(shikinguriDataRow272.Item("ShikinGuriJisseki13" + kessan))) _
     + (NullReplace.NDec(shikinguriDataRow302.Item("ShikinGuriJisseki12" + kessan)) _
     + NullReplace.NDec(shikinguriDataRow302.Item("ShikinGuriJisseki13" + kessan)))
        End If
    End Function

#End Region

    ''' <summary>
    ''' クラス変数の解放
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ReleaseClassMemberVariables()
        '資金繰り ⁄ 資金繰り元帳
        Me.shikinguriDataRow011 = Nothing   '現金及び流動性預金
        ' Every calculation function above calls Item on these row fields directly. Once they are
        ' Nothing, calling any of those functions throws a NullReferenceException, so this sub
        ' must come after the last calculation.
        Me.shikinguriDataRow021 = Nothing     '定期性預金
        Me.shikinguriDataRow031 = Nothing     '定期積金(去勢保険含む)
        Me.shikinguriDataRow041 = Nothing     '有価証券/社債
        Me.shikinguriDataRow051 = Nothing     '有価証券/株式
        Me.shikinguriDataRow061 = Nothing     '預け保証金
        Me.shikinguriDataRow071 = Nothing     '受取手形/売掛金
        Me.shikinguriDataRow081 = Nothing     '未収入金
        Me.shikinguriDataRow091 = Nothing     '売上原価/商品仕入金
        Me.shikinguriDataRow101 = Nothing     '支払手形
        Me.shikinguriDataRow111 = Nothing     '営業外支払手形
        Me.shikinguriDataRow121 = Nothing     '短期借入 - 短期社内借入金
        Me.shikinguriDataRow131 = Nothing     '短期借入 - 短期銀行・事業体借入金
        Me.shikinguriDataRow141 = Nothing     '未払金
        Me.shikinguriDataRow151 = Nothing     '割引手形
        Me.shikinguriDataRow161 = Nothing     '長期借入 - 長期社内借入金
        Me.shikinguriDataRow171 = Nothing     '長期借入 - 長期銀行・事業体借入金
        Me.shikinguriDataRow181 = Nothing     '未払費用
        ' Rows 191 through 241 of this group feed GetShishutsuGokeiGenYokin and
        ' GetKakuchoShishutsuGokeiGenYokin. Row 251 and the rows after it are not read by any
        ' function in this file.
        Me.shikinguriDataRow191 = Nothing     '現金過剰
        Me.shikinguriDataRow201 = Nothing     '預金過剰
        Me.shikinguriDataRow211 = Nothing     '雑収入(貸倒引当金戻入額、役員借上戻入額を含む)
        Me.shikinguriDataRow221 = Nothing     '雑所得
        Me.shikinguriDataRow231 = Nothing     'その他1(科目残高)
        Me.shikinguriDataRow241 = Nothing     'その他2(科目残高)
        Me.shikinguriDataRow251 = Nothing     'その他3(科目残高)
        Me.shikinguriDataRow261 = Nothing     'その他4(科目残高)
        Me.shikinguriDataRow271 = Nothing     'その他5(科目残高)
        Me.shikinguriDataRow281 = Nothing     'その他6(科目残高)
        Me.shikinguriDataRow291 = Nothing     'その他7(科目残高)
        ' ""資金繰り ⁄ 資金繰り表""       '項目名
        Me.shikinguriDataRow012 = Nothing   '現金及び流動性預金
        ' In the suffix-2 group, row 192 and rows 202–242, 272, 302 and 362 feed the bill
        ' functions, and row 252 feeds the cash total.
        Me.shikinguriDataRow022 = Nothing     '定期預金(解約含む)
        Me.shikinguriDataRow032 = Nothing     '定期積金(去勢保険含む)
        Me.shikinguriDataRow042 = Nothing     '有価証券/社債
        Me.shikinguriDataRow052 = Nothing     '有価証券/株式
        Me.shikinguriDataRow062 = Nothing     '預け保証金
        Me.shikinguriDataRow072 = Nothing     '売掛金
        Me.shikinguriDataRow082 = Nothing     '未収入金
        Me.shikinguriDataRow092 = Nothing     '売上原価/商品仕入金
        Me.shikinguriDataRow102 = Nothing     '支払手形
        Me.shikinguriDataRow112 = Nothing     '営業外支払手形
        Me.shikinguriDataRow122 = Nothing     '短期借入
        Me.shikinguriDataRow132 = Nothing     'うち短期社内借入金
        Me.shikinguriDataRow142 = Nothing     '未払金
        Me.shikinguriDataRow152 = Nothing     '割引手形
        Me.shikinguriDataRow162 = Nothing     '長期借入
        Me.shikinguriDataRow172 = Nothing     'うち長期社内借入金
        Me.shikinguriDataRow182 = Nothing     '未払い費用
        Me.shikinguriDataRow192 = Nothing     '現金過剰
        Me.shikinguriDataRow202 = Nothing     '預金過剰
        Me.shikinguriDataRow212 = Nothing     '雑収入(貸倒引当金戻入額、役員借上戻入額を含む)
        Me.shikinguriDataRow222 = Nothing     '雑所得
        Me.shikinguriDataRow232 = Nothing     'その他1
        Me.shikinguriDataRow242 = Nothing     'その他2
        ' Row252 is the only suffix-2 row that GetShishutsuGokeiGenYokin reads, and it is added
        ' there together with row191.
        Me.shikinguriDataRow252 = Nothing     'その他3
        Me.shikinguriDataRow262 = Nothing     '帳簿価額売上
        ' Row272, like row302 below, is read only by GetKakuchoShishutsuGokeiTegata.
        Me.shikinguriDataRow272 = Nothing     'その他4(科目残高)
        Me.shikinguriDataRow282 = Nothing     'その他5(科目残高)
        Me.shikinguriDataRow292 = Nothing     'その他6(科目残高)
        Me.shikinguriDataRow302 = Nothing     'その他7(科目残高)
        ' Row362 is read only by GetShishutsuGokeiTegata, where it is subtracted.
        Me.shikinguriDataRow362 = Nothing     '(項目を追加)


        'データテーブルクラスの解放
        Me.tsukisuData = Nothing                '月数テーブル
        ' Assigning Nothing only drops this object's references to the tables and rows. It does
        ' not dispose them or change their contents.
        Me.tsukisuDataRow = Nothing             '月データ行
        Me.shoriTsukisuDataRow = Nothing        '決算月別月数データ行
        Me.kamokuZanData = Nothing              '科目残高テーブル
        Me.gokeiZanData = Nothing      '合計残高テーブル
        Me.m_shikinguriData = Nothing


        'Rangeクラスの解放
        Me.rangeGenkin = Nothing                         '現金
        ' Only the references are cleared here. Any method that uses a range field after this sub
        ' must assign it again first.
        Me.rangeUketoritegata = Nothing                  '受取手形
        Me.rangeUrikakekin = Nothing                     '売掛金
        Me.rangeMishukin = Nothing                       '未収入金
        Me.rangeGenkaShokyakuRuikei = Nothing            '棚卸資産
        Me.rangeShiharaitegata = Nothing                 '支払手形
        Me.rangeEigyogaiShiharaiTegata = Nothing         '営業外支払手形
        Me.rangekaikakekin = Nothing                     '買掛金
        Me.rangeTankiKariirekin = Nothing                '短期借入金
        Me.rangeMibaraikin = Nothing                     '未払金
        Me.waribikiTegata = Nothing                      '割引手形
        Me.rangeChokikariirekin = Nothing                '長期借入金
        Me.rangeShihonkinMotoirekin = Nothing            '資本金(+元入金)
        Me.rangeShiharaiRisoku = Nothing                 '支払利息及び割引料
        Me.rangeUketoriRisoku = Nothing                  '受取利息(+有価証券利息+配当金)
        Me.rangeKoteiShisanAsshuku = Nothing             '固定資産圧縮額
        Me.rangeGensonSonshitsuRuikei = Nothing          '減損損失累計額
        Me.rangeSknGenkinAndRyudoseiYokin = Nothing  '流動資産_現金及び流動性預金（合計）
        ' None of the calculation functions in this file read the gokei fields cleared from here
        ' on.
        Me.gokeiRyudoseiYokin = Nothing  '流動性預金(合計)
        Me.gokeiKoteiseiYokin = Nothing  '定期性預金(合計)
        Me.gokeiTanaoroshiShisan = Nothing  'tanaoroshishisan (合計)
        Me.gokeiKoteiShisan = Nothing  '固定資産(合計)
        Me.gokeiShisan = Nothing  '資産(合計)
        Me.gokeiFusai = Nothing  '負債(合計)
        Me.gokeiJunShisan = Nothing  '純資産(合計)
        Me.gokeiEigyoSaiken = Nothing  '営業債務(合計)

    End Sub

End Class
