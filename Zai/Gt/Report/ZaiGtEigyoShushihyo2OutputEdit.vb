' Writes a business income and expense report onto a fixed report form. OutputEdit casts the
' customize payload, opens the form and runs the base class's setup calls. It then reads the first
' output-style row to set the minus-replacement flag and hands six result tables, in a fixed
' order, to private section writers. Every section writer exits on an empty table and places each
' row by its GyoRenban value into an indexed form field; rows outside a writer's range produce no
' output. The section writers read reportData, outputStyleRow and minusReplacement, so those
' fields must be set before any writer runs.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library

Public Class ZaiGtEigyoShushihyo2OutputEdit
  Inherits ZaiFwEditBase

  ''' <summary>
  ''' Form name given to report.FormOpen; the named fields written below must exist on this form.
  ''' </summary>
  Const FORM As String = "ZaiGtEigyoShushihyo2OutputEdit"

  ''' <summary>
  ''' Typed result taken from info.Customize in OutputEdit; the header writer also reads its
  ''' EigyoShushihyoOutputKbn directly from this field.
  ''' </summary>
  Dim reportData As ZaiGtEigyoShushihyoOutputResultData
  ''' <summary>
  ''' These six fields hold the section tables only long enough for OutputEdit to pass each one to
  ''' its writer; no writer reads them through the field.
  ''' </summary>
  Dim cZaiShisanFusaiShirabeHeader As CZaiShisanFusaiShirabeHeaderData
  Dim cZaiShisanFusaiShirabeMeisai As CZaiShisanFusaiShirabeMeisaiData
  Dim cZaiSonnekiKoumokuMeisai As CZaiSonnekiKoumokuMeisaiData
  Dim cZaiSeisanseiMeisai As CZaiSeisanseiMeisaiData
  Dim cZaiKeieiNaiyoMeisai As CZaiKeieiNaiyoMeisaiData
  Dim cZaiUriageKeikaMikomiMeisai As CZaiUriageKeikaMikomiMeisaiData
  ''' <summary>
  ''' Only the first row of the output-style table is used: here for the minus setting and in the
  ''' header writer for the office-name switch.
  ''' </summary>
  Dim outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow
  ''' <summary>
  ''' Passed as the fourth argument of RSetFormat for money amounts; it is True for every
  ''' ShosaiFugoKbn value except the string "0".
  ''' </summary>
  Dim minusReplacement As Boolean
  Dim openFlg As Boolean

  Public Sub New()
  End Sub

  Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

    ' This local flag, not the class field of the same name, decides in Finally whether the form
    ' gets closed.
    Dim openFlg As Boolean

    Try
      ' A payload of any other type makes CType throw here, before the form is opened, so Finally
      ' closes nothing.
      reportData = CType(info.Customize, ZaiGtEigyoShushihyoOutputResultData)

      openFlg = False

      ' The flag turns True only after FormOpen returns, so a failing open is never followed by
      ' FormClose.
      report.FormOpen(FORM, True)
      openFlg = True

      report.LayerSet("A,B")

      ' Color, draw info, position and bold setup all run before any field text is written; the
      ' section writers rely on the form already being prepared.
      ColorSetting(report, info, ZaiFwConst.Category.LedData)

      DrawInfo(report, info, info.ClassName, "", 0D, False)

      PositionSetting(report, info)

      SetBoldAll(report)

      ' Index 0 throws if the style table has no rows, and that happens before any section is
      ' written.
      outputStyleRow = reportData.OutputStyleDs.M_ZaiOutputStyle(0)

      If outputStyleRow.ShosaiFugoKbn.Equals("0") Then
        minusReplacement = False
      Else
        minusReplacement = True
      End If

      ' 資産負債明細ヘッダー
      cZaiShisanFusaiShirabeHeader = reportData.EigyoShushihyo2NaibuResultDs.ShisanFusaiShirabeHeaderDs
      ' Header first, then the five detail sections; each writer works on its own fields, and all
      ' of them need minusReplacement set above.
      OutputShisanFusaiShirabeHeader(report, cZaiShisanFusaiShirabeHeader)

      ' 資産負債明細
      cZaiShisanFusaiShirabeMeisai = reportData.EigyoShushihyo2NaibuResultDs.ShisanFusaiShirabeMeisaiDs
      OutputShisanFusaiShirabeMeisai(report, cZaiShisanFusaiShirabeMeisai)

      ' 損益項目明細
      cZaiSonnekiKoumokuMeisai = reportData.EigyoShushihyo2NaibuResultDs.SonnekiKoumokuMeisaiDs
      OutputSonnekiKoumokuMeisai(report, cZaiSonnekiKoumokuMeisai)

      ' 生産性明細
      cZaiSeisanseiMeisai = reportData.EigyoShushihyo2NaibuResultDs.SeisanseiMeisaiDs
      OutputSeisanseiMeisai(report, cZaiSeisanseiMeisai)

      ' 経営内容明細
      cZaiKeieiNaiyoMeisai = reportData.EigyoShushihyo2NaibuResultDs.KeieiNaiyoMeisaiDs
      OutputKeieiNaiyoMeisai(report, cZaiKeieiNaiyoMeisai)

      ' 売上経過見込明細
      cZaiUriageKeikaMikomiMeisai = reportData.EigyoShushihyo2NaibuResultDs.UriageKeikaMikomiMeisaiDs
      OutputUriageKeikaMikomiMeisai(report, cZaiUriageKeikaMikomiMeisai)

    Finally
      ' With no Catch, an exception from any section still propagates, but the opened form is
      ' closed first.
      If openFlg Then
        report.FormClose()
      End If
    End Try
  End Sub

  ''' <summary>
  ''' 資産負債明細ヘッダーの出力処理です
  ''' </summary>
  ''' <param name="report"></param>
  ''' <param name="cZaiShisanFusaiShirabeHeader"></param>
  ''' <remarks></remarks>
  Private Sub OutputShisanFusaiShirabeHeader(ByVal report As EngineBase, _
                                    ByVal cZaiShisanFusaiShirabeHeader As CZaiShisanFusaiShirabeHeaderData)

    ' With no header row, no header field is written, including the office name and the
    ' sticky-note field.
    If cZaiShisanFusaiShirabeHeader.C_ZaiShisanFusaiShirabeHeader.Count = 0 Then
      Exit Sub
    End If

    Dim row As CZaiShisanFusaiShirabeHeaderData.C_ZaiShisanFusaiShirabeHeaderRow
    ' Only the first header row is used; any further rows are ignored.
    row = cZaiShisanFusaiShirabeHeader.C_ZaiShisanFusaiShirabeHeader(0)

    ' 事業年度(自)
    report.Text("FromJigyoNendoEra", row.FromJigyoNendoEra)
    ' Years go through ReplaceGannen, while months and days are right-set into a width of 2 with
    ' pattern "##".
    report.Text("FromJigyoNendoNen", ReplaceGannen(row.FromJigyoNendoYear))
    report.Text("FromJigyoNendoTsuki", Strings.RSetFormat(row.FromJigyoNendoMonth, "##", 2))
    report.Text("FromJigyoNendoHi", Strings.RSetFormat(row.FromJigyoNendoDay, "##", 2))

    ' 事業年度(至)
    report.Text("ToJigyoNendoEra", row.ToJigyoNendoEra)
    report.Text("ToJigyoNendoNen", ReplaceGannen(row.ToJigyoNendoYear))
    report.Text("ToJigyoNendoTsuki", Strings.RSetFormat(row.ToJigyoNendoMonth, "##", 2))
    report.Text("ToJigyoNendoHi", Strings.RSetFormat(row.ToJigyoNendoDay, "##", 2))

    ' 提出済和暦
    report.Text("TeishutsuEra", row.OutputEra)

    ' 提出済年
    report.Text("TeishutsuNen", ReplaceGannen(row.OutputNen))

    ' 提出済月
    report.Text("TeishutsuTsuki", Strings.RSetFormat(row.OutputTsuki, "##", 2))

    ' 提出済月数
    report.Text("Tsukisu", row.OutputTsukisu)

    ' 顧問先名称
    report.Text("KomonsakiName", row.KomonsakiName)

    ' 単位名称
    report.Text("Tanni", row.Tanni)

    ' 期間開始月
    report.Text("SonTsuki(1)", Strings.RSetFormat(row.KikanTsukiFrom, "##", 2))

    ' 期間終了月
    report.Text("SonTsuki(2)", Strings.RSetFormat(row.KikanTsukiTo, "##", 2))

    ' 従業員数
    SetNinzu(report, "Jugyoin", row.JugyoinSuTonen)

    '事務所名_出力区分
    If outputStyleRow.JimushoNameOutputKbn = False Then
      ' When the switch is False the field is explicitly set to an empty string rather than
      ' skipped.
      report.Text("JimushoName", String.Empty)
    Else
      report.Text("JimushoName", row.JimushoName)
    End If

    ' 附箋欄(出力区分=１の時)
    If reportData.EigyoShushihyoOutputKbn = 1 Then
      report.Text("Fusen", row.Fusen)
    End If

    ' Clears only the local reference; the row stays in its table.
    row = Nothing
  End Sub

  ''' <summary>
  ''' 資産負債明細の出力処理です
  ''' </summary>
  ''' <param name="report"></param>
  ''' <param name="cZaiShisanFusaiShirabeMeisai"></param>
  ''' <remarks></remarks>
  Private Sub OutputShisanFusaiShirabeMeisai(ByVal report As EngineBase, _
                                    ByVal cZaiShisanFusaiShirabeMeisai As CZaiShisanFusaiShirabeMeisaiData)

    If cZaiShisanFusaiShirabeMeisai.C_ZaiShisanFusaiShirabeMeisai.Count = 0 Then
      Exit Sub
    End If

    Dim i As Integer = 0
    ' Every row is visited, but only GyoRenban values 1 to 46 reach the form, split into two
    ' blocks of 23.
    For i = 0 To cZaiShisanFusaiShirabeMeisai.C_ZaiShisanFusaiShirabeMeisai.Count - 1
      Dim row As CZaiShisanFusaiShirabeMeisaiData.C_ZaiShisanFusaiShirabeMeisaiRow _
        = cZaiShisanFusaiShirabeMeisai.C_ZaiShisanFusaiShirabeMeisai(i)

      ' Rows 1 to 23 fill the fields suffixed 1, indexed directly by GyoRenban, so row 5 writes
      ' KamokuName1(5).
      If 1 <= row.GyoRenban AndAlso row.GyoRenban <= 23 Then

        ' 科目名称
        report.Text("KamokuName1(" & row.GyoRenban.ToString() & ")", row.KamokuName)

        ' 科目
        report.Text("Kamoku1(" & row.GyoRenban.ToString() & ")", row.GassanKbn)

        ' 期首残高
        If Not row.IsKishuZandakaNull Then
          report.Text("KishuZandaka1(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.KishuZandaka, _
                    "####,###,###,##0", 16, minusReplacement))
        Else
          report.Text("KishuZandaka1(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.KishuZandaka, _
                    "####,###,###,###", 16, minusReplacement))
        End If

        ' 前期繰上残高
        If Not row.IsZenZandakaNull Then
          report.Text("ZenZandaka1(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.ZenZandaka, _
                    "####,###,###,##0", 16, minusReplacement))
        Else
          report.Text("ZenZandaka1(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.ZenZandaka, _
                    "####,###,###,###", 16, minusReplacement))
        End If

        ' 借方発生金額
        report.Text("KariKingaku1(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.KarikataHasseiGaku, _
                    "####,###,###,###", 16, minusReplacement))

        ' 貸方発生金額
        report.Text("KashiKingaku1(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.KashikataHasseiGaku, _
                    "####,###,###,###", 16, minusReplacement))

        ' 残高
        If Not row.IsZandakaNull Then
          report.Text("Zandaka1(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.Zandaka, _
                    "####,###,###,##0", 16, minusReplacement))
        Else
          report.Text("Zandaka1(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.Zandaka, _
                    "####,###,###,###", 16, minusReplacement))
        End If
      End If

      ' This is a separate If, not ElseIf, but the ranges do not overlap, so each row lands in at
      ' most one block.
      If 24 <= row.GyoRenban AndAlso row.GyoRenban <= 46 Then
        ' Maps rows 24 to 46 onto indexes 1 to 23 of the fields suffixed 2: GyoRenban 24 gives 1
        ' and 46 gives 23.
        Dim res As Integer = row.GyoRenban - 23


        ' 科目名称
        report.Text("KamokuName2(" & res.ToString() & ")", row.KamokuName)

        ' 科目
        report.Text("Kamoku2(" & res.ToString() & ")", row.GassanKbn)

        ' 期首残高
        If Not row.IsKishuZandakaNull Then
          report.Text("KishuZandaka2(" & res.ToString() & ")", Strings.RSetFormat(row.KishuZandaka, _
                    "####,###,###,##0", 16, minusReplacement))
        Else
          report.Text("KishuZandaka2(" & res.ToString() & ")", Strings.RSetFormat(row.KishuZandaka, _
                    "####,###,###,###", 16, minusReplacement))
        End If

        ' 前期繰上残高
        If Not row.IsZenZandakaNull Then
          report.Text("ZenZandaka2(" & res.ToString() & ")", Strings.RSetFormat(row.ZenZandaka, _
                    "####,###,###,##0", 16, minusReplacement))
        Else
          report.Text("ZenZandaka2(" & res.ToString() & ")", Strings.RSetFormat(row.ZenZandaka, _
                    "####,###,###,###", 16, minusReplacement))
        End If

        ' 借方発生金額
        report.Text("KariKingaku2(" & res.ToString() & ")", Strings.RSetFormat(row.KarikataHasseiGaku, _
                    "####,###,###,###", 16, minusReplacement))

        ' 貸方発生金額
        report.Text("KashiKingaku2(" & res.ToString() & ")", Strings.RSetFormat(row.KashikataHasseiGaku, _
                    "####,###,###,###", 16, minusReplacement))

        ' 残高
        If Not row.IsZandakaNull Then
          report.Text("Zandaka2(" & res.ToString() & ")", Strings.RSetFormat(row.Zandaka, _
                    "####,###,###,##0", 16, minusReplacement))
        Else
          report.Text("Zandaka2(" & res.ToString() & ")", Strings.RSetFormat(row.Zandaka, _
                    "####,###,###,###", 16, minusReplacement))
        End If
      End If

      row = Nothing
    Next i
  End Sub

  ''' <summary>
  ''' 損益項目明細の出力処理です
  ''' </summary>
  ''' <param name="report"></param>
  ''' <param name="cZaiSonnekiKoumokuMeisai"></param>
  ''' <remarks></remarks>
  Private Sub OutputSonnekiKoumokuMeisai(ByVal report As EngineBase, _
                                    ByVal cZaiSonnekiKoumokuMeisai As CZaiSonnekiKoumokuMeisaiData)

    If cZaiSonnekiKoumokuMeisai.C_ZaiSonnekiKoumokuMeisai.Count = 0 Then
      Exit Sub
    End If

    Dim i As Integer = 0
    ' Rows with GyoRenban 1 to 33 are written; the rest are skipped.
    For i = 0 To cZaiSonnekiKoumokuMeisai.C_ZaiSonnekiKoumokuMeisai.Count - 1
      Dim row As CZaiSonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisaiRow = cZaiSonnekiKoumokuMeisai.C_ZaiSonnekiKoumokuMeisai(i)

      If 1 <= row.GyoRenban AndAlso row.GyoRenban <= 33 Then
        '科目名
        report.Text("SonKamokuName(" & row.GyoRenban.ToString() & ")", row.KamokuName)

        '発生額
        report.Text("SonKingaku(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.HasseiGaku, "####,###,###,###", 16, minusReplacement))

        '発生額割合(売上高)
        If decimal.Compare(0D, row.HasseiGakuWariaiUriage) < 0 Then
          ' Ratios use a width of 9 and pass no minus-replacement argument, unlike the money
          ' amounts.
          report.Text("SonUriWariai1(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.HasseiGakuWariaiUriage, "#####0.00", 9))
        ElseIf decimal.Compare(0D, row.HasseiGakuWariaiUriage) = 0 Then
          report.Text("SonUriWariai1(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.HasseiGakuWariaiUriage, "######.##", 9))
        Else
          report.Text("SonUriWariai1(" & row.GyoRenban.ToString() & ")", " ------ ")
        End If

        '発生額割合(粗利益)
        If decimal.Compare(0D, row.HasseiGakuWariaiArari) < 0 Then
          report.Text("SonRiekiWariai1(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.HasseiGakuWariaiArari, "#####0.00", 9))
        ElseIf decimal.Compare(0D, row.HasseiGakuWariaiArari) = 0 Then
          report.Text("SonRiekiWariai1(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.HasseiGakuWariaiArari, "######.##", 9))
        Else
          report.Text("SonRiekiWariai1(" & row.GyoRenban.ToString() & ")", " ------ ")
        End If

        '累計額
        If Not row.IsRuikeiNull Then
          ' Running totals get a wider width of 19 with five digit groups; the "##0" ending is
          ' chosen only when the value is not null.
          report.Text("SonRuiKingaku(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.Ruikei, "###,###,###,###,##0", 19, minusReplacement))
        Else
          report.Text("SonRuiKingaku(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.Ruikei, "###,###,###,###,###", 19, minusReplacement))
        End If

        '前年対比
        If decimal.Compare(0D, row.ZennenTaihi) < 0 Then
          report.Text("SonTaihi(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.ZennenTaihi, "#####0.00", 9))
        ElseIf decimal.Compare(0D, row.ZennenTaihi) = 0 Then
          report.Text("SonTaihi(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.ZennenTaihi, "######.##", 9))
        Else
          report.Text("SonTaihi(" & row.GyoRenban.ToString() & ")", " ------ ")
        End If

        '累計額割合(売上高)
        If decimal.Compare(0D, row.RuikeiGakuWariaiUriage) < 0 Then
          report.Text("SonUriWariai2(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.RuikeiGakuWariaiUriage, "#####0.00", 9))
        ElseIf decimal.Compare(0D, row.RuikeiGakuWariaiUriage) = 0 Then
          report.Text("SonUriWariai2(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.RuikeiGakuWariaiUriage, "######.##", 9))
        Else
          report.Text("SonUriWariai2(" & row.GyoRenban.ToString() & ")", " ------ ")
        End If

        '累計額割合(粗利益)
        If decimal.Compare(0D, row.RuikeiGakuWariaiArari) < 0 Then
          report.Text("SonRiekiWariai2(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.RuikeiGakuWariaiArari, "#####0.00", 9))
        ElseIf decimal.Compare(0D, row.RuikeiGakuWariaiArari) = 0 Then
          report.Text("SonRiekiWariai2(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.RuikeiGakuWariaiArari, "######.##", 9))
        Else
          report.Text("SonRiekiWariai2(" & row.GyoRenban.ToString() & ")", " ------ ")
        End If

        '見込額
        If Not row.IsMikomiNull Then
          ' The projected amount follows the same null rule and width of 19 as the running total
          ' above.
          report.Text("SonMikomi(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.Mikomi, "###,###,###,###,##0", 19, minusReplacement))
        Else
          report.Text("SonMikomi(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.Mikomi, "###,###,###,###,###", 19, minusReplacement))
        End If
      End If

      row = Nothing
    Next i
  End Sub

  Private Sub OutputSeisanseiMeisai(ByVal report As EngineBase, _
                                    ByVal cZaiSeisanseiMeisai As CZaiSeisanseiMeisaiData)

    If cZaiSeisanseiMeisai.C_ZaiSeisanseiMeisai.Count = 0 Then
      Exit Sub
    End If

    Dim i As Integer = 0
    ' Rows with GyoRenban 1 to 8 are written, each to index GyoRenban of the amount and
    ' year-on-year fields.
    For i = 0 To cZaiSeisanseiMeisai.C_ZaiSeisanseiMeisai.Count - 1
      Dim row As CZaiSeisanseiMeisaiData.C_ZaiSeisanseiMeisaiRow = cZaiSeisanseiMeisai.C_ZaiSeisanseiMeisai(i)

      If 1 <= row.GyoRenban AndAlso row.GyoRenban <= 8 Then
        '金額
        report.Text("SeisanKingaku(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.Kingaku, "####,###,###,###", 16, minusReplacement))

        '前年対比
        If decimal.Compare(0D, row.ZennenTaihi) < 0 Then
          report.Text("SeisanTaihi(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.ZennenTaihi, "#####0.00", 9))
        ElseIf decimal.Compare(0D, row.ZennenTaihi) = 0 Then
          report.Text("SeisanTaihi(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.ZennenTaihi, "######.##", 9))
        Else
          report.Text("SeisanTaihi(" & row.GyoRenban.ToString() & ")", " ------ ")
        End If
      End If

      row = Nothing
    Next
  End Sub

  Private Sub OutputKeieiNaiyoMeisai(ByVal report As EngineBase, _
                                    ByVal cZaiKeieiNaiyoMeisai As CZaiKeieiNaiyoMeisaiData)

    If cZaiKeieiNaiyoMeisai.C_ZaiKeieiNaiyoMeisai.Count = 0 Then
      Exit Sub
    End If

    Dim i As Integer = 0
    ' Both branches below write the same field KeiBunseki(GyoRenban) with the same rules, so rows
    ' 1 to 8 are handled alike.
    For i = 0 To cZaiKeieiNaiyoMeisai.C_ZaiKeieiNaiyoMeisai.Count - 1
      Dim row As CZaiKeieiNaiyoMeisaiData.C_ZaiKeieiNaiyoMeisaiRow = cZaiKeieiNaiyoMeisai.C_ZaiKeieiNaiyoMeisai(i)

      If 1 <= row.GyoRenban AndAlso row.GyoRenban <= 4 Then
        '分析比率
        If decimal.Compare(0D, row.BunsekiHiritsu) < 0 Then
          report.Text("KeiBunseki(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.BunsekiHiritsu, "#####0.00", 9))
        ElseIf decimal.Compare(0D, row.BunsekiHiritsu) = 0 Then
          report.Text("KeiBunseki(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.BunsekiHiritsu, "######.##", 9))
        Else
          report.Text("KeiBunseki(" & row.GyoRenban.ToString() & ")", " ------ ")
        End If

      ElseIf 5 <= row.GyoRenban AndAlso row.GyoRenban <= 8 Then
        '分析比率
        If decimal.Compare(0D, row.BunsekiHiritsu) < 0 Then
          report.Text("KeiBunseki(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.BunsekiHiritsu, "#####0.00", 9))
        ElseIf decimal.Compare(0D, row.BunsekiHiritsu) = 0 Then
          report.Text("KeiBunseki(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.BunsekiHiritsu, "######.##", 9))
        Else
          report.Text("KeiBunseki(" & row.GyoRenban.ToString() & ")", " ------ ")
        End If
      End If

      row = Nothing
    Next
  End Sub

  Private Sub OutputUriageKeikaMikomiMeisai(ByVal report As EngineBase, _
                                    ByVal cZaiUriageKeikaMikomiMeisai As CZaiUriageKeikaMikomiMeisaiData)

    If cZaiUriageKeikaMikomiMeisai.C_ZaiUriageKeikaMikomiMeisai.Count = 0 Then
      Exit Sub
    End If

    Dim i As Integer = 0
    ' Rows with GyoRenban 1 to 13 are written, one form line each.
    For i = 0 To cZaiUriageKeikaMikomiMeisai.C_ZaiUriageKeikaMikomiMeisai.Count - 1
      Dim row As CZaiUriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisaiRow = cZaiUriageKeikaMikomiMeisai.C_ZaiUriageKeikaMikomiMeisai(i)

      If 1 <= row.GyoRenban AndAlso row.GyoRenban <= 13 Then
        '見込区分
        report.Text("UriMark(" & row.GyoRenban.ToString() & ")", row.MikomiKubun)

        '和暦略称
        report.Text("UriEra(" & row.GyoRenban.ToString() & ")", row.Abbreviation)

        '年
        report.Text("UriNen(" & row.GyoRenban.ToString() & ")", ReplaceGannen(row.Nen))

        '月
        report.Text("UriTsuki(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.Tsuki, "##", 2))

        '発生額
        report.Text("UriUriage(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.HasseiGaku, "###,###,###,###,###", 20, minusReplacement))

        '前年発生額
        report.Text("UriZennenUriage(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.HasseiGakuZennen, "###,###,###,###,###", 20, minusReplacement))

        '前年対比発生額
        If decimal.Compare(0D, row.ZennenTaihiHasseiGaku) < 0 Then
          ' This year-on-year ratio passes minusReplacement, while the cumulative ratio below does
          ' not; a negative value never reaches RSetFormat here and gets the dash text instead.
          report.Text("UriUriageTaihi(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.ZennenTaihiHasseiGaku, "#####0.00", 9, minusReplacement))
        ElseIf decimal.Compare(0D, row.ZennenTaihiHasseiGaku) = 0 Then
          report.Text("UriUriageTaihi(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.ZennenTaihiHasseiGaku, "######.##", 9, minusReplacement))
        Else
          report.Text("UriUriageTaihi(" & row.GyoRenban.ToString() & ")", " ------ ")
        End If

        '累計額
        If Not row.IsRuikeiNull Then
          ' Cumulative amounts use a width of 15 with four digit groups; the "##0" ending applies
          ' only to non-null values.
          report.Text("UriRuikei(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.Ruikei, "###,###,###,##0", 15, minusReplacement))
        Else
          report.Text("UriRuikei(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.Ruikei, "###,###,###,###", 15, minusReplacement))
        End If

        '前年累計額
        If Not row.IsRuikeiZennenNull Then
          report.Text("UriZennenRuikei(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.RuikeiZennen, "###,###,###,##0", 15, minusReplacement))
        Else
          report.Text("UriZennenRuikei(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.RuikeiZennen, "###,###,###,###", 15, minusReplacement))
        End If

        '前年対比累計額
        If decimal.Compare(0D, row.ZennenTaihiRuikei) < 0 Then
          ' Cumulative year-on-year ratio: positive gives "#####0.00", zero gives "######.##", and
          ' negative gives " ------ ".
          report.Text("UriRuikeiTaihi(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.ZennenTaihiRuikei, "#####0.00", 9))
        ElseIf decimal.Compare(0D, row.ZennenTaihiRuikei) = 0 Then
          report.Text("UriRuikeiTaihi(" & row.GyoRenban.ToString() & ")", Strings.RSetFormat(row.ZennenTaihiRuikei, "######.##", 9))
        Else
          report.Text("UriRuikeiTaihi(" & row.GyoRenban.ToString() & ")", " ------ ")
        End If
      End If

      ' Clears only the loop's local reference before the next row.
      row = Nothing
    Next
  End Sub

End Class
