' Prints a report form of balance sheet, income statement and prior-period amounts from the result
' data set carried in info.Customize. OutputEdit goes on only when Customize is set. PrintReport
' then reads the first row of the header, detail and output-style tables and turns the style row's
' ShosaiFugoKbn into the minusReplacement flag. It runs the same open, layer, layout and bold
' sequence as ZaiKbKessanKomokuHyoshiOutputEdit before writing each field. The flag is held in a
' field and passed to every amount except the headcount, and FormClose runs in Finally.
Imports Jalnorex.Ixvorio.Framework.Library

Imports Jalnorex.Ixvorio.Framework.Report.Engine

<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("1.8.0")> _
Public Class ZaiKbKessanKomokuOutputEdit
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwEditBase

#Region " フィールド "

    '-----------------------------------------------------------------------------------------------
    ' フィールド
    '-----------------------------------------------------------------------------------------------
    ''' <summary>
    ''' フォーム名
    ''' </summary>
    Private Const FORM As String = "ZaiKbKessanKomokuOutputEdit"

    ''' <summary>
    ''' レポート用データセット
    ''' </summary>
    Private reportData As New Jalnorex.Ixvorio.Zai.Kb.Data.ZaiKbKessanKomokuOutputResultData

    ''' <summary>
    ''' 印刷様式行データ
    ''' </summary>
    Private outputStyleRow As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow

    ''' <summary>
    '''　シートデータ.詳細符号区分（マイナス値を△に置換する場合、True）
    ''' </summary>
    Private minusReplacement As Boolean

#End Region

#Region " メソッド "

    '-----------------------------------------------------------------------------------------------
    ' メソッド
    '-----------------------------------------------------------------------------------------------
    ''' <summary>
    ''' 帳票出力処理
    ''' </summary>
    ''' <param name="Report">Reportオブジェクト</param>
    ''' <param name="info">出力情報</param>
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
        ' When Customize is Nothing the method returns without opening any form, so nothing prints
        ' for that output item.
        If Not info.Customize Is Nothing Then
            reportData = CType(info.Customize, Jalnorex.Ixvorio.Zai.Kb.Data.ZaiKbKessanKomokuOutputResultData)
            PrintReport(Report, info)
        End If
    End Sub

    ''' <summary>
    ''' 帳票印刷処理
    ''' </summary>
    ''' <param name="report">Reportオブジェクト</param>
    ''' <param name="info">出力情報</param>
    Private Sub PrintReport(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        Dim formName As String = FORM            'フォーム名
        Dim layer As String                      'レイヤー名

        '複数レイヤーを設定可能
        If ReportCommonInfo.Instance.Color Then
            layer = "A,C"
        Else
            layer = "A,B"
        End If

        '各種データセット取得
        Dim header As Zai.Fw2.Data.CZaiKessanKomokuHeaderData = reportData.ZaiKessanKomokuHeaderDs
        ' Each of the three tables must hold at least one row, because index 0 is read directly
        ' and an empty table throws. Any further rows are ignored.
        Dim headerRow As Zai.Fw2.Data.CZaiKessanKomokuHeaderData.C_ZaiKessanKomokuHeaderRow = reportData.ZaiKessanKomokuHeaderDs.C_ZaiKessanKomokuHeader(0)
        Dim meisai As Zai.Fw2.Data.CZaiKessanKomokuMeisaiData = reportData.ZaiKessanKomokuMeisaiDs
        Dim meisaiRow As Zai.Fw2.Data.CZaiKessanKomokuMeisaiData.C_ZaiKessanKomokuMeisaiRow = reportData.ZaiKessanKomokuMeisaiDs.C_ZaiKessanKomokuMeisai(0)
        Me.outputStyleRow = Me.reportData.OutputStyleDs.M_ZaiOutputStyle(0)

        '詳細符号区分　0:マイナスを△に置換しない　1:マイナスを△に置換する
        If outputStyleRow.ShosaiFugoKbn.Equals("0") Then
            ' Only the exact string "0" reaches this branch. "1" and any other code fall to the
            ' Else branch and turn replacement on.
            Me.minusReplacement = False
        Else
            Me.minusReplacement = True
        End If

        '帳票出力
        Try

            '帳票生成処理開始
            report.FormOpen(formName, True)

            '使用レイヤーの設定
            report.LayerSet(layer)

            '出力指示＆用紙サイズ＆マージンの設定
            DrawInfo(report, info, info.ClassName, "", 0, False)

            '項目タイトル印字
            PositionSetting(report, info, info.ClassName)

            'すべての項目を太文字へ
            SetBoldAll(report)

            report.Text("KomonsakiName", headerRow.KomonsakiName)           ' 顧問先
            report.Text("GyoshuNameDai", headerRow.DaiBunrui)          ' 業種（大分類）
            report.Text("GyoshuNameSho", headerRow.ShoBunrui)          ' 業種（小分類）
            ' The fiscal-year bounds and the submission date are written as the header row holds
            ' them, with no era conversion here, unlike ZaiKbKessanKomokuHyoshiOutputEdit.
            report.Text("FromJigyoNendo", headerRow.FromJigyoNendo)
            report.Text("ToJigyoNendo", headerRow.ToJigyoNendo)
            report.Text("Hiduke", headerRow.TeishutsuHiduke)
            report.Text("Tanni", headerRow.Tanni)                      ' 単位

            '貸借対照表の科目部分 (DBには連番になっているが、帳票上では対応するコードを設定する)
            report.Text("TaiKingaku(1)", Strings.RSetFormat(meisaiRow.RyudoShisan, "###,###,###,###,##0", 19, Me.minusReplacement))       ' 流動資産
            ' Every amount shares one pattern and a length of 19. Read as a .NET custom numeric
            ' format, the pattern groups thousands and always keeps the last digit, so 1234567
            ' reads 1,234,567 and zero reads 0. The fourth argument passes minusReplacement on to
            ' RSetFormat.
            report.Text("TaiKingaku(2)", Strings.RSetFormat(meisaiRow.GenkinYokin, "###,###,###,###,##0", 19, Me.minusReplacement))      ' 現金・預金
            report.Text("TaiKingaku(3)", Strings.RSetFormat(meisaiRow.UketoriTegata, "###,###,###,###,##0", 19, Me.minusReplacement))     ' 受取手形
            report.Text("TaiKingaku(4)", Strings.RSetFormat(meisaiRow.Urikakekin, "###,###,###,###,##0", 19, Me.minusReplacement))     ' 売掛金
            report.Text("TaiKingaku(5)", Strings.RSetFormat(meisaiRow.TanaoroshiShikin, "###,###,###,###,##0", 19, Me.minusReplacement))      ' 棚卸資産
            report.Text("TaiKingaku(6)", Strings.RSetFormat(meisaiRow.KoteiShisan, "###,###,###,###,##0", 19, Me.minusReplacement))     ' 固定資産
            report.Text("TaiKingaku(7)", Strings.RSetFormat(meisaiRow.YukeiKoteiShisan, "###,###,###,###,##0", 19, Me.minusReplacement))   ' 有形固定資産
            report.Text("TaiKingaku(8)", Strings.RSetFormat(meisaiRow.Tochi, "###,###,###,###,##0", 19, Me.minusReplacement))     ' 土地
            report.Text("TaiKingaku(9)", Strings.RSetFormat(meisaiRow.Shisan, "###,###,###,###,##0", 19, Me.minusReplacement))     ' 資産計
            report.Text("TaiKingaku(10)", Strings.RSetFormat(meisaiRow.RyudiFusai, "###,###,###,###,##0", 19, Me.minusReplacement))        ' 流動負債
            report.Text("TaiKingaku(11)", Strings.RSetFormat(meisaiRow.TankiKariire, "###,###,###,###,##0", 19, Me.minusReplacement))     ' 短期借入金
            report.Text("TaiKingaku(12)", Strings.RSetFormat(meisaiRow.ChokiKariire, "###,###,###,###,##0", 19, Me.minusReplacement))      ' 長期借入金
            report.Text("TaiKingaku(13)", Strings.RSetFormat(meisaiRow.JunShisan, "###,###,###,###,##0", 19, Me.minusReplacement))        ' 純資産
            report.Text("TaiKingaku(14)", Strings.RSetFormat(meisaiRow.WaribikiTegata, "###,###,###,###,##0", 19, Me.minusReplacement))     ' 割引手形
            report.Text("TaiKingaku(15)", Strings.RSetFormat(meisaiRow.UragakiTegata, "###,###,###,###,##0", 19, Me.minusReplacement))     ' 裏書手形
            ' Ninzu is the only value written without minusReplacement, so the flag never affects
            ' the headcount. Zero takes a pattern with no required digits. Any other value,
            ' negative included, uses ##0.00, so 12.5 prints as 12.50 and 0.3 as 0.30.
            If meisaiRow.Ninzu = 0 Then
                '0の場合、小数点以下を表示しない
                report.Text("TaiKingaku(16)", Strings.RSetFormat(meisaiRow.Ninzu, "####,###,###,###.##", 19)) '人数
            Else
                report.Text("TaiKingaku(16)", Strings.RSetFormat(meisaiRow.Ninzu, "####,###,###,##0.00", 19)) '人数
            End If

            '損益計算書の科目
            report.Text("SonKingaku(1)", Strings.RSetFormat(meisaiRow.Uriage, "###,###,###,###,##0", 19, Me.minusReplacement))      ' 売上高
            ' The income-statement amounts fill SonKingaku(1) to (7) with the same pattern, length
            ' and flag as the balance-sheet amounts.
            report.Text("SonKingaku(2)", Strings.RSetFormat(meisaiRow.UriageSoSoneki, "###,###,###,###,##0", 19, Me.minusReplacement))     ' 売上総利益
            report.Text("SonKingaku(3)", Strings.RSetFormat(meisaiRow.EigyoSoneki, "###,###,###,###,##0", 19, Me.minusReplacement))     ' 営業損益
            report.Text("SonKingaku(4)", Strings.RSetFormat(meisaiRow.UketoriRieki, "###,###,###,###,##0", 19, Me.minusReplacement))     ' 受取利息
            report.Text("SonKingaku(5)", Strings.RSetFormat(meisaiRow.ShiharaiRisoku, "###,###,###,###,##0", 19, Me.minusReplacement))      ' 支払利息
            report.Text("SonKingaku(6)", Strings.RSetFormat(meisaiRow.KeijoSoneki, "###,###,###,###,##0", 19, Me.minusReplacement))      ' 経常損益
            report.Text("SonKingaku(7)", Strings.RSetFormat(meisaiRow.GenkaShokyaku, "###,###,###,###,##0", 19, Me.minusReplacement))        ' 減価償却費

            '前期との比較（全額）の部分
            report.Text("ZenKingaku(1)", Strings.RSetFormat(meisaiRow.ZenkiShisan, "###,###,###,###,##0", 19, Me.minusReplacement))       ' 資産
            ' The prior-period figures fill ZenKingaku(1) to (3) and also follow minusReplacement,
            ' so a negative prior value is replaced whenever the flag is on.
            report.Text("ZenKingaku(2)", Strings.RSetFormat(meisaiRow.ZenkiJunShisan, "###,###,###,###,##0", 19, Me.minusReplacement))      ' 純資産額
            report.Text("ZenKingaku(3)", Strings.RSetFormat(meisaiRow.ZenkiUriage, "###,###,###,###,##0", 19, Me.minusReplacement))   ' 売上

        Finally
            report.FormClose()

        End Try

    End Sub
#End Region

End Class
