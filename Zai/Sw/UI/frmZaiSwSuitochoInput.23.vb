' Backs a ledger-style journal entry form. It copies the counterpart subsidiary code from the
' previous entry and refreshes account, subsidiary and confirmation-mark names on imported ledger
' rows from the guide tables. It also switches the tax-amount field between editable, overwrite
' and read-only states, applies invoice special-case categories and warning icons, imports stacked
' entries, and toggles the settlement marker. The methods share the form's controls, `UserContext`
' (office and client keys for every guide lookup), `ShiwakeInterfaceData.ChoboInfoDs` and
' `SeikyuKbnData`. `SetInvoiceTokurei` changes the invoice category first, then calls
' `KingakuAreaControl` (which recalculates tax) and `SetSeikyuKbnBackColor`, and writes the
' extended description last.
Option Explicit On
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Attribute
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sw
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports System.Threading
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Ks.UI
Imports Jalnorex.Ixvorio.Framework.Data.Report
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ImportService
Imports Jalnorex.Ixvorio.Zai.Bm.Data

#Region "M_　ザイ基本摘要データアクセスクラス"

#End Region

Partial Public Class frmZaiSwSuitochoInput
    Inherits Jalnorex.Ixvorio.Zai.Sw.UI.frmZaiSwShiwakeInputBase


#Region "C_ 会計情報の項目設定処理を行う"

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     会計情報の項目設定処理を行う
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Function CopyAitekataHojo(ByVal copyMode As Boolean) As Boolean
        ' Stays True unless the copied code is left needing correction outside copy mode; False
        ' tells the caller to stop with focus on the subsidiary field.
        Dim returnValue = True
        ' Captured before any overwrite so that copy mode can put the field back to what the user
        ' had.
        Dim beforeText = uclAitekataHojoCode.DBValue

        '相手補助科目の入力区分を見て、操作対象にならない場合は補助無し
        Dim kamokuRow = KamokuGuide.GetSelectRow(PreShiwakeDenpyo.AiteKamokuNaibuID)

        ' The previous entry's subsidiary code is copied only when its counterpart account exists
        ' and uses subsidiaries; in every other case the naibu ID is set to 0, which the next
        ' check does not treat as -1.
        If kamokuRow IsNot Nothing AndAlso kamokuRow.HojoShiyoKbn Then
            uclAitekataHojoCode.DBValue = PreShiwakeDenpyo.NAiteHojoCode
        Else
            uclAitekataHojoCode.SetNaibuIDDBValue(0)
        End If

        ' A -1 result is the case handled here: in copy mode the earlier value is restored, blank
        ' text becomes DBNull, and any other text is sent through validation.
        If uclAitekataHojoCode.GetHojoNaibuID = -1 Then
            If copyMode Then
                uclAitekataHojoCode.DBValue = beforeText
            Else
                ' Trailing spaces are ignored, so text made only of spaces counts as empty and is
                ' stored as DBNull with True returned.
                If String.Empty.Equals(uclAitekataHojoCode.Text.TrimEnd) Then
                    uclAitekataHojoCode.DBValue = System.DBNull.Value
                Else
                    ' The control is flagged as modified before its Validating handler is called
                    ' directly with a new CancelEventArgs, so the handler runs as if the user had
                    ' left the field.
                    uclAitekataHojoCode.Modified = True
                    uclAitekataHojoCode_Validating(uclAitekataHojoCode, New System.ComponentModel.CancelEventArgs)
                    uclAitekataHojoCode.Focus()
                    returnValue = False
                End If
            End If
        End If

        Return returnValue
    End Function
#End Region

#Region "会計情報データの科目名を科目GLより合わせて取り込む"

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     会計情報データの科目名を科目GLより合わせて取り込む
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub ReBindKamokuInfoChobo()
        ' When no ledger dataset is loaded there are no rows to refresh.
        If ShiwakeInterfaceData.ChoboInfoDs Is Nothing Then Return
        Dim kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim kamokuTable = KamokuGuide.GuideData.M_ZaiKanjoKamoku
        For Each rowChobo As CZaiChoboInfoData.C_ZaiChoboInfoRow In ShiwakeInterfaceData.ChoboInfoDs.C_ZaiChoboInfo.Rows
            ' The lookup key is the office ID and client naibu ID from `UserContext` plus the
            ' row's counterpart account naibu ID; a row whose account is not in the guide data
            ' gets its code and name set to null.
            kamokuRow = kamokuTable.FindByJimushoIDNaibuIDKamokuNaibuID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, rowChobo.AiteKamokuNaibuID)
            If Not kamokuRow Is Nothing Then
                rowChobo.AiteKamokuCode = kamokuRow.KamokuCode
                rowChobo.AiteKamokuName = kamokuRow.HyojiName
            Else
                rowChobo.SetAiteKamokuCodeNull()
                rowChobo.SetAiteKamokuNameNull()
            End If
        Next
    End Sub
#End Region

#Region "C_ 帳簿情報取込時の補助科目の補助名称を合致させて取込む処理を行う"

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     帳簿情報取込時の補助科目の情報を科目補助GL同値のデータに差し替える
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub ReBindHojoInfoChobo()
        If ShiwakeInterfaceData.ChoboInfoDs Is Nothing Then Return

        Dim kamokuTable = KamokuGuide.GuideData.M_ZaiKanjoKamoku
        Dim hojoTable = HojoGuide.GuideData.M_ZaiHojoKamoku
        Dim kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim hojoRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
        For Each rowChobo As CZaiChoboInfoData.C_ZaiChoboInfoRow In ShiwakeInterfaceData.ChoboInfoDs.C_ZaiChoboInfo.Rows
            ' Rows with no counterpart subsidiary naibu ID are skipped and keep whatever code and
            ' name they already hold.
            If rowChobo.IsAiteHojoNaibuIDNull = False Then
                kamokuRow = kamokuTable.FindByJimushoIDNaibuIDKamokuNaibuID(UserContext.JimushoID, _
                                                                        UserContext.Komonsaki.NaibuID, _
                                                                        rowChobo.AiteKamokuNaibuID)
                ' Code and name are refreshed only when the account is found, uses subsidiaries,
                ' and the subsidiary row exists for that account; in all other cases both columns
                ' are nulled.
                If Not kamokuRow Is Nothing AndAlso kamokuRow.HojoShiyoKbn Then
                    hojoRow = hojoTable.FindByJimushoIDNaibuIDKamokuNaibuIDHojoNaibuID(UserContext.JimushoID, _
                                                                                UserContext.Komonsaki.NaibuID, _
                                                                                rowChobo.AiteKamokuNaibuID, _
                                                                                rowChobo.AiteHojoNaibuID)
                    If Not hojoRow Is Nothing Then
                        rowChobo.AiteHojoCode = hojoRow.HojoCode
                        rowChobo.AiteHojoName = hojoRow.HyojiName
                    Else
                        rowChobo.SetAiteHojoCodeNull()
                        rowChobo.SetAiteHojoNameNull()
                    End If
                Else
                    rowChobo.SetAiteHojoCodeNull()
                    rowChobo.SetAiteHojoNameNull()
                End If

            End If
        Next

    End Sub
#End Region

#Region "帳簿の確認者名を設定する"

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     帳簿の確認者名を設定する
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub ReBindKakuninMarkChobo()
        If ShiwakeInterfaceData.ChoboInfoDs Is Nothing Then Return

        ' A new gateway is created on each call, and the full mark table is fetched once before
        ' the per-row lookups.
        Dim gw = New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwKakuninMarkLogicGW()
        Dim kakuninMarkTable = gw.GetKakuninMark(UserContext).M_ZaiKakuninMark
        Dim kakuninMarkRow As ZaiKakuninMarkData.M_ZaiKakuninMarkRow

        For Each rowChobo As CZaiChoboInfoData.C_ZaiChoboInfoRow In ShiwakeInterfaceData.ChoboInfoDs.C_ZaiChoboInfo
            If rowChobo.IsKakuninMarkNaibuIDNull = False Then
                ' Unlike the account and subsidiary refreshes, this key takes the office and
                ' client IDs from the row itself rather than from `UserContext`.
                kakuninMarkRow = kakuninMarkTable.FindByJimushoIDNaibuIDKakuninMarkNaibuID(rowChobo.JimushoID, _
                                                                              rowChobo.NaibuID, _
                                                                              rowChobo.KakuninMarkNaibuID)
                ' A mark ID that is no longer in the table leaves the row with a null name rather
                ' than a stale one.
                If kakuninMarkRow IsNot Nothing Then
                    rowChobo.NKakuninMarkName = kakuninMarkRow.NKakuninMarkName
                Else
                    rowChobo.SetKakuninMarkNameNull()
                End If
            End If
        Next
        ' Committing marks every ledger row unchanged, so the name refresh, and any pending edits
        ' to this table, no longer show as row changes; the two methods above do not commit their
        ' edits.
        ShiwakeInterfaceData.ChoboInfoDs.C_ZaiChoboInfo.AcceptChanges()
    End Sub
#End Region


#Region "帳簿取り込み時の科目名と補助科目名の入れ替え処理"

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     帳簿取り込み時の科目名と補助科目名の入れ替え処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub ReSetChoboKamokuName()
        ' The account row is resolved from the code currently in the account control; Nothing
        ' means the code matched no guide entry.
        Dim kamokuRow = uclKamokuCode.GetSelectRow

        ' For an unknown account both display names are cleared, and the subsidiary control is
        ' disabled with its account key set to -1 and its value nulled.
        If kamokuRow Is Nothing Then
            txtKamokuHyojiName.DBValue = DBNull.Value
            txtHojoHyojiName.DBValue = DBNull.Value
            uclHojoCode.Enabled = False
            uclHojoCode.KamokuNaibuID = -1
            uclHojoCode.DBValue = DBNull.Value
        Else
            txtKamokuHyojiName.Text = kamokuRow.HyojiName
            If kamokuRow.HojoShiyoKbn = False Then
                uclHojoCode.Enabled = False
                uclHojoCode.KamokuNaibuID = -1
                uclHojoCode.DBValue = DBNull.Value
                txtHojoHyojiName.DBValue = DBNull.Value
                '// #40799 科目GL対応の帳簿取込、補助科目、科目欠損でも、設定されている相手補助科目を採用してしまう Start
            Else
                ' For an account that uses subsidiaries, the control is enabled and bound to that
                ' account, and the existing code is kept so that the block below can check it.
                uclHojoCode.Enabled = True
                uclHojoCode.KamokuNaibuID = kamokuRow.KamokuNaibuID
                '// #40799 科目GL対応の帳簿取込、補助科目、科目欠損でも、設定されている相手補助科目を採用してしまう End
            End If
        End If

        ' The subsidiary is checked only when it was just enabled. A code that matches no row
        ' under the bound account is cleared, together with its name and account key, instead of
        ' being kept.
        If uclHojoCode.Enabled Then
            Dim hojoRow = uclHojoCode.GetSelectRow
            If hojoRow Is Nothing Then
                txtHojoHyojiName.DBValue = DBNull.Value
                uclHojoCode.KamokuNaibuID = -1
                uclHojoCode.DBValue = DBNull.Value
            Else
                txtHojoHyojiName.Text = hojoRow.HyojiName
            End If
        End If

    End Sub
#End Region

#Region "C_ データ取得処理のオーバーライド"

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     データ取得処理のオーバーライド
    ''' </summary>
    ''' <remarks>データホルダーにメンバー変数を保持して高速化</remarks>
    ''' --------------------------------------------------------------------------------
    Public Overrides Sub GetInitData()

        ' Loading happens only once: when `DataHolder` already exists, nothing is started.
        ' Otherwise `GetDataFromLogic` runs on a background thread, which does not keep the
        ' process alive at exit.
        If DataHolder Is Nothing Then
            InitDataThread = New Threading.Thread(AddressOf GetDataFromLogic)
            InitDataThread.IsBackground = True
            InitDataThread.Start()

        End If
    End Sub

#End Region

#Region "C_ 書類処理(D) のためのスタック機能"

#End Region

#Region "他ユーザー使用フラグの取得"

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     他ユーザー使用フラグを返す
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Overloads Function GetUseOtherUserFlg(Optional ByVal tsukisu As Integer = -1) As Boolean

        '通常呼び出し
        If tsukisu = -1 Then
            ' The default of -1 means no month index was given, so the month and day are taken
            ' from the entry date fields and passed to the overload that takes both.
            Return GetUseOtherUserFlg(Convert.ToInt32(txtDenpyoDateMonth.CalculateValue), Convert.ToInt32(txtDenpyoDateDay.CalculateValue))
        End If

        '他ユーザー使用フラグは確定用データから取得する
        Return GetUseOtherUser(tsukisu)

    End Function


#End Region

#Region "UCL の GetDBtoGuideData 処理の実行"

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     UCL の GetDBtoGuideData 処理の実行
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Public Overrides Sub ControlDataRefresh()
        ' Only the confirmation-mark control reloads its guide data here.
        uclKakuninMark.GetDBtoGuideData()
    End Sub

#End Region

#Region "確定解除可能月判定"

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     確定解除可能月判定
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Function GetChangeUnFixLock(Optional ByVal tsukisu As Integer = 0) As Boolean
        ' A 0 argument means the month index is derived from the entry date. When `KiKbn` is not
        ' `KiKbn1`, 13 is added; for example, a `GetTsukisu` result of 3 becomes 16.
        If tsukisu = 0 Then
            tsukisu = GetTsukisu(Convert.ToInt32(txtDenpyoDateMonth.CalculateValue), _
                                 Convert.ToInt32(txtDenpyoDateDay.CalculateValue)) + If(Me.KiKbn = ZaiFwConst.KiKbn.KiKbn1, 0, 13)
        End If
        ' Only the two fixed states return True; every other state, including unknown ones, falls
        ' through to False.
        Select Case Me.GetsujiButtonDecisionState(tsukisu)
            Case ZaiFwGetsujiSelector.TsukiState.TouGetsuFixed, _
                ZaiFwGetsujiSelector.TsukiState.KiMatsuFixed
                Return True
        End Select
        Return False
    End Function

#End Region

#Region "選択データに対する連続検索呼び出し"

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     選択データに対する連続検索呼び出し
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Friend Overrides Sub CallRenzokuSearchShiji()

        ' The ledger's account and subsidiary naibu IDs are passed as the search condition, with
        ' Nothing as the third argument.
        ShowRenzokuSearchShiji(ChoboKamokuNaibuId, ChoboHojoNaibuId, Nothing)

    End Sub

#End Region

#Region "金額エリアのコントロール"

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     金額エリアのコントロール
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub KingakuAreaControl(Optional isCalc As Boolean = True)

        ' `ControlKbn` "1" marks a special case and "2" marks the ongoing unregistered case; when
        ' the current category is not found, both flags stay False.
        Dim seikyuKbnInfo = GetSeikyuKbnData(uclAitekataSeikyuKbn.DBValue.ToString)
        Dim isTokurei As Boolean = False
        If Not seikyuKbnInfo Is Nothing AndAlso seikyuKbnInfo.ControlKbn = "1" Then
            isTokurei = True
        End If

        Dim isKeizokuMitorihiki As Boolean = False
        If Not seikyuKbnInfo Is Nothing AndAlso seikyuKbnInfo.ControlKbn = "2" Then
            isKeizokuMitorihiki = True
        End If

        Dim isFutan As Boolean = False
        ' Input category "2" sets `isFutan` and "1" sets `isShutoku`; the guard keeps the two
        ' flags from both being True.
        If uclAitekataInputKbn.DBValue.Equals("2") Then
            isFutan = True
        End If

        Dim isShutoku As Boolean = False
        If isFutan = False AndAlso uclAitekataInputKbn.DBValue.Equals("1") Then
            isShutoku = True
        End If

        ' When consumption tax is not used, or none of the three flags is set, the tax field is
        ' made read-only, shows blank for zero, loses its icon, and the pre-tax amount is hidden
        ' and nulled.
        If IsUseShohizei() Then

            If isFutan OrElse isShutoku OrElse
               isKeizokuMitorihiki Then

                ' A counterpart tax category in `KazeiKbnKamotsuList`, or equal to 99D, gets the
                ' same read-only treatment as the no-tax case, even when the flags are set.
                Dim isAitekataKamotsu = KazeiKbnKamotsuList.Contains(NullReplace.NInt(uclAitekataKazeiKbn.DBValue))

                If isAitekataKamotsu OrElse uclAitekataKazeiKbn.DBValue.Equals(99D) Then
                    txtShohizeigaku.ViewOnly = True
                    txtShohizeigaku.TabStop = False
                    txtShohizeigaku.DisplayFormat.Zero = ""
                    epdShohizeigaku.Clear()
                    txtZeinukiKingaku.Visible = False
                    txtZeinukiKingaku.DBValue = DBNull.Value

                Else

                    ' `Select Case True` takes the first case that matches. For example,
                    ' `ControlKbn` "2" with input "1" takes the first case, while `ControlKbn` "0"
                    ' with input "1" takes the `isShutoku` case.
                    Select Case True
                        ' Only this case shows the pre-tax amount. The tax field becomes
                        ' overwritable with a hint icon at its top-left, and both amount fields
                        ' move to top alignment to make room.
                        Case isKeizokuMitorihiki AndAlso (isFutan OrElse isShutoku)
                            txtShohizeigaku.ViewOnly = False
                            txtShohizeigaku.UseOverWrite = True
                            txtShohizeigaku.TabStop = True
                            txtShohizeigaku.DisplayFormat.Zero = "0"
                            epdShohizeigaku.SetError(txtShohizeigaku, "上書き可能です。")
                            epdShohizeigaku.SetIconAlignment(txtShohizeigaku, Windows.Forms.ErrorIconAlignment.TopLeft)
                            epdShohizeigaku.SetIconPadding(txtShohizeigaku, -14)

                            txtZeinukiKingaku.Visible = True
                            txtNyukingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
                            '項目の縦幅を詰める
                            txtNyukingaku.TextMargins = New GrapeCity.Win.Input.Margins(1, 1, 4, 1)
                            txtShukkingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
                            '項目の縦幅を詰める
                            txtShukkingaku.TextMargins = New GrapeCity.Win.Input.Margins(1, 1, 4, 1)

                        Case isShutoku
                            ' With no current entry, the basic-info `ZeinukiOmitZeiShiwakeKbn`
                            ' decides; otherwise the current entry's `IsZeigakuDenpyoOmit` does.
                            ' True makes the tax field editable without overwrite, and False makes
                            ' it read-only.
                            If (CurrentShiwakeDenpyo Is Nothing AndAlso _
                                BasicInfoData.M_ZaiBasicInfo(0).ZeinukiOmitZeiShiwakeKbn) OrElse (Not CurrentShiwakeDenpyo Is Nothing AndAlso CurrentShiwakeDenpyo.IsZeigakuDenpyoOmit) Then
                                txtShohizeigaku.ViewOnly = False
                                txtShohizeigaku.UseOverWrite = False
                                txtShohizeigaku.TabStop = True
                                txtShohizeigaku.DisplayFormat.Zero = "0"
                            Else
                                txtShohizeigaku.ViewOnly = True
                                txtShohizeigaku.TabStop = False
                                txtShohizeigaku.DisplayFormat.Zero = ""
                            End If
                            epdShohizeigaku.Clear()
                            txtZeinukiKingaku.Visible = False
                            txtZeinukiKingaku.DBValue = DBNull.Value
                        ' Reached for `isFutan` without the ongoing case, or for the ongoing case
                        ' with neither input flag. The tax field is overwritable with the hint
                        ' icon, but the pre-tax amount stays hidden.
                        Case Else

                            txtShohizeigaku.ViewOnly = False
                            txtShohizeigaku.UseOverWrite = True
                            txtShohizeigaku.TabStop = True
                            txtShohizeigaku.DisplayFormat.Zero = "0"
                            epdShohizeigaku.SetError(txtShohizeigaku, "上書き可能です。")
                            epdShohizeigaku.SetIconAlignment(txtShohizeigaku, Windows.Forms.ErrorIconAlignment.TopLeft)
                            epdShohizeigaku.SetIconPadding(txtShohizeigaku, -14)

                            txtZeinukiKingaku.Visible = False
                            txtZeinukiKingaku.DBValue = DBNull.Value
                    End Select
                End If
            Else
                txtShohizeigaku.ViewOnly = True
                txtShohizeigaku.TabStop = False
                txtShohizeigaku.DisplayFormat.Zero = ""

                epdShohizeigaku.Clear()
                txtZeinukiKingaku.Visible = False
                txtZeinukiKingaku.DBValue = DBNull.Value
            End If
        Else
            txtShohizeigaku.ViewOnly = True
            txtShohizeigaku.TabStop = False
            txtShohizeigaku.DisplayFormat.Zero = ""

            epdShohizeigaku.Clear()
            txtZeinukiKingaku.Visible = False
            txtZeinukiKingaku.DBValue = DBNull.Value
        End If

        '税抜金額を表示しないとき入出金の再度上寄せ
        '項目の縦幅を詰める
        If Not txtZeinukiKingaku.Visible AndAlso txtNyukingaku.TextVAlign <> GrapeCity.Win.Input.AlignVertical.Bottom Then
            txtNyukingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
            txtNyukingaku.TextMargins = New GrapeCity.Win.Input.Margins(1, 1, 1, 1)
            txtShukkingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
            txtShukkingaku.TextMargins = New GrapeCity.Win.Input.Margins(1, 1, 1, 1)
        End If

        ' The extended description is blanked whenever the category is not the special case, so
        ' special-case text does not linger after the category changes.
        If Not isTokurei Then
            txtKakuchoTekiyo.Text = ""
        End If
        ' By default the tax amount is recalculated after the field states change; callers pass
        ' False to adjust only the layout.
        If isCalc = True Then
            CalcShohizeigaku(False)
        End If

    End Sub

#End Region

#Region "適格請求書発行事業者登録番号の入力値より課税区分の特例チェック"

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     課税区分が請求書有効の場合、特例の請求書区分と拡張摘要を設定する
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Public Overrides Sub SetInvoiceTokurei(ByVal value As String)
        ' The value is applied only when the counterpart tax category exists and has
        ' `SeikyuYukoKbn` set; otherwise nothing changes.
        Dim kazeiKbnRow = KazeiKbnData.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, NullReplace.NInt(uclAitekataKazeiKbn.DBValue))
        If kazeiKbnRow IsNot Nothing AndAlso kazeiKbnRow.SeikyuYukoKbn Then
            Dim isSetTekiyo As Boolean = False
            ' An unmatched current category is replaced by an empty `ZaiFwSeikyuKbnData`, so the
            ' `ControlKbn` checks below never hit Nothing.
            Dim currentSeikyuKbn = If(SeikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn.Equals(uclAitekataSeikyuKbn.DBValue.ToString)), New ZaiFwSeikyuKbnData)
            ' The target is the first category with `ControlKbn` "1" whose `UseOutSide` is later
            ' than `ValidDate`; when there is none, neither the category nor the text changes.
            Dim tokureiSeikyuKbn = SeikyuKbnData.FirstOrDefault(Function(x) x.ControlKbn = "1" AndAlso x.UseOutSide > ValidDate)
            If tokureiSeikyuKbn IsNot Nothing Then
                ' If the current category is already a special case, only the text is set. If it
                ' is "0", it is switched to the special case, the amount area is recomputed with
                ' recalculation, and the color is refreshed. Other values are left alone.
                If currentSeikyuKbn.ControlKbn = "1" Then
                    isSetTekiyo = True
                ElseIf kazeiKbnRow IsNot Nothing AndAlso kazeiKbnRow.SeikyuYukoKbn AndAlso currentSeikyuKbn IsNot Nothing AndAlso currentSeikyuKbn.ControlKbn = "0" Then
                    uclAitekataSeikyuKbn.DBValue = tokureiSeikyuKbn.SeikyuKbn
                    KingakuAreaControl(True)
                    SetSeikyuKbnBackColor("")
                    isSetTekiyo = True
                End If
            End If
            If isSetTekiyo Then
                ' Written last because `KingakuAreaControl` blanks this field whenever the
                ' category is not a special case.
                txtKakuchoTekiyo.Text = value
            End If
        End If
    End Sub

#End Region

#Region "税区分の変更通知"

#End Region

#Region "適格請求書発行事業者番号の設定"

#End Region

#Region "請求書区分の背景色の設定"

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     請求書区分の背景色の設定
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub SetSeikyuKbnBackColor(Optional errTxt As String = "")
        Dim isNotShiwakeColor As Boolean = False
        ' Any `ShiwakeColor` other than "0" turns off category coloring and the error clearing at
        ' the end; the warning icon is still handled.
        isNotShiwakeColor = Not ShiwakeInputBaseDataHolder.ShiwakeColor = "0"
        Dim seikyuKbnInfo = SeikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn.Equals(uclAitekataSeikyuKbn.DBValue.ToString))
        If seikyuKbnInfo Is Nothing Then seikyuKbnInfo = New ZaiFwSeikyuKbnData
        ' The starting color comes from the control's input setting. `ControlKbn` "1", "2" and "3"
        ' replace it with fixed ARGB values, and any other value keeps the default.
        Dim seikyuKbnBackColor = GetSkipColor(GetInputSettei(uclAitekataSeikyuKbn))
        If Not seikyuKbnInfo Is Nothing Then
            If Not isNotShiwakeColor Then

                If seikyuKbnInfo.ControlKbn = "1" Then
                    seikyuKbnBackColor = Color.FromArgb(-256)
                ElseIf seikyuKbnInfo.ControlKbn = "2" Then
                    seikyuKbnBackColor = Color.FromArgb(-29696)
                ElseIf seikyuKbnInfo.ControlKbn = "3" Then
                    seikyuKbnBackColor = Color.FromArgb(-6632142)
                End If
            End If
            ' A category whose `UseOutSide` is on or before `ValidDate` always gets the expiry
            ' warning, replacing whatever text the caller passed.
            If seikyuKbnInfo.UseOutSide <= ValidDate Then
                errTxt = "期間を過ぎた経過措置です。" & vbCrLf &
                            "確認してください。"
            End If
            ' The provider is cleared before setting, so at most one message shows on the control;
            ' an empty message just removes the icon.
            If errTxt <> "" Then
                epdKariSeikyuKbn.Clear()
                epdKariSeikyuKbn.SetError(uclAitekataSeikyuKbn, errTxt)
                epdKariSeikyuKbn.SetIconAlignment(uclAitekataSeikyuKbn, ErrorIconAlignment.TopLeft)
                epdKariSeikyuKbn.SetIconPadding(uclAitekataSeikyuKbn, -3)
            Else
                epdKariSeikyuKbn.Clear()
            End If
        End If
        ' Any error state on the control is cleared first, and then the computed color is
        ' assigned.
        If Not isNotShiwakeColor Then
            If uclAitekataSeikyuKbn.IsError Then
                uclAitekataSeikyuKbn.ClearError()
            End If
            uclAitekataSeikyuKbn.BackColor = seikyuKbnBackColor
        End If
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     請求書区分のデータコントロールを判定
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Function CheckSeikyuKbnControlKbn(ByVal status As SeikyuControlKbn) As Boolean
        Dim seikyuKbnInfo = GetSeikyuKbnData(uclAitekataSeikyuKbn.DBValue.ToString)
        If seikyuKbnInfo Is Nothing Then seikyuKbnInfo = New ZaiFwSeikyuKbnData
        ' The enum value is converted to its integer and then to a string to match the stored
        ' code; for example, a member with value 2 matches `ControlKbn` "2". An unknown category
        ' compares against an empty object.
        If seikyuKbnInfo.ControlKbn = CStr(CType(status, Integer)) Then
            Return True
        End If
        Return False
    End Function

#End Region

    ''' <summary>
    ''' Writes the special-case name into the extended description only when the category has
    ''' `ControlKbn` "1" and the name is not empty; an unknown category exits without change.
    ''' </summary>
    Private Sub SetTekiyoTokureiName(ByVal seikyuKbn As String, ByVal tokureiName As String)

        Dim seikyuKbnInfo = GetSeikyuKbnData(seikyuKbn)
        If seikyuKbnInfo Is Nothing Then Exit Sub
        If seikyuKbnInfo.ControlKbn = "1" AndAlso tokureiName <> String.Empty Then
            txtKakuchoTekiyo.Text = tokureiName
        End If

    End Sub

#Region "入力行の未成工事支出金科目チェック"
    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     入力行の未成工事支出金科目チェック
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Function CheckProjectMiseikojiKamoku() As Boolean
        ' The warning appears only when the check flag and project management in basic info are
        ' both on and the entered account is the one held in `MiseiKojiShisyutsukinNaibuID`.
        If IsProjectMiseiKojiShisyutsukinUseCheck Then
            If Me.BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn = True Then

                If uclKamokuCode.GetKamokuNaibuID() = MiseiKojiShisyutsukinNaibuID Then
                    Dim ret As MessageDialogResult2
                    ret = UIUtil.ShowWarningMessage2(UserContext, _
                                                     String.Format(My.Resources.frmZaiSwSuitochoProjectMiseiKojiShisyutsukinUse, uclKamokuCode.GetSelectRow.HyojiName), _
                                                     MessageBoxButtons.YesNo, MessageBoxIcon.Warning, False, OutputSize.S, MessageButtonInitFocus.Close, False)

                    ' Any answer but Yes rejects the account: the department field is cleared and
                    ' hidden, and the account is flagged, selected and focused. True tells the
                    ' caller the entry was stopped.
                    If ret <> MessageDialogResult2.Yes Then
                        uclBumonCode.DBValue = DBNull.Value
                        uclBumonCode.Visible = False
                        uclBumonCode.Enabled = False

                        uclKamokuCode.SetError()
                        uclKamokuCode.SelectAll()
                        uclKamokuCode.Focus()
                        Return True
                    Else
                        uclKamokuCode.ClearError()
                        Return False
                    End If
                End If

            End If
        End If
        ' Nothing converts to False for a Boolean, so the cases with no warning read the same as
        ' accepting it.
        Return Nothing
    End Function
#End Region

#Region "インボイスに関する警告"

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     インボイスに関する警告
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub CheckShiwakeInvoice(invoiceNumber As String,
                                    isJikamoku As Boolean,
                                    isAiteKamoku As Boolean,
                                    rowTorihikisai As CmmTorihikisakiData.M_CmmTorihikisakiRow,
                                    webResult As WebInvoiceNumberResult)

        ' Checks the supplier's registered invoice number as of `ValidDate`; the result uses the
        ' Ret legend below, while `webResult.Result` uses the WebRet legend.
        Dim result As Integer = CheckTorihikisakiInvoiceNumber(rowTorihikisai, ValidDate)

        ' WebRet :-1:何もしない
        '          0:DB:Web
        '          1:Web:Web
        '          6:DB:Web[HJ]
        '          7:Web:Web[HJ]
        '          8:Web:Web[期間外]

        ' Ret :-1:何もしない
        '       0:DBに存在:有効
        '       1:DBに存在:無効
        '       2:DBに存在しない(SQL無し)
        '       3:DBに存在しない(SQL有り)
        Select Case webResult.Result
            Case -1
                ' Ret :-1:何もしない 他:警告

            Case 0,
                 1

                ' For web results 0 and 1, `isByDB` is True only for 0, and the tip text is built
                ' from both the web and database results.
                Dim isByDB As Boolean = (webResult.Result = 0)
                Dim strMsg As String = GetTorihikisakiInvoiceTipText(isByDB, invoiceNumber, webResult, result)

                '対象行区分の設定
                SetTorihikisakiSeikyuKbn(isByDB,
                                         isJikamoku,
                                         isAiteKamoku,
                                         webResult,
                                         result,
                                         strMsg)

            Case Else

                ' Any other web result falls back to the database result, and only a database
                ' result of 0 or 1 sets the row category. Web result 7 gets no tip text; otherwise
                ' the tip ends with the web error in brackets, or with a single space when there
                ' is none.
                Select Case result
                    Case 0, 1
                        Dim isByDB As Boolean = (result = 0)

                        Dim tips As String
                        tips = String.Empty

                        If webResult.Result <> 7 Then
                            tips = "国税庁の適格請求書発行事業者情報が取得できず、取引先情報の発行事業者情報の内容で設定されています。" & vbCrLf & "適時確認してください。" & If(webResult.ErrorMessage <> String.Empty, String.Format("[{0}]", webResult.ErrorMessage), " ")
                        End If

                        '対象行区分の設定
                        SetTorihikisakiSeikyuKbn(isByDB,
                                                 isJikamoku,
                                                 isAiteKamoku,
                                                 webResult,
                                                 result,
                                                 tips)

                    Case Else

                End Select

        End Select

        Return
    End Sub

#End Region

#Region "C_クリックしたデータを取り込む"

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     クリックしたデータを取り込む
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Protected Overrides Sub CallShiwakeStacker(Optional ByVal selects As System.Collections.Generic.List(Of Integer) = Nothing)

        ' When `JishoInyoKbn` is set, the stacker is bypassed and focus just returns to the first
        ' input control.
        If Not JishoInyoKbn Then

            ' Nothing is selected when no list was passed and the editor holds no numbers, or when
            ' an empty list was passed; either way, focus returns to the first input and nothing
            ' is imported.
            If (selects Is Nothing AndAlso uclShiwakeStackerEditor.GetNumber.Count = 0) OrElse (Not selects Is Nothing AndAlso selects.Count = 0) Then

                SelectFirstInputControl()
                Return
            End If

            ' An explicit selection list takes precedence over the numbers typed in the stacker
            ' editor.
            MakeSiwakeStackerData(ShiwakeStackerGuide.GetSelectRow(If(selects Is Nothing, uclShiwakeStackerEditor.GetNumber(), selects)))

            'スタック参照時の伝票番号の採番方法を引き継ぐ
            JishoDenpyoNumberNumbering = uclShiwakeStackerEditor.DenpyoNumberNumbering

            ' The guide area is switched off and focus is parked on the base panel before the
            ' input area for `CurrentDenpyoIndex` is shown.
            ChangeImplantGuideArea(False)

            pnlBaseInput.Focus()
            ShowInputAreaByIndex(CurrentDenpyoIndex, False, True, False)
            ' Focus goes to the withdrawal amount for a `Shukkin` entry and to the deposit amount
            ' in every other case.
            If nyuShukkinKbn = NyuShukkinType.Shukkin Then
                txtShukkingaku.Focus()
            Else
                txtNyukingaku.Focus()
            End If

            ' The editor is emptied and both the ledger-reference and stacker panels are hidden,
            ' so the next stacker call starts from a blank editor.
            uclShiwakeStackerEditor.Text = String.Empty
            pnlShiwakeJisho.Visible = False
            pnlShiwakeStacker.Visible = False

            'SF2キーの設定、SF3キーのクリア
            SetFunction(FunctionType.SF2Key, "引用スキップ")
            ClearFunction(FunctionType.SF3Key)

        Else
            SelectFirstInputControl()
        End If

    End Sub
#End Region

#Region "決算区分"
    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     決算区分の変更処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub KessanKbnChange()
        ' The marker is toggled only in Add, Edit or Insert mode, when there is no current row or
        ' it is not deleted, and when the month field is not 13. A month of 13 leaves the text
        ' unchanged.
        Dim currentDenpyo As CZaiChoboInfoData.C_ZaiChoboInfoRow = CurrentShiwakeDenpyo

        If Me.CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Add OrElse _
           Me.CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Edit OrElse _
           CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Insert Then
            '削除行以外なら
            If currentDenpyo Is Nothing OrElse (Not currentDenpyo Is Nothing AndAlso currentDenpyo.DeleteKbn = False) Then
                If txtDenpyoDateMonth.CalculateValue <> 13 Then
                    If txtKessanKbn.Text = "決" Then
                        txtKessanKbn.Text = String.Empty
                    Else
                        txtKessanKbn.Text = "決"
                    End If
                End If
            End If
        End If

    End Sub
#End Region

#Region "IsUseShortcutGuide"
    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     科目ショートカットガイドの表示を行う際に使用
    ''' </summary>
    ''' <returns>科目ショートカットガイドの使用時、TRUE</returns>
    ''' --------------------------------------------------------------------------------
    Protected Overrides Function IsUseShortcutGuide() As Boolean
        ' The shortcut guide is used only while the entry grid has no selection ranges; any
        ' selection turns it off.
        If dgdShiwakeDenpyo.GetSelectionRanges.Length = 0 Then
            Return True
        Else
            Return False
        End If
    End Function
#End Region

End Class
