' Keeps two client-side views of the same journal entries in step: the single-entry slip table
' (ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo) and the ledger result
' (CZaiMotochoResultData, shown through ShiwakeDataView), where each detail row (Syubetsu =
' ShubetsuMeisai) belongs to one slip by SerialNumber. Adding runs AddAffirmation, then
' AddInputDenpyo, which builds a slip row from the input controls, has the logic gateway renumber
' it, and inserts its ledger rows next to the current one. Editing runs EditAffirmation, then
' UpdateInputDenpyo and UpdateShiwakeDenpyo. Both paths hand before and after datasets to
' gwMotochoLogic.ReCalcMotoZandaka and swap in the returned ledger, saving the view's RowFilter
' before the swap and putting it back afterwards. Every add, edit or delete is then pushed to the
' entry temp table through ZaiSwSuitochoLogicGW, and the changed serial numbers are collected once
' each in modifiedSerialNumber.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiShiwakeDenpyoData
Imports Jalnorex.Ixvorio.Zai.Fw.Data.VZaiShiwakeJishoMeisaiData
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data.CZaiMotochoResultData
Imports Jalnorex.Ixvorio.Zai.Gt.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports GrapeCity.Win.BaseGrid.CellType
Imports TBD = Jalnorex.Ixvorio.Zai.Fw.Data.CZaiTannitsuInfoData
Imports TRD = Jalnorex.Ixvorio.Zai.Fw.Data.CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
Imports Jalnorex.Ixvorio.Zai.Kc.UI

Partial Public Class frmZaiSwMotochoInput
    Inherits frmZaiSwZaimu2InputBase

#Region "定数定義"
#End Region

#Region "メンバー定義"

#End Region

#Region "プロパティ"

#End Region

#Region "コントロール定義"

#End Region

#Region "共通メソッド"

    ''' <summary>
    ''' 条件に応じた仮仕訳伝票の入力エリアを表示する
    ''' </summary>
    ''' <param name="targetDenpyoNaibuID">対象伝票内部ID</param>
    ''' <remarks>元帳専用処理実装例</remarks>
    Public Overrides Sub ShowInputArea(ByVal targetDenpyoNaibuID As Integer)
        Dim rowCount As Integer
        Dim motoRow As C_ZaiMotochoResultRow

        ' Counts slip rows with the target serial number; the filter is built straight from the
        ' integer, so target 12 gives "SerialNumber = 12".
        rowCount = ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.Select(String.Format("SerialNumber = {0}", targetDenpyoNaibuID.ToString)).Length
        ' An unknown serial number is rejected before the input-area mode is even checked.
        If rowCount.Equals(0) Then
            Throw New Pap05ArgumentException("指定された一連番号の伝票は存在しません。")
        End If
        If Me.CurrentInputAreaMode = InputAreaMode.Disabled Then
            Throw New Pap05InvalidOperationException("伝票が表示できる状態ではありません。")
        End If

        ' Scans the ledger view in display order; if no row carries the serial number, the method
        ' returns without showing anything.
        For i As Integer = 0 To Me.ShiwakeDataView.Count - 1
            motoRow = CType(Me.ShiwakeDataView.Item(i).Row, C_ZaiMotochoResultRow)
            If targetDenpyoNaibuID.Equals(motoRow.SerialNumber) Then
                ' The lookup goes by serial number and only matches detail rows, so the index
                ' passed on is that slip's detail row, or -1 when the row found there is not a
                ' detail row.
                ShowInputAreaByIndex(GetShiwakeDenpyoIndex(motoRow.SerialNumber))
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>
    ''' 元帳結果
    ''' </summary>
    Private Function GetShiwakeDenpyoIndexByMotochoResult(Optional ByVal serialNumber As Integer = 0) As Integer
        Dim iRow As Integer
        Dim iNameRow As C_ZaiMotochoResultRow

        ' A serial number of zero or less skips the search, and so does a miss; both return 0, the
        ' same value as a match on the first view row.
        If 0 < serialNumber Then
            For iRow = 0 To Me.ShiwakeDataView.Count - 1
                iNameRow = CType(Me.ShiwakeDataView.Item(iRow).Row, C_ZaiMotochoResultRow)
                If iNameRow.SerialNumber = serialNumber Then
                    Return iRow
                End If
            Next
        End If

        Return 0
    End Function

    ''' <summary>
    ''' 指定された内部IDに該当する仮仕訳伝票のインデックスを元帳ビューから取得する
    ''' </summary>
    ''' <param name="serialNumber">内部ID</param>
    ''' <returns>仮仕訳伝票のインデックス</returns>
    ''' <remarks>対象行が明細行でない場合は-1を返す</remarks>
    Private Function GetShiwakeDenpyoIndex(Optional ByVal serialNumber As Integer = 0) As Integer
        Dim currentRowIndex As Integer
        Dim motoRow As C_ZaiMotochoResultRow
        ' With no serial number, the row is taken from the grid: the active multi-row position
        ' plus the vertical scrollbar value, so MRow 3 with the scrollbar at 10 gives view row 13.
        currentRowIndex = Me.dgdMotochoList.ActivePosition.MRow + Me.vsbDenpyoIchiran.Value
        If serialNumber <> 0 Then
            currentRowIndex = GetShiwakeDenpyoListIndex(serialNumber)
        End If
        motoRow = CType(Me.ShiwakeDataView.Item(currentRowIndex).Row, C_ZaiMotochoResultRow)
        ' Only detail rows stand for slips; any other kind of ledger row yields -1.
        If motoRow.Syubetsu = ShubetsuMeisai Then
            Return currentRowIndex
        Else
            Return -1
        End If

    End Function

    ''' <summary>
    ''' 指定された内部IDに該当する仮仕訳伝票のインデックスを元帳ビューから取得する
    ''' </summary>
    ''' <param name="serialNumber">内部ID</param>
    ''' <returns>仮仕訳伝票のインデックス</returns>
    ''' <remarks>対象が見つからない場合は先頭のインデックスを返す</remarks>
    Private Function GetShiwakeDenpyoListIndex(ByVal serialNumber As Integer) As Integer
        Dim iRow As Integer
        Dim motoRow As C_ZaiMotochoResultRow
        ' Only a detail row with the same serial number matches. A miss falls through to 0, which
        ' callers cannot tell apart from a match on the first row.
        For iRow = 0 To Me.ShiwakeDataView.Count - 1
            motoRow = CType(Me.ShiwakeDataView.Item(iRow).Row, C_ZaiMotochoResultRow)
            If motoRow.Syubetsu = ShubetsuMeisai AndAlso motoRow.SerialNumber = serialNumber Then
                Return iRow
            End If
        Next

        Return 0
    End Function

    ''' <summary>
    ''' 検索対象の入力単一伝票の伝票日付が参照範囲であるか
    ''' </summary>
    ''' <param name="rowTannitsu">入力単一情報テーブル行</param>
    ''' <returns>True：参照可、False：参照不可</returns>
    Protected Overrides Function IsReferenceDenpyo(ByVal rowTannitsu As TRD) As Boolean
        ' Passes the row's month, day and delete flag on to the overload below.
        Return IsReferenceDenpyo(rowTannitsu.DenpyoMonth, rowTannitsu.DenpyoDay, rowTannitsu.DeleteKbn)
    End Function

    ''' <summary>
    ''' 検索対象の入力単一伝票の伝票日付が参照範囲であるか
    ''' </summary>
    ''' <param name="denpyoMonth">伝票月</param>
    ''' <param name="denpyoDay">伝票日</param>
    ''' <param name="deleteKbn">削除区分</param>
    ''' <returns>True：参照可、False：参照不可</returns>
    Private Overloads Function IsReferenceDenpyo(denpyoMonth As Integer, denpyoDay As Integer, deleteKbn As Boolean) As Boolean
        Dim isRef As Boolean = False

        ' When this gateway check returns True the slip can be referenced at once. When it returns
        ' False (the comments below treat that as a closed month), three exceptions are tried in
        ' order: in use by another user, no month lock, then a deleted slip. Only if all three
        ' fail is False returned.
        isRef = TsukisuCalcGW.IsKakuteiGappiDBLess(MyBase.UserContext, MyBase.KiKbn, denpyoMonth, denpyoDay, Me.ShiwakeInputStartMonth, MyBase.ShiwakeKakuteiTsukiData)
        If Not isRef Then
            '●確定済月であっても、使用中ユーザー判定により使用中（他ユーザー使用による）の場合
            If GetUseOtherUserFlg(denpyoMonth, denpyoDay) Then Return True

            '●確定済月であっても、月指定なしで未確定の場合
            If GetFixLockNoneGetsujiSelector(denpyoMonth, denpyoDay) Then Return True

            '●削除された伝票の場合
            If deleteKbn Then Return True
        Else
            Return True
        End If

        Return False
    End Function

#Region "追加・修正・削除"
    ''' <summary>
    ''' 入力単一情報の追加
    ''' </summary>
    ''' <remarks>元帳では、表示対象の伝票がすなわち入力単一伝票の行となるので、元帳ビューの表示インデックスを更新する</remarks>
    Protected Overrides Sub AddAffirmation()
        Dim isJigyoUsed As Boolean
        Dim allocBunriResult As ZaiFw2ZeigakuShiwakeBunriOutputData
        Dim isBunriTaisyou As Boolean

        Dim currentIndex As Integer
        Dim newVZaiShiwakeJishoMeisaiRow As V_ZaiShiwakeJishoMeisaiRow

        Dim newDenpyoIndex As Integer
        Dim index As Integer

        ' Tax amounts are recalculated before validation, so validation sees the computed values.
        CalcShohizeigaku(True) '消費税額等自動計算

        ' Invalid input stops here, before any slip or ledger row is created.
        If Not IsValidInputDenpyo() Then Exit Sub '入力妥当性検査

        ' The automatic tax-breakdown path applies only to Add mode; Insert mode and forms without
        ' ZeiGakuShiwakeAutoKbn take the plain path in the Else branch.
        If ZeiGakuShiwakeAutoKbn AndAlso CurrentInputAreaMode = InputAreaMode.Add Then

            ' Either side having input kbn "2" marks this entry as one that needs a tax breakdown;
            ' this feeds the three-way branch below.
            isJigyoUsed = Me.uclKariInputKbn.DBValue.Equals("2") OrElse
                    Me.uclKashiInputKbn.DBValue.Equals("2")

            '按分内訳処理
            allocBunriResult = CallZeigakuShiwakeBunri(False, Nothing)
            ' The first row of the breakdown result is the base entry. It drives the tax-kbn text
            ' and, in the last branch, the choice of focus.
            Dim vbasedShiwakeRow As M_ZaiShiwakeDenpyoRow
            vbasedShiwakeRow = allocBunriResult.CShiwakeDs.M_ZaiShiwakeDenpyo(0)

            ' After a split, only the first resulting row is put into the controls, and tax is
            ' recomputed for that row.
            If allocBunriResult.BunriKbn Then
                '按分を実行した
                ShowInputAreaShiwakeDenpyo(vbasedShiwakeRow) '先頭行だけコントロールに表示
                CalcShohizeigaku(True)
            End If
            ' Debit "0" with credit "1", or debit "1" with credit "0" or "1", forces "外". Any
            ' other pair, such as debit "1" with credit "2", takes HanteiKbn from the breakdown
            ' result.
            If vbasedShiwakeRow.KariInputKbn = "0" AndAlso
               vbasedShiwakeRow.KashiInputKbn = "1" Then

                Me.txtShohizeiKbn.Text = "外"
            ElseIf vbasedShiwakeRow.KariInputKbn = "1" AndAlso
                   (vbasedShiwakeRow.KashiInputKbn = "0" OrElse
                    vbasedShiwakeRow.KashiInputKbn = "1") Then

                Me.txtShohizeiKbn.Text = "外"
            Else
                Me.txtShohizeiKbn.Text = allocBunriResult.HanteiKbn
            End If

            isBunriTaisyou = CheckSeikyuKbnControlKbn(SeikyuControlKbn.Bunri)

            ' Three outcomes follow. With no tax-exclusive omission setting and no split target,
            ' the slip is added and a municipality row may be inserted. Otherwise, with no tax
            ' breakdown needed or a split target, the slip is added plainly. Otherwise nothing is
            ' added and focus only moves to an amount field.
            If Not MyBase.BasicInfoData.M_ZaiBasicInfo(0).ZeinukiOmitZeiShiwakeKbn AndAlso
               Not isBunriTaisyou Then
                'A/P税込処理が設定されていない、かつ、自動消費税内訳仕訳の場合
                newDenpyoIndex = AddInputDenpyo()

                '按分を実行した場合
                If allocBunriResult.BunriKbn AndAlso
                    Not MyBase.ShiwakeJishoMeisai Is Nothing Then

                    'DSに自治体情報をセットする
                    newVZaiShiwakeJishoMeisaiRow = MyBase.ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.NewV_ZaiShiwakeJishoMeisaiRow
                    '仕訳自治体情報行に部内ID・補助ID・自治体IDを設定する
                    newVZaiShiwakeJishoMeisaiRow.NJimushoID = MyBase.UserContext.JimushoID
                    ' The new municipality row copies the NJishoID of the row currently first,
                    ' then is inserted at position 0 so it becomes the first row.
                    newVZaiShiwakeJishoMeisaiRow.NNaibuID = MyBase.UserContext.Komonsaki.NaibuID
                    newVZaiShiwakeJishoMeisaiRow.NJishoID = MyBase.ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai(0).NJishoID

                    MyBase.ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.Rows.InsertAt(newVZaiShiwakeJishoMeisaiRow, 0)
                End If
                Me.isAddAffirmation = True
                ReBindShiwakeDenpyo(True)
                '按分内訳があった場合
                If allocBunriResult.BunriKbn Then
                    'コントロールの表示を変更する
                    allocBunriResult.CShiwakeDs.M_ZaiShiwakeDenpyo(1).NDenpyoNumber = Me.txtDenpyoNumber.DBValue
                    ShowInputAreaShiwakeDenpyo(allocBunriResult.CShiwakeDs.M_ZaiShiwakeDenpyo(1))
                    Me.txtKingaku.Select()
                Else
                    SelectFirstInputControl()
                End If
            ElseIf Not isJigyoUsed OrElse isBunriTaisyou Then
                '消費税内訳仕訳が未発生の状態または按分内訳の場合
                newDenpyoIndex = Me.AddInputDenpyo()
                ReBindShiwakeDenpyo(True)
                Me.isAddAffirmation = True
                SelectFirstInputControl()
            Else
                '消費税内訳仕訳作成済の場合
                If KazeiKbnKamotsuList.Contains(allocBunriResult.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariKazeiKbn) OrElse
                    KazeiKbnKamotsuList.Contains(allocBunriResult.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiKazeiKbn) Then
                    '先頭仕訳が課税貨物仕訳の場合
                    Me.txtKingaku.Focus()
                Else
                    '課税取引金額または非課税分取引の場合
                    Me.txtShohizeigaku.Focus()
                End If
            End If

            ' Both request-kbn controls get their background reset with an empty key.
            SetSeikyuKbnBackColor(Me.uclKariSeikyuKbn, String.Empty)
            SetSeikyuKbnBackColor(Me.uclKashiSeikyuKbn, String.Empty)

            '金額エリアの制御
            Me.KingakuAreaControl(False)

            '現在表示インデックスの後続にある明細行を表示対象とする
            For index = Me.CurrentDenpyoIndex + 1 To Me.ShiwakeDataView.Count - 1
                If CType(Me.ShiwakeDataView.Item(index).Row, C_ZaiMotochoResultRow).Syubetsu = ShubetsuMeisai Then
                    Me.CurrentDenpyoIndex = index
                    Exit For
                End If
            Next
            ' Positions the ledger grid on the resulting index.
            SetMotochoPosition(CurrentDenpyoIndex)
        Else
            currentIndex = Me.CurrentDenpyoIndex         '起点行

            ' AddInputDenpyo returns how many ledger rows the new slip produced, not an index.
            newDenpyoIndex = AddInputDenpyo()  '勘定科目行追加
            Me.isAddAffirmation = True

            ReBindShiwakeDenpyo(True)

            '挿入で複数の元帳行を追加した場合
            If CurrentInputAreaMode = InputAreaMode.Insert AndAlso newDenpyoIndex > 1 Then
                CurrentDenpyoIndex = CurrentDenpyoIndex + 1
            End If
            ' Inserting after the anchor moves the index once more, except when municipality
            ' citation is on and municipality detail data exists.
            If CurrentInputAreaMode = InputAreaMode.Insert AndAlso Me.isInsertPositionAfter = True Then
                If JishoInyoKbn = False OrElse (JishoInyoKbn AndAlso ShiwakeJishoMeisai Is Nothing) Then
                    CurrentDenpyoIndex = CurrentDenpyoIndex + 1
                End If
            End If

            ' From there the next detail row becomes current; then the grid is positioned and the
            ' input area shows that slip, ready for the next entry.
            For index = Me.CurrentDenpyoIndex + 1 To Me.ShiwakeDataView.Count - 1
                If CType(Me.ShiwakeDataView.Item(index).Row, C_ZaiMotochoResultRow).Syubetsu = ShubetsuMeisai Then
                    Me.CurrentDenpyoIndex = index
                    Exit For
                End If
            Next
            SetMotochoPosition(CurrentDenpyoIndex)

            ShowInputAreaByIndex(CurrentDenpyoIndex)

            SelectFirstInputControl()

        End If

    End Sub

#Region "修正"
    ''' <summary>
    ''' 入力単一情報の修正
    ''' </summary>
    ''' <param name="isForward">True：行送り、False：行戻し</param>
    ''' <remarks>元帳では、表示対象の伝票がすなわち入力単一伝票の行となるので、元帳ビューの表示インデックスを更新する</remarks>
    Protected Overrides Sub EditAffirmation(Optional ByVal isForward As Boolean = True)
        Dim isLastInputDenpyoDeleted As Boolean = False
        ' Tax is recalculated first, as in the add path.
        CalcShohizeigaku(True) '消費税額等自動計算

        ' In Reference mode validation is skipped.
        If Not Me.CurrentInputAreaMode = InputAreaMode.Reference Then
            If Not IsValidInputDenpyo() Then Exit Sub '入力妥当性検査
        End If

        '入力エリアの修正状態を取得する
        Dim modifiedState As ModifiedStateType = IsInputAreaModifiedState()
        ' Slip data is written back only when the area was modified and the mode is Edit. In every
        ' other case the code just rebinds and moves one slip.
        If modifiedState = ModifiedStateType.Modified OrElse
        modifiedState = ModifiedStateType.ModifiedFunsenOnly Then
            If Me.CurrentInputAreaMode = InputAreaMode.Edit Then
                Dim befShiwakeDenpyoData As TBD
                Dim isInputDenpyoFusenOnly As Boolean

                ' The sticky-note-only flag travels down to the temp-table edit call.
                If modifiedState = ModifiedStateType.ModifiedFunsenOnly Then
                    isInputDenpyoFusenOnly = True
                Else
                    isInputDenpyoFusenOnly = False
                End If

                '修正前伝票保持用
                befShiwakeDenpyoData = New TBD()
                ' Copies the slip before UpdateInputDenpyo overwrites it from the controls, so the
                ' recalculation receives both the old and the new values.
                befShiwakeDenpyoData.C_ZaiTannitsuInfo.ImportRow(Me.CurrentShiwakeDenpyo)

                '仮入力単一伝票（クライアント内保持）更新
                UpdateInputDenpyo(isInputDenpyoFusenOnly)

                '入力単一伝票データを集計し、元帳表示用データを更新
                UpdateShiwakeDenpyo(befShiwakeDenpyoData, isForward)

                '修正前伝票データの解放
                befShiwakeDenpyoData.Dispose()
                ' The before copy is disposed once UpdateShiwakeDenpyo has used it.
                befShiwakeDenpyoData = Nothing

                '元帳に明細以外の行が存在しなくなった場合
                If Not CZaiMotochoResultData.C_ZaiMotochoResult.Any(Function(dt) dt.Syubetsu <> ShubetsuMeisai) Then
                    ReBindShiwakeDenpyo()
                    InitInputArea()
                    ClearFunction(FunctionType.SF6Key)
                    If Me.dgdMotochoList.MaxMRows = 0 Then
                        Me.dgdMotochoList.Enabled = False
                    End If
                    Exit Sub
                End If
                isLastInputDenpyoDeleted = True
            End If
        End If

        ' Rebinds the view before moving one slip forward or backward according to isForward.
        ReBindShiwakeDenpyo(True)

        If isLastInputDenpyoDeleted Then
            MoveShiwakeDenpyoRow(MoveDenpyo.One, isForward)
        Else
            MoveShiwakeDenpyoRow(MoveDenpyo.One, isForward)
        End If

        ' Focus goes to the first input control, unless items are fixed; then it goes to the
        ' fixed-item control and F5 is cleared.
        If Not (FixKomokuKbn) Then
            GetFirstInputControl.Select()
        Else
            If FixKomokuKbn Then
                '●項目固定の場合：固定項目を表示
                FixKomokuTargetControl.Focus()
                ClearFunction(FunctionType.F5Key)
            End If
        End If
    End Sub
#End Region


#Region "削除"

    ''' <summary>
    ''' 入力単一情報の削除
    ''' </summary>
    ''' <remarks>元帳では、表示対象の伝票がすなわち入力単一伝票の行となるので、元帳ビューの表示インデックスを更新する</remarks>
    Private Sub DeleteShiwakeDenpyo()

        Dim targetRow As TRD = Me.CurrentShiwakeDenpyo

        ' The slip is only marked as deleted: flag set, name "削", action "2", creation kbn "0".
        targetRow.DeleteKbn = True
        targetRow.DeleteKbnName = "削"

        targetRow.ActionKbn = "2"
        targetRow.SakuseiKbn = "0"

        '更新区分
        If targetRow.IsKoshinKbnNull Then
            ' A null update kbn becomes "1", so such a slip is recorded below; a slip whose kbn is
            ' "0" is not recorded.
            targetRow.KoshinKbn = "1"
        End If

        If targetRow.KoshinKbn <> "0" Then
            '仮伝票行を一時テーブルに反映
            'ただし、重複する場合は反映しない
            If Not modifiedSerialNumber.Contains(targetRow.SerialNumber) Then
                modifiedSerialNumber.Add(targetRow.SerialNumber)
            End If
        End If

        'エントリテンポラリーテーブルに削除内容を反映する
        CallEntryTempTannitsuInfoEditData(False)

        ' Commits the row state after the temp table has the deletion.
        ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.AcceptChanges()
    End Sub
#End Region

#Region "元帳のみを対象とした処理"
    ''' <summary>
    ''' 仮仕訳入力単一伝票の追加
    ''' </summary>
    ''' <returns>追加した元帳行数</returns>
    Private Function AddInputDenpyo() As Integer
        '元帳Result作成用
        Dim newMotoRow As C_ZaiMotochoResultRow
        '複写元の伝票データ
        Dim targetRow As TRD = Me.CurrentShiwakeDenpyo
        '複写元の元帳行データ
        Dim repMotoRow As C_ZaiMotochoResultRow = CType(Me.ShiwakeDataView.Item(Me.CurrentDenpyoIndex).Row, C_ZaiMotochoResultRow)
        '作業用元帳行データ
        Dim workRowFilter As String
        Dim workMotoDs As CZaiMotochoResultData
        Dim workResultDs As ZaiGtMotoZanReCalcResultData
        Dim newTanitsuRow As TRD
        '追加する元帳行のインデックス
        Dim addMotoRowIndex As Integer
        Dim befAddDs As CZaiTannitsuInfoData
        Dim afterAddDs As CZaiTannitsuInfoData

        ' The new row is created from the table but not yet added to it.
        newTanitsuRow = ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.NewC_ZaiTannitsuInfoRow

        newTanitsuRow.JimushoID = MyBase.UserContext.JimushoID
        newTanitsuRow.NaibuID = MyBase.UserContext.Komonsaki.NaibuID
        '一連番号は入力中単一情報テーブルの最大一連番号＋１する
        newTanitsuRow.SerialNumber = NullReplace.NInt(ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.Compute("Max(SerialNumber)", "")) + 1

        '削除区分はFalse
        newTanitsuRow.DeleteKbn = False
        '削除区分名はNull
        newTanitsuRow.SetDeleteKbnNameNull()

        '処理区分は新規
        newTanitsuRow.ActionKbn = "0"

        '入力様式区分
        newTanitsuRow.InputStyleKbn = "0"
        '入力区分
        newTanitsuRow.ModeKbn = "0"

        '主・副入力区分のいずれかが設定されている場合は作成区分は初期値
        If MainInputKbn OrElse SubInputKbn Then
            newTanitsuRow.SakuseiKbn = "0"
        Else
            newTanitsuRow.SakuseiKbn = "1"
        End If

        '更新区分はNullの場合0をセット
        If newTanitsuRow.IsKoshinKbnNull Then
            ' A new slip starts with update kbn "0" when none is set.
            newTanitsuRow.KoshinKbn = "0"
        End If

        ' Copies the control values onto the row; the returned row replaces the local one.
        newTanitsuRow = GetInputAreaTannitsuDenpyo(newTanitsuRow)


        ' Add mode appends the row and renumbers with sort position 0. Insert mode renumbers
        ' around a target sort position instead.
        If CurrentInputAreaMode = InputAreaMode.Add Then

            ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.AddC_ZaiTannitsuInfoRow(newTanitsuRow)
            '2014/09/29 複数同時制限対応 
            Dim shiwakeInputLogic As New ZaiSwShiwakeInputLogicGW

            '一連番号の振り直し処理と、ソート番号の振り直し処理
            ShiwakeInterfaceData = shiwakeInputLogic.GetInputOrderNumberingDBLess(MyBase.UserContext, MyBase.KiKbn, 0, ShiwakeInterfaceData, jigyoNendoData, BunsanMaxInputSortNumber)

        ElseIf CurrentInputAreaMode = InputAreaMode.Insert Then

            '入力中単一情報にソート番号を修正して追加
            Dim targetInputSortNumber As Integer = targetRow.InputSortNumber + If(isInsertPositionAfter, 1, 0)

            ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.AddC_ZaiTannitsuInfoRow(newTanitsuRow)

            Dim shiwakeInputLogic As New ZaiSwShiwakeInputLogicGW
            '一連番号の振り直し処理と、ソート番号の振り直し処理
            ShiwakeInterfaceData = shiwakeInputLogic.GetInputOrderNumberingDBLess(MyBase.UserContext,
                                                                                  MyBase.KiKbn,
                                                                                  targetInputSortNumber,
                                                                                  ShiwakeInterfaceData,
                                                                                  jigyoNendoData,
                                                                                  BunsanMaxInputSortNumber)

            '1行挿入する
            For Each dr As C_ZaiMotochoResultRow In Me.CZaiMotochoResultData.C_ZaiMotochoResult _
                .Where(Function(row) row.InputSortNumber >= targetInputSortNumber)
                ' Shifts every ledger row at or past the target up by one, so 16 and 17 become 17
                ' and 18, freeing the target for the new slip.
                dr.InputSortNumber = dr.InputSortNumber + 1
            Next

            newTanitsuRow.InputSortNumber = targetInputSortNumber

        End If

        ' A one-row work ledger is built from the new slip, marked as a detail row.
        workMotoDs = New CZaiMotochoResultData
        afterAddDs = New CZaiTannitsuInfoData
        befAddDs = New CZaiTannitsuInfoData

        newMotoRow = workMotoDs.C_ZaiMotochoResult.NewC_ZaiMotochoResultRow

        newMotoRow.JimushoID = newTanitsuRow.JimushoID
        newMotoRow.NaibuID = newTanitsuRow.NaibuID
        newMotoRow.SerialNumber = newTanitsuRow.SerialNumber
        newMotoRow.KessanKbn = newTanitsuRow.KessanKbn
        newMotoRow.NaibuTorihikiKbn = newTanitsuRow.NaibuTorihikiKbn
        newMotoRow.DenpyoDate = newTanitsuRow.DenpyoDate
        newMotoRow.InputSortNumber = newTanitsuRow.InputSortNumber
        newMotoRow.Syubetsu = ShubetsuMeisai
        newMotoRow.Tsukisuu = newTanitsuRow.Tsukisu

        workMotoDs.C_ZaiMotochoResult.AddC_ZaiMotochoResultRow(newMotoRow)

        '単一DataSet：追加伝票データ
        afterAddDs.C_ZaiTannitsuInfo.ImportRow(newTanitsuRow)
        '単一DataSet：再計算前の伝票データ
        befAddDs.C_ZaiTannitsuInfo.ImportRow(newTanitsuRow)
        '再計算前の伝票は複写元の月数で貸借０にする
        befAddDs.C_ZaiTannitsuInfo(0).Tsukisu = targetRow.Tsukisu
        befAddDs.C_ZaiTannitsuInfo(0).Kingaku = Decimal.Zero
        befAddDs.C_ZaiTannitsuInfo(0).ShohizeiKingaku = Decimal.Zero
        befAddDs.C_ZaiTannitsuInfo(0).KariKariBaraiShohizei = Decimal.Zero
        befAddDs.C_ZaiTannitsuInfo(0).KariKariUkeShohizei = Decimal.Zero
        befAddDs.C_ZaiTannitsuInfo(0).KashiKariBaraiShohizei = Decimal.Zero
        befAddDs.C_ZaiTannitsuInfo(0).KashiKariUkeShohizei = Decimal.Zero
        befAddDs.C_ZaiTannitsuInfo(0).KariHasseigaku = Decimal.Zero
        befAddDs.C_ZaiTannitsuInfo(0).KashiHasseigaku = Decimal.Zero

        '元帳DataSet：追加伝票データ
        workMotoDs = ConvertTannitsuToMotocho(afterAddDs, workMotoDs)
        '複写元の元帳行の前または後に追加行を挿入する
        addMotoRowIndex = CZaiMotochoResultData.C_ZaiMotochoResult.Rows.IndexOf(repMotoRow) + If(isInsertPositionAfter, 1, 0)
        For Each repairRow As C_ZaiMotochoResultRow In workMotoDs.C_ZaiMotochoResult.Rows
            Dim inRepRow = Me.CZaiMotochoResultData.C_ZaiMotochoResult.NewC_ZaiMotochoResultRow
            ' Values are copied into a fresh row of the target table, because an ADO.NET DataRow
            ' belongs to only one table. Each copy takes the anchor's month count.
            inRepRow.ItemArray = repairRow.ItemArray
            inRepRow.Tsukisuu = targetRow.Tsukisu
            Me.CZaiMotochoResultData.C_ZaiMotochoResult.Rows.InsertAt(inRepRow, addMotoRowIndex)
            addMotoRowIndex = addMotoRowIndex + 1
        Next

        ' The recalculation gets the whole current ledger, the new slip's ledger rows, and the
        ' zeroed and entered versions of the slip.
        motoZanReCalcData.MotochoBeforeDs = Me.CZaiMotochoResultData
        motoZanReCalcData.MotochoAfterDs = workMotoDs
        motoZanReCalcData.TanitsuBeforeDs = befAddDs
        motoZanReCalcData.TanitsuAfterDs = afterAddDs

        ' The view's filter is saved before the recalculated ledger replaces
        ' CZaiMotochoResultData, and put back afterwards.
        workRowFilter = Me.ShiwakeDataView.RowFilter
        workResultDs = Me.gwMotochoLogic.ReCalcMotoZandaka(MyBase.UserContext, motoZanReCalcData, MyBase.KomonsakiEarlyShohizeiInfo)
        Me.CZaiMotochoResultData = workResultDs.MotoResultData

        Me.ShiwakeDataView.RowFilter = workRowFilter

        ReBindShiwakeDenpyo(True)

        'エントリテンポラリーテーブルに追加内容を反映する
        CallEntryTempTannitsuInfoAddData()

        ' AddAffirmation uses this count to decide whether the current index must step past the
        ' added rows.
        Return workMotoDs.C_ZaiMotochoResult.Rows.Count
    End Function

    ''' <summary>
    ''' 仮仕訳入力単一伝票の更新
    ''' </summary>
    ''' <remarks>すでに入力単一伝票としてクライアント上に存在する仮仕訳行の伝票を更新する</remarks>
    Private Sub UpdateInputDenpyo(Optional ByVal isFusenOnly As Boolean = False)

        Dim targetRow As TRD = Me.CurrentShiwakeDenpyo

        '処理区分は修正
        targetRow.ActionKbn = "1"
        targetRow.SakuseiKbn = "0"
        '更新区分を1にする
        If targetRow.IsKoshinKbnNull Then
            targetRow.KoshinKbn = "1"
        End If

        'コントロールの値を対応する入力単一行にセットする
        targetRow = GetInputAreaTannitsuDenpyo(targetRow)

        '更新された伝票について、一時テーブルに反映

        If targetRow.KoshinKbn <> "0" Then
            '仮伝票行を一時テーブルに反映
            'ただし、重複する場合は反映しない
            If Not modifiedSerialNumber.Contains(targetRow.SerialNumber) Then
                modifiedSerialNumber.Add(targetRow.SerialNumber)
            End If
        End If

        'エントリテンポラリーテーブルに修正内容を反映する
        CallEntryTempTannitsuInfoEditData(isFusenOnly)

    End Sub

    ''' <summary>
    ''' エントリーテンポラリーデータへの追加処理
    ''' </summary>
    ''' <remarks>
    ''' サービスゲートウェイに入力単一情報を渡すだけ
    ''' </remarks>
    Private Sub CallEntryTempTannitsuInfoAddData()

        Dim logicGW As ZaiSwSuitochoLogicGW
        Dim fromJigyoNendo As Date
        Dim toJigyoNendo As Date

        ' Looks up the fiscal year range for the current period kbn; if none matches, both dates
        ' keep the default Date value.
        For Each row As ZaiFw6JigyoNendoData In jigyoNendoData
            If row.KiKbn = MyBase.KiKbn Then
                fromJigyoNendo = row.FromJigyoNendo
                toJigyoNendo = row.ToJigyoNendo
                Exit For
            End If
        Next

        logicGW = New ZaiSwSuitochoLogicGW
        ' The gateway's returned dataset replaces the slip dataset. The main and sub input flags
        ' are combined with Or, so either one passes True.
        ShiwakeInterfaceData.TannitsuInfoDs = logicGW.EntryTempTannitsuInfoAddData(MyBase.UserContext, ShiwakeInterfaceData.TannitsuInfoDs, fromJigyoNendo, toJigyoNendo, (MainInputKbn Or SubInputKbn), ZaiFwUIUtil.IsMultiUserEnable)

        'フラグをセットする
        IsAddedBunsan = True

    End Sub

    ''' <summary>
    ''' エントリーテンポラリーデータへの編集（更新処理）処理
    ''' </summary>
    ''' <remarks>
    ''' サービスゲートウェイに入力単一情報を渡すだけ
    ''' </remarks>
    Private Sub CallEntryTempTannitsuInfoEditData(Optional ByVal isFusenOnly As Boolean = False)
        Dim logicGW As New ZaiSwSuitochoLogicGW

        'エントリテンポラリーテーブルに編集内容を反映する
        ShiwakeInterfaceData.TannitsuInfoDs = logicGW.EntryTempTannitsuInfoEditData(MyBase.UserContext, ShiwakeInterfaceData.TannitsuInfoDs, isFusenOnly)

        ' Clears the action kbn on every row that has one and commits, so the markers set by
        ' UpdateInputDenpyo or DeleteShiwakeDenpyo do not stay on rows once they have been sent.
        For Each row As TRD In ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.Select("ActionKbn Is Not Null")
            row.SetActionKbnNull()
        Next
        ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.AcceptChanges()

        'フラグをセットする
        IsAddedBunsan = True
        ' Marks the form data as modified.
        MyDataHolder.IsModified = True
    End Sub

    ''' <summary>
    ''' 仮入力単一伝票情報の更新から再計算、表示インデックスの更新
    ''' </summary>
    ''' <param name="befTannitsuData">修正前の仮仕訳入力単一伝票</param>
    ''' <param name="isForward">True：行送り、False：行戻し</param>
    Private Sub UpdateShiwakeDenpyo(ByVal befTannitsuData As TBD, ByVal isForward As Boolean)
        Dim index As Integer
        Dim str As String
        Dim targetDenpyoIndex As Integer
        Dim workRowFilter As String
        Dim workMotoDs As New CZaiMotochoResultData
        Dim afterMotoDs As CZaiMotochoResultData = CType(Me.CZaiMotochoResultData.Clone, CZaiMotochoResultData)
        Dim afterResult As ZaiGtMotoZanReCalcResultData
        Dim preRow As TRD
        Dim pre_serialNumber As Integer
        Dim copyMotoRow As C_ZaiMotochoResultRow()
        Dim afterTanitsuData As New CZaiTannitsuInfoData

        ' Keeps the current index so the code can tell whether the recalculation moved the edited
        ' slip.
        targetDenpyoIndex = Me.CurrentDenpyoIndex

        preRow = Me.PreShiwakeDenpyo

        '更新前情報保持（移動先の行が挿入行の場合は-1とする）
        pre_serialNumber = If(preRow Is Nothing, -1, preRow.SerialNumber)
        ' The after dataset holds the slip as already updated by UpdateInputDenpyo.
        afterTanitsuData.C_ZaiTannitsuInfo.ImportRow(Me.CurrentShiwakeDenpyo)

        ' Selects this slip's detail rows, for example "Syubetsu = {ShubetsuMeisai} AND
        ' SerialNumber = 42". They are imported into the work ledger and then regenerated from the
        ' updated slip.
        str = String.Format("Syubetsu = {0} AND SerialNumber = {1}", ShubetsuMeisai, afterTanitsuData.C_ZaiTannitsuInfo(0).SerialNumber)

        copyMotoRow = CType(CZaiMotochoResultData.C_ZaiMotochoResult.Select(str), C_ZaiMotochoResultRow())
        For Each copyRow As C_ZaiMotochoResultRow In copyMotoRow
            workMotoDs.C_ZaiMotochoResult.ImportRow(copyRow)
        Next

        '元帳DataSet：修正中伝票データ
        workMotoDs = ConvertTannitsuToMotocho(afterTanitsuData, workMotoDs)
        '単一DataSet：修正前伝票データ
        '単一DataSet：修正中（引き継がれる）伝票データ
        '元帳DataSet：修正中伝票データ
        motoZanReCalcData.MotochoBeforeDs = Me.CZaiMotochoResultData
        motoZanReCalcData.MotochoAfterDs = workMotoDs
        motoZanReCalcData.TanitsuBeforeDs = befTannitsuData
        motoZanReCalcData.TanitsuAfterDs = afterTanitsuData


        afterResult = Me.gwMotochoLogic.ReCalcMotoZandaka(MyBase.UserContext, motoZanReCalcData, MyBase.KomonsakiEarlyShohizeiInfo)
        afterMotoDs = afterResult.MotoResultData
        ' The filter is read after the recalculation but before the new ledger is assigned, then
        ' put back.
        workRowFilter = Me.ShiwakeDataView.RowFilter
        Me.CZaiMotochoResultData = afterMotoDs

        Me.ShiwakeDataView.RowFilter = workRowFilter

        ' Finds the edited slip's detail row in the new ledger. If it is no longer at the old
        ' index, for example after re-sorting, the current index becomes the previous slip's row,
        ' or -1 when there was none.
        index = Me.GetShiwakeDenpyoListIndex(afterTanitsuData.C_ZaiTannitsuInfo(0).SerialNumber)
        If index <> targetDenpyoIndex Then
            'キャンセルした時にインデックスが変わるので設定しておく
            If pre_serialNumber = -1 Then
                Me.CurrentDenpyoIndex = -1
            Else
                Me.CurrentDenpyoIndex = Me.GetShiwakeDenpyoListIndex(pre_serialNumber)
            End If
        End If

    End Sub
#End Region

#End Region
#End Region

End Class
