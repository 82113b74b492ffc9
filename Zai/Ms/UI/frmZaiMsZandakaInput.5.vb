' This partial form class handles the balance-entry sheets when the elapsed-month control or the
' input-unit option changes. It copies the visible sheet's edits into the cKamokuZandakaData rows
' and compares them with baseline values. When they differ, it runs CheckKariKashiSagaku and
' CheckKamokuSagaku and calls UpdateKamokuZandaka, then redraws through SetDrawPattern and the
' Draw methods. Two grids alternate, dgdKamokuZandakaTsuki holding shtKamokuZandakaTsuki and
' dgdKamokuZandakaRengetsu holding shtKamokuZandakaRengetsu, and whichever is visible decides the
' write, compare and draw path. Shared state includes keikaTsukiTaihi, isCheckedSagaku,
' sheetDrawPattern, sheetDataPattern and the rengetsu*Taihi baselines. It also jumps to an account
' row by code and sets the Enter key direction.
Imports Jalnorex.Ixvorio.Framework.Library
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmZaiMsZandakaInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "変数"
    '--------------------------------------------------------------------------------
    ' 変数<<データクラス>>
    '--------------------------------------------------------------------------------

    '--------------------------------------------------------------------------------
    ' 変数<<ローカル定数>>
    '--------------------------------------------------------------------------------

    '決算月

    '--------------------------------------------------------------------------------
    ' 変数<<ローカル変数>>
    '--------------------------------------------------------------------------------

    ' 行を再描画するシートのパターン
    ' 行にデータを書き込むシートのパターン
    ' 月別金額の退避領域

    ' 仕訳入力開始月数
    ' 画面データに不整合がチェック済みフラグ

#End Region

#Region "メソッド"
    '////////////////////////////////////////////////////////////////////////////////
    '///
    '/// メソッド<<Privateメソッド>>
    '///
    '////////////////////////////////////////////////////////////////////////////////

    '************************************************************************************************
    '機能     :  経過月変更メソッド
    '引数     :  なし
    '返り値   :  なし
    '機能説明 :  
    '               1.内部変数cKamokuZandakaDataが存在し件数が１以上の時、
    '                 シートの編集内容をデータクラスへ書き込み、変更があれば整合性チェック後に更新する
    '               2.経過月に応じてシートを再描画する
    '************************************************************************************************
    Private Sub ChangeKeikaTsuki()

        ' コントロールにデータがない場合は処理を終了
        If IsNothing(NStr(uclKeikaTsuki.Value)) AndAlso IsNothing(NStr(keikaTsukiTaihi)) Then
            ' Nothing was selected before or now, so there is nothing to save or redraw; the clear
            ' case, where only the new value is empty, falls through to the full processing below.
            Return
        ElseIf IsNothing(NStr(uclKeikaTsuki.Value)) AndAlso Not IsNothing(NStr(keikaTsukiTaihi)) Then
            ' クリアの場合は以降の処理へ
        ElseIf NStr(uclKeikaTsuki.Value).Equals(NStr(keikaTsukiTaihi)) Then
            ' 「/」のみ入力で変更がない場合は処理を終了するが、「`」などゼロクリアの場合は以降の処理へ
            Return
        End If
        ' The entered month is kept aside and the previous month is put back into the control,
        ' because the write, compare and check steps must act on the month the sheet still shows;
        ' for sheetDataPattern 3 WriteTsukiToCZaiKamokuZandaka reads
        ' GetTsukisu(uclKeikaTsuki.Value) to pick its target columns.
        Dim KeikaTsuki As Object = uclKeikaTsuki.Value
        uclKeikaTsuki.Value = keikaTsukiTaihi

        '＜データ存在チェック＞ --------------------------------------------------

        ' データが存在する場合
        If Not cKamokuZandakaData Is Nothing _
        AndAlso cKamokuZandakaData.C_ZaiKamokuZandaka.Count > 0 Then

            ' The flag becomes True only when the visible sheet differs from its baseline; if
            ' neither grid is visible, nothing is written and no update runs.
            Dim flgHantei As Boolean = False
            If CType(dgdKamokuZandakaTsuki, Control).Visible = True Then
                WriteTsukiToCZaiKamokuZandaka()
                '変更ありか確認
                If IsModifiedTsuki() Then 'データクラスの値がユーザーの編集内容と異なっていたら(=変更があったら)
                    flgHantei = True
                End If
            ElseIf CType(dgdKamokuZandakaRengetsu, Control).Visible = True Then
                WriteRengetsuToCZaiKamokuZandaka()
                '変更ありか確認
                If IsModifiedRengetsu() Then 'データクラスの値がユーザーの編集内容と異なっていたら(=変更があったら)
                    flgHantei = True
                End If
            End If

            ' Checks and the save run only when something changed, so an unchanged sheet goes
            ' straight to redrawing for the new month.
            If flgHantei = True Then    '変更があれば以下実施


                '<整合性チェック> -----------------------------------------------

                ' 貸借差額チェック
                If CheckKariKashiSagaku() Then

                    '貸借差額発生時
                    uclKeikaTsuki.Value = keikaTsukiTaihi       '経過月を変更前の値に戻す
                    '既に整合性チェックを行っているのでフラグON
                    isCheckedSagaku = True
                    ' Returning here leaves keikaTsukiTaihi untouched, so the control stays on the
                    ' old month and the next change compares against that same month again.
                    Return

                End If

                ' 科目サイド不一致チェック
                If CheckKamokuSagaku() Then

                    '科目サイド不一致時
                    uclKeikaTsuki.Value = keikaTsukiTaihi       '経過月を変更前の値に戻す
                    '既に整合性チェックを行っているのでフラグON
                    isCheckedSagaku = True
                    ' Same handling as the debit/credit check: the old month is kept, the flag
                    ' stays True and the sheet is not redrawn.
                    Return

                End If

                ' フォーカス移動せず処理を続行
                UpdateKamokuZandaka(False)

            End If

        End If

        '＜DB値をシート上に書き込み＞ --------------------------------------------

        uclKeikaTsuki.Value = KeikaTsuki '経過月に入力された値

        'テーブルパターンを求める
        SetDrawPattern()

        ' From here the control again holds the month the user entered, so SetDrawPattern and the
        ' draw methods run with the new value; with no rows the sheet is cleared instead.
        If Not cKamokuZandakaData Is Nothing _
        AndAlso cKamokuZandakaData.C_ZaiKamokuZandaka.Count > 0 Then

            If CType(dgdKamokuZandakaTsuki, Control).Visible = True Then

                ' When the sheet itself is the active control, focus is parked on
                ' uclAtamadashiKamoku during the redraw and then given back to the sheet;
                ' otherwise the sheet is redrawn without moving focus.
                If Me.ActiveControl.Name.Equals(shtKamokuZandakaTsuki.Name) Then
                    uclAtamadashiKamoku.Focus()
                    '行再描画
                    DrawKamokuZandakaTsuki()
                    shtKamokuZandakaTsuki.Focus()
                Else
                    '行再描画
                    DrawKamokuZandakaTsuki()
                End If

            ElseIf CType(dgdKamokuZandakaRengetsu, Control).Visible = True Then

                ' Same focus handling as the Tsuki branch, applied to the Rengetsu sheet.
                If Me.ActiveControl.Name.Equals(shtKamokuZandakaRengetsu.Name) Then
                    uclAtamadashiKamoku.Focus()
                    '行再描画
                    DrawKamokuZandakaRengetsu()
                    shtKamokuZandakaRengetsu.Focus()
                Else
                    '行再描画
                    DrawKamokuZandakaRengetsu()
                End If
            End If
        Else

            'シートクリア
            ClearSheet()

        End If

        '1つ前のデータ退避
        keikaTsukiTaihi = uclKeikaTsuki.Value
        ' The month and its KiKbn become the new baseline that the guard at the top and any later
        ' check failure restore to; isCheckedSagaku is cleared only on this fully successful path.
        keikaTsukiKiKbnTaihi = uclKeikaTsuki.KiKbn
        '整合性チェック済みフラグOFF
        isCheckedSagaku = False

    End Sub

    '************************************************************************************************
    '機能     :  入力金額単位０設定メソッド
    '引数     :  なし
    '返り値   :  なし
    '機能説明 :  
    '               1.内部変数cKamokuZandakaDataがある時
    '                 シートの編集内容をデータクラスへ書き込み、変更があれば整合性チェック後に更新する
    '               2.DBの値をシート上に書き込む
    '************************************************************************************************
    Private Sub SetInputTanni0()

        '＜データ存在チェック＞ --------------------------------------------------

        ' データが存在する場合
        If Not cKamokuZandakaData Is Nothing _
        AndAlso cKamokuZandakaData.C_ZaiKamokuZandaka.Count > 0 Then
            ' The write, compare and check sequence matches ChangeKeikaTsuki, but on a check
            ' failure the option buttons are restored instead of a month value, and
            ' isCheckedSagaku is not touched.
            Dim flgHantei As Boolean = False
            If CType(dgdKamokuZandakaTsuki, Control).Visible = True Then
                WriteTsukiToCZaiKamokuZandaka()
                '変更ありか確認
                If IsModifiedTsuki() Then 'データクラスの値がユーザーの編集内容と異なっていたら(=変更があったら)
                    flgHantei = True
                End If
            ElseIf CType(dgdKamokuZandakaRengetsu, Control).Visible = True Then
                WriteRengetsuToCZaiKamokuZandaka()
                '変更ありか確認
                If IsModifiedRengetsu() Then 'データクラスの値がユーザーの編集内容と異なっていたら(=変更があったら)
                    flgHantei = True
                End If
            End If

            If flgHantei = True Then    '変更があれば以下実施

                '<整合性チェック> -----------------------------------------------

                ' 貸借差額チェック
                If CheckKariKashiSagaku() Then

                    '貸借差額発生時
                    If optInputTanni0.Checked Then
                        ' The new choice is undone by checking the other button. If optInputTanni0
                        ' is checked now, the user had just moved to it, so optInputTanni1 is
                        ' checked again; focus goes to the restored button.
                        optInputTanni1.Checked = True
                        optInputTanni1.Focus()
                    Else
                        optInputTanni0.Checked = True
                        optInputTanni0.Focus()
                    End If

                    ' No redraw happens after a failed check, so the sheet keeps showing the data
                    ' in the unit it had before.
                    Return

                End If

                ' 科目サイド不一致チェック
                If CheckKamokuSagaku() Then

                    '科目サイド不一致時
                    If optInputTanni0.Checked Then
                        optInputTanni1.Checked = True
                        optInputTanni1.Focus()
                    Else
                        optInputTanni0.Checked = True
                        optInputTanni0.Focus()
                    End If

                    Return

                End If

                ' フォーカス移動せず処理を続行
                UpdateKamokuZandaka(False)

            End If

        End If

        '＜DB値をシート上に書き込み＞ --------------------------------------------

        'テーブルパターンを求める
        SetDrawPattern()

        ' データが存在する場合
        If Not cKamokuZandakaData Is Nothing _
        AndAlso cKamokuZandakaData.C_ZaiKamokuZandaka.Count > 0 Then

            '行再描画
            If CType(dgdKamokuZandakaTsuki, Control).Visible = True Then

                ' Unlike ChangeKeikaTsuki, the redraw here does not move focus away from the sheet
                ' first.
                DrawKamokuZandakaTsuki()

            ElseIf CType(dgdKamokuZandakaRengetsu, Control).Visible = True Then

                DrawKamokuZandakaRengetsu()

            End If

        Else

            'シートクリア
            ClearSheet()

        End If

    End Sub

    '************************************************************************************************
    '機能     :  科目コード入力メソッド
    '引数     :  なし
    '返り値   :  なし
    '機能説明 :  
    '************************************************************************************************
    Private Sub SearchAtamaDashiKamokuCode()

        ' An empty code or an empty table ends the search early, and the typed code is then not
        ' cleared.
        If uclAtamadashiKamokuCode.Text.Equals(String.Empty) OrElse cKamokuZandakaData Is Nothing OrElse cKamokuZandakaData.C_ZaiKamokuZandaka.Count <= 0 Then Return

        Dim key As String = uclAtamadashiKamokuCode.Text
        ' The filter keeps rows whose KamokuCodeChar is at or after the typed text in string
        ' order, sorted by that column. For example, with codes "100" and "200" and key "15",
        ' "100" sorts before "15", so find(0) is the "200" row.
        Dim find As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow() = CType(cKamokuZandakaData.C_ZaiKamokuZandaka.Select(String.Format("'{0}' <= KamokuCodeChar", key), "KamokuCodeChar"), Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Dim atamaRowIndex As Integer

        '見つからない場合末尾の行
        If find.Length = 0 Then
            ' When no code sorts at or after the key, the cursor goes to the last row.
            atamaRowIndex = cKamokuZandakaData.C_ZaiKamokuZandaka.Count - 1
        Else
            ' Select returns rows in sorted order, not their positions, so the table is scanned by
            ' KamokuNaibuID to find the row's index; that index is used directly as the sheet row,
            ' relying on sheet rows following table order.
            For index As Integer = 0 To cKamokuZandakaData.C_ZaiKamokuZandaka.Count - 1
                Dim row As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow = cKamokuZandakaData.C_ZaiKamokuZandaka(index)
                If find(0).KamokuNaibuID = row.KamokuNaibuID Then
                    atamaRowIndex = index
                    Exit For
                End If
            Next
        End If
        Dim targetSheet As Framework.UI.JalnorexSheetEx
        Dim targetPosition As Position

        ' The column depends on the sheet state. With no active cell it is column 0; for
        ' sheetDrawPattern 1 or 3 it is column 4; for pattern 2 it is column 2. Any other pattern
        ' leaves targetPosition unassigned.
        If CType(dgdKamokuZandakaTsuki, Control).Visible = True Then
            targetSheet = shtKamokuZandakaTsuki
            Dim pos As Position = shtKamokuZandakaTsuki.ActivePosition
            If pos.IsEmpty Then
                targetPosition = New Position(0, atamaRowIndex)
            ElseIf sheetDrawPattern = 1 OrElse sheetDrawPattern = 3 Then
                targetPosition = New Position(4, atamaRowIndex)
            ElseIf sheetDrawPattern = 2 Then
                targetPosition = New Position(2, atamaRowIndex)
            End If
        ElseIf CType(dgdKamokuZandakaRengetsu, Control).Visible = True Then
            targetSheet = shtKamokuZandakaRengetsu
            ' For the Rengetsu sheet the cursor lands on the first unlocked cell among columns 2
            ' to 15 of the target row; if all of them are locked, targetPosition stays unassigned.
            If shtKamokuZandakaRengetsu.ActivePosition.IsEmpty Then
                targetPosition = New Position(0, atamaRowIndex)
            Else
                '定型的な移動
                For col As Integer = 2 To 15
                    If Not shtKamokuZandakaRengetsu(col, atamaRowIndex).Lock Then
                        targetPosition = New Position(col, atamaRowIndex)
                        Exit For
                    End If
                Next
            End If

        End If
        ' The target cell is scrolled to the top-left of the view before it is activated, so the
        ' found account appears as the first visible row.
        If Not targetPosition.IsEmpty Then
            Fw2.UI.ZaiFw2GridUtility.ScrollTopLeft(targetSheet, targetPosition)
            targetSheet.ActivePosition = targetPosition
            targetSheet.Focus()
        End If
        '後処理
        uclAtamadashiKamokuCode.Text = String.Empty

    End Sub

    '************************************************************************************************
    '機能     :  入力行カーソル移動設定メソッド(旧:CursorIdoSyori)
    '引数     :  なし
    '返り値   :  なし
    '機能説明 :  
    '               1.表示モードにより入力行カーソル移動設定が必要かを判定し、必要な場合は実施
    '************************************************************************************************
    Private Sub CursorIdoSettei()

        'パネルが表示されている時  
        If CType(pnlCursorIdoSettei, Control).Visible = True Then

            '＜シートのEnterキー移動方向設定＞　表示モードにより切り替える。 -------

            If CType(dgdKamokuZandakaTsuki, Control).Visible = True Then

                ' The Enter direction is set only while pnlCursorIdoSettei is visible; otherwise
                ' the sheet's current EnterMoveDirection stays as it is.
                If optCursorIdoSettei0.Checked = True Then

                    shtKamokuZandakaTsuki.EnterMoveDirection = Framework.UI.JalnorexSheetEx.Direction.D

                Else

                    shtKamokuZandakaTsuki.EnterMoveDirection = Framework.UI.JalnorexSheetEx.Direction.R

                End If


            ElseIf CType(dgdKamokuZandakaRengetsu, Control).Visible = True Then

                ' Same choice for the Rengetsu sheet: optCursorIdoSettei0 gives Direction.D, the
                ' other option gives Direction.R.
                If optCursorIdoSettei0.Checked = True Then

                    shtKamokuZandakaRengetsu.EnterMoveDirection = Framework.UI.JalnorexSheetEx.Direction.D

                Else

                    shtKamokuZandakaRengetsu.EnterMoveDirection = Framework.UI.JalnorexSheetEx.Direction.R

                End If

            End If

        End If

    End Sub


    '************************************************************************************************
    ' 機能     ：  シートから経理月次科目残高クラスへの書き込み 
    '            　　（表示モードが月別の場合）
    '返り値   :  なし
    ' 機能説明 :  
    '************************************************************************************************
    Private Sub WriteTsukiToCZaiKamokuZandaka()

        ' An empty cell (0,0) is taken to mean the sheet holds no rows, and nothing is written.
        If IsNothing(shtKamokuZandakaTsuki(0, 0).Value) Then Exit Sub

        ' Sheet row i is written into data row i, so the sheet's MaxRows must not exceed the
        ' number of data rows.
        For rowIndx As Integer = 0 To shtKamokuZandakaTsuki.MaxRows - 1

            With cKamokuZandakaData.C_ZaiKamokuZandaka(rowIndx)

                ' Pattern 1 carries only the balance in column 4 into KishuZandaka.
                If sheetDataPattern = 1 Then

                    .Item("KishuZandaka") = shtKamokuZandakaTsuki.GetDBValue(New Position(4, rowIndx))

                ElseIf sheetDataPattern = 2 Then

                    ' Columns 2, 3 and 4 go to columns suffixed with shiwakeInputKaishiTsukisu -
                    ' 1, and the KessanNashi copies get the same values. For example, a value of 4
                    ' fills KarikataHasseiGaku3, KashikataHasseiGaku3 and Zandaka3. Pattern values
                    ' other than 1 to 3 write nothing.
                    .Item("KarikataHasseiGaku" & (shiwakeInputKaishiTsukisu - 1)) = shtKamokuZandakaTsuki.GetDBValue(New Position(2, rowIndx))
                    .Item("KashikataHasseiGaku" & (shiwakeInputKaishiTsukisu - 1)) = shtKamokuZandakaTsuki.GetDBValue(New Position(3, rowIndx))
                    .Item("Zandaka" & (shiwakeInputKaishiTsukisu - 1)) = shtKamokuZandakaTsuki.GetDBValue(New Position(4, rowIndx))
                    .Item(String.Format("KarikataHasseiGaku{0}KessanNashi", shiwakeInputKaishiTsukisu - 1)) = shtKamokuZandakaTsuki.GetDBValue(New Position(2, rowIndx))
                    .Item(String.Format("KashikataHasseiGaku{0}KessanNashi", shiwakeInputKaishiTsukisu - 1)) = shtKamokuZandakaTsuki.GetDBValue(New Position(3, rowIndx))
                    .Item(String.Format("Zandaka{0}KessanNashi", shiwakeInputKaishiTsukisu - 1)) = shtKamokuZandakaTsuki.GetDBValue(New Position(4, rowIndx))

                ElseIf sheetDataPattern = 3 Then

                    ' The month suffix comes from the control's current value, which
                    ' ChangeKeikaTsuki has just reset to the month the sheet shows.
                    .Item("KarikataHasseiGaku" & GetTsukisu(uclKeikaTsuki.Value)) = shtKamokuZandakaTsuki.GetDBValue(New Position(2, rowIndx))
                    .Item("KashikataHasseiGaku" & GetTsukisu(uclKeikaTsuki.Value)) = shtKamokuZandakaTsuki.GetDBValue(New Position(3, rowIndx))
                    .Item("Zandaka" & GetTsukisu(uclKeikaTsuki.Value)) = shtKamokuZandakaTsuki.GetDBValue(New Position(4, rowIndx))
                    .Item(String.Format("KarikataHasseiGaku{0}KessanNashi", GetTsukisu(uclKeikaTsuki.Value))) = shtKamokuZandakaTsuki.GetDBValue(New Position(2, rowIndx))
                    .Item(String.Format("KashikataHasseiGaku{0}KessanNashi", GetTsukisu(uclKeikaTsuki.Value))) = shtKamokuZandakaTsuki.GetDBValue(New Position(3, rowIndx))
                    .Item(String.Format("Zandaka{0}KessanNashi", GetTsukisu(uclKeikaTsuki.Value))) = shtKamokuZandakaTsuki.GetDBValue(New Position(4, rowIndx))

                End If
            End With

        Next

    End Sub


    '************************************************************************************************
    ' 機能     ：  シートから経理月次科目残高クラスへの書き込み 
    '            　　（表示モードが年別の場合）
    '返り値   :  なし
    ' 機能説明 :  
    '               1.期首残高を書き込む
    '               2.入力可能な月の列の金額を月別データと決算なしデータに書き込む
    '               3.決算月の金額を月別データと決算なしデータに書き込む
    '************************************************************************************************
    Private Sub WriteRengetsuToCZaiKamokuZandaka()

        ' Same empty-sheet guard as the Tsuki write, using the Rengetsu sheet's cell (0,0).
        If IsNothing(shtKamokuZandakaRengetsu(0, 0).Value) Then Exit Sub

        'データをDB用クラスへセット
        For rowIndx As Integer = 0 To shtKamokuZandakaRengetsu.MaxRows - 1

            With cKamokuZandakaData.C_ZaiKamokuZandaka(rowIndx)

                ' Column 2 is always written to KishuZandaka, whatever the data pattern.
                .Item("KishuZandaka") = shtKamokuZandakaRengetsu.GetDBValue(New Position(2, rowIndx))

                If sheetDataPattern = 1 OrElse sheetDataPattern = 3 Then

                    ' Columns 3 to 14 map to suffixes 1 to 12, so column 7 goes to HasseiGaku5.
                    ' Disabled columns are skipped and their stored values stay unchanged.
                    For subIndx As Integer = 0 To 11

                        If shtKamokuZandakaRengetsu.Columns(3 + subIndx).Enabled Then

                            .Item("HasseiGaku" & (subIndx + 1)) = shtKamokuZandakaRengetsu.GetDBValue(New Position(3 + subIndx, rowIndx))
                            .Item(String.Format("HasseiGaku{0}KessanNashi", subIndx + 1)) = shtKamokuZandakaRengetsu.GetDBValue(New Position(3 + subIndx, rowIndx))

                        End If

                    Next

                    ' Column 15 is written after the loop to the suffix KessanTsuki. If the
                    ' monthly column with that number is enabled, its value is overwritten; for
                    ' example, with KessanTsuki 3, column 15 replaces what column 5 put into
                    ' HasseiGaku3.
                    .Item("HasseiGaku" & KessanTsuki) = shtKamokuZandakaRengetsu.GetDBValue(New Position(15, rowIndx))
                    .Item(String.Format("HasseiGaku{0}KessanNashi", KessanTsuki)) = shtKamokuZandakaRengetsu.GetDBValue(New Position(15, rowIndx))

                ElseIf sheetDataPattern = 2 OrElse sheetDataPattern = 4 Then

                    ' Patterns 2 and 4 use the same column-to-month mapping but fill the Zandaka
                    ' columns instead of HasseiGaku.
                    For subIndx As Integer = 0 To 11

                        If shtKamokuZandakaRengetsu.Columns(3 + subIndx).Enabled Then

                            .Item("Zandaka" & (subIndx + 1)) = shtKamokuZandakaRengetsu.GetDBValue(New Position(3 + subIndx, rowIndx))
                            .Item(String.Format("Zandaka{0}KessanNashi", subIndx + 1)) = shtKamokuZandakaRengetsu.GetDBValue(New Position(3 + subIndx, rowIndx))

                        End If

                    Next

                    .Item("Zandaka" & KessanTsuki) = shtKamokuZandakaRengetsu.GetDBValue(New Position(15, rowIndx))
                    .Item(String.Format("Zandaka{0}KessanNashi", KessanTsuki)) = shtKamokuZandakaRengetsu.GetDBValue(New Position(15, rowIndx))

                End If

            End With
        Next
    End Sub

    '************************************************************************************************
    '機能     :  変更判定メソッド（月用）
    '引数     :  なし
    '返り値   :  True:変更あり／False:変更なし
    '機能説明 :  
    '************************************************************************************************
    Private Function IsModifiedTsuki() As Boolean

        ' Each row compares columns 2 to 4 with columns 5 to 7, which serve as the baseline values
        ' on the same sheet; column 5 + col is paired with 2 + col.
        Dim row As Integer, col As Integer

        '月別残高シートの増減額のデータクラスの値と画面シートの編集内容が異なっていたら
        With shtKamokuZandakaTsuki
            'すべての行の差
            For row = 0 To .MaxRows - 1
                '3列（借方・貸方・残高）
                For col = 0 To 2
                    '前月残高の金額を含めない
                    If NDec(.Item(2 + col, row).Value) <> NDec(.Item(5 + col, row).Value) Then
                        ' The first differing cell ends the scan, because one difference is enough
                        ' to require the checks and the save.
                        Return True
                    End If
                Next
            Next
        End With

        Return False
    End Function


    '************************************************************************************************
    '機能     :  変更判定メソッド（月別用）
    '引数     ：  なし
    '返り値   :  True:変更あり／False:変更なし
    '機能説明 :  
    '               1.期首残高、入力可能な1～12ヶ月、決算月の各列について、
    '                 退避した値とシートの編集内容を比較して異なっていたら、変更ありとしてTrueを返す
    '               2.異なる値がなかった場合は、変更なしとしてFalseを返す
    '************************************************************************************************
    Private Function IsModifiedRengetsu() As Boolean

        ' The baselines come from rengetsuKishuZandakaTaihi, rengetsuDataTaihi and
        ' rengetsuKessanTsukiTaihi, indexed by sheet row, rather than from sheet columns.
        Dim row As Integer, col As Integer

        '月別残高シートの増減額のデータクラスの値と画面シートの編集内容が異なっていたら
        With shtKamokuZandakaRengetsu
            'すべての行の差
            For row = 0 To .MaxRows - 1

                '前月残高（基）
                If NDec(.Item(2, row).Value) <> NDec(rengetsuKishuZandakaTaihi(row)) Then
                    Return True
                End If

                '1～12ヶ月
                For col = 0 To 11
                    ' Only enabled month columns are compared, matching
                    ' WriteRengetsuToCZaiKamokuZandaka, which also skips disabled ones.
                    ' rengetsuDataTaihi is indexed month first (0 to 11), then row.
                    If .Columns(3 + col).Enabled AndAlso NDec(.Item(3 + col, row).Value) <> NDec(rengetsuDataTaihi(col, row)) Then
                        Return True
                    End If
                Next

                '月別残高(決算月)
                If NDec(.Item(15, row).Value) <> NDec(rengetsuKessanTsukiTaihi(row)) Then
                    Return True
                End If

            Next
        End With

        Return False
    End Function

#End Region


End Class
