''' <summary>
''' 4.2.3.30 仕訳エラーチェック指示
''' </summary>
Partial Public Class frmZaiKcShiwakeErrorCheckShiji
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region " メンバ定数宣言 "
    ' 警告メッセージID
    ' 呼び先画面名

#End Region

#Region " メンバ変数宣言 "


#End Region

#Region " パターン設定ボタン押下時の処理 "

    ''' <summary>
    ''' Opens the search pattern settings form for the sheet row at 0-based index activePositionRow,
    ''' whose serial number is activePositionRow + 1. When that number is larger than the largest
    ''' SerialNumber in the table, the form opens in add mode. Otherwise the table row with that
    ''' SerialNumber is handed over for editing. m_AddFlag records the chosen mode, and
    ''' ChildFormClosed reads the result from the same m_PatternSetteiHolder. Example: with serials
    ''' 1 to 3, clicking index 3 gives 3 &lt; 4, so it adds; clicking index 1 edits the row with
    ''' serial 2.
    ''' </summary>
    Private Sub ClickButton(ByVal activePositionRow As Integer)

        Try

            Dim maxSerialNumber As Integer = 0

            '一連番号の最大値を取得
            maxSerialNumber = GetNumber()

            ' GetNumber returns 0 for an empty table or after a caught error, so in those cases
            ' every click takes this add branch.
            If maxSerialNumber < activePositionRow + 1 Then
                '一番下に追加ボタンを押下した時
                m_AddFlag = True
                '追加ならsetter内で-1に初期化
                m_PatternSetteiHolder = New ZaiKcShiwakeErrorSearchPatternSetteiHolder(Me.UserContext.JimushoID, _
                                                                            Me.UserContext.Komonsaki.NaibuID _
                                                                            , activePositionRow + 1)
                '一連番号に行+1を返す
                'シートの行番号なら-1で返す
                Framework.UI.FormController.Instance.OpenReplace(GetType(frmZaiKcShiwakeErrorSearchPatternSettei).Name _
                                                             , Me _
                                                             , m_PatternSetteiHolder)
            Else

                'ひとつでも該当の項目があれば更新である
                '項目が格納されていない空のシート(新規)だった場合は追加の処理を行う
                For Each m_ZaiShiwakeErrCheckRow As Fw.Data.ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheckRow _
                    In m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck

                    '追加ボタン押下時にそのシートに一連番号が合うことと、空のシートだった場合の判断を行う
                    If Not shtSearchPattern(1, activePositionRow).Text.Equals(String.Empty) _
                        And m_ZaiShiwakeErrCheckRow.SerialNumber = activePositionRow + 1 _
                        Or shtSearchPattern(1, activePositionRow).Text.Equals(String.Empty) _
                        And m_ZaiShiwakeErrCheckRow.SerialNumber = activePositionRow + 1 Then


                        ' Because And binds tighter than Or, the test above reduces to
                        ' SerialNumber = activePositionRow + 1 whatever the sheet cell holds. The
                        ' first table row with that serial number is therefore the one edited.
                        m_PatternSetteiHolder = New ZaiKcShiwakeErrorSearchPatternSetteiHolder(Me.UserContext.JimushoID, _
                                                                                        Me.UserContext.Komonsaki.NaibuID _
                                                                                        , activePositionRow + 1)


                        '設定画面から戻ってきた場合は更新を行う
                        m_AddFlag = False
                        ' The holder is given the matching table row, so the settings form starts
                        ' from its stored values. In both add paths this property is left unset
                        ' here.
                        m_PatternSetteiHolder.ZaiShiwakeErrCheckDataRow = m_ZaiShiwakeErrCheckRow
                        Framework.UI.FormController.Instance.OpenReplace(GetType(frmZaiKcShiwakeErrorSearchPatternSettei).Name _
                                                                 , Me _
                                                                 , m_PatternSetteiHolder)

                        ' Leaving here stops the add code below from also running and replacing
                        ' the holder after a match.
                        Exit Sub

                    End If

                Next

                ' Reached when the serial number is within range but no row carries it, for
                ' example serials 1, 2 and 4 with a click on index 2. The form then opens in add
                ' mode, as in the first branch.
                m_PatternSetteiHolder = New ZaiKcShiwakeErrorSearchPatternSetteiHolder(Me.UserContext.JimushoID, _
                                                            Me.UserContext.Komonsaki.NaibuID _
                                                            , activePositionRow + 1)

                m_AddFlag = True

                Framework.UI.FormController.Instance.OpenReplace(GetType(frmZaiKcShiwakeErrorSearchPatternSettei).Name _
                                         , Me _
                                         , m_PatternSetteiHolder)

            End If

        Catch ex As Exception
            ' Errors are shown to the user and not rethrown, so the caller goes on as if the click
            ' had been handled.
            Framework.UI.UIUtil.ShowErrorMessage("設定ボタン押下時にエラーが発生しました。" _
                                                     , ex _
                                                     , MessageBoxButtons.OK _
                                                     , MessageBoxIcon.Error _
                                                     , False)
        End Try

    End Sub

#End Region

#Region " データの保存処理を行う "

    ''' <summary>
    ''' Saves the pattern list in steps. It drops table rows with an empty SearchPatternName,
    ''' renumbers the rest 1..n in SerialNumber order, and trims the sheet back to 18 rows. Only
    ''' when isMainInput is True does it write the table through DeleteInsert. Nothing happens when
    ''' Me.Validate fails, and any error is shown as a message and swallowed.
    ''' </summary>
    Private Sub SaveData()

        Try

            Dim countNull As Integer = 0

            ' Form.Validate returns False when the focused control fails validation; in that case
            ' no row is deleted or renumbered.
            If Me.Validate Then

                For row As Integer = 0 To shtSearchPattern.Rows.Count - 1

                    If shtSearchPattern(1, row).Text.Equals(String.Empty) Then

                        countNull = countNull + 1

                    End If

                Next row

                '更新処理
                'テーブルに設定ボタンで設定した情報が入っているか確認
                For count As Integer = m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck.Count - 1 To 0 Step -1
                    '検索パターン名が空の場合は行を削除する処理を行う
                    If m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck(count).SearchPatternName.Equals(String.Empty) Then
                        ' Delete marks the row, or removes at once a row added since the last accept,
                        ' so the loop runs from the end. The AcceptChanges below removes marked rows.
                        m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck(count).Delete()

                    End If
                Next

                '上記の処理による削除の確定
                m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck.AcceptChanges()

                '連番の振り直しを行う

                Dim viewByOrder As DataView

                ' Renumbering closes the gaps left by deletions: serials 1, 3 and 5 become 1, 2
                ' and 3. Each row gets a value no larger than its old one and larger than every
                ' value already given. So when serials are distinct, every row keeps its place in
                ' the sorted view while it is being changed.
                viewByOrder = m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck.DefaultView
                viewByOrder.Sort = "SerialNumber ASC"
                ' BeginLoadData suspends notifications, index upkeep and constraints while
                ' SerialNumber values change. EndLoadData turns them back on and checks
                ' constraints at that point.
                m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck.BeginLoadData()

                For serialCount As Integer = 0 To viewByOrder.Count - 1

                    CType(viewByOrder(serialCount).Row, _
                        Fw.Data.ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheckRow).SerialNumber = serialCount + 1

                Next serialCount

                m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck.EndLoadData()

                ' Commits the new serial numbers so the rows are Unchanged again before any
                ' DeleteInsert call.
                m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck.AcceptChanges()

                ' DefaultViewの初期化
                viewByOrder.Sort = String.Empty
                ' DefaultView is the one view owned by the table and returned to every user of it,
                ' so its sort and filter are cleared here rather than left in SerialNumber order.
                viewByOrder.RowFilter = String.Empty

                m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck.AcceptChanges()
                '行の再描画を行う

                shtSearchPattern.Redraw = False

                ' Deletes sheet rows from the last one down to index 18, keeping rows 0 to 17.
                ' Going backwards keeps the indexes still to be deleted valid. Drawing was turned
                ' off just above and is not turned back on in this method.
                For intCnt As Integer = shtSearchPattern.Rows.Count - 1 To 18 Step -1

                    shtSearchPattern.Controller.DeleteLine(intCnt)

                Next intCnt

                ' Only the main-input case writes to the database; otherwise the changes stay in
                ' the in-memory table.
                If isMainInput = True Then

                    DeleteInsert()

                End If

            End If


        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("データの保存でエラーが発生しました。" _
                                     , ex _
                                     , MessageBoxButtons.OK _
                                     , MessageBoxIcon.Error _
                                     , False)

        End Try

    End Sub

#End Region

#Region " 削除・挿入（更新処理） "

    ''' <summary>
    ''' Passes the whole dataset and the user context to the business logic gateway, after SaveData
    ''' has removed empty rows and renumbered. A failure is shown as a message and not rethrown, so
    ''' SaveData cannot tell whether the write succeeded.
    ''' </summary>
    Private Sub DeleteInsert()

        Try

            Dim gw As New Kc.UI.ServiceGateway.ZaiKcShiwakeErrorCheckShijiBusinessLogicGW

            gw.DeleteInsert(Me.UserContext, _
                            m_ZaiShiwakeErrCheckData)

        Catch ex As Exception

            Framework.UI.UIUtil.ShowErrorMessage("データベースの処理でエラーが発生しました。" _
                                 , ex _
                                 , MessageBoxButtons.OK _
                                 , MessageBoxIcon.Error _
                                 , False)

        End Try

    End Sub

#End Region

#Region " 一連番号取得 "

    ''' <summary>
    ''' Scans every row of the table for the largest SerialNumber; an empty table gives 0.
    ''' </summary>
    Private Function GetNumber() As Integer

        Try

            Dim MaxNumber As Integer = 0

            ' 一連番号の最大を取得する
            For Each row As Fw.Data.ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheckRow In m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck
                If MaxNumber < row.SerialNumber Then
                    MaxNumber = row.SerialNumber
                End If
            Next
            Return MaxNumber

        Catch ex As Exception
            ' The Catch has no Return, so after the message the function yields the Integer
            ' default 0.
            Framework.UI.UIUtil.ShowErrorMessage("一連番号取得時にエラーが発生しました。" _
                                                     , ex _
                                                     , MessageBoxButtons.OK _
                                                     , MessageBoxIcon.Error _
                                                     , False)
        End Try
    End Function

#End Region

#Region " 一時テーブルを作成する "

    ''' <summary>
    ''' Builds a detached copy of the table row at position rowIndex, which is a position in the
    ''' table, not a SerialNumber. NewM_ZaiShiwakeErrCheckRow gives a row with the table's schema
    ''' that is not added to the table, so the copy can change without touching the stored row.
    ''' There is no Try, so an index out of range goes to the caller.
    ''' </summary>
    Private Function TaihiData(ByVal rowIndex As Integer) As Fw.Data.ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheckRow

        '仮確定
        '確定処理を行うと情報が失われると判断
        '一時テーブルを作成しそこに確定する為の情報を格納
        Dim tmpZaiShiwakeErrCheckDataRow As Fw.Data.ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheckRow _
        = m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck(rowIndex)

        Dim newTaihiData As Fw.Data.ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheckRow _
        = m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck.NewM_ZaiShiwakeErrCheckRow

        '更新分をnewTaihiDataに追加する
        newTaihiData.JimushoID = tmpZaiShiwakeErrCheckDataRow.JimushoID
        ' Every column is copied field by field; a column missing from this list keeps the new
        ' row's default value in the copy.
        newTaihiData.NaibuID = tmpZaiShiwakeErrCheckDataRow.NaibuID
        newTaihiData.SerialNumber = tmpZaiShiwakeErrCheckDataRow.SerialNumber
        newTaihiData.JikkoKbn = tmpZaiShiwakeErrCheckDataRow.JikkoKbn
        newTaihiData.SearchPatternName = tmpZaiShiwakeErrCheckDataRow.SearchPatternName
        newTaihiData.KariKamokuNaibuIDFrom = tmpZaiShiwakeErrCheckDataRow.KariKamokuNaibuIDFrom
        newTaihiData.KariHojoNaibuIDFrom = tmpZaiShiwakeErrCheckDataRow.KariHojoNaibuIDFrom
        newTaihiData.KariKamokuNaibuIDTo = tmpZaiShiwakeErrCheckDataRow.KariKamokuNaibuIDTo
        newTaihiData.KariHojoNaibuIDTo = tmpZaiShiwakeErrCheckDataRow.KariHojoNaibuIDTo
        newTaihiData.KariRonriKbn = tmpZaiShiwakeErrCheckDataRow.KariRonriKbn
        newTaihiData.KashiKamokuNaibuIDFrom = tmpZaiShiwakeErrCheckDataRow.KashiKamokuNaibuIDFrom
        newTaihiData.KashiHojoNaibuIDFrom = tmpZaiShiwakeErrCheckDataRow.KashiHojoNaibuIDFrom
        newTaihiData.KashiKamokuNaibuIDTo = tmpZaiShiwakeErrCheckDataRow.KashiKamokuNaibuIDTo
        newTaihiData.KashiHojoNaibuIDTo = tmpZaiShiwakeErrCheckDataRow.KashiHojoNaibuIDTo
        newTaihiData.KessanShiwakeKbn = tmpZaiShiwakeErrCheckDataRow.KessanShiwakeKbn
        newTaihiData.DenpyoNumberFrom = tmpZaiShiwakeErrCheckDataRow.DenpyoNumberFrom
        newTaihiData.DenpyoNumberTo = tmpZaiShiwakeErrCheckDataRow.DenpyoNumberTo
        newTaihiData.NKingakuFrom = tmpZaiShiwakeErrCheckDataRow.NKingakuFrom
        newTaihiData.NKingakuTo = tmpZaiShiwakeErrCheckDataRow.NKingakuTo
        newTaihiData.Tekiyo1 = tmpZaiShiwakeErrCheckDataRow.Tekiyo1
        newTaihiData.Tekiyo2 = tmpZaiShiwakeErrCheckDataRow.Tekiyo2
        newTaihiData.Tekiyo3 = tmpZaiShiwakeErrCheckDataRow.Tekiyo3
        newTaihiData.TekiyoRonriKbn = tmpZaiShiwakeErrCheckDataRow.TekiyoRonriKbn
        newTaihiData.BumonKariKashiKbn = tmpZaiShiwakeErrCheckDataRow.BumonKariKashiKbn
        newTaihiData.BumonNaibuIDFrom = tmpZaiShiwakeErrCheckDataRow.BumonNaibuIDFrom
        newTaihiData.BumonNaibuIDTo = tmpZaiShiwakeErrCheckDataRow.BumonNaibuIDTo
        newTaihiData.InputKariKashiKbn = tmpZaiShiwakeErrCheckDataRow.InputKariKashiKbn
        newTaihiData.InputMatchKbn = tmpZaiShiwakeErrCheckDataRow.InputMatchKbn
        newTaihiData.InputKbn = tmpZaiShiwakeErrCheckDataRow.InputKbn
        newTaihiData.ZeiritsuKariKashiKbn = tmpZaiShiwakeErrCheckDataRow.ZeiritsuKariKashiKbn
        newTaihiData.ZeiritsuMatchKbn = tmpZaiShiwakeErrCheckDataRow.ZeiritsuMatchKbn
        newTaihiData.ZeiritsuKbn = tmpZaiShiwakeErrCheckDataRow.ZeiritsuKbn
        newTaihiData.KazeiKariKashiKbn = tmpZaiShiwakeErrCheckDataRow.KazeiKariKashiKbn
        newTaihiData.KazeiMatchKbn = tmpZaiShiwakeErrCheckDataRow.KazeiMatchKbn
        newTaihiData.KazeiKbnFrom = tmpZaiShiwakeErrCheckDataRow.KazeiKbnFrom
        newTaihiData.KazeiKbnTo = tmpZaiShiwakeErrCheckDataRow.KazeiKbnTo
        newTaihiData.SeikyuKariKashiKbn = tmpZaiShiwakeErrCheckDataRow.SeikyuKariKashiKbn
        newTaihiData.SeikyuMatchKbn = tmpZaiShiwakeErrCheckDataRow.SeikyuMatchKbn
        newTaihiData.SeikyuKbn = tmpZaiShiwakeErrCheckDataRow.SeikyuKbn
        newTaihiData.ZeikomiSanmanKbn = tmpZaiShiwakeErrCheckDataRow.ZeikomiSanmanKbn
        newTaihiData.KakuninMarkNaibuID = tmpZaiShiwakeErrCheckDataRow.KakuninMarkNaibuID
        newTaihiData.FusenColorKbn = tmpZaiShiwakeErrCheckDataRow.FusenColorKbn
        newTaihiData.FusenText = tmpZaiShiwakeErrCheckDataRow.FusenText
        newTaihiData.NaibuTorihikiKbn = tmpZaiShiwakeErrCheckDataRow.NaibuTorihikiKbn
        newTaihiData.DeleteKbn = tmpZaiShiwakeErrCheckDataRow.DeleteKbn
        newTaihiData.SortNumber = tmpZaiShiwakeErrCheckDataRow.SortNumber

        ' The returned row stays Detached until a caller adds it to a table.
        Return newTaihiData

    End Function

#End Region

#Region " チェック期間月日の入力チェック "
    ''' <summary>
    ''' Checks the four check period fields (from month, from day, to month, to day). It returns
    ''' True when there is an error and False when all four hold text. On an error it shows the
    ''' ErrDate message, marks fields with SetError and moves focus. The first nine branches each
    ''' match one exact pattern of empty fields and mark every empty field. Other patterns fall to
    ''' the single-field checks at the end. Only emptiness is tested, not whether the text is a
    ''' valid month or day.
    ''' </summary>
    Private Function CheckDate() As Boolean
        '自と至両方を見て入力がある場合はfromToについて判断を行う
        Try
            If (txtFromCheckKikanMonth.Text.Equals(String.Empty) _
                And txtFromCheckKikanDay.Text.Equals(String.Empty) _
                And txtToCheckKikanMonth.Text.Equals(String.Empty) _
                And txtToCheckKikanDay.Text.Equals(String.Empty)) Then

                'no tsukisu error
                Framework.UI.UIUtil.ShowMessage(Me.UserContext, ErrDate)
                Me.txtFromCheckKikanMonth.SetError()
                Me.txtFromCheckKikanDay.SetError()
                Me.txtToCheckKikanMonth.SetError()
                Me.txtToCheckKikanDay.SetError()
                Me.txtFromCheckKikanMonth.Focus()
                Return True

            ElseIf (txtFromCheckKikanMonth.Text.Equals(String.Empty) _
                And txtFromCheckKikanDay.Text.Equals(String.Empty) _
                And txtToCheckKikanMonth.Text.Equals(String.Empty) _
                And Not txtToCheckKikanDay.Text.Equals(String.Empty)) Then

                'no to month error
                Framework.UI.UIUtil.ShowMessage(Me.UserContext, ErrDate)
                Me.txtFromCheckKikanMonth.SetError()
                Me.txtFromCheckKikanDay.SetError()
                Me.txtToCheckKikanMonth.SetError()
                Me.txtFromCheckKikanMonth.Focus()
                Return True

            ElseIf (txtFromCheckKikanMonth.Text.Equals(String.Empty) _
                And txtFromCheckKikanDay.Text.Equals(String.Empty) _
                And Not txtToCheckKikanMonth.Text.Equals(String.Empty) _
                And txtToCheckKikanDay.Text.Equals(String.Empty)) Then

                'no to day
                Framework.UI.UIUtil.ShowMessage(Me.UserContext, ErrDate)
                Me.txtFromCheckKikanMonth.SetError()
                Me.txtFromCheckKikanDay.SetError()
                Me.txtToCheckKikanDay.SetError()
                Me.txtFromCheckKikanMonth.Focus()
                Return True

            ElseIf (txtFromCheckKikanMonth.Text.Equals(String.Empty) _
                And Not txtFromCheckKikanDay.Text.Equals(String.Empty) _
                And txtToCheckKikanMonth.Text.Equals(String.Empty) _
                And txtToCheckKikanDay.Text.Equals(String.Empty)) Then

                'no from month
                Framework.UI.UIUtil.ShowMessage(Me.UserContext, ErrDate)
                Me.txtFromCheckKikanMonth.SetError()
                Me.txtToCheckKikanMonth.SetError()
                Me.txtToCheckKikanDay.SetError()
                Me.txtFromCheckKikanMonth.Focus()
                Return True

            ElseIf (Not txtFromCheckKikanMonth.Text.Equals(String.Empty) _
                And txtFromCheckKikanDay.Text.Equals(String.Empty) _
                And txtToCheckKikanMonth.Text.Equals(String.Empty) _
                And txtToCheckKikanDay.Text.Equals(String.Empty)) Then

                'no from day
                Framework.UI.UIUtil.ShowMessage(Me.UserContext, ErrDate)
                Me.txtFromCheckKikanDay.SetError()
                Me.txtToCheckKikanMonth.SetError()
                Me.txtToCheckKikanDay.SetError()
                Me.txtFromCheckKikanMonth.Focus()
                Return True

            ElseIf (txtFromCheckKikanMonth.Text.Equals(String.Empty) _
                And txtFromCheckKikanDay.Text.Equals(String.Empty) _
                And Not txtToCheckKikanMonth.Text.Equals(String.Empty) _
                And Not txtToCheckKikanDay.Text.Equals(String.Empty)) Then

                Framework.UI.UIUtil.ShowMessage(Me.UserContext, ErrDate)
                Me.txtFromCheckKikanMonth.SetError()
                Me.txtFromCheckKikanDay.SetError()
                Me.txtFromCheckKikanMonth.Focus()
                Return True

            ElseIf (Not txtFromCheckKikanMonth.Text.Equals(String.Empty) _
                    And Not txtFromCheckKikanDay.Text.Equals(String.Empty) _
                    And txtToCheckKikanMonth.Text.Equals(String.Empty) _
                    And txtToCheckKikanDay.Text.Equals(String.Empty)) Then

                Framework.UI.UIUtil.ShowMessage(Me.UserContext, ErrDate)
                Me.txtToCheckKikanMonth.SetError()
                Me.txtToCheckKikanDay.SetError()
                Me.txtToCheckKikanMonth.Focus()
                Return True

            ElseIf (txtFromCheckKikanMonth.Text.Equals(String.Empty) _
                   And Not txtFromCheckKikanDay.Text.Equals(String.Empty) _
                   And txtToCheckKikanMonth.Text.Equals(String.Empty) _
                   And Not txtToCheckKikanDay.Text.Equals(String.Empty)) Then

                '自月日・至日
                Framework.UI.UIUtil.ShowMessage(Me.UserContext, ErrDate)
                Me.txtFromCheckKikanMonth.SetError()
                Me.txtToCheckKikanMonth.SetError()
                Me.txtFromCheckKikanMonth.Focus()
                Return True

            ElseIf (Not txtFromCheckKikanMonth.Text.Equals(String.Empty) _
                   And txtFromCheckKikanDay.Text.Equals(String.Empty) _
                   And Not txtToCheckKikanMonth.Text.Equals(String.Empty) _
                   And txtToCheckKikanDay.Text.Equals(String.Empty)) Then

                '至月日・自月
                Framework.UI.UIUtil.ShowMessage(Me.UserContext, ErrDate)
                Me.txtFromCheckKikanDay.SetError()
                Me.txtToCheckKikanDay.SetError()
                Me.txtFromCheckKikanDay.Focus()
                Return True

            ElseIf txtFromCheckKikanMonth.Text.Equals(String.Empty) Then
                Framework.UI.UIUtil.ShowMessage(Me.UserContext, ErrDate)
                Me.txtFromCheckKikanMonth.SetError()
                Me.txtFromCheckKikanMonth.Focus()
                Return True

            ElseIf txtFromCheckKikanDay.Text.Equals(String.Empty) Then
                Framework.UI.UIUtil.ShowMessage(Me.UserContext, ErrDate)
                Me.txtFromCheckKikanDay.SetError()
                Me.txtFromCheckKikanDay.Focus()
                Return True

            ElseIf txtToCheckKikanMonth.Text.Equals(String.Empty) Then
                Framework.UI.UIUtil.ShowMessage(Me.UserContext, ErrDate)
                Me.txtToCheckKikanMonth.SetError()
                Me.txtToCheckKikanMonth.Focus()
                Return True

            ElseIf txtToCheckKikanDay.Text.Equals(String.Empty) Then
                Framework.UI.UIUtil.ShowMessage(Me.UserContext, ErrDate)
                Me.txtToCheckKikanDay.SetError()
                Me.txtToCheckKikanDay.Focus()
                Return True

            End If

            Return False

        Catch ex As Exception
            ' The Catch has no Return, so an exception ends the function with the Boolean default
            ' False, the same value as a passed check.
            Framework.UI.UIUtil.ShowErrorMessage("チェック期間月日(自)(至)でエラーが発生しました。", _
                                                      ex, _
                                                      MessageBoxButtons.OK, _
                                                      MessageBoxIcon.Error, _
                                                      False)
        End Try
    End Function
#End Region

#Region " 子画面から戻ってきた時の処理 "

    ''' <summary>
    ''' Runs when a child form opened from here closes. From the pattern settings form, a non-empty
    ''' SearchPatternName in the holder's row means a pattern came back: CheckDataRow checks its
    ''' codes and SetPatternName then runs. CheckDataRow reports problems only by message, so
    ''' SetPatternName runs even when a code is out of range. From the error list form, sheet
    ''' drawing is turned back on and its modification state is carried over.
    ''' </summary>
    Public Overrides Sub ChildFormClosed(ByVal ChildFormName As String)

        Try

            If ChildFormName.Equals(FrmZaiKcShiwakeErrorSearchPatternSettei) Then
                '検索パターン設定から戻ってきた時
                If Not m_PatternSetteiHolder.ZaiShiwakeErrCheckDataRow.SearchPatternName.Equals(String.Empty) Then

                    '挿入処理
                    'DBに設定された確定分をテーブルに戻す処理
                    '最終的に検索パターン設定で確定された値がここで格納される
                    CheckDataRow()
                    SetPatternName()
                End If

            ElseIf ChildFormName.Equals(FrmZaiKcErrorList) Then
                ' SaveData leaves drawing off after trimming rows; this turns it back on.
                shtSearchPattern.Redraw = True
                ' The flag and serial number are copied only when the check holder exists and the
                ' error list reports a change, so an earlier True is not reset by a later close
                ' without changes.
                If Not m_CheckShijiHolder Is Nothing Then
                    If m_ErrorListHolder.IsModified = True Then
                        m_CheckShijiHolder.IsModified = m_ErrorListHolder.IsModified
                        m_CheckShijiHolder.ModifiedSerialNumber = m_ErrorListHolder.ModifiedSerialNumber
                    End If
                End If
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("呼び先画面が閉じられた時の処理でエラーが発生しました。" _
                                     , ex _
                                     , MessageBoxButtons.OK _
                                     , MessageBoxIcon.Error _
                                     , False)
        End Try

    End Sub

#End Region

#Region " チェック処理 "

    ''' <summary>
    ''' Checks the code columns of the row returned by the pattern settings form against fixed
    ''' allowed values. JikkoKbn, KariRonriKbn, TekiyoRonriKbn and SortNumber allow "0" or "1".
    ''' KessanShiwakeKbn, NaibuTorihikiKbn and DeleteKbn allow "0" to "2". InputKbn allows empty or
    ''' "0" to "2", and FusenColorKbn allows empty, "0" to "3" or "8". SerialNumber must be at least
    ''' 1. The first failure throws, and the Catch below turns it straight into a message. Later
    ''' columns are then not checked, and the caller is not told.
    ''' </summary>
    Private Sub CheckDataRow()

        Try

            Dim newTaihiRow As Fw.Data.ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheckRow = m_PatternSetteiHolder.ZaiShiwakeErrCheckDataRow

            '一連番号
            If newTaihiRow.SerialNumber < 1 Then
                Throw New Framework.Library.Pap05ArgumentException("一連番号にエラーデータがあります。")
            End If

            '実行区分
            If Not newTaihiRow.JikkoKbn.Equals("0") _
                And Not newTaihiRow.JikkoKbn.Equals("1") Then

                Throw New Framework.Library.Pap05ArgumentException("実行区分にエラーデータがあります。")

            End If

            '借方科目論理区分
            If Not newTaihiRow.KariRonriKbn.Equals("0") _
                And Not newTaihiRow.KariRonriKbn.Equals("1") Then

                Throw New Framework.Library.Pap05ArgumentException("借方科目論理区分にエラーデータがあります。")

            End If

            '決算仕訳区分
            If Not newTaihiRow.KessanShiwakeKbn.Equals("0") _
                And Not newTaihiRow.KessanShiwakeKbn.Equals("1") _
                And Not newTaihiRow.KessanShiwakeKbn.Equals("2") Then

                Throw New Framework.Library.Pap05ArgumentException("決算仕訳区分にエラーデータがあります。")

            End If

            '摘要論理区分
            If Not newTaihiRow.TekiyoRonriKbn.Equals("0") _
                And Not newTaihiRow.TekiyoRonriKbn.Equals("1") Then

                Throw New Framework.Library.Pap05ArgumentException("摘要論理区分にエラーデータがあります。")

            End If

            '入力区分
            If Not newTaihiRow.InputKbn.Equals(String.Empty) _
                And Not newTaihiRow.InputKbn.Equals("0") _
                And Not newTaihiRow.InputKbn.Equals("1") _
                And Not newTaihiRow.InputKbn.Equals("2") Then

                Throw New Framework.Library.Pap05ArgumentException("入力区分にエラーデータがあります。")

            End If

            '付箋紙色区分
            If Not newTaihiRow.FusenColorKbn.Equals(String.Empty) _
                And Not newTaihiRow.FusenColorKbn.Equals("8") _
                And Not newTaihiRow.FusenColorKbn.Equals("0") _
                And Not newTaihiRow.FusenColorKbn.Equals("1") _
                And Not newTaihiRow.FusenColorKbn.Equals("2") _
                And Not newTaihiRow.FusenColorKbn.Equals("3") Then

                ' For example, "5" matches none of the six allowed values and raises this error,
                ' while an empty string passes.
                Throw New Framework.Library.Pap05ArgumentException("付箋紙色区分にエラーデータがあります。")

            End If

            '内部取引区分
            If Not newTaihiRow.NaibuTorihikiKbn.Equals("0") _
                And Not newTaihiRow.NaibuTorihikiKbn.Equals("1") _
                And Not newTaihiRow.NaibuTorihikiKbn.Equals("2") Then

                Throw New Framework.Library.Pap05ArgumentException("内部取引区分にエラーデータがあります。")

            End If

            '削除仕訳区分
            If Not newTaihiRow.DeleteKbn.Equals("0") _
                And Not newTaihiRow.DeleteKbn.Equals("1") _
                And Not newTaihiRow.DeleteKbn.Equals("2") Then

                Throw New Framework.Library.Pap05ArgumentException("削除仕訳区分にエラーデータがあります。")

            End If

            '表示順
            If Not newTaihiRow.SortNumber.Equals("0") _
                And Not newTaihiRow.SortNumber.Equals("1") Then

                Throw New Framework.Library.Pap05ArgumentException("表示順にエラーデータがあります。")

            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("仕訳エラー検索パターン設定DataRowのエラーチェック処理でエラーが発生しました。" _
                                     , ex _
                                     , MessageBoxButtons.OK _
                                     , MessageBoxIcon.Error _
                                     , False)

        End Try

    End Sub


#End Region

#Region " 月数を日付に変換する "

    ''' <summary>
    ''' Looks up the period end date for month count tsukisu. On every call it fetches the month
    ''' table for kikbn through the gateway, selects rows whose Tsukisu equals the value and returns
    ''' KikanTo of the first match. With no match it returns DateTime.MinValue. There is no Try, so
    ''' gateway or conversion errors go to the caller.
    ''' </summary>
    Private Function ConvertTsukisuToDate(ByVal tsukisu As Integer, _
                                          ByVal kikbn As Integer) As DateTime

        Dim selectSb As System.Text.StringBuilder
        Dim zaiTsukisuDateRow As Fw.Data.CZaiTsukisuData.C_ZaiTsukisuRow()

        Dim gw As New Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW
        Dim zaiTuskiData As Fw.Data.CZaiTsukisuData = gw.GetTsukiInfo(Me.UserContext, kikbn)

        ' For tsukisu 3 the filter reads Tsukisu = '3'.
        selectSb = New System.Text.StringBuilder("Tsukisu = '")
        selectSb.Append(tsukisu.ToString())
        selectSb.Append("'")

        zaiTsukisuDateRow = _
          CType(zaiTuskiData.C_ZaiTsukisu.Select(selectSb.ToString()), _
          Fw.Data.CZaiTsukisuData.C_ZaiTsukisuRow())

        ' Select returns an empty array, not Nothing, when no row matches, so Length can be read
        ' directly; New DateTime(0) is DateTime.MinValue.
        If zaiTsukisuDateRow.Length <= 0 Then
            Return New DateTime(0)
        End If

        ' If several rows share the month count, the first one in Select's order is used.
        Return CType(zaiTsukisuDateRow(0).KikanTo, DateTime)

    End Function

#End Region

#Region " F10ボタンの有効/無効制御 "

    ''' <summary>
    ''' Shows the F10 start key only while at least one current row has JikkoKbn "1"; otherwise the
    ''' key is disabled and its label cleared.
    ''' </summary>
    Private Sub SetF10Button()

        If CheckSheetJikkoKbn() Then
            Me.uclBaseFunction.F10Enabled = True
            Me.uclBaseFunction.F10KeyText = "開始"
        Else
            Me.uclBaseFunction.F10Enabled = False
            Me.uclBaseFunction.F10KeyText = String.Empty
        End If

    End Sub

    Private Function CheckSheetJikkoKbn() As Boolean

        Dim retBoolean As Boolean = False
        Dim checkShijiRow As Fw.Data.ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheckRow
        ' Select with an empty filter and sort and DataViewRowState.CurrentRows returns every row
        ' that is not deleted, including added and modified ones, so rows marked by Delete are
        ' skipped.
        Dim tmpRows As Fw.Data.ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheckRow() _
            = CType(m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck.Select("", "", DataViewRowState.CurrentRows), _
                    Fw.Data.ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheckRow())

        ' Stops at the first row with JikkoKbn "1"; an empty table, or no such row, leaves False.
        For i As Integer = 0 To tmpRows.Length - 1

            checkShijiRow = tmpRows(i)
            If checkShijiRow.JikkoKbn.Equals("1") Then
                retBoolean = True
                Exit For
            End If
        Next

        Return retBoolean

    End Function

#End Region

End Class
