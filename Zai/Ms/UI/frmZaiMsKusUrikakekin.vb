' A user control that shows one sheet row per element of the parent form's HojoKamokuRow, with
' code and name for display and two editable columns, address and Tekyo. SetData fills the sheet
' from those elements and their matching rows from GetKakuchoHojoKusRow, and GetData writes the
' edited cells back into the same row objects, pairing them by position. Load must run before
' either method, because it stores the parent form that both methods read. Focus and page-scroll
' requests from the parent are passed to the sheet, and ProcessDialogKey reroutes certain keys
' pressed on the two cursor-direction options.
Imports Jalnorex.Ixvorio.Framework.Data.FwkConst
Imports Jalnorex.Ixvorio.Framework.Data.FwkConst.FormStatus
Imports Jalnorex.Ixvorio.Framework.Library.FwkException
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data

<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.4.0")> _
Partial Public Class frmZaiMsKusUrikakekin
    Inherits Zai.Fw.UI.ZaiFwUserControlBase
    Implements ZaiMsKakuchoHojoInterface

    ''' <summary>
    ''' Set in Load by casting ParentForm, so the control only works when hosted in
    ''' frmZaiMsKakuchoHojoInput; under any other parent the cast throws and the Load handler
    ''' reports the error.
    ''' </summary>
    Private baseForm As frmZaiMsKakuchoHojoInput

    ''' <summary>
    ''' Sheet column indexes. Code and Name are only written by SetData, while GetData reads back
    ''' only Address and Tekyo.
    ''' </summary>
    Private Enum SheetColumn
        Code = 0
        Name = 1
        Address = 2
        Tekyo = 3
    End Enum

    ''' <summary>
    ''' Row 0 acts as the template row: every row gets its height here, and SetData later copies its
    ''' values and formats into the other rows.
    ''' </summary>
    Private Sub frmZaiMsKusUrikakekin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Try
            '親フォーム取得
            Me.baseForm = DirectCast(Me.ParentForm, frmZaiMsKakuchoHojoInput)

            '初期表示処理------------------------------------------------------------

            'tabキーを押した時のセル移動設定
            Me.shtUrikakekin.Controller.IsCellMoveOnTab = True

            '行設定
            Me.shtUrikakekin.Rows.SetAllRowsHeight(Me.shtUrikakekin.Rows(0).Height)

            '初期値設定
            Me.shtUrikakekin.Controller.InitCell()

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' カーソル移動設定が縦移動か横移動かの設定
    ''' </summary>
    Private Sub optCursorIdoSettei0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optCursorIdoSettei0.CheckedChanged

        ' Only optCursorIdoSettei0 raises this handler, and any state other than checked falls to
        ' the Else branch, so unchecking it switches Enter movement to downward.
        Try

            'まず、縦横移動値取得
            If Me.optCursorIdoSettei0.Checked = True Then 'シート用縦横移動設定
                '横移動
                Me.shtUrikakekin.EnterMoveDirection = JalnorexSheetEx.Direction.Right
            Else
                '縦移動
                Me.shtUrikakekin.EnterMoveDirection = JalnorexSheetEx.Direction.Down
            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("カーソル移動設定変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' マウスホイールによるシートのスクロール処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtUrikakekin_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles shtUrikakekin.MouseWheel

        Try

            ' The scroll moves one row per event whatever the delta size. For example, with the
            ' top row at 3 and a delta of -120 it moves to 4. It stops at MaxRows - 1 going down
            ' and at 0 going up.
            If e.Delta < 0 Then
                If Me.shtUrikakekin.TopLeft.Row <> Me.shtUrikakekin.MaxRows - 1 Then
                    Me.shtUrikakekin.TopLeft = New GrapeCity.Win.ElTabelle.Position(0, Me.shtUrikakekin.TopLeft.Row + 1)
                End If
            Else
                If Me.shtUrikakekin.TopLeft.Row <> 0 Then
                    Me.shtUrikakekin.TopLeft = New GrapeCity.Win.ElTabelle.Position(0, Me.shtUrikakekin.TopLeft.Row - 1)
                End If
            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("マウスホイールのスクロール処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#Region "ZaiMsKakuchoHojoInterfaceの実装"

    Private Sub SetData() Implements ZaiMsKakuchoHojoInterface.SetData

        'まず、行数をレイアウト作成時に処理するので、当行の行数を取得
        '今回は補助科目分の行数分だけ設定
        Me.shtUrikakekin.MaxRows = Me.baseForm.HojoKamokuRow.Length

        '2行目以降の行を作成する
        Dim dgRow As Integer
        ' Fills rows 1 to MaxRows - 1 from row 0. For example, with 3 elements, row 0 is copied
        ' into rows 1 and 2 before the values are set.
        For dgRow = 1 To Me.shtUrikakekin.MaxRows - 1

            '先頭行の値と書式をコピー
            Me.shtUrikakekin.Copy(New GrapeCity.Win.ElTabelle.Range(0, 0, Me.shtUrikakekin.MaxColumns - 1, 0), _
                                   New GrapeCity.Win.ElTabelle.Position(0, dgRow), _
                                   GrapeCity.Win.ElTabelle.DataTransferMode.ValuesAndFormats)
        Next

        '次に行コードを表示する
        '左から行コード、行名称、設定
        Dim rowBodyIndex As Integer = 0
        ' The loop order fixes which sheet row belongs to which element, and GetData depends on
        ' the same order.
        For Each hRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow In Me.baseForm.HojoKamokuRow
            ' The returned row object is read here and later changed in place by GetData.
            Dim kusRow As ZaiKakuchoHojoKusData.M_ZaiKakuchoHojoKusRow = Me.baseForm.GetKakuchoHojoKusRow(hRow.HojoNaibuID)

            Me.shtUrikakekin.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.Code, rowBodyIndex), hRow.NHojoCode)
            Me.shtUrikakekin.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.Name, rowBodyIndex), hRow.NHojoName)
            Me.shtUrikakekin.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.Address, rowBodyIndex), kusRow.NUrikakekinAitesakiAddress)
            Me.shtUrikakekin.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.Tekyo, rowBodyIndex), kusRow.NUrikakekinTekiyo)

            '行数加算
            rowBodyIndex = rowBodyIndex + 1
        Next

        '最後に初期化
        Me.shtUrikakekin.Controller.InitCell()

    End Sub

    Private Sub GetData() Implements ZaiMsKakuchoHojoInterface.GetData

        Dim rowBodyIndex As Integer = 0
        Dim kusRow As ZaiKakuchoHojoKusData.M_ZaiKakuchoHojoKusRow
        ' This loop walks the same collection in the same order as SetData. Sheet row n is written
        ' back to the nth element's row, so HojoKamokuRow must not change between the two calls.
        For Each hRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow In Me.baseForm.HojoKamokuRow
            kusRow = Me.baseForm.GetKakuchoHojoKusRow(hRow.HojoNaibuID)

            With kusRow
                .NUrikakekinAitesakiAddress = Me.shtUrikakekin.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.Address, rowBodyIndex))
                .NUrikakekinTekiyo = Me.shtUrikakekin.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.Tekyo, rowBodyIndex))
            End With

            '行数加算
            rowBodyIndex = rowBodyIndex + 1
        Next

    End Sub

    Private Sub SetFirstFocus() Implements ZaiMsKakuchoHojoInterface.SetFirstFocus

        'フォーカス設定の処理
        Me.shtUrikakekin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(SheetColumn.Address, 0)
        Me.shtUrikakekin.Focus()

        'フォーカス設定（コントロール上でキーが押された時にも実行されるため）
        If Me.ActiveControl Is Nothing Then
            Me.ActiveControl = shtUrikakekin
        End If

    End Sub

    Private Sub SetLastFocus() Implements ZaiMsKakuchoHojoInterface.SetLastFocus

        'フォーカス設定の処理
        Me.shtUrikakekin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(SheetColumn.Tekyo, Me.shtUrikakekin.MaxRows - 1)
        Me.shtUrikakekin.Focus()

    End Sub

    Private Sub PageScroll(ByVal forward As Boolean) Implements ZaiMsKakuchoHojoInterface.PageScroll
        ' Paging is left entirely to the sheet controller.
        Me.shtUrikakekin.Controller.PageScroll(forward)
    End Sub

#End Region

    ''' <summary>
    ''' The nested If/Else means each key check runs only while optCursorIdoSettei0 or
    ''' optCursorIdoSettei1 is the active control. Returning True marks the key as handled, so the
    ''' default dialog-key navigation does not also move focus.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(keyData As System.Windows.Forms.Keys) As Boolean
        'カーソル移動設定が縦移動か横移動か変更した後、shiftを押した時、移動先をコントロールに合わせる
        If Me.ActiveControl.Name.Equals(optCursorIdoSettei0.Name) = False Then
            If Me.ActiveControl.Name.Equals(optCursorIdoSettei1.Name) = False Then
                'Else判定無し
            Else
                ' On the key value compared here, which includes Shift, focus moves back to the
                ' parent form's BaseAffirmation control rather than to the next control in tab
                ' order.
                If keyData = (Keys.LButton Or Keys.MButton Or Keys.Back Or Keys.Shift) Then
                    baseForm.BaseAffirmation.Focus()
                    Return True
                End If
            End If
        Else
            If keyData = (Keys.LButton Or Keys.MButton Or Keys.Back Or Keys.Shift) Then
                baseForm.BaseAffirmation.Focus()
                Return True
            End If
        End If

        'カーソル移動設定が縦移動か横移動か変更した後、tabか決定キーを押した時、フォーカス位置を先頭にする
        If Me.ActiveControl.Name.Equals(optCursorIdoSettei0.Name) = False Then
            If Me.ActiveControl.Name.Equals(optCursorIdoSettei1.Name) = False Then
                'Else判定無し
            Else
                ' On Tab or Enter, focus goes to the first editable cell, the address cell of row
                ' 0, through SetFirstFocus.
                If keyData = Keys.Tab OrElse keyData = Keys.Enter Then
                    Call Me.SetFirstFocus()
                    Return True
                End If
            End If
        Else
            If keyData = Keys.Tab OrElse keyData = Keys.Enter Then
                Call Me.SetFirstFocus()
                Return True
            End If
        End If

        ' Any other key, or any key while neither option is active, gets the default handling.
        Return MyBase.ProcessDialogKey(keyData)
    End Function

End Class
