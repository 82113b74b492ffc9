' Writes a multi-section financial analysis report onto a report engine form, producing one form
' per entry in the result data's header array. OutputEdit reads the minus-display flag once from
' the first output-style row. For each index it opens and prepares the form, copies the nine data
' sets at that same index into the class fields, and calls the nine private output methods in a
' fixed order. Each of those methods reads only its own field and writes named form items. The
' fields and minusReplacement are the state shared between OutputEdit and those methods, so the
' methods give meaningful output only after OutputEdit has assigned the fields for the current
' index.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data


''' <summary>
''' 経営内容調書(Output)編集
''' </summary>
''' <remarks></remarks>
Public Class ZaiKbKeieiNaiyoShirabeOutputEdit
    Inherits ZaiFwEditBase

#Region " member "
    ''' <summary>form名</summary>
    Private Const Form As String = "ZaiKbKeieiNaiyoShirabeOutputEdit"

    ''' <summary>minus ゼロ値</summary>
    Private Const Minus As String = "0"

    ''' <summary>経営内容調書ヘッダーデータクラス</summary>
    Private cNaiyoShirabeHeader As CZaiKeieiNaiyoShirabeHeaderData

    ''' <summary>生産性明細データクラス</summary>
    Private cSeisanseiMeisai As CZaiKeieiSeisanseiMeisaiData

    ''' <summary>財務内容明細データクラス</summary>
    Private cZaimuNaiyoMeisai As CZaiKeieiZaimuNaiyoMeisaiData

    ''' <summary>活動収益明細データクラス</summary>
    Private cKatsudoShuekiMeisai As CZaiKeieiKatsudoShuekiMeisaiData

    ''' <summary>資金繰明細データクラス</summary>
    Private cShikinguriMeisai As CZaiKeieiShikinguriMeisaiData

    ''' <summary>対借対照表明細データクラス</summary>
    Private cTaishakuTaishoMeisai As CZaiKeieiTaishakuTaishoMeisaiData

    ''' <summary>損益分岐点明細データクラス</summary>
    Private cSonekiBunkitenMeisai As CZaiKeieiSonnekiBunkitenMeisaiData

    ''' <summary>必要売上高明細データクラス</summary>
    Private cHitsuyoUriageMeisai As CZaiKeieiHitsuyoUriageMeisaiData

    ''' <summary>売上計画明細データクラス</summary>
    Private cUriageKeikakuMeisai As CZaiKeieiUriageKeikakuMeisaiData

    ''' <summary>
    '''マイナス値表記方式がハイフン(-)、丸括弧{())か
    ''' </summary>
    Private minusReplacement As Boolean
#End Region


#Region " protected override "
    ''' <summary>
    ''' 出力編集
    ''' </summary>
    ''' <param name="report">Reportオブジェクト</param>
    ''' <param name="info">出力情報</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' Declared outside the loop and reset to False at the start of each pass. It lets the
        ' Finally block close only a form that FormOpen actually opened.
        Dim FormCreated As Boolean
        ' 経営内容調書(Output)用データ取得
        Dim data As ZaiKbKeieiNaiyoShirabeOutputResultData = CType(info.Customize, ZaiKbKeieiNaiyoShirabeOutputResultData)
        ' Only the first style row is consulted, so the style data set must hold at least one row
        ' or this indexing fails before any form is opened.
        Dim outputStyleDatarow As M_ZaiOutputStyleRow = data.OutputStyleDs.M_ZaiOutputStyle(0)

        'マイナス表示相殺有の時
        If outputStyleDatarow.ShosaiFugoKbn.Equals(Minus) Then
            ' A ShosaiFugoKbn of exactly "0" turns the flag off, and any other value turns it on.
            ' The same flag is then passed to RSetFormat for the currency items in every section.
            minusReplacement = False
        Else
            ' The flag is set once per OutputEdit call and is not changed inside the loop, so
            ' every generated form uses the same minus setting.
            minusReplacement = True
        End If

        ' The loop count comes from the header array only. Every other result array is read with
        ' the same index r, so each must have at least as many entries as the header array or the
        ' assignments below throw.
        For r As Integer = 0 To data.KeieiNaiyoShirabeHeaderDs.Length - 1
            ' If anything in the body throws, Finally still closes an opened form. The exception
            ' then leaves the loop, so later indexes are not output.
            Try
                ' フォームを開く
                FormCreated = False
                ' If FormOpen throws, FormCreated stays False and Finally skips FormClose for this
                ' pass.
                report.FormOpen(Form, True)
                ' Set only after FormOpen returns, so it marks that the form now needs closing.
                FormCreated = True
                ' Layers are selected right after the form opens and before any coloring, drawing
                ' or text is written.
                report.LayerSet("A,B")

                ' 色
                ColorSetting(report, info, ZaiFwConst.Category.Ja)
                ' 罫線・テキスト
                DrawInfo(report, info, info.ClassName, "", 0D, False)
                ' 座標
                Me.PositionSetting(report, info)

                ' Called after the color, line and position setup and before any section writes
                ' its text items.
                SetBoldAll(report)

                'コンストラクタをセット
                Me.cNaiyoShirabeHeader = data.KeieiNaiyoShirabeHeaderDs(r)
                ' The order of these assignments does not matter, but all of them must finish
                ' before the output calls below.
                Me.cUriageKeikakuMeisai = data.KeieiUriageKeikakuMeisaiDs(r)
                Me.cSeisanseiMeisai = data.KeieiSeisanseiMeisai(r)
                Me.cZaimuNaiyoMeisai = data.KeieiZaimuNaiyoMeisai(r)
                Me.cKatsudoShuekiMeisai = data.KeieiKatsudoShuekiMeisai(r)
                Me.cShikinguriMeisai = data.KeieiShikinguriMeisai(r)
                Me.cTaishakuTaishoMeisai = data.KeieiTaishakuTaishoMeisai(r)
                ' Note the mixed spellings Sonneki and Soneki in the data names; they refer to the
                ' same section.
                Me.cHitsuyoUriageMeisai = data.KeieiHitsuyoUriageMeisai(r)
                Me.cSonekiBunkitenMeisai = data.KeieiSonnekiBunkitenMeisai(r)

                '経営内容調書ヘッダー出力
                OutputNaiyoShirabeHeader(report)
                '売上計画_単年度計画書明細書出力
                OutputUriageKeikakuMeisai(report)
                '生産性明細書出力
                OutputSeisanseiMeisai(report)
                '財務内容明細書出力
                OutputZaimuNaiyoMeisai(report)
                '活動収益分析
                OutputKatsudoShuekiMeisai(report)
                '資金繰明細書
                OutputShikinguriMeisai(report)
                '対比較対照表明細書
                OutputTaishakuTaishoMeisai(report)
                '必要売上高・売上総利益率明細書
                OutputHitsuyoUriageMeisai(report)
                '損益分岐点・安全余裕率明細書
                OutputSonekiBunkitenMeisai(report)


                'ヘッダー・フッター包括（リピート不可）項目
                ' 事務所　名称
                report.Text("JimushoName", data.JimushoName)

            Finally
                ' Runs whether or not an exception occurred, so an opened form is always closed
                ' before the next index opens its own form.
                If FormCreated Then report.FormClose()
            End Try
        Next
    End Sub
#End Region

#Region " private Method(出力系) "
    ''' <summary>
    ''' 経営内容調書ヘッダー出力
    ''' </summary>
    ''' <param name="report">Reportオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub OutputNaiyoShirabeHeader(ByVal report As EngineBase)

        ' When the header table is empty the method returns without writing anything, so the
        ' header items stay as the freshly opened form left them.
        If Me.cNaiyoShirabeHeader.C_ZaiKeieiNaiyoShirabeHeader.Count = 0 Then Exit Sub

        '１レコード目
        Dim dr As CZaiKeieiNaiyoShirabeHeaderData.C_ZaiKeieiNaiyoShirabeHeaderRow = Me.cNaiyoShirabeHeader.C_ZaiKeieiNaiyoShirabeHeader(0)

        ' Only the first header row is used. The year goes through ReplaceGannen, while the era,
        ' month and month count are written as they are.
        With dr
            '依頼先番号
            report.Text("KomonsakiID", .KomonsakiID)
            '依頼先名称
            report.Text("KomonsakiName", .KomonsakiName)
            ''提出年月日(元号)
            report.Text("TeishutsuEra", .TeishutsuEra)
            ''提出年月日(年)
            report.Text("TeishutsuNen", ReplaceGannen(.TeishutsuNen))
            ''提出年月日(月)
            report.Text("TeishutsuTsuki", .TeishutsuTsuki)
            ''決算月数/ID
            report.Text("TeishutsuTsukisu", .Tsukisu)
        End With

    End Sub

    ''' <summary>
    ''' 売上計画_単年度計画書明細書出力
    ''' </summary>
    ''' <param name="report">Reportオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub OutputUriageKeikakuMeisai(ByVal report As EngineBase)
        ' An empty sales-plan table skips the whole section. Otherwise only row 0 is read, even if
        ' there are more rows.
        If cUriageKeikakuMeisai.C_ZaiKeieiUriageKeikakuMeisai.Count = 0 Then Exit Sub
        ' 課目リストの１レコード目を取得
        Dim dr As CZaiKeieiUriageKeikakuMeisaiData.C_ZaiKeieiUriageKeikakuMeisaiRow = cUriageKeikakuMeisai.C_ZaiKeieiUriageKeikakuMeisai(0)

        ' Target and cumulative amounts use a 15-wide pattern, while the growth rate uses a 9-wide
        ' pattern with two decimals.
        With dr
            ' 売上高
            report.Text("UriageKingaku(1)", RSetFormat(.MokuhyoGaku, "###,###,###,###", 15, minusReplacement))     ''単年度計画　目標額
            ' Positions 1, 2, 4 and 5 are currency items formatted with the minus flag. Position 3
            ' is the rate, and its format depends on the sign.
            report.Text("UriageKingaku(2)", RSetFormat(.RuikeiGaku, "###,###,###,###", 15, minusReplacement))      ''累計
            '対前期増加率
            If .Tasseiritsu = 0 Then
                ' For a zero rate, the pattern has no '0' placeholders, so no digit is forced for
                ' the zero. The minus flag is not passed for this rate.
                report.Text("UriageKingaku(3)", RSetFormat(.Tasseiritsu, "######.##", 9))
            ElseIf .Tasseiritsu > 0 Then
                ' A positive rate gets '#####0.00', which forces a leading digit and two decimals.
                ' For example, 0.5 shows as 0.50.
                report.Text("UriageKingaku(3)", RSetFormat(.Tasseiritsu, "#####0.00", 9))
            Else
                ' A negative rate is not formatted at all. The field shows six dashes instead.
                report.Text("UriageKingaku(3)", "------")
            End If
            ' The monthly target and the shortfall amount share the 15-wide currency format with
            ' positions 1 and 2.
            report.Text("UriageKingaku(4)", RSetFormat(.MokuhyoUriage, "###,###,###,###", 15, minusReplacement))    ''月別目標額
            report.Text("UriageKingaku(5)", RSetFormat(.Mikomigaku, "###,###,###,###", 15, minusReplacement))       ''未達成時所要見込額

            ' Twelve monthly columns are read by building the column name from i. For example, i =
            ' 3 reads column UriageEra3 into form item UriageEra(3) and TsukiUriageKingaku3 into
            ' UriageTsukiUriageKingaku(3).
            For i = 1 To 12
                report.Text(String.Format("UriageEra({0})", i), NStr(.Item(String.Format("UriageEra{0}", i))))     ''提出_決算期 月別　年度_元号
                ' The year column is passed through NInt and then ReplaceGannen before it is
                ' written, unlike the era, which only goes through NStr.
                report.Text(String.Format("UriageNen({0})", i), ReplaceGannen(NInt(.Item(String.Format("UriageNen{0}", i)))))     ''提出_決算期 月別　年度_年
                ' The month uses the two-wide "##" pattern without the minus flag.
                report.Text("UriageTsuki(" + CStr(i) + ")", RSetFormat(NDec(.Item("UriageTsuki" + i.ToString)), "##", 2))
                ' The monthly amount is 12 wide, while the running total on the next line is 15
                ' wide. The cumulative figure can therefore carry three more digits.
                report.Text("UriageTsukiUriageKingaku(" + CStr(i) + ")", RSetFormat(NDec(.Item("TsukiUriageKingaku" + i.ToString)), "####,###,###", 12, minusReplacement))
                report.Text("UriageRuikeiKingaku(" + CStr(i) + ")", RSetFormat(NDec(.Item("RuikeiKingaku" + i.ToString)), "###,###,###,###", 15, minusReplacement))
            Next
            ''月平均売上額　売上額平均値
            report.Text("UriageTsukiHeikin", RSetFormat(.HeikinUriage, "####,###,###", 12))
        End With
    End Sub

    ''' <summary>
    ''' 生産性明細書出力
    ''' </summary>
    ''' <param name="report">Reportオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub OutputSeisanseiMeisai(ByVal report As EngineBase)
        ' This check comes before the staff counts are written. If there are no productivity rows,
        ' the header's officer, sales and manufacturing counts are not output either, even when
        ' the header has them.
        If cSeisanseiMeisai.C_ZaiKeieiSeisanseiMeisai.Count = 0 Then Exit Sub

        ''役員数（単年度計画基準日現在）
        If Me.cNaiyoShirabeHeader.C_ZaiKeieiNaiyoShirabeHeader.Count <> 0 Then
            ' The staff counts come from the first header row, and they are written only when that
            ' table is not empty.
            report.Text("SeisanYakuinsu", Me.cNaiyoShirabeHeader.C_ZaiKeieiNaiyoShirabeHeader.Item(0).Yakuinsu)
            ''役員数（販売職員数）
            report.Text("SeisanHanbaisu", Me.cNaiyoShirabeHeader.C_ZaiKeieiNaiyoShirabeHeader.Item(0).Hanabaisu)
            ''役員数（製造職員数）
            report.Text("SeisanSeizosu", Me.cNaiyoShirabeHeader.C_ZaiKeieiNaiyoShirabeHeader.Item(0).Seizousu)
        End If

        ' Each row places two pairs of items by its KomokuNumber k: the current month at 2k-1 and
        ' the previous year at 2k. For example, k = 3 writes SeisanKingaku(5) and SeisanTaihi(5)
        ' for the current month, and SeisanKingaku(6) and SeisanTaihi(6) for the previous year.
        For i As Integer = 0 To Me.cSeisanseiMeisai.C_ZaiKeieiSeisanseiMeisai.Count - 1
            Dim dr As CZaiKeieiSeisanseiMeisaiData.C_ZaiKeieiSeisanseiMeisaiRow
            dr = Me.cSeisanseiMeisai.C_ZaiKeieiSeisanseiMeisai(i)

            ''当月金額
            report.Text("SeisanKingaku(" + CStr(dr.KomokuNumber * 2 - 1) + ")", RSetFormat(dr.TogetsuKingaku, "####,###,###", 12, minusReplacement))
            ''対前年対比
            If dr.TogetsuTaihi = 0 Then
                ' A zero ratio uses the pattern without forced digits. A positive ratio uses
                ' '#####0.00'. A negative ratio is shown as dashes, even though the minus flag is
                ' passed here.
                report.Text("SeisanTaihi(" + CStr(dr.KomokuNumber * 2 - 1) + ")", RSetFormat(dr.TogetsuTaihi, "######.##", 9, minusReplacement))
            ElseIf dr.TogetsuTaihi > 0 Then
                report.Text("SeisanTaihi(" + CStr(dr.KomokuNumber * 2 - 1) + ")", RSetFormat(dr.TogetsuTaihi, "#####0.00", 9, minusReplacement))
            Else
                ' Dashes replace a negative current-month ratio. The current-month amount above is
                ' still written.
                report.Text("SeisanTaihi(" + CStr(dr.KomokuNumber * 2 - 1) + ")", "------")
            End If

            ''前年金額
            report.Text("SeisanKingaku(" + CStr(dr.KomokuNumber * 2) + ")", RSetFormat(dr.ZennenKingaku, "####,###,###", 12, minusReplacement))
            ''前年対比
            If dr.ZennenTaihi = 0 Then
                ' The previous-year ratio follows the same three-way rule as the current-month
                ' ratio, at the even position 2k.
                report.Text("SeisanTaihi(" + CStr(dr.KomokuNumber * 2) + ")", RSetFormat(dr.ZennenTaihi, "######.##", 9, minusReplacement))
            ElseIf dr.ZennenTaihi > 0 Then
                report.Text("SeisanTaihi(" + CStr(dr.KomokuNumber * 2) + ")", RSetFormat(dr.ZennenTaihi, "#####0.00", 9, minusReplacement))
            Else
                report.Text("SeisanTaihi(" + CStr(dr.KomokuNumber * 2) + ")", "------")
            End If
        Next

    End Sub

    ''' <summary>
    ''' 財務内容明細書出力
    ''' </summary>
    ''' <param name="report">Reportオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub OutputZaimuNaiyoMeisai(ByVal report As EngineBase)
        ' An empty table skips the section. Rows are otherwise handled in table order, and each
        ' row writes only the items its KomokuNumber selects.
        If cZaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.Count = 0 Then Exit Sub

        ' Mapping by KomokuNumber: 2 goes to position 3, and 4 to 8 go to positions 6 to 10. These
        ' write only the current amount. Items 1, 3 and 9 write a current and previous-period
        ' pair: 1 goes to 1/2, 3 to 4/5, and 9 to 11/12. Item 10 goes to 13/14. Any other number
        ' writes nothing.
        For i As Integer = 0 To Me.cZaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.Count - 1
            Dim dr As CZaiKeieiZaimuNaiyoMeisaiData.C_ZaiKeieiZaimuNaiyoMeisaiRow
            '対象レコードセット
            dr = Me.cZaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai(i)
            '表示や編集を行う項目
            '金額項目　通貨ゼロ設定,億円設定、当月金額、前期末金額
            If (dr.KomokuNumber = 2) OrElse (4 <= dr.KomokuNumber AndAlso dr.KomokuNumber <= 8) Then
                '売上高以降
                Select Case dr.KomokuNumber
                    '売上高
                    Case 2
                        ' Item 2 is shifted to position 3 because positions 1 and 2 belong to item
                        ' 1's pair.
                        report.Text("ZaimuKingaku(3)", RSetFormat(NDec(dr.TogetsuKingaku), "####,###,###", 12, minusReplacement))
                        '経常利益/経常経費
                    Case 4
                        ' For items 4 to 8 the position is the item number plus two, so 4 goes to
                        ' 6 and 8 goes to 10.
                        report.Text("ZaimuKingaku(6)", RSetFormat(NDec(dr.TogetsuKingaku), "####,###,###", 12, minusReplacement))
                        '当期利益/当期経費
                    Case 5
                        report.Text("ZaimuKingaku(7)", RSetFormat(NDec(dr.TogetsuKingaku), "####,###,###", 12, minusReplacement))
                        '次期経費計上見込額
                    Case 6
                        report.Text("ZaimuKingaku(8)", RSetFormat(NDec(dr.TogetsuKingaku), "####,###,###", 12, minusReplacement))
                        '次期経費充当見込額
                    Case 7
                        report.Text("ZaimuKingaku(9)", RSetFormat(NDec(dr.TogetsuKingaku), "####,###,###", 12, minusReplacement))
                    ' Item 8 is the last of the single-amount items and lands at position 10.
                    Case 8
                        '次期経費実質負担見込額	
                        report.Text("ZaimuKingaku(10)", RSetFormat(NDec(dr.TogetsuKingaku), "####,###,###", 12, minusReplacement))
                End Select
            Else
                ' Item 10 is a count of people. It uses a six-wide pattern without decimals for
                ' both its current and previous-period values.
                If (dr.KomokuNumber = 10) Then
                    '役員数
                    report.Text("ZaimuKingaku(13)", RSetFormat(NDec(dr.TogetsuKingaku), "##,###", 6, minusReplacement))
                    report.Text("ZaimuKingaku(14)", RSetFormat(NDec(dr.ZenkimatsuKingaku), "##,###", 6, minusReplacement))
                Else
                    '　当月金額
                    If 0 = NDec(dr.TogetsuKingaku) Then
                        '課目項目が次期見込か判定
                        Select Case dr.KomokuNumber
                            '次期当金額金額
                            Case 1
                                ' A zero current amount for item 1 uses the pattern without forced
                                ' digits.
                                report.Text("ZaimuKingaku(1)", RSetFormat(NDec(dr.TogetsuKingaku), "######.##", 9, minusReplacement))
                                '次期見込額
                            Case 3
                                ' Item 3's current amount lands at position 4, one past item 2's
                                ' slot.
                                report.Text("ZaimuKingaku(4)", RSetFormat(NDec(dr.TogetsuKingaku), "######.##", 9, minusReplacement))
                            ' Item 9's current amount lands at position 11, just before item 10's
                            ' pair at 13 and 14.
                            Case 9
                                '新規設定(11) 次期見込額 金額(小数点0表示)
                                report.Text("ZaimuKingaku(11)", RSetFormat(NDec(dr.TogetsuKingaku), "######.##", 9, minusReplacement))
                            Case 2, 4, 5, 6, 7, 8
                            Case Else
                        End Select
                    Else
                        '課目項目が次期見込か判定
                        Select Case dr.KomokuNumber
                            '新規設定(1) 次期当月額 金額(小数点含2表示)
                            Case 1
                                ' A non-zero current amount, negative ones included, uses
                                ' '#####0.00'. This section never replaces a value with dashes.
                                report.Text("ZaimuKingaku(1)", RSetFormat(NDec(dr.TogetsuKingaku), "#####0.00", 9, minusReplacement))
                                '次期見込額
                            Case 3
                                report.Text("ZaimuKingaku(4)", RSetFormat(NDec(dr.TogetsuKingaku), "#####0.00", 9, minusReplacement))
                            Case 9
                                '新規設定(11) 次期見込額 金額(小数点含2表示)
                                report.Text("ZaimuKingaku(11)", RSetFormat(NDec(dr.TogetsuKingaku), "#####0.00", 9, minusReplacement))
                            Case Else
                        End Select
                    End If

                    '　前期末金額
                    If 0 = NDec(dr.ZenkimatsuKingaku) Then
                        '課目項目が次期見込か判定
                        Select Case dr.KomokuNumber
                            'ラベル(2) 次期前期末金額 金額
                            Case 1
                                ' The previous-period amount is decided separately from the
                                ' current amount. Item 1 goes to position 2, item 3 to 5, and item
                                ' 9 to 12. Zero uses the pattern without forced digits.
                                report.Text("ZaimuKingaku(2)", RSetFormat(NDec(dr.ZenkimatsuKingaku), "######.##", 9, minusReplacement))
                                'ラベル(5) 次期見込額
                            Case 3
                                report.Text("ZaimuKingaku(5)", RSetFormat(NDec(dr.ZenkimatsuKingaku), "######.##", 9, minusReplacement))
                            Case 9
                                '新規設定(12) 次期見込額 金額(小数点0表示)
                                report.Text("ZaimuKingaku(12)", RSetFormat(NDec(dr.ZenkimatsuKingaku), "######.##", 9, minusReplacement))
                            Case 2, 4, 5, 6, 7, 8
                            Case Else
                        End Select
                    Else
                        '課目項目が次期見込か判定
                        Select Case dr.KomokuNumber
                            'ラベル(2) 次期前期末金額 金額
                            Case 1
                                ' A non-zero previous-period amount uses two fixed decimals at the
                                ' same positions as the zero case.
                                report.Text("ZaimuKingaku(2)", RSetFormat(NDec(dr.ZenkimatsuKingaku), "#####0.00", 9, minusReplacement))
                                'ラベル(5) 次期見込額
                            Case 3
                                report.Text("ZaimuKingaku(5)", RSetFormat(NDec(dr.ZenkimatsuKingaku), "#####0.00", 9, minusReplacement))
                            Case 9
                                '新規設定(12) 次期見込額 金額(小数点含2表示)
                                report.Text("ZaimuKingaku(12)", RSetFormat(NDec(dr.ZenkimatsuKingaku), "#####0.00", 9, minusReplacement))
                            Case Else
                        End Select
                    End If
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' 活動収益分析
    ''' </summary>
    ''' <param name="report">Reportオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub OutputKatsudoShuekiMeisai(ByVal report As EngineBase)
        ' An empty activity table skips the whole section.
        If cKatsudoShuekiMeisai.C_ZaiKeieiKatsudoShuekiMeisai.Count = 0 Then Exit Sub
        ' The row variable is declared once outside the loop and reassigned on each pass.
        Dim dr As CZaiKeieiKatsudoShuekiMeisaiData.C_ZaiKeieiKatsudoShuekiMeisaiRow
        ' Item 3 writes currency amounts to positions 5 and 6. Items 1, 2 and 4 write ratios to
        ' 2k-1 and 2k, so 1 goes to 1/2, 2 to 3/4, and 4 to 7/8. Items 6 and 7 are shifted down by
        ' one item, so 6 goes to 9/10 and 7 to 11/12.
        For i As Integer = 0 To Me.cKatsudoShuekiMeisai.C_ZaiKeieiKatsudoShuekiMeisai.Count - 1
            ' Each row is handled on its own, and no value is carried between rows.
            dr = Me.cKatsudoShuekiMeisai.C_ZaiKeieiKatsudoShuekiMeisai(i)
            '１ブロック目
            If (dr.KomokuNumber = 3) Then
                ''分析指標　１ブロック目　当月金額
                report.Text("KatsudoBunseki(5)", RSetFormat(dr.TogetsuBunseki, "####,###,###", 12, minusReplacement))
                ''分析指標　１ブロック目　前期末金額
                report.Text("KatsudoBunseki(6)", RSetFormat(dr.ZenkimatsuBunseki, "####,###,###", 12, minusReplacement))
            Else

                ''分析指標　２ブロック目　当月金額
                If 0 = dr.TogetsuBunseki Then
                    ' A zero ratio is written only for items 1, 2, 4, 6 and 7. Any other item
                    ' number writes nothing for a zero value.
                    Select Case dr.KomokuNumber
                        Case 1, 2, 4
                            ' Items 1, 2 and 4 use seven-wide ratio patterns, and the minus flag
                            ' is never passed in this block.
                            report.Text("KatsudoBunseki(" + CStr(dr.KomokuNumber * 2 - 1) + ")", RSetFormat(dr.TogetsuBunseki, "####.##", 7))
                        Case 6, 7
                            ' Items 6 and 7 use nine-wide patterns at 2(k-1)-1. For example, item
                            ' 7 writes KatsudoBunseki(11).
                            report.Text("KatsudoBunseki(" + CStr((dr.KomokuNumber - 1) * 2 - 1) + ")", RSetFormat(dr.TogetsuBunseki, "######.##", 9))
                        Case Else
                    End Select
                ElseIf 0 < dr.TogetsuBunseki Then
                    Select Case dr.KomokuNumber
                        Case 1, 2, 4
                            ' Positive values keep the same positions as zero and switch to the
                            ' patterns ending in 0.00, which fix two decimals.
                            report.Text("KatsudoBunseki(" + CStr(dr.KomokuNumber * 2 - 1) + ")", RSetFormat(dr.TogetsuBunseki, "###0.00", 7))
                        Case 6, 7
                            ' Item 6 or 7 with a positive value uses the nine-wide '#####0.00'
                            ' pattern.
                            report.Text("KatsudoBunseki(" + CStr((dr.KomokuNumber - 1) * 2 - 1) + ")", RSetFormat(dr.TogetsuBunseki, "#####0.00", 9))
                        Case Else
                    End Select
                Else
                    ' A negative value is handled differently by item. Items 6 and 7 are still
                    ' formatted as numbers. Every other number, including 1, 2 and 4, gets dashes.
                    Select Case dr.KomokuNumber
                        Case 6, 7
                            ' Items 6 and 7 keep their numeric format even when negative, so their
                            ' sign reaches the form through RSetFormat.
                            report.Text("KatsudoBunseki(" + CStr((dr.KomokuNumber - 1) * 2 - 1) + ")", RSetFormat(dr.TogetsuBunseki, "#####0.00", 9))
                        Case Else
                            ' The dash position uses 2k-1 without the shift used for items 6 and
                            ' 7. For example, item 2 gets dashes at position 3.
                            report.Text("KatsudoBunseki(" + CStr(dr.KomokuNumber * 2 - 1) + ")", "------")
                    End Select
                End If
                '分析指標　２ブロック目　前期末金額
                If 0 = dr.ZenkimatsuBunseki Then
                    ' The previous-period value follows the same sign rules at the even positions:
                    ' 2k for items 1, 2 and 4, and 2(k-1) for items 6 and 7.
                    Select Case dr.KomokuNumber
                        Case 1, 2, 4
                            ' Zero previous-period ratios for items 1, 2 and 4 go to 2, 4 and 8.
                            report.Text("KatsudoBunseki(" + CStr(dr.KomokuNumber * 2) + ")", RSetFormat(dr.ZenkimatsuBunseki, "####.##", 7))
                        Case 6, 7
                            ' Item 6 writes position 10 and item 7 writes position 12.
                            report.Text("KatsudoBunseki(" + CStr((dr.KomokuNumber - 1) * 2) + ")", RSetFormat(dr.ZenkimatsuBunseki, "######.##", 9))
                        Case Else
                    End Select
                ElseIf 0 < dr.ZenkimatsuBunseki Then
                    Select Case dr.KomokuNumber
                        Case 1, 2, 4
                            ' A positive previous-period ratio for items 1, 2 and 4 gets two fixed
                            ' decimals in a seven-wide field.
                            report.Text("KatsudoBunseki(" + CStr(dr.KomokuNumber * 2) + ")", RSetFormat(dr.ZenkimatsuBunseki, "###0.00", 7))
                        Case 6, 7
                            ' Items 6 and 7 use the nine-wide fixed two-decimal pattern.
                            report.Text("KatsudoBunseki(" + CStr((dr.KomokuNumber - 1) * 2) + ")", RSetFormat(dr.ZenkimatsuBunseki, "#####0.00", 9))
                        Case Else
                    End Select
                Else
                    Select Case dr.KomokuNumber
                        Case 6, 7
                            ' A negative previous-period value for item 6 or 7 is still formatted
                            ' as a number.
                            report.Text("KatsudoBunseki(" + CStr((dr.KomokuNumber - 1) * 2) + ")", RSetFormat(dr.ZenkimatsuBunseki, "#####0.00", 9))
                        Case Else
                            ' Any other item number that is negative shows dashes at the unshifted
                            ' position 2k.
                            report.Text("KatsudoBunseki(" + CStr(dr.KomokuNumber * 2) + ")", "------")
                    End Select
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' 資金繰明細書
    ''' </summary>
    ''' <param name="report">Reportオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub OutputShikinguriMeisai(ByVal report As EngineBase)
        ' An empty cash-flow table skips the section, including the two name clears below.
        If cShikinguriMeisai.C_ZaiKeieiShikinguriMeisai.Count = 0 Then Exit Sub

        ''依頼無による純増減資金額では項目指定がない可能性があるため
        ''28、46行目の前期純増減資金額の文字列を新出力クリア処理を追加
        report.Text("ShikinKamokuName(4)", String.Empty)
        ' Both name items are blanked before the loop. No row in the loop writes a
        ' ShikinKamokuName item, so they stay empty on every form that has cash-flow rows.
        report.Text("ShikinKamokuName(8)", String.Empty)
        ' Mapping by KomokuNumber k: 8 and 19 are rates. The other values from 1 to 25 write cash
        ' and bills items at k, and 26 to 43 write ShikinKingaku(k-25). Numbers outside 1 to 43
        ' are ignored.
        For i As Integer = 0 To Me.cShikinguriMeisai.C_ZaiKeieiShikinguriMeisai.Count - 1
            Dim dr As CZaiKeieiShikinguriMeisaiData.C_ZaiKeieiShikinguriMeisaiRow
            '対象レコードセット
            dr = Me.cShikinguriMeisai.C_ZaiKeieiShikinguriMeisai(i)
            '項目　	フィールド　	形式
            '【次期純増減資金額】	金額	###,###,###,###(通貨ゼロ設定,億円設定)
            '【前期純増減資金額	金額	###,###,###,###(通貨ゼロ設定,億円設定)
            '【当月金額】	資金科目	#########	###,###,###,###(Trim)
            'それ以外　金額	###,###,###,###(通貨ゼロ設定,億円設定)
            If (dr.KomokuNumber = 8) OrElse (dr.KomokuNumber = 19) Then
                '次期予算　現金預金
                If 0 = dr.GenYokin Then
                    ' Items 8 and 19 are checked first, so they never reach the 1 to 25 currency
                    ' branch. A zero rate uses the pattern without forced digits, and any other
                    ' value uses two fixed decimals.
                    report.Text("ShikinGenYokin(" + CStr(dr.KomokuNumber) + ")", RSetFormat(dr.GenYokin, "######.##", 9, minusReplacement))
                Else
                    report.Text("ShikinGenYokin(" + CStr(dr.KomokuNumber) + ")", RSetFormat(dr.GenYokin, "#####0.00", 9, minusReplacement))
                End If
                '【次期純増減資金額】手形
                If 0 = dr.Tegata Then
                    ' The bills column for items 8 and 19 follows the same zero and non-zero rule
                    ' as the cash column.
                    report.Text("ShikinTegata(" + CStr(dr.KomokuNumber) + ")", RSetFormat(dr.Tegata, "######.##", 9, minusReplacement))
                Else
                    report.Text("ShikinTegata(" + CStr(dr.KomokuNumber) + ")", RSetFormat(dr.Tegata, "#####0.00", 9, minusReplacement))
                End If
            Else
                '次期（１～２５）
                If (1 <= dr.KomokuNumber AndAlso dr.KomokuNumber <= 25) Then
                    ' Items 1 to 25, other than 8 and 19, write both cash and bills currency
                    ' amounts at their own position.
                    report.Text("ShikinGenYokin(" + CStr(dr.KomokuNumber) + ")", RSetFormat(dr.GenYokin, "####,###,###", 12, minusReplacement))
                    report.Text("ShikinTegata(" + CStr(dr.KomokuNumber) + ")", RSetFormat(dr.Tegata, "####,###,###", 12, minusReplacement))
                    '前期（２６～４３）
                ElseIf (26 <= dr.KomokuNumber AndAlso dr.KomokuNumber <= 43) Then
                    ' Previous-period rows shift down by 25, so item 26 goes to ShikinKingaku(1)
                    ' and item 43 to ShikinKingaku(18). Only the GenYokin value is written, and
                    ' Tegata is ignored for these rows.
                    report.Text("ShikinKingaku(" + CStr(dr.KomokuNumber - 25) + ")", RSetFormat(dr.GenYokin, "####,###,###", 12, minusReplacement))
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' 対借対照表明細書
    ''' </summary>
    ''' <param name="report">Reportオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub OutputTaishakuTaishoMeisai(ByVal report As EngineBase)
        ' An empty balance-sheet table skips the section. Otherwise every row is output, with no
        ' filter on KomokuNumber.
        If cTaishakuTaishoMeisai.C_ZaiKeieiTaishakuTaishoMeisai.Count = 0 Then Exit Sub
        ' The amount, composition ratio and change for each row go to items indexed directly by
        ' KomokuNumber. For example, item 5 writes TaiKingaku(5), TaiKoseihi(5) and TaiZogen(5).
        For i As Integer = 0 To Me.cTaishakuTaishoMeisai.C_ZaiKeieiTaishakuTaishoMeisai.Count - 1
            ' The composition ratio is formatted without the minus flag. Zero uses the pattern
            ' without forced digits, and any other value, negative included, uses '#####0.00'. The
            ' amount and the change use the 12-wide currency pattern with the flag.
            Dim dr As CZaiKeieiTaishakuTaishoMeisaiData.C_ZaiKeieiTaishakuTaishoMeisaiRow
            '対象レコードセット
            dr = Me.cTaishakuTaishoMeisai.C_ZaiKeieiTaishakuTaishoMeisai(i)

            '次期見込額、実情額
            report.Text("TaiKingaku(" + dr.KomokuNumber.ToString + ")", RSetFormat(dr.Kingaku, "####,###,###", 12, minusReplacement))
            ''実情額構成比
            If 0 <> dr.Koseihi Then
                '0以外
                report.Text("TaiKoseihi(" + dr.KomokuNumber.ToString + ")", RSetFormat(dr.Koseihi, "#####0.00", 9))
            Else
                '0の場合
                report.Text("TaiKoseihi(" + dr.KomokuNumber.ToString + ")", RSetFormat(dr.Koseihi, "######.##", 9))
            End If

            ''実情額増減率
            report.Text("TaiZogen(" + dr.KomokuNumber.ToString + ")", RSetFormat(dr.Zogen, "####,###,###", 12, minusReplacement))
        Next

    End Sub

    ''' <summary>
    ''' 必要売上高・売上総利益率明細書
    ''' </summary>
    ''' <param name="report">Reportオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub OutputHitsuyoUriageMeisai(ByVal report As EngineBase)
        ' An empty table skips the section, and only row 0 is read.
        If cHitsuyoUriageMeisai.C_ZaiKeieiHitsuyoUriageMeisai.Count = 0 Then Exit Sub

        '１レコード目
        Dim dr As CZaiKeieiHitsuyoUriageMeisaiData.C_ZaiKeieiHitsuyoUriageMeisaiRow = cHitsuyoUriageMeisai.C_ZaiKeieiHitsuyoUriageMeisai(0)

        ' Six RiekiKingaku positions come from this row. Positions 1, 2, 4, 5 and 6 are currency
        ' amounts, and position 3 is the gross margin rate.
        With dr
            ''希望利益　１ブロック目　希望利益(金額)
            report.Text("RiekiKingaku(1)", RSetFormat(.KibouRieki, "####,###,###", 12, minusReplacement))
            ''与信固定費	金額
            report.Text("RiekiKingaku(2)", RSetFormat(.YosoKoteihi, "####,###,###", 12, minusReplacement))
            ''売上総利益率
            If 0 = .YosoRiekiritsu Then
                ' A zero rate uses the seven-wide pattern without forced digits.
                report.Text("RiekiKingaku(3)", RSetFormat(.YosoRiekiritsu, "####.##", 7))
            ElseIf 0 < .YosoRiekiritsu Then
                ' A positive rate uses '###0.00'. For example, 25.5 shows as 25.50.
                report.Text("RiekiKingaku(3)", RSetFormat(.YosoRiekiritsu, "###0.00", 7))
            Else
                ' A negative rate is shown as six dashes and not formatted.
                report.Text("RiekiKingaku(3)", "------")
            End If
            ''必要売上高	
            report.Text("RiekiKingaku(4)", RSetFormat(.HitsuyoUriage, "###,###,###,###", 15, minusReplacement))

            ' Twelve monthly entries are read by column name built from i. For example, i = 12
            ' reads RiekiUriageKingaku12 into RiekiUriageKingaku(12).
            For i = 1 To 12
                ' The era is passed through NStr. The year on the next line goes through NInt and
                ' then ReplaceGannen, as in the sales-plan section.
                report.Text(String.Format("RiekiUriageEra({0})", i), NStr(.Item(String.Format("RiekiUriageEra{0}", i))))     ''提出_決算期 月別　年度_元号
                report.Text(String.Format("RiekiUriageNen({0})", i), ReplaceGannen(NInt(.Item(String.Format("RiekiUriageNen{0}", i)))))     ''提出_決算期 月別　年度_年
                ' The month uses the two-wide "##" pattern.
                report.Text("RiekiUriageTsuki(" + CStr(i) + ")", RSetFormat(NDec(.Item("RiekiUriageTsuki" + i.ToString)), "##", 2))
                ' The monthly amounts are 12 wide, while the required sales total above is 15
                ' wide.
                report.Text("RiekiUriageKingaku(" + CStr(i) + ")", RSetFormat(NDec(.Item("RiekiUriageKingaku" + i.ToString)), "####,###,###", 12, minusReplacement))
            Next

            ''利益見込額	
            report.Text("RiekiKingaku(5)", RSetFormat(.RiekiMikomi, "####,###,###", 12, minusReplacement))
            ''差額　
            report.Text("RiekiKingaku(6)", RSetFormat(.Sagaku, "####,###,###", 12, minusReplacement))
        End With

    End Sub

    ''' <summary>
    ''' 損益分岐点・安全余裕率明細書
    ''' </summary>
    ''' <param name="report">Reportオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub OutputSonekiBunkitenMeisai(ByVal report As EngineBase)
        ' An empty table skips the section. Otherwise only row 0 supplies every item. SonKingaku 1
        ' to 3 and 9 are 12-wide currency amounts with the minus flag. Positions 4 to 8 use the
        ' four-wide "####" pattern without it. The two period rows pass their year through
        ' ReplaceGannen.
        If cSonekiBunkitenMeisai.C_ZaiKeieiSonnekiBunkitenMeisai.Count = 0 Then Exit Sub


        '１レコード目
        Dim dr As CZaiKeieiSonnekiBunkitenMeisaiData.C_ZaiKeieiSonnekiBunkitenMeisaiRow = cSonekiBunkitenMeisai.C_ZaiKeieiSonnekiBunkitenMeisai(0)

        '比較分析　項目、１ブロック目、２ブロック目、３ブロック目、４ブロック目(同出力領域)
        '金額項目　通貨ゼロ設定,億円設定

        ''安全余裕率 １ブロック目 1行目 元号
        report.Text("SonEra(1)", dr.Era1)
        ''安全余裕率 １ブロック目 1行目 年
        report.Text("SonNen(1)", ReplaceGannen(dr.Nen1))
        ''安全余裕率 １ブロック目 1行目 月
        report.Text("SonTsuki(1)", RSetFormat(dr.Tsuki1, "##", 2))

        ''安全余裕率 １ブロック目 2行目 元号
        report.Text("SonEra(2)", dr.Era2)
        ''安全余裕率 １ブロック目 2行目 年
        report.Text("SonNen(2)", ReplaceGannen(dr.Nen2))
        ''安全余裕率 １ブロック目 2行目 月
        report.Text("SonTsuki(2)", RSetFormat(dr.Tsuki2, "##", 2))

        ''売上高（単年度計画平均月間売上高）１ブロック目２行目
        report.Text("SonKingaku(1)", RSetFormat(dr.Uriagedaka, "####,###,###", 12, minusReplacement))
        ''固定費 １ブロック目２行目
        report.Text("SonKingaku(2)", RSetFormat(dr.Koteihi1, "####,###,###", 12, minusReplacement))
        ''変動費 ２ブロック目２行目
        report.Text("SonKingaku(3)", RSetFormat(dr.Hendohi1, "####,###,###", 12, minusReplacement))
        ''固定費 ２ブロック目３行目
        report.Text("SonKingaku(4)", RSetFormat(dr.Koteihi2, "####", 4))
        ''変動費 ２ブロック目３行目
        report.Text("SonKingaku(5)", RSetFormat(dr.Hendohi2, "####", 4))
        ''固定費 ３ブロック目４行目
        report.Text("SonKingaku(6)", RSetFormat(dr.Koteihi3, "####", 4))
        ''変動費 ３ブロック目４行目
        report.Text("SonKingaku(7)", RSetFormat(dr.Hendohi3, "####", 4))
        ''粗利率 ２ブロック目4行目
        report.Text("SonKingaku(8)", RSetFormat(dr.Riekiritsu, "####", 4))
        ''損益分岐点
        report.Text("SonKingaku(9)", RSetFormat(dr.Bunkiten, "####,###,###", 12, minusReplacement))
        ''安全余裕率
        If 0 = dr.Anzenritsu Then
            ' A zero safety-margin rate uses the seven-wide pattern without forced digits.
            report.Text("SonKingaku(10)", RSetFormat(dr.Anzenritsu, "####.##", 7))
        Else
            ' Any non-zero safety-margin rate, negative included, uses '###0.00'. Unlike the other
            ' rate items, this one is never shown as dashes.
            report.Text("SonKingaku(10)", RSetFormat(dr.Anzenritsu, "###0.00", 7))
        End If
    End Sub

#End Region

End Class
