' Maps each input-area control of frmZaiSwFurikaeDenpyoInput to its per-field input setting and
' guide display flag, routes Enter, Tab and Shift+Tab on three controls to their own focus
' handlers, and commits entered data through WriteDB. Before other users' updates are reflected,
' SaveInputBeforeOtherUserReflect captures the entered values; WriteDB does this, and so does
' ChildFormClosed after the basic-check form closes. For each child form name, ChildFormClosed
' chooses whether to refresh from a modified serial number, reflect other users' data or reload
' guide data. IsKoteiCopy combines GetInputSettei with the Enter-driven forward-move flag that the
' key handlers set.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ms.UI
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports GrapeCity.Win.Input

Partial Public Class frmZaiSwFurikaeDenpyoInput
    Inherits frmZaiSwShiwakeInputBase

#Region "メンバー変数"

    '******************************************************************
    '**************************2006/09/06 chg-S
    '******************************************************************
    '******************************************************************
    '**************************2006/09/06 chg-E
    '******************************************************************
    '******************************************************************
    '**************************2006/09/13 add-S
    '******************************************************************
    '******************************************************************
    '**************************2006/09/13 add-E
    '******************************************************************
    '******************************************************************
    '**************************2006/09/21 add-S
    '******************************************************************
    '******************************************************************
    '**************************2006/09/21 add-E
    '******************************************************************
    '------------------------------------------------------------
    ' Enter＋Tabによる自動移動の動作中フラグ
    '------------------------------------------------------------
#End Region

#Region "コントロール"
#End Region

#Region "基底クラスオーバーライドメソッド"

    ''' <summary>
    '''   入力領域のコントロールにより自身の入力設定情報を返す
    ''' </summary>
    ''' <param name="sender">コントロール名</param>
    ''' <returns>入力設定</returns>
    ''' <remarks>
    '''  戻り値の 文字列 の意味は以下の通り
    '''   0 --- 非表示
    '''   1 --- 必須入力
    '''   2 --- 任意入力
    ''' </remarks>
    ''' <history>
    ''' </history>
    Private Function GetInputSettei(ByVal sender As Object) As String

        '戻り値
        Dim inputSettei As String = String.Empty

        Dim contName As String

        ' A sender that is not a Control, or a control not matched below, yields String.Empty, so
        ' a caller comparing against "0", "1" or "2" finds no match. Only row 0 of
        ' M_ZaiInputSettei is read, so that table must hold at least one row.
        If TypeOf sender Is Control Then

            contName = CType(sender, Control).Name

            ' Controls are matched by Name, not by reference. Each Kari and Kashi pair shares one
            ' setting, e.g. uclKariKazeiKbn and uclKashiKazeiKbn both read
            ' FukugoKazeiKbnInputSettei.
            If contName = txtDenpyoNumber.Name Then

                inputSettei = Me.InputSetteiData.M_ZaiInputSettei(0).FukugoDenpyoNumberInputSettei

            ElseIf contName = txtDenpyoDateMonth.Name Then

                inputSettei = Me.InputSetteiData.M_ZaiInputSettei(0).FukugoMonthInputSettei

            ElseIf contName = txtDenpyoDateDay.Name Then

                inputSettei = Me.InputSetteiData.M_ZaiInputSettei(0).FukugoDayInputSettei

            ElseIf contName = chkNaibuTorihikiKbn.Name Then

                inputSettei = Me.InputSetteiData.M_ZaiInputSettei(0).FukugoNaibuTorihikiInputSettei

            ElseIf contName = uclKariInputKbn.Name OrElse contName = uclKashiInputKbn.Name Then

                inputSettei = Me.InputSetteiData.M_ZaiInputSettei(0).FukugoInputKbnInputSettei

            ElseIf contName = uclKariZeiritsuKbn.Name OrElse contName = uclKashiZeiritsuKbn.Name Then

                inputSettei = Me.InputSetteiData.M_ZaiInputSettei(0).FukugoZeiritsuKbnInputSettei

            ElseIf contName = uclKariKazeiKbn.Name OrElse contName = uclKashiKazeiKbn.Name Then

                inputSettei = Me.InputSetteiData.M_ZaiInputSettei(0).FukugoKazeiKbnInputSettei

            ElseIf contName = uclKariSeikyuKbn.Name OrElse contName = uclKashiSeikyuKbn.Name Then

                inputSettei = Me.InputSetteiData.M_ZaiInputSettei(0).FukugoSeikyuKbnInputSettei

            ElseIf contName = uclTekiyo.Name Then

                inputSettei = Me.InputSetteiData.M_ZaiInputSettei(0).FukugoTekiyoInputSettei

            ElseIf contName = txtKakuchoTekiyo.Name Then

                inputSettei = Me.InputSetteiData.M_ZaiInputSettei(0).FukugoKakuchoTekiyoInputSettei

            ElseIf contName = uclFusen.Name Then

                inputSettei = Me.InputSetteiData.M_ZaiInputSettei(0).FukugoFusenInputSettei

            ElseIf contName = uclKakuninMark.Name Then

                inputSettei = Me.InputSetteiData.M_ZaiInputSettei(0).FukugoKakuninMarkInputSettei

            End If

        End If

        Return inputSettei

    End Function

    ''' <summary>
    '''   ガイドの表示区分取得メソッド
    ''' </summary>
    ''' <param name="sender">WinFormオブジェクト</param>
    ''' <returns>ガイドの表示区分</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Private Function GetGuideDispKbn(ByVal sender As Object) As Boolean

        '戻り値
        Dim dispKbn As Boolean = False

        ' コントロールの名前獲得
        Dim contName As String

        ' Returns False for a non-Control sender or for any control outside the listed groups.
        ' Every flag comes from row 0 of M_ZaiBasicInfo, so the Kari and Kashi control of each
        ' group always read the same value.
        If TypeOf sender Is Control Then

            contName = CType(sender, Control).Name

            ' Groups are tested in order: kamoku, hojo, bumon, the eight Kbn controls, and then
            ' txtKingaku, uclTekiyo and txtShohizeigaku, which all share TekiyoGuideDispKbn.
            If contName = uclKariKamokuCode.Name OrElse _
            contName = uclKashiKamokuCode.Name Then

                '科目ガイド
                dispKbn = Me.BasicInfoData.M_ZaiBasicInfo(0).KanjoGuideDispKbn

            ElseIf contName = uclKariHojoCode.Name OrElse _
                contName = uclKashiHojoCode.Name Then

                '補助科目ガイド
                dispKbn = Me.BasicInfoData.M_ZaiBasicInfo(0).HojoGuideDispKbn

            ElseIf contName = uclKariBumonCode.Name OrElse _
                contName = uclKashiBumonCode.Name Then

                '部門ガイド
                dispKbn = Me.BasicInfoData.M_ZaiBasicInfo(0).BumonGuideDispKbn
            ElseIf contName = uclKariInputKbn.Name OrElse _
                contName = uclKariZeiritsuKbn.Name OrElse _
                contName = uclKariKazeiKbn.Name OrElse _
                contName = uclKariSeikyuKbn.Name OrElse _
                contName = uclKashiInputKbn.Name OrElse _
                contName = uclKashiZeiritsuKbn.Name OrElse _
                contName = uclKashiKazeiKbn.Name OrElse _
                contName = uclKashiSeikyuKbn.Name Then

                '消費税ガイド区分
                dispKbn = Me.BasicInfoData.M_ZaiBasicInfo(0).ShohizeiGuideDispKbn

            ElseIf contName = txtKingaku.Name OrElse _
                contName = uclTekiyo.Name OrElse _
                contName = txtShohizeigaku.Name Then
                '消費税額もガイドの対象
                '摘要ガイド
                dispKbn = Me.BasicInfoData.M_ZaiBasicInfo(0).TekiyoGuideDispKbn

            End If

        End If

        Return dispKbn
    End Function

    ''' <summary>
    ''' ガイド表示区分設定
    ''' </summary>
    ''' <param name="sender">コントロール</param>
    ''' <param name="val">表示区分</param>
    ''' <remarks></remarks>
    ''' <history></history>
    Private Sub SetGuideDispKbn(ByVal sender As Control, ByVal val As Boolean)

        ' コントロールの名前獲得
        Dim contName As String = sender.Name

        ' Mirrors the mapping of GetGuideDispKbn, so the two lists must stay in step. Setting the
        ' flag for one control also changes what GetGuideDispKbn returns for its partner; e.g.
        ' setting it on uclKashiHojoCode changes the result for uclKariHojoCode. The sender must
        ' not be Nothing, because Name is read without a type check, and an unmatched name changes
        ' nothing.
        If contName = uclKariKamokuCode.Name OrElse _
           contName = uclKashiKamokuCode.Name Then

            '科目ガイド
            Me.BasicInfoData.M_ZaiBasicInfo(0).KanjoGuideDispKbn = val

        ElseIf contName = uclKariHojoCode.Name OrElse _
                contName = uclKashiHojoCode.Name Then

            '補助科目ガイド
            Me.BasicInfoData.M_ZaiBasicInfo(0).HojoGuideDispKbn = val

        ElseIf contName = uclKariBumonCode.Name OrElse _
                contName = uclKashiBumonCode.Name Then

            '部門ガイド
            Me.BasicInfoData.M_ZaiBasicInfo(0).BumonGuideDispKbn = val

        ElseIf contName = uclKariInputKbn.Name OrElse _
                contName = uclKariZeiritsuKbn.Name OrElse _
                contName = uclKariKazeiKbn.Name OrElse _
                contName = uclKariSeikyuKbn.Name OrElse _
                contName = uclKashiInputKbn.Name OrElse _
                contName = uclKashiZeiritsuKbn.Name OrElse _
                contName = uclKashiKazeiKbn.Name OrElse _
                contName = uclKashiSeikyuKbn.Name Then

            '消費税ガイド
            Me.BasicInfoData.M_ZaiBasicInfo(0).ShohizeiGuideDispKbn = val

        ElseIf contName = txtKingaku.Name OrElse _
               contName = uclTekiyo.Name OrElse _
               contName = txtShohizeigaku.Name Then

            '摘要ガイド
            Me.BasicInfoData.M_ZaiBasicInfo(0).TekiyoGuideDispKbn = val

        End If

    End Sub

    ''' <summary>
    ''' 固定コピーモード
    ''' </summary>
    ''' <param name="sender">コントロール</param>
    ''' <returns>True:固定コピーモード中／False:固定コピーモード外</returns>
    ''' <remarks></remarks>
    ''' <history>
    '''  ・2010.04.23 2009年冬モデル対応(基本機能改良No.107)
    '''     [編集モードで行を切り替えた場合は固定コピーに含めない]分の改修
    ''' </history>
    Private Function IsKoteiCopy(ByVal sender As Object) As Boolean
        Dim result As Boolean = False
        ' True only when all four tests hold: the field's setting is "1", CurrentKeyIndex is above
        ' 0, focus arrived through an Enter-driven forward move, and the area is in Add mode.
        ' AndAlso stops at the first failure, so CurrentKeyIndex = 0 gives False even for a "1"
        ' field reached by Enter. A non-Control sender gets "" and fails the first test.
        If GetInputSettei(sender).Equals("1") AndAlso _
            0 < CurrentKeyIndex AndAlso _
            isForwardTabMoveByEnter AndAlso _
            Me.CurrentInputAreaMode = InputAreaMode.Add Then
            result = True
        End If
        Return result
    End Function

    ''' <summary>
    ''' データをＤＢへ書き込む
    ''' </summary>
    ''' <param name="isGetsujiSelecterMode">月次選択モードかどうか保持するフラグ</param>
    ''' <history>
    ''' </history>
    Protected Overrides Sub WriteDB(Optional ByVal isGetsujiSelecterMode As Boolean = False)

        ' Either input Kbn flag leads to the save-and-reflect path; with neither flag set, only
        ' FixedTempData can run. On every path that returns normally, IsAddedBunsan is cleared at
        ' the end, so a repeat call skips the IsAddedBunsan work until the flag is set again.
        If Me.MainInputKbn OrElse Me.SubInputKbn Then

            If Me.IsAddedBunsan Then
                ShiwakeWriteKariDBToHonDB()

                'update-Start 2007/01/24
                Me.SaveInputBeforeOtherUserReflect()

                ' OtherUserDataReflect runs only when GetOtherUserUpdateData returns a positive
                ' count; zero skips it. The save just above runs either way, so the captured
                ' values are current whenever the reflection does happen.
                If Me.GetOtherUserUpdateData > 0 Then
                    Me.OtherUserDataReflect(True)
                End If

                'key info初期化
                Dim kvalue As String
                ' The current RowFilter is read before FurikaeKeyView is replaced by the default
                ' view of C_ZaiFurikaeKey, and then written back. This way the new view shows the
                ' same subset of key rows instead of whatever filter it already held.
                kvalue = FurikaeKeyView.RowFilter

                FurikaeKeyView = DirectCast(Me.FurikaeKey.C_ZaiFurikaeKey, DataTable).DefaultView
                FurikaeKeyView.RowFilter = kvalue

                Dim rows() As DataRow, row As DataRow
                Dim TanitsuRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
                Dim r As Integer
                ' DataTable.Select returns an array of rows, so clearing a column inside the loop
                ' does not disturb the iteration. Every row that still carries a DenpyoKanriNumber
                ' has it set to null.
                rows = Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.Select _
                                                        ("DenpyoKanriNumber Is Not Null")
                For Each row In rows
                    CType(row, CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow).SetDenpyoKanriNumberNull()
                Next

                '更新区分＆操作区分のセット解除
                rows = Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.Select _
                                                        ("(ActionKbn Is Not Null) OR (KoshinKbn Is Not Null)")
                ' A row with either ActionKbn or KoshinKbn set gets both nulled, so a row with
                ' only one of them set also ends with both null. The AcceptChanges that follows
                ' makes these cleared values the unchanged baseline of C_ZaiTannitsuInfo, and the
                ' rows no longer count as modified.
                For r = 0 To rows.Length - 1
                    TanitsuRow = CType(rows(r), CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)

                    TanitsuRow.SetActionKbnNull()
                    TanitsuRow.SetKoshinKbnNull()
                Next
                '更新区分＆操作区分のセット解除

                Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.AcceptChanges()
                'update-End 2007/01/24
            Else
                'update-Start 2007/01/24
                Me.SaveInputBeforeOtherUserReflect()

                ' Without IsAddedBunsan this branch only captures the entered values and reflects
                ' other users' updates. ShiwakeWriteKariDBToHonDB is not called, and neither the
                ' key view nor the TannitsuInfo rows are touched.
                If Me.GetOtherUserUpdateData > 0 Then
                    Me.OtherUserDataReflect(True)
                End If
                'update-End 2007/01/24
            End If

            ' WriteDBSetMainInputData("2") runs only when MainInputKbn is set and the caller did
            ' not pass isGetsujiSelecterMode = True. SubInputKbn alone never reaches it.
            If Not isGetsujiSelecterMode AndAlso Me.MainInputKbn Then
                WriteDBSetMainInputData("2")
            End If
        Else
            ' With neither MainInputKbn nor SubInputKbn set, the only work is FixedTempData on a
            ' new ZaiSwSuitochoLogicGW with the current UserContext, and it runs only while
            ' IsAddedBunsan is True.
            If Me.IsAddedBunsan Then
                Dim service As New ZaiSwSuitochoLogicGW
                service.FixedTempData(Me.UserContext)
            End If
        End If
        ' If any call above throws, this line is not reached and the flag stays set.
        Me.IsAddedBunsan = False

    End Sub

#End Region

#Region "フォームのメソッド（内部制御）"
    ''' --------------------------------------------------------------------------------------------
    ''' <summary>
    ''' Returnキー押下、タブキー押下、Shift+Tabキーの制御処理
    ''' </summary>
    ''' <param name="keyData"></param>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    ''' --------------------------------------------------------------------------------------------
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        ' ActiveControl is compared by reference, and each of the three controls gets its
        ' handler's result returned directly. MyBase.ProcessDialogKey is therefore never called
        ' for them, so a key their handler ignores returns False without base dialog handling. Any
        ' other active control falls through to the base.
        If Me.ActiveControl Is chkNaibuTorihikiKbn Then
            Return Me.ProcessDialogKeyNaibuTorihikiKbn(keyData)
        ElseIf Me.ActiveControl Is uclFusen Then
            Return Me.ProcessDialogKeyFusen(keyData)
        ElseIf Me.ActiveControl Is uclKakuninMark Then
            Return Me.ProcessDialogKeyKakuninMark(keyData)
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    ''' --------------------------------------------------------------------------------------------
    ''' <summary>
    ''' 内部取引区分フォーカス時のキー制御
    ''' </summary>
    ''' <param name="keyData">押下キー</param>
    ''' <returns>キー押下状態</returns>
    ''' <remarks></remarks>
    ''' <history>
    '''     2006/09/12  対象コントロールの変更により旧ProcessDialogKeyChkNaibuTorihikiKbnから変更
    ''' </history>
    ''' --------------------------------------------------------------------------------------------
    Private Function ProcessDialogKeyNaibuTorihikiKbn(ByVal keyData As Keys) As Boolean
        ' Only Enter sets isForwardTabMoveByEnter and is reported as processed. Tab sets
        ' isForwardTabMove alone and Shift+Tab sets neither flag; both move focus yet return
        ' False. The SelectNextControl arguments are direction, tab stops only, nested controls
        ' included and wrap at the end.
        Dim isProcessed As Boolean = False
        '------------------------------------------------------------
        ' Enter時、Enter+Tab時の制御
        '------------------------------------------------------------
        If keyData = Keys.Enter Then

            Me.isForwardTabMove = True
            Me.isForwardTabMoveByEnter = True
            Me.SelectNextControl(Me.chkNaibuTorihikiKbn, True, True, True, True)
            isProcessed = True

        ElseIf keyData = Keys.Tab Then

            isForwardTabMove = True
            Me.SelectNextControl(Me.chkNaibuTorihikiKbn, True, True, True, True)

        ElseIf keyData = Keys.Shift + Keys.Tab Then

            ' Adding Keys.Shift to Keys.Tab works like Or because the modifier and key-code bits
            ' do not overlap. The exact comparison matches Shift+Tab only, not Ctrl+Shift+Tab.
            Me.SelectNextControl(Me.chkNaibuTorihikiKbn, False, True, True, True)

        End If

        Return isProcessed
    End Function

    ''' --------------------------------------------------------------------------------------------
    ''' <summary>
    ''' 付箋フォーカス時のキー制御
    ''' </summary>
    ''' <param name="keyData">押下キー</param>
    ''' <returns>キー押下状態</returns>
    ''' <remarks></remarks>
    ''' <history>
    '''     2006/09/14  対象コントロールの変更により旧ProcessDialogKeyFusenから変更
    ''' </history>
    ''' --------------------------------------------------------------------------------------------
    Private Function ProcessDialogKeyFusen(ByVal keyData As Keys) As Boolean
        ' Follows the same scheme as ProcessDialogKeyNaibuTorihikiKbn, except that Shift+Enter
        ' moves focus backward as well as Shift+Tab. Neither backward key sets a flag or is
        ' reported as processed.
        Dim isProcessed As Boolean = False
        '------------------------------------------------------------
        ' Enter時、Enter+Tab時の制御
        '------------------------------------------------------------
        If keyData = (Keys.Enter) Then

            Me.isForwardTabMove = True
            Me.isForwardTabMoveByEnter = True
            Me.SelectNextControl(Me.uclFusen, True, True, True, True)
            isProcessed = True

        ElseIf keyData = Keys.Tab Then

            isForwardTabMove = True
            Me.SelectNextControl(Me.uclFusen, True, True, True, True)

        ElseIf keyData = (Keys.Enter + Keys.Shift) OrElse _
               keyData = (Keys.Tab + Keys.Shift) Then

            Me.SelectNextControl(Me.uclFusen, False, True, True, True)

        End If

        Return isProcessed
    End Function

    ''' --------------------------------------------------------------------------------------------
    ''' <summary>
    ''' 確認済マークフォーカス時のキー制御
    ''' </summary>
    ''' <param name="keyData">押下キー</param>
    ''' <returns>キー押下状態</returns>
    ''' <remarks></remarks>
    ''' <history>
    '''     2006/09/14  追加
    ''' </history>
    ''' --------------------------------------------------------------------------------------------
    Private Function ProcessDialogKeyKakuninMark(ByVal keyData As Keys) As Boolean
        ' Enter is not handled here, so uclKakuninMark never sets isForwardTabMoveByEnter, and
        ' this handler always returns False. Tab moves forward and sets isForwardTabMove;
        ' Shift+Tab moves backward.
        Dim isProcessed As Boolean = False

        If keyData = Keys.Tab Then

            isForwardTabMove = True
            Me.SelectNextControl(Me.uclKakuninMark, True, True, True, True)

        ElseIf keyData = (Keys.Tab + Keys.Shift) Then

            Me.SelectNextControl(Me.uclKakuninMark, False, True, True, True)

        End If

        Return isProcessed
    End Function

#End Region

#Region "フォームのメソッド（業務フロー制御）"

    ''' <summary>
    ''' 呼び出し先フォームから戻ってきたときにフォームを再表示する
    ''' </summary>
    ''' <param name="childFormName">自身のコントロール名</param>
    ''' <history>
    ''' </history>
    Public Overrides Sub ChildFormClosed(ByVal childFormName As String)

        ' 例外発生時に表示するメッセージを設定
        Const exMessage As String = "呼び出し先画面終了時に例外が発生しました"

        Try
            ' Child forms are told apart by name, given either as a literal string or as
            ' GetType(...).Name. A name matching no case goes to MyBase.ChildFormClosed.
            Select Case childFormName

                Case "frmZaiKcBasicCheck" '基本ﾁｪｯｸ＋科目
                    ' Only this case calls SaveInputBeforeOtherUserReflect before
                    ' ChildFormClosedCommonLogic. When holderBasicCheck is modified,
                    ' RefreshShiwakeData runs with its ModifiedSerialNumber and
                    ' OtherUserDataReflect is skipped.
                    Me.SaveInputBeforeOtherUserReflect()

                    Dim commonFlg As Boolean

                    commonFlg = Me.ChildFormClosedCommonLogic()

                    If Me.holderBasicCheck.IsModified Then
                        Me.RefreshShiwakeData(holderBasicCheck.ModifiedSerialNumber)
                    Else
                        Me.OtherUserDataReflect(commonFlg)
                    End If

                    Exit Select


                ' All three forms share m_holderMotochoNikkichoCommon. Its change is acted on only
                ' when CurrentFormName names the form that just closed; a change recorded for
                ' another of the three falls back to OtherUserDataReflect.
                Case GetType(frmZaiSwMotochoHyojiShiji).Name, _
                     GetType(frmZaiSwNikkichoHyojiShiji).Name, _
                     GetType(frmZaiSwShisanhyoKanjoShukei).Name

                    Dim commonFlg As Boolean

                    commonFlg = Me.ChildFormClosedCommonLogic()

                    With Me.m_holderMotochoNikkichoCommon
                        If .CurrentFormName = childFormName AndAlso .IsModified Then
                            Me.RefreshShiwakeData(.ModifiedSerialNumber)
                        Else
                            Me.OtherUserDataReflect(commonFlg)
                        End If
                    End With


                    Exit Select


                Case "frmZaiKcHibetsushukei"

                    Dim commonFlg As Boolean

                    commonFlg = Me.ChildFormClosedCommonLogic()

                    ' ChildFormClosedCommonLogic has already run even when the refresh branch is
                    ' taken, and its result feeds only OtherUserDataReflect. The next three cases
                    ' repeat this pattern, each with its own holder.
                    If Me.m_holderHibetsushukei.IsModified() Then
                        Me.RefreshShiwakeData(Me.m_holderHibetsushukei.ModifiedSerialNumber)
                    Else
                        Me.OtherUserDataReflect(commonFlg)
                    End If


                    Exit Select

                Case "frmZaiKcKamokubetsuRengetsuShukei"

                    Dim commonFlg As Boolean

                    commonFlg = Me.ChildFormClosedCommonLogic()

                    If Me.m_holderRengetsuShukei.IsModified() Then
                        Me.RefreshShiwakeData(Me.m_holderRengetsuShukei.ModifiedSerialNumber)
                    Else
                        Me.OtherUserDataReflect(commonFlg)
                    End If

                    Exit Select

                Case "frmZaiKcShohizeiErrorList"

                    Dim commonFlg As Boolean

                    commonFlg = Me.ChildFormClosedCommonLogic()

                    If Me.holderShohizeiErrorCheck.IsModified() Then
                        Me.RefreshShiwakeData(Me.holderShohizeiErrorCheck.ModifiedSerialNumber)
                    Else
                        Me.OtherUserDataReflect(commonFlg)
                    End If
                    Exit Select


                Case "frmZaiKcShiwakeErrorCheckShiji"

                    Dim commonFlg As Boolean

                    commonFlg = Me.ChildFormClosedCommonLogic()

                    If Me.holderShiwakeErrorCheck.IsModified() Then
                        Me.RefreshShiwakeData(Me.holderShiwakeErrorCheck.ModifiedSerialNumber)
                    Else
                        Me.OtherUserDataReflect(commonFlg)
                    End If
                    Exit Select

                Case GetType(frmZaiMsKanjoKamokuInput).Name

                    ' The kanjo kamoku, hojo kamoku, kakunin mark and kino select forms each hand
                    ' off to their own Closed method, with no other work here.
                    Me.ClosedKanjoKamokuInput()

                    Exit Select

                Case GetType(frmZaiMsHojoKamokuInput).Name

                    Me.ClosedHojoKamokuInput()

                    Exit Select

                ' Each of the three tekiyo guides is reloaded from the database only when
                ' m_holderTekiyoInput flags its kind. Closing the form with no flag set reloads
                ' nothing.
                Case GetType(frmZaiMsTekiyoInput).Name

                    '摘要連想ガイドデータを再取得
                    If Me.m_holderTekiyoInput.isTekiyoRenso() Then
                        Me.RensoTekiyoGuide.GetDBtoGuideData()
                    End If
                    '摘要キーガイドデータを再取得
                    If Me.m_holderTekiyoInput.isTekiyoKey Then
                        Me.KeyTekiyoGuide.GetDBtoGuideData()

                    End If
                    '摘要コードガイドデータを再取得
                    If Me.m_holderTekiyoInput.isTekiyoCode Then
                        Me.CodeTekiyoGuide.GetDBtoGuideData()

                    End If

                    Exit Select

                Case GetType(frmZaiMsKazeiKubunSortSettei).Name

                    ' Closing frmZaiMsKazeiKubunSortSettei always reloads ShohizeiGuide, with no
                    ' holder check.
                    Me.ShohizeiGuide.GetDBtoGuideData()

                    Exit Select

                Case GetType(frmZaiMsKakuninMarkInput).Name

                    Me.ClosedKakuninMarkInput()

                    Exit Select

                Case GetType(frmZaiSwFurikaeDenpyoInputSettei).Name

                    ' The form refreshes only when the settings holder reports updated data.
                    ' InputSetteiData is replaced first, so GetInputSettei and IsKoteiCopy read
                    ' the new settings from then on, and IsUpdateInputSettei is set before
                    ' RefreshForm runs.
                    If Me.m_holderInputSettei.HasUpdateData Then

                        Me.InputSetteiData = Me.m_holderInputSettei.ZaiInputSettei

                        Me.IsUpdateInputSettei = True
                        Me.RefreshForm(False, False, False, -1, True)


                    End If

                    Exit Select

                Case GetType(frmZaiSwKinoSelect).Name

                    Me.ClosedKinoSelect()

                    Exit Select

                Case GetType(frmZaiMsShiwakeJishoList).Name
                    '仕訳データ補助ガイドの構築

                    Me.ReBuildGuide(False)
                    ' ReBuildGuide(False) runs first. TannitsuJishoGuide is reloaded and marked
                    ' IsNotModified = False only when the list form reports a change, and
                    ' ReBuildGuideData runs last either way. The frmZaiMsShiwakeListZaimu2 case
                    ' keeps the same order with its own holder.
                    If Me.holderShiwakeJishoList.IsModified Then
                        Me.TannitsuJishoGuide.GetDBtoGuideData()
                        Me.TannitsuJishoGuide.IsNotModified = False
                    End If
                    Me.ReBuildGuideData()

                    Exit Select

                Case GetType(frmZaiMsShiwakeListZaimu2).Name

                    Me.ReBuildGuide(False)
                    If Me.m_holderShiwakeListZaimu2.IsModified Then
                        Me.TannitsuJishoGuide.GetDBtoGuideData()
                        Me.TannitsuJishoGuide.IsNotModified = False
                    End If
                    Me.ReBuildGuideData()

                    Exit Select

                Case GetType(frmZaiSwShisanhyoKanjoShukei).Name

                    Me.ReBuildGuide(True)


                Case Else
                    MyBase.ChildFormClosed(childFormName)

            End Select

        Catch ex As Exception
            ' Any exception from a case is shown with the fixed message, an OK button and a hand
            ' icon. It is not rethrown, so the caller carries on as if the close handling had
            ' finished.
            UIUtil.ShowErrorMessage(exMessage, ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "内部処理"
    ''' --------------------------------------------------------------------------------------------
    ''' <summary>
    ''' 他ユーザ更新の反映前に入力情報を保存する
    ''' </summary>
    ''' <remarks>
    '''  2007.02.01　１行目で分割摘要の参照時に他ユーザー更新データが反映された場合、
    '''  　　　　　上書き(Update)されないためSaveBeforeで入力情報を保存する  add-s
    ''' </remarks>
    ''' <history>
    ''' </history>
    ''' --------------------------------------------------------------------------------------------
    Private Sub SaveInputBeforeOtherUserReflect()

        ' The six NaibuID values are read from the Kari and Kashi kamoku, hojo and bumon controls
        ' on every call, whatever the mode. kakuninMarkValue falls back to "0" when uclKakuninMark
        ' has no selection; otherwise it takes the Value of the selected ListItemBase.
        Me.preReflectionInputData.KariKamokuNaibuID = Me.uclKariKamokuCode.GetNaibuIDDBValue()
        Me.preReflectionInputData.KariHojoNaibuID = Me.uclKariHojoCode.GetNaibuIDDBValue()
        Me.preReflectionInputData.KariBumonNaibuID = Me.uclKariBumonCode.GetNaibuIDDBValue()
        Me.preReflectionInputData.KashiKamokuNaibuID = Me.uclKashiKamokuCode.GetNaibuIDDBValue()
        Me.preReflectionInputData.KashiHojoNaibuID = Me.uclKashiHojoCode.GetNaibuIDDBValue()
        Me.preReflectionInputData.KashiBumonNaibuID = Me.uclKashiBumonCode.GetNaibuIDDBValue()

        '2007/02/16 Chg START
        Me.preReflectionInputData.kakuninMarkValue = If(Me.uclKakuninMark.SelectedItem Is Nothing, "0", CType(Me.uclKakuninMark.SelectedItem, ListItemBase).Value)
        '2007/02/16 Chg END

        If Me.CurrentInputAreaMode = InputAreaMode.Edit OrElse Me.CurrentInputAreaMode = InputAreaMode.Reference Then

            ' RowVersion and UIKanriID are taken from CurrentShiwakeRow only in Edit or Reference
            ' mode with a row present. A null row version becomes a one-element byte array holding
            ' 0. In any other mode, or with no current row, UIKanriID is set to -1 and RowVersion
            ' is reset.
            If Not Me.CurrentShiwakeRow Is Nothing Then

                With Me.CurrentShiwakeRow

                    Me.preReflectionInputData.RowVersion = If(.IsRowVersionNull, New Byte() {0}, .NRowVersion)
                    Me.preReflectionInputData.UIKanriID = .TanitsuUIKanriID

                End With

            Else

                Me.preReflectionInputData.RowVersion = New Byte
                Me.preReflectionInputData.UIKanriID = -1

            End If

        Else

            Me.preReflectionInputData.RowVersion = New Byte
            Me.preReflectionInputData.UIKanriID = -1

        End If

    End Sub

#End Region

End Class
