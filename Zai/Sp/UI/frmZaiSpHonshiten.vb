' Lets the user build a list of client records to merge into the client that is logged in, and
' then runs that merge for a chosen range of months. On load, a gateway returns one result dataset
' that backs every table the form reads. The client list is shown in a multi-row grid, and two
' journal sheets show voucher counts: one for the active client and one summed over all listed
' clients. Adding or deleting a client rebuilds the grid, both sheets and the komonsakiNaibuID
' array through SetKomonsakiList. F10 reads that array, validates every listed client against the
' logged-in one, asks for confirmation, may reserve the months for this user, and calls
' HonshitenMerge. Closing the form writes the current list back through the same gateway.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports System.Data.SqlClient

Public Class frmZaiSpHonshiten
    Inherits frmZaiFwFormBase

    ''' <summary>本支店合併内部管理用データセット</summary>
    Private m_HonshitenResultData As New ZaiSpHonshitenResultData

    ''' <summary>Property:本支店合併内部管理用データセットプロパティー</summary>
    Private Property HonshitenResultData() As ZaiSpHonshitenResultData
        Get
            Return m_HonshitenResultData
        End Get
        Set(ByVal value As ZaiSpHonshitenResultData)
            m_HonshitenResultData = value
        End Set
    End Property

    ''' <summary>Property:顧問先情報データセットプロパティー</summary>
    Private Property KomonsakiInfoData() As CmmKomonsakiInfoData
        Get
            ' Reads and writes straight through to the result dataset's table. btnAdd_Click uses
            ' the setter to swap in a re-sorted copy, so the grid must be rebound afterwards,
            ' which SetKomonsakiList does.
            Return Me.m_HonshitenResultData.CmmKomonsakiInfo
        End Get
        Set(ByVal value As CmmKomonsakiInfoData)
            Me.m_HonshitenResultData.CmmKomonsakiInfo = value
        End Set
    End Property

    ''' <summary>Property:顧問先処理制御区分マスタデータセットプロパティー</summary>
    Private ReadOnly Property KomonsakiShoriKbnData() As CmmKomonsakiShoriKbnData
        Get
            ' Only the validation reads this table, filtering it on JimushoID, NaibuID,
            ' SubSystemID and SubSystemUseFlg.
            Return Me.m_HonshitenResultData.CmmKomonsakiShoriKbn
        End Get
    End Property

    ''' <summary>Property:財務選択顧問先基本情報データセットプロパティー</summary>
    Private ReadOnly Property BasicInfoData() As Fw.Data.ZaiBasicInfoData
        Get
            ' The code always reads row 0 of this table as the logged-in client's reference
            ' settings when comparing each listed client.
            Return m_HonshitenResultData.ZaiBasicInfo
        End Get
    End Property

    ''' <summary>Property:財務顧問先部門情報データセットプロパティー</summary>
    Private ReadOnly Property BumonInfoData() As Fw.Data.CmmZaiKomonsakiBumonInfoData
        Get
            ' Department rows of the logged-in client. They are passed to IsBumonNotErr as the
            ' reference for the department check.
            Return m_HonshitenResultData.BumonInfo
        End Get
    End Property

    ''' <summary>
    ''' フォームロード処理
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    ''' <remarks></remarks>
    Private Sub frmZaiSpHonshiten_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The data is fetched before the sheets are located and filled, because every later step
        ' reads the loaded tables. Any failure shows the error and closes the form instead of
        ' leaving it half initialised.
        Try

            'データセット取得
            Dim gw As New ZaiSpHonshitenBusinessLogicGW

            ' Replaces the whole result dataset, so every property above now returns the loaded
            ' tables.
            Me.HonshitenResultData = gw.GetData(Me.UserContext)

            'ワークブックを取得
            For Each shiwakeCtrl As Windows.Forms.Control In uclShiwakeList.Controls
                ' Each journal-list user control hosts a WorkBook whose first child control is the
                ' sheet. The first WorkBook found is cached in a field so SetShiwakeList and
                ' SetShiwakeListTotal can write its cells directly.
                If TypeOf shiwakeCtrl Is GrapeCity.Win.ElTabelle.WorkBook Then
                    Me.shtShiwakeList = DirectCast(shiwakeCtrl.Controls(0), JalnorexSheetEx)
                    Exit For
                End If
            Next

            For Each shiwakeCtrl As Windows.Forms.Control In uclShiwakeListTotal.Controls
                If TypeOf shiwakeCtrl Is GrapeCity.Win.ElTabelle.WorkBook Then
                    Me.shtShiwakeListTotal = DirectCast(shiwakeCtrl.Controls(0), JalnorexSheetEx)
                    Exit For
                End If
            Next

            ' The grid is initialised before SetKomonsakiList binds the client table to it and
            ' fills the period column.
            Me.dgdCmmKomonsakiInfo.Controller.InitSheet()

            'スプレッドに表示する

            Me.SetKomonsakiList()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex)
            Me.CloseMe()
        End Try

    End Sub

    ''' <summary>
    ''' フォームクロージング処理
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="CancelEventArgs" /> instance containing the event data.</param>
    ''' <remarks></remarks>
    Private Sub frmZaiSpHonshiten_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles Me.Closing

        ' Runs on every close, including Close calls from F10 and F12. Errors are only reported;
        ' e.Cancel is never set, so the form still closes.
        Try
            Dim gw As New ZaiSpHonshitenBusinessLogicGW

            '本支店合併顧問先データセットに顧問先情報データセットの顧問先情報をコピー
            Dim gappeiKomonsaki As New ZaiHonshitenGappeiKomonsakiData()

            ' One merge row is built for each listed client. JimushoID and NaibuID come from the
            ' logged-in context and HonshitenGappeiKomonsakiNaibuID from the listed client, so a
            ' list of two branches gives two rows that share the login NaibuID.
            For Each komonsakiInfo As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow In Me.KomonsakiInfoData.M_CmmKomonsakiInfo

                Dim row As ZaiHonshitenGappeiKomonsakiData.M_ZaiHonshitenGappeiKomonsakiRow = gappeiKomonsaki.M_ZaiHonshitenGappeiKomonsaki.NewM_ZaiHonshitenGappeiKomonsakiRow

                row.JimushoID = Me.UserContext.JimushoID
                row.NaibuID = Me.UserContext.Komonsaki.NaibuID
                row.HonshitenGappeiKomonsakiNaibuID = komonsakiInfo.NaibuID

                gappeiKomonsaki.M_ZaiHonshitenGappeiKomonsaki.AddM_ZaiHonshitenGappeiKomonsakiRow(row)

            Next

            ' Assigning a fresh dataset replaces any earlier merge table, so SetData receives only
            ' the list as it stands now.
            Me.HonshitenResultData.ZaiHonshitenGappei = gappeiKomonsaki

            gw.SetData(Me.UserContext, Me.HonshitenResultData)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了時に例外が発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' 当期・翌期ラジオボタンの値が変更された時の処理
    ''' </summary>
    Private Sub optKiKbn_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optKiKbn0.CheckedChanged, _
                                                                                                    optKiKbn1.CheckedChanged
        Try
            ' Both radio buttons share this handler, and the one being unchecked also raises
            ' CheckedChanged. Leaving early for the unchecked one keeps the settings from being
            ' applied twice.
            Dim ctrl As JalnorexRadioButton = CType(sender, JalnorexRadioButton)
            If ctrl.Checked = False Then
                Exit Sub
            End If
            ' Both month pickers always get the same KiKbn, so From and To are read in the same
            ' term. F10 reads the term again from these radio buttons, not from the pickers.
            If ctrl.Name.Equals(Me.optKiKbn0.Name) = True Then

                '当期選択時は前期以前残高のコントロールを使用可能にする
                Me.uclFromMonth.KiKbn = ZaiFwConst.KiKbn.Touki
                Me.uclToMonth.KiKbn = ZaiFwConst.KiKbn.Touki
                Me.pnlZenkiIzenZandakaKbn.Enabled = True

            ElseIf ctrl.Name.Equals(Me.optKiKbn1.Name) = True Then

                '翌期選択時は前期以前残高のコントロールを使用不可にし、選択内容をクリア
                Me.uclFromMonth.KiKbn = ZaiFwConst.KiKbn.Yokuki
                Me.uclToMonth.KiKbn = ZaiFwConst.KiKbn.Yokuki
                Me.pnlZenkiIzenZandakaKbn.Enabled = False
                ' Forcing the first prior-balance option means F10 passes False for
                ' optZenkiIzenZandakaKbn1.Checked whenever the next term is chosen.
                optZenkiIzenZandakaKbn0.Checked = True

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("当期・翌期が切り替わった時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 合併する月(至)からキー押下でフォーカスが外れる時に「明細開始」を行うための処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToMonth_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToMonth.KeyExit

        Try

            ' Only for the exit key matching this code is an empty To month filled in. It copies
            ' the From month, so leaving To blank with From = 4 gives the one-month range 4 to 4.
            If e.Key = CType(3, GrapeCity.Win.Input.ExitKeys) Then
                'Enterキーで抜けた場合、未入力であれば、合併する月(自)の値を自動セットする
                If uclToMonth.DBValue Is DBNull.Value Then
                    uclToMonth.DBValue = uclFromMonth.DBValue
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("合併する月(至)からキー押下でフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 合併する顧問先CellMultiRowSheet の選択セルが変化した時の処理
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="GrapeCity.Win.ElTabelle.MLeaveCellEventArgs" /> instance containing the event data.</param>
    ''' <remarks></remarks>
    Private Sub dgdCmmKomonsakiInfo_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MLeaveCellEventArgs) Handles dgdCmmKomonsakiInfo.LeaveCell

        Try
            ' Reloading the detail sheet redraws all of its rows, so this runs only when the
            ' active row changes. e.NewPosition.MRow is used directly as a table index, which
            ' relies on the grid rows being bound to the unsorted DefaultView in table order.
            If Me.dgdCmmKomonsakiInfo.ActivePosition.MRow <> e.NewPosition.MRow Then
                'アクティブ行が変更になった場合のみ顧問先切換ガイドを再設定する
                Me.SetShiwakeList(KomonsakiInfoData.M_CmmKomonsakiInfo.Item(e.NewPosition.MRow).NaibuID)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("顧問先一覧で他のセルに移る前の処理で例外が発生しました。", ex)
            ' SetShiwakeList turns Redraw off before its work, so an exception part-way through
            ' would otherwise leave the sheet frozen.
            Me.shtShiwakeList.Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' 顧問先追加ボタン押下時の処理
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    ''' <remarks></remarks>
    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        Try
            ' The IN list is built from the dialog's selections. Selected IDs 5 and 9 give
            ' "NaibuID IN(5, 9)", with the closing parenthesis added after the last item.
            Dim sqlwhere As String = "NaibuID IN("
            Dim sqlOrderby As String = "KomonsakiID ASC"
            Dim naibu As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow()
            Dim naibuOrder As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow()
            Dim afterKomonsakiInfoData As CmmKomonsakiInfoData

            afterKomonsakiInfoData = New CmmKomonsakiInfoData
            '顧問先選択画面表示
            Using dialog As New frmZaiSpKomonsakiSelect
                ' The current IDs go to the dialog. The array is Nothing whenever the list is
                ' empty.
                dialog.KomonsakiNaibuID = komonsakiNaibuID
                If FormController.Instance.ShowDialog(dialog, _
                                                      Me, _
                                                      Nothing) = Windows.Forms.DialogResult.OK Then
                    'sqlwhere文追加してく
                    For ix As Integer = 0 To dialog.KomonsakiSelectCollection.Count - 1
                        sqlwhere &= dialog.KomonsakiSelectCollection.GetKomonsakiSelectData(ix).Komonsaki.NaibuID.ToString
                        If ix = dialog.KomonsakiSelectCollection.Count - 1 Then
                            sqlwhere &= ")"
                        Else
                            sqlwhere &= ", "
                        End If
                    Next
                    ' Rows are taken from the dialog's own dataset and copied with ImportRow,
                    ' which brings their values and row state into this form's table.
                    naibu = CType(dialog.KomonsakiInfoData.M_CmmKomonsakiInfo.Select(sqlwhere), CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow())

                    For Each rowdata As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow In naibu
                        Me.KomonsakiInfoData.M_CmmKomonsakiInfo.ImportRow(rowdata)
                    Next

                    ' An empty filter with "KomonsakiID ASC" returns every row sorted. Copying
                    ' those rows into a new dataset makes the physical row order sorted too, which
                    ' matters because the grid and the other methods index the table by position.
                    naibuOrder = CType(Me.KomonsakiInfoData.M_CmmKomonsakiInfo.Select("", sqlOrderby), CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow())

                    For Each rowdataOrder As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow In naibuOrder
                        afterKomonsakiInfoData.M_CmmKomonsakiInfo.ImportRow(rowdataOrder)
                    Next
                    ' Goes through the property setter, so the table inside the result dataset is
                    ' replaced. SetKomonsakiList then rebinds the grid and rebuilds
                    ' komonsakiNaibuID from the new order.
                    Me.KomonsakiInfoData = afterKomonsakiInfoData
                    Me.SetKomonsakiList()
                End If

            End Using

        Catch ex As Exception
            ' Restores Redraw on all three sheets, because SetKomonsakiList and its helpers turn
            ' it off and only turn it back on if they finish.
            UIUtil.ShowErrorMessage("顧問先追加ボタン押下時に例外が発生しました。", ex)
            Me.dgdCmmKomonsakiInfo.Redraw = True
            Me.shtShiwakeList.Redraw = True
            Me.shtShiwakeListTotal.Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' 顧問先削除ボタン押下時の処理
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    ''' <remarks></remarks>
    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click

        Try

            Dim selectrow As Integer

            ' With an empty grid there is no active row to remove.
            If Me.dgdCmmKomonsakiInfo.MaxMRows = 0 Then
                Exit Sub
            End If

            ' The active grid row is used as the table index, relying on the grid and table
            ' sharing one order.
            selectrow = Me.dgdCmmKomonsakiInfo.ActivePosition.MRow

            Me.KomonsakiInfoData.M_CmmKomonsakiInfo.RemoveM_CmmKomonsakiInfoRow(Me.KomonsakiInfoData.M_CmmKomonsakiInfo(selectrow))

            ' The deleted index is passed on so the row that moved into its place becomes active.
            ' With 3 rows, deleting index 2 gives displayRow 2, which is more than MaxMRows - 1 =
            ' 1, so SetKomonsakiList falls back to the grid's active row.
            Me.SetKomonsakiList(selectrow)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("顧問先削除ボタン押下時に例外が発生しました。", ex)
            Me.dgdCmmKomonsakiInfo.Redraw = True
            Me.shtShiwakeList.Redraw = True
            Me.shtShiwakeListTotal.Redraw = True
        End Try
    End Sub

    '*** 共通ファンクションキー押下処理 ***

    ''' <summary>
    ''' F10:開始実行処理
    ''' </summary>
    ''' <remarks>本支店合併処理</remarks>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown

        ' Set to True only once this user has reserved the months, so the Finally block releases a
        ' reservation only when one was taken.
        Dim isCheckZaimuMenuConvert As Boolean = False

        Try

            ' The key event can arrive while the function button is disabled, so the handler
            ' checks for itself.
            If uclBaseFunction.F10Enabled = False Then Exit Sub

            'Validate
            If Me.Validate = False Then
                Exit Sub
            End If

            '合併する顧問先の有無チェック
            If Me.komonsakiNaibuID Is Nothing = True Then
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TargetNoData")
                Exit Sub
            End If

            Me.ShowProgress()

            'ログイン期区分を取得
            Dim loginKiKbn As ZaiFwConst.KiKbn
            If Me.optKiKbn0.Checked = True Then
                loginKiKbn = Fw.Data.ZaiFwConst.KiKbn.Touki
            ElseIf Me.optKiKbn1.Checked = True Then
                loginKiKbn = Fw.Data.ZaiFwConst.KiKbn.Yokuki
            End If
            '共通チェック
            If Me.IsValidHonshitenGappei(loginKiKbn) = False Then
                Exit Sub
            End If

            'ファイル削除許可
            Dim allDelete As Boolean = False

            '番号リセット仕訳伝票件数取得
            Dim cancellCount As Integer = Me.GetDenpyoNoReset(loginKiKbn, CInt(Me.uclFromMonth.Value), CInt(Me.uclToMonth.Value), Me.optNaibuTorihikiKbn1.Checked)

            ' Progress is closed before the confirmation dialogs and shown again once the user has
            ' agreed. Every Exit Sub inside the Try still passes through Finally, which closes it
            ' anyway.
            Me.CloseProgress()

            '合併処理
            If 0 < cancellCount Then
                '番号リセット仕訳がある場合は、伝票番号を振り直して仕訳を整理しますか？
                allDelete = True
                ' When reset-numbered vouchers exist, allDelete has already been set to True and
                ' is passed to HonshitenMerge. Answering anything but Yes cancels the whole run.
                If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_RenumberingDenpyoNumber") <> Windows.Forms.DialogResult.Yes Then
                    Exit Sub
                End If
            End If

            ' A second, unconditional confirmation, asked whether or not renumbering was needed.
            If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_HonshitenGappeiStart") <> Windows.Forms.DialogResult.Yes Then
                Exit Sub
            End If

            Me.ShowProgress()

            ' The checks inside this block run only in multi-user mode: a block on sub-account
            ' input, and the reservation of the target months.
            If ZaiFwUIUtil.IsMultiUserEnable = True Then

                'データの分担先制御
                Dim conGW As New ZaiFwMenuLogicGW
                Dim bunsanData As ZaiBunsanControlData
                Dim selectRows As DataRow()

                ' Any control row with SubInputKbn = 1 stops the run before any month is reserved.
                bunsanData = conGW.GetBunsanControl(Me.UserContext)

                '入力中かどうか
                selectRows = bunsanData.M_ZaiBunsanControl.Select("SubInputKbn = 1")

                If selectRows.Length <> 0 Then
                    Me.CloseProgress()

                    '補助科目入力中です。処理を中止します。
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_SubInputting")
                    Exit Sub
                End If

                Dim tsukiList As New List(Of Integer)

                Dim replaceTsuki As Integer = 0
                ' Month numbers come from the pickers' GetTsukisu values, with 13 added for the
                ' next term. From 3 and To 5 give 3, 4, 5 in the current term, or 16, 17, 18 in
                ' the next term.
                For i As Integer = Me.uclFromMonth.GetTsukisu To Me.uclToMonth.GetTsukisu
                    replaceTsuki = i
                    If loginKiKbn = Fw.Data.ZaiFwConst.KiKbn.Yokuki Then
                        replaceTsuki = replaceTsuki + 13
                    End If
                    tsukiList.Add(replaceTsuki)
                Next

                '他の月が担当中でないかチェック
                Dim gwCmm As New ZaiFwCommonLogicGW
                Dim retValue As Integer
                ' A return of 1 means another user holds one of the months. Any other value means
                ' this user now holds them, so the flag is set for release in Finally.
                retValue = gwCmm.UpdateGetsujiSelecterData(Me.UserContext, tsukiList)
                If retValue = 1 Then
                    Me.CloseProgress()
                    '合併先の月は、他のユーザが入力中です。
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OccupyShiwakeTsukiFirst")
                    Exit Sub
                Else
                    '自分を選択状態とする
                    isCheckZaimuMenuConvert = True
                End If

            End If

            Dim gw As ZaiSpHonshitenLogicGW
            gw = New ZaiSpHonshitenLogicGW

            ' Arguments are the term, the From and To month values, the prior-balance option, the
            ' internal-trade option, the listed client IDs, and allDelete from the renumbering
            ' question.
            gw.HonshitenMerge(UserContext, loginKiKbn, CInt(Me.uclFromMonth.Value), CInt(Me.uclToMonth.Value), Me.optZenkiIzenZandakaKbn1.Checked, Me.optNaibuTorihikiKbn1.Checked, komonsakiNaibuID, allDelete)

            If ZaiFwUIUtil.IsMultiUserEnable = True Then
                'マスタ更新
                Dim gwCmm As New ZaiFwCommonLogicGW
                ' In multi-user mode, the update of the TorihikisakiInfo master is reported only
                ' after the merge has returned without an exception.
                gwCmm.SetMasterUpdate(Me.UserContext, ZaiFwConst.UpdateMaster.TorihikisakiInfo)
            End If

            Me.CloseProgress()

            '処理が終了しました。
            UIUtil.ShowMessage(Me.UserContext, "Zai_Inf_ShoriEnd")
            ' Close raises the Closing handler, which saves the current client list.
            Me.Close()

        Catch ex As Exception
            ' Lock-related SQL errors get a wait message; any other exception gets the generic F10
            ' error dialog.
            KaishiException(ex)
        Finally
            ' An empty month list is sent to release this user's reservation. This runs on
            ' success, on any early Exit Sub taken after the reservation, and on exceptions.
            Me.CloseProgress()
            If isCheckZaimuMenuConvert = True Then
                Dim gwCmm As New ZaiFwCommonLogicGW
                gwCmm.UpdateGetsujiSelecterData(Me.UserContext, New List(Of Integer))
            End If
        End Try

    End Sub

    ''' <summary>
    ''' F12:終了実行処理
    ''' </summary>
    ''' <remarks>フォームを閉じる</remarks>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            If uclBaseFunction.F12Enabled = False Then Exit Sub

            ' Closing through Close raises the Closing handler, so the list is saved just as it is
            ' when closing with F10.
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了実行時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary> 
    ''' SF6:明細前進実行処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try
            If uclBaseFunction.SF6Enabled = False Then Exit Sub

            ' PageScroll(True) pages the client grid forward; SF7 calls the same method with False
            ' to page back.
            Me.dgdCmmKomonsakiInfo.Controller.PageScroll(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF6:明細前進実行時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF7:明細後退実行処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try
            If uclBaseFunction.SF7Enabled = False Then Exit Sub

            Me.dgdCmmKomonsakiInfo.Controller.PageScroll(False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF7:明細後退実行時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF12:全終了実行処理
    ''' </summary>
    ''' <remarks>会計情報メニューに遷移する</remarks>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            If uclBaseFunction.SF12Enabled = False Then Exit Sub

            ' Closes every form through FormController, not only this one.
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了実行時に例外が発生しました。", ex)
        End Try
    End Sub

#Region "メソッド"
    ''' <summary>
    ''' NaibuIDs of the listed clients in table order. SetKomonsakiList rebuilds it and leaves it
    ''' Nothing for an empty list. F10, GetDenpyoNoReset and the selection dialog all read it.
    ''' </summary>
    Private komonsakiNaibuID As Integer()

    ''' <summary>
    ''' SheetEx
    ''' </summary>
    ''' <remarks></remarks>
    Private shtShiwakeList As JalnorexSheetEx
    
    ''' <summary>
    ''' SheetEx
    ''' </summary>
    ''' <remarks></remarks>
    Private shtShiwakeListTotal As JalnorexSheetEx

    ''' <summary>
    ''' 顧問先CellMultiRowSheetに表示する
    ''' </summary>
    ''' <param name="displayRow">先頭に表示する行番号</param>
    Private Sub SetKomonsakiList(Optional ByVal displayRow As Integer = 0)

        ' Redraw stays off during the rebind and is turned back on at the end. If an exception
        ' escapes, the callers turn it back on themselves.
        Me.dgdCmmKomonsakiInfo.Redraw = False

        ' The grid is rebound to the current table's DefaultView each time, which is needed after
        ' the property setter has swapped in a new table.
        Me.dgdCmmKomonsakiInfo.DataBindingMode = CType(1, GrapeCity.Win.ElTabelle.DataBindingMode)
        Me.dgdCmmKomonsakiInfo.DataSource = Me.KomonsakiInfoData.M_CmmKomonsakiInfo.DefaultView

        Me.dgdCmmKomonsakiInfo.Controller.InitCell()

        Dim komonsakiNaibuIDList() As Integer

        ' For an empty list, the grid row count is set to 0 and SetShiwakeList is called with no
        ' ID. That clears the detail sheet and writes 0 into its count column.
        If Me.KomonsakiInfoData.M_CmmKomonsakiInfo.Count = 0 Then

            Me.dgdCmmKomonsakiInfo.MaxMRows = 0

            Me.SetShiwakeList()

        Else

            ' Fills the period column for every grid row before a row is made active.
            Me.SetJigyoNendo()

            ' A displayRow past the last row, as happens after deleting the last row, falls back
            ' to the grid's current active row.
            If Me.dgdCmmKomonsakiInfo.MaxMRows - 1 < displayRow Then
                displayRow = Me.dgdCmmKomonsakiInfo.ActivePosition.MRow
            End If

            Me.dgdCmmKomonsakiInfo.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(displayRow, 0, 0)

            ' The detail sheet always follows the row that has just been made active.
            Me.SetShiwakeList(KomonsakiInfoData.M_CmmKomonsakiInfo.Item(displayRow).NaibuID)

            '顧問先一覧に表示されている仕訳伝票の内部IDを取得：取得した内部IDをShiwakeSheetに渡す
            ReDim komonsakiNaibuIDList((Me.KomonsakiInfoData.M_CmmKomonsakiInfo.Count - 1))

            For i As Integer = 0 To Me.KomonsakiInfoData.M_CmmKomonsakiInfo.Count - 1

                komonsakiNaibuIDList(i) = Me.KomonsakiInfoData.M_CmmKomonsakiInfo.Item(i).NaibuID

            Next

        End If

        ' Totals are recomputed from every listed client on each list change, whether the list is
        ' empty or not.
        Me.SetShiwakeListTotal()

        ' In the empty case the local array was never ReDim'd, so Nothing is stored. That is what
        ' F10's "no client" check relies on.
        Me.komonsakiNaibuID = komonsakiNaibuIDList

        Me.dgdCmmKomonsakiInfo.Redraw = True

    End Sub

    ''' <summary>
    ''' Writes each client's business-year range into column 2 of its grid row. The format
    ''' right-aligns year, month and day in width 2, so year 5, month 4, day 1 become " 5. 4. 1"
    ''' after the era symbol, and the two dates are joined with "～".
    ''' </summary>
    Private Sub SetJigyoNendo()
        'JpnDateにDateUtilを使うことで、日付を和暦に変換する
        Dim JpnDate As New DateUtil
        Dim fromJpnEra As JapaneseEra = New JapaneseEra
        Dim toJpnEra As JapaneseEra = New JapaneseEra

        '日付を和暦に変換した結果（開始年度～終了年度）を格納する変数
        Dim uclNendo As GrapeCity.Win.ElTabelle.MPosition
        Dim strFromNendo As String = String.Empty
        Dim strToNendo As String = String.Empty

        '事業年度開始日,事業年度終了日をセットする
        For index As Integer = 0 To Me.dgdCmmKomonsakiInfo.MaxMRows - 1

            ' The grid position is recreated for each row, using the same column for every row.
            uclNendo = New GrapeCity.Win.ElTabelle.MPosition(index, 2, 0)

            '開始年度
            fromJpnEra = JpnDate.ToJapaneseEra(Me.KomonsakiInfoData.M_CmmKomonsakiInfo.Item(index).FromJigyoNendo)
            strFromNendo = String.Format("{0}{1,2}.{2,2}.{3,2}", fromJpnEra.Symbol, fromJpnEra.Year, fromJpnEra.Month, fromJpnEra.Day)

            '終了年度
            toJpnEra = JpnDate.ToJapaneseEra(Me.KomonsakiInfoData.M_CmmKomonsakiInfo.Item(index).ToJigyoNendo)
            strToNendo = String.Format("{0}{1,2}.{2,2}.{3,2}", toJpnEra.Symbol, toJpnEra.Year, toJpnEra.Month, toJpnEra.Day)

            If strFromNendo.Equals(String.Empty) = False AndAlso strToNendo.Equals(String.Empty) = False Then

                Me.dgdCmmKomonsakiInfo.SetDBValue(uclNendo, strFromNendo & "～" & strToNendo, False, False, "オーバーフローが発生しました。")

            End If

        Next
    End Sub

    ''' <summary>
    ''' 仕訳一覧スプレッドの列
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum ShiwakeListColumn As Integer
        ''' <summary>
        ''' Column indexes used as the first argument of the Position(column, row) constructors in
        ''' both journal sheets.
        ''' </summary>
        NenGetsu = 1
        ShiwakeMaisu = 2
    End Enum

    ''' <summary>
    ''' 仕訳一覧に表示
    ''' </summary>
    Private Sub SetShiwakeList(Optional ByVal naibuID As Integer = -1)
        ' Clears every row and then, when an ID is given, points the sheet's host control at that
        ' client. With an ID the count cells are cleared to DBNull; without one they are set to 0.
        ' The year-month cells are always cleared.
        Me.shtShiwakeList.Redraw = False

        '一旦全ての中身をクリア
        Dim uclCell1 As GrapeCity.Win.ElTabelle.Position
        Dim uclCell2 As GrapeCity.Win.ElTabelle.Position
        Dim uclCellColor As System.Drawing.Color = Color.Empty

        For dgRow As Integer = 0 To Me.shtShiwakeList.MaxRows - 1
            uclCell1 = New GrapeCity.Win.ElTabelle.Position(ShiwakeListColumn.NenGetsu, dgRow)
            uclCell2 = New GrapeCity.Win.ElTabelle.Position(ShiwakeListColumn.ShiwakeMaisu, dgRow)
            '仕訳伝票年月をクリア
            shtShiwakeList.SetDBValue(uclCell1, DBNull.Value, False, False, "オーバーフローが発生しました。")
            '仕訳伝票枚数をクリア
            If naibuID <> -1 Then
                shtShiwakeList.SetDBValue(uclCell2, DBNull.Value, False, False, "オーバーフローが発生しました。")
            Else
                shtShiwakeList.SetDBValue(uclCell2, 0, False, False, "オーバーフローが発生しました。")
            End If
            '仕訳一覧の枠の背景色をクリア
            Me.shtShiwakeList(ShiwakeListColumn.NenGetsu, dgRow).BackColor = uclCellColor
            Me.shtShiwakeList(ShiwakeListColumn.ShiwakeMaisu, dgRow).BackColor = uclCellColor
        Next
        '顧問先を指定
        If naibuID <> -1 Then
            ' The listed client's own user context is built and given to the sheet's host control,
            ' so the sheet shows that client and not the logged-in one.
            uclShiwakeList.ChangeKomonsakiGuide(ZaiFwUIUtil.GetUserContextByKomonsakiNaibuID(Me.UserContext, naibuID))
        End If

        Me.shtShiwakeList.Redraw = True

    End Sub

    ''' <summary>
    ''' 顧問先仕訳一覧スプレッドのクリア後、仕訳伝票数を表示する
    ''' </summary>
    Private Sub SetShiwakeListTotal()
        ' A hidden frmZaiFwInnerShiwakeGuide acts as a per-client loader. For each listed client
        ' it loads that client's guide data and adds each month's ShiwakeCount into the matching
        ' year-month row of the total sheet. The temporary form is disposed at the end.
        Dim uclCell1 As GrapeCity.Win.ElTabelle.Position
        Dim uclCell2 As GrapeCity.Win.ElTabelle.Position
        Dim userC As UserContextData
        Dim tempShiwakeListTotal As New frmZaiFwInnerShiwakeGuide

        Me.shtShiwakeListTotal.Redraw = False

        ' Set once, before any ChangeKomonsakiGuide call on the temporary guide.
        tempShiwakeListTotal.ShowYokki = True

        '一旦全ての中身をクリア
        For dgRow As Integer = 0 To Me.shtShiwakeListTotal.MaxRows - 1

            uclCell1 = New GrapeCity.Win.ElTabelle.Position(ShiwakeListColumn.NenGetsu, dgRow)
            uclCell2 = New GrapeCity.Win.ElTabelle.Position(ShiwakeListColumn.ShiwakeMaisu, dgRow)
            ' Rows with no year-month get DBNull in the count cell; all other rows are reset to 0
            ' so the sums below start from zero. The year-month cells themselves are left
            ' untouched.
            If NullReplace.NStr(Me.shtShiwakeListTotal.GetDBValue(uclCell1)).Equals(String.Empty) Then
                '仕訳伝票枚数をクリア
                shtShiwakeListTotal.SetDBValue(uclCell2, DBNull.Value, False, False, "オーバーフローが発生しました。")

            Else
                shtShiwakeListTotal.SetDBValue(uclCell2, 0, False, False, "オーバーフローが発生しました。")

            End If

        Next
        '顧問先一覧スプレッドの行数分処理を繰り返す
        For Each komonsakiInfoRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow In Me.KomonsakiInfoData.M_CmmKomonsakiInfo

            ' Each client's guide is loaded under that client's own user context.
            userC = ZaiFwUIUtil.GetUserContextByKomonsakiNaibuID(Me.UserContext, komonsakiInfoRow.NaibuID)

            tempShiwakeListTotal.ChangeKomonsakiGuide(userC)

            '表示中の仕訳伝票スプレッドの行数分処理を繰り返す
            For dgRow As Integer = 0 To Me.shtShiwakeListTotal.MaxRows - 1
                uclCell1 = New GrapeCity.Win.ElTabelle.Position(ShiwakeListColumn.NenGetsu, dgRow)

                '表示中の年月と、取得した年月が一致
                For GuideTmp As Integer = 0 To tempShiwakeListTotal.GuideData.Length - 1
                    ' Rows are matched by the year-month text, and only the first matching guide
                    ' entry is added. Two clients with 3 and 5 vouchers in a row's month give 0 +
                    ' 3 = 3, then 3 + 5 = 8.
                    If tempShiwakeListTotal.GuideData(GuideTmp).NenGetsu.Equals(NullReplace.NStr(Me.shtShiwakeListTotal.GetDBValue(uclCell1))) Then
                        uclCell2 = New GrapeCity.Win.ElTabelle.Position(ShiwakeListColumn.ShiwakeMaisu, dgRow)

                        '仕訳伝票枚数(合計)を加算
                        shtShiwakeListTotal.SetDBValue(uclCell2, NullReplace.NInt(Me.shtShiwakeListTotal.GetDBValue(uclCell2)) + tempShiwakeListTotal.GuideData(GuideTmp).ShiwakeCount, False, False, "オーバーフローが発生しました。")

                        Exit For
                    End If

                Next

            Next

        Next

        Me.shtShiwakeListTotal.Redraw = True

        ' The temporary guide form is used only as a data source here and is disposed once the
        ' totals are written.
        tempShiwakeListTotal.Dispose()

    End Sub

    ''' <summary>
    ''' 処理開始時のエラーチェック
    ''' </summary>
    ''' <returns>チェックOKならTrue</returns>
    Private Function IsValidHonshitenGappei(ByVal kiKbn As Integer) As Boolean

        ' The checks run in a fixed order, and the first failure stops everything. It closes
        ' progress, marks the month control where one is involved, shows a message and returns
        ' False. The month checks come first, then a loop over the listed clients.
        Dim gwHonshiten As New ZaiSpHonshitenBusinessLogicGW
        Dim gwTsukisuCalc As New ZaiFwTsukisuCalcLogicGW
        Dim isFromTsukiInputOK As Boolean
        Dim IsToTsukiInputOk As Boolean

        'ロジックGW・データセット作成
        Dim FwkBasicInfoGw As New ZaiFwBasicInfoLogicGW
        Dim excgw As New FwkExclusionLogicGW
        Dim resultData As New ExclusionResultData
        Dim exclusionParam As New ExclusionResultData.ExclusionParameters

        Dim gwConvert As New ZaiFwDataConvertLogicGW

        Dim fromTsuki As Integer
        Dim toTsuki As Integer
        Dim honshiBumonGw As ZaiFwBumonLogicGW
        Dim bumonData As CmmZaiKomonsakiBumonInfoData

        '(1) - ① ＦＲＯＭの所属月は、入力済みの月であること。
        If Me.uclFromMonth.DBValue Is DBNull.Value Then
            Me.CloseProgress()
            '所属月を入力して下さい。
            Me.uclFromMonth.SetError()
            '所属月が不正です。
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni")
            Me.uclFromMonth.Focus()
            Return False
        Else
            ' The From month must pass HasShiwakeTsukiInputCheck for the chosen term; only then is
            ' the error mark cleared below.
            fromTsuki = CInt(Me.uclFromMonth.Value)

            '入力済みの月かチェックする
            isFromTsukiInputOK = gwTsukisuCalc.HasShiwakeTsukiInputCheck(Me.UserContext, kiKbn, fromTsuki)

            If isFromTsukiInputOK = False Then
                Me.CloseProgress()
                Me.uclFromMonth.SetError()
                '所属月が不正です。
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni")
                Me.uclFromMonth.Focus()
                Return False
            End If
        End If

        ' The error mark is cleared only once From has passed both checks, so a failed month stays
        ' marked until it is corrected.
        If Me.uclFromMonth.IsError = True Then
            Me.uclFromMonth.ClearError()
        End If

        '(1) - ② ＴＯの所属月は、入力済みの月であること。
        If Me.uclToMonth.DBValue Is DBNull.Value Then
            Me.CloseProgress()
            Me.uclToMonth.SetError()
            '所属月が不正です。
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni")
            Me.uclToMonth.Focus()
            Return False
        Else
            toTsuki = CInt(Me.uclToMonth.Value)

            '入力済みの月かチェックする
            IsToTsukiInputOk = gwTsukisuCalc.HasShiwakeTsukiInputCheck(Me.UserContext, kiKbn, toTsuki)

            If IsToTsukiInputOk = False Then
                Me.CloseProgress()
                Me.uclToMonth.SetError()
                '所属月が不正です。
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni")
                Me.uclToMonth.Focus()
                Return False
            End If
        End If

        'Fromより過去のToが選択された場合エラー
        If Me.uclToMonth.GetTsukisu < Me.uclFromMonth.GetTsukisu Then
            ' The pickers' GetTsukisu values are compared, not their raw values, so a From order
            ' of 5 with a To order of 3 fails.
            Me.CloseProgress()
            Me.uclToMonth.SetError()
            ' 0175 期首よりも期末が過去になっています。
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver")
            Me.uclToMonth.Focus()
            Return False
        End If

        If Me.uclToMonth.IsError = True Then
            Me.uclToMonth.ClearError()
        End If

        '(2) - ② ＦＲＯＭとＴＯの間に確定月が存在しないこと。
        Dim zaiTsukisuData As CZaiTsukisuData
        ' The term's month rows are filtered to the chosen range, and each row's Tsuki is tested
        ' with IsKakuteiTsuki. A single confirmed month stops the merge.
        zaiTsukisuData = gwTsukisuCalc.GetTsukiInfo(Me.UserContext, kiKbn)
        ' For orders 3 to 5 the filter is "3 <= Tsukisu AND Tsukisu <= 5", inclusive at both ends.
        Dim filter As String = String.Format("{0} <= Tsukisu AND Tsukisu <= {1}", Me.uclFromMonth.GetTsukisu, Me.uclToMonth.GetTsukisu)
        Dim zaiTsukisuList As CZaiTsukisuData.C_ZaiTsukisuRow() = CType(zaiTsukisuData.C_ZaiTsukisu.Select(filter), CZaiTsukisuData.C_ZaiTsukisuRow())
        For Each zaiTsukisuRow As CZaiTsukisuData.C_ZaiTsukisuRow In zaiTsukisuList
            If gwTsukisuCalc.IsKakuteiTsuki(Me.UserContext, kiKbn, zaiTsukisuRow.Tsuki) = True Then
                Me.CloseProgress()
                'FROM月からTO月までの間に確定月が存在します。処理を終了できません。
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_ShiwakeKakuteiTsuki")
                Return False
            End If
        Next zaiTsukisuRow

        'ログインユーザの末日を取得
        Dim loginShimebiDay As Date = gwTsukisuCalc.GetShimebiDateByUserContext(Me.UserContext)
        '末締めかどうか
        Dim isLastDay As Boolean
        ' Adding one day changes the month only from a month's last day. The 31st of a 31-day
        ' month rolls into the next month and gives True; the 20th rolls to the 21st and gives
        ' False.
        If loginShimebiDay.AddDays(1).Month <> loginShimebiDay.Month Then
            isLastDay = True
        Else
            isLastDay = False
        End If

        'FROMとTOの所属月の開始日、終了日を設定。財務開始時、初めての処理の場合、既存データがないため開始日、終了日でロックをとるよう変更する。
        Dim fromTsukiStartDate As Date = gwTsukisuCalc.GetTsukiFromDateDBLess(Me.UserContext,
                                                                            kiKbn, fromTsuki, Me.BasicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki)

        ' The DBLess variants take the logged-in client's ShiwakeInputKaishiTsuki. The two dates
        ' are used later in the branch code-usage check.
        Dim toTsukiEndDate As Date = gwTsukisuCalc.GetTsukiToDateDBLess(Me.UserContext,
                                                                        kiKbn, toTsuki, Me.BasicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki)

        '仮決定科目フラグ     0:含まない 1:含む 2:のみ
        Dim committedkamokuFlg As String = "0"
        ' From not 13 with To 13 gives "1", both 13 gives "2", and every other pair keeps "0". For
        ' example, From 10 with To 13 gives "1".
        If Not fromTsuki = 13 AndAlso toTsuki = 13 Then
            committedkamokuFlg = "1"
        ElseIf fromTsuki = 13 AndAlso toTsuki = 13 Then
            committedkamokuFlg = "2"
        End If

        '(3)科目一覧のTP_BumonID、TI_BumonIDのエラーチェック
        honshiBumonGw = New ZaiFwBumonLogicGW

        ' Fetched once per validation for the project check. IsBumonNotErr may append rows to it,
        ' so later clients in the same loop are checked against those added rows too.
        bumonData = honshiBumonGw.GetKomonsakiBumonInfo(Me.UserContext)

        ' Every listed client must pass all of the checks below. The loop stops at the first
        ' client and the first check that fails.
        For Each KomonsakiInfoRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow In Me.KomonsakiInfoData.M_CmmKomonsakiInfo

            ' Looks up this client's rows for the current subsystem with the use flag set. An
            ' empty result stops the merge, and row 0 is used later for the business-year check.
            Dim condition As String = String.Format("JimushoID = '{0}' AND NaibuID = {1} AND SubSystemID = '{2}' AND SubSystemUseFlg = True",
                               KomonsakiInfoRow.JimushoID, KomonsakiInfoRow.NaibuID, Me.UserContext.SubSystemID)
            '処理制御区分マスタのSubSystemUseFlgがTrueの行を検索
            Dim useSubSystemRow As CmmKomonsakiShoriKbnData.M_CmmKomonsakiShoriKbnRow() = CType(Me.KomonsakiShoriKbnData.M_CmmKomonsakiShoriKbn.Select(condition), CmmKomonsakiShoriKbnData.M_CmmKomonsakiShoriKbnRow())

            '顧問先に財務サブシステムが設定されていない場合（処理制御区分マスタにSubSystemUseFlgがTrueの行がない場合）
            If useSubSystemRow.Length = 0 Then

                Me.CloseProgress()
                '顧問先コード「」に対して、本所又は支所が財務システムを使用していません。処理を終了します。　41   
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_HonshitenZaimuShiyo", "KomonsakiID", KomonsakiInfoRow.KomonsakiID)
                Return False
            End If

            '顧問先別ユーザコンテキスト
            Dim komonsakiInfoUserContext As UserContextData = ZaiFwUIUtil.GetUserContextByKomonsakiNaibuID(Me.UserContext, KomonsakiInfoRow.NaibuID)

            Dim KomonsakiInfoBasicData As Fw.Data.ZaiBasicInfoData

            ' The client's basic info is loaded under the client's own context, and its row 0 is
            ' compared with the logged-in client's row 0.
            KomonsakiInfoBasicData = FwkBasicInfoGw.GetBasicInfoData(komonsakiInfoUserContext)

            Dim data As Fw.Data.ZaiBasicInfoData.M_ZaiBasicInfoRow = KomonsakiInfoBasicData.M_ZaiBasicInfo(0)

            ' Any result other than 0 from CheckZaimuMenuConvert stops the merge. The resource
            ' message receives the client code and a line break.
            If gwConvert.CheckZaimuMenuConvert(Me.UserContext, KomonsakiInfoBasicData) <> 0 Then
                Me.CloseProgress()
                ''顧問先コード「{0}」について、マスター変換がまだ行われていません。{1}メニューからマスター変換の処理を行ってください。
                UIUtil.ShowErrorMessage(String.Format(My.Resources.frmZaiSpHonshiten_UnConvert, KomonsakiInfoRow.KomonsakiID, vbCrLf), MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If

            '①科目体系ID TK_KamokuTaikeiIDが同じになっていること 本所//支所
            If Me.BasicInfoData.M_ZaiBasicInfo(0).KamokuTaikeiID <> data.KamokuTaikeiID Then
                Me.CloseProgress()
                '顧問先コード「」について、本所と支所で科目体系が異なっています。処理を終了します。 44
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_HonshitenKamokuTaikei", "KomonsakiID", KomonsakiInfoRow.KomonsakiID)
                Return False
            End If

            '②部門管理使用 BM_BumonKanriShiyoKbn が同じになっていること//本所部門、共通日計(TP:共通）の部門があること
            '前提 財務データ変換が行われていること
            If Me.BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn = True Then
                ' Department usage is compared only when the logged-in client uses departments, so
                ' a branch that differs is accepted if the logged-in client does not. Project
                ' usage is compared next in both directions.
                If Me.BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn <> data.BumonKanriShiyoKbn Then
                    Me.CloseProgress()
                    ''顧問先コード「」について、本所と支所で部門管理マスタの使用が異なっています。処理を終了します。 45
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_HonshitenBumonShiyo", "KomonsakiID", KomonsakiInfoRow.KomonsakiID)
                    Return False
                End If
            End If

            '③ プロジェクト管理使用：PM_ProjectKanriShiyoKbn　が同じになっていること //本所共通部門、共通日計(TI:共通）の部門があること
            '前提 財務データ変換が行われていること
            If Me.BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn <> data.ProjectKanriShiyoKbn Then
                Me.CloseProgress()
                'プロジェクトマスタ
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_HonshitenProjectShiyo", "KomonsakiID", KomonsakiInfoRow.KomonsakiID)
                Return False
            End If

            '④部門マスタチェック
            If Me.BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn = True Then
                ' The department check runs against the logged-in client's department table and
                ' only reads it.
                If IsBumonNotErr(komonsakiInfoUserContext, gwHonshiten, True, KomonsakiInfoRow, Me.BumonInfoData) = False Then
                    Return False
                End If
            End If

            '⑤プロジェクトマスタチェック

            If Me.BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn = True Then
                ' The project check runs against bumonData, which IsBumonNotErr may add rows to.
                If IsBumonNotErr(komonsakiInfoUserContext, gwHonshiten, False, KomonsakiInfoRow, bumonData) = False Then
                    Return False
                End If
            End If

            '⑥ 本所と支所の締日チェック
            '__前提 財務データ変換が行われていること
            If isLastDay = True Then ' 末締めの場合
                ' The branch's closing date is computed from its own year, month and day. If the
                ' next day falls in the same month, the branch does not close at month end, so its
                ' ShimebiDay must equal the logged-in one. If the branch also closes at month end,
                ' the day values are not compared.
                Dim shimeGetsuMatsu As Date = gwTsukisuCalc.GetShimebiDate(komonsakiInfoUserContext, KomonsakiInfoRow.FromJigyoNendo, KomonsakiInfoRow.ShimebiMonth, KomonsakiInfoRow.ShimebiDay)

                Dim shimeDayMatsu As Date = shimeGetsuMatsu.AddDays(1)

                If shimeDayMatsu.Month = shimeGetsuMatsu.Month Then
                    If Me.UserContext.Komonsaki.ShimebiDay <> KomonsakiInfoRow.ShimebiDay Then
                        Me.CloseProgress()
                        UIUtil.ShowMessage(Me.UserContext, "Zai_Err_HonshitenShimebi", "KomonsakiID", KomonsakiInfoRow.KomonsakiID)
                        Return False
                    End If
                End If

            Else
                '末締め以外の場合
                If Me.UserContext.Komonsaki.ShimebiDay <> KomonsakiInfoRow.ShimebiDay Then
                    ' When the logged-in client does not close at month end, the closing days must
                    ' match exactly.
                    Me.CloseProgress()
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_HonshitenShimebi", "KomonsakiID", KomonsakiInfoRow.KomonsakiID)
                    Return False
                End If
            End If

            '⑦事業年度 FromJigyoNendo ～ToJigyoNendoの範囲がJMから総務TMの範囲よりも
            '広くないこと
            Dim condition1 As String = String.Format("JimushoID = '{0}' AND NaibuID = {1} AND SubSystemID = '{2}' AND SubSystemUseFlg = True",
                                           Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, Me.UserContext.SubSystemID)
            '処理制御区分マスタのSubSystemUseFlgがTrueの行を検索
            Dim useSubSystemRow1 As CmmKomonsakiShoriKbnData.M_CmmKomonsakiShoriKbnRow() = CType(Me.KomonsakiShoriKbnData.M_CmmKomonsakiShoriKbn.Select(condition1), CmmKomonsakiShoriKbnData.M_CmmKomonsakiShoriKbnRow())

            ' The logged-in client's business-year range must contain the branch's range. The
            ' merge stops if the logged-in From is later than the branch From, or if the branch To
            ' is later than the logged-in To.
            If useSubSystemRow1(0).FromJigyoNendo > useSubSystemRow(0).FromJigyoNendo OrElse useSubSystemRow(0).ToJigyoNendo > useSubSystemRow1(0).ToJigyoNendo Then
                Me.CloseProgress()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_HonshitenJigyoNendo", "KomonsakiID", KomonsakiInfoRow.KomonsakiID)
                Return False
            End If

            '⑧ 支所顧問先で使用しているコードが、所属月(自)～所属月(至)の期間に合併先で使用状態となっていること。
            Dim message As String = gwHonshiten.GetBranchUsedCodeExists(Me.UserContext, KomonsakiInfoRow.NaibuID, fromTsukiStartDate, toTsukiEndDate, committedkamokuFlg)
            ' Any non-empty text returned by GetBranchUsedCodeExists stops the merge, and that
            ' text is shown in the message. The dates and the flag come from before the loop.
            If Not message.Equals(String.Empty) Then
                Me.CloseProgress()
                ''顧問先コード「」について、{0}にて、合併先でコードが未使用となっています。処理を終了します。
                UIUtil.ShowErrorMessage(String.Format(My.Resources.frmZaiSpHonshiten_NoCodeForUnusedKamoku, KomonsakiInfoRow.KomonsakiID, message), MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If

            '各顧問先を使用している業務メニューチェック
            '処理制御区分マスタで使用中の全てのサブシステムについて排他チェックを行う
            exclusionParam = resultData.SetExclusionParameter(exclusionParam, komonsakiInfoUserContext)
            ' Unlike the earlier lookups, this one does not filter on SubSystemID, so every
            ' subsystem the client uses gets a Medium-level exclusion check. The first one that
            ' fails stops the merge.
            Dim condition2 As String = String.Format("JimushoID = '{0}' AND NaibuID = {1} AND SubSystemUseFlg = True", KomonsakiInfoRow.JimushoID, KomonsakiInfoRow.NaibuID)
            Dim useSubSystemRow2 As CmmKomonsakiShoriKbnData.M_CmmKomonsakiShoriKbnRow() = CType(Me.KomonsakiShoriKbnData.M_CmmKomonsakiShoriKbn.Select(condition2), CmmKomonsakiShoriKbnData.M_CmmKomonsakiShoriKbnRow())

            For Each shoriRow As CmmKomonsakiShoriKbnData.M_CmmKomonsakiShoriKbnRow In useSubSystemRow2
                exclusionParam.SubSystemID = shoriRow.SubSystemID
                resultData = excgw.ExclusionCheck(komonsakiInfoUserContext, exclusionParam, ExclusionResultData.ExclusionLevel.Medium, False)
                If resultData.CheckResult = False Then
                    Me.CloseProgress()
                    '顧問先コード「」について、{0}にて、処理中の画面があるため、処理を終了します。
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_HonshitenKomonsakiUse", "KomonsakiID", KomonsakiInfoRow.KomonsakiID)
                    Return False
                End If
            Next

        Next

        ' Reached only after every listed client has passed every check.
        Return True

    End Function


    ''' <summary>
    ''' Adds keyboard navigation around the client grid. Tab or Enter on either internal-trade radio
    ''' enters the grid at its first row, or skips the grid when it is empty. On btnAdd, Enter moves
    ''' forward, and Shift+Tab or Shift+Enter moves back into the grid at its last row. All other
    ''' keys go to the base class.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        If Me.ActiveControl Is Me.optNaibuTorihikiKbn0 OrElse Me.ActiveControl Is Me.optNaibuTorihikiKbn1 Then

            If (keyData = Windows.Forms.Keys.Tab OrElse keyData = Windows.Forms.Keys.Enter) Then

                If Me.dgdCmmKomonsakiInfo.MaxMRows = 0 Then

                    ' When the grid is empty, the search starts from the grid itself, so focus
                    ' moves past it.
                    Me.SelectNextControl(Me.dgdCmmKomonsakiInfo, True, True, True, True)

                Else

                    ' The first row is made active, then focus moves forward from the radio
                    ' button.
                    Me.dgdCmmKomonsakiInfo.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)

                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

                End If

            Else

                Return MyBase.ProcessDialogKey(keyData)

            End If


        ElseIf Me.ActiveControl Is Me.btnAdd Then

            If keyData = Windows.Forms.Keys.Enter Then

                Me.SelectNextControl(Me.btnAdd, True, True, True, True)

            ElseIf keyData = (Windows.Forms.Keys.Shift Or Windows.Forms.Keys.Tab) OrElse keyData = (Windows.Forms.Keys.Shift Or Windows.Forms.Keys.Enter) Then

                If Me.dgdCmmKomonsakiInfo.MaxMRows = 0 Then

                    Me.SelectNextControl(Me.dgdCmmKomonsakiInfo, False, True, True, True)

                Else

                    ' The last row is made active, so backing into the grid lands at the end of
                    ' the list.
                    Me.dgdCmmKomonsakiInfo.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(Me.dgdCmmKomonsakiInfo.MaxMRows - 1, 0, 0)

                    Me.SelectNextControl(Me.ActiveControl, False, True, True, True)

                End If

            Else

                Return MyBase.ProcessDialogKey(keyData)

            End If

        Else

            Return MyBase.ProcessDialogKey(keyData)

        End If

        ' Returning True marks the key as handled, so default dialog-key processing does not run
        ' as well.
        Return True

    End Function

    Private Sub KaishiException(ByVal ex As Exception)

        ' GetBaseException gives the innermost exception. Only a SqlException with one of the two
        ' numbers tested here gets the wait message. Any other exception, including other SQL
        ' errors, gets the generic dialog.
        Dim sqlEx As SqlException = TryCast(ex.GetBaseException(), SqlException)

        'ロック持ちの人がいる時の処理
        If sqlEx IsNot Nothing AndAlso
           (sqlEx.Number = -2 OrElse sqlEx.Number = 1205) Then
            Me.CloseProgress()
            'ほかの人が行っている処理があります。終了するまでしばらくお待ちください
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_WriteWaitShiwakeShori", "Shori",
                           Me.uclBaseFunction.F10KeyText)
            Exit Sub

        Else
            UIUtil.ShowErrorMessage("F10:開始実行時に例外が発生しました。", ex)

        End If

    End Sub

    ''' <summary>
    ''' 番号リセット仕訳伝票件数取得
    ''' </summary>
    Private Function GetDenpyoNoReset(ByVal kiKbn As Integer, ByVal fromMonth As Integer, ByVal toMonth As Integer, ByVal torihikiKbn As Boolean) As Integer

        ' Turns the month range into dates with GetTsukiFromDate and GetTsukiToDate, not the
        ' DBLess variants used in validation. It then asks the gateway how many reset-numbered
        ' vouchers the listed clients have. F10 treats any count above zero as needing the
        ' renumbering question.
        Dim gw As ZaiSpHonshitenBusinessLogicGW = New ZaiSpHonshitenBusinessLogicGW
        Dim tsukiGw As ZaiFwTsukisuCalcLogicGW = New ZaiFwTsukisuCalcLogicGW
        Dim fwDateBeforeFrom As Date
        Dim fwDateAfterTo As Date
        Dim resetCount As Integer

        fwDateBeforeFrom = tsukiGw.GetTsukiFromDate(Me.UserContext, kiKbn, fromMonth)

        fwDateAfterTo = tsukiGw.GetTsukiToDate(Me.UserContext, kiKbn, toMonth)

        resetCount = gw.GetShiwakeNoResetCount(Me.UserContext, Me.komonsakiNaibuID, fwDateBeforeFrom, fwDateAfterTo, fromMonth, toMonth, torihikiKbn)

        gw = Nothing
        tsukiGw = Nothing

        Return resetCount

    End Function

    ''' <summary>
    ''' Loads the branch's department info under the branch's context and checks it against a
    ''' reference table. In department mode, a branch code with no reference row of the same code
    ''' and kind is an error. In project mode, a branch code already in the reference table under a
    ''' different kind is an error. A code missing from the reference table entirely is added to it.
    ''' </summary>
    Private Function IsBumonNotErr(ByVal usercontext As UserContextData,
                                   ByVal gwHonshiten As ZaiSpHonshitenBusinessLogicGW,
                                   ByVal isBumonCheck As Boolean,
                                   ByVal komonRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow,
                                   ByVal CopyBumonInfo As CmmZaiKomonsakiBumonInfoData) As Boolean

        Dim ShitenBumonInfoData As CmmZaiKomonsakiBumonInfoData = CType(gwHonshiten.GetKomonsakiBumonInfoData(usercontext), CmmZaiKomonsakiBumonInfoData)
        Dim ShitenBumonInfo As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow()
        Dim wCondition As String

        If isBumonCheck = True Then
            ' Department mode selects the kinds '0' and '1'; project mode selects '5' and '6'.
            ' With no matching rows the method returns True.
            ShitenBumonInfo = CType(ShitenBumonInfoData.M_CmmZaiKomonsakiBumonInfo.Select("KyotsuhiBumon = '0' OR KyotsuhiBumon = '1'"), CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())
        Else
            ShitenBumonInfo = CType(ShitenBumonInfoData.M_CmmZaiKomonsakiBumonInfo.Select("KyotsuhiBumon = '5' OR KyotsuhiBumon = '6'"), CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())
        End If

        If ShitenBumonInfo.Length <> 0 Then
            Dim HonshiBumonInfo As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow()
            Dim ShitenBumonInfoRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow

            For Each ShitenBumonInfoRow In ShitenBumonInfo
                wCondition = String.Empty
                If isBumonCheck = True Then
                    ' Department mode needs the same code with the same kind. Project mode looks
                    ' for the same code with any other kind.
                    wCondition = String.Format("BumonCode = '{0}' AND KyotsuhiBumon = '{1}'", ShitenBumonInfoRow.BumonCode, ShitenBumonInfoRow.KyotsuhiBumon)
                Else
                    wCondition = String.Format("BumonCode = '{0}' AND KyotsuhiBumon <> '{1}'", ShitenBumonInfoRow.BumonCode, ShitenBumonInfoRow.KyotsuhiBumon)
                End If

                HonshiBumonInfo = CType(CopyBumonInfo.M_CmmZaiKomonsakiBumonInfo.Select(wCondition.ToString, "BumonCode ASC"), CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())

                Dim isErr As Boolean = False

                If isBumonCheck = True Then
                    '部門用 本所と同じマスターが存在するかチェック
                    If HonshiBumonInfo.Length = 0 Then
                        isErr = True
                    End If
                Else
                    '科目一覧の条件にあう内部ＩＤが存在するか
                    Dim HonshiBumonRows As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow()
                    ' Looks the code up regardless of kind, to decide whether the reference table
                    ' has it at all.
                    HonshiBumonRows = CType(CopyBumonInfo.M_CmmZaiKomonsakiBumonInfo.Select("BumonCode ='" & ShitenBumonInfoRow.BumonCode & "'"), CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())
                    If HonshiBumonRows.Length = 0 Then
                        '無い場合は該当行を追加
                        Dim newrow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow

                        newrow = CopyBumonInfo.M_CmmZaiKomonsakiBumonInfo.NewM_CmmZaiKomonsakiBumonInfoRow()
                        newrow.JimushoID = Me.UserContext.JimushoID
                        newrow.NaibuID = Me.UserContext.Komonsaki.NaibuID
                        ' The added row takes the logged-in client's JimushoID and NaibuID, and a
                        ' BumonNaibuID one above the table's current maximum. A maximum of 12
                        ' gives 13.
                        Dim maxBumonNaibuId As Integer = NullReplace.NInt(CopyBumonInfo.M_CmmZaiKomonsakiBumonInfo.Compute("Max(BumonNaibuID)", ""))
                        newrow.BumonNaibuID = maxBumonNaibuId + 1
                        newrow.BumonCode = ShitenBumonInfoRow.BumonCode
                        newrow.KyotsuhiBumon = ShitenBumonInfoRow.KyotsuhiBumon
                        CopyBumonInfo.M_CmmZaiKomonsakiBumonInfo.AddM_CmmZaiKomonsakiBumonInfoRow(newrow)
                    End If

                    '同じコードで区分の異なるマスターが存在する場合
                    If HonshiBumonInfo.Length <> 0 Then
                        isErr = True
                    End If
                End If

                If isErr = True Then
                    Dim wMessageId As String = String.Empty
                    ' The earlier Select allows only these four kinds, so one of the message IDs
                    ' is always chosen.
                    Select Case ShitenBumonInfoRow.KyotsuhiBumon
                        Case "0"    '部門
                            wMessageId = "Zai_Err_HonshitenBumon"
                        Case "1"    '共通日計（部門）
                            wMessageId = "Zai_Err_HonshitenKyotsuhiBumon"
                        Case "5"    'プロジェクト
                            wMessageId = "Zai_Err_HonshitenProject"
                        Case "6"    '関連プロジェクト
                            wMessageId = "Zai_Err_HonshitenKansetsuProject"
                    End Select
                    '顧問先コード「」について、本所と支所で｛部門／共通部門／プロジェクト／関連プロジェクト｝が異なっています。
                    '処理を終了します。 46-49
                    Me.CloseProgress()

                    ' The message receives both the client code and the conflicting department or
                    ' project code.
                    UIUtil.ShowMessage(Me.UserContext, wMessageId, "KomonsakiID", komonRow.KomonsakiID, "BumonCode", ShitenBumonInfoRow.BumonCode)
                    Return False
                End If
            Next
        End If

        Return True

    End Function

#End Region


End Class
