' A settings page hosted in frmZaiFw2PrintStyleInput that edits three output options held in the
' first M_ZaiOutputStyle row of the parent form's ZaiOutputStyleData. Load picks up that data
' object, PageAfterSelect copies the row's values into radio button groups, and leaving the page
' saves them back through PageSave and GetData. The confirm button either closes the parent form
' on the last page or moves to the next page. When the table has no rows, nothing is shown or
' written.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData
<ClassVersionAttribute("1.9.1")> _
Public Class frmZaiFw2ShKeisanUchiwakeYoshikiSettei
    Inherits Framework.UI.TreePageBase2

    ''' <summary>
    ''' The three codes stored in ShKeisanUchiHojoMeisaiOutputKbn, each tied to one of the
    ''' optShUchiHojoMeisai0/1/2 buttons.
    ''' </summary>
    Private Const ShKeisanUchiHojoMeisaiNotOutput As String = "0"
    Private Const ShKeisanUchiHojoMeisaiOutput As String = "1"
    Private Const ShKeisanUchiHojoMeisaiSettingOutput As String = "2"

    ''' <summary>
    ''' Set in Load; every read and write on this page goes through it, so Load must run before the
    ''' page is selected or saved.
    ''' </summary>
    Private outputStyleData As Zai.Fw.Data.ZaiOutputStyleData

    Private Sub frmZaiFw2ShKeisanUchiwakeYoshikiSettei_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' The cast only succeeds when the page is hosted in frmZaiFw2PrintStyleInput;
            ' otherwise the error is shown and the field stays unset.
            outputStyleData = CType(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData

        Catch ex As Exception
            UIUtil.ShowErrorMessage("消費税計算内訳表出力様式設定画面のLoad時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Protected Overrides Sub PageAfterSelect()

        Try
            If outputStyleData.M_ZaiOutputStyle.Count <> 0 Then

                Dim row As Zai.Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow = outputStyleData.M_ZaiOutputStyle(0)

                ' Any value other than "0" or "1", for example "2" or an unknown code, selects the
                ' third button.
                If ShKeisanUchiHojoMeisaiNotOutput.Equals(row.ShKeisanUchiHojoMeisaiOutputKbn) Then
                    Me.optShUchiHojoMeisai0.Checked = True
                ElseIf ShKeisanUchiHojoMeisaiOutput.Equals(row.ShKeisanUchiHojoMeisaiOutputKbn) Then
                    Me.optShUchiHojoMeisai1.Checked = True
                Else
                    Me.optShUchiHojoMeisai2.Checked = True

                End If

                ' False selects the 0 button and True the 1 button, the exact reverse of the
                ' mapping in GetData.
                If row.ShKeisanUchiZeigaiPLKamokuOutputKbn = False Then
                    Me.optShUchiZeigaiKamoku0.Checked = True
                Else
                    Me.optShUchiZeigaiKamoku1.Checked = True
                End If

                If row.ShKeisanUchiAmikakeOutputKbn = False Then
                    Me.optShUchiAmikake0.Checked = True
                Else
                    Me.optShUchiAmikake1.Checked = True
                End If


            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ページに移動したきたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    Protected Overrides Function PageBeforeSelect() As Boolean

        Try
            ' Saving on every page change keeps the selections when the user moves between pages.
            PageSave()

            Return False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Function

    Private Sub btnAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click

        Try

            ' On the last page the confirm button closes the parent form instead of moving on.
            If Me.IsLastPage Then
                Dim fm As frmZaiFw2PrintStyleInput = CType(Me.ParentForm, frmZaiFw2PrintStyleInput)
                fm.Close()
                Exit Sub
            End If

            MyBase.MoveNext()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンが押された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    Protected Overrides Function PageSave() As Boolean
        GetData()

        Return False
    End Function

    Friend Sub GetData()

        ' Same empty-table guard as PageAfterSelect, since only row 0 is ever read or written.
        If outputStyleData.M_ZaiOutputStyle.Count = 0 Then
            Exit Sub
        End If

        If Me.optShUchiHojoMeisai0.Checked Then
            outputStyleData.M_ZaiOutputStyle(0).ShKeisanUchiHojoMeisaiOutputKbn = ShKeisanUchiHojoMeisaiNotOutput
        ElseIf Me.optShUchiHojoMeisai1.Checked Then
            outputStyleData.M_ZaiOutputStyle(0).ShKeisanUchiHojoMeisaiOutputKbn = ShKeisanUchiHojoMeisaiOutput
        Else
            ' Reached whenever neither of the first two buttons is checked, so an unselected group
            ' is stored as "2".
            outputStyleData.M_ZaiOutputStyle(0).ShKeisanUchiHojoMeisaiOutputKbn = ShKeisanUchiHojoMeisaiSettingOutput
        End If

        If Me.optShUchiZeigaiKamoku0.Checked Then
            outputStyleData.M_ZaiOutputStyle(0).ShKeisanUchiZeigaiPLKamokuOutputKbn = False
        Else
            outputStyleData.M_ZaiOutputStyle(0).ShKeisanUchiZeigaiPLKamokuOutputKbn = True
        End If

        If Me.optShUchiAmikake0.Checked Then
            outputStyleData.M_ZaiOutputStyle(0).ShKeisanUchiAmikakeOutputKbn = False
        Else
            outputStyleData.M_ZaiOutputStyle(0).ShKeisanUchiAmikakeOutputKbn = True
        End If
    End Sub

End Class
