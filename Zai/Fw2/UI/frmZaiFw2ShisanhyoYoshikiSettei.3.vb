' Drives the trial-balance paper page of the print-style wizard hosted by
' frmZaiFw2PrintStyleInput, reading and writing that parent's ResultData. Load keeps the first
' output-style row and the user context. Each time the page is entered, PageAfterSelect reloads
' the kbn-name and basic info and fills the paper combo through SetCboBox, which also builds
' shisanhyoPaperKbnId, an array parallel to the combo items. The combo's change handler maps the
' selected ID to one of four panels and a SetData index, calling GetData first unless isNoSet is
' set. PageBeforeSelect sets isNoSet after PageSave, and the option-button handlers enable or
' disable the controls that depend on them.
Imports GrapeCity.Win.Input

Partial Public Class frmZaiFw2ShisanhyoYoshikiSettei
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

#Region "メンバー"
    '要素情報行
    '基本情報
    '新規設定か？
    'ログインユーザー情報
    '試算表用紙の区分名称のIDを保持する。
#End Region

#Region "フォームイベント"
    ''' <summary>
    ''' ロードイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiFw2ShisanhyoYoshikiSettei_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            ' DirectCast throws if the parent is not frmZaiFw2PrintStyleInput, and the Catch below
            ' shows that as the load error; an empty M_ZaiOutputStyle leaves rowOutputStyleData
            ' unassigned here.
            Dim dtOutputStyle As Fw.Data.ZaiOutputStyleData = DirectCast(ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData
            If dtOutputStyle.M_ZaiOutputStyle.Count <> 0 Then
                rowOutputStyleData = dtOutputStyle.M_ZaiOutputStyle(0)
            End If
            userContext = DirectCast(ParentForm, frmZaiFw2PrintStyleInput).UserContext
            ' Hides the "no designation" choice on the narrow sticky-note control; the slip
            ' handler below sets it to NotSet itself when needed.
            Me.uclNarrowFusen.ShiteiNashiVisible = False
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage(
                "試算表出力様式設定画面のLoad時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "ページイベント"
    ''' <summary>
    ''' ページ選択後処理イベント
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()
        Try
            ' Read on every entry to the page rather than at Load, so the combo is rebuilt from
            ' whatever the parent holds at that moment.
            kbnNameInfoData = DirectCast(ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiKbnNameInfoData
            basicInfoData = DirectCast(ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiBasicInfoData
            '区分名情報から要素名が「用紙区分」の行の行配列を取得する。
            If Not kbnNameInfoData.M_ZaiKbnNameInfo.Count = 0 Then
                ' Filters the kbn-name rows to KbnNameID 35, and the typed row array becomes the
                ' source of the combo items in SetCboBox.
                rowYoshiKbn = DirectCast(kbnNameInfoData.M_ZaiKbnNameInfo.Select("KbnNameID = 35"), Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
            End If
            '「試算表用紙」のコンボボックスを設定
            SetCboBox()
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("ページに移動したきたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 「用紙の種類」が変更された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cboShisanhyoPaperKbn_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboShisanhyoPaperKbn.SelectedIndexChanged
        Try
            ' The selected index is looked up in shisanhyoPaperKbnId, which SetCboBox fills in the
            ' same order as the combo items, so the index maps straight back to a paper ID.
            Dim id As String = Me.shisanhyoPaperKbnId(Me.cboShisanhyoPaperKbn.SelectedIndex)
			' The ID picks the SetData index, and it is not in ID order: IDs 1 and 2 use 0, 3 uses
			' 2, 4 to 6 use 1, and 7 uses 3; an ID outside 1 to 7 changes nothing.
			If id = "1" OrElse _
				id = "2" Then
				'白紙選択時
				If Not Me.isNoSet Then
					' GetData runs before SetData on every branch, except when isNoSet is true,
					' which PageBeforeSelect sets after PageSave.
					GetData()
				End If
				SetData(0)
				Me.pnlHakushi.Visible = True
				Me.pnlForm.Visible = False
				Me.pnlHakushiA4.Visible = False
				Me.pnlEigyoForm.Visible = False
				'第八様式	
                gpbShisanhyoGensonSonshituKbn.Visible = True
                gpbShisanhyoSonekiKariKashiKbn.Visible = True

            ElseIf id = "3" Then
                'A4白紙選択時
                If Not Me.isNoSet Then
                    GetData()
                End If
                SetData(2)
                Me.pnlHakushi.Visible = False
                Me.pnlForm.Visible = False
                Me.pnlHakushiA4.Visible = True
                Me.pnlEigyoForm.Visible = False
                '第八様式	
                gpbShisanhyoGensonSonshituKbn.Visible = True
                gpbShisanhyoSonekiKariKashiKbn.Visible = True

            ElseIf id = "4" OrElse
                    id = "5" OrElse
                    id = "6" Then
				'第四様式及び
				'第五第一様式
				'第五第二様式選択時
				If Not Me.isNoSet Then
					GetData()
				End If
				SetData(1)
                Me.pnlHakushi.Visible = False
                Me.pnlForm.Visible = True
                Me.pnlHakushiA4.Visible = False
                Me.pnlEigyoForm.Visible = False
                '第八様式	
                gpbShisanhyoGensonSonshituKbn.Visible = False
                gpbShisanhyoSonekiKariKashiKbn.Visible = True

			ElseIf id = "7" Then
				'業務表面付箋白紙の時
				If Not Me.isNoSet Then
					GetData()
				End If
				SetData(3)
                Me.pnlHakushi.Visible = False
                Me.pnlForm.Visible = False
                Me.pnlHakushiA4.Visible = False
                Me.pnlEigyoForm.Visible = True
                '第八様式
                gpbShisanhyoGensonSonshituKbn.Visible = False
                gpbShisanhyoSonekiKariKashiKbn.Visible = False
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("「用紙の種類」が変更された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 用紙の種類を白紙選択時、「補助明細」が変更された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
	Private Sub optHakushiShisanhyoHojoMeisaiKbn_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optHakushiShisanhyoHojoMeisaiKbn0.CheckedChanged, optHakushiShisanhyoHojoMeisaiKbn1.CheckedChanged
        Try
            ' Both option buttons are wired here, so a switch runs this twice (once for the button
            ' losing its check, once for the one gaining it); reading Checked rather than sender
            ' gives the same end state either way.
            If Me.optHakushiShisanhyoHojoMeisaiKbn0.Checked Then
                Me.uclHakushiShisanhyoZandakaNashiHojoKbn.Enabled = False '制御群
                Me.pnlHakushiShisanhyoZandakaNashiHojoKbn.Enabled = False
            ElseIf Me.optHakushiShisanhyoHojoMeisaiKbn1.Checked Then
                Me.uclHakushiShisanhyoZandakaNashiHojoKbn.Enabled = True
                Me.pnlHakushiShisanhyoZandakaNashiHojoKbn.Enabled = True
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("用紙の種類を白紙を選択時、「補助明細」が変更された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 用紙の種類を白紙A4選択時、「補助明細」が変更された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
	Private Sub optHakushiA4ShisanhyoHojoMeisaiKbn_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optHakushiA4ShisanhyoHojoMeisaiKbn0.CheckedChanged, optHakushiA4ShisanhyoHojoMeisaiKbn1.CheckedChanged
		Try
			If Me.optHakushiA4ShisanhyoHojoMeisaiKbn0.Checked Then
				Me.uclHakushiA4ShisanhyoZandakaNashiHojoKbn.Enabled = False '制御群
				Me.pnlHakushiA4ShisanhyoZandakaNashiHojoKbn.Enabled = False
			ElseIf Me.optHakushiA4ShisanhyoHojoMeisaiKbn1.Checked Then
				Me.uclHakushiA4ShisanhyoZandakaNashiHojoKbn.Enabled = True
				Me.pnlHakushiA4ShisanhyoZandakaNashiHojoKbn.Enabled = True
			End If
		Catch ex As Exception
			Framework.UI.UIUtil.ShowErrorMessage("用紙の種類を白紙A4を選択時、「補助明細」が変更された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try
	End Sub

    ''' <summary>
    ''' 仕訳伝票の付箋を貼るチェックが変更された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optShiwakeDenpyoFusenCheckKbn0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optShiwakeDenpyoFusenCheckKbn1.CheckedChanged, optShiwakeDenpyoFusenCheckKbn0.CheckedChanged
        Try
            ' Kbn0 forces the colour to NotSet before disabling the colour controls, so a disabled
            ' control keeps no colour; choosing Kbn1 again enables them but does not restore an
            ' earlier colour.
            If Me.optShiwakeDenpyoFusenCheckKbn0.Checked Then '仕訳伝票の付箋を貼る（より小さくする）
                 '色は設定しないにチェックしてください。
                Me.uclNarrowFusen.ColorType = Fw.Data.ZaiFwConst.ClipNoteColorType.NotSet '制御群
                Me.uclIroShiteiKbn.Enabled = False '制御群
                Me.uclNarrowFusen.Enabled = False '制御群
            Else
                Me.uclIroShiteiKbn.Enabled = True
                Me.uclNarrowFusen.Enabled = True
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("仕訳伝票の付箋紙チェックが変更された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 白紙構成比出力チェックが変更された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
	Private Sub optHakushiKoseihiOutputKbn0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optHakushiKoseihiOutputKbn1.CheckedChanged, optHakushiKoseihiOutputKbn0.CheckedChanged
		Try
			' Kbn0 means no composition ratio output, so the red-ratio panel and control are
			' disabled; either button's event gives the same result because only Kbn0's state is
			' read.
			If Me.optHakushiKoseihiOutputKbn0.Checked Then '出力しない
				Me.pnlHakushiShisanhyoRedKouseihiKbn.Enabled = False '制御群
				Me.uclHakushiShisanhyoRedKouseihiKbn.Enabled = False '制御群
			Else
				Me.pnlHakushiShisanhyoRedKouseihiKbn.Enabled = True
				Me.uclHakushiShisanhyoRedKouseihiKbn.Enabled = True
			End If
		Catch ex As Exception
			Framework.UI.UIUtil.ShowErrorMessage("白紙構成比出力チェックが変更された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try
	End Sub

	''' <summary>
	''' 白紙A4構成比出力チェックが変更された時の処理
	''' </summary>
	''' <param name="sender"></param>
	''' <param name="e"></param>
	''' <remarks></remarks>
	Private Sub optHakushiA4KoseihiOutputKbn0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optHakushiA4KoseihiOutputKbn1.CheckedChanged, optHakushiA4KoseihiOutputKbn0.CheckedChanged
		Try
			' Same rule as the blank-paper handler, applied to the A4 blank-paper panel and
			' control.
			If Me.optHakushiA4KoseihiOutputKbn0.Checked Then '出力しない
				Me.pnlHakushA4ShisanhyoRedKouseihiKbn.Enabled = False '制御群
				Me.uclHakushiA4ShisanhyoRedKouseihiKbn.Enabled = False '制御群
			Else
				Me.pnlHakushA4ShisanhyoRedKouseihiKbn.Enabled = True
				Me.uclHakushiA4ShisanhyoRedKouseihiKbn.Enabled = True
			End If
		Catch ex As Exception
			Framework.UI.UIUtil.ShowErrorMessage("A4白紙構成比出力チェックが変更された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try
	End Sub

    ''' <summary>
    ''' ページ遷移前処理イベント
    ''' </summary>
    ''' <returns>「true」なら遷移中止</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            ' PageSave runs before isNoSet is set, so if it throws, isNoSet is left unchanged;
            ' there is no Return, so the function yields False and, by its doc comment, never
            ' stops the page change.
            PageSave()
            isNoSet = True
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    ''' <summary>
    ''' 確認ボタンが押された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnAffirmation_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAffirmation.Click
        Try
            Dim frmParent As frmZaiFw2PrintStyleInput
            frmParent = DirectCast(ParentForm, frmZaiFw2PrintStyleInput)
            ' On the last page the button closes the whole wizard; on any other page it moves to
            ' the next page.
            If IsLastPage Then
                frmParent.Close()
            Else
                MoveNext()
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("確認ボタンが押された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "ボタンイベント"
    ''' <summary>
    ''' 内訳設定ボタンがクリックされた時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnUchiwakeSettei_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnUchiwakeSettei.Click
        Try
            Using frm As New frmZaiFw2UchiwakeSettei
                Dim frmParent As frmZaiFw2PrintStyleInput
                frmParent = DirectCast(ParentForm, frmZaiFw2PrintStyleInput)
                '表示前準備処理
                If Me.shisanhyoPaperKbnId(Me.cboShisanhyoPaperKbn.SelectedIndex).Equals("1") Then
                    frm.ShisanhyoPaperKbn = 1
                Else
                    frm.ShisanhyoPaperKbn = 2
                End If
                ' Reads row 0 of the basic info and the cached output-style row, so both must be
                ' present before this button is used.
                frm.KamokuTaikeiID = Me.basicInfoData.M_ZaiBasicInfo(0).KamokuTaikeiID
                frm.ShisanhyoUchiwakeOutputBashoKbn = Me.rowOutputStyleData.ShisanhyoUchiwakeOutputBashoKbn
                '画面モーダル表示
                Framework.UI.FormController.Instance.ShowDialog(frm, frmParent, Nothing)
                'モーダルで入力された項目の値を親フォームのリソースデータに反映
                Me.rowOutputStyleData.ShisanhyoUchiwakeOutputBashoKbn = frm.ShisanhyoUchiwakeOutputBashoKbn
            End Using
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("内訳設定ボタンがクリックされた時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "自作メソッド"

    ''' <summary>
    ''' 「用紙区分」のコンボボックスにデータをセットする処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetCboBox()
        '初期化
        Me.cboShisanhyoPaperKbn.Items.Clear()
        ' kbn chooses which paper IDs are offered: GyoshuKbn "0" gives 1 for Zaimu and 2 for
        ' SonotaSoshikiHoka, "1" gives 3 and 2, "2" always gives 3, and any other GyoshuKbn leaves
        ' the combo empty; a client Kubun that is neither leaves kbn at 0.
        Dim kbn As Integer = 0

		Select Case Me.basicInfoData.M_ZaiBasicInfo(0).GyoshuKbn
			Case "0"

				If Me.userContext.Komonsaki.Kubun.Equals(Framework.Data.KomonsakiKubun.Zaimu) Then
					kbn = 1
				ElseIf Me.userContext.Komonsaki.Kubun.Equals(Framework.Data.KomonsakiKubun.SonotaSoshikiHoka) Then
					kbn = 2
				End If

			Case "1"
				If Me.userContext.Komonsaki.Kubun.Equals(Framework.Data.KomonsakiKubun.Zaimu) Then
					kbn = 3
				ElseIf Me.userContext.Komonsaki.Kubun.Equals(Framework.Data.KomonsakiKubun.SonotaSoshikiHoka) Then
					kbn = 2
				End If

			Case "2"
				kbn = 3
			Case Else
				Exit Sub
		End Select

		If Me.rowYoshiKbn.Length <> 0 Then
			' Five slots cover the longest ID list below (five IDs for kbn 1 and 2, four for kbn
			' 3); the array is trimmed to the used count afterward.
			Me.shisanhyoPaperKbnId = New String(4) {}
			Dim j As Integer = 0
			For i As Integer = 0 To Me.rowYoshiKbn.Length - 1

				' With kbn 0 the Case Else exits on the first row, leaving the combo empty and the
				' five-slot array untrimmed.
				Select Case kbn
					Case 1
						' Item and ID are stored at the same position j, for example kbn 2 with
						' rows for IDs 1 to 7 gives the array {"1","2","3","6","7"}, so combo
						' index 3 maps to ID "6".
						Select Case Me.rowYoshiKbn(i).KbnNameItemID
							Case "1", "2", "3", "4", "5" '第一様式 第二様式 第三様式 第四様式
								Me.cboShisanhyoPaperKbn.Items.Add(Me.rowYoshiKbn(i).KbnNameItemName1)

								'試算表用紙区分のIDを格納
								Me.shisanhyoPaperKbnId(j) = Me.rowYoshiKbn(i).KbnNameItemID
								j += 1
						End Select
					Case 2
						Select Case Me.rowYoshiKbn(i).KbnNameItemID
							Case "1", "2", "3", "6", "7" '第二様式 第三様式 第四様式 第六様式 第七様式
								Me.cboShisanhyoPaperKbn.Items.Add(Me.rowYoshiKbn(i).KbnNameItemName1)
								'試算表用紙区分のIDを格納
								Me.shisanhyoPaperKbnId(j) = Me.rowYoshiKbn(i).KbnNameItemID
								j += 1
						End Select
					Case 3
						Select Case Me.rowYoshiKbn(i).KbnNameItemID
							Case "1", "2", "3", "4" '第一様式 第二様式 第三様式 第四様式
								Me.cboShisanhyoPaperKbn.Items.Add(Me.rowYoshiKbn(i).KbnNameItemName1)
								'試算表用紙区分のIDを格納
								Me.shisanhyoPaperKbnId(j) = Me.rowYoshiKbn(i).KbnNameItemID
								j += 1
						End Select
					Case Else
						Exit Sub
				End Select
			Next i
			' If no row matched, j is 0 and this leaves a zero-length array, so the selection loop
			' below does nothing.
			ReDim Preserve Me.shisanhyoPaperKbnId(j - 1)
			For i As Integer = 0 To Me.shisanhyoPaperKbnId.Length - 1
				' Setting SelectedIndex to the position of the saved ShisanhyoPaperKbn fires the
				' change handler, which shows the matching panel; if no ID matches, nothing is
				' selected and no panel is switched.
				If Me.rowOutputStyleData.ShisanhyoPaperKbn.Equals(Me.shisanhyoPaperKbnId(i)) Then
					Me.cboShisanhyoPaperKbn.SelectedIndex = i
					Exit For
				End If
			Next i
		End If

    End Sub
#End Region
End Class
