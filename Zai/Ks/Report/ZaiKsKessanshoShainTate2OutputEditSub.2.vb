' Fills an ActiveReports section report page with a grid of equity amounts: eight rows (A to H) of
' fourteen amount fields each, under a title, a recipient name, a from/to period and a
' currency-unit caption. ReportStart runs before any section formats. It casts
' OutputInfo.Customize into the shared field m_CustomInfo, sets up justification for one field and
' makes each Detail end its page. Detail_Format then reads m_CustomInfo on every pass, fills the
' header text, and copies one data row into each grid row, passing each amount field through
' TextAutoReduction. ChangeGannen rewrites the year text of the period captions.
#Region "Imports"

Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document

Imports Framework.Data
Imports Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Ks.Data
#End Region

Partial Public Class ZaiKsKessanshoShainTate2OutputEditSub
    Inherits ZaiFwAREditBase

#Region "Constructor"

    ''' <summary>
    ''' InitializeComponent builds the designer controls that ReportStart and Detail_Format later
    ''' fill. It has to run before anything touches Detail, Title or the Kingaku fields.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Set in the constructor so the base class already holds this value when the report engine
        ' raises ReportStart and Format.
        BoldOutputPermit = False
    End Sub

    ''' <summary>
    ''' Runs once per report run, before Detail is formatted. Detail_Format relies on m_CustomInfo
    ''' being assigned here, so the cast must succeed first. CType throws InvalidCastException when
    ''' Customize holds some other type, and that exception leaves through the rethrow below. When
    ''' Customize is Nothing, m_CustomInfo becomes Nothing and the first dereference in
    ''' Detail_Format fails instead.
    ''' </summary>
    Private Sub ZaiKsKessanshoShainTate2OutputEditSub_ReportStart(sender As Object, e As System.EventArgs) Handles MyBase.ReportStart
        Try
            '特殊な型や処理が必要な所では必要に応じてカスタマイズ
            m_CustomInfo = CType(Me.OutputInfo.Customize, ZaiKsKessanshoResultData)

            'ReportStartの書き換え（)
            JustifyFieldCount = 1
            ' JustifyFieldCount and JustifyLength are assigned before JustifyFieldInit(Detail)
            ' runs, so that call sees one justified field and the KintouWaritukeLength value.
            JustifyLength = KintouWaritukeLength
            ' Operates on the Detail section. It is the same section whose Title field
            ' Detail_Format later passes to JustifyFull.
            JustifyFieldInit(Detail)

            ' NewPage.After makes the engine break the page after every Detail instance. Each
            ' formatted Detail therefore ends its page, and any following Detail starts on a fresh
            ' one.
            Me.Detail.NewPage = SectionReportModel.NewPage.After
        Catch ex As Exception
            ' Throw with no argument rethrows the caught exception with its original stack trace.
            ' The failure surfaces to whoever runs the report, and the page is not left half set
            ' up without notice.
            Throw
        End Try
    End Sub
#End Region

#Region "Methods"

    ''' <summary>
    ''' Handles Detail.Format and rebuilds every field of the page from m_CustomInfo each time the
    ''' section formats. Preconditions follow from the indexing below: M_ZaiKessansho needs at least
    ''' one row, and C_ZaiKessanshoKabuYokoHyou needs at least eight rows (indexes 0 to 7). With
    ''' fewer rows, the first missing index throws, the catch rethrows it, and the page is not
    ''' produced. The base DetailFormat call comes first so the base class does its own work before
    ''' these values are written.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

        Try
            'ベースメソッドの呼び出し
            DetailFormat(sender, e)

            'データ取得
            '-----------------------------------------------------------------------------
            'タイトル
            '-----------------------------------------------------------------------------
            Me.Title.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).KabunushiShihontoHendoKeisanshoTitle

            ' Runs after Title.Value is assigned, so the justification works on the new title text
            ' rather than on whatever the field held before. It uses KintouWaritukeFontSize, the
            ' same family of settings that ReportStart used for JustifyLength.
            Me.JustifyFull(Me.Title, False, KintouWaritukeFontSize, 0, 0)

            '-----------------------------------------------------------------------------
            '提出先名
            '-----------------------------------------------------------------------------
            KomonsakiName.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName

            '-----------------------------------------------------------------------------
            '年度
            '-----------------------------------------------------------------------------
            FromJigyoNendo.Value = "自 " & Me.ChangeGannen(m_CustomInfo.FromNendo)
            ' Both period captions pass through ChangeGannen after their prefix is chosen. For
            ' example, a ToNendo containing " 1年" is shown as "至 " followed by the text with that
            ' space and 1 replaced by 元年. ChangeGannen calls Replace on the value, so a Nothing
            ' FromNendo or ToNendo throws NullReferenceException here.
            ToJigyoNendo.Value = "至 " & Me.ChangeGannen(m_CustomInfo.ToNendo)

            '-----------------------------------------------------------------------------
            '金額単位
            '-----------------------------------------------------------------------------
            Tanni.Value = "（単位:" & m_CustomInfo.Tanni & "）"

            '-----------------------------------------------------------------------------
            '項目1行目
            '-----------------------------------------------------------------------------
            RowName1.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).KabunushiShihonRowName1

            '-----------------------------------------------------------------------------
            '項目2行目
            '-----------------------------------------------------------------------------
            RowName2.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).KabunushiShihonRowName2

            '当期首残高
            TokiJunriekiName.Value = m_CustomInfo.ZaiKessanshoKabuYokoHyouDs.C_ZaiKessanshoKabuYokoHyou(3).LineItemName

            '-----------------------------------------------------------------------------
            'A行
            '-----------------------------------------------------------------------------
            With m_CustomInfo.ZaiKessanshoKabuYokoHyouDs.C_ZaiKessanshoKabuYokoHyou(0)
                '資本金
                KingakuA1.Value = .Shihonkin
                ' Row A takes data row 0 and, like row H, reads the unprefixed properties
                ' (Shihonkin, ShihonJunbikin and so on). Rows B to G read the N-prefixed ones
                ' instead. Each field gets its value first and is then passed to TextAutoReduction
                ' with 9 and MaxLength, so the call sees the text it must fit. Field numbers 10
                ' and 15 are never assigned: each row fills 1 to 9, 11 to 14 and 16, which makes
                ' fourteen fields.
                TextAutoReduction(KingakuA1, 9, MaxLength)
                '資本準備金
                KingakuA2.Value = .ShihonJunbikin
                TextAutoReduction(KingakuA2, 9, MaxLength)
                'その他資本剰余金
                KingakuA3.Value = .SonotaShihonjoyokin
                TextAutoReduction(KingakuA3, 9, MaxLength)
                '資本剰余金合計
                KingakuA4.Value = .ShihonjoyokinGokei
                TextAutoReduction(KingakuA4, 9, MaxLength)
                '利益準備金
                KingakuA5.Value = .RiekiJunbikin
                TextAutoReduction(KingakuA5, 9, MaxLength)
                '積立金
                KingakuA6.Value = .Tsumitatekin1
                TextAutoReduction(KingakuA6, 9, MaxLength)
                '積立金
                KingakuA7.Value = .Tsumitatekin2
                TextAutoReduction(KingakuA7, 9, MaxLength)
                '繰越利益剰余金
                KingakuA8.Value = .KurinobeRiekiJoyokin
                TextAutoReduction(KingakuA8, 9, MaxLength)
                '利益剰余金合計
                KingakuA9.Value = .RiekiJoyokinGokei
                TextAutoReduction(KingakuA9, 9, MaxLength)
                '株主資本合計額
                KingakuA11.Value = .KabunushiShihonGokei
                TextAutoReduction(KingakuA11, 9, MaxLength)
                'その他有価証券評価差額金
                KingakuA12.Value = .SonotaYukashokenHyokasagakukin
                TextAutoReduction(KingakuA12, 9, MaxLength)
                '繰延ヘッジ損益
                KingakuA13.Value = .KurinobeHedgeSonneki
                TextAutoReduction(KingakuA13, 9, MaxLength)
                '評価・換算差額等合計額
                KingakuA14.Value = .HyokaKansanSagakutoGokei
                TextAutoReduction(KingakuA14, 9, MaxLength)
                '純資産合計額
                KingakuA16.Value = .JunShisanGokei
                TextAutoReduction(KingakuA16, 9, MaxLength)
            End With
            '-----------------------------------------------------------------------------
            'B行
            '-----------------------------------------------------------------------------
            With m_CustomInfo.ZaiKessanshoKabuYokoHyouDs.C_ZaiKessanshoKabuYokoHyou(1)
                '資本金
                KingakuB1.Value = .NShihonkin
                ' Row B takes data row 1 and is the first of six rows (B to G, data rows 1 to 6)
                ' built only from the N-prefixed properties. The field order and the
                ' TextAutoReduction arguments match row A exactly, so adding or renaming a column
                ' means editing all eight blocks the same way.
                TextAutoReduction(KingakuB1, 9, MaxLength)
                '資本準備金
                KingakuB2.Value = .NShihonJunbikin
                TextAutoReduction(KingakuB2, 9, MaxLength)
                'その他資本剰余金
                KingakuB3.Value = .NSonotaShihonjoyokin
                TextAutoReduction(KingakuB3, 9, MaxLength)
                '資本剰余金合計
                KingakuB4.Value = .NShihonjoyokinGokei
                TextAutoReduction(KingakuB4, 9, MaxLength)
                '利益準備金
                KingakuB5.Value = .NRiekiJunbikin
                TextAutoReduction(KingakuB5, 9, MaxLength)
                '積立金
                KingakuB6.Value = .NTsumitatekin1
                TextAutoReduction(KingakuB6, 9, MaxLength)
                '積立金
                KingakuB7.Value = .NTsumitatekin2
                TextAutoReduction(KingakuB7, 9, MaxLength)
                '繰越利益剰余金
                KingakuB8.Value = .NKurinobeRiekiJoyokin
                TextAutoReduction(KingakuB8, 9, MaxLength)
                '利益剰余金合計
                KingakuB9.Value = .NRiekiJoyokinGokei
                TextAutoReduction(KingakuB9, 9, MaxLength)
                '株主資本合計額
                KingakuB11.Value = .NKabunushiShihonGokei
                TextAutoReduction(KingakuB11, 9, MaxLength)
                'その他有価証券評価差額金
                KingakuB12.Value = .NSonotaYukashokenHyokasagakukin
                TextAutoReduction(KingakuB12, 9, MaxLength)
                '繰延ヘッジ損益
                KingakuB13.Value = .NKurinobeHedgeSonneki
                TextAutoReduction(KingakuB13, 9, MaxLength)
                '評価・換算差額等合計額
                KingakuB14.Value = .NHyokaKansanSagakutoGokei
                TextAutoReduction(KingakuB14, 9, MaxLength)
                '純資産合計額
                KingakuB16.Value = .NJunShisanGokei
                TextAutoReduction(KingakuB16, 9, MaxLength)
            End With
            '-----------------------------------------------------------------------------
            'C行
            '-----------------------------------------------------------------------------
            With m_CustomInfo.ZaiKessanshoKabuYokoHyouDs.C_ZaiKessanshoKabuYokoHyou(2)
                '資本金
                KingakuC1.Value = .NShihonkin
                ' Row C maps data row 2 with the same N-prefixed properties and field numbering as
                ' row B. Only the source index and the field letter change between these blocks.
                TextAutoReduction(KingakuC1, 9, MaxLength)
                '資本準備金
                KingakuC2.Value = .NShihonJunbikin
                TextAutoReduction(KingakuC2, 9, MaxLength)
                'その他資本剰余金
                KingakuC3.Value = .NSonotaShihonjoyokin
                TextAutoReduction(KingakuC3, 9, MaxLength)
                '資本剰余金合計
                KingakuC4.Value = .NShihonjoyokinGokei
                TextAutoReduction(KingakuC4, 9, MaxLength)
                '利益準備金
                KingakuC5.Value = .NRiekiJunbikin
                TextAutoReduction(KingakuC5, 9, MaxLength)
                '積立金
                KingakuC6.Value = .NTsumitatekin1
                TextAutoReduction(KingakuC6, 9, MaxLength)
                '積立金
                KingakuC7.Value = .NTsumitatekin2
                TextAutoReduction(KingakuC7, 9, MaxLength)
                '繰越利益剰余金
                KingakuC8.Value = .NKurinobeRiekiJoyokin
                TextAutoReduction(KingakuC8, 9, MaxLength)
                '利益剰余金合計
                KingakuC9.Value = .NRiekiJoyokinGokei
                TextAutoReduction(KingakuC9, 9, MaxLength)
                '株主資本合計額
                KingakuC11.Value = .NKabunushiShihonGokei
                TextAutoReduction(KingakuC11, 9, MaxLength)
                'その他有価証券評価差額金
                KingakuC12.Value = .NSonotaYukashokenHyokasagakukin
                TextAutoReduction(KingakuC12, 9, MaxLength)
                '繰延ヘッジ損益
                KingakuC13.Value = .NKurinobeHedgeSonneki
                TextAutoReduction(KingakuC13, 9, MaxLength)
                '評価・換算差額等合計額
                KingakuC14.Value = .NHyokaKansanSagakutoGokei
                TextAutoReduction(KingakuC14, 9, MaxLength)
                '純資産合計額
                KingakuC16.Value = .NJunShisanGokei
                TextAutoReduction(KingakuC16, 9, MaxLength)
            End With
            '-----------------------------------------------------------------------------
            'D行
            '-----------------------------------------------------------------------------
            With m_CustomInfo.ZaiKessanshoKabuYokoHyouDs.C_ZaiKessanshoKabuYokoHyou(3)
                '資本金
                KingakuD1.Value = .NShihonkin
                ' Row D uses data row 3, the same row whose LineItemName was copied into
                ' TokiJunriekiName above. That label and these amounts therefore come from one
                ' record.
                TextAutoReduction(KingakuD1, 9, MaxLength)
                '資本準備金
                KingakuD2.Value = .NShihonJunbikin
                TextAutoReduction(KingakuD2, 9, MaxLength)
                'その他資本剰余金
                KingakuD3.Value = .NSonotaShihonjoyokin
                TextAutoReduction(KingakuD3, 9, MaxLength)
                '資本剰余金合計
                KingakuD4.Value = .NShihonjoyokinGokei
                TextAutoReduction(KingakuD4, 9, MaxLength)
                '利益準備金
                KingakuD5.Value = .NRiekiJunbikin
                TextAutoReduction(KingakuD5, 9, MaxLength)
                '積立金
                KingakuD6.Value = .NTsumitatekin1
                TextAutoReduction(KingakuD6, 9, MaxLength)
                '積立金
                KingakuD7.Value = .NTsumitatekin2
                TextAutoReduction(KingakuD7, 9, MaxLength)
                '繰越利益剰余金
                KingakuD8.Value = .NKurinobeRiekiJoyokin
                TextAutoReduction(KingakuD8, 9, MaxLength)
                '利益剰余金合計
                KingakuD9.Value = .NRiekiJoyokinGokei
                TextAutoReduction(KingakuD9, 9, MaxLength)
                '株主資本合計額
                KingakuD11.Value = .NKabunushiShihonGokei
                TextAutoReduction(KingakuD11, 9, MaxLength)
                'その他有価証券評価差額金
                KingakuD12.Value = .NSonotaYukashokenHyokasagakukin
                TextAutoReduction(KingakuD12, 9, MaxLength)
                '繰延ヘッジ損益
                KingakuD13.Value = .NKurinobeHedgeSonneki
                TextAutoReduction(KingakuD13, 9, MaxLength)
                '評価・換算差額等合計額
                KingakuD14.Value = .NHyokaKansanSagakutoGokei
                TextAutoReduction(KingakuD14, 9, MaxLength)
                '純資産合計額
                KingakuD16.Value = .NJunShisanGokei
                TextAutoReduction(KingakuD16, 9, MaxLength)
            End With
            '-----------------------------------------------------------------------------
            'E行
            '-----------------------------------------------------------------------------
            With m_CustomInfo.ZaiKessanshoKabuYokoHyouDs.C_ZaiKessanshoKabuYokoHyou(4)
                '資本金
                KingakuE1.Value = .NShihonkin
                ' Row E maps data row 4 and uses the same N-prefixed properties and the same
                ' ordering as rows B to D.
                TextAutoReduction(KingakuE1, 9, MaxLength)
                '資本準備金
                KingakuE2.Value = .NShihonJunbikin
                TextAutoReduction(KingakuE2, 9, MaxLength)
                'その他資本剰余金
                KingakuE3.Value = .NSonotaShihonjoyokin
                TextAutoReduction(KingakuE3, 9, MaxLength)
                '資本剰余金合計
                KingakuE4.Value = .NShihonjoyokinGokei
                TextAutoReduction(KingakuE4, 9, MaxLength)
                '利益準備金
                KingakuE5.Value = .NRiekiJunbikin
                TextAutoReduction(KingakuE5, 9, MaxLength)
                '積立金
                KingakuE6.Value = .NTsumitatekin1
                TextAutoReduction(KingakuE6, 9, MaxLength)
                '積立金
                KingakuE7.Value = .NTsumitatekin2
                TextAutoReduction(KingakuE7, 9, MaxLength)
                '繰越利益剰余金
                KingakuE8.Value = .NKurinobeRiekiJoyokin
                TextAutoReduction(KingakuE8, 9, MaxLength)
                '利益剰余金合計
                KingakuE9.Value = .NRiekiJoyokinGokei
                TextAutoReduction(KingakuE9, 9, MaxLength)
                '株主資本合計額
                KingakuE11.Value = .NKabunushiShihonGokei
                TextAutoReduction(KingakuE11, 9, MaxLength)
                'その他有価証券評価差額金
                KingakuE12.Value = .NSonotaYukashokenHyokasagakukin
                TextAutoReduction(KingakuE12, 9, MaxLength)
                '繰延ヘッジ損益
                KingakuE13.Value = .NKurinobeHedgeSonneki
                TextAutoReduction(KingakuE13, 9, MaxLength)
                '評価・換算差額等合計額
                KingakuE14.Value = .NHyokaKansanSagakutoGokei
                TextAutoReduction(KingakuE14, 9, MaxLength)
                '純資産合計額
                KingakuE16.Value = .NJunShisanGokei
                TextAutoReduction(KingakuE16, 9, MaxLength)
            End With
            '-----------------------------------------------------------------------------
            'F行
            '-----------------------------------------------------------------------------
            With m_CustomInfo.ZaiKessanshoKabuYokoHyouDs.C_ZaiKessanshoKabuYokoHyou(5)
                '資本金
                KingakuF1.Value = .NShihonkin
                ' Row F maps data row 5. As in every row, each TextAutoReduction call directly
                ' follows its own field's assignment.
                TextAutoReduction(KingakuF1, 9, MaxLength)
                '資本準備金
                KingakuF2.Value = .NShihonJunbikin
                TextAutoReduction(KingakuF2, 9, MaxLength)
                'その他資本剰余金
                KingakuF3.Value = .NSonotaShihonjoyokin
                TextAutoReduction(KingakuF3, 9, MaxLength)
                '資本剰余金合計
                KingakuF4.Value = .NShihonjoyokinGokei
                TextAutoReduction(KingakuF4, 9, MaxLength)
                '利益準備金
                KingakuF5.Value = .NRiekiJunbikin
                TextAutoReduction(KingakuF5, 9, MaxLength)
                '積立金
                KingakuF6.Value = .NTsumitatekin1
                TextAutoReduction(KingakuF6, 9, MaxLength)
                '積立金
                KingakuF7.Value = .NTsumitatekin2
                TextAutoReduction(KingakuF7, 9, MaxLength)
                '繰越利益剰余金
                KingakuF8.Value = .NKurinobeRiekiJoyokin
                TextAutoReduction(KingakuF8, 9, MaxLength)
                '利益剰余金合計
                KingakuF9.Value = .NRiekiJoyokinGokei
                TextAutoReduction(KingakuF9, 9, MaxLength)
                '株主資本合計額
                KingakuF11.Value = .NKabunushiShihonGokei
                TextAutoReduction(KingakuF11, 9, MaxLength)
                'その他有価証券評価差額金
                KingakuF12.Value = .NSonotaYukashokenHyokasagakukin
                TextAutoReduction(KingakuF12, 9, MaxLength)
                '繰延ヘッジ損益
                KingakuF13.Value = .NKurinobeHedgeSonneki
                TextAutoReduction(KingakuF13, 9, MaxLength)
                '評価・換算差額等合計額
                KingakuF14.Value = .NHyokaKansanSagakutoGokei
                TextAutoReduction(KingakuF14, 9, MaxLength)
                '純資産合計額
                KingakuF16.Value = .NJunShisanGokei
                TextAutoReduction(KingakuF16, 9, MaxLength)
            End With
            '-----------------------------------------------------------------------------
            'G行
            '-----------------------------------------------------------------------------
            With m_CustomInfo.ZaiKessanshoKabuYokoHyouDs.C_ZaiKessanshoKabuYokoHyou(6)
                '資本金
                KingakuG1.Value = .NShihonkin
                ' Row G maps data row 6, the last of the rows that read N-prefixed properties.
                TextAutoReduction(KingakuG1, 9, MaxLength)
                '資本準備金
                KingakuG2.Value = .NShihonJunbikin
                TextAutoReduction(KingakuG2, 9, MaxLength)
                'その他資本剰余金
                KingakuG3.Value = .NSonotaShihonjoyokin
                TextAutoReduction(KingakuG3, 9, MaxLength)
                '資本剰余金合計
                KingakuG4.Value = .NShihonjoyokinGokei
                TextAutoReduction(KingakuG4, 9, MaxLength)
                '利益準備金
                KingakuG5.Value = .NRiekiJunbikin
                TextAutoReduction(KingakuG5, 9, MaxLength)
                '積立金
                KingakuG6.Value = .NTsumitatekin1
                TextAutoReduction(KingakuG6, 9, MaxLength)
                '積立金
                KingakuG7.Value = .NTsumitatekin2
                TextAutoReduction(KingakuG7, 9, MaxLength)
                '繰越利益剰余金
                KingakuG8.Value = .NKurinobeRiekiJoyokin
                TextAutoReduction(KingakuG8, 9, MaxLength)
                '利益剰余金合計
                KingakuG9.Value = .NRiekiJoyokinGokei
                TextAutoReduction(KingakuG9, 9, MaxLength)
                '株主資本合計額
                KingakuG11.Value = .NKabunushiShihonGokei
                TextAutoReduction(KingakuG11, 9, MaxLength)
                'その他有価証券評価差額金
                KingakuG12.Value = .NSonotaYukashokenHyokasagakukin
                TextAutoReduction(KingakuG12, 9, MaxLength)
                '繰延ヘッジ損益
                KingakuG13.Value = .NKurinobeHedgeSonneki
                TextAutoReduction(KingakuG13, 9, MaxLength)
                '評価・換算差額等合計額
                KingakuG14.Value = .NHyokaKansanSagakutoGokei
                TextAutoReduction(KingakuG14, 9, MaxLength)
                '純資産合計額
                KingakuG16.Value = .NJunShisanGokei
                TextAutoReduction(KingakuG16, 9, MaxLength)
            End With
            '-----------------------------------------------------------------------------
            'H行
            '-----------------------------------------------------------------------------
            With m_CustomInfo.ZaiKessanshoKabuYokoHyouDs.C_ZaiKessanshoKabuYokoHyou(7)
                '資本金
                KingakuH1.Value = .Shihonkin
                ' Row H takes data row 7, the highest index read, so C_ZaiKessanshoKabuYokoHyou
                ' must hold at least eight rows. Like row A it reads the unprefixed properties. If
                ' row H switched to the N-prefixed ones, or row B to the unprefixed ones, the page
                ' would show a different set of amounts with no error raised.
                TextAutoReduction(KingakuH1, 9, MaxLength)
                '資本準備金
                KingakuH2.Value = .ShihonJunbikin
                TextAutoReduction(KingakuH2, 9, MaxLength)
                'その他資本剰余金
                KingakuH3.Value = .SonotaShihonjoyokin
                TextAutoReduction(KingakuH3, 9, MaxLength)
                '資本剰余金合計
                KingakuH4.Value = .ShihonjoyokinGokei
                TextAutoReduction(KingakuH4, 9, MaxLength)
                '利益準備金
                KingakuH5.Value = .RiekiJunbikin
                TextAutoReduction(KingakuH5, 9, MaxLength)
                '積立金
                KingakuH6.Value = .Tsumitatekin1
                TextAutoReduction(KingakuH6, 9, MaxLength)
                '積立金
                KingakuH7.Value = .Tsumitatekin2
                TextAutoReduction(KingakuH7, 9, MaxLength)
                '繰越利益剰余金
                KingakuH8.Value = .KurinobeRiekiJoyokin
                TextAutoReduction(KingakuH8, 9, MaxLength)
                '利益剰余金合計
                KingakuH9.Value = .RiekiJoyokinGokei
                TextAutoReduction(KingakuH9, 9, MaxLength)
                '株主資本合計額
                KingakuH11.Value = .KabunushiShihonGokei
                TextAutoReduction(KingakuH11, 9, MaxLength)
                'その他有価証券評価差額金
                KingakuH12.Value = .SonotaYukashokenHyokasagakukin
                TextAutoReduction(KingakuH12, 9, MaxLength)
                '繰延ヘッジ損益
                KingakuH13.Value = .KurinobeHedgeSonneki
                TextAutoReduction(KingakuH13, 9, MaxLength)
                '評価・換算差額等合計額
                KingakuH14.Value = .HyokaKansanSagakutoGokei
                TextAutoReduction(KingakuH14, 9, MaxLength)
                '純資産合計額
                KingakuH16.Value = .JunShisanGokei
                TextAutoReduction(KingakuH16, 9, MaxLength)
            End With
        Catch ex As Exception
            ' Rethrows unchanged, with the original stack trace. An index or null failure from any
            ' of the eight row blocks therefore reaches the caller instead of leaving a silently
            ' partial page.
            Throw
        End Try

    End Sub

    '「1年」を「元年」に変換するメソッド
    Private Function ChangeGannen(text As String) As String

        ' Matches only a space, the digit 1 and 年 in sequence, and replaces every such occurrence.
        ' For example, "X 1年" becomes "X元年", because the space is consumed too. "X 11年" and "X21年"
        ' are left unchanged: in the first, 1 is followed by another 1, and in the second, no
        ' space comes directly before a lone 1. Text with no match comes back as is. A Nothing
        ' argument throws NullReferenceException at Replace.
        text = text.Replace(" 1年", "元年")

        ' Returns the result of Replace, which is a new string. The caller's variable is not
        ' modified, because the parameter is passed ByVal.
        Return text
    End Function
#End Region


End Class
