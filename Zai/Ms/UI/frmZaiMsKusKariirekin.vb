' Shows and edits one spreadsheet row per subaccount record of the parent input form: code, name,
' a kankei value and an address. Load casts the parent form into baseForm. SetData and GetData
' both depend on that field, so the control must be loaded on that form before either runs.
' SetData sizes the sheet to baseForm.HojoKamokuRow and fills it from each record and its
' extension row. GetData walks the same records in the same order and writes the kankei and
' address cells back into those extension rows. The focus members and ProcessDialogKey move input
' between the option buttons, the sheet and the base form.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway

<ClassVersion("1.4.0")> _
Public Class frmZaiMsKusKariirekin
    Inherits ZaiFwUserControlBase
    Implements ZaiMsKakuchoHojoInterface

#Region "内部列挙型定義"

    ''' <summary>
    ''' スプレッドシートの列
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum SheetColumn

        ''' <summary>
        ''' Each member is used as the column index in Position(column, row), so the declaration
        ''' order is the sheet's column order: Code 0, Name 1, kankei 2, Address 3.
        ''' </summary>
        Code
        Name
        kankei
        Address

    End Enum

#End Region

#Region "メンバーフィールド定義"

    ''' <summary>ベースフォーム（機能が外部機能制御）</summary>
    ''' <remarks></remarks>
    Private baseForm As frmZaiMsKakuchoHojoInput

#End Region

#Region "イベントハンドラ"

    ''' <summary>
    ''' フォーム読込時処理
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベント情報</param>
    ''' <rermarks></rermarks>
    Private Sub frmZaiMsKusKariirekin_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles Me.Load

        ' CType throws if the parent form is some other type. The catch then shows the message,
        ' and baseForm stays unset for SetData and GetData.
        Try

            '強制的に設定を変更（本システムの要望）

            ' ベースフォームを設定する。
            Me.baseForm = CType(Me.ParentForm, frmZaiMsKakuchoHojoInput)

            'Tabキーでセル白枠のカーソルをExitOnArrows=Trueの状態にもっていく
            shtKariirekin.Controller.IsCellMoveOnTab = True

            '全ての行の高さを変更
            ' 行の高さを、1行目の高さとする。
            shtKariirekin.Rows.SetAllRowsHeight(shtKariirekin.Rows(0).Height)

            ' Runs after the row heights are changed. SetData calls InitCell again once the cells
            ' hold values.
            shtKariirekin.Controller.InitCell()

        Catch ex As Exception
            ' Exceptions in these handlers are only reported in a message box and are not
            ' rethrown.
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub

    ''' <summary>
    ''' カーソル移動設定変更時処理
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベント情報</param>
    ''' <rermarks></rermarks>
    Private Sub optCursorIdoSettei0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
         Handles optCursorIdoSettei0.CheckedChanged

        Try

            ' CheckedChanged fires both when the button is checked and when it is unchecked, so
            ' this one handler sets Enter to move right in one state and down in the other.
            If Me.optCursorIdoSettei0.Checked = True Then
                Me.shtKariirekin.EnterMoveDirection = JalnorexSheetEx.Direction.Right
            Else
                Me.shtKariirekin.EnterMoveDirection = JalnorexSheetEx.Direction.Down
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("カーソル移動設定変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub

    ''' <summary>
    ''' スプレッドシートでマウスホイールを回した際の処理。
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント情報</param>
    ''' <remarks></remarks>
    Private Sub shtKariirekin_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles shtKariirekin.MouseWheel
        Try

            ' A negative Delta is a downward wheel turn. Each wheel event scrolls exactly one row
            ' whatever its size, so a Delta of -240 still moves one row. The column of TopLeft is
            ' always reset to 0.
            If e.Delta < 0 Then

                ' 下方向移動の場合

                '現在の先頭行を取得する
                Dim topLeft As GrapeCity.Win.ElTabelle.Position = Me.shtKariirekin.TopLeft

                '現在の先頭行が最終行でない場合
                If topLeft.Row <> (Me.shtKariirekin.MaxRows - 1) Then
                    'スプレッドシートを一行下へスクロールする
                    Me.shtKariirekin.TopLeft = New GrapeCity.Win.ElTabelle.Position(0, Me.shtKariirekin.TopLeft.Row + 1)
                End If

            Else
                ' 上方向移動の場合

                '現在の先頭行を取得する
                Dim topLeft As GrapeCity.Win.ElTabelle.Position = Me.shtKariirekin.TopLeft

                '現在の先頭行が最初の行で無い場合
                If topLeft.Row <> 0 Then
                    'スプレッドシートを一行上へスクロールする
                    Me.shtKariirekin.TopLeft = New GrapeCity.Win.ElTabelle.Position(0, Me.shtKariirekin.TopLeft.Row - 1)
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("マウスホイールのスクロール処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "ZaiMsKakuchoHojoInterfaceの実装メンバ"

    ''' <summary>データをUIに表示する。</summary>
    ''' <remarks></remarks>
    Private Sub SetData() Implements ZaiMsKakuchoHojoInterface.SetData

        '行数のセット
        Me.shtKariirekin.MaxRows = Me.baseForm.HojoKamokuRow.Length

        '初期化処理
        For i As Integer = 1 To Me.shtKariirekin.MaxRows - 1
            '補助科目0以外をすべてコピー

            'スプレッドシートの補助科目0行目を、空行行目にコピーする。
            Me.shtKariirekin.Copy(New GrapeCity.Win.ElTabelle.Range(0, 0, Me.shtKariirekin.MaxColumns - 1, 0), _
                            New GrapeCity.Win.ElTabelle.Position(0, i), GrapeCity.Win.ElTabelle.DataTransferMode.Formulas)
        Next

        ' Before this point, row 0 serves as the template, and the loop above starts at 1 so that
        ' row 0 is not copied onto itself. For example, with 3 records rows 1 and 2 receive row
        ' 0's formulas. rowIndex then ties sheet row n to the n-th record of HojoKamokuRow.
        Dim rowIndex As Integer = 0

        '画面表示
        For Each record As ZaiHojoKamokuData.M_ZaiHojoKamokuRow In Me.baseForm.HojoKamokuRow

            ' The extension row is looked up by the record's HojoNaibuID. Code and name come from
            ' the subaccount record, while kankei and address come from the extension row.
            Dim KakuchoHojoKusRow As ZaiKakuchoHojoKusData.M_ZaiKakuchoHojoKusRow = Me.baseForm.GetKakuchoHojoKusRow(record.HojoNaibuID)

            Me.shtKariirekin.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.Code, rowIndex), record.NHojoCode)
            Me.shtKariirekin.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.Name, rowIndex), record.NHojoName)
            Me.shtKariirekin.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.kankei, rowIndex), KakuchoHojoKusRow.KariirekinKankei)
            Me.shtKariirekin.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.Address, rowIndex), KakuchoHojoKusRow.NKariirekinAddress)

            rowIndex += 1
        Next

        ' Called after all values are in place, repeating the setup done on Load.
        Me.shtKariirekin.Controller.InitCell()

    End Sub

    ''' <summary>入力データを取得する</summary>
    ''' <remarks></remarks>
    Private Sub GetData() Implements ZaiMsKakuchoHojoInterface.GetData

        Dim rowIndex As Integer = 0

        ' Must iterate HojoKamokuRow in the same order as SetData so that rowIndex lands on the
        ' same record. Only the kankei and address columns are written back; code and name are
        ' never read from the sheet.
        For Each record As ZaiHojoKamokuData.M_ZaiHojoKamokuRow In Me.baseForm.HojoKamokuRow

            Dim KakuchoHojoKusRow As ZaiKakuchoHojoKusData.M_ZaiKakuchoHojoKusRow = Me.baseForm.GetKakuchoHojoKusRow(record.HojoNaibuID)

            KakuchoHojoKusRow.NKariirekinKankei = Me.shtKariirekin.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.kankei, rowIndex))
            KakuchoHojoKusRow.NKariirekinAddress = Me.shtKariirekin.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.Address, rowIndex))

            rowIndex += 1
        Next

    End Sub

    ''' <summary>
    ''' 最初に入力フォーカスを設定する。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetFirstFocus() Implements ZaiMsKakuchoHojoInterface.SetFirstFocus
        ' Starts at row 0 in the kankei column, the first of the two columns that GetData reads
        ' back.
        Me.shtKariirekin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(SheetColumn.kankei, 0)

        ' シートにフォーカスを設定する。
        Me.shtKariirekin.Focus()

        ' アクティブコントロールが設定されていない場合、シートを設定する。
        If Me.ActiveControl Is Nothing Then
            ' Covers the case where Focus did not make the sheet the active control, by assigning
            ' it directly.
            Me.ActiveControl = Me.shtKariirekin
        End If

    End Sub

#End Region

#Region "ZaiMsKakuchoHojoInterfaceの独自メンバ"

    ''' <summary>
    ''' 最後にフォーカスのセットを行う処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetLastFocus() Implements ZaiMsKakuchoHojoInterface.SetLastFocus
        '最後の列へフォーカス
        Me.shtKariirekin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(SheetColumn.Address, Me.shtKariirekin.MaxRows - 1)

        ' シートにフォーカスを設定する。
        Me.shtKariirekin.Focus()

    End Sub

    ''' <summary>
    ''' スクロール処理
    ''' </summary>
    ''' <param name="forward">順方向移動フラグ</param>
    ''' <remarks></remarks>
    Public Sub PageScroll(ByVal forward As Boolean) Implements ZaiMsKakuchoHojoInterface.PageScroll
        ' The sheet's controller performs the page move, with forward choosing the direction.
        Me.shtKariirekin.Controller.PageScroll(forward)
    End Sub
#End Region

#Region "オーバーライドメソッド"

    ''' <summary>フォームのダイアログキーのプロセスを処理する。</summary>
    ''' <param name="keyData">押されたキー</param>
    ''' <returns>処理完了ならtrue、それ以外はfalse</returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' アクティブコントロールがカーソル移動設定の場合
        If Me.ActiveControl.Name.Equals(optCursorIdoSettei0.Name) OrElse Me.ActiveControl.Name.Equals(optCursorIdoSettei1.Name) Then

            ' Shift+Enterが押されている場合
            If keyData = (Keys.Enter Or Keys.Shift) Then
                ' Shift+Enter on either option button leaves this control and moves focus to the
                ' base form's BaseAffirmation control. Keys.Enter Or Keys.Shift is a different
                ' value from plain Enter, so the Tab/Enter check below never sees it.
                Me.baseForm.BaseAffirmation.Focus()
                Return True
            End If
        End If

        ' アクティブコントロールがカーソル移動設定の場合
        If Me.ActiveControl.Name.Equals(optCursorIdoSettei0.Name) OrElse Me.ActiveControl.Name.Equals(optCursorIdoSettei1.Name) Then

            ' TabまたはEnter
            If keyData = Keys.Tab OrElse keyData = Keys.Enter Then
                ' Tab or plain Enter on an option button moves focus into the sheet at the kankei
                ' column of row 0.
                Me.SetFirstFocus()
                Return True
            End If
        End If

        ' All other keys, and any key on other controls, go to the standard dialog-key handling.
        Return MyBase.ProcessDialogKey(keyData)

    End Function

#End Region

End Class
