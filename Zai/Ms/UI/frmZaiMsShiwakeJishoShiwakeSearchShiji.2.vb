' Handles the condition-entry screen for journal search. The Load handler casts the base
' DataHolder into m_ShiwakeInputBaseDataHolder and myDataHolder, fetches basic info and
' category-name data through the gateway, and then calls Init. The remaining handlers keep the
' from/to range fields consistent. Enter and Leave on the six code editors switch the guide
' function on and off, Enter on an empty "from" field clears its whole range and moves focus
' ahead, and Enter on an empty "to" field copies the "from" value. The function-key handlers move
' focus, close the form, or page the guide list of whichever editor is active, and each handler
' except Load catches its own exceptions and shows them through UIUtil.ShowErrorMessage.
#Region " using "

Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports GrapeCity.Win.MultiRow

#End Region

''' <summary>
''' 財務会計導入支援(固定資産台帳パッケージ)
''' </summary>
''' <remarks>
''' </remarks>
Partial Public Class frmZaiMsShiwakeJishoShiwakeSearchShiji
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    ''' <summary>基本情報データ取得ロジッククラスデータインスタンスを取得もしくは設定します。</summary>
    ''' <value>基本情報データ取得ロジッククラスデータインスタンス</value>
    ''' <returns>基本情報データ取得ロジッククラスデータインスタンス</returns>
    Private Property BasicInfoData() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiBasicInfoData
        Get
            ' Backed by m_ZaiBasicInfoData, which is assigned only in the Load handler in this
            ' code, so a read before Load has run returns whatever that field held at that point.
            Return m_ZaiBasicInfoData
        End Get
        Set(ByVal value As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiBasicInfoData)
            m_ZaiBasicInfoData = value
        End Set
    End Property

    ''' <summary>区分名称基底クラスデータインスタンスを取得もしくは設定します。</summary>
    ''' <value>区分名称基底クラスデータインスタンス</value>
    ''' <returns>区分名称基底クラスデータインスタンス</returns>
    Private Property KbnNameInfoData() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKbnNameInfoData
        Get
            ' Backed by m_ZaiKbnNameInfoData, filled alongside BasicInfoData from the same gateway
            ' result during Load.
            Return m_ZaiKbnNameInfoData
        End Get
        Set(ByVal value As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKbnNameInfoData)
            m_ZaiKbnNameInfoData = value
        End Set
    End Property

#Region " Method "

    ''' <summary>
    ''' 仕訳 2009/08/11 追加 ☆☆☆ ここから
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiMsShiwakeJishoShiwakeSearchShiji_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'データホルダーのキャスト
        MyBase.m_ShiwakeInputBaseDataHolder = CType(MyBase.DataHolder, Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeInputBaseDataHolder)
        'データホルダーからコンディションへのキャスト
        Me.myDataHolder = CType(MyBase.m_ShiwakeInputBaseDataHolder.DataHolder, ZaiMsShiwakeJishoShiwakeSearchShijiHolder)

        '固定資産台帳取得ロジッククラス
        Dim resultData As ZaiMsShiwakeJishoShiwakeSearchShijiResultData
        'ロジッククラス
        Dim gateway As New ServiceGateway.ZaiMsShiwakeJishoShiwakeSearchShijiBusinessLogicGW
        ' A single GetData call with the form's UserContext returns both data sets stored below.
        ' No Try/Catch wraps this handler, so an InvalidCastException from the two CType casts
        ' above, or any exception from GetData, propagates out of the Load event instead of being
        ' shown through UIUtil.ShowErrorMessage.
        resultData = gateway.GetData(MyBase.UserContext)

        ' If GetData returned Nothing, this member access would throw NullReferenceException; that
        ' exception would also leave Load unhandled.
        Me.BasicInfoData = resultData.BasicInfoData

        ' Init runs after both properties are set, so anything Init reads from them already holds
        ' the fetched data.
        Me.KbnNameInfoData = resultData.KbnNameInfoData


        'ビットマップ格納場所取得
        Init()
    End Sub

    ''' <summary>
    ''' 借方科目(自)/科目コードフォーカスを獲得した時
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub uclKariKamokuHojoFrom_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariKamokuHojoFrom.Enter
        Try
            ' Paired with DisabledFunction_Guide in the matching Leave handler, so the guide
            ' function is on only while one of the editors holds focus. The same Enter/Leave pair
            ' is wired for all six editors: debit from/to, credit from/to and department from/to.
            EnabledFunction_Guide()
        Catch ex As Exception
            ' The exception is caught and shown here, so it does not propagate out of the Enter
            ' event; every handler below follows the same pattern with its own message.
            UIUtil.ShowErrorMessage("借方科目(自)にフォーカスする時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方科目(自)/科目コードフォーカスを失った時
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub uclKariKamokuHojoFrom_KamokuKeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKariKamokuHojoFrom.KamokuKeyExit
        Try
            ' Only the Enter exit key runs this logic; leaving the field with any other exit key
            ' keeps the current values.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                ' A KamokuCode of -1 is what these handlers treat as no account entered. An empty
                ' start clears the whole debit range: the inner IDs of both the from and to
                ' editors are set to -1 and their errors are cleared, so no stale to-value or
                ' error marker survives.
                If Me.uclKariKamokuHojoFrom.KamokuCode = -1 Then
                    uclKariKamokuHojoFrom.SetKamokuNaibuIDDBValue(-1)
                    uclKariKamokuHojoFrom.SetHojoNaibuIDDBValue(-1)
                    uclKariKamokuHojoTo.SetKamokuNaibuIDDBValue(-1)
                    uclKariKamokuHojoTo.SetHojoNaibuIDDBValue(-1)
                    uclKariKamokuHojoFrom.ClearError()
                    uclKariKamokuHojoTo.ClearError()

                    ' Focus moves directly to the credit from editor, passing over
                    ' uclKariKamokuHojoTo, because a cleared range leaves nothing to enter there.
                    Me.uclKashiKamokuHojoFrom.Focus()
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目(自) 科目コードからキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方科目(自)/科目コードフォーカスを失った時
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub uclKariKamokuHojoFrom_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariKamokuHojoFrom.Leave
        Try

            DisabledFunction_Guide()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目(自)からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方科目(自)/ポップアップガイドを選択した時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKariKamokuHojoFrom_GuideSelected() Handles uclKariKamokuHojoFrom.GuideSelected
        ' SelectNextControl with forward, tabStopOnly, nested and wrap all True moves focus to the
        ' next tab stop after this editor, wrapping to the start of the tab order if it is the
        ' last. Each GuideSelected handler repeats this step for its own editor.
        Try
            ' ガイド選択後カーソルが設定されたフィールドの最初のコントロールへ移動する 処理
            Me.SelectNextControl(Me.uclKariKamokuHojoFrom, True, True, True, True)
            Exit Sub
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目(自)でポップアップガイドを選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方科目(至)/科目コードフォーカスを獲得した時
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub uclKariKamokuHojoTo_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariKamokuHojoTo.Enter
        Try
            EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目(至)にフォーカスする時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方科目(至)/科目コードフォーカスを失った時
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub uclKariKamokuHojoTo_KamokuKeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKariKamokuHojoTo.KamokuKeyExit
        Try
            ' Only an Enter exit with the to-account still at -1 is handled. Example: from is
            ' account 101 with sub "01" and to is empty, so Enter makes to 101/"01", turning the
            ' range into a single account.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                If Me.uclKariKamokuHojoTo.KamokuCode = -1 Then
                    ' If the from-account is also -1, nothing is copied and the to-account stays
                    ' -1.
                    If Me.uclKariKamokuHojoFrom.KamokuCode <> -1 Then
                        Me.uclKariKamokuHojoTo.KamokuCode = Me.uclKariKamokuHojoFrom.KamokuCode
                        Me.uclKariKamokuHojoTo.HojoCode = Me.uclKariKamokuHojoFrom.HojoCode
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目(至) 科目コードからキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方科目(至)/補助コードフォーカスを失った時
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub uclKariKamokuHojoTo_HojoKeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKariKamokuHojoTo.HojoKeyExit
        Try
            ' Runs when Enter leaves the sub-code part of the to editor, after the account part
            ' has been settled by the KamokuKeyExit handler above.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                ' HojoCode is compared as a string, unlike KamokuCode, which uses -1 for empty.
                If Me.uclKariKamokuHojoTo.HojoCode.Equals(String.Empty) = True Then
                    ' The from sub code is copied only when both ends name the same account.
                    ' Example: from 101/"02" and to 101/"" gives to "02". With from 101/"02" and
                    ' to 105/"", the to sub code stays empty.
                    If Me.uclKariKamokuHojoFrom.KamokuCode = Me.uclKariKamokuHojoTo.KamokuCode Then
                        Me.uclKariKamokuHojoTo.HojoCode = Me.uclKariKamokuHojoFrom.HojoCode
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目(至) 補助コードからキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方科目(至)/科目コードフォーカスを失った時
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub uclKariKamokuHojoTo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariKamokuHojoTo.Leave
        Try

            ' Switches the guide function off when focus leaves, undoing the EnabledFunction_Guide
            ' call made in the Enter handler.
            DisabledFunction_Guide()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目(至)からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 借方科目(至)/ポップアップガイドを選択した時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKariKamokuHojoTo_GuideSelected() Handles uclKariKamokuHojoTo.GuideSelected
        Try
            ' ガイド選択後カーソルが設定されたフィールドの最初のコントロールへ移動する 処理
            Me.SelectNextControl(Me.uclKariKamokuHojoTo, True, True, True, True)
            Exit Sub
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目(至)でポップアップガイドを選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 論理区分(又は)（借方,貸方）/フォーカスを失った時
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub optKariRonriKbn0_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles optKariRonriKbn0.Leave
        ' Runs when focus leaves optKariRonriKbn0 and copies the debit bounds into any empty
        ' credit bounds.
        Try
            'ActiveControl は画面のフォーカスの獲得状態 open外観フィールドが見つからないため対応
            If Me.ActiveControl Is Me.optKariRonriKbn1 Then
                ' Focus moving from this option button to its sibling optKariRonriKbn1 is not
                ' treated as leaving the choice, so the copy below runs only when focus goes
                ' somewhere else. Leaving optKariRonriKbn1 itself is not handled here.
                Exit Sub
            End If

            '貸方科目(自)が入力されていないのなら、借方のものを設定しておく
            If Me.uclKashiKamokuHojoFrom.KamokuCode = -1 Then
                ' Each credit bound is filled on its own and only when it is -1 while the matching
                ' debit bound is not. Example: debit 101/"01" to 120/"", credit from empty and
                ' credit to 130 gives credit from 101/"01", and credit to stays 130.
                If Me.uclKariKamokuHojoFrom.KamokuCode <> -1 Then
                    Me.uclKashiKamokuHojoFrom.KamokuCode = Me.uclKariKamokuHojoFrom.KamokuCode
                    Me.uclKashiKamokuHojoFrom.HojoCode = Me.uclKariKamokuHojoFrom.HojoCode
                End If
            End If

            '貸方科目(至)が入力されていないのなら、借方のものを設定しておく
            If Me.uclKashiKamokuHojoTo.KamokuCode = -1 Then
                ' The to-bound follows the same rule; a credit to-bound that already holds a code
                ' is never overwritten.
                If Me.uclKariKamokuHojoTo.KamokuCode <> -1 Then
                    Me.uclKashiKamokuHojoTo.KamokuCode = Me.uclKariKamokuHojoTo.KamokuCode
                    Me.uclKashiKamokuHojoTo.HojoCode = Me.uclKariKamokuHojoTo.HojoCode
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("論理区分「又は」からフォーカスが外れた時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方科目(自)/科目コードフォーカスを獲得した時
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub uclKashiKamokuHojoFrom_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKashiKamokuHojoFrom.Enter
        Try
            EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方科目(自)にフォーカスする時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方科目(自)/科目コードフォーカスを失った時
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub uclKashiKamokuHojoFrom_KamokuKeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKashiKamokuHojoFrom.KamokuKeyExit
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                ' Clears the credit range the same way the debit from handler does: four inner IDs
                ' are set to -1 and both errors are cleared.
                If Me.uclKashiKamokuHojoFrom.KamokuCode = -1 Then
                    uclKashiKamokuHojoFrom.SetKamokuNaibuIDDBValue(-1)
                    uclKashiKamokuHojoFrom.SetHojoNaibuIDDBValue(-1)
                    uclKashiKamokuHojoTo.SetKamokuNaibuIDDBValue(-1)
                    uclKashiKamokuHojoTo.SetHojoNaibuIDDBValue(-1)
                    uclKashiKamokuHojoFrom.ClearError()
                    uclKashiKamokuHojoTo.ClearError()

                    'パネル(決算仕訳区分)へフォーカスセット
                    Me.SelectNextControl(pnlKessanShiwakeKbn, True, True, True, True)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方科目(自) 科目コードからキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方科目(自)/科目コードフォーカスを失った時
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub uclKashiKamokuHojoFrom_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKashiKamokuHojoFrom.Leave
        Try

            DisabledFunction_Guide()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方科目(自)からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方科目(自)/ポップアップガイドを選択した時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKashiKamokuHojoFrom_GuideSelected() Handles uclKashiKamokuHojoFrom.GuideSelected
        Try
            ' ガイド選択後カーソルが設定されたフィールドの最初のコントロールへ移動する 処理
            Me.SelectNextControl(Me.uclKashiKamokuHojoFrom, True, True, True, True)
            Exit Sub
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方科目(自)でポップアップガイドを選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方科目(至)/科目コードフォーカスを獲得した時
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub uclKashiKamokuHojoTo_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKashiKamokuHojoTo.Enter
        Try
            EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方科目(至)にフォーカスする時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方科目(至)/科目コードフォーカスを失った時
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub uclKashiKamokuHojoTo_KamokuKeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKashiKamokuHojoTo.KamokuKeyExit
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                ' The credit counterpart of the debit to handler: an empty to-account on Enter
                ' takes both the account and the sub code from the credit from editor, provided
                ' that editor is not -1.
                If Me.uclKashiKamokuHojoTo.KamokuCode = -1 Then
                    If Me.uclKashiKamokuHojoFrom.KamokuCode <> -1 Then
                        Me.uclKashiKamokuHojoTo.KamokuCode = Me.uclKashiKamokuHojoFrom.KamokuCode
                        Me.uclKashiKamokuHojoTo.HojoCode = Me.uclKashiKamokuHojoFrom.HojoCode
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方科目(至) 科目コードからキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方科目(至)/補助コードフォーカスを失った時
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub uclKashiKamokuHojoTo_HojoKeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKashiKamokuHojoTo.HojoKeyExit
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                ' As on the debit side, the from sub code is copied only when the sub code is
                ' empty and both ends share the same account code.
                If Me.uclKashiKamokuHojoTo.HojoCode.Equals(String.Empty) = True Then
                    If Me.uclKashiKamokuHojoFrom.KamokuCode = Me.uclKashiKamokuHojoTo.KamokuCode Then
                        Me.uclKashiKamokuHojoTo.HojoCode = Me.uclKashiKamokuHojoFrom.HojoCode
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方科目(至) 補助コードからキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方科目(至)/科目コードフォーカスを失った時
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub uclKashiKamokuHojoTo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKashiKamokuHojoTo.Leave
        Try

            DisabledFunction_Guide()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方科目(至)からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方科目(至)/ポップアップガイドを選択した時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKashiKamokuHojoTo_GuideSelected() Handles uclKashiKamokuHojoTo.GuideSelected
        Try
            ' ガイド選択後カーソルが設定されたフィールドの最初のコントロールへ移動する 処理
            Me.SelectNextControl(Me.uclKashiKamokuHojoTo, True, True, True, True)
            Exit Sub
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方科目(至)でポップアップガイドを選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 伝票番号(自)フォーカスを失った時
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub txtDenpyoNumberFrom_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtDenpyoNumberFrom.KeyExit
        ' The slip-number fields test DisplayText for emptiness rather than a -1 code.
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                ' An empty start clears both slip-number editors and their errors, then sends
                ' focus to txtTekiyo1, passing over txtDenpyoNumberTo.
                If Me.txtDenpyoNumberFrom.DisplayText.Equals(String.Empty) = True Then
                    Me.txtDenpyoNumberFrom.Clear()
                    Me.txtDenpyoNumberTo.Clear()
                    Me.txtDenpyoNumberFrom.ClearError()
                    Me.txtDenpyoNumberTo.ClearError()

                    '摘要(1)へフォーカス
                    Me.txtTekiyo1.Focus()
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票番号(自)からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ' 2009/07/21 追加 ↓ 伝票番号(至)が未入力時に、(自)を設定 ---------------------------------------
    ''' <summary>
    ''' 伝票番号(至)フォーカスを失った時
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub txtDenpyoNumberTo_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtDenpyoNumberTo.KeyExit
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                ' An empty end takes the start's DBValue, making the range a single slip. Example:
                ' from 1050 and to blank gives to 1050. If the start is also empty, the end
                ' receives the start's DBValue as it is.
                If Me.txtDenpyoNumberTo.DisplayText.Equals(String.Empty) = True Then
                    Me.txtDenpyoNumberTo.DBValue = Me.txtDenpyoNumberFrom.DBValue
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票番号(至)からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ' 2009/07/21 追加 ↑ ------------------------------------------------------------------------------

    ''' <summary>
    ''' 部門コード(自)/フォーカスを獲得した時
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub uclBumonCodeFrom_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclBumonCodeFrom.Enter
        Try
            EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード(自)にフォーカスする時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 部門コード(自)/フォーカスを失った時
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub uclBumonCodeFrom_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclBumonCodeFrom.KeyExit
        Try
            ' For department codes the empty state is DBNull.Value rather than -1, and emptiness
            ' is judged from Text.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                If Me.uclBumonCodeFrom.Text.Equals(String.Empty) = True Then
                    ' Both ends are nulled so that no end value remains without a start, and both
                    ' errors are cleared.
                    Me.uclBumonCodeFrom.DBValue = DBNull.Value
                    Me.uclBumonCodeTo.DBValue = DBNull.Value
                    Me.uclBumonCodeFrom.ClearError()
                    Me.uclBumonCodeTo.ClearError()

                    '部門コード（自）が未入力時、確認ボタンへフォーカスセット
                    Me.btnBaseAffirmation.Focus()
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード(自)からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 部門コード(自)/フォーカスを失った時
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub uclBumonCodeFrom_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclBumonCodeFrom.Leave
        Try

            DisabledFunction_Guide()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード(自)からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 部門コード(自)/ポップアップガイドを選択した時
    ''' </summary>
    ''' <param name="SelectData">選択されたデータ</param>
    ''' <remarks></remarks>
    Private Sub uclBumonCodeFrom_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclBumonCodeFrom.GuideSelected
        Try
            ' ガイド選択後カーソルが設定されたフィールドの最初のコントロールへ移動する 処理
            Me.SelectNextControl(Me.uclBumonCodeFrom, True, True, True, True)
            Exit Sub
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード(自)でポップアップガイドを選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 部門コード(至)/フォーカスを獲得した時
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub uclBumonCodeTo_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclBumonCodeTo.Enter
        Try
            EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード(至)にフォーカスする時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ' 2009/08/05 追加 ↓ 部門コード(至)が未入力時に、部門コード(自)を設定 -------------------------------
    ''' <summary>
    ''' 部門コード(至)/フォーカスを失った時
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub uclBumonCodeTo_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclBumonCodeTo.KeyExit
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                If Me.uclBumonCodeTo.Text.Equals(String.Empty) = True Then
                    ' Copies the start's DBValue into an empty end. Example: start "200" and end
                    ' blank gives end "200"; if the start is DBNull, the end also becomes DBNull.
                    Me.uclBumonCodeTo.DBValue = Me.uclBumonCodeFrom.DBValue
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード(至)からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ' 2009/08/05 追加 ↑ ------------------------------------------------------------------------------

    ''' <summary>
    ''' 部門コード(至)/フォーカスを失った時
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub uclBumonCodeTo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclBumonCodeTo.Leave
        Try

            ' Pairs with EnabledFunction_Guide in uclBumonCodeTo_Enter.
            DisabledFunction_Guide()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード(至)からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 部門コード(至)/ポップアップガイドを選択した時
    ''' </summary>
    ''' <param name="SelectData">選択されたデータ</param>
    ''' <remarks></remarks>
    Private Sub uclBumonCodeTo_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclBumonCodeTo.GuideSelected
        Try
            ' ガイド選択後カーソルが設定されたフィールドの最初のコントロールへ移動する 処理
            Me.SelectNextControl(Me.uclBumonCodeTo, True, True, True, True)
            Exit Sub
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード(至)でポップアップガイドを選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 基本ファンクション/[F10:確認]が押下されたとき
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            ' The key event is ignored while F10 is disabled on the function bar; SF2, SF3 and F12
            ' are guarded by their own Enabled flags in the same way.
            If Not Me.uclBaseFunction.F10Enabled Then
                Return
            End If

            ' Only moves focus to the confirm button. Focus does not raise the button's Click, so
            ' any confirm action runs only when the button itself is activated.
            Me.btnBaseAffirmation.Focus()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10:確認へ実行中に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 基本ファンクション/[F12:終了]が押下されたとき
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            If Not Me.uclBaseFunction.F12Enabled Then
                Return
            End If

            ' EvasionValid runs before CloseMe. If EvasionValid throws, CloseMe is skipped and the
            ' error message is shown instead, so the form stays open.
            Me.EvasionValid()
            Me.CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了が押下されたときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 基本ファンクション/[SF2:案内前進]が押下されたとき
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown
        Try
            If Not Me.uclBaseFunction.SF2Enabled Then
                Return
            End If
            ' Dispatches on the type of the form's ActiveControl. An account editor always pages
            ' its guide; a department editor pages only when its guide data has rows. For any
            ' other active control the key does nothing.
            If TypeOf Me.ActiveControl Is ZaiFwKamokuHojoIDTextEditor Then
                Dim uclKamoku As ZaiFwKamokuHojoIDTextEditor = CType(Me.ActiveControl, ZaiFwKamokuHojoIDTextEditor)
                uclKamoku.PageScroll(True)
            ElseIf TypeOf Me.ActiveControl Is ZaiFwBumonIDTextEditor Then
                Dim uclBumon As ZaiFwBumonIDTextEditor = CType(Me.ActiveControl, ZaiFwBumonIDTextEditor)
                ' The row count of GuideData.M_CmmZaiKomonsakiBumonInfo decides whether there is a
                ' guide list to page. With zero rows PageScroll is not called. If GuideData were
                ' Nothing, the resulting exception would be caught and shown.
                If uclBumon.GuideData.M_CmmZaiKomonsakiBumonInfo.Rows.Count <> 0 Then
                    uclBumon.PageScroll(True)
                Else
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進が押下されたときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 基本ファンクション/[SF3:案内後退]が押下されたとき
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown
        Try
            If Not Me.uclBaseFunction.SF3Enabled Then
                Return
            End If
            ' The same dispatch as SF2, but PageScroll receives False where SF2 passes True, which
            ' moves through the guide in the opposite direction.
            If TypeOf Me.ActiveControl Is ZaiFwKamokuHojoIDTextEditor Then
                Dim uclKamoku As ZaiFwKamokuHojoIDTextEditor = CType(Me.ActiveControl, ZaiFwKamokuHojoIDTextEditor)
                uclKamoku.PageScroll(False)
            ElseIf TypeOf Me.ActiveControl Is ZaiFwBumonIDTextEditor Then
                Dim uclBumon As ZaiFwBumonIDTextEditor = CType(Me.ActiveControl, ZaiFwBumonIDTextEditor)
                ' The same zero-row check as in SF2 guards the backward paging for department
                ' editors.
                If uclBumon.GuideData.M_CmmZaiKomonsakiBumonInfo.Rows.Count <> 0 Then
                    uclBumon.PageScroll(False)
                Else
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退が押下されたときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region
End Class
