' Shows one sheet row per subsidiary account held by the parent input form. Code and name come
' from the account row, while address and description come from the matching extended row, and
' GetData writes only those two back. SetData sizes and fills the sheet by walking
' baseForm.HojoKamokuRow in order, and GetData walks the same collection again, so sheet row i
' maps to the i-th account only if SetData ran first. Load must run before any interface method,
' because it captures the parent form they all use.
Imports Jalnorex.Ixvorio.Framework.UI
Imports GrapeCity.Win.ElTabelle

<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("1.4.0")> _
Public Class frmZaiMsKusKaikakekin
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUserControlBase
    Implements ZaiMsKakuchoHojoInterface

#Region "列挙"
    ''' <summary>
    ''' Each member's integer value is used directly as the sheet column index in Position, so
    ''' reordering members changes which cell each field reads and writes.
    ''' </summary>
    Private Enum SheetColumn As Integer
        Code
        Name
        Address
        Tekyo
    End Enum
#End Region

#Region "private変数"
    ''' <summary>
    ''' Stays Nothing until Load casts ParentForm into it; SetData, GetData and ProcessDialogKey all
    ''' dereference it.
    ''' </summary>
    Private baseForm As frmZaiMsKakuchoHojoInput
#End Region

#Region "イベントプロシージャ"

    Private Sub frmZaiMsKusKaikakekin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            baseForm = CType(ParentForm, frmZaiMsKakuchoHojoInput)
            shtKaikakekin.Controller.IsCellMoveOnTab = True
            ' Gives every row the designer height of row 0, so copied rows look the same as the
            ' template row.
            shtKaikakekin.Rows.SetAllRowsHeight(shtKaikakekin.Rows(0).Height())
            shtKaikakekin.Controller.InitCell()
        Catch ex As Exception
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Only the first option button is tested, so any unchecked state, including the second button
    ''' being checked, makes Enter move down the column.
    ''' </summary>
    Private Sub optCursorIdoSettei0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optCursorIdoSettei0.CheckedChanged
        Try
            If optCursorIdoSettei0.Checked Then
                shtKaikakekin.EnterMoveDirection = JalnorexSheetEx.Direction.Horizontal
            Else
                shtKaikakekin.EnterMoveDirection = JalnorexSheetEx.Direction.Vertical
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("カーソル移動設定変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub shtUrikakekin_MouseWheel(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles shtKaikakekin.MouseWheel
        Try
            ' A negative delta means the wheel rolled toward the user. Each wheel event shifts the
            ' top visible row by exactly one, and the shift stops at row 0 and at MaxRows - 1.
            If e.Delta < 0 Then
                If shtKaikakekin.TopLeft.Row <> shtKaikakekin.MaxRows - 1 Then
                    shtKaikakekin.TopLeft = New Position(0, shtKaikakekin.TopLeft.Row + 1)
                End If
            Else
                If shtKaikakekin.TopLeft.Row <> 0 Then
                    shtKaikakekin.TopLeft = New Position(0, shtKaikakekin.TopLeft.Row - 1)
                End If
            End If
        Catch ex As Exception
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowErrorMessage("マウスホイールのスクロール処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "ZaiMsKakuchoHojoInterface"
    ''' <summary>
    ''' データを画面の項目にセットする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetData() Implements ZaiMsKakuchoHojoInterface.SetData

        ' Example: with 3 accounts, MaxRows becomes 3, and the loop copies row 0's formulas across
        ' every column into rows 1 and 2. Row 0 therefore acts as the template, and with no
        ' accounts the loop does not run.
        shtKaikakekin.MaxRows = baseForm.HojoKamokuRow.Length

        For i As Integer = 1 To shtKaikakekin.MaxRows - 1
            shtKaikakekin.Copy(New Range(0, 0, shtKaikakekin.MaxColumns - 1, 0), New Position(0, i), DataTransferMode.Formulas)
        Next

        Dim row As Integer = 0
        For Each hojoKamokuRow As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiHojoKamokuData.M_ZaiHojoKamokuRow In baseForm.HojoKamokuRow
            ' The extended row is looked up by the account's internal ID and supplies the address
            ' and description cells.
            Dim kakuchoHojoKusRow As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKakuchoHojoKusData.M_ZaiKakuchoHojoKusRow = baseForm.GetKakuchoHojoKusRow(hojoKamokuRow.HojoNaibuID)

            shtKaikakekin.Controller.SetDBValue(New Position(SheetColumn.Code, row) _
                                         , hojoKamokuRow.NHojoCode)
            shtKaikakekin.Controller.SetDBValue(New Position(SheetColumn.Name, row) _
                             , hojoKamokuRow.NHojoName)
            shtKaikakekin.Controller.SetDBValue(New Position(SheetColumn.Address, row) _
                                         , kakuchoHojoKusRow.NKaikakekinAitesakiAddress)
            shtKaikakekin.Controller.SetDBValue(New Position(SheetColumn.Tekyo, row) _
                             , kakuchoHojoKusRow.NKaikakekinTekiyo)
            row = row + 1

        Next

        shtKaikakekin.Controller.InitCell()

    End Sub

    ''' <summary>
    ''' 画面の項目をデータにセットする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetData() Implements ZaiMsKakuchoHojoInterface.GetData

        ' This must follow SetData's enumeration order, because the row counter, not any key
        ' stored in the sheet, links each cell back to its account.
        Dim row As Integer = 0
        For Each hojoKamokuRow As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiHojoKamokuData.M_ZaiHojoKamokuRow In baseForm.HojoKamokuRow
            Dim kakuchoHojoKusRow As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKakuchoHojoKusData.M_ZaiKakuchoHojoKusRow = baseForm.GetKakuchoHojoKusRow(hojoKamokuRow.HojoNaibuID)


            kakuchoHojoKusRow.NKaikakekinAitesakiAddress = shtKaikakekin.Controller.GetDBValue(New Position(SheetColumn.Address, row))
            kakuchoHojoKusRow.NKaikakekinTekiyo = shtKaikakekin.Controller.GetDBValue(New Position(SheetColumn.Tekyo, row))

            row = row + 1
        Next

    End Sub


    ''' <summary>
    ''' 所定の入力項目にフォーカスをセットする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetFirstFocus() Implements ZaiMsKakuchoHojoInterface.SetFirstFocus
        ' Focus starts on the address cell of the first row, the first editable field this control
        ' saves. If Focus did not set an active control, it is assigned explicitly.
        shtKaikakekin.ActivePosition = New Position(SheetColumn.Address, 0)

        shtKaikakekin.Focus()
        If Me.ActiveControl Is Nothing Then
            Me.ActiveControl = shtKaikakekin
        End If
    End Sub

    ''' <summary>
    ''' 所定の最終入力項目にフォーカスをセットする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetLastFocus() Implements ZaiMsKakuchoHojoInterface.SetLastFocus
        ' Targets the description cell of the last row, the final field saved by GetData.
        shtKaikakekin.ActivePosition = New Position(SheetColumn.Tekyo, shtKaikakekin.MaxRows - 1)
        shtKaikakekin.Focus()
    End Sub

    Private Sub PageScroll(ByVal forward As Boolean) Implements ZaiMsKakuchoHojoInterface.PageScroll
        shtKaikakekin.Controller.PageScroll(forward)
    End Sub

#End Region

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' While either cursor-direction option button has focus, Shift+Tab jumps back to the
        ' parent's BaseAffirmation control. Returning True consumes the key.
        If Me.ActiveControl.Name.Equals(optCursorIdoSettei0.Name) _
            OrElse Me.ActiveControl.Name.Equals(optCursorIdoSettei1.Name) Then

            'Shift + Tabキーが押されたか調べる
            If keyData = (Keys.Shift Or Keys.Tab) Then
                baseForm.BaseAffirmation.Focus()
                Return True
            End If

        End If

        ' From the option buttons, Tab or Enter moves into the sheet through SetFirstFocus instead
        ' of normal tab order. All other keys fall through to the base handling.
        If Me.ActiveControl.Name.Equals(optCursorIdoSettei0.Name) _
            OrElse Me.ActiveControl.Name.Equals(optCursorIdoSettei1.Name) Then

            'Tabキーが押されたか調べる
            If keyData = Keys.Tab OrElse keyData = Keys.Enter Then
                SetFirstFocus()
                Return True
            End If

        End If

        '通常の処理
        Return MyBase.ProcessDialogKey(keyData)

    End Function

End Class
