' This page edits five business-analysis values kept in the first row of the ZAI basic info
' dataset, which the parent input form owns. On Load it takes that dataset from the parent. Each
' time the page is selected, it copies the row into the text boxes. Before the page is left,
' GetData writes the boxes back into the same row. When the parent marks the data as a past year,
' the confirm button's name is passed to SetPastNoEdit. The row field is set only during page
' selection, so GetData needs that step to have run first.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Util
''' <summary>
''' Every handler casts ParentForm to frmZaiMsBasicInfoInput, so this page works only when hosted by
''' that form.
''' </summary>
Public Class frmZaiMsBasicKeieiBunseki

#Region "定数"

    '当期売上目標額
    Private Const TokiUriageMokuhyoGaku As String = ""

    '希望経常利益額
    Private Const KiboKeijoRiekiGaku As String = ""

    '年間予想固定費額
    Private Const NenkanYosoKoteihiGaku As String = ""

    '予想限界利益率
    Private Const YosoLimitRiekiRitsu As String = ""

#End Region

#Region "メンバー変数"

    'ZAI基本情報データセット
    Private zaiBasicInfo As ZaiBasicInfoData

    '行オブジェクト
    Private rowZaiBasicInfo As ZaiBasicInfoData.M_ZaiBasicInfoRow

#End Region

    ''' <summary>
    ''' Loadイベントハンドラ
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiMsBasicKeieiBunseki_Load(sender As Object, e As EventArgs) _
        Handles Me.Load
        ' If the cast fails, the error is shown and zaiBasicInfo stays Nothing, so the next page
        ' selection fails inside its own Try.
        Try
            'データセットを設定
            Me.zaiBasicInfo = DirectCast(Me.ParentForm, frmZaiMsBasicInfoInput).ResultData.ZaiBasicInfoData
        Catch ex As Exception
            'エラーの場合メッセージ
            UIUtil.ShowErrorMessage("経営分析基本情報設定画面のLoad時の処理でエラーが発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


#Region "共通処理(PageSave除く）"

    ''' <summary>
    ''' ページ選択後処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()
        Try
            ' With an empty table no row is taken, the controls keep whatever they showed, and
            ' rowZaiBasicInfo keeps its earlier value, which is Nothing on first entry.
            If Me.zaiBasicInfo.M_ZaiBasicInfo.Count <> 0 Then
                '行インスタンス作成
                rowZaiBasicInfo = Me.zaiBasicInfo.M_ZaiBasicInfo(0)
                '各コントロールにデータを格納
                txtTokiUriageMokuhyoGaku.DBValue = rowZaiBasicInfo.NTokiUriageMokuhyoGaku
                txtKiboKeijoRiekiGaku.DBValue = rowZaiBasicInfo.NKiboKeijoRiekiGaku
                txtNenkanYosoKoteihiGaku.DBValue = rowZaiBasicInfo.NNenkanYosoKoteihiGaku
                txtYosoLimitRiekiRitsu.DBValue = rowZaiBasicInfo.NYosoLimitRiekiRitsu
                txtJiyuShinryoChoseiRitsu.DBValue = rowZaiBasicInfo.NJiyuShinryoChoseiRitsu
            End If
            '前年以前の場合
            If DirectCast(Me.ParentForm, frmZaiMsBasicInfoInput).IsPastNoEdit = True Then
                '前年以前処理
                Zai.Fw.UI.ZaiFwUIUtil.SetPastNoEdit(Me, New List(Of String) From {Me.btnAffirmation.Name})
            End If
        Catch ex As Exception
            'エラーの場合メッセージ
            UIUtil.ShowErrorMessage("ページに移動してきた時の処理でエラーが発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' PageBeforeSelect
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean
        ' The edited values are stored before any move away; an exception from GetData, such as
        ' when no row was ever loaded, is reported here.
        Try
            'データ保持処理
            Call PageSave()
        Catch ex As Exception
            'エラーの場合メッセージ
            UIUtil.ShowErrorMessage("他のページに移動する前の処理でエラーが発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Function

#End Region

#Region "共通処理(PageSaveのみ）"

    ''' <summary>
    ''' 確認ボタンが押された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnAffirmation_Click(sender As Object, e As EventArgs) _
        Handles btnAffirmation.Click
        Try
            ' The parent is needed only to close it when this is the last page.
            Dim parentForm As frmZaiMsBasicInfoInput = DirectCast(Me.ParentForm, frmZaiMsBasicInfoInput)
            '最終ページの場合は親の画面を閉じる
            If IsLastPage() = True Then
                parentForm.Close()
            Else
                'それ以外は次のページにいく
                Call MoveNext()
            End If
        Catch ex As Exception
            'エラーの場合メッセージ
            UIUtil.ShowErrorMessage("確認ボタンが押された時の処理でエラーが発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' PageSave
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean
        '値を取り込み
        Me.GetData()
    End Function

    ''' <summary>
    ''' 画面データ取込処理
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub GetData()
        '各コントロール値を格納
        rowZaiBasicInfo.NTokiUriageMokuhyoGaku = txtTokiUriageMokuhyoGaku.DBValue
        ' These five assignments mirror the ones in PageAfterSelect, so a new field has to be
        ' added in both places to make the round trip.
        rowZaiBasicInfo.NKiboKeijoRiekiGaku = txtKiboKeijoRiekiGaku.DBValue
        rowZaiBasicInfo.NNenkanYosoKoteihiGaku = txtNenkanYosoKoteihiGaku.DBValue
        rowZaiBasicInfo.NYosoLimitRiekiRitsu = txtYosoLimitRiekiRitsu.DBValue
        rowZaiBasicInfo.NJiyuShinryoChoseiRitsu = txtJiyuShinryoChoseiRitsu.DBValue
    End Sub

#End Region

End Class
