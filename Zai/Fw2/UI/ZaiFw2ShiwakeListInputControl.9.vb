' Writes values into the active cell of the dgdShiwakeDenpyo grid in response to three kinds of
' input: a drop-down list selection, a reading result from the Furigana component, and the F2/F3
' keys. The click and reading handlers branch on the grid's ActiveCellKey, so what happens depends
' on which column holds the cursor when the event fires. The reading handler resolves account
' codes, forwards search text to whichever guide is open, and parses special "+" commands in the
' Tekiyo column. The guide controls are shared by all handlers, and each handler acts on a guide
' only when IsShowGuide reports it is showing. Every handler catches its exceptions and reports
' them through UIUtil.ShowErrorMessage instead of letting them propagate.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Partial Public Class ZaiFw2ShiwakeListInputControl
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUserControlBase

#Region "コンボボックスを表示するための設定"

    '''----------------------------------------------------------------------------------------------------
    '''
    ''' <summary>
    ''' ドロップダウンリストクリック時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生源</param>
    ''' <param name="e">イベントデータ</param>
    '''
    '''----------------------------------------------------------------------------------------------------
    Private Sub DropDownListbox_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Try
            ' List items have the form code:description, and only the part before the first colon
            ' is kept. For any column not listed here the cell is left untouched, but the list is
            ' still hidden.
            Select Case dgdShiwakeDenpyo.ActiveCellKey
                Case "DenpyoEra"
                    ' For the era column, the code is looked up through GetEraInfoNumber, and the
                    ' cell receives that entry's Symbol rather than the raw code.
                    dgdShiwakeDenpyo.ActiveCell.Text = GetEraInfoNumber(DropDownListbox.SelectedItem.ToString.Split(":"c)(0)).Symbol
                Case "KariInputKbn_Input", "KashiInputKbn_Input", "KariZeiritsuKbn_Input", "KashiZeiritsuKbn_Input", "KariSeikyuKbn_Input", "KashiSeikyuKbn_Input"
                    dgdShiwakeDenpyo.ActiveCell.Text = DropDownListbox.SelectedItem.ToString.Split(":"c)(0)
            End Select

            'コンボボックス非表示
            DropDownListFrom.Visible = False

        Catch ex As Exception
            ' 利用者にエラーメッセージを表示する
            UIUtil.ShowErrorMessage("ドロップダウンリストクリック時の処理で例外が発生しました", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "フリガナの処理"

    '''----------------------------------------------------------------------------------------------------
    '''
    ''' <summary>
    ''' フリガナ取得後の処理
    ''' </summary>
    ''' <param name="sender">イベント発生源</param>
    ''' <param name="e">イベントデータ</param>
    '''
    '''----------------------------------------------------------------------------------------------------
    Private Sub Furigana_ResultString(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.ResultStringEventArgs) Handles Furigana.ResultString

        ' Redraw is switched off here and back on in Finally, so painting is restored on every
        ' exit path, including the early Return in the Tekiyo branch and any exception.
        Try

            'デリゲートで設定されているなめ、複数回イベントが発生するため描画を止める
            dgdShiwakeDenpyo.Redraw = False

            Dim KamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

            Select Case dgdShiwakeDenpyo.ActiveCellKey
                Case "KariKamokuCode", "KashiKamokuCode"

                    'フリガナが数字であればコードとみなし、勘定科目を取得する
                    If IsNumeric(e.ReadString) Then

                        'フリガナから勘定科目の設定
                        KamokuRow = GetKamouRow(e.ReadString)

                        ' If a numeric reading matches no account row, the cell is cleared. When
                        ' the account guide is open, the same reading becomes its search text.
                        If KamokuRow Is Nothing Then
                            dgdShiwakeDenpyo.ActiveCell.Text = String.Empty

                            'フリガナガイドが表示されていれば、検索する
                            If guiKamokuGuide.IsShowGuide() Then
                                guiKamokuGuide.SearchGuide(e.ReadString)
                            End If

                        Else
                            ' The side passed to SetKamoku comes from the column key prefix:
                            ' KariKamokuCode gives Kari, and KashiKamokuCode gives Kashi. Once the
                            ' account is set, the cursor moves down one cell.
                            Me.SetKamoku(CType(If(dgdShiwakeDenpyo.ActiveCellKey.StartsWith("Kari"), KariKashiKbn.Kari, KariKashiKbn.Kashi), KariKashiKbn), dgdShiwakeDenpyo.ActiveMRowIndex, KamokuRow)
                            'フリガナを取得したら、カーソルを下の行に移動する。
                            dgdShiwakeDenpyo.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.Down)

                        End If

                    Else
                        ' A non-numeric reading changes nothing unless the account guide is
                        ' showing. In that case the cell is cleared and the reading is used as the
                        ' guide's search text.
                        If guiKamokuGuide.IsShowGuide() Then
                            dgdShiwakeDenpyo.ActiveCell.Text = String.Empty
                            guiKamokuGuide.SearchGuide(e.ReadString)
                        End If
                    End If

                ' Sub-account and department columns follow the same rule as non-numeric account
                ' readings: they act only when the matching guide is open.
                Case "KariHojoCode", "KashiHojoCode"
                    If guiHojoGuide.IsShowGuide Then
                        dgdShiwakeDenpyo.ActiveCell.Text = String.Empty
                        guiHojoGuide.SearchGuide(e.ReadString)
                    End If
                Case "KariBumonCode", "KashiBumonCode"
                    If guiBumonGuide.IsShowGuide Then
                        dgdShiwakeDenpyo.ActiveCell.Text = String.Empty
                        guiBumonGuide.SearchGuide(e.ReadString)
                    End If
                Case "Tekiyo"
                    ' An empty reading leaves the cell as typed, and the Finally block still runs
                    ' after this Return.
                    If e.ReadString = String.Empty Then
                        Return
                    End If

                    Dim data = GetDataRow(-1)
                    Dim txt = CType(dgdShiwakeDenpyo.ActiveCell.Editor, GrapeCity.Win.ElTabelle.Editors.TextEditor)
                    Dim cell = dgdShiwakeDenpyo.ActiveCell
                    Dim row As Integer = dgdShiwakeDenpyo.ActivePosition.MRow
                    Dim tmptext As String = cell.Text
                    Dim selstart As Integer = txt.SelectionStart
                    ' tmplength is the number of characters the cell holds beyond the stored
                    ' Tekiyo value, that is, the text just entered. If the cell is shorter than
                    ' the stored value, the whole cell text is treated as new.
                    Dim tmplength As Integer = cell.Text.Length - data.Tekiyo.Length
                    If tmplength < 0 Then
                        tmplength = cell.Text.Length
                    End If
                    ' The entered text is assumed to sit immediately before the caret. For
                    ' example, with stored Tekiyo "ABC", cell "AB+1C" and the caret at 4,
                    ' tmplength is 2 and selIndex is 2. The removed chunk is "+1", leaving "ABC"
                    ' with the caret at 2.
                    Dim selIndex As Integer = txt.SelectionStart - tmplength
                    If selIndex < 0 Then
                        selIndex = 0
                    End If

                    Dim tmp As String = tmptext.Substring(selIndex, tmplength)
                    Dim tmpInsertText As String = ""
                    Dim tmpTourokuFlg As Boolean = True

                    ' The entered chunk is removed first. The branches below either keep it
                    ' removed (the "+" commands) or put the original text and caret back.
                    cell.Text = tmptext.Remove(selIndex, tmplength)
                    txt.SelectionStart = selIndex

                    If e.ReadString = "+" Then
                        If guiTokureiGuide.IsShowGuide() = False Then
                            ' The guide is anchored at the current MRow and at the sheet row below
                            ' the active one. It is opened only if it is not already showing, so
                            ' repeated "+" readings do not reopen it.
                            guiTokureiGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(row, dgdShiwakeDenpyo.ActivePosition.Row + 1, 0)
                            guiTokureiGuide.DisplayGuide()
                            SetFunction("")
                        End If
                    Else
                        ' A reading such as "+2" selects entry 2 of the special-case guide by
                        ' number, writes that entry's name into the current row through
                        ' SetInvoiceTokurei, and then removes the guide.
                        If e.ReadString.StartsWith("+") AndAlso IsNumeric(e.ReadString.Substring(1)) = True Then
                            SetInvoiceTokurei(guiTokureiGuide.GetTokureiName(CInt(e.ReadString.TrimStart("+"c))), row)
                            guiTokureiGuide.DeleteGuide() ' ガイドが残ってしまうバグ修正
                        Else
                            'IMEから戻す場合
                            cell.Text = tmptext
                            ' Any other reading is ordinary input, so the cell text and caret
                            ' position captured before the removal are restored.
                            txt.SelectionStart = selstart
                        End If
                    End If
            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage("フリガナ取得時の処理で例外が発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        Finally
            dgdShiwakeDenpyo.Redraw = True
        End Try

    End Sub

#End Region

#Region "F2,F3"

    '''============================================================================
    ''' <summary>
    ''' F2キー押下時の処理
    ''' </summary>
    '''============================================================================
    Private Sub F2_KeyDown()

        ' The key is ignored unless this control is the parent form's active control, so F2 does
        ' nothing while focus is elsewhere on the form.
        Try
            'フォーカスなかったらなにもしない
            If ParentForm.ActiveControl IsNot Me Then
                Return
            End If

            ' Each guide is checked separately, so if more than one is showing, every one of them
            ' scrolls. F2 passes True to PageScroll.
            If guiKamokuGuide.IsShowGuide() Then
                guiKamokuGuide.PageScroll(True)
            End If

            If guiHojoGuide.IsShowGuide Then
                guiHojoGuide.PageScroll(True)
            End If

            If guiBumonGuide.IsShowGuide Then
                guiBumonGuide.PageScroll(True)
            End If

            If guiKazeiKbnGuide.IsShowGuide Then
                guiKazeiKbnGuide.PageScroll(True)
            End If

            If guiTokureiGuide.IsShowGuide Then
                guiTokureiGuide.PageScroll(True)
            End If

            If guiKamokuCandidatesGuide.IsShowGuide() Then
                Me.guiKamokuCandidatesGuide.PageScroll(True)
            End If

        Catch ex As Exception
            ' 利用者にエラーメッセージを表示する
            UIUtil.ShowErrorMessage("F2キー押下時の処理で例外が発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try

    End Sub

    '''============================================================================
    ''' <summary>
    ''' F3キー押下時の処理
    ''' </summary>
    '''============================================================================
    Private Sub F3_KeyDown()

        ' Same focus check and guide order as F2_KeyDown; the only difference is that False is
        ' passed to PageScroll.
        Try
            'フォーカスなかったらなにもしない
            If ParentForm.ActiveControl IsNot Me Then
                Return
            End If

            If guiKamokuGuide.IsShowGuide() Then
                guiKamokuGuide.PageScroll(False)
            End If

            If guiHojoGuide.IsShowGuide Then
                guiHojoGuide.PageScroll(False)
            End If

            If guiBumonGuide.IsShowGuide Then
                guiBumonGuide.PageScroll(False)
            End If

            If guiKazeiKbnGuide.IsShowGuide Then
                guiKazeiKbnGuide.PageScroll(False)
            End If

            If guiTokureiGuide.IsShowGuide Then
                guiTokureiGuide.PageScroll(False)
            End If

            If guiKamokuCandidatesGuide.IsShowGuide() Then
                Me.guiKamokuCandidatesGuide.PageScroll(False)
            End If

        Catch ex As Exception
            ' 利用者にエラーメッセージを表示する
            UIUtil.ShowErrorMessage("F3キー押下時の処理で例外が発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

End Class
