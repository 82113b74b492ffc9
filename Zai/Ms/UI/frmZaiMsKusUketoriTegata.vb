' Keeps, for each sub-account of the parent maintenance form, the bank name and branch name used
' for bills received, with two sheet rows per sub-account. The first row of a pair holds code,
' name and bank name; the second row holds the branch name, also in column 3. SetData fills the
' sheet from the parent's HojoKamokuRow and the matching extension rows. GetData writes column 3
' back into those same rows, so both walk the records in the same order with a row step of 2. The
' guide-code column only helps entry: entering it opens the parent's bank guide, and leaving it
' copies the chosen or typed bank into the name cells and then resets the code to 0. The Load
' handler sets baseForm, which the data, guide and key-handling members depend on.
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ms.Data

''' <summary>
''' The parent form drives this control through ZaiMsKakuchoHojoInterface. In SheetColumn, BankName
''' and ShitenName share index 3, so only the row tells them apart: the first row of a pair holds
''' the bank name and the second row holds the branch name.
''' </summary>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("1.4.0")> _
Public Class frmZaiMsKusUketoriTegata
    Implements ZaiMsKakuchoHojoInterface

#Region "変数"
    ''' <summary>シートの列インデックス</summary>
    ''' <remarks></remarks>
    Private Enum SheetColumn As Integer
        ''' <summary>フルコード</summary>
        ''' <remarks></remarks>
        Code = 0
        ''' <summary>略称</summary>
        ''' <remarks></remarks>
        Name = 1
        ''' <summary>案内コード</summary>
        ''' <remarks></remarks>
        GuideCode = 2
        ''' <summary>受取手形銀行名</summary>
        ''' <remarks></remarks>
        BankName = 3
        ''' <summary>受取手形支店名</summary>
        ''' <remarks></remarks>
        ShitenName = 3
    End Enum

    ''' <summary>ベースの保守画面</summary>
    ''' <remarks></remarks>
    Private baseForm As frmZaiMsKakuchoHojoInput
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

#Region " ロードイベント "
    ''' <summary>
    ''' サービスのロード時にデータを取得する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiMsKusUketoriTegata_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' ParentForm must be a frmZaiMsKakuchoHojoInput. If it is not, DirectCast throws, the
            ' error message is shown and baseForm stays Nothing, which the guide and data members
            ' below rely on.
            Me.baseForm = DirectCast(Me.ParentForm, frmZaiMsKakuchoHojoInput)

            ' Tabキーでカーソル移動を可能にする（JalnorexSheetControllerExにて設定・解除を制御）
            Me.shtUketoritegata.Controller.IsCellMoveOnTab = True

            '-------------------------------------------------------------
            ' シートの行高さを設定する
            '-------------------------------------------------------------
            Me.shtUketoritegata.Rows.SetAllRowsHeight(Me.shtUketoritegata.Rows(0).Height)

            '-------------------------------------------------------------
            ' シートをクリア
            '-------------------------------------------------------------
            Me.shtUketoritegata.Controller.InitCell()
        Catch ex As Exception
            ' 例外が発生した時の処理
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region " 画面コントロール制御 "
    ''' <summary>
    ''' カーソル移動設定が変更された時に処理する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optCursorIdoSettei0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCursorIdoSettei0.CheckedChanged
        Try
            ' Only optCursorIdoSettei0's change is handled, and its Checked state alone decides
            ' the direction: when checked, Enter moves right; otherwise Enter moves down.
            ' GuideClose reads the same flag to decide where the cursor goes after a guide pick.
            If Me.optCursorIdoSettei0.Checked = True Then
                Me.shtUketoritegata.EnterMoveDirection = JalnorexSheetEx.Direction.Right
            Else
                Me.shtUketoritegata.EnterMoveDirection = JalnorexSheetEx.Direction.Down
            End If
        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("カーソル移動設定変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region " シートコントロール制御 "
    ''' <summary>
    ''' マウスホイールが回された時にシート位置の表示を2行分上下にスライドする
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtUketoritegata_MouseWheel(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles shtUketoritegata.MouseWheel
        Try
            ' ホイールが下に回された時の処理
            If e.Delta < 0 Then
                ' Scrolling down moves the top row by 2 so that a sub-account's row pair stays
                ' together. When only one row is left it moves by 1, and on the last row it stays.
                ' Example: with MaxRows 10, top row 8 goes to 9 and top row 9 stays.
                If Me.shtUketoritegata.TopLeft.Row <> (Me.shtUketoritegata.MaxRows - 1) Then
                    If Me.shtUketoritegata.TopLeft.Row = (Me.shtUketoritegata.MaxRows - 2) Then
                        Me.shtUketoritegata.TopLeft = New Position(0, (Me.shtUketoritegata.TopLeft.Row + 1))
                    Else
                        Me.shtUketoritegata.TopLeft = New Position(0, (Me.shtUketoritegata.TopLeft.Row + 2))
                    End If
                End If
            Else
                ' Scrolling up mirrors this: top row 1 goes to 0, row 0 stays, and any other row
                ' goes up by 2.
                If Me.shtUketoritegata.TopLeft.Row <> 0 Then
                    If Me.shtUketoritegata.TopLeft.Row = 1 Then
                        Me.shtUketoritegata.TopLeft = New Position(0, (Me.shtUketoritegata.TopLeft.Row - 1))
                    Else
                        Me.shtUketoritegata.TopLeft = New Position(0, (Me.shtUketoritegata.TopLeft.Row - 2))
                    End If
                End If
            End If

        Catch ex As Exception
            ''例外が発生した時の処理
            UIUtil.ShowErrorMessage("マウスホイールのスクロール処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' シートにフォーカスした時に処理する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtUketoritegata_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtUketoritegata.Enter
        Try
            '案内コードにフォーカスした時に処理する
            If CInt(SheetColumn.GuideCode) = Me.shtUketoritegata.ActivePosition.Column Then
                ' If the active column is the guide code when focus enters the sheet, the bank
                ' guide opens at once, just as it does when the cell is reached through
                ' EnteredCell.
                Me.DisplayBankGuide(DirectCast(sender, Control))
            End If
        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("シートにフォーカスした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' シートで案内コードにフォーカスした時に処理する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtUketoritegata_EnteredCell(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtUketoritegata.EnteredCell
        Try
            '案内コードにフォーカスした時に処理する
            If CInt(SheetColumn.GuideCode) = Me.shtUketoritegata.ActivePosition.Column Then
                ' Each arrival in the guide-code column points the guide at the current cell
                ' again, so TargetWorkSheetPosition follows the row being edited.
                Me.DisplayBankGuide(DirectCast(sender, Control))
            End If
        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("ガイドコードにフォーカスした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' シートでフォーカスが外れる時に処理する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtUketoritegata_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtUketoritegata.LeaveCell
        Dim SelectData As DataSet = Nothing
        Try
            '案内コードからフォーカスが外れる時に処理する
            If CInt(SheetColumn.GuideCode) = Me.shtUketoritegata.ActivePosition.Column Then
                ' IsShowGuide true means the guide is open for this cell: DeleteBankGuide closes
                ' it and may return the chosen bank. Otherwise the number typed in the cell is
                ' taken by GetBankShitenName as a 1-based row of BankGuideData.
                If Me.baseForm.BankGuide.IsShowGuide = True Then   'シートから銀行ガイドにフォーカスが移って後の処理
                    '案内登録解除
                    SelectData = Me.DeleteBankGuide()
                    ' A Nothing result means no bank was chosen, and the name cells keep their
                    ' current values.
                    If SelectData Is Nothing = False Then
                        Me.SetGuideData(SelectData)
                    End If
                Else
                    Me.GetBankShitenName(NullReplace.NInt(Me.shtUketoritegata.Controller.GetDBValue(New Position(CInt(SheetColumn.GuideCode), Me.shtUketoritegata.ActivePosition.Row))))
                End If

                '案内コードを随意：0にする
                Me.shtUketoritegata.Controller.SetDBValue(New Position(CInt(SheetColumn.GuideCode), Me.shtUketoritegata.ActivePosition.Row), 0)
            End If
        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("ガイドコードからフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' シートでフォーカスが外れる時に処理する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtUketoritegata_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtUketoritegata.Leave
        Dim SelectData As DataSet = Nothing
        Try
            '案内コードからフォーカスが外れる時に処理する
            If CInt(SheetColumn.GuideCode) = Me.shtUketoritegata.ActivePosition.Column Then
                ' Same steps as LeaveCell, run when focus leaves the sheet itself while it is in
                ' the guide-code column. This way the guide is closed and the code cleared in that
                ' case too.
                If Me.baseForm.BankGuide.IsShowGuide = True Then   'シートから銀行ガイドにフォーカスが移って後の処理
                    '案内登録解除
                    SelectData = Me.DeleteBankGuide()
                    If SelectData Is Nothing = False Then
                        Me.SetGuideData(SelectData)
                    End If
                Else
                    Me.GetBankShitenName(NullReplace.NInt(Me.shtUketoritegata.Controller.GetDBValue(New Position(CInt(SheetColumn.GuideCode), Me.shtUketoritegata.ActivePosition.Row))))
                End If

                '案内コードを随意：0にする
                Me.shtUketoritegata.Controller.SetDBValue(New Position(CInt(SheetColumn.GuideCode), Me.shtUketoritegata.ActivePosition.Row), 0)
            End If
        Catch ex As Exception
            '例外が発生した時の処理
            UIUtil.ShowErrorMessage("シートからフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "ZaiMsKakuchoHojoInterface メンバ"
    ''' <summary>
    ''' 補助科目情報をシートに設定する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData() Implements ZaiMsKakuchoHojoInterface.SetData
        ' The sheet is rebuilt in a fixed order: size first, then the row-pair layout, then
        ' values, because the copy and merge need the rows to exist. Example: 3 records give
        ' MaxRows 6, and template rows 0–1 are copied to rows 2 and 4. With 0 records neither loop
        ' runs.
        Dim sheetRow As Integer
        Dim kakuchoHojoKamoku As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
        ' Each HojoNaibuID must have a matching extension row from GetKakuchoHojoKusRow, since
        ' that row's fields are read and written directly.
        Dim kakuchoHojoKus As ZaiKakuchoHojoKusData.M_ZaiKakuchoHojoKusRow


        '--------------------
        ' シート行数セット
        '--------------------
        Me.shtUketoritegata.MaxRows = Me.baseForm.HojoKamokuRow.Length * 2

        '--------------------
        ' シート見出し作成
        '--------------------
        For i As Integer = 2 To Me.shtUketoritegata.MaxRows - 2 Step 2
            '2行まとめて無地でコピー
            Me.shtUketoritegata.Copy(New Range(0, 0, Me.shtUketoritegata.MaxColumns - 1, 1), New Position(0, i), DataTransferMode.OnlySheetData)
            '見出し項目のセル結合
            Me.shtUketoritegata.RowHeaders.Merge(New Range(0, i, 0, i + 1))
        Next

        '--------------------
        ' データをシートに設定する
        '--------------------
        sheetRow = 0
        ' レコードループ
        For Each kakuchoHojoKamoku In Me.baseForm.HojoKamokuRow
            '拡張補助区情報を取得
            kakuchoHojoKus = Me.baseForm.GetKakuchoHojoKusRow(kakuchoHojoKamoku.HojoNaibuID)

            '見出し項目のデータ設定
            Me.shtUketoritegata.Controller.SetDBValue(New Position(0, sheetRow), kakuchoHojoKamoku.NHojoCode)
            ' Code and name go in literal columns 0 and 1, matching SheetColumn.Code and Name. The
            ' bank name goes on the first row of the pair and the branch name on the row below it.
            Me.shtUketoritegata.Controller.SetDBValue(New Position(1, sheetRow), kakuchoHojoKamoku.NHojoName)

            '規定値の設定
            Me.shtUketoritegata.Controller.SetDBValue(New Position(CInt(SheetColumn.BankName), sheetRow), kakuchoHojoKus.NUketoriTegataBankName)
            '規定値の設定
            Me.shtUketoritegata.Controller.SetDBValue(New Position(CInt(SheetColumn.ShitenName), sheetRow + 1), kakuchoHojoKus.NUketoriTegataShitenName)
            '対象行の更新
            sheetRow = sheetRow + 2
        Next
        '処理しやすいセル表示を行う
        Me.shtUketoritegata.Controller.InitCell()
    End Sub

    ''' <summary>
    ''' シートから拡張情報を取得する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetData() Implements ZaiMsKakuchoHojoInterface.GetData
        ' Only the bank and branch names are written back; the code, name and guide-code cells are
        ' not read.
        Dim sheetRow As Integer
        Dim kakuchoHojoKamoku As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
        Dim kakuchoHojoKus As ZaiKakuchoHojoKusData.M_ZaiKakuchoHojoKusRow

        ' データのセット（レコードループ）
        sheetRow = 0
        ' Row 2k belongs to the k-th record only because HojoKamokuRow is walked in the same order
        ' as in SetData. If that order changes between the two calls, names land in the wrong
        ' records.
        For Each kakuchoHojoKamoku In Me.baseForm.HojoKamokuRow
            '拡張補助区情報を取得
            kakuchoHojoKus = Me.baseForm.GetKakuchoHojoKusRow(kakuchoHojoKamoku.HojoNaibuID)

            '受取手形手形銀行名
            kakuchoHojoKus.NUketoriTegataBankName = Me.shtUketoritegata.Controller.GetDBValue(New Position(3, sheetRow))
            '支店名
            kakuchoHojoKus.NUketoriTegataShitenName = Me.shtUketoritegata.Controller.GetDBValue(New Position(3, sheetRow + 1))
            '対象行の更新
            sheetRow = sheetRow + 2
        Next
    End Sub

    ''' <summary>
    ''' 指定範囲の先頭にフォーカスを設定する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetFirstFocus() Implements ZaiMsKakuchoHojoInterface.SetFirstFocus
        ' Focus starts in the guide-code cell of the first pair. When the sheet then gains focus,
        ' the Enter handler finds that column active and opens the bank guide.
        Me.shtUketoritegata.ActivePosition = New Position(CInt(SheetColumn.GuideCode), 0)
        Me.shtUketoritegata.Focus()

        ' If Focus did not make the sheet active, ActiveControl is set directly. This gives
        ' ProcessDialogKey and later focus moves a control to work from.
        If Me.ActiveControl Is Nothing Then
            Me.ActiveControl = Me.shtUketoritegata
        End If

    End Sub

    ''' <summary>
    ''' 指定範囲の終端にフォーカスを設定する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetLastFocus() Implements ZaiMsKakuchoHojoInterface.SetLastFocus
        ' The last cell is the branch name of the final pair: column 3 on row MaxRows - 1.
        Me.shtUketoritegata.ActivePosition = New Position(CInt(SheetColumn.ShitenName), Me.shtUketoritegata.MaxRows - 1)
        Me.shtUketoritegata.Focus()
    End Sub

    ''' <summary>
    ''' ページスクロールを行う
    ''' </summary>
    ''' <param name="forward">前へ又は後へのスクロール</param>
    ''' <remarks></remarks>
    Private Sub PageScroll(ByVal forward As Boolean) Implements ZaiMsKakuchoHojoInterface.PageScroll
        Me.shtUketoritegata.Controller.PageScroll(forward)
    End Sub

    ''' <summary>
    ''' ダイアログキー処理(Dialog Key Process)
    ''' </summary>
    ''' <param name="keyData">Windowsフォームによって処理されるキーを表すように一意に定義されたキーコード</param>
    ''' <returns>指定したキーをコントロールで処理した場合は true。それ以外の場合は false</returns>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        '-------------------------------------------------------------
        ' Shift+Tabキー押下処理
        '-------------------------------------------------------------
        If Me.ActiveControl.Name.Equals(Me.optCursorIdoSettei0.Name) OrElse _
            Me.ActiveControl.Name.Equals(Me.optCursorIdoSettei1.Name) Then
            '-------- IF 条件に一致 --------
            If keyData = (Keys.Tab Or Keys.Shift) Then
                '-------- IF 条件に一致 --------
                Me.baseForm.BaseAffirmation.Focus()
            Else
                '-------- IF 条件に不一致 --------
                ' 処理なし
            End If
        Else
            '-------- IF 条件に不一致 --------
            ' 処理なし
        End If

        '-------------------------------------------------------------
        ' (Shift)Tab, Enterキー押下処理
        '-------------------------------------------------------------
        If Me.ActiveControl.Name.Equals(Me.optCursorIdoSettei0.Name) OrElse _
            Me.ActiveControl.Name.Equals(Me.optCursorIdoSettei1.Name) Then
            '-------- IF 条件に一致 --------
            If keyData = Keys.Tab OrElse _
                keyData = Keys.Enter Then
                '-------- IF 条件に一致 --------
                Me.SetFirstFocus()
            Else
                '-------- IF 条件に不一致 --------
                ' 処理なし
            End If
        Else
            '-------- IF 条件に不一致 --------
            ' 処理なし
        End If
        ' From either cursor-direction option, Shift+Tab jumps to the parent's BaseAffirmation
        ' control, and Tab or Enter jumps to the first guide-code cell. The key is still passed to
        ' the base class afterwards, so it is not consumed here.
        Return MyBase.ProcessDialogKey(keyData)
    End Function
#End Region

#Region " 自分で定義した処理. "
    ''' <summary>
    ''' 案内登録解除して案内を閉じる
    ''' </summary>
    ''' <param name="isOKClose">選択された値で閉じるか否か</param>
    ''' <remarks></remarks>
    Friend Sub GuideClose(ByVal selectData As DataSet, ByVal isOKClose As Boolean)
        ' This is the outside entry for closing the guide with a result. The guide function keys
        ' are cleared first, whether or not a value was accepted.
        Me.DisabledFunction()
        If isOKClose = True Then
            If Not selectData Is Nothing Then
                Me.SetGuideData(selectData)
            End If

            ' After a pick, the cursor moves on in the Enter direction. Right mode goes to column
            ' 3 of the same row. Down mode goes to the guide code of the next pair, or to column 3
            ' of row 0 past the end. Example: with Rows.Count 6, row 2 goes to (2, 4), and row 4
            ' goes to (3, 0) because 6 is not below 6.
            If Me.optCursorIdoSettei0.Checked = True Then
                Me.shtUketoritegata.ActivePosition = New Position(SheetColumn.ShitenName, Me.shtUketoritegata.ActivePosition.Row)
            Else

                If Me.shtUketoritegata.ActivePosition.Row + 2 < Me.shtUketoritegata.Rows.Count Then ' 右端到達なら先頭行へ
                    Me.shtUketoritegata.ActivePosition = New Position(SheetColumn.GuideCode, Me.shtUketoritegata.ActivePosition.Row + 2)
                Else ' 最下段へ
                    Me.shtUketoritegata.ActivePosition = New Position(SheetColumn.ShitenName, 0)
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' 銀行のガイドを表示する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DisplayBankGuide(ByVal targetControl As Control)
        ' The guide keys are labelled before the guide opens. The guide is given the sheet and the
        ' active cell so it knows where a selection belongs, and it is filled from the parent's
        ' BankGuideData.
        Me.EnabledFunction()
        Me.baseForm.BankGuide.TargetWorkSheet = Me.shtUketoritegata
        Me.baseForm.BankGuide.TargetWorkSheetPosition = Me.shtUketoritegata.ActivePosition
        Me.baseForm.BankGuide.DisplayGuide(Me.baseForm.BankGuideData)
    End Sub

    ''' <summary>
    ''' 銀行のガイドの案内検索を解除する
    ''' </summary>
    ''' <remarks></remarks>
    Private Function DeleteBankGuide() As DataSet
        ' The function keys are switched off before DeleteGuide runs, so they end up off even when
        ' no selection is returned.
        Me.DisabledFunction()
        Return Me.baseForm.BankGuide.DeleteGuide()
    End Function

    ''' <summary>
    ''' 案内前進・案内後退のファンクションキーを表示する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EnabledFunction()
        ' SF2 and SF3 carry the guide forward and back labels only while a guide is in use;
        ' DisabledFunction clears both the text and the enabled state.
        Me.baseForm.BaseFunction.SF2KeyText = "案内前進"
        Me.baseForm.BaseFunction.SF2Enabled = True
        Me.baseForm.BaseFunction.SF3KeyText = "案内後退"
        Me.baseForm.BaseFunction.SF3Enabled = True
    End Sub

    ''' <summary>
    ''' 案内前進・案内後退のファンクションキーを非表示する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DisabledFunction()
        Me.baseForm.BaseFunction.SF2KeyText = String.Empty
        Me.baseForm.BaseFunction.SF2Enabled = False
        Me.baseForm.BaseFunction.SF3KeyText = String.Empty
        Me.baseForm.BaseFunction.SF3Enabled = False
    End Sub

    ''' <summary>
    ''' 案内データをシートに設定する
    ''' </summary>
    ''' <param name="selectData">案内データ</param>
    ''' <remarks></remarks>
    Private Sub SetGuideData(ByVal selectData As DataSet)
        ' Only the first row of the first table is used, so selectData needs at least one row with
        ' BankID, BankName and ShitenName. When LeaveCell or Leave calls this, the BankID written
        ' here is reset to 0 right afterwards.
        Me.shtUketoritegata.Controller.SetDBValue(New Position(CInt(SheetColumn.GuideCode), Me.shtUketoritegata.ActivePosition.Row), selectData.Tables(0).Rows(0).Item("BankID"))    '銀行コード
        Me.shtUketoritegata.Controller.SetDBValue(New Position(CInt(SheetColumn.BankName), Me.shtUketoritegata.ActivePosition.Row), selectData.Tables(0).Rows(0).Item("BankName")) '略称
        ' The branch name goes one row below, in the same column 3 as the bank name.
        Me.shtUketoritegata.Controller.SetDBValue(New Position(CInt(SheetColumn.ShitenName), Me.shtUketoritegata.ActivePosition.Row + 1), selectData.Tables(0).Rows(0).Item("ShitenName"))       '略称
    End Sub

    ''' <summary>
    '''銀行・支店へカーソルが移動した時に該当行の銀行名、銀行・支店コードをシートにセットする
    ''' </summary>
    ''' <param name="guideCode">銀行ガイドコード</param>
    ''' <remarks></remarks>
    Private Sub GetBankShitenName(ByVal guideCode As Integer)
        ' guideCode is a 1-based position in BankGuideData, not a bank ID; 0, negative values and
        ' values past the row count leave the names as they are. Example: guideCode 3 with 5 guide
        ' rows writes BankName and ShitenName from row index 2.
        If 0 < guideCode AndAlso guideCode <= Me.baseForm.BankGuideData.Tables(0).Rows.Count Then
            '案内データ行を取得し、各項目をシートに設定
            Me.shtUketoritegata.Controller.SetDBValue(New Position(CInt(SheetColumn.BankName), Me.shtUketoritegata.ActivePosition.Row), Me.baseForm.BankGuideData.Tables(0).Rows(guideCode - 1).Item("BankName")) '銀行名
            ' SheetColumn.BankName serves for the branch cell as well because it equals
            ' ShitenName. The row + 1 is what puts the value on the branch row.
            Me.shtUketoritegata.Controller.SetDBValue(New Position(CInt(SheetColumn.BankName), Me.shtUketoritegata.ActivePosition.Row + 1), Me.baseForm.BankGuideData.Tables(0).Rows(guideCode - 1).Item("ShitenName"))
        End If
    End Sub
#End Region

End Class
