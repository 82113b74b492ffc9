' Code-behind for the tax-key (tekiyo key) input screen, covering two ElTabelle sheets:
' shtTekiyoKey holds the key list and shtTekiyoKeyMeisai holds each key's detail rows. In the
' detail sheet, column 3 is the tax category and columns 4, 5 and 6 are rate, input category and
' billing category. Entering a tax category sends the output of the default-setting logic through
' SetShohizeiKbnLogic, which fills and locks the dependent cells. IsAllCheck and IsKbnErrCheck
' validate the rows in stages and report the first error found. ChangeKeyTekiyoKey keeps the
' M_ZaiTekiyoKey table in step with edits to the key sheet, and the row-adding methods append
' template rows to either sheet.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library

Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway


Partial Public Class frmZaiMsKeyTekiyoInput
    Inherits TreePageBase2

#Region " Method "


    ''' <summary>
    ''' Fills columns 4 to 6 of one detail row from the default-setting output for the entered tax
    ''' category, then sets which of those cells stay editable.
    ''' </summary>
    Private Sub SetShohizeiKbnLogic(ByVal row As Integer, ByVal outputData As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData, ByVal kazeiKbn As String)
        ' The enabled states are read before anything changes. A cell that was disabled is treated
        ' as still holding a default and gets overwritten, while an enabled cell keeps what the
        ' user typed.
        Dim isKariKamokuTokureiEnable As Boolean = shtTekiyoKeyMeisai(4, row).Enabled
        Dim isKashiKamokuTokureiEnable As Boolean = shtTekiyoKeyMeisai(5, row).Enabled
        Dim isSeikyuSakiTokureiEnable As Boolean = shtTekiyoKeyMeisai(6, row).Enabled

        '課税区分デフォルト使用可能
        If outputData.KazeiYukoKbn = True Then
            ' Defaults may be used, so all three dependent cells are opened for editing.
            ' Individual cells may be locked again further down.
            shtTekiyoKeyMeisai(4, row).Enabled = True
            shtTekiyoKeyMeisai(5, row).Enabled = True
            shtTekiyoKeyMeisai(6, row).Enabled = True

            '課税区分から、不課税？        
            Dim isFuka As Boolean = False
            ' Only codes 42, 43, 52, 53, 62 and 63 set isFuka. Text that is not numeric goes
            ' through NInt and never matches.
            Select Case (Framework.Library.NullReplace.NInt(kazeiKbn))
                Case 42, 43, 52, 53, 62, 63
                    isFuka = True
            End Select

            '標準の場合
            If isKariKamokuTokureiEnable = False Then
                ' With a disabled rate cell, the last entry of zeiritsuList is shown. For example,
                ' with three rates this is GetZeiritsuText(2). An empty list leaves the text
                ' unchanged.
                If zeiritsuList.Length >= 1 Then
                    shtTekiyoKeyMeisai(4, row).Text = GetZeiritsuText(zeiritsuList.Length - 1)
                End If
            End If

            '標準以外の場合
            If isKashiKamokuTokureiEnable = False Then
                '不課税
                If isFuka = True Then
                    shtTekiyoKeyMeisai(5, row).Text = InputKbnZeiGai
                    shtTekiyoKeyMeisai(5, row).Enabled = False
                Else
                    ' A ShohizeiShoriHoho of "0" chooses the tax-exclusive input category. Any
                    ' other value, including empty, chooses tax-inclusive.
                    If "0".Equals(komonsakiInfo.ShohizeiShoriHoho) Then
                        shtTekiyoKeyMeisai(5, row).Text = InputKbnZeinuki
                    Else
                        shtTekiyoKeyMeisai(5, row).Text = InputKbnZeikomi
                    End If
                End If
            Else
                '不課税につき、デフォルト設定
                If isFuka Then
                    ' Even when the user could edit the input category, an isFuka code still
                    ' forces the out-of-scope value and locks the cell.
                    shtTekiyoKeyMeisai(5, row).Text = InputKbnZeiGai
                    shtTekiyoKeyMeisai(5, row).Enabled = False
                End If

            End If

        Else
            ' Defaults are not allowed, so the rate and input category are copied exactly from
            ' outputData and locked. If no entry matches, the existing text stays.
            Dim i As Integer
            '税率NO取得
            For i = 0 To zeiritsuList.Length - 1
                If zeiritsuList(i).ZeiritsuKbn = outputData.ZeiritsuKbn Then
                    shtTekiyoKeyMeisai(4, row).Text = GetZeiritsuText(i)
                    Exit For
                End If
            Next i


            '入力区分コードセット
            Dim j As Integer
            For j = 0 To rowKbnNameInput.Length - 1
                If rowKbnNameInput(j).KbnNameItemID = outputData.InputKbn Then
                    shtTekiyoKeyMeisai(5, row).Text = rowKbnNameInput(j).KbnNameItemName1
                    Exit For
                End If
            Next j

            ' The billing category is preset to the entry whose code equals the IkkatuKotei
            ' setting, if that entry exists.
            Dim ikkatuSeikyuKbnData As ZaiFwSeikyuKbnData = seikyuKbnData.FirstOrDefault(Function(s) s.SeikyuKbn.Equals(My.Settings.IkkatuKotei.ToString))
            If ikkatuSeikyuKbnData IsNot Nothing Then
                shtTekiyoKeyMeisai(6, row).Text = GetSeikyuKbnItemValue(ikkatuSeikyuKbnData)
            End If

            shtTekiyoKeyMeisai(4, row).Enabled = False
            shtTekiyoKeyMeisai(5, row).Enabled = False
            ' This is a comparison, not an assignment. The billing cell is enabled only when
            ' isShokiGrayOut is False.
            shtTekiyoKeyMeisai(6, row).Enabled = isShokiGrayOut = False

        End If

        '請求区分デフォルト使用可能
        If outputData.SeikyuYukoKbn = True Then
            ' This block runs after the tax block, so it can re-enable column 6 even if that block
            ' disabled it.
            shtTekiyoKeyMeisai(6, row).Enabled = True
            '標準以外の場合
            If isSeikyuSakiTokureiEnable = False OrElse (shtTekiyoKeyMeisai(6, row).Text = String.Empty AndAlso shtTekiyoKeyMeisai(3, row).Value Is Nothing) Then
                Dim seikyuKbnHojyo As ZaiFwSeikyuKbnData = seikyuKbnData.FirstOrDefault(Function(s) s.SeikyuKbn.Equals(My.Settings.IkkatuKotei.ToString))
                If seikyuKbnHojyo IsNot Nothing Then
                    shtTekiyoKeyMeisai(6, row).Text = GetSeikyuKbnItemValue(seikyuKbnHojyo)
                End If
            End If
        Else
            ' Billing defaults are not allowed, so outputData.SeikyuKbn is shown and the cell is
            ' locked.
            Dim seikyuKbn As ZaiFwSeikyuKbnData = seikyuKbnData.FirstOrDefault(Function(s) s.SeikyuKbn.Equals(outputData.SeikyuKbn))
            If seikyuKbn IsNot Nothing Then
                shtTekiyoKeyMeisai(6, row).Text = GetSeikyuKbnItemValue(seikyuKbn)
            End If

            shtTekiyoKeyMeisai(6, row).Enabled = False
        End If

        '特例セット
        SetTokureiEnable(row)

    End Sub


    ''' <summary>
    ''' Returns True when any check fails and False when all pass. The key-level check runs first,
    ''' and the detail-row checks run only when it passes.
    ''' </summary>
    Friend Function IsAllCheck() As Boolean
        If KeyInputCheck() Then
            Return True
        ElseIf IsKbnErrCheck() Then
            ' The flag is reset after an error is reported. Without this, IsKbnErrCheck would
            ' return True at once on the next call without checking again.
            isErrorCheckResult = False
            Return True
        Else
            Return False
        End If
    End Function


    ''' <summary>
    ''' Validates the detail rows in three passes and stops at the first error. It marks the error
    ''' cell, shows the message, focuses the sheet and returns True.
    ''' </summary>
    Private Function IsKbnErrCheck() As Boolean
        Dim errPos As GrapeCity.Win.ElTabelle.Position

        ' With no active row in the detail sheet there is nothing to validate, so the check
        ' passes.
        If shtTekiyoKeyMeisai.ActivePosition.Row < 0 Then
            Return False
        End If

        ' An earlier failure that has not been reset by IsAllCheck still counts as a failure.
        If isErrorCheckResult = True Then
            Return True
        End If

        '課税区分デフォルト設定未登録対応 Start 
        If isShokiGrayOut = False Then
            ' First pass: each enabled, non-empty tax category is sent back through the default
            ' logic. This reapplies the defaults row by row, top to bottom.
            For i As Integer = 0 To shtTekiyoKeyMeisai.MaxRows - 1
                If Not String.Empty.Equals(shtTekiyoKeyMeisai(3, i).Text) AndAlso shtTekiyoKeyMeisai(3, i).Enabled Then
                    Dim logicOutput As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData = CallShohizeiKbnLogic(i, shtTekiyoKeyMeisai(3, i).Text)
                    ' Code 1 means the category has no default setting. The cell is restored to
                    ' beforeKazeiKbn, and isKazeiKbnError blocks adding rows until a later pass
                    ' succeeds.
                    If logicOutput.Code = 1 Then
                        isErrorCheckResult = True
                        errPos = New GrapeCity.Win.ElTabelle.Position(3, i)
                        shtTekiyoKeyMeisai.Controller.SetCellError(errPos)
                        UIUtil.ShowMessage(userContext, ErrKazeiKbn, "", "", "", "", "", "")
                        isKazeiKbnError = True
                        '課税区分デフォルト設定に関するエラーの場合、再設定し処理を抜ける
                        shtTekiyoKeyMeisai(3, i).Text = beforeKazeiKbn
                        shtTekiyoKeyMeisai.Focus()
                        Return True
                    Else
                        SetShohizeiKbnLogic(i, logicOutput, shtTekiyoKeyMeisai(3, i).Text)
                        isKazeiKbnError = False
                    End If
                ElseIf Not String.Empty.Equals(shtTekiyoKeyMeisai(6, i).Text) AndAlso _
                      Not String.Empty.Equals(shtTekiyoKeyMeisai(0, i).Text) AndAlso _
                      String.Empty.Equals(shtTekiyoKeyMeisai(2, i).Text) Then
                    isErrorCheckResult = True
                    errPos = New GrapeCity.Win.ElTabelle.Position(2, i)
                    shtTekiyoKeyMeisai.ActivePosition = errPos
                    shtTekiyoKeyMeisai.Controller.SetCellError(errPos)
                    UIUtil.ShowMessage(userContext, ErrKariKashi, "", "", "", "", "", "")
                    ' The error mark is cleared straight after the message, so only the active
                    ' position and focus remain on the bad cell.
                    shtTekiyoKeyMeisai.Controller.ClearCellError(errPos)
                    shtTekiyoKeyMeisai.ActivePosition = errPos
                    shtTekiyoKeyMeisai.Focus()
                    Return True
                End If
            Next

            '未入力チェック
            Dim checkMessage As String = String.Empty
            For i As Integer = 0 To shtTekiyoKeyMeisai.MaxRows - 1
                ' Second pass: rows with text in column 0 and an enabled tax category must have
                ' debit/credit and then rate filled, but only where those cells are editable.
                If Not String.Empty.Equals(Trim(shtTekiyoKeyMeisai(0, i).Text)) AndAlso _
                   shtTekiyoKeyMeisai(3, i).Value IsNot Nothing AndAlso _
                   shtTekiyoKeyMeisai(3, i).Enabled Then
                    If String.Empty.Equals(shtTekiyoKeyMeisai(2, i).Text) AndAlso shtTekiyoKeyMeisai(2, i).Enabled Then
                        errPos = New GrapeCity.Win.ElTabelle.Position(2, i)
                        checkMessage = ErrKariKashi
                    ElseIf String.Empty.Equals(shtTekiyoKeyMeisai(4, i).Text) AndAlso shtTekiyoKeyMeisai(4, i).Enabled Then
                        errPos = New GrapeCity.Win.ElTabelle.Position(4, i)
                        checkMessage = ErrZeiritsuKbn
                    End If

                    If Not String.Empty.Equals(checkMessage) Then
                        isErrorCheckResult = True
                        shtTekiyoKeyMeisai.ActivePosition = errPos
                        shtTekiyoKeyMeisai.Controller.SetCellError(errPos)
                        UIUtil.ShowMessage(userContext, checkMessage, "", "", "", "", "", "")
                        shtTekiyoKeyMeisai.Controller.ClearCellError(errPos)
                        shtTekiyoKeyMeisai.Focus()
                        Return True
                    End If
                End If
            Next
        End If
        '課税区分デフォルト設定未登録対応 End

        Dim kazeiKbnDs As ZaiKazeiKbnData = DirectCast(ParentForm, frmZaiMsTekiyoInput).KazeiKubunData
        ' Third pass: rows with an editable rate or input category are checked by the service
        ' gateway against the combined category rules.
        Dim shohizeiKbnLogicGW As ZaiFw2ShohizeiKbnLogicGW
        Try
            shohizeiKbnLogicGW = New ZaiFw2ShohizeiKbnLogicGW()
            '適用キーの入力エラーチェック
            For i As Integer = 0 To shtTekiyoKeyMeisai.MaxRows - 1
                If Not String.Empty.Equals(Trim(shtTekiyoKeyMeisai(0, i).Text)) AndAlso _
                   Not String.Empty.Equals(shtTekiyoKeyMeisai(3, i).Text) AndAlso _
                   shtTekiyoKeyMeisai(3, i).Enabled Then
                    If shtTekiyoKeyMeisai(4, i).Enabled OrElse shtTekiyoKeyMeisai(5, i).Enabled Then
                        Dim input As New ZaiFw2IsTekiyoKazeiKbnErrorInput()
                        input.KazeiKbnDs = kazeiKbnDs
                        input.ZeiritsuDs = zaiZeiritsu
                        input.JigyobunruiType = komonsakiInfo.JigyobunruiKbn
                        input.KazeiType = komonsakiInfo.KazeiKbn
                        input.KazeiKbn = Framework.Library.NullReplace.NInt(shtTekiyoKeyMeisai(3, i).Text)
                        ' GetKbn turns the four displayed cell texts into the codes the check
                        ' expects. The results are read in order: debit/credit, rate, input,
                        ' billing.
                        Dim actKbns As String() = GetKbn(shtTekiyoKeyMeisai(2, i).Text, shtTekiyoKeyMeisai(4, i).Text, shtTekiyoKeyMeisai(5, i).Text, shtTekiyoKeyMeisai(6, i).Text)
                        input.KariKashiKbn = actKbns(0)
                        input.ZeiritsuKbn = actKbns(1)
                        input.InputKbn = actKbns(2)
                        input.SeikyuKbn = actKbns(3)
                        input.IsInvalidKazeiKbnUse = isInvalidKazeiKbnUse
                        Dim errNo As Integer = shohizeiKbnLogicGW.IsTekiyoKazeiKbnError(userContext, input, basicInfoData)
                        Dim errMessage As String

                        ' The error number chooses the cell to mark: 1 is tax category (column 3),
                        ' 2 is input (column 5), 3 is rate (column 4), 4 is billing (column 6) and
                        ' 5 is debit/credit (column 2).
                        If errNo = 1 Then
                            errPos = New Position(3, i)
                            errMessage = ErrKazeiKbn

                        ElseIf errNo = 2 Then
                            errPos = New Position(5, i)
                            errMessage = ErrInputKbn

                        ElseIf errNo = 3 Then
                            errPos = New Position(4, i)
                            errMessage = ErrZeiritsuKbn

                        ElseIf errNo = 4 Then
                            errPos = New Position(6, i)
                            errMessage = ErrSeikyuKbn
                        ElseIf errNo = 5 Then
                            errPos = New Position(2, i)
                            errMessage = ErrKariKashi
                        End If

                        If errNo > 0 Then
                            isErrorCheckResult = True
                            shtTekiyoKeyMeisai.ActivePosition = errPos
                            shtTekiyoKeyMeisai.Controller.SetCellError(errPos)
                            UIUtil.ShowMessage(userContext, errMessage, "", "", "", "", "", "")
                            shtTekiyoKeyMeisai.Controller.ClearCellError(errPos)
                            shtTekiyoKeyMeisai.Focus()
                            Return True
                        End If

                    End If
                End If

            Next

        Finally
            ' The gateway reference is released on every path, including the early returns.
            shohizeiKbnLogicGW = Nothing
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Doubles every single quote, so "A'B" becomes "A''B". This is how a quote is escaped inside a
    ''' quoted literal of a DataTable filter expression.
    ''' </summary>
    Private Function HenshuKeyTekiyoKey(ByVal beforeKeyTekiyoKey As String) As String
        Dim val As String = String.Empty
        For i As Integer = 0 To beforeKeyTekiyoKey.Length - 1
            If beforeKeyTekiyoKey.Substring(i, 1).Equals("'") Then
                val = val + beforeKeyTekiyoKey.Substring(i, 1) + beforeKeyTekiyoKey.Substring(i, 1)
            Else
                val = val + beforeKeyTekiyoKey.Substring(i, 1)
            End If
        Next

        Return val
    End Function

    ''' <summary>適用キー変更</summary>
    Private Sub ChangeKeyTekiyoKey(ByVal afterKeyTekiyoKey As String)
        ' The change is worked out from the active row of the key sheet. The previous key is in
        ' beforeChangeKeyTekiyoKey and the new text is in column 0.
        Dim row As Integer = shtTekiyoKey.ActivePosition.Row

        ' A key that was non-blank and is now blank is a delete. The first table row whose key
        ' equals afterKeyTekiyoKey, with trailing spaces trimmed, is removed.
        If Not String.Empty.Equals(Trim(beforeChangeKeyTekiyoKey)) AndAlso String.Empty.Equals(Trim(shtTekiyoKey(0, row).Text)) Then
            '削除
            Dim deleteRows As ZaiTekiyoKeyData.M_ZaiTekiyoKeyRow() = DirectCast(tekiyoKeyData.M_ZaiTekiyoKey.Select(String.Format("KeyTekiyoKey = '{0}'", afterKeyTekiyoKey.TrimEnd())), ZaiTekiyoKeyData.M_ZaiTekiyoKeyRow())
            tekiyoKeyData.M_ZaiTekiyoKey.RemoveM_ZaiTekiyoKeyRow(deleteRows(0))
        ElseIf String.Empty.Equals(Trim(beforeChangeKeyTekiyoKey)) AndAlso Not String.Empty.Equals(Trim(shtTekiyoKey(0, row).Text)) Then
            '追加
            Dim sortedRows As ZaiTekiyoKeyData.M_ZaiTekiyoKeyRow() = DirectCast(tekiyoKeyData.M_ZaiTekiyoKey.Select("", "KeyTekiyoNaibuID DESC"), ZaiTekiyoKeyData.M_ZaiTekiyoKeyRow())
            Dim keyTekiyoNaibuID As Integer
            If sortedRows.Length = 0 Then
                keyTekiyoNaibuID = 1
            Else
                ' The new ID is the maximum plus one. For example, with IDs 1, 2 and 5 the new row
                ' gets 6, and an empty table gives 1.
                keyTekiyoNaibuID = sortedRows(0).KeyTekiyoNaibuID + 1
            End If
            Dim newRow As DataRow = tekiyoKeyData.M_ZaiTekiyoKey.NewM_ZaiTekiyoKeyRow()
            newRow("JimushoID") = userContext.JimushoID
            newRow("NaibuID") = userContext.Komonsaki.NaibuID
            newRow("KeyTekiyoNaibuID") = keyTekiyoNaibuID
            newRow("KeyTekiyoKey") = shtTekiyoKey(0, row).Text.TrimEnd()
            tekiyoKeyData.M_ZaiTekiyoKey.AddM_ZaiTekiyoKeyRow(DirectCast(newRow, ZaiTekiyoKeyData.M_ZaiTekiyoKeyRow))
        Else
            '更新
            Dim updateRows As ZaiTekiyoKeyData.M_ZaiTekiyoKeyRow() = DirectCast(tekiyoKeyData.M_ZaiTekiyoKey.Select(String.Format("KeyTekiyoKey = '{0}'", afterKeyTekiyoKey.TrimEnd())), ZaiTekiyoKeyData.M_ZaiTekiyoKeyRow())
            ' In an update, the first row matching afterKeyTekiyoKey takes the trimmed cell text.
            ' If nothing matches, no change is made.
            If updateRows.Length <> 0 Then
                updateRows(0).KeyTekiyoKey = shtTekiyoKey(0, row).Text.TrimEnd()
            End If
        End If
    End Sub


    ''' <summary>行追加</summary>
    Private Sub AddNewRow()
        '日付関連の編集を一旦止める
        shtTekiyoKeyMeisai.EditType = EditType.DisableEdit

        '任意行追加の実行
        shtTekiyoKeyMeisai.KeyAction(KeyAction.InsertRow)
        ' Redraw is turned off so that the moves and copies below do not repaint the sheet at each
        ' step.
        shtTekiyoKeyMeisai.Redraw = False
        ' isLeaveCell is True only while the active cell is moved back to column 0 of the current
        ' row.
        isLeaveCell = True
        shtTekiyoKeyMeisai.ActivePosition = New Position(0, shtTekiyoKeyMeisai.ActivePosition.Row)
        isLeaveCell = False
        shtTekiyoKeyMeisai.Controller.AddLine()
        shtTekiyoKeyMeisai.ActivePosition = New Position(0, shtTekiyoKeyMeisai.MaxRows - 1)
        ' Row 0 acts as a template. Its values in every column are copied into the new last row,
        ' and its height is copied on the next line.
        shtTekiyoKeyMeisai.Copy(New Range(0, 0, shtTekiyoKeyMeisai.MaxColumns - 1, 0), New Position(0, shtTekiyoKeyMeisai.MaxRows - 1), DataTransferMode.ValueOnly)
        shtTekiyoKeyMeisai.Rows(shtTekiyoKeyMeisai.MaxRows - 1).Height = shtTekiyoKeyMeisai.Rows(0).Height

        '追加された行をデータ入力可能にする
        shtTekiyoKeyMeisai(2, shtTekiyoKeyMeisai.ActivePosition.Row).Enabled = True
        shtTekiyoKeyMeisai(3, shtTekiyoKeyMeisai.ActivePosition.Row).Enabled = True '課税区分
        shtTekiyoKeyMeisai(4, shtTekiyoKeyMeisai.ActivePosition.Row).Enabled = True '税率区分
        shtTekiyoKeyMeisai(5, shtTekiyoKeyMeisai.ActivePosition.Row).Enabled = True
        shtTekiyoKeyMeisai(6, shtTekiyoKeyMeisai.ActivePosition.Row).Enabled = True

        ' RowAddInsert is given the index of the appended row, which is the last one.
        RowAddInsert(shtTekiyoKeyMeisai.MaxRows - 1)

        shtTekiyoKeyMeisai.Redraw = True
        shtTekiyoKeyMeisai.EditType = EditType.InputAndCalculation

    End Sub

    ''' <summary>適用キーシート新規行追加</summary>
    Private Sub AddNewRowKey()


        ' Validate commits any pending cell edit before the checks below read the sheets.
        Me.Validate()

        '適用キーシートにフォーカスがある場合
        If shtTekiyoKey.Focused Then
            'キー行入力済みかチェック
            If IsAllCheck() Then
                ' Adding a key row is refused while the key sheet has focus and any check fails.
                Exit Sub
            End If
            '適用キーの明細にフォーカス（課税区分エラーチェック）
        ElseIf shtTekiyoKeyMeisai.Focused Then
            If isKazeiKbnError Then
                ' From the detail sheet, only an outstanding tax-category default error blocks
                ' adding a row.
                Exit Sub
            End If
        End If

        '日付関連の編集を一旦止める
        shtTekiyoKey.EditType = EditType.DisableEdit

        '任意行追加の実行
        shtTekiyoKey.KeyAction(KeyAction.InsertRow)
        shtTekiyoKey.Redraw = False
        isLeaveCell = True
        shtTekiyoKey.ActivePosition = New Position(0, shtTekiyoKey.ActivePosition.Row)
        isLeaveCell = False
        ' The key sheet's new row gets the template height only; no values are copied into it,
        ' unlike the detail sheet.
        shtTekiyoKey.Controller.AddLine()
        shtTekiyoKey.ActivePosition = New Position(0, shtTekiyoKey.MaxRows - 1)
        shtTekiyoKey.Rows(shtTekiyoKey.MaxRows - 1).Height = shtTekiyoKey.Rows(0).Height
        shtTekiyoKey.Redraw = True
        shtTekiyoKey.EditType = EditType.InputAndCalculation

    End Sub

    Private Sub SetInPutKbnZeigai(ByVal row As Integer, ByVal col As Integer)
        ' Acts only when the edited cell is the input category and its text is the out-of-scope
        ' value. In that case the tax category is forced to "0" and the rate, input and billing
        ' cells are locked.
        If col = 5 AndAlso shtTekiyoKeyMeisai(5, row).Text.Equals(InputKbnZeiGai) Then

            shtTekiyoKeyMeisai.EditType = EditType.DisableEdit
            shtTekiyoKeyMeisai.Redraw = False
            shtTekiyoKeyMeisai(3, row).Text = "0"
            ' The cells are set again from the given codes. The debit/credit text in column 2 is
            ' kept as it is.
            SetComboKbn(row, "0", shtTekiyoKeyMeisai(2, row).Text, "0", "2", String.Empty)
            For i As Integer = 4 To 6
                shtTekiyoKeyMeisai(i, row).Enabled = False
            Next

            shtTekiyoKeyMeisai.Redraw = True
            shtTekiyoKeyMeisai.EditType = EditType.InputAndCalculation
        End If

    End Sub

    ''' <summary>
    ''' Two flags record whether any stored detail row that matches the filter uses a category code
    ''' from either of two fixed lists.
    ''' </summary>
    Private Function GetInvalidKazeiKbnUse(ByVal filter As String) As ZaiFwInvalidKazeiKbnUseSettingData
        Dim dsInvalidKazeiKbnUseSetting As New ZaiFwInvalidKazeiKbnUseSettingData
        ' The filter is joined with "and", so it must be a valid DataTable expression. Compute
        ' returns a count, and NInt turns it into an integer that is compared with 0.
        If Framework.Library.NullReplace.NInt(tekiyoKeyMeisai.M_ZaiTekiyoKeyMeisai.Compute("count(KazeiKbn)", String.Format("{0} and KazeiKbn in({1})", filter, "16,26,46,47,56,57,66,67"))) <> 0 Then
            dsInvalidKazeiKbnUseSetting.IsUseVer27_0 = True
        Else
            dsInvalidKazeiKbnUseSetting.IsUseVer27_0 = False
        End If
        If Framework.Library.NullReplace.NInt(tekiyoKeyMeisai.M_ZaiTekiyoKeyMeisai.Compute("count(KazeiKbn)", String.Format("{0} and KazeiKbn in({1})", filter, "42,43,44,52,53,54,62,63,64"))) <> 0 Then
            dsInvalidKazeiKbnUseSetting.IsUseVer27_2 = True
        Else
            dsInvalidKazeiKbnUseSetting.IsUseVer27_2 = False
        End If
        Return dsInvalidKazeiKbnUseSetting
    End Function

    ''' <summary>税率表示テキスト取得</summary>
    Private Function GetZeiritsuText(ByVal index As Integer) As String
        ' Builds "InputNo:Name"; for example, input number 2 with name "X" gives "2:X". The index
        ' must be within the bounds of zeiritsuList.
        Return zeiritsuList(index).ZeiritsuInputNo & ":" & zeiritsuList(index).ZeiritsuName
    End Function

#End Region ' Method

End Class
