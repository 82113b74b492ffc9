' Handles the function keys and the image double-click on the shared journal import form, working
' on two grids: the import management list (dgdDataList, backed by dataList) and the journal
' detail grid inside uclShiwakeInput (backed by its ShiwakeData table). Most key handlers first
' check that the key has a function (non-empty key text), often ask the user to confirm, and end
' any in-progress cell edit with KeyAction(End) before touching data. The row copy reads the class
' fields shokuchiKanjoRow, fukugoKanjoRow, seikyuLogicGW and yokkiToDate, and F9 reads
' _serviceType. Handlers that stop grid redraw put Redraw and ResumeLayout back in a Finally
' block. Every handler catches its own exceptions and shows them with UIUtil.ShowErrorMessage
' instead of letting them escape the event.
Imports System.Runtime.InteropServices
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports System.Collections.ObjectModel

''' <summary>
''' 共有仕訳取込画面クラス
''' </summary>
''' <remarks></remarks>
Partial Public Class frmZaiFtSharedImport
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "フィールド"

#End Region

#Region "ファンクションキー制御"

#Region "SF1:イメージフラグの更新"
    ''' <summary>
    '''     SF1キー押下処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub uclBaseFunction_SF1KeyDown() Handles uclBaseFunction.SF1KeyDown
        Try
            ' ActiveMRowIndex is -1 when no list row is active, and then the key does nothing.
            If dgdDataList.ActiveMRowIndex <> -1 Then

                ' The hidden UniqueKey cell links the displayed list row to its row in dataList.
                Dim uniqueKey As String = dgdDataList(dgdDataList.ActiveMRowIndex, "UniqueKey").Text
                Dim dr As CZaiSharedImportDataListData.C_ZaiSharedImportDataListRow
                dr = dataList.C_ZaiSharedImportDataList.FindByUniqueKey(uniqueKey)

                ' If FindByUniqueKey finds no row, nothing is toggled and no message is shown.
                If dr IsNot Nothing Then
                    ' UseImage 0 becomes 1, and any other value, not just 1, becomes 0.
                    dr.UseImage = If(dr.UseImage = 0, 1, 0)
                    ' Called after the toggle, so SetZoomImage gets the same key once UseImage has
                    ' changed.
                    SetZoomImage(uniqueKey)
                End If

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF1キー押下時の処理で例外が発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "SF5:新規伝票"
    ''' <summary>
    '''     SF5キー押下処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub uclBaseFunction_SF5KeyDown() Handles uclBaseFunction.SF5KeyDown
        Try
            ''機能が存在しない場合処理を行わない
            If uclBaseFunction.SF5KeyText = "" Then
                ' An empty SF5KeyText means no function is assigned to the key in the current
                ' state.
                Return
            End If

            ''仕訳明細の編集中の制御を行っているメソッドを使用して編集モードを終了させる
            uclShiwakeInput.dgdShiwakeDenpyo.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.[End])

            ' Only when focus is outside the journal control is the slip date put into input mode
            ' and the function text cleared with SetFunction("").
            If Me.ActiveControl IsNot uclShiwakeInput Then
                'フォーカスがない場合、伝票日付入力を制御モードにする
                uclShiwakeInput.SetDenpyoDateInputMode(True, True)
                uclShiwakeInput.SetFunction("")

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF5キー押下時の処理で例外が発生しました。", ex)
        End Try

    End Sub
#End Region

#Region "SF6:仕訳明細挿入（前）"
    ''' <summary>
    '''     SF6キー押下処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try
            ''機能が存在しない場合処理を行わない
            If uclBaseFunction.SF6KeyText = "" Then
                Return
            End If

            '水色選択行が無い場合は選択行挿入を行わない。
            If uclShiwakeInput.ActiveDataRowIndex = -1 Then
                ' ActiveDataRowIndex is -1 when no journal row is selected, so there is no anchor
                ' row to insert at.
                Return
            End If

            ''「選択行の前に行を挿入しますか？」メッセージの表示
            If UIUtil.ShowInfomationMessage(My.Resources.frmZaiFtSharedImport_BeforeInsert, MessageBoxButtons.YesNo, MessageBoxIcon.Information) <> Windows.Forms.DialogResult.Yes Then
                Return
            End If

            ''仕訳明細の編集中の制御を行っているメソッドを使用して編集モードを終了させる
            uclShiwakeInput.dgdShiwakeDenpyo.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.[End])

            ' True asks ShiwakeInsert for the insert-before case; SF7 passes False for the
            ' insert-after case.
            ShiwakeInsert(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF6キー押下時の処理で例外が発生しました。", ex)
        Finally
            ' This runs on every exit, including the early Returns and exceptions, so the grid
            ' always ends with Redraw True and layout resumed.
            uclShiwakeInput.dgdShiwakeDenpyo.Redraw = True
            uclShiwakeInput.dgdShiwakeDenpyo.ResumeLayout()
        End Try
    End Sub
#End Region

#Region "SF7:仕訳明細挿入（後）"
    ''' <summary>
    '''     SF7キー押下処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown

        Try
            ''機能が存在しない場合処理を行わない
            If uclBaseFunction.SF7KeyText = "" Then
                Return
            End If

            '水色選択行が無い場合は選択行挿入を行わない。
            If uclShiwakeInput.ActiveDataRowIndex = -1 Then
                Return
            End If

            ''「選択行の後に行を挿入しますか？」メッセージの表示
            If UIUtil.ShowInfomationMessage(My.Resources.frmZaiFtSharedImport_AfterInsert, MessageBoxButtons.YesNo, MessageBoxIcon.Information) <> Windows.Forms.DialogResult.Yes Then

                Return
            End If

            ''仕訳明細の編集中の制御を行っているメソッドを使用して編集モードを終了させる
            uclShiwakeInput.dgdShiwakeDenpyo.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.[End])

            ' False asks ShiwakeInsert to insert after the selected row, matching the confirmation
            ' text shown above.
            ShiwakeInsert(False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF7キー押下時の処理で例外が発生しました。", ex)
        Finally
            ' Same cleanup as SF6, so the grid is left drawable whichever path was taken.
            uclShiwakeInput.dgdShiwakeDenpyo.Redraw = True
            uclShiwakeInput.dgdShiwakeDenpyo.ResumeLayout()
        End Try
    End Sub
#End Region

#Region "SF8:仕訳明細コピー"
    ''' <summary>
    '''     SF8キー押下処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub uclBaseFunction_SF8KeyDown() Handles uclBaseFunction.SF8KeyDown
        Try
            ''機能が存在しない場合処理を行わない
            If uclBaseFunction.SF8KeyText = "" Then
                Return
            End If

            '水色選択行が無い場合は選択行挿入を行わない。
            If uclShiwakeInput.ActiveDataRowIndex = -1 Then
                ' The copy needs a selected source row; without one the key does nothing.
                Return
            End If


            ''対象行を保持する
            Dim beforeMRowIndex As Integer = uclShiwakeInput.ActiveDataRowIndex

            ''コピー処理
            Dim addedDr As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow

            Dim targetDr As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow
            ' The source row is fetched here only to check it and choose the dialog; it is fetched
            ' again after the edit is ended.
            targetDr = uclShiwakeInput.GetSihwakeViewRow(uclShiwakeInput.ActiveDataRowIndex)

            ' This check runs before any grid or table change, so returning here leaves nothing to
            ' undo.
            If targetDr.DataClass = ZaiFwConst.SharedImport.DataClass.DepositCancell.Value AndAlso
               targetDr.StaticStatus = 6 Then
                '済印を押されていない元入金取消データに対して実行された場合メッセージを表示。
                UIUtil.ShowErrorMessage(My.Resources.frmZaiFtSharedMappingJiKamoku_DepositCancellCopy)
                Return
            End If

            Dim hasDiffKanjo As Boolean = False
            Dim hasShokuchiKanjo As Boolean = False
            Dim massage As String

            ' Either side of the source row counts: a debit or credit account equal to the
            ' shokuchi or fukugo account sets hasDiffKanjo.
            If (targetDr.KariKamokuNaibuID = shokuchiKanjoRow.KamokuNaibuID OrElse
                targetDr.KariKamokuNaibuID = fukugoKanjoRow.KamokuNaibuID OrElse
                targetDr.KashiKamokuNaibuID = shokuchiKanjoRow.KamokuNaibuID OrElse
                targetDr.KashiKamokuNaibuID = fukugoKanjoRow.KamokuNaibuID) Then

                hasDiffKanjo = True

            End If

            ' hasDiffKanjo picks which confirmation is shown, and only the non-diff dialog can set
            ' hasShokuchiKanjo.
            If hasDiffKanjo Then
                ''コピーしてよろしいですか？「諸口科目と複合科目は伝票を
                ''構成する各行の科目を自由に指定してください。」
                If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_ShiwakeCopy") <> Windows.Forms.DialogResult.Yes Then
                    Return
                End If
            Else

                ''コピーしてよろしいですか？「伝票内に消費税を含めるためには科目に諸口を使用してください。」
                Select Case UIUtil.ShowMessage(Me.UserContext, "Zai_Con_ShiwakeCopy2")

                    ' Yes copies the row with its accounts unchanged.
                    Case Windows.Forms.DialogResult.Yes
                        '処理なし。

                    Case Windows.Forms.DialogResult.No
                        ' No still copies, but also rewrites the accounts to the shokuchi account
                        ' in the block further down.
                        hasShokuchiKanjo = True

                    Case Else
                        ' Any other answer, such as Cancel, stops before any change is made.
                        Return
                End Select

            End If
            ''仕訳明細の編集中の制御を行っているメソッドを使用して編集モードを終了させる
            uclShiwakeInput.dgdShiwakeDenpyo.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.[End])


            ' Fetched again after KeyAction(End), so the copy is taken from the row as it stands
            ' once the edit has ended.
            targetDr = uclShiwakeInput.GetSihwakeViewRow(uclShiwakeInput.ActiveDataRowIndex)

            ' Redraw is stopped while the table is rewritten, and the Finally block turns it back
            ' on.
            uclShiwakeInput.dgdShiwakeDenpyo.SuspendLayout()
            uclShiwakeInput.dgdShiwakeDenpyo.Redraw = False
            uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = "FusenButton"
            ' The active row goes back to the row captured before the dialog.
            uclShiwakeInput.dgdShiwakeDenpyo.ActiveMRowIndex = beforeMRowIndex

            ''新規行追加前にユニークキーを更新する
            SyncLock uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse
                ' SyncLock on the table object covers the renumbering and the insert, so other
                ' code that locks the same object cannot see rows half renumbered.
                addedDr = uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse.NewC_ZaiShiwakeListInputControlUseRow()
                ' Copying ItemArray copies every column, including the key fields, so the code
                ' below only adjusts the values that must differ.
                addedDr.ItemArray = targetDr.ItemArray

                ''ユニークキーのサブＩＤ用のフィールドを１アップする
                Dim uniqueKey As String = targetDr.UniqueKey
                ' Rows with the same UniqueKey form one slip; UniqueKeyNumber groups lines within
                ' it, SubNumber orders inside a group, and NumberForSort orders the whole slip.
                Dim uniqueKeyNumber As Integer = targetDr.UniqueKeyNumber
                Dim uniqueKeyNumberForSort As Integer = targetDr.UniqueKeyNumberForSort
                Dim uniqueKeySubNumber = targetDr.UniqueKeySubNumber
                Dim T_targetDr As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow

                ' Later siblings in the same group move up one sub number, highest first, so no
                ' two rows hold the same number at any point: for source sub 2 with siblings 3 and
                ' 4, 4 becomes 5, then 3 becomes 4, and the copy takes 3.
                For Each T_targetDr In uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse.Where(Function(dr)
                                                                                                             Return dr.UniqueKey = uniqueKey AndAlso
                                                                                                                    dr.UniqueKeyNumber = uniqueKeyNumber AndAlso
                                                                                                                    dr.UniqueKeySubNumber > uniqueKeySubNumber
                                                                                                         End Function).OrderByDescending(Function(dr)
                                                                                                                                                 Return dr.UniqueKeySubNumber
                                                                                                                                             End Function)
                    ''コピー元行の現在の明細のユニークキーのサブＩＤをシフト
                    T_targetDr.UniqueKeySubNumber = T_targetDr.UniqueKeySubNumber + 1
                    ' Only a colon after position 0 counts as the separator: "ABC:C3" gives base
                    ' "ABC", while a text with no colon is kept whole as the base.
                    If T_targetDr.ReceiptKamokuInferenceData.IndexOf(":"c) > 0 Then
                        'massageを推定。
                        massage = T_targetDr.ReceiptKamokuInferenceData.Split(":"c)(0)
                    Else
                        'massageを推定。
                        massage = T_targetDr.ReceiptKamokuInferenceData
                    End If
                    ' The label suffix is rebuilt from the shifted sub number, so a row moved from
                    ' 3 to 4 ends in ":C4".
                    T_targetDr.ReceiptKamokuInferenceData = massage & ":C" & T_targetDr.UniqueKeySubNumber.ToString()
                Next


                ' The sort number shift covers the whole UniqueKey regardless of UniqueKeyNumber:
                ' if the source is at 7, rows at 8 and 9 become 9 and 10.
                For Each T_targetDr In uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse.Where(Function(dr)
                                                                                                             Return dr.UniqueKey = uniqueKey AndAlso
                                                                                                                    dr.UniqueKeyNumberForSort > uniqueKeyNumberForSort
                                                                                                         End Function).OrderByDescending(Function(dr)
                                                                                                                                                 Return dr.UniqueKeyNumberForSort
                                                                                                                                             End Function)
                    ''コピー元行のユニークキーのソート用番号をシフト
                    T_targetDr.UniqueKeyNumberForSort = T_targetDr.UniqueKeyNumberForSort + 1

                Next

                ' Both numbers go up by one from the source's copied values, so the copy takes the
                ' gaps opened just after the source.
                addedDr.UniqueKeySubNumber = addedDr.UniqueKeySubNumber + 1
                addedDr.UniqueKeyNumberForSort = addedDr.UniqueKeyNumberForSort + 1
                ' Same rule as the loop above: base "ABC" with new sub number 3 gives "ABC:C3".
                If addedDr.ReceiptKamokuInferenceData.IndexOf(":"c) > 0 Then
                    'massageを推定。
                    massage = addedDr.ReceiptKamokuInferenceData.Split(":"c)(0)
                Else
                    'massageを推定。
                    massage = addedDr.ReceiptKamokuInferenceData
                End If

                addedDr.ReceiptKamokuInferenceData = massage & ":C" & addedDr.UniqueKeySubNumber.ToString()
                ' Billing categories are looked up for the slip date; an unset DenpyoDate
                ' (Date.MinValue) falls back to yokkiToDate.
                Dim seikyuKbnList As ReadOnlyCollection(Of ZaiFwSeikyuKbnData) = seikyuLogicGW.GetSeikyuKbn(Me.UserContext, If(addedDr.DenpyoDate.Equals(Date.MinValue), Me.yokkiToDate, addedDr.DenpyoDate), True, True)
                ' In the shokuchi case the source row's credit side and the copy's debit side are
                ' both rewritten to the shokuchi account.
                If hasShokuchiKanjo Then

                    ''#1【ヘッダ部】
                    ''　datamodelで全ての内容がコピーされているので，上書きする値だけ置き換える
                    ''　諸口科目が設定されている場合は、済印区分は”未”にする。
                    targetDr.KashiKamokuNaibuID = shokuchiKanjoRow.KamokuNaibuID
                    ' Auxiliary and department fields are cleared because they belonged to the
                    ' account that is being replaced.
                    targetDr.KashiKamokuCode = shokuchiKanjoRow.KamokuCode.ToString
                    targetDr.KashiKamokuName = shokuchiKanjoRow.HyojiName
                    targetDr.KashiHojoNaibuID = 0
                    targetDr.KashiHojoCode = ""
                    targetDr.KashiHojoName = ""
                    targetDr.SetKashiBumonNaibuIDNull()
                    targetDr.KashiBumonCode = ""

                    'V02.01 add 勘定科目マスタより補助使用区分,部門使用区分,PJ使用区分のセット
                    targetDr.KashiHojoShiyoKbn = shokuchiKanjoRow.HojoShiyoKbn
                    ' The usage categories come from the shokuchi master row, so input checks
                    ' follow that account's settings.
                    targetDr.KashiSpaceHojoShiyoKbn = shokuchiKanjoRow.SpaceHojoShiyoKbn
                    targetDr.KashiBumonShiyoKbn = shokuchiKanjoRow.BumonShiyoKbn
                    targetDr.KashiProjectShiyoKbn = shokuchiKanjoRow.ProjectShiyoKbn

                    ' 20110224 消費税連動に伴う追加 START（各税率名をクリア）
                    targetDr.KashiInputKbn = "0"
                    ' Input category and tax rate category are reset to "0" and the taxable
                    ' category to 0, dropping the old account's tax settings.
                    targetDr.KashiZeiritsuKbn = "0"
                    targetDr.KashiKazeiKbn = 0

                    ' V03.01 ADD 科目に諸口を設定しても請求区分5：その他の場合,非課税以外の可能性がある
                    '                請求区分初期表示項目の存在チェック
                    targetDr.KashiSeikyuKbn = "2"

                    ' Looks up billing category "2" in the list fetched above.
                    Dim kashiSeikyuKbnData As ZaiFwSeikyuKbnData = seikyuKbnList.FirstOrDefault(Function(row) row.Strike_Kbn_ID = targetDr.KashiSeikyuKbn)
                    ' A missing entry is replaced by a new empty ZaiFwSeikyuKbnData, so the
                    ' ControlKbn test below never runs on Nothing.
                    Dim kashiSeikyuKbn As ZaiFwSeikyuKbnData = If(kashiSeikyuKbnData Is Nothing, New ZaiFwSeikyuKbnData, kashiSeikyuKbnData)
                    '但し、源泉徴収の場合対象科目の請求区分を”6：源泉徴収”にしたものもコントロール区分は不課税なのにそれはクリアされてしまう為、
                    '代表として仮払消費税などコントロール区分が課税の請求区分でココに来るデータにはクリアしない
                    If kashiSeikyuKbn.ControlKbn <> "1" Then
                        addedDr.TokureiName = String.Empty

                    End If

                    ' Redraws the source row now, so the grid shows its rewritten credit side
                    ' before the copy is inserted.
                    uclShiwakeInput.SetMRowValue(beforeMRowIndex, False, False)

                    ''#2【明細部】
                    ''　datamodelで全ての内容がコピーされているので，上書きする値だけ置き換える
                    ''　諸口科目が設定されている場合は、済印区分は”未”にする。
                    addedDr.KariKamokuNaibuID = shokuchiKanjoRow.KamokuNaibuID
                    ' The debit side of the copy gets the same rewrite the source's credit side
                    ' received above.
                    addedDr.KariKamokuCode = shokuchiKanjoRow.KamokuCode.ToString
                    addedDr.KariKamokuName = shokuchiKanjoRow.HyojiName
                    addedDr.KariHojoNaibuID = 0
                    addedDr.KariHojoCode = ""
                    addedDr.KariHojoName = ""
                    addedDr.SetKariBumonNaibuIDNull()
                    addedDr.KariBumonCode = ""

                    'V02.01 add 勘定科目マスタより補助使用区分,部門使用区分,PJ使用区分のセット
                    addedDr.KariHojoShiyoKbn = shokuchiKanjoRow.HojoShiyoKbn
                    addedDr.KariSpaceHojoShiyoKbn = shokuchiKanjoRow.SpaceHojoShiyoKbn
                    addedDr.KariBumonShiyoKbn = shokuchiKanjoRow.BumonShiyoKbn
                    addedDr.KariProjectShiyoKbn = shokuchiKanjoRow.ProjectShiyoKbn

                    ' 20110224 消費税連動に伴う追加 START（各税率名をクリア）
                    addedDr.KariInputKbn = "0"
                    addedDr.KariZeiritsuKbn = "0"
                    addedDr.KariKazeiKbn = 0

                    ' V03.01 ADD 科目に諸口を設定しても請求区分5：その他の場合,非課税以外の可能性がある
                    '                請求区分初期表示項目の存在チェック
                    addedDr.KariSeikyuKbn = "2"

                    ' Same lookup as for the credit side, here on the copy's debit billing
                    ' category.
                    Dim kariSeikyuKbnData As ZaiFwSeikyuKbnData = seikyuKbnList.FirstOrDefault(Function(row) row.Strike_Kbn_ID = addedDr.KariSeikyuKbn)
                    Dim kariSeikyuKbn As ZaiFwSeikyuKbnData = If(kariSeikyuKbnData Is Nothing, New ZaiFwSeikyuKbnData, kariSeikyuKbnData)
                    '但し、源泉徴収の場合対象科目の請求区分を”6：源泉徴収”にしたものもコントロール区分は不課税なのにそれはクリアされてしまう為、
                    '代表として仮払消費税などコントロール区分が課税の請求区分でココに来るデータにはクリアしない
                    If kariSeikyuKbn.ControlKbn <> "1" Then
                        addedDr.TokureiName = String.Empty
                    End If

                    ' If the source row's JiKarikashiKbn is True, only the copy's value is
                    ' cleared; otherwise only the source's is, so the two rows never both keep it.
                    If targetDr.JiKarikashiKbn Then
                        addedDr.SetJiKarikashiKbnNull()
                    Else

                        'コピーされた後なので、コピー元行について中身を加工したのでコピー元行を参照
                        targetDr.SetJiKarikashiKbnNull()
                    End If
                Else
                    ' Without the shokuchi rewrite, the copy always loses JiKarikashiKbn and the
                    ' source keeps its own.
                    addedDr.SetJiKarikashiKbnNull()
                End If

                ''#2【明細部】
                addedDr.StaticStatus = 80     '/*振替処理前*/
                ' Sticky note title, text and color, the verification flag and the verification
                ' balance are reset, so the copy carries none of the source's notes or check
                ' state.
                addedDr.FusenTitle = String.Empty
                addedDr.FusenText = String.Empty
                addedDr.FusenColorKbn = String.Empty
                addedDr.IsVerification = False
                addedDr.SetVerificationZandakaNull()

                ' Inserting right after the source's position in the table keeps the table order
                ' in step with the incremented sort number.
                CType(uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse, DataTable).Rows.InsertAt(addedDr, CType(uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse, DataTable).Rows.IndexOf(targetDr) + 1)
            End SyncLock


            ' AcceptChanges marks every row, including the renumbered ones, as unchanged, so these
            ' edits no longer show as pending row changes.
            CType(uclShiwakeInput.ShiwakeData.C_ZaiShiwakeListInputControlUse, DataTable).AcceptChanges()

            ' Resets the grid controller's cell state after the underlying rows have moved.
            uclShiwakeInput.dgdShiwakeDenpyo.Controller.InitCell()

            ''コピー後処理(全表示9行を再設定するため、表示分の再設定を行う)
            ''処理は、コピー選択行を起点に最後の行には、新データが入っているので、再表示
            uclShiwakeInput.dgdShiwakeDenpyo.SuspendLayout()
            uclShiwakeInput.dgdShiwakeDenpyo.Redraw = False

            ' Every row from the source down is redrawn, because each of them shifted down by one
            ' after the insert.
            For TargetRowIndex As Integer = beforeMRowIndex To uclShiwakeInput.dgdShiwakeDenpyo.MRows.Count - 1
                uclShiwakeInput.SetMRowValue(TargetRowIndex, False, False)
            Next

            uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = "ImportFlg"
            ' Selects the new copy, which sits one row below the source.
            uclShiwakeInput.dgdShiwakeDenpyo.ActiveMRowIndex = beforeMRowIndex + 1

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF8キー押下時の処理で例外が発生しました。", ex)
        Finally
            ' Runs on every exit, so the Redraw = False and SuspendLayout calls above never leave
            ' the grid frozen.
            uclShiwakeInput.dgdShiwakeDenpyo.Redraw = True
            uclShiwakeInput.dgdShiwakeDenpyo.ResumeLayout()
        End Try
    End Sub
#End Region

#Region "SF9:再マッピング"
    ''' <summary>
    ''' Remaps the journal data only after the user answers Yes; the edit is ended first so
    ''' ReMakeShiwakeData starts from committed values.
    ''' </summary>
    Private Sub uclBaseFunction_SF9KeyDown() Handles uclBaseFunction.SF9KeyDown
        Try

            ''機能が存在しない場合処理を行わない
            If uclBaseFunction.SF9KeyText = "" Then
                Return
            End If

            ''「2.仕訳データを再マッピングしますか？」メッセージの表示 
            If UIUtil.ShowInfomationMessage(My.Resources.frmZaiFtSharedImport_ReMapping, MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                ''仕訳明細の編集中の制御を行っているメソッドを使用して編集モードを終了させる
                uclShiwakeInput.dgdShiwakeDenpyo.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.[End])
                ''再マッピング処理実行
                ReMakeShiwakeData()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF9キー押下時の処理で例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "F9:検索項目欄移動"

    ''' <summary>
    ''' Ends the journal edit, keeps the same journal row active and moves the import list to its
    ''' next row, doing nothing for the BillOne service type.
    ''' </summary>
    Private Sub uclBaseFunction_F9KeyDown() Handles uclBaseFunction.F9KeyDown

        Try
            'F9キー操作の制御
            If uclBaseFunction.F9KeyText = "" Then
                Return
            End If

            'サービスタイプに応じた処理を行う
            'ワンビルの場合は処理を行わない
            If Me._serviceType = ZaiFwConst.SharedImport.ServiceType.BillOne Then

                Return

            End If

            '現在の位置を取得する
            Dim pos As GrapeCity.Win.ElTabelle.MPosition = uclShiwakeInput.dgdShiwakeDenpyo.ActivePosition
            ''仕訳明細の編集中の制御を行っているメソッドを使用して編集モードを終了させる
            uclShiwakeInput.dgdShiwakeDenpyo.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.[End])
            uclShiwakeInput.dgdShiwakeDenpyo.ActiveCellKey = "FusenButton"
            ' pos is read before KeyAction(End), so the journal grid returns to the same row on
            ' the FusenButton cell.
            uclShiwakeInput.dgdShiwakeDenpyo.ActiveMRowIndex = pos.MRow

            '取込管理リストの次の行へ移動する
            If dgdDataList.ActiveMRowIndex < dgdDataList.MaxMRows - 1 Then

                ' The list moves only when it is not on its last row: with MaxMRows 10, index 8
                ' moves to 9 and index 9 stays.
                dgdDataList.ActiveMRowIndex += 1
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9キー押下時に例外が発生しました。", ex)
        End Try

    End Sub

#End Region

#Region "F10:確定"

    ''' <summary>
    ''' F10キー押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            ' Sends F10 through the confirm button's Click handler, so the key and the button run
            ' the same code.
            btnBaseAffirmation.Focus()
            btnBaseAffirmation.PerformClick()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10キー押下時に例外が発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "F12:閉じる"
    ''' <summary>
    ''' Closes only this form; SF12 closes everything through FormController.
    ''' </summary>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            'フォームを閉じる
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12キー押下時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "SF12:すべて閉じる"
    ''' <summary>
    ''' Hands the close to FormController.Instance.AllClose instead of closing just this form.
    ''' </summary>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            ''すべて閉じる
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12キー押下時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#End Region


#Region "【画像拡大表示】ダブルクリックした際に大きな画像を表示する"
    ''' <summary>
    ''' The enlarged window opens only when the page-move label is hidden, so a double-click while
    ''' paging does nothing.
    ''' </summary>
    Private Sub picZoomImage_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles picZoomImage.MouseDoubleClick
        Try

            ''ページ移動ラベルが表示状態なのかを確認する
            If Not picZoomImage.IsPageMoveLabelShow Then

                ''大きな画像を表示する
                ZoomImageWindow()

            End If
        Catch ex As System.OutOfMemoryException
            '画像イメージのサイズが大きくメモリ不足の為、
            'または画像が破損している要因により表示できない為、例外の種類ごとにメッセージを分ける
            frmVoucherImage.Show(Me)
            ' Out-of-memory gets its own message because a very large or damaged image shows up as
            ' this exception type.
            UIUtil.ShowErrorMessage("画像イメージのサイズが大きくメモリ不足、または破損しているため表示できません。", ex)
        Catch ex As Exception
            ' Both catches show frmVoucherImage, with this form as owner, before reporting the
            ' error.
            frmVoucherImage.Show(Me)
            UIUtil.ShowErrorMessage("拡大画像ダブルクリック時の処理で例外が発生しました。", ex)
        End Try
    End Sub
#End Region


End Class
