' A page of the print-style input form that loads the first row of the output-style table into
' pairs of radio buttons, keeps the tax-option panels consistent, and writes the choices back to
' the same row. PageAfterSelect fills the controls from the parent form's ResultData when the page
' is shown, then calls SetShohizeiKbnEnabled. PageBeforeSelect saves through PageSave and GetData
' before the page changes. The CheckedChanged handlers re-run the panel logic and mirror the two
' alternative tax-display option pairs. All state lives in the parent form's datasets, and only
' row 0 of each table is read or written.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
''' <summary>プロジェクト台帳出力様式設定</summary>
<ClassVersionAttribute("1.8.1")> _
Public Class frmZaiFw2DaichoYoshikiSettei

    ''' <summary> 仮勘定課税区分：免税</summary>
    Private Const KazeiKbnMenzei As String = "0"

#Region "フォーム処理"

    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
    End Sub

    ''' <summary>
    ''' ページを選択した後の処理
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        Try
            ' The parent form must be a frmZaiFw2PrintStyleInput, or DirectCast throws and the
            ' error dialog below is shown.
            Dim ZaiOutputStyleData As ZaiOutputStyleData = DirectCast(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData
            ' With an empty style table nothing is loaded, and the controls keep their designer
            ' defaults.
            If 0 <> ZaiOutputStyleData.M_ZaiOutputStyle.Count Then
                ' Row 0 of the client and basic-info tables is read before any control is set, so
                ' if either table is empty the exception leaves every control unchanged.
                Dim cmmKomonsakiInfoRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = DirectCast(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.CmmKomonsakiInfoData.M_CmmKomonsakiInfo(0)
                Dim zaiBasicInfoRow As ZaiBasicInfoData.M_ZaiBasicInfoRow = DirectCast(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0)
                Dim ZaiOutputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow = ZaiOutputStyleData.M_ZaiOutputStyle(0)

                With ZaiOutputStyleRow
                    '取引のないプロジェクト
                    optTorihikiNashiProject0.Checked = .DaichoTorihikiNashiProjectOutputKbn
                    ' Each Boolean flag drives a pair: option 0 is checked when it is True and
                    ' option 1 when it is False, so exactly one of the pair ends up checked.
                    optTorihikiNashiProject1.Checked = Not (.DaichoTorihikiNashiProjectOutputKbn)
                    '伝票番号
                    optDenpyoNumber0.Checked = .DaichoDenpyoNumberOutputKbn
                    optDenpyoNumber1.Checked = Not .DaichoDenpyoNumberOutputKbn
                    '科目コード
                    optKamokuCode0.Checked = .DaichoKamokuCodeOutputKbn
                    optKamokuCode1.Checked = Not .DaichoKamokuCodeOutputKbn
                    ' 消費税区分1
                    optShohizeiKbnInfo0.Checked = .DaichoShohizeiInfoOutputKbn
                    optShohizeiKbnInfo1.Checked = Not .DaichoShohizeiInfoOutputKbn
                    '課税ラジオ１
                    If .DaichoKazeiKbnOutputKbn.Equals("1") Then
                        optKazeiKbnOutputKbn1.Checked = True
                    Else
                        optKazeiKbnOutputKbn0.Checked = True
                    End If
                    '課税ラジオ２
                    If .DaichoKazeiKbnRyakuShikiOutputKbn.Equals("0") Then
                        optKazeiKbnRyakuShikiOutputKbn0.Checked = True
                    Else
                        optKazeiKbnRyakuShikiOutputKbn1.Checked = True
                    End If
                    ' 会計事務所名称
                    optKaikeiJimushoName0.Checked = .DaichoJimushoNameOutputKbn
                    optKaikeiJimushoName1.Checked = Not .DaichoJimushoNameOutputKbn
                End With

                ' Runs after all the radios are set, so the panel visibility and enablement
                ' reflect the loaded values rather than the defaults.
                SetShohizeiKbnEnabled()
                ' 免税事業者等の場合で、免税事業者等消費税計算をしない場合は消費税額等の計算をおこなわないため、
                ' 消費税額欄も非表示にする。
                If cmmKomonsakiInfoRow.KazeiKbn = KazeiKbnMenzei AndAlso zaiBasicInfoRow.MenzeiShohizeiCalcKbn = False Then
                    Me.gpbShohizeiKbnInfo.Enabled = False
                Else
                    Me.gpbShohizeiKbnInfo.Enabled = True
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ページに移動してきた時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ページ遷移前処理
    ''' </summary>
    ''' <returns>成否</returns>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            ' Leaving the page always attempts a save first and returns PageSave's result.
            Return PageSave()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ページ遷移前の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return False
        End Try
    End Function

    '2016/03/14 USE(3-①)様式設定改修 START
    ''' <summary>
    ''' 「確認」ボタン押下処理
    ''' </summary>
    Private Sub btnAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        Try
            ' On the last page the confirm button closes the parent form; on any other page it
            ' advances.
            If Me.IsLastPage Then
                Dim parentForm As frmZaiFw2PrintStyleInput = DirectCast(Me.ParentForm, frmZaiFw2PrintStyleInput)
                parentForm.Close()
            Else
                Me.MoveNext()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンを押した時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    '2016/03/14 USE(3-①)様式設定改修 END

    ''' <summary>
    ''' 入力した情報を格納するメソッド
    ''' </summary>
    ''' <returns>成否</returns>
    Protected Overrides Function PageSave() As Boolean
        Return GetData()
    End Function

    ''' <summary>
    ''' 消費税区分情報ラジオボタン　変更時
    ''' </summary>
    Private Sub optShohizeiKbnInfo0_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optShohizeiKbnInfo0.CheckedChanged
        ' Re-applies the panel state whenever option 0's Checked changes, whether it becomes
        ' checked or unchecked.
        SetShohizeiKbnEnabled()
    End Sub

    ''' <summary>
    ''' The visibility and enablement of the two alternative panels depend on this pair, so they are
    ''' recomputed here.
    ''' </summary>
    Private Sub optKazeiKbnOutputKbn0CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optKazeiKbnOutputKbn0.CheckedChanged
        SetShohizeiKbnEnabled()
    End Sub

    Private Sub optMotoKazeiKbnRyakuShikiOutputKbn0_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optKazeiKbnRyakuShikiOutputKbn0.CheckedChanged, optKazeiKbnFukazeiOutputKbn0.CheckedChanged, optKazeiKbnRyakuShikiOutputKbn1.CheckedChanged, optKazeiKbnFukazeiOutputKbn1.CheckedChanged
        ' Whichever button fires, its twin in the other panel receives the same Checked value. The
        ' twin's own event then writes back an unchanged value, so CheckedChanged does not fire
        ' again and the loop stops.
        If sender.Equals(optKazeiKbnRyakuShikiOutputKbn0) Then
            optKazeiKbnFukazeiOutputKbn0.Checked = optKazeiKbnRyakuShikiOutputKbn0.Checked
        ElseIf sender.Equals(optKazeiKbnFukazeiOutputKbn0) Then
            optKazeiKbnRyakuShikiOutputKbn0.Checked = optKazeiKbnFukazeiOutputKbn0.Checked
        ElseIf sender.Equals(optKazeiKbnRyakuShikiOutputKbn1) Then
            optKazeiKbnFukazeiOutputKbn1.Checked = optKazeiKbnRyakuShikiOutputKbn1.Checked
        ElseIf sender.Equals(optKazeiKbnFukazeiOutputKbn1) Then
            optKazeiKbnRyakuShikiOutputKbn1.Checked = optKazeiKbnFukazeiOutputKbn1.Checked
        End If
    End Sub

#End Region

#Region "サブルーチン"

    ''' <summary>
    ''' データ取得処理
    ''' </summary>
    Friend Function GetData() As Boolean
        Try
            ' The function's return value starts as False and is not set anywhere below.
            GetData = False
            '返却対象のデータセットを取得する
            Dim ZaiOutputStyleData As ZaiOutputStyleData = DirectCast(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData
            'データが存在する場合
            If Not ZaiOutputStyleData.M_ZaiOutputStyle.Count = 0 Then
                ' Only row 0 is written. An empty table leaves the dataset untouched.
                Dim ZaiOutputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow = ZaiOutputStyleData.M_ZaiOutputStyle(0)
                With ZaiOutputStyleRow
                    ' 取引のないプロジェクト
                    .DaichoTorihikiNashiProjectOutputKbn = optTorihikiNashiProject0.Checked
                    '伝票番号
                    .DaichoDenpyoNumberOutputKbn = optDenpyoNumber0.Checked
                    '科目コード
                    .DaichoKamokuCodeOutputKbn = optKamokuCode0.Checked
                    '消費税区分1
                    .DaichoShohizeiInfoOutputKbn = optShohizeiKbnInfo0.Checked
                    '課税ラジオ１
                    If optKazeiKbnOutputKbn0.Checked = True Then
                        ' Option 0 is stored as "0" and anything else as "1", matching the "1"
                        ' test used when loading.
                        .DaichoKazeiKbnOutputKbn = "0"
                    Else
                        .DaichoKazeiKbnOutputKbn = "1"
                    End If
                    '課税ラジオ２
                    If optKazeiKbnRyakuShikiOutputKbn0.Checked = True Then
                        ' Only the RyakuShiki pair is stored. The Fukazei pair carries the same
                        ' choice because the mirroring handler keeps the two pairs in step.
                        .DaichoKazeiKbnRyakuShikiOutputKbn = "0"
                    Else
                        .DaichoKazeiKbnRyakuShikiOutputKbn = "1"
                    End If
                    '会計事務所名称
                    .DaichoJimushoNameOutputKbn = optKaikeiJimushoName0.Checked
                End With
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("データを取得時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    '消費税区分情報１、課税ラジオ（数字）１、課税ラジオ２、課税ラジオ３・４の設定
    Private Sub SetShohizeiKbnEnabled()

        '課税ラジオ数字１
        If optKazeiKbnOutputKbn0.Checked = True Then
            '課税ラジオ数字１=True(略式名)
            Me.pnlKazeiKbnRyakuShikiOutputKbn.Visible = True
            ' Exactly one of the two alternative panels is visible: RyakuShiki when option 0 is
            ' checked, Fukazei otherwise.
            Me.pnlKazeiKbnFukazeiOutputKbn.Visible = False
        Else
            '課税ラジオ数字１=False(数字)
            Me.pnlKazeiKbnRyakuShikiOutputKbn.Visible = False
            Me.pnlKazeiKbnFukazeiOutputKbn.Visible = True
        End If

        '消費税区分情報１=True and 課税ラジオ数字１=True
        If Me.optShohizeiKbnInfo0.Checked = True Then

            ' Enablement is gated first by the tax-info option and then by the same choice that
            ' controls visibility above.
            Me.pnlKazeiKbnOutputKbn.Enabled = True

            If optKazeiKbnOutputKbn0.Checked = True Then
                '課税ラジオ数字１=True
                Me.pnlKazeiKbnRyakuShikiOutputKbn.Enabled = True
                ' The hidden panel is also disabled, so only the visible one accepts input.
                Me.pnlKazeiKbnFukazeiOutputKbn.Enabled = False
            Else
                '課税ラジオ数字１=False
                Me.pnlKazeiKbnRyakuShikiOutputKbn.Enabled = False
                Me.pnlKazeiKbnFukazeiOutputKbn.Enabled = True
            End If

        Else
            '消費税区分情報１=False
            Me.pnlKazeiKbnOutputKbn.Enabled = False
            ' With tax info off, all three panels are disabled but keep their checked states,
            ' which GetData still saves.
            Me.pnlKazeiKbnRyakuShikiOutputKbn.Enabled = False
            Me.pnlKazeiKbnFukazeiOutputKbn.Enabled = False
        End If

    End Sub

#End Region
End Class
