' A dialog that collects an inclusive range of processing months, From and To, and passes it back
' through the shared data holder. On load, the last processed month is read from the holder's
' basic-info row and shown in a label. On OK, ErrorCheck validates the range against that label
' and a per-month status table. When multi-user mode is on, the selected months are then sent to a
' gateway update, and a return value of 1 stops the OK. Only after all this are the From and To
' values written to the holder and DialogResult set. Cancel just sets DialogResult to Cancel.
Imports Infragistics.Win.Misc
Imports GrapeCity.Win.MultiRow
Imports GrapeCity.Win.Input

Imports Jalnorex.Ixvorio.Framework.Attribute
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway


Public Class frmZaiSwJidoTanaoroshiTsukiShitei

#Region "定数定義"

    ''' <summary>
    ''' Message keys passed to UIUtil.ShowMessage. TsukiHanni covers both an empty field and a month
    ''' beyond the last processed month, JiOver covers a reversed range, and ShiwakeKakuteiTsuki
    ''' covers a month whose status flag is set.
    ''' </summary>
    Private Const MessageZaiErrTsukiHanni As String = "Zai_Err_TsukiHanni"
    Private Const MessageZaiErrJiOver As String = "Zai_Err_JiOver"
    Private Const MessageZaiErrShiwakeKakuteiTsuki As String = "Zai_Err_ShiwakeKakuteiTsuki"

#End Region

#Region "プロパティ"

    ''' <summary>処理データを保持するデータホルダ</summary>
    Private Property MyDataHolder() As ZaiSwJidoTanaoroshiKeisanHolder
        Set(ByVal Value As ZaiSwJidoTanaoroshiKeisanHolder)
            DataHolder = Value
        End Set
        Get
            ' A typed view over the inherited DataHolder. The CType throws if the form was given a
            ' holder of any other type.
            Return CType(DataHolder, ZaiSwJidoTanaoroshiKeisanHolder)
        End Get
    End Property

#End Region

#Region "イベント制御"

    ''' <summary>
    ''' フォームロード時の処理
    ''' </summary>
    ''' <param name="sender">イベント送信元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwJidoTanaoroshiTsukiShitei_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' 選択したデータを取得
            MyDataHolder = CType(DataHolder, ZaiSwJidoTanaoroshiKeisanHolder)

            ' 処理月初期表示
            If MyDataHolder.ZaiBasicInfo.M_ZaiBasicInfo(0).NSaishuShoriTsukiToki Is DBNull.Value OrElse MyDataHolder.ZaiBasicInfo.M_ZaiBasicInfo(0).SaishuShoriTsukiToki = 0 Then
                ' A DBNull or zero last processed month leaves the label empty. ErrorCheck takes
                ' its upper bound from this label's text, so changing how it is filled changes
                ' validation.
                lblSaishuShoriTsuki.Text = ""
            Else
                lblSaishuShoriTsuki.Text = MyDataHolder.ZaiBasicInfo.M_ZaiBasicInfo(0).SaishuShoriTsukiToki.ToString
            End If

        Catch ex As Exception

            ' The exception is shown and not rethrown, so the form stays open with whatever the
            ' label held before.
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex)

        End Try

    End Sub

    ''' <summary>
    ''' OKボタン押下時の処理
    ''' </summary>
    ''' <param name="sender">イベント送信元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Try

            ' 入力チェック
            If Me.ErrorCheck Then
                Exit Sub
            End If

            '多重ユーザーチェック
            If ZaiFwUIUtil.IsMultiUserEnable Then
                '選択月のリストを作成してロジックGWの月更新処理を呼び出す
                Dim tuksiList As New List(Of Integer)
                ' Lists every month count from From to To inclusive. From 3 to 5 gives 3, 4 and 5.
                ' ErrorCheck has already made sure To is not below From, so the list is never
                ' empty here.
                For index As Integer = uclFromShoriTsuki.GetTsukisu To uclToShoriTsuki.GetTsukisu
                    tuksiList.Add(index)
                Next

                If New ZaiFwCommonLogicGW().UpdateGetsujiSelecterData(Me.UserContext, tuksiList) = 1 Then
                    '更新排他による更新時排他エラーの場合はエラーメッセージを表示させ処理終了
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OccupyShiwakeTsuki")
                    Exit Sub
                End If
            End If

            ' The holder is written only after every check and the gateway update succeed. It
            ' stores the controls' Value converted with NInt, not the GetTsukisu counts used in
            ' validation.
            MyDataHolder.FromShoriMonth = NInt(uclFromShoriTsuki.Value)
            MyDataHolder.ToShoriMonth = NInt(uclToShoriTsuki.Value)
            ' Setting DialogResult on a modally shown form closes it, and the caller reads the
            ' range from the holder.
            Me.DialogResult = Windows.Forms.DialogResult.OK

        Catch ex As Exception

            UIUtil.ShowErrorMessage("OKボタン押下時に例外が発生しました。", ex)

        End Try

    End Sub

    ''' <summary>
    ''' キャンセルボタン押下時の処理
    ''' </summary>
    ''' <param name="sender">イベント送信元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Try

            Me.DialogResult = Windows.Forms.DialogResult.Cancel

        Catch ex As Exception

            UIUtil.ShowErrorMessage("キャンセルボタン押下時に例外が発生しました。", ex)

        End Try

    End Sub

    ''' <summary>
    ''' 処理月(自)KeyDown時の処理
    ''' </summary>
    ''' <param name="sender">イベント送信元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub uclFromShoriTsuki_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles uclFromShoriTsuki.KeyDown

        Try

            ' Modifiers must equal Shift exactly, so a combination such as Ctrl+Shift+F2 does not
            ' page the list.
            If e.Modifiers = Windows.Forms.Keys.Shift Then
                If e.KeyCode = Windows.Forms.Keys.F2 Then
                    '前ページ処理
                    uclFromShoriTsuki.PageScroll(True)
                End If

                If e.KeyCode = Windows.Forms.Keys.F3 Then
                    '次ページ処理
                    uclFromShoriTsuki.PageScroll(False)
                End If
            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage("処理月(自)KeyDown実行時に例外が発生しました。", ex)

        End Try

    End Sub

    ''' <summary>
    ''' 処理月(自)GuideSelected時の処理
    ''' </summary>
    ''' <param name="SelectData">DataSet</param>
    ''' <remarks></remarks>
    Private Sub uclFromShoriTsuki_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclFromShoriTsuki.GuideSelected

        Try

            ' After a month is picked from the guide, focus moves to the To field so the range can
            ' be finished in order.
            Me.uclToShoriTsuki.Focus()

        Catch ex As Exception

            UIUtil.ShowErrorMessage("処理月(自)GuideSelected実行時に例外が発生しました。", ex)

        End Try

    End Sub

    ''' <summary>
    ''' 処理月(至)KeyDown時の処理
    ''' </summary>
    ''' <param name="sender">イベント送信元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub uclToShoriTsuki_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles uclToShoriTsuki.KeyDown

        Try

            ' Same Shift+F2 and Shift+F3 paging as the From field, applied to the To control.
            If e.Modifiers = Windows.Forms.Keys.Shift Then
                If e.KeyCode = Windows.Forms.Keys.F2 Then
                    '前ページ処理
                    uclToShoriTsuki.PageScroll(True)
                End If

                If e.KeyCode = Windows.Forms.Keys.F3 Then
                    '次ページ処理
                    uclToShoriTsuki.PageScroll(False)
                End If
            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage("処理月(至)KeyDown実行時に例外が発生しました。", ex)

        End Try

    End Sub

    ''' <summary>
    ''' 処理月(至)KeyExit時の処理
    ''' </summary>
    ''' <param name="sender">イベント送信元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub uclToShoriTsuki_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToShoriTsuki.KeyExit

        Try

            ' Only a Tab exit copies From into an empty To, which gives a one-month range by
            ' default. Other exit keys leave To empty, and ErrorCheck then rejects it.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then
                '処理月(至)にフォーカスが無い場合、処理月(自)からコピーする(Tab移動）
                If uclToShoriTsuki.Value Is Nothing Then
                    uclToShoriTsuki.Value = uclFromShoriTsuki.Value
                End If
            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage("処理月(至)KeyExit実行時に例外が発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' 処理月(至)GuideSelected時
    ''' </summary>
    ''' <param name="SelectData">DataSet</param>
    ''' <remarks></remarks>
    Private Sub uclToShoriTsuki_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclToShoriTsuki.GuideSelected

        Try

            ' Picking the To month moves focus straight to OK.
            Me.btnOK.Focus()

        Catch ex As Exception

            UIUtil.ShowErrorMessage("処理月(至)GuideSelected実行時に例外が発生しました。", ex)

        End Try

    End Sub

#End Region

#Region "内部処理"

    ''' <summary>
    '''     入力チェック
    ''' </summary>
    ''' <returns>True：エラーあり、False：エラーなし</returns>
    ''' <remarks></remarks>
    Private Function ErrorCheck() As Boolean

        ' The result is inverted on return: each early exit returns Not False, that is True,
        ' meaning an error. Only reaching the end sets result to True, so the function returns
        ' False.
        Dim result As Boolean = False

        ' Old highlights are cleared first so only the field that fails this pass is marked.
        uclFromShoriTsuki.ClearError()
        uclToShoriTsuki.ClearError()

        Dim GW As New ZaiFwTsukisuCalcLogicGW

        ' 範囲日付逆転
        If uclFromShoriTsuki.Value Is Nothing Then
            uclFromShoriTsuki.SetError()
            UIUtil.ShowMessage(UserContext, MessageZaiErrTsukiHanni)
            uclFromShoriTsuki.Focus()
            Return Not result
        End If
        If uclToShoriTsuki.Value Is Nothing Then
            uclToShoriTsuki.SetError()
            UIUtil.ShowMessage(UserContext, MessageZaiErrTsukiHanni)
            uclToShoriTsuki.Focus()
            Return Not result
        End If
        ' Both months are compared as month counts from GetTsukisu, not as the raw values in the
        ' controls.
        Dim fromShoriTsuki As Integer = uclFromShoriTsuki.GetTsukisu
        Dim toShoriTsuki As Integer = uclToShoriTsuki.GetTsukisu
        If toShoriTsuki < fromShoriTsuki Then
            uclToShoriTsuki.SetError()
            UIUtil.ShowMessage(UserContext, MessageZaiErrJiOver)
            uclToShoriTsuki.Focus()
            Return Not result
        End If

        ' The upper bound is the last processed month label converted to a month count. For
        ' example, with a bound of 6, From 4 passes but To 7 fails the To range check.
        Dim maxTsukisu As Integer = GW.ConvertTsukiToTsukisu(UserContext, 1, NInt(lblSaishuShoriTsuki.Text))

        ' 処理月(自)範囲チェック
        If fromShoriTsuki > maxTsukisu Then
            uclFromShoriTsuki.SetError()
            UIUtil.ShowMessage(UserContext, MessageZaiErrTsukiHanni)
            uclFromShoriTsuki.Focus()
            Return Not result
        End If

        ' 処理月(至)範囲チェック
        If toShoriTsuki > maxTsukisu Then
            uclToShoriTsuki.SetError()
            UIUtil.ShowMessage(UserContext, MessageZaiErrTsukiHanni)
            uclToShoriTsuki.Focus()
            Return Not result
        End If

        ' Reads the per-month expansion table. Each row's KakuteiTsukiStatus flag blocks the range
        ' if any selected month has it set.
        Dim zaiTsukiFWData As ZaiFwTsukisuExpansionData = GW.GetTsukiInfoEx(Me.UserContext, 1)
        Dim TsukisuExpansionDs As CZaiTsukisuExpansionData.C_ZaiTsukisuExpansionDataTable = zaiTsukiFWData.TsukisuExpansionDs.C_ZaiTsukisuExpansion
        ' Rows are zero-based, so month count n maps to row n-1. From 2 to 4 checks rows 1 through
        ' 3. A flagged month anywhere in the range marks the To field, even when it is the From
        ' month itself.
        For index As Integer = fromShoriTsuki - 1 To toShoriTsuki - 1
            '仕分が確定していないかどうか
            If TsukisuExpansionDs(index).KakuteiTsukiStatus = True Then
                uclToShoriTsuki.SetError()
                UIUtil.ShowMessage(UserContext, MessageZaiErrShiwakeKakuteiTsuki)
                uclToShoriTsuki.Focus()
                Return Not result
            End If
        Next

        ' Reached only when no check failed, so the function returns False, meaning no error.
        result = True

        Return Not result

    End Function

#End Region


End Class
