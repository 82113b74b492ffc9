' Fills Excel worksheets for the financial statement output class. One routine lays out a
' single-period income statement or manufacturing-cost sheet from balance rows. The other lays out
' a comparison sheet whose header, title and unit cells move between two column layouts, chosen by
' HikakuKessanKoseihiKbn. Both take the Excel engine behind the passed report and follow the same
' order: header cells, then body rows, then notes, then the sheet name chosen by the processing
' code. The comparison routine shares the m_RowCnt field with SetHikakuMeisai, which writes the
' detail rows between the header and the notes.
Option Explicit On

Imports ExcelCreator
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Report.Engine.Base
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData
Imports Jalnorex.Ixvorio.Zai.Ks.Data.ZaiKsKessanshoResultData

''' <summary>
''' 決算書出力クラス
''' </summary>
Partial Public Class ZaiKsKessanshoOutputEdit_exl
    Inherits ZaiFwEditBase

#Region "定数プロパティ"

#End Region

#Region "設定・出力処理"

    ''' <summary>
    ''' 損益計算書設定／作成
    ''' </summary>
    Private Sub SetHolkokuPLSeizoGenka(ByVal report As EngineBase _
                        , ByVal customInfo As ZaiKsKessanshoResultData _
                        , ByVal dataSource As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaDataTable _
                        , ByVal reportSyoriKbn As Integer)

        ' The report is cast to EngineExcel, so any other engine type fails here. xls writes cell
        ' values, and eng supplies the alignment constants and the border helper for the same
        ' workbook.
        Dim xls As XlsCreator = CType(report, EngineExcel).xlsCreator
        Dim eng As EngineExcel = report

        'ヘッダー
        '2008/02/12　是正72　ここから
        If reportSyoriKbn = 52 Then
            'タイトルに詳細設定名を表示させるように修正（製造原価のもの）
            xls.Cell("A1").Value = " " & m_OutputStyleRow.ShosaiSeizogenkaHyodai & " "
            ' Only code 52 gets a title written here. For code 22, cell A1 keeps whatever the
            ' template already holds.
            xls.Cell("A1").Attr.PosHorz = eng.PosHorzCenter
        End If

        '2008/02/12　是正72　ここまで
        '表示科目名
        xls.Cell("A3").Value = customInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName
        xls.Cell("A3").Attr.PosHorz = eng.PosHorzLeft

        ' G3 and G4 hold the period start and end, each prefixed by the Ji and Itaru labels and
        ' passed through ChangeGannen.
        xls.Cell("G3").Value = Ji & ChangeGannen(customInfo.FromNendo)
        xls.Cell("G3").Attr.PosHorz = eng.PosHorzLeft
        xls.Cell("G4").Value = Itaru & ChangeGannen(customInfo.ToNendo)
        xls.Cell("G4").Attr.PosHorz = eng.PosHorzLeft

        xls.Cell("K4").Value = String.Format(TaniFormat, customInfo.Tanni)
        xls.Cell("K4").Attr.PosHorz = eng.PosHorzRight

        ' Starts at 5 and is incremented before each write, so the first data row lands on sheet
        ' row 6. Three source rows fill rows 6, 7 and 8, and iRow ends on the last written row.
        Dim iRow As Integer = 5
        Dim iData As Integer
        For iData = 0 To (dataSource.Count - 1)

            iRow = iRow + 1

            '項目名
            If dataSource(iData).IsNameLNull = False AndAlso dataSource(iData).NameL.Equals(String.Empty) = False Then

                ' Names are placed here only for rows whose HaichiKbn is not "R". NameOutPutPos 0
                ' puts the name at the outer position, merged over B:E. A non-zero value indents
                ' it to start in column C.
                If "R".Equals(dataSource(iData).HaichiKbn) = False _
                AndAlso dataSource(iData).NameOutPutPos = 0 Then

                    ' Names of 24 bytes or fewer are spread evenly across the merged cells. Longer
                    ' names are centered and shrunk to fit, so they do not overflow the merge. A
                    ' 30-byte name takes the Center plus Fit branch.
                    Select Case GetByte(dataSource(iData).NameL)
                        Case Is <= 24
                            xls.Cell("B" & iRow.ToString() & ":E" & iRow.ToString()).Attr.PosHorz = eng.PosHorzJustified
                        Case Else
                            xls.Cell("B" & iRow.ToString() & ":E" & iRow.ToString()).Attr.PosHorz = eng.PosHorzCenter
                            xls.Cell("B" & iRow.ToString() & ":E" & iRow.ToString()).Attr.Fit = True
                    End Select

                    xls.Cell("B" & iRow.ToString()).Value = dataSource(iData).NameL
                    xls.Cell("B" & iRow.ToString() & ":E" & iRow.ToString()).Attr.Joint = True

                    ' In the outer position, the bracket pair is chosen here: "1" gives 【】, "2"
                    ' gives 〔〕, "3" gives （）. Any other code leaves A and F without brackets, but
                    ' their alignment is still set below.
                    Select Case dataSource(iData).NameKakkoKbn
                        Case "1" ''2008.02.28 是正125 "2" →　"1"に修正
                            xls.Cell("A" & iRow.ToString()).Value = "【"
                            xls.Cell("F" & iRow.ToString()).Value = "】"
                        Case "2"
                            xls.Cell("A" & iRow.ToString()).Value = "〔"
                            xls.Cell("F" & iRow.ToString()).Value = "〕"
                        Case "3"
                            xls.Cell("A" & iRow.ToString()).Value = "（"
                            xls.Cell("F" & iRow.ToString()).Value = "）"
                    End Select
                    xls.Cell("A" & iRow.ToString()).Attr.PosHorz = eng.PosHorzRight
                    xls.Cell("F" & iRow.ToString()).Attr.PosHorz = eng.PosHorzLeft


                ElseIf "R".Equals(dataSource(iData).HaichiKbn) = False _
                AndAlso dataSource(iData).NameOutPutPos <> 0 Then

                    '名称を均等割り付け
                    Select Case GetByte(dataSource(iData).NameL)
                        ' In the indented position, a name under 21 bytes merges only C:D. A name
                        ' of 21 bytes or more widens the merge to C:F and applies the same 24-byte
                        ' rule as the outer position.
                        Case Is < 21
                            xls.Cell("C" & iRow.ToString() & ":D" & iRow.ToString()).Attr.PosHorz = eng.PosHorzJustified
                            xls.Cell("C" & iRow.ToString()).Value = dataSource(iData).NameL
                            xls.Cell("C" & iRow.ToString() & ":D" & iRow.ToString()).Attr.Joint = True
                        Case Is > 20
                            Select Case GetByte(dataSource(iData).NameL)
                                Case Is <= 24
                                    xls.Cell("C" & iRow.ToString() & ":F" & iRow.ToString()).Attr.PosHorz = eng.PosHorzJustified
                                Case Else
                                    xls.Cell("C" & iRow.ToString() & ":F" & iRow.ToString()).Attr.PosHorz = eng.PosHorzCenter
                                    xls.Cell("C" & iRow.ToString() & ":F" & iRow.ToString()).Attr.Fit = True
                            End Select
                            xls.Cell("C" & iRow.ToString()).Value = dataSource(iData).NameL
                            xls.Cell("C" & iRow.ToString() & ":F" & iRow.ToString()).Attr.Joint = True
                    End Select

                    ' The opening bracket sits in B. The closing bracket follows the merge width:
                    ' column E after a C:D merge, column G after a C:F merge. It therefore always
                    ' sits just past the name.
                    xls.Cell("B" & iRow.ToString()).Value = GetMeishoKakkoF(dataSource(iData).NameKakkoKbn)
                    xls.Cell("B" & iRow.ToString()).Attr.PosHorz = eng.PosHorzRight
                    Select Case GetByte(dataSource(iData).NameL)
                        Case Is < 21
                            xls.Cell("E" & iRow.ToString()).Value = GetMeishoKakkoR(dataSource(iData).NameKakkoKbn)
                            xls.Cell("E" & iRow.ToString()).Attr.PosHorz = eng.PosHorzLeft
                        Case Is > 20
                            xls.Cell("G" & iRow.ToString()).Value = GetMeishoKakkoR(dataSource(iData).NameKakkoKbn)
                            xls.Cell("G" & iRow.ToString()).Attr.PosHorz = eng.PosHorzLeft
                    End Select

                End If
                '2008/02/22　是正120　ここまで

            End If

            '　線利用
            If "R".Equals(dataSource(iData).HaichiKbn) = True Then

                ' For "R" rows no left name is written; only the bracket pair is placed, in C and
                ' H. This frames the right-hand name that the next block writes into D:G.
                xls.Cell("C" & iRow.ToString()).Value = GetMeishoKakkoF(dataSource(iData).NameKakkoKbn)
                xls.Cell("C" & iRow.ToString()).Attr.PosHorz = eng.PosHorzRight
                xls.Cell("H" & iRow.ToString()).Value = GetMeishoKakkoR(dataSource(iData).NameKakkoKbn)
                xls.Cell("H" & iRow.ToString()).Attr.PosHorz = eng.PosHorzLeft
            End If

            '項目名R
            If dataSource(iData).IsNameRNull = False AndAlso dataSource(iData).NameR.Equals(String.Empty) = False Then
                ' The right name is merged over D:G and spread evenly. Only non-null, non-empty
                ' values are written, so blank rows leave D untouched.
                xls.Cell("D" & iRow.ToString()).Value = dataSource(iData).NameR
                xls.Cell("D" & iRow.ToString() & ":G" & iRow.ToString()).Attr.Joint = True
                xls.Cell("D" & iRow.ToString()).Attr.PosHorz = eng.PosHorzJustified

            End If

            '残高L
            If dataSource(iData).IsZandakaLNull = False Then
                ' Amounts are written only when the column is non-null. A null amount leaves the
                ' cell blank instead of showing zero. Both amount columns use the fixed
                ' KoteiFormat number format.
                xls.Cell("I" & iRow.ToString()).Value = dataSource(iData).ZandakaL
                xls.Cell("I" & iRow.ToString()).Attr.PosHorz = eng.PosHorzRight
                xls.Cell("I" & iRow.ToString()).Attr.Format = KoteiFormat
            End If

            '残高R　　　　　　'2008.02.28是正127,137(画面上では、元々「1928年6月26日」とかになる)
            If dataSource(iData).IsZandakaRNull = False Then
                xls.Cell("K" & iRow.ToString()).Value = dataSource(iData).ZandakaR
                xls.Cell("K" & iRow.ToString()).Attr.PosHorz = eng.PosHorzRight
                xls.Cell("K" & iRow.ToString()).Attr.Format = KoteiFormat
            End If

            '下線関係
            Select Case dataSource(iData).KasenKbnL
                Case "0"
                    ' Bottom border under each amount cell: "0" clears it, "1" draws a single
                    ' line, "2" draws a double line. Any other code leaves the template border as
                    ' it was.
                    eng.LineSetting("I" & iRow.ToString(), FwkConst.LinePosition.Bottom, FwkConst.xlLineStyle.xlNoLine, 8)
                Case "1"
                    eng.LineSetting("I" & iRow.ToString(), FwkConst.LinePosition.Bottom, FwkConst.xlLineStyle.xlSingleLine, 8)
                Case "2"
                    eng.LineSetting("I" & iRow.ToString(), FwkConst.LinePosition.Bottom, FwkConst.xlLineStyle.xlDoubleLine, 8)
            End Select
            Select Case dataSource(iData).KasenKbnR
                Case "0"
                    eng.LineSetting("K" & iRow.ToString(), FwkConst.LinePosition.Bottom, FwkConst.xlLineStyle.xlNoLine, 8)
                Case "1"
                    eng.LineSetting("K" & iRow.ToString(), FwkConst.LinePosition.Bottom, FwkConst.xlLineStyle.xlSingleLine, 8)
                Case "2"
                    eng.LineSetting("K" & iRow.ToString(), FwkConst.LinePosition.Bottom, FwkConst.xlLineStyle.xlDoubleLine, 8)
            End Select

        Next
        '2008/02/22　是正120　ここまで

        '明細書の場合は、注を出力しない。
        If m_OutputStyleRow.KessanChukiBesshiKbn = False Then
            '注
            If reportSyoriKbn = 22 Then
                ' Skips one blank row after the last data row. With ten data rows the last is row
                ' 15, so the note goes on row 17, with its mark merged over A:B and the text
                ' starting in C.
                iRow = iRow + 2
                xls.Cell("A" & iRow.ToString()).Value = ChuuiMark
                xls.Cell("A" & iRow.ToString() & ":B" & iRow.ToString()).Attr.Joint = True
                xls.Cell("A" & iRow.ToString()).Attr.PosHorz = eng.PosHorzLeft
                xls.Cell("C" & iRow.ToString()).Value = customInfo.KessanshoDs.M_ZaiKessansho(0).KyakuchuPLChui
                xls.Cell("C" & iRow.ToString()).Attr.PosHorz = eng.PosHorzLeft
            End If
        End If

        '2008.02.25 是正90で対応　ーーーーーStart
        If reportSyoriKbn = 22 Then
            ' The sheet name is set last, after all content. Code 52 uses the same configurable
            ' heading that was written into A1.
            xls.SheetName = "損益計算書"
        ElseIf reportSyoriKbn = 52 Then
            xls.SheetName = m_OutputStyleRow.ShosaiSeizogenkaHyodai
        End If

        '2008.02.25 是正90で対応　ーーーーーEnd

    End Sub
#End Region

#Region "要件追加以後の処理"

    Private Sub SetHikakuKessansho(ByVal report As EngineBase _
                        , ByVal customInfo As ZaiKsKessanshoResultData _
                        , ByVal dataSource As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaDataTable _
                        , ByVal reportSyoriKbn As Integer)
        '2010.03.30 建設業の棚卸資産の内訳の表示内容の変更対応 Start
        Dim xls As XlsCreator = CType(report, EngineExcel).xlsCreator
        ' Same engine pairing as in the single-period routine: cell values go through xls, and
        ' alignment and borders go through eng.
        Dim eng As EngineExcel = report

        'ヘッダー
        Select Case reportSyoriKbn
            Case 43
                xls.Cell("A1").Value = " 棚卸資産の内訳比較表 "
                xls.Cell("A1").Attr.PosHorz = eng.PosHorzCenter
            Case 53
                xls.Cell("A1").Value = " 比較" & m_OutputStyleRow.ShosaiSeizogenkaHyodai & " "
                xls.Cell("A1").Attr.PosHorz = eng.PosHorzCenter
        End Select

        '表示科目名
        xls.Cell("A3").Value = customInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName
        xls.Cell("A3").Attr.PosHorz = eng.PosHorzLeft
        ' Codes 13, 14 and 43 show a single as-of date with the GenZai suffix and clear the second
        ' date cell. Codes 23, 33 and 53 show a from and to period. When the ratio flag is off the
        ' dates go in column O; when it is on they go in column K.
        Select Case reportSyoriKbn
            Case 13, 14, 43
                If customInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn = False Then
                    xls.Cell("O3").Value = ChangeGannen(customInfo.ToNendo) & GenZai
                    xls.Cell("O3").Attr.PosHorz = eng.PosHorzRight

                    xls.Cell("O4").Value = String.Empty
                    xls.Cell("O4").Attr.PosHorz = eng.PosHorzRight
                ElseIf customInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn = True Then
                    xls.Cell("K3").Value = ChangeGannen(customInfo.ToNendo) & GenZai
                    xls.Cell("K3").Attr.PosHorz = eng.PosHorzRight

                    xls.Cell("K4").Value = String.Empty
                    xls.Cell("K4").Attr.PosHorz = eng.PosHorzRight
                End If

            Case 23, 33, 53

                If customInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn = False Then
                    xls.Cell("O3").Value = Ji & ChangeGannen(customInfo.FromNendo)
                    xls.Cell("O3").Attr.PosHorz = eng.PosHorzRight

                    xls.Cell("O4").Value = Itaru & ChangeGannen(customInfo.ToNendo)
                    xls.Cell("O4").Attr.PosHorz = eng.PosHorzRight
                ElseIf customInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn = True Then
                    xls.Cell("K3").Value = Ji & ChangeGannen(customInfo.FromNendo)
                    xls.Cell("K3").Attr.PosHorz = eng.PosHorzRight

                    xls.Cell("K4").Value = Itaru & ChangeGannen(customInfo.ToNendo)
                    xls.Cell("K4").Attr.PosHorz = eng.PosHorzRight
                End If
        End Select

        ' The comparison-column title depends on ZenkiOutputKingaku: 0 selects one title constant
        ' and 1 selects the other. Any other value leaves the title cell as in the template. The
        ' cell is I5, centered over I:K, or H5 when the ratio layout is on.
        If customInfo.KessanshoShiji.ZenkiOutputKingaku = 0 Then
            If customInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn = False Then
                xls.Cell("I5").Value = ZenkihiTitleZenKi
                xls.Cell("I5:K5").Attr.PosHorz = eng.PosHorzCenter
            ElseIf customInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn = True Then
                xls.Cell("H5").Value = ZenkihiTitleZenKi
                xls.Cell("H5").Attr.PosHorz = eng.PosHorzCenter
            End If

        ElseIf customInfo.KessanshoShiji.ZenkiOutputKingaku = 1 Then
            If customInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn = False Then
                xls.Cell("I5").Value = ZenkihiTitleZenNenDouGetu
                xls.Cell("I5:K5").Attr.PosHorz = eng.PosHorzCenter
            ElseIf customInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn = True Then
                xls.Cell("H5").Value = ZenkihiTitleZenNenDouGetu
                xls.Cell("H5").Attr.PosHorz = eng.PosHorzCenter
            End If
        End If

        ' The unit label is repeated above each of the three amount columns. These are H, K and N
        ' in the standard layout, and F, H and J when the ratio flag is set.
        If customInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn = False Then

            xls.Cell("H6").Value = customInfo.Tanni
            xls.Cell("H6").Attr.PosHorz = eng.PosHorzRight

            xls.Cell("K6").Value = customInfo.Tanni
            xls.Cell("K6").Attr.PosHorz = eng.PosHorzRight

            xls.Cell("N6").Value = customInfo.Tanni
            xls.Cell("N6").Attr.PosHorz = eng.PosHorzRight
        ElseIf customInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn = True Then
            xls.Cell("F6").Value = customInfo.Tanni
            xls.Cell("F6").Attr.PosHorz = eng.PosHorzRight

            xls.Cell("H6").Value = customInfo.Tanni
            xls.Cell("H6").Attr.PosHorz = eng.PosHorzRight

            xls.Cell("J6").Value = customInfo.Tanni
            xls.Cell("J6").Attr.PosHorz = eng.PosHorzRight
        End If

        ' The shared field m_RowCnt is reset to 6 before the detail writer runs. After the call,
        ' the note position is read back from that field, not from iRow.
        m_RowCnt = 6
        Dim iRow As Integer = m_RowCnt

        '貸借対照表明細設定／作成
        SetHikakuMeisai(report, dataSource, iRow, customInfo)

        ' Each note branch increments before writing. Starting from m_RowCnt - 1 therefore puts
        ' the first note on row m_RowCnt itself.
        iRow = m_RowCnt - 1 '２行間

        '明細書の場合は、注を出力しない。
        If m_OutputStyleRow.KessanChukiBesshiKbn = False Then
            Select Case reportSyoriKbn
                Case 13
                    '注記
                    Dim KyakuchuDt As CZaiKessanshoKyakuchuData.C_ZaiKessanshoKyakuchuDataTable

                    KyakuchuDt = customInfo.ZaiKessanshoKyakuchuDs.C_ZaiKessanshoKyakuchu

                    Dim iData As Integer
                    For iData = 0 To KyakuchuDt.Count - 1

                        '一行行ごとにずらす
                        iRow = iRow + 1
                        ' One row is written per note table entry: the account name in C, then the
                        ' current and previous amounts. Each amount is followed by the unit cell.
                        ' The ratio layout shifts the amount and unit columns left, from G/H/J/K
                        ' to F/G/H/I.
                        If customInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn = False Then
                            xls.Cell("C" & iRow.ToString()).Str = KyakuchuDt(iData).KyakuchuKanjoName
                            xls.Cell("C" & iRow.ToString()).Attr.PosHorz = eng.PosHorzJustified
                            If KyakuchuDt(iData).IsKyakuchuKanjoToukiKingakuNull = False Then
                                xls.Cell("G" & iRow.ToString()).Value = KyakuchuDt(iData).KyakuchuKanjoToukiKingaku
                                xls.Cell("G" & iRow.ToString()).Attr.PosHorz = eng.PosHorzRight
                                xls.Cell("G" & iRow.ToString()).Attr.Format = KoteiFormat
                            End If
                            ' The unit is written only when NDec of the column is non-zero. The
                            ' amount above it is written whenever the column is non-null. Both
                            ' checks are needed, as the existing note says.
                            If NullReplace.NDec(KyakuchuDt(iData)("KyakuchuKanjoToukiKingaku")) <> 0 Then
                                xls.Cell("H" & iRow.ToString()).Value = customInfo.Tanni
                                xls.Cell("H" & iRow.ToString()).Attr.PosHorz = eng.PosHorzLeft
                            End If
                            '2010.05.26 ゼロかゼロ以外かの判断は必要　ゼロでっても、「0」が入っていないため
                            If KyakuchuDt(iData).IsKyakuchuKanjoZenkiKingakuNull = False Then
                                xls.Cell("J" & iRow.ToString()).Value = KyakuchuDt(iData).KyakuchuKanjoZenkiKingaku
                                xls.Cell("J" & iRow.ToString()).Attr.PosHorz = eng.PosHorzRight
                                xls.Cell("J" & iRow.ToString()).Attr.Format = KoteiFormat
                            End If
                            If NullReplace.NDec(KyakuchuDt(iData)("KyakuchuKanjoZenkiKingaku")) <> 0 Then
                                xls.Cell("K" & iRow.ToString()).Value = customInfo.Tanni
                                xls.Cell("K" & iRow.ToString()).Attr.PosHorz = eng.PosHorzLeft
                            End If
                        ElseIf customInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn = True Then
                            xls.Cell("C" & iRow.ToString()).Str = KyakuchuDt(iData).KyakuchuKanjoName
                            xls.Cell("C" & iRow.ToString()).Attr.PosHorz = eng.PosHorzJustified
                            If KyakuchuDt(iData).IsKyakuchuKanjoToukiKingakuNull = False Then
                                xls.Cell("F" & iRow.ToString()).Value = KyakuchuDt(iData).KyakuchuKanjoToukiKingaku
                                xls.Cell("F" & iRow.ToString()).Attr.PosHorz = eng.PosHorzRight
                                xls.Cell("F" & iRow.ToString()).Attr.Format = KoteiFormat
                            End If
                            If NullReplace.NDec(KyakuchuDt(iData)("KyakuchuKanjoToukiKingaku")) <> 0 Then
                                xls.Cell("G" & iRow.ToString()).Value = customInfo.Tanni
                                xls.Cell("G" & iRow.ToString()).Attr.PosHorz = eng.PosHorzLeft
                            End If
                            '2010.05.26 ゼロかゼロ以外かの判断は必要　ゼロでっても、「0」が入っていないため
                            If KyakuchuDt(iData).IsKyakuchuKanjoZenkiKingakuNull = False Then
                                xls.Cell("H" & iRow.ToString()).Value = KyakuchuDt(iData).KyakuchuKanjoZenkiKingaku
                                xls.Cell("H" & iRow.ToString()).Attr.PosHorz = eng.PosHorzRight
                                xls.Cell("H" & iRow.ToString()).Attr.Format = KoteiFormat
                            End If
                            If NullReplace.NDec(KyakuchuDt(iData)("KyakuchuKanjoZenkiKingaku")) <> 0 Then
                                xls.Cell("I" & iRow.ToString()).Value = customInfo.Tanni
                                xls.Cell("I" & iRow.ToString()).Attr.PosHorz = eng.PosHorzLeft
                            End If
                        End If
                    Next

                Case 14
                    '注記
                    Dim KyakuchuDt As CZaiKessanshoKyakuchuData.C_ZaiKessanshoKyakuchuDataTable

                    KyakuchuDt = customInfo.ZaiKessanshoKyakuchuDs.C_ZaiKessanshoKyakuchu

                    ' The note mark is written only when at least one note row exists, on row iRow
                    ' + 1. The loop's first increment places the first note text in C on that same
                    ' row.
                    If KyakuchuDt.Rows.Count <> 0 Then
                        xls.Cell("A" & (iRow + 1).ToString()).Value = ChuuiMark
                        xls.Cell("A" & (iRow + 1).ToString() & ":B" & (iRow + 1).ToString()).Attr.Joint = True
                        xls.Cell("A" & (iRow + 1).ToString()).Attr.PosHorz = eng.PosHorzLeft
                    End If

                    Dim iData As Integer
                    For iData = 0 To KyakuchuDt.Count - 1

                        '一行行ごとにずらす
                        iRow = iRow + 1
                        xls.Cell("C" & iRow.ToString()).Value = KyakuchuDt(iData).KyakuchuChui
                        xls.Cell("C" & iRow.ToString()).Attr.PosHorz = eng.PosHorzLeft
                    Next

                Case 23
                    ' The check looks only at the first master row. Once it passes, every master
                    ' row gets its own mark in A:B and its text in C, one row per entry.
                    If String.Empty.Equals(customInfo.KessanshoDs.M_ZaiKessansho(0).KyakuchuPLChui) = False Then

                        '注
                        Dim iMKessansho As Integer
                        For iMKessansho = 0 To customInfo.KessanshoDs.M_ZaiKessansho.Count - 1
                            iRow = iRow + 1
                            xls.Cell("A" & iRow.ToString()).Value = ChuuiMark
                            xls.Cell("A" & iRow.ToString() & ":B" & iRow.ToString()).Attr.Joint = True
                            xls.Cell("A" & iRow.ToString()).Attr.PosHorz = eng.PosHorzLeft
                            xls.Cell("C" & iRow.ToString()).Value = customInfo.KessanshoDs.M_ZaiKessansho(iMKessansho).KyakuchuPLChui
                            xls.Cell("C" & iRow.ToString()).Attr.PosHorz = eng.PosHorzLeft
                        Next

                    End If
            End Select
        End If

        Select Case reportSyoriKbn
            Case 13
                xls.SheetName = "資産の部"
            Case 14
                xls.SheetName = "負債・純資産の部"
            Case 23
                xls.SheetName = "損益計算書"
            Case 33
                xls.SheetName = "販売費及び一般管理費"
            Case 43
                xls.SheetName = TanaoroshiTitle
                ' Runs after every row is written, so deleting one row shifts the entire written
                ' block up by one. The border drawn next spans A:O in the standard layout and A:K
                ' in the ratio layout, matching the column widths chosen for the header.
                xls.RowDelete(3, 1)
                If customInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn = False Then
                    eng.LineSetting("A3:O3", FwkConst.LinePosition.Bottom, FwkConst.xlLineStyle.xlBorderNOUL, 8)
                Else
                    eng.LineSetting("A3:K3", FwkConst.LinePosition.Bottom, FwkConst.xlLineStyle.xlBorderNOUL, 8)
                End If
            Case 53
                ' As in the single-period routine, code 53 names the sheet with the configurable
                ' heading also used in its A1 title.
                xls.SheetName = m_OutputStyleRow.ShosaiSeizogenkaHyodai

        End Select
        '2010.03.30 建設業の棚卸資産の内訳の表示内容の変更対応 End
    End Sub

#End Region


End Class
