' Lets the user pick which account breakdown statements are produced and open an account-settings
' child form for each one, working on a data holder shared with the caller. On load, the statement
' names come from the business-logic gateway. Each row's checkbox and Set button state come from
' the holder's usage rows, matched by office ID, internal ID, division "1" and the item ID.
' ShowChildWindow fetches any missing account-settings data, marks the row checked and passes the
' holder to the child form, then copies the result back into the sheet. On closing, GetData writes
' the checkboxes into the holder, fetches account settings for newly checked statements in one
' gateway call, accepts changes and sets IsUpdate. The key handlers replace the grid's own Tab and
' Enter movement, so focus cycles between each row's checkbox, its Set button when usable, and the
' Confirm button.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports GrapeCity.Win.ElTabelle
Imports System.ComponentModel

Partial Public Class frmZaiMsChohyoSetteiKus
    Inherits frmZaiFwFormBase

#Region "定数、列挙体"

#Region "定数"
    ''' <summary>科目内訳書の区分の値。</summary>
    Private Const KbnUchiwakesho As String = "1"
    ''' <summary>チェックボックスのON</summary>
    Private Const CheckBoxOn As Integer = 1
    ''' <summary>チェックボックスのOff</summary>
    Private Const CheckBoxOff As Integer = 0
    ''' <summary>科目設定子画面の情報を取得する際の、ChohyoIDでの検索条件。</summary>
    Private Const SearchCondition As String = "ChohyoID = "
    ''' <summary>シートの表示件数の初期値</summary>
    Private Const DisplayMaxRows As Integer = 20

#End Region

#Region "シート列挙体"
    ''' <summary>科目内訳書名称列挙体</summary>
    Private Enum SheetColumn
        ''' <summary>
        ''' Column order matters: KeyDown moves right with Column + 1 and left with Column - 1, so
        ''' SetButton must stay directly to the right of MakeKbn.
        ''' </summary>
        Name = 0            '名称
        MakeKbn             '作成区分
        SetButton           '設定ボタン
    End Enum
#End Region
#End Region

#Region "変数"
    '画面で取得したデータ
    Private chohyoSetteiKusResultData As ZaiMsChohyoSetteiKusResultData
    'クローズ時に結果を返すための変数
    Private holder As ZaiMsFukaJohoSetteiHolder
#End Region

#Region "コンストラクタ"
#End Region

#Region "イベント"

    ''' <summary>ロードイベント</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub frmZaiMsChohyoSetteiKus_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Repainting is suspended while row heights and cell state are set up; the Finally
            ' block turns it back on even when loading fails.
            shtUchiwakeshoName.Redraw = False
            'Tabキー制御
            shtUchiwakeshoName.Controller.IsMoveOnTab = False
            'Enter制御
            shtUchiwakeshoName.Controller.IsFocusMoveOnEnter = False

            '全行の行の高さを調整する
            shtUchiwakeshoName.Rows.SetAllRowsHeight(shtUchiwakeshoName.Rows(0).Height)

            'セル情報の初期化
            shtUchiwakeshoName.Controller.InitCell()


            'データホルダーを作る
            holder = DirectCast(Me.DataHolder, ZaiMsFukaJohoSetteiHolder)

            'サービスクラスにデータ取得処理を依頼する
            chohyoSetteiKusResultData = (New ServiceGateway.ZaiMsChohyoSetteiKusBusinessLogicGW()).GetData(Me.UserContext)

            ' SetData reads both the holder and the gateway result, so it must run after the two
            ' assignments above.
            SetData()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Me.CloseMe()

        Finally
            shtUchiwakeshoName.Redraw = True
        End Try
    End Sub

    ''' <summary>クローズイベント</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub frmZaiMsChohyoSetteiKus_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles Me.Closing
        Try
            ' Any close of the form raises this event, so the sheet is written to the holder
            ' before DialogResult is set to OK.
            Me.shtUchiwakeshoName.Redraw = False
            '設定した値をデータホルダーにセット
            GetData()
            '画面を閉じる
            Me.DialogResult = DialogResult.OK
        Catch ex As Exception
            ' If GetData throws, the error is shown but the close is not cancelled, and
            ' DialogResult is left unset.
            UIUtil.ShowErrorMessage("画面クローズ時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            shtUchiwakeshoName.Redraw = True
        End Try
    End Sub

    ''' <summary>タブキーの制御をする</summary>
    ''' <param name="keyData"></param>
    ''' <returns></returns>
    Protected Overloads Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean

        ' Only keys pressed while the Confirm button has focus are redirected; every other control
        ' keeps the base dialog-key handling.
        If MyBase.ActiveControl.Name.Equals(Me.btnBaseAffirmation.Name) Then
            ' 確認ボタンから
            If keyData = Keys.Tab Then
                ' Tab from the Confirm button wraps to the first row's checkbox, which is the
                ' first stop in the sheet.
                shtUchiwakeshoName.ActivePosition = New Position(SheetColumn.MakeKbn, 0)
                shtUchiwakeshoName.Focus()
            ElseIf keyData = (Keys.Tab Or Keys.Shift) OrElse keyData = (Keys.Enter Or Keys.Shift) Then
                ' Backward movement from the button goes to the last stop: the last row's Set
                ' button if it can be activated (its box is checked), otherwise that row's
                ' checkbox.
                If shtUchiwakeshoName(SheetColumn.SetButton, shtUchiwakeshoName.MaxRows - 1).CanActivate Then
                    shtUchiwakeshoName.ActivePosition = New Position(SheetColumn.SetButton, shtUchiwakeshoName.MaxRows - 1)
                Else
                    shtUchiwakeshoName.ActivePosition = New Position(SheetColumn.MakeKbn, shtUchiwakeshoName.MaxRows - 1)
                End If

                shtUchiwakeshoName.Focus()
            ElseIf keyData = Keys.Enter Then
                ' Enter on the button clicks it, and the click handler closes the form.
                btnBaseAffirmation.PerformClick()
            Else
                Return MyBase.ProcessDialogKey(keyData)
            End If

            ' Returning True marks the key as handled, so no default focus move follows.
            Return True
        Else
            Return MyBase.ProcessDialogKey(keyData)
        End If

    End Function

#End Region

    ''' <summary>F10キーダウンイベント</summary>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        ' F10 is a shortcut to the Confirm button, where Enter closes the form and Tab re-enters
        ' the sheet.
        Try
            '確認ボタンへ
            btnBaseAffirmation.Focus()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>F12キーダウンイベント</summary>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        ' Closing with F12 still raises Closing, so the sheet is saved to the holder just as it is
        ' with the Confirm button.
        Try
            '閉じる
            Me.CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>「確認」ボタンのクリックイベント</summary>
    Private Sub btnBaseAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        Try
            '閉じる
            Me.CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>内訳書名称シートのキーダウンイベント</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtUchiwakeshoName_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtUchiwakeshoName.KeyDown
        Try
            ' Load turned off the grid's own Enter movement, so this handler moves the cursor
            ' between the checkbox and Set button stops and the Confirm button.
            If e.KeyData = Keys.Enter Then
                ' Enterを押下した場合
                Dim currentPosition As Position = shtUchiwakeshoName.ActivePosition

                ' Enter walks right, then down: from a checkbox to its usable Set button,
                ' otherwise to the next row's checkbox.
                If currentPosition.Column <> SheetColumn.SetButton Then
                    ' 現在の列が「設定」列でない場合
                    If shtUchiwakeshoName(SheetColumn.SetButton, shtUchiwakeshoName.ActivePosition.Row).CanActivate Then
                        '「設定」列の同じ行にフォーカス移動可能な場合は右に移動
                        shtUchiwakeshoName.ActivePosition = New Position(shtUchiwakeshoName.ActivePosition.Column + 1, currentPosition.Row)
                    Else
                        currentPosition = shtUchiwakeshoName.ActivePosition
                        ' Example: with 5 rows, Enter on row 4 (the last) leaves the sheet for the
                        ' Confirm button.
                        If currentPosition.Row + 1 = shtUchiwakeshoName.MaxRows Then
                            '最終行の場合は確認ボタンへ移動
                            btnBaseAffirmation.Focus()
                            ' Turning off ProcessTabKey stops the grid from also moving its
                            ' cursor; the sheet's Enter handler turns it back on when focus
                            ' returns.
                            dgdUchiwakeshoName.ProcessTabKey = False
                        Else
                            '最終行でない場合は作成区分の下に移動
                            shtUchiwakeshoName.ActivePosition = New Position(SheetColumn.MakeKbn, currentPosition.Row + 1)
                        End If
                    End If
                Else
                    ' 現在の列が「設定」列である場合
                    If shtUchiwakeshoName.ActiveCell.Enabled Then
                        ' セルが有効である場合

                        '科目設定子画面の表示
                        Me.ShowChildWindow(shtUchiwakeshoName.ActivePosition.Row)
                    End If
                End If

            ElseIf e.KeyData = (Keys.Enter Or Keys.Shift) Then
                ' Shift+Enterを押下した場合
                Dim currentPosition = shtUchiwakeshoName.ActivePosition
                ' Shift+Enter walks the same stops in reverse: from a checkbox up to the previous
                ' row's last stop, or from row 0 out to the Confirm button.
                If currentPosition.Column = SheetColumn.MakeKbn Then
                    '左端のタブの場合

                    currentPosition = shtUchiwakeshoName.ActivePosition
                    If currentPosition.Row = 0 Then
                        '最上段の場合は確認ボタンに移動
                        btnBaseAffirmation.Focus()
                        Exit Sub
                    Else
                        '最上段でない場合は一行あがる
                        If shtUchiwakeshoName(SheetColumn.SetButton, shtUchiwakeshoName.ActivePosition.Row - 1).CanActivate Then
                            '「設定」列が移動可能なら移動
                            shtUchiwakeshoName.ActivePosition = New Position(SheetColumn.SetButton, shtUchiwakeshoName.ActivePosition.Row - 1)
                        Else
                            '「設定」列が移動不可能なら「作成区分」に移動
                            shtUchiwakeshoName.ActivePosition = New Position(SheetColumn.MakeKbn, shtUchiwakeshoName.ActivePosition.Row - 1)
                        End If
                    End If
                Else
                    '左端のタブでない場合は左に移動
                    shtUchiwakeshoName.ActivePosition = New Position(shtUchiwakeshoName.ActivePosition.Column - 1, shtUchiwakeshoName.ActivePosition.Row)
                End If

            ElseIf e.KeyData = Keys.Tab Then
                ' Tabを押下した場合

                Dim currentPosition As Position = shtUchiwakeshoName.ActivePosition
                ' Tab inside the sheet is left to the grid except at the last stop of the last
                ' row, which is either the Set button or a checkbox whose button cannot be
                ' activated.
                If currentPosition.Row + 1 = shtUchiwakeshoName.MaxRows Then
                    ' 最終行の場合
                    If shtUchiwakeshoName.ActivePosition.Column = SheetColumn.SetButton _
                        OrElse (shtUchiwakeshoName.ActivePosition.Column = SheetColumn.MakeKbn _
                            AndAlso shtUchiwakeshoName(SheetColumn.SetButton, currentPosition.Row).CanActivate = False) Then
                        '最後のタブである場合

                        btnBaseAffirmation.Focus()  ' 確認ボタンにフォーカスを移す

                        ' TABキーによるシートのカーソル移動を停止する
                        dgdUchiwakeshoName.ProcessTabKey = False
                        Exit Sub
                    End If
                End If
            ElseIf e.KeyData = (Keys.Tab Or Keys.Shift) Then
                ' Shift+Tabを押下した場合
                Dim currentPosition As Position = shtUchiwakeshoName.ActivePosition
                ' Shift+Tab is only intercepted at the first stop, row 0's checkbox; elsewhere the
                ' grid moves back by itself.
                If currentPosition.Column = SheetColumn.MakeKbn Then
                    '左端のタブの場合
                    currentPosition = shtUchiwakeshoName.ActivePosition
                    If currentPosition.Row = 0 Then
                        '最上段の場合

                        btnBaseAffirmation.Focus()  ' 確認ボタンにフォーカスを移す
                        ' Shift+TABキーによるシートのカーソル移動を停止する
                        dgdUchiwakeshoName.ProcessTabKey = False
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("キー押下時の処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>内訳書名称シートのフォーカス移動時イベント</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub shtUchiwakeshoName_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtUchiwakeshoName.Enter
        Try
            ' TABキーによるシートのカーソル移動を有効にする
            dgdUchiwakeshoName.ProcessTabKey = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("フォーカス移動時の処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>内訳書名称シートの非同期通知発生イベント</summary>
    ''' <param name="sender">シート</param>
    ''' <param name="e"></param>
    Private Sub shtUchiwakeshoName_CellNotify(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) Handles shtUchiwakeshoName.CellNotify

        Try
            Select Case e.Name
                ' A checkbox change keeps that row's Set button in step: it is enabled and
                ' reachable only while the box reads as checked.
                Case GrapeCity.Win.ElTabelle.CellNotifyEvents.ValueChanged
                    ' 値に変更があった場合
                    If e.Position.Column = SheetColumn.MakeKbn Then
                        ' 作成区分の列のセルが変更された場合

                        'チェックが入っている行は「設定」を押せるようにする
                        shtUchiwakeshoName(SheetColumn.SetButton, e.Position.Row).Enabled = CBool(shtUchiwakeshoName.ActiveCell.Value)
                        ' CanActivate mirrors Enabled, because the navigation code tests
                        ' CanActivate to skip a disabled button.
                        shtUchiwakeshoName(SheetColumn.SetButton, e.Position.Row).CanActivate = shtUchiwakeshoName(SheetColumn.SetButton, e.Position.Row).Enabled
                    End If

                ' A mouse click on a Set button opens the same child form as Enter on it.
                Case GrapeCity.Win.ElTabelle.CellNotifyEvents.ButtonClicked
                    ' ボタンがクリックされた場合
                    If e.Position.Column = SheetColumn.SetButton Then
                        '「設定ボタンが押された場合」
                        '科目設定子画面の表示
                        ShowChildWindow(e.Position.Row)
                    End If
            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage("内訳書名シートのCellNotify処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' データをシートにセットする
    ''' </summary>
    Private Sub SetData()
        Dim shtMaxRows As Integer

        Dim chohyoSetteiRow As ZaiFukaInfoShiyoData.M_ZaiFukaInfoShiyoRow

        '表示件数の初期値は現在のRow数
        shtMaxRows = shtUchiwakeshoName.MaxRows

        ' One sheet row is made for each statement name row, in the same order; GetData and
        ' ShowChildWindow rely on sheet row i matching data row i.
        Dim rowCount As Integer = chohyoSetteiKusResultData.ZaiKbnNameInfoData.M_ZaiKbnNameInfo.Count

        Dim addRows As Integer = 0

        ' シートの行数が表示件数を下回る場合は
        ' 下回る行数分の空行を追加する
        If DisplayMaxRows <= rowCount Then
            ' Enlarges the grid control to show up to DisplayMaxRows rows. Example: with 5
            ' designer rows, 30 names give addRows = 20 - 5 = 15 and 12 names give 12 - 5 = 7.
            ' With 4 names addRows is 0, so the grid is never shrunk.
            addRows = DisplayMaxRows - shtMaxRows
        ElseIf shtMaxRows < rowCount Then
            ' 表示件数を超えた場合で初期値を超える場合は追加する
            addRows = rowCount - shtMaxRows
        End If

        If 0 < addRows Then
            ' 追加する行数が0行よりも上の場合
            ' 追加行数に合わせてテーブルの大きさを再設定する
            Dim reSizeHeight = addRows * shtUchiwakeshoName.Rows(0).Height
            ' Height grows by one row height per added row and the width is kept; for example, 7
            ' added rows at a height of 18 add 126.
            dgdUchiwakeshoName.Size = New Size(dgdUchiwakeshoName.Size.Width, dgdUchiwakeshoName.Size.Height + reSizeHeight)
        End If

        ' MaxRows takes the full count even above 20, so rows past the enlarged area are still
        ' created.
        shtUchiwakeshoName.MaxRows = rowCount

        'Rowの挿入
        For i As Integer = 1 To shtUchiwakeshoName.MaxRows - 1
            ' Each new row copies row 0's values, formulas and styles across every column, so the
            ' checkbox and button cell types set up on row 0 reach every row; the values are
            ' overwritten below.
            shtUchiwakeshoName.Copy(New Range(0, 0, shtUchiwakeshoName.MaxColumns - 1, 0), New Position(0, i), DataTransferMode.ValuesFormulasAndStyles)
        Next

        Dim setRow = 0
        For Each row As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow In chohyoSetteiKusResultData.ZaiKbnNameInfoData.M_ZaiKbnNameInfo

            shtUchiwakeshoName(SheetColumn.Name, setRow).Value = row.KbnNameItemName1

            '表示の設定
            '保持しているデータを検索
            chohyoSetteiRow = holder.ZaiFukaInfoShiyo.M_ZaiFukaInfoShiyo.FindByJimushoIDNaibuIDChohyoKbnChohyoID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, KbnUchiwakesho, CInt(row.KbnNameItemID))
            ' The lookup key is the office, the client's internal ID, division "1" and the item ID
            ' as ChohyoID. A name with no stored usage row shows unchecked, and its Set button is
            ' disabled and skipped by keyboard focus.
            If chohyoSetteiRow Is Nothing Then
                '保持しているデータにない場合はチェックなし
                shtUchiwakeshoName(SheetColumn.MakeKbn, setRow).Value = CheckBoxOff
                shtUchiwakeshoName(SheetColumn.SetButton, setRow).Enabled = False
                shtUchiwakeshoName(SheetColumn.SetButton, setRow).CanActivate = False
            Else
                '作成区分の設定
                If chohyoSetteiRow.MakeKbn = True Then
                    shtUchiwakeshoName(SheetColumn.MakeKbn, setRow).Value = CheckBoxOn
                Else
                    shtUchiwakeshoName(SheetColumn.MakeKbn, setRow).Value = CheckBoxOff
                End If
                ' The button state follows the stored MakeKbn, matching what CellNotify does when
                ' the box is toggled later.
                shtUchiwakeshoName(SheetColumn.SetButton, setRow).Enabled = chohyoSetteiRow.MakeKbn
                shtUchiwakeshoName(SheetColumn.SetButton, setRow).CanActivate = chohyoSetteiRow.MakeKbn

            End If

            setRow += 1
        Next

        ' フォーカス移動を制御情報の再初期化
        shtUchiwakeshoName.Controller.InitCell()

    End Sub

    ''' <summary>データを取得する</summary>
    Private Sub GetData()
        ' index tracks the sheet row of each data row, in the same order SetData used.
        Dim index As Integer = 0
        Dim getChohyoID As New ArrayList
        Dim chohyoSetteiRow As ZaiFukaInfoShiyoData.M_ZaiFukaInfoShiyoRow

        For Each row As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow In chohyoSetteiKusResultData.ZaiKbnNameInfoData.M_ZaiKbnNameInfo
            '保持しているデータを検索
            chohyoSetteiRow = holder.ZaiFukaInfoShiyo.M_ZaiFukaInfoShiyo.FindByJimushoIDNaibuIDChohyoKbnChohyoID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, KbnUchiwakesho, CInt(row.KbnNameItemID))

            ' Only names that already have a usage row in the holder are written back; toggling
            ' any other name's checkbox changes nothing in the holder.
            If chohyoSetteiRow IsNot Nothing Then
                'シートがフォーカスを当てられない場合が存在するため
                'フォーカス移動を行い、値を取得する
                shtUchiwakeshoName.ActivePosition = New Position(SheetColumn.MakeKbn, index)
                ' The value is read through ActiveCell after the cursor is moved onto the cell, so
                ' the cursor ends on the last checkbox visited.
                chohyoSetteiRow.MakeKbn = CBool(shtUchiwakeshoName.ActiveCell.Value)

                '作成区分が有効で科目設定子画面での設定を行っていない場合
                If chohyoSetteiRow.MakeKbn = True Then
                    '科目帳票情報を取得しているかどうか調べる
                    '科目帳票情報を取得していない場合はIDを保持して後でサービスGWに問い合わせ
                    If holder.ZaiFukaInfoKamokuSettei.C_ZaiFukaInfoKamokuSettei.Select(SearchCondition & chohyoSetteiRow.ChohyoID.ToString()).Length = 0 Then
                        getChohyoID.Add(chohyoSetteiRow.ChohyoID)
                    End If
                End If
            End If
            index += 1
        Next

        '科目帳票情報を取得してないIDがあれば取得する
        If 0 < getChohyoID.Count Then
            Dim fwData As New ServiceGateway.ZaiMsChohyoSetteiKusBusinessLogicGW
            ' One gateway call fetches account settings for all queued IDs into the result data,
            ' which is then merged into the holder.
            fwData.GetInitialData(UserContext, chohyoSetteiKusResultData, getChohyoID)
            'データをデータホルダーの科目帳票情報に反映
            holder.ZaiFukaInfoKamokuSettei.Merge(chohyoSetteiKusResultData.ZaiFukaInfoKamokuSetteiData)
        End If

        '変更があればホルダーの更新フラグを立てる
        If holder.ZaiFukaInfoShiyo.HasChanges Then
            ' AcceptChanges clears the change state, so after this IsUpdate is what records that
            ' the holder was edited.
            holder.ZaiFukaInfoShiyo.AcceptChanges()
            holder.IsUpdate = True
        End If

        If holder.ZaiFukaInfoKamokuSettei.HasChanges Then
            holder.ZaiFukaInfoKamokuSettei.AcceptChanges()
            holder.IsUpdate = True
        End If
    End Sub

    ''' <summary>科目設定 子画面を表示する</summary>
    ''' <param name="rowIndex">対象行</param>
    Private Sub ShowChildWindow(ByVal rowIndex As Integer)
        ' rowIndex is both the sheet row and the index into the name rows, which relies on
        ' SetData's one-to-one order.
        Dim chohyoSetteiShiyoRow = chohyoSetteiKusResultData.ZaiKbnNameInfoData.M_ZaiKbnNameInfo(rowIndex)
        Dim chohyoSetteiRow As ZaiFukaInfoShiyoData.M_ZaiFukaInfoShiyoRow
        Dim args As ArrayList

        '帳表情報がない場合は取得する
        If holder.ZaiFukaInfoKamokuSettei.C_ZaiFukaInfoKamokuSettei.Select(SearchCondition & chohyoSetteiShiyoRow.KbnNameItemID).Length = 0 Then
            ' Account settings for this statement are fetched only when the holder has none, so a
            ' later open finds them already merged.
            Dim fwData As New ServiceGateway.ZaiMsChohyoSetteiKusBusinessLogicGW
            args = New ArrayList()
            args.Add(CInt(chohyoSetteiShiyoRow.KbnNameItemID))
            fwData.GetInitialData(UserContext, chohyoSetteiKusResultData, args)
            'データをデータホルダーの科目帳票情報に反映
            holder.ZaiFukaInfoKamokuSettei.Merge(chohyoSetteiKusResultData.ZaiFukaInfoKamokuSetteiData)
        End If

        'データホルダーに今回設定する帳表IDと帳表名をセット
        holder.ChohyoID = CInt(chohyoSetteiShiyoRow.KbnNameItemID)
        ' The child form receives the holder, so the statement ID and name it works on are placed
        ' there first.
        holder.UchiwakeshoName = chohyoSetteiShiyoRow.KbnNameItemName1

        '保持しているデータを検索
        chohyoSetteiRow = holder.ZaiFukaInfoShiyo.M_ZaiFukaInfoShiyo.FindByJimushoIDNaibuIDChohyoKbnChohyoID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, holder.ChohyoKbn.ToString, holder.ChohyoID)
        ' The row is marked as produced before the child form opens; afterwards MakeKbn is read
        ' back, so its value at that point decides the checkbox.
        chohyoSetteiRow.MakeKbn = True

        '科目設定子画面を開き、データホルダーを引き渡す
        Dim frm As New frmZaiMsKamokuSettei
        Try
            FormController.Instance.ShowDialog(frm, Me, holder)

            '作成区分のセット
            If chohyoSetteiRow.MakeKbn Then
                shtUchiwakeshoName(SheetColumn.MakeKbn, rowIndex).Value = CheckBoxOn
            Else
                ' With the box cleared the Set button becomes unreachable, so the cursor moves
                ' back to the checkbox of the active row.
                shtUchiwakeshoName(SheetColumn.MakeKbn, rowIndex).Value = CheckBoxOff
                ' チェックがつかない場合は作成区分にフォーカスを移す
                shtUchiwakeshoName.ActivePosition = New Position(SheetColumn.MakeKbn, shtUchiwakeshoName.ActivePosition.Row)
            End If

            ' 設定ボタンの利用不可を表す
            shtUchiwakeshoName(SheetColumn.SetButton, rowIndex).Enabled = chohyoSetteiRow.MakeKbn
            shtUchiwakeshoName(SheetColumn.SetButton, rowIndex).CanActivate = chohyoSetteiRow.MakeKbn
        Finally
            If frm IsNot Nothing Then
                ' The child form is disposed whether the dialog returns normally or throws.
                CType(frm, IDisposable).Dispose()
            End If
        End Try
    End Sub

End Class
