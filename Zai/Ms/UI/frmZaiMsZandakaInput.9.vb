' Sets up the two balance-entry grids on this form and steers keyboard focus through them.
' SetDrawPattern first calls ClearSheet to empty whichever grid is visible. It then picks
' sheetDrawPattern (1–6) and sheetDataPattern from the input style, input method, period,
' start-month and unit controls, and locks and colours grid columns to match. ProcessDialogKey
' reads sheetDrawPattern and the resulting column locks to decide where Tab, Enter, Shift+Tab and
' Shift+Enter land. The remaining helpers convert between month and month count through the
' tsukisuData.C_ZaiTsukisu table, bound amounts, recolour rows and search for the next unlocked
' cell.
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports GrapeCity.Win
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmZaiMsZandakaInput
    Inherits frmZaiFwFormBase

#Region "内部メソッド"

    ''' <summary>
    ''' [機能]シートの描画パターンを設定し、入力項目の初期値を設定します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDrawPattern()

        '描画パターンの取得
        '①月次残高入力時
        'パターン１：　直接入力
        '　　　　　　　＆［当月］＆［表示・入力単位＝１円］
        '　　　　　　　　更新キー利用可
        '　　　　　　　　計画月次表入力形式、単位換算キー利用不可
        'パターン２：　直接入力
        '　　　　　　　＆［当月］＆［表示・入力単位＝千円］
        '　　　　　　　　更新キー利用可
        '　　　　　　　　計画月次表入力形式、単位換算キー利用不可
        '　　　　　　　＆［翌月＆決算月］＆［表示・入力単位＝千円］
        '　　　　　　　　更新キー利用可、計画月次表入力形式利用可
        '　　　　　　　　単位換算キー利用不可
        'パターン３：　直接入力
        '　　　　　　　＆［当月以前］＆
        '　　　　　　　　［表示・入力単位＝千円]＆［日付＝最終月の月数未満］
        '　　　　　　　　更新キー利用可、計画月次表入力形式利用可
        '　　　　　　　　単位換算キー利用不可
        'パターン４：　計画による入力
        '　　　　　　　＆［当月］＆［表示・入力単位＝１円］
        '　　　　　　　　更新キー利用可、２円単位換算キー利用不可
        'パターン５：　計画による入力
        '　　　　　　　＆［翌月］＆［表示・入力単位＝１円］
        '　　　　　　　　更新キー利用可、２円単位換算キー利用可
        'パターン６：　計画による入力
        '　　　　　　　＆［表示・入力単位＝千円]
        '　　　　　　　　更新キー利用可
        '　　　　　　　　計画月次表入力形式、千円単位換算キー利用可

        Dim keikaTsukisu As Integer
        Dim keikaTsuki As Integer
        Dim i As Integer

        '計画[一般計画/明細計画]
        keikaTsukisu = DirectCast(CType(cboKiKbn.SelectedItem, ListItemBase).Value, Integer)
        ' Runs before any pattern is chosen, so the visible grid is back to one hidden row, and
        ' uclAtamadashiKamokuCode is disabled, before locks and colours are reapplied below.
        ClearSheet()
        ' CInt throws if the label text is not numeric.
        Dim kaishiTsuki As Integer = CInt(lblShiwakeInputKaishiTsuki.Text)

        '直接入力
        If optInputStyle0.Checked Then
            '計画集計月数の活性化
            uclKeikaTsuki.Enabled = True
            lblKeikaTsukiTanni.Enabled = True
            pnlInputTanni.Enabled = True

            '集計月数が連結の表示月順の先頭値と等しい
            If keikaTsukisu.Equals(1) Then
                '計画月数＝集計月数​（表示月順の先頭値）
                If tsukisuData.C_ZaiTsukisu(0).Tsuki.Equals(kaishiTsuki) Then

                    '計画月数＝集計月数（表示月順の先頭値）
                    If optInputMethod0.Checked Then
                        ' Entering by month at the first display month gives pattern 1/1 and fixes
                        ' the unit to optInputTanni1 with the panel disabled, so the user cannot
                        ' switch units.
                        sheetDrawPattern = 1
                        sheetDataPattern = 1
                        uclKeikaTsuki.Enabled = False
                        lblKeikaTsukiTanni.Enabled = False
                        pnlInputTanni.Enabled = False
                        optInputTanni1.Checked = True
                    Else
                        '表示単位の判定 = 千円である
                        If CType(uclKeikaTsuki.Value, Integer) = 0 Then
                            'シート描画パターン = 月次残高（1円単位）
                            '計画単位設定 = 月次残高（1円単位）
                            sheetDrawPattern = 1
                            sheetDataPattern = 1
                            pnlInputTanni.Enabled = False
                            optInputTanni1.Checked = True
                        Else
                            '計画月数 = 決算月数である
                            If CType(uclKeikaTsuki.Value, Integer) = KessanTsuki Then

                                ' At the settlement period the data pattern is 3 and the draw
                                ' pattern follows the unit: optInputTanni0 gives 2, otherwise 1.
                                ' The unit panel stays enabled so the user can switch between
                                ' them.
                                If optInputTanni0.Checked Then
                                    sheetDrawPattern = 2
                                    sheetDataPattern = 3
                                Else
                                    sheetDrawPattern = 1
                                    sheetDataPattern = 3
                                End If
                            Else
                                'シート描画パターン = 月次残高（1円単位）
                                '計画単位設定 = 月次残高（千円単位）
                                sheetDrawPattern = 3
                                ' Any other nonzero period gives pattern 3/3. The unit panel is
                                ' disabled, but whichever unit option was checked is kept.
                                sheetDataPattern = 3
                                pnlInputTanni.Enabled = False
                            End If
                        End If
                    End If

                Else
                    '計画月数＜集計月数​（表示月順の先頭値）
                    If optInputMethod0.Checked Then
                        '連結の表示月順[計画月数(－１)]
                        '  に対応する予備項目[自動計算区分] = 0[無効]である
                        If tsukisuData.C_ZaiTsukisu(shiwakeInputKaishiTsukisu - 1 - 1).YukoKbn Then
                            ' The YukoKbn of the entry two below shiwakeInputKaishiTsukisu decides
                            ' the pattern; for example, shiwakeInputKaishiTsukisu = 3 reads entry
                            ' 1. When it is true, data pattern 2 is used with the unit choosing
                            ' draw pattern 2 or 1, and the period control is disabled.
                            If optInputTanni0.Checked Then
                                sheetDrawPattern = 2
                                sheetDataPattern = 2
                            Else
                                sheetDrawPattern = 1
                                sheetDataPattern = 2
                            End If
                            '計画集計月数の非活性化
                            uclKeikaTsuki.Enabled = False
                            lblKeikaTsukiTanni.Enabled = False
                        Else
                            ' When that entry's YukoKbn is false, this falls back to the
                            ' locked-down pattern 1/1, the same as entering at the first display
                            ' month.
                            sheetDrawPattern = 1
                            sheetDataPattern = 1
                            '計画集計月数の非活性化
                            uclKeikaTsuki.Enabled = False
                            lblKeikaTsukiTanni.Enabled = False
                            pnlInputTanni.Enabled = False
                            optInputTanni1.Checked = True
                        End If
                    Else
                        '表示単位の判定 = 千円である
                        If CType(uclKeikaTsuki.Value, Integer) = 0 Then
                            'シート描画パターン = 月次残高（1円単位）
                            '計画単位設定 = 月次残高（1円単位）
                            sheetDrawPattern = 1
                            sheetDataPattern = 1
                            pnlInputTanni.Enabled = False
                            optInputTanni1.Checked = True
                        Else
                            '計画月数 = 決算月数である
                            If CType(uclKeikaTsuki.Value, Integer) = KessanTsuki Then

                                If optInputTanni0.Checked Then
                                    sheetDrawPattern = 2
                                    sheetDataPattern = 3
                                Else
                                    sheetDrawPattern = 1
                                    sheetDataPattern = 3
                                End If
                            Else
                                ' Finds the month count of the start month among the first 13
                                ' entries. If no entry matches, keikaTsuki keeps its default of 0.
                                For i = 0 To 12
                                    If tsukisuData.C_ZaiTsukisu(i).Tsuki.Equals(kaishiTsuki) Then
                                        keikaTsuki = tsukisuData.C_ZaiTsukisu(i).Tsukisu
                                        Exit For
                                    End If
                                Next

                                ' Example: the start month maps to keikaTsuki 5 and the chosen
                                ' period converts through GetTsukisu to 3. Since 3 < 5, the unit
                                ' decides between pattern 2 and 1 with data pattern 3. A period
                                ' converting to 5 or more gives pattern 3 unless keikaTsuki equals
                                ' KessanTsuki.
                                If keikaTsuki = KessanTsuki OrElse GetTsukisu(uclKeikaTsuki.Value) < keikaTsuki Then
                                    If optInputTanni0.Checked Then
                                        sheetDrawPattern = 2
                                        sheetDataPattern = 3
                                    Else
                                        sheetDrawPattern = 1
                                        sheetDataPattern = 3
                                    End If
                                Else
                                    sheetDrawPattern = 3
                                    sheetDataPattern = 3
                                    pnlInputTanni.Enabled = False
                                End If
                            End If

                        End If
                    End If
                End If
            Else
                '計画集計月数の非活性化
                If optInputMethod0.Checked Then
                    'シート描画パターン = 月次残高（1円単位）
                    '計画単位設定 = 月次残高（1円単位）
                    sheetDrawPattern = 1
                    ' keikaTsukisu is not 1 here; entering by month again locks everything into
                    ' pattern 1/1.
                    sheetDataPattern = 1
                    uclKeikaTsuki.Enabled = False
                    lblKeikaTsukiTanni.Enabled = False
                    pnlInputTanni.Enabled = False
                    optInputTanni1.Checked = True
                Else
                    '表示単位の判定 = 千円である
                    If CType(uclKeikaTsuki.Value, Integer).Equals(0) Then
                        'シート描画パターン = 月次残高（1円単位）
                        '計画単位設定 = 月次残高（1円単位）
                        sheetDrawPattern = 1
                        sheetDataPattern = 1
                        pnlInputTanni.Enabled = False
                        optInputTanni1.Checked = True
                    Else
                        ' Unlike the branches above, any nonzero period here uses data pattern 3
                        ' without comparing against KessanTsuki.
                        If optInputTanni0.Checked Then
                            '表示・入力単位 = 千円
                            sheetDrawPattern = 2
                            sheetDataPattern = 3
                        Else
                            sheetDrawPattern = 1
                            sheetDataPattern = 3
                        End If
                    End If
                End If
            End If

        Else
            ' Plan-based input uses draw patterns 4–6, which configure only
            ' shtKamokuZandakaRengetsu below.
            shtKamokuZandakaRengetsu.TabStop = True
            '集計月数が連結の表示月順の先頭値と等しい
            If keikaTsukisu.Equals(1) Then

                '表示月順の先頭値=科目残高月次入力データの月数である
                If tsukisuData.C_ZaiTsukisu(0).Tsuki.Equals(kaishiTsuki) Then

                    ' Pattern 4 is chosen when the first display month is the start month. Its
                    ' data pattern is 1 for optInputTanni0 and 2 otherwise.
                    sheetDrawPattern = 4

                    '表示単位の判定 = 月次である
                    If optInputTanni0.Checked Then
                        sheetDataPattern = 1
                    Else
                        sheetDataPattern = 2
                    End If
                Else
                    ' Pattern 5 pairs with data pattern 3 or 4. Pattern 6 below uses the same pair
                    ' whatever the start month is.
                    sheetDrawPattern = 5

                    '表示単位の判定 = 月次である
                    If optInputTanni0.Checked Then
                        sheetDataPattern = 3
                    Else
                        sheetDataPattern = 4
                    End If
                End If
            Else
                sheetDrawPattern = 6
                If optInputTanni0.Checked Then
                    sheetDataPattern = 3
                Else
                    sheetDataPattern = 4
                End If
            End If

        End If

        'シート描画用金額データの設定、シート初期値の設定
        Dim index As Integer
        ' Only the visible grid is configured. A pattern that matches none of that grid's branches
        ' (for example 4 while the monthly grid is visible) leaves the columns as InitCell set
        ' them.
        If dgdKamokuZandakaTsuki.Visible Then
            '月次科目残高入力シートの設定
            Me.shtKamokuZandakaTsuki.Redraw = False
            ' Redraw is turned off so the column changes are painted once when it is set back on
            ' after the branches.
            Me.shtKamokuZandakaTsuki.Rows(0).Hidden = True

            shtKamokuZandakaTsuki.Controller.InitCell()

            ' In pattern 1, column 4 is the only editable column. ProcessDialogKey relies on this
            ' by targeting column 4 whenever sheetDrawPattern is 1.
            If sheetDrawPattern = 1 Then
                '表示単位(円)、更新キー利用可　、計画月入力形式利用可、単位換算利用不可
                '■■表示列データ設定(月次で透過率のみ表示するため月次残高) 

                '月次で入力
                With Me.shtKamokuZandakaTsuki.Columns(2)
                    .Lock = True
                    .CanActivate = False
                    .BackColor = readOnlyColor
                End With
                With Me.shtKamokuZandakaTsuki.Columns(3)
                    .Lock = True
                    .CanActivate = False
                    .BackColor = readOnlyColor
                End With
                With Me.shtKamokuZandakaTsuki.Columns(4)
                    .Lock = False
                    .CanActivate = True
                    .BackColor = inputColor
                End With

            ElseIf sheetDrawPattern = 2 Then
                '表示･計画単位(千円)、計画月次表入力形式利用可、単位換算利用不可
                '■■表示列データ設定（月次計画による透過率を表示するために月次計画データの千円単位表示と当月残入力） 

                '千円単位
                With Me.shtKamokuZandakaTsuki.Columns(2)
                    ' Pattern 2 opens columns 2 and 3 and locks column 4. ProcessDialogKey
                    ' therefore enters at column 2 going forward and column 3 going backward.
                    .Lock = False
                    .CanActivate = True
                    .BackColor = inputColor
                End With
                '12ヶ月分計画
                With Me.shtKamokuZandakaTsuki.Columns(3)
                    .Lock = False
                    .CanActivate = True
                    .BackColor = inputColor
                End With
                '計画月-1月残高
                With Me.shtKamokuZandakaTsuki.Columns(4)
                    .Lock = True
                    .CanActivate = False
                    .BackColor = readOnlyColor
                End With


            ElseIf sheetDrawPattern = 3 Then
                '表示単位(千円)、更新キー利用可、計画月入力形式利用可、単位換算利用不可
                '■■表示シートデータおよび保存用内部変数データの設定（月次で評価額、当月残高は千円単位データを表示のため） 

                '計画月次残高
                With Me.shtKamokuZandakaTsuki.Columns(2)
                    ' Pattern 3 locks all three columns. Column 4 can still be activated, so it
                    ' can be selected but not edited.
                    .Lock = True
                    .CanActivate = False
                    .BackColor = readOnlyColor
                End With
                '最終月
                With Me.shtKamokuZandakaTsuki.Columns(3)
                    .Lock = True
                    .CanActivate = False
                    .BackColor = readOnlyColor
                End With
                '最終月-1月残高
                With Me.shtKamokuZandakaTsuki.Columns(4)
                    .Lock = True
                    .CanActivate = True
                    .BackColor = readOnlyColor
                End With
            End If
            Me.shtKamokuZandakaTsuki.Redraw = True


        ElseIf dgdKamokuZandakaRengetsu.Visible Then
            '年度別科目別残高入力(一覧）シートの設定
            Me.shtKamokuZandakaRengetsu.Redraw = False
            Me.shtKamokuZandakaRengetsu.Rows(0).Hidden = True


            'シート初期化
            shtKamokuZandakaRengetsu.Controller.InitCell()

            ' These settings apply whatever the pattern is: columns 2 and 15 take the input colour
            ' and cell (2,0) is unlocked.
            Me.shtKamokuZandakaRengetsu.Columns(2).BackColor = inputColor
            Me.shtKamokuZandakaRengetsu.Columns(15).BackColor = inputColor
            Me.shtKamokuZandakaRengetsu.Item(2, 0).Lock = False

            If sheetDrawPattern = 4 OrElse sheetDrawPattern = 5 Then
                '表示単位(円)、更新キー利用可、2円単位は換算しない
                '■■表示データを全表示し（計画入力月のみ残高入力可）（月次で金額をすべて表示し、計画を含めた入力月のみ入力可に制限する） 

                '計画入力月の取得
                i = 0
                ' bLock starts True and becomes False at the column whose month equals
                ' kaishiTsuki, then stays False for the remaining columns.
                Dim bLock As Boolean
                bLock = True
                For index = 3 To 14
                    '表示列数の取得
                    If tsukisuData.C_ZaiTsukisu(i).Tsuki.Equals(kaishiTsuki) Then
                        bLock = False
                    End If
                    If Me.shtKamokuZandakaRengetsu.Columns(index).Enabled Then
                        ' Lock is the inverse of bLock, so columns before the start month are
                        ' editable and the start month onward is locked. Example: a match at entry
                        ' 2 unlocks columns 3–4 and locks columns 5–14.
                        Me.shtKamokuZandakaRengetsu.Columns(index).Lock = Not bLock
                        Me.shtKamokuZandakaRengetsu.Columns(index).BackColor = CType(IIf(bLock, inputColor, readOnlyColor), System.Drawing.Color)
                        Me.shtKamokuZandakaRengetsu.Columns(index).CanActivate = True
                    Else
                        ' A disabled column gets the system control colour and cannot be
                        ' activated; its Lock is left as it was.
                        Me.shtKamokuZandakaRengetsu.Columns(index).BackColor = System.Drawing.SystemColors.Control
                        Me.shtKamokuZandakaRengetsu.Columns(index).CanActivate = False
                    End If
                    ' i advances for every column, disabled ones included, so column index − 3
                    ' always addresses the matching C_ZaiTsukisu entry.
                    i = i + 1
                Next

            ElseIf sheetDrawPattern = 6 Then
                '表示・計画単位(千円)
                '■■月次金額を全表示するが、入力は当月から可能な状態にする 

                For index = 3 To 14
                    ' Pattern 6 only recolours columns 3–14; their locks stay as InitCell left
                    ' them.
                    Me.shtKamokuZandakaRengetsu.Columns(index).BackColor = inputColor
                Next

            End If
            Me.shtKamokuZandakaRengetsu.Redraw = True

        End If

        Exit Sub
    End Sub

    ''' <summary>
    ''' [機能]データシートのデータをクリアします。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ClearSheet()
        '月次科目残高
        '----------------------------------------
        If dgdKamokuZandakaTsuki.Visible Then
            ' Only the grid that is currently visible is reset; the hidden one keeps its rows and
            ' data.
            Me.shtKamokuZandakaTsuki.Redraw = False
            'シート行数初期化
            Me.shtKamokuZandakaTsuki.MaxRows = 1
            'シートクリア
            Me.shtKamokuZandakaTsuki.Clear(New GrapeCity.Win.ElTabelle.Range(0, 0, Me.shtKamokuZandakaTsuki.MaxColumns - 1, Me.shtKamokuZandakaTsuki.MaxRows - 1, CType(1, RangeStyle)), CType(1, DataTransferMode))
            ' The three total fields are zeroed only for the monthly grid; the multi-month branch
            ' has no totals to reset.
            Me.txtKarikataTotalGaku.Value = 0D
            Me.txtKashikataTotalGaku.Value = 0D
            Me.txtSagaku.Value = 0D

            '先頭行非表示
            Me.shtKamokuZandakaTsuki.Rows(0).Hidden = True
            Me.shtKamokuZandakaTsuki.Redraw = True
            ' Only the monthly grid is disabled here; the multi-month grid stays enabled after
            ' clearing.
            With dgdKamokuZandakaTsuki
                'グリッドの非活性化
                .Enabled = False
            End With


            '年度別科目別残高中
            '----------------------------------------
        ElseIf dgdKamokuZandakaRengetsu.Visible Then
            Me.shtKamokuZandakaRengetsu.Redraw = False
            'シート行数初期化
            Me.shtKamokuZandakaRengetsu.MaxRows = 1
            'シートクリア
            Me.shtKamokuZandakaRengetsu.Clear(New GrapeCity.Win.ElTabelle.Range(0, 0, Me.shtKamokuZandakaRengetsu.MaxColumns - 1, Me.shtKamokuZandakaRengetsu.MaxRows - 1, CType(1, RangeStyle)), CType(1, DataTransferMode))
            Me.shtKamokuZandakaRengetsu.Redraw = True
            '先頭行非表示
            Me.shtKamokuZandakaRengetsu.Rows(0).Hidden = True
        End If

        ' Runs for either grid, so the heading code control is disabled after every clear.
        Me.uclAtamadashiKamokuCode.Enabled = False
    End Sub

    ''' <summary>
    ''' (override)フォームキー制御
    ''' </summary>
    ''' <param name="keyData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        Dim i As Integer

        ' Shift+Tab or Shift+Enter from btnBaseAffirmation moves backward into the grid's last
        ' input cell, or to the nearest enabled earlier control when the grid is not reachable.
        If Me.ActiveControl.Name = Me.btnBaseAffirmation.Name Then
            'Shift+Tab、Shift+Enterで前の入力項目へ移動する( Me.btnBaseAffirmation でキー入力した場合 )
            If keyData = (Keys.Shift Or Keys.Tab) OrElse keyData = (Keys.Shift Or Keys.Enter) Then
                If Me.dgdKamokuZandakaTsuki.Visible Then
                    If Me.shtKamokuZandakaTsuki.ViewMode <> CType(3, GrapeCity.Win.ElTabelle.ViewMode) AndAlso Me.shtKamokuZandakaTsuki.TabStop Then
                        If sheetDrawPattern = 1 Then
                            Dim index As Integer = 0
                            ' Searches from the bottom for the last row whose column-4 cell is
                            ' unlocked. If none is found, index stays 0 and the active cell is not
                            ' moved.
                            For i = Me.shtKamokuZandakaTsuki.MaxRows - 1 To 0 Step -1
                                If Not Me.shtKamokuZandakaTsuki.Item(4, i).Lock Then
                                    Me.shtKamokuZandakaTsuki.ActivePosition = New GrapeCity.Win.ElTabelle.Position(4, i)
                                    index = i
                                    Exit For
                                End If
                            Next
                            ' Scrolls so the found row sits at the bottom of the view. Example:
                            ' found row 30 with rows 0–9 visible gives 30 − 9 = 21 as the top row;
                            ' the value is clamped to 0 for short sheets.
                            index = index - (Me.shtKamokuZandakaTsuki.BottomRight.Row - Me.shtKamokuZandakaTsuki.TopLeft.Row)
                            If index < 0 Then
                                index = 0
                            End If
                            ZaiFw2GridUtility.ScrollTopLeft(Me.shtKamokuZandakaTsuki, New GrapeCity.Win.ElTabelle.Position(4, index))

                        ElseIf sheetDrawPattern = 2 Then
                            ' Pattern 3 matches neither branch, so the sheet is focused without
                            ' moving its active cell.
                            Me.shtKamokuZandakaTsuki.ActivePosition = New GrapeCity.Win.ElTabelle.Position(3, Me.shtKamokuZandakaTsuki.MaxRows - 1)
                            ZaiFw2GridUtility.ScrollTopLeft(Me.shtKamokuZandakaTsuki, New GrapeCity.Win.ElTabelle.Position(3, Me.shtKamokuZandakaTsuki.MaxRows - 1))
                        End If
                        Me.shtKamokuZandakaTsuki.Focus()

                    ElseIf Me.uclAtamadashiKamokuCode.Enabled Then
                        Me.uclAtamadashiKamokuCode.Focus()

                    ElseIf Me.pnlInputTanni.Enabled Then
                        If Me.optInputTanni0.Checked Then
                            Me.optInputTanni0.Focus()
                        Else
                            Me.optInputTanni1.Focus()
                        End If

                    ElseIf Me.uclKeikaTsuki.Enabled Then
                        Me.uclKeikaTsuki.Focus()

                    Else
                        Me.optInputMethod0.Focus()
                    End If

                ElseIf Me.dgdKamokuZandakaRengetsu.Visible Then
                    If Me.shtKamokuZandakaRengetsu.TabStop Then
                        Me.shtKamokuZandakaRengetsu.ActivePosition = New GrapeCity.Win.ElTabelle.Position(15, Me.shtKamokuZandakaRengetsu.MaxRows - 1)
                        Me.shtKamokuZandakaRengetsu.Focus()

                    ElseIf Me.optCursorIdoSettei0.Checked Then
                        Me.optCursorIdoSettei0.Focus()
                    Else
                        Me.optCursorIdoSettei1.Focus()
                    End If
                End If
                ' Returning True consumes the key so the base form does not also move focus.
                Return True
            End If
        End If

        If Me.ActiveControl.Name = Me.optCursorIdoSettei0.Name OrElse Me.ActiveControl.Name = Me.optCursorIdoSettei1.Name Then
            ' Tab or Enter from either cursor-movement option moves forward into the first input
            ' cell of the visible grid.
            If keyData = Keys.Tab OrElse keyData = Keys.Enter Then
                If Me.dgdKamokuZandakaTsuki.Visible Then
                    If Me.shtKamokuZandakaTsuki.TabStop Then
                        If sheetDrawPattern = 1 Then
                            ' These positions match the editable columns that SetDrawPattern opens
                            ' for patterns 1 and 2.
                            Me.shtKamokuZandakaTsuki.ActivePosition = New GrapeCity.Win.ElTabelle.Position(4, 0)

                        ElseIf sheetDrawPattern = 2 Then
                            Me.shtKamokuZandakaTsuki.ActivePosition = New GrapeCity.Win.ElTabelle.Position(2, 0)
                        End If
                        Me.shtKamokuZandakaTsuki.Focus()
                    Else
                        Return MyBase.ProcessDialogKey(keyData)
                    End If
                ElseIf Me.dgdKamokuZandakaRengetsu.Visible Then
                    If shtKamokuZandakaRengetsu.TabStop Then
                        ' Takes the first unlocked cell in row 0 from column 2 to 15. If all are
                        ' locked, the active cell is left where it was.
                        For index As Integer = 2 To 15
                            If Not Me.shtKamokuZandakaRengetsu.Item(index, 0).Lock Then
                                Me.shtKamokuZandakaRengetsu.ActivePosition = New GrapeCity.Win.ElTabelle.Position(index, 0)
                                Exit For
                            End If
                        Next
                        Me.shtKamokuZandakaRengetsu.Focus()
                    Else
                        Return MyBase.ProcessDialogKey(keyData)
                    End If
                End If

                Return True
            End If
        End If

        Return MyBase.ProcessDialogKey(keyData)
    End Function

    ''' <summary>
    ''' [機能]表示・入力単位＝千円の場合、データカットを行います。
    ''' </summary>
    ''' <param name="zandakaData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CutData(ByVal zandakaData As Object) As Object
        ' A DBNull value returns a boxed Integer 0, not a Decimal.
        If IsDBNull(zandakaData) Then Return 0
        ' Any other value is cast to Decimal and passed to CutDecimal with bounds of
        ' ±9999999999999.
        Return DecimalUtil.CutDecimal(CType(zandakaData, Decimal), 9999999999999D, -9999999999999D)
    End Function

    ''' <summary>
    ''' [機能]集計月数を計画月数に変換します。
    ''' </summary>
    ''' <param name="tsuki">（集計月数）</param>
    ''' <returns>（計画月数）</returns>
    ''' <remarks></remarks>
    Private Function GetTsukisu(ByVal tsuki As Object) As Integer

        Dim tsukisu As Integer
        Dim i As Integer

        tsukisu = CType(tsuki, Integer)

        ' Values of 0 or less, or at or beyond KessanTsuki, are returned unchanged.
        If tsukisu > 0 AndAlso tsukisu < KessanTsuki Then
            ' Example: if an entry has Tsuki 7 and Tsukisu 4, GetTsukisu(7) returns 4. If no entry
            ' among the first 12 matches, the input value is returned as is.
            For i = 0 To 11
                If tsukisuData.C_ZaiTsukisu(i).Tsuki = tsukisu Then
                    tsukisu = tsukisuData.C_ZaiTsukisu(i).Tsukisu
                    Exit For
                End If
            Next
        End If

        Return tsukisu
    End Function

    ''' <summary>
    ''' [機能]計画月数を集計月数に変換します。
    ''' </summary>
    ''' <param name="tsukisu">計画月数</param>
    ''' <returns>(集計月数)</returns>
    ''' <remarks></remarks>
    Private Function GetTsuki(ByVal tsukisu As Object) As Integer
        Dim tsuki As Integer
        Dim i As Integer

        tsuki = CType(tsukisu, Integer)

        If tsuki > 0 AndAlso tsuki < KessanTsuki Then
            For i = 0 To 11
                ' This is the reverse of GetTsukisu, but only entries with YukoKbn True can match.
                If tsukisuData.C_ZaiTsukisu(i).YukoKbn AndAlso tsukisuData.C_ZaiTsukisu(i).Tsukisu = tsuki Then
                    tsuki = tsukisuData.C_ZaiTsukisu(i).Tsuki
                    Exit For
                End If
            Next
        End If

        Return tsuki
    End Function

    ''' <summary>
    ''' [機能]行の色置き替えを行います。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetColor(ByVal rowIndex As Integer)
        Dim index As Integer

        ' Columns 0 and 1 always take hojoColor. From column 2 on, only columns locked at column
        ' level are recoloured; a row index beyond MaxRows does nothing.
        If Me.dgdKamokuZandakaTsuki.Visible Then
            If rowIndex < Me.shtKamokuZandakaTsuki.MaxRows Then
                Me.shtKamokuZandakaTsuki.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(0, rowIndex), hojoColor)
                Me.shtKamokuZandakaTsuki.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(1, rowIndex), hojoColor)
                For index = 2 To Me.shtKamokuZandakaTsuki.MaxColumns - 1
                    If Me.shtKamokuZandakaTsuki.Columns(index).Lock Then
                        Me.shtKamokuZandakaTsuki.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(index, rowIndex), hojoColor)
                    End If
                Next
            End If
        ElseIf Me.dgdKamokuZandakaRengetsu.Visible Then
            If rowIndex < shtKamokuZandakaRengetsu.MaxRows Then
                Me.shtKamokuZandakaRengetsu.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(0, rowIndex), hojoColor)
                Me.shtKamokuZandakaRengetsu.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(1, rowIndex), hojoColor)
                For index = 2 To Me.shtKamokuZandakaRengetsu.MaxColumns - 1
                    If Me.shtKamokuZandakaRengetsu.Columns(index).Lock Then
                        Me.shtKamokuZandakaRengetsu.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(index, rowIndex), hojoColor)
                    End If
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' [機能]アクティブ・セルの設定を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Private Function SetActiveCellHorizontal(ByVal x As Integer, ByVal y As Integer, ByVal isFoward As Boolean) As Boolean
        ' Fixes the search to shtKamokuZandakaRengetsu, with column 15 as its last input column.
        Return SetActiveCellHorizontal(Me.shtKamokuZandakaRengetsu, 15, x, y, isFoward)
    End Function

    ''' <summary>
    ''' [機能]シートのアクティブ・セルの設定を行います。入力列は 2～lastColumn です。
    ''' </summary>
    Private Function SetActiveCellHorizontal(ByVal sheet As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx, ByVal lastColumn As Integer, ByVal x As Integer, ByVal y As Integer, ByVal isFoward As Boolean) As Boolean
        Dim xStart As Integer
        Dim xEnd As Integer
        Dim yEnd As Integer
        Dim signal As Integer
        Dim x2 As Integer
        Dim y2 As Integer

        ' xStart is the far end of the inner column loop and xEnd is the column later rows wrap
        ' to.
        If isFoward Then
            signal = +1
            xStart = lastColumn
            yEnd = sheet.MaxRows - 1
            xEnd = 2
        Else
            signal = -1
            xStart = 2
            yEnd = 0
            xEnd = lastColumn
        End If


        ' Starts one cell past x. Forward scans right to the last column, then wraps to column 2 of the
        ' next row, down to the last row. Backward scans left to column 2, then wraps to the last column
        ' of the previous row, up to row 0.
        x = x + signal

        For y2 = y To yEnd Step signal
            If Not sheet.Rows(y2).Hidden Then
                For x2 = x To xStart Step signal
                    ' Hidden rows are skipped entirely. The first unlocked cell found becomes
                    ' active and the search stops.
                    If Not sheet.Item(x2, y2).Lock Then
                        sheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(x2, y2)
                        Return True
                    End If
                Next
            End If
            ' Later rows start from the wrap column. Going forward from the last column, x + 1 is past it, so
            ' the inner loop is empty and the search continues on the next row.
            x = xEnd
        Next
        ' False means no unlocked cell remains in that direction, and the active cell is left
        ' unchanged.
        Return False
    End Function

    ''' <summary>
    ''' [機能]アクティブ・セルの設定を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Private Function SetActiveCellVertical(ByVal x As Integer, ByVal y As Integer, ByVal isFoward As Boolean) As Boolean
        Dim xStart As Integer
        Dim yStart As Integer
        Dim yEnd As Integer
        Dim signal As Integer
        Dim x2 As Integer
        Dim y2 As Integer

        ' Searches column by column: down or up within column x, starting one row past y, then on
        ' to the next column.
        If isFoward Then
            signal = +1
            xStart = 15
            yEnd = Me.shtKamokuZandakaRengetsu.MaxRows - 1
            yStart = 0
        Else
            signal = -1
            xStart = 2
            yEnd = 0
            yStart = Me.shtKamokuZandakaRengetsu.MaxRows - 1
        End If


        ' Example going forward from (3,5) on an 8-row sheet: the order is (3,6), (3,7), then
        ' (4,0) through (4,7), and so on up to column 15.
        y = y + signal
        For x2 = x To xStart Step signal
            For y2 = y To yEnd Step signal
                If Not Me.shtKamokuZandakaRengetsu.Rows(y2).Hidden Then
                    If Not Me.shtKamokuZandakaRengetsu.Item(x2, y2).Lock Then
                        Me.shtKamokuZandakaRengetsu.ActivePosition = New GrapeCity.Win.ElTabelle.Position(x2, y2)
                        Return True
                    End If
                End If
            Next
            ' Every column after the first restarts from row 0 going forward, or from the last row
            ' going backward.
            y = yStart
        Next

        Return False
    End Function


#End Region

End Class
