' Manages the entry area of a ledger input form whose rows carry deposit and withdrawal amounts
' and a running balance. It reflects another user's saved changes into the entry being shown. It
' finds entries by serial number and moves the list scrollbar to them. It turns the first detail
' row of a chosen template into a new single-entry row, then converts it into a ledger row through
' a gateway. It also decides the Tab stops among the counterpart tax controls and selects
' in-memory single-entry rows by date range and closing category. The methods share
' ShiwakeDataView, CurrentDenpyoIndex, CurrentInputAreaMode, ShiwakeJishoMeisai,
' JishoInyoMaxRecodCount, myProgress and tabStopShohizeiKbn.
#Region "Imports定義"

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.Attribute
Imports Jalnorex.Ixvorio.Framework.UI.FormUI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.FormUI
Imports Jalnorex.Ixvorio.Framework.UI.SchemaUI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports System.Text

#End Region

#Region "定数定義"
#End Region

Partial Public Class frmZaiSwSuitochoInput
    Inherits frmZaiSwShiwakeInputBase

#Region "メンバー変数"

#End Region

#Region "他者データ反映－イベント要否判定"

    ''' ********************************************************************************
    ''' <summary>
    ''' 実装：他者データ反映－イベント要否判定
    ''' </summary>
    ''' <param name="isOtherUserUpdate">他者データ更新かどうかを表すフラグ</param>
    ''' <remarks>各帳簿画面は、画面固有の項目/グリッドのデータを反映するようオーバーライドすること</remarks>
    ''' <history>
    ''' <para>2014/04/01 新規作成 EF課題No.2999</para>
    ''' <para>2016/03/31 仕訳データが無い時、画面項目データを更新する機能を実装する。Redmine#51242</para>
    ''' <para>2025/07/04 新消費税(インボイス) EF課題No.51358</para>
    ''' <para>2025/07/10 消費税課税区分変更のデータ反映 EF課題No.51358</para>
    ''' <para>2025/10/19 [複数ユーザー 入力中の他者データです]メッセージを小計、通帳、出納帳、総勘定元帳に表示したい EF課題No.51581</para>
    ''' </history>
    Private Sub OtherUserDataReflect(ByVal isOtherUserUpdate As Boolean)
        '契約で複数パソコン運用が有効なときのみ 
        If ZaiFwUIUtil.IsMultiUserEnable() = True Then
            ' Only another user's update is reflected. The controls are reset from
            ' preReflectionInputData, which this method only reads: its borrow-side (Kari) IDs
            ' fill the main account and department fields, and its credit-side (Kashi) IDs fill
            ' the counterpart (Aitekata) fields.
            If isOtherUserUpdate = True Then
                '処理：権利なし、仕訳0件状態では処理を行わない
                If Me.CurrentInputAreaMode = InputAreaMode.Disabled Then
                    ' Returning here leaves every control, the view and the scroll position
                    ' exactly as they were.
                    Return
                End If
                '勘定科目の反映
                uclKamokuCode.SetNaibuIDDBValue(preReflectionInputData.KariKamokuNaibuID)
                ' The account control is set first, and the sub-account helper then receives that
                ' control together with the snapshot's sub-account ID and the name text boxes.
                OtherUserReflectionInputDataKamokuHojo(Me.uclKamokuCode, txtKamokuHyojiName, Me.uclHojoCode, Me.txtHojoHyojiName, preReflectionInputData.KariHojoNaibuID)

                '部門の反映
                uclBumonCode.SetNaibuIDDBValue(preReflectionInputData.KariBumonNaibuID)

                '相手方勘定科目の反映
                uclAitekataKamokuCode.SetNaibuIDDBValue(preReflectionInputData.KashiKamokuNaibuID)
                ' This mirrors the main-side pair: the credit-side account and sub-account from
                ' the snapshot go into the counterpart controls.
                OtherUserReflectionInputDataKamokuHojo(Me.uclAitekataKamokuCode, Me.txtAitekataKamokuHyojiName, Me.uclAitekataHojoCode, Me.txtAitekataHojoHyojiName, preReflectionInputData.KashiHojoNaibuID)

                '相手方部門の反映
                uclAitekataBumonCode.SetNaibuIDDBValue(preReflectionInputData.KashiBumonNaibuID)

                '確認の反映
                uclKakuninMark.SetKakuninMarkNaibuID(NullReplace.NInt(preReflectionInputData.kakuninMarkValue))

                '入力中のデータ反映
                If Me.CurrentInputAreaMode = InputAreaMode.Edit OrElse Me.CurrentInputAreaMode = InputAreaMode.Reference Then
                    '他者により伝票が削除されていた場合は前伝票にカーソル設定
                    If Me.CurrentDenpyoIndex > ShiwakeDataView.Count - 1 Then
                        '一覧再表示(前伝票に移動)
                        FilterShiwakeDataView()
                        ' If the current index is now past the end, for example 5 rows remain and
                        ' the index is 5, the view is filtered again and scrolled to Count - 1 =
                        ' 4. ScrollDenpyo also caps this value at the scrollbar maximum.
                        ScrollDenpyo(ShiwakeDataView.Count - 1)
                        Me.SelectFirstInputControl()
                    Else
                        '出納の場合はCZaiTannitsuInfoDataを検索して比較
                        '他に更新されている場合は単一仕訳エリア更新
                        Dim updatedTannitsuData As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = Me.FindTannitsuDenpyo(CType(ShiwakeDataView(Me.CurrentDenpyoIndex).Row, CZaiChoboInfoData.C_ZaiChoboInfoRow).ChoboUIKanriID)

                        ' FindTannitsuDenpyo is keyed by the current ledger row's ChoboUIKanriID.
                        ' When it returns Nothing, the version comparison is skipped and the entry
                        ' is always shown again.
                        If updatedTannitsuData IsNot Nothing Then
                            Dim preRowVersion As Byte() = CType(preReflectionInputData.RowVersion, Byte())
                            Dim updatedRowVersion As Object
                            If Not updatedTannitsuData.IsRowVersionNull() Then
                                updatedRowVersion = updatedTannitsuData.NRowVersion
                            Else
                                ' A null row version becomes a one-byte array so that
                                ' SequenceEqual always has a sequence to compare. It matches only
                                ' a snapshot that is also exactly that single byte.
                                updatedRowVersion = New Byte() {0}
                            End If

                            ' The redraw is skipped only when all three conditions hold: the
                            ' row-version bytes are identical, the row is not a reference entry,
                            ' and the UI management ID equals the snapshot's. Any difference
                            ' causes the entry to be shown again.
                            If preRowVersion.SequenceEqual(CType(updatedRowVersion, Byte())) AndAlso _
                               Not IsReferenceDenpyo(CType(ShiwakeDataView(Me.CurrentDenpyoIndex).Row, CZaiChoboInfoData.C_ZaiChoboInfoRow)) AndAlso _
                               updatedTannitsuData.TanitsuUIKanriID.Equals(preReflectionInputData.UIKanriID) Then
                                Return
                            End If
                        End If

                        ' Shows the current entry again by index, with the same flag pattern that
                        ' CallShiwakeJisho uses, and then returns focus to the first input
                        ' control.
                        ShowInputAreaByIndex(Me.CurrentDenpyoIndex, False, True, False)
                        Me.SelectFirstInputControl()
                    End If
                End If
            End If
        End If
    End Sub

    ''' ********************************************************************************
    ''' <summary>一連番号から伝票番号レンジを取得します。</summary>
    ''' <param name="searchDenpyoNo">検索伝票番号</param>
    ''' <param name="searchTsukisu">検索月数</param>
    ''' <returns>指定された一連番号を持つ整数配列</returns>
    ''' <history>
    ''' <para>2015/01/29 新規作成</para>
    ''' <para>2022/02/03 DB対応 Redmine#47195</para>
    ''' </history>
    ''' ********************************************************************************
    Public Overrides Function GetDenpyoNaibuID(ByVal searchDenpyoNo As Integer, ByVal searchTsukisu As Integer) As Integer()
        ' Scans the filtered view from start to end and collects the SerialNumber of every row
        ' whose DenpyoNumber and Tsukisu both equal the arguments. Duplicates are kept in view
        ' order, and an empty array is returned when nothing matches.
        Dim ResultList As New ArrayList()
        For i As Integer = 0 To ShiwakeDataView.Count - 1
            Dim zaiChoboInfo As CZaiChoboInfoData.C_ZaiChoboInfoRow = DirectCast(ShiwakeDataView(i).Row, CZaiChoboInfoData.C_ZaiChoboInfoRow)
            If searchDenpyoNo.Equals(zaiChoboInfo.DenpyoNumber) AndAlso searchTsukisu.Equals(zaiChoboInfo.Tsukisu) Then
                ResultList.Add(zaiChoboInfo.SerialNumber)
            End If
        Next

        ' ToArray(GetType(Integer)) builds a typed Integer array, so the DirectCast succeeds. The
        ' untyped ToArray would give an Object array and the cast would fail.
        Return DirectCast(ResultList.ToArray(GetType(Integer)), Integer())
    End Function

    ''' ********************************************************************************
    ''' <summary>
    ''' 一連番号を返します。
    ''' </summary>
    ''' <returns>入力中の一連番号</returns>
    ''' <remarks>
    ''' 一連番号がシステム内で一意であることを前提とした機能です。
    ''' </remarks>
    ''' <history>
    ''' <para>2011/05/17 新規作成</para>
    ''' <para>2021/06/11 他の端末で「摘要」の色を変更した時に「KeyNotFoundException」が発生する EF課題No.46597</para>
    ''' </history>
    ''' ********************************************************************************
    Public Overrides Function GetCurrentDenpyoNaibuID() As Integer

        '画面状態が非表示
        If Me.CurrentInputAreaMode = InputAreaMode.Disabled Then
            ' 0 is the "no current entry" result for all three guards: the area is disabled, the
            ' index is at or beyond the view count, or the index is negative.
            Return 0
        End If
        '一覧件数が操作対象インデックス以下
        If Me.ShiwakeDataView.Count <= Me.CurrentDenpyoIndex Then
            Return 0
        End If
        ' Without this guard, an index of -1 on a non-empty view would reach the view indexer
        ' below and throw.
        If Me.CurrentDenpyoIndex < 0 Then
            Return 0
        End If

        Return CType(Me.ShiwakeDataView(Me.CurrentDenpyoIndex).Row, CZaiChoboInfoData.C_ZaiChoboInfoRow).SerialNumber
    End Function

    ''' ********************************************************************************
    ''' <summary>
    ''' 単一仕訳エリアの検索を行います。
    ''' </summary>
    ''' <param name="targetDenpyoNaibuID">対象一連番号</param>
    ''' <remarks>
    ''' 一連番号がシステム内で一意であることを前提とした機能です。
    ''' </remarks>
    ''' <history>
    ''' <para>2011/05/17 新規作成</para>
    ''' <para>2016/05/06 #51603</para>
    ''' </history>
    ''' ********************************************************************************
    Public Overrides Sub ShowInputArea(ByVal targetDenpyoNaibuID As Integer)

        'データビュー取得
        Dim filterString As String = String.Format("SerialNumber = {0}", targetDenpyoNaibuID.ToString())

        '一連番号の存在確認
        Dim Rows As DataRow() = DirectCast(Me.ShiwakeInterfaceData.ChoboInfoDs.C_ZaiChoboInfo, DataTable).Select(filterString)
        ' Existence is checked against the whole C_ZaiChoboInfo table, not the filtered view. A
        ' serial number that exists but is filtered out passes this check, finds no match in the
        ' loop, and leaves the scroll position unchanged.
        If Rows.Length = 0 Then
            'エラーログ
            Throw New Pap05ArgumentException("指定された一連番号の伝票は存在しません。")
        End If

        '画面状態チェック
        If Me.CurrentInputAreaMode = InputAreaMode.Disabled Then
            ' The missing-serial check runs before this mode check, so an unknown serial number
            ' raises the argument exception even when the area is disabled.
            Throw New Pap05InvalidOperationException("伝票が表示できる状態ではありません。")
        End If

        '１～データ一覧数までループ
        For pnt As Integer = 1 To Me.ShiwakeDataView.Count - 1
            ' The scan starts at view index 1 and compares each row's SerialNumber with the
            ' target.
            Dim zaiChoboInfo As CZaiChoboInfoData.C_ZaiChoboInfoRow = DirectCast(Me.ShiwakeDataView(pnt).Row, CZaiChoboInfoData.C_ZaiChoboInfoRow)

            If targetDenpyoNaibuID.Equals(zaiChoboInfo.SerialNumber) Then
                ' A match at view index pnt scrolls to pnt - 1; for example, a target found at
                ' index 3 sets the scrollbar to 2.
                Me.ScrollDenpyo(pnt - 1)
                ' The first match ends the search, and later rows with the same serial number are
                ' ignored.
                Return
            End If

        Next

    End Sub

    ''' ********************************************************************************
    ''' <summary>
    ''' 伝票の表示を次の(前の)伝票に移動します。
    ''' </summary>
    ''' <param name="value">移動させる番号</param>
    ''' <history>
    ''' <para>2011/05/17 新規作成</para>
    ''' </history>
    ''' ********************************************************************************
    Private Sub ScrollDenpyo(ByVal value As Integer)

        '移動できる時
        If Me.vsbDenpyoIchiran.Maximum < value Then
            '最大の時は最大にする
            value = Me.vsbDenpyoIchiran.Maximum
        End If

        'どちらか押されていたとき
        If (Me.vsbDenpyoIchiran.Value = value) Then
            ' The value has already been capped at Maximum above (for example, 12 with a maximum
            ' of 9 becomes 9), and no lower bound is applied. Setting a value the scrollbar
            ' already holds need not raise ValueChanged, so the handler is called directly to make
            ' sure the entry is still redrawn.
            Me.vsbDenpyoIchiran.Value = value
            Me.vsbDenpyoIchiran_ValueChanged(Me.vsbDenpyoIchiran, New System.EventArgs())
        Else
            ' When the value differs, the assignment itself is relied on to fire
            ' vsbDenpyoIchiran_ValueChanged.
            Me.vsbDenpyoIchiran.Value = value
        End If

        '再描画
        Me.vsbDenpyoIchiran.Refresh()
    End Sub

    ''' ********************************************************************************
    ''' <summary>進捗ダイアログを表示します。</summary>
    ''' <history>
    ''' <para>2011/06/27 新規作成</para>
    ''' </history>
    ''' ********************************************************************************
    Private Sub ShowProgress()

        '進捗ダイアログ設定
        myProgress = New JalnorexProgressDialog()
        ' Each call creates a new dialog and stores it in myProgress. CloseProgress closes that
        ' dialog and clears the field, so the two calls are used as a pair.
        myProgress.Title = "処理中....."
        myProgress.Message = "ただいま処理中です。" & Environment.NewLine & "しばらくお待ちください。"
        myProgress.TextVisible = True
        '実際の進捗状況に関係なく一定間隔で値がインクリメントされます。
        myProgress.UseTimer = True
        ' Because the timer advances the bar on its own, 100 is only the scale that the automatic
        ' increments run against.
        myProgress.Maximum = 100
        myProgress.Style = Infragistics.Win.UltraWinProgressBar.ProgressBarStyle.Default
        ' The form is passed as the owner. The caller's work runs after this returns, as the
        ' sequence in RefreshShiwakeData shows.
        myProgress.Show(Me)

    End Sub

    ''' ********************************************************************************
    ''' <summary>進捗ダイアログを閉じます。</summary>
    ''' <history>
    ''' <para>2011/06/27 新規作成</para>
    ''' </history>
    ''' ********************************************************************************
    Private Sub CloseProgress()
        ' The null check makes a second call, or a call made without ShowProgress, do nothing.
        ' Clearing the field lets the next ShowProgress start from a new dialog.
        If myProgress IsNot Nothing Then
            myProgress.Close()
            myProgress = Nothing
        End If '進捗ダイアログを閉じる
    End Sub

    ''' ********************************************************************************
    ''' <summary>伝票データがあるか調べます。</summary>
    ''' <returns>伝票データがある場合は真／ない場合は偽</returns>
    ''' <history>
    ''' <para>2011/09/29 新規作成</para>
    ''' </history>
    ''' ********************************************************************************
    Private Function HasShiwakeListData() As Boolean
        Dim result As Boolean = False
        ' A view that is Nothing and a view with zero rows both give False.
        If ShiwakeDataView Is Nothing OrElse ShiwakeDataView.Count = 0 Then
            result = False
        Else
            result = True
        End If
        Return result
    End Function

    ''' ********************************************************************************
    ''' <summary>
    ''' 仕訳帳データ引用を呼び出します
    ''' </summary>
    ''' <history>
    ''' <para>2023/07/12 仕訳帳から取り込んだメモの最後にスペースが入ってしまう EF課題No.50080</para>
    ''' </history>
    Protected Overrides Sub CallShiwakeJisho()
        ' JishoID -1 means no template was chosen in uclShiwakeJisho. In that case only the focus
        ' is reset.
        If JishoID <> -1 Then

            Me.uclShiwakeJisho.SetJishoIDDBValue(JishoID)

            ' The selected template's detail rows are copied into a new ShiwakeJishoMeisai data
            ' set, and ConvertJishoMeisaiToChoboRow later reads its row 0.
            Dim r() = uclShiwakeJisho.GetSelectRow_Meisai()

            ShiwakeJishoMeisai = New VZaiShiwakeJishoMeisaiData()

            For Each row As DataRow In r
                ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.ImportRow(row)
            Next
            '20110411 行番号毎にテーブル移し変えた為、テーブルの行数をカウントする
            JishoInyoMaxRecodCount = ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.Rows.Count

            '仕訳帳からエリア表示した時にtrueになるフラグの初期化
            IsJishoShiwakeStackerMode = False

            ' The guide area is hidden and focus is parked on the base panel before the entry is
            ' shown again with the imported data.
            Me.ChangeImplantGuideArea(False)
            Me.pnlBaseInput.Focus()
            '入力中の仕訳の再表示を行う
            ShowInputAreaByIndex(CurrentDenpyoIndex, False, True, False)
            ' Focus goes to the withdrawal amount when nyuShukkinKbn is Shukkin, and to the
            ' deposit amount in every other case.
            If nyuShukkinKbn = NyuShukkinType.Shukkin Then
                Me.txtShukkingaku.Focus()
            Else
                Me.txtNyukingaku.Focus()
            End If
            ' The selector value is cleared and its panel hidden, so the next import starts from
            ' an empty selection.
            Me.uclShiwakeJisho.DBValue = DBNull.Value
            Me.pnlShiwakeJisho.Visible = False

            ' SF2 is given the import-skip function only when this licence option check passes.
            ' SF3 is cleared either way.
            If IsOptionLicence("VerR07") Then
                SetFunction(FunctionType.SF2Key, "引用スキップ")
            Else
                ClearFunction(FunctionType.SF2Key)
            End If
            ClearFunction(FunctionType.SF3Key)
        Else
            'uclShiwakeJishoで値変更がない場合
            SelectFirstInputControl()
        End If

    End Sub

    ''' ********************************************************************************
    ''' <summary>
    ''' 仕訳帳データを帳簿行に変換します。
    ''' </summary>
    ''' <param name="inputAreaNumber">入力エリアの連番</param>
    ''' <param name="isInyoSkip">引用スキップがONかどうかのフラグ</param>
    ''' <history>
    ''' <para>2010/09/17 新規作成</para>
    ''' </history>
    ''' ********************************************************************************
    Private Function ConvertJishoMeisaiToChoboRow(ByVal inputAreaNumber As Integer, ByVal isInyoSkip As Boolean) As CZaiChoboInfoData.C_ZaiChoboInfoRow

        '出納帳単一仕訳
        Dim prevTannitsuInfo As CZaiChoboInfoData.C_ZaiChoboInfoRow = Nothing

        ' Builds one row in a new standalone single-entry data set. The row combines the
        ' template's first detail row with a date, a number and a closing category taken from the
        ' screen or from neighbouring entries.
        Dim mtsTannitsuInfoData As New CZaiTannitsuInfoData
        ' Only row 0 of ShiwakeJishoMeisai is read, so the table must hold at least one detail row
        ' when this runs.
        Dim ShiwakeJishoMeisaiRow As VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow = Me.ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai(0)

        Dim mtsTannitsuInfoRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = mtsTannitsuInfoData.C_ZaiTannitsuInfo.NewC_ZaiTannitsuInfoRow

        ' The office and client IDs come from the user context. The new row gets UI management ID
        ' -1 and is not marked as deleted.
        mtsTannitsuInfoRow.JimushoID = Me.UserContext.JimushoID
        mtsTannitsuInfoRow.NaibuID = Me.UserContext.Komonsaki.NaibuID
        mtsTannitsuInfoRow.TanitsuUIKanriID = -1
        mtsTannitsuInfoRow.DeleteKbn = False

        '仕訳伝票
        Dim preDenpyoData As CZaiChoboInfoData.C_ZaiChoboInfoRow = PreShiwakeDenpyo

        '全部空(半角スペース一つ含)なら
        If Me.txtDenpyoDateMonth.DBValue IsNot DBNull.Value AndAlso Me.txtDenpyoDateDay.DBValue IsNot DBNull.Value AndAlso _
           CheckDenpyoDate() = DenpyoDateErr.Success Then


            ' This is the first date source: the month and day are both entered on screen and
            ' CheckDenpyoDate succeeds.
            mtsTannitsuInfoRow.NDenpyoMonth = Me.txtDenpyoDateMonth.DBValue
            mtsTannitsuInfoRow.NDenpyoDay = Me.txtDenpyoDateDay.DBValue

            '月が１3の時
            If mtsTannitsuInfoRow.DenpyoMonth = 13 Then
                '決算区分を2
                mtsTannitsuInfoRow.KessanKbn = "2"
                ' Month 13 gives closing category "2". Otherwise, a 決 already shown in
                ' txtKessanKbn gives "1", and anything else gives "0" with an empty name.
                mtsTannitsuInfoRow.KessanKbnName = "決"
                '前回の伝票月が13ではないとき
            ElseIf Me.txtKessanKbn.Text = "決" Then
                '決算区分を1
                mtsTannitsuInfoRow.KessanKbn = "1"
                mtsTannitsuInfoRow.KessanKbnName = "決"
            Else
                '決算区分を0
                mtsTannitsuInfoRow.KessanKbn = "0"
                mtsTannitsuInfoRow.KessanKbnName = String.Empty
            End If '決算区分の設定
        ElseIf preDenpyoData IsNot Nothing AndAlso 1 < Me.CurrentDenpyoIndex Then
            'すべて空の時ひとつ上から情報引き継ぐ
            mtsTannitsuInfoRow.NDenpyoMonth = preDenpyoData.NDenpyoMonth
            ' This is the second date source, used when the screen date is empty or invalid, a
            ' previous entry exists and the current index is above 1. The previous entry's month,
            ' day and closing category are carried over, except that month 13 forces "2".
            mtsTannitsuInfoRow.NDenpyoDay = preDenpyoData.NDenpyoDay

            '月が１3の時
            If mtsTannitsuInfoRow.DenpyoMonth = 13 Then
                '決算区分を2
                mtsTannitsuInfoRow.KessanKbn = "2"
                mtsTannitsuInfoRow.KessanKbnName = "決"
                '前回の伝票月が13ではないとき
            Else
                '決算区分を前伝票から引き継ぐ
                mtsTannitsuInfoRow.KessanKbn = preDenpyoData.KessanKbn
                mtsTannitsuInfoRow.KessanKbnName = preDenpyoData.KessanKbnName
            End If '決算区分の設定
        Else
            ' This is the last date source: the first date of period FromTsuki from the gateway.
            ' FromTsuki 13 forces month 13, because a calendar date never has a thirteenth month.
            Dim tsukiNengapi As Date = TsukisuCalcGW.GetTsukiFromDateDBLess(Me.UserContext, KiKbn, FromTsuki, ShiwakeInputStartMonth)

            If FromTsuki = 13 Then
                '月をセットする
                mtsTannitsuInfoRow.NDenpyoMonth = 13
            Else
                '月をセットする
                mtsTannitsuInfoRow.NDenpyoMonth = tsukiNengapi.Month
            End If


            '日をセットする
            mtsTannitsuInfoRow.NDenpyoDay = tsukiNengapi.Day

            '決算区分をセットする
            '月が１3の時
            If mtsTannitsuInfoRow.DenpyoMonth = 13 Then
                '決算区分を2
                mtsTannitsuInfoRow.KessanKbn = "2"
                mtsTannitsuInfoRow.KessanKbnName = "決"
                '決算伝票の時
            ElseIf GetsujiSelector1.ComboSelectItem.Equals(ShoritsukiKbnStringGetsujiKessan) Then
                '決算区分を1
                mtsTannitsuInfoRow.KessanKbn = "1"
                ' When the month is not 13, the period selector decides: the settlement item gives
                ' "1", the monthly item with FromTsuki and ToTsuki both 13 gives "2", and anything
                ' else gives "0".
                mtsTannitsuInfoRow.KessanKbnName = "決"
            ElseIf GetsujiSelector1.ComboSelectItem.Equals(ShoritsukiKbnStringGetsuji) AndAlso FromTsuki = 13 AndAlso ToTsuki = 13 Then

                mtsTannitsuInfoRow.KessanKbn = "2"
                mtsTannitsuInfoRow.KessanKbnName = "決"

            Else
                '決算区分を0
                mtsTannitsuInfoRow.KessanKbn = "0"
                mtsTannitsuInfoRow.KessanKbnName = String.Empty
            End If '決算区分の設定

        End If

        '伝票日付データの作成
        ValidDate = TsukisuCalcGW.ConvertGappiToNengetsuDBLess(Me.UserContext, KiKbn, mtsTannitsuInfoRow.DenpyoMonth, mtsTannitsuInfoRow.DenpyoDay, ShiwakeInputStartMonth)

        ' The period date converted from the final month and day is kept both in ValidDate and on
        ' the row.
        mtsTannitsuInfoRow.DenpyoDate = ValidDate

        '請求書区分の表示データを更新
        UpdateSeikyuKbnData(Nothing)


        ' A non-zero inputAreaNumber supplies the entry number directly. Zero means the number
        ' comes from numbering or from the neighbouring entries.
        If inputAreaNumber <> 0 Then

            If Not JishoDenpyoNumberNumbering Then
                '画面上の入力エリアO番目行を、データテーブル上の入力行(1スタート)
                'へ置き換える処理
                Dim irekaeNum As Integer = 0
                '行番号毎にテーブル移し変えた為、どれが所得済か判定不可
                '行数が最大なら初回伝票と判断する
                '引用スキップの場合も初回と同じ扱い
                If ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.Rows.Count <> JishoInyoMaxRecodCount AndAlso Not isInyoSkip Then
                    ' When the template row count differs from JishoInyoMaxRecodCount and skip is
                    ' off, an offset of 1 is added, so inputAreaNumber 5 becomes 6. A sum above
                    ' 999999 wraps to 1.
                    irekaeNum = 1
                End If

                '引用が明細の２行目からの場合、一つずつずらして読み込む
                mtsTannitsuInfoRow.NDenpyoNumber = If((inputAreaNumber + irekaeNum) > 999999, 1, (inputAreaNumber + irekaeNum))
            Else
                mtsTannitsuInfoRow.NDenpyoNumber = inputAreaNumber
            End If


        Else
            '連番採番の時
            If Not JishoDenpyoNumberNumbering Then
                ' With JishoDenpyoNumberNumbering off, CallDenpyoNumbering(0) supplies the number.
                mtsTannitsuInfoRow.NDenpyoNumber = CallDenpyoNumbering(0)
            Else
                prevTannitsuInfo = PreShiwakeDenpyoNoDelete

                If CurrentShiwakeDenpyo IsNot Nothing Then
                    mtsTannitsuInfoRow.NDenpyoNumber = CurrentShiwakeDenpyo.DenpyoNumber
                ElseIf prevTannitsuInfo IsNot Nothing Then

                    ' With the flag on, the current entry's number is reused. Otherwise the
                    ' previous non-deleted entry's number plus one is used (41 gives 42, and
                    ' 999999 wraps to 1). With neither entry, the number is 1.
                    mtsTannitsuInfoRow.NDenpyoNumber = If(prevTannitsuInfo.DenpyoNumber = 999999, 1, prevTannitsuInfo.DenpyoNumber + 1)
                Else

                    mtsTannitsuInfoRow.NDenpyoNumber = 1
                End If
            End If
        End If


        '内部取引区分
        ''内部取引伝票で登録した場合、引用した伝票の内部取引区分に関わらず
        '前伝票が内部取引伝票か否かで判定して反映する
        If PreShiwakeDenpyo IsNot Nothing AndAlso 1 < Me.CurrentDenpyoIndex Then
            '内部取引区分を前伝票の内部取引区分で更新
            mtsTannitsuInfoRow.NNaibuTorihikiKbn = PreShiwakeDenpyo.NNaibuTorihikiKbn
        Else
            '内部取引区分を偽で更新
            mtsTannitsuInfoRow.NNaibuTorihikiKbn = False
        End If

        ' The borrow-side account, sub-account, department and input category are copied field by
        ' field from the template row through the N-prefixed accessors.
        mtsTannitsuInfoRow.NKariKamokuNaibuID = ShiwakeJishoMeisaiRow.NKariKamokuNaibuID
        mtsTannitsuInfoRow.NKariKamokuCode = ShiwakeJishoMeisaiRow.NKariKamokuCode
        mtsTannitsuInfoRow.NKariKamokuName = ShiwakeJishoMeisaiRow.NKariKamokuName
        mtsTannitsuInfoRow.NKariHojoNaibuID = ShiwakeJishoMeisaiRow.NKariHojoNaibuID
        mtsTannitsuInfoRow.NKariHojoCode = ShiwakeJishoMeisaiRow.NKariHojoCode
        mtsTannitsuInfoRow.NKariHojoName = ShiwakeJishoMeisaiRow.NKariHojoName
        mtsTannitsuInfoRow.NKariBumonNaibuID = ShiwakeJishoMeisaiRow.NKariBumonNaibuID
        mtsTannitsuInfoRow.NKariBumonCode = ShiwakeJishoMeisaiRow.NKariBumonCode
        mtsTannitsuInfoRow.NKariInputKbn = ShiwakeJishoMeisaiRow.NKariInputKbn

        '税率区分
        mtsTannitsuInfoRow.NKariZeiritsuKbn = ShiwakeJishoMeisaiRow.NKariZeiritsuKbn

        '課税区分
        mtsTannitsuInfoRow.NKariKazeiKbn = ShiwakeJishoMeisaiRow.NKariKazeiKbn

        ' If the template has no borrow-side invoice category, it is derived from the tax category
        ' through GetSeikyuKbn. Otherwise JishoSeikyuKbnCheckToSet handles it, with True selecting
        ' the borrow side.
        If ShiwakeJishoMeisaiRow.IsKariSeikyuKbnNull Then
            mtsTannitsuInfoRow.NKariSeikyuKbn = GetSeikyuKbn(mtsTannitsuInfoRow.NKariKazeiKbn)
        Else
            JishoSeikyuKbnCheckToSet(True, mtsTannitsuInfoRow, ShiwakeJishoMeisaiRow.KariSeikyuKbn)
        End If

        ' The credit-side fields are copied in the same way as the borrow side above.
        mtsTannitsuInfoRow.NKashiKamokuNaibuID = ShiwakeJishoMeisaiRow.NKashiKamokuNaibuID
        mtsTannitsuInfoRow.NKashiKamokuCode = ShiwakeJishoMeisaiRow.NKashiKamokuCode
        mtsTannitsuInfoRow.NKashiKamokuName = ShiwakeJishoMeisaiRow.NKashiKamokuName
        mtsTannitsuInfoRow.NKashiHojoNaibuID = ShiwakeJishoMeisaiRow.NKashiHojoNaibuID
        mtsTannitsuInfoRow.NKashiHojoCode = ShiwakeJishoMeisaiRow.NKashiHojoCode
        mtsTannitsuInfoRow.NKashiHojoName = ShiwakeJishoMeisaiRow.NKashiHojoName
        mtsTannitsuInfoRow.NKashiBumonNaibuID = ShiwakeJishoMeisaiRow.NKashiBumonNaibuID
        mtsTannitsuInfoRow.NKashiBumonCode = ShiwakeJishoMeisaiRow.NKashiBumonCode
        mtsTannitsuInfoRow.NKashiInputKbn = ShiwakeJishoMeisaiRow.NKashiInputKbn


        mtsTannitsuInfoRow.NKashiZeiritsuKbn = ShiwakeJishoMeisaiRow.NKashiZeiritsuKbn

        mtsTannitsuInfoRow.NKashiKazeiKbn = ShiwakeJishoMeisaiRow.NKashiKazeiKbn

        ' This is the credit-side counterpart of the invoice-category rule, so the checker
        ' receives False here.
        If ShiwakeJishoMeisaiRow.IsKashiSeikyuKbnNull Then
            mtsTannitsuInfoRow.NKashiSeikyuKbn = GetSeikyuKbn(mtsTannitsuInfoRow.NKashiKazeiKbn)
        Else
            JishoSeikyuKbnCheckToSet(False, mtsTannitsuInfoRow, ShiwakeJishoMeisaiRow.KashiSeikyuKbn)
        End If
        ' The amount, tax amount, description and tax overwrite flags come straight from the
        ' template.
        mtsTannitsuInfoRow.NKingaku = ShiwakeJishoMeisaiRow.NKingaku
        mtsTannitsuInfoRow.NShohizeiKingaku = ShiwakeJishoMeisaiRow.NShohizeiKingaku
        mtsTannitsuInfoRow.NTekiyo = ShiwakeJishoMeisaiRow.NTekiyo

        mtsTannitsuInfoRow.NTokureiName = ShiwakeJishoMeisaiRow.NTokureiName

        mtsTannitsuInfoRow.NIsZeigakuOverWrite = ShiwakeJishoMeisaiRow.NIsZeigakuOverWrite

        '入力スタイル区分を「引用」にします
        '****引用時に全項目入る
        mtsTannitsuInfoRow.NInputStyleKbn = "1"


        '税額表示区分
        mtsTannitsuInfoRow.NIsZeigakuDenpyoOmit = ShiwakeJishoMeisaiRow.NIsZeigakuDenpyoOmit

        ' A template without a borrow-side account falls back to this ledger's own account and
        ' sub-account.
        If mtsTannitsuInfoRow.IsKariKamokuNaibuIDNull Then
            mtsTannitsuInfoRow.NKariKamokuNaibuID = ChoboKamokuNaibuId
            mtsTannitsuInfoRow.NKariHojoNaibuID = ChoboHojoNaibuId
        End If

        ' In stacker mode, the template's internal-transaction flag replaces the value set from
        ' the previous entry above.
        If IsJishoShiwakeStackerMode Then
            mtsTannitsuInfoRow.NNaibuTorihikiKbn = ShiwakeJishoMeisaiRow.NNaibuTorihikiKbn
        End If
        ' The row must be added before conversion, because the gateway receives the whole data set
        ' rather than the single row.
        mtsTannitsuInfoData.C_ZaiTannitsuInfo.AddC_ZaiTannitsuInfoRow(mtsTannitsuInfoRow)

        'ここで新しく変換した単一仕訳帳データを読み込む
        Dim convertedChoboData As CZaiChoboInfoData = New ZaiSwSuitochoLogicGW().ConvertTannitsuToSuitocho(Me.UserContext, ChoboKamokuNaibuId, ChoboKamokuKariKashiKbn, ChoboHojoNaibuId, ChoboBumonNaibuId, DelDenpyoDispKbn, SuitouchoIchiranDispKbn, "1", mtsTannitsuInfoData)

        ' Only the first converted row is used and returned.
        Dim convertedChoboRow As CZaiChoboInfoData.C_ZaiChoboInfoRow = convertedChoboData.C_ZaiChoboInfo(0)


        '【Y_2009-002】【SW】【M】出納帳の現在残高を出すしょちが正しくない。【所長一覧表】3
        '２回連続で計算しないようにする為作成
        If convertedChoboRow.IsNyukinKingakuNull = False OrElse convertedChoboRow.IsShukkinKingakuNull = False Then

            ' Running balance = previous entry's balance + deposit - withdrawal; for example,
            ' 10,000 + 0 - 3,000 = 7,000. It is computed only when at least one amount is
            ' non-null.
            convertedChoboRow.GenzaiZandaka = PreShiwakeDenpyo.GenzaiZandaka + convertedChoboRow.NyukinKingaku - convertedChoboRow.ShukkinKingaku
        End If

        Return convertedChoboRow
    End Function

    ''' *******************************************************************************
    '''<summary>
    '''仕訳帳引用ボタンを初期化
    '''</summary>
    '''<history>
    ''' <para>2025/07/15 前工程の引用をしたときに、引用エリアが残る（【留意事項】仕訳の連続入力について）EF課題No.51356</para>
    ''' </history>
    Private Sub InitJishoInyo()
        '連続して引用をした場合、引用ボタンの初期化、仕訳帳データの初期化、ファンクションキーの初期化を行う
        If JishoInyoKbn Then
            ' When an earlier import is still active, its flag is cleared, the template detail set
            ' is disposed and released, and the function keys are reset.
            JishoInyoKbn = False
            If ShiwakeJishoMeisai IsNot Nothing Then
                ShiwakeJishoMeisai.Dispose()
                ShiwakeJishoMeisai = Nothing
            End If
            InitFunctionKey()
        End If
        ' The selector is always cleared. Its panel is shown only when IsUseShiwakeJisho is true,
        ' and the stacker panel is always hidden.
        Me.uclShiwakeJisho.DBValue = DBNull.Value
        If IsUseShiwakeJisho() Then
            Me.pnlShiwakeJisho.Visible = True
        Else
            Me.pnlShiwakeJisho.Visible = False
        End If

        Me.pnlShiwakeStacker.Visible = False
    End Sub

    ''' ********************************************************************************
    ''' <summary>消費税区分を初期セットする
    ''' </summary>
    ''' EF課題No.49235
    ''' <history>
    ''' <para>2023/09/07 新規作成</para>
    ''' </history>
    ''' ********************************************************************************
    Private Sub SetShohizeiKbnDefaultSettei()

        '自拡資金繰りで戻った場合、消費税非課税の状態にする
        If "1".Equals(beforeInputKbn) OrElse "2".Equals(beforeInputKbn) Then

            '相手方入力区分が設定なしの場合は消費税非課税の状態にする
            If "0".Equals(uclAitekataInputKbn.DBValue) Then
                ' When beforeInputKbn is "1" or "2" and the counterpart input category is "0", the
                ' counterpart tax controls are set to rate "0", taxation 0 and invoice category
                ' "2", and the background color is reset with an empty key.
                uclAitekataZeiritsuKbn.DBValue = "0"
                uclAitekataKazeiKbn.DBValue = 0
                uclAitekataSeikyuKbn.DBValue = "2"
                Me.SetSeikyuKbnBackColor("")

                ' The description helper receives the taxation category that was just written back
                ' from the control.
                Me.AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NullReplace.NInt(uclAitekataKazeiKbn.DBValue), 0)
            End If
        End If

    End Sub

    ''' ********************************************************************************
    ''' <summary>
    ''' 消費税区分がTabStop対象かどうか
    ''' </summary>
    ''' <param name="sender">対象のコントロール</param>
    ''' <param name="isInputSettei">入力設定管理 情報の状態</param>
    ''' <history>
    ''' <para>2011/09/06 新規作成</para>
    ''' <para>2011/10/28 変更（課税区分が空でない時はTabStop対象とする 設定なしで新規作成した場合にサーバー側で標準値がセットされている為）</para>
    ''' <para>2012/02/10 複数ユーザー  EF課題No.10846</para>
    ''' <para>2015/04/20 消費税周りの仕様変更 EF課題No.34824</para>
    ''' <para>2015/10/02 消費税計算の仕様変更 EF課題No25782</para>
    ''' <para>2016/08/29 復活 #52645</para>
    ''' </history>
    ''' ********************************************************************************
    Private Function IsShohizeiTabStop(ByVal sender As Object, Optional ByVal isInputSettei As Boolean = False) As Boolean

        ' The input category is kept as a raw DB value so it can be tested against DBNull. The
        ' taxation category is converted to an Integer through NullReplace.NInt.
        Dim shohizeiKbn As Object = uclAitekataInputKbn.DBValue
        Dim shohizeiKazeiKbn As Integer = NullReplace.NInt(uclAitekataKazeiKbn.DBValue)

        Dim result As Boolean = False
        ' The checks run in order. In Edit mode with isInputSettei off, a non-null input category
        ' makes any tax control a stop. Otherwise IsSkip decides.
        If Not isInputSettei AndAlso CurrentInputAreaMode = InputAreaMode.Edit AndAlso shohizeiKbn IsNot DBNull.Value Then
            '消費税区分が存在する場合、TabStop対象とする（引用時に消費税区分がセットされている場合を考慮）
            result = True
        ElseIf IsSkip(sender) Then
            result = False
        Else
            result = True
        End If

        '逆順移動で請求書区分に入る場合
        '課税区分が対象外の場合False
        If Not isInputSettei AndAlso isForwardTabMove AndAlso sender Is uclAitekataSeikyuKbn Then
            ' This final override applies only when isForwardTabMove is set and the sender is the
            ' invoice-category control. If GetSeikyuKbn gives "2" for the current taxation
            ' category, the control is not a stop; any other result makes it one.
            If "2".Equals(GetSeikyuKbn(shohizeiKazeiKbn)) Then
                result = False
            Else
                result = True
            End If
        End If

        Return result
    End Function

    ''' ********************************************************************************
    ''' <summary>
    ''' 次に戻る項目を取得します。
    ''' 消費税の場合の取得処理制御を設定
    ''' </summary>
    ''' <param name="sender">フォーカス元コントロール</param>
    ''' <history>
    ''' <para>2011/09/06 新規作成</para>
    ''' <para>2016/08/29 復活 #52645</para>
    ''' </history>
    ''' ********************************************************************************
    Private Function GetNextShohizei(ByVal sender As Object) As Windows.Forms.Control

        ' isInputSettei stays True unless the sender is not a ZaiFwSwInputKbnTextEditor and the
        ' area is in Edit mode.
        Dim isInputSettei As Boolean = True

        If Not TypeOf sender Is ZaiFwSwInputKbnTextEditor AndAlso Me.CurrentInputAreaMode = InputAreaMode.Edit Then
            isInputSettei = False
        End If

        '入力区分から移動の場合
        If sender Is uclAitekataInputKbn AndAlso IsShohizeiTabStop(uclAitekataZeiritsuKbn, isInputSettei) Then
            '税率区分を移動先ボタンに設定
            tabStopShohizeiKbn = True
            ' Each block tests the next tax control and, if it is a stop, returns the control just
            ' before it and sets tabStopShohizeiKbn to True. For example, a rate control that is a
            ' stop returns the input-category control.
            Return uclAitekataInputKbn
        End If

        '入力区分、税率区分から移動の場合
        If sender Is uclAitekataInputKbn OrElse sender Is uclAitekataZeiritsuKbn Then
            '課税区分が対象か調べ 良ければ課税区分を移動先ボタンに設定
            If IsShohizeiTabStop(uclAitekataKazeiKbn, isInputSettei) Then
                tabStopShohizeiKbn = True
                ' This is reached from the input category or the rate control when the rate was
                ' not a stop but the taxation control is.
                Return uclAitekataZeiritsuKbn
            End If
        End If

        '入力区分、税率区分、課税区分から移動の場合
        If sender Is uclAitekataInputKbn OrElse sender Is uclAitekataZeiritsuKbn OrElse sender Is uclAitekataKazeiKbn Then
            '請求書区分が対象か調べ 良ければ請求書区分を移動先ボタンに設定
            If IsShohizeiTabStop(uclAitekataSeikyuKbn, isInputSettei) Then
                tabStopShohizeiKbn = True
                ' This is reached from any of the first three controls when the invoice-category
                ' control is a stop.
                Return uclAitekataKazeiKbn
            End If
        End If

        ' When no later tax control is a stop, the flag is cleared and the invoice-category
        ' control is returned.
        tabStopShohizeiKbn = False
        Return uclAitekataSeikyuKbn

    End Function

    ''' ********************************************************************************
    ''' <summary>
    ''' 出納帳データを作成する対象となる単一仕訳テーブルデータを取得します。
    ''' </summary>
    ''' <param name="shiwakeProcessKbn">仕訳処理区分</param>
    ''' <history>
    ''' <para>2011/08/31 新規作成</para>
    ''' <para>2012/07/11 小計操作対応</para>
    ''' <para>2016/06/27 10255 </para>
    ''' <para>2016/07/22 3688,4572,4576</para>
    ''' </history>
    ''' ********************************************************************************
    Private Function GetSuitochoDisplayTannitsuInfo(ByVal shiwakeProcessKbn As Integer) As CZaiTannitsuInfoData
        Dim tannitsuInfoWork As New StringBuilder

        '年月日指定
        Dim fromDate As Date = TsukisuCalcGW.GetTsukiFromDateDBLess(Me.UserContext, KiKbn, FromTsuki, ShiwakeInputStartMonth)
        Dim toDate As Date = TsukisuCalcGW.GetTsukiToDateDBLess(Me.UserContext, KiKbn, ToTsuki, ShiwakeInputStartMonth)
        ' The filter covers whole days: from fromDate at midnight, inclusive, up to midnight of
        ' the day after toDate, exclusive. Every time on the last day is therefore included.
        tannitsuInfoWork.AppendFormat("'{0}' <= DenpyoDate AND DenpyoDate < '{1}'", _
                                      fromDate.ToString("yyyy/MM/dd 00:00:00"), toDate.AddDays(1).ToString("yyyy/MM/dd 00:00:00"))

        ' For kind 0 without month 13 selected, rows with category "2" are excluded. With exactly
        ' 13 to 13, only "2" rows are kept. With 13 inside a wider range, no category filter is
        ' added.
        If shiwakeProcessKbn = 0 Then
            '／／　月次、決算
            If Not GetsujiSelector1.Button13SelectState Then
                '13月で指定されていない場合
                '単一仕訳帳からは、"決算"以外のデータのみ
                tannitsuInfoWork.Append(" AND (KessanKbn <> '2')")
            ElseIf FromTsuki.Equals(13) AndAlso ToTsuki.Equals(13) Then
                '単一仕訳帳からは、"決算"のデータのみ対象とする
                tannitsuInfoWork.Append(" AND KessanKbn = '2'")
            End If

        ElseIf shiwakeProcessKbn = 1 Then
            ' For kind 1: without month 13 selected, only "1" rows are kept. With exactly 13 to
            ' 13, only "2" rows are kept. Otherwise rows with "0" are excluded. Any other kind
            ' keeps only the date filter.
            If Not GetsujiSelector1.Button13SelectState Then
                '／／　決算
                '13月が範囲に含まれていない場合は.決算の仮データのみ対象とする
                tannitsuInfoWork.Append(" AND KessanKbn = '1'")
            ElseIf FromTsuki.Equals(13) AndAlso ToTsuki.Equals(13) Then
                '13月のみ選択された場合は「決算」のデータのみ対象とする
                tannitsuInfoWork.Append(" AND KessanKbn = '2'")
            Else
                '13月が含まれている場合は決算伝票のみ表示
                tannitsuInfoWork.Append(" AND (KessanKbn <> '0')")
            End If
        End If

        'DBへアクセスせず、エリアに展開している対象データを取得する
        Dim currentTannitsuList As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow() = _
            DirectCast(Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo, DataTable).Select(tannitsuInfoWork.ToString)
        ' The matches are copied into a new data set, so the caller's table is separate from the
        ' one held in ShiwakeInterfaceData.
        Dim selectedTannitsuInfoData As New CZaiTannitsuInfoData

        For Each tannitsuInfoRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In currentTannitsuList
            Dim tanituInfoRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = selectedTannitsuInfoData.C_ZaiTannitsuInfo.NewC_ZaiTannitsuInfoRow

            ' The ItemArray copy relies on the same column layout, which both tables share because
            ' each is a C_ZaiTannitsuInfo table.
            tanituInfoRow.ItemArray = tannitsuInfoRow.ItemArray

            selectedTannitsuInfoData.C_ZaiTannitsuInfo.AddC_ZaiTannitsuInfoRow(tanituInfoRow)
        Next
        Return selectedTannitsuInfoData

    End Function

    ''' ********************************************************************************
    ''' <summary>仕訳データの更新を反映する</summary>
    ''' <param name="modifiedSerialNumber">更新された一連番号</param>
    ''' <history>
    ''' <para>2012/04/11 複数選択された場合はエラーを返す</para>
    ''' <para>2012/05/10 小計操作対応</para>
    ''' <para>2014/12/08 CZaiChoboInfoDataは常にinputareaよりソートされて保持されているため、bywakeback対応</para>
    ''' <para>2017/03/17 #54350</para>
    ''' </history>
    ''' ********************************************************************************
    Private Sub RefreshShiwakeData(ByVal modifiedSerialNumber As Integer())

        ' The dialog stays open across three steps in a fixed order: the single-entry data is
        ' sorted, then the whole form is redrawn from it, then the period selector is updated.
        Me.ShowProgress()


        'ソートする
        Me.SortTannitsuData()

        '表示中の伝票数で、画面全体を再表示する
        Me.RefreshForm()

        '月次選択部の再表示を行う
        Me.UpdateGetsujiSelecter()

        '進捗ダイアログを閉じる
        Me.CloseProgress()
    End Sub

#End Region

End Class
