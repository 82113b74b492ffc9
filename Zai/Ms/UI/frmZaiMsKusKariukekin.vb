' A user control that shows one grid row per auxiliary account held by the parent form and lets
' the user edit each account's address and relationship values. It needs the parent form to be
' frmZaiMsKakuchoHojoInput, and binds to it on load. SetData grows the sheet to one row per
' account and fills it: code and name come from the account row, and address and relationship come
' from the extension row found by HojoNaibuID. GetData walks the same list in the same order and
' writes the edited cells back, so row index and list position must stay matched between the two
' calls. The focus methods and the key handling move the cursor between the radio buttons, the
' sheet and the parent form's confirm control.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports GrapeCity.Win.ElTabelle

''' <summary>
''' 借受金の拡張補助入力
''' </summary>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.4.0")> _
Public Class frmZaiMsKusKariukekin
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUserControlBase
    Implements ZaiMsKakuchoHojoInterface

#Region "定数定義"
    ''' <summary>
    ''' シートの列挙体
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum SheetColumn As Integer
        ''' <summary>借受人補助科目コード</summary>
        Code
        ''' <summary>借受人補助科目名称</summary>
        Name
        ''' <summary>借受人宛先住所</summary>
        Address
        ''' <summary>借受人関係</summary>
        Kankei
    End Enum

#End Region

#Region "フィールド"
    ''' <summary>
    ''' 基底フォーム
    ''' </summary>
    ''' <remarks></remarks>
    Private baseForm As frmZaiMsKakuchoHojoInput
#End Region

#Region "イベント制御"


    ''' <summary>
    ''' ロードイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiMsKusKariukekin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' DirectCast throws if the parent is any other form type, and baseForm then stays Nothing
        ' for SetData, GetData and ProcessDialogKey.
        Try
            ' 基底フォーム取得
            baseForm = DirectCast(Me.ParentForm, frmZaiMsKakuchoHojoInput)

            ' タブでのセル移動設定
            shtKariukekin.Controller.IsCellMoveOnTab = True

            ' 行の高さをルールに合わせる
            shtKariukekin.Rows.SetAllRowsHeight(shtKariukekin.Rows(0).Height)

            ' セルの初期化を行う
            shtKariukekin.Controller.InitCell()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    ''' <summary>
    ''' カーソル移動設定
    ''' </summary>
    ''' <param name="sender">イベントを発生させたオブジェクト</param>
    ''' <param name="e">イベント オブジェクト</param>
    ''' <remarks></remarks>
    Private Sub optCursorIdoSettei0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optCursorIdoSettei0.CheckedChanged
        Try
            ' When option 0 is checked, Enter moves by RightToLeft; selecting the other option
            ' unchecks this one and gives UpToDown.
            If optCursorIdoSettei0.Checked Then
                shtKariukekin.EnterMoveDirection = JalnorexSheetEx.Direction.RightToLeft
            Else
                shtKariukekin.EnterMoveDirection = JalnorexSheetEx.Direction.UpToDown
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("カーソル移動設定変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    ''' <summary>
    ''' マウススクロールイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtKariukekin_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles shtKariukekin.MouseWheel
        Try
            ' Each wheel event moves exactly one row, whatever the size of Delta, and always
            ' resets the left column to 0. For example, with TopLeft at row 3 and MaxRows 10, a
            ' negative delta gives row 4, while at row 9 nothing moves.
            If e.Delta < 0 Then

                ' ホイールが迎側に回った場合
                If shtKariukekin.TopLeft.Row <> (shtKariukekin.MaxRows - 1) Then
                    shtKariukekin.TopLeft = New Position(0, shtKariukekin.TopLeft.Row + 1)
                End If
            Else
                ' ホイールが手前に回った場合
                If shtKariukekin.TopLeft.Row <> 0 Then
                    shtKariukekin.TopLeft = New Position(0, shtKariukekin.TopLeft.Row - 1)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("マウスホイールのスクロール処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


#End Region

#Region "Interface実装"
    Private Sub SetData() Implements ZaiMsKakuchoHojoInterface.SetData

        ' 行数再設定
        shtKariukekin.MaxRows = baseForm.HojoKamokuRow.Length

        ' 行を展開する
        For i As Integer = 1 To shtKariukekin.MaxRows - 1
            ' Row 0's format and value are copied across all columns into row i, so every row
            ' inherits row 0's cell setup; the values are then overwritten by the loop below.
            shtKariukekin.Copy(New Range(0, 0, shtKariukekin.MaxColumns - 1, 0), New Position(0, i), DataTransferMode.FormatAndValue)
        Next

        Dim cnt As Integer = 0
        Dim kariukekin As ZaiKakuchoHojoKusData.M_ZaiKakuchoHojoKusRow
        ' 値設定
        For Each hojo As ZaiHojoKamokuData.M_ZaiHojoKamokuRow In baseForm.HojoKamokuRow
            ' Its fields are read directly below, so the lookup must return an extension row for
            ' every account.
            kariukekin = baseForm.GetKakuchoHojoKusRow(hojo.HojoNaibuID)

            ' 借受人補助科目コード
            shtKariukekin.Controller.SetDBValue(New Position(SheetColumn.Code, cnt), hojo.NHojoCode)
            ' 借受人補助科目名称
            shtKariukekin.Controller.SetDBValue(New Position(SheetColumn.Name, cnt), hojo.NHojoName)
            ' 借受人宛先住所
            shtKariukekin.Controller.SetDBValue(New Position(SheetColumn.Address, cnt), kariukekin.NKariukekinAitesakiAddress)
            ' 借受人関係
            shtKariukekin.Controller.SetDBValue(New Position(SheetColumn.Kankei, cnt), kariukekin.NKariukekinKankei)
            ' cnt is the sheet row of the current account, following the enumeration order of
            ' HojoKamokuRow.
            cnt = cnt + 1
        Next

        ' セルの初期化を行う
        shtKariukekin.Controller.InitCell()

    End Sub

    ''' <summary>
    ''' Only the address and relationship are written back; code and name are display columns. Row
    ''' cnt is matched to the cnt-th account, as SetData laid them out.
    ''' </summary>
    Private Sub GetData() Implements ZaiMsKakuchoHojoInterface.GetData

        Dim cnt As Integer = 0
        Dim kariukekin As ZaiKakuchoHojoKusData.M_ZaiKakuchoHojoKusRow
        For Each hojo As ZaiHojoKamokuData.M_ZaiHojoKamokuRow In baseForm.HojoKamokuRow
            kariukekin = baseForm.GetKakuchoHojoKusRow(hojo.HojoNaibuID)

            ' 借受人宛先住所
            kariukekin.NKariukekinAitesakiAddress = shtKariukekin.Controller.GetDBValue(New Position(SheetColumn.Address, cnt))
            ' 借受人関係
            kariukekin.NKariukekinKankei = shtKariukekin.Controller.GetDBValue(New Position(SheetColumn.Kankei, cnt))
            cnt = cnt + 1
        Next

    End Sub

    Private Sub SetFirstFocus() Implements ZaiMsKakuchoHojoInterface.SetFirstFocus
        ' Focus starts on the address column because code and name are not edited here.
        shtKariukekin.ActivePosition = New Position(SheetColumn.Address, 0)
        shtKariukekin.Focus()
        ' If Focus left no active control, the sheet is made active directly.
        If Me.ActiveControl Is Nothing Then
            Me.ActiveControl = shtKariukekin
        End If
    End Sub

    Private Sub SetLastFocus() Implements ZaiMsKakuchoHojoInterface.SetLastFocus
        ' This is the last editable cell, the relationship column of the bottom row, mirroring
        ' SetFirstFocus.
        shtKariukekin.ActivePosition = New Position(SheetColumn.Kankei, shtKariukekin.MaxRows - 1)
        shtKariukekin.Focus()
    End Sub

    Private Sub PageScroll(ByVal forward As Boolean) Implements ZaiMsKakuchoHojoInterface.PageScroll
        shtKariukekin.Controller.PageScroll(forward)
    End Sub

#End Region

#Region "内部専用処理"

    ''' <summary>
    ''' ラジオボタン上でShift + Enterの際は１つ手前の「確定」にフォーカスする。
    ''' Tab、Enterの際はシートにフォーカスする。
    ''' それ以外のキーの場合は既定の処理を行う。
    ''' </summary>
    ''' <param name="keyData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' Shift+Enter on either radio button jumps back to the parent's confirm control, and
        ' returning True stops further key processing.
        If Me.ActiveControl.Name.Equals(optCursorIdoSettei0.Name) _
        OrElse Me.ActiveControl.Name.Equals(optCursorIdoSettei1.Name) Then
            If keyData = (Keys.Shift Or Keys.Return) Then
                baseForm.BaseAffirmation.Focus()
                Return True
            End If
        End If
        If Me.ActiveControl.Name.Equals(optCursorIdoSettei0.Name) _
        OrElse Me.ActiveControl.Name.Equals(optCursorIdoSettei1.Name) Then
            ' Tab or Enter on a radio button moves forward into the first address cell; Shift+Tab
            ' is not matched and falls to the default.
            If keyData = Keys.Tab _
            OrElse keyData = Keys.Return Then
                SetFirstFocus()
                Return True
            End If
        End If

        ' All other keys and controls get the base dialog-key handling.
        Return MyBase.ProcessDialogKey(keyData)
    End Function
#End Region

End Class
