' A dialog for a duplicate-voucher check: the user picks a month in the current or next period and
' which fields to compare. The dialog then finds the journal rows in that month that share the
' same date, amount, debit account and credit account. On Load it reads the journal display-order
' setting. On OK it validates the input, takes a write lock through the common gateway when
' multi-user mode is on, fetches the month's vouchers through GetDenpyo, and fills OverlapNameList
' and OverlapDataList in step, one entry per duplicate group. After DialogResult OK the caller
' reads those lists, CalcTsukisu and IsLockWrite; the lock stays held at that point.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 仕訳伝票重複チェック指示
''' </summary>
Public Class frmZaiSwShiwakeOverlapCheckShiji
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

#Region " Windows フォーム デザイナーで生成されたコード "

    Public Sub New()
        MyBase.New()

        ' この呼び出しは、Windows フォーム デザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化処理を追加します。
    End Sub

#End Region

#Region " メンバー定数定義 "

#End Region

#Region " メンバー変数定義"

    ''' <summary>仕訳表示順序</summary>
    Private m_ShiwakeHyojiJyunjo As String = "0"

    ''' <summary>プログレスダイアログ</summary>
    Private m_Progress As Jalnorex.Ixvorio.Framework.UI.JalnorexProgressDialog = Nothing

#End Region

#Region " プロパティ定義 "

    ''' <summary>重複データ名称リスト</summary>
    Public Property OverlapNameList() As List(Of String) = Nothing

    ''' <summary>重複データ一覧</summary>
    Public Property OverlapDataList() As List(Of CZaiShiwakeSearchKekkaInfoData) = Nothing

    ''' <summary>ロック書込中フラグ</summary>
    Public Property IsLockWrite As Boolean = False

    ''' <summary>計算月数</summary>
    Public Property CalcTsukisu As Integer

    ''' <summary>
    ''' 仕訳表示順序を取得する
    ''' </summary>
    Private ReadOnly Property ShiwakeHyojiJyunjo() As String
        Get
            ' Holds "0" (input order) until MyLoad stores the setting, and keeps it if MyLoad
            ' fails.
            Return m_ShiwakeHyojiJyunjo
        End Get
    End Property

#End Region

#Region " メソッド定義 "

#Region " イベント処理 "

    ''' <summary>
    ''' フォームLoad時処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントパラメータ</param>
    Private Sub MyLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            ' Only the first row of M_ZaiBasicInfo is read; if that table is empty, the indexing
            ' throws and the catch below leaves the order at "0".
            Dim result = (New ServiceGateway.ZaiSwShiwakeOverlapCheckShijiBusinessLogicGW).GetData(UserContext)

            '仕訳表示順序を取得
            m_ShiwakeHyojiJyunjo = result.ZaiBasicInfo.M_ZaiBasicInfo(0).ShiwakeSortNumber

        Catch ex As Exception

            ' The form is not closed after a load error, so the user can still run the check with
            ' the default order.
            UIUtil.ShowErrorMessage("Load 時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    Private Sub MyKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try
            ' The Shift+F2 and Shift+F3 month paging only works while the month control has focus;
            ' the same keys elsewhere do nothing here.
            If ActiveControl Is uclMonth Then
                'SHIFT+F2(前月) SHIFT+F3(次月)
                If e.Shift = True AndAlso e.KeyCode = Keys.F2 Then
                    ' True pages to the previous month and False to the next, as the key comment
                    ' above says.
                    uclMonth.PageScroll(True)
                ElseIf e.Shift = True AndAlso e.KeyCode = Keys.F3 Then
                    uclMonth.PageScroll(False)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("キー 押下に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' 期区分変更時イベント
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントパラメータ</param>
    Private Sub optKiKbn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optKiKbnToki.CheckedChanged, optKiKbnYokuki.CheckedChanged

        Try

            ' CheckedChanged fires on the button being cleared as well as on the one being set;
            ' this test makes the period change happen once per switch.
            If CType(sender, Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton).Checked Then

                If optKiKbnToki.Checked Then
                    '当期
                    uclMonth.KiKbn = ZaiFwConst.KiKbn.TOKI

                Else
                    '翌期
                    uclMonth.KiKbn = ZaiFwConst.KiKbn.YOKUKI

                End If

            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage("期区分変更 時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' チェック月のガイド選択時処理
    ''' </summary>
    ''' <param name="SelectData">選択したガイドの選択データ</param>
    Private Sub uclMonth_GuideSelected(ByVal SelectData As DataSet) Handles uclMonth.GuideSelected

        Try
            ' After a guide pick, focus moves forward from the month control (forward, tab stops
            ' only, nested, wrapping).
            SelectNextControl(uclMonth, True, True, True, True)

        Catch ex As Exception

            UIUtil.ShowErrorMessage("チェック月のガイド選択時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' OKボタンクリック（コントロールの検証）
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントパラメータ</param>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The outer Try catches anything from the lock, fetch and grouping that the inner Finally
        ' lets through, and OK is not set in that case.
        Try
            '検証処理
            If IsValidInput() = False Then
                Exit Sub
            End If

            Try
                ' The progress dialog opens before the lock request, so the inner Finally closes
                ' it on every way out, including the lock-failure Exit Sub.
                ShowProgress()
                '書込ロックをかける
                If ZaiFwUIUtil.IsMultiUserEnable Then
                    Dim gesselctdata As New List(Of Integer)
                    ' The locked month index adds 13 for the next period: month 5 of the next
                    ' period gives 5 + 13 = 18, while the current period gives 5. CalcTsukisu uses
                    ' the same formula further down.
                    gesselctdata.Add(uclMonth.GetTsukisu() + If(uclMonth.KiKbn = ZaiFwConst.KiKbn.YOKUKI, 13, 0))
                    ' A return of 1 means the month could not be locked; CloseProgress runs here
                    ' and again in the Finally.
                    If (New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwCommonLogicGW).UpdateGetsujiSelecterData(UserContext, gesselctdata) = 1 Then
                        'ロックが取れなかった場合
                        CloseProgress()
                        UIUtil.ShowMessage(UserContext, "Zai_Err_OccupyShiwakeTsuki")

                        If optKiKbnToki.Checked Then
                            optKiKbnToki.Focus()
                        Else
                            optKiKbnYokuki.Focus()
                        End If
                        Exit Sub
                    End If
                    ' Set only after the lock succeeds, so the no-duplicates branch below releases
                    ' only a lock this form took.
                    IsLockWrite = True
                End If


                '伝票取得
                Dim _DenpyoData As CZaiShiwakeSearchKekkaInfoData = GetDenpyo()

                '重複チェックを行う項目のデータを初期化
                OverlapNameList = New List(Of String)(_DenpyoData.C_ZaiShiwakeSearchKekkaInfo.Count)
                ' Both lists start empty with the voucher row count as capacity; index i of the
                ' name list describes index i of the data list.
                OverlapDataList = New List(Of CZaiShiwakeSearchKekkaInfoData)(_DenpyoData.C_ZaiShiwakeSearchKekkaInfo.Count)

                '重複チェックを行うデータを取得
                Dim _CheckGyoData As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoDataTable = CType(_DenpyoData.C_ZaiShiwakeSearchKekkaInfo.Copy(), CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoDataTable)
                ' The loop edits a copy, so the original table keeps real values for the rows
                ' handed back later. Each unchecked field gets the same constant in every row, so
                ' it cannot split groups. For example, with the debit box unchecked, two rows with
                ' the same date, amount and credit account but different debit accounts both carry
                ' -1 and fall into one group.
                For Each _Row As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow In _CheckGyoData.Rows

                    If chkDenpyoDate.Checked = False Then
                        _Row.DenpyoDate = Date.MinValue
                    End If

                    If chkKariKamoku.Checked = False Then
                        _Row.KariKamokuNaibuID = -1
                    End If

                    If chkKashiKamoku.Checked = False Then
                        _Row.KashiKamokuNaibuID = -1
                    End If

                Next _Row
                ' Commits the blanking edits on the copy; later queries read the edited values.
                _CheckGyoData.AcceptChanges()

                '重複項目毎にチェック
                Call (From row As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow In _CheckGyoData
                      Group By DenpyoDate = CDate(row("DenpyoDate")),
                               Kingaku = NDec(row("Kingaku")),
                               KariKamokuNaibuID = NInt(row("KariKamokuNaibuID")),
                               KashiKamokuNaibuID = NInt(row("KashiKamokuNaibuID"))
                      Into Group
                      Where 1 < Group.Count
                      Order By Kingaku
                      Select DenpyoDate, Kingaku, KariKamokuNaibuID, KashiKamokuNaibuID
                     ).ToList().ForEach(Sub(g)

                                            '表示名称を設定
                                            Dim _OverLapName As New System.Text.StringBuilder(100)

                                            ' The date is printed only when it was compared, since
                                            ' otherwise every group holds Date.MinValue. The {0,
                                            ' 2} format pads each part to width 2, so March 5
                                            ' prints as " 3. 5".
                                            If chkDenpyoDate.Checked Then
                                                _OverLapName.AppendFormat("日付:{0, 2}.{1, 2}、", g.DenpyoDate.Month, g.DenpyoDate.Day)
                                            End If

                                            ' For example, 1234567 gives "金額:1,234,567円". With
                                            ' the "#,##0" format, a zero amount prints "0".
                                            _OverLapName.AppendFormat("金額:{0:#,##0}円", g.Kingaku)

                                            If chkKariKamoku.Checked Then
                                                ' Runs only when the debit box is checked, so the
                                                ' group ID is a real one; the first copy row with
                                                ' that ID supplies the code and display name.
                                                Dim _KariKamokuRow As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow = (From Row As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow In _CheckGyoData
                                                                                                                                      Where NInt(Row("KariKamokuNaibuID")) = g.KariKamokuNaibuID).First()
                                                _OverLapName.AppendFormat("、借方科目:{0} {1}", _KariKamokuRow.KariKamokuCode, _KariKamokuRow.KariHyojiName)
                                            End If

                                            If chkKashiKamoku.Checked Then
                                                ' Same lookup for the credit account; First() cannot
                                                ' fail because the group itself came from rows
                                                ' carrying this ID.
                                                Dim _KashiKamokuRow As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow = (From Row As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow In _CheckGyoData
                                                                                                                                       Where NInt(Row("KashiKamokuNaibuID")) = g.KashiKamokuNaibuID).First()
                                                _OverLapName.AppendFormat("、貸方科目:{0} {1}", _KashiKamokuRow.KashiKamokuCode, _KashiKamokuRow.KashiHyojiName)
                                            End If

                                            ' Groups arrive in ascending amount order, which is
                                            ' the order the names and their data sets are added
                                            ' in.
                                            OverlapNameList.Add(_OverLapName.ToString())

                                            '重複した行を取得する
                                            Dim _SearchKekkaInfoData As New CZaiShiwakeSearchKekkaInfoData
                                            ' Matching runs on the edited copy so that blanked
                                            ' fields compare equal. Only SerialNumber is taken,
                                            ' and the real rows are then looked up by it in the
                                            ' untouched table.
                                            Dim _SerialNumberList As List(Of Integer) = (From Row As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow In _CheckGyoData
                                                                                         Where g.DenpyoDate = CDate(Row("DenpyoDate"))
                                                                                         Where g.Kingaku = NDec(Row("Kingaku"))
                                                                                         Where g.KariKamokuNaibuID = NInt(Row("KariKamokuNaibuID"))
                                                                                         Where g.KashiKamokuNaibuID = NInt(Row("KashiKamokuNaibuID"))
                                                                                         Select NInt(Row("SerialNumber"))).ToList()

                                            ' Reads from the original table, so the rows returned
                                            ' keep their real dates and account IDs rather than
                                            ' the blanked values.
                                            Dim searchData = From Row As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow In _DenpyoData.C_ZaiShiwakeSearchKekkaInfo
                                                             Where _SerialNumberList.Contains(NInt(Row("SerialNumber")))

                                            ' Sorts each group's rows by the setting read on Load;
                                            ' any value other than "0", "1" or "2" leaves the
                                            ' query order unchanged.
                                            If "0".Equals(ShiwakeHyojiJyunjo) Then
                                                '0：入力順 
                                                searchData = searchData.OrderBy(Function(Row) NInt(Row("InputSortNumber")))
                                            ElseIf "1".Equals(ShiwakeHyojiJyunjo) Then
                                                '1:日付順 
                                                searchData = searchData.OrderBy(Function(Row) NInt(Row("Tsukisu"))).
                                                                     ThenBy(Function(Row) CDate(Row("DenpyoDate"))).
                                                                     ThenBy(Function(Row) NInt(Row("DenpyoNumber"))).
                                                                     ThenBy(Function(Row) NInt(Row("InputSortNumber")))
                                            ElseIf "2".Equals(ShiwakeHyojiJyunjo) Then
                                                '2:伝票番号順
                                                searchData = searchData.OrderBy(Function(Row) NInt(Row("Tsukisu"))).
                                                                     ThenBy(Function(Row) NInt(Row("DenpyoNumber"))).
                                                                     ThenBy(Function(Row) NInt(Row("InputSortNumber")))

                                            End If


                                            ' ImportRow copies each matched row into a new data
                                            ' set, so every group gets its own data set, apart
                                            ' from the voucher data disposed below.
                                            searchData.ToList.ForEach(Sub(r)
                                                                          _SearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.ImportRow(r)
                                                                      End Sub
                                             )
                                            ' Accepts the imported rows so each group's data set
                                            ' starts with no pending changes.
                                            _SearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.AcceptChanges()
                                            ' Added right after its name, so the two lists stay
                                            ' the same length.
                                            OverlapDataList.Add(_SearchKekkaInfoData)

                                        End Sub
                     )

                ' The copy and the fetched data are released once every group has its own imported
                ' rows.
                _CheckGyoData.Dispose()
                _DenpyoData.Dispose()
            Finally
                ' Runs whether grouping finished or threw, so the progress dialog never stays
                ' open.
                CloseProgress()
            End Try

            ' No group had two or more rows, so the user is told there is no data and the dialog
            ' stays open.
            If OverlapNameList.Count = 0 Then
                UIUtil.ShowMessage(UserContext, "Zai_Err_ShowNoData")
                If IsLockWrite = True Then
                    Dim gesselctdata As New List(Of Integer)
                    ' An empty list is sent to give the month lock back; the return value is not
                    ' checked here.
                    Call (New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwCommonLogicGW).UpdateGetsujiSelecterData(UserContext, gesselctdata)
                End If
                ' Cleared even when multi-user mode is off, so the caller never sees a lock from
                ' this run.
                IsLockWrite = False

                ' Focus returns to the checked period button so the user can pick again.
                If optKiKbnToki.Checked Then
                    optKiKbnToki.Focus()
                Else
                    optKiKbnYokuki.Focus()
                End If
                Exit Sub

            End If

            '任意月の場合書込前にロックがかけられているので解除は画面終了時に行う
            '計算月数を保持
            CalcTsukisu = uclMonth.GetTsukisu() + If(uclMonth.KiKbn = ZaiFwConst.KiKbn.YOKUKI, 13, 0)
            ' Setting DialogResult closes the modal dialog; per the comment above, the month lock
            ' stays held until the screen ends.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Catch ex As Exception
            ' Reached after the inner Finally; the overlap lists may be partly filled and
            ' DialogResult stays unset.
            UIUtil.ShowErrorMessage(btnOK.Text & " ボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

#Region " 検証処理 "

    ''' <summary>
    ''' 検証処理
    ''' </summary>
    ''' <returns>入力値が問題なければTrueを、問題があればFalseを返す。</returns>
    Private Function IsValidInput() As Boolean

        'エラー情報を初期化する
        uclMonth.ClearError()

        '**************************************
        'チェック月入力チェック
        '**************************************
        If uclMonth.GetTsukisu() = -1 Then
            ' GetTsukisu returns -1 when the month input is not a usable month, so the control is
            ' marked in error and gets focus.
            uclMonth.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni")
            uclMonth.Focus()
            Return False
        End If

        ' Runs the month control's own child validation; a failure stops OK without a message from
        ' this method.
        If uclMonth.ValidateChildren = False Then
            Return False
        End If


        'チェック対象の月を取得し、その月が確定しているかどうかのチェック
        Dim _ZaiShiwakeMaisuData As ZaiShiwakeMaisuData = uclMonth.GetSelectRow
        ' When no row is selected, the closed-month check is skipped and the input passes.
        If Not _ZaiShiwakeMaisuData Is Nothing Then
            'Nullでない場合
            If _ZaiShiwakeMaisuData.KakuteiTsukiStatus Then
                'その月が確定している場合はエラーとする
                uclMonth.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_ShiwakeKakuteiTsuki")
                uclMonth.Focus()
                Return False
            End If
        End If

        ' Reached only when the month is set, its children validate, and it is not a closed month.
        Return True
    End Function

#End Region


#Region " チェック対象の伝票を取得する "

    ''' <summary>
    ''' Builds the search conditions for the whole chosen month and returns the matching journal
    ''' vouchers.
    ''' </summary>
    Private Function GetDenpyo() As CZaiShiwakeSearchKekkaInfoData

        ' The month number comes from uclMonth.Value, not from GetTsukisu, and it picks both the
        ' date range and the month-13 branch.
        Dim _TargetTsukiSu As Integer = CInt(uclMonth.Value)
        Dim _FromDate As Date
        Dim _ToDate As Date

        ' One gateway instance supplies both the first and last dates of the month for the chosen
        ' period type.
        With New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW()
            'チェック対象年月日FROM
            _FromDate = .GetTsukiFromDate(UserContext, uclMonth.KiKbn, _TargetTsukiSu)

            'チェック対象年月日TO
            _ToDate = .GetTsukiToDate(UserContext, uclMonth.KiKbn, _TargetTsukiSu)
        End With

        Dim _SearchJyokenData As New ZaiFw2SearchJyokenData

        With _SearchJyokenData
            ' InitSearchData runs first so the conditions set after it are not overwritten by its
            ' defaults.
            .InitSearchData()

            '借方科目コードFROM
            .KariKamokuCodeFrom = -1

            '借方科目コードTO
            .KariKamokuCodeTo = -1

            '貸方科目コードFROM
            .KashiKamokuCodeFrom = -1

            '貸方科目コードTO
            .KashiKamokuCodeTo = -1

            '伝票削除区分（0:含まない、1:含む、2:削除のみ）
            .DeleteKbn = "0"

            '伝票日付年FROM
            .DenpyoDateYearFrom = _FromDate.Year

            '伝票日付月FROM
            .DenpyoDateMonthFrom = _FromDate.Month

            '伝票日付日FROM
            .DenpyoDateDayFrom = _FromDate.Day

            '伝票日付年TO
            .DenpyoDateYearTo = _ToDate.Year

            '伝票日付月TO
            .DenpyoDateMonthTo = _ToDate.Month

            '伝票日付日TO
            .DenpyoDateDayTo = _ToDate.Day

            ' For month 13 the month fields become 13, overriding the dates from the gateway, and
            ' only closing entries ("2") are searched; any other month excludes closing entries
            ' ("0").
            If _TargetTsukiSu = 13 Then
                '13月という選択肢が追加されている想定
                .DenpyoDateMonthFrom = 13
                .DenpyoDateMonthTo = 13
                '決算仕訳区分 (2:のみ対象)
                .KessanShiwakeKbn = "2"
            Else
                '決算仕訳区分 (0:対象外)
                .KessanShiwakeKbn = "0"
            End If

        End With

        '伝票を取得する
        Return (New Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway.ZaiFw2DenpyoSearchLogicGW).ShiwakeSearch(UserContext, _SearchJyokenData, False)

    End Function
#End Region

#Region " プログレス表示 "
    ''' <summary>
    ''' 処理中表示処理
    ''' </summary>
    Private Sub ShowProgress()

        ' The dialog is built and styled only once and then reused on later OK clicks.
        If m_Progress Is Nothing Then
            m_Progress = New Framework.UI.JalnorexProgressDialog
            m_Progress.Title = "処理中....."
            m_Progress.Message = "ただいま処理中です。" & Chr(13) & Chr(10) & "しばらくお待ちください。"

            ' Shows the percent text, the timer text and a 0 to 100 continuous bar.
            m_Progress.TextVisible = True       '進捗状況を表示する（"N % 完了"と表示される）
            m_Progress.UseTimer = True          '"処理中・・"と表示する
            m_Progress.Maximum = 100            '100%完了状態

            m_Progress.Style = Infragistics.Win.UltraWinProgressBar.ProgressBarStyle.Continuous

        End If

        ' The dialog is shown with this form as its owner, so it stays in front of it while the
        ' work runs.
        m_Progress.Show(Me)

    End Sub
    ''' <summary>
    ''' 処理中表示を閉じる処理
    ''' </summary>
    Private Sub CloseProgress()

        ' The guard lets CloseProgress run before ShowProgress or twice in a row without error.
        If m_Progress IsNot Nothing Then
            m_Progress.Close()
        End If

    End Sub
#End Region

#End Region

End Class
