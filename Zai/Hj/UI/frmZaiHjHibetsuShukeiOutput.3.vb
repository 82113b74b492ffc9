' Builds the print conditions for a report print form and checks the screen before they are built.
' IsValidInputData first clears every error mark. It then calls GetListControls, which gathers the
' enabled designated-code boxes of the chosen account or sub-account group into m_JogaiIntList and
' m_ShiteiKamokuCodeData. Next it runs the Check functions in a fixed order and stops at the first
' one that reports a problem. Each check shows a message, marks and focuses the offending control,
' and returns True. SetZaiHjHibetsuShukeiOutputData then maps the radio buttons and inputs into a
' ZaiHjHibetsuShukeiInputData and attaches the dataset that GetListControls last stored.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Hj.Data
Imports Jalnorex.Ixvorio.Zai.Hj.UI.ServiceGateway

Partial Public Class frmZaiHjHibetsuShukeiOutput
    Inherits Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    ''' <summary>
    ''' 用紙選択データセット設定
    ''' </summary>
    Private Function SetZaiHjHibetsuShukeiOutputData() As ZaiHjHibetsuShukeiInputData
        '①画面の項目(確定済み)をデータセットにセットする
        'データセットのインスタンスを生成する
        Dim outputData As New ZaiHjHibetsuShukeiInputData

        ' If none of the three output options is checked, no exception is raised and OutputType is
        ' simply left as the new instance holds it.
        If optSelectOutputType0.Checked Then
            '出力種類:「出力」をデータセットにセットする
            outputData.OutputType = 0
        ElseIf optSelectOutputType1.Checked Then
            '出力種類:「プレビュー」をデータセットにセットする
            outputData.OutputType = 1
        ElseIf optSelectOutputType2.Checked Then
            '出力種類:「PDF」をデータセットにセットする
            outputData.OutputType = 2
        End If

        ' The mapping is inverted relative to the control suffix: optOutputKbn0 stores 1 and
        ' optOutputKbn1 stores 0. CheckKikbn uses the same mapping when it asks the gateway about
        ' the month count, so both places must change together.
        If optOutputKbn0.Checked Then
            '期区分:「当期」をデータセットにセットする
            outputData.KiKbn = 1

        ElseIf optOutputKbn1.Checked Then
            '期区分:「前期」をデータセットにセットする
            outputData.KiKbn = 0

        Else
            Throw New Pap05ArgumentException("期区分にエラーデータがあります。")
        End If

        '決算内容:「月数」をデータセットにセットする
        outputData.Tsukisu = uclOutputMonth.GetTsukisu()

        If optKessanShiwake0.Checked Then
            '決算仕訳:「含む」をデータセットにセットする
            outputData.KessanShiwakeKbn = 0
        ElseIf optKessanShiwake1.Checked Then
            '決算仕訳:「含まない」をデータセットにセットする
            outputData.KessanShiwakeKbn = 1
        Else
            Throw New Pap05ArgumentException("決算仕訳にエラーデータがあります。")
        End If

        If optOutputTanni0.Checked Then
            '金額単位:「円」をデータセットにセットする
            outputData.KingakuTanni = 0
        ElseIf optOutputTanni1.Checked Then
            '金額単位:「千円」をデータセットにセットする
            outputData.KingakuTanni = 1
        Else
            Throw New Pap05ArgumentException("金額単位にエラーデータがあります。")
        End If

        ' -1 only marks the range as not yet chosen. Each branch below replaces it with 0, 1 or 2
        ' or throws, so -1 never reaches OutputKamokuHani.
        Dim iOutputKamokuHani As Integer = -1

        If optSelectKanjoHojo0.Checked Then
            '出力科目区分:勘定科目
            outputData.OutputKamokuKbn = 0
            '出力範囲を設定
            If optKanjoShiteiSelectPrintRange0.Checked Then
                iOutputKamokuHani = 0

            ElseIf optKanjoShiteiSelectPrintRange1.Checked Then
                iOutputKamokuHani = 1

            ElseIf optKanjoShiteiSelectPrintRange2.Checked Then
                iOutputKamokuHani = 2

            Else
                Throw New Pap05ArgumentException("出力範囲にエラーデータがあります。")
            End If

            outputData.OutputKamokuHani = iOutputKamokuHani

            outputData.OutputKamokuKbn = 0

            ' The From/To codes are copied only for range 1. For ranges 0 and 2, KamokuCodeFrom
            ' and KamokuCodeTo stay unset.
            If iOutputKamokuHani = 1 Then
                outputData.KamokuCodeFrom = uclKanjoShiteiFromKamokuCode.Text
                outputData.KamokuCodeTo = uclKanjoShiteiToKamokuCode.Text
            End If
        ElseIf optSelectKanjoHojo1.Checked Then
            '出力科目区分:補助科目
            outputData.OutputKamokuKbn = 1
            '出力範囲を設定
            If optHojoShiteiSelectPrintRange0.Checked Then
                iOutputKamokuHani = 0

            ElseIf optHojoShiteiSelectPrintRange1.Checked Then
                iOutputKamokuHani = 1

            ElseIf optHojoShiteiSelectPrintRange2.Checked Then
                iOutputKamokuHani = 2

            Else
                Throw New Pap05ArgumentException("出力範囲にエラーデータがあります。")
            End If

            outputData.OutputKamokuHani = iOutputKamokuHani

            If iOutputKamokuHani = 1 Then
                outputData.KamokuCodeFrom = uclHojoShiteiFromHojoCode.Text
                outputData.KamokuCodeTo = uclHojoShiteiToHojoCode.Text
            End If

            ' Only the sub-account path records a parent account, taken from the selected row of
            ' uclHojoShiteiOutputKamokuCode. Validation has already required that control to
            ' contain text.
            outputData.KanjoKamokuCode = uclHojoShiteiOutputKamokuCode.GetSelectRow.KamokuCode
        Else
            Throw New Pap05ArgumentException("出力科目にエラーデータがあります。")
        End If
        ' m_ShiteiKamokuCodeData is whatever GetListControls last built. The codes sent therefore
        ' match the boxes only if IsValidInputData, which calls GetListControls, ran after the
        ' boxes were last edited.
        outputData.ShiteiKamokuCodeDs = m_ShiteiKamokuCodeData

        Return outputData
    End Function

    ''' <summary>
    ''' 指定勘定科目/指定補助科目テキストボックスに入力された値を収集
    ''' </summary>
    Private Sub GetListControls()
        ' renban starts at the Integer default of 0 and rises only for boxes that add a row, so
        ' sequence numbers have no gaps. For example, filled boxes 1, 3 and 4 get 0, 1 and 2, in
        ' the order the group's Controls collection yields them.
        Dim renban As Integer
        Dim shiteiKanjoKamokuCodeRow As CZaiShiteiKamokuCodeData.C_ZaiShiteiKamokuCodeRow
        Dim shiteiHojoKamokuCodeRow As CZaiShiteiKamokuCodeData.C_ZaiShiteiKamokuCodeRow
        Dim WkKanjoKamokuCodeData As New CZaiShiteiKamokuCodeData

        ' The list is cleared on every call, so it holds values from one group only: Integers for
        ' accounts and Strings for sub-accounts. The two duplicate checks cast to match.
        m_JogaiIntList.Clear()

        If optSelectKanjoHojo0.Checked Then
            For Each m_JogaiControl In gpbKanjoShiteiJogaiKamoku.Controls
                If TypeOf m_JogaiControl Is ZaiFwKamokuIDTextEditor Then
                    m_KamokuId = CType(m_JogaiControl, ZaiFwKamokuIDTextEditor)
                    If m_KamokuId.Enabled AndAlso 0 < m_KamokuId.Text.Length Then
                        ' CInt converts the text, so a non-numeric entry throws here, and entries
                        ' such as 010 and 10 become the same value.
                        m_JogaiIntList.Add(CInt(m_KamokuId.Text))
                        shiteiKanjoKamokuCodeRow = WkKanjoKamokuCodeData.C_ZaiShiteiKamokuCode.NewC_ZaiShiteiKamokuCodeRow
                        shiteiKanjoKamokuCodeRow.KamokuCode = m_KamokuId.Text
                        shiteiKanjoKamokuCodeRow.Renban = renban
                        WkKanjoKamokuCodeData.C_ZaiShiteiKamokuCode.AddC_ZaiShiteiKamokuCodeRow(shiteiKanjoKamokuCodeRow)
                        renban = renban + 1
                    End If
                End If
            Next
        ElseIf optSelectKanjoHojo1.Checked Then
            For Each m_JogaiControl In gpbHojoShiteiJogaiKamoku.Controls
                If TypeOf m_JogaiControl Is ZaiFwHojoIDTextEditor Then
                    m_HojoId = CType(m_JogaiControl, ZaiFwHojoIDTextEditor)
                    If m_HojoId.Enabled AndAlso 0 < m_HojoId.Text.Length Then
                        ' Sub-account codes are kept as text, so 010 and 10 remain distinct.
                        m_JogaiIntList.Add(m_HojoId.Text)
                        shiteiHojoKamokuCodeRow = WkKanjoKamokuCodeData.C_ZaiShiteiKamokuCode.NewC_ZaiShiteiKamokuCodeRow
                        shiteiHojoKamokuCodeRow.KamokuCode = m_HojoId.Text
                        shiteiHojoKamokuCodeRow.Renban = renban
                        WkKanjoKamokuCodeData.C_ZaiShiteiKamokuCode.AddC_ZaiShiteiKamokuCodeRow(shiteiHojoKamokuCodeRow)
                        renban = renban + 1
                    End If
                End If
            Next
        End If
        ' The new dataset replaces the field even when neither group option is checked; in that
        ' case it holds an empty table.
        m_ShiteiKamokuCodeData = WkKanjoKamokuCodeData
        ' Sorting places equal values next to each other. The duplicate checks still compare every
        ' pair, so sorting affects only which duplicate is reported first.
        m_JogaiIntList.Sort()
    End Sub

    ''' <summary>
    ''' 必須入力チェック
    ''' </summary>
    Private Function IsValidInputData() As Boolean

        'エラー表示をすべてクリア
        uclOutputMonth.ClearError()

        ' Marks left by a previous attempt are removed first, so only the control found by this
        ' run stays highlighted.
        uclKanjoShiteiFromKamokuCode.ClearError()
        uclKanjoShiteiToKamokuCode.ClearError()

        uclHojoShiteiOutputKamokuCode.ClearError()

        uclHojoShiteiFromHojoCode.ClearError()
        uclHojoShiteiToHojoCode.ClearError()

        uclKanjoShiteiKamokuCode1.ClearError()
        uclKanjoShiteiKamokuCode2.ClearError()
        uclKanjoShiteiKamokuCode3.ClearError()
        uclKanjoShiteiKamokuCode4.ClearError()
        uclKanjoShiteiKamokuCode5.ClearError()
        uclKanjoShiteiKamokuCode6.ClearError()
        uclKanjoShiteiKamokuCode7.ClearError()
        uclKanjoShiteiKamokuCode8.ClearError()
        uclKanjoShiteiKamokuCode9.ClearError()
        uclKanjoShiteiKamokuCode10.ClearError()

        uclHojoShiteiKamokuCode1.ClearError()
        uclHojoShiteiKamokuCode2.ClearError()
        uclHojoShiteiKamokuCode3.ClearError()
        uclHojoShiteiKamokuCode4.ClearError()
        uclHojoShiteiKamokuCode5.ClearError()
        uclHojoShiteiKamokuCode6.ClearError()
        uclHojoShiteiKamokuCode7.ClearError()
        uclHojoShiteiKamokuCode8.ClearError()
        uclHojoShiteiKamokuCode9.ClearError()
        uclHojoShiteiKamokuCode10.ClearError()

        'テキストボックスに入力された値をデータセットに格納する
        GetListControls()

        ' Returns True as soon as any check finds an error and False only when every check passes.
        ' Each Check function shows its own message and sets focus, so this method only stops at
        ' the first True.
        If optSelectKanjoHojo0.Checked Then
            If optKanjoShiteiSelectPrintRange0.Checked Then
                If CheckOutputKamoku0() Then
                    Return True
                End If
            ElseIf optKanjoShiteiSelectPrintRange1.Checked Then
                ' For range 1 the From/To bounds are checked first, which ensures
                ' CheckOutputKamoku1_2 compares the boxes against non-empty bounds. Duplicates are
                ' checked last.
                If CheckOutputKamoku1() Then
                    Return True
                End If
                If CheckOutputKamoku1_2() Then
                    Return True
                End If

                If CheckOutputKamoku0() Then
                    Return True
                End If
            ElseIf optKanjoShiteiSelectPrintRange2.Checked Then
                ' For range 2, duplicates are checked before requiring at least one designated
                ' code.
                If CheckOutputKamoku0() Then
                    Return True
                End If
                If CheckOutputKamoku2() Then
                    Return True
                End If
            End If
        ElseIf optSelectKanjoHojo1.Checked Then
            ' In the sub-account path the parent account code is required before any range or
            ' duplicate check.
            If CheckHojoShiteiOutputKamokuCode() Then
                Return True
            End If
            If optHojoShiteiSelectPrintRange0.Checked Then
                If CheckOutputKamoku0_1() Then
                    Return True
                End If

            ElseIf optHojoShiteiSelectPrintRange1.Checked Then
                If CheckOutputKamoku1() Then
                    Return True
                End If
                If CheckOutputKamoku1_2() Then
                    Return True
                End If
                If CheckOutputKamoku0_1() Then
                    Return True
                End If
            ElseIf optHojoShiteiSelectPrintRange2.Checked Then
                If CheckOutputKamoku0_1() Then
                    Return True
                End If
                If CheckOutputKamoku2() Then
                    Return True
                End If
            End If
        End If

        ' The month check must come before CheckKikbn, because CheckKikbn passes the month value
        ' to the gateway.
        If CheckOutputMonth() Then
            Return True
        End If

        If CheckKikbn() Then
            Return True
        End If

        '科目・補助コード
        If uclHojoShiteiOutputKamokuCode.Text.Length = 0 AndAlso optSelectKanjoHojo1.Checked Then
            UIUtil.ShowMessage(UserContext, ErrKamokuCode)
            uclHojoShiteiOutputKamokuCode.SetError()
            uclHojoShiteiOutputKamokuCode.Focus()
            Return True
        End If

        Return False

    End Function

    ''' <summary>
    ''' Compares every pair in m_JogaiIntList as Integers. On the first equal pair it shows the
    ''' message and marks the first box in the group whose numeric value matches. Example: boxes 10,
    ''' 3, 10 give the sorted list 3, 10, 10; iCount 1 and iLoop 2 match, and the first box holding
    ''' 10 is marked and focused.
    ''' </summary>
    Private Function CheckOutputKamoku0() As Boolean
        '勘定科目
        Dim errFlg As Boolean

        ' The outer bound Count - 1 - 1 stops at the second-to-last entry. With zero or one
        ' entries neither loop runs and False is returned.
        For iCount = 0 To m_JogaiIntList.Count - 1 - 1
            For iLoop = iCount + 1 To m_JogaiIntList.Count - 1
                If CType(m_JogaiIntList(iCount), Integer) = CType(m_JogaiIntList(iLoop), Integer) Then
                    UIUtil.ShowMessage(UserContext, ErrDuplicationKanjo)
                    For Each ctl In gpbKanjoShiteiJogaiKamoku.Controls
                        If TypeOf ctl Is ZaiFwKamokuIDTextEditor Then
                            Dim txt As ZaiFwKamokuIDTextEditor = CType(ctl, ZaiFwKamokuIDTextEditor)
                            ' The box text is converted to Integer again rather than compared as
                            ' text, so a box holding 010 matches a listed 10.
                            If 0 < txt.Text.Length AndAlso CType(txt.Text, Integer) = CType(m_JogaiIntList(iCount), Integer) Then
                                txt.SetError()
                                txt.Focus()
                                errFlg = True
                                Return errFlg
                            End If
                        End If
                    Next
                End If
            Next
        Next

        Return errFlg
    End Function

    ''' <summary>
    ''' Runs the same pairwise search as CheckOutputKamoku0, but on the sub-account strings with
    ''' exact String.Equals, so 010 and 10 do not count as duplicates.
    ''' </summary>
    Private Function CheckOutputKamoku0_1() As Boolean
        '補助科目
        Dim errFlg As Boolean

        For iCount = 0 To m_JogaiIntList.Count - 1 - 1
            For iLoop = iCount + 1 To m_JogaiIntList.Count - 1
                Dim strIdLoopValue As String = CType(m_JogaiIntList(iCount), String)
                Dim strIdCountValue As String = CType(m_JogaiIntList(iLoop), String)
                If CType(strIdLoopValue, String).Equals(strIdCountValue) Then
                    UIUtil.ShowMessage(UserContext, ErrDuplicationHojo)
                    For Each ctl In gpbHojoShiteiJogaiKamoku.Controls
                        If TypeOf ctl Is ZaiFwHojoIDTextEditor Then
                            Dim txt As ZaiFwHojoIDTextEditor = CType(ctl, ZaiFwHojoIDTextEditor)
                            If 0 < txt.Text.Length AndAlso txt.Text.Equals(strIdLoopValue) Then
                                txt.SetError()
                                txt.Focus()
                                errFlg = True
                                Return errFlg
                            End If
                        End If
                    Next
                End If
            Next
        Next

        Return errFlg
    End Function

    ''' <summary>
    ''' Returns False by falling off the end when no rule fails. This includes the case where the
    ''' From box is disabled, in which case both bounds are skipped.
    ''' </summary>
    Private Function CheckOutputKamoku1() As Boolean
        '科目範囲が「選択結果外」の場合
        Dim errFlg As Boolean

        If optSelectKanjoHojo0.Checked Then
            If uclKanjoShiteiFromKamokuCode.Enabled Then
                If uclKanjoShiteiFromKamokuCode.Text.Length = 0 Then
                    UIUtil.ShowMessage(UserContext, ErrKamokuCode)
                    uclKanjoShiteiFromKamokuCode.SetError()
                    uclKanjoShiteiFromKamokuCode.Focus()
                    Return True
                End If
                If uclKanjoShiteiToKamokuCode.Text.Length = 0 Then
                    UIUtil.ShowMessage(UserContext, ErrKamokuCode)
                    uclKanjoShiteiToKamokuCode.SetError()
                    uclKanjoShiteiToKamokuCode.Focus()
                    Return True
                End If
                ' String.Compare orders the codes as culture-sensitive text, not as numbers. From
                ' 9 with To 10 is rejected because 10 sorts before 9, while From 100 with To 20
                ' passes.
                If String.Compare(uclKanjoShiteiToKamokuCode.Text, uclKanjoShiteiFromKamokuCode.Text) < 0 Then
                    UIUtil.ShowMessage(UserContext, ErrJiOver)
                    uclKanjoShiteiFromKamokuCode.SetError()
                    uclKanjoShiteiToKamokuCode.SetError()
                    uclKanjoShiteiFromKamokuCode.Focus()
                    Return True
                End If
            End If
        ElseIf optSelectKanjoHojo1.Checked Then
            If uclHojoShiteiFromHojoCode.Enabled Then
                If uclHojoShiteiFromHojoCode.Text.Length = 0 Then
                    UIUtil.ShowMessage(UserContext, ErrHojoCode)
                    uclHojoShiteiFromHojoCode.SetError()
                    uclHojoShiteiFromHojoCode.Focus()
                    Return True
                End If
                If uclHojoShiteiToHojoCode.Text.Length = 0 Then
                    UIUtil.ShowMessage(UserContext, ErrHojoCode)
                    uclHojoShiteiToHojoCode.SetError()
                    uclHojoShiteiToHojoCode.Focus()
                    Return True
                End If
                If String.Compare(uclHojoShiteiToHojoCode.Text, uclHojoShiteiFromHojoCode.Text) < 0 Then
                    UIUtil.ShowMessage(UserContext, ErrJiOver)
                    uclHojoShiteiFromHojoCode.SetError()
                    uclHojoShiteiToHojoCode.SetError()
                    uclHojoShiteiFromHojoCode.Focus()
                    Return True
                End If
            End If
        Else
            ' Reached only when neither the account option nor the sub-account option is checked.
            Throw New Pap05ArgumentException("科目範囲にエラーデータがあります。")
        End If
    End Function

    ''' <summary>
    ''' Requires every enabled, non-empty designated box to lie between From and To, using the same
    ''' text ordering. Example with From 100 and To 200: 150 passes, but 50 fails because 50 sorts
    ''' after 200. When no box is out of range, False is returned implicitly.
    ''' </summary>
    Private Function CheckOutputKamoku1_2() As Boolean
        '選択結果ならば次の検証をする
        Dim errFlg As Boolean

        If optSelectKanjoHojo0.Checked Then
            For Each m_JogaiControl In gpbKanjoShiteiJogaiKamoku.Controls
                If TypeOf m_JogaiControl Is ZaiFwKamokuIDTextEditor Then
                    m_KamokuId = CType(m_JogaiControl, ZaiFwKamokuIDTextEditor)
                    If 0 < m_KamokuId.Text.Length AndAlso m_KamokuId.Enabled = True Then
                        ' Or evaluates both comparisons; a box above To or below From is enough to
                        ' fail.
                        If (String.Compare(uclKanjoShiteiToKamokuCode.Text, m_KamokuId.Text) < 0 Or String.Compare(m_KamokuId.Text, uclKanjoShiteiFromKamokuCode.Text) < 0) Then
                            UIUtil.ShowMessage(UserContext, ErrAppointKamokuHanni)
                            m_KamokuId.SetError()
                            m_KamokuId.Focus()
                            errFlg = True
                            Return errFlg
                        End If
                    End If
                End If
            Next
        ElseIf optSelectKanjoHojo1.Checked Then
            For Each m_JogaiControl In gpbHojoShiteiJogaiKamoku.Controls
                If TypeOf m_JogaiControl Is ZaiFwHojoIDTextEditor Then
                    m_HojoId = CType(m_JogaiControl, ZaiFwHojoIDTextEditor)
                    If 0 < m_HojoId.Text.Length AndAlso m_HojoId.Enabled = True Then
                        If (String.Compare(uclHojoShiteiToHojoCode.Text, m_HojoId.Text) < 0 Or String.Compare(m_HojoId.Text, uclHojoShiteiFromHojoCode.Text) < 0) Then
                            UIUtil.ShowMessage(UserContext, ErrAppointKamokuHanni)
                            m_HojoId.SetError()
                            ' Only the first out-of-range box is marked, because the method
                            ' returns at once.
                            m_HojoId.Focus()
                            errFlg = True
                            Return errFlg
                        End If
                    End If
                End If
            Next
        End If
    End Function

    ''' <summary>
    ''' The codes are concatenated only to test whether any enabled box has text. A zero-length
    ''' result means every enabled box is blank, and the first box of the group receives the mark
    ''' and focus.
    ''' </summary>
    Private Function CheckOutputKamoku2() As Boolean
        'すべてならば科目コードの入力が必須
        Dim kanjoKamokuCode As String = Nothing

        If optSelectKanjoHojo0.Checked Then
            For Each m_JogaiControl In gpbKanjoShiteiJogaiKamoku.Controls
                If TypeOf m_JogaiControl Is ZaiFwKamokuIDTextEditor Then
                    m_KamokuId = CType(m_JogaiControl, ZaiFwKamokuIDTextEditor)
                    If m_KamokuId.Enabled Then
                        kanjoKamokuCode = kanjoKamokuCode + m_KamokuId.Text
                    End If
                End If
            Next
            If kanjoKamokuCode.Length = 0 Then
                UIUtil.ShowMessage(UserContext, ErrKamokuCode)
                uclKanjoShiteiKamokuCode1.SetError()
                uclKanjoShiteiKamokuCode1.Focus()
                Return True
            End If
        ElseIf optSelectKanjoHojo1.Checked Then
            For Each m_JogaiControl In gpbHojoShiteiJogaiKamoku.Controls
                If TypeOf m_JogaiControl Is ZaiFwHojoIDTextEditor Then
                    m_HojoId = CType(m_JogaiControl, ZaiFwHojoIDTextEditor)
                    If m_HojoId.Enabled Then
                        kanjoKamokuCode = kanjoKamokuCode + m_HojoId.Text
                    End If
                End If
            Next
            ' For sub-accounts the message is ErrHojoCode rather than ErrKamokuCode, and the first
            ' sub-account box is marked.
            If kanjoKamokuCode.Length = 0 Then
                UIUtil.ShowMessage(UserContext, ErrHojoCode)
                uclHojoShiteiKamokuCode1.SetError()
                uclHojoShiteiKamokuCode1.Focus()
                Return True
            End If
        End If

    End Function

    ''' <summary>
    ''' A null Value means no month count was entered. Otherwise False is returned implicitly.
    ''' </summary>
    Private Function CheckOutputMonth() As Boolean
        '月数入力チェック
        If uclOutputMonth.Value Is Nothing Then
            UIUtil.ShowMessage(UserContext, ErrTsukiHanni)
            uclOutputMonth.SetError()
            uclOutputMonth.Focus()
            Return True
        End If
    End Function

    Private Function CheckKikbn() As Boolean
        Dim tmpNewOldKbn As Integer = 0
        Dim errFlg As Boolean

        ' Repeats the inverted mapping from SetZaiHjHibetsuShukeiOutputData, so the gateway
        ' receives the same period value that will later be stored in KiKbn.
        If optOutputKbn0.Checked Then
            tmpNewOldKbn = 1
        ElseIf optOutputKbn1.Checked Then
            tmpNewOldKbn = 0
        Else
            Throw New Pap05ArgumentException("期区分にエラーデータがあります。")
        End If

        ' The gateway decides whether the month count is allowed for the chosen period.
        ' NullReplace.NInt converts the month value for the call, and a False answer is reported
        ' as an error on the month control.
        Dim gw As New ZaiFwTsukisuCalcLogicGW
        If (optOutputKbn1.Checked = True _
           Or optOutputKbn0.Checked = True) AndAlso gw.HasTsukiInputCheck(UserContext, tmpNewOldKbn, NullReplace.NInt(uclOutputMonth.Value)) = False Then
            UIUtil.ShowMessage(UserContext, ErrJigyonendoHanni)
            uclOutputMonth.SetError()
            uclOutputMonth.Focus()
            Return True
        End If
    End Function

    Private Function CheckHojoShiteiOutputKamokuCode() As Boolean
        '科目・補助コード
        Dim errFlg As Boolean = False

        ' Used by the sub-account path before any range or duplicate check. It reports an empty
        ' parent account code.
        If uclHojoShiteiOutputKamokuCode.Text.Length = 0 Then
            UIUtil.ShowMessage(UserContext, ErrKamokuCode)
            uclHojoShiteiOutputKamokuCode.SetError()
            uclHojoShiteiOutputKamokuCode.Focus()
            errFlg = True
        End If

        Return errFlg
    End Function
End Class
