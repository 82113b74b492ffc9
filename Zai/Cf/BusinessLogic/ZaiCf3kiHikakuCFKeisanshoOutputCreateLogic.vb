' Builds the data set for a three-period comparative cash flow statement report, for the office
' and client named in the user context. CreateReportData is the entry point. It reads the basic
' info and output style records, asks MakeHeader for a single header row of period labels and the
' unit label, and asks MakeMeisai for one detail row per cash flow account balance. When the unit
' is thousands of yen, it rescales the detail amounts afterwards and returns header, details and
' style together in one result object. MakeJapaneseEra formats the dates used in the header
' labels.
Imports System.Data.SqlClient

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library

<ClassVersionAttribute("10.0.0")> _
Public Class ZaiCf3kiHikakuCFKeisanshoOutputCreateLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 帳票データの作成
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns>帳票データ</returns>
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal tanni As Integer) As ZaiCf3kiHikakuCFKeisanshoOutputResultData
        ' Both lookups are keyed by the office ID and the client's internal ID from userContext.
        ' MakeHeader reads row 0 of the basic info result, so that record must exist.
        Dim mBasicInfoDac As New Zai.Fw.DataAccess.ZaiBasicInfoDac
        Dim dsBasicInfo As ZaiBasicInfoData
        Dim reportData As New ZaiCf3kiHikakuCFKeisanshoOutputResultData
        Dim OutputStyleDac As New ZaiOutputStyleDac
        Dim OutputStyleData As ZaiOutputStyleData
        Dim MakeList As CZaiCf3kiHikakuCFKeisanshoOutputMeisaiData


        dsBasicInfo = CType(mBasicInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiBasicInfoData)

        OutputStyleData = CType(OutputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiOutputStyleData)
        reportData.OutputStyleDs = OutputStyleData

        'ヘッダー作成
        reportData.ZaiCf3kiHikakuCFKeisanshoOutputHeaderDs = MakeHeader(tanni, userContext, dsBasicInfo)

        '金額をRoundDownAfterPointする為ここでインスタンスを作成する
        'カーソル毎に代入の場合、金額がintegerの仕様のため、決められた桁をセットできない為
        MakeList = MakeMeisai(userContext, tanni)
        ' tanni 1 means thousands of yen, matching the "千円" label MakeHeader writes; tanni 0
        ' leaves the yen amounts unchanged.
        If tanni = 1 Then
            '千円で出力する場合に0で四捨五入したものを0で切捨て
            Dim iListrow As Integer
            ' Each of the three amounts is handled on its own. An amount already set to DBNull by
            ' MakeMeisai (rows whose MidashiMeisaiKbn is "2") is skipped and stays null.
            For iListrow = 0 To MakeList.C_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.Rows.Count - 1
                'NULLにしてある理由は帳票上では0をNULLで出力する仕様のため
                If MakeList.C_ZaiCf3kiHikakuCFKeisanshoOutputMeisai(iListrow).NZenzenkiKingaku IsNot DBNull.Value Then
                    ' "/" in VB yields a Double, so the fraction survives until
                    ' RoundDownAfterPoint drops it with 0 digits kept. For example, 1,234,567 yen
                    ' becomes 1234.567 and then 1234.
                    MakeList.C_ZaiCf3kiHikakuCFKeisanshoOutputMeisai(iListrow).ZenzenkiKingaku = Jalnorex.Ixvorio.Framework.Library.Math.RoundDownAfterPoint(MakeList.C_ZaiCf3kiHikakuCFKeisanshoOutputMeisai(iListrow).ZenzenkiKingaku / 1000, 0)
                End If
                'NULLにしてある理由は帳票上では0をNULLで出力する仕様のため
                If MakeList.C_ZaiCf3kiHikakuCFKeisanshoOutputMeisai(iListrow).NZenkiKingaku IsNot DBNull.Value Then
                    MakeList.C_ZaiCf3kiHikakuCFKeisanshoOutputMeisai(iListrow).ZenkiKingaku = Jalnorex.Ixvorio.Framework.Library.Math.RoundDownAfterPoint(MakeList.C_ZaiCf3kiHikakuCFKeisanshoOutputMeisai(iListrow).ZenkiKingaku / 1000, 0)
                End If
                'NULLにしてある理由は帳票上では0をNULLで出力する仕様のため
                If MakeList.C_ZaiCf3kiHikakuCFKeisanshoOutputMeisai(iListrow).NTokiKingaku IsNot DBNull.Value Then
                    MakeList.C_ZaiCf3kiHikakuCFKeisanshoOutputMeisai(iListrow).TokiKingaku = Jalnorex.Ixvorio.Framework.Library.Math.RoundDownAfterPoint(MakeList.C_ZaiCf3kiHikakuCFKeisanshoOutputMeisai(iListrow).TokiKingaku / 1000, 0)
                End If
            Next
        End If

        ' Clearing the filter makes the default view show every detail row, in the order
        ' MakeMeisai added them.
        reportData.ZaiCf3kiHikakuCFKeisanshoOutputMeisaiDs = MakeList
        reportData.ZaiCf3kiHikakuCFKeisanshoOutputMeisaiDs.C_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.DefaultView.RowFilter = String.Empty

        ' The flag is set unconditionally, even when MakeMeisai produced no detail rows.
        reportData.OutputDataFlg = True

        Return reportData
    End Function

    ''' <summary>
    ''' ヘッダーを作成します
    ''' </summary>
    ''' <returns></returns>
    Private Function MakeHeader(ByVal tanni As Integer, ByVal userContext As UserContextData, ByVal basicInfoData As ZaiBasicInfoData) As CZaiCf3kiHikakuCFKeisanshoOutputHeaderData
        ' Fills one header row from the first basic info row. The cash flow fiscal-year From date
        ' is split into era, year, month and day fields, and the To date likewise; each group is
        ' set to DBNull together when its source date is null. The same range and two earlier
        ' ranges are then turned into formatted labels.
        Dim headerData As New CZaiCf3kiHikakuCFKeisanshoOutputHeaderData
        Dim headerRow As CZaiCf3kiHikakuCFKeisanshoOutputHeaderData.C_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRow
        Dim dateUtility As New DateUtil
        Dim JE As JapaneseEra

        headerRow = headerData.C_ZaiCf3kiHikakuCFKeisanshoOutputHeader.NewC_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRow

        ' FromCFJigyoNendo feeds both these split fields and the third-period label below, so a
        ' change to its null handling affects both.
        If Not (basicInfoData.M_ZaiBasicInfo(0).IsFromCFJigyoNendoNull) Then
            JE = dateUtility.ToJapaneseEra(basicInfoData.M_ZaiBasicInfo(0).FromCFJigyoNendo)
            headerRow.FromKeisanKikanGGG = JE.Era
            headerRow.FromKeisanKikanYY = JE.Year
            headerRow.FromKeisanKikanMM = JE.Month
            headerRow.FromKeisanKikanDD = JE.Day
        Else
            headerRow.NFromKeisanKikanGGG = DBNull.Value
            headerRow.NFromKeisanKikanYY = DBNull.Value
            headerRow.NFromKeisanKikanMM = DBNull.Value
            headerRow.NFromKeisanKikanDD = DBNull.Value
        End If

        If Not (basicInfoData.M_ZaiBasicInfo(0).IsToCFJigyoNendoNull) Then
            JE = dateUtility.ToJapaneseEra(basicInfoData.M_ZaiBasicInfo(0).ToCFJigyoNendo)
            headerRow.NToKeisanKikanGGG = JE.Era
            headerRow.NToKeisanKikanYY = JE.Year
            headerRow.NToKeisanKikanMM = JE.Month
            headerRow.NToKeisanKikanDD = JE.Day
        Else
            headerRow.NToKeisanKikanGGG = DBNull.Value
            headerRow.NToKeisanKikanYY = DBNull.Value
            headerRow.NToKeisanKikanMM = DBNull.Value
            headerRow.NToKeisanKikanDD = DBNull.Value
        End If


        ' Period labels 1, 2 and 3 come from the period before last, the previous period and the
        ' current CF fiscal year. Each side of each range falls back to an empty string, not
        ' DBNull, when its source is null.
        If basicInfoData.M_ZaiBasicInfo(0).NZenzenkiKeisanKikanFrom IsNot DBNull.Value Then
            headerRow.FromJigyoNendo1 = MakeJapaneseEra(basicInfoData.M_ZaiBasicInfo(0).ZenzenkiKeisanKikanFrom, True)
        Else
            headerRow.FromJigyoNendo1 = String.Empty
        End If

        If basicInfoData.M_ZaiBasicInfo(0).NZenzenkiKeisanKikanTo IsNot DBNull.Value Then
            headerRow.ToJigyoNendo1 = MakeJapaneseEra(basicInfoData.M_ZaiBasicInfo(0).ZenzenkiKeisanKikanTo, True)
        Else
            headerRow.ToJigyoNendo1 = String.Empty
        End If

        If basicInfoData.M_ZaiBasicInfo(0).NZenkiKeisanKikanFrom IsNot DBNull.Value Then
            headerRow.FromJigyoNendo2 = MakeJapaneseEra(basicInfoData.M_ZaiBasicInfo(0).ZenkiKeisanKikanFrom, True)
        Else
            headerRow.FromJigyoNendo2 = String.Empty
        End If

        If basicInfoData.M_ZaiBasicInfo(0).NZenkiKeisanKikanTo IsNot DBNull.Value Then
            headerRow.ToJigyoNendo2 = MakeJapaneseEra(basicInfoData.M_ZaiBasicInfo(0).ZenkiKeisanKikanTo, True)
        Else
            headerRow.ToJigyoNendo2 = String.Empty
        End If

        If (Not (basicInfoData.M_ZaiBasicInfo(0).IsFromCFJigyoNendoNull)) Then
            headerRow.FromJigyoNendo3 = MakeJapaneseEra(basicInfoData.M_ZaiBasicInfo(0).FromCFJigyoNendo, True)
        Else
            headerRow.FromJigyoNendo3 = String.Empty
        End If

        If Not (basicInfoData.M_ZaiBasicInfo(0).IsToCFJigyoNendoNull) Then
            headerRow.ToJigyoNendo3 = MakeJapaneseEra(basicInfoData.M_ZaiBasicInfo(0).ToCFJigyoNendo, True)
        Else
            headerRow.ToJigyoNendo3 = String.Empty
        End If

        ' NullReplace.NInt turns the period-kind value into an integer for the header.
        headerRow.KeisanKikanKbn = NullReplace.NInt(basicInfoData.M_ZaiBasicInfo(0).KeisanKikankbn)

        ' The annotation period labels are formatted with dayFlg False, so they carry era, year
        ' and month only.
        If (Not (basicInfoData.M_ZaiBasicInfo(0).IsKeisanKikanFromNull)) Then
            headerRow.FromChushakuTsuki = MakeJapaneseEra(basicInfoData.M_ZaiBasicInfo(0).KeisanKikanFrom, False)
        Else
            headerRow.FromChushakuTsuki = String.Empty
        End If

        If Not (basicInfoData.M_ZaiBasicInfo(0).IsKeisanKikanToNull) Then
            headerRow.ToChushakuTsuki = MakeJapaneseEra(basicInfoData.M_ZaiBasicInfo(0).KeisanKikanTo, False)
        Else
            headerRow.ToChushakuTsuki = String.Empty
        End If

        ' Only 0 and 1 are mapped. Any other unit value leaves Tanni unset, and CreateReportData
        ' then leaves the amounts in yen.
        If tanni = 0 Then
            headerRow.Tanni = "円"
        ElseIf tanni = 1 Then
            headerRow.Tanni = "千円"
        End If

        headerData.C_ZaiCf3kiHikakuCFKeisanshoOutputHeader.AddC_ZaiCf3kiHikakuCFKeisanshoOutputHeaderRow(headerRow)

        Return headerData
    End Function

    ''' <summary>
    ''' 帳票データを作成します
    ''' </summary>
    ''' <returns></returns>
    Private Function MakeMeisai(ByVal userContext As UserContextData, ByVal tanni As Integer) As CZaiCf3kiHikakuCFKeisanshoOutputMeisaiData
        ' Produces one output row per row of the cash flow account balance query, in the query's
        ' order, choosing the name column, amounts and shading code from MidashiMeisaiKbn.
        Dim CfKamokuDac As New Zai.Cf.DataAccess.ZaiCfCfKamokuDac
        Dim CfKamokuZandakaData As CZaiCfKamokuZandakaData
        Dim Row As CZaiCfKamokuZandakaData.C_ZaiCfKamokuZandakaRow
        Dim meisaiData As New CZaiCf3kiHikakuCFKeisanshoOutputMeisaiData
        Dim meisaiRow As CZaiCf3kiHikakuCFKeisanshoOutputMeisaiData.C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow


        CfKamokuZandakaData = CType(CfKamokuDac.SelectInfoCfZandaka(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), CZaiCfKamokuZandakaData)

        For Each Row In CfKamokuZandakaData.C_ZaiCfKamokuZandaka
            ' Name placement: kind "0" fills KamokuName2 only, kinds "1" to "4" fill KamokuName1
            ' only, and any other kind leaves both name columns unset.
            meisaiRow = meisaiData.C_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.NewC_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow

            '科目名と手入力名の作成
            If Row.MidashiMeisaiKbn.Equals("0") Then
                meisaiRow.KamokuName2 = Row.CFKamokuName
                meisaiRow.KamokuName1 = String.Empty
            ElseIf Row.MidashiMeisaiKbn.Equals("1") _
                OrElse Row.MidashiMeisaiKbn.Equals("2") _
                OrElse Row.MidashiMeisaiKbn.Equals("3") _
                OrElse Row.MidashiMeisaiKbn.Equals("4") Then
                If Row.MidashiMeisaiKbn.Equals("1") Then
                    meisaiRow.KamokuName1 = "　　" & Row.CFKamokuName
                    meisaiRow.KamokuName2 = String.Empty
                Else
                    meisaiRow.KamokuName1 = Row.CFKamokuName
                    meisaiRow.KamokuName2 = String.Empty
                End If
            End If

            'Row.MidashiMeisaiKbn = "2"なら全ての期間の金額を「--」とする
            If Row.MidashiMeisaiKbn.Equals("2") Then
                ' DBNull is written through the N-prefixed properties, which are the ones
                ' CreateReportData tests to skip rescaling.
                meisaiRow.NZenzenkiKingaku = DBNull.Value
                meisaiRow.NZenkiKingaku = DBNull.Value
                meisaiRow.NTokiKingaku = DBNull.Value
            Else
                ' Balances are copied as read, in yen; rescaling to thousands happens only later,
                ' in CreateReportData.
                meisaiRow.ZenzenkiKingaku = Row.ZenZenkiZandaka
                meisaiRow.ZenkiKingaku = Row.ZenkiZandaka
                meisaiRow.TokiKingaku = Row.TokiZandaka
            End If

            'Row.MidashiMeisaiKbn によって編集区分(網掛け)の設定
            If Row.MidashiMeisaiKbn.Equals("0") Then
                ' Shading code is "0" for kind 0, "1" for kind 1 and "2" for kinds 2 to 4; any
                ' other kind leaves it unset.
                meisaiRow.AmikakeKbn = "0"
            ElseIf Row.MidashiMeisaiKbn.Equals("1") Then
                meisaiRow.AmikakeKbn = "1"
            ElseIf Row.MidashiMeisaiKbn.Equals("2") _
             OrElse Row.MidashiMeisaiKbn.Equals("3") _
             OrElse Row.MidashiMeisaiKbn.Equals("4") Then
                meisaiRow.AmikakeKbn = "2"
            End If

            '見出し明細区分
            meisaiRow.MidashiMeisaiKbn = Row.MidashiMeisaiKbn

            '包含関係
            meisaiRow.CFKamokuNaibuID = Row.CFKamokuNaibuID

            '加算控除区分
            meisaiRow.KasenKbn = meisaiRow.AmikakeKbn

            ' The row is added with KasenKbn equal to AmikakeKbn, so the two codes match for every
            ' row.
            meisaiData.C_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.AddC_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow(meisaiRow)
        Next

        Return meisaiData
    End Function

    ''' <summary>
    ''' Formats a date as a Japanese-era label: the era, then year, month and optionally day, for
    ''' example Era &amp; " 5年 3月 1日". Year 1 is written as "元年". Single-digit numbers get one
    ''' leading half-width space so that labels line up in width.
    ''' </summary>
    Function MakeJapaneseEra(ByVal rootDate As Date, ByVal dayFlg As Boolean) As String
        Dim DateLibrary As New DateUtil
        Dim KDateJ As JapaneseEra
        Dim KDateK As JapaneseEra
        Dim end_Date_Str As String

        KDateJ = DateLibrary.ToJapaneseEra(rootDate)

        KDateK = DateLibrary.ToJapaneseEra(rootDate)

        end_Date_Str = KDateJ.Era
        ' For example, era year 1 gives Era & "元年", and year 12 gives Era & "12年" with no padding.
        If KDateJ.Year = 1 Then
            end_Date_Str = end_Date_Str & "元年"
        Else
            If Len(KDateJ.Year.ToString) = 1 Then
                end_Date_Str = end_Date_Str & " " & KDateJ.Year.ToString & "年"
            Else
                end_Date_Str = end_Date_Str & KDateJ.Year.ToString & "年"
            End If
        End If

        If Len(KDateJ.Month.ToString) = 1 Then
            end_Date_Str = end_Date_Str & " " & KDateJ.Month.ToString & "月"
        Else
            end_Date_Str = end_Date_Str & KDateJ.Month.ToString & "月"
        End If

        ' dayFlg is True for the fiscal-year labels and False for the annotation months, which
        ' then end at "月".
        If dayFlg Then
            If Len(KDateJ.Day.ToString) = 1 Then
                end_Date_Str = end_Date_Str & " " & KDateJ.Day.ToString & "日"
            Else
                end_Date_Str = end_Date_Str & KDateJ.Day.ToString & "日"
            End If
        End If

        Return (end_Date_Str)
    End Function

End Class
