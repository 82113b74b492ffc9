' Shows and edits the management-diagnosis settings of the first output-style row held by the
' parent print-style input form, as one page of a tree-paged dialog. Load fetches the shared data
' set from the parent form, PageAfterSelect takes row 0 and fills the controls, and
' PageBeforeSelect calls PageSave, which calls GetData to write the controls back into that same
' row. Load must succeed and PageAfterSelect must find a row before GetData changes anything.
Option Strict On
Option Explicit On


Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
<ClassVersion("1.8.50")> _
Public Class frmZaiFw2KessanKomokuYoshikiSettei
    Inherits TreePageBase2

#Region "フィールド"

    ''' <summary>
    '''  単位区分　円
    ''' </summary>
    ''' <remarks></remarks>
    Dim TanniKbnEn As String = "0"

    ''' <summary>
    '''  単位区分　千円
    ''' </summary>
    ''' <remarks></remarks>
    Dim TanniKbnSennen As String = "1"

    ''' <summary>
    '''  単位区分　百万円
    ''' </summary>
    ''' <remarks></remarks>
    Dim TanniKbnHyakumannen As String = "2"

    ''' <summary>
    ''' データ
    ''' </summary>
    ''' <remarks></remarks>
    Dim outputStyleData As ZaiOutputStyleData

    ''' <summary>
    ''' Stays Nothing until PageAfterSelect finds at least one row; GetData uses this as its guard.
    ''' </summary>
    Dim rowOutputStyleData As ZaiOutputStyleData.M_ZaiOutputStyleRow

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        Me.InitializeComponent()
    End Sub

#End Region

#Region "フォームイベント"

    ''' <summary>
    ''' ロード
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiFw2KessanKomokuYoshikiSettei_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' The cast throws if the page is hosted by any other form type; the error is shown and
            ' outputStyleData stays Nothing, so PageAfterSelect later fails and reports its own
            ' error.
            outputStyleData = CType(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

#End Region

#Region "内部処理"

    ''' <summary>
    ''' ページ選択後処理
    ''' </summary>
    ''' <remarks>ページ選択後に行う処理を記述します。</remarks>
    Protected Overrides Sub PageAfterSelect()
        Try
            ' On an empty table the controls keep their current values and no row is taken; only
            ' the first row is ever shown, even when more exist.
            If outputStyleData.M_ZaiOutputStyle.Count <> 0 Then

                rowOutputStyleData = outputStyleData.M_ZaiOutputStyle(0)

                'データの表示
                Me.txtKeieiShindanDaiBunnruiName.Text = rowOutputStyleData.KeieiShindanDaiBunnruiName            '経営診断_大分類名
                Me.txtKeieiShindanShoBunnruiName.Text = rowOutputStyleData.KeieiShindanShoBunnruiName            '経営診断_小分類名
                ' A True flag selects option 0 and False selects option 1; GetData maps them back
                ' the same way.
                If rowOutputStyleData.KeieiShindanKessanShiwakeKbn Then                                          '経営診断_決算仕訳区分
                    Me.optKeieiShindanKessanShiwakeKbn0.Checked = True
                Else
                    Me.optKeieiShindanKessanShiwakeKbn1.Checked = True
                End If

                '単位区分
                If rowOutputStyleData.KeieiShindanTanniKbn = Me.TanniKbnEn Then
                    Me.optKeieiShindanTanniKbn0.Checked = True
                ElseIf rowOutputStyleData.KeieiShindanTanniKbn = Me.TanniKbnSennen Then
                    Me.optKeieiShindanTanniKbn1.Checked = True
                Else
                    ' Every code other than "0" or "1" lands here, so "2" and also an unexpected
                    ' value such as "5" both select option 2; GetData would then save that row as
                    ' "2".
                    Me.optKeieiShindanTanniKbn2.Checked = True
                End If
            End If

        Catch ex As Exception
            ' Errors are only reported, so the page still opens with whatever the controls already
            ' showed.
            Framework.UI.UIUtil.ShowErrorMessage("他のページから移動してきたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' ページ遷移前処理
    ''' </summary>
    ''' <remarks>ページ遷移前に行う処理を記述します。</remarks>
    ''' <returns>ページの遷移を行うときはFalseを返却します。</returns>
    Protected Overrides Function PageBeforeSelect() As Boolean
        ' The function never assigns a return value, so it returns False and, per its doc comment,
        ' the move to another page goes ahead even when saving fails.
        Try
            '保存
            PageSave()

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Function

    ''' <summary>
    ''' ↓ボタン押下
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        Try
            ' On the last page the confirm button closes the whole parent form instead of moving
            ' on.
            If Me.IsLastPage = True Then
                Me.ParentForm.Close()
            Else
                MoveNext()
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("確認ボタンが押されたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' ページ内容を保存する
    ''' </summary>
    ''' <remarks>
    ''' ページ非活動化時に発生します。
    ''' </remarks>
    Protected Overrides Function PageSave() As Boolean
        'データの収集
        Me.GetData()
    End Function

    ''' <summary>
    ''' データ収集
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub GetData()
        ' Save runs on every page change, so this check keeps a page that was never filled from
        ' writing empty control values.
        If rowOutputStyleData Is Nothing Then
            Exit Sub
        End If
        'データの収集
        rowOutputStyleData.KeieiShindanDaiBunnruiName = Me.txtKeieiShindanDaiBunnruiName.Text               '経営診断_大分類名
        rowOutputStyleData.KeieiShindanShoBunnruiName = Me.txtKeieiShindanShoBunnruiName.Text               '経営診断_小分類名
        ' GetData writes into the row taken in PageAfterSelect; with no row there, nothing is
        ' written.
        If Me.optKeieiShindanKessanShiwakeKbn0.Checked Then                                                 '経営診断_決算仕訳区分
            rowOutputStyleData.KeieiShindanKessanShiwakeKbn = True
        Else
            rowOutputStyleData.KeieiShindanKessanShiwakeKbn = False
        End If

        '単位区分
        If Me.optKeieiShindanTanniKbn0.Checked = True Then
            rowOutputStyleData.KeieiShindanTanniKbn = Me.TanniKbnEn
        ElseIf Me.optKeieiShindanTanniKbn1.Checked = True Then
            rowOutputStyleData.KeieiShindanTanniKbn = Me.TanniKbnSennen
        Else
            ' Reached when neither option 0 nor option 1 is checked, so the unit code is "2" in
            ' that case.
            rowOutputStyleData.KeieiShindanTanniKbn = Me.TanniKbnHyakumannen
        End If
    End Sub

#End Region

End Class
