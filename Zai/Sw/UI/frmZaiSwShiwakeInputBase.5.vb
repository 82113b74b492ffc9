' Handles the menu-bar clicks of the journal entry input form, each of which opens a check, guide,
' report, ledger or chart screen. Most handlers follow the same order. IsValidFurikaeDenpyo must
' pass, then WriteDB(False) stores the entry being edited, and only then does a modal screen open
' through FormController.Instance.ShowDialog, with this form as owner. Report screens are created
' with New inside Using blocks. Chart screens are created by type name from Zai.Kb2.UI.dll and
' disposed in Finally. The budget/actual check and the entry-count guide skip the
' validate-and-write step. Each handler catches every exception and shows it with
' UIUtil.ShowErrorMessage, so no exception leaves the menu event.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Gt.UI
Imports Jalnorex.Ixvorio.Zai.Hj.UI
Imports Jalnorex.Ixvorio.Zai.Ks.UI


Partial Public Class frmZaiSwShiwakeInputBase
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwShiwakeInputBase

#Region "メンバー定義"

    '2015/07/28 覚書追加 START
    'ガイダンス画面　共通定義
#End Region

#Region "機能名:frmZaiSwShiwakeInputBase_mnuKcYosanJissekiHikakuItemClick"
    ''' <summary>
    ''' frmZaiKcShiwakeInputBase.mnuKcYosanJissekiHikakuItemClickイベントデリゲート(メニューバー「予算/実績比較チェック」クリック時処理) 
    ''' </summary>
    ''' <param name="sender">イベントソース</param> 
    ''' <param name="e">イベントデータ</param> 
    ''' <remarks></remarks>
    Private Sub frmZaiSwShiwakeInputBase_mnuKcYosanJissekiHikakuItemClick(sender As Object, e As System.EventArgs) Handles Me.mnuKcYosanJissekiHikakuItemClick
        ' Unlike most handlers in this file, this one runs neither IsValidFurikaeDenpyo nor
        ' WriteDB before acting. It only passes the KcYosanJissekiHikaku check type to the
        ' inherited BasicCheck, so the entry being edited is not written first.
        Try

            '予算/実績比較チェック処理
            BasicCheck(ZaiFwConst.BasicCheckType.KcYosanJissekiHikaku)

        Catch ex As Exception
            ' Any exception thrown inside BasicCheck is caught here and shown as an error dialog
            ' rather than escaping the menu event.
            UIUtil.ShowErrorMessage("メニューバー「予算/実績比較チェック」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "機能名:frmZaiSwShiwakeInputBase_mnuShiwakeMaisuItemClick"
    ''' <summary>
    ''' frmZaiSwShiwakeInputBase.mnuShiwakeMaisuItemClickイベントデリゲート(メニューバー「仕訳枚数表示」クリック時処理) 
    ''' </summary>
    ''' <param name="sender">イベントソース</param> 
    ''' <param name="e">イベントデータ</param> 
    ''' <remarks></remarks>
    Private Sub frmZaiSwShiwakeInputBase_mnuShiwakeMaisuItemClick(sender As Object, e As System.EventArgs) Handles Me.mnuShiwakeMaisuItemClick

        ' isShiwakeGuideInit works inverted: True means InitializeGuide has not yet run for
        ' guiShiwakeMaisu. The flag is cleared only after InitializeGuide returns, so if
        ' initialization throws, the flag stays True and the next click retries it. While it stays
        ' False, later clicks go straight to the display steps.
        Try
            '初期化してない場合
            If Me.isShiwakeGuideInit = True Then

                'マルチ伝票 分枝先フラグによりデータの期間を選択する
                Me.guiShiwakeMaisu.InitializeGuide()

                '初期化済フラグON
                Me.isShiwakeGuideInit = False
            End If

            '既に表示されていたら消して再表示
            If Me.guiShiwakeMaisu.IsShowGuide = True Then
                ' A guide already on screen is deleted first, so each click rebuilds it.
                ' ShowDeleteCount and KiKbn are then assigned before DisplayGuide runs, using the
                ' first row of BasicInfoData.M_ZaiBasicInfo and this form's KiKbn as they are at
                ' the moment of the click.
                Me.guiShiwakeMaisu.DeleteGuide()
            End If

            '取消仕訳表示区分
            Me.guiShiwakeMaisu.ShowDeleteCount = Me.BasicInfoData.M_ZaiBasicInfo(0).DelDenpyoDispKbn

            '期区分
            Me.guiShiwakeMaisu.KiKbn = Me.KiKbn

            'ガイダンス表示
            Me.guiShiwakeMaisu.DisplayGuide()

        Catch ex As Exception
            ' Errors from initialization, deletion, reading M_ZaiBasicInfo(0) or display all end
            ' here. A failure after DeleteGuide leaves the earlier guide removed and no new one
            ' shown.
            UIUtil.ShowErrorMessage("メニューバー「仕訳枚数表示」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "機能名:frmZaiSwShiwakeInputBase_mnuSwCheckListOutputItemClick"
    ''' <summary>
    ''' frmZaiSwShiwakeInputBase.mnuSwCheckListOutputItemClickイベントデリゲート(メニューバー「仕訳チェックリスト」クリック時処理) 
    ''' </summary>
    ''' <param name="sender">イベントソース</param> 
    ''' <param name="e">イベントデータ</param> 
    ''' <remarks></remarks>
    Private Sub frmZaiSwShiwakeInputBase_mnuSwCheckListOutputItemClick(sender As Object, e As System.EventArgs) Handles Me.mnuSwCheckListOutputItemClick
        ' The validate, write, open sequence starts here and is repeated by every report and chart
        ' handler below. The write is reached only when validation passes, and it completes before
        ' the new screen is created.
        Try
            'チェック
            If Me.IsValidFurikaeDenpyo = False Then
                ' Leaving here skips both WriteDB and the checklist screen. An entry that fails
                ' validation is therefore neither stored nor followed by a dialog, and this
                ' handler shows no message of its own on this path.
                Exit Sub
            End If

            '入力中のデータを更新DBへ書き込み
            Me.WriteDB(False)

            ' Using disposes the checklist form when ShowDialog returns, and also if it throws.
            ' Nothing is passed as hand-over data here, whereas the trial balance and financial
            ' statement handlers pass a GeneralDataHolder.
            Using form As New frmZaiSwCheckListOutput

                '画面遷移
                FormController.Instance.ShowDialog(form, Me, Nothing)

            End Using

        Catch ex As Exception
            ' If WriteDB throws, control jumps here before the Using block is entered, so the
            ' checklist screen is never opened for that click.
            UIUtil.ShowErrorMessage("メニューバー「仕訳チェックリスト」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "機能名:frmZaiSwShiwakeInputBase_mnuSwFurikaeDenpyoOutputItemClick"
    ''' <summary>
    ''' frmZaiSwShiwakeInputBase.mnuSwFurikaeDenpyoOutputItemClickイベントデリゲート(メニューバー「振替伝票」クリック時処理) 
    ''' </summary>
    ''' <param name="sender">イベントソース</param> 
    ''' <param name="e">イベントデータ</param> 
    ''' <remarks></remarks>
    Private Sub frmZaiSwShiwakeInputBase_mnuSwFurikaeDenpyoOutputItemClick(sender As Object, e As System.EventArgs) Handles Me.mnuSwFurikaeDenpyoOutputItemClick
        ' The transfer slip handler uses the same order as the checklist handler: check, then
        ' WriteDB(False), then the modal screen.
        Try
            'チェック
            If Me.IsValidFurikaeDenpyo = False Then
                ' A False result ends the click with nothing written and no screen. The handler
                ' has no Finally, so nothing else runs on this path.
                Exit Sub
            End If

            '入力中のデータを更新DBへ書き込み
            Me.WriteDB(False)

            ' A new transfer slip form is built on each click and lives only as long as the modal
            ' dialog. Its Dispose runs when the Using block ends.
            Using form As New frmZaiSwFurikaeDenpyoOutput

                '画面遷移
                FormController.Instance.ShowDialog(form, Me, Nothing)

            End Using

        Catch ex As Exception
            ' The message text names the menu item, which is the only thing that tells the shared
            ' error dialog apart between handlers.
            UIUtil.ShowErrorMessage("メニューバー「振替伝票」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "機能名:frmZaiSwShiwakeInputBase_mnuSwNikkeihyoOutputItemClick"
    ''' <summary>
    ''' frmZaiSwShiwakeInputBase.mnuSwNikkeihyoOutputItemClickイベントデリゲート(メニューバー「日計表」クリック時処理) 
    ''' </summary>
    ''' <param name="sender">イベントソース</param> 
    ''' <param name="e">イベントデータ</param> 
    ''' <remarks></remarks>
    Private Sub frmZaiSwShiwakeInputBase_mnuSwNikkeihyoOutputItemClick(sender As Object, e As System.EventArgs) Handles Me.mnuSwNikkeihyoOutputItemClick
        ' The daily summary handler differs from the two above only in the form class it opens and
        ' the menu text in its error message.
        Try
            'チェック
            If Me.IsValidFurikaeDenpyo = False Then
                ' Exiting here means WriteDB(False) is not called, so any earlier stored state of
                ' the entry is left as it was.
                Exit Sub
            End If

            '入力中のデータを更新DBへ書き込み
            Me.WriteDB(False)

            ' frmZaiSwNikkeiHyo is opened without hand-over data. Because it is modal, this
            ' handler does not return until the user closes it.
            Using form As New frmZaiSwNikkeiHyo

                '画面遷移
                FormController.Instance.ShowDialog(form, Me, Nothing)

            End Using

        Catch ex As Exception
            ' Construction errors of frmZaiSwNikkeiHyo are reported here as well, since New runs
            ' inside the Try.
            UIUtil.ShowErrorMessage("メニューバー「日計表」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "機能名:frmZaiSwShiwakeInputBase_mnuGtShiwakeNikkichoOutputItemClick"
    ''' <summary>
    ''' frmZaiSwShiwakeInputBase.mnuGtShiwakeNikkichoOutputItemClickイベントデリゲート(メニューバー「仕訳日記帳」クリック時処理) 
    ''' </summary>
    ''' <param name="sender">イベントソース</param> 
    ''' <param name="e">イベントデータ</param> 
    ''' <remarks></remarks>
    Private Sub frmZaiSwShiwakeInputBase_mnuGtShiwakeNikkichoOutputItemClick(sender As Object, e As System.EventArgs) Handles Me.mnuGtShiwakeNikkichoOutputItemClick
        ' For the journal book output, the current input is written before the screen is created.
        ' The screen is therefore reached only after WriteDB(False) completes without throwing.
        Try
            'チェック
            If Me.IsValidFurikaeDenpyo = False Then
                ' On a failed check the handler returns at once, so frmZaiGtShiwakeNikkichoOutput
                ' is never constructed.
                Exit Sub
            End If

            '入力中のデータを更新DBへ書き込み
            Me.WriteDB(False)

            ' The form is owned by this form through the second ShowDialog argument and disposed
            ' by Using after the dialog closes.
            Using form As New frmZaiGtShiwakeNikkichoOutput

                '画面遷移
                FormController.Instance.ShowDialog(form, Me, Nothing)

            End Using

        Catch ex As Exception
            ' Exceptions thrown while the modal dialog is open and not handled inside it also
            ' arrive here.
            UIUtil.ShowErrorMessage("メニューバー「仕訳日記帳」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "機能名:frmZaiSwShiwakeInputBase_mnuGtMotochoOutputItemClick"
    ''' <summary>
    ''' frmZaiSwShiwakeInputBase.mnuGtMotochoOutputItemClickイベントデリゲート(メニューバー「総勘定元帳出力」クリック時処理) 
    ''' </summary>
    ''' <param name="sender">イベントソース</param> 
    ''' <param name="e">イベントデータ</param> 
    ''' <remarks></remarks>
    Private Sub frmZaiSwShiwakeInputBase_mnuGtMotochoOutputItemClick(sender As Object, e As System.EventArgs) Handles Me.mnuGtMotochoOutputItemClick
        ' The general ledger output follows the same three steps. Changing the order, for example
        ' opening before WriteDB, would let the screen open before the current entry is written.
        Try
            'チェック
            If Me.IsValidFurikaeDenpyo = False Then
                Exit Sub
            End If

            '入力中のデータを更新DBへ書き込み
            Me.WriteDB(False)

            ' Using scopes frmZaiGtMotochoOutput to this click; a second click creates a separate
            ' instance.
            Using form As New frmZaiGtMotochoOutput

                '画面遷移
                FormController.Instance.ShowDialog(form, Me, Nothing)

            End Using

        Catch ex As Exception
            ' WriteDB errors and ledger screen errors are both reported here under the general
            ' ledger menu name.
            UIUtil.ShowErrorMessage("メニューバー「総勘定元帳出力」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "機能名:frmZaiSwShiwakeInputBase_mnuGtHojoMotochoOutputItemClick"
    ''' <summary>
    ''' frmZaiSwShiwakeInputBase.mnuGtHojoMotochoOutputItemClickイベントデリゲート(メニューバー「補助簿出力」クリック時処理) 
    ''' </summary>
    ''' <param name="sender">イベントソース</param> 
    ''' <param name="e">イベントデータ</param> 
    ''' <remarks></remarks>
    Private Sub frmZaiSwShiwakeInputBase_mnuGtHojoMotochoOutputItemClick(sender As Object, e As System.EventArgs) Handles Me.mnuGtHojoMotochoOutputItemClick
        ' The subsidiary ledger handler repeats the validate, write, open order with
        ' frmZaiGtHojoMotochoOutput.
        Try
            'チェック
            If Me.IsValidFurikaeDenpyo = False Then
                Exit Sub
            End If

            '入力中のデータを更新DBへ書き込み
            Me.WriteDB(False)

            ' No data holder is passed, so the subsidiary ledger screen receives Nothing as its
            ' third ShowDialog argument.
            Using form As New frmZaiGtHojoMotochoOutput

                '画面遷移
                FormController.Instance.ShowDialog(form, Me, Nothing)

            End Using

        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「補助簿出力」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "機能名:frmZaiSwShiwakeInputBase_mnuGtShisanhyoOutputItemClick"
    ''' <summary>
    ''' frmZaiSwShiwakeInputBase.mnuGtShisanhyoOutputItemClickイベントデリゲート(メニューバー「試算表」クリック時処理) 
    ''' </summary>
    ''' <param name="sender">イベントソース</param> 
    ''' <param name="e">イベントデータ</param> 
    ''' <remarks></remarks>
    Private Sub frmZaiSwShiwakeInputBase_mnuGtShisanhyoOutputItemClick(sender As Object, e As System.EventArgs) Handles Me.mnuGtShisanhyoOutputItemClick
        ' The trial balance handler adds one step to the usual pattern: after the write, it builds
        ' hand-over data for the screen.
        Try
            'チェック
            If Me.IsValidFurikaeDenpyo = False Then
                ' When validation fails, the hand-over data below is never built.
                Exit Sub
            End If

            '入力中のデータを更新DBへ書き込み
            Me.WriteDB(False)

            '画面渡しデータ作成
            Dim data As New GeneralDataHolder
            'リスト生成
            data.GeneralData = New ArrayList

            '部署マスタ区分=0
            data.GeneralData.Add("0")

            ' The holder's GeneralData is a new ArrayList with exactly one element, the string
            ' "0", at index 0. It is rebuilt on every click and passed as the third argument of
            ' ShowDialog.
            Using form As New frmZaiGtShisanhyoOutput

                '画面遷移
                FormController.Instance.ShowDialog(form, Me, data)

            End Using

        Catch ex As Exception
            ' Failures while building the holder, writing or showing the trial balance all end
            ' here.
            UIUtil.ShowErrorMessage("メニューバー「試算表」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "機能名:frmZaiSwShiwakeInputBase_mnuGtNikiHikakuShisanhyoOutputItemClick"
    ''' <summary>
    ''' frmZaiSwShiwakeInputBase.mnuGtNikiHikakuShisanhyoOutputItemClickイベントデリゲート(メニューバー「二期比較試算表出力」クリック時処理) 
    ''' </summary>
    ''' <param name="sender">イベントソース</param> 
    ''' <param name="e">イベントデータ</param> 
    ''' <remarks></remarks>
    Private Sub frmZaiSwShiwakeInputBase_mnuGtNikiHikakuShisanhyoOutputItemClick(sender As Object, e As System.EventArgs) Handles Me.mnuGtNikiHikakuShisanhyoOutputItemClick
        ' The two-period comparison trial balance, unlike the plain trial balance above, is opened
        ' without any GeneralDataHolder.
        Try
            'チェック
            If Me.IsValidFurikaeDenpyo = False Then
                Exit Sub
            End If

            '入力中のデータを更新DBへ書き込み
            Me.WriteDB(False)

            ' frmZaiGtNikiHikakuShisanhyoOutput is created after WriteDB(False) returns and
            ' disposed when its dialog closes.
            Using form As New frmZaiGtNikiHikakuShisanhyoOutput

                '画面遷移
                FormController.Instance.ShowDialog(form, Me, Nothing)

            End Using

        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「二期比較試算表出力」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "機能名:frmZaiSwShiwakeInputBase_mnuGtRengetsuSonekiOutputItemClick"
    ''' <summary>
    ''' frmZaiSwShiwakeInputBase.mnuGtRengetsuSonekiOutputItemClickイベントデリゲート(メニューバー「連月損益計算書」クリック時処理) 
    ''' </summary>
    ''' <param name="sender">イベントソース</param> 
    ''' <param name="e">イベントデータ</param> 
    ''' <remarks></remarks>
    Private Sub frmZaiSwShiwakeInputBase_mnuGtRengetsuSonekiOutputItemClick(sender As Object, e As System.EventArgs) Handles Me.mnuGtRengetsuSonekiOutputItemClick
        ' The monthly income statement handler follows the shared order; only the form class and
        ' message text differ.
        Try
            'チェック
            If Me.IsValidFurikaeDenpyo = False Then
                Exit Sub
            End If

            '入力中のデータを更新DBへ書き込み
            Me.WriteDB(False)

            ' The form class spelled frmZaiGtRengetsuSonnekiOutput is created here, while the
            ' handler and menu item use the spelling Soneki.
            Using form As New frmZaiGtRengetsuSonnekiOutput

                '画面遷移
                FormController.Instance.ShowDialog(form, Me, Nothing)

            End Using

        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「連月損益計算書」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "機能名:frmZaiSwShiwakeInputBase_mnuGtSuitochoOutputItemClick"
    ''' <summary>
    ''' frmZaiSwShiwakeInputBase.mnuGtSuitochoOutputItemClickイベントデリゲート(メニューバー「出納帳」クリック時処理) 
    ''' </summary>
    ''' <param name="sender">イベントソース</param> 
    ''' <param name="e">イベントデータ</param> 
    ''' <remarks></remarks>
    Private Sub frmZaiSwShiwakeInputBase_mnuGtSuitochoOutputItemClick(sender As Object, e As System.EventArgs) Handles Me.mnuGtSuitochoOutputItemClick
        ' The cash book handler uses the same check, then write, then modal-screen flow.
        Try
            'チェック
            If Me.IsValidFurikaeDenpyo = False Then
                Exit Sub
            End If

            '入力中のデータを更新DBへ書き込み
            Me.WriteDB(False)

            ' frmZaiGtSuitochoOutput is disposed by Using whether the dialog closes normally or
            ' throws.
            Using form As New frmZaiGtSuitochoOutput

                '画面遷移
                FormController.Instance.ShowDialog(form, Me, Nothing)

            End Using

        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「出納帳」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "機能名:frmZaiSwShiwakeInputBase_mnuGtHojoShukeihyoOutputItemClick"
    ''' <summary>
    ''' frmZaiSwShiwakeInputBase.mnuGtHojoShukeihyoOutputItemClickイベントデリゲート(メニューバー「補助集計表」クリック時処理) 
    ''' </summary>
    ''' <param name="sender">イベントソース</param> 
    ''' <param name="e">イベントデータ</param> 
    ''' <remarks></remarks>
    Private Sub frmZaiSwShiwakeInputBase_mnuGtHojoShukeihyoOutputItemClick(sender As Object, e As System.EventArgs) Handles Me.mnuGtHojoShukeihyoOutputItemClick
        ' The subsidiary summary handler repeats the shared flow with a screen from the Hj group
        ' of forms.
        Try
            'チェック
            If Me.IsValidFurikaeDenpyo = False Then
                Exit Sub
            End If

            '入力中のデータを更新DBへ書き込み
            Me.WriteDB(False)

            ' The form opened is frmZaiHjShukeiOutput, while the menu item is named HojoShukeihyo;
            ' the menu name is not the class name.
            Using form As New frmZaiHjShukeiOutput

                '画面遷移
                FormController.Instance.ShowDialog(form, Me, Nothing)

            End Using

        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「補助集計表」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "機能名:frmZaiSwShiwakeInputBase_mnuKsKessanshoOutputItemClick"
    ''' <summary>
    ''' frmZaiSwShiwakeInputBase.mnuKsKessanshoOutputItemClickイベントデリゲート(メニューバー「決算書」クリック時処理) 
    ''' </summary>
    ''' <param name="sender">イベントソース</param> 
    ''' <param name="e">イベントデータ</param> 
    ''' <remarks></remarks>
    Private Sub frmZaiSwShiwakeInputBase_mnuKsKessanshoOutputItemClick(sender As Object, e As System.EventArgs) Handles Me.mnuKsKessanshoOutputItemClick
        ' The financial statement handler and the comparative statement handler below both open
        ' frmZaiKsInput.
        Try
            'チェック
            If Me.IsValidFurikaeDenpyo = False Then
                Exit Sub
            End If

            '入力中のデータを更新DBへ書き込み
            Me.WriteDB(False)

            '画面渡しデータ作成
            Dim data As New GeneralDataHolder
            'リスト生成
            data.GeneralData = New ArrayList

            '比較フラグ設定
            data.GeneralData.Add("0")

            ' Only the first GeneralData element differs between the two statement handlers. Here
            ' it is "0"; the comparative handler passes "1". That string is the only difference
            ' between the two menu items.
            Using form As New frmZaiKsInput

                '画面遷移
                FormController.Instance.ShowDialog(form, Me, data)

            End Using

        Catch ex As Exception
            ' Errors are reported under the plain statement menu name even though the same form
            ' class serves both items.
            UIUtil.ShowErrorMessage("メニューバー「決算書」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "機能名:frmZaiSwShiwakeInputBase_mnuKsHikakuKessanshoOutputItemClick"
    ''' <summary>
    ''' frmZaiSwShiwakeInputBase.mnuKsHikakuKessanshoOutputItemClickイベントデリゲート(メニューバー「比較決算書」クリック時処理) 
    ''' </summary>
    ''' <param name="sender">イベントソース</param> 
    ''' <param name="e">イベントデータ</param> 
    ''' <remarks></remarks>
    Private Sub frmZaiSwShiwakeInputBase_mnuKsHikakuKessanshoOutputItemClick(sender As Object, e As System.EventArgs) Handles Me.mnuKsHikakuKessanshoOutputItemClick
        ' The comparative statement handler is identical to the one above except for the flag
        ' string placed in the holder.
        Try
            'チェック
            If Me.IsValidFurikaeDenpyo = False Then
                Exit Sub
            End If

            '入力中のデータを更新DBへ書き込み
            Me.WriteDB(False)

            '画面渡しデータ作成
            Dim data As New GeneralDataHolder
            'リスト生成
            data.GeneralData = New ArrayList

            '比較フラグ設定
            data.GeneralData.Add("1")

            ' For example, clicking this item sends a one-element list containing "1", while the
            ' plain statement item sends "0", to the same frmZaiKsInput.
            Using form As New frmZaiKsInput

                '画面遷移
                FormController.Instance.ShowDialog(form, Me, data)

            End Using

        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「比較決算書」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "機能名:frmZaiSwShiwakeInputBase_mnuKsSankiHikakuSonekiOutputItemClick"
    ''' <summary>
    ''' frmZaiSwShiwakeInputBase.mnuKsSankiHikakuSonekiOutputItemClickイベントデリゲート(メニューバー「三期比較損益計算書」クリック時処理) 
    ''' </summary>
    ''' <param name="sender">イベントソース</param> 
    ''' <param name="e">イベントデータ</param> 
    ''' <remarks></remarks>
    Private Sub frmZaiSwShiwakeInputBase_mnuKsSankiHikakuSonekiOutputItemClick(sender As Object, e As System.EventArgs) Handles Me.mnuKsSankiHikakuSonekiOutputItemClick
        ' The three-period comparison income statement follows the shared order and passes no
        ' hand-over data.
        Try
            'チェック
            If Me.IsValidFurikaeDenpyo = False Then
                Exit Sub
            End If

            '入力中のデータを更新DBへ書き込み
            Me.WriteDB(False)

            ' The form class frmZaiKsSankiHikakuSonnekiOutput is created only after the entry has
            ' been written.
            Using form As New frmZaiKsSankiHikakuSonnekiOutput

                '画面遷移
                FormController.Instance.ShowDialog(form, Me, Nothing)

            End Using

        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「三期比較損益計算書」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "機能名:frmZaiSwShiwakeInputBase_mnuKbHikakuSonekiGraphItemClick"
    ''' <summary>
    ''' frmZaiSwShiwakeInputBase.mnuKbHikakuSonekiGraphItemClickイベントデリゲート(メニューバー「比較損益分岐点図」クリック時処理) 
    ''' </summary>
    ''' <param name="sender">イベントソース</param> 
    ''' <param name="e">イベントデータ</param> 
    ''' <remarks></remarks>
    Private Sub frmZaiSwShiwakeInputBase_mnuKbHikakuSonekiGraphItemClick(sender As Object, e As System.EventArgs) Handles Me.mnuKbHikakuSonekiGraphItemClick
        ' mdlIns is declared outside Try so Finally can see it. It stays Nothing if validation
        ' fails or creation throws, and Finally then has nothing to dispose.
        Dim mdlIns As FormBase = Nothing

        ' The chart handlers from here on load their screens by type name from Zai.Kb2.UI.dll. A
        ' misspelled or renamed type name fails only when the item is clicked.
        Try
            'チェック
            If Me.IsValidFurikaeDenpyo = False Then
                ' Exit Sub inside Try still runs Finally, where mdlIns is still Nothing, so
                ' nothing is disposed.
                Exit Sub
            End If

            '入力中のデータを更新DBへ書き込み
            Me.WriteDB(False)

            'リフレクション使用した動的インスタンスの生成
            mdlIns = CType(InstanceUtil.CreateInstance("Zai.Kb2.UI.dll", "frmZaiKb2HikakuSonnekiBunkiten", New Object() {}), FormBase)

            '画面起動
            FormController.Instance.ShowDialog(mdlIns, Me, Nothing)
            '最前面にもってくる
            Me.Activate()
        Catch ex As Exception
            ' A failed CType, raised when the created object is not a FormBase, lands here like
            ' any other error. Me.Activate is skipped on every path that reaches this Catch.
            UIUtil.ShowErrorMessage("メニューバー「比較損益分岐点図」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            'モジュールアンロード
            If mdlIns IsNot Nothing Then
                ' The reflectively created form is not in a Using block, so it is disposed here
                ' after the dialog closes, or after any exception raised once the instance
                ' existed.
                mdlIns.Dispose()
                mdlIns = Nothing
            End If
        End Try
    End Sub
#End Region

#Region "機能名:frmZaiSwShiwakeInputBase_mnuKbGyosekiSuiiGraphItemClick"
    ''' <summary>
    ''' frmZaiSwShiwakeInputBase.mnuKbGyosekiSuiiGraphItemClickイベントデリゲート(メニューバー「業績推移図印刷」クリック時処理) 
    ''' </summary>
    ''' <param name="sender">イベントソース</param> 
    ''' <param name="e">イベントデータ</param> 
    ''' <remarks></remarks>
    Private Sub frmZaiSwShiwakeInputBase_mnuKbGyosekiSuiiGraphItemClick(sender As Object, e As System.EventArgs) Handles Me.mnuKbGyosekiSuiiGraphItemClick
        ' The business trend chart uses the same pattern as the comparison break-even chart above,
        ' with a different type name.
        Dim mdlIns As FormBase = Nothing

        Try
            'チェック
            If Me.IsValidFurikaeDenpyo = False Then
                ' A failed check returns before CreateInstance, so Zai.Kb2.UI.dll is not touched
                ' on this path.
                Exit Sub
            End If

            '入力中のデータを更新DBへ書き込み
            Me.WriteDB(False)

            'リフレクション使用した動的インスタンスの生成
            mdlIns = CType(InstanceUtil.CreateInstance("Zai.Kb2.UI.dll", "frmZaiKb2GyosekiSuii", New Object() {}), FormBase)

            '画面起動
            FormController.Instance.ShowDialog(mdlIns, Me, Nothing)
            '最前面にもってくる
            Me.Activate()
        Catch ex As Exception
            ' Me.Activate runs only after ShowDialog returns normally and brings this form back to
            ' the front. An exception skips it and goes straight here, then to Finally.
            UIUtil.ShowErrorMessage("メニューバー「業績推移図印刷」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            'モジュールアンロード
            If mdlIns IsNot Nothing Then
                ' Disposal happens after the Catch block has shown any error message, because
                ' Finally runs last.
                mdlIns.Dispose()
                mdlIns = Nothing
            End If
        End Try
    End Sub
#End Region

#Region "機能名:frmZaiSwShiwakeInputBase_mnuKbBsPlGraphItemClick"
    ''' <summary>
    ''' frmZaiSwShiwakeInputBase.mnuKbBsPlGraphItemClickイベントデリゲート(メニューバー「ＢＳ／ＰＬ　構成図」クリック時処理) 
    ''' </summary>
    ''' <param name="sender">イベントソース</param> 
    ''' <param name="e">イベントデータ</param> 
    ''' <remarks></remarks>
    Private Sub frmZaiSwShiwakeInputBase_mnuKbBsPlGraphItemClick(sender As Object, e As System.EventArgs) Handles Me.mnuKbBsPlGraphItemClick
        ' The BS/PL composition chart is created from the type name frmZaiKb2BsPlKosei and handled
        ' exactly like the other chart screens.
        Dim mdlIns As FormBase = Nothing

        Try
            'チェック
            If Me.IsValidFurikaeDenpyo = False Then
                ' Finally still runs after this return, and since mdlIns is still Nothing it
                ' disposes nothing.
                Exit Sub
            End If

            '入力中のデータを更新DBへ書き込み
            Me.WriteDB(False)

            'リフレクション使用した動的インスタンスの生成
            mdlIns = CType(InstanceUtil.CreateInstance("Zai.Kb2.UI.dll", "frmZaiKb2BsPlKosei", New Object() {}), FormBase)

            '画面起動
            FormController.Instance.ShowDialog(mdlIns, Me, Nothing)
            '最前面にもってくる
            Me.Activate()
        Catch ex As Exception
            ' Errors from the BS/PL composition chart, including a type that cannot be created,
            ' are shown here.
            UIUtil.ShowErrorMessage("メニューバー「ＢＳ／ＰＬ　構成図」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            'モジュールアンロード
            If mdlIns IsNot Nothing Then
                ' Disposal is guarded by the Nothing check because creation may have failed before
                ' mdlIns was assigned.
                mdlIns.Dispose()
                mdlIns = Nothing
            End If
        End Try
    End Sub
#End Region

#Region "機能名:frmZaiSwShiwakeInputBase_mnuKbSankiHikakuTaishakuGraphItemClick"
    ''' <summary>
    ''' frmZaiSwShiwakeInputBase.mnuKbSankiHikakuTaishakuGraphItemClickイベントデリゲート(メニューバー「三期比較貸借対照表構成図」クリック時処理) 
    ''' </summary>
    ''' <param name="sender">イベントソース</param> 
    ''' <param name="e">イベントデータ</param> 
    ''' <remarks></remarks>
    Private Sub frmZaiSwShiwakeInputBase_mnuKbSankiHikakuTaishakuGraphItemClick(sender As Object, e As System.EventArgs) Handles Me.mnuKbSankiHikakuTaishakuGraphItemClick
        ' The three-period balance sheet composition chart uses the type name
        ' frmZaiKb2SankiHikakuBsKosei and the same lifetime handling.
        Dim mdlIns As FormBase = Nothing

        Try
            'チェック
            If Me.IsValidFurikaeDenpyo = False Then
                ' No write and no instance creation happen when validation fails.
                Exit Sub
            End If

            '入力中のデータを更新DBへ書き込み
            Me.WriteDB(False)

            'リフレクション使用した動的インスタンスの生成
            mdlIns = CType(InstanceUtil.CreateInstance("Zai.Kb2.UI.dll", "frmZaiKb2SankiHikakuBsKosei", New Object() {}), FormBase)

            '画面起動
            FormController.Instance.ShowDialog(mdlIns, Me, Nothing)
            '最前面にもってくる
            Me.Activate()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「三期比較貸借対照表構成図」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            'モジュールアンロード
            If mdlIns IsNot Nothing Then
                ' The instance is released here on every path where CreateInstance returned a
                ' value.
                mdlIns.Dispose()
                mdlIns = Nothing
            End If
        End Try
    End Sub
#End Region

#Region "機能名:frmZaiSwShiwakeInputBase_mnuKbSankiHikakuSonekiGraphItemClick"
    ''' <summary>
    ''' frmZaiSwShiwakeInputBase.mnuKbSankiHikakuSonekiGraphItemClickイベントデリゲート(メニューバー「三期比較損益計算表構成図」クリック時処理) 
    ''' </summary>
    ''' <param name="sender">イベントソース</param> 
    ''' <param name="e">イベントデータ</param> 
    ''' <remarks></remarks>
    Private Sub frmZaiSwShiwakeInputBase_mnuKbSankiHikakuSonekiGraphItemClick(sender As Object, e As System.EventArgs) Handles Me.mnuKbSankiHikakuSonekiGraphItemClick
        ' The three-period income statement composition chart is loaded as
        ' frmZaiKb2SankiHikakuPlKosei; the menu calls it Soneki, the type name says Pl.
        Dim mdlIns As FormBase = Nothing

        Try
            'チェック
            If Me.IsValidFurikaeDenpyo = False Then
                Exit Sub
            End If

            '入力中のデータを更新DBへ書き込み
            Me.WriteDB(False)

            'リフレクション使用した動的インスタンスの生成
            mdlIns = CType(InstanceUtil.CreateInstance("Zai.Kb2.UI.dll", "frmZaiKb2SankiHikakuPlKosei", New Object() {}), FormBase)

            '画面起動
            FormController.Instance.ShowDialog(mdlIns, Me, Nothing)
            '最前面にもってくる
            Me.Activate()
        Catch ex As Exception
            ' Errors from this chart screen are reported under the three-period income statement
            ' composition menu name.
            UIUtil.ShowErrorMessage("メニューバー「三期比較損益計算表構成図」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            'モジュールアンロード
            If mdlIns IsNot Nothing Then
                mdlIns.Dispose()
                mdlIns = Nothing
            End If
        End Try
    End Sub
#End Region

#Region "機能名:frmZaiSwShiwakeInputBase_mnuKbZChartGraphItemClick"
    ''' <summary>
    ''' frmZaiSwShiwakeInputBase.mnuKbZChartGraphItemClickイベントデリゲート(メニューバー「比較Ｚチャート印刷」クリック時処理) 
    ''' </summary>
    ''' <param name="sender">イベントソース</param> 
    ''' <param name="e">イベントデータ</param> 
    ''' <remarks></remarks>
    Private Sub frmZaiSwShiwakeInputBase_mnuKbZChartGraphItemClick(sender As Object, e As System.EventArgs) Handles Me.mnuKbZChartGraphItemClick
        ' The Z chart screen comes from the type name frmZaiKb2ZChart and follows the same create,
        ' show, activate, dispose order.
        Dim mdlIns As FormBase = Nothing

        Try
            'チェック
            If Me.IsValidFurikaeDenpyo = False Then
                Exit Sub
            End If

            '入力中のデータを更新DBへ書き込み
            Me.WriteDB(False)

            'リフレクション使用した動的インスタンスの生成
            mdlIns = CType(InstanceUtil.CreateInstance("Zai.Kb2.UI.dll", "frmZaiKb2ZChart", New Object() {}), FormBase)

            '画面起動
            FormController.Instance.ShowDialog(mdlIns, Me, Nothing)
            '最前面にもってくる
            Me.Activate()
        Catch ex As Exception
            ' Errors from the Z chart screen are reported here under the comparison Z chart menu
            ' name.
            UIUtil.ShowErrorMessage("メニューバー「比較Ｚチャート印刷」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            'モジュールアンロード
            If mdlIns IsNot Nothing Then
                mdlIns.Dispose()
                mdlIns = Nothing
            End If
        End Try
    End Sub
#End Region

#Region "機能名:frmZaiSwShiwakeInputBase_mnuKbSankiTsukiBetuGraphItemClick"
    ''' <summary>
    ''' frmZaiSwShiwakeInputBase.mnuKbSankiTsukiBetuGraphItemClickイベントデリゲート(メニューバー「３期月別図表印刷」クリック時処理) 
    ''' </summary>
    ''' <param name="sender">イベントソース</param> 
    ''' <param name="e">イベントデータ</param> 
    ''' <remarks></remarks>
    Private Sub frmZaiSwShiwakeInputBase_mnuKbSankiTsukiBetuGraphItemClick(sender As Object, e As System.EventArgs) Handles Me.mnuKbSankiTsukiBetuGraphItemClick

        ' The three-period monthly chart uses the type name frmZaiKb2SankiTsukibetsu, spelled
        ' differently from the handler's TsukiBetu.
        Dim mdlIns As FormBase = Nothing

        Try
            'チェック
            If Me.IsValidFurikaeDenpyo = False Then
                Exit Sub
            End If

            '入力中のデータを更新DBへ書き込み
            Me.WriteDB(False)

            'リフレクション使用した動的インスタンスの生成
            mdlIns = CType(InstanceUtil.CreateInstance("Zai.Kb2.UI.dll", "frmZaiKb2SankiTsukibetsu", New Object() {}), FormBase)

            '画面起動
            FormController.Instance.ShowDialog(mdlIns, Me, Nothing)
            '最前面にもってくる
            Me.Activate()
        Catch ex As Exception
            ' Errors from the three-period monthly chart are reported here, and Finally then
            ' disposes any created instance.
            UIUtil.ShowErrorMessage("メニューバー「３期月別図表印刷」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            'モジュールアンロード
            If mdlIns IsNot Nothing Then
                mdlIns.Dispose()
                mdlIns = Nothing
            End If
        End Try
    End Sub
#End Region

#Region "機能名:frmZaiSwShiwakeInputBase_mnuKbGokiHikakuGraphItemClick"
    ''' <summary>
    ''' frmZaiSwShiwakeInputBase.mnuKbGokiHikakuGraphItemClickイベントデリゲート(メニューバー「５期比較グラフ」クリック時処理) 
    ''' </summary>
    ''' <param name="sender">イベントソース</param> 
    ''' <param name="e">イベントデータ</param> 
    ''' <remarks></remarks>
    Private Sub frmZaiSwShiwakeInputBase_mnuKbGokiHikakuGraphItemClick(sender As Object, e As System.EventArgs) Handles Me.mnuKbGokiHikakuGraphItemClick
        ' The five-period comparison graph loads frmZaiKb2GokiUriageRiekiKankei, whose type name
        ' does not repeat the menu's wording.
        Dim mdlIns As FormBase = Nothing

        Try
            'チェック
            If Me.IsValidFurikaeDenpyo = False Then
                Exit Sub
            End If

            '入力中のデータを更新DBへ書き込み
            Me.WriteDB(False)

            'リフレクション使用した動的インスタンスの生成
            mdlIns = CType(InstanceUtil.CreateInstance("Zai.Kb2.UI.dll", "frmZaiKb2GokiUriageRiekiKankei", New Object() {}), FormBase)

            '画面起動
            FormController.Instance.ShowDialog(mdlIns, Me, Nothing)
            '最前面にもってくる
            Me.Activate()
        Catch ex As Exception
            ' As in every chart handler, the error dialog is shown before Finally disposes the
            ' form.
            UIUtil.ShowErrorMessage("メニューバー「５期比較グラフ」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            'モジュールアンロード
            If mdlIns IsNot Nothing Then
                ' The explicit Dispose plays the role that Using plays for the report screens
                ' built with New.
                mdlIns.Dispose()
                mdlIns = Nothing
            End If
        End Try

    End Sub
#End Region

End Class
