' Lets the user pick subsidiary accounts from a sheet and passes the picks to a gateway call,
' together with KamokuNaibuID and InyoHojoInfoData. On load, every subsidiary row is fetched once
' into hojoKamoku. GetHojoKamoku then fills the sheet from that in-memory set, either for the
' account resolved by uclKamokuCode or, when none is resolved, for every account in the control's
' guide data. Each sheet row shows "accountCode-subsidiaryCode" in column 0 and the display name
' in column 1. SelectClose parses the column-0 text back into codes to look up internal IDs. OK, a
' single-row double-click and Cancel all end the dialog through DialogResult, and the two
' properties are read only when a selection is confirmed.
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.Library

<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.3.0")> _
Partial Public Class frmZaiMsHojoList

#Region "フォームの定型コード"

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

#End Region

#Region "変数宣言"
    ''' <summary>
    ''' All subsidiary-account rows, loaded once in Load; GetHojoKamoku and SelectClose filter this
    ''' set in memory instead of calling the gateway again.
    ''' </summary>
    Dim hojoKamoku As ZaiHojoKamokuData
    ''' <summary>
    ''' Passed as the last argument to HojoInyoFromOtherKamoku in SelectClose; it is 0 unless the
    ''' caller sets KamokuNaibuID.
    ''' </summary>
    Dim m_KamokuNaibuID As Integer
    ''' <summary>
    ''' Starts as a new instance, so SelectClose has an object to pass to the gateway even if the
    ''' caller never sets InyoHojoInfoData.
    ''' </summary>
    Dim m_InyoHojoInfoData As New ZaiMsCopyHojoInfoData
    Dim m_UchiwakeshoSiyoKbn As Integer
    Dim m_ShiharaiChoshoShiyoKbn As Integer
#End Region

#Region "フォームプロパティ"

    Public Property KamokuNaibuID() As Integer
        Get
            Return m_KamokuNaibuID
        End Get
        Set(ByVal Value As Integer)
            m_KamokuNaibuID = Value
        End Set
    End Property

    Public Property InyoHojoInfoData() As Jalnorex.Ixvorio.Zai.Ms.Data.ZaiMsCopyHojoInfoData
        Get
            Return m_InyoHojoInfoData
        End Get
        Set(ByVal Value As Jalnorex.Ixvorio.Zai.Ms.Data.ZaiMsCopyHojoInfoData)
            m_InyoHojoInfoData = Value
        End Set
    End Property

#End Region

#Region "イベント処理"

    Private Sub frmZaiMsHojoList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            Dim biz As New Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway.ZaiMsHojoListBusinessLogicGW

            ' If GetData throws, the handler below shows the error and the sheet is left unfilled.
            hojoKamoku = biz.GetData(UserContext).ZaiHojoKamokuData

            'シートの内容を更新
            GetHojoKamoku()

        Catch ex As Exception

            UIUtil.ShowErrorMessage("補助一覧のロード処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub

    Private Sub frmZaiMsHojoList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        Try

            ' Shift+F2 and Shift+F3 are marked handled whether or not the account editor has
            ' focus, so these keys go no further; only the editor gets PageScroll, with True for
            ' F2 and False for F3.
            If e.Shift AndAlso e.KeyCode = Keys.F2 Then
                If TypeOf (Me.ActiveControl) Is ZaiFwKamokuIDTextEditor Then
                    CType(Me.ActiveControl, ZaiFwKamokuIDTextEditor).PageScroll(True)
                End If
                e.Handled = True
            ElseIf e.Shift AndAlso e.KeyCode = Keys.F3 Then
                If TypeOf (Me.ActiveControl) Is ZaiFwKamokuIDTextEditor Then
                    CType(Me.ActiveControl, ZaiFwKamokuIDTextEditor).PageScroll(False)
                End If
                e.Handled = True
            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage("キーが押された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub

    ''' <summary>
    ''' After a guide pick, focus moves to the sheet so the user can choose a subsidiary right away.
    ''' </summary>
    Private Sub uclKamokuCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclKamokuCode.GuideSelected

        Try

            'シートにフォーカスをセットする
            dgdHojoKamoku.Focus()

        Catch ex As Exception

            UIUtil.ShowErrorMessage("ガイドコントロールで選択された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the sheet each time the account code control passes validation, so the list follows
    ''' the current code; a code that resolves to no account shows every account's subsidiaries.
    ''' </summary>
    Private Sub uclKamokuCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKamokuCode.Validated

        Try

            'シートをセットする
            GetHojoKamoku()

        Catch ex As Exception

            UIUtil.ShowErrorMessage("科目コードのValidated処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Try

            ' OK accepts any selection, including several rows or ranges, unlike a double-click.
            SelectClose()

        Catch ex As Exception

            UIUtil.ShowErrorMessage("OKボタンが押された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' Setting DialogResult on a modal form closes it; the caller sees Cancel and no gateway
        ' call is made.
        Try

            'フォームを閉じる
            Me.DialogResult = DialogResult.Cancel

        Catch ex As Exception

            UIUtil.ShowErrorMessage("キャンセルボタンが押された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub

    Private Sub dgdHojoKamoku_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdHojoKamoku.DoubleClick

        Try

            ' A double-click confirms only when exactly one range covering a single row is
            ' selected; for example, a drag over rows 2 to 4 returns without closing.
            Dim selRanges As GrapeCity.Win.ElTabelle.MRange()

            'シートの選択範囲を取得
            selRanges = dgdHojoKamoku.GetSelectionRanges()

            '選択範囲がなければ終了
            If selRanges.Length < 1 Then
                Exit Sub
            End If

            '選択範囲が複数行にわたっていたら終了
            If 1 < selRanges.Length OrElse selRanges(0).TopMRow <> selRanges(0).BottomMRow Then
                Exit Sub
            End If

            '選択して、フォームを閉じる
            SelectClose()

        Catch ex As Exception

            UIUtil.ShowErrorMessage("補助科目シートでダブルクリックされたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub

    Private Sub dgdHojoKamoku_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgdHojoKamoku.KeyDown

        Try

            Dim col As Integer
            Dim row As Integer

            row = dgdHojoKamoku.ActivePosition.MRow
            col = dgdHojoKamoku.ActivePosition.Column

            'Enter Or Tab
            If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab Then

                ' Enter or Tab leaves the sheet for OK, and Shift with either goes back to the
                ' code control; sheet Enter and Tab movement is switched off in GetHojoKamoku, so
                ' this handler does the navigation.
                If (Not e.Shift) Then
                    btnOK.Focus()
                Else
                    uclKamokuCode.Focus()
                End If

            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage("補助科目シートでキーが押されたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub

#End Region

#Region "プライベートメソッド"

    ''' <summary>
    ''' 補助科目の情報を取得する
    ''' </summary>
    Private Sub GetHojoKamoku()

        '更新を停止する
        dgdHojoKamoku.Redraw = False

        ' Works in two passes with the same filters. The first pass counts subsidiaries whose code
        ' is not empty after RemoveSpace, which sizes the sheet. The second pass writes one row
        ' for each such subsidiary. Both passes must skip the same rows, or the sheet ends up with
        ' too few rows or with leftover blank ones.
        Dim rowPos As Integer
        Dim i As Integer
        Dim hojoRow() As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
        Dim kamokuNaibuid As Integer
        Dim hojoKensu As Integer
        Dim colPos As Integer

        ' The code treats -1 as no account entered and lists the subsidiaries of all accounts in
        ' the guide data, in guide order.
        kamokuNaibuid = uclKamokuCode.GetKamokuNaibuID()
        hojoKensu = 0

        If kamokuNaibuid = -1 Then
            'テキストボックスが空白の場合、補助科目の件数をカウントする
            For rowPos = 0 To uclKamokuCode.GuideData.M_ZaiKanjoKamoku.Count - 1
                ' The filter compares the integer ID directly, so no quoting is needed, unlike the
                ' string codes in SelectClose.
                hojoRow = CType(hojoKamoku.M_ZaiHojoKamoku.Select("KamokuNaibuID =" _
                                                & uclKamokuCode.GuideData.M_ZaiKanjoKamoku(rowPos).KamokuNaibuID), ZaiHojoKamokuData.M_ZaiHojoKamokuRow())

                For i = 0 To hojoRow.Length - 1
                    If Not String.Empty.Equals(Strings.RemoveSpace(hojoRow(i).HojoCode)) Then
                        hojoKensu = hojoKensu + 1
                    End If
                Next
            Next
        Else
            hojoRow = CType(hojoKamoku.M_ZaiHojoKamoku.Select("KamokuNaibuID =" & kamokuNaibuid), ZaiHojoKamokuData.M_ZaiHojoKamokuRow())
            For i = 0 To hojoRow.Length - 1
                If Not String.Empty.Equals(Strings.RemoveSpace(hojoRow(i).HojoCode)) Then
                    hojoKensu = hojoKensu + 1
                End If
            Next
        End If

        ' Example: codes "001", "   " and "002" under one account count as 2, so the sheet gets
        ' exactly two rows, 0 and 1.
        dgdHojoKamoku.MaxMRows = hojoKensu

        'シートの初期化
        dgdHojoKamoku.Controller.InitSheet()
        ' Sheet Enter and Tab navigation is disabled so that dgdHojoKamoku_KeyDown can move focus
        ' out of the sheet instead.
        dgdHojoKamoku.Controller.IsFocusMoveOnEnter = False
        dgdHojoKamoku.Controller.IsMoveOnTab = False

        If kamokuNaibuid = -1 Then
            ' colPos holds the next sheet row to write and carries on across accounts, so the rows
            ' stay contiguous.
            colPos = 0
            'テキストボックスが空白の場合、全ての補助を表示
            For rowPos = 0 To uclKamokuCode.GuideData.M_ZaiKanjoKamoku.Count - 1
                hojoRow = CType(hojoKamoku.M_ZaiHojoKamoku.Select("KamokuNaibuID =" _
                                                & uclKamokuCode.GuideData.M_ZaiKanjoKamoku(rowPos).KamokuNaibuID), ZaiHojoKamokuData.M_ZaiHojoKamokuRow())

                For i = 0 To hojoRow.Length - 1
                    '空白は表示しない
                    If Not String.Empty.Equals(Strings.RemoveSpace(hojoRow(i).HojoCode)) Then
                        ' Here the prefix comes from each account's own code, but in the
                        ' single-account branch it comes from the control's text. SelectClose
                        ' splits at the first hyphen, so an account code containing a hyphen would
                        ' be split in the wrong place.
                        dgdHojoKamoku(colPos, 0, 0).Text = uclKamokuCode.GuideData.M_ZaiKanjoKamoku(rowPos).KamokuCode & "-" & hojoRow(i).HojoCode
                        dgdHojoKamoku(colPos, 1, 0).Text = hojoRow(i).HyojiName
                        colPos = colPos + 1
                    End If
                Next
            Next
        Else
            rowPos = 0
            hojoRow = CType(hojoKamoku.M_ZaiHojoKamoku.Select("KamokuNaibuID =" & kamokuNaibuid), ZaiHojoKamokuData.M_ZaiHojoKamokuRow())
            For i = 0 To hojoRow.Length - 1
                If Not String.Empty.Equals(Strings.RemoveSpace(hojoRow(i).HojoCode)) Then
                    'シートにデータセットする
                    dgdHojoKamoku(rowPos, 0, 0).Text = uclKamokuCode.Text & "-" & hojoRow(i).HojoCode
                    dgdHojoKamoku(rowPos, 1, 0).Text = hojoRow(i).HyojiName
                    rowPos = rowPos + 1
                End If
            Next
        End If

        '更新を開始する
        dgdHojoKamoku.Redraw = True

    End Sub

    ''' <summary>
    ''' 選択された補助科目を呼び出し元に返して画面を閉じる
    ''' </summary>
    Private Sub SelectClose()

        ' Turns every selected sheet row into an account and subsidiary internal-ID pair, collects
        ' the pairs in ds1, and hands them to HojoInyoFromOtherKamoku before closing with OK.
        Dim biz As Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway.ZaiMsHojoKamokuInyoLogicGW
        Dim Data As ZaiMsCopyHojoInfoData
        Dim ResultData As ZaiMsCopyHojoInfoData
        Dim selRanges As GrapeCity.Win.ElTabelle.MRange()
        Dim hojoKamokuCode As String
        Dim Kamokucode As String
        Dim ds1 As New CZaiSelectKamokuData
        Dim row As DataRow

        Dim Hojo As ZaiHojoKamokuData.M_ZaiHojoKamokuRow()
        Dim Kanjo As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow()

        'シートの選択範囲を取得
        selRanges = dgdHojoKamoku.GetSelectionRanges()

        ' With nothing selected, a message is shown and focus returns to the code control; the
        ' dialog stays open.
        If selRanges.Length.Equals(0) Then
            UIUtil.ShowMessage(UserContext, "Zai_Err_TargetNoData", "", "", "", "", "", "")
            uclKamokuCode.Focus()
            Exit Sub
        End If

        ' A range may span several rows, and every row of every range becomes one entry in ds1.
        For i As Integer = 0 To selRanges.Length - 1
            '複数行にわたっていたら
            For rowPos As Integer = selRanges(i).TopLeftPosition.MRow To selRanges(i).BottomRightPosition.MRow
                'シートから補助科目のコード抽出
                For hojonum As Integer = 0 To dgdHojoKamoku(rowPos, 0, 0).Text.Length - 1

                    If dgdHojoKamoku(rowPos, 0, 0).Text.Substring(hojonum, 1).Equals("-") Then

                        ' Example: "101-005" has its hyphen at index 3, giving Kamokucode "'101'"
                        ' and hojoKamokuCode "'005'"; the quotes make them string literals in the
                        ' Select filters below. Exactly three characters after the hyphen are
                        ' taken as the subsidiary code.
                        Kamokucode = String.Format("'{0}'", dgdHojoKamoku(rowPos, 0, 0).Text.Substring(0, hojonum))
                        hojoKamokuCode = String.Format("'{0}'", dgdHojoKamoku(rowPos, 0, 0).Text.Substring(hojonum + 1, 3))

                        Exit For

                    End If
                Next

                'コードから内部ID検索
                Kanjo = CType(uclKamokuCode.GuideData.M_ZaiKanjoKamoku.Select("KamokuCode =" & Kamokucode), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
                ' Matching on both the code and the account's internal ID finds the subsidiary
                ' under that account only; the first row of each lookup is used.
                Hojo = CType(hojoKamoku.M_ZaiHojoKamoku.Select("HojoCode =" & hojoKamokuCode & _
                                                                " AND KamokuNaibuID =" & Kanjo(0).KamokuNaibuID), ZaiHojoKamokuData.M_ZaiHojoKamokuRow())

                '返す補助科目を指定
                row = ds1.Tables("C_ZaiSelectKamoku").NewRow()
                ' Only the two internal IDs are set on the new row.
                row("KamokuNaibuID") = Hojo(0).KamokuNaibuID
                row("HojoNaibuID") = Hojo(0).HojoNaibuID
                ds1.C_ZaiSelectKamoku.AddC_ZaiSelectKamokuRow(CType(row, CZaiSelectKamokuData.C_ZaiSelectKamokuRow))

            Next
        Next

        Data = InyoHojoInfoData
        biz = New Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway.ZaiMsHojoKamokuInyoLogicGW
        ' If this call throws, the exception propagates to the calling handler, which shows it and
        ' leaves the dialog open because DialogResult has not been set yet.
        ResultData = biz.HojoInyoFromOtherKamoku(UserContext, Data, ds1, KamokuNaibuID)
        InyoHojoInfoData = Data

        ' Reached only after the gateway call returns, so OK means the selection was passed on.
        Me.DialogResult = DialogResult.OK

    End Sub

#End Region

End Class
