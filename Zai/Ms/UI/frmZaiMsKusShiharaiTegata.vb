' Drives the payment-bill tab of the extended sub-account input screen, a sheet that shows each
' sub-account as two rows: row one holds code, name and the bank name in column 3, and row two
' holds the branch name in that same column. The parent form supplies the sub-account rows, the
' matching per-account data rows, the bank guide and its data. SetData fills the sheet from them
' and GetData writes the two names back by walking HojoKamokuRow in the same order, so both rely
' on that order not changing in between. Focusing the guide-code column opens the bank guide and
' enables SF2/SF3. Leaving the cell or the sheet, or the guide calling GuideClose, disables them
' and copies the chosen bank into the active row.
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.UIUtil
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway

''' <summary>
''' 概要：拡張補助科目入力画面の　区分:支払手形の入力タブクラス
''' <para>作成情報：2012/02/06</para>
''' </summary>
<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.4.0")> _
Partial Public Class frmZaiMsKusShiharaiTegata
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUserControlBase
    Implements ZaiMsKakuchoHojoInterface

    ''' <summary>
    ''' Assigned in Load and read by almost every other member, which reach the bank guide, function
    ''' keys and data rows only through it, so they depend on Load having run on a
    ''' frmZaiMsKakuchoHojoInput parent.
    ''' </summary>
    Private baseForm As frmZaiMsKakuchoHojoInput

    ''' <summary>
    ''' 列定義
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum SheetColumn

        ''' <summary>コード</summary>
        Code = 0
        ''' <summary>名称</summary>
        Name = 1
        ''' <summary>案内コード</summary>
        GuideCode = 2
        ''' <summary>銀行名</summary>
        BankName = 3
        ''' <summary>支店名</summary>
        ShitenName = 3
    End Enum

    ''' <summary>
    ''' フォームロード時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>
    ''' 作成情報：2011/10/17
    ''' </remarks>
    Private Sub frmZaiMsKusShiharaiTegata_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' DirectCast throws if the parent is another form type; the catch below only shows the
            ' message, leaving baseForm Nothing for later handlers.
            baseForm = DirectCast(Me.ParentForm, frmZaiMsKakuchoHojoInput)

            ' タブでのセルの移動を設定
            shtShiharaiTegata.Controller.IsCellMoveOnTab = True

            ' スプレッドの行高を設定
            shtShiharaiTegata.Rows.SetAllRowsHeight(shtShiharaiTegata.Rows(0).Height)

            ' シート初期化
            shtShiharaiTegata.Controller.InitCell()

        Catch ex As Exception
            Call ShowErrorMessage("画面読込時に例外が発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' カーソル移動の項目の値が変わる時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>
    ''' 作成情報：2012/02/16
    ''' </remarks>
    Private Sub optCursorIdoSettei0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optCursorIdoSettei0.CheckedChanged

        Try
            ' Option 0 makes Enter move right along the record, otherwise down; GuideClose reads
            ' the same choice to decide where the cursor goes after a guide selection.
            If optCursorIdoSettei0.Checked Then
                shtShiharaiTegata.EnterMoveDirection = JalnorexSheetEx.Direction.Right
            Else
                shtShiharaiTegata.EnterMoveDirection = JalnorexSheetEx.Direction.Down
            End If

        Catch ex As Exception
            Call ShowErrorMessage("カーソル移動設定変更時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' マウスホイールのスクロール処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>
    ''' 作成情報：2012/02/16
    ''' </remarks>
    Private Sub shtShiharaiTegata_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles shtShiharaiTegata.MouseWheel
        Try
            ' Scrolls by two rows, one whole record, per wheel notch, stopping at the edges; with
            ' MaxRows 6 and top row 4, scrolling down moves only one row to 5, and at row 5
            ' nothing moves. A Delta of zero takes the upward branch.
            If e.Delta < 0 Then
                If (shtShiharaiTegata.TopLeft.Row <> shtShiharaiTegata.MaxRows - 1) Then
                    If (shtShiharaiTegata.TopLeft.Row = (shtShiharaiTegata.MaxRows - 2)) Then
                        shtShiharaiTegata.TopLeft = New GrapeCity.Win.ElTabelle.Position(0, shtShiharaiTegata.TopLeft.Row + 1)
                    Else
                        shtShiharaiTegata.TopLeft = New GrapeCity.Win.ElTabelle.Position(0, shtShiharaiTegata.TopLeft.Row + 2)
                    End If
                End If
            Else
                ' Upward mirrors the downward case: from row 1 it steps to 0 instead of going
                ' negative, and at row 0 it stays put.
                If (shtShiharaiTegata.TopLeft.Row <> 0) Then
                    If (shtShiharaiTegata.TopLeft.Row = 1) Then
                        shtShiharaiTegata.TopLeft = New GrapeCity.Win.ElTabelle.Position(0, shtShiharaiTegata.TopLeft.Row - 1)
                    Else
                        shtShiharaiTegata.TopLeft = New GrapeCity.Win.ElTabelle.Position(0, shtShiharaiTegata.TopLeft.Row - 2)
                    End If
                End If
            End If
        Catch ex As Exception
            ShowErrorMessage("マウスホイールのスクロール処理でエラーが発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' シートのEnterイベント処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>
    ''' 作成情報：2012/02/16
    ''' </remarks>
    Private Sub shtShiharaiTegata_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtShiharaiTegata.Enter

        Try
            ' Covers focus arriving at the sheet from another control while the active cell is
            ' already in the guide-code column; EnteredCell covers moves between cells.
            If SheetColumn.GuideCode = shtShiharaiTegata.ActivePosition.Column Then ' ガイドコードにフォーカスの場合
                DisplayBankGuide(DirectCast(sender, System.Windows.Forms.Control))
            End If
        Catch ex As Exception
            Call ShowErrorMessage("シートにフォーカスした時に例外が発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' シートのEnteredCellイベント処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>
    ''' 作成情報：2012/02/16
    ''' </remarks>
    Private Sub shtShiharaiTegata_EnteredCell(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtShiharaiTegata.EnteredCell

        Try
            ' Same check as the Enter handler, so the guide opens however the cursor lands in
            ' column 2.
            If SheetColumn.GuideCode = shtShiharaiTegata.ActivePosition.Column Then ' ガイドコードにフォーカスの場合
                DisplayBankGuide(DirectCast(sender, System.Windows.Forms.Control))
            End If
        Catch ex As Exception
            Call ShowErrorMessage("ガイドコードにフォーカスした時に例外が発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' シートのLeaveCellイベント処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>
    ''' 作成情報：2012/02/16
    ''' </remarks>
    Private Sub shtShiharaiTegata_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtShiharaiTegata.LeaveCell

        Dim selectData As DataSet

        Try
            ' Runs on the active cell's position, so the row written to is the row of the
            ' guide-code cell being handled.
            If SheetColumn.GuideCode = shtShiharaiTegata.ActivePosition.Column Then ' ガイドコードからフォーカスが外れる場合
                ' 案内解除処理
                If baseForm.BankGuide.IsShowGuide Then

                    ' DeleteBankGuide closes the guide and returns the chosen rows, or Nothing
                    ' when closed without a choice, in which case the row is left unchanged.
                    selectData = DeleteBankGuide()

                    If Not selectData Is Nothing Then '選択して閉じる場合

                        ' SetGuideData takes the first row of the first table and writes BankID
                        ' into the guide-code cell, BankName into this row and ShitenName into the
                        ' row below.
                        Call SetGuideData(selectData)
                    End If
                Else
                    ' With no guide open, the typed guide code is treated as a 1-based row number
                    ' into the parent's bank guide data.
                    Call GetBankShitenName(NInt(shtShiharaiTegata.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.GuideCode, shtShiharaiTegata.ActivePosition.Row))))
                End If

                ' The guide-code cell is reset to 0 after every leave, overwriting any BankID just
                ' written, so only the two name cells keep the result.
                shtShiharaiTegata.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.GuideCode, shtShiharaiTegata.ActivePosition.Row), 0)

            End If
        Catch ex As Exception
            Call ShowErrorMessage("ガイドコードからフォーカスが外れる時に例外が発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' シートから、フォーカスが外れる場合
    ''' </summary>
    ''' <param name="sender">シート</param>
    ''' <param name="e">EventArgs情報</param>
    ''' <remarks>
    ''' 作成情報：2012/02/16
    ''' </remarks>
    Private Sub shtShiharaiTegata_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtShiharaiTegata.Leave

        Dim selectData As DataSet

        Try
            ' Repeats the LeaveCell handling for focus leaving the whole sheet, so a guide left
            ' open from column 2 is still closed and applied.
            If SheetColumn.GuideCode = shtShiharaiTegata.ActivePosition.Column Then ' ガイドコードからフォーカスが外れる場合

                ' 案内解除処理
                If baseForm.BankGuide.IsShowGuide Then

                    selectData = DeleteBankGuide()

                    If Not selectData Is Nothing Then '選択して閉じる場合

                        Call SetGuideData(selectData)
                    End If
                Else

                    Call GetBankShitenName(NInt(shtShiharaiTegata.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.GuideCode, shtShiharaiTegata.ActivePosition.Row))))
                End If

                shtShiharaiTegata.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.GuideCode, shtShiharaiTegata.ActivePosition.Row), 0)
            End If
        Catch ex As Exception
            Call ShowErrorMessage("シートからフォーカスが外れる時に例外が発生しました。", ex)
        End Try

    End Sub

#Region " ZaiMsKakuchoHojoInterface の実装"

    ''' <summary>データ設定処理</summary>
    Private Sub SetData() Implements ZaiMsKakuchoHojoInterface.SetData

        ' 処理件数を設定
        shtShiharaiTegata.MaxRows = baseForm.HojoKamokuRow.Length * 2

        Dim shtRow As Integer = 0
        Dim kakuchoHojoKusRow As ZaiKakuchoHojoKusData.M_ZaiKakuchoHojoKusRow
        Dim hojoKamokuRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
        Dim r As GrapeCity.Win.ElTabelle.Range
        Dim p As GrapeCity.Win.ElTabelle.Position

        ' スプレッドをコピー
        For i As Integer = 2 To shtShiharaiTegata.MaxRows - 2 Step 2
            ' Copies the first two rows, which act as a template, onto each following pair; for 3
            ' sub-accounts MaxRows is 6 and i takes 2 and 4. With 0 or 1 sub-accounts the loop
            ' does not run.
            shtShiharaiTegata.Copy(New GrapeCity.Win.ElTabelle.Range(0, 0, shtShiharaiTegata.MaxColumns - 1, 1), New GrapeCity.Win.ElTabelle.Position(0, i), GrapeCity.Win.ElTabelle.DataTransferMode.Paste)
            ' Merges the row header over each pair so a record shows one header cell.
            shtShiharaiTegata.RowHeaders.Merge(New GrapeCity.Win.ElTabelle.Range(0, i, 0, i + 1))
        Next

        ' 補助科目数分繰り返し
        For Each hojoKamokuRow In baseForm.HojoKamokuRow

            ' The per-account row is looked up by HojoNaibuID, so sheet position only has to match
            ' HojoKamokuRow order, not any key stored in the sheet.
            kakuchoHojoKusRow = baseForm.GetKakuchoHojoKusRow(hojoKamokuRow.HojoNaibuID)

            ' シートに行の内容を設定
            shtShiharaiTegata.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.Code, shtRow), hojoKamokuRow.NHojoCode)
            shtShiharaiTegata.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.Name, shtRow), hojoKamokuRow.NHojoName)
            shtShiharaiTegata.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.BankName, shtRow), kakuchoHojoKusRow.NShiharaiTegataBankName)
            ' BankName and ShitenName share column 3; the branch name goes one row down in the
            ' same column.
            shtShiharaiTegata.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.BankName, shtRow + 1), kakuchoHojoKusRow.NShiharaiTegataShitenName)
            ' 補助科目の行数と合わせる
            shtRow = shtRow + 2
        Next

        ' シート初期化
        shtShiharaiTegata.Controller.InitCell()

    End Sub

    ''' <summary>データ取得処理</summary>
    Private Sub GetData() Implements ZaiMsKakuchoHojoInterface.GetData

        Dim shtRow As Integer = 0
        Dim kakuchoHojoKusRow As ZaiKakuchoHojoKusData.M_ZaiKakuchoHojoKusRow
        Dim hojoKamokuRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow

        ' 補助科目数分繰り返し
        For Each hojoKamokuRow In baseForm.HojoKamokuRow

            ' Must walk HojoKamokuRow in the same order as SetData, since row pairs are matched
            ' only by position.
            kakuchoHojoKusRow = baseForm.GetKakuchoHojoKusRow(hojoKamokuRow.HojoNaibuID)

            ' 行をデータセットに設定
            kakuchoHojoKusRow.NShiharaiTegataBankName = shtShiharaiTegata.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.BankName, shtRow))
            ' Values are assigned as the sheet returns them, with no conversion or checking here.
            kakuchoHojoKusRow.NShiharaiTegataShitenName = shtShiharaiTegata.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.BankName, shtRow + 1))
            shtRow = shtRow + 2
        Next

    End Sub

    ''' <summary>初期フォーカス設定処理</summary>
    Private Sub SetFirstFocus() Implements ZaiMsKakuchoHojoInterface.SetFirstFocus
        ' スプレッドの案内コードにフォーカスを移す
        shtShiharaiTegata.ActivePosition = New GrapeCity.Win.ElTabelle.Position(SheetColumn.GuideCode, 0)
        ' Focus runs after ActivePosition is set, so the sheet receives focus on the guide-code
        ' cell of the first record.
        shtShiharaiTegata.Focus()

        ' When the sheet is hidden Focus may leave ActiveControl unset, so it is assigned
        ' directly.
        If Me.ActiveControl Is Nothing Then
            ' SSが非表示の時のstackoverflow対策
            Me.ActiveControl = shtShiharaiTegata
        End If

    End Sub

    ''' <summary>最終フォーカス設定処理</summary>
    Private Sub SetLastFocus() Implements ZaiMsKakuchoHojoInterface.SetLastFocus
        ' スプレッドの支手支店名にフォーカスを移す
        shtShiharaiTegata.ActivePosition = New GrapeCity.Win.ElTabelle.Position(SheetColumn.ShitenName, shtShiharaiTegata.MaxRows - 1)
        ' ShitenName has the same value as BankName, so this targets column 3 of the last row, the
        ' branch-name cell of the last record.
        shtShiharaiTegata.Focus()
    End Sub

    ''' <summary>スプレッドのページスクロール処理</summary>
    ''' <param name="forward">ページアップならTrue、ページダウンならFalse</param>
    ''' <remarks></remarks>
    Private Sub PageScroll(ByVal forward As Boolean) Implements ZaiMsKakuchoHojoInterface.PageScroll
        ' Paging is handled entirely by the sheet controller; this only forwards the direction.
        shtShiharaiTegata.Controller.PageScroll(forward)
    End Sub

#End Region

    ''' <summary>
    ''' ファンクション処理を行います。
    ''' </summary>
    ''' <param name="keyData"></param>
    ''' <returns></returns>
    ''' <remarks>
    ''' 作成情報：2012/04/25
    ''' </remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Applies only while one of the two cursor-direction options has focus; all other keys and
        ' controls fall through to the base handling.
        If Me.ActiveControl.Name.Equals(optCursorIdoSettei0.Name) OrElse _
            Me.ActiveControl.Name.Equals(optCursorIdoSettei1.Name) Then

            ' Shift+Enter moves back to the parent's BaseAffirmation control instead of to the
            ' previous control in tab order.
            If keyData = (System.Windows.Forms.Keys.Enter Or _
                         System.Windows.Forms.Keys.Shift) Then
                baseForm.BaseAffirmation.Focus()
                Return True
            End If
        End If

        If Me.ActiveControl.Name.Equals(optCursorIdoSettei0.Name) OrElse _
            Me.ActiveControl.Name.Equals(optCursorIdoSettei1.Name) Then
            ' Plain Tab or Enter jumps into the sheet at the first record's guide-code cell;
            ' Shift+Tab is not caught here.
            If keyData = System.Windows.Forms.Keys.Tab OrElse keyData = System.Windows.Forms.Keys.Enter Then

                Me.SetFirstFocus()
                Return True
            End If
        End If

        ' Returning True above marks the key as handled so the base class never sees it.
        Return MyBase.ProcessDialogKey(keyData)

    End Function

    ''' <summary>
    ''' 案内が閉じた場合の処理
    ''' </summary>
    ''' <param name="selectData">選択したデータ</param>
    ''' <param name="isOKClose">OKで閉じた場合、True を設定します。</param>
    ''' <remarks>
    ''' 作成情報：2012/03/22
    ''' </remarks>
    Friend Sub GuideClose(ByVal selectData As DataSet, ByVal isOKClose As Boolean)

        ' ファンクションキー『案内前進』、『案内後退』を、非活性にする
        DisabledFunction()

        ' The function keys are disabled on every close, but the data copy and cursor move happen
        ' only on an OK close.
        If isOKClose Then

            If Not selectData Is Nothing Then   '選択して閉じる場合

                Call SetGuideData(selectData)
            End If

            ' In move-right mode the cursor goes from the guide code to the bank-name column of
            ' the same row.
            If optCursorIdoSettei0.Checked Then
                shtShiharaiTegata.ActivePosition = New GrapeCity.Win.ElTabelle.Position(SheetColumn.ShitenName, shtShiharaiTegata.ActivePosition.Row)
            Else
                ' In move-down mode the cursor jumps two rows to the next record's guide code;
                ' with 6 rows and active row 4, 4 + 2 is not below 6, so it goes to column 3 of
                ' row 0.
                If shtShiharaiTegata.ActivePosition.Row + 2 < shtShiharaiTegata.Rows.Count Then
                    shtShiharaiTegata.ActivePosition = New GrapeCity.Win.ElTabelle.Position(SheetColumn.GuideCode, shtShiharaiTegata.ActivePosition.Row + 2)
                Else
                    shtShiharaiTegata.ActivePosition = New GrapeCity.Win.ElTabelle.Position(SheetColumn.ShitenName, 0)
                End If
            End If
        End If
    End Sub

#Region "銀行案内"

    ''' <summary>
    ''' 銀行支店案内表示処理
    ''' </summary>
    ''' <param name="targetControl">対象コントロール</param>
    ''' <remarks>
    ''' 作成情報：2012/02/16
    ''' </remarks>
    Private Sub DisplayBankGuide(ByVal targetControl As System.Windows.Forms.Control)

        ' ファンクションキー『案内前進』、『案内後退』を、活性にする
        EnabledFunction()
        ' ガイドのターゲットWorkSheetを設定
        baseForm.BankGuide.TargetWorkSheet = shtShiharaiTegata
        ' ガイドのターゲットWorkSheetの位置を設定
        baseForm.BankGuide.TargetWorkSheetPosition = shtShiharaiTegata.ActivePosition
        ' ガイド表示
        baseForm.BankGuide.DisplayGuide(baseForm.BankGuideData)

    End Sub

    ''' <summary>
    ''' 銀行支店案内解除処理
    ''' </summary>
    ''' <remarks>
    ''' 作成情報：2012/02/16
    ''' </remarks>
    Private Function DeleteBankGuide() As DataSet

        ' ファンクションキー『案内前進』、『案内後退』を、非活性にする
        DisabledFunction()

        ' Returns whatever the guide's DeleteGuide gives back; the callers treat Nothing as closed
        ' without a selection.
        Return baseForm.BankGuide.DeleteGuide

    End Function

    ''' <summary>
    ''' ファンクションキー『案内前進』、『案内後退』を、活性にする
    ''' </summary>
    ''' <remarks>
    ''' 作成情報：2012/02/16
    ''' </remarks>
    Private Sub EnabledFunction()

        '案内前進
        baseForm.BaseFunction.SF2KeyText = "案内前進"
        ' SF2 and SF3 get their labels and are enabled together, and DisabledFunction clears both,
        ' so the pair is always switched as one.
        baseForm.BaseFunction.SF2Enabled = True

        '案内後退
        baseForm.BaseFunction.SF3KeyText = "案内後退"
        baseForm.BaseFunction.SF3Enabled = True

    End Sub

    ''' <summary>
    ''' ファンクションキー『案内前進』、『案内後退』を、非活性にする
    ''' </summary>
    ''' <remarks>
    ''' 作成情報：2012/02/16
    ''' </remarks>
    Private Sub DisabledFunction()

        '案内前進
        baseForm.BaseFunction.SF2KeyText = String.Empty
        ' Clearing the text along with Enabled leaves the keys blank rather than showing a
        ' disabled label.
        baseForm.BaseFunction.SF2Enabled = False

        '案内後退
        baseForm.BaseFunction.SF3KeyText = String.Empty
        baseForm.BaseFunction.SF3Enabled = False

    End Sub

    ''' <summary>
    ''' 案内解除の項目の設定
    ''' </summary>
    ''' <param name="selectData">選択したデータ</param>
    ''' <remarks>
    ''' 作成情報：2012/02/16
    ''' </remarks>
    Private Sub SetGuideData(ByVal selectData As DataSet)

        ' 銀行コード設定
        shtShiharaiTegata.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.GuideCode, shtShiharaiTegata.ActivePosition.Row), selectData.Tables(0).Rows(0)("BankID"))

        '銀行名設定
        shtShiharaiTegata.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.BankName, shtShiharaiTegata.ActivePosition.Row), selectData.Tables(0).Rows(0)("BankName"))

        '支店名設定
        shtShiharaiTegata.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.BankName, shtShiharaiTegata.ActivePosition.Row + 1), selectData.Tables(0).Rows(0)("ShitenName"))

    End Sub

    ''' <summary>
    ''' 銀行名と支店名を取得する処理
    ''' </summary>
    ''' <param name="guideCode">ガイドコード</param>
    ''' <remarks>
    ''' 作成情報：2012/03/22
    ''' </remarks>
    Private Sub GetBankShitenName(ByVal guideCode As Integer)
        ' Accepts codes 1 through the row count, mapping code n to row n - 1; with 5 guide rows,
        ' code 3 reads row 2, while 0, negatives or 6 change nothing.
        If 0 < guideCode AndAlso guideCode <= baseForm.BankGuideData.Tables(0).Rows.Count Then

            '銀行名設定
            shtShiharaiTegata.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.BankName, shtShiharaiTegata.ActivePosition.Row), baseForm.BankGuideData.Tables(0).Rows(guideCode - 1)("BankName"))

            '支店名設定
            shtShiharaiTegata.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.BankName, shtShiharaiTegata.ActivePosition.Row + 1), baseForm.BankGuideData.Tables(0).Rows(guideCode - 1)("ShitenName"))
        End If
    End Sub

#End Region

End Class
