' Shows three settings from the first row of the parent form's shared print-style data and writes
' them back. Load takes the data from the parent, PageAfterSelect keeps row 0 and fills the
' controls from it, and PageBeforeSelect calls PageSave, which calls GetData to copy the controls
' into that same row. GetData writes nothing until PageAfterSelect has kept a row.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 連月限界利益推移表出力様式設定のページ(frmZaiFw2PrintStyleInput のツリーの節)。
''' 帳票スタイルデータの先頭行の KbRengetsuGenkaiOutputKbn・KbRengetsuGenkaiHasseiKbn・
''' KbRengetsuGenkaiKessanShiwakeKbn を表示し、GetData で書き戻します。
''' </summary>
Public Class frmZaiFw2RengetsuGenkaiRiekiYoshikiSettei
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    ''' <summary>発生区分：発生"0"</summary>
    Private Const HasseiKbnHassei As String = "0"

    ''' <summary>発生区分：累計"1"</summary>
    Private Const HasseiKbnRuikei As String = "1"

    ''' <summary>帳票スタイルデータ</summary>
    Private outputStyleData As ZaiOutputStyleData

    ''' <summary>帳票スタイルデータの先頭行</summary>
    Private rowOutputStyleData As ZaiOutputStyleData.M_ZaiOutputStyleRow

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' If the parent is not frmZaiFw2PrintStyleInput, the cast fails, the error is shown and
    ''' outputStyleData stays unset, so the Count check in PageAfterSelect then throws and is caught
    ''' there.
    ''' </summary>
    Private Sub frmZaiFw2RengetsuGenkaiRiekiYoshikiSettei_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            '帳票スタイルデータを読み込む
            outputStyleData = CType(ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Protected Overrides Sub PageAfterSelect()
        Try
            ' With no rows, rowOutputStyleData stays unset and the controls keep their current
            ' state.
            If Me.outputStyleData.M_ZaiOutputStyle.Count <> 0 Then
                rowOutputStyleData = Me.outputStyleData.M_ZaiOutputStyle.Item(0)

                '連月限界利益推移表出力区分
                Me.chkKbRengetsuGenkaiOutputKbn.Checked = rowOutputStyleData.KbRengetsuGenkaiOutputKbn

                '発生区分
                If rowOutputStyleData.KbRengetsuGenkaiHasseiKbn = HasseiKbnRuikei Then
                    ' Only "1" selects Kbn1. Any other stored code, including an empty one,
                    ' selects Kbn0 and is saved back as "0".
                    Me.optKbRengetsuGenkaiHasseiKbn1.Checked = True
                Else
                    Me.optKbRengetsuGenkaiHasseiKbn0.Checked = True
                End If

                '決算仕訳区分
                If rowOutputStyleData.KbRengetsuGenkaiKessanShiwakeKbn Then
                    ' True checks Kbn1 and False checks Kbn0. GetData saves True only while Kbn1
                    ' is checked.
                    Me.optKbRengetsuGenkaiKessanShiwakeKbn1.Checked = True
                Else
                    Me.optKbRengetsuGenkaiKessanShiwakeKbn0.Checked = True
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("他のページから移動してきたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            PageSave()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
        ' Returns False even after PageSave has run without error.
        Return False
    End Function

    Private Sub btnAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        Try
            ' On the last page the confirm button closes the parent form instead of moving on.
            If MyBase.IsLastPage Then
                Me.ParentForm.Close()
            Else
                MyBase.MoveNext()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンが押されたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Protected Overrides Function PageSave() As Boolean
        GetData()
        Return True
    End Function

    ''' <summary>画面の値を帳票スタイルデータの先頭行に書き戻します(PageAfterSelect の後に呼ばれます)</summary>
    Friend Sub GetData()
        ' Nothing is written until PageAfterSelect has kept row 0.
        If rowOutputStyleData Is Nothing Then Return

        '連月限界利益推移表出力区分
        rowOutputStyleData.KbRengetsuGenkaiOutputKbn = Me.chkKbRengetsuGenkaiOutputKbn.Checked

        '発生区分
        If Me.optKbRengetsuGenkaiHasseiKbn1.Checked Then
            rowOutputStyleData.KbRengetsuGenkaiHasseiKbn = HasseiKbnRuikei
        Else
            rowOutputStyleData.KbRengetsuGenkaiHasseiKbn = HasseiKbnHassei
        End If

        '決算仕訳区分
        rowOutputStyleData.KbRengetsuGenkaiKessanShiwakeKbn = Me.optKbRengetsuGenkaiKessanShiwakeKbn1.Checked
    End Sub

End Class
