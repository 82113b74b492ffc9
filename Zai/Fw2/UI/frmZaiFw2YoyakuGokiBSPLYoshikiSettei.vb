' Shows the first output-style row of the parent print-style form as one settings page and writes
' the user's choices back into that row. On load, the page takes the output-style dataset from the
' parent frmZaiFw2PrintStyleInput's result. Each time the page is selected, PageAfterSelect keeps
' the first M_ZaiOutputStyle row and sets the check box and option buttons from it. Before the
' page is left, PageBeforeSelect calls PageSave, which calls GetData to copy the control states
' back into that same kept row.
#Region "インポート"

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data

#End Region

<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.0.1")> _
Public Class frmZaiFw2YoyakuGokiBSPLYoshikiSettei

#Region "定数定義"

    ''' <summary>
    ''' Codes stored in KbYoyaku5kiZennnenOutput. On load, only "1" selects option 1; any other
    ''' value selects option 0.
    ''' </summary>
    Private Const ZennnenOutputKakuKimatsuZandaka As String = "0"
    Private Const ZennnenOutputDougetsuZandaka As String = "1"

    ''' <summary>
    ''' Each code for KbYoyaku5kiSuseiKijunNen pairs with one option button. An unknown stored
    ''' value, such as "9", shows as the last option, so saving afterwards writes "3".
    ''' </summary>
    Private Const SuseiKijunNenZenki As String = "0"
    Private Const SuseiKijunNenZenzenki As String = "1"
    Private Const SuseiKijunNen3Kimae As String = "2"
    Private Const SuseiKijunNen4Kimae As String = "3"

#End Region

#Region "変数定義"

    Private outputStyleData As Zai.Fw.Data.ZaiOutputStyleData
    ''' <summary>
    ''' Set only in PageAfterSelect. It stays Nothing while the table has no rows, and GetData
    ''' relies on that to skip saving.
    ''' </summary>
    Private rowOutputStyleData As Zai.Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow

#End Region

#Region "イベントハンドラー"

    Private Sub frmZaiFw2YoyakuGokiBSPLYoshikiSettei_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The parent must be frmZaiFw2PrintStyleInput; otherwise the cast throws, the error
            ' message is shown and outputStyleData stays unset.
            outputStyleData = CType(ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

    Protected Overrides Sub PageAfterSelect()
        Try

            ' With an empty table the controls keep their current states and no row is kept.
            If outputStyleData.M_ZaiOutputStyle.Count <> 0 Then
                rowOutputStyleData = outputStyleData.M_ZaiOutputStyle.Item(0)

                Me.chkKbYoyaku5kiOutputKbn.Checked = If(rowOutputStyleData.KbYoyaku5kiOutputKbn = True, True, False)

                If rowOutputStyleData.KbYoyaku5kiZennnenOutput = ZennnenOutputDougetsuZandaka Then
                    Me.optKbYoyaku5kiZennnenOutput1.Checked = True
                Else
                    Me.optKbYoyaku5kiZennnenOutput0.Checked = True
                End If

                ' Code "0" maps to option 0 through code "2" to option 2; anything else maps to
                ' option 3.
                If rowOutputStyleData.KbYoyaku5kiSuseiKijunNen = SuseiKijunNenZenki Then
                    Me.optKbYoyaku5kiSuseiKijunNen0.Checked = True
                ElseIf rowOutputStyleData.KbYoyaku5kiSuseiKijunNen = SuseiKijunNenZenzenki Then
                    Me.optKbYoyaku5kiSuseiKijunNen1.Checked = True
                ElseIf rowOutputStyleData.KbYoyaku5kiSuseiKijunNen = SuseiKijunNen3Kimae Then
                    Me.optKbYoyaku5kiSuseiKijunNen2.Checked = True
                Else
                    Me.optKbYoyaku5kiSuseiKijunNen3.Checked = True
                End If

                ' True selects option 1 and False selects option 0; GetData applies the reverse
                ' mapping.
                If rowOutputStyleData.KbYoyaku5kiKessanShiwakeKbn = True Then
                    Me.optKbYoyaku5kiKessanShiwakeKbn1.Checked = True
                Else
                    Me.optKbYoyaku5kiKessanShiwakeKbn0.Checked = True
                End If

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("他のページから移動してきたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            ' Saves the controls into the row before another page is shown; any exception is only
            ' reported, not passed to the caller.
            PageSave()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Function

    Private Sub btnAffirmation_Click(sender As Object, e As EventArgs) Handles btnAffirmation.Click
        Try
            ' On the last page the confirm button closes the whole parent form instead of moving
            ' on.
            If IsLastPage Then
                ParentForm.Close()
            Else
                MoveNext()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンが押されたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    Protected Overrides Function PageSave() As Boolean
        GetData()
    End Function

    Friend Sub GetData()
        ' Nothing can be written before PageAfterSelect has found a row.
        If rowOutputStyleData Is Nothing Then
            Exit Sub
        End If

        If Me.chkKbYoyaku5kiOutputKbn.Checked = True Then
            rowOutputStyleData.KbYoyaku5kiOutputKbn = True
        Else
            rowOutputStyleData.KbYoyaku5kiOutputKbn = False
        End If

        If Me.optKbYoyaku5kiZennnenOutput1.Checked = True Then
            rowOutputStyleData.KbYoyaku5kiZennnenOutput = ZennnenOutputDougetsuZandaka
        Else
            rowOutputStyleData.KbYoyaku5kiZennnenOutput = ZennnenOutputKakuKimatsuZandaka
        End If

        ' Mirrors the load mapping in PageAfterSelect, so a value read and saved unchanged stays
        ' the same. If none of the first three options is checked, "3" is written.
        If Me.optKbYoyaku5kiSuseiKijunNen0.Checked = True Then
            rowOutputStyleData.KbYoyaku5kiSuseiKijunNen = SuseiKijunNenZenki
        ElseIf Me.optKbYoyaku5kiSuseiKijunNen1.Checked = True Then
            rowOutputStyleData.KbYoyaku5kiSuseiKijunNen = SuseiKijunNenZenzenki
        ElseIf Me.optKbYoyaku5kiSuseiKijunNen2.Checked = True Then
            rowOutputStyleData.KbYoyaku5kiSuseiKijunNen = SuseiKijunNen3Kimae
        Else
            rowOutputStyleData.KbYoyaku5kiSuseiKijunNen = SuseiKijunNen4Kimae
        End If

        If Me.optKbYoyaku5kiKessanShiwakeKbn1.Checked = True Then
            rowOutputStyleData.KbYoyaku5kiKessanShiwakeKbn = True
        Else
            rowOutputStyleData.KbYoyaku5kiKessanShiwakeKbn = False
        End If

    End Sub

End Class
