' Supports the project balance entry form: it jumps to a row by a typed account code, sets the
' Enter direction on the Rengetsu sheet, copies sheet cells back into the C_ZaiProjectGokeiZandaka
' table and detects unsaved edits. It works with two sheets. The Tsuki sheet holds one month's
' columns per row, and the Rengetsu sheet holds twelve month columns plus column 15. Whichever
' grid is visible decides which sheet the jump moves on. The jump and both write methods assume
' that sheet row i and table row i hold the same account, so the sheets must be filled in table
' order. sheetDataPattern picks the dataset fields the cells map to, and sheetDrawPattern picks
' the column the cursor lands on.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmZaiPjZandakaInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "定数"
    'プロジェクト決算月
#End Region

#Region "変数定義"

    '月別用退避情報

    '仕訳画面遷移情報

#End Region

#Region "メソッド"
    ''' <summary>
    ''' 頭出し科目コード入力による該当行への移動
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SearchAtamaDashiKamokuCode()
        Dim drKamokuZandaka() As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow
        Dim KamokuCode As String
        Dim moveRowNo As Integer
        Dim viewPosition As Position = Nothing
        Dim targetSheet As JalnorexSheetEx = Nothing
        Dim viewStartPosition As Position
        Dim drZandaka As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow
        Dim i As Integer
        Dim tsukiActivePosition As Position
        ' Runs only when a code is typed and the table has rows. The input box is cleared at the
        ' end even when no cell was moved.
        If uclAtamadashiKamokuCode.Text.Equals(String.Empty) = False AndAlso
           IsNothing(cKamokuZandakaData) = False AndAlso
           0 < cKamokuZandakaData.C_ZaiProjectGokeiZandaka.Count Then

            ' The filter keeps rows whose GokeiCodeChar sorts at or after the typed code, ordered
            ' by code, so the first hit is the nearest code not before it: typing "5" against "3",
            ' "51" and "6" picks "51".
            KamokuCode = uclAtamadashiKamokuCode.Text

            'データセットから該当するデータを抽出。※該当科目コードのデータがあればそこから表示したい為。
            drKamokuZandaka = CType(cKamokuZandakaData.C_ZaiProjectGokeiZandaka.Select(String.Format("'{0}' <= GokeiCodeChar", KamokuCode), "GokeiCodeChar"),
                                                                        CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow())

            '該当科目コードのデータがない場合は、非表示の行会計がある可能性があるため、データの最後の行に移動する
            If drKamokuZandaka.Length = 0 Then
                ' The table was checked to be non-empty above, so Count - 1 is never negative.
                moveRowNo = cKamokuZandakaData.C_ZaiProjectGokeiZandaka.Count - 1
            Else
                ' Select returns rows, not positions, so the first hit's GokeiNaibuID is looked up
                ' in table order to get the row index used on the sheet.
                For i = 0 To cKamokuZandakaData.C_ZaiProjectGokeiZandaka.Count - 1
                    drZandaka = cKamokuZandakaData.C_ZaiProjectGokeiZandaka(i)

                    If drKamokuZandaka(0).GokeiNaibuID = drZandaka.GokeiNaibuID Then
                        moveRowNo = i

                        Exit For
                    End If
                Next
            End If

            'シート整理（月別・決算仕訳)
            If dgdProjectKamokuZandakaTsuki.Visible = True Then
                ' The Tsuki sheet is checked first, so it wins when both grids are visible. When
                ' it has no active cell yet, the cursor goes to column 0 of the target row.
                targetSheet = shtProjectKamokuZandakaTsuki

                'Jan 2012 add start.
                tsukiActivePosition = shtProjectKamokuZandakaTsuki.ActivePosition
                'Jan 2012 add end.
                If tsukiActivePosition.IsEmpty Then
                    'Jan 2012 add start.
                    viewPosition = New Position(0, moveRowNo)
                    'Jan 2012 add end.
                Else
                    ' With an active cell, the column is 4 for draw patterns 1 and 3 and 2 for
                    ' pattern 2. When the target is miseiKojiRow, the cursor shifts one row: to
                    ' row 1 if the target is row 0, otherwise to the row above, so target 7 with
                    ' miseiKojiRow 7 lands on row 6.
                    If sheetDrawPattern = 1 OrElse sheetDrawPattern = 3 Then
                        'Jan 2012 add start.
                        If miseiKojiRow = moveRowNo Then
                            If moveRowNo = 0 Then
                                viewPosition = New Position(4, (moveRowNo + 1))
                            Else
                                viewPosition = New Position(4, (moveRowNo - 1))
                            End If
                        Else
                            viewPosition = New Position(4, moveRowNo)
                        End If

                        'Jan 2012 add end.
                    ElseIf sheetDrawPattern = 2 Then
                        'Jan 2012 add start.
                        If miseiKojiRow = moveRowNo Then
                            If moveRowNo = 0 Then
                                viewPosition = New Position(2, (moveRowNo + 1))
                            Else
                                viewPosition = New Position(2, (moveRowNo - 1))
                            End If
                        Else
                            viewPosition = New Position(2, moveRowNo)
                        End If

                        'Jan 2012 add end.
                    End If
                End If

            ElseIf dgdProjectKamokuZandakaRengetsu.Visible = True Then
                ' Same rules as the Tsuki sheet, but column 2 is used whenever a cell is active
                ' and no draw pattern is checked.
                targetSheet = shtProjectKamokuZandakaRengetsu

                If shtProjectKamokuZandakaRengetsu.ActivePosition.IsEmpty Then
                    viewPosition = New Position(0, moveRowNo)
                Else
                    'Jan 2012 add start.
                    If miseiKojiRow = moveRowNo Then
                        If moveRowNo = 0 Then
                            viewPosition = New Position(2, (moveRowNo + 1))
                        Else
                            viewPosition = New Position(2, (moveRowNo - 1))
                        End If
                    Else
                        viewPosition = New Position(2, moveRowNo)
                    End If

                    'Jan 2012 add end.
                End If
            End If

            '移動
            If Not viewPosition.IsEmpty Then
                viewStartPosition = viewPosition
                'add start 20130312
                '先頭行の場合、行見出の関係でイベントがうまくいかないのでそこをケア。
                If moveRowNo = 0 Then
                    ' For a row-0 target the scroll anchor is row 0 of the same column. This keeps
                    ' the top row in view even when the miseiKojiRow shift put the cursor on row
                    ' 1.
                    viewStartPosition = New Position(viewPosition.Column, 0)
                End If
                'add end 20130312

                '先頭行の場合、行見出の関係でイベントがうまくいかないのでそこをケア。
                Call ZaiFw2GridUtility.ScrollTopLeft(targetSheet, viewStartPosition)

                ' Scrolling runs before activation so the chosen cell is already on screen when it
                ' becomes active and receives focus.
                targetSheet.ActivePosition = viewPosition
                targetSheet.Focus()
            End If

            'Jan 2012 add start.
            '頭出しコードの後で入力値をクリア。
            uclAtamadashiKamokuCode.Text = String.Empty

            'Jan 2012 add end.
        End If
    End Sub

    ''' <summary>
    ''' 月別入力時のカーソル移動設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CursorIdoSettei()
        ' Applies only while both the setting panel and the Rengetsu grid are shown.
        ' optCursorIdoSettei0 makes Enter move right, and any other choice makes it move down;
        ' only the direction differs between the two branches.
        If pnlCursorIdoSettei.Visible = True AndAlso
           dgdProjectKamokuZandakaRengetsu.Visible = True Then
            If optCursorIdoSettei0.Checked Then
                shtProjectKamokuZandakaRengetsu.EnterMoveDirection = JalnorexSheetEx.Direction.Right
                shtProjectKamokuZandakaRengetsu.Controller.IsFocusMoveOnEnter = False
            Else
                shtProjectKamokuZandakaRengetsu.EnterMoveDirection = JalnorexSheetEx.Direction.Down
                shtProjectKamokuZandakaRengetsu.Controller.IsFocusMoveOnEnter = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' 月別と決算仕訳のシートに入力された値をデータセットに書き込み
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub WriteTsukiToCZaiKamokuZandaka()

        '一件もデータが存在しないときは処理をしない
        If IsNothing(shtProjectKamokuZandakaTsuki(0, 0).Value) = True Then
            Exit Sub
        End If

        ' Row i of the sheet is written to row i of the table, so MaxRows must not exceed the
        ' table's row count.
        For i As Integer = 0 To shtProjectKamokuZandakaTsuki.MaxRows - 1

            ' Pattern 1 stores only column 4, as KishuZandaka. Patterns 2 and 3 store columns 2, 3
            ' and 4 in month-numbered debit, credit and balance fields. Pattern 2 uses month
            ' shiwakeInputKaishiTsukisu - 1, so a value of 4 writes KarikataHasseiGaku3,
            ' KashikataHasseiGaku3 and Zandaka3. Pattern 3 uses the month GetTsukisu returns for
            ' uclKeikaTsuki. Any other pattern writes nothing.
            Dim drKamokuZandaka As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow = cKamokuZandakaData.C_ZaiProjectGokeiZandaka(i)

            '取得用を用いると明細が非表示になったときに値をみつけることができないため、
            '日付とかで行っていた方法は使えない。
            If sheetDataPattern = 1 Then
                'データセットに順に書き込み
                drKamokuZandaka("KishuZandaka") = shtProjectKamokuZandakaTsuki.GetDBValue(New Position(4, i))                 '前期繰越残高

            ElseIf sheetDataPattern = 2 Then
                'データセットに順に書き込み
                drKamokuZandaka("KarikataHasseiGaku" & CStr(shiwakeInputKaishiTsukisu - 1)) = shtProjectKamokuZandakaTsuki.GetDBValue(New Position(2, i))   '発生額
                drKamokuZandaka("KashikataHasseiGaku" & CStr(shiwakeInputKaishiTsukisu - 1)) = shtProjectKamokuZandakaTsuki.GetDBValue(New Position(3, i))   '発生額
                drKamokuZandaka("Zandaka" & CStr(shiwakeInputKaishiTsukisu - 1)) = shtProjectKamokuZandakaTsuki.GetDBValue(New Position(4, i))       '残高

            ElseIf sheetDataPattern = 3 Then
                'データセットに順に書き込み
                drKamokuZandaka("KarikataHasseiGaku" & CStr(GetTsukisu(uclKeikaTsuki.Value))) = shtProjectKamokuZandakaTsuki.GetDBValue(New Position(2, i))   '発生額
                drKamokuZandaka("KashikataHasseiGaku" & CStr(GetTsukisu(uclKeikaTsuki.Value))) = shtProjectKamokuZandakaTsuki.GetDBValue(New Position(3, i))   '発生額
                drKamokuZandaka("Zandaka" & CStr(GetTsukisu(uclKeikaTsuki.Value))) = shtProjectKamokuZandakaTsuki.GetDBValue(New Position(4, i))       '残高

            End If

        Next

    End Sub

    ''' <summary>
    ''' 月別のシートに入力された値をデータセットに書き込み
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub WriteRengetsuToCZaiKamokuZandaka()

        '一件もデータが存在しないときは処理をしない
        If IsNothing(shtProjectKamokuZandakaRengetsu(0, 0).Value) = True Then
            Exit Sub
        End If

        ' Same row-for-row pairing as the Tsuki write, so the table must have at least MaxRows
        ' rows.
        For i As Integer = 0 To shtProjectKamokuZandakaRengetsu.MaxRows - 1

            ' Column 2 goes to KishuZandaka for every pattern, including patterns outside 1 to 4.
            Dim drKamokuZandaka As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow = cKamokuZandakaData.C_ZaiProjectGokeiZandaka(i)

            '月別のシートに入力された値をデータセットに書き込み
            drKamokuZandaka("KishuZandaka") = shtProjectKamokuZandakaRengetsu.GetDBValue(New Position(2, i))   '前期繰越残高

            ' Patterns 1 and 3 store month columns 3 to 14 as HasseiGaku1 to HasseiGaku12.
            ' Patterns 2 and 4 store them as Zandaka1 to Zandaka12. Column j + 3 maps to month j +
            ' 1, so column 5 is month 3. Disabled month columns are skipped, which leaves their
            ' dataset values unchanged.
            If sheetDataPattern = 1 OrElse sheetDataPattern = 3 Then
                'データセットに順に書き込み
                For j As Integer = 0 To 11
                    If shtProjectKamokuZandakaRengetsu.Columns(3 + j).Enabled = True Then
                        drKamokuZandaka("HasseiGaku" & CStr(j + 1)) = shtProjectKamokuZandakaRengetsu.GetDBValue(New Position(3 + j, i))   '発生額
                    End If
                Next
                ' Column 15 is written last into the KessanTsuki month, so it replaces whatever
                ' the matching month column wrote in the loop. For example, if KessanTsuki were 3,
                ' column 15 would overwrite the value just taken from column 5.
                drKamokuZandaka("HasseiGaku" & CStr(KessanTsuki)) = shtProjectKamokuZandakaRengetsu.GetDBValue(New Position(15, i))            '決算仕訳
            ElseIf sheetDataPattern = 2 OrElse sheetDataPattern = 4 Then
                'データセットに順に書き込み
                For j As Integer = 0 To 11
                    If shtProjectKamokuZandakaRengetsu.Columns(3 + j).Enabled = True Then
                        drKamokuZandaka("Zandaka" & CStr(j + 1)) = shtProjectKamokuZandakaRengetsu.GetDBValue(New Position(3 + j, i))     '残高
                    End If
                Next
                ' As in the HasseiGaku branch, column 15 replaces the Zandaka value for the
                ' KessanTsuki month written by the loop.
                drKamokuZandaka("Zandaka" & CStr(KessanTsuki)) = shtProjectKamokuZandakaRengetsu.GetDBValue(New Position(15, i))        '決算仕訳 
            End If
        Next

    End Sub

    ''' <summary>
    ''' Reports an edit on the Tsuki sheet when, in any row, column 2, 3 or 4 differs after NDec
    ''' conversion from column 5, 6 or 7 respectively. The first difference returns True. Unlike the
    ''' write method it has no empty-sheet guard, and it returns False when MaxRows is 0.
    ''' </summary>
    Private Function IsModifiedTsuki() As Boolean

        With shtProjectKamokuZandakaTsuki
            For i As Integer = 0 To .MaxRows - 1
                For ii As Integer = 0 To 2
                    If NDec(.data(2 + ii, i).value) <> NDec(.data(5 + ii, i).value) Then
                        Return True
                    End If
                Next
            Next
        End With
        Return False
    End Function

    ''' <summary>
    ''' Compares the Rengetsu sheet with the saved arrays: column 2 with rengetsuKishuZandakaTaihi,
    ''' month columns 3 to 14 with rengetsuDataTaihi (indexed month first, row second), and column
    ''' 15 with rengetsuKessanTsukiTaihi. Disabled month columns are ignored, as in
    ''' WriteRengetsuToCZaiKamokuZandaka. The first difference returns True.
    ''' </summary>
    Private Function IsModifiedRengetsu() As Boolean
        Dim row As Integer
        Dim column As Integer
        With shtProjectKamokuZandakaRengetsu

            For row = 0 To .MaxRows - 1

                If NDec(.Data(2, row).Value) <> NDec(rengetsuKishuZandakaTaihi(row)) Then
                    Return True
                End If

                For column = 0 To 11
                    If .Columns(3 + column).Enabled Then
                        If NDec(.Data(3 + column, row).Value) <> NDec(rengetsuDataTaihi(column, row)) Then
                            Return True
                        End If
                    End If
                Next

                If NDec(.Data(15, row).Value) <> NDec(rengetsuKessanTsukiTaihi(row)) Then
                    Return True
                End If
            Next
        End With
        Return False
    End Function


#End Region

End Class
