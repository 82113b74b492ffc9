' Maintains the account-subject grid shtKanjoKamoku: it validates edits, turns its display texts
' into stored codes, and saves the results. Before an edit, CurrentValueEvacuation records the
' active cell's value so that IsKamokuCodeCheck can roll a rejected code back. AddWriteRow
' collects changed accounts in writeZaiKanjoKamokuData. IsScreenCheck checks those rows' tax
' settings through GetKbn and the shohizei gateway. DataSave then calls GetData to copy grid
' values into kanjoKamokuData before sending everything to the business gateway. The isNoSet field
' is held True while the code itself writes to the grid and is cleared afterwards.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports System.Text
Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmZaiMsKanjoKamokuInput
    Inherits frmZaiFwFormBase

#Region "定数定義"

    '2009.11.10 id:100438 「未使用」の文字は、システムで必ず共通定数定数の値を設定すﾞ
    '変更開始
    '変更終了

    '10016
#End Region

#Region "メンバー変数定義"

    '2010.10.05 #12961 [在勤]起動に時間がかかる


    '税率リスト
    '税率変更区分
    '入力区分
    '請求区分

    '2009.10.14 id:100138 [在勤]科目仮登録から戻った場合の新規登録時新規区分が「2：科目」となる不具合を修正

#End Region

    ''' <summary>
    ''' 科目コード検索
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SelectKamokuCode()
        Dim kamokuCode As String
        Dim pos As Position

        ' The search text must equal a row's column 1 text exactly, and only the first matching
        ' row is used; with no match the grid is left alone.
        kamokuCode = Me.uclAtamaDashiKamokuCode.Text
        For rowIndex As Integer = 0 To Me.shtKanjoKamoku.MaxRows - 1
            If kamokuCode.Equals(Me.shtKanjoKamoku(1, rowIndex).Text) Then
                ' Column 0 cannot take focus on some rows, so the cursor falls back to the code
                ' column 1 on that row.
                If Me.shtKanjoKamoku(0, rowIndex).Enabled = False Then
                    pos = New Position(1, rowIndex)
                Else
                    pos = New Position(0, rowIndex)
                End If
                Me.shtKanjoKamoku.ActivePosition = pos
                ZaiFw2GridUtility.ScrollTopLeft(Me.shtKanjoKamoku, pos)
                Me.shtKanjoKamoku.Focus()
                Exit For
            End If
        Next

        ' The search box is cleared whether or not a row matched, so each search starts from fresh
        ' input.
        Me.uclAtamaDashiKamokuCode.Text = String.Empty

    End Sub

    ''' <summary>
    ''' 漢字科目の行算、使用区分をチェックする
    ''' </summary>
    ''' <param name="row">行インデックス</param>
    ''' <param name="column">列インデックス</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsShiyoKbnCheck(ByVal row As Integer, ByVal column As Integer) As Boolean
        Dim kazeiKbnRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow()
        Dim kamokuCode As Integer
        Dim resultText As String

        ' The account is located by its numeric code from the grid, and the first data row with
        ' that code supplies the internal ID the usage check needs.
        kamokuCode = NullReplace.NInt(Me.shtKanjoKamoku(1, row).Text)
        kazeiKbnRow = kanjoKamokuData.M_ZaiKanjoKamoku.Select("KamokuCode =" & kamokuCode)
        resultText = New ZaiFw2DeleteCheckLogicGW().CheckKamokuShiyoUmu(Me.UserContext, kazeiKbnRow(0).KamokuNaibuID)

        ' An empty message means the account has no usage that blocks unticking it, so column 0 is
        ' confirmed as False and the change is accepted.
        If resultText.Equals(String.Empty) Then
            Me.shtKanjoKamoku(0, row).Value = False
            Return True
        End If

        Dim pos As New Position(0, row)
        Me.shtKanjoKamoku.Controller.SetCellError(pos)
        UIUtil.ShowMessage(Me.UserContext, resultText)
        ' While isNoSet is True, the active cell is forced back to True and its error mark is
        ' cleared, and F6 is restored to its text and enabled.
        isNoSet = True
        Me.shtKanjoKamoku.ActiveCell.Value = True
        Me.shtKanjoKamoku.Controller.ClearCellError(Me.shtKanjoKamoku.ActivePosition)
        Me.uclBaseFunction.F6KeyText = F6KeyText
        Me.uclBaseFunction.F6Enabled = True
        isNoSet = False

        Return False

    End Function

    ''' <summary>
    ''' 科目コードの二重入力チェック
    ''' </summary>
    ''' <param name="row">行インデックス</param>
    ''' <param name="column">列インデックス</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsKamokuCodeCheck(ByVal row As Integer, ByVal column As Integer) As Boolean
        Dim pos As Position

        ' Only edits to the code column 1 are checked; any other column returns True without
        ' checks.
        If column = 1 Then
            ' An empty code or "0" is rejected, and the cell is restored to the value
            ' CurrentValueEvacuation saved before editing.
            If Me.shtKanjoKamoku.ActiveCell.Text.Equals(String.Empty) _
                OrElse Me.shtKanjoKamoku.ActiveCell.Text.Equals("0") Then
                pos = New Position(1, row)

                Me.shtKanjoKamoku.Controller.SetCellError(pos)
                UIUtil.ShowMessage(Me.UserContext, Err_KamokuCode)
                isNoSet = True
                Me.shtKanjoKamoku.ActiveCell.Text = beforeChangeKamokuCode
                isNoSet = False
                Return False
            End If

            ' Every other row is scanned, and codes are compared as NullReplace.NInt values rather
            ' than raw text, so the match depends on that conversion.
            For checkRow As Integer = 0 To Me.shtKanjoKamoku.MaxRows - 1
                If row <> checkRow _
                    AndAlso NullReplace.NInt(Me.shtKanjoKamoku.ActiveCell.Text).Equals(NullReplace.NInt(Me.shtKanjoKamoku(1, checkRow).Text)) Then

                    pos = New Position(1, row)

                    Me.shtKanjoKamoku.Controller.SetCellError(pos)
                    UIUtil.ShowMessage(Me.UserContext, Err_DuplicationKanjoCode)
                    isNoSet = True
                    Me.shtKanjoKamoku.ActiveCell.Text = beforeChangeKamokuCode
                    isNoSet = False
                    Return False
                End If
            Next
        End If

        Return True
    End Function

    ''' <summary>
    ''' 画面上のチェック
    ''' </summary>
    ''' <returns>True:チェックOK False:NG</returns>
    ''' <remarks></remarks>
    Private Function IsScreenCheck() As Boolean

        ' An error already raised on the active cell stops the check at once, before any row is
        ' examined.
        If isActiveErr Then
            Return False
        End If

        If Me.IsKamokuCodeCheck(Me.shtKanjoKamoku.ActivePosition.Row, Me.shtKanjoKamoku.ActivePosition.Column) = False Then
            Return False
        End If

        Dim errCheckInputData As ZaiFw2KamokuKazeiKbnErrCheckInputData
        Dim KazeiKbnbetsuShohizeiKbnDefaultSetteiData As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData

        ' The tax checks run only when column 8 of the first row is enabled, which is taken as a
        ' sign that the tax columns can be edited at all.
        If Me.shtKanjoKamoku(8, 0).Enabled = True Then
            Dim checkRows As New System.Collections.Generic.List(Of Integer)

            ' Each pending row is mapped to the first grid row with the same code. The row numbers
            ' are then sorted, so errors are reported from top to bottom whatever order the
            ' pending rows have.
            For Each targetKamokuData As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow In writeZaiKanjoKamokuData.M_ZaiKanjoKamoku
                For rowIndex As Integer = 0 To Me.shtKanjoKamoku.MaxRows - 1
                    If targetKamokuData.KamokuCode.Equals(NullReplace.NInt(Me.shtKanjoKamoku(1, rowIndex).Text)) Then
                        checkRows.Add(rowIndex)
                        Exit For
                    End If
                Next
            Next targetKamokuData
            checkRows.Sort()

            Try
                errCheckInputData = New ZaiFw2KamokuKazeiKbnErrCheckInputData
                errCheckInputData.ZeiritsuDs = zeiritsuData
                errCheckInputData.KazeiKbnDs = kazeiKbnData
                ' The client's business-category and taxation type come from the first row of the
                ' client info and are the same for every checked row.
                errCheckInputData.JigyobunruiType = komonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn
                errCheckInputData.KazeiType = komonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn

                For Each globalIndex As Integer In checkRows
                    ' GetKbn turns the display texts of columns 9–12 and 14 into codes. Only index
                    ' 0 (rate), 2 (input) and 3 (invoice) are passed to the check.
                    Dim kbn As String() = GetKbn( _
                                            Me.shtKanjoKamoku(9, globalIndex).Text _
                                           , Me.shtKanjoKamoku(10, globalIndex).Text _
                                           , Me.shtKanjoKamoku(11, globalIndex).Text _
                                           , Me.shtKanjoKamoku(12, globalIndex).Text _
                                           , Me.shtKanjoKamoku(14, globalIndex).Text _
                                            )

                    errCheckInputData.KazeiKbn = NullReplace.NInt(Me.shtKanjoKamoku(8, globalIndex).Text)
                    errCheckInputData.InputKbn = kbn(2)
                    errCheckInputData.ZeiritsuKbn = kbn(0)
                    errCheckInputData.SeikyuKbn = kbn(3)
                    errCheckInputData.IsInvalidKazeiKbnUse = isInvalidKazeiKbnUse


                    ' The result picks the cell to blame: 1 marks the taxation column 8, 2 the
                    ' input column 11, 3 the rate column 9 and 4 the invoice column 12. Only the
                    ' first failing row is reported, and the method stops there.
                    Select Case fw2ShohizeiKbnLogicGW.IsKamokuKazeiKbnError(Me.UserContext, errCheckInputData, seikyuKbnData)

                        Case 1 'エラー：消費税区分と課税区分不整合

                            Dim pos As Position
                            pos = New Position(8, globalIndex)
                            Me.shtKanjoKamoku.Controller.SetCellError(pos)
                            UIUtil.ShowMessage(Me.UserContext, Err_SyohizeiKazeiKbn)
                            isNoSet = True
                            Me.shtKanjoKamoku.ActivePosition = pos
                            Me.shtKanjoKamoku.Focus()
                            isNoSet = False
                            Return False

                        Case 2 'エラー：入力区分未設定

                            Dim pos As Position
                            pos = New Position(11, globalIndex)
                            Me.shtKanjoKamoku.Controller.SetCellError(pos)
                            UIUtil.ShowMessage(Me.UserContext, Err_SelectInput)
                            isNoSet = True
                            Me.shtKanjoKamoku.ActivePosition = pos
                            Me.shtKanjoKamoku.Focus()
                            isNoSet = False
                            Return False

                        Case 3 'エラー：税率未設定

                            Dim pos As Position
                            pos = New Position(9, globalIndex)
                            Me.shtKanjoKamoku.Controller.SetCellError(pos)
                            UIUtil.ShowMessage(Me.UserContext, Err_SelectTax)
                            isNoSet = True
                            Me.shtKanjoKamoku.ActivePosition = pos
                            Me.shtKanjoKamoku.Focus()
                            isNoSet = False
                            Return False

                        Case 4 'エラー：請求書未設定

                            Dim pos As Position
                            pos = New Position(12, globalIndex)
                            Me.shtKanjoKamoku.Controller.SetCellError(pos)
                            UIUtil.ShowMessage(Me.UserContext, Err_SelectSeikyu)
                            isNoSet = True
                            Me.shtKanjoKamoku.ActivePosition = pos
                            Me.shtKanjoKamoku.Focus()
                            isNoSet = False
                            Return False

                    End Select
                Next
            Finally
                ' The input object is disposed both on the early returns inside the loop and on
                ' normal completion.
                errCheckInputData.Dispose()
            End Try

            ' Default tax settings are applied only after every row has passed, and a result Code
            ' of 1 from any row ends the check with False.
            For Each targetRow As Integer In checkRows

                KazeiKbnbetsuShohizeiKbnDefaultSetteiData = Me.CallShohizeiKbnDefaultSettei(targetRow, Me.shtKanjoKamoku(8, targetRow).Text)
                If KazeiKbnbetsuShohizeiKbnDefaultSetteiData.Code = 1 Then
                    Return False
                End If
                Me.SetShohizeiKbnDefaultSettei(targetRow, KazeiKbnbetsuShohizeiKbnDefaultSetteiData, NullReplace.NInt(Me.shtKanjoKamoku(8, targetRow).Text))
            Next

        End If

        Return True

    End Function

    ''' <summary>
    ''' データ保存を行う.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DataSave()
        Dim hasUpdate As Boolean = False

        'データ保存
        Dim resultData As New ZaiMsKanjoKamokuResultData
        Dim resultHistoryData As New ZaiHistoryMasterData
        '未使用科目表示区分の設定
        If Me.optNotUseKamoku0.Checked Then
            Me.basicInfoData.M_ZaiBasicInfo(0).MishiyoKamokuHyojiKbn = False
        Else
            Me.basicInfoData.M_ZaiBasicInfo(0).MishiyoKamokuHyojiKbn = True
        End If
        resultData.ZaiBasicInfoData = Me.basicInfoData

        ' With no pending edits, no account data is sent, but the basic info and history are still
        ' saved.
        If Me.writeZaiKanjoKamokuData.M_ZaiKanjoKamoku.Count = 0 Then
            resultData.ZaiKanjoKamokuData = Nothing

        Else


            hasUpdateData = True
            hasUpdate = True
            ' GetData writes the grid values of the pending rows into kanjoKamokuData before it is
            ' handed on.
            GetData(Me.kanjoKamokuData)
            resultData.ZaiKanjoKamokuData = Me.kanjoKamokuData

            '3.0-MLBZ-100074 簡単仕訳登録時に概要を利用すると、取引の科目が登録した科目と異なる
            '保存前のkanjoKamokuDataLoadの更新が必要
            ZaiFwUIUtil.ShiwakeStaker.UpdateKamokuData(Me.UserContext, kanjoKamokuDataLoad, Me.kanjoKamokuData)
            ' The pending set is replaced with an empty one so that later edits start a new batch.
            Me.writeZaiKanjoKamokuData.Dispose()
            Me.writeZaiKanjoKamokuData = New ZaiKanjoKamokuData
        End If

        SetHistoryMaster(resultHistoryData)

        ' An empty history table is sent as Nothing rather than as an empty set.
        If resultHistoryData.M_ZaiHistoryMaster.Rows.Count = 0 Then
            resultData.ZaiHistoryMasterData = Nothing
        Else
            resultData.ZaiHistoryMasterData = resultHistoryData
        End If

        Dim bizLogic As ZaiMsKanjoKamokuBusinessLogicGW = New ZaiMsKanjoKamokuBusinessLogicGW()
        bizLogic.SetData(Me.UserContext, resultData)

        '2010.02.16 id:100281 [在勤]マスター更新管理対応
        '2012.12.14 Zaiシステム改善要望No.10206 「科目」マスタ更新管理フラグ未更新を対応
        'Zaiシステム改善要望No.10439 「科目」マスタメンテの[多人数環境]を[多人数利用]に修正
        If hasUpdate AndAlso ZaiFwUIUtil.IsMultiUserEnable Then
            Dim commonLogicGw As ZaiFwCommonLogicGW = New ZaiFwCommonLogicGW()
            commonLogicGw.SetMasterUpdate(Me.UserContext, ZaiFwConst.UpdateMaster.Kamoku)
        End If
        ' Copying the saved data makes it the new baseline that the next save compares against.
        Me.kanjoKamokuDataLoad = CType(Me.kanjoKamokuData.Copy, ZaiKanjoKamokuData)

    End Sub

    ''' <summary>
    ''' 課税区分・軽減税率補助項目(税率・税率変更区分・入力区分・請求区分)を取得し、変換する.
    ''' </summary>
    ''' <param name="zeiritsu">課税区分・軽減税率補助：税率</param>
    ''' <param name="zeiHenko">課税区分・軽減税率補助：税率変更区分</param>
    ''' <param name="input">課税区分・軽減税率補助：入力区分</param>
    ''' <param name="seikyuItem">課税区分・軽減税率補助：請求書</param>
    ''' <param name="kamokuGuide">項目ガイド：入力区分</param>
    ''' <returns>変換された税率・税率変更区分・入力区分・請求区分</returns>
    ''' <remarks></remarks>
    Private Function GetKbn(ByVal zeiritsu As String, ByVal zeiHenko As String,
                            ByVal input As String, ByVal seikyuItem As String, ByVal kamokuGuide As String) As String()
        Dim rowIndex As Integer
        ' The array has five entries, indices 0 to 4. An entry stays an empty string when its text
        ' matches no list item.
        Dim kbns(4) As String

        kbns(0) = String.Empty '税率
        kbns(1) = String.Empty '税率変更区分
        kbns(2) = String.Empty '入力区分
        kbns(3) = String.Empty '請求番号ID
        kbns(4) = String.Empty '項目ガイド：入力区分


        For rowIndex = 0 To CInt(Me.zaiFwZeiritsuList.Length) - 1

            ' The rate text must match the "InputNo:Name" form built by GetZeiritsuText. For
            ' example, a list entry with input number 3 and name X matches only the text "3:X".
            If zeiritsu.Equals(Me.GetZeiritsuText(rowIndex)) Then
                '税率
                kbns(0) = Me.zaiFwZeiritsuList(rowIndex).ZeiritsuKbn
                Exit For
            End If
        Next

        '税率変更区分
        For rowIndex = 0 To CInt(Me.rowZeiritsuHenkoKbn.Length) - 1

            If zeiHenko.Equals(Me.rowZeiritsuHenkoKbn(rowIndex).KbnNameItemName1) Then
                ' 1
                kbns(1) = Me.rowZeiritsuHenkoKbn(rowIndex).KbnNameItemID
                Exit For
            End If
        Next

        '入力区分
        For rowIndex = 0 To CInt(Me.rowInputKbn.Length) - 1

            If input.Equals(Me.rowInputKbn(rowIndex).KbnNameItemName1) Then
                '2
                kbns(2) = Me.rowInputKbn(rowIndex).KbnNameItemID
                Exit For
            End If
        Next

        ' The invoice text is matched against the screen item names. The first match wins, and if
        ' none matches, index 3 stays empty.
        Dim keigenSeikyu As ZaiFwSeikyuKbnData = System.Linq.Enumerable.FirstOrDefault(
            Of ZaiFwSeikyuKbnData)(seikyuKbnData, Function(x As ZaiFwSeikyuKbnData) x.SeikyuGamenKomokuName.Equals(seikyuItem))

        If Not keigenSeikyu Is Nothing Then
            kbns(3) = keigenSeikyu.SeikyuKbn
        End If

        ' Index 4 holds the guide code that GetData uses to set the guide display and
        ' summary-change flags.
        For rowIndex = 0 To CInt(Me.rowKamokuGuide.Length) - 1

            If kamokuGuide.Equals(Me.rowKamokuGuide(rowIndex).KbnNameItemName1) Then
                kbns(4) = Me.rowKamokuGuide(rowIndex).KbnNameItemID
                Exit For
            End If
        Next

        Return kbns


    End Function

    ''' <summary>
    ''' データを取得する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetData(ByVal kamokuData As ZaiKanjoKamokuData)
        Dim setGridDataRows As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow()
        Dim kbns As String()

        ' For each pending row, the first grid row with the same numeric code is found. The edited
        ' values on that grid row are then written into the kamokuData row with the same internal
        ' ID.
        For rowIndex As Integer = 0 To Me.writeZaiKanjoKamokuData.M_ZaiKanjoKamoku.Count - 1
            For sheetIndex As Integer = 0 To Me.shtKanjoKamoku.MaxRows - 1
                If writeZaiKanjoKamokuData.M_ZaiKanjoKamoku(rowIndex).KamokuCode.Equals(NullReplace.NInt(shtKanjoKamoku(1, sheetIndex).Text)) Then
                    setGridDataRows = kamokuData.M_ZaiKanjoKamoku.Select(String.Format("KamokuNaibuID = {0}", writeZaiKanjoKamokuData.M_ZaiKanjoKamoku(rowIndex).KamokuNaibuID))
                    'BUG-1244 SETデータを抜いた場合，Exitする
                    If setGridDataRows.Length <= 0 Then
                        Exit For
                    End If
                    '2009.11.10 id:100438 「未使用」の文字は、システムで必ず共通定数定数の値を設定すﾞ
                    '変更開始
                    If Me.shtKanjoKamoku(0, sheetIndex).Text.Equals(ShiyoUnchecked) Then
                        setGridDataRows(0).ShiyoKbn = "0"
                    Else
                        setGridDataRows(0).ShiyoKbn = "1"
                    End If
                    '変更終了
                    setGridDataRows(0).KamokuCode = NullReplace.NInt(Me.shtKanjoKamoku(1, sheetIndex).Text)
                    setGridDataRows(0).KamokuCodeChar = NullReplace.NStr(Me.shtKanjoKamoku(1, sheetIndex).Text)
                    ' Carriage returns and line feeds are removed from the name, display name and
                    ' reading, so multi-line cell text is stored on one line.
                    setGridDataRows(0).KamokuName = Me.shtKanjoKamoku(2, sheetIndex).Text.Replace(vbCr, "").Replace(vbLf, "")
                    setGridDataRows(0).HyojiName = Me.shtKanjoKamoku(3, sheetIndex).Text.Replace(vbCr, "").Replace(vbLf, "")
                    setGridDataRows(0).Furigana = Me.shtKanjoKamoku(4, sheetIndex).Text.Replace(vbCr, "").Replace(vbLf, "")
                    '2009.11.10 id:100438 「未使用」の文字は、システムで必ず共通定数定数の値を設定すﾞ
                    '変更開始
                    If Me.shtKanjoKamoku(7, sheetIndex).Text.Equals(ShiyoUnchecked) Then
                        setGridDataRows(0).GokeiTenkiKbn = False
                    Else
                        setGridDataRows(0).GokeiTenkiKbn = True
                    End If
                    '変更終了
                    setGridDataRows(0).NKazeiKbn = Me.shtKanjoKamoku.Controller.GetDBValue(New Position(8, sheetIndex))

                    ' Spaces are removed before the lookups here, while IsScreenCheck passes the
                    ' cell texts unchanged.
                    kbns = Me.GetKbn(Strings.RemoveSpace(Me.shtKanjoKamoku(9, sheetIndex).Text), Strings.RemoveSpace(Me.shtKanjoKamoku(10, sheetIndex).Text) _
                             , Strings.RemoveSpace(Me.shtKanjoKamoku(11, sheetIndex).Text) _
                             , Strings.RemoveSpace(Me.shtKanjoKamoku(12, sheetIndex).Text), Strings.RemoveSpace(Me.shtKanjoKamoku(14, sheetIndex).Text))
                    setGridDataRows(0).ZeirituKbn = kbns(0)
                    setGridDataRows(0).ZeiritsuHenkoKbn = kbns(1)
                    setGridDataRows(0).InputKbn = kbns(2)
                    setGridDataRows(0).SeikyuKbn = kbns(3)
                    setGridDataRows(0).TokureiName = Me.GetComboItemName(Me.shtKanjoKamoku(13, sheetIndex).Text)

                    ' Guide code "0" stores display "0" with summary change allowed, "1" stores
                    ' display "1" with it allowed, and "2" stores display "1" with it blocked. Any
                    ' other value, including an empty lookup result, leaves both fields as they
                    ' were.
                    If kbns(4).Equals("0") Then
                        setGridDataRows(0).GuideDispKbn = "0"
                        setGridDataRows(0).ShuyoChangeKbn = True

                    ElseIf kbns(4).Equals("1") Then
                        setGridDataRows(0).GuideDispKbn = "1"
                        setGridDataRows(0).ShuyoChangeKbn = True
                    ElseIf kbns(4).Equals("2") Then
                        setGridDataRows(0).GuideDispKbn = "1"
                        setGridDataRows(0).ShuyoChangeKbn = False
                    End If
                    Exit For
                End If
            Next
        Next

    End Sub

    ''' <summary>
    ''' 表示されている行のインデックスを検索する.
    ''' </summary>
    ''' <param name="startRow">検索開始行インデックス</param>
    ''' <param name="shoriKbn">処理区分</param>
    ''' <returns>表示されている行のインデックス.</returns>
    ''' <remarks></remarks>
    Private Function GetRowIndex(ByVal startRow As Integer, ByVal shoriKbn As Boolean) As Integer

        Dim maxIndex As Integer
        Dim step_ As Integer

        ' False scans forward towards the last row; True scans backwards towards row 0.
        If shoriKbn = False Then
            maxIndex = Me.shtKanjoKamoku.MaxRows - 1
            step_ = 1

        Else
            maxIndex = 0
            step_ = -1
        End If

        Dim index As Integer = -1
        '2009.10.20 id:100201 対象の行が0の場合、結果が-1になり、レコードがおかしくなる
        For i As Integer = startRow To maxIndex Step step_
            If Not Me.shtKanjoKamoku.Rows(i).Hidden Then
                index = i
                Exit For
            End If
        Next

        Return index
    End Function

    ''' <summary>
    ''' 均等割テキストを取得する.
    ''' </summary>
    ''' <param name="original">元のテキスト</param>
    ''' <returns>整えたテキスト.</returns>
    ''' <remarks></remarks>
    '100042
    Private Function GetKintoWariText(ByVal original As String) As String
        ' Both half-width and full-width spaces are removed before the byte length is measured.
        Dim s As String = original.Replace(" ", String.Empty).Replace("　", String.Empty)
        Dim kintoWari As String
        ' Length is counted in Shift_JIS bytes, where a full-width character takes two bytes. Text
        ' that fits within KintoWariMaxByte is spread evenly to that width, and longer text is
        ' returned only with its spaces removed.
        If Encoding.GetEncoding("shift_jis").GetByteCount(s) <= KintoWariMaxByte Then
            kintoWari = Strings.EqualizeText(s, KintoWariMaxByte)
        Else
            kintoWari = s
        End If
        Return kintoWari
    End Function

    ''' <summary>
    ''' 入力区分初期化＆入力区分以降非活性
    ''' </summary>
    ''' <param name="targetPosition">対象Position</param>
    ''' <remarks></remarks>
    Private Sub ClearInputKbn(ByVal targetPosition As Position)
        ' When past data cannot be edited, nothing is cleared or disabled.
        If Me.IsPastNoEdit Then
            Exit Sub
        End If
        ' The earlier isNoSet value is kept so that a caller that already holds isNoSet True keeps
        ' it after this method returns.
        Dim beforeIsNoSet As Boolean = Me.isNoSet
        ' Editing and redraw are suspended so the reset below is applied without intermediate
        ' repaints or edits.
        Me.shtKanjoKamoku.EditType = EditType.Disable
        Me.shtKanjoKamoku.Redraw = False
        Me.isNoSet = True
        '* 以降のセルを初期化
        Me.shtKanjoKamoku(8, Me.shtKanjoKamoku.ActivePosition.Row).Text = "0"
        Me.SetCombKbn(Me.shtKanjoKamoku.ActivePosition.Row, "0", "0", "0", "2", String.Empty, 2, String.Empty)
        If beforeIsNoSet = False Then
            Me.isNoSet = False
        End If
        '* 以降のセル非活性
        For column As Integer = 9 To 13
            Me.shtKanjoKamoku(column, Me.shtKanjoKamoku.ActivePosition.Row).Enabled = False
            Me.shtKanjoKamoku(column, Me.shtKanjoKamoku.ActivePosition.Row).CanActivate = False
        Next
        Me.shtKanjoKamoku.Redraw = True
        ' The edit mode is restored to read-only or single-click according to IsPastNoEdit.
        If Me.IsPastNoEdit Then
            Me.shtKanjoKamoku.EditType = EditType.ReadOnly
        Else
            Me.shtKanjoKamoku.EditType = EditType.SingleClick
        End If
    End Sub

    ''' <summary>
    ''' 無効課税区分使用設定情報を取得する
    ''' </summary>
    ''' <returns>無効課税区分使用設定情報</returns>
    ''' <remarks></remarks>
    Private Function GetInvalidKazeiKbnUse() As ZaiFwInvalidKazeiKbnUseSettingData

        Dim result As New ZaiFwInvalidKazeiKbnUseSettingData

        ' If any account row uses one of the first listed taxation codes, IsUseVer27_0 is set;
        ' otherwise it is cleared. The second list controls IsUseVer27_2 the same way.
        If NullReplace.NInt(Me.kanjoKamokuData.M_ZaiKanjoKamoku.Compute("count(KazeiKbn)", String.Format("KazeiKbn in({0})", "16,26,46,47,56,57,66,67"))) <> 0 Then
            result.IsUseVer27_0 = True
        Else
            result.IsUseVer27_0 = False
        End If

        If NullReplace.NInt(Me.kanjoKamokuData.M_ZaiKanjoKamoku.Compute("count(KazeiKbn)", String.Format("KazeiKbn in({0})", "42,43,44,52,53,54,62,63,64"))) <> 0 Then
            result.IsUseVer27_2 = True
        Else
            result.IsUseVer27_2 = False
        End If

        Return result

    End Function

    ''' <summary>
    ''' 指定された行の税率を取得します.
    ''' </summary>
    ''' <param name="rowindex">行番号.</param>
    ''' <returns>税率入力No:税率名</returns>
    ''' <remarks></remarks>
    '10469
    Private Function GetZeiritsuText(ByVal rowindex As Integer) As String
        ' The result is the input number, a colon, then the name, which is the form GetKbn
        ' compares cell text against.
        Return Me.zaiFwZeiritsuList(rowindex).ZeiritsuInputNo & ":" & Me.zaiFwZeiritsuList(rowindex).ZeiritsuName
    End Function

    ''' <summary>
    ''' 書込科目データに行追加
    ''' </summary>
    ''' <param name="kamokuRow">科目データ</param>
    ''' <remarks></remarks>
    Private Sub AddWriteRow(ByVal kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)
        ' The key is built from the user's office and client IDs plus the row's internal ID. An
        ' account already pending keeps its first copy, so repeated edits do not add duplicates.
        If Me.writeZaiKanjoKamokuData.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, kamokuRow.KamokuNaibuID) Is Nothing Then
            Dim addRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.writeZaiKanjoKamokuData.M_ZaiKanjoKamoku.NewM_ZaiKanjoKamokuRow
            ' Copying ItemArray gives the pending table its own row, holding the values the source
            ' row had at this point.
            addRow.ItemArray = kamokuRow.ItemArray
            Me.writeZaiKanjoKamokuData.M_ZaiKanjoKamoku.AddM_ZaiKanjoKamokuRow(addRow)
        End If
    End Sub

    ''' <summary>
    ''' 変更前の値を保持する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CurrentValueEvacuation()
        Dim activeCol As Integer = Me.shtKanjoKamoku.ActivePosition.Column
        Dim activeRow As Integer = Me.shtKanjoKamoku.ActivePosition.Row
        ' Only the code, taxation and input columns keep a before-edit value. For other columns
        ' the saved fields keep their earlier contents, so this must run before each edit for a
        ' rollback to restore the right text.
        If activeCol = 1 Then
            Me.beforeChangeKamokuCode = _
                Me.shtKanjoKamoku(1, activeRow).Text
        End If
        If activeCol = 8 Then
            Me.beforeChangeKazeiKbn = _
                Me.shtKanjoKamoku(8, activeRow).Text
        End If
        If activeCol = 11 Then
            Me.beforeChangeInputKbn = _
                Me.shtKanjoKamoku(11, activeRow).Text
        End If
    End Sub

End Class
