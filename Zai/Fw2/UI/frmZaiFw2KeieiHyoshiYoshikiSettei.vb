''' <summary>
''' A settings page in a multi-page parent form that edits the KbHyoshiOutputKbn, KbHyoshiName and
''' KbHyoshiIchiranOutput values of an output-style data row. The Load handler takes the parent
''' form's dataset, PageAfterSelect copies its first row into the controls, and PageBeforeSelect
''' writes the controls back through PageSave and GetData. Load must run before PageAfterSelect, and
''' GetData writes nothing until PageAfterSelect has picked a row.
''' </summary>
<Framework.Library.Attribute.ClassVersionAttribute("1.8.50")> _
Public Class frmZaiFw2KeieiHyoshiYoshikiSettei
    Inherits Framework.UI.TreePageBase2

    '初期表示用データ
    Dim outputStyleData As Zai.Fw.Data.ZaiOutputStyleData
    Dim rowOutputStyleData As Zai.Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow

    Public Sub New()
        MyBase.New()

        InitializeComponent()

    End Sub

    Private Sub frmZaiFw2KeieiHyoshiYoshikiSettei_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' The cast needs the parent to be frmZaiFw2PrintStyleInput. If it fails, the error is
            ' shown, outputStyleData stays Nothing, and the later PageAfterSelect then fails and
            ' shows its own message.
            outputStyleData = CType(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 自ページが選択された時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()
        Try

            'Fixで作成された帳票スタイルデータが存在する場合
            If outputStyleData.M_ZaiOutputStyle.Count <> 0 Then
                ' Only the first row is used. Keeping this row reference means GetData writes its
                ' edits straight into the same row of the parent's data.
                rowOutputStyleData = outputStyleData.M_ZaiOutputStyle(0)

                'Fixされた資料出力を表示する
                If rowOutputStyleData.KbHyoshiOutputKbn = True Then
                    chkKbHyoshiOutputKbn.Checked = True
                Else
                    chkKbHyoshiOutputKbn.Checked = False
                End If

                txtKbHyoshiName.Text = rowOutputStyleData.KbHyoshiName

                If rowOutputStyleData.KbHyoshiIchiranOutput = True Then
                    ' The two radio buttons encode one boolean: option 0 means True and option 1
                    ' means False. GetData reads them back with the same mapping.
                    optKbHyoshiIchiranOutput0.Checked = True
                Else
                    optKbHyoshiIchiranOutput1.Checked = True
                End If
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("他のページから移動してきたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 自ページから移動する前に行う処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try

            ' Saving on every page leave means the row already holds the edits when the user moves
            ' to another page or closes the form.
            Call PageSave()

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    Private Sub btnAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        Try

            ' On the last page the confirm button closes the parent form; on any other page it
            ' moves to the next page.
            If MyBase.IsLastPage Then
                Me.ParentForm.Close()
            Else
                Call MyBase.MoveNext()
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("確認ボタンが押された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' ページのデータを保持する前にやる処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean
        ''元データ(outputStyleData)の更新

        Call GetData()

    End Function

    ''' <summary>
    ''' 【内部】データ取得
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub GetData()

        ' This also makes GetData safe to call before any page selection, or when the style table
        ' is empty.
        If rowOutputStyleData Is Nothing Then
            Exit Sub
        End If

        '資料出力する
        If chkKbHyoshiOutputKbn.Checked = True Then
            ' rowOutputStyleData is set by PageAfterSelect only when a style row exists; without
            ' it nothing is written.
            rowOutputStyleData.KbHyoshiOutputKbn = True
        Else
            rowOutputStyleData.KbHyoshiOutputKbn = False
        End If

        '表紙名称
        rowOutputStyleData.KbHyoshiName = txtKbHyoshiName.Text

        '資料一覧
        If optKbHyoshiIchiranOutput0.Checked = True Then
            rowOutputStyleData.KbHyoshiIchiranOutput = True
        Else
            rowOutputStyleData.KbHyoshiIchiranOutput = False
        End If

    End Sub

End Class
