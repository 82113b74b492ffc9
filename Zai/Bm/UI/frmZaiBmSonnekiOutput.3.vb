' Builds a departmental profit-and-loss report request from this print-instruction form's option
' buttons and range fields, then hands the result to the base class's report preview. F9 runs
' Validate and IsValidData first. It may then run the project calculation check and the department
' allocation aggregation, fills a ZaiBmSonnekiInputData, gets report data from
' ZaiBmSonnekiOutputCreateLogicGW, and stops with a message when that data reports no output.
' IsValidData checks the month range through ZaiFwTsukisuCalcLogicGW and checks department codes
' and levels only inside enabled group boxes. SF2/SF3 page the active ID or month editor while
' those keys are enabled, which EnabledFunction and DisabledFunction switch. F12 closes this form
' and SF12 closes all forms.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Bm.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway

''' <summary>
''' LG-財務会計-部門管理
''' G-0230   部門損益表
''' G-0231   部門損益表（パラメタ登録：B103C）
''' </summary>
Partial Public Class frmZaiBmSonnekiOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

#Region "定数"
#End Region

#Region "内部変数宣言"

#End Region

#Region "コントロール"
#End Region

#Region "イベント"

#Region "画面独自処理(F9:出力開始実行処理)"
    ''' <summary>
    ''' F9:出力開始実行処理
    ''' </summary>
    Private Sub uclFunction_F9KeyDown() Handles uclFunction.F9KeyDown
        ' Every early exit uses Exit Try rather than Exit Sub, so the Finally block still closes
        ' any progress dialog. Exceptions end as an error message instead of propagating.
        Try
            '出力開始処理
            Dim intKiKbn As Integer     '計算区分
            Dim printShijiDataInfo As PrintShijiDataInfo    '印刷指示データインフォ
            Dim mainControlData As ZaiBmSonnekiInputData    'メインコントロールデータ
            Dim reportData As ZaiBmSonnekiOutputResultData

            '入力チェック処理
            If Not Me.Validate() Then
                ' Form validation of the focused control runs first; a False result stops output
                ' before any server call.
                Exit Try
            End If

            'データ重複チェック処理
            If Not IsValidData() Then
                ' IsValidData has already marked the failing field, shown its message and moved
                ' focus, so only the exit is needed here.
                Exit Try
            End If

            '工事プロジェクト管理使用区分が"1:使用する"の場合
            If m_BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn = True Then
                ' Passes the to-month count and a year flag: "0" when optOutputKbn1 is checked,
                ' otherwise "1".
                Me.IsProjectCalcErr(uclToOutputMonth.GetTsukisu(), IIf(optOutputKbn1.Checked = True, "0", "1"))
            End If

            ' Repaints the form before the server calls that follow.
            Me.Refresh()

            ' Each option group below maps its checked button to a code. If no button in a group
            ' is checked, the property keeps the default of a new ZaiBmSonnekiInputData.
            mainControlData = New ZaiBmSonnekiInputData()

            ' 年度区分
            If optOutputKbn0.Checked Then
                ' The mapping is inverted relative to the button index (optOutputKbn0 gives 1,
                ' optOutputKbn1 gives 0); KessanShiwake below follows the same pattern.
                mainControlData.KiKbn = 1
            ElseIf optOutputKbn1.Checked Then
                mainControlData.KiKbn = 0
            End If

            ' 月指定FROM
            mainControlData.TsukisuFrom = uclFromOutputMonth.GetTsukisu()

            ' 月指定TO
            mainControlData.TsukisuTo = uclToOutputMonth.GetTsukisu()

            '決算仕訳配賦
            If optKessanShiwake0.Checked Then
                ' KessanShiwake is also sent as text to SetBumonHaifugaku, so 1 becomes "1" there.
                mainControlData.KessanShiwake = 1
            ElseIf optKessanShiwake1.Checked Then
                mainControlData.KessanShiwake = 0
            End If

            ' 表示金額単位
            If optKingakuType0.Checked Then
                ' optKingakuType0 (code 1) also decides whether the allocation aggregation below
                ' runs.
                mainControlData.HyojiKingaku = 1
            ElseIf optKingakuType1.Checked Then
                mainControlData.HyojiKingaku = 2
            End If

            ' 出力金額
            If optOutputKingaku0.Checked Then
                ' Three buttons give codes 1 to 3; most other groups use only 1 and 2.
                mainControlData.ShutsuKingaku = 1
            ElseIf optOutputKingaku1.Checked Then
                mainControlData.ShutsuKingaku = 2
            ElseIf optOutputKingaku2.Checked Then
                mainControlData.ShutsuKingaku = 3
            End If

            ' 出力率
            If optOutputHiritsu0.Checked Then
                mainControlData.ShutsuHiritsu = 1
            ElseIf optOutputHiritsu1.Checked Then
                mainControlData.ShutsuHiritsu = 2
            End If

            ' 出力率計算
            If optOutputHiritsuSanshutsu0.Checked Then
                mainControlData.ShutsuHiritsuComp = 1
            ElseIf optOutputHiritsuSanshutsu1.Checked Then
                mainControlData.ShutsuHiritsuComp = 2
            End If

            ' 配賦額設定
            If optHaifugakuSettei0.Checked Then
                ' Unlike the neighbouring settings, this one is a Boolean rather than a numeric
                ' code.
                mainControlData.HaifuGakuSette = True
            ElseIf optHaifugakuSettei1.Checked Then
                mainControlData.HaifuGakuSette = False
            End If

            ' 金額単位
            If optKingakuTanni0.Checked Then
                ' Tanni uses 0 and 1, not the 1 and 2 used by HyojiKingaku.
                mainControlData.Tanni = 0
            ElseIf optKingakuTanni1.Checked Then
                mainControlData.Tanni = 1
            End If

            '部門範囲指定
            If optBumonHanniSelect0.Checked Then
                '任意集計コード(1:任意集計コード)
                mainControlData.BumonKbn = 1
                '任意集計コード(1:任意集計コード)開始コード
                If uclFromNinniShukeiCode.Text.Trim.Equals(String.Empty) Then
                    ' Whitespace-only input is sent as an empty code, while non-blank text is
                    ' passed untrimmed. For example, "  " becomes "", but " 01" stays " 01".
                    mainControlData.FromBumonCode = String.Empty
                Else
                    mainControlData.FromBumonCode = uclFromNinniShukeiCode.Text
                End If

                '任意集計コード(1:任意集計コード)終了コード
                If uclToNinniShukeiCode.Text.Trim.Equals(String.Empty) Then
                    mainControlData.ToBumonCode = String.Empty
                Else
                    mainControlData.ToBumonCode = uclToNinniShukeiCode.Text
                End If
            ElseIf optBumonHanniSelect1.Checked Then
                '親部門コード(2:親部門コード)
                mainControlData.BumonKbn = 2
                '親部門コード(2:親部門コード)開始コード
                If uclFromOyaBumonCode.Text.Trim.Equals(String.Empty) Then
                    mainControlData.FromBumonCode = String.Empty
                Else
                    mainControlData.FromBumonCode = uclFromOyaBumonCode.Text
                End If


                '親部門コード(2:親部門コード)終了コード
                If uclToOyaBumonCode.Text.Trim.Equals(String.Empty) Then
                    mainControlData.ToBumonCode = String.Empty
                Else
                    mainControlData.ToBumonCode = uclToOyaBumonCode.Text
                End If

                '親部門レベル
                If "".Equals(txtOyaBumonLevel.Value) Then
                Else
                    ' The level is copied only when Value is not the empty string; otherwise
                    ' OyaBumonLevel keeps its default. IsValidData already rejects a blank level
                    ' when gpbOyaBumon is enabled.
                    mainControlData.OyaBumonLevel = txtOyaBumonLevel.Value
                End If

                '子部門レベル
                If "".Equals(txtKoBumonLevel.Value) Then
                Else
                    mainControlData.KoBumonLevel = txtKoBumonLevel.Value
                End If

            End If

            ' Aggregation of department allocation amounts runs on the server only for this amount
            ' type, and it always finishes before CreateReportData is called.
            If optKingakuType0.Checked = True Then
                '部門配賦額計算処理
                Me.ShowProgress(HaifugakuTitle, HaifugakuMessage)

                '部門配賦額集計処理
                Dim zaiFw2GLHaifuShukei As ZaiFw2SetBumonHaifugakuLogicGW
                zaiFw2GLHaifuShukei = New ZaiFw2SetBumonHaifugakuLogicGW()
                ' Receives the KiKbn code set above, the raw to-month value rather than its month
                ' count, and the closing-entry flag as text.
                zaiFw2GLHaifuShukei.SetBumonHaifugaku(Me.UserContext, mainControlData.KiKbn,
                                                       uclToOutputMonth.Value, mainControlData.KessanShiwake.ToString())

                ' Closes the allocation progress dialog before the generic one is opened for
                ' report creation.
                Me.CloseProgress()
            End If

            Me.ShowProgress()

            intKiKbn = GetKiKbn()

            '帳票サービスゲートウェイ生成
            Dim GW As New ZaiBmSonnekiOutputCreateLogicGW
            '帳票データをもらう
            reportData = GW.CreateReportData(Me.UserContext, mainControlData)

            Me.CloseProgress()

            ' When OutputDataFlg is False, a no-data message is shown and no preview screen opens.
            If Not reportData.OutputDataFlg Then
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OutputNoData")
                Exit Try
            End If
            ' Registers the result under the edit-control key with no second argument, then
            ' ReportStartCallingAuto opens the report output screen.
            printShijiDataInfo = New PrintShijiDataInfo()

            'デフォルトのプレビュー開始時の動作を継承して帳票出力画面を表示する
            printShijiDataInfo.Add("ZaiBmSonnekiOutputEditControl", Nothing, reportData)
            Me.ReportStartCallingAuto(printShijiDataInfo)

        Catch ex As Exception
            ' The message names the F9 operation so the logged error shows which key failed.
            UIUtil.ShowErrorMessage("F9:出力開始実行時に例外が発生しました。", ex)
        Finally
            Me.CloseProgress()
        End Try
    End Sub

#End Region

#Region "画面独自処理(F12:終了実行処理)"
    ''' <summary>
    ''' F12:終了実行処理
    ''' </summary>
    Private Sub uclFunction_F12KeyDown() Handles uclFunction.F12KeyDown
        Try
            ' Closes only this form; SF12 below closes every form.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了実行時に例外が発生しました。", ex)
            Exit Sub
        End Try
    End Sub
#End Region

#Region "フレームワーク(SF12:全終了実行処理)"
    ''' <summary>
    ''' SF12:全終了実行処理
    ''' </summary>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclFunction.SF12KeyDown
        '全終了処理
        Try
            'フォームコントローラクラスの全クローズ処理
            FormController.Instance.AllClose()

        Catch ex As Exception
            '例外が発生した場合、エラーログを出力し、エラーメッセージを表示
            UIUtil.ShowErrorMessage("SF12:全終了実行時に例外が発生しました。", ex)
            Exit Sub
        End Try
    End Sub
#End Region

#Region "フレームワーク(SF2:案内前進実行処理)"
    ''' <summary>
    ''' SF2:案内前進実行処理
    ''' </summary>
    Private Sub uclFunction_SF2KeyDown() Handles uclFunction.SF2KeyDown
        '案内前進
        Try
            ' Returns without paging when SF2 has been switched off, for example by
            ' DisabledFunction.
            If Not uclFunction.SF2Enabled Then
                Exit Try
            End If
            ' Only these two editor types are paged. With any other active control the key does
            ' nothing; True means forward.
            If TypeOf Me.ActiveControl Is ZaiFwBumonIDTextEditor Then
                Dim ZaiFwucl As ZaiFwBumonIDTextEditor = DirectCast(Me.ActiveControl, ZaiFwBumonIDTextEditor)
                ZaiFwucl.PageScroll(True)
            ElseIf TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                Dim ZaiFwucl As ZaiFwTsukiAppointTextEditor = DirectCast(Me.ActiveControl, ZaiFwTsukiAppointTextEditor)
                ZaiFwucl.PageScroll(True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進実行時に例外が発生しました。", ex)
            Exit Sub
        End Try
    End Sub
#End Region

#Region "フレームワーク(SF3:案内後退実行処理)"
    ''' <summary>
    ''' SF3:案内後退実行処理
    ''' </summary>
    ''' <remarks>
    ''' SF3:案内後退実行処理
    ''' </remarks>
    Private Sub uclBaseFunction_SF3KeyDown() Handles uclFunction.SF3KeyDown
        '案内後退
        Try
            If Not uclFunction.SF3Enabled Then
                Exit Try
            End If
            If TypeOf Me.ActiveControl Is ZaiFwBumonIDTextEditor Then
                Dim ZaiFwucl As ZaiFwBumonIDTextEditor = DirectCast(Me.ActiveControl, ZaiFwBumonIDTextEditor)
                ' False pages the same editors backward, mirroring the SF2 handler.
                ZaiFwucl.PageScroll(False)
            ElseIf TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                Dim ZaiFwucl As ZaiFwTsukiAppointTextEditor = DirectCast(Me.ActiveControl, ZaiFwTsukiAppointTextEditor)
                ZaiFwucl.PageScroll(False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退実行時に例外が発生しました。", ex)
            Exit Sub
        End Try
    End Sub

#End Region



#End Region

#Region "独自関数"
    ''' <summary>
    ''' EnabledFunction ファンクションボタン有効化処理
    ''' </summary>
    Private Sub EnabledFunction()
        'SF2,SF3ボタンを有効にする
        If Not IsNothing(uclFunction) Then
            ' Labels are restored from SF2KeyText and SF3KeyText. The IsNothing guard lets this
            ' run before uclFunction exists.
            uclFunction.SF2KeyText = SF2KeyText
            uclFunction.SF2Enabled = True
            uclFunction.SF3KeyText = SF3KeyText
            uclFunction.SF3Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' DisabledFunction ファンクションボタン無効化処理
    ''' </summary>
    Private Sub DisabledFunction()
        'SF2,SF3ボタンを無効にする
        If Not IsNothing(uclFunction) Then
            ' Clearing both the text and Enabled hides the keys and makes the SF2/SF3 handlers
            ' return early.
            uclFunction.SF2KeyText = String.Empty
            uclFunction.SF2Enabled = False
            uclFunction.SF3KeyText = String.Empty
            uclFunction.SF3Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' IsValidData データ重複チェック処理
    ''' </summary>
    Private Function IsValidData() As Boolean
        ' Checks run in a fixed order and stop at the first failure. The failing field is marked,
        ' a message is shown and focus moves there, so only one error is reported per F9 press.
        Dim component = New ZaiFwTsukisuCalcLogicGW()    'サービスゲートウェイ
        Dim intKiKbn As ZaiFwConst.KiKbn    '計算区分
        Dim hasDupe As Boolean = False       '重複チェック結果

        ' 年度区分
        If optOutputKbn0.Checked Then
            ' If neither year option is checked, intKiKbn keeps the enum's default value for the
            ' server checks below.
            intKiKbn = ZaiFwConst.KiKbn.ToujitsuNarabini '当年
        ElseIf optOutputKbn1.Checked Then
            intKiKbn = ZaiFwConst.KiKbn.ZenkinoNarabi '前年
        End If

        ' 月指定FROM(整合性チェック)
        uclFromOutputMonth.ClearError()

        ' DBNull means the month field is empty, which fails with Zai_Err_TsukiHanni before the
        ' server is asked.
        If uclFromOutputMonth.DBValue Is DBNull.Value Then
            uclFromOutputMonth.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni")
            uclFromOutputMonth.Focus()
            Return False
        End If

        ' The server check receives the year code and the raw month value. A False result fails
        ' with Zai_Err_JigyonendoHanni.
        hasDupe = component.HasTsukiInputCheck(Me.UserContext, intKiKbn, uclFromOutputMonth.Value)

        If hasDupe = False Then
            uclFromOutputMonth.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JigyonendoHanni")
            uclFromOutputMonth.Focus()
            Return False
        End If

        ' 月指定TO
        uclToOutputMonth.ClearError()     '月指定

        If uclToOutputMonth.DBValue Is DBNull.Value Then
            uclToOutputMonth.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni")
            uclToOutputMonth.Focus()
            Return False
        End If

        ' Uses the same server check for the to-month, with the same year code.
        hasDupe = component.HasTsukiInputCheck(Me.UserContext, intKiKbn, uclToOutputMonth.Value)


        If hasDupe = False Then
            uclToOutputMonth.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JigyonendoHanni")
            uclToOutputMonth.Focus()
            Return False
        End If
        '終了が開始より前の場合
        If uclToOutputMonth.GetTsukisu() < uclFromOutputMonth.GetTsukisu() Then
            uclToOutputMonth.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver")
            uclToOutputMonth.Focus()
            Return False
        End If

        '任意集計コードエラーフラグ初期化
        uclFromNinniShukeiCode.ClearError()
        ' Both error marks are cleared even when the group is disabled, so marks from an earlier
        ' run do not linger.
        uclToNinniShukeiCode.ClearError()

        '任意集計コード(1:任意集計コード)


        If gpbNinniShukeiHanni.Enabled Then
            ' 任意集計コード(1:任意集計コード)FROM
            If uclFromNinniShukeiCode.Text.Equals(String.Empty) AndAlso Not uclToNinniShukeiCode.Text.Equals(String.Empty) Then
                uclFromNinniShukeiCode.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_BumonCode")
                uclFromNinniShukeiCode.Focus()
                Return False
            End If
            If Not uclFromNinniShukeiCode.Text.Equals(String.Empty) Then
                '存在しない部門の場合はエラーにする
                If uclFromNinniShukeiCode.GetBumonNaibuID().Equals(-1) Then
                    uclFromNinniShukeiCode.SetError()
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_BumonCode")
                    uclFromNinniShukeiCode.Focus()
                    Return False
                End If
            End If

            ' 任意集計コード(1:任意集計コード)TO
            If Not uclFromNinniShukeiCode.Text.Equals(String.Empty) AndAlso uclToNinniShukeiCode.Text.Equals(String.Empty) Then
                uclToNinniShukeiCode.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_BumonCode")
                uclToNinniShukeiCode.Focus()
                Return False
            End If
            If Not uclToNinniShukeiCode.Text.Equals(String.Empty) Then
                '存在しない部門の場合はエラーにする
                If uclToNinniShukeiCode.GetBumonNaibuID().Equals(-1) Then
                    uclToNinniShukeiCode.SetError()
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_BumonCode")
                    uclToNinniShukeiCode.Focus()
                    Return False
                End If
            End If

            '終了が開始より前の場合
            If String.Compare(uclToNinniShukeiCode.Text, uclFromNinniShukeiCode.Text) < 0 Then
                uclToNinniShukeiCode.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_JiOver")
                uclToNinniShukeiCode.Focus()
                Return False
            End If
        End If

        '部門エラーフラグ初期化
        txtOyaBumonLevel.ClearError()
        txtKoBumonLevel.ClearError()
        uclFromOyaBumonCode.ClearError()
        ' All four department error marks are reset before the group checks, whether or not
        ' gpbOyaBumon is enabled.
        uclToOyaBumonCode.ClearError()

        '親部門コードグループボックス内の項目
        If gpbOyaBumon.Enabled Then
            ' 親部門レベル
            If txtOyaBumonLevel.Text.Equals(String.Empty) Then
                ' The parent level is required whenever the group is enabled, even though the F9
                ' handler would tolerate an empty value.
                txtOyaBumonLevel.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_InputBlank")
                txtOyaBumonLevel.Focus()
                Return False
            End If

            ' 親部門コードFROM
            If uclFromOyaBumonCode.Enabled Then
                ' Applies the same one-sided-range rule as the aggregation codes, but only while
                ' each code editor is enabled.
                If uclFromOyaBumonCode.Text.Equals(String.Empty) AndAlso Not uclToOyaBumonCode.Text.Equals(String.Empty) Then
                    uclFromOyaBumonCode.SetError()
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_BumonCode")
                    uclFromOyaBumonCode.Focus()
                    Return False
                End If
                If Not uclFromOyaBumonCode.Text.Equals(String.Empty) Then
                    '存在しない部門の場合はエラーにする
                    If uclFromOyaBumonCode.GetBumonNaibuID().Equals(-1) Then
                        uclFromOyaBumonCode.SetError()
                        UIUtil.ShowMessage(Me.UserContext, "Zai_Err_BumonCode")
                        uclFromOyaBumonCode.Focus()
                        Return False
                    End If
                End If
            End If

            ' 親部門コードTO
            If uclToOyaBumonCode.Enabled Then
                If Not uclFromOyaBumonCode.Text.Equals(String.Empty) AndAlso uclToOyaBumonCode.Text.Equals(String.Empty) Then
                    uclToOyaBumonCode.SetError()
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_BumonCode")
                    uclToOyaBumonCode.Focus()
                    Return False
                End If
                If Not uclToOyaBumonCode.Text.Equals(String.Empty) Then
                    '存在しない部門の場合はエラーにする
                    If uclToOyaBumonCode.GetBumonNaibuID().Equals(-1) Then
                        uclToOyaBumonCode.SetError()
                        UIUtil.ShowMessage(Me.UserContext, "Zai_Err_BumonCode")
                        uclToOyaBumonCode.Focus()
                        Return False
                    End If
                End If

                '終了が開始より前の場合
                If String.Compare(uclToOyaBumonCode.Text, uclFromOyaBumonCode.Text) < 0 Then
                    uclToOyaBumonCode.SetError()
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver")
                    uclToOyaBumonCode.Focus()
                    Return False
                End If
            End If

            ' 子部門レベル
            If txtKoBumonLevel.Text.Equals(String.Empty) Then
                txtKoBumonLevel.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_InputBlank")
                txtKoBumonLevel.Focus()
                Return False
            Else
                ' Both level texts are converted with CInt, and the parent level must not be below
                ' the child level. Parent 2 with child 3 fails with Zai_Err_OyaLevelOver; parent 3
                ' with child 2 passes.
                If CInt(txtOyaBumonLevel.Text) < CInt(txtKoBumonLevel.Text) Then
                    txtKoBumonLevel.SetError()
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OyaLevelOver")
                    txtKoBumonLevel.Focus()
                    Return False
                End If
            End If
        End If
        '入力エラーなしのため結果をTrueに設定しリターン
        Return True
    End Function
#End Region

End Class
