' Sets up the Kari and Kashi entry fields of a journal slip form and loads slip rows into them.
' SetShohizeiInputArea, SetReadOnlyInputArea and SetColorInputArea set the tax fields' enabled
' state, read-only state and background colors from the input mode, the tax/bumon/project switches
' and the first row of InputSetteiData. FixCopyAll copies fields marked "1" in that settings row
' from PreShiwakeDenpyo into the current entry. ShowInputAreaTannitsuDenpyo fills every field from
' one C_ZaiTannitsuInfoRow. In both copy paths an account code is written and refreshed before
' GetSelectRow is read, so the sub-account and bumon steps see the new account.
Imports GrapeCity.Win
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmZaiSwZaimu2InputBase
    Inherits frmZaiSwShiwakeInputBase

#Region "入力欄の表示設定"

    '消費税入力欄の使用可否を設定する
    Protected Sub SetShohizeiInputArea()

        ' Nothing is changed while FixKomokuKbn is True. Otherwise the eight tax fields on both
        ' sides are enabled or disabled together.
        If FixKomokuKbn = False Then
            If IsUseShohizei() Then
                uclKariInputKbn.Enabled = True
                uclKariZeiritsuKbn.Enabled = True
                uclKariKazeiKbn.Enabled = True
                uclKariSeikyuKbn.Enabled = True

                uclKashiInputKbn.Enabled = True
                uclKashiZeiritsuKbn.Enabled = True
                uclKashiKazeiKbn.Enabled = True
                uclKashiSeikyuKbn.Enabled = True
            Else
                uclKariInputKbn.Enabled = False
                uclKariZeiritsuKbn.Enabled = False
                uclKariKazeiKbn.Enabled = False
                uclKariSeikyuKbn.Enabled = False

                uclKashiInputKbn.Enabled = False
                uclKashiZeiritsuKbn.Enabled = False
                uclKashiKazeiKbn.Enabled = False
                uclKashiSeikyuKbn.Enabled = False

                ' Disabled tax fields are also emptied, so no tax value from a previous entry
                ' stays behind a field the user cannot reach.
                uclKariInputKbn.DBValue = DBNull.Value
                uclKariZeiritsuKbn.DBValue = DBNull.Value
                uclKariKazeiKbn.DBValue = DBNull.Value
                uclKariSeikyuKbn.DBValue = DBNull.Value

                uclKashiInputKbn.DBValue = DBNull.Value
                uclKashiZeiritsuKbn.DBValue = DBNull.Value
                uclKashiKazeiKbn.DBValue = DBNull.Value
                uclKashiSeikyuKbn.DBValue = DBNull.Value

                ' Only the two Seikyu fields are recolored here, using their own GetInputSettei
                ' value passed through GetSkipColor.
                uclKariSeikyuKbn.BackColor = GetSkipColor(GetInputSettei(uclKariSeikyuKbn))
                uclKashiSeikyuKbn.BackColor = GetSkipColor(GetInputSettei(uclKashiSeikyuKbn))

            End If
        End If

    End Sub

    '入力モードに応じて読み取り専用属性を設定する
    Protected Sub SetReadOnlyInputArea()

        '参照モードはReadOnlyをTrueにする
        Dim readonlyFlag As Boolean = False
        ' Only Reference mode locks the fields. Every other mode leaves them editable.
        If Me.CurrentInputAreaMode = InputAreaMode.Reference Then
            readonlyFlag = True
        Else
            readonlyFlag = False
        End If

        '伝票番号欄
        txtDenpyoNumber.ReadOnly = readonlyFlag

        '伝票日付欄
        txtDenpyoDateMonth.ReadOnly = readonlyFlag
        txtDenpyoDateDay.ReadOnly = readonlyFlag

        '内部取引区分欄
        If linNaibuTorihikiKbnBox.Enabled Then
            ' The check box is switched through Enabled rather than ReadOnly, and only while its
            ' surrounding box is enabled. A disabled box leaves the check box's state untouched.
            chkNaibuTorihikiKbn.Enabled = Not readonlyFlag
        End If

        '借方の勘定科目欄、補助科目欄の切り替え
        uclKariKamokuCode.ReadOnly = readonlyFlag

        '借方の補助科目欄の切り替え
        uclKariHojoCode.ReadOnly = readonlyFlag

        '貸方の勘定科目欄の切り替え
        uclKashiKamokuCode.ReadOnly = readonlyFlag

        '貸方の補助科目欄の切り替え
        uclKashiHojoCode.ReadOnly = readonlyFlag

        '部門を使用する場合
        If IsUseBumon() OrElse IsUseProject() Then
            ' The bumon fields are locked or unlocked when either bumon or project use is on,
            ' because both share these controls.
            uclKariBumonCode.ReadOnly = readonlyFlag
            uclKashiBumonCode.ReadOnly = readonlyFlag
        End If

        '消費税を使用する場合
        If IsUseShohizei() Then
            uclKariInputKbn.ReadOnly = readonlyFlag
            uclKariZeiritsuKbn.ReadOnly = readonlyFlag
            uclKariKazeiKbn.ReadOnly = readonlyFlag
            uclKariSeikyuKbn.ReadOnly = readonlyFlag
            uclKashiInputKbn.ReadOnly = readonlyFlag
            uclKashiZeiritsuKbn.ReadOnly = readonlyFlag
            uclKashiKazeiKbn.ReadOnly = readonlyFlag
            uclKashiSeikyuKbn.ReadOnly = readonlyFlag
        End If

        '金額欄
        txtKingaku.ReadOnly = readonlyFlag
        ' The tax amount field uses IsValueFreeze instead of ReadOnly.
        txtShohizeigaku.IsValueFreeze = readonlyFlag

        '摘要欄の入力設定を切り替え
        uclTekiyo.ReadOnly = readonlyFlag

        '付箋欄
        uclFusen.ReadOnly = readonlyFlag

        '確認マーク
        uclKakuninMark.ReadOnly = readonlyFlag

    End Sub

    '入力背景色を設定
    Protected Sub SetColorInputArea()
        ' Item(0) reads the first settings row, so at least one row must exist before this runs.
        Dim tanitsuData As ZaiInputSetteiData.M_ZaiInputSetteiRow = InputSetteiData.M_ZaiInputSettei.Item(0)

        If Me.CurrentInputAreaMode = InputAreaMode.Reference Then
            ' Only the slip number field gets ReadOnlyBackColor in Reference mode. The other
            ' fields keep their setting-based colors in both modes.
            txtDenpyoNumber.BackColor = ReadOnlyBackColor
        Else
            txtDenpyoNumber.BackColor = GetSkipColor(tanitsuData.TanitsuDenpyoNumberInputSettei)
        End If

        txtDenpyoDateMonth.BackColor = GetSkipColor(tanitsuData.TanitsuMonthInputSettei)
        txtDenpyoDateDay.BackColor = GetSkipColor(tanitsuData.TanitsuDayInputSettei)

        '内部取引区分欄
        If linNaibuTorihikiKbnBox.Enabled Then
            ' The outer box and the check box both take the same NaibuTorihiki setting, so they
            ' share one color.
            linNaibuTorihikiKbnBox.BackColor = GetSkipColor(tanitsuData.TanitsuNaibuTorihikiInputSettei)
            chkNaibuTorihikiKbn.BackColor = GetSkipColor(tanitsuData.TanitsuNaibuTorihikiInputSettei)

        End If

        '借方の勘定科目欄、補助科目欄の切り替え
        uclKariKamokuCode.BackColor = GetSkipColor(tanitsuData.TanitsuKariKamokuInputSettei)
        uclKariHojoCode.BackColor = GetSkipColor(tanitsuData.TanitsuKariHojoInputSettei)

        '貸方の勘定科目欄の切り替え
        uclKashiKamokuCode.BackColor = GetSkipColor(tanitsuData.TanitsuKashiKamokuInputSettei)

        '貸方の補助科目欄の切り替え
        uclKashiHojoCode.BackColor = GetSkipColor(tanitsuData.TanitsuKashiHojoInputSettei)

        If IsUseBumon() OrElse IsUseProject() Then
            uclKariBumonCode.BackColor = GetSkipColor(tanitsuData.TanitsuKariBumonInputSettei)
            uclKashiBumonCode.BackColor = GetSkipColor(tanitsuData.TanitsuKashiBumonInputSettei)
        End If

        '消費税を使用する場合
        If IsUseShohizei() Then
            uclKariInputKbn.BackColor = GetSkipColor(tanitsuData.TanitsuKariInputKbnInputSettei)
            uclKariZeiritsuKbn.BackColor = GetSkipColor(tanitsuData.TanitsuKariZeiritsuKbnInputSettei)
            uclKariKazeiKbn.BackColor = GetSkipColor(tanitsuData.TanitsuKariKazeiKbnInputSettei)
            uclKariSeikyuKbn.BackColor = GetSkipColor(tanitsuData.TanitsuKariSeikyuKbnInputSettei)
            uclKashiInputKbn.BackColor = GetSkipColor(tanitsuData.TanitsuKashiInputKbnInputSettei)
            uclKashiZeiritsuKbn.BackColor = GetSkipColor(tanitsuData.TanitsuKashiZeiritsuKbnInputSettei)
            uclKashiKazeiKbn.BackColor = GetSkipColor(tanitsuData.TanitsuKashiKazeiKbnInputSettei)
            uclKashiSeikyuKbn.BackColor = GetSkipColor(tanitsuData.TanitsuKashiSeikyuKbnInputSettei)
        End If


        '摘要欄の入力設定を切り替え
        uclTekiyo.BackColor = GetSkipColor(tanitsuData.TanitsuTekiyoInputSettei)

        '付箋欄
        uclFusen.BackColor = GetSkipColor(tanitsuData.TanitsuFusenInputSettei)

        '確認マーク
        uclKakuninMark.BackColor = GetSkipColor(tanitsuData.TanitsuKakuninMarkInputSettei)

        ' These calls run after the setting-based colors above, so on the two Seikyu fields
        ' whatever they set is the color that remains.
        SetSeikyuKbnBackColor(Me.uclKariSeikyuKbn, "")
        SetSeikyuKbnBackColor(Me.uclKashiSeikyuKbn, "")

        tanitsuData = Nothing

    End Sub

    ''' <summary>
    ''' Setting "1" or "2" gives FocusLostBackColor. Any other value, including an empty string,
    ''' gives formBackColor when isFormColorChange is True, and SystemColors.Window otherwise. For
    ''' example, "2" gives FocusLostBackColor, and "0" with isFormColorChange False gives Window.
    ''' </summary>
    Protected Function GetSkipColor(ByVal inputSettei As String) As Drawing.Color
        If inputSettei = "1" OrElse inputSettei = "2" Then
            Return FocusLostBackColor
        Else
            If Me.isFormColorChange = True Then
                Return Me.formBackColor
            Else
                Return SystemColors.Window
            End If
        End If
    End Function

#End Region

#Region "参照モード　単一伝票"

    ''' <summary>
    ''' Nothing converted to Boolean is False, so this base version always reports False unless a
    ''' derived form overrides it.
    ''' </summary>
    Protected Overridable Function IsReferenceDenpyo(ByVal rowTannitsu As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow) As Boolean
        Return Nothing
    End Function

    '指定された伝票行の内容を入力欄に表示
    Protected Overridable Sub ShowInputAreaByIndex(ByVal index As Integer, Optional ByVal isInsertMode As Boolean = False, Optional ByVal isCloseReciptImage As Boolean = True, Optional ByVal isInyoSkip As Boolean = False)

    End Sub

    Protected Sub FixCopyAll()
        ' Nothing is copied when the view is empty or the current slip is the first one (index 0),
        ' since there is no earlier slip to copy from.
        If ShiwakeDataView.Count.Equals(0) Then
            Return
        End If

        If CurrentDenpyoIndex = 0 Then
            Return
        End If

        ' PreShiwakeDenpyo can still be Nothing past the index check, so this guard is needed as
        ' well.
        Dim preDenpyo As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = PreShiwakeDenpyo
        If preDenpyo Is Nothing Then
            Return
        End If
        ' Each field below is copied only when its setting in this row is exactly "1". A setting
        ' of "2" only affects color in GetSkipColor and copies nothing.
        Dim tanitsuData As ZaiInputSetteiData.M_ZaiInputSetteiRow = InputSetteiData.M_ZaiInputSettei.Item(0)

        '伝票日付（月）
        If tanitsuData.TanitsuMonthInputSettei.Equals("1") Then
            txtDenpyoDateMonth.DBValue = preDenpyo.NDenpyoMonth
            ' A copied month whose calculated value is 13 also sets the Kessan marker to "決". Any
            ' other month leaves the marker as it is.
            If txtDenpyoDateMonth.CalculateValue = 13 Then
                txtKessanKbn.Text = "決"
            End If
        End If

        '伝票日付（日）
        If tanitsuData.TanitsuDayInputSettei.Equals("1") Then
            txtDenpyoDateDay.DBValue = preDenpyo.NDenpyoDay
        End If

        '内部取引区分欄
        If tanitsuData.TanitsuNaibuTorihikiInputSettei.Equals("1") Then
            chkNaibuTorihikiKbn.Checked = preDenpyo.NaibuTorihikiKbn
        End If

        '借方の勘定科目欄、補助科目欄の切り替え
        If tanitsuData.TanitsuKariKamokuInputSettei.Equals("1") Then
            ' The account is written and then refreshed, so the GetSelectRow call below reads the
            ' copied account's master row.
            uclKariKamokuCode.DBValue = preDenpyo.NKariKamokuCode
            RefleshLinkByKariKamoku(True)
        End If

        Dim uclCtrl As Control

        ' This reads whatever account is in the field at this point, whether it was just copied or
        ' already there. Sub-account and bumon copying depend on that account's flags.
        Dim kariSelectMaster As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = uclKariKamokuCode.GetSelectRow()
        If (kariSelectMaster IsNot Nothing) Then
            If kariSelectMaster.HojoShiyoKbn Then
                If tanitsuData.TanitsuKariHojoInputSettei.Equals("1") Then
                    uclKariHojoCode.DBValue = preDenpyo.NKariHojoCode
                    uclCtrl = GetFirstTenyuryokuControl()
                    ' The second argument is False when the first entry control is a header field
                    ' or the Kari account field, and True otherwise.
                    If uclCtrl Is txtDenpyoNumber OrElse uclCtrl Is txtDenpyoDateMonth _
                    OrElse uclCtrl Is txtDenpyoDateDay OrElse uclCtrl Is chkNaibuTorihikiKbn _
                    OrElse uclCtrl Is uclKariKamokuCode Then
                        RefleshLinkByKariHojo(True, False)
                    Else
                        RefleshLinkByKariHojo(True, True)
                    End If
                End If
            End If
        End If

        If kariSelectMaster IsNot Nothing Then
            If kariSelectMaster.BumonShiyoKbn OrElse kariSelectMaster.ProjectShiyoKbn Then
                If tanitsuData.TanitsuKariBumonInputSettei.Equals("1") Then
                    ' Bumon is copied through the slip's Kari account internal ID along with its
                    ' code. The tax division is then recomputed for the Kari side (False).
                    CopyBumonCode(uclKariBumonCode, preDenpyo.KariKamokuNaibuID, preDenpyo.NKariBumonCode)
                    SetShohizeiKbn(False, CodeUpdateKbn.Bumon)
                End If
            End If
        End If
        kariSelectMaster = Nothing

        '貸方の勘定科目欄の切り替え
        If tanitsuData.TanitsuKashiKamokuInputSettei.Equals("1") Then
            ' The Kashi side repeats the Kari steps. Its account must be written and refreshed
            ' before its master row is read.
            uclKashiKamokuCode.DBValue = preDenpyo.NKashiKamokuCode
            RefleshLinkByKashiKamoku(True)
        End If

        '貸方の補助科目欄の切り替え
        Dim kashiSelectMaster As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = uclKashiKamokuCode.GetSelectRow()
        If kashiSelectMaster IsNot Nothing Then
            If kashiSelectMaster.HojoShiyoKbn Then
                If tanitsuData.TanitsuKashiHojoInputSettei.Equals("1") Then
                    uclKashiHojoCode.DBValue = preDenpyo.NKashiHojoCode

                    uclCtrl = GetFirstTenyuryokuControl()
                    ' The list of controls giving False is longer here: it covers the header
                    ' fields, all Kari fields and the Kashi account field.
                    If uclCtrl Is txtDenpyoNumber OrElse uclCtrl Is txtDenpyoDateMonth _
                    OrElse uclCtrl Is txtDenpyoDateDay OrElse uclCtrl Is chkNaibuTorihikiKbn _
                    OrElse uclCtrl Is uclKariKamokuCode OrElse uclCtrl Is uclKariHojoCode _
                    OrElse uclCtrl Is uclKariBumonCode OrElse uclCtrl Is uclKariInputKbn _
                    OrElse uclCtrl Is uclKariZeiritsuKbn OrElse uclCtrl Is uclKariKazeiKbn _
                    OrElse uclCtrl Is uclKariSeikyuKbn _
                    OrElse uclCtrl Is uclKashiKamokuCode Then
                        RefleshLinkByKashiHojo(True, False)
                    Else
                        RefleshLinkByKashiHojo(True, True)
                    End If
                End If
            End If
        End If

        If kashiSelectMaster IsNot Nothing Then
            If kashiSelectMaster.BumonShiyoKbn OrElse kashiSelectMaster.ProjectShiyoKbn Then
                If tanitsuData.TanitsuKashiBumonInputSettei.Equals("1") Then
                    CopyBumonCode(uclKashiBumonCode, preDenpyo.KashiKamokuNaibuID, preDenpyo.NKashiBumonCode)
                    ' Passing True recomputes the tax division for the Kashi side after the copied
                    ' bumon.
                    SetShohizeiKbn(True, CodeUpdateKbn.Bumon)
                End If
            End If
        End If
        kashiSelectMaster = Nothing


        '摘要欄
        If tanitsuData.TanitsuTekiyoInputSettei.Equals("1") Then
            ' The tekiyo is copied as stored. Unlike ShowInputAreaTannitsuDenpyo, its furigana is
            ' not cleared here.
            uclTekiyo.DBValue = preDenpyo.NTekiyo

        End If
        tanitsuData = Nothing
    End Sub

    '単一伝票の内容を入力欄に表示
    Protected Overrides Sub ShowInputAreaTannitsuDenpyo(ByVal rowTannitsuInfo As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)

        ' Error marks and tax tab-stop settings from the previous slip are cleared before any
        ' field is filled.
        Call ClearErrorInputArea(True)

        '消費税関連のタブストップ設定の初期化
        Call ClearShohizeiTabStopKbn()

        ' A deleted slip shows its delete marker on red. Otherwise the marker uses the read-only
        ' color.
        If rowTannitsuInfo.DeleteKbn = True Then
            txtDeleteKbn.BackColor = Color.Red
        Else
            txtDeleteKbn.BackColor = ReadOnlyBackColor
        End If
        txtDeleteKbn.DBValue = rowTannitsuInfo.NDeleteKbnName

        txtKessanKbn.Text = rowTannitsuInfo.KessanKbnName
        '伝票番号
        txtDenpyoNumber.DBValue = rowTannitsuInfo.NDenpyoNumber

        '伝票日付（月） 
        txtDenpyoDateMonth.DBValue = rowTannitsuInfo.NDenpyoMonth

        '伝票日付（日）
        txtDenpyoDateDay.DBValue = rowTannitsuInfo.NDenpyoDay

        '内部取引区分
        chkNaibuTorihikiKbn.Checked = rowTannitsuInfo.NaibuTorihikiKbn

        If Me.CurrentInputAreaMode = InputAreaMode.Reference Then
            ' The lock icon is the first image of LockImageList in Reference mode and is cleared
            ' in every other mode.
            linLockIcon.BackgroundImage = LockImageList.Images(0)
        Else
            linLockIcon.BackgroundImage = Nothing
        End If

        '会計年月をValidDateにセットする。
        Dim dtDenpyoDate As Date = GetDenpyoDateNenGappi()
        ' 1900/1/1 is treated as "no slip date". In that case ValidDate falls back to the month
        ' selector when it is visible, or otherwise to the month computed from KiKbn, ToTsuki and
        ' ShiwakeInputStartMonth.
        If dtDenpyoDate <> Date.Parse("1900/1/1") Then
            ValidDate = dtDenpyoDate
        Else
            If Me.GetsujiSelector1.Visible = True Then
                ValidDate = GetGetsujiSelectorToDate()
            Else
                ValidDate = TsukisuCalcGW.GetTsukiToDateDBLess(UserContext, KiKbn, ToTsuki, ShiwakeInputStartMonth)
            End If
        End If

        '借方の勘定科目欄、補助科目欄の切り替え
        uclKariKamokuCode.DBValue = rowTannitsuInfo.NKariKamokuCode
        ' Both accounts are set and refreshed with False before the sub-account step, because that
        ' step reads each account's master row.
        RefleshLinkByKariKamoku(False)

        '貸方の勘定科目欄の切り替え
        uclKashiKamokuCode.DBValue = rowTannitsuInfo.NKashiKamokuCode
        RefleshLinkByKashiKamoku(False)

        '補助科目欄の切り替え
        Dim kariSelectMaster As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = uclKariKamokuCode.GetSelectRow()
        If kariSelectMaster IsNot Nothing AndAlso kariSelectMaster.HojoShiyoKbn Then
            ' The sub-account is restored through its internal ID rather than its code, and only
            ' when the account uses sub-accounts. Otherwise the field is emptied.
            uclKariHojoCode.SetNaibuIDDBValue(rowTannitsuInfo.KariHojoNaibuID)
            RefleshLinkByKariHojo(False, True)
        Else
            uclKariHojoCode.DBValue = DBNull.Value
        End If

        '貸方の補助科目欄の切り替え
        Dim kashiSelectMaster As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = uclKashiKamokuCode.GetSelectRow()
        If kashiSelectMaster IsNot Nothing AndAlso kashiSelectMaster.HojoShiyoKbn Then
            uclKashiHojoCode.SetNaibuIDDBValue(rowTannitsuInfo.KashiHojoNaibuID)
            RefleshLinkByKashiHojo(False, True)
        Else
            uclKashiHojoCode.DBValue = DBNull.Value
        End If

        ' The bumon fields are filled only when bumon or project use is on. Otherwise they keep
        ' their current values.
        If IsUseBumon() OrElse IsUseProject() Then
            uclKariBumonCode.DBValue = rowTannitsuInfo.NKariBumonCode
            uclKashiBumonCode.DBValue = rowTannitsuInfo.NKashiBumonCode
        End If

        '消費税を使用する場合
        Dim denpyoDate As Date
        ' Tax use is judged by the slip's own date. When that date is null, ValidDate is used
        ' instead, which is why ValidDate is set above.
        If Not rowTannitsuInfo.IsDenpyoDateNull Then
            denpyoDate = rowTannitsuInfo.DenpyoDate
        Else
            denpyoDate = Me.ValidDate
        End If

        Dim useShohizei As Boolean = IsUseShohizei(denpyoDate)
        If useShohizei Then
            uclKariInputKbn.DBValue = rowTannitsuInfo.NKariInputKbn
            uclKariKazeiKbn.DBValue = rowTannitsuInfo.NKariKazeiKbn
            uclKariSeikyuKbn.DBValue = rowTannitsuInfo.NKariSeikyuKbn

            uclKashiInputKbn.DBValue = rowTannitsuInfo.NKashiInputKbn
            uclKashiKazeiKbn.DBValue = rowTannitsuInfo.NKashiKazeiKbn
            uclKashiSeikyuKbn.DBValue = rowTannitsuInfo.NKashiSeikyuKbn

            ' When JishoInyoKbn is set, both rate divisions go through ReplaceZeiritsuKbn before
            ' being shown. Otherwise the stored values are shown directly.
            If JishoInyoKbn Then
                uclKariZeiritsuKbn.DBValue = ReplaceZeiritsuKbn(rowTannitsuInfo.NKariZeiritsuKbn)
                uclKashiZeiritsuKbn.DBValue = ReplaceZeiritsuKbn(rowTannitsuInfo.NKashiZeiritsuKbn)
            Else
                uclKariZeiritsuKbn.DBValue = rowTannitsuInfo.NKariZeiritsuKbn
                uclKashiZeiritsuKbn.DBValue = rowTannitsuInfo.NKashiZeiritsuKbn
            End If


        End If

        ' Under NotShowButZeinuki, with Kingaku 1000 and ShohizeiKingaku 100: if either side's
        ' InputKbn is "1", the amount shows 1100 and the tax-excluded field shows 1000. Otherwise
        ' the amount shows the stored value and the tax-excluded field shows 900.
        If CheckSeikyuKbnControlKbn(SeikyuControlKbn.NotShowButZeinuki) Then
            '未表示・税抜
            '借方・貸方いづれかの仕入区分が1〔課税仕入(内税)〕の場合
            If rowTannitsuInfo.KariInputKbn = "1" OrElse rowTannitsuInfo.KashiInputKbn = "1" Then
                '金額の欄に DBから取り出した金額と消費税額の合計を表示する    
                txtKingaku.DBValue = rowTannitsuInfo.Kingaku + rowTannitsuInfo.ShohizeiKingaku

                '税抜き金額の欄に DBから取り出した金額をセットする    
                txtZeinukiKingaku.DBValue = rowTannitsuInfo.Kingaku
            Else
                '金額の欄に DBから取り出した金額を表示する
                txtKingaku.DBValue = rowTannitsuInfo.NKingaku
                '税抜き金額の欄に DBから取り出した金額と消費税額の差額をセットする  　　
                txtZeinukiKingaku.DBValue = rowTannitsuInfo.Kingaku - rowTannitsuInfo.ShohizeiKingaku
            End If
        Else
            '金額の欄に DBから取り出した金額を表示する
            txtKingaku.DBValue = rowTannitsuInfo.NKingaku
        End If

        '消費税額・消費税区分
        If useShohizei Then
            ' The overwrite flag is restored from the row, so a manually changed tax amount stays
            ' marked. KingakuAreaControl(True) then lays out the amount area.
            txtShohizeiKbn.DBValue = rowTannitsuInfo.NShohizeiTorihikiKbn
            txtShohizeigaku.DBValue = rowTannitsuInfo.NShohizeiKingaku
            txtShohizeigaku.IsOverWrite = rowTannitsuInfo.IsZeigakuOverWrite
            KingakuAreaControl(True)
        Else
            ' Without tax use, the tax fields are emptied, made view-only and taken out of the tab
            ' order, and the tax-excluded field is hidden.
            txtShohizeiKbn.DBValue = DBNull.Value
            txtShohizeigaku.DBValue = DBNull.Value
            txtShohizeigaku.IsOverWrite = False
            txtShohizeigaku.ViewOnly = True
            txtShohizeigaku.TabStop = False
            txtZeinukiKingaku.Visible = False
            txtZeinukiKingaku.DBValue = DBNull.Value

            ' The amount text is set to vertical center with 1-pixel margins only when it is not
            ' already centered.
            If Me.txtKingaku.TextVAlign <> Input.AlignVertical.Middle Then
                Me.txtKingaku.TextVAlign = Input.AlignVertical.Middle
                Me.txtKingaku.TextMargins = New Input.Margins(1, 1, 1, 1)
            End If
            txtKakuchoTekiyo.Text = ""
        End If

        '摘要欄
        uclTekiyo.DBValue = rowTannitsuInfo.NTekiyo
        ' Furigana from an earlier entry is cleared so it does not stay with the newly loaded
        ' tekiyo.
        uclTekiyo.ClearFurigana()
        txtKakuchoTekiyo.DBValue = rowTannitsuInfo.NTokureiName


        SetAdditionalInfoControl(rowTannitsuInfo.SerialNumber, lblAdditionalInfoInput)

        '付箋欄
        uclFusen.ClipNoteTitleText = rowTannitsuInfo.FusenTitle
        uclFusen.ClipNoteText = rowTannitsuInfo.FusenText
        ' A null color division falls back to BLACK. Otherwise the stored value is cast through
        ' Integer to ClipNoteColorType.
        If rowTannitsuInfo.IsFusenColorKbnNull Then
            uclFusen.ClipNoteColorType = ClipNoteColorType.BLACK
        Else
            uclFusen.ClipNoteColorType = CType(CInt(rowTannitsuInfo.FusenColorKbn), ClipNoteColorType)
        End If

        '確認マーク
        uclKakuninMark.SetKakuninMarkNaibuID(rowTannitsuInfo.KakuninMarkNaibuID)

        ' The tax guide is rebuilt only while it is the active guide and its date no longer
        ' matches the ValidDate set above.
        If Me.CurrentImplantGuide Is Me.ShohizeiGuide Then
            If ShohizeiGuide.ShowGuideValidDate <> Me.ValidDate Then
                ShohizeiGuide.ReBuildGuide()
            End If
        End If

    End Sub

#End Region

End Class
