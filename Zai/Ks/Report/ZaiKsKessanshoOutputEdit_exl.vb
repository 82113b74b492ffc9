' Fills an Excel financial-statement workbook from a ZaiKsKessanshoResultData payload, writing
' into sheets of the form template that OutputEdit opens. OutputEdit walks the control rows in
' order. For each processing code it selects the matching template sheet, calls a Set* method to
' fill it, and raises a per-sheet output flag. The first output-style row is cached in a field
' that MakeTaitle and SetKessanshoKanjoBS read, so OutputEdit must assign it before either runs.
' The EngineBase passed in must be an EngineExcel, because the cover and balance-sheet methods
' cast it to reach the XlsCreator.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports GrapeCity.ActiveReports

Partial Public Class ZaiKsKessanshoOutputEdit_exl
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwEditBase

    ''' <summary>
    ''' Template form name handed to report.FormOpen; the sheet-name constants below are passed to
    ''' report.Sheet only after this form is open.
    ''' </summary>
    Private Const Form As String = "ZaiKsKessanshoOutputEdit"

    ''' <summary>
    ''' Compared with KessanshoShiji.KessanKbn in MakeTaitle to choose among the HyodaiKessan,
    ''' HyodaiChukan and HyodaiShihanki title fields, or their Hikaku counterparts.
    ''' </summary>
    Private Const KessanKbnKessan As Integer = 0
    Private Const KessanKbnCyuKan As Integer = 1
    Private Const KessanKbnShihanki As Integer = 2

    ''' <summary>
    ''' Quarter codes compared with KessanshoShiji.ShihankiKbn; code 0 selects HyodaiShihanki1 and
    ''' code 3 selects HyodaiShihanki4, so the field number is the code plus one.
    ''' </summary>
    Private Const ShihankiKbnDaiIti As Integer = 0
    Private Const ShihankiKbnDaiNi As Integer = 1
    Private Const ShihankiKbnDaiSan As Integer = 2
    Private Const ShihankiKbnDaiYon As Integer = 3

    Private Const FontSiz12 As Double = 12
    Private Const RowHeight36 As Double = 36
    Private Const RowHeight33 As Double = 33
    Private Const RowHeight44 As Double = 44
    Private Const ChuKiRowHeight36 As Double = 36
    Private Const ChuKiDetailRowHeight As Double = 13.5
    Private Const YakuinRowHeigh30 As Double = 30.5
    ''' <summary>
    ''' Two-section Excel number format: positives get thousands separators and negatives show a △
    ''' prefix instead of a minus, so -1234 displays as △1,234 and 1234 as 1,234, while zero falls
    ''' in the first section and shows blank.
    ''' </summary>
    Private Const NumberSignFormat As String = "#,###;""△""#,###"

    ''' <summary>
    ''' Cover sheet names whose digit matches KessanshoHyoshiDesignKbn "0" to "5"; OutputEdit
    ''' selects the one whose digit equals the design code.
    ''' </summary>
    Private Const Hyoshi0 As String = "表紙０"
    Private Const Hyoshi1 As String = "表紙１"
    Private Const Hyoshi2 As String = "表紙２"
    Private Const Hyoshi3 As String = "表紙３"
    Private Const Hyoshi4 As String = "表紙４"
    Private Const Hyoshi5 As String = "表紙５"

    ''' <summary>
    ''' Template sheet names passed to report.Sheet; each must match a sheet in the form exactly,
    ''' including the full-width parentheses of the （構成比あり） variants chosen when
    ''' HikakuKessanKoseihiKbn is true.
    ''' </summary>
    Private Const KanjoBS As String = "勘定式貸借対照表"
    Private Const KanjoPL As String = "勘定式損益計算書"
    Private Const KanjoHankanhiTanaoroshi As String = "勘定式販管費及び一般管理費"
    Private Const KanjoSeizoGenka As String = "勘定式製造原価報告書"
    Private Const HoKokuBS As String = "報告式貸借対照表"
    Private Const HoKokuPL As String = "報告式損益計算書"
    Private Const HokokuSeizoGenka As String = "報告式製造原価報告書"
    Private Const HikakuBSShisan As String = "比較決算書貸借対照表資産"
    Private Const HikakuBSShisanKoseihi As String = "比較決算書貸借対照表資産（構成比あり）"
    Private Const HikakuBSFuSekiJunShisan As String = "比較決算書貸借対照表負債純資産"
    Private Const HikakuBSFuSekiJunShisanKoseihi As String = "比較決算書貸借対照表負債純資産（構成比あり）"
    Private Const HikakuPL As String = "比較決算書損益計算書"
    Private Const HikakuPLKoseihi As String = "比較決算書損益計算書（構成比あり）"
    Private Const HikakuHankanhiTanaoroshi As String = "比較決算書販売費及び一般管理費"
    Private Const HikakuHankanhiTanaoroshiKoseihi As String = "比較決算書販売費及び一般管理費（構成比あり）"
    Private Const HikakuSeizoGenka As String = "比較決算書製造原価報告書"
    Private Const HikakuSeizoGenkaKoseihi As String = "比較決算書製造原価報告書（構成比あり）"
    Private Const KabuYoko As String = "株主資本等変動計算書横型"
    Private Const TateHokoku As String = "株主資本変動計算書縦型報告式"
    Private Const KabuTateHyoKeiShiki As String = "株主資本等変動計算書縦型表形式"
    Private Const KanjoRiekikinShobun As String = "勘定式利益金処分計算書"
    Private Const HokokuRiekikinShobun As String = "報告式利益金処分計算書"
    Private Const HikakuRiekikinShobun As String = "比較利益金処分計算書"
    Private Const Cyuki As String = "個別注記表"
    Private Const Yakuin As String = "役員等の情報"

    ''' <summary>
    ''' Bracket codes are kept as strings; the name codes include "0" for no bracket, while the
    ''' amount codes start at "1".
    ''' </summary>
    Private Const NameKakkoNaShi As String = "0"
    Private Const NameKakkoDai As String = "1"
    Private Const NameKakkoChu As String = "2"
    Private Const NameKakkoSho As String = "3"
    Private Const KingakuKakkoDai As String = "1"
    Private Const KingakuKakkoChu As String = "2"
    Private Const KingakuKakkoSho As String = "3"

    Private Const NameOutPutPos0 As Integer = 0
    Private Const NameOutPutPos1 As Integer = 1
    Private Const NameOutPutPos2 As Integer = 2
    Private Const NameOutPutPos3 As Integer = 3

    Private Const HyoKbnShiSan As Integer = 1
    Private Const HyoKbnFuSeki As Integer = 2
    Private Const HyoKbnJunShiSan As Integer = 3

    Private Const KasenKbnNone As String = "0"
    Private Const KasenKbnNormal As String = "1"
    Private Const KasenKbnThick As String = "2"

    Private Const ZenkiOutputKingakuZenKiMatu As Integer = 0
    Private Const ZenkiOutputKingakuZenNenDoGetu As Integer = 1

    Private Const ChuuiMark As String = "(注)"
    Private Const TanaoroshiTitle As String = "棚卸資産の内訳"
    Private Const Ji As String = "自 "
    Private Const Itaru As String = "至 "
    Private Const GenZai As String = "現在"
    Private Const SubTitleFuSeki As String = "負債の部"
    Private Const SubTitleJunShiSan As String = "純資産の部"
    Private Const Hikaku As String = "比較"

    Private Const ZenkihiTitleZenKi As String = "前　　　　　期"
    Private Const ZenkihiTitleZenNenDouGetu As String = "前　期　同　月"
    ''' <summary>
    ''' Composite format for String.Format; a unit text of 円 yields （単位：円）.
    ''' </summary>
    Private Const TaniFormat As String = "（単位：{0}）"

    Private Const MeishoKakkoKbnSan As String = "3"
    ''' <summary>
    ''' Front and back brackets pair by suffix: 1 gives 【】, 2 gives 〔〕 and 3 gives （）.
    ''' </summary>
    Private Const MeishoKakkoFront1 As String = "【"
    Private Const MeishoKakkoFront2 As String = "〔"
    Private Const MeishoKakkoFront3 As String = "（"
    Private Const MeishoKakkoBack1 As String = "】"
    Private Const MeishoKakkoBack2 As String = "〕"
    Private Const MeishoKakkoBack3 As String = "）"

    Private Const HaichiKbnR As String = "R"

    ''' <summary>
    ''' First row of the output-style table, assigned at the start of OutputEdit and read later by
    ''' MakeTaitle and SetKessanshoKanjoBS.
    ''' </summary>
    Private m_OutputStyleRow As Zai.Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow

    Private m_RowCnt As Integer = 0
    ''' <summary>
    ''' Left and right row counters, reset at the start of SetKessanshoKanjoBS and compared after
    ''' both balance-sheet sides are filled, to find the row after which the note block starts.
    ''' </summary>
    Private m_RowCntL As Integer = 0
    Private m_RowCntR As Integer = 0

    ''' <summary>
    ''' Holds the cover design code that matched. It stays unset when no code from "0" to "5"
    ''' matched, and in that case OutputEdit skips the title.
    ''' </summary>
    Private m_HyoshiOutputFlg As String = String.Empty
    ''' <summary>
    ''' One flag per output sheet, set true by OutputEdit once that sheet has been selected and
    ''' filled. The 31/41 and 33/43 flags also stop their shared sheet from being filled twice. They
    ''' are initialised only with the instance, not at each OutputEdit call.
    ''' </summary>
    Private m_KanjoBSOutputFlg As Boolean = False
    Private m_KanjoPLOutputFlg As Boolean = False
    Private m_KanjoHankanhiTanaoroshiOutputFlg As Boolean = False
    Private m_KanjoSeizoGenkaOutputFlg As Boolean = False
    Private m_HoKokuBSOutputFlg As Boolean = False
    Private m_HoKokuPLOutputFlg As Boolean = False
    Private m_HoKokuSeizoGenkaOutputFlg As Boolean = False
    Private m_HikakuBSShisanOutputFlg As Boolean = False
    Private m_HikakuBSShisanKoseihiOutputFlg As Boolean = False
    Private m_HikakuBSFuSekiJunShisanOutputFlg As Boolean = False
    Private m_HikakuBSFuSekiJunShisanKoseihiOutputFlg As Boolean = False
    Private m_HikakuPLOutputFlg As Boolean = False
    Private m_HikakuPLKoseihiOutputFlg As Boolean = False
    Private m_HikakuHankanhiTanaoroshiOutputFlg As Boolean = False
    Private m_HikakuHankanhiTanaoroshiKoseihiOutputFlg As Boolean = False
    Private m_HikakuSeizoGenkaOutputFlg As Boolean = False
    Private m_HikakuSeizoGenkaKoseihiOutputFlg As Boolean = False
    Private m_KabuYoko As Boolean = False
    Private m_TateHokoku As Boolean = False
    Private m_KabuTateHyoKeiShiki As Boolean = False
    Private m_KanjoRiekikinShobun As Boolean = False
    Private m_HokokuRiekikinShobun As Boolean = False
    Private m_HikakuRiekikinShobun As Boolean = False
    Private m_Cyuki As Boolean = False
    Private m_Yakuin As Boolean = False

    ''' <summary>
    ''' Entry point: opens the template, dispatches each control row to a sheet filler, lets
    ''' DeleteNoOutputSheet run once all rows are handled, and closes the form even if a filler
    ''' throws.
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        Dim customInfo As ZaiKsKessanshoResultData
        ' The flag is raised before FormOpen is called, so the Finally block calls FormClose even
        ' when FormOpen itself throws.
        Dim FormOpenFlg As Boolean = False
        Try
            FormOpenFlg = True
            report.FormOpen(Form, True)

            ' Customize must hold a ZaiKsKessanshoResultData; any other type makes CType throw
            ' before a sheet is touched.
            customInfo = CType(info.Customize, ZaiKsKessanshoResultData)

            ' Only the first style row is used; an empty style table makes this index throw.
            m_OutputStyleRow = customInfo.OutputStyleDs.M_ZaiOutputStyle(0)

            ' Rows are handled in table order, so a code that appears twice fills its sheet twice,
            ' except for the guarded 31/41 and 33/43 pairs.
            For Each ControlRow As Data.CZaiKessanshoControlData.C_ZaiKessanshoControlRow In customInfo.ControlDataDs.C_ZaiKessanshoControl
                Select Case ControlRow.SyoriKbn
                    Case 10
                        ' Design codes other than "0" to "5" select no cover sheet and leave the
                        ' cover flag unchanged.
                        Select Case m_OutputStyleRow.KessanshoHyoshiDesignKbn
                            Case "0"
                                report.Sheet(Hyoshi0)
                                Me.m_HyoshiOutputFlg = m_OutputStyleRow.KessanshoHyoshiDesignKbn

                            Case "1"
                                report.Sheet(Hyoshi1)
                                Me.m_HyoshiOutputFlg = m_OutputStyleRow.KessanshoHyoshiDesignKbn

                            Case "2"
                                report.Sheet(Hyoshi2)
                                Me.m_HyoshiOutputFlg = m_OutputStyleRow.KessanshoHyoshiDesignKbn

                            Case "3"
                                report.Sheet(Hyoshi3)
                                Me.m_HyoshiOutputFlg = m_OutputStyleRow.KessanshoHyoshiDesignKbn

                            Case "4"
                                report.Sheet(Hyoshi4)
                                Me.m_HyoshiOutputFlg = m_OutputStyleRow.KessanshoHyoshiDesignKbn

                            Case "5"
                                report.Sheet(Hyoshi5)
                                Me.m_HyoshiOutputFlg = m_OutputStyleRow.KessanshoHyoshiDesignKbn
                        End Select
                        ' Writes the title only when a cover sheet was selected above, so
                        ' MakeTaitle always writes into a cover sheet.
                        If Me.m_HyoshiOutputFlg.Equals(String.Empty) = False Then
                            Call MakeTaitle(report, customInfo)
                        End If

                    Case 11
                        report.Sheet(KanjoBS)
                        Call SetKessanshoKanjoBS(report, customInfo)
                        Me.m_KanjoBSOutputFlg = True

                    Case 12
                        report.Sheet(HoKokuBS)
                        Call SetHolkokuBS(report, customInfo)
                        Me.m_HoKokuBSOutputFlg = True

                    Case 13
                        ' Chooses the plain or the composition-ratio variant of the sheet; the
                        ' same choice is repeated for codes 14, 23, 33/43 and 53.
                        If Not customInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn Then
                            report.Sheet(HikakuBSShisan)
                            Me.m_HikakuBSShisanOutputFlg = True
                        ElseIf customInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn Then
                            report.Sheet(HikakuBSShisanKoseihi)
                            Me.m_HikakuBSShisanKoseihiOutputFlg = True
                        End If
                        ' SetHikakuKessansho serves every comparative statement. The caller
                        ' selects the sheet and passes the balance table plus the processing code:
                        ' 13 assets, 14 liabilities and equity, 23 income, 53 manufacturing cost,
                        ' and 33 or 43 when only one of that pair is present.
                        Call SetHikakuKessansho(report, customInfo, customInfo.ShisanDs.C_ZaiKessanshoZandaka, ControlRow.SyoriKbn)

                    Case 14
                        If Not customInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn Then
                            report.Sheet(HikakuBSFuSekiJunShisan)
                            Me.m_HikakuBSFuSekiJunShisanOutputFlg = True
                        ElseIf customInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn Then
                            report.Sheet(HikakuBSFuSekiJunShisanKoseihi)
                            Me.m_HikakuBSFuSekiJunShisanKoseihiOutputFlg = True
                        End If
                        Call SetHikakuKessansho(report, customInfo, customInfo.FusaiJunshisanDs.C_ZaiKessanshoZandaka, ControlRow.SyoriKbn)

                    Case 21
                        report.Sheet(KanjoPL)
                        ' The account-form income statement and the account-form manufacturing
                        ' cost report (code 51) share this filler, told apart only by the table
                        ' and code passed in.
                        Call SetKanjoPLSeizoGenka(report, customInfo, customInfo.SonekiDs.C_ZaiKessanshoZandaka, ControlRow.SyoriKbn)
                        Me.m_KanjoPLOutputFlg = True

                    Case 22
                        report.Sheet(HoKokuPL)
                        ' Report-form income statement and report-form manufacturing cost (code
                        ' 52) likewise share SetHolkokuPLSeizoGenka.
                        Call SetHolkokuPLSeizoGenka(report, customInfo, customInfo.SonekiDs.C_ZaiKessanshoZandaka, ControlRow.SyoriKbn)
                        Me.m_HoKokuPLOutputFlg = True

                    Case 23
                        If Not customInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn Then
                            report.Sheet(HikakuPL)
                            Me.m_HikakuPLOutputFlg = True
                        ElseIf customInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn Then
                            report.Sheet(HikakuPLKoseihi)
                            Me.m_HikakuPLKoseihiOutputFlg = True
                        End If
                        Call SetHikakuKessansho(report, customInfo, customInfo.SonekiDs.C_ZaiKessanshoZandaka, ControlRow.SyoriKbn)

                    Case 31, 41
                        ' Codes 31 and 41 share one sheet, so only the first of them to arrive
                        ' fills it. The rescan of all control rows tells the filler which halves
                        ' were requested, even when the partner code comes later in the table.
                        If Me.m_KanjoHankanhiTanaoroshiOutputFlg = False Then
                            report.Sheet(KanjoHankanhiTanaoroshi)
                            Dim KanjoKuriExist As Boolean = False
                            Dim KanjoHanExist As Boolean = False
                            For Each Row As Data.CZaiKessanshoControlData.C_ZaiKessanshoControlRow In customInfo.ControlDataDs.C_ZaiKessanshoControl
                                Select Case Row.SyoriKbn
                                    Case 31
                                        KanjoKuriExist = True
                                    Case 41
                                        KanjoHanExist = True

                                End Select
                            Next
                            Call SetKanjoHankanhiTanaoroshi(report, customInfo, KanjoKuriExist, KanjoHanExist)
                            Me.m_KanjoHankanhiTanaoroshiOutputFlg = True
                        End If

                    Case 33, 43
                        ' Either comparative flag blocks a second pass, so with rows 33 then 43
                        ' the sheet is filled at 33 and row 43 is skipped.
                        If Me.m_HikakuHankanhiTanaoroshiOutputFlg = False AndAlso Me.m_HikakuHankanhiTanaoroshiKoseihiOutputFlg = False Then
                            If Not customInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn Then
                                report.Sheet(HikakuHankanhiTanaoroshi)

                            ElseIf customInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn Then
                                report.Sheet(HikakuHankanhiTanaoroshiKoseihi)
                            End If
                            Dim HikakuKuriExist As Boolean = False
                            Dim HikakuHanExist As Boolean = False
                            For Each Row As Data.CZaiKessanshoControlData.C_ZaiKessanshoControlRow In customInfo.ControlDataDs.C_ZaiKessanshoControl
                                Select Case Row.SyoriKbn
                                    Case 33
                                        HikakuKuriExist = True
                                    Case 43
                                        HikakuHanExist = True

                                End Select
                            Next
                            ' Both codes present: one combined fill. With only one present,
                            ' SetHikakuKessansho receives the HankanhiDs table for 33 or the
                            ' TanaoroshiDs table for 43. A flag is set in each branch, because at
                            ' least one of the two codes caused this case.
                            If HikakuKuriExist AndAlso HikakuHanExist Then
                                Call SetHikakuHankanhiTanaoroshi(report, customInfo)
                                If Not customInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn Then
                                    Me.m_HikakuHankanhiTanaoroshiOutputFlg = True
                                ElseIf customInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn Then
                                    Me.m_HikakuHankanhiTanaoroshiKoseihiOutputFlg = True
                                End If
                            ElseIf HikakuKuriExist Then
                                Call SetHikakuKessansho(report, customInfo, customInfo.HankanhiDs.C_ZaiKessanshoZandaka, ControlRow.SyoriKbn)
                                If Not customInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn Then
                                    Me.m_HikakuHankanhiTanaoroshiOutputFlg = True
                                ElseIf customInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn Then
                                    Me.m_HikakuHankanhiTanaoroshiKoseihiOutputFlg = True
                                End If
                            ElseIf HikakuHanExist Then
                                Call SetHikakuKessansho(report, customInfo, customInfo.TanaoroshiDs.C_ZaiKessanshoZandaka, ControlRow.SyoriKbn)
                                If Not customInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn Then
                                    Me.m_HikakuHankanhiTanaoroshiOutputFlg = True
                                ElseIf customInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn Then
                                    Me.m_HikakuHankanhiTanaoroshiKoseihiOutputFlg = True
                                End If
                            End If
                        End If

                    Case 51
                        report.Sheet(KanjoSeizoGenka)
                        Call SetKanjoPLSeizoGenka(report, customInfo, customInfo.SeizogenkaDs.C_ZaiKessanshoZandaka, ControlRow.SyoriKbn)
                        Me.m_KanjoSeizoGenkaOutputFlg = True

                    Case 52
                        report.Sheet(HokokuSeizoGenka)
                        Call SetHolkokuPLSeizoGenka(report, customInfo, customInfo.SeizogenkaDs.C_ZaiKessanshoZandaka, ControlRow.SyoriKbn)
                        Me.m_HoKokuSeizoGenkaOutputFlg = True

                    Case 53
                        If Not customInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn Then
                            report.Sheet(HikakuSeizoGenka)
                            Me.m_HikakuSeizoGenkaOutputFlg = True
                        ElseIf customInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn Then
                            report.Sheet(HikakuSeizoGenkaKoseihi)
                            Me.m_HikakuSeizoGenkaKoseihiOutputFlg = True
                        End If
                        Call SetHikakuKessansho(report, customInfo, customInfo.SeizogenkaDs.C_ZaiKessanshoZandaka, ControlRow.SyoriKbn)

                    Case 61
                        report.Sheet(KabuYoko)
                        Call SetKabuYoko(report, customInfo)
                        Me.m_KabuYoko = True

                    Case 62
                        report.Sheet(TateHokoku)
                        Call SetKabuTateHokoku(report, customInfo)
                        Me.m_TateHokoku = True

                    Case 63
                        report.Sheet(KabuTateHyoKeiShiki)
                        Call SetKabuTateHyoKeiShiki(report, customInfo)
                        Me.m_KabuTateHyoKeiShiki = True

                    Case 64
                        report.Sheet(KanjoRiekikinShobun)
                        ' The Boolean picks the layout: False with the account-form sheet here,
                        ' True with the report-form sheet under code 65.
                        Call SetRiekikinShobun(report, customInfo, False)
                        Me.m_KanjoRiekikinShobun = True

                    Case 65
                        report.Sheet(HokokuRiekikinShobun)
                        Call SetRiekikinShobun(report, customInfo, True)
                        Me.m_HokokuRiekikinShobun = True

                    Case 66
                        report.Sheet(HikakuRiekikinShobun)
                        Call SetHikakuRiekikinShobun(report, customInfo)
                        Me.m_HikakuRiekikinShobun = True

                    Case 70
                        report.Sheet(Cyuki)
                        Call SetCyuki(report, customInfo)
                        Me.m_Cyuki = True

                    Case 80
                        report.Sheet(Yakuin)
                        Call SetYakuin(report, customInfo)
                        Me.m_Yakuin = True
                End Select

            Next

            ' Runs once after every control row has been dispatched and while the form is still
            ' open.
            DeleteNoOutputSheet(report)

        Finally
            ' FormClose is paired with the flag rather than with a successful FormOpen.
            If FormOpenFlg Then
                report.FormClose()
            End If
            customInfo = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Fills the cover sheet's named cells: title, period number, date range, addresses, client
    ''' name and office name. Ends by renaming the sheet to 表紙.
    ''' </summary>
    Private Sub MakeTaitle(ByVal report As EngineBase, ByVal customInfo As ZaiKsKessanshoResultData)

        ' Throws an InvalidCastException unless the engine is an EngineExcel.
        Dim xlsCreator As ExcelCreator.XlsCreator = CType(report, EngineExcel).xlsCreator

        ' タイトル作成（決算書名称）
        If customInfo.HikakuKessanshoKbn = False Then
            ' Non-comparative title by settlement kind; a KessanKbn or ShihankiKbn outside the
            ' constants leaves the title cell as the template has it.
            Select Case customInfo.KessanshoShiji.KessanKbn
                Case KessanKbnKessan
                    xlsCreator.Cell("**Title").Str = customInfo.KessanshoDs.M_ZaiKessansho(0).HyodaiKessan
                Case KessanKbnCyuKan
                    xlsCreator.Cell("**Title").Str = customInfo.KessanshoDs.M_ZaiKessansho(0).HyodaiChukan
                Case KessanKbnShihanki

                    Select Case customInfo.KessanshoShiji.ShihankiKbn
                        Case ShihankiKbnDaiIti
                            xlsCreator.Cell("**Title").Str = customInfo.KessanshoDs.M_ZaiKessansho(0).HyodaiShihanki1
                        Case ShihankiKbnDaiNi
                            xlsCreator.Cell("**Title").Str = customInfo.KessanshoDs.M_ZaiKessansho(0).HyodaiShihanki2
                        Case ShihankiKbnDaiSan
                            xlsCreator.Cell("**Title").Str = customInfo.KessanshoDs.M_ZaiKessansho(0).HyodaiShihanki3
                        Case ShihankiKbnDaiYon
                            xlsCreator.Cell("**Title").Str = customInfo.KessanshoDs.M_ZaiKessansho(0).HyodaiShihanki4
                    End Select
            End Select
        End If
        ' Comparative title, chosen by the same codes but from the Hyodai Hikaku fields; the two
        ' If blocks cannot both write.
        If customInfo.HikakuKessanshoKbn = True Then
            Select Case customInfo.KessanshoShiji.KessanKbn
                Case KessanKbnKessan
                    xlsCreator.Cell("**Title").Str = customInfo.KessanshoDs.M_ZaiKessansho(0).HyodaiHikakuKessan
                Case KessanKbnCyuKan
                    xlsCreator.Cell("**Title").Str = customInfo.KessanshoDs.M_ZaiKessansho(0).HyodaiHikakuChukan
                Case KessanKbnShihanki
                    Select Case customInfo.KessanshoShiji.ShihankiKbn
                        Case ShihankiKbnDaiIti
                            xlsCreator.Cell("**Title").Str = customInfo.KessanshoDs.M_ZaiKessansho(0).HyodaiHikakuShihanki1
                        Case ShihankiKbnDaiNi
                            xlsCreator.Cell("**Title").Str = customInfo.KessanshoDs.M_ZaiKessansho(0).HyodaiHikakuShihanki2
                        Case ShihankiKbnDaiSan
                            xlsCreator.Cell("**Title").Str = customInfo.KessanshoDs.M_ZaiKessansho(0).HyodaiHikakuShihanki3
                        Case ShihankiKbnDaiYon
                            xlsCreator.Cell("**Title").Str = customInfo.KessanshoDs.M_ZaiKessansho(0).HyodaiHikakuShihanki4
                    End Select
            End Select
        End If
        ' The alignment is set whether or not a title was written.
        xlsCreator.Cell("**Title").Attr.PosHorz = 27

        ' （第　　期）
        xlsCreator.Cell("**Kisu").Str = "（第　" & customInfo.KessanshoDs.M_ZaiKessansho(0).HyoshiKisu & "　期）"
        xlsCreator.Cell("**Kisu").Attr.PosHorz = 22

        ' 自　　年　　月　　日
        xlsCreator.Cell("**FromNendo").Str = Ji & ChangeGannen(customInfo.FromNendo)
        xlsCreator.Cell("**FromNendo").Attr.PosHorz = 22

        ' 至　　年　　月　　日
        xlsCreator.Cell("**ToNendo").Str = Itaru & ChangeGannen(customInfo.ToNendo)
        xlsCreator.Cell("**ToNendo").Attr.PosHorz = 22
        xlsCreator.Cell("**Adress1").Str = customInfo.KessanshoDs.M_ZaiKessansho(0).HyoshiAddress1
        xlsCreator.Cell("**Adress1").Attr.PosHorz = 22
        xlsCreator.Cell("**Adress2").Str = customInfo.KessanshoDs.M_ZaiKessansho(0).HyoshiAddress2
        xlsCreator.Cell("**Adress2").Attr.PosHorz = 22
        xlsCreator.Cell("**komonsakiName").Str = customInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName
        xlsCreator.Cell("**komonsakiName").Attr.PosHorz = 22

        ' When the style flag is off, the office-name cell is blanked so that no office name
        ' appears; the alignment is applied in both branches.
        If m_OutputStyleRow.KessanKaikeiJimushoHyoshiNameKbn Then
            xlsCreator.Cell("**JimushoName").Str = customInfo.JimushoName
            xlsCreator.Cell("**JimushoName").Attr.PosHorz = 23
        Else
            xlsCreator.Cell("**JimushoName").Str = String.Empty
            xlsCreator.Cell("**JimushoName").Attr.PosHorz = 23
        End If

        ' Renames the selected cover sheet, whichever of the six designs was used.
        xlsCreator.SheetName = "表紙"


    End Sub

    '--勘定式貸借対照表--'
    Private Sub SetKessanshoKanjoBS(ByVal report As EngineBase, ByVal customInfo As ZaiKsKessanshoResultData)

        ' Both counters are reset so that values left by an earlier sheet are not used for this
        ' balance sheet's note placement.
        Me.m_RowCntL = 0
        Me.m_RowCntR = 0

        Dim xlsCrear As ExcelCreator.XlsCreator = CType(report, EngineExcel).xlsCreator
        Dim ReportExcel As EngineExcel = CType(report, EngineExcel)

        ' Sheet header: the client name goes in A3, the as-of date with 現在 in R3, and the unit
        ' text in both I6 and R6, one per side.
        xlsCrear.Cell("A3").Value = customInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName
        xlsCrear.Cell("A3").Attr.PosHorz = 21

        xlsCrear.Cell("R3").Value = ChangeGannen(customInfo.ToNendo) & GenZai
        xlsCrear.Cell("R3").Attr.PosHorz = 23
        xlsCrear.Cell("I6").Value = customInfo.Tanni
        xlsCrear.Cell("I6").Attr.PosHorz = 23
        xlsCrear.Cell("R6").Value = customInfo.Tanni
        xlsCrear.Cell("R6").Attr.PosHorz = 23

        '資産の部
        SetKanjoBSShisanno(report, customInfo)

        '負債及び純資産の部
        SetKanjoBSFusaiJunshisan(report, customInfo)


        ' The note block is written below the statement only when KessanChukiBesshiKbn is False.
        If m_OutputStyleRow.KessanChukiBesshiKbn = False Then
            Dim RowCnt As Integer = 0

            ' Starts after the taller side: with m_RowCntL 30 and m_RowCntR 34, RowCnt is 34, so
            ' the (注) mark and the first note line both land on row 35.
            If Me.m_RowCntL < Me.m_RowCntR Then
                RowCnt = Me.m_RowCntR
            Else
                RowCnt = Me.m_RowCntL
            End If
            '(注)行
            Dim DTKyakuchu As Data.CZaiKessanshoKyakuchuData.C_ZaiKessanshoKyakuchuDataTable = customInfo.ZaiKessanshoKyakuchuDs.C_ZaiKessanshoKyakuchu

            If DTKyakuchu.Count > 0 Then
                ' The mark goes in column A when any note has a non-zero amount, and in column J
                ' otherwise; rows with a null amount fail the <> 0 filter.
                If DTKyakuchu.Select("KyakuchuKanjoToukiKingaku <> 0").Length > 0 Then
                    xlsCrear.Cell("A" & (RowCnt + 1).ToString).Str = ChuuiMark
                    xlsCrear.Cell("A" & (RowCnt + 1).ToString).Attr.PosHorz = 21
                Else
                    xlsCrear.Cell("J" & (RowCnt + 1).ToString).Str = ChuuiMark
                    xlsCrear.Cell("J" & (RowCnt + 1).ToString).Attr.PosHorz = 21
                End If

            End If

            ' Each note row takes the next sheet row. RowCnt is incremented before writing, so the
            ' first note shares the mark's row.
            For RowCnt1 As Integer = 0 To DTKyakuchu.Count - 1
                RowCnt += 1
                ' The note name is merged across C:E so that long names span three columns.
                xlsCrear.Cell("C" & RowCnt.ToString & ":E" & RowCnt.ToString).Str = DTKyakuchu(RowCnt1).KyakuchuKanjoName
                xlsCrear.Cell("C" & RowCnt.ToString & ":E" & RowCnt.ToString).Attr.Joint = True
                xlsCrear.Cell("C" & RowCnt.ToString & ":E" & RowCnt.ToString).Attr.PosHorz = 27
                ' A null amount leaves H empty instead of writing a value with KoteiFormat.
                If DTKyakuchu(RowCnt1).IsKyakuchuKanjoToukiKingakuNull() = False Then
                    xlsCrear.Cell("H" & RowCnt.ToString).Value = DTKyakuchu(RowCnt1).KyakuchuKanjoToukiKingaku
                    xlsCrear.Cell("H" & RowCnt.ToString).Attr.PosHorz = 23
                    xlsCrear.Cell("H" & RowCnt.ToString).Attr.Format = KoteiFormat
                End If
                '0の場合(0更新 対応(2014.2.3))
                If NullReplace.NDec(DTKyakuchu(RowCnt1)("KyakuchuKanjoToukiKingaku")) <> 0 Then
                    xlsCrear.Cell("I" & RowCnt.ToString).Str = customInfo.Tanni
                    xlsCrear.Cell("I" & RowCnt.ToString).Attr.PosHorz = 21
                End If
                ' The note text goes in L on every note row, whatever the amount.
                xlsCrear.Cell("L" & RowCnt.ToString).Str = DTKyakuchu(RowCnt1).KyakuchuChui
                xlsCrear.Cell("L" & RowCnt.ToString).Attr.PosHorz = 21
            Next

        End If

        ' Renames the account-form balance sheet after its content and notes are written.
        xlsCrear.SheetName = "貸借対照表"

    End Sub

End Class
