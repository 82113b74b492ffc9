' Shows one sheet row per subsidiary account from the parent input form: code and name are read
' from the account row, and address and kankei come from the matching extension row. The parent
' calls the interface methods. SetData fills the sheet, GetData writes the address and kankei
' columns back, and the focus and scroll methods position the cursor. Every interface method reads
' baseForm, which is only set in Load, so Load must run first. SetData and GetData both pair sheet
' rows with baseForm.HojoKamokuRow by position.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports GrapeCity.Win.ElTabelle

<ClassVersionAttribute("1.4.0")> _
Partial Public Class frmZaiMsKusKaribaraikin
    Inherits ZaiFwUserControlBase
    Implements ZaiMsKakuchoHojoInterface

    ''' <summary>
    ''' Parent form obtained by casting ParentForm in Load; it supplies the account rows, the
    ''' extension-row lookup and the BaseAffirmation focus target.
    ''' </summary>
    Private baseForm As frmZaiMsKakuchoHojoInput

    ''' <summary>
    ''' Values are sheet column indexes; SetData and GetData use the same indexes as literals 0 to
    ''' 3.
    ''' </summary>
    Private Enum SheetColumn
        Code = 0
        Name = 1
        Address = 2
        kankei = 3
    End Enum

    Private Sub frmZaiMsKusKusKaribaraikin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'レスポンスを向上させる為の処理
            baseForm = CType(Me.ParentForm, frmZaiMsKakuchoHojoInput)

            shtKaribaraikin.Controller.IsCellMoveOnTab = True
            ' Gives every existing row the height of row 0.
            shtKaribaraikin.Rows.SetAllRowsHeight(shtKaribaraikin.Rows(0).Height)

            shtKaribaraikin.Controller.InitCell()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#Region " カーソル移動設定変更処理 "
    Private Sub optCursorIdoSettei0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCursorIdoSettei0.CheckedChanged
        Try
            If optCursorIdoSettei0.Checked Then
                ' Checked option 0 makes Enter advance along the row; any other state moves down
                ' the column.
                shtKaribaraikin.EnterMoveDirection = JalnorexSheetEx.Direction.moveRight
            Else
                shtKaribaraikin.EnterMoveDirection = JalnorexSheetEx.Direction.moveDown
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("カーソル移動設定変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region " ホイールスクロール処理 "
    Private Sub shtkaribaraikin_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles shtKaribaraikin.MouseWheel
        Try
            If e.Delta < 0 Then 'ホイールダウンすれば画面をスクロール
                ' Each wheel event scrolls exactly one row whatever the Delta size, stopping when
                ' the top row is 0 or MaxRows - 1; with MaxRows 5 and top row 4 a wheel-down does
                ' nothing.
                If shtKaribaraikin.TopLeft.Row <> shtKaribaraikin.MaxRows - 1 Then
                    shtKaribaraikin.TopLeft = New Position(0, shtKaribaraikin.TopLeft.Row + 1)
                End If
            Else 'ホイールアップすれば画面をスクロール
                If shtKaribaraikin.TopLeft.Row <> 0 Then
                    shtKaribaraikin.TopLeft = New Position(0, shtKaribaraikin.TopLeft.Row - 1)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("マウスホイールのスクロール処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region " インターフェースメソッド実装 "

    Private Sub SetData() Implements ZaiMsKakuchoHojoInterface.SetData
        ' Sheet row count is set to the number of account rows, so an empty array leaves no rows.
        shtKaribaraikin.MaxRows = baseForm.HojoKamokuRow.Length

        Dim dataStartPosition As Integer = 1
        ' Row 0 acts as a template: its cells across all columns are copied onto rows 1 to MaxRows
        ' - 1, so with 3 accounts rows 1 and 2 take row 0's cell setup before values are written.
        For row As Integer = dataStartPosition To shtKaribaraikin.MaxRows - 1
            shtKaribaraikin.Copy(New Range(0, 0, shtKaribaraikin.MaxColumns - 1, 0), New Position(0, row))
        Next

        Dim rowidx As Integer = 0
        Dim hojoKamokuRow As Zai.Fw.Data.ZaiHojoKamokuData.M_ZaiHojoKamokuRow
        Dim kakuchoHojoKusRow As Zai.Fw.Data.ZaiKakuchoHojoKusData.M_ZaiKakuchoHojoKusRow

        ' rowidx follows enumeration order, so sheet row n holds the n-th account; GetData depends
        ' on this same order.
        For Each hojoKamokuRow In baseForm.HojoKamokuRow
            kakuchoHojoKusRow = baseForm.GetKakuchoHojoKusRow(hojoKamokuRow.HojoNaibuID)

            shtKaribaraikin.Controller.SetDBValue(New Position(0, rowidx), hojoKamokuRow.NHojoCode)
            shtKaribaraikin.Controller.SetDBValue(New Position(1, rowidx), hojoKamokuRow.NHojoName)

            shtKaribaraikin.Controller.SetDBValue(New Position(2, rowidx), kakuchoHojoKusRow.NKaribaraikinAitesakiAddress)
            shtKaribaraikin.Controller.SetDBValue(New Position(3, rowidx), kakuchoHojoKusRow.NKaribaraikinKankei)

            rowidx += 1
        Next

        shtKaribaraikin.Controller.InitCell()

    End Sub
    Private Sub GetData() Implements ZaiMsKakuchoHojoInterface.GetData

        Dim rowidx As Integer = 0
        Dim hojoKamokuRow As Zai.Fw.Data.ZaiHojoKamokuData.M_ZaiHojoKamokuRow
        Dim kakuchoHojoKusRow As Zai.Fw.Data.ZaiKakuchoHojoKusData.M_ZaiKakuchoHojoKusRow

        ' Only columns 2 and 3 are written back; code and name are display-only. If the parent's
        ' array order changed since SetData, values land on the wrong extension rows.
        For Each hojoKamokuRow In baseForm.HojoKamokuRow
            kakuchoHojoKusRow = baseForm.GetKakuchoHojoKusRow(hojoKamokuRow.HojoNaibuID)

            kakuchoHojoKusRow.NKaribaraikinAitesakiAddress = shtKaribaraikin.Controller.GetDBValue(New Position(2, rowidx))
            kakuchoHojoKusRow.NKaribaraikinKankei = shtKaribaraikin.Controller.GetDBValue(New Position(3, rowidx))

            rowidx += 1
        Next

    End Sub

    Private Sub SetFirstFocus() Implements ZaiMsKakuchoHojoInterface.SetFirstFocus
        ' The first editable position is the address column of row 0, skipping code and name.
        shtKaribaraikin.ActivePosition = New Position(SheetColumn.Address, 0)
        shtKaribaraikin.Focus()

        ' Covers the case where Focus did not make the sheet the active control.
        If Me.ActiveControl Is Nothing Then
            Me.ActiveControl = shtKaribaraikin
        End If
    End Sub

    Private Sub SetLastFocus() Implements ZaiMsKakuchoHojoInterface.SetLastFocus
        ' The last position is the kankei column of the final row.
        shtKaribaraikin.ActivePosition = New Position(SheetColumn.kankei, shtKaribaraikin.MaxRows - 1)
        shtKaribaraikin.Focus()
    End Sub

    Private Sub PageScroll(ByVal forward As Boolean) Implements ZaiMsKakuchoHojoInterface.PageScroll
        shtKaribaraikin.Controller.PageScroll(forward)
    End Sub
#End Region

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Shift+Enter on either cursor option leaves this control for the parent's BaseAffirmation
        ' control; Keys.Enter + Keys.Shift is the Enter key code with the Shift flag added.
        If Me.ActiveControl.Name.Equals(optCursorIdoSettei0.Name) OrElse Me.ActiveControl.Name.Equals(optCursorIdoSettei1.Name) Then
            If keyData = Keys.Enter + Keys.Shift Then
                baseForm.BaseAffirmation.Focus()
                Return True
            End If
        End If
        ' Tab or plain Enter on the options jumps into the sheet's first cell, and returning True
        ' stops default dialog navigation.
        If Me.ActiveControl.Name.Equals(optCursorIdoSettei0.Name) OrElse Me.ActiveControl.Name.Equals(optCursorIdoSettei1.Name) Then
            If keyData = Keys.Tab OrElse keyData = Keys.Enter Then
                SetFirstFocus()
                Return True
            End If
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function

End Class
