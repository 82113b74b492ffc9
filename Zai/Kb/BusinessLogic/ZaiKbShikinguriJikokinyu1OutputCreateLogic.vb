' Builds the data for a multi-month 資金繰り report covering month numbers tsukisuFrom to tsukisuTo.
' CreateReportData first loads the output-style setting, the month tables and account balances for
' the current and previous period, and the 資金繰り master. If either period's month or balance data
' is empty, it stops early with OutputDataFlg False. For each month it then makes header, detail
' and reference datasets, filling twelve class-level slots with that month and up to eleven
' earlier valid months before calling the detail builders. The results go into one result object,
' and ReleaseClassMemberVariables runs before it is returned.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Kb.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic

Partial Public Class ZaiKbShikinguriJikokinyu1OutputCreateLogic
    Inherits BusinessLogicBase

#Region " Member Variables "

    'マスタ各種取得
    ' 帳票表示スタイルマスタ
    ' 1:決算仕訳印字区分の取得用
    Private kessanFlg As Boolean


    '月数データ取得
    '当年度＝0,前年度＝1
    Private tsukisuData(1) As CZaiTsukisuData
    '月数マスタDataRowのカレントデータを保持する配列
    Private tsukisuDataRow() As CZaiTsukisuData.C_ZaiTsukisuRow

    ' 2:処理区分の取得用
    Private shoriTsukisuData() As CZaiTsukisuData
    Private shoriTsukisuDataRow() As CZaiTsukisuData.C_ZaiTsukisuRow
    ''' <summary>
    ''' Month number of the column being built; CreateReportData sets it at the start of each pass,
    ''' before the header is made and before the backward month walk compares against it.
    ''' </summary>
    Private tsukisu As Integer

    '科目残高データ取得
    '当年度＝0,前年度＝1
    Private kamokuZanData(1) As CZaiKamokuZandakaData
    '資金繰りマスタデータ取得
    Private m_shikinguriData As ZaiShikinGuriData

    ' ヘッダデータのために使う配列
    '表示する処理年月数(そのうちいくつかは作表対象外)
    Private shoriKiKbn(11) As Integer
    ''' <summary>
    ''' Parallel twelve-slot arrays, shoriKiKbn included. Slot 0 is the month being printed and
    ''' slots 1 to 11 are the months before it, newest first. shoriYukoKbn is the only array written
    ''' for every slot; the others keep earlier values where a slot is invalid.
    ''' </summary>
    Private shoriTsukisu(11) As Integer
    Private shoriTsuki(11) As Integer
    Private shoriKikanTo(11) As DateTime
    Private shoriKikanFrom(11) As DateTime
    Private shoriYukoKbn(11) As Boolean

    ''' <summary>
    ''' CreateReportData copies this into OutputDataFlg without setting it itself, so it stays False
    ''' unless the per-month detail builders change it.
    ''' </summary>
    Private isOutputDataFlg As Boolean = False  '出力データがあるかをチェックするフラグ

#Region "  資金繰りマスタDataRow(現金・預金増減の部)(退避用) "
    ''' <summary>
    ''' One cached master row per report line. Names ending in 1 belong to the increase section of
    ''' the cash and deposit part, and names ending in 2 to the decrease section below.
    ''' </summary>
    Private shikinguriDataRow011 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '   商品売上高収入
    Private shikinguriDataRow021 As ZaiShikinGuriData.M_ZaiShikinGuriRow  ' 手形期日落収入
    Private shikinguriDataRow031 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     家賃・地代収入
    Private shikinguriDataRow041 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     雑収入
    Private shikinguriDataRow051 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     仮受金収入
    Private shikinguriDataRow061 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     預り金収入
    Private shikinguriDataRow071 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     事業主・役員借入金収入
    Private shikinguriDataRow081 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     銀行ローン収入
    Private shikinguriDataRow091 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     公庫・県制度ローン収入
    Private shikinguriDataRow101 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     割賦債務収入
    Private shikinguriDataRow111 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     長短貸付金回収収入
    Private shikinguriDataRow121 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     受取利息その他収入
    Private shikinguriDataRow131 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     売掛金回収
    Private shikinguriDataRow141 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     未収入金回収
    Private shikinguriDataRow151 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     土地売却
    Private shikinguriDataRow161 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     土地付帯・その他売却
    Private shikinguriDataRow171 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     建物構築物売却
    Private shikinguriDataRow181 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     機械装置運搬車両売却
    Private shikinguriDataRow191 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     車両・工具器具備品売却
    Private shikinguriDataRow201 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     ソフトウエア売却
    Private shikinguriDataRow211 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     建設仮勘定売却
    Private shikinguriDataRow221 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     営業外固定資産売却
    Private shikinguriDataRow231 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     繰越金収入
    Private shikinguriDataRow241 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     小口現金収入
    Private shikinguriDataRow251 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     買掛金増
    Private shikinguriDataRow261 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     仮払金増
    Private shikinguriDataRow271 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     前払金増
    Private shikinguriDataRow281 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     未払金増
    Private shikinguriDataRow291 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     前受金増
#End Region

#Region "  資金繰りマスタDataRow(現金・預金減少の部)(退避用) "
    Private shikinguriDataRow012 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     商品仕入代
    Private shikinguriDataRow022 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     給料・賃金支払い
    Private shikinguriDataRow032 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     家賃・地代支払い
    Private shikinguriDataRow042 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     広告宣伝費支払い
    Private shikinguriDataRow052 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     接待交際費支払い
    Private shikinguriDataRow062 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     水道光熱費支払い
    Private shikinguriDataRow072 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     通信交通費支払い
    Private shikinguriDataRow082 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     消耗品費・事務用品費支払い
    Private shikinguriDataRow092 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     仮払金支払い
    Private shikinguriDataRow102 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     事業主・役員貸付金支払い
    Private shikinguriDataRow112 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     その他経費支払い
    Private shikinguriDataRow122 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     納付消費税支払い
    Private shikinguriDataRow132 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     納付事業税支払い
    Private shikinguriDataRow142 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     納付その他税支払い
    Private shikinguriDataRow152 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     土地購入支払い
    Private shikinguriDataRow162 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     土地付帯・その他購入支払い
    Private shikinguriDataRow172 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     建物構築物購入支払い
    Private shikinguriDataRow182 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     機械装置運搬車両購入支払い
    Private shikinguriDataRow192 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     車両・工具器具備品購入支払い
    Private shikinguriDataRow202 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     ソフトウエア購入支払い
    Private shikinguriDataRow212 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     建設仮勘定購入支払い
    Private shikinguriDataRow222 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     営業外固定資産購入支払い
    Private shikinguriDataRow232 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     長短貸付金支出
    Private shikinguriDataRow242 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     ローン返済支出
    Private shikinguriDataRow252 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     上記以外の借入金等返済支出
    Private shikinguriDataRow262 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     割賦債務支払い
    Private shikinguriDataRow272 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     小口現金支出
    Private shikinguriDataRow282 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     売掛金増
    Private shikinguriDataRow292 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     未収入金増
    Private shikinguriDataRow302 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     買掛金減
    Private shikinguriDataRow362 As ZaiShikinGuriData.M_ZaiShikinGuriRow  '     未払金減
#End Region


#Region "  現金・預金増減の部 源泉区分計 "
    'Y今期計
    Private genkingokei0106 As Decimal = 0
    ''' <summary>
    ''' Decimal totals starting at zero; in each name, the first two digits number the line and the
    ''' last two pick the column group labelled above (06 here, 12 in the next group).
    ''' </summary>
    Private genkingokei0206 As Decimal = 0
    Private genkingokei0306 As Decimal = 0
    Private genkingokei0406 As Decimal = 0
    Private genkingokei0506 As Decimal = 0
    Private genkingokei0606 As Decimal = 0
    Private genkingokei0706 As Decimal = 0
    Private genkingokei0806 As Decimal = 0
    Private genkingokei0906 As Decimal = 0
    Private genkingokei1006 As Decimal = 0
    Private genkingokei1106 As Decimal = 0
    Private genkingokei1206 As Decimal = 0
    Private genkingokei1306 As Decimal = 0
    Private genkingokei1406 As Decimal = 0
    Private genkingokei1506 As Decimal = 0
    Private genkingokei1606 As Decimal = 0
    Private genkingokei1706 As Decimal = 0
    Private genkingokei1806 As Decimal = 0
    Private genkingokei1906 As Decimal = 0
    Private genkingokei2006 As Decimal = 0
    Private genkingokei2106 As Decimal = 0
    Private genkingokei2206 As Decimal = 0
    Private genkingokei2306 As Decimal = 0
    Private genkingokei2406 As Decimal = 0
    Private genkingokei2506 As Decimal = 0
    Private genkingokei2606 As Decimal = 0
    Private genkingokei2706 As Decimal = 0
    Private genkingokei2806 As Decimal = 0
    Private genkingokei2906 As Decimal = 0
    Private genkingokei3006 As Decimal = 0
    Private genkingokei3106 As Decimal = 0
    Private genkingokei3206 As Decimal = 0
    Private genkingokei3306 As Decimal = 0
    '予定計
    Private genkingokei0112 As Decimal = 0
    Private genkingokei0212 As Decimal = 0
    Private genkingokei0312 As Decimal = 0
    Private genkingokei0412 As Decimal = 0
    Private genkingokei0512 As Decimal = 0
    Private genkingokei0612 As Decimal = 0
    Private genkingokei0712 As Decimal = 0
    Private genkingokei0812 As Decimal = 0
    Private genkingokei0912 As Decimal = 0
    Private genkingokei1012 As Decimal = 0
    Private genkingokei1112 As Decimal = 0
    Private genkingokei1212 As Decimal = 0
    Private genkingokei1312 As Decimal = 0
    Private genkingokei1412 As Decimal = 0
    Private genkingokei1512 As Decimal = 0
    Private genkingokei1612 As Decimal = 0
    Private genkingokei1712 As Decimal = 0
    Private genkingokei1812 As Decimal = 0
    Private genkingokei1912 As Decimal = 0
    Private genkingokei2012 As Decimal = 0
    Private genkingokei2112 As Decimal = 0
    Private genkingokei2212 As Decimal = 0
    Private genkingokei2312 As Decimal = 0
    Private genkingokei2412 As Decimal = 0
    Private genkingokei2512 As Decimal = 0
    Private genkingokei2612 As Decimal = 0
    Private genkingokei2712 As Decimal = 0
    Private genkingokei2812 As Decimal = 0
    Private genkingokei2912 As Decimal = 0
    Private genkingokei3012 As Decimal = 0
    Private genkingokei3112 As Decimal = 0
    Private genkingokei3212 As Decimal = 0
    Private genkingokei3312 As Decimal = 0
#End Region


#Region "  手形増減の部 源泉区分計 "

    'Y今期計
    Private tegatagokei0206 As Decimal = 0
    ''' <summary>
    ''' Same naming scheme as the cash totals, for the bill section; numbering starts at 02, with no
    ''' 01 entry.
    ''' </summary>
    Private tegatagokei0306 As Decimal = 0
    Private tegatagokei0406 As Decimal = 0
    Private tegatagokei0506 As Decimal = 0
    Private tegatagokei0606 As Decimal = 0
    Private tegatagokei0706 As Decimal = 0
    Private tegatagokei0806 As Decimal = 0
    Private tegatagokei0906 As Decimal = 0
    Private tegatagokei1006 As Decimal = 0
    Private tegatagokei1106 As Decimal = 0
    Private tegatagokei1206 As Decimal = 0
    Private tegatagokei1306 As Decimal = 0
    Private tegatagokei1406 As Decimal = 0
    Private tegatagokei1506 As Decimal = 0
    Private tegatagokei1606 As Decimal = 0
    Private tegatagokei1706 As Decimal = 0
    Private tegatagokei1806 As Decimal = 0
    Private tegatagokei1906 As Decimal = 0
    Private tegatagokei2006 As Decimal = 0
    Private tegatagokei2106 As Decimal = 0
    Private tegatagokei2206 As Decimal = 0
    Private tegatagokei2306 As Decimal = 0
    Private tegatagokei2406 As Decimal = 0
    Private tegatagokei2506 As Decimal = 0
    Private tegatagokei2606 As Decimal = 0
    '予定計
    Private tegatagokei0212 As Decimal = 0
    Private tegatagokei0312 As Decimal = 0
    Private tegatagokei0412 As Decimal = 0
    Private tegatagokei0512 As Decimal = 0
    Private tegatagokei0612 As Decimal = 0
    Private tegatagokei0712 As Decimal = 0
    Private tegatagokei0812 As Decimal = 0
    Private tegatagokei0912 As Decimal = 0
    Private tegatagokei1012 As Decimal = 0
    Private tegatagokei1112 As Decimal = 0
    Private tegatagokei1212 As Decimal = 0
    Private tegatagokei1312 As Decimal = 0
    Private tegatagokei1412 As Decimal = 0
    Private tegatagokei1512 As Decimal = 0
    Private tegatagokei1612 As Decimal = 0
    Private tegatagokei1712 As Decimal = 0
    Private tegatagokei1812 As Decimal = 0
    Private tegatagokei1912 As Decimal = 0
    Private tegatagokei2012 As Decimal = 0
    Private tegatagokei2112 As Decimal = 0
    Private tegatagokei2212 As Decimal = 0
    Private tegatagokei2312 As Decimal = 0
    Private tegatagokei2412 As Decimal = 0
    Private tegatagokei2512 As Decimal = 0
    Private tegatagokei2612 As Decimal = 0

#End Region

#Region "  参考となる事項 源泉区分計 "
    '' 参考となる事項
    '請求書支払残
    'Y今期計、
    Private sankougokei0106 As Decimal = 0
    ''' <summary>
    ''' Same naming scheme for the reference section, which has seven lines in each column group.
    ''' </summary>
    Private sankougokei0206 As Decimal = 0
    Private sankougokei0306 As Decimal = 0
    Private sankougokei0406 As Decimal = 0
    Private sankougokei0506 As Decimal = 0
    Private sankougokei0606 As Decimal = 0
    Private sankougokei0706 As Decimal = 0
    '予定計
    Private sankougokei0112 As Decimal = 0
    Private sankougokei0212 As Decimal = 0
    Private sankougokei0312 As Decimal = 0
    Private sankougokei0412 As Decimal = 0
    Private sankougokei0512 As Decimal = 0
    Private sankougokei0612 As Decimal = 0
    Private sankougokei0712 As Decimal = 0
#End Region

#End Region

#Region " CreateReportData メインの帳票作成処理(作表項目設定) "

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' メインの帳票作成処理(作表項目設定)
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal tsukisuFrom As Integer, ByVal tsukisuTo As Integer) As ZaiShikinguriJikokinyu1OutputResultData
        ' Equals tsukisuTo - tsukisuFrom + 1 and sizes the three per-month dataset arrays.
        Dim tsukiCount As Integer '印字対象となる月の数
        Dim keisanTsukisu As Integer '処理対象となる月数
        Dim tsukisuIndex As Integer
        ' Carries the early-exit flag, the style data and, on success, all per-month datasets.
        Dim returnData As New ZaiShikinguriJikokinyu1OutputResultData

        '帳票表示スタイルマスタの取得
        returnData.OutputStyleDs = CType(New ZaiOutputStyleDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiOutputStyleData)
        ' Reads the first style row only; a style query that returns no rows fails here with an
        ' index error.
        With returnData.OutputStyleDs.M_ZaiOutputStyle(0)
            ' kessanFlg just mirrors the style row's KbShikinguri1KessanShiwakeKbn column; it is
            ' kept as a field so later steps can read it.
            If Not .KbShikinguri1KessanShiwakeKbn Then
                kessanFlg = False
            Else
                kessanFlg = True
            End If
        End With

        'ヘッダデータ用
        Dim ZSFheaderData() As CZaiShikinguriJikokinyu1HeaderData
        Dim ZSFheaderDataRow As CZaiShikinguriJikokinyu1HeaderData.C_ZaiShikinguriJikokinyu1HeaderRow

        'メインデータ用
        Dim ZSFmeisaiData() As CZaiShikinguriJikokinyu1MeisaiData

        '参考事項データ用
        Dim ZSFsankouData() As CZaiShikinguriJikokinyu1SankouMeisaiData

        ' 月数データ取得
        Dim tsukiLogic As New ZaiFwTsukisuCalcLogic
        Try
            ' Index 1 fills slot 0 (current period) and index 2 fills slot 1 (previous period).
            ' Either one coming back empty ends the method before any report data is built.
            For tsukisuIndex = 1 To 2
                tsukisuData(tsukisuIndex - 1) = tsukiLogic.GetTsukiInfo(userContext, tsukisuIndex)
                If tsukisuData(tsukisuIndex - 1).C_ZaiTsukisu.Count.Equals(0) Then
                    returnData.OutputDataFlg = False
                    Return returnData
                End If
            Next
        Finally
            ' Runs on the early Return as well, so the logic object reference is dropped on both
            ' paths.
            tsukiLogic = Nothing
        End Try

        '科目残高データ取得
        Dim kamokuZanDataLogic As New ZaiFw2ZandakaLogic
        Try
            For tsukisuIndex = 1 To 2
                ' Same two-period pattern as the month data: balances for the current period land
                ' in slot 0, previous in slot 1, and an empty table aborts the report.
                kamokuZanData(tsukisuIndex - 1) = kamokuZanDataLogic.GetKamokuZandakaInfo(userContext, tsukisuIndex, Nothing, Nothing, 0)
                If kamokuZanData(tsukisuIndex - 1).C_ZaiKamokuZandaka.Count.Equals(0) Then
                    returnData.OutputDataFlg = False
                    Return returnData
                End If
            Next
        Finally
            kamokuZanDataLogic = Nothing
        End Try

        ' 資金繰りマスタデータ取得
        m_shikinguriData = CType(New ZaiShikinGuriDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiShikinGuriData)

        '印字対象となる月の数を求める
        tsukiCount = tsukisuTo - tsukisuFrom + 1
        ReDim ZSFheaderData(tsukiCount - 1)
        ReDim ZSFmeisaiData(tsukiCount - 1)
        ReDim ZSFsankouData(tsukiCount - 1)
        keisanTsukisu = tsukisu

        'WHERE句を生成するためのStringBuilder
        Dim whereBuf As New System.Text.StringBuilder(30)

        'データ件数分だけLoopする
        Dim cnt As Integer
        ' One pass per printed month; each pass builds fresh header, detail and reference datasets
        ' at index cnt.
        For cnt = 0 To tsukiCount - 1
            ZSFheaderData(cnt) = New CZaiShikinguriJikokinyu1HeaderData
            ZSFmeisaiData(cnt) = New CZaiShikinguriJikokinyu1MeisaiData
            ZSFsankouData(cnt) = New CZaiShikinguriJikokinyu1SankouMeisaiData
            ' The month number for this column; keisanTsukisu starts from it and counts backward
            ' in the slot loop.
            tsukisu = tsukisuFrom + cnt
            keisanTsukisu = tsukisu
            '帳票フォームへ出力するデータ件数で月数分繰り返す
            ' ヘッダデータ
            ZSFheaderDataRow = ZSFheaderData(cnt).C_ZaiShikinguriJikokinyu1Header.NewC_ZaiShikinguriJikokinyu1HeaderRow
            ' The header builder receives only the current-period month table (slot 0). The new
            ' row is added to its table only after MakeHeaderData returns it.
            ZSFheaderDataRow = MakeHeaderData(userContext, tsukisu _
                                             , tsukisuData(0), ZSFheaderDataRow)
            ZSFheaderData(cnt).C_ZaiShikinguriJikokinyu1Header.AddC_ZaiShikinguriJikokinyu1HeaderRow(ZSFheaderDataRow)


            '当期処理対象となる期月を求める
            whereBuf.Length = 0
            ' DataTable.Select filter syntax; KiKbn 1 matches rows of the current-period table
            ' queried next.
            whereBuf.AppendFormat("KiKbn = 1 AND Tsukisu = {0}", tsukisu)

            ' Select returns a DataRow array, cast here to the typed row array. Only element 0 is
            ' read, so a month with no matching row fails with an index error.
            shoriTsukisuDataRow = CType(tsukisuData(0).C_ZaiTsukisu.Select(whereBuf.ToString()), CZaiTsukisuData.C_ZaiTsukisuRow())
            shoriKiKbn(0) = shoriTsukisuDataRow(0).KiKbn
            shoriTsukisu(0) = shoriTsukisuDataRow(0).Tsukisu
            shoriTsuki(0) = shoriTsukisuDataRow(0).Tsuki
            shoriKikanTo(0) = shoriTsukisuDataRow(0).KikanTo
            shoriKikanFrom(0) = shoriTsukisuDataRow(0).KikanFrom
            shoriYukoKbn(0) = shoriTsukisuDataRow(0).YukoKbn
            Dim i As Integer
            Dim j As Integer
            ' Fills slots 1 to 11 by stepping keisanTsukisu back one month per pass. Case 0 and
            ' Case 12 undo the slot advance, so those passes fill nothing.
            For i = 1 To 11
                keisanTsukisu = keisanTsukisu - 1
                Select Case keisanTsukisu
                    ' Wraps past the first month: setting 14 makes the next decrement land on 13.
                    ' Example with tsukisu 3: slots 1 and 2 get current months 2 and 1; slot 3
                    ' gets previous month 13; 12 is skipped; slots 4 to 11 get previous months 11
                    ' down to 4.
                    Case 0
                        keisanTsukisu = 14
                        i = i - 1
                    ' Month 12 is never looked up; i is pulled back so the next month reuses the
                    ' same slot.
                    Case 12
                        i = i - 1
                    ' Case order matters: 0 and 12 are tested first, so a target month of 13 or 14
                    ' still skips 12 rather than fetching it from the current period.
                    Case Is < tsukisu
                        '当期処理対象となる期月を求める
                        whereBuf.Length = 0
                        whereBuf.AppendFormat("KiKbn = 1 AND Tsukisu = {0}", keisanTsukisu)

                        shoriTsukisuDataRow = CType(tsukisuData(0).C_ZaiTsukisu.Select(whereBuf.ToString()), CZaiTsukisuData.C_ZaiTsukisuRow())
                        ' An invalid month only clears shoriYukoKbn(i); the other arrays for that
                        ' slot keep whatever they held before, including values from an earlier
                        ' column's pass.
                        If shoriTsukisuDataRow(0).YukoKbn = False Then
                            shoriYukoKbn(i) = False
                        Else
                            shoriKiKbn(i) = shoriTsukisuDataRow(0).KiKbn
                            shoriTsukisu(i) = shoriTsukisuDataRow(0).Tsukisu
                            shoriTsuki(i) = shoriTsukisuDataRow(0).Tsuki
                            shoriKikanTo(i) = shoriTsukisuDataRow(0).KikanTo
                            shoriKikanFrom(i) = shoriTsukisuDataRow(0).KikanFrom
                            shoriYukoKbn(i) = shoriTsukisuDataRow(0).YukoKbn
                        End If
                    ' Any month not below tsukisu belongs to the previous period, looked up with
                    ' KiKbn 2 in the previous-period table.
                    Case Else
                        '前期処理対象となる期月を求める
                        whereBuf.Length = 0
                        whereBuf.AppendFormat("KiKbn = 2 AND Tsukisu = {0}", keisanTsukisu)

                        ' Same single-row assumption as the current-period lookup: no matching row
                        ' fails at index 0.
                        shoriTsukisuDataRow = CType(tsukisuData(1).C_ZaiTsukisu.Select(whereBuf.ToString()), CZaiTsukisuData.C_ZaiTsukisuRow())
                        If shoriTsukisuDataRow(0).YukoKbn = False Then
                            shoriYukoKbn(i) = False
                        Else
                            shoriKiKbn(i) = shoriTsukisuDataRow(0).KiKbn
                            shoriTsukisu(i) = shoriTsukisuDataRow(0).Tsukisu
                            shoriTsuki(i) = shoriTsukisuDataRow(0).Tsuki
                            shoriKikanTo(i) = shoriTsukisuDataRow(0).KikanTo
                            shoriKikanFrom(i) = shoriTsukisuDataRow(0).KikanFrom
                            shoriYukoKbn(i) = shoriTsukisuDataRow(0).YukoKbn
                        End If
                End Select
                ' Once a slot is invalid, every later slot is marked invalid and the walk stops,
                ' so valid slots always form an unbroken run from slot 0. Slot 11 needs no
                ' clearing because nothing comes after it.
                If i <> 11 Then
                    If Not shoriYukoKbn(i) Then
                        For j = i + 1 To 11
                            shoriYukoKbn(j) = False
                        Next
                        ' Leaves the outer slot loop, not just the j loop; no further months are
                        ' queried for this column.
                        Exit For
                    End If
                End If
            Next

            'データ行追加
            ZSFmeisaiData(cnt) = MakeMeisaiData(userContext, kamokuZanData, ZSFmeisaiData(cnt))
            ' Runs after the detail builder for the same column, with the same balance data.
            ZSFsankouData(cnt) = MakeMeisaiSankouData(userContext, kamokuZanData, ZSFsankouData(cnt))


        Next

        '出力データ有りの場合
        returnData.OutputDataFlg = isOutputDataFlg

        '帳票番号を設定
        returnData.ChohyoNumber = 0

        'ヘッダデータをセット
        returnData.ShikinguriJikokinyu1HeaderDs = ZSFheaderData

        '印刷データ
        returnData.ShikinguriJikokinyu1MeisaiDs = ZSFmeisaiData
        returnData.ShikinguriJikokinyu1SankouMeisaiDs = ZSFsankouData

        ' 現在までに取得した各種MemeberVariableをリリースする
        ReleaseClassMemberVariables()

        ' Returns the populated result; the early exits above return the same object with only the
        ' style data and a False flag set.
        Return returnData
    End Function

#End Region

End Class
