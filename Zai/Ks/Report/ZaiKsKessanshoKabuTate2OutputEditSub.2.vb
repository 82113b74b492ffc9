' Fills one detail page of a closing-statement report. ReportStart takes ZaiKsKessanshoResultData
' from OutputInfo.Customize, sets up justified layout for one field and forces a page break after
' the detail section. Detail_Format then writes header text and 128 amounts into the designer's
' text boxes. Header text comes from row 0 of M_ZaiKessansho and from the result object itself,
' while columns A to H take sixteen amounts each from rows 0 to 7 of C_ZaiKessanshoKabuYokoHyou.
' m_CustomInfo is the state shared by the two handlers, so ReportStart must run before any
' Detail.Format. Era dates with " 1年" are rewritten to "元年" for the two fiscal-period fields.
#Region "Imports"
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports GrapeCity.ActiveReports.SectionReportModel
#End Region

Partial Public Class ZaiKsKessanshoKabuTate2OutputEditSub
    Inherits ZaiFwAREditBase

#Region "コンストラクタ"

    ''' <summary>
    ''' Builds the report from its designer layout and turns off the base class's BoldOutputPermit
    ''' flag for this report.
    ''' </summary>
    Sub New()

        ' InitializeComponent has to come first because it creates Detail, Title and the Kingaku
        ' text boxes that both event handlers use. BoldOutputPermit is assigned afterwards, so
        ' False is the value in effect once construction ends.
        Me.InitializeComponent()
        Me.BoldOutputPermit = False

    End Sub

#End Region

#Region "イベントプロシージャ"

    ''' <summary>レポート開始時</summary>
    Private Sub ZaiKsKessanshoKabuTate2OutputEditSub_ReportStart _
        (ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles MyBase.ReportStart

        ' Runs before any detail is formatted and stores the result data in m_CustomInfo, which
        ' Detail_Format reads on every pass. If OutputInfo.Customize holds any other type,
        ' DirectCast throws InvalidCastException and the report stops here. Keep JustifyFieldCount
        ' and JustifyLength assigned before JustifyFieldInit(Detail). The count of one matches
        ' Title, the only control later passed to JustifyFull. NewPage.After makes the engine
        ' begin a new page after each printed Detail, so every record lands on its own page.
        Try

            '帳票出力情報クラスを取得
            m_CustomInfo = DirectCast(OutputInfo.Customize, ZaiKsKessanshoResultData)

            '均等割付項目数
            JustifyFieldCount = 1
            '均等割付幅の設定
            JustifyLength = KintouWaritukeLength
            '均等割付の設定
            JustifyFieldInit(Detail)

            '改ページ情報設定
            Detail.NewPage = NewPage.After
        Catch ex As Exception
            ' Throw without an argument rethrows the caught exception with its original stack
            ' trace, so the report's caller receives the same error.
            Throw
        End Try

    End Sub

    ''' <summary>明細フォーマット処理</summary>
    Private Sub Detail_Format _
    (ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles Detail.Format

        ' The base DetailFormat runs first, so any of these controls it sets are then replaced by
        ' the values below. Every read uses a fixed index: M_ZaiKessansho needs at least one row
        ' and C_ZaiKessanshoKabuYokoHyou at least eight. With fewer rows, the row indexer throws
        ' and the Catch passes the error on, so no page is produced. Tanni is joined with &, so a
        ' Nothing unit prints as "（単位:）".
        Try
            '基幹データのセット
            Me.DetailFormat(sender, e)

            'タイトル設定
            Title.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).KabunushiShihontoHendoKeisanshoTitle
            '均等割付
            Me.JustifyFull(Title, False, KintouWaritukeFontSize, 0, 0)

            '顧問先名
            KomonsakiName.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName

            '事業年度-自
            FromJigyoNendo.Value = "自 " & ChangeGannen(m_CustomInfo.FromNendo)
            '事業年度-至
            ToJigyoNendo.Value = "至 " & ChangeGannen(m_CustomInfo.ToNendo)

            '単位の設定
            Tanni.Value = "（単位:" & m_CustomInfo.Tanni & "）"

            '1行目
            RowName1.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).KabunushiShihonRowName1
            '2行目
            RowName2.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).KabunushiShihonRowName2
            '3行目
            TokiJunriekiName.Value = m_CustomInfo.ZaiKessanshoKabuYokoHyouDs.C_ZaiKessanshoKabuYokoHyou(3).LineItemName

            ' With evaluates the row once and holds it for the whole block. Row 0 fills column A
            ' from the unprefixed properties (Shihonkin, ShihonJunbikin and so on), the same set
            ' row 7 uses for column H. Rows 1 to 6 read the N-prefixed properties instead. When
            ' copying a block between columns, check the property prefix as well as the row index
            ' and the control letter.
            With m_CustomInfo.ZaiKessanshoKabuYokoHyouDs.C_ZaiKessanshoKabuYokoHyou(0)
                '資本金
                KingakuA1.Value = .Shihonkin
                ' In every box the amount is assigned first and TextAutoReduction is called after
                ' it. All 128 boxes pass 9 and MaxLength unchanged, so a new amount box should
                ' follow the same pair of calls with the same arguments.
                Me.TextAutoReduction(KingakuA1, 9, MaxLength)

                '資本準備金
                KingakuA2.Value = .ShihonJunbikin
                Me.TextAutoReduction(KingakuA2, 9, MaxLength)

                'その他資本剰余金
                KingakuA3.Value = .SonotaShihonjoyokin
                Me.TextAutoReduction(KingakuA3, 9, MaxLength)

                '資本剰余金合計
                KingakuA4.Value = .ShihonjoyokinGokei
                ' The subtotal is copied straight from the row rather than summed from KingakuA2
                ' and KingakuA3. Any mismatch in the data therefore prints as it stands; nothing
                ' in this method recalculates a total.
                Me.TextAutoReduction(KingakuA4, 9, MaxLength)

                '利益準備金
                KingakuA5.Value = .RiekiJunbikin
                Me.TextAutoReduction(KingakuA5, 9, MaxLength)

                '積立金（１）
                KingakuA6.Value = .Tsumitatekin1
                Me.TextAutoReduction(KingakuA6, 9, MaxLength)

                '積立金（２）
                KingakuA7.Value = .Tsumitatekin2
                Me.TextAutoReduction(KingakuA7, 9, MaxLength)

                '繰越利益剰余金
                KingakuA8.Value = .KurinobeRiekiJoyokin
                Me.TextAutoReduction(KingakuA8, 9, MaxLength)

                '利益剰余金合計
                KingakuA9.Value = .RiekiJoyokinGokei
                Me.TextAutoReduction(KingakuA9, 9, MaxLength)

                '自己株式
                KingakuA10.Value = .JikoKabusiki
                Me.TextAutoReduction(KingakuA10, 9, MaxLength)

                '株主資本合計
                KingakuA11.Value = .KabunushiShihonGokei
                Me.TextAutoReduction(KingakuA11, 9, MaxLength)

                'その他有価証券評価差額金
                KingakuA12.Value = .SonotaYukashokenHyokasagakukin
                Me.TextAutoReduction(KingakuA12, 9, MaxLength)

                '繰越ヘッジ損益
                KingakuA13.Value = .KurinobeHedgeSonneki
                Me.TextAutoReduction(KingakuA13, 9, MaxLength)

                '評価・換算差額等合計
                KingakuA14.Value = .HyokaKansanSagakutoGokei
                Me.TextAutoReduction(KingakuA14, 9, MaxLength)

                '新株予約権
                KingakuA15.Value = .ShinkabuYoyakuken
                Me.TextAutoReduction(KingakuA15, 9, MaxLength)

                '純資産合計
                KingakuA16.Value = .JunShisanGokei
                ' JunShisanGokei is the sixteenth and last item in every column. The box numbers 1
                ' to 16 keep the same item order in all eight columns.
                Me.TextAutoReduction(KingakuA16, 9, MaxLength)
            End With

            ' Row 1 feeds column B through the N-prefixed properties, in the same item order as
            ' column A, from NShihonkin down to NJunShisanGokei.
            With m_CustomInfo.ZaiKessanshoKabuYokoHyouDs.C_ZaiKessanshoKabuYokoHyou(1)
                '資本金
                KingakuB1.Value = .NShihonkin
                Me.TextAutoReduction(KingakuB1, 9, MaxLength)

                '資本準備金
                KingakuB2.Value = .NShihonJunbikin
                Me.TextAutoReduction(KingakuB2, 9, MaxLength)

                'その他資本剰余金
                KingakuB3.Value = .NSonotaShihonjoyokin
                Me.TextAutoReduction(KingakuB3, 9, MaxLength)

                '資本剰余金合計
                KingakuB4.Value = .NShihonjoyokinGokei
                Me.TextAutoReduction(KingakuB4, 9, MaxLength)

                '利益準備金
                KingakuB5.Value = .NRiekiJunbikin
                Me.TextAutoReduction(KingakuB5, 9, MaxLength)

                '積立金（１）
                KingakuB6.Value = .NTsumitatekin1
                Me.TextAutoReduction(KingakuB6, 9, MaxLength)

                '積立金（２）
                KingakuB7.Value = .NTsumitatekin2
                Me.TextAutoReduction(KingakuB7, 9, MaxLength)

                '繰越利益剰余金
                KingakuB8.Value = .NKurinobeRiekiJoyokin
                Me.TextAutoReduction(KingakuB8, 9, MaxLength)

                '利益剰余金合計
                KingakuB9.Value = .NRiekiJoyokinGokei
                Me.TextAutoReduction(KingakuB9, 9, MaxLength)

                '自己株式
                KingakuB10.Value = .NJikoKabusiki
                Me.TextAutoReduction(KingakuB10, 9, MaxLength)

                '株主資本合計
                KingakuB11.Value = .NKabunushiShihonGokei
                Me.TextAutoReduction(KingakuB11, 9, MaxLength)

                'その他有価証券評価差額金
                KingakuB12.Value = .NSonotaYukashokenHyokasagakukin
                Me.TextAutoReduction(KingakuB12, 9, MaxLength)

                '繰越ヘッジ損益
                KingakuB13.Value = .NKurinobeHedgeSonneki
                Me.TextAutoReduction(KingakuB13, 9, MaxLength)

                '評価・換算差額等合計
                KingakuB14.Value = .NHyokaKansanSagakutoGokei
                Me.TextAutoReduction(KingakuB14, 9, MaxLength)

                '新株予約権
                KingakuB15.Value = .NShinkabuYoyakuken
                Me.TextAutoReduction(KingakuB15, 9, MaxLength)

                '純資産合計
                KingakuB16.Value = .NJunShisanGokei
                Me.TextAutoReduction(KingakuB16, 9, MaxLength)
            End With

            ' Row 2 feeds column C, again through the N-prefixed properties and the same
            ' sixteen-item layout.
            With m_CustomInfo.ZaiKessanshoKabuYokoHyouDs.C_ZaiKessanshoKabuYokoHyou(2)
                '資本金
                KingakuC1.Value = .NShihonkin
                Me.TextAutoReduction(KingakuC1, 9, MaxLength)

                '資本準備金
                KingakuC2.Value = .NShihonJunbikin
                Me.TextAutoReduction(KingakuC2, 9, MaxLength)

                'その他資本剰余金
                KingakuC3.Value = .NSonotaShihonjoyokin
                Me.TextAutoReduction(KingakuC3, 9, MaxLength)

                '資本剰余金合計
                KingakuC4.Value = .NShihonjoyokinGokei
                Me.TextAutoReduction(KingakuC4, 9, MaxLength)

                '利益準備金
                KingakuC5.Value = .NRiekiJunbikin
                Me.TextAutoReduction(KingakuC5, 9, MaxLength)

                '積立金（１）
                KingakuC6.Value = .NTsumitatekin1
                Me.TextAutoReduction(KingakuC6, 9, MaxLength)

                '積立金（２）
                KingakuC7.Value = .NTsumitatekin2
                Me.TextAutoReduction(KingakuC7, 9, MaxLength)

                '繰越利益剰余金
                KingakuC8.Value = .NKurinobeRiekiJoyokin
                Me.TextAutoReduction(KingakuC8, 9, MaxLength)

                '利益剰余金合計
                KingakuC9.Value = .NRiekiJoyokinGokei
                Me.TextAutoReduction(KingakuC9, 9, MaxLength)

                '自己株式
                KingakuC10.Value = .NJikoKabusiki
                Me.TextAutoReduction(KingakuC10, 9, MaxLength)

                '株主資本合計
                KingakuC11.Value = .NKabunushiShihonGokei
                Me.TextAutoReduction(KingakuC11, 9, MaxLength)

                'その他有価証券評価差額金
                KingakuC12.Value = .NSonotaYukashokenHyokasagakukin
                Me.TextAutoReduction(KingakuC12, 9, MaxLength)

                '繰越ヘッジ損益
                KingakuC13.Value = .NKurinobeHedgeSonneki
                Me.TextAutoReduction(KingakuC13, 9, MaxLength)

                '評価・換算差額等合計
                KingakuC14.Value = .NHyokaKansanSagakutoGokei
                Me.TextAutoReduction(KingakuC14, 9, MaxLength)

                '新株予約権
                KingakuC15.Value = .NShinkabuYoyakuken
                Me.TextAutoReduction(KingakuC15, 9, MaxLength)

                '純資産合計
                KingakuC16.Value = .NJunShisanGokei
                Me.TextAutoReduction(KingakuC16, 9, MaxLength)
            End With

            ' Row 3 feeds column D. The same row also supplied TokiJunriekiName through its
            ' LineItemName, so a change in the row order moves both the column D amounts and that
            ' label.
            With m_CustomInfo.ZaiKessanshoKabuYokoHyouDs.C_ZaiKessanshoKabuYokoHyou(3)
                '資本金
                KingakuD1.Value = .NShihonkin
                Me.TextAutoReduction(KingakuD1, 9, MaxLength)

                '資本準備金
                KingakuD2.Value = .NShihonJunbikin
                Me.TextAutoReduction(KingakuD2, 9, MaxLength)

                'その他資本剰余金
                KingakuD3.Value = .NSonotaShihonjoyokin
                Me.TextAutoReduction(KingakuD3, 9, MaxLength)

                '資本剰余金合計
                KingakuD4.Value = .NShihonjoyokinGokei
                Me.TextAutoReduction(KingakuD4, 9, MaxLength)

                '利益準備金
                KingakuD5.Value = .NRiekiJunbikin
                Me.TextAutoReduction(KingakuD5, 9, MaxLength)

                '積立金（１）
                KingakuD6.Value = .NTsumitatekin1
                Me.TextAutoReduction(KingakuD6, 9, MaxLength)

                '積立金（２）
                KingakuD7.Value = .NTsumitatekin2
                Me.TextAutoReduction(KingakuD7, 9, MaxLength)

                '繰越利益剰余金
                KingakuD8.Value = .NKurinobeRiekiJoyokin
                Me.TextAutoReduction(KingakuD8, 9, MaxLength)

                '利益剰余金合計
                KingakuD9.Value = .NRiekiJoyokinGokei
                Me.TextAutoReduction(KingakuD9, 9, MaxLength)

                '自己株式
                KingakuD10.Value = .NJikoKabusiki
                Me.TextAutoReduction(KingakuD10, 9, MaxLength)

                '株主資本合計
                KingakuD11.Value = .NKabunushiShihonGokei
                Me.TextAutoReduction(KingakuD11, 9, MaxLength)

                'その他有価証券評価差額金
                KingakuD12.Value = .NSonotaYukashokenHyokasagakukin
                Me.TextAutoReduction(KingakuD12, 9, MaxLength)

                '繰越ヘッジ損益
                KingakuD13.Value = .NKurinobeHedgeSonneki
                Me.TextAutoReduction(KingakuD13, 9, MaxLength)

                '評価・換算差額等合計
                KingakuD14.Value = .NHyokaKansanSagakutoGokei
                Me.TextAutoReduction(KingakuD14, 9, MaxLength)

                '新株予約権
                KingakuD15.Value = .NShinkabuYoyakuken
                Me.TextAutoReduction(KingakuD15, 9, MaxLength)

                '純資産合計
                KingakuD16.Value = .NJunShisanGokei
                Me.TextAutoReduction(KingakuD16, 9, MaxLength)
            End With

            ' Row 4 feeds column E with the N-prefixed properties.
            With m_CustomInfo.ZaiKessanshoKabuYokoHyouDs.C_ZaiKessanshoKabuYokoHyou(4)
                '資本金
                KingakuE1.Value = .NShihonkin
                Me.TextAutoReduction(KingakuE1, 9, MaxLength)

                '資本準備金
                KingakuE2.Value = .NShihonJunbikin
                Me.TextAutoReduction(KingakuE2, 9, MaxLength)

                'その他資本剰余金
                KingakuE3.Value = .NSonotaShihonjoyokin
                Me.TextAutoReduction(KingakuE3, 9, MaxLength)

                '資本剰余金合計
                KingakuE4.Value = .NShihonjoyokinGokei
                Me.TextAutoReduction(KingakuE4, 9, MaxLength)

                '利益準備金
                KingakuE5.Value = .NRiekiJunbikin
                Me.TextAutoReduction(KingakuE5, 9, MaxLength)

                '積立金（１）
                KingakuE6.Value = .NTsumitatekin1
                Me.TextAutoReduction(KingakuE6, 9, MaxLength)

                '積立金（２）
                KingakuE7.Value = .NTsumitatekin2
                Me.TextAutoReduction(KingakuE7, 9, MaxLength)

                '繰越利益剰余金
                KingakuE8.Value = .NKurinobeRiekiJoyokin
                Me.TextAutoReduction(KingakuE8, 9, MaxLength)

                '利益剰余金合計
                KingakuE9.Value = .NRiekiJoyokinGokei
                Me.TextAutoReduction(KingakuE9, 9, MaxLength)

                '自己株式
                KingakuE10.Value = .NJikoKabusiki
                Me.TextAutoReduction(KingakuE10, 9, MaxLength)

                '株主資本合計
                KingakuE11.Value = .NKabunushiShihonGokei
                Me.TextAutoReduction(KingakuE11, 9, MaxLength)

                'その他有価証券評価差額金
                KingakuE12.Value = .NSonotaYukashokenHyokasagakukin
                Me.TextAutoReduction(KingakuE12, 9, MaxLength)

                '繰越ヘッジ損益
                KingakuE13.Value = .NKurinobeHedgeSonneki
                Me.TextAutoReduction(KingakuE13, 9, MaxLength)

                '評価・換算差額等合計
                KingakuE14.Value = .NHyokaKansanSagakutoGokei
                Me.TextAutoReduction(KingakuE14, 9, MaxLength)

                '新株予約権
                KingakuE15.Value = .NShinkabuYoyakuken
                Me.TextAutoReduction(KingakuE15, 9, MaxLength)

                '純資産合計
                KingakuE16.Value = .NJunShisanGokei
                Me.TextAutoReduction(KingakuE16, 9, MaxLength)
            End With

            ' Row 5 feeds column F with the N-prefixed properties.
            With m_CustomInfo.ZaiKessanshoKabuYokoHyouDs.C_ZaiKessanshoKabuYokoHyou(5)
                '資本金
                KingakuF1.Value = .NShihonkin
                Me.TextAutoReduction(KingakuF1, 9, MaxLength)

                '資本準備金
                KingakuF2.Value = .NShihonJunbikin
                Me.TextAutoReduction(KingakuF2, 9, MaxLength)

                'その他資本剰余金
                KingakuF3.Value = .NSonotaShihonjoyokin
                Me.TextAutoReduction(KingakuF3, 9, MaxLength)

                '資本剰余金合計
                KingakuF4.Value = .NShihonjoyokinGokei
                Me.TextAutoReduction(KingakuF4, 9, MaxLength)

                '利益準備金
                KingakuF5.Value = .NRiekiJunbikin
                Me.TextAutoReduction(KingakuF5, 9, MaxLength)

                '積立金（１）
                KingakuF6.Value = .NTsumitatekin1
                Me.TextAutoReduction(KingakuF6, 9, MaxLength)

                '積立金（２）
                KingakuF7.Value = .NTsumitatekin2
                Me.TextAutoReduction(KingakuF7, 9, MaxLength)

                '繰越利益剰余金
                KingakuF8.Value = .NKurinobeRiekiJoyokin
                Me.TextAutoReduction(KingakuF8, 9, MaxLength)

                '利益剰余金合計
                KingakuF9.Value = .NRiekiJoyokinGokei
                Me.TextAutoReduction(KingakuF9, 9, MaxLength)

                '自己株式
                KingakuF10.Value = .NJikoKabusiki
                Me.TextAutoReduction(KingakuF10, 9, MaxLength)

                '株主資本合計
                KingakuF11.Value = .NKabunushiShihonGokei
                Me.TextAutoReduction(KingakuF11, 9, MaxLength)

                'その他有価証券評価差額金
                KingakuF12.Value = .NSonotaYukashokenHyokasagakukin
                Me.TextAutoReduction(KingakuF12, 9, MaxLength)

                '繰越ヘッジ損益
                KingakuF13.Value = .NKurinobeHedgeSonneki
                Me.TextAutoReduction(KingakuF13, 9, MaxLength)

                '評価・換算差額等合計
                KingakuF14.Value = .NHyokaKansanSagakutoGokei
                Me.TextAutoReduction(KingakuF14, 9, MaxLength)

                '新株予約権
                KingakuF15.Value = .NShinkabuYoyakuken
                Me.TextAutoReduction(KingakuF15, 9, MaxLength)

                '純資産合計
                KingakuF16.Value = .NJunShisanGokei
                Me.TextAutoReduction(KingakuF16, 9, MaxLength)
            End With
            ' Row 6 feeds column G and is the last row read through the N-prefixed properties.
            With m_CustomInfo.ZaiKessanshoKabuYokoHyouDs.C_ZaiKessanshoKabuYokoHyou(6)
                '資本金
                KingakuG1.Value = .NShihonkin
                Me.TextAutoReduction(KingakuG1, 9, MaxLength)

                '資本準備金
                KingakuG2.Value = .NShihonJunbikin
                Me.TextAutoReduction(KingakuG2, 9, MaxLength)

                'その他資本剰余金
                KingakuG3.Value = .NSonotaShihonjoyokin
                Me.TextAutoReduction(KingakuG3, 9, MaxLength)

                '資本剰余金合計
                KingakuG4.Value = .NShihonjoyokinGokei
                Me.TextAutoReduction(KingakuG4, 9, MaxLength)

                '利益準備金
                KingakuG5.Value = .NRiekiJunbikin
                Me.TextAutoReduction(KingakuG5, 9, MaxLength)

                '積立金（１）
                KingakuG6.Value = .NTsumitatekin1
                Me.TextAutoReduction(KingakuG6, 9, MaxLength)

                '積立金（２）
                KingakuG7.Value = .NTsumitatekin2
                Me.TextAutoReduction(KingakuG7, 9, MaxLength)

                '繰越利益剰余金
                KingakuG8.Value = .NKurinobeRiekiJoyokin
                Me.TextAutoReduction(KingakuG8, 9, MaxLength)

                '利益剰余金合計
                KingakuG9.Value = .NRiekiJoyokinGokei
                Me.TextAutoReduction(KingakuG9, 9, MaxLength)

                '自己株式
                KingakuG10.Value = .NJikoKabusiki
                Me.TextAutoReduction(KingakuG10, 9, MaxLength)

                '株主資本合計
                KingakuG11.Value = .NKabunushiShihonGokei
                Me.TextAutoReduction(KingakuG11, 9, MaxLength)

                'その他有価証券評価差額金
                KingakuG12.Value = .NSonotaYukashokenHyokasagakukin
                Me.TextAutoReduction(KingakuG12, 9, MaxLength)

                '繰越ヘッジ損益
                KingakuG13.Value = .NKurinobeHedgeSonneki
                Me.TextAutoReduction(KingakuG13, 9, MaxLength)

                '評価・換算差額等合計
                KingakuG14.Value = .NHyokaKansanSagakutoGokei
                Me.TextAutoReduction(KingakuG14, 9, MaxLength)

                '新株予約権
                KingakuG15.Value = .NShinkabuYoyakuken
                Me.TextAutoReduction(KingakuG15, 9, MaxLength)

                '純資産合計
                KingakuG16.Value = .NJunShisanGokei
                Me.TextAutoReduction(KingakuG16, 9, MaxLength)
            End With
            ' Row 7 feeds column H and, like row 0, reads the unprefixed properties. Index 7 is
            ' the highest index read, which is what sets the eight-row minimum for this table.
            With m_CustomInfo.ZaiKessanshoKabuYokoHyouDs.C_ZaiKessanshoKabuYokoHyou(7)
                '資本金
                KingakuH1.Value = .Shihonkin
                Me.TextAutoReduction(KingakuH1, 9, MaxLength)

                '資本準備金
                KingakuH2.Value = .ShihonJunbikin
                Me.TextAutoReduction(KingakuH2, 9, MaxLength)

                'その他資本剰余金
                KingakuH3.Value = .SonotaShihonjoyokin
                Me.TextAutoReduction(KingakuH3, 9, MaxLength)

                '資本剰余金合計
                KingakuH4.Value = .ShihonjoyokinGokei
                Me.TextAutoReduction(KingakuH4, 9, MaxLength)

                '利益準備金
                KingakuH5.Value = .RiekiJunbikin
                Me.TextAutoReduction(KingakuH5, 9, MaxLength)

                '積立金（１）
                KingakuH6.Value = .Tsumitatekin1
                Me.TextAutoReduction(KingakuH6, 9, MaxLength)

                '積立金（２）
                KingakuH7.Value = .Tsumitatekin2
                Me.TextAutoReduction(KingakuH7, 9, MaxLength)

                '繰越利益剰余金
                KingakuH8.Value = .KurinobeRiekiJoyokin
                Me.TextAutoReduction(KingakuH8, 9, MaxLength)

                '利益剰余金合計
                KingakuH9.Value = .RiekiJoyokinGokei
                Me.TextAutoReduction(KingakuH9, 9, MaxLength)

                '自己株式
                KingakuH10.Value = .JikoKabusiki
                Me.TextAutoReduction(KingakuH10, 9, MaxLength)

                '株主資本合計
                KingakuH11.Value = .KabunushiShihonGokei
                Me.TextAutoReduction(KingakuH11, 9, MaxLength)

                'その他有価証券評価差額金
                KingakuH12.Value = .SonotaYukashokenHyokasagakukin
                Me.TextAutoReduction(KingakuH12, 9, MaxLength)

                '繰越ヘッジ損益
                KingakuH13.Value = .KurinobeHedgeSonneki
                Me.TextAutoReduction(KingakuH13, 9, MaxLength)

                '評価・換算差額等合計
                KingakuH14.Value = .HyokaKansanSagakutoGokei
                Me.TextAutoReduction(KingakuH14, 9, MaxLength)

                '新株予約権
                KingakuH15.Value = .ShinkabuYoyakuken
                Me.TextAutoReduction(KingakuH15, 9, MaxLength)

                '純資産合計
                KingakuH16.Value = .JunShisanGokei
                ' This is the last amount box. Once it is set, all header fields and all 128
                ' amounts have been written for this detail pass.
                Me.TextAutoReduction(KingakuH16, 9, MaxLength)
            End With
        Catch ex As Exception
            ' Passes any failure above, such as the IndexOutOfRangeException from a short table,
            ' on to the report engine with its original stack trace.
            Throw
        End Try

    End Sub

#End Region

#Region "privateメソッド"

    ''' <summary>
    ''' Rewrites year one of an era for the two fiscal-period fields before the "自 " or "至 " prefix
    ''' is added. For "令和 1年4月1日" the result is "令和元年4月1日", with the space consumed along with the
    ''' digit. Only the exact space, 1, 年 sequence matches. So " 11年", or "1年" with no space before
    ''' it, is left unchanged, and every matching occurrence in the string is replaced.
    ''' </summary>
    Private Function ChangeGannen(ByVal text As String) As String

        ' text must not be Nothing, because Replace is called on it and would throw
        ' NullReferenceException. An empty string comes back empty. String.Replace compares
        ' ordinally, so a full-width digit or space does not match.
        text = text.Replace(" 1年", "元年")

        ' The parameter is ByVal and strings are immutable, so reassigning text leaves
        ' m_CustomInfo.FromNendo and ToNendo unchanged. Only the rewritten copy is returned.
        Return text

    End Function

#End Region
End Class
