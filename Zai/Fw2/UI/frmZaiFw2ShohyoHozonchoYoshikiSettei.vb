''' <summary>
''' Edits a single output-style setting, the HozonchoZeigakuGedanOutputKbn code on the first
''' output-style row, through three option buttons. On load the page takes its datasets from the
''' parent frmZaiFw2PrintStyleInput's ResultData. Each time the page is selected, the stored code is
''' mapped onto the buttons. Before the page is left, the checked button is written back as "1", "2"
''' or "0". A label shows a default taken from the basic-info data. The confirm button closes the
''' parent form on the last page and otherwise moves to the next page.
''' </summary>
Public Class frmZaiFw2ShohyoHozonchoYoshikiSettei
    Inherits Framework.UI.TreePageBase2

    '出力様式設定を持つフォーム
    Private baseForm As frmZaiFw2PrintStyleInput

    '画面表示用データセット
    Private outputStyleData As Fw.Data.ZaiOutputStyleData
    Private basicInfoData As Fw.Data.ZaiBasicInfoData
    Private komonsakiInfoData As Fw.Data.CmmKomonsakiInfoData

    Private Sub frmZaiFw2ShohyoHozonchoYoshikiSettei_Load(ByVal sender As System.Object, _
                                                          ByVal e As System.EventArgs) _
                                                          Handles MyBase.Load
        Try
            '画面表示用データ取得
            baseForm = CType(ParentForm, frmZaiFw2PrintStyleInput)
            outputStyleData = baseForm.ResultData.ZaiOutputStyleData
            basicInfoData = baseForm.ResultData.ZaiBasicInfoData
            komonsakiInfoData = baseForm.ResultData.CmmKomonsakiInfoData

            'コントロールオブジェクトの設定
            SetZeigakuGedanBasicSetting()

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage( _
                                "画面をロードするときに例外が発生しました。", _
                                ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Protected Overrides Sub PageAfterSelect()
        Try
            If outputStyleData.M_ZaiOutputStyle.Count <> 0 Then
                '消費税額の下段出力設定
                Dim row As Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow
                ' Only row 0 is used; any further rows are neither shown nor updated.
                row = outputStyleData.M_ZaiOutputStyle(0)

                If row.HozonchoZeigakuGedanOutputKbn = "1" Then
                    optZeigakuGedanOutput1.Checked = True
                ElseIf row.HozonchoZeigakuGedanOutputKbn = "2" Then
                    optZeigakuGedanOutput2.Checked = True
                Else
                    ' Any code other than "1" or "2", "0" included, selects option 0.
                    optZeigakuGedanOutput0.Checked = True
                End If
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage( _
                            "他のページから移動してきたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            ' Saving on every page change keeps row 0 current, whichever page the user goes to
            ' next.
            PageSave()
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage( _
                           "ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    Private Sub optZeigakuGedanOutput0_CheckedChanged(ByVal sender As Object, _
                                             ByVal e As System.EventArgs) _
                                             Handles optZeigakuGedanOutput0.CheckedChanged
        ' No work is done when a button changes; the checked button is read only when GetData
        ' runs.
        Try

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage( _
                                "消費税額の下段出力設定の変更時の処理で例外が発生しました。", _
                                ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub optZeigakuGedanOutput1_CheckedChanged(ByVal sender As Object, _
                                             ByVal e As System.EventArgs) _
                                             Handles optZeigakuGedanOutput1.CheckedChanged
        Try

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage( _
                                "消費税額の下段出力設定の変更時の処理で例外が発生しました。", _
                                ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub optZeigakuGedanOutput2_CheckedChanged(ByVal sender As Object, _
                                           ByVal e As System.EventArgs) _
                                           Handles optZeigakuGedanOutput2.CheckedChanged
        Try

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage( _
                                "消費税額の下段出力設定の変更時の処理で例外が発生しました。", _
                                ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub btnAffirmation_Click(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) _
                        Handles btnAffirmation.Click
        Try
            ' On the last page the whole parent form is closed rather than moved on, so this is
            ' the exit path of the page sequence.
            If Me.IsLastPage() Then
                '最後のページまで処理し終わったら、画面を閉じる
                ParentForm.Close()
            Else
                MoveNext()
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage( _
                            "確認ボタンが押された時の処理でエラーが発生しました。", _
                             ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Protected Overrides Function PageSave() As Boolean
        ' Saving is only the copy from the buttons into the output-style row.
        Call GetData()
    End Function

    Friend Sub GetData()

        ' Writes into the first output-style row; with no row, as on the display side, nothing
        ' is written.
        If outputStyleData.M_ZaiOutputStyle.Count = 0 Then Exit Sub
        Dim rowOutputStyleData As Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow = outputStyleData.M_ZaiOutputStyle(0)

        '消費税額の下段出力設定
        If optZeigakuGedanOutput1.Checked = True Then
            rowOutputStyleData.HozonchoZeigakuGedanOutputKbn = "1"
        ElseIf optZeigakuGedanOutput2.Checked = True Then
            rowOutputStyleData.HozonchoZeigakuGedanOutputKbn = "2"
        Else
            rowOutputStyleData.HozonchoZeigakuGedanOutputKbn = "0"
        End If
    End Sub

    Private Sub SetZeigakuGedanBasicSetting()

        ' Reads row 0 of the basic-info data, so at least one row must exist; with none, the index
        ' throws inside the load handler and its error message is shown. ShiwakeFirstInputKbn True
        ' gives "出力する", and False gives "出力しない".
        If basicInfoData.M_ZaiBasicInfo(0).ShiwakeFirstInputKbn = True Then
            lblZeigakuGedanBasicKbn.Text = "出力する"
        Else
            lblZeigakuGedanBasicKbn.Text = "出力しない"
        End If

    End Sub
End Class
