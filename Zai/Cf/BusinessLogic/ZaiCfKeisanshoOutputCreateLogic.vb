' Builds the data for a statement report for the user's office (JimushoID) and client (NaibuID).
' CreateReportData reads the statement rows and the basic-info calculation period, then passes
' them to MakeHeader and MakeMeisai. It scales the detail amounts when tanni is 1 and bundles the
' header, details and output-style data into one result object. MakeMeisai keeps the source row
' order and works out each row's underline code by looking at the next row.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports Jalnorex.Ixvorio.Zai.Cf.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' ZaiCfKeisanshoOutputCreateLogic
''' </summary>
<ClassVersion("1.2.0")> _
Public Class ZaiCfKeisanshoOutputCreateLogic
    Inherits BusinessLogicBase
    ''' <summary>
    ''' レポートデータ作成
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキストデータ</param>
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal tanni As Integer) As ZaiCfKeisanshoOutputResultData
        '計算書データの取得
        Dim zaiCfCfKamokuDac As New ZaiCfCfKamokuDac
        Dim keisanshoExData As CZaiCfKeisanshoExData
        ' The same office and client keys are used for all three lookups in this method, so the
        ' rows, the period and the style all belong to the same client.
        keisanshoExData = CType(zaiCfCfKamokuDac.SelectInfoKeisanshoOutput(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), CZaiCfKeisanshoExData)
        '計算期間の取得用基本情報の取得
        Dim zaiBasicInfoDac As New ZaiBasicInfoDac
        Dim zaiBasicInfoData As ZaiBasicInfoData
        zaiBasicInfoData = CType(zaiBasicInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiBasicInfoData)
        '基本情報から計算期間の取得
        Dim keisanKikanFrom As Date = zaiBasicInfoData.M_ZaiBasicInfo(0).KeisanKikanFrom
        Dim keisanKikanTo As Date = zaiBasicInfoData.M_ZaiBasicInfo(0).KeisanKikanTo

        '計算書ヘッダエリアへの設定
        Dim cCfKeisanshoOutputHeaderData As CZaiCfKeisanshoOutputHeaderData = Me.MakeHeader(tanni, keisanKikanFrom, keisanKikanTo)
        '計算書明細エリアへの設定
        Dim cCfKeisanshoOutputMeisaiData As CZaiCfKeisanshoOutputMeisaiData = Me.MakeMeisai(keisanshoExData)

        '単位千円の時に千円未満４捨５入 tanni = 1
        If tanni = 1 Then
            Dim i As Integer = 0
            ' Rows whose NKingaku is DBNull are skipped, since they hold no amount. MakeMeisai
            ' leaves these null for MidashiMeisaiKbn "2". For example, 1,234,567 is divided down
            ' to 1234.567 and then passed to RoundDownAfterPoint with 0 digits.
            For i = 0 To cCfKeisanshoOutputMeisaiData.C_ZaiCfKeisanshoOutputMeisai.Rows.Count - 1 'TBLの件数分ループ
                If cCfKeisanshoOutputMeisaiData.C_ZaiCfKeisanshoOutputMeisai(i).NKingaku.Equals(DBNull.Value) = False Then
                    cCfKeisanshoOutputMeisaiData.C_ZaiCfKeisanshoOutputMeisai(i).Kingaku = Framework.Library.Math.RoundDownAfterPoint(cCfKeisanshoOutputMeisaiData.C_ZaiCfKeisanshoOutputMeisai(i).Kingaku / 1000, 0)
                End If
            Next
        End If

        '返却データ作成
        Dim resultData As New ZaiCfKeisanshoOutputResultData
        '出力スタイルデータの作成
        Dim zaiOutputStyleDac As New ZaiOutputStyleDac
        Dim zaiOutputStyleData As ZaiOutputStyleData = DirectCast( _
                zaiOutputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), _
                ZaiOutputStyleData)
        ' OutputDataFlg is set to True unconditionally below, even when MakeMeisai returned an
        ' empty table.
        resultData.OutputStyleDs = zaiOutputStyleData
        resultData.KeisanshoOutputHeaderDs = cCfKeisanshoOutputHeaderData
        resultData.KeisanshoOutputMeisaiDs = cCfKeisanshoOutputMeisaiData
        '計算書データを保持しているため、Trueをセット
        resultData.OutputDataFlg = True

        Return resultData
    End Function

    ''' <summary>
    '''  計算書ヘッダ作成
    ''' </summary>
    ''' <param name="tanni">単位</param>
    ''' <param name="kikanFrom">計算期間開始年月日</param>
    ''' <param name="kikanTo">計算期間終了年月日</param>
    ''' <returns>計算書ヘッダデータ</returns>
    Private Function MakeHeader(ByVal tanni As Integer, ByVal kikanFrom As Date, ByVal kikanTo As Date) As CZaiCfKeisanshoOutputHeaderData
        '計算書ヘッダオブジェクト
        Dim cf As New CZaiCfKeisanshoOutputHeaderData
        ' A single header row is built and added, so the header table always holds exactly one
        ' row.
        Dim cfRow As CZaiCfKeisanshoOutputHeaderData.C_ZaiCfKeisanshoOutputHeaderRow = _
        cf.C_ZaiCfKeisanshoOutputHeader.NewC_ZaiCfKeisanshoOutputHeaderRow()
        '日付を年号、年月日に分解
        Dim era As New Framework.Library.DateUtil()
        ' Both period ends are split into era, year, month and day, so the header stores era-based
        ' parts rather than Date values.
        Dim fromEra As Framework.Library.JapaneseEra = era.ToJapaneseEra(kikanFrom)
        Dim toEra As Framework.Library.JapaneseEra = era.ToJapaneseEra(kikanTo)
        '計算期間年度開始
        cfRow.FromKeisanKikanGGG = fromEra.Era
        cfRow.FromKeisanKikanYY = fromEra.Year
        cfRow.FromKeisanKikanMM = fromEra.Month
        cfRow.FromKeisanKikanDD = fromEra.Day
        '計算期間年度終了
        cfRow.ToKeisanKikanGGG = toEra.Era
        cfRow.ToKeisanKikanYY = toEra.Year
        cfRow.ToKeisanKikanMM = toEra.Month
        cfRow.ToKeisanKikanDD = toEra.Day
        '単位
        If tanni = 0 Then
            ' Only tanni 0 and 1 are mapped to a label. Any other value leaves Tanni unassigned,
            ' and CreateReportData also scales amounts only when tanni is 1.
            cfRow.Tanni = "円"
        ElseIf tanni = 1 Then
            cfRow.Tanni = "千円"
        End If
        '計算書ヘッダオプジェクトに計算書ヘッダ行を追加
        cf.C_ZaiCfKeisanshoOutputHeader.AddC_ZaiCfKeisanshoOutputHeaderRow(cfRow)
        Return cf
    End Function

    ''' <summary>
    ''' 計算書明細作成
    ''' </summary>
    ''' <param name="keisanshoExData">CF計算書拡張取得データ</param>
    ''' <returns>CF計算書出力アウトデータクラス[明細]</returns>
    Private Function MakeMeisai(ByVal keisanshoExData As CZaiCfKeisanshoExData) As CZaiCfKeisanshoOutputMeisaiData
        '計算書明細オブジェクト
        Dim cf As New CZaiCfKeisanshoOutputMeisaiData
        '計算書明細行
        Dim cfRow As CZaiCfKeisanshoOutputMeisaiData.C_ZaiCfKeisanshoOutputMeisaiRow = _
        cf.C_ZaiCfKeisanshoOutputMeisai.NewC_ZaiCfKeisanshoOutputMeisaiRow()
        '明細データの件数分だけループ
        Dim max As Integer = keisanshoExData.C_ZaiCFKeisanshoExData.Rows.Count
        ' With no source rows the loop does not run and an empty detail table is returned.
        For i As Integer = 0 To max - 1
            ' A fresh row is created on every pass because each row is added to the table at the
            ' end of the iteration.
            cfRow = cf.C_ZaiCfKeisanshoOutputMeisai.NewC_ZaiCfKeisanshoOutputMeisaiRow()
            cfRow.SortNumber = keisanshoExData.C_ZaiCFKeisanshoExData(i).DisplayOrder
            '科目名
            '見出しの場合は勘定科目名
            If keisanshoExData.C_ZaiCFKeisanshoExData(i).MidashiMeisaiKbn = "0" Then
                ' The name goes into exactly one of three columns and the other two are set to
                ' DBNull. Kbn "0" uses column 3, kbn "1" uses column 2, and every other kbn uses
                ' column 1.
                cfRow.NKamokuName1 = DBNull.Value
                cfRow.NKamokuName2 = DBNull.Value
                cfRow.KamokuName3 = keisanshoExData.C_ZaiCFKeisanshoExData(i).CFKamokuName
            ElseIf keisanshoExData.C_ZaiCFKeisanshoExData(i).MidashiMeisaiKbn = "1" Then
                cfRow.NKamokuName1 = DBNull.Value
                cfRow.KamokuName2 = keisanshoExData.C_ZaiCFKeisanshoExData(i).CFKamokuName
                cfRow.NKamokuName3 = DBNull.Value
            Else
                '見出しでも合計でもない場合は勘定科目名
                cfRow.KamokuName1 = keisanshoExData.C_ZaiCFKeisanshoExData(i).CFKamokuName
                cfRow.NKamokuName2 = DBNull.Value
                cfRow.NKamokuName3 = DBNull.Value
            End If
            '金額
            '見出しのときはセットしない
            If keisanshoExData.C_ZaiCFKeisanshoExData(i).MidashiMeisaiKbn = "2" Then
                ' Only kbn "2" has no amount. Every other kind, including "0" and "1", gets its
                ' Zandaka through NDec.
                cfRow.NKingaku = DBNull.Value
            Else
                cfRow.Kingaku = Framework.Library.NullReplace.NDec(keisanshoExData.C_ZaiCFKeisanshoExData(i).Zandaka)
            End If

            '下線区分
            ' setting [最終行] is "2"
            If i.Equals(max - 1) Then
                ' The last row always gets underline code "2". It never reaches the look-ahead
                ' below, so i + 1 cannot go past the end of the table.
                cfRow.KasenKbn = "2"
            End If
            '次の行が"小計"又は"控除項目"の場合、下線区分に"1"をセットする
            'setting "0" in other cases
            If i.Equals(max - 1) = False Then
                ' The underline code depends on the next row. For example, with source kbns 3, 1,
                ' 2, row 0 gets "1" (the next row is "1"), row 1 gets "0", and row 2 gets "2" as
                ' the last row.
                If keisanshoExData.C_ZaiCFKeisanshoExData(i + 1).MidashiMeisaiKbn = "1" OrElse _
                keisanshoExData.C_ZaiCFKeisanshoExData(i + 1).MidashiMeisaiKbn = "4" Then
                    cfRow.KasenKbn = "1"
                Else
                    cfRow.KasenKbn = "0"
                End If
            End If
            '計算書明細オプジェクトに計算書明細行を追加
            cf.C_ZaiCfKeisanshoOutputMeisai.AddC_ZaiCfKeisanshoOutputMeisaiRow(cfRow)
        Next
        ' Detail rows are returned in source order with SortNumber copied from DisplayOrder; no
        ' sorting is done here.
        Return cf
    End Function

End Class
