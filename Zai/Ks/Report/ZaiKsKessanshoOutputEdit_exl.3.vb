' Fills the balance-sheet worksheet of an Excel report: header cells on row 3, one sheet row per
' balance line from row 6 down, and, unless the output style turns it off, a block of footnote
' lines below them. SetHolkokuBS reads the caller's result data sets and writes values, alignment,
' merges and number formats directly through the ExcelCreator object behind the report engine,
' while bottom borders go through the engine's own LineSetting. One row counter runs through both
' loops, so the footnote block starts a fixed distance below wherever the balance lines ended,
' counting any subtitle rows added between sections. For each name, the start column and merge
' width come from its indent level (NameOutPutPos) and from the GetByte value of the text.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Ks.Data

Partial Public Class ZaiKsKessanshoOutputEdit_exl
    Inherits ZaiFwEditBase

#Region "定数定義"


#End Region

#Region "メンバ変数定義"

#End Region

#Region "貸借対照表出力処理"
    ''' <summary>
    ''' 貸借対照表出力処理
    ''' </summary>
    ''' <param name="report">レポートエンジン</param>
    Private Sub SetHolkokuBS(ByVal report As EngineBase, ByVal customInfo As Data.ZaiKsKessanshoResultData)

        ' Sheet row being written. Both loops advance it before writing, and the subtitle and
        ' footnote steps add their own offsets to it.
        Dim RowCtr As Integer
        ' End-column suffix (":H" or ":J") of the merge for an indented left name. Every branch
        ' that reads it sets it first, so its value from the previous row never leaks into the
        ' next one.
        Dim JointFlg As String
        ' Both casts need report to be an EngineExcel, or they throw. exl takes the cell writes,
        ' and serect is the same engine, used only for LineSetting borders.
        Dim exl As ExcelCreator.XlsCreator = DirectCast(report, EngineExcel).xlsCreator
        Dim serect As EngineExcel = DirectCast(report, EngineExcel)

        With exl

            ' The client name comes from the first row of M_ZaiKessansho, so that table must have
            ' at least one row.
            .Cell("A3").Value = customInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName
            .Cell("A3").Attr.PosHorz = ExcelCreator.xlPosHorz.General
            ' Era-style year text for ToNendo with GenZai appended, placed at L3 beside the client
            ' name.
            .Cell("L3").Value = ChangeGannen(customInfo.ToNendo) & GenZai
            .Cell("L3").Attr.PosHorz = ExcelCreator.xlPosHorz.General
            ' The unit label is formatted through TaniFormat and right-aligned at Q3, the same
            ' column the right-hand amounts use.
            .Cell("Q3").Value = String.Format(TaniFormat, customInfo.Tanni)
            .Cell("Q3").Attr.PosHorz = ExcelCreator.xlPosHorz.Right


            With customInfo.TaishakuDs.C_ZaiKessanshoZandaka

                ' Starts at 5 because the loop increments before writing, so the first balance
                ' line lands on row 6.
                RowCtr = 5
                JointFlg = ""
                For Index As Integer = 0 To .Count - 1
                    RowCtr += 1

                    With .Item(Index)
                        ' A left name that is null or empty writes nothing in the name columns,
                        ' but the right name, the amounts and the borders of this row are still
                        ' processed below.
                        If Not .IsNameLNull AndAlso Not .NameL.Equals(String.Empty) Then

                            ' The indent level picks the start column: 0 starts at B, 1 at C, 2 at
                            ' D, 3 at E. The opening bracket always goes one column left of the
                            ' name.
                            Select Case .NameOutPutPos
                                Case 0
                                    If GetByte(.NameL) <= 24 Then
                                        exl.Cell("B" & CStr(RowCtr) _
                                               & ":I" & CStr(RowCtr)) _
                                               .Attr.PosHorz = ExcelCreator.xlPosHorz.Left    '左寄せ
                                    Else
                                        exl.Cell("B" & CStr(RowCtr) _
                                       & ":I" & CStr(RowCtr)) _
                                       .Attr.PosHorz = ExcelCreator.xlPosHorz.Justify    '均等割付
                                        exl.Cell("B" & CStr(RowCtr) _
                                       & ":I" & CStr(RowCtr)) _
                                       .Attr.Fit = True
                                    End If
                                    exl.Cell("B" & CStr(RowCtr)).Value = .NameL
                                    exl.Cell("B" & CStr(RowCtr) _
                                               & ":I" & CStr(RowCtr)) _
                                               .Attr.Joint = True
                                    ' NameKakkoKbn "1", "2" and "3" pick the bracket pair. Any
                                    ' other value leaves A and J empty but still sets their
                                    ' alignment below.
                                    Select Case .NameKakkoKbn
                                        Case "1"
                                            exl.Cell("A" & CStr(RowCtr)).Value = "【"
                                            exl.Cell("J" & CStr(RowCtr)).Value = "】"

                                        Case "2"
                                            exl.Cell("A" & CStr(RowCtr)).Value = "〔"
                                            exl.Cell("J" & CStr(RowCtr)).Value = "〕"

                                        Case "3"
                                            exl.Cell("A" & CStr(RowCtr)).Value = "（"
                                            exl.Cell("J" & CStr(RowCtr)).Value = "）"
                                    End Select

                                    exl.Cell("A" & CStr(RowCtr)).Attr.PosHorz = ExcelCreator.xlPosHorz.Right
                                    exl.Cell("J" & CStr(RowCtr)).Attr.PosHorz = ExcelCreator.xlPosHorz.General

                                ' Level 1 uses a short merge C:H when the name's GetByte value is
                                ' under 21, and the long merge C:J from 21 up. The long merge
                                ' stays left-aligned up to 24 and is justified above that.
                                Case 1
                                    If GetByte(.NameL) < 21 Then
                                        JointFlg = ":H"
                                        exl.Cell("C" & CStr(RowCtr) _
                                               & JointFlg & CStr(RowCtr)) _
                                               .Attr.PosHorz = ExcelCreator.xlPosHorz.Left    '左寄せ
                                        exl.Cell("C" & CStr(RowCtr)).Value = .NameL
                                        exl.Cell("C" & CStr(RowCtr) _
                                               & JointFlg & CStr(RowCtr)) _
                                               .Attr.Joint = True

                                    ElseIf GetByte(.NameL) > 20 Then
                                        ' The long merge runs into J, so the closing bracket for
                                        ' this row moves to K (see the second test after the
                                        ' Select).
                                        JointFlg = ":J"
                                        If GetByte(.NameL) <= 24 Then
                                            exl.Cell("C" & CStr(RowCtr) _
                                                   & JointFlg & CStr(RowCtr)) _
                                                   .Attr.PosHorz = ExcelCreator.xlPosHorz.Left    '左寄せ

                                        Else
                                            exl.Cell("C" & CStr(RowCtr) _
                                                    & JointFlg & CStr(RowCtr)) _
                                                   .Attr.PosHorz = ExcelCreator.xlPosHorz.Justify    '均等割付
                                            exl.Cell("C" & CStr(RowCtr) _
                                                  & JointFlg & CStr(RowCtr)) _
                                                  .Attr.Fit = True
                                        End If
                                        exl.Cell("C" & CStr(RowCtr)).Value = .NameL
                                        exl.Cell("C" & CStr(RowCtr) _
                                               & JointFlg & CStr(RowCtr)) _
                                               .Attr.Joint = True
                                    End If

                                    ' For indented names only the opening bracket is written here.
                                    ' The closing bracket is placed after the Select, because its
                                    ' column depends on which merge was chosen.
                                    Select Case .NameKakkoKbn
                                        Case "1"
                                            exl.Cell("B" & CStr(RowCtr)).Value = "【"
                                        Case "2"
                                            exl.Cell("B" & CStr(RowCtr)).Value = "〔"
                                        Case "3"
                                            exl.Cell("B" & CStr(RowCtr)).Value = "（"

                                    End Select

                                    exl.Cell("B" & CStr(RowCtr)).Attr.PosHorz = ExcelCreator.xlPosHorz.Right

                                ' Level 2 uses the same scheme shifted one column right with
                                ' tighter limits: under 19 merges D:H, from 19 up merges D:J,
                                ' left-aligned up to 22 and justified above.
                                Case 2
                                    If GetByte(.NameL) < 19 Then
                                        JointFlg = ":H"
                                        exl.Cell("D" & CStr(RowCtr) _
                                               & JointFlg & CStr(RowCtr)) _
                                               .Attr.PosHorz = ExcelCreator.xlPosHorz.Left    '左寄せ
                                        exl.Cell("D" & CStr(RowCtr)).Value = .NameL
                                        exl.Cell("D" & CStr(RowCtr) _
                                               & JointFlg & CStr(RowCtr)) _
                                               .Attr.Joint = True

                                    ElseIf GetByte(.NameL) > 18 Then
                                        JointFlg = ":J"
                                        If GetByte(.NameL) <= 22 Then
                                            exl.Cell("D" & CStr(RowCtr) _
                                                   & JointFlg & CStr(RowCtr)) _
                                                   .Attr.PosHorz = ExcelCreator.xlPosHorz.Left    '左寄せ

                                        Else
                                            exl.Cell("D" & CStr(RowCtr) _
                                                    & JointFlg & CStr(RowCtr)) _
                                                   .Attr.PosHorz = ExcelCreator.xlPosHorz.Justify    '均等割付
                                            exl.Cell("D" & CStr(RowCtr) _
                                                  & JointFlg & CStr(RowCtr)) _
                                                  .Attr.Fit = True
                                        End If
                                        exl.Cell("D" & CStr(RowCtr)).Value = .NameL
                                        exl.Cell("D" & CStr(RowCtr) _
                                               & JointFlg & CStr(RowCtr)) _
                                               .Attr.Joint = True
                                    End If
                                    Select Case .NameKakkoKbn
                                        Case "1"
                                            exl.Cell("C" & CStr(RowCtr)).Value = "【"
                                        Case "2"
                                            exl.Cell("C" & CStr(RowCtr)).Value = "〔"
                                        Case "3"
                                            exl.Cell("C" & CStr(RowCtr)).Value = "（"
                                    End Select

                                    exl.Cell("C" & CStr(RowCtr)).Attr.PosHorz = ExcelCreator.xlPosHorz.Right

                                ' Level 3 starts at E: under 17 merges E:H, from 17 up merges E:J,
                                ' left-aligned up to 21 and justified above.
                                Case 3
                                    If GetByte(.NameL) < 17 Then
                                        JointFlg = ":H"
                                        exl.Cell("E" & CStr(RowCtr) _
                                               & JointFlg & CStr(RowCtr)) _
                                               .Attr.PosHorz = ExcelCreator.xlPosHorz.Left    '左寄せ
                                        exl.Cell("E" & CStr(RowCtr)).Value = .NameL
                                        exl.Cell("E" & CStr(RowCtr) _
                                               & JointFlg & CStr(RowCtr)) _
                                               .Attr.Joint = True

                                    ElseIf GetByte(.NameL) > 16 Then
                                        JointFlg = ":J"
                                        If GetByte(.NameL) <= 21 Then
                                            exl.Cell("E" & CStr(RowCtr) _
                                                   & JointFlg & CStr(RowCtr)) _
                                                   .Attr.PosHorz = ExcelCreator.xlPosHorz.Left    '左寄せ

                                        Else
                                            exl.Cell("E" & CStr(RowCtr) _
                                                    & JointFlg & CStr(RowCtr)) _
                                                   .Attr.PosHorz = ExcelCreator.xlPosHorz.Justify    '均等割付
                                            exl.Cell("E" & CStr(RowCtr) _
                                                  & JointFlg & CStr(RowCtr)) _
                                                  .Attr.Fit = True
                                        End If
                                        exl.Cell("E" & CStr(RowCtr)).Value = .NameL
                                        exl.Cell("E" & CStr(RowCtr) _
                                               & JointFlg & CStr(RowCtr)) _
                                               .Attr.Joint = True
                                    End If
                                    Select Case .NameKakkoKbn
                                        Case "1"
                                            exl.Cell("D" & CStr(RowCtr)).Value = "【"
                                        Case "2"
                                            exl.Cell("D" & CStr(RowCtr)).Value = "〔"
                                        Case "3"
                                            exl.Cell("D" & CStr(RowCtr)).Value = "（"
                                    End Select

                                    exl.Cell("D" & CStr(RowCtr)).Attr.PosHorz = ExcelCreator.xlPosHorz.Right

                            End Select

                            ' The limit 23 - 2 × level reproduces each level's short-merge test
                            ' (21, 19, 17), so the closing bracket lands just right of the merge.
                            ' At level 2 a value of 18 merged D:H and puts the bracket in I, while
                            ' 19 merged D:J and puts it in K.
                            If .NameOutPutPos > 0 And GetByte(.NameL) < 23 - .NameOutPutPos * 2 Then
                                Select Case .NameKakkoKbn
                                    Case "1"
                                        exl.Cell("I" & CStr(RowCtr)).Value = "】"
                                    Case "2"
                                        exl.Cell("I" & CStr(RowCtr)).Value = "〕"
                                    Case "3"
                                        exl.Cell("I" & CStr(RowCtr)).Value = "）"
                                End Select

                                exl.Cell("I" & CStr(RowCtr)).Attr.PosHorz = ExcelCreator.xlPosHorz.General
                            End If

                            ' This is the complement of the previous test: for any whole
                            ' byte count exactly one of the two writes happens.
                            If .NameOutPutPos > 0 And GetByte(.NameL) > 22 - .NameOutPutPos * 2 Then
                                Select Case .NameKakkoKbn
                                    Case "1"
                                        exl.Cell("K" & CStr(RowCtr)).Value = "】"
                                    Case "2"
                                        exl.Cell("K" & CStr(RowCtr)).Value = "〕"
                                    Case "3"
                                        exl.Cell("K" & CStr(RowCtr)).Value = "）"
                                End Select

                                exl.Cell("K" & CStr(RowCtr)).Attr.PosHorz = ExcelCreator.xlPosHorz.General
                            End If
                        End If

                        ' The right name's layout is chosen from the GetByte value of NameL, not
                        ' NameR. A short left name leaves room to start at G, and a long one
                        ' shifts the right name to start at F.
                        If Not .IsNameRNull AndAlso Not .NameR.Equals(String.Empty) Then
                            ' Short left name: the right name is merged G:K, always left-aligned,
                            ' with its opening bracket in F.
                            If GetByte(.NameL) < 21 Then
                                exl.Cell("G" & CStr(RowCtr) _
                                       & ":K" & CStr(RowCtr)) _
                                       .Attr.PosHorz = ExcelCreator.xlPosHorz.Left    '左寄せ
                                exl.Cell("G" & CStr(RowCtr)).Value = .NameR
                                exl.Cell("G" & CStr(RowCtr) _
                                       & ":K" & CStr(RowCtr)) _
                                       .Attr.Joint = True
                                Select Case .NameKakkoKbn
                                    Case "1"
                                        exl.Cell("F" & CStr(RowCtr)).Value = "【"
                                    Case "2"
                                        exl.Cell("F" & CStr(RowCtr)).Value = "〔"
                                    Case "3"
                                        exl.Cell("F" & CStr(RowCtr)).Value = "（"
                                End Select
                                exl.Cell("F" & CStr(RowCtr)).Attr.PosHorz = ExcelCreator.xlPosHorz.Right


                            ElseIf GetByte(.NameL) > 20 Then
                                ' Long left name: the bracket is written to F first, and then the
                                ' right name is written to F and merged F:K. Between them, the two
                                ' writes leave NameR in F.
                                Select Case .NameKakkoKbn
                                    Case "1"
                                        exl.Cell("F" & CStr(RowCtr)).Value = "【"
                                    Case "2"
                                        exl.Cell("F" & CStr(RowCtr)).Value = "〔"
                                    Case "3"
                                        exl.Cell("F" & CStr(RowCtr)).Value = "（"
                                End Select
                                exl.Cell("F" & CStr(RowCtr)).Attr.PosHorz = ExcelCreator.xlPosHorz.Right

                                ' Same 24 limit as level-0 left names: up to 24 left-aligned,
                                ' above that justified with Fit.
                                If GetByte(.NameR) <= 24 Then
                                    exl.Cell("F" & CStr(RowCtr) _
                                              & ":K" & CStr(RowCtr)) _
                                              .Attr.PosHorz = ExcelCreator.xlPosHorz.Left    '左寄せ
                                Else
                                    exl.Cell("F" & CStr(RowCtr) _
                                        & ":K" & CStr(RowCtr)) _
                                        .Attr.PosHorz = ExcelCreator.xlPosHorz.Justify    '均等割付
                                    exl.Cell("F" & CStr(RowCtr) _
                                              & ":K" & CStr(RowCtr)) _
                                              .Attr.Fit = True
                                End If
                                exl.Cell("F" & CStr(RowCtr)).Value = .NameR
                                exl.Cell("F" & CStr(RowCtr) _
                                       & ":K" & CStr(RowCtr)) _
                                       .Attr.Joint = True

                            End If

                            ' The right name's closing bracket is always in L, whichever branch
                            ' ran.
                            Select Case .NameKakkoKbn
                                Case "1"
                                    exl.Cell("L" & CStr(RowCtr)).Value = "】"
                                Case "2"
                                    exl.Cell("L" & CStr(RowCtr)).Value = "〕"
                                Case "3"
                                    exl.Cell("L" & CStr(RowCtr)).Value = "）"
                            End Select

                            exl.Cell("L" & CStr(RowCtr)).Attr.PosHorz = ExcelCreator.xlPosHorz.General

                        End If

                        ' The three amounts go to M, O and Q with the fixed KoteiFormat. A null
                        ' amount leaves its cell untouched.
                        If Not .IsZandakaLNull Then
                            exl.Cell("M" & CStr(RowCtr)).Value = .ZandakaL
                            exl.Cell("M" & CStr(RowCtr)).Attr.PosHorz = ExcelCreator.xlPosHorz.Right
                            exl.Cell("M" & CStr(RowCtr)).Attr.Format = KoteiFormat
                        End If
                        If Not .IsZandakaCNull Then
                            exl.Cell("O" & CStr(RowCtr)).Value = .ZandakaC
                            exl.Cell("O" & CStr(RowCtr)).Attr.PosHorz = ExcelCreator.xlPosHorz.Right
                            exl.Cell("O" & CStr(RowCtr)).Attr.Format = KoteiFormat
                        End If
                        If Not .IsZandakaRNull Then
                            exl.Cell("Q" & CStr(RowCtr)).Value = .ZandakaR
                            exl.Cell("Q" & CStr(RowCtr)).Attr.PosHorz = ExcelCreator.xlPosHorz.Right
                            exl.Cell("Q" & CStr(RowCtr)).Attr.Format = KoteiFormat
                        End If

                        ' KasenKbnL "0", "1" and "2" set no line, a single line or a double line
                        ' under the M amount. Any other value makes no LineSetting call, so the
                        ' cell keeps whatever border it already had.
                        Select Case .KasenKbnL
                            Case "0"
                                serect.LineSetting("M" & CStr(RowCtr) _
                              , FwkConst.LinePosition.lpBottom, FwkConst.xlLineStyle.xlNone, 8)
                            Case "1"
                                serect.LineSetting("M" & CStr(RowCtr) _
                              , FwkConst.LinePosition.lpBottom, FwkConst.xlLineStyle.xlSingle, 8)
                            Case "2"
                                serect.LineSetting("M" & CStr(RowCtr) _
                              , FwkConst.LinePosition.lpBottom, FwkConst.xlLineStyle.xlDouble, 8)
                        End Select

                        Select Case .KasenKbnC
                            Case "0"
                                serect.LineSetting("O" & CStr(RowCtr) _
                              , FwkConst.LinePosition.lpBottom, FwkConst.xlLineStyle.xlNone, 8)
                            Case "1"
                                serect.LineSetting("O" & CStr(RowCtr) _
                              , FwkConst.LinePosition.lpBottom, FwkConst.xlLineStyle.xlSingle, 8)
                            Case "2"
                                serect.LineSetting("O" & CStr(RowCtr) _
                              , FwkConst.LinePosition.lpBottom, FwkConst.xlLineStyle.xlDouble, 8)
                        End Select

                        Select Case .KasenKbnR
                            Case "0"
                                serect.LineSetting("Q" & CStr(RowCtr) _
                              , FwkConst.LinePosition.lpBottom, FwkConst.xlLineStyle.xlNone, 8)
                            Case "1"
                                serect.LineSetting("Q" & CStr(RowCtr) _
                              , FwkConst.LinePosition.lpBottom, FwkConst.xlLineStyle.xlSingle, 8)
                            Case "2"
                                serect.LineSetting("Q" & CStr(RowCtr) _
                              , FwkConst.LinePosition.lpBottom, FwkConst.xlLineStyle.xlDouble, 8)
                        End Select

                    End With

                    ' A change of HyoKbn between this item and the next inserts a subtitle row.
                    ' The test needs Index + 1 < Count - 1, so with 5 items only the boundaries
                    ' after items 0 to 2 are checked, and a change between the last two items adds
                    ' no subtitle.
                    If Index + 1 < .Count - 1 AndAlso .Item(Index).HyoKbn <> .Item(Index + 1).HyoKbn Then

                        ' The subtitle row is the row right after the current one, made 36 high,
                        ' merged L:N and centred vertically in the 12-point font size.
                        exl.Cell("L" & CStr(RowCtr + 1) & ":N" & CStr(RowCtr + 1)).RowHeight2 = 36

                        exl.Cell("L" & CStr(RowCtr + 1) & ":N" & CStr(RowCtr + 1)) _
                               .Attr.PosHorz = ExcelCreator.xlPosHorz.Left    '左寄せ
                        exl.Cell("L" & CStr(RowCtr + 1) & ":N" & CStr(RowCtr + 1)) _
                            .Attr.PosVert = ExcelCreator.xlPosVert.center
                        exl.Cell("L" & CStr(RowCtr + 1) & ":N" & CStr(RowCtr + 1)).Attr.FontPoint = FontSiz12
                        exl.Cell("L" & CStr(RowCtr + 1) & ":N" & CStr(RowCtr + 1)).Attr.Joint = True
                        ' Text is written only when the next section is HyoKbn 2 or 3. For any
                        ' other value the row is still sized, merged and underlined but left
                        ' blank.
                        If .Item(Index + 1).HyoKbn = 2 Then
                            exl.Cell("L" & CStr(RowCtr + 1) & ":N" & CStr(RowCtr + 1)).Value = SubTitleFuSeki
                        ElseIf .Item(Index + 1).HyoKbn = 3 Then
                            exl.Cell("L" & CStr(RowCtr + 1) & ":N" & CStr(RowCtr + 1)).Value = SubTitleJunShiSan
                        End If
                        serect.LineSetting("L" & CStr(RowCtr + 1) & ":N" & CStr(RowCtr + 1) _
                    , FwkConst.LinePosition.lpBottom, FwkConst.xlLineStyle.xlSingle, 8)
                        ' Skips the subtitle row and one more row. If the current row is 10, the
                        ' subtitle is on 11, row 12 stays empty and the next item lands on 13.
                        RowCtr += 2

                    End If

                Next

            End With

            ' The footnote block is drawn on this sheet only when the output style's flag for
            ' separate-sheet notes is off.
            If Not m_OutputStyleRow.KessanChukiBesshiKbn Then
                ' Leaves a gap of two rows. Because the loop increments before writing, the mark
                ' written at RowCtr + 1 shares a row with the first footnote: after a last balance
                ' row of 40 both are on 43.
                RowCtr = RowCtr + 2
                With customInfo.ZaiKessanshoKyakuchuDs.C_ZaiKessanshoKyakuchu
                    If .Count > 0 Then
                        ' DataTable.Select filters on the amount column. If any footnote has a
                        ' nonzero amount, the mark goes to column A. Otherwise it goes to N,
                        ' right-aligned.
                        If .Select("KyakuchuKanjoToukiKingaku <> 0").Length > 0 Then
                            exl.Cell("A" & CStr(RowCtr + 1)).Str = ChuuiMark
                            exl.Cell("A" & CStr(RowCtr + 1)).Attr.PosHorz = ExcelCreator.xlPosHorz.General
                        Else
                            exl.Cell("N" & CStr(RowCtr + 1)).Str = ChuuiMark
                            exl.Cell("N" & CStr(RowCtr + 1)).Attr.PosHorz = ExcelCreator.xlPosHorz.Right
                        End If
                    End If

                    ' Each footnote takes one row: name merged B:G, amount merged H:L, unit in M,
                    ' note text in O.
                    For Index As Integer = 0 To .Count - 1
                        RowCtr += 1
                        exl.Cell("B" & CStr(RowCtr)).Value = .Item(Index).KyakuchuKanjoName
                        exl.Cell("B" & CStr(RowCtr) _
                                & ":G" & CStr(RowCtr)) _
                                .Attr.Joint = True
                        exl.Cell("B" & CStr(RowCtr) _
                                & ":G" & CStr(RowCtr)) _
                                .Attr.PosHorz = ExcelCreator.xlPosHorz.Left    '左寄せ
                        ' A null amount leaves H:L unwritten and unmerged for that row.
                        If Not .Item(Index).IsKyakuchuKanjoToukiKingakuNull Then
                            exl.Cell("H" & CStr(RowCtr)).Value = .Item(Index).KyakuchuKanjoToukiKingaku
                            exl.Cell("H" & CStr(RowCtr) _
                                    & ":L" & CStr(RowCtr)) _
                                    .Attr.Joint = True
                            exl.Cell("H" & CStr(RowCtr) _
                                    & ":L" & CStr(RowCtr)) _
                                    .Attr.PosHorz = ExcelCreator.xlPosHorz.Right    '右寄せ
                            exl.Cell("H" & CStr(RowCtr) _
                                     & ":L" & CStr(RowCtr)) _
                                     .Attr.Format = KoteiFormat
                        End If
                        ' The unit label is shown only beside a nonzero amount. The test reads the
                        ' column through the row indexer and NDec instead of the typed property,
                        ' which is not called when the amount is null.
                        If NDec(.Item(Index)("KyakuchuKanjoToukiKingaku")) <> 0 Then
                            exl.Cell("M" & CStr(RowCtr)).Value = customInfo.Tanni
                            exl.Cell("M" & CStr(RowCtr)).Attr.PosHorz = ExcelCreator.xlPosHorz.General
                        End If

                        ' The note text in O is written on every footnote row, with no null or
                        ' empty check of its own.
                        exl.Cell("O" & CStr(RowCtr)).Value = .Item(Index).KyakuchuChui
                        exl.Cell("O" & CStr(RowCtr)).Attr.PosHorz = ExcelCreator.xlPosHorz.General


                    Next

                End With
            End If

            ' The sheet is renamed only after all rows are written, inside the same With block.
            .SheetName = "貸借対照表"

        End With

    End Sub
#End Region

End Class
