' Lets the user edit the journal-ledger output settings held in the first row of the output-style
' dataset, as one page of the parent frmZaiFw2PrintStyleInput form. Load takes the shared datasets
' and user context from the parent, so it must run before the page is selected. PageAfterSelect
' copies the row's values into the option buttons and the paper combo, then applies the enable
' rules. PageBeforeSelect, through PageSave, calls GetData, which writes the controls back into
' that same row object. The change handlers keep dependent panels enabled or disabled and pass the
' lower-line tax balloon check to the parent form.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Infragistics.Win.Misc
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.MultiRow

Public Class frmZaiFw2ShiwakeNikkichoYoshikiSettei

#Region "変数宣言"

    ''' <summary>ベースフォーム</summary>
    Private baseForm As frmZaiFw2PrintStyleInput

    ''' <summary>出力様式</summary>
    Private outputStyleData As ZaiOutputStyleData

    ''' <summary>出力様式行</summary>
    Private rowOutputStyleData As ZaiOutputStyleData.M_ZaiOutputStyleRow

    ''' <summary>顧問先情報データ</summary>
    Private komonsakiInfoData As CmmKomonsakiInfoData

    ''' <summary>基本情報データクラスデータセット</summary>
    Private basicInfo As ZaiBasicInfoData

    ''' <summary>ユーザーコンテキスト情報</summary>
    Private userContext As UserContextData

#End Region

#Region "画面処理"

    ''' <summary>
    ''' Load処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiFw2ShiwakeNikkichoYoshikiSettei_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The cast throws if the parent is of another type; the catch below then shows the
            ' message. Every later handler relies on these fields, and they stay Nothing if this
            ' step fails.
            baseForm = CType(Me.ParentForm, frmZaiFw2PrintStyleInput)
            outputStyleData = baseForm.ResultData.ZaiOutputStyleData
            komonsakiInfoData = baseForm.ResultData.CmmKomonsakiInfoData
            basicInfo = baseForm.ResultData.ZaiBasicInfoData
            userContext = baseForm.UserContext

            ' Element 2 of the license array decides whether the tax-category group starts
            ' enabled. This check reads TreeBase.UserContext, while PageAfterSelect reads the
            ' stored userContext field.
            If ZaiFwUIUtil.GetOptionLicense(TreeBase.UserContext, Nothing)(2) = 1 Then
                Me.gpbNikkiShohizeiKbnSettei.Enabled = True
            Else
                Me.gpbNikkiShohizeiKbnSettei.Enabled = False
            End If

            '消費税額の下段出力設定
            SetZeigakuGedanBasicSetting()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳日記帳出力様式設定画面のLoad時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "base formの処理"
    ''' <summary>
    ''' ページ選択後処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()

        Try
            ' With no style row there is nothing to show, and rowOutputStyleData stays Nothing, so
            ' GetData later writes nothing.
            If outputStyleData.M_ZaiOutputStyle.Count = 0 Then
                Exit Sub
            End If

            rowOutputStyleData = outputStyleData.M_ZaiOutputStyle(0)

            ' Index 0 is the default. It becomes 1 only when license element 5 is 1 and the stored
            ' value is "2" or "3". When that license is off the combo stays hidden at 0, so a
            ' stored "3" is saved back as "1".
            cboNikkichoPaperKbn.SelectedIndex = 0
            '用紙種類の設定
            If ZaiFwUIUtil.GetOptionLicense(userContext, Nothing)(5) = 1 Then
                Me.gpbNikkichoPaperKbn.Visible = True

                If outputStyleData.M_ZaiOutputStyle(0).NikkiKazeiKbnOutputKbn = "2" OrElse outputStyleData.M_ZaiOutputStyle(0).NikkiKazeiKbnOutputKbn = "3" Then
                    cboNikkichoPaperKbn.SelectedIndex = 1
                End If
            Else
                Me.gpbNikkichoPaperKbn.Visible = False
            End If

            '月ごとに改頁する
            If rowOutputStyleData.NikkiChangePageMonthlyKbn Then
                Me.optNikkiChangePageMonthlyKbn1.Checked = True
            Else
                Me.optNikkiChangePageMonthlyKbn0.Checked = True
            End If

            '伝票番号
            If rowOutputStyleData.NikkiDenpyoNumberKbn Then
                Me.optNikkiDenpyoNumberKbn1.Checked = True
            Else
                Me.optNikkiDenpyoNumberKbn0.Checked = True
            End If

            '科目コード
            If rowOutputStyleData.NikkiKamokuCodeKbn Then
                Me.optNikkiKamokuCodeKbn1.Checked = True
            Else
                Me.optNikkiKamokuCodeKbn0.Checked = True
            End If

            '補助コード
            If rowOutputStyleData.NikkiHojoCodeKbn Then
                Me.optNikkiHojoCodeKbn1.Checked = True
            Else
                Me.optNikkiHojoCodeKbn0.Checked = True
            End If

            '消費税区分
            If rowOutputStyleData.NikkiKazeiKbnOutputKbn.Equals("1") OrElse
               rowOutputStyleData.NikkiKazeiKbnOutputKbn.Equals("3") Then
                ' Stored values "1" and "3" select option 1; "0", "2" or any other value select
                ' option 0. GetData rebuilds the value from this option together with the combo
                ' index.
                Me.optNikkiKazeiKbnOutputKbn1.Checked = True
            Else
                Me.optNikkiKazeiKbnOutputKbn0.Checked = True
            End If

            '不課税の出力方法 
            If rowOutputStyleData.NikkiKazeiKbnFukazeiOutputKbn Then
                Me.optNikkiKazeiKbnFukazeiOutputKbn1.Checked = True
            Else
                Me.optNikkiKazeiKbnFukazeiOutputKbn0.Checked = True
            End If

            '消費税額の下段出力設定
            If rowOutputStyleData.NikkiZeigakuGedanOutputKbn = "1" Then
                ' "1" and "2" select their own options, and any other value, "0" included, falls
                ' to option 0, the choice that follows the basic-information setting.
                Me.optZeigakuGedanOutput1.Checked = True
            ElseIf rowOutputStyleData.NikkiZeigakuGedanOutputKbn = "2" Then
                Me.optZeigakuGedanOutput2.Checked = True
            Else
                Me.optZeigakuGedanOutput0.Checked = True
            End If

            '使用不能の設定
            Call Me.SetGrayOut()

            '課税区分が無課税で税込校正ＯＦＦの時「消費税区分等」を使用不能
            If komonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") AndAlso
                   basicInfo.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn = False Then
                ' This runs after SetGrayOut and after the license check in Load, so it can only
                ' turn the group off, never on. It assumes both the client-info and basic-info
                ' tables have a row 0.
                Me.gpbNikkiShohizeiKbnSettei.Enabled = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ページに移動したきたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' ページ遷移前処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean

        Try
            Call Me.PageSave()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Function


    ''' <summary>
    ''' 科目コードのCheckedChanged
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub optNikkiKamokuCodeKbn0_CheckedChanged(sender As Object, e As EventArgs) Handles optNikkiKamokuCodeKbn0.CheckedChanged, optNikkiKamokuCodeKbn1.CheckedChanged
        Try
            ' Both kamoku-code options share this handler, so one toggle can run it twice;
            ' SetGrayOut only sets Enabled flags, so repeat calls give the same result.
            Call Me.SetGrayOut()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コードのCheckedChanged処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 消費税区分の出力形式のCheckedChanged
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub optNikkiKazeiKbnOutputKbn0_CheckedChanged(sender As Object, e As EventArgs) Handles optNikkiKazeiKbnOutputKbn0.CheckedChanged
        ' Only option 0 is wired here; a change to option 1 reaches this handler only when it also
        ' flips option 0.
        Call Me.SetGrayOut()
    End Sub

    ''' <summary>
    ''' 消費税額の下段出力設定の変更時のイベントです。
    ''' </summary>
    ''' <param name="sender">イベント元</param>
    ''' <param name="e">アーギュメント</param>
    ''' <remarks></remarks>
    Private Sub optZeigakuGedanOutput0_CheckedChanged(sender As Object, e As EventArgs) Handles optZeigakuGedanOutput0.CheckedChanged
        Try

            If optZeigakuGedanOutput0.Checked Then
                ' Following the basic setting while that setting is "not output"
                ' (ShiwakeFirstInputKbn False) leads to the parent's check against option 2. When
                ' the basic setting is "output", the balloon is closed instead, matching the label
                ' text set in SetZeigakuGedanBasicSetting.
                If basicInfo.M_ZaiBasicInfo(0).ShiwakeFirstInputKbn = False Then
                    baseForm.CheckZeigakuGedanOutput(optZeigakuGedanOutput2)
                Else
                    baseForm.ZeigakuGedanBalloonTipClose()
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("消費税額の下段出力設定の変更時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 消費税額の下段出力設定の変更時のイベントです。
    ''' </summary>
    ''' <param name="sender">イベント元</param>
    ''' <param name="e">アーギュメント</param>
    ''' <remarks></remarks>
    Private Sub optZeigakuGedanOutput1_CheckedChanged(sender As Object, e As EventArgs) Handles optZeigakuGedanOutput1.CheckedChanged
        Try
            If optZeigakuGedanOutput1.Checked Then
                ' Choosing "output" always triggers the parent's check, with option 2 passed as
                ' the control it refers to.
                baseForm.CheckZeigakuGedanOutput(optZeigakuGedanOutput2)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("消費税額の下段出力設定の変更時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 消費税額の下段出力設定の変更時のイベントです。
    ''' </summary>
    ''' <param name="sender">イベント元</param>
    ''' <param name="e">アーギュメント</param>
    ''' <remarks></remarks>
    Private Sub optZeigakuGedanOutput2_CheckedChanged(sender As Object, e As EventArgs) Handles optZeigakuGedanOutput2.CheckedChanged
        Try
            If optZeigakuGedanOutput2.Checked Then
                ' Choosing option 2 closes any balloon raised by the checks in the two handlers
                ' above.
                baseForm.ZeigakuGedanBalloonTipClose()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("消費税額の下段出力設定の変更時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 確認ボタンが押された時の処理
    ''' </summary>
    ''' <param name="sender">イベント元</param>
    ''' <param name="e">アーギュメント</param>
    ''' <remarks></remarks>
    Private Sub btnAffirmation_Click(sender As Object, e As EventArgs) Handles btnAffirmation.Click
        Try
            Dim ParentFormL As frmZaiFw2PrintStyleInput = CType(Me.ParentForm, frmZaiFw2PrintStyleInput)

            ' On the last page the button closes the whole parent form; on any other page it moves
            ' on to the next page through the base class.
            If IsLastPage Then
                '閉じる
                '最終ページボタンクリック時
                ParentFormL.Close()
            Else
                '次ページへ
                MyBase.MoveNext()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンが押された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    ''' <summary>
    ''' 使用不能の設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetGrayOut()

        '基本情報項目
        '科目コードが設定されている時
        If optNikkiKamokuCodeKbn0.Checked Then
            ' Sub-code output is only selectable while account codes are printed. GetData still
            ' saves the sub-code option while these controls are disabled.
            Me.uclNikkiHojoCodeKbn.Enabled = False
            Me.pnlNikkiHojoCodeKbn.Enabled = False
        Else
            Me.uclNikkiHojoCodeKbn.Enabled = True
            Me.pnlNikkiHojoCodeKbn.Enabled = True
        End If

        '消費税区分の出力形式の設定
        If optNikkiKazeiKbnOutputKbn0.Checked Then
            ' The non-taxable output choice is enabled only while tax-category option 0 is
            ' checked; its value is saved either way.
            Me.pnlNikkiKazeiKbnFukazeiOutputKbn.Enabled = True
        Else
            Me.pnlNikkiKazeiKbnFukazeiOutputKbn.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' 入力された値の取得が行われます
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean

        GetData()

    End Function

    Friend Sub GetData()
        ' The row is Nothing when PageAfterSelect has not run or found no row. The method is
        ' Friend, so code outside this page can also pull the values.
        If rowOutputStyleData Is Nothing Then
            Exit Sub
        End If
        '月ごとに改頁する設定の取得
        If optNikkiChangePageMonthlyKbn0.Checked Then
            rowOutputStyleData.NikkiChangePageMonthlyKbn = False
        Else
            rowOutputStyleData.NikkiChangePageMonthlyKbn = True
        End If

        '伝票番号の取得
        If optNikkiDenpyoNumberKbn0.Checked Then
            rowOutputStyleData.NikkiDenpyoNumberKbn = False
        Else
            rowOutputStyleData.NikkiDenpyoNumberKbn = True
        End If

        '科目コードの取得
        If optNikkiKamokuCodeKbn0.Checked Then
            rowOutputStyleData.NikkiKamokuCodeKbn = False
        Else
            rowOutputStyleData.NikkiKamokuCodeKbn = True
        End If

        '補助コードの設定の取得
        If optNikkiHojoCodeKbn0.Checked Then
            rowOutputStyleData.NikkiHojoCodeKbn = False
        Else
            rowOutputStyleData.NikkiHojoCodeKbn = True
        End If

        '消費税区分の出力形式の設定の取得
        If cboNikkichoPaperKbn.SelectedIndex = 0 Then
            If optNikkiKazeiKbnOutputKbn0.Checked = True Then
                rowOutputStyleData.NikkiKazeiKbnOutputKbn = "0"
            Else
                rowOutputStyleData.NikkiKazeiKbnOutputKbn = "1"
            End If
        Else
            If optNikkiKazeiKbnOutputKbn0.Checked = True Then
                rowOutputStyleData.NikkiKazeiKbnOutputKbn = "2"
            Else
                rowOutputStyleData.NikkiKazeiKbnOutputKbn = "3"
            End If
        End If

        '不課税の出力方法
        rowOutputStyleData.NikkiKazeiKbnFukazeiOutputKbn = optNikkiKazeiKbnFukazeiOutputKbn1.Checked

        '消費税額の下段出力設定
        If optZeigakuGedanOutput1.Checked Then
            ' This is the reverse of the mapping in PageAfterSelect: option 1 gives "1", option 2
            ' gives "2", and otherwise "0" is stored.
            rowOutputStyleData.NikkiZeigakuGedanOutputKbn = "1"
        ElseIf optZeigakuGedanOutput2.Checked Then
            rowOutputStyleData.NikkiZeigakuGedanOutputKbn = "2"
        Else
            rowOutputStyleData.NikkiZeigakuGedanOutputKbn = "0"
        End If
    End Sub

#End Region

#Region "消費税額の下段出力設定の基本情報の値を設定"

    ''' <summary>消費税額の下段出力設定の「基本情報の設定に従う」に設定する文言を
    ''' 設定します。</summary>
    Private Sub SetZeigakuGedanBasicSetting()
        ' The label shows what "follow basic information" will actually do, taken from
        ' ShiwakeFirstInputKbn in row 0 of the basic-info table; that row must exist.
        If basicInfo.M_ZaiBasicInfo(0).ShiwakeFirstInputKbn Then
            lblZeigakuGedanBasicKbn.Text = "出力する"
        Else
            lblZeigakuGedanBasicKbn.Text = "出力しない"
        End If
    End Sub

#End Region

End Class
