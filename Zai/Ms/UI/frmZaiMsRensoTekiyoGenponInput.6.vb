' Keyboard navigation, account loading and per-row tax settings for the dgdRensoTekiyo grid. When
' an account is chosen, SelectKamokuCode calls GetData and then SelectRensoTekiyoData.
' SelectRensoTekiyoData sizes the grid, builds the combo editors with SetComboList and fills the
' account's rows. For each non-gray row it calls CallShohizeiKbnLogic, and for rows with a tax
' category it also calls SetShohizeiKbnLogic to decide which of columns 3 to 6 are editable and
' what they default to. Every row shares the same four editor instances, and isGraySet bypasses
' the service logic. isInvalidKazeiKbnUse is set per account before any service call. RowAddInsert
' gives new rows the same defaults as empty padding rows.
Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors


''' <summary>
''' 財産連想摘要マスタ入度画面
''' </summary>
''' <remarks></remarks>
Partial Public Class frmZaiMsRensoTekiyoGenponInput
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

#Region "コントロール"

#End Region

#Region "定数設定"

#End Region


#Region "変数"

#End Region

#Region "DBから切り離されたグリッドのComboボックス用"

    ''' <summary>
    ''' 特殊キー処理
    ''' </summary>
    ''' <param name="keyData">キーボード入力の情報が格納されたオブジェクト</param>
    ''' <returns>false:下位層反映 true:反映しない</returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        Try

            ' Tab or Enter on either cursor option button jumps straight to the grid's first cell
            ' instead of the next control in tab order. Returning True stops any further handling
            ' of the key.
            If Me.ActiveControl.Name.Equals(optCursorIdoSettei0.Name) Then

                Select Case keyData

                    Case System.Windows.Forms.Keys.Tab, System.Windows.Forms.Keys.Return
                        ' Tabキー・Enterキー

                        dgdRensoTekiyo.ActivePosition = New MPosition(0, 0, 0)
                        dgdRensoTekiyo.Focus()

                        Return True

                End Select

            ElseIf Me.ActiveControl.Name.Equals(optCursorIdoSettei1.Name) Then

                ' Keys.Enter and Keys.Return are the same value, so this branch reacts to the same
                ' keys as the branch above.
                If keyData = System.Windows.Forms.Keys.Tab OrElse keyData = System.Windows.Forms.Keys.Enter Then

                    dgdRensoTekiyo.ActivePosition = New MPosition(0, 0, 0)
                    dgdRensoTekiyo.Focus()

                    Return True
                End If

            ElseIf Me.ActiveControl.Name.Equals(btnAffirmation.Name) Then
                ' 決定ボタン

                If keyData = (System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Tab) OrElse keyData = (System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Enter) Then
                    ' Shift+Tabキー・Shift+Enterキー
                    Dim position As Integer

                    ' Shift+Tab or Shift+Enter on the confirm button moves back into the last grid
                    ' row rather than to the previous control.
                    position = dgdRensoTekiyo.MaxMRows - 1

                    If dgdRensoTekiyo.Enabled = True Then

                        ' isNoLeaveCell is True only while ActivePosition is being moved, and it
                        ' is reset before the grid takes focus.
                        isNoLeaveCell = True

                        If isGraySet = True Then
                            ' With gray data the target is always column 1 of the last row.
                            dgdRensoTekiyo.ActivePosition = New MPosition(position, 1, 0)
                        ElseIf optCursorIdoSettei1.Checked = True Then
                            Dim flg As Boolean = False
                            ' With the second option checked, columns are scanned from 6 down to 2
                            ' and, within each column, rows from the last up to 0; the first
                            ' enabled cell is chosen. If no cell is enabled, the active position
                            ' is left as it was.
                            For j As Integer = 6 To 2 Step -1
                                For i As Integer = position To 0 Step -1
                                    If dgdRensoTekiyo.Item(i, j).Enabled = True Then dgdRensoTekiyo.ActivePosition = New MPosition(i, j) : flg = True : Exit For
                                Next
                                ' The inner Exit For leaves only the row loop, so the flag is
                                ' needed to stop the column loop as well.
                                If flg Then Exit For
                            Next
                        ElseIf dgdRensoTekiyo.Item(position, 6).Enabled = True Then
                            ' Otherwise only the last row is checked, from column 6 leftwards to
                            ' column 2, and the first enabled cell is chosen.
                            dgdRensoTekiyo.ActivePosition = New MPosition(position, 6)
                        ElseIf dgdRensoTekiyo.Item(position, 5).Enabled = True Then
                            dgdRensoTekiyo.ActivePosition = New MPosition(position, 5)
                        ElseIf dgdRensoTekiyo.Item(position, 4).Enabled = True Then
                            dgdRensoTekiyo.ActivePosition = New MPosition(position, 4)
                        ElseIf dgdRensoTekiyo.Item(position, 3).Enabled = True Then
                            dgdRensoTekiyo.ActivePosition = New MPosition(position, 3)
                        ElseIf dgdRensoTekiyo.Item(position, 2).Enabled = True Then
                            dgdRensoTekiyo.ActivePosition = New MPosition(position, 2)
                        End If
                        isNoLeaveCell = False
                        dgdRensoTekiyo.Focus()

                    Else
                        ' A disabled grid cannot take focus, so focus goes to the account code
                        ' control instead.
                        uclKamokuCode.Focus()
                    End If

                    Return True
                End If
            End If

            ' Keys and controls not matched above get the base form's handling.
            Return MyBase.ProcessDialogKey(keyData)

        Catch ex As Exception

            ' After an error the function returns False, the Boolean default, without calling the
            ' base handler.
            UIUtil.ShowErrorMessage("特殊キー処理でエラーが発生しました。", ex)

        End Try

    End Function

    ''' <summary>
    ''' 課税区分(MultiRow)コンボボックスの設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetComboList()
        ' The four editors built here are single instances shared by every row's cells in columns
        ' 3 to 6, so their item lists are the same for all rows.
        Dim shohizeiKbnLogicGW As New ZaiFwShohizeiKbnLogicGW()

        Dim i As Integer

        Dim j As Integer

        Dim k As Integer

        Dim l As Integer

        Dim m As Integer
        ' 税率区分
        zeiritsuKbnList = shohizeiKbnLogicGW.GetZeiritsuListInput(userContext, m_ZaiZeiritsuData, 0, CDate(ZeiritsuTekiyoKikanTo))

        ' 入力区分
        inputKbnList = DirectCast(m_ZaiKbnNameInfoData.M_ZaiKbnNameInfo.Select("KbnNameID = 1"), ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())

        ' 税率区分(MultiRow)コンボボックス作成
        Me.zeiritsuComboBoxEditor = New GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor()
        Me.zeiritsuComboBoxEditor.Editable = False

        ' The tax rate list gets a leading empty item only when it has entries, so item index i+1
        ' matches zeiritsuKbnList(i). With an empty list the editor has no items at all.
        If zeiritsuKbnList.Length <> 0 Then
            Me.zeiritsuComboBoxEditor.Items.Add(String.Empty)

            For i = 0 To zeiritsuKbnList.Length - 1
                Me.zeiritsuComboBoxEditor.Items.Add(Me.GetZeiritsuText(i))
            Next
        End If

        ' 入力区分(MultiRow)コンボボックス作成
        Me.nyuryokuComboBoxEditor = New GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor()
        Me.nyuryokuComboBoxEditor.Editable = False

        ' Input categories are the rows with KbnNameID 1, shown by KbnNameItemName1, and they
        ' follow the same empty-first rule as the tax rate list.
        If inputKbnList.Length <> 0 Then
            Me.nyuryokuComboBoxEditor.Items.Add(String.Empty)

            For j = 0 To inputKbnList.Length - 1
                Me.nyuryokuComboBoxEditor.Items.Add(inputKbnList(j).KbnNameItemName1)
            Next
        End If

        ' 請求区分(MultiRow)コンボボックス作成
        Me.seikyuComboBoxEditor = New GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor()
        Me.seikyuComboBoxEditor.Editable = False
        Me.seikyuComboBoxEditor.MaxDropDownItems = 16

        ' The claim list always starts with an empty item and skips entries marked IsMasterHide.
        Me.seikyuComboBoxEditor.Items.Add(String.Empty)

        For k = 0 To Me.seikyuKbnData.Count - 1
            If Me.seikyuKbnData(k).IsMasterHide = False Then
                Me.seikyuComboBoxEditor.Items.Add(Me.GetSeikyuKbnItemValue(Me.seikyuKbnData(k)))
            End If
        Next

        ' 特例(MultiRow)コンボボックス作成
        Me.tokureiComboBoxEditor = New GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor()
        Me.tokureiComboBoxEditor.Editable = False
        Me.tokureiComboBoxEditor.MaxDropDownItems = 16

        Me.tokureiComboBoxEditor.Items.Add(String.Empty)

        ' Special-case entries are added only when the dataset exists and has rows; otherwise the
        ' list holds just the empty item.
        If Me.invoiceTokureiInfoData IsNot Nothing AndAlso Me.invoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo.Rows.Count <> 0 Then
            For l = 0 To Me.invoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo.Rows.Count - 1
                Me.tokureiComboBoxEditor.Items.Add(Me.GetTokureiItemValue(Me.invoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo(l)))
            Next
        End If
        ' Combo Box Editorをセット
        For m = 0 To dgdRensoTekiyo.MaxMRows - 1
            ' Editors are assigned to rows 0 to MaxMRows - 1 as they stand now, so MaxMRows must
            ' be set before this runs. Rows added later get the editors through RowAddInsert.
            dgdRensoTekiyo(m, 3).Editor = Me.zeiritsuComboBoxEditor
            dgdRensoTekiyo(m, 4).Editor = Me.nyuryokuComboBoxEditor
            dgdRensoTekiyo(m, 5).Editor = Me.seikyuComboBoxEditor
            dgdRensoTekiyo(m, 6).Editor = Me.tokureiComboBoxEditor
        Next
    End Sub

    ''' <summary>
    ''' 科目コード設定時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SelectKamokuCode()

        ' isCancel is True for the whole reload and becomes False only after the grid has been
        ' refilled.
        isCancel = True

        ' データ取得
        Call GetData()

        ' データ設定
        dgdRensoTekiyo.Redraw = False

        ' Redraw stays off while the rows are rewritten so the grid repaints once. The account ID
        ' is read only after GetData has run.
        kamokuNaibuID = uclKamokuCode.GetKamokuNaibuID

        Call SelectRensoTekiyoData()

        dgdRensoTekiyo.Redraw = True

        isCancel = False

    End Sub

    ''' <summary>
    ''' オブジェクトを無効化に設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub FrmEnableFalse()
        ' Used when no account is selected, so that neither the cursor options nor the grid can be
        ' edited.
        pnlCursorIdoSettei.Enabled = False
        dgdRensoTekiyo.Enabled = False
    End Sub

    ''' <summary>
    ''' オブジェクトを有効化に設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub FrmEnableTrue()
        pnlCursorIdoSettei.Enabled = True
        dgdRensoTekiyo.Enabled = True
    End Sub

    ''' <summary>
    ''' データ設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SelectRensoTekiyoData()

        ' A kamoku name of Nothing is shown as an empty label.
        lblKamokuName.Text = CStr(IIf(uclKamokuCode.GetKamokuname Is Nothing, String.Empty, uclKamokuCode.GetKamokuname))

        '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
        ' 変数の宣言
        '--------------------------------------------------------------------

        Dim i As Integer

        ' An ID of -1 clears all seven columns of every row and shuts off editing, so no service
        ' calls are made.
        If kamokuNaibuID.Equals(-1) Then
            '科目削除
            ' 全項目クリア
            dgdRensoTekiyo.Clear(New MRange(0, 0, 0, dgdRensoTekiyo.MaxMRows - 1, 6))

            'MultiRow全行入力不可
            Call FrmEnableFalse()

        Else

            'MultiRow全行入力可
            Call FrmEnableTrue()

            ' データ取得
            ' 検索条件
            Dim filter As String = String.Format("KamokuNaibuID = {0}", kamokuNaibuID)

            ' マスタレコード
            Dim rows() As ZaiTekiyoRensoGenponData.M_ZaiTekiyoRensoGenponRow
            ' Only this account's master rows are selected, and the same filter string is reused
            ' for the invalid tax category lookup.
            rows = DirectCast(m_ZaiTekiyoRensoGenponData.M_ZaiTekiyoRensoGenpon.Select(filter), ZaiTekiyoRensoGenponData.M_ZaiTekiyoRensoGenponRow())

            '不適合課税区分設定を取得（全品科目別専用。他科目別、子マスタ共通に流用）
            isInvalidKazeiKbnUse = Me.GetInvalidKazeiKbnUse(filter)
            '課税区分ガイド画面に、不適合課税区分を渡す
            Me.guiKazeiKbnGuide.IsInvalidKazeiKbnUse = Me.isInvalidKazeiKbnUse

            ' 摘要の初期段数追加
            If GridMinimumRowCount < rows.Length Then
                ' The grid never has fewer than GridMinimumRowCount rows. For example, with a
                ' minimum of 10, three records give 10 rows (7 of them empty padding rows), while
                ' 12 records give 12 rows.
                dgdRensoTekiyo.MaxMRows = rows.Length
            Else
                dgdRensoTekiyo.MaxMRows = GridMinimumRowCount
            End If

            dgdRensoTekiyo.Controller.IsSubstituteTextEditor = True
            ' SetComboList runs only after the row count is fixed, so every row, padding rows
            ' included, receives the editors.
            dgdRensoTekiyo.Controller.InitSheet()

            ' Combo Box Editorをセット
            Call SetComboList()

            ' 画面クリア
            ' 全項目クリア
            dgdRensoTekiyo.Clear(New MRange(0, 0, 0, dgdRensoTekiyo.MaxMRows - 1, 6))

            ' rowNumber is rebuilt to hold the indexes 0 to rows.Length - 1 of the loaded records;
            ' padding rows are not added.
            rowNumber = New System.Collections.ArrayList()

            For i = 0 To rows.Length - 1

                ' Columns 0 to 2 take the summary, reading and tax category. Columns 3 to 6 stay
                ' empty unless SetKbn fills them.
                dgdRensoTekiyo(i, 0).Value = rows(i).NTekiyo
                dgdRensoTekiyo(i, 1).Value = rows(i).NFurigana
                dgdRensoTekiyo(i, 2).Value = rows(i).NKazeiKbn

                ' SetKbn runs unless NZeiRituKbn, NInputKbn and NSeikyuKbn are all DBNull; one
                ' non-null value is enough.
                If (IsDBNull(rows(i).NZeiRituKbn) AndAlso IsDBNull(rows(i).NInputKbn) AndAlso IsDBNull(rows(i).NSeikyuKbn)) = False Then
                    ' 該当レコードが追加分であれば表示する
                    ' 課税区分をコンボボックスに変換
                    Call SetKbn(i, rows(i).ZeiRituKbn, rows(i).InputKbn, rows(i).SeikyuKbn, rows(i).TokureiName)
                End If

                ' 画面上のデータがグレーの場合は課税区分を使用不可にする
                If isGraySet = True Then
                    ' For gray data this row makes no service call.
                    Call KbnEnableFalse(i)
                Else

                    ' 課税区分に対応するガイドマスタを呼び出し、有効フラグを取得する
                    '(科目別不適合課税区分を無効とする設定はこの処理内でされる)
                    Dim m_ZaiShohizeiDefaultOutputData As ZaiFwGetKazeiKbnbetsuShohizeiKbnDefaultGenponOutputData

                    ' With no tax category in the row, the account's own KazeiKbn decides only
                    ' whether column 5 is usable; columns 3 and 4 stay locked.
                    If dgdRensoTekiyo.Item(i, 2).Value Is Nothing Then

                        dgdRensoTekiyo.Item(i, 3).Enabled = False
                        dgdRensoTekiyo.Item(i, 4).Enabled = False

                        m_ZaiShohizeiDefaultOutputData = Me.CallShohizeiKbnLogic(i, uclKamokuCode.GetSelectRow.KazeiKbn.ToString())
                        dgdRensoTekiyo.Item(i, 5).Enabled = m_ZaiShohizeiDefaultOutputData.SeikyuYukoKbn
                    Else
                        ' 税率区分設定処理(強制規約適用)
                        m_ZaiShohizeiDefaultOutputData = Me.CallShohizeiKbnLogic(i, dgdRensoTekiyo.Item(i, 2).Text)

                        ' With a tax category, the service result for that category sets the
                        ' enabling and defaults of columns 3 to 6 through SetShohizeiKbnLogic.
                        Call SetShohizeiKbnLogic(i, m_ZaiShohizeiDefaultOutputData, dgdRensoTekiyo.Item(i, 2).Text)
                    End If

                    ' 特例の制御
                    Call SetTokureiEnable(i)
                End If

                rowNumber.Add(i)

            Next

            '摘要の初期段数が確保された場合、空の段に課税区分を使用不可にする
            If rows.Length < GridMinimumRowCount Then
                ' A single service call with row -1 uses the fixed codes in CallShohizeiKbnLogic
                ' and the account's KazeiKbn, and its result is shared by every padding row.
                Dim m_ZaiShohizeiDefaultOutputData As ZaiFwGetKazeiKbnbetsuShohizeiKbnDefaultGenponOutputData = Me.CallShohizeiKbnLogic(-1, uclKamokuCode.GetSelectRow.KazeiKbn.ToString())
                'UI→ロジックの規約通り科目別の不適合課税区分を除いた
                If Me.isGraySet = True Then
                    For i = rows.Length To GridMinimumRowCount - 1
                        ' For gray data the padding rows also lock column 2.
                        dgdRensoTekiyo.Item(i, 2).Enabled = False
                    Next
                End If
                For i = rows.Length To GridMinimumRowCount - 1
                    ' Padding rows get the same settings that RowAddInsert gives a newly added
                    ' row.
                    dgdRensoTekiyo.Item(i, 3).Enabled = False
                    dgdRensoTekiyo.Item(i, 4).Enabled = False
                    dgdRensoTekiyo.Item(i, 5).Enabled = m_ZaiShohizeiDefaultOutputData.SeikyuYukoKbn
                    '改行時の中間段のすり替えと同じ処理をする（特例ボタン無効化）
                    Call SetTokureiEnable(i)
                Next

            End If

        End If

    End Sub

    ''' <summary>
    ''' 課税区分選択後の処理
    ''' </summary>
    ''' <param name="row">行番号</param>
    ''' <param name="kazeiKbn">課税区分</param>
    ''' <remarks></remarks>
    Private Function CallShohizeiKbnLogic(ByVal row As Integer, ByVal kazeiKbn As String) As ZaiFwGetKazeiKbnbetsuShohizeiKbnDefaultGenponOutputData
        'パラメータ
        Dim inData As New ZaiFwGetKazeiKbnbetsuShohizeiKbnDefaultGenponInputData()
        inData.KazeiKbnGenponDs = m_ZaiKazeiKbnGenponData
        inData.ShoriKbn = CStr(0)
        ' NullReplace.NInt turns the category text into the integer the request needs.
        inData.KazeiKbn = NullReplace.NInt(kazeiKbn)
        Dim arrKbn As String()
        ' Row -1 marks a row with no data yet and sends the fixed codes 0, 0 and 2. Any other row
        ' sends the codes that GetKbn derives from the texts in columns 3, 4 and 5, in that order.
        If row = -1 Then
            arrKbn = {"0", "0", "2"}
        Else
            arrKbn = GetKbn(dgdRensoTekiyo.Item(row, 3).Text, dgdRensoTekiyo.Item(row, 4).Text, dgdRensoTekiyo.Item(row, 5).Text)
        End If
        ' 税率
        inData.ZeiritsuKbn = arrKbn(0)
        ' 入力区分
        inData.InputKbn = arrKbn(1)
        ' 請求区分
        inData.SeikyuKbn = arrKbn(2)

        '不適合課税区分設定をセット
        inData.IsInvalidKazeiKbnUse = Me.isInvalidKazeiKbnUse

        ' Each call creates a new gateway and makes one service request, so a load makes one
        ' request per non-gray loaded row plus one more when padding rows exist.
        ' isInvalidKazeiKbnUse must already hold the current account's setting.
        Dim refContract As New ZaiFwShohizeiKbnGenponLogicGW()
        Dim outData As ZaiFwGetKazeiKbnbetsuShohizeiKbnDefaultGenponOutputData
        ' YosoKbn is sent as an empty string when no account row is selected.
        outData = refContract.GetKazeiKbnbetsuShohizeiKbnDefaultGenpon(userContext, inData, If(uclKamokuCode.GetSelectRow() Is Nothing, String.Empty, uclKamokuCode.GetSelectRow.YosoKbn))

        Return outData

    End Function

    ''' <summary>
    ''' 課税区分に応じて課税区分、特例</summary>
    ''' <param name="row">設定する行</param>
    ''' <param name="outputData">課税区分ロジックの返値</param>
    ''' <param name="kazeiKbn">選択された課税区分</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2021/11/22 インボイス購買
    ''' </history>
    Private Sub SetShohizeiKbnLogic(ByVal row As Integer, ByVal outputData As ZaiFwGetKazeiKbnbetsuShohizeiKbnDefaultGenponOutputData, ByVal kazeiKbn As String, Optional ByVal isKazeiDefaultSettei As Boolean = False)

        Dim dg_row As Integer = row

        '課税区分変更時、サーバー通算しないで上記の過去課税区分が決める課税区分デフォルト値で済む内容
        '(税区分、入力区分、請求区分、特例ボタン)の取得を試みる
        Dim beforeOutputData As ZaiFwGetKazeiKbnbetsuShohizeiKbnDefaultGenponOutputData = Nothing

        ' beforeOutputData is fetched only in default-setting mode, using beforeKazeiKbn with this
        ' row's current columns 3 to 5. Every later use is guarded by the same flag, so a Nothing
        ' value is never read.
        If isKazeiDefaultSettei = True Then
            '過去課税区分をキーとした税区分、入力区分、請求区分、特例の更新(旧UI0指定は自動で税込み)
            beforeOutputData = CallShohizeiKbnLogic(dg_row, beforeKazeiKbn)
        End If

        If outputData.KazeiYukoKbn = True Then
            dgdRensoTekiyo.Item(dg_row, 3).Enabled = True
            dgdRensoTekiyo.Item(dg_row, 4).Enabled = True
            dgdRensoTekiyo.Item(dg_row, 5).Enabled = True

            Dim isKbnNoGet As Boolean = False

            ' Categories 42, 43, 52, 53, 62 and 63 force column 4 to InputKbnZeiGai and lock it.
            Select Case NullReplace.NInt(kazeiKbn)
                Case 42, 43, 52, 53, 62, 63
                    isKbnNoGet = True
            End Select

            ' In default-setting mode, when the previous category was not valid, the tax rate is
            ' reset to the last entry of zeiritsuKbnList. The input type is set to InputKbnZeiGai
            ' or InputKbnZeikomi by the rule above.
            If isKazeiDefaultSettei = True AndAlso beforeOutputData.KazeiYukoKbn = False Then
                '有効ではなくなった課税区分を選択している場合、標準税率、入力区分を標準にする）
                If 0 < zeiritsuKbnList.Length Then
                    dgdRensoTekiyo.Item(dg_row, 3).Text = Me.GetZeiritsuText(zeiritsuKbnList.Length - 1)
                End If
                If isKbnNoGet Then
                    dgdRensoTekiyo.Item(dg_row, 4).Text = InputKbnZeiGai
                    dgdRensoTekiyo.Item(dg_row, 4).Enabled = False
                Else
                    dgdRensoTekiyo.Item(dg_row, 4).Text = InputKbnZeikomi
                End If
                'それ以外は何もしない（規約外で手動で変更してた入力とかがそのまま残る）　
            Else
                ' 入力区分選択のデフォルト処理
                If isKbnNoGet = True Then
                    dgdRensoTekiyo.Item(dg_row, 4).Text = InputKbnZeiGai
                    dgdRensoTekiyo.Item(dg_row, 4).Enabled = False
                ElseIf dgdRensoTekiyo.Item(dg_row, 4).Text = InputKbnZeiGai Then
                    dgdRensoTekiyo.Item(dg_row, 4).Text = InputKbnZeikomi
                End If
                'それ以外は何もしない（規約外で手動で変更してた入力とかがそのまま残る）　
            End If
        Else
            ' 税率区分・入力区分選択
            Call SetKbn(dg_row, outputData.ZeiritsuKbn, outputData.InputKbn, outputData.SeikyuKbn, String.Empty)
            ' When the category does not allow tax input, SetKbn writes the service's codes with
            ' an empty special case, and columns 3 and 4 are locked.
            dgdRensoTekiyo.Item(dg_row, 3).Enabled = False
            dgdRensoTekiyo.Item(dg_row, 4).Enabled = False
        End If

        '請求入力が選択可能かどうか
        If outputData.SeikyuYukoKbn = True Then
            dgdRensoTekiyo.Item(dg_row, 5).Enabled = True

            If isKazeiDefaultSettei = True Then
                ' The IsStandard claim option replaces the value only when the previous category
                ' gave no usable claim, either disabled or blank. If no option is marked standard,
                ' the cell is left unchanged.
                If beforeOutputData.SeikyuYukoKbn = False OrElse beforeOutputData.SeikyuKbn.Trim.Equals("") Then
                    'もし、入力更新で請求区分が選択不可なものに変更されていたものは、標準請求区分とする
                    Dim standardOption = seikyuKbnData.FirstOrDefault(Function(s) s.IsStandard)
                    If standardOption IsNot Nothing Then

                        dgdRensoTekiyo(dg_row, 5).Text = Me.GetSeikyuKbnItemValue(standardOption)
                    End If
                End If
            End If

            ' Column 6 is enabled only when the claim option whose SeikyuKbn equals column 5's
            ' text has ControlKbn 1; if no option matches, column 6 is disabled.
            Dim seikyuOption = seikyuKbnData.FirstOrDefault(Function(s) s.SeikyuKbn = dgdRensoTekiyo.Item(dg_row, 5).Text)
            ' ｺﾝﾄﾛｰﾙ区分が1であれば特例ボタン入力可能にし、0であれば使用不可にする
            If seikyuOption IsNot Nothing AndAlso seikyuOption.ControlKbn = "1" Then
                dgdRensoTekiyo.Item(dg_row, 6).Enabled = True
            Else
                dgdRensoTekiyo.Item(dg_row, 6).Enabled = False
            End If
        Else
            ' 特例区分初期化
            Dim problems = seikyuKbnData.FirstOrDefault(Function(s) s.IsProblems)

            ' When claims are not allowed, column 5 is set to the IsProblems option if one exists,
            ' column 6 is cleared, and both columns are locked.
            If problems IsNot Nothing Then
                dgdRensoTekiyo.Item(dg_row, 5).Text = Me.GetSeikyuKbnItemValue(problems)
            End If

            dgdRensoTekiyo.Item(dg_row, 6).Text = ""
            ' 請求区分コンボボックス使用不可
            dgdRensoTekiyo.Item(dg_row, 5).Enabled = False
            ' 特例ボタン使用不可
            dgdRensoTekiyo.Item(dg_row, 6).Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' 行追加・挿入時の課税区分処理
    ''' </summary>
    ''' <param name="row">行番号</param>
    ''' <remarks></remarks>
    Private Sub RowAddInsert(ByVal row As Integer)
        ' A new row gets the same shared editor instances as the rows set up by SetComboList.
        dgdRensoTekiyo(row, 3).Editor = Me.zeiritsuComboBoxEditor
        dgdRensoTekiyo(row, 4).Editor = Me.nyuryokuComboBoxEditor
        dgdRensoTekiyo(row, 5).Editor = Me.seikyuComboBoxEditor
        dgdRensoTekiyo(row, 6).Editor = Me.tokureiComboBoxEditor
        ' 画面上のデータがグレーの場合は課税区分を使用不可にする
        If isGraySet = True Then
            Call KbnEnableFalse(row)
        Else
            ' Like the padding rows, a new row uses the fixed row -1 codes with the account's
            ' KazeiKbn, locks columns 3 and 4, and enables column 5 only if the result allows
            ' claims.
            Dim defaultOutputData As ZaiFwGetKazeiKbnbetsuShohizeiKbnDefaultGenponOutputData = CallShohizeiKbnLogic(-1, uclKamokuCode.GetSelectRow.KazeiKbn.ToString())
            ' 課税区分
            dgdRensoTekiyo.Item(row, 3).Enabled = False
            dgdRensoTekiyo.Item(row, 4).Enabled = False
            dgdRensoTekiyo.Item(row, 5).Enabled = defaultOutputData.SeikyuYukoKbn
            '改行時の中間段のすり替えと同じ処理をする（特例ボタン無効化）
            Call SetTokureiEnable(row)
        End If
    End Sub

#End Region

End Class
