' Shows the journal-entry errors found for a period, one stacked panel control per active search
' pattern, and lets the user open the diary input form on an error entry. Load unwraps the shared
' holder and calls DisplayShiwakeErrorList, which filters the patterns, asks the error-search
' service for the error rows and builds the controls. Entering a row in a control calls
' ShowNikkiTeisei, which builds the diary input holders by reflection and replaces this form with
' that screen. When that child closes, ChildFormClosed reads its modified flag back and redraws,
' keeping the selected pattern and entry. Function keys print, scroll by one panel height or close
' the forms.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Kc.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Public Class frmZaiKcErrorList
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "　定数"

    ''' <summary>
    ''' Columns skipped when copying error rows into the search-result rows in ShowNikkiTeisei,
    ''' because those two values come from UserContext instead of the source row.
    ''' </summary>
    Private Const ColumnJimushoID As String = "JimushoID"
    Private Const ColumnNaibuID As String = "NaibuID"

    ''' <summary>
    ''' 決算月
    ''' </summary>
    ''' <remarks></remarks>
    Private Const KessanTsuki As Integer = 13

    ' @@@20042614 ADD START
#Region "仕訳エラー一覧再描画"
    ''' <summary>
    ''' Assembly, type and property names looked up by string through InstanceUtil, so each must
    ''' match the target member exactly or the reflection call fails at run time.
    ''' </summary>
    Private Const DLLSw As String = "Zai.Sw.UI.dll"
    Private Const FromNikkichoInput As String = "frmZaiSwNikkichoInput"
    Private Const HolderNikkichoInput As String = "ZaiSwNikkichoInputHolder"
    Private Const HolderMotochoNikkichoCommon As String = "ZaiSwMotochoNikkichoCommonHolder"

    Private Const PropertyCurrentFormName As String = "CurrentFormName"
    Private Const PropertyKiKbn As String = "KiKbn"
    Private Const PropertyIsKcMode As String = "IsKcMode"
    Private Const PropertyIsModified As String = "IsModified"
    Private Const PropertyModifiedSerialNumber As String = "ModifiedSerialNumber"
    Private Const PropertyCommonData As String = "CommonData"
    Private Const PropertyFromTsuki As String = "FromTsuki"
    Private Const PropertyToTsuki As String = "ToTsuki"
    Private Const PropertySeletedDenpyoID As String = "SeletedDenpyoID"
    Private Const PropertyShiwakeSearchKekkaInfoData As String = "ShiwakeSearchKekkaInfoData"
#End Region
    ' @@@20042614 ADD END

#Region "　コントロールのカラム名等の定図"
    'DataSet内のDataTable.Selectのフィルタ検索用定図
    Private Const FilterSearchPatternSerialNumber As String = "SearchPatternSerialNumber = {0} AND GyoKbn = 1"
    ''' <summary>
    ''' Filter for the rows counted in the error total shown in txtErrorShiwakeTotal.
    ''' </summary>
    Private Const FilterGyoKbn As String = "GyoKbn = 1"

#End Region

#End Region
#Region "　宣言"

    ''' <summary>
    ''' Latest result of CheckShiwakeError, shared by F9 printing and by ShowNikkiTeisei when it
    ''' copies the rows of the selected pattern.
    ''' </summary>
    Private m_CZaiShiwakeErrorListMeisaiData As CZaiShiwakeErrorListMeisaiData
    ''' <summary>
    ''' "0" makes the next Paint scroll the panel back to the top, after which Paint sets it to "1"
    ''' so later repaints keep the user's position.
    ''' </summary>
    Private m_ErrorListpaintFlg As String = "0"
    ''' <summary>
    ''' Stays Nothing until ShowNikkiTeisei creates it; Closing tests for Nothing before reading it.
    ''' </summary>
    Private m_NikkichoInputHolder As DataHolder

    Private Property NikkichoInputHolder() As DataHolder
        Get
            Return Me.m_NikkichoInputHolder
        End Get
        Set(ByVal value As DataHolder)
            Me.m_NikkichoInputHolder = value
        End Set
    End Property

    Private m_errorListHolder As ZaiKcErrorListHolder
    Private Property ErrorListHolder() As ZaiKcErrorListHolder
        Get
            Return Me.m_errorListHolder
        End Get
        Set(ByVal value As ZaiKcErrorListHolder)
            Me.m_errorListHolder = value
        End Set
    End Property

    ''' <summary>
    ''' -1 means nothing chosen yet, so DisplayShiwakeErrorList selects the first control; otherwise
    ''' the control whose pattern SerialNumber matches is selected.
    ''' </summary>
    Private m_SelectSearchPatternSerialNumber As Integer = -1
    Private Property SelectSearchPatternSerialNumber() As Integer
        Get
            Return Me.m_SelectSearchPatternSerialNumber
        End Get
        Set(ByVal value As Integer)
            Me.m_SelectSearchPatternSerialNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Entry number handed to ShiwakeDenpyoSelect so a redraw reselects the entry the user last
    ''' opened.
    ''' </summary>
    Private m_SelectSerialNumber As Integer = -1
    Private Property SelectSerialNumber() As Integer
        Get
            Return Me.m_SelectSerialNumber
        End Get
        Set(ByVal value As Integer)
            Me.m_SelectSerialNumber = value
        End Set
    End Property

    Private m_ShiwakeInputBaseDataHolder As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeInputBaseDataHolder
#End Region

#Region "　フォームイベント"


    ''' <summary>
    ''' The holders must be assigned before DisplayShiwakeErrorList, which reads ErrorListHolder.
    ''' The Finally hides the progress display even when the display step throws before its own
    ''' CloseProgress.
    ''' </summary>
    Private Sub frmZaiKcErrorList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'データホルダー取得
            m_ShiwakeInputBaseDataHolder = CType(DataHolder, ZaiFwShiwakeInputBaseDataHolder)
            ' The wrapped holder must be a ZaiKcErrorListHolder; any other type raises a cast
            ' error, which the Catch reports.
            Me.m_errorListHolder = CType(Me.m_ShiwakeInputBaseDataHolder.DataHolder, ZaiKcErrorListHolder)

            'DataHolderの各値をフォームに設定する
            '画面にエラーリストを表示する
            Me.DisplayShiwakeErrorList()

        Catch ex As System.Exception
            'キャッチした例外をユーザ向けメッセージボックスに表示する
            UIUtil.ShowErrorMessage( _
                "画面をロードするときにエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Exit Sub
        Finally
            CloseProgress()
        End Try
    End Sub

    ''' <summary>
    ''' F9キー押下時の処理(Override)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKcErrorList_F9KeyDown() Handles uclBaseFunction.F9KeyDown
        Try
            'データホルダの作成
            Dim errorCheckListOutputHolder As New ZaiKcErrorCheckListOutputHolder
            If DataHolder Is Nothing Then
                Throw New Jalnorex.Ixvorio.Framework.Library.Pap05ArgumentException( _
                    "データホルダに値が設定されていません。")
            End If
            ' The print form gets the same period and the same result set as the screen, so the
            ' printout matches what is shown.
            errorCheckListOutputHolder.KiKbn = ErrorListHolder.Kikbn
            errorCheckListOutputHolder.FromMonth = ErrorListHolder.FromTsuki
            errorCheckListOutputHolder.FromDay = ErrorListHolder.FromHi
            errorCheckListOutputHolder.ToMonth = ErrorListHolder.ToTsuki
            errorCheckListOutputHolder.ToDay = ErrorListHolder.ToHi
            errorCheckListOutputHolder.ErrorListData = m_CZaiShiwakeErrorListMeisaiData

            ' Resetting the flag makes the form scroll back to the top on the first repaint after
            ' the dialog closes.
            Me.m_ErrorListpaintFlg = "0"

            'フォームの作成
            Using frm As New frmZaiKcErrorCheckListOutput
                'フォームをモーダルウィンドウとして表示する
                FormController.Instance.ShowDialog(frm, Me, errorCheckListOutputHolder)
            End Using
        Catch ex As System.Exception
            'キャッチした例外をユーザ向けメッセージボックスに表示する
            UIUtil.ShowErrorMessage( _
                "印刷処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F12キー押下時の処理(Override)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKcErrorList_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            'フォームを閉じる
            Me.Close()
        Catch ex As System.Exception
            'キャッチした例外をユーザ向けメッセージボックスに表示する
            UIUtil.ShowErrorMessage( _
                "画面終了処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF6キー押下時の処理(Override)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKcErrorList_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try
            ' AutoScrollPosition reads back negative offsets but is set with positive ones, hence
            ' 0 - Y. Example: scrolled 300 down, Y reads -300, panel height 400, so the new
            ' position is 700; WinForms clamps it to the scroll range.
            Me.pnlErrorCheckArea.AutoScrollPosition = New Point(Me.pnlErrorCheckArea.AutoScrollPosition.X, _
                                                                (0 - Me.pnlErrorCheckArea.AutoScrollPosition.Y) _
                                                                + Me.pnlErrorCheckArea.Height)
        Catch ex As System.Exception
            'キャッチした例外をユーザ向けメッセージボックスに表示する
            UIUtil.ShowErrorMessage( _
                "明細前進処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF7キー押下時の処理(Override)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKcErrorList_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try
            ' Same sum moving back one page: from 700 with height 400 gives 300, and a negative
            ' result is clamped to the top.
            Me.pnlErrorCheckArea.AutoScrollPosition = New Point(Me.pnlErrorCheckArea.AutoScrollPosition.X, _
                                                                (0 - Me.pnlErrorCheckArea.AutoScrollPosition.Y) _
                                                                - Me.pnlErrorCheckArea.Height)
        Catch ex As System.Exception
            'キャッチした例外をユーザ向けメッセージボックスに表示する
            UIUtil.ShowErrorMessage( _
                "明細後退処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF12キー押下時の処理(Override)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKcErrorList_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            ' Every form is closed only when validation of the focused control passes.
            If Validate() Then
                FormController.Instance.AllClose()
            End If
        Catch ex As System.Exception
            'キャッチした例外をユーザ向けメッセージボックスに表示する
            UIUtil.ShowErrorMessage( _
                "システム全終了時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    Private Sub frmZaiKcErrorList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' PageDown and PageUp reuse the SF6/SF7 paging sums; Handled keeps the key from being
            ' processed further.
            If e.KeyData = Keys.PageDown Then
                Me.pnlErrorCheckArea.AutoScrollPosition = New Point(Me.pnlErrorCheckArea.AutoScrollPosition.X, _
                                                                    (0 - Me.pnlErrorCheckArea.AutoScrollPosition.Y) _
                                                                    + Me.pnlErrorCheckArea.Height)
                e.Handled = True
            ElseIf e.KeyData = Keys.PageUp Then
                Me.pnlErrorCheckArea.AutoScrollPosition = New Point(Me.pnlErrorCheckArea.AutoScrollPosition.X, _
                                                                    (0 - Me.pnlErrorCheckArea.AutoScrollPosition.Y) _
                                                                    - Me.pnlErrorCheckArea.Height)
                e.Handled = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("キー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try
    End Sub

    ''' <summary>
    ''' フォームペイントイベント
    ''' </summary>
    ''' <param name="sender">呼び出し元</param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiKcErrorList_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Runs on every repaint, but the flag limits the scroll reset to the first paint after it
        ' is cleared.
        If Me.m_ErrorListpaintFlg.Equals("0") Then
            'MLテンプレート
            Me.pnlErrorCheckArea.AutoScrollPosition = New System.Drawing.Point(0, 0)
            Me.m_ErrorListpaintFlg = "1"
        End If
    End Sub

    ''' <summary>
    ''' フォームが閉じるときに発生するイベント
    ''' </summary>
    ''' <param name="sender">呼び出し元</param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiKcShohizeiErrorList_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Copies the diary form's modified state into ErrorListHolder so whoever opened this list
        ' can learn that entries changed.
        Try

            '呼び出し元が仕訳入力(日記帳)には、
            '日記帳からデータ更新した場合の再表示処理
            If Not Me.NikkichoInputHolder Is Nothing Then

                ' The holder type lives in another assembly, so its IsModified value is read by
                ' name through reflection.
                Dim instanceIsKcModified As Boolean = CType(Framework.Library.InstanceUtil.GetInstanceProperty(Me.NikkichoInputHolder, PropertyIsModified), Boolean)
                If instanceIsKcModified Then
                    Me.ErrorListHolder.IsModified = True
                    Me.ErrorListHolder.ModifiedSerialNumber = CType(Framework.Library.InstanceUtil.GetInstanceProperty(Me.NikkichoInputHolder, PropertyModifiedSerialNumber), Integer())
                End If

            End If
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("仕訳エラー一覧画面の閉じられた場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Exit Sub
        End Try
    End Sub

    Private Sub frmZaiKcErrorList_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        'DataHolderの各値をフォームに設定する
        '仕訳入力で各見出し情報をセット
        m_NikkichoInputHolder = Nothing

        'ErrorListHolder
        m_errorListHolder = Nothing
        m_ShiwakeInputBaseDataHolder = Nothing
    End Sub

    ''' <summary>
    ''' Called with the name of a closing child form. Only the diary input form triggers work, and
    ''' the list is rebuilt only when that form reports changes, restoring the selection saved in
    ''' ShowNikkiTeisei.
    ''' </summary>
    Public Overrides Sub ChildFormClosed(ByVal childFormName As String)
        Try

            '遷移先画面が仕訳入力(日記帳)であった場合、
            '遷移先から詳細入力の削除・更新が行われた場合再表示を行う
            If Not childFormName Is Nothing AndAlso FromNikkichoInput.Equals(childFormName) Then


                ' NikkichoInputHolder was created by ShowNikkiTeisei before the diary form opened,
                ' so it carries that form's results here.
                Dim instanceIsKcModified As Boolean = CType(Framework.Library.InstanceUtil.GetInstanceProperty(Me.NikkichoInputHolder, PropertyIsModified), Boolean)
                If instanceIsKcModified Then
                    Me.ErrorListHolder.IsModified = True
                    Me.ErrorListHolder.ModifiedSerialNumber = CType(Framework.Library.InstanceUtil.GetInstanceProperty(Me.NikkichoInputHolder, PropertyModifiedSerialNumber), Integer())
                    Me.DisplayShiwakeErrorList()
                End If
            End If

        Catch ex As System.Exception
            UIUtil.ShowErrorMessage( _
             "仕訳エラー一覧画面の遷移先画面が閉じられた場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Exit Sub
        Finally
            CloseProgress()
        End Try

    End Sub

#End Region

#Region "　フォームメソッド"

    ''' <summary>
    ''' Rebuilds the whole panel: it filters and sorts the patterns, fetches the error rows from the
    ''' service, creates one control per pattern, totals the errors and restores the selection.
    ''' </summary>
    Private Sub DisplayShiwakeErrorList()

        Dim selectIndex As Integer = -1

        '進行状況表示
        Me.ShowProgress()


        '検索条件設定
        Dim errorCheckJyoken As New ZaiKcErrorCheckJyokenData
        errorCheckJyoken.fromNen = Me.ErrorListHolder.FromNen
        errorCheckJyoken.fromTsuki = Me.ErrorListHolder.FromTsuki
        errorCheckJyoken.fromHi = Me.ErrorListHolder.FromHi
        errorCheckJyoken.toNen = Me.ErrorListHolder.ToNen
        errorCheckJyoken.toTsuki = Me.ErrorListHolder.ToTsuki
        errorCheckJyoken.toHi = Me.ErrorListHolder.ToHi

        Dim errCheckView As DataView

        'データのコピー
        '行を抽出
        errCheckView = m_errorListHolder.ShiwakeErrCheckData.M_ZaiShiwakeErrCheck.Copy.DefaultView
        ' Only patterns whose Jikkokbn is '1' are checked and shown.
        errCheckView.RowFilter = "Jikkokbn='1'"

        '並べ替え
        errCheckView.Sort = "SerialNumber"

        'データセット生成
        Dim ShiwakeErrCheck As New ZaiShiwakeErrCheckData
        ' The filtered and sorted rows go into a new typed dataset, which becomes the search
        ' condition sent to the service, so the controls follow SerialNumber order.
        ShiwakeErrCheck.M_ZaiShiwakeErrCheck.Merge(errCheckView.ToTable)
        errorCheckJyoken.ShiwakeErrCheckData = ShiwakeErrCheck

        'Procクラス生成
        Dim kcErrorCheck As New ServiceGateway.ZaiKcShiwakeErrSearchPatternLogicGW()

        'データの取得
        Me.m_CZaiShiwakeErrorListMeisaiData = kcErrorCheck.CheckShiwakeError(Me.UserContext, errorCheckJyoken)

        Dim errorListData As CZaiShiwakeErrorListMeisaiData.C_ZaiShiwakeErrorListMeisaiDataTable
        ' Every control receives this same table; SetShiwakeData picks out its own rows by the
        ' pattern's SerialNumber.
        errorListData = Me.m_CZaiShiwakeErrorListMeisaiData.C_ZaiShiwakeErrorListMeisai

        kcErrorCheck = Nothing

        'コントロール生成数用件数を取得する
        Dim shiwakeErrorListCount As Integer = ShiwakeErrCheck.M_ZaiShiwakeErrCheck.Rows.Count

        '帳合コントロール用宣言
        Dim checkListControls(shiwakeErrorListCount) As ZaiKcErrorCheckListControl

        '初期化
        Me.pnlErrorCheckArea.Controls.Clear()

        'データがある分、帳合コントロールを作成する
        For i As Integer = 0 To shiwakeErrorListCount - 1

            'コントール生成
            checkListControls(i) = New ZaiKcErrorCheckListControl

            'コントールにエラー仕訳情報を設定する。
            If Not checkListControls(i).SetShiwakeData(Me.UserContext, errorListData, Framework.Library.NullReplace.NStr(ShiwakeErrCheck.M_ZaiShiwakeErrCheck.Item(i).SerialNumber)) Then
                ' When a control rejects its data, the message is shown, the form closes and no
                ' further controls are built.
                UIUtil.ShowMessage(UserContext, "Zai_Err_Over800ShiwakeErr", "", "", "", "", "", "")
                Me.CloseMe()
                Exit Sub
            End If

            'Pnaelに生成したコントロールを追加
            Me.pnlErrorCheckArea.Controls.Add(checkListControls(i))

            'イベントハンドラをセットする
            checkListControls(i).EnteredDataEvent = New ZaiKcErrorCheckListControl.EnteredEventHander(AddressOf ShowNikkiTeisei)

            '帳合コントロールの位置を調整
            If i > 0 Then
                ' Controls are stacked top to bottom: each one starts at the previous control's
                ' bottom, so if control 0 ends at 120, control 1 starts at 120.
                checkListControls(i).Top = checkListControls(i - 1).BottomLocation
            End If

            '検索パターン
            checkListControls(i).SearchPatternName = Framework.Library.NullReplace.NStr(ShiwakeErrCheck.M_ZaiShiwakeErrCheck.Item(i).SearchPatternName)


            '更新データの選択を行う
            '初期表示の場合

            If SelectSearchPatternSerialNumber = -1 AndAlso i = 0 Then
                ' On first display, with no saved pattern, the first control is selected.
                selectIndex = i

                'データホルダの選択データで選択を行う
            ElseIf SelectSearchPatternSerialNumber <> -1 AndAlso SelectSearchPatternSerialNumber = ShiwakeErrCheck.M_ZaiShiwakeErrCheck.Item(i).SerialNumber Then
                ' After a redraw, the control for the pattern last opened is selected, matched by
                ' its SerialNumber.
                selectIndex = i
            End If

        Next

        ' Select returns an array, and its upper bound plus one is its length, so five GyoKbn = 1
        ' rows show 5 and none shows 0.
        Me.txtErrorShiwakeTotal.Value = Framework.Library.NullReplace.NStr( _
            m_CZaiShiwakeErrorListMeisaiData.C_ZaiShiwakeErrorListMeisai.Select(FilterGyoKbn).GetUpperBound(0) + 1)

        ' Reselects the previously opened entry inside the chosen control and moves focus to that
        ' control.
        checkListControls(selectIndex).ShiwakeDenpyoSelect(SelectSerialNumber)
        Me.pnlErrorCheckArea.Controls(selectIndex).Select()


        '進行状況非表示
        Me.CloseProgress()

    End Sub

    ''' <summary>
    ''' Handler for each control's EnteredDataEvent. It saves the selection, builds the data the
    ''' diary input form needs, reserves the months in multi-user mode and then replaces this form
    ''' with the diary input form.
    ''' </summary>
    Private Sub ShowNikkiTeisei(ByVal rowSelectData As DataRow)

        Const DLLSw As String = "Zai.Sw.UI.dll"
        Const FromNikkichoInput As String = "frmZaiSwNikkichoInput"
        Const HolderNikkichoInput As String = "ZaiSwNikkichoInputHolder"
        Const HolderMotochoNikkichoCommon As String = "ZaiSwMotochoNikkichoCommonHolder"

        Const PropertyCurrentFormName As String = "CurrentFormName"
        Const PropertyKiKbn As String = "KiKbn"
        Const PropertyIsKcMode As String = "IsKcMode"
        Const PropertyIsModified As String = "IsModified"
        Const PropertyModifiedSerialNumber As String = "ModifiedSerialNumber"
        Const PropertyCommonData As String = "CommonData"
        Const PropertyFromTsuki As String = "FromTsuki"
        Const PropertyToTsuki As String = "ToTsuki"
        Const PropertySeletedDenpyoID As String = "SeletedDenpyoID"

        Const PropertyShiwakeSearchKekkaInfoData As String = "ShiwakeSearchKekkaInfoData"

        ' Only error-list rows are handled, compared by type name; any other row type does
        ' nothing.
        If rowSelectData.GetType.Name.Equals(GetType(Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShiwakeErrorListMeisaiData.C_ZaiShiwakeErrorListMeisaiRow).Name) Then

            Dim errorListRowData As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShiwakeErrorListMeisaiData.C_ZaiShiwakeErrorListMeisaiRow

            errorListRowData = CType(rowSelectData, Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShiwakeErrorListMeisaiData.C_ZaiShiwakeErrorListMeisaiRow)

            'パターンシリアル番号保持
            SelectSearchPatternSerialNumber = errorListRowData.SearchPatternSerialNumber
            'エラー仕訳伝票ID保持
            SelectSerialNumber = errorListRowData.SerialNumber


            '③対象伝票
            '④仕訳検索結果情報
            Dim shiwakeSearchKekkaInfoData As New CZaiShiwakeSearchKekkaInfoData
            ' Collects every error row of the selected pattern into a search-result dataset, so
            ' the diary input form receives that pattern's entries.
            For Each row As CZaiShiwakeErrorListMeisaiData.C_ZaiShiwakeErrorListMeisaiRow In Me.m_CZaiShiwakeErrorListMeisaiData.C_ZaiShiwakeErrorListMeisai.Rows
                If row.SearchPatternSerialNumber = SelectSearchPatternSerialNumber Then
                    Dim returnrow As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow
                    returnrow = shiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.NewC_ZaiShiwakeSearchKekkaInfoRow
                    returnrow.JimushoID = UserContext.JimushoID
                    returnrow.NaibuID = UserContext.Komonsaki.NaibuID
                    ' Columns are copied by name, so each target column other than the two ID
                    ' columns must also exist in the error row.
                    For colIndex As Integer = 0 To returnrow.ItemArray.Length - 1
                        Dim columnName As String = returnrow.Table.Columns(colIndex).ColumnName
                        If columnName.Equals(ColumnJimushoID) OrElse columnName.Equals(ColumnNaibuID) Then Continue For
                        returnrow(columnName) = row(columnName)
                    Next
                    shiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.AddC_ZaiShiwakeSearchKekkaInfoRow(returnrow)
                End If
            Next


            ' Created by reflection from the other assembly by type name with no constructor
            ' arguments.
            Me.NikkichoInputHolder = CType(Framework.Library.InstanceUtil.CreateInstance(DLLSw, HolderNikkichoInput, New Object() {}), DataHolder)


            ' The common holder names the target form, passes the period type, turns on KC mode
            ' and carries the modified state so far, so changes made over several visits add up.
            Dim commonHolder As DataHolder = CType(Framework.Library.InstanceUtil.CreateInstance(DLLSw, HolderMotochoNikkichoCommon, New Object() {}), DataHolder)
            Framework.Library.InstanceUtil.SetInstanceProperty(commonHolder, PropertyCurrentFormName, FromNikkichoInput)
            Framework.Library.InstanceUtil.SetInstanceProperty(commonHolder, PropertyKiKbn, Me.ErrorListHolder.Kikbn)
            Framework.Library.InstanceUtil.SetInstanceProperty(commonHolder, PropertyIsKcMode, True)
            Framework.Library.InstanceUtil.SetInstanceProperty(commonHolder, PropertyIsModified, Me.ErrorListHolder.IsModified)
            Framework.Library.InstanceUtil.SetInstanceProperty(commonHolder, PropertyModifiedSerialNumber, Me.ErrorListHolder.ModifiedSerialNumber)

            Framework.Library.InstanceUtil.SetInstanceProperty(Me.NikkichoInputHolder, PropertyCommonData, commonHolder)

            Dim procTskDate As New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW

            Dim fromTsuki As Integer
            Dim fromTsukisu As Integer
            Dim toTsuki As Integer
            Dim toTsukisu As Integer
            ' Example: FromTsuki 13 sets both values to 13 directly. Any other month converts the
            ' full from date through the service into a period month and a month count.
            If Me.ErrorListHolder.FromTsuki = KessanTsuki Then
                fromTsuki = KessanTsuki
                fromTsukisu = KessanTsuki
            Else
                fromTsuki = procTskDate.ConvertNengetsuToTsuki(Me.UserContext, New DateTime( _
                    Me.ErrorListHolder.FromNen, Me.ErrorListHolder.FromTsuki, Me.ErrorListHolder.FromHi))
                fromTsukisu = procTskDate.ConvertNengetsuToTsukisu(Me.UserContext, New DateTime( _
                    Me.ErrorListHolder.FromNen, Me.ErrorListHolder.FromTsuki, Me.ErrorListHolder.FromHi))
            End If
            If Me.ErrorListHolder.ToTsuki = KessanTsuki Then
                toTsuki = KessanTsuki
                toTsukisu = KessanTsuki
            Else
                toTsuki = procTskDate.ConvertNengetsuToTsuki(Me.UserContext, New DateTime( _
                    Me.ErrorListHolder.ToNen, Me.ErrorListHolder.ToTsuki, Me.ErrorListHolder.ToHi))
                toTsukisu = procTskDate.ConvertNengetsuToTsukisu(Me.UserContext, New DateTime( _
                    Me.ErrorListHolder.ToNen, Me.ErrorListHolder.ToTsuki, Me.ErrorListHolder.ToHi))
            End If

            ' In multi-user mode the month range must be reserved before the diary form opens;
            ' months already in use by another user are left out of the request.
            If (ZaiFwUIUtil.IsMultiUserEnable) Then

                Dim selectTableIndex As Integer
                Dim updateLockArr As New List(Of Integer)


                'データの更新
                Me.m_ShiwakeInputBaseDataHolder.GetsujiSelecterUpdate()

                For targetYear As Integer = fromTsukisu To toTsukisu

                    ' In the closing period the index is shifted by 13, so month count 3 becomes
                    ' 16; otherwise it stays 3.
                    selectTableIndex = targetYear + If(Me.ErrorListHolder.Kikbn = ZaiFwConst.KiKbn.Kessan, KessanTsuki, 0)

                    If Not Me.m_ShiwakeInputBaseDataHolder.OtherUserUpdateData.UsedOtherUser(selectTableIndex) Then
                        'ロックフラグを設定
                        updateLockArr.Add(selectTableIndex)
                    End If
                Next
                Dim procCommon As New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwCommonLogicGW
                Dim endFlg As Integer = procCommon.UpdateGetsujiSelecterData(Me.UserContext, updateLockArr)
                ' A return of 1 shows the occupied-month message and stops here, leaving this form
                ' open and the diary form unopened.
                If endFlg = 1 Then
                    'エラーメッセージ
                    UIUtil.ShowMessage(UserContext, "Zai_Err_OccupyShiwakeTsukiFirst", "", "", "", "", "", "")
                    Exit Sub
                End If
            End If


            Framework.Library.InstanceUtil.SetInstanceProperty(Me.NikkichoInputHolder, PropertyFromTsuki, fromTsuki)
            Framework.Library.InstanceUtil.SetInstanceProperty(Me.NikkichoInputHolder, PropertyToTsuki, toTsuki)
            ' The entry from the row the user entered becomes the diary form's initially selected
            ' voucher.
            Framework.Library.InstanceUtil.SetInstanceProperty(Me.NikkichoInputHolder, PropertySeletedDenpyoID, errorListRowData.NShiwakeSerialNumber)
            Framework.Library.InstanceUtil.SetInstanceProperty(Me.NikkichoInputHolder, PropertyShiwakeSearchKekkaInfoData, shiwakeSearchKekkaInfoData)


            ' The shared holder now wraps the diary holder, which OpenReplace passes to the diary
            ' input form when it replaces this one.
            Me.m_ShiwakeInputBaseDataHolder.DataHolder = Me.NikkichoInputHolder
            '日記帳入力へ遷移
            FormController.Instance.OpenReplace(FromNikkichoInput, Me, Me.m_ShiwakeInputBaseDataHolder)

        End If
    End Sub


#End Region

End Class
