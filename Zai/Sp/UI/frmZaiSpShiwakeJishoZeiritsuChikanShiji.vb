' A dialog that asks for a source tax-rate category, a destination tax-rate category and whether
' amounts should be recalculated. Load gives both selectors the same valid date. OK validates both
' selections, copies them and the checkbox into the public properties, then closes with
' DialogResult OK. The properties are filled only on that path, so they are meaningful only when
' the dialog returns OK.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Public Class frmZaiSpShiwakeJishoZeiritsuChikanShiji

#Region "定数・変数宣言"

    '項目指定不足のエラーメッセージコード
    Private Const ErrMessageKomokuShiteiHusoku As String = "Zai_Err_KomokuShiteiHusoku"

    ''' <summary>変更元税率区分</summary>
    Private m_FromZeiritsuKbn As String
    ''' <summary>変更元税率</summary>
    Private m_FromZeiritsu As Decimal
    ''' <summary>変更先税率区分</summary>
    Private m_ToZeiritsuKbn As String
    ''' <summary>変更先税率</summary>
    Private m_ToZeiritsu As Decimal
    ''' <summary>金額の再計算を行うか</summary>
    Private m_KingakuChange As Boolean

    ''' <summary>変更元税率データ</summary>
    Public Property FromZeiritsuData() As ZaiFwZeiritsuListData

    ''' <summary>変更先税率データ</summary>
    Public Property ToZeiritsuData() As ZaiFwZeiritsuListData

    ''' <summary>金額の再計算を行うか</summary>
    Public Property IsKingakuChange() As Boolean
        Get
            Return m_KingakuChange
        End Get
        Set(ByVal value As Boolean)
            m_KingakuChange = value
        End Set
    End Property

#End Region

#Region "イベント処理"

    ''' <summary>
    ''' ロード処理
    ''' </summary>
    Private Sub frmZaiSpShiwakeJishoZeiritsuChikanShiji_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            '有効日付の設定
            Me.uclFromZeiritsuKbn.ValidDate = ZaiFwUIUtil.GetZeiritsuValidDate(UserContext, ZaiFwConst.KiKbn.Toki)
            ' Both selectors get the same date, so they offer choices as of one point in time.
            Me.uclToZeiritsuKbn.ValidDate = ZaiFwUIUtil.GetZeiritsuValidDate(UserContext, ZaiFwConst.KiKbn.Toki)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳辞書 税率変更指示画面：Load処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            ' If setting the dates fails, the error is reported and the dialog closes instead of
            ' staying open.
            CloseMe()
        End Try
    End Sub

    ''' <summary>
    ''' OK処理
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try

            'データチェック
            If Not Me.CheckInputData() Then
                ' The dialog stays open so the user can correct the flagged selector.
                Return
            End If

            ' This must run before DialogResult is set, so the properties are populated by the
            ' time the dialog returns OK.
            Me.GetData()

            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()

        Catch ex As Exception
            ' On an exception the dialog stays open and DialogResult is not set to OK.
            UIUtil.ShowErrorMessage("仕訳辞書 税率変更指示画面：OK処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' キャンセル処理
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            ' No result properties are filled on this path.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳辞書 税率変更指示画面：キャンセル処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "内部処理"
    Private Function CheckInputData() As Boolean

        'エラーをクリア
        Me.uclFromZeiritsuKbn.ClearError()
        ' Clearing first removes marks left by an earlier failed check.
        Me.uclToZeiritsuKbn.ClearError()

        ' OrElse short-circuits, so Value is not read when nothing is selected. A value of -1 is
        ' also treated as no selection.
        If uclFromZeiritsuKbn.SelectedItem Is Nothing OrElse _
                NullReplace.NInt(Me.uclFromZeiritsuKbn.SelectedItem.Value) = -1 Then

            Me.uclFromZeiritsuKbn.SetError()
            UIUtil.ShowMessage(UserContext, ErrMessageKomokuShiteiHusoku, "", "", "", "", "", "")
            Me.uclFromZeiritsuKbn.Focus()
            Return False
        End If

        ' This is reached only after the source passes, so at most one selector is flagged per
        ' click.
        If uclToZeiritsuKbn.SelectedItem Is Nothing OrElse _
                NullReplace.NInt(Me.uclToZeiritsuKbn.SelectedItem.Value) = -1 Then

            Me.uclToZeiritsuKbn.SetError()
            UIUtil.ShowMessage(UserContext, ErrMessageKomokuShiteiHusoku, "", "", "", "", "", "")
            Me.uclToZeiritsuKbn.Focus()
            Return False
        End If

        Return True

    End Function

    Private Sub GetData()

        FromZeiritsuData = uclFromZeiritsuKbn.GetZeiRitsuList()
        ToZeiritsuData = uclToZeiritsuKbn.GetZeiRitsuList()

        ' The checkbox is read only here, on a successful OK.
        IsKingakuChange = Me.chkKingakuChange.Checked
        Return

    End Sub

#End Region


End Class
