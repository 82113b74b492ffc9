' Lets the user pick up to five export definitions from a title list, choose a target month and an
' output format, and then writes the extracted accounting data as files into a folder they choose.
' Load registers an exclusion lock under a fresh GUID key, and Closing releases it with the same
' key. hyodaiList mirrors the rows shown in dgdHyodai and selectList holds the chosen rows shown
' in dgdHyodaiResult; the add and delete handlers keep both grids in step with these lists. F10
' runs validation, confirmation, folder choice, department allocation and file output in that
' order, closing the form when the output succeeds.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway
Imports System.IO
Imports System.Windows.Forms.Keys
''' <summary>
''' フォーム機能：ZaiSp.Form08.01　会計データ抽出処理
''' </summary>
Public Class frmZaiSpKaikeiDataChushutsu

#Region "定数定義"

    ''' <summary>
    ''' Setting key passed to GetFolderPath to obtain the base export folder; the client's
    ''' KomonsakiID subfolder is added under it.
    ''' </summary>
    Private Const KomonsakiFolder As String = "ExportFolderPath"            ' 個別設定：アップロードフォルダ
    ''' <summary>
    ''' IsCsv or IsText is stored in outputType by CheckInputData and passed to GetResultData to
    ''' choose the output format.
    ''' </summary>
    Private Const IsCsv As Integer = 0 ' CSV出力の場合
    Private Const IsText As Integer = 1             ' テキスト出力の場合
    ''' <summary>
    ''' ScrollUp is passed to uclExportMonth.PageScroll by SF2 and ScrollDown by SF3.
    ''' </summary>
    Private Const ScrollUp As Boolean = True        '前ページスクロール
    Private Const ScrollDown As Boolean = False     '次ページスクロール

    ''' <summary>
    ''' Message keys handed to UIUtil.ShowMessage, which resolves them to the text shown.
    ''' </summary>
    Private Const MessageZaiErrKaikeiDataChushutsuSelectData As String = "Zai_Err_KaikeiDataChushutsuSelectData"      '会計データ抽出データ選択エラー
    Private Const MessageZaiErrKaikeiDataChushutsuInputTsuki As String = "Zai_Err_KaikeiDataChushutsuInputTsuki"      '会計データ抽出月度入力エラー
    Private Const MessageZaiConKaikeiDataChushutsuStart As String = "Zai_Con_KaikeiDataChushutsuStart"      '会計データ抽出開始
    Private Const MessageZaiInfShoriEnd As String = "Zai_Inf_ShoriEnd"      '処理終了メッセージ

    ''' <summary>
    ''' Shown as the prompt in the FolderBrowserDialog.
    ''' </summary>
    Private Const DescriptionString As String = "フォルダを選択してください"

    'MultiRowSheet関連
    Private Const SelectListMaxCount As Integer = 5                         '抽出表題数最大
    ''' <summary>
    ''' Column indices in the title grid; HyodaiListColumnNoHyodai is also used for the result grid
    ''' in btnTsuika, where ShowHyodaiResultList writes the literal 0, so both address the same
    ''' column.
    ''' </summary>
    Private Const HyodaiListColumnNoHyodai As Integer = 0                   '表題一覧表題
    Private Const HyodaiListColumnNoOutputFile As Integer = 1               '表題一覧CSVファイル名
    Private Const HyodaiResultListColumnNoHyodai As Integer = 0             '表題一覧表題

    'メッセージキー・デフォルトメッセージ
    Private Const HaifugakuTitle As String = "処理中....."
    ''' <summary>
    ''' Title and message for the progress display shown while SetBumonHaifugaku runs.
    ''' </summary>
    Private Const HaifugakuMessage As String = "配賦計算処理中です。" & vbCrLf & "しばらくお待ちください。"

    ' 決算対象区分
    Private Const KessanFukumu As String = "1"
    ''' <summary>
    ''' Last argument to SetBumonHaifugaku: KessanFukumu for selections whose KessanShiwakeKbn is
    ''' True, KessanFukumanai for those where it is False.
    ''' </summary>
    Private Const KessanFukumanai As String = "0"

    ' データ区分（外部取込データは除き部門情報画面で作成した分を対象とする）
    Private Const DataKbnBumon As String = "1"  ' 部門情報

    ''' <summary>
    ''' Upper limit applied to the month count in CallSetBumonHaifugaku before the month is looked
    ''' up from it.
    ''' </summary>
    Private Const KessanTsuki As Integer = 13

#End Region

#Region " フィールド定義 "
    ''' <summary>
    ''' Loaded once in Load; supplies the definition table, the detail table, the last processed
    ''' month and the department-management flag.
    ''' </summary>
    Private initData As ZaiSpKaikeiDataChushutsuInitData                         ' INItData
    ''' <summary>
    ''' Rows currently shown in dgdHyodai, in the same order, so a grid row index is also an index
    ''' into this list; btnTsuika depends on that alignment.
    ''' </summary>
    Private hyodaiList As ArrayList                                             ' 表題一覧データ
    ''' <summary>
    ''' Chosen definition rows in the order they were added, at most SelectListMaxCount, displayed
    ''' in that order in dgdHyodaiResult.
    ''' </summary>
    Private selectList As ArrayList                                             ' 抽出表題一覧データ
    ''' <summary>
    ''' Set by CheckInputData, so it must run before StartKaikeiDataChushutsu reads this value.
    ''' </summary>
    Private outputType As Integer                                               ' 外部出力方法
    ''' <summary>
    ''' Set by ViewSelectFolder only when the dialog returns OK; output files are combined onto this
    ''' path.
    ''' </summary>
    Private folderpath As String                                                ' Csv出力フォルダパス
    ''' <summary>
    ''' Built in Load and reused unchanged in Closing so that the release matches the registration.
    ''' </summary>
    Private exclusionKey As ExclusionResultData.ExclusionParameters             '排他処理用キー
    ''' <summary>
    ''' Outcome of the last file write attempted in StartKaikeiDataChushutsu; F10 closes the form
    ''' only when it is True.
    ''' </summary>
    Private csvOutResult As Boolean                                             'Csv出力結果
#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
        MyBase.New()

        '           この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '           InitializeComponent() 呼び出しの後で初期化を追加します。
    End Sub

#End Region

#Region " フォームベースイベント "
    ''' <summary>Form.Load イベントのハンドラ</summary>
    Private Sub frmZaiSpKaikeiDataChushutsu_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' 排他処理用キー 作成
            exclusionKey = New ExclusionResultData.ExclusionParameters
            ' A new GUID per form instance makes this registration distinct from any other open
            ' instance.
            exclusionKey.ExclusionGuid = Guid.NewGuid.ToString
            ' Every user's key carries the office ID; client users additionally get user, client,
            ' fiscal-year and subsystem values, and their function ID has the user code appended.
            exclusionKey.JimushoID = UserContext.JimushoID

            ' 個別設定
            If UserContext.User.IsKomonsakiUser Then
                ' ユーザコード
                exclusionKey.UserID = UserContext.User.UserID
                ' 顧問先
                exclusionKey.NaibuID = UserContext.Komonsaki.NaibuID
                ' 事業年度
                exclusionKey.FromNendo = UserContext.Komonsaki.FromBasicJigyoNendo
                exclusionKey.ToNendo = UserContext.Komonsaki.ToBasicJigyoNendo
                exclusionKey.SystemFromNendo = UserContext.Komonsaki.FromJigyoNendo
                exclusionKey.SystemToNendo = UserContext.Komonsaki.ToJigyoNendo
                ' サブシステムID
                exclusionKey.SubSystemID = UserContext.SubSystemID
                ' 事業所別機能ＩＤ（冒頭に事業所ＩＤ・末尾にユーザコード）
                exclusionKey.DetailesFuncID = "ZaiH" & UserContext.User.UserID
            Else
                ' Users who are not client users all share the function ID "ZaiH" without a user
                ' code.
                exclusionKey.DetailesFuncID = "ZaiH"
            End If

            ' 排他処理 登録
            Dim result As ExclusionResultData = (New ExclusionController).ExclusionRegister(UserContext, exclusionKey, _
                                                    ExclusionResultData.ExclusionLevel.ExclusionLevel_4, False)
            ' 排他結果確認
            If (Not result.CheckResult) Then
                ' On a failed lock the message is shown and the form is minimized and hidden
                ' before CloseMe; Exit Sub skips loading initData and filling the grids.
                UIUtil.ShowMessage(UserContext, "Zai_Err_KaikeiDataExclusion")
                Me.WindowState = FormWindowState.Minimized
                Me.Hide()
                CloseMe()
                Exit Sub
            End If

            ' initData must be loaded before ShowHyodaiList, which reads the definition table's
            ' row count.
            initData = New ZaiSpKaikeiDataChushutsuBusinessLogicGW().GetInitializeData(Me.UserContext)
            selectList = New ArrayList
            hyodaiList = New ArrayList
            '現在の仕様としてドラッグでのコピーはできないため
            dgdHyodai.Controller.IsFocusMoveOnEnter = False
            dgdHyodai.Controller.IsMoveOnTab = False
            dgdHyodaiResult.Controller.IsFocusMoveOnEnter = False
            dgdHyodaiResult.Controller.IsMoveOnTab = False
            ' selectList is still empty here, so the full rebuild shows every definition.
            ShowHyodaiList(0)          ' 表題一覧リスト
            ShowHyodaiResultList()     ' 選択結果一覧リスト

            '月の範囲設定
            uclExportMonth.KiKbn = ZaiFwConst.KiKbn.Toki
            If initData.SaishuShoriTsukiToki <> 0 Then
                uclExportMonth.Value = initData.SaishuShoriTsukiToki
            End If

        Catch ex As System.Exception
            ' Any failure during initialization reports the error and closes the form.
            UIUtil.ShowErrorMessage("会計データ抽出処理画面：初期化処理でエラーが発生しました。", ex)
            CloseMe()
        End Try
    End Sub

    ''' <summary>Form.Closing イベントのハンドラ</summary>
    Private Sub frmZaiSpKaikeiDataChushutsu_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' 排他制御解除
        ' メソッドの呼び出し
        Dim result As ExclusionResultData = (New ExclusionController).ExclusionRelease(UserContext, exclusionKey, True)
    End Sub

#End Region

#Region "コントロールイベント"

    ''' <summary>btnTsuika.Click のイベント・ハンドラ</summary>
    Private Sub btnTsuika_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTsuika.Click
        Try
            ' With five titles already chosen, further adds are ignored without a message.
            If selectList.Count = SelectListMaxCount Then
                Return
            End If
            ' MRow of the title grid's active cell; because ShowHyodaiList keeps hyodaiList
            ' aligned with the grid, it indexes hyodaiList directly.
            Dim idx As Integer = dgdHyodai.ActivePosition.MRow

            ' A negative row means no active row, so nothing is added.
            If idx < 0 Then
                Return
            End If
            Dim row As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow = _
                DirectCast(hyodaiList(idx), ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow)
            ' The row goes into selectList before ShowHyodaiList runs, because that redraw sizes
            ' the title grid as total definitions minus selectList.Count.
            selectList.Add(row)
            ' The result grid grows by one row instead of being redrawn; the header is 1-based, so
            ' with two rows already chosen the new row has index 2 and caption "3".
            Dim rowCount As Integer = Me.dgdHyodaiResult.MaxMRows
            '選択結果表題一覧の設定
            Me.dgdHyodaiResult.MaxMRows = rowCount + 1
            Me.dgdHyodaiResult.RowHeaders(rowCount, HyodaiListColumnNoHyodai, 0).Caption = _
                (rowCount + 1).ToString
            Me.dgdHyodaiResult(rowCount, HyodaiListColumnNoHyodai, 0).Value = row.Hyodai
            dgdHyodaiResult.Controller.InitCell()
            ' Removes hyodaiList(idx) and repaints from idx down, so later rows shift up; for six
            ' definitions and idx 2 the grid shrinks to five rows and rows 2–4 show former rows
            ' 3–5. With idx 0 a full rebuild happens instead, which also drops the row since it is
            ' now in selectList.
            ShowHyodaiList(idx)
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("会計データ抽出処理画面：追加処理でエラーが発生しました。", ex)
        End Try

    End Sub

    ''' <summary>btnAllDelete.Click のイベント・ハンドラ</summary>
    Private Sub btnAllDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAllDelete.Click
        Try
            '選択結果配列クリア、空の画面表示
            selectList.Clear()
            ShowHyodaiResultList()

            'selectList件数に応じて、表題一覧Maxを設定
            ShowHyodaiList(0)

        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("会計データ抽出処理画面：全削除処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>btnDelete.Click のイベント・ハンドラ</summary>
    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            '選択結果アクティブポジション
            Dim delIndex As Integer = dgdHyodaiResult.ActivePosition.MRow

            ' A negative row means nothing is active in the result grid.
            If delIndex < 0 Then
                Return
            End If

            ' After removal, the full rebuild returns the title to the title grid at its original
            ' position in the definition table, because unselected rows are listed in source
            ' order.
            selectList.RemoveAt(delIndex)
            ShowHyodaiResultList()

            'selectList件数に応じて、表題一覧Maxを設定
            ShowHyodaiList(0)

        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("会計データ抽出処理画面：削除処理でエラーが発生しました。", ex)
        End Try

    End Sub

    ''' <summary>frmZaiSpKaikeiDataChushutsu.SF2KeyDown のイベント・ハンドラ</summary>
    Private Sub frmZaiSpKaikeiDataChushutsu_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown
        Try
            ' Scrolling only happens while the guide keys are enabled, which
            ' SetEnabledGuideFunction allows only while the month control has focus.
            If uclBaseFunction.SF2Enabled _
                AndAlso Me.ActiveControl Is uclExportMonth Then
                uclExportMonth.PageScroll(ScrollUp)
            End If
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("会計データ抽出処理画面：SF2KeyDown処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>frmZaiSpKaikeiDataChushutsu.SF3KeyDown のイベント・ハンドラ</summary>
    Private Sub frmZaiSpKaikeiDataChushutsu_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown
        Try
            If uclBaseFunction.SF3Enabled _
                AndAlso Me.ActiveControl Is uclExportMonth Then
                ' Same guard as SF2, scrolling in the opposite direction.
                uclExportMonth.PageScroll(ScrollDown)
            End If
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("会計データ抽出処理画面：SF3KeyDown処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>frmZaiSpKaikeiDataChushutsu.F10KeyDown のイベント・ハンドラ</summary>
    Private Sub frmZaiSpKaikeiDataChushutsu_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            ' バリデートチェック
            If Not Me.Validate() Then
                Return
            End If


            ' Besides checking input, this sets outputType, which the output step reads.
            If (Not CheckInputData()) Then
                Return
            End If

            '問い合わせ
            If (DialogResult.Yes <> UIUtil.ShowMessage(UserContext, MessageZaiConKaikeiDataChushutsuStart)) Then
                Return
            End If

            ' フォルダ選択
            If (Not ViewSelectFolder()) Then
                Return
            End If

            '配賦計算実行
            CallSetBumonHaifugaku()

            ' CSV出力
            StartKaikeiDataChushutsu()

            '結果がtrueの場合は画面を終了
            If (Me.csvOutResult = True) Then
                Me.Close()
            End If

        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("会計データ抽出処理画面：開始処理でエラーが発生しました。", ex)
        Finally
            ' Closes the progress display even when allocation, folder creation or output throws.
            CloseProgress()
        End Try
    End Sub

    ''' <summary>frmZaiSpKaikeiDataChushutsu.F12KeyDown のイベント・ハンドラ</summary>
    Private Sub frmZaiSpKaikeiDataChushutsu_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            ' Close raises Closing, which releases the exclusion lock.
            Me.Close()
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("会計データ抽出処理画面：F12KeyDown処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>frmZaiSpKaikeiDataChushutsu.SF6KeyDown のイベント・ハンドラ</summary>
    Private Sub frmZaiSpKaikeiDataChushutsu_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try
            ' SF6 and SF7 page the title grid, passing True and False respectively; PageDown and
            ' PageUp elsewhere on the form are routed to these handlers.
            dgdHyodai.Controller.PageScroll(True)
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("会計データ抽出処理画面：SF6KeyDown処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>frmZaiSpKaikeiDataChushutsu.SF7KeyDown のイベント・ハンドラ</summary>
    Private Sub frmZaiSpKaikeiDataChushutsu_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try
            dgdHyodai.Controller.PageScroll(False)
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("会計データ抽出処理画面：SF7KeyDown処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>frmZaiSpKaikeiDataChushutsu.SF12KeyDown のイベント・ハンドラ</summary>
    Private Sub frmZaiSpKaikeiDataChushutsu_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            ' すべてのフォームを終了
            FormController.Instance.AllClose()
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("会計データ抽出処理画面：SF12KeyDown処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "内部関数"
    ''' <summary>
    ''' 入力チェク
    ''' </summary>
    ''' <returns>チェク結果</returns>
    Private Function CheckInputData() As Boolean

        '選択結果が１件もない場合
        If selectList.Count = 0 Then
            ' After the message, focus goes to the first cell of the title grid when definitions
            ' exist, otherwise to the add button.
            UIUtil.ShowMessage(UserContext, MessageZaiErrKaikeiDataChushutsuSelectData)
            '表題一覧があるか確認、あればActivePositionを設定してフォーカスを移動
            If initData.KaikeiDataExportShijiData.M_ZaiKaikeiDataExportShiji.Count <> 0 Then
                ' With nothing selected, every definition is in the grid, so row 0, column 0
                ' exists whenever the count is non-zero.
                dgdHyodai.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
                dgdHyodai.Focus()
            Else '表題一覧がないのであればフォーカスを追加ボタンへ
                btnTsuika.Focus()
            End If
            Return False
        End If

        '対象月度①NullValue
        If uclExportMonth.DBValue Is DBNull.Value Then
            '月度をエラー表示
            uclExportMonth.SetError()

            ' DBNull means no month has been entered; SetError marks the control before the
            ' message is shown.
            UIUtil.ShowMessage(UserContext, MessageZaiErrKaikeiDataChushutsuInputTsuki)
            'フォーカスをセット
            uclExportMonth.Focus()
            Return False
        End If

        '出力ファイル形式
        If optOutputHoho0.Checked Then
            ' The first option means CSV; any other checked option gives text output.
            outputType = IsCsv
        Else
            outputType = IsText
        End If

        Return True

    End Function
    ''' <summary>
    ''' 表題一覧の設定
    ''' </summary>
    ''' <param name="startIndex">設定開始位置</param>
    Private Sub ShowHyodaiList(ByVal startIndex As Integer)
        ' Two modes: startIndex 0 rebuilds hyodaiList from the definition table, skipping selected
        ' rows; any other value removes hyodaiList(startIndex) and repaints only the rows from
        ' that index down.
        Dim displayRowIndex As Integer = 0
        Dim isAll As Boolean
        Dim maxRowCount As Integer = Me.initData.KaikeiDataExportShijiData.M_ZaiKaikeiDataExportShiji.Count
        
        ' Zero always means a full rebuild, even when btnTsuika passes row 0; that case works
        ' because the chosen row is already in selectList and is skipped.
        If startIndex = 0 Then
            '全行表示の場合

            isAll = True

            Me.hyodaiList.Clear()

        Else
            isAll = False
            Me.hyodaiList.RemoveAt(startIndex)
        End If
        ' Grid size equals the unselected count, matching the number of rows drawn below, because
        ' each selected definition is absent from the list.
        Me.dgdHyodai.MaxMRows = initData.KaikeiDataExportShijiData.M_ZaiKaikeiDataExportShiji.Count - selectList.Count
        ' Painting starts at startIndex, so rows above the removed one keep their contents.
        displayRowIndex = startIndex
        ' 表題一覧の設定
        If isAll Then
            Dim row As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow
            For rowidx As Integer = 0 To maxRowCount - 1
                row = Me.initData.KaikeiDataExportShijiData.M_ZaiKaikeiDataExportShiji(rowidx)

                '選択済みでない場合
                If Not IsSelectRow(row) Then
                    '表題一覧追加
                    Me.hyodaiList.Add(row)

                    '一覧の設定
                    dgdHyodai.RowHeaders(displayRowIndex, HyodaiListColumnNoHyodai, 0).Caption = (displayRowIndex + 1).ToString
                    ' Each displayed row shows the title and output file name, with a 1-based row
                    ' number as its header.
                    dgdHyodai(displayRowIndex, HyodaiListColumnNoHyodai, 0).Value = row.Hyodai
                    dgdHyodai(displayRowIndex, HyodaiListColumnNoOutputFile, 0).Value = row.OutputFileName

                    displayRowIndex += 1

                End If
            Next
        Else
            Dim row As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow
            ' After RemoveAt the list is one shorter, so the loop bound is taken from it rather
            ' than from the definition table.
            maxRowCount = Me.hyodaiList.Count
            For rowidx As Integer = startIndex To maxRowCount - 1
                row = DirectCast(Me.hyodaiList(rowidx), ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow)

                '選択済みでない場合
                If Not IsSelectRow(row) Then
                    '一覧の設定
                    dgdHyodai.RowHeaders(displayRowIndex, HyodaiListColumnNoHyodai, 0).Caption = (displayRowIndex + 1).ToString
                    dgdHyodai(displayRowIndex, HyodaiListColumnNoHyodai, 0).Value = row.Hyodai
                    dgdHyodai(displayRowIndex, HyodaiListColumnNoOutputFile, 0).Value = row.OutputFileName

                    displayRowIndex += 1

                End If
            Next

        End If
        ' InitCell is called after each repaint, as in ShowHyodaiResultList.
        dgdHyodai.Controller.InitCell()
    End Sub

    ''' <summary>
    ''' 表題情報が抽出選択一覧に選択されているか確認します。
    ''' </summary>
    ''' <param name="targetRow">表題情報</param>
    ''' <returns>判定結果 しない:False する:True</returns>
    Private Function IsSelectRow(ByVal targetRow As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow) As Boolean
        ' A linear scan over at most SelectListMaxCount rows; SerialNumber equality is what
        ' identifies a definition as already chosen.
        For i As Integer = 0 To Me.selectList.Count - 1 Step 1
            Dim row As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow = DirectCast(Me.selectList(i), ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow)
            '同一の通し番号があるか？
            If row.SerialNumber = targetRow.SerialNumber Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' 抽出選択一覧の表示をします。
    ''' </summary>
    Private Sub ShowHyodaiResultList()
        ' Full redraw of the result grid from selectList; with an empty list the grid ends with no
        ' rows.
        Dim selectCount As Integer = selectList.Count
        '選択結果表題一覧の現在セット数とselectListの数を合わせる。
        Me.dgdHyodaiResult.MaxMRows = selectCount

        Dim row As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow
        For rowIdx As Integer = 0 To selectCount - 1 Step 1
            row = DirectCast(Me.selectList(rowIdx), ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow)
            '選択結果表題一覧の設定
            Me.dgdHyodaiResult.RowHeaders(rowIdx, 0, 0).Caption = (rowIdx + 1).ToString
            Me.dgdHyodaiResult(rowIdx, 0, 0).Value = row.Hyodai
        Next
        Me.dgdHyodaiResult.Controller.InitCell()
    End Sub

    ''' <summary>
    ''' フォルダの選択
    ''' </summary>
    Private Function ViewSelectFolder() As Boolean

        '初期表示フォルダの取得
        Dim defaultFolderpath As String
        ' The start folder is the configured base path plus KomonsakiID; for example, base
        ' "D:\Export" and ID "K01" give "D:\Export\K01".
        Dim exportFolder As String
        Dim gw As New FwkFolderSettingLogicGW
        exportFolder = gw.GetFolderPath(UserContext, KomonsakiFolder)
        gw = Nothing

        ' カレントの事業所ID配下のフォルダを初期表示とする
        defaultFolderpath = Path.Combine(exportFolder, UserContext.Komonsaki.KomonsakiID)

        ' Progress is shown while the folder is checked and possibly created, and closed before
        ' the dialog opens.
        ShowProgress()

        ' アップロードフォルダ存在チェク
        If Not System.IO.Directory.Exists(defaultFolderpath) Then

            ' ルートパスは存在するか
            If System.IO.Directory.Exists(System.IO.Path.GetPathRoot(defaultFolderpath)) Then

                '   ルートパスは存在する
                '       └初期表示フォルダを作成していい場合
                Try

                    System.IO.Directory.CreateDirectory(defaultFolderpath)
                Catch ex As Exception

                    Throw
                Finally
                    CloseProgress()
                End Try
            Else

                '   ルートパスも存在しない場合は、マイドキュメントを表示
                defaultFolderpath = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
            End If
        End If
        CloseProgress()

        ' フォルダ選択
        Using fbd As New FolderBrowserDialog()

            fbd.SelectedPath = defaultFolderpath
            ' The dialog offers no new-folder button, so the user picks an existing folder.
            fbd.ShowNewFolderButton = False
            fbd.Description = DescriptionString

            If UserContext.User.IsKomonsakiUser Then
                ' Client users browse from My Computer; other users keep the dialog's default
                ' root.
                fbd.RootFolder = Environment.SpecialFolder.MyComputer
            End If

            ' ＯＫボタンがクリックされたとき、選択されたフォルダを表示する   
            If (fbd.ShowDialog() = DialogResult.OK) Then
                ' Only on OK is folderpath replaced and True returned; cancel leaves folderpath
                ' unchanged and returns False.
                folderpath = fbd.SelectedPath
                Return True
            End If
            Return False
        End Using

    End Function
    ''' <summary>
    ''' 会計データの抽出を行う
    ''' </summary>
    Private Sub StartKaikeiDataChushutsu()

        ' 会計データ抽出
        ShowProgress()
        ' GetResultData returns two parallel lists: entry i of OutputFileName names the file for
        ' entry i of KaikeiDataExportStrList.
        Dim resultData As ZaiSpKaikeiDataChushutsuResultData = _
            New ZaiSpKaikeiDataChushutsuBusinessLogicGW().GetResultData(UserContext, outputType, _
                                                                        CInt(uclExportMonth.Value), selectList)

        Dim filepath As String

        ' Files are written into the chosen folder one by one; the loop stops at the first failed
        ' write, leaving files written before it in place and later files unwritten.
        For outputIndex As Int32 = 0 To resultData.OutputFileName.Count - 1

            ' CSV出力
            filepath = Path.Combine(folderpath, _
                    DirectCast(resultData.OutputFileName(outputIndex), String))

            Me.csvOutResult = OutputKaikeiDataChushutsu(filepath, DirectCast(resultData.KaikeiDataExportStrList(outputIndex), String))
            If csvOutResult = False Then
                Exit For
            End If
        Next

        ' 解放
        resultData.Dispose()
        ' Progress is closed before the result message so the message box is not covered.
        CloseProgress()
        If csvOutResult = True Then
            '処理完了メッセージ
            UIUtil.ShowMessage(UserContext, MessageZaiInfShoriEnd)
        Else

            ' Shown when a write returned False.
            UIUtil.ShowMessage(UserContext, "Zai_Err_ExportCsvFileExclusion")
        End If
    End Sub

    ''' <summary>
    ''' CSV出力
    ''' </summary>
    ''' <param name="filepath">出力パス</param>
    ''' <param name="filebuf">会計データ</param>
    Private Function OutputKaikeiDataChushutsu(ByVal filepath As String, ByVal filebuf As String) As Boolean

        Dim sw As StreamWriter = Nothing
        Dim successResult As Boolean = True

        Try
            ' Opens the file for overwrite (append False) in Shift-JIS and writes the whole
            ' content in one call.
            sw = New StreamWriter(filepath, False, System.Text.Encoding.GetEncoding("Shift-JIS"))
            sw.Write(filebuf)
        Catch ex As Exception
            ' Any exception from opening or writing becomes False; no message is shown here,
            ' because the caller reports it.
            successResult = False
        Finally
            ' sw stays Nothing when the constructor threw, so Close runs only for an opened
            ' writer, on success or failure.
            If (Not sw Is Nothing) Then
                sw.Close()
            End If
        End Try
        Return successResult

    End Function

    ''' <summary>
    ''' 表題一覧でのEnter処理を行う
    ''' </summary>
    Private Sub dgdHyodai_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgdHyodai.KeyDown
        Try
            ' Because the grid does not move on Enter or Tab, focus moves instead: Shift goes back
            ' to the month control, otherwise on to the add button.
            If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then

                If e.Shift Then
                    uclExportMonth.Focus()
                Else
                    btnTsuika.Focus()
                End If
            End If
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("会計データ抽出処理画面：表題一覧Enterでエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 選択結果一覧でのEnter処理を行う
    ''' </summary>
    Private Sub dgdHyodaiResult_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgdHyodaiResult.KeyDown
        Try
            ' From the result grid, Shift+Enter/Tab goes back to the add button, otherwise on to
            ' the delete-all button.
            If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then
                If e.Shift Then
                    btnTsuika.Focus()
                Else
                    btnAllDelete.Focus()
                End If
            End If
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("会計データ抽出処理画面：選択結果一覧Enterでエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' THISのKeyDown処理
    ''' </summary>
    Private Sub frmZaiSpKaikeiDataChushutsu_PageKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try
            ' Outside the title grid, PageDown calls the SF6 handler (PageScroll True) and PageUp
            ' the SF7 handler (PageScroll False), both scrolling the title grid.
            If Me.ActiveControl IsNot dgdHyodai Then
                If e.KeyCode = PageDown Then
                    frmZaiSpKaikeiDataChushutsu_SF6KeyDown()
                End If

                If e.KeyCode = PageUp Then
                    frmZaiSpKaikeiDataChushutsu_SF7KeyDown()
                End If
            End If
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("会計データ抽出処理画面：表題一覧PageDown,Upでエラーが発生しました。", ex)
        End Try
    End Sub
    ''' <summary>
    ''' 月指定ユーザコントロールのEnterイベント
    ''' </summary>
    Private Sub ZaiFwTsukiAppointTextEditorEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclExportMonth.Enter
        Try
            ' Entering the month control enables the SF2/SF3 guide keys; leaving it disables them
            ' again.
            SetEnabledGuideFunction(True)
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("会計データ抽出処理画面：月指定ユーザコントロールEnterでエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 月指定ユーザコントロールのLeaveイベント
    ''' </summary>
    Private Sub ZaiFwTsukiAppointTextEditorLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclExportMonth.Leave
        Try
            SetEnabledGuideFunction(False)
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("会計データ抽出処理画面：月指定ユーザコントロールLeaveでエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 案内前進、後退ボタン制御
    ''' </summary>
    ''' <param name="isEnabled">True:活性化 False：非活性化</param>
    Private Sub SetEnabledGuideFunction(ByVal isEnabled As Boolean)
        ' The key captions are set or cleared together with the enabled state, so disabled keys
        ' show no text.
        If isEnabled Then
            uclBaseFunction.SF2KeyText = "案内前進"
            uclBaseFunction.SF3KeyText = "案内後退"
        Else
            uclBaseFunction.SF2KeyText = String.Empty
            uclBaseFunction.SF3KeyText = String.Empty
        End If

        uclBaseFunction.SF2Enabled = isEnabled
        uclBaseFunction.SF3Enabled = isEnabled
    End Sub

#End Region

#Region "配賦計算"
    ''' <summary>
    ''' 配賦計算を呼び出す
    ''' </summary>
    Private Sub CallSetBumonHaifugaku()

        ' 部門管理使用区分　False:使用しない True:使用する
        If initData.BumonKanriShiyoKbn = False Then
            ' When department management is off, no allocation is calculated and output proceeds
            ' directly.
            Exit Sub
        End If

        Dim str As String
        ' chk records that some selection has matching details; chk0 and chk1 record selections
        ' with KessanShiwakeKbn False and True respectively.
        Dim chk As Boolean = False
        Dim chk0 As Boolean = False
        Dim chk1 As Boolean = False

        Dim uriageRows As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow

        Dim uriageShosaiRows() As ZaiKaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosaiRow

        ' Starts from the month count and month shown in the month control; the loop below may
        ' raise the count.
        Dim tsukisu As Integer = uclExportMonth.GetTsukisu()      ' 月数
        Dim month As Integer = CInt(uclExportMonth.Value)

        ' 有効となる会計データの決算統制区分と月・月度区分を求める
        ' データ区分は部門情報
        For i As Integer = 0 To Me.selectList.Count - 1 Step 1
            uriageRows = DirectCast(Me.selectList(i), ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow)

            ' Only selections whose DataKbn is "1" take part; all others are skipped.
            If uriageRows.DataKbn.Equals(DataKbnBumon) = True Then

                ' 部門情報の場合
                str = String.Format("SerialNumber = {0} AND NendoKbn = '1' AND (DataType = 13 OR DataType = 14 OR DataType = 15 OR DataType = 16)", _
                                     uriageRows.SerialNumber)

                uriageShosaiRows = _
                    DirectCast(Me.initData.KaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosai.Select _
                            (str, "TsukisuKbn DESC"), ZaiKaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosaiRow())
                If 0 < uriageShosaiRows.Length Then

                    chk = True

                    If uriageRows.KessanShiwakeKbn = False Then
                        chk0 = True
                    Else
                        chk1 = True
                    End If

                    ' TsukisuKbn is text and is parsed; when its value minus one exceeds the
                    ' current count, the count is raised and month cleared so it is recalculated
                    ' later. Example: count 5 and TsukisuKbn "8" give 7 > 5, so the count becomes
                    ' 7 and month 0.
                    If tsukisu < Integer.Parse(uriageShosaiRows(0).TsukisuKbn) - 1 Then
                        tsukisu = Integer.Parse(uriageShosaiRows(0).TsukisuKbn) - 1
                        month = 0
                    End If

                End If

            End If
        Next

        ' 部門情報（部門投入）の有効データあり
        If chk = True Then

            ' month is 0 only when some detail raised the count; otherwise the control's month is
            ' used as is.
            If month = 0 Then

                ' 該当月度の対象が存在せず場合
                If KessanTsuki < tsukisu Then
                    tsukisu = KessanTsuki
                End If

                ' 該当連数から月度を算出する
                Dim tsukiTable As CZaiTsukisuData = New ZaiFwTsukisuCalcLogicGW().GetTsukiInfo(UserContext, ZaiFwConst.KiKbn.Toki)
                ' Finds the month whose Tsukisu equals the count for KiKbn 1; a found row with
                ' Tsuki 0 counts as not found.
                Dim tsukiRows() As CZaiTsukisuData.C_ZaiTsukisuRow = DirectCast(tsukiTable.C_ZaiTsukisu.Select(String.Format("KiKbn = 1 AND Tsukisu = {0}", tsukisu)), CZaiTsukisuData.C_ZaiTsukisuRow())
                If (0 < tsukiRows.Length AndAlso tsukiRows(0).Tsuki <> 0) Then
                    month = tsukiRows(0).Tsuki
                Else
                    ' Fallback: the valid (YukoKbn 1) KiKbn 1 row with the largest Tsukisu
                    ' supplies the month.
                    tsukiRows = DirectCast(tsukiTable.C_ZaiTsukisu.Select("KiKbn = 1 AND YukoKbn = 1", "Tsukisu DESC"), CZaiTsukisuData.C_ZaiTsukisuRow())
                    month = tsukiRows(0).Tsuki
                End If

                tsukiTable.Dispose()
                tsukiTable = Nothing

            End If

            Dim haifu As ZaiFw2SetBumonHaifugakuLogicGW = New Zai.Fw2.UI.ServiceGateway.ZaiFw2SetBumonHaifugakuLogicGW

            ' Progress shows the allocation message and is closed below; F10's Finally also closes
            ' it if an allocation call throws.
            ShowProgress(HaifugakuTitle, HaifugakuMessage)

            ' 決算外だけなら決算外データの配賦
            If chk0 = True Then
                haifu.SetBumonHaifugaku(UserContext, ZaiFwConst.KiKbn.Toki, month, KessanFukumanai)
            End If

            ' 決算が含まれれば決算含む月度の配賦
            If chk1 = True Then
                haifu.SetBumonHaifugaku(UserContext, ZaiFwConst.KiKbn.Toki, month, KessanFukumu)
            End If

            haifu = Nothing

            CloseProgress()

        End If

    End Sub
#End Region

End Class
