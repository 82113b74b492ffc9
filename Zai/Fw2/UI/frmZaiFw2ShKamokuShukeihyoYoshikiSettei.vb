' Drives one page of a multi-page print style input form, where the user picks one of three ways
' of handling auxiliary detail output. Load takes the style data from the parent form's result
' data. PageAfterSelect then shows the value stored in the first M_ZaiOutputStyle row as a radio
' button. PageBeforeSelect and PageSave call GetData, which writes the chosen button's code back
' into that same row. The confirm button closes the parent form on the last page, or otherwise
' moves to the next page.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.9.60")> _
Public Class frmZaiFw2ShKamokuShukeihyoYoshikiSettei
    Inherits Framework.UI.TreePageBase2

    ''' <summary>
    ''' The codes stored in ShKamokuShukeiHojoMeisaiOutputKbn; "0", "1" and "2" map one-to-one to
    ''' optPrintHojoKbn0, 1 and 2.
    ''' </summary>
    Private Const ShKamokuShukeiHojoMeisaiNotOutput As String = "0" '補助明細出力しない
    Private Const ShKamokuShukeiHojoMeisaiOutput As String = "1" '補助明細出力する
    Private Const ShKamokuShukeiHojoMeisaiSettingOutput As String = "2" '補助明細設定に従う

    ''' <summary>
    ''' Assigned at Load. Only row 0 of its M_ZaiOutputStyle table is read or written by this page.
    ''' </summary>
    Dim outputStyleData As Zai.Fw.Data.ZaiOutputStyleData '帳簿出力様式データオブジェクト

    Private Sub frmZaiFw2ShKamokuShukeihyoYoshikiSettei_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' The cast throws if the parent is not frmZaiFw2PrintStyleInput; the handler below
            ' catches that and shows the error.
            outputStyleData = CType(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData

        Catch ex As Exception

            UIUtil.ShowErrorMessage("消費税科目別集計表出力様式画面のLoad時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' ページに移動したきたときの処理を行います
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()

        Try

            ' With no rows, the radio buttons keep whatever state they already had.
            If outputStyleData.M_ZaiOutputStyle.Count <> 0 Then

                With outputStyleData.M_ZaiOutputStyle(0)

                    ' The constant is the receiver, so a Nothing code simply compares unequal. Any
                    ' value other than "0" or "1", such as "2", "" or Nothing, selects
                    ' optPrintHojoKbn2.
                    If ShKamokuShukeiHojoMeisaiNotOutput.Equals(.ShKamokuShukeiHojoMeisaiOutputKbn) Then
                        '補助明細をしない場合
                        Me.optPrintHojoKbn0.Checked = True

                    ElseIf ShKamokuShukeiHojoMeisaiOutput.Equals(.ShKamokuShukeiHojoMeisaiOutputKbn) Then
                        '補助明細をする場合
                        Me.optPrintHojoKbn1.Checked = True

                    Else
                        '補助明細設定に従う
                        Me.optPrintHojoKbn2.Checked = True

                    End If

                End With

            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage("ページに移動したきたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' ページ遷移前処理を行います
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean

        Try

            ' False is returned whatever PageSave reports. If saving throws, the Function ends
            ' without Return and so yields Boolean's default, False.
            PageSave()

            Return False

        Catch ex As Exception

            UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Function

    Private Sub btnAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click

        Try

            '最終ページの場合
            If Me.IsLastPage Then

                ' On the last page there is nothing to move to, so confirming closes the whole
                ' input form.
                Dim form As frmZaiFw2PrintStyleInput = CType(Me.ParentForm, frmZaiFw2PrintStyleInput)
                '帳簿出力様式入力画面を閉じる
                form.Close()

            Else

                Me.MoveNext()

            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage("確認ボタンが押された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' ページ保存
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean

        GetData()

        Return False
    End Function

    ''' <summary>
    ''' データの取得
    ''' </summary>
    Friend Sub GetData()
        ' Without a row there is nowhere to store the choice, so nothing is written.
        If outputStyleData.M_ZaiOutputStyle.Count = 0 Then
            Exit Sub
        End If

        If Me.optPrintHojoKbn0.Checked Then
            '補助明細をしない場合
            outputStyleData.M_ZaiOutputStyle.Item(0).ShKamokuShukeiHojoMeisaiOutputKbn = ShKamokuShukeiHojoMeisaiNotOutput

        ElseIf Me.optPrintHojoKbn1.Checked Then
            '補助明細をする場合
            outputStyleData.M_ZaiOutputStyle.Item(0).ShKamokuShukeiHojoMeisaiOutputKbn = ShKamokuShukeiHojoMeisaiOutput

        Else
            '補助明細設定に従う場合
            outputStyleData.M_ZaiOutputStyle.Item(0).ShKamokuShukeiHojoMeisaiOutputKbn = ShKamokuShukeiHojoMeisaiSettingOutput

        End If
    End Sub
End Class
