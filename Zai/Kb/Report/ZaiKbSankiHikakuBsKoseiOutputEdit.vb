'*******************************************************************************
'*
'* 作成日付/create date       ：2010/08/05
'*
'*******************************************************************************

Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Kb.Data

''' <summary>
''' Fills a three-period balance sheet composition report, one form per entry of the
''' GraphImageDataHolder list passed in info.Customize. OutputEdit hands straight to PrintReport.
''' For each entry, PrintReport casts BaseData to ZaiKb2SankiHikakuBsKoseiData and reads its header
''' table, its detail table and the first style row. It then opens a form, draws the frame and
''' positions through the inherited DrawInfo and PositionSetting, and places the chart image, title
''' and period headers. After that it writes one numbered set of amount, ratio and change fields per
''' detail row. FormOpen and FormClose must pair up for each entry, and the existFormData flag lets
''' the Finally block close a form that an exception left open.
''' </summary>
Public Class ZaiKbSankiHikakuBsKoseiOutputEdit
    Inherits ZaiFwEditBase
    ''' <summary>
    ''' Entry point called by the report engine; all work is done in PrintReport with the same
    ''' arguments.
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)
        PrintReport(report, info)
    End Sub

    ''' <summary>
    ''' Writes every entry of info.Customize into its own form on report, returns nothing and lets
    ''' any exception reach the caller after closing a form still open.
    ''' </summary>
    Private Sub PrintReport(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As OutputInfoItem)
        ' True only between an entry's FormOpen and its matching FormClose, so the Finally block
        ' can tell whether a form is still open.
        Dim existFormData As Boolean = False '出力対象レコード有無

        Try
            'AR帳票クラスIF
            Dim commonReport As New ZaiKbReportCommonUtil
            '共通クラス生成
            Dim _DateUtil As New DateUtil
            'データ取得
            Dim reportCollection As List(Of Framework.UI.GraphImageDataHolder) _
                                   = CType(info.Customize, List(Of Framework.UI.GraphImageDataHolder))
            '帳票データ設定
            Dim e_Data As ZaiKb2SankiHikakuBsKoseiData = Nothing
            Dim e_Header As CZaiKb2SankiHikakuBsKoseiHeaderData = Nothing
            Dim e_Detail As CZaiKb2SankiHikakuBsKoseiData = Nothing
            ' Only row 0 of the style table is read, so that table must have at least one row; its
            ' SankiBSKoseizuTanniKbn scales every amount and labels the unit, and its
            ' ShosaiFugoKbn decides KomaDisp.
            Dim e_Style As ZaiOutputStyleData.M_ZaiOutputStyleRow = Nothing
            Dim gengou As JapaneseEra
            'カンマ出力フラグ
            Dim KomaDisp As Boolean = False

            ' An empty list opens no form and writes nothing; otherwise each entry produces
            ' exactly one form.
            For reportListCount As Integer = 0 To reportCollection.Count - 1

                ' BaseData must hold a ZaiKb2SankiHikakuBsKoseiData, otherwise CType throws; that
                ' happens before FormOpen, while existFormData is False, so Finally closes
                ' nothing.
                e_Data = CType(reportCollection.Item(reportListCount).BaseData, ZaiKb2SankiHikakuBsKoseiData)
                e_Header = e_Data.Header
                e_Detail = e_Data.Data
                e_Style = e_Data.Style.M_ZaiOutputStyle(0)

                '内訳表記
                KomaDisp = commonReport.GetMinusReplacement(e_Style.ShosaiFugoKbn)

                'フォーム開始
                report.FormOpen("ZaiKbSankiHikakuBsKoseiOutputEdit", True)
                ' Set right after opening, so an exception anywhere in this entry leaves it True
                ' and Finally closes the form.
                existFormData = True

                'レイヤセット
                report.LayerSet("A,B")
                '外枠表示
                DrawInfo(report, info, info.ClassName, "", 0D, False)
                'Position設定
                PositionSetting(report, info, info.ClassName)

                'キャプチャ画像
                Dim subject1chartFilePath As String = String.Empty
                ' The shared Color setting picks the colour or the monochrome file of the first
                ' graph in this entry, so GraphImages needs at least one element.
                If Framework.Report.Engine.ReportCommonInfo.Instance.Color Then
                    '小計1(総計)総括部
                    subject1chartFilePath = reportCollection(reportListCount).GraphImages(0).GraphImagePath
                Else
                    '小計1(総計)総括部
                    subject1chartFilePath = reportCollection(reportListCount).GraphImages(0).GraphImagePath_Monochrome
                End If
                ' The chosen path goes through the inherited GetCorrectionChartImagePath, together
                ' with the data's default chart width and height, before it is bound to the
                ' Image01 field.
                report.ImagePath("Image01", GetCorrectionChartImagePath(subject1chartFilePath,
                        e_Data.DefaltChartWidth, e_Data.DefaltChartHeight))


                '*****************************
                '* タイトル
                '*****************************
                '顧問先ID
                report.Text("KomonsakiID", UserContext.Komonsaki.KomonsakiID)
                '顧問先
                report.Text("KomonsakiName", UserContext.Komonsaki.Name)

                '提出日
                gengou = _DateUtil.ToJapaneseEra(e_Header.C_ZaiKb2SankiHikakuBsKoseiHeader(0).HyojiJigyoNendo)
                ' ToJapaneseEra has split header row 0's date into era, year, month and day, each
                ' written to its own field; the year passes through ConvertGannen first.
                report.Text("TeishutsuGengo", gengou.Era)
                report.Text("TeishutsuNen", commonReport.ConvertGannen(gengou.Year))
                report.Text("TeishutsuTsuki", gengou.Month)
                report.Text("TeishutsuHi", gengou.Day)

                '現在/期間 区分
                report.Text("GenzaiKbn", e_Header.C_ZaiKb2SankiHikakuBsKoseiHeader(0).HyojiKbnText)

                '単位
                report.Text("Tanni", commonReport.GetYenTanni(e_Style.SankiBSKoseizuTanniKbn))

                'ヘッダー
                report.Text("DateZenzenki", e_Header.C_ZaiKb2SankiHikakuBsKoseiHeader(0).HyojiHeaderZenzenki)
                ' The three column headers come ready-made from header row 0, in the order two
                ' periods back, previous period and current period, matching field suffixes 1, 2
                ' and 3 below.
                report.Text("DateZenki", e_Header.C_ZaiKb2SankiHikakuBsKoseiHeader(0).HyojiHeaderZenki)
                report.Text("DateToki", e_Header.C_ZaiKb2SankiHikakuBsKoseiHeader(0).HyojiHeaderToki)

                '*****************************
                '* 一覧
                '*****************************
                'Index
                Dim strIndex As String = String.Empty
                '項目名
                Dim decimalKamokuMei As Decimal = Nothing
                ' Decimal = Nothing starts these at 0; every one is overwritten for each row
                ' before it is used, so no value carries over between rows.
                Dim stringKamokuMei As String = String.Empty
                '前々期　金額
                Dim decimalZenzenkiKingaku As Decimal = Nothing
                Dim StringZenzenkiKingaku As String = String.Empty
                '前々期　構成比
                Dim decimalZenzenkiKoseiHi As Decimal = Nothing
                Dim StringZenzenkiKoseiHi As String = String.Empty
                '前期　金額
                Dim decimalZennenKingaku As Decimal = Nothing
                Dim StringZennenKingaku As String = String.Empty
                '前期　構成比
                Dim decimalZenkiKoseiHi As Decimal = Nothing
                Dim StringZenkiKoseiHi As String = String.Empty
                '前期　期末比
                Dim decimalZenkiZenkiHi As Decimal = Nothing
                Dim StringZenkiZenkiHi As String = String.Empty
                '前期　増減
                Dim decimalZenkiZogen As Decimal = Nothing
                Dim StringZenkiZogen As String = String.Empty
                '前々期　期末比
                Dim decimalZenzenkiZenkiHi As Decimal = Nothing
                Dim StringZenzenkiZenkiHi As String = String.Empty
                '前々期　増減
                Dim decimalZenzenkiZogen As Decimal = Nothing
                Dim StringZenzenkiZogen As String = String.Empty

                ' All detail rows are sorted by KomokuShikibetsuID ascending, and that order
                ' decides which numbered field set each item lands in.
                Dim dataRows() As CZaiKb2SankiHikakuBsKoseiData.C_ZaiKb2SankiHikakuBsKoseiRow =
                    CType(e_Detail.C_ZaiKb2SankiHikakuBsKosei.Select("", "KomokuShikibetsuID ASC"), CZaiKb2SankiHikakuBsKoseiData.C_ZaiKb2SankiHikakuBsKoseiRow())

                '帳票出力
                For mCount As Integer = 0 To dataRows.Length - 1

                    'Index
                    strIndex = String.Format("{0:00}", mCount + 1)

                    '項目名
                    report.Text("KamokuName#" + strIndex, commonReport.ReplaceSpace(dataRows(mCount).HyojiName))

                    '前々期　金額
                    decimalZenzenkiKingaku = commonReport.ConvertTanniKingaku(dataRows(mCount).ZenzennenKingaku, e_Style.SankiBSKoseizuTanniKbn)
                    ' The earliest period's amount is first scaled by the unit code; the pattern
                    ' ends in 0, so a zero amount still prints a digit, and RSetFormat gets width
                    ' 19 and KomaDisp with it.
                    StringZenzenkiKingaku = Framework.Library.Strings.RSetFormat(decimalZenzenkiKingaku, "###,###,###,###,##0", 19, KomaDisp)
                    ' Field names are the base name plus "#" and the two-digit index: the first
                    ' sorted row (mCount 0) fills Kingaku1#01, and the tenth row fills
                    ' Kingaku1#10.
                    report.Text("Kingaku1#" + strIndex, StringZenzenkiKingaku)

                    '前々期　構成比
                    decimalZenzenkiKoseiHi = dataRows(mCount).ZenzenkiKoseiHi

                    ' As .NET custom formats, "######.##" has no required digit, so zero yields no
                    ' digits, while "#####0.00" forces one integer digit and two decimals, so 0.5
                    ' prints as 0.50 and 12.345 as 12.35.
                    If decimalZenzenkiKoseiHi = 0 Then
                        StringZenzenkiKoseiHi = Framework.Library.Strings.RSetFormat(decimalZenzenkiKoseiHi, "######.##", 9, KomaDisp)
                    Else
                        StringZenzenkiKoseiHi = Framework.Library.Strings.RSetFormat(decimalZenzenkiKoseiHi, "#####0.00", 9, KomaDisp)
                    End If
                    ' Ratios are written as stored, without ConvertTanniKingaku, so the unit
                    ' setting never changes them.
                    report.Text("Koseihi1#" + strIndex, StringZenzenkiKoseiHi)

                    '前期　金額
                    decimalZennenKingaku = commonReport.ConvertTanniKingaku(dataRows(mCount).ZennenKingaku, e_Style.SankiBSKoseizuTanniKbn)
                    ' Previous-period amount, scaled and formatted the same way as Kingaku1.
                    StringZennenKingaku = Framework.Library.Strings.RSetFormat(decimalZennenKingaku, "###,###,###,###,##0", 19, KomaDisp)
                    report.Text("Kingaku2#" + strIndex, StringZennenKingaku)

                    '前期　構成比
                    decimalZenkiKoseiHi = dataRows(mCount).ZenkiKoseiHi

                    ' Same zero and nonzero split as the earlier ratio column.
                    If decimalZenkiKoseiHi = 0 Then
                        StringZenkiKoseiHi = Framework.Library.Strings.RSetFormat(decimalZenkiKoseiHi, "######.##", 9, KomaDisp)
                    Else
                        StringZenkiKoseiHi = Framework.Library.Strings.RSetFormat(decimalZenkiKoseiHi, "#####0.00", 9, KomaDisp)
                    End If
                    report.Text("Koseihi2#" + strIndex, StringZenkiKoseiHi)

                    '前年　期末比
                    decimalZenkiZenkiHi = dataRows(mCount).ZenkiZenkiHi

                    ' Period-end ratios have fields only for the previous and current periods
                    ' (suffixes 2 and 3); the earliest column has none.
                    If decimalZenkiZenkiHi = 0 Then
                        StringZenkiZenkiHi = Framework.Library.Strings.RSetFormat(decimalZenkiZenkiHi, "######.##", 9, KomaDisp)
                    Else
                        StringZenkiZenkiHi = Framework.Library.Strings.RSetFormat(decimalZenkiZenkiHi, "#####0.00", 9, KomaDisp)
                    End If
                    report.Text("Zenkihi2#" + strIndex, StringZenkiZenkiHi)

                    '前年　増減
                    decimalZenkiZogen = commonReport.ConvertTanniKingaku(dataRows(mCount).ZenkiZenkiHiZogenGaku, e_Style.SankiBSKoseizuTanniKbn)
                    ' Unlike the amount pattern, this one has no trailing 0, so a zero change
                    ' prints no digits instead of 0; the change is scaled by the unit code first.
                    StringZenkiZogen = Framework.Library.Strings.RSetFormat(decimalZenkiZogen, "###,###,###,###,###", 19, KomaDisp)
                    report.Text("Zogen2#" + strIndex, StringZenkiZogen)

                    '今期　金額
                    decimalKamokuMei = commonReport.ConvertTanniKingaku(dataRows(mCount).Kingaku, e_Style.SankiBSKoseizuTanniKbn)
                    ' The current-period amount goes to suffix 3, the last column.
                    stringKamokuMei = Framework.Library.Strings.RSetFormat(decimalKamokuMei, "###,###,###,###,##0", 19, KomaDisp)
                    report.Text("Kingaku3#" + strIndex, stringKamokuMei)

                    '今期　構成比
                    decimalZenzenkiKoseiHi = dataRows(mCount).KoseiHi
                    ' The variables used for the earliest period are reused here; their earlier
                    ' values were already written to Koseihi1 for this row, so overwriting them
                    ' does not change that field.
                    If decimalZenzenkiKoseiHi = 0 Then
                        StringZenzenkiKoseiHi = Framework.Library.Strings.RSetFormat(decimalZenzenkiKoseiHi, "######.##", 9, KomaDisp)
                    Else
                        StringZenzenkiKoseiHi = Framework.Library.Strings.RSetFormat(decimalZenzenkiKoseiHi, "#####0.00", 9, KomaDisp)
                    End If
                    report.Text("Koseihi3#" + strIndex, StringZenzenkiKoseiHi)

                    '今期　期末比
                    decimalZenzenkiZenkiHi = dataRows(mCount).ZenkiHi
                    If decimalZenzenkiZenkiHi = 0 Then
                        StringZenzenkiZenkiHi = Framework.Library.Strings.RSetFormat(decimalZenzenkiZenkiHi, "######.##", 9, KomaDisp)
                    Else
                        StringZenzenkiZenkiHi = Framework.Library.Strings.RSetFormat(decimalZenzenkiZenkiHi, "#####0.00", 9, KomaDisp)
                    End If
                    report.Text("Zenkihi3#" + strIndex, StringZenzenkiZenkiHi)

                    '今期　増減
                    decimalZenzenkiZogen = commonReport.ConvertTanniKingaku(dataRows(mCount).ZenkiHiZogenGaku, e_Style.SankiBSKoseizuTanniKbn)
                    ' Current-period change, scaled and formatted like Zogen2, so a zero change
                    ' also prints no digits here.
                    StringZenzenkiZogen = Framework.Library.Strings.RSetFormat(decimalZenzenkiZogen, "###,###,###,###,###", 19, KomaDisp)
                    report.Text("Zogen3#" + strIndex, StringZenzenkiZogen)


                Next

                'フォームクローズ
                report.FormClose()
                ' Cleared after a normal close so that Finally does not close this form a second
                ' time.
                existFormData = False
            Next

        Catch ex As Exception
            ' Rethrows the exception unchanged; the Finally block still runs before it leaves the
            ' method.
            Throw
        Finally
            ' True here only when an exception stopped an entry between FormOpen and FormClose, so
            ' the form is closed exactly once.
            If existFormData Then
                report.FormClose()
            End If
        End Try
    End Sub
End Class
