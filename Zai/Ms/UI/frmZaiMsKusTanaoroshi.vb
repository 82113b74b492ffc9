' Shows one sheet row per entry of the parent form's HojoKamokuRow, with its code and name and the
' NTanaoroshiTekiyo value of the matching extended row, and writes edited values back. The parent
' form drives it through the interface: SetData fills the sheet, GetData copies the Tekiyo column
' back by the same row order, and the focus and scroll methods move the cursor. baseForm is
' assigned only in Load, so both data methods depend on Load having run. Key handling sends Tab
' and Enter from the cursor-direction options into the sheet.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiHojoKamokuData
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKakuchoHojoKusData
Imports GrapeCity.Win.ElTabelle

<ClassVersionAttribute("1.4.0")> _
Partial Public Class frmZaiMsKusTanaoroshi
    Inherits ZaiFwUserControlBase
    Implements ZaiMsKakuchoHojoInterface

    ''' <summary>
    ''' Members double as sheet column indexes: Code is 0, Name is 1 and Tekiyo is 2.
    ''' </summary>
    Private Enum SheetColumn As Integer
        Code
        Name
        Tekiyo
    End Enum

    ''' <summary>
    ''' If the parent is another form type, the cast in Load throws and the error is shown as a load
    ''' failure.
    ''' </summary>
    Private baseForm As frmZaiMsKakuchoHojoInput

    Private Sub frmZaiMsKusTanaoroshi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles Me.Load
        Try
            'サブフォームからフォームレベルのメソッドを呼ぶためキャスト必須
            baseForm = CType(Me.ParentForm, frmZaiMsKakuchoHojoInput)

            Me.shtTanaoroshi.Controller.IsCellMoveOnTab = True 'TAB,SHIFT+TABでカーソル右/左移動するかどうか。    

            ' Row 0 acts as the template, so every row takes its height.
            Me.shtTanaoroshi.Rows.SetAllRowsHeight(Me.shtTanaoroshi.Rows(0).Height)

            Me.shtTanaoroshi.Controller.InitCell()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub optCursorIdoSettei0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles optCursorIdoSettei0.CheckedChanged
        Try
            ' Option 0 makes Enter move right along the row, and any other state makes it move
            ' down.
            If Me.optCursorIdoSettei0.Checked = True Then
                Me.shtTanaoroshi.EnterMoveDirection = JalnorexSheetEx.Direction.Right
            Else
                Me.shtTanaoroshi.EnterMoveDirection = JalnorexSheetEx.Direction.Down
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("カーソル移動設定変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub shtTanaoroshi_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles shtTanaoroshi.MouseWheel
        Try
            ' A negative delta scrolls down one row and stops once the last row is at the top,
            ' while a positive delta scrolls up and stops at row 0; each scroll resets the left
            ' column to 0.
            If e.Delta < 0 Then
                If Me.shtTanaoroshi.TopLeft.Row <> Me.shtTanaoroshi.MaxRows - 1 Then
                    Me.shtTanaoroshi.TopLeft = New Position(0, Me.shtTanaoroshi.TopLeft.Row + 1)
                End If
                Return
            Else
                If Me.shtTanaoroshi.TopLeft.Row <> 0 Then
                    Me.shtTanaoroshi.TopLeft = New Position(0, Me.shtTanaoroshi.TopLeft.Row - 1)
                End If
                Return
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("マウスホイールのスクロール処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub ZaiMsKakuchoHojoInterface_SetData() Implements ZaiMsKakuchoHojoInterface.SetData

        ' With zero entries the copy loop and the fill loop both do nothing.
        Me.shtTanaoroshi.MaxRows = baseForm.HojoKamokuRow.Length

        ' Copies row 0's cells across all columns to each later row, so with 3 entries rows 1 and
        ' 2 receive copies of row 0 before values are set.
        For i As Integer = 1 To Me.shtTanaoroshi.MaxRows - 1
            Me.shtTanaoroshi.Copy(New Range(0, 0, Me.shtTanaoroshi.MaxColumns - 1, 0), New Position(0, i), _
                                   DataTransferMode.Formula)
        Next

        Dim row As Integer = 0

        For Each dr As M_ZaiHojoKamokuRow In baseForm.HojoKamokuRow
            ' The extended row is found by HojoNaibuID, and its value fills the Tekiyo column.
            Dim drKus As M_ZaiKakuchoHojoKusRow = baseForm.GetKakuchoHojoKusRow(dr.HojoNaibuID)
            Me.shtTanaoroshi.Controller.SetDBValue(New Position(SheetColumn.Code, row), dr.NHojoCode)
            Me.shtTanaoroshi.Controller.SetDBValue(New Position(SheetColumn.Name, row), dr.NHojoName)
            Me.shtTanaoroshi.Controller.SetDBValue(New Position(SheetColumn.Tekiyo, row), drKus.NTanaoroshiTekiyo)
            row += 1
        Next

        ' Same call as in Load, run again once the new values are in place.
        Me.shtTanaoroshi.Controller.InitCell()

    End Sub

    Private Sub ZaiMsKakuchoHojoInterface_GetData() Implements ZaiMsKakuchoHojoInterface.GetData

        Dim rowIndex As Integer = 0

        ' Sheet row i is matched to the i-th entry, so this walk must keep the same order that
        ' SetData used.
        For Each dr As M_ZaiHojoKamokuRow In baseForm.HojoKamokuRow
            Dim drKus As M_ZaiKakuchoHojoKusRow = baseForm.GetKakuchoHojoKusRow(dr.HojoNaibuID)
            ' Only the Tekiyo column is read back, and code and name are never written.
            drKus.NTanaoroshiTekiyo = Me.shtTanaoroshi.Controller.GetDBValue(New Position(SheetColumn.Tekiyo, rowIndex))
            rowIndex += 1
        Next

    End Sub

    Private Sub SetFirstFocus() Implements ZaiMsKakuchoHojoInterface.SetFirstFocus
        Me.shtTanaoroshi.ActivePosition = New Position(SheetColumn.Tekiyo, 0)
        Me.shtTanaoroshi.Focus()
        ' If Focus leaves no active control, the sheet is set directly.
        If Me.ActiveControl Is Nothing Then
            Me.ActiveControl = Me.shtTanaoroshi
        End If
    End Sub

    Private Sub ZaiMsKakuchoHojoInterface_SetLastFocus() Implements ZaiMsKakuchoHojoInterface.SetLastFocus
        ' With zero rows this targets row -1.
        Me.shtTanaoroshi.ActivePosition = New Position(SheetColumn.Tekiyo, Me.shtTanaoroshi.MaxRows - 1)
        Me.shtTanaoroshi.Focus()
    End Sub

    Private Sub ZaiMsKakuchoHojoInterface_PageScroll(ByVal forward As Boolean) Implements ZaiMsKakuchoHojoInterface.PageScroll
        Me.shtTanaoroshi.Controller.PageScroll(forward)
    End Sub

    ' キーイベントも制御   
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' Ctrl+Shift+P on either option moves focus to the parent's BaseAffirmation control and
        ' consumes the key.
        If Me.ActiveControl.Name.Equals(Me.optCursorIdoSettei0.Name) OrElse _
                Me.ActiveControl.Name.Equals(Me.optCursorIdoSettei1.Name) Then
            If keyData = (Keys.Control Or Keys.Shift Or Keys.P) Then
                '印刷
                Me.baseForm.BaseAffirmation.Focus()
                Return True
            End If
        End If

        If Me.ActiveControl.Name.Equals(Me.optCursorIdoSettei0.Name) OrElse _
            Me.ActiveControl.Name.Equals(Me.optCursorIdoSettei1.Name) Then
            ' Tab or Enter on an option jumps to the first Tekiyo cell rather than the next
            ' control.
            If keyData = Keys.Tab OrElse keyData = Keys.Enter Then
                Me.SetFirstFocus()
                Return True
            End If
        End If

        ' All other keys get the default dialog handling.
        Return MyBase.ProcessDialogKey(keyData)

    End Function

End Class
