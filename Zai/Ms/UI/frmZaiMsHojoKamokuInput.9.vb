' Saves the selected account and its sub-account grid into in-memory datasets, and drives the
' form's function keys, tax labels, grid rows and the extension-description group. DataSave copies
' the edited account row into selectedKanjoKamoku and keeps hojoUseKamokuList in step with the
' sub-account flag. It then merges the grid into hojoKamokuData by matching codes, numbering new
' rows after the highest existing HojoNaibuID. PostZandakaFromKamokuToHojo later reads that list
' to turn account balances into sub-account balance rows, then empties it. The function-key
' setters all apply the same IsPastNoEdit gate before showing a caption or enabling a key.
Option Strict Off
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Infragistics.Win
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Collections.Generic

Partial Public Class frmZaiMsHojoKamokuInput
    Inherits frmZaiFwFormBase

#Region "The code to implement"


#Region "～更新処理～"

    ''' <summary>
    ''' セーブを行います
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DataSave()
        '更新可能なら、更新する
        If rowZaiKanjoKamokuData Is Nothing Then
            ' With no account selected there is nothing to save, so the pending-change flag is
            ' dropped as well.
            hasPageUpdate = False
            Return
        End If

        ' Nothing has been edited since the last save, so the datasets are left untouched.
        If hasPageUpdate = False Then
            Return
        End If

        ' This is set before any write and stays True even when the method returns early on the
        ' no-sub-account path below.
        Me.hasUpdateData = True

        '勘定科目マスタの更新
        Dim kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow =
                 selectedKanjoKamoku.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(rowZaiKanjoKamokuData.JimushoID,
                                                                                           rowZaiKanjoKamokuData.NaibuID, rowZaiKanjoKamokuData.KamokuNaibuID)
        ' The lookup uses the three-part key JimushoID, NaibuID and KamokuNaibuID, and Nothing
        ' means the account is not yet in selectedKanjoKamoku.
        If kamokuRow Is Nothing Then    '新規追加の場合
            Dim kamokuNewRow As DataRow = selectedKanjoKamoku.M_ZaiKanjoKamoku.NewM_ZaiKanjoKamokuRow()
            ' ItemArray copies every column by position, so both tables must share the same column
            ' layout and order.
            kamokuNewRow.ItemArray = rowZaiKanjoKamokuData.ItemArray
            selectedKanjoKamoku.M_ZaiKanjoKamoku.AddM_ZaiKanjoKamokuRow(DirectCast(kamokuNewRow, ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow))

        Else    ' 更新の場合

            ' On update only these five flag columns are copied, and every other column of the
            ' stored row keeps its value.
            kamokuRow.HojoShiyoKbn = rowZaiKanjoKamokuData.HojoShiyoKbn
            kamokuRow.SpaceHojoShiyoKbn = rowZaiKanjoKamokuData.SpaceHojoShiyoKbn
            kamokuRow.GokeiTenkiKbn = rowZaiKanjoKamokuData.GokeiTenkiKbn
            kamokuRow.HojoNameTenkiKbn = rowZaiKanjoKamokuData.HojoNameTenkiKbn
            kamokuRow.HojoMeisaiOutputKbn = rowZaiKanjoKamokuData.HojoMeisaiOutputKbn

        End If

        ' The ID is kept in a local for the Select filter and for the key of every new sub-account
        ' row.
        Dim saveKamokuNaibuID As Integer = rowZaiKanjoKamokuData.KamokuNaibuID
        ' The list gains each ID at most once because of the IndexOf check, and it is what
        ' PostZandakaFromKamokuToHojo walks later.
        If rowZaiKanjoKamokuData.HojoShiyoKbn Then  ' 補助仕様ありの場合
            ' 新たに「補助科目使用」処リスト(hojoUseKamokuList)に追加された補助科目は追加
            If hojoUseKamokuList.IndexOf(rowZaiKanjoKamokuData.KamokuNaibuID) = -1 Then
                hojoUseKamokuList.Add(rowZaiKanjoKamokuData.KamokuNaibuID)
            End If
        Else    ' 補助仕様なしの場合

            ' 削除された科目は削除
            If hojoUseKamokuList.IndexOf(rowZaiKanjoKamokuData.KamokuNaibuID) <> -1 Then
                ' When sub-accounts are switched off, the ID is removed and the method returns
                ' without touching hojoKamokuData.
                hojoUseKamokuList.Remove(rowZaiKanjoKamokuData.KamokuNaibuID)
            End If
            Return
        End If

        'データが無ければ作る
        CreateHojoKamokuAndKakuchoHojo()

        'まず補助科目マスタを更新して、コードを確定させる
        '既存の補助科目データから更新用のデータを取得。更新したいデータの補助科目内部ID順にならす
        Dim okHojoKamokuRows As ZaiHojoKamokuData.M_ZaiHojoKamokuRow() = _
                               DirectCast(Me.hojoKamokuData.M_ZaiHojoKamoku.Select("KamokuNaibuID =" & saveKamokuNaibuID, _
                               "HojoNaibuID ASC"), ZaiHojoKamokuData.M_ZaiHojoKamokuRow())
        '一行目は更新パターン
        okHojoKamokuRows(0).HojoCode = dgdHojoKamoku(0, ColumnIndexHojoCode, 0).Text
        ' Grid row 0 is always written into the row with the lowest HojoNaibuID, without comparing
        ' codes. Indexing element 0 needs the Select to return at least one row, or it throws
        ' IndexOutOfRangeException.
        okHojoKamokuRows(0).HojoName = dgdHojoKamoku(0, ColumnIndexHojoName, 0).Text
        okHojoKamokuRows(0).HyojiName = dgdHojoKamoku(0, ColumnIndexHyojiName, 0).Text
        okHojoKamokuRows(0).Furigana = dgdHojoKamoku(0, ColumnIndexFurigana, 0).Text
        ' The taxation class is read through GetDBValue, so the stored value is saved rather than
        ' the displayed text.
        okHojoKamokuRows(0).NKazeiKbn = Me.dgdHojoKamoku.Controller.GetDBValue(New MPosition(0, ColumnIndexKazeiKbn, 0))
        ' GetKbn receives the row index and the texts of columns 5 to 8, and its result elements 0
        ' to 3 become ZeirituKbn, ZeiritsuHenkoKbn, InputKbn and SeikyuKbn in that order.
        Dim kbnList() As String = GetKbn(0, dgdHojoKamoku(0, 5, 0).Text, dgdHojoKamoku(0, 6, 0).Text, dgdHojoKamoku(0, 7, 0).Text _
                                         , dgdHojoKamoku(0, 8, 0).Text)
        okHojoKamokuRows(0).ZeirituKbn = kbnList(0)
        okHojoKamokuRows(0).ZeiritsuHenkoKbn = kbnList(1)
        okHojoKamokuRows(0).InputKbn = kbnList(2)
        okHojoKamokuRows(0).SeikyuKbn = kbnList(3)
        ' The special-case name is stored through GetComboItemName rather than as the raw cell
        ' text.
        okHojoKamokuRows(0).TokureiName = GetComboItemName(dgdHojoKamoku(0, ColumnIndexTokureiName, 0).Text)


        'この科目の補助科目の最大値を入れる
        Dim currentHojoNaibuID As Integer = okHojoKamokuRows(okHojoKamokuRows.Length - 1).HojoNaibuID

        Dim row, i As Integer
        Dim isUpdate As Boolean      ' 更新か追加か

        ' 補助科目が既に入力済みかどうかの判定後、更新か追加
        For row = 1 To dgdHojoKamoku.MaxMRows - 1
            ' The flag is reset for every grid row, and a row stays False only if it has a code
            ' that matches no stored row.
            isUpdate = False
            ' The inner loop starts at 1 because stored row 0 is already paired with grid row 0.
            ' Matching is done on HojoCode, not on grid position.
            For i = 1 To okHojoKamokuRows.Length - 1
                ' A blank code marks the row as handled so that it is never added. When only one
                ' stored row exists this loop does not run, and the check below covers that case.
                If Trim(dgdHojoKamoku(row, ColumnIndexHojoCode, 0).Text) = String.Empty Then
                    ' 補助コード未入力の場合は更新対象にしない
                    isUpdate = True
                    Exit For
                End If
                ' Trailing spaces are ignored on both sides, so a stored "A01  " matches a grid
                ' "A01". The first stored row that matches wins.
                If okHojoKamokuRows(i).HojoCode.TrimEnd.Equals(dgdHojoKamoku(row, ColumnIndexHojoCode, 0).Text.TrimEnd) Then
                    ' 更新か追加かは表示位置で判定(内部IDは採番しているので関係なし)
                    okHojoKamokuRows(i).HojoCode = dgdHojoKamoku(row, ColumnIndexHojoCode, 0).Text
                    okHojoKamokuRows(i).HojoName = dgdHojoKamoku(row, ColumnIndexHojoName, 0).Text
                    okHojoKamokuRows(i).HyojiName = dgdHojoKamoku(row, ColumnIndexHyojiName, 0).Text
                    okHojoKamokuRows(i).Furigana = dgdHojoKamoku(row, ColumnIndexFurigana, 0).Text
                    okHojoKamokuRows(i).NKazeiKbn = Me.dgdHojoKamoku.Controller.GetDBValue(New MPosition(row, ColumnIndexKazeiKbn, 0))
                    kbnList = GetKbn(row, dgdHojoKamoku(row, 5, 0).Text, dgdHojoKamoku(row, 6, 0).Text, dgdHojoKamoku(row, 7, 0).Text _
                                         , dgdHojoKamoku(row, 8, 0).Text)
                    okHojoKamokuRows(i).ZeirituKbn = kbnList(0)
                    okHojoKamokuRows(i).ZeiritsuHenkoKbn = kbnList(1)
                    okHojoKamokuRows(i).InputKbn = kbnList(2)
                    okHojoKamokuRows(i).SeikyuKbn = kbnList(3)
                    okHojoKamokuRows(i).TokureiName = GetComboItemName(dgdHojoKamoku(row, ColumnIndexTokureiName, 0).Text)
                    isUpdate = True
                    Exit For
                End If
            Next

            ' Rows with an empty or whitespace-only code are never added, whatever the inner loop
            ' did.
            If Trim(dgdHojoKamoku(row, ColumnIndexHojoCode, 0).Text) = String.Empty Then
                Continue For
            End If

            ' No stored code matched, so this grid row becomes a new sub-account row.
            If isUpdate = False Then

                '登録されいてないものは追加
                currentHojoNaibuID = currentHojoNaibuID + 1  ' 内部ID採番
                Dim addRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = Me.hojoKamokuData.M_ZaiHojoKamoku.NewM_ZaiHojoKamokuRow
                ' The key parts come from UserContext rather than from rowZaiKanjoKamokuData. The
                ' account ID is the one saved above.
                addRow.JimushoID = Me.UserContext.JimushoID           '事務所ID
                addRow.NaibuID = Me.UserContext.Komonsaki.NaibuID     '顧問先内部ID
                addRow.KamokuNaibuID = saveKamokuNaibuID              '科目内部ID
                addRow.HojoNaibuID = currentHojoNaibuID               '補助内部ID
                addRow.HojoCode = dgdHojoKamoku(row, ColumnIndexHojoCode, 0).Text
                addRow.HojoName = dgdHojoKamoku(row, ColumnIndexHojoName, 0).Text
                addRow.HyojiName = dgdHojoKamoku(row, ColumnIndexHyojiName, 0).Text
                addRow.Furigana = dgdHojoKamoku(row, ColumnIndexFurigana, 0).Text
                addRow.NKazeiKbn = Me.dgdHojoKamoku.Controller.GetDBValue(New MPosition(row, ColumnIndexKazeiKbn, 0))
                kbnList = GetKbn(row, dgdHojoKamoku(row, 5, 0).Text, dgdHojoKamoku(row, 6, 0).Text, dgdHojoKamoku(row, 7, 0).Text _
                                     , dgdHojoKamoku(row, 8, 0).Text)
                addRow.ZeirituKbn = kbnList(0)
                addRow.ZeiritsuHenkoKbn = kbnList(1)
                addRow.InputKbn = kbnList(2)
                addRow.SeikyuKbn = kbnList(3)
                addRow.TokureiName = GetComboItemName(dgdHojoKamoku(row, ColumnIndexTokureiName, 0).Text)


                ' Rows are only ever added or overwritten here. Stored rows whose codes no longer
                ' appear in the grid are left in hojoKamokuData.
                Me.hojoKamokuData.M_ZaiHojoKamoku.AddM_ZaiHojoKamokuRow(addRow)

            End If

        Next

        ' The flag is cleared only on this full path.
        hasPageUpdate = False

    End Sub


#End Region


    ''' <summary>
    ''' 均等割キーが押されました
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetKintoWariText(ByVal original As String) As String

        '半角スペース挿入しない

        '全角空白・半角空白を全てfalseに
        '行頭にexcel出力の都合上1スペースが入っているためそれを削除する
        Dim trimText As String = original.Replace(" ", String.Empty).Replace("　", String.Empty)

        ' The length is counted in Shift_JIS bytes, where half-width characters take one byte and
        ' full-width characters take two. For example, "東京都港区" is 10 bytes and is returned as it
        ' stands, while "東京" is 4 bytes and goes on to EqualizeText.
        If System.Text.Encoding.GetEncoding("shift_jis").GetByteCount(trimText) > 8 Then
            Return trimText
        End If
        ' Only texts of 8 bytes or fewer reach here, and they are spread to KintoWariMaxByte.
        Return Strings.EqualizeText(trimText, KintoWariMaxByte)
    End Function

    '------------------------------------------------------------------------------------------------------------------
    ' 機能ボタンの表示制御
    '------------------------------------------------------------------------------------------------------------------

    ''' <summary>
    ''' 操作案内の使用可否を設定します。
    ''' </summary>
    ''' <param name="isEnabled"></param>
    ''' <remarks></remarks>
    Private Sub SetEnabledGuideFunction(ByVal isEnabled As Boolean)
        ' Unlike the other function-key setters, SF2 and SF3 are not gated by IsPastNoEdit.
        If isEnabled Then
            Me.uclBaseFunction.SF2KeyText = SF2Text
            Me.uclBaseFunction.SF3KeyText = SF3Text

        Else
            Me.uclBaseFunction.SF2KeyText = String.Empty
            Me.uclBaseFunction.SF3KeyText = String.Empty
        End If
        ' The enabled state follows the parameter directly, and the caption is blank whenever the
        ' key is disabled.
        Me.uclBaseFunction.SF2Enabled = isEnabled
        Me.uclBaseFunction.SF3Enabled = isEnabled
    End Sub

    ''' <summary>
    ''' 均等割の使用可否を設定します。
    ''' </summary>
    ''' <param name="isEnabled"></param>
    ''' <remarks></remarks>
    Private Sub SetEnabledKintoWariFunction(ByVal isEnabled As Boolean)
        ' When past data may not be edited, F5 is disabled whatever the caller passes.
        If isEnabled AndAlso Not IsPastNoEdit Then
            Me.uclBaseFunction.F5KeyText = F5Text

        Else
            ' The parameter is overwritten so that the enabled flag set below agrees with the
            ' cleared caption.
            isEnabled = False ' 制御用
            Me.uclBaseFunction.F5KeyText = String.Empty
        End If
        Me.uclBaseFunction.F5Enabled = isEnabled
    End Sub


    ''' <summary>
    ''' 補助科目によってF2,F3の使用可否を設定します。
    ''' </summary>
    ''' <param name="isEnabled"></param>
    ''' <remarks></remarks>
    Private Sub SetEnabledHojoFunction(ByVal isEnabled As Boolean)
        '1.実在しない補助科目をいれたとき
        If isEnabled AndAlso Not IsPastNoEdit Then
            ' 補助科目が存在している場合は、機能は使用可能なFunction

            Me.uclBaseFunction.F2KeyText = F2Text
            Me.uclBaseFunction.F3KeyText = F3Text
        Else
            isEnabled = False ' 制御用
            Me.uclBaseFunction.F2KeyText = String.Empty
            Me.uclBaseFunction.F3KeyText = String.Empty

        End If
        ' F2 and F3 always share one enabled state, which is False whenever IsPastNoEdit is set.
        Me.uclBaseFunction.F2Enabled = isEnabled
        Me.uclBaseFunction.F3Enabled = isEnabled
    End Sub


    ''' <summary>
    ''' F6 is handled here, and F7 and F8 are delegated to SetEnabledF7F8Function, which applies the
    ''' IsPastNoEdit gate again.
    ''' </summary>
    Private Sub SetEnabledGridLineFunction(ByVal isEnabled As Boolean)
        If isEnabled AndAlso Not IsPastNoEdit Then
            Me.uclBaseFunction.F6KeyText = F6Text
        Else
            isEnabled = False ' 制御用 
            Me.uclBaseFunction.F6KeyText = String.Empty
            Me.uclBaseFunction.F8KeyText = String.Empty

        End If
        Me.uclBaseFunction.F6Enabled = isEnabled
        ' The value passed on may already have been forced to False, so F7 and F8 follow F6's
        ' final state.
        SetEnabledF7F8Function(isEnabled)
    End Sub

    ''' <summary>
    ''' F7,F8の制御。
    ''' </summary>
    ''' <param name="isEnabled"></param>
    ''' <remarks></remarks>
    Private Sub SetEnabledF7F8Function(ByVal isEnabled As Boolean)

        If isEnabled AndAlso Not IsPastNoEdit Then
            Me.uclBaseFunction.F7KeyText = F7Text
            Me.uclBaseFunction.F8KeyText = F8Text
        Else
            isEnabled = False ' 制御用 
            Me.uclBaseFunction.F7KeyText = String.Empty
            Me.uclBaseFunction.F8KeyText = String.Empty


        End If
        Me.uclBaseFunction.F7Enabled = isEnabled
        Me.uclBaseFunction.F8Enabled = isEnabled

    End Sub

    ''' <summary>
    ''' 均等割を使用可能にする。
    ''' </summary>
    ''' <param name="targetRowIndex"></param>
    ''' <remarks></remarks>
    Private Sub SetEqualizeEnabled4HojoHyojiNameCell(ByVal targetRowIndex As Integer)
        ' Both the equalize menu and the equalize length apply only to the display-name cell of
        ' the given row.
        Me.dgdHojoKamoku.Controller.SetMenuEqualizeEnabled(New MPosition(targetRowIndex, ColumnIndexHyojiName, 0), True)
        Me.dgdHojoKamoku.Controller.SetCellEqualizeLength(New MPosition(targetRowIndex, ColumnIndexHyojiName, 0), KintoWariMaxByte)

    End Sub


    ''' <summary>
    ''' 勘定科目の残高から補助科目へ残高を持っていく
    ''' </summary>
    ''' <remarks></remarks>
    Private Function PostZandakaFromKamokuToHojo() As ZaiHojoZandakaData
        ' The result is a new, separate dataset, and nothing is added to hojoZandakaData here.
        Dim result As New ZaiHojoZandakaData

        For Each nKamoku As Integer In hojoUseKamokuList
            ' Each ID in the list is looked up in kanjoKamokuData under the current office and
            ' client. It needs a matching row, because the flag check that follows reads the
            ' result.
            Dim kanjoKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.kanjoKamokuData.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, nKamoku)
            ' Only accounts that use both sub-accounts and space sub-accounts get balance rows.
            If kanjoKamoku.HojoShiyoKbn = True AndAlso kanjoKamoku.SpaceHojoShiyoKbn = True Then
                ' The filter selects balance rows whose KiKbn is '1' or '0' for this account.
                Dim zandaka_filter As String = String.Format("KamokuNaibuID = {0} AND (KiKbn = '{1}' " & _
                                               "OR KiKbn = '{2}')", nKamoku, 1, 0)
                Dim HojoRow() As ZaiHojoZandakaData.M_ZaiHojoZandakaRow
                HojoRow = DirectCast(Me.hojoZandakaData.M_ZaiHojoZandaka.Select(zandaka_filter), ZaiHojoZandakaData.M_ZaiHojoZandakaRow())

                ' Account balances are copied only when the account has no sub-account balance
                ' rows yet, so accounts that already have some are skipped.
                If HojoRow.Length = 0 Then
                    Dim filter As String = String.Format("KamokuNaibuID = {0} AND (KiKbn = '{1}' " & _
                                       "OR KiKbn = '{2}')", nKamoku, 1, 0)
                    Dim Row() As ZaiKamokuZandakaData.M_ZaiKamokuZandakaRow
                    Row = DirectCast(Me.kamokuZandakaData.M_ZaiKamokuZandaka.Select(filter), ZaiKamokuZandakaData.M_ZaiKamokuZandakaRow())

                    For i As Integer = 0 To Row.Length - 1 Step 1
                        Dim ZandakaRow As ZaiHojoZandakaData.M_ZaiHojoZandakaRow
                        ZandakaRow = result.M_ZaiHojoZandaka.NewM_ZaiHojoZandakaRow
                        ' HojoNaibuID 0 marks a row carried over from the account itself. The
                        ' column copy below can overwrite it if the account balance table also has
                        ' a HojoNaibuID column.
                        ZandakaRow.HojoNaibuID = 0 ' 勘定科目の為

                        ' Columns are matched by name, and only those present in both tables are
                        ' copied. Every other column keeps its default.
                        For Each column As DataColumn In Me.kamokuZandakaData.M_ZaiKamokuZandaka.Columns
                            If result.M_ZaiHojoZandaka.Columns.IndexOf(column.ColumnName) <> -1 Then
                                ZandakaRow(column.ColumnName) = Row(i)(column)
                            End If
                        Next
                        result.M_ZaiHojoZandaka.AddM_ZaiHojoZandakaRow(ZandakaRow)
                    Next
                End If
            End If
        Next
        ' Emptying the list means a second call returns an empty dataset until DataSave adds IDs
        ' again.
        Me.hojoUseKamokuList.Clear()
        Return result
    End Function

    ''' <summary>
    ''' 消費税情報の作成、設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetShohizeiInfo()
        '勘定科目が未選択のとき
        If rowZaiKanjoKamokuData Is Nothing Then
            ' All four tax labels are blanked when no account is selected.
            lblKazeiKbn.Text = String.Empty
            lblZeiritsu.Text = String.Empty
            lblInputKbn.Text = String.Empty
            lblSeikyuKbn.Text = String.Empty
            Return
        End If

        ' The taxation class is shown as its raw value, not as a looked-up name.
        lblKazeiKbn.Text = rowZaiKanjoKamokuData.KazeiKbn.ToString

        '消費税率
        lblZeiritsu.Text = String.Empty
        ' The first entry with an equal ZeiritsuKbn supplies the label, and it stays empty if none
        ' matches.
        For Each zeiritsuListData As ZaiFwZeiritsuListData In zeiritsuList
            If rowZaiKanjoKamokuData.ZeirituKbn.Equals(zeiritsuListData.ZeiritsuKbn) Then
                lblZeiritsu.Text = zeiritsuListData.ZeiritsuName
                Exit For
            End If
        Next

        '入力区分
        Dim nZaiFwInputKbn As String = rowZaiKanjoKamokuData.InputKbn
        ' InputKbn is inserted into the filter without quotes, so it must be numeric text for the
        ' expression to parse.
        Dim filterString As String = String.Format("KbnNameID = 1 AND KbnNameItemID = {0}", nZaiFwInputKbn)
        Dim rowKbn() As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow
        rowKbn = DirectCast(Me.kbnNameInfoData.M_ZaiKbnNameInfo.Select(filterString), ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())

        ' Only the first matching name row is used.
        If rowKbn.Length > 0 Then
            lblInputKbn.Text = rowKbn(0).KbnNameItemName1
        Else
            lblInputKbn.Text = String.Empty
        End If

        '請求区分
        Dim seikyuKbnRow As ZaiFwSeikyuKbnData = seikyuKbnData.FirstOrDefault(Function(rowData) rowData.SeikyuKbn = rowZaiKanjoKamokuData.SeikyuKbn)

        ' FirstOrDefault returns Nothing when no entry has the same SeikyuKbn, and the label is
        ' then blanked.
        If seikyuKbnRow IsNot Nothing Then
            lblSeikyuKbn.Text = seikyuKbnRow.MasterHyojiName
        Else
            lblSeikyuKbn.Text = String.Empty
        End If

    End Sub

    '-----------------------------------------------------------------
    ' 【行追加】-----------------------------------------------------
    '-----------------------------------------------------------------
    ''' <summary>
    ''' 行を追加します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AddNewRow()
        ' チェックロジックより前に実行
        Me.dgdHojoKamoku.EditType = EditType.View '読み取り専用に
        Me.dgdHojoKamoku.KeyAction(MKeyAction.AddNewLine) '行追加
        ' Redraw stays off while the new line is positioned and set up, so the in-between states
        ' are not painted. It is turned back on before editing is restored.
        Me.dgdHojoKamoku.Redraw = False
        ' The new last row's name column is made active before Controller.AddLine runs.
        Me.dgdHojoKamoku.ActivePosition = New MPosition(dgdHojoKamoku.MaxMRows - 1, ColumnIndexHojoName, 0)
        Me.dgdHojoKamoku.Controller.AddLine()
        ' True is passed here, unlike the False used for the space row in SetSpaceHojoRow.
        RowAddInsert(dgdHojoKamoku.MaxMRows - 1, True)
        Me.dgdHojoKamoku.Redraw = True

        ' Overwrite editing is restored after the row has been set up.
        Me.dgdHojoKamoku.EditType = EditType.OverWrite
    End Sub

    ''' <summary>
    ''' 課税区分が「税表示」かつ入力区分が、0の場合、全てのセルを入力不可にする
    ''' </summary>
    ''' <param name="row">行</param>
    ''' <param name="col">列</param>
    ''' <remarks></remarks>
    Private Sub SetInPutKbnZeigai(ByVal row As Integer, ByVal col As Integer)
        ' This acts only when column 7 changed and its text equals InputKbnZeiGai, and any other
        ' column or value does nothing.
        If col = 7 AndAlso dgdHojoKamoku(row, 7, 0).Text.Equals(InputKbnZeiGai) Then
            If IsPastNoEdit = False Then
                Me.dgdHojoKamoku.EditType = EditType.View
                Me.dgdHojoKamoku.Redraw = False
                ' The taxation class is forced to "0", and SetKbn writes fixed values into the
                ' same row.
                dgdHojoKamoku(row, ColumnIndexKazeiKbn, 0).Value = "0"
                SetKbn(row, "0", "0", "0", "2", String.Empty)
                ' Columns 5 through ColumnIndexTokureiName are disabled, so this rule relies on
                ' those columns being contiguous.
                For i As Integer = 5 To ColumnIndexTokureiName
                    dgdHojoKamoku(row, i, 0).Enabled = False
                Next
                If IsPastNoEdit Then
                    Me.dgdHojoKamoku.EditType = EditType.ReadOnly

                Else
                    Me.dgdHojoKamoku.EditType = EditType.OverWrite
                End If
                Me.dgdHojoKamoku.Redraw = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs only when sub-accounts are in use, and otherwise the grid is left as it is.
    ''' </summary>
    Private Sub SetSpaceHojoRow()
        If optHojoShiyoKbn1.Checked Then
            ' The caller's Redraw state is captured, so the Finally block turns drawing back on
            ' only if it was on before.
            Dim redraw As Boolean = Me.dgdHojoKamoku.Redraw
            Try
                ' 再描画が必要な場合に再描画
                If redraw Then
                    Me.dgdHojoKamoku.Redraw = False
                End If

                ' When space sub-accounts are off, the space row at index 0 is hidden.
                If optSpaceHojoShiyoKbn0.Checked Then
                    ' 非表示
                    '------------------------------------------------------------------
                    ' 行の表示制御
                    '------------------------------------------------------------------
                    Me.dgdHojoKamoku.GetMRow(0).Hidden = True  '1番上の行を消す


                    Dim currentHojoMaxCount As Integer = Me.dgdHojoKamoku.MaxMRows
                    ' Hiding row 0 leaves one fewer visible line, so one line is appended when the
                    ' count equals MaxRowCount. That keeps MaxRowCount rows visible.
                    If currentHojoMaxCount = MaxRowCount Then   'スペース補助の行が存在していない時は、追加する
                        Me.dgdHojoKamoku.Controller.AddLine()
                        RowAddInsert(dgdHojoKamoku.MaxMRows - 1, False)  ' SpaceHojo行は均等割りをしない

                    End If
                Else
                    ' 表示
                    '------------------------------------------------------------------
                    ' 行の表示制御
                    '------------------------------------------------------------------
                    Me.dgdHojoKamoku.GetMRow(0).Hidden = False  			' スペース行の表示
                    ' Columns 1 through 8 of the space row become reachable by the cursor again.
                    Dim columnCounts As Integer = 8
                    For columnIndex As Integer = 1 To columnCounts
                        dgdHojoKamoku(0, columnIndex, 0).CanActivate = True ' カーソルを入れることが可能
                    Next

                    Dim currentHojoMaxCount As Integer = Me.dgdHojoKamoku.MaxMRows
                    ' With exactly 15 rows, the last row is removed only if columns 0 to 4 all
                    ' hold Nothing. A value in any of those columns keeps the row.
                    If currentHojoMaxCount = 15 Then  '最終行が未入力の場合は削除する
                        Dim deleteFlg As Boolean = True
                        For i As Integer = 0 To 4
                            If dgdHojoKamoku(Me.dgdHojoKamoku.MaxMRows - 1, i, 0).Value IsNot Nothing Then
                                deleteFlg = False
                                Exit For
                            End If
                        Next
                        If deleteFlg Then
                            Me.dgdHojoKamoku.Controller.DeleteLine(dgdHojoKamoku.MaxMRows - 1)
                        End If

                    End If
                End If
            Finally
                ' 再描画する必要があれば元に戻す
                If redraw Then
                    Me.dgdHojoKamoku.Redraw = True
                End If
            End Try
        End If
    End Sub

    ''' <summary>
    ''' 補助科目が存在する時に説明ボタンを有効にする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetEnabledKakuchoHojo(Optional ByVal hojoInputKbn As Boolean = False)
        ' The flag stays False unless one of the branches below proves that a description can be
        ' entered.
        Dim isEnabledFlg As Boolean = False
        Dim fukaInfoKamokuSetteiRows() As ZaiFukaInfoKamokuSetteiData.M_ZaiFukaInfoKamokuSetteiRow

        ' The group is considered only for a client whose Kubun is 0 and when the first basic-info
        ' row has UchiwakeshoShiyoKbn set.
        If Me.UserContext.Komonsaki.Kubun = 0 AndAlso basicInfoData.M_ZaiBasicInfo(0).UchiwakeshoShiyoKbn Then
            ' For a code-entry call while the group is already enabled, only the presence of a
            ' code is checked again.
            If hojoInputKbn AndAlso gpbKakuchoHojo.Enabled Then
                ' 課税科目時に表示し、補助コードの入力がある場合は説明ボタンを有効にする
                If IsInputHojoCode() Then
                    isEnabledFlg = True
                End If
            Else
                ' A value of -1 means no account is selected, which leaves the group disabled.
                Dim kanjoKamokuNaibuID As Integer = Me.uclKamokuCode.GetKamokuNaibuID
                If kanjoKamokuNaibuID <> -1 Then
                    ' プロジェクト管理を使用する場合にプロジェクト管理する科目(縦横科目）に設定されている場合は対象外
                    If Not basicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn OrElse Not IsProjectShiyoKamoku(kanjoKamokuNaibuID) Then
                        If Me.optHojoShiyoKbn0.Checked Then
                            ' Without sub-accounts the settings are filtered on ChohyoKbn '1' and
                            ' ChohyoID 1, while with sub-accounts only the account ID filters
                            ' them.
                            fukaInfoKamokuSetteiRows = Me.GetFukaInfoKamokuSetteiRow("1", 1, kanjoKamokuNaibuID)
                        Else
                            fukaInfoKamokuSetteiRows = Me.GetFukaInfoKamokuSetteiRow(String.Empty, -1, kanjoKamokuNaibuID)
                        End If
                        If (fukaInfoKamokuSetteiRows.Length > 0) AndAlso IsInputHojoCode() Then
                            ' 帳票登録が存在し、補助コードの入力がある場合は説明ボタンを有効にする
                            isEnabledFlg = True
                        End If
                    End If
                End If
            End If
        End If

        ' Disabling also clears the combo selection, so no stale choice remains.
        If Not isEnabledFlg Then
            Me.cboKakuchoHojo.SelectedIndex = -1
            Me.gpbKakuchoHojo.Enabled = False
        Else
            ' The list is rebuilt except for a code-entry call with the group already enabled, so
            ' its order is kept while codes are typed. That skipped case is the only one in which
            ' the rows variable is Nothing.
            If Not hojoInputKbn OrElse (hojoInputKbn AndAlso Not gpbKakuchoHojo.Enabled) Then
                ' 補助区分の入力の場合表示されていれば補助科目内部ID順に並び変えない
                SetKakuchoHojoList(fukaInfoKamokuSetteiRows)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The filter is built from optional parts, where an empty chohyoKbn or a chohyoID of -1 drops
    ''' that part. For example, ("1", 1, 25) gives "ChohyoKbn = '1' AND ChohyoID = 1 AND
    ''' KamokuNaibuID = 25", and ("", -1, 25) gives "KamokuNaibuID = 25".
    ''' </summary>
    Private Function GetFukaInfoKamokuSetteiRow(ByVal chohyoKbn As String, ByVal chohyoID As Integer, ByVal kamokuNaibuID As Integer) As ZaiFukaInfoKamokuSetteiData.M_ZaiFukaInfoKamokuSetteiRow()
        ' 予約登録の帳票情報を取得するためのWHERE句の条件
        Dim where As String = String.Empty

        If Not chohyoKbn.Equals(String.Empty) Then
            where = String.Format("ChohyoKbn = '{0}'", chohyoKbn)   ' 帳票区分
        End If
        If Not chohyoID = -1 Then
            If Not where.Equals(String.Empty) Then
                where &= " AND "
            End If
            where &= String.Format("ChohyoID = {0}", chohyoID)      ' 帳票ID
        End If
        If Not where.Equals(String.Empty) Then
            where &= " AND "
        End If
        where &= String.Format("KamokuNaibuID = {0}", kamokuNaibuID)

        ' Matching rows come back ordered by ChohyoID ascending.
        Return DirectCast(Me.ZaiFukaInfoKamokuSettei.M_ZaiFukaInfoKamokuSettei.Select(where, "ChohyoID ASC"), ZaiFukaInfoKamokuSetteiData.M_ZaiFukaInfoKamokuSetteiRow())
    End Function

    ''' <summary>
    ''' 補助コードが入力されているか？
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsInputHojoCode() As Boolean
        Dim retValue As Boolean = False
        Dim hojoCode As String
        ' Without sub-accounts the answer is always True, without looking at the grid.
        If optHojoShiyoKbn0.Checked Then
            ' 補助無しは確定
            retValue = True
        Else
            ' 補助が有りの場合は入力がある時、確定とする
            For hojoCodeRow As Integer = 1 To dgdHojoKamoku.MaxMRows - 1
                ' The active code cell is read through ActiveCell so text still being edited counts. Row
                ' 0 is never checked.
                If hojoCodeRow = dgdHojoKamoku.ActivePosition.MRow AndAlso dgdHojoKamoku.ActivePosition.Column = ColumnIndexHojoCode Then
                    hojoCode = dgdHojoKamoku.ActiveCell.Text
                Else
                    hojoCode = dgdHojoKamoku(hojoCodeRow, ColumnIndexHojoCode, 0).Text
                End If
                ' Whitespace-only codes do not count, and the first non-blank code ends the search
                ' with True.
                If Not Trim(hojoCode).Equals(String.Empty) Then
                    retValue = True
                    Exit For
                End If
            Next
        End If

        Return retValue
    End Function

#End Region



End Class
