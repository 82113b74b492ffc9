' Writes the two column blocks of an Excel statement from rows of C_ZaiKessanshoZandaka tables.
' SetKanjoBSShisanno writes the ShisanDs rows into columns A to I, and SetKanjoBSFusaiJunshisan
' writes the FusaiJunshisanDs rows into columns J to R, both from row 7 down. Each row goes
' through the same steps: a numbering, then a name whose cell span, alignment and brackets depend
' on GetByte(NameL), then an optional bracketed amount in the KoteiFormat style, then border lines
' chosen by KasenKbnL. The right-hand method also inserts a net-assets title block the first time
' it meets a row with HyoKbn 3, which pushes every later row down by two. Each method leaves the
' last row it wrote in m_RowCntL or m_RowCntR.
Option Strict Off
Option Explicit On
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Framework.Data.FwkConst
Partial Public Class ZaiKsKessanshoOutputEdit_exl
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwEditBase

    '固定フォーマット
    Private Const KoteiFormat As String = "#,##0;""△""#,##0"
    '純資産の部
    Private Const JyunshisanTitele As String = "純 資 産 の 部"

    ''' <summary>
    ''' 個別決算書出力の貸対照表（資産）設定
    ''' </summary>
    ''' <param name="report"></param>
    ''' <param name="customInfo"></param>
    ''' <remarks></remarks>
    Private Sub SetKanjoBSShisanno(ByVal report As Framework.Report.Engine.EngineBase, ByVal customInfo As ZaiKsKessanshoResultData)

        ' The XlsCreator and the engine both come from the same report object, which must be an
        ' EngineExcel, because CType throws InvalidCastException for any other EngineBase. Cell
        ' values and attributes go through xls, and border lines go through eng.LineSetting.
        Dim xls As ExcelCreator.XlsCreator = CType(report, Framework.Report.Engine.EngineExcel).xlsCreator
        Dim eng As Framework.Report.Engine.EngineExcel = CType(report, Framework.Report.Engine.EngineExcel)

        Dim table As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaDataTable = customInfo.ShisanDs.C_ZaiKessanshoZandaka
        ' rowCnt is incremented before each write, so the first table row lands on row 7 and this
        ' method never touches rows 1 to 6.
        Dim rowCnt As Integer = 6

        For i As Integer = 0 To table.Count - 1
            rowCnt += 1
            xls.Cell("A" & rowCnt.ToString).Value = table(i).Numbering
            xls.Cell("A" & rowCnt.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHorzRight

            ' A row with a non-zero TitleNumberingKbn or a NameOutPutPos of 0 takes the heading
            ' layout: the name is merged across C:E and the brackets sit in their own cells, B and
            ' F. Every other row takes the length-based layout in the Else branch.
            If table(i).TitleNumberingKbn <> 0 OrElse table(i).NameOutPutPos = 0 Then
                ' A GetByte value up to 18 is centred across the merged span. A longer name is
                ' left-aligned with Fit set, so it shrinks to fit inside C:E.
                If GetByte(table(i).NameL) <= 18 Then
                    xls.Cell("C" & rowCnt.ToString & ":E" & rowCnt.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHorzCenterAcrossSel
                Else
                    xls.Cell("C" & rowCnt.ToString & ":E" & rowCnt.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHorzLeft
                    xls.Cell("C" & rowCnt.ToString & ":E" & rowCnt.ToString).Attr.Fit = True
                End If
                xls.Cell("C" & rowCnt.ToString & ":E" & rowCnt.ToString).Value = table(i).NameL
                xls.Cell("C" & rowCnt.ToString & ":E" & rowCnt.ToString).Attr.Joint = True
                '括弧出力
                Select Case table(i).NameKakkoKbn
                    ' Only the codes "1", "2" and "3" write brackets; any other NameKakkoKbn
                    ' leaves B and F empty. B is then right-aligned and F set to general, so each
                    ' bracket sits against the name.
                    Case "1"
                        xls.Cell("B" & rowCnt.ToString).Value = "【"
                        xls.Cell("F" & rowCnt.ToString).Value = "】"
                    Case "2"
                        xls.Cell("B" & rowCnt.ToString).Value = "〔"
                        xls.Cell("F" & rowCnt.ToString).Value = "〕"
                    Case "3"
                        xls.Cell("B" & rowCnt.ToString).Value = "（"
                        xls.Cell("F" & rowCnt.ToString).Value = "）"
                End Select
                xls.Cell("B" & rowCnt.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHorzRight
                xls.Cell("F" & rowCnt.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHorzGeneral
            Else
                ' The three tests below split GetByte(NameL) into under 17, 17 to 20, and over 20.
                ' A short name sits in D alone, and the GetMeishoKakkoF and GetMeishoKakkoR
                ' results go into their own cells, C and E.
                If GetByte(table(i).NameL) < 17 Then
                    '名称出力
                    xls.Cell("D" & rowCnt.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHorzCenterAcrossSel
                    xls.Cell("D" & rowCnt.ToString).Value = table(i).NameL
                    xls.Cell("C" & rowCnt.ToString).Value = GetMeishoKakkoF(table(i).NameKakkoKbn)
                    xls.Cell("C" & rowCnt.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHorzRight
                    xls.Cell("E" & rowCnt.ToString).Value = GetMeishoKakkoR(table(i).NameKakkoKbn)
                    xls.Cell("E" & rowCnt.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHorzGeneral
                End If

                ' A mid-length name widens its span to the right. With code "0" the name alone is
                ' merged over D:F. Otherwise the bracket strings are concatenated into the text
                ' and the merge starts one column earlier. For example, GetByte 20 with
                ' NameKakkoKbn "2" gives GetMeishoKakkoF("2") & NameL & GetMeishoKakkoR("2"),
                ' left-aligned across C:F.
                If GetByte(table(i).NameL) > 16 And GetByte(table(i).NameL) < 21 Then
                    If "0".Equals(table(i).NameKakkoKbn) Then
                        If GetByte(table(i).NameL) <= 18 Then
                            '9文字以内なら中央揃え
                            xls.Cell("D" & rowCnt.ToString & ":F" & rowCnt.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHorzCenterAcrossSel
                        Else
                            xls.Cell("D" & rowCnt.ToString & ":F" & rowCnt.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHorzLeft
                        End If
                        xls.Cell("D" & rowCnt.ToString & ":F" & rowCnt.ToString).Value = table(i).NameL
                        xls.Cell("D" & rowCnt.ToString & ":F" & rowCnt.ToString).Attr.Joint = True
                    Else
                        xls.Cell("C" & rowCnt.ToString & ":F" & rowCnt.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHorzLeft
                        xls.Cell("C" & rowCnt.ToString & ":F" & rowCnt.ToString).Value = GetMeishoKakkoF(table(i).NameKakkoKbn) & table(i).NameL & GetMeishoKakkoR(table(i).NameKakkoKbn)
                        xls.Cell("C" & rowCnt.ToString & ":F" & rowCnt.ToString).Attr.Joint = True
                    End If
                End If
                ' A long name takes the widest span, B:F. With code "0", up to 24 is centred and
                ' anything longer is left-aligned with Fit. With any other code, 21 to 22 is
                ' left-aligned without Fit and anything longer also gets Fit.
                If GetByte(table(i).NameL) > 20 Then
                    If "0".Equals(table(i).NameKakkoKbn) Then
                        If GetByte(table(i).NameL) <= 24 Then
                            '11～12文字以内なら中央揃え
                            xls.Cell("B" & rowCnt.ToString & ":F" & rowCnt.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHorzCenterAcrossSel
                        Else
                            '13文字以上なら左揃え
                            xls.Cell("B" & rowCnt.ToString & ":F" & rowCnt.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHorzLeft
                            xls.Cell("B" & rowCnt.ToString & ":F" & rowCnt.ToString).Attr.Fit = True
                        End If
                    Else
                        If 21 <= GetByte(table(i).NameL) AndAlso GetByte(table(i).NameL) <= 22 Then
                            xls.Cell("B" & rowCnt.ToString & ":F" & rowCnt.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHorzLeft
                        Else
                            '13文字以上なら左揃え
                            xls.Cell("B" & rowCnt.ToString & ":F" & rowCnt.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHorzLeft
                            xls.Cell("B" & rowCnt.ToString & ":F" & rowCnt.ToString).Attr.Fit = True
                        End If

                    End If
                    ' The written value always wraps NameL in the GetMeishoKakkoF and
                    ' GetMeishoKakkoR results, including for code "0", unlike the mid-length
                    ' branch, which writes NameL bare for "0".
                    xls.Cell("B" & rowCnt.ToString & ":F" & rowCnt.ToString).Value = GetMeishoKakkoF(table(i).NameKakkoKbn) & table(i).NameL & GetMeishoKakkoR(table(i).NameKakkoKbn)
                    xls.Cell("B" & rowCnt.ToString & ":F" & rowCnt.ToString).Attr.Joint = True
                End If

            End If

            Select Case table(i).KingakuKakkoKbn
                Case "1"
                    xls.Cell("G" & rowCnt.ToString).Value = "【"
                    xls.Cell("I" & rowCnt.ToString).Value = "】"
                Case "2"
                    xls.Cell("G" & rowCnt.ToString).Value = "〔"
                    xls.Cell("I" & rowCnt.ToString).Value = "〕"
                Case "3"
                    xls.Cell("G" & rowCnt.ToString).Value = "（"
                    xls.Cell("I" & rowCnt.ToString).Value = "）"
            End Select
            '残高出力
            xls.Cell("G" & rowCnt.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHorzRight
            xls.Cell("I" & rowCnt.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHorzGeneral
            ' H is written only when ZandakaL is not null. A null balance leaves the cell blank,
            ' but the row still gets its brackets and borders.
            If True <> table(i).IsZandakaLNull Then
                xls.Cell("H" & rowCnt.ToString).Value = table(i).ZandakaL
                xls.Cell("H" & rowCnt.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHorzRight
                ' KoteiFormat adds thousands separators and shows negatives with △ in place of the
                ' minus sign, so -1234567 displays as △1,234,567 and 1234567 as 1,234,567.
                xls.Cell("H" & rowCnt.ToString).Attr.Format = KoteiFormat

            End If
            ' KasenKbnL picks the top border across A:I. "0" explicitly sets no line, "1" draws a
            ' single line and "2" a double line. Any other code leaves whatever border those cells
            ' already had.
            Select Case table(i).KasenKbnL
                Case "0"
                    eng.LineSetting("A" & rowCnt.ToString & ":I" & rowCnt.ToString, LinePosition.lpTop, xlLineStyle.xlLineNone, 8)
                Case "1"
                    eng.LineSetting("A" & rowCnt.ToString & ":I" & rowCnt.ToString, LinePosition.lpTop, xlLineStyle.xlLineOne, 8)
                Case "2"
                    eng.LineSetting("A" & rowCnt.ToString & ":I" & rowCnt.ToString, LinePosition.lpTop, xlLineStyle.xlLineDouble, 8)
            End Select
            ' These four borders are drawn on every row whatever its data: a double outer frame on
            ' the left of A and the right of I, and single lines on both sides of the F/G boundary
            ' between the name block and the amount block.
            eng.LineSetting("A" & rowCnt.ToString, LinePosition.lpLeft, xlLineStyle.xlLineDouble, 8)
            eng.LineSetting("F" & rowCnt.ToString, LinePosition.lpRight, xlLineStyle.xlLineOne, 8)
            eng.LineSetting("G" & rowCnt.ToString, LinePosition.lpLeft, xlLineStyle.xlLineOne, 8)
            eng.LineSetting("I" & rowCnt.ToString, LinePosition.lpRight, xlLineStyle.xlLineDouble, 8)
            ' This is assigned on every pass, so after the loop it holds the last row written. An
            ' empty table leaves m_RowCntL unchanged.
            m_RowCntL = rowCnt
        Next

    End Sub

    ''' <summary>
    ''' 個別決算書出力の貸対照表（負債）設定
    ''' </summary>
    ''' <param name="report"></param>
    ''' <param name="customInfo"></param>
    ''' <remarks></remarks>
    Private Sub SetKanjoBSFusaiJunshisan(ByVal report As Framework.Report.Engine.EngineBase, ByVal customInfo As ZaiKsKessanshoResultData)

        ' The same EngineExcel cast rule applies here. The layout below is the asset side's,
        ' shifted nine columns to the right, so J to R take the roles of A to I.
        Dim xls As ExcelCreator.XlsCreator = CType(report, Framework.Report.Engine.EngineExcel).xlsCreator
        Dim eng As Framework.Report.Engine.EngineExcel = CType(report, Framework.Report.Engine.EngineExcel)

        Dim table As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaDataTable = customInfo.FusaiJunshisanDs.C_ZaiKessanshoZandaka
        ' jyunshisanFlg makes the net-assets title block appear at most once, before the first row
        ' whose HyoKbn is 3, however many such rows follow.
        Dim jyunshisanFlg As Boolean = False

        Dim rowCnt As Integer = 6

        For i As Integer = 0 To table.Count - 1
            rowCnt += 1
            '資産側と最終行が異なるので対応
            '純資産のみ列が異なるため
            If jyunshisanFlg = False Then
                ' The title takes the current row, merged over J:R with a single top line. The
                ' next row carries customInfo.Tanni in R and gets the double outer frame and the
                ' O/P divider. The triggering table row is then written two rows further down.
                If table(i).HyoKbn = 3 Then
                    xls.Cell("J" & rowCnt.ToString & ":R" & rowCnt.ToString).Attr.Joint = True
                    xls.Cell("J" & rowCnt.ToString).Value = JyunshisanTitele
                    xls.Cell("J" & rowCnt.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHorzLeft
                    eng.LineSetting("J" & rowCnt.ToString & ":J" & (rowCnt + 1).ToString, LinePosition.lpLeft, xlLineStyle.xlLineDouble, 8)
                    eng.LineSetting("O" & (rowCnt + 1).ToString, LinePosition.lpRight, xlLineStyle.xlLineOne, 8)
                    eng.LineSetting("P" & (rowCnt + 1).ToString, LinePosition.lpLeft, xlLineStyle.xlLineOne, 8)
                    eng.LineSetting("R" & rowCnt.ToString & ":R" & (rowCnt + 1).ToString, LinePosition.lpRight, xlLineStyle.xlLineDouble, 8)
                    eng.LineSetting("J" & rowCnt.ToString & ":R" & rowCnt.ToString, LinePosition.lpTop, xlLineStyle.xlLineOne, 8)
                    xls.Cell("R" & (rowCnt + 1).ToString).Value = customInfo.Tanni
                    xls.Cell("R" & (rowCnt + 1).ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHorzRight
                    ' This two-row skip shifts every later row. When a HyoKbn 3 row exists,
                    ' m_RowCntR ends at 8 plus table.Count, so 20 rows end at row 28 instead of
                    ' 26.
                    rowCnt += 2
                    jyunshisanFlg = True
                End If
            Else
                ' The J:R merge is cleared only for rows after the title block. Earlier rows, and
                ' the row that triggers the title, are written without this step.
                xls.Cell("J" & rowCnt.ToString & ":R" & rowCnt.ToString).Attr.Joint = False
            End If
            xls.Cell("J" & rowCnt.ToString).Value = table(i).Numbering
            xls.Cell("J" & rowCnt.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHorzRight

            ' This is the same heading test as on the asset side, with the name merged across L:N
            ' and the brackets in K and O.
            If table(i).TitleNumberingKbn <> 0 OrElse table(i).NameOutPutPos = 0 Then
                If GetByte(table(i).NameL) <= 18 Then
                    xls.Cell("L" & rowCnt.ToString & ":N" & rowCnt.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHorzCenterAcrossSel
                Else
                    xls.Cell("L" & rowCnt.ToString & ":N" & rowCnt.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHorzLeft
                    xls.Cell("L" & rowCnt.ToString & ":N" & rowCnt.ToString).Attr.Fit = True
                End If
                xls.Cell("L" & rowCnt.ToString & ":N" & rowCnt.ToString).Value = table(i).NameL
                xls.Cell("L" & rowCnt.ToString & ":N" & rowCnt.ToString).Attr.Joint = True
                '括弧出力
                Select Case table(i).NameKakkoKbn
                    Case "1"
                        xls.Cell("K" & rowCnt.ToString).Value = "【"
                        xls.Cell("O" & rowCnt.ToString).Value = "】"
                    Case "2"
                        xls.Cell("K" & rowCnt.ToString).Value = "〔"
                        xls.Cell("O" & rowCnt.ToString).Value = "〕"
                    Case "3"
                        xls.Cell("K" & rowCnt.ToString).Value = "（"
                        xls.Cell("O" & rowCnt.ToString).Value = "）"
                End Select
                xls.Cell("K" & rowCnt.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHorzRight
                xls.Cell("O" & rowCnt.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHorzGeneral
            Else
                ' The same three GetByte ranges apply as on the asset side. Under 17 uses L, M and
                ' N; 17 to 20 uses M:O or L:O; over 20 uses K:O, with the same centring and Fit
                ' thresholds.
                If GetByte(table(i).NameL) < 17 Then
                    '名称出力
                    xls.Cell("M" & rowCnt.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHorzCenterAcrossSel
                    xls.Cell("M" & rowCnt.ToString).Value = table(i).NameL
                    xls.Cell("L" & rowCnt.ToString).Value = GetMeishoKakkoF(table(i).NameKakkoKbn)
                    xls.Cell("L" & rowCnt.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHorzRight
                    xls.Cell("N" & rowCnt.ToString).Value = GetMeishoKakkoR(table(i).NameKakkoKbn)
                    xls.Cell("N" & rowCnt.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHorzGeneral
                End If

                If GetByte(table(i).NameL) > 16 And GetByte(table(i).NameL) < 21 Then
                    If "0".Equals(table(i).NameKakkoKbn) Then
                        If GetByte(table(i).NameL) <= 18 Then
                            '9文字以内なら中央揃え
                            xls.Cell("M" & rowCnt.ToString & ":O" & rowCnt.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHorzCenterAcrossSel
                        Else
                            xls.Cell("M" & rowCnt.ToString & ":O" & rowCnt.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHorzLeft
                        End If
                        xls.Cell("M" & rowCnt.ToString & ":O" & rowCnt.ToString).Value = table(i).NameL
                        xls.Cell("M" & rowCnt.ToString & ":O" & rowCnt.ToString).Attr.Joint = True
                    Else
                        xls.Cell("L" & rowCnt.ToString & ":O" & rowCnt.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHorzLeft
                        xls.Cell("L" & rowCnt.ToString & ":O" & rowCnt.ToString).Value = GetMeishoKakkoF(table(i).NameKakkoKbn) & table(i).NameL & GetMeishoKakkoR(table(i).NameKakkoKbn)
                        xls.Cell("L" & rowCnt.ToString & ":O" & rowCnt.ToString).Attr.Joint = True
                    End If
                End If
                If GetByte(table(i).NameL) > 20 Then
                    If "0".Equals(table(i).NameKakkoKbn) Then
                        If GetByte(table(i).NameL) <= 24 Then
                            '11～12文字以内なら中央揃え
                            xls.Cell("K" & rowCnt.ToString & ":O" & rowCnt.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHorzCenterAcrossSel
                        Else
                            '13文字以上なら左揃え
                            xls.Cell("K" & rowCnt.ToString & ":O" & rowCnt.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHorzLeft
                            xls.Cell("K" & rowCnt.ToString & ":O" & rowCnt.ToString).Attr.Fit = True
                        End If
                    Else
                        If 21 <= GetByte(table(i).NameL) AndAlso GetByte(table(i).NameL) <= 22 Then
                            xls.Cell("K" & rowCnt.ToString & ":O" & rowCnt.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHorzLeft
                        Else
                            '13文字以上なら左揃え
                            xls.Cell("K" & rowCnt.ToString & ":O" & rowCnt.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHorzLeft
                            xls.Cell("K" & rowCnt.ToString & ":O" & rowCnt.ToString).Attr.Fit = True
                        End If
                    End If
                    xls.Cell("K" & rowCnt.ToString & ":O" & rowCnt.ToString).Value = GetMeishoKakkoF(table(i).NameKakkoKbn) & table(i).NameL & GetMeishoKakkoR(table(i).NameKakkoKbn)
                    xls.Cell("K" & rowCnt.ToString & ":O" & rowCnt.ToString).Attr.Joint = True
                End If

            End If

            ' Amount brackets go into P and R around the amount in Q, using the same codes as the
            ' asset side.
            Select Case table(i).KingakuKakkoKbn
                Case "1"
                    xls.Cell("P" & rowCnt.ToString).Value = "【"
                    xls.Cell("R" & rowCnt.ToString).Value = "】"
                Case "2"
                    xls.Cell("P" & rowCnt.ToString).Value = "〔"
                    xls.Cell("R" & rowCnt.ToString).Value = "〕"
                Case "3"
                    xls.Cell("P" & rowCnt.ToString).Value = "（"
                    xls.Cell("R" & rowCnt.ToString).Value = "）"
            End Select
            '残高出力
            xls.Cell("P" & rowCnt.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHorzRight
            xls.Cell("R" & rowCnt.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHorzGeneral

            ' A null ZandakaL leaves Q blank. Otherwise the value is right-aligned and shown in
            ' the KoteiFormat style.
            If True <> table(i).IsZandakaLNull Then
                xls.Cell("Q" & rowCnt.ToString).Value = table(i).ZandakaL
                xls.Cell("Q" & rowCnt.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHorzRight
                xls.Cell("Q" & rowCnt.ToString).Attr.Format = KoteiFormat
            End If
            ' The top border across J:R follows the same KasenKbnL codes as on the asset side.
            Select Case table(i).KasenKbnL
                Case "0"
                    eng.LineSetting("J" & rowCnt.ToString & ":R" & rowCnt.ToString, LinePosition.lpTop, xlLineStyle.xlLineNone, 8)
                Case "1"
                    eng.LineSetting("J" & rowCnt.ToString & ":R" & rowCnt.ToString, LinePosition.lpTop, xlLineStyle.xlLineOne, 8)
                Case "2"
                    eng.LineSetting("J" & rowCnt.ToString & ":R" & rowCnt.ToString, LinePosition.lpTop, xlLineStyle.xlLineDouble, 8)
            End Select
            ' As on the asset side, the outer double frame at J and R and the single O/P divider
            ' are drawn on every row.
            eng.LineSetting("J" & rowCnt.ToString, LinePosition.lpLeft, xlLineStyle.xlLineDouble, 8)
            eng.LineSetting("O" & rowCnt.ToString, LinePosition.lpRight, xlLineStyle.xlLineOne, 8)
            eng.LineSetting("P" & rowCnt.ToString, LinePosition.lpLeft, xlLineStyle.xlLineOne, 8)
            eng.LineSetting("R" & rowCnt.ToString, LinePosition.lpRight, xlLineStyle.xlLineDouble, 8)
            ' After the loop this holds the last row written, including any two-row title shift.
            ' An empty table leaves m_RowCntR unchanged.
            m_RowCntR = rowCnt

        Next

    End Sub
End Class
