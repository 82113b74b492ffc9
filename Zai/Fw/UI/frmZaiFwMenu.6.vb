' Handles the menu buttons in this part of the form: each click handler opens another form by name
' through FormController.Instance, sometimes passing a GeneralDataHolder whose single string value
' tells that form which mode to use. Handlers for the Shz and Koj screens first check that the
' matching context exists. If it does not, they show a message and stop. Otherwise they set
' UserContext to that context only for the Open call, and a Finally block sets it back to
' ZaiUserContext. Every click handler catches its own exceptions and shows an error dialog, so no
' exception reaches the caller. Helper members enable the project buttons from
' UseProjectGenkaKanri and turn codes from the first client info row into display labels.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class frmZaiFwMenu
    Inherits MenuBase
    Implements IZaiMenuForm, IZaiUserMenuSettei  '2023.11.10

#Region " Windows フォーム デザイナーで生成されたコード "


#End Region

#Region "共通処理"

    ''' <summary>
    ''' <para>プロジェクト原価管理を使用する場合「true」</para>
    ''' </summary>
    ''' <param name="Value"></param>
    ''' <remarks></remarks>
    ''' <history>2018/12/17 FEX【NETIS番号:CG-180011】</history>
    Private Sub SetButtonState_mnuPjOutputNameInput(Value As ZaiFwMenuButton)
        ' The flag is read again on every call and written straight to Enabled, so the button
        ' follows the current result of UseProjectGenkaKanri rather than a cached value.
        Value.Enabled = UseProjectGenkaKanri()
    End Sub

    ''' <summary>
    ''' <para>プロジェクト原価管理を使用する場合「true」</para>
    ''' </summary>
    ''' <param name="Value"></param>
    ''' <remarks></remarks>
    ''' <history>2018/12/17 FEX【NETIS番号:CG-180011】</history>
    Private Sub SetButtonState_mnuPjKeisan(Value As ZaiFwMenuButton)
        Value.Enabled = UseProjectGenkaKanri()
    End Sub

    ''' <summary>
    ''' <para>プロジェクト原価管理を使用する場合「true」</para>
    ''' </summary>
    ''' <param name="Value"></param>
    ''' <remarks></remarks>
    ''' <history>2018/12/17 FEX【NETIS番号:CG-180011】</history>
    Private Sub SetButtonState_mnuPjDaichoOutput(Value As ZaiFwMenuButton)
        Value.Enabled = UseProjectGenkaKanri()
    End Sub

    ''' <summary>
    ''' <para>プロジェクト原価管理を使用する場合「true」</para>
    ''' </summary>
    ''' <param name="Value"></param>
    ''' <remarks></remarks>
    ''' <history>2018/12/17 FEX【NETIS番号:CG-180011】</history>
    Private Sub SetButtonState_mnuPjKanriOutput(Value As ZaiFwMenuButton)
        Value.Enabled = UseProjectGenkaKanri()
    End Sub

    ''' <summary>
    ''' <para>プロジェクト原価管理を使用する場合「true」</para>
    ''' </summary>
    ''' <param name="Value"></param>
    ''' <remarks></remarks>
    ''' <history>2018/12/17 FEX【NETIS番号:CG-180011】</history>
    Private Sub SetButtonState_mnuPjGenkaOutput(Value As ZaiFwMenuButton)
        Value.Enabled = UseProjectGenkaKanri()
    End Sub

    ''' <summary>
    ''' <para>プロジェクト原価管理を使用する場合「true」</para>
    ''' </summary>
    ''' <param name="Value"></param>
    ''' <remarks></remarks>
    ''' <history>2018/12/17 FEX【NETIS番号:CG-180011】</history>
    Private Sub SetButtonState_mnuPjRengetsuOutput(Value As ZaiFwMenuButton)
        Value.Enabled = UseProjectGenkaKanri()
    End Sub

    ''' <summary>
    ''' <para>プロジェクト原価管理を使用する場合「true」</para>
    ''' </summary>
    ''' <param name="Value"></param>
    ''' <remarks></remarks>
    ''' <history>2018/12/17 FEX【NETIS番号:CG-180011】</history>
    Private Sub SetButtonState_mnuPjHaifugakuOutput(Value As ZaiFwMenuButton)
        Value.Enabled = UseProjectGenkaKanri()
    End Sub

    ''' <summary>
    ''' <para>プロジェクト原価管理を使用する場合「true」</para>
    ''' </summary>
    ''' <param name="Value"></param>
    ''' <remarks></remarks>
    ''' <history>2018/12/17 FEX【NETIS番号:CG-180011】</history>
    Private Sub SetButtonState_mnuPjSonnekiOutput(Value As ZaiFwMenuButton)
        ' This and the seven methods above all assign the same flag, so enabling or disabling any
        ' of these eight buttons elsewhere is overwritten whenever one of them runs.
        Value.Enabled = UseProjectGenkaKanri()
    End Sub

    ''' <summary>
    ''' 課税区分の表示文字列を取得する
    ''' </summary>
    Private Function GetDispKazeiString() As String
        ' Starts empty so that any code not listed below, including Nothing, produces an empty
        ' label rather than an error.
        Dim ret As String = ""
        ' Only the entry at index 0 is read, so the collection must hold at least one entry; an
        ' empty collection fails here instead of returning a label.
        Select Case m_KomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn
            Case "0"
                ret = "本則課税"
            Case "1"
                ret = "簡易課税"
            Case "2"
                ' Code "2" maps to the same label as "0", so two stored codes show identical text;
                ' only "1" gives the other label.
                ret = "本則課税"
        End Select
        Return ret
    End Function

    ''' <summary>
    ''' 申告書種類区分の表示文字列を取得する
    ''' </summary>
    Private Function GetDispShinkokuString() As String
        Dim ret As String = ""
        ' Reads the same field that mnuKsKojShinkokushoInput_Click branches on. Only "0" and "2"
        ' have labels, and every other code, "1" included, returns the empty string set above.
        Select Case m_KomonsakiInfo.M_CmmKomonsakiInfo(0).ShinkokushoShuruiKbn
            Case "0"
                ret = "一般用"
            Case "2"
                ret = "医業用"
        End Select
        Return ret
    End Function
#End Region

#Region " 登録訂正・出力"

#Region "仕訳"

    ''' <summary>
    ''' 仕訳辞書編集が押下された時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <hostory>2020.10.08 CXS-220064-CHG :仕訳辞書登録・訂正タイル機能修正</hostory>
    Public Sub mnuMsShiwakeJishoList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' The holder comes from CreateShiwakeInputBaseDataHolder before Open. If building it
            ' throws, the list form is never opened and the Catch below reports the failure.
            Dim holder = CreateShiwakeInputBaseDataHolder()
            FormController.Instance.Open("frmZaiMsShiwakeJishoList", Me, holder)


        Catch ex As Exception
            'コードの動作中にエラーが発生した場合のエラー処理
            'エラーメッセージを表示する
            UIUtil.ShowErrorMessage("仕訳辞書登録・訂正ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' <para>仕訳伝票入力・訂正が押下された時</para>
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <history>2021.02.09 CXS-220124-CHG :資金流入額システムリンク起動</history>
    Public Sub mnuSwShiwakeInput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' All the work is delegated to OpenFrmShiwakeInput, so any exception it raises ends up in
        ' this handler's error dialog.
        Try
            'Add Start 2021.02.09 CXS-220124-CHG :資金流入額システムリンク起動
            OpenFrmShiwakeInput()
            'Add End 2021.02.09 CXS-220124-CHG :資金流入額システムリンク起動

        Catch ex As Exception
            'コードの動作中にエラーが発生した場合のエラー処理
            'エラーメッセージを表示する
            UIUtil.ShowErrorMessage("仕訳伝票入力・訂正ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    '2009.04.23	分割仕訳入力反映処理追加対応 Start

    ''' <summary>
    '''分散入力データ反映処理が押下された時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub mnuSwBunsanHanneiShori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' The stored check time is cleared before Open is called, so it stays cleared even if
            ' opening the form then fails.
            Me.BunsanShiwakeLastCehckTime = Nothing

            'フォームコントローラーを使用するように変更

            FormController.Instance.Open("frmZaiSwBunsanHanneiShori", Me, Nothing)

        Catch ex As Exception
            'コードの動作中にエラーが発生した場合のエラー処理
            'エラーメッセージを表示する
            UIUtil.ShowErrorMessage("分散入力データ反映処理ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    '2009.04.23	分割仕訳入力反映処理追加対応 End


#End Region

#Region "決算"

    ''' <summary>
    ''' <para>帳票出力 試算表が押下された時</para>
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub mnuGtShisanhyoOutput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            'フォームコントローラーを使用するように変更
            Dim holder As GeneralDataHolder = New GeneralDataHolder()
            ' Shisanhyo and Seisanhyo share one output form. This "0" and the "1" in the next
            ' handler are the only things that tell that form which of the two to run.
            holder.GeneralData.Add("0")
            FormController.Instance.Open("frmZaiGtShisanhyoOutput", Me, holder)

        Catch ex As Exception
            'コードの動作中にエラーが発生した場合のエラー処理
            'エラーメッセージを表示する
            UIUtil.ShowErrorMessage("試算表出力ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' <para>帳票出力 精算表が押下された時</para>
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub mnuGtSeisanhyoOutput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            'フォームコントローラーを使用するように変更
            Dim holder As GeneralDataHolder = New GeneralDataHolder()
            ' Same form as the handler above; only this flag value differs.
            holder.GeneralData.Add("1")
            FormController.Instance.Open("frmZaiGtShisanhyoOutput", Me, holder)

        Catch ex As Exception
            'コードの動作中にエラーが発生した場合のエラー処理
            'エラーメッセージを表示する
            UIUtil.ShowErrorMessage("精算表出力ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


#Region "消費税"
    ''' <summary>
    ''' Follows the same guard-and-switch pattern as the other Shz handlers: check ShzUserContext,
    ''' switch UserContext for the Open call, then restore it.
    ''' </summary>
    Public Sub mnuSh6ShuYoshikiSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ''2023.07消費税管理方式の廃止例外処理追加対応
            If ShzUserContext Is Nothing Then
                ' The message is shown with the menu's own context, because at this point
                ' UserContext has not been switched and ShzUserContext is Nothing.
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_MenuJigyonendoUnMatch", "SystemName", "消費税申告")
                Exit Sub
            End If

            Dim holder As GeneralDataHolder = New GeneralDataHolder()
            holder.GeneralData.Add("0")
            ' The opened form reads UserContext from this menu, so the switch has to come before
            ' Open.
            Me.UserContext = ShzUserContext
            Try
                FormController.Instance.Open("frmShzVR051YoshikiSelect", Me, holder)
            Finally
                ' Always restores ZaiUserContext, not whatever value UserContext held before, so
                ' after this handler the menu is in the Zai context whether Open succeeded or
                ' threw.
                Me.UserContext = ZaiUserContext
            End Try
        Catch ex As Exception
            UIUtil.ShowErrorMessage("帳表様式選択ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' <para>消費税情報入力（帳票用）　処理期間指定が押下された時</para>
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <history>2023.07消費税管理方式の廃止例外処理追加</history>
    ''' <history>2023.11.10 予約税率対応影響調査</history>
    Public Sub mnuShKikanShitei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ''2023.07消費税管理方式の廃止例外処理追加対応
            If ShzUserContext Is Nothing Then
                ' Same guard as the other Shz handlers, although this handler later opens its form
                ' without switching UserContext.
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_MenuJigyonendoUnMatch", "SystemName", "消費税申告")
                Exit Sub
            End If

            '2023.11.10 予約税率対応影響調査 Add Start
            If Me.UserContext.Komonsaki.ToJigyoNendo >= New DateTime(2026, 10, 1) Then
                ' Only fiscal years whose end falls on or after the fixed cutoff ask for
                ' confirmation; earlier years open the form directly.
                Dim confMessage = My.Resources.frmZaiFwMenu_ConfirmR8Shinkokusho
                ' Any answer other than Yes, including closing the dialog, cancels the handler
                ' before the form opens.
                If UIUtil.ShowConfirmMessage2(UserContext, confMessage) <> MessageDialogResult2.Yes Then
                    Exit Sub
                End If
            End If
            '2023.11.10 予約税率対応影響調査 Add End

            'フォームコントローラーを使用するように変更
            FormController.Instance.Open("frmZaiShKikanShitei", Me, Nothing)

        Catch ex As Exception
            '2020.06.29 消費税表示名称変更対応
            UIUtil.ShowErrorMessage("消費税情報入力ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' <para>届出情報入力が押下された時</para>
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <history>2021.11.30 CXS-220045-CHG :Zaiシステム・消費税システム統合確認テスト課題（帳表様式平均延長２）</history>
    Public Sub mnuShTodokedeInput_Click(sender As Object, e As EventArgs)
        Try
            ''2023.07消費税管理方式の廃止例外処理追加
            If ShzUserContext Is Nothing Then
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_MenuJigyonendoUnMatch", "SystemName", "消費税申告")
                Exit Sub
            End If

            ''2021.11.30 CXS-220045-CHG :Zaiシステム・消費税システム統合確認テスト課題（帳表様式平均延長２）
            'フォームコントローラーを使用するように変更
            Dim holder As GeneralDataHolder = New GeneralDataHolder()
            holder.GeneralData.Add("0")
            Me.UserContext = ShzUserContext
            Try
                FormController.Instance.Open("frmShzTodokedeInput", Me, holder)
            Finally
                Me.UserContext = ZaiUserContext
            End Try
        Catch ex As Exception
            '2020.06.29 消費税表示名称変更対応
            UIUtil.ShowErrorMessage("届出情報入力ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' 消費税申告書出力が押下された時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <history>2023.07消費税管理方式の廃止例外処理追加</history>
    Public Sub mnuShTeiOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ''2023.07消費税管理方式の廃止例外処理追加対応
            If ShzUserContext Is Nothing Then
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_MenuJigyonendoUnMatch", "SystemName", "消費税申告")
                Exit Sub
            End If

            'リフレクションによるインスタンス生成
            Dim shzZaimuLogic = InstanceUtil.CreateInstance("Shz.BusinessLogic" & ShzUserContext.SubSystemVersion & ".dll", "ShzZaimuLogic")

            '消費税の申告書様式区分を取得
            Dim shzDs As DataSet = InstanceUtil.ExcuteInstanceMethod(shzZaimuLogic, "GetShzTableIppan", ShzUserContext)
            ' The class is loaded by reflection from an assembly whose name is "Shz.BusinessLogic"
            ' with ShzUserContext.SubSystemVersion appended directly, with no separator. Only the
            ' first row of T_ShzBase is read, so an empty table throws here and the outer Catch
            ' reports it.
            Dim shinkokushoYoshikiKbn As String = NullReplace.NStr(shzDs.Tables("T_ShzBase").Rows(0).Item("ShinkokushoYoshikiKbn"))


            '2018.08.07 8%軽減対応
            '申告書様式区分毎に適用されるフォームを選択
            Dim FormName As String = String.Empty
            ' The match is exact and case-sensitive, so a code with extra spaces, or any value
            ' outside "0" to "6", leaves FormName empty. Each of the seven codes selects exactly
            ' one output form; for example "3" opens frmShzV272TeiOut.
            If shinkokushoYoshikiKbn.Equals("0") Then
                FormName = "frmShzTeiOut"
            ElseIf shinkokushoYoshikiKbn.Equals("1") Then
                FormName = "frmShz8PerTeiOut"
                '2019.08.20 Start
            ElseIf shinkokushoYoshikiKbn.Equals("2") Then
                FormName = "frmShz6ShuTeiOut"
                '2019.08.20 End
                '2019.10.01 Add Start
            ElseIf shinkokushoYoshikiKbn.Equals("3") Then
                FormName = "frmShzV272TeiOut"
                '2019.10.01 Add End
                '2023.11.10 予約税率対応影響調査 Add Start
            ElseIf shinkokushoYoshikiKbn.Equals("4") Then
                FormName = "frmShz10PerTeiOut"
                '2023.11.10 予約税率対応影響調査 Add End
            ElseIf shinkokushoYoshikiKbn.Equals("5") Then
                FormName = "frmShzVR030TeiOut"
                '2024.03.08 予約税率対応追加のための会計様式改正対応 Add
            ElseIf shinkokushoYoshikiKbn.Equals("6") Then
                FormName = "frmShzVR051TeiOut"
            End If

            ' An unknown code shows guidance text and stops before UserContext is switched, so
            ' there is nothing to restore on this path.
            If FormName.Equals(String.Empty) Then
                'エラーメッセージを表示する
                UIUtil.ShowErrorMessage("消費税システムで申告書を作成した場合は、消費税システムから印刷してください。財務会計システムで申告書を作成する場合は、「51.消費税情報入力」にて申告書を入力してください。")
                Exit Sub
            End If

            'フォームコントローラーを使用するように変更
            Dim holder As GeneralDataHolder = New GeneralDataHolder()
            ' Reached only when FormName is not empty. Every output form selected above receives
            ' the same "0" flag.
            holder.GeneralData.Add("0")

            ' The context must be switched before Open so the opened form receives the consumption
            ' tax context. It is set back to ZaiUserContext in the Finally block.
            Me.UserContext = ShzUserContext
            Try
                FormController.Instance.Open(FormName, Me, holder)
            Finally
                Me.UserContext = ZaiUserContext
            End Try
        Catch ex As Exception
            'コードの動作中にエラーが発生した場合のエラー処理
            'エラーメッセージを表示する
            UIUtil.ShowErrorMessage("消費税申告書出力ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' 納付書入力・出力が押下された時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub mnuShNofushoInput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

            ''2023.07消費税管理方式の廃止例外処理追加
            If ShzUserContext Is Nothing Then
                ' The guard runs inside the outer Try, so the early return skips both the context
                ' switch and the Finally block.
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_MenuJigyonendoUnMatch", "SystemName", "消費税申告")
                Exit Sub
            End If

            'フォームコントローラーを使用するように変更
            Dim holder As GeneralDataHolder = New GeneralDataHolder()
            holder.GeneralData.Add("0")
            Me.UserContext = ShzUserContext
            Try
                ' The Finally below restores ZaiUserContext before the outer Catch displays any
                ' error. Unlike most handlers in this file, that Catch uses the ShowErrorMessage
                ' overload without button or icon arguments.
                FormController.Instance.Open("frmShzNofushoInput", Me, holder)
            Finally
                Me.UserContext = ZaiUserContext
            End Try

        Catch ex As Exception
            'コードの動作中にエラーが発生した場合のエラー処理
            'エラーメッセージを表示する
            '2020.06.29 消費税表示名称変更対応
            UIUtil.ShowErrorMessage("納付書入力・出力ボタン押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' 経営自己診断が押下された時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub mnuKbKeieiJikoShindan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim yurikago As YurikagoUtil = New YurikagoUtil
            ' The web context is requested with the menu's current UserContext, which is
            ' ZaiUserContext here because this handler never switches it. The crd site kind and
            ' the two keys select the page.
            Dim webMenuContext As WebMenuContextData = yurikago.GetWebMenuContext(UserContext, YurikagoUtil.siteShuruiEnum.crd, "EtcSideMenu", "KeieiJikoShindanCRD")
            ' The connection check comes first. Without a connection a plain error is shown and
            ' ShowWeb is never called, so no browser is started.
            If webMenuContext.IsInternetConnect Then
                ''webページの表示処理
                yurikago.ShowWeb(webMenuContext, YurikagoUtil.siteShuruiEnum.crd)
            Else
                UIUtil.ShowErrorMessage("インターネットに接続できませんでした。" + vbCrLf + "インターネット設定を確認した後に再度おこなってください。")
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ホームページの表示処理に失敗しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

#Region "個人決算"
    Public Sub mnuKsKessanshoInput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            'フォームコントローラーを使用するように変更
            Dim holder As GeneralDataHolder = New GeneralDataHolder()
            holder.GeneralData.Add("0") 'bool値と同様に扱う文字列
            FormController.Instance.Open("frmZaiKsInput", Me, holder)
        Catch ex As Exception
            'コードの動作中にエラーが発生した場合のエラー処理
            'エラーメッセージを表示する
            UIUtil.ShowErrorMessage("決算書作成・出力ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' <para>比較決算書作成・出力が押下された時</para>
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub mnuKsHikakuKessanshoInput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            'フォームコントローラーを使用するように変更
            Dim holder As GeneralDataHolder = New GeneralDataHolder()
            ' Shares frmZaiKsInput with the previous handler; the "1" here instead of "0" is the
            ' only difference between the two buttons.
            holder.GeneralData.Add("1")
            FormController.Instance.Open("frmZaiKsInput", Me, holder)

        Catch ex As Exception
            'コードの動作中にエラーが発生した場合のエラー処理
            'エラーメッセージを表示する
            UIUtil.ShowErrorMessage("比較決算書作成・出力ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Guards on KojUserContext instead of ShzUserContext, and passes a different system name to
    ''' the same message key.
    ''' </summary>
    Public Sub mnuKsKojKessanCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

            If KojUserContext Is Nothing Then
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_MenuJigyonendoUnMatch", "SystemName", "個人決算")
                Exit Sub
            End If

            'フォームコントローラーを使用するように変更
            Dim holder As GeneralDataHolder = New GeneralDataHolder()
            holder.GeneralData.Add("0") 'bool値と同様に扱う文字列
            ' Unlike the other Koj handlers, this one also passes a holder, with "0" as its only
            ' value.
            Me.UserContext = KojUserContext
            Try
                FormController.Instance.Open("frmKojZaiInyoShiji", Me, holder)
            Finally
                ' Puts the menu back in the Zai context even when Open throws, before the outer
                ' Catch shows the error.
                Me.UserContext = ZaiUserContext
            End Try
        Catch ex As Exception
            UIUtil.ShowErrorMessage("個人決算計算処理ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Opens its form with no holder, so that form gets nothing from this menu except the switched
    ''' UserContext.
    ''' </summary>
    Public Sub mnuKsKojBasicInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

            If KojUserContext Is Nothing Then
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_MenuJigyonendoUnMatch", "SystemName", "個人決算")
                Exit Sub
            End If

            Me.UserContext = KojUserContext
            Try
                FormController.Instance.Open("frmKojKihonAip", Me, Nothing)
            Finally
                Me.UserContext = ZaiUserContext
            End Try
        Catch ex As Exception
            UIUtil.ShowErrorMessage("個人決算基本情報登録・訂正ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Public Sub mnuKsKojShinkokushoInput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

            If KojUserContext Is Nothing Then
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_MenuJigyonendoUnMatch", "SystemName", "個人決算")
                Exit Sub
            End If

            ' Uses the same first client info row as GetDispShinkokuString, so the collection must
            ' hold at least one entry.
            Dim shinkokuShoKbn As String = m_KomonsakiInfo.M_CmmKomonsakiInfo(0).ShinkokushoShuruiKbn
            ' Only "0" and "2" open a form. Any other code ends the handler without a message, and
            ' UserContext is never switched on that path.
            Select Case shinkokuShoKbn
                Case "0"
                    'フォームコントローラーを使用するように変更
                    Me.UserContext = KojUserContext
                    Try
                        FormController.Instance.Open("frmKojAip", Me, Nothing)
                    Finally
                        Me.UserContext = ZaiUserContext
                    End Try
                ' Each branch does its own switch and restore, so a code that matches neither case
                ' leaves UserContext untouched.
                Case "2"
                    'フォームコントローラーを使用するように変更
                    Me.UserContext = KojUserContext
                    Try
                        FormController.Instance.Open("frmKojAig", Me, Nothing)
                    Finally
                        Me.UserContext = ZaiUserContext
                    End Try
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("青色申告決算書入力ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Same Koj guard-and-switch pattern as above, opening the form with no holder.
    ''' </summary>
    Public Sub mnuKsKojYoshikiSettei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

            If KojUserContext Is Nothing Then
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_MenuJigyonendoUnMatch", "SystemName", "個人決算")
                Exit Sub
            End If

            'フォームコントローラーを使用するように変更
            Me.UserContext = KojUserContext
            Try
                FormController.Instance.Open("frmKojYoshiki", Me, Nothing)
            Finally
                Me.UserContext = ZaiUserContext
            End Try
        Catch ex As Exception
            UIUtil.ShowErrorMessage("個人決算帳表出力様式登録・訂正ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same Koj pattern as above: check KojUserContext, switch for Open, restore in Finally.
    ''' </summary>
    Public Sub mnuKsKojTeishutsuShiryoOutput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

            If KojUserContext Is Nothing Then
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_MenuJigyonendoUnMatch", "SystemName", "個人決算")
                Exit Sub
            End If

            'フォームコントローラーを使用するように変更
            Me.UserContext = KojUserContext
            Try
                FormController.Instance.Open("frmKojTeiOut", Me, Nothing)
            Finally
                Me.UserContext = ZaiUserContext
            End Try
        Catch ex As Exception
            UIUtil.ShowErrorMessage("個人決算提出資料出力ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' 個人決算　減価償却費の内訳表出力が押下された時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub mnuKsKojGenkaUchiwakeOutput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' This guard runs as the first statement inside the Try, just as in the Koj handlers
            ' above.
            If KojUserContext Is Nothing Then
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_MenuJigyonendoUnMatch", "SystemName", "個人決算")
                Exit Sub
            End If

            'フォームコントローラーを使用するように変更
            Me.UserContext = KojUserContext
            Try
                FormController.Instance.Open("frmKojGenOut", Me, Nothing)
            Finally
                Me.UserContext = ZaiUserContext
            End Try
        Catch ex As Exception
            ' Uses the ShowErrorMessage overload without button or icon arguments, unlike the
            ' other Koj handlers.
            UIUtil.ShowErrorMessage("個人決算減価償却費の内訳表出力ボタン押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "ＸＢＲＬ"

    ''' <summary>
    ''' XBRL決算書作成・出力
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <history>2021.08.26 Change CXS-220015-CHG :フレームワーク部品対応(ＦＮＭリリース対象)</history>
    Public Sub mnuKsXBRLOutput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            'フォームコントローラーを使用するように変更
            Dim holder As GeneralDataHolder = New GeneralDataHolder()
            ' The three XBRL buttons all open frmZaiKsTsudoiRenkeiXBRLOutput and differ only in
            ' this value: "0", "1" or "2".
            holder.GeneralData.Add("0") '通常モード
            FormController.Instance.Open("frmZaiKsTsudoiRenkeiXBRLOutput", Me, holder)

        Catch ex As Exception
            'コードの動作中にエラーが発生した場合のエラー処理
            'エラーメッセージを表示する
            UIUtil.ShowErrorMessage("XBRL決算書データ作成ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' XBRL決算書プレビュー
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <history>2021.08.26 Change CXS-220015-CHG :フレームワーク部品対応(ＦＮＭリリース対象)</history>
    Public Sub mnuKsXBRLPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            'フォームコントローラーを使用するように変更
            Dim holder As GeneralDataHolder = New GeneralDataHolder()
            holder.GeneralData.Add("1") 'プレビューモード
            FormController.Instance.Open("frmZaiKsTsudoiRenkeiXBRLOutput", Me, holder)

        Catch ex As Exception
            'コードの動作中にエラーが発生した場合のエラー処理
            'エラーメッセージを表示する
            UIUtil.ShowErrorMessage("XBRL決算書プレビューボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' XBRL引用設定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <history>2021.08.26 Change CXS-220015-CHG :フレームワーク部品対応(ＦＮＭリリース対象)</history>
    Public Sub mnuKsXBRLInyoSettei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            'フォームコントローラーを使用するように変更
            Dim holder As GeneralDataHolder = New GeneralDataHolder()
            ' Third mode value for the shared XBRL form. It opens in the Zai context, like the
            ' other two XBRL handlers.
            holder.GeneralData.Add("2")
            FormController.Instance.Open("frmZaiKsTsudoiRenkeiXBRLOutput", Me, holder)

        Catch ex As Exception
            'コードの動作中にエラーが発生した場合のエラー処理
            'エラーメッセージを表示する
            UIUtil.ShowErrorMessage("XBRL引用設定ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

#End Region

End Class
