' Code-behind for a form that sets the conditions for displaying a ledger (元帳). It clears the
' search fields, validates the month, account and optional detail conditions, looks up an opening
' balance, and controls the guide function keys and a caution label. Validation stops at the first
' bad field: it closes the progress display, marks the field and shows a message. The form uses
' the shared data holders (myDataHolder and m_ShiwakeInputBaseDataHolder) to hand its conditions
' to a basic-check screen and the menu data to a function-list dialog. Before the form closes
' itself, validation on the focused editor is switched off.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Common
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Common
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI.Logic
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports GrapeCity.Win.MultiRow

Partial Public Class frmZaiSwMotochoHyojiShiji
    Inherits frmZaiFwFormBase

#Region " メンバー変数 "

#End Region

#Region " 初期化 "
#End Region

#Region " 検査 "
#End Region

#Region " クリア "

    ''' <summary>
    ''' 検索条件テキストボックス内容クリア
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ClearSearch()
        ' 起票月日
        txtFromSearchMonth.Clear()
        ' ClearSearch resets every detail search condition to its empty or default state, so a
        ' later IsValidMotochoHyojiShiji pass finds no half-filled From/To pairs. Text boxes are
        ' cleared, option buttons go back to their first choice, combos go back to index 0, and
        ' code editors are set to DBNull.
        txtFromSearchDay.Clear()
        txtToSearchMonth.Clear()
        txtToSearchDay.Clear()

        ' 伝票番号
        txtFromSearchDenpyoNumber.Clear()
        txtToSearchDenpyoNumber.Clear()

        ' 科目
        uclFromSearchKamokuHojoCode.SetKamokuNaibuIDDBValue(-1)
        ' The account/sub-account editors are reset through their internal-ID setters with -1 on
        ' both the From and To side, not through Clear.
        uclFromSearchKamokuHojoCode.SetHojoNaibuIDDBValue(-1)
        uclToSearchKamokuHojoCode.SetKamokuNaibuIDDBValue(-1)
        uclToSearchKamokuHojoCode.SetHojoNaibuIDDBValue(-1)

        ' 貸借区分
        optSearchKariKashiKbn0.Checked = True

        ' 部門プロジェクト
        uclFromSearchBumonCode.DBValue = DBNull.Value
        uclToSearchBumonCode.DBValue = DBNull.Value

        ' 金額
        txtFromSearchKingaku.Clear()
        txtToSearchKingaku.Clear()

        ' 摘要
        txtSearchTekiyo.Clear()

        ' 入力区分
        optSearchInputKbnNull.Checked = True

        ' 税率区分
        uclSearchZeiritsuKbn.DBValue = DBNull.Value

        ' 課税区分
        uclFromSearchKazeiKbn.DBValue = DBNull.Value
        uclToSearchKazeiKbn.DBValue = DBNull.Value

        ' 請求区分
        cmbSeikyuKbn.SelectedIndex = 0
        ' 税込区分
        optSearchZeikomiKbn0.Checked = True

        ' 特例
        cmbTokurei.SelectedIndex = 0

        ' 確認済マーク
        uclSearchKakuninMarkName.DBValue = DBNull.Value

        ' 付箋マーク
        uclNarrowFusen.ColorType = ZaiFwConst.ClipNoteColorType.ALL
        ' Resetting the sticky-note filter takes two steps: the colour type goes back to ALL and
        ' the entered text is emptied.
        uclNarrowFusen.InputText = String.Empty

        ' 内部取引区分
        optSearchNaibuTorihikiKbn0.Checked = True

        ' インポート仕訳
        cboImportShiwake.SelectedIndex = 0

        ' 期首貸借金額
        txtSearchKaishiZandaka.Clear()

    End Sub

#End Region

#Region " Validated "
#End Region

#Region " 関数キー "

#End Region

#Region " 右クリックメニュー "
#End Region

#Region " Private関数 "

    ''' <summary>
    ''' 案内情報再設定(案内ﾎﾞﾀﾝ用)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EnabledFunction_Guide()

        ' uclBaseFunction is checked for Nothing first, so calling this before the function bar
        ' exists does nothing instead of throwing.
        If Not IsNothing(uclBaseFunction) Then
            ' 案内前進ボタンは使用可能
            uclBaseFunction.SF2KeyText = "案内前進"
            ' SF2 and SF3 get both their captions and their enabled state, so
            ' DisabledFunction_Guide must undo both to hide the guide buttons fully.
            uclBaseFunction.SF2Enabled = True
            ' 案内後退ボタンは使用可能
            uclBaseFunction.SF3KeyText = "案内後退"
            uclBaseFunction.SF3Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' 案内情報再設定(案内ﾎﾞﾀﾝ用)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DisabledFunction_Guide()

        If Not IsNothing(uclBaseFunction) Then
            ' 案内前進ボタンは使用不可
            uclBaseFunction.SF2KeyText = String.Empty
            ' The captions are set to an empty string as well as being disabled, so the keys show
            ' nothing rather than a greyed-out guide label.
            uclBaseFunction.SF2Enabled = False
            ' 案内後退ボタンは使用不可
            uclBaseFunction.SF3KeyText = String.Empty
            uclBaseFunction.SF3Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' 元ちょう表示指示の入力チェックを行う
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsValidMotochoHyojiShiji() As Boolean

        ' Returns True only when every check passes, and returns False at the first failure. Each
        ' failure closes the progress display, sets the error mark on the field, shows a message
        ' and moves focus there. The month range and the account code are always checked. The
        ' slip-date, slip-number, account, department, amount and taxation range checks run only
        ' when optMotoChoKinoKbn1 is checked.
        Dim endOfFromGuideDay As Date
        Dim endOfToGuideDay As Date
        Dim icheckFromDay As Integer
        Dim icheckToDay As Integer
        Dim hasInputCheck As Boolean

        ' One calculation gateway serves both the From and the To date conversion and the
        ' month-input checks below.
        Dim tsukisuCalcLogicGW As New ZaiFwTsukisuCalcLogicGW

        ' 起票月From 未入力チェック
        If uclFromMonth.Value Is Nothing Then
            CloseProgress()
            uclFromMonth.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
            uclFromMonth.Focus()
            Return False
        Else
            ' The error mark on From is cleared only when it is filled, so a field fixed on a
            ' later try loses its red mark.
            uclFromMonth.ClearError()
        End If

        ' 起票月To 未入力チェック
        If uclToMonth.Value Is Nothing Then
            CloseProgress()
            uclToMonth.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
            uclToMonth.Focus()
            Return False
        End If

        ' 起票月From,To　大小チェック
        If uclToMonth.GetTsukisu() < uclFromMonth.GetTsukisu() Then
            ' The comparison uses GetTsukisu on each editor rather than the raw values, so the
            ' months are ordered by their position in the period.
            CloseProgress()
            uclToMonth.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
            uclToMonth.Focus()
            Return False
        Else
            uclToMonth.ClearError()
        End If

        ' 科目コード　未入力チェック
        If uclKamokuHojoCode.KamokuCode = -1 Then
            ' KamokuCode of -1 counts as "no account entered", both here and in the From/To
            ' account checks further down.
            CloseProgress()
            uclKamokuHojoCode.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_KamokuCode", "", "", "", "", "", "")
            uclKamokuHojoCode.Focus()
            Return False
        Else
            uclKamokuHojoCode.ClearError()
        End If

        '起票日のチェック
        If optMotoChoKinoKbn1.Checked Then

            ' 入力チェックを行う
            Dim errCheckLogicGW As New ZaiSwShiwakeDenpyoErrCheckLogicGW

            ' 起票日Fromの未入力チェック
            If txtFromSearchMonth.DisplayText.Equals(String.Empty) Then
                ' The empty check uses DisplayText, so a field counts as unfilled whenever nothing
                ' is shown, whatever its underlying value.
                CloseProgress()
                txtFromSearchMonth.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_Date", "", "", "", "", "", "")
                txtFromSearchMonth.Focus()
                Return False
            Else
                txtFromSearchMonth.ClearError()
            End If
            '起票日Fromの未入力チェック
            If txtFromSearchDay.DisplayText.Equals(String.Empty) Then
                CloseProgress()
                txtFromSearchDay.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_Date", "", "", "", "", "", "")
                txtFromSearchDay.Focus()
                Return False
            End If
            '現在設定されている起票月From,To間に　起票月が存在するかをチェックする
            icheckFromDay = errCheckLogicGW.CheckHiduke(Me.UserContext, CType(uclFromMonth.Value, Integer), CType(uclToMonth.Value, Integer), CInt(myDataHolder.KiKbn), CType(txtFromSearchMonth.Value, Integer), CType(txtFromSearchDay.Value, Integer))
            Select Case icheckFromDay
                Case 0
                    'OKの場合
                    '末日の件を処理する。
                    endOfFromGuideDay = tsukisuCalcLogicGW.ConvertGappiToNengetsu(Me.UserContext, CInt(myDataHolder.KiKbn), CType(Me.txtFromSearchMonth.Value, Integer), CType(Me.txtFromSearchDay.Value, Integer))
                    txtFromSearchDay.ClearError()
                Case 1
                    ' NGの場合（条件範囲外の場合）
                    CloseProgress()
                    txtFromSearchMonth.SetError()
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_SyoriTsukiHanni", "", "", "", "", "", "")
                    ' 起票月From.Focus
                    Me.txtFromSearchMonth.Focus()
                    Return False
                Case 2
                    '末入力の項目があった場合
                    hasInputCheck = tsukisuCalcLogicGW.HasTsukiInputCheck(Me.UserContext, CInt(myDataHolder.KiKbn), CType(txtFromSearchMonth.Value, Integer))
                    If hasInputCheck = False Then
                        CloseProgress()
                        txtFromSearchMonth.SetError()
                        UIUtil.ShowMessage(Me.UserContext, "Zai_Err_Date", "", "", "", "", "", "")
                        '起票月From.Focus
                        txtFromSearchMonth.Focus()
                        Return False
                    ElseIf hasInputCheck = True Then
                        CloseProgress()
                        txtFromSearchDay.SetError()
                        UIUtil.ShowMessage(Me.UserContext, "Zai_Err_Date", "", "", "", "", "", "")
                        '起票月From.Focus
                        txtFromSearchDay.Focus()
                        Return False
                    End If
            End Select

            '起票月Toの入力チェック
            If txtToSearchMonth.DisplayText.Equals(String.Empty) Then
                CloseProgress()
                txtToSearchMonth.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_Date", "", "", "", "", "", "")
                txtToSearchMonth.Focus()
                Return False
            Else
                txtToSearchMonth.ClearError()
            End If
            '起票日Toの入力チェック
            If txtToSearchDay.DisplayText.Equals(String.Empty) Then
                CloseProgress()
                txtToSearchDay.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_Date", "", "", "", "", "", "")
                txtToSearchDay.Focus()
                Return False
            End If

            '現在設定されている起票月To間に起票月が存在するかチェック
            icheckToDay = errCheckLogicGW.CheckHiduke(Me.UserContext, CType(uclFromMonth.Value, Integer), CType(uclToMonth.Value, Integer), CInt(myDataHolder.KiKbn), CType(txtToSearchMonth.Value, Integer), CType(txtToSearchDay.Value, Integer))
            Select Case icheckToDay
                Case 0
                    'OKの場合
                    '末日の件を処理する。
                    endOfToGuideDay = tsukisuCalcLogicGW.ConvertGappiToNengetsu(Me.UserContext, CInt(myDataHolder.KiKbn), CType(Me.txtToSearchMonth.Value, Integer), CType(Me.txtToSearchDay.Value, Integer))
                Case 1
                    CloseProgress()
                    txtToSearchMonth.SetError()
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_SyoriTsukiHanni", "", "", "", "", "", "")
                    ' 起票月To.Focus
                    Me.txtToSearchMonth.Focus()
                    Return False
                Case 2
                    '末入力の項目があった場合
                    hasInputCheck = tsukisuCalcLogicGW.HasTsukiInputCheck(Me.UserContext, CInt(myDataHolder.KiKbn), CType(txtToSearchMonth.Value, Integer))
                    If hasInputCheck = False Then
                        CloseProgress()
                        txtToSearchMonth.SetError()
                        UIUtil.ShowMessage(Me.UserContext, "Zai_Err_Date", "", "", "", "", "", "")
                        txtToSearchMonth.Focus()
                        Return False
                    ElseIf hasInputCheck = True Then
                        CloseProgress()
                        txtToSearchDay.SetError()
                        UIUtil.ShowMessage(Me.UserContext, "Zai_Err_Date", "", "", "", "", "", "")
                        txtToSearchDay.Focus()
                        Return False
                    End If
            End Select

            ' 起票月From、To、日大小チェック
            If CInt(txtFromSearchMonth.Value) = KessanTsuki AndAlso _
                CInt(txtToSearchMonth.Value) < CInt(txtFromSearchMonth.Value) OrElse _
                endOfToGuideDay < endOfFromGuideDay Then '期を切り替するという条件が　CheckHiduke関数に入っているため
                '起票月Toを元に大小チェックを行う
                CloseProgress()
                ' AndAlso binds tighter than OrElse, so this fails when the From month is
                ' KessanTsuki and the To month number is smaller, or when the converted To date is
                ' earlier than the From date. For example, From = 5/10 and To = 5/3 fail through
                ' the date comparison alone.
                txtToSearchDay.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
                txtToSearchDay.Focus()
                Return False
            Else
                txtToSearchDay.ClearError()
            End If

            ' 伝票番号　From, To大小チェック
            If txtFromSearchDenpyoNumber.DisplayText.Equals(String.Empty) AndAlso (Not txtToSearchDenpyoNumber.DisplayText.Equals(String.Empty)) Then
                ' The two pair checks that follow require the slip numbers to be both filled or
                ' both empty. Only then does the order check below compare them.
                CloseProgress()
                txtFromSearchDenpyoNumber.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_DenpyoNumberZero", "", "", "", "", "", "")
                txtFromSearchDenpyoNumber.Focus()
                Return False
            Else
                txtFromSearchDenpyoNumber.ClearError()
            End If

            If (Not txtFromSearchDenpyoNumber.DisplayText.Equals(String.Empty)) AndAlso txtToSearchDenpyoNumber.DisplayText.Equals(String.Empty) Then
                CloseProgress()
                txtToSearchDenpyoNumber.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_DenpyoNumberZero", "", "", "", "", "", "")
                txtToSearchDenpyoNumber.Focus()
                Return False
            End If

            ' Both values pass through NullReplace.NInt. The pair checks above ensure this
            ' comparison only ever sees two filled numbers or two empty ones.
            If NullReplace.NInt(txtToSearchDenpyoNumber.DBValue) < NullReplace.NInt(txtFromSearchDenpyoNumber.DBValue) Then
                CloseProgress()
                txtToSearchDenpyoNumber.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
                txtToSearchDenpyoNumber.Focus()
                Return False
            Else
                txtToSearchDenpyoNumber.ClearError()
            End If

            ' 科目（From）　の未入力チェック
            If uclFromSearchKamokuHojoCode.KamokuCode = -1 _
               AndAlso uclToSearchKamokuHojoCode.KamokuCode <> -1 _
               AndAlso uclToSearchKamokuHojoCode.Enabled = True Then
                ' The account pair checks apply only while the To account editor is enabled. When
                ' it is disabled, a lone From account is accepted.
                CloseProgress()
                uclFromSearchKamokuHojoCode.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_KamokuCode", "", "", "", "", "", "")
                uclFromSearchKamokuHojoCode.Focus()
                Return False
            Else
                uclFromSearchKamokuHojoCode.ClearError()
            End If

            ' 科目（To）　の未入力チェック
            If uclFromSearchKamokuHojoCode.KamokuCode <> -1 _
              AndAlso uclToSearchKamokuHojoCode.KamokuCode = -1 _
              AndAlso uclToSearchKamokuHojoCode.Enabled = True Then
                CloseProgress()
                uclToSearchKamokuHojoCode.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_KamokuCode", "", "", "", "", "", "")
                uclToSearchKamokuHojoCode.Focus()
                Return False
            End If
            ' 科目コード（From）とToの大小チェック
            ' 科目を文字列型に変換し文字列として比較する(例　1-1と10-1との場合、 [1-1]と[10-1]で比較）
            If uclToSearchKamokuHojoCode.KamokuCode.ToString < uclFromSearchKamokuHojoCode.KamokuCode.ToString _
                AndAlso uclToSearchKamokuHojoCode.Enabled = True Then
                ' The order check also depends on the To editor being enabled, and it compares the
                ' codes as strings, as noted above.
                CloseProgress()
                uclToSearchKamokuHojoCode.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
                uclToSearchKamokuHojoCode.Focus()
                Return False
            Else
                uclToSearchKamokuHojoCode.ClearError()
            End If

            ' 部門プロジェクト
            If uclFromSearchBumonCode.Text.Equals(String.Empty) AndAlso Not uclToSearchBumonCode.Text.Equals(String.Empty) AndAlso uclToSearchBumonCode.Enabled = True Then
                ' The department/project fields are judged by their Text, and like the account
                ' checks they are skipped while the To editor is disabled.
                CloseProgress()
                uclFromSearchBumonCode.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_BumonProjectCode", "", "", "", "", "", "")
                uclFromSearchBumonCode.Focus()
                Return False
            Else
                uclFromSearchBumonCode.ClearError()
            End If

            If Not uclFromSearchBumonCode.Text.Equals(String.Empty) AndAlso uclToSearchBumonCode.Text.Equals(String.Empty) AndAlso uclToSearchBumonCode.Enabled = True Then
                CloseProgress()
                uclToSearchBumonCode.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_BumonProjectCode", "", "", "", "", "", "")
                uclToSearchBumonCode.Focus()
                Return False
            End If
            ' String.Compare orders the two department texts as strings. A negative result means
            ' To sorts before From, which is reported as a reversed range.
            If String.Compare(uclToSearchBumonCode.Text, uclFromSearchBumonCode.Text) < 0 AndAlso uclToSearchBumonCode.Enabled = True Then
                CloseProgress()
                uclToSearchBumonCode.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
                uclToSearchBumonCode.Focus()
                Return False
            Else
                uclToSearchBumonCode.ClearError()
            End If

            ' 伝票金額 From、To　の未入力チェック
            If txtFromSearchKingaku.DisplayText.Equals(String.Empty) AndAlso (Not txtToSearchKingaku.DisplayText.Equals(String.Empty)) Then
                ' Amounts follow the same rule as slip numbers: both bounds or neither. The order
                ' check then compares them as decimals through NullReplace.NDec.
                CloseProgress()
                txtFromSearchKingaku.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_DenpyoKingaku", "", "", "", "", "", "")
                txtFromSearchKingaku.Focus()
                Return False
            Else
                txtFromSearchKingaku.ClearError()
            End If

            If (Not txtFromSearchKingaku.DisplayText.Equals(String.Empty)) AndAlso txtToSearchKingaku.DisplayText.Equals(String.Empty) Then
                CloseProgress()
                txtToSearchKingaku.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_DenpyoKingaku", "", "", "", "", "", "")
                txtToSearchKingaku.Focus()
                Return False
            End If

            ' 金額From,Toの大小チェック
            If NullReplace.NDec(txtToSearchKingaku.DBValue) < NullReplace.NDec(txtFromSearchKingaku.DBValue) Then
                CloseProgress()
                txtToSearchKingaku.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
                txtToSearchKingaku.Focus()
                Return False
            Else
                txtToSearchKingaku.ClearError()
            End If

            '課税区分
            '未入力チェック
            If uclFromSearchKazeiKbn.DBValue Is DBNull.Value AndAlso (Not uclToSearchKazeiKbn.DBValue Is DBNull.Value) Then
                ' Taxation classes are tested for DBNull instead of display text. One side without
                ' the other is rejected before the numeric order check runs.
                CloseProgress()
                uclFromSearchKazeiKbn.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_SyohizeiKazeiKbn", "", "", "", "", "", "")
                uclFromSearchKazeiKbn.Focus()
                Return False
            Else
                uclFromSearchKazeiKbn.ClearError()
            End If
            If (Not uclFromSearchKazeiKbn.DBValue Is DBNull.Value) AndAlso uclToSearchKazeiKbn.DBValue Is DBNull.Value Then
                CloseProgress()
                uclToSearchKazeiKbn.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_SyohizeiKazeiKbn", "", "", "", "", "", "")
                uclToSearchKazeiKbn.Focus()
                Return False
            End If

            '大小チェック
            If NullReplace.NInt(uclToSearchKazeiKbn.DBValue) < NullReplace.NInt(uclFromSearchKazeiKbn.DBValue) Then
                ' Only reached with both classes set or both DBNull, because of the pair checks
                ' above.
                CloseProgress()
                uclToSearchKazeiKbn.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
                uclToSearchKazeiKbn.Focus()
                Return False
            Else
                uclToSearchKazeiKbn.ClearError()
            End If
        End If

        ' Reached when every check that applies has passed. With optMotoChoKinoKbn1 unchecked,
        ' that means only the month range and the account code were checked.
        Return True
    End Function

    ''' <summary>
    ''' 画面により値の変更されたオブジェクトのValidated処理系を呼ばないような対応を行う。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EvasionValid()
        ' Stops the focused editor's Validated processing from running once its value was changed
        ' on screen. Only the four editor types below are handled; any other active control is
        ' left as it is.
        Dim ucl As ZaiFwTsukiAppointTextEditor = New ZaiFwTsukiAppointTextEditor
        Dim uclKamokuHojo As ZaiFwKamokuHojoIDTextEditor = New ZaiFwKamokuHojoIDTextEditor
        Dim uclBumon As ZaiFwBumonIDTextEditor = New ZaiFwBumonIDTextEditor
        Dim uclK As ZaiFwKazeiKbnTextEditor = New ZaiFwKazeiKbnTextEditor

        If TypeOf ActiveControl Is ZaiFwTsukiAppointTextEditor Then
            ucl = CType(ActiveControl, ZaiFwTsukiAppointTextEditor)
            ' For a month editor, the period-start check and validation are switched off and
            ' Modified is reset, so the editor no longer reports a pending change.
            ucl.ShiwakeStartCheck = False
            ucl.UseValid = False
            ucl.Modified = False
        ElseIf TypeOf ActiveControl Is ZaiFwKamokuHojoIDTextEditor Then
            uclKamokuHojo = CType(ActiveControl, ZaiFwKamokuHojoIDTextEditor)

            ' The account/sub-account editor has separate flags for each half, so both validation
            ' flags and both modified flags are cleared.
            uclKamokuHojo.KamokuUseValid = False
            uclKamokuHojo.HojoUseValid = False
            uclKamokuHojo.KamokuModified = False
            uclKamokuHojo.HojoModified = False
        ElseIf TypeOf ActiveControl Is ZaiFwBumonIDTextEditor Then
            uclBumon = CType(ActiveControl, ZaiFwBumonIDTextEditor)
            ' Department and taxation-class editors only expose UseValid here, so that flag is the
            ' only one turned off for them.
            uclBumon.UseValid = False
        ElseIf TypeOf ActiveControl Is ZaiFwKazeiKbnTextEditor Then
            uclK = CType(ActiveControl, ZaiFwKazeiKbnTextEditor)
            uclK.UseValid = False
        End If
    End Sub

#End Region

#Region " Friend関数 "

#End Region

#Region " オーバーロード関数 "

    ''' <summary>
    ''' 子画面のクローズ時に呼ばれる（Overrides）
    ''' </summary>
    ''' <param name="ChildFormName">子画面のフォーム名</param>
    ''' <remarks></remarks>
    Public Overrides Sub ChildFormClosed(ByVal ChildFormName As String)
        ' Any exception while handling a child form's return is caught and shown as an error
        ' message. It does not reach the caller.
        Try
            Select Case ChildFormName
                Case GetType(frmZaiSwMotochoInput).Name
                    ' 税率区分コンボを設定
                    ZaiFwUIUtil.UpdateZeiritsuComboSelect(Me.uclSearchZeiritsuKbn, "")
                    uclKamokuHojoCode.Focus()

                Case Else
                    ' Other child form names are passed on to the base class handling.
                    MyBase.ChildFormClosed(ChildFormName)
            End Select
            ' SetColorShiji runs after every child form closes, whatever its name, as long as no
            ' exception occurred first.
            Call SetColorShiji()
        Catch ex As Exception
            ' エラーメッセージ表示
            UIUtil.ShowErrorMessage("画面戻り時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region " 期首貸借金額ボタン処理 "

    ''' <summary>
    ''' Fills txtSearchKaishiZandaka with the balance for the selected conditions. Nothing happens
    ''' unless optMotoChoKinoKbn1 is checked, so with that option off the box keeps its current
    ''' value.
    ''' </summary>
    Private Sub ShowKaishiZandaka()
        Dim kaishiZandakaLogic As New ZaiFw2ZandakaLogicGW
        Dim kaishiZandakaData As New ZaiFw2AppointZandakaData
        Dim kaishiZandakaResult As ZaiFw2AppointZandakaResultData

        If optMotoChoKinoKbn1.Checked Then

            ' The balance can only be requested once a From month and an account are set; without
            ' both, the box is cleared instead.
            If Not uclFromMonth.Value Is Nothing AndAlso uclKamokuHojoCode.KamokuCode <> -1 Then
                ' SetAppointZandakaData fills the request object, and the gateway returns a result
                ' whose ShoriKekka tells whether a balance was found.
                SetAppointZandakaData(kaishiZandakaData)
                kaishiZandakaResult = kaishiZandakaLogic.GetZandakaInfo(Me.UserContext, kaishiZandakaData)

                If kaishiZandakaResult.ShoriKekka Then
                    txtSearchKaishiZandaka.Value = kaishiZandakaResult.AppointmentZandaka
                Else
                    ' When the lookup reports no result, the box is emptied so it does not keep a
                    ' balance from earlier conditions.
                    txtSearchKaishiZandaka.Clear()
                End If
            Else
                txtSearchKaishiZandaka.Clear()
            End If
        End If
    End Sub

    ''' <summary>
    ''' 基本チェック画面を開く
    ''' </summary>
    ''' <param name="checkType">検査種類</param>
    Private Sub BasicCheck(ByVal checkType As ZaiFwConst.BasicCheckType)

        ' 画面間でやり取りするデータ
        Dim tsukisuCalcLogicGW As New ZaiFwTsukisuCalcLogicGW
        ' Copies the period class, date range and modification state into the shared BasicCheck
        ' data before the basic-check screen is opened. That screen reads them from there.
        myDataHolder.CommonData.BasicCheck.CheckType = checkType
        myDataHolder.CommonData.BasicCheck.Kikbn = CInt(myDataHolder.KiKbn)
        myDataHolder.CommonData.BasicCheck.SlipSearchData.DenpyoDateStr = tsukisuCalcLogicGW.GetTsukiFromDate(Me.UserContext, CInt(myDataHolder.KiKbn), myDataHolder.FromTsuki)
        ' The second = is a comparison, so the flag becomes True exactly when FromTsuki equals
        ' KessanTsuki. The To flag below works the same way with ToTsuki.
        myDataHolder.CommonData.BasicCheck.SlipSearchData.DenpyoDateStrKessanKbn = myDataHolder.FromTsuki = KessanTsuki
        myDataHolder.CommonData.BasicCheck.SlipSearchData.DenpyoDateEnd = tsukisuCalcLogicGW.GetTsukiToDate(Me.UserContext, CInt(myDataHolder.KiKbn), myDataHolder.ToTsuki)
        myDataHolder.CommonData.BasicCheck.SlipSearchData.DenpyoDateEndKessanKbn = myDataHolder.ToTsuki = KessanTsuki
        ' The modified flag and the modified serial number are passed along, so the check screen
        ' knows about changes that were not saved.
        myDataHolder.CommonData.BasicCheck.IsModified = myDataHolder.IsModified
        myDataHolder.CommonData.BasicCheck.ModifiedSerialNumber = myDataHolder.ModifiedSerialNumber

        ' 基本チェック画面へ入力したデータを引き渡す
        Dim dataHolder As ZaiFwShiwakeInputBaseDataHolder = m_ShiwakeInputBaseDataHolder
        ' The shared input holder is reused with its DataHolder pointed at the BasicCheck data.
        ' Any other user of m_ShiwakeInputBaseDataHolder sees this assignment too.
        dataHolder.DataHolder = myDataHolder.CommonData.BasicCheck
        ' OpenReplace opens the check screen under this form's parent, with the prepared holder as
        ' its data.
        FormController.Instance.OpenReplace("frmZaiKcBasicCheck", FormController.Instance.FindParentForm(Me), dataHolder)

        ' Validation on the focused editor is turned off before Close, so closing does not run
        ' that control's Validated processing on a changed value.
        EvasionValid()

        ' IsSilentClose is set before Close, so this form closes without its normal closing
        ' prompts.
        Me.IsSilentClose = True
        Me.Close()

    End Sub

#End Region

#Region " プロテクト関連 "
    ''' <summary>
    ''' 機能一覧メニューを表示する
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub ShowKinoListMenu()

        ' The Using block disposes the function-list dialog when it ends, whether or not a menu
        ' item was chosen.
        Using frmKinoList As New frmZaiSwKinoListMenu

            ' 機能一覧メニューホルダーを設定
            frmKinoList.ZaiMenuBarControl = m_ShiwakeInputBaseDataHolder.MenuBarData
            ' The dialog gets the menu-bar data and the IDs of menu items that are currently
            ' disabled, so it can reflect the same state as the form's menu.
            frmKinoList.DisableMenuList = uclShiwakeMenu.GetDisabledMenuID()

            ' Only an OK result acts on the selection; any other dialog result leaves the form
            ' unchanged.
            If FormController.Instance.ShowDialog(frmKinoList, Me, Nothing) = Windows.Forms.DialogResult.OK Then

                ' メニュークリック
                Dim targetMenuItem As MenuItem = uclShiwakeMenu.FindShiwakeMenuItem(frmKinoList.TargetMenuID)
                ' The chosen ID is mapped back to the real menu item and clicked, so the item's
                ' own click handler does the work. If no item matches, nothing happens.
                If targetMenuItem IsNot Nothing Then
                    targetMenuItem.PerformClick()
                End If
            End If
        End Using

    End Sub


#End Region

#Region " 注意ラベル表示処理 "

    ''' <summary>
    ''' 注意ラベルの表示制御処理を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CautionVisibleControl()

        ' Shows lblCaution only when the first output-style row has MotoPaperKbn "1" or "3". A
        ' missing result or an empty table hides it.
        Dim data As ZaiOutputStyleData
        Dim logic As New ZaiFw2OutputStyleLogicGW

        '元データの内容を読み込む
        data = logic.GetData(Me.UserContext)

        '検索失敗
        If data Is Nothing OrElse data.M_ZaiOutputStyle.Rows.Count <= 0 Then
            ' A failed or empty lookup hides the label and exits, so row 0 is read only when at
            ' least one row exists.
            Me.lblCaution.Visible = False
            Exit Sub
        End If

        '検索成功
        Select Case data.M_ZaiOutputStyle(0).MotoPaperKbn
            ' Only the first row of M_ZaiOutputStyle is consulted; any other value, including an
            ' unexpected one, hides the label.
            Case "1", "3"
                Me.lblCaution.Visible = True
            Case Else
                Me.lblCaution.Visible = False
        End Select
    End Sub
#End Region

End Class
