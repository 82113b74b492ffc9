' This is a recovery screen that lists, per user, two voucher counts from the gateway's result and
' lets the operator process the vouchers of the selected users. Load fetches the data once, keeps
' it in two fields and fills the grid in the same order as the count table, so a grid row index
' later works as a table row index. F10 turns the grid selection into row indexes and sums the
' third column. In multi-user mode it registers month selections per user and passes the remaining
' user IDs to WriteKariDBToHonDB. It then reports, closes, and clears any month selection it left
' registered.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

#Region " クラス概要 "
#End Region

#Region " クラス変更履歴 "
#End Region

Public Class frmZaiSpIjyoRestoreShori
    Inherits frmZaiFwFormBase

#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタです。
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

#End Region


#Region "変数"
    ''' <summary>
    ''' Count table taken from the Load result; its row order is the grid's row order and the F10
    ''' lookup depends on it.
    ''' </summary>
    Private m_ShiwakeDenpyoTempCount As CZaiShiwakeDenpyoTempCountData '仮画面明細データ数
    ''' <summary>
    ''' Full gateway result from Load, exposed read-only through IjyoRestoreShoriData.
    ''' </summary>
    Private m_IjyoRestoreShoriData As ZaiSpIjyoRestoreShoriResultData = Nothing
#End Region

#Region "プロパティ"
    Public ReadOnly Property IjyoRestoreShoriData() As ZaiSpIjyoRestoreShoriResultData
        Get
            Return m_IjyoRestoreShoriData
        End Get
    End Property

    Public ReadOnly Property ShiwakeDenpyoTempCount() As CZaiShiwakeDenpyoTempCountData
        Get
            Return m_ShiwakeDenpyoTempCount
        End Get
    End Property
#End Region

#Region "完了通知受取メソッド"
#End Region

#Region "フォーム内共有メソッド"
#End Region

#Region "イベントメソッド"

    ''' <summary>
    '''  Loadイベント
    ''' </summary>
    ''' <param name="sender">発生源</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub frmZaiSpIjyoRestoreShori_Load(sender As Object, e As EventArgs) Handles Me.Load

        Dim gwIjyoRestoreShori As ZaiSpIjyoRestoreShoriBusinessLogicGW

        Try
            gwIjyoRestoreShori = New ZaiSpIjyoRestoreShoriBusinessLogicGW()
            'BL呼び出し
            ''存在するユーザー毎に行を作る
            ''ユーザーに一致する行を表示する
            m_IjyoRestoreShoriData = gwIjyoRestoreShori.GetData(UserContext)
            ' Everything after Load reads the count data through this field, not through the
            ' result object.
            m_ShiwakeDenpyoTempCount = IjyoRestoreShoriData.CZaiShiwakeDenpyoTempCount

            ''コントローラー
            dgdIjyoRestore.Redraw = False
            ' Setting the row count to zero first drops the rows of any earlier fill before the
            ' sheet is reinitialised.
            dgdIjyoRestore.MaxMRows = 0

            ''ユーザーIDに一致する行を検索するための変数
            Dim user_row As Integer = 0
            Dim irow As Integer = 0  '行番号

            ' Tab and Enter movement is switched off in the controller so that
            ' dgdIjyoRestore_KeyDown does all of the wrapping itself.
            dgdIjyoRestore.Controller.InitSheet()
            ' タブセル移動禁止
            dgdIjyoRestore.Controller.IsCellMoveOnTab = False
            dgdIjyoRestore.Controller.IsMoveOnTab = False
            dgdIjyoRestore.Controller.IsFocusMoveOnEnter = False
            ' One grid row per table row, filled in table order by the loop below.
            dgdIjyoRestore.MaxMRows = ShiwakeDenpyoTempCount.C_ZaiShiwakeDenpyoTempCount.Rows.Count
            For Each iDataRow As CZaiShiwakeDenpyoTempCountData.C_ZaiShiwakeDenpyoTempCountRow In ShiwakeDenpyoTempCount.C_ZaiShiwakeDenpyoTempCount.Rows

                ' Column 0 holds the user name, column 1 NKakuteiDenpyoCount and column 2
                ' NDenpyoCount; F10 sums column 2 only.
                dgdIjyoRestore.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(irow, 0, 0), iDataRow.NUserName, False, False, "オーバーフローが発生しました。")
                dgdIjyoRestore.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(irow, 1, 0), iDataRow.NKakuteiDenpyoCount, False, False, "オーバーフローが発生しました。")
                dgdIjyoRestore.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(irow, 2, 0), iDataRow.NDenpyoCount, False, False, "オーバーフローが発生しました。")

                ' If several rows match, the last one wins; if none match, user_row stays 0 and
                ' the first row is activated.
                If UserContext.User.UserID.Equals(iDataRow.NUserID) = True Then
                    user_row = irow
                End If
                irow = irow + 1
            Next

            ' ActivePosition is only set when there is at least one row, because an empty sheet
            ' has no row 0.
            If dgdIjyoRestore.MaxMRows <> 0 Then
                dgdIjyoRestore.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(user_row, 0, 0)
            End If
            dgdIjyoRestore.Redraw = True

        Catch ex As System.Exception
            ' On failure the error is shown and the form stays open.
            UIUtil.ShowErrorMessage("仕訳伝票異常終了復旧処理画面の初期処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        Finally
            gwIjyoRestoreShori = Nothing
        End Try


    End Sub

    ''' <summary>
    '''  F10キー押下
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSpIjyoRestoreShori_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            Dim selectionRanges() As GrapeCity.Win.ElTabelle.MRange
            Dim irow As Integer
            ' Each range covers a block of rows; the first loop only counts those rows to size the
            ' index array.
            selectionRanges = Me.dgdIjyoRestore.GetSelectionRanges
            Dim topLeftPos As GrapeCity.Win.ElTabelle.MPosition
            Dim current_row As Integer
            For lp As Integer = 0 To selectionRanges.Length - 1

                ' For a range from row 2 to row 4, this gives 4 - 2 + 1 = 3 rows.
                current_row = selectionRanges(lp).BottomRightPosition.MRow - selectionRanges(lp).TopLeftPosition.MRow + 1
                irow = irow + current_row

            Next
            ' Ranges for rows 0–2 and row 5 give irow = 4, so the array holds indexes 0..3. With
            ' nothing selected, the upper bound -1 gives an empty array.
            Dim user_array_number As Integer = (irow - 1)
            Dim user_row_number(user_array_number) As Integer
            Dim hakikomi_kensu As Integer = 0
            Dim user_array As Integer = 0
            For i As Integer = 0 To selectionRanges.Length - 1

                topLeftPos = selectionRanges(i).TopLeftPosition
                ' Continuing the example, the array is filled with 0, 1, 2 and 5 in selection
                ' order.
                For m As Integer = topLeftPos.MRow To selectionRanges(i).BottomRightPosition.MRow
                    user_row_number(user_array) = m
                    user_array = user_array + 1
                    ' Blank cells count as 0 through NInt, so a selection whose column-2 values
                    ' are all empty fails the check below.
                    hakikomi_kensu = hakikomi_kensu + NullReplace.NInt(Me.dgdIjyoRestore.GetDBValue(New GrapeCity.Win.ElTabelle.MPosition(m, 2, 0)))
                Next
            Next

            ''明細なし
            If irow = 0 OrElse hakikomi_kensu = 0 Then
                ' Stops before the confirmation prompt when there are no rows or when the column-2
                ' total is zero.
                UIUtil.ShowMessage(UserContext, "Zai_Err_HanneiNoData", "", "", "", "", "", "")
                Return
            End If

            '処理開始　システムYesNo確認
            Dim iResult As DialogResult = UIUtil.ShowMessage(UserContext, "Zai_Con_SyoriStart", "", "", "", "", "", "")

            '処理YesNO
            If iResult = Windows.Forms.DialogResult.Yes Then
                ' Months kept by users whose update did not return 1. The list lasts across the
                ' loop, so each later user's request also carries these months.
                Dim gestsuji_array As New List(Of Integer)

                'PK(仮伝票＝確定伝票変換・削除)
                Dim commit_list As New List(Of String)
                ' Users whose month update returned 1; they are left out of commit_list and listed
                ' in the closing message.
                Dim s_list As New List(Of String)

                '他の端末で伝票を出力しているユーザーの伝票はコミットしない
                Try
                    Dim usertable As DataSet
                    ' usertable is only filled in multi-user mode, and it is only read under the
                    ' same condition.
                    If ZaiFwUIUtil.IsMultiUserEnable Then
                        'ユーザーテーブル情報取得
                        Dim logic As New ZaiFwMenuLogicGW
                        usertable = logic.GetAbnormalEndUserByTsukisu(UserContext)
                    End If

                    For idx4 As Integer = 0 To user_row_number.Length - 1
                        'コミットしたユーザー
                        Dim commit_sumi As Boolean = False
                        Dim uid As String
                        ' The grid row index is used directly as the table row index, which holds
                        ' only because Load filled the grid in table order.
                        uid = NullReplace.NStr(ShiwakeDenpyoTempCount.C_ZaiShiwakeDenpyoTempCount.Rows(user_row_number(idx4))("UserID"))

                        If ZaiFwUIUtil.IsMultiUserEnable Then
                            '且つ、他の月次処理を行っているユーザー以外はコミットをする
                            'ユーザーマルチログイン時の月次選択チェック
                            Dim tempGetsujiSelect As List(Of Integer) = New List(Of Integer)(gestsuji_array)

                            'ユーザーマルチログイン時
                            'ユーザー毎の月次選択テーブルを作る
                            For Each row As DataRow In usertable.Tables(0).Select(String.Format("UserID='{0}'", uid.Replace("'", "''")))
                                ' Tsukisu values for this user are added to the copy of the
                                ' carried months, skipping values already present.
                                Dim tsukisu As Integer = NullReplace.NInt(row("Tsukisu"))
                                If Not tempGetsujiSelect.Contains(tsukisu) Then
                                    tempGetsujiSelect.Add(tsukisu)
                                End If
                            Next

                            ' A user with no Tsukisu rows and no carried months skips the update
                            ' and goes straight to commit_list.
                            If tempGetsujiSelect.Count <> 0 Then
                                Dim ulogic As New ZaiFwCommonLogicGW

                                ' A return value of 1 puts the user in s_list; any other value
                                ' adds the months to gestsuji_array for the next users.
                                If ulogic.UpdateGetsujiSelecterData(UserContext, tempGetsujiSelect) = 1 Then
                                    commit_sumi = True
                                    s_list.Add(uid)
                                Else

                                    gestsuji_array.AddRange(tempGetsujiSelect)
                                End If

                            End If
                        End If
                        '他のユーザーが処理中ではない場合はコミットしておく
                        If commit_sumi = False Then
                            ' Every user not placed in s_list is committed, including every user
                            ' when multi-user mode is off.
                            commit_list.Add(uid)
                        End If
                    Next

                    If commit_list.Count <> 0 Then
                        Dim shiwake_write As ZaiSwShiwakeDataWriteLogicGW
                        shiwake_write = New ZaiSwShiwakeDataWriteLogicGW()
                        ' The selected user IDs go in as one array, together with the fixed value
                        ' 2 and the multi-user flag.
                        shiwake_write.WriteKariDBToHonDB(UserContext, 2, ZaiFwUIUtil.IsMultiUserEnable, commit_list.ToArray)

                    End If

                Finally
                    ' This runs even if the write throws. When any months were carried, an empty
                    ' list is sent to clear the selection.
                    If gestsuji_array.Count <> 0 Then
                        Dim ulogic As New ZaiFwCommonLogicGW

                        ulogic.UpdateGetsujiSelecterData(UserContext, New List(Of Integer))

                    End If

                End Try

                'BL呼び出し
                Dim gwIjyoRestoreShori As New ZaiSpIjyoRestoreShoriBusinessLogicGW()
                ' The count is requested for the committed users; a non-zero result triggers the
                ' information message below.
                Dim sakusei As Integer = gwIjyoRestoreShori.GetSakuseiCount(UserContext, 0, commit_list.ToArray())

                If s_list.Count <> 0 Then
                    ' The skipped user IDs are shown one per line.
                    UIUtil.ShowMessage(UserContext, "Zai_Err_OccupyTsukiRestore", "UserID", String.Join(vbCrLf, s_list.ToArray), "", "", "", "")
                End If

                If sakusei <> 0 Then
                    UIUtil.ShowMessage(UserContext, "Zai_Inf_HukkyuHannei", "", "", "", "", "", "")      '伝票番号再発行メッセージ
                End If
                ' The form closes after the messages, whether or not any user was committed.
                Me.CloseMe()

            End If
        Catch ex As System.Exception
            ' Errors from either gateway call end up here, and the form stays open.
            UIUtil.ShowErrorMessage("仕訳伝票異常終了復旧処理画面：F10KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub

    ''' <summary>
    '''  F12キー押下
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSpIjyoRestoreShori_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            ' Closes only this form.
            Me.CloseMe()
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("仕訳伝票異常終了復旧処理画面：F12KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    '''  SF12キー押下
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSpIjyoRestoreShori_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            ' Closes every form through the shared FormController instance.
            FormController.Instance.AllClose()
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("仕訳伝票異常終了復旧処理画面：SF12KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    '''  SheetKeyDown
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub dgdIjyoRestore_KeyDown(sender As Object, e As KeyEventArgs) Handles dgdIjyoRestore.KeyDown
        ' Enter or Tab moves forward and wraps at the last row. Setting Handled stops the grid's
        ' own key handling.
        If ((e.KeyCode = Keys.Enter) OrElse (e.KeyCode = Keys.Tab)) Then
            If e.Shift = False Then

                ' With 3 rows, pressing the key on row 2 jumps to the top-left cell; on any other
                ' row it moves to the next cell.
                If dgdIjyoRestore.ActivePosition.MRow = (dgdIjyoRestore.MaxMRows - 1) Then
                    dgdIjyoRestore.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.TopLeftCell)
                Else
                    dgdIjyoRestore.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.NextCell)
                End If
                e.Handled = True
            End If
        End If
        If ((e.KeyCode = Keys.Enter) OrElse (e.KeyCode = Keys.Tab)) Then
            If e.Shift = True Then

                ' Shift+Enter or Shift+Tab on row 0 wraps to the bottom-left cell; on any other
                ' row it moves to the previous cell.
                If dgdIjyoRestore.ActivePosition.MRow = 0 Then
                    dgdIjyoRestore.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.BottomLeftCell)
                Else
                    dgdIjyoRestore.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.PreviousCell)
                End If
                e.Handled = True
            End If
        End If
    End Sub
#End Region

#Region "privateメソッド"
#End Region

#Region "protectedメソッド"
#End Region

End Class
