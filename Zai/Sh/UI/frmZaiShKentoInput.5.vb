' Validates this form's period numbers and business-year start and end dates for four consecutive
' years: two years back, the prior year, the current year and the next year. The current year is
' the reference. Its period number is required, the other period numbers are checked as offsets
' from it, and the other years' date ranges are compared with its dates. Checks run in a fixed
' order and stop at the first failure, which shows one error message and returns False. True comes
' back only when every check passes or every field is empty.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Sh.UI.ServiceGateway

Partial Public Class frmZaiShKentoInput
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

#Region "Private Method"

#Region "チェックとロック"

    ''' <summary>
    ''' 入力チェック
    ''' </summary>
    ''' <returns>True：入力エラーなし<br></br>
    ''' False：入力エラーあり</returns>
    ''' <remarks>期数と事業年度(自～至)の入力値チェックを行う</remarks>
    Private Function CheckInputData() As Boolean

        ' Starts as False so that each early Return after an error message reports failure; it
        ' becomes True only on the all-empty path and after the last check.
        Dim bResult As Boolean = False

        Try

            '入力チェック-------------------

            '全ての項目が未指定ならばOK
            If txtKi1.Text = String.Empty AndAlso txtKi2.Text = String.Empty AndAlso txtKi3.Text = String.Empty AndAlso txtKi4.Text = String.Empty AndAlso
                txtJi1.Value = Nothing AndAlso txtJi2.Value = Nothing AndAlso txtJi3.Value = Nothing AndAlso txtJi4.Value = Nothing AndAlso
                txtItaru1.Value = Nothing AndAlso txtItaru2.Value = Nothing AndAlso txtItaru3.Value = Nothing AndAlso txtItaru4.Value = Nothing Then

                ' The check for an empty screen looks at the period numbers, the start dates and
                ' the end dates.
                bResult = True
                Return bResult

            End If
#Region "当年期数"
            '当年期数
            If NullReplace.NInt(txtKi3.Value) <= 0 Then

                ' Once any field is filled in, the current period number must be at least 1; it is
                ' the value that the other three period numbers are compared against below.
                UIUtil.ShowErrorMessage("当年期数には1以上の数値を入力して下さい。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                Return bResult

            End If


#End Region

#Region "当年事業年度自至"
            '当年事業年度自至
            If txtJi3.Value <> Nothing AndAlso txtItaru3.Value <> Nothing Then

                ' A start date later than the end date is rejected first. The one-year test then
                ' requires the end date to fall strictly before the start date plus one year. For
                ' example, a start of April 1 allows an end of March 31 the following year but
                ' rejects April 1 of that year.
                If txtJi3.Value > txtItaru3.Value Then
                    ' 自の方が至より未来の日付であることによりエラー
                    ZaiShzUICommon.ShowErrorMessage(Me, "ERROR_TONENDO2")
                    Return bResult

                ElseIf txtJi3.Value.AddYears(1) <= txtItaru3.Value Then

                    UIUtil.ShowErrorMessage("当年事業年度(自)～(至)には1年未満の日付を入力して下さい。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                    Return bResult

                End If

            ElseIf txtJi3.Value = Nothing Then

                ' A missing current-year start date is an error here, but a filled start date with
                ' an empty end date passes this block.
                ZaiShzUICommon.ShowErrorMessage(Me, "ERROR_TONENDO2")

                Return bResult


            End If
#End Region


#Region "前々年期数"


            '前々年期数
            If Not IsNothing(txtKi1.Value) Then
                ' Worked example: with a current period number of 10, the two-years-back number
                ' must be 8 (8 + 2 = 10), the prior-year number 9 and the next-year number 11. An
                ' empty period field for these optional years skips its check.
                If NullReplace.NInt(txtKi1.Value) <= 0 Then

                    UIUtil.ShowErrorMessage("前々年期数には1以上の数値を入力して下さい。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                    Return bResult


                ElseIf NullReplace.NInt(txtKi1.Value) + 2 <> NullReplace.NInt(txtKi3.Value) Then

                    UIUtil.ShowErrorMessage("前々年期数には当年期数-2の数値を入力して下さい。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                    Return bResult

                End If
            End If

            '前々年事業年度自至
            If txtJi1.Value <> Nothing AndAlso txtItaru1.Value <> Nothing Then

                If txtJi1.Value > txtItaru1.Value Then
                    ' 自の方が至より未来の日付であることによりエラー
                    ZaiShzUICommon.ShowErrorMessage(Me, "ERROR_TONENDO2")
                    Return bResult

                ElseIf txtJi1.Value.AddYears(1) <= txtItaru1.Value Then

                    UIUtil.ShowErrorMessage("前々年事業年度(自)～(至)には1年未満の日付を入力して下さい。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                    Return bResult

                ElseIf txtJi2.Value <> Nothing AndAlso txtItaru1.Value > txtJi2.Value Then

                    ' The two-years-back end date may not fall after the prior-year or
                    ' current-year start date; each comparison runs only when that start date is
                    ' filled in, and equal dates pass.
                    UIUtil.ShowErrorMessage("前々年事業年度には前年事業年度(自)以前の日付を入力して下さい。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                    Return bResult

                ElseIf txtJi3.Value <> Nothing AndAlso txtItaru1.Value > txtJi3.Value Then

                    UIUtil.ShowErrorMessage("前々年事業年度には当年事業年度(自)以前の日付を入力して下さい。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                    Return bResult

                End If

            End If

#End Region


#Region "前年期数"
            '前年期数
            If Not IsNothing(txtKi2.Value) Then
                If NullReplace.NInt(txtKi2.Value) <= 0 Then

                    UIUtil.ShowErrorMessage("前年期数には1以上の数値を入力して下さい。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                    Return bResult

                ElseIf NullReplace.NInt(txtKi2.Value) + 1 <> NullReplace.NInt(txtKi3.Value) Then

                    UIUtil.ShowErrorMessage("前年期数には当年期数-1の数値を入力して下さい。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                    Return bResult

                End If
            End If


            '前年事業年度自至
            If txtJi2.Value <> Nothing AndAlso txtItaru2.Value <> Nothing Then

                ' The prior year gets the same order-and-length checks as the current year, then
                ' its end date may not fall after the current-year start date.
                If txtJi2.Value > txtItaru2.Value Then
                    ' 自の方が至より未来の日付であることによりエラー
                    ZaiShzUICommon.ShowErrorMessage(Me, "ERROR_TONENDO2")
                    Return bResult

                ElseIf txtJi2.Value.AddYears(1) <= txtItaru2.Value Then

                    UIUtil.ShowErrorMessage("前年事業年度(自)～(至)には1年未満の日付を入力して下さい。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                    Return bResult

                ElseIf txtJi3.Value <> Nothing AndAlso txtItaru2.Value > txtJi3.Value Then

                    UIUtil.ShowErrorMessage("前年事業年度には当年事業年度(自)以前の日付を入力して下さい。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                    Return bResult

                End If

            End If

#End Region


#Region "翌年期数"
            '翌年期数
            If Not IsNothing(txtKi4.Value) Then

                If NullReplace.NInt(txtKi4.Value) <= 0 Then

                    UIUtil.ShowErrorMessage("翌年期数には1以上の数値を入力して下さい。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                    Return bResult

                ElseIf NullReplace.NInt(txtKi4.Value) - 1 <> NullReplace.NInt(txtKi3.Value) Then

                    UIUtil.ShowErrorMessage("翌年期数には当年期数+1の数値を入力して下さい。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                    Return bResult

                End If
            End If

            '翌年事業年度自至
            If txtJi4.Value <> Nothing AndAlso txtItaru4.Value <> Nothing Then
                ' The next year is checked in the other direction: its start date may not come
                ' before the current-year end date, so a start equal to that end date passes.
                If txtJi4.Value > txtItaru4.Value Then
                    ' 自の方が至より未来の日付であることによりエラー
                    ZaiShzUICommon.ShowErrorMessage(Me, "ERROR_TONENDO2")
                    Return bResult

                ElseIf txtJi4.Value.AddYears(1) <= txtItaru4.Value Then

                    UIUtil.ShowErrorMessage("翌年事業年度(自)～(至)には1年未満の日付を入力して下さい。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                    Return bResult

                ElseIf txtItaru3.Value <> Nothing AndAlso txtJi4.Value < txtItaru3.Value Then

                    UIUtil.ShowErrorMessage("翌年事業年度には当年事業年度(至)以降の日付を入力して下さい。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                    Return bResult

                End If
            End If

#End Region

            ' Reached only when no block returned early; date pairs with either side empty in the
            ' optional years are skipped, not rejected.
            bResult = True

        Catch ex As Exception
            ' Unexpected exceptions are rethrown to the caller rather than shown as a message
            ' here.
            Throw
        End Try

        Return bResult

    End Function

#End Region

#End Region


End Class
