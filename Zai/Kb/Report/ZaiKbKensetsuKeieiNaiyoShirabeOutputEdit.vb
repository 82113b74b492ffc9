' Prints one report page per entry in the result data's header array, filling each page's named
' text fields from one header table and eight detail tables. OutputEdit reads the output style
' once to set the minusReplacement flag. For each page it opens the form and runs the base-class
' color, drawing, position and bold setup. It then copies that page's tables into the class
' fields, and each Output method writes one section by reading those fields. Amounts and ratios
' are right-aligned into fixed widths with Strings.RSetFormat, and most amount formats receive the
' shared flag. The form is closed in a Finally block, so a failing section still closes the page
' before the error propagates.
Imports System.Runtime.InteropServices.Marshal
Imports Jalnorex.Ixvorio.Framework.Common.Log
Imports Jalnorex.Ixvorio.Framework.Common.ProgressController
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Data.CommandInfo
Imports Jalnorex.Ixvorio.Framework.Data.CommandInfo.QueryInfo
Imports Jalnorex.Ixvorio.Framework.Data.Handler
Imports Jalnorex.Ixvorio.Framework.Data.Processer
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Base
Imports Jalnorex.Ixvorio.Framework.Library.Impl
Imports Jalnorex.Ixvorio.Framework.Report.Editor
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Report.Element
Imports Jalnorex.Ixvorio.Framework.Report.Schema
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess


''' <summary>
''' 建設業経営内容調べ比較のClass
''' </summary>
Public Class ZaiKbKensetsuKeieiNaiyoShirabeOutputEdit
    Inherits ZaiFwEditBase

    ''' <summary>
    ''' Form name handed to report.FormOpen for every page, so each page uses the same layout.
    ''' </summary>
    Private Const Form As String = "ZaiKbKensetsuKeieiNaiyoShirabeOutputEdit"
    ''' <summary>
    ''' Compared with the output style's ShosaiFugoKbn: a value equal to "0" turns minusReplacement
    ''' off, and any other value turns it on.
    ''' </summary>
    Private Const Minus = "0"

    ''' <summary>
    ''' The following nine fields hold the current page's tables. OutputEdit assigns all of them
    ''' before calling the section methods, which read them instead of taking parameters. They are
    ''' overwritten on every page, so a section method is only meaningful right after that
    ''' assignment.
    ''' </summary>
    Private cNaiyoShirabeHeader As CZaiKeieiNaiyoShirabeHeaderData
    Private cSeisanseiMeisai As CZaiKeieiSeisanseiMeisaiData
    Private cZaimuNaiyoMeisai As CZaiKeieiZaimuNaiyoMeisaiData
    Private cKatsudoShuekiMeisai As CZaiKeieiKatsudoShuekiMeisaiData
    Private cShikinguriMeisai As CZaiKeieiShikinguriMeisaiData
    Private cTaishakuTaishoMeisai As CZaiKeieiTaishakuTaishoMeisaiData
    Private cSonekiBunkitenMeisai As CZaiKeieiSonnekiBunkitenMeisaiData
    Private cHitsuyoUriageMeisai As CZaiKeieiHitsuyoUriageMeisaiData
    Private cUriageKeikakuMeisai As CZaiKeieiUriageKeikakuMeisaiData

    ''' <summary>
    ''' Set once per OutputEdit call and passed as the last argument of Strings.RSetFormat for most
    ''' amount fields. Most ratio fields and the short four-digit fields do not receive it.
    ''' </summary>
    Private minusReplacement As Boolean

    ''' <summary>
    ''' OutputEditメソッド（通常の帳票出力）
    ''' </summary>
    ''' <param name="report">Report作成用クラス</param>
    Public Overrides Sub OutputEdit(ByVal report As Jalnorex.Ixvorio.Framework.Report.Engine.EngineBase, ByVal info As Jalnorex.Ixvorio.Framework.Report.Engine.OutputInfoItem)

        Dim isFormOpen As Boolean
        Dim style As ZaiOutputStyleData.M_ZaiOutputStyleRow
        ' info.Customize must hold this result type; DirectCast throws InvalidCastException for
        ' any other type instead of returning Nothing.
        Dim dataItem As ZaiKbKeieiNaiyoShirabeOutputResultData = DirectCast(info.Customize, ZaiKbKeieiNaiyoShirabeOutputResultData)

        ' Only the first style row is read, so the style table must contain at least one row.
        style = dataItem.OutputStyleDs.M_ZaiOutputStyle(0)

        ' Example: ShosaiFugoKbn "0" gives False, and "1" gives True. The value does not change
        ' between pages.
        If style.ShosaiFugoKbn.Equals(Minus) Then
            minusReplacement = False
        Else
            minusReplacement = True
        End If

        ' One form per header entry. The eight detail arrays are indexed with the same i, so each
        ' must have at least as many entries as the header array, or the access below throws.
        For i As Integer = 0 To dataItem.KeieiNaiyoShirabeHeaderDs.Length - 1
            Try
                ' Reset before FormOpen so that if FormOpen itself throws, the Finally block does
                ' not close a form that never opened.
                isFormOpen = False
                'Formを開始
                report.FormOpen(Form, True)
                ' Set only after FormOpen returns. From here on, any exception in the page setup
                ' or sections still reaches FormClose.
                isFormOpen = True

                'レイヤの設定
                report.LayerSet("A,B")

                '文字色の変更
                ColorSetting(report, info, ZaiFwConst.Category.Normal)

                '可変項目の印字
                DrawInfo(report, info, info.ClassName, "", 0D, False)

                '項目位置設定
                PositionSetting(report, info)

                ' boldを初期化する
                SetBoldAll(report)

                ' All fields are loaded before any section runs. OutputSeisanseiMeisai also reads
                ' cNaiyoShirabeHeader, so the header must belong to the same page.
                cNaiyoShirabeHeader = dataItem.KeieiNaiyoShirabeHeaderDs(i)
                cUriageKeikakuMeisai = dataItem.KeieiUriageKeikakuMeisaiDs(i)
                cSeisanseiMeisai = dataItem.KeieiSeisanseiMeisai(i)
                cZaimuNaiyoMeisai = dataItem.KeieiZaimuNaiyoMeisai(i)
                cKatsudoShuekiMeisai = dataItem.KeieiKatsudoShuekiMeisai(i)
                cShikinguriMeisai = dataItem.KeieiShikinguriMeisai(i)
                cTaishakuTaishoMeisai = dataItem.KeieiTaishakuTaishoMeisai(i)
                cHitsuyoUriageMeisai = dataItem.KeieiHitsuyoUriageMeisai(i)
                cSonekiBunkitenMeisai = dataItem.KeieiSonnekiBunkitenMeisai(i)

                ' Itemの設定
                OutputNaiyoShirabeHeader(report)
                ' Each section returns early when its table has no rows, leaving those report
                ' fields as the form left them. The remaining sections still run.
                OutputUriageKeikakuMeisai(report)
                OutputSeisanseiMeisai(report)
                OutputZaimuNaiyoMeisai(report)
                OutputKatsudoShuekiMeisai(report)
                OutputShikinguriMeisai(report)
                OutputTaishakuTaishoMeisai(report)
                OutputHitsuyoUriageMeisai(report)
                OutputSonekiBunkitenMeisai(report)

                ' Written after all sections, once per page, with the same value on every page.
                report.Text("JimushoName", dataItem.JimushoName)
            Finally
                ' Closing here pairs every successful FormOpen with one FormClose, whether the
                ' page finished or threw.
                If isFormOpen Then
                    'Formを終了
                    report.FormClose()
                End If
            End Try
        Next

    End Sub

    ''' <summary>
    ''' 建設業経営内容調べヘッダーの設定
    ''' </summary>
    Private Sub OutputNaiyoShirabeHeader(ByVal report As Jalnorex.Ixvorio.Framework.Report.Engine.EngineBase)
        ' An empty header table skips the header fields. OutputSeisanseiMeisai checks the same
        ' count before printing its three counts.
        If cNaiyoShirabeHeader.C_ZaiKeieiNaiyoShirabeHeader.Count = 0 Then
            Return
        End If
        ' Only the first header row is used. Any further rows are ignored.
        Dim row As CZaiKeieiNaiyoShirabeHeaderData.C_ZaiKeieiNaiyoShirabeHeaderRow = cNaiyoShirabeHeader.C_ZaiKeieiNaiyoShirabeHeader(0)
        report.Text("KomonsakiID", row.KomonsakiID)
        report.Text("KomonsakiName", row.KomonsakiName)
        report.Text("TeishutsuEra", row.TeishutsuEra)
        ' The year passes through ReplaceGannen before printing; the era and month are printed as
        ' stored.
        report.Text("TeishutsuNen", ReplaceGannen(row.TeishutsuNen))
        report.Text("TeishutsuTsuki", row.TeishutsuTsuki)
        report.Text("TeishutsuTsukisu", row.Tsukisu)
        row = Nothing
    End Sub

    ''' <summary>売上高</summary>
    Private Sub OutputUriageKeikakuMeisai(ByVal report As Jalnorex.Ixvorio.Framework.Report.Engine.EngineBase)

        ' Only row 0 is used. The twelve monthly column sets are read from that same row.
        If cUriageKeikakuMeisai.C_ZaiKeieiUriageKeikakuMeisai.Count = 0 Then
            Return
        End If

        Dim row As CZaiKeieiUriageKeikakuMeisaiData.C_ZaiKeieiUriageKeikakuMeisaiRow = cUriageKeikakuMeisai.C_ZaiKeieiUriageKeikakuMeisai(0)

        ' Amounts use a 15-character width. The target, cumulative, target-sales and projected
        ' amounts all receive the minus flag.
        report.Text("UriageKingaku(1)", Strings.RSetFormat(row.MokuhyoGaku, "###,###,###,###", 15, minusReplacement))
        report.Text("UriageKingaku(2)", Strings.RSetFormat(row.RuikeiGaku, "###,###,###,###", 15, minusReplacement))

        ' Ratio rule used throughout this class. Zero uses the pattern with no mandatory digits, a
        ' positive value uses "#####0.00" (for example 85.5 gives 85.50), and a negative value
        ' prints the literal "------" instead of a number.
        If (row.Tasseiritsu = 0) Then
            report.Text("UriageKingaku(3)", Strings.RSetFormat(row.Tasseiritsu, "######.##", 9))
        ElseIf (row.Tasseiritsu > 0) Then
            report.Text("UriageKingaku(3)", Strings.RSetFormat(row.Tasseiritsu, "#####0.00", 9))
        Else
            report.Text("UriageKingaku(3)", "------")
        End If

        report.Text("UriageKingaku(4)", Strings.RSetFormat(row.MokuhyoUriage, "###,###,###,###", 15, minusReplacement))
        report.Text("UriageKingaku(5)", Strings.RSetFormat(row.Mikomigaku, "###,###,###,###", 15, minusReplacement))

        ' The report slot number i matches the column suffix i. Month 3 reads UriageEra3,
        ' UriageNen3, UriageTsuki3, TsukiUriageKingaku3 and RuikeiKingaku3 and fills slot (3) of
        ' each field, so the row must expose all sixty columns.
        For i = 1 To 12
            ' Columns are read by name through row.Item rather than typed properties, and each
            ' value goes through NullReplace before it is printed or formatted.
            report.Text(String.Format("UriageEra({0})", i), NullReplace.NStr(row.Item(String.Format("UriageEra{0}", i))))
            report.Text(String.Format("UriageNen({0})", i), ReplaceGannen(NullReplace.NInt(row.Item(String.Format("UriageNen{0}", i)))))
            ' The month is formatted as a two-character, right-aligned number without the minus
            ' flag.
            report.Text("UriageTsuki(" & i.ToString & ")", Strings.RSetFormat(NullReplace.NDec(row("UriageTsuki" & i.ToString)), "##", 2))
            report.Text("UriageTsukiUriageKingaku(" & i.ToString & ")", Strings.RSetFormat(NullReplace.NDec(row("TsukiUriageKingaku" & i.ToString)), "####,###,###", 12, minusReplacement))
            report.Text("UriageRuikeiKingaku(" & i.ToString & ")", Strings.RSetFormat(NullReplace.NDec(row("RuikeiKingaku" & i.ToString)), "###,###,###,###", 15, minusReplacement))
        Next

        ' The average monthly sales uses the 12-character pattern but, unlike the other amounts
        ' here, is formatted without the minus flag.
        report.Text("UriageTsukiHeikin", Strings.RSetFormat(row.HeikinUriage, "####,###,###", 12))
        row = Nothing
    End Sub

    ''' <summary>製造原価明細</summary>
    Private Sub OutputSeisanseiMeisai(ByVal report As Jalnorex.Ixvorio.Framework.Report.Engine.EngineBase)
        ' The three header counts below are printed only when there are detail rows, and only if
        ' the header table is non-empty.
        If cSeisanseiMeisai.C_ZaiKeieiSeisanseiMeisai.Count = 0 Then
            Return
        End If

        If cNaiyoShirabeHeader.C_ZaiKeieiNaiyoShirabeHeader.Count <> 0 Then
            report.Text("SeisanYakuinsu", cNaiyoShirabeHeader.C_ZaiKeieiNaiyoShirabeHeader(0).Yakuinsu)
            report.Text("SeisanHanbaisu", cNaiyoShirabeHeader.C_ZaiKeieiNaiyoShirabeHeader(0).Hanabaisu)
            report.Text("SeisanSeizosu", cNaiyoShirabeHeader.C_ZaiKeieiNaiyoShirabeHeader(0).Seizousu)
        End If

        ' Every row is printed. KomokuNumber n picks slot 2n-1 for the current-month figures and
        ' slot 2n for the previous-year figures. For example, n = 3 fills SeisanKingaku(5) and (6)
        ' and SeisanTaihi(5) and (6).
        For idx = 0 To cSeisanseiMeisai.C_ZaiKeieiSeisanseiMeisai.Count - 1

            Dim row As CZaiKeieiSeisanseiMeisaiData.C_ZaiKeieiSeisanseiMeisaiRow = cSeisanseiMeisai.C_ZaiKeieiSeisanseiMeisai(idx)

            report.Text("SeisanKingaku(" & (row.KomokuNumber * 2 - 1).ToString & ")", Strings.RSetFormat(row.TogetsuKingaku, "####,###,###", 12, minusReplacement))

            ' Same zero, positive and negative ratio rule as the sales rate. Here the two
            ' formatted branches also pass the minus flag.
            If (row.TogetsuTaihi = 0) Then
                report.Text("SeisanTaihi(" & (row.KomokuNumber * 2 - 1).ToString & ")", Strings.RSetFormat(row.TogetsuTaihi, "######.##", 9, minusReplacement))
            ElseIf (row.TogetsuTaihi > 0) Then
                report.Text("SeisanTaihi(" & (row.KomokuNumber * 2 - 1).ToString & ")", Strings.RSetFormat(row.TogetsuTaihi, "#####0.00", 9, minusReplacement))
            Else
                report.Text("SeisanTaihi(" & (row.KomokuNumber * 2 - 1).ToString & ")", "------")
            End If

            report.Text("SeisanKingaku(" & (row.KomokuNumber * 2).ToString & ")", Strings.RSetFormat(row.ZennenKingaku, "####,###,###", 12, minusReplacement))

            ' The previous-year ratio follows the same three-way rule, written to the even slot
            ' 2n.
            If (row.ZennenTaihi = 0) Then
                report.Text("SeisanTaihi(" & (row.KomokuNumber * 2).ToString & ")", Strings.RSetFormat(row.ZennenTaihi, "######.##", 9, minusReplacement))
            ElseIf (row.ZennenTaihi > 0) Then
                report.Text("SeisanTaihi(" & (row.KomokuNumber * 2).ToString & ")", Strings.RSetFormat(row.ZennenTaihi, "#####0.00", 9, minusReplacement))
            Else
                report.Text("SeisanTaihi(" & (row.KomokuNumber * 2).ToString & ")", "------")
            End If
            row = Nothing
        Next
    End Sub

    ''' <summary>財務内容明細</summary>
    Private Sub OutputZaimuNaiyoMeisai(ByVal report As Jalnorex.Ixvorio.Framework.Report.Engine.EngineBase)

        If cZaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.Count = 0 Then
            Return
        End If

        ' Slots are not derived by arithmetic here. Each KomokuNumber maps to fixed slots through
        ' the Select blocks below, and numbers with no mapping (for example 0 or 11) write
        ' nothing.
        For idx = 0 To cZaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.Count - 1

            Dim row As CZaiKeieiZaimuNaiyoMeisaiData.C_ZaiKeieiZaimuNaiyoMeisaiRow = cZaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai(idx)

            ' Items 2 and 4 through 8 print a single current-period value: 2→3, 4→6, 5→7, 6→8, 7→9
            ' and 8→10.
            If (row.KomokuNumber = 2 Or (4 <= row.KomokuNumber And row.KomokuNumber <= 8)) Then
                Select Case row.KomokuNumber

                    Case 2
                        report.Text("ZaimuKingaku(3)", Strings.RSetFormat(NullReplace.NDec(row.TogetsuKingaku), "####,###,###", 12, minusReplacement))
                    Case 4
                        report.Text("ZaimuKingaku(6)", Strings.RSetFormat(NullReplace.NDec(row.TogetsuKingaku), "####,###,###", 12, minusReplacement))
                    Case 5
                        ' Items 5 and 7 pass TogetsuKingaku straight to report.Text with no
                        ' NullReplace or RSetFormat, so they appear as stored rather than
                        ' right-aligned.
                        report.Text("ZaimuKingaku(7)", row.TogetsuKingaku)
                    Case 6
                        report.Text("ZaimuKingaku(8)", Strings.RSetFormat(NullReplace.NDec(row.TogetsuKingaku), "####,###,###", 12, minusReplacement))
                    Case 7
                        report.Text("ZaimuKingaku(9)", row.TogetsuKingaku)
                    Case 8
                        report.Text("ZaimuKingaku(10)", Strings.RSetFormat(NullReplace.NDec(row.TogetsuKingaku), "####,###,###", 12, minusReplacement))
                    Case Else
                        Exit Select

                End Select

            ElseIf (row.KomokuNumber = 10) Then

                ' Item 10 is the only one that prints both the current and the previous-period
                ' value as six-character integers, into slots 13 and 14.
                report.Text("ZaimuKingaku(13)", Strings.RSetFormat(NullReplace.NDec(row.TogetsuKingaku), "######", 6, minusReplacement))
                report.Text("ZaimuKingaku(14)", Strings.RSetFormat(NullReplace.NDec(row.ZenkimatsuKingaku), "######", 6, minusReplacement))

            Else

                ' Items 1, 3 and 9 are ratios: current value to slots 1, 4 and 11, previous-period
                ' value to 2, 5 and 12. Unlike the other sections, a negative non-zero value is
                ' formatted with "#####0.00" rather than replaced by dashes.
                If (0 = NullReplace.NDec(row.TogetsuKingaku)) Then
                    Select Case row.KomokuNumber

                        Case 1
                            report.Text("ZaimuKingaku(1)", Strings.RSetFormat(NullReplace.NDec(row.TogetsuKingaku), "######.##", 9, minusReplacement))
                        Case 3
                            report.Text("ZaimuKingaku(4)", Strings.RSetFormat(NullReplace.NDec(row.TogetsuKingaku), "######.##", 9, minusReplacement))
                        Case 9
                            report.Text("ZaimuKingaku(11)", Strings.RSetFormat(NullReplace.NDec(row.TogetsuKingaku), "######.##", 9, minusReplacement))
                        Case Else
                            Exit Select

                    End Select
                Else
                    Select Case row.KomokuNumber

                        Case 1
                            report.Text("ZaimuKingaku(1)", Strings.RSetFormat(NullReplace.NDec(row.TogetsuKingaku), "#####0.00", 9, minusReplacement))

                        Case 3
                            report.Text("ZaimuKingaku(4)", Strings.RSetFormat(NullReplace.NDec(row.TogetsuKingaku), "#####0.00", 9, minusReplacement))
                        Case 9
                            report.Text("ZaimuKingaku(11)", Strings.RSetFormat(NullReplace.NDec(row.TogetsuKingaku), "#####0.00", 9, minusReplacement))
                        Case Else
                            Exit Select

                    End Select
                End If
                ' The previous-period value is checked separately, so one value can be zero and
                ' the other not. Each picks its pattern independently.
                If (0 = NullReplace.NDec(row.ZenkimatsuKingaku)) Then
                    Select Case row.KomokuNumber
                        Case 1
                            report.Text("ZaimuKingaku(2)", Strings.RSetFormat(NullReplace.NDec(row.ZenkimatsuKingaku), "######.##", 9, minusReplacement))
                        Case 3
                            report.Text("ZaimuKingaku(5)", Strings.RSetFormat(NullReplace.NDec(row.ZenkimatsuKingaku), "######.##", 9, minusReplacement))
                        Case 9
                            report.Text("ZaimuKingaku(12)", Strings.RSetFormat(NullReplace.NDec(row.ZenkimatsuKingaku), "######.##", 9, minusReplacement))
                        Case Else
                            Exit Select
                    End Select
                Else
                    Select Case row.KomokuNumber

                        Case 1
                            report.Text("ZaimuKingaku(2)", Strings.RSetFormat(NullReplace.NDec(row.ZenkimatsuKingaku), "#####0.00", 9, minusReplacement))
                        Case 3
                            report.Text("ZaimuKingaku(5)", Strings.RSetFormat(NullReplace.NDec(row.ZenkimatsuKingaku), "#####0.00", 9, minusReplacement))
                        Case 9
                            report.Text("ZaimuKingaku(12)", Strings.RSetFormat(NullReplace.NDec(row.ZenkimatsuKingaku), "#####0.00", 9, minusReplacement))
                        Case Else
                            Exit Select

                    End Select
                End If

            End If
            row = Nothing
        Next
    End Sub

    ''' <summary>活動収益分析</summary>
    Private Sub OutputKatsudoShuekiMeisai(ByVal report As Jalnorex.Ixvorio.Framework.Report.Engine.EngineBase)

        If cKatsudoShuekiMeisai.C_ZaiKeieiKatsudoShuekiMeisai.Count = 0 Then
            Return
        End If

        ' Mapping: item 3 amounts go to slots 5 and 6; items 1 and 2 go to 2n-1 and 2n (1→1,2 and
        ' 2→3,4); item 5 goes to 7 and 8; items 6 and 7 go to 2(n-1)-1 and 2(n-1) (6→9,10 and
        ' 7→11,12).
        For idx = 0 To cKatsudoShuekiMeisai.C_ZaiKeieiKatsudoShuekiMeisai.Count - 1
            Dim row As CZaiKeieiKatsudoShuekiMeisaiData.C_ZaiKeieiKatsudoShuekiMeisaiRow = cKatsudoShuekiMeisai.C_ZaiKeieiKatsudoShuekiMeisai(idx)

            ' Item 3 holds amounts rather than ratios, so it uses the 12-character amount pattern
            ' with the minus flag and no zero or sign check.
            If row.KomokuNumber = 3 Then

                report.Text("KatsudoBunseki(5)", Strings.RSetFormat(row.TogetsuBunseki, "####,###,###", 12, minusReplacement))
                report.Text("KatsudoBunseki(6)", Strings.RSetFormat(row.ZenkimatsuBunseki, "####,###,###", 12, minusReplacement))

            Else

                ' Items 1, 2 and 5 use a 7-character ratio and items 6 and 7 a 9-character ratio.
                ' None of these ratio formats passes the minus flag.
                If (0 = row.TogetsuBunseki) Then
                    If (row.KomokuNumber = 1 OrElse row.KomokuNumber = 2 OrElse row.KomokuNumber = 5) Then
                        If row.KomokuNumber = 5 Then
                            report.Text("KatsudoBunseki(7)", Strings.RSetFormat(row.TogetsuBunseki, "####.##", 7))
                        Else
                            report.Text("KatsudoBunseki(" & (row.KomokuNumber * 2 - 1).ToString & ")", Strings.RSetFormat(row.TogetsuBunseki, "####.##", 7))
                        End If
                    ElseIf (row.KomokuNumber = 6 OrElse row.KomokuNumber = 7) Then
                        report.Text("KatsudoBunseki(" & ((row.KomokuNumber - 1) * 2 - 1).ToString & ")", Strings.RSetFormat(row.TogetsuBunseki, "######.##", 9))
                    End If
                ElseIf (row.TogetsuBunseki > 0) Then
                    If (row.KomokuNumber = 1 OrElse row.KomokuNumber = 2 OrElse row.KomokuNumber = 5) Then
                        If row.KomokuNumber = 5 Then
                            report.Text("KatsudoBunseki(7)", Strings.RSetFormat(row.TogetsuBunseki, "###0.00", 7))
                        Else
                            report.Text("KatsudoBunseki(" & (row.KomokuNumber * 2 - 1).ToString & ")", Strings.RSetFormat(row.TogetsuBunseki, "###0.00", 7))
                        End If
                    ElseIf (row.KomokuNumber = 6 OrElse row.KomokuNumber = 7) Then
                        report.Text("KatsudoBunseki(" & ((row.KomokuNumber - 1) * 2 - 1).ToString & ")", Strings.RSetFormat(row.TogetsuBunseki, "#####0.00", 9))
                    End If
                Else
                    ' For negative values, items 5, 6 and 7 still print the number with the ".00"
                    ' pattern. Any other item number gets "------" at slot 2n-1, so item 1 shows
                    ' dashes in slot 1 and item 2 in slot 3.
                    If row.KomokuNumber = 5 Then
                        report.Text("KatsudoBunseki(7)", Strings.RSetFormat(row.TogetsuBunseki, "###0.00", 7))
                    ElseIf row.KomokuNumber = 6 OrElse row.KomokuNumber = 7 Then
                        report.Text("KatsudoBunseki(" & ((row.KomokuNumber - 1) * 2 - 1).ToString & ")", Strings.RSetFormat(row.TogetsuBunseki, "#####0.00", 9))
                    Else
                        report.Text("KatsudoBunseki(" & (row.KomokuNumber * 2 - 1).ToString & ")", "------")
                    End If
                End If

                ' The previous-period value follows the same three-way rule independently and
                ' writes the even slot of each pair.
                If (0 = row.ZenkimatsuBunseki) Then
                    If (row.KomokuNumber = 1 OrElse row.KomokuNumber = 2 OrElse row.KomokuNumber = 5) Then
                        If row.KomokuNumber = 5 Then
                            report.Text("KatsudoBunseki(8)", Strings.RSetFormat(row.ZenkimatsuBunseki, "####.##", 7))
                        Else
                            report.Text("KatsudoBunseki(" & (row.KomokuNumber * 2).ToString & ")", Strings.RSetFormat(row.ZenkimatsuBunseki, "####.##", 7))
                        End If
                    ElseIf (row.KomokuNumber = 6 OrElse row.KomokuNumber = 7) Then
                        report.Text("KatsudoBunseki(" & ((row.KomokuNumber - 1) * 2).ToString & ")", Strings.RSetFormat(row.ZenkimatsuBunseki, "######.##", 9))
                    End If
                ElseIf (row.ZenkimatsuBunseki > 0) Then
                    If (row.KomokuNumber = 1 OrElse row.KomokuNumber = 2 OrElse row.KomokuNumber = 5) Then
                        If row.KomokuNumber = 5 Then
                            report.Text("KatsudoBunseki(8)", Strings.RSetFormat(row.ZenkimatsuBunseki, "###0.00", 7))
                        Else
                            report.Text("KatsudoBunseki(" & (row.KomokuNumber * 2).ToString & ")", Strings.RSetFormat(row.ZenkimatsuBunseki, "###0.00", 7))
                        End If
                    ElseIf (row.KomokuNumber = 6 OrElse row.KomokuNumber = 7) Then
                        report.Text("KatsudoBunseki(" & ((row.KomokuNumber - 1) * 2).ToString & ")", Strings.RSetFormat(row.ZenkimatsuBunseki, "#####0.00", 9))
                    End If
                Else
                    ' Negative previous-period values show dashes at slot 2n for items other than
                    ' 5, 6 and 7.
                    If row.KomokuNumber = 5 Then
                        report.Text("KatsudoBunseki(8)", Strings.RSetFormat(row.ZenkimatsuBunseki, "###0.00", 7))
                    ElseIf row.KomokuNumber = 6 OrElse row.KomokuNumber = 7 Then
                        report.Text("KatsudoBunseki(" & ((row.KomokuNumber - 1) * 2).ToString & ")", Strings.RSetFormat(row.ZenkimatsuBunseki, "#####0.00", 9))
                    Else
                        report.Text("KatsudoBunseki(" & (row.KomokuNumber * 2).ToString & ")", "------")
                    End If
                End If
            End If
            row = Nothing
        Next
    End Sub

    ''' <summary>資金繰り内訳明細</summary>
    Private Sub OutputShikinguriMeisai(ByVal report As Jalnorex.Ixvorio.Framework.Report.Engine.EngineBase)

        If cShikinguriMeisai.C_ZaiKeieiShikinguriMeisai.Count = 0 Then
            Return
        End If

        ' These two name fields are blanked on every page before any rows are printed, whatever
        ' the rows contain.
        report.Text("ShikinKamokuName(4)", String.Empty)
        report.Text("ShikinKamokuName(8)", String.Empty)
        For idx = 0 To cShikinguriMeisai.C_ZaiKeieiShikinguriMeisai.Count - 1

            Dim row As CZaiKeieiShikinguriMeisaiData.C_ZaiKeieiShikinguriMeisaiRow = cShikinguriMeisai.C_ZaiKeieiShikinguriMeisai(idx)
            ' Items 8 and 19 hold ratios in both columns. Zero uses the optional-digit pattern,
            ' and any non-zero value, negative included, uses "#####0.00".
            If (row.KomokuNumber = 8 OrElse row.KomokuNumber = 19) Then
                If (0 = row.GenYokin) Then
                    report.Text("ShikinGenYokin(" & row.KomokuNumber.ToString & ")", Strings.RSetFormat(row.GenYokin, "######.##", 9, minusReplacement))
                Else
                    report.Text("ShikinGenYokin(" & row.KomokuNumber.ToString & ")", Strings.RSetFormat(row.GenYokin, "#####0.00", 9, minusReplacement))
                End If

                If (0 = row.Tegata) Then
                    report.Text("ShikinTegata(" & row.KomokuNumber.ToString & ")", Strings.RSetFormat(row.Tegata, "######.##", 9, minusReplacement))
                Else
                    report.Text("ShikinTegata(" & row.KomokuNumber.ToString & ")", Strings.RSetFormat(row.Tegata, "#####0.00", 9, minusReplacement))
                End If
            ElseIf (1 <= row.KomokuNumber AndAlso row.KomokuNumber <= 25) Then
                report.Text("ShikinGenYokin(" & row.KomokuNumber.ToString & ")", Strings.RSetFormat(row.GenYokin, "####,###,###", 12, minusReplacement))
                report.Text("ShikinTegata(" & row.KomokuNumber.ToString & ")", Strings.RSetFormat(row.Tegata, "####,###,###", 12, minusReplacement))
            ElseIf (26 <= row.KomokuNumber AndAlso row.KomokuNumber <= 43) Then
                report.Text("ShikinKingaku(" & (row.KomokuNumber - 25).ToString & ")", Strings.RSetFormat(row.GenYokin, "####,###,###", 12, minusReplacement))
            End If
            row = Nothing
        Next
    End Sub

    ''' <summary>貸借対象明細</summary>
    Private Sub OutputTaishakuTaishoMeisai(ByVal report As Jalnorex.Ixvorio.Framework.Report.Engine.EngineBase)

        If cTaishakuTaishoMeisai.C_ZaiKeieiTaishakuTaishoMeisai.Count = 0 Then
            Return
        End If

        ' Slots are numbered by row position rather than by any item number, so the table's row
        ' order decides where each line prints. The first row fills slot 1.
        For i As Integer = 1 To cTaishakuTaishoMeisai.C_ZaiKeieiTaishakuTaishoMeisai.Count

            Dim row As CZaiKeieiTaishakuTaishoMeisaiData.C_ZaiKeieiTaishakuTaishoMeisaiRow = cTaishakuTaishoMeisai.C_ZaiKeieiTaishakuTaishoMeisai(i - 1)

            report.Text("TaiKingaku(" & i.ToString & ")", Strings.RSetFormat(row.Kingaku, "####,###,###", 12, minusReplacement))

            ' A non-zero ratio, negative included, uses "#####0.00". Zero uses the optional-digit
            ' pattern. Neither passes the minus flag.
            If row.Koseihi <> 0 Then
                report.Text("TaiKoseihi(" & i.ToString & ")", Strings.RSetFormat(row.Koseihi, "#####0.00", 9))
            Else
                report.Text("TaiKoseihi(" & i.ToString & ")", Strings.RSetFormat(row.Koseihi, "######.##", 9))
            End If

            report.Text("TaiZogen(" & i.ToString & ")", Strings.RSetFormat(row.Zogen, "####,###,###", 12, minusReplacement))

            row = Nothing
        Next
    End Sub

    ''' <summary>所要売上高</summary>
    Private Sub OutputHitsuyoUriageMeisai(ByVal report As Jalnorex.Ixvorio.Framework.Report.Engine.EngineBase)

        If cHitsuyoUriageMeisai.C_ZaiKeieiHitsuyoUriageMeisai.Count = 0 Then
            Return
        End If

        ' Only the first row is used. The month columns read in the loop below come from the same
        ' row.
        Dim row As CZaiKeieiHitsuyoUriageMeisaiData.C_ZaiKeieiHitsuyoUriageMeisaiRow = cHitsuyoUriageMeisai.C_ZaiKeieiHitsuyoUriageMeisai(0)

        report.Text("RiekiKingaku(1)", Strings.RSetFormat(row.KibouRieki, "####,###,###", 12, minusReplacement))
        report.Text("RiekiKingaku(2)", Strings.RSetFormat(row.YosoKoteihi, "####,###,###", 12, minusReplacement))

        ' The expected profit rate uses the zero, positive and negative rule in a 7-character
        ' width.
        If (row.YosoRiekiritsu = 0) Then
            report.Text("RiekiKingaku(3)", Strings.RSetFormat(row.YosoRiekiritsu, "####.##", 7))
        ElseIf (row.YosoRiekiritsu > 0) Then
            report.Text("RiekiKingaku(3)", Strings.RSetFormat(row.YosoRiekiritsu, "###0.00", 7))
        Else
            report.Text("RiekiKingaku(3)", "------")
        End If

        report.Text("RiekiKingaku(4)", Strings.RSetFormat(row.HitsuyoUriage, "###,###,###,###", 15, minusReplacement))


        ' As in the sales section, slot i reads the columns with suffix i through row.Item and
        ' NullReplace, so the row must expose all twelve sets of RiekiUriage columns.
        For i = 1 To 12
            report.Text(String.Format("RiekiUriageEra({0})", i), NullReplace.NStr(row.Item(String.Format("RiekiUriageEra{0}", i))))
            report.Text(String.Format("RiekiUriageNen({0})", i), ReplaceGannen(NullReplace.NInt(row.Item(String.Format("RiekiUriageNen{0}", i)))))
            report.Text("RiekiUriageTsuki(" & i.ToString & ")", Strings.RSetFormat(NullReplace.NDec(row("RiekiUriageTsuki" & i.ToString)), "##", 2))
            report.Text("RiekiUriageKingaku(" & i.ToString & ")", Strings.RSetFormat(NullReplace.NDec(row("RiekiUriageKingaku" & i.ToString)), "####,###,###", 12, minusReplacement))
        Next

        ' The projected profit and the difference are written after the monthly loop into slots 5
        ' and 6.
        report.Text("RiekiKingaku(5)", Strings.RSetFormat(row.RiekiMikomi, "####,###,###", 12, minusReplacement))
        report.Text("RiekiKingaku(6)", Strings.RSetFormat(row.Sagaku, "####,###,###", 12, minusReplacement))
        row = Nothing
    End Sub

    ''' <summary>損益分岐点明細</summary>
    Private Sub OutputSonekiBunkitenMeisai(ByVal report As Jalnorex.Ixvorio.Framework.Report.Engine.EngineBase)

        If cSonekiBunkitenMeisai.C_ZaiKeieiSonnekiBunkitenMeisai.Count = 0 Then
            Return
        End If

        ' Only the first row is used, and it supplies two era, year and month triples for the two
        ' compared periods.
        Dim row As CZaiKeieiSonnekiBunkitenMeisaiData.C_ZaiKeieiSonnekiBunkitenMeisaiRow = cSonekiBunkitenMeisai.C_ZaiKeieiSonnekiBunkitenMeisai(0)

        report.Text("SonEra(1)", row.Era1)
        report.Text("SonNen(1)", ReplaceGannen(row.Nen1))
        ' The month value is wrapped in a Decimal before being passed to RSetFormat, and printed
        ' two characters wide.
        report.Text("SonTsuki(1)", Strings.RSetFormat(New Decimal(row.Tsuki1), "##", 2))
        report.Text("SonEra(2)", row.Era2)
        report.Text("SonNen(2)", ReplaceGannen(row.Nen2))
        report.Text("SonTsuki(2)", Strings.RSetFormat(New Decimal(row.Tsuki2), "##", 2))

        report.Text("SonKingaku(1)", Strings.RSetFormat(row.Uriagedaka, "####,###,###", 12, minusReplacement))
        report.Text("SonKingaku(2)", Strings.RSetFormat(row.Koteihi1, "####,###,###", 12, minusReplacement))
        report.Text("SonKingaku(3)", Strings.RSetFormat(row.Hendohi1, "####,###,###", 12, minusReplacement))
        ' Slots 4 to 8 are four-character values formatted without the minus flag, unlike the
        ' 12-character amounts around them.
        report.Text("SonKingaku(4)", Strings.RSetFormat(row.Koteihi2, "####", 4))
        report.Text("SonKingaku(5)", Strings.RSetFormat(row.Hendohi2, "####", 4))
        report.Text("SonKingaku(6)", Strings.RSetFormat(row.Koteihi3, "####", 4))
        report.Text("SonKingaku(7)", Strings.RSetFormat(row.Hendohi3, "####", 4))
        report.Text("SonKingaku(8)", Strings.RSetFormat(row.Riekiritsu, "####", 4))
        report.Text("SonKingaku(9)", Strings.RSetFormat(row.Bunkiten, "####,###,###", 12, minusReplacement))

        ' A zero safety rate uses the optional-digit pattern. Any non-zero value, negative
        ' included, uses "###0.00" in 7 characters.
        If (0 = row.Anzenritsu) Then
            report.Text("SonKingaku(10)", Strings.RSetFormat(row.Anzenritsu, "####.##", 7))
        Else
            report.Text("SonKingaku(10)", Strings.RSetFormat(row.Anzenritsu, "###0.00", 7))
        End If
        row = Nothing
    End Sub
End Class
