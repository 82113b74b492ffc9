' Lets the user pick one of five pattern options and hands the choice to the owning input form. On
' OK, the checked option becomes a code from "0" to "4", which is written to the owner's
' PatternKbn property before the dialog closes with OK. Cancel closes with Cancel and leaves the
' owner untouched.
Option Explicit On

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' パターン引用選択フォーム
''' </summary>
''' <remarks>
''' </remarks>
<ClassVersionAttribute("1.0.0")> _
Partial Public Class frmZaiKbKoteihiPatternInyo

    ''' <summary>
    ''' Holds the last chosen code; it starts as Nothing.
    ''' </summary>
    Private patternKbn As String

    Public Sub New()
        ' この呼び出しはデザイナで必要です。
        InitializeComponent()

    End Sub

#Region " Private Method "
    ''' <summary>
    ''' ＯＫボタン押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>
    ''' </remarks>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnOK.Click
        Try
            ' If no option is checked, patternKbn keeps its previous value, and that value is
            ' still sent.
            If optPatternType0.Checked Then
                patternKbn = "0"
            ElseIf optPatternType1.Checked Then
                patternKbn = "1"
            ElseIf optPatternType2.Checked Then
                patternKbn = "2"
            ElseIf optPatternType3.Checked Then
                patternKbn = "3"
            ElseIf optPatternType4.Checked Then
                patternKbn = "4"
            End If

            Dim frmInput As frmZaiKbKoteihiHiritsuInput
            ' The dialog must be shown with a frmZaiKbKoteihiHiritsuInput owner. Any other owner
            ' makes CType throw, the error message appears, and the dialog stays open.
            frmInput = CType(Me.Owner, frmZaiKbKoteihiHiritsuInput)
            frmInput.PatternKbn = patternKbn

            Me.DialogResult = DialogResult.OK
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ＯＫボタン押下時の処理で例外が発生しました。", ex, _
                             MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' キャンセルボタン押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>
    ''' </remarks>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnCancel.Click
        Try
            Me.DialogResult = DialogResult.Cancel
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("キャンセルボタン押下時の処理で例外が発生しました。", ex, _
                             MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

End Class
