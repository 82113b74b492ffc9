' Fills the form's two balance sheets from the rows of
' cKamokuZandakaData.C_ZaiProjectGokeiZandaka: a single-month sheet and a twelve-month sheet,
' where sheet row N shows data row N. Both routines work in the same order: stop redraw, size and
' clear the sheet, copy row 0's formats to every row, write each row's values as sheetDataPattern
' chooses, and lock the work-in-progress row. They then call MiseiKojiShisyutsukinCalc and write
' that row again from the data. They share the fields sheetDataPattern and miseiKojiRow, and the
' twelve-month routine also refills three saved-value arrays on every draw. Both end by turning
' redraw back on and enabling the account code input.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Pj.Data

''' <summary>
''' プロジェクト残高入力
'''  * Class
''' </summary>
''' <remarks></remarks>
Partial Public Class frmZaiPjZandakaInput
    Inherits frmZaiFwFormBase

#Region "　メンバー　"

    ''' <summary>
    ''' 月次残高(期首残高)退避用配列
    ''' </summary>
    ''' <remarks></remarks>
    Private rengetsuKishuZandakaTaihi As Object()

    ''' <summary>
    ''' 月次残高(期末残高)退避用配列
    ''' </summary>
    ''' <remarks></remarks>
    Private rengetsuKessanTsukiTaihi As Object()

#End Region

#Region "　画面項目設定　"

#Region "　通常科目残高月別　"

    ''' <summary>
    ''' 通常科目残高月別データを描画します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DrawKamokuZandakaTsuki()

        'シートを描画させないようにするための処理
        If optInputMethod1.Checked = True Then
            ' This check applies only when input method 1 is selected. If NStr of the
            ' elapsed-month value gives Nothing, the method returns before anything is changed, so
            ' the sheet keeps its old contents and its Redraw setting.
            If IsNothing(NStr(uclKeikaTsuki.Value)) = True Then
                Return
            End If
        End If

        'シートを描画させないようにする
        shtProjectKamokuZandakaTsuki.Redraw = False

        '印刷用のビューもリセットする
        shtProjectKamokuZandakaTsuki.ViewMode = GrapeCity.Win.ElTabelle.ViewMode.Normal

        'タブキーで移動できるようにする
        dgdProjectKamokuZandakaTsuki.ProcessTabKey = True

        ' The grid is enabled on every draw, whatever state it was left in before.
        dgdProjectKamokuZandakaTsuki.Enabled = True

        'ヘッダー部分の非表示解除
        shtProjectKamokuZandakaTsuki.Rows(0).Hidden = False

        '行数指定
        shtProjectKamokuZandakaTsuki.MaxRows = cKamokuZandakaData.C_ZaiProjectGokeiZandaka.Count

        '行のクリア
        shtProjectKamokuZandakaTsuki.Clear(New GrapeCity.Win.ElTabelle.Range(0, 0, shtProjectKamokuZandakaTsuki.MaxColumns - 1, shtProjectKamokuZandakaTsuki.MaxRows - 1, CType(1, GrapeCity.Win.ElTabelle.RangeStyle)), GrapeCity.Win.ElTabelle.DataTransferMode.DisplayString)

        'フォーマット書式の初期化
        shtProjectKamokuZandakaTsuki.Controller.InitSheet()

        '行の書式のコピー
        Dim i As Integer
        ' Row 0 is the source, so the loop starts at 1 and gives every later row the formats that
        ' InitSheet set on row 0. With one row, nothing is copied.
        For i = 1 To shtProjectKamokuZandakaTsuki.MaxRows - 1
            shtProjectKamokuZandakaTsuki.Copy(New GrapeCity.Win.ElTabelle.Range(0, 0, shtProjectKamokuZandakaTsuki.MaxColumns - 1, 0), New GrapeCity.Win.ElTabelle.Position(0, i), GrapeCity.Win.ElTabelle.DataTransferMode.Formats)
        Next

        '末端科目分
        '材料、労務、外注、経費、一般、未成工事支出金が対象
        Dim row As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow

        '製造科目の内部IDを格納する
        Dim seizoKamokuNaibuID As Integer = -1

        '行列色の編集
        Dim rowIndex As Integer
        ' Each data row is written to the sheet row with the same index. Columns 0 and 1 take the
        ' code and display name, and columns 2 to 4 take debit, credit and balance. Columns 5 to 7
        ' take the same values as columns 2 to 4.
        For rowIndex = 0 To cKamokuZandakaData.C_ZaiProjectGokeiZandaka.Count - 1
            row = cKamokuZandakaData.C_ZaiProjectGokeiZandaka(rowIndex)

            ' This is a prefix match: the first RangeSeizogenka.Length characters of YosoKbn
            ' must equal RangeSeizogenka, so a YosoKbn shorter than that makes Substring
            ' throw. When several rows match, seizoKamokuNaibuID ends with the last one's GokeiNaibuID.
            ' If it stays -1, the work-in-progress calculation below is skipped.
            If row.YosoKbn.Substring(0, resultData.RangeSeizogenka.Length).Equals(resultData.RangeSeizogenka) = True Then
                '製造科目の内部IDを退避
                seizoKamokuNaibuID = row.GokeiNaibuID
            End If

            'データの設定
            shtProjectKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(0, rowIndex), row.GokeiCode, False, False, "オーバーフローが発生しました。")

            '科目名称
            shtProjectKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(1, rowIndex), row.GokeiHyojiName, False, False, "オーバーフローが発生しました。")

            ' Pattern 1 writes only the opening balance, to columns 4 and 7. Columns 2, 3, 5 and 6
            ' stay as the clear left them. A pattern other than 1 to 3 writes no amounts in this
            ' loop.
            If sheetDataPattern = 1 Then '残高0
                '期首残高の表示
                shtProjectKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(4, rowIndex), row.KishuZandaka, False, False, "オーバーフローが発生しました。")
                shtProjectKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(7, rowIndex), row.KishuZandaka, False, False, "オーバーフローが発生しました。")
            ElseIf sheetDataPattern = 2 Then '残高10
                ' Subtraction binds tighter than &, so the month is computed before it is joined
                ' to the name. For example, shiwakeInputKaishiTsukisu = 4 reads the column
                ' "KarikataHasseiGaku3", the month before the one where entry starts.
                shtProjectKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(2, rowIndex), row("KarikataHasseiGaku" & shiwakeInputKaishiTsukisu - 1), False, False, "オーバーフローが発生しました。")
                shtProjectKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(5, rowIndex), row("KarikataHasseiGaku" & shiwakeInputKaishiTsukisu - 1), False, False, "オーバーフローが発生しました。")
                shtProjectKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(3, rowIndex), row("KashikataHasseiGaku" & shiwakeInputKaishiTsukisu - 1), False, False, "オーバーフローが発生しました。")
                shtProjectKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(6, rowIndex), row("KashikataHasseiGaku" & shiwakeInputKaishiTsukisu - 1), False, False, "オーバーフローが発生しました。")
                shtProjectKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(4, rowIndex), row("Zandaka" & shiwakeInputKaishiTsukisu - 1), False, False, "オーバーフローが発生しました。")
                shtProjectKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(7, rowIndex), row("Zandaka" & shiwakeInputKaishiTsukisu - 1), False, False, "オーバーフローが発生しました。")
            ElseIf sheetDataPattern = 3 Then '当会計年度開始～経過月
                ' Pattern 3 picks the month number that GetTsukisu returns for the elapsed-month
                ' control. That number is worked out again for each of the six reads.
                shtProjectKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(2, rowIndex), row("KarikataHasseiGaku" & GetTsukisu(uclKeikaTsuki.Value)), False, False, "オーバーフローが発生しました。")
                shtProjectKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(5, rowIndex), row("KarikataHasseiGaku" & GetTsukisu(uclKeikaTsuki.Value)), False, False, "オーバーフローが発生しました。")
                shtProjectKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(3, rowIndex), row("KashikataHasseiGaku" & GetTsukisu(uclKeikaTsuki.Value)), False, False, "オーバーフローが発生しました。")
                shtProjectKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(6, rowIndex), row("KashikataHasseiGaku" & GetTsukisu(uclKeikaTsuki.Value)), False, False, "オーバーフローが発生しました。")
                shtProjectKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(4, rowIndex), row("Zandaka" & GetTsukisu(uclKeikaTsuki.Value)), False, False, "オーバーフローが発生しました。")
                shtProjectKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(7, rowIndex), row("Zandaka" & GetTsukisu(uclKeikaTsuki.Value)), False, False, "オーバーフローが発生しました。")
            End If

            ' This is an exact match, unlike the prefix test above, so it marks only the
            ' work-in-progress row.
            If row.YosoKbn.Equals(resultData.MiseiKojiShisyutsukin) = True Then
                '未成工事支出金
                '科目借方は編集不可
                shtProjectKamokuZandakaTsuki(2, rowIndex).Lock = True
                ' Besides the lock, the read-only color shows the user that the cell cannot be
                ' edited. The same is done for columns 3 and 4 below.
                shtProjectKamokuZandakaTsuki.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(2, rowIndex), readOnlyColor)

                '科目貸方は編集不可
                shtProjectKamokuZandakaTsuki(3, rowIndex).Lock = True
                ' The credit cell gets the same lock and color as the debit cell.
                shtProjectKamokuZandakaTsuki.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(3, rowIndex), readOnlyColor)

                '科目残高は編集不可
                shtProjectKamokuZandakaTsuki(4, rowIndex).Lock = True
                ' After this, all three entry cells of the row are closed to input. Columns 5 to 7
                ' stay unlocked.
                shtProjectKamokuZandakaTsuki.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(4, rowIndex), readOnlyColor)

                '数式を入れる
                '科目借方
                shtProjectKamokuZandakaTsuki.Copy(New GrapeCity.Win.ElTabelle.Range(7, 0, 7, 0), New GrapeCity.Win.ElTabelle.Position(2, rowIndex), GrapeCity.Win.ElTabelle.DataTransferMode.Formats)

                '科目貸方
                shtProjectKamokuZandakaTsuki.Copy(New GrapeCity.Win.ElTabelle.Range(7, 0, 7, 0), New GrapeCity.Win.ElTabelle.Position(3, rowIndex), GrapeCity.Win.ElTabelle.DataTransferMode.Formats)

                '科目残高
                shtProjectKamokuZandakaTsuki.Copy(New GrapeCity.Win.ElTabelle.Range(7, 0, 7, 0), New GrapeCity.Win.ElTabelle.Position(4, rowIndex), GrapeCity.Win.ElTabelle.DataTransferMode.Formats)

                ' miseiKojiRow is a field. When several rows match, it keeps the last one. It must
                ' hold a row index before the recalculation below reads it again.
                miseiKojiRow = rowIndex
            End If
        Next

        ' The recalculation runs only if some row passed the prefix test. The last match's
        ' GokeiNaibuID is passed on.
        If seizoKamokuNaibuID <> -1 Then
            '未成工事支出金の計算
            Dim tsukiIndex As Integer
            ' The month index matches the columns the loop read: 0 for the opening balance, the
            ' month before entry starts for pattern 2, and the elapsed month for pattern 3. Any
            ' other pattern leaves tsukiIndex at its default of 0.
            If sheetDataPattern = 1 Then
                ' Zero stands for the opening-balance position in this call.
                tsukiIndex = 0
            ElseIf sheetDataPattern = 2 OrElse sheetDataPattern = 3 Then
                If sheetDataPattern = 2 Then
                    ' This is the same month as the pattern-2 reads above. For example, a start
                    ' month of 4 gives 3.
                    tsukiIndex = shiwakeInputKaishiTsukisu - 1
                ElseIf sheetDataPattern = 3 Then
                    ' This is the same month number GetTsukisu gave for the pattern-3 reads in the
                    ' loop.
                    tsukiIndex = GetTsukisu(uclKeikaTsuki.Value)
                End If
            End If

            ' The call runs only after every row has been written. Afterwards, the
            ' work-in-progress row is read again from the dataset and written back, so the sheet
            ' shows the data as it stands after the call.
            MiseiKojiShisyutsukinCalc(seizoKamokuNaibuID, tsukiIndex)

            '未成工事支出金再取得
            row = cKamokuZandakaData.C_ZaiProjectGokeiZandaka(miseiKojiRow)
            ' Pattern 1 rewrites only the two opening-balance cells. Every other pattern,
            ' including one the loop did not handle, reads the columns ending in tsukiIndex.
            If sheetDataPattern = 1 Then
                '期首残高の表示
                shtProjectKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(4, miseiKojiRow), row.KishuZandaka, False, False, "オーバーフローが発生しました。")
                ' Column 7 is kept equal to column 4, as in the main loop.
                shtProjectKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(7, miseiKojiRow), row.KishuZandaka, False, False, "オーバーフローが発生しました。")
            Else
                ' Only columns 2, 3, 4 and 7 are rewritten here. Columns 5 and 6 keep the values
                ' the loop wrote before the recalculation.
                shtProjectKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(2, miseiKojiRow), row("KarikataHasseiGaku" & tsukiIndex), False, False, "オーバーフローが発生しました。")
                shtProjectKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(3, miseiKojiRow), row("KashikataHasseiGaku" & tsukiIndex), False, False, "オーバーフローが発生しました。")
                shtProjectKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(4, miseiKojiRow), row("Zandaka" & tsukiIndex), False, False, "オーバーフローが発生しました。")
                shtProjectKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(7, miseiKojiRow), row("Zandaka" & tsukiIndex), False, False, "オーバーフローが発生しました。")
            End If
        End If

        'シートを描画させる
        shtProjectKamokuZandakaTsuki.Redraw = True

        '科目入力を使用可能にする
        uclAtamadashiKamokuCode.Enabled = True

    End Sub

#End Region

#Region "　通常科目残高連月　"

    ''' <summary>
    ''' 通常科目残高連月データを描画します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DrawKamokuZandakaRengetsu()

        'シートを描画させないようにする
        shtProjectKamokuZandakaRengetsu.Redraw = False

        '印刷用のビューもリセットする
        shtProjectKamokuZandakaRengetsu.ViewMode = GrapeCity.Win.ElTabelle.ViewMode.Normal

        'ヘッダー部分の非表示解除
        shtProjectKamokuZandakaRengetsu.Rows(0).Hidden = False

        '行数指定
        shtProjectKamokuZandakaRengetsu.MaxRows = cKamokuZandakaData.C_ZaiProjectGokeiZandaka.Count

        '行のクリア
        shtProjectKamokuZandakaRengetsu.Clear(New GrapeCity.Win.ElTabelle.Range(0, 0, shtProjectKamokuZandakaRengetsu.MaxColumns - 1, shtProjectKamokuZandakaRengetsu.MaxRows - 1, CType(1, GrapeCity.Win.ElTabelle.RangeStyle)), GrapeCity.Win.ElTabelle.DataTransferMode.DisplayString)


        '末端科目分
        '材料、労務、外注、経費、一般が対象
        Dim row As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow

        '製造科目の内部IDを格納する
        Dim seizoKamokuNaibuID As Integer = -1

        '月次残高(期首残高)退避用配列
        ReDim rengetsuKishuZandakaTaihi(cKamokuZandakaData.C_ZaiProjectGokeiZandaka.Count - 1)
        '月別発生額(残高)退避用配列
        ReDim rengetsuDataTaihi(11, cKamokuZandakaData.C_ZaiProjectGokeiZandaka.Count - 1)
        '月次残高(期末残高)退避用配列
        ReDim rengetsuKessanTsukiTaihi(cKamokuZandakaData.C_ZaiProjectGokeiZandaka.Count - 1)

        'フォーマット書式の初期化
        shtProjectKamokuZandakaRengetsu.Controller.InitCell()

        '行の書式のコピー
        Dim i As Integer
        ' Each draw starts from fresh arrays: ReDim without Preserve sizes them to the current row
        ' count and drops any values saved before. Row 0's formats are then copied to every other
        ' row.
        For i = 1 To shtProjectKamokuZandakaRengetsu.MaxRows - 1
            shtProjectKamokuZandakaRengetsu.Copy(New GrapeCity.Win.ElTabelle.Range(0, 0, shtProjectKamokuZandakaRengetsu.MaxColumns - 1, 0), New GrapeCity.Win.ElTabelle.Position(0, i), GrapeCity.Win.ElTabelle.DataTransferMode.Formats)
        Next

        '行列色の編集
        Dim rowIndex As Integer
        ' Column 2 takes the opening balance, columns 3 to 14 take months 1 to 12, and column 15
        ' takes the total. The values written are also saved into the arrays, at the same row
        ' index.
        For rowIndex = 0 To cKamokuZandakaData.C_ZaiProjectGokeiZandaka.Count - 1
            row = cKamokuZandakaData.C_ZaiProjectGokeiZandaka(rowIndex)

            ' Same prefix rule as the single-month sheet: a YosoKbn shorter than
            ' RangeSeizogenka makes Substring throw, and the last matching row sets seizoKamokuNaibuID.
            If row.YosoKbn.Substring(0, resultData.RangeSeizogenka.Length).Equals(resultData.RangeSeizogenka) = True Then
                '製造科目の内部IDを退避
                seizoKamokuNaibuID = row.GokeiNaibuID
            End If

            'データの設定
            shtProjectKamokuZandakaRengetsu.SetDBValue(New GrapeCity.Win.ElTabelle.Position(0, rowIndex), row.GokeiCode, False, False, "オーバーフローが発生しました。")

            '科目名称
            shtProjectKamokuZandakaRengetsu.SetDBValue(New GrapeCity.Win.ElTabelle.Position(1, rowIndex), row.GokeiHyojiName, False, False, "オーバーフローが発生しました。")

            '期首残高の表示
            shtProjectKamokuZandakaRengetsu.SetDBValue(New GrapeCity.Win.ElTabelle.Position(2, rowIndex), row.KishuZandaka, False, False, "オーバーフローが発生しました。")

            '期首残高を退避
            rengetsuKishuZandakaTaihi(rowIndex) = row.NKishuZandaka

            ' Patterns 1 and 3 show each month's occurred amount (HasseiGaku), while patterns 2
            ' and 4 show each month's balance (Zandaka). The total column and its saved value are
            ' written whether or not any month column is enabled.
            If sheetDataPattern = 1 OrElse sheetDataPattern = 3 Then
                Dim tsukiIndex As Integer
                ' The month index maps to column 3 + index and to field suffix index + 1. For
                ' example, index 0 gives column 3 and "HasseiGaku1", and index 11 gives column 14
                ' and "HasseiGaku12".
                For tsukiIndex = 0 To 11
                    ' For a disabled month column, both the cell and the saved array entry are
                    ' skipped, so that entry stays Nothing.
                    If shtProjectKamokuZandakaRengetsu.Columns(3 + tsukiIndex).Enabled = True Then
                        ' The saved copy on the next lines is taken from the same field, so the
                        ' sheet and the array begin equal.
                        shtProjectKamokuZandakaRengetsu.SetDBValue(New GrapeCity.Win.ElTabelle.Position(3 + tsukiIndex, rowIndex), row("HasseiGaku" & tsukiIndex + 1), False, False, "オーバーフローが発生しました。")

                        '発生高を退避
                        rengetsuDataTaihi(tsukiIndex, rowIndex) = row("HasseiGaku" & tsukiIndex + 1)
                    End If
                Next

                '合計
                shtProjectKamokuZandakaRengetsu.SetDBValue(New GrapeCity.Win.ElTabelle.Position(15, rowIndex), row.NHasseiGaku13, False, False, "オーバーフローが発生しました。") '合計列

                '月次残高(期末残高)を退避
                rengetsuKessanTsukiTaihi(rowIndex) = row.NHasseiGaku13
            ElseIf sheetDataPattern = 2 OrElse sheetDataPattern = 4 Then
                ' This follows the same column and suffix mapping as the occurred-amount branch,
                ' but reads the monthly balances.
                Dim tsukiIndex As Integer
                For tsukiIndex = 0 To 11
                    If shtProjectKamokuZandakaRengetsu.Columns(3 + tsukiIndex).Enabled = True Then
                        ' Disabled months are skipped here too, leaving their saved entries as
                        ' Nothing.
                        shtProjectKamokuZandakaRengetsu.SetDBValue(New GrapeCity.Win.ElTabelle.Position(3 + tsukiIndex, rowIndex), row("Zandaka" & tsukiIndex + 1), False, False, "オーバーフローが発生しました。")

                        '月次残高を退避
                        rengetsuDataTaihi(tsukiIndex, rowIndex) = row("Zandaka" & tsukiIndex + 1)
                    End If
                Next

                ' For the balance patterns, the total column shows the thirteenth balance rather
                ' than a sum.
                shtProjectKamokuZandakaRengetsu.SetDBValue(New GrapeCity.Win.ElTabelle.Position(15, rowIndex), row.NZandaka13, False, False, "オーバーフローが発生しました。") '合計列

                '月次残高(期末残高)を退避
                rengetsuKessanTsukiTaihi(rowIndex) = row.NZandaka13
            End If

            ' Every cell from the opening balance (column 2) through the total (column 15) is
            ' locked and colored on this row. Each one also takes the formats of cell (16,0),
            ' which the existing comment calls a recalculation formula.
            If row.YosoKbn.Equals(resultData.MiseiKojiShisyutsukin) = True Then
                '未成工事支出金
                Dim index As Integer
                '月別入力不可
                For index = 2 To 15
                    ' Here column 2 is locked as well, unlike on the single-month sheet.
                    shtProjectKamokuZandakaRengetsu(index, rowIndex).Lock = True
                    shtProjectKamokuZandakaRengetsu.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(index, rowIndex), readOnlyColor)

                    '再計算用の数式を入れる
                    shtProjectKamokuZandakaRengetsu.Copy(New GrapeCity.Win.ElTabelle.Range(16, 0, 16, 0), New GrapeCity.Win.ElTabelle.Position(index, rowIndex), GrapeCity.Win.ElTabelle.DataTransferMode.Formats)
                Next

                ' As on the single-month sheet, the last matching row wins, and this index is used
                ' again after the calculation.
                miseiKojiRow = rowIndex
            End If
        Next

        ' On this sheet, the calculation always uses month index 0, whatever the pattern. The
        ' opening balance and its saved value are then refreshed from the data again.
        If seizoKamokuNaibuID <> -1 Then
            '未成工事支出金の計算
            MiseiKojiShisyutsukinCalc(seizoKamokuNaibuID, 0)

            '未成工事支出金再取得
            row = cKamokuZandakaData.C_ZaiProjectGokeiZandaka(miseiKojiRow)

            '期首残高の表示
            shtProjectKamokuZandakaRengetsu.SetDBValue(New GrapeCity.Win.ElTabelle.Position(2, miseiKojiRow), row.KishuZandaka, False, False, "オーバーフローが発生しました。")

            '期首残高を退避
            rengetsuKishuZandakaTaihi(miseiKojiRow) = row.NKishuZandaka

            ' For the balance patterns, both the cells and all the saved values for this row are
            ' rewritten with the data as it stands after the calculation.
            If sheetDataPattern = 2 OrElse sheetDataPattern = 4 Then
                Dim tsukiIndex As Integer
                For tsukiIndex = 0 To 11
                    If shtProjectKamokuZandakaRengetsu.Columns(3 + tsukiIndex).Enabled = True Then
                        shtProjectKamokuZandakaRengetsu.SetDBValue(New GrapeCity.Win.ElTabelle.Position(3 + tsukiIndex, miseiKojiRow), row("Zandaka" & tsukiIndex + 1), False, False, "オーバーフローが発生しました。")

                        '月次残高を退避
                        rengetsuDataTaihi(tsukiIndex, miseiKojiRow) = row("Zandaka" & tsukiIndex + 1)
                    End If
                Next

                '合計
                shtProjectKamokuZandakaRengetsu.SetDBValue(New GrapeCity.Win.ElTabelle.Position(15, miseiKojiRow), row.NZandaka13, False, False, "オーバーフローが発生しました。") '合計列

                '月次残高(期末残高)を退避
                rengetsuKessanTsukiTaihi(miseiKojiRow) = row.NZandaka13
            ElseIf sheetDataPattern = 1 OrElse sheetDataPattern = 3 Then
                ' For the occurred-amount patterns, only the cells are rewritten. The saved month
                ' and total values for this row keep what the main loop stored before the
                ' calculation.
                Dim tsukiIndex As Integer
                For tsukiIndex = 0 To 11
                    If shtProjectKamokuZandakaRengetsu.Columns(3 + tsukiIndex).Enabled = True Then
                        ' Here the amounts pass through NDec before being written, while the main
                        ' loop wrote the raw field values.
                        shtProjectKamokuZandakaRengetsu.SetDBValue(New GrapeCity.Win.ElTabelle.Position(3 + tsukiIndex, miseiKojiRow), NDec(row("HasseiGaku" & tsukiIndex + 1)), False, False, "オーバーフローが発生しました。")
                    End If
                Next

                '合計
                shtProjectKamokuZandakaRengetsu.SetDBValue(New GrapeCity.Win.ElTabelle.Position(15, miseiKojiRow), row.HasseiGaku13, False, False, "オーバーフローが発生しました。") '合計列
            End If
        End If

        '表示位置を先頭に戻す
        shtProjectKamokuZandakaRengetsu.TopLeft = New GrapeCity.Win.ElTabelle.Position(2, 0)

        'シートを描画させる
        shtProjectKamokuZandakaRengetsu.Redraw = True

        '科目入力を使用可能にする
        uclAtamadashiKamokuCode.Enabled = True

    End Sub

#End Region

#End Region


End Class
