' A text editor that accepts one- or two-digit numbers separated by commas, with hyphen ranges
' such as 1,3-5. KeyPress and WndProc build the text a key press or paste would produce and refuse
' it when IsValidInput rejects it in lenient mode, which still allows a trailing separator.
' Validating and IsError use strict mode, which also rejects a trailing separator and, when
' DataMaxNumber is set, any number outside 1 to DataMaxNumber. GetNumber expands the text into the
' listed numbers.
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports System.ComponentModel
Imports System.Text.RegularExpressions
Imports System.Windows.Forms
Imports Jalnorex.Ixvorio.Framework.UI
Imports GrapeCity.Win.Input

Namespace Global.Jalnorex.Ixvorio.Evrilix.Fw.UI
    ''' <summary>
    ''' 範囲分割数値エディタ
    ''' </summary>
    Public Class EvrilixFwRangeSplitNumberEditor
        Inherits EvrilixFwTextEditorBase
        Const WM_PASTE As Integer = &H302
        ''' <summary>
        ''' Matches empty text, or a number of one or two digits followed by separator groups of up
        ''' to two digits each. The lookahead forbids two separators in a row, so "1--2" and "1,-2"
        ''' fail, while "12-" passes here. "123" fails.
        ''' </summary>
        Private inpChkRegex As New Regex("^(?!.*[-,]{2})\d{1,2}(?:,\d{1,2}|[-,]\d{1,2}|[-,]\d{0,1})*$|^$")
        ''' <summary>
        ''' Upper bound for the existence check in IsValidInput; -1 turns that check off.
        ''' </summary>
        Public Property DataMaxNumber As Integer = -1

        Public ReadOnly Property IsError As Boolean
            Get
                ' Strict mode, so a trailing separator or an out-of-range number counts as an
                ' error.
                Return IsValidInput(Me.Text, True) <> 0
            End Get
        End Property

        Public Sub New()
            Me.ImeModeBase = ImeMode.Disable
        End Sub

        Private Sub EvrilixFwRangeSplitNumberEditor_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
            Try
                Dim s As String
                Dim movedText As String

                ' Backspace is not validated, so deleting can leave text such as "1-" that only
                ' the strict check rejects.
                If Asc(e.KeyChar) = Keys.Back Then
                    Exit Sub
                End If

                If Char.IsControl(e.KeyChar) Then
                    s = String.Empty
                Else
                    s = e.KeyChar.ToString()
                End If

                ' movedText is the text after the key: "1-5" with "5" selected and key "9" gives
                ' "1-9".
                If SelectionLength > 0 Then 'テキストが選択されている
                    movedText = Me.Text.Remove(SelectionStart, SelectionLength)
                    movedText = movedText.Insert(SelectionStart, s)
                Else 'テキストが選択されていない
                    movedText = Me.Text.Insert(SelectionStart, s)
                End If

                '入力されたものが数字、ハイフンまたはカンマ以外か確かめる
                If Not Char.IsControl(e.KeyChar) AndAlso Not Char.IsDigit(e.KeyChar) AndAlso e.KeyChar <> Convert.ToChar("-"c) AndAlso e.KeyChar <> Convert.ToChar(","c) Then
                    e.Handled = True
                End If

                '入力されたものが、入力可能なものか確かめる
                If IsValidInput(movedText, False) <> 0 Then
                    e.Handled = True
                End If

            Catch ex As Exception
                UIUtil.ShowErrorMessage("入力欄のキー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            End Try
        End Sub

        Private Sub EvrilixFwRangeSplitNumberEditor_Validating(sender As Object, e As CancelEventArgs) Handles Me.Validating
            Try
                ' While focus stays on this control or its parent, nothing is checked.
                If Me.FindForm().ActiveControl Is Me OrElse Me.FindForm().ActiveControl Is Me.Parent Then
                    Exit Sub
                End If

                Select Case IsValidInput(Me.Text, True)
                    Case 1
                        e.Cancel = True
                        UIUtil.ShowErrorMessage("入力した内容が不正です。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                        Me.SelectAll()
                        Exit Sub
                    Case 2
                        e.Cancel = True
                        UIUtil.ShowErrorMessage("指定した番号は存在しません。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                        Me.SelectAll()
                        Exit Sub
                End Select

            Catch ex As Exception
                UIUtil.ShowErrorMessage("入力欄の検証時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            End Try
        End Sub

        Protected Overrides Sub WndProc(ByRef m As Message)
            Try

                Select Case m.Msg
                    Case WM_PASTE
                        Dim movedText As String

                        If SelectionLength > 0 Then
                            '選択範囲に貼り付け
                            movedText = Me.Text.Remove(SelectionStart, SelectionLength)
                            movedText = movedText.Insert(SelectionStart, Clipboard.GetText())
                        Else
                            'インサーションポイントに貼り付け
                            movedText = Me.Text.Insert(SelectionStart, Clipboard.GetText())
                        End If
                        ' Returning before MyBase.WndProc drops the paste and leaves the text
                        ' unchanged; other messages and valid pastes reach the base handler.
                        If IsValidInput(movedText, False) <> 0 Then Exit Sub
                End Select
                MyBase.WndProc(m)
            Catch ex As Exception
                UIUtil.ShowErrorMessage("入力欄のメッセージ処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            End Try
        End Sub

        ''' <summary>
        ''' 入力された文字列の正当性を判断します。
        ''' </summary>
        ''' <param name="input">検証したい文字列</param>
        ''' <param name="isMove">エディタから移るか</param>
        ''' <returns>0~2で返します。0なら正常、1なら形式エラー、2なら存在しない番号の指定</returns>
        Private Function IsValidInput(input As String, isMove As Boolean) As Integer
            'エディタから移ろうとしたときは末尾がハイフンまたはカンマでないか調べます
            If isMove AndAlso (input.EndsWith("-") OrElse input.EndsWith(",")) Then Return 1

            '基本的な不正検出
            If Not inpChkRegex.IsMatch(input) Then Return 1
            'ハイフンが複数含まれる区切りが存在していないか確認
            If input.Split(","c).Count(Function(x As String) x.IndexOf("-"c) <> -1 AndAlso x.Length - 1 <> x.Replace("-", "").Length) <> 0 Then
                ' A piece with more than one hyphen fails: "1-2-3" has length 5 but 3 without
                ' hyphens, while "1-3" (3 against 2) passes.
                Return 1
            End If

            'エディタから移ろうとしたときかつ入力が空文字でないときかつ存在しない番号がある場合のエラー
            If isMove AndAlso input.Trim() <> String.Empty AndAlso DataMaxNumber <> -1 AndAlso input.Split(","c, "-"c).FirstOrDefault(
                Function(x As String) If(IsNumeric(x), CInt(x), 1) > DataMaxNumber OrElse If(IsNumeric(x), CInt(x), 1) < 1) IsNot Nothing Then
                ' Non-numeric parts count as 1 and pass; with DataMaxNumber 10, "3-12" and "0"
                ' return 2.
                Return 2
            End If

            Return 0
        End Function

        ''' <summary>
        ''' 分割された全番号を取得します。
        ''' </summary>
        ''' <returns>取得された番号</returns>
        Public Function GetNumber() As List(Of Integer)
            Dim ret As New List(Of Integer)
            For Each split As String In Me.Text().Split(","c)
                Dim splitedNum As String() = split.Split("-"c)
                ' A piece with a non-numeric part is skipped, including the empty part of "1-" and
                ' empty text, which yields an empty list.
                If splitedNum.FirstOrDefault(Function(x As String) Not IsNumeric(x)) Is Nothing Then
                    If splitedNum.Length = 1 Then
                        '範囲指定が存在しないためそのまま追加
                        ret.Add(split)
                    Else '範囲分割されていた場合
                        Dim st As Integer = CInt(splitedNum(0))
                        Dim ed As Integer = CInt(splitedNum(1))
                        Dim i As Integer
                        ' The step follows the range direction, so "5-3" yields 5, 4, 3 and "4-4"
                        ' yields only 4.
                        Dim asc_desc As Integer = If(CInt(splitedNum(0)) > CInt(splitedNum(1)), -1, 1)
                        For i = st To ed Step asc_desc
                            ret.Add(i)
                        Next

                    End If
                End If
            Next

            ' Input order and duplicates are kept: "1,5-3,3" gives 1,5,4,3,3. DataMaxNumber is not
            ' applied here.
            Return ret
        End Function


    End Class
End Namespace
