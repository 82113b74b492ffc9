' Lets the user mark each of up to 16 journal-transaction months as confirmed, in an office column
' (0) and, in the client layout, a client column (1), and saves the result when the form closes.
' Load takes the form's exclusive lock and, when multi-user input is on, connects to query
' notifications. It then loads the confirmed-month data set and keeps a copy for change detection,
' fills the sheet through SetData, and publishes the months this form holds to the shared month
' selector. Cell activation and the buttons all pass the same gates before checks change:
' IsBunsanInput, IsShiwakeKakuteiTsuki and CheckUsedOtherUser. Programmatic cell writes raise
' isSetFlg so CellNotify ignores them. Closing copies the sheet back with GetData and saves only
' when a column differs from the copy; FormClosed disconnects and clears this form's selector
' entry.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway
Imports System.ComponentModel
Imports Infragistics.Win.UltraWinToolTip
Imports System.Collections.Generic
Imports GrapeCity.Win.ElTabelle

Public Class frmZaiSpShiwakeKakuteiTsukiSettei
    Inherits frmZaiFwFormBase

#Region "定数"
    ''' <summary>
    ''' 分散処理中メッセージ
    ''' </summary>
    Private Const BunsanChu As String = "Zai_Err_BunsanChu"
    ''' <summary>
    ''' シート内("決算月")
    ''' </summary>
    Private Const LabelKessan As String = "決算月"
    ''' <summary>
    ''' 決算月
    ''' </summary>
    Private Const KessanTsuki As Integer = 13

    ''' <summary>
    ''' チェック済み
    ''' </summary>
    Private Const CheckON As Integer = 1

    ''' <summary>
    ''' チェック未
    ''' </summary>
    Private Const CheckOFF As Integer = 0

#End Region

    ''' <summary>
    ''' Working data set whose first row holds one Boolean column per month for the office and for
    ''' the client. SetData reads it, GetData writes the sheet back into it, and Closing compares it
    ''' with backupKakuteiTsukiData and saves it.
    ''' </summary>
    Private m_ShiwakeKakuteiTsuki As ZaiShiwakeKakuteiTsukiData

    ''' <summary>
    ''' 変更チェック用
    ''' </summary>
    Private backupKakuteiTsukiData As ZaiShiwakeKakuteiTsukiData

    ''' <summary>
    ''' 分散管理主会社
    ''' </summary>
    Private mainInput As Boolean = False

    ''' <summary>
    ''' データセットフラグ
    ''' </summary>
    Private isSetFlg As Boolean = False

    ''' <summary>
    ''' 仕訳伝票(仮)件数格納Array
    ''' </summary>
    Private recordCnt(15) As Integer


    ''' <summary>
    ''' 確定月の先頭行番号
    ''' </summary>
    Private topRowIndex As Integer = -1

    ''' <summary>
    ''' 確定月の末尾行番号
    ''' </summary>
    Private bottomRowIndex As Integer = -1

    ''' <summary>
    ''' FwkQueryNotificationUtilのインスタンス
    ''' </summary>
    Private QueryNotification As FwkQueryNotificationUtil

    ''' <summary>
    ''' マルチユーザ入力 利用可能（True）/利用不能(False) フラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private isMultiUserEnable As Boolean = True

    ''' <summary>
    ''' 仕訳取引月セレクター情報 データオブジェクト
    ''' </summary>
    ''' <remarks></remarks>
    Private m_GetsujiSelecterData As ZaiGetsujiSelecterInfoData

    ''' <summary>
    ''' 他ユーザー使用 保持データリスト
    ''' </summary>
    ''' <remarks></remarks>
    Private m_UsedOtherUser As System.Collections.Generic.List(Of Boolean) = New List(Of Boolean)

    ''' <summary>
    ''' 他ユーザーID 保持データリスト
    ''' </summary>
    ''' <remarks></remarks>
    Private m_UsedOtherUserID As System.Collections.Generic.List(Of String) = New List(Of String)

    ''' <summary>
    ''' 確定月設定済データリスト
    ''' </summary>
    ''' <remarks></remarks>
    Private m_KakuteiTsuki As System.Collections.Generic.List(Of Boolean) = New List(Of Boolean)

    ''' <summary>
    ''' シート上にある実際のマウスのあるセルを覚えておきます
    ''' </summary>
    ''' <remarks></remarks>
    Private sheetTipLabel_Range As Range

    ''' <summary>
    ''' Replaced in Load by the tooltip info the tooltip manager keeps for the sheet; MouseMove sets
    ''' its title and text before showing it.
    ''' </summary>
    Private tooltipInfo As New UltraToolTipInfo

    ''' <summary>
    ''' 顧問先でも入力を可能とする、確定月(True)である顧問先使用or非使用(False)であるか。
    ''' </summary>
    ''' <remarks></remarks>
    Private isKomonsakiUseKomonsakiUser As Boolean = False

    ''' <summary>
    ''' 排他取得
    ''' </summary>
    ''' <remarks></remarks>
    Private isExclusive As Boolean


    ''' <summary>
    ''' Set when the notification connection fails in Load. Closing and FormClosed then skip all
    ''' their work, so nothing is saved and no handler is removed for a connection that was never
    ''' made.
    ''' </summary>
    Private isQueryNotificationError As Boolean = False

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しは、コンポーネント デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    ''' <summary>
    ''' Wraps m_ShiwakeKakuteiTsuki with no extra logic; Closing reads the field directly and the
    ''' rest of the form uses the property, so both reach the same object.
    ''' </summary>
    Private Property ShiwakeKakuteiTsuki() As ZaiShiwakeKakuteiTsukiData
        Get
            Return m_ShiwakeKakuteiTsuki
        End Get
        Set(ByVal value As ZaiShiwakeKakuteiTsukiData)
            m_ShiwakeKakuteiTsuki = value
        End Set
    End Property

    ''' <summary>
    ''' フォームload処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSpShiwakeKakuteiTsukiSettei_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any exception during startup shows a message and closes the form.
        Try
            ' 排他取得
            isExclusive = MyBase.IsSelfExclusive()
            ' Without the exclusive lock nothing else is loaded. Closing and FormClosed check
            ' isExclusive so they do not save or tear down for a form that never started.
            If isExclusive = False Then
                Exit Sub
            End If
            ' Read once here; it decides the extra icon width, whether the per-month lists are
            ' filled and whether the selector is updated anywhere in the form.
            isMultiUserEnable = ZaiFwUIUtil.IsMultiUserEnable

            ' Extra pixels for the row-header icon column; the non-client layout branch below adds
            ' it to the grid width and to the button positions.
            Dim AddWidth As Integer = 0
            ' 顧問先マルチユーザー利用可能の時、"使用中"アイコンを付加
            If isMultiUserEnable = True Then
                QueryNotification = New FwkQueryNotificationUtil()
                AddHandler QueryNotification.NotificationEvent, AddressOf QueryNotificationEvent
                ' Connect returning True is handled here as a failed start: a message is shown,
                ' the failure flag is set and the form is minimized and closed.
                If QueryNotification.Connect(MyBase.UserContext, MyBase.UserContext.Komonsaki.NaibuID, "Zai", 0, "ShiwakeInput") = True Then
                    UIUtil.ShowErrorMessage("マルチユーザー入力機能が正常に起動できません。e-PAPを再起動してください。", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                    isQueryNotificationError = True
                    Me.WindowState = FormWindowState.Minimized

                    CloseMe()
                    Exit Sub
                End If

                ' Fills the three per-month lists with 16 entries (indices 0 to 15), one per sheet
                ' row. UpdateGetsujiSelecter, CheckUsedOtherUser and MouseMove index them by row
                ' number.
                For intCount As Integer = 0 To 15
                    m_UsedOtherUser.Add(False)
                    m_UsedOtherUserID.Add(String.Empty)
                    m_KakuteiTsuki.Add(False)
                Next
                AddWidth = 20
            Else
                ' Without multi-user input the row headers keep only one column, so the icon
                ' column (index 1) that UpdateGetsujiSelecter writes to is not present.
                shtShiwakeKakuteiTsuki.RowHeaders.MaxColumns = 1
            End If

            Dim businessLogic As ZaiSpShiwakeKakuteiTsukiBusinessLogicGW = New ZaiSpShiwakeKakuteiTsukiBusinessLogicGW
            ' The result carries both the confirmed-month data and the distributed-control table
            ' read further down.
            Dim result As ZaiSpShiwakeKakuteiTsukiResultData = businessLogic.GetData(MyBase.UserContext)
            businessLogic = Nothing

            ' The client layout is used when the remote kind is "1" or the app runs in the cloud,
            ' and the client uses client users. It shows column 1 and the client button. Otherwise
            ' the client controls and column 1 are hidden and the grid and buttons are resized.
            If (AccessController.Instance.GetRemoteKbn(Me.UserContext) = "1" OrElse AccessController.Instance.isCloud = True) _
                AndAlso AccessController.Instance.IsKomonsakiUseKomonsakiUser(Me.UserContext, Me.UserContext.Komonsaki.KomonsakiID) = True Then
                gpbKakuteiTsuki.Visible = False
                isKomonsakiUseKomonsakiUser = True

                If AccessController.Instance.isCloud = True Then
                    Me.shtShiwakeKakuteiTsuki.ColumnHeaders(1, 0).Caption = "顧問先の確定月"
                End If
            Else
                lblRS0.Visible = False
                gpbRS.Visible = False
                btnKomonKakutei.Visible = False
                ' Example: with multi-user input the grid becomes 154 wide (134 + 20), and the two
                ' buttons move to x 268.
                dgdShiwakeKakuteiTsuki.Size = New Size(134 + AddWidth, 344)
                shtShiwakeKakuteiTsuki.ColumnHeaders.SetAllRowsHeight(20)
                shtShiwakeKakuteiTsuki.Columns(1).Hidden = True
                btnKakutei.Location = New Point(248 + AddWidth, 344)
                btnMitei.Location = New Point(248 + AddWidth, 400)
            End If

            ShiwakeKakuteiTsuki = result.ZaiShiwakeKakuteiTsukiData
            ' The copy is taken before SetData or any user edit, so Closing can compare the edited
            ' row against the state as loaded.
            backupKakuteiTsukiData = CType(result.ZaiShiwakeKakuteiTsukiData.Copy, ZaiShiwakeKakuteiTsukiData)


            ' SetData must run before the selector loop below, because that loop reads the check
            ' values it puts into the sheet.
            SetData()       ' データのセット
            ' マルチユーザー使用時の設定解除チェック
            If isMultiUserEnable = True Then
                ' Fills m_UsedOtherUser from the server before the loop below reads it.
                UpdateGetsujiSelecter()

                ' チェック済月を更新
                Dim tsukiList As List(Of Integer) = New List(Of Integer)
                ' Publishes every month not held by another user whose office cell is on, or whose
                ' client cell is on in the client layout. It also marks that month in
                ' m_KakuteiTsuki. Example: row 3 checked adds month 4 (row index + 1).
                For icount As Integer = 0 To 15
                    If m_UsedOtherUser(icount) = False Then
                        '仕訳取引月での確認、入力している顧問先であって、確定月である顧問先使用されているデータがないかを判定
                        If CInt(shtShiwakeKakuteiTsuki(0, icount).Value) = CheckON OrElse (isKomonsakiUseKomonsakiUser = True AndAlso CInt(shtShiwakeKakuteiTsuki(1, icount).Value) = CheckON) Then
                            tsukiList.Add(icount + 1)
                            m_KakuteiTsuki(icount) = True
                        End If
                    End If
                Next
                ' 取引月セレクター更新処理
                Dim commonBL As ZaiFwCommonLogicGW = New ZaiFwCommonLogicGW()
                ' Sends the list of months this form now holds to the shared month selector.
                commonBL.UpdateGetsujiSelecterData(UserContext, tsukiList)
            End If

            tooltipInfo = UltraToolTipManager1.GetUltraToolTip(shtShiwakeKakuteiTsuki)

            ' mainInput becomes True when any distributed-control row has both MainInputKbn and
            ' SubInputKbn equal to 0. IsBunsanInput then blocks every change.
            Dim drBunsanControl() As DataRow = result.ZaiBunsanControlData.M_ZaiBunsanControl.Select("MainInputKbn = 0 AND SubInputKbn = 0")
            If drBunsanControl.Length <> 0 Then
                mainInput = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳確定月設定を起動するときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand)
            CloseMe()
        End Try
    End Sub

    ''' <summary>
    ''' closing処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSpShiwakeKakuteiTsukiSettei_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            ' Skips saving when the form never took the lock or failed to connect notifications.
            If isExclusive = False OrElse isQueryNotificationError = True Then
                Return
            End If

            ' Copies the sheet check values into the working row, so the comparison below sees the
            ' user's edits.
            GetData() 'データの取得

            Dim changeCheck As Boolean = False
            ' Compares each non-byte-array column of row 0 with the backup and stops at the first
            ' difference. Byte-array columns are skipped because Equals on arrays compares
            ' references, so they would always count as changed.
            For Each col As DataColumn In backupKakuteiTsukiData.M_ZaiShiwakeKakuteiTsuki.Columns
                If col.DataType IsNot GetType(Byte()) AndAlso Not backupKakuteiTsukiData.M_ZaiShiwakeKakuteiTsuki(0)(col.ColumnName).Equals(m_ShiwakeKakuteiTsuki.M_ZaiShiwakeKakuteiTsuki(0)(col.ColumnName)) Then
                    changeCheck = True
                    Exit For
                End If
            Next

            If changeCheck = True Then
                Dim resultData As ZaiSpShiwakeKakuteiTsukiResultData = New ZaiSpShiwakeKakuteiTsukiResultData
                resultData.ZaiShiwakeKakuteiTsukiData = ShiwakeKakuteiTsuki
                Dim businessLogic As ZaiSpShiwakeKakuteiTsukiBusinessLogicGW = New ZaiSpShiwakeKakuteiTsukiBusinessLogicGW
                ' Saves the whole working data set only when a column changed; closing without
                ' edits writes nothing.
                businessLogic.SetData(MyBase.UserContext, resultData)
                businessLogic = Nothing

                If isMultiUserEnable = True Then
                    Dim commonBL As ZaiFwCommonLogicGW = New ZaiFwCommonLogicGW()
                    ' In multi-user mode, also records a master update of the journal status after
                    ' a save.
                    commonBL.SetMasterUpdate(UserContext, ZaiFwConst.UpdateMaster.ShiwakeStatus)
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳確定月設定を終了する時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Try
    End Sub

    ''' <summary>
    ''' formClosed 処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSpShiwakeKakuteiTsukiSettei_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Try
            ' 顧問先でのマルチユーザー利用可能の時
            If isMultiUserEnable = True AndAlso isExclusive = True AndAlso isQueryNotificationError = False Then
                ' 通知終了対応
                RemoveHandler QueryNotification.NotificationEvent, AddressOf QueryNotificationEvent
                QueryNotification.Disconnect()

                ' 取引月セレクター更新処理 
                Dim commonBL As ZaiFwCommonLogicGW = New ZaiFwCommonLogicGW()
                ' 閉じるときは空の値を与える
                commonBL.UpdateGetsujiSelecterData(UserContext, New List(Of Integer))
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳確定月設定を終了時処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Try
    End Sub

    ''' <summary>
    ''' セルStatus変更チェック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtShiwakeKakuteiTsuki_CellNotify(ByVal sender As Object, ByVal e As CellNotifyEventArgs) Handles shtShiwakeKakuteiTsuki.CellNotify
        Try
            ' Reacts only to a change of the active cell by the user; writes made while isSetFlg
            ' is raised, by SetData or the ChangeCheckState methods, are ignored.
            If CellNotifyEvents.ActivePositionChanged = e.Name AndAlso isSetFlg = False Then
                Dim position As GrapeCity.Win.ElTabelle.Position = shtShiwakeKakuteiTsuki.ActivePosition
                Dim index As Integer = position.Row

                ' The gates use the office cell's state: the temp-voucher check runs only when the
                ' cell is off. CheckUsedOtherUser gets isCheck True when the cell is off and False
                ' when it is on.
                Dim checkState As Integer = CInt(shtShiwakeKakuteiTsuki(0, index).Value)
                Dim chk As Boolean = IsBunsanInput()
                If chk = False AndAlso checkState = CheckOFF Then
                    chk = IsShiwakeKakuteiTsuki(New Integer() {index})
                End If
                If chk = False Then
                    chk = CheckUsedOtherUser(New Integer() {index}, If(checkState = CheckON, False, True))
                End If
                ' When any gate blocks the row, an up-arrow key action is sent to the sheet.
                ' Otherwise a down-arrow action is sent, and the client cell is synced: forced on
                ' and disabled when the office cell is on, enabled otherwise.
                If chk = True Then
                    shtShiwakeKakuteiTsuki.KeyAction(KeyAction.UpArrow)
                Else
                    shtShiwakeKakuteiTsuki.KeyAction(KeyAction.DownArrow)
                    If CInt(shtShiwakeKakuteiTsuki(0, index).Value) = CheckON Then
                        shtShiwakeKakuteiTsuki(1, index).Value = CheckON
                        shtShiwakeKakuteiTsuki(1, index).Enabled = False
                    Else
                        shtShiwakeKakuteiTsuki(1, index).Enabled = True
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳確定月設定シートCellNotify処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Try
    End Sub

    ''' <summary>
    ''' シートマウスMove処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtShiwakeKakuteiTsuki_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles shtShiwakeKakuteiTsuki.MouseMove
        Try
            ' HitTest fills tipRange with the cell under the mouse and returns which sheet area
            ' was hit.
            Dim tipRange = New Range
            'シート上にいるかチェックします
            Dim sa As SheetArea = shtShiwakeKakuteiTsuki.HitTest(New Point(e.X, e.Y), tipRange)
            'マウスがシート上でしかもセル上なら
            If sa = SheetArea.CellsDataRegion Then
                ' The tooltip is rebuilt only when the mouse enters a different cell. A row held
                ' by another user, hovered in column 1, shows that user's ID at the cell's
                ' top-left corner in screen coordinates.
                If Not tipRange.ToString.Equals(sheetTipLabel_Range.ToString()) Then
                    If tipRange.Position.Column = 1 Then
                        If m_UsedOtherUser(tipRange.Position.Row) = True Then
                            UltraToolTipManager1.HideToolTip()
                            tooltipInfo.ToolTipTitle = "使用ユーザ"
                            tooltipInfo.ToolTipText = m_UsedOtherUserID(tipRange.Position.Row)
                            UltraToolTipManager1.ShowToolTip(shtShiwakeKakuteiTsuki, shtShiwakeKakuteiTsuki.PointToScreen(shtShiwakeKakuteiTsuki.RangeToRectangle(tipRange, SheetRegion.CellsArea).Location))
                            sheetTipLabel_Range = tipRange
                            Return
                        End If
                    End If
                End If

                ' Any other cell move hides an open tooltip and remembers the new cell; leaving
                ' the cell area always hides it. Exceptions in this handler are discarded without
                ' a message.
                If Not tipRange.ToString.Equals(sheetTipLabel_Range.ToString()) Then
                    UltraToolTipManager1.HideToolTip()
                End If
                sheetTipLabel_Range = tipRange
                Return
            End If

            UltraToolTipManager1.HideToolTip()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' 顧問先確定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnKomonKakutei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKomonKakutei.Click
        Try
            ' Gates run in order and stop at the first block: distributed input, temp vouchers,
            ' then other-user use. Only the client column is set on.
            Dim index As Integer() = GetSelectedIndex()
            Dim chk As Boolean = IsBunsanInput()
            If chk = False Then
                chk = IsShiwakeKakuteiTsuki(index)
                If chk = False Then
                    chk = CheckUsedOtherUser(index, True)
                End If
            End If
            If chk = False Then
                ' 顧問先にチェック
                KomonKakuteiChangeCheckState(index, CheckON)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確定ボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Try
    End Sub

    ''' <summary>
    ''' 確定処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnKakutei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKakutei.Click
        Try
            ' Same gate order as the client button, but the office column is set first.
            ' KomonKakuteiChangeCheckState then sets the client cell on and, since the office cell
            ' is on, disables it.
            Dim index As Integer() = GetSelectedIndex()
            Dim chk As Boolean = IsBunsanInput()
            If chk = False Then
                chk = IsShiwakeKakuteiTsuki(index)
                If chk = False Then
                    chk = CheckUsedOtherUser(index, True)
                End If
            End If
            If chk = False Then
                ' 事務所と顧問先の両方にチェック
                ChangeCheckState(index, CheckON)
                KomonKakuteiChangeCheckState(index, CheckON)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確定ボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Try
    End Sub

    ''' <summary>
    ''' 未確定処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnMitei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMitei.Click
        Try
            ' Unchecking passes only the distributed-input gate; temp vouchers and other-user use
            ' are not checked, and the selector is not updated here.
            Dim chk As Boolean = IsBunsanInput()
            If chk = False Then
                Dim index As Integer() = GetSelectedIndex()
                ChangeCheckState(index, CheckOFF)
                KomonKakuteiChangeCheckState(index, CheckOFF)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("未定ボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Try
    End Sub

    ''' <summary>
    ''' 確認ボタン押下処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnBaseAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        Try

            ' Closing the form runs the Closing handler, which is where changes are saved.
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンが押された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Try
    End Sub

    ''' <summary>
    ''' F10(決定)キー押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            ' F10 only moves focus to the confirm button; the user still has to press it.
            btnBaseAffirmation.Focus()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10(確認へ)押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Try
    End Sub

    ''' <summary>
    ''' F12(終了)キー押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12(終了)押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Try
    End Sub

    ''' <summary>
    ''' SF12(全終了)キー押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            ' Closes every form through the form controller, so this form's Closing save runs as
            ' part of that.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12(全終了)押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Try
    End Sub

#Region "QueryNotificationイベント"
    ''' <summary>
    ''' 通知情報イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub QueryNotificationEvent(sender As Object, e As QueryNotificationEventArgs)
        Try
            ' 仕訳取引月における入力状況を更新する(感知元:自身)
            If e.Identifier = "ShiwakeInput" AndAlso e.Paramater1 = "GetsujiSelecter" Then
                UpdateGetsujiSelecter()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("通知情報イベント時処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Try
    End Sub
#End Region

#Region "privateメソッド"

    ''' <summary>
    ''' データのセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData()
        ' Resets the sheet cells before filling them; the selector loop in Load depends on the
        ' values set here.
        shtShiwakeKakuteiTsuki.Controller.IsCellMoveOnTab = True
        shtShiwakeKakuteiTsuki.Controller.InitCell()

        Dim checkColName As String
        Dim checkKomonsakiColName As String

        Dim dateFromList As Date() = New Date(15) {}
        Dim dateToList As Date() = New Date(15) {}
        Dim tsuki As String
        Dim tsukiList As New ZaiFwTsukisuCalcLogicGW
        ' Returns one month row per position; row i of the month data fills sheet row i.
        Dim tsukiData As CZaiTsukisuData = tsukiList.GetTsukiInfo(MyBase.UserContext, 1)
        tsukiList = Nothing
        Dim shiwakeKakuteiTsukiDataRow As ZaiShiwakeKakuteiTsukiData.M_ZaiShiwakeKakuteiTsukiRow = ShiwakeKakuteiTsuki.M_ZaiShiwakeKakuteiTsuki(0)
        ' Raised for the whole fill so CellNotify ignores these writes.
        isSetFlg = True
        For i = 0 To tsukiData.C_ZaiTsukisu.Count - 1
            Dim tsukiRow As CZaiTsukisuData.C_ZaiTsukisuRow = tsukiData.C_ZaiTsukisu(i)
            ' A row is usable only when the month is valid and allows journal input. topRowIndex
            ' and bottomRowIndex end up as the first and last usable rows, which ProcessDialogKey
            ' uses for Tab moves.
            If tsukiRow.YukoKbn = True AndAlso tsukiRow.ShiwakeInputUmu = True Then
                If topRowIndex = -1 Then
                    topRowIndex = i
                End If
                If bottomRowIndex < i Then
                    bottomRowIndex = i
                End If

                ' Only usable rows get a date range; the others keep the default Date in the
                ' arrays passed to the temp-voucher count.
                dateFromList(i) = tsukiRow.KikanFrom
                dateToList(i) = tsukiRow.KikanTo

                If tsukiRow.Tsuki = KessanTsuki Then
                    shtShiwakeKakuteiTsuki.RowHeaders(0, i).Caption = LabelKessan
                Else
                    ' Months below 10 get two leading spaces so labels line up. A KiKbn of 0 adds
                    ' the "翌" prefix. Example: month 4 with KiKbn 0 gives "翌  4月".
                    If tsukiRow.Tsuki < 10 Then
                        tsuki = String.Format("  {0}", tsukiRow.Tsuki)
                    Else
                        tsuki = tsukiRow.Tsuki.ToString()
                    End If
                    If tsukiRow.KiKbn = 0 Then
                        shtShiwakeKakuteiTsuki.RowHeaders(0, i).Caption = String.Format("翌{0}月", tsuki)
                    Else
                        shtShiwakeKakuteiTsuki.RowHeaders(0, i).Caption = String.Format("{0}月", tsuki)
                    End If
                End If

                ' KiKbn 1 maps SortNumber directly, such as KakuteiTsukiKbn5. Other rows use the
                ' Yoku columns offset by 13. Example: SortNumber 15 gives KakuteiTsukiKbnYoku2.
                If tsukiData.C_ZaiTsukisu(i).KiKbn = 1 Then
                    checkColName = String.Format("KakuteiTsukiKbn{0}", tsukiData.C_ZaiTsukisu(i).SortNumber)
                    checkKomonsakiColName = String.Format("KomonsakiKakuteiTsukiKbn{0}", tsukiData.C_ZaiTsukisu(i).SortNumber)
                Else
                    checkColName = String.Format("KakuteiTsukiKbnYoku{0}", tsukiData.C_ZaiTsukisu(i).SortNumber - KessanTsuki)
                    checkKomonsakiColName = String.Format("KomonsakiKakuteiTsukiKbnYoku{0}", tsukiData.C_ZaiTsukisu(i).SortNumber - KessanTsuki)
                End If

                ' A confirmed office month sets the office cell to 1 and locks the client cell,
                ' matching the rule KomonKakuteiChangeCheckState keeps.
                If NullReplace.NBool(shiwakeKakuteiTsukiDataRow(checkColName)) = True Then
                    shtShiwakeKakuteiTsuki(0, i).Value = 1
                    shtShiwakeKakuteiTsuki(1, i).Enabled = False
                End If

                If NullReplace.NBool(shiwakeKakuteiTsukiDataRow(checkKomonsakiColName)) = True Then
                    shtShiwakeKakuteiTsuki(1, i).Value = 1
                End If
            Else
                ' Unusable rows get an empty label and both cells disabled and not activatable.
                ' GetData and GetSelectedIndex skip them because their office cell is disabled.
                shtShiwakeKakuteiTsuki.RowHeaders(0, i).Caption = String.Empty

                shtShiwakeKakuteiTsuki(0, i).Enabled = False
                shtShiwakeKakuteiTsuki(0, i).CanActivate = False

                shtShiwakeKakuteiTsuki(1, i).Enabled = False
                shtShiwakeKakuteiTsuki(1, i).CanActivate = False
            End If
        Next
        isSetFlg = False

        '仕訳伝票(仮)件数取得
        Dim bl As New ZaiSpShiwakeKakuteiTsukiBusinessLogicGW
        ' Replaces recordCnt with the per-row temp-voucher counts for the date ranges.
        ' IsShiwakeKakuteiTsuki indexes it by sheet row.
        recordCnt = bl.GetShiwakeDenpyoTemp(MyBase.UserContext, dateFromList, dateToList)
        bl = Nothing
    End Sub

    ''' <summary>
    ''' データーの取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetData()
        Dim checkColName As String
        Dim checkKomonsakiColName As String
        Dim shiwakeKakuteiTsukiDataRow As ZaiShiwakeKakuteiTsukiData.M_ZaiShiwakeKakuteiTsukiRow = ShiwakeKakuteiTsuki.M_ZaiShiwakeKakuteiTsuki(0)
        Dim tsuki As Integer = 0

        ' The month number comes from the row position (row index + 1), not from SortNumber. Rows
        ' 1 to 13 map to KakuteiTsukiKbn1..13 and later rows to Yoku columns. Example: row index
        ' 14 gives month 15 and KakuteiTsukiKbnYoku2.
        For cnt As Integer = 0 To shtShiwakeKakuteiTsuki.MaxRows - 1
            tsuki = tsuki + 1
            If tsuki <= 13 Then
                checkColName = String.Format("KakuteiTsukiKbn{0}", tsuki)
                checkKomonsakiColName = String.Format("KomonsakiKakuteiTsukiKbn{0}", tsuki)
            Else
                checkColName = String.Format("KakuteiTsukiKbnYoku{0}", tsuki - KessanTsuki)
                checkKomonsakiColName = String.Format("KomonsakiKakuteiTsukiKbnYoku{0}", tsuki - KessanTsuki)
            End If

            ' Only rows with an enabled office cell are written, so unusable rows keep the values
            ' loaded from the data set.
            If shtShiwakeKakuteiTsuki(0, cnt).Enabled = True Then
                If CInt(shtShiwakeKakuteiTsuki(0, cnt).Value) = CheckON Then
                    shiwakeKakuteiTsukiDataRow(checkColName) = True
                Else
                    shiwakeKakuteiTsukiDataRow(checkColName) = False
                End If

                If CInt(shtShiwakeKakuteiTsuki(1, cnt).Value) = CheckON Then
                    shiwakeKakuteiTsukiDataRow(checkKomonsakiColName) = True
                Else
                    shiwakeKakuteiTsukiDataRow(checkKomonsakiColName) = False
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' チェック状態の変更
    ''' </summary>
    ''' <param name="index">行index</param>
    ''' <param name="checkState">チェック値</param>
    ''' <remarks></remarks>
    Private Sub ChangeCheckState(ByVal index As Integer(), ByVal checkState As Integer)
        ' Raised around the writes so CellNotify does not run its gates on these programmatic
        ' changes.
        isSetFlg = True
        For Each i As Integer In index
            shtShiwakeKakuteiTsuki(0, i).Value = checkState
        Next
        isSetFlg = False
    End Sub

    ''' <summary>
    ''' チェック状態の変更
    ''' </summary>
    ''' <param name="index">行index</param>
    ''' <param name="checkState">チェック値</param>
    ''' <remarks></remarks>
    Private Sub KomonKakuteiChangeCheckState(ByVal index As Integer(), ByVal checkState As Integer)
        ' Keeps the rule that a client cell is disabled whenever its office cell is on. Callers
        ' that change both columns must set the office column first.
        isSetFlg = True
        For Each i As Integer In index
            shtShiwakeKakuteiTsuki(1, i).Value = checkState
            If CInt(shtShiwakeKakuteiTsuki(0, i).Value) = CheckON Then
                shtShiwakeKakuteiTsuki(1, i).Enabled = False
            Else
                shtShiwakeKakuteiTsuki(1, i).Enabled = True
            End If
        Next
        isSetFlg = False
    End Sub

    ''' <summary>
    ''' 選択されている行のIndexを取得する
    ''' </summary>
    ''' <returns>選択されている行index</returns>
    ''' <remarks></remarks>
    Private Function GetSelectedIndex() As Integer()
        ' Rows from all selected blocks are gathered, skipping rows with a disabled office cell
        ' and duplicates. Example: blocks over rows 2–4 and 3–5 give {2, 3, 4, 5}. With no usable
        ' row selected the array is empty, and callers change nothing.
        Dim selectedIndex As ArrayList = New ArrayList

        Dim resultRanges As Range() = shtShiwakeKakuteiTsuki.GetBlocks(BlocksType.SelectedCells)

        For Each resultRange As Range In resultRanges
            For rowCnt As Integer = 0 To resultRange.RowCount - 1
                If shtShiwakeKakuteiTsuki(0, resultRange.TopRow + rowCnt).Enabled = True AndAlso selectedIndex.Contains(resultRange.TopRow + rowCnt) = False Then
                    selectedIndex.Add(resultRange.TopRow + rowCnt)
                End If
            Next

        Next
        ' Sorted ascending so callers handle rows, and any first-found message, in row order.
        selectedIndex.Sort()

        Return CType(selectedIndex.ToArray(GetType(Integer)), Integer())
    End Function

    ''' <summary>
    ''' 分散処理チェック
    ''' </summary>
    ''' <returns>True:分散管理主会社 False:違う</returns>
    ''' <remarks></remarks>
    Private Function IsBunsanInput() As Boolean
        ' Shows the distributed-processing message on every call that blocks, so each blocked
        ' action gives feedback.
        Dim ret As Boolean = False

        If mainInput = True Then
            ret = True
            UIUtil.ShowMessage(MyBase.UserContext, BunsanChu)
        End If

        Return ret
    End Function

    ''' <summary>
    ''' 仕訳取引月入力チェック
    ''' </summary>
    ''' <param name="index">行indexの配列</param>
    ''' <returns>True:仮仕訳伝票を入力済 False:仮仕訳伝票未入力</returns>
    ''' <remarks></remarks>
    Private Function IsShiwakeKakuteiTsuki(ByVal index As Integer()) As Boolean
        ' Stops at the first selected row with a positive temp-voucher count and shows the same
        ' message as IsBunsanInput.
        Dim flg As Boolean = False
        For Each ind In index
            If 0 < recordCnt(ind) Then
                ' エラーメッセージ表示
                flg = True
                UIUtil.ShowMessage(MyBase.UserContext, BunsanChu)
                Exit For
            End If
        Next

        Return flg
    End Function


    ''' <summary>
    ''' 他ユーザー使用チェック
    ''' </summary>
    ''' <returns>True 他ユーザー使用時：False 他ユーザー未使用時</returns>
    ''' <remarks></remarks>
    Private Function CheckUsedOtherUser(ByVal index As Integer(), ByVal isCheck As Boolean) As Boolean
        ' マルチユーザー利用可能の時のみ以下の処理を実行
        If isMultiUserEnable = True Then
            ' 更新処理結果
            Dim returnCode As Integer
            ' チェック済月を更新
            Dim tsukiList As List(Of Integer) = New List(Of Integer)

            ' チェックしようとしている場合、チェック可能かどうか
            If isCheck = True Then
                ' チェックしようとしている月が使用中ならエラー
                For Each ind In index
                    ' When checking, a month held by another user blocks the whole request unless
                    ' this form already holds it, and the selector is left unchanged. Otherwise
                    ' each selected month (row + 1) goes into the list to publish.
                    If m_UsedOtherUser(ind) = True AndAlso m_KakuteiTsuki(ind) = False Then
                        UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_SubInputting")
                        Return True
                    Else
                        ' 作成するリスト内に保持
                        tsukiList.Add(ind + 1)
                    End If
                Next
            End If

            '使用中でなく、チェック済の月に追加
            For count As Integer = 0 To 15
                ' チェックしようとしている行は除く
                If tsukiList.Contains(count + 1) = False AndAlso m_UsedOtherUser(count) = False Then
                    ' All other months not held by another user are kept if already published,
                    ' office-checked, or client-checked in the client layout. Example: checking
                    ' row 5 starts the list with 6 and then adds the rest.
                    If m_KakuteiTsuki(count) = True OrElse CInt(shtShiwakeKakuteiTsuki(0, count).Value) = CheckON Then
                        tsukiList.Add(count + 1)
                    Else
                        '仕訳取引月での確認、入力している顧問先であって、確定月である顧問先使用されているデータがないかを判定
                        If isKomonsakiUseKomonsakiUser = True AndAlso CInt(shtShiwakeKakuteiTsuki(1, count).Value) = CheckON Then
                            tsukiList.Add(count + 1)
                        End If
                    End If
                End If
            Next

            ' 取引月セレクター更新処理 
            Dim commonBL As ZaiFwCommonLogicGW = New ZaiFwCommonLogicGW()
            ' Sends the full list this form wants to hold, not only the new months.
            returnCode = commonBL.UpdateGetsujiSelecterData(UserContext, tsukiList)

            ' 更新時に別ユーザーが当該月を利用中フラグを立てていた場合エラー
            If returnCode = 1 Then
                ' A return code of 1 means another user took one of the months during the update;
                ' the change is refused with a message.
                UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_OccupyShiwakeTsuki")
                Return True
            End If
        End If

        ' Also returned when multi-user input is off, so the check never blocks in that mode.
        Return False

    End Function

    ''' <summary>
    ''' チェック情報更新
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub UpdateGetsujiSelecter()
        ' 取引月セレクター情報Data取得処理
        Dim CommonBL As ZaiFwCommonLogicGW = New ZaiFwCommonLogicGW()
        ' Reads the current holders of each month from the server; runs in Load and on each
        ' selector notification.
        m_GetsujiSelecterData = CommonBL.GetGetsujiSelecterData(UserContext)

        ' 保持Listの初期化
        For Tsukisu As Integer = 1 To 16
            ' Local copy of the loop variable, used in the query below.
            Dim cellTsukisu = Tsukisu
            Dim getsujiSelecterInfoRow As ZaiGetsujiSelecterInfoData.T_ZaiGetsujiSelecterInfoRow = _
                            (From row As ZaiGetsujiSelecterInfoData.T_ZaiGetsujiSelecterInfoRow In m_GetsujiSelecterData.T_ZaiGetsujiSelecterInfo _
                            Where row.Tsukisu = cellTsukisu).FirstOrDefault()
            ' A month with no holder, or held by the current user, counts as free and shows no
            ' icon. A month held by anyone else gets image 0 and keeps that user's ID for the
            ' tooltip.
            If getsujiSelecterInfoRow Is Nothing _
                OrElse getsujiSelecterInfoRow.UserID = MyBase.UserContext.User.UserID Then
                Me.shtShiwakeKakuteiTsuki.RowHeaders(1, Tsukisu - 1).Image = Nothing
                m_UsedOtherUser(Tsukisu - 1) = False
                m_UsedOtherUserID(Tsukisu - 1) = String.Empty
            Else
                Me.shtShiwakeKakuteiTsuki.RowHeaders(1, Tsukisu - 1).Image = ImageList1.Images(0)
                m_UsedOtherUser(Tsukisu - 1) = True
                m_UsedOtherUserID(Tsukisu - 1) = getsujiSelecterInfoRow.UserID
            End If
        Next
    End Sub

    ''' <summary>
    ''' キー操作イベントの処理を行う
    ''' </summary>
    ''' <param name="keyData">押されたキー</param>
    ''' <returns>True:イベント処理実行/False:イベント処理未実行</returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean

        ' Arrow keys are swallowed before the base handler, so they do not move focus between
        ' controls.
        Select Case keyData
            Case Keys.Up, Keys.Down, Keys.Left, Keys.Right
                Return True
        End Select

        Dim ret As Boolean = False
        ' Tab from the confirm button wraps to the office cell of the first usable row.
        If Me.ActiveControl.Name.Equals(btnBaseAffirmation.Name) = True AndAlso keyData = Keys.Tab Then
            shtShiwakeKakuteiTsuki.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, topRowIndex)
            shtShiwakeKakuteiTsuki.Focus()
            ret = True
        End If

        ' Shift+Tab or Shift+Enter from the confirm-month button goes to the office cell of the
        ' last usable row.
        If AccessController.Instance.GetRemoteKbn(Me.UserContext) <> "1" AndAlso AccessController.Instance.isCloud() <> True Then
            If Me.ActiveControl.Name.Equals(btnKakutei.Name) = True AndAlso _
                (keyData = (Keys.Shift Or Keys.Tab) OrElse keyData = (Keys.Shift Or Keys.Enter)) Then
                shtShiwakeKakuteiTsuki.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, bottomRowIndex)
                shtShiwakeKakuteiTsuki.Focus()
                ret = True
            End If
        Else
            ' From the client button, Shift+Tab goes to the last usable row: its client cell when
            ' enabled, otherwise its office cell.
            If Me.ActiveControl.Name.Equals(btnKomonKakutei.Name) = True Then
                If keyData = (Keys.Shift Or Keys.Tab) OrElse keyData = (Keys.Shift Or Keys.Enter) Then
                    If shtShiwakeKakuteiTsuki(1, bottomRowIndex).Enabled = False Then
                        shtShiwakeKakuteiTsuki.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, bottomRowIndex)
                        shtShiwakeKakuteiTsuki.Focus()
                    Else
                        shtShiwakeKakuteiTsuki.ActivePosition = New GrapeCity.Win.ElTabelle.Position(1, bottomRowIndex)
                        shtShiwakeKakuteiTsuki.Focus()
                    End If
                    ret = True
                End If
            End If

            If Me.ActiveControl.Name.Equals(btnKakutei.Name) = True Then
                If keyData = (Keys.Shift Or Keys.Tab) OrElse keyData = (Keys.Shift Or Keys.Enter) Then
                    ' From the confirm-month button, Shift+Tab goes to the client button when
                    ' visible, otherwise to the office cell of the last usable row.
                    If btnKomonKakutei.Visible = False Then
                        shtShiwakeKakuteiTsuki.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, bottomRowIndex)
                        shtShiwakeKakuteiTsuki.Focus()
                    Else
                        btnKomonKakutei.Focus()
                    End If
                    ret = True
                End If
            End If
        End If

        ' Keys not handled above go to the base dialog-key handling.
        Return ret OrElse MyBase.ProcessDialogKey(keyData)
    End Function

#End Region
End Class
