' Lets the user edit the per-report settings of one item row and hands the chosen name settings
' back to the caller. On Load it fetches the settings through the gateway, keyed by ChohyoNumber,
' HyoKbn and GyoRenban, and adds a default order row when none comes back. It then calls
' ChohyoBetsuEnabledSettei to enable, disable or hide control groups for that report number and
' sheet kind, and calls ChohyoSettei. While the user edits, the option-change and Validated
' handlers rebuild the txtKamokuName preview through ChohyoNameSettei. On Closing it checks the
' required name boxes, calls ChohyoOrderSave, sends the data with SetData and copies row 0's name
' values into NameKbn, ShiteiNamePlus and NameKakkoKbn. The caller must set ChohyoNumber, HyoKbn,
' GyoRenban, InyoKamokuKbn and InyoKamokuName before the form loads, because Load and every Select
' Case read them.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway
Imports GrapeCity.Win.Input

''' <summary>
''' 計算書詳細設定画面クラス
''' </summary>
''' <remarks></remarks>
Partial Public Class frmZaiSpShosaiSettei
    Inherits frmZaiFwFormBase

#Region " 宣言部 "

#End Region

#Region " コントロール "

#End Region

#Region " プロパティなど"

    ''' <summary>
    ''' 詳細設定データ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ShosaiSetteiData() As ZaiSpShosaiSetteiResultData
        Get
            ' Load replaces this value with the gateway result, so anything assigned before the
            ' form is shown is overwritten.
            Return m_ShosaiSetteiData
        End Get
        Set(ByVal value As ZaiSpShosaiSetteiResultData)
            m_ShosaiSetteiData = value
        End Set
    End Property

    ''' <summary>
    ''' 帳票別項目順序データ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ZaiChohyoOrder() As ZaiChohyoOrderData
        Get
            ' Load sets this to the order table inside ShosaiSetteiData, so both properties point
            ' at the same rows from then on.
            Return m_ZaiChohyoOrder
        End Get
        Set(ByVal value As ZaiChohyoOrderData)
            m_ZaiChohyoOrder = value
        End Set
    End Property

    ''' <summary>
    ''' 更新有無状態
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property HasUpdate() As Boolean
        Get
            Return m_HasUpdate
        End Get
        Set(ByVal value As Boolean)
            m_HasUpdate = value
        End Set
    End Property

    ''' <summary>
    ''' 帳票番号
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ChohyoNumber() As Integer
        Get
            ' Every Select Case in this form branches on this number, so it must be set before
            ' Load runs.
            Return m_ChohyoNumber
        End Get
        Set(ByVal value As Integer)
            m_ChohyoNumber = value
        End Set
    End Property

    ''' <summary>
    ''' 票区分
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property HyoKbn() As Integer
        Get
            ' Read only for reports 7 and 8, where sheet kinds 1 to 6 change which groups and
            ' options are available.
            Return m_HyoKbn
        End Get
        Set(ByVal value As Integer)
            m_HyoKbn = value
        End Set
    End Property

    ''' <summary>
    ''' 行連番
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property GyoRenban() As Integer
        Get
            ' Passed to GetData as the row key and stored as Renban on a default order row created
            ' in Load.
            Return m_GyoRenban
        End Get
        Set(ByVal value As Integer)
            m_GyoRenban = value
        End Set
    End Property

    ''' <summary>
    ''' 引用項目区分
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property InyoKamokuKbn As Integer
        Get
            ' A value of 1 disables the sign group for reports 2, 3, 4 and 10 to 14, and the code
            ' output group for reports 1 to 6 and 13.
            Return m_InyoKamokuKbn
        End Get
        Set(value As Integer)
            m_InyoKamokuKbn = value
        End Set
    End Property

    ''' <summary>
    ''' 引用項目名
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property InyoKamokuName As String
        Get
            ' Used as the preview source when optNameKbn0 is checked, in place of any typed name.
            Return m_InyoKamokuName
        End Get
        Set(value As String)
            m_InyoKamokuName = value
        End Set
    End Property

    ''' <summary>
    ''' 名称区分
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property NameKbn As String
        Get
            ' Output value, filled on Closing from row 0 of the order table.
            Return m_NameKbn
        End Get
        Set(value As String)
            m_NameKbn = value
        End Set
    End Property

    ''' <summary>
    ''' 指定名称＋
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ShiteiNamePlus() As String
        Get
            ' Output value filled on Closing; the column it is read from depends on ChohyoNumber.
            Return m_ShiteiNamePlus
        End Get
        Set(ByVal value As String)
            m_ShiteiNamePlus = value
        End Set
    End Property

    ''' <summary>
    ''' 名称括弧区分
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property NameKakkoKbn As String
        Get
            ' Output value, filled on Closing from row 0 of the order table.
            Return m_NameKakkoKbn
        End Get
        Set(value As String)
            m_NameKakkoKbn = value
        End Set
    End Property

#End Region

#Region " フォーム及びコンポーネント初期処理 "

    ''' <summary>
    ''' 画面ロード
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSpShosaiSettei_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any failure during loading is only reported; the form still opens with whatever state
        ' was set before the exception.
        Try
            ' データの取得
            Dim logic As New ZaiSpShosaiSetteiBusinessLogicGW

            ' Replaces the whole settings object, including its order table, with the data stored
            ' for this report, sheet kind and row serial.
            m_ShosaiSetteiData = logic.GetData(Me.UserContext, ChohyoNumber, HyoKbn, GyoRenban)

            ' 帳票別項目順序データを保持
            m_ZaiChohyoOrder = ShosaiSetteiData.ZaiChohyoOrder

            logic = Nothing

            ' An empty order table gets one default row here, because Closing reads
            ' M_ZaiChohyoOrder(0) unconditionally.
            If ZaiChohyoOrder.M_ZaiChohyoOrder.Count = 0 Then

                Dim chohyoOrderRow As ZaiChohyoOrderData.M_ZaiChohyoOrderRow
                ' The new row is keyed the same way GetData was called, plus the office and client
                ' internal IDs and the current user as the last updater.
                chohyoOrderRow = ZaiChohyoOrder.M_ZaiChohyoOrder.NewM_ZaiChohyoOrderRow()

                chohyoOrderRow.JimushoID = UserContext.JimushoID
                chohyoOrderRow.NaibuID = UserContext.Komonsaki.NaibuID
                chohyoOrderRow.ChohyoNumber = ChohyoNumber
                chohyoOrderRow.HyoKbn = HyoKbn
                chohyoOrderRow.Renban = GyoRenban
                chohyoOrderRow.LastUpdateUserID = UserContext.User.UserID

                ' The row must be added to the table for Closing to find it at index 0.
                ZaiChohyoOrder.M_ZaiChohyoOrder.AddM_ZaiChohyoOrderRow(chohyoOrderRow)

                ' Marks the data as changed even though the user has not edited anything yet,
                ' since the row exists only in memory.
                ShosaiSetteiData.HasUpdateData = True

            End If

            ' 帳票別項目の使用可否設定
            ChohyoBetsuEnabledSettei()

            '帳票設定
            ChohyoSettei()

        Catch ex As Exception
            ' 例外ログ出力＆メッセージ表示
            UIUtil.ShowErrorMessage("詳細設定画面の初期処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 終了処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSpShosaiSettei_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        ' Validation, saving and reading back all run inside one Try. An exception shows a message
        ' without setting e.Cancel, so the form still closes and the output properties may keep
        ' their earlier values.
        Try
            ' 前回入力時点のエラー状態をクリアする
            txtShiteiNameP.ClearError()
            ' Error marks from an earlier failed close are cleared first, so only the box found
            ' blank on this attempt is flagged.
            txtShiteiNameM.ClearError()
            txtShiteiHyojiNameH.ClearError()
            txtShiteiHyojiNameP.ClearError()
            txtShiteiHyojiNameM.ClearError()

            ' Declared here but created only after validation passes, so a cancelled close never
            ' touches the gateway.
            Dim logic As ZaiSpShosaiSetteiBusinessLogicGW
            ' Reports 7, 8 and 9 use the plus and minus name boxes. All other reports use the
            ' three display-name boxes.
            Select Case ChohyoNumber
                ' 帳票番号が7、8、9の場合
                Case 7, 8, 9
                    ' 名称区分の使用可否チェック
                    If Me.gpbNameKbn.Enabled Then
                        '「上部」選択時は、「指定名称」および「指定名称」、「括弧」は必須項目
                        If Me.optNameKbn1.Checked Then
                            ' 指定名称＋、又は指定名称-が入力されていない場合
                            If Me.txtShiteiNameP.Text.Equals(String.Empty) OrElse
                                Me.txtShiteiNameM.Text.Equals(String.Empty) Then

                                ' Only the first enabled empty box is focused and flagged, plus
                                ' before minus. The message and the cancel below still happen when
                                ' either box is empty, even if that box is disabled and nothing
                                ' can be flagged.
                                If Me.txtShiteiNameP.Enabled AndAlso
                                    Me.txtShiteiNameP.Text.Equals(String.Empty) Then
                                    ' 指定名称＋が入力されていない場合
                                    Me.txtShiteiNameP.Focus()
                                    ' SetError marks the box so the user sees which field blocked
                                    ' the close. The next Closing clears the mark again.
                                    Me.txtShiteiNameP.SetError()
                                ElseIf Me.txtShiteiNameM.Enabled AndAlso
                                    Me.txtShiteiNameM.Text.Equals(String.Empty) Then
                                    ' 指定名称-が入力されていない場合
                                    Me.txtShiteiNameM.Focus()
                                    ' Reached only when the plus box is filled or disabled and the
                                    ' minus box is enabled and empty.
                                    Me.txtShiteiNameM.SetError()
                                End If
                                ' エラーメッセージを表示してクローズを中止
                                UIUtil.ShowMessage(UserContext, "Zai_Err_EntryBlank", "", "", "", "", "", "")
                                ' Cancelling keeps the form open. The Return skips ChohyoOrderSave
                                ' and SetData, so nothing is written.
                                e.Cancel = True
                                Return
                            End If
                        End If
                    End If
                ' Here a blank box blocks closing only if it is enabled. For example, report 5
                ' disables the standard box, so an empty standard box with filled plus and minus
                ' boxes sets no flag, and the close goes on to save.
                Case Else
                    ' 名称区分の使用可否チェック
                    If Me.gpbNameKbn.Enabled Then
                        '「上部」選択時は、「指定名称（標準）」、「指定名称（正）」、「指定名称（負）」は必須項目
                        If Me.optNameKbn1.Checked Then
                            ' 何れかが入力されていない場合
                            If Me.txtShiteiHyojiNameH.Text.Equals(String.Empty) OrElse
                                Me.txtShiteiHyojiNameP.Text.Equals(String.Empty) OrElse
                                Me.txtShiteiHyojiNameM.Text.Equals(String.Empty) Then

                                ' フラグ初期化
                                Dim isBlank As Boolean = False

                                '指定名称（標準）、（正）、（負）を「優先度」順に左から右、上から下の項目に必須チェック
                                '指定名称（標準）、（正）、（負）の何れかが入力されていない場合
                                If Me.txtShiteiHyojiNameH.Enabled AndAlso
                                    Me.txtShiteiHyojiNameH.Text.Equals(String.Empty) Then
                                    ' 指定名称（標準）が入力されていない場合
                                    Me.txtShiteiHyojiNameH.Focus()
                                    ' The checks run in priority order: standard, then plus, then
                                    ' minus. Only the first enabled empty box gets focus and the
                                    ' error mark.
                                    Me.txtShiteiHyojiNameH.SetError()
                                    ' This flag, not the outer emptiness test, decides whether the
                                    ' close is cancelled.
                                    isBlank = True
                                ElseIf Me.txtShiteiHyojiNameP.Enabled AndAlso
                                        Me.txtShiteiHyojiNameP.Text.Equals(String.Empty) Then
                                    ' 指定名称（正）が入力されていない場合
                                    Me.txtShiteiHyojiNameP.Focus()
                                    ' Reached only when the standard box is filled or disabled.
                                    Me.txtShiteiHyojiNameP.SetError()
                                    isBlank = True
                                ElseIf Me.txtShiteiHyojiNameM.Enabled AndAlso
                                  Me.txtShiteiHyojiNameM.Text.Equals(String.Empty) Then
                                    ' 指定名称（負）が入力されていない場合
                                    Me.txtShiteiHyojiNameM.Focus()
                                    ' Reached only when both the standard and plus boxes are
                                    ' filled or disabled.
                                    Me.txtShiteiHyojiNameM.SetError()
                                    isBlank = True
                                End If

                                ' A blank that sits only in disabled boxes leaves isBlank False,
                                ' so closing goes on.
                                If isBlank Then
                                    ' This is the same blank-entry message key used by the branch
                                    ' for reports 7, 8 and 9.
                                    UIUtil.ShowMessage(UserContext, "Zai_Err_EntryBlank", "", "", "", "", "", "")
                                    e.Cancel = True
                                    Return
                                End If
                            End If
                        End If
                    End If
            End Select

            ' Runs only after every required-name check has passed, and before the data is sent
            ' with SetData.
            ChohyoOrderSave()


            ' A fresh gateway instance sends the whole ShosaiSetteiData, including the order table
            ' that Load may have extended.
            logic = New ZaiSpShosaiSetteiBusinessLogicGW
            logic.SetData(Me.UserContext, ShosaiSetteiData)
            logic = Nothing
            ' 戻り値を格納
            Me.NameKbn = ShosaiSetteiData.ZaiChohyoOrder.M_ZaiChohyoOrder(0).NameKbn
            ' 帳票番号で呼び分け
            Select Case ChohyoNumber
                '  帳票番号ごとに表示名称を返却
                Case 7, 8, 9
                    ' Reports 7, 8 and 9 return the plus name. Row 0 exists whenever Load
                    ' succeeded, because Load adds a row to an empty table.
                    Me.ShiteiNamePlus = ShosaiSetteiData.ZaiChohyoOrder.M_ZaiChohyoOrder(0).ShiteiNameP
                ' Report 11 enables only the standard display box, so its value is the one
                ' returned.
                Case 11
                    ' 指定名称（標準）
                    Me.ShiteiNamePlus = ShosaiSetteiData.ZaiChohyoOrder.M_ZaiChohyoOrder(0).ShiteiHyojiNameH
                ' For example, report 5 falls here and returns the plus display name,
                ' ShiteiHyojiNameP.
                Case Else
                    Me.ShiteiNamePlus = ShosaiSetteiData.ZaiChohyoOrder.M_ZaiChohyoOrder(0).ShiteiHyojiNameP
            End Select
            ' The bracket kind is returned the same way for every report.
            Me.NameKakkoKbn = ShosaiSetteiData.ZaiChohyoOrder.M_ZaiChohyoOrder(0).NameKakkoKbn

        Catch ex As Exception

            ' 例外ログ出力＆メッセージ表示
            UIUtil.ShowErrorMessage("詳細設定画面の終了処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

#End Region

#Region " ファンクションキー押下処理  "

    ''' <summary>
    ''' F10キー押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSpShosaiSettei_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        ' F10 only moves focus to the confirm button and does not close the form.
        Try

            Me.btnBaseAffirmation.Focus()

        Catch ex As Exception
            ' 例外ログ出力＆メッセージ表示
            UIUtil.ShowErrorMessage("詳細設定画面：F10KeyDown処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F12キー押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSpShosaiSettei_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        ' F12 takes the same CloseMe path as the confirm button.
        Try

            ' 自画面を閉じる
            Me.CloseMe()

        Catch ex As Exception
            ' 例外ログ出力＆メッセージ表示
            UIUtil.ShowErrorMessage("詳細設定画面：F12KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " ボタン押下処理 "

    ''' <summary>
    ''' 確認ボタン押下 押下処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnBaseAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        ' The confirm button and F12 both call CloseMe.
        Try

            ' 自画面を閉じる
            Me.CloseMe()

        Catch ex As Exception
            ' 例外ログ出力＆メッセージ表示
            UIUtil.ShowErrorMessage("詳細設定画面：確認ボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " コントロールCheckedChanged "

    ''' <summary>
    ''' 名称区分選択時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optNameKbn0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optNameKbn0.CheckedChanged, optNameKakkoKbn0.CheckedChanged, optNameKakkoKbn1.CheckedChanged, optNameKakkoKbn2.CheckedChanged, optNameKakkoKbn3.CheckedChanged
        ' Rebuilds the txtKamokuName preview whenever the name-kind or bracket options change. The
        ' source text depends on the name kind and the report number. The checked bracket option
        ' picks the code passed to ChohyoNameSettei: option 0 gives "0", through option 3 giving
        ' "3". If neither name-kind option is checked, the preview is left unchanged.
        If Me.optNameKbn1.Checked Then
            ' 上部を選択
            Select Case ChohyoNumber
                ' 帳票番号が7:「実質収支に関する調書」、8:「財政健全化判断比率及び資金不足比率」、9:「正味財産増減計算書」帳票の場合
                Case 7, 8, 9
                    'カーソル移動先の「指定名称」に対して、「括弧区分」、「引用項目区分」で加工し、
                    '結果を「科目名称」エディットに表示する
                    '“(”又は“（”、“〈”を入力した場合、もしくは「括弧を使用しない」を選択した場合も同様の処理を実施する
                    If Me.optNameKakkoKbn0.Checked Then
                        ' 加工を行う
                        txtKamokuName.Text = ChohyoNameSettei(txtShiteiNameP.Text, "0")
                    ElseIf Me.optNameKakkoKbn1.Checked Then
                        ' 加工を行う
                        txtKamokuName.Text = ChohyoNameSettei(txtShiteiNameP.Text, "1")
                    ElseIf Me.optNameKakkoKbn2.Checked Then
                        ' 加工を行う
                        txtKamokuName.Text = ChohyoNameSettei(txtShiteiNameP.Text, "2")
                    ElseIf Me.optNameKakkoKbn3.Checked Then
                        ' 加工を行う
                        txtKamokuName.Text = ChohyoNameSettei(txtShiteiNameP.Text, "3")
                    End If
                ' Report 11 uses the standard display name, which is the only display box its
                ' settings enable.
                Case 11
                    'カーソル移動先の「指定名称（標準）」に対して、「括弧区分」、「引用項目区分」で加工し、
                    '結果を「科目名称」エディットに表示する
                    '“(”又は“（”、“〈”を入力した場合、もしくは「括弧を使用しない」を選択した場合も同様の処理を実施する
                    If Me.optNameKakkoKbn0.Checked Then
                        ' 加工を行う
                        txtKamokuName.Text = ChohyoNameSettei(txtShiteiHyojiNameH.Text, "0")
                    ElseIf Me.optNameKakkoKbn1.Checked Then
                        ' 加工を行う
                        txtKamokuName.Text = ChohyoNameSettei(txtShiteiHyojiNameH.Text, "1")
                    ElseIf Me.optNameKakkoKbn2.Checked Then
                        ' 加工を行う
                        txtKamokuName.Text = ChohyoNameSettei(txtShiteiHyojiNameH.Text, "2")
                    ElseIf Me.optNameKakkoKbn3.Checked Then
                        ' 加工を行う
                        txtKamokuName.Text = ChohyoNameSettei(txtShiteiHyojiNameH.Text, "3")
                    End If
                ' Every other report uses the plus display name. For report 1 with bracket option
                ' 2 checked, the preview becomes ChohyoNameSettei(txtShiteiHyojiNameP.Text, "2").
                Case Else
                    ' 上記以外の帳票
                    'カーソル移動先の「指定表示名称」に対して、「括弧区分」、「引用項目区分」で加工し、
                    '結果を「科目名称」エディットに表示する
                    '“(”又は“（”、“〈”を入力した場合、もしくは「括弧を使用しない」を選択した場合も同様の処理を実施する
                    If Me.optNameKakkoKbn0.Checked Then
                        ' 加工を行う
                        txtKamokuName.Text = ChohyoNameSettei(txtShiteiHyojiNameP.Text, "0")
                    ElseIf Me.optNameKakkoKbn1.Checked Then
                        ' 加工を行う
                        txtKamokuName.Text = ChohyoNameSettei(txtShiteiHyojiNameP.Text, "1")
                    ElseIf Me.optNameKakkoKbn2.Checked Then
                        ' 加工を行う
                        txtKamokuName.Text = ChohyoNameSettei(txtShiteiHyojiNameP.Text, "2")
                    ElseIf Me.optNameKakkoKbn3.Checked Then
                        ' 加工を行う
                        txtKamokuName.Text = ChohyoNameSettei(txtShiteiHyojiNameP.Text, "3")
                    End If
            End Select

        ElseIf Me.optNameKbn0.Checked Then
            ' デフォルトから変更なし(引用科目名)
            'カーソル移動先の「引用項目名」に対して、「括弧区分」で加工し、
            '結果を「科目名称」エディットに表示します。
            '“(”又は“（”、“〈”を入力した場合、もしくは「括弧を使用しない」を選択した場合も同様の処理を実施する
            If Me.optNameKakkoKbn0.Checked Then
                ' 加工を行う
                txtKamokuName.Text = ChohyoNameSettei(InyoKamokuName, "0")
            ElseIf Me.optNameKakkoKbn1.Checked Then
                ' 加工を行う
                txtKamokuName.Text = ChohyoNameSettei(InyoKamokuName, "1")
            ElseIf Me.optNameKakkoKbn2.Checked Then
                ' 加工を行う
                txtKamokuName.Text = ChohyoNameSettei(InyoKamokuName, "2")
            ElseIf Me.optNameKakkoKbn3.Checked Then
                ' 加工を行う
                txtKamokuName.Text = ChohyoNameSettei(InyoKamokuName, "3")
            End If
        End If
    End Sub

    ''' <summary>
    ''' 廃置区分選択時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optHaichiKbn_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optHaichiKbn1.CheckedChanged, optHaichiKbn0.CheckedChanged, optHaichiKbn2.CheckedChanged

        ' デフォルトが「含める」のため、デフォルトから変更がないとき、もしくは「一体」が選択されたとき、
        ' 「名称出力位置区分」グループを非活性とする。(実際の入出力可否は詳細設定主に記載)
        If Me.optHaichiKbn1.Checked Then
            ' 一体を選択
            Me.gpbMeishoShutsuryokuIchiKbn.Enabled = False
        Else
            ' デフォルトから変更なし(含める)
            Me.gpbMeishoShutsuryokuIchiKbn.Enabled = True
        End If
    End Sub

#End Region


#Region " コントロールValidated "

    ''' <summary>
    ''' 指定名称（標準）検証処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtShiteiHyojiNameH_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles txtShiteiHyojiNameH.Validated
        ' Recomputes the preview only for report 11, the only report whose "upper" preview reads
        ' this box.
        Try

            ' The Modified check means leaving the box without typing does not rebuild the
            ' preview.
            If Not Me.txtShiteiHyojiNameH.Modified Then
                Return
            End If
            ' Reset so that a later Validated without new edits returns early.
            Me.txtShiteiHyojiNameH.Modified = False

            ' The report filter keeps this box from overwriting a preview built from another
            ' source on other reports.
            Select Case ChohyoNumber
                Case 11
                    '【名称区分】が「上部」を選択した場合
                    If Me.gpbNameKbn.Enabled AndAlso Me.optNameKbn1.Checked Then
                        '【名称出力位置区分】が「上部」を選択中の場合に表示処理実行
                        ' 【C7】科目名称エディット本体へ表示
                        If Me.optNameKakkoKbn0.Checked Then
                            ' 加工を行う
                            txtKamokuName.Text = ChohyoNameSettei(txtShiteiHyojiNameH.Text, "0")
                        ElseIf Me.optNameKakkoKbn1.Checked Then
                            ' 加工を行う
                            txtKamokuName.Text = ChohyoNameSettei(txtShiteiHyojiNameH.Text, "1")
                        ElseIf Me.optNameKakkoKbn2.Checked Then
                            ' 加工を行う
                            txtKamokuName.Text = ChohyoNameSettei(txtShiteiHyojiNameH.Text, "2")
                        ElseIf Me.optNameKakkoKbn3.Checked Then
                            ' 加工を行う
                            txtKamokuName.Text = ChohyoNameSettei(txtShiteiHyojiNameH.Text, "3")
                        End If
                    End If
            End Select


        Catch ex As Exception
            ' Errors are reported, and the preview simply keeps its previous text.
            UIUtil.ShowErrorMessage("指定名称（標準）を検証した後に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 指定名称＋検証処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtShiteiNameP_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles txtShiteiNameP.Validated
        ' Rebuilds the preview from the plus name after the user edits it, matching the source
        ' used for reports 7, 8 and 9 in the option handler.
        Try

            ' The box must have been edited since the last recompute. Otherwise nothing happens.
            If Not Me.txtShiteiNameP.Modified Then
                Return
            End If
            ' Cleared so a later Validated without new edits is a no-op.
            Me.txtShiteiNameP.Modified = False

            '【名称区分】が「上部」を選択した場合
            If Me.gpbNameKbn.Enabled AndAlso Me.optNameKbn1.Checked Then
                '【名称出力位置区分】が「上部」を選択中の場合に表示処理実行
                ' 【C7】科目名称エディット本体へ表示
                If Me.optNameKakkoKbn0.Checked Then
                    ' 加工を行う
                    txtKamokuName.Text = ChohyoNameSettei(txtShiteiNameP.Text, "0")
                ElseIf Me.optNameKakkoKbn1.Checked Then
                    ' 加工を行う
                    txtKamokuName.Text = ChohyoNameSettei(txtShiteiNameP.Text, "1")
                ElseIf Me.optNameKakkoKbn2.Checked Then
                    ' 加工を行う
                    txtKamokuName.Text = ChohyoNameSettei(txtShiteiNameP.Text, "2")
                ElseIf Me.optNameKakkoKbn3.Checked Then
                    ' 加工を行う
                    txtKamokuName.Text = ChohyoNameSettei(txtShiteiNameP.Text, "3")
                End If
            End If


        Catch ex As Exception
            ' Errors are reported, and the preview keeps its previous text.
            UIUtil.ShowErrorMessage("指定名称（正）を検証した後に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 指定表示名称（正）検証処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtShiteiHyojiNameP_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles txtShiteiHyojiNameP.Validated
        ' Rebuilds the preview from the plus display name after an edit, the source used for
        ' reports other than 7, 8, 9 and 11.
        Try

            ' Returns early when the text was not edited since the last recompute.
            If Not Me.txtShiteiHyojiNameP.Modified Then
                Return
            End If
            ' Reset so repeated validation without edits does nothing.
            Me.txtShiteiHyojiNameP.Modified = False

            '【名称区分】が「上部」を選択した場合
            If Me.gpbNameKbn.Enabled AndAlso Me.optNameKbn1.Checked Then
                '【名称出力位置区分】が「上部」を選択中の場合に表示処理実行
                ' 【C7】科目名称エディット本体へ表示
                If Me.optNameKakkoKbn0.Checked Then
                    ' 加工を行う
                    txtKamokuName.Text = ChohyoNameSettei(txtShiteiHyojiNameP.Text, "0")
                ElseIf Me.optNameKakkoKbn1.Checked Then
                    ' 加工を行う
                    txtKamokuName.Text = ChohyoNameSettei(txtShiteiHyojiNameP.Text, "1")
                ElseIf Me.optNameKakkoKbn2.Checked Then
                    ' 加工を行う
                    txtKamokuName.Text = ChohyoNameSettei(txtShiteiHyojiNameP.Text, "2")
                ElseIf Me.optNameKakkoKbn3.Checked Then
                    ' 加工を行う
                    txtKamokuName.Text = ChohyoNameSettei(txtShiteiHyojiNameP.Text, "3")
                End If
            End If


        Catch ex As Exception
            ' Errors are reported, and the preview keeps its previous text.
            UIUtil.ShowErrorMessage("指定名称（正）表示名称を検証した後に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " フォーム内部処理 "

    ''' <summary>
    ''' 帳票別項目の使用可否設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ChohyoBetsuEnabledSettei()

        ' Each Select Case below controls one setting group and runs on its own. Most branches
        ' only disable or hide, so a control no case touches keeps its state from before the call.
        ' For example, report 8 with sheet kind 2 gets panel 0, the amount-bracket group disabled
        ' with option 0 checked, the cause-expression and code-output groups disabled, the
        ' "exclude" option shown, and position options 2 and 3 enabled.
        Select Case ChohyoNumber
            '  帳票番号が2:「資産の部内訳表」、3:「負債の部内訳表」、4:「純資産の部内訳表」、
            '         　10:「一般会計性質別歳出内訳表」、12:「一般会計事業別内訳表」、
            '         　13:「特別会計経費別歳出内訳表」、14:「特別会計事業別内訳表」帳票の場合
            Case 2, 3, 4, 10, 12, 13, 14
                ' 【名称区分】選択不可
                gpbNameKbn.Enabled = False
        End Select

        ' Exactly one of the two name-kind panels is shown for any report number.
        Select Case ChohyoNumber
            '  帳票番号が7:「実質収支に関する調書」、8:「財政健全化判断比率及び資金不足比率」、9:「正味財産増減計算書」帳票の場合
            Case 7, 8, 9
                '①折り返し方法
                '　帳票番号が7:「実質収支に関する調書」、8:「財政健全化判断比率及び資金不足比率」、9:「正味財産増減計算書」の場合、
                '　「自動折り返し（すべての項目）」、「自動折り返し（金額を除く項目）」、「折り返さない」の３択表示

                ' 選択部位を表示
                Me.pnlNameKbn0.Visible = True
                ' Reports 7, 8 and 9 show panel 0 and hide panel 1.
                Me.pnlNameKbn1.Visible = False

            Case Else

                ' 選択部位を表示
                Me.pnlNameKbn0.Visible = False
                ' All other report numbers show panel 1 instead.
                Me.pnlNameKbn1.Visible = True

        End Select

        ' Only reports 1, 5, 6 and 11 set the enabled state of the three display-name boxes here.
        ' Other reports keep their earlier state.
        Select Case ChohyoNumber
            '  帳票番号が1:「歳入歳出決算総括表」帳票の場合
            '②指定表示名称（標準）、指定表示名称（正）、指定表示名称（負）
            '　使用可否：使用可
            '　備考　：帳票コードが1:「歳入歳出決算総括表」の場合（詳細設定主No.2）
            Case 1
                ' Report 1 enables all three boxes, so all three are required on Closing when
                ' "upper" is selected.
                Me.txtShiteiHyojiNameH.Enabled = True
                Me.txtShiteiHyojiNameP.Enabled = True
                Me.txtShiteiHyojiNameM.Enabled = True

                ' 帳票番号が5:「区歳入決算額明細表」、6:「特別会計決算総括表」帳票の場合
                '②指定表示名称（標準）、指定表示名称（正）、指定表示名称（負）
                '　使用可否：指定表示名称（標準）は使用不可
                '             指定表示名称（正）、指定表示名称（負）は使用可
            Case 5, 6
                ' Reports 5 and 6 disable only the standard box, so Closing never requires it for
                ' them.
                Me.txtShiteiHyojiNameH.Enabled = False
                Me.txtShiteiHyojiNameP.Enabled = True
                Me.txtShiteiHyojiNameM.Enabled = True


            ' Report 11 keeps only the standard box usable, which matches its preview and
            ' return-value source.
            Case 11
                '②指定表示名称（標準）、指定表示名称（正）、指定表示名称（負）
                '　使用可否：指定表示名称（標準）使用可
                '             指定表示名称（正）、指定表示名称（負）
                '　　　　　　　は使用不可

                Me.txtShiteiHyojiNameH.Enabled = True
                ' Disabling plus and minus means Closing can only flag the standard box for report
                ' 11.
                Me.txtShiteiHyojiNameP.Enabled = False
                Me.txtShiteiHyojiNameM.Enabled = False


            ' This branch changes nothing. It only keeps reports 7, 8 and 9 out of the boxes
            ' above.
            Case 7, 8, 9
                ''帳票番号が7:「実質収支に関する調書」、8:「財政健全化判断比率及び資金不足比率」、9:「正味財産増減計算書」の場合、
                ''「指定名称＋、指定名称－」が表示されます。

        End Select

        ' 引用項目区分及び帳票番号に応じたコントロールの制御
        Select Case ChohyoNumber
            '  帳票番号が2:「資産の部内訳表」、3:「負債の部内訳表」、4:「純資産の部内訳表」、
            '         　10:「一般会計性質別歳出内訳表」、11:「一般会計所属別歳出内訳表」、
            '         　12:「一般会計事業別内訳表」、13:「特別会計経費別歳出内訳表」、
            '         　14:「特別会計事業別内訳表」帳票の場合
            Case 2, 3, 4, 10, 11, 12, 13, 14

                '③正負区分
                If Me.InyoKamokuKbn = 1 Then
                    '　使用可否：使用不可

                    ' 選択不可
                    Me.gpbSeiFuKbn.Enabled = False
                End If

        End Select


        ' 帳票番号に応じたコントロールの制御
        Select Case ChohyoNumber
            '  帳票番号が2:「資産の部内訳表」、3:「負債の部内訳表」、4:「純資産の部内訳表」、
            '         　10:「一般会計性質別歳出内訳表」、
            '         　12:「一般会計事業別内訳表」、13:「特別会計経費別歳出内訳表」、
            '         　14:「特別会計事業別内訳表」帳票の場合
            Case 2, 3, 4, 10, 12, 13, 14
                ' ④名称括弧区分
                '　使用可否：使用不可
                '　　　　　　（選択しても効果なし）
                ' 選択不可
                Me.gpbNameKakkoKbn.Enabled = False
        End Select

        ' 帳票番号に応じたコントロールの制御
        Select Case ChohyoNumber
            ' Amount brackets are disabled outright for reports 1 to 6 and 10 to 14. For report 7
            ' they are disabled only for sheet kinds 4 and 6. Report 9 is not listed, so its group
            ' is left as it was.
            Case 1, 2, 3, 4, 5, 6, 10, 11, 12, 13, 14
                ' ⑤「金額の括弧表示区分」
                ' 使用可否：使用不可
                Me.gpbKingakuKakkoKbn.Enabled = False
                '　　　　　（選択しても効果なし）
            Case 7    '7	実質収支に関する調書
                ' 票区分が決算カードの場合
                If HyoKbn.Equals(4) OrElse
                      HyoKbn.Equals(6) Then
                    'デフォルト値：括弧で表示する(（）付きの金額)
                    Me.gpbKingakuKakkoKbn.Enabled = False
                End If
            ' Report 8 disables the group and also forces option 0.
            Case 8    ' 財政健全化判断比率及び資金不足比率
                '　使用可否：使用不可
                '（選択しても効果なし）
                ' ⑤「金額の括弧表示区分」
                Me.gpbKingakuKakkoKbn.Enabled = False
                ' This pins the amount-bracket choice to option 0 while the user cannot change it.
                Me.optKingakuKakkoKbn0.Checked = True

            ' 帳票コードごとの対象行
            '7	実質収支に関する調書
            '票区分―コード　備考
            '1－1	実質収支額の算定状況調書
            '1－2	連結実質赤字額及び連結実質黒字額並びに実質公債費比率に関する状況
            '3－1	実質収支額の状況比較
            '3－2	連結実質赤字額及び連結実質黒字額並びに実質公債費比率の状況比較
            '4－1	実質収支比率の状況比較（決算カード）
            '4－2	連結実質赤字比率及び連結実質黒字比率の状況比較（決算カード）
            '5－1	実質収支比率等に係る経年分析（実質収支比率）
            '5－2	実質収支比率等に係る経年分析（連結実質赤字比率）
            '5－3	実質収支比率等に係る経年分析（連結実質黒字比率）
            'なし
            '6－1	実質収支比率の状況（人件費、扶助費に充当した経費等の額）（決算カード）
            '6－2	実質収支比率の状況（人件費、扶助費、公債費に充当した経費等の額）（決算カード）


        End Select


        ' 帳票番号に応じたコントロールの制御
        Select Case ChohyoNumber
            '  帳票番号が2:「資産の部内訳表」、3:「負債の部内訳表」、4:「純資産の部内訳表」、
            '         　10:「一般会計性質別歳出内訳表」、11:「一般会計所属別歳出内訳表」、
            '         　12:「一般会計事業別内訳表」、13:「特別会計経費別歳出内訳表」、
            '         　14:「特別会計事業別内訳表」帳票の場合
            Case 2, 3, 4, 10, 11, 12, 13, 14
                ' ⑥加線区分
                ' 選択不可
                Me.gpbKasenKbn.Enabled = False
        End Select

        ' 帳票番号に応じたコントロールの制御
        Select Case ChohyoNumber
            ' The cause-expression group is disabled for reports 7 to 14. Reports 1 to 6 keep
            ' their earlier state.
            Case 7, 8, 9, 10, 11, 12, 13, 14
                ' ⑦「発生原因表現区分」
                ' 使用可否：使用不可
                ' （選択しても効果なし）
                ' 帳票コードごとの対象行
                '8	財政健全化判断比率及び資金不足比率
                '票区分―コード　備考
                '1－1	財政健全化判断比率及び資金不足比率に関する状況
                '1－2	地方公共団体の財政の健全化に関する法律施行規則
                '1－3	地方公共団体の財政の健全化に関する法律施行規則に規定する算式
                '1－4	公営企業の資金不足等の状況及び資金不足比率
                'なし
                '2－1	地方公共団体の財政の健全化に関する法律に定める健全化判断比率
                '2－2	地方公共団体の財政の健全化に関する法律に定める資金不足比率
                '4－1	財政健全化判断比率及び資金不足比率の状況比較（決算カード）
                Me.gpbHasseiHyogenKbn.Enabled = False
        End Select

        ' 帳票番号に応じたコントロールの制御
        Select Case ChohyoNumber
            ' Zero output is disabled for every report number listed except 7, 8 and 9, which keep
            ' their earlier state.
            Case 1, 2, 3, 4, 5, 6, 10, 11, 12, 13, 14
                ' ゼロ出力区分
                ' 選択不可
                Me.gpbZeroOutputKbn.Enabled = False
        End Select

        '   帳票番号に応じたコントロールの制御
        Select Case ChohyoNumber
            ' This list and the next do not overlap. Reports listed here always lose the
            ' code-output group, whatever InyoKamokuKbn holds.
            Case 7, 8, 9, 10, 11, 12, 14
                '項目コード・項目コード(枝番)出力区分
                '帳票コードが7:「実質収支に関する調書」、8:「財政健全化判断比率及び資金不足比率」、9:「正味財産増減計算書」、
                '　　　　　　　　　　10:「一般会計性質別歳出内訳表」、11:「一般会計所属別歳出内訳表」、12:「一般会計事業別内訳表」、
                ' 　　　　　　　　　 14:「特別会計事業別内訳表」の場合
                '　使用可否：使用不可
                '　　　　　　（選択しても効果なし）
                '　備考　：帳票コードが1:「歳入歳出決算総括表」－1:「歳入歳出決算総括表」、
                '　　　　　2:「資産の部内訳表」、3:「負債の部内訳表」－1:「純資産の部内訳表」、
                '　　　　　6:「人件費内訳表」－1:「人件費内訳表」、13:「特別会計経費別内訳表」を選択し、。
                '　　　　　「項目コードを印字しない(コード１～４１，－１～４０)」以外を選択した場合に使用可

                ' 選択不可
                Me.gpbCodeOutputKbn.Enabled = False
            ' For these reports the code-output group is disabled only when InyoKamokuKbn is 1.
            ' For example, report 13 with kind 2 keeps the group as it was.
            Case 1, 2, 3, 4, 5, 6, 13
                ' 帳票番号が1:「歳入歳出決算総括表」－1、2:「資産の部内訳表」、3:「負債の部内訳表」－1、
                '             4:「純資産の部内訳表」、5: 「区収支計算書」、6:「人件費内訳表」－1、13: 「特別会計経費別内訳表」帳票の場合
                ' ８項目コード・項目コード（枝番）出力区分
                '　「項目コードを印字しない（コード１～４１，－１～４０）」選択時に選択不可

                ' 引用項目区分
                If InyoKamokuKbn.Equals(1) Then
                    ' 選択不可
                    Me.gpbCodeOutputKbn.Enabled = False
                End If
        End Select

        '⑨決算報告書出力区分
        Select Case ChohyoNumber
            ' The settlement-report group is hidden rather than disabled. Only reports 7, 8 and 9
            ' can still see it.
            Case 1, 2, 3, 4, 5, 6, 10, 11, 12, 13, 14
                '　使用可否：使用不可
                '　　　　　（選択しても効果なし）
                ' 選択不可
                gpbKessanHokokushoSettei.Visible = False
        End Select

        '含めない　廃置順選択不可
        Me.optHaichiKbn2.Visible = False

        '「廃置区分」
        Select Case ChohyoNumber
            '  帳票番号が1:「歳入歳出決算総括表」、2:「資産の部内訳表」、3:「負債の部内訳表」、4:「純資産の部内訳表」、
            '         　5:「区収支計算書」、6:「人件費内訳表」、9:「正味財産増減計算書」、10:「一般会計性質別歳出内訳表」、
            ' 11:「一般会計所属別歳出内訳表」、12:「一般会計事業別内訳表」、13:「特別会計経費別歳出内訳表」、
            ' 14:「特別会計事業別内訳表」帳票の場合
            Case 1, 2, 3, 4, 5, 6, 9, 10, 11, 12, 13, 14
                '　使用可否：全て使用不可
                '　項目名　：廃置区分
                '　　　　　（コード：性質別内訳表で使用「再出力しない（統廃合）」を追加
                '　　　　　　選択項目としてコード番号順に並び替える）
                '　備考　：使用できる選択項目は下記のとおり
                '　　　　　「含める」
                '　　　　　「含めない」

                ' 選択不可
                Me.gpbHaichiKbn.Enabled = False
            ' The "exclude" option was hidden just before this block for every report. Report 7
            ' additionally disables the whole group for sheet kinds 1 to 3.
            Case 7    ' 7	実質収支に関する調書
                ' Report 7 with sheet kinds 4 to 6 leaves the group as it was.
                If HyoKbn.Equals(1) OrElse
                    HyoKbn.Equals(2) OrElse
                    HyoKbn.Equals(3) Then
                    ' 選択不可
                    Me.gpbHaichiKbn.Enabled = False
                End If
            ' Report 8 is the only case that can bring the "exclude" option back, and only for
            ' sheet kinds 1 to 3.
            Case 8    ' 8	財政健全化判断比率及び資金不足比率
                ' Report 8 never disables the group here. Kinds outside 1 to 3 simply keep the
                ' option hidden.
                If HyoKbn.Equals(1) OrElse
                    HyoKbn.Equals(2) OrElse
                    HyoKbn.Equals(3) Then
                    ' 含めない　選択可能
                    Me.optHaichiKbn2.Visible = True
                End If
        End Select

        ' Unlike most blocks above, every branch here sets both options, so their state never
        ' depends on what it was before the call.
        Select Case ChohyoNumber
            ' 帳票番号が8:「財政健全化判断比率及び資金不足比率」帳票の場合
            Case 8    ' 8	財政健全化判断比率及び資金不足比率
                ' Position options 2 and 3 are usable only for report 8 with sheet kinds 1 to 3.
                If HyoKbn.Equals(1) OrElse
                      HyoKbn.Equals(2) OrElse
                      HyoKbn.Equals(3) Then
                    '名称出力位置区分
                    'B	財政健全化判断比率及び資金不足比率
                    ' 最低限注意文ガイダンスを格納し、「2－2	地方公共団体の財政の
                    ' 健全化に関する法律に定める資金不足比率」選択時A３項目を表示とする。
                    ' 「2－2	地方公共団体の財政の健全化に関する法律に定める資金不足比率」選択時
                    Me.optMeishoShutsuryokuIchiKbn2.Enabled = True
                    ' Both options are always switched together.
                    Me.optMeishoShutsuryokuIchiKbn3.Enabled = True
                Else
                    ' Report 8 with any other sheet kind turns both options off.
                    Me.optMeishoShutsuryokuIchiKbn2.Enabled = False
                    Me.optMeishoShutsuryokuIchiKbn3.Enabled = False
                End If
            ' Every other report number also turns both options off.
            Case Else
                Me.optMeishoShutsuryokuIchiKbn2.Enabled = False
                Me.optMeishoShutsuryokuIchiKbn3.Enabled = False
        End Select
    End Sub


#End Region

End Class
