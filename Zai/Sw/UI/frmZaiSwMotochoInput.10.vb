' Implements the Motocho list screen's overrides and helpers on top of frmZaiSwZaimu2InputBase. It
' covers a colour-search dialog that marks list rows, index helpers that walk the filtered
' ShiwakeDataView to find a detail row of another journal, and scroll helpers that keep a chosen
' row inside the grid window dgdMotochoList. It also shows and hides related (outside) journals.
' vsbDenpyoIchiran.Value is the view index shown on the grid's top row, so a grid row equals a
' view index minus that value. ShowOutSideShiwake changes the result table, rebinds the grid, then
' reselects the previous journal by serial number or a neighbouring one and scrolls to it through
' ScrollDenpyo.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Gt.UI.ServiceGateway

Partial Public Class frmZaiSwMotochoInput

    Inherits frmZaiSwZaimu2InputBase

#Region "メンバー変数定義"

#End Region

#Region "フォーム変数定義"

#End Region


    ''' <summary>
    '''  色検索指示を表示します
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub ShowColorShiji()

        '前回検索値
        Dim preData As CZaiShiwakeSearchKekkaInfoData
        ' Collects the tax rate kbn values of the displayed journal. ToTable(True, col) gives
        ' distinct values per column only, so a value used on both the debit and credit side is
        ' added twice, once for each column.
        Dim ZeiKbnList As List(Of String) = New List(Of String)
        '現在表示している仕訳データを検索データ形式に変換
        preData = ConvertTannitsuInfoToShiwakeInfo(False)

        ' 表示中の仕訳が保持している税区分を取得する
        Dim sbShiwakeDt As DataView = New DataView(preData.C_ZaiShiwakeSearchKekkaInfo)
        ' カラム名と比較する文字列（現在表示している仕訳データの各税区分）
        For Each col As String In {"KariZeiritsuKbn", "KashiZeiritsuKbn"}
            For Each rowSB As DataRow In sbShiwakeDt.ToTable(True, col).Rows
                ' Each cell is passed through NullReplace.NStr before it goes into the list handed
                ' to the dialog as ForcedUseZeiritsuKbn.
                ZeiKbnList.Add(NullReplace.NStr(rowSB(col)))
            Next rowSB
        Next col


        '色検索指示ダイアログ
        Using shijiForm As New frmZaiSwMotochoColorSearchShiji

            ' The dialog gets this screen's client info and KiKbn.
            shijiForm.KomonsakiInfoData = Me.KomonsakiInfoData
            shijiForm.KiKbn = Me.KiKbn

            '前回の検索条件から検索しようとしている値を予め用意する
            shijiForm.InputKbn = ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.ColorInputKbn
            ' The dialog is prefilled from the settings kept in ShiwakeInputBaseDataHolder by the
            ' last confirmed search, so reopening it shows the previous choices.
            shijiForm.ZeiritsuKbn = ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.ColorZeiritsuKbn
            shijiForm.KazeiKbnFrom = ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.ColorKazeiKbnFrom
            shijiForm.KazeiKbnTo = ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.ColorKazeiKbnTo
            shijiForm.SeikyuKbn = ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.ColorSeikyuKbn

            '色覚選択時選択色をセット()
            shijiForm.RowBackColor = ShiwakeInputBaseDataHolder.ColorSearchShijiData.BackColor
            shijiForm.KeigenZeiColorDisplayKbn = ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.KeigenZeiColorDisplayKbn
            shijiForm.KeigenZeiBackColor = ShiwakeInputBaseDataHolder.ColorSearchShijiData.KeigenBackColor

            '現在開いている仕訳の税率区分
            shijiForm.ForcedUseZeiritsuKbn = ZeiKbnList

            ' Only an OK result changes anything. On cancel, the saved settings, the colour flags
            ' and the grid all stay as they were.
            If FormController.Instance.ShowDialog(shijiForm, Me, Nothing) = DialogResult.OK Then
                'スクロール位置を絶対位置にする
                Dim position As GrapeCity.Win.ElTabelle.MPosition = Me.dgdMotochoList.ActivePosition
                '色覚選択時選択色をセット()
                With ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData
                    ' The choices are written back into the shared holder so that the next call
                    ' prefills them.
                    .ColorInputKbn = shijiForm.InputKbn
                    .ColorZeiritsuKbn = shijiForm.ZeiritsuKbn
                    .ColorKazeiKbnFrom = shijiForm.KazeiKbnFrom
                    .ColorKazeiKbnTo = shijiForm.KazeiKbnTo
                    .ColorSeikyuKbn = shijiForm.SeikyuKbn
                    .KeigenZeiColorDisplayKbn = shijiForm.KeigenZeiColorDisplayKbn
                End With
                ' The colours are kept on the holder's outer ColorSearchShijiData object and the
                ' conditions on its inner one. Both are updated before the flags are recomputed
                ' and the grid is rebound. The active position taken before the update is then
                ' restored when it had a row (MRow not -1).
                With ShiwakeInputBaseDataHolder.ColorSearchShijiData()
                    .BackColor = shijiForm.RowBackColor
                    .KeigenBackColor = shijiForm.KeigenZeiBackColor
                End With
                ' 色検索指示用入力区分～請求区分まで
                ReSetMotochoColorFlg(shijiForm.InputKbn, shijiForm.ZeiritsuKbn, shijiForm.KazeiKbnFrom, shijiForm.KazeiKbnTo, shijiForm.SeikyuKbn)
                '選択行　色検索を反映
                Me.ReBindShiwakeDenpyo(False)
                'スクロール位置が移動していた場合テーブルのスクロール位置を書き換える
                If position.MRow <> -1 Then
                    '移動していた場合　スクロール位置を絶対位置にする
                    Me.dgdMotochoList.ActivePosition = position
                End If
            End If
        End Using

    End Sub

    ''' <summary>
    ''' 初期化を実行します。
    ''' </summary>
    Public Overrides Sub GetInitData()

    End Sub

#Region "画面共通教示動作"
    '**********************************************************************************************
    '**********************************************************************************************
    ' 画面共通教示動作のオーバーライド
    '**********************************************************************************************
    '**********************************************************************************************
    ''' <summary>
    ''' [教示]アンロックの抑制を行います
    ''' </summary>
    ''' <param name="tsukisu">月数</param>
    ''' <remarks></remarks>
    Protected Overrides Function GetChangeUnFixLock(Optional tsukisu As Integer = 0) As Boolean
        ' Returns False for every tsukisu value.
        Return False
    End Function

    ''' <summary>
    ''' 画面ファンクション[SF5]を発動します
    ''' </summary>
    ''' <param name="sender">処理を発行したオブジェクト</param>
    ''' <remarks></remarks>
    Protected Overrides Sub SetFunctionSF5Key(sender As Object)
        ' SF5 acts only while the input area is in Edit mode. In any other mode the key does
        ' nothing.
        If Me.CurrentInputAreaMode <> InputAreaMode.Edit Then Return
        Me.SetFunction(FunctionType.SF5Key, "")
    End Sub
#End Region

#Region "仕訳一覧共通処理"
    '**********************************************************************************************
    '**********************************************************************************************
    ' 仕訳一覧共通処理
    '**********************************************************************************************
    '**********************************************************************************************


#Region "表示データインデックス指定処理"

    ''' <summary>
    ''' 仕訳一覧で指定されたインデックスの次にある内部仕訳を取得します。
    ''' </summary>
    ''' <param name="index">指定された仕訳インデックス</param>
    ''' <param name="isForward">順走査の場合True/逆走査の場合False</param>
    ''' <returns>次の内部仕訳</returns>
    ''' <remarks></remarks>
    Private Function GetNextShiwakeData(ByVal index As Integer, ByVal isForward As Boolean) As CZaiMotochoResultData.C_ZaiMotochoResultRow
        ' Nothing means no further detail row was found; otherwise the row at the found view index
        ' is returned.
        Dim nextIndex As Integer = GetNextShiwakeIndex(index, isForward)
        If nextIndex = -1 Then
            Return Nothing
        End If
        Return DirectCast(ShiwakeDataView(nextIndex).Row, CZaiMotochoResultData.C_ZaiMotochoResultRow)
    End Function

    ''' <summary>
    '''  仕訳一覧で指定されたデータの再次にある内部仕訳のインデックスを取得します。
    ''' </summary>
    ''' <returns>次の内部仕訳のインデックス値</returns>
    ''' <remarks>デフォルトは一つ下</remarks>
    Protected Overrides Function GetNextShiwakeIndex(ByVal index As Integer, ByVal isForward As Boolean) As Integer
        ' Stays -1 when the start index is out of range or is not a detail row; the loop then
        ' excludes only rows whose SerialNumber is -1.
        Dim currentSerialNumber As Integer = -1
        If index >= 0 AndAlso index <= Me.ShiwakeDataView.Count - 1 Then
            Dim preShiwakeRow As CZaiMotochoResultData.C_ZaiMotochoResultRow = DirectCast(ShiwakeDataView(index).Row, CZaiMotochoResultData.C_ZaiMotochoResultRow)
            ' Remembering the start row's serial makes the search skip the other detail rows of
            ' the same journal. E.g. rows 1 and 2 have serial 10 and row 3 has serial 11: index 1
            ' forward skips row 2 and returns 3.
            If preShiwakeRow IsNot Nothing AndAlso preShiwakeRow.Syubetsu = ShubetsuMeisai Then
                currentSerialNumber = preShiwakeRow.SerialNumber
            End If
        ElseIf index > Me.ShiwakeDataView.Count - 1 Then
            ' An index past the end is clamped to the last row. Forward, the loop then starts past
            ' the end and returns -1. Backward, it starts one row above the last, so the last row
            ' itself is not examined.
            index = Me.ShiwakeDataView.Count - 1
        ElseIf index < 0 Then
            If isForward Then
                ' A negative index going forward becomes -1, so the loop starts at row 0. Going
                ' backward it becomes 0, so start is -1 and the descending loop down to 0 runs no
                ' iteration and returns -1.
                index = -1
            Else
                index = 0
            End If
        End If

        ' The start is one step past index, so the row at index is never returned.
        Dim start As Integer = If(isForward, index + 1, index - 1)
        Dim end_ As Integer = If(isForward, Me.ShiwakeDataView.Count - 1, 0)
        Dim step_ As Integer = If(isForward, 1, -1)

        ' 指定されたインデックスから順次起動。次の内部仕訳がある場合indexを返す
        For i As Integer = start To end_ Step step_
            ' 現在表示している仕訳は除き、次に表示可能な内部仕訳を探す
            Dim shiwakeRow As CZaiMotochoResultData.C_ZaiMotochoResultRow = DirectCast(Me.ShiwakeDataView(i).Row, CZaiMotochoResultData.C_ZaiMotochoResultRow)
            ' Only ShubetsuMeisai rows qualify; rows of any other Syubetsu are passed over.
            If shiwakeRow.Syubetsu = ShubetsuMeisai AndAlso shiwakeRow.SerialNumber <> currentSerialNumber Then
                Return i
            End If
        Next
        ' 次の内部仕訳はない
        Return -1

    End Function

    ''' <summary>
    '''  外部仕訳を除いて仕訳一覧で指定されたデータの再次にある内部仕訳のインデックスを取得します。
    ''' </summary>
    ''' <returns>次の内部仕訳のインデックス値</returns>
    ''' <remarks>デフォルトは一つ下</remarks>
    Private Function GetNextMotochoIndexExceptOutside(ByVal index As Integer, ByVal nowSerialnumber As Integer, ByVal isForward As Boolean) As Integer

        ' Unlike GetNextShiwakeIndex, the serial to skip comes from the caller, and a negative
        ' index becomes 0 in both directions.
        If index > Me.ShiwakeDataView.Count - 1 Then
            index = Me.ShiwakeDataView.Count - 1
        ElseIf index < 0 Then
            index = 0
        End If

        ' index + +1 is index plus one; the unary plus has no effect.
        Dim start As Integer = If(isForward, index + +1, index - 1)
        Dim end_ As Integer = If(isForward, Me.ShiwakeDataView.Count - 1, 0)
        Dim step_ As Integer = If(isForward, 1, -1)

        ' 指定されたインデックスから順次起動。次の内部仕訳がある場合indexを返す
        For i As Integer = start To end_ Step step_
            ' 現在表示している仕訳は除き、次に表示可能な内部仕訳を探す
            Dim shiwakeRow As CZaiMotochoResultData.C_ZaiMotochoResultRow = DirectCast(Me.ShiwakeDataView(i).Row, CZaiMotochoResultData.C_ZaiMotochoResultRow)

            ' Rows flagged IsOutsideData are also skipped, so related journals shown in the list
            ' are never returned.
            If shiwakeRow.Syubetsu = ShubetsuMeisai AndAlso shiwakeRow.IsOutsideData = False AndAlso shiwakeRow.SerialNumber <> nowSerialnumber Then
                Return i
            End If
        Next
        ' 次の内部仕訳はない
        Return -1

    End Function

    ''' <summary>
    '''  仕訳一覧で指定されたインデックスのデータの内部仕訳を取得します。
    ''' </summary>
    ''' <returns>次の内部仕訳のインデックス値</returns>
    ''' <remarks>デフォルトは一つ下</remarks>
    Private Function GetMotochoIndexShiwakeData(ByVal index As Integer) As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow

        ' An index past the end returns Nothing.
        If Me.ShiwakeDataView.Count - 1 < index Then
            Return Nothing
        End If

        ' TryCast gives Nothing instead of an exception when the view row is not a
        ' C_ZaiMotochoResultRow.
        Dim shiwakeRow = TryCast(Me.ShiwakeDataView(index).Row, CZaiMotochoResultData.C_ZaiMotochoResultRow)

        If shiwakeRow Is Nothing Then
            Return Nothing
        End If

        ' Maps the list row to the TannitsuInfo row with the same SerialNumber. It returns the
        ' first match when several exist and Nothing when none exists.
        Return Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.FirstOrDefault(Function(data) data.SerialNumber = shiwakeRow.SerialNumber)

    End Function

    ''' <summary>
    ''' 指定された仕訳インデックスに該当するデータを仕訳一覧にスクロールする
    ''' </summary>
    ''' <param name="targetIndex">仕訳一覧の該当仕訳のインデックス</param>
    Private Sub ScrollDenpyo(ByVal targetIndex As Integer)
        ' 指定した仕訳データを表示するためのMultiRowSheetでのRow Index
        Dim targetMRow As Integer = targetIndex - Me.vsbDenpyoIchiran.Value

        ' tmpShiwakeTopIndex starts as the current top index and changes only when the target lies
        ' outside the visible rows.
        Dim tmpShiwakeTopIndex As Integer = Me.vsbDenpyoIchiran.Value

        ' スクロールポイント補正
        If Me.dgdMotochoList.MaxMRows - 1 < targetMRow Then
            ' For a target below the window, the top moves down just enough to put the target on
            ' the last visible row. E.g. MaxMRows 10, top 20, target 35 gives targetMRow 15; the
            ' top becomes 20 + (15 - 9) = 26 and targetMRow becomes 9.
            tmpShiwakeTopIndex = Me.vsbDenpyoIchiran.Value + (targetMRow - (Me.dgdMotochoList.MaxMRows - 1))
            targetMRow = targetIndex - tmpShiwakeTopIndex
        ElseIf targetMRow <= 0 Then
            ' For a target at or above the first visible row, the top moves onto the target, so
            ' targetMRow becomes 0. E.g. top 20, target 18 gives targetMRow -2, then top 18 and
            ' targetMRow 0.
            tmpShiwakeTopIndex = Me.vsbDenpyoIchiran.Value + targetMRow
            targetMRow = targetIndex - tmpShiwakeTopIndex
        ElseIf (Me.dgdMotochoList.MaxMRows + Me.vsbDenpyoIchiran.Value) < targetIndex Then
            tmpShiwakeTopIndex = targetIndex - Me.dgdMotochoList.MaxMRows
            targetMRow = targetIndex - tmpShiwakeTopIndex
        End If

        ' 仕訳一覧スクロールポイント再設定
        If Not Me.dgdMotochoList.Redraw Then
            ' With grid redraw off, the new top is set and the list is rebound directly.
            Me.vsbDenpyoIchiran.Value = tmpShiwakeTopIndex
            Me.ReBindShiwakeDenpyo(True)
        Else
            ' When the top index is unchanged, the ValueChanged handler is called explicitly so
            ' the list is still refreshed.
            If Me.vsbDenpyoIchiran.Value = tmpShiwakeTopIndex Then
                Me.vsbDenpyoIchiran.Value = tmpShiwakeTopIndex
                Me.vsbDenpyoIchiran_ValueChanged(Me.vsbDenpyoIchiran, New EventArgs)
            Else
                Me.vsbDenpyoIchiran.Value = tmpShiwakeTopIndex
            End If
        End If
        Me.vsbDenpyoIchiran.Refresh()

        ' スクロールバーを移動する
        If Me.dgdMotochoList.MaxMRows > 0 Then
            ' Runs only when the grid has rows. The position is set first with last argument 1 and
            ' then 0, so the final assignment always differs from the one before it.
            Me.dgdMotochoList.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(targetMRow, 0, 1)
            ' 即座に更新するためActiveColIndexを0にする
            Me.dgdMotochoList.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(targetMRow, 0, 0)
        End If

    End Sub

    ''' <summary>
    ''' 該当箇所に表示できる位置に仕訳一覧のスクロールポイントを移動します
    ''' </summary>
    ''' <param name="index">該当箇所のindex</param>
    ''' <remarks></remarks>
    Private Sub SetMotochoPosition(ByVal index As Integer)
        ' Applies the same window correction as ScrollDenpyo, but writes vsbDenpyoIchiran.Value
        ' directly without rebinding or calling the scroll handler.
        Dim position As Integer

        '該当箇所を移行
        position = index - Me.vsbDenpyoIchiran.Value

        ' スクロールポイント補正(仕訳一覧上部返し)
        If Me.dgdMotochoList.MaxMRows - 1 < position Then
            ' A row below the window ends up on the last visible grid row.
            Me.vsbDenpyoIchiran.Value = Me.vsbDenpyoIchiran.Value + (position - (Me.dgdMotochoList.MaxMRows - 1))
            position = index - Me.vsbDenpyoIchiran.Value
            '上段の場合
        ElseIf position <= 0 Then
            ' A row at or above the first visible row becomes the grid's top row, so position
            ' becomes 0.
            Me.vsbDenpyoIchiran.Value = Me.vsbDenpyoIchiran.Value + position
            position = index - Me.vsbDenpyoIchiran.Value
        End If

        ' 仕訳一覧スクロールポイント再設定
        Me.vsbDenpyoIchiran.Refresh()

        ' スクロールバーを移動する
        If Me.dgdMotochoList.MaxMRows > 0 Then
            ' The same two-step assignment as in ScrollDenpyo, guarded against an empty grid.
            Me.dgdMotochoList.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(position, 0, 1)
            ' 即座に更新するために
            Me.dgdMotochoList.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(position, 0, 0)
        End If

    End Sub

#End Region

#Region "仕訳一覧表示および検索処理"
    ''' <summary>
    ''' グリッドに表示されている関連仕訳を表示/非表示にする
    ''' </summary>
    ''' <param name="denpyoNumberMode">表示モード(-1:その他非表示　0:表示゛1:非表示  9：関連仕訳表示非表示)</param>
    Private Overloads Sub ShowOutSideShiwake(ByVal denpyoNumberMode As Integer)
        Dim selectData As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        Dim outSideSerial As Integer
        Dim dummyFlg As Boolean = False

        ' Does nothing when no journal is current.
        Dim currentTannitsuData = Me.CurrentShiwakeDenpyo
        If currentTannitsuData Is Nothing Then Return

        ' row comes from the filtered view at CurrentDenpyoIndex. tmpTopIndex below is the
        ' position of the same row in the underlying table, and the two differ whenever the view
        ' filters or sorts.
        Dim row As CZaiMotochoResultData.C_ZaiMotochoResultRow = DirectCast(Me.ShiwakeDataView(Me.CurrentDenpyoIndex).Row, CZaiMotochoResultData.C_ZaiMotochoResultRow)
        Dim nowSerialNo = currentTannitsuData.SerialNumber
        ' The first account whose KanjoKamokuKbn is Dummy, or Nothing; it is only passed on to
        ' ShowOutSideShiwakeMeisai.
        Dim dummyKamoku = KanjoKamoku.M_ZaiKanjoKamoku.FirstOrDefault(Function(data) data.KanjoKamokuKbn = KanjoKamokuKbn.Dummy)

        Dim tmpTopIndex As Integer = Me.CZaiMotochoResultData.C_ZaiMotochoResult.Rows.IndexOf(row)
        ' Computed before the table changes: the nearest earlier detail row of another internal
        ' journal. It later serves as the search start when the current journal is no longer in
        ' the list.
        Dim nextShiwakeIndex As Integer = GetNextMotochoIndexExceptOutside(Me.CurrentDenpyoIndex, nowSerialNo, False)
        Select Case denpyoNumberMode
            Case -1, 0, 1 '非表示に関しては外部仕訳、疑似伝票にかかわらず表示中の外部仕訳はすべて削除

                ' Modes -1, 0 and 1 pass 0 as the related account ID, while mode 9 passes the
                ' row's AiteKamokuNaibuID.
                ShowOutSideShiwakeMeisai(denpyoNumberMode, 0, dummyFlg, tmpTopIndex, currentTannitsuData, row, dummyKamoku)

            Case 9 '関連仕訳に差し替え
                ShowOutSideShiwakeMeisai(denpyoNumberMode, row.AiteKamokuNaibuID, dummyFlg, tmpTopIndex, currentTannitsuData, row, dummyKamoku)
            Case 99 '関連仕訳をすべて非表示にする

                Dim mode = False
                ' ToList fixes the set of matches first, so rows can be removed from the table
                ' during the loop. dummyFlg turns True once any outside row is removed.
                For Each row2 As CZaiMotochoResultData.C_ZaiMotochoResultRow In Me.CZaiMotochoResultData.C_ZaiMotochoResult.Where(Function(data) data.IsOutsideData = True).ToList

                    Me.CZaiMotochoResultData.C_ZaiMotochoResult.RemoveC_ZaiMotochoResultRow(row2)
                    dummyFlg = True
                Next

        End Select

        '関連仕訳がない場合
        If dummyFlg = False Then
            ' Reached when mode 99 found no outside rows, or in other modes when
            ' ShowOutSideShiwakeMeisai left dummyFlg False. Only the message is shown and the grid
            ' is not rebound.
            ShowInfoPanel("≪関連仕訳がありません≫", 5, False, True)
            Return
        End If

        'すべて非表示になっていたらクリア
        If denpyoNumberMode = 99 Then
            ' Rows with MotochoHyoujiFlg False are removed, then AcceptChanges commits the table's
            ' pending changes.
            If Me.CZaiMotochoResultData.C_ZaiMotochoResult.Any(Function(data) data.MotochoHyoujiFlg = False) Then
                For Each row2 As CZaiMotochoResultData.C_ZaiMotochoResultRow In Me.CZaiMotochoResultData.C_ZaiMotochoResult.Where(Function(data) data.MotochoHyoujiFlg = False).ToList
                    Me.CZaiMotochoResultData.C_ZaiMotochoResult.RemoveC_ZaiMotochoResultRow(row2)

                Next
                Me.CZaiMotochoResultData.C_ZaiMotochoResult.AcceptChanges()

            End If

            Dim dummyFlg2 As Boolean
            ' True when no row is left with MotochoHyoujiFlg True, that is, nothing remains to
            ' show.
            dummyFlg2 = Me.CZaiMotochoResultData.C_ZaiMotochoResult.Any(Function(data) data.MotochoHyoujiFlg = True) = False

            If dummyFlg2 = True Then
                ' Clears the data and resets the input area, then returns before the reselection
                ' at the end of the method.
                Me.CZaiMotochoResultData.Clear()
                Me.ReBindShiwakeDenpyo(False)
                Call InitInputArea()
                Me.ClearFunction(FunctionType.SF6Key)
                'フィルター適用後一件もデータがない場合はクリア
                If Me.dgdMotochoList.MaxMRows = 0 Then
                    ' The grid is disabled only when it ends up with zero rows.
                    Me.dgdMotochoList.Enabled = False
                End If
                Me.ShowInfoPanel("≪表示可能な仕訳がありません≫", 5, False, True)
                Return
            End If

            'フィルター仕様されていた場合該当非通常仕訳のフラグを消さない限り再度一覧が表示
            If dummyFlg2 = False AndAlso Me.ShiwakeDataView.Count = 0 Then
                ' Shown rows still exist but the active filter hides all of them, so the filter
                ' and the filter button colour are reset before the input area is shown again.
                Me.pnlFilter.ClearAllFilter()
                Me.btnFilter.Appearance.ForeColor = Nothing
                Me.ShowInputAreaByIndex(CurrentDenpyoIndex, False, True, False)
                Me.ShowInfoPanel("≪表示仕訳がないため絞込解除≫", 5, False, True)
            Else
                Me.ShowInputAreaByIndex(CurrentDenpyoIndex, False, True, False)
                Me.ShowInfoPanel("≪関連仕訳を非表示にしました≫", 5, False, False)
            End If
        Else
            ' Looks up the TannitsuInfo row whose SerialNumber equals outSideSerial. When none is
            ' found, only the message follows.
            selectData = Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.FirstOrDefault(Function(data) data.SerialNumber = outSideSerial)
            If selectData IsNot Nothing Then

                ' The list rows of that journal are copied into a separate dataset as the after
                ' state, while the whole current table serves as the before state.
                Dim motochoData As New CZaiMotochoResultData
                For Each row2 As CZaiMotochoResultData.C_ZaiMotochoResultRow In Me.CZaiMotochoResultData.C_ZaiMotochoResult.Where(Function(data) data.SerialNumber = selectData.SerialNumber)
                    motochoData.C_ZaiMotochoResult.ImportRow(row2)
                Next

                Dim tannitsuData As New CZaiTannitsuInfoData
                Dim tannitsuMotoData As New CZaiTannitsuInfoData

                ' The before and after TannitsuInfo datasets both get a copy of the same row.
                tannitsuData.C_ZaiTannitsuInfo.ImportRow(selectData)
                tannitsuMotoData.C_ZaiTannitsuInfo.ImportRow(selectData)

                '元帳再計算マスタークラスに保持する
                Me.motoZanReCalcData.MotochoBeforeDs = Me.CZaiMotochoResultData
                Me.motoZanReCalcData.MotochoAfterDs = motochoData
                Me.motoZanReCalcData.TanitsuBeforeDs = tannitsuData
                Me.motoZanReCalcData.TanitsuAfterDs = tannitsuMotoData

                '関連仕訳の金額を自動的に入力、元残再計算を行う
                Dim returnData = Me.gwMotochoLogic.ReCalcMotoZandaka(Me.UserContext, Me.motoZanReCalcData, MyBase.KomonsakiEarlyShohizeiInfo)

                ' The filter string is saved before the result table is replaced and put back on
                ' ShiwakeDataView afterwards, so the user's narrowing is kept.
                Dim oldfilter As String = Me.ShiwakeDataView.RowFilter

                Me.CZaiMotochoResultData = returnData.MotoResultData
                Me.ShiwakeDataView.RowFilter = oldfilter

            End If
            Me.ShowInfoPanel("≪関連仕訳を表示しました≫", 5, False, False)
        End If

        '再表示
        Me.ReBindShiwakeDenpyo(False)

        '仕訳一覧選択
        Dim SelectedRowindex As Integer = -1

        '既存伝票番号表示か否か
        For i As Integer = 0 To Me.ShiwakeDataView.Count - 1

            ' Reselects by SerialNumber: the first view row of the previously current journal, if
            ' it is still in the view.
            If DirectCast(Me.ShiwakeDataView.Item(i).Row, CZaiMotochoResultData.C_ZaiMotochoResultRow).SerialNumber = nowSerialNo Then
                SelectedRowindex = i
                Exit For
            End If
        Next

        '同じ番号がなかったらここに入る
        If SelectedRowindex = -1 Then
            '現在伝票行番号から次の仕訳があればその番号を
            SelectedRowindex = GetNextShiwakeIndex(nextShiwakeIndex, True)
            'なければ最初から一つ目の仕訳を渡す
            If SelectedRowindex = -1 Then
                ' With no later journal from that start, the first detail row of the whole view is
                ' used.
                SelectedRowindex = GetNextShiwakeIndex(-1, True)
            End If
        End If

        ' When no detail row remains at all, CurrentDenpyoIndex and the scroll position stay
        ' unchanged.
        If SelectedRowindex <> -1 Then
            Me.CurrentDenpyoIndex = SelectedRowindex
            '仕訳一覧スクロール移動
            Me.ScrollDenpyo(Me.CurrentDenpyoIndex)
        End If

    End Sub

#End Region

#End Region

#Region " コントロール宣言 "
#End Region

End Class
