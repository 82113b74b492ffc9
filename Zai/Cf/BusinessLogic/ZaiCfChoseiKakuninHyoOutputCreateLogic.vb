' Builds the data set for one confirmation report from the totals that
' ZaiCfChoseiKamokuLogic.ChoseiKamokuCalc returns. CreateReportData reads four things: the output
' style, the basic info that holds the calculation period, the input-category names and the step
' 2.5 category names. It hands the period to MakeHeader, and hands the totals and both name tables
' to MakeMeisai. The detail amounts are then cut down to thousands when tanni is 1. The result
' carries the style, header, detail, report number and a flag telling whether any detail row
' exists. Each call builds new data sets, and the class keeps nothing between calls.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports Jalnorex.Ixvorio.Zai.Cf.Data.CZaiCfChoseiKakuninHyoOutputMeisai
Imports Jalnorex.Ixvorio.Zai.Cf.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess


<ClassVersion("1.2.0")> _
Public Class ZaiCfChoseiKakuninHyoOutputCreateLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Report用のデータを作成します
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns>ZaiCfChoseiKakuninHyoOutputResultData</returns>
    ''' <remarks></remarks>
    Public Function CreateReportData( _
       ByVal userContext As UserContextData _
       , ByVal tanni As Integer _
       , ByVal shutsuChohyo As Integer _
       ) As ZaiCfChoseiKakuninHyoOutputResultData

        '================================================================================
        ' XSDから基本調査項目D調査項目合計データ取得
        '================================================================================
        Dim logic As ZaiCfChoseiKamokuLogic
        logic = New ZaiCfChoseiKamokuLogic
        Dim choseiKamokuInfoData As CZaiCfChoseiKamokuInfoData
        ' Each row of this result becomes exactly one detail row in MakeMeisai, so an empty result
        ' gives an empty report and OutputDataFlg False.
        choseiKamokuInfoData = logic.ChoseiKamokuCalc(userContext)

        '================================================================================
        ' 出力スタイル設定情報を取得する
        Dim zaiOutputStyleDac As ZaiOutputStyleDac
        zaiOutputStyleDac = New ZaiOutputStyleDac

        Dim zaiOutputStyleData As ZaiOutputStyleData
        ' The output style is not read here; it is only passed through to the result for the
        ' report.
        zaiOutputStyleData = CType(zaiOutputStyleDac.SelectInfo(userContext.JimushoID, _
                                                         userContext.Komonsaki.NaibuID), ZaiOutputStyleData)
        '================================================================================
        ' 基本情報
        Dim zaiBasicInfoData As ZaiBasicInfoData
        Dim zaiBasicInfoDac As ZaiBasicInfoDac
        zaiBasicInfoDac = New ZaiBasicInfoDac
        ' Basic info is used only for the calculation period, and only its first row is read
        ' below. An empty table makes the (0) index throw.
        zaiBasicInfoData = CType(zaiBasicInfoDac.SelectInfo(userContext.JimushoID, _
                                                      userContext.Komonsaki.NaibuID), ZaiBasicInfoData)
        '================================================================================
        ' 調整項目情報を取得する
        Dim zaiCFChoseiInputKbnNameData As ZaiCFChoseiInputKbnNameData
        Dim zaiCFChoseiInputKbnNameDac As ZaiCFChoseiInputKbnNameDac
        zaiCFChoseiInputKbnNameDac = New ZaiCFChoseiInputKbnNameDac
        ' MakeMeisai finds the input-category names in this table by ChoseiInputKbn through a
        ' DefaultView row filter.
        zaiCFChoseiInputKbnNameData = CType(zaiCFChoseiInputKbnNameDac.SelectInfo(userContext.JimushoID, _
                                                         userContext.Komonsaki.NaibuID), ZaiCFChoseiInputKbnNameData)

        '' 区分名称　ステップ2.5
        Dim SRkbn25 As ZaiKbnNameInfoData
        Dim logicKbn25 As New ZaiCfKbnNameInfoDac
        ' MakeMeisai matches this table's KbnNameItemID against each row's ChoseiKamokuKbn and
        ' uses only KbnNameItemName2.
        SRkbn25 = CType(logicKbn25.SelectInfoKbnName25(userContext.JimushoID), ZaiKbnNameInfoData)

        '================================================================================
        ' ヘッダー部分の作成
        Dim keikanFrom As DateTime = zaiBasicInfoData.M_ZaiBasicInfo(0).KeisanKikanFrom
        Dim KeikanTo As DateTime = zaiBasicInfoData.M_ZaiBasicInfo(0).KeisanKikanTo

        Dim headerData As CZaiCfChoseiKakuninHyoOutputHeader
        ' The header gets the same tanni value that drives the thousands step below, so the unit
        ' label and the amounts agree.
        headerData = MakeHeader(tanni, keikanFrom, KeikanTo)

        '================================================================================
        ' 明細部分を作成
        Dim meisaiData As CZaiCfChoseiKakuninHyoOutputMeisai
        ' shutsuChohyo picks which rows keep their amount inside MakeMeisai, and it is also stored
        ' in the result as the report number.
        meisaiData = MakeMeisai(choseiKamokuInfoData, zaiCFChoseiInputKbnNameData, SRkbn25, shutsuChohyo)

        '================================================================================
        '千円単位なら、単位未満は切り捨て
        Dim count As Integer
        count = meisaiData.C_ZaiCfChoseiKakuninHyoOutputMeisai.Rows.Count
        ' With tanni 1, each amount is divided by 1000 and rounded down to 0 decimals, so 123456
        ' becomes 123.456 and then 123. Any other tanni leaves the amounts as they are.
        If tanni = 1 Then
            For i As Integer = 0 To count - 1
                meisaiData.C_ZaiCfChoseiKakuninHyoOutputMeisai(i).Kingaku = Math.RoundDownAfterPoint(meisaiData.C_ZaiCfChoseiKakuninHyoOutputMeisai(i).Kingaku / 1000, 0)
            Next
        End If


        '================================================================================
        '   戻り値の作成
        Dim _result As ZaiCfChoseiKakuninHyoOutputResultData
        _result = New ZaiCfChoseiKakuninHyoOutputResultData

        ' 出力帳票番号
        _result.OutputChohyoDs = shutsuChohyo
        '出力スタイルデータ
        _result.OutputStyleDs = zaiOutputStyleData
        'ヘッダーデータ
        _result.ChoseiKakuninHyoOutputHeaderDs = headerData
        '明細データ
        _result.ChoseiKakuninHyoOutputMeisaiDs = meisaiData

        'Reportに渡すデータがあるのかどうかのフラグ設定
        If _result.ChoseiKakuninHyoOutputMeisaiDs.C_ZaiCfChoseiKakuninHyoOutputMeisai.Rows.Count = 0 Then
            _result.OutputDataFlg = False
        Else
            _result.OutputDataFlg = True
        End If

        '戻り値
        Return _result

    End Function
    ''' <summary>
    ''' ヘッダー部分を作成します
    ''' </summary>
    ''' <returns>CZaiCfChoseiKakuninHyoOutputHeader</returns>
    ''' <remarks></remarks>
    Private Function MakeHeader( _
       ByVal tanni As Integer _
       , ByVal kikanFrom As DateTime _
       , ByVal kikanTo As DateTime _
       ) As CZaiCfChoseiKakuninHyoOutputHeader

        ' Builds a header data set holding exactly one row, with the period start and end each
        ' split into era, year, month and day.
        Dim _result As New CZaiCfChoseiKakuninHyoOutputHeader
        Dim headerRow As CZaiCfChoseiKakuninHyoOutputHeader.C_ZaiCfChoseiKakuninHyoOutputHeaderRow
        headerRow = _result.C_ZaiCfChoseiKakuninHyoOutputHeader.NewC_ZaiCfChoseiKakuninHyoOutputHeaderRow

        Dim dateUtil As New DateUtil
        '算定基準日
        Dim fromkikan As JapaneseEra = dateUtil.ToJapaneseEra(kikanFrom)
        Dim tokikan As JapaneseEra = dateUtil.ToJapaneseEra(kikanTo)
        headerRow.FromJigyoNendoGGG = fromkikan.Era
        headerRow.FromJigyoNendoYY = fromkikan.Year
        headerRow.FromJigyoNendoMM = fromkikan.Month
        headerRow.FromJigyoNendoDD = fromkikan.Day
        headerRow.ToJigyoNendoGGG = tokikan.Era
        headerRow.ToJigyoNendoYY = tokikan.Year
        headerRow.ToJigyoNendoMM = tokikan.Month
        headerRow.ToJigyoNendoDD = tokikan.Day


        ' 単位
        If tanni = 0 Then
            headerRow.Tanni = "円"
        ElseIf tanni = 1 Then
            headerRow.Tanni = "千円"
        End If

        _result.C_ZaiCfChoseiKakuninHyoOutputHeader.AddC_ZaiCfChoseiKakuninHyoOutputHeaderRow(headerRow)

        Return _result

    End Function

    ''' <summary>
    ''' 明細部分を作成
    ''' </summary>
    ''' <param name="choseiKamokuInfoData"></param>
    ''' <returns></returns>
    ''' <remarks>2009/04/22現在、D調整計算も必要見積もり</remarks>
    Private Function MakeMeisai( _
       ByVal choseiKamokuInfoData As CZaiCfChoseiKamokuInfoData _
       , ByVal choseiInputKbnNameData As ZaiCFChoseiInputKbnNameData _
       , ByVal kbnNameInfoData As ZaiKbnNameInfoData _
       , ByVal shutsuChohyo As Integer _
       ) As CZaiCfChoseiKakuninHyoOutputMeisai

        ' Builds one detail row per totals row, in the totals' order, filling in the names from
        ' the two lookup tables.
        Dim _result As New CZaiCfChoseiKakuninHyoOutputMeisai

        Dim meisaiRow As CZaiCfChoseiKakuninHyoOutputMeisai.C_ZaiCfChoseiKakuninHyoOutputMeisaiRow
        meisaiRow = _result.C_ZaiCfChoseiKakuninHyoOutputMeisai.NewC_ZaiCfChoseiKakuninHyoOutputMeisaiRow


        Dim choseiInputKbnName As String
        For Each row As CZaiCfChoseiKamokuInfoData.C_ZaiCfChoseiKamokuInfoRow In choseiKamokuInfoData.C_ZaiCfChoseiKamokuInfo
            ' The filter is replaced on every pass, so the view holds only the name rows for this
            ' row's ChoseiInputKbn, and the first match is used.
            choseiInputKbnNameData.M_ZaiCFChoseiInputKbnName.DefaultView.RowFilter = "ChoseiInputKbn = " & row.ChoseiInputKbn
            ' Reset on every pass so that a category with no name row cannot inherit the name
            ' found for an earlier row.
            choseiInputKbnName = String.Empty

            If choseiInputKbnNameData.M_ZaiCFChoseiInputKbnName.DefaultView.Count > 0 Then
                choseiInputKbnName = NullReplace.NStr(choseiInputKbnNameData.M_ZaiCFChoseiInputKbnName.DefaultView.Item(0)("ChoseiInputKbnName"))
            End If

            meisaiRow = _result.C_ZaiCfChoseiKakuninHyoOutputMeisai.NewC_ZaiCfChoseiKakuninHyoOutputMeisaiRow
            meisaiRow.ChoseiInputKbn = row.ChoseiInputKbn
            ' For category 3 named X this gives "3.X". With no name row it gives "3.".
            meisaiRow.ChoseiInputKbnName = row.ChoseiInputKbn & "." & choseiInputKbnName
            meisaiRow.DisplayOrder = row.DisplayOrder
            meisaiRow.ChoseiKamokuCode = row.ChoseiKamokuCode
            meisaiRow.ChoseiKamokuName = row.ChoseiKamokuName

            ' A shutsuChohyo of 0 keeps every amount, and 1 keeps amounts only where
            ' ChoseiKamokuKbn is "0". Every other case writes 0, but the row is still added.
            If shutsuChohyo = 0 Then
                meisaiRow.Kingaku = row.Kingaku
            ElseIf shutsuChohyo = 1 AndAlso row.ChoseiKamokuKbn = "0" Then
                meisaiRow.Kingaku = row.Kingaku
            Else
                meisaiRow.Kingaku = 0
            End If

            ' ChoseiKamokuKbn is rewritten to its display name from KbnNameItemName2. With no
            ' match, the output column is left unassigned rather than holding the code.
            kbnNameInfoData.M_ZaiKbnNameInfo.DefaultView.RowFilter = "KbnNameItemID = " & row.ChoseiKamokuKbn
            If kbnNameInfoData.M_ZaiKbnNameInfo.DefaultView.Count > 0 Then
                meisaiRow.ChoseiKamokuKbn = NullReplace.NStr(kbnNameInfoData.M_ZaiKbnNameInfo.DefaultView.Item(0)("KbnNameItemName2"))
            End If
            ' Clearing the filter leaves the caller's table unfiltered once the lookup is done.
            kbnNameInfoData.M_ZaiKbnNameInfo.DefaultView.RowFilter = String.Empty

            meisaiRow.Biko = row.Biko
            meisaiRow.CfKamokuShukeiSaki = row.CfKamokuShukeiSaki
            _result.C_ZaiCfChoseiKakuninHyoOutputMeisai.AddC_ZaiCfChoseiKakuninHyoOutputMeisaiRow(meisaiRow)
        Next

        Return _result
    End Function

End Class
