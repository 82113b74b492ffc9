' Sets up and navigates two balance-entry grids: it picks a draw pattern and a data pattern from
' the input-style, input-method and input-unit radio buttons, the start-month label and
' uclKeikaTsuki, then locks, unlocks and recolors sheet columns to match. SetDrawPattern calls
' ClearSheet first, so the visible sheet is cut to one hidden row before the new layout is
' applied. ProcessDialogKey reads the shared sheetDrawPattern to choose where focus lands on
' special keys. The two SetActiveCell helpers walk the Rengetsu sheet to the next cell that is
' unlocked and can be activated. GetTsukisu maps a month to its position through tsukisuData,
' which SetDrawPattern also reads directly.
Option Explicit On

Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.Data

Partial Public Class frmZaiPjZandakaInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "定数"

    '決算月

    '列定数（月次）
    Private Enum TsukiColumn
        ''' <summary>
        ''' Column indexes into shtProjectKamokuZandakaTsuki; Tsuki3, Tsuki4 and Tsuki5 are the
        ''' columns SetDrawPattern locks or unlocks and ProcessDialogKey targets.
        ''' </summary>
        Tsuki1 = 0      '１月
        Tsuki2 = 1      '２月
        Tsuki3 = 2      '３月
        Tsuki4 = 3      '４月
        Tsuki5 = 4      '５月
        Tsuki6 = 5      '６月
        Tsuki7 = 6      '７月
        Tsuki8 = 7      '８月
    End Enum

    '行定数（月次）
    Private Enum TsukiRow
        ''' <summary>
        ''' Header and Top share index 0, so both name the first row, which ClearSheet and
        ''' SetDrawPattern hide.
        ''' </summary>
        Header = 0      'ヘッダー行
        Top = 0
    End Enum

    '列定数（連月）
    Private Enum RengetsuColumn
        ''' <summary>
        ''' Rengetsu4 (3) is the base of the 12-column loop in SetDrawPattern, and Rengetsu4 to
        ''' Rengetsu18 (3 to 17) bound the Tab search in ProcessDialogKey.
        ''' </summary>
        Rengetsu1 = 0       '１ヶ月目
        Rengetsu2 = 1       '２ヶ月目
        Rengetsu3 = 2       '３ヶ月目
        Rengetsu4 = 3       '４ヶ月目
        Rengetsu15 = 14     '１５ヶ月目
        Rengetsu16 = 15     '１６ヶ月目
        Rengetsu17 = 16     '１７ヶ月目
        Rengetsu18 = 17     '１８ヶ月目
    End Enum

    '行定数（連月）
    Private Enum RengetsuRow
        Header = 0      'ヘッダー行
        Top = 0
    End Enum

    'データパターン定数（月次）
    Private Enum DataPattern
        ''' <summary>
        ''' Stored in sheetDataPattern; the Tsuki and Rengetsu members reuse values 1 to 3, so a
        ''' stored value only has meaning together with the current input style.
        ''' </summary>
        Tsuki1 = 1           '1月目⇒決算月入力　計上月の単位：年（数量のみ）
        Tsuki2 = 2           '決算月入力　計上月の単位：月単位で計上
        Tsuki3 = 3           '計上月入力
        Rengetsu1 = 1           '決算月入力　計上月の単位：年単位で計上（数量のみ）
        Rengetsu2 = 2           '決算月入力　計上月の単位：月単位で計上
        Rengetsu3 = 3           'ケツヨビ入力　計上月の単位：年単位
        Rengetsu4 = 4           'ケツヨビ入力　計上月の単位：月単位
    End Enum

    '描画パターン定数（月次）
    Private Enum DrawPattern
        ''' <summary>
        ''' Each member has a distinct value, so sheetDrawPattern alone tells which layout was
        ''' applied.
        ''' </summary>
        Tsuki1 = 1
        Tsuki2 = 2
        Tsuki3 = 3
        Rengetsu1 = 4
        Rengetsu2 = 5
        Rengetsu3 = 6
    End Enum

#End Region

#Region "コントロール"

#End Region

#Region "メンバー変数"
    '月数データ

    '描画パターン


    'データパターン
    '読み取り専用背景色

#End Region

#Region "画面起動処理"


    ''' <summary>
    ''' シートの描画パターンを設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDrawPattern()

        'シートのクリア
        ClearSheet()

        Dim sheetBackColor As Color
        ' Set from CInt of the start-month label, which throws on empty or non-numeric text, so
        ' the label must be filled before this method runs.
        Dim kaishiTsuki As Integer
        ' Stays 0 unless the scan of entries 0 to 12 finds kaishiTsuki; with 0 the later test
        ' reduces to GetTsukisu(...) < 0.
        Dim tsukisu As Integer


        '計上開始月を数値で保持しておく（文字列のままだと比較ができない）
        kaishiTsuki = CInt(lblShiwakeInputKaishiTsuki.Text)

        '入力方式が月次の場合、月次シートとする
        If optInputStyle0.Checked = True Then

            '入力方式により入力盤制御は変わる
            pnlInputMethod.Enabled = True


            '計上月は、入力方式に関係なく変更可とする
            uclKeikaTsuki.Enabled = True
            lblKeikaTsukiTanni.Enabled = True

            ' The branches below may switch these controls back off; enabling them first keeps a
            ' previous call's disabled state from carrying over.
            pnlInputTanni.Enabled = True

            '計上開始月と計上月が同月の場合
            If tsukisuData.C_ZaiTsukisu(0).Tsuki.Equals(kaishiTsuki) = True Then

                '単月まとめて入力の場合
                If optInputMethod0.Checked = True Then
                    ' Single-month bulk input on the first month freezes the elapsed month and
                    ' unit panel and forces optInputTanni1 on, so the radio matches the locked
                    ' panel.
                    sheetDrawPattern = DrawPattern.Tsuki1
                    sheetDataPattern = DataPattern.Tsuki1
                    uclKeikaTsuki.Enabled = False
                    lblKeikaTsukiTanni.Enabled = False
                    pnlInputTanni.Enabled = False
                        optInputTanni1.Checked = True

                ElseIf CInt(uclKeikaTsuki.Value) = 0 Then
                    ' Elapsed month 0 gets the same patterns as bulk input but leaves
                    ' uclKeikaTsuki enabled so the user can move off 0.
                    sheetDrawPattern = DrawPattern.Tsuki1
                    sheetDataPattern = DataPattern.Tsuki1
                    pnlInputTanni.Enabled = False
                        optInputTanni1.Checked = True

                ElseIf CInt(uclKeikaTsuki.Value) = KessanTsuki Then

                    '経過月：決算月(13)の場合、入力単位はどちらの「本来」のケースに戻してあげればよいか？（選択された方のデータ）
                    If optInputTanni0.Checked = True Then
                        ' At KessanTsuki the unit radio chooses only the layout (Tsuki2 for
                        ' optInputTanni0, Tsuki1 otherwise); the data pattern is Tsuki3 either
                        ' way.
                        sheetDrawPattern = DrawPattern.Tsuki2
                        sheetDataPattern = DataPattern.Tsuki3
                    Else
                        sheetDrawPattern = DrawPattern.Tsuki1
                        sheetDataPattern = DataPattern.Tsuki3
                    End If
                Else

                    ' Any other elapsed month gets the Tsuki3 layout with the unit panel disabled,
                    ' leaving the current unit choice unchanged.
                    sheetDrawPattern = DrawPattern.Tsuki3
                    sheetDataPattern = DataPattern.Tsuki3
                    pnlInputTanni.Enabled = False
                End If

                '計上開始月と計上月が同月以外の場合
            Else

                '単月まとめて入力の場合
                If optInputMethod0.Checked = True Then

                    '年単独での計上かを判定
                    If tsukisuData.C_ZaiTsukisu(shiwakeInputKaishiTsukisu - 1 - 1).YukoKbn = True Then

                        ' Reached when the entry at shiwakeInputKaishiTsukisu - 2 has YukoKbn set,
                        ' e.g. 4 reads C_ZaiTsukisu(2); a value below 2 gives a negative index.
                        ' The unit radio picks the layout while the data pattern stays Tsuki2.
                        If optInputTanni0.Checked = True Then
                            sheetDrawPattern = DrawPattern.Tsuki2
                            sheetDataPattern = DataPattern.Tsuki2
                        Else
                            sheetDrawPattern = DrawPattern.Tsuki1
                            sheetDataPattern = DataPattern.Tsuki2
                        End If

                        ' Only the elapsed month is frozen here; the unit panel stays enabled so
                        ' the user can still switch between the Tsuki2 and Tsuki1 layouts.
                        uclKeikaTsuki.Enabled = False
                        lblKeikaTsukiTanni.Enabled = False

                    Else

                        ' Without YukoKbn on that entry, it falls back to the bulk setup: same
                        ' patterns, same disabled controls, optInputTanni1 forced on.
                        sheetDrawPattern = DrawPattern.Tsuki1
                        sheetDataPattern = DataPattern.Tsuki1
                        uclKeikaTsuki.Enabled = False
                        lblKeikaTsukiTanni.Enabled = False
                        pnlInputTanni.Enabled = False
                            optInputTanni1.Checked = True
                    End If

                    'ケツヨビ入力選択時
                ElseIf CInt(uclKeikaTsuki.Value) = 0 Then
                    sheetDrawPattern = DrawPattern.Tsuki1
                    sheetDataPattern = DataPattern.Tsuki1
                    pnlInputTanni.Enabled = False
                        optInputTanni1.Checked = True

                    '経過月が決算月（13）の場合
                ElseIf CInt(uclKeikaTsuki.Value) = KessanTsuki Then

                    '経過月：決算月(13)の場合、入力単位はどちらの「本来」のケースに戻してあげればよいか？（選択された方のデータ）
                    If optInputTanni0.Checked = True Then
                        sheetDrawPattern = DrawPattern.Tsuki2
                        sheetDataPattern = DataPattern.Tsuki3
                    Else
                        sheetDrawPattern = DrawPattern.Tsuki1
                        sheetDataPattern = DataPattern.Tsuki3
                    End If

                    '上記以外
                Else
                    '計上開始月に該当する月数を取得
                    For i = 0 To 12
                        ' Scans 13 entries (0 to 12), so C_ZaiTsukisu needs at least 13 items
                        ' here, while GetTsukisu scans only 0 to 11.
                        If tsukisuData.C_ZaiTsukisu(i).Tsuki.Equals(kaishiTsuki) = True Then
                            tsukisu = tsukisuData.C_ZaiTsukisu(i).Tsukisu
                            Exit For
                        End If
                    Next

                    ' Example: if the start month's tsukisu is 5 and the elapsed value maps to 3,
                    ' then 3 < 5 and the unit radio picks Tsuki2 or Tsuki1. A mapping to 7 takes
                    ' Tsuki3 with the unit panel off. A tsukisu equal to KessanTsuki always takes
                    ' the first branch.
                    If tsukisu = KessanTsuki OrElse GetTsukisu(uclKeikaTsuki.Value) < tsukisu Then
                        If optInputTanni0.Checked = True Then
                            sheetDrawPattern = DrawPattern.Tsuki2
                            sheetDataPattern = DataPattern.Tsuki3
                        Else
                            sheetDrawPattern = DrawPattern.Tsuki1
                            sheetDataPattern = DataPattern.Tsuki3
                        End If
                    Else
                        sheetDrawPattern = DrawPattern.Tsuki3
                        sheetDataPattern = DataPattern.Tsuki3
                        pnlInputTanni.Enabled = False
                    End If
                End If

            End If

            '入力方式が連月の場合、連月シートとする
        Else
            ' ProcessDialogKey checks this TabStop before moving focus into the Rengetsu sheet.
            shtProjectKamokuZandakaRengetsu.TabStop = True

            '計上開始月と計上月が同月の場合
            If tsukisuData.C_ZaiTsukisu(0).Tsuki.Equals(kaishiTsuki) = True Then

                ' For this style, the layout depends only on whether entry 0 matches the start
                ' month. The unit radio then picks the data pattern: year unit gives Rengetsu1 or
                ' Rengetsu3, month unit gives Rengetsu2 or Rengetsu4.
                sheetDrawPattern = DrawPattern.Rengetsu1

                '年単位の場合
                If optInputTanni0.Checked = True Then
                    sheetDataPattern = DataPattern.Rengetsu1
                    '月単位の場合
                Else
                    sheetDataPattern = DataPattern.Rengetsu2
                End If

                '計上開始月と計上月が同月以外の場合
            Else

                sheetDrawPattern = DrawPattern.Rengetsu2

                '年単位の場合
                If optInputTanni0.Checked = True Then
                    sheetDataPattern = DataPattern.Rengetsu3
                    '月単位の場合
                Else
                    sheetDataPattern = DataPattern.Rengetsu4
                End If

            End If

        End If

        'シートの背景色を取得
        sheetBackColor = SystemColors.Window

        '現在の入力方式によって、入力可能なセル、不可能なセルの設定を行う
        If dgdProjectKamokuZandakaTsuki.Visible = True Then

            ' Which block runs depends on grid visibility, not on sheetDrawPattern, so the visible
            ' grid must already match the chosen input style.
            With shtProjectKamokuZandakaTsuki
                '再描画を止める
                .Redraw = False

                '行表示切り替え
                .Rows(0).Hidden = True
                ' InitCell runs before the column settings below, so those settings are the last
                ' applied.
                shtProjectKamokuZandakaTsuki.Controller.InitCell()


                ' Leaves Tsuki5 as the only editable column, which is the column ProcessDialogKey
                ' activates for this layout.
                If sheetDrawPattern = DrawPattern.Tsuki1 Then            '金額を入力不可、残高実数と残高入力を入力可にする

                    '金額列入力不可にする

                    With .Columns(TsukiColumn.Tsuki3)
                        .Lock = True
                        .CanActivate = False
                        .BackColor = readOnlyColor
                    End With

                    With .Columns(TsukiColumn.Tsuki4)
                        .Lock = True
                        .CanActivate = False
                        .BackColor = readOnlyColor
                    End With

                    '残高列入力可のセルに変更

                    With .Columns(TsukiColumn.Tsuki5)
                        .Lock = False
                        .CanActivate = True
                        .BackColor = sheetBackColor
                    End With

                ElseIf sheetDrawPattern = DrawPattern.Tsuki2 Then        '金額残高入力可、残高実数を入力不可にする

                    '金額、残高列入力可のセルに変更
                    With .Columns(TsukiColumn.Tsuki3)
                        .Lock = False
                        .CanActivate = True
                        .BackColor = sheetBackColor
                    End With

                    With .Columns(TsukiColumn.Tsuki4)
                        .Lock = False
                        .CanActivate = True
                        .BackColor = sheetBackColor
                    End With

                    '残高実数列入力不可にする
                    With .Columns(TsukiColumn.Tsuki5)
                        .Lock = True
                        .CanActivate = False
                        .BackColor = readOnlyColor
                    End With

                    '計上する年単位を入力可能にする
                ElseIf sheetDrawPattern = DrawPattern.Tsuki3 Then

                    ' All three columns are locked, but Tsuki5 keeps CanActivate so the cursor can
                    ' still land there, as ProcessDialogKey does for Tsuki3.
                    With .Columns(TsukiColumn.Tsuki3)
                        .Lock = True
                        .CanActivate = False
                        .BackColor = readOnlyColor
                    End With

                    With .Columns(TsukiColumn.Tsuki4)
                        .Lock = True
                        .CanActivate = False
                        .BackColor = readOnlyColor
                    End With

                    With .Columns(TsukiColumn.Tsuki5)
                        .Lock = True
                        .CanActivate = True
                        .BackColor = readOnlyColor
                    End With

                End If


                '再描画開始
                .Redraw = True

            End With

        ElseIf dgdProjectKamokuZandakaRengetsu.Visible = True Then

            '連月シートの場合の描画処理

            With shtProjectKamokuZandakaRengetsu

                .Redraw = False

                '行表示切り替え
                .Rows(0).Hidden = True
                shtProjectKamokuZandakaRengetsu.Controller.InitCell()

                '一旦、最初は単純に、色つけだけする
                shtProjectKamokuZandakaRengetsu.Controller.SetCellBackColor(New Position(2, RengetsuRow.Top), sheetBackColor)
                ' Column 2 of the top row is recolored and made activatable before the pattern
                ' loop, which only touches columns 3 to 14.
                shtProjectKamokuZandakaRengetsu.CellPosition = New Position(2, RengetsuRow.Top)
                shtProjectKamokuZandakaRengetsu.CellCanActivate = True

                If sheetDrawPattern = DrawPattern.Rengetsu1 OrElse sheetDrawPattern = DrawPattern.Rengetsu2 Then

                    Dim flag As Boolean
                    ' flag starts True and turns False for good at the entry matching kaishiTsuki.
                    ' Columns before that entry stay editable; that column and all later ones are
                    ' locked and use readOnlyColor. Example: a match at i = 4 keeps columns 3 to 6
                    ' editable and locks 7 to 14. Disabled columns only get SystemColors.Control.
                    flag = True
                    For i = 0 To 12 - 1
                        If tsukisuData.C_ZaiTsukisu(i).Tsuki.Equals(kaishiTsuki) = True Then
                            flag = False
                        End If

                        If .Columns(RengetsuColumn.Rengetsu4 + i).Enabled Then
                            .Columns(RengetsuColumn.Rengetsu4 + i).Lock = Not (flag)
                            .Columns(RengetsuColumn.Rengetsu4 + i).BackColor = IIf(flag, sheetBackColor, readOnlyColor)
                        Else
                            .Columns(RengetsuColumn.Rengetsu4 + i).BackColor = SystemColors.Control
                        End If
                    Next
                ElseIf sheetDrawPattern = DrawPattern.Rengetsu3 Then

                    ' Rengetsu3 resets the color of columns 3 to 14 without changing their locks.
                    For j As Integer = 3 To 14
                        .Columns(j).BackColor = sheetBackColor
                    Next
                End If

                '片方成分を描画終了後に、再描画フラグを元に戻す
                .Redraw = True
            End With

        End If

    End Sub

    ''' <summary>
    ''' シートのクリア
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ClearSheet()

        ' Only the visible grid is cleared; only one of the two branches runs.
        If dgdProjectKamokuZandakaTsuki.Visible Then

            With shtProjectKamokuZandakaTsuki
                .Redraw = False
                ' With MaxRows at 1, the Clear range spans every column of the single remaining
                ' row.
                .MaxRows = 1
                .Clear(New Range(0, 0, .MaxColumns - 1, .MaxRows - 1, CType(1, RangeStyle)), CType(1, DataTransferMode))
                .Rows(0).Hidden = True
                .Redraw = True
            End With
            ' Only the monthly grid is disabled after clearing; the Rengetsu grid keeps its
            ' enabled state.
            dgdProjectKamokuZandakaTsuki.Enabled = False

        ElseIf dgdProjectKamokuZandakaRengetsu.Visible Then

            With shtProjectKamokuZandakaRengetsu
                .Redraw = False
                .MaxRows = 1
                .Clear(New Range(0, 0, .MaxColumns - 1, .MaxRows - 1, CType(1, RangeStyle)), CType(1, DataTransferMode))
                .Redraw = True
                .Rows(0).Hidden = True
            End With

        End If

        ' Disabled after either clear; ProcessDialogKey checks this Enabled when choosing a
        ' fallback focus target.
        uclAtamadashiKamokuCode.Enabled = False

    End Sub

#End Region

#Region "キーイベント"

    ''' <summary>
    ''' 特殊キー制御
    ''' </summary>
    ''' <param name="keyData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' Dispatches on the active control's name; anything not consumed falls through to
        ' MyBase.ProcessDialogKey at the end.
        Select Case Me.ActiveControl.Name

            Case btnBaseAffirmation.Name

                ' Ctrl+Shift+Backspace, with or without Alt, from btnBaseAffirmation moves focus
                ' back into the input area, and the key is consumed.
                If keyData = (Keys.Control Or Keys.Shift Or Keys.Back) OrElse keyData = (Keys.Control Or Keys.Alt Or Keys.Shift Or Keys.Back) Then

                    If dgdProjectKamokuZandakaTsuki.Visible Then

                        '月次シートのデータ入力可能セルの最後のセルから抜ける
                        If shtProjectKamokuZandakaTsuki.ViewMode <> ViewMode.Protect AndAlso shtProjectKamokuZandakaTsuki.TabStop Then

                            Dim targetRow As Integer
                            targetRow = 0
                            Dim targetColumn As Integer

                            ' targetColumn is Tsuki5 for Tsuki1, Tsuki4 for Tsuki2, and stays 0
                            ' for any other layout.
                            targetColumn = 0
                            If sheetDrawPattern = DrawPattern.Tsuki1 Then
                                targetColumn = TsukiColumn.Tsuki5
                            ElseIf sheetDrawPattern = DrawPattern.Tsuki2 Then
                                targetColumn = TsukiColumn.Tsuki4
                            End If

                            ' Scans bottom-up for the last unlocked cell in targetColumn; if none
                            ' is found, targetRow stays 0 and the active position is unchanged.
                            For i = shtProjectKamokuZandakaTsuki.MaxRows - 1 To 0 Step -1
                                If shtProjectKamokuZandakaTsuki(targetColumn, i).Lock = False Then
                                    shtProjectKamokuZandakaTsuki.ActivePosition = New Position(targetColumn, i)
                                    targetRow = i

                                    Exit For
                                End If
                            Next

                            '入力エリア下部が表示されるようにスクロール
                            targetRow = targetRow - (shtProjectKamokuZandakaTsuki.BottomRight.Row - shtProjectKamokuZandakaTsuki.TopLeft.Row)
                            ' targetRow is moved up by the visible row span so the target shows at
                            ' the bottom of the view. Example: target 20 with view rows 5 to 14
                            ' (span 9) gives top row 11. Negative results are clamped to 0.
                            If targetRow < 0 Then
                                targetRow = 0
                            End If
                            ZaiFw2GridUtility.ScrollTopLeft(shtProjectKamokuZandakaTsuki, New Position(targetColumn, targetRow))
                            shtProjectKamokuZandakaTsuki.Focus()

                            'プロジェクトコード未入力
                        ElseIf String.Empty.Equals(uclProjectCode.Text.Trim) Then
                            ' When the sheet cannot take focus, focus falls back through the
                            ' header controls: project code if blank, then the first one that is
                            ' enabled.
                            uclProjectCode.Focus()

                            '頭出し科目コード入力可
                        ElseIf uclAtamadashiKamokuCode.Enabled Then
                            uclAtamadashiKamokuCode.Focus()

                            '入力単位入力可
                        ElseIf pnlInputTanni.Enabled Then
                            If optInputTanni0.Checked Then
                                optInputTanni0.Focus()
                            Else
                                optInputTanni1.Focus()
                            End If

                            '入力画面に経過月入力項目が存在する
                        ElseIf uclKeikaTsuki.Enabled Then
                            uclKeikaTsuki.Focus()
                        Else
                            optInputMethod0.Focus()
                        End If
                    ElseIf dgdProjectKamokuZandakaRengetsu.Visible Then
                        '連月シートのときの制御
                        If shtProjectKamokuZandakaRengetsu.TabStop Then

                            'BOTTOMの場所を設定する
                            For i = shtProjectKamokuZandakaRengetsu.MaxRows - 1 To 0 Step -1
                                ' Column 15 is the last Rengetsu input column and also the forward
                                ' limit used by SetActiveCellHorizontal.
                                If shtProjectKamokuZandakaRengetsu(15, i).Lock = False Then
                                    shtProjectKamokuZandakaRengetsu.ActivePosition = New Position(15, i)
                                    Exit For
                                End If
                            Next


                            shtProjectKamokuZandakaRengetsu.Focus()

                        Else

                            ' When the Rengetsu sheet is not a tab stop, focus goes to whichever
                            ' optCursorIdoSettei radio is checked.
                            If optCursorIdoSettei0.Checked Then
                                optCursorIdoSettei0.Focus()
                            Else
                                optCursorIdoSettei1.Focus()
                            End If
                        End If
                    End If
                    ' Returns True even when neither grid is visible, so the key combination is
                    ' always consumed here.
                    Return True

                End If

            Case optCursorIdoSettei0.Name, optCursorIdoSettei1.Name

                ' Tab or Enter from the cursor radios moves into the first input cell of the
                ' visible grid.
                If keyData = Keys.Tab OrElse keyData = Keys.Enter Then

                    '月次シートの場合の制御
                    If dgdProjectKamokuZandakaTsuki.Visible = True Then

                        If shtProjectKamokuZandakaTsuki.TabStop Then

                            '年を入力する場所にフォーカスを当てる
                            If sheetDrawPattern = DrawPattern.Tsuki1 OrElse sheetDrawPattern = DrawPattern.Tsuki3 Then
                                ' Each start cell is the first editable or activatable column that
                                ' SetDrawPattern left for that layout.
                                shtProjectKamokuZandakaTsuki.ActivePosition = New Position(TsukiColumn.Tsuki5, TsukiRow.Top)
                            ElseIf sheetDrawPattern = DrawPattern.Tsuki2 Then
                                shtProjectKamokuZandakaTsuki.ActivePosition = New Position(TsukiColumn.Tsuki3, TsukiRow.Top)
                            End If

                            shtProjectKamokuZandakaTsuki.Focus()
                        Else
                            Return MyBase.ProcessDialogKey(keyData)
                        End If

                        '連月シートの場合の制御
                    ElseIf dgdProjectKamokuZandakaRengetsu.Visible = True Then

                        If shtProjectKamokuZandakaRengetsu.TabStop Then

                            ' Checks columns 3 to 17 on the top row for the first unlocked cell;
                            ' if none is found, the active position is left as it was.
                            For i = RengetsuColumn.Rengetsu4 To RengetsuColumn.Rengetsu18

                                If Not (shtProjectKamokuZandakaRengetsu(i, RengetsuRow.Top).Lock) Then
                                    shtProjectKamokuZandakaRengetsu.ActivePosition = New Position(i, RengetsuRow.Top)
                                    Exit For
                                End If
                            Next

                            shtProjectKamokuZandakaRengetsu.Focus()

                        Else

                            Return MyBase.ProcessDialogKey(keyData)

                        End If

                    End If
                    ' Consumed even when neither grid is visible; the base handler is reached only
                    ' when the visible sheet is not a tab stop.
                    Return True
                End If

        End Select

        Return MyBase.ProcessDialogKey(keyData)

    End Function

#End Region

#Region "ファンクションキーイベント"

    ''' <summary>
    ''' SF2,SF3制御処理
    ''' </summary>
    ''' <param name="isEnabled"></param>
    ''' <remarks></remarks>
    Private Sub SetEnabledSF2AndSF3(ByVal isEnabled As Boolean)

        '利用可能／不可能設定
        uclBaseFunction.SF2Enabled = isEnabled
        uclBaseFunction.SF3Enabled = isEnabled

        ' Captions are blanked when disabled so no label appears for keys that cannot be used.
        If isEnabled Then
            uclBaseFunction.SF2KeyText = "案内前進"
            uclBaseFunction.SF3KeyText = "案内後退"
        Else
            uclBaseFunction.SF2KeyText = String.Empty
            uclBaseFunction.SF3KeyText = String.Empty
        End If

    End Sub

#End Region

#Region "サブルーチン"

    ''' <summary>
    ''' 小数点以下二位でデータを切り捨てる
    ''' </summary>
    ''' <param name="zandakaData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CutData(ByVal zandakaData As Object) As Object
        ' DBNull passes through unchanged so empty cells stay empty. Other values go through CDec,
        ' which throws on non-numeric input, and then CutDecimal with the bounds 9999999999999 and
        ' -9999999999999.
        If IsDBNull(zandakaData) Then
            Return zandakaData
        End If
        Return DecimalUtil.CutDecimal(CDec(zandakaData), 9999999999999D, -9999999999999D)
    End Function

    Private Function GetTsukisu(ByVal tsuki As Object) As Integer
        Dim retval As Integer
        retval = CInt(tsuki)
        '月⇒月数に変換する
        If 0 < retval AndAlso retval < KessanTsuki Then
            For i As Integer = 0 To 11
                '指定月数となる月を取得
                If tsukisuData.C_ZaiTsukisu(i).Tsuki = retval Then
                    retval = tsukisuData.C_ZaiTsukisu(i).Tsukisu
                    Exit For
                End If
            Next
        End If
        GetTsukisu = retval
    End Function

    ''' <summary>
    ''' 連月シートで横方向に次の入力可能セルをアクティブにする
    ''' </summary>
    ''' <param name="x"></param>
    ''' <param name="y"></param>
    ''' <param name="isfoward"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SetActiveCellHorizontal(ByVal x As Integer, ByVal y As Integer, ByVal isfoward As Boolean) As Boolean
        Dim lastColumn As Integer
        Dim lastRow As Integer
        Dim firstColumn As Integer
        Dim stepValue As Integer

        ' Forward runs columns 2 to 15 over rows downward to the last row; backward runs columns
        ' 15 to 2 over rows upward to row 0.
        If isfoward Then
            stepValue = 1
            lastColumn = 15
            lastRow = shtProjectKamokuZandakaRengetsu.MaxRows - 1
            firstColumn = 2
        Else
            stepValue = -1
            lastColumn = 2
            lastRow = 0
            firstColumn = 15
        End If

        ' Stepping once before the loop skips the starting cell itself.
        x = x + stepValue

        ' Row-major search that skips hidden rows; after the first row the column restarts at
        ' firstColumn. Example: forward from (15, 0) gives x = 16, so row 0 yields nothing and row
        ' 1 starts at column 2. Returns False without moving when nothing qualifies.
        For row As Integer = y To lastRow Step stepValue
            If Not shtProjectKamokuZandakaRengetsu.Rows(row).Hidden Then
                For col As Integer = x To lastColumn Step stepValue
                    If Not shtProjectKamokuZandakaRengetsu(col, row).Lock AndAlso shtProjectKamokuZandakaRengetsu(col, row).CanActivate Then
                        shtProjectKamokuZandakaRengetsu.ActivePosition = New Position(col, row)
                        Return True
                    End If
                Next
            End If
            x = firstColumn
        Next

        Return False
    End Function

    ''' <summary>
    ''' 連月シートで縦方向に次の入力可能セルをアクティブにする
    ''' </summary>
    ''' <param name="x"></param>
    ''' <param name="y"></param>
    ''' <param name="isfoward"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SetActiveCellVertical(ByVal x As Integer, ByVal y As Integer, ByVal isfoward As Boolean) As Boolean
        Dim lastColumn As Integer
        Dim lastRow As Integer
        Dim firstRow As Integer
        Dim stepValue As Integer

        ' Forward runs rows downward in columns up to 15; backward runs rows upward in columns
        ' down to 2.
        If isfoward Then
            stepValue = 1
            lastColumn = 15
            lastRow = shtProjectKamokuZandakaRengetsu.MaxRows - 1
            firstRow = 0
        Else
            stepValue = -1
            lastColumn = 2
            lastRow = 0
            firstRow = shtProjectKamokuZandakaRengetsu.MaxRows - 1
        End If

        ' Stepping once before the loop skips the starting cell itself.
        y = y + stepValue

        ' Column-major search; after the first column the row restarts at firstRow. Example:
        ' forward from the last row of column 5 finds nothing in column 5, then scans column 6
        ' from row 0. Hidden rows are skipped per cell, and the method returns False if no cell
        ' qualifies.
        For col As Integer = x To lastColumn Step stepValue
            For row As Integer = y To lastRow Step stepValue
                If Not shtProjectKamokuZandakaRengetsu.Rows(row).Hidden AndAlso Not shtProjectKamokuZandakaRengetsu(col, row).Lock AndAlso shtProjectKamokuZandakaRengetsu(col, row).CanActivate Then
                    shtProjectKamokuZandakaRengetsu.ActivePosition = New Position(col, row)
                    Return True
                End If
            Next
            y = firstRow
        Next

        Return False
    End Function

#End Region

End Class
