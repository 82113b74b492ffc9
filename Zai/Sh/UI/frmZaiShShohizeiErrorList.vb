' Shows a modal list of consumption-tax error entries grouped by error pattern. The caller sets
' ShohizeiErrorListOutputMeisai. The Load handler then fetches the category master through the
' business-logic gateway, and InitForm adds one ZaiShErrorCheckListControl to pnlErrorCheckArea
' for each pattern that has matching rows. OK and Cancel only set DialogResult and close, so the
' caller reads the outcome from what ShowDialog returns.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Sh.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Public Class frmZaiShShohizeiErrorList
    Inherits FormBase

    ''' <summary>
    ''' Filled by the Load handler, and InitForm reads its KbnNameInfo table, so InitForm must run
    ''' only after GetData has returned.
    ''' </summary>
    Private m_ShohizeiErrorListResultData As ZaiShShohizeiErrorListResultData
    Private m_ShohizeiErrorListOutputMeisai As CZaiShohizeiErrorListOutputMeisaiData

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "プロパティ"
    ''' <summary>
    ''' This must be set before the form loads. When it is Nothing, InitForm throws, the Load
    ''' handler shows the error message, and the dialog opens with no sections.
    ''' </summary>
    Friend Property ShohizeiErrorListOutputMeisai() As CZaiShohizeiErrorListOutputMeisaiData
        Get
            Return Me.m_ShohizeiErrorListOutputMeisai
        End Get
        Set(ByVal Value As CZaiShohizeiErrorListOutputMeisaiData)
            Me.m_ShohizeiErrorListOutputMeisai = Value
        End Set
    End Property

#End Region

#Region " フォームイベント "
    Private Sub frmZaiShShohizeiErrorList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' A failure while loading or while building sections is reported here rather than passed
        ' on, so the form still opens with whatever sections were added before the failure.
        Try
            ' データ読込
            Dim bl As New ZaiShShohizeiErrorListBusinessLogicGW
            ' The cast throws if GetData returns another type, and InitForm is then skipped.
            Me.m_ShohizeiErrorListResultData = CType(bl.GetData(Me.UserContext), ZaiShShohizeiErrorListResultData)
            ' 画面初期化
            Me.InitForm()
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "画面を読込む時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            ' ShowDialog hands this value back to the caller, and the two buttons differ only in
            ' this value.
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "ＯＫボタン押下時の処理で例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "キャンセルボタン押下時の処理で例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region " 内部処理 "
    ''' --------------------------------------------------
    ''' <summary>
    ''' 画面の初期化処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    ''' --------------------------------------------------
    Private Sub InitForm()
        ' Rows of category 63, sorted ascending by KbnNameItemId, define the patterns and their
        ' display names. A pattern ID that appears in error rows but not in this master never gets
        ' a section.
        Dim kbnNameRows As System.Data.DataRow()
        Dim kbnNameRow As Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow
        'データテーブルから消費税エラーマスタ表を取得
        kbnNameRows = Me.m_ShohizeiErrorListResultData.KbnNameInfo.M_ZaiKbnNameInfo.Select(String.Format("KbnNameId={0}", 63), "KbnNameItemId")
        '区分マスタからエラーパターンを取得
        For i As Integer = kbnNameRows.Length - 1 To 0 Step -1
            ' The loop walks the sorted rows from last to first, so for item IDs 1, 2 and 3 the
            ' sections are added as 3, 2, 1. Because each section is docked to the top, the loop
            ' direction and the Dock setting together decide the on-screen order.
            kbnNameRow = CType(kbnNameRows(i), ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow)
            ' A pattern with no matching error rows gets no section, so an empty output table
            ' leaves the scroll area blank.
            If Me.m_ShohizeiErrorListOutputMeisai.C_ZaiShohizeiErrorListOutputMeisai.Select(String.Format("ErrPatternID={0}", kbnNameRow.KbnNameItemID)).Length = 0 Then
                Continue For
            End If
            'エラーパターン情報をチェックリストに出力する
            Dim errCheckListCtrl As New ZaiShErrorCheckListControl
            ' Each section receives a Copy of the whole output dataset, not only its own pattern's
            ' rows, so changes made inside one section do not reach the other sections or this
            ' form's data.
            errCheckListCtrl.Dock = DockStyle.Top
            'エラーパターンIDをセット
            errCheckListCtrl.PatternID = kbnNameRow.KbnNameItemID
            'エラーパターンのパターン名を表示
            errCheckListCtrl.PatternName = kbnNameRow.KbnNameItemName1
            '消費税エラーが発生した、消費税エラー仕訳一覧情報
            errCheckListCtrl.ShohizeiErrorListOutputMeisai = CType(Me.m_ShohizeiErrorListOutputMeisai.Copy, CZaiShohizeiErrorListOutputMeisaiData)
            'パターンテーブルを設置
            Me.pnlErrorCheckArea.Controls.Add(errCheckListCtrl)
        Next


    End Sub
#End Region

End Class
