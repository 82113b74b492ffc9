' Decides which buttons on this menu form are enabled or visible, and opens the journal-entry form
' that matches the configured input style. SetMenuListButtonEnable first gives each fixed btnMenu
' button the state stored in menuButtonData through GetMenuButtonEnabled. It then narrows that
' state by tax settings, department use, system mode, license, cash-flow use and
' SetWebConnectMenu. CheckLicense and SetButtonIDBetsuState each work on one menu button, keyed by
' its MenuID. CheckLicense reads the matching menu-master row, while SetButtonIDBetsuState runs a
' handler chosen by name through reflection or by a fallback Select. The handlers read row 0 of
' m_KomonsakiInfo.M_CmmKomonsakiInfo and m_ZaiBasicInfoData.M_ZaiBasicInfo, so those tables must
' be loaded with at least one row first.
Imports Infragistics.Win.UltraWinEditors
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.Util
Imports Jalnorex.Ixvorio.Framework.Library


Partial Public Class frmZaiFwMenu
    Inherits MenuBase
    Implements IZaiMenuForm, IZaiUserMenuSettei


#Region "メニューボタンの活性"

    ''' <summary>
    ''' 自システムで使用するメニューボタンの活性を変更する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetMenuListButtonEnable()

        '入力欄(Menu1)
        btnMenu0.Enabled = GetMenuButtonEnabled(btnMenu0.Name)
        ' Every button starts from GetMenuButtonEnabled, which returns True for a name that has no
        ' entry in menuButtonData. The checks below can only turn buttons off or hide them; none
        ' of them re-enables a button switched off here.
        btnMenu1.Enabled = GetMenuButtonEnabled(btnMenu1.Name)
        btnMenu2.Enabled = GetMenuButtonEnabled(btnMenu2.Name)
        btnMenu3.Enabled = GetMenuButtonEnabled(btnMenu3.Name)
        btnMenu4.Enabled = GetMenuButtonEnabled(btnMenu4.Name)
        btnMenu5.Enabled = GetMenuButtonEnabled(btnMenu5.Name)
        btnMenu6.Enabled = GetMenuButtonEnabled(btnMenu6.Name)
        btnMenu7.Enabled = GetMenuButtonEnabled(btnMenu7.Name)
        btnMenu8.Enabled = GetMenuButtonEnabled(btnMenu8.Name)
        btnMenu9.Enabled = GetMenuButtonEnabled(btnMenu9.Name)
        btnMenu10.Enabled = GetMenuButtonEnabled(btnMenu10.Name)
        btnMenu11.Enabled = GetMenuButtonEnabled(btnMenu11.Name)
        btnMenu12.Enabled = GetMenuButtonEnabled(btnMenu12.Name)
        btnMenu14.Enabled = GetMenuButtonEnabled(btnMenu14.Name)
        btnMenu15.Enabled = GetMenuButtonEnabled(btnMenu15.Name)


        '共通項目設定の課税区分による非活性設定
        If (m_KomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") And (Not m_ZaiBasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn)) Then
            ' Tax condition reused by several handlers below: KazeiKbn "0" together with
            ' MenzeiShohizeiCalcKbn False disables the button. With KazeiKbn "0" and the flag
            ' True, btnMenu3 keeps its earlier state. VB And evaluates both operands.
            btnMenu3.Enabled = False
        End If

        '財務管理基本情報設定の部門管理使用区分による非活性設定
        If (Not m_ZaiBasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn) Then
            ' When department management is not in use, btnMenu5 is switched off regardless of the
            ' stored menu state.
            btnMenu5.Enabled = False
        End If

        ' System modes not listed here, such as Zaimu, keep the state set so far. btnMenu14 is
        ' hidden in every listed mode except ProjectUnitMode and ProjectFukanzeiUnitMode.
        ' ProjectFukanzeiUnitMode differs from ProjectUnitMode by leaving btnMenu9 alone.
        Select Case IsZaimu
            Case FwkConst.ZaiSystemKbn.ShoHizeiMode
                btnMenu14.Visible = False
                btnMenu14.Enabled = False
            Case FwkConst.ZaiSystemKbn.ZaimuMode
                btnMenu8.Enabled = False
                btnMenu9.Enabled = False
                btnMenu14.Visible = False
                btnMenu14.Enabled = False
            Case FwkConst.ZaiSystemKbn.ChokyuMode
                btnMenu6.Enabled = False
                btnMenu8.Enabled = False
                btnMenu9.Enabled = False
                btnMenu14.Visible = False
                btnMenu14.Enabled = False
            Case FwkConst.ZaiSystemKbn.ProjectZaimuMode
                btnMenu5.Enabled = False
                btnMenu6.Enabled = False
                btnMenu7.Enabled = False
                btnMenu8.Enabled = False
                btnMenu9.Enabled = False
                btnMenu10.Enabled = False
                btnMenu14.Visible = False
                btnMenu14.Enabled = False
                btnMenu15.Visible = False
                btnMenu15.Enabled = False
            Case FwkConst.ZaiSystemKbn.ProjectUnitMode
                btnMenu5.Enabled = False
                btnMenu6.Enabled = False
                btnMenu7.Enabled = False
                btnMenu8.Enabled = False
                btnMenu9.Enabled = False
                btnMenu10.Enabled = False
                btnMenu15.Visible = False
                btnMenu15.Enabled = False
            Case FwkConst.ZaiSystemKbn.ProjectFukanzeiUnitMode
                btnMenu5.Enabled = False
                btnMenu6.Enabled = False
                btnMenu7.Enabled = False
                btnMenu8.Enabled = False
                btnMenu10.Enabled = False
                btnMenu15.Visible = False
                btnMenu15.Enabled = False
        End Select


        'ライセンスの状態に応じて、メニューの非表示
        If licenseInfo(1) <> 1 OrElse _
           IsZaimu = FwkConst.ZaiSystemKbn.ProjectZaimuMode OrElse _
           IsZaimu = FwkConst.ZaiSystemKbn.ProjectUnitMode OrElse _
           IsZaimu = FwkConst.ZaiSystemKbn.ProjectFukanzeiUnitMode Then

            ' The project-mode terms repeat what the Select above already did for btnMenu15. Here
            ' the button is also hidden whenever licenseInfo(1) is anything other than 1.
            btnMenu15.Visible = False
            btnMenu15.Enabled = False
        Else
            ' When btnMenu15 stays visible, it is only disabled, never re-enabled, so an earlier
            ' False from menuButtonData or the mode Select still holds.
            If Not m_ZaiBasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn Then
                btnMenu15.Enabled = False
            End If
        End If

        '財務管理基本情報設定のCF使用区分による非活性設定
        If Not (m_ZaiBasicInfoData.M_ZaiBasicInfo(0).CFShiyoKbn) Then
            ' Applies after the mode Select, so btnMenu8 is off whenever CF use is off, whatever
            ' the mode.
            btnMenu8.Enabled = False
        End If

        'Web資金繰り表メニューの活性状態を設定
        Call SetWebConnectMenu()

    End Sub
#End Region

#Region "仕訳入力フォームの切り替え"
    ''' <summary>
    ''' 仕訳入力フォームの切り替え
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function OpenFrmShiwakeInput() As Boolean
        ' Stays False when ShiwakeInputStyleKbn is none of "0", "1" or "2"; in that case no form
        ' is opened.
        Dim retBol As Boolean = False

        Dim SwInputStyle As String
        SwInputStyle = m_ZaiBasicInfoData.M_ZaiBasicInfo(0).ShiwakeInputStyleKbn
        Select Case SwInputStyle
            ' Each style opens a different form through FormController.Instance.Open, passing this
            ' menu and Nothing. The Boolean returned by Open is passed straight back to the
            ' caller.
            Case "0" : retBol = FormController.Instance.Open("frmZaiSwZaimu2Input", Me, Nothing)
            Case "1" : retBol = FormController.Instance.Open("frmZaiSwSuitochoInput", Me, Nothing)
            Case "2" : retBol = FormController.Instance.Open("frmZaiSwFurikaeDenpyoInput", Me, Nothing)
        End Select
        Return retBol
    End Function
#End Region

    ''' <summary>
    ''' ボタンの活性非活性を取得する
    ''' </summary>
    ''' <param name="Name">ボタンコントロール名</param>
    ''' <returns>TRUE：活性、FALSE：非活性</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Private Function GetMenuButtonEnabled(ByVal Name As String) As Boolean
        ' Linear search by control name. With duplicate names the first entry wins, and a name
        ' with no entry falls through to True below.
        For i As Integer = 0 To menuButtonData.Length - 1
            If menuButtonData(i).Name = Name Then
                Return menuButtonData(i).Enabled
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' ボタンの非活性判定
    ''' </summary>
    ''' <param name="btn">ボタン</param>
    ''' <param name="isUserMenu">ユーザーメニューか</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Private Sub CheckLicense(ByVal btn As ZaiFwMenuButton, ByVal isUserMenu As Boolean)

        ''グローバルデータと符合するデータを取り出し
        'メニューマスタの非表示設定(ボタン設定)
        Dim rows() As ZaiMenuControlData.M_ZaiMenuControlRow = DirectCast(MenuData.M_ZaiMenuControl, DataTable).Select("MenuID = '" + btn.MenuID + "'")

        ' Zero or several master rows for this MenuID leave the button exactly as it was; all
        ' later checks are skipped.
        If Not rows.Length = 1 Then
            Return
        End If

        '部門入力中で、部門入力の対象外の場合は非活性
        If IsSubInput AndAlso Not rows(0).SubInputKbn Then
            ' The Exit Sub keeps the mode flags and license check from re-enabling a button that
            ' cannot be used during sub input.
            btn.Enabled = False
            Exit Sub
        End If

        ' Same early exit when the row is marked not editable for past periods and isPastNoEdit is
        ' set.
        If rows(0).PastNoEditKbn AndAlso isPastNoEdit Then
            btn.Enabled = False
            Exit Sub
        End If

        'メニューマスタの非表示設定(システム種類区分設定)
        Select Case IsZaimu
            ' Each system mode reads its own column, MenuFlg1 to MenuFlg8, and assigns it
            ' directly. This can set Enabled back to True as well as False. A mode not listed
            ' leaves Enabled unchanged.
            Case FwkConst.ZaiSystemKbn.Zaimu
                btn.Enabled = rows(0).MenuFlg1
            Case FwkConst.ZaiSystemKbn.ShoHizeiMode
                btn.Enabled = rows(0).MenuFlg2
            Case FwkConst.ZaiSystemKbn.ZaimuMode
                btn.Enabled = rows(0).MenuFlg3
            Case FwkConst.ZaiSystemKbn.ChokyuMode
                btn.Enabled = rows(0).MenuFlg4
            Case FwkConst.ZaiSystemKbn.ProjectZaimuMode
                btn.Enabled = rows(0).MenuFlg5
            Case FwkConst.ZaiSystemKbn.ProjectUnitMode
                btn.Enabled = rows(0).MenuFlg6
            Case FwkConst.ZaiSystemKbn.ProjectFukanzeiUnitMode
                btn.Enabled = rows(0).MenuFlg7
            Case FwkConst.ZaiSystemKbn.GyomuKobetuHojinMode
                btn.Enabled = rows(0).MenuFlg8
        End Select

        'メニューマスタのライセンス管理項目による非表示設定
        If Not rows(0).LicenceControl = String.Empty Then
            ' The license lookup runs only when the row names a license control; otherwise the
            ' mode flag above is the final result.
            Dim licCtl As FwkConst.OptionLicenceKbn = ZaiFwUIUtil.GetCmmOptionLicense(Me.UserContext, rows(0).LicenceControl)

            'ライセンスがない場合
            If Not licCtl = FwkConst.OptionLicenceKbn.Kadô Then
                'メニューマスタのライセンスなし時の状態設定
                Select Case rows(0).NoLicenceMode
                    ' NoLicenceMode "1" always disables. Any value other than "1" or "2" leaves
                    ' the button as the mode flag set it, even without a license.
                    Case "1"
                        '非活性
                        btn.Enabled = False
                    Case "2"
                        'ユーザー設定メニューの場合は非活性、それ以外は非表示
                        If isUserMenu Then
                            ' For mode "2", buttons on the user-defined menu stay visible but
                            ' disabled, while other buttons are hidden and their Enabled value is
                            ' left as is.
                            btn.Enabled = False
                        Else
                            btn.Visible = False
                        End If
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' ボタン個別の状態設定
    ''' </summary>
    ''' <param name="btn"></param>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Private Sub SetButtonIDBetsuState(ByVal btn As ZaiFwMenuButton)

        '個別設定メソッド用の文字列を作成(規則メソッド)
        Dim s As Reflection.MethodInfo
        ' Only a non-public instance method named after the MenuID is found. For example,
        ' "mnuShKamokuOutput" resolves to SetButtonState_mnuShKamokuOutput below. Renaming such a
        ' method or a MenuID breaks the link without any compile error, and an overloaded name
        ' makes GetMethod throw AmbiguousMatchException.
        s = MyType.GetMethod(String.Format("SetButtonState_{0}", btn.MenuID), Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)

        '読み込み用のメソッドが存在している場合、それを実行する
        If Not s Is Nothing Then
            ' The button is the single argument, so every name-matched handler must take exactly
            ' one ZaiFwMenuButton. An exception raised inside a handler arrives wrapped in
            ' TargetInvocationException.
            s.Invoke(Me, New Object() {btn})
        Else

            '規則メソッドなし
            Select Case btn.MenuID

                Case "mnuSh8PerYoshikiSelect", "mnuSh6ShuYoshikiSelect"
                    '消費税 帳表様式選択ボタン
                    SetButtonState_mnuShYoshikiSelect(btn)

                Case "mnuBmNikiHikakuSonnekiOutput", "mnuBmSankiHikakuSonnekiOutput"
                    '比較損益計算書の出力ボタン
                    SetButtonState_mnuBmNikiSankiHikakuSonnekiOutput(btn)

                Case "mnuKsXBRLOutput", _
                    "mnuKsXBRLPreview", _
                    "mnuKsXBRLInyoSettei"
                    SetButtonState_mnuKsTsudoiRenkei(btn)
                    'XBRL出力処理の設定

                Case "mnuKsCSVKessanshoOutput", _
                    "mnuKsCSVKessanshoPreview", _
                    "mnuKsCSVKessanshoMappingInput"
                    SetButtonState_mnuKsCSVKessansho(btn)
                    'CSV決算書出力処理の設定

                Case "mnuCfKeisanKikanSettei"
                    '資金繰り計算期間指定ボタン
                    SetButtonState_mnuCfKeisanKikanSetteiCheck(btn)

                Case "mnuCfChoseiInput"
                    'CF調整入力ボタン
                    SetButtonState_mnuCfChoseiInputSetteiCheck(btn)

                Case "mnuCfKamokuInput"
                    '資金繰り項目基本設定ボタン
                    SetButtonState_mnuCfKamokuInputSetteiCheck(btn)

                Case "mnuCfChoseiKamokuInput"
                    '調整入力項目設定ボタン
                    SetButtonState_mnuCfChoseiKamokuInputSetteiCheck(btn)

                Case "mnuCfKamokuSaiInyo"
                    '資金繰り科目再引用設定ボタン
                    SetButtonState_mnuCfKamokuSaiInyoSetteiCheck(btn)

                Case "mnuCfKeisanshoOutput"
                    '資金繰り計算書出力ボタン
                    SetButtonState_mnuCfKeisanshoOutputSetteiCheck(btn)

                Case "mnuCfUchiwakehyoOutput"
                    '資金繰り内訳表出力ボタン
                    SetButtonState_mnuCfUchiwakehyoOutputSetteiCheck(btn)

                Case "mnuCfGenkinDotobutsuNaiyoOutput"
                    '現金同等物増減明細表ボタン
                    SetButtonState_mnuCfGenkinDotobutsuNaiyoOutputSetteiCheck(btn)

                Case "mnuCf3kiHikakuCFKeisanshoOutput"
                    '資金繰り3期比較計算書出力ボタン
                    SetButtonState_mnuCf3kiHikakuCFKeisanshoOutputSetteiCheck(btn)

                Case "mnuCfBunsekiHyoOutput"
                    '資金繰り分析表出力ボタン
                    SetButtonState_mnuCfBunsekiHyoOutputSetteiCheck(btn)

                Case "mnuCfZaimuKamokuInyoKakuninHyoOutput"
                    '資金繰り財務科目引用確認表出力ボタン
                    SetButtonState_mnuCfZaimuKamokuInyoKakuninHyoOutputSetteiCheck(btn)

                Case "mnuFtReceiptDataImport", _
                   "mnuFtMappingReceiptInput", "mnuFtMappingReceiptInput2", "mnuFtMappingReceiptInput3", "mnuFtMappingReceiptInput4", "mnuFtMappingReceiptInput5"
                    SetButtonState_mnuFtReceipt(btn)

                Case "mnuFtZaimRenkei", "mnuFtZaimPortal"
                    SetButtonState_mnuFtBank(btn)

                Case "mnuFtMappingAccountInput", "mnuFtMappingBankInput", "mnuFtFinancialSelect", "mnuFtBankFileDataImport", "mnuFtMappingBankFileInput", "mnuFtMappingBankFileInput2"
                    SetButtonState_mnuFtBankRenkeiSettei(btn)

                Case "mnuSpDenshiChoboHistoryOutput"
                    ' 電子帳簿履歴データ出力ボタン
                    SetButtonState_mnuSpDenshiChoboHistoryOutput(btn)

                Case "mnuFtSmartStorageImport", "mnuFtSmartStorageMapping1", "mnuFtSmartStorageMapping2", "mnuFtSmartStorageMapping3", "mnuFtSmartStorageMapping4", "mnuFtSmartStorageMapping5"
                    ' These import groups share SetButtonState_SharedImport and differ only in the
                    ' availability field passed with the button.
                    SetButtonState_SharedImport(btn, useSmartStorageImport)

                Case "mnuFtSmartSeikyuDataImport", "mnuFtSmartSeikyuMapping1", "mnuFtSmartSeikyuMapping2"
                    SetButtonState_SharedImport(btn, useSmartSeikyuKanri)

                Case "mnuFtBillOneFileImport", "mnuFtBillOneFileMapping"
                    SetButtonState_SharedImport(btn, isAvailableJalnorexID)
                Case "mnuFtFreeFormat"
                    SetButtonState_mnuFtFreeFormat(btn)

            End Select
        End If

        ' Runs after either path, so this MenuID always ends disabled, whatever CheckLicense or a
        ' handler set earlier.
        Select Case btn.MenuID
            Case "mnuSpShiwakeJishoZeiritsuChikanSelect"

                btn.Enabled = False

        End Select

    End Sub

    ''' <summary>
    ''' 財務管理基本情報設定の業種区分による活性非活性設定
    ''' </summary>
    ''' <param name="Value"></param>
    ''' <remarks></remarks>
    ''' <history>
    '''    H22.1.12 追加
    ''' </history>
    Private Sub SetButtonState_mnuSwJidoTanaoroshiKeisan(ByVal Value As ZaiFwMenuButton)
        ' Assigns Enabled in both branches, so it overrides any earlier result. For example,
        ' GyoshuKbn "0" enables the button, and "1" disables it.
        If Not m_ZaiBasicInfoData.M_ZaiBasicInfo(0).GyoshuKbn.Equals("0") Then
            Value.Enabled = False
        Else
            Value.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' 共通項目設定の課税区分による活性非活性設定
    ''' </summary>
    ''' <param name="Value">メニューボタン</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2010/12/24 追加
    ''' </history>
    Private Sub SetButtonState_mnuMsKazeiKubunSortSettei(ByVal Value As ZaiFwMenuButton)
        ' Uses the same KazeiKbn/MenzeiShohizeiCalcKbn condition as btnMenu3 in
        ' SetMenuListButtonEnable. Unlike that method, it re-enables the button when the condition
        ' is false.
        If (m_KomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") And (Not m_ZaiBasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn)) Then
            Value.Enabled = False
        Else
            Value.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' 共通項目設定の課税区分による活性非活性設定
    ''' </summary>
    ''' <param name="Value">メニューボタン</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2010/12/24 追加
    ''' </history>
    Private Sub SetButtonState_mnuMsBumonJigyoKbnInput(ByVal Value As ZaiFwMenuButton)
        ' Enabled only when all four hold: KazeiKbn "1", JigyobunruiKbn set, JigyobunruiHohoKbn
        ' "1" and department management in use. Failing any one of them disables the button.
        If ( _
            m_KomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("1") And _
            m_KomonsakiInfo.M_CmmKomonsakiInfo(0).JigyobunruiKbn And _
            m_ZaiBasicInfoData.M_ZaiBasicInfo(0).JigyobunruiHohoKbn.Equals("1") And _
            m_ZaiBasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn _
            ) Then
            Value.Enabled = True
        Else
            Value.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' 共通項目設定の課税区分による活性非活性設定
    ''' </summary>
    ''' <param name="Value">メニューボタン</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2010/12/24 追加
    ''' </history>
    Private Sub SetButtonState_mnuMsFukaJohoSettei(ByVal Value As ZaiFwMenuButton)
        ' HojinKojinKbn True disables the button; False enables it.
        If (m_KomonsakiInfo.M_CmmKomonsakiInfo(0).HojinKojinKbn) Then
            ' 法人の場合
            Value.Enabled = False
        Else
            Value.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' ・メニューマスタの非表示設定に応じ、フィンテック設定メニューを非活性にする
    ''' </summary>
    ''' <param name="Value">メニューボタン</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2019/09/03 追加
    ''' </history>
    Private Sub SetButtonState_mnuMsFintechSetting(ByVal Value As ZaiFwMenuButton)
        ' Reads the current state of btnMenu11 and btnMenu12, so the result depends on
        ' SetMenuListButtonEnable having already set those buttons. If either is enabled, this
        ' button is enabled; if both are off, it is disabled.
        If Me.btnMenu11.Enabled OrElse Me.btnMenu12.Enabled Then
            If Not Value.Enabled Then
                Value.Enabled = True
            End If
        Else
            Value.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' 一年一括振替計算ボタン制御
    ''' </summary>
    ''' <param name="value"></param>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Private Sub SetButtonState_mnuGtNenIkkatsuFurikaeKeisan(ByVal value As ZaiFwMenuButton)
        ' Disabled if the shared tax condition holds or DirectDebitKbn is not "2". For example,
        ' KazeiKbn "1" with DirectDebitKbn "2" gives enabled, while DirectDebitKbn "1" gives
        ' disabled under any tax setting.
        If (m_KomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") And (Not m_ZaiBasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn)) _
                    Or (Not m_ZaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("2")) Then
            value.Enabled = False
        Else
            value.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' 科目一覧表出力ボタン制御
    ''' </summary>
    ''' <param name="value">メニューボタン</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Private Sub SetButtonState_mnuShKamokuOutput(ByVal value As ZaiFwMenuButton)
        ' Same tax rule as the handler for mnuMsKazeiKubunSortSettei; it both disables and
        ' re-enables.
        If (m_KomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") And (Not m_ZaiBasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn)) Then
            value.Enabled = False
        Else
            value.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' 消費税計算表ボタン制御
    ''' </summary>
    ''' <param name="value">メニューボタン</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Private Sub SetButtonState_mnuShKeisanOutput(ByVal value As ZaiFwMenuButton)
        If (m_KomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") And (Not m_ZaiBasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn)) Then
            value.Enabled = False
        Else
            value.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' ・共通項目設定の課税区分による活性非活性設定
    ''' </summary>
    ''' <param name="Value">メニューボタン</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Private Sub SetButtonState_mnuShJigyokubunbetsuOutput(ByVal Value As ZaiFwMenuButton)
        ' Needs KazeiKbn "1" and JigyobunruiKbn; MenzeiShohizeiCalcKbn plays no part here.
        If (m_KomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("1") And m_KomonsakiInfo.M_CmmKomonsakiInfo(0).JigyobunruiKbn) Then
            Value.Enabled = True
        Else
            Value.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' 科目集計表出力ボタン制御
    ''' </summary>
    ''' <param name="value">メニューボタン</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Private Sub SetButtonState_mnuShKamokuShukeihyoOutput(ByVal value As ZaiFwMenuButton)
        If (m_KomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") And (Not m_ZaiBasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn)) Then
            value.Enabled = False
        Else
            value.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' 税額入力ボタン制御
    ''' </summary>
    ''' <param name="Value">メニューボタン</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Private Sub SetButtonState_mnuShZeigakuOutput(ByVal Value As ZaiFwMenuButton)

        ' Unlike the sibling handlers, the tax check runs only on a button that is already
        ' enabled. A button disabled earlier therefore stays disabled.
        If Value.Enabled Then
            If (m_KomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") And (Not m_ZaiBasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn)) Then

                Value.Enabled = False
            Else

                Value.Enabled = True
            End If
        End If

        '課税区分の表示
        Value.Text = Value.Text.Replace("本則課税", "%kazeiShurui%")
        ' Either label is first turned back into the placeholder. A caption already rewritten by
        ' an earlier call with one of these two words is then rewritten again rather than left
        ' stale.
        Value.Text = Value.Text.Replace("簡易課税", "%kazeiShurui%")

        ' The final caption takes whatever GetDispKazeiString returns.
        Value.Text = Value.Text.Replace("%kazeiShurui%", GetDispKazeiString())

    End Sub

    ''' <summary>
    ''' ・項目設定の課税区分による活性非活性設定
    ''' </summary>
    ''' <param name="value">メニューボタン</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Private Sub SetButtonState_mnuShShohyoHozonchoOutput(ByVal value As ZaiFwMenuButton)
        ' Shared tax rule again; Enabled is assigned in both branches.
        If (m_KomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") And (Not m_ZaiBasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn)) Then
            value.Enabled = False
        Else
            value.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' ・前期繰入簡易前課税区分メニュー制御
    ''' </summary>
    ''' <param name="value">メニューボタン</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Private Sub SetButtonState_mnuShZenkiZenZenkiInput(ByVal value As ZaiFwMenuButton)
        ' Shared tax rule; KazeiKbn "0" with MenzeiShohizeiCalcKbn False is the only combination
        ' that disables the button.
        If (m_KomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") And (Not m_ZaiBasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn)) Then
            value.Enabled = False
        Else
            value.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' 帳表様式選択
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Private Sub SetButtonState_mnuShYoshikiSelect(ByVal Value As ZaiFwMenuButton)
        Try
            Dim cmn As New ZaiFwCommonLogicGW

            ' With AndAlso, IsShohizeiAfterVersion24 is not called when UseShzSystem is False, and
            ' the button is then disabled. When both pass, the shared tax rule decides the state.
            If Me.UseShzSystem AndAlso cmn.IsShohizeiAfterVersion24(Me.UserContext) Then
                '消費税システム使用の場合、課税区分により活性化

                If m_KomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") _
                    AndAlso Not m_ZaiBasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn Then

                    Value.Enabled = False
                    Exit Sub
                End If

                Value.Enabled = True

            Else
                Value.Enabled = False
            End If

        Catch ex As Exception
            ' Any failure, including from the version check, is reported and leaves the button
            ' disabled rather than in an unknown state.
            Call UIUtil.ShowErrorMessage("消費税 帳表様式選択ボタン設定時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Value.Enabled = False
        End Try

    End Sub


End Class
