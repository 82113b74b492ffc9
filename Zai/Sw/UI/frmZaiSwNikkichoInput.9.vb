' Handles confirming, navigating, committing and coloring journal entries (仕訳) on this input form.
' AddAffirmation and EditAffirmation both recalculate the tax amount and validate the input area.
' They then write it back into ShiwakeDataView and show another index through
' ShowInputAreaByIndex. WriteDB commits pending work, and ChildFormClosed restores the shared data
' holder after the jisho list screens close. ShowColorShiji rebuilds colorSerialNumber from the
' chosen color conditions before rebinding the grid. CurrentDenpyoIndex, CurrentInputAreaMode and
' isAddAffirmation are shared across these methods, so each method sets the mode or index before
' calling ShowInputAreaByIndex.
Imports GrapeCity.Win.MultiRow
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Ms.UI


Partial Public Class frmZaiSwNikkichoInput
    Inherits frmZaiSwZaimu2InputBase


    ''段数が変更されたシリアル番号群
    ''色変更されたシリアル番号群
    ''挿入(上書)位置が後なら+１をする

    ''backupデータ保持


    ''' <summary>
    ''' 仕訳を追加登録する（追加登録中に呼び出されます）
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub AddAffirmation()
        '消費税額を計算してから確定
        CalcShohizeigaku(True)

        'enterCode = 0   確定
        If IsValidInputDenpyo() = False Then
            ' The tax amount was already recalculated above, so a failed check leaves the
            ' recalculated value on screen but adds nothing and does not move the entry position.
            Exit Sub
        End If

        '一入力分のみ
        If ZeiGakuShiwakeAutoKbn _
           AndAlso CurrentInputAreaMode = InputAreaMode.Add Then

            ' This is True when either side's input kbn is "2". It is only read in the branch
            ' where the entry is not added, where it decides whether focus returns to the input
            ' area.
            Dim kariKesiKbn As Boolean
            If Me.uclKariInputKbn.DBValue.Equals("2") _
             OrElse Me.uclKashiInputKbn.DBValue.Equals("2") Then
                kariKesiKbn = True
            Else
                kariKesiKbn = False
            End If

            Dim zeigakuShiwakeResult As ZaiFw2ZeigakuShiwakeBunriOutputData = Nothing

            ' The split result's table is read at row 0 unconditionally, and at row 1 when
            ' BunriKbn is set, so the call must return at least that many rows.
            zeigakuShiwakeResult = CallZeigakuShiwakeBunri(False, Nothing)
            Dim decodeDenpyo As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = zeigakuShiwakeResult.CShiwakeDs.M_ZaiShiwakeDenpyo(0)

            '消費税計算不要は仕訳が別れない
            If zeigakuShiwakeResult.BunriKbn Then
                '分割が発生しているので、金額部へ以下の内容を表示させる．？？
                Me.ShowInputAreaShiwakeDenpyo(decodeDenpyo)

                '消費税計算
                Me.CalcShohizeigaku(True)

            End If

            ' The label is "外" when kari is "0" and kashi is "1", or when kari is "1" and kashi is
            ' "0" or "1". Any other pair takes HanteiKbn from the split result. For example, kari
            ' "1" with kashi "2" falls to HanteiKbn.
            If decodeDenpyo.KariInputKbn = "0" _
               AndAlso decodeDenpyo.KashiInputKbn = "1" Then
                Me.txtShohizeiKbn.Text = "外"
            ElseIf decodeDenpyo.KariInputKbn = "1" Then
                If decodeDenpyo.KashiInputKbn = "0" _
                   OrElse decodeDenpyo.KashiInputKbn = "1" Then
                    Me.txtShohizeiKbn.Text = "外"
                Else
                    Me.txtShohizeiKbn.Text = zeigakuShiwakeResult.HanteiKbn
                End If
            Else
                Me.txtShohizeiKbn.Text = zeigakuShiwakeResult.HanteiKbn
            End If

            '請求区分制御
            Dim ret As Boolean = CheckSeikyuKbnControlKbn(SeikyuControlKbn.Next2InputDenpyo)

            ' The entry is added here only when ZeinukiOmitZeiShiwakeKbn is off and the seikyu
            ' control check returned False. Otherwise the else branch either keeps the user on the
            ' entry or adds it without the split follow-up.
            If Not Me.BasicInfoData.M_ZaiBasicInfo(0).ZeinukiOmitZeiShiwakeKbn AndAlso Not ret Then
                '消費税仕訳を追加するなしにてした場合、入力した仕訳は追加しないで、次行へ
                AddInputDenpyo()

                ' The scrollbar maximum follows the row count after the add, so the newly added
                ' entry can be scrolled to.
                Me.vsbDenpyoIchiran.Maximum = Me.ShiwakeDataView.Count
                If zeigakuShiwakeResult.BunriKbn Then
                    '仕訳自書、一行目(税抜・税込・非課税を追加)
                    If Me.ShiwakeJishoMeisai IsNot Nothing Then
                        ' This runs when a split occurred and jisho data exists. A new row is
                        ' inserted at index 0 carrying the office ID, internal ID and the NJishoID
                        ' of the current first row, which is read before the insert and so must
                        ' already exist.
                        Dim dr As VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow
                        dr = Me.ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.NewV_ZaiShiwakeJishoMeisaiRow
                        dr.NJimushoID = Me.UserContext.JimushoID
                        dr.NNaibuID = Me.UserContext.Komonsaki.NaibuID
                        dr.NJishoID = Me.ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai(0).NJishoID
                        Me.ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.Rows.InsertAt(dr, 0)
                    End If
                End If


                '新規追加モード
                Me.isAddAffirmation = True

                ' Index Count is one past the last entry, so the input area opens on an empty slot
                ' for a new entry.
                Me.ShowInputAreaByIndex(Me.ShiwakeDataView.Count, False, True, False)

                If zeigakuShiwakeResult.BunriKbn Then
                    ' The second split row gets the current slip number and is shown in the new
                    ' slot. Focus goes to the amount so the user finishes the tax-part entry.
                    zeigakuShiwakeResult.CShiwakeDs.M_ZaiShiwakeDenpyo(1).NDenpyoNumber = Me.txtDenpyoNumber.DBValue
                    '２回目を表示
                    Me.ShowInputAreaShiwakeDenpyo(zeigakuShiwakeResult.CShiwakeDs.M_ZaiShiwakeDenpyo(1))
                    '金額にジャンプ
                    Me.txtKingaku.Select()
                Else
                    '最初の入力項目にジャンプする
                    Me.SelectFirstInputControl()
                End If
            Else
                '消費税額自動作成は行わない OR 請求区分コントロールがYの場合
                If kariKesiKbn AndAlso Not ret Then
                    ' In this path nothing is added and the user stays on the entry. Focus goes to
                    ' the amount when either side's kazei kbn is in KazeiKbnKamotsuList, and to
                    ' the tax amount otherwise.
                    If KazeiKbnKamotsuList.Contains(zeigakuShiwakeResult.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariKazeiKbn) _
                        OrElse KazeiKbnKamotsuList.Contains(zeigakuShiwakeResult.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiKazeiKbn) Then
                        '課税科目の場合のみ（消費税額は「０」なので）
                        Me.txtKingaku.Focus()
                    Else
                        Me.txtShohizeigaku.Focus()
                    End If
                Else
                    ' The entry is added normally and the form moves to a blank new-entry slot,
                    ' without the split follow-up.
                    AddInputDenpyo()
                    Me.vsbDenpyoIchiran.Maximum = Me.ShiwakeDataView.Count

                    '新規追加モード
                    Me.isAddAffirmation = True

                    Me.ShowInputAreaByIndex(Me.ShiwakeDataView.Count, False, True, False)
                    Me.SelectFirstInputControl()
                End If
            End If
            '請求区分の文字色初期化
            Me.SetSeikyuKbnBackColor(Me.uclKariSeikyuKbn, "")
            ' The seikyu kbn colors are reset on both sides whichever branch above ran.
            Me.SetSeikyuKbnBackColor(Me.uclKashiSeikyuKbn, "")

            'エラーや、自動登録完了メッセージがあればここで表示する
            Me.KingakuAreaControl(False)

        Else
            '以下は、省略なしの場合 または 消費税額自動作成を行わない場合
            Dim addIndex As Integer
            addIndex = Me.CurrentDenpyoIndex

            '入力エリア部分を仕訳データに戻し、新規追加の場合、データテーブルに追加する
            AddInputDenpyo()

            'マルチの再初期化と明細の再描画
            Me.vsbDenpyoIchiran.Maximum = Me.ShiwakeDataView.Count

            '新規追加モード
            Me.isAddAffirmation = True
            'データビューの再VIEW
            ReBindShiwakeDenpyo(True)

            '挿入の場合、「後へ挿入」→次の行から入力と次行を表示。
            If Me.CurrentInputAreaMode = InputAreaMode.Insert AndAlso Me.isInsertPositionAfter Then
                '引用機能がなしの場合と引用機能ありかつ自書なしの場合
                If JishoInyoKbn = False OrElse (JishoInyoKbn AndAlso Me.ShiwakeJishoMeisai Is Nothing) Then
                    ' For an insert-after with citation off, or with citation on but no jisho
                    ' data, this extra step plus the one below advances two places. Starting at
                    ' index 3, the form shows index 5 instead of 4.
                    Me.CurrentDenpyoIndex += 1          '次行を表示
                End If
            End If

            '表示位置を次の仕訳に合わせる
            Me.CurrentDenpyoIndex += 1

            ' The index is advanced before this call, so the input area shows the entry after the
            ' one just added, or the slot past it.
            Me.ShowInputAreaByIndex(Me.CurrentDenpyoIndex, False, True, False)

            '最初の入力項目にジャンプする
            Me.SelectFirstInputControl()
        End If
    End Sub

    ''' <summary>
    ''' 仕訳を更新する（仕訳先頭、仕訳前へ、仕訳後へのタイミングで呼び出されます）
    ''' </summary>
    ''' <param name="isForward">True:後へ移動 ／ False:前へ移動</param>
    ''' <remarks></remarks>
    Protected Overrides Sub EditAffirmation(Optional ByVal isForward As Boolean = True)
        ' The index is captured before the update and rebind, so the forward or backward move is
        ' relative to the entry the user was on.
        Dim beforeIndex As Integer
        beforeIndex = Me.CurrentDenpyoIndex

        '移動前に消費税計算を行う
        CalcShohizeigaku(True)

        'enterCode = 1   前へ
        '入力チェック
        If Not Me.CurrentInputAreaMode = InputAreaMode.Reference AndAlso IsValidInputDenpyo() = False Then
            ' Reference mode skips validation, so read-only entries can always be left even when
            ' their contents would fail the check.
            Exit Sub
        End If

        '変更されているか調べる
        Dim modifiedState As ModifiedStateType = Me.IsInputAreaModifiedState()
        ' Changes are written back only in Edit mode. ModifiedFunsenOnly passes True to
        ' UpdateInputDenpyo, and a full modification passes False.
        Select Case modifiedState
            Case ModifiedStateType.Modified, ModifiedStateType.ModifiedFunsenOnly
                '編集中でなくなるので内容を更新し追加する
                If Me.CurrentInputAreaMode = InputAreaMode.Edit Then
                    Dim arg As Boolean
                    If modifiedState = ModifiedStateType.ModifiedFunsenOnly Then
                        arg = True
                    Else
                        arg = False
                    End If

                    '仕訳データを更新する
                    Me.UpdateInputDenpyo(arg)
                    'マルチを再描画する
                    Me.ReDrawHeader()
                End If
        End Select

        ' Forward moves only while a next row exists. With 10 rows and beforeIndex 9 the info
        ' panel is shown instead. Backward at index 0 does nothing and shows no message.
        If isForward Then
            If (beforeIndex + 1) < Me.ShiwakeDataView.Count Then
                '表示位置を次の仕訳に移す
                '次の仕訳に切り替え表示する
                Me.ShowInputAreaByIndex(beforeIndex + 1, False, True, False)
            Else
                '最後の仕訳なので表示位置が変更されないことをユーザーに伝える
                ShowInfoPanel("≪最後の仕訳です≫", 5, False, True)
            End If
        ElseIf 0 < beforeIndex Then
            '表示位置を前の仕訳に移す
            '前の仕訳に切り替え表示する
            Me.ShowInputAreaByIndex(beforeIndex - 1, False, True, False)
        End If

        '再表示
        ReBindShiwakeDenpyo(True)

        ' When FixKomokuKbn is set, focus returns to the fixed target control and F5 is cleared;
        ' otherwise it goes to the first input control.
        If Me.FixKomokuKbn = False Then
            '最初の入力項目にジャンプする
            Me.SelectFirstInputControl()
        ElseIf Me.FixKomokuKbn = True Then
            Me.FixKomokuTargetControl.Focus()
            ClearFunction(FunctionType.F5Key)
        End If
    End Sub

    ''' <summary>
    ''' ファンクションキーの初期設定
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub InitFunctionKey()
        '初期状態ではすべて無効
        ClearFunction(FunctionType.F2Key)
        ' Each of these keys starts cleared here and is re-enabled below only under its own
        ' condition.
        ClearFunction(FunctionType.F3Key)
        ClearFunction(FunctionType.F7Key)
        ClearFunction(FunctionType.SF6Key)
        ClearFunction(FunctionType.SF7Key)
        ClearFunction(FunctionType.SF9Key)

        '常に有効なファンクションを設定
        SetFunction(FunctionType.F6Key, "")
        SetFunction(FunctionType.F8Key, "")
        SetFunction(FunctionType.F9Key, "")
        SetFunction(FunctionType.F10Key, "")

        '新規作成、編集（仕訳データ編集）
        If Me.ActiveControl Is txtDenpyoNumber _
            OrElse Me.ActiveControl Is txtDenpyoDateMonth _
            OrElse Me.ActiveControl Is txtDenpyoDateDay _
            OrElse Me.ActiveControl Is uclKariKamokuCode _
            OrElse Me.ActiveControl Is uclKashiKamokuCode _
            OrElse Me.ActiveControl Is txtKingaku _
            OrElse Me.ActiveControl Is txtShohizeigaku _
            OrElse Me.ActiveControl Is uclTekiyo Then
            ' SF6 is enabled only while focus is on one of the eight listed input controls.
            SetFunction(FunctionType.SF6Key, "")
        Else
            ClearFunction(FunctionType.SF6Key)
        End If

        '削除済みの仕訳の場合は復活
        If (Not Me.CurrentShiwakeDenpyo Is Nothing) AndAlso Me.CurrentShiwakeDenpyo.DeleteKbn Then
            ' For a deleted current entry, F5 carries the recovery label; otherwise it is enabled
            ' with an empty label.
            Me.SetFunction(FunctionType.F5Key, F5KeyDispRecovery)
        Else
            Me.SetFunction(FunctionType.F5Key, "")
        End If

        ' In Reference or Disabled mode, or when focus is off the tekiyo control, F7 gets the
        ' irowake setting, and Disabled also clears F10.
        If Me.CurrentInputAreaMode = InputAreaMode.Reference _
            OrElse Me.CurrentInputAreaMode = InputAreaMode.Disabled _
            OrElse Not Me.ActiveControl Is uclTekiyo Then
            Me.SetFunctionF7Irowake()
            If Me.CurrentInputAreaMode = InputAreaMode.Disabled Then
                Me.ClearFunction(FunctionType.F10Key)
            End If
        Else
            ' Here focus is on tekiyo in an editable mode, so F7 is set with an empty label
            ' instead of the irowake setting, which keeps the detail rows from moving.
            If Me.ActiveControl Is uclTekiyo Then
                '摘要にフォーカスがある時明細の移動を行わないようにする
                Me.SetFunction(FunctionType.F7Key, "")
            Else
                Me.SetFunctionF7Irowake()
            End If
        End If


        ' SF5, the escape key, is enabled only in Edit mode when citation mode is off.
        If Not Me.JishoInyoKbn AndAlso (Me.CurrentInputAreaMode = InputAreaMode.Edit) Then
            '編集中（編集）の場合、ｅｓｃを有効とする。
            Me.SetFunction(FunctionType.SF5Key, "")
        Else
            '上記以外
            Me.ClearFunction(FunctionType.SF5Key)
        End If

        '印刷ファンクションは常に有効
        Me.SetFunction(FunctionType.F11Key, "")

        ' The VerR07 licence result is read once and reused by the four key decisions that follow.
        Dim isVerR07 As Boolean = Me.IsOptionLicence("VerR07")

        '当月以前及び確定済みの月は以下のFKey無効
        If Not (Me.IsSelectedNoKakuteiTsuki() _
                AndAlso isVerR07 _
                AndAlso Not (CurrentInputAreaMode = InputAreaMode.Add OrElse CurrentInputAreaMode = InputAreaMode.Insert)) Then

            ' SF8, SF11 and SF12 are enabled only for an unconfirmed month with the licence and
            ' outside Add or Insert mode. The two insert keys also require FixKomokuKbn to be
            ' False.
            ClearFunction(FunctionType.SF8Key)
            ClearFunction(FunctionType.SF11Key)
            ClearFunction(FunctionType.SF12Key)
        Else
            Me.SetFunction(FunctionType.SF8Key, F6KeyDisp)
            If Me.FixKomokuKbn = False Then
                Me.SetFunction(FunctionType.SF11Key, "前へ挿入")
                Me.SetFunction(FunctionType.SF12Key, "後へ挿入")
            Else
                ClearFunction(FunctionType.SF11Key)
                ClearFunction(FunctionType.SF12Key)
            End If
        End If

        If Not isVerR07 Then
            '10-8 引用機能なしは、無効
            ClearFunction(FunctionType.SF2Key)
        Else
            ' SF2 has three states: enabled when the jisho is in use without citation, labelled as
            ' the citation skip during citation, and cleared otherwise.
            If Me.IsUseShiwakeJisho() AndAlso Not Me.JishoInyoKbn Then
                '仕訳自書使用ありの場合、有効
                Me.SetFunction(FunctionType.SF2Key, "")
            ElseIf Me.JishoInyoKbn Then
                Me.SetFunction(FunctionType.SF2Key, "引用スキップ")
            Else
                '仕訳自書なしは、無効
                ClearFunction(FunctionType.SF2Key)
            End If
        End If

        ' SF3 requires all four conditions: the ShiwakeJishoKbn basic setting, main input, no
        ' citation and the licence.
        If Me.BasicInfoData.M_ZaiBasicInfo(0).ShiwakeJishoKbn _
            AndAlso Me.MainInputKbn _
            AndAlso Not Me.JishoInyoKbn _
            AndAlso isVerR07 Then
            Me.SetFunction(FunctionType.SF3Key, "")
        Else
            ClearFunction(FunctionType.SF3Key)
        End If

        '課税区分に消費税計算とは別に、消費税額計算関連の画面要素の可不可を
        If Not isVerR07 _
           OrElse Not Me.IsCanZeigakuShiwakeAutoBunri Then
            ' SF10 needs both the licence and the ability to split the tax entry automatically.
            ClearFunction(FunctionType.SF10Key)
        Else
            Me.SetFunction(FunctionType.SF10Key, "")
        End If

        '自書（仕訳事項)、引用、引用後自書にフォーカスがある時ファンクションを使用不可
        If Me.JishoInyoKbn Then
            ' This block runs last, so citation mode overrides whatever the earlier blocks set for
            ' these four keys.
            ClearFunction(FunctionType.F5Key)
            ClearFunction(FunctionType.SF8Key)
            ClearFunction(FunctionType.SF11Key)
            ClearFunction(FunctionType.SF12Key)
        End If
    End Sub


    ''' <summary>
    ''' 渡された科目・摘要マルチの行が参照専用のデータかどうか調べる。
    ''' </summary>
    ''' <param name="rowTannitsu">行元データ</param>
    ''' <returns>true:参照専用／false:編集可能</returns>
    ''' <remarks></remarks>
    Protected Overrides Function IsReferenceDenpyo(ByVal rowTannitsu As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow) As Boolean
        ' A row is read-only if any one holds: its date is within the confirmed range, it is
        ' deleted, another user is using its date, or the fix-lock selector locks it.
        If TsukisuCalcGW.IsKakuteiGappiDBLess(Me.UserContext, Me.KiKbn, rowTannitsu.DenpyoMonth,
                           rowTannitsu.DenpyoDay, Me.ShiwakeInputStartMonth, Me.ShiwakeKakuteiTsukiData) _
           OrElse rowTannitsu.DeleteKbn _
           OrElse Me.GetUseOtherUserFlg(rowTannitsu.DenpyoMonth, rowTannitsu.DenpyoDay) _
           OrElse Me.GetFixLockNoneGetsujiSelector(rowTannitsu.DenpyoMonth, rowTannitsu.DenpyoDay) Then
            Return True
        Else
            Return False
        End If
    End Function


    ''' <summary>
    ''' データベース更新用の関数（UpdateKari Or UpDate）
    ''' </summary>
    '''<param name="isGetsujiSelecterMode">月次選択からの更新フラグ</param> 
    ''' <remarks></remarks>
    Protected Overrides Sub WriteDB(Optional ByVal isGetsujiSelecterMode As Boolean = False)
        ' The bulk path copies the temporary DB into the main DB and keeps the returned serial
        ' numbers so they can be reported as modified.
        If Me.IsAddedBunsan Then '分散対応一括更新

            Dim isChanged As Boolean
            Dim isCleared As Boolean

            '仮DBから本DBへ書き込む
            Dim honDBSerialNumbers As List(Of Integer) = Me.ShiwakeWriteKariDBToHonDB()
            isChanged = False

            ' DenpyoKanriNumber, ActionKbn and KoshinKbn are reset to null on each row that
            ' carries them after the copy to the main DB.
            Dim rows As DataRow() = Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.Select("DenpyoKanriNumber Is Not Null")
            For Each row As DataRow In rows
                CType(row, CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow).SetDenpyoKanriNumberNull()
                isChanged = True
            Next

            rows = Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.Select("(ActionKbn Is Not Null) OR (KoshinKbn Is Not Null)")
            For Each rowTannitsu As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In rows
                rowTannitsu.SetActionKbnNull()
                rowTannitsu.SetKoshinKbnNull()
                isChanged = True
            Next

            If isChanged Then
                ' AcceptChanges marks the reset rows Unchanged, so later change tracking on this
                ' table does not treat these resets as edits.
                Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.AcceptChanges()
            End If

            isCleared = False
            Dim kanriRows As DataRow() = Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.Select("DenpyoKanriNumber Is Not Null")
            For Each kanriRow As DataRow In kanriRows
                CType(kanriRow, CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow).SetDenpyoKanriNumberNull()
                isCleared = True
            Next

            If isCleared Then
                Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.AcceptChanges()
            End If

            Me.MyDataHolder.IsModified = True
            ' The serial numbers are merged with the ones written to the main DB and duplicates
            ' dropped, so {3,5} and {5,8} give {3,5,8}.
            Me.MyDataHolder.ModifiedSerialNumber = Me.modifiedSerialNumber.Concat(honDBSerialNumbers).Distinct().ToArray()
        End If
        ' IsAddedBunsan is reset only under MainInputKbn. Without it, a later WriteDB runs the
        ' bulk path again.
        If MainInputKbn Then

            Me.UpdateKamokuGuideDispKbn()

            '個人別ガイドデータの連想テキスト利用回数更新
            Me.UpdateRensoTekiyoGuideUserCount()
            '個人別ガイドデータの摘要キー利用回数の更新
            Me.UpdateKeyTekiyoGuideUserCount()

            Me.IsAddedBunsan = False
        End If 'MainInputKbn
    End Sub


    ''' <summary>
    ''' 子画面から戻る時に呼ばれる
    ''' </summary>
    ''' <param name="childFormName">起動した子画面のフォーム名</param>
    ''' <remarks></remarks>
    Public Overrides Sub ChildFormClosed(ByVal childFormName As String)
        ' Exceptions from any branch, including the base call, are shown as an error message
        ' rather than rethrown.
        Try
            Select Case childFormName
                ' For both jisho list screens, the backed-up holder is put back before the guide
                ' is rebuilt.
                Case GetType(frmZaiMsShiwakeJishoList).Name
                    'backup
                    ShiwakeInputBaseDataHolder.DataHolder = backupDataHolder
                    '帰ってきた時自動でガイドを再構築する
                    Me.ReBuildGuide(False)
                    'ホルダの専用ガイドと画面の専用ガイドが異なっていた場合
                    If Me.holderShiwakeJishoList.IsModified Then
                        ' When the holder reports a modified list, the tannitsu jisho guide is
                        ' reloaded from the DB and its IsNotModified flag is cleared.
                        Me.TannitsuJishoGuide.GetDBtoGuideData()
                        Me.TannitsuJishoGuide.IsNotModified = False
                    End If
                    'ガイド再読み込み
                    Me.ReBuildGuideData()

                Case GetType(frmZaiMsShiwakeListZaimu2).Name
                    'backup
                    ShiwakeInputBaseDataHolder.DataHolder = backupDataHolder
                    '帰ってきた時自動でガイドを再構築する
                    Me.ReBuildGuide(False)
                    'ホルダの専用ガイドと画面の専用ガイドが異なっていた場合
                    If Me.holderShiwakeListZaimu2.IsModified Then
                        Me.TannitsuJishoGuide.GetDBtoGuideData()
                        Me.TannitsuJishoGuide.IsNotModified = False
                    End If
                    'ガイド再読み込み
                    Me.ReBuildGuideData()

                Case Else
                    ' Child forms not listed above are handed to the base class.
                    MyBase.ChildFormClosed(childFormName)
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("呼び出し先画面終了時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub


    ''' <summary>
    ''' フォームが表示された時にデータをリフレッシュする
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub FormOpend()
        ' 再表示
        Me.ReBindShiwakeDenpyo(True)
        ' The grid is shown only after the rebind, and the sheet size change flag is reset at the
        ' same time.
        Me.dgdNikkiChoList.Visible = True
        'マルチシート大きさが変わったフラグリセット
        m_mRowSheetSizeChanged = False
    End Sub

    ''' <summary>
    ''' 現在表示している仕訳伝票の内部ＩＤを返す
    ''' </summary>
    ''' <returns>内部ＩＤ</returns>
    ''' <remarks>新規入力の場合は０を返す</remarks>
    Public Overrides Function GetCurrentDenpyoNaibuID() As Integer
        ' The method returns 0 when the area is Disabled or the index is outside 0 to Count-1.
        ' With 5 rows, index 5 (the new-entry slot) gives 0.
        If Me.CurrentInputAreaMode = InputAreaMode.Disabled OrElse
           Me.ShiwakeDataView.Count <= Me.CurrentDenpyoIndex OrElse Me.CurrentDenpyoIndex < 0 Then
            Return 0
        Else
            Return CType(Me.ShiwakeDataView.Item(Me.CurrentDenpyoIndex).Row, CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow).SerialNumber
        End If
    End Function

    ''' <summary>
    ''' マルチシートの文字色を変える為のシリアル番号賜
    ''' </summary>
    ''' <param name="ds">検索結果データ</param>
    ''' <remarks></remarks>
    Private Sub SetColorFlg(ByVal ds As CZaiShiwakeSearchKekkaInfoData, _
                            ByVal inputKbn As String, _
                            ByVal zeiritsuKbn As String, _
                            ByVal kazeiKbnFrom As Integer, _
                            ByVal kazeiKbnTo As Integer, _
                            ByVal seikyuKbn As String)

        ' The map is rebuilt from scratch. A serial number gets 1 for a filter-1 match, 2 for
        ' filter-2, and 3 for both, because the second loop adds 2 to an existing 1.
        Me.colorSerialNumber.Clear()

        'カラーフィルター設定
        For Each row As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow In _
                ds.C_ZaiShiwakeSearchKekkaInfo.Select(String.Format(SetColorFilter1, inputKbn, zeiritsuKbn, kazeiKbnFrom, kazeiKbnTo, seikyuKbn))
            ' Rows whose date falls under a menzei tax setting are left out of both filters and so
            ' never get a color value.
            If Not Me.ShohizeiSetting.GetShohizeiSetting(row.DenpyoDate).IsMenzei Then
                Me.colorSerialNumber.Add(row.SerialNumber, 1)
            End If
        Next
        For Each row As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow In _
                ds.C_ZaiShiwakeSearchKekkaInfo.Select(String.Format(SetColorFilter2, inputKbn, zeiritsuKbn, kazeiKbnFrom, kazeiKbnTo, seikyuKbn))
            If Not Me.ShohizeiSetting.GetShohizeiSetting(row.DenpyoDate).IsMenzei Then
                If Me.colorSerialNumber.ContainsKey(row.SerialNumber) Then
                    Me.colorSerialNumber(row.SerialNumber) += 2
                Else
                    Me.colorSerialNumber.Add(row.SerialNumber, 2)
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' 色表示選択処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub ShowColorShiji()
        '科目無いで使用している税率区分の列挙
        Dim lstGenerateZeiritsuKbn As New List(Of String)

        ' Distinct values are taken per column and then appended, so a kbn used on both the kari
        ' and kashi side appears twice in the list.
        Dim dvGeneraterZeiritsuKbn As New DataView(ShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo)
        For Each col As String In New String() {"KariZeiritsuKbn", "KashiZeiritsuKbn"}
            For Each row As DataRow In dvGeneraterZeiritsuKbn.ToTable(True, col).Rows
                lstGenerateZeiritsuKbn.Add(NStr(row.Item(col)))
            Next
        Next

        ' The Using block disposes the dialog whether or not it returns OK.
        Using frmShowNaigai As New frmZaiSwMotochoColorSearchShiji
            '色表示の設定用フォームに選択されている科目の国内外区分を渡す
            frmShowNaigai.KomonsakiInfoData = Me.KomonsakiInfoData
            frmShowNaigai.KiKbn = Me.KiKbn
            '画面に出す前に現在の検索条件の選択されている内容
            frmShowNaigai.InputKbn = ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.ColorInputKbn
            frmShowNaigai.ZeiritsuKbn = ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.ColorZeiritsuKbn
            frmShowNaigai.KazeiKbnFrom = ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.ColorKazeiKbnFrom
            frmShowNaigai.KazeiKbnTo = ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.ColorKazeiKbnTo
            frmShowNaigai.SeikyuKbn = ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.ColorSeikyuKbn
            frmShowNaigai.RowBackColor = ShiwakeInputBaseDataHolder.ColorSearchShijiData.BackColor
            frmShowNaigai.KeigenZeiColorDisplayKbn = ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData.KeigenZeiColorDisplayKbn
            frmShowNaigai.KeigenZeiBackColor = ShiwakeInputBaseDataHolder.ColorSearchShijiData.KeigenBackColor
            '科目内で使われている税率区分を使えるように設定
            frmShowNaigai.ForcedUseZeiritsuKbn = lstGenerateZeiritsuKbn

            ' The chosen conditions are saved back to the holder only on OK. On cancel, the
            ' current conditions and colors stay as they were.
            If FormController.Instance.ShowDialog(frmShowNaigai, Me, Nothing) = Windows.Forms.DialogResult.OK Then
                '現在のフォーカス位置を記憶する。
                Dim position As GrapeCity.Win.ElTabelle.MPosition
                ' The grid position is saved before the rebind and restored afterwards unless its
                ' MRow is -1.
                position = dgdNikkiChoList.ActivePosition
                With ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData
                    .ColorInputKbn = frmShowNaigai.InputKbn
                    .ColorZeiritsuKbn = frmShowNaigai.ZeiritsuKbn
                    .ColorKazeiKbnFrom = frmShowNaigai.KazeiKbnFrom
                    .ColorKazeiKbnTo = frmShowNaigai.KazeiKbnTo
                    .ColorSeikyuKbn = frmShowNaigai.SeikyuKbn
                    .KeigenZeiColorDisplayKbn = frmShowNaigai.KeigenZeiColorDisplayKbn
                End With
                With ShiwakeInputBaseDataHolder.ColorSearchShijiData
                    .BackColor = frmShowNaigai.RowBackColor
                    .KeigenBackColor = frmShowNaigai.KeigenZeiBackColor
                End With
                With ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData
                    ' The color map is recomputed from the new conditions before the rebind below.
                    SetColorFlg(ShiwakeSearchKekkaInfoData, .ColorInputKbn, .ColorZeiritsuKbn, .ColorKazeiKbnFrom, .ColorKazeiKbnTo, .ColorSeikyuKbn)
                End With

                ' 再表示
                Me.ReBindShiwakeDenpyo(False)
                '記憶したフォーカス位置が-1でないことを確認する。
                If position.MRow <> -1 Then
                    'フォーカス位置再設定
                    dgdNikkiChoList.ActivePosition = position
                End If

            End If 'ShowDialog

        End Using

    End Sub

End Class
