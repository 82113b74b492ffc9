' Shows and edits one print-style setting: whether consumption-tax amounts are output on a lower
' line in the account breakdown. On load it takes its data objects from the parent print-style
' form's ResultData and shows the basic-info flag as a label. PageAfterSelect turns the code
' stored in row 0 of M_ZaiOutputStyle into one of three radio buttons. PageSave, through GetData,
' writes the chosen button back into that row. PageBeforeSelect saves before the page is left, and
' the confirm button either moves to the next page or closes the parent form.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class frmZaiFw2ShohizeiKamokuUchiwakeYoshikiSettei

    ''' <summary>親フォーム</summary>
    Private baseForm As frmZaiFw2PrintStyleInput

    ''' <summary>出力帳票様式データ</summary>
    Private outputStyleData As ZaiOutputStyleData

    ''' <summary>基本情報データ</summary>
    Private basicInfoData As ZaiBasicInfoData

    ''' <summary>顧問先情報データ</summary>
    Private komonsakiInfoData As CmmKomonsakiInfoData


    ''' <summary>
    ''' フォームロード処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiFw2ShohizeiKamokuUchiwakeYoshikiSettei_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load

        ' If ParentForm is not a frmZaiFw2PrintStyleInput, the CType below throws and the handler
        ' shows the load error. The fields then stay Nothing, so later page events fail on them
        ' and show their own messages.
        Try
            '親フォームと各種データのコピー
            baseForm = CType(Me.ParentForm, frmZaiFw2PrintStyleInput)
            ' PageAfterSelect, GetData and SetZeigakuGedanBasicSetting all read these fields, so
            ' they depend on this load handler having run first.
            outputStyleData = baseForm.ResultData.ZaiOutputStyleData
            basicInfoData = baseForm.ResultData.ZaiBasicInfoData
            komonsakiInfoData = baseForm.ResultData.CmmKomonsakiInfoData

            '消費税額の下段出力設定の初期表示
            SetZeigakuGedanBasicSetting()
            SetZeigakuGedanBasicSetting()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面をロードするときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 即座に移動処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()

        ' Only row 0 is read; an empty table leaves the radio buttons in their designed state.
        Try
            'データが存在しない場合は以降の処理は行わない
            If outputStyleData.M_ZaiOutputStyle.Count < 1 Then Exit Try

            '帳票様式データの各レコードに対しての処理
            With outputStyleData.M_ZaiOutputStyle(0)

                '▼区分による値の分け
                If .ShKamokuUchiwakeZeigakuGedanOutputKbn = "1" Then

                    optZeigakuGedanOutput1.Checked = True       '消費税額の下段出力設定：出力しない

                ElseIf .ShKamokuUchiwakeZeigakuGedanOutputKbn = "2" Then

                    optZeigakuGedanOutput2.Checked = True       '消費税額の下段出力設定：出力する

                Else

                    ' Any other stored code, for example "0" or "9", selects this button.
                    optZeigakuGedanOutput0.Checked = True       '消費税額の下段出力設定：基本情報の設定に従う

                End If

            End With

        Catch ex As Exception
            UIUtil.ShowErrorMessage("他のページから移動してきたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' ページ遷移前処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean

        ' The result of PageSave is not used; any exception from it is shown here rather than
        ' passed to the caller.
        Try
            '保存処理
            PageSave()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Function

    ''' <summary>
    ''' optZeigakuGedanOutput0_CheckedChanged
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optZeigakuGedanOutput0_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optZeigakuGedanOutput0.CheckedChanged

        Try

        Catch ex As Exception
            UIUtil.ShowErrorMessage("消費税額の下段出力設定の変更時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' optZeigakuGedanOutput1_CheckedChanged
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optZeigakuGedanOutput1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optZeigakuGedanOutput1.CheckedChanged

        Try

        Catch ex As Exception
            UIUtil.ShowErrorMessage("消費税額の下段出力設定の変更時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' optZeigakuGedanOutput2_CheckedChanged
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optZeigakuGedanOutput2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optZeigakuGedanOutput2.CheckedChanged

        Try

        Catch ex As Exception
            UIUtil.ShowErrorMessage("消費税額の下段出力設定の変更時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 確認ボタン処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnAffirmation_Click(sender As System.Object, e As System.EventArgs) Handles btnAffirmation.Click

        Try
            ' On the last page the whole parent form is closed instead of moving on to another
            ' page.
            If IsLastPage Then

                '最後のページは動作を閉じるボタンの様に動作する
                Me.ParentForm.Close()

            Else

                'その他のページでは次のページへ動作する
                MoveNext()

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンが押された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' ページ内容をDataSetに書き込む
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean

        ' GetData writes into row 0; with no row in M_ZaiOutputStyle it writes nothing.
        GetData()

    End Function

    ''' <summary>
    ''' ページ内容をDataSetに書き込む
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub GetData()
        ' With no row there is nothing to write into, so the radio button state is discarded.
        If outputStyleData.M_ZaiOutputStyle.Count = 0 Then Exit Sub

        '帳票様式データの各レコードに対しての処理
        With outputStyleData.M_ZaiOutputStyle(0)

            '▼ラジオボタンの状態から値の分け
            If optZeigakuGedanOutput1.Checked = True Then

                .ShKamokuUchiwakeZeigakuGedanOutputKbn = "1"        '消費税額の下段出力設定：出力しない

            ElseIf optZeigakuGedanOutput2.Checked = True Then

                .ShKamokuUchiwakeZeigakuGedanOutputKbn = "2"        '消費税額の下段出力設定：出力する

            Else

                ' Together with PageAfterSelect this gives a round trip in which a stored "9"
                ' shows as optZeigakuGedanOutput0 and is saved back as "0". Any code other than
                ' "1" or "2" therefore becomes "0" once the page is saved.
                .ShKamokuUchiwakeZeigakuGedanOutputKbn = "0"        '消費税額の下段出力設定：基本情報の設定に従う

            End If

        End With

    End Sub

    ''' <summary>
    ''' 消費税額の下段出力設定の初期表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetZeigakuGedanBasicSetting()

        '基本情報の初期表示
        If basicInfoData.M_ZaiBasicInfo(0).ShiwakeFirstInputKbn = True Then

            ' Row 0 of M_ZaiBasicInfo is read without a row check; with no row the exception
            ' reaches the load handler's message. A True ShiwakeFirstInputKbn shows 出力する, and
            ' False shows 出力しない.
            lblZeigakuGedanBasicKbn.Text = "出力する"

        Else

            lblZeigakuGedanBasicKbn.Text = "出力しない"

        End If

    End Sub

End Class
