' Edits two flags of the cash-flow and self-financing format No. 2 output settings, held in output
' style data shared by the parent print-style input form. On load the page takes that dataset from
' the parent form. When the page is selected, the first output style row is read into a check box
' and a pair of option controls. Before the page is left, the controls are written back into that
' same row. The row must be picked up on selection before anything can be written back.
Option Explicit On

Imports Infragistics.Win.UltraWinEditors

<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.0.0")> _
Public Class frmZaiFw2ShikinguriJikokinyu2YoshikiSettei
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

#Region "プロパティ"
    '出力様式のデータ
    Private outputStyleData As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData
    '出力様式のレコードデータ
    Private rowOutputStyleData As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow
#End Region

#Region "コンストラクタ"
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

#End Region

#Region "イベント"

    ''' <summary>
    ''' Runs when the page loads; the cast needs the parent form to be a frmZaiFw2PrintStyleInput,
    ''' otherwise the error message is shown and the dataset stays unset.
    ''' </summary>
    Private Sub frmZaiFw2ShikinguriJikokinyu2YoshikiSettei_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'データ取得
            outputStyleData = CType(MyBase.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData

        Catch ex As Exception
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowErrorMessage( _
            "画面をロードするときにエラーが発生しました。", _
            ex, System.Windows.Forms.MessageBoxButtons.OK, _
            System.Windows.Forms.MessageBoxIcon.Error, False)
        End Try
    End Sub

    Protected Overrides Sub PageAfterSelect()
        Try
            ' With an empty table no row is kept, so later writes in GetData are skipped.
            If outputStyleData.M_ZaiOutputStyle.Count <> 0 Then
                Me.rowOutputStyleData = outputStyleData.M_ZaiOutputStyle(0)
                If rowOutputStyleData.KbShikinguri2OutputKbn = True Then
                    chkKbShikinguri2OutputKbn.Checked = True
                Else : chkKbShikinguri2OutputKbn.Checked = False
                End If
                '決算仕訳を含める、含めない
                If rowOutputStyleData.KbShikinguri2KessanShiwakeKbn = True Then
                    ' Only the control that matches the flag is checked here; the other option
                    ' control is not touched.
                    optKbShikinguri2KessanShiwakeKbn1.Checked = True
                Else : optKbShikinguri2KessanShiwakeKbn0.Checked = True
                End If

            End If

        Catch ex As Exception
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowErrorMessage( _
            "他のページから移動してきたときの処理でエラーが発生しました。", _
            ex, System.Windows.Forms.MessageBoxButtons.OK, _
            System.Windows.Forms.MessageBoxIcon.Error, False)
        End Try
    End Sub

    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            ' Writes the controls into the row each time the user leaves this page, so edits
            ' survive switching pages.
            Call PageSave()
        Catch ex As Exception
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowErrorMessage( _
            "ページ遷移前処理でエラーが発生しました。", _
            ex, System.Windows.Forms.MessageBoxButtons.OK, _
            System.Windows.Forms.MessageBoxIcon.Error, False)
        End Try
    End Function

    Private Sub btnAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        Try

            ' On the last page the confirm button ends the input and closes the parent form
            ' instead of moving on.
            If MyBase.IsLastPage Then
                'フォームを閉じる
                ParentForm.Close()
                Exit Sub
            End If

            Call MyBase.MoveNext()

        Catch ex As Exception
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowErrorMessage( _
            "確認ボタンが押されたときの処理でエラーが発生しました。", _
            ex, System.Windows.Forms.MessageBoxButtons.OK, _
            System.Windows.Forms.MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "メソッド"
    Protected Overrides Function PageSave() As Boolean
        Call GetData()

    End Function
    ''' <summary>
    ''' Also callable from elsewhere in the assembly; it writes nothing until PageAfterSelect has
    ''' stored a row.
    ''' </summary>
    Friend Sub GetData()
        'データ受渡し
        If rowOutputStyleData Is Nothing Then
            Exit Sub
        End If
        '資金繰りと自己金融力フォーマットNo.２作成区分の書き換え
        If chkKbShikinguri2OutputKbn.Checked = True Then
            rowOutputStyleData.KbShikinguri2OutputKbn = True
        Else : rowOutputStyleData.KbShikinguri2OutputKbn = False
        End If
        '資金繰りと自己金融力フォーマットNo.２決算仕訳を含める区分の書き換え
        If optKbShikinguri2KessanShiwakeKbn1.Checked = True Then
            rowOutputStyleData.KbShikinguri2KessanShiwakeKbn = True
        Else : rowOutputStyleData.KbShikinguri2KessanShiwakeKbn = False
        End If

    End Sub
#End Region

End Class
