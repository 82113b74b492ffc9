' Handles the ledger list and journal input area of a partial form class. It moves the current
' journal entry by one entry, by a page of the list or to a clicked row, and keeps the list
' highlight on the entry shown in the input area. It also commits temporarily saved distribution
' rows before a save, restores the form's data holder when a guide or list child form closes, and
' flags detail rows for coloring. Detail rows of the result table are turned into journal search
' result rows, and the Shift and F11 function keys are switched on or off from the current entry
' and input mode.
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.Input

Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Gt.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Kc.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Report.Engine

Partial Public Class frmZaiSwMotochoInput
    Inherits frmZaiSwZaimu2InputBase

#Region "変数の定義"

    '条件保持クラス

    '仕訳入力画面のDataHolderのバックアップ用変数

#End Region


#Region "定型化された部分画面、関連情報画面起動情報"


    ''' <summary>
    ''' Called when fixed-item input ends. The input area is reset, the additional info label and
    ''' the debit and credit link flags are refreshed, and the move key F5 is turned back on.
    ''' </summary>
    Protected Overrides Sub ReleaseFixKomoku()
        '固定項目の入力エリアコントロールがあれば初期化
        Me.FixKomokuTargetControl = Nothing
        ' FixKomokuTargetControl has just been set to Nothing, so no control matches it and every
        ' control in the input panel is re-enabled.
        For Each enbl As Control In Me.pnlInputArea.Controls
            If Not enbl Is Me.FixKomokuTargetControl Then
                enbl.Enabled = True
            End If
        Next
        '入力エリア初期化
        ReSetInputArea(True)

        ' Additional info is shown only when an entry is loaded, because it is looked up by that
        ' entry's serial number.
        If CurrentShiwakeDenpyo IsNot Nothing Then
            '追加情報の表示と
            MyBase.SetAdditionalInfoControl(CurrentShiwakeDenpyo.SerialNumber, Me.lblAdditionalInfoInput)
        End If
        'リンクFLG情報更新
        MyBase.RefleshLinkByKariKamoku(False)
        MyBase.RefleshLinkByKashiKamoku(False)

        ' Runs after the input area reset, so the active control's back color is set on the
        ' freshly reset controls.
        MyBase.SetActiveControlBackColor()

        '移動ボタンはアクティブにする
        MyBase.SetFunction(FunctionType.F5Key, "")

    End Sub
#End Region


#Region "仕訳一覧行移動"
    ''' <summary>
    ''' MoveDenpyo.One moves to the next or previous detail entry. MoveDenpyo.Page scrolls the list
    ''' by a screen. MoveDenpyo.Click loads the entry under the list's active row, searching nearby
    ''' rows when that row has no entry. When the move is not a page move, the list position is then
    ''' resynchronised with the loaded entry.
    ''' </summary>
    Private Sub MoveShiwakeDenpyoRow(ByVal moveKbn As MoveDenpyo, Optional ByVal isForward As Boolean = True)
        Dim blnUseGuide As Boolean = MyBase.UseImplantGuideArea
        Dim intMinRow As Integer = Me.dgdMotochoList.TopLeft.MRow
        Dim intMaxRow As Integer = Me.dgdMotochoList.ActivePosition.MRow
        Dim intMoveRowIndex As Integer
        'カーソルが2行目の時僅かに上に移動する
        Dim intRowAdjest As Integer = 0

        ' Quoting is stopped before any move that changes the loaded entry; a page move only
        ' scrolls the list, so quoting stays active.
        If moveKbn <> MoveDenpyo.Page Then
            StopShiwakeInyo()
        End If
        '一覧表示の場合と入力ガイド表示の場合を考慮する必要あり
        '一覧の場合は単純な移動ではなくアクティブにするコントロールを考慮
        '入力ガイドの場合は現在のインデックスをベースに移動

        Select Case moveKbn

            ' GetNextShiwakeIndex returns -1 when no detail entry lies in that direction, so the
            ' index bounds check alone is not enough to know a move is possible.
            Case MoveDenpyo.One
                '表示行移動処理
                If isForward Then
                    '現在のインデックスがShiwakeDataView.Countより小さい時進める
                    If CurrentDenpyoIndex < (ShiwakeDataView.Count - 1) Then
                        'マルチロジックの場合は一覧表示中でもあり得る
                        Dim intNewIndex As Integer = GetNextShiwakeIndex(CurrentDenpyoIndex, True)

                        '取得したショートカットキーNoと一致するデータが存在する場合のみ移動(-1だったら存在しない)
                        If intNewIndex <> -1 Then
                            ''入力ガイドはImplantGuideAreaで考慮済み
                            ShowInputAreaByIndex(intNewIndex, , , False)

                            'マルチロジックへの対応
                            'メンバースクリーン表示の場合カレントセルを仕訳明細のある行へ
                            'ハイライト処理を行うための処理
                            If Me.dgdMotochoList.KeepHighlighted = False Then
                                ' Keeps the list row highlighted after focus moves to the input
                                ' area, so the user can still see which entry is loaded.
                                Me.dgdMotochoList.KeepHighlighted = True
                            End If
                        Else
                            '次の仕訳がない時次の仕訳はありませんと表示 
                            ShowInfoPanel("≪最後の仕訳です≫", 5, False, True)
                        End If
                    Else
                        'すでに最後だったときは次の仕訳はありませんと表示 
                        ShowInfoPanel("≪最後の仕訳です≫", 5, False, True)
                    End If
                Else
                    '現在のインデックスが０以上の時のみ進める
                    If 0 < CurrentDenpyoIndex Then
                        ' Mirrors the forward branch: index 0 is already the first row, so only a
                        ' positive index is searched backward.
                        Dim intNewIndex As Integer = GetNextShiwakeIndex(CurrentDenpyoIndex, False)
                        '取得した前の仕訳ShortCutNoが前の仕訳と一致している場合のみ移動(-1だったら存在しない)
                        If intNewIndex <> -1 Then
                            ''入力ガイドはImplantGuideAreaで考慮済み
                            ShowInputAreaByIndex(intNewIndex, , , False)

                            'マルチロジックの場合カーソルのあたっているインデックスにする
                            If Me.dgdMotochoList.KeepHighlighted = False Then
                                Me.dgdMotochoList.KeepHighlighted = True
                            End If

                        Else
                            '前の仕訳がない時前の仕訳はありませんと表示 
                            ShowInfoPanel("≪先頭の仕訳です≫", 5, False, True)
                        End If
                    Else
                        'すでに先頭だったときは前の仕訳はありませんと表示 
                        ShowInfoPanel("≪先頭の仕訳です≫", 5, False, True)
                    End If
                End If

            ' Page moves only change the scroll bar value and load no entry. The step is one less
            ' than the visible row count, so the last visible row becomes the first. For example,
            ' value 10 with 8 visible rows goes to 17 forward, or back to 3 backward.
            Case MoveDenpyo.Page
                '一覧表示中のみ
                '1行分以上の表示行が上部に移動できるかチェック
                '1行分以上の表示行が下部に存在するかチェック

                'スクロールの移動幅は前の値の末行 - 前の値の先頭 = 移動幅と以前合意
                If isForward = True Then
                    '移動値
                    '上の状態
                    '現在値＋現在表示行数 を表示可能な位置
                    '移動できる場合
                    '移動後の現在値
                    Dim intAfterValue As Integer = vsbDenpyoIchiran.Value + (GetDispRowCount() - 1)

                    ' The value is clamped to Maximum when it would overshoot; with Maximum 15, a
                    ' target of 17 stops at 15.
                    If intAfterValue <= vsbDenpyoIchiran.Maximum Then
                        '移動
                        vsbDenpyoIchiran.Value = intAfterValue
                    Else
                        vsbDenpyoIchiran.Value = vsbDenpyoIchiran.Maximum
                    End If
                Else
                    '移動値
                    '現在値-現在表示行数を表示可能な位置
                    Dim intAfterValue As Integer = vsbDenpyoIchiran.Value - (GetDispRowCount() - 1)
                    ' Any target of zero or below lands on 0, the top of the list.
                    If intAfterValue > 0 Then
                        vsbDenpyoIchiran.Value = intAfterValue
                    Else
                        vsbDenpyoIchiran.Value = 0
                    End If
                End If
                ' Forces the scroll bar to repaint at once, so the list and the bar show the same
                ' position.
                vsbDenpyoIchiran.Refresh()

            ' GetShiwakeDenpyoIndex(0) gives the entry for the active list row, or -1 when that
            ' row has none (for example a summary row). In that case the code steps one row toward
            ' a detail row and repositions, then retries.
            Case MoveDenpyo.Click
                'showinputareabyindexのデータが正しいか

                Dim retryCount As Integer = 0
' The label is re-entered after each repositioning attempt. With retryCount checked at most 5, the
' lookup runs at most six times before the fallback below.
RETRY:
                intMoveRowIndex = GetShiwakeDenpyoIndex(0)

                ' In Disabled input mode no neighbour search is done; execution falls through to
                ' the retry counter instead.
                If intMoveRowIndex = -1 AndAlso CurrentInputAreaMode <> InputAreaMode.Disabled Then
                    '移動先を求め,それがアクティブにならないならば,ひとつ下へ移動し,再度チェックしていき,アクティブになった行に入力エリアを移動する。
                    'マルチロジックの場合考慮する必要あり
                    'まず現在のカーソルのある行の1つ下がmotosyoibutsucont=10かを見る。10でない場合は下に移動していき、10のある場所を探す。（注：仮表示が行われない行の例外がある。）
                    intMoveRowIndex = vsbDenpyoIchiran.Value + Me.dgdMotochoList.ActiveMRowIndex
                    ' The absolute view index is the scroll value plus the active row within the
                    ' visible area. A row whose Syubetsu is below ShubetsuMeisai steps down one
                    ' row; a detail row or any higher type steps up one row.
                    If (CType(ShiwakeDataView.Item(intMoveRowIndex).Row, Jalnorex.Ixvorio.Zai.Gt.Data.CZaiMotochoResultData.C_ZaiMotochoResultRow).Syubetsu < ShubetsuMeisai) Then
                        intMoveRowIndex += 1
                    Else
                        '自分が10だった場合
                        intMoveRowIndex -= 1
                    End If

                    ' The upper bound is the last row reachable by scrolling: Maximum plus the
                    ' visible row count.
                    If intMoveRowIndex < 0 OrElse intMoveRowIndex > vsbDenpyoIchiran.Maximum + GetDispRowCount() Then
                        '移動できる行がないため処理終了
                        Exit Sub
                    Else
                        'この関数の中でShowInputAreaByIndexを呼んでいる
                        SetMotochoPosition(intMoveRowIndex)
                    End If
                Else
                    '移動できる場合は移動先の仕訳を入力エリアへ表示
                    'マルチロジックの場合は検証余地あり

                    ShowInputAreaByIndex(intMoveRowIndex, , , False)
                    ' Returns at once because the entry was found directly; the closing position
                    ' check is skipped on this path.
                    Exit Sub
                End If

                'showinputareabyindexのデータが正しいか
                retryCount += 1
                ' Each retry calls GetShiwakeDenpyoIndex again after SetMotochoPosition has moved
                ' the active row.
                If retryCount <= 5 Then
                    GoTo RETRY
                End If

                ' After six failed lookups, the first detail row in the current view is loaded
                ' instead.
                If retryCount > 5 Then
                    Dim f10Flg As Boolean = False
                    ' The Any test checks the whole result table, but the loop below searches only
                    ' the view. When all detail rows are filtered out of the view, f10Flg stays
                    ' False and the input area is cleared.
                    If CZaiMotochoResultData.C_ZaiMotochoResult.Any(Function(x) x.Syubetsu = ShubetsuMeisai) Then
                        For rowIndex As Integer = 0 To ShiwakeDataView.Count - 1
                            If CType(ShiwakeDataView.Item(rowIndex).Row, Jalnorex.Ixvorio.Zai.Gt.Data.CZaiMotochoResultData.C_ZaiMotochoResultRow).Syubetsu = ShubetsuMeisai Then
                                'この関数の中でShowInputAreaByIndexを呼んでいる
                                ShowInputAreaByIndex(rowIndex, , , False)
                                f10Flg = True
                                Exit For
                            End If
                        Next
                    End If
                    ' No detail row could be shown, so the entry is rebound as False and the input
                    ' area and the SF6 key are cleared.
                    If Not f10Flg Then
                        '仕訳一覧での最後の仕訳を抹消した場合に仕訳入力部をクリア
                        ReBindShiwakeDenpyo(False)
                        Me.InitInputArea()
                        Me.ClearFunction(FunctionType.SF6Key)

                        ' With no rows left, the list is disabled so clicks cannot trigger another
                        ' move.
                        If Me.dgdMotochoList.MaxMRows = 0 Then
                            Me.dgdMotochoList.Enabled = False
                        End If

                        ShowInfoPanel("≪表示可能な仕訳がありません≫", 5, False, True)
                        Exit Sub
                    End If
                End If

                ' Reached after a retry succeeded through SetMotochoPosition or the fallback
                ' loaded a row; both keep the list highlight on.
                If Me.dgdMotochoList.KeepHighlighted = False Then
                    Me.dgdMotochoList.KeepHighlighted = True
                End If
        End Select


        '入力中データの主キーと一致する一覧上の行の位置と現在の位置の一致をチェック

        If CurrentShiwakeDenpyo IsNot Nothing AndAlso moveKbn <> Jalnorex.Ixvorio.Zai.Sw.UI.frmZaiSwMotochoInput.MoveDenpyo.Page Then
            '変数は必ず一定文字数で定義する
            Dim iSerial As Integer = CurrentShiwakeDenpyo.SerialNumber

            ' Resynchronisation runs only when exactly one detail row carries the current serial
            ' number. When there are none or several, the list position is left as it is.
            If CZaiMotochoResultData.C_ZaiMotochoResult.Where(Function(item) item.Syubetsu = ShubetsuMeisai AndAlso item.SerialNumber = iSerial).Count = 1 Then
                Dim row As Jalnorex.Ixvorio.Zai.Gt.Data.CZaiMotochoResultData.C_ZaiMotochoResultRow = CZaiMotochoResultData.C_ZaiMotochoResult.Where(Function(item) item.Syubetsu = ShubetsuMeisai AndAlso item.SerialNumber = iSerial).FirstOrDefault
                If row IsNot Nothing Then
                    ' The view row is matched by object reference, so the position found is the
                    ' view's own index even when the view is sorted or filtered.
                    Dim rowIndex As Integer
                    For rowIndex = 0 To ShiwakeDataView.Count - 1
                        If ShiwakeDataView.Item(rowIndex).Row Is row Then
                            Me.SetMotochoPosition(rowIndex)
                            Exit For
                        End If
                    Next
                End If
            End If
        End If

    End Sub

#End Region


    ''' <summary>
    ''' When distribution rows were added, the temporarily saved rows are moved to the main tables.
    ''' Their management numbers and action and update flags are cleared, and the changes are
    ''' accepted so those rows no longer count as pending. The moved serial numbers are merged into
    ''' the holder's modified list. When in main input mode, the guide usage counters are then
    ''' updated.
    ''' </summary>
    Protected Overrides Sub WriteDB(Optional ByVal isGetsujiSelecterMode As Boolean = False)

        ''-----------単日分散データの保存-------------
        '仮保存データをＤＢへ保存
        If MyBase.IsAddedBunsan Then
            'F12で編集して、登録した行セットされない行があったことへの対応
            Dim serialNumber As List(Of Integer) = Me.ShiwakeWriteKariDBToHonDB()
            ' invalidation DenpyoKanriNumbe
            Dim bChkModified As Boolean = False
            ' dr and childDr are reused by both clearing loops below.
            Dim dr As DataRow
            Dim childDr() As DataRow

            ' Clears the management number on every row that has one; bChkModified records whether
            ' any row changed.
            childDr = CType(ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo, DataTable).Select("DenpyoKanriNumber Is Not Null")
            For Each dr In childDr
                With CType(dr, CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)
                    .SetDenpyoKanriNumberNull()
                    bChkModified = True
                End With
            Next
            ' A row matches when either flag is set, and both flags are cleared together.
            childDr = CType(ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo, DataTable).Select("(ActionKbn Is Not Null) OR (KoshinKbn Is Not Null)")
            For Each dr In childDr
                With CType(dr, CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)
                    .SetActionKbnNull()
                    .SetKoshinKbnNull()
                    bChkModified = True
                End With
            Next
            ' AcceptChanges commits the cleared values as the rows' original state, so these edits
            ' are not seen as pending changes.
            If bChkModified Then
                CType(ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo, DataTable).AcceptChanges()
            End If

            ' invalidation DenpyoKanriNumber
            Dim bChkModified2 As Boolean = False
            Dim childDr2() As DataRow
            childDr2 = CType(ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo, DataTable).Select("DenpyoKanriNumber Is Not Null")
            For Each dr2 As DataRow In childDr2
                With CType(dr2, CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)
                    .SetDenpyoKanriNumberNull()
                    bChkModified2 = True
                End With
            Next
            If bChkModified2 Then
                CType(ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo, DataTable).AcceptChanges()
            End If
            ' Marks the holder as modified so the caller sees that a save happened.
            Me.MyDataHolder.IsModified = True
            ' Distinct drops serial numbers that occur both in the existing list and in the newly
            ' written list.
            Me.MyDataHolder.ModifiedSerialNumber = modifiedSerialNumber.Concat(serialNumber).Distinct().ToArray()
        End If

        ' NO. 070 摘要ガイド、科目ガイド 追加対応 10/9
        ' 使用頻度カウントアップ
        If MyBase.MainInputKbn = True Then
            ' Only main input updates the usage counts for the account, associative description
            ' and key description guides.
            MyBase.UpdateKamokuGuideDispKbn()
            MyBase.UpdateRensoTekiyoGuideUserCount()
            MyBase.UpdateKeyTekiyoGuideUserCount()
        End If

        ' 2014/9/1 NO. 53_追加分散機能 Mod start
        Me.IsAddedBunsan = False
        ' 2014/9/1 NO. 53_追加分散機能 Mod end

    End Sub

    ''' <summary>
    ''' Both the description dictionary list and the journal list replace the shared data holder
    ''' while they are open, so the backup is restored before the guide is rebuilt. Any other child
    ''' form goes to the base class. Exceptions are shown in an error dialog rather than propagated.
    ''' </summary>
    Public Overrides Sub ChildFormClosed(childFormName As String)
        '呼び出し先の画面が閉じたときのイベントをオーバーライド
        'ガイド参照画面処理もこの中に記述される。

        Try
            ' 読み込んだフォームによって処理を分ける
            Select Case childFormName
                ' The restore must come before ReBuildGuide so that the guide is rebuilt from this
                ' form's own holder.
                Case (GetType(frmZaiMsShiwakeJishoList)).Name
                    ShiwakeInputBaseDataHolder.DataHolder = Me.backupDataHolder
                    MyBase.ReBuildGuide(False)
                    ' When the child form saved changes, the single-entry dictionary guide is
                    ' reloaded from the database and marked as changed before its data is rebuilt.
                    If holderShiwakeJishoList.IsModified Then
                        MyBase.TannitsuJishoGuide.GetDBtoGuideData()
                        MyBase.TannitsuJishoGuide.IsNotModified = False
                    End If
                    MyBase.ReBuildGuideData()

                Case (GetType(frmZaiMsShiwakeListZaimu2)).Name
                    ShiwakeInputBaseDataHolder.DataHolder = Me.backupDataHolder
                    MyBase.ReBuildGuide(False)

                    If holderShiwakeListZaimu2.IsModified Then
                        MyBase.TannitsuJishoGuide.GetDBtoGuideData()
                        MyBase.TannitsuJishoGuide.IsNotModified = False
                    End If
                    MyBase.ReBuildGuideData()

                ' Other child forms, including the standard guide screens, keep the base class
                ' behaviour.
                Case Else
                    MyBase.ChildFormClosed(childFormName)

            End Select


        Catch ex As Exception
            ' The final False argument is passed through to UIUtil.ShowErrorMessage unchanged.
            UIUtil.ShowErrorMessage("呼び出し先画面終了時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Called after the form is shown: it rebinds the entry with True, makes the ledger list
    ''' visible and resets the sheet-size-changed flag so the grid keeps its size.
    ''' </summary>
    Public Overrides Sub FormOpend()
        '画面表示中で日付、科目以外

        ReBindShiwakeDenpyo(True)

        '一覧表示の場合は一覧表示、入力エリア表示
        Me.dgdMotochoList.Visible = True

        'サイズ変わらないようにフラグをもとに戻す
        MyBase.m_mRowSheetSizeChanged = False

    End Sub

    ''' <summary>
    ''' Returns False both when the result table is Nothing and when it has no rows; Nothing is
    ''' tested first, so Count is never read on a missing table.
    ''' </summary>
    Private Function HasShiwakeListData() As Boolean
        Dim dataFlg As Boolean = False
        If CZaiMotochoResultData.C_ZaiMotochoResult Is Nothing OrElse CZaiMotochoResultData.C_ZaiMotochoResult.Count = 0 Then
            dataFlg = False
        Else
            dataFlg = True
        End If

        Return dataFlg
    End Function

    ''' <summary>
    ''' Every row flagged from an earlier run is cleared first. Then each detail row (Syubetsu 10)
    ''' matching any one of the input type, tax rate type, taxable range or claim type is flagged.
    ''' For example, kazeiKbnFrom 1 and kazeiKbnTo 3 match JiKazeiKbn 1, 2 and 3, whatever the other
    ''' columns hold.
    ''' </summary>
    Private Sub ReSetMotochoColorFlg(ByVal inputKbn As String, ByVal zeiritsuKbn As String, ByVal kazeiKbnFrom As Integer, ByVal kazeiKbnTo As Integer, ByVal seikyuKbn As String)
        '本表クラスの初期化 2011/6/13
        Dim dRows() As System.Data.DataRow
        ' Clearing first ensures rows that no longer match lose their color.
        dRows = CType(CZaiMotochoResultData.C_ZaiMotochoResult, DataTable).Select("ColorFlg=1")
        For Each dr As CZaiMotochoResultData.C_ZaiMotochoResultRow In dRows
            dr.ColorFlg = False
        Next

        'Syubetsu
        '0:摘要行,1:単一金額,2:複合一行目,3:複合二行目,4:複合三行目,5:複合四行目,6:複合五行目,9:その他行,10:明細行
        '色変更チェックを入れた科目、補助をセット
        Dim sSelect As String = String.Format("Syubetsu = 10 AND (JiInputKbn = '{0}' OR JiZeiritsuKbn = '{1}' OR (JiKazeiKbn >= {2} AND JiKazeiKbn <= {3}) OR JiSeikyuKbn = '{4}')", inputKbn, zeiritsuKbn, kazeiKbnFrom, kazeiKbnTo, seikyuKbn)
        ' The string arguments are inserted between quotes in the filter expression, and the
        ' taxable range is inclusive at both ends.
        Dim ColorMotochoResultRow() As Jalnorex.Ixvorio.Zai.Gt.Data.CZaiMotochoResultData.C_ZaiMotochoResultRow = CType(CZaiMotochoResultData.C_ZaiMotochoResult, DataTable).Select(sSelect)
        For Each dr As CZaiMotochoResultData.C_ZaiMotochoResultRow In ColorMotochoResultRow
            ' 無税時にはカラーをつけない
            If ShohizeiSetting.GetShohizeiSetting(dr.DenpyoDate).IsMenzei Then Continue For

            ' Rows dated in a period whose consumption tax setting is exempt are skipped by the
            ' check above and stay uncolored.
            dr.ColorFlg = True
        Next

    End Sub

    ''' <summary>
    ''' Passes the single-entry data and the form's master data, output style, color search settings
    ''' and provisional tax IDs to the ledger logic gateway, and returns the ledger result the
    ''' gateway produces.
    ''' </summary>
    Private Function ConvertTannitsuToMotocho(ByVal tannitsuData As CZaiTannitsuInfoData, ByVal motochoChangeData As CZaiMotochoResultData) As CZaiMotochoResultData
        Return gwMotochoLogic.ConvertTannitsuToMotocho(MyBase.UserContext, MyDataHolder.ShoriKubun, ChoboKamokuNaibuID, ChoboHojoNaibuID, ChoboBumonNaibuID, tannitsuData, _
                                                          motochoChangeData, m_outputStyleData, MyBase.ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData, _
                                                          KomonsakiInfoData, KomonsakiEarlyShohizeiInfo, BasicInfoData, _
                                                          KanjoKamoku, HojoKamoku, KomonsakiBumonInfo, ZeiritsuData, KazeiKbnData, FwkInputData, _
                                                          MyBase.ShiwakeInputBaseDataHolder.FusenColorName, MyBase.KariukeShohizeiNaibuID, MyBase.KaribaraiShohizeiNaibuID)

    End Function

    ''' <summary>
    ''' Builds one search result row per serial number. With isView True, rows follow the order of
    ''' the filtered and sorted view; with False, the order of the whole result table.
    ''' </summary>
    Private Function ConvertTannitsuInfoToShiwakeInfo(ByVal isView As Boolean) As CZaiShiwakeSearchKekkaInfoData
        ' 本表データから単一情報を生成 2014/12/11
        Dim shiwakesearchKekkaInfoData As New CZaiShiwakeSearchKekkaInfoData
        Dim procNumber As List(Of Integer) = New List(Of Integer)
        Dim tannitsuInfoDic As New Dictionary(Of Integer, CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)
        Dim intMotochoIndex As Integer

        ' Only the first single-entry row for each serial number goes into the dictionary; later
        ' rows with the same serial are ignored.
        For Each row As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In TannitsuShiwakeData.C_ZaiTannitsuInfo.Rows
            If Not tannitsuInfoDic.ContainsKey(row.SerialNumber) Then
                tannitsuInfoDic.Add(row.SerialNumber, row)
            End If
        Next

        ' procNumber is shared across all SetConvertRow calls, so a serial number that spans
        ' several list rows yields one output row.
        If isView Then
            For intMotochoIndex = 0 To ShiwakeDataView.Count - 1
                SetConvertRow(CType(ShiwakeDataView.Item(intMotochoIndex).Row, CZaiMotochoResultData.C_ZaiMotochoResultRow), _
                              shiwakesearchKekkaInfoData, tannitsuInfoDic, procNumber)
            Next
        Else
            Dim motochoRow As CZaiMotochoResultData.C_ZaiMotochoResultRow
            ' Walks the table rows directly, so rows hidden by the view's filter are converted
            ' too.
            For Each motochoRow In CZaiMotochoResultData.C_ZaiMotochoResult.Rows
                SetConvertRow(motochoRow, _
                              shiwakesearchKekkaInfoData, tannitsuInfoDic, procNumber)
            Next
        End If

        Return shiwakesearchKekkaInfoData

    End Function
    ''' <summary>
    ''' Only detail rows are converted, and each serial number once. When the serial has no
    ''' single-entry row, it is still recorded as processed, so later rows with that serial are
    ''' skipped as well.
    ''' </summary>
    Private Sub SetConvertRow(ByVal motoRow As CZaiMotochoResultData.C_ZaiMotochoResultRow, _
                              ByRef shiwakesearchKekkaInfoData As CZaiShiwakeSearchKekkaInfoData, _
                              ByRef dict As Dictionary(Of Integer, CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow), _
                              ByRef processedNumber As List(Of Integer))

        ' Summary and other non-detail rows carry no entry data and are ignored here.
        If motoRow.Syubetsu = ShubetsuMeisai AndAlso Not processedNumber.Contains(motoRow.SerialNumber) Then

            Dim row As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
            ' The office and client IDs come from the user context, not from the single-entry row.
            If dict.TryGetValue(motoRow.SerialNumber, row) Then
                Dim shiwakeRow As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow = shiwakesearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.NewC_ZaiShiwakeSearchKekkaInfoRow

                shiwakeRow.JimushoID = MyBase.UserContext.JimushoID
                shiwakeRow.NaibuID = MyBase.UserContext.Komonsaki.NaibuID
                shiwakeRow.SerialNumber = row.SerialNumber
                shiwakeRow.KessanKbn = row.KessanKbn
                shiwakeRow.DenpyoDate = row.DenpyoDate
                shiwakeRow.KariKamokuNaibuID = row.KariKamokuNaibuID
                shiwakeRow.KariHojoNaibuID = row.KariHojoNaibuID
                shiwakeRow.KariBumonNaibuID = row.KariBumonNaibuID
                shiwakeRow.KariKazeiKbn = row.KariKazeiKbn
                shiwakeRow.KashiKamokuNaibuID = row.KashiKamokuNaibuID
                shiwakeRow.KashiHojoNaibuID = row.KashiHojoNaibuID
                shiwakeRow.KashiBumonNaibuID = row.KashiBumonNaibuID
                shiwakeRow.KashiKazeiKbn = row.KashiKazeiKbn
                shiwakeRow.Kingaku = row.Kingaku
                shiwakeRow.Tekiyo = row.Tekiyo

                shiwakeRow.NKariKamokuCode = row.NKariKamokuCode
                shiwakeRow.NKariHojoCode = row.NKariHojoCode
                shiwakeRow.NKariBumonCode = row.NKariBumonCode
                shiwakeRow.NKariZeiritsuKbn = row.NKariZeiritsuKbn
                shiwakeRow.NKashiKamokuCode = row.NKashiKamokuCode
                shiwakeRow.NKashiHojoCode = row.NKashiHojoCode
                shiwakeRow.NKashiBumonCode = row.NKashiBumonCode
                shiwakeRow.NKashiZeiritsuKbn = row.NKashiZeiritsuKbn

                shiwakeRow.NKariInputKbn = row.NKariInputKbn
                shiwakeRow.NKariInputKbnName3 = row.NKariInputKbnName
                shiwakeRow.NKashiInputKbn = row.NKashiInputKbn
                shiwakeRow.NKashiInputKbnName3 = row.NKashiInputKbnName
                shiwakeRow.NKariZeiritsuName = row.NKariZeiritsuKbnName
                shiwakeRow.NKashiZeiritsuName = row.NKashiZeiritsuKbnName

                shiwakeRow.NKariSeikyuKbn = row.NKariSeikyuKbn
                shiwakeRow.NKashiSeikyuKbn = row.NKashiSeikyuKbn

                shiwakeRow.NKariSeikyuKbnCode = row.NKariSeikyuKbnCode
                shiwakeRow.NKariSeikyuKbnName = row.NKariSeikyuKbnName
                shiwakeRow.NKashiSeikyuKbnCode = row.NKashiSeikyuKbnCode
                shiwakeRow.NKashiSeikyuKbnName = row.NKashiSeikyuKbnName

                shiwakeRow.NShohizeiTorihikiKbn = row.NShohizeiTorihikiKbn
                shiwakeRow.NShohizeiKingaku = row.NShohizeiKingaku
                shiwakeRow.NTokureiName = row.NTokureiName

                ' 2014/9/3 NO. 012_入力エリア 項目追加 Mod start
                shiwakeRow.NIsZeigakuOverWrite = row.NIsZeigakuOverWrite
                shiwakeRow.NIsZeigakuDenpyoOmit = row.NIsZeigakuDenpyoOmit
                ' 2014/9/3 NO. 012_入力エリア 項目追加 Mod end

                shiwakesearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.AddC_ZaiShiwakeSearchKekkaInfoRow(shiwakeRow)

            End If

            ' Added after the lookup whether it succeeded or not; this is what makes the
            ' one-row-per-serial rule hold.
            processedNumber.Add(motoRow.SerialNumber)

        End If

    End Sub

    ''' <summary>
    ''' Sets SF4 (related journal display), SF11 and SF12 (insert before and after) for the current
    ''' entry. All three are cleared when no entry is loaded, when the view is empty, or when
    ''' dictionary quoting and the VerR07 option licence are both off.
    ''' </summary>
    Private Sub SetShiwakeFunctionButtonEnable()
        '挿入用ファンクション
        '仕訳が無い時
        'または、補助科目照会で参照科目が指定されていない、SQL部分検索でキーにヒットする科目がない時
        If CurrentShiwakeDenpyo IsNot Nothing Then
            'もしJishoInyoKbn = Trueで仕訳があればSF4ボタンは使用可能とする
            ' 20130830 NO.18 指定科目欄に科目選択を追加、入力不能時非活性 start
            If (MyBase.JishoInyoKbn = False AndAlso MyBase.IsOptionLicence("VerR07") = False) OrElse _
               (0 = Me.ShiwakeDataView.Count) Then
                ' 20130830 NO.18 end
                '仕訳がない場合はすべてのボタンを非活性
                ClearFunction(FunctionType.SF4Key)
                ' SF11 and SF12 are cleared together with SF4 here.
                ClearFunction(FunctionType.SF11Key)
                ClearFunction(FunctionType.SF12Key)
            Else
                '仕訳がある時
                If Me.CurrentInputAreaMode = InputAreaMode.Add OrElse Me.CurrentInputAreaMode = InputAreaMode.Insert Then
                    ClearFunction(FunctionType.SF4Key)
                Else
                    SetFunction(FunctionType.SF4Key, "関連仕訳表示")
                End If
                '仕訳がある場合
                If IsReferenceDenpyo(NInt(Me.txtDenpyoDateMonth.Value), NInt(Me.txtDenpyoDateDay.Value), False) = False AndAlso Me.CurrentInputAreaMode <> InputAreaMode.Insert AndAlso Me.FixKomokuKbn = False Then
                    ' Insert is offered only when the entered month and day do not give a
                    ' reference entry, the area is not already in Insert mode, and no fixed item
                    ' is active.
                    SetFunction(FunctionType.SF11Key, "前へ挿入")
                    SetFunction(FunctionType.SF12Key, "後へ挿入")
                Else
                    ClearFunction(FunctionType.SF11Key)
                    ClearFunction(FunctionType.SF12Key)
                End If
            End If
            ' 2013/5/23 NO.06 マスタ本表側から起動する仮表示データの参照・直接修正機能 End
        Else
            ' With no current entry, all three keys are cleared whatever the licence or mode.
            ClearFunction(FunctionType.SF4Key)
            ClearFunction(FunctionType.SF11Key)
            ClearFunction(FunctionType.SF12Key)
        End If

    End Sub

    ''' <summary>
    ''' The preview and print key F11 is enabled only while the result table exists and has at least
    ''' one row.
    ''' </summary>
    Private Sub SetF11ButtonEnable()
        If HasShiwakeListData() Then
            SetFunction(FunctionType.F11Key, "ﾌﾟﾚﾋﾞｭｰ＆印刷")
        Else
            ClearFunction(FunctionType.F11Key)
        End If

    End Sub


End Class
