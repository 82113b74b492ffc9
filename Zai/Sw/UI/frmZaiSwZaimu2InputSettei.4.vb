' Keeps preview label colors in step with radio-button choices and moves those choices into a
' typed settings row for change detection. Each CheckedChanged handler recolors one preview label
' according to whether its option 0 is checked. SetInputSetteiData writes every option group into
' row 0 of InputSetteiData as code strings. IsChangedInputSetteiData then compares that row field
' by field with row 0 of m_DataHolder.ZaiInputSettei, so SetInputSetteiData must run first for the
' comparison to reflect the current controls.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Partial Public Class frmZaiSwZaimu2InputSettei
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region " Private メソッド（画面制御 / イベントハンドラ） "

    ''' <summary>
    ''' CheckedChanged fires both when the option becomes checked and when it becomes unchecked, so
    ''' the label follows the option both ways. With option 0 checked the label gets
    ''' SystemColors.Window; otherwise it gets the tinted color from GetBackColorOfInput.
    ''' </summary>
    Private Sub optTanitsuKariInputKbnInputSettei0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optTanitsuKariInputKbnInputSettei0.CheckedChanged
        Try
            lblInputKariInputKbn.BackColor = GetBackColorOfInput(optTanitsuKariInputKbnInputSettei0.Checked)
        Catch ex As Exception
            ' Every handler in this region catches its own exceptions and shows them in a message
            ' box, so a coloring failure is reported without escaping the event and does not undo
            ' the option change itself.
            UIUtil.ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub optTanitsuKariZeiritsuKbnInputSettei0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optTanitsuKariZeiritsuKbnInputSettei0.CheckedChanged
        Try
            lblInputKariZeiritsuKbn.BackColor = GetBackColorOfInput(optTanitsuKariZeiritsuKbnInputSettei0.Checked)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub optTanitsuKariKazeiKbnInputSettei0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optTanitsuKariKazeiKbnInputSettei0.CheckedChanged
        Try
            lblInputKariKazeiKbn.BackColor = GetBackColorOfInput(optTanitsuKariKazeiKbnInputSettei0.Checked)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub optTanitsuKariSeikyuKbnInputSettei0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optTanitsuKariSeikyuKbnInputSettei0.CheckedChanged
        Try
            lblInputKariSeikyuKbn.BackColor = GetBackColorOfInput(optTanitsuKariSeikyuKbnInputSettei0.Checked)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub optTanitsuKashiInputKbnInputSettei0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optTanitsuKashiInputKbnInputSettei0.CheckedChanged
        Try
            lblInputKashiInputKbn.BackColor = GetBackColorOfInput(optTanitsuKashiInputKbnInputSettei0.Checked)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub optTanitsuKashiZeiritsuKbnInputSettei0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optTanitsuKashiZeiritsuKbnInputSettei0.CheckedChanged
        Try
            lblInputKashiZeiritsuKbn.BackColor = GetBackColorOfInput(optTanitsuKashiZeiritsuKbnInputSettei0.Checked)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub optTanitsuKashiKazeiKbnInputSettei0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optTanitsuKashiKazeiKbnInputSettei0.CheckedChanged
        Try
            lblInputKashiKazeiKbn.BackColor = GetBackColorOfInput(optTanitsuKashiKazeiKbnInputSettei0.Checked)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub optTanitsuKashiSeikyuKbnInputSettei0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optTanitsuKashiSeikyuKbnInputSettei0.CheckedChanged
        Try
            lblInputKashiSeikyuKbn.BackColor = GetBackColorOfInput(optTanitsuKashiSeikyuKbnInputSettei0.Checked)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub optTanitsuNaibuTorihikiInputSettei0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optTanitsuNaibuTorihikiInputSettei0.CheckedChanged
        Try
            lblInputNaibuTorihikiKbn.BackColor = GetBackColorOfInput(optTanitsuNaibuTorihikiInputSettei0.Checked)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub optTanitsuKakuchoTekiyoInputSettei0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optTanitsuKakuchoTekiyoInputSettei0.CheckedChanged
        Try
            ' Unlike the other handlers, this one uses GetBackColorOfKassei. When option 0 is
            ' unchecked the label turns SystemColors.Control instead of the tinted input color.
            lblInputKakuchoTekiyo.BackColor = GetBackColorOfKassei(optTanitsuKakuchoTekiyoInputSettei0.Checked)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub optTanitsuFusenInputSettei0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optTanitsuFusenInputSettei0.CheckedChanged
        Try
            lblInputFusen.BackColor = GetBackColorOfInput(optTanitsuFusenInputSettei0.Checked)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub optTanitsuKakuninMarkInputSettei0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optTanitsuKakuninMarkInputSettei0.CheckedChanged
        Try
            lblInputKakuninMark.BackColor = GetBackColorOfInput(optTanitsuKakuninMarkInputSettei0.Checked)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " Private メソッド（データ制御） "

    ''' <summary>
    ''' Returns SystemColors.Window for True and a fixed custom color for False. IIf evaluates both
    ''' branches and returns Object, so the result has to be converted back to Color with CType.
    ''' </summary>
    Private Function GetBackColorOfInput(ByVal optButton As Boolean) As Color
        Return CType(IIf(optButton, SystemColors.Window, Color.FromArgb(226, 244, 246)), Color)
    End Function

    ''' <summary>
    ''' Same shape as GetBackColorOfInput, but the False case falls back to SystemColors.Control.
    ''' </summary>
    Private Function GetBackColorOfKassei(ByVal optButton As Boolean) As Color
        Return CType(IIf(optButton, SystemColors.Window, SystemColors.Control), Color)
    End Function

    ''' <summary>
    ''' Copies the radio-button choices into row 0 of InputSetteiData as code strings. Option 0
    ''' always maps to "0", except in the KakuchoTekiyo group, which is inverted. The other option
    ''' maps to "1" or "2" depending on the group. Fields guarded by a disabled panel or group box
    ''' are not written, so they keep whatever the row already held.
    ''' </summary>
    Private Sub SetInputSetteiData()
        ' Rows(0) throws if M_ZaiInputSettei has no rows, so the table must already contain a row
        ' before this runs.
        Dim RowInputSettei As ZaiInputSetteiData.M_ZaiInputSetteiRow = CType(InputSetteiData.M_ZaiInputSettei.Rows(0), ZaiInputSetteiData.M_ZaiInputSetteiRow)

        '単一項目値設定
        RowInputSettei.TanitsuDenpyoNumberInputSettei = CType(IIf(optTanitsuDenpyoNumberInputSettei0.Checked, "0", "1"), String)
        ' For example, with optTanitsuMonthInputSettei0 checked the field becomes "0"; with it
        ' unchecked it becomes "1", whichever other option is selected.
        RowInputSettei.TanitsuMonthInputSettei = CType(IIf(optTanitsuMonthInputSettei0.Checked, "0", "1"), String)
        RowInputSettei.TanitsuDayInputSettei = CType(IIf(optTanitsuDayInputSettei0.Checked, "0", "1"), String)
        RowInputSettei.TanitsuKariKamokuInputSettei = CType(IIf(optTanitsuKariKamokuInputSettei0.Checked, "0", "1"), String)
        RowInputSettei.TanitsuKariHojoInputSettei = CType(IIf(optTanitsuKariHojoInputSettei0.Checked, "0", "1"), String)
        ' Written only while the panel is enabled. Otherwise the stored value is left alone, so
        ' the hidden option's state neither resets nor overwrites it.
        If pnlTanitsuKariBumonInputSettei.Enabled = True Then
            RowInputSettei.TanitsuKariBumonInputSettei = CType(IIf(optTanitsuKariBumonInputSettei0.Checked, "0", "1"), String)
        End If
        RowInputSettei.TanitsuKashiKamokuInputSettei = CType(IIf(optTanitsuKashiKamokuInputSettei0.Checked, "0", "1"), String)
        RowInputSettei.TanitsuKashiHojoInputSettei = CType(IIf(optTanitsuKashiHojoInputSettei0.Checked, "0", "1"), String)
        If pnlTanitsuKashiBumonInputSettei.Enabled = True Then
            RowInputSettei.TanitsuKashiBumonInputSettei = CType(IIf(optTanitsuKashiBumonInputSettei0.Checked, "0", "1"), String)
        End If

        '2014.08.29 修正 ST-141 start
        If optTanitsuTekiyoInputSettei0.Checked = True Then
            ' This group has three options, mapped to "0", "1" and "2". If none of them is
            ' checked, the field keeps its previous value instead of falling back to a default.
            RowInputSettei.TanitsuTekiyoInputSettei = "0"
        ElseIf optTanitsuTekiyoInputSettei1.Checked = True Then
            RowInputSettei.TanitsuTekiyoInputSettei = "1"
        ElseIf optTanitsuTekiyoInputSettei2.Checked = True Then
            RowInputSettei.TanitsuTekiyoInputSettei = "2"
        End If
        '2014.08.29 修正 ST-141 end

        If gpbKariSyohizeiKbn.Enabled = True Then
            ' In the two group-box blocks the non-zero choice is stored as "2", not "1". For
            ' example, with optTanitsuKariInputKbnInputSettei0 unchecked the field becomes "2".
            ' Each block is skipped while its group box is disabled, which leaves its four fields
            ' unchanged.
            RowInputSettei.TanitsuKariInputKbnInputSettei = CType(IIf(optTanitsuKariInputKbnInputSettei0.Checked, "0", "2"), String)
            RowInputSettei.TanitsuKariKazeiKbnInputSettei = CType(IIf(optTanitsuKariKazeiKbnInputSettei0.Checked, "0", "2"), String)
            RowInputSettei.TanitsuKariZeiritsuKbnInputSettei = CType(IIf(optTanitsuKariZeiritsuKbnInputSettei0.Checked, "0", "2"), String)
            RowInputSettei.TanitsuKariSeikyuKbnInputSettei = CType(IIf(optTanitsuKariSeikyuKbnInputSettei0.Checked, "0", "2"), String)
        End If
        If gpbKashiSyohizeiKbn.Enabled = True Then
            RowInputSettei.TanitsuKashiInputKbnInputSettei = CType(IIf(optTanitsuKashiInputKbnInputSettei0.Checked, "0", "2"), String)
            RowInputSettei.TanitsuKashiKazeiKbnInputSettei = CType(IIf(optTanitsuKashiKazeiKbnInputSettei0.Checked, "0", "2"), String)
            RowInputSettei.TanitsuKashiZeiritsuKbnInputSettei = CType(IIf(optTanitsuKashiZeiritsuKbnInputSettei0.Checked, "0", "2"), String)
            RowInputSettei.TanitsuKashiSeikyuKbnInputSettei = CType(IIf(optTanitsuKashiSeikyuKbnInputSettei0.Checked, "0", "2"), String)
        End If
        ' These four fields are written regardless of any enabled state. NaibuTorihiki, Fusen and
        ' KakuninMark also use "2" for the non-zero choice.
        RowInputSettei.TanitsuNaibuTorihikiInputSettei = CType(IIf(optTanitsuNaibuTorihikiInputSettei0.Checked, "0", "2"), String)
        ' Inverted mapping: option 0 checked stores "1" and unchecked stores "0", the reverse of
        ' every other group in this method.
        RowInputSettei.TanitsuKakuchoTekiyoInputSettei = CType(IIf(optTanitsuKakuchoTekiyoInputSettei0.Checked, "1", "0"), String)
        RowInputSettei.TanitsuFusenInputSettei = CType(IIf(optTanitsuFusenInputSettei0.Checked, "0", "2"), String)
        RowInputSettei.TanitsuKakuninMarkInputSettei = CType(IIf(optTanitsuKakuninMarkInputSettei0.Checked, "0", "2"), String)
    End Sub

    ''' <summary>
    ''' Returns True when any of the compared fields in the form-side row differs from the baseline
    ''' row, and False when all of them match. Both rows are read at index 0, so each table must
    ''' hold at least one row.
    ''' </summary>
    Private Function IsChangedInputSetteiData() As Boolean
        Dim IsChangedData As Boolean = True

        ' m_DataHolder.ZaiInputSettei supplies the baseline. InputSetteiData holds whatever
        ' SetInputSetteiData last wrote from the controls, plus any values it skipped because
        ' their controls were disabled.
        Dim DBRowInputSettei As ZaiInputSetteiData.M_ZaiInputSetteiRow = CType(m_DataHolder.ZaiInputSettei.M_ZaiInputSettei.Rows(0), ZaiInputSetteiData.M_ZaiInputSetteiRow)
        Dim FormRowInputSettei As ZaiInputSetteiData.M_ZaiInputSetteiRow = CType(InputSetteiData.M_ZaiInputSettei.Rows(0), ZaiInputSetteiData.M_ZaiInputSetteiRow)

        IsChangedData = False

        ' String Equals compares ordinally, and OrElse stops at the first field that differs. For
        ' example, if only the month option moved away from option 0, the form row holds "1"
        ' against the stored "0", the second test is true, and the result is True. Fields that
        ' were skipped because their controls were disabled still hold their earlier values and
        ' only count as changed if those values already differed.
        If FormRowInputSettei.TanitsuDenpyoNumberInputSettei.Equals(DBRowInputSettei.TanitsuDenpyoNumberInputSettei) = False OrElse _
           FormRowInputSettei.TanitsuMonthInputSettei.Equals(DBRowInputSettei.TanitsuMonthInputSettei) = False OrElse _
           FormRowInputSettei.TanitsuDayInputSettei.Equals(DBRowInputSettei.TanitsuDayInputSettei) = False OrElse _
           FormRowInputSettei.TanitsuKariKamokuInputSettei.Equals(DBRowInputSettei.TanitsuKariKamokuInputSettei) = False OrElse _
           FormRowInputSettei.TanitsuKariHojoInputSettei.Equals(DBRowInputSettei.TanitsuKariHojoInputSettei) = False OrElse _
           FormRowInputSettei.TanitsuKariBumonInputSettei.Equals(DBRowInputSettei.TanitsuKariBumonInputSettei) = False OrElse _
           FormRowInputSettei.TanitsuKashiKamokuInputSettei.Equals(DBRowInputSettei.TanitsuKashiKamokuInputSettei) = False OrElse _
           FormRowInputSettei.TanitsuKashiHojoInputSettei.Equals(DBRowInputSettei.TanitsuKashiHojoInputSettei) = False OrElse _
           FormRowInputSettei.TanitsuKashiBumonInputSettei.Equals(DBRowInputSettei.TanitsuKashiBumonInputSettei) = False OrElse _
           FormRowInputSettei.TanitsuTekiyoInputSettei.Equals(DBRowInputSettei.TanitsuTekiyoInputSettei) = False OrElse _
           FormRowInputSettei.TanitsuKariInputKbnInputSettei.Equals(DBRowInputSettei.TanitsuKariInputKbnInputSettei) = False OrElse _
           FormRowInputSettei.TanitsuKariKazeiKbnInputSettei.Equals(DBRowInputSettei.TanitsuKariKazeiKbnInputSettei) = False OrElse _
           FormRowInputSettei.TanitsuKariZeiritsuKbnInputSettei.Equals(DBRowInputSettei.TanitsuKariZeiritsuKbnInputSettei) = False OrElse _
           FormRowInputSettei.TanitsuKariSeikyuKbnInputSettei.Equals(DBRowInputSettei.TanitsuKariSeikyuKbnInputSettei) = False OrElse _
           FormRowInputSettei.TanitsuKashiInputKbnInputSettei.Equals(DBRowInputSettei.TanitsuKashiInputKbnInputSettei) = False OrElse _
           FormRowInputSettei.TanitsuKashiKazeiKbnInputSettei.Equals(DBRowInputSettei.TanitsuKashiKazeiKbnInputSettei) = False OrElse _
           FormRowInputSettei.TanitsuKashiZeiritsuKbnInputSettei.Equals(DBRowInputSettei.TanitsuKashiZeiritsuKbnInputSettei) = False OrElse _
           FormRowInputSettei.TanitsuKashiSeikyuKbnInputSettei.Equals(DBRowInputSettei.TanitsuKashiSeikyuKbnInputSettei) = False OrElse _
           FormRowInputSettei.TanitsuNaibuTorihikiInputSettei.Equals(DBRowInputSettei.TanitsuNaibuTorihikiInputSettei) = False OrElse _
           FormRowInputSettei.TanitsuKakuchoTekiyoInputSettei.Equals(DBRowInputSettei.TanitsuKakuchoTekiyoInputSettei) = False OrElse _
           FormRowInputSettei.TanitsuFusenInputSettei.Equals(DBRowInputSettei.TanitsuFusenInputSettei) = False OrElse _
           FormRowInputSettei.TanitsuKakuninMarkInputSettei.Equals(DBRowInputSettei.TanitsuKakuninMarkInputSettei) = False Then

            IsChangedData = True

        End If

        Return IsChangedData
    End Function

#End Region

End Class
