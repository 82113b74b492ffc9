' Shows and edits the five-period sales and profit graph settings held in the first row of the
' print-style data owned by the parent input form. PageAfterSelect copies that row's fields into
' the check box, option buttons and combo boxes when the page is shown. GetData, reached through
' PageSave and PageBeforeSelect, writes the controls back into the same row in place. Both
' directions use the same code mappings: color and line-pattern codes are stored one-based, while
' bar-pattern codes are stored as the raw combo index. The confirm button closes the parent form
' on the last page and otherwise advances to the next one.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersion("1.2.1")> _
Public Class frmZaiFw2GokiUriageRiekiKankeiSettei
    Inherits Framework.UI.TreePageBase2

#Region "メンバー"

    ''' <summary>ゼロ</summary>
    Private Const KakuKimatu As String = "0"
    ''' <summary>1</summary>
    Private Const DouGetu As String = "1"
    ''' <summary>0</summary>
    Private Const Yen As String = "0"
    ''' <summary>千円</summary>
    Private Const SenYen As String = "1"
#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' デフォルトコンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        '設計時サポートのためにコールされます。
        InitializeComponent()

    End Sub

#End Region

    ''' <summary>
    ''' Runs when the page becomes current; any exception, including a failed cast of the parent
    ''' form, is caught and reported here instead of reaching the page framework.
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        Try
            Dim outputStyleData As Zai.Fw.Data.ZaiOutputStyleData = CType(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData
            ' With an empty style table no control is touched, so the page keeps whatever its
            ' controls already showed.
            If outputStyleData.M_ZaiOutputStyle.Count <> 0 Then
                ' Only the first row is read, and GetData writes back to this same row, so the two
                ' methods stay in step.
                Dim styleRow As Zai.Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow = outputStyleData.M_ZaiOutputStyle(0)
                If styleRow.KbGokiGraphOutputKbn Then
                    chkKbGokiGraphOutputKbn.Checked = True
                ElseIf Not styleRow.KbGokiGraphOutputKbn Then
                    chkKbGokiGraphOutputKbn.Checked = False
                End If
                ' A code other than KakuKimatu or DouGetu leaves both option buttons as they were.
                If styleRow.GokiZenkiOutput.Equals(KakuKimatu) Then
                    optGokiZenkiOutput0.Checked = True
                ElseIf styleRow.GokiZenkiOutput.Equals(DouGetu) Then
                    optGokiZenkiOutput1.Checked = True
                End If
                ' Color codes are one-based, so a stored "3" selects index 2 and a stored 0 gives
                ' -1, which clears the selection. A code below 0 gives an index under -1, which
                ' ComboBox rejects with ArgumentOutOfRangeException, so the controls after it are
                ' left unset.
                cboGokiBarGraphColorJunUriagedaka.SelectedIndex = Framework.Library.NullReplace.NInt(styleRow.GokiBarGraphColorJunUriagedaka) - 1
                cboGokiBarGraphColorUriageGenka.SelectedIndex = Framework.Library.NullReplace.NInt(styleRow.GokiBarGraphColorUriageGenka) - 1
                cboGokiBarGraphColorUriageRieki.SelectedIndex = Framework.Library.NullReplace.NInt(styleRow.GokiBarGraphColorUriageRieki) - 1
                cboGokiBarGraphColorHankanhi.SelectedIndex = Framework.Library.NullReplace.NInt(styleRow.GokiBarGraphColorHankanhi) - 1
                cboGokiBarGraphColorEigyoRieki.SelectedIndex = Framework.Library.NullReplace.NInt(styleRow.GokiBarGraphColorEigyoRieki) - 1
                ' Bar-pattern codes are the zero-based index itself, so a stored "2" selects index
                ' 2 with no offset, unlike the color combos above.
                cboGokiBarGraphPatternJunUriagedaka.SelectedIndex = Framework.Library.NullReplace.NInt(styleRow.GokiBarGraphPatternJunUriagedaka)
                cboGokiBarGraphPatternUriageGenka.SelectedIndex = Framework.Library.NullReplace.NInt(styleRow.GokiBarGraphPatternUriageGenka)
                cboGokiBarGraphPatternUriageRieki.SelectedIndex = Framework.Library.NullReplace.NInt(styleRow.GokiBarGraphPatternUriageRieki)
                cboGokiBarGraphPatternHankanhi.SelectedIndex = Framework.Library.NullReplace.NInt(styleRow.GokiBarGraphPatternHankanhi)
                cboGokiBarGraphPatternEigyoRieki.SelectedIndex = Framework.Library.NullReplace.NInt(styleRow.GokiBarGraphPatternEigyoRieki)
                cboGokiLineGraphColorUriageRieki.SelectedIndex = Framework.Library.NullReplace.NInt(styleRow.GokiLineGraphColorUriageRieki) - 1
                cboGokiLineGraphColorEigyoRieki.SelectedIndex = Framework.Library.NullReplace.NInt(styleRow.GokiLineGraphColorEigyoRieki) - 1
                cboGokiLineGraphColorKeieiRieki.SelectedIndex = Framework.Library.NullReplace.NInt(styleRow.GokiLineGraphColorKeieiRieki) - 1
                ' Line-pattern codes, unlike bar patterns, follow the one-based rule of the color
                ' combos.
                cboGokiLineGraphPatternUriageRieki.SelectedIndex = Framework.Library.NullReplace.NInt(styleRow.GokiLineGraphPatternUriageRieki) - 1
                cboGokiLineGraphPatternEigyoRieki.SelectedIndex = Framework.Library.NullReplace.NInt(styleRow.GokiLineGraphPatternEigyoRieki) - 1
                cboGokiLineGraphPatternKeieiRieki.SelectedIndex = Framework.Library.NullReplace.NInt(styleRow.GokiLineGraphPatternKeieiRieki) - 1
                ' As with the period option, an unrecognised unit code leaves both buttons
                ' unchanged.
                If styleRow.GokiTanniKbn.Equals(Yen) Then
                    optGokiTanniKbn0.Checked = True
                ElseIf styleRow.GokiTanniKbn.Equals(SenYen) Then
                    optGokiTanniKbn1.Checked = True
                End If
                ' The flag maps False to the first button and True to the second; GetData reverses
                ' exactly this mapping.
                If Not styleRow.GokiKessanShiwakeKbn Then
                    optGokiKessanShiwakeKbn0.Checked = True
                ElseIf styleRow.GokiKessanShiwakeKbn Then
                    optGokiKessanShiwakeKbn1.Checked = True
                End If
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("ページに移動してきたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Saving runs before the page is left, and its result is handed back to the page framework as
    ''' this page's answer.
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            If PageSave() Then
                Return True
            End If
            Return False
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    Private Sub btnAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        Try
            ' On the last page the parent form is closed instead of moving, and nothing after the
            ' Return runs.
            If MyBase.IsLastPage Then
                Me.ParentForm.Close()
                Return
            End If
            MyBase.MoveNext()
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("確認ボタンを押した時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Saving delegates entirely to GetData and passes its result through unchanged.
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean
        If GetData() Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Writes the control values into the same first style row that PageAfterSelect read, updating
    ''' it in place so the parent form's ResultData holds the new settings. With an empty style
    ''' table nothing is written.
    ''' </summary>
    Friend Function GetData() As Boolean
        Try
            Dim outputStyleData As Zai.Fw.Data.ZaiOutputStyleData = CType(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData
            If outputStyleData.M_ZaiOutputStyle.Count <> 0 Then
                Dim styleRow As Zai.Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow = outputStyleData.M_ZaiOutputStyle(0)
                If chkKbGokiGraphOutputKbn.Checked Then
                    styleRow.KbGokiGraphOutputKbn = True
                ElseIf Not chkKbGokiGraphOutputKbn.Checked Then
                    styleRow.KbGokiGraphOutputKbn = False
                End If
                ' When neither option button is checked, the stored period code keeps its previous
                ' value.
                If optGokiZenkiOutput0.Checked Then
                    styleRow.GokiZenkiOutput = KakuKimatu
                ElseIf optGokiZenkiOutput1.Checked Then
                    styleRow.GokiZenkiOutput = DouGetu
                End If
                ' Adding 1 turns the zero-based index into the stored one-based code, so index 2
                ' is saved as "3" and an empty selection (-1) is saved as "0". Reading "0" back
                ' clears the combo again.
                styleRow.GokiBarGraphColorJunUriagedaka = Framework.Library.NullReplace.NStr(cboGokiBarGraphColorJunUriagedaka.SelectedIndex + 1)
                styleRow.GokiBarGraphColorUriageGenka = Framework.Library.NullReplace.NStr(cboGokiBarGraphColorUriageGenka.SelectedIndex + 1)
                styleRow.GokiBarGraphColorUriageRieki = Framework.Library.NullReplace.NStr(cboGokiBarGraphColorUriageRieki.SelectedIndex + 1)
                styleRow.GokiBarGraphColorHankanhi = Framework.Library.NullReplace.NStr(cboGokiBarGraphColorHankanhi.SelectedIndex + 1)
                styleRow.GokiBarGraphColorEigyoRieki = Framework.Library.NullReplace.NStr(cboGokiBarGraphColorEigyoRieki.SelectedIndex + 1)
                ' Bar patterns are saved as the raw index, so an empty selection is saved as "-1".
                styleRow.GokiBarGraphPatternJunUriagedaka = Framework.Library.NullReplace.NStr(cboGokiBarGraphPatternJunUriagedaka.SelectedIndex)
                styleRow.GokiBarGraphPatternUriageGenka = Framework.Library.NullReplace.NStr(cboGokiBarGraphPatternUriageGenka.SelectedIndex)
                styleRow.GokiBarGraphPatternUriageRieki = Framework.Library.NullReplace.NStr(cboGokiBarGraphPatternUriageRieki.SelectedIndex)
                styleRow.GokiBarGraphPatternHankanhi = Framework.Library.NullReplace.NStr(cboGokiBarGraphPatternHankanhi.SelectedIndex)
                styleRow.GokiBarGraphPatternEigyoRieki = Framework.Library.NullReplace.NStr(cboGokiBarGraphPatternEigyoRieki.SelectedIndex)
                styleRow.GokiLineGraphColorUriageRieki = Framework.Library.NullReplace.NStr(cboGokiLineGraphColorUriageRieki.SelectedIndex + 1)
                styleRow.GokiLineGraphColorEigyoRieki = Framework.Library.NullReplace.NStr(cboGokiLineGraphColorEigyoRieki.SelectedIndex + 1)
                styleRow.GokiLineGraphColorKeieiRieki = Framework.Library.NullReplace.NStr(cboGokiLineGraphColorKeieiRieki.SelectedIndex + 1)
                ' Line patterns are saved one-based like the colors, matching the subtraction in
                ' PageAfterSelect.
                styleRow.GokiLineGraphPatternUriageRieki = Framework.Library.NullReplace.NStr(cboGokiLineGraphPatternUriageRieki.SelectedIndex + 1)
                styleRow.GokiLineGraphPatternEigyoRieki = Framework.Library.NullReplace.NStr(cboGokiLineGraphPatternEigyoRieki.SelectedIndex + 1)
                styleRow.GokiLineGraphPatternKeieiRieki = Framework.Library.NullReplace.NStr(cboGokiLineGraphPatternKeieiRieki.SelectedIndex + 1)
                ' As with the period, the unit code only changes when one of its two buttons is
                ' checked.
                If optGokiTanniKbn0.Checked Then
                    styleRow.GokiTanniKbn = Yen
                ElseIf optGokiTanniKbn1.Checked Then
                    styleRow.GokiTanniKbn = SenYen
                End If
                ' The first button stores False and the second stores True; with neither checked,
                ' the flag keeps its old value.
                If optGokiKessanShiwakeKbn0.Checked Then
                    styleRow.GokiKessanShiwakeKbn = False
                ElseIf optGokiKessanShiwakeKbn1.Checked Then
                    styleRow.GokiKessanShiwakeKbn = True
                End If
            End If
            Return False
        Catch ex As Exception
            ' Fields assigned before the failure stay written to the row, while those after it
            ' keep their old values.
            Framework.UI.UIUtil.ShowErrorMessage("データを取得時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

End Class
