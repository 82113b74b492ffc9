' Fills a comparison-style Excel sheet with two breakdown tables, selling and general
' administrative expenses first and inventory second, each under its own header block.
' SetHikakuHankanhiTanaoroshi writes the template header in rows 1 to 6 and calls SetHikakuMeisai
' for the first table. It then copies the header rows below that table, rewrites the copy as the
' inventory header and calls SetHikakuMeisai again. The two methods share the m_RowCnt field:
' SetHikakuMeisai leaves it one row past its last data row, and the caller reads it to place the
' second header. The HikakuKessanKoseihiKbn flag of the first output-style row picks the layout in
' both methods: columns A to O with bracketed amount groups when False, or A to K with
' composition-ratio columns when True.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Ks.UI.ServiceGateway

Partial Public Class ZaiKsKessanshoOutputEdit_exl
    Inherits ZaiFwEditBase

#Region " 定数定義 "

#Region " フォーマット定数定義 "
#End Region

#End Region

    ''' <summary>
    ''' 帳票比較用Excel出力(販経・棚卸の内訳)
    ''' </summary>
    ''' <param name="report">レポートエンジン</param>
    ''' <param name="customInfo">商品入出力情報</param>
    ''' <remarks></remarks>
    Private Sub SetHikakuHankanhiTanaoroshi(ByVal report As EngineBase, _
                          ByVal customInfo As ZaiKsKessanshoResultData)

        ' Reset before any rows are written; m_RowCnt only holds a usable position after
        ' SetHikakuMeisai has run and set it below.
        m_RowCnt = 0

        ' The report must be an EngineExcel; the cast fails for any other EngineBase.
        With CType(report, EngineExcel)

            Dim xls As ExcelCreator.XlsCreator = CType(report, EngineExcel).xlsCreator


            '金額形式を選択した場合。
            Dim KingakuStartRow As Integer = 0
            '計算用2004/02/02
            Dim KingakuEndRow As Integer

            ' 帳票ヘッダー部分をコピー
            If customInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn = False Then

                ' Row 0 of both M_ZaiOutputStyle and M_ZaiKessansho is read directly, so each
                ' table needs at least one row. A3 holds the client name in both layouts; only the
                ' right-hand date column and the unit columns differ between the branches.
                xls.Cell("A3").Value = customInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName
                xls.Cell("A3").Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHLeft

                ' 作成基準
                xls.Cell("O3").Value = Ji + Me.ChangeGannen(customInfo.FromNendo)
                ' Ji and Itaru are prefixed to the from and to periods after ChangeGannen converts
                ' them; both sit right-aligned in O, the last column of this 15-column layout.
                xls.Cell("O3").Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHRight
                xls.Cell("O4").Value = Itaru + Me.ChangeGannen(customInfo.ToNendo)
                xls.Cell("O4").Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHRight
                ' Only 0 and 1 are handled; any other ZenkiOutputKingaku leaves I5 as the template
                ' has it.
                If customInfo.KessanshoShiji.ZenkiOutputKingaku = 0 Then
                    xls.Cell("I5").Value = ZenkihiTitleZenKi
                    xls.Cell("I5").Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHCenterAcrossSel
                ElseIf customInfo.KessanshoShiji.ZenkiOutputKingaku = 1 Then
                    xls.Cell("I5").Value = ZenkihiTitleZenNenDouGetu
                    xls.Cell("I5").Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHCenterAcrossSel
                End If


                ' The unit text goes in the right-hand cell of each three-column amount group
                ' (F:H, I:K, L:N), the groups SetHikakuMeisai fills with the current, prior and
                ' change amounts.
                xls.Cell("H6").Value = customInfo.Tanni
                xls.Cell("H6").Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHRight
                xls.Cell("K6").Value = customInfo.Tanni
                xls.Cell("K6").Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHRight
                xls.Cell("N6").Value = customInfo.Tanni
                xls.Cell("N6").Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHRight

                'A3セル・作成期、〆日名称
            ElseIf customInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn = True Then

                ' Same content as the other branch, but the right edge is column K because this
                ' layout stops there.
                xls.Cell("A3").Value = customInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName
                xls.Cell("A3").Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHLeft

                ' 作成基準
                xls.Cell("K3").Value = Ji + Me.ChangeGannen(customInfo.FromNendo)
                xls.Cell("K3").Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHRight
                xls.Cell("K4").Value = Itaru + Me.ChangeGannen(customInfo.ToNendo)
                xls.Cell("K4").Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHRight

                ' As in the other branch, a ZenkiOutputKingaku other than 0 or 1 leaves H5
                ' unchanged.
                If customInfo.KessanshoShiji.ZenkiOutputKingaku = 0 Then
                    xls.Cell("H5").Value = ZenkihiTitleZenKi
                    xls.Cell("H5").Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHCenterAcrossSel
                ElseIf customInfo.KessanshoShiji.ZenkiOutputKingaku = 1 Then
                    xls.Cell("H5").Value = ZenkihiTitleZenNenDouGetu
                    xls.Cell("H5").Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHCenterAcrossSel
                End If
                'ヘッダー部分ここまで。ユーザ指定名は、18行目の日付、単位の所以外は、ここまで。

                xls.Cell("F6").Value = customInfo.Tanni
                ' F, H and J hold the current, prior and change amounts in this layout, so each of
                ' them gets the unit label.
                xls.Cell("F6").Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHRight
                xls.Cell("H6").Value = customInfo.Tanni
                xls.Cell("H6").Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHRight
                xls.Cell("J6").Value = customInfo.Tanni
                xls.Cell("J6").Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHRight

            End If

            'Excelの次のタイトル行までコピー
            KingakuStartRow = 6


            'Excelの次のタイトル行までコピー
            ' 販経内訳部分
            SetHikakuMeisai(report, customInfo.HankanhiDs.C_ZaiKessanshoZandaka, KingakuStartRow, customInfo)


            ' SetHikakuMeisai writes its first row at KingakuStartRow + 1, row 7, so the template
            ' header keeps rows 1 to 6. On return m_RowCnt is one past the last data row: with 3
            ' expense rows the data fills rows 7 to 9 and KingakuEndRow becomes 10; with an empty
            ' table it becomes 7.
            KingakuEndRow = m_RowCnt

            ' 帳票ヘッダー部分をコピー
            xls.RowCopy(0, KingakuEndRow)
            ' RowCopy is used with zero-based row numbers: the height step below pairs copy target
            ' KingakuEndRow with cell row KingakuEndRow + 1, and source 0 with A1. So header rows
            ' 1 to 6 land in cell rows End+1 to End+6, and cell row End, row 10 in the example,
            ' gets nothing from this method.
            xls.RowCopy(1, KingakuEndRow + 1)
            xls.RowCopy(2, KingakuEndRow + 2)
            xls.RowCopy(3, KingakuEndRow + 3)
            xls.RowCopy(4, KingakuEndRow + 4)
            xls.RowCopy(5, KingakuEndRow + 5)

            '行の高さを元に戻します。
            CType(report, EngineExcel).xlsCreator.Cell("A" & (KingakuEndRow + 1).ToString).RowHeight2 = CType(report, EngineExcel).xlsCreator.Cell("A1").RowHeight2
            ' Each copied row takes the height of its template row, A1 to A6 onto cell rows
            ' KingakuEndRow+1 to KingakuEndRow+6.
            CType(report, EngineExcel).xlsCreator.Cell("A" & (KingakuEndRow + 2).ToString).RowHeight2 = CType(report, EngineExcel).xlsCreator.Cell("A2").RowHeight2
            CType(report, EngineExcel).xlsCreator.Cell("A" & (KingakuEndRow + 3).ToString).RowHeight2 = CType(report, EngineExcel).xlsCreator.Cell("A3").RowHeight2
            CType(report, EngineExcel).xlsCreator.Cell("A" & (KingakuEndRow + 4).ToString).RowHeight2 = CType(report, EngineExcel).xlsCreator.Cell("A4").RowHeight2
            CType(report, EngineExcel).xlsCreator.Cell("A" & (KingakuEndRow + 5).ToString).RowHeight2 = CType(report, EngineExcel).xlsCreator.Cell("A5").RowHeight2
            CType(report, EngineExcel).xlsCreator.Cell("A" & (KingakuEndRow + 6).ToString).RowHeight2 = CType(report, EngineExcel).xlsCreator.Cell("A6").RowHeight2

            ' Removes zero-based row End+3, which is cell row End+4 and holds the copy of template
            ' row 4 with the to-period. The rows below move up one, so the second header spans
            ' cell rows End+1 to End+5 with the unit row last (11 to 15 in the example). Cell row
            ' End+1 keeps the copied title cell, which is overwritten below with the inventory
            ' title.
            xls.RowDelete(KingakuEndRow + 3, 1)

            If customInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn = False Then

                ' Cell row End+3 now holds the copy of row 3. It gets a thick top border across
                ' the full width of the layout: to O here and to K in the other branch.
                CType(report, EngineExcel).LineSetting("A" & (KingakuEndRow + 3).ToString & ":O" & (KingakuEndRow + 3).ToString, FwkConst.LinePosition.xlPosTop, FwkConst.xlLineStyle.xlThick, 8)
                ' Joint is turned off across the row before the client name and the date are
                ' written into its first and last columns below.
                xls.Cell("A" & (KingakuEndRow + 3).ToString & ":O" & (KingakuEndRow + 3).ToString).Attr.Joint = False

            Else
                CType(report, EngineExcel).LineSetting("A" & (KingakuEndRow + 3).ToString & ":K" & (KingakuEndRow + 3).ToString, FwkConst.LinePosition.xlPosTop, FwkConst.xlLineStyle.xlThick, 8)
                xls.Cell("A" & (KingakuEndRow + 3).ToString & ":K" & (KingakuEndRow + 3).ToString).Attr.Joint = False

            End If

            'A9セルに内容を設定
            xls.Cell("A" & (KingakuEndRow + 1).ToString).Value = " 棚卸資産の内訳比較表 "

            ' A9セルを中央揃えに
            xls.Cell("A" & (KingakuEndRow + 1).ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHCenterAcrossSel


            ' The copied row 3 keeps the client name in A. Its right end gets the to-period
            ' followed by GenZai, replacing the from-period that the first header showed there.
            xls.Cell("A" & (KingakuEndRow + 3).ToString).Value = customInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName
            xls.Cell("A" & (KingakuEndRow + 3).ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHLeft

            If customInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn = False Then

                ' The right edge follows the layout: O for the 15-column form, K for the
                ' composition-ratio form.
                xls.Cell("O" & (KingakuEndRow + 3).ToString).Value = ChangeGannen(customInfo.ToNendo) & GenZai
                xls.Cell("O" & (KingakuEndRow + 3).ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHRight

            Else
                xls.Cell("K" & (KingakuEndRow + 3).ToString).Value = ChangeGannen(customInfo.ToNendo) & GenZai
                xls.Cell("K" & (KingakuEndRow + 3).ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHRight

            End If

            'Excelの次のタイトル行までコピー
            KingakuStartRow = KingakuEndRow + 5

            ' 棚卸資産の部分
            SetHikakuMeisai(report, customInfo.TanaoroshiDs.C_ZaiKessanshoZandaka, KingakuStartRow, customInfo)

            ' Inventory data was written from cell row End+6, directly under the copied unit row
            ' (row 16 in the example). This method does not read m_RowCnt after the second call.
            xls.SheetName = "販売費及び一般管理費・棚卸資産の内訳"

        End With

    End Sub

    ''' <summary>
    ''' 比較用内訳データ出力
    ''' </summary>
    ''' <param name="report">レポートエンジン</param>
    ''' <param name="dataSource">印刷データ</param>
    ''' <param name="rowIdx">現在行</param>
    ''' <remarks></remarks>
    Private Sub SetHikakuMeisai(ByVal report As EngineBase, _
                          ByVal dataSource As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaDataTable, _
                          ByVal rowIdx As Integer, _
                          ByVal customInfo As ZaiKsKessanshoResultData)

        ' rowIdx is passed ByVal, so advancing it here does not move the caller's variable; the
        ' caller learns the end position only through m_RowCnt.
        With CType(report, EngineExcel)
            Dim xls As ExcelCreator.XlsCreator = CType(report, EngineExcel).xlsCreator
            Dim i As Integer = 0

            ' Each record takes one sheet row. rowIdx is advanced before writing, so the first
            ' record lands one row below the value passed in; an empty table writes nothing.
            For i = 0 To dataSource.Count - 1
                rowIdx = rowIdx + 1
                ' NameOutPutPos 0 puts the name in the merged B:D block with brackets in A and E.
                ' Any other value picks among C, C:E, B:E and A:E by the GetByte length of NameL.
                If dataSource(i).NameOutPutPos = 0 Then

                    ' At 20 bytes or less Fill alignment is used; longer names are centred across
                    ' the selection and also get Fit.
                    If Me.GetByte(dataSource(i).NameL) <= 20 Then

                        xls.Cell("B" & rowIdx.ToString & ":" & "D" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHFill

                    Else
                        xls.Cell("B" & rowIdx.ToString & ":" & "D" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHCenterAcrossSel
                        xls.Cell("B" & rowIdx.ToString & ":" & "D" & rowIdx.ToString).Attr.Fit = True
                    End If
                    xls.Cell("B" & rowIdx.ToString & ":" & "D" & rowIdx.ToString).Value = dataSource(i).NameL
                    xls.Cell("B" & rowIdx.ToString & ":" & "D" & rowIdx.ToString).Attr.Joint = True

                    'データの名称が16Byte以下の時
                ElseIf Me.GetByte(dataSource(i).NameL) < 17 Then
                    ' Names under 17 bytes go into C alone; their brackets are written into B and
                    ' D in the second block below.
                    xls.Cell("C" & rowIdx.ToString).Value = dataSource(i).NameL
                    xls.Cell("C" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHFill
                    'データの名称 16< <= 20Byteの時
                ElseIf (Me.GetByte(dataSource(i).NameL) > 16 And Me.GetByte(dataSource(i).NameL) < 21) Then
                    ' With NameKakkoKbn "0" the name alone goes into merged C:E, using Fill up to
                    ' 18 bytes and centring at 19 or 20. Other codes join the GetMeishoKakkoF and
                    ' GetMeishoKakkoR text to the name and use the wider B:E block. For example, a
                    ' 19-byte name with code "0" is centred in C:E, while with code "1" it spans
                    ' B:E.
                    If "0".Equals(dataSource(i).NameKakkoKbn) Then
                        If Me.GetByte(dataSource(i).NameL) <= 18 Then
                            xls.Cell("C" & rowIdx.ToString & ":" & "E" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHFill
                        Else
                            xls.Cell("C" & rowIdx.ToString & ":" & "E" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHCenterAcrossSel
                        End If
                        xls.Cell("C" & rowIdx.ToString & ":" & "E" & rowIdx.ToString).Value = dataSource(i).NameL
                        xls.Cell("C" & rowIdx.ToString & ":" & "E" & rowIdx.ToString).Attr.Joint = True

                    Else
                        xls.Cell("B" & rowIdx.ToString & ":" & "E" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHCenterAcrossSel
                        xls.Cell("B" & rowIdx.ToString & ":" & "E" & rowIdx.ToString).Value = Me.GetMeishoKakkoF(dataSource(i).NameKakkoKbn) + dataSource(i).NameL + Me.GetMeishoKakkoR(dataSource(i).NameKakkoKbn)
                        xls.Cell("B" & rowIdx.ToString & ":" & "E" & rowIdx.ToString).Attr.Joint = True

                    End If
                    'データの名称が20Byteより大きい時
                ElseIf Me.GetByte(dataSource(i).NameL) > 20 Then
                    ' Names over 20 bytes always use A:E, and the value written after this block
                    ' always includes the GetMeishoKakkoF and GetMeishoKakkoR text. With code "0"
                    ' the name uses Fill up to 24 bytes and is centred with Fit above that. With
                    ' other codes it is always centred, with Fit only above 22 bytes, so a 22-byte
                    ' bracketed name gets no Fit and a 23-byte one does.
                    If "0".Equals(dataSource(i).NameKakkoKbn) Then
                        If Me.GetByte(dataSource(i).NameL) <= 24 Then
                            xls.Cell("A" & rowIdx.ToString & ":" & "E" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHFill
                        Else
                            xls.Cell("A" & rowIdx.ToString & ":" & "E" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHCenterAcrossSel
                            xls.Cell("A" & rowIdx.ToString & ":" & "E" & rowIdx.ToString).Attr.Fit = True
                        End If
                    Else
                        If 21 <= Me.GetByte(dataSource(i).NameL) AndAlso Me.GetByte(dataSource(i).NameL) <= 22 Then
                            xls.Cell("A" & rowIdx.ToString & ":" & "E" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHCenterAcrossSel
                        Else
                            xls.Cell("A" & rowIdx.ToString & ":" & "E" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHCenterAcrossSel
                            xls.Cell("A" & rowIdx.ToString & ":" & "E" & rowIdx.ToString).Attr.Fit = True
                        End If
                    End If
                    xls.Cell("A" & rowIdx.ToString & ":" & "E" & rowIdx.ToString).Value = Me.GetMeishoKakkoF(dataSource(i).NameKakkoKbn) + dataSource(i).NameL + Me.GetMeishoKakkoR(dataSource(i).NameKakkoKbn)
                    xls.Cell("A" & rowIdx.ToString & ":" & "E" & rowIdx.ToString).Attr.Joint = True

                End If

                '名称のセルをCellに出力
                If dataSource(i).NameOutPutPos = 0 Then
                    ' This second pass puts bracket characters in their own cells only for the
                    ' NameOutPutPos 0 and under-17-byte cases; longer names already carry their
                    ' brackets inside the merged value. Codes 1, 2 and 3 pick the bracket pair;
                    ' any other code writes nothing to A and E but still sets their alignment.
                    Select Case dataSource(i).NameKakkoKbn
                        Case "1"
                            xls.Cell("A" & rowIdx.ToString).Value = "【"
                            xls.Cell("E" & rowIdx.ToString).Value = "】"
                        Case "2"
                            xls.Cell("A" & rowIdx.ToString).Value = "〔"
                            xls.Cell("E" & rowIdx.ToString).Value = "〕"
                        Case "3"
                            xls.Cell("A" & rowIdx.ToString).Value = "（"
                            xls.Cell("E" & rowIdx.ToString).Value = "）"
                    End Select
                    ' 名称のカッコを設定する
                    xls.Cell("A" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHRight

                    xls.Cell("E" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHLeft

                ElseIf Me.GetByte(dataSource(i).NameL) < 17 Then

                    ' Here the bracket text comes from GetMeishoKakkoF and GetMeishoKakkoR rather
                    ' than the literal pairs above, flanking the name in C.
                    xls.Cell("B" & rowIdx.ToString).Value = Me.GetMeishoKakkoF(dataSource(i).NameKakkoKbn)
                    xls.Cell("B" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHRight
                    xls.Cell("D" & rowIdx.ToString).Value = Me.GetMeishoKakkoR(dataSource(i).NameKakkoKbn)
                    xls.Cell("D" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHLeft

                End If

                ' This is the same flag the caller used for the header, so the data columns line
                ' up with the unit labels written there.
                If customInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn = False Then

                    '金額のカッコを表示
                    Select Case dataSource(i).KingakuKakkoKbn
                        Case "1"
                            xls.Cell("F" & rowIdx.ToString).Value = "【"
                            xls.Cell("H" & rowIdx.ToString).Value = "】"
                            xls.Cell("I" & rowIdx.ToString).Value = "【"
                            xls.Cell("K" & rowIdx.ToString).Value = "】"
                            xls.Cell("L" & rowIdx.ToString).Value = "【"
                            xls.Cell("N" & rowIdx.ToString).Value = "】"

                            xls.Cell("F" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHRight
                            xls.Cell("H" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHLeft

                            xls.Cell("I" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHRight
                            xls.Cell("K" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHLeft

                            xls.Cell("L" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHRight
                            xls.Cell("N" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHLeft

                        Case "2"
                            xls.Cell("F" & rowIdx.ToString).Value = "〔"
                            xls.Cell("H" & rowIdx.ToString).Value = "〕"
                            xls.Cell("I" & rowIdx.ToString).Value = "〔"
                            xls.Cell("K" & rowIdx.ToString).Value = "〕"
                            xls.Cell("L" & rowIdx.ToString).Value = "〔"
                            xls.Cell("N" & rowIdx.ToString).Value = "〕"

                            xls.Cell("F" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHRight
                            xls.Cell("H" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHLeft

                            xls.Cell("I" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHRight
                            xls.Cell("K" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHLeft

                            xls.Cell("L" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHRight
                            xls.Cell("N" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHLeft

                        Case "3"
                            xls.Cell("F" & rowIdx.ToString).Value = "（"
                            xls.Cell("H" & rowIdx.ToString).Value = "）"
                            xls.Cell("I" & rowIdx.ToString).Value = "（"
                            xls.Cell("K" & rowIdx.ToString).Value = "）"
                            xls.Cell("L" & rowIdx.ToString).Value = "（"
                            xls.Cell("N" & rowIdx.ToString).Value = "）"

                            xls.Cell("F" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHRight
                            xls.Cell("H" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHLeft

                            xls.Cell("I" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHRight
                            xls.Cell("K" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHLeft

                            xls.Cell("L" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHRight
                            xls.Cell("N" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHLeft

                    End Select

                    ' 当期残高額
                    If dataSource(i).IsTokiZandakaNull() = False Then
                        ' A null amount is skipped, so the cell shows nothing rather than zero;
                        ' amounts that are present are right-aligned and formatted with
                        ' KoteiFormat.
                        xls.Cell("G" & rowIdx.ToString).Value = dataSource(i).TokiZandaka
                        xls.Cell("G" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHRight
                        xls.Cell("G" & rowIdx.ToString).Attr.Format = KoteiFormat
                    End If

                    ' 前期残高額
                    If dataSource(i).IsZenkiZandakaNull() = False Then
                        ' The prior amount goes in J and the change amount in M, the middle cells
                        ' of the groups whose right-hand cells K6 and N6 carry the unit label.
                        xls.Cell("J" & rowIdx.ToString).Value = dataSource(i).ZenkiZandaka
                        xls.Cell("J" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHRight
                        xls.Cell("J" & rowIdx.ToString).Attr.Format = KoteiFormat
                    End If

                    ' 前期比増減額
                    If dataSource(i).IsZenkihiZogenkakuNull() = False Then
                        xls.Cell("M" & rowIdx.ToString).Value = dataSource(i).ZenkihiZogenkaku
                        xls.Cell("M" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHRight
                        xls.Cell("M" & rowIdx.ToString).Attr.Format = KoteiFormat
                    End If


                    ' 前期比
                    xls.Cell("O" & rowIdx.ToString).Value = dataSource(i).ZenkiHi
                    ' The ratio goes in O, the last column, with alignment only and no number
                    ' format set here.
                    xls.Cell("O" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHRight

                    '下線をつける行数の算出
                    Select Case dataSource(i).KasenKbnL
                        ' KasenKbnL sets the top border over the whole row A:O: 0 for none, 1 for
                        ' a hairline, 2 for a thick line; other values leave it as it is.
                        Case "0"
                            .LineSetting("A" & rowIdx.ToString & ":" & "O" & rowIdx.ToString, FwkConst.LinePosition.xlPosTop, FwkConst.xlLineStyle.xlNone, 8)
                        Case "1"
                            .LineSetting("A" & rowIdx.ToString & ":" & "O" & rowIdx.ToString, FwkConst.LinePosition.xlPosTop, FwkConst.xlLineStyle.xlHairline, 8)

                        Case "2"
                            .LineSetting("A" & rowIdx.ToString & ":" & "O" & rowIdx.ToString, FwkConst.LinePosition.xlPosTop, FwkConst.xlLineStyle.xlThick, 8)
                    End Select
                    ' Vertical rules are drawn on every row: thick on the outer left of A and the
                    ' right of O, and hairlines after the name block (E) and after each amount
                    ' group (H, K, N).
                    .LineSetting("A" & rowIdx.ToString, FwkConst.LinePosition.xlPosLeft, FwkConst.xlLineStyle.xlThick, 8)
                    .LineSetting("E" & rowIdx.ToString, FwkConst.LinePosition.xlPosRight, FwkConst.xlLineStyle.xlHairline, 8)
                    .LineSetting("H" & rowIdx.ToString, FwkConst.LinePosition.xlPosRight, FwkConst.xlLineStyle.xlHairline, 8)
                    .LineSetting("K" & rowIdx.ToString, FwkConst.LinePosition.xlPosRight, FwkConst.xlLineStyle.xlHairline, 8)
                    .LineSetting("N" & rowIdx.ToString, FwkConst.LinePosition.xlPosRight, FwkConst.xlLineStyle.xlHairline, 8)
                    .LineSetting("O" & rowIdx.ToString, FwkConst.LinePosition.xlPosRight, FwkConst.xlLineStyle.xlThick, 8)

                ElseIf customInfo.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanKoseihiKbn = True Then


                    ' 当期残高額
                    If dataSource(i).IsTokiZandakaNull() = False Then
                        ' In this layout the amounts sit in F, H and J with their ratios beside
                        ' them, and there are no amount bracket cells.
                        xls.Cell("F" & rowIdx.ToString).Value = dataSource(i).TokiZandaka
                        xls.Cell("F" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHRight
                        xls.Cell("F" & rowIdx.ToString).Attr.Format = KoteiFormat
                    End If

                    '当期構成比

                    xls.Cell("G" & rowIdx.ToString).Value = dataSource(i).TokiKoseihi
                    ' The current-period ratio is written as it comes, with right alignment and no
                    ' number format.
                    xls.Cell("G" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHRight

                    ' 前期残高額
                    If dataSource(i).IsZenkiZandakaNull() = False Then
                        xls.Cell("H" & rowIdx.ToString).Value = dataSource(i).ZenkiZandaka
                        xls.Cell("H" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHRight
                        xls.Cell("H" & rowIdx.ToString).Attr.Format = KoteiFormat
                    End If

                    '前期構成比
                    xls.Cell("I" & rowIdx.ToString).Value = dataSource(i).ZenkiKoseihi
                    xls.Cell("I" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHRight

                    ' 前期比増減額
                    If dataSource(i).IsZenkihiZogenkakuNull() = False Then
                        ' The change amount goes in J, under the J6 unit label; the ratio after it
                        ' goes in K, the thick-ruled last column.
                        xls.Cell("J" & rowIdx.ToString).Value = dataSource(i).ZenkihiZogenkaku
                        xls.Cell("J" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHRight
                        xls.Cell("J" & rowIdx.ToString).Attr.Format = KoteiFormat
                    End If


                    ' 前期比
                    xls.Cell("K" & rowIdx.ToString).Value = dataSource(i).ZenkiHi
                    xls.Cell("K" & rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.xlPosHRight

                    '下線をつける行数の算出
                    Select Case dataSource(i).KasenKbnL
                        ' Same border codes as the other layout, but spanning A:K.
                        Case "0"
                            .LineSetting("A" & rowIdx.ToString & ":" & "K" & rowIdx.ToString, FwkConst.LinePosition.xlPosTop, FwkConst.xlLineStyle.xlNone, 8)
                        Case "1"
                            .LineSetting("A" & rowIdx.ToString & ":" & "K" & rowIdx.ToString, FwkConst.LinePosition.xlPosTop, FwkConst.xlLineStyle.xlHairline, 8)

                        Case "2"
                            .LineSetting("A" & rowIdx.ToString & ":" & "K" & rowIdx.ToString, FwkConst.LinePosition.xlPosTop, FwkConst.xlLineStyle.xlThick, 8)
                    End Select
                    ' Every column from E to J gets a hairline on its right because each value and
                    ' ratio has its own column; K closes the frame with a thick line.
                    .LineSetting("A" & rowIdx.ToString, FwkConst.LinePosition.xlPosLeft, FwkConst.xlLineStyle.xlThick, 8)
                    .LineSetting("E" & rowIdx.ToString, FwkConst.LinePosition.xlPosRight, FwkConst.xlLineStyle.xlHairline, 8)
                    .LineSetting("F" & rowIdx.ToString, FwkConst.LinePosition.xlPosRight, FwkConst.xlLineStyle.xlHairline, 8)
                    .LineSetting("G" & rowIdx.ToString, FwkConst.LinePosition.xlPosRight, FwkConst.xlLineStyle.xlHairline, 8)
                    .LineSetting("H" & rowIdx.ToString, FwkConst.LinePosition.xlPosRight, FwkConst.xlLineStyle.xlHairline, 8)
                    .LineSetting("I" & rowIdx.ToString, FwkConst.LinePosition.xlPosRight, FwkConst.xlLineStyle.xlHairline, 8)
                    .LineSetting("J" & rowIdx.ToString, FwkConst.LinePosition.xlPosRight, FwkConst.xlLineStyle.xlHairline, 8)
                    .LineSetting("K" & rowIdx.ToString, FwkConst.LinePosition.xlPosRight, FwkConst.xlLineStyle.xlThick, 8)

                End If

            Next i

            ' 現在行を確保
            m_RowCnt = rowIdx + 1

        End With

    End Sub


End Class
