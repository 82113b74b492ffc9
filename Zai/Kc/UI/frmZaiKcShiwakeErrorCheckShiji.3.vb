' Drives the period and search-pattern part of the 仕訳エラーチェック指示 screen: the From/To month-and-day
' fields, the 当期/近調 output type, and a grid of search patterns with a run flag and a name. SetDate
' fills the period from m_CheckShijiHolder and fixes m_Kikbn, and SetPlace loads the pattern rows
' through the business logic gateway and binds their table to m_TableEvent, whose row changes
' refresh F10. Every date conversion goes through ZaiFwTsukisuCalcLogicGW, and most of its no-date
' results come back as 1900/01/01. IsCheckInput and IsCheckKessan validate the typed period and
' return True when they have shown an error. The close events release exclusion, dispose holder
' data when isMenu is set, and drop the holder references.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiShiwakeErrCheckData
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Kc.UI.ServiceGateway
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.Input
Imports System.ComponentModel
Partial Public Class frmZaiKcShiwakeErrorCheckShiji
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "定数"
    '検索パターン最大数
    '行高さ
    'エラーメッセージIDのキー(日付エラー)
    'エラーメッセージIDのキー(仕訳データ処理月範囲エラー)
#End Region

#Region "メンバ"

    '排他フラグ
    '検索パターン設定データホルダー
    '仕訳エラーチェック指示データホルダー
    '検索パターンデータテーブル
    '期区分
    '検索パターン件数
    'チェック期間(自) 
    'チェック期間(至) 
    'エラーデータリストデータホルダー
    '仕訳入力ベースユーザコントロールのデータホルダ  
    '決算処理メニュー以外から呼ばれるフラグ。
    '主入力画面フラグする仕訳入力ベース画面利用する画面のフラグです

#End Region

    ''' <summary>
    ''' Keyイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtToCheckKikanMonth_KeyExit(ByVal sender As Object, ByVal e As KeyExitEventArgs) Handles txtToCheckKikanMonth.KeyExit

        ' Errors from the output type test or the gateway calls are caught below and shown as a
        ' message, so the key press never passes an exception on; fields already assigned before a
        ' failure keep their new values.
        Try
            ' Only the exit key cast from 3 triggers the fill; any other exit key leaves the
            ' fields untouched.
            If e.Key = CType(3, ExitKeys) Then
                Dim intKikbn As Integer
                ' The period type is read from the radio buttons, not from m_Kikbn, so it follows
                ' whatever the user has selected right now.
                If optOutputKbn0.Checked = True Then
                    intKikbn = ZaiFwConst.KiKbn.Kitou
                ElseIf optOutputKbn1.Checked = True Then
                    intKikbn = ZaiFwConst.KiKbn.Kincho
                Else
                    '例外処理
                    Throw New Pap05ArgumentException("出力区分にエラーデータがあります。")
                End If

                ' Case 1: From month and day are given and the To month is empty. The To day is
                ' not tested, so a To day the user already typed survives when a date is derived.
                If txtFromCheckKikanMonth.Text.Equals(String.Empty) = False And txtFromCheckKikanDay.Text.Equals(String.Empty) = False And _
                    txtToCheckKikanMonth.Text.Equals(String.Empty) = True Then
                    ' チェック期間(From)の月日に入力がある時は、(To)の月日に入力がない場合 警告指定がされる日に(To)に セットする。

                    '警告指定がされる可能性を持つ日
                    Dim dtmMaxDate As DateTime
                    '警告指定がされる月数
                    Dim intKeikokuTsukisu As Integer

                    'サービスゲートウェイインスタンス生成
                    Dim logic As New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW()
                    '警告指定がされる月数を取得
                    intKeikokuTsukisu = logic.ConvertGappiToTsukisu(Me.UserContext, intKikbn, txtFromCheckKikanMonth.Text, txtFromCheckKikanDay.Text)
                    '警告指定がされる可能性を持つ日を算出する
                    dtmMaxDate = ConvertTsukisuToDate(intKeikokuTsukisu, intKikbn)

                    ' ConvertTsukisuToDate signals no date with DateTime.MinValue, while the
                    ' second case below compares GetTsukiToDate's result against 1900/1/1.
                    If dtmMaxDate <> DateTime.MinValue Then
                        '最大日付を表示
                        txtToCheckKikanMonth.Value = dtmMaxDate.Month
                        If txtToCheckKikanDay.Text.Equals(String.Empty) = True Then
                            ' The derived day is written only into an empty To day, so a typed day
                            ' is kept even though the month changes.
                            txtToCheckKikanDay.Value = dtmMaxDate.Day
                        End If
                    Else
                        ' With no derived date the To side mirrors the From side and overwrites
                        ' any typed To day, giving a one-day period.
                        txtToCheckKikanMonth.Text = txtFromCheckKikanMonth.Text
                        txtToCheckKikanDay.Text = txtFromCheckKikanDay.Text
                    End If
                    ' Focus moves to the search pattern grid in both outcomes, which runs
                    ' shtSearchPattern_Enter.
                    shtSearchPattern.Select()
                ElseIf txtFromCheckKikanMonth.Text.Equals(String.Empty) = False And txtFromCheckKikanDay.Text.Equals(String.Empty) = False And _
                    txtToCheckKikanMonth.Text.Equals(String.Empty) = False And txtToCheckKikanDay.Text.Equals(String.Empty) = True Then
                    '(To)の月があり、日が無い場合

                    '警告指定がされる可能性を持つ日
                    Dim dtmMaxDate As DateTime

                    'サービスゲートウェイインスタンス生成
                    Dim logic As New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW()
                    '警告指定がされる日を取得
                    dtmMaxDate = logic.GetTsukiToDate(Me.UserContext, intKikbn, txtToCheckKikanMonth.Text)

                    ' Case 2: the To month is typed and its day is missing; the gateway supplies a
                    ' date for that To month and only its day is used.
                    If dtmMaxDate <> Date.Parse("1900/1/1") Then
                        '最大日付を表示
                        txtToCheckKikanDay.Value = dtmMaxDate.Day
                    Else
                        ' Without a date the To day copies the From day, so From 4/10 with To
                        ' month 6 becomes To 6/10.
                        txtToCheckKikanDay.Text = txtFromCheckKikanDay.Text
                    End If
                    shtSearchPattern.Select()
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("Enter押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 仕訳エラーチェック指示画面表示終了イベント
    ''' </summary>
    ''' <param name="sender">イベントの発生源</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub frmZaiKcShiwakeErrorCheckShiji_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        ' A failure is shown but not rethrown, and e.Cancel is never set, so the form still
        ' closes.
        Try
            '排他解除処理
            If m_Exclusion = True Then
                ' Release runs only while m_Exclusion says a lock is held, so closing without one
                ' makes no call.
                ReleaseExclusion()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳エラーチェック指示画面が閉じるときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 検索パターン　グリッドフォーカス処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtSearchPattern_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtSearchPattern.Enter

        ' Row moving and editing keys are offered only when isMainInput is set;
        ' shtSearchPattern_Leave turns the same six keys off whatever this flag was.
        If isMainInput Then
            uclBaseFunction.F2Enabled = True
            uclBaseFunction.F2KeyText = "上移動"
            uclBaseFunction.F3Enabled = True
            uclBaseFunction.F3KeyText = "下移動"
            uclBaseFunction.F6Enabled = True
            uclBaseFunction.F6KeyText = "行追加"
            uclBaseFunction.F7Enabled = True
            uclBaseFunction.F7KeyText = "行挿入"
            uclBaseFunction.F8Enabled = True
            uclBaseFunction.F8KeyText = "行削除"
            uclBaseFunction.SF8Enabled = True
            uclBaseFunction.SF8KeyText = "行複写"
        End If

        ' Row 0's check cell is disabled when SetPlace loaded no patterns, so focus then goes to
        ' column 2 of the first row instead of the check column.
        If shtSearchPattern(0, 0).Enabled = True Then
            '一行目選択
            shtSearchPattern.ActivePosition = New Position(0, 0)
        Else
            '一行目選択
            shtSearchPattern.ActivePosition = New Position(2, 0)
        End If

    End Sub

    ''' <summary>
    ''' 検索パターン　グリッドフォーカスロスト処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtSearchPattern_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtSearchPattern.Leave

        ' Keys are cleared whether or not Enter enabled them, which leaves all six off after every
        ' exit from the grid.
        uclBaseFunction.F2Enabled = False
        uclBaseFunction.F2KeyText = String.Empty
        uclBaseFunction.F3Enabled = False
        uclBaseFunction.F3KeyText = String.Empty
        uclBaseFunction.F6Enabled = False
        uclBaseFunction.F6KeyText = String.Empty
        uclBaseFunction.F7Enabled = False
        uclBaseFunction.F7KeyText = String.Empty
        uclBaseFunction.F8Enabled = False
        uclBaseFunction.F8KeyText = String.Empty
        uclBaseFunction.SF8Enabled = False
        uclBaseFunction.SF8KeyText = String.Empty

        Me.dgdSearchPattern.KeepHighlighted = False

    End Sub

    ''' <summary>
    ''' 検索パターンデータテーブルの行が変わった時に呼ばれるイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub m_TableEvent_M_ZaiShiwakeErrCheckRowChanged(ByVal sender As Object, ByVal e As M_ZaiShiwakeErrCheckRowChangeEvent) Handles m_TableEvent.M_ZaiShiwakeErrCheckRowChanged

        ' m_TableEvent holds the table SetPlace loaded, so each row change in the pattern data
        ' re-evaluates F10; a later SetPlace swaps in the new table and its events.
        Me.SetF10Button()

    End Sub

    ''' <summary>
    ''' 仕訳入力ベース画面破棄処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiKcShiwakeErrorCheckShiji_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Closed
        ' Holder data is disposed only when isMenu is True; otherwise DataHolder is left untouched
        ' here.
        If Me.isMenu Then
            '決算処理メニューから呼ばれた場合のみ破棄処理を行う。
            ZaiFwUIUtil.ShiwakeInputBaseDataHolderDataDispose(Me.DataHolder)
        End If
    End Sub

    ''' <summary>
    ''' 画面クローズ時に明示的にNothingする
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiKcShiwakeErrorCheckShiji_Disposed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Disposed
        ' Only the references are dropped; none of these holders is disposed in this handler.
        m_PatternSetteiHolder = Nothing
        m_CheckShijiHolder = Nothing
        m_ErrorListHolder = Nothing
        m_ShiwakeInputBaseDataHolder = Nothing
    End Sub

    ''' <summary>
    ''' 出力区分/出力月/チェック日付指定のを表示する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetDate()

        ' Any throw below, the invalid period type included, ends in the message at the Catch;
        ' fields set before it keep their values.
        Try
            Dim dtmFromNengappi As DateTime
            Dim dtmToNengappi As DateTime

            ' With a holder the period type is fixed by it: exclusion is released first, then the
            ' radio button and m_Kikbn follow the holder and the output type panel is locked.
            If m_CheckShijiHolder IsNot Nothing Then
                '排他解除処理
                ReleaseExclusion()

                '期区分
                If m_CheckShijiHolder.kikbn = ZaiFwConst.KiKbn.Kitou Then
                    optOutputKbn0.Checked = True
                ElseIf m_CheckShijiHolder.kikbn = ZaiFwConst.KiKbn.Kincho Then
                    optOutputKbn1.Checked = True
                Else
                    '例外処理
                    Throw New Pap05ArgumentException("期区分にエラーデータがあります。")
                End If
                ' m_Kikbn is what IsCheckInput, CheckFromNengappi and CheckToNengappi use later,
                ' so it has to be set before they run.
                m_Kikbn = m_CheckShijiHolder.kikbn
                '出力区分　非活性
                pnlOutputKbn.Enabled = False

                'チェック月(自) 
                dtmFromNengappi = GetFromNengappi()
                'チェック月(至) 
                dtmToNengappi = GetToNengappi()

                ' A 1900/01/01 result leaves that side's fields as they were. An unknown period
                ' type never reaches GetToNengappi, because it has already thrown above.
                If dtmFromNengappi <> Date.Parse("1900/01/01") Then
                    ' Month 13 is shown as 13 rather than the calendar month of the derived date,
                    ' while the day still comes from that date.
                    If m_CheckShijiHolder.OutputMonthFrom = 13 Then
                        '月
                        txtFromCheckKikanMonth.Value = 13
                    Else
                        '月
                        txtFromCheckKikanMonth.Value = dtmFromNengappi.Month
                    End If
                    '日
                    txtFromCheckKikanDay.Value = dtmFromNengappi.Day
                End If
                If dtmToNengappi <> Date.Parse("1900/01/01") Then
                    If m_CheckShijiHolder.OutputMonthTo = 13 Then
                        '月
                        txtToCheckKikanMonth.Value = 13
                    Else
                        '月
                        txtToCheckKikanMonth.Value = dtmToNengappi.Month
                    End If
                    '日
                    txtToCheckKikanDay.Value = dtmToNengappi.Day
                End If


            ElseIf m_CheckShijiHolder Is Nothing Then
                ' With no holder, defaults are set only when called from the menu: 当期 (Kitou) is
                ' selected and both months are cleared.
                If isMenu Then
                    '出力区分
                    uclOutputKbn.Enabled = True
                    optOutputKbn0.Checked = True
                    m_Kikbn = ZaiFwConst.KiKbn.Kitou
                    '月(自)
                    txtFromCheckKikanMonth.Text = ""
                    '月(至)
                    txtToCheckKikanMonth.Text = ""
                End If
            Else
                '例外処理
                Throw New Pap05ArgumentException("データホルダにエラーデータがあります。")

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("データのセットでエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 検索パターン表示処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetPlace()

        Dim intIdx As Integer
        Try
            '検索パターン情報
            shtSearchPattern.Rows.SetAllRowsHeight(GridHeight)
            ' m_Cnt counts the loaded patterns and is also the first unused row, which the
            ' PatternMax test and the blanking loop rely on.
            m_Cnt = 0

            Dim srv As New ZaiKcShiwakeErrorCheckShijiBusinessLogicGW()
            ' The pattern rows are fetched anew on each call, and the same table is then bound to
            ' m_TableEvent.
            Me.m_ZaiShiwakeErrCheckData = srv.GetData(Me.UserContext)
            Me.m_TableEvent = Me.m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck
            For intIdx = 0 To Me.m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck.Count - 1

                ' m_Cnt equals intIdx here, so a line is added only for indexes above PatternMax.
                ' With PatternMax+2 patterns, one AddLine runs, for index PatternMax+1.
                If PatternMax < m_Cnt Then
                    '行追加
                    shtSearchPattern.Controller.AddLine()
                End If

                shtSearchPattern(0, intIdx).Enabled = True
                ' JikkoKbn must be "0" or "1", and both branches copy it unchanged. Any other
                ' value throws, and the Catch shows its message, so the later rows and the
                ' blanking below are skipped and keep their previous contents.
                If Me.m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck(intIdx).JikkoKbn.Equals("0") Then
                    shtSearchPattern(0, intIdx).Text = Me.m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck(intIdx).JikkoKbn
                ElseIf Me.m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck(intIdx).JikkoKbn.Equals("1") Then
                    shtSearchPattern(0, intIdx).Text = Me.m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck(intIdx).JikkoKbn
                Else
                    '例外処理
                    Throw New Pap05ArgumentException("実行区分にエラーデータがあります。")
                End If
                shtSearchPattern(1, intIdx).Text = Me.m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck(intIdx).SearchPatternName
                shtSearchPattern(1, intIdx).Enabled = True
                m_Cnt += 1
            Next

            ' Blanking runs whenever rows remain after the loaded patterns, and then covers rows
            ' m_Cnt through PatternMax inclusive. For example, 5 patterns leave rows 5 to 17 with
            ' a disabled check cell, value 0 and an empty, editable name.
            If m_Cnt <= PatternMax Then
                For intIdx = m_Cnt To PatternMax
                    shtSearchPattern(0, intIdx).Enabled = False
                    shtSearchPattern(0, intIdx).Value = 0
                    shtSearchPattern(1, intIdx).Enabled = True
                    shtSearchPattern(1, intIdx).Value = String.Empty
                Next
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面読み込み処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' パターン数カウント処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Function CountPattern() As Integer

        ' intCount starts at 0, and because the Catch has no Return, a failure also yields 0 after
        ' its message.
        Dim intCount As Integer

        Try
            Dim intRowCount As Integer = shtSearchPattern.Rows.Count
            Dim intIdx As Integer = 0
            ' Counts consecutive non-empty names from row 0 and stops at the first empty one, so a
            ' gap hides the rows after it: names A, B, empty, C give 2.
            Do Until shtSearchPattern(1, intIdx).Text.Equals(String.Empty)
                intCount += 1
                ' This stops after the last row, so with every name filled the result equals
                ' Rows.Count and no index past the grid is read.
                If intCount >= intRowCount Then
                    Exit Do
                End If
                intIdx += 1

            Loop
            Return intCount

        Catch ex As Exception
            UIUtil.ShowErrorMessage("パターン名称カウント処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Function

    ''' <summary>
    ''' チェック期間(自) の取得処理
    ''' </summary>
    ''' <returns>チェック期間(自) </returns>
    ''' <remarks></remarks>
    Private Function GetFromNengappi() As Date

        Try
            Dim dtmNengappi As Date
            'サービスゲートウェイインスタンス生成
            Dim logic As New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW()

            'チェック期間(自)の年月日取得
            If m_CheckShijiHolder.kikbn = ZaiFwConst.KiKbn.Kitou Then
                ' The branches differ only in the constant passed, which equals the holder's
                ' kikbn. Any other kikbn throws, and a Nothing holder fails inside the Try; both
                ' cases end as 1900/01/01.
                dtmNengappi = logic.GetTsukiFromDate(Me.UserContext, ZaiFwConst.KiKbn.Kitou, m_CheckShijiHolder.OutputMonthFrom)
            ElseIf m_CheckShijiHolder.kikbn = ZaiFwConst.KiKbn.Kincho Then
                dtmNengappi = logic.GetTsukiFromDate(Me.UserContext, ZaiFwConst.KiKbn.Kincho, m_CheckShijiHolder.OutputMonthFrom)
            Else
                '例外処理
                Throw New Pap05ArgumentException("期区分にエラーデータがありました。")
            End If

            ' After an exception the function returns 1900/01/01, the no-date value checked by
            ' SetDate.
            Return dtmNengappi

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月（自）からチェック期間（自）を算出でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return Date.Parse("1900/01/01")
        End Try

    End Function

    ''' <summary>
    ''' チェック期間(至) 算出処理
    ''' </summary>
    ''' <returns>チェック期間(至) </returns>
    ''' <remarks></remarks>
    Private Function GetToNengappi() As Date

        Try
            Dim dtmNengappi As Date
            'サービスゲートウェイインスタンス生成
            Dim logic As New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW()
            'チェック期間(至)の年月日取得
            If m_CheckShijiHolder.kikbn = ZaiFwConst.KiKbn.Kitou Then
                dtmNengappi = logic.GetTsukiToDate(Me.UserContext, ZaiFwConst.KiKbn.Kitou, m_CheckShijiHolder.OutputMonthTo)
            ElseIf m_CheckShijiHolder.kikbn = ZaiFwConst.KiKbn.Kincho Then
                dtmNengappi = logic.GetTsukiToDate(Me.UserContext, ZaiFwConst.KiKbn.Kincho, m_CheckShijiHolder.OutputMonthTo)
            End If

            ' With a period type other than Kitou or Kincho, nothing is computed and
            ' Date.MinValue is returned without an exception.
            Return dtmNengappi

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月（至）からチェック期間（至）を算出でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return Date.Parse("1900/01/01")
        End Try

    End Function

    ''' <summary>
    ''' 日付指定可能範囲Fromを算出
    ''' </summary>
    ''' <returns>日付指定可能範囲</returns>
    ''' <remarks></remarks>
    Private Function CheckFromNengappi() As Date

        ' The period type comes from m_Kikbn rather than the holder, so SetDate must have run
        ' first, while the month still comes from m_CheckShijiHolder.
        Dim dtmNengappi As Date

        Try
            'サービスゲートウェイインスタンス生成
            Dim logic As New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW()

            ' On failure the Catch shows its message and, having no Return, yields Date.MinValue;
            ' in IsCheckInput that makes the lower-bound comparisons pass.
            dtmNengappi = logic.GetTsukiFromDate(Me.UserContext, m_Kikbn, m_CheckShijiHolder.OutputMonthFrom)
            Return dtmNengappi

        Catch ex As Exception
            UIUtil.ShowErrorMessage("日付指定可能範囲Fromの算出でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Function

    ''' <summary>
    ''' 日付指定可能範囲Toを算出
    ''' </summary>
    ''' <returns>日付指定可能範囲</returns>
    ''' <remarks></remarks>
    Private Function CheckToNengappi() As Date

        Dim dtmNengappi As Date
        Try
            'サービスゲートウェイインスタンス生成
            Dim logic As New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW()

            ' On failure this also yields Date.MinValue, after which IsCheckInput's last test
            ' reports a range error for any To date later than that.
            dtmNengappi = logic.GetTsukiToDate(Me.UserContext, m_Kikbn, m_CheckShijiHolder.OutputMonthTo)
            Return dtmNengappi

        Catch ex As Exception
            UIUtil.ShowErrorMessage("日付指定可能範囲Toの算出でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Function

    ''' <summary>
    ''' チェック期間の入力範囲チェック処理
    ''' </summary>
    ''' <returns>True成功、False失敗</returns>
    ''' <remarks></remarks>
    Private Function IsCheckInput() As Boolean

        ' True means a range error was shown, the fields were marked and focus was moved. False
        ' means the checks passed or were skipped. An exception ends in True after its
        ' message.
        Try
            'サービスゲートウェイインスタンス生成
            Dim logic As New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW()
            'チェック期間(自)
            m_CheckFromDate = logic.ConvertGappiToNengetsu(Me.UserContext, m_Kikbn, txtFromCheckKikanMonth.Text, txtFromCheckKikanDay.Text)
            'チェック期間(至)
            m_CheckToDate = logic.ConvertGappiToNengetsu(Me.UserContext, m_Kikbn, txtToCheckKikanMonth.Text, txtToCheckKikanDay.Text)

            '初期表示の場合はみない
            If isMenu = False Then
                '入力項目のチェック
                'チェック期間(自)>= 日付指定可能範囲（自) 
                If m_CheckFromDate < CheckFromNengappi() Then
                    ' Test 1, From before the allowed start. The four tests run in order and the
                    ' first failure returns. When isMenu is True all four are skipped, yet
                    ' m_CheckFromDate and m_CheckToDate are still converted and stored.
                    UIUtil.ShowMessage(Me.UserContext, ErrSyoriTsukiHanni, "", "", "", "", "", "")
                    txtFromCheckKikanMonth.SetError()
                    txtFromCheckKikanDay.SetError()
                    txtFromCheckKikanMonth.Focus()
                    Return True
                End If
                'チェック期間(至)>= チェック期間(自) 
                If m_CheckToDate < m_CheckFromDate Then
                    ' Test 2, To before From, marks the From fields, not the To fields. With an
                    ' allowed start of 4/1, From 5/10 and To 5/1 pass test 1 and stop here.
                    UIUtil.ShowMessage(Me.UserContext, ErrSyoriTsukiHanni, "", "", "", "", "", "")
                    txtFromCheckKikanMonth.SetError()
                    txtFromCheckKikanDay.SetError()
                    txtFromCheckKikanMonth.Focus()
                    Return True
                End If
                'チェック期間(至) >= 日付指定可能範囲（自)
                If m_CheckToDate < CheckFromNengappi() Then
                    UIUtil.ShowMessage(Me.UserContext, ErrSyoriTsukiHanni, "", "", "", "", "", "")
                    txtToCheckKikanMonth.SetError()
                    txtToCheckKikanDay.SetError()
                    txtToCheckKikanMonth.Focus()
                    Return True
                End If
                'チェック期間（至) <= 日付指定可能範囲（至) 
                If CheckToNengappi() < m_CheckToDate Then
                    ' Test 4, To after the allowed end, marks the To fields. Each test calls the
                    ' gateway again rather than reusing an earlier bound.
                    UIUtil.ShowMessage(Me.UserContext, ErrSyoriTsukiHanni, "", "", "", "", "", "")
                    txtToCheckKikanMonth.SetError()
                    txtToCheckKikanDay.SetError()
                    txtToCheckKikanMonth.Focus()
                    Return True
                End If
            End If

            ' All four fields are cleared only when every test passed or was skipped; a failing
            ' test touches only the two fields it marks.
            txtFromCheckKikanMonth.ClearError()
            txtFromCheckKikanDay.ClearError()
            txtToCheckKikanMonth.ClearError()
            txtToCheckKikanDay.ClearError()

            Return False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("「チェック期間」の入力範囲チェックでエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return True
        End Try

    End Function

    ''' <summary>
    ''' 日付チェック処理
    ''' </summary>
    ''' <returns>True成功、False失敗</returns>
    ''' <remarks></remarks>
    Private Function IsCheckKessan() As Boolean

        ' The date check runs only when either month is "13". Otherwise control leaves the Try
        ' without a Return and the function yields False, as it does when both days convert.
        Try
            'サービスゲートウェイインスタンス生成
            Dim logic As New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW()
            '決算期月対応の場合日付チェックをする
            If txtFromCheckKikanMonth.Text = "13" Or txtToCheckKikanMonth.Text = "13" Then

                'チックエラーを解除する
                txtFromCheckKikanMonth.ClearError()
                txtFromCheckKikanDay.ClearError()
                txtToCheckKikanMonth.ClearError()
                txtToCheckKikanDay.ClearError()

                txtFromCheckKikanMonth.ClearError()
                txtFromCheckKikanDay.ClearError()
                txtToCheckKikanMonth.ClearError()
                txtToCheckKikanDay.ClearError()

                ' Both day texts are converted before either is tested, even when only one side
                ' has month 13, so From 13/5 with To 4/20 also sends 20 through this conversion. A
                ' 1900/1/1 result is treated as a date error.
                Dim dtmKikanFromNengappi As Date = logic.ConvertKessantsukiDate(Me.UserContext, txtFromCheckKikanDay.Text)
                Dim dtmKikanToNengappi As Date = logic.ConvertKessantsukiDate(Me.UserContext, txtToCheckKikanDay.Text)

                ' From is tested first, so when both sides are invalid only the From fields are
                ' marked and focused.
                If dtmKikanFromNengappi.Year = 1900 And _
                   dtmKikanFromNengappi.Month = 1 And _
                   dtmKikanFromNengappi.Day = 1 Then
                    'エラーメッセージを表示する
                    Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowMessage(Me.UserContext, ErrDate, "", "", "", "", "", "")
                    'エラー備考のメッセージを表示する
                    txtFromCheckKikanMonth.SetError()
                    txtFromCheckKikanDay.SetError()
                    txtFromCheckKikanMonth.Focus()
                    Return True
                Else
                    If dtmKikanToNengappi.Year = 1900 And _
                       dtmKikanToNengappi.Month = 1 And _
                       dtmKikanToNengappi.Day = 1 Then
                        'エラーメッセージを表示する
                        Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowMessage(Me.UserContext, ErrDate, "", "", "", "", "", "")
                        'エラー備考のメッセージを表示する
                        txtToCheckKikanMonth.SetError()
                        txtToCheckKikanDay.SetError()
                        txtToCheckKikanMonth.Focus()
                        Return True
                    Else
                        Return False
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("日付チェックでエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            ' An exception also returns True after its message, the same as a failed check.
            Return True
        End Try

    End Function

End Class
