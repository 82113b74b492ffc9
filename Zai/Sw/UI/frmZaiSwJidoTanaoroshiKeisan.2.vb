' Drives the automatic inventory-calculation screen. On load, the form takes the base-class
' exclusion and sets up the grid. FormLoad then asks for the month range through a dialog, and for
' the cost ratio too when the start month is the first month. It fetches logicData and dispData
' through the calculation gateway and fills the text boxes and sheet through SetControl. F2 and F3
' open dialogs that change the cost ratio or product sales account. Each then copies the sheet's
' journal rows into dispData, recomputes dispData with GetDispShohinList, redraws the sheet and
' sets a modified flag. Closing releases the exclusion, and only after a completed load does it
' call FormClose and clear the month-selector data.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Gt.Data
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.Data
Imports System.ComponentModel

Partial Public Class frmZaiSwJidoTanaoroshiKeisan
    Inherits frmZaiFwFormBase


#Region " Variables "

    ' 月数加算ロジック用Gateway
    Private ReadOnly Property TsukisuCalcLogic() As ZaiFwTsukisuCalcLogicGW
        Get
            ' Created on first access and then reused, so every month-count conversion in this
            ' form goes through the same gateway instance.
            If _TsukisuCalcLogic Is Nothing Then
                _TsukisuCalcLogic = New ZaiFwTsukisuCalcLogicGW()
            End If
            Return _TsukisuCalcLogic
        End Get
    End Property

    ' 自動棚卸計算ロジック用Gateway
    Private ReadOnly Property TanaoroshiKeisanLogic() As ZaiSwJidoTanaoroshiKeisanLogicGW
        Get
            ' Created lazily like the month-count gateway, so FormLoad, F2 and F3 all use one
            ' calculation gateway instance.
            If _TanaoroshiKeisanLogic Is Nothing Then
                _TanaoroshiKeisanLogic = New ZaiSwJidoTanaoroshiKeisanLogicGW()
            End If
            Return _TanaoroshiKeisanLogic
        End Get
    End Property

    '========================================================================
    '   メニューからの実行切り替え時に必要な変数
    '========================================================================
    Private Property JidoTanaoroshiKeisanHolder() As ZaiSwJidoTanaoroshiKeisanHolder
        Get
            ' Created lazily and shared with every dialog: month range, cost ratio and product
            ' sales account. Values chosen in one dialog, such as FromShoriMonth, ToShoriMonth,
            ' IsUpdate and ZaiBasicInfo, are read back from this same object.
            If _JidoTanaoroshiKeisanHolder Is Nothing Then
                _JidoTanaoroshiKeisanHolder = New ZaiSwJidoTanaoroshiKeisanHolder()
            End If
            Return _JidoTanaoroshiKeisanHolder
        End Get
        Set(ByVal value As ZaiSwJidoTanaoroshiKeisanHolder)
            _JidoTanaoroshiKeisanHolder = value
        End Set
    End Property

#End Region

#Region " OnLoadイベント関係のメソッド "

    '########################################################################
    '   フォームロードイベント
    '########################################################################
    ''' <summary>
    ''' フォームロードイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwJidoTanaoroshiKeisan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' initEndFlg becomes True only after FormLoad reports success; the Closing handler reads
        ' it to decide whether FormClose runs.
        Try
            initEndFlg = False

            'スーパークラスにカギ取得を依頼
            hasExclusion = SetExclusion()

            ' Grid setup and FormLoad run only when SetExclusion returned True; otherwise the form
            ' is closed straight away.
            If hasExclusion = True Then
                'カギが取れれば
                '㋐タブキーでセル移動を行うための制御
                dgdShohinTanaoroshiKeisan.Controller.IsMoveOnTab = False
                '㋑タブキーでセル内移動を行うための制御
                dgdShohinTanaoroshiKeisan.Controller.IsCellMoveOnTab = False
                '㋒エンターキーでのフォーカス移動を禁止
                dgdShohinTanaoroshiKeisan.Controller.IsFocusMoveOnEnter = False

                ' FormLoad returns False when UseCheck fails or the month dialog is cancelled,
                ' because Exit Function leaves the default False. In those cases initEndFlg stays
                ' False.
                If FormLoad() = True Then
                    initEndFlg = True
                End If
            Else
                '  カギが取れない場合
                MyBase.CloseMe()
            End If

        Catch ex As Exception
            ' An exception here leaves initEndFlg False, so the later Closing handler skips
            ' FormClose.
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region " FormClosing "

    ''' <summary>
    ''' Runs for every close path, including F12, SF12 and CloseMe from a failed or cancelled load.
    ''' </summary>
    Private Sub frmZaiSwJidoTanaoroshiKeisan_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        ' The exclusion is released before the initEndFlg check, so a load that failed or was
        ' cancelled still gives its exclusion back.
        Try
            '変数　カギ状態を率直に渡す
            'これで排他MNGがカギ解放時に排他できているか判断できる
            If hasExclusion = True Then
                'カギを解放
                MyBase.ReleaseExclusion()
            End If

            'エラーありの場合、値保存処理を行わない
            If initEndFlg = False Then
                ' Returning here also skips clearing the month-selector data, which only a
                ' completed load reaches.
                Return
            End If

            ' Reached only when FormLoad finished with True.
            FormClose()

            'ユーザが複数の場合操作レベル設定している月次セレクターのキーを破棄
            If ZaiFwUIUtil.IsMultiUserEnable = True Then
                ' A new common-logic gateway is created just for this call.
                Dim commonLogicGW As New ZaiFwCommonLogicGW()
                ' An empty list is passed with UserContext; per the comment above, this discards
                ' the month-selector keys set for multi-user operation.
                commonLogicGW.UpdateGetsujiSelecterData(UserContext, New List(Of Integer))
            End If

        Catch ex As Exception
            ' The exclusion may already have been released before an exception here, since that
            ' step runs first.
            UIUtil.ShowErrorMessage("画面終了時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "UCLファンクションメソッド"

    ''' <summary>
    ''' F2キー押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F2KeyDown() Handles uclBaseFunction.F2KeyDown

        ' If the sheet has focus, focus is moved to the function bar first. That raises the
        ' sheet's Leave and LeaveCell handlers, which call AllLeave. If AllLeave pulls focus back
        ' to the sheet, the handler stops without opening the dialog.
        Try

            ' Remembers that focus was taken from the sheet, so it can be handed back at the end.
            Dim tmpFocusExecute As Boolean = False

            'フォーカスがシート上にある場合、
            If ActiveControl Is dgdShohinTanaoroshiKeisan Then

                'フォーカスをファンクションに移す
                uclBaseFunction.Focus()

                ' Set before the second check, but that early Exit Sub skips the refocus at the
                ' end because focus is still on the sheet.
                tmpFocusExecute = True

                '再度フォーカスがシート上にある場合、
                If ActiveControl Is dgdShohinTanaoroshiKeisan Then
                    '中断する
                    Exit Sub
                End If
            End If

            'ＷＦ。原価率の設定
            Dim openfrmResult As DialogResult = OpenFrmZaiSwGenkaHiritsuShitei(JidoTanaoroshiKeisanHolder)

            'OKでIsUpdate = True
            If openfrmResult = Windows.Forms.DialogResult.OK And JidoTanaoroshiKeisanHolder.IsUpdate = True Then

                'ホルダーから取得した原価率を基本情報行に設定
                logicData.ZaiBasicInfo.M_ZaiBasicInfo(0).GenkaHiritsu = JidoTanaoroshiKeisanHolder.ZaiBasicInfo.M_ZaiBasicInfo(0).GenkaHiritsu
                ' ZandakaPopup is copied from the current display data into logicData so
                ' GetDispShohinList gets the value now shown.
                logicData.ZandakaPopup = dispData.ZandakaPopup
                '表示内容の更新
                CType(dispData.GesshoShiwakeDenpyo.V_ZaiShiwakeDenpyo(0), DataRow).ItemArray = CType(GetSheetDenpyo(0, dispData.GesshoShiwakeDenpyo.V_ZaiShiwakeDenpyo(0)), DataRow).ItemArray

                ' GetSheetDenpyo reads sheet 1 (month-end) and, in the line above, sheet 0
                ' (month-start). Their whole ItemArray overwrites row 0 of each journal table, so
                ' values typed in the sheet survive the recomputation below.
                CType(dispData.GetsumatsuShiwakeDenpyo.V_ZaiShiwakeDenpyo(0), DataRow).ItemArray = CType(GetSheetDenpyo(1, dispData.GetsumatsuShiwakeDenpyo.V_ZaiShiwakeDenpyo(0)), DataRow).ItemArray
                ' dispData is replaced by the recomputed result for shoriTsukisu, the month count
                ' of the start month set in FormLoad.
                dispData = TanaoroshiKeisanLogic.GetDispShohinList(UserContext, logicData, dispData, shoriTsukisu)
                'テキスト、シート、ボタン、ラベル設定
                dgdShohinTanaoroshiKeisan.Redraw = False
                ' Refills the text boxes and both sheets from the new dispData while sheet
                ' painting is off.
                SetControl()
                ' Focus goes to the confirm button, but the refocus at the end puts it back on the
                ' sheet when the key was pressed there.
                btnBaseAffirmation.Focus()
                'Holder.IsUpdate = Falseにしない。
                '原価率更新フラグ
                genkaHiritsuModifiedFlg = True
                ' Painting is turned back on only after SetControl, so the sheet repaints once
                ' with the new values.
                dgdShohinTanaoroshiKeisan.Redraw = True
            End If

            'フォーカスの処理
            If tmpFocusExecute Then
                ' Runs only when focus was taken from the sheet at the start. It also runs after a
                ' cancelled dialog, so the user stays on the sheet.
                dgdShohinTanaoroshiKeisan.Focus()
            End If

        Catch ex As Exception
            ' The modified flag and display data keep whatever state they reached before the
            ' exception.
            UIUtil.ShowErrorMessage("F2キー押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub


    ''' <summary>
    ''' F3キー押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F3KeyDown() Handles uclBaseFunction.F3KeyDown

        ' Uses the same focus guard as F2: if AllLeave keeps focus on the sheet after the function
        ' bar takes it, no dialog opens.
        Try

            ' Records that focus was taken from the sheet, for the refocus at the end.
            Dim tmpFocusExecute As Boolean = False

            'フォーカスがシート上にある場合、
            If ActiveControl Is dgdShohinTanaoroshiKeisan Then

                'フォーカスをファンクションに移す
                uclBaseFunction.Focus()

                ' Set before the second check; an early exit leaves focus on the sheet anyway.
                tmpFocusExecute = True

                '再度フォーカスがシート上にある場合、
                If ActiveControl Is dgdShohinTanaoroshiKeisan Then
                    '中断する
                    Exit Sub
                End If
            End If

            'ＷＦ。商品売上科目の設定
            Dim openfrmResult As DialogResult = OpenFrmZaiSwShohinUriageKamokuCode(JidoTanaoroshiKeisanHolder)

            'OKでIsUpdate = True
            If openfrmResult = Windows.Forms.DialogResult.OK And JidoTanaoroshiKeisanHolder.IsUpdate = True Then

                'ホルダーから取得した商品売上科目をlogicDataに設定
                logicData.ShohinUriageKamoku = JidoTanaoroshiKeisanHolder.ZaiShohinUriageKamokuInfo
                ' The account data comes from the holder, which FormLoad seeded with the fetched
                ' product sales account before the dialog could change it.
                logicData.ZandakaPopup = dispData.ZandakaPopup

                '表示内容の更新
                CType(dispData.GesshoShiwakeDenpyo.V_ZaiShiwakeDenpyo(0), DataRow).ItemArray = CType(GetSheetDenpyo(0, dispData.GesshoShiwakeDenpyo.V_ZaiShiwakeDenpyo(0)), DataRow).ItemArray
                ' The month-end sheet row (index 1) overwrites row 0 of the month-end journal
                ' table. The line above does the same for month-start (index 0).
                CType(dispData.GetsumatsuShiwakeDenpyo.V_ZaiShiwakeDenpyo(0), DataRow).ItemArray = CType(GetSheetDenpyo(1, dispData.GetsumatsuShiwakeDenpyo.V_ZaiShiwakeDenpyo(0)), DataRow).ItemArray
                ' Recomputes dispData from the updated logicData and the edited journal rows for
                ' the start month.
                dispData = TanaoroshiKeisanLogic.GetDispShohinList(UserContext, logicData, dispData, shoriTsukisu)
                ' Painting is stopped before SetControl rebuilds the text boxes and sheets.
                dgdShohinTanaoroshiKeisan.Redraw = False
                'テキスト、シート、ボタン、ラベル設定
                SetControl()
                '商品売上科目更新フラグ
                shohinUriageKamokuModifiedFlg = True
                ' Focus goes to the confirm button here but returns to the sheet below when the
                ' key was pressed on the sheet.
                btnBaseAffirmation.Focus()
                ' Painting resumes after all updates, so one repaint shows the new account's
                ' results.
                dgdShohinTanaoroshiKeisan.Redraw = True
            End If

            'フォーカスの処理
            If tmpFocusExecute Then
                ' Returns focus to the sheet only when it was moved off at the start.
                dgdShohinTanaoroshiKeisan.Focus()
            End If

        Catch ex As Exception
            ' The account flag and display data keep their state from before the exception.
            UIUtil.ShowErrorMessage("F3キー押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' f10キー押下処理
    ''' </summary>
    ''' <remarks>確認ボタンにフォーカス</remarks>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown

        Try

            ' Only moves focus; no save or check runs here.
            btnBaseAffirmation.Focus()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10キー押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' F12キー押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown

        Try

            ' Closing this way raises the Closing handler, which releases the exclusion and, after
            ' a completed load, runs FormClose.
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12キー押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' SF12キー押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown

        Try

            ' FormController.Instance is cast to FormController to reach AllClose.
            CType(FormController.Instance, FormController).AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12キー押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

#End Region

#Region "シートメソッド"

    ''' <summary>
    ''' When AllLeave returns True, focus is pulled back to the sheet, which cancels leaving it.
    ''' </summary>
    Private Sub dgdShohinTanaoroshiKeisan_Leave(sender As Object, e As EventArgs) Handles dgdShohinTanaoroshiKeisan.Leave

        Try

            ' AllLeave's result decides whether the user may leave the sheet.
            If AllLeave() Then
                dgdShohinTanaoroshiKeisan.Focus()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("シートLeave時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' Cancels the cell change when AllLeave returns True, so the active cell stays put.
    ''' </summary>
    Private Sub dgdShohinTanaoroshiKeisan_LeaveCell(sender As Object, e As MLeaveCellEventArgs) Handles dgdShohinTanaoroshiKeisan.LeaveCell

        Try

            ' This is the same check as sheet Leave, so leaving a cell and leaving the sheet
            ' follow one rule.
            e.Cancel = AllLeave()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("シートLeaveCell時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    Private Sub dgdShohinTanaoroshiKeisan_EnteredCell(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdShohinTanaoroshiKeisan.EnteredCell

        Try

            ' Captured each time a cell becomes active, so oldCellValue holds that cell's value
            ' from before any edit in it.
            oldCellValue = dgdShohinTanaoroshiKeisan(dgdShohinTanaoroshiKeisan.ActivePosition).Value

        Catch ex As Exception
            UIUtil.ShowErrorMessage("シートEnteredCell時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Handles only Enter and Tab with no modifier or with Shift; Ctrl or Alt combinations keep the
    ''' grid's default behaviour.
    ''' </summary>
    Private Sub dgdShohinTanaoroshiKeisan_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgdShohinTanaoroshiKeisan.KeyDown

        Try
            'KeyCodeがReturnの場合、処理を行う
            If (e.Modifiers = Keys.Shift Or e.Modifiers = Keys.None) _
                 AndAlso (e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab) Then

                '=================================================================
                '[Enter]キー時の処理
                '　Craft側ではデフォルトでエンター時にタブ動作なので
                '　ここでKeyCodeに-Tabを設定してしまうとタブの動きを相殺してしまい
                '　つまりデフォルトと同じ結果になってしまう。
                '=================================================================
                'デフォルト動作をキャンセル(後でKeyAction()を使って定義する)
                e.Handled = True

                ' Forward movement, for Enter or Tab without Shift.
                If Not e.Shift Then

                    Dim pos As GrapeCity.Win.ElTabelle.MPosition = dgdShohinTanaoroshiKeisan.ActivePosition

                    ' In the amount column, forward movement wraps to the next row instead of the
                    ' next column.
                    If pos.Column = ColIndexTanaoroshiKingaku Then

                        ' Leaves the sheet for the confirm button on the last row or when
                        ' GetsumatsuDispState is 2. For example, with MaxMRows 2, row 1 goes to
                        ' the button and row 0 goes to row 1.
                        If dgdShohinTanaoroshiKeisan.ActivePosition.MRow = dgdShohinTanaoroshiKeisan.MaxMRows - 1 _
                                Or CType(dispData, ZaiSwJidoTanaoroshiKeisanData).GetsumatsuDispState = 2 Then
                            '最終行の場合(末期の場合)は確認ボタンに飛ばす
                            btnBaseAffirmation.Focus()
                        Else
                            ' Moves to column 1 of the next row, so forward movement restarts at
                            ' the first input column.
                            dgdShohinTanaoroshiKeisan.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(dgdShohinTanaoroshiKeisan.ActivePosition.MRow + 1, 1, 0)
                        End If

                    Else

                        'その他の場合は次のセルに移動
                        dgdShohinTanaoroshiKeisan.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.MoveToNextColumn)

                    End If
                Else

                    ' Backward movement (Shift) from column 1 wraps to the previous row's amount
                    ' column.
                    If dgdShohinTanaoroshiKeisan.ActivePosition.Column = 1 Then

                        Dim pos As GrapeCity.Win.ElTabelle.MPosition = dgdShohinTanaoroshiKeisan.ActivePosition

                        ' Leaves the sheet for the confirm button on row 0 or when GesshoDispState
                        ' is 2. Forward movement tests GetsumatsuDispState instead.
                        If pos.MRow = 0 _
                                Or CType(dispData, ZaiSwJidoTanaoroshiKeisanData).GesshoDispState = 2 Then
                            '先頭行の場合は確認ボタンに飛ばす
                            btnBaseAffirmation.Focus()
                        Else
                            ' Moves to the amount column of the previous row, the mirror of the
                            ' forward wrap to column 1.
                            dgdShohinTanaoroshiKeisan.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(dgdShohinTanaoroshiKeisan.ActivePosition.MRow - 1, ColIndexTanaoroshiKingaku, 0)
                        End If

                    Else

                        'その他の場合は前のセルに移動
                        dgdShohinTanaoroshiKeisan.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.MoveToPreviousColumn)
                    End If
                End If
            End If

        Catch ex As Exception
            ' The default key action was already cancelled by e.Handled before any exception, so
            ' the key has no effect.
            UIUtil.ShowErrorMessage("シートKeyDown時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

#End Region

#Region "機能ボタン系"

    Private Sub btnBaseAffirmation_Click(sender As Object, e As EventArgs) Handles btnBaseAffirmation.Click

        Try
            ' All confirm processing goes through AffirmationClick; this handler only reports
            ' exceptions.
            AffirmationClick()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンClick時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub


#End Region

#Region "画面ロードメソッド郡"

    ''' <summary>
    ''' 初期表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Function FormLoad() As Boolean

        'フォームロード処理の戻り値
        Dim ret As Boolean = False
        '更新フラグ初期化
        '原価率更新フラグ
        genkaHiritsuModifiedFlg = False
        '商品売上科目更新フラグ
        shohinUriageKamokuModifiedFlg = False
        ' All three flags are reset on every load. The product-sales-account flag may be set True
        ' again below by ShohinUriageCreateCheck.
        zandakaCalcFlg = False

        '　通常セルの色を保存
        readOnlyCellColor = dgdShohinTanaoroshiKeisan(0, 0, 0).BackColor
        ' Colors are read from cells (0,0,0) and (0,1,0) before InitCell runs. This keeps the
        ' read-only and input colors as designed.
        inputCellColor = dgdShohinTanaoroshiKeisan(0, 1, 0).BackColor
        ' The gray color comes from the system control color, not from a cell.
        grayCellColor = SystemColors.Control

        ' セルオプション等の初期化
        dgdShohinTanaoroshiKeisan.Controller.InitCell()

        '在庫原価計算処理の有効性チェック
        If TanaoroshiKeisanLogic.UseCheck(UserContext) = False Then
            ' The form closes and ret is still False, so the Load handler leaves initEndFlg False.
            UIUtil.ShowMessage(UserContext, ErrTanaoroshiMishiyo, "", "", "", "", "", "")
            CloseMe()
            ' Returning here skips the month dialog and all data fetching.
            Return ret
        End If

        ''子事業所基本情報のGW生成、子事業所基本情報の取得
        Dim komonsakiInfo As New ZaiFwKomonsakiInfoLogicGW()
        ' Stored on the form for building shohizeiSetting below.
        Me.cmmKomonsakiInfo = komonsakiInfo.GetKomonsakiInfoData(UserContext)

        ''子事業所消費税還付基本情報のGW生成、子事業所基本情報の取得
        Dim komonsakiEarlyShohizeiInfo As New ZaiFwKomonsakiEarlyShohizeiInfoLogicGW()
        ' Also stored on the form for building shohizeiSetting.
        Me.cmmKomonsakiEarlyShohizeiInfo = komonsakiEarlyShohizeiInfo.GetKomonsakiEarlyShohizeiInfoData(UserContext)

        '基本情報の取得
        zaiBasicInfo = TanaoroshiKeisanLogic.GetBasicInfo(UserContext)
        ' Row 0 is kept so the cost ratio from the first-month dialog can be written straight into
        ' it.
        zaiBasicInfoRow = zaiBasicInfo.M_ZaiBasicInfo(0)
        ' Built from both client-info results and the basic info, so it has to come after all
        ' three fetches.
        shohizeiSetting = New ZaiShohizeiSetting(Me.cmmKomonsakiInfo, Me.zaiBasicInfo, Me.cmmKomonsakiEarlyShohizeiInfo)
        '勘定科目の取得
        Dim kanjoKamoku As ZaiKanjoKamokuData = New ZaiFwKanjoKamokuLogicGW().GetKanjoKamoku(UserContext)

        ''消費税よそ識別から科目情報を取得
        Dim yosoShikibetsuInfo As ZaiYosoShikibetsuData = New ZaiFwYosoShikibetsuLogicGW().SelectInfoYosoShikibetsuData(UserContext)

        ''よそ識別ID:仮受消費税から取得した科目データに設定する。
        '''KariukeShohizei'固定により条件を作成

        Dim kariukeShohizeiData As ZaiKanjoKamokuData = ZaiFwUIUtil.GetKamokuDataByYosoShikibetsuID("'KariukeShohizei'", yosoShikibetsuInfo, kanjoKamoku)
        ' The first matching account's internal ID is kept only when the lookup found at least one
        ' row. Otherwise kariukeShohizeiNaibuID keeps its earlier value.
        If kariukeShohizeiData.M_ZaiKanjoKamoku.Count <> 0 Then '取得した件数を判定
            kariukeShohizeiNaibuID = kariukeShohizeiData.M_ZaiKanjoKamoku(0).KamokuNaibuID
        End If
        ' Disposed once the ID has been read; only the ID is kept.
        kariukeShohizeiData.Dispose()

        ''よそ識別ID:仮払消費税から取得した科目データに設定する。
        'KaribaraiShohizei'固定により条件を作成
        Dim karibaraiShohizeiData As ZaiKanjoKamokuData = ZaiFwUIUtil.GetKamokuDataByYosoShikibetsuID("'KaribaraiShohizei'", yosoShikibetsuInfo, kanjoKamoku)
        If karibaraiShohizeiData.M_ZaiKanjoKamoku.Count <> 0 Then '取得した件数を判定
            ' Same rule as above: the first matching row wins, and an empty result leaves the
            ' field unchanged.
            karibaraiShohizeiNaibuID = karibaraiShohizeiData.M_ZaiKanjoKamoku(0).KamokuNaibuID
        End If
        ' Disposed after the ID is read.
        karibaraiShohizeiData.Dispose()

        '商品売上科目の取得
        Dim shohinUriageKamoku As CZaiShohinUriageKamokuData = TanaoroshiKeisanLogic.GetShohinUriageKamoku(UserContext)

        ' This overwrites the False set at the top, so the account flag can already be True before
        ' any F3 edit.
        shohinUriageKamokuModifiedFlg = ShohinUriageCreateCheck(shohinUriageKamoku)

        '   WF．処理月数の入力
        JidoTanaoroshiKeisanHolder.ZaiBasicInfo = zaiBasicInfo
        ' The holder carries the basic info into the month-range dialog, which returns
        ' FromShoriMonth and ToShoriMonth.
        Dim openfrmResult As DialogResult = OpenFrmZaiSwJidoTanaoroshiTsukiShitei(JidoTanaoroshiKeisanHolder)

        'キャンセル押下の場合、画面を閉じる
        If openfrmResult <> Windows.Forms.DialogResult.OK Then
            ' Any result other than OK closes the form.
            Me.CloseMe()
            ' Exit Function returns the default False, so initEndFlg stays False.
            Exit Function
        End If

        ' Both months become month counts with the same second argument, 1. fromShoriTsuki keeps
        ' the raw start month alongside the count.
        shoriTsukisu = TsukisuCalcLogic.ConvertTsukiToTsukisu(UserContext, 1, JidoTanaoroshiKeisanHolder.FromShoriMonth)
        fromShoriTsuki = JidoTanaoroshiKeisanHolder.FromShoriMonth
        toShoriTsukisu = TsukisuCalcLogic.ConvertTsukiToTsukisu(UserContext, 1, JidoTanaoroshiKeisanHolder.ToShoriMonth)
        ' Seeds the holder with the fetched account so F3's dialog starts from it.
        JidoTanaoroshiKeisanHolder.ZaiShohinUriageKamokuInfo = shohinUriageKamoku

        ' 処理開始月初月の場合は、CF。原価率設定の表示を行う
        If shoriTsukisu = 1 Then
            'OKでIsUpdate = True
            '   WF。原価率の設定
            JidoTanaoroshiKeisanHolder.IsUpdate = False
            ' IsUpdate is cleared just before, so only an update made in this dialog counts as a
            ' change.
            Dim genkaResult As DialogResult = OpenFrmZaiSwGenkaHiritsuShitei(JidoTanaoroshiKeisanHolder)
            ' Both conditions must hold; a cancelled dialog keeps the stored cost ratio and the
            ' screen still loads.
            If genkaResult = Windows.Forms.DialogResult.OK And JidoTanaoroshiKeisanHolder.IsUpdate = True Then

                'ホルダーから取得した原価率を基本情報行に設定
                zaiBasicInfoRow.GenkaHiritsu = JidoTanaoroshiKeisanHolder.ZaiBasicInfo.M_ZaiBasicInfo(0).GenkaHiritsu

                '原価率更新フラグ
                genkaHiritsuModifiedFlg = True

            End If
            ' キャンセルされた場合でも初月は表示処理に入る
        End If
        ' The text boxes show the months from the dialog, not the converted counts.
        Me.txtFromMonth.Value = JidoTanaoroshiKeisanHolder.FromShoriMonth
        ' Shows the end month chosen in the dialog.
        Me.txtToMonth.Value = JidoTanaoroshiKeisanHolder.ToShoriMonth

        '　表示対象のデータを取得
        logicData = TanaoroshiKeisanLogic.GetTableData(UserContext, JidoTanaoroshiKeisanHolder.ZaiBasicInfo, JidoTanaoroshiKeisanHolder.FromShoriMonth, JidoTanaoroshiKeisanHolder.ToShoriMonth, zaiBasicInfoRow.ShiwakeInputKaishiTsuki)
        ' logicData covers the whole chosen range and the journal input start month. dispData is
        ' derived from it for the start month count only.
        dispData = TanaoroshiKeisanLogic.GetDispData(UserContext, logicData, shoriTsukisu)

        ' SetControl needs dispData and reads row 0 of both journal tables.
        SetControl()

        '既存仕訳データをメンバ変数に退避(DataTableCopy)
        defaultGesshoShiwake = CType(dispData.GesshoShiwakeDenpyo.Copy(), VZaiShiwakeDenpyoData)
        ' Both copies are taken right after the first display and before any F2 or F3 edit, so
        ' they hold the journal rows as loaded.
        defaultGetsumatsuShiwake = CType(dispData.GetsumatsuShiwakeDenpyo.Copy(), VZaiShiwakeDenpyoData)
        '初期化
        ret = True
        ' True is returned only here, after every step finished.
        Return ret

    End Function

    ''' <summary>
    ''' 画面コントロールに値を設定する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetControl()

        'テキスト設定
        SetTextBox()


        'シートの設定
        SetSheet(0)
        ' Sheet indexes 0 and 1 are filled separately; F2 and F3 read them back with the same
        ' indexes.
        SetSheet(1)

        'シート内容保護
        dgdShohinTanaoroshiKeisan.Protect = True

        '月次状態が月末の場合
        If dispData.GesshoDispState = 2 And dispData.GetsumatsuDispState = 2 Then
            '　シートの使用を不可
            dgdShohinTanaoroshiKeisan.Enabled = False
        Else
            '　シートの使用を可
            dgdShohinTanaoroshiKeisan.Enabled = True
        End If

        'フィールドに月初、月末の貸借区分を確保
        gesshoKariSeikyuKbn = dispData.GesshoShiwakeDenpyo.V_ZaiShiwakeDenpyo(0).KariSeikyuKbn
        ' Each value is read from row 0 of its journal table, so SetControl needs both tables to
        ' hold at least one row.
        gesshoKashiSeikyuKbn = dispData.GesshoShiwakeDenpyo.V_ZaiShiwakeDenpyo(0).KashiSeikyuKbn
        getsumatsuKariSeikyuKbn = dispData.GetsumatsuShiwakeDenpyo.V_ZaiShiwakeDenpyo(0).KariSeikyuKbn
        getsumatsuKashiSeikyuKbn = dispData.GetsumatsuShiwakeDenpyo.V_ZaiShiwakeDenpyo(0).KashiSeikyuKbn

    End Sub

    ''' <summary>
    ''' テキストボックス用設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetTextBox()


        '処理月
        txtNowMonth.Value = dispData.ShoriTsuki
        '対象売上高
        txtTaishoUriagedaka.Value = DecimalUtil.CutDecimal(dispData.TaishoUriage, 9999999999999D, -9999999999999D)
        '原価率
        txtGenkaHiritsu.Value = DecimalUtil.CutDecimal(dispData.GenkaHiritsu, 100D, 0D)

        ' Every amount passes through CutDecimal with bounds 9999999999999 and -9999999999999. The
        ' cost ratio above uses 100 and 0.
        txtUriagedaka.Value = DecimalUtil.CutDecimal(dispData.Uriage, 9999999999999D, -9999999999999D)
        ' Same bounds as the other amounts.
        txtKishuShohinTanaoroshi.Value = DecimalUtil.CutDecimal(dispData.KishuShohinTanaoroshi, 9999999999999D, -9999999999999D)

        ' Same bounds as the other amounts.
        txtShohinSiredaka.Value = DecimalUtil.CutDecimal(dispData.Shiiredaka, 9999999999999D, -9999999999999D)
        ' Same bounds as the other amounts.
        txtKimatsuShohinTanaoroshi.Value = DecimalUtil.CutDecimal(dispData.KimatsuShohinTanaoroshi, 9999999999999D, -9999999999999D)

        ' Same bounds as the other amounts.
        txtSeihinSeizouGenka.Value = DecimalUtil.CutDecimal(dispData.SeizoGenka, 9999999999999D, -9999999999999D)

        ' Same bounds as the other amounts.
        txtGenmoHyokazon.Value = DecimalUtil.CutDecimal(dispData.TanaoroshiGenmoson, 9999999999999D, -9999999999999D)

        ' Same bounds as the other amounts.
        txtUriageSorieki.Value = DecimalUtil.CutDecimal(dispData.UriageSorieki, 9999999999999D, -9999999999999D)
        txtHanbaiKanrikei.Value = DecimalUtil.CutDecimal(dispData.HanbaiKanrikei, 9999999999999D, -9999999999999D)
        txtEigyoTokubetsuSoneki.Value = DecimalUtil.CutDecimal(dispData.EigyogaiSonneki, 9999999999999D, -9999999999999D)
        ' Last of the amounts, with the same bounds.
        txtZeibikimaeSoneki.Value = DecimalUtil.CutDecimal(dispData.ZeiritsumaeSoneki, 9999999999999D, -9999999999999D)

    End Sub

#End Region
End Class
