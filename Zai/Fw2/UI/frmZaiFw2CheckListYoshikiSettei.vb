''' <summary>
''' A wizard page edits one setting: whether the checklist prints consumption tax amounts on a lower
''' line. On load it takes three data sets from the parent print-style form's result data and shows
''' the basic info setting in a label. Each time the page is entered it loads the first output style
''' row's code into three option buttons. Before leaving, it writes the choice back into that same
''' row through PageSave and GetData, so the parent's result data holds the edit. The confirm button
''' closes the parent form on the last page and otherwise moves to the next page.
''' </summary>
Public Class frmZaiFw2CheckListYoshikiSettei

#Region "フィールド"

    Dim baseForm As frmZaiFw2PrintStyleInput
    Dim outputStyleData As Zai.Fw.Data.ZaiOutputStyleData
    Dim basicInfoData As Zai.Fw.Data.ZaiBasicInfoData
    Dim komonsakiInfoData As Zai.Fw.Data.CmmKomonsakiInfoData
#End Region

#Region "イベント"

#Region "フォームロード"

    ''' <summary>
    ''' フォームロード時処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub frmZaiFw2CheckListYoshikiSettei_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' If the parent is not this form type, the cast throws and the catch below reports it,
            ' leaving every field unset for the later handlers.
            baseForm = CType(Me.ParentForm, frmZaiFw2PrintStyleInput)
            outputStyleData = baseForm.ResultData.ZaiOutputStyleData
            basicInfoData = baseForm.ResultData.ZaiBasicInfoData
            komonsakiInfoData = baseForm.ResultData.CmmKomonsakiInfoData

            '消費税額の下段出力設定
            SetZeigakuGedanBasicSetting()

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("画面をロードするときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "ページ移動"

    ''' <summary>
    ''' ページに移動する処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()
        Try
            ' With no output style row, the option buttons keep whatever state they already have.
            If outputStyleData.M_ZaiOutputStyle.Count = 0 Then
                Return
            End If

            Dim row As Zai.Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow = outputStyleData.M_ZaiOutputStyle(0)
            ' Stored code "1" checks option 1 and "2" checks option 2; any other value, such as
            ' "0", falls through to option 0.
            If row.CheckListZeigakuGedanOutputKbn = "1" Then
                optZeigakuGedanOutput1.Checked = True
            ElseIf row.CheckListZeigakuGedanOutputKbn = "2" Then
                optZeigakuGedanOutput2.Checked = True
            Else
                optZeigakuGedanOutput0.Checked = True
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("他のページから移動してきたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' ページ移動する前に確認処理
    ''' </summary>
    ''' <returns>確認結果</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            ' Saving here writes the current choice into the row before the page is left, so the
            ' next PageAfterSelect shows it again.
            PageSave()
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Function

#End Region

#Region "消費税額の下段出力設定の変更時の処理"

    ''' <summary>
    ''' 基本情報の設定に従うの変更時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub optZeigakuGedanOutput0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optZeigakuGedanOutput0.CheckedChanged
        Try

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("消費税額の下段出力設定の変更時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力しないの変更時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub optZeigakuGedanOutput1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optZeigakuGedanOutput1.CheckedChanged
        Try

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("消費税額の下段出力設定の変更時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力するの変更時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub optZeigakuGedanOutput2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optZeigakuGedanOutput2.CheckedChanged
        Try

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("消費税額の下段出力設定の変更時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "確認ボタンが押された時の処理"

    ''' <summary>
    ''' 確認ボタンが押された時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub btnAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        Try
            ' On the last page, confirming closes the whole dialog instead of advancing one page.
            If IsLastPage Then
                Me.ParentForm.Close()
            Else
                MoveNext()
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("確認ボタンが押された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#End Region

#Region "メソッド"

    ''' <summary>
    ''' ページの保存処理
    ''' </summary>
    ''' <returns>確認結果</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean
        ' GetData changes the row object taken from the parent's ResultData, so the edit is
        ' visible to the parent form without a separate copy-back.
        GetData()
    End Function

    ''' <summary>
    ''' データを取得する
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub GetData()
        ' Writes only the first row; with no row, as on the display side, nothing is written.
        If outputStyleData.M_ZaiOutputStyle.Count = 0 Then Exit Sub
        Dim row As Zai.Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow = outputStyleData.M_ZaiOutputStyle(0)

        ' This reverses the display mapping: option 1 gives "1", option 2 gives "2", and option 0
        ' (or no option checked) gives "0". A stored "3" is shown as option 0 and is saved back as
        ' "0".
        If optZeigakuGedanOutput1.Checked Then
            row.CheckListZeigakuGedanOutputKbn = "1"

        ElseIf optZeigakuGedanOutput2.Checked Then
            row.CheckListZeigakuGedanOutputKbn = "2"

        Else
            row.CheckListZeigakuGedanOutputKbn = "0"
        End If
    End Sub

#Region "消費税額の下段出力設定の設定"

    ''' <summary>
    ''' 消費税額の下段出力設定の設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetZeigakuGedanBasicSetting()
        ' Only the first basic info row is read, with no count check, so an empty table throws and
        ' the load handler's catch reports it.
        Dim basicRow As Zai.Fw.Data.ZaiBasicInfoData.M_ZaiBasicInfoRow = basicInfoData.M_ZaiBasicInfo(0)

        ' 基本情報の設定内容を表示している
        If basicRow.ShiwakeFirstInputKbn Then
            lblZeigakuGedanBasicKbn.Text = "出力する"
        Else
            lblZeigakuGedanBasicKbn.Text = "出力しない"
        End If

    End Sub

#End Region

#End Region

End Class
