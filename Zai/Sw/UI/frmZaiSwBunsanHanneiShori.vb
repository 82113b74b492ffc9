' Shows per-user counts of slips held in temporary data and moves the rows the operator selects
' into the main data. On load, a business logic gateway returns the result set, and its count
' table fills the grid with one row per user: the user's name and slip count. F10 turns the
' selected grid rows back into user IDs through that same table and passes them to
' WriteKariDBToHonDB. When multi-user mode is on, F10 first stops if another PC is capturing data,
' then claims exclusion on months 1 to 16, and its Finally block releases them only if that claim
' succeeded. F12 closes this form, Shift+F12 closes all forms, and Enter/Tab movement in the grid
' wraps around.
Imports Jalnorex.Ixvorio.Framework.UI

Public Class frmZaiSwBunsanHanneiShori
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region " フィールド宣言 "
    ''' <summary>
    ''' Filled on load from BunsanHanneiData; grid row N is row N of this table, which F10 relies on
    ''' to map selected rows to user IDs.
    ''' </summary>
    Private m_ShiwakeDenpyoTempCount As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShiwakeDenpyoTempCountData    '分散処理中伝票処理件数データ
    Private m_BunsanHanneiData As Zai.Sw.Data.ZaiSwBunsanHanneiResultData                           '分散入力データ反映処理抽出処理データ
#End Region

#Region " プロパティ "
    ''' <summary>
    ''' 分散入力データ反映処理抽出処理データを取得するプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns>分散入力データ反映処理抽出処理データ</returns>
    ''' <remarks>分散入力データ反映処理抽出処理データ　データアクセサー</remarks>
    Public ReadOnly Property BunsanHanneiData() As Jalnorex.Ixvorio.Zai.Sw.Data.ZaiSwBunsanHanneiResultData
        Get
            Return m_BunsanHanneiData
        End Get
    End Property
    ''' <summary>
    ''' 分散処理中伝票処理件数データを取得するプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns>分散処理中伝票処理件数データ</returns>
    ''' <remarks>分散処理中伝票処理件数データ　データアクセサー</remarks>
    Public ReadOnly Property ShiwakeDenpyoTempCount() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShiwakeDenpyoTempCountData
        Get
            Return m_ShiwakeDenpyoTempCount
        End Get
    End Property
#End Region

#Region " 初期化 "
#Region " フォーム Load "

  ''' <summary>
    ''' フォーム Loadイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwBunsanHanneiShori_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            '画面初期処理
            Dim BusinessLogicGW As New Zai.Sw.UI.ServiceGateway.ZaiSwBunsanHanneiShoriBusinessLogicGW
            ' The count data below is taken from this result, so it must be fetched first; if
            ' GetData throws, both fields stay Nothing and only the error message is shown.
            m_BunsanHanneiData = BusinessLogicGW.GetData(UserContext)
            m_ShiwakeDenpyoTempCount = Me.BunsanHanneiData.CZaiShiwakeDenpyoTempCount
            BusinessLogicGW = Nothing

            '分散入力データ反映処理画面の初期表示状態を設定する
            With Me.dgdShiwakeDenpyoTemp
                ' Repainting stays off while every cell is written and the sheet is set up, then
                ' is switched back on.
                .Redraw = False
                ' One grid row per count row; with zero rows the loop does nothing and the focus
                ' step below is skipped.
                .MaxMRows = ShiwakeDenpyoTempCount.C_ZaiShiwakeDenpyoTempCount.Count

                Dim rowIndex As Integer = 0
                Dim indexOf As Integer
                For indexOf = 0 To ShiwakeDenpyoTempCount.C_ZaiShiwakeDenpyoTempCount.Count - 1
                    Dim targetData As Zai.Fw2.Data.CZaiShiwakeDenpyoTempCountData.C_ZaiShiwakeDenpyoTempCountRow = ShiwakeDenpyoTempCount.C_ZaiShiwakeDenpyoTempCount.Item(indexOf)
                    ' Column 0 gets the user name and column 1 the slip count, both in grid row
                    ' indexOf.
                    .SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(indexOf, 0, 0), targetData.NUserName, False, False, "オーバーフローが発生しました。")
                    .SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(indexOf, 1, 0), targetData.NDenpyoCount, False, False, "オーバーフローが発生しました。")
                    ' If several rows match the logged-in user, the last one wins; if none match,
                    ' rowIndex stays 0 and the first row is focused.
                    If Me.UserContext.User.UserID.Equals(targetData.UserID) Then
                        rowIndex = indexOf
                    End If
                    targetData = Nothing
                Next

                ' Built-in Tab/Enter movement is turned off because the KeyDown handler moves the
                ' cursor itself.
                .Controller.InitSheet()
                .Controller.IsCellMoveOnTab = False
                .Controller.IsMoveOnTab = False
                .Controller.IsFocusMoveOnEnter = False
                .Redraw = True
                'ログインユーザーの行にフォーカスを移動する
                If .MaxMRows <> 0 Then
                    ' Guarded because an empty sheet has no row to focus.
                    .ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(rowIndex, 0, 0)
                End If

            End With


        Catch ex As Exception
            '処理例外エラー時
            UIUtil.ShowErrorMessage("分散入力データ反映処理画面の初期処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region


#End Region

#Region " 画面モード・ボタン及びキーイベント制御 "

#Region " ボタンの使用制御 "

    ''' <summary>
    ''' 分散入力データ反映処理画面：F10KeyDown処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwBunsanHanneiShori_F10KeyDown() Handles uclBaseFunction.F10KeyDown

        '過去4ヶ月の排他を掛けているフラグの設定
        Dim m_GetsujiExclusionCtrl As Boolean = False
        '選択行カウント
        Dim selectedRow As Integer

        Try

            '画面のF10ボタンをクリック時の処理
            Dim selectedMR As GrapeCity.Win.ElTabelle.MRange()
            selectedMR = Me.dgdShiwakeDenpyoTemp.GetSelectionRanges()
            Dim index As Integer
            For index = 0 To selectedMR.Length - 1
                '対象行数を"選択行カウント"に保持
                Dim targetRowCount As Integer
                ' Rows in one range are counted inclusively, e.g. TopLeft row 2 to BottomRight row
                ' 4 gives 4 - 2 + 1 = 3; counts from several ranges are added up.
                targetRowCount = selectedMR(index).BottomRightPosition.MRow - selectedMR(index).TopLeftPosition.MRow + 1

                '選択行カウント += データカウント
                selectedRow += targetRowCount
            Next
            ' With nothing selected, only the error message is shown; no exclusion is taken and no
            ' data is written.
            If selectedRow = 0 Then
                '処理対象データ確定数：０件の時、エラーメッセージを発行する
                '(E)分散処理されたデータがありません。
                UIUtil.ShowMessage(UserContext, "Zai_Err_HanneiNoData", "", "", "", "", "", "")

            ElseIf UIUtil.ShowMessage(UserContext, "Zai_Con_BunsanHanneiSyori", "", "", "", "", "", "") = System.Windows.Forms.DialogResult.Yes Then
                '分散入力データ反映処理を行いますか？

                '共通.複数利用機能の有無：使用する場合
                If Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUIUtil.IsMultiUserEnable Then
                    Dim zaiFwMenuBLGW As New Zai.Fw.UI.ServiceGateway.ZaiFwMenuLogicGW
                    ' Any control row with SubInputKbn = 1 means another PC is capturing data;
                    ' returning here happens before exclusion is claimed, so Finally releases
                    ' nothing.
                    Dim bunsanRows As System.Data.DataRow() = zaiFwMenuBLGW.GetBunsanControl(Me.UserContext).M_ZaiBunsanControl.Select("SubInputKbn = 1")

                    If bunsanRows.Length <> 0 Then
                        '他のPCで分散入力データ取込処理中です。
                        '分散入力データ取込処理完了後に実行してください。
                        UIUtil.ShowMessage(UserContext, "Zai_Err_SubInputting", "", "", "", "", "", "")
                        Return
                    End If

                    '排他する月度を全て格納する
                    Dim listGetsujido As New List(Of Integer)
                    ' Every month index from 1 to 16 is claimed at once.
                    For idx As Integer = 1 To 16
                        listGetsujido.Add(idx)
                    Next

                    Dim ret As Integer
                    Dim zaiFwCommonBLGW As New Zai.Fw.UI.ServiceGateway.ZaiFwCommonLogicGW
                    ret = zaiFwCommonBLGW.UpdateGetsujiSelecterData(UserContext, listGetsujido)

                    zaiFwCommonBLGW = Nothing
                    ' A result of 1 means another PC has slips being entered, so the method
                    ' returns with the flag still False; any other result is treated as success.
                    If ret = 1 Then
                        '進捗ダイアログをCloseする
                        MyBase.CloseProgress()

                        '他のPCで仕訳データ入力中の伝票があります。
                        '全てのデータの確定処理を終えてから実行してください。
                        UIUtil.ShowMessage(UserContext, "Zai_Err_OccupyShiwakeTsukiFirst", "", "", "", "", "", "")
                        Return
                    Else
                        ' Set only after a successful claim, so the Finally block releases
                        ' exclusion only when this run took it.
                        m_GetsujiExclusionCtrl = True
                    End If

                End If

                Dim writeLogicGW As Zai.Sw.UI.ServiceGateway.ZaiSwShiwakeDataWriteLogicGW = Nothing

                '反映数分のINDEXを保持するString配列を作成
                Dim arrUserID(selectedRow - 1) As String
                Dim rowCount As Integer = 0

                '選択範囲ＭＲＡＮＧＥを行ループ処理
                For idx As Integer = 0 To selectedMR.Length - 1
                    '開始MROWPOSITION.Mrowから終了MROWPOSITION.Mrowまでループ処理
                    For targetRow As Integer = selectedMR(idx).TopLeftPosition.MRow To selectedMR(idx).BottomRightPosition.MRow
                        '反映数分のユーザーIDを保持する
                        arrUserID(rowCount) = ShiwakeDenpyoTempCount.C_ZaiShiwakeDenpyoTempCount.Item(targetRow).UserID
                        rowCount += 1
                    Next
                Next

                '仮・本切り替え処理
                writeLogicGW = New Zai.Sw.UI.ServiceGateway.ZaiSwShiwakeDataWriteLogicGW
                ' Reached only when exclusion succeeded or multi-user mode is off; if this throws,
                ' Catch shows the error and Finally still releases the months.
                writeLogicGW.WriteKariDBToHonDB(UserContext, 1, Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUIUtil.IsMultiUserEnable, arrUserID)

                '処理終了完了メッセージを発行する
                ' 処理終了。
                UIUtil.ShowMessage(UserContext, "Zai_Inf_ShoriEnd", "", "", "", "", "", "")

                '閉じる
                Me.CloseMe()

            End If

        Catch ex As Exception
            '処理例外エラー時
            UIUtil.ShowErrorMessage("分散入力データ反映処理画面：F10KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' An empty month list releases the claim; this runs after success, failure or
            ' exception alike.
            If m_GetsujiExclusionCtrl Then
                Dim fwCommonBL As New Zai.Fw.UI.ServiceGateway.ZaiFwCommonLogicGW
                fwCommonBL.UpdateGetsujiSelecterData(UserContext, New List(Of Integer))
                fwCommonBL = Nothing
            End If
        End Try
    End Sub
    ''' <summary>
    ''' 分散入力データ反映処理画面：F12KeyDown処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwBunsanHanneiShori_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            ' Closes only this form; Shift+F12 below closes every form through FormController.
            Me.CloseMe()

        Catch ex As Exception
            '処理例外エラー時
            UIUtil.ShowErrorMessage("分散入力データ反映処理画面：F12KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 詳細設定登録・訂正画面：SF12KeyDown処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwBunsanHanneiShori_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            FormController.Instance.AllClose()

        Catch ex As Exception
            '処理例外エラー時
            UIUtil.ShowErrorMessage("詳細設定登録・訂正画面：SF12KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' シートキーダウンイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdShiwakeDenpyoTemp_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgdShiwakeDenpyoTemp.KeyDown
        ' Enter/Tab without Shift goes to the next cell, and from the last row it wraps to the
        ' first cell of the first column; Handled stops the grid's own key handling.
        If (e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab) AndAlso Not e.Shift Then
            If dgdShiwakeDenpyoTemp.ActivePosition.MRow = dgdShiwakeDenpyoTemp.MaxMRows - 1 Then
                dgdShiwakeDenpyoTemp.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.FirstCellFirstMCol)
            Else
                dgdShiwakeDenpyoTemp.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.NextCell)
            End If
            e.Handled = True
        ElseIf (e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab) AndAlso e.Shift Then
            '(Shift)Enter/Tabキー押下時、前セルに移動
            If dgdShiwakeDenpyoTemp.ActivePosition.MRow = 0 Then
                ' With Shift held, movement goes backwards, and from row 0 it wraps to the last
                ' cell of the last column.
                dgdShiwakeDenpyoTemp.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.LastCellLastMCol)
            Else
                dgdShiwakeDenpyoTemp.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.PreviousCell)
            End If
            e.Handled = True
        End If
    End Sub

#End Region

#End Region
    

End Class
