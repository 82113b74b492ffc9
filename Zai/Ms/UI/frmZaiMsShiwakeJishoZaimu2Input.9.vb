' Handles input events for a consumption tax amount box and a summary (tekiyo) control on a
' journal entry form built on frmZaiFwShiwakeInputBase. The tax box rejects negative amounts when
' the entry settings forbid them, and after a committed edit it recalculates the tax when in
' overwrite mode. Leaving either control with Tab or Enter sets the shared isForwardTabMove flag,
' which the summary control's GotFocus clears again. Enter and Leave handlers set and clear
' function keys, and every handler shows exceptions through UIUtil instead of letting them escape.
Imports System.ComponentModel

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
#Region "System, An, Zai, Fw using"
Imports System.Windows.Forms
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports GrapeCity.Win.Input
#End Region

Partial Public Class frmZaiMsShiwakeJishoZaimu2Input
    Inherits frmZaiFwShiwakeInputBase

#Region "フィールド"

#End Region

#Region "コントロール宣言部"
#End Region

#Region "Validating"
    ''' <summary>
    ''' 消費税額Validating
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtShohizeigaku_Validating(sender As Object, e As CancelEventArgs) Handles txtShohizeigaku.Validating
        Try
            ' 自動計算中は処理を行わない
            If Not txtShohizeigaku.Modified OrElse IsShowCalculator Then
                Return
            End If
            ' 2013-11-04 マイナス入力区分チェック
            Dim errorMessageId As String = String.Empty
            ' 借方貸方マイナス金額入力区分チェック
            If Not ShiwakeKingakuMinusInputKbn AndAlso txtShohizeigaku.CalculateValue < Decimal.Zero Then
                ' マイナス入力不可の場合（借方貸方マイナス入力不可仕訳種類である時）にエラーメッセージを表示する
                errorMessageId = ZaiFwUIUtil.GetDenpyoKingakuMinusErrorID(UserContext)
            End If
            ' errorMessageId stays empty unless the minus check above filled it, so only a
            ' forbidden negative amount reaches this block.
            If Not errorMessageId.Equals(String.Empty) Then
                txtShohizeigaku.ClearError()
                txtShohizeigaku.SetError()
                ReserveShowMessage(errorMessageId, txtShohizeigaku)
                txtShohizeigaku.SelectAll()
                ' Cancelling keeps focus in the box with the text selected for retyping, and
                ' WinForms then does not raise Validated, so a rejected value is not recalculated.
                e.Cancel = True
                Return
            End If
        Catch ex As Exception
            ' The exception is shown and swallowed; e.Cancel is left unchanged, so focus can still
            ' move on.
            UIUtil.ShowErrorMessage("消費税額検証時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "Validate"
    ''' <summary>
    ''' '消費税額のValidated
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtShohizeigaku_Validated(sender As Object, e As EventArgs) Handles txtShohizeigaku.Validated
        Try
            ' 値が変更された場合
            If Not txtShohizeigaku.Modified Then
                Return
            End If
            ' 値変更フラグを下す
            txtShohizeigaku.Modified = False
            ' 上書きモードなら
            If txtShohizeigaku.IsOverWrite Then
                ' 再計算
                CalcShohizeigaku()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("消費税額の検証が終了した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "KeyExit"
    ''' <summary>
    ''' 消費税額KeyExit
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtShohizeigaku_KeyExit(sender As Object, e As KeyExitEventArgs) Handles txtShohizeigaku.KeyExit
        Try
            ' Only Tab and Enter mark the move as forward; any other exit key returns and leaves
            ' isForwardTabMove as it was.
            Select Case e.Key
                Case ExitKeys.Tab
                    isForwardTabMove = True
                Case ExitKeys.Enter
                    isForwardTabMove = True
                Case Else
                    Return
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("消費税額からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtShohizeigaku_Leave(sender As Object, e As EventArgs) Handles txtShohizeigaku.Leave
        Try
            ' Releases the F2, F3, F4, SF6 and SF7 function key assignments whenever focus leaves
            ' the tax box, whatever key or click caused it.
            ClearFunction(FunctionType.F2Key)
            ClearFunction(FunctionType.F3Key)
            ClearFunction(FunctionType.F4Key)
            ClearFunction(FunctionType.SF6Key)
            ClearFunction(FunctionType.SF7Key)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("消費税額からフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "Enter"
    ''' <summary>
    ''' 摘要のフォーカスした時
    ''' </summary>
    ''' <param name="sender">対象Obj</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub uclTekiyo_Enter(sender As Object, e As EventArgs) Handles uclTekiyo.Enter
        Try
            ChangeImplantGuideArea(True)
            ' The Tokurei billing check is repeated on every entry, so the linked summary guide
            ' follows the current setting rather than the one from an earlier visit.
            If CheckSeikyuKbnControlKbn(SeikyuControlKbn.Tokurei) Then
                RensoTekiyoGuide.IsInvoiceTokurei = True
            Else
                RensoTekiyoGuide.IsInvoiceTokurei = False
            End If
            ' ファンクションキーの設定
            SetFunction(FunctionType.F2Key, String.Empty)
            SetFunction(FunctionType.F3Key, String.Empty)
            SetFunction(FunctionType.SF9Key, String.Empty)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("摘要のフォーカスした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "GotFocus"
    ''' <summary>
    ''' 摘要にフォーカスした時
    ''' </summary>
    ''' <param name="sender">対象Obj</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub uclTekiyo_GotFocus(sender As Object, e As EventArgs) Handles uclTekiyo.GotFocus
        Try
            ' Resets the flag set by a KeyExit handler, so it marks only the single focus move
            ' that just arrived here.
            If isForwardTabMove Then
                isForwardTabMove = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("摘要にフォーカスした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "KeyExit"
    ''' <summary>
    ''' 摘要からキー押下でフォーカスが外れる時
    ''' </summary>
    ''' <param name="sender">対象Obj</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub uclTekiyo_KeyExit(sender As Object, e As KeyExitEventArgs) Handles uclTekiyo.KeyExit
        Try
            Select Case e.Key
                Case ExitKeys.Tab
                    ' Copying from the previous entry needs a blank summary and CurrentMeisaiIndex
                    ' above zero: at index 0 nothing is copied, at index 2 with blank text
                    ' PreShiwakeDenpyo.NTekiyo is filled in. Enter never copies.
                    If uclTekiyo.Text.Equals(String.Empty) AndAlso 0 < CurrentMeisaiIndex Then
                        uclTekiyo.DBValue = PreShiwakeDenpyo.NTekiyo
                    End If
                    isForwardTabMove = True
                Case ExitKeys.Enter
                    isForwardTabMove = True
                Case Else
                    Return
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("摘要からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "Leave"
    ''' <summary>
    ''' 摘要からフォーカスがはずれる時
    ''' </summary>
    ''' <param name="sender">対象Obj</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub uclTekiyo_Leave(sender As Object, e As EventArgs) Handles uclTekiyo.Leave
        Try
            ' ファンクションキーの設定
            ClearFunction(FunctionType.F2Key)
            ClearFunction(FunctionType.F3Key)
            ClearFunction(FunctionType.SF9Key)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("摘要からフォーカスがはずれる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

End Class
