' A user control placed on a frmZaiMsKakuchoHojoInput parent that shows one sheet row per entry in
' the parent's HojoKamokuRow, with code and name plus the kankei and Address values taken from the
' matching M_ZaiKakuchoHojoKusRow. The parent drives it through ZaiMsKakuchoHojoInterface. SetData
' sizes the sheet, clones row 0 down and fills it, and GetData writes the two editable columns
' back by row index. Both depend on baseForm, which is set in Load, and on HojoKamokuRow keeping
' the same order between calls. The focus methods and ProcessDialogKey move the cursor between the
' option buttons, the sheet and the parent's BaseAffirmation control.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiHojoKamokuData
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKakuchoHojoKusData
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports GrapeCity.Win.ElTabelle

<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.4.0")> _
Public Class frmZaiMsKusKashitsukekin
    Inherits ZaiFwUserControlBase
    Implements ZaiMsKakuchoHojoInterface

#Region "変数"

    ''' <summary>
    ''' Member values 0 to 3 are used directly as the column part of each Position, so their order
    ''' must match the sheet's column layout.
    ''' </summary>
    Private Enum sheetcolumn
        Code
        Name
        kankei
        Address
    End Enum

    ' 親フォーム
    Private baseForm As frmZaiMsKakuchoHojoInput

#End Region

#Region "コンストラクタ"
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub
#End Region

#Region "フォームロード"
    Private Sub frmZaiMsKusKashitsukekin_load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Try
            ' 親フォームセット
            baseForm = CType(ParentForm, frmZaiMsKakuchoHojoInput)

            shtKashitsukekin.Controller.IsCellMoveOnTab = True

            ' Every row takes row 0's height, so rows copied from row 0 in SetData line up with
            ' it.
            shtKashitsukekin.Rows.SetAllRowsHeight(shtKashitsukekin.Rows(0).Height)

            ' シート列項目の初期化
            shtKashitsukekin.Controller.InitCell()

        Catch ex As Exception
            ' 例外が発生した時の処理
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "カーソル移動設定(CheckedChanged)"
    Private Sub optCursorIdoSettei0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optCursorIdoSettei0.CheckedChanged
        Try
            ' Only two options exist, so unchecking option 0 means option 1 (vertical movement) is
            ' chosen.
            If optCursorIdoSettei0.Checked = True Then
                ' 横移動選択時
                shtKashitsukekin.EnterMoveDirection = JalnorexSheetEx.Direction.Right
            Else
                ' 縦移動選択時
                shtKashitsukekin.EnterMoveDirection = JalnorexSheetEx.Direction.Down
            End If
        Catch ex As Exception
            ' 例外が発生した時の処理
            UIUtil.ShowErrorMessage("カーソル移動設定時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "MouseWheel"
    ''' <summary>
    ''' マウスホイールのスクロール処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub shtKashitsukekin_MouseWheel(ByVal sender As Object, ByVal e As MouseEventArgs) Handles shtKashitsukekin.MouseWheel
        Try
            ' A negative Delta means the wheel turned toward the user. Each event moves exactly
            ' one row, whatever the Delta size, and the top row stops at MaxRows - 1. For example,
            ' with 5 rows the top row can go no further than row 4.
            If e.Delta < 0 Then
                ' 下げる
                If shtKashitsukekin.TopLeft.Row <> shtKashitsukekin.MaxRows - 1 Then
                    ' Column 0 keeps the view at the left edge while scrolling.
                    shtKashitsukekin.TopLeft = New Position(0, shtKashitsukekin.TopLeft.Row + 1)
                End If
            Else
                ' 上げる
                If shtKashitsukekin.TopLeft.Row <> 0 Then
                    shtKashitsukekin.TopLeft = New Position(0, shtKashitsukekin.TopLeft.Row - 1)
                End If
            End If
        Catch ex As Exception
            ' 例外が発生した時の処理
            UIUtil.ShowErrorMessage("マウスホイールのスクロール処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "表示データのセットを行う"
    Private Sub ZaiMsKakuchoHojoInterface_SetData() Implements ZaiMsKakuchoHojoInterface.SetData
        '補助科目分ループし補助科目行データセット
        shtKashitsukekin.MaxRows = baseForm.HojoKamokuRow.Length
        For Hojorow As Integer = 1 To shtKashitsukekin.MaxRows - 1
            shtKashitsukekin.Copy(New Range(0, 0, shtKashitsukekin.MaxColumns - 1, 0), New Position(0, Hojorow), DataTransferMode.Copy)
        Next

        ' i is the sheet row for the current HojoKamokuRow, so row order follows enumeration
        ' order.
        Dim i As Integer = 0
        For Each HRow As M_ZaiHojoKamokuRow In baseForm.HojoKamokuRow
            ' The related row is found by HojoNaibuID. Its two fields fill the kankei and Address
            ' columns.
            Dim kusRow As M_ZaiKakuchoHojoKusRow = baseForm.GetKakuchoHojoKusRow(HRow.HojoNaibuID)

            shtKashitsukekin.Controller.SetDBValue(New Position(sheetcolumn.Code, i), HRow.NHojoCode)                  '補助科目コード
            shtKashitsukekin.Controller.SetDBValue(New Position(sheetcolumn.Name, i), HRow.NHojoName)                  '補助科目名
            shtKashitsukekin.Controller.SetDBValue(New Position(sheetcolumn.kankei, i), kusRow.NKashitsukekinKankei)   '貸付金関係科目
            shtKashitsukekin.Controller.SetDBValue(New Position(sheetcolumn.Address, i), kusRow.NKashitsukekinAddress) '貸付金住所
            i += 1
        Next


        '表示の際にセルコントローラクラス内の制御セット
        shtKashitsukekin.Controller.InitCell()

    End Sub
#End Region

#Region "表示データの取得を行う"
    Private Sub ZaiMsKakuchoHojoInterface_GetData() Implements ZaiMsKakuchoHojoInterface.GetData
        '行ループ
        Dim i As Integer = 0
        For Each HRow As M_ZaiHojoKamokuRow In baseForm.HojoKamokuRow
            ' Only kankei and Address are read back, while code and name stay display-only. Row i
            ' must refer to the same sub-account it did in SetData.
            Dim sRow As M_ZaiKakuchoHojoKusRow = baseForm.GetKakuchoHojoKusRow(HRow.HojoNaibuID)
            '単項目は直接設定
            sRow.NKashitsukekinKankei = shtKashitsukekin.Controller.GetDBValue(New Position(sheetcolumn.kankei, i))
            sRow.NKashitsukekinAddress = shtKashitsukekin.Controller.GetDBValue(New Position(sheetcolumn.Address, i))
            i += 1
        Next

    End Sub
#End Region

#Region "フォーカスをセルに設定する"
    Private Sub SetFirstFocus() Implements ZaiMsKakuchoHojoInterface.SetFirstFocus
        ' Starts at the kankei column of row 0, skipping the code and name columns.
        shtKashitsukekin.ActivePosition = New Position(sheetcolumn.kankei, 0)

        ' フォーカス設定
        shtKashitsukekin.Focus()

        'ActiveControlがnullの場合
        If Me.ActiveControl Is Nothing Then
            Me.ActiveControl = Me.shtKashitsukekin
        End If

    End Sub

#End Region
#Region "フォーカス設定"
    Private Sub ZaiMsKakuchoHojoInterface_SetLastFocus() Implements ZaiMsKakuchoHojoInterface.SetLastFocus
        ' The counterpart of SetFirstFocus: last row, last column, for entry from the following
        ' control.
        shtKashitsukekin.ActivePosition = New Position(sheetcolumn.Address, shtKashitsukekin.MaxRows - 1)
        shtKashitsukekin.Focus()
    End Sub
#End Region

#Region "シートのｽｸﾛｰﾙ処理を行う"
    Private Sub ZaiMsKakuchoHojoInterface_PageScroll(ByVal forward As Boolean) Implements ZaiMsKakuchoHojoInterface.PageScroll
        shtKashitsukekin.Controller.PageScroll(forward)
    End Sub
#End Region

#Region "カーソルキーが押された時点で処理を行う"
    Protected Overrides Function ProcessDialogKey(keyData As System.Windows.Forms.Keys) As Boolean
        If ActiveControl.Name.Equals(optCursorIdoSettei0.Name) _
            OrElse ActiveControl.Name.Equals(optCursorIdoSettei1.Name) Then
            ' Keys.Enter is Back, MButton and LButton combined, so this test matches Shift+Enter.
            ' Focus goes back to the parent's BaseAffirmation, and returning True stops default
            ' handling.
            If keyData = (Windows.Forms.Keys.Shift Or Windows.Forms.Keys.Back Or Windows.Forms.Keys.MButton Or Windows.Forms.Keys.LButton) Then
                baseForm.BaseAffirmation.Focus()
                Return True
            End If
        End If

        If ActiveControl.Name.Equals(optCursorIdoSettei0.Name) _
            OrElse ActiveControl.Name.Equals(optCursorIdoSettei1.Name) Then
            ' Tab or Enter on an option button moves into the sheet at the first input cell
            ' instead of the next control.
            If keyData = Windows.Forms.Keys.Tab OrElse keyData = Windows.Forms.Keys.Enter Then
                SetFirstFocus()
                Return True
            End If
        End If



        ' All other keys, and keys pressed outside the option buttons, get the default dialog
        ' handling.
        Return MyBase.ProcessDialogKey(keyData)
    End Function
#End Region

End Class
