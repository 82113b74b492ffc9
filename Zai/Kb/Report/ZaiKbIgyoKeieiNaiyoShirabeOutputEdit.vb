' Fills one printed form for each header entry of a business-content survey, covering header
' fields, income breakdown rows, elapsed-period comparisons, estimated income figures, cash flow
' results and business analysis ratios. OutputEdit takes the result data carried in the output
' info's Customize property and keeps it in a member field. It then hands control to PrintReport,
' which does all the writing. PrintReport first reads the first output-style row to set the
' minus-sign flag used by the amount format calls. For each header position it then opens the
' form, applies the base layer, colour, title, position and bold settings, and writes each
' section's fields by name. Detail fields are named Name(n), with n counting from 1 within each
' section, and a Try/Finally closes the form if writing fails after it was opened.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data


''' <summary>
''' Inherits ZaiFwEditBase and overrides OutputEdit. The helpers called below (ColorSetting,
''' DrawInfo, PositionSetting, SetBoldAll, ReplaceGannen) are not defined in this class.
''' </summary>
Public Class ZaiKbIgyoKeieiNaiyoShirabeOutputEdit
    Inherits ZaiFwEditBase
    
#Region "定数"
    ''' <summary>
    ''' Passed to report.FormOpen as the form object name on every pass of the header loop. It is
    ''' the same text as the class name.
    ''' </summary>
    Private Const FORM As String = "ZaiKbIgyoKeieiNaiyoShirabeOutputEdit"
#End Region

#Region "メンバー変数"

    '受け渡しデータクラス
    Dim reportData As New ZaiKbKeieiNaiyoShirabeOutputResultData
    '出力スタイル行
    Dim outputStyleRow As Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow
    'マイナス数字を△で出力するかのフラグ
    Dim minusReplacement As Boolean

#End Region

#Region "エディット"

    ''' <summary>
    ''' エディット
    ''' </summary>
    ''' <param name="Report">帳票クラス</param>
    ''' <param name="info">帳票出力情報</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal Report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)
        '可変データの取得
        reportData = CType(info.Customize, ZaiKbKeieiNaiyoShirabeOutputResultData)
        ' PrintReport reads the reportData field, so the field must be assigned first. If
        ' Customize holds an object of another type, CType throws InvalidCastException before any
        ' form is opened.
        PrintReport(report, info)
    End Sub

    ''' <summary>
    ''' 印字処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub PrintReport(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)
        'オブジェクト名
        Dim objName As String
        Dim dt As Integer = 1
        ' Records that a form is open and has not yet been closed normally. The Finally block
        ' reads it to decide whether it must close the form itself.
        Dim check As Boolean
        objName = FORM
        ' Layer list handed to report.LayerSet right after each FormOpen.
        Dim layerName As String = "A,B"

        'データセットから必要なデータをクラス変数に入れる
        outputStyleRow = reportData.OutputStyleDs.M_ZaiOutputStyle(0)

        '数値の「ー」がマイナスをあらわすか「△」で出力するかをセットする。①の場合は「ー」②の場合は「△」
        If outputStyleRow.ShosaiFugoKbn.Equals("0") Then
            ' Only the first style row decides the flag, and the style table must hold at least
            ' one row for the read above to succeed. Only the exact string "0" leads here.
            minusReplacement = False
        Else
            ' Any other value of ShosaiFugoKbn, including an empty or unexpected code, sets the
            ' flag to True.
            minusReplacement = True
        End If

        ' The For below assigns this counter from 0, one pass per header entry. An empty header
        ' array prints no form at all.
        Dim headerCount As Integer = 0

        'ヘッダー データセットの数分処理を行う(現在は必ず１件)
        For headerCount = 0 To reportData.KeieiNaiyoShirabeHeaderDs.Length - 1

            ' These locals are redeclared on each pass and filled below by the same position
            ' headerCount.
            Dim headerRow As Fw2.Data.CZaiKeieiNaiyoShirabeHeaderData
            Dim keieiTaishakusaki As Fw2.Data.CZaiIgyoShunyuUchiwakeMeisaiData
            Dim keikatoMikomiRow As Fw2.Data.CZaiIgyoShuekiKeikatoMikomiMeisaiData
            Dim suiteiShotokuKeisanRow As Fw2.Data.CZaiIgyoSuiteiShotokuKeisanMeisaiData
            Dim shikinguriJissekiRow As Fw2.Data.CZaiIgyoShikinguriJissekiMeisaiData
            Dim keieinaiyoBunsekiRow As Fw2.Data.CZaiIgyoKeieiBunsekiMeisaiData

            ' Everything from the data fetch to FormClose sits in the Try. If a failure happens
            ' before FormOpen, check still holds False from its initial value or from the previous
            ' pass's normal close, so Finally closes nothing.
            Try
                '管理帳票ヘッダーデータを取得
                headerRow = reportData.KeieiNaiyoShirabeHeaderDs(headerCount)
                ' The detail collections are read in parallel with the header array, so each must
                ' hold an entry at every header position. Otherwise the read fails inside the Try,
                ' before FormOpen.
                keieiTaishakusaki = reportData.IgyoShunyuUchiwakeMeisai(headerCount)   '経営対象先 
                keikatoMikomiRow = reportData.IgyoShuekiKeikatoMikomiMeisai(headerCount) '経過年数
                suiteiShotokuKeisanRow = reportData.IgyoSuiteiShotokuKeisanMeisai(headerCount) '推定所得計算
                shikinguriJissekiRow = reportData.IgyoShikinguriJissekiMeisai(headerCount) '資金繰り実績
                keieinaiyoBunsekiRow = reportData.IgyoKeieiBunsekiMeisai(headerCount) '経営内容分析

                'フォームオープン
                report.FormOpen(objName, True)
                ' Set immediately after FormOpen succeeds. From here until the normal FormClose,
                ' any exception makes Finally close the form.
                check = True

                'レイヤーセット
                report.LayerSet(layerName)

                '色設定
                ColorSetting(report, info, Fw.Data.ZaiFwConst.Category.Body)

                'タイトル印字
                DrawInfo(report, info, info.ClassName, "", 0D, False)

                '各項目の位置を設定
                PositionSetting(report, info, info.ClassName)

                'すべてテキストボックスのフォントを太字に設定
                SetBoldAll(report)

                'インデックスを宣言
                Dim index As Integer = 1


                '経営内容
                ''''''''''''''''''''''''''''''''''''''
                'フレーム１

                Dim headerWork As Fw2.Data.CZaiKeieiNaiyoShirabeHeaderData.C_ZaiKeieiNaiyoShirabeHeaderRow = headerRow.C_ZaiKeieiNaiyoShirabeHeader(0)

                'ヘッダー部
                report.Text("KomonsakiID", headerWork.KomonsakiID)
                report.Text("KomonsakiName", headerWork.KomonsakiName)
                report.Text("TeishutsuEra", headerWork.TeishutsuEra)
                ' Each era year on this form goes through ReplaceGannen before printing, while era
                ' names and months are printed as stored.
                report.Text("TeishutsuNen", ReplaceGannen(headerWork.TeishutsuNen))
                report.Text("TeishutsuTsuki", headerWork.TeishutsuTsuki)
                ' The header's Tsukisu column fills the field named TeishutsuTsukisu.
                report.Text("TeishutsuTsukisu", headerWork.Tsukisu)

                '要提出月のデータセットをループして、明細数分テキストに値を入れ込む
                For i As Integer = 0 To keieiTaishakusaki.C_ZaiIgyoShunyuUchiwakeMeisai.Count - 1
                    ' index stays equal to i + 1 in this loop. It starts at 1 and is bumped at the
                    ' end of each pass, so the first detail row fills Code(1), MadoKingaku(1) and
                    ' so on.
                    Dim keieiRow As Fw2.Data.CZaiIgyoShunyuUchiwakeMeisaiData.C_ZaiIgyoShunyuUchiwakeMeisaiRow
                    keieiRow = keieiTaishakusaki.C_ZaiIgyoShunyuUchiwakeMeisai(i)

                    report.Text("Code(" & index.ToString() & ")", keieiRow.KamokuCode)
                    ' The two single amounts use a 16-character field. The two totals use a
                    ' 19-character field whose pattern has one more thousands group. All four pass
                    ' minusReplacement, so negative amounts follow the style setting.
                    report.Text("MadoKingaku(" & index.ToString() & ")", Strings.RSetFormat(keieiRow.MadoKingaku, "####,###,###,###", 16, minusReplacement))
                    report.Text("SeiKingaku(" & index.ToString() & ")", Strings.RSetFormat(keieiRow.SeiKingaku, "####,###,###,###", 16, minusReplacement))
                    report.Text("TogetsuKingaku(" & index.ToString() & ")", Strings.RSetFormat(keieiRow.TogetsuKingaku, "###,###,###,###,###", 19, minusReplacement))
                    report.Text("MeisaiRuiKingaku(" & index.ToString() & ")", Strings.RSetFormat(keieiRow.MeisaiRuiKingaku, "###,###,###,###,###", 19, minusReplacement))
                    ' A ratio is handled in one of three ways. A positive value uses the pattern
                    ' with a forced units digit and two decimals, a negative value prints the
                    ' fixed dash text instead of a number, and exactly zero uses the all-#
                    ' pattern. Ratios are never passed minusReplacement.
                    If keieiRow.MeisaiKoseihi <> 0 Then
                        '小数第2位に四捨五入してセット
                        If 0 < keieiRow.MeisaiKoseihi Then
                            report.Text("MeisaiKoseihi(" & index.ToString() & ")", Strings.RSetFormat(keieiRow.MeisaiKoseihi, "#####0.00", 9))
                        Else
                            'マイナス値の場合は、------表記に統一
                            report.Text("MeisaiKoseihi(" & index.ToString() & ")", "------")
                        End If
                    Else
                        ' Only an exact zero reaches this branch. Unlike the positive-value
                        ' pattern, the all-# pattern has no forced digit.
                        report.Text("MeisaiKoseihi(" & index.ToString() & ")", Strings.RSetFormat(keieiRow.MeisaiKoseihi, "######.##", 9))
                    End If

                    index = index + 1

                Next

                ' Each section numbers its fields from 1 on its own. Without this reset, Frame 2
                ' would start at the number where Frame 1 stopped, for example KeikaEra(6) after
                ' five income rows.
                index = 1

                '経過年数
                ''''''''''''''''''''''''''''''''''''''
                'フレーム２

                '要提出月のデータセットをループして、明細数分テキストに値を入れ込む
                For i As Integer = 0 To keikatoMikomiRow.C_ZaiIgyoShuekiKeikatoMikomiMeisai.Count - 1
                    Dim keikatoMikomiMeisai As Fw2.Data.CZaiIgyoShuekiKeikatoMikomiMeisaiData.C_ZaiIgyoShuekiKeikatoMikomiMeisaiRow
                    keikatoMikomiMeisai = keikatoMikomiRow.C_ZaiIgyoShuekiKeikatoMikomiMeisai(i)

                    ' String.Format builds the same Name(n) text as the string concatenation used
                    ' on the other lines.
                    report.Text(String.Format("KeikaEra({0})", index), keikatoMikomiMeisai.KeikaEra)
                    report.Text(String.Format("KeikaNen({0})", index), ReplaceGannen(keikatoMikomiMeisai.KeikaNen))
                    ' The month is right-aligned in a two-character field with no thousands
                    ' grouping.
                    report.Text("KeikaTsuki(" & index.ToString() & ")", Strings.RSetFormat(keikatoMikomiMeisai.KeikaTsuki, "##", 2))
                    report.Text("KeikaToGetsuKingaku(" & index.ToString() & ")", Strings.RSetFormat(keikatoMikomiMeisai.KeikaToGetsuKingaku, "####,###,###,###", 16, minusReplacement))
                    report.Text("KeikaZenKingaku(" & index.ToString() & ")", Strings.RSetFormat(keikatoMikomiMeisai.KeikaZenKingaku, "####,###,###,###", 16, minusReplacement))
                    ' The two ratios in this frame follow the same positive, negative-dash and
                    ' zero rules as the income breakdown ratio.
                    If keikatoMikomiMeisai.KeikaZenTaihi <> 0 Then
                        If 0 < keikatoMikomiMeisai.KeikaZenTaihi Then
                            report.Text("KeikaZenTaihi(" & index.ToString() & ")", Strings.RSetFormat(keikatoMikomiMeisai.KeikaZenTaihi, "#####0.00", 9))
                        Else
                            'マイナス値の場合は、------表記に統一
                            report.Text("KeikaZenTaihi(" & index.ToString() & ")", "------")
                        End If
                    Else
                        report.Text("KeikaZenTaihi(" & index.ToString() & ")", Strings.RSetFormat(keikatoMikomiMeisai.KeikaZenTaihi, "######.##", 9))
                    End If
                    ' The cumulative amounts use the wider 19-character field, like the totals in
                    ' Frame 1.
                    report.Text("KeikaRuiKingaku(" & index.ToString() & ")", Strings.RSetFormat(keikatoMikomiMeisai.KeikaRuiKinaku, "###,###,###,###,###", 19, minusReplacement))
                    report.Text("KeikaZenRuiKingaku(" & index.ToString() & ")", Strings.RSetFormat(keikatoMikomiMeisai.KeikaZenRuiKinaku, "###,###,###,###,###", 19, minusReplacement))
                    If keikatoMikomiMeisai.KeikaZenRuiTaihi <> 0 Then
                        If 0 < keikatoMikomiMeisai.KeikaZenRuiTaihi Then
                            report.Text("KeikaZenRuiTaihi(" & index.ToString() & ")", Strings.RSetFormat(keikatoMikomiMeisai.KeikaZenRuiTaihi, "#####0.00", 9))
                        Else
                            'マイナス値の場合は、------表記に統一
                            report.Text("KeikaZenRuiTaihi(" & index.ToString() & ")", "------")
                        End If
                    Else
                        report.Text("KeikaZenRuiTaihi(" & index.ToString() & ")", Strings.RSetFormat(keikatoMikomiMeisai.KeikaZenRuiTaihi, "######.##", 9))
                    End If
                    ' The MikomiKbn value is printed without formatting.
                    report.Text("KeikaToGetsuMikomi(" & index.ToString() & ")", keikatoMikomiMeisai.MikomiKbn)
                    index = index + 1

                Next

                ' Reset again so that the estimated income rows also start at field number 1.
                index = 1

                '推定所得サイン
                ''''''''''''''''''''''''''''''''''''''
                'フレーム３

                '要提出月のデータセットをループして、明細数分テキストに値を入れ込む
                For i As Integer = 0 To suiteiShotokuKeisanRow.C_ZaiIgyoSuiteiShotokuKeisanMeisai.Count - 1
                    Dim suiteiShotokuKeisanMeisai As Fw2.Data.CZaiIgyoSuiteiShotokuKeisanMeisaiData.C_ZaiIgyoSuiteiShotokuKeisanMeisaiRow
                    suiteiShotokuKeisanMeisai = suiteiShotokuKeisanRow.C_ZaiIgyoSuiteiShotokuKeisanMeisai(i)

                    ' Each row fills three amount fields, and the total uses the wider
                    ' 19-character field.
                    report.Text("SuiHokenKingaku(" & index.ToString() & ")", Strings.RSetFormat(suiteiShotokuKeisanMeisai.SuiHokenKingaku, "####,###,###,###", 16, minusReplacement))
                    report.Text("SuiJiyuKingaku(" & index.ToString() & ")", Strings.RSetFormat(suiteiShotokuKeisanMeisai.SuiJiyuKingaku, "####,###,###,###", 16, minusReplacement))
                    report.Text("SuiGokeiKingaku(" & index.ToString() & ")", Strings.RSetFormat(suiteiShotokuKeisanMeisai.SuiGokeiKingaku, "###,###,###,###,###", 19, minusReplacement))

                    index = index + 1
                Next
                ' Reset before the header-level rates. The fields that follow are named without an
                ' index.
                index = 1

                'フレーム４

                If headerWork.SuiAnbunritsu <> 0 Then
                    ' Both rates come from the first header row rather than a detail table. There
                    ' is no dash case here, so a negative rate goes through the same two-decimal
                    ' pattern as a positive one.
                    report.Text("SuiAnbunritsu", Strings.RSetFormat(headerWork.SuiAnbunritsu, "#####0.00", 9))
                Else
                    report.Text("SuiAnbunritsu", Strings.RSetFormat(headerWork.SuiAnbunritsu, "######.##", 9))
                End If
                If headerWork.SuiChoseiritsu <> 0 Then
                    report.Text("SuiChoseiritsu", Strings.RSetFormat(headerWork.SuiChoseiritsu, "#####0.00", 9))
                Else
                    report.Text("SuiChoseiritsu", Strings.RSetFormat(headerWork.SuiChoseiritsu, "######.##", 9))
                End If

                '資金繰りセット 
                ''''''''''''''''''''''''''''''''''''''
                '資金繰り行1

                report.Text("ShikinEra1", headerWork.Era1)
                ' Three era, year and month headings for the cash flow grid come from header
                ' columns numbered 1 to 3. Each year goes through ReplaceGannen, and each month is
                ' right-aligned in two characters.
                report.Text("ShikinNen1", ReplaceGannen(headerWork.Nen1))
                report.Text("ShikinTsuki1", Strings.RSetFormat(headerWork.Tsuki1, "##", 2))

                report.Text("ShikinEra2", headerWork.Era2)
                report.Text("ShikinNen2", ReplaceGannen(headerWork.Nen2))
                report.Text("ShikinTsuki2", Strings.RSetFormat(headerWork.Tsuki2, "##", 2))

                report.Text("ShikinEra3", headerWork.Era3)
                report.Text("ShikinNen3", ReplaceGannen(headerWork.Nen3))
                report.Text("ShikinTsuki3", Strings.RSetFormat(headerWork.Tsuki3, "##", 2))

                '要提出月のデータセットをループして、明細数分テキストに値を入れ込む
                For i As Integer = 0 To shikinguriJissekiRow.C_ZaiIgyoShikinguriJissekiMeisai.Count - 1
                    ' This loop numbers its fields with i + 1 rather than index, so row i fills
                    ' ShikinKingaku1(i+1) through ShikinKingaku5(i+1). For example, the third row
                    ' fills ShikinKingaku1(3).
                    Dim shikinguriJissekiMeisai As Fw2.Data.CZaiIgyoShikinguriJissekiMeisaiData.C_ZaiIgyoShikinguriJissekiMeisaiRow
                    shikinguriJissekiMeisai = shikinguriJissekiRow.C_ZaiIgyoShikinguriJissekiMeisai(i)

                    report.Text("ShikinKingaku1(" & (i + 1).ToString() & ")", Strings.RSetFormat(shikinguriJissekiMeisai.ShikinKingaku1, "####,###,###,###", 16, minusReplacement))
                    report.Text("ShikinKingaku2(" & (i + 1).ToString() & ")", Strings.RSetFormat(shikinguriJissekiMeisai.ShikinKingaku2, "####,###,###,###", 16, minusReplacement))
                    report.Text("ShikinKingaku3(" & (i + 1).ToString() & ")", Strings.RSetFormat(shikinguriJissekiMeisai.ShikinKingaku3, "####,###,###,###", 16, minusReplacement))
                    report.Text("ShikinKingaku4(" & (i + 1).ToString() & ")", Strings.RSetFormat(shikinguriJissekiMeisai.ShikinKingaku4, "####,###,###,###", 16, minusReplacement))
                    ' The fifth column uses the 19-character field, while the first four use 16.
                    report.Text("ShikinKingaku5(" & (i + 1).ToString() & ")", Strings.RSetFormat(shikinguriJissekiMeisai.ShikinKingaku5, "###,###,###,###,###", 19, minusReplacement))
                Next

                ' The analysis loop below does not read index either, because it picks fields by
                ' row position.
                index = 1

                '経営内容分析
                ''''''''''''''''''''''''''''''''''''''
                '要提出月のデータセットをループして、明細数分テキストに値を入れ込む
                For i As Integer = 0 To keieinaiyoBunsekiRow.C_ZaiIgyoKeieiBunsekiMeisai.Count - 1
                    ' A row's position alone decides which fixed fields it fills. A thirteenth or
                    ' later row matches no Case and is skipped. If fewer than twelve rows arrive,
                    ' the fields of the missing positions are never written.
                    Dim keieinaiyoBunseki As Fw2.Data.CZaiIgyoKeieiBunsekiMeisaiData.C_ZaiIgyoKeieiBunsekiMeisaiRow
                    keieinaiyoBunseki = keieinaiyoBunsekiRow.C_ZaiIgyoKeieiBunsekiMeisai(i)

                    ' Positions 1 to 4 each fill an amount pair and a ratio pair numbered 2k-1 and
                    ' 2k for row k. For example, row 3 fills KeieiKingaku(5) and (6) and
                    ' KeieiZenTaihi(5) and (6).
                    Select Case i + 1
                        Case 1

                            ' KeieiKingaku goes to the odd amount field and KeieiZenKingaku to the
                            ' even one. In the same way, KeieiTaihi goes to the odd KeieiZenTaihi
                            ' field and KeieiZenTaihi to the even one.
                            report.Text("KeieiKingaku(1)", Strings.RSetFormat(keieinaiyoBunseki.KeieiKingaku, "###,###,###,###", 16, minusReplacement))
                            report.Text("KeieiKingaku(2)", Strings.RSetFormat(keieinaiyoBunseki.KeieiZenKingaku, "###,###,###,###", 16, minusReplacement))
                            ' A negative ratio prints the dash text, as in the earlier frames.
                            If keieinaiyoBunseki.KeieiTaihi <> 0 Then
                                If 0 < keieinaiyoBunseki.KeieiTaihi Then
                                    report.Text("KeieiZenTaihi(1)", Strings.RSetFormat(keieinaiyoBunseki.KeieiTaihi, "#####0.00", 9))
                                Else
                                    report.Text("KeieiZenTaihi(1)", "------")
                                End If
                            Else
                                report.Text("KeieiZenTaihi(1)", Strings.RSetFormat(keieinaiyoBunseki.KeieiTaihi, "######.##", 9))
                            End If

                            If keieinaiyoBunseki.KeieiZenTaihi <> 0 Then
                                If 0 < keieinaiyoBunseki.KeieiZenTaihi Then
                                    report.Text("KeieiZenTaihi(2)", Strings.RSetFormat(keieinaiyoBunseki.KeieiZenTaihi, "#####0.00", 9))
                                Else
                                    report.Text("KeieiZenTaihi(2)", "------")
                                End If
                            Else
                                report.Text("KeieiZenTaihi(2)", Strings.RSetFormat(keieinaiyoBunseki.KeieiZenTaihi, "######.##", 9))
                            End If

                        Case 2

                            report.Text("KeieiKingaku(3)", Strings.RSetFormat(keieinaiyoBunseki.KeieiKingaku, "###,###,###,###", 16, minusReplacement))
                            report.Text("KeieiKingaku(4)", Strings.RSetFormat(keieinaiyoBunseki.KeieiZenKingaku, "###,###,###,###", 16, minusReplacement))
                            If keieinaiyoBunseki.KeieiTaihi <> 0 Then
                                If 0 < keieinaiyoBunseki.KeieiTaihi Then
                                    report.Text("KeieiZenTaihi(3)", Strings.RSetFormat(keieinaiyoBunseki.KeieiTaihi, "#####0.00", 9))
                                Else
                                    report.Text("KeieiZenTaihi(3)", "------")
                                End If
                            Else
                                report.Text("KeieiZenTaihi(3)", Strings.RSetFormat(keieinaiyoBunseki.KeieiTaihi, "######.##", 9))
                            End If

                            If keieinaiyoBunseki.KeieiZenTaihi <> 0 Then
                                If 0 < keieinaiyoBunseki.KeieiZenTaihi Then
                                    report.Text("KeieiZenTaihi(4)", Strings.RSetFormat(keieinaiyoBunseki.KeieiZenTaihi, "#####0.00", 9))
                                Else
                                    report.Text("KeieiZenTaihi(4)", "------")
                                End If
                            Else
                                report.Text("KeieiZenTaihi(4)", Strings.RSetFormat(keieinaiyoBunseki.KeieiZenTaihi, "######.##", 9))
                            End If

                        Case 3
                            report.Text("KeieiKingaku(5)", Strings.RSetFormat(keieinaiyoBunseki.KeieiKingaku, "###,###,###,###", 16, minusReplacement))
                            report.Text("KeieiKingaku(6)", Strings.RSetFormat(keieinaiyoBunseki.KeieiZenKingaku, "###,###,###,###", 16, minusReplacement))
                            If keieinaiyoBunseki.KeieiTaihi <> 0 Then
                                If 0 < keieinaiyoBunseki.KeieiTaihi Then
                                    report.Text("KeieiZenTaihi(5)", Strings.RSetFormat(keieinaiyoBunseki.KeieiTaihi, "#####0.00", 9))
                                Else
                                    report.Text("KeieiZenTaihi(5)", "------")
                                End If
                            Else
                                report.Text("KeieiZenTaihi(5)", Strings.RSetFormat(keieinaiyoBunseki.KeieiTaihi, "######.##", 9))
                            End If

                            If keieinaiyoBunseki.KeieiZenTaihi <> 0 Then
                                If 0 < keieinaiyoBunseki.KeieiZenTaihi Then
                                    report.Text("KeieiZenTaihi(6)", Strings.RSetFormat(keieinaiyoBunseki.KeieiZenTaihi, "#####0.00", 9))
                                Else
                                    report.Text("KeieiZenTaihi(6)", "------")
                                End If
                            Else
                                report.Text("KeieiZenTaihi(6)", Strings.RSetFormat(keieinaiyoBunseki.KeieiZenTaihi, "######.##", 9))
                            End If

                        Case 4
                            ' The fourth row completes the amount and ratio pairs, filling
                            ' positions 7 and 8.
                            report.Text("KeieiKingaku(7)", Strings.RSetFormat(keieinaiyoBunseki.KeieiKingaku, "###,###,###,###", 16, minusReplacement))
                            report.Text("KeieiKingaku(8)", Strings.RSetFormat(keieinaiyoBunseki.KeieiZenKingaku, "###,###,###,###", 16, minusReplacement))
                            If keieinaiyoBunseki.KeieiTaihi <> 0 Then
                                If 0 < keieinaiyoBunseki.KeieiTaihi Then
                                    report.Text("KeieiZenTaihi(7)", Strings.RSetFormat(keieinaiyoBunseki.KeieiTaihi, "#####0.00", 9))
                                Else
                                    report.Text("KeieiZenTaihi(7)", "------")
                                End If
                            Else
                                report.Text("KeieiZenTaihi(7)", Strings.RSetFormat(keieinaiyoBunseki.KeieiTaihi, "######.##", 9))
                            End If

                            If keieinaiyoBunseki.KeieiZenTaihi <> 0 Then
                                If 0 < keieinaiyoBunseki.KeieiZenTaihi Then
                                    report.Text("KeieiZenTaihi(8)", Strings.RSetFormat(keieinaiyoBunseki.KeieiZenTaihi, "#####0.00", 9))
                                Else
                                    report.Text("KeieiZenTaihi(8)", "------")
                                End If
                            Else
                                report.Text("KeieiZenTaihi(8)", Strings.RSetFormat(keieinaiyoBunseki.KeieiZenTaihi, "######.##", 9))
                            End If

                        Case 5
                            ' Positions 5 to 7 fill KeieiBunseki(1) to (6) using only the zero and
                            ' nonzero patterns. A negative value here is formatted as a number
                            ' rather than replaced by dashes.
                            If keieinaiyoBunseki.KeieiTaihi <> 0 Then
                                report.Text("KeieiBunseki(1)", Strings.RSetFormat(keieinaiyoBunseki.KeieiTaihi, "#####0.00", 9))
                            Else
                                report.Text("KeieiBunseki(1)", Strings.RSetFormat(keieinaiyoBunseki.KeieiTaihi, "######.##", 9))
                            End If

                            If keieinaiyoBunseki.KeieiZenTaihi <> 0 Then
                                report.Text("KeieiBunseki(2)", Strings.RSetFormat(keieinaiyoBunseki.KeieiZenTaihi, "#####0.00", 9))
                            Else
                                report.Text("KeieiBunseki(2)", Strings.RSetFormat(keieinaiyoBunseki.KeieiZenTaihi, "######.##", 9))
                            End If

                        Case 6

                            If keieinaiyoBunseki.KeieiTaihi <> 0 Then
                                report.Text("KeieiBunseki(3)", Strings.RSetFormat(keieinaiyoBunseki.KeieiTaihi, "#####0.00", 9))
                            Else
                                report.Text("KeieiBunseki(3)", Strings.RSetFormat(keieinaiyoBunseki.KeieiTaihi, "######.##", 9))
                            End If

                            If keieinaiyoBunseki.KeieiZenTaihi <> 0 Then
                                report.Text("KeieiBunseki(4)", Strings.RSetFormat(keieinaiyoBunseki.KeieiZenTaihi, "#####0.00", 9))
                            Else
                                report.Text("KeieiBunseki(4)", Strings.RSetFormat(keieinaiyoBunseki.KeieiZenTaihi, "######.##", 9))
                            End If

                        Case 7

                            If keieinaiyoBunseki.KeieiTaihi <> 0 Then
                                report.Text("KeieiBunseki(5)", Strings.RSetFormat(keieinaiyoBunseki.KeieiTaihi, "#####0.00", 9))
                            Else
                                report.Text("KeieiBunseki(5)", Strings.RSetFormat(keieinaiyoBunseki.KeieiTaihi, "######.##", 9))
                            End If

                            If keieinaiyoBunseki.KeieiZenTaihi <> 0 Then
                                report.Text("KeieiBunseki(6)", Strings.RSetFormat(keieinaiyoBunseki.KeieiZenTaihi, "#####0.00", 9))
                            Else
                                report.Text("KeieiBunseki(6)", Strings.RSetFormat(keieinaiyoBunseki.KeieiZenTaihi, "######.##", 9))
                            End If

                        Case 8
                            If keieinaiyoBunseki.KeieiTaihi <> 0 Then
                                ' Position 8 fills KeieiBunseki(7) and (8) and is the only case
                                ' that flips the sign.
                                If 0 < keieinaiyoBunseki.KeieiTaihi Then
                                    report.Text("KeieiBunseki(7)", Strings.RSetFormat(keieinaiyoBunseki.KeieiTaihi, "#####0.00", 9))
                                Else
                                    ' A negative value is multiplied by -1 before formatting. For
                                    ' example, -3.5 is formatted as 3.5 with the positive pattern,
                                    ' so the field shows no sign.
                                    report.Text("KeieiBunseki(7)", Strings.RSetFormat(keieinaiyoBunseki.KeieiTaihi * -1, "#####0.00", 9))
                                End If
                            Else
                                report.Text("KeieiBunseki(7)", Strings.RSetFormat(keieinaiyoBunseki.KeieiTaihi, "######.##", 9))
                            End If

                            If keieinaiyoBunseki.KeieiZenTaihi <> 0 Then
                                If 0 < keieinaiyoBunseki.KeieiZenTaihi Then
                                    report.Text("KeieiBunseki(8)", Strings.RSetFormat(keieinaiyoBunseki.KeieiZenTaihi, "#####0.00", 9))
                                Else
                                    report.Text("KeieiBunseki(8)", Strings.RSetFormat(keieinaiyoBunseki.KeieiZenTaihi * -1, "#####0.00", 9))
                                End If
                            Else
                                report.Text("KeieiBunseki(8)", Strings.RSetFormat(keieinaiyoBunseki.KeieiZenTaihi, "######.##", 9))
                            End If

                        Case 9
                            If keieinaiyoBunseki.KeieiTaihi <> 0 Then
                                ' Positions 9, 10 and 12 fill KeieiKinHiritsu pairs with the
                                ' two-decimal patterns and no dash case.
                                report.Text("KeieiKinHiritsu(1)", Strings.RSetFormat(keieinaiyoBunseki.KeieiTaihi, "#####0.00", 9))
                            Else
                                report.Text("KeieiKinHiritsu(1)", Strings.RSetFormat(keieinaiyoBunseki.KeieiTaihi, "######.##", 9))
                            End If
                            If keieinaiyoBunseki.KeieiZenTaihi <> 0 Then
                                report.Text("KeieiKinHiritsu(2)", Strings.RSetFormat(keieinaiyoBunseki.KeieiZenTaihi, "#####0.00", 9))
                            Else
                                report.Text("KeieiKinHiritsu(2)", Strings.RSetFormat(keieinaiyoBunseki.KeieiZenTaihi, "######.##", 9))
                            End If

                        Case 10
                            If keieinaiyoBunseki.KeieiTaihi <> 0 Then
                                report.Text("KeieiKinHiritsu(3)", Strings.RSetFormat(keieinaiyoBunseki.KeieiTaihi, "#####0.00", 9))
                            Else
                                report.Text("KeieiKinHiritsu(3)", Strings.RSetFormat(keieinaiyoBunseki.KeieiTaihi, "######.##", 9))
                            End If
                            If keieinaiyoBunseki.KeieiZenTaihi <> 0 Then
                                report.Text("KeieiKinHiritsu(4)", Strings.RSetFormat(keieinaiyoBunseki.KeieiZenTaihi, "#####0.00", 9))
                            Else
                                report.Text("KeieiKinHiritsu(4)", Strings.RSetFormat(keieinaiyoBunseki.KeieiZenTaihi, "######.##", 9))
                            End If

                        Case 11
                            ' Position 11 formats its two ratio columns as amounts instead. They
                            ' are thousands-grouped with no decimals in a 15-character field, and
                            ' minusReplacement is applied.
                            report.Text("KeieiKinHiritsu(5)", Strings.RSetFormat(keieinaiyoBunseki.KeieiTaihi, "###,###,###,###", 15, minusReplacement))
                            report.Text("KeieiKinHiritsu(6)", Strings.RSetFormat(keieinaiyoBunseki.KeieiZenTaihi, "###,###,###,###", 15, minusReplacement))

                        Case 12
                            If keieinaiyoBunseki.KeieiTaihi <> 0 Then
                                report.Text("KeieiKinHiritsu(7)", Strings.RSetFormat(keieinaiyoBunseki.KeieiTaihi, "#####0.00", 9))
                            Else
                                report.Text("KeieiKinHiritsu(7)", Strings.RSetFormat(keieinaiyoBunseki.KeieiTaihi, "######.##", 9))
                            End If
                            If keieinaiyoBunseki.KeieiZenTaihi <> 0 Then

                                report.Text("KeieiKinHiritsu(8)", Strings.RSetFormat(keieinaiyoBunseki.KeieiZenTaihi, "#####0.00", 9))
                            Else
                                report.Text("KeieiKinHiritsu(8)", Strings.RSetFormat(keieinaiyoBunseki.KeieiZenTaihi, "######.##", 9))
                            End If
                    End Select
                Next

                '経営総資産
                ''''''''''''''''''''''''''''''''''''''

                If headerWork.Zenshasu <> 0 Then
                    ' Zenshasu uses the same nonzero and zero patterns as the ratios. It is the
                    ' only two-decimal figure that is also passed minusReplacement.
                    report.Text("SoJujisha", Strings.RSetFormat(headerWork.Zenshasu, "#####0.00", 9, minusReplacement))
                Else
                    report.Text("SoJujisha", Strings.RSetFormat(headerWork.Zenshasu, "######.##", 9, minusReplacement))
                End If

                ' The office name is read from the result data rather than from a header row, so
                ' it is the same on every form printed in this call.
                report.Text("JimushoName", reportData.JimushoName)

                'フォームクロース
                report.FormClose()
                ' Cleared right after the normal close so that Finally does not close the form a
                ' second time.
                check = False

            Finally
                ' Runs on every pass of the header loop. check is True only when FormOpen
                ' succeeded and the normal FormClose was not reached, so the form is closed before
                ' the exception leaves this method.
                If check Then
                    report.FormClose()
                End If
            End Try

        Next

    End Sub

#End Region

End Class
