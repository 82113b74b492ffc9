' Runs the startup, tab switching and shutdown of a menu form. Load builds the user contexts,
' takes the locks and settles whether this user works as main input, sub input or viewer, asking
' through dialogs where needed. Main and sub users then go through the data conversion and notice
' checks, and the menu pages and list buttons are filled. Viewers are sent to OpenFrmShiwakeInput
' instead. Fields such as m_ZaiBasicInfoData, m_KomonsakiInfo and the m_MenuPage* pages are filled
' in Load and read later by the click handlers, so Load must run first. Closing undoes the bunsan
' control and exclusion unless the form is only being hidden.
Imports System.Reflection.MethodBase
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

''' <summary>
''' フォームメニュー
'''    改行を入れるとデザイナのコンボが壊れるのでコメントをスペースで空ける
''' </summary>
''' <remarks>
''' </remarks>
Partial Public Class frmZaiFwMenu
	Inherits MenuBase
	Implements IZaiMenuForm							'財務メニューインタフェース
	Implements IZaiUserMenuSettei

#Region "プロパティ"
	''' <summary>メニュー制御情報を保持</summary>
	Public Property MenuData() As ZaiMenuControlData Implements IZaiMenuForm.MenuData
		Get
			Return Me.m_MenuData
		End Get
		Set(ByVal value As ZaiMenuControlData)
			Me.m_MenuData = value
		End Set
	End Property

	''' <summary>消費税を計算するかしないかを判定する</summary>
	Private ReadOnly Property IsUseShohizei() As Boolean
		Get
			' True when KazeiKbn in row 0 of m_KomonsakiInfo is anything other than "0", or when
			' MenzeiShohizeiCalcKbn in row 0 of m_ZaiBasicInfoData is set; for example, KazeiKbn
			' "0" with the flag False gives False. Both rows are filled during Load, so this
			' property is only meaningful after Load has run.
			If (Not Me.m_KomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") OrElse Me.m_ZaiBasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn) Then
				Return True
			Else
				Return False
			End If
		End Get
	End Property

	''' <summary>ユーザーメニューのデータ</summary>
	''' <remarks>
	''' </remarks>
	Public Property UserMenuData() As ZaiUserSetteiMenuData
		Get
			Return Me._UserMenuData

		End Get
		Set(ByVal value As ZaiUserSetteiMenuData)
			Me._UserMenuData = value
		End Set
	End Property
#End Region

#Region "イベントハンドラ"


	''' <summary>
	''' Loadイベント
	''' </summary>
	''' <param name="sender">イベントの送信元</param>
	''' <param name="e">イベントデータ</param>
	''' <remarks></remarks>
	Private Sub frmZaiFwMenu_Load(ByVal sender As Object,
																		 ByVal e As System.EventArgs) _
																 Handles MyBase.Load
		' Returns at design time so that none of the service, lock or dialog calls below run
		' inside the designer.
		If Me.DesignMode Then Return
		Try

			Me.ZaiUserContext = FormController.Instance.Copy2NewUserContext(Me.UserContext)
			'Pck凡や販売・請求を利用しているかを取得
			Me.UseKojSystem = AccessController.Instance.UseSubSystem(Me.UserContext, _
																															 Me.UserContext.Komonsaki.NaibuID, _
																															 "Koj")
			Me.UseShzSystem = AccessController.Instance.UseSubSystem(Me.UserContext, _
																															 Me.UserContext.Komonsaki.NaibuID, _
																															 "Shz")

			'Pck凡操作用UserContext（通常1体1・1体多の時は使わない）
			If Me.UseKojSystem AndAlso Me.UserContext.Komonsaki.Kubun = 1 Then
				' The Koj context is built only when Koj is in use and Komonsaki.Kubun is 1;
				' otherwise KojUserContext stays as it was, and the Koj table setup near the end
				' of Load is skipped while it is Nothing.
				Me.KojUserContext = FwkKomonsakiUtil.GetSubSystemUserContextbyJigyoNendoisMatch(Me.UserContext, "Koj")
				If KojUserContext IsNot Nothing Then
					' The SubSystemID and SubSystemVersion of this form's UserContext are stamped
					' onto the looked-up context; if the lookup returns Nothing, the context stays
					' Nothing.
					Me.KojUserContext.OwnerSubSystemID = Me.UserContext.SubSystemID
					Me.KojUserContext.OwnerSubSystemVersion = Me.UserContext.SubSystemVersion
				End If
			End If

			'販売・請求操作用UserContext
			If Me.UseShzSystem Then
				' Unlike the Koj branch, the Shz context is looked up whenever Shz is in use,
				' whatever the Kubun.
				Me.ShzUserContext = FwkKomonsakiUtil.GetSubSystemUserContextbyJigyoNendoisMatch(Me.UserContext, "Shz")
				If Me.ShzUserContext IsNot Nothing Then
					Me.ShzUserContext.OwnerSubSystemID = Me.UserContext.SubSystemID
					Me.ShzUserContext.OwnerSubSystemVersion = Me.UserContext.SubSystemVersion
				End If
			End If

			'排他用のデータをセットし、排他をかける！
			Me.SetExclusionParam()
			' If SetZaiExclusion returns False, the form is minimised, hidden and closed before
			' any role or data is loaded. Every early exit in Load uses this same minimise, Hide,
			' CloseMe, Return sequence.
			If Not Me.SetZaiExclusion Then
				Me.WindowState = FormWindowState.Minimized
				Me.Hide()
				Me.CloseMe()
				Return
			End If

			'マルチユーザー機能OFFをチェックする
			ZaiFwUIUtil.SetMultiUserEnable(Me.UserContext)
			' The flag is read back from ZaiFwUIUtil right after SetMultiUserEnable updates it, so
			' these two lines must stay in this order.
			isMultiUserEnable = ZaiFwUIUtil.IsMultiUserEnable

			'メインor閲覧者を設定する
			Dim bunsanControlData As ZaiFwSetBunsanControlData = menuGW.SetBunsanControl(Me.UserContext, isMultiUserEnable)
			' SetBunsanControl returns the role for this user: IsMainInputKbn, IsSubInputKbn and
			' the MainUserID shown in the dialogs. IsSetBunsanControl is raised only once that
			' call has returned.
			IsMainInputKbn = bunsanControlData.IsMainInputKbn
			Dim MainUserID As String = bunsanControlData.MainUserID
			IsSubInput = bunsanControlData.IsSubInputKbn
			IsSetBunsanControl = True

			' A main user passes straight through. A non-main sub user gets the sub-input
			' confirmation, and any other non-main user gets the bunsan confirmation. With
			' multi-user off, no dialog is shown here and the sub-input label and button are
			' hidden.
			If isMultiUserEnable Then
				If Not Me.IsMainInputKbn Then
					If Me.IsSubInput Then
						Dim usersub As MessageDialogResult2 = _
						Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowMessage2(Me.UserContext, "Zai_Con_SubInputKakunin", "KomonsakiName", Me.UserContext.Komonsaki.Name, "UserID", MainUserID)
						' Yes2 enters sub-input mode and hides the sub-input button and the komon
						' info header button. ShohizeiCancel drops the sub-input role both locally
						' and through RemoveSubInputKbn, so the user continues as a viewer. Yes3
						' closes the form. Any other result continues with IsSubInput still True.
						If usersub = MessageDialogResult2.Yes2 Then
							Me.lblSubInputMode.Visible = True
							Me.btnSubInputMode.Visible = False
							Me.uclBaseHeader.IsDisplayBtnKomonInfo = False
						ElseIf usersub = MessageDialogResult2.ShohizeiCancel Then
							Me.IsSubInput = False
							menuGW.RemoveSubInputKbn(Me.UserContext)
						ElseIf usersub = MessageDialogResult2.Yes3 Then
							Me.WindowState = FormWindowState.Minimized
							Me.Hide()
							Me.CloseMe()
							Return
						End If
					Else

						' The sub user IDs are joined with "<br>" so that each appears on its own
						' line in the message. Any answer other than Yes2 closes the form.
						Dim user As MessageDialogResult2 = UIUtil.ShowMessage2(Me.UserContext, "Zai_Con_BunsanKakunin",
																															 "KomonsakiName", Me.UserContext.Komonsaki.Name,
																															 "UserID", MainUserID,
																															 "SubUserID", String.Join("<br>", bunsanControlData.SubUserID.ToArray()))

						If user <> MessageDialogResult2.Yes2 Then
							Me.WindowState = FormWindowState.Minimized
							Me.Hide()
							Me.CloseMe()
							Return
						End If
					End If
				End If
			Else
				Me.lblSubInputMode.Visible = False
				Me.btnSubInputMode.Visible = False
			End If

			'財務基本情報を取得
			Me.m_ZaiBasicInfoData = Me.zaiBasicInfoGW.GetBasicInfoData(Me.UserContext)

			' The past-year check runs only when DenshiChoboShiyoKbn and IsKanendo are both set.
			' The key test is true unless Alt and Ctrl are both held, so opening with Ctrl+Alt
			' down leaves isPastNoEdit False.
			If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).DenshiChoboShiyoKbn Then
				If Me.UserContext.IsKanendo Then
					If Not My.Computer.Keyboard.AltKeyDown OrElse Not My.Computer.Keyboard.CtrlKeyDown Then

						'前回開いていた内部IDを取り出して設定（Zai前提）
						Dim property_uc = FormController.Instance.Copy2NewUserContext(Me.UserContext)
						' A copy of the context is pointed at the last opened "Zai" NaibuID. If
						' GetSubSystemKomonDataInfo on that copy reports a NaibuID different from
						' the one being opened, the data is flagged as past-year and not editable.
						Dim lastNaibuID = New FwkKomonsakiUtilLogicGW().GetLastNaibuID(Me.UserContext, Me.UserContext.Komonsaki.KomonsakiID, "Zai", Nothing, Nothing)
						property_uc.Komonsaki.NaibuID = lastNaibuID

						'過年度かのチェック
						Dim komondatainfo = New FwkKomonsakiUtilLogicGW().GetSubSystemKomonDataInfo(property_uc)

						' A Nothing result leaves isPastNoEdit unchanged.
						If komondatainfo IsNot Nothing AndAlso komondatainfo.NaibuID <> Me.UserContext.Komonsaki.NaibuID Then
							isPastNoEdit = True
						End If
					End If
				End If
			End If

			'共通コントロールデータ設定
			ZaiFwUIUtil.CommonControl(Me.UserContext) = New ZaiFwUIUtil.CommonControlData With {
				.isMainInput = Me.IsMainInputKbn,
				.isSubInput = Me.IsSubInput,
				.isPastNoEdit = Me.isPastNoEdit}

			'会計事務所閲覧の場合
			If AccessController.Instance.isCloud() AndAlso Me.UserContext.User.GroupKbn = "1" AndAlso Me.UserContext.GroupID <> Me.UserContext.LoginGroupID Then
				' Set only in the cloud, when the user's GroupKbn is "1" and the current GroupID
				' differs from LoginGroupID.
				isInvitationTaxAccountant = True
			Else
				isInvitationTaxAccountant = False
			End If

			Dim menuControlGW As ZaiFwMenuControlLogicGW = New ZaiFwMenuControlLogicGW
			Me.MenuData = menuControlGW.GetMenuControlData(Me.UserContext)
			Me.m_SystemInfoData = menuGW.GetSystemInfoData(Me.UserContext)
			' m_KomonsakiInfo is filled here. The Koj setup, the Kessan page choice and
			' IsUseShohizei all read its row 0 afterwards.
			Me.m_KomonsakiInfo = menuGW.GetCmmKomonsakiInfoData(Me.UserContext)
			Me.IsZaimu = AccessController.Instance.isZaimu(Me.UserContext)
			licenseInfo = ZaiFwUIUtil.GetOptionLicense(Me.UserContext, Me.m_SystemInfoData)

			' The window title is the SystemName from row 0 followed by "メニュー".
			Me.Text = Me.m_SystemInfoData.M_ZaiSystemInfo(0).SystemName & "メニュー"

			' The IsZaimu value picks the ImageList1 index. ETAX and SOUGOU share image 0, KIFU
			' uses 4 and GAIKOKU uses 5. Any other value leaves picTitle as designed.
			Select Case Me.IsZaimu
				Case FwkConst.ZaiSystemKbn.ETAX
					Me.picTitle.Image = Me.ImageList1.Images(0)
				Case FwkConst.ZaiSystemKbn.KABUSHIKI
					Me.picTitle.Image = Me.ImageList1.Images(1)
				Case FwkConst.ZaiSystemKbn.MITEI
					Me.picTitle.Image = Me.ImageList1.Images(2)
				Case FwkConst.ZaiSystemKbn.KOKYO
					Me.picTitle.Image = Me.ImageList1.Images(3)
				Case FwkConst.ZaiSystemKbn.GAIKOKU
					Me.picTitle.Image = Me.ImageList1.Images(5)
				Case FwkConst.ZaiSystemKbn.KIFU
					Me.picTitle.Image = Me.ImageList1.Images(4)
				Case FwkConst.ZaiSystemKbn.SOUGOU
					Me.picTitle.Image = Me.ImageList1.Images(0)
			End Select

			''前回異常終了確認メッセージ
			Me.AbnormalEndCheck()

			' Only main or sub input users reach the conversion, notices and menu setup. Every
			' other user takes the Else branch below and never gets menu pages.
			If Me.IsMainInputKbn OrElse _
			 Me.IsSubInput Then

				'排他
				If Me.IsMainInputKbn AndAlso Not Me.SetExclusion Then
					Me.WindowState = FormWindowState.Minimized
					Me.Hide()
					Me.CloseMe()
					Return
				End If

				'「財務メニューコンバート」チェック処理（財務基本情報のメニュー表示区分を数値型から2進数に変換）
				Dim datacongw As ZaiFwDataConvertLogicGW = New ZaiFwDataConvertLogicGW
				Dim ret = datacongw.CheckZaimuMenuConvert(Me.UserContext, Me.m_ZaiBasicInfoData)
				' A non-zero result from CheckZaimuMenuConvert means the conversion is needed, and
				' m_ZaiBasicInfoData is replaced by the converted data. The Finally block closes
				' the progress dialog on both success and failure. On failure, the error is shown
				' and the form closes.
				If ret <> 0 Then

					'コンバート処理中メッセージ（PG制御）
					Dim dlg As JalnorexProgressDialog = New JalnorexProgressDialog

					Try
						dlg.Title = "コンバート処理中"
						dlg.Message = "コンバート中．．．" & ControlChars.NewLine & "しばらくお待ちください。"
						dlg.TextVisible = True
						dlg.UseWaitMessage = True

						dlg.Show()
						Me.m_ZaiBasicInfoData = datacongw.ZaimuMenuConvert(Me.UserContext, Me.m_ZaiBasicInfoData)
					Catch ex As Exception
						Me.WindowState = FormWindowState.Minimized
						Me.Hide()
						UIUtil.ShowErrorMessage("財務メニューコンバート処理でエラーが発生しました。", ex)
						Me.CloseMe()
						Return
					Finally
						dlg.Close()
					End Try
				End If

				''オプションライセンス使用チェック
				Me.ChkOptionLicense()
				' True only when the VerR06 option license equals ENABLE.
				isEnableR06 = (ZaiFwUIUtil.GetCmmOptionLicense(Me.UserContext, "VerR06") = FwkConst.OptionLicenceKbn.ENABLE)

				Dim ret2 = Me.zaiBasicInfoGW.CheckInvoiceKeikasochiUse(Me.UserContext, Me.m_ZaiBasicInfoData)
				Dim msglist = New List(Of String)
				' ret2 is read as bit flags. Bit 1 sets UseKeikasochiOutSide and bit 2 sets
				' UseKeikasochiKimatsu, each on the in-memory row 0 and each adding a line to the
				' message. For example, 3 sets both and lists two lines, while 2 sets only the
				' second.
				If (ret2 And 1) <> 0 Then
					Me.m_ZaiBasicInfoData.M_ZaiBasicInfo(0).UseKeikasochiOutSide = True
					msglist.Add("[経過措置の終了後も値引・返品等で使用]")
				End If
				If (ret2 And 2) <> 0 Then
					Me.m_ZaiBasicInfoData.M_ZaiBasicInfo(0).UseKeikasochiKimatsu = True
					msglist.Add("[経過措置の税額を期末振替する請求区分を使用]")
				End If
				If ret2 <> 0 Then
					' The message is the resource text, a blank line, then one line per flagged
					' item.
					UIUtil.ShowInfomationMessage(My.Resources.frmZaiFwMenu_KeikasochiSetting + vbCrLf & vbCrLf + String.Join(vbCrLf, msglist.ToArray))
				End If

				'検収未済の請求区分を持つ伝票がある場合には報告
				Dim zaiFwMenu_gw = New ZaiFwMenuLogicGW()
				Dim chkret = zaiFwMenu_gw.CheckKomonsakiEarlyShohizeiRecord(Me.UserContext)
				' A non-zero result only shows a notice; Load continues either way.
				If chkret <> 0 Then
					UIUtil.ShowInfomationMessage(My.Resources.frmZaiFwMenu_BeginInvoice)
				End If

				'分散更新のフラグ更新のためにデータを取得
				If IsMainInputKbn AndAlso Me.CheckReflectWaitingBunsanShiwake Then
					'メインの場合のみ
					Dim ret_messagebox = UIUtil.ShowMessage(Me.UserContext, "Zai_Con_BunsanDenpyoAri2")
					' Asked only of a main user, and only when CheckReflectWaitingBunsanShiwake is
					' true. A Yes answer raises IsBunsanGamenFlg.
					If ret_messagebox = DialogResult.Yes Then
						IsBunsanGamenFlg = True
					End If
				End If

				'部門マスタ情報取得
				Dim bumongw As ZaiFwBumonLogicGW = New ZaiFwBumonLogicGW
				Me.m_CmmBumonData = bumongw.GetKomonsakiBumonInfo(Me.UserContext)

				' 使用しない場合も、データは管理するので更新する
				If m_ZaiBasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn OrElse m_ZaiBasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn Then
					' The bumon data is always fetched, but it is pushed to ShiwakeStaker only
					' when bumon or project management is switched on.
					ZaiFwUIUtil.ShiwakeStaker.UpdateBumonDataAll(Me.UserContext, m_CmmBumonData)
				End If
			Else

				'オプションライセンス使用チェック
				Me.ChkOptionLicense()
				' users starts as Yes, so with multi-user on (where the dialog was already shown
				' above) no second question is asked. With multi-user off, the bunsan confirmation
				' is asked here.
				Dim users As DialogResult = DialogResult.Yes
				If Not isMultiUserEnable Then
					users = UIUtil.ShowMessage(Me.UserContext, "Zai_Con_BunsanKakunin",
																											 "KomonsakiName", Me.UserContext.Komonsaki.Name,
																											 "UserID", MainUserID)
				End If

				' Yes hides the menu and opens shiwake input without building any menu page; any
				' other answer closes the form.
				If users = Windows.Forms.DialogResult.Yes Then
					Me.WindowState = FormWindowState.Minimized
					Me.Hide()
					Me.OpenFrmShiwakeInput()
					Return
				Else
					Me.WindowState = FormWindowState.Minimized
					Me.Hide()
					Me.CloseMe()
					Return
				End If
			End If

			''Pck凡初期処理（Pck凡の会社名を取得して保持）
			If KojUserContext IsNot Nothing Then
				' Runs only when a Koj context exists, its version is 2007 or later, and
				' ShinkokushoShuruiKbn is "0" or "2". The assembly name is built from the version,
				' so 2024 gives "Koj.UI2024.dll". KojMenuDataControl is created from it and its
				' MakeTable method is called by reflection with KojUserContext.
				If KojUserContext.SubSystemVersion >= 2007 Then
					If Me.m_KomonsakiInfo.M_CmmKomonsakiInfo(0).ShinkokushoShuruiKbn = "0" OrElse
						Me.m_KomonsakiInfo.M_CmmKomonsakiInfo(0).ShinkokushoShuruiKbn = "2" Then
						Dim kojMenuData = InstanceUtil.CreateInstance( _
							"Koj.UI" & KojUserContext.SubSystemVersion & ".dll", _
							"KojMenuDataControl", {})

						InstanceUtil.ExcuteInstanceMethod(kojMenuData, "MakeTable", {KojUserContext})

					End If
				End If
			End If

			' User menu data is fetched before the pages are created, because
			' GetUserMenuSettingUmu later decides which tab opens first.
			Me.GetUserMenuData()

			'【ユーザー設定】メニュータブのデータ取得
			Me.m_MenuPageUser = New ZaiFwMenuPageUser

			'【事前登録】メニュータブのデータ取得
			Me.m_MenuPageJizenToroku = New ZaiFwMenuPageJizenToroku

			'【仕訳入力（月次）】メニュータブのデータ取得
			Me.m_MenuPageShiwakeInputGetsuji = New ZaiFwMenuPageShiwakeInputGetsuji

			'【Pck外計】メニュータブのデータ取得
			Me.m_MenuPagePckaikei = New ZaiFwMenuPagePckaikei

			'【経営分析】メニュータブのデータ取得
			Me.m_MenuPageKeieiBunseki = New ZaiFwMenuPageKeieiBunseki

			'【部門（所）】メニュータブのデータ取得
			Me.m_MenuPageBumonKanri = New ZaiFwMenuPageBumonKanri

			'【特殊】メニュータブのデータ取得
			Me.m_MenuPageTokubetsu = New ZaiFwMenuPageTokubetsu

			'【決算】メニュータブのデータ取得
			'法人個人振り分け
			If Me.m_KomonsakiInfo.M_CmmKomonsakiInfo(0).HojinKojinKbn = True Then
				' HojinKojinKbn decides which Kessan page is built here, so only one of the two
				' exists after Load. btnMenu9 chooses by Komonsaki.Kubun instead and creates the
				' other page if it is missing.
				Me.m_MenuPageKessan_Kojin = New ZaiFwMenuPageKessan_Kojin	'個人
			Else
				Me.m_MenuPageKessan_Hojin = New ZaiFwMenuPageKessan_Hojin	'法人
			End If

			'各タブの設定呼び出し
			Me.SetMenuButtonData(Me.m_MenuPageJizenToroku)
			Me.SetMenuButtonData(Me.m_MenuPageShiwakeInputGetsuji)
			Me.SetMenuButtonData(Me.m_MenuPagePckaikei)
			Me.SetMenuButtonData(Me.m_MenuPageKeieiBunseki)
			Me.SetMenuButtonData(Me.m_MenuPageBumonKanri)
			Me.SetMenuButtonData(Me.m_MenuPageTokubetsu)

			'メニューボタン処理
			Me.SetMenuListButtonData(Me.btnMenu0)
			Me.SetMenuListButtonData(Me.btnMenu1)
			Me.SetMenuListButtonData(Me.btnMenu2)
			Me.SetMenuListButtonData(Me.btnMenu3)
			Me.SetMenuListButtonData(Me.btnMenu4)
			Me.SetMenuListButtonData(Me.btnMenu5)
			Me.SetMenuListButtonData(Me.btnMenu6)
			Me.SetMenuListButtonData(Me.btnMenu7)
			Me.SetMenuListButtonData(Me.btnMenu8)
			Me.SetMenuListButtonData(Me.btnMenu9)
			Me.SetMenuListButtonData(Me.btnMenu10)
			Me.SetMenuListButtonData(Me.btnMenu11)
			Me.SetMenuListButtonData(Me.btnMenu12)
			Me.SetMenuListButtonData(Me.btnMenu14)
			Me.SetMenuListButtonData(Me.btnMenu15)
			' Button enabling runs only after every list button has been given its data.
			Me.SetMenuListButtonEnable()

			' fintechThread（OAuth認証（SendLater）、ファイナンス バックグラウンドダウンロード）開始
			Me.fintechThread_start()

			'ユーザー設定からの起動か
			If Me.GetUserMenuSettingUmu Then
				' The starting tab is the user page when a user menu setting exists. Otherwise it
				' is JizenToroku when both SaishuShoriTsukiToki and SaishuShoriTsukiYokuki are 0,
				' and ShiwakeInputGetsuji in every other case.
				Me.SetPanel(Me.m_MenuPageUser, True)
				Me.SetSelectColor(Me.btnMenu0)

			ElseIf m_ZaiBasicInfoData.M_ZaiBasicInfo(0).SaishuShoriTsukiToki = 0 AndAlso
				m_ZaiBasicInfoData.M_ZaiBasicInfo(0).SaishuShoriTsukiYokuki = 0 Then
				Me.SetPanel(Me.m_MenuPageJizenToroku, True)
				Me.SetSelectColor(Me.btnMenu1)
			Else
				Me.SetPanel(Me.m_MenuPageShiwakeInputGetsuji, True)
				Me.SetSelectColor(Me.btnMenu2)
			End If

			'「ｵﾝﾗｲﾝﾏﾆｭｱﾙ」に設定
			Me.uclBaseFunction.F2KeyText = "ｵﾝﾗｲﾝ" + Environment.NewLine + "ﾏﾆｭｱﾙ"


			GetPckaikeiPackageName()

			menuGW.SetKaikeiDataChushutsuDefaultData(Me.UserContext)

			SetKaiseiInfo()
		Catch ex As Exception
			' Any exception anywhere in Load ends here: the error is shown and the form is
			' minimised, hidden and closed.
			UIUtil.ShowErrorMessage("画面ロード時の処理でエラーが発生しました。", ex)
			Me.WindowState = FormWindowState.Minimized
			Me.Hide()
			Me.CloseMe()
			Return
		End Try
	End Sub

	''' <summary>
	''' Shownイベント
	''' </summary>
	''' <param name="sender">イベントの送信元</param>
	''' <param name="e">イベントデータ</param>
	''' <remarks></remarks>
	Private Sub frmZaiFwMenu_Shown(ByVal sender As Object,
																		 ByVal e As System.EventArgs) _
																 Handles Me.Shown

		' The tray balloon is created only for past-year data that was flagged in Load.
		Try
			''過年度データ閲覧
			If Me.isPastNoEdit = True Then

				''トレイランチャー的に出現

				''NotifyIconインスタンス
				Me.pastNoEditNotifyIcon = New NotifyIcon

				' Both closing and clicking the balloon go to PastNoEditNotifyIconClose. Tag
				' carries the root form for that handler.
				AddHandler Me.pastNoEditNotifyIcon.BalloonTipClosed, AddressOf PastNoEditNotifyIconClose '閉じるイベント
				AddHandler Me.pastNoEditNotifyIcon.BalloonTipClicked, AddressOf PastNoEditNotifyIconClose 'クリックイベント

				'NotifyIconにタスクトレイに常駐するアイコンをセット
				Me.pastNoEditNotifyIcon.Icon = FormController.Instance.RootNode.Form.Icon

				'NotifyIconのマウスポインタが来るとツールヒントが表示されます。
				Me.pastNoEditNotifyIcon.Visible = True
				Me.pastNoEditNotifyIcon.BalloonTipTitle = "過年度データ編集抑止"
				Me.pastNoEditNotifyIcon.BalloonTipText = "電子帳簿保存法を選択している過年度データは国税関連帳簿等の保存帳表を変更する処理は抑止されます。"
				Me.pastNoEditNotifyIcon.BalloonTipIcon = ToolTipIcon.Warning
				Me.pastNoEditNotifyIcon.Tag = FormController.Instance.RootNode.Form
				' The balloon asks to stay up for 10000 milliseconds.
				Me.pastNoEditNotifyIcon.ShowBalloonTip(10000)
			End If

		Catch ex As Exception
			UIUtil.ShowErrorMessage("画面表示時の処理でエラーが発生しました。", ex)
		End Try

	End Sub

	Private Sub frmZaiFwMenu_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
		Try
			If Me.TopMost Then
				' ReleaseTopMost is queued with BeginInvoke, so it runs after this Activated
				' handler has returned rather than inside it.
				Me.BeginInvoke(New MethodInvoker(AddressOf Me.ReleaseTopMost))
			End If
			' A main user re-checks waiting bunsan shiwake every time the form is activated.
			If Me.IsMainInputKbn Then
				Me.CheckReflectWaitingBunsanShiwake()
			End If
		Catch ex As Exception
			UIUtil.ShowErrorMessage("画面フォーカス取得時の処理でエラーが発生しました。", ex)
		End Try
	End Sub

	''' <summary>
	''' Closingイベント
	''' </summary>
	''' <param name="sender">イベントの送信元</param>
	''' <param name="e">イベントデータ</param>
	''' <remarks></remarks>
	Private Sub frmZaiFwMenu_Closing(ByVal sender As Object,
																		 ByVal e As System.ComponentModel.CancelEventArgs) _
																 Handles Me.Closing
		Try
			If Me.menuCloseDisplayList IsNot Nothing Then
				' When CheckMenuCloseDisplay is true, the close is cancelled and the form is only
				' hidden and minimised. Bunsan control and exclusion stay held in that case, and
				' the rest of this handler is skipped.
				If Me.CheckMenuCloseDisplay Then
					e.Cancel = True

					Me.Visible = False
					Me.WindowState = FormWindowState.Minimized
					Return
				Else
					Me.DeleteBunsanControl()
					Me.ReleaseExclusion(False)
				End If
			Else
				Me.DeleteBunsanControl()
				Me.ReleaseExclusion(False)
			End If

			' The background thread is stopped only on a real close, after the locks are released.
			If thread IsNot Nothing Then
				thread.Abort()
			End If

			Me.isClose = True

			If Me.DataHolder IsNot Nothing Then
				' GeneralData is cleared first, so the holder carries at most the single
				' "UpdateTorihikisakiInvoiceInfo" entry, and only when needsTorihikisakiUpdate is
				' set.
				Dim gdh As GeneralDataHolder = CType(Me.DataHolder, GeneralDataHolder)
				gdh.GeneralData.Clear()
				If needsTorihikisakiUpdate Then gdh.GeneralData.Add("UpdateTorihikisakiInvoiceInfo")
			End If


		Catch ex As Exception
			UIUtil.ShowErrorMessage("画面終了時の処理でエラーが発生しました。", ex)
		End Try
	End Sub

	''' <summary>
	''' FormClosedイベント
	''' </summary>
	''' <param name="sender">イベントの送信元</param>
	''' <param name="e">イベントデータ</param>
	''' <remarks></remarks>
	Private Sub frmZaiFwMenu_FormClosed(ByVal sender As System.Object, _
																			ByVal e As System.Windows.Forms.FormClosedEventArgs) _
																	 Handles Me.FormClosed
		Try
			If smartAsyncResult IsNot Nothing Then
				' EndInvoke waits for the pending asynchronous call to finish before the local
				' server is released.
				Me.EndInvoke(smartAsyncResult)
			End If

			ZaiFwUIUtil.LocalServerRelease()
		Catch ex As Exception
			UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", ex)
		End Try
	End Sub

	''' <summary>ファンクションキー「F2KeyDown」イベント処理</summary>
	''' <remarks></remarks>
	Private Sub frmHtsMenu_F2KeyDown() Handles Me.F2KeyDown
		Try
			' F2, labelled in Load as the online manual, opens it through YurikagoUtil for the
			' current context.
			Dim yurikagoUtil = New YurikagoUtil()
			yurikagoUtil.onLineManual(Me.UserContext)
		Catch ex As Exception
			UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
	End Sub

	''' <summary>
	''' Cancelボタン
	''' </summary>
	''' <remarks></remarks>
	Private Sub frmZaiFwMenu_F12KeyDown() Handles Me.F12KeyDown
		' F12 closes only this form, which goes through the Closing handler above. Shift+F12
		' closes all forms through FormController.
		Me.Close()
	End Sub

	''' <summary>
	''' Quit
	''' </summary>
	''' <remarks></remarks>
	Private Sub frmZaiFwMenu_SF12KeyDown() Handles Me.SF12KeyDown

		FormController.Instance.AllClose()

	End Sub

	''' <summary>
	''' ユーザー設定ボタン
	''' </summary>
	''' <remarks></remarks>
	Private Sub btnMenu0_Click(ByVal sender As Object, _
																	 ByVal e As System.EventArgs) _
															 Handles btnMenu0.Click
		' Every tab button first recolours itself through ColorChange(sender), then shows its
		' page. The user page is built in Load, so it is used without a Nothing check.
		Me.ColorChange(sender)
		Me.SetPanel(Me.m_MenuPageUser, True)
	End Sub

	''' <summary>
	''' 事前登録ボタン
	''' </summary>
	''' <remarks></remarks>
	Private Sub btnMenu1_Click(ByVal sender As Object, _
																	 ByVal e As System.EventArgs) _
															 Handles btnMenu1.Click
		Me.ColorChange(sender)
		Me.SetPanel(Me.m_MenuPageJizenToroku, True)
	End Sub

	''' <summary>
	''' 仕訳入力（月次）ボタン
	''' </summary>
	''' <remarks></remarks>
	Private Sub btnMenu2_Click(ByVal sender As Object, _
																	 ByVal e As System.EventArgs) _
															 Handles btnMenu2.Click
		Me.ColorChange(sender)
		' Lazy pattern: the first click creates the page and fills its buttons once, and later
		' clicks reuse the same instance.
		If Me.m_MenuPageShiwakeInputGetsuji Is Nothing Then
			Me.m_MenuPageShiwakeInputGetsuji = New ZaiFwMenuPageShiwakeInputGetsuji
			Me.SetMenuButtonData(Me.m_MenuPageShiwakeInputGetsuji)
		End If
		Me.SetPanel(Me.m_MenuPageShiwakeInputGetsuji, True)
	End Sub

	''' <summary>
	''' 消費税管理ボタン
	''' </summary>
	''' <remarks></remarks>
	Private Sub btnMenu3_Click(ByVal sender As Object, _
																	 ByVal e As System.EventArgs) _
															 Handles btnMenu3.Click
		Me.ColorChange(sender)
		If Me.m_MenuPageShohizeiKanri Is Nothing Then
			Me.m_MenuPageShohizeiKanri = New ZaiFwMenuPageShohizeiKanri
			Me.SetMenuButtonData(Me.m_MenuPageShohizeiKanri)
		End If
		Me.SetPanel(Me.m_MenuPageShohizeiKanri, True)
	End Sub

	''' <summary>
	''' 補助科目ボタン
	''' </summary>
	''' <remarks></remarks>
	Private Sub btnMenu4_Click(ByVal sender As Object, _
																	 ByVal e As System.EventArgs) _
															 Handles btnMenu4.Click
		Me.ColorChange(sender)
		If Me.m_MenuPageHojoKanri Is Nothing Then
			Me.m_MenuPageHojoKanri = New ZaiFwMenuPageHojoKanri
			Me.SetMenuButtonData(Me.m_MenuPageHojoKanri)
		End If
		Me.SetPanel(Me.m_MenuPageHojoKanri, True)
	End Sub

	''' <summary>
	''' 部門管理ボタン
	''' </summary>
	''' <remarks></remarks>
	Private Sub btnMenu5_Click(ByVal sender As Object, _
																	 ByVal e As System.EventArgs) _
															 Handles btnMenu5.Click
		Me.ColorChange(sender)
		If Me.m_MenuPageBumonKanri Is Nothing Then
			Me.m_MenuPageBumonKanri = New ZaiFwMenuPageBumonKanri
			Me.SetMenuButtonData(Me.m_MenuPageBumonKanri)
		End If
		Me.SetPanel(Me.m_MenuPageBumonKanri, True)
	End Sub

	''' <summary>
	''' 経営分析ボタン
	''' </summary>
	''' <remarks></remarks>
	Private Sub btnMenu6_Click(ByVal sender As Object, _
																	 ByVal e As System.EventArgs) _
															 Handles btnMenu6.Click
		Me.ColorChange(sender)
		If Me.m_MenuPageKeieiBunseki Is Nothing Then
			Me.m_MenuPageKeieiBunseki = New ZaiFwMenuPageKeieiBunseki
			Me.SetMenuButtonData(Me.m_MenuPageKeieiBunseki)
		End If
		Me.SetPanel(Me.m_MenuPageKeieiBunseki, True)
	End Sub

	''' <summary>
	''' 管理資料ボタン
	''' </summary>
	''' <remarks></remarks>
	Private Sub btnMenu7_Click(ByVal sender As Object, _
																	 ByVal e As System.EventArgs) _
															 Handles btnMenu7.Click
		Me.ColorChange(sender)
		If Me.m_MenuPageKanriShiryo Is Nothing Then
			Me.m_MenuPageKanriShiryo = New ZaiFwMenuPageKanriShiryo
			Me.SetMenuButtonData(Me.m_MenuPageKanriShiryo)
		End If
		Me.SetPanel(Me.m_MenuPageKanriShiryo, True)
	End Sub

	''' <summary>
	''' キャシュフローボタン
	''' </summary>
	''' <remarks></remarks>
	Private Sub btnMenu8_Click(ByVal sender As Object, _
																	 ByVal e As System.EventArgs) _
															 Handles btnMenu8.Click
		Me.ColorChange(sender)
		If Me.m_MenuPageCF Is Nothing Then
			Me.m_MenuPageCF = New ZaiFwMenuPageCF
			Me.SetMenuButtonData(Me.m_MenuPageCF)
		End If
		Me.SetPanel(Me.m_MenuPageCF, True)
	End Sub

	''' <summary>
	''' 決算ボタン
	''' </summary>
	''' <remarks></remarks>
	Private Sub btnMenu9_Click(ByVal sender As Object, _
																	 ByVal e As System.EventArgs) _
															 Handles btnMenu9.Click
		Me.ColorChange(sender)
		' A Kubun of 0 shows the Hojin page and 1 shows the Kojin page. Any other Kubun recolours
		' the button but shows no panel.
		If Me.UserContext.Komonsaki.Kubun = 0 Then
			If Me.m_MenuPageKessan_Hojin Is Nothing Then
				Me.m_MenuPageKessan_Hojin = New ZaiFwMenuPageKessan_Hojin
				Me.SetMenuButtonData(Me.m_MenuPageKessan_Hojin)
			End If
			Me.SetPanel(Me.m_MenuPageKessan_Hojin, True)
		ElseIf Me.UserContext.Komonsaki.Kubun = 1 Then
			If Me.m_MenuPageKessan_Kojin Is Nothing Then
				Me.m_MenuPageKessan_Kojin = New ZaiFwMenuPageKessan_Kojin
				Me.SetMenuButtonData(Me.m_MenuPageKessan_Kojin)
			End If
			Me.SetPanel(Me.m_MenuPageKessan_Kojin, True)
		End If

	End Sub

	''' <summary>
	''' 月次決算
	''' </summary>
	''' <remarks></remarks>
	Private Sub btnMenu10_Click(ByVal sender As Object, _
																	 ByVal e As System.EventArgs) _
															 Handles btnMenu10.Click
		Me.ColorChange(sender)
		If Me.m_MenuPageKaikei1 Is Nothing Then
			Me.m_MenuPageKaikei1 = New ZaiFwMenuPageKaikei1
			Me.SetMenuButtonData(Me.m_MenuPageKaikei1)
		End If
		Me.SetPanel(Me.m_MenuPageKaikei1, True)
	End Sub


	''' <summary>
	''' 特殊ボタン
	''' </summary>
	''' <remarks></remarks>
	Private Sub btnMenu13_Click(ByVal sender As Object, _
																	 ByVal e As System.EventArgs) _
															 Handles btnMenu13.Click
		Me.ColorChange(sender)
		If Me.m_MenuPageTokubetsu Is Nothing Then
			Me.m_MenuPageTokubetsu = New ZaiFwMenuPageTokubetsu
			Me.SetMenuButtonData(Me.m_MenuPageTokubetsu)
		End If
		Me.SetPanel(Me.m_MenuPageTokubetsu, True)
	End Sub

	''' <summary>
	''' Pck凡ボタン
	''' </summary>
	''' <remarks></remarks>
	Private Sub btnMenu14_Click(ByVal sender As Object, _
																	 ByVal e As System.EventArgs) _
															 Handles btnMenu14.Click
		Me.ColorChange(sender)
		' The Pck page is built in Load and is used here without a Nothing check.
		Me.SetPanel(Me.m_MenuPagePckaikei, True)
	End Sub

#End Region

End Class
