' Builds one report page for each entry in the graph-image list passed as info.Customize; each
' entry carries a ZaiKb2SankiTsukibetsuData holding header, detail rows and output style. For
' every page the form is opened and the fixed layers drawn. The code then writes the title, a
' colour or monochrome chart image, the client and fiscal-year header fields, twelve month labels
' and a total/average caption. These are followed by three rows of unit-converted amounts and two
' rows of ratios. printFlgA records that a form is open, so the Finally block closes it only when
' an exception interrupts a page.
Imports Jalnorex.Ixvorio.Framework.Library.JapaneseEra
Imports Jalnorex.Ixvorio.Framework.Library.Strings
Imports Jalnorex.Ixvorio.Framework.Report.Engine.EngineBase
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Framework.Report.Engine

''' <summary>
''' 三期集計月別表（交付決定額）
''' </summary>
''' <remarks></remarks>
Public Class ZaiKbSankiTsukibetsuOutputEdit
    Inherits ZaiFwEditBase


#Region " OutputEdit "

    ''' <summary>
    ''' All work is done in PrintReport. info.Customize must be a List(Of GraphImageDataHolder), and
    ''' each BaseData in it must be a ZaiKb2SankiTsukibetsuData; any other type makes the casts
    ''' throw.
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As OutputInfoItem)
        PrintReport(report, info)
    End Sub

#End Region

#Region " ◎メイン処理（PrintReport） "

    ''' <summary>
    ''' 「三期集計月別表（交付決定額）」のPDFファイル作成
    ''' </summary>
    ''' <param name="report"></param>
    ''' <param name="info"></param>
    ''' <remarks></remarks>
    Private Sub PrintReport(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As OutputInfoItem)

        ' True only between FormOpen and the normal FormClose of the current page. The Finally
        ' block relies on it to close a form left open by an exception, without closing a form
        ' that was already closed normally.
        Dim printFlgA As Boolean = False

        ' Any exception ends the whole run, not just the current page. Pages already finished stay
        ' closed, and only the interrupted page's form is closed in Finally.
        Try

            'ローカル変数定義
            Dim utilcom As New ZaiKbReportCommonUtil
            ' Its only output used below is the era conversion of the header's display fiscal
            ' year.
            Dim dateUtil As New Framework.Library.DateUtil

            'グラフイメージインスタンス
            Dim outputCustomize As List(Of GraphImageDataHolder) = CType(info.Customize, List(Of GraphImageDataHolder))

            '様式マスタDataSetインスタンス
            Dim datas As ZaiKb2SankiTsukibetsuData = Nothing
            ' Reassigned at the start of every page iteration, so nothing from one page carries
            ' into the next.
            Dim header As CZaiKb2SankiTsukibetsuHeaderData = Nothing
            Dim data As CZaiKb2SankiTsukibetsuData = Nothing
            ' Only row 0 of the style table is read. It supplies the sign setting, the unit code
            ' and the total/average code for the page.
            Dim outputStyleRow As M_ZaiOutputStyleRow = Nothing

            'JapanEraインスタンス
            'JapanEra構造体による変数定義
            Dim ja As Framework.Library.JapaneseEra = Nothing

            'ローカル変数定義
            Dim ShosaiFugoKbnFlag As Boolean = False

            '面単位に繰り返し        '月単位にメニュー設定 20130312
            For pageLoop As Integer = 0 To outputCustomize.Count - 1
                ' A BaseData that is not a ZaiKb2SankiTsukibetsuData throws InvalidCastException
                ' here. The Catch rethrows it, and no form has been opened yet for this page.
                datas = CType(outputCustomize(pageLoop).BaseData, ZaiKb2SankiTsukibetsuData)
                ' Every header field below comes from row 0 of this header table; any further
                ' header rows are ignored.
                header = datas.Header
                ' The detail table read further down; its rows are indexed by position, not by
                ' key.
                data = datas.Data
                '様式マスタDataSetインスタンス
                outputStyleRow = datas.Style.M_ZaiOutputStyle(0)

                '細分符号区分にて符号を変換する
                ShosaiFugoKbnFlag = utilcom.GetMinusReplacement(outputStyleRow.ShosaiFugoKbn)

                'フォームオープン
                report.FormOpen("ZaiKbSankiTsukibetsuOutputEdit", True)

                '2013.03.15 追加
                printFlgA = True
                'レイヤー指定
                report.LayerSet("A,B") '20130222

                '罫線・固定文字レイヤー
                DrawInfo(report, info, info.ClassName, "")
                '位置出し
                PositionSetting(report, info, info.ClassName)

                'タイトル
                report.Text("Title", "【" + header.C_ZaiKb2SankiTsukibetsuHeader(0).ChartName + "】")

                ' Only the first image of each page's GraphImages list is used. The color flag
                ' from ReportCommonInfo selects between the two paths of that image.
                Dim imagefilepath As String = String.Empty
                ' The colour path is chosen when the shared Color setting is on; in every other
                ' case the monochrome path is used.
                If ReportCommonInfo.Instance.Color = True Then
                    imagefilepath = outputCustomize(pageLoop).GraphImages(0).GraphImagePath '20130312
                Else
                    imagefilepath = outputCustomize(pageLoop).GraphImages(0).GraphImagePath_Monochrome '20130312
                End If
                ' The chart's default width and height from the page data are passed along with
                ' the path. What is placed in Image01 is whatever path GetCorrectionChartImagePath
                ' returns.
                report.ImagePath("Image01", GetCorrectionChartImagePath(imagefilepath, datas.DefaltChartWidth, datas.DefaltChartHeight))
                '項目に値をセット
                report.Text("KomonsakiID", UserContext.Komonsaki.KomonsakiID)        '交付先ID
                ' Client ID and name come from UserContext, not from the page data, so every page
                ' of one run shows the same client.
                report.Text("KomonsakiName", UserContext.Komonsaki.Name)    '交付先名

                '事業年度
                ja = dateUtil.ToJapaneseEra(header.C_ZaiKb2SankiTsukibetsuHeader(0).HyojiJigyoNendo)
                ' Era, year, month and day all come from the same conversion of HyojiJigyoNendo.
                ' Only the year is passed through ConvertGannen before printing.
                report.Text("TeishutsuGengo", ja.Era)
                report.Text("TeishutsuNen", utilcom.ConvertGannen(ja.Year))
                report.Text("TeishutsuTsuki", ja.Month)
                report.Text("TeishutsuHi", ja.Day)

                '表示単位
                report.Text("GenzaiKbn", header.C_ZaiKb2SankiTsukibetsuHeader(0).HyojiKbnText)      '現在区分

                '作表基準日時
                ja = dateUtil.ToJapaneseEra(header.C_ZaiKb2SankiTsukibetsuHeader(0).HyojiJigyoNendo)

                '単位（上下段）
                Dim tanni As String
                ' The same unit code drives both the printed unit caption and every
                ' ConvertTanniKingaku call in the amount rows, so the caption and the figures are
                ' always in step.
                tanni = outputStyleRow.TsukibetsuTanniKbn
                ' GetYenTanni turns the stored unit code into the caption text shown in the Tanni
                ' field.
                report.Text("Tanni", utilcom.GetYenTanni(tanni))

                '明細月
                report.Text("Tsuki01", header.C_ZaiKb2SankiTsukibetsuHeader(0).Tsuki1)
                ' Month labels Tsuki1 to Tsuki12 fill Tsuki01 to Tsuki12 in order. They head the
                ' columns whose cells are Kingaku01 to Kingaku12 and Taihi01 to Taihi12.
                report.Text("Tsuki02", header.C_ZaiKb2SankiTsukibetsuHeader(0).Tsuki2)
                report.Text("Tsuki03", header.C_ZaiKb2SankiTsukibetsuHeader(0).Tsuki3)
                report.Text("Tsuki04", header.C_ZaiKb2SankiTsukibetsuHeader(0).Tsuki4)
                report.Text("Tsuki05", header.C_ZaiKb2SankiTsukibetsuHeader(0).Tsuki5)
                report.Text("Tsuki06", header.C_ZaiKb2SankiTsukibetsuHeader(0).Tsuki6)
                report.Text("Tsuki07", header.C_ZaiKb2SankiTsukibetsuHeader(0).Tsuki7)
                report.Text("Tsuki08", header.C_ZaiKb2SankiTsukibetsuHeader(0).Tsuki8)
                report.Text("Tsuki09", header.C_ZaiKb2SankiTsukibetsuHeader(0).Tsuki9)
                report.Text("Tsuki10", header.C_ZaiKb2SankiTsukibetsuHeader(0).Tsuki10)
                report.Text("Tsuki11", header.C_ZaiKb2SankiTsukibetsuHeader(0).Tsuki11)
                report.Text("Tsuki12", header.C_ZaiKb2SankiTsukibetsuHeader(0).Tsuki12)

                '合計・平均区分
                If (outputStyleRow.TsukibetsuShukeiKbn.Equals("0")) Then
                    ' Code "0" captions the last column 合計 and "1" captions it 平均. Any other code
                    ' leaves the Gokei field unwritten.
                    report.Text("Gokei", "合計")
                ElseIf (outputStyleRow.TsukibetsuShukeiKbn.Equals("1")) Then
                    report.Text("Gokei", "平均")
                End If

                'データ行繰り返し1
                Dim dataRow1() As CZaiKb2SankiTsukibetsuData.C_ZaiKb2SankiTsukibetsuRow
                ' An empty filter returns every row of the table. The loops below read positions 0
                ' to 4, so fewer than five rows raises IndexOutOfRangeException partway through
                ' the page.
                dataRow1 = data.C_ZaiKb2SankiTsukibetsu.Select("")

                ' Each value/string pair holds only the current cell and is overwritten for every
                ' row; nothing accumulates across rows or pages.
                Dim Retsu01KomokumeiCode As String = String.Empty
                Dim Retsu01Kingaku01 As Decimal = 0
                Dim Retsu01Kingaku01Str As String = String.Empty
                Dim Retsu01Kingaku02 As Decimal = 0
                Dim Retsu01Kingaku02Str As String = String.Empty
                Dim Retsu01Kingaku03 As Decimal = 0
                Dim Retsu01Kingaku03Str As String = String.Empty
                Dim Retsu01Kingaku04 As Decimal = 0
                Dim Retsu01Kingaku04Str As String = String.Empty
                Dim Retsu01Kingaku05 As Decimal = 0
                Dim Retsu01Kingaku05Str As String = String.Empty
                Dim Retsu01Kingaku06 As Decimal = 0
                Dim Retsu01Kingaku06Str As String = String.Empty
                Dim Retsu01Kingaku07 As Decimal = 0
                Dim Retsu01Kingaku07Str As String = String.Empty
                Dim Retsu01Kingaku08 As Decimal = 0
                Dim Retsu01Kingaku08Str As String = String.Empty
                Dim Retsu01Kingaku09 As Decimal = 0
                Dim Retsu01Kingaku09Str As String = String.Empty
                Dim Retsu01Kingaku10 As Decimal = 0
                Dim Retsu01Kingaku10Str As String = String.Empty
                Dim Retsu01Kingaku11 As Decimal = 0
                Dim Retsu01Kingaku11Str As String = String.Empty
                Dim Retsu01Kingaku12 As Decimal = 0
                Dim Retsu01Kingaku12Str As String = String.Empty
                Dim Retsu01GokeiKingaku As Decimal = 0
                Dim Retsu01GokeiKingakuStr As String = String.Empty

                ' Two-digit row suffix appended to each field name after '#'.
                Dim curNo1 As String = String.Empty

                Dim rowIndex1 As Integer
                '交付決定額1〜3
                For rowIndex1 = 0 To 2
                    ' The suffix is rowIndex1 + 1 with a leading zero. For example, rowIndex1 = 0
                    ' gives "01", so month 1 of the first row goes to field "Kingaku01#01".
                    curNo1 = String.Format("{0:00}", rowIndex1 + 1)
                    ' Each monthly amount is scaled by the unit code first. It is then formatted
                    ' with a 13-digit, comma-grouped pattern at width 16, passing the sign flag
                    ' from the style row so every cell follows the same setting.
                    Retsu01Kingaku01 = utilcom.ConvertTanniKingaku(dataRow1(rowIndex1).Kingaku1, tanni)
                    Retsu01Kingaku01Str = Strings.RSetFormat(Retsu01Kingaku01, "####,###,###,###", 16, ShosaiFugoKbnFlag)
                    report.Text("Kingaku01#" + curNo1.ToString, Retsu01Kingaku01Str)
                    Retsu01Kingaku02 = utilcom.ConvertTanniKingaku(dataRow1(rowIndex1).Kingaku2, tanni)
                    Retsu01Kingaku02Str = Strings.RSetFormat(Retsu01Kingaku02, "####,###,###,###", 16, ShosaiFugoKbnFlag)
                    report.Text("Kingaku02#" + curNo1.ToString, Retsu01Kingaku02Str)
                    Retsu01Kingaku03 = utilcom.ConvertTanniKingaku(dataRow1(rowIndex1).Kingaku3, tanni)
                    Retsu01Kingaku03Str = Strings.RSetFormat(Retsu01Kingaku03, "####,###,###,###", 16, ShosaiFugoKbnFlag)
                    report.Text("Kingaku03#" + curNo1.ToString, Retsu01Kingaku03Str)
                    Retsu01Kingaku04 = utilcom.ConvertTanniKingaku(dataRow1(rowIndex1).Kingaku4, tanni)
                    Retsu01Kingaku04Str = Strings.RSetFormat(Retsu01Kingaku04, "####,###,###,###", 16, ShosaiFugoKbnFlag)
                    report.Text("Kingaku04#" + curNo1.ToString, Retsu01Kingaku04Str)
                    Retsu01Kingaku05 = utilcom.ConvertTanniKingaku(dataRow1(rowIndex1).Kingaku5, tanni)
                    Retsu01Kingaku05Str = Strings.RSetFormat(Retsu01Kingaku05, "####,###,###,###", 16, ShosaiFugoKbnFlag)
                    report.Text("Kingaku05#" + curNo1.ToString, Retsu01Kingaku05Str)
                    Retsu01Kingaku06 = utilcom.ConvertTanniKingaku(dataRow1(rowIndex1).Kingaku6, tanni)
                    Retsu01Kingaku06Str = Strings.RSetFormat(Retsu01Kingaku06, "####,###,###,###", 16, ShosaiFugoKbnFlag)
                    report.Text("Kingaku06#" + curNo1.ToString, Retsu01Kingaku06Str)
                    Retsu01Kingaku07 = utilcom.ConvertTanniKingaku(dataRow1(rowIndex1).Kingaku7, tanni)
                    Retsu01Kingaku07Str = Strings.RSetFormat(Retsu01Kingaku07, "####,###,###,###", 16, ShosaiFugoKbnFlag)
                    report.Text("Kingaku07#" + curNo1.ToString, Retsu01Kingaku07Str)
                    Retsu01Kingaku08 = utilcom.ConvertTanniKingaku(dataRow1(rowIndex1).Kingaku8, tanni)
                    Retsu01Kingaku08Str = Strings.RSetFormat(Retsu01Kingaku08, "####,###,###,###", 16, ShosaiFugoKbnFlag)
                    report.Text("Kingaku08#" + curNo1.ToString, Retsu01Kingaku08Str)
                    Retsu01Kingaku09 = utilcom.ConvertTanniKingaku(dataRow1(rowIndex1).Kingaku9, tanni)
                    Retsu01Kingaku09Str = Strings.RSetFormat(Retsu01Kingaku09, "####,###,###,###", 16, ShosaiFugoKbnFlag)
                    report.Text("Kingaku09#" + curNo1.ToString, Retsu01Kingaku09Str)
                    Retsu01Kingaku10 = utilcom.ConvertTanniKingaku(dataRow1(rowIndex1).Kingaku10, tanni)
                    Retsu01Kingaku10Str = Strings.RSetFormat(Retsu01Kingaku10, "####,###,###,###", 16, ShosaiFugoKbnFlag)
                    report.Text("Kingaku10#" + curNo1.ToString, Retsu01Kingaku10Str)
                    Retsu01Kingaku11 = utilcom.ConvertTanniKingaku(dataRow1(rowIndex1).Kingaku11, tanni)
                    Retsu01Kingaku11Str = Strings.RSetFormat(Retsu01Kingaku11, "####,###,###,###", 16, ShosaiFugoKbnFlag)
                    report.Text("Kingaku11#" + curNo1.ToString, Retsu01Kingaku11Str)
                    Retsu01Kingaku12 = utilcom.ConvertTanniKingaku(dataRow1(rowIndex1).Kingaku12, tanni)
                    Retsu01Kingaku12Str = Strings.RSetFormat(Retsu01Kingaku12, "####,###,###,###", 16, ShosaiFugoKbnFlag)
                    report.Text("Kingaku12#" + curNo1.ToString, Retsu01Kingaku12Str)
                    ' The last column reads GokeiHeikin, which is scaled by the same unit as the
                    ' monthly cells.
                    Retsu01GokeiKingaku = utilcom.ConvertTanniKingaku(dataRow1(rowIndex1).GokeiHeikin, tanni)   '合計額
                    ' The total uses a wider pattern than the months: 15 digits plus 4 commas at
                    ' width 19, against 13 digits plus 3 commas at width 16.
                    Retsu01GokeiKingakuStr = Strings.RSetFormat(Retsu01GokeiKingaku, "###,###,###,###,###", 19, ShosaiFugoKbnFlag)
                    report.Text("GokeiKingaku#" + curNo1.ToString, Retsu01GokeiKingakuStr)
                Next

                'データ行繰り返し2
                '交付決定額4〜5構成比
                Dim curNo2 As String = String.Empty


                ' Same per-cell reuse as the amount locals, but for the ratio rows. These values
                ' are never passed through the unit conversion.
                Dim Retsu02Taihi01 As Decimal = 0
                Dim Retsu02Taihi01Str As String = String.Empty
                Dim Retsu02Taihi02 As Decimal = 0
                Dim Retsu02Taihi02Str As String = String.Empty
                Dim Retsu02Taihi03 As Decimal = 0
                Dim Retsu02Taihi03Str As String = String.Empty
                Dim Retsu02Taihi04 As Decimal = 0
                Dim Retsu02Taihi04Str As String = String.Empty
                Dim Retsu02Taihi05 As Decimal = 0
                Dim Retsu02Taihi05Str As String = String.Empty
                Dim Retsu02Taihi06 As Decimal = 0
                Dim Retsu02Taihi06Str As String = String.Empty
                Dim Retsu02Taihi07 As Decimal = 0
                Dim Retsu02Taihi07Str As String = String.Empty
                Dim Retsu02Taihi08 As Decimal = 0
                Dim Retsu02Taihi08Str As String = String.Empty
                Dim Retsu02Taihi09 As Decimal = 0
                Dim Retsu02Taihi09Str As String = String.Empty
                Dim Retsu02Taihi10 As Decimal = 0
                Dim Retsu02Taihi10Str As String = String.Empty
                Dim Retsu02Taihi11 As Decimal = 0
                Dim Retsu02Taihi11Str As String = String.Empty
                Dim Retsu02Taihi12 As Decimal = 0
                Dim Retsu02Taihi12Str As String = String.Empty
                Dim Retsu02GokeiTaihi As Decimal = 0
                Dim Retsu02GokeiTaihiStr As String = String.Empty

                Dim rowIndex2 As Integer '20130322
                ' Rows 3 and 4 are the ratio rows. With the +1 suffix their fields are numbered
                ' "04" and "05", continuing after the amount rows "01" to "03".
                For rowIndex2 = 3 To 4
                    curNo2 = String.Format("{0:00}", rowIndex2 + 1)
                    ' Ratios come from the same Kingaku columns as the amounts but are printed
                    ' raw. A change to the unit setting therefore does not alter them.
                    Retsu02Taihi01 = dataRow1(rowIndex2).Kingaku1 '20130319
                    ' A zero ratio uses the 9-wide pattern without a mandatory digit or ％ sign.
                    ' Any non-zero ratio uses the 11-wide pattern with at least one integer digit,
                    ' two fixed decimals and a trailing ％.
                    If Retsu02Taihi01 = 0 Then
                        Retsu02Taihi01Str = Strings.RSetFormat(Retsu02Taihi01, "######.##", 9, ShosaiFugoKbnFlag)
                    Else
                        Retsu02Taihi01Str = Strings.RSetFormat(Retsu02Taihi01, "#####0.00％", 11, ShosaiFugoKbnFlag)
                    End If
                    report.Text("Taihi01#" + curNo2.ToString, Retsu02Taihi01Str) '構成比
                    Retsu02Taihi02 = dataRow1(rowIndex2).Kingaku2 '20130319
                    If Retsu02Taihi02 = 0 Then
                        Retsu02Taihi02Str = Strings.RSetFormat(Retsu02Taihi02, "######.##", 9, ShosaiFugoKbnFlag)
                    Else
                        Retsu02Taihi02Str = Strings.RSetFormat(Retsu02Taihi02, "#####0.00％", 11, ShosaiFugoKbnFlag)
                    End If
                    report.Text("Taihi02#" + curNo2.ToString, Retsu02Taihi02Str) '構成比
                    Retsu02Taihi03 = dataRow1(rowIndex2).Kingaku3 '20130319
                    If Retsu02Taihi03 = 0 Then
                        Retsu02Taihi03Str = Strings.RSetFormat(Retsu02Taihi03, "######.##", 9, ShosaiFugoKbnFlag)
                    Else
                        Retsu02Taihi03Str = Strings.RSetFormat(Retsu02Taihi03, "#####0.00％", 11, ShosaiFugoKbnFlag)
                    End If
                    report.Text("Taihi03#" + curNo2.ToString, Retsu02Taihi03Str) '構成比
                    Retsu02Taihi04 = dataRow1(rowIndex2).Kingaku4 '20130319
                    If Retsu02Taihi04 = 0 Then
                        Retsu02Taihi04Str = Strings.RSetFormat(Retsu02Taihi04, "######.##", 9, ShosaiFugoKbnFlag)
                    Else
                        Retsu02Taihi04Str = Strings.RSetFormat(Retsu02Taihi04, "#####0.00％", 11, ShosaiFugoKbnFlag)
                    End If
                    report.Text("Taihi04#" + curNo2.ToString, Retsu02Taihi04Str) '構成比
                    Retsu02Taihi05 = dataRow1(rowIndex2).Kingaku5 '20130319
                    If Retsu02Taihi05 = 0 Then
                        Retsu02Taihi05Str = Strings.RSetFormat(Retsu02Taihi05, "######.##", 9, ShosaiFugoKbnFlag)
                    Else
                        Retsu02Taihi05Str = Strings.RSetFormat(Retsu02Taihi05, "#####0.00％", 11, ShosaiFugoKbnFlag)
                    End If
                    report.Text("Taihi05#" + curNo2.ToString, Retsu02Taihi05Str) '構成比
                    Retsu02Taihi06 = dataRow1(rowIndex2).Kingaku6 '20130319
                    If Retsu02Taihi06 = 0 Then
                        Retsu02Taihi06Str = Strings.RSetFormat(Retsu02Taihi06, "######.##", 9, ShosaiFugoKbnFlag)
                    Else
                        Retsu02Taihi06Str = Strings.RSetFormat(Retsu02Taihi06, "#####0.00％", 11, ShosaiFugoKbnFlag)
                    End If
                    report.Text("Taihi06#" + curNo2.ToString, Retsu02Taihi06Str) '構成比
                    Retsu02Taihi07 = dataRow1(rowIndex2).Kingaku7 '20130319
                    If Retsu02Taihi07 = 0 Then
                        Retsu02Taihi07Str = Strings.RSetFormat(Retsu02Taihi07, "######.##", 9, ShosaiFugoKbnFlag)
                    Else
                        Retsu02Taihi07Str = Strings.RSetFormat(Retsu02Taihi07, "#####0.00％", 11, ShosaiFugoKbnFlag)
                    End If
                    report.Text("Taihi07#" + curNo2.ToString, Retsu02Taihi07Str) '構成比
                    Retsu02Taihi08 = dataRow1(rowIndex2).Kingaku8 '20130319
                    If Retsu02Taihi08 = 0 Then
                        Retsu02Taihi08Str = Strings.RSetFormat(Retsu02Taihi08, "######.##", 9, ShosaiFugoKbnFlag)
                    Else
                        Retsu02Taihi08Str = Strings.RSetFormat(Retsu02Taihi08, "#####0.00％", 11, ShosaiFugoKbnFlag)
                    End If
                    report.Text("Taihi08#" + curNo2.ToString, Retsu02Taihi08Str) '構成比
                    Retsu02Taihi09 = dataRow1(rowIndex2).Kingaku9 '20130319
                    If Retsu02Taihi09 = 0 Then
                        Retsu02Taihi09Str = Strings.RSetFormat(Retsu02Taihi09, "######.##", 9, ShosaiFugoKbnFlag)
                    Else
                        Retsu02Taihi09Str = Strings.RSetFormat(Retsu02Taihi09, "#####0.00％", 11, ShosaiFugoKbnFlag)
                    End If
                    report.Text("Taihi09#" + curNo2.ToString, Retsu02Taihi09Str) '構成比
                    Retsu02Taihi10 = dataRow1(rowIndex2).Kingaku10 '20130319
                    If Retsu02Taihi10 = 0 Then
                        Retsu02Taihi10Str = Strings.RSetFormat(Retsu02Taihi10, "######.##", 9, ShosaiFugoKbnFlag)
                    Else
                        Retsu02Taihi10Str = Strings.RSetFormat(Retsu02Taihi10, "#####0.00％", 11, ShosaiFugoKbnFlag)
                    End If
                    report.Text("Taihi10#" + curNo2.ToString, Retsu02Taihi10Str) '構成比
                    Retsu02Taihi11 = dataRow1(rowIndex2).Kingaku11 '20130319
                    If Retsu02Taihi11 = 0 Then
                        Retsu02Taihi11Str = Strings.RSetFormat(Retsu02Taihi11, "######.##", 9, ShosaiFugoKbnFlag)
                    Else
                        Retsu02Taihi11Str = Strings.RSetFormat(Retsu02Taihi11, "#####0.00％", 11, ShosaiFugoKbnFlag)
                    End If
                    report.Text("Taihi11#" + curNo2.ToString, Retsu02Taihi11Str) '構成比
                    Retsu02Taihi12 = dataRow1(rowIndex2).Kingaku12 '20130319
                    If Retsu02Taihi12 = 0 Then
                        Retsu02Taihi12Str = Strings.RSetFormat(Retsu02Taihi12, "######.##", 9, ShosaiFugoKbnFlag)
                    Else
                        Retsu02Taihi12Str = Strings.RSetFormat(Retsu02Taihi12, "#####0.00％", 11, ShosaiFugoKbnFlag)
                    End If
                    report.Text("Taihi12#" + curNo2.ToString, Retsu02Taihi12Str) '構成比
                    ' The total/average column of a ratio row follows the same zero and non-zero
                    ' rule as the monthly ratio cells.
                    Retsu02GokeiTaihi = dataRow1(rowIndex2).GokeiHeikin '20130319
                    If Retsu02GokeiTaihi = 0 Then
                        Retsu02GokeiTaihiStr = Strings.RSetFormat(Retsu02GokeiTaihi, "######.##", 9, ShosaiFugoKbnFlag)
                    Else
                        Retsu02GokeiTaihiStr = Strings.RSetFormat(Retsu02GokeiTaihi, "#####0.00％", 11, ShosaiFugoKbnFlag)
                    End If
                    report.Text("GokeiTaihi#" + curNo2.ToString, Retsu02GokeiTaihiStr) '構成比
                Next
                '2013.03.15
                report.FormClose()
                ' Cleared right after the normal close so that Finally does not close the same
                ' form a second time.
                printFlgA = False
            Next

        Catch ex As Exception
            ' Rethrows the original exception. The Finally block still runs first to close any
            ' form left open.
            Throw
        Finally
            'フォームクローズ
            If printFlgA Then
                ' Reached with the flag set only when an exception occurred after FormOpen and
                ' before the page's normal FormClose.
                report.FormClose()
            End If
        End Try

    End Sub

#End Region

End Class
