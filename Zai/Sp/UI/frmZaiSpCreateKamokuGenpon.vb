' A Windows Forms screen that picks a source client, either by typed number or through a selection
' dialog, and then creates a new account system from that client under an entered name.
' EditInyoMotoInfo looks the client up through the business-logic gateway and fills the name,
' account-name and account-system label fields. It also stores the client's internal ID in
' selectKomonsakiNaibuID, which ClearInyoMoto resets to 0. CreateKamokuTaikeiGenpon refuses to run
' while that ID is 0. If it runs, it creates the record, releases the exclusion lock, opens
' frmZaiFwKamokuTaikeiMenu in place of this form and closes this form. isKomonsakiScreenSelect
' stops validation from looking up a client number again when the dialog has just set it.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Partial Public Class frmZaiSpCreateKamokuGenpon
	Inherits Fw.UI.frmZaiFwFormBase

	''' <summary>
	''' 選択された内部ID
	''' </summary>
	Private selectKomonsakiNaibuID As Integer

	''' <summary>
	''' OKDエリアから顧問先が選択されたかどうか
	''' </summary>
	Private isKomonsakiScreenSelect As Boolean = False

#Region "コンストラクタ"

	''' <summary>
	''' コンストラクタ
	''' </summary>
	Public Sub New()

		' この呼び出しは、Windows フォーム デザイナで必要です。
		InitializeComponent()

	End Sub

#End Region

#Region "画面制御"

	''' <summary>
	''' F10:確認へ処理
	''' </summary>
	''' <remarks></remarks>
	Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
		' F10 only moves focus to the confirm button; creation starts only when that button is
		' clicked.
		Try
			'確認ボタンにフォーカス設定
			Me.btnBaseAffirmation.Focus()
		Catch ex As Exception
			UIUtil.ShowErrorMessage("F10:確認へ実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try
	End Sub

	''' <summary>
	''' F12:終了処理
	''' </summary>
	''' <remarks></remarks>
	Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
		Try
			MyBase.CloseMe()
		Catch ex As Exception
			UIUtil.ShowErrorMessage("F12:終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try
	End Sub

	''' <summary>
	''' SF12:全終了処理
	''' </summary>
	''' <remarks></remarks>
	Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
		Try
			FormController.Instance.AllClose()
		Catch ex As Exception
			UIUtil.ShowErrorMessage("SF12:全終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try
	End Sub

#End Region

#Region "イベント"

	''' <summary>
	''' 顧問先№変わった時
	''' </summary>
	''' <param name="sender"></param>
	''' <param name="e"></param>
	Private Sub txtKomonsakiNumber_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKomonsakiNumber.TextChanged
		'顧問先Noが変わった場合
		Me.isKomonsakiScreenSelect = False
	End Sub

	''' <summary>
	''' 顧問先№が確定した時
	''' </summary>
	''' <param name="sender"></param>
	''' <param name="e"></param>
	''' <remarks></remarks>
	Private Sub txtKomonsakiNumber_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtKomonsakiNumber.Validating
		Try
			' An empty number clears all source fields, including the stored internal ID, so a
			' later confirm is rejected.
			If IsNothing(Me.txtKomonsakiNumber.Text) OrElse Me.txtKomonsakiNumber.Text.Equals(String.Empty) Then
				'クリア処理
				ClearInyoMoto()
				Me.txtKomonsakiNumber.ClearError()
			ElseIf Not Me.isKomonsakiScreenSelect Then
				' Passing 0 as the internal ID makes EditInyoMotoInfo filter by client number
				' instead of by ID.
				Me.EditInyoMotoInfo(Me.txtKomonsakiNumber.DisplayText, 0)
			End If
		Catch ex As Exception
			UIUtil.ShowErrorMessage("顧客先Noが確定した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try
	End Sub

	''' <summary>
	''' 引用元:顧問先No：参考ボタン押下時
	''' </summary>
	''' <param name="sender"></param>
	''' <param name="e"></param>
	Private Sub btnReference1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReference1.Click
		Dim backupUserCtx As UserContextData = Nothing
		Try
			' The user context is copied before the dialog changes Komonsaki settings, and the
			' Finally block restores the copy even when the dialog is cancelled.
			backupUserCtx = FormController.Instance.Copy2NewUserContext(Me.UserContext)

			Using frmKomonSentaku As New Common.UI.frmCmmKomonsakiSelect(Me)

				Me.UserContext.Komonsaki.MultiSelect = False
				frmKomonSentaku.NendoEnabled = True
				frmKomonSentaku.HeaderGyomuName = "科目体系原本作成用顧問先選択"

				Dim frmKomonSentakuResult As DialogResult
				frmKomonSentakuResult = FormController.Instance.ShowDialog(frmKomonSentaku, Me, Nothing)

				If frmKomonSentakuResult = Windows.Forms.DialogResult.Cancel Then
					'取消の場合
					Me.btnReference1.Focus()
					Exit Sub
				End If
				'画面項目設定
				Me.txtKomonsakiNumber.Text = Framework.Library.NullReplace.NStr(Framework.Library.NullReplace.NInt(Me.UserContext.Komonsaki.KomonsakiID))
				' The dialog's KomonsakiID and NaibuID are read here, before the Finally block
				' puts the saved context back.
				Me.EditInyoMotoInfo(Me.UserContext.Komonsaki.KomonsakiID, Me.UserContext.Komonsaki.NaibuID)
				' The flag is set after the Text assignment, because that assignment fires
				' TextChanged, which resets the flag to False.
				Me.isKomonsakiScreenSelect = True

			End Using

		Catch ex As Exception
			UIUtil.ShowErrorMessage("顧問先No 参考ボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		Finally
			Me.UserContext = backupUserCtx
		End Try
	End Sub

	''' <summary>
	''' 確認ボタンクリック
	''' </summary>
	Private Sub btnBaseAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
		Try
			'科目体系原本作成処理
			Me.CreateKamokuTaikeiGenpon()
		Catch ex As Exception
			UIUtil.ShowErrorMessage("確認ボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try
	End Sub

#End Region

#Region "メソッド"

	''' <summary>
	''' 引用元情報取得・欄の編集（※チェックあり）
	''' </summary>
	''' <returns></returns>
	Private Function EditInyoMotoInfo(ByVal komonsakiNo As String, ByVal naibuID As Integer) As Boolean
		Dim bl As New Sp.UI.ServiceGateway.ZaiSpCreateKamokuGenponBusinessLogicGW
		Dim rows As DataRow()
		Dim Filter As String
		Dim sort As String
		' One gateway call returns both the client rows and the financial basic info used by the
		' checks below.
		Dim result As Data.ZaiSpCreateKamokuGenponResultData = bl.GetInyoMotoData(Me.UserContext, komonsakiNo, naibuID)

		'パターンごとの検索条件を設定
		If naibuID = 0 Then
			Filter = String.Format("KomonsakiID ='{0}'", komonsakiNo)
			sort = "FromJigyoNendo Desc, ToJigyoNendo Desc"
		Else
			Filter = String.Format("NaibuID ='{0}'", naibuID)
			sort = String.Empty
		End If

		'データを取得
		rows = result.CmmKomonsakiInfo.M_CmmKomonsakiInfo.Select(Filter, sort)

		'該当のデータが取得できなかった場合
		If result.CmmKomonsakiInfo.M_CmmKomonsakiInfo.Count = 0 OrElse rows.Length = 0 Then
			ClearInyoMoto()

			Me.txtKomonsakiNumber.SetError()
			UIUtil.ShowMessage(Me.UserContext, "Kkt_Err_NotFoundClient", "", "", "", "", "", "")
			'顧問先No設定
			Me.txtKomonsakiNumber.Focus()

			Return False
		End If
		'該当の顧問先の対象の年度の財務情報が管理されているか？
		If result.ZaiBasicInfo.M_ZaiBasicInfo.Count = 0 Then
			ClearInyoMoto()

			Me.txtKomonsakiNumber.SetError()
			UIUtil.ShowMessage(Me.UserContext, "Zai_Err_ZaimuNoSentaku", "", "", "", "", "", "")
			'顧問先No設定
			Me.txtKomonsakiNumber.Focus()

			Return False
		End If

		Dim row As Fw.Data.CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = CType(rows(0), Fw.Data.CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow)

		Me.txtKomonsakiName.Text = row.KomonsakiName
		Me.selectKomonsakiNaibuID = row.NaibuID
		' The new account-system name starts as the client name and can be edited before
		' confirming.
		Me.txtKamokuName.Text = row.KomonsakiName
		Me.lblInyoMoto6.Text = result.ZaiBasicInfo.M_ZaiBasicInfo(0).KamokuTaikeiName
		Me.txtKomonsakiNumber.ClearError()

		Return True
	End Function

	''' <summary>
	''' 科目体系原本作成処理
	''' </summary>
	''' <remarks></remarks>
	Private Function CreateKamokuTaikeiGenpon() As Boolean
		'Validateチェック
		If txtKomonsakiNumber.Text = Nothing OrElse txtKomonsakiNumber.Text.Equals(String.Empty) OrElse Me.selectKomonsakiNaibuID = 0 Then
			Me.txtKomonsakiNumber.SetError()
			UIUtil.ShowMessage(Me.UserContext, "Zai_Err_KomonsakiNoInput", "", "", "", "", "", "")
			Me.txtKomonsakiNumber.Focus()
			Return False
		End If

		'科目体系名の重複チェック
		Dim bl As New Sp.UI.ServiceGateway.ZaiSpCreateKamokuGenponBusinessLogicGW
		Dim result As Data.ZaiSpCreateKamokuGenponResultData = bl.GetkamokuCheckData(Me.UserContext)
		Dim kamokuName As String = Me.txtKamokuName.Text.Trim()

		' The trimmed name is compared exactly against every existing account-system name. On a
		' match, answering No returns focus to the name box, and any other answer goes ahead with
		' creation.
		For Each row As Fw.Data.ZaiKamokuTaikeiData.M_ZaiKamokuTaikeiRow In result.ZaiKamokuTaikei.M_ZaiKamokuTaikei
			If kamokuName.Equals(row.KamokuTaikeiName) Then
				Dim messageResult As DialogResult = UIUtil.ShowMessage(Me.UserContext, "Zai_Con_AlreadyKamokutaikei", "", "", "", "", "", "")
				If messageResult <> Windows.Forms.DialogResult.No Then
					Exit For
				Else
					Me.txtKamokuName.Focus()
					Return False
				End If
			End If
		Next

		'処理実行
		Dim rd As Data.ZaiSpCreateKamokuGenponResultData = _
			bl.CreateKamokuTaikeiGenpon(Me.UserContext, Me.selectKomonsakiNaibuID, Me.txtKamokuName.Text)

		'排他解除
		MyBase.ReleaseExclusion()

		'イベント処理
		Dim param As New GeneralDataHolder()
		' The menu form gets these values only as an ordered list: internal ID, display number,
		' ID, sub ID, name, the GyoshuKbn value and False.
		param.GeneralData.Add(rd.RegistAfterKamokuTaikeiNaibuID)
		param.GeneralData.Add(rd.RegistAfterKamokuTaikeiDispNo)
		param.GeneralData.Add(rd.RegistAfterKamokuTaikeiID)
		param.GeneralData.Add(rd.RegistAfterKamokuTaikeiSubID)
		param.GeneralData.Add(Me.txtKamokuName.Text)
		param.GeneralData.Add(rd.RegistAfterGyoshuKbn) '2009/03/05
		param.GeneralData.Add(False) '2009/03/05

		' BusinessKbn is set on the shared user context before the menu form is opened with it.
		Me.UserContext.Komonsaki.BusinessKbn = "C2" '2009/03/05
		'科目体系一覧画面を開く(初期データあり)
		'2009/03/05 科目体系名称追加
		FormController.Instance.OpenReplace("frmZaiFwKamokuTaikeiMenu", Me, param)

		'画面終了
		Me.IsSilentClose = True
		' IsSilentClose is already True when Close runs, right after the menu form has replaced
		' this one.
		Me.Close()
		Return True
	End Function

	''' <summary>
	''' 引用元情報に関する項目をクリア
	''' </summary>
	Private Sub ClearInyoMoto()
		' Resetting the internal ID to 0 here is what blocks creation until a client is
		' successfully loaded again.
		Me.txtKomonsakiName.Text = String.Empty
		Me.lblInyoMoto6.Text = String.Empty
		Me.selectKomonsakiNaibuID = 0
		Me.txtKamokuName.Text = String.Empty
	End Sub

#End Region

End Class
