' Fills a header row for one output month from the user context and a month-count table.
' MakeHeaderData first selects the matching month-count rows into a class field. It then copies
' the Komonsaki code and name and converts three dates to Japanese-era parts: the business-year
' start, the business-year end and the selected row's KikanTo. Finally it sets the month-count
' label.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Kb.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic
Imports System.Text

Partial Public Class ZaiKbShikinguriJikokinyu1OutputCreateLogic
    Inherits BusinessLogicBase

#Region "プライベート定数"
#End Region

#Region "プライベート変数"

#End Region

#Region "プライベートメソッド"

    ''' <summary>
    ''' Fills the given header row in place and returns that same row.
    ''' </summary>
    Private Function MakeHeaderData( _
        ByVal userContext As UserContextData, _
        ByVal tsukisu As Integer, _
        ByVal tsukisuData As CZaiTsukisuData, _
        ByVal shikinguriJikokinyu1HeaderRow As CZaiShikinguriJikokinyu1HeaderData.C_ZaiShikinguriJikokinyu1HeaderRow) _
        As CZaiShikinguriJikokinyu1HeaderData.C_ZaiShikinguriJikokinyu1HeaderRow

        Dim sb As New StringBuilder()
        Dim dateUtil As New DateUtil

        Dim japaneseEra As JapaneseEra

        sb = New StringBuilder()

        '出力月(支出)
        sb.Append("KiKbn = 1")
        ' YukoKbn and KiKbn are both fixed at 1, and the Integer tsukisu is appended without
        ' quotes.
        sb.Append(" AND YukoKbn = 1")
        sb.Append(" AND Tsukisu = ")
        sb.Append(tsukisu)
        ' For month count 6 the filter reads "KiKbn = 1 AND YukoKbn = 1 AND Tsukisu = 6". The
        ' result goes into the class field, not a local.
        tsukisuDataRow = tsukisuData.C_ZaiTsukisu.Select(sb.ToString())

        '拠点コード・拠点名
        shikinguriJikokinyu1HeaderRow.NKomonsakiCode = userContext.Komonsaki.KomonsakiID
        ' Code and name both come from userContext.Komonsaki, so that object must be set before
        ' this call.
        shikinguriJikokinyu1HeaderRow.NKomonsakiName = userContext.Komonsaki.Name

        '事業年月管理開始
        japaneseEra = dateUtil.ToJapaneseEra(userContext.Komonsaki.FromJigyoNendo)
        shikinguriJikokinyu1HeaderRow.FromJigyoNendoEra = japaneseEra.Era
        shikinguriJikokinyu1HeaderRow.NFromJigyoNendoYear = japaneseEra.Year
        ' Only the year depends on the era, so month and day come straight from the date.
        shikinguriJikokinyu1HeaderRow.NFromJigyoNendoMonth = userContext.Komonsaki.FromJigyoNendo.Month
        shikinguriJikokinyu1HeaderRow.NFromJigyoNendoDay = userContext.Komonsaki.FromJigyoNendo.Day

        '事業年月管理終了
        japaneseEra = dateUtil.ToJapaneseEra(userContext.Komonsaki.ToJigyoNendo)
        shikinguriJikokinyu1HeaderRow.ToJigyoNendoEra = japaneseEra.Era
        shikinguriJikokinyu1HeaderRow.NToJigyoNendoYear = japaneseEra.Year
        shikinguriJikokinyu1HeaderRow.NToJigyoNendoMonth = userContext.Komonsaki.ToJigyoNendo.Month
        shikinguriJikokinyu1HeaderRow.NToJigyoNendoDay = userContext.Komonsaki.ToJigyoNendo.Day

        '今回年月
        japaneseEra = dateUtil.ToJapaneseEra(tsukisuDataRow(0).KikanTo)
        shikinguriJikokinyu1HeaderRow.OutputEra = japaneseEra.Era
        shikinguriJikokinyu1HeaderRow.NOutputNen = japaneseEra.Year
        ' Unlike the start and end dates, the output month is taken from the era conversion rather
        ' than from the date itself.
        shikinguriJikokinyu1HeaderRow.NOutputTsuki = japaneseEra.Month

        '月数
        If tsukisu <> 13 Then
            shikinguriJikokinyu1HeaderRow.OutputTsukisu = tsukisuDataRow(0).Tsukisu & "ヶ"
        Else
            shikinguriJikokinyu1HeaderRow.OutputTsukisu = "決算"
        End If

        Return shikinguriJikokinyu1HeaderRow
    End Function

#End Region

End Class
