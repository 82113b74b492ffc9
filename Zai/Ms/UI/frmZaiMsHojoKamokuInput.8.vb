' Handles the consumption-tax columns of the sub-account grid dgdHojoKamoku, columns 4 to 9 of
' each row. SetShohizeiKbnLogic takes a default-setting result for one row and turns cells 5 to 9
' on or off. Unless IsPastNoEdit is set, it also writes default codes through SetKbn in the order
' rate, rate-change, input, settlement, last. IsScreenCheck then checks the grid and stops at the
' first error: it focuses and marks the cell, shows a message and returns True. Both methods
' depend on form state set elsewhere, such as kazeiKbnData, zeiritsuList, rowZaiKanjoKamokuData,
' seikyuKbnData, isNoSet and isActiveErr.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports System.Collections.ObjectModel
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmZaiMsHojoKamokuInput
    Inherits frmZaiFwFormBase

#Region " Constant "
    'メッセージID
#End Region

#Region " enum, variables "
#End Region

#Region " method "
#Region " 添資補助科目入力 "
    ''' <summary>
    ''' 消費税区分関連設定
    ''' </summary>
    ''' <param name="row"></param>
    ''' <remarks></remarks>
    Private Sub SetShohizeiKbnLogic(ByVal row As Integer _
                                    , ByVal outputData As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData _
                                    , ByVal kazeiKbn As Object)

        ' Column 8's enabled state is read before the tax branch below turns it on, so the
        ' settlement branch sees the state from before this call.
        Dim preEnabled As Boolean = dgdHojoKamoku(row, 8, 0).Enabled
        If outputData.KazeiYukoKbn = True Then
            ' The prior states of columns 5 to 7 are saved before the loop enables them. They tell
            ' whether this row had tax input switched off until now.
            Dim preZeiritu As Boolean = dgdHojoKamoku(row, 5, 0).Enabled
            Dim preReverse As Boolean = dgdHojoKamoku(row, 6, 0).Enabled
            Dim preInput As Boolean = dgdHojoKamoku(row, 7, 0).Enabled
            For i As Integer = 5 To 8
                dgdHojoKamoku(row, i, 0).Enabled = True
                dgdHojoKamoku(row, i, 0).CanActivate = True
            Next

            ' Without the account row data the columns are only enabled; no default codes are
            ' written.
            If rowZaiKanjoKamokuData IsNot Nothing Then
                Dim inputEditEnableFlg As Boolean = False

                ' NInt turns the tax class into an integer. Only the six listed classes set the
                ' flag, which later leaves the input column (7) locked.
                Select Case NullReplace.NInt(kazeiKbn)
                    Case 42, 43, 52, 53, 62, 63
                        '特例時は入力項目のみ操作不可とする
                        inputEditEnableFlg = True
                End Select

                Dim defaultZeiritsu As String = Nothing
                ' The default rate is the ZeiritsuKbn of the last entry of zeiritsuList. With an
                ' empty list it stays Nothing until the account data may replace it.
                If Me.zeiritsuList.Length > 0 Then
                    defaultZeiritsu = Me.zeiritsuList(Me.zeiritsuList.Length - 1).ZeiritsuKbn
                End If

                Dim outputZeiritsuHenkoKbn As String = outputData.ZeiritsuHenkoKbn
                Dim outputInputKbn As String = outputData.InputKbn
                ' All three columns were off, so rate, rate-change and (unless flagged) input
                ' codes come from the account. Example: if preZeiritu is False but preReverse is
                ' True, this branch is skipped and the Else path runs.
                If preZeiritu = False AndAlso preReverse = False AndAlso preInput = False Then
                    '最初から項目入力未使用の場合、科目の税率変更区分をセットするため
                    outputZeiritsuHenkoKbn = Me.rowZaiKanjoKamokuData.ZeiritsuHenkoKbn
                    defaultZeiritsu = Me.rowZaiKanjoKamokuData.ZeirituKbn
                    If inputEditEnableFlg = False Then
                        outputInputKbn = Me.rowZaiKanjoKamokuData.InputKbn
                    End If
                    If Me.IsPastNoEdit = False Then
                        Me.SetKbn(row, defaultZeiritsu, outputZeiritsuHenkoKbn, outputInputKbn, String.Empty, String.Empty)
                    End If
                Else
                    ' Rate and rate-change defaults are written only when one of those two columns
                    ' had been off. If both were already on, the values in the row are kept.
                    If (preZeiritu = False OrElse preReverse = False) AndAlso IsPastNoEdit = False Then
                        Me.SetKbn(row, defaultZeiritsu, outputZeiritsuHenkoKbn, String.Empty, String.Empty, String.Empty)
                    End If
                    ' An input code of "0" from the default result is replaced by the account's
                    ' code, except for the flagged classes.
                    If inputEditEnableFlg = False AndAlso outputInputKbn.Equals("0") Then
                        outputInputKbn = rowZaiKanjoKamokuData.InputKbn
                    End If
                    If Me.IsPastNoEdit = False Then
                        ' This call fills only the input position; every other argument is an
                        ' empty string.
                        Me.SetKbn(row, String.Empty, String.Empty, outputInputKbn, String.Empty, String.Empty)
                    End If
                End If

                ' Column 7 is disabled after the loop enabled it, but CanActivate stays True for
                ' it.
                If inputEditEnableFlg = True Then
                    dgdHojoKamoku(row, 7, 0).Enabled = False

                End If
            End If

        End If

        If outputData.SeikyuYukoKbn = True Then
            '精算区分使用可の場合は精算区分使用可
            If preEnabled = False AndAlso IsPastNoEdit = False Then
                Me.SetKbn(row, String.Empty, String.Empty, String.Empty, "1", String.Empty)
            End If
            dgdHojoKamoku(row, 8, 0).Enabled = True
            dgdHojoKamoku(row, 8, 0).CanActivate = True
            dgdHojoKamoku(row, 8, 0).Enabled = True
            dgdHojoKamoku(row, 8, 0).CanActivate = True
        Else

            ' With no tax class in the row, defaults are fetched again from the account chosen in
            ' uclKamokuCode, with ShoriKbn "1" and the account's own codes as input.
            If NullReplace.NStr(kazeiKbn).Trim = String.Empty Then

                Dim shohizeiLogicGw As New ZaiFw2ShohizeiKbnLogicGW()

                Dim input As New ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiInputData

                Dim selectRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.uclKamokuCode.GetSelectRow()
                input.KazeiKbnDs = kazeiKbnData
                input.ShoriKbn = "1"
                input.KazeiKbn = selectRow.KazeiKbn
                input.ZeiritsuKbn = selectRow.ZeirituKbn
                input.ZeiritsuHenkoKbn = selectRow.ZeiritsuHenkoKbn
                input.InputKbn = selectRow.InputKbn
                input.SeikyuKbn = selectRow.SeikyuKbn
                input.IsInvalidKazeiKbnUse = Me.isInvalidKazeiKbnUse

                ' The rate valid date passed here is the one for KIKBN_ZENKI.
                Dim seikyuOutput As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData = shohizeiLogicGw.GetKazeiKbnbetsuShohizeiKbnDefault( _
                                                                            Me.UserContext,
                                                                            input,
                                                                            ZaiFwUIUtil.GetZeiritsuValidDate(Me.UserContext, ZaiFwConst.KiKbn.KIKBN_ZENKI),
                                                                            komonsakiInfoData,
                                                                            komonsakiEarlyShohizeiInfoData,
                                                                            basicInfoData, selectRow.YosoKbn)

                If seikyuOutput.SeikyuYukoKbn = True Then

                    If IsPastNoEdit = False Then
                        ' Settlement starts as "2". It becomes empty when column 8 is on and the
                        ' seikyuKbnData entry with an empty Kamoku has a code other than "2", or
                        ' when column 9 is on.
                        Dim seikyuCode As String = "2"
                        If dgdHojoKamoku(row, 8, 0).Enabled = True Then
                            Dim data As ZaiFwSeikyuKbnData = Me.seikyuKbnData.FirstOrDefault(Function(t) (t.Kamoku.Equals(String.Empty)))
                            If data IsNot Nothing AndAlso data.SeikyuKbn <> "2" Then
                                seikyuCode = String.Empty
                            End If
                        End If

                        '精算区分がアクティブの場合、既存コードを外してスペACTを表示する
                        If dgdHojoKamoku(row, 9, 0).Enabled = True Then
                            seikyuCode = String.Empty
                        End If

                        ' Rate, rate-change and input are set to "0", together with the settlement
                        ' code chosen above.
                        Me.SetKbn(row, "0", "0" _
                                  , "0", seikyuCode, String.Empty)
                    End If


                    '選択不可、コード取消を実行
                    For col As Integer = 5 To 9
                        ' Column 8 stays on and can be activated; columns 5, 6, 7 and 9 are turned
                        ' off.
                        If col = 8 Then
                            dgdHojoKamoku(row, 8, 0).Enabled = True
                            dgdHojoKamoku(row, 8, 0).CanActivate = True
                        Else
                            dgdHojoKamoku(row, col, 0).Enabled = False
                        End If
                    Next

                Else
                    '消費税先日設定をクリア
                    If IsPastNoEdit = False Then
                        ' When the fetched defaults do not allow settlement, "2" is written and
                        ' columns 5 to 9 are all turned off.
                        Me.SetKbn(row, String.Empty, String.Empty, String.Empty, "2", String.Empty)
                    End If

                    '選択不可、コード取消を実行
                    For col As Integer = 5 To 9
                        dgdHojoKamoku(row, col, 0).Enabled = False
                    Next
                End If
            ElseIf outputData.KazeiYukoKbn = False Then
                '消費税先日設定をクリア
                If IsPastNoEdit = False Then
                    ' The row has a tax class, but tax use is not allowed: settlement is set to
                    ' "2" and columns 5 to 9 are turned off.
                    Me.SetKbn(row, String.Empty, String.Empty, String.Empty, "2", String.Empty)
                End If

                '選択不可、コード取消を実行
                For col As Integer = 5 To 9
                    dgdHojoKamoku(row, col, 0).Enabled = False
                Next
            ElseIf outputData.SeikyuYukoKbn = False Then
                ' Tax use is allowed but settlement is not, so only columns 8 and 9 are turned off
                ' and made non-activatable; columns 5 to 7 keep the state set above.
                If IsPastNoEdit = False Then
                    Me.SetKbn(row, String.Empty, String.Empty, String.Empty, "2", String.Empty)
                End If

                dgdHojoKamoku(row, 8, 0).Enabled = False
                dgdHojoKamoku(row, 8, 0).CanActivate = False
                dgdHojoKamoku(row, 9, 0).Enabled = False
                dgdHojoKamoku(row, 9, 0).CanActivate = False
            End If

        End If

        ' Every path of this method ends here, so the special-case enabling runs after any change
        ' above.
        SetTokureiEnable(row)

    End Sub

    ''' <summary>
    ''' 画面情報をチェックする
    ''' </summary>
    ''' <returns>True:エラーあり;False:エラーなし</returns>
    ''' <remarks></remarks>
    Private Function IsScreenCheck(Optional ByVal spaceHojoCheck As Boolean = False) As Boolean

        ' When the whole grid is disabled, nothing is checked and no error is reported.
        If Me.dgdHojoKamoku.Enabled = False Then
            Return False
        End If
        ' A pending error flag is used once: it is cleared and reported as an error without
        ' running any check.
        If Me.isActiveErr Then
            Me.isActiveErr = False
            Return True
        End If

        With Me.dgdHojoKamoku
            Dim pos As MPosition

            ' The duplicate-code check runs only when spaceHojoCheck is False.
            If spaceHojoCheck = False Then
                ''同じ補助科目が存在する場合エラー
                Dim i, j, k As Integer
                Dim str1, str2 As String
                ' Each filled row is compared with every later row. The outer loop stops one row
                ' early because the last row has no later row to compare with.
                For i = 0 To .MaxMRows - 2
                    If Trim(.Item(i, 0, 0).Text) <> String.Empty Then
                        str1 = .Item(i, 0, 0).Text
                        '補助科目コードが3文字になるように入力
                        For k = str1.Length To 2
                            str1 &= " "
                        Next

                        For j = i + 1 To .MaxMRows - 1
                            str2 = .Item(j, 0, 0).Text
                            For k = str2.Length To 2
                                str2 &= " "
                            Next
                            If str1.Equals(str2) Then
                                .Focus()
                                pos = New MPosition(i, 0, 0)
                                ' isNoSet is True only while ActivePosition is being assigned,
                                ' here and in every error branch below.
                                Me.isNoSet = True
                                .ActivePosition = pos
                                Me.isNoSet = False
                                Me.dgdHojoKamoku.Controller.SetCellError(pos)
                                UIUtil.ShowMessage(Me.UserContext, MsgDuplicationHojoCode, "", "", "", "", "", "")
                                Me.isNoSet = True
                                ' After the message box, the active position is set again, first
                                ' to column 0 and then to the error cell.
                                Me.dgdHojoKamoku.ActivePosition = New MPosition(i, 0, 0)
                                .ActivePosition = pos
                                Me.isNoSet = False
                                Return True
                            End If
                        Next
                    End If
                Next
            End If

            ' The tax checks run only when column 4 of row 0 is enabled.
            If .Item(0, 4, 0).Enabled Then
                Dim rowMax As Integer = Me.dgdHojoKamoku.MaxMRows - 1

                ' With spaceHojoCheck set, only row 0 is checked.
                If spaceHojoCheck Then
                    rowMax = 0
                End If

                '税率・消費税区分エラーチェック
                For i As Integer = 0 To rowMax
                    ' Row 0 is checked even when its code is blank; any other row is checked only
                    ' when it has a code.
                    If .Item(i, 0, 0).Text <> String.Empty OrElse i = 0 Then

                        ' The row's column 4 value is passed to CallShohizeiKbnLogic. A result
                        ' Code of 1 marks column 4 as the error.
                        Dim shohizeiOutput As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData = Me.CallShohizeiKbnLogic(i, UIUtil.GetSheetValue(Me.dgdHojoKamoku, i, 4, 0))
                        If shohizeiOutput.Code.Equals(1) Then
                            .Focus()
                            pos = New MPosition(i, 4, 0)
                            Me.isNoSet = True
                            .ActivePosition = pos
                            Me.isNoSet = False
                            Me.dgdHojoKamoku.Controller.SetCellError(pos)
                            UIUtil.ShowMessage(Me.UserContext, MsgSyohizeiKazeiKbn, "", "", "", "", "", "")
                            Me.isNoSet = True
                            Me.dgdHojoKamoku.ActivePosition = New MPosition(i, 0, 0)
                            Me.dgdHojoKamoku.ActivePosition = pos
                            Me.isNoSet = False
                            Return True
                        End If
                    End If
                Next

                '選択エラーチェック
                Dim ipt As New ZaiFw2HojoKazeiKbnErrCheckInputData

                ' The input object is built once, with business and tax type from the first
                ' M_CmmKomonsakiInfo row. Its per-row fields are overwritten on each pass of the
                ' loop.
                ipt.KazeiKbnDs = kazeiKbnData
                ipt.ZeiritsuDs = zeiritsuData
                ipt.JigyobunruiType = Me.komonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn
                ipt.KazeiType = Me.komonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn

                For i As Integer = 0 To rowMax
                    If .Item(i, 0, 0).Text <> String.Empty OrElse i = 0 Then
                        ' A row whose tax-class cell is blank is skipped in this pass.
                        If .Item(i, 4, 0).Text.Trim <> String.Empty Then

                            ipt.KazeiKbn = NullReplace.NInt(.Item(i, 4, 0).Text)

                            ' GetKbn turns the texts of columns 5 to 8 into codes. Only index 0
                            ' (rate), 2 (input) and 3 (settlement) are used here.
                            Dim returnValue() As String = Me.GetKbn(i, .Item(i, 5, 0).Text _
                                                , .Item(i, 6, 0).Text _
                                                , .Item(i, 7, 0).Text _
                                                , .Item(i, 8, 0).Text)

                            ipt.InputKbn = returnValue(2)
                            ipt.ZeiritsuKbn = returnValue(0)
                            ipt.SeikyuKbn = returnValue(3)

                            ipt.IsInvalidKazeiKbnUse = isInvalidKazeiKbnUse

                            Dim shohizeiLogicGw As New ZaiFw2ShohizeiKbnLogicGW
                            ' Return codes 1 to 4 point to columns 4, 7, 5 and 8, each with its
                            ' own message. Any other value lets the loop go on to the next row.
                            Dim returnCode As Integer = shohizeiLogicGw.IsHojoKazeiKbnError(Me.UserContext, ipt, seikyuKbnData)
                            shohizeiLogicGw = Nothing

                            If returnCode.Equals(1) Then
                                .Focus()
                                pos = New MPosition(i, 4, 0)
                                Me.isNoSet = True
                                .ActivePosition = pos
                                Me.isNoSet = False
                                Me.dgdHojoKamoku.Controller.SetCellError(pos)
                                UIUtil.ShowMessage(Me.UserContext, MsgSyohizeiKazeiKbn, "", "", "", "", "", "")
                                Me.isNoSet = True
                                Me.dgdHojoKamoku.ActivePosition = New MPosition(i, 0, 0)
                                Me.dgdHojoKamoku.ActivePosition = pos
                                Me.isNoSet = False
                                Return True
                            ElseIf returnCode.Equals(2) Then
                                .Focus()
                                pos = New MPosition(i, 7, 0)
                                Me.isNoSet = True
                                .ActivePosition = pos
                                Me.isNoSet = False
                                Me.dgdHojoKamoku.Controller.SetCellError(pos)
                                UIUtil.ShowMessage(Me.UserContext, MsgSelectInput, "", "", "", "", "", "")
                                Me.isNoSet = True
                                Me.dgdHojoKamoku.ActivePosition = New MPosition(i, 0, 0)
                                Me.dgdHojoKamoku.ActivePosition = pos
                                Me.isNoSet = False
                                Return True
                            ElseIf returnCode.Equals(3) Then
                                .Focus()
                                pos = New MPosition(i, 5, 0)
                                Me.isNoSet = True
                                .ActivePosition = pos
                                Me.isNoSet = False
                                Me.dgdHojoKamoku.Controller.SetCellError(pos)
                                UIUtil.ShowMessage(Me.UserContext, MsgSelectTax, "", "", "", "", "", "")
                                Me.isNoSet = True
                                Me.dgdHojoKamoku.ActivePosition = New MPosition(i, 0, 0)
                                Me.dgdHojoKamoku.ActivePosition = pos
                                Me.isNoSet = False
                                Return True
                            ElseIf returnCode.Equals(4) Then
                                ' This branch names Me.dgdHojoKamoku directly, the same grid as
                                ' the With block.
                                Me.dgdHojoKamoku.Focus()
                                pos = New MPosition(i, 8, 0)
                                Me.isNoSet = True
                                Me.dgdHojoKamoku.ActivePosition = pos
                                Me.isNoSet = False
                                Me.dgdHojoKamoku.Controller.SetCellError(pos)
                                UIUtil.ShowMessage(Me.UserContext, MsgSelectSeikyu, "", "", "", "", "", "")
                                Me.isNoSet = True
                                Me.dgdHojoKamoku.ActivePosition = New MPosition(i, 0, 0)
                                Me.dgdHojoKamoku.ActivePosition = pos
                                Me.isNoSet = False
                                Return True
                            End If

                        End If

                    End If

                Next
            End If

            ' Reached only when no check above returned True.
            Return False

        End With

    End Function

#End Region

#End Region

End Class
