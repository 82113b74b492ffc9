' Fills one page of the budget-management form from the header and detail datasets chosen by the
' caller's HairetsuNumber. OutputEdit unpacks the shared result object from info.Customize, takes
' the first output-style row and hands off to PrintReport, closing the form afterwards even when
' printing fails. PrintReport first resolves how negatives are shown, then opens the form and
' applies layers, colours, rules, positions and bold before writing header, footer and detail
' fields, so those setup calls must come before any Text call. Detail rows land in numbered field
' slots taken from each row's Renban.
Option Strict On

Imports Jalnorex.Ixvorio.Zai.Ka.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library

Public Class ZaiKaYosanKanriFormEigyoOutputEdit
    Inherits ZaiFwEditBase

#Region "定数"
    '帳票定義体ファイル名
    Private Const FormName As String = "ZaiKaYosanKanriFormEigyoOutputEdit"
    'レイヤー指定
    Private Const SetLayer As String = "A,B"

    ''' <summary>
    ''' ShosaiFugoKbn value that leaves m_MinusReplacement False for the detail amounts.
    ''' </summary>
    Private Const MinusFugo As String = "0"
    ''' <summary>
    ''' ShosaiFugoKbn value that sets m_MinusReplacement True; any value other than these two aborts
    ''' PrintReport.
    ''' </summary>
    Private Const SankakuFugo As String = "1"

#End Region

#Region "メンバ"

    ''' <summary>
    ''' The New instance is overwritten in OutputEdit before any field is read.
    ''' </summary>
    Private m_ReportData As New ZaiKaYosanKanriFormOutputResultData()
    Private m_OutputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow
    ''' <summary>
    ''' Set once per PrintReport from ShosaiFugoKbn and passed to every detail RSetFormat call;
    ''' header and footer figures are formatted without it.
    ''' </summary>
    Private m_MinusReplacement As Boolean

#End Region

#Region "OutputEdit：出力処理"

    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        Try
            ' DirectCast throws if Customize holds another type, so callers must pass a
            ' ZaiKaYosanKanriFormOutputResultData.
            m_ReportData = DirectCast(info.Customize, ZaiKaYosanKanriFormOutputResultData)
            m_OutputStyleRow = m_ReportData.OutputStyleDs.M_ZaiOutputStyle(0)


            PrintReport(report, info)

        Catch ex As Exception
            Throw
        Finally
            ' Runs on success and on failure, including when the sign check throws before FormOpen
            ' is reached.
            report.FormClose()
        End Try
    End Sub



#End Region

#Region "PrintReport：帳票印刷メソッド"

    ''' <summary>
    ''' Expects OutputEdit to have loaded m_ReportData and m_OutputStyleRow already.
    ''' </summary>
    Private Sub PrintReport(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        Try

            ' Reused across loop iterations; each printed row overwrites it only after its range
            ' check passes.
            Dim Renban As String
            Dim hairetsu As Integer

            '帳票データ作成
            'エラーデータ作成
            Dim errHeader As CZaiYosanKanriFormOutputHeaderData.C_ZaiYosanKanriFormOutputHeaderRow
            ' These hold the header row and detail table for the selected index that feed every
            ' field below.
            Dim errMeisai As CZaiYosanKanriFormOutputMeisaiData.C_ZaiYosanKanriFormOutputMeisaiDataTable
            Dim errMeisaiRow As CZaiYosanKanriFormOutputMeisaiData.C_ZaiYosanKanriFormOutputMeisaiRow

            'エラーデータセット

            hairetsu = m_ReportData.HairetsuNumber

            ' HairetsuNumber must index both the detail and header dataset lists; only the first
            ' header row is used.
            errMeisai = m_ReportData.YosanKanriFormMeisaiDs(hairetsu).C_ZaiYosanKanriFormOutputMeisai
            errHeader = m_ReportData.YosanKanriFormHeaderDs(hairetsu).C_ZaiYosanKanriFormOutputHeader(0)

            ' Checked before FormOpen so an invalid sign setting stops the page before anything is
            ' drawn.
            If m_OutputStyleRow.ShosaiFugoKbn.Equals(MinusFugo) Then
                m_MinusReplacement = False

            ElseIf m_OutputStyleRow.ShosaiFugoKbn.Equals(SankakuFugo) Then
                m_MinusReplacement = True
            Else
                Throw New Pap05ArgumentException("負の場合の符号表現にエラーデータがあります。")
            End If


            'フォームオープン
            report.FormOpen(FormName, True)
            'レイヤーセット
            report.LayerSet(SetLayer)

            'カラー設定
            ColorSetting(report, info, ZaiFwConst.Category.None)

            '罫線情報取得・描画
            DrawInfo(report, info, info.ClassName, "", 0, False)

            'ポジションセッティング
            PositionSetting(report, info, info.ClassName)

            '全設定項目を太字に
            SetBoldAll(report)

            'ヘッダーデータ=====================================================
            '顧問先データ
            report.Text("KomonsakiID", UserContext.Komonsaki.KomonsakiID)
            report.Text("KomonsakiName", UserContext.Komonsaki.Name)


            '事業年度開始
            report.Text("FromJigyoNendoEra", errHeader.FromJigyoNendoEra)
            ' Years go through ReplaceGannen, while months and days are right-aligned
            ' two-character fields.
            report.Text("FromJigyoNendoYY", ReplaceGannen(errHeader.FromJigyoNendoYY))
            report.Text("FromJigyoNendoMM", RSetFormat(errHeader.FromJigyoNendoMM, "##", 2))
            report.Text("FromJigyoNendoDD", RSetFormat(errHeader.FromJigyoNendoDD, "##", 2))

            '事業年度終了
            report.Text("ToJigyoNendoEra", errHeader.ToJigyoNendoEra)
            report.Text("ToJigyoNendoYY", ReplaceGannen(errHeader.ToJigyoNendoYY))

            report.Text("ToJigyoNendoMM", RSetFormat(errHeader.ToJigyoNendoMM, "##", 2))
            report.Text("ToJigyoNendoDD", RSetFormat(errHeader.ToJigyoNendoDD, "##", 2))

            '提出年月日
            report.Text("TeishutsuEra", errHeader.TeishutsuEra)
            ' The submission date carries era, year and month only; no day field is written.
            report.Text("TeishutsuNen", ReplaceGannen(errHeader.TeishutsuYear))
            report.Text("TeishutsuTsuki", RSetFormat(errHeader.TeishutsuMonth, "##", 2))


            'フッターデータ=====================================================

            '対象月数
            report.Text("Tsukisu", errHeader.TeishutsuTsukiSu)

            '当月営業人数
            If errHeader.TogetsuEigyoNinzu <> 0 Then
                ' Non-zero head counts use a pattern with a mandatory leading zero and two
                ' decimals; zero takes a pattern with no mandatory digits.
                report.Text("TsukiNinzu", RSetFormat(errHeader.TogetsuEigyoNinzu, "##,##0.00", 9))
            Else
                '０の場合
                report.Text("TsukiNinzu", RSetFormat(errHeader.TogetsuEigyoNinzu, "##,###.##", 9))
            End If


            '平均営業人数
            If errHeader.HeikinEigyoNinzu <> 0 Then
                report.Text("HeikinNinzu", RSetFormat(errHeader.HeikinEigyoNinzu, "##,##0.00", 9))
            Else
                '０の場合
                report.Text("HeikinNinzu", RSetFormat(errHeader.HeikinEigyoNinzu, "##,###.##", 9))
            End If

            'メインデータ======================================================
            Renban = String.Empty

            ' Only rows with HyoKbn 1 are printed; every other row is skipped without error.
            For Each errMeisaiRow In errMeisai

                If errMeisaiRow.HyoKbn = 1 Then
                    '１ 売上原価明細表・製造原価明細表すべて出力の場合は
                    'すべてを出力する２ 売上原価明細表のみの場合
                    '売上原価明細のみを出力する。

                    '行連番セット

                    If errMeisaiRow.Renban >= 1 AndAlso errMeisaiRow.Renban <= 53 Then
                        ' Renban becomes the field suffix, so Renban 7 writes KamokuName(7) and
                        ' the other columns of slot 7; values outside 1 to 53 abort the whole
                        ' page.
                        Renban = errMeisaiRow.Renban.ToString

                    Else
                        ' Fields written for earlier rows stay on the open form; the exception
                        ' propagates and OutputEdit's Finally closes it.
                        Throw New Pap05ArgumentException("行連番にエラーデータがあります。")
                    End If

                    '科目名称
                    report.Text("KamokuName(" & Renban & ")", errMeisaiRow.KamokuName)

                    '科目コード
                    report.Text("KamokuCode(" & Renban & ")", errMeisaiRow.KamokuCode)
                    '前累計金額
                    report.Text("ZenRuikeiKingaku(" & Renban & ")", RSetFormat(errMeisaiRow.ZengetsuRuikei, "###,###,###,###,##0", 19, m_MinusReplacement))

                    '発生金額
                    report.Text("HasseiKingaku(" & Renban & ")", RSetFormat(errMeisaiRow.TogetsuHassei, "####,###,###,###", 16, m_MinusReplacement))


                    '減少金額
                    report.Text("GenKingaku(" & Renban & ")", RSetFormat(errMeisaiRow.TogetsuGensho, "####,###,###,###", 16, m_MinusReplacement))

                    '累計金額
                    report.Text("ToRuikeiKingaku(" & Renban & ")", RSetFormat(errMeisaiRow.TogetsuRuikei, "###,###,###,###,##0", 19, m_MinusReplacement))


                    '売上割合
                    If errMeisaiRow.UriageWariai <> 0 Then
                        report.Text("UriWariai(" & Renban & ")", RSetFormat(errMeisaiRow.UriageWariai, "#####0.00", 9, m_MinusReplacement))
                    Else
                        '０の場合
                        report.Text("UriWariai(" & Renban & ")", RSetFormat(errMeisaiRow.UriageWariai, "######.##", 9, m_MinusReplacement))
                    End If

                    '平均発生額
                    report.Text("HeikinKingaku(" & Renban & ")", RSetFormat(errMeisaiRow.HeikinHasseiGaku, "####,###,###,###", 16, m_MinusReplacement))
                    '１人平均発生額（当月）
                    report.Text("HasseiKingakuNin(" & Renban & ")", RSetFormat(errMeisaiRow.HitoriHeikinTogetsu, "####,###,###,###", 16, m_MinusReplacement))

                    '１人平均発生額（累計）
                    report.Text("RuikeiKingakuNin(" & Renban & ")", RSetFormat(errMeisaiRow.HitoriHeikinRuikei, "####,###,###,###", 16, m_MinusReplacement))

                    '年間予算
                    report.Text("YosanGaku(" & Renban & ")", RSetFormat(errMeisaiRow.NenkanYosan, "####,###,###", 12, m_MinusReplacement))


                    '予算割合
                    If errMeisaiRow.YosanShokaritsu < 10000 Then

                        ' Ratios at or beyond 10000 in either direction are clamped: New
                        ' Decimal(999999, 0, 0, sign, 2) is 9999.99 with scale 2, so 12000 prints
                        ' as 9999.99 and -15000 as -9999.99, keeping the value inside the
                        ' 9-character field.
                        If errMeisaiRow.YosanShokaritsu <= -10000 Then
                            '-10000以下の場合
                            report.Text("YosanWariai(" & Renban & ")", RSetFormat(New Decimal(999999, 0, 0, True, 2), "#####0.00", 9, m_MinusReplacement))

                        ElseIf errMeisaiRow.YosanShokaritsu <> 0 Then
                            '-10000を超え、0じゃない時
                            report.Text("YosanWariai(" & Renban & ")", RSetFormat(errMeisaiRow.YosanShokaritsu, "#####0.00", 9, m_MinusReplacement))
                        Else
                            'Zeroの場合
                            report.Text("YosanWariai(" & Renban & ")", RSetFormat(errMeisaiRow.YosanShokaritsu, "######.##", 9, m_MinusReplacement))
                        End If
                    Else

                        '10000以上の時

                        report.Text("YosanWariai(" & Renban & ")", RSetFormat(New Decimal(999999, 0, 0, False, 2), "#####0.00", 9, m_MinusReplacement))
                    End If

                    '予算残高
                    report.Text("YosanZandaka(" & Renban & ")", RSetFormat(errMeisaiRow.YosanZandaka, "###,###,###,###", 15, m_MinusReplacement))

                    '平均予算配分額
                    report.Text("YosanHaibunGaku(" & Renban & ")", RSetFormat(errMeisaiRow.HeikinYosanHaibunGaku, "####,###,###", 12, m_MinusReplacement))


                    '予算計
                    report.Text("YosanKei(" & Renban & ")", RSetFormat(errMeisaiRow.HeikinYosanSagaku, "####,###,###", 12, m_MinusReplacement))

                End If
            Next
            '事業所名
            report.Text("JimushoName", errHeader.JimushoName)


        Catch ex As Exception

            ' Exceptions propagate unchanged to OutputEdit, whose Finally closes the form.
            Throw
        End Try

    End Sub
#End Region

End Class
