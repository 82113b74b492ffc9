' Fills one fixed print layout with a budget management report: OutputEdit takes the report data
' from the output info, and PrintReport writes header fields and up to 53 numbered detail lines
' onto the form. The data object holds arrays of header and detail datasets, and HairetsuNumber
' picks which pair to print. The first output style row decides how negatives are shown. The form
' is opened inside PrintReport and always closed by OutputEdit, so PrintReport must only be
' reached through OutputEdit.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Ka.Data

Public Class ZaiKaYosanKanriFormSeizoOutputEdit
    Inherits ZaiFwEditBase

#Region "定数宣言"
    ''' <summary>
    ''' Layout name handed to FormOpen; it must match the form definition the engine loads.
    ''' </summary>
    Private Const FormName As String = "ZaiKaYosanKanriFormSeizoOutputEdit"
    ''' <summary>
    ''' Comma-separated layer list passed to LayerSet right after the form is opened.
    ''' </summary>
    Private Const SetLayer As String = "A,B"
    ''' <summary>
    ''' The ShosaiFugoKbn code "0" turns the negative-sign replacement flag off, "1" turns it on,
    ''' and any other code aborts the report.
    ''' </summary>
    Private Const MinusFugo As String = "0"
    Private Const SankakuFugo As String = "1"
#End Region

#Region "内部変数"
    ''' <summary>
    ''' The initial instance is replaced in OutputEdit before PrintReport reads any of its data.
    ''' </summary>
    Private m_ReportData As New ZaiKaYosanKanriFormOutputResultData
    ''' <summary>
    ''' First output style row; PrintReport reads ShosaiFugoKbn from it.
    ''' </summary>
    Private m_OutputStyleRow As Zai.Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow
    ''' <summary>
    ''' Set on each PrintReport call before any detail row is written, then passed as the last
    ''' argument to every detail-line format call; the header head-count fields are formatted
    ''' without it.
    ''' </summary>
    Private m_MinusReplacement As Boolean
#End Region

#Region "メソッド"
    ''' <summary>
    ''' 帳票出力
    ''' </summary>
    ''' <param name="report"></param>
    ''' <param name="info"></param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        Try
            ' If Customize holds another type, the cast throws InvalidCastException and nothing is
            ' printed, but the Finally block still runs.
            m_ReportData = CType(info.Customize, ZaiKaYosanKanriFormOutputResultData)
            ' Index 0 requires the style dataset to contain at least one row.
            m_OutputStyleRow = m_ReportData.OutputStyleDs.M_ZaiOutputStyle(0)

            Call PrintReport(report, info)

        Catch myException As Exception
            Throw

        Finally
            ' Runs on both the success and the failure path, so the engine's form is released even
            ' when PrintReport throws.
            report.FormClose()
        End Try

    End Sub

    ''' <summary>
    ''' PrintReport
    ''' </summary>
    ''' <param name="report"></param>
    ''' <param name="info"></param>
    ''' <remarks></remarks>
    Private Sub PrintReport(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        Dim CommonYosanKanriFormInfo As CZaiYosanKanriFormOutputHeaderData.C_ZaiYosanKanriFormOutputHeaderRow
        Dim CommonYosanKanriFormMeisaiTable As CZaiYosanKanriFormOutputMeisaiData.C_ZaiYosanKanriFormOutputMeisaiDataTable
        Dim CommonYosanKanriFormMeisaiRow As CZaiYosanKanriFormOutputMeisaiData.C_ZaiYosanKanriFormOutputMeisaiRow

        Try
            ' The same index selects both the detail dataset and the header dataset, so the two
            ' arrays must be aligned; only row 0 of the header table is used.
            Dim headNum As Integer = m_ReportData.HairetsuNumber

            CommonYosanKanriFormMeisaiTable = m_ReportData.YosanKanriFormMeisaiDs(headNum).C_ZaiYosanKanriFormOutputMeisai
            CommonYosanKanriFormInfo = m_ReportData.YosanKanriFormHeaderDs(headNum).C_ZaiYosanKanriFormOutputHeader(0)

            'マイナスの場合の符号によるフラグ設定
            If m_OutputStyleRow.ShosaiFugoKbn.Equals(MinusFugo) = True Then
                m_MinusReplacement = False

            ElseIf m_OutputStyleRow.ShosaiFugoKbn.Equals(SankakuFugo) = True Then
                m_MinusReplacement = True

            Else
                ' Thrown before FormOpen, so an unknown sign code stops the report before anything
                ' is drawn.
                Throw New Pap05ArgumentException("負の場合の符号表現にエラーデータがあります。")
            End If

            ' フォームオープン
            report.FormOpen(FormName, True)
            report.LayerSet(SetLayer)
            ColorSetting(report, info, ZaiFwConst.Category.Kanrihyo)

            ' 各種情報設定
            Call DrawInfo(report, info, info.ClassName, "", 0D, False)
            PositionSetting(report, info, info.ClassName)
            SetBoldAll(report)

            'ヘッダー情報
            report.Text("KomonsakiID", UserContext.Komonsaki.KomonsakiID)
            report.Text("KomonsakiName", UserContext.Komonsaki.Name)

            report.Text("FromJigyoNendoEra", CommonYosanKanriFormInfo.FromJigyoNendoEra)
            ' Years go through ReplaceGannen while era names are printed as they are; months and
            ' days are right-set to width 2 with "##".
            report.Text("FromJigyoNendoYY", ReplaceGannen(CommonYosanKanriFormInfo.FromJigyoNendoYY))
            report.Text("FromJigyoNendoMM", Strings.RSetFormat(CommonYosanKanriFormInfo.FromJigyoNendoMM, "##", 2))
            report.Text("FromJigyoNendoDD", Strings.RSetFormat(CommonYosanKanriFormInfo.FromJigyoNendoDD, "##", 2))
            report.Text("ToJigyoNendoEra", CommonYosanKanriFormInfo.ToJigyoNendoEra)
            report.Text("ToJigyoNendoYY", ReplaceGannen(CommonYosanKanriFormInfo.ToJigyoNendoYY))
            report.Text("ToJigyoNendoMM", Strings.RSetFormat(CommonYosanKanriFormInfo.ToJigyoNendoMM, "##", 2))
            report.Text("ToJigyoNendoDD", Strings.RSetFormat(CommonYosanKanriFormInfo.ToJigyoNendoDD, "##", 2))
            report.Text("TeishutsuEra", CommonYosanKanriFormInfo.TeishutsuEra)
            report.Text("TeishutsuNen", ReplaceGannen(CommonYosanKanriFormInfo.TeishutsuYear))
            report.Text("TeishutsuTsuki", Strings.RSetFormat(CommonYosanKanriFormInfo.TeishutsuMonth, "##", 2))
            report.Text("Tsukisu", CommonYosanKanriFormInfo.TeishutsuTsukiSu)

            ' A nonzero head count uses a pattern with forced "0.00" digits, while zero uses a
            ' pattern with no forced digits, so zero is not shown as "0.00" by the pattern.
            If CommonYosanKanriFormInfo.TogetsuSeizoNinzu <> 0 Then
                report.Text("TsukiNinzu", Strings.RSetFormat(CommonYosanKanriFormInfo.TogetsuSeizoNinzu, "##,##0.00", 9))
            Else
                report.Text("TsukiNinzu", Strings.RSetFormat(CommonYosanKanriFormInfo.TogetsuSeizoNinzu, "##,###.##", 9))
            End If

            If CommonYosanKanriFormInfo.HeikinSeizoNinzu <> 0 Then
                report.Text("HeikinNinzu", Strings.RSetFormat(CommonYosanKanriFormInfo.HeikinSeizoNinzu, "##,##0.00", 9))
            Else
                report.Text("HeikinNinzu", Strings.RSetFormat(CommonYosanKanriFormInfo.HeikinSeizoNinzu, "##,###.##", 9))
            End If

            ' Reused across rows; it is reassigned before each printed row uses it.
            Dim renban As String = String.Empty

            '明細
            For Each CommonYosanKanriFormMeisaiRow In CommonYosanKanriFormMeisaiTable

                ' Only rows whose HyoKbn is 2 are printed; all other rows are skipped, and the
                ' Renban range check is not applied to them.
                If CommonYosanKanriFormMeisaiRow.HyoKbn = 2 Then

                    ' 行連番は表示上1～53固定のため、データソース内の行連番によって設定する行を選択する
                    If 1 <= CommonYosanKanriFormMeisaiRow.Renban AndAlso CommonYosanKanriFormMeisaiRow.Renban <= 53 Then
                        renban = CommonYosanKanriFormMeisaiRow.Renban.ToString()
                    Else
                        Throw New Pap05ArgumentException("行連番にエラーデータがあります。")
                    End If

                    ' Field names are built with the line number, e.g. Renban 7 gives
                    ' "KamokuName(7)".
                    report.Text("KamokuName(" & renban & ")", CommonYosanKanriFormMeisaiRow.KamokuName)
                    report.Text("KamokuCode(" & renban & ")", CommonYosanKanriFormMeisaiRow.KamokuCode)
                    ' Cumulative amounts use width 19 with a forced final "0". Monthly increase
                    ' and decrease amounts use width 16 with no forced digit.
                    report.Text("ZenRuikeiKingaku(" & renban & ")", Strings.RSetFormat(CommonYosanKanriFormMeisaiRow.ZengetsuRuikei, "###,###,###,###,##0", 19, m_MinusReplacement))
                    report.Text("HasseiKingaku(" & renban & ")", Strings.RSetFormat(CommonYosanKanriFormMeisaiRow.TogetsuHassei, "####,###,###,###", 16, m_MinusReplacement))
                    report.Text("GenKingaku(" & renban & ")", Strings.RSetFormat(CommonYosanKanriFormMeisaiRow.TogetsuGensho, "####,###,###,###", 16, m_MinusReplacement))
                    report.Text("ToRuikeiKingaku(" & renban & ")", Strings.RSetFormat(CommonYosanKanriFormMeisaiRow.TogetsuRuikei, "###,###,###,###,##0", 19, m_MinusReplacement))

                    ' A negative sales ratio writes nothing to GenKoseihi. Zero and positive
                    ' values pick between the forced-digit and no-forced-digit patterns, as for
                    ' the head counts.
                    If 0 <= CommonYosanKanriFormMeisaiRow.UriageWariai Then
                        If CommonYosanKanriFormMeisaiRow.UriageWariai <> 0 Then
                            report.Text("GenKoseihi(" & renban & ")", Strings.RSetFormat(CommonYosanKanriFormMeisaiRow.UriageWariai, "#####0.00", 9, m_MinusReplacement))
                        Else
                            report.Text("GenKoseihi(" & renban & ")", Strings.RSetFormat(CommonYosanKanriFormMeisaiRow.UriageWariai, "######.##", 9, m_MinusReplacement))
                        End If
                    End If

                    report.Text("KoseigakuNin(" & renban & ")", Strings.RSetFormat(CommonYosanKanriFormMeisaiRow.HitoriHeikinTogetsu, "####,###,###,###", 16, m_MinusReplacement))
                    report.Text("KoseigakuRuiKeiNin(" & renban & ")", Strings.RSetFormat(CommonYosanKanriFormMeisaiRow.HitoriHeikinRuikei, "####,###,###,###", 16, m_MinusReplacement))
                    report.Text("NenYosan(" & renban & ")", Strings.RSetFormat(CommonYosanKanriFormMeisaiRow.NenkanYosan, "###,###,###,###", 15, m_MinusReplacement))

                    ' Same handling as the sales ratio: a negative budget ratio leaves the field
                    ' unwritten.
                    If 0 <= CommonYosanKanriFormMeisaiRow.YosanKoseihi Then
                        If CommonYosanKanriFormMeisaiRow.YosanKoseihi <> 0 Then
                            report.Text("YosanKoseihi(" & renban & ")", Strings.RSetFormat(CommonYosanKanriFormMeisaiRow.YosanKoseihi, "#####0.00", 9, m_MinusReplacement))
                        Else
                            report.Text("YosanKoseihi(" & renban & ")", Strings.RSetFormat(CommonYosanKanriFormMeisaiRow.YosanKoseihi, "######.##", 9, m_MinusReplacement))
                        End If
                    End If

                    report.Text("YosanZandaka(" & renban & ")", Strings.RSetFormat(CommonYosanKanriFormMeisaiRow.YosanZandaka, "###,###,###,###", 15, m_MinusReplacement))

                    ' Clamps the annual consumption rate to fit width 9. For example, 12345.6
                    ' prints 999999.99, -20000 prints -999999.99, and 85.25 prints as is; zero
                    ' uses the no-forced-digit pattern.
                    If CommonYosanKanriFormMeisaiRow.YosanShokaritsu < 10000 Then
                        If CommonYosanKanriFormMeisaiRow.YosanShokaritsu <= -10000 Then
                            report.Text("YosanWari(" & renban & ")", Strings.RSetFormat(-999999.99D, "#####0.00", 9, m_MinusReplacement))
                        ElseIf CommonYosanKanriFormMeisaiRow.YosanShokaritsu <> 0 Then
                            report.Text("YosanWari(" & renban & ")", Strings.RSetFormat(CommonYosanKanriFormMeisaiRow.YosanShokaritsu, "#####0.00", 9, m_MinusReplacement))
                        Else
                            report.Text("YosanWari(" & renban & ")", Strings.RSetFormat(CommonYosanKanriFormMeisaiRow.YosanShokaritsu, "######.##", 9, m_MinusReplacement))
                        End If
                    Else
                        report.Text("YosanWari(" & renban & ")", Strings.RSetFormat(999999.99D, "#####0.00", 9, m_MinusReplacement))
                    End If

                    report.Text("ToYosan(" & renban & ")", Strings.RSetFormat(CommonYosanKanriFormMeisaiRow.TogetsuYosan, "####,###,###", 12, m_MinusReplacement))
                    ' The property name TogetstuYosanSagaku is used as the data row defines it.
                    report.Text("YosanKei(" & renban & ")", Strings.RSetFormat(CommonYosanKanriFormMeisaiRow.TogetstuYosanSagaku, "####,###,###", 12, m_MinusReplacement))

                    ' Applies the same ±10000 clamp as the annual rate, here to the monthly
                    ' consumption rate.
                    If CommonYosanKanriFormMeisaiRow.TogetsuYosanShokaritsu < 10000 Then
                        If CommonYosanKanriFormMeisaiRow.TogetsuYosanShokaritsu <= -10000 Then
                            report.Text("ToYosanWari(" & renban & ")", Strings.RSetFormat(-999999.99D, "#####0.00", 9, m_MinusReplacement))
                        ElseIf CommonYosanKanriFormMeisaiRow.TogetsuYosanShokaritsu <> 0 Then
                            report.Text("ToYosanWari(" & renban & ")", Strings.RSetFormat(CommonYosanKanriFormMeisaiRow.TogetsuYosanShokaritsu, "#####0.00", 9, m_MinusReplacement))
                        Else
                            report.Text("ToYosanWari(" & renban & ")", Strings.RSetFormat(CommonYosanKanriFormMeisaiRow.TogetsuYosanShokaritsu, "######.##", 9, m_MinusReplacement))
                        End If
                    Else
                        report.Text("ToYosanWari(" & renban & ")", Strings.RSetFormat(999999.99D, "#####0.00", 9, m_MinusReplacement))
                    End If
                End If
            Next

            '条件出力
            report.Text("JimushoName", CommonYosanKanriFormInfo.JimushoName)

        Catch myException As Exception
            ' Rethrows the original exception unchanged so that OutputEdit's Finally closes the
            ' form and the caller sees the failure.
            Throw

        End Try

    End Sub
#End Region

End Class
