' Keeps the 借方 (debit) and 貸方 (credit) halves of a journal-entry input area in step when an
' account, sub-account or department code changes. RefleshLinkByKariKamoku and
' RefleshLinkByKashiKamoku refresh the account name, call the matching SetEnabled...HojoAndBumon
' to enable or reset the sub-account and department controls, can re-derive tax classifications
' through SetShohizeiKbn, color the tax-rate label and pass the account to RensoTekiyoGuide. The
' sub-account refresh methods can append the sub-account name to the memo through
' SetTekiyoHojoName. The tab-stop methods color the tax controls from the first input-setting row
' and the tabStop flags, and the clear method resets those flags. SetKariDefultShohizeiKbn applies
' default tax values to the debit side and, when adding or inserting, to credit values still equal
' to their standalone defaults.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sw.Data

Partial Public Class frmZaiSwZaimu2InputBase
    Inherits frmZaiSwShiwakeInputBase

#Region "タブストップ用列情報"

#End Region

#Region "内部処理"

    ''' <summary>借方科目連動処理</summary>
    Protected Sub RefleshLinkByKariKamoku(ByVal isShohizeiInitialize As Boolean)

        ' GetSelectRow gives Nothing when no account is selected. The name box is then cleared, so
        ' the guide at the end of this method receives an empty account name.
        Dim row As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.uclKariKamokuCode.GetSelectRow
        If row IsNot Nothing Then
            txtKariKamokuHyojiName.Text = row.HyojiName
        Else
            txtKariKamokuHyojiName.Clear()
        End If

        '補助科目・部門の入力可否
        Call SetEnabledKariHojoAndBumon(row)

        '消費税情報
        If isShohizeiInitialize Then
            ' False selects the debit side; the credit version passes True. Callers pass
            ' isShohizeiInitialize False to refresh the display without overwriting the tax
            ' classification already entered.
            Call SetShohizeiKbn(False, CodeUpdateKbn.Kamoku)
        End If

        If Me.IsUseShohizei Then
            ' An account whose ZeiritsuHenkoKbn is "2" gives the tax-rate label the caution color.
            ' Any other value, or no row at all, restores the normal label color, with the text
            ' color taken from formForeColor or White depending on isFormColorChange.
            If row IsNot Nothing AndAlso row.ZeiritsuHenkoKbn.Equals("2") Then
                lblKariZeiritsuKbn.BackColor = ZeiritsuHenkoTyuiBackColor
                lblKariZeiritsuKbn.Appearance.ForeColor = SystemColors.ControlText
            Else
                lblKariZeiritsuKbn.BackColor = LabelBackColor
                If Me.isFormColorChange = True Then
                    lblKariZeiritsuKbn.Appearance.ForeColor = formForeColor
                Else
                    lblKariZeiritsuKbn.Appearance.ForeColor = Color.White
                End If
            End If
        End If

        '連想摘要ガイドの借方科目設定
        Me.RensoTekiyoGuide.KamokuNaibuID_Kari = Me.uclKariKamokuCode.GetKamokuNaibuID()
        ' The guide takes the name from the text box rather than from the row, so it holds an
        ' empty string when the selection was cleared above.
        Me.RensoTekiyoGuide.KamokuName_Kari = Me.txtKariKamokuHyojiName.Text

        ' A hidden guide is not redrawn, but it keeps the ID and name set above.
        If Me.RensoTekiyoGuide.Visible Then
            Me.RensoTekiyoGuide.ShowGuide()
        End If

    End Sub

    ''' <summary>貸方に応じた補助科目・部門入力可否制御処理</summary>
    Private Sub SetEnabledKashiHojoAndBumon(Optional ByVal rowKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Nothing)

        ' A caller passing Nothing explicitly cannot be told apart from the default, so
        ' RefleshLinkByKashiKamoku passing a Nothing row causes a second GetSelectRow here.
        If rowKamoku Is Nothing Then
            rowKamoku = uclKashiKamokuCode.GetSelectRow()
        End If

        ' 補助科目を使用する科目の場合
        If rowKamoku IsNot Nothing AndAlso rowKamoku.HojoShiyoKbn Then
            ' 固定科目区分がFalseの場合
            If FixKomokuKbn = False Then
                ' When FixKomokuKbn is True the control keeps whatever Enabled state it already
                ' had; it is not disabled here.
                uclKashiHojoCode.Enabled = True
            End If

            ' Must be evaluated before the next line overwrites KamokuNaibuID. Otherwise the
            ' sub-account control would already carry the new ID and a real account change could
            ' go undetected.
            Dim changeFlg As Boolean = (Not uclKashiHojoCode.KamokuNaibuID = rowKamoku.KamokuNaibuID)
            ' The ID written is the account control's DB value converted with NInt, not
            ' rowKamoku.KamokuNaibuID.
            Me.uclKashiHojoCode.KamokuNaibuID = NInt(Me.uclKashiKamokuCode.GetNaibuIDDBValue())
            Me.uclKashiHojoCode.KamokuName = rowKamoku.HyojiName

            '科目が変更された場合
            If changeFlg Then
                ' Both flags are False, so an account change refreshes only the sub-account name
                ' and label colors. The tax classification is not reset and the sub-account name
                ' is not added to the memo.
                Me.RefleshLinkByKashiHojo(False, False)
            End If
        Else
            ' 補助科目を使用しないので初期化処理
            Me.uclKashiHojoCode.KamokuNaibuID = -1
            ' -1 and the cleared values leave no stale sub-account behind after a switch to an
            ' account without sub-accounts. -1 is also the value tested with GetKamokuNaibuID = -1
            ' in SetKariDefultShohizeiKbn.
            Me.uclKashiHojoCode.KamokuName = String.Empty
            Me.uclKashiHojoCode.DBValue = DBNull.Value
            Me.uclKashiHojoCode.Enabled = False
            Me.txtKashiHojoHyojiName.Clear()
        End If

        ' 科目行データが取得できた場合
        If rowKamoku IsNot Nothing Then
            ' 部門を使用する場合
            If IsUseBumon() AndAlso rowKamoku.BumonShiyoKbn = True Then
                ' The one department control serves both department and project input. The
                ' department test comes first, so a department-using account takes that branch
                ' even when projects also apply.
                SetBumonDisplayMode(Me.uclKashiKamokuCode, Me.uclKashiBumonCode)
                ' 固定科目区分ありの場合は処理なし
                If Me.FixKomokuKbn = False Then
                    Me.uclKashiBumonCode.Enabled = True
                End If
            ElseIf IsUseProject() AndAlso rowKamoku.ProjectShiyoKbn = True Then
                ' プロジェクトの使用ありの時
                SetBumonDisplayMode(Me.uclKashiKamokuCode, Me.uclKashiBumonCode)
                ' 固定科目区分ありの場合は処理なし
                If Me.FixKomokuKbn = False Then
                    Me.uclKashiBumonCode.Enabled = True
                End If
            Else
                ' 部門利用設定に関わらず使用しない科目の場合は、常に初期化
                Me.uclKashiBumonCode.DBValue = DBNull.Value
                ' Accounts that use neither departments nor projects always lose their department
                ' value, whatever the department setting says.
                Me.uclKashiBumonCode.Enabled = False
            End If
        Else
            ' With no account selected, the department control is emptied and locked just as for
            ' an account that does not use departments.
            Me.uclKashiBumonCode.DBValue = DBNull.Value
            Me.uclKashiBumonCode.Enabled = False
        End If
    End Sub

    ''' <summary>貸方科目コードのイベント用処理</summary>
    Protected Sub RefleshLinkByKashiKamoku(ByVal isShohizeiInitialize As Boolean)

        ' Mirrors RefleshLinkByKariKamoku for the credit controls, label and guide fields.
        Dim row As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.uclKashiKamokuCode.GetSelectRow

        If row IsNot Nothing Then
            txtKashiKamokuHyojiName.Text = row.HyojiName
        Else
            txtKashiKamokuHyojiName.Clear()
        End If

        '補助科目・部門の入力可否
        Call SetEnabledKashiHojoAndBumon(row)

        '消費税情報
        If isShohizeiInitialize Then
            ' True marks the credit side for SetShohizeiKbn.
            Call SetShohizeiKbn(True, CodeUpdateKbn.Kamoku)
        End If

        If Me.IsUseShohizei Then
            ' Same caution-color rule as the debit side: ZeiritsuHenkoKbn "2" on the account row.
            If row IsNot Nothing AndAlso row.ZeiritsuHenkoKbn.Equals("2") Then
                lblKashiZeiritsuKbn.BackColor = ZeiritsuHenkoTyuiBackColor
                lblKashiZeiritsuKbn.Appearance.ForeColor = SystemColors.ControlText
            Else
                lblKashiZeiritsuKbn.BackColor = LabelBackColor
                If Me.isFormColorChange = True Then
                    lblKashiZeiritsuKbn.Appearance.ForeColor = formForeColor
                Else
                    lblKashiZeiritsuKbn.Appearance.ForeColor = Color.White
                End If
            End If
        End If

        '連想摘要ガイドの貸方科目設定
        Me.RensoTekiyoGuide.KamokuNaibuID_Kashi = Me.uclKashiKamokuCode.GetKamokuNaibuID()
        ' VB names are case-insensitive, so kamokuname_kashi binds to the same member as a
        ' KamokuName_Kashi spelling.
        Me.RensoTekiyoGuide.kamokuname_kashi = Me.txtKashiKamokuHyojiName.Text

        If Me.RensoTekiyoGuide.Visible Then
            Me.RensoTekiyoGuide.ShowGuide()
        End If

    End Sub

    ''' <summary>借方補助・消費税連動処理</summary>
    Private Sub RefleshLinkByKariHojo(ByVal isShohizeiInitialize As Boolean, Optional ByVal isTekiyoTenki As Boolean = True)

        ' The account row is read only to check HojoNameTenkiKbn, which decides whether the
        ' sub-account name goes into the memo.
        Dim row As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.uclKariKamokuCode.GetSelectRow
        Dim rowHojo As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = Me.uclKariHojoCode.GetSelectRow
        Dim hojoName As String = String.Empty

        If rowHojo IsNot Nothing Then
            Me.txtKariHojoHyojiName.Text = rowHojo.HyojiName
            ' The memo receives HojoName, while the box shows HyojiName. hojoName stays empty when
            ' no sub-account is selected.
            hojoName = rowHojo.HojoName
        Else
            Me.txtKariHojoHyojiName.Clear()
        End If

        ' SetEnabled...HojoAndBumon passes isTekiyoTenki False, so account changes never touch the
        ' memo. With an empty hojoName, SetTekiyoHojoName does nothing, because IndexOf("")
        ' returns 0 rather than -1.
        If isTekiyoTenki AndAlso row IsNot Nothing AndAlso row.HojoNameTenkiKbn = True Then
            Call SetTekiyoHojoName(hojoName)
        End If

        '消費税情報
        If isShohizeiInitialize Then
            ' CodeUpdateKbn.Hojo makes SetShohizeiKbn treat this as a sub-account change, not an
            ' account change.
            Call SetShohizeiKbn(False, CodeUpdateKbn.Hojo)
        End If

        If Me.IsUseShohizei Then
            ' The sub-account's ZeiritsuHenkoKbn now decides the label color, overriding the color
            ' set from the account row. A missing sub-account falls back to the normal color even
            ' if the account itself is flagged "2".
            If rowHojo IsNot Nothing AndAlso rowHojo.ZeiritsuHenkoKbn.Equals("2") Then
                lblKariZeiritsuKbn.BackColor = ZeiritsuHenkoTyuiBackColor
                lblKariZeiritsuKbn.Appearance.ForeColor = SystemColors.ControlText
            Else
                lblKariZeiritsuKbn.BackColor = LabelBackColor
                If Me.isFormColorChange = True Then
                    lblKariZeiritsuKbn.Appearance.ForeColor = formForeColor
                Else
                    lblKariZeiritsuKbn.Appearance.ForeColor = Color.White
                End If
            End If
        End If

    End Sub

    ''' <summary>貸方補助・消費税連動処理</summary>
    Private Sub RefleshLinkByKashiHojo(ByVal isShohizeiInitialize As Boolean, Optional ByVal isTekiyoTenki As Boolean = True)

        ' Credit counterpart of RefleshLinkByKariHojo, reading the credit account and sub-account
        ' controls.
        Dim row As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.uclKashiKamokuCode.GetSelectRow
        Dim rowHojo As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = Me.uclKashiHojoCode.GetSelectRow
        Dim hojoName As String = String.Empty

        If rowHojo IsNot Nothing Then
            Me.txtKashiHojoHyojiName.Text = rowHojo.HyojiName
            hojoName = rowHojo.HojoName
        Else
            Me.txtKashiHojoHyojiName.Clear()
        End If

        ' Also runs from SetEnabledKashiHojoAndBumon with isTekiyoTenki False, so only a direct
        ' sub-account change writes the memo.
        If isTekiyoTenki AndAlso row IsNot Nothing AndAlso row.HojoNameTenkiKbn = True Then
            Call SetTekiyoHojoName(hojoName)
        End If

        '消費税情報
        If isShohizeiInitialize Then
            ' True plus CodeUpdateKbn.Hojo asks SetShohizeiKbn for credit sub-account defaults.
            Call SetShohizeiKbn(True, CodeUpdateKbn.Hojo)
        End If

        If Me.IsUseShohizei Then
            ' The credit sub-account's flag overrides the account-based label color set earlier.
            If rowHojo IsNot Nothing AndAlso rowHojo.ZeiritsuHenkoKbn.Equals("2") Then
                lblKashiZeiritsuKbn.BackColor = ZeiritsuHenkoTyuiBackColor
                lblKashiZeiritsuKbn.Appearance.ForeColor = SystemColors.ControlText
            Else
                lblKashiZeiritsuKbn.BackColor = LabelBackColor
                If Me.isFormColorChange = True Then
                    lblKashiZeiritsuKbn.Appearance.ForeColor = formForeColor
                Else
                    lblKashiZeiritsuKbn.Appearance.ForeColor = Color.White
                End If
            End If
        End If

    End Sub

    ''' <summary>摘要欄に補助科目名を挿入</summary>
    Private Sub SetTekiyoHojoName(ByVal hojoName As String)

        '補助科目名が摘要欄に含まれるか判定(すでに含まれていると、再格納しない)
        If uclTekiyo.Text.IndexOf(hojoName) = -1 Then
            '摘要欄に補助科目名を挿入
            Dim sp As String = If(uclTekiyo.Text.Equals(String.Empty), "", " ")
            ' The memo, a separating space (omitted when the memo is empty) and the name are
            ' joined and then split by StringDivide with 2 and 72. Elements 0 and 1 of the result
            ' are read below. For example, memo "abc" and name "X" are joined as "abc X" before
            ' splitting.
            Dim tekiyoArr() As String = Framework.Library.Strings.StringDivide(String.Concat(uclTekiyo.Text, sp, hojoName), 2, 72)

            ' If the old memo already had a line break, one break is kept between the two pieces.
            ' A one-line memo gets the first piece with the second appended directly.
            If uclTekiyo.Text.IndexOf(ControlChars.NewLine) = -1 Then
                uclTekiyo.Text = tekiyoArr(0)
            Else
                uclTekiyo.Text = tekiyoArr(0) & ControlChars.NewLine
            End If
            ' MidB from position 1 with length 36 shortens the second piece before it is appended.
            uclTekiyo.Text += Framework.Library.Strings.MidB(tekiyoArr(1), 1, 36)
        End If
    End Sub

    ''' <summary>消費税区分デフォルトタブストップ処理</summary>
    Private Sub SetShohizeiTabStopKbn()

        ' Only the first settings row is consulted, and indexing it fails if the table is empty.
        Dim inputSettei As ZaiInputSetteiData.M_ZaiInputSetteiRow = Me.InputSetteiData.M_ZaiInputSettei(0)

        ' A setting of "2" with the tab-stop flag set gives the control GetSkipColor("0").
        ' Otherwise the color follows the control's own GetInputSettei value. The same rule
        ' repeats for each of the four tax controls.
        If inputSettei.TanitsuKariZeiritsuKbnInputSettei.Equals("2") AndAlso Me.tabStopKariZeiritsuKbn Then
            Me.uclKariZeiritsuKbn.BackColor = GetSkipColor("0")
        Else
            Me.uclKariZeiritsuKbn.BackColor = GetSkipColor(GetInputSettei(uclKariZeiritsuKbn))
        End If

        ' The same rule applies to the debit taxation-class control and its tab-stop flag.
        If inputSettei.TanitsuKariKazeiKbnInputSettei.Equals("2") AndAlso Me.tabStopKariKazeiKbn Then
            Me.uclKariKazeiKbn.BackColor = GetSkipColor("0")
        Else
            Me.uclKariKazeiKbn.BackColor = GetSkipColor(GetInputSettei(uclKariKazeiKbn))
        End If

        ' The same rule applies to the credit tax-rate control.
        If inputSettei.TanitsuKashiZeiritsuKbnInputSettei.Equals("2") AndAlso Me.tabStopKashiZeiritsuKbn Then
            Me.uclKashiZeiritsuKbn.BackColor = GetSkipColor("0")
        Else
            Me.uclKashiZeiritsuKbn.BackColor = GetSkipColor(GetInputSettei(uclKashiZeiritsuKbn))
        End If

        ' The same rule applies to the credit taxation-class control.
        If inputSettei.TanitsuKashiKazeiKbnInputSettei.Equals("2") AndAlso Me.tabStopKashiKazeiKbn Then
            Me.uclKashiKazeiKbn.BackColor = GetSkipColor("0")
        Else
            Me.uclKashiKazeiKbn.BackColor = GetSkipColor(GetInputSettei(uclKashiKazeiKbn))
        End If

        inputSettei = Nothing

    End Sub

    ''' <summary>消費税区分デフォルトタブストップクリア処理</summary>
    Private Sub ClearShohizeiTabStopKbn()

        ' Uses the same test as SetShohizeiTabStopKbn, but sets GetSkipColor("2") and drops the
        ' flag. A later SetShohizeiTabStopKbn therefore takes the GetInputSettei path for these
        ' controls.
        Dim inputSettei As ZaiInputSetteiData.M_ZaiInputSetteiRow = Me.InputSetteiData.M_ZaiInputSettei(0)

        If inputSettei.TanitsuKariZeiritsuKbnInputSettei.Equals("2") AndAlso Me.tabStopKariZeiritsuKbn Then
            Me.uclKariZeiritsuKbn.BackColor = GetSkipColor("2")
            Me.tabStopKariZeiritsuKbn = False
        End If

        If inputSettei.TanitsuKariKazeiKbnInputSettei.Equals("2") AndAlso Me.tabStopKariKazeiKbn Then
            Me.uclKariKazeiKbn.BackColor = GetSkipColor("2")
            Me.tabStopKariKazeiKbn = False
        End If

        If inputSettei.TanitsuKashiZeiritsuKbnInputSettei.Equals("2") AndAlso Me.tabStopKashiZeiritsuKbn Then
            Me.uclKashiZeiritsuKbn.BackColor = GetSkipColor("2")
            Me.tabStopKashiZeiritsuKbn = False
        End If

        If inputSettei.TanitsuKashiKazeiKbnInputSettei.Equals("2") AndAlso Me.tabStopKashiKazeiKbn Then
            Me.uclKashiKazeiKbn.BackColor = GetSkipColor("2")
            Me.tabStopKashiKazeiKbn = False
        End If

        inputSettei = Nothing

    End Sub

#End Region

#Region "共通処理"

    ''' <summary>入力エリアのエラーフィールド情報をクリアする</summary>
    ''' <param name="isSeikyuKbnClear">請求書区分のエラー表示も初期化する場合、True。</param>
    Private Sub ClearErrorInputArea(ByVal isSeikyuKbnClear As Boolean)

        '伝票番号と日付用フィールド
        Me.txtDenpyoNumber.ClearError()
        Me.txtDenpyoDateMonth.ClearError()
        Me.txtDenpyoDateDay.ClearError()

        Me.txtDenpyoDateDay.ClearError()

        '借方勘定科目
        Me.uclKariKamokuCode.ClearError()
        Me.uclKariHojoCode.ClearError()
        Me.uclKariBumonCode.ClearError()
        Me.uclKariInputKbn.ClearError()
        Me.uclKariZeiritsuKbn.ClearError()
        Me.uclKariKazeiKbn.ClearError()
        Me.uclKariSeikyuKbn.ClearError()

        '貸方勘定科目
        Me.uclKashiKamokuCode.ClearError()
        Me.uclKashiHojoCode.ClearError()
        Me.uclKashiBumonCode.ClearError()
        Me.uclKashiInputKbn.ClearError()
        Me.uclKashiZeiritsuKbn.ClearError()
        Me.uclKashiKazeiKbn.ClearError()
        Me.uclKashiSeikyuKbn.ClearError()

        '金額
        Me.txtKingaku.ClearError()

        ' The image error indicator is always cleared. The two invoice-class indicators are
        ' cleared only when isSeikyuKbnClear is True.
        Me.epdImage.Clear()

        If isSeikyuKbnClear Then
            epdKariSeikyuKbn.Clear()
            epdKashiSeikyuKbn.Clear()
        End If

    End Sub


    ''' <summary>借方デフォルト消費税区分処理を行う</summary>
    ''' <param name="updateKbn">変更されたコードの区分</param>
    Private Sub SetKariDefultShohizeiKbn(ByVal updateKbn As CodeUpdateKbn)

        ' Defaults for both sides are fetched in KariKashi mode. The debit values are applied
        ' first, and the credit values are reused in the add/insert block at the end.
        Dim inputDefault As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData = Me.CallShohizeiKbnDefault(ShohizeiKbnDefaultMode.KariKashi)

        '消費税区分のデフォルト消費税区分エラーチェック処理
        Dim curColumnNo As Integer
        ' The result is tested as a bit mask. With 60, a value of 8 or 36 forces the full reset
        ' below, while 1 or 64 alone does not.
        curColumnNo = CallKazeiKbnErrCheckLogic(True)

        Dim curKariKanjoKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.uclKariKamokuCode.GetSelectRow()  '借方勘定科目行データ
        Dim curKariHojoKamokuRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = Me.uclKariHojoCode.GetSelectRow()  '借方補助科目行データ

        ' AndAlso binds tighter than OrElse. A full debit reset happens on an account change, on
        ' any of the mask bits, or on a sub-account change where either the sub-account has no
        ' KazeiKbn and SeikyuKbn is not "2", or the account's KazeiKbn is 99 and the sub-account
        ' has its own KazeiKbn.
        If updateKbn = CodeUpdateKbn.Kamoku OrElse (curColumnNo And 60) <> 0 _
        OrElse (updateKbn = CodeUpdateKbn.Hojo AndAlso curKariKanjoKamokuRow IsNot Nothing AndAlso curKariHojoKamokuRow IsNot Nothing _
        AndAlso (curKariHojoKamokuRow.IsKazeiKbnNull AndAlso curKariHojoKamokuRow.SeikyuKbn <> "2" _
        OrElse curKariKanjoKamokuRow.KazeiKbn = 99 AndAlso Not curKariHojoKamokuRow.IsKazeiKbnNull)) Then
            'デフォルト消費税区分をすべて反映する
            uclKariInputKbn.DBValue = inputDefault.KariInputKbn
            uclKariZeiritsuKbn.DBValue = inputDefault.KariZeiritsuKbn
            uclKariKazeiKbn.DBValue = inputDefault.KariKazeiKbn
            uclKariSeikyuKbn.DBValue = inputDefault.KariSeikyuKbn
            tabStopKariZeiritsuKbn = inputDefault.KariZeiritsuKbnTabStopKbn
            tabStopKariKazeiKbn = inputDefault.KariKazeiKbnTabStopKbn
            SetSeikyuKbnBackColor(uclKariSeikyuKbn, String.Empty)
        Else
            ' Otherwise a sub-account change with a non-null SeikyuKbn other than "2" updates only
            ' the invoice class, leaving input, rate and taxation values alone.
            If updateKbn = CodeUpdateKbn.Hojo AndAlso curKariKanjoKamokuRow IsNot Nothing AndAlso curKariHojoKamokuRow IsNot Nothing AndAlso (Not curKariHojoKamokuRow.IsSeikyuKbnNull) _
            AndAlso curKariHojoKamokuRow.SeikyuKbn <> "2" Then
                '補助科目変更時は請求書区分のデフォルトを反映する
                Me.uclKariSeikyuKbn.DBValue = inputDefault.KariSeikyuKbn
                SetSeikyuKbnBackColor(Me.uclKariSeikyuKbn, String.Empty)

            ElseIf updateKbn = CodeUpdateKbn.Bumon _
            AndAlso Me.KomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("1") _
            AndAlso Me.KomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn = True _
            AndAlso Me.BasicInfoData.M_ZaiBasicInfo(0).JigyobunruiHohoKbn.Equals("1") Then
                '部門変更時は課税区分のデフォルトを反映する
                If Not Me.uclKariInputKbn.DBValue.Equals("0") _
                AndAlso inputDefault.KariKazeiKbn >= 10 _
                AndAlso inputDefault.KariKazeiKbn <= 29 Then
                    ' The department-change path fires only under the three client and basic-info
                    ' settings tested above. It replaces only the taxation class, and only when
                    ' the input class is not "0" and the default is between 10 and 29: 15 is
                    ' applied, 30 is ignored.
                    Me.uclKariKazeiKbn.DBValue = inputDefault.KariKazeiKbn
                    tabStopKariKazeiKbn = inputDefault.KariKazeiKbnTabStopKbn
                End If
            End If
        End If

        '借方勘定科目の場合
        If updateKbn = CodeUpdateKbn.Kamoku Then
            ' On an account change, if the account's SeikyuKbn maps to ControlKbn "1" and
            ' TokureiName is non-empty, the extended memo is overwritten with that name. An empty
            ' name leaves the memo as it was.
            If Not curKariKanjoKamokuRow Is Nothing Then
                Dim rowSeikyuKbn As ZaiFwSeikyuKbnData = Me.GetSeikyuKbnData(curKariKanjoKamokuRow.SeikyuKbn)
                If Not rowSeikyuKbn Is Nothing Then
                    If rowSeikyuKbn.ControlKbn = "1" Then
                        If curKariKanjoKamokuRow.TokureiName <> String.Empty Then
                            Me.txtKakuchoTekiyo.Text = curKariKanjoKamokuRow.TokureiName
                        End If
                    End If
                End If
            End If
        End If
        '借方補助科目の場合
        If updateKbn = CodeUpdateKbn.Hojo Then
            ' Same rule for a sub-account change, using the sub-account's SeikyuKbn and
            ' TokureiName.
            If Not curKariHojoKamokuRow Is Nothing Then
                Dim rowSeikyuKbn As ZaiFwSeikyuKbnData = Me.GetSeikyuKbnData(curKariHojoKamokuRow.SeikyuKbn)
                If Not rowSeikyuKbn Is Nothing Then
                    If rowSeikyuKbn.ControlKbn = "1" Then
                        If curKariHojoKamokuRow.TokureiName <> String.Empty Then
                            Me.txtKakuchoTekiyo.Text = curKariHojoKamokuRow.TokureiName
                        End If
                    End If
                End If
            End If
        End If

        ' The credit side is touched only when adding or inserting a line and a credit account is
        ' selected; -1 means none.
        If Me.CurrentInputAreaMode = InputAreaMode.Add OrElse Me.CurrentInputAreaMode = InputAreaMode.Insert Then
            If Not Me.uclKashiKamokuCode.GetKamokuNaibuID = -1 Then
                ' KashikataOnly defaults show what the credit side would get on its own. A credit
                ' field that is empty or still equals that value counts as unedited and receives
                ' the combined default from inputDefault. A field that differs is treated as
                ' user-changed and kept.
                Dim inputDefault2 As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData = Me.CallShohizeiKbnDefault(ShohizeiKbnDefaultMode.KashikataOnly)
                ' Records that the credit input class was just set to "0", which can later force
                ' taxation class 0 and invoice class "2".
                Dim setKashiInputKbn0_Flag As Boolean = False

                '※デフォルト設定区分の入力可能で、デフォルト消費税区分が変更されていない場合のみ処理
                If Me.uclKashiInputKbn.DBValue Is DBNull.Value OrElse _
                    inputDefault2.KashiInputKbn.Equals(NStr(Me.uclKashiInputKbn.DBValue)) Then
                    Me.uclKashiInputKbn.DBValue = inputDefault.KashiInputKbn

                    If inputDefault.KashiInputKbn.Equals("0") Then
                        setKashiInputKbn0_Flag = True
                    End If

                End If

                If Me.uclKashiZeiritsuKbn.DBValue Is DBNull.Value OrElse _
                inputDefault2.KashiZeiritsuKbn.Equals(NStr(Me.uclKashiZeiritsuKbn.DBValue)) Then
                    Me.uclKashiZeiritsuKbn.DBValue = inputDefault.KashiZeiritsuKbn
                    tabStopKashiZeiritsuKbn = inputDefault.KashiZeiritsuKbnTabStopKbn
                End If

                If Me.uclKashiKazeiKbn.DBValue Is DBNull.Value OrElse _
                    inputDefault2.KashiKazeiKbn = NInt(Me.uclKashiKazeiKbn.DBValue) Then
                    ' Replacing the taxation class with its default cancels the flag, so the
                    ' invoice class is not forced to "2" below.
                    Me.uclKashiKazeiKbn.DBValue = inputDefault.KashiKazeiKbn
                    tabStopKashiKazeiKbn = inputDefault.KashiKazeiKbnTabStopKbn

                    setKashiInputKbn0_Flag = False
                ElseIf setKashiInputKbn0_Flag Then
                    '貸方科目が仮受消費税・仮払消費税以外で、課税区分が有効な場合は課税区分を0とする

                    Dim curRowKanjoKamoku_GoSeikyu As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.uclKashiKamokuCode.GetSelectRow() '貸方科目行データ

                    '課税区分データ行
                    Dim kazeiKbnRow As ZaiKazeiKbnData.M_ZaiKazeiKbnRow = _
                        Me.KazeiKbnData.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, NInt(uclKashiKazeiKbn.DBValue))


                    ' Case 1 needs a credit account other than the two consumption-tax accounts
                    ' and a taxation-class row with KazeiYukoKbn set. Any other combination is
                    ' case 2, which drops the flag and changes nothing.
                    If Not (curRowKanjoKamoku_GoSeikyu Is Nothing) _
                        AndAlso curRowKanjoKamoku_GoSeikyu.KamokuNaibuID <> Me.KariukeShohizeiNaibuID _
                        AndAlso curRowKanjoKamoku_GoSeikyu.KamokuNaibuID <> Me.KaribaraiShohizeiNaibuID _
                        AndAlso kazeiKbnRow IsNot Nothing AndAlso kazeiKbnRow.KazeiYukoKbn Then
                        'ケース1
                        Me.uclKashiKazeiKbn.DBValue = 0
                    Else
                        'ケース2
                        setKashiInputKbn0_Flag = False
                    End If
                End If

                ' An unedited invoice class takes the default. An edited one is overwritten with
                ' "2" only when taxation class 0 was forced above.
                If Me.uclKashiSeikyuKbn.DBValue Is DBNull.Value OrElse inputDefault2.KashiSeikyuKbn.Equals(NStr(Me.uclKashiSeikyuKbn.DBValue)) Then
                    Me.uclKashiSeikyuKbn.DBValue = inputDefault.KashiSeikyuKbn
                    SetSeikyuKbnBackColor(Me.uclKashiSeikyuKbn, String.Empty)
                ElseIf setKashiInputKbn0_Flag Then
                    '課税区分を0とした場合、請求書区分は2
                    Me.uclKashiSeikyuKbn.DBValue = "2"
                    SetSeikyuKbnBackColor(Me.uclKashiSeikyuKbn, String.Empty)
                End If

            End If
        End If

    End Sub

#End Region

End Class
