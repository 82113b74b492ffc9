''' <summary>
''' A settings page inside a tree-paged print-style dialog that edits four fields of the first
''' record in the parent form's M_ZaiOutputStyle list: a checkbox flag, two code strings, and one
''' Boolean. PageAfterSelect copies the record into the controls when the page is shown.
''' PageBeforeSelect goes through PageSave to GetData to write the controls back before the tree
''' moves away. The parent form must be a frmZaiFw2PrintStyleInput, and an empty list means nothing
''' is loaded or saved.
''' </summary>
<Framework.Library.Attribute.ClassVersionAttribute("1.8.50")> _
Public Class frmZaiFw2HikakuSonnekiBunkitenSettei
    Inherits Framework.UI.TreePageBase2

    '-----------------------------------------------------------
    '   Declares
    '-----------------------------------------------------------

    Private Const Kimatu As String = "0"    '前期期末
    ''' <summary>
    ''' Codes are stored as the strings "0" and "1". Kimatu and Yen share the value "0", so they are
    ''' told apart only by the field they are written to.
    ''' </summary>
    Private Const Dougetu As String = "1"   '前期同月
    Private Const Yen As String = "0"       '円
    Private Const SenYen As String = "1"    '千円

#Region " Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

#End Region

#Region " オーバーライドメソッド "

    Protected Overrides Sub PageAfterSelect()
        Try
            With CType(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData
                If .M_ZaiOutputStyle.Count = 0 Then Return
                With .M_ZaiOutputStyle(0)
                    If .KbBunkiGraphOutputKbn = True Then
                        Me.chkKbBunkiGraphOutputKbn.Checked = True
                    Else
                        Me.chkKbBunkiGraphOutputKbn.Checked = False
                    End If
                    ' If the stored code matches neither constant, neither option button is set
                    ' here, so the pair keeps whatever state it already had.
                    If .BunkiZenkiOutput.Equals(Kimatu) Then
                        Me.optBunkiZenkiOutput0.Checked = True
                    ElseIf .BunkiZenkiOutput.Equals(Dougetu) Then
                        Me.optBunkiZenkiOutput1.Checked = True
                    End If
                    If .BunkiTanniKbn.Equals(Yen) Then
                        Me.optBunkiTanniKbn0.Checked = True
                    ElseIf .BunkiTanniKbn.Equals(SenYen) Then
                        Me.optBunkiTanniKbn1.Checked = True
                    End If
                    ' The Boolean maps False to option 0 and True to option 1. GetData applies the
                    ' reverse mapping, so a load followed by a save round-trips the value.
                    If .BunkiKessanShiwakeKbn = False Then
                        Me.optBunkiKessanShiwakeKbn0.Checked = True
                    Else
                        Me.optBunkiKessanShiwakeKbn1.Checked = True
                    End If
                End With
            End With
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("ページに移動してきたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            ' Any error while saving is shown and swallowed, so the page change is not blocked by
            ' the exception itself.
            Call Me.PageSave()
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

#End Region

#Region " 確定イベント "
    Private Sub btnAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        ' On the last page this button closes the parent form instead of advancing.
        Try
            ' 最後のページでなければ次のページを表示
            If Me.IsLastPage = False Then
                Call Me.MoveNext() '現在の選択位置の次を表示
            Else
                '処理を終了します。
                Call Me.ParentForm.Close()
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("確認ボタンが押された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region " ページ保存処理 "

    Protected Overrides Function PageSave() As Boolean
        Call Me.GetData()
    End Function

    ''' <summary>
    ''' Unlike the page events, this method has no Try block of its own. A failed cast or access
    ''' therefore reaches the caller, which for PageBeforeSelect is its error message.
    ''' </summary>
    Friend Sub GetData()
        With CType(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData
            If .M_ZaiOutputStyle.Count = 0 Then Return
            With .M_ZaiOutputStyle(0)
                If chkKbBunkiGraphOutputKbn.Checked Then
                    .KbBunkiGraphOutputKbn = True
                ElseIf chkKbBunkiGraphOutputKbn.Checked = False Then
                    .KbBunkiGraphOutputKbn = False
                End If
                ' If neither option in a pair is checked, the stored code is left unchanged rather
                ' than cleared.
                If Me.optBunkiZenkiOutput0.Checked = True Then
                    .BunkiZenkiOutput = Kimatu
                ElseIf Me.optBunkiZenkiOutput1.Checked = True Then
                    .BunkiZenkiOutput = Dougetu
                End If
                If Me.optBunkiTanniKbn0.Checked = True Then
                    .BunkiTanniKbn = Yen
                ElseIf Me.optBunkiTanniKbn1.Checked = True Then
                    .BunkiTanniKbn = SenYen
                End If
                If Me.optBunkiKessanShiwakeKbn0.Checked = True Then
                    .BunkiKessanShiwakeKbn = False
                ElseIf Me.optBunkiKessanShiwakeKbn1.Checked = True Then
                    .BunkiKessanShiwakeKbn = True
                End If
            End With
        End With
    End Sub

#End Region

End Class
