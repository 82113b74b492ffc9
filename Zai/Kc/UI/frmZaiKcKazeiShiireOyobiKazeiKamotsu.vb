' Shows a purchase-side tax breakdown as a detail grid (shtKazeiList) and a totals grid
' (shtGokeiList), and turns a clicked detail amount cell into a DataTable filter string for
' drill-down. BindData fills the detail grid row by row from the detail table, then fills one
' totals line per tax rate plus a final grand-total line. It keeps the bound detail table in
' KazeiMeisaiData. When a cell is drilled into, GetDrillDownFilterExpression reads that row's
' ShiireKamotsuKbn and GetDrillDownFilterString builds an expression over the debit and credit
' columns. Drill-down needs grid row i to be table row i, which holds because SetMeisaiDataToGrid
' writes rows in table order. The two column-index enums share positions, so each footer total
' sits under its detail column.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Framework.Data

Public Class frmZaiKcKazeiShiireOyobiKazeiKamotsu
    Inherits frmZaiKcShohizeiKeisanUchiwakehyoUserControlBase

#Region "Const"

#Region "仕入貨物区分用の定数"
    ''' <summary>
    ''' Numeric ShiireKamotsuKbn code that GetShiireKamotsuKbnForDisplay compares the raw cell value
    ''' against to pick the Kamotsu label; it is the only case there that uses a plain number
    ''' instead of a ZaiShConst.ShiireKamotsuKbn member.
    ''' </summary>
    Private Const ShiireKamotsuKbnKamotsuValue As Integer = 1
    '//Start Res.10-ZK4
    Private Const ShiireKamotsuKbnShire80Name As String = "8ｺ"
    ''' <summary>
    ''' The Name constants from ShiireKamotsuKbnShire80Name through ShiireKamotsuKbnTokuHenName are
    ''' the short labels GetShiireKamotsuKbnForDisplay writes into the ShiireKamotsuKbn grid column.
    ''' Changing one changes only the displayed text. Drill-down filtering works from the enum value
    ''' kept in KazeiMeisaiData, not from these labels.
    ''' </summary>
    Private Const ShiireKamotsuKbnShire70Name As String = "7ｺ"
    Private Const ShiireKamotsuKbnShire50Name As String = "5ｺ"
    Private Const ShiireKamotsuKbnShire30Name As String = "3ｺ"

    Private Const ShiireKamotsuKbnKamotsuName As String = "貨"
    Private Const ShiireKamotsuKbnHenkanName As String = "返"
    '//Start Res.10-ZK4
    Private Const ShiireKamotsuKbnHenkan80Name As String = "8ﾍ"
    Private Const ShiireKamotsuKbnHenkan70Name As String = "7ﾍ"
    Private Const ShiireKamotsuKbnHenkan50Name As String = "5ﾍ"
    Private Const ShiireKamotsuKbnHenkan30Name As String = "3ﾍ"

    Private Const ShiireKamotsuKbnTanaoroshiName As String = "棚"
    Private Const ShiireKamotsuKbnTokuShiName As String = "特"
    Private Const ShiireKamotsuKbnTokuHenName As String = "ﾄｸ"
#End Region '仕入貨物区分用の定数

#Region "消費税集計結果テーブルのカラム名"
    ''' <summary>
    ''' Detail-table column names read by SetMeisaiDataToGrid. Each must exist in the meisaiData
    ''' passed to BindData, or the DataRow indexer throws ArgumentException partway through filling
    ''' the grid. The ShiireKamotsuKbn column is also read later by GetDrillDownFilterExpression.
    ''' </summary>
    Private Const DataColumnKazeiMeisaiHyojiName As String = "HyojiName"
    Private Const DataColumnKazeiMeisaiKamokuCode As String = "KamokuCode"
    Private Const DataColumnKazeiMeisaiZeiritsu As String = "Zeiritsu"
    Private Const DataColumnKazeiMeisaiZeiritsuKbn As String = "ZeiritsuKbn"
    Private Const DataColumnKazeiMeisaiShiireKamotsuKbn As String = "ShiireKamotsuKbn"
    Private Const DataColumnKazeiMeisaiZeinukiTorihikiKazei As String = "ZeinukiTorihikiKazei"
    Private Const DataColumnKazeiMeisaiZeikomiTorihikiKazei As String = "ZeikomiTorihikiKazei"
    Private Const DataColumnKazeiMeisaiShohizeiKazei As String = "ShohizeiKazei"
    Private Const DataColumnKazeiMeisaiZeinukiTorihikiHiKaazei As String = "ZeinukiTorihikiHiKaazei"
    Private Const DataColumnKazeiMeisaiZeikomiTorihikiHiKazei As String = "ZeikomiTorihikiHiKazei"
    Private Const DataColumnKazeiMeisaiShohizeiHiKazei As String = "ShohizeiHiKazei"
    Private Const DataColumnKazeiMeisaiZeinukiTorihikiKazeiHiKaazei As String = "ZeinukiTorihikiKazeiHiKaazei"
    Private Const DataColumnKazeiMeisaiZeikomiTorihikiKazeiHiKazei As String = "ZeikomiTorihikiKazeiHiKazei"
    Private Const DataColumnKazeiMeisaiShohizeiKazeiHiKazei As String = "ShohizeiKazeiHiKazei"
#End Region '消費税集計結果テーブルのカラム名

#Region "消費税集計結果テーブルの合計のカラム名"
    ''' <summary>
    ''' Totals-table columns. For each totals row, SetGoukeiDataToGrid adds groups of these into
    ''' nine footer values through PlusRowData. Every name listed in one of those calls must exist
    ''' in goukeiData, or the row indexer throws.
    ''' </summary>
    Private Const DataColumnKazeiGoukeiZeiritsu As String = "Zeiritsu"

    Private Const DataColumnKazeiGoukeiShinkyuLabel As String = "ShinkyuLabel"

    ''' <summary>
    ''' The Shiire, Kamotsu, Henkan and Tanaoroshi groups each supply nine columns, as do the
    ''' 80/70/50/30 groups further down. The nine are the tax-excluded amount, tax-included amount
    ''' and tax for each of the Kazei, HiKazei and KazeiHiKazei categories. Members in the same
    ''' position across groups are summed into one footer cell.
    ''' </summary>
    Private Const DataColumnKazeiGoukeiZeinukiTorihikiKazeiShiire As String = "ZeinukiTorihikiKazeiShiire"
    Private Const DataColumnKazeiGoukeiZeikomiTorihikiKazeiShiire As String = "ZeikomiTorihikiKazeiShiire"
    Private Const DataColumnKazeiGoukeiShohizeiKazeiShiire As String = "ShohizeiKazeiShiire"
    Private Const DataColumnKazeiGoukeiZeinukiTorihikiHiKaazeiShiire As String = "ZeinukiTorihikiHiKaazeiShiire"
    Private Const DataColumnKazeiGoukeiZeikomiTorihikiHiKazeiShiire As String = "ZeikomiTorihikiHiKazeiShiire"
    Private Const DataColumnKazeiGoukeiShohizeiHiKazeiShiire As String = "ShohizeiHiKazeiShiire"
    Private Const DataColumnKazeiGoukeiZeinukiTorihikiKazeiHiKaazeiShiire As String = "ZeinukiTorihikiKazeiHiKaazeiShiire"
    Private Const DataColumnKazeiGoukeiZeikomiTorihikiKazeiHiKazeiShiire As String = "ZeikomiTorihikiKazeiHiKazeiShiire"
    Private Const DataColumnKazeiGoukeiShohizeiKazeiHiKazeiShiire As String = "ShohizeiKazeiHiKazeiShiire"

    Private Const DataColumnKazeiGoukeiZeinukiTorihikiKazeiKamotsu As String = "ZeinukiTorihikiKazeiKamotsu"
    Private Const DataColumnKazeiGoukeiZeikomiTorihikiKazeiKamotsu As String = "ZeikomiTorihikiKazeiKamotsu"
    Private Const DataColumnKazeiGoukeiShohizeiKazeiKamotsu As String = "ShohizeiKazeiKamotsu"
    Private Const DataColumnKazeiGoukeiZeinukiTorihikiHiKaazeiKamotsu As String = "ZeinukiTorihikiHiKaazeiKamotsu"
    Private Const DataColumnKazeiGoukeiZeikomiTorihikiHiKazeiKamotsu As String = "ZeikomiTorihikiHiKazeiKamotsu"
    Private Const DataColumnKazeiGoukeiShohizeiHiKazeiKamotsu As String = "ShohizeiHiKazeiKamotsu"
    Private Const DataColumnKazeiGoukeiZeinukiTorihikiKazeiHiKaazeiKamotsu As String = "ZeinukiTorihikiKazeiHiKaazeiKamotsu"
    Private Const DataColumnKazeiGoukeiZeikomiTorihikiKazeiHiKazeiKamotsu As String = "ZeikomiTorihikiKazeiHiKazeiKamotsu"
    Private Const DataColumnKazeiGoukeiShohizeiKazeiHiKazeiKamotsu As String = "ShohizeiKazeiHiKazeiKamotsu"

    Private Const DataColumnKazeiGoukeiZeinukiTorihikiKazeiHenkan As String = "ZeinukiTorihikiKazeiHenkan"
    Private Const DataColumnKazeiGoukeiZeikomiTorihikiKazeiHenkan As String = "ZeikomiTorihikiKazeiHenkan"
    Private Const DataColumnKazeiGoukeiShohizeiKazeiHenkan As String = "ShohizeiKazeiHenkan"
    Private Const DataColumnKazeiGoukeiZeinukiTorihikiHiKaazeiHenkan As String = "ZeinukiTorihikiHiKaazeiHenkan"
    Private Const DataColumnKazeiGoukeiZeikomiTorihikiHiKazeiHenkan As String = "ZeikomiTorihikiHiKazeiHenkan"
    Private Const DataColumnKazeiGoukeiShohizeiHiKazeiHenkan As String = "ShohizeiHiKazeiHenkan"
    Private Const DataColumnKazeiGoukeiZeinukiTorihikiKazeiHiKaazeiHenkan As String = "ZeinukiTorihikiKazeiHiKaazeiHenkan"
    Private Const DataColumnKazeiGoukeiZeikomiTorihikiKazeiHiKazeiHenkan As String = "ZeikomiTorihikiKazeiHiKazeiHenkan"
    Private Const DataColumnKazeiGoukeiShohizeiKazeiHiKazeiHenkan As String = "ShohizeiKazeiHiKazeiHenkan"

    Private Const DataColumnKazeiGoukeiZeinukiTorihikiKazeiTanaoroshi As String = "ZeinukiTorihikiKazeiTanaoroshi"
    Private Const DataColumnKazeiGoukeiZeikomiTorihikiKazeiTanaoroshi As String = "ZeikomiTorihikiKazeiTanaoroshi"
    Private Const DataColumnKazeiGoukeiShohizeiKazeiTanaoroshi As String = "ShohizeiKazeiTanaoroshi"
    Private Const DataColumnKazeiGoukeiZeinukiTorihikiHiKaazeiTanaoroshi As String = "ZeinukiTorihikiHiKaazeiTanaoroshi"
    Private Const DataColumnKazeiGoukeiZeikomiTorihikiHiKazeiTanaoroshi As String = "ZeikomiTorihikiHiKazeiTanaoroshi"
    Private Const DataColumnKazeiGoukeiShohizeiHiKazeiTanaoroshi As String = "ShohizeiHiKazeiTanaoroshi"
    Private Const DataColumnKazeiGoukeiZeinukiTorihikiKazeiHiKaazeiTanaoroshi As String = "ZeinukiTorihikiKazeiHiKaazeiTanaoroshi"
    Private Const DataColumnKazeiGoukeiZeikomiTorihikiKazeiHiKazeiTanaoroshi As String = "ZeikomiTorihikiKazeiHiKazeiTanaoroshi"
    Private Const DataColumnKazeiGoukeiShohizeiKazeiHiKazeiTanaoroshi As String = "ShohizeiKazeiHiKazeiTanaoroshi"

    ''' <summary>
    ''' Tokushi and Tokuhen supply a single payment amount per category. SetGoukeiDataToGrid adds
    ''' them only into the three tax-excluded sums, never into the tax-included or tax sums.
    ''' </summary>
    Private Const DataColumnKazeiGoukeiShiharaiTaikagakuKazeiTokushi As String = "ShiharaiTaikagakuKazeiTokushi"
    Private Const DataColumnKazeiGoukeiShiharaiTaikagakuHiKazeiTokushi As String = "ShiharaiTaikagakuHiKazeiTokushi"
    Private Const DataColumnKazeiGoukeiShiharaiTaikagakuKazeiHiKazeiTokushi As String = "ShiharaiTaikagakuKazeiHiKazeiTokushi"

    Private Const DataColumnKazeiGoukeiShiharaiTaikagakuKazeiTokuhen As String = "ShiharaiTaikagakuKazeiTokuhen"
    Private Const DataColumnKazeiGoukeiShiharaiTaikagakuHiKazeiTokuhen As String = "ShiharaiTaikagakuHiKazeiTokuhen"
    Private Const DataColumnKazeiGoukeiShiharaiTaikagakuKazeiHiKazeiTokuhen As String = "ShiharaiTaikagakuKazeiHiKazeiTokuhen"
    '//Start Res.10-ZK4
#Region "仕入80% カラム一覧定義"
    ''' <summary>
    ''' The constant names say Shiire80, but the strings name Kojo80 columns. Only the string is
    ''' used to look up goukeiData, so that is what the totals table must contain. The 70, 50 and 30
    ''' groups below follow the same rule.
    ''' </summary>
    Private Const DataColumnKazeiGoukeiZeinukiTorihikiKazeiShiire80 As String = "ZeinukiTorihikiKazeiKojo80"
    Private Const DataColumnKazeiGoukeiZeikomiTorihikiKazeiShiire80 As String = "ZeikomiTorihikiKazeiKojo80"
    Private Const DataColumnKazeiGoukeiShohizeiKazeiShiire80 As String = "ShohizeiKazeiKojo80"
    Private Const DataColumnKazeiGoukeiZeinukiTorihikiHiKaazeiShiire80 As String = "ZeinukiTorihikiHiKaazeiKojo80"
    Private Const DataColumnKazeiGoukeiZeikomiTorihikiHiKaazeiShiire80 As String = "ZeikomiTorihikiHiKazeiKojo80"
    Private Const DataColumnKazeiGoukeiShohizeiHiKazeiShiire80 As String = "ShohizeiHiKazeiKojo80"
    Private Const DataColumnKazeiGoukeiZeinukiTorihikiKazeiHiKaazeiShiire80 As String = "ZeinukiTorihikiKazeiHiKaazeiKojo80"
    Private Const DataColumnKazeiGoukeiZeikomiTorihikiKazeiHiKazeiShiire80 As String = "ZeikomiTorihikiKazeiHiKazeiKojo80"
    Private Const DataColumnKazeiGoukeiShohizeiKazeiHiKazeiShiire80 As String = "ShohizeiKazeiHiKazeiKojo80"
#End Region

#Region "仕入80% 返品カラム一覧定義"
    ''' <summary>
    ''' Return-side columns for the 80 group, with the same nine-column layout. Each one is summed
    ''' alongside its Shiire80 counterpart in SetGoukeiDataToGrid.
    ''' </summary>
    Private Const DataColumnKazeiGoukeiZeinukiTorihikiKazeiHenkan80 As String = "ZeinukiTorihikiKazeiHenkan80"
    Private Const DataColumnKazeiGoukeiZeikomiTorihikiKazeiHenkan80 As String = "ZeikomiTorihikiKazeiHenkan80"
    Private Const DataColumnKazeiGoukeiShohizeiKazeiHenkan80 As String = "ShohizeiKazeiHenkan80"
    Private Const DataColumnKazeiGoukeiZeinukiTorihikiHiKaazeiHenkan80 As String = "ZeinukiTorihikiHiKaazeiHenkan80"
    Private Const DataColumnKazeiGoukeiZeikomiTorihikiHiKazeiHenkan80 As String = "ZeikomiTorihikiHiKazeiHenkan80"
    Private Const DataColumnKazeiGoukeiShohizeiHiKazeiHenkan80 As String = "ShohizeiHiKazeiHenkan80"
    Private Const DataColumnKazeiGoukeiZeinukiTorihikiKazeiHiKaazeiHenkan80 As String = "ZeinukiTorihikiKazeiHiKaazeiHenkan80"
    Private Const DataColumnKazeiGoukeiZeikomiTorihikiKazeiHiKazeiHenkan80 As String = "ZeikomiTorihikiKazeiHiKazeiHenkan80"
    Private Const DataColumnKazeiGoukeiShohizeiKazeiHiKazeiHenkan80 As String = "ShohizeiKazeiHiKazeiHenkan80"
#End Region

#Region "仕入70% カラム一覧定義"
    Private Const DataColumnKazeiGoukeiZeinukiTorihikiKazeiShiire70 As String = "ZeinukiTorihikiKazeiKojo70"
    Private Const DataColumnKazeiGoukeiZeikomiTorihikiKazeiShiire70 As String = "ZeikomiTorihikiKazeiKojo70"
    Private Const DataColumnKazeiGoukeiShohizeiKazeiShiire70 As String = "ShohizeiKazeiKojo70"
    Private Const DataColumnKazeiGoukeiZeinukiTorihikiHiKaazeiShiire70 As String = "ZeinukiTorihikiHiKaazeiKojo70"
    Private Const DataColumnKazeiGoukeiZeikomiTorihikiHiKaazeiShiire70 As String = "ZeikomiTorihikiHiKazeiKojo70"
    Private Const DataColumnKazeiGoukeiShohizeiHiKazeiShiire70 As String = "ShohizeiHiKazeiKojo70"
    Private Const DataColumnKazeiGoukeiZeinukiTorihikiKazeiHiKaazeiShiire70 As String = "ZeinukiTorihikiKazeiHiKaazeiKojo70"
    Private Const DataColumnKazeiGoukeiZeikomiTorihikiKazeiHiKazeiShiire70 As String = "ZeikomiTorihikiKazeiHiKazeiKojo70"
    Private Const DataColumnKazeiGoukeiShohizeiKazeiHiKazeiShiire70 As String = "ShohizeiKazeiHiKazeiKojo70"
#End Region

#Region "仕入70% 返品カラム一覧定義"
    Private Const DataColumnKazeiGoukeiZeinukiTorihikiKazeiHenkan70 As String = "ZeinukiTorihikiKazeiHenkan70"
    Private Const DataColumnKazeiGoukeiZeikomiTorihikiKazeiHenkan70 As String = "ZeikomiTorihikiKazeiHenkan70"
    Private Const DataColumnKazeiGoukeiShohizeiKazeiHenkan70 As String = "ShohizeiKazeiHenkan70"
    Private Const DataColumnKazeiGoukeiZeinukiTorihikiHiKaazeiHenkan70 As String = "ZeinukiTorihikiHiKaazeiHenkan70"
    Private Const DataColumnKazeiGoukeiZeikomiTorihikiHiKazeiHenkan70 As String = "ZeikomiTorihikiHiKazeiHenkan70"
    Private Const DataColumnKazeiGoukeiShohizeiHiKazeiHenkan70 As String = "ShohizeiHiKazeiHenkan70"
    Private Const DataColumnKazeiGoukeiZeinukiTorihikiKazeiHiKaazeiHenkan70 As String = "ZeinukiTorihikiKazeiHiKaazeiHenkan70"
    Private Const DataColumnKazeiGoukeiZeikomiTorihikiKazeiHiKazeiHenkan70 As String = "ZeikomiTorihikiKazeiHiKazeiHenkan70"
    Private Const DataColumnKazeiGoukeiShohizeiKazeiHiKazeiHenkan70 As String = "ShohizeiKazeiHiKazeiHenkan70"
#End Region

#Region "仕入50% カラム一覧定義"
    Private Const DataColumnKazeiGoukeiZeinukiTorihikiKazeiShiire50 As String = "ZeinukiTorihikiKazeiKojo50"
    Private Const DataColumnKazeiGoukeiZeikomiTorihikiKazeiShiire50 As String = "ZeikomiTorihikiKazeiKojo50"
    Private Const DataColumnKazeiGoukeiShohizeiKazeiShiire50 As String = "ShohizeiKazeiKojo50"
    Private Const DataColumnKazeiGoukeiZeinukiTorihikiHiKaazeiShiire50 As String = "ZeinukiTorihikiHiKaazeiKojo50"
    Private Const DataColumnKazeiGoukeiZeikomiTorihikiHiKaazeiShiire50 As String = "ZeikomiTorihikiHiKazeiKojo50"
    Private Const DataColumnKazeiGoukeiShohizeiHiKazeiShiire50 As String = "ShohizeiHiKazeiKojo50"
    Private Const DataColumnKazeiGoukeiZeinukiTorihikiKazeiHiKaazeiShiire50 As String = "ZeinukiTorihikiKazeiHiKaazeiKojo50"
    Private Const DataColumnKazeiGoukeiZeikomiTorihikiKazeiHiKazeiShiire50 As String = "ZeikomiTorihikiKazeiHiKazeiKojo50"
    Private Const DataColumnKazeiGoukeiShohizeiKazeiHiKazeiShiire50 As String = "ShohizeiKazeiHiKazeiKojo50"
#End Region

#Region "仕入50% 返品カラム一覧定義"
    Private Const DataColumnKazeiGoukeiZeinukiTorihikiKazeiHenkan50 As String = "ZeinukiTorihikiKazeiHenkan50"
    Private Const DataColumnKazeiGoukeiZeikomiTorihikiKazeiHenkan50 As String = "ZeikomiTorihikiKazeiHenkan50"
    Private Const DataColumnKazeiGoukeiShohizeiKazeiHenkan50 As String = "ShohizeiKazeiHenkan50"
    Private Const DataColumnKazeiGoukeiZeinukiTorihikiHiKaazeiHenkan50 As String = "ZeinukiTorihikiHiKaazeiHenkan50"
    Private Const DataColumnKazeiGoukeiZeikomiTorihikiHiKazeiHenkan50 As String = "ZeikomiTorihikiHiKazeiHenkan50"
    Private Const DataColumnKazeiGoukeiShohizeiHiKazeiHenkan50 As String = "ShohizeiHiKazeiHenkan50"
    Private Const DataColumnKazeiGoukeiZeinukiTorihikiKazeiHiKaazeiHenkan50 As String = "ZeinukiTorihikiKazeiHiKaazeiHenkan50"
    Private Const DataColumnKazeiGoukeiZeikomiTorihikiKazeiHiKazeiHenkan50 As String = "ZeikomiTorihikiKazeiHiKazeiHenkan50"
    Private Const DataColumnKazeiGoukeiShohizeiKazeiHiKazeiHenkan50 As String = "ShohizeiKazeiHiKazeiHenkan50"
#End Region

#Region "仕入30% カラム一覧定義"
    Private Const DataColumnKazeiGoukeiZeinukiTorihikiKazeiShiire30 As String = "ZeinukiTorihikiKazeiKojo30"
    Private Const DataColumnKazeiGoukeiZeikomiTorihikiKazeiShiire30 As String = "ZeikomiTorihikiKazeiKojo30"
    Private Const DataColumnKazeiGoukeiShohizeiKazeiShiire30 As String = "ShohizeiKazeiKojo30"
    Private Const DataColumnKazeiGoukeiZeinukiTorihikiHiKaazeiShiire30 As String = "ZeinukiTorihikiHiKaazeiKojo30"
    Private Const DataColumnKazeiGoukeiZeikomiTorihikiHiKaazeiShiire30 As String = "ZeikomiTorihikiHiKazeiKojo30"
    Private Const DataColumnKazeiGoukeiShohizeiHiKazeiShiire30 As String = "ShohizeiHiKazeiKojo30"
    Private Const DataColumnKazeiGoukeiZeinukiTorihikiKazeiHiKaazeiShiire30 As String = "ZeinukiTorihikiKazeiHiKaazeiKojo30"
    Private Const DataColumnKazeiGoukeiZeikomiTorihikiKazeiHiKazeiShiire30 As String = "ZeikomiTorihikiKazeiHiKazeiKojo30"
    Private Const DataColumnKazeiGoukeiShohizeiKazeiHiKazeiShiire30 As String = "ShohizeiKazeiHiKazeiKojo30"
#End Region

#Region "仕入30% 返品カラム一覧定義"
    Private Const DataColumnKazeiGoukeiZeinukiTorihikiKazeiHenkan30 As String = "ZeinukiTorihikiKazeiHenkan30"
    Private Const DataColumnKazeiGoukeiZeikomiTorihikiKazeiHenkan30 As String = "ZeikomiTorihikiKazeiHenkan30"
    Private Const DataColumnKazeiGoukeiShohizeiKazeiHenkan30 As String = "ShohizeiKazeiHenkan30"
    Private Const DataColumnKazeiGoukeiZeinukiTorihikiHiKaazeiHenkan30 As String = "ZeinukiTorihikiHiKaazeiHenkan30"
    Private Const DataColumnKazeiGoukeiZeikomiTorihikiHiKazeiHenkan30 As String = "ZeikomiTorihikiHiKazeiHenkan30"
    Private Const DataColumnKazeiGoukeiShohizeiHiKazeiHenkan30 As String = "ShohizeiHiKazeiHenkan30"
    Private Const DataColumnKazeiGoukeiZeinukiTorihikiKazeiHiKaazeiHenkan30 As String = "ZeinukiTorihikiKazeiHiKaazeiHenkan30"
    Private Const DataColumnKazeiGoukeiZeikomiTorihikiKazeiHiKazeiHenkan30 As String = "ZeikomiTorihikiKazeiHiKazeiHenkan30"
    Private Const DataColumnKazeiGoukeiShohizeiKazeiHiKazeiHenkan30 As String = "ShohizeiKazeiHiKazeiHenkan30"
#End Region

    '//End Res.10-ZK4

#End Region '消費税集計結果テーブルの合計のカラム名

#Region "一覧のカラム名"
    ''' <summary>
    ''' Detail grid column positions. HyojiName is 0 and each following member is one more, so the
    ''' amounts run from ZeinukiTorihikiKazei at 4 to ShohizeiKazeiHiKazei at 12, followed by
    ''' KamokuKubun at 13 and KamokuNaibuID at 14. Inserting a member shifts every later index,
    ''' including the range returned by TopActiveMeisaiColumnIndex and LastActiveMeisaiColumnIndex
    ''' and the values KazeiGoukeiColumnIndex mirrors.
    ''' </summary>
    Private Enum KazeiMeisaiColumnIndex As Integer
        HyojiName = 0
        KamokuCode
        Zeiritsu
        ShiireKamotsuKbn
        ZeinukiTorihikiKazei
        ZeikomiTorihikiKazei
        ShohizeiKazei
        ZeinukiTorihikiHiKaazei
        ZeikomiTorihikiHiKazei
        ShohizeiHiKazei
        ZeinukiTorihikiKazeiHiKaazei
        ZeikomiTorihikiKazeiHiKazei
        ShohizeiKazeiHiKazei
        KamokuKubun
        KamokuNaibuID
    End Enum
#End Region '一覧のカラム名

#Region "合計行のカラム名"
    ''' <summary>
    ''' Footer column positions, set equal to the same-named KazeiMeisaiColumnIndex members
    ''' (Zeiritsu 2, amounts 4 to 12) so each total lines up under its detail column. Position 3 has
    ''' no member because the footer has no ShiireKamotsuKbn total.
    ''' </summary>
    Private Enum KazeiGoukeiColumnIndex As Integer
        Zeiritsu = 2
        ZeinukiTorihikiKazei = 4
        ZeikomiTorihikiKazei = 5
        ShohizeiKazei = 6
        ZeinukiTorihikiHiKaazei = 7
        ZeikomiTorihikiHiKazei = 8
        ShohizeiHiKazei = 9
        ZeinukiTorihikiKazeiHiKaazei = 10
        ZeikomiTorihikiKazeiHiKazei = 11
        ShohizeiKazeiHiKazei = 12
    End Enum
#End Region

#End Region 'Const

#Region "ドリルダウ用定数"
    ''' <summary>
    ''' Placeholders {0} to {2} are the debit kamoku, kazei-kbn and input-kbn column names, and {3}
    ''' to {5} the credit ones. {6} is the kamoku code, unquoted so it compares as a number. {7} is
    ''' the input kubun inside quotes, and {8} is one kazei-kbn value. {9} and {10} are optional
    ''' seikyu clauses for the debit and credit side, or empty strings. A line matches when either
    ''' its debit or its credit side matches.
    ''' </summary>
    Private Const FilterExpressionPattern As String = "({0} = {6} AND {1} = {8} AND {2} = '{7}' {9}) OR ({3} = {6} AND {4} = {8} AND {5} = '{7}' {10})"
    ''' <summary>
    ''' Range variant used only for Kamotsu rows: {8} and {9} are the inclusive lower and upper
    ''' kazei-kbn bounds. There are no seikyu placeholders, so Kamotsu drill-down never filters on
    ''' seikyu kubun.
    ''' </summary>
    Private Const FilterExpressionPatternKamotsu As String = "({0} = {6} AND ({8} <= {1} AND {1} <= {9}) AND {2} = '{7}') OR ({3} = {6} AND ({8} <= {4} AND {4} <= {9}) AND {5} = '{7}')"
    ''' <summary>
    ''' List variant used for None and ShiireUriage rows: {8} is a comma-separated list placed
    ''' inside IN(...), for example "40, 44".
    ''' </summary>
    Private Const FilterExpressionPatternShiire As String = "({0} = {6} AND {1} IN({8}) AND {2} = '{7}' {9}) OR ({3} = {6} AND {4} IN({8}) AND {5} = '{7}' {10})"

    '課税売上
    Private Const KaziKbn40 As Integer = 40
    ''' <summary>
    ''' The 40s, 50s and 60s groups share one shape. Base and base+4 form the IN list for None and
    ''' ShiireUriage rows, base+1 is used for Henkan rows, base+2 and base+3 for TokuShi and
    ''' TokuHen, and base+5 to base+7 is the Kamotsu range. GetDrillDownFilterString picks the group
    ''' from the clicked column: Kazei columns use 40s, HiKazei 50s, KazeiHiKazei 60s.
    ''' </summary>
    Private Const KaziKbn41 As Integer = 41
    Private Const KazeiKbn42 As Integer = 42
    Private Const KazeiKbn43 As Integer = 43
    Private Const KazeiKbn44 As Integer = 44
    Private Const KazeiKubunRangeKamotsuKazeiUriageFrom As Integer = 45
    Private Const KazeiKubunRangeKamotsuKazeiUriageTo As Integer = 47
    '非課税売上
    Private Const KaziKbn50 As Integer = 50
    Private Const KaziKbn51 As Integer = 51
    Private Const KazeiKbn52 As Integer = 52
    Private Const KazeiKbn53 As Integer = 53
    Private Const KazeiKbn54 As Integer = 54
    Private Const KazeiKubunRangeKamotsuHiKazeiFrom As Integer = 55
    Private Const KazeiKubunRangeKamotsuHiKazeiTo As Integer = 57
    '課税売上に係る対価の返還等の金額
    Private Const KaziKbn60 As Integer = 60
    Private Const KaziKbn61 As Integer = 61
    Private Const KazeiKbn62 As Integer = 62
    Private Const KazeiKbn63 As Integer = 63
    Private Const KazeiKbn64 As Integer = 64
    Private Const KazeiKubunRangeKamotsuKazeiHiKazeiFrom As Integer = 65
    Private Const KazeiKubunRangeKamotsuKazeiHiKazeiTo As Integer = 67
    '特定収入
    Private Const KaziKbn74 As Integer = 74
    ''' <summary>
    ''' Tanaoroshi rows use 74 for the Kazei columns, 75 for the HiKazei columns and 76 for the
    ''' KazeiHiKazei columns. They are always a single value matched with FilterExpressionPattern.
    ''' </summary>
    Private Const KaziKbn75 As Integer = 75
    Private Const KaziKbn76 As Integer = 76

    ''' <summary>
    ''' Seikyu clause template. {0} is filled with String.Replace rather than String.Format, so the
    ''' same template can be filled once with the debit seikyu column and once with the credit one.
    ''' The leading " AND " lets it append straight after the input-kubun condition inside a
    ''' pattern, and an empty string simply drops it.
    ''' </summary>
    Private Const SeikyuKbn As String = " AND {0} IN(0, 1, 2, 3, 9)"

#End Region 'ドリルダウ用定数

#Region "メンバ変数"
    ''' <summary>
    ''' 消費税明細データ
    ''' </summary>
    ''' <remarks></remarks>
    Private m_KazeiMeisaiData As DataTable

    ''' <summary>
    ''' Detail table last bound by BindData. It is Nothing before the first bind and while BindData
    ''' is refilling the grid, and in that state GetDrillDownFilterExpression returns an empty
    ''' filter.
    ''' </summary>
    Private Property KazeiMeisaiData() As DataTable
        Get
            Return m_KazeiMeisaiData
        End Get
        Set(ByVal value As DataTable)
            m_KazeiMeisaiData = value
        End Set
    End Property
#End Region 'メンバ変数

#Region "プロパティ"
    ''' <summary>
    ''' 有効一覧列の先頭インデックス
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides ReadOnly Property TopActiveMeisaiColumnIndex() As Integer
        Get
            ' Together with LastActiveMeisaiColumnIndex this bounds the nine amount columns, 4
            ' through 12. These are exactly the column indices GetDrillDownFilterString has
            ' branches for.
            Return KazeiMeisaiColumnIndex.ZeinukiTorihikiKazei
        End Get
    End Property

    ''' <summary>
    ''' 有効一覧列の最終インデックス
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides ReadOnly Property LastActiveMeisaiColumnIndex() As Integer
        Get
            Return KazeiMeisaiColumnIndex.ShohizeiKazeiHiKazei
        End Get
    End Property
#End Region 'プロパティ

#Region "イベント処理"
    ''' <summary>
    ''' The grid controller settings and InitCell calls come after InitializeComponent because
    ''' shtKazeiList and shtGokeiList are created there; touching them earlier would find Nothing.
    ''' </summary>
    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        '// Focus判定強制変更 2012.05.30 #33177 Start
        Me.shtKazeiList.Controller.IsFocusMoveOnEnter = False
        Me.shtKazeiList.Controller.IsMoveOnTab = False
        Me.shtKazeiList.Controller.IsCellMoveOnTab = False
        '// Focus判定強制変更 2012.05.30 #33177 End

        '2012.01.12 #30778対応 Start
        'OpenfromListを起動時にセルに設定する処理を追加
        '// シート名変更 2011.10.04 #24551 Start
        Me.shtKazeiList.Controller.InitCell()
        '// シート名変更 2011.10.04 #24551 End
        '2012.01.12 #30778対応 End

        Me.shtGokeiList.Controller.InitCell()
        ' Passes the ShiireKamotsuKbn column index to AddIgnoreDrillDownMeisaiIndex. That column
        ' holds only a display label, and GetDrillDownFilterString has no branch for index 3.
        AddIgnoreDrillDownMeisaiIndex(KazeiMeisaiColumnIndex.ShiireKamotsuKbn)
    End Sub

#End Region 'イベント処理

#Region "ドリルダウンフィルタ設定処理"
    ''' <summary>
    ''' フィルタ文字列を取得する
    ''' </summary>
    ''' <param name="columnIndex"></param>
    ''' <param name="rowIndex"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function GetDrillDownFilterExpression(ByVal columnIndex As Integer, ByVal rowIndex As Integer) As String
        ' Returns the drill-down filter for a detail cell. It looks up the row by rowIndex in
        ' KazeiMeisaiData to get its ShiireKamotsuKbn, then delegates to GetDrillDownFilterString.
        ' With no bound data it returns String.Empty.
        Dim filterExpression As String = String.Empty

        If Me.KazeiMeisaiData IsNot Nothing Then
            Dim kazeiMeisaiRow As DataRow

            ' rowIndex indexes the bound table directly, which relies on SetMeisaiDataToGrid
            ' having written grid rows in table order. An index at or past Rows.Count throws
            ' IndexOutOfRangeException.
            kazeiMeisaiRow = Me.KazeiMeisaiData.Rows(rowIndex)

            ' DirectCast only succeeds if the cell holds a boxed value of the enum type or its
            ' exact underlying type. DBNull, or a different numeric type, throws
            ' InvalidCastException.
            filterExpression = Me.GetDrillDownFilterString(columnIndex, rowIndex, DirectCast(kazeiMeisaiRow(DataColumnKazeiMeisaiShiireKamotsuKbn), ZaiShConst.ShiireKamotsuKbn))
        End If

        Return filterExpression
    End Function

    ''' <summary>
    ''' フィルタの条件を取得する
    ''' </summary>
    ''' <param name="columnIndex">Row</param>
    ''' <param name="rowIndex">Column</param>
    ''' <param name="shireKamokuKbn">Column</param>
    ''' <returns>フィルタ文字列</returns>
    ''' <remarks>仮払消費税集計表詳細ドリルダウンデータテーブルのWhere句を設定する
    ''' </remarks>
    Private Function GetDrillDownFilterString(ByVal columnIndex As Integer, ByVal rowIndex As Integer, ByVal shireKamokuKbn As ZaiShConst.ShiireKamotsuKbn) As String
        ' Builds the filter in three steps: choose a seikyu template from the row kind, choose
        ' kazei-kbn values and an input kubun from the clicked column, then format one of the
        ' three patterns. filterString first holds that input kubun and is then overwritten by the
        ' full expression, which receives the kubun as {7}.
        Dim filterString As String = String.Empty

        ' Only Kamotsu rows set kazeiKbnFrom and kazeiKbnTo, only None and ShiireUriage rows set
        ' kaziKbnListString, and the other kinds set kaziKbn. A kind with no case for the clicked
        ' column keeps 0 or an empty string, and that value is formatted into the expression as
        ' is.
        Dim kazeiKbnFrom As Integer = 0
        Dim kazeiKbnTo As Integer = 0
        Dim kaziKbn As Integer = 0
        Dim kaziKbnListString As String = String.Empty
        ' Stays empty for Kamotsu, Tanaoroshi, TokuShi and TokuHen because the Select Case below
        ' has no branch for them. Their expressions therefore carry no seikyu clause.
        Dim seikyuKbnString As String = String.Empty

        ' Placed into the pattern as {6} without quotes, so the comparison is numeric on both the
        ' debit and credit kamoku columns.
        Dim kamokuCode As Integer = Me.GetMeisaiKamokuCode(rowIndex)

        '//Start Res.10-ZK4
        Select Case shireKamokuKbn
            ' None and Henkanhin rows use the fixed SeikyuKbn template defined in this class.
            Case ZaiShConst.ShiireKamotsuKbn.None, ZaiShConst.ShiireKamotsuKbn.Henkanhin
                seikyuKbnString = SeikyuKbn
            Case ZaiShConst.ShiireKamotsuKbn.ShiireUriage80, ZaiShConst.ShiireKamotsuKbn.HenkanKin80
                ' The 80/70/50/30 templates come from the parent form. ParentForm must be a
                ' frmZaiKcShohizeiKeisanUchiwakeHyo, or DirectCast throws InvalidCastException;
                ' with no parent the member access throws NullReferenceException. The template
                ' needs a {0} for the column name, since Replace inserts nothing if it is absent.
                seikyuKbnString = DirectCast(Me.ParentForm, frmZaiKcShohizeiKeisanUchiwakeHyo).SeikyuKbn80
            Case ZaiShConst.ShiireKamotsuKbn.ShiireUriage70, ZaiShConst.ShiireKamotsuKbn.HenkanKin70
                seikyuKbnString = DirectCast(Me.ParentForm, frmZaiKcShohizeiKeisanUchiwakeHyo).SeikyuKbn70
            Case ZaiShConst.ShiireKamotsuKbn.ShiireUriage50, ZaiShConst.ShiireKamotsuKbn.HenkanKin50
                seikyuKbnString = DirectCast(Me.ParentForm, frmZaiKcShohizeiKeisanUchiwakeHyo).SeikyuKbn50
            Case ZaiShConst.ShiireKamotsuKbn.ShiireUriage30, ZaiShConst.ShiireKamotsuKbn.HenkanKin30
                seikyuKbnString = DirectCast(Me.ParentForm, frmZaiKcShohizeiKeisanUchiwakeHyo).SeikyuKbn30
        End Select
        '//End Res.10-ZK4

        If columnIndex = KazeiMeisaiColumnIndex.ZeinukiTorihikiKazei Then
            Select Case shireKamokuKbn
                ' Tax-excluded Kazei column. None and ShiireUriage rows match kazei kbn 40 or 44,
                ' Kamotsu rows 45 to 47, every Henkan kind 41, Tanaoroshi 74, TokuShi 42 and
                ' TokuHen 43.
                Case ZaiShConst.ShiireKamotsuKbn.None, ZaiShConst.ShiireKamotsuKbn.ShiireUriage80, ZaiShConst.ShiireKamotsuKbn.ShiireUriage50, ZaiShConst.ShiireKamotsuKbn.ShiireUriage70, ZaiShConst.ShiireKamotsuKbn.ShiireUriage30
                    kaziKbnListString = String.Format("{0}, {1}", KaziKbn40, KazeiKbn44)
                Case ZaiShConst.ShiireKamotsuKbn.Kamotsu
                    kazeiKbnFrom = KazeiKubunRangeKamotsuKazeiUriageFrom
                    kazeiKbnTo = KazeiKubunRangeKamotsuKazeiUriageTo
                Case ZaiShConst.ShiireKamotsuKbn.Henkanhin, ZaiShConst.ShiireKamotsuKbn.HenkanKin80, ZaiShConst.ShiireKamotsuKbn.HenkanKin50, ZaiShConst.ShiireKamotsuKbn.HenkanKin70, ZaiShConst.ShiireKamotsuKbn.HenkanKin30
                    kaziKbn = KaziKbn41
                Case ZaiShConst.ShiireKamotsuKbn.Tanaoroshi
                    kaziKbn = KaziKbn74
                Case ZaiShConst.ShiireKamotsuKbn.TokuShi
                    kaziKbn = KazeiKbn42
                Case ZaiShConst.ShiireKamotsuKbn.TokuHen
                    kaziKbn = KazeiKbn43
            End Select

            ' On tax-excluded columns, TokuShi and TokuHen rows match entries with the ZeiGai
            ' input kubun, and every other kind matches ZeiNuki.
            If shireKamokuKbn = ZaiShConst.ShiireKamotsuKbn.TokuShi OrElse _
               shireKamokuKbn = ZaiShConst.ShiireKamotsuKbn.TokuHen Then
                'ドリルダウンセルの入力区分
                filterString = Me.NyuryokuKubunZeiGai
            Else
                'ドリルダウンセルの入力区分
                filterString = Me.NyuryokuKubunZeiNuki
            End If

        ElseIf columnIndex = KazeiMeisaiColumnIndex.ZeikomiTorihikiKazei OrElse _
            columnIndex = KazeiMeisaiColumnIndex.ShohizeiKazei Then

            ' Tax-included and tax columns share one mapping and always use the ZeiKomi input
            ' kubun. TokuShi and TokuHen have no case here, so kaziKbn stays 0 for them and
            ' FilterExpressionPattern is formatted with 0 as {8}.
            Select Case shireKamokuKbn
                Case ZaiShConst.ShiireKamotsuKbn.None, ZaiShConst.ShiireKamotsuKbn.ShiireUriage80, ZaiShConst.ShiireKamotsuKbn.ShiireUriage50, ZaiShConst.ShiireKamotsuKbn.ShiireUriage70, ZaiShConst.ShiireKamotsuKbn.ShiireUriage30
                    kaziKbnListString = String.Format("{0}, {1}", KaziKbn40, KazeiKbn44)
                Case ZaiShConst.ShiireKamotsuKbn.Kamotsu
                    kazeiKbnFrom = KazeiKubunRangeKamotsuKazeiUriageFrom
                    kazeiKbnTo = KazeiKubunRangeKamotsuKazeiUriageTo
                Case ZaiShConst.ShiireKamotsuKbn.Henkanhin, ZaiShConst.ShiireKamotsuKbn.HenkanKin80, ZaiShConst.ShiireKamotsuKbn.HenkanKin50, ZaiShConst.ShiireKamotsuKbn.HenkanKin70, ZaiShConst.ShiireKamotsuKbn.HenkanKin30
                    kaziKbn = KaziKbn41
                Case ZaiShConst.ShiireKamotsuKbn.Tanaoroshi
                    kaziKbn = KaziKbn74
            End Select
            'ドリルダウンセルの入力区分
            filterString = Me.NyuryokuKubunZeiKomi

        ElseIf columnIndex = KazeiMeisaiColumnIndex.ZeinukiTorihikiHiKaazei Then
            ' Tax-excluded HiKazei column: the same mapping moved into the 50s group, with 50 and
            ' 54 as the list, 55 to 57 as the Kamotsu range, 51 for Henkan, 75 for Tanaoroshi, and
            ' 52 and 53 for TokuShi and TokuHen.
            Select Case shireKamokuKbn
                Case ZaiShConst.ShiireKamotsuKbn.None, ZaiShConst.ShiireKamotsuKbn.ShiireUriage80, ZaiShConst.ShiireKamotsuKbn.ShiireUriage50, ZaiShConst.ShiireKamotsuKbn.ShiireUriage70, ZaiShConst.ShiireKamotsuKbn.ShiireUriage30
                    kaziKbnListString = String.Format("{0}, {1}", KaziKbn50, KazeiKbn54)
                Case ZaiShConst.ShiireKamotsuKbn.Kamotsu
                    kazeiKbnFrom = KazeiKubunRangeKamotsuHiKazeiFrom
                    kazeiKbnTo = KazeiKubunRangeKamotsuHiKazeiTo
                Case ZaiShConst.ShiireKamotsuKbn.Henkanhin, ZaiShConst.ShiireKamotsuKbn.HenkanKin80, ZaiShConst.ShiireKamotsuKbn.HenkanKin50, ZaiShConst.ShiireKamotsuKbn.HenkanKin70, ZaiShConst.ShiireKamotsuKbn.HenkanKin30
                    kaziKbn = KaziKbn51
                Case ZaiShConst.ShiireKamotsuKbn.Tanaoroshi
                    kaziKbn = KaziKbn75
                Case ZaiShConst.ShiireKamotsuKbn.TokuShi
                    kaziKbn = KazeiKbn52
                Case ZaiShConst.ShiireKamotsuKbn.TokuHen
                    kaziKbn = KazeiKbn53
            End Select

            If shireKamokuKbn = ZaiShConst.ShiireKamotsuKbn.TokuShi OrElse _
               shireKamokuKbn = ZaiShConst.ShiireKamotsuKbn.TokuHen Then
                'ドリルダウンセルの入力区分
                filterString = Me.NyuryokuKubunZeiGai
            Else
                'ドリルダウンセルの入力区分
                filterString = Me.NyuryokuKubunZeiNuki
            End If

        ElseIf columnIndex = KazeiMeisaiColumnIndex.ZeikomiTorihikiHiKazei OrElse _
            columnIndex = KazeiMeisaiColumnIndex.ShohizeiHiKazei Then

            ' Tax-included and tax HiKazei columns: 50s mapping with ZeiKomi input, and no TokuShi
            ' or TokuHen case, matching the Kazei branch above.
            Select Case shireKamokuKbn
                Case ZaiShConst.ShiireKamotsuKbn.None, ZaiShConst.ShiireKamotsuKbn.ShiireUriage80, ZaiShConst.ShiireKamotsuKbn.ShiireUriage50, ZaiShConst.ShiireKamotsuKbn.ShiireUriage70, ZaiShConst.ShiireKamotsuKbn.ShiireUriage30
                    kaziKbnListString = String.Format("{0}, {1}", KaziKbn50, KazeiKbn54)
                Case ZaiShConst.ShiireKamotsuKbn.Kamotsu
                    kazeiKbnFrom = KazeiKubunRangeKamotsuHiKazeiFrom
                    kazeiKbnTo = KazeiKubunRangeKamotsuHiKazeiTo
                Case ZaiShConst.ShiireKamotsuKbn.Henkanhin, ZaiShConst.ShiireKamotsuKbn.HenkanKin80, ZaiShConst.ShiireKamotsuKbn.HenkanKin50, ZaiShConst.ShiireKamotsuKbn.HenkanKin70, ZaiShConst.ShiireKamotsuKbn.HenkanKin30
                    kaziKbn = KaziKbn51
                Case ZaiShConst.ShiireKamotsuKbn.Tanaoroshi
                    kaziKbn = KaziKbn75
            End Select
            'ドリルダウンセルの入力区分
            filterString = Me.NyuryokuKubunZeiKomi

        ElseIf columnIndex = KazeiMeisaiColumnIndex.ZeinukiTorihikiKazeiHiKaazei Then
            ' Tax-excluded KazeiHiKazei column: 60s group, with 60 and 64 as the list, 65 to 67 as
            ' the Kamotsu range, 61 for Henkan, 76 for Tanaoroshi, and 62 and 63 for TokuShi and
            ' TokuHen.
            Select Case shireKamokuKbn
                Case ZaiShConst.ShiireKamotsuKbn.None, ZaiShConst.ShiireKamotsuKbn.ShiireUriage80, ZaiShConst.ShiireKamotsuKbn.ShiireUriage50, ZaiShConst.ShiireKamotsuKbn.ShiireUriage70, ZaiShConst.ShiireKamotsuKbn.ShiireUriage30
                    kaziKbnListString = String.Format("{0}, {1}", KaziKbn60, KazeiKbn64)
                Case ZaiShConst.ShiireKamotsuKbn.Kamotsu
                    kazeiKbnFrom = KazeiKubunRangeKamotsuKazeiHiKazeiFrom
                    kazeiKbnTo = KazeiKubunRangeKamotsuKazeiHiKazeiTo
                Case ZaiShConst.ShiireKamotsuKbn.Henkanhin, ZaiShConst.ShiireKamotsuKbn.HenkanKin80, ZaiShConst.ShiireKamotsuKbn.HenkanKin50, ZaiShConst.ShiireKamotsuKbn.HenkanKin70, ZaiShConst.ShiireKamotsuKbn.HenkanKin30
                    kaziKbn = KaziKbn61
                Case ZaiShConst.ShiireKamotsuKbn.Tanaoroshi
                    kaziKbn = KaziKbn76
                Case ZaiShConst.ShiireKamotsuKbn.TokuShi
                    kaziKbn = KazeiKbn62
                Case ZaiShConst.ShiireKamotsuKbn.TokuHen
                    kaziKbn = KazeiKbn63
            End Select

            If shireKamokuKbn = ZaiShConst.ShiireKamotsuKbn.TokuShi OrElse _
               shireKamokuKbn = ZaiShConst.ShiireKamotsuKbn.TokuHen Then
                'ドリルダウンセルの入力区分
                filterString = Me.NyuryokuKubunZeiGai
            Else
                'ドリルダウンセルの入力区分
                filterString = Me.NyuryokuKubunZeiNuki
            End If

        ElseIf columnIndex = KazeiMeisaiColumnIndex.ZeikomiTorihikiKazeiHiKazei OrElse _
            columnIndex = KazeiMeisaiColumnIndex.ShohizeiKazeiHiKazei Then

            ' Tax-included and tax KazeiHiKazei columns: 60s mapping with ZeiKomi input. TokuShi
            ' and TokuHen again keep kaziKbn at 0.
            Select Case shireKamokuKbn
                Case ZaiShConst.ShiireKamotsuKbn.None, ZaiShConst.ShiireKamotsuKbn.ShiireUriage80, ZaiShConst.ShiireKamotsuKbn.ShiireUriage50, ZaiShConst.ShiireKamotsuKbn.ShiireUriage70, ZaiShConst.ShiireKamotsuKbn.ShiireUriage30
                    kaziKbnListString = String.Format("{0}, {1}", KaziKbn60, KazeiKbn64)
                Case ZaiShConst.ShiireKamotsuKbn.Kamotsu
                    kazeiKbnFrom = KazeiKubunRangeKamotsuKazeiHiKazeiFrom
                    kazeiKbnTo = KazeiKubunRangeKamotsuKazeiHiKazeiTo
                Case ZaiShConst.ShiireKamotsuKbn.Henkanhin, ZaiShConst.ShiireKamotsuKbn.HenkanKin80, ZaiShConst.ShiireKamotsuKbn.HenkanKin50, ZaiShConst.ShiireKamotsuKbn.HenkanKin70, ZaiShConst.ShiireKamotsuKbn.HenkanKin30
                    kaziKbn = KaziKbn61
                Case ZaiShConst.ShiireKamotsuKbn.Tanaoroshi
                    kaziKbn = KaziKbn76
            End Select
            'ドリルダウンセルの入力区分
            filterString = Me.NyuryokuKubunZeiKomi

        End If

        ' Example: a Kamotsu row with kamoku code 100, clicked on the tax-excluded Kazei column.
        ' The debit half becomes "(<KariKamoku> = 100 AND (45 <= <KariKazei> AND <KariKazei> <=
        ' 47) AND <KariInput> = '<ZeiNuki value>')", followed by OR and the same condition on the
        ' credit columns.
        If shireKamokuKbn = ZaiShConst.ShiireKamotsuKbn.Kamotsu Then
            filterString = String.Format(FilterExpressionPatternKamotsu, _
                                         FilterColumnKariKamokuCode, FilterColumnKariKazeiKbn, FilterColumnKariInputKbn, FilterColumnKashiKamokuCode, FilterColumnKashiKazeiKbn, FilterColumnKashiInputKbn, _
                                         kamokuCode, _
                                         filterString, _
                                         kazeiKbnFrom, kazeiKbnTo)
        ElseIf shireKamokuKbn = ZaiShConst.ShiireKamotsuKbn.None _
            OrElse shireKamokuKbn = ZaiShConst.ShiireKamotsuKbn.ShiireUriage80 _
            OrElse shireKamokuKbn = ZaiShConst.ShiireKamotsuKbn.ShiireUriage70 _
            OrElse shireKamokuKbn = ZaiShConst.ShiireKamotsuKbn.ShiireUriage50 _
            OrElse shireKamokuKbn = ZaiShConst.ShiireKamotsuKbn.ShiireUriage30 Then
            ' Example: a None row with kamoku code 100 on the tax-excluded Kazei column. The debit
            ' half is "(<KariKamoku> = 100 AND <KariKazei> IN(40, 44) AND <KariInput> = '<ZeiNuki
            ' value>' AND <KariSeikyu> IN(0, 1, 2, 3, 9))". The seikyu clauses are built by
            ' replacing {0} with each side's seikyu column, or left empty when seikyuKbnString is
            ' empty.
            filterString = String.Format(FilterExpressionPatternShiire, _
                                         FilterColumnKariKamokuCode, FilterColumnKariKazeiKbn, FilterColumnKariInputKbn, FilterColumnKashiKamokuCode, FilterColumnKashiKazeiKbn, FilterColumnKashiInputKbn, _
                                         kamokuCode, _
                                         filterString, _
                                         kaziKbnListString, _
                                         CStr(IIf(seikyuKbnString.Length > 0, seikyuKbnString.Replace("{0}", FilterColumnKariSeikyuKbn), "")), _
                                         CStr(IIf(seikyuKbnString.Length > 0, seikyuKbnString.Replace("{0}", FilterColumnKashiSeikyuKbn), "")))

            '//End Res.10-ZK4
        Else
            ' Covers Henkanhin, the HenkanKin kinds, Tanaoroshi, TokuShi and TokuHen, each with a
            ' single kazei-kbn value. Example: a Henkanhin row on the tax-excluded Kazei column
            ' matches kazei kbn 41 with the SeikyuKbn clause. A Tanaoroshi row on the same column
            ' matches 74 with no seikyu clause.
            filterString = String.Format(FilterExpressionPattern, _
                             FilterColumnKariKamokuCode, FilterColumnKariKazeiKbn, FilterColumnKariInputKbn, FilterColumnKashiKamokuCode, FilterColumnKashiKazeiKbn, FilterColumnKashiInputKbn, _
                             kamokuCode, _
                             filterString, _
                             kaziKbn, _
                             CStr(IIf(seikyuKbnString.Length > 0, seikyuKbnString.Replace("{0}", FilterColumnKariSeikyuKbn), "")), _
                             CStr(IIf(seikyuKbnString.Length > 0, seikyuKbnString.Replace("{0}", FilterColumnKashiSeikyuKbn), "")))
        End If

        ' Always returns a formatted expression, even when the column matched no branch. In that
        ' case the input kubun is empty and the kazei-kbn value is 0 or empty.
        Return filterString
    End Function


#End Region 'ドリルダウンフィルタ設定処理

#Region "一覧データ設定処理"

    ''' <summary>
    ''' 消費税集計結果データを一覧とフッタにバインドする
    ''' </summary>
    ''' <param name="headerData"></param>
    ''' <param name="meisaiData"></param>
    ''' <param name="goukeiData"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub BindData(ByVal headerData As DataTable, ByVal meisaiData As DataTable, ByVal goukeiData As DataTable)

        ' Cleared first so a drill-down arriving while the grid is being refilled sees Nothing and
        ' returns an empty filter. Otherwise it would index a stale table whose rows no longer
        ' match the grid.
        Me.KazeiMeisaiData = Nothing

        '一覧の行数設定
        Me.ChangeMaxRow(meisaiData.Rows.Count)

        ' ChangeMaxRow must run first so the grid has a row for every table row written here. A
        ' Nothing meisaiData throws NullReferenceException at Rows.Count, and an empty table
        ' leaves zero detail rows.
        Me.SetMeisaiDataToGrid(meisaiData)
        ' Assigned only after the grid is filled, which keeps KazeiMeisaiData's row order and the
        ' grid's row order matched for drill-down.
        Me.KazeiMeisaiData = meisaiData

        '一覧の行数設定
        Me.ChangeMaxGokeiRow(goukeiData.Rows.Count + 1)

        Me.SetGoukeiDataToGrid(goukeiData)
    End Sub

    ''' <summary>
    ''' 新旧ラベル一覧設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetMeisaiDataToGrid(ByVal meisaiData As DataTable)
        ' currentRowIndex is the grid row for the current table row, advanced once per row. Table
        ' order is therefore grid order, which GetDrillDownFilterExpression depends on.
        Dim currentRowIndex As Integer = 0
        Dim kamokukbn As String = String.Empty

        Dim row As DataRow

        For Each row In meisaiData.Rows
            Me.SetMeisaiRowHeaderCaption(currentRowIndex, _
                                         NullReplace.NBool(row(DataColumnMeisaiRowHeaderHyoJiKbn)))
            ' Read once, then used both for SetMeisaiKamokuValue and for the KamokuKubun grid
            ' column near the end of the loop.
            kamokukbn = NullReplace.NStr(row(DataColumnMeisaiKamokuKbn))

            ' KamokuCode from the detail table is passed as a string, while the base class's
            ' KanjoKamokuCode column is converted to an integer.
            Me.SetMeisaiKamokuValue(currentRowIndex, _
                                    NullReplace.NStr(row(DataColumnKazeiMeisaiHyojiName)), _
                                    NullReplace.NStr(row(DataColumnKazeiMeisaiKamokuCode)), _
                                    NullReplace.NInt(row(DataColumnMeisaiKanjoKamokuCode)), _
                                    NullReplace.NStr(row(DataColumnMeisaiHojoKamokuCode)), _
                                    kamokukbn)

            ' The IsReducedTax column is read by literal name, and CBool throws
            ' InvalidCastException if it holds DBNull, so the column must be filled for every row.
            Me.SetMeisaiZeiritsuValue(currentRowIndex, _
                                      row(DataColumnKazeiMeisaiZeiritsu), _
                                      row(DataColumnKazeiMeisaiZeiritsuKbn), _
                                      CBool(row("IsReducedTax")))

            ' Only the label goes into the grid. The raw enum value stays in KazeiMeisaiData,
            ' where drill-down reads it.
            Me.SetMeisaiCellValue(KazeiMeisaiColumnIndex.ShiireKamotsuKbn, _
                                  currentRowIndex, _
                                  Me.GetShiireKamotsuKbnForDisplay(row(DataColumnKazeiMeisaiShiireKamotsuKbn)))

            ' The nine amount cells are written to columns 4 through 12 in KazeiMeisaiColumnIndex
            ' order, each from the table column of the same name, via the base class's
            ' SetMeisaiCellKingakuValue.
            Me.SetMeisaiCellKingakuValue(KazeiMeisaiColumnIndex.ZeinukiTorihikiKazei, _
                                         currentRowIndex, _
                                         row(DataColumnKazeiMeisaiZeinukiTorihikiKazei))

            Me.SetMeisaiCellKingakuValue(KazeiMeisaiColumnIndex.ZeikomiTorihikiKazei, _
                                         currentRowIndex, _
                                         row(DataColumnKazeiMeisaiZeikomiTorihikiKazei))

            Me.SetMeisaiCellKingakuValue(KazeiMeisaiColumnIndex.ShohizeiKazei, _
                                         currentRowIndex, _
                                         row(DataColumnKazeiMeisaiShohizeiKazei))

            Me.SetMeisaiCellKingakuValue(KazeiMeisaiColumnIndex.ZeinukiTorihikiHiKaazei, _
                                        currentRowIndex, _
                                        row(DataColumnKazeiMeisaiZeinukiTorihikiHiKaazei))

            Me.SetMeisaiCellKingakuValue(KazeiMeisaiColumnIndex.ZeikomiTorihikiHiKazei, _
                                         currentRowIndex, _
                                         row(DataColumnKazeiMeisaiZeikomiTorihikiHiKazei))

            Me.SetMeisaiCellKingakuValue(KazeiMeisaiColumnIndex.ShohizeiHiKazei, _
                                         currentRowIndex, _
                                         row(DataColumnKazeiMeisaiShohizeiHiKazei))

            Me.SetMeisaiCellKingakuValue(KazeiMeisaiColumnIndex.ZeinukiTorihikiKazeiHiKaazei, _
                                         currentRowIndex, _
                                         row(DataColumnKazeiMeisaiZeinukiTorihikiKazeiHiKaazei))

            Me.SetMeisaiCellKingakuValue(KazeiMeisaiColumnIndex.ZeikomiTorihikiKazeiHiKazei, _
                                         currentRowIndex, _
                                         row(DataColumnKazeiMeisaiZeikomiTorihikiKazeiHiKazei))

            Me.SetMeisaiCellKingakuValue(KazeiMeisaiColumnIndex.ShohizeiKazeiHiKazei, _
                                         currentRowIndex, _
                                         row(DataColumnKazeiMeisaiShohizeiKazeiHiKazei))

            ' KamokuKubun and KamokuNaibuID, columns 13 and 14, are filled after the amounts from
            ' the same row. They lie outside the active range 4 to 12, so no drill-down branch
            ' exists for them.
            Me.SetMeisaiCellValue(KazeiMeisaiColumnIndex.KamokuKubun, _
                                  currentRowIndex, _
                                  kamokukbn)

            Me.SetMeisaiCellValue(KazeiMeisaiColumnIndex.KamokuNaibuID, _
                                  currentRowIndex, _
                                  row(DataColumnMeisaiKamokuNaibuID))

            ' Advances the grid row in step with the For Each, keeping row i in the grid equal to
            ' Rows(i) in the table.
            currentRowIndex += 1
        Next
    End Sub

    ''' <summary>
    ''' 合計データをセットする
    ''' </summary>
    ''' <param name="goukeiData"></param>
    ''' <remarks></remarks>
    Private Sub SetGoukeiDataToGrid(ByVal goukeiData As DataTable)
        ' Writes one footer line per totals row, sorted by ZeiritsuKbn descending, then a
        ' grand-total line. Each line sums the matching columns of every group into nine values,
        ' and the nine running totals below add those values across all rows.
        Dim currentRowIndex As Integer = 0
        Dim kazeiZeiritsu As String = String.Empty

        '合計行の最終行には課税非課税合計を設定する
        Dim kazeiTotalZeiritsu As String = String.Empty

        ' Per-row sums. They are reset at the top of each iteration and then reassigned from
        ' PlusRowData before use.
        Dim zeinukiTorihikiKazeiTokushi As Decimal
        Dim zeikomiTorihikiKazeiTokushi As Decimal
        Dim shohizeiKazeiTokushi As Decimal

        Dim zeinukiTorihikiHiKaazeiTokushi As Decimal
        Dim zeikomiTorihikiHiKaazeiTokushi As Decimal
        Dim shohizeiHiKaazeiTokushi As Decimal

        Dim zeinukiTorihikiKazeiHiKaazeiTokushi As Decimal
        Dim zeikomiTorihikiKazeiHiKaazeiTokushi As Decimal
        Dim shohizeiKazeiHiKaazeiTokushi As Decimal

        '//禁則ループ排除 #15983 2010.07.02 Start
        Dim kazeiTotalTokushi As Decimal
        ' Running grand totals. Decimal locals start at 0 and are never reset inside the loop, so
        ' after the last row each holds the sum of that column across all footer lines.
        Dim kazeiTotalZeikomiTokushi As Decimal
        Dim kazeiTotalShohizeiTokushi As Decimal
        Dim kazeiTotalHiKazeiTokushi As Decimal
        Dim kazeiTotalZeikomiHiKazeiTokushi As Decimal
        Dim kazeiTotalShohizeiHiKazeiTokushi As Decimal
        Dim kazeiTotalKazeiHiKazeiTokushi As Decimal
        Dim kazeiTotalZeikomiKazeiHiKazeiTokushi As Decimal
        Dim kazeiTotalShohizeiKazeiHiKazeiTokushi As Decimal
        '//禁則ループ排除 #15983 2010.07.02 End

        'Sort順を降順に変更
        Dim sortOrder As String = "ZeiritsuKbn DESC"

        ' An empty filter with a sort string returns every row, ordered by ZeiritsuKbn descending.
        ' Footer lines follow that order, not table order, and currentRowIndex counts in the
        ' sorted sequence.
        For Each row As DataRow In goukeiData.Select(String.Empty, sortOrder)

            ' Cleared at the start of each row. It is overwritten by CreateZeiRitsuString below.
            kazeiZeiritsu = String.Empty

            zeinukiTorihikiKazeiTokushi = 0
            zeikomiTorihikiKazeiTokushi = 0
            shohizeiKazeiTokushi = 0
            zeinukiTorihikiHiKaazeiTokushi = 0
            zeikomiTorihikiHiKaazeiTokushi = 0
            shohizeiHiKaazeiTokushi = 0
            zeinukiTorihikiKazeiHiKaazeiTokushi = 0
            zeikomiTorihikiKazeiHiKaazeiTokushi = 0
            shohizeiKazeiHiKaazeiTokushi = 0

            ' The name cell gets the raw Zeiritsu and IsReducedTax objects; the grand-total line
            ' later passes Nothing for both.
            Me.SetGoukeiNameValue(currentRowIndex, _
                                  row(DataColumnKazeiGoukeiZeiritsu), _
                                  row("IsReducedTax"))

            ' The rate text for the footer's Zeiritsu column comes from the base class's
            ' CreateZeiRitsuString. CBool needs IsReducedTax to be non-null here too. The
            ' tax-excluded Kazei sum right after adds fourteen columns: the twelve group columns
            ' plus Tokushi and Tokuhen.
            kazeiZeiritsu = Me.CreateZeiRitsuString(row(DataColumnKazeiGoukeiZeiritsu), _
                                                    CBool(row("IsReducedTax")))

            'カラムを足しこむ
            zeinukiTorihikiKazeiTokushi = Me.PlusRowData(row, _
                                                         DataColumnKazeiGoukeiZeinukiTorihikiKazeiShiire, _
                                                         DataColumnKazeiGoukeiZeinukiTorihikiKazeiKamotsu, _
                                                         DataColumnKazeiGoukeiZeinukiTorihikiKazeiHenkan, _
                                                         DataColumnKazeiGoukeiZeinukiTorihikiKazeiTanaoroshi, _
                                                         DataColumnKazeiGoukeiZeinukiTorihikiKazeiShiire80, _
                                                         DataColumnKazeiGoukeiZeinukiTorihikiKazeiHenkan80, _
                                                         DataColumnKazeiGoukeiZeinukiTorihikiKazeiShiire70, _
                                                         DataColumnKazeiGoukeiZeinukiTorihikiKazeiHenkan70, _
                                                         DataColumnKazeiGoukeiZeinukiTorihikiKazeiShiire50, _
                                                         DataColumnKazeiGoukeiZeinukiTorihikiKazeiHenkan50, _
                                                         DataColumnKazeiGoukeiZeinukiTorihikiKazeiShiire30, _
                                                         DataColumnKazeiGoukeiZeinukiTorihikiKazeiHenkan30, _
                                                         DataColumnKazeiGoukeiShiharaiTaikagakuKazeiTokushi, _
                                                         DataColumnKazeiGoukeiShiharaiTaikagakuKazeiTokuhen)
            '特手合計
            kazeiTotalTokushi += zeinukiTorihikiKazeiTokushi

            ' The tax-included Kazei sum adds only the twelve group columns. Tokushi and Tokuhen
            ' payment amounts are not part of any tax-included or tax total.
            zeikomiTorihikiKazeiTokushi = Me.PlusRowData(row, _
                                                         DataColumnKazeiGoukeiZeikomiTorihikiKazeiShiire, _
                                                         DataColumnKazeiGoukeiZeikomiTorihikiKazeiKamotsu, _
                                                         DataColumnKazeiGoukeiZeikomiTorihikiKazeiHenkan, _
                                                         DataColumnKazeiGoukeiZeikomiTorihikiKazeiTanaoroshi, _
                                                         DataColumnKazeiGoukeiZeikomiTorihikiKazeiShiire80, _
                                                         DataColumnKazeiGoukeiZeikomiTorihikiKazeiHenkan80, _
                                                         DataColumnKazeiGoukeiZeikomiTorihikiKazeiShiire70, _
                                                         DataColumnKazeiGoukeiZeikomiTorihikiKazeiHenkan70, _
                                                         DataColumnKazeiGoukeiZeikomiTorihikiKazeiShiire50, _
                                                         DataColumnKazeiGoukeiZeikomiTorihikiKazeiHenkan50, _
                                                         DataColumnKazeiGoukeiZeikomiTorihikiKazeiShiire30, _
                                                         DataColumnKazeiGoukeiZeikomiTorihikiKazeiHenkan30)
            kazeiTotalZeikomiTokushi += zeikomiTorihikiKazeiTokushi

            ' The Kazei tax total uses the same twelve groups, so no Tokushi or Tokuhen amount
            ' contributes.
            shohizeiKazeiTokushi = Me.PlusRowData(row, _
                                                  DataColumnKazeiGoukeiShohizeiKazeiShiire, _
                                                  DataColumnKazeiGoukeiShohizeiKazeiKamotsu, _
                                                  DataColumnKazeiGoukeiShohizeiKazeiHenkan, _
                                                  DataColumnKazeiGoukeiShohizeiKazeiTanaoroshi, _
                                                  DataColumnKazeiGoukeiShohizeiKazeiShiire80, _
                                                  DataColumnKazeiGoukeiShohizeiKazeiHenkan80, _
                                                  DataColumnKazeiGoukeiShohizeiKazeiShiire70, _
                                                  DataColumnKazeiGoukeiShohizeiKazeiHenkan70, _
                                                  DataColumnKazeiGoukeiShohizeiKazeiShiire50, _
                                                  DataColumnKazeiGoukeiShohizeiKazeiHenkan50, _
                                                  DataColumnKazeiGoukeiShohizeiKazeiShiire30, _
                                                  DataColumnKazeiGoukeiShohizeiKazeiHenkan30)
            kazeiTotalShohizeiTokushi += shohizeiKazeiTokushi

            ' Like the Kazei tax-excluded sum, the HiKazei tax-excluded sum adds fourteen columns,
            ' including the Tokushi and Tokuhen HiKazei amounts.
            zeinukiTorihikiHiKaazeiTokushi = Me.PlusRowData(row, _
                                                            DataColumnKazeiGoukeiZeinukiTorihikiHiKaazeiShiire, _
                                                            DataColumnKazeiGoukeiZeinukiTorihikiHiKaazeiKamotsu, _
                                                            DataColumnKazeiGoukeiZeinukiTorihikiHiKaazeiHenkan, _
                                                            DataColumnKazeiGoukeiZeinukiTorihikiHiKaazeiTanaoroshi, _
                                                            DataColumnKazeiGoukeiZeinukiTorihikiHiKaazeiShiire80, _
                                                            DataColumnKazeiGoukeiZeinukiTorihikiHiKaazeiHenkan80, _
                                                            DataColumnKazeiGoukeiZeinukiTorihikiHiKaazeiShiire70, _
                                                            DataColumnKazeiGoukeiZeinukiTorihikiHiKaazeiHenkan70, _
                                                            DataColumnKazeiGoukeiZeinukiTorihikiHiKaazeiShiire50, _
                                                            DataColumnKazeiGoukeiZeinukiTorihikiHiKaazeiHenkan50, _
                                                            DataColumnKazeiGoukeiZeinukiTorihikiHiKaazeiShiire30, _
                                                            DataColumnKazeiGoukeiZeinukiTorihikiHiKaazeiHenkan30, _
                                                            DataColumnKazeiGoukeiShiharaiTaikagakuHiKazeiTokushi, _
                                                            DataColumnKazeiGoukeiShiharaiTaikagakuHiKazeiTokuhen)

            '非課特手合計
            kazeiTotalHiKazeiTokushi += zeinukiTorihikiHiKaazeiTokushi

            ' The HiKazei tax-included sum uses twelve columns. The 80/70/50/30 Shiire names in
            ' this call are the Kaazei-spelled constants, which map to HiKazeiKojo column strings.
            zeikomiTorihikiHiKaazeiTokushi = Me.PlusRowData(row, _
                                                            DataColumnKazeiGoukeiZeikomiTorihikiHiKazeiShiire, _
                                                            DataColumnKazeiGoukeiZeikomiTorihikiHiKazeiKamotsu, _
                                                            DataColumnKazeiGoukeiZeikomiTorihikiHiKazeiHenkan, _
                                                            DataColumnKazeiGoukeiZeikomiTorihikiHiKazeiTanaoroshi, _
                                                            DataColumnKazeiGoukeiZeikomiTorihikiHiKaazeiShiire80, _
                                                            DataColumnKazeiGoukeiZeikomiTorihikiHiKazeiHenkan80, _
                                                            DataColumnKazeiGoukeiZeikomiTorihikiHiKaazeiShiire70, _
                                                            DataColumnKazeiGoukeiZeikomiTorihikiHiKazeiHenkan70, _
                                                            DataColumnKazeiGoukeiZeikomiTorihikiHiKaazeiShiire50, _
                                                            DataColumnKazeiGoukeiZeikomiTorihikiHiKazeiHenkan50, _
                                                            DataColumnKazeiGoukeiZeikomiTorihikiHiKaazeiShiire30, _
                                                            DataColumnKazeiGoukeiZeikomiTorihikiHiKazeiHenkan30)
            kazeiTotalZeikomiHiKazeiTokushi += zeikomiTorihikiHiKaazeiTokushi

            ' HiKazei tax sum over the twelve group columns.
            shohizeiHiKaazeiTokushi = Me.PlusRowData(row, _
                                                     DataColumnKazeiGoukeiShohizeiHiKazeiShiire, _
                                                     DataColumnKazeiGoukeiShohizeiHiKazeiKamotsu, _
                                                     DataColumnKazeiGoukeiShohizeiHiKazeiHenkan, _
                                                     DataColumnKazeiGoukeiShohizeiHiKazeiTanaoroshi, _
                                                     DataColumnKazeiGoukeiShohizeiHiKazeiShiire80, _
                                                     DataColumnKazeiGoukeiShohizeiHiKazeiHenkan80, _
                                                     DataColumnKazeiGoukeiShohizeiHiKazeiShiire70, _
                                                     DataColumnKazeiGoukeiShohizeiHiKazeiHenkan70, _
                                                     DataColumnKazeiGoukeiShohizeiHiKazeiShiire50, _
                                                     DataColumnKazeiGoukeiShohizeiHiKazeiHenkan50, _
                                                     DataColumnKazeiGoukeiShohizeiHiKazeiShiire30, _
                                                     DataColumnKazeiGoukeiShohizeiHiKazeiHenkan30)
            kazeiTotalShohizeiHiKazeiTokushi += shohizeiHiKaazeiTokushi

            ' The KazeiHiKazei tax-excluded sum adds fourteen columns, including the Tokushi and
            ' Tokuhen KazeiHiKazei amounts.
            zeinukiTorihikiKazeiHiKaazeiTokushi = Me.PlusRowData(row, _
                                                                 DataColumnKazeiGoukeiZeinukiTorihikiKazeiHiKaazeiShiire, _
                                                                 DataColumnKazeiGoukeiZeinukiTorihikiKazeiHiKaazeiKamotsu, _
                                                                 DataColumnKazeiGoukeiZeinukiTorihikiKazeiHiKaazeiHenkan, _
                                                                 DataColumnKazeiGoukeiZeinukiTorihikiKazeiHiKaazeiTanaoroshi, _
                                                                 DataColumnKazeiGoukeiZeinukiTorihikiKazeiHiKaazeiShiire80, _
                                                                 DataColumnKazeiGoukeiZeinukiTorihikiKazeiHiKaazeiHenkan80, _
                                                                 DataColumnKazeiGoukeiZeinukiTorihikiKazeiHiKaazeiShiire70, _
                                                                 DataColumnKazeiGoukeiZeinukiTorihikiKazeiHiKaazeiHenkan70, _
                                                                 DataColumnKazeiGoukeiZeinukiTorihikiKazeiHiKaazeiShiire50, _
                                                                 DataColumnKazeiGoukeiZeinukiTorihikiKazeiHiKaazeiHenkan50, _
                                                                 DataColumnKazeiGoukeiZeinukiTorihikiKazeiHiKaazeiShiire30, _
                                                                 DataColumnKazeiGoukeiZeinukiTorihikiKazeiHiKaazeiHenkan30, _
                                                                 DataColumnKazeiGoukeiShiharaiTaikagakuKazeiHiKazeiTokushi, _
                                                                 DataColumnKazeiGoukeiShiharaiTaikagakuKazeiHiKazeiTokuhen)

            '課・非課特手合計
            kazeiTotalKazeiHiKazeiTokushi += zeinukiTorihikiKazeiHiKaazeiTokushi

            ' KazeiHiKazei tax-included sum over the twelve group columns.
            zeikomiTorihikiKazeiHiKaazeiTokushi = Me.PlusRowData(row, _
                                                                 DataColumnKazeiGoukeiZeikomiTorihikiKazeiHiKazeiShiire, _
                                                                 DataColumnKazeiGoukeiZeikomiTorihikiKazeiHiKazeiKamotsu, _
                                                                 DataColumnKazeiGoukeiZeikomiTorihikiKazeiHiKazeiHenkan, _
                                                                 DataColumnKazeiGoukeiZeikomiTorihikiKazeiHiKazeiTanaoroshi, _
                                                                 DataColumnKazeiGoukeiZeikomiTorihikiKazeiHiKazeiShiire80, _
                                                                 DataColumnKazeiGoukeiZeikomiTorihikiKazeiHiKazeiHenkan80, _
                                                                 DataColumnKazeiGoukeiZeikomiTorihikiKazeiHiKazeiShiire70, _
                                                                 DataColumnKazeiGoukeiZeikomiTorihikiKazeiHiKazeiHenkan70, _
                                                                 DataColumnKazeiGoukeiZeikomiTorihikiKazeiHiKazeiShiire50, _
                                                                 DataColumnKazeiGoukeiZeikomiTorihikiKazeiHiKazeiHenkan50, _
                                                                 DataColumnKazeiGoukeiZeikomiTorihikiKazeiHiKazeiShiire30, _
                                                                 DataColumnKazeiGoukeiZeikomiTorihikiKazeiHiKazeiHenkan30)
            kazeiTotalZeikomiKazeiHiKazeiTokushi += zeikomiTorihikiKazeiHiKaazeiTokushi

            ' KazeiHiKazei tax sum over the twelve group columns, completing the nine values for
            ' this footer line.
            shohizeiKazeiHiKaazeiTokushi = Me.PlusRowData(row, _
                                                          DataColumnKazeiGoukeiShohizeiKazeiHiKazeiShiire, _
                                                          DataColumnKazeiGoukeiShohizeiKazeiHiKazeiKamotsu, _
                                                          DataColumnKazeiGoukeiShohizeiKazeiHiKazeiHenkan, _
                                                          DataColumnKazeiGoukeiShohizeiKazeiHiKazeiTanaoroshi, _
                                                          DataColumnKazeiGoukeiShohizeiKazeiHiKazeiShiire80, _
                                                          DataColumnKazeiGoukeiShohizeiKazeiHiKazeiHenkan80, _
                                                          DataColumnKazeiGoukeiShohizeiKazeiHiKazeiShiire70, _
                                                          DataColumnKazeiGoukeiShohizeiKazeiHiKazeiHenkan70, _
                                                          DataColumnKazeiGoukeiShohizeiKazeiHiKazeiShiire50, _
                                                          DataColumnKazeiGoukeiShohizeiKazeiHiKazeiHenkan50, _
                                                          DataColumnKazeiGoukeiShohizeiKazeiHiKazeiShiire30, _
                                                          DataColumnKazeiGoukeiShohizeiKazeiHiKazeiHenkan30)
            kazeiTotalShohizeiKazeiHiKazeiTokushi += shohizeiKazeiHiKaazeiTokushi

            ' Writes this rate's nine sums, in KazeiGoukeiColumnIndex order, onto the current
            ' footer line.
            Me.SetGoukeDataToGridLine(currentRowIndex, kazeiZeiritsu, _
                                      zeinukiTorihikiKazeiTokushi, zeikomiTorihikiKazeiTokushi, shohizeiKazeiTokushi, _
                                      zeinukiTorihikiHiKaazeiTokushi, zeikomiTorihikiHiKaazeiTokushi, shohizeiHiKaazeiTokushi, _
                                      zeinukiTorihikiKazeiHiKaazeiTokushi, zeikomiTorihikiKazeiHiKaazeiTokushi, shohizeiKazeiHiKaazeiTokushi)

            ' Advances the footer line. After the loop it equals goukeiData.Rows.Count, the extra
            ' line BindData reserved.
            currentRowIndex += 1

        Next

        ' Grand-total line. Its name cell gets Nothing for rate and reduced-tax flag, and
        ' kazeiTotalZeiritsu is never assigned, so the Zeiritsu cell receives an empty string.
        ' Example: rate lines with tax-excluded Kazei sums of 1000 and 500 give 1500 here.
        Me.SetGoukeiNameValue(currentRowIndex, Nothing, Nothing)
        Me.SetGoukeDataToGridLine(currentRowIndex, kazeiTotalZeiritsu, _
                                  kazeiTotalTokushi, kazeiTotalZeikomiTokushi, kazeiTotalShohizeiTokushi, _
                                  kazeiTotalHiKazeiTokushi, kazeiTotalZeikomiHiKazeiTokushi, kazeiTotalShohizeiHiKazeiTokushi, _
                                  kazeiTotalKazeiHiKazeiTokushi, kazeiTotalZeikomiKazeiHiKazeiTokushi, kazeiTotalShohizeiKazeiHiKazeiTokushi)

    End Sub

    ''' <summary>
    ''' Writes one footer line. The Zeiritsu text is assigned straight to the cell at column 2, and
    ''' the nine amounts go through the base class's SetGoukeiKingakuGoukeiCellValue at positions 4
    ''' to 12. Argument order must match the column order used by both callers in
    ''' SetGoukeiDataToGrid.
    ''' </summary>
    Private Sub SetGoukeDataToGridLine(ByVal currentRowIndex As Integer, ByVal kazeiZeiritsu As String, _
                          ByVal zeinukiTorihikiKazei As Decimal, _
                          ByVal zeikomiTorihikiKazei As Decimal, _
                          ByVal shohizeiKazei As Decimal, _
                          ByVal zeinukiTorihikiHiKazei As Decimal, _
                          ByVal zeikomiTorihikiHiKazei As Decimal, _
                          ByVal shohizeiHiKazei As Decimal, _
                          ByVal zeinukiTorihikiKazeiHiKazei As Decimal, _
                          ByVal zeikomiTorihikiKazeiHiKazei As Decimal, _
                          ByVal shohizeiKazeiHiKazei As Decimal)

        ' The rate text goes straight into the cell's Value without the amount formatting routine,
        ' since it is text rather than a sum.
        Me.shtGokeiList(KazeiGoukeiColumnIndex.Zeiritsu, currentRowIndex).Value = kazeiZeiritsu

        Me.SetGoukeiKingakuGoukeiCellValue(KazeiGoukeiColumnIndex.ZeinukiTorihikiKazei, currentRowIndex, zeinukiTorihikiKazei)
        Me.SetGoukeiKingakuGoukeiCellValue(KazeiGoukeiColumnIndex.ZeikomiTorihikiKazei, currentRowIndex, zeikomiTorihikiKazei)
        Me.SetGoukeiKingakuGoukeiCellValue(KazeiGoukeiColumnIndex.ShohizeiKazei, currentRowIndex, shohizeiKazei)

        Me.SetGoukeiKingakuGoukeiCellValue(KazeiGoukeiColumnIndex.ZeinukiTorihikiHiKaazei, currentRowIndex, zeinukiTorihikiHiKazei)
        Me.SetGoukeiKingakuGoukeiCellValue(KazeiGoukeiColumnIndex.ZeikomiTorihikiHiKazei, currentRowIndex, zeikomiTorihikiHiKazei)
        Me.SetGoukeiKingakuGoukeiCellValue(KazeiGoukeiColumnIndex.ShohizeiHiKazei, currentRowIndex, shohizeiHiKazei)

        Me.SetGoukeiKingakuGoukeiCellValue(KazeiGoukeiColumnIndex.ZeinukiTorihikiKazeiHiKaazei, currentRowIndex, zeinukiTorihikiKazeiHiKazei)
        Me.SetGoukeiKingakuGoukeiCellValue(KazeiGoukeiColumnIndex.ZeikomiTorihikiKazeiHiKazei, currentRowIndex, zeikomiTorihikiKazeiHiKazei)
        Me.SetGoukeiKingakuGoukeiCellValue(KazeiGoukeiColumnIndex.ShohizeiKazeiHiKazei, currentRowIndex, shohizeiKazeiHiKazei)

    End Sub

    ''' <summary>
    ''' 各カラム集計(複数)
    ''' </summary>
    ''' <param name="row"></param>
    ''' <param name="columnName"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function PlusRowData(ByVal row As DataRow, ByVal ParamArray columnName As String()) As Decimal
        ' Adds each named column of the row after passing it through NullReplace.NDec. An empty
        ' column list returns 0, and a name absent from the table throws from the DataRow indexer.
        ' Example: values 100, 20 and 5 in three named columns return 125.
        PlusRowData = 0
        For Each column As String In columnName
            PlusRowData += NullReplace.NDec(row(column))
        Next

    End Function

    ''' <summary>
    ''' 消費税計算用仕入貨物区分の表示用文字列を取得する
    ''' </summary>
    ''' <param name="shiireKamotsuKbn">消費税計算用仕入貨物区分を表す値</param>
    ''' <returns>消費税計算用仕入貨物区分の表示用文字列</returns>
    ''' <remarks></remarks>
    Private Function GetShiireKamotsuKbnForDisplay(ByVal shiireKamotsuKbn As Object) As String
        ' Maps a raw ShiireKamotsuKbn value to its grid label. A value matching no case leaves the
        ' label as an empty string.
        Dim value As String = String.Empty

        ' CInt throws InvalidCastException on DBNull, so every detail row must carry a
        ' ShiireKamotsuKbn value.
        Select Case CInt(shiireKamotsuKbn)
            ' Compared against the class constant 1 rather than an enum member. It is still the
            ' first case tried, so if an enum member listed below shares that number, the Kamotsu
            ' label wins.
            Case ShiireKamotsuKbnKamotsuValue
                value = ShiireKamotsuKbnKamotsuName
            Case ZaiShConst.ShiireKamotsuKbn.Henkanhin
                value = ShiireKamotsuKbnHenkanName
            Case ZaiShConst.ShiireKamotsuKbn.Tanaoroshi
                value = ShiireKamotsuKbnTanaoroshiName
            Case ZaiShConst.ShiireKamotsuKbn.TokuShi
                value = ShiireKamotsuKbnTokuShiName
            Case ZaiShConst.ShiireKamotsuKbn.TokuHen
                value = ShiireKamotsuKbnTokuHenName
                '//Start Res.10-ZK4
            Case ZaiShConst.ShiireKamotsuKbn.ShiireUriage80
                value = ShiireKamotsuKbnShire80Name
            Case ZaiShConst.ShiireKamotsuKbn.HenkanKin80
                value = ShiireKamotsuKbnHenkan80Name
            Case ZaiShConst.ShiireKamotsuKbn.ShiireUriage50
                value = ShiireKamotsuKbnShire50Name
            Case ZaiShConst.ShiireKamotsuKbn.HenkanKin50
                value = ShiireKamotsuKbnHenkan50Name
            Case ZaiShConst.ShiireKamotsuKbn.ShiireUriage70
                value = ShiireKamotsuKbnShire70Name
            Case ZaiShConst.ShiireKamotsuKbn.HenkanKin70
                value = ShiireKamotsuKbnHenkan70Name
            Case ZaiShConst.ShiireKamotsuKbn.ShiireUriage30
                value = ShiireKamotsuKbnShire30Name
            Case ZaiShConst.ShiireKamotsuKbn.HenkanKin30
                value = ShiireKamotsuKbnHenkan30Name
                '//End Res.10-ZK4
        End Select

        Return value
    End Function

#End Region '一覧データ設定処理

    Private Sub frmZaiKcKazeiShiireOyobiKazeiKamotsu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The guard skips work in the designer. Nothing follows it, so the handler has no effect
        ' at run time either.
        If Me.DesignMode Then
            Exit Sub
        End If

    End Sub

End Class
