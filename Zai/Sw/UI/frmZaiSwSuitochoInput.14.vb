' Refreshes the Aitekata controls of the journal input area. When the Aitekata sub-account or
' department changes, it builds a one-row slip from the screen, gets tax defaults and an
' error-check result for it, and copies the chosen values into the Aitekata tax controls. It also
' keeps txtNyukingaku, txtShukkingaku and txtGenzaiZandaka consistent. InitInputArea picks the
' input area mode, and ReSetInputArea applies it: Disabled clears everything, and any other mode
' calls SetShohizeiInputArea, SetReadOnlyInputArea and SetColorInputArea in that order. The flags
' tabStopAitekataZeiritsuKbn and tabStopAitekataKazeiKbn are shared state: the refresh methods set
' them from the defaults, and SetShohizeiTabStopKbn and ClearShohizeiTabStopKbn turn them into
' background colors.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.DateProcessing.Wareki
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai

Imports Jalnorex.Ixvorio.Zai.Fw.Data.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Sw.Report.BusinessLogic

Imports Jalnorex.Ixvorio.Zai.Fw.UI

Imports GrapeCity.Win.Input


Partial Public Class frmZaiSwSuitochoInput
    Inherits frmZaiSwShiwakeInputBase

    ''' <summary>
    ''' 相手方補助科目情報による関連項目セット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub RefleshLinkByAitekataHojo(ByVal isShohizeiInitialize As Boolean, Optional ByVal isTekiyoTenki As Boolean = True)
        ' Either row can be Nothing when its control has no selection, and each later use of these
        ' rows checks for Nothing first.
        Dim AitekataKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = _
            uclAitekataKamokuCode.GetSelectRow()
        Dim AitekataHojoRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = _
            uclAitekataHojoCode.GetSelectRow()
        ' Stays empty when no sub-account row is selected. SetTekiyoHojoName then adds nothing,
        ' because String.IndexOf of an empty string returns 0.
        Dim hojoName As String = String.Empty

        If AitekataHojoRow IsNot Nothing Then
            '相手方補助科目漢字略称
            '補助科目を取得
            txtAitekataHojoHyojiName.Text = AitekataHojoRow.HyojiName
            hojoName = AitekataHojoRow.HojoName
        Else
            '補助未指定
            CType(Me.txtAitekataHojoHyojiName, GrapeCity.Win.Input.Edit).Clear()
        End If

        ' The summary changes only when the caller allows it and the account row has
        ' HojoNameTenkiKbn set. Passing isTekiyoTenki False refreshes the tax fields without
        ' touching uclTekiyo.
        If isTekiyoTenki AndAlso
           AitekataKamokuRow IsNot Nothing Then
            If AitekataKamokuRow.HojoNameTenkiKbn = True Then
                '補助科目名称転記区分が有効になっている場合

                SetTekiyoHojoName(hojoName)
            End If
        End If


        '相手方科目ＣＤに関連する項目のセットを行うのは入力エリアの状態が使用不可ではない場合
        If CurrentInputAreaMode <> InputAreaMode.Disabled Then
            ' A fresh data set holds one temporary slip row built from the screen. This set is
            ' what is passed to CallShohizeiKbnDefault, so the row must be filled and added before
            ' that call.
            Dim shiwakeDenpyoData As New ZaiShiwakeDenpyoData
            Dim shiwakeDenpyoRow As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow =
                shiwakeDenpyoData.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow
            Dim AitekataKariKashi As KariKashiKbn
            Dim shohizeiRow As Fw2.Data.ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData
            Dim KazeiKbnErrorCheck As Integer

            '入力エリアの情報から仕訳伝票クラスに必要な情報を取得
            shiwakeDenpyoRow = GetInputAreaShiwakeDenpyo(shiwakeDenpyoRow, True, False)
            shiwakeDenpyoRow.SerialNumber = 0
            shiwakeDenpyoData.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(shiwakeDenpyoRow)


            'パラメータの相手方科目ＣＤ（２）から相手方の仕訳貸借区分を取得する
            AitekataKariKashi = GetAitekataKariKashi(shiwakeDenpyoRow)

            '消費税を使用し、消費税区分を初期化する場合
            If IsUseShohizei(shiwakeDenpyoRow.DenpyoDate) AndAlso
                isShohizeiInitialize Then
                '伝票情報と補助科目マスタに登録されている消費税区分のデフォルト設定を取得する
                shohizeiRow =
                    CallShohizeiKbnDefault(shiwakeDenpyoData)
                ' The result is tested bitwise: the Kari side masks it with 60 and the Kashi side
                ' with kashiShohizeiKbnError.
                KazeiKbnErrorCheck = CallKazeiKbnErrCheckLogic(True)

                ' The Kari side uses labels. If any bit of mask 60 is set, the inner tests are
                ' skipped and control falls through to KariChange. Otherwise the rows decide.
                ' Example: a sub-account with a null KazeiKbn and SeikyuKbn "1" jumps to
                ' KariChange. An account KazeiKbn of 99 with a non-null sub-account KazeiKbn falls
                ' past the second test to KariChange. Every other case goes to KariNoChange.
                If AitekataKariKashi = KariKashiKbn.Kari Then
                    '課税区分制御のエラーチェック処理が認識するエラーが発生していない場合
                    If (KazeiKbnErrorCheck And 60) = 0 Then
                        ' With either row missing, KariNoChange is reached, but its own guard also
                        ' needs both rows, so nothing is set.
                        If AitekataKamokuRow Is Nothing OrElse AitekataHojoRow Is Nothing Then GoTo KariNoChange

                        If AitekataHojoRow.IsKazeiKbnNull AndAlso AitekataHojoRow.SeikyuKbn <> "2" Then
                            GoTo KariChange
                        End If

                        If AitekataKamokuRow.KazeiKbn <> 99 OrElse AitekataHojoRow.IsKazeiKbnNull Then
                            GoTo KariNoChange
                        End If
                    End If
' Copies all four Kari defaults and both tab-stop flags, then jumps past KariNoChange and the
' Kashi branch.
KariChange:
                    uclAitekataInputKbn.DBValue = shohizeiRow.KariInputKbn
                    uclAitekataZeiritsuKbn.DBValue = shohizeiRow.KariZeiritsuKbn
                    uclAitekataKazeiKbn.DBValue = shohizeiRow.KariKazeiKbn
                    uclAitekataSeikyuKbn.DBValue = shohizeiRow.KariSeikyuKbn
                    tabStopAitekataZeiritsuKbn = shohizeiRow.KariZeiritsuKbnTabStopKbn
                    tabStopAitekataKazeiKbn = shohizeiRow.KariKazeiKbnTabStopKbn
                    SetSeikyuKbnBackColor("")
                    GoTo ShohizeiSet
' Copies only the SeikyuKbn default, and only when the sub-account has a non-null SeikyuKbn other
' than "2". The other three fields keep their current values.
KariNoChange:
                    If AitekataKamokuRow IsNot Nothing AndAlso AitekataHojoRow IsNot Nothing AndAlso
                        Not AitekataHojoRow.IsSeikyuKbnNull AndAlso
                        AitekataHojoRow.SeikyuKbn <> "2" Then
                        uclAitekataSeikyuKbn.DBValue = shohizeiRow.KariSeikyuKbn
                        SetSeikyuKbnBackColor("")
                    End If
                ElseIf AitekataKariKashi = KariKashiKbn.Kashi Then
                    '相手方補助科目情報の請求書区分制御ＣＤが「抹消」でない場合は、相手方［消費税区分デフォルト設定処理］の出力の消費税区分（相手方）４項目をセットする。
                    If (KazeiKbnErrorCheck And kashiShohizeiKbnError) <> 0 OrElse
                        (AitekataKamokuRow IsNot Nothing AndAlso
                        AitekataKamokuRow.KazeiKbn = 99 AndAlso
                        Not (AitekataHojoRow Is Nothing) AndAlso Not AitekataHojoRow.IsKazeiKbnNull) Then
                        uclAitekataInputKbn.DBValue = shohizeiRow.KashiInputKbn
                        uclAitekataZeiritsuKbn.DBValue = shohizeiRow.KashiZeiritsuKbn
                        uclAitekataKazeiKbn.DBValue = shohizeiRow.KashiKazeiKbn
                        uclAitekataSeikyuKbn.DBValue = shohizeiRow.KashiSeikyuKbn
                        tabStopAitekataZeiritsuKbn = shohizeiRow.KashiZeiritsuKbnTabStopKbn
                        tabStopAitekataKazeiKbn = shohizeiRow.KashiKazeiKbnTabStopKbn
                        SetSeikyuKbnBackColor("")
                    ElseIf (AitekataKamokuRow IsNot Nothing AndAlso AitekataHojoRow IsNot Nothing) AndAlso
                        Not AitekataHojoRow.IsSeikyuKbnNull AndAlso
                        AitekataHojoRow.SeikyuKbn <> "2" Then
                        uclAitekataSeikyuKbn.DBValue = shohizeiRow.KashiSeikyuKbn
                        SetSeikyuKbnBackColor("")
                    End If
                End If
' Reached from every branch, including when no field was changed. So the summary addition and the
' tab-stop colors always follow a tax default refresh.
ShohizeiSet:

                '消費税項目がセットされたら摘要セット
                AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NullReplace.NInt(uclAitekataKazeiKbn.DBValue), 0)

                ' Turns the tab-stop flags just assigned into background colors.
                SetShohizeiTabStopKbn()
            End If
        End If

        '表示項目掛け関連
        If IsUseShohizei(Nothing) Then
            If AitekataHojoRow IsNot Nothing Then
                Dim SeikyuKbnRow As ZaiFwSeikyuKbnData =
                        GetSeikyuKbnData(AitekataHojoRow.SeikyuKbn)
                ' TokureiName replaces txtKakuchoTekiyo only when the SeikyuKbn master row has
                ' ControlKbn "1" and the name is not empty. Otherwise the existing text stays.
                If SeikyuKbnRow IsNot Nothing AndAlso
                 SeikyuKbnRow.ControlKbn = "1" AndAlso
                 AitekataHojoRow.TokureiName <> String.Empty Then
                    'ユーザ定義請求書区分で特例名称が登録ある場合

                    '■拡張摘要
                    txtKakuchoTekiyo.Text = AitekataHojoRow.TokureiName
                End If
            End If
            ' The label is highlighted while ZeiritsuHenkoKbn is "2" and reset to the normal
            ' colors otherwise. So switching sub-accounts removes an earlier highlight.
            If (AitekataHojoRow IsNot Nothing AndAlso _
                 AitekataHojoRow.ZeiritsuHenkoKbn.Equals("2")) Then
                Me.lblAitekataZeiritsuKbn.BackColor = ZeiritsuHenkoTyuiBackColor
                Me.lblAitekataZeiritsuKbn.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
            Else
                Me.lblAitekataZeiritsuKbn.BackColor = LabelBackColor
                If isFormColorChange = True Then
                    Me.lblAitekataZeiritsuKbn.Appearance.ForeColor = formForeColor
                Else
                    Me.lblAitekataZeiritsuKbn.Appearance.ForeColor = Color.White
                End If
            End If
        End If

        ' Called on every path, after all fields have been set.
        KingakuAreaControl(True)
    End Sub

    ''' <summary>
    ''' 相手科目補助科目名変更から摘要再設定
    ''' </summary>
    ''' <param name="hojoName"></param>
    ''' <remarks></remarks>
    Private Sub SetTekiyoHojoName(ByVal hojoName As String)
        ' Appends only when the name is not already in the summary, so repeated refreshes with the
        ' same sub-account do not duplicate it. The joined text uses one space as separator unless
        ' the summary was empty; for example, "A" and "B" give "A B". Strings.StringDivide splits
        ' it with the arguments 2 and 72. The first piece is kept, and the second is appended
        ' after Strings.MidB cuts it from position 1 with length 36.
        If uclTekiyo.Text.IndexOf(hojoName) = -1 Then
            Dim splitTekiyo As String() = Strings.StringDivide(uclTekiyo.Text & If(uclTekiyo.Text.Equals(String.Empty), "", " ") & hojoName, 2, 72)
            ' A CrLf already in the summary is kept as the break between the two pieces. Without
            ' one, the pieces are joined directly.
            If uclTekiyo.Text.IndexOf(vbCrLf) = -1 Then
                uclTekiyo.Text = splitTekiyo(0)
            Else
                uclTekiyo.Text = splitTekiyo(0) & vbCrLf
            End If
            uclTekiyo.Text &= Strings.MidB(splitTekiyo(1), 1, 36)
        End If
    End Sub

    ''' <summary>
    ''' 相手方科目情報による関連項目セット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub RefleshLinkByAitekataBumon()
        '相手方科目ＣＤに関連する項目のセットを行うのは入力エリアの状態が使用不可ではない場合
        If CurrentInputAreaMode <> InputAreaMode.Disabled Then
            ' There is no initialize flag here: tax defaults are fetched whenever tax is in use
            ' and the area is not Disabled.
            If IsUseShohizei(Nothing) Then
                Dim shiwakeDenpyoData As New ZaiShiwakeDenpyoData
                Dim shiwakeDenpyoRow As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow =
                    shiwakeDenpyoData.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow
                Dim AitekataKariKashi As KariKashiKbn
                Dim shohizeiRow As Fw2.Data.ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData
                Dim KazeiKbnErrorCheck As Integer

                '入力エリアの情報から仕訳伝票クラスに必要な情報を取得
                shiwakeDenpyoRow = GetInputAreaShiwakeDenpyo(shiwakeDenpyoRow, False, True)
                shiwakeDenpyoRow.SerialNumber = 0
                shiwakeDenpyoData.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(shiwakeDenpyoRow)
                'パラメータの相手方科目ＣＤ（２）から相手方の仕訳貸借区分を取得する
                AitekataKariKashi = GetAitekataKariKashi(shiwakeDenpyoRow)
                '伝票情報と補助科目マスタに登録されている消費税区分のデフォルト設定を取得する
                shohizeiRow =
                    CallShohizeiKbnDefault(shiwakeDenpyoData)
                KazeiKbnErrorCheck = CallKazeiKbnErrCheckLogic(True)

                '貸［課税区分デフォルト設定処理］の出力と相手方科目情報の課税区分を確認し消費税項目をセットする。
                If AitekataKariKashi = KariKashiKbn.Kari Then
                    ' Mask 60 works the other way round from the sub-account refresh. A set bit
                    ' copies all four Kari defaults. A clear result copies only KazeiKbn, and only
                    ' under narrower conditions.
                    If (KazeiKbnErrorCheck And 60) <> 0 Then
                        uclAitekataInputKbn.DBValue = shohizeiRow.KariInputKbn
                        uclAitekataZeiritsuKbn.DBValue = shohizeiRow.KariZeiritsuKbn
                        uclAitekataKazeiKbn.DBValue = shohizeiRow.KariKazeiKbn
                        uclAitekataSeikyuKbn.DBValue = shohizeiRow.KariSeikyuKbn
                        tabStopAitekataZeiritsuKbn = shohizeiRow.KariZeiritsuKbnTabStopKbn
                        tabStopAitekataKazeiKbn = shohizeiRow.KariKazeiKbnTabStopKbn

                        SetSeikyuKbnBackColor("")
                    Else
                        ' All of these must hold: the first KomonsakiInfo row has KazeiKbn "1" and
                        ' JigyobunruiKbn True, the first BasicInfo row has JigyobunruiHohoKbn "1",
                        ' the input kbn is not "0", and the default KazeiKbn lies from 10 to 29.
                        ' Example: a default of 15 is copied, but 30 is not. Row 0 of both info
                        ' tables must exist.
                        If KomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("1") AndAlso KomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn AndAlso BasicInfoData.M_ZaiBasicInfo(0).JigyobunruiHohoKbn.Equals("1") AndAlso Not uclAitekataInputKbn.DBValue.Equals("0") AndAlso shohizeiRow.KariKazeiKbn >= 10 AndAlso shohizeiRow.KariKazeiKbn <= 29 Then
                            uclAitekataKazeiKbn.DBValue = shohizeiRow.KariKazeiKbn
                            tabStopAitekataKazeiKbn = shohizeiRow.KariKazeiKbnTabStopKbn
                        End If
                    End If
                ElseIf AitekataKariKashi = KariKashiKbn.Kashi Then
                    '相手方補助科目情報の課税区分が「未設定」の場合は、貸［課税区分デフォルト設定処理］の出力を相手方情報にセットする。
                    '貸［課税区分デフォルト設定処理］のエラーコードが「030」の場合は、貸［課税区分デフォルト設定処理］の出力を相手方情報にセットする。
                    '相手方補助科目情報情報の請求書区分制御ＣＤが「抹消」の場合は、貸［課税区分デフォルト設定処理］の出力を相手方情報にセットする。
                    If (KazeiKbnErrorCheck And kashiShohizeiKbnError) <> 0 Then
                        uclAitekataInputKbn.DBValue = shohizeiRow.KashiInputKbn
                        uclAitekataZeiritsuKbn.DBValue = shohizeiRow.KashiZeiritsuKbn
                        uclAitekataKazeiKbn.DBValue = shohizeiRow.KashiKazeiKbn
                        uclAitekataSeikyuKbn.DBValue = shohizeiRow.KashiSeikyuKbn
                        tabStopAitekataZeiritsuKbn = shohizeiRow.KashiZeiritsuKbnTabStopKbn
                        tabStopAitekataKazeiKbn = shohizeiRow.KashiKazeiKbnTabStopKbn

                        SetSeikyuKbnBackColor("")
                    Else
                        ' Same conditions as on the Kari side, tested against KashiKazeiKbn
                        ' instead.
                        If KomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("1") AndAlso KomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn AndAlso BasicInfoData.M_ZaiBasicInfo(0).JigyobunruiHohoKbn.Equals("1") AndAlso Not uclAitekataInputKbn.DBValue.Equals("0") AndAlso shohizeiRow.KashiKazeiKbn >= 10 AndAlso shohizeiRow.KashiKazeiKbn <= 29 Then
                            uclAitekataKazeiKbn.DBValue = shohizeiRow.KashiKazeiKbn
                            tabStopAitekataKazeiKbn = shohizeiRow.KashiKazeiKbnTabStopKbn
                        End If
                    End If
                End If

                ' Runs whichever branch was taken and uses the final KazeiKbn value.
                AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NullReplace.NInt(uclAitekataKazeiKbn.DBValue), 0)

                SetShohizeiTabStopKbn()
            End If
        End If
    End Sub

#Region "金額エリアに関する処理"
    ''' <summary>
    ''' 現在残高を計算するメソッド
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CalcGenzaiZandaka()
        ' The balance is cleared only when both amounts are empty. A value in either amount is
        ' enough to go on and compute.
        If txtNyukingaku.Value Is Nothing AndAlso txtShukkingaku.Value Is Nothing Then
            '金額がない場合は空白
            txtGenzaiZandaka.Clear()
        Else
            ' A deleted slip never shows a balance, even when it has amounts.
            If Me.CurrentShiwakeDenpyo IsNot Nothing AndAlso _
                CurrentShiwakeDenpyo.DeleteKbn = True Then
                '削除伝票の場合は、現在残高を設定しない
                txtGenzaiZandaka.Clear()
                Exit Sub
            End If
            '前伝票残高＋入金額−出金額
            If PreShiwakeDenpyoZandaka IsNot Nothing Then
                ' Example: a previous balance of 10000, with 3000 in txtNyukingaku and 500 in
                ' txtShukkingaku, gives 12500. Without PreShiwakeDenpyoZandaka there is no base,
                ' so the field is cleared instead.
                txtGenzaiZandaka.CalculateValue = _
                    PreShiwakeDenpyoZandaka.GenzaiZandaka + _
                    txtNyukingaku.CalculateValue - _
                    txtShukkingaku.CalculateValue
            Else
                txtGenzaiZandaka.Clear()
            End If
        End If
    End Sub

    ''' <summary>
    ''' 入金額のリードオンリー制御
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetReadOnlyNyukingaku()
        ' Only TabStop changes here; ReadOnly is not touched. A value in txtShukkingaku makes
        ' tabbing skip txtNyukingaku and stop at txtShukkingaku. When txtShukkingaku is empty, its
        ' own tab stop is left as it was.
        If Me.txtShukkingaku.Value Is Nothing Then
            '出金額が入力されていないの時は、入金額は使用可能とする
            Me.txtNyukingaku.TabStop = True
        Else
            Me.txtNyukingaku.TabStop = False
            Me.txtShukkingaku.TabStop = True
        End If

    End Sub

    ''' <summary>
    ''' 出金額のリードオンリー制御
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetReadOnlyShukkingaku()
        ' Same logic as SetReadOnlyNyukingaku with the two amount fields swapped.
        If Me.txtNyukingaku.Value Is Nothing Then
            Me.txtShukkingaku.TabStop = True
        Else
            Me.txtShukkingaku.TabStop = False
            Me.txtNyukingaku.TabStop = True
        End If
    End Sub

#End Region

    ''' <summary>
    ''' 科目情報判定処理
    ''' </summary>
    ''' <returns>True：帳簿用科目 False:試算表用科目</returns>
    ''' <remarks></remarks>
    Private Function IsChoboKamokuInput() As Boolean
        Dim kamokuNaibuID As Integer
        Dim hojoNaibuID As Integer
        Dim bumonNaibuID As Integer

        ' The code controls return -1 for no selection. Account, sub-account and department are
        ' checked in that order, the latter two only while their controls are enabled. The first
        ' missing one returns False.
        kamokuNaibuID = uclKamokuCode.GetKamokuNaibuID
        '科目情報が未指定の場合、帳簿用科目ではない
        If kamokuNaibuID.Equals(-1) Then Return False

        '補助科目が有効な場合
        If uclHojoCode.Enabled Then
            hojoNaibuID = uclHojoCode.GetHojoNaibuID
            '補助科目情報が未指定の場合、帳簿用科目ではない
            If hojoNaibuID.Equals(-1) Then Return False
        End If

        '部門キー項目が有効な場合
        If uclBumonCode.Enabled Then
            bumonNaibuID = uclBumonCode.GetBumonNaibuID()
            '部門情報が未指定の場合、帳簿用科目ではない
            If bumonNaibuID.Equals(-1) Then Return False
        End If

        '全てのキー項目に入力がある
        Return True
    End Function

    ''' <summary>
    ''' 消費税関連情報の入力項目のタブストップ制御
    ''' </summary>
    ''' <remarks>税率区分、課税区分の背景色を制御
    ''' </remarks>
    Private Sub SetShohizeiTabStopKbn()
        ' A set flag gives the GetSkipColor("0") color. Otherwise the color follows the field's
        ' input setting from GetInputSettei.
        If tabStopAitekataZeiritsuKbn = True Then
            '色を変えるだけ
            uclAitekataZeiritsuKbn.BackColor = GetSkipColor("0")
        Else
            uclAitekataZeiritsuKbn.BackColor = GetSkipColor(GetInputSettei(uclAitekataZeiritsuKbn))
        End If

        If tabStopAitekataKazeiKbn = True Then
            '色を変えるだけ
            uclAitekataKazeiKbn.BackColor = GetSkipColor("0")
        Else
            uclAitekataKazeiKbn.BackColor = GetSkipColor(GetInputSettei(uclAitekataKazeiKbn))
        End If

    End Sub

    ''' <summary>
    ''' 消費税関連情報の入力項目のタブストップ制御クリア
    ''' </summary>
    ''' <remarks>税率区分、課税区分のタブストップフラグをクリア
    ''' </remarks>
    Private Sub ClearShohizeiTabStopKbn()
        ' Reads the first input-setting row, which must exist. A flag is cleared only when the
        ' field's setting is "2" and the flag is set. The color changes to GetSkipColor("2") at
        ' the same time, so color and flag stay in step.
        Dim inputSetteiRow As ZaiInputSetteiData.M_ZaiInputSetteiRow = _
            InputSetteiData.M_ZaiInputSettei(0)
        'タブストップフラグ判断し、参照項目の場合にタブストップフラグクリア
        If inputSetteiRow.SuitochoAiteZeiritsuKbnInputSettei.Equals("2") AndAlso tabStopAitekataZeiritsuKbn = True Then
            uclAitekataZeiritsuKbn.BackColor = GetSkipColor("2")

            tabStopAitekataZeiritsuKbn = False
        End If

        If inputSetteiRow.SuitochoAiteKazeiKbnInputSettei.Equals("2") AndAlso tabStopAitekataKazeiKbn = True Then
            uclAitekataKazeiKbn.BackColor = GetSkipColor("2")
            tabStopAitekataKazeiKbn = False
        End If
        inputSetteiRow = Nothing
    End Sub


    ''' <summary>
    ''' 全入力項目のエラーをクリアする処理
    ''' </summary>
    ''' <param name="isSeikyuKbnClear">請求書画像も隠すかどうか</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub ClearErrorInputArea(ByVal isSeikyuKbnClear As Boolean)
        ' Clears the error marks on the input fields and the image error provider.
        ' epdKariSeikyuKbn is cleared only when the caller asks, so a SeikyuKbn warning can
        ' survive a general error reset.
        Me.txtDenpyoNumber.ClearError()
        Me.txtDenpyoDateMonth.ClearError()
        Me.txtDenpyoDateDay.ClearError()
        Me.txtDenpyoDateDay.ClearError()
        Me.uclAitekataKamokuCode.ClearError()
        Me.uclAitekataHojoCode.ClearError()
        Me.uclAitekataBumonCode.ClearError()
        Me.uclAitekataInputKbn.ClearError()
        Me.uclAitekataZeiritsuKbn.ClearError()
        Me.uclAitekataKazeiKbn.ClearError()
        Me.uclAitekataSeikyuKbn.ClearError()
        Me.txtNyukingaku.ClearError()
        Me.txtShukkingaku.ClearError()
        epdImage.Clear()
        If isSeikyuKbnClear = True Then
            Me.epdKariSeikyuKbn.Clear()
        End If
    End Sub

#Region "入力エリア初期化処理"
    ''' <summary>
    ''' 入力エリアの初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitInputArea()
        '固定品が存在する場合、固定品を解放する
        If Me.FixKomokuKbn Then
            ' Releases the fixed-item state before the mode is chosen.
            Me.ReleaseFixKomoku()
        End If

        '帳票対象月で１ヶ月分も選択されていないか、選択科目が帳簿用科目以外の場合は
        If Me.GetsujiSelector1.GetSelectedCount = 0 OrElse _
            Not Me.IsChoboKamokuInput() Then
            '入力エリアの状態を「使用不可」にする
            Me.CurrentInputAreaMode = InputAreaMode.Disabled
        Else
            '選択月に未確定月が存在する場合
            If Me.IsSelectedNoKakuteiTsuki Then
                '入力エリアの状態を「追加」にする
                Me.CurrentInputAreaMode = InputAreaMode.Add
            Else
                '明細行が２件以上ある場合は、入力エリアの状態を「参照」にする
                If 1 < Me.ShiwakeDataView.Count Then
                    ' Two or more rows in ShiwakeDataView give Reference. Zero or one row gives
                    ' Disabled, and the area is cleared. In both of these cases the slip date is
                    ' validated, but not in the Add case or the first Disabled case.
                    Me.CurrentInputAreaMode = InputAreaMode.Reference
                Else
                    '仕訳データ表示用のビューにデータが表示されていない場合
                    Me.CurrentInputAreaMode = InputAreaMode.Disabled
                    '入力項目のクリア
                    Me.ReSetInputArea()
                End If
                '伝票日付の日付チェック
                Me.ValidatedDenpyoDate(True, True)
            End If
        End If
        '入力項目の非活性化
        Me.ReSetInputArea()
    End Sub

#Region "入力エリアの再設定"
    ''' <summary>
    ''' 入力エリアの再設定
    ''' </summary>
    ''' <remarks>入力項目をその時の入力エリア状態に応じて
    ''' 使用不能にするメソッド
    ''' </remarks>
    Private Sub ReSetInputArea(Optional ByVal isFixKomoku As Boolean = False)
        ' Never assigned, so IsUseShohizei is called with no date.
        Dim tmpDenpyoDate As Date?

        '仕訳を変更した時に前画面を閉じる処理を追加する
        CloseReciptImage()

        '補助科目配下の請求書添付情報クリア
        SetAdditionalInfoControl(0, Me.lblAdditionalInfoInput)


        ' Disabled mode disables the grid and the panel and empties every input, note and image.
        ' Any other mode enables them and then calls the enablement, read-only and color helpers
        ' in that order, so colors are set last.
        If Me.CurrentInputAreaMode = InputAreaMode.Disabled Then
            Me.dgdShiwakeDenpyo.Enabled = False
            Me.pnlInputArea.Enabled = False

            '内部取引区分BOX背景色設定
            If isFormColorChange = True Then
                Me.linNaibuTorihikiKbnBox.BackColor = formBackColor
                Me.chkNaibuTorihikiKbn.BackColor = formBackColor
            Else
                Me.linNaibuTorihikiKbnBox.BackColor = System.Drawing.SystemColors.Control
                Me.chkNaibuTorihikiKbn.BackColor = System.Drawing.SystemColors.Control
            End If

            Me.linLockIcon.BackgroundImage = Nothing

            Me.txtDeleteKbn.Clear()
            Me.txtKessanKbn.Text = String.Empty
            Me.txtDenpyoNumber.Clear()
            Me.txtDenpyoDateMonth.Clear()
            Me.txtDenpyoDateDay.Clear()
            '内部取引区分
            Me.chkNaibuTorihikiKbn.Checked = False

            Me.uclAitekataKamokuCode.DBValue = DBNull.Value
            Me.txtAitekataKamokuHyojiName.Clear()
            Me.uclAitekataHojoCode.DBValue = DBNull.Value
            Me.txtAitekataHojoHyojiName.Clear()
            Me.uclAitekataBumonCode.DBValue = DBNull.Value
            Me.uclAitekataInputKbn.DBValue = DBNull.Value
            Me.uclAitekataZeiritsuKbn.DBValue = DBNull.Value
            Me.uclAitekataKazeiKbn.DBValue = DBNull.Value
            Me.uclAitekataSeikyuKbn.DBValue = DBNull.Value
            Me.epdKariSeikyuKbn.Clear()
            Me.uclAitekataKamokuCode.DBValue = DBNull.Value
            Me.uclTekiyo.DBValue = DBNull.Value
            Me.uclTekiyo.ClearFurigana()
            Me.txtNyukingaku.Clear()
            Me.txtShukkingaku.Clear()
            Me.txtZeinukiKingaku.Clear()
            Me.txtZeinukiKingaku.Visible = False
            Me.txtShohizeiKbn.Clear()
            Me.txtShohizeigaku.Clear()
            Me.txtShohizeigaku.IsOverWrite = False
            Me.epdShohizeigaku.Clear()
            Me.txtGenzaiZandaka.Clear()
            Me.txtKakuchoTekiyo.DBValue = DBNull.Value
            Me.uclFusen.ClipNoteColorType = ZaiFwConst.ClipNoteColorType.None
            Me.uclFusen.ClipNoteTitleText = String.Empty
            Me.uclFusen.ClipNoteText = String.Empty

            Me.uclKakuninMark.DBValue = DBNull.Value

            epdImage.Clear()
            Me.pnlShiwakeJisho.Visible = False
            Me.pnlShiwakeStacker.Visible = False
            Me.ChangeImplantGuideArea(False)
        Else
            Me.dgdShiwakeDenpyo.Enabled = True
            Me.pnlInputArea.Enabled = True

            ' In every enabled mode these two controls start disabled, and nothing in this method
            ' enables them again.
            Me.uclAitekataHojoCode.Enabled = False
            Me.uclAitekataBumonCode.Enabled = False

            ' The tax controls are disabled here when tax is not used. SetShohizeiInputArea then
            ' decides again, but leaves them as they are while FixKomokuKbn is set.
            If IsUseShohizei(tmpDenpyoDate) = False Then
                Me.uclAitekataInputKbn.Enabled = False
                Me.uclAitekataZeiritsuKbn.Enabled = False
                Me.uclAitekataKazeiKbn.Enabled = False
                Me.uclAitekataSeikyuKbn.Enabled = False
            End If

            ' A caller passing True keeps the current IsOverWrite setting of the tax amount.
            ' Otherwise it is reset.
            If Not isFixKomoku Then
                Me.txtShohizeigaku.IsOverWrite = False
            End If

            'fixKomokuKbnにより分岐する制御を追加
            SetShohizeiInputArea()
            Me.SetReadOnlyInputArea()
            Me.SetColorInputArea()

            '仕訳ジャーナル
            If Me.IsUseShiwakeJisho() Then
                Me.pnlShiwakeJisho.Visible = True
            Else
                Me.pnlShiwakeJisho.Visible = False
            End If

            '＜2/25仕訳スタッカー＞
            '入力エリアの制御で、固定項目ON時には常に非表示とする。（オンの時に操作した場合は入力エリアは何もしない）
            Me.pnlShiwakeStacker.Visible = False
        End If
    End Sub
#End Region

#Region "固定品状態でも操作ができる入力項目の制御"
    ''' <summary>
    ''' While FixKomokuKbn is set, the four tax controls keep their enabled state and values.
    ''' Otherwise they follow IsUseShohizei. When tax is not used, their values are also cleared and
    ''' the SeikyuKbn color is reset from its input setting.
    ''' </summary>
    Private Sub SetShohizeiInputArea()
        Dim tmpDenpyoDate As Date?

        If FixKomokuKbn = True Then
            '固定品状態の場合、以下の項目は変更されないようにする
        Else
            If Me.IsUseShohizei(tmpDenpyoDate) Then
                Me.uclAitekataInputKbn.Enabled = True
                Me.uclAitekataZeiritsuKbn.Enabled = True
                Me.uclAitekataKazeiKbn.Enabled = True
                Me.uclAitekataSeikyuKbn.Enabled = True
            Else
                Me.uclAitekataInputKbn.Enabled = False
                Me.uclAitekataZeiritsuKbn.Enabled = False
                Me.uclAitekataKazeiKbn.Enabled = False
                Me.uclAitekataSeikyuKbn.Enabled = False
                Me.uclAitekataInputKbn.DBValue = DBNull.Value
                Me.uclAitekataZeiritsuKbn.DBValue = DBNull.Value
                Me.uclAitekataKazeiKbn.DBValue = DBNull.Value
                Me.uclAitekataSeikyuKbn.DBValue = DBNull.Value
                Me.uclAitekataSeikyuKbn.BackColor = GetSkipColor(GetInputSettei(Me.uclAitekataSeikyuKbn))
            End If
        End If
    End Sub
#End Region

#Region "入力エリアの項目のリードオンリー制御"
    ''' <summary>
    ''' 入力エリアの項目のリードオンリー制御
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetReadOnlyInputArea()
        Dim tmpDenpyoDate As Date?
        Dim isReadOnly As Boolean
        ' 参照状態の場合にのみTRUE、追加/未確定月追加状態の場合にはFALSE
        If CurrentInputAreaMode = InputAreaMode.Reference Then
            ' Only Reference makes fields read-only; Add and Disabled both give False.
            isReadOnly = True
        Else
            isReadOnly = False
        End If

        Me.txtNyukingaku.ReadOnly = isReadOnly
        Me.txtShukkingaku.ReadOnly = isReadOnly
        Me.txtShohizeigaku.IsValueFreeze = isReadOnly
        Me.txtDenpyoNumber.ReadOnly = isReadOnly
        Me.txtDenpyoDateMonth.ReadOnly = isReadOnly
        Me.txtDenpyoDateDay.ReadOnly = isReadOnly
        ' The check box follows the read-only state only while its box is enabled. Otherwise its
        ' Enabled value stays as it is.
        If Me.linNaibuTorihikiKbnBox.Enabled = True Then
            Me.chkNaibuTorihikiKbn.Enabled = Not isReadOnly
        End If
        Me.uclAitekataKamokuCode.ReadOnly = isReadOnly
        Me.uclAitekataHojoCode.ReadOnly = isReadOnly

        ' The department control is changed only when departments or projects are in use.
        If IsUseBumon OrElse IsUseProject Then
            'マスタ適用＋キー項目追加の部門PJでない場合
            Me.uclAitekataBumonCode.ReadOnly = isReadOnly
        End If

        ' When tax is not used, the tax controls keep their existing read-only state.
        If Me.IsUseShohizei(tmpDenpyoDate) Then
            Me.uclAitekataInputKbn.ReadOnly = isReadOnly
            Me.uclAitekataZeiritsuKbn.ReadOnly = isReadOnly
            Me.uclAitekataKazeiKbn.ReadOnly = isReadOnly
            Me.uclAitekataSeikyuKbn.ReadOnly = isReadOnly
        Else
            '非表示項目のため変更しない
        End If

        Me.uclTekiyo.ReadOnly = isReadOnly

        Me.uclFusen.ReadOnly = isReadOnly

        Me.uclKakuninMark.ReadOnly = isReadOnly
    End Sub
#End Region

    ''' <summary>
    ''' 入力エリアの背景色の設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetColorInputArea()
        Dim currentInputSetteiRow As ZaiInputSetteiData.M_ZaiInputSetteiRow = _
            InputSetteiData.M_ZaiInputSettei(0)

#Region "入力エリアの背景色の制御"
        ' Reference mode changes only txtDenpyoNumber to the read-only color. Every other field
        ' still gets its color from the input settings.
        If CurrentInputAreaMode = InputAreaMode.Reference Then
            '参照状態なら全項目入力不可色
            Me.txtDenpyoNumber.BackColor = Me.ReadOnlyBackColor
        Else
            Me.txtDenpyoNumber.BackColor = _
                Me.GetSkipColor( _
                currentInputSetteiRow.SuitochoDenpyoNumberInputSettei)
        End If
        ' Reads the same first input-setting row directly instead of through
        ' currentInputSetteiRow.
        Me.txtDenpyoDateMonth.BackColor = _
            Me.GetSkipColor(Me.InputSetteiData.M_ZaiInputSettei(0).SuitochoMonthInputSettei)
        Me.txtDenpyoDateDay.BackColor = _
            Me.GetSkipColor( _
            currentInputSetteiRow.SuitochoDayInputSettei)
        '仕訳区分背景色設定
        If Me.linNaibuTorihikiKbnBox.Enabled = True Then
            Me.linNaibuTorihikiKbnBox.BackColor = _
                Me.GetSkipColor( _
                currentInputSetteiRow.SuitochoNaibuTorihikiInputSettei)
            Me.chkNaibuTorihikiKbn.BackColor = GetSkipColor(currentInputSetteiRow.SuitochoNaibuTorihikiInputSettei)
        End If
        Me.uclAitekataKamokuCode.BackColor = _
            Me.GetSkipColor( _
            currentInputSetteiRow.SuitochoAiteKamokuInputSettei)
        Me.uclAitekataHojoCode.BackColor = _
            Me.GetSkipColor( _
            currentInputSetteiRow.SuitochoAiteHojoInputSettei)

        If IsUseBumon OrElse IsUseProject Then
            'マスタ適用＋キー項目追加の部門PJでない場合
            Me.uclAitekataBumonCode.BackColor = _
                Me.GetSkipColor( _
                currentInputSetteiRow.SuitochoAiteBumonInputSettei)
        End If

        If Me.IsUseShohizei(Nothing) Then
            Me.uclAitekataInputKbn.BackColor = _
                Me.GetSkipColor( _
                currentInputSetteiRow.SuitochoAiteInputKbnInputSettei)
            Me.uclAitekataZeiritsuKbn.BackColor = _
                Me.GetSkipColor( _
                currentInputSetteiRow.SuitochoAiteZeiritsuKbnInputSettei)
            Me.uclAitekataKazeiKbn.BackColor = _
                Me.GetSkipColor( _
                currentInputSetteiRow.SuitochoAiteKazeiKbnInputSettei)
            Me.uclAitekataSeikyuKbn.BackColor = _
                Me.GetSkipColor( _
                currentInputSetteiRow.SuitochoAiteSeikyuKbnInputSettei)
        End If
        Me.uclTekiyo.BackColor = _
            Me.GetSkipColor( _
            currentInputSetteiRow.SuitochoTekiyoInputSettei)

        Me.uclFusen.BackColor = _
            Me.GetSkipColor( _
            currentInputSetteiRow.SuitochoFusenInputSettei)

        Me.uclKakuninMark.BackColor = _
            Me.GetSkipColor( _
            currentInputSetteiRow.SuitochoKakuninMarkInputSettei)

        ' The SeikyuKbn color is set by SetSeikyuKbnBackColor, which runs after all the other
        ' colors.
        SetSeikyuKbnBackColor("")
#End Region

        currentInputSetteiRow = Nothing
    End Sub
#End Region

End Class
