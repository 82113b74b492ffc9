' Builds the report data for one account's sub-accounts across the months of the current fiscal
' term: header, one detail row per sub-account, and a grand-total row. CreateReportData drives the
' fixed order. It loads the term's balances, filters them by sub-account selection and by the
' zero-balance rule, builds the header, then the details, then the total, and finally converts to
' thousands when asked. The header must exist before the details and the total, because both read
' its per-month Nen columns to decide which months stay blank. The total is summed from the
' details in yen, before any unit conversion.
Imports System.Text
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Hj.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace


Public Class ZaiHjRengetsuOutputCreateLogic
    Inherits BusinessLogicBase

#Region "逐出力条件"

    ''' <summary>
    ''' 実績期分(需要な補助科目だけ出力）
    ''' </summary>
    Private Const KiKbnToki As Integer = 1

    ''' <summary>
    ''' 決算仕訳区分
    ''' </summary>
    Private Const kessanShiwakeKbnFukumu As Integer = 0
    ''' <summary>
    ''' Value 0 makes every amount read the plain month columns, and 1 makes them read the
    ''' KessanNashi-suffixed columns; any other value throws in SelectZandakaDataValue and in
    ''' MakeMeisai.
    ''' </summary>
    Private Const kessanShiwakeKbnNashi As Integer = 1

    ''' <summary>
    ''' 補助区分
    ''' </summary>
    Private Const HojoKbnSubete As Integer = 1
    ''' <summary>
    ''' Value 1 keeps every sub-account of the chosen account except the listed codes; 2 also limits
    ''' HojoCode to a From/To range; 3 keeps only the listed codes. Any other value throws in
    ''' SelectZandakaData.
    ''' </summary>
    Private Const HojoKbnHanni As Integer = 2
    Private Const HojoKbnKamoku As Integer = 3

    ''' <summary>
    ''' ０計上科目の出力
    ''' </summary>
    Private Const OutZeroKamokuNoOutput As Integer = 0 '出力しない

    ''' <summary>
    ''' 出力タイプ
    ''' </summary>
    Private Const OutTypeHasseiKbn As Integer = 1
    ''' <summary>
    ''' Values 4 and 5 both test the Zandaka columns in the zero-row check; 5 also tests the debit
    ''' and credit columns and leaves the header's ShutsuryokuKbn label empty.
    ''' </summary>
    Private Const OutTypeKarikataKbn As Integer = 2
    Private Const OutTypeKashikataKbn As Integer = 3
    Private Const OutTypeZandakaKbn As Integer = 4
    Private Const OutTypeKrKshZndkKbn As Integer = 5

    ''' <summary>
    ''' These labels are written to the header's ShutsuryokuKbn for output types 1 to 4.
    ''' </summary>
    Private Const OutTypeHassei As String = "発生"
    Private Const OutTypeKarikata As String = "借方"
    Private Const OutTypeKashikata As String = "貸方"
    Private Const OutTypeZandaka As String = "残高"

    ''' <summary>
    ''' 出力単位
    ''' </summary>
    Private Const OutTanniYenKbn As Integer = 0
    ''' <summary>
    ''' Only value 1 triggers the division by 1000 in CreateReportData; value 0 leaves amounts in
    ''' yen.
    ''' </summary>
    Private Const OutTaniSenYenKbn As Integer = 1

    ''' <summary>
    ''' Written to the header's Tanni; a unit value other than 0 or 1 leaves Tanni unset.
    ''' </summary>
    Private Const OutTanniYen As String = "円"
    Private Const OutTaniSenYen As String = "千円"
#End Region

#Region "計算用データ取得区分"
    ''' <summary>
    ''' BSPLKbn　（BSPL期首在高用）
    ''' </summary>
    Private Const BSPLKbnB As String = "B"
    ''' <summary>
    ''' The BSPLKbn of the first selected balance row decides these header flags: "B" turns on
    ''' opening-balance output, and "P" turns on the running total unless the output type is 4.
    ''' </summary>
    Private Const BSPLKbnP As String = "P"

    ''' <summary>
    ''' 期首在高の出力（制御情報）
    ''' </summary>
    Private Const KishuOutKbnOutput As Integer = 1 'する
    Private Const KishuOutKbnNoOuput As Integer = 0 'しない

    ''' <summary>
    ''' 累計の出力（制御情報）
    ''' </summary>
    Private Const RuikeiOutKbnOutput As Integer = 1 'する
    Private Const RuikeiOutKbnNoOuput As Integer = 0 'しない
#End Region

#Region "計算用定数"
    ''' <summary>
    ''' Prefix of the header columns Nen1 to Nen12; a month whose Nen value reads as 0 through NInt
    ''' is blanked in the details and the total.
    ''' </summary>
    Private Const Nen As String = "Nen"

    ''' <summary>
    ''' Names of the per-month columns in the detail and total rows; the month number is appended,
    ''' e.g. "HasseiGaku3".
    ''' </summary>
    Private Const KarikataHasseiGakuM As String = "KarikataHasseiGaku"
    Private Const KashikataHasseiGakuM As String = "KashikataHasseiGaku"
    Private Const HasseiGakuM As String = "HasseiGaku"
    Private Const ZandakaM As String = "Zandaka"

    ''' <summary>
    ''' Names of the per-month columns in the source balance rows, with the same text as the output
    ''' names; the month number and, optionally, KessanNashi are appended.
    ''' </summary>
    Private Const KarikataHasseiGaku As String = "KarikataHasseiGaku"
    Private Const KashikataHasseiGaku As String = "KashikataHasseiGaku"
    Private Const HasseiGaku As String = "HasseiGaku"
    Private Const Zandaka As String = "Zandaka"

    ''' <summary>
    ''' Suffix for amounts without closing entries, e.g. "ZandakaKessanNashi" is not a column, but
    ''' "Zandaka5KessanNashi" is.
    ''' </summary>
    Private Const KessanNashi As String = "KessanNashi"

    ''' <summary>
    ''' Month index 13 holds the closing period; when it is the output month, MakeMeisai folds it
    ''' into month 12.
    ''' </summary>
    Private Const KessanTsuki As Integer = 13
#End Region

    ''' <summary>
    ''' 補助内部ID "0" (検索用)
    ''' </summary>
    Private Const SpaceHojoNaibuID As Integer = 0


    ''' <summary>
    ''' Returns the header, detail, total and output-style datasets, plus OutputDataFlg, which is
    ''' False when no detail row survives the filters. Throws Pap05ArgumentException for an unknown
    ''' sub-account mode, closing-entry mode or output type, and when the output month is not a
    ''' valid month of the term.
    ''' </summary>
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal hjRengetsuInputData As ZaiHjRengetsuInputData) As ZaiHjRengetsuOutputResultData
        Dim bSPLKbn As String

        Dim rengetsuOutGokeiDs As CZaiRengetsuOutputGokeiData
        Dim rengetsuOutGokeiRow As CZaiRengetsuOutputGokeiData.C_ZaiRengetsuOutputGokeiRow

        Dim rengetsuOutHeaderDs As CZaiRengetsuOutputHeaderData
        Dim rengetsuOutMeisaiDs As CZaiRengetsuOutputMeisaiData
        Dim rengetsuOutMeisaiRow As CZaiRengetsuOutputMeisaiData.C_ZaiRengetsuOutputMeisaiRow

        Dim styleDac As ZaiOutputStyleDac = New ZaiOutputStyleDac
        ' The output style is looked up by office and client ID alone and passed through
        ' untouched.
        Dim styleDs As ZaiOutputStyleData = CType(styleDac.SelectInfo(userContext.JimushoID, _
                                                        userContext.Komonsaki.NaibuID, _
                                                        Nothing, Nothing, 0), ZaiOutputStyleData)
        Dim rengetsuOutputData As ZaiHjRengetsuOutputResultData 'Return_Data
        Dim rengetsuKamokuZandakaData As CZaiKamokuZandakaData
        Dim rengetsuKamokuZandakaDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

        Dim fw2ZandakaLogic As ZaiFw2ZandakaLogic
        Dim fwTsukisuCalcLogic As ZaiFwTsukisuCalcLogic

        Dim jigyoNendoData() As ZaiFw6JigyoNendoData

        fw2ZandakaLogic = New ZaiFw2ZandakaLogic
        rengetsuKamokuZandakaData = New CZaiKamokuZandakaData
        ' Loads the per-month balances of all accounts and sub-accounts for term division 1; the
        ' first New is replaced by this result.
        rengetsuKamokuZandakaData = fw2ZandakaLogic.GetHojoZandakaInfo(userContext, KiKbnToki, Nothing, Nothing, 0)

        fwTsukisuCalcLogic = New ZaiFwTsukisuCalcLogic
        Dim tsukisuInfo As CZaiTsukisuData
        tsukisuInfo = New CZaiTsukisuData
        ' The month table supplies the period end dates and month numbers that MakeHeader turns
        ' into era, year and month columns.
        tsukisuInfo = fwTsukisuCalcLogic.GetTsukiInfo(userContext, KiKbnToki)

        jigyoNendoData = fwTsukisuCalcLogic.GetJigyoNendo(userContext)

        ' First narrows the rows to the requested account and sub-account selection, then drops
        ' all-zero rows up to the output month.
        rengetsuKamokuZandakaDataRow = SelectZandakaData(rengetsuKamokuZandakaData, _
                                                            hjRengetsuInputData.OutKamokuCode, _
                                                            hjRengetsuInputData.OutHojoKbn, _
                                                            hjRengetsuInputData.OutHojoCodeFrom, _
                                                            hjRengetsuInputData.OutHojoCodeTo, _
                                                            hjRengetsuInputData.ShiteiKamokuCodeDs)
        '年月確定済月のPL計算に必要な出力科目・補助の在高情報を取得する
        rengetsuKamokuZandakaDataRow = SelectZandakaDataValue(rengetsuKamokuZandakaDataRow, _
                                                                hjRengetsuInputData.OutTsuki, _
                                                                hjRengetsuInputData.KessanShiwake, _
                                                                hjRengetsuInputData.OutType, _
                                                                hjRengetsuInputData.OutZeroKamoku)

        Dim kamokuCode As Integer = 0
        Dim kamokuHyojiName As String = String.Empty
        bSPLKbn = String.Empty

        ' The header takes its account code, display name and BS/PL division from the first
        ' remaining row. With no rows, the code stays 0, the name stays empty and bSPLKbn is
        ' empty, so both header output flags come out 0.
        If 0 < rengetsuKamokuZandakaDataRow.Length Then
            kamokuCode = rengetsuKamokuZandakaDataRow(0).KamokuCode
            kamokuHyojiName = DeleteSpace(rengetsuKamokuZandakaDataRow(0).KamokuHyojiName)
            bSPLKbn = rengetsuKamokuZandakaDataRow(0).BSPLKbn
        End If

        'ヘッダー作成
        'ZaiHjRengetsuOutputHeader
        rengetsuOutHeaderDs = MakeHeader(tsukisuInfo, jigyoNendoData, kamokuCode, hjRengetsuInputData.OutKamokuName, kamokuHyojiName, _
                                    hjRengetsuInputData.OutTsuki, hjRengetsuInputData.OutType, hjRengetsuInputData.OutTanni, _
                                    bSPLKbn)

        'ZaiHjRengetsuOutputMeisai
        rengetsuOutMeisaiDs = New CZaiRengetsuOutputMeisaiData()
        ' One detail row is made per balance row; MakeMeisai fills the new row and returns it, and
        ' only then is it added to the table.
        For Each rengetsuKamokuZandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow In rengetsuKamokuZandakaDataRow

            rengetsuOutMeisaiRow = rengetsuOutMeisaiDs.C_ZaiRengetsuOutputMeisai.NewC_ZaiRengetsuOutputMeisaiRow
            rengetsuOutMeisaiRow = MakeMeisai(rengetsuOutHeaderDs, _
                                    rengetsuOutMeisaiRow, _
                                    rengetsuKamokuZandakaRow, _
                                    hjRengetsuInputData.KessanShiwake, _
                                    hjRengetsuInputData.OutTsuki)
            rengetsuOutMeisaiDs.C_ZaiRengetsuOutputMeisai.AddC_ZaiRengetsuOutputMeisaiRow(rengetsuOutMeisaiRow)

        Next

        'ZaiHjRengetsuOutputGokei
        rengetsuOutGokeiDs = New CZaiRengetsuOutputGokeiData()
        rengetsuOutGokeiRow = rengetsuOutGokeiDs.C_ZaiRengetsuOutputGokei.NewC_ZaiRengetsuOutputGokeiRow
        ' MakeGokei reads the account code from detail row 0, so the total row is built and added
        ' only when at least one detail exists; otherwise the total table stays empty.
        If rengetsuOutMeisaiDs.C_ZaiRengetsuOutputMeisai.Rows.Count <> 0 Then 'データがある場合

            rengetsuOutGokeiRow = MakeGokei(rengetsuOutGokeiRow, rengetsuOutHeaderDs, rengetsuOutMeisaiDs)
            rengetsuOutGokeiDs.C_ZaiRengetsuOutputGokei.AddC_ZaiRengetsuOutputGokeiRow(rengetsuOutGokeiRow)
        End If

        Dim outTanni As Integer = hjRengetsuInputData.OutTanni
        ' Conversion runs after the total is summed in yen, so each figure is rounded on its own.
        ' The total is not re-summed from the rounded details, and the shown details need not add
        ' up to it.
        If outTanni = OutTaniSenYenKbn Then
            rengetsuOutMeisaiDs = SetTaniMeisaiData(rengetsuOutMeisaiDs)
            rengetsuOutGokeiDs = SetTaniGokeiData(rengetsuOutGokeiDs)
        End If
        rengetsuOutputData = New ZaiHjRengetsuOutputResultData
        rengetsuOutputData.NenkanShukeiHeaderDs = rengetsuOutHeaderDs
        rengetsuOutputData.NenkanShukeiMeisaiDs = rengetsuOutMeisaiDs
        rengetsuOutputData.NenkanShukeiGokeiDs = rengetsuOutGokeiDs
        rengetsuOutputData.OutputStyleDs = styleDs

        ' Lets the caller tell an empty report from one with data without inspecting the tables.
        If rengetsuOutputData.NenkanShukeiMeisaiDs.C_ZaiRengetsuOutputMeisai.Rows.Count = 0 Then
            rengetsuOutputData.OutputDataFlg = False
        Else
            rengetsuOutputData.OutputDataFlg = True
        End If

        Return rengetsuOutputData

    End Function

    ''' <summary>
    ''' 累計在高データよりデータの抽出
    ''' </summary>
    Private Function SelectZandakaData(ByVal zandakaData As CZaiKamokuZandakaData, _
                                       ByVal outKamokuCode As Integer, _
                                       ByVal outHojoKbn As Integer, _
                                       ByVal outHojoCodeFrom As String, _
                                       ByVal outHojoCodeTo As String, _
                                       ByVal shiteiKamokuCodeDs As CZaiShiteiKamokuCodeData) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()
        ' Builds a DataTable.Select filter that always starts with the account code, e.g.
        ' "KamokuCode = 101".
        Dim whereText As StringBuilder = New StringBuilder
        whereText.Append("KamokuCode = ")
        whereText.Append(outKamokuCode)

        Select Case outHojoKbn
            Case HojoKbnSubete
                ' Every row of the specified-code list adds a "HojoCode <> 'x'" term, so the
                ' listed sub-accounts are excluded; an empty list leaves only the account filter.
                If 0 < shiteiKamokuCodeDs.C_ZaiShiteiKamokuCode.Rows.Count Then '補助指定がある場合
                    For Each shiteiKamokuCodeDsRow As CZaiShiteiKamokuCodeData.C_ZaiShiteiKamokuCodeRow In shiteiKamokuCodeDs.C_ZaiShiteiKamokuCode

                        whereText.Append(" AND HojoCode <> '")
                        whereText.Append(shiteiKamokuCodeDsRow.KamokuCode)
                        whereText.Append("'")
                    Next
                End If
            Case HojoKbnHanni
                ' Quoted values compare as strings. With From "A01" and To "A09" the filter
                ' becomes "KamokuCode = 101 AND HojoCode >= 'A01' AND HojoCode <= 'A09'", followed
                ' by any exclusions.
                whereText.Append(" AND HojoCode >= '")
                whereText.Append(outHojoCodeFrom)
                whereText.Append("'")
                whereText.Append(" AND HojoCode <= '")
                whereText.Append(outHojoCodeTo)
                whereText.Append("'")
                If 0 < shiteiKamokuCodeDs.C_ZaiShiteiKamokuCode.Rows.Count Then
                    For Each shiteiKamokuCodeDsRow As CZaiShiteiKamokuCodeData.C_ZaiShiteiKamokuCodeRow In shiteiKamokuCodeDs.C_ZaiShiteiKamokuCode

                        whereText.Append(" AND HojoCode <> '")
                        whereText.Append(shiteiKamokuCodeDsRow.KamokuCode)
                        whereText.Append("'")
                    Next
                End If
            Case HojoKbnKamoku
                Dim KamokuMax As Integer
                Dim KamokuIndex As Integer
                ' The listed codes are joined with OR inside one parenthesis, closed after the
                ' last one. Codes 5 and 7 give "KamokuCode = 101 AND (HojoCode = '5' OR HojoCode =
                ' '7')"; an empty list keeps every sub-account of the account.
                If 0 < shiteiKamokuCodeDs.C_ZaiShiteiKamokuCode.Rows.Count Then
                    whereText.Append(" AND ")
                    whereText.Append("(")
                    KamokuMax = shiteiKamokuCodeDs.C_ZaiShiteiKamokuCode.Count - 1

                    For KamokuIndex = 0 To KamokuMax
                        whereText.Append("HojoCode = '")
                        whereText.Append(shiteiKamokuCodeDs.C_ZaiShiteiKamokuCode(KamokuIndex).KamokuCode.ToString)
                        whereText.Append("'")

                        If Not KamokuIndex = KamokuMax Then
                            whereText.Append(" OR ")
                        Else
                            whereText.Append(")")
                        End If
                    Next

                End If
            Case Else
                ' Raised for any sub-account mode other than 1, 2 or 3, before any data is
                ' selected.
                Throw New Pap05ArgumentException("範囲指定にエラーデータがあります。")
        End Select

        Dim dataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

        ' The result is an array of the original rows, not copies; order follows DataTable.Select
        ' without a sort expression.
        dataRow = CType(zandakaData.C_ZaiKamokuZandaka.Select(whereText.ToString), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

        Return dataRow
    End Function
    ''' <summary>
    ''' 年月確定済の科目・補助の在高情報に対し出力条件を適用させる
    ''' </summary>
    ''' <param name="zandakaDataRow">累計在高データ</param>
    ''' <param name="outTsuki">出力月</param>
    ''' <param name="kessanShiwake">出力仕訳区分<決算仕訳区分></param>
    ''' <param name="outType">出力タイプ</param>
    ''' <param name="outZeroKamoku">ゼロ在高の科目の出力</param>
    Private Function SelectZandakaDataValue(ByVal zandakaDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, _
                                            ByVal outTsuki As Integer, _
                                            ByVal kessanShiwake As Integer, _
                                            ByVal outType As Integer, _
                                            ByVal outZeroKamoku As Integer) _
                                            As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()


        Dim strColumn As String
        Dim strType As String

        Dim outputZenkiKessanKbn As Boolean
        Dim zandakaData As CZaiKamokuZandakaData

        ' Retained rows are gathered into this separate dataset by ImportRow, and the method
        ' returns rows of it, not of the input.
        zandakaData = New CZaiKamokuZandakaData

        'ゼロ残高作成
        If kessanShiwake = kessanShiwakeKbnFukumu Then    '決算仕訳区分：含む
            ' The suffix chooses between the plain columns and the KessanNashi columns. An invalid
            ' value throws here, before any row is examined.
            strColumn = String.Empty
        ElseIf kessanShiwake = kessanShiwakeKbnNashi Then '決算仕訳区分：含まない
            strColumn = KessanNashi
        Else
            Throw New Pap05ArgumentException("決算仕訳区分にエラーデータがあります。")
        End If

        ' Any type other than 1, 2 or 3, including 4 and 5, tests the Zandaka columns; MakeHeader
        ' later throws for types outside 1 to 5.
        If outType = OutTypeHasseiKbn Then

            strType = HasseiGaku

        ElseIf outType = OutTypeKarikataKbn Then

            strType = KarikataHasseiGaku

        ElseIf outType = OutTypeKashikataKbn Then

            strType = KashikataHasseiGaku

        Else
            strType = Zandaka
        End If

        For Each zandakaDataItemRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow In zandakaDataRow

            ' AndAlso binds tighter than OrElse. A row is tested for zeros when zero accounts are
            ' not output, or when it has HojoNaibuID 0 and SpaceHojoShiyoKbn is False; every other
            ' row is kept as is.
            If outZeroKamoku = OutZeroKamokuNoOutput OrElse _
                zandakaDataItemRow.SpaceHojoShiyoKbn = False AndAlso _
                zandakaDataItemRow.HojoNaibuID = SpaceHojoNaibuID Then

                outputZenkiKessanKbn = False
                ' A nonzero opening balance keeps the row without checking the months.
                If zandakaDataItemRow.KishuZandaka <> 0 Then '期首在高

                    outputZenkiKessanKbn = True
                End If

                If outputZenkiKessanKbn = False Then

                    ' With outTsuki 3, type 1 and mode 1, this reads HasseiGaku1KessanNashi, then
                    ' 2, then 3, and keeps the row at the first nonzero value. Output month 13
                    ' also reads the closing-period columns.
                    For tukiIndex As Integer = 1 To outTsuki

                        If NDec(zandakaDataItemRow(strType & tukiIndex.ToString & strColumn)) <> 0 Then
                            outputZenkiKessanKbn = True
                            Exit For
                        End If

                        ' For type 5 a month also counts as nonzero when its debit or credit
                        ' movement is nonzero, even if its balance is zero.
                        If outType = OutTypeKrKshZndkKbn Then

                            If NDec(zandakaDataItemRow(KarikataHasseiGakuM & tukiIndex.ToString & strColumn)) <> 0 OrElse _
                                NDec(zandakaDataItemRow(KashikataHasseiGakuM & tukiIndex.ToString & strColumn)) <> 0 Then
                                outputZenkiKessanKbn = True
                                Exit For
                            End If

                        End If

                    Next
                End If
            Else
                outputZenkiKessanKbn = True
            End If

            If outputZenkiKessanKbn = True Then
                ' ImportRow copies the row with its values into the new table, leaving the source
                ' table unchanged.
                zandakaData.C_ZaiKamokuZandaka.ImportRow(zandakaDataItemRow)
            End If
        Next

        ' Select with no filter returns every imported row, giving the caller an array of typed
        ' rows.
        Return CType(zandakaData.C_ZaiKamokuZandaka.Select, CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
    End Function
    ''' <summary>
    ''' 年間集計(Header)データ
    ''' </summary>
    ''' <returns>
    ''' <PARAM name="tsukisuData">月数データ</PARAM>
    ''' <PARAM name="jigyoNendoData">事業年度データ</PARAM>
    ''' <PARAM name="kamokuCode">科目コード</PARAM>
    ''' <PARAM name="outKamoku">出力科目</PARAM>
    ''' <PARAM name="kamokuHyojiName">科目表示名</PARAM>
    ''' <PARAM name="outTsuki">出力月</PARAM>
    ''' <PARAM name="outType">出力タイプ</PARAM>
    ''' <PARAM name="outTanni">出力単位</PARAM>
    ''' <PARAM name="bSPLKbn">取得した在高情報のBS・PL区分</PARAM>
    '''</returns>
    Private Function MakeHeader(ByVal tsukisuData As CZaiTsukisuData, _
                            ByVal jigyoNendoData() As ZaiFw6JigyoNendoData, _
                            ByVal kamokuCode As Integer, _
                            ByVal outKamokuName As String, _
                            ByVal kamokuHyojiName As String, _
                            ByVal outTsuki As Integer, _
                            ByVal outType As Integer, _
                            ByVal outTanni As Integer, _
                            ByVal bSPLKbn As String) As CZaiRengetsuOutputHeaderData

        Dim tsukis() As CZaiTsukisuData.C_ZaiTsukisuRow

        Dim teishutsuTsukiTsukiSu() As CZaiTsukisuData.C_ZaiTsukisuRow '提出日付用に必要な月数の取り出し用（件数によっては不一致になる可能性がある。）
        ' Finds the month row whose Tsukisu equals the output month, within month 13 and marked
        ' valid; the first match supplies the submission era, year and the Tsukisu column.
        tsukis = CType(tsukisuData.C_ZaiTsukisu.Select("Kikbn = " & KiKbnToki & " AND Tsukisu <= 13 AND YukoKbn = TRUE AND Tsukisu = " & outTsuki.ToString), CZaiTsukisuData.C_ZaiTsukisuRow())
        ' A missing or invalid output month stops the report here, before the details are built.
        If tsukis.Length = 0 Then
            Throw New Pap05ArgumentException("出力年月が取得できませんでした。")
        End If

        Dim zenkiJigyoKikan As DateUtil = New DateUtil

        Dim teishutsuTsukiGengo As JapaneseEra
        teishutsuTsukiGengo = zenkiJigyoKikan.ToJapaneseEra(tsukis(0).KikanTo)

        '実績事業年度の初日、末日を取得
        Dim fromJigyoNendoDate As Date
        Dim toJigyoNendoDate As Date

        ' The first fiscal-year entry with division 1 gives the start and end dates. If none
        ' matches, both dates stay at the Date default and are still converted.
        For Each jigyoNendoDataRow As ZaiFw6JigyoNendoData In jigyoNendoData
            If jigyoNendoDataRow.KiKbn = KiKbnToki Then '1=時季別
                fromJigyoNendoDate = jigyoNendoDataRow.FromJigyoNendo
                toJigyoNendoDate = jigyoNendoDataRow.ToJigyoNendo
                Exit For
            End If
        Next

        Dim fromJigyoGengo As JapaneseEra
        Dim toJigyoGengo As JapaneseEra
        Dim teishutsuTsuki As JapaneseEra

        fromJigyoGengo = zenkiJigyoKikan.ToJapaneseEra(fromJigyoNendoDate)
        toJigyoGengo = zenkiJigyoKikan.ToJapaneseEra(toJigyoNendoDate)

        '表示データ作成
        Dim rengetsuOutHeaderData As CZaiRengetsuOutputHeaderData
        Dim rengetsuOutHeaderRow As CZaiRengetsuOutputHeaderData.C_ZaiRengetsuOutputHeaderRow

        rengetsuOutHeaderData = New CZaiRengetsuOutputHeaderData
        rengetsuOutHeaderRow = rengetsuOutHeaderData.C_ZaiRengetsuOutputHeader.NewC_ZaiRengetsuOutputHeaderRow
        ' The title comes from the caller's account name, while KamokuName comes from the balance
        ' data with all spaces removed.
        rengetsuOutHeaderRow.KamokuCode = kamokuCode
        rengetsuOutHeaderRow.Title = outKamokuName
        rengetsuOutHeaderRow.KamokuName = DeleteSpace(kamokuHyojiName)
        rengetsuOutHeaderRow.FromJigyoNendoGG = fromJigyoGengo.Era
        rengetsuOutHeaderRow.FromJigyoNendoYY = fromJigyoGengo.Year
        rengetsuOutHeaderRow.FromJigyoNendoMM = fromJigyoGengo.Month
        rengetsuOutHeaderRow.FromJigyoNendoDD = fromJigyoGengo.Day

        rengetsuOutHeaderRow.TeishutsuGengo = teishutsuTsukiGengo.Era
        rengetsuOutHeaderRow.TeishutsuNen = teishutsuTsukiGengo.Year

        ' Any type outside 1 to 5 throws here, even though the earlier filtering accepted it.
        If outType = OutTypeHasseiKbn Then
            rengetsuOutHeaderRow.ShutsuryokuKbn = OutTypeHassei
        ElseIf outType = OutTypeKarikataKbn Then
            rengetsuOutHeaderRow.ShutsuryokuKbn = OutTypeKarikata
        ElseIf outType = OutTypeKashikataKbn Then
            rengetsuOutHeaderRow.ShutsuryokuKbn = OutTypeKashikata
        ElseIf outType = OutTypeZandakaKbn Then
            rengetsuOutHeaderRow.ShutsuryokuKbn = OutTypeZandaka
        ElseIf outType = OutTypeKrKshZndkKbn Then
            rengetsuOutHeaderRow.ShutsuryokuKbn = String.Empty
        Else
            Throw New Pap05ArgumentException("出力タイプにエラーデータがあります。")
        End If

        rengetsuOutHeaderRow.ToJigyoNendoGG = toJigyoGengo.Era
        rengetsuOutHeaderRow.ToJigyoNendoYY = toJigyoGengo.Year
        rengetsuOutHeaderRow.ToJigyoNendoMM = toJigyoGengo.Month
        rengetsuOutHeaderRow.ToJigyoNendoDD = toJigyoGengo.Day

        rengetsuOutHeaderRow.Tsukisu = tsukis(0).Tsukisu

        If outTanni = OutTanniYenKbn Then
            rengetsuOutHeaderRow.Tanni = OutTanniYen
        ElseIf outTanni = OutTaniSenYenKbn Then
            rengetsuOutHeaderRow.Tanni = OutTaniSenYen
        End If

        ' Selects the valid months numbered 12 or lower and not past the output month; these rows
        ' fill the per-month headings and are reused when choosing TeishutsuTsuki.
        teishutsuTsukiTsukiSu = CType(tsukisuData.C_ZaiTsukisu.Select("KiKbn = " & KiKbnToki & " AND Tsukisu <= 12 AND YukoKbn = TRUE AND Tsukisu <= " & outTsuki.ToString), CZaiTsukisuData.C_ZaiTsukisuRow())

        '月名NULLセット
        rengetsuOutHeaderRow.NEra1 = DBNull.Value
        rengetsuOutHeaderRow.NNen1 = DBNull.Value
        rengetsuOutHeaderRow.NTsuki1 = DBNull.Value

        rengetsuOutHeaderRow.NEra2 = DBNull.Value
        rengetsuOutHeaderRow.NNen2 = DBNull.Value
        rengetsuOutHeaderRow.NTsuki2 = DBNull.Value

        rengetsuOutHeaderRow.NEra3 = DBNull.Value
        rengetsuOutHeaderRow.NNen3 = DBNull.Value
        rengetsuOutHeaderRow.NTsuki3 = DBNull.Value

        rengetsuOutHeaderRow.NEra4 = DBNull.Value
        rengetsuOutHeaderRow.NNen4 = DBNull.Value
        rengetsuOutHeaderRow.NTsuki4 = DBNull.Value

        rengetsuOutHeaderRow.NEra5 = DBNull.Value
        rengetsuOutHeaderRow.NNen5 = DBNull.Value
        rengetsuOutHeaderRow.NTsuki5 = DBNull.Value

        rengetsuOutHeaderRow.NEra6 = DBNull.Value
        rengetsuOutHeaderRow.NNen6 = DBNull.Value
        rengetsuOutHeaderRow.NTsuki6 = DBNull.Value

        rengetsuOutHeaderRow.NEra7 = DBNull.Value
        rengetsuOutHeaderRow.NNen7 = DBNull.Value
        rengetsuOutHeaderRow.NTsuki7 = DBNull.Value

        rengetsuOutHeaderRow.NEra8 = DBNull.Value
        rengetsuOutHeaderRow.NNen8 = DBNull.Value
        rengetsuOutHeaderRow.NTsuki8 = DBNull.Value

        rengetsuOutHeaderRow.NEra9 = DBNull.Value
        rengetsuOutHeaderRow.NNen9 = DBNull.Value
        rengetsuOutHeaderRow.NTsuki9 = DBNull.Value

        rengetsuOutHeaderRow.NEra10 = DBNull.Value
        rengetsuOutHeaderRow.NNen10 = DBNull.Value
        rengetsuOutHeaderRow.NTsuki10 = DBNull.Value

        rengetsuOutHeaderRow.NEra11 = DBNull.Value
        rengetsuOutHeaderRow.NNen11 = DBNull.Value
        rengetsuOutHeaderRow.NTsuki11 = DBNull.Value

        rengetsuOutHeaderRow.NEra12 = DBNull.Value
        rengetsuOutHeaderRow.NNen12 = DBNull.Value
        rengetsuOutHeaderRow.NTsuki12 = DBNull.Value

        ' Each selected month fills its own Era, Nen and Tsuki columns from its period end date.
        ' Months not selected keep whatever the new row holds, and the detail and total logic
        ' reads those Nen columns to blank the month.
        For Each teishutsuTsukiRow As CZaiTsukisuData.C_ZaiTsukisuRow In teishutsuTsukiTsukiSu
            Select Case teishutsuTsukiRow.Tsukisu
                Case 1
                    teishutsuTsuki = zenkiJigyoKikan.ToJapaneseEra(teishutsuTsukiRow.KikanTo)
                    rengetsuOutHeaderRow.Era1 = teishutsuTsuki.Era
                    rengetsuOutHeaderRow.Nen1 = teishutsuTsuki.Year
                    rengetsuOutHeaderRow.Tsuki1 = teishutsuTsukiRow.Tsuki

                Case 2
                    teishutsuTsuki = zenkiJigyoKikan.ToJapaneseEra(teishutsuTsukiRow.KikanTo)
                    rengetsuOutHeaderRow.Era2 = teishutsuTsuki.Era
                    rengetsuOutHeaderRow.Nen2 = teishutsuTsuki.Year
                    rengetsuOutHeaderRow.Tsuki2 = teishutsuTsukiRow.Tsuki

                Case 3
                    teishutsuTsuki = zenkiJigyoKikan.ToJapaneseEra(teishutsuTsukiRow.KikanTo)
                    rengetsuOutHeaderRow.Era3 = teishutsuTsuki.Era
                    rengetsuOutHeaderRow.Nen3 = teishutsuTsuki.Year
                    rengetsuOutHeaderRow.Tsuki3 = teishutsuTsukiRow.Tsuki

                Case 4
                    teishutsuTsuki = zenkiJigyoKikan.ToJapaneseEra(teishutsuTsukiRow.KikanTo)
                    rengetsuOutHeaderRow.Era4 = teishutsuTsuki.Era
                    rengetsuOutHeaderRow.Nen4 = teishutsuTsuki.Year
                    rengetsuOutHeaderRow.Tsuki4 = teishutsuTsukiRow.Tsuki

                Case 5
                    teishutsuTsuki = zenkiJigyoKikan.ToJapaneseEra(teishutsuTsukiRow.KikanTo)
                    rengetsuOutHeaderRow.Era5 = teishutsuTsuki.Era
                    rengetsuOutHeaderRow.Nen5 = teishutsuTsuki.Year
                    rengetsuOutHeaderRow.Tsuki5 = teishutsuTsukiRow.Tsuki

                Case 6
                    teishutsuTsuki = zenkiJigyoKikan.ToJapaneseEra(teishutsuTsukiRow.KikanTo)
                    rengetsuOutHeaderRow.Era6 = teishutsuTsuki.Era
                    rengetsuOutHeaderRow.Nen6 = teishutsuTsuki.Year
                    rengetsuOutHeaderRow.Tsuki6 = teishutsuTsukiRow.Tsuki

                Case 7
                    teishutsuTsuki = zenkiJigyoKikan.ToJapaneseEra(teishutsuTsukiRow.KikanTo)
                    rengetsuOutHeaderRow.Era7 = teishutsuTsuki.Era
                    rengetsuOutHeaderRow.Nen7 = teishutsuTsuki.Year
                    rengetsuOutHeaderRow.Tsuki7 = teishutsuTsukiRow.Tsuki

                Case 8
                    teishutsuTsuki = zenkiJigyoKikan.ToJapaneseEra(teishutsuTsukiRow.KikanTo)
                    rengetsuOutHeaderRow.Era8 = teishutsuTsuki.Era
                    rengetsuOutHeaderRow.Nen8 = teishutsuTsuki.Year
                    rengetsuOutHeaderRow.Tsuki8 = teishutsuTsukiRow.Tsuki

                Case 9
                    teishutsuTsuki = zenkiJigyoKikan.ToJapaneseEra(teishutsuTsukiRow.KikanTo)
                    rengetsuOutHeaderRow.Era9 = teishutsuTsuki.Era
                    rengetsuOutHeaderRow.Nen9 = teishutsuTsuki.Year
                    rengetsuOutHeaderRow.Tsuki9 = teishutsuTsukiRow.Tsuki

                Case 10
                    teishutsuTsuki = zenkiJigyoKikan.ToJapaneseEra(teishutsuTsukiRow.KikanTo)
                    rengetsuOutHeaderRow.Era10 = teishutsuTsuki.Era
                    rengetsuOutHeaderRow.Nen10 = teishutsuTsuki.Year
                    rengetsuOutHeaderRow.Tsuki10 = teishutsuTsukiRow.Tsuki

                Case 11
                    teishutsuTsuki = zenkiJigyoKikan.ToJapaneseEra(teishutsuTsukiRow.KikanTo)
                    rengetsuOutHeaderRow.Era11 = teishutsuTsuki.Era
                    rengetsuOutHeaderRow.Nen11 = teishutsuTsuki.Year
                    rengetsuOutHeaderRow.Tsuki11 = teishutsuTsukiRow.Tsuki

                Case 12
                    teishutsuTsuki = zenkiJigyoKikan.ToJapaneseEra(teishutsuTsukiRow.KikanTo)
                    rengetsuOutHeaderRow.Era12 = teishutsuTsuki.Era
                    rengetsuOutHeaderRow.Nen12 = teishutsuTsuki.Year
                    rengetsuOutHeaderRow.Tsuki12 = teishutsuTsukiRow.Tsuki
            End Select
        Next

        ' Only a balance-sheet account gets KishuOutKbn 1; an empty bSPLKbn, when no rows were
        ' found, gives 0.
        If bSPLKbn.Equals(BSPLKbnB) Then
            rengetsuOutHeaderRow.KishuOutKbn = KishuOutKbnOutput      '期首在高 出力する場合は 1
        Else
            rengetsuOutHeaderRow.KishuOutKbn = KishuOutKbnNoOuput     '　　　　　　　　　しない場合は 0
        End If

        ' The running total is shown only for a P account whose output type is not balance. For
        ' example, P with type 1 gives 1, P with type 4 gives 0, and B with any type gives 0.
        If bSPLKbn.Equals(BSPLKbnP) Then
            If outType = OutTypeZandakaKbn Then
                rengetsuOutHeaderRow.RuikeiOutKbn = RuikeiOutKbnNoOuput
            Else
                rengetsuOutHeaderRow.RuikeiOutKbn = RuikeiOutKbnOutput
            End If
        Else
            rengetsuOutHeaderRow.RuikeiOutKbn = RuikeiOutKbnNoOuput       '累計出力 "しない"（PL外）の場合は 0
        End If

        Dim tsukiCount As Integer
        ' When the output month's Tsuki is 13, the submission month is taken from the last row of
        ' the up-to-12 selection, e.g. with rows for months 1 to 12 it is month 12's Tsuki. An
        ' empty selection would index -1 and raise an exception.
        If tsukis(0).Tsuki = KessanTsuki Then       '出力月が、決算済の場合
            '「提出日付」は、決算修正で期末が変更になるため「出力月」から
            '逆算して確定する

            tsukiCount = teishutsuTsukiTsukiSu.Length - 1   '変更する場合（件数-1 により決算月まで逆算する）
            rengetsuOutHeaderRow.TeishutsuTsuki = teishutsuTsukiTsukiSu(tsukiCount).Tsuki

        Else
            rengetsuOutHeaderRow.TeishutsuTsuki = tsukis(0).Tsuki   '決算済で無い場合の「提出日付」月は、そのまま
        End If

        ' The header dataset holds exactly this one row, and MakeMeisai and MakeGokei read it as
        ' row 0.
        rengetsuOutHeaderData.C_ZaiRengetsuOutputHeader.AddC_ZaiRengetsuOutputHeaderRow(rengetsuOutHeaderRow)

        Return rengetsuOutHeaderData
    End Function
    ''' <summary>
    ''' 年間集計(出力明細)
    ''' </summary>
    Private Function MakeMeisai(ByVal headerData As CZaiRengetsuOutputHeaderData, _
                                ByVal meisaiRow As CZaiRengetsuOutputMeisaiData.C_ZaiRengetsuOutputMeisaiRow, _
                                ByVal zandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, _
                                ByVal kessanShiwake As Integer, _
                                ByVal outTsuki As Integer) As CZaiRengetsuOutputMeisaiData.C_ZaiRengetsuOutputMeisaiRow

        Dim tsukiIndex As Integer

        ' Copies the keys, the space-stripped sub-account name and the opening balance straight
        ' from the balance row.
        meisaiRow.KamokuCode = zandakaRow.KamokuCode
        meisaiRow.HojoCode = zandakaRow.HojoCode
        meisaiRow.HojoHyojiName = DeleteSpace(zandakaRow.HojoHyojiName)
        meisaiRow.KishuZandaka = zandakaRow.KishuZandaka

        '確定済月の計算処理項目にデータセットする
        '[Moth]年度月分の確定月として有効かを確認する
        For tsukiIndex = 1 To 12
            ' Months whose header Nen value is 0 get all four amounts set to DBNull; this is the
            ' marker SetTaniMeisaiData and MakeGokei check.
            If NInt(headerData.C_ZaiRengetsuOutputHeader(0).Item(Nen & tsukiIndex.ToString)) = 0 Then  '月数
                meisaiRow.Item(KarikataHasseiGakuM & tsukiIndex.ToString) = DBNull.Value '累計
                meisaiRow.Item(KashikataHasseiGakuM & tsukiIndex.ToString) = DBNull.Value
                meisaiRow.Item(HasseiGakuM & tsukiIndex.ToString) = DBNull.Value
                meisaiRow.Item(ZandakaM & tsukiIndex.ToString) = DBNull.Value
            ElseIf kessanShiwake = kessanShiwakeKbnFukumu Then '含む
                ' Mode 0 reads the plain month columns; NDec is applied to each value before
                ' storing it.
                meisaiRow.Item(KarikataHasseiGakuM & tsukiIndex.ToString) = NDec(zandakaRow.Item(KarikataHasseiGaku & tsukiIndex.ToString))
                meisaiRow.Item(KashikataHasseiGakuM & tsukiIndex.ToString) = NDec(zandakaRow.Item(KashikataHasseiGaku & tsukiIndex.ToString))
                meisaiRow.Item(HasseiGakuM & tsukiIndex.ToString) = NDec(zandakaRow.Item(HasseiGaku & tsukiIndex.ToString))
                meisaiRow.Item(ZandakaM & tsukiIndex.ToString) = NDec(zandakaRow.Item(Zandaka & tsukiIndex.ToString))
            ElseIf kessanShiwake = kessanShiwakeKbnNashi Then '含まない
                ' Mode 1 reads the same month from the KessanNashi columns, e.g.
                ' "HasseiGaku4KessanNashi".
                meisaiRow.Item(KarikataHasseiGakuM & tsukiIndex.ToString) = NDec(zandakaRow.Item(KarikataHasseiGaku & tsukiIndex.ToString & KessanNashi))
                meisaiRow.Item(KashikataHasseiGakuM & tsukiIndex.ToString) = NDec(zandakaRow.Item(KashikataHasseiGaku & tsukiIndex.ToString & KessanNashi))
                meisaiRow.Item(HasseiGakuM & tsukiIndex.ToString) = NDec(zandakaRow.Item(HasseiGaku & tsukiIndex.ToString & KessanNashi))
                meisaiRow.Item(ZandakaM & tsukiIndex.ToString) = NDec(zandakaRow.Item(Zandaka & tsukiIndex.ToString & KessanNashi))
            Else
                Throw New Pap05ArgumentException("決算仕訳区分にエラーデータがあります。")
            End If
        Next

        '第13月（決算月）の内容は・・・
        If headerData.C_ZaiRengetsuOutputHeader(0).Nen12 <> 0 AndAlso outTsuki = KessanTsuki Then

            ' When month 12 has a year and the output month is 13, the closing period is merged
            ' into month 12. For example, debit 100 in month 12 plus 20 in month 13 shows 120.
            If kessanShiwake = kessanShiwakeKbnFukumu Then
                meisaiRow.KarikataHasseiGaku12 += zandakaRow.KarikataHasseiGaku13

                meisaiRow.KashikataHasseiGaku12 += zandakaRow.KashikataHasseiGaku13

                meisaiRow.HasseiGaku12 += zandakaRow.HasseiGaku13

                ' A balance is a point-in-time figure, so month 12's balance is replaced by month
                ' 13's, not added to it.
                meisaiRow.Zandaka12 = zandakaRow.Zandaka13

            ElseIf kessanShiwake = kessanShiwakeKbnNashi Then
                meisaiRow.KarikataHasseiGaku12 += zandakaRow.KarikataHasseiGaku13KessanNashi

                meisaiRow.KashikataHasseiGaku12 += zandakaRow.KashikataHasseiGaku13KessanNashi

                meisaiRow.HasseiGaku12 += zandakaRow.HasseiGaku13KessanNashi

                meisaiRow.Zandaka12 = zandakaRow.Zandaka13KessanNashi
            Else
                Throw New Pap05ArgumentException("決算仕訳区分にエラーデータがあります。")
            End If

        End If
        '[tsuki]累計を取得する
        For tsukiIndex = 1 To outTsuki
            ' Running totals add the source months from 1 through the output month, taken from the
            ' balance row and not from the folded month 12, so month 13 counts once. With outTsuki
            ' 3 in mode 0, KarikataRuikei = KarikataHasseiGaku1 + 2 + 3.
            If kessanShiwake = kessanShiwakeKbnFukumu Then
                meisaiRow.KarikataRuikei += NDec(zandakaRow.Item(KarikataHasseiGaku & tsukiIndex.ToString))   '"累計"は12か月分を加算する
                meisaiRow.KashikataRuikei += NDec(zandakaRow.Item(KashikataHasseiGaku & tsukiIndex.ToString))
                meisaiRow.HasseiRuikei += NDec(zandakaRow.Item(HasseiGaku & tsukiIndex.ToString))
            ElseIf kessanShiwake = kessanShiwakeKbnNashi Then
                meisaiRow.KarikataRuikei += NDec(zandakaRow.Item(KarikataHasseiGaku & tsukiIndex.ToString & KessanNashi))   '"累計"は12か月分を加算する
                meisaiRow.KashikataRuikei += NDec(zandakaRow.Item(KashikataHasseiGaku & tsukiIndex.ToString & KessanNashi))
                meisaiRow.HasseiRuikei += NDec(zandakaRow.Item(HasseiGaku & tsukiIndex.ToString & KessanNashi))
            Else
                Throw New Pap05ArgumentException("決算仕訳区分にエラーデータがあります。")
            End If
        Next

        Return meisaiRow

    End Function
    ''' <summary>
    ''' 年間集計(出力集計)
    ''' </summary>
    Private Function MakeGokei(ByVal gokeiRow As CZaiRengetsuOutputGokeiData.C_ZaiRengetsuOutputGokeiRow, _
                            ByVal headerData As CZaiRengetsuOutputHeaderData, _
                            ByVal meisaiData As CZaiRengetsuOutputMeisaiData) As CZaiRengetsuOutputGokeiData.C_ZaiRengetsuOutputGokeiRow


        ' Sums every detail row into one total row; the caller only calls this with at least one
        ' detail, because row 0 supplies the account code.
        Dim tsukiMax As Integer = 12
        Dim tsukiIndex As Integer

        gokeiRow.KamokuCode = meisaiData.C_ZaiRengetsuOutputMeisai(0).KamokuCode

        For Each meisaiRow As CZaiRengetsuOutputMeisaiData.C_ZaiRengetsuOutputMeisaiRow In meisaiData.C_ZaiRengetsuOutputMeisai
            '期首在高は１年間の合計
            gokeiRow.KishuZandaka += meisaiRow.KishuZandaka

            ' Each month is summed only when the header's Nen value is nonzero. Two details with
            ' HasseiGaku1 of 300 and 200 give a total of 500.
            For tsukiIndex = 1 To tsukiMax
                If NInt(headerData.C_ZaiRengetsuOutputHeader(0).Item(Nen & tsukiIndex.ToString)) <> 0 Then '月数
                    gokeiRow.Item(KarikataHasseiGakuM & tsukiIndex.ToString) = NDec(gokeiRow.Item(KarikataHasseiGakuM & tsukiIndex.ToString)) _
                                                                        + NDec(meisaiRow.Item(KarikataHasseiGakuM & tsukiIndex.ToString))
                    gokeiRow.Item(KashikataHasseiGakuM & tsukiIndex.ToString) = NDec(gokeiRow.Item(KashikataHasseiGakuM & tsukiIndex.ToString)) _
                                                                        + NDec(meisaiRow.Item(KashikataHasseiGakuM & tsukiIndex.ToString))
                    gokeiRow.Item(HasseiGakuM & tsukiIndex.ToString) = NDec(gokeiRow.Item(HasseiGakuM & tsukiIndex.ToString)) _
                                                                        + NDec(meisaiRow.Item(HasseiGakuM & tsukiIndex.ToString))
                    gokeiRow.Item(ZandakaM & tsukiIndex.ToString) = NDec(gokeiRow.Item(ZandakaM & tsukiIndex.ToString)) _
                                                                        + NDec(meisaiRow.Item(ZandakaM & tsukiIndex.ToString))
                Else
                    ' Blank months stay DBNull in the total as well, matching the details, so the
                    ' unit conversion skips them.
                    gokeiRow.Item(KarikataHasseiGakuM & tsukiIndex.ToString) = DBNull.Value '累計
                    gokeiRow.Item(KashikataHasseiGakuM & tsukiIndex.ToString) = DBNull.Value
                    gokeiRow.Item(HasseiGakuM & tsukiIndex.ToString) = DBNull.Value
                    gokeiRow.Item(ZandakaM & tsukiIndex.ToString) = DBNull.Value
                End If
            Next
            ' Running totals are added row by row, as the opening balance is, with no month check.
            gokeiRow.KarikataRuikei += meisaiRow.KarikataRuikei
            gokeiRow.KashikataRuikei += meisaiRow.KashikataRuikei
            gokeiRow.HasseiRuikei += meisaiRow.HasseiRuikei

        Next

        Return gokeiRow
    End Function

    ''' <summary>
    ''' 単位の反映
    ''' </summary>
    Private Function SetTaniMeisaiData(ByVal mesaiData As CZaiRengetsuOutputMeisaiData) As CZaiRengetsuOutputMeisaiData
        ' Converts every non-null amount of each detail row from yen to thousands. Each value is
        ' divided by 1000 and the quotient is passed to Math.RoundDownAfterPoint with 0 digits;
        ' for example, 1,234,567 yen enters the rounding as 1234.567.
        Dim tsukiMax As Integer = 12
        Dim tsukiIndex As Integer


        For Each meisaiRow As CZaiRengetsuOutputMeisaiData.C_ZaiRengetsuOutputMeisaiRow In mesaiData.C_ZaiRengetsuOutputMeisai
            ' The opening balance is always converted, since MakeMeisai never sets it to DBNull.
            meisaiRow.KishuZandaka = Math.RoundDownAfterPoint(meisaiRow.KishuZandaka / 1000, 0)
            For tsukiIndex = 1 To tsukiMax
                ' Months MakeMeisai set to DBNull are left empty, as in yen output.
                If Not meisaiRow.IsNull(KarikataHasseiGakuM & tsukiIndex.ToString) Then
                    meisaiRow.Item(KarikataHasseiGakuM & tsukiIndex.ToString) = Math.RoundDownAfterPoint(NDec(meisaiRow.Item(KarikataHasseiGakuM & tsukiIndex.ToString)) / 1000, 0)
                    meisaiRow.Item(KashikataHasseiGakuM & tsukiIndex.ToString) = Math.RoundDownAfterPoint(NDec(meisaiRow.Item(KashikataHasseiGakuM & tsukiIndex.ToString)) / 1000, 0)
                    meisaiRow.Item(HasseiGakuM & tsukiIndex.ToString) = Math.RoundDownAfterPoint(NDec(meisaiRow.Item(HasseiGakuM & tsukiIndex.ToString)) / 1000, 0)
                    meisaiRow.Item(ZandakaM & tsukiIndex.ToString) = Math.RoundDownAfterPoint(NDec(meisaiRow.Item(ZandakaM & tsukiIndex.ToString)) / 1000, 0)
                End If

            Next
            ' Running totals are rounded from their yen sums, not summed from rounded months.
            meisaiRow.KarikataRuikei = Math.RoundDownAfterPoint(meisaiRow.KarikataRuikei / 1000, 0)
            meisaiRow.KashikataRuikei = Math.RoundDownAfterPoint(meisaiRow.KashikataRuikei / 1000, 0)
            meisaiRow.HasseiRuikei = Math.RoundDownAfterPoint(meisaiRow.HasseiRuikei / 1000, 0)
        Next
        Return mesaiData
    End Function
    ''' <summary>
    ''' 単位の反映
    ''' </summary>
    Private Function SetTaniGokeiData(ByVal gokeiData As CZaiRengetsuOutputGokeiData) As CZaiRengetsuOutputGokeiData
        Dim tsukiMax As Integer = 12
        Dim tsukiIndex As Integer

        ' Applies the same divide-by-1000 rounding to the total row, independently of the details.
        For Each gokeiRow As CZaiRengetsuOutputGokeiData.C_ZaiRengetsuOutputGokeiRow In gokeiData.C_ZaiRengetsuOutputGokei '件数分のループ
            gokeiRow.KishuZandaka = Math.RoundDownAfterPoint(gokeiRow.KishuZandaka / 1000, 0)
            For tsukiIndex = 1 To tsukiMax '月数分のループ
                ' MakeGokei sets all four amounts of a month to DBNull together, so checking the
                ' debit column alone decides for the whole month.
                If Not gokeiRow.IsNull(KarikataHasseiGakuM & tsukiIndex.ToString) Then
                    gokeiRow.Item(KarikataHasseiGakuM & tsukiIndex.ToString) = Math.RoundDownAfterPoint(NDec(gokeiRow.Item(KarikataHasseiGakuM & tsukiIndex.ToString)) / 1000, 0)
                    gokeiRow.Item(KashikataHasseiGakuM & tsukiIndex.ToString) = Math.RoundDownAfterPoint(NDec(gokeiRow.Item(KashikataHasseiGakuM & tsukiIndex.ToString)) / 1000, 0)
                    gokeiRow.Item(HasseiGakuM & tsukiIndex.ToString) = Math.RoundDownAfterPoint(NDec(gokeiRow.Item(HasseiGakuM & tsukiIndex.ToString)) / 1000, 0)
                    gokeiRow.Item(ZandakaM & tsukiIndex.ToString) = Math.RoundDownAfterPoint(NDec(gokeiRow.Item(ZandakaM & tsukiIndex.ToString)) / 1000, 0)
                End If
            Next

            gokeiRow.KarikataRuikei = Math.RoundDownAfterPoint(gokeiRow.KarikataRuikei / 1000, 0)
            gokeiRow.KashikataRuikei = Math.RoundDownAfterPoint(gokeiRow.KashikataRuikei / 1000, 0)
            gokeiRow.HasseiRuikei = Math.RoundDownAfterPoint(gokeiRow.HasseiRuikei / 1000, 0)
        Next
        Return gokeiData
    End Function

    ''' <summary>
    ''' スペースを削除
    ''' </summary>
    Private Function DeleteSpace(ByVal target As String) As String
        ' Removes both half-width spaces and full-width ideographic spaces anywhere in the text,
        ' not just at the ends. A Nothing argument raises NullReferenceException.
        target = target.Replace(" ", "")
        target = target.Replace("　", "")
        Return target
    End Function

End Class
