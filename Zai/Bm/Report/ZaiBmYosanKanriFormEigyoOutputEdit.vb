' Draws one department's page of the budget management report from the detail rows with HyoKbn 1.
' The caller puts a ZaiBmYosanKanriFormOutputResultData in info.Customize and sets its
' HairetsuNumber, which picks the header and detail data sets used here. OutputEdit opens the form
' and applies layers, colour, fixed drawing, positions and bold. It then writes the header fields
' and, only when OutputDataFlg is set, the department fields, headcounts and detail lines. Once
' the form has been opened, a Finally block closes it whether or not a later step throws.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 予算管理表_帳票出力 営業収益出力情報帳票定義クラス
''' </summary>
Public Class ZaiBmYosanKanriFormEigyoOutputEdit
    Inherits ZaiFwEditBase

    ' 宣言
    ' フォーム
    Private Const Form As String = "ZaiBmYosanKanriFormEigyoOutputEdit"
    ' レイヤ    
    ' 営業収益予算管理
    Private Const Layer As String = "A,B"

    ''' <summary>
    ''' Each call draws the page for the index in HairetsuNumber, so the caller must set that first,
    ''' as ZaiBmYosanKanriFormOutputEditControl does before each call.
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        ' CType throws InvalidCastException if info.Customize holds another type; the object is
        ' shared with the caller, which changes HairetsuNumber between calls.
        Dim actualDataRow As ZaiBmYosanKanriFormOutputResultData = CType(info.Customize, ZaiBmYosanKanriFormOutputResultData)

        ' Header and detail sets sit in parallel arrays at the same index and are read before the
        ' form opens, so an index outside either array fails before anything is drawn.
        Dim Header As CZaiBumonYosanKanriFormOutputHeaderData = actualDataRow.YosanKanriHeaderDs(actualDataRow.HairetsuNumber)
        Dim Meisai As CZaiBumonYosanKanriFormOutputMeisaiData = actualDataRow.YosanKanriMeisaiDs(actualDataRow.HairetsuNumber)

        'OutputStyleDsの0行目から０が入っている場合は"#"を付加する。
        Dim LeadingZero As Boolean

        ' Only row 0 of M_ZaiOutputStyle decides the flag for the whole page: "0" gives False and
        ' any other value gives True. The flag is passed as the last argument of every detail-line
        ' formatting call below, but of none of the header ones.
        If actualDataRow.OutputStyleDs.M_ZaiOutputStyle(0).ShosaiFugoKbn.Equals("0") Then
            LeadingZero = False
        Else
            LeadingZero = True
        End If

        ' blnOpen is set only after FormOpen returns, so the Finally block calls FormClose only
        ' for a form that really opened; if FormOpen throws, the exception still reaches the
        ' caller.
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

            ' With no header set, or one with no rows, every header field is skipped, but the
            ' layers, colours and fixed drawing above are still output; only row 0 of the header
            ' table is ever read.
            If Not Header Is Nothing Then
                If Header.C_ZaiBumonYosanKanriFormOutputHeader.Count <> 0 Then

                    ' 校名
                    report.Text("KomonsakiID(1)", Me.UserContext.Komonsaki.KomonsakiID)
                    report.Text("KomonsakiName(1)", Me.UserContext.Komonsaki.Name)

                    '実行開始日
                    report.Text("FromJigyoNendoEra", Header.C_ZaiBumonYosanKanriFormOutputHeader(0).FromJigyoNendoEra)
                    ' Years go through ReplaceGannen before printing, while months and days are
                    ' right-set with pattern "##" in width 2; the end date and submission date
                    ' follow the same scheme.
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
                    report.Text("TeishutsuNen", ReplaceGannen(Header.C_ZaiBumonYosanKanriFormOutputHeader(0).TeishutsuYear))
                    report.Text("TeishutsuTsuki", Strings.RSetFormat(Header.C_ZaiBumonYosanKanriFormOutputHeader(0).TeishutsuMonth, "##", 2))

                    '対象月数
                    report.Text("Tsukisu", Header.C_ZaiBumonYosanKanriFormOutputHeader(0).TeishutsuTsukiSu)

                    ' Department code, name and both headcounts print only for per-department
                    ' output; without OutputDataFlg the KomonsakiID(2) and KomonsakiName(2) fields
                    ' get nothing.
                    If actualDataRow.OutputDataFlg Then
                        ' 所属コード
                        report.Text("KomonsakiID(2)", Header.C_ZaiBumonYosanKanriFormOutputHeader(0).BumonCode)
                        ' 所属名称
                        report.Text("KomonsakiName(2)", Header.C_ZaiBumonYosanKanriFormOutputHeader(0).BumonName)

                        ' 月度延べ人数
                        If Header.C_ZaiBumonYosanKanriFormOutputHeader(0).TogetsuEigyoNinzu = 0 Then
                            ' A zero headcount uses the all-# pattern "##,###.##" and any other
                            ' value uses "##,##0.00", both in width 9; LeadingZero is not passed
                            ' here.
                            report.Text("TsukiNinzu", Strings.RSetFormat(Header.C_ZaiBumonYosanKanriFormOutputHeader(0).TogetsuEigyoNinzu, "##,###.##", 9))
                        Else
                            report.Text("TsukiNinzu", Strings.RSetFormat(Header.C_ZaiBumonYosanKanriFormOutputHeader(0).TogetsuEigyoNinzu, "##,##0.00", 9))
                        End If

                        ''平均人数
                        If Header.C_ZaiBumonYosanKanriFormOutputHeader(0).HeikinEigyoNinzu = 0 Then
                            ' Same zero / non-zero pattern choice as the monthly headcount.
                            report.Text("HeikinNinzu", Strings.RSetFormat(Header.C_ZaiBumonYosanKanriFormOutputHeader(0).HeikinEigyoNinzu, "##,###.##", 9))
                        Else
                            report.Text("HeikinNinzu", Strings.RSetFormat(Header.C_ZaiBumonYosanKanriFormOutputHeader(0).HeikinEigyoNinzu, "##,##0.00", 9))
                        End If
                    End If

                    ' 事務所名
                    report.Text("JimushoName", Header.C_ZaiBumonYosanKanriFormOutputHeader(0).JimushoName)
                End If
            End If

            ' 帳票出力
            If actualDataRow.OutputDataFlg Then

                ' Details need OutputDataFlg, a non-null detail set and at least one row; the rows
                ' are then narrowed to HyoKbn 1, while HyoKbn 2 rows are printed by
                ' ZaiBmYosanKanriFormSeizoOutputEdit.
                If Not Meisai Is Nothing Then
                    If Meisai.C_ZaiBumonYosanKanriFormOutputMeisai.Count <> 0 Then

                        ' Renban picks the numbered report line and Edaban picks the field set: 0
                        ' writes the main columns, 1 writes the Kyotsu columns, and any other
                        ' value writes nothing.
                        Dim Edaban As Integer
                        Dim Rennban As Integer

                        ' 明細部
                        Dim MeisaiRow() As CZaiBumonYosanKanriFormOutputMeisaiData.C_ZaiBumonYosanKanriFormOutputMeisaiRow = CType(Meisai.C_ZaiBumonYosanKanriFormOutputMeisai.Select("HyoKbn = 1"), CZaiBumonYosanKanriFormOutputMeisaiData.C_ZaiBumonYosanKanriFormOutputMeisaiRow())

                        If Not MeisaiRow Is Nothing Then
                            If MeisaiRow.Length <> 0 Then
                                ' Rows are written in the order Select returns them; two rows with
                                ' the same Renban and Edaban write to the same field names again.
                                For idx As Integer = 0 To MeisaiRow.Length - 1

                                    Rennban = MeisaiRow(idx).Renban
                                    ' Example: Renban 3 with Edaban 0 sends the name to
                                    ' "KamokName(3)" and the previous cumulative amount to
                                    ' "ZenRuikeiKingaku(3)"; with Edaban 1 that amount goes to
                                    ' "ZenRuikeiKingakuKyotsu(3)".
                                    Edaban = MeisaiRow(idx).Edaban

                                    '連番
                                    '枝番
                                    If Edaban = 0 Then

                                        ' 科目名称
                                        report.Text(String.Format("KamokName({0})", Rennban), MeisaiRow(idx).KamokuName)
                                        ' The code goes to the same numbered line as the name. In
                                        ' the amounts below, the two cumulative patterns end in a
                                        ' 0 placeholder while the monthly amount's pattern is all
                                        ' #, and each 19-character pattern is set in width 19.
                                        report.Text(String.Format("KamokuCode({0})", Rennban), MeisaiRow(idx).KamokuCode)

                                        ' 前月累計額
                                        report.Text(String.Format("ZenRuikeiKingaku({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).ZengetsuRuikei, "###,###,###,###,##0", 19, LeadingZero))

                                        ' 当月発生額
                                        report.Text(String.Format("HasseiKingaku({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).TogetsuHassei, "###,###,###,###,###", 19, LeadingZero))

                                        ' 当月累計額
                                        report.Text(String.Format("ToRuikeiKingaku({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).TogetsuRuikei, "###,###,###,###,##0", 19, LeadingZero))

                                        ' 売上割合
                                        If MeisaiRow(idx).UriageWariai <> 0 Then
                                            ' Non-zero ratios use "#####0.00" and exactly zero
                                            ' uses the all-# "######.##", both in width 9;
                                            ' ShaWariai below makes the same choice.
                                            report.Text(String.Format("UriWariai({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).UriageWariai, "#####0.00", 9, LeadingZero))
                                        ElseIf MeisaiRow(idx).UriageWariai = 0 Then
                                            report.Text(String.Format("UriWariai({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).UriageWariai, "######.##", 9, LeadingZero))
                                        End If

                                        ' 社割合
                                        If MeisaiRow(idx).KaishaWariai <> 0 Then
                                            report.Text(String.Format("ShaWariai({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).KaishaWariai, "#####0.00", 9, LeadingZero))
                                        ElseIf MeisaiRow(idx).KaishaWariai = 0 Then
                                            report.Text(String.Format("ShaWariai({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).KaishaWariai, "######.##", 9, LeadingZero))
                                        End If

                                        ' 平均発生額
                                        report.Text(String.Format("HeikinKingaku({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).HeikinHasseiGaku, "####,###,###,###", 16, LeadingZero))

                                        ' 1人当たり平均発生額
                                        report.Text(String.Format("HasseiKingakuNin({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).HitoriHeikinTogetsu, "####,###,###,###", 16, LeadingZero))

                                        ' 1人当たり平均累計額
                                        report.Text(String.Format("RuikeiKingakuNin({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).HitoriHeikinRuikei, "####,###,###,###", 16, LeadingZero))

                                        ' 年間予算額
                                        report.Text(String.Format("YosanGaku({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).NenkanYosan, "####,###,###", 12, LeadingZero))

                                        ' 予算消化率
                                        If MeisaiRow(idx).YosanShokaritsu < 10000 Then
                                            ' Consumption rates below 10000 are formatted like the
                                            ' ratios above, and 10000 or more prints the fixed
                                            ' text "9999.99". For example, 12500 prints "9999.99"
                                            ' while 85.5 goes through "#####0.00".
                                            If MeisaiRow(idx).YosanShokaritsu <> 0 Then
                                                report.Text(String.Format("YosanWariai({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).YosanShokaritsu, "#####0.00", 9, LeadingZero))
                                            Else
                                                report.Text(String.Format("YosanWariai({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).YosanShokaritsu, "######.##", 9, LeadingZero))
                                            End If
                                        Else
                                            ' The fixed text bypasses RSetFormat, so neither
                                            ' LeadingZero nor the width of 9 applies to it.
                                            report.Text(String.Format("YosanWariai({0})", Rennban), "9999.99")
                                        End If

                                        ' 予算残高
                                        report.Text(String.Format("YosanZandaka({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).YosanZandaka, "###,###,###,###", 15, LeadingZero))

                                        ' 平均残高
                                        report.Text(String.Format("YosanHaibunGaku({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).HeikinYosanHaibunGaku, "####,###,###", 11, LeadingZero))

                                        ' 月度予算額
                                        report.Text(String.Format("YosanKei({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).HeikinYosanSagaku, "####,###,###", 11, LeadingZero))
                                    End If

                                    ' Edaban 1 rows fill the Kyotsu fields with the name, the
                                    ' three amounts, the average and the per-head amounts only, in
                                    ' the same formats as Edaban 0. No code, ratio, budget or
                                    ' consumption rate is written for them.
                                    If Edaban = 1 Then '枝番が1の場合、経常費用共通項目を出力する
                                        ' 科目名称
                                        report.Text(String.Format("KamokuNameKyotsu({0})", Rennban), MeisaiRow(idx).KamokuName)

                                        ' 前月累計額
                                        report.Text(String.Format("ZenRuikeiKingakuKyotsu({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).ZengetsuRuikei, "###,###,###,###,##0", 19, LeadingZero))

                                        ' 当月発生額
                                        report.Text(String.Format("HasseiKingakuKyotsu({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).TogetsuHassei, "###,###,###,###,###", 19, LeadingZero))

                                        ' 当月累計額
                                        report.Text(String.Format("ToRuikeiKingakuKyotsu({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).TogetsuRuikei, "###,###,###,###,##0", 19, LeadingZero))

                                        ' 平均発生額
                                        report.Text(String.Format("HeikinKingakuKyotsu({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).HeikinHasseiGaku, "####,###,###,###", 16, LeadingZero))

                                        ' 1人当たり平均発生額
                                        report.Text(String.Format("HasseiKingakuNinKyotsu({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).HitoriHeikinTogetsu, "####,###,###,###", 16, LeadingZero))

                                        ' 1人当たり平均累計額
                                        report.Text(String.Format("RuikeiKingakuNinKyotsu({0})", Rennban), Strings.RSetFormat(MeisaiRow(idx).HitoriHeikinRuikei, "####,###,###,###", 16, LeadingZero))
                                    End If
                                Next
                            End If
                        End If
                    End If
                End If
            End If

        Finally
            ' Closes the form opened above, so every page's form is closed before OutputEdit
            ' returns.
            If blnOpen Then
                report.FormClose()
                blnOpen = False
            End If
        End Try
    End Sub
End Class
