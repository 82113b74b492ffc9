' Writes one report form from one entry of the result data's parallel header and detail arrays,
' picked by HairetsuNumber, which the caller sets before calling OutputEdit. OutputEdit stores
' info.Customize in a field and passes control to PrintReport. PrintReport reads the minus-sign
' setting from the first output style row, opens the form with layers A and B, and applies the
' base class's color, info and position settings. It then sets every field to bold and writes the
' header fields, including twelve era/year/month column labels. Next it places each type-1 detail
' row by its row serial number and writes the office name last. The form is closed in a Finally
' block once it has been opened.
Imports System
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' 月次損益計算表（営業運転資金比率）出力給者編集クラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiKbRengetsuSonnekihyoEigyoOutputEdit
    Inherits ZaiFwEditBase

    ''' <summary>
    ''' Form name passed to FormOpen. It equals the class name, so the form definition has to be
    ''' registered under this same string.
    ''' </summary>
    Private Const FORM As String = "ZaiKbRengetsuSonnekihyoEigyoOutputEdit"
    ''' <summary>
    ''' Holds the data for the current call. The instance created here is replaced by info.Customize
    ''' in OutputEdit before PrintReport reads it, so the index and all data sets come from the
    ''' caller.
    ''' </summary>
    Private reportData As New ZaiKbRengetsuSonnekihyoOutputResultData
    ''' <summary>
    ''' First row of the output style table, reloaded on each PrintReport call. Its ShosaiFugoKbn
    ''' decides minusReplacement.
    ''' </summary>
    Private outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow
    ''' <summary>
    ''' Passed as the last argument of RSetFormat for amounts and ratios in every detail branch
    ''' except the GyoRenbanEda = 3 sub-row of serial 48, which calls RSetFormat without it.
    ''' </summary>
    Private minusReplacement As Boolean 'マイナス表示方法・マイナス記号を(記号)で変換するかどうか　Substitution

    ''' <summary>
    ''' Entry point used by the control class once per array index. The data and the index it prints
    ''' both travel in info.Customize.
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
        ' The typed field takes info.Customize, so that object must be the result data type that
        ' the control class also fills and reads.
        reportData = info.Customize
        ' Must run after reportData is assigned, because PrintReport takes the index, the style
        ' and every data set from that field.
        PrintReport(Report, info)
    End Sub

    ''' <summary>
    ''' 月次損益計算表（営業運転資金比率）出力給者編集クラス
    ''' </summary>
    ''' <param name="report"></param>
    ''' <param name="info"></param>
    ''' <remarks></remarks>
    Private Sub PrintReport(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        'ローカル変数
        Dim i As Integer 'カウンタ
        ' Index into both data arrays, set by the caller's loop before OutputEdit. For example, 2
        ' prints the third header entry with the third detail entry.
        Dim hairetsuNum As Integer = reportData.HairetsuNumber
        ' Only row 0 is used. An empty style table makes this line throw before any form is
        ' opened.
        outputStyleRow = reportData.OutputStyleDs.M_ZaiOutputStyle(0)
        Dim GyoCnt As Integer
        Dim headerRow As CZaiRengetsuSonnekihyoHeaderData.C_ZaiRengetsuSonnekihyoHeaderRow

        'マイナス表示方法・マイナス記号を(記号)で変換するかどうか　Substitution
        If outputStyleRow.ShosaiFugoKbn.Equals("0") = True Then
            ' Style code "0" keeps amounts and ratios with the normal minus sign.
            minusReplacement = False
        Else
            ' Every other style code turns on the minus-sign substitution for all RSetFormat calls
            ' that receive this flag.
            minusReplacement = True
        End If

        '対象の機関決算データのインデックスを格納する
        Dim headerData As CZaiRengetsuSonnekihyoHeaderData = reportData.ZaiRengetsuSonnekihyoHeaderDs(hairetsuNum)
        ' Must belong to the same period as the header above, because the column labels written
        ' from the header describe the amount columns written from these rows.
        Dim meisaiData As CZaiRengetsuSonnekihyoMeisaiData = reportData.ZaiRengetsuSonnekihyoMeisaiDs(hairetsuNum)

        'フォーム名と　使用レイヤーを設定
        Dim reportForm As String = ZaiKbRengetsuSonnekihyoEigyoOutputEdit.FORM
        ' Both layers go to LayerSet as one comma-separated string.
        Dim reportLayer As String = "A,B"

        ' The Finally closes the form even when a field write throws. With no Catch, the exception
        ' still reaches the caller after the close.
        Try
            ' FormOpen sits inside the Try, so FormClose also runs when the open itself fails.
            report.FormOpen(reportForm)
            ' Layers are chosen right after the open and before any styling or field writes.
            report.LayerSet(reportLayer)

            'デフォルトのフォントスタイル/サイズ設定を読み込む
            Me.ColorSetting(report, info, ZaiFwConst.Category.Print)

            '印刷日時
            Me.DrawInfo(report, info, info.ClassName)
            'ポジション設定
            Me.PositionSetting(report, info, info.ClassName)

            'すべて太字をセット
            SetBoldAll(report)

            'ヘッダー部データの設定
            headerRow = headerData.C_ZaiRengetsuSonnekihyoHeader(0)
            'コード
            report.Text("KomonsakiID", headerRow.KomonsakiID)
            '名称
            report.Text("KomonsakiName", headerRow.KomonsakiName)
            '予算区分
            report.Text("YosanKbn", headerRow.YosanKbn)
            '開始事業年度元号
            report.Text("FromJigyoNendoEra", headerRow.FromJigyoNendoEra)
            '開始事業年度年
            report.Text("FromJigyoNendoYY", Me.ReplaceGannen(headerRow.FromJigyoNendoYY))
            '開始事業年度月
            report.Text("FromJigyoNendoMM", headerRow.FromJigyoNendoMM)
            '開始事業年度日
            report.Text("FromJigyoNendoDD", headerRow.FromJigyoNendoDD)
            '終了事業年度元号
            report.Text("ToJigyoNendoEra", headerRow.ToJigyoNendoEra)
            '終了事業年度年
            report.Text("ToJigyoNendoYY", Me.ReplaceGannen(headerRow.ToJigyoNendoYY))
            '終了事業年度月
            report.Text("ToJigyoNendoMM", headerRow.ToJigyoNendoMM)
            '終了事業年度日
            report.Text("ToJigyoNendoDD", headerRow.ToJigyoNendoDD)
            '提出回
            report.Text("TeishutsuEra", headerRow.TeishutsuEra)
            ' Every year field on this form passes through ReplaceGannen before it is written. Era
            ' and month values are written unchanged.
            report.Text("TeishutsuNen", Me.ReplaceGannen(headerRow.TeishutsuNen))
            ' Written as stored. The column months Tsuki1–Tsuki12 further down go through
            ' RSetFormat with pattern "#" and width 2 instead.
            report.Text("TeishutsuTsuki", headerRow.TeishutsuTsuki)
            '月差
            report.Text("Tsukisu", headerRow.Tsukisu)
            '元号1
            report.Text("Era1", headerRow.Era1)
            '年1
            report.Text("Nen1", Me.ReplaceGannen(headerRow.Nen1))
            '月1
            report.Text("Tsuki1", Strings.RSetFormat(headerRow.Tsuki1, "#", 2))
            '元号2
            report.Text("Era2", headerRow.Era2)
            '年2
            report.Text("Nen2", Me.ReplaceGannen(headerRow.Nen2))
            '月2
            report.Text("Tsuki2", Strings.RSetFormat(headerRow.Tsuki2, "#", 2))
            '元号3
            report.Text("Era3", headerRow.Era3)
            '年3
            report.Text("Nen3", Me.ReplaceGannen(headerRow.Nen3))
            '月3
            report.Text("Tsuki3", Strings.RSetFormat(headerRow.Tsuki3, "#", 2))
            '元号4
            report.Text("Era4", headerRow.Era4)
            '年4
            report.Text("Nen4", Me.ReplaceGannen(headerRow.Nen4))
            '月4
            report.Text("Tsuki4", Strings.RSetFormat(headerRow.Tsuki4, "#", 2))
            '元号5
            report.Text("Era5", headerRow.Era5)
            '年5
            report.Text("Nen5", Me.ReplaceGannen(headerRow.Nen5))
            '月5
            report.Text("Tsuki5", Strings.RSetFormat(headerRow.Tsuki5, "#", 2))
            '元号6
            report.Text("Era6", headerRow.Era6)
            '年6
            report.Text("Nen6", Me.ReplaceGannen(headerRow.Nen6))
            '月6
            report.Text("Tsuki6", Strings.RSetFormat(headerRow.Tsuki6, "#", 2))
            '元号7
            report.Text("Era7", headerRow.Era7)
            '年7
            report.Text("Nen7", Me.ReplaceGannen(headerRow.Nen7))
            '月7
            report.Text("Tsuki7", Strings.RSetFormat(headerRow.Tsuki7, "#", 2))
            '元号8
            report.Text("Era8", headerRow.Era8)
            '年8
            report.Text("Nen8", Me.ReplaceGannen(headerRow.Nen8))
            '月8
            report.Text("Tsuki8", Strings.RSetFormat(headerRow.Tsuki8, "#", 2))
            '元号9
            report.Text("Era9", headerRow.Era9)
            '年9
            report.Text("Nen9", Me.ReplaceGannen(headerRow.Nen9))
            '月9
            report.Text("Tsuki9", Strings.RSetFormat(headerRow.Tsuki9, "#", 2))
            '元号10
            report.Text("Era10", headerRow.Era10)
            '年10
            report.Text("Nen10", Me.ReplaceGannen(headerRow.Nen10))
            '月10
            report.Text("Tsuki10", Strings.RSetFormat(headerRow.Tsuki10, "#", 2))
            '元号11
            report.Text("Era11", headerRow.Era11)
            '年11
            report.Text("Nen11", Me.ReplaceGannen(headerRow.Nen11))
            '月11
            report.Text("Tsuki11", Strings.RSetFormat(headerRow.Tsuki11, "#", 2))
            '元号12
            report.Text("Era12", headerRow.Era12)
            '年12
            report.Text("Nen12", Me.ReplaceGannen(headerRow.Nen12))
            '月12
            report.Text("Tsuki12", Strings.RSetFormat(headerRow.Tsuki12, "#", 2))
            '決算区分
            report.Text("KessanKbn", headerRow.KessanKbn)

            '明細部データの設定
            For i = 0 To meisaiData.C_ZaiRengetsuSonnekihyoMeisai.Count - 1
                ' Declared inside the loop, so each pass works on its own row. GyoCnt, declared
                ' outside, keeps the serial of the last type-1 row after the loop.
                Dim meisaiRow As CZaiRengetsuSonnekihyoMeisaiData.C_ZaiRengetsuSonnekihyoMeisaiRow
                ' Rows are visited in table order. If two rows share a serial, the later one
                ' writes the same field names last, which is the value that remains on the form.
                meisaiRow = meisaiData.C_ZaiRengetsuSonnekihyoMeisai(i)
                ' Only rows with HyoKbn 1 are placed on this form. Rows of any other table type
                ' are skipped without output.
                If meisaiRow.HyoKbn = 1 Then
                    ' GyoCnt becomes the index inside every field name of the row. For example,
                    ' GyoRenban 20 writes KamokuName(20), YosanKingaku(20), Kingaku1(20) through
                    ' Kingaku12(20), and so on.
                    GyoCnt = meisaiRow.GyoRenban
                    ' Serials 1–53 except 48 take the generic row layout, and 48 falls to the
                    ' ElseIf. Anything below 1 or above 53 fails both tests and writes nothing.
                    ' Example: serial 16 passes here, matches no Case below, and so gets only
                    ' amounts, ratio and flags.
                    If Not (meisaiRow.GyoRenban < 1 Or 53 < meisaiRow.GyoRenban Or meisaiRow.GyoRenban = 48) Then
                        ' Only name and code depend on the serial. Serials 7, 15, 16, 47 and 49–53
                        ' match no Case, yet still receive the amount, ratio and flag fields
                        ' written after End Select.
                        Select Case meisaiRow.GyoRenban
                            ' Name and code are written to the field pair built from the serial,
                            ' e.g. KamokuName(3) and KamokuCode(3).
                            Case 1 To 6
                                '科目名称
                                report.Text("KamokuName(" & GyoCnt.ToString() & ")", meisaiRow.KamokuName)
                                '科目番号
                                report.Text("KamokuCode(" & GyoCnt.ToString() & ")", meisaiRow.KamokuCode)
                            ' Same name and code writes as 1–6. Serial 7 falls between the two
                            ' ranges and is left without them.
                            Case 8 To 14
                                '科目名称
                                report.Text("KamokuName(" & GyoCnt.ToString() & ")", meisaiRow.KamokuName)
                                '科目番号
                                report.Text("KamokuCode(" & GyoCnt.ToString() & ")", meisaiRow.KamokuCode)
                            ' Same writes again. Serials 15 and 16 fall between this range and the
                            ' previous one, so they get no name or code.
                            Case 17 To 45
                                '科目名称
                                report.Text("KamokuName(" & GyoCnt.ToString() & ")", meisaiRow.KamokuName)
                                '科目番号
                                report.Text("KamokuCode(" & GyoCnt.ToString() & ")", meisaiRow.KamokuCode)
                            ' Serial 46 shows its account code but not its name.
                            Case 46
                                '科目番号
                                report.Text("KamokuCode(" & GyoCnt.ToString() & ")", meisaiRow.KamokuCode)
                        End Select
                        '予算金額
                        report.Text("YosanKingaku(" & GyoCnt.ToString() & ")", Strings.RSetFormat(meisaiRow.YosanKingaku, "####,###,###", 12, minusReplacement))
                        '累計金額
                        report.Text("RuikeiKingaku(" & GyoCnt.ToString() & ")", Strings.RSetFormat(meisaiRow.RuikeiKingaku, "###,###,###,###", 15, minusReplacement))
                        '累計識別
                        report.Text("RuikeiChk(" & GyoCnt.ToString() & ")", meisaiRow.RuikeiChk)
                        '実績円　割合
                        If meisaiRow.Wariai = 0 Then
                            ' A zero ratio uses "######.##", a pattern with no forced digit,
                            ' instead of the "#####0.00" used for non-zero ratios. Both calls use
                            ' width 9.
                            report.Text("Wariai(" & GyoCnt.ToString() & ")", Strings.RSetFormat(meisaiRow.Wariai, "######.##", 9, minusReplacement))
                        Else
                            ' Any non-zero ratio, positive or negative, uses the pattern with a
                            ' forced units digit and two forced decimals, at width 9.
                            report.Text("Wariai(" & GyoCnt.ToString() & ")", Strings.RSetFormat(meisaiRow.Wariai, "#####0.00", 9, minusReplacement))
                        End If
                        '割合識別
                        report.Text("WariaiChk(" & GyoCnt.ToString() & ")", meisaiRow.WariaiChk)
                        '1月初
                        report.Text("Kingaku1(" & GyoCnt.ToString() & ")", Strings.RSetFormat(meisaiRow.Kingaku1, "####,###,###", 12, minusReplacement))
                        '1月初識別
                        report.Text("Chk1(" & GyoCnt.ToString() & ")", meisaiRow.Chk1)
                        '1月末
                        report.Text("Kingaku2(" & GyoCnt.ToString() & ")", Strings.RSetFormat(meisaiRow.Kingaku2, "####,###,###", 12, minusReplacement))
                        '1月末識別
                        report.Text("Chk2(" & GyoCnt.ToString() & ")", meisaiRow.Chk2)
                        '2月初
                        report.Text("Kingaku3(" & GyoCnt.ToString() & ")", Strings.RSetFormat(meisaiRow.Kingaku3, "####,###,###", 12, minusReplacement))
                        '2月初識別
                        report.Text("Chk3(" & GyoCnt.ToString() & ")", meisaiRow.Chk3)
                        '2月末
                        report.Text("Kingaku4(" & GyoCnt.ToString() & ")", Strings.RSetFormat(meisaiRow.Kingaku4, "####,###,###", 12, minusReplacement))
                        '2月末識別
                        report.Text("Chk4(" & GyoCnt.ToString() & ")", meisaiRow.Chk4)
                        '3月初
                        report.Text("Kingaku5(" & GyoCnt.ToString() & ")", Strings.RSetFormat(meisaiRow.Kingaku5, "####,###,###", 12, minusReplacement))
                        '3月初識別
                        report.Text("Chk5(" & GyoCnt.ToString() & ")", meisaiRow.Chk5)
                        '3月末
                        report.Text("Kingaku6(" & GyoCnt.ToString() & ")", Strings.RSetFormat(meisaiRow.Kingaku6, "####,###,###", 12, minusReplacement))
                        '3月末識別
                        report.Text("Chk6(" & GyoCnt.ToString() & ")", meisaiRow.Chk6)
                        '4月初
                        report.Text("Kingaku7(" & GyoCnt.ToString() & ")", Strings.RSetFormat(meisaiRow.Kingaku7, "####,###,###", 12, minusReplacement))
                        '4月初識別
                        report.Text("Chk7(" & GyoCnt.ToString() & ")", meisaiRow.Chk7)
                        '4月末
                        report.Text("Kingaku8(" & GyoCnt.ToString() & ")", Strings.RSetFormat(meisaiRow.Kingaku8, "####,###,###", 12, minusReplacement))
                        '4月末識別
                        report.Text("Chk8(" & GyoCnt.ToString() & ")", meisaiRow.Chk8)
                        '5月初
                        report.Text("Kingaku9(" & GyoCnt.ToString() & ")", Strings.RSetFormat(meisaiRow.Kingaku9, "####,###,###", 12, minusReplacement))
                        '5月初識別
                        report.Text("Chk9(" & GyoCnt.ToString() & ")", meisaiRow.Chk9)
                        '5月末
                        report.Text("Kingaku10(" & GyoCnt.ToString() & ")", Strings.RSetFormat(meisaiRow.Kingaku10, "####,###,###", 12, minusReplacement))
                        '5月末識別
                        report.Text("Chk10(" & GyoCnt.ToString() & ")", meisaiRow.Chk10)
                        '6月初
                        report.Text("Kingaku11(" & GyoCnt.ToString() & ")", Strings.RSetFormat(meisaiRow.Kingaku11, "####,###,###", 12, minusReplacement))
                        '6月初識別
                        report.Text("Chk11(" & GyoCnt.ToString() & ")", meisaiRow.Chk11)
                        '6月末
                        report.Text("Kingaku12(" & GyoCnt.ToString() & ")", Strings.RSetFormat(meisaiRow.Kingaku12, "####,###,###", 12, minusReplacement))
                        '6月末識別
                        report.Text("Chk12(" & GyoCnt.ToString() & ")", meisaiRow.Chk12)
                    ElseIf meisaiRow.GyoRenban = 48 Then
                        ' Serial 48 is split by GyoRenbanEda into three sub-rows with separate
                        ' field sets: 1 goes to the ...Yosan(48) fields, 2 to the plain (48)
                        ' fields and 3 to the ...Hyoka(48) fields. Any other branch value writes
                        ' nothing. None of the three writes a name, a code or YosanKingaku.
                        If meisaiRow.GyoRenbanEda = 1 Then
                            '1行目：予算
                            '累計金額
                            report.Text("RuikeiKingakuYosan(48)", Strings.RSetFormat(meisaiRow.RuikeiKingaku, "###,###,###,###", 15, minusReplacement))
                            '累計識別
                            report.Text("RuikeiChkYosan(48)", meisaiRow.RuikeiChk)
                            '割合
                            If meisaiRow.Wariai = 0 Then
                                ' Same zero versus non-zero ratio split as in the generic rows,
                                ' written to WariaiYosan(48).
                                report.Text("WariaiYosan(48)", Strings.RSetFormat(meisaiRow.Wariai, "######.##", 9, minusReplacement))
                            Else
                                ' Non-zero ratio of the first sub-row, using the same pattern and
                                ' width as the generic rows.
                                report.Text("WariaiYosan(48)", Strings.RSetFormat(meisaiRow.Wariai, "#####0.00", 9, minusReplacement))
                            End If
                            '割合識別
                            report.Text("WariaiChkYosan(48)", meisaiRow.WariaiChk)
                            '1月初
                            report.Text("Kingaku1Yosan(48)", Strings.RSetFormat(meisaiRow.Kingaku1, "####,###,###", 12, minusReplacement))
                            '1月初識別
                            report.Text("Chk1Yosan(48)", meisaiRow.Chk1)
                            '1月末
                            report.Text("Kingaku2Yosan(48)", Strings.RSetFormat(meisaiRow.Kingaku2, "####,###,###", 12, minusReplacement))
                            '1月末識別
                            report.Text("Chk2Yosan(48)", meisaiRow.Chk2)
                            '2月初
                            report.Text("Kingaku3Yosan(48)", Strings.RSetFormat(meisaiRow.Kingaku3, "####,###,###", 12, minusReplacement))
                            '2月初識別
                            report.Text("Chk3Yosan(48)", meisaiRow.Chk3)
                            '2月末
                            report.Text("Kingaku4Yosan(48)", Strings.RSetFormat(meisaiRow.Kingaku4, "####,###,###", 12, minusReplacement))
                            '2月末識別
                            report.Text("Chk4Yosan(48)", meisaiRow.Chk4)
                            '3月初
                            report.Text("Kingaku5Yosan(48)", Strings.RSetFormat(meisaiRow.Kingaku5, "####,###,###", 12, minusReplacement))
                            '3月初識別
                            report.Text("Chk5Yosan(48)", meisaiRow.Chk5)
                            '3月末
                            report.Text("Kingaku6Yosan(48)", Strings.RSetFormat(meisaiRow.Kingaku6, "####,###,###", 12, minusReplacement))
                            '3月末識別
                            report.Text("Chk6Yosan(48)", meisaiRow.Chk6)
                            '4月初
                            report.Text("Kingaku7Yosan(48)", Strings.RSetFormat(meisaiRow.Kingaku7, "####,###,###", 12, minusReplacement))
                            '4月初識別
                            report.Text("Chk7Yosan(48)", meisaiRow.Chk7)
                            '4月末
                            report.Text("Kingaku8Yosan(48)", Strings.RSetFormat(meisaiRow.Kingaku8, "####,###,###", 12, minusReplacement))
                            '4月末識別
                            report.Text("Chk8Yosan(48)", meisaiRow.Chk8)
                            '5月初
                            report.Text("Kingaku9Yosan(48)", Strings.RSetFormat(meisaiRow.Kingaku9, "####,###,###", 12, minusReplacement))
                            '5月初識別
                            report.Text("Chk9Yosan(48)", meisaiRow.Chk9)
                            '5月末
                            report.Text("Kingaku10Yosan(48)", Strings.RSetFormat(meisaiRow.Kingaku10, "####,###,###", 12, minusReplacement))
                            '5月末識別
                            report.Text("Chk10Yosan(48)", meisaiRow.Chk10)
                            '6月初
                            report.Text("Kingaku11Yosan(48)", Strings.RSetFormat(meisaiRow.Kingaku11, "####,###,###", 12, minusReplacement))
                            '6月初識別
                            report.Text("Chk11Yosan(48)", meisaiRow.Chk11)
                            '6月末
                            report.Text("Kingaku12Yosan(48)", Strings.RSetFormat(meisaiRow.Kingaku12, "####,###,###", 12, minusReplacement))
                            '6月末識別
                            report.Text("Chk12Yosan(48)", meisaiRow.Chk12)
                        ElseIf meisaiRow.GyoRenbanEda = 2 Then
                            '累計金額
                            report.Text("RuikeiKingaku(48)", Strings.RSetFormat(meisaiRow.RuikeiKingaku, "###,###,###,###", 15, minusReplacement))
                            '累計識別
                            report.Text("RuikeiChk(48)", meisaiRow.RuikeiChk)
                            '割合
                            If meisaiRow.Wariai = 0 Then
                                ' Writes to Wariai(48), the same field name the generic path would
                                ' build for serial 48, which that path never reaches.
                                report.Text("Wariai(48)", Strings.RSetFormat(meisaiRow.Wariai, "######.##", 9, minusReplacement))
                            Else
                                ' Non-zero ratio of the second sub-row, written to Wariai(48).
                                report.Text("Wariai(48)", Strings.RSetFormat(meisaiRow.Wariai, "#####0.00", 9, minusReplacement))
                            End If
                            '割合識別
                            report.Text("WariaiChk(48)", meisaiRow.WariaiChk)
                            '1月初
                            report.Text("Kingaku1(48)", Strings.RSetFormat(meisaiRow.Kingaku1, "####,###,###", 12, minusReplacement))
                            '1月初識別
                            report.Text("Chk1(" & GyoCnt.ToString() & ")", meisaiRow.Chk1)
                            '1月末
                            report.Text("Kingaku2(48)", Strings.RSetFormat(meisaiRow.Kingaku2, "####,###,###", 12, minusReplacement))
                            '1月末識別
                            report.Text("Chk2(48)", meisaiRow.Chk2)
                            '2月初
                            report.Text("Kingaku3(48)", Strings.RSetFormat(meisaiRow.Kingaku3, "####,###,###", 12, minusReplacement))
                            '2月初識別
                            report.Text("Chk3(48)", meisaiRow.Chk3)
                            '2月末
                            report.Text("Kingaku4(48)", Strings.RSetFormat(meisaiRow.Kingaku4, "####,###,###", 12, minusReplacement))
                            '2月末識別
                            report.Text("Chk4(48)", meisaiRow.Chk4)
                            '3月初
                            report.Text("Kingaku5(48)", Strings.RSetFormat(meisaiRow.Kingaku5, "####,###,###", 12, minusReplacement))
                            '3月初識別
                            report.Text("Chk5(48)", meisaiRow.Chk5)
                            '3月末
                            report.Text("Kingaku6(48)", Strings.RSetFormat(meisaiRow.Kingaku6, "####,###,###", 12, minusReplacement))
                            '3月末識別
                            report.Text("Chk6(48)", meisaiRow.Chk6)
                            '4月初
                            report.Text("Kingaku7(48)", Strings.RSetFormat(meisaiRow.Kingaku7, "####,###,###", 12, minusReplacement))
                            '4月初識別
                            report.Text("Chk7(48)", meisaiRow.Chk7)
                            '4月末
                            report.Text("Kingaku8(48)", Strings.RSetFormat(meisaiRow.Kingaku8, "####,###,###", 12, minusReplacement))
                            '4月末識別
                            report.Text("Chk8(48)", meisaiRow.Chk8)
                            '5月初
                            report.Text("Kingaku9(48)", Strings.RSetFormat(meisaiRow.Kingaku9, "####,###,###", 12, minusReplacement))
                            '5月初識別
                            report.Text("Chk9(48)", meisaiRow.Chk9)
                            '5月末
                            report.Text("Kingaku10(48)", Strings.RSetFormat(meisaiRow.Kingaku10, "####,###,###", 12, minusReplacement))
                            '5月末識別
                            report.Text("Chk10(48)", meisaiRow.Chk10)
                            '6月初
                            report.Text("Kingaku11(48)", Strings.RSetFormat(meisaiRow.Kingaku11, "####,###,###", 12, minusReplacement))
                            '6月初識別
                            report.Text("Chk11(48)", meisaiRow.Chk11)
                            '6月末
                            report.Text("Kingaku12(48)", Strings.RSetFormat(meisaiRow.Kingaku12, "####,###,###", 12, minusReplacement))
                            '6月末識別
                            report.Text("Chk12(48)", meisaiRow.Chk12)
                        ElseIf meisaiRow.GyoRenbanEda = 3 Then
                            '１行目：評価
                            '累計金額
                            report.Text("RuikeiKingakuHyoka(48)", meisaiRow.RuisekiHyoka)
                            '累計識別
                            report.Text("RuikeiChkHyoka(48)", meisaiRow.RuikeiChk)
                            '割合
                            If meisaiRow.Wariai = 0 Then
                                ' In this sub-row, RSetFormat is called without the
                                ' minusReplacement argument. The accumulated value RuisekiHyoka
                                ' and the monthly values Hyoka1–Hyoka12 are written as stored,
                                ' without any RSetFormat call.
                                report.Text("WariaiHyoka(48)", Strings.RSetFormat(meisaiRow.Wariai, "######.##", 9))
                            Else
                                ' Non-zero ratio of the third sub-row, using the same pattern and
                                ' width but also without the flag.
                                report.Text("WariaiHyoka(48)", Strings.RSetFormat(meisaiRow.Wariai, "#####0.00", 9))
                            End If
                            '割合識別
                            report.Text("WariaiChkHyoka(48)", meisaiRow.WariaiChk)
                            '1月初
                            report.Text("Kingaku1Hyoka(48)", meisaiRow.Hyoka1)
                            '1月初識別
                            report.Text("Chk1Hyoka(48)", meisaiRow.Chk1)
                            '1月末
                            report.Text("Kingaku2Hyoka(48)", meisaiRow.Hyoka2)
                            '1月末識別
                            report.Text("Chk2Hyoka(48)", meisaiRow.Chk2)
                            '2月初
                            report.Text("Kingaku3Hyoka(48)", meisaiRow.Hyoka3)
                            '2月初識別
                            report.Text("Chk3Hyoka(48)", meisaiRow.Chk3)
                            '2月末
                            report.Text("Kingaku4Hyoka(48)", meisaiRow.Hyoka4)
                            '2月末識別
                            report.Text("Chk4Hyoka(48)", meisaiRow.Chk4)
                            '3月初
                            report.Text("Kingaku5Hyoka(48)", meisaiRow.Hyoka5)
                            '3月初識別
                            report.Text("Chk5Hyoka(48)", meisaiRow.Chk5)
                            '3月末
                            report.Text("Kingaku6Hyoka(48)", meisaiRow.Hyoka6)
                            '3月末識別
                            report.Text("Chk6Hyoka(48)", meisaiRow.Chk6)
                            '4月初
                            report.Text("Kingaku7Hyoka(48)", meisaiRow.Hyoka7)
                            '4月初識別
                            report.Text("Chk7Hyoka(48)", meisaiRow.Chk7)
                            '4月末
                            report.Text("Kingaku8Hyoka(48)", meisaiRow.Hyoka8)
                            '4月末識別
                            report.Text("Chk8Hyoka(48)", meisaiRow.Chk8)
                            '5月初
                            report.Text("Kingaku9Hyoka(48)", meisaiRow.Hyoka9)
                            '5月初識別
                            report.Text("Chk9Hyoka(48)", meisaiRow.Chk9)
                            '5月末
                            report.Text("Kingaku10Hyoka(48)", meisaiRow.Hyoka10)
                            '5月末識別
                            report.Text("Chk10Hyoka(48)", meisaiRow.Chk10)
                            '6月初
                            report.Text("Kingaku11Hyoka(48)", meisaiRow.Hyoka11)
                            '6月初識別
                            report.Text("Chk11Hyoka(48)", meisaiRow.Chk11)
                            '6月末
                            report.Text("Kingaku12Hyoka(48)", meisaiRow.Hyoka12)
                            '6月末識別
                            report.Text("Chk12Hyoka(48)", meisaiRow.Chk12)
                        End If
                    End If
                End If
            Next i
            '事務所名
            report.Text("JimushoName", reportData.JimushoName)
        Finally
            ' Runs on normal completion and on any exception after the Try starts. The next
            ' OutputEdit call opens the form again.
            report.FormClose()
        End Try

    End Sub

End Class
