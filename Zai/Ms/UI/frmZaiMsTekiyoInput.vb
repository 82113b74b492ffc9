' Hosts three tax-memo (摘要) input pages in a tree, loads their shared master data, and saves their
' changes. On load, a launch from the menu form takes a client-level exclusion lock; a failed lock
' closes the form at once. Load then fills ResultData, tax-category, billing-category and
' suspense-tax account data, and builds the page tree. Before saving, F9 and Closing both check
' the current page for tax-category errors and, through IsCurrentPageCheckSave, for cell errors.
' If IsSaveCheck sees pending changes, both save through the business gateway. F9 then opens the
' output dialog; Closing reports which masters changed through DataHolder and a multi-user update
' call, then runs the exclusion check.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

''' <summary>
''' Tree-style container form; the Renso, Key and Code input pages are reached through CurrentPage
''' and read and write the shared ResultData.
''' </summary>
Public Class frmZaiMsTekiyoInput
    Inherits Jalnorex.Ixvorio.Framework.UI.TreeInputBase2

#Region " フィールド "

    ''' <summary>
    ''' Holds the loaded data and the pending change sets (UpdateKamokuNaibuID, UpdateTekiyoKeyData,
    ''' UpdateTekiyoKeyMeisaiData, UpdateTekiyoCodeData) that IsSaveCheck and Closing inspect.
    ''' </summary>
    Private m_ZaiMsTekiyoInputResultData As ZaiMsTekiyoInputResultData

    Private tekiyoRensoData As ZaiTekiyoRensoData
    Private tekiyoKeyData As ZaiTekiyoKeyData
    Private tekiyoKeyMeisaiData As ZaiTekiyoKeyMeisaiData
    Private tekiyoCodeData As ZaiTekiyoCodeData
    ''' <summary>
    ''' Filled in Load only for a menu launch and reused unchanged in Closing, so the check and
    ''' release there use the same ExclusionGuid as the registration.
    ''' </summary>
    Private exParam As ExclusionResultData.ExclusionParameters
    ''' <summary>
    ''' Set when lock registration fails, so the Closing handler returns at once and skips page
    ''' checks, saving and lock release.
    ''' </summary>
    Private isExclusionErrorClose As Boolean
    Private m_KazeiKubunData As ZaiKazeiKbnData
    ''' <summary>
    ''' Stays 0 when Load finds no account row for "KariukeShohizei".
    ''' </summary>
    Private m_KariukeShohizeiNaibuID As Integer
    ''' <summary>
    ''' Stays 0 when Load finds no account row for "KaribaraiShohizei".
    ''' </summary>
    Private m_KaribaraiShohizeiNaibuID As Integer
    ''' <summary>
    ''' True only after a successful lock registration in Load; Closing runs the exclusion check
    ''' only when it is set.
    ''' </summary>
    Private hasExclusion As Boolean = False
#End Region

#Region "プロパティ"

    ''' <summary>
    ''' ResultData
    ''' </summary>
    ''' <remarks></remarks>
    Friend Property ResultData() As ZaiMsTekiyoInputResultData
        Get
            Return Me.m_ZaiMsTekiyoInputResultData
        End Get
        Set(ByVal Value As ZaiMsTekiyoInputResultData)
            Me.m_ZaiMsTekiyoInputResultData = Value
        End Set
    End Property

    ''' <summary>
    ''' KazeiKubunData
    ''' </summary>
    ''' <remarks></remarks>
    Friend ReadOnly Property KazeiKubunData() As ZaiKazeiKbnData
        Get
            ' Returns the result of Copy instead of the field itself. If Load did not reach the
            ' tax-category fetch, the field is Nothing and this getter throws.
            Return DirectCast(Me.m_KazeiKubunData.Copy, ZaiKazeiKbnData)
        End Get
    End Property
    ''' <summary>
    ''' 仮受消費税内部ID
    ''' </summary>
    ''' <remarks></remarks>
    Friend ReadOnly Property KariukeShohizeiNaibuID() As Integer
        Get
            Return m_KariukeShohizeiNaibuID
        End Get
    End Property
    ''' <summary>
    ''' 仮払消費税内部ID
    ''' </summary>
    ''' <remarks></remarks>
    Friend ReadOnly Property KaribaraiShohizeiNaibuID() As Integer
        Get
            Return m_KaribaraiShohizeiNaibuID
        End Get
    End Property

#Region "SeikyuKbnData"
    ''' <summary>
    ''' Set once in Load from the billing-category master, filtered by the latest tax-rate valid
    ''' date and the transition flags of the first basic-info row.
    ''' </summary>
    Private _SeikyuKbnData As System.Collections.ObjectModel.ReadOnlyCollection(Of ZaiFwSeikyuKbnData)
    ''' <summary>SeikyuKbnData</summary>
    Public Property SeikyuKbnData() As System.Collections.ObjectModel.ReadOnlyCollection(Of ZaiFwSeikyuKbnData)
        Get
            Return Me._SeikyuKbnData
        End Get
        Set(ByVal Value As System.Collections.ObjectModel.ReadOnlyCollection(Of ZaiFwSeikyuKbnData))
            Me._SeikyuKbnData = Value
        End Set
    End Property

#End Region

#End Region

    ''' <summary>
    ''' フォームロード
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiMsTekiyoInput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'メニュー画面から起動された場合は、排他制御を行う
            If (GetType(frmZaiFwMenu).Name.Equals(FormController.Instance.FindParentForm(Me).FormID)) Then
                With exParam
                    .ExclusionGuid = System.Guid.NewGuid().ToString()
                    .JimushoID = UserContext.JimushoID
                    .UserID = UserContext.User.UserID
                    .NaibuID = UserContext.Komonsaki.NaibuID
                    .FromNendo = UserContext.Komonsaki.FromBasicJigyoNendo
                    .ToNendo = UserContext.Komonsaki.ToBasicJigyoNendo
                    .SystemFromNendo = UserContext.Komonsaki.FromJigyoNendo
                    .SystemToNendo = UserContext.Komonsaki.ToJigyoNendo
                    .SubSystemID = UserContext.SubSystemID
                    .DetailesFuncID = "ZaiF"
                End With
                Dim ExInstance As New Framework.UI.ExclusionController
                ' Registers the lock at Komonsaki level. A False CheckResult means another session
                ' already holds it.
                Dim ExResultData As Framework.Data.ExclusionResultData = ExInstance.ExclusionRegister(Me.UserContext, Me.exParam, Framework.Data.ExclusionResultData.ExclusionLevel.Komonsaki, False)
                If Not ExResultData.CheckResult Then
                    ' Set before CloseMe so that the Closing handler, which runs on close, skips
                    ' its save and lock logic.
                    Me.isExclusionErrorClose = True
                    UIUtil.ShowMessage(Me.UserContext, "Exclusion_Err_Komonsaki", "", "", "", "", "", "")
                    Me.WindowState = System.Windows.Forms.FormWindowState.Minimized

                    '排他エラーの場合、画面表示を閉じる
                    Me.Hide()
                    Me.CloseMe()
                    ' Returning here skips every data fetch below, so ResultData and the other
                    ' fields stay unset for this instance.
                    Return
                Else
                    Me.hasExclusion = True
                End If
            Else
                '単独起動時は全て閉じる無効
                uclBaseFunction.SF12Enabled = False
                ' For a standalone launch the close-all key is disabled and its label blanked; F9
                ' likewise enables close-all on the output dialog only for a menu launch.
                uclBaseFunction.SF12KeyText = String.Empty
            End If

            'ResultData取得
            Dim businessLogicGW As ZaiMsTekiyoInputBusinessLogicGW = New ZaiMsTekiyoInputBusinessLogicGW
            ' Must come before the billing-category fetch, which reads
            ' ResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0) and so needs at least one basic-info
            ' row.
            Me.ResultData = businessLogicGW.GetData(Me.UserContext)

            '課税区分データ取得
            Dim logicGW As ZaiFwKazeiKbnLogicGW = New ZaiFwKazeiKbnLogicGW
            Me.m_KazeiKubunData = logicGW.GetKazeiKbn(Me.UserContext)

            '請求区分マスタ一覧取得
            Me.SeikyuKbnData = New ZaiFwSeikyuKbnLogicGW().GetSeikyuKbnMaster(aUserContext:=UserContext _
                                                                           , aJigyoNendo:=UserContext.Komonsaki.FromJigyoNendo _
                                                                           , aValidDate:=ZaiFwUIUtil.GetZeiritsuValidDate(UserContext, ZaiFwConst.KiKbn.Saishin) _
                                                                           , aKeikasochiOutSideKbn:=Me.ResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).UseKeikasochiOutSide _
                                                                           , aKeikasochiKimatsuKbn:=Me.ResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).UseKeikasochiKimatsu)


            '仮払消費税・仮受消費税内部ID の設定
            Dim kanjoKamokuLogic As New ZaiFwKanjoKamokuLogicGW
            '仮受消費税
            Dim kanjoKamokuKariukeShohizeiData As ZaiKanjoKamokuData
            ' Looks up the account by its element identifier and takes the KamokuNaibuID of the
            ' first returned row; a Nothing or empty result leaves the ID at 0.
            kanjoKamokuKariukeShohizeiData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(UserContext, "KariukeShohizei")
            If Not kanjoKamokuKariukeShohizeiData Is Nothing AndAlso kanjoKamokuKariukeShohizeiData.M_ZaiKanjoKamoku.Count > 0 Then
                m_KariukeShohizeiNaibuID = kanjoKamokuKariukeShohizeiData.M_ZaiKanjoKamoku(0).KamokuNaibuID
            End If
            '仮払消費税
            Dim kanjoKamokuKaribaraiData As ZaiKanjoKamokuData
            kanjoKamokuKaribaraiData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(UserContext, "KaribaraiShohizei")
            If Not kanjoKamokuKaribaraiData Is Nothing AndAlso kanjoKamokuKaribaraiData.M_ZaiKanjoKamoku.Count > 0 Then
                m_KaribaraiShohizeiNaibuID = kanjoKamokuKaribaraiData.M_ZaiKanjoKamoku(0).KamokuNaibuID
            End If

            ' The tree nodes are added before CreateInstance is called.
            SetNode()
            Me.CreateInstance()

        Catch ex As Exception
            ' Any failure while loading shows the message and closes the form; fields fetched
            ' before the failure keep their values.
            UIUtil.ShowErrorMessage("摘要登録・訂正が起動するときに行われる処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Me.CloseMe()
        End Try
    End Sub

    ''' <summary>
    ''' F9:前進 - 出力指示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiMsTekiyoInputt_F9KeyDown() Handles Me.F9KeyDown
        Try

            ' Only the three known page types are validated; on any other page both checks are
            ' skipped and the code goes straight to the save check.
            Dim thisPage As String = Me.CurrentPage.Name
            If thisPage = GetType(frmZaiMsRensoTekiyoInput).Name Then
                Dim currentGamen As frmZaiMsRensoTekiyoInput = DirectCast(Me.CurrentPage, frmZaiMsRensoTekiyoInput)
                ' Validate runs first so the page can update isKazeiKbnError from the value being
                ' edited; while that flag is set, F9 neither saves nor opens the output dialog.
                currentGamen.Validate()
                If currentGamen.isKazeiKbnError Then
                    Exit Sub
                End If
            ElseIf thisPage = GetType(frmZaiMsKeyTekiyoInput).Name Then
                Dim currentGamen As frmZaiMsKeyTekiyoInput = DirectCast(Me.CurrentPage, frmZaiMsKeyTekiyoInput)
                currentGamen.Validate()
                If currentGamen.isKazeiKbnError Then
                    Exit Sub
                End If
            ElseIf thisPage = GetType(frmZaiMsCodeTekiyoInput).Name Then
                Dim currentGamen As frmZaiMsCodeTekiyoInput = DirectCast(Me.CurrentPage, frmZaiMsCodeTekiyoInput)
                currentGamen.Validate()
                If currentGamen.isKazeiKbnError Then
                    Exit Sub
                End If
            End If

            ' A True result (a focused cell in error, or the page's IsAllCheck) stops F9 before
            ' the save and before the output dialog opens.
            If Me.IsCurrentPageCheckSave Then Exit Sub

            If Me.IsSaveCheck Then

                '2.更新処理
                Dim businessLogicGW As ZaiMsTekiyoInputBusinessLogicGW = New ZaiMsTekiyoInputBusinessLogicGW
                ' Unlike Closing, this save does not set DataHolder flags and does not call
                ' SetMasterUpdate.
                businessLogicGW.SetData(Me.UserContext, Me.ResultData)
                businessLogicGW = Nothing

            End If

            '帳票決定画面を起動
            Using frm As New frmZaiMsTekiyoOutput()
                ' The report pattern follows the current page; on a page that matches none of the
                ' three, ChohyoNameKbn keeps its default value.
                If Me.CurrentPage.Name.Equals(GetType(frmZaiMsRensoTekiyoInput).Name) Then
                    frm.ChohyoNameKbn = TekiyoOutputPatternKbn.Renso

                ElseIf Me.CurrentPage.Name.Equals(GetType(frmZaiMsKeyTekiyoInput).Name) Then
                    frm.ChohyoNameKbn = TekiyoOutputPatternKbn.Key

                ElseIf Me.CurrentPage.Name.Equals(GetType(frmZaiMsCodeTekiyoInput).Name) Then
                    frm.ChohyoNameKbn = TekiyoOutputPatternKbn.Code
                End If

                '全て閉じる表示制御
                If FormController.Instance.FindParentForm(Me).FormID.Equals(GetType(frmZaiFwMenu).Name) Then
                    '起動画面がメニュー＝><全てを閉じる>有効
                    frm.IsEnabledAllClose = True
                End If

                '帳票決定画面を起動
                FormController.Instance.ShowDialog(frm, Me, Nothing)
            End Using

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' F10:仮実行
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiMsTekiyoInputt_F10KeyDown() Handles Me.F10KeyDown
        Try
            'F10キー押下時、各画面の仮実行ボタンにフォーカスを移す
            Dim affirmationButton As JalnorexButton = DirectCast(UIUtil.FindControl(Me.CurrentPage, "btnAffirmation"), JalnorexButton)

            If affirmationButton IsNot Nothing Then
                affirmationButton.Focus()
            End If
            affirmationButton = Nothing

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' F12:クローズ
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiMsTekiyoInput_F12KeyDown() Handles Me.F12KeyDown
        Try
            '画面を閉じる
            Me.CloseMe()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' SF12:全て閉じる
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiMsTekiyoInput_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            ' Reaches this only when SF12 is enabled, which Load prevents for a standalone launch.
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' 画面クローズ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiMsTekiyoInput_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            ' After a failed lock in Load nothing was loaded, so every check below is skipped and
            ' the close goes ahead.
            If Me.isExclusionErrorClose Then
                Return
            End If

            Dim thisPage As String = Me.CurrentPage.Name
            If thisPage = GetType(frmZaiMsRensoTekiyoInput).Name Then
                Dim currentGamen As frmZaiMsRensoTekiyoInput = DirectCast(Me.CurrentPage, frmZaiMsRensoTekiyoInput)
                If currentGamen.isKazeiKbnError Then
                    ' Setting e.Cancel keeps the form open while the current page still reports a
                    ' tax-category error.
                    e.Cancel = True
                    Exit Sub
                End If
            ElseIf thisPage = GetType(frmZaiMsKeyTekiyoInput).Name Then
                Dim currentGamen As frmZaiMsKeyTekiyoInput = DirectCast(Me.CurrentPage, frmZaiMsKeyTekiyoInput)
                If currentGamen.isKazeiKbnError Then
                    e.Cancel = True
                    Exit Sub
                End If
            ElseIf thisPage = GetType(frmZaiMsCodeTekiyoInput).Name Then
                Dim currentGamen As frmZaiMsCodeTekiyoInput = DirectCast(Me.CurrentPage, frmZaiMsCodeTekiyoInput)
                If currentGamen.isKazeiKbnError Then
                    e.Cancel = True
                    Exit Sub
                End If
            End If

            ' A cell error or a True IsAllCheck also cancels the close. As a side effect, the
            ' check has already pulled the page's edits into ResultData through GetData.
            If Me.IsCurrentPageCheckSave Then
                e.Cancel = True
                Exit Sub
            End If
            Dim holder As ZaiMsTekiyoInputHolder

            '引き受け：　連想摘要のマスタ更新
            '引き受け：　キー摘要のマスタ更新
            '引き受け：　コード摘要のマスタ更新

            '引き渡し：　連想摘要を更新したか
            '引き渡し：　キー摘要を更新したか
            '引き渡し：　コード摘要を更新したか


            If Me.DataHolder Is Nothing Then
                holder = New ZaiMsTekiyoInputHolder
            Else
                holder = DirectCast(Me.DataHolder, ZaiMsTekiyoInputHolder)
                ' A reused holder has its three flags cleared first, so flags from an earlier
                ' close are not reported again.
                holder.isTekiyoRenso = False
                holder.isTekiyoKey = False
                holder.isTekiyoCode = False
            End If

            ' The flags are set only when this close actually saves; otherwise the holder goes
            ' back with all three flags False.
            If Me.IsSaveCheck Then

                '2.更新処理
                Dim businessLogicGW As ZaiMsTekiyoInputBusinessLogicGW = New ZaiMsTekiyoInputBusinessLogicGW
                businessLogicGW.SetData(Me.UserContext, Me.ResultData)

                If Me.ResultData.UpdateKamokuNaibuID.Count <> 0 Then
                    holder.isTekiyoRenso = True
                End If

                ' The Key flag covers both the key header change flag and the key detail rows.
                If ResultData.UpdateTekiyoKeyData OrElse ResultData.UpdateTekiyoKeyMeisaiData.M_ZaiTekiyoKey.Count <> 0 Then
                    holder.isTekiyoKey = True
                End If

                If Me.ResultData.UpdateTekiyoCodeData.Count <> 0 Then
                    holder.isTekiyoCode = True
                End If

                If ZaiFwUIUtil.IsMultiUserEnable Then
                    Dim updatekbn As ZaiFwConst.UpdateMaster
                    ' Select Case True takes the first case whose condition is True. The seven
                    ' cases cover every non-empty mix of the three flags; for example, Renso and
                    ' Code changed with Key unchanged gives TekiyoRensoCode. If all three flags
                    ' are False, updatekbn keeps the enum default.
                    Select Case True
                        Case holder.isTekiyoRenso = True AndAlso holder.isTekiyoKey = False AndAlso holder.isTekiyoCode = False
                            updatekbn = ZaiFwConst.UpdateMaster.TekiyoRenso
                        Case holder.isTekiyoRenso = False AndAlso holder.isTekiyoKey = True AndAlso holder.isTekiyoCode = False
                            updatekbn = ZaiFwConst.UpdateMaster.TekiyoKey
                        Case holder.isTekiyoRenso = True AndAlso holder.isTekiyoKey = True AndAlso holder.isTekiyoCode = False
                            updatekbn = ZaiFwConst.UpdateMaster.TekiyoRensoKey
                        Case holder.isTekiyoRenso = False AndAlso holder.isTekiyoKey = False AndAlso holder.isTekiyoCode = True
                            updatekbn = ZaiFwConst.UpdateMaster.TekiyoCode
                        Case holder.isTekiyoRenso = True AndAlso holder.isTekiyoKey = False AndAlso holder.isTekiyoCode = True
                            updatekbn = ZaiFwConst.UpdateMaster.TekiyoRensoCode
                        Case holder.isTekiyoRenso = False AndAlso holder.isTekiyoKey = True AndAlso holder.isTekiyoCode = True
                            updatekbn = ZaiFwConst.UpdateMaster.TekiyoKeyCode
                        Case holder.isTekiyoRenso = True AndAlso holder.isTekiyoKey = True AndAlso holder.isTekiyoCode = True
                            updatekbn = ZaiFwConst.UpdateMaster.TekiyoAll
                    End Select

                    Dim logicGW As New ZaiFwCommonLogicGW
                    ' Runs only when multi-user mode is on, and reports which memo masters changed
                    ' through the combined update kind.
                    logicGW.SetMasterUpdate(Me.UserContext, updatekbn, "", "", Nothing, Nothing)
                End If

            End If

            ' The holder is stored whether or not a save happened, so the caller always receives
            ' current flags.
            Me.DataHolder = holder

            If Me.hasExclusion Then
                '排他チェック
                Dim ExInstance As New Framework.UI.ExclusionController
                ' The check runs at level None. ExclusionRelease is called only when CheckResult
                ' is False; when the check passes, nothing further is done here.
                Dim ExResultData As Framework.Data.ExclusionResultData = ExInstance.ExclusionCheck(Me.UserContext, Me.exParam, Framework.Data.ExclusionResultData.ExclusionLevel.None, False)
                If Not ExResultData.CheckResult Then
                    '再排他制御
                    ExInstance.ExclusionRelease(Me.UserContext, Me.exParam, True)
                End If
            End If
        Catch ex As Exception
            ' An exception here is reported, but e.Cancel is left unchanged, so the close still
            ' goes ahead.
            UIUtil.ShowErrorMessage("画面クローズ時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    '''    戻るからの戻り時に現在のページの保存を
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsCurrentPageCheckSave() As Boolean
        Dim ret As Boolean = False
        Dim thisPage As String = Me.CurrentPage.Name
        If thisPage = GetType(frmZaiMsRensoTekiyoInput).Name Then

            Dim currentGamen As frmZaiMsRensoTekiyoInput = DirectCast(Me.CurrentPage, frmZaiMsRensoTekiyoInput)
            ' Cell errors are checked only in a grid that has focus; an error cell in an unfocused
            ' grid does not block here.
            If currentGamen.dgdRensoTekiyo.Focused Then
                If currentGamen.dgdRensoTekiyo.Controller.IsCellError(currentGamen.dgdRensoTekiyo.ActivePosition) Then
                    '画面内にエラーのセルが存在する場合、検証
                    Return True
                End If
            End If

            '摘要データNullの項目がないかを判定
            currentGamen.GetData()
            '登録対象が１行も無い場合、保存ダイヤログを表示させない
            If currentGamen.IsAllCheck Then
                ret = True
            End If

        ElseIf thisPage = GetType(frmZaiMsKeyTekiyoInput).Name Then

            Dim currentGamen As frmZaiMsKeyTekiyoInput = DirectCast(Me.CurrentPage, frmZaiMsKeyTekiyoInput)
            ' The Key page has two grids, header and detail; only the one that has focus is
            ' checked for a cell error.
            If currentGamen.shtTekiyoKey.Focused Then
                If currentGamen.shtTekiyoKey.Controller.IsCellError(currentGamen.shtTekiyoKey.ActivePosition) Then
                    '画面内にエラーのセルが存在する場合、検証
                    Return True
                End If
            ElseIf currentGamen.shtTekiyoKeyMeisai.Focused Then
                If currentGamen.shtTekiyoKeyMeisai.Controller.IsCellError(currentGamen.shtTekiyoKeyMeisai.ActivePosition) Then
                    '画面内にエラーのセルが存在する場合、検証
                    Return True
                End If
            End If

            '摘要データNullの項目がないかを判定
            '登録対象が１行も無い場合、保存ダイヤログを表示させない
            If currentGamen.IsAllCheck Then
                ret = True
            End If
            '表示中画面の変更データの取り込み
            If ret = False Then
                currentGamen.GetData()
            End If
        ElseIf thisPage = GetType(frmZaiMsCodeTekiyoInput).Name Then


            Dim currentGamen As frmZaiMsCodeTekiyoInput = DirectCast(Me.CurrentPage, frmZaiMsCodeTekiyoInput)
            If currentGamen.dgdCodeTekiyo.Focused Then
                If currentGamen.dgdCodeTekiyo.Controller.IsCellError(currentGamen.dgdCodeTekiyo.ActivePosition) Then
                    '画面内にエラーのセルが存在する場合、検証
                    Return True
                End If
            End If

            '摘要データNullの項目がないかを判定
            currentGamen.GetData()
            '登録対象が１行も無い場合、保存ダイヤログを表示させない
            If currentGamen.IsAllCheck Then
                ret = True
            End If


        End If

        If ret Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' ノード生成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetNode()

        ' Builds a root node keyed "TekiyoInput" in the Indeterminate state, then three Checked
        ' child nodes whose parent key is "TekiyoInput". Each child's key is the same type name
        ' that F9, Closing and IsCurrentPageCheckSave compare against CurrentPage.Name.
        Me.NodeAdd("TekiyoInput", "摘要登録・訂正", Nothing, Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Default, CheckState.Indeterminate, Nothing, False)
        Me.NodeAdd("frmZaiMsRensoTekiyoInput", "連想摘要登録・訂正", "frmZaiMsRensoTekiyoInput", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Default, CheckState.Checked, "TekiyoInput", True)
        Me.NodeAdd("frmZaiMsKeyTekiyoInput", "キー摘要登録・訂正", "frmZaiMsKeyTekiyoInput", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Default, CheckState.Checked, "TekiyoInput", True)
        Me.NodeAdd("frmZaiMsCodeTekiyoInput", "コード摘要登録・訂正", "frmZaiMsCodeTekiyoInput", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Default, CheckState.Checked, "TekiyoInput", True)
    End Sub
    ''' <summary>
    '''    保存判定
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsSaveCheck() As Boolean

        '連想摘要と、表示がされているが、未選択の場合もっとも簡単な処理
        If Me.ResultData.UpdateKamokuNaibuID.Count <> 0 Then
            Return True
        End If

        If Me.ResultData.UpdateTekiyoKeyData Then
            Return True
        End If

        If Me.ResultData.UpdateTekiyoKeyMeisaiData.M_ZaiTekiyoKey.Count <> 0 Then
            Return True
        End If

        If Me.ResultData.UpdateTekiyoCodeData.Count <> 0 Then
            Return True
        End If
        Return False
    End Function

End Class
