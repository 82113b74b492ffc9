' Edits two settings of the first output style row through two pairs of option buttons, as one
' page of a tree-page wizard hosted by frmZaiFw2PrintStyleInput. On load, the page takes its
' ZaiOutputStyleData from the parent form's ResultData, so the parent must fill that data first.
' PageAfterSelect copies row 0 into the buttons and keeps that row. Leaving the page runs
' PageBeforeSelect, then PageSave, then GetData, which writes the buttons back into the same row.
Option Explicit On

Imports Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.UIUtil
Imports Jalnorex.Ixvorio.Zai.Fw.Data

<Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.8.50")> _
Public Class frmZaiFw2RengetsuTaishakuYoshikiSettei
    Inherits Ixvorio.Framework.UI.TreePageBase2

    '単位区分の内部値
    Private Const TanniKbnEn As String = "0"       '単位区分（円）。
    Private Const TanniKbnSenen As String = "1"    '単位区分（千円）

    ''' <summary>
    ''' Shared data set from the parent form; while it is Nothing, PageAfterSelect raises an error
    ''' and shows its message.
    ''' </summary>
    Private outputStyleData As ZaiOutputStyleData
    ''' <summary>
    ''' Row both read and written by this page; it stays Nothing while the data set has no style
    ''' row, so GetData then does nothing.
    ''' </summary>
    Private rowOutputStyleData As ZaiOutputStyleData.M_ZaiOutputStyleRow

    ''' <summary>コンストラクタ</summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#Region "CommonTaskPaneクラス、メソッドオーバーライド"


    '===================================================================
    'PageAfterSelect（表示直前のイベント処理）
    '===================================================================
    ''' <summary>表示直前のイベント処理</summary>
    ''' <remarks>PageBeforeSelectは必要な時にオーバーライドする</remarks>
    Protected Overrides Sub PageAfterSelect()
        Try
            ' Only the first row is used; with an empty table the controls keep their designer
            ' defaults.
            If Me.outputStyleData.M_ZaiOutputStyle.Count <> 0 Then
                Me.rowOutputStyleData = Me.outputStyleData.M_ZaiOutputStyle(0)

                ' True selects option 0 and False selects option 1; GetData maps them back the
                ' same way, so the value survives a round trip.
                If Me.rowOutputStyleData.RengetsuBSPrintYoyakuKessanShiwakeKbn = True Then
                    Me.optRengetsuBSPrintYoyakuKessanShiwakeKbn0.Checked = True
                Else
                    Me.optRengetsuBSPrintYoyakuKessanShiwakeKbn1.Checked = True
                End If

                ' Only the thousand-yen code "1" selects option 1; any other stored value selects
                ' option 0, which GetData then saves as "0". For example, a stored "2" is saved
                ' back as "0".
                If Me.rowOutputStyleData.RengetsuBSPrintYoyakuTanniKbn = TanniKbnSenen Then
                    Me.optRengetsuBSPrintYoyakuTanniKbn1.Checked = True
                Else
                    Me.optRengetsuBSPrintYoyakuTanniKbn0.Checked = True
                End If
            End If
        Catch ex As Exception
            ShowErrorMessage("他のページから移動してきたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '===================================================================
    'PageBeforeSelect（ページ遷移前処理）
    '===================================================================
    ''' <summary>ページ遷移前処理</summary>
    ''' <remarks>PageSaveは必要な時にオーバーライド</remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            ' Writes the current choices into the shared row before the wizard moves on, so later
            ' pages and the parent see them.
            Me.PageSave()
        Catch ex As Exception
            ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    '===================================================================
    'btnAffirmation_Click（確認ボタンクリック時の処理）
    '===================================================================
    ''' <summary>確認ボタンクリック時</summary>
    ''' <param name="sender">イベント発行元オブジェクト</param>
    ''' <param name="e">イベント発行元オブジェクトイベント引数</param>
    Private Sub btnAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click

        Try
            ' On the last page the parent form closes; otherwise the page change runs
            ' PageBeforeSelect, which saves first.
            If Me.IsLastPage Then
                Me.ParentForm.Close()
            Else
                Me.MoveNext()
            End If

        Catch ex As Exception
            Ixvorio.Framework.UI.UIUtil.ShowErrorMessage("確認ボタンが押された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    '===================================================================
    'PageSave（ページ遷移時の処理）
    '===================================================================
    ''' <summary>ページ遷移時の処理</summary>
    Protected Overrides Function PageSave() As Boolean

        ' Writes into the row chosen in PageAfterSelect; with no style row there, nothing is
        ' written.
        Me.GetData()
    End Function

    Friend Sub GetData()
        If rowOutputStyleData Is Nothing Then
            Exit Sub
        End If
        ' Any state other than option 1 checked counts as True, matching the read side in
        ' PageAfterSelect.
        If Me.optRengetsuBSPrintYoyakuKessanShiwakeKbn1.Checked Then
            Me.rowOutputStyleData.RengetsuBSPrintYoyakuKessanShiwakeKbn = False
        Else
            Me.rowOutputStyleData.RengetsuBSPrintYoyakuKessanShiwakeKbn = True
        End If

        If Me.optRengetsuBSPrintYoyakuTanniKbn0.Checked Then
            Me.rowOutputStyleData.RengetsuBSPrintYoyakuTanniKbn = TanniKbnEn
        Else
            Me.rowOutputStyleData.RengetsuBSPrintYoyakuTanniKbn = TanniKbnSenen
        End If

    End Sub


#End Region


#Region "その他"

    '===================================================================
    'frmZaiFw2RengetsuTaishakuYoshikiSettei_Load
    '===================================================================
    ''' <summary>ロード時処理</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub frmZaiFw2RengetsuTaishakuYoshikiSettei_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The cast fails if the page sits in any other parent form; that error is shown as a load
        ' error and leaves outputStyleData Nothing.
        Try
            'frmZaiFw2PrintStyleInput.resultDataは親画面で初期化済み。
            Me.outputStyleData = CType(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData
        Catch ex As Exception
            ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region


End Class
