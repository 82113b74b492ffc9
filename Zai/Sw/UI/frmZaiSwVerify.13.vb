' Sets up the consumption-tax editing area of the verify form, for either the previous-month
' correction row or the current row. KingakuAreaControl first resolves the input, kazei and seikyu
' kbn values, looking up seikyu data by code. It then derives flags and uses them to set the tax
' editor's read-only state, tab stop and zero display. It also sets the error-provider hint, the
' visibility of the tax-exclusive amount and the alignment of the amount text. Finally it clears
' the extended tekiyo text when needed and can run CalcShohizeigaku. Seven enums follow, for
' codes, sides, seikyu control kinds, defaults, verify columns and split rows.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Partial Public Class frmZaiSwVerify
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "Event"

    ''' <summary>
    ''' 消費税額編集エリアコントロール
    ''' </summary>
    ''' <param name="isPre">前月修正用</param>
    ''' <param name="isCalc">計算実行</param>
    ''' <param name="isShohizeigakuEmptySet">消費税額をNULLの場合は0を設定する</param>
    Private Sub KingakuAreaControl(ByVal isPre As Boolean, ByVal isCalc As Boolean, ByVal isShohizeigakuEmptySet As Boolean)
        ' The six kbn strings are resolved first so the rest of the method runs the same way for
        ' either row; the editor variables point at whichever row's controls are being configured.
        Dim _KariInputKbn As String
        Dim _KashiInputKbn As String
        Dim _KariKazeiKbn As String
        Dim _KashiKazeiKbn As String
        Dim _KariSeikyuKbn As String
        Dim _KashiSeikyuKbn As String
        Dim _Kingaku As JalnorexNumericEditor
        Dim _Shohizeigaku As ZaiFwFreezableResultNumericEditor
        Dim _ZeinukiKingaku As JalnorexNumericEditor
        Dim _KakuchoTekiyo As JalnorexTextEditor
        Dim _epdShohizeigaku As ErrorProvider

        ' With isPre every value comes from the txtPre controls, and the current row's controls
        ' are never read.
        If isPre Then
            _KariInputKbn = txtPreKariInputKbn.Text
            _KashiInputKbn = txtPreKashiInputKbn.Text
            _KariKazeiKbn = txtPreKariKazeiKbn.DBValue.ToString
            _KashiKazeiKbn = txtPreKashiKazeiKbn.DBValue.ToString
            _KariSeikyuKbn = txtPreKariSeikyuKbn.Text
            _KashiSeikyuKbn = txtPreKashiSeikyuKbn.Text
            _Kingaku = txtPreKingaku
            _Shohizeigaku = txtPreShohizeigaku
            _ZeinukiKingaku = txtPreZeinukiKingaku
            _KakuchoTekiyo = txtPreKakuchoTekiyo
            _epdShohizeigaku = epdPreShohizeigaku
        Else
            ' For the current row, a kbn is taken from the current control when it is non-empty or
            ' Mode is True. Otherwise it falls back to the previous-month row: an empty
            ' txtKariInputKbn with Mode False uses txtPreKariInputKbn.Text.
            If Not txtKariInputKbn.Text.Equals(String.Empty) OrElse Me.Mode Then
                _KariInputKbn = txtKariInputKbn.Text
            Else
                _KariInputKbn = txtPreKariInputKbn.Text
            End If
            If Not txtKashiInputKbn.Text.Equals(String.Empty) OrElse Me.Mode Then
                _KashiInputKbn = txtKashiInputKbn.Text
            Else
                _KashiInputKbn = txtPreKashiInputKbn.Text
            End If
            If Not txtKariKazeiKbn.DBValue.ToString.Equals(String.Empty) OrElse Me.Mode Then
                _KariKazeiKbn = txtKariKazeiKbn.DBValue.ToString
            Else
                _KariKazeiKbn = txtPreKariKazeiKbn.DBValue.ToString
            End If
            If Not txtKashiKazeiKbn.DBValue.ToString.Equals(String.Empty) OrElse Me.Mode Then
                _KashiKazeiKbn = txtKashiKazeiKbn.DBValue.ToString
            Else
                _KashiKazeiKbn = txtPreKashiKazeiKbn.DBValue.ToString
            End If
            If Not txtKariSeikyuKbn.Text.Equals(String.Empty) OrElse Me.Mode Then
                _KariSeikyuKbn = txtKariSeikyuKbn.Text
            Else
                _KariSeikyuKbn = txtPreKariSeikyuKbn.Text
            End If
            If Not txtKashiSeikyuKbn.Text.Equals(String.Empty) OrElse Me.Mode Then
                _KashiSeikyuKbn = txtKashiSeikyuKbn.Text
            Else
                _KashiSeikyuKbn = txtPreKashiSeikyuKbn.Text
            End If
            ' Only the kbn strings fall back; the editors and the error provider are always the
            ' current row's in this branch.
            _Kingaku = txtKingaku
            _Shohizeigaku = txtShohizeigaku
            _ZeinukiKingaku = txtZeinukiKingaku
            _KakuchoTekiyo = txtKakuchoTekiyo
            _epdShohizeigaku = epdShohizeigaku
        End If

        ' A blank seikyu kbn skips the lookup and leaves Nothing, so the ControlKbn checks below
        ' treat that side as having no seikyu data.
        Dim KariSeikyuKbnData = If(_KariSeikyuKbn.Trim <> String.Empty, GetSeikyuDataWithCode(NullReplace.NInt(_KariSeikyuKbn)), Nothing)
        Dim KashiSeikyuKbnData = If(_KashiSeikyuKbn.Trim <> String.Empty, GetSeikyuDataWithCode(NullReplace.NInt(_KashiSeikyuKbn)), Nothing)
        Dim IsSiireZeigakuBunriSeikyu As Boolean = False
        ' ControlKbn "1" on either side sets IsSiireZeigakuBunriSeikyu, which is read only at the
        ' end to decide whether the extended tekiyo text is kept.
        If Not KariSeikyuKbnData Is Nothing AndAlso KariSeikyuKbnData.ControlKbn = "1" _
            OrElse Not KashiSeikyuKbnData Is Nothing AndAlso KashiSeikyuKbnData.ControlKbn = "1" Then
            IsSiireZeigakuBunriSeikyu = True
        End If
        Dim IsZeigakuBunriSeikyu As Boolean = False
        ' ControlKbn "2" on either side sets IsZeigakuBunriSeikyu, the only flag that leads to the
        ' layout with the tax-exclusive amount shown.
        If Not KariSeikyuKbnData Is Nothing AndAlso KariSeikyuKbnData.ControlKbn = "2" _
            OrElse Not KashiSeikyuKbnData Is Nothing AndAlso KashiSeikyuKbnData.ControlKbn = "2" Then
            IsZeigakuBunriSeikyu = True
        End If
        Dim IsKamotsuKbn As Boolean = False
        ' Input kbn "2" takes priority: IsKariKashiKbn is evaluated only when neither side is "2",
        ' so the two flags are never both True.
        If _KariInputKbn.Equals("2") OrElse _KashiInputKbn.Equals("2") Then
            IsKamotsuKbn = True
        End If
        Dim IsKariKashiKbn As Boolean = False
        If Not IsKamotsuKbn Then
            If _KariInputKbn.Equals("1") OrElse _KashiInputKbn.Equals("1") Then
                IsKariKashiKbn = True
            End If
        End If
        ' When IsUseShohizei is False for the slip date of the row being edited, the tax field is
        ' locked whatever the kbn values are.
        If IsUseShohizei(GetDenpyoDate(isPre)) Then
            If IsKamotsuKbn OrElse IsKariKashiKbn OrElse IsZeigakuBunriSeikyu Then
                Dim IsKariKamotsu = KazeiKbnKamotsuList.Contains(NullReplace.NInt(_KariKazeiKbn))
                Dim IsKashiKamotsu = KazeiKbnKamotsuList.Contains(NullReplace.NInt(_KashiKazeiKbn))
                ' CStr(99D) yields "99". A kazei kbn of "99", or one found in KazeiKbnKamotsuList,
                ' on either side locks the tax field ahead of every other branch, even with a
                ' ControlKbn "2" seikyu.
                If IsKariKamotsu OrElse IsKashiKamotsu OrElse _KariKazeiKbn.Equals(CStr(99D)) OrElse _KashiKazeiKbn.Equals(CStr(99D)) Then
                    ' In the locked state the field is read-only, skipped by Tab and shows zero as
                    ' blank. The hint icon is removed, and the tax-exclusive amount is hidden with
                    ' its value cleared to DBNull.
                    _Shohizeigaku.ViewOnly = True
                    _Shohizeigaku.TabStop = False
                    _Shohizeigaku.DisplayFormat.Zero = String.Empty
                    _epdShohizeigaku.Clear()
                    _ZeinukiKingaku.Visible = False
                    _ZeinukiKingaku.DBValue = DBNull.Value
                ElseIf IsZeigakuBunriSeikyu AndAlso (IsKamotsuKbn OrElse IsKariKashiKbn) Then
                    _Shohizeigaku.ViewOnly = False
                    _Shohizeigaku.UseOverWrite = True
                    ' The previous-month row never gets a tab stop and Mode always does. Otherwise
                    ' the field is reachable by Tab only when its value was overwritten and
                    ' shohizeigaku is True.
                    _Shohizeigaku.TabStop = If(isPre, False, If(Me.Mode, True, If(_Shohizeigaku.IsOverWrite, Me.shohizeigaku, False)))
                    _Shohizeigaku.DisplayFormat.Zero = "0"
                    ' On the previous-month row the "entered manually" icon appears only if the
                    ' tax was overwritten. The current row in Mode gets "can be overwritten", and
                    ' every other case clears the icon.
                    If isPre AndAlso _Shohizeigaku.IsOverWrite Then
                        _epdShohizeigaku.SetError(_Shohizeigaku, "手入力しています。")
                        _epdShohizeigaku.SetIconAlignment(_Shohizeigaku, ErrorIconAlignment.TopLeft)
                        _epdShohizeigaku.SetIconPadding(_Shohizeigaku, -14)
                    ElseIf Not isPre AndAlso Me.Mode Then
                        _epdShohizeigaku.SetError(_Shohizeigaku, "上書き可能です。")
                        _epdShohizeigaku.SetIconAlignment(_Shohizeigaku, ErrorIconAlignment.TopLeft)
                        _epdShohizeigaku.SetIconPadding(_Shohizeigaku, -14)
                    Else
                        _epdShohizeigaku.Clear()
                    End If
                    _ZeinukiKingaku.Visible = True
                    ' With the tax-exclusive amount shown, the amount text is moved to the top of
                    ' its box with wider margins. The check after the branches restores bottom
                    ' alignment whenever the tax-exclusive editor ends up hidden.
                    _Kingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
                    _Kingaku.TextMargins = New GrapeCity.Win.Input.Margins(1, 1, 4, 1)
                ElseIf IsKariKashiKbn Then
                    ' IsOmitKbn is True only for the current row in Mode, and the omit flag is
                    ' then read from the first M_ZaiBasicInfo row. Otherwise it comes from
                    ' CurrentShiwakeDenpyo, which counts as not omitted when it is Nothing.
                    Dim IsOmitKbn As Boolean = If((Me.Mode AndAlso isPre = False), True, False)
                    If Not ((IsOmitKbn AndAlso basicInfoData.M_ZaiBasicInfo(0).ZeinukiOmitZeiShiwakeKbn) _
                            OrElse (Not IsOmitKbn AndAlso (Not Me.CurrentShiwakeDenpyo Is Nothing AndAlso Me.CurrentShiwakeDenpyo.IsZeigakuDenpyoOmit))) Then

                        ' Without the omit flag, input kbn "1" locks the tax field just as the
                        ' other locked cases do.
                        _Shohizeigaku.ViewOnly = True
                        _Shohizeigaku.TabStop = False
                        _Shohizeigaku.DisplayFormat.Zero = String.Empty
                        _epdShohizeigaku.Clear()

                        _ZeinukiKingaku.Visible = False
                        _ZeinukiKingaku.DBValue = DBNull.Value

                    Else

                        ' With the omit flag the tax is typed directly, since UseOverWrite is
                        ' False, and the tax-exclusive amount stays hidden. Here the
                        ' previous-month row shows the manual-input icon regardless of
                        ' IsOverWrite.
                        _Shohizeigaku.ViewOnly = False
                        _Shohizeigaku.UseOverWrite = False
                        _Shohizeigaku.TabStop = If(isPre, False, If(Me.Mode, True, Me.shohizeigaku))
                        _Shohizeigaku.DisplayFormat.Zero = "0"
                        If isPre Then
                            _epdShohizeigaku.SetError(_Shohizeigaku, "手入力しています。")
                            _epdShohizeigaku.SetIconAlignment(_Shohizeigaku, ErrorIconAlignment.TopLeft)
                            _epdShohizeigaku.SetIconPadding(_Shohizeigaku, -14)
                        Else
                            _epdShohizeigaku.Clear()
                        End If
                        _ZeinukiKingaku.Visible = False
                        _ZeinukiKingaku.DBValue = DBNull.Value

                    End If
                Else
                    ' Remaining cases are input kbn "2" without a ControlKbn "2" seikyu, or
                    ' ControlKbn "2" with neither input kbn "1" nor "2". The field behaves as in
                    ' the split branch but keeps the tax-exclusive amount hidden.
                    _Shohizeigaku.ViewOnly = False
                    _Shohizeigaku.UseOverWrite = True
                    _Shohizeigaku.TabStop = If(isPre, False, If(Me.Mode, True, If(_Shohizeigaku.IsOverWrite, Me.shohizeigaku, False)))
                    _Shohizeigaku.DisplayFormat.Zero = "0"
                    If isPre AndAlso _Shohizeigaku.IsOverWrite Then
                        _epdShohizeigaku.SetError(_Shohizeigaku, "手入力しています。")
                        _epdShohizeigaku.SetIconAlignment(_Shohizeigaku, ErrorIconAlignment.TopLeft)
                        _epdShohizeigaku.SetIconPadding(_Shohizeigaku, -14)
                    ElseIf Not isPre AndAlso Me.Mode Then
                        _epdShohizeigaku.SetError(_Shohizeigaku, "上書き可能です。")
                        _epdShohizeigaku.SetIconAlignment(_Shohizeigaku, ErrorIconAlignment.TopLeft)
                        _epdShohizeigaku.SetIconPadding(_Shohizeigaku, -14)
                    Else
                        _epdShohizeigaku.Clear()
                    End If
                    _ZeinukiKingaku.Visible = False
                    _ZeinukiKingaku.DBValue = DBNull.Value
                End If
            Else
                ' Neither input kbn "1" or "2" nor a ControlKbn "2" seikyu is present, so the
                ' field is locked.
                _Shohizeigaku.ViewOnly = True
                _Shohizeigaku.TabStop = False
                _Shohizeigaku.DisplayFormat.Zero = String.Empty
                _epdShohizeigaku.Clear()
                _ZeinukiKingaku.Visible = False
                _ZeinukiKingaku.DBValue = DBNull.Value
            End If
        Else
            _Shohizeigaku.ViewOnly = True
            _Shohizeigaku.TabStop = False
            _Shohizeigaku.DisplayFormat.Zero = String.Empty
            _epdShohizeigaku.Clear()
            _ZeinukiKingaku.Visible = False
            _ZeinukiKingaku.DBValue = DBNull.Value
        End If
        ' This one check undoes the top alignment of the split layout. The TextVAlign comparison
        ' skips resetting alignment and margins when the text is already bottom-aligned.
        If Not _ZeinukiKingaku.Visible AndAlso (_Kingaku.TextVAlign <> GrapeCity.Win.Input.AlignVertical.Bottom) Then
            _Kingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
            _Kingaku.TextMargins = New GrapeCity.Win.Input.Margins(1, 1, 1, 1)
        End If

        ' The extended tekiyo text is wiped on every call unless a ControlKbn "1" seikyu is
        ' present on either side, so switching away from such a seikyu discards what was typed.
        If Not IsSiireZeigakuBunriSeikyu Then
            _KakuchoTekiyo.Text = String.Empty
        End If
        ' Recalculation runs only after all editor states above are set, and isPre and
        ' isShohizeigakuEmptySet are passed through unchanged.
        If isCalc Then
            CalcShohizeigaku(isPre, isShohizeigakuEmptySet)
        End If
    End Sub
#End Region

    ''' <summary>
    ''' The members take the values 0 to 3 in declaration order, with Other as 0.
    ''' </summary>
    Protected Enum CodeUpdateKbn
        Other
        Kamoku
        Hojo
        Bumon
    End Enum

    ''' <summary>
    ''' Karikata is 0 and Kashikata is 1.
    ''' </summary>
    Private Enum KariKashiKbn
        Karikata
        Kashikata
    End Enum

    ''' <summary>
    ''' None is 0, Tokurei 1 and MenzeiShiire 2, following declaration order.
    ''' </summary>
    Protected Enum SeikyuControlKbn
        None
        Tokurei
        MenzeiShiire
    End Enum

    ''' <summary>
    ''' Input, Zeiritsu, Kazei and Seikyu are numbered 0 to 3 in that order.
    ''' </summary>
    Private Enum ShohizeiKbnDefaultDataType
        Input
        Zeiritsu
        Kazei
        Seikyu
    End Enum

    ''' <summary>
    ''' KarikataOnly is 0, KashikataOnly 1 and KariKashi 2.
    ''' </summary>
    Private Enum ShohizeiKbnDefaultMode
        KarikataOnly
        KashikataOnly
        KariKashi
    End Enum

    ''' <summary>
    ''' The 21 members run from 0 for DenpyoNumber to 20 for TokureiName. Inserting or reordering a
    ''' member shifts the value of every member after it.
    ''' </summary>
    Private Enum VerifyColumn
        DenpyoNumber
        DenpyoDateMonth
        DenpyoDateDay
        KariKamokuCode
        KariHojoCode
        KariBumonCode
        KariInputKbn
        KariZeiritsuKbn
        KariKazeiKbn
        KariSeikyuKbn
        KashiKamokuCode
        KashiHojoCode
        KashiBumonCode
        KashiInputKbn
        KashiZeiritsuKbn
        KashiKazeiKbn
        KashiSeikyuKbn
        Kingaku
        Shohizeigaku
        Tekiyo
        TokureiName
    End Enum

    ''' <summary>
    ''' ZeinukiRow is 0 and ZeigakuRow is 1.
    ''' </summary>
    Protected Enum ZeiBunriRow
        ZeinukiRow
        ZeigakuRow
    End Enum

End Class
