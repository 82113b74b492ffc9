' Edits two output-style flags in the first row of the print-style dataset held by the parent
' frmZaiFw2PrintStyleInput, as one page of its paged input. Load takes the dataset from the
' parent's ResultData. PageAfterSelect copies KbShikinguri1OutputKbn into a check box and
' KbShikinguri1KessanShiwakeKbn into a pair of radio buttons. Leaving the page runs
' PageBeforeSelect, PageSave and GetData, which write the controls back into the same row. Load
' must run before the page is selected, and GetData changes nothing until a row has been bound.
Option Explicit On

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.0.0")> _
Public Class frmZaiFw2ShikinguriJikokinyu1YoshikiSettei

#Region " Private Fields "

#Region " Data Fields "

    ''' <summary>
    ''' 出力様式設定データを格納する変数
    ''' </summary>
    ''' <remarks></remarks>
    Dim outputStyleData As ZaiOutputStyleData
    ''' <summary>
    ''' Set only by PageAfterSelect, so it stays Nothing until the page has been shown with a
    ''' non-empty style table.
    ''' </summary>
    Dim rowOutputStyleData As ZaiOutputStyleData.M_ZaiOutputStyleRow

#End Region

#End Region

    ''' <summary>
    ''' 画面のロード処理を行います。
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub frmZaiFw2ShikinguriJikokinyu1YoshikiSettei_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        ' DirectCast throws if the parent form is not a frmZaiFw2PrintStyleInput, and the handler
        ' below reports that exception.
        Try

            ' 内包するプロパティから内容を取得する
            outputStyleData = DirectCast(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData

        Catch ex As Exception

            UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' 他ページに移動してきたときの処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()

        Try

            ' With an empty table the controls keep their current state and the row field keeps
            ' its previous value.
            If outputStyleData.M_ZaiOutputStyle.Count = 0 Then

                Exit Sub

            End If

            ' Only the first row is bound, so any further rows are neither shown nor changed.
            rowOutputStyleData = outputStyleData.M_ZaiOutputStyle(0)

            '******************************************************************************
            ' レイアウト
            '******************************************************************************
            If rowOutputStyleData.KbShikinguri1OutputKbn = True Then

                chkKbShikinguri1OutputKbn.Checked = True

            Else

                chkKbShikinguri1OutputKbn.Checked = False

            End If

            ' Two radio buttons encode one Boolean: the Kbn1 button means True and the Kbn0 button
            ' means False.
            If rowOutputStyleData.KbShikinguri1KessanShiwakeKbn = True Then

                optKbShikinguri1KessanShiwakeKbn1.Checked = True

            Else

                optKbShikinguri1KessanShiwakeKbn0.Checked = True

            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage("他のページから移動してきたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' ページ遷移前処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean

        Try

            ' Writing the controls back before leaving keeps the user's edits in the shared row.
            PageSave()

        Catch ex As Exception

            UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Function

    ''' <summary>
    ''' 確認ボタンが押されたときの処理を行います。
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub btnAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click

        Try

            ' On the last page the confirm button closes the parent form instead of advancing.
            If IsLastPage = True Then

                ' 閉じる
                ParentForm.Close()
                Exit Sub

            End If

            ' 進む
            MoveNext()

        Catch ex As Exception

            UIUtil.ShowErrorMessage("確認ボタンが押されたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' ページ保存処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean

        GetData()

    End Function

    ''' <summary>
    ''' データ取得処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub GetData()
        ' This guard covers the case where no row has been bound yet, such as before the first
        ' PageAfterSelect or when the table is empty.
        If rowOutputStyleData Is Nothing Then
            Exit Sub
        End If
        '******************************************************************************
        ' レイアウト
        '******************************************************************************
        If chkKbShikinguri1OutputKbn.Checked = True Then

            rowOutputStyleData.KbShikinguri1OutputKbn = True

        Else

            rowOutputStyleData.KbShikinguri1OutputKbn = False

        End If

        ' Only the Kbn1 button is tested, so if neither radio button is checked the flag is saved
        ' as False.
        If optKbShikinguri1KessanShiwakeKbn1.Checked = True Then

            rowOutputStyleData.KbShikinguri1KessanShiwakeKbn = True

        Else

            rowOutputStyleData.KbShikinguri1KessanShiwakeKbn = False

        End If

    End Sub

End Class
