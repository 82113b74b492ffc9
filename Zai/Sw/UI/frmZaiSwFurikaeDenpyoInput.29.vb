' Belongs to a journal-entry input form. One part decides how a business partner's invoice-issuer
' status is applied to the debit and credit sides: it trusts the web lookup result when that
' result is usable and otherwise falls back to the partner's own registration check. Another part
' loads the chosen stacked entries into the input area, hides the stacker and guide panels, and
' relabels the function keys. A third toggles the closing-adjustment mark on the current entry.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Partial Public Class frmZaiSwFurikaeDenpyoInput
    Inherits Jalnorex.Ixvorio.Zai.Sw.UI.frmZaiSwShiwakeInputBase

    Private Enum ShohizeiKbnDefaultMode As Integer
        ''' <summary>借方のみ</summary>
        KarikataOnly = 0

        ''' <summary>貸方のみ</summary>
        KashikataOnly = 1

        ''' <summary>借方・貸方両方</summary>
        KariKashi = 2
    End Enum

    Private Enum TorihikiType As Integer
        ''' <summary>単一</summary>
        Tanisu = 0

        ''' <summary>複合仕訳(借方)</summary>
        FukugoKari = 1

        ''' <summary>複合仕訳(貸方)</summary>
        FukugoKashi = 2
    End Enum

    Private Sub CheckShiwakeInvoice(ByVal invoiceNumber As String, _
                                    ByVal isKarikata As Boolean, _
                                    ByVal isKashikata As Boolean, _
                                    ByVal rowTorihikisai As Fw.Data.CmmTorihikisakiData.M_CmmTorihikisakiRow, _
                                    ByVal webResult As frmZaiFwShiwakeInputBase.WebInvoiceNumberResult)
        ' The partner check is computed first because the fallback branch needs it, and both other
        ' branches pass it along too.
        Dim torihikiCheck As Integer = MyBase.CheckTorihikisakiInvoiceNumber(rowTorihikisai, MyBase.ValidDate)

        ' A web Result of 1 or 0 is used directly, with 0 setting the flag passed as isMeisai. A
        ' Result of -1 changes nothing. Any other Result falls back to the partner check, which
        ' acts only when it returns 0 or 1.
        Select Case webResult.Result
            Case 1, 0
                Dim isMeisai As Boolean = (webResult.Result = 0)
                Dim caption As String = MyBase.GetTorihikisakiInvoiceTipText(isMeisai, invoiceNumber, webResult, torihikiCheck)
                SetTorihikisakiSeikyuKbn(isMeisai, isKarikata, isKashikata, webResult, torihikiCheck, caption)
            Case -1
            Case Else
                Select Case torihikiCheck
                    Case 0, 1
                        Dim torihikiIsMeisai As Boolean = (torihikiCheck = 0)

                        'エラー時のメッセージ
                        Dim caption As String
                        ' With a web Result of 7 the caption is empty, so no error tip is shown.
                        ' The flags are still set from the partner check.
                        If webResult.Result = 7 Then
                            'エラー時のtipを表示しない
                            caption = String.Empty
                        Else
                            ' When the web result carries an error message it is appended in
                            ' brackets; otherwise a single space is appended.
                            caption = "国税庁の適格請求書発行事業者情報が取得できず、取引先情報の発行事業者情報の内容で設定されています。" & vbNewLine & "適時確認してください。" & If(webResult.ErrorMessage <> String.Empty, String.Format("[{0}]", webResult.ErrorMessage), " ")
                        End If
                        SetTorihikisakiSeikyuKbn(torihikiIsMeisai, isKarikata, isKashikata, webResult, torihikiCheck, caption)
                End Select
        End Select
    End Sub

    Protected Overrides Sub CallShiwakeStacker(Optional ByVal selects As List(Of Integer) = Nothing)
        If Not JishoInyoKbn Then

            ' AndAlso binds tighter than OrElse. This returns early when no list was passed and
            ' the editor holds no numbers, or when an empty list was passed.
            If selects Is Nothing AndAlso uclShiwakeStackerEditor.GetNumber().Count = 0 _
                OrElse selects IsNot Nothing AndAlso selects.Count = 0 Then
                SelectFirstInputControl()
                Return
            End If
            '仕訳データを作成する
            MakeSiwakeStackerData(MyBase.ShiwakeStackerGuide.GetSelectRow(If(selects Is Nothing, uclShiwakeStackerEditor.GetNumber(), selects)))
            ' After the selected rows become entry data, the view returns to the input area at the
            ' current slip, with focus on the amount field.
            ChangeImplantGuideArea(False)
            pnlBaseInput.Focus()
            ShowInputAreaByIndex(CurrentDenpyoIndex, False, True)
            txtKingaku.Focus()
            uclShiwakeStackerEditor.Text = String.Empty
            pnlShiwakeJisho.Visible = False
            pnlShiwakeStacker.Visible = False
            '引用して表示中はF2キーのスキップボタンを「引用」に変更する
            SetFunction(FunctionType.SF2Key, "引用スキップ")
            ' The F3 key is cleared while quoted entries are shown.
            ClearFunction(FunctionType.SF3Key)
        Else
            SelectFirstInputControl()
        End If
    End Sub

    '決算整理仕訳の切り替え
    Private Sub KessanKbnChange()
        Dim CurrentShiwakeRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = Me.CurrentShiwakeRow

        ' The toggle works only in add, edit or insert mode. The row must be missing or not
        ' flagged as deleted.
        If (CurrentInputAreaMode = InputAreaMode.Add OrElse _
            CurrentInputAreaMode = InputAreaMode.Edit OrElse _
            CurrentInputAreaMode = InputAreaMode.Insert) Then
            If (CurrentShiwakeRow Is Nothing OrElse (CurrentShiwakeRow IsNot Nothing AndAlso Not CurrentShiwakeRow.DeleteKbn)) Then
                ' When the month value is 13 the mark is left unchanged. Otherwise "決" is switched
                ' on or off on each call.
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
End Class
