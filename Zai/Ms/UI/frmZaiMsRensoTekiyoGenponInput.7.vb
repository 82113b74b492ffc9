' Maps between the code values in the lookup lists and the display text of the dgdRensoTekiyo
' grid, validates the grid's rows, and writes them back into m_ZaiTekiyoRensoGenponData. GetData's
' column-to-field mapping shows the row layout: column 0 holds the tekiyo text, 1 its furigana, 2
' the kazei kbn, 3 to 5 the zeiritsu, input and seikyu kbn, and 6 the tokurei name. SetKbn turns
' codes into cell text, and GetKbn turns cell text back into codes for both IsAllCheck and
' GetData. IsAllCheck stops at the first failing cell, focuses it, shows a message and returns
' True. PageSave runs GetData, which replaces the current kamoku's rows in the dataset with the
' grid contents, but only while isUpdate is set; AddNewRow sets that flag and GetData clears it.
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.MultiRow

Partial Public Class frmZaiMsRensoTekiyoGenponInput
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

#Region "メンバー変数"

#End Region

#Region "Controlイベント"

#End Region

#Region "プロパティ"

#End Region

#Region "Publicメソッド"

#End Region

#Region "Privateメソッド"
    ''' <summary>
    ''' Fills the display cells of one grid row from stored codes. Columns 3 and 4 come from
    ''' zeiritsuKbnList and inputKbnList, column 5 from seikyuKbnData and column 6 from the tokurei
    ''' info table. An empty code clears its cell, while a code with no match leaves the cell's
    ''' current text untouched.
    ''' </summary>
    Private Sub SetKbn(ByVal row As Integer, ByVal zeiritsuKbn As String, ByVal inputKbn As String,
                       ByVal seikyuKbn As String, ByVal tokureiName As String)

        Dim seikyuItemName As String = seikyuKbn

        '税率項目の設定
        If String.Empty.Equals(zeiritsuKbn) = True Then
            dgdRensoTekiyo(row, 3, 0).Text = String.Empty
        Else
            Dim count As Integer

            ' The loop index is passed to GetZeiritsuText, so the shown text follows the entry's
            ' position in zeiritsuKbnList, and the first entry with a matching code wins.
            For count = 0 To zeiritsuKbnList.Length - 1
                If zeiritsuKbn.Equals(zeiritsuKbnList(count).ZeiritsuKbn) Then
                    dgdRensoTekiyo(row, 3, 0).Text = GetZeiritsuText(count)
                    Exit For
                End If
            Next
        End If

        '入力区分項目の設定
        If String.Empty.Equals(inputKbn) = True Then
            dgdRensoTekiyo(row, 4, 0).Text = String.Empty
        Else
            Dim count As Integer

            For count = 0 To inputKbnList.Length - 1

                ' The code is compared with KbnNameItemID and the cell shows KbnNameItemName1;
                ' GetKbn performs the reverse lookup on the same two fields.
                If inputKbn.Equals(inputKbnList(count).KbnNameItemID) Then
                    dgdRensoTekiyo(row, 4, 0).Text = inputKbnList(count).KbnNameItemName1
                    Exit For
                End If
            Next
        End If

        '請求区分項目キーの設定
        If String.Empty.Equals(seikyuItemName) = True Then
            dgdRensoTekiyo(row, 5, 0).Text = String.Empty
        Else
            ' Matches on the SeikyuKbn code here, while GetKbn matches the other way by comparing
            ' each entry's ToString() with the combo item name of the cell text.
            Dim seikyu = seikyuKbnData.FirstOrDefault(Function(d) seikyuItemName.Equals(
                                                          d.SeikyuKbn))

            If seikyu IsNot Nothing Then
                dgdRensoTekiyo(row, 5, 0).Text = GetSeikyuKbnItemValue(seikyu)
            End If
        End If

        ' Unlike the other columns, the tokurei lookup runs before the empty check. A found entry
        ' sets column 6, an empty name with no matching entry clears it, and a non-empty name with
        ' no match leaves the cell as it was.
        Dim tokurei = invoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo.FirstOrDefault(
            Function(c) tokureiName.Equals(c.TokureiName))

        If tokurei IsNot Nothing Then
            dgdRensoTekiyo(row, 6, 0).Text = GetTokureiItemValue(tokurei)
        Else
            If tokureiName = String.Empty Then
                dgdRensoTekiyo(row, 6, 0).Text = String.Empty
            End If
        End If
    End Sub

    ''' <summary>
    ''' 連写摘要区分を取得するメソッド
    ''' </summary>
    ''' <param name="zeiritsu">画面入力された税率区分項目値</param>
    ''' <param name="input">画面入力された入力区分項目値</param>
    ''' <param name="seikyu">画面入力された請求区分項目キー</param>
    ''' <returns>区分文字列配列</returns>
    ''' <remarks>[0]：税率 [1]：入力 [2]：請求</remarks>
    Private Function GetKbn(ByVal zeiritsu As String, ByVal input As String, ByVal seikyu As String) As String()
        ' Dim kbns(2) gives upper bound 2, so the array has three elements. Each starts empty, so
        ' a text with no match yields an empty code, which GetData treats as leaving that field
        ' unset.
        Dim kbns(2) As String

        kbns(0) = String.Empty
        kbns(1) = String.Empty
        kbns(2) = String.Empty

        For i As Integer = 0 To zeiritsuKbnList.Length - 1
            ' Compares against the same GetZeiritsuText(i) that SetKbn writes, so a code shown by
            ' SetKbn comes back as the same ZeiritsuKbn here.
            If zeiritsu.Equals(GetZeiritsuText(i)) Then
                kbns(0) = zeiritsuKbnList(i).ZeiritsuKbn
                Exit For
            End If
        Next

        For i As Integer = 0 To inputKbnList.Length - 1
            If input.Equals(inputKbnList(i).KbnNameItemName1) Then
                kbns(1) = inputKbnList(i).KbnNameItemID
                Exit For
            End If
        Next

        ' The seikyu cell text is reduced to its item name by GetComboItemName. An empty name
        ' skips the lookup, and kbns(2) stays empty.
        Dim seikyuItemName = GetComboItemName(seikyu)        '項目名取得

        If seikyuItemName <> String.Empty Then
            '請求区分
            Dim seikyuData = seikyuKbnData.FirstOrDefault(Function(d) seikyuItemName.Equals(
                                                          d.ToString()))

            If seikyuData IsNot Nothing Then
                kbns(2) = seikyuData.SeikyuKbn
            End If
        End If

        Return kbns

    End Function

    ''' <summary>
    ''' 各区分を使用不能にする処理
    ''' </summary>
    ''' <param name="row">対象行</param>
    ''' <remarks></remarks>
    Private Sub KbnEnableFalse(ByVal row As Integer)
        ' Disables columns 2 to 6 of the row, leaving the text and furigana editable. The first
        ' two passes of IsAllCheck skip rows whose column 2 is disabled.
        dgdRensoTekiyo(row, 2, 0).Enabled = False
        dgdRensoTekiyo(row, 3, 0).Enabled = False
        dgdRensoTekiyo(row, 4, 0).Enabled = False
        dgdRensoTekiyo(row, 5, 0).Enabled = False
        dgdRensoTekiyo(row, 6, 0).Enabled = False
    End Sub

    ''' <summary>
    ''' 画面の項目の入力チェックを行う
    ''' </summary>
    ''' <returns>
    '''   True  : エラーあり
    '''   False : エラーなし
    ''' </returns>
    ''' <remarks></remarks>
    Friend Function IsAllCheck() As Boolean
        ' While isGraySet is True no check runs and the method reports no error.
        If isGraySet = True Then
            Return False
        End If

        ' mPos keeps the failing cell's position so the code can mark the cell and return to it
        ' after moving away.
        Dim mPos As MPosition

        '課税区分チェック
        For i As Integer = 0 To dgdRensoTekiyo.MaxMRows - 1

            ' First pass: every row whose kazei kbn cell is filled and enabled goes through
            ' CallShohizeiKbnLogic, and a Code of 1 ends the whole check at that row.
            If String.Empty.Equals(dgdRensoTekiyo(i, 2, 0).Text) = False Then

                If dgdRensoTekiyo(i, 2, 0).Enabled = True Then
                    '■画面上項目の値から課税区分初期値等を取得、税率ロジック処理クラスを呼び出す
                    Dim result = CallShohizeiKbnLogic(
                        i, dgdRensoTekiyo(i, 2, 0).Text)

                    ' Only Code 1 is an error here. Any other result goes to SetShohizeiKbnLogic
                    ' together with the row's current column 2 text, before the later passes read
                    ' the row.
                    If result.Code = 1 Then
                        dgdRensoTekiyo.Focus()

                        mPos = New MPosition(i, 2, 0)
                        ' isNoLeaveCell is raised only for the length of each position change made
                        ' from code and lowered right after it.
                        isNoLeaveCell = True
                        dgdRensoTekiyo.ActivePosition = mPos
                        isNoLeaveCell = False

                        'エラーをセット
                        dgdRensoTekiyo.Controller.SetCellError(mPos)

                        'メッセージ表示(課税区分入力エラー)
                        UIUtil.ShowMessage(userContext, ErrKazeiKbn)

                        ' The rejected value is replaced by beforeKazeiKbn and the guide is shown
                        ' again. Unlike the later error branches, this branch does not call
                        ' ClearCellError after the message.
                        dgdRensoTekiyo(i, 2, 0).Text = beforeKazeiKbn

                        guiKazeiKbnGuide.DisplayGuide()

                        ' エラーセルにフォーカスを移す
                        isNoLeaveCell = True
                        ' Moving to column 0 and then back to mPos re-enters the error cell, so it
                        ' is the active cell once the message has closed.
                        dgdRensoTekiyo.ActivePosition = New MPosition(i, 0, 0)
                        dgdRensoTekiyo.ActivePosition = mPos
                        isNoLeaveCell = False

                        Return True
                    Else
                        ' 課税区分のチェック後の共通処理
                        SetShohizeiKbnLogic(
                            i,
                            result,
                            dgdRensoTekiyo(i, 2, 0).Text,
                            False)
                    End If
                End If
            End If

        Next i


        '各区分項目の入力チェック
        For i As Integer = 0 To dgdRensoTekiyo.MaxMRows - 1
            With dgdRensoTekiyo
                ' Second pass: a row with tekiyo text and a filled, enabled kazei kbn fails if its
                ' zeiritsu (column 3) or input (column 4) cell is enabled but empty. Zeiritsu is
                ' checked first, and the first empty cell found returns True.
                If Not String.Empty.Equals(.Item(i, 0, 0).Text) Then
                    If Not String.Empty.Equals(.Item(i, 2, 0).Text) Then

                        If .Item(i, 2, 0).Enabled Then

                            '税率区分未入力チェック
                            If String.Empty.Equals(.Item(i, 3, 0).Text) Then
                                If .Item(i, 3, 0).Enabled Then
                                    .Focus()

                                    mPos = New MPosition(i, 3, 0)

                                    isNoLeaveCell = True

                                    dgdRensoTekiyo.ActivePosition = mPos

                                    isNoLeaveCell = False

                                    'エラーをセット
                                    .Controller.SetCellError(mPos)

                                    'メッセージ表示(税率区分入力エラー)
                                    UIUtil.ShowMessage(userContext, ErrZeiritsuKbn)

                                    ' エラー解除
                                    .Controller.ClearCellError(mPos)

                                    ' The error mark is cleared right after the message, so only
                                    ' the returned focus points at the cell afterwards.
                                    isNoLeaveCell = True

                                    .ActivePosition = New MPosition(i, 0, 0)
                                    .ActivePosition = mPos

                                    isNoLeaveCell = False

                                    Return True
                                End If
                            End If

                            '入力区分未入力チェック
                            If String.Empty.Equals(.Item(i, 4, 0).Text) Then
                                If .Item(i, 4, 0).Enabled Then
                                    .Focus()

                                    mPos = New MPosition(i, 4, 0)

                                    isNoLeaveCell = True

                                    dgdRensoTekiyo.ActivePosition = mPos

                                    isNoLeaveCell = False

                                    'エラーをセット
                                    .Controller.SetCellError(mPos)

                                    'メッセージ表示(入力区分入力エラー)
                                    UIUtil.ShowMessage(userContext, ErrInputKbn)

                                    ' エラー解除
                                    .Controller.ClearCellError(mPos)

                                    isNoLeaveCell = True

                                    .ActivePosition = New MPosition(i, 0, 0)
                                    .ActivePosition = mPos

                                    isNoLeaveCell = False

                                    Return True
                                End If
                            End If


                        End If

                    End If
                End If
            End With
        Next


        ' resultCode stays 0 unless a server check fails. It carries the result past the Finally
        ' block, because Exit Try leaves the loop and the Try together.
        Dim resultCode As Integer

        Try
            '■各行の区分項目の数分ループ
            For i As Integer = 0 To dgdRensoTekiyo.MaxMRows - 1
                ' Third pass: each row with tekiyo text and a non-Nothing kazei kbn Value goes to
                ' the server check, whether or not its cells are enabled.
                If Not String.Empty.Equals(dgdRensoTekiyo(i, 0, 0).Text) Then
                    If Not dgdRensoTekiyo(i, 2, 0).Value Is Nothing Then
                        '課税の場合

                        '■画面上の請求対象区分項目の値から課税区分初期値等を取得、
                        '■税率ロジック処理クラスを呼び出す
                        Dim logic As New ZaiFwIsTekiyoGenponKazeiKbnErrorInputData
                        ' The check receives the kazei kbn genpon and zeiritsu datasets plus the
                        ' row's codes, with the texts of columns 3 to 5 turned back into codes by
                        ' GetKbn.
                        logic.KazeiKbnGenponDs = m_ZaiKazeiKbnGenponData
                        logic.ZeiritsuDs = m_ZaiZeiritsuData
                        logic.KazeiKbn =
                            NullReplace.NInt(dgdRensoTekiyo(i, 2, 0).Text)

                        Dim kbns() As String

                        kbns = GetKbn(dgdRensoTekiyo(i, 3, 0).Text,
                                      dgdRensoTekiyo(i, 4, 0).Text,
                                      dgdRensoTekiyo(i, 5, 0).Text)

                        logic.ZeiritsuKbn = kbns(0)
                        logic.InputKbn = kbns(1)
                        logic.SeikyuKbn = kbns(2)

                        '仮受仮払区分は"0"にする
                        logic.KariKashiKbn = "0"
                        logic.IsInvalidKazeiKbnUse = Me.isInvalidKazeiKbnUse

                        Dim code As Integer

                        Dim gateway As New ZaiFwShohizeiKbnGenponLogicGW

                        ' IsKariukeKaribaraiShohizeiNaibuID chooses which gateway method runs;
                        ' both results are read with the same code meanings below.
                        If Me.IsKariukeKaribaraiShohizeiNaibuID() = True Then
                            code = gateway.IsTekiyoGenponKazeiKbnError_Zeigaku(userContext, logic)
                        Else
                            code = gateway.IsTekiyoGenponKazeiKbnError(userContext, logic)
                        End If

                        ' Result codes map to cells: 1 to kazei kbn (column 2), 2 to input (column
                        ' 4), 3 to zeiritsu (column 3) and 4 to seikyu (column 5). Any other value
                        ' lets the loop continue with the next row.
                        If code.Equals(1) Then

                            '課税区分エラー
                            isKazeiKbnGuideDisplay = False

                            dgdRensoTekiyo.Focus()

                            mPos = New MPosition(i, 2, 0)

                            isNoLeaveCell = True
                            dgdRensoTekiyo.ActivePosition = mPos
                            ' isKazeiKbnGuideDisplay is False only while focus moves into the
                            ' kazei kbn cell. The Finally block also sets it back to True on every
                            ' exit from the Try.
                            isKazeiKbnGuideDisplay = True
                            isNoLeaveCell = False

                            'エラーをセット
                            dgdRensoTekiyo.Controller.SetCellError(mPos)

                            'メッセージ表示(課税区分入力エラー)
                            UIUtil.ShowMessage(userContext, ErrKazeiKbn)

                            '■エラー解除
                            dgdRensoTekiyo.Controller.ClearCellError(mPos)

                            isNoLeaveCell = True

                            dgdRensoTekiyo.ActivePosition = New MPosition(i, 0, 0)

                            ' For a kazei kbn of 0, the cell is set to "0" and SetKbn writes
                            ' zeiritsu and input code "0" and seikyu code "2". It also clears
                            ' column 6 unless a tokurei entry has an empty name.
                            If logic.KazeiKbn = 0 Then
                                dgdRensoTekiyo(mPos).Text = "0"

                                '行番号,税率区分,入力区分,請求区分,特例名をセット
                                SetKbn(mPos.MRow, "0", "0", "2", String.Empty)

                            End If

                            '直前にエラーが発生したセルにポジションを戻す
                            dgdRensoTekiyo.ActivePosition = mPos

                            isNoLeaveCell = False

                            resultCode = 1
                            ' Exit Try leaves both the For loop and the Try and runs Finally, so
                            ' the remaining rows go unchecked.
                            Exit Try

                        ElseIf code.Equals(2) Then

                            '入力区分エラー
                            dgdRensoTekiyo.Focus()

                            mPos = New MPosition(i, 4, 0)

                            isNoLeaveCell = True
                            dgdRensoTekiyo.ActivePosition = mPos
                            isNoLeaveCell = False

                            'エラーをセット
                            dgdRensoTekiyo.Controller.SetCellError(mPos)

                            'メッセージ表示(入力区分入力エラー)
                            UIUtil.ShowMessage(userContext, ErrInputKbn)

                            '■エラー解除
                            dgdRensoTekiyo.Controller.ClearCellError(mPos)

                            isNoLeaveCell = True

                            dgdRensoTekiyo.ActivePosition = New MPosition(i, 0, 0)

                            '直前にエラーが発生したセルにポジションを戻す
                            dgdRensoTekiyo.ActivePosition = mPos


                            isNoLeaveCell = False

                            resultCode = 1
                            Exit Try


                        ElseIf code.Equals(3) Then

                            '税率区分エラー
                            dgdRensoTekiyo.Focus()

                            mPos = New MPosition(i, 3, 0)

                            isNoLeaveCell = True
                            dgdRensoTekiyo.ActivePosition = mPos
                            isNoLeaveCell = False

                            'エラーをセット
                            dgdRensoTekiyo.Controller.SetCellError(mPos)

                            'メッセージ表示(税率区分入力エラー)
                            UIUtil.ShowMessage(userContext, ErrZeiritsuKbn)

                            '■エラー解除
                            dgdRensoTekiyo.Controller.ClearCellError(mPos)

                            isNoLeaveCell = True

                            dgdRensoTekiyo.ActivePosition = New MPosition(i, 0, 0)

                            '直前にエラーが発生したセルにポジションを戻す
                            dgdRensoTekiyo.ActivePosition = mPos


                            isNoLeaveCell = False

                            resultCode = 1
                            Exit Try

                        ElseIf code.Equals(4) Then

                            '請求区分エラー
                            dgdRensoTekiyo.Focus()


                            mPos = New MPosition(i, 5, 0)

                            isNoLeaveCell = True
                            dgdRensoTekiyo.ActivePosition = mPos
                            isNoLeaveCell = False

                            'エラーをセット
                            dgdRensoTekiyo.Controller.SetCellError(mPos)

                            'メッセージ表示(請求区分入力エラー)
                            UIUtil.ShowMessage(userContext, ErrSeikyuKbn)

                            '■エラー解除
                            dgdRensoTekiyo.Controller.ClearCellError(mPos)

                            isNoLeaveCell = True

                            dgdRensoTekiyo.ActivePosition = New MPosition(i, 0, 0)

                            '直前にエラーが発生したセルにポジションを戻す
                            dgdRensoTekiyo.ActivePosition = mPos


                            isNoLeaveCell = False

                            resultCode = 1
                            Exit Try
                        End If
                    End If
                End If
            Next i
        Finally
            ' Runs on every exit from the Try, including an exception, so isKazeiKbnGuideDisplay
            ' is True whenever the method ends.
            If isKazeiKbnGuideDisplay = False Then
                isKazeiKbnGuideDisplay = True
            End If
        End Try

        If resultCode = 1 Then
            ' EXITでエラーを返す
            Return True
        End If

        Return False

    End Function
#End Region

    ''' <summary>
    ''' 画面の保存処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean

        ' Saving only moves the grid contents into m_ZaiTekiyoRensoGenponData through GetData.
        GetData()

        ' Nothing converted to Boolean is False, so this method always returns False.
        Return Nothing

    End Function

#Region "Zai側で作成分"

    ''' <summary>
    ''' 画面データを取得する
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub GetData()
        ' Nothing happens unless isUpdate is True and kamokuNaibuID is not -1.
        If isUpdate = False Then
            Exit Sub
        End If

        If kamokuNaibuID = -1 Then
            Exit Sub
        End If

        Dim searchFlag As Boolean = False
        ' Each kamoku ID is added to updateKamokuNaibuID at most once, however many times its rows
        ' are rebuilt.
        For i As Integer = 0 To updateKamokuNaibuID.Count - 1
            If kamokuNaibuID = CInt(updateKamokuNaibuID.Item(i)) Then
                searchFlag = True
                Exit For
            End If
        Next
        If searchFlag = False Then
            updateKamokuNaibuID.Add(kamokuNaibuID)
        End If

        Dim rows() As ZaiTekiyoRensoGenponData.M_ZaiTekiyoRensoGenponRow

        '勘定科目内部IDで選択する
        rows = CType(m_ZaiTekiyoRensoGenponData.M_ZaiTekiyoRensoGenpon.
            Select(String.Format("KamokuNaibuID = {0}", kamokuNaibuID)),
            ZaiTekiyoRensoGenponData.M_ZaiTekiyoRensoGenponRow())

        Dim updateData As New ZaiTekiyoRensoGenponData

        If rows.Length <> 0 Then

            For i As Integer = 0 To rows.Length - 1

                Dim row As System.Data.DataRow = updateData.M_ZaiTekiyoRensoGenpon.NewM_ZaiTekiyoRensoGenponRow

                row.ItemArray = rows(i).ItemArray

                updateData.M_ZaiTekiyoRensoGenpon.AddM_ZaiTekiyoRensoGenponRow(
                    CType(row, ZaiTekiyoRensoGenponData.M_ZaiTekiyoRensoGenponRow))

            Next

            ' Deleting from the last index down keeps the indexes of rows not yet visited valid.
            For i As Integer = m_ZaiTekiyoRensoGenponData.M_ZaiTekiyoRensoGenpon.Count - 1 To 0 Step -1

                If m_ZaiTekiyoRensoGenponData.M_ZaiTekiyoRensoGenpon(i).KamokuNaibuID.Equals(kamokuNaibuID) Then
                    m_ZaiTekiyoRensoGenponData.M_ZaiTekiyoRensoGenpon.RemoveM_ZaiTekiyoRensoGenponRow(m_ZaiTekiyoRensoGenponData.M_ZaiTekiyoRensoGenpon(i))
                End If

            Next
        End If

        ' rowNumberIndex walks the rowNumber list alongside the grid, and updateRowNumber numbers
        ' the saved rows from 1.
        Dim rowNumberIndex As Integer = 0
        Dim updateRowNumber As Integer = 1

        For i As Integer = 0 To dgdRensoTekiyo.MaxMRows - 1

            Dim useCount As Integer = 0

            ' When grid row i equals the next rowNumber entry, it takes the UseCount of the copied
            ' row at that same index, and any other row starts at 0. For example, with rowNumber
            ' {0, 2}, grid row 0 gets the first copied count, row 2 the second, and rows 1 and 3
            ' get 0. The index advances even when the row is then skipped as blank.
            If rowNumber.Count <> 0 AndAlso rowNumberIndex < rowNumber.Count AndAlso i.Equals(CInt(rowNumber(rowNumberIndex))) Then
                useCount = updateData.M_ZaiTekiyoRensoGenpon(rowNumberIndex).UseCount
                rowNumberIndex += 1
            End If
            ' Rows whose text is empty after RemoveSpace are not saved, and the numbering closes
            ' the gap: if only grid rows 0 and 2 have text, they are stored as RensoTekiyoNumber 1
            ' and 2.
            If String.Empty.Equals(Framework.Library.Strings.RemoveSpace(dgdRensoTekiyo(i, 0, 0).Text)) = False Then
                Dim row As ZaiTekiyoRensoGenponData.M_ZaiTekiyoRensoGenponRow = m_ZaiTekiyoRensoGenponData.M_ZaiTekiyoRensoGenpon.NewM_ZaiTekiyoRensoGenponRow
                row.NJimushoID = userContext.JimushoID
                row.NKamokuTaikeiNaibuID = kamokuTaikeiNaibuID
                row.NKamokuNaibuID = kamokuNaibuID
                row.NRensoTekiyoNumber = updateRowNumber
                row.NUseCount = useCount
                row.NTekiyo = dgdRensoTekiyo.Controller.GetDBValue(New MPosition(i, 0, 0))
                row.NFurigana = dgdRensoTekiyo.Controller.GetDBValue(New MPosition(i, 1, 0))
                row.NKazeiKbn = dgdRensoTekiyo.Controller.GetDBValue(New MPosition(i, 2, 0))

                ' Only when all three kbn cells are empty are the three fields set to DBNull.
                ' Otherwise any code GetKbn returns empty is left at the new row's default.
                If dgdRensoTekiyo(i, 3, 0).Text.Equals(String.Empty) AndAlso
                    dgdRensoTekiyo(i, 4, 0).Text.Equals(String.Empty) AndAlso
                    dgdRensoTekiyo(i, 5, 0).Text.Equals(String.Empty) Then

                    row.NZeiRituKbn = DBNull.Value
                    row.NInputKbn = DBNull.Value
                    row.NSeikyuKbn = DBNull.Value

                Else

                    Dim kbns() As String

                    kbns = GetKbn(dgdRensoTekiyo(i, 3, 0).Text, dgdRensoTekiyo(i, 4, 0).Text, dgdRensoTekiyo(i, 5, 0).Text)

                    If kbns(0).Equals(String.Empty) = False Then
                        row.NZeiRituKbn = kbns(0)
                    End If

                    If kbns(1).Equals(String.Empty) = False Then
                        row.NInputKbn = kbns(1)
                    End If

                    If kbns(2).Equals(String.Empty) = False Then
                        row.NSeikyuKbn = kbns(2)
                    End If

                End If

                ' The tokurei column is stored as its combo item name in TokureiName, the field
                ' SetKbn's tokurei lookup matches on.
                row.TokureiName = GetComboItemName(dgdRensoTekiyo(i, 6, 0).Text)

                m_ZaiTekiyoRensoGenponData.M_ZaiTekiyoRensoGenpon.AddM_ZaiTekiyoRensoGenponRow(row)

                updateRowNumber += 1

            End If
        Next

        ' Clearing isUpdate makes further calls do nothing until something sets it again, such as
        ' AddNewRow.
        isUpdate = False

    End Sub

    ''' <summary>
    ''' 行を追加する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AddNewRow()
        ' No row is added while isKazeiKbnError is True.
        If isKazeiKbnError = True Then
            Exit Sub
        End If

        Dim column As Integer
        Dim row As Integer

        row = dgdRensoTekiyo.ActivePosition.MRow

        column = dgdRensoTekiyo.ActivePosition.Column

        ' Editing is switched off and redraw suspended while the active cell jumps around; both
        ' are restored at the end.
        dgdRensoTekiyo.EditType = EditType.None
        dgdRensoTekiyo.KeyAction(MKeyAction.ControlEnd)


        dgdRensoTekiyo.Redraw = False

        isNoLeaveCell = True
        dgdRensoTekiyo.ActivePosition = New MPosition(row, 0, 0)
        isNoLeaveCell = False

        ' When the move started in the kazei kbn column, the SF2 and SF3 keys are blanked and
        ' disabled and the kazei kbn guide is removed, since that cell is no longer active.
        If column = 2 Then
            uclBaseFunction.SF2KeyText = String.Empty
            uclBaseFunction.SF2Enabled = False
            uclBaseFunction.SF3KeyText = String.Empty
            uclBaseFunction.SF3Enabled = False
            guiKazeiKbnGuide.DeleteGuide()
        End If

        ' AddLine is called with the last row active. MaxMRows then counts the new line, so the
        ' second assignment moves to the added row, which RowAddInsert receives by index.
        dgdRensoTekiyo.ActivePosition = New MPosition(dgdRensoTekiyo.MaxMRows - 1, 0, 0)
        dgdRensoTekiyo.Controller.AddLine()
        dgdRensoTekiyo.ActivePosition = New MPosition(dgdRensoTekiyo.MaxMRows - 1, 0, 0)

        RowAddInsert(dgdRensoTekiyo.MaxMRows - 1)

        ' 値を追加した後でisUpdateをTrueにする
        isUpdate = True

        dgdRensoTekiyo.Redraw = True
        dgdRensoTekiyo.EditType = EditType.Cell
    End Sub


#End Region

End Class
