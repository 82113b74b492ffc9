' Validates the print-instruction inputs of this partial form, fills the opening-balance cell of
' shtTekiyo, writes month and day into SearchMotochoShijiData, and handles the SF3, SF12 and
' dialog keys. IsValidForm clears every error mark, checks the month range through
' IsValidOutputMonth, then picks one kamoku check by the optMotochoKino0 and optOutputKamoku
' radios; each of the three kamoku checks calls IsValidDuplicateKamoku. Every failing check
' follows one pattern: mark the control, close the progress display, show a message, focus the
' control and return False, so the first failure ends validation. SetKaishiZandaka waits for any
' running thread before it reads balance tables picked by KiKbn and by whether bumon or hojo codes
' are entered.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports GrapeCity.Win.ElTabelle
Imports System.Threading
Imports System.Windows.Forms

Partial Public Class frmZaiGtMotochoOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

#Region " クラスメンバー変数定義 "

#End Region

#Region "キーイベントハンドラ"


    ''' <summary>
    ''' SF3：案内後退キーダウン時にアクティブコントロールに対して処理を行う
    ''' </summary>
    Private Sub frmZaiGtMotochoOutput_SF3KeyDown() Handles Me.SF3KeyDown
        ' Only the four editor types tested below react to SF3; for any other active control the
        ' key does nothing. Each cast follows its own TypeOf test, so the cast matches the
        ' control's type.
        Try
            If TypeOf Me.ActiveControl Is ZaiFwKamokuIDTextEditor Then
                'フォーカスがコントロールの場合はコントロール別のページスクロール処理
                CType(Me.ActiveControl, ZaiFwKamokuIDTextEditor).PageScroll(False)

            ElseIf TypeOf Me.ActiveControl Is ZaiFwKamokuHojoIDTextEditor Then
                CType(Me.ActiveControl, ZaiFwKamokuHojoIDTextEditor).PageScroll(False)

            ElseIf TypeOf Me.ActiveControl Is ZaiFwBumonIDTextEditor Then
                CType(Me.ActiveControl, ZaiFwBumonIDTextEditor).PageScroll(False)

            ElseIf TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                CType(Me.ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(False)

            End If

        Catch ex As Exception
            ' Exceptions are shown in a message box instead of being thrown back to the key
            ' event's caller.
            UIUtil.ShowErrorMessage("SF3:案内後退が押下された時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' SF12：全終了キーダウン時にアクティブコントロールに対して処理を行う
    ''' </summary>
    Private Sub frmZaiGtMotochoOutput_SF12KeyDown() Handles Me.SF12KeyDown
        ' Any exception from AllClose is reported here rather than propagated.
        Try
            '共通処理
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了が押下された時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

#Region "Privateメソッド"

    ''' <summary>
    ''' 科目一覧の科目のインデックスを取得する
    ''' </summary>
    Private Function IndexOfKamokuCode(ByVal uclKamoku As ZaiFwKamokuIDTextEditor) As Integer
        ' Takes the digits after the "uclKamokuCode" prefix of the control name, for example
        ' "uclKamokuCode7" gives 7. A name with nothing or non-digits after the prefix makes
        ' Integer.Parse throw.
        Return Integer.Parse(uclKamoku.Name.Substring("uclKamokuCode".Length))
    End Function

#Region "検証メソッド"

    ''' <summary>
    ''' 画面で入力されたデータが有効かどうか判断
    ''' </summary>
    Private Function IsValidForm() As Boolean

        '月別の情報をクリアしておく
        Me.uclFromOutputMonth.ClearError()
        Me.uclToOutputMonth.ClearError()
        Me.uclFromKamokuCode.ClearError()
        Me.uclToKamokuCode.ClearError()
        Me.txtFromPage.ClearError()
        Me.txtToPage.ClearError()
        ' All ten slots are cleared, including disabled ones, because the later checks can mark
        ' any index from 1 to 10.
        For i As Integer = 1 To 10
            Me.uclKamokuCode(i).ClearError()
        Next

        Me.uclShoriKamokuHojoCode.ClearError()

        '月範囲を検証する
        If Not Me.IsValidOutputMonth() Then
            ' The month range is checked first in every mode, so a bad month is reported before
            ' any kamoku error.
            Return False
        End If

        ' With optMotochoKino0 checked, the output-kamoku radios choose the check; if none of the
        ' three is checked, no kamoku check runs and validation passes. Otherwise only
        ' uclShoriKamokuHojoCode is checked.
        If Me.optMotochoKino0.Checked Then
            If Me.optOutputKamoku0.Checked Then
                '印字する科目
                If Not Me.IsValidKamokuAll() Then
                    Return False
                End If

            ElseIf Me.optOutputKamoku1.Checked Then

                If Not Me.IsValidKamokuRange Then
                    Return False
                End If
            ElseIf Me.optOutputKamoku2.Checked Then
                '指定科目一覧
                If Not Me.IsValidKamokuShitei Then
                    Return False
                End If
            End If
        Else
            ' A KamokuCode of -1 is treated as not entered.
            If uclShoriKamokuHojoCode.KamokuCode.Equals(-1) Then
                'SKS障害「1633」対応：未入力の時のチェック追加
                uclShoriKamokuHojoCode.SetError()
                Me.CloseProgress()
                UIUtil.ShowMessage(Me.UserContext, _
                    "Zai_Err_KamokuCode")
                uclShoriKamokuHojoCode.Focus()
                Return False
            End If
        End If


        Return True

    End Function

    ''' <summary>
    ''' 月別が有効かをチェックする
    ''' </summary>
    Private Function IsValidOutputMonth() As Boolean

        ' One gateway instance serves both the From and To existence checks.
        Dim tsukisuLogic As New ZaiFwTsukisuCalcLogicGW()

        'FromのError時処理
        If (uclFromOutputMonth.GetTsukisu() = -1) Then
            '月人力エラー
            uclFromOutputMonth.SetError()
            Me.CloseProgress()
            UIUtil.ShowMessage(Me.UserContext, _
                "Zai_Err_TsukiHanni")
            uclFromOutputMonth.Focus()
            Return False
        End If

        '仕訳の存在している範囲か否か(期/月数を渡す)
        If tsukisuLogic.HasShiwakeTsukiInputCheck(Me.UserContext, KiKbn, uclFromOutputMonth.Value) = False Then
            '月人力エラー
            uclFromOutputMonth.SetError()
            Me.CloseProgress()
            UIUtil.ShowMessage(Me.UserContext, _
                "Zai_Err_TsukiHanni")
            uclFromOutputMonth.Focus()
            Return False
        End If

        'ToのError時処理
        If (uclToOutputMonth.GetTsukisu() = -1) Then
            '月人力エラー
            uclToOutputMonth.SetError()
            Me.CloseProgress()
            UIUtil.ShowMessage(Me.UserContext, _
                "Zai_Err_TsukiHanni")
            uclToOutputMonth.Focus()
            Return False
        End If

        ' The To month must pass the same HasShiwakeTsukiInputCheck as the From month, using the
        ' current KiKbn and the control's raw Value.
        If tsukisuLogic.HasShiwakeTsukiInputCheck(Me.UserContext, KiKbn, uclToOutputMonth.Value) = False Then
            '月人力エラー
            uclToOutputMonth.SetError()
            Me.CloseProgress()
            UIUtil.ShowMessage(Me.UserContext, _
                "Zai_Err_TsukiHanni")
            uclToOutputMonth.Focus()
            Return False
        End If

        ' Order is compared on GetTsukisu, not on the displayed month; equal From and To pass.
        ' Example: From tsukisu 4 and To tsukisu 3 flags the To control.
        If uclToOutputMonth.GetTsukisu() < uclFromOutputMonth.GetTsukisu() Then
            uclToOutputMonth.SetError()
            Me.CloseProgress()
            UIUtil.ShowMessage(Me.UserContext, _
                "Zai_Err_JiOver")
            uclToOutputMonth.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' 科目すべてが選択されたときの検証
    ''' </summary>
    Private Function IsValidKamokuAll() As Boolean
        '科目重複
        If Not IsValidDuplicateKamoku() Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' 科目範囲が選択されたときの検証
    ''' </summary>
    Private Function IsValidKamokuRange() As Boolean

        ' A DBNull DBValue means the code is empty; both ends of the range are required.
        If uclFromKamokuCode.DBValue Is DBNull.Value Then
            uclFromKamokuCode.SetError()
            Me.CloseProgress()
            UIUtil.ShowMessage(Me.UserContext, _
                "Zai_Err_KamokuCode")
            uclFromKamokuCode.Focus()
            Return False
        End If

        If uclToKamokuCode.DBValue Is DBNull.Value Then
            uclToKamokuCode.SetError()
            Me.CloseProgress()
            UIUtil.ShowMessage(Me.UserContext, _
                "Zai_Err_KamokuCode")
            uclToKamokuCode.Focus()
            Return False
        End If

        ' Codes are compared as strings, not numbers, so "100" sorts before "20"; this text
        ' ordering is used for every range test in this method.
        If uclToKamokuCode.Text < uclFromKamokuCode.Text Then
            uclToKamokuCode.SetError()
            Me.CloseProgress()
            UIUtil.ShowMessage(Me.UserContext, _
                "Zai_Err_JiOver")
            uclToKamokuCode.Focus()
            Return False
        End If

        ' Pages must be given on both sides or on neither; a lone To page flags the From field.
        If txtFromPage.Value Is Nothing AndAlso Not txtToPage.Value Is Nothing Then
            txtFromPage.SetError()
            Me.CloseProgress()
            UIUtil.ShowMessage(Me.UserContext, _
                "Zai_Err_PageAppointment")
            txtFromPage.Focus()
            Return False
        End If

        ' A lone From page flags the To field.
        If Not txtFromPage.Value Is Nothing AndAlso txtToPage.Value Is Nothing Then
            txtToPage.SetError()
            Me.CloseProgress()
            UIUtil.ShowMessage(Me.UserContext, _
                "Zai_Err_PageAppointment")
            txtToPage.Focus()
            Return False
        End If

        ' Page order is checked only when both ends name the same code; with different codes any
        ' page numbers pass.
        If uclFromKamokuCode.Text = uclToKamokuCode.Text Then
            If txtToPage.CalculateValue < txtFromPage.CalculateValue Then
                txtToPage.SetError()
                Me.CloseProgress()
                UIUtil.ShowMessage(Me.UserContext, _
                    "Zai_Err_JiOver")
                txtToPage.Focus()
                Return False
            End If
        End If

        '科目重複
        If Not IsValidDuplicateKamoku() Then
            Return False
        End If

        ' Each enabled, filled slot must lie within From to To inclusive, using the same text
        ' comparison. Example: From "100", To "199" and a slot holding "200" fails on that slot.
        For i As Integer = 1 To 10
            If Me.uclKamokuCode(i).Enabled = True Then
                If Not Me.uclKamokuCode(i).DBValue Is DBNull.Value Then
                    If Me.uclKamokuCode(i).Text < uclFromKamokuCode.Text OrElse uclToKamokuCode.Text < Me.uclKamokuCode(i).Text Then
                        Me.uclKamokuCode(i).SetError()
                        Me.CloseProgress()
                        UIUtil.ShowMessage(Me.UserContext, _
                            "Zai_Err_AppointKamokuHanni")
                        Me.uclKamokuCode(i).Focus()
                        Return False
                    End If
                End If
            End If
        Next


        Return True
    End Function

    ''' <summary>
    ''' 指定科目一覧を検証する
    ''' </summary>
    ''' <remarks>最低1つが入力されることが必須</remarks>
    Private Function IsValidKamokuShitei() As Boolean

        '科目重複
        If Not Me.IsValidDuplicateKamoku() Then
            Return False
        End If

        ' The loop stops at the first enabled slot that holds a value; disabled slots never count.
        Dim hasValue As Boolean = False

        For index As Integer = 1 To 10
            If uclKamokuCode(index).Enabled = True AndAlso Not uclKamokuCode(index).DBValue Is DBNull.Value Then
                hasValue = True
                Exit For
            End If
        Next

        '1つもデータがない状態のときのエラー
        If Not hasValue Then
            ' With no value anywhere, the error is always shown on slot 1.
            uclKamokuCode(1).SetError()
            Me.CloseProgress()
            UIUtil.ShowMessage(Me.UserContext, _
                    "Zai_Err_KamokuCode")
            uclKamokuCode(1).Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' 重複した科目コードを検証する
    ''' </summary>
    Private Function IsValidDuplicateKamoku() As Boolean

        ' ArrayList.Contains compares DBValue objects with Equals. The first occurrence is kept
        ' and the later one is flagged, for example equal values in slots 2 and 5 flag slot 5.
        ' Disabled or empty slots are skipped.
        Dim kamokuCodes As New ArrayList
        For index As Integer = 1 To 10
            If uclKamokuCode(index).Enabled = True AndAlso Not uclKamokuCode(index).DBValue Is DBNull.Value Then
                If Not kamokuCodes.Contains(uclKamokuCode(index).DBValue) Then
                    kamokuCodes.Add(uclKamokuCode(index).DBValue)
                Else
                    uclKamokuCode(index).SetError()
                    Me.CloseProgress()
                    UIUtil.ShowMessage(Me.UserContext, _
                        "Zai_Err_DuplicationKanjoCode")
                    uclKamokuCode(index).Focus()
                    Return False
                End If
            End If
        Next

        Return True
    End Function
#End Region

    ''' <summary>
    ''' 画面初期処理
    ''' </summary>
    Private Sub InitForm()
        '処理部門エリア制御
        uclShoriBumon.Enabled = False
        ' Both bumon controls start disabled.
        uclShoriBumonCode.Enabled = False
        InitKamokuIchiran()

    End Sub

    ''' <summary>
    ''' 科目一覧の初期処理
    ''' </summary>
    Private Sub InitKamokuIchiran()
        '1行目だけ使用可能に
        uclKamokuCode(1).Enabled = True
        ' Slots 2 to 10 are emptied and disabled, while slot 1 is enabled and keeps whatever value
        ' it had.
        For i As Integer = 2 To 10
            uclKamokuCode(i).DBValue = DBNull.Value
            uclKamokuCode(i).Enabled = False
        Next
    End Sub

#End Region

#Region "期首残高の取得"

    ''' <summary>
    ''' 期首残高をセットする
    ''' </summary>
    Private Sub SetKaishiZandaka()

        ' Blocks until the background thread finishes so the balance data are not read while it
        ' runs; clearing the field stops a later call from joining the same thread again.
        If thread IsNot Nothing Then
            thread.Join()
            thread = Nothing
        End If

        '開始月がセットされていない場合
        If uclFromOutputMonth.Value Is Nothing Then
            ' Returns before the cell is cleared, so with no From month the sheet keeps its
            ' previous opening balance.
            Return
        End If

        Dim cond As String

        Dim KamokuNaibuId As Integer = Me.uclShoriKamokuHojoCode.GetKamokuNaibuID()
        Dim HojoNaibuId As Integer = Me.uclShoriKamokuHojoCode.GetHojoNaibuID()

        ' Builds a DataTable.Select filter. Example: KamokuNaibuId 12 and HojoNaibuId 5 give
        ' "KamokuNaibuID = 12 AND HojoNaibuID = 5".
        cond = String.Format("KamokuNaibuID = {0} AND ", KamokuNaibuId)

        '補助指定がないとき
        If String.Empty.Equals(Strings.RemoveSpace(Me.uclShoriHojoCode.Text)) Then
            ' Blank hojo text overrides the hojo ID from the combined control, so the filter
            ' becomes "KamokuNaibuID = 12 AND (HojoNaibuID IS NULL)".
            HojoNaibuId = -1
        End If

        If HojoNaibuId.Equals(-1) Then
            cond &= "(HojoNaibuID IS NULL)"
        Else
            cond &= String.Format("HojoNaibuID = {0}", HojoNaibuId)
        End If

        Dim logic2 As New ZaiFw2ZandakaLogicGW()

        '初期処理　開始残高クリア
        Me.shtTekiyo.Controller.SetDBValue(New Position(1, 0), String.Empty)

        ' Three cases follow: no bumon and no hojo text reads the TokiZandaka or YokukiZandaka
        ' tables, no bumon with hojo text reads the Hojo tables, and a bumon code fetches bumon
        ' balances. KiKbn.Tooki picks the Toki data, and any other KiKbn picks the Yokuki data or
        ' KiKbn.Yoki.
        Dim drs() As DataRow '検索結果のDataRow配列
        Dim zankDstmp As CZaiBumonZandakaData
        If Me.uclShoriBumonCode.Text.Equals(String.Empty) _
            AndAlso Strings.RemoveSpace(Me.uclShoriHojoCode.Text).Equals(String.Empty) Then

            If Me.KiKbn = ZaiFwConst.KiKbn.Tooki Then
                drs = CType(Me.TokiZandaka.C_ZaiKamokuZandaka, DataTable).Select(cond)
            Else
                drs = CType(Me.YokukiZandaka.C_ZaiKamokuZandaka, DataTable).Select(cond)
            End If
            ' Only the first matching row is used; with no match the cell stays as the empty
            ' string set just above.
            If Not drs Is Nothing AndAlso drs.Length > 0 Then
                ' FromTsukisu - 1 selects the month before the start month, for example
                ' FromTsukisu 4 reads the column for month 3.
                Me.shtTekiyo.Controller.SetDBValue(New Position(1, 0), _
                    GetKaishiZandaka(CType(drs(0), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow), Me.FromTsukisu - 1, Me.optKessanShiwake0.Checked))

            End If
        ElseIf Me.uclShoriBumonCode.Text.Equals(String.Empty) _
            AndAlso (Not Strings.RemoveSpace(Me.uclShoriHojoCode.Text).Equals(String.Empty)) Then

            If Me.KiKbn = ZaiFwConst.KiKbn.Tooki Then
                drs = CType(Me.TokiHojoZandaka.C_ZaiKamokuZandaka, DataTable).Select(cond)
            Else
                drs = CType(Me.YokukiHojoZandaka.C_ZaiKamokuZandaka, DataTable).Select(cond)
            End If
            If Not drs Is Nothing AndAlso drs.Length > 0 Then
                Me.shtTekiyo.Controller.SetDBValue(New Position(1, 0), _
                    GetKaishiZandaka(CType(drs(0), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow), Me.FromTsukisu - 1, Me.optKessanShiwake0.Checked))

            End If
        ElseIf Not Me.uclShoriBumonCode.Text.Equals(String.Empty) Then
            '部門指定を行っている場合は部門別残高を見る
            cond = String.Format("KamokuNaibuID = {0} ", KamokuNaibuId)

            ' In the bumon case the filter is rebuilt without the hojo term, so only KamokuNaibuID
            ' narrows the rows.
            If Me.KiKbn = ZaiFwConst.KiKbn.Tooki Then
                ' Bumon balances are fetched through logic2 on each call for the single selected
                ' bumon, not read from the cached tables used above.
                zankDstmp = logic2.GetBumonZandakaInfo(Me.UserContext, ZaiFwConst.KiKbn.Tooki, New Integer() {Me.uclShoriBumonCode.GetBumonNaibuID()})
                drs = CType(zankDstmp.C_ZaiBumonZandaka, DataTable).Select(cond)
            Else
                zankDstmp = logic2.GetBumonZandakaInfo(Me.UserContext, ZaiFwConst.KiKbn.Yoki, New Integer() {Me.uclShoriBumonCode.GetBumonNaibuID()})
                drs = CType(zankDstmp.C_ZaiBumonZandaka, DataTable).Select(cond)
            End If
            If Not drs Is Nothing AndAlso drs.Length > 0 Then
                Me.shtTekiyo.Controller.SetDBValue(New Position(1, 0), _
                    GetKaishiBumonZandaka(CType(drs(0), CZaiBumonZandakaData.C_ZaiBumonZandakaRow), Me.FromTsukisu - 1, Me.optKessanShiwake0.Checked))
            End If
        End If
        logic2 = Nothing
    End Sub

    ''' <summary>
    ''' 科目残高テーブルから科目開始残高を取得する
    ''' </summary>
    ''' <param name="rowZandaka">残高行</param>
    ''' <param name="tsukisu">月数</param>
    ''' <returns>期首残高</returns>
    Private Function GetKaishiZandaka(ByVal rowZandaka As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal tsukisu As Integer, ByVal isKessanShiwake As Boolean) As Object

        '期開始月の場合
        If Me.FromTsukisu = 1 Then
            ' When FromTsukisu is 1, NKishuZandaka is returned whatever tsukisu or isKessanShiwake
            ' are. The test reads the field, not the parameter.
            Return rowZandaka.NKishuZandaka
        End If

        Dim kessanNashiText As String = String.Empty
        If Not isKessanShiwake Then
            kessanNashiText = "KessanNashi"
        End If

        ' Example: tsukisu 3 with isKessanShiwake False reads column "Zandaka3KessanNashi"; with
        ' True it reads "Zandaka3".
        Return rowZandaka.Item(String.Format("Zandaka{0}{1}", tsukisu.ToString(), kessanNashiText))

    End Function

    ''' <summary>
    ''' 部門科目残高テーブルから科目部門開始残高を取得する
    ''' </summary>
    ''' <param name="rowZandaka">残高行</param>
    ''' <param name="tsukisu">月数</param>
    ''' <returns>部門開始残高</returns>
    Private Function GetKaishiBumonZandaka(ByVal rowZandaka As CZaiBumonZandakaData.C_ZaiBumonZandakaRow, ByVal tsukisu As Integer, ByVal isKessanShiwake As Boolean) As Object

        '期開始月の場合
        If Me.FromTsukisu = 1 Then
            ' The bumon variant returns 0 for the first month instead of a stored opening balance;
            ' later months use the same column naming as GetKaishiZandaka.
            Return 0
        End If

        Dim kessanNashiText As String = String.Empty
        If Not isKessanShiwake Then
            kessanNashiText = "KessanNashi"
        End If

        Return rowZandaka.Item(String.Format("Zandaka{0}{1}", tsukisu.ToString(), kessanNashiText))

    End Function

    ''' <summary>
    ''' The True argument makes any call to this function a compile error.
    ''' </summary>
    <Obsolete("部門補助残高は意識する必要がなくなったので廃止。", True)> _
    Private Function GetKaishiHojoZandaka(ByVal rowZandaka As CZaiBumonHojoZandakaData.C_ZaiBumonHojoZandakaRow, ByVal tsukisu As Integer, ByVal isKessanShiwake As Boolean) As Object

        '期開始月の場合
        If Me.FromTsukisu = 1 Then
            Return 0
        End If

        Dim kessanNashiText As String = String.Empty
        If Not isKessanShiwake Then
            kessanNashiText = "KessanNashi"
        End If

        Return rowZandaka.Item(String.Format("Zandaka{0}{1}", tsukisu.ToString(), kessanNashiText))

    End Function

#End Region

#Region "抽出条件クラスへの値の設定"

    ''' <summary>
    ''' ZaiSearchHolderのコピー
    ''' </summary>
    ''' <param name="srcDataHolder">コピー元</param>
    ''' <param name="destDataHolder">コピー先</param>
    Public Sub CopyDataHolder(ByVal srcDataHolder As ZaiGtSearchMotochoShijiHolder, _
        ByVal destDataHolder As ZaiGtSearchMotochoShijiHolder)

        ' Only the properties listed here are copied; any other property of destDataHolder keeps
        ' its value.
        destDataHolder.KiKbn = srcDataHolder.KiKbn                          '  As ZaiFwConst.KiKbn
        destDataHolder.OutputMonthFrom = srcDataHolder.OutputMonthFrom      '  As Integer
        destDataHolder.OutputMonthTo = srcDataHolder.OutputMonthTo          '  As Integer
        destDataHolder.MonthFrom = srcDataHolder.MonthFrom                  '  As Integer 
        destDataHolder.DayFrom = srcDataHolder.DayFrom                      '  As Integer 
        destDataHolder.MonthTo = srcDataHolder.MonthTo                      '  As Integer 
        destDataHolder.DayTo = srcDataHolder.DayTo                          '  As Integer 
        destDataHolder.DenpyoNumberFrom = srcDataHolder.DenpyoNumberFrom    '  As Integer 
        destDataHolder.DenpyoNumberTo = srcDataHolder.DenpyoNumberTo        '  As Integer 
        destDataHolder.KamokuNaibuIDFrom = srcDataHolder.KamokuNaibuIDFrom  '  As Integer 
        destDataHolder.HojoNaibuIDFrom = srcDataHolder.HojoNaibuIDFrom      '  As Integer 
        destDataHolder.KamokuCodeFrom = srcDataHolder.KamokuCodeFrom        '  As String  
        destDataHolder.HojoCodeFrom = srcDataHolder.HojoCodeFrom            '  As String  
        destDataHolder.KamokuNaibuIDTo = srcDataHolder.KamokuNaibuIDTo      '  As Integer 
        destDataHolder.HojoNaibuIDTo = srcDataHolder.HojoNaibuIDTo          '  As Integer 
        destDataHolder.KamokuCodeTo = srcDataHolder.KamokuCodeTo            '  As String  
        destDataHolder.HojoCodeTo = srcDataHolder.HojoCodeTo                '  As String  
        destDataHolder.KariKashiKbn = srcDataHolder.KariKashiKbn            '  As ZaiFwConst.KariKashiKbn 
        destDataHolder.BumonNaibuIDFrom = srcDataHolder.BumonNaibuIDFrom    '  As Integer 
        destDataHolder.BumonNaibuIDTo = srcDataHolder.BumonNaibuIDTo        '  As Integer 
        destDataHolder.BumonCodeFrom = srcDataHolder.BumonCodeFrom          '  As String  
        destDataHolder.BumonCodeTo = srcDataHolder.BumonCodeTo              '  As String  

        destDataHolder.KingakuFrom = srcDataHolder.KingakuFrom              '  As Object 
        destDataHolder.KingakuTo = srcDataHolder.KingakuTo                  '  As Object 

        destDataHolder.InputKbn = srcDataHolder.InputKbn                    '  As ZaiFwConst.InputKbn  
        destDataHolder.ZeiritsuKbn = srcDataHolder.ZeiritsuKbn              '  As ZaiFwConst.ZeiritsuKbn
        destDataHolder.KazeiKbnFrom = srcDataHolder.KazeiKbnFrom            '  As Integer 
        destDataHolder.KazeiKbnTo = srcDataHolder.KazeiKbnTo                '  As Integer
        destDataHolder.SeikyuKbn = srcDataHolder.SeikyuKbn                  '  As Integer?
        destDataHolder.ZeikomiSanmanKbn = srcDataHolder.ZeikomiSanmanKbn    '  As Integer?
        destDataHolder.KakuninMarkNaibuID = srcDataHolder.KakuninMarkNaibuID '  As Integer 

        destDataHolder.FusenColorKbn = srcDataHolder.FusenColorKbn          '  As Integer 
        destDataHolder.FusenText = srcDataHolder.FusenText                  '  As String 
        destDataHolder.NaibuTorihikiKbn = srcDataHolder.NaibuTorihikiKbn    '  As ZaiFwConst.NaibuTorihikiKbn 

        destDataHolder.TokureiName = srcDataHolder.TokureiName              '  As String 

    End Sub

    '''<summary>
    ''' From月日を再設定する
    '''</summary>
    Private Sub ReSetFromMonthDay()

        'チェックのタイミングもあり
        If Me.FromTsuki = 0 Then
            ' A FromTsuki of 0 leaves SearchMotochoShijiData unchanged.
            Exit Sub
        End If
        Dim logic As New ZaiFwTsukisuCalcLogicGW()
        Dim dt As DateTime = logic.GetTsukiFromDate(UserContext, Me.KiKbn, Me.FromTsuki)
        ' When the From month control's value equals KessanTsuki, MonthFrom is set to KessanTsuki
        ' rather than the calendar month of dt; DayFrom still comes from dt.
        If NullReplace.NInt(Me.uclFromOutputMonth.DBValue) = KessanTsuki Then
            SearchMotochoShijiData.MonthFrom = KessanTsuki
        Else
            SearchMotochoShijiData.MonthFrom = dt.Month
        End If
        SearchMotochoShijiData.DayFrom = dt.Day

    End Sub
    '''<summary>
    ''' 抽出条件クラスに値を設定する
    '''</summary>
    Private Sub ReSetToMonthDay()
        '抽出条件クラスに値を設定
        'チェックのタイミングもあり
        If Me.ToTsuki = 0 Then
            ' A ToTsuki of 0 leaves the To month and day unchanged.
            Exit Sub
        End If
        Dim logic As New ZaiFwTsukisuCalcLogicGW()
        Dim dt As DateTime = logic.GetTsukiToDate(UserContext, Me.KiKbn, Me.ToTsuki)
        ' Mirrors the From logic, but the date comes from GetTsukiToDate.
        If NullReplace.NInt(Me.uclToOutputMonth.DBValue) = KessanTsuki Then
            SearchMotochoShijiData.MonthTo = KessanTsuki
        Else
            SearchMotochoShijiData.MonthTo = dt.Month
        End If
        SearchMotochoShijiData.DayTo = dt.Day

    End Sub
#End Region

    ''' <summary>
    ''' When btnDetailedSearch has focus and exactly this key combination arrives, focus moves to
    ''' the bottom-right cell of shtTekiyo and returning True consumes the key. Every other key goes
    ''' to the base class.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        If (Me.ActiveControl Is btnDetailedSearch AndAlso _
            keyData = (Keys.Back Or Keys.Shift Or Keys.LButton)) Then
            '１つ前の項目へ戻る
            Me.shtTekiyo.ActivePosition = New Position(Me.shtTekiyo.MaxColumns - 1, Me.shtTekiyo.MaxRows - 1)
            Me.shtTekiyo.Select()
            Return True
        End If

        Return MyBase.ProcessDialogKey(keyData)
    End Function

    ''' <summary>
    ''' Radioボタンのenabledを設定する
    ''' </summary>
    Private Sub SetRadioButtonEnabled(ByVal isNeedNewData As Boolean)

        '印字設定データがなければ呼び出す
        If isNeedNewData OrElse m_OutputStyle Is Nothing Then
            ' The output-style data are cached in m_OutputStyle and reloaded only when
            ' isNeedNewData is True or nothing has been loaded yet.
            m_OutputStyle = Nothing
            Dim logic As New ZaiFw2OutputStyleLogicGW
            m_OutputStyle = logic.GetData(Me.UserContext)
        End If

        '原紙で継続用紙の場合
        If "1".Equals(m_OutputStyle.M_ZaiOutputStyle(0).MotoPaperKbn) _
            OrElse "3".Equals(m_OutputStyle.M_ZaiOutputStyle(0).MotoPaperKbn) Then

            'PDF出力ラジオボタンを使用不可にする
            Me.optPdf.Enabled = False

            ' If PDF was selected when it becomes disabled, SetOutputType resets the output type
            ' so no disabled option stays checked.
            If Me.optPdf.Checked Then
                '出力形態のデフォルト設定
                SetOutputType()
            End If

        Else
            ' For any MotoPaperKbn other than "1" or "3", PDF output is enabled again.
            Me.optPdf.Enabled = True
        End If

    End Sub

End Class
