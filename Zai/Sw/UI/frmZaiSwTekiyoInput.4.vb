' Supports the summary entry form in three ways: it fills the code guide with every slot from 000
' to 999 and finds the first free one, it keeps the tax category, tax, rate and billing selectors
' of the chosen destination consistent, and it packs the entered summary into result datasets. The
' three destination options optTekiyoEntrySaki0, 1 and 2 (linked, key, code) drive all of this.
' GetShohizeiKbnControl picks that destination's group box, SetKazeiKbnBetsuShohizeiKbnDefault
' adjusts its controls using defaults from ZaiFw2ShohizeiKbnLogicGW, and SaveData branches on the
' same options. SaveData reads the form's loaded masters TekiyoRensoData, TekiyoKeyData,
' TekiyoKeyMeisaiData and TekiyoCodeData to derive next numbers and detect existing entries. It
' reports what it built through TekiyoInputResultData, whose TagetTekiyo is set to 0, 1 or 2.
' InitTekiyoCodeGuide reads TekiyoCodeData, so that master must be loaded before it runs.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sp.UI
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway
Partial Public Class frmZaiSwTekiyoInput
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

#Region "初期化処理"

    ''' <summary>
    ''' 摘要コードガイドを設定するメソッド
    ''' </summary>
    Private Function InitTekiyoCodeGuide() As String
        ' "999" is both the marker for "nothing found yet" and the fallback result. The loop only
        ' overwrites it while it still equals "999", so the first empty code after 000 wins. If
        ' every code from 001 to 999 has a summary, the method returns "999".
        Dim firstNonUsedCode As String = "999"
        '------------------------------------------------------------
        '　ガイドカラムの設定
        '------------------------------------------------------------
        Dim columnsList(1) As Framework.UI.JalnorexGuide2.GuideColumnFormat

        '------------------------------------------------------------
        '　ユーザーコンテキストの設定
        '------------------------------------------------------------
        Me.guiTekiyoCode.UserContext = UserContext

        '------------------------------------------------------------
        '　ガイドタイトルの設定
        '------------------------------------------------------------
        Me.guiTekiyoCode.GuideTitle = "固定摘要"

        '------------------------------------------------------------
        '　表示幅のパターンの設定
        '------------------------------------------------------------
        Me.guiTekiyoCode.IsNarrow = False

        '------------------------------------------------------------
        '　表示対象データセットの列番号の設定
        '------------------------------------------------------------
        Me.guiTekiyoCode.DataIndexTargetCode = 0          '　コード
        ' These indexes refer to the table built below, where column 0 is CodeTekiyoID and column
        ' 1 is Tekiyo.
        Me.guiTekiyoCode.DataIndexTargetName = 1          '　摘要
        '------------------------------------------------------------
        '　１列目（コード）の設定
        '------------------------------------------------------------
        columnsList(0).ColumnWidth = 35                  '　列幅
        columnsList(0).Name = "コード"                  '　列名
        columnsList(0).Visible = True                     '　表示

        '------------------------------------------------------------
        '　２列目（摘要）の設定
        '------------------------------------------------------------
        columnsList(1).ColumnWidth = 220                 '　列幅
        columnsList(1).Name = "摘要"                    '　列名
        columnsList(1).Visible = True                     '　表示

        '------------------------------------------------------------
        '　列構造の適用
        '------------------------------------------------------------
        Me.guiTekiyoCode.ColumnFormats = columnsList

        '------------------------------------------------------------
        '固定摘要のガイドに表示されるデータを作成
        '------------------------------------------------------------
        Dim guideFilter As String
        ' The guide table lists every code from 000 to 999, registered or not, so the guide always
        ' has 1000 rows and free slots appear with a blank summary.
        Dim tekiyoCodeGuideDS As New DataSet
        tekiyoCodeGuideDS.Tables.Add()
        tekiyoCodeGuideDS.Tables(0).Columns.Add("CodeTekiyoID")
        tekiyoCodeGuideDS.Tables(0).Columns.Add("Tekiyo")
        Dim drTemp As DataRow
        Dim guideDVArray As ZaiTekiyoCodeData.M_ZaiTekiyoCodeRow()
        Dim i As Integer = 0
        Do
            drTemp = tekiyoCodeGuideDS.Tables(0).NewRow()
            ' The filter compares CodeTekiyoID as a string with the formatted counter. Stored
            ' codes must use the same three-character form to be found.
            guideFilter = String.Format("CodeTekiyoID = '{0}'", Strings.RSetFormat(i, "000", 3))
            ' Select runs on the loaded master. The cast to the typed row array works because the
            ' rows come from the typed M_ZaiTekiyoCode table.
            guideDVArray = CType(TekiyoCodeData.M_ZaiTekiyoCode.Select(guideFilter), ZaiTekiyoCodeData.M_ZaiTekiyoCodeRow())
            ' For an unregistered code, the guide row keeps the code with an empty summary so the
            ' slot can still be picked.
            If guideDVArray.Length = 0 Then
                drTemp("CodeTekiyoID") = Strings.RSetFormat(i, "000", 3)
                drTemp("Tekiyo") = String.Empty
            Else
                ' Only the first matching row is used for the guide entry.
                drTemp("CodeTekiyoID") = guideDVArray(0).CodeTekiyoID
                drTemp("Tekiyo") = guideDVArray(0).Tekiyo
            End If
            ' Code 000 is skipped by i <> 0 even when it is blank, and a registered row whose
            ' Tekiyo is empty also counts as free. Example: rows exist for 1 and 2 and none for 3,
            ' so the first pass with an empty summary is i = 3 and the result is the code
            ' formatted from 3.
            If firstNonUsedCode.Equals("999") AndAlso CStr(drTemp("Tekiyo")).Equals(String.Empty) AndAlso i <> 0 Then
                firstNonUsedCode = Strings.RSetFormat(i, "000", 3)
            End If
            tekiyoCodeGuideDS.Tables(0).Rows.Add(drTemp)
            i = i + 1
        Loop While i <= 999
        ' The finished table replaces the form's guide data. Using the returned free code is left
        ' to the caller.
        Me.TekiyoCodeGuideData = tekiyoCodeGuideDS
        Return firstNonUsedCode
    End Function

#End Region

#Region "課税取引区分・取引内容・摘要用消費税区分の取得・設定"

    ''' <summary>
    ''' 課税取引区分・取引内容・消費税区分を規定値へ再設定するメソッド
    ''' </summary>
    Private Sub SetKazeiKbnBetsuShohizeiKbnDefault()
        'ZaiFwUserControlBase(){課税区分, 消費税区分ラベル, 消費税区分, 税率ラベル, 税率, 請求区分ラベル, 請求区分}順の配列取得
        Dim shohizeiKbnControl(6) As ZaiFwUserControlBase
        ' The array is filled in place from the group of whichever destination option is checked,
        ' so every cast below acts on that destination's controls. A slot whose control is not
        ' found stays Nothing.
        GetShohizeiKbnControl(shohizeiKbnControl)

        'カスタムプロパティのDBValueにDBNull.Valueをセットする場合があるため、集計など別の処理の干渉を避けるためApplyDBValueは使わずコントロール別に処理を行う
        Dim uclKazeiKbn As ZaiFwKazeiKbnTextEditor = DirectCast(shohizeiKbnControl(0), ZaiFwKazeiKbnTextEditor)
        Dim uclLabelShohizeiKbn As ZaiFwEqualLayoutWithColon = DirectCast(shohizeiKbnControl(1), ZaiFwEqualLayoutWithColon)
        Dim uclShohizeiKbn As ZaiFwInputKbnComboEditor = DirectCast(shohizeiKbnControl(2), ZaiFwInputKbnComboEditor)
        Dim uclLabelZeiRitsuKbn As ZaiFwEqualLayoutWithColon = DirectCast(shohizeiKbnControl(3), ZaiFwEqualLayoutWithColon)
        Dim uclZeiRitsuKbn As ZaiFwZeiRitsuKbnComboEditor = DirectCast(shohizeiKbnControl(4), ZaiFwZeiRitsuKbnComboEditor)
        Dim uclLabelSeikyuKbn As ZaiFwEqualLayoutWithColon = DirectCast(shohizeiKbnControl(5), ZaiFwEqualLayoutWithColon)
        Dim uclSeikyuKbn As ZaiFwSeikyuKbnComboEditor = DirectCast(shohizeiKbnControl(6), ZaiFwSeikyuKbnComboEditor)

        ' With no tax category, tax and rate selectors are disabled and cleared to DBNull, and
        ' only the billing selector's state is decided.
        If uclKazeiKbn.DBValue Is DBNull.Value Then
            '------------------------------------------------------------------
            ' 課税内容区分が設定されていない
            '------------------------------------------------------------------
            uclLabelShohizeiKbn.Enabled = False
            uclShohizeiKbn.Enabled = False
            uclShohizeiKbn.DBValue = DBNull.Value
            uclLabelZeiRitsuKbn.Enabled = False
            uclZeiRitsuKbn.Enabled = False
            uclZeiRitsuKbn.DBValue = DBNull.Value
            'ボタン連動取引登録先、連動取引区分
            If optTekiyoEntrySaki0.Checked Then
                ' If neither the debit nor the credit option is checked, Nothing is passed on to
                ' SetRensoSeikyuKbnEnabled.
                Dim kariKashiKbnRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Nothing
                If optTekiyoRensoKariKashiKbn0.Checked Then
                    kariKashiKbnRow = Me.KariKamokuRow
                ElseIf optTekiyoRensoKariKashiKbn1.Checked Then
                    kariKashiKbnRow = Me.KashiKamokuRow
                End If
                'Enabled設定
                SetRensoSeikyuKbnEnabled(kariKashiKbnRow)
            Else
                ' For the key and code destinations, billing stays editable whenever no tax
                ' category is set.
                uclLabelSeikyuKbn.Enabled = True
                uclSeikyuKbn.Enabled = True
            End If
        Else
            '------------------------------------------------------------------
            '　課税区分>課税取引区分を設定していた
            '------------------------------------------------------------------
            '　課税取引区分別消費税コード切替処理

            '　課税取引区分別消費税コード切替処理パラメーター用クラスを作成する。
            Dim inputData As New ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiInputData()
            inputData.KazeiKbnDs = Me.shiwakeForm.KazeiKbnData
            ' ShoriKbn "0", the category and the current tax, rate and billing values are sent so
            ' the service can decide which selectors are valid for this category.
            inputData.ShoriKbn = "0"
            inputData.KazeiKbn = CInt(uclKazeiKbn.Value)

            Dim inputKbn As String = CStr(uclShohizeiKbn.GetInputKbnID())
            inputData.InputKbn = inputKbn

            '　消費税区分がNULLでなければValue(税率区分ID)をセットする。
            If uclZeiRitsuKbn.DBValue Is System.DBNull.Value Then
                ' A null rate selection is sent as an empty string, not as DBNull.
                inputData.ZeiritsuKbn = String.Empty
            Else
                inputData.ZeiritsuKbn = NullReplace.NStr(uclZeiRitsuKbn.SelectedItem.Value)
            End If
            inputData.SeikyuKbn = uclSeikyuKbn.GetSeikyuKbn
            '　摘要登録先が「連動」であれば'　固定科目の仮受・仮払の相手科目コードを取得する。
            Dim yosoKbn As String = String.Empty
            ' The account's YosoKbn is looked up only for the linked destination. The key and code
            ' destinations send an empty yosoKbn.
            If optTekiyoEntrySaki0.Checked Then
                'ボタン連動連動区分設定
                Dim taishoKamokuNaibuID As Integer
                ' With InputWindowKbn 0, the debit or credit option chooses between the two
                ' account IDs. With 1, the first account ID is used regardless of the option. Any
                ' other value leaves the ID at 0.
                If Me.InputWindowKbn = 0 Then
                    If optTekiyoRensoKariKashiKbn0.Checked Then
                        taishoKamokuNaibuID = Me.KamokuNaibuID1
                    ElseIf optTekiyoRensoKariKashiKbn1.Checked Then
                        taishoKamokuNaibuID = Me.KamokuNaibuID2
                    End If
                ElseIf Me.InputWindowKbn = 1 Then
                    taishoKamokuNaibuID = Me.KamokuNaibuID1
                End If
                ' The lookup uses the typed table's composite key of office, client and account. A
                ' missing account leaves yosoKbn empty.
                Dim KamokuNaibuRowTaisho As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.shiwakeForm.KanjoKamoku.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, taishoKamokuNaibuID)
                If Not KamokuNaibuRowTaisho Is Nothing Then
                    yosoKbn = KamokuNaibuRowTaisho.YosoKbn
                End If
            End If
            '　設定した各区分を渡す事で、画面項目を制御する既定値を返してもらう。
            Dim svc As New ZaiFw2ShohizeiKbnLogicGW()

            ' The rate validity date is taken for ZaiFwConst.KiKbn.ToujitsuKi. Two flags in the
            ' result drive the steps below: KazeiYukoKbn for the tax and rate selectors and
            ' SeikyuYukoKbn for billing.
            Dim outputData As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData = svc.GetKazeiKbnbetsuShohizeiKbnDefault(UserContext, inputData, _
                                                                                                                             ZaiFwUIUtil.GetZeiritsuValidDate(UserContext, ZaiFwConst.KiKbn.ToujitsuKi), _
                                                                                                                             KomonsakiInfoData, Me.KomonsakiEarlyShohizeiInfoData, Me.BasicInfoData, yosoKbn)

            If outputData.KazeiYukoKbn Then
                '　課税有効の場合
                '　課税取引区分で設定した既定値を設定する。-----------------------------------------------------------
                Dim shohizeiEnabledKbn As Boolean = False
                ' Categories 42, 43, 52, 53, 62 and 63 set shohizeiEnabledKbn. A True value here
                ' locks the tax selector disabled at value "0".
                Select Case NullReplace.NInt(uclKazeiKbn.Value)
                    Case 42, 43 '売上対価の返還等10% 2014/2/17
                        shohizeiEnabledKbn = True
                    Case 52, 53 '仕入対価の返還等10% 2014/2/17
                        shohizeiEnabledKbn = True
                    Case 62, 63 '資産の譲渡割合返還等10% 2014/2/17
                        shohizeiEnabledKbn = True
                End Select
                ' When the selector is disabled, a default is chosen from the rules below. When it
                ' is enabled, the user's current choice is kept unless the category is one of the
                ' six listed above.
                If uclShohizeiKbn.Enabled = False Then '取引入力ウインドウ起動時Enabled = Falseの時はSelectedIndexは-1である
                    If shohizeiEnabledKbn Then
                        uclLabelShohizeiKbn.Enabled = False
                        uclShohizeiKbn.Enabled = False
                        uclShohizeiKbn.SelectedIndex = uclShohizeiKbn.FindObject("0", -1, GrapeCity.Win.Input.TargetMember.Value)
                    Else
                        ' This reads as linked destination and ((debit side and KamokuNaibuID1 is
                        ' KariukeShohizeiNaibuID or KaribaraiShohizeiNaibuID) or (credit side and
                        ' KamokuNaibuID2 is one of those two)). Both arms test the destination option.
                        If optTekiyoEntrySaki0.Checked AndAlso _
                            (optTekiyoRensoKariKashiKbn0.Checked AndAlso _
                            (KamokuNaibuID1 = KariukeShohizeiNaibuID OrElse KamokuNaibuID1 = KaribaraiShohizeiNaibuID) OrElse _
                           optTekiyoRensoKariKashiKbn1.Checked AndAlso _
                            (KamokuNaibuID2 = KariukeShohizeiNaibuID OrElse KamokuNaibuID2 = KaribaraiShohizeiNaibuID)) Then
                            ' For a linked entry whose chosen side's account equals
                            ' KariukeShohizeiNaibuID or KaribaraiShohizeiNaibuID, the selector
                            ' opens at "0" instead of the default based on the rounding method.
                            uclLabelShohizeiKbn.Enabled = True
                            uclShohizeiKbn.Enabled = True
                            uclShohizeiKbn.SelectedIndex = uclShohizeiKbn.FindObject("0", -1, GrapeCity.Win.Input.TargetMember.Value)
                        Else
                            '　取引登録先が連動、取引入力ウインドウの課税対象一致/課税除外区分が　課税対象一致の場合の既定値
                            '　または、取引登録先が連動以外、出納帳作成/入力項目設定で課税対象の場合の既定値
                            uclLabelShohizeiKbn.Enabled = True
                            uclShohizeiKbn.Enabled = True
                            ' The client's ShohizeiShoriHoho picks the default: "0" selects item
                            ' "1", "1" selects "2", and any other value also selects "2". Only the
                            ' first client info row is read, so that table must hold at least one
                            ' row.
                            If "0".Equals(KomonsakiInfoData.M_CmmKomonsakiInfo(0).ShohizeiShoriHoho) Then
                                '　端数処理方法別（区分中記）「一致」
                                uclShohizeiKbn.SelectedIndex = uclShohizeiKbn.FindObject("1", -1, GrapeCity.Win.Input.TargetMember.Value)
                            ElseIf "1".Equals(KomonsakiInfoData.M_CmmKomonsakiInfo(0).ShohizeiShoriHoho) Then
                                '　端数処理方法別（区分中記）「端数」
                                uclShohizeiKbn.SelectedIndex = uclShohizeiKbn.FindObject("2", -1, GrapeCity.Win.Input.TargetMember.Value)
                            Else
                                '　端数処理方法別（区分中記）「非表示」
                                uclShohizeiKbn.SelectedIndex = uclShohizeiKbn.FindObject("2", -1, GrapeCity.Win.Input.TargetMember.Value)
                            End If
                        End If
                    End If
                Else
                    If shohizeiEnabledKbn Then
                        '　取引入力ウインドウ起動時Enabled呼び出し時を考慮せず処理しているため以下の処理とする
                        uclLabelShohizeiKbn.Enabled = False
                        uclShohizeiKbn.Enabled = False
                        uclShohizeiKbn.SelectedIndex = uclShohizeiKbn.FindObject("0", -1, GrapeCity.Win.Input.TargetMember.Value)
                    Else
                        '　他の課税区分から課税区分が「売上対価の返還等10% 2014/2/17」以外に切り替わる場合
                        '　なんの処理もしない
                    End If
                End If

                ' The rate label's Enabled state is what gets tested. When it is off, the rate is
                ' reset to "*"; when it is already on, the current rate is kept.
                If uclLabelZeiRitsuKbn.Enabled = False Then
                    '　課税有効な場合に消費税区分がEnabled:False→Trueとなる。
                    '　または、取引入力ウィンドー起動時Enabled呼び出し時を考慮せず処理しているため以下の処理とする。
                    '　全て入力可能
                    uclLabelZeiRitsuKbn.Enabled = True
                    uclZeiRitsuKbn.Enabled = True
                    uclZeiRitsuKbn.SelectedIndex = uclZeiRitsuKbn.FindObject("*", -1, GrapeCity.Win.Input.TargetMember.Value)
                End If
            Else
                '　課税無効の場合
                '　消費税区分、消費税率区分、請求区分をクリアする。
                uclLabelShohizeiKbn.Enabled = False
                uclShohizeiKbn.Enabled = False
                uclLabelZeiRitsuKbn.Enabled = False
                uclZeiRitsuKbn.Enabled = False
                uclLabelSeikyuKbn.Enabled = False
                uclSeikyuKbn.Enabled = False
                ' "0" for tax and rate and "2" for billing are the cleared values. The billing
                ' value may still be changed by the billing step that follows, which runs for both
                ' tax outcomes.
                uclShohizeiKbn.SelectedIndex = uclShohizeiKbn.FindObject("0", -1, GrapeCity.Win.Input.TargetMember.Value)
                uclZeiRitsuKbn.SelectedIndex = uclZeiRitsuKbn.FindObject("0", -1, GrapeCity.Win.Input.TargetMember.Value)
                uclSeikyuKbn.SelectedIndex = uclSeikyuKbn.FindObject("2", -1, GrapeCity.Win.Input.TargetMember.Value)
                'カーソルが消費税区分に来ている場合、カーソルを移動
                If Me.ActiveControl Is uclShohizeiKbn Then
                    ' Focus moves to the control after the tax category, because the tax selector
                    ' it sat on has just been disabled.
                    Me.SelectNextControl(uclKazeiKbn, True, True, True, True)
                End If
            End If

            '請求区分の既定値を設定
            If outputData.SeikyuYukoKbn Then
                ' Billing is reset to "1" only when it was disabled or blank, so an existing
                ' choice survives a category change that keeps billing valid.
                If Not uclSeikyuKbn.Enabled OrElse uclSeikyuKbn.GetSeikyuKbn() = String.Empty Then   '未入力は再判定する
                    uclLabelSeikyuKbn.Enabled = True
                    uclSeikyuKbn.Enabled = True
                    uclSeikyuKbn.SelectedIndex = uclSeikyuKbn.FindObject("1", -1, GrapeCity.Win.Input.TargetMember.Value)
                End If
            Else
                ' When billing is not valid, the selector is locked at "2", the same value used in
                ' the cleared state above.
                uclLabelSeikyuKbn.Enabled = False
                uclSeikyuKbn.Enabled = False
                uclSeikyuKbn.SelectedIndex = uclSeikyuKbn.FindObject("2", -1, GrapeCity.Win.Input.TargetMember.Value)
            End If
        End If

    End Sub

    ''' <summary>
    ''' コントロールをパラメータに設定するメソッド
    ''' </summary>
    Private Sub GetShohizeiKbnControl(ByVal shohizeiKbnControl As ZaiFwUserControlBase())
        Dim shohizeiKbnControlCollection As Framework.UI.JalnorexGroupBox = Nothing
        ' Only the group of the checked destination option is scanned.
        If optTekiyoEntrySaki0.Checked Then
            shohizeiKbnControlCollection = gpbTekiyoRensoShohizeiKbn
        ElseIf optTekiyoEntrySaki1.Checked Then
            shohizeiKbnControlCollection = gpbTekiyoKeyShohizeiKbn
        ElseIf optTekiyoEntrySaki2.Checked Then
            shohizeiKbnControlCollection = gpbTekiyoCodeShohizeiKbn
        End If

        ' Only direct children of the group are examined. Slots are filled by role: 0 category, 1
        ' tax label, 2 tax selector, 3 rate label, 4 rate selector, 5 billing label, 6 billing
        ' selector. The array is a reference, so the caller's array receives the controls even
        ' though it is passed ByVal.
        For Each ctl As Control In shohizeiKbnControlCollection.Controls
            ' All labels share one type, so they are told apart by comparing their names with the
            ' matching labels of all three groups. A label with any other name is ignored.
            If TypeOf ctl Is ZaiFwEqualLayoutWithColon Then
                If ctl.Name.Equals(uclTekiyoRensoInput.Name) OrElse ctl.Name.Equals(uclTekiyoKeyInput.Name) OrElse ctl.Name.Equals(uclTekiyoCodeInput.Name) Then
                    shohizeiKbnControl(1) = DirectCast(ctl, ZaiFwUserControlBase)
                ElseIf ctl.Name.Equals(uclTekiyoRensoZeiRitsu.Name) OrElse ctl.Name.Equals(uclTekiyoKeyZeiRitsu.Name) OrElse ctl.Name.Equals(uclTekiyoCodeZeiRitsu.Name) Then
                    shohizeiKbnControl(3) = DirectCast(ctl, ZaiFwUserControlBase)
                ElseIf ctl.Name.Equals(uclTekiyoRensoSeikyu.Name) OrElse ctl.Name.Equals(uclTekiyoKeySeikyu.Name) OrElse ctl.Name.Equals(uclTekiyoCodeSeikyu.Name) Then
                    shohizeiKbnControl(5) = DirectCast(ctl, ZaiFwUserControlBase)
                End If
                '　課税区分
            ElseIf TypeOf ctl Is ZaiFwKazeiKbnTextEditor Then
                ' The editors are told apart by type alone. If a group held two controls of one
                ' type, the later one in the collection would overwrite the slot.
                shohizeiKbnControl(0) = DirectCast(ctl, ZaiFwUserControlBase)
                '　消費税区分
            ElseIf TypeOf ctl Is ZaiFwInputKbnComboEditor Then
                shohizeiKbnControl(2) = DirectCast(ctl, ZaiFwUserControlBase)
                '　税率
            ElseIf TypeOf ctl Is ZaiFwZeiRitsuKbnComboEditor Then
                shohizeiKbnControl(4) = DirectCast(ctl, ZaiFwUserControlBase)
                '　請求区分
            ElseIf TypeOf ctl Is ZaiFwSeikyuKbnComboEditor Then
                shohizeiKbnControl(6) = DirectCast(ctl, ZaiFwUserControlBase)
            End If
        Next
    End Sub

#End Region

#Region "登録処理"

    ''' <summary>
    ''' データの保存を行う
    ''' </summary>
    Private Sub SaveData()

        ' These are DataTable expression strings built by concatenation. The key text is quoted
        ' with its single quotes doubled, e.g. A'B becomes KeyTekiyoKey = 'A''B', while the
        ' numeric IDs are inserted without quotes.
        Dim checkKeyCondition As String
        Dim checkMaxRensoTekiyoNumber As String
        Dim checkMaxKeyTekiyoNumber As String

        '連動摘要登録用の変数
        Dim newM_ZaiTekiyoRensoRow As ZaiTekiyoRensoData.M_ZaiTekiyoRensoRow
        ' Each branch builds its new row in a fresh typed dataset, so the result carries only the
        ' row being registered. The loaded masters are read to find next numbers and existing
        ' entries.
        Dim newM_ZaiTekiyoRensoData As New ZaiTekiyoRensoData
        '（Key）摘要登録用の変数
        Dim newM_ZaiTekiyoKeyRow As ZaiTekiyoKeyData.M_ZaiTekiyoKeyRow
        Dim newM_ZaiTekiyoKeyData As New ZaiTekiyoKeyData
        Dim newM_ZaiTekiyoKeyMeisaiData As New ZaiTekiyoKeyMeisaiData
        Dim newM_ZaiTekiyoKeyMeisaiRow As ZaiTekiyoKeyMeisaiData.M_ZaiTekiyoKeyMeisaiRow
        Dim checkKeyTekiyoKeyRowArray As ZaiTekiyoKeyData.M_ZaiTekiyoKeyRow()

        'コード摘要登録用の変数
        Dim newM_ZaiTekiyoCodeRow As ZaiTekiyoCodeData.M_ZaiTekiyoCodeRow
        Dim newM_ZaiTekiyoCodeData As New ZaiTekiyoCodeData


        '------------------------------------------------------------
        '　連動摘要の保存
        '------------------------------------------------------------
        If optTekiyoEntrySaki0.Checked Then
            '------------------------------------------------------------
            '　新しい連動摘要アイテムの作成
            '------------------------------------------------------------
            newM_ZaiTekiyoRensoRow = newM_ZaiTekiyoRensoData.M_ZaiTekiyoRenso.NewM_ZaiTekiyoRensoRow
            '------------------------------------------------------------
            '　主キーの設定
            '------------------------------------------------------------
            '　事務所ID
            newM_ZaiTekiyoRensoRow.JimushoID = UserContext.JimushoID
            '　内部ID
            newM_ZaiTekiyoRensoRow.NaibuID = UserContext.Komonsaki.NaibuID

            '　科目内部ID
            If Me.InputWindowKbn = 0 Then
                ' The account chosen here also scopes the next number. RensoTekiyoNumber becomes
                ' the highest number for that account in the loaded TekiyoRensoData plus one, e.g.
                ' numbers 1, 2 and 5 give 6. Compute returns DBNull when no row matches, and that
                ' result passes through NullReplace.NInt before the addition.
                If optTekiyoRensoKariKashiKbn0.Checked Then
                    newM_ZaiTekiyoRensoRow.KamokuNaibuID = Me.KamokuNaibuID1
                ElseIf optTekiyoRensoKariKashiKbn1.Checked Then
                    newM_ZaiTekiyoRensoRow.KamokuNaibuID = Me.KamokuNaibuID2
                End If
            ElseIf Me.InputWindowKbn = 1 Then
                ' InputWindowKbn 1 uses the first account regardless of the debit or credit
                ' option, the same choice SetKazeiKbnBetsuShohizeiKbnDefault makes.
                newM_ZaiTekiyoRensoRow.KamokuNaibuID = Me.KamokuNaibuID1
            End If

            '　科目内部IDの連動摘要、連動摘要番号の一意性のチェック（連動摘要も含む）
            checkMaxRensoTekiyoNumber = "KamokuNaibuID = " & newM_ZaiTekiyoRensoRow.KamokuNaibuID
            'KamokuNaibuIDに該当する連動摘要番号の最大値を取得し、＋１する。
            newM_ZaiTekiyoRensoRow.RensoTekiyoNumber = NullReplace.NInt(TekiyoRensoData.M_ZaiTekiyoRenso.Compute("MAX(RensoTekiyoNumber)", checkMaxRensoTekiyoNumber)) + 1
            '　使用度数
            newM_ZaiTekiyoRensoRow.UseCount = 1

            '-----------------------------------------------------------
            '　 Null許容しないカラムの設定
            '-----------------------------------------------------------
            '　摘要
            newM_ZaiTekiyoRensoRow.Tekiyo = txtTekiyoRensoTekiyo.Text
            '　フリガナ
            newM_ZaiTekiyoRensoRow.Furigana = txtTekiyoRensoFurigana.Text
            '　課税区分
            newM_ZaiTekiyoRensoRow.NKazeiKbn = uclTekiyoRensoKazeiKbn.DBValue

            '　Null許容するカラムの設定
            '　消費税率区分
            If uclTekiyoRensoZeiRitsuKbn.DBValue Is DBNull.Value Then
                ' A null rate selector stores a null column. Otherwise the selected item's Value
                ' is stored rather than the control's DBValue.
                newM_ZaiTekiyoRensoRow.SetZeiRituKbnNull()
            Else
                newM_ZaiTekiyoRensoRow.NZeiRituKbn = Me.uclTekiyoRensoZeiRitsuKbn.SelectedItem.Value
            End If
            '　消費税区分
            If uclTekiyoRensoInputKbn.DBValue Is DBNull.Value Then
                ' A null tax selector stores a null column. Otherwise the ID from GetInputKbnID is
                ' stored as a string; billing below follows the same pattern with GetSeikyuKbn.
                newM_ZaiTekiyoRensoRow.SetInputKbnNull()
            Else
                newM_ZaiTekiyoRensoRow.InputKbn = CStr(uclTekiyoRensoInputKbn.GetInputKbnID())
            End If
            '　請求区分
            If uclTekiyoRensoSeikyuKbn.DBValue Is DBNull.Value Then
                newM_ZaiTekiyoRensoRow.SetSeikyuKbnNull()
            Else
                newM_ZaiTekiyoRensoRow.SeikyuKbn = uclTekiyoRensoSeikyuKbn.GetSeikyuKbn()
            End If
            '　摘要特例名
            If Me.cmbRensoTokurei.Enabled AndAlso CType(Me.cmbRensoTokurei, GrapeCity.Win.Input.Combo).SelectedIndex > 0 Then
                ' The special-case name is the text after the first colon of the item content.
                ' "A:B" stores "B", and "A:B:C" stores "B:C". Content with no colon has no
                ' element 1 and throws IndexOutOfRangeException. Item 0 or a disabled combo stores
                ' null.
                newM_ZaiTekiyoRensoRow.TokureiName = CType(Me.cmbRensoTokurei, GrapeCity.Win.Input.Combo).SelectedItem.Content.ToString.Split(New Char() {CChar(":")}, 2)(1)
            Else
                newM_ZaiTekiyoRensoRow.SetTokureiNameNull()
            End If

            ' The loaded linked master is emptied only after its maximum number has been read
            ' above. If the order were reversed, the maximum would be read from an empty table.
            TekiyoRensoData.M_ZaiTekiyoRenso.Clear()
            ' The new row goes into the fresh dataset, which becomes the linked result.
            ' TagetTekiyo 0 then tells the caller which result member to read.
            newM_ZaiTekiyoRensoData.M_ZaiTekiyoRenso.AddM_ZaiTekiyoRensoRow(newM_ZaiTekiyoRensoRow)

            '　摘要入力時の値を保存（連動）
            TekiyoInputResultData.ZaiTekiyoRenso = newM_ZaiTekiyoRensoData

            '　登録先をセット()
            TekiyoInputResultData.TagetTekiyo = 0

            '------------------------------------------------------------
            '　（Key）摘要の保存
            '------------------------------------------------------------
        ElseIf optTekiyoEntrySaki1.Checked Then
            '------------------------------------------------------------
            '　新しい(Key)摘要明細アイテムの作成
            '------------------------------------------------------------
            newM_ZaiTekiyoKeyMeisaiRow = newM_ZaiTekiyoKeyMeisaiData.M_ZaiTekiyoKeyMeisai.NewM_ZaiTekiyoKeyMeisaiRow
            '------------------------------------------------------------
            '　主キーの設定
            '------------------------------------------------------------
            '　事務所ID
            newM_ZaiTekiyoKeyMeisaiRow.JimushoID = UserContext.JimushoID
            '　内部ID
            newM_ZaiTekiyoKeyMeisaiRow.NaibuID = UserContext.Komonsaki.NaibuID

            '------------------------------------------------------------
            '　Key摘要のサーチフィルタの作成
            '------------------------------------------------------------
            checkKeyCondition = "KeyTekiyoKey = '" & txtTekiyoKey.Text.Replace("'", "''") & "'"
            ' The key text is matched exactly against the loaded key master. Select returns an
            ' empty array when no key matches.
            checkKeyTekiyoKeyRowArray = CType(TekiyoKeyData.M_ZaiTekiyoKey.Select(checkKeyCondition), ZaiTekiyoKeyData.M_ZaiTekiyoKeyRow())

            'サーチした結果が０件の場合
            '　摘要（Key）マスタにKey摘要が存在しない
            If checkKeyTekiyoKeyRowArray.Length = 0 Then
                ' HasKeyExisted False means a key row must be registered too, and that row is
                ' carried in ZaiTekiyoKey. The existing-key path leaves ZaiTekiyoKey unset.
                TekiyoInputResultData.HasKeyExisted = False '新規登録
                '　Key摘要の新規登録
                newM_ZaiTekiyoKeyRow = newM_ZaiTekiyoKeyData.M_ZaiTekiyoKey.NewM_ZaiTekiyoKeyRow
                newM_ZaiTekiyoKeyRow.JimushoID = UserContext.JimushoID
                newM_ZaiTekiyoKeyRow.NaibuID = UserContext.Komonsaki.NaibuID
                '　キー摘要内部ID
                newM_ZaiTekiyoKeyRow.KeyTekiyoNaibuID = NullReplace.NInt(TekiyoKeyData.M_ZaiTekiyoKey.Compute("MAX(KeyTekiyoNaibuID)", String.Empty)) + 1
                '　キー摘要
                newM_ZaiTekiyoKeyRow.KeyTekiyoKey = txtTekiyoKey.Text
                ' KeyTekiyoNaibuID above is the highest ID across the whole loaded key master plus
                ' one, because the empty filter covers all rows; e.g. IDs 1 to 7 give 8.
                ' KeyTekiyoKey stores the raw text, not the escaped filter form.
                newM_ZaiTekiyoKeyData.M_ZaiTekiyoKey.AddM_ZaiTekiyoKeyRow(newM_ZaiTekiyoKeyRow)
                TekiyoInputResultData.ZaiTekiyoKey = newM_ZaiTekiyoKeyData

                '　（Key）摘要の新規登録
                newM_ZaiTekiyoKeyMeisaiRow.KeyTekiyoNaibuID = newM_ZaiTekiyoKeyRow.KeyTekiyoNaibuID
                ' The first detail under a new key is number 1, and it takes the new key's ID.
                newM_ZaiTekiyoKeyMeisaiRow.KeyTekiyoNumber = 1

            Else
                '　摘要（Key）マスタにKey摘要が存在する
                TekiyoInputResultData.HasKeyExisted = True '登録済
                '　キー摘要内部IDの設定
                newM_ZaiTekiyoKeyMeisaiRow.KeyTekiyoNaibuID = checkKeyTekiyoKeyRowArray(0).KeyTekiyoNaibuID

                ' For an existing key, only the first matching key row is used. The detail number
                ' is the highest KeyTekiyoNumber under that key in the loaded detail master plus
                ' one, e.g. details 1 and 3 under key ID 8 give 4.
                checkMaxKeyTekiyoNumber = "KeyTekiyoNaibuID = " & newM_ZaiTekiyoKeyMeisaiRow.KeyTekiyoNaibuID
                newM_ZaiTekiyoKeyMeisaiRow.KeyTekiyoNumber = NullReplace.NInt(TekiyoKeyMeisaiData.M_ZaiTekiyoKeyMeisai.Compute("MAX(KeyTekiyoNumber)", checkMaxKeyTekiyoNumber)) + 1
            End If

            '　使用度数
            newM_ZaiTekiyoKeyMeisaiRow.UseCount = 1

            '------------------------------------------------------------
            '　摘要の新規登録
            '------------------------------------------------------------
            '　 Null許容しないカラムの設定
            '　摘要（Key）
            newM_ZaiTekiyoKeyMeisaiRow.Tekiyo = txtTekiyoKeyTekiyo.Text
            'フリガナ（Key)
            newM_ZaiTekiyoKeyMeisaiRow.Furigana = txtTekiyoKeyFurigana.Text
            '借方貸方（Key)
            If optTekiyoKeyKariKashiKbn0.Checked Then
                ' If neither option is checked, KariKashiKbn is left unset on the new row.
                newM_ZaiTekiyoKeyMeisaiRow.KariKashiKbn = "0"
            ElseIf optTekiyoKeyKariKashiKbn1.Checked Then
                newM_ZaiTekiyoKeyMeisaiRow.KariKashiKbn = "1"
            End If
            '課税区分
            newM_ZaiTekiyoKeyMeisaiRow.NKazeiKbn = uclTekiyoKeyKazeiKbn.DBValue

            '　Null許容するカラムの設定
            '消費税率区分の場合
            If uclTekiyoKeyZeiRitsuKbn.DBValue Is DBNull.Value Then
                newM_ZaiTekiyoKeyMeisaiRow.SetZeiRituKbnNull()
            Else
                newM_ZaiTekiyoKeyMeisaiRow.NZeiRituKbn = Me.uclTekiyoKeyZeiRitsuKbn.SelectedItem.Value
            End If
            '消費税区分の場合
            If uclTekiyoKeyInputKbn.DBValue Is DBNull.Value Then
                newM_ZaiTekiyoKeyMeisaiRow.SetInputKbnNull()
            Else
                newM_ZaiTekiyoKeyMeisaiRow.InputKbn = CStr(uclTekiyoKeyInputKbn.GetInputKbnID())
            End If
            '請求区分の場合
            If uclTekiyoKeySeikyuKbn.DBValue Is DBNull.Value Then
                newM_ZaiTekiyoKeyMeisaiRow.SetSeikyuKbnNull()
            Else
                newM_ZaiTekiyoKeyMeisaiRow.SeikyuKbn = uclTekiyoKeySeikyuKbn.GetSeikyuKbn()
            End If
            '摘要特例名
            If Me.cmbKeyTokurei.Enabled AndAlso CType(Me.cmbKeyTokurei, GrapeCity.Win.Input.Combo).SelectedIndex <> 0 Then
                ' The stored name is the content after its first colon, split the same way as in
                ' the linked branch. Index 0 or a disabled combo stores null.
                newM_ZaiTekiyoKeyMeisaiRow.TokureiName = CType(Me.cmbKeyTokurei, GrapeCity.Win.Input.Combo).SelectedItem.Content.ToString.Split(New Char() {CChar(":")}, 2)(1)
            Else
                newM_ZaiTekiyoKeyMeisaiRow.SetTokureiNameNull()
            End If
            ' The detail row is added and returned in ZaiTekiyoKeyMeisai whether or not the key
            ' already existed. TagetTekiyo 1 marks the key destination.
            newM_ZaiTekiyoKeyMeisaiData.M_ZaiTekiyoKeyMeisai.AddM_ZaiTekiyoKeyMeisaiRow(newM_ZaiTekiyoKeyMeisaiRow)
            TekiyoInputResultData.ZaiTekiyoKeyMeisai = newM_ZaiTekiyoKeyMeisaiData

            '　登録先をセット()
            TekiyoInputResultData.TagetTekiyo = 1

        ElseIf optTekiyoEntrySaki2.Checked Then
            '------------------------------------------------------------
            '　新しいコード摘要アイテムの作成
            '------------------------------------------------------------
            newM_ZaiTekiyoCodeRow = TekiyoCodeData.M_ZaiTekiyoCode.FindByJimushoIDNaibuIDCodeTekiyoID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, Me.txtCodeTekiyoID.Text)
            ' The code typed in txtCodeTekiyoID is looked up by the typed table's full key of
            ' office, client and code. No match means a new code row is needed.
            If newM_ZaiTekiyoCodeRow Is Nothing Then
                TekiyoInputResultData.HasCodeUpdated = False '新規登録
                ' A new row is created in the fresh code dataset and gets its key columns here.
                newM_ZaiTekiyoCodeRow = newM_ZaiTekiyoCodeData.M_ZaiTekiyoCode.NewM_ZaiTekiyoCodeRow
                '　主キーの設定
                '　事務所ID
                newM_ZaiTekiyoCodeRow.JimushoID = UserContext.JimushoID
                '　内部ID
                newM_ZaiTekiyoCodeRow.NaibuID = UserContext.Komonsaki.NaibuID
                'コード摘要ID
                newM_ZaiTekiyoCodeRow.CodeTekiyoID = Me.txtCodeTekiyoID.Text
            Else
                ' For a registered code, the found row is the loaded TekiyoCodeData row itself, so
                ' the assignments below change the loaded master in place.
                TekiyoInputResultData.HasCodeUpdated = True '登録済
            End If

            ' Summary, reading, side, category and the nullable columns are written the same way
            ' for new and registered codes. Unlike the other two destinations, no use count is
            ' set.
            newM_ZaiTekiyoCodeRow.Tekiyo = txtTekiyoCodeTekiyo.Text
            newM_ZaiTekiyoCodeRow.Furigana = txtTekiyoCodeFurigana.Text
            '借方貸方（コード)
            If optTekiyoCodeKariKashiKbn0.Checked Then
                newM_ZaiTekiyoCodeRow.KariKashiKbn = "0"
            ElseIf optTekiyoCodeKariKashiKbn1.Checked Then
                newM_ZaiTekiyoCodeRow.KariKashiKbn = "1"
            End If
            '課税区分
            newM_ZaiTekiyoCodeRow.NKazeiKbn = uclTekiyoCodeKazeiKbn.DBValue


            ' 　Null許容するカラムの設定
            ' 消費税率区分の場合
            If uclTekiyoCodeZeiRitsuKbn.DBValue Is DBNull.Value Then
                newM_ZaiTekiyoCodeRow.SetZeiRituKbnNull()
            Else
                newM_ZaiTekiyoCodeRow.NZeiRituKbn = Me.uclTekiyoCodeZeiRitsuKbn.SelectedItem.Value
            End If
            ' 消費税区分の場合
            If uclTekiyoCodeInputKbn.DBValue Is DBNull.Value Then
                newM_ZaiTekiyoCodeRow.SetInputKbnNull()
            Else
                newM_ZaiTekiyoCodeRow.InputKbn = CStr(uclTekiyoCodeInputKbn.GetInputKbnID())
            End If

            ' 請求区分の場合
            If uclTekiyoCodeSeikyuKbn.DBValue Is DBNull.Value Then
                newM_ZaiTekiyoCodeRow.SetSeikyuKbnNull()
            Else
                newM_ZaiTekiyoCodeRow.SeikyuKbn = uclTekiyoCodeSeikyuKbn.GetSeikyuKbn()
            End If
            '摘要特例名
            If Me.cmbCodeTokurei.Enabled AndAlso CType(Me.cmbCodeTokurei, GrapeCity.Win.Input.Combo).SelectedIndex <> 0 Then
                newM_ZaiTekiyoCodeRow.TokureiName = CType(Me.cmbCodeTokurei, GrapeCity.Win.Input.Combo).SelectedItem.Content.ToString.Split(New Char() {CChar(":")}, 2)(1)
            Else
                newM_ZaiTekiyoCodeRow.SetTokureiNameNull()
            End If
            ' Only a new row is added to the fresh dataset and returned in ZaiTekiyoCode. For an
            ' update, the caller sees HasCodeUpdated True and TagetTekiyo 2, and this method does
            ' not set ZaiTekiyoCode.
            If TekiyoInputResultData.HasCodeUpdated = False Then
                newM_ZaiTekiyoCodeData.M_ZaiTekiyoCode.AddM_ZaiTekiyoCodeRow(newM_ZaiTekiyoCodeRow)
                TekiyoInputResultData.ZaiTekiyoCode = newM_ZaiTekiyoCodeData
            End If
            '　摘要入力時の値を保存(コード摘要)
            '　登録先をセット()
            TekiyoInputResultData.TagetTekiyo = 2
        End If
    End Sub

#End Region

End Class
