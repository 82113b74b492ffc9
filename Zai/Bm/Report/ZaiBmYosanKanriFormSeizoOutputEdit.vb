' Draws one department's page of the budget management report from the detail rows with HyoKbn 2,
' the counterpart of the HyoKbn 1 page in ZaiBmYosanKanriFormEigyoOutputEdit. The caller sets
' HairetsuNumber on the ZaiBmYosanKanriFormOutputResultData in info.Customize to choose the header
' and detail sets. OutputEdit opens the form, applies layers, colour, fixed drawing, positions and
' bold, then writes the header. With OutputDataFlg it also writes the department fields, the Seizo
' headcounts and detail lines, whose columns include budget composition and two capped consumption
' rates. The form is closed in a Finally block once opened.
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 予算管理表_帳票出力 製造原価出力情報帳票定義クラス
''' </summary>
Public Class ZaiBmYosanKanriFormSeizoOutputEdit
    Inherits ZaiFwEditBase
    ' 宣言
    ' フォーム
    Private Const Form As String = "ZaiBmYosanKanriFormSeizoOutputEdit"
    ' レイヤ    
    ' 製造原価予算管理
    Private Const Layer As String = "A,B"

    ''' <summary>
    ''' The caller must set HairetsuNumber before each call; ZaiBmYosanKanriFormOutputEditControl
    ''' calls this only when SeizoOutputKbn is set.
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        Dim actualDataRow As ZaiBmYosanKanriFormOutputResultData = CType(info.Customize, ZaiBmYosanKanriFormOutputResultData)

        ' Header and detail sets come from parallel arrays at the same index and are read before
        ' the form opens, so a bad index fails with nothing drawn.
        Dim Header As CZaiBumonYosanKanriFormOutputHeaderData = actualDataRow.YosanKanriHeaderDs(actualDataRow.HairetsuNumber)
        Dim Meisai As CZaiBumonYosanKanriFormOutputMeisaiData = actualDataRow.YosanKanriMeisaiDs(actualDataRow.HairetsuNumber)

        'OutputStyleDsの0行目から０が入っている場合は"#"を付加する。
        Dim LeadingZero As Boolean

        ' The flag comes from row 0 of M_ZaiOutputStyle only: "0" gives False and anything else
        ' True. It is passed to every detail formatting call below but to none of the header ones.
        If actualDataRow.OutputStyleDs.M_ZaiOutputStyle(0).ShosaiFugoKbn.Equals("0") Then
            LeadingZero = False
        Else
            LeadingZero = True
        End If

        ' blnOpen is set only after FormOpen returns, so the Finally block never calls FormClose
        ' for a form that failed to open; exceptions still reach the caller.
        Dim blnOpen As Boolean
        Try
            ' フォームOpen
            report.FormOpen(Form, True)
            blnOpen = True

            '---------------------------------------------------------------------
            ' レイヤのON/OFF設定（直接レイヤ名を指定）
            '---------------------------------------------------------------------
            report.LayerSet(Layer)

            ' 出力色設定
            ColorSetting(report, info, ZaiFwConst.Category.Bukyokubetsu)

            ' 外枠の描画 基本パターンのため設定不要
            ' 既定の罫線 基本パターンのため設定不要

            '---------------------------------------------------------------------
            ' 固定値出力
            '---------------------------------------------------------------------
            ' 罫線、タイトル等
            DrawInfo(report, info, info.ClassName, "", 0, False)

            ' 位置設定
            PositionSetting(report, info, info.ClassName)

            ' 太字設定
            SetBoldAll(report)

            ' With no header set, or an empty one, the page still gets layers, colours and fixed
            ' drawing but no header text; only row 0 of the header table is read.
            If Not Header Is Nothing Then
                If Header.C_ZaiBumonYosanKanriFormOutputHeader.Count <> 0 Then

                    ' 校名
                    report.Text("KomonsakiID(1)", Me.UserContext.Komonsaki.KomonsakiID)
                    report.Text("KomonsakiName(1)", Me.UserContext.Komonsaki.Name)

                    '実行開始日
                    report.Text("FromJigyoNendoEra", Header.C_ZaiBumonYosanKanriFormOutputHeader(0).FromJigyoNendoEra)
                    ' Years pass through ReplaceGannen, while month and day values are right-set
                    ' with pattern "##" in width 2.
                    report.Text("FromJigyoNendoNen", ReplaceGannen(Header.C_ZaiBumonYosanKanriFormOutputHeader(0).FromJigyoNendoYY))
                    report.Text("FromJigyoNendoTsuki", Strings.RSetFormat(Header.C_ZaiBumonYosanKanriFormOutputHeader(0).FromJigyoNendoMM, "##", 2))
                    report.Text("FromJigyoNendoHi", Strings.RSetFormat(Header.C_ZaiBumonYosanKanriFormOutputHeader(0).FromJigyoNendoDD, "##", 2))

                    '実行終了日
                    report.Text("ToJigyoNendoEra", Header.C_ZaiBumonYosanKanriFormOutputHeader(0).ToJigyoNendoEra)
                    report.Text("ToJigyoNendoNen", ReplaceGannen(Header.C_ZaiBumonYosanKanriFormOutputHeader(0).ToJigyoNendoYY))
                    report.Text("ToJigyoNendoTsuki", Strings.RSetFormat(Header.C_ZaiBumonYosanKanriFormOutputHeader(0).ToJigyoNendoMM, "##", 2))
                    report.Text("ToJigyoNendoHi", Strings.RSetFormat(Header.C_ZaiBumonYosanKanriFormOutputHeader(0).ToJigyoNendoDD, "##", 2))

                    '提出日
                    report.Text("TeishutsuEra", Header.C_ZaiBumonYosanKanriFormOutputHeader(0).TeishutsuEra)
                    ' The submission date has era, year and month fields but no day.
                    report.Text("TeishutsuNen", ReplaceGannen(Header.C_ZaiBumonYosanKanriFormOutputHeader(0).TeishutsuYear))
                    report.Text("TeishutsuTsuki", Strings.RSetFormat(Header.C_ZaiBumonYosanKanriFormOutputHeader(0).TeishutsuMonth, "##", 2))

                    '対象月数
                    report.Text("Tsukisu", Header.C_ZaiBumonYosanKanriFormOutputHeader(0).TeishutsuTsukiSu)

                    ' Department fields and headcounts print only with OutputDataFlg; this page
                    ' reads the Seizo headcount columns of the header row where the Eigyo page
                    ' reads the Eigyo ones.
                    If actualDataRow.OutputDataFlg Then
                        ' 所属コード
                        report.Text("KomonsakiID(2)", Header.C_ZaiBumonYosanKanriFormOutputHeader(0).BumonCode)
                        ' 所属名称
                        report.Text("KomonsakiName(2)", Header.C_ZaiBumonYosanKanriFormOutputHeader(0).BumonName)

                        ' 月度延べ人数
                        If Header.C_ZaiBumonYosanKanriFormOutputHeader(0).TogetsuSeizoNinzu = 0 Then
                            ' A zero headcount uses "##,###.##" and any other value uses
                            ' "##,##0.00", both in width 9, the same choice as the average
                            ' headcount below.
                            report.Text("TsukiNinzu", Strings.RSetFormat(Header.C_ZaiBumonYosanKanriFormOutputHeader(0).TogetsuSeizoNinzu, "##,###.##", 9))
                        Else
                            report.Text("TsukiNinzu", Strings.RSetFormat(Header.C_ZaiBumonYosanKanriFormOutputHeader(0).TogetsuSeizoNinzu, "##,##0.00", 9))
                        End If

                        ''平均人数
                        If Header.C_ZaiBumonYosanKanriFormOutputHeader(0).HeikinSeizoNinzu = 0 Then
                            report.Text("HeikinNinzu", Strings.RSetFormat(Header.C_ZaiBumonYosanKanriFormOutputHeader(0).HeikinSeizoNinzu, "##,###.##", 9))
                        Else
                            report.Text("HeikinNinzu", Strings.RSetFormat(Header.C_ZaiBumonYosanKanriFormOutputHeader(0).HeikinSeizoNinzu, "##,##0.00", 9))
                        End If
                    End If

                    ' 事務所名
                    report.Text("JimushoName", Header.C_ZaiBumonYosanKanriFormOutputHeader(0).JimushoName)
                End If
            End If

            ' 帳票出力
            If actualDataRow.OutputDataFlg Then

                ' Details need OutputDataFlg, a detail set and at least one row; only rows with
                ' HyoKbn 2 are kept, while HyoKbn 1 rows belong to the Eigyo page.
                If Not Meisai Is Nothing Then
                    If Meisai.C_ZaiBumonYosanKanriFormOutputMeisai.Count <> 0 Then

                        ' Renban chooses the numbered report line and Edaban the field set: 0
                        ' writes the main columns, 1 the Kyotsu columns, and any other value
                        ' writes nothing.
                        Dim Edaban As Integer
                        Dim Rennban As Integer

                        ' 明細部
                        Dim MeisaiRow() As CZaiBumonYosanKanriFormOutputMeisaiData.C_ZaiBumonYosanKanriFormOutputMeisaiRow = CType(Meisai.C_ZaiBumonYosanKanriFormOutputMeisai.Select("HyoKbn = 2"), CZaiBumonYosanKanriFormOutputMeisaiData.C_ZaiBumonYosanKanriFormOutputMeisaiRow())

                        If Not MeisaiRow Is Nothing Then
                            If MeisaiRow.Length <> 0 Then
                                ' Rows are processed in the order Select returns them; rows
                                ' sharing Renban and Edaban write the same field names again.
                                For idx As Integer = 0 To MeisaiRow.Length - 1

                                    ' Example: Renban 5 with Edaban 0 writes "KamokuName(5)",
                                    ' "NenYosan(5)" and "ToYosanWari(5)"; with Edaban 1 the name
                                    ' goes to "KamokuNameKyotsu(5)" instead.
                                    Rennban = MeisaiRow(idx).Renban
                                    Edaban = MeisaiRow(idx).Edaban

                                    '連番
                                    '枝番
                                    If Edaban = 0 Then
                                        ' 科目名称
                                        report.Text(String.Format("KamokuName({0})", Rennban), MeisaiRow(idx).KamokuName)
                                        ' In the amounts below, each 19-character pattern is set
                                        ' in width 19; the monthly amount's pattern is all # while
                                        ' the two cumulative ones end in a 0 placeholder.
                                        report.Text(String.Format("KamokuCode({0})", Rennban), MeisaiRow(idx).KamokuCode)

                                        ' 前月累計額
                                        report.Text(String.Format("ZenRuikeiKingaku({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).ZengetsuRuikei, "###,###,###,###,##0", 19, LeadingZero))

                                        ' 当月発生額
                                        report.Text(String.Format("HasseiKingaku({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).TogetsuHassei, "###,###,###,###,###", 19, LeadingZero))

                                        ' 当月累計額
                                        report.Text(String.Format("ToRuikeiKingaku({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).TogetsuRuikei, "###,###,###,###,##0", 19, LeadingZero))

                                        ' 原価構成比
                                        If MeisaiRow(idx).UriageWariai <> 0 Then
                                            ' GenKoseihi is filled from UriageWariai, the same
                                            ' column the Eigyo page prints as UriWariai. Non-zero
                                            ' values use "#####0.00" and zero uses the all-#
                                            ' "######.##", in width 9.
                                            report.Text(String.Format("GenKoseihi({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).UriageWariai, "#####0.00", 9, LeadingZero))
                                        ElseIf MeisaiRow(idx).UriageWariai = 0 Then
                                            report.Text(String.Format("GenKoseihi({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).UriageWariai, "######.##", 9, LeadingZero))
                                        End If

                                        ' 構成額(1人)
                                        report.Text(String.Format("KoseigakuNin({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).HitoriHeikinTogetsu, "####,###,###,###", 16, LeadingZero))

                                        ' 構成額累計(1人)
                                        report.Text(String.Format("KoseigakuRuiKeiNin({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).HitoriHeikinRuikei, "####,###,###,###", 16, LeadingZero))

                                        ' 年度予算
                                        report.Text(String.Format("NenYosan({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).NenkanYosan, "###,###,###,###", 15, LeadingZero))

                                        ' 予算構成比
                                        If MeisaiRow(idx).YosanKoseihi <> 0 Then
                                            ' YosanKoseihi follows the same zero / non-zero
                                            ' choice; the Eigyo page has no such column.
                                            report.Text(String.Format("YosanKoseihi({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).YosanKoseihi, "#####0.00", 9, LeadingZero))
                                        ElseIf MeisaiRow(idx).YosanKoseihi = 0 Then
                                            report.Text(String.Format("YosanKoseihi({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).YosanKoseihi, "######.##", 9, LeadingZero))
                                        End If

                                        ' 予算残高
                                        report.Text(String.Format("YosanZandaka({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).YosanZandaka, "###,###,###,###", 15, LeadingZero))

                                        ' 予算消化率
                                        If MeisaiRow(idx).YosanShokaritsu < 10000 Then
                                            ' Values below 10000 are formatted, with zero using
                                            ' the all-# pattern, and 10000 or more prints the
                                            ' literal "9999.99". For example, 10000 itself prints
                                            ' "9999.99" while 9999.5 is formatted.
                                            If MeisaiRow(idx).YosanShokaritsu <> 0 Then
                                                report.Text(String.Format("YosanWari({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).YosanShokaritsu, "#####0.00", 9, LeadingZero))
                                            Else
                                                report.Text(String.Format("YosanWari({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).YosanShokaritsu, "######.##", 9, LeadingZero))
                                            End If
                                        Else
                                            ' The literal skips RSetFormat, so LeadingZero has no
                                            ' effect on it.
                                            report.Text(String.Format("YosanWari({0})", Rennban), "9999.99")
                                        End If

                                        ' 月度予算
                                        report.Text(String.Format("ToYosan({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).TogetsuYosan, "####,###,###", 12, LeadingZero))

                                        ' 月度予算額
                                        report.Text(String.Format("YosanKei({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).TogetsuYosanSagaku, "####,###,###", 12, LeadingZero))

                                        ' 月度予算消化率
                                        If MeisaiRow(idx).TogetsuYosanShokaritsu < 10000 Then
                                            ' TogetsuYosanShokaritsu is tested on its own, so one
                                            ' line can show the cap in one rate column and a
                                            ' formatted value in the other.
                                            If MeisaiRow(idx).TogetsuYosanShokaritsu <> 0 Then
                                                report.Text(String.Format("ToYosanWari({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).TogetsuYosanShokaritsu, "#####0.00", 9, LeadingZero))
                                            Else
                                                report.Text(String.Format("ToYosanWari({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).TogetsuYosanShokaritsu, "######.##", 9, LeadingZero))
                                            End If
                                        Else
                                            report.Text(String.Format("ToYosanWari({0})", Rennban), "9999.99")
                                        End If

                                    End If

                                    ' Edaban 1 rows get only the name, the three amounts and the
                                    ' two per-head columns, in the same formats as Edaban 0; no
                                    ' code, ratio or budget value is written.
                                    If Edaban = 1 Then '枝番が1の場合、経常費用共通項目を出力する
                                        ' 科目名称
                                        report.Text(String.Format("KamokuNameKyotsu({0})", Rennban), MeisaiRow(idx).KamokuName)

                                        ' 前月累計額
                                        report.Text(String.Format("ZenRuikeiKingakuKyotsu({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).ZengetsuRuikei, "###,###,###,###,##0", 19, LeadingZero))

                                        ' 当月発生額
                                        report.Text(String.Format("HasseiKingakuKyotsu({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).TogetsuHassei, "###,###,###,###,###", 19, LeadingZero))

                                        ' 当月累計額
                                        report.Text(String.Format("ToRuikeiKingakuKyotsu({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).TogetsuRuikei, "###,###,###,###,##0", 19, LeadingZero))

                                        ' 構成額(1人)
                                        report.Text(String.Format("KoseigakuNinKyotsu({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).HitoriHeikinTogetsu, "####,###,###,###", 16, LeadingZero))

                                        ' 構成額累計(1人)
                                        report.Text(String.Format("KoseigakuRuiKeiNinKyotsu({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).HitoriHeikinRuikei, "####,###,###,###", 16, LeadingZero))
                                    End If
                                Next
                            End If
                        End If
                    End If
                End If
            End If


        Finally
            ' Closes the form opened above whether or not the body threw, so each page's form is
            ' closed before OutputEdit returns.
            If blnOpen Then
                report.FormClose()
                blnOpen = False
            End If
        End Try

    End Sub
End Class
