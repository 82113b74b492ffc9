' Validates the check period entered on the error-check screen, and moves search-pattern entries
' up or down in the sheet while keeping the grid and the M_ZaiShiwakeErrCheck table in step.
' IsValidInputData clears the error marks on the four date fields and runs CheckDate. If
' m_CheckShijiHolder is Nothing, it then checks both ends of the period against the posting
' calendar through ZaiFwTsukisuCalcLogicGW before IsCheckInput and the range test; otherwise only
' IsCheckInput and the range test run. ChangeUpData and ChangeDownData swap the two visible
' columns of the active row with a neighbour, then call ChangeUpTradeData or ChangeDownTradeData
' to swap the matching table rows, which are found by SerialNumber. m_TableEvent is set to Nothing
' before each swap and pointed back at the table afterwards.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Kc.Data
Imports Jalnorex.Ixvorio.Zai.Kc.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

Partial Public Class frmZaiKcShiwakeErrorCheckShiji
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "定数"

#End Region

#Region "フィールド"


#End Region


    ''' <summary>
    ''' 入力されたデータが適切かどうかの検証を行う
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsValidInputData() As Boolean

        ' A return of True means a check failed and the user has already been told and sent to the
        ' field. False means every check passed.
        Try

            '険視対象のコントロールに設定されていたエラーを解除します
            Me.txtFromCheckKikanMonth.ClearError()

            Me.txtFromCheckKikanDay.ClearError()

            ''To
            Me.txtToCheckKikanMonth.ClearError()

            Me.txtToCheckKikanDay.ClearError()
            '日付逆転チェックを行います。
            If Me.CheckDate Then Return True

            ' The gateway is created before the branch, but it is used only where
            ' m_CheckShijiHolder is Nothing.
            Dim logic As New ZaiFwTsukisuCalcLogicGW

            '画面を開いた遷移元が仕訳エラーチェック(指示登録)の場合
            If m_CheckShijiHolder Is Nothing Then

                '開始日(月度)の仕分日付に設定されているかチェックをかけます。
                If Me.optOutputKbn0.Checked Then
                    ' The second argument is 1 under optOutputKbn0 and 0 under optOutputKbn1.
                    ' Month and day are converted with CInt, so empty or non-numeric text throws,
                    ' and the Catch below then returns True.
                    If Not logic.HasShiwakeGappiInputCheck(Me.UserContext, 1, CInt(Me.txtFromCheckKikanMonth.Text), CInt(Me.txtFromCheckKikanDay.Text)) Then
                        ' The message key selects the text, and the six empty strings fill its
                        ' placeholders.
                        UIUtil.ShowMessage(UserContext, ErrTsukiHanni, "", "", "", "", "", "")
                        '開始日(月度)にフォーカスを当てます。
                        Me.txtFromCheckKikanMonth.SetError()
                        Me.txtFromCheckKikanMonth.Focus()
                        ' Each failing check returns at once, so the user sees one message and one
                        ' focused field at a time, and the remaining checks are skipped.
                        Return True
                    End If
                    '終了日(月度)の仕分日付に設定されているかチェックをかけます。
                    If Not logic.HasShiwakeGappiInputCheck(Me.UserContext, 1, CInt(Me.txtToCheckKikanMonth.Text), CInt(Me.txtToCheckKikanDay.Text)) Then
                        UIUtil.ShowMessage(UserContext, ErrTsukiHanni, "", "", "", "", "", "")
                        '終了日(月度)にフォーカスを当てます。
                        Me.txtToCheckKikanMonth.SetError()
                        Me.txtToCheckKikanMonth.Focus()
                        Return True
                    End If

                    '委譲先(区分)を処理
                    If Not Me.IsCheckInput Then
                        ' The range is compared using the m_CheckFromDate and m_CheckToDate
                        ' fields. An equal start and end date passes, and only an end date earlier
                        ' than the start fails.
                        If Not (m_CheckToDate >= m_CheckFromDate) Then
                            UIUtil.ShowMessage(UserContext, ErrJiOver, "", "", "", "", "", "")
                            '開始日(期間月)にフォーカスを当てます。
                            Me.txtFromCheckKikanMonth.SetError()
                            Me.txtFromCheckKikanDay.SetError()
                            Me.txtToCheckKikanMonth.SetError()
                            Me.txtToCheckKikanDay.SetError()
                            ' On a reversed range all four fields are marked, and focus goes to
                            ' the start month.
                            Me.txtFromCheckKikanMonth.Focus()
                            Return True
                        End If
                    Else
                        ' When IsCheckInput reports a problem, this method returns True without
                        ' showing any message of its own.
                        Return True
                    End If
                End If

                ' This is a separate If rather than an ElseIf. When neither option button is
                ' checked, both blocks are skipped and only CheckDate has run before Return False.
                If Me.optOutputKbn1.Checked Then
                    '開始日(期間月)の仕分日付に設定されているかチェックをかけます。
                    If Not logic.HasShiwakeGappiInputCheck(Me.UserContext, 0, CInt(Me.txtFromCheckKikanMonth.Text), CInt(Me.txtFromCheckKikanDay.Text)) Then
                        UIUtil.ShowMessage(UserContext, ErrTsukiHanni, "", "", "", "", "", "")
                        '開始日(期間月)にフォーカスを当てます。
                        Me.txtFromCheckKikanMonth.SetError()
                        Me.txtFromCheckKikanMonth.Focus()
                        Return True
                    End If
                    '終了日(期間月)の仕分日付に設定されているかチェックをかけます。
                    If Not logic.HasShiwakeGappiInputCheck(Me.UserContext, 0, CInt(Me.txtToCheckKikanMonth.Text), CInt(Me.txtToCheckKikanDay.Text)) Then
                        UIUtil.ShowMessage(UserContext, ErrTsukiHanni, "", "", "", "", "", "")
                        '終了日(期間月)にフォーカスを当てます。
                        Me.txtToCheckKikanMonth.SetError()
                        Me.txtToCheckKikanMonth.Focus()
                        Return True
                    End If

                    '委譲先(区分)を処理
                    If Not Me.IsCheckInput Then
                        ' Same inclusive comparison as the optOutputKbn0 block. For example, a
                        ' start and end on the same day passes.
                        If Not (m_CheckToDate >= m_CheckFromDate) Then
                            UIUtil.ShowMessage(UserContext, ErrJiOver, "", "", "", "", "", "")
                            '開始日(期間月)にフォーカスを当てます。
                            Me.txtFromCheckKikanMonth.SetError()
                            Me.txtFromCheckKikanDay.SetError()
                            Me.txtToCheckKikanMonth.SetError()
                            Me.txtToCheckKikanDay.SetError()
                            Me.txtFromCheckKikanMonth.Focus()
                            Return True
                        End If
                    Else
                        ' As in the block above, IsCheckInput alone decides the failure here, with
                        ' no message from this method.
                        Return True
                    End If

                End If

                '画面を開いた遷移元が仕訳エラーチェック(実行)の場合
            ElseIf m_CheckShijiHolder IsNot Nothing Then

                '委譲先(区分)を処理
                If Not Me.IsCheckInput Then
                    ' In this branch the posting calendar checks are not made. The range is
                    ' compared using the values from CheckFromNengappi and CheckToNengappi rather
                    ' than the date fields.
                    If Not (CheckToNengappi() >= CheckFromNengappi()) Then
                        UIUtil.ShowMessage(UserContext, ErrJiOver, "", "", "", "", "", "")
                        '開始日(期間月)にフォーカスを当てます。
                        Me.txtFromCheckKikanMonth.SetError()
                        Me.txtFromCheckKikanDay.SetError()
                        Me.txtToCheckKikanMonth.SetError()
                        Me.txtToCheckKikanDay.SetError()
                        Me.txtFromCheckKikanMonth.Focus()
                        Return True
                    End If
                Else
                    Return True
                End If

            Else
                Throw New Pap05ArgumentException("データホルダ取得時にエラーが発生しました。")
            End If


            ' Reached only when every check in the branch that ran has passed.
            Return False

        Catch ex As Exception
            ' Any exception, including a CInt conversion failure on the date text, is reported
            ' here and treated as a failed check by returning True.
            UIUtil.ShowErrorMessage("出力月のエラーチェックでエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return True
        End Try
    End Function


    ''' <summary>
    ''' 上段の行と入れ替え処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ChangeUpData()
        ' The grid cells are swapped first and the table rows second. ChangeUpTradeData catches
        ' its own errors, so a failure there never reaches this Catch, and the grid swap and
        ' cursor move still take effect.
        Try


            Dim activePositionRow As Integer

            Dim changeMasterText As String

            Dim changeShiwakeHyojunText As String

            Dim SheetRowCount As Integer

            m_TableEvent = Nothing

            ' The grid row of the active cell is the row being moved.
            activePositionRow = Me.shtSearchPattern.ActivePosition.Row

            changeMasterText = String.Empty
            ' A swap needs a row above and a pattern name in column 1 of both rows. For active row
            ' 0, or when either name is empty, neither the grid nor the table changes.
            changeShiwakeHyojunText = String.Empty


            '空行以外だった場合行の入替を行う
            If activePositionRow <> 0 Then

                '空行以外の場合
                If Not Me.shtSearchPattern.Item(1, activePositionRow).Text.Equals(String.Empty) And Not Me.shtSearchPattern.Item(1, activePositionRow - 1).Text.Equals(String.Empty) Then

                    '入れ替え元(マスター行)の内容を退避
                    changeMasterText = Me.shtSearchPattern.Item(0, activePositionRow).Text

                    '入れ替え元(マスター行)の内容を退避
                    changeShiwakeHyojunText = Me.shtSearchPattern.Item(1, activePositionRow).Text
                    '1行上のマスター行と入れかえ
                    Me.shtSearchPattern.Item(0, activePositionRow).Text = Me.shtSearchPattern.Item(0, activePositionRow - 1).Text
                    '1行上のマスター行と入れかえ
                    Me.shtSearchPattern.Item(1, activePositionRow).Text = Me.shtSearchPattern.Item(1, activePositionRow - 1).Text

                    '1行上の仕訳標準と入れ替え
                    Me.shtSearchPattern.Item(0, activePositionRow - 1).Text = changeMasterText
                    '1行上の仕訳標準と入れ替え
                    Me.shtSearchPattern.Item(1, activePositionRow - 1).Text = changeShiwakeHyojunText

                    '1行上と入れ替えたデータをテーブルに書き込む
                    ChangeUpTradeData(activePositionRow)
                    'アクティブセル
                    Me.shtSearchPattern.ActivePosition = New GrapeCity.Win.ElTabelle.Position(Me.shtSearchPattern.ActivePosition.Column, activePositionRow - 1)

                End If

            End If

            ' The field is pointed back at the table only after the grid edits and the table swap
            ' are finished.
            m_TableEvent = m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck

            ' Runs whether or not a swap took place, so the F10 state is refreshed after every
            ' attempt.
            SetF10Button()
            Exit Sub

        Catch ex As Exception
            UIUtil.ShowErrorMessage("1行上段の行と入れ替え処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' 下段の行とを入れ替え処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ChangeDownData()
        ' Mirrors ChangeUpData toward the row below. The swap is bounded by GetNumber rather than
        ' by the sheet's row count.
        Try


            Dim activePositionRow As Integer

            Dim changeMasterText As String

            Dim changeShiwakeHyojunText As String

            Dim SheetRowCount As Integer

            m_TableEvent = Nothing

            ' The active cell's row is the row being moved down.
            activePositionRow = Me.shtSearchPattern.ActivePosition.Row

            changeMasterText = String.Empty
            changeShiwakeHyojunText = String.Empty

            ' With GetNumber returning 5, for example, row 3 can move down because 3 + 1 < 5, but
            ' row 4 cannot.
            SheetRowCount = 0

            '最大行数を取得
            SheetRowCount = GetNumber()


            '空行以外だった場合行の入替を行う
            If activePositionRow + 1 < SheetRowCount Then

                '空行以外の場合
                If Not Me.shtSearchPattern.Item(1, activePositionRow).Text.Equals(String.Empty) And Not Me.shtSearchPattern.Item(1, activePositionRow + 1).Text.Equals(String.Empty) Then

                    '入れ替え元(マスター行)の内容を退避
                    changeMasterText = Me.shtSearchPattern.Item(0, activePositionRow).Text
                    '入れ替え元(マスター行)の内容を退避
                    changeShiwakeHyojunText = Me.shtSearchPattern.Item(1, activePositionRow).Text
                    '1行下のマスター行と入れかえ
                    Me.shtSearchPattern.Item(0, activePositionRow).Text = Me.shtSearchPattern.Item(0, activePositionRow + 1).Text
                    '1行下のマスター行と入れかえ
                    Me.shtSearchPattern.Item(1, activePositionRow).Text = Me.shtSearchPattern.Item(1, activePositionRow + 1).Text
                    '1行下の仕訳標準と入れ替え
                    Me.shtSearchPattern.Item(0, activePositionRow + 1).Text = changeMasterText
                    '1行下の仕訳標準と入れ替え
                    Me.shtSearchPattern.Item(1, activePositionRow + 1).Text = changeShiwakeHyojunText

                    '1行下と入れ替えたデータをテーブルに書き込む
                    ChangeDownTradeData(activePositionRow)
                    'アクティブセル
                    Me.shtSearchPattern.ActivePosition = New GrapeCity.Win.ElTabelle.Position(Me.shtSearchPattern.ActivePosition.Column, activePositionRow + 1)

                End If

            End If

            ' Set back to the table whether or not a swap took place.
            m_TableEvent = m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck

            SetF10Button()
            Exit Sub

        Catch ex As Exception
            ' ChangeDownTradeData handles its own errors, so this message covers only the grid
            ' steps and GetNumber.
            UIUtil.ShowErrorMessage("1行下段の行と入れ替え処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 入力した行をキーにして上の行と入力内容を入れ替える
    ''' </summary>
    ''' <param name="activePositionRow">入力行</param>
    ''' <remarks></remarks>
    Private Sub ChangeUpTradeData(ByVal activePositionRow As Integer)

        ' Swaps the content of two table rows while each row keeps its SerialNumber. For active
        ' sheet row 3, firstDr is the row with serial 4 (row + 1 via SearchFromIndex) and secondDr
        ' the row with serial 3 (row via SearchToIndex). Afterwards serial 3 holds the pattern
        ' that was at serial 4, matching the grid, where that pattern moved up.
        Try

            Dim firstDr As ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheckRow
            Dim secondDr As ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheckRow

            Dim firstRowIndex As Integer = 0
            Dim secondRowIndex As Integer = 0

            ' uDr comes from NewM_ZaiShiwakeErrCheckRow and is never added to the table. It only
            ' keeps secondDr's original values while secondDr is overwritten.
            Dim uDr As ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheckRow

            Dim firstSerialNumber As Integer = -1
            Dim secondSerialNumber As Integer = -1


            '入れ替え元の行を取得
            firstRowIndex = SearchFromIndex(activePositionRow)
            ' Both searches fall back to index 0 when no serial matches. If both do, firstDr and
            ' secondDr are the same row, and the copies below write that row onto itself.
            secondRowIndex = SearchToIndex(activePositionRow)

            '入れ替え先の行を格納するためのデータロウを追加
            firstDr = m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck(firstRowIndex)
            ' On an empty table this indexer throws, and the Catch at the end shows the message
            ' with neither row changed.
            secondDr = m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck(secondRowIndex)

            '入れ替え用のテーブル
            uDr = m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck.NewM_ZaiShiwakeErrCheckRow

            ' Every column of secondDr is saved, including SerialNumber, before any of secondDr's
            ' columns are overwritten.
            uDr.JimushoID = secondDr.JimushoID
            uDr.NaibuID = secondDr.NaibuID
            uDr.SerialNumber = secondDr.SerialNumber
            uDr.JikkoKbn = secondDr.JikkoKbn
            uDr.SearchPatternName = secondDr.SearchPatternName
            uDr.KariKamokuNaibuIDFrom = secondDr.KariKamokuNaibuIDFrom
            uDr.KariHojoNaibuIDFrom = secondDr.KariHojoNaibuIDFrom
            uDr.KariKamokuNaibuIDTo = secondDr.KariKamokuNaibuIDTo
            uDr.KariHojoNaibuIDTo = secondDr.KariHojoNaibuIDTo
            uDr.KariRonriKbn = secondDr.KariRonriKbn
            uDr.KashiKamokuNaibuIDFrom = secondDr.KashiKamokuNaibuIDFrom
            uDr.KashiHojoNaibuIDFrom = secondDr.KashiHojoNaibuIDFrom
            uDr.KashiKamokuNaibuIDTo = secondDr.KashiKamokuNaibuIDTo
            uDr.KashiHojoNaibuIDTo = secondDr.KashiHojoNaibuIDTo
            uDr.KessanShiwakeKbn = secondDr.KessanShiwakeKbn
            uDr.DenpyoNumberFrom = secondDr.DenpyoNumberFrom
            uDr.DenpyoNumberTo = secondDr.DenpyoNumberTo
            uDr.NKingakuFrom = secondDr.NKingakuFrom
            uDr.NKingakuTo = secondDr.NKingakuTo
            uDr.Tekiyo1 = secondDr.Tekiyo1
            uDr.Tekiyo2 = secondDr.Tekiyo2
            uDr.Tekiyo3 = secondDr.Tekiyo3
            uDr.TekiyoRonriKbn = secondDr.TekiyoRonriKbn
            uDr.BumonKariKashiKbn = secondDr.BumonKariKashiKbn
            uDr.BumonNaibuIDFrom = secondDr.BumonNaibuIDFrom
            uDr.BumonNaibuIDTo = secondDr.BumonNaibuIDTo
            uDr.InputKariKashiKbn = secondDr.InputKariKashiKbn
            uDr.InputMatchKbn = secondDr.InputMatchKbn
            uDr.NInputKbn = secondDr.NInputKbn
            uDr.ZeiritsuKariKashiKbn = secondDr.ZeiritsuKariKashiKbn
            uDr.ZeiritsuMatchKbn = secondDr.ZeiritsuMatchKbn
            uDr.ZeiritsuKbn = secondDr.ZeiritsuKbn
            uDr.KazeiKariKashiKbn = secondDr.KazeiKariKashiKbn
            uDr.KazeiMatchKbn = secondDr.KazeiMatchKbn
            uDr.KazeiKbnFrom = secondDr.KazeiKbnFrom
            uDr.KazeiKbnTo = secondDr.KazeiKbnTo
            uDr.SeikyuKariKashiKbn = secondDr.SeikyuKariKashiKbn
            uDr.SeikyuMatchKbn = secondDr.SeikyuMatchKbn
            uDr.NSeikyuKbn = secondDr.NSeikyuKbn
            uDr.ZeikomiSanmanKbn = secondDr.ZeikomiSanmanKbn
            uDr.KakuninMarkNaibuID = secondDr.KakuninMarkNaibuID
            uDr.NFusenColorKbn = secondDr.NFusenColorKbn
            uDr.FusenText = secondDr.FusenText
            uDr.NaibuTorihikiKbn = secondDr.NaibuTorihikiKbn
            uDr.DeleteKbn = secondDr.DeleteKbn
            ' SortNumber is saved with the other columns, so it moves with the content.
            uDr.SortNumber = secondDr.SortNumber

            ' The two serials are read before either row is written, because both rows have their
            ' SerialNumber reassigned below.
            firstSerialNumber = firstDr.SerialNumber
            secondSerialNumber = secondDr.SerialNumber

            ' JimushoID and NaibuID move with the content, so the identifiers travel with the
            ' pattern.
            secondDr.JimushoID = firstDr.JimushoID
            secondDr.NaibuID = firstDr.NaibuID

            ' Debug.WriteLine runs only in builds where DEBUG is defined.
            Debug.WriteLine("シリアルナンバー入れ替え前[firstSerialNumber:" + firstSerialNumber.ToString + "][secondSerialNumber:" + secondSerialNumber.ToString + "] ")

            ' secondDr carries -1 as its serial while it takes firstDr's content, so for the
            ' duration of the copy no two rows in the table share a serial. Its own saved serial
            ' is written back as the final step.
            secondDr.SerialNumber = -1

            secondDr.JikkoKbn = firstDr.JikkoKbn
            secondDr.SearchPatternName = firstDr.SearchPatternName
            secondDr.KariKamokuNaibuIDFrom = firstDr.KariKamokuNaibuIDFrom
            secondDr.KariHojoNaibuIDFrom = firstDr.KariHojoNaibuIDFrom
            secondDr.KariKamokuNaibuIDTo = firstDr.KariKamokuNaibuIDTo
            secondDr.KariHojoNaibuIDTo = firstDr.KariHojoNaibuIDTo
            secondDr.KariRonriKbn = firstDr.KariRonriKbn
            secondDr.KashiKamokuNaibuIDFrom = firstDr.KashiKamokuNaibuIDFrom
            secondDr.KashiHojoNaibuIDFrom = firstDr.KashiHojoNaibuIDFrom
            secondDr.KashiKamokuNaibuIDTo = firstDr.KashiKamokuNaibuIDTo
            secondDr.KashiHojoNaibuIDTo = firstDr.KashiHojoNaibuIDTo
            secondDr.KessanShiwakeKbn = firstDr.KessanShiwakeKbn
            secondDr.DenpyoNumberFrom = firstDr.DenpyoNumberFrom
            secondDr.DenpyoNumberTo = firstDr.DenpyoNumberTo
            secondDr.NKingakuFrom = firstDr.NKingakuFrom
            secondDr.NKingakuTo = firstDr.NKingakuTo
            secondDr.Tekiyo1 = firstDr.Tekiyo1
            secondDr.Tekiyo2 = firstDr.Tekiyo2
            secondDr.Tekiyo3 = firstDr.Tekiyo3
            secondDr.TekiyoRonriKbn = firstDr.TekiyoRonriKbn
            secondDr.BumonKariKashiKbn = firstDr.BumonKariKashiKbn
            secondDr.BumonNaibuIDFrom = firstDr.BumonNaibuIDFrom
            secondDr.BumonNaibuIDTo = firstDr.BumonNaibuIDTo
            secondDr.InputKariKashiKbn = firstDr.InputKariKashiKbn
            secondDr.InputMatchKbn = firstDr.InputMatchKbn
            secondDr.NInputKbn = firstDr.NInputKbn
            secondDr.ZeiritsuKariKashiKbn = firstDr.ZeiritsuKariKashiKbn
            secondDr.ZeiritsuMatchKbn = firstDr.ZeiritsuMatchKbn
            secondDr.ZeiritsuKbn = firstDr.ZeiritsuKbn
            secondDr.KazeiKariKashiKbn = firstDr.KazeiKariKashiKbn
            secondDr.KazeiMatchKbn = firstDr.KazeiMatchKbn
            secondDr.KazeiKbnFrom = firstDr.KazeiKbnFrom
            secondDr.KazeiKbnTo = firstDr.KazeiKbnTo
            secondDr.SeikyuKariKashiKbn = firstDr.SeikyuKariKashiKbn
            secondDr.SeikyuMatchKbn = firstDr.SeikyuMatchKbn
            secondDr.NSeikyuKbn = firstDr.NSeikyuKbn
            secondDr.ZeikomiSanmanKbn = firstDr.ZeikomiSanmanKbn
            secondDr.KakuninMarkNaibuID = firstDr.KakuninMarkNaibuID
            secondDr.NFusenColorKbn = firstDr.NFusenColorKbn
            secondDr.FusenText = firstDr.FusenText
            secondDr.NaibuTorihikiKbn = firstDr.NaibuTorihikiKbn
            secondDr.DeleteKbn = firstDr.DeleteKbn
            ' SortNumber is swapped along with the content, so the stored sort order follows the
            ' moved pattern.
            secondDr.SortNumber = firstDr.SortNumber

            ' firstDr now takes secondDr's original values from uDr, because secondDr itself
            ' already holds firstDr's content.
            firstDr.JimushoID = uDr.JimushoID
            firstDr.NaibuID = uDr.NaibuID
            ' This assigns the first row's own saved serial number, so the first row keeps its
            ' serial number while every other column takes the second row's values.
            firstDr.SerialNumber = firstSerialNumber
            ' From here every column takes uDr's value, so firstDr ends up with exactly what
            ' secondDr held before the swap, apart from SerialNumber.
            firstDr.JikkoKbn = uDr.JikkoKbn
            firstDr.SearchPatternName = uDr.SearchPatternName
            firstDr.KariKamokuNaibuIDFrom = uDr.KariKamokuNaibuIDFrom
            firstDr.KariHojoNaibuIDFrom = uDr.KariHojoNaibuIDFrom
            firstDr.KariKamokuNaibuIDTo = uDr.KariKamokuNaibuIDTo
            firstDr.KariHojoNaibuIDTo = uDr.KariHojoNaibuIDTo
            firstDr.KariRonriKbn = uDr.KariRonriKbn
            firstDr.KashiKamokuNaibuIDFrom = uDr.KashiKamokuNaibuIDFrom
            firstDr.KashiHojoNaibuIDFrom = uDr.KashiHojoNaibuIDFrom
            firstDr.KashiKamokuNaibuIDTo = uDr.KashiKamokuNaibuIDTo
            firstDr.KashiHojoNaibuIDTo = uDr.KashiHojoNaibuIDTo
            firstDr.KessanShiwakeKbn = uDr.KessanShiwakeKbn
            firstDr.DenpyoNumberFrom = uDr.DenpyoNumberFrom
            firstDr.DenpyoNumberTo = uDr.DenpyoNumberTo
            firstDr.NKingakuFrom = uDr.NKingakuFrom
            firstDr.NKingakuTo = uDr.NKingakuTo
            firstDr.Tekiyo1 = uDr.Tekiyo1
            firstDr.Tekiyo2 = uDr.Tekiyo2
            firstDr.Tekiyo3 = uDr.Tekiyo3
            firstDr.TekiyoRonriKbn = uDr.TekiyoRonriKbn
            firstDr.BumonKariKashiKbn = uDr.BumonKariKashiKbn
            firstDr.BumonNaibuIDFrom = uDr.BumonNaibuIDFrom
            firstDr.BumonNaibuIDTo = uDr.BumonNaibuIDTo
            firstDr.InputKariKashiKbn = uDr.InputKariKashiKbn
            firstDr.InputMatchKbn = uDr.InputMatchKbn
            firstDr.NInputKbn = uDr.NInputKbn
            firstDr.ZeiritsuKariKashiKbn = uDr.ZeiritsuKariKashiKbn
            firstDr.ZeiritsuMatchKbn = uDr.ZeiritsuMatchKbn
            firstDr.ZeiritsuKbn = uDr.ZeiritsuKbn
            firstDr.KazeiKariKashiKbn = uDr.KazeiKariKashiKbn
            firstDr.KazeiMatchKbn = uDr.KazeiMatchKbn
            firstDr.KazeiKbnFrom = uDr.KazeiKbnFrom
            firstDr.KazeiKbnTo = uDr.KazeiKbnTo
            firstDr.SeikyuKariKashiKbn = uDr.SeikyuKariKashiKbn
            firstDr.SeikyuMatchKbn = uDr.SeikyuMatchKbn
            firstDr.NSeikyuKbn = uDr.NSeikyuKbn
            firstDr.ZeikomiSanmanKbn = uDr.ZeikomiSanmanKbn
            firstDr.KakuninMarkNaibuID = uDr.KakuninMarkNaibuID
            firstDr.NFusenColorKbn = uDr.NFusenColorKbn
            firstDr.FusenText = uDr.FusenText
            firstDr.NaibuTorihikiKbn = uDr.NaibuTorihikiKbn
            firstDr.DeleteKbn = uDr.DeleteKbn
            ' After this line firstDr's content swap is complete; only secondDr's serial is still
            ' the placeholder -1.
            firstDr.SortNumber = uDr.SortNumber

            ' This restores secondDr's own serial, so both rows end with the serials they started
            ' with. In the example they are 4 and 3 again.
            secondDr.SerialNumber = secondSerialNumber

            ' Printed next to the line before the swap, this shows both serials unchanged while
            ' the content has moved.
            Debug.WriteLine("シリアルナンバー入れ替え後[firstDr.SerialNumber:" + firstDr.SerialNumber.ToString + "][secondDr.SerialNumber:" + secondDr.SerialNumber.ToString + "] ")
            Exit Sub

        Catch ex As Exception
            ' There is no rollback. If an assignment fails partway, the columns already copied in
            ' either row stay changed.
            UIUtil.ShowErrorMessage("自分の位置と上隣のデータを入れ替える処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub


End Class
