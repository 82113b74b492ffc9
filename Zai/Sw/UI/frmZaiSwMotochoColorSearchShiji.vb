' A modal dialog where the user sets the criteria and colours for colour-marking rows: an input
' kbn radio choice, a zeiritsu kbn, a from/to kazei kbn range, a seikyu kbn and a row background
' colour, plus a separate on/off flag and colour for keigen zei rows. The caller fills the Friend
' and Public properties before showing the form, Load copies them into the controls, and Start
' validates the controls, builds a ZaiFwColorSearchShijiData through CreateColorSearchShijiData,
' writes the values back into the same properties and closes with OK. An empty string and -1 stand
' for "no selection", and Load and CreateColorSearchShijiData translate them to and from DBNull in
' the controls. Persisting goes through ZaiFwColorDisplaySettingLogicGW: F6 saves the full
' settings, and Start saves the keigen part, both only when the screen runs as the main input.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.Misc

Public Class frmZaiSwMotochoColorSearchShiji
    Inherits FormBase

#Region "定数"
    ''' <summary>
    ''' 入力区分0
    ''' </summary>
    ''' <remarks></remarks>
    Const InputKbn0 As String = "0"
    ''' <summary>
    ''' 入力区分1
    ''' </summary>
    ''' <remarks></remarks>
    Const InputKbn1 As String = "1"
    ''' <summary>
    ''' 入力区分2
    ''' </summary>
    ''' <remarks></remarks>
    Const InputKbn2 As String = "2"
#End Region

#Region "メンバー変数"
    ''' <summary>
    ''' 色分表示指示初期色
    ''' </summary>
    ''' <remarks></remarks>
    Private ReadOnly defulteColor As Color = Color.FromArgb(CType(255, Byte), CType(210, Byte), CType(210, Byte))

    ''' <summary>
    ''' 軽減税率取引仕訳 色分表示指示 色値を初期化
    ''' </summary>
    ''' <remarks></remarks>
    Const KeigenZeiColorDisplayKbn0 As Boolean = False
    ''' <summary>
    ''' The two Boolean constants are the values the keigen radio pair maps to; Load tests only
    ''' against the False constant, so any other stored value selects the second radio.
    ''' </summary>
    Const KeigenZeiColorDisplayKbn1 As Boolean = True

    ''' <summary>
    ''' 軽減税率取引仕訳 色分表示指示 色初期色
    ''' </summary>
    ''' <remarks></remarks>
    Private ReadOnly KeigenZeiDefultColor As Color = Color.FromArgb(CType(255, Byte), CType(192, Byte), CType(128, Byte))

    ''' <summary>
    ''' 顧問先情報
    ''' </summary>
    ''' <remarks></remarks>
    Private m_KomonsakiInfoData As CmmKomonsakiInfoData
    ''' <summary>
    ''' 入力区分
    ''' </summary>
    ''' <remarks></remarks>
    Private m_InputKbn As String
    ''' <summary>
    ''' 税率区分
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ZeiritsuKbn As String
    ''' <summary>
    ''' 課税区分(自)
    ''' </summary>
    ''' <remarks></remarks>
    Private m_KazeiKbnFrom As Integer = -1
    ''' <summary>
    ''' 課税区分(至)
    ''' </summary>
    ''' <remarks></remarks>
    Private m_KazeiKbnTo As Integer = -1
    ''' <summary>
    ''' 請求区分
    ''' </summary>
    ''' <remarks></remarks>
    Private m_SeikyuKbn As String
    ''' <summary>
    ''' 機区分
    ''' </summary>
    ''' <remarks></remarks>
    Private m_KiKbn As ZaiFwConst.KiKbn
    ''' <summary>
    ''' 基本機能であるか
    ''' </summary>
    ''' <remarks></remarks>
    Private m_MainInputKbn As Boolean = True
#End Region

#Region "プロパティ"
#Region "内部・保護されたプロパティ"
    Friend Property KomonsakiInfoData() As CmmKomonsakiInfoData
        Get
            ' Load reads M_CmmKomonsakiInfo(0) from this object, so it must be set with at least
            ' one row before the form is shown; otherwise the exception is caught, reported and
            ' the form closes.
            Return m_KomonsakiInfoData
        End Get
        Set(ByVal Value As CmmKomonsakiInfoData)
            m_KomonsakiInfoData = Value
        End Set
    End Property

    ''' <summary>
    ''' 入力区分
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Property InputKbn() As String
        Get
            ' Load recognises only "0", "1" and "2"; any other value, including Nothing or an
            ' empty string, selects the no-selection radio, and Start writes back String.Empty for
            ' that radio.
            Return m_InputKbn
        End Get
        Set(ByVal Value As String)
            m_InputKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 税率区分
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Property ZeiritsuKbn() As String
        Get
            ' An empty string means no selection. Because VB string comparison treats Nothing as
            ' equal to String.Empty, a Nothing value is handled the same way in Load.
            Return m_ZeiritsuKbn
        End Get
        Set(ByVal Value As String)
            m_ZeiritsuKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 課税区分(自)
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Property KazeiKbnFrom() As Integer
        Get
            ' The default of -1 matches the value CreateColorSearchShijiData writes for an empty
            ' control, so a blank field survives a show-and-return round trip as blank.
            Return m_KazeiKbnFrom
        End Get
        Set(ByVal Value As Integer)
            m_KazeiKbnFrom = Value
        End Set
    End Property

    ''' <summary>
    ''' 課税区分(至)
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Property KazeiKbnTo() As Integer
        Get
            ' Same -1 rule as the from end; validation requires both ends to be set together or
            ' both left empty.
            Return m_KazeiKbnTo
        End Get
        Set(ByVal Value As Integer)
            m_KazeiKbnTo = Value
        End Set
    End Property

    ''' <summary>
    ''' 請求区分
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Property SeikyuKbn() As String
        Get
            ' Load uses it only to select a matching item in cmbSeikyuKbn. The value written back
            ' by Start comes from cmbSeikyuKbn.GetSeikyuKbn, not from this field.
            Return m_SeikyuKbn
        End Get
        Set(ByVal Value As String)
            m_SeikyuKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' 機区分
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property KiKbn() As ZaiFwConst.KiKbn
        Get
            ' Passed to both kazei controls and to GetZeiritsuValidDate in Load, so it has to be
            ' set before the form loads.
            Return m_KiKbn
        End Get
        Set(ByVal Value As ZaiFwConst.KiKbn)
            m_KiKbn = Value
        End Set
    End Property
#End Region

#Region "キャッシュ項目"

#Region "色分表示指示設定"
    ''' <summary>
    ''' 背景色 
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property RowBackColor() As Color
#End Region

    ''' <summary>
    ''' 軽減税率取引仕訳 色分表示指示 色分け有無
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
   Public Property KeigenZeiColorDisplayKbn As Boolean

    ''' <summary>
    ''' 軽減税率取引仕訳 色分表示指示 背景色 
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
   Public Property KeigenZeiBackColor As Color

    ''' <summary>
    ''' 軽減税率コード強制使用キャッシュプロパティ
    ''' </summary>
    ''' <value>ForcedUseZeiritsuKbn</value>
    ''' <returns>ForcedUseZeiritsuKbnのリスト</returns>
    Public Property ForcedUseZeiritsuKbn As List(Of String) = Nothing

#End Region
#End Region

#Region "画面読込処理"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''   画面読込処理
    ''' </summary>
    ''' <param name="sender">イベントの発生源オブジェクト</param>
    ''' <param name="e">イベントデータを格納しているEventArgsオブジェクト</param>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Private Sub frmZaiSwMotochoColorSearchShiji_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' The step order matters: the zeiritsu control receives its forced-use list and valid date
        ' before its value is selected from the cached code, and the kazei controls receive their
        ' type settings before their values are assigned.
        Try
            ' 基本機能であるか確認
            m_MainInputKbn = ZaiFwUIUtil.CommonControl(UserContext).isMainInput
            ' 軽減税率コード強制使用キャッシュが渡されていない場合は取得する
            If Me.ForcedUseZeiritsuKbn Is Nothing Then
                ' When the caller supplies no list, the zeiritsu control loads its own guide data
                ' with IsUseShiwakeInput off. An empty list is then created so that the Add below
                ' never runs against Nothing.
                uclMotoChoZeiritsuKbn.IsUseShiwakeInput = False
                uclMotoChoZeiritsuKbn.GetDBtoGuideData()
                Me.ForcedUseZeiritsuKbn = New List(Of String)()
            End If

            ' A cached code is appended to the list, so the control is handed the code it is about
            ' to display along with whatever the caller supplied.
            If ZeiritsuKbn <> String.Empty Then
                Me.ForcedUseZeiritsuKbn.Add(ZeiritsuKbn)
            End If
            ' The control receives this same list instance, not a copy.
            uclMotoChoZeiritsuKbn.ForcedUseZeiritsuKbn = Me.ForcedUseZeiritsuKbn

            ' VISマスタ 有効開始日設定
            uclMotoChoZeiritsuKbn.ValidDate = ZaiFwUIUtil.GetZeiritsuValidDate(UserContext, KiKbn)
            ' Both ends of the range get identical settings from the first komonsaki row, so the
            ' from and to guides offer the same set of values.
            uclFromMotoChoKazeiKbn.KazeiType = KomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn
            uclFromMotoChoKazeiKbn.JigyoBunnruiType = KomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn
            uclFromMotoChoKazeiKbn.KiKbn = KiKbn
            uclToMotoChoKazeiKbn.KazeiType = KomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn
            uclToMotoChoKazeiKbn.JigyoBunnruiType = KomonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn
            uclToMotoChoKazeiKbn.KiKbn = KiKbn

            ' 色分表示指示(色分表示指示設定)初期表示 キャッシュ項目優先
            ' 入力区分
            If InputKbn = InputKbn0 Then
                ' Exactly one of the four input radios ends up checked, which
                ' CreateColorSearchShijiData relies on when it maps them back to a string.
                optMotoChoInputKbn0.Checked = True
            ElseIf InputKbn = InputKbn1 Then
                optMotoChoInputKbn1.Checked = True
            ElseIf InputKbn = InputKbn2 Then
                optMotoChoInputKbn2.Checked = True
            Else
                optMotoChoInputKbnNull.Checked = True
            End If

            ' 税率区分
            If ZeiritsuKbn = String.Empty Then
                ' DBNull leaves the zeiritsu control empty, and CreateColorSearchShijiData turns
                ' that back into String.Empty.
                uclMotoChoZeiritsuKbn.DBValue = DBNull.Value
            Else
                ' The item is matched on its Value member, starting the search from index -1.
                uclMotoChoZeiritsuKbn.SelectedIndex = uclMotoChoZeiritsuKbn.FindObject(ZeiritsuKbn, -1, GrapeCity.Win.Input.TargetMember.Value)
            End If

            ' 課税区分(自)
            If KazeiKbnFrom = -1 Then
                ' The -1 sentinel becomes DBNull, so the control shows empty rather than a real
                ' code.
                uclFromMotoChoKazeiKbn.DBValue = DBNull.Value
            Else
                uclFromMotoChoKazeiKbn.DBValue = KazeiKbnFrom
            End If

            ' 課税区分(至)
            If KazeiKbnTo = -1 Then
                uclToMotoChoKazeiKbn.DBValue = DBNull.Value
            Else
                uclToMotoChoKazeiKbn.DBValue = KazeiKbnTo
            End If

            ' 請求区分
            cmbSeikyuKbn.SelectedIndex = cmbSeikyuKbn.FindObject(SeikyuKbn, -1, GrapeCity.Win.Input.TargetMember.Value)

            ' 背景色
            cmbBackColor.Value = RowBackColor
            ' The fixed default colour is placed in the first custom slot and as the picker
            ' default after the cached value is assigned, so the user can always return to it even
            ' when the cached colour differs.
            cmbBackColor.CustomColors(0).Color = defulteColor
            cmbBackColor.DefaultColor = defulteColor

            ' 軽減税率取引仕訳 色分表示指示
            If KeigenZeiColorDisplayKbn = KeigenZeiColorDisplayKbn0 Then
                ' Only False selects the off radio; True selects the on radio.
                optKeigenZeiColorDisplayKbn0.Checked = True
            Else
                optKeigenZeiColorDisplayKbn1.Checked = True
            End If

            ' 軽減税率取引仕訳 色分表示指示 色
            cmbKeigenZeiBackColor.Value = KeigenZeiBackColor
            ' Same pattern as the row colour, using the keigen default colour.
            cmbKeigenZeiBackColor.CustomColors(0).Color = KeigenZeiDefultColor
            cmbKeigenZeiBackColor.DefaultColor = KeigenZeiDefultColor

            '　基本機能でない場合、ボタンを非表示
            If m_MainInputKbn = False Then
                ' Outside the main input the save button is hidden, and KeyDown also checks
                ' m_MainInputKbn before forwarding F6.
                btnF6.Visible = False
            End If

        Catch ex As Exception
            ' Any failure while loading is reported and the form is closed through CloseMe, so a
            ' half-initialised dialog is never left open.
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            CloseMe()
        End Try
    End Sub
#End Region

#Region "画面上でキー押下した時の処理"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''   画面上でキー押下した時の処理
    ''' </summary>
    ''' <param name="sender">イベントの発生源オブジェクト</param>
    ''' <param name="e">イベントデータを格納しているKeyEventArgsオブジェクト</param>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Private Sub frmZaiSwMotochoColorSearchShiji_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Each function key is routed to its button through PerformClick, so the key and the mouse
        ' share one code path, including that path's validation and error handling.
        Try
            'F10キーでOKボタン押下(ダイアログを閉じる)
            If e.KeyCode = Keys.F10 Then
                ' Only F10 is marked Handled after its click; the other forwarded keys continue
                ' through normal key processing.
                btnStart.PerformClick()
                e.Handled = True
            End If

            'F12キーでキャンセルボタン押下(ダイアログを閉じる)
            If e.KeyCode = Keys.F12 Then
                btnClose.PerformClick()
            End If

            'F5キーで初期化ボタン押下
            If e.KeyCode = Keys.F5 Then
                btnF5.PerformClick()
            End If

            '　F6キーで保存ボタン押下
            If e.KeyCode = Keys.F6 AndAlso m_MainInputKbn Then
                btnF6.PerformClick()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("色分け表示指示画面上でキー押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "課税区分(自)上でキー押下された時の処理"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''   課税区分(自)上でキー押下された時の処理 
    ''' </summary>
    ''' <param name="sender">イベントの発生源オブジェクト</param>
    ''' <param name="e">イベントデータを格納しているKeyEventArgsオブジェクト</param>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Private Sub uclFromMotoChoKazeiKbn_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles uclFromMotoChoKazeiKbn.KeyDown
        Try
            ' Shift+F2 pages the guide back and Shift+F3 pages it forward; F2 or F3 without Shift
            ' does nothing here.
            If e.KeyCode = Keys.F2 And e.Shift = True Then
                ' F2キー：１ページさかのぼる
                uclFromMotoChoKazeiKbn.PageScroll(True)
            ElseIf e.KeyCode = Keys.F3 And e.Shift = True Then
                ' F3キー：１ページすすむ
                uclFromMotoChoKazeiKbn.PageScroll(False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("課税区分(自)上でキー押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "課税区分(自)上からキー押下でフォーカスが外れる時"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''   課税区分(自)上からキー押下でフォーカスが外れる時
    ''' </summary>
    ''' <param name="sender">イベントの発生源オブジェクト</param>
    ''' <param name="e">イベントデータを格納しているKeyExitEventArgsオブジェクト</param>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Private Sub uclFromMotoChoKazeiKbn_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclFromMotoChoKazeiKbn.KeyExit
        ' Leaving an empty from field with Next also clears the to field and both error marks.
        ' This prevents a leftover to value from tripping the first check in
        ' IsValidMotochoColorSearchShiji.
        Try
            ' 課税区分(自)が未入力状態で、Enterキー、Tabキーを押下した場合、次の項目へ移動。
            If e.Key = GrapeCity.Win.Input.ExitKeys.Next AndAlso uclFromMotoChoKazeiKbn.DBValue Is DBNull.Value Then
                '　課税区分(自)、至のバリデーションフラグをリセット
                uclFromMotoChoKazeiKbn.DBValue = DBNull.Value
                uclToMotoChoKazeiKbn.DBValue = DBNull.Value
                uclFromMotoChoKazeiKbn.ClearError()
                uclToMotoChoKazeiKbn.ClearError()
                ' 次の項目へ
                Me.SelectNextControl(uclMotoChoSeikyuKbn, True, True, True, True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("課税区分(自)からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "課税区分(自)でポップアップガイドを選択した時"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''   課税区分(自)でポップアップガイドを選択した時 
    ''' </summary>
    ''' <param name="SelectData">選択されたデータセット</param>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Private Sub uclFromMotoChoKazeiKbn_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclFromMotoChoKazeiKbn.GuideSelected
        Try
            ' After a guide pick, focus moves forward from the from field as if the user had
            ' pressed Enter.
            Me.SelectNextControl(uclFromMotoChoKazeiKbn, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("課税区分(自)でポップアップガイドを選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "課税区分(至)上でキー押下された時"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''   課税区分(至)上でキー押下された時
    ''' </summary>
    ''' <param name="sender">イベントの発生源オブジェクト</param>
    ''' <param name="e">イベントデータを格納しているKeyEventArgsオブジェクト</param>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Private Sub uclToMotoChoKazeiKbn_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles uclToMotoChoKazeiKbn.KeyDown
        Try
            If e.KeyCode = Keys.F2 And e.Shift = True Then
                ' F2キー：１ページさかのぼる
                uclToMotoChoKazeiKbn.PageScroll(True)
            ElseIf e.KeyCode = Keys.F3 And e.Shift = True Then
                ' F3キー：１ページすすむ
                uclToMotoChoKazeiKbn.PageScroll(False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("課税区分(至)上でキー押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "課税区分(至)上からキー押下でフォーカスが外れる時"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''   課税区分(至)上からキー押下でフォーカスが外れる時
    ''' </summary>
    ''' <param name="sender">イベントの発生源オブジェクト</param>
    ''' <param name="e">イベントデータを格納しているKeyExitEventArgsオブジェクト</param>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Private Sub uclToMotoChoKazeiKbn_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToMotoChoKazeiKbn.KeyExit
        Try
            ' 課税区分(至)が未入力状態で、Enterキー、Tabキーを押下した場合、課税区分(自)入力時に成る。
            If e.Key = GrapeCity.Win.Input.ExitKeys.Next AndAlso uclToMotoChoKazeiKbn.DBValue Is DBNull.Value Then
                ' 課税区分(至)へ自の値をセット
                uclToMotoChoKazeiKbn.DBValue = uclFromMotoChoKazeiKbn.DBValue
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("課税区分(至)からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "課税区分(至)でポップアップガイドを選択した時"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''   課税区分(至)でポップアップガイドを選択した時
    ''' </summary>
    ''' <param name="SelectData">選択されたデータセット</param>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Private Sub uclToMotoChoKazeiKbn_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclToMotoChoKazeiKbn.GuideSelected
        Try
            Me.SelectNextControl(uclToMotoChoKazeiKbn, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("課税区分(至)でポップアップガイドを選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "初期化ボタン押下処理"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''   初期化ボタン クリック時
    ''' </summary>
    ''' <param name="sender">イベントの発生源オブジェクト</param>
    ''' <param name="e">イベントデータを格納しているEventArgsオブジェクト</param>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Private Sub btnFunctionKey5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnF5.Click
        ' The controls are reset to defaults: no input selection, all zeiritsu and seikyu values,
        ' both kazei ends set to 34 (equal, so the range check passes), the keigen flag on with
        ' its default colour. Only RowBackColor among the cached properties changes here; the
        ' others change only when Start succeeds.
        Try
            ' 背景色
            RowBackColor = defulteColor
            cmbBackColor.Value = RowBackColor
            ' 入力区分:指定なし
            optMotoChoInputKbnNull.Checked = True
            ' 税率区分:全選択
            uclMotoChoZeiritsuKbn.DBValue = DBNull.Value
            ' 課税区分(自)
            uclFromMotoChoKazeiKbn.DBValue = 34
            ' 課税区分(至)
            uclToMotoChoKazeiKbn.DBValue = 34
            ' 請求区分:全選択
            cmbSeikyuKbn.DBValue = DBNull.Value

            ' 軽減税率取引仕訳 色分表示指示
            optKeigenZeiColorDisplayKbn1.Checked = True
            ' 軽減税率取引仕訳 色分表示指示 色
            cmbKeigenZeiBackColor.Value = KeigenZeiDefultColor
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F5:初期化ボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "保存ボタン押下処理"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''   保存ボタン クリック時
    ''' </summary>
    ''' <param name="sender">イベントの発生源オブジェクト</param>
    ''' <param name="e">イベントデータを格納しているEventArgsオブジェクト</param>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Private Sub btnF6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnF6.Click
        Try
            ' 色分表示指示の無効な値のチェック
            If IsValidMotochoColorSearchShiji() = False Then Exit Sub

            ' The settings are built from the current controls, not from the cached properties.
            ' The dialog stays open and the cached properties are left unchanged.
            Dim svcMotochoColorSearchShije As Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwColorDisplaySettingLogicGW = New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwColorDisplaySettingLogicGW()
            svcMotochoColorSearchShije.SetColorData(UserContext, CreateColorSearchShijiData)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("設定保存時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "開始ボタン押下処理"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''   開始ボタン クリック時
    ''' </summary>
    ''' <param name="sender">イベントの発生源オブジェクト</param>
    ''' <param name="e">イベントデータを格納しているEventArgsオブジェクト</param>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Private Sub btnStart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnStart.Click
        Try

            ' 色分表示指示の無効な値のチェック
            If IsValidMotochoColorSearchShiji() = False Then Exit Sub

            ' The data is built once and reused for both the keigen save and the cached
            ' properties, so the saved values and the returned values match.
            Dim SearchData As ZaiFwColorSearchShijiData = CreateColorSearchShijiData()

            ' Only the keigen part is persisted here, and only on the main input. Outside it, the
            ' settings are just returned through the properties.
            If m_MainInputKbn = True Then
                Dim svcMotochoColorSearchShije As Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwColorDisplaySettingLogicGW = New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwColorDisplaySettingLogicGW()
                ' 軽減税率取引仕訳 色分表示指示
                svcMotochoColorSearchShije.SetKeigenZeiColorData(UserContext, SearchData)
            End If

            ' キャッシュに格納
            ' 入力区分
            InputKbn = SearchData.ColorInputKbn
            ' 税率区分
            ZeiritsuKbn = SearchData.ColorZeiritsuKbn
            ' 課税区分(自)
            KazeiKbnFrom = SearchData.ColorKazeiKbnFrom
            ' 課税区分(至)
            KazeiKbnTo = SearchData.ColorKazeiKbnTo
            ' 請求区分
            SeikyuKbn = SearchData.ColorSeikyuKbn
            ' 背景色
            RowBackColor = CType(cmbBackColor.Value, Color)

            ' 軽減税率取引仕訳 色分表示指示
            KeigenZeiColorDisplayKbn = SearchData.KeigenZeiColorDisplayKbn
            ' 軽減税率取引仕訳 色分表示指示 色
            KeigenZeiBackColor = CType(cmbKeigenZeiBackColor.Value, Color)
            ' The OK result is set before Close, so the ShowDialog caller can tell a confirmed run
            ' from a cancel and read the updated properties. An exception before this line keeps
            ' the dialog open.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10:開始ボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "閉じるボタン押下処理"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''   閉じるボタン　クリック時
    ''' </summary>
    ''' <param name="sender">イベントの発生源オブジェクト</param>
    ''' <param name="e">イベントデータを格納しているEventArgsオブジェクト</param>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        Try
            ' Cancel returns without touching the cached properties, apart from RowBackColor if F5
            ' was pressed earlier.
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:閉じる押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "色分表示指示有効な値チェック"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''   色分表示指示有効な値チェック処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Private Function IsValidMotochoColorSearchShiji() As Boolean
        ' 課税区分の大小チェック
        '　　課税区分(自)の入力がなくて、課税区分(至)が入力されている場合
        If uclFromMotoChoKazeiKbn.DBValue Is DBNull.Value AndAlso Not uclToMotoChoKazeiKbn.DBValue Is DBNull.Value Then
            ' The checks run in order and stop at the first failure. The failing field is marked,
            ' the message is shown, focus moves there and False is returned, which the callers use
            ' to abort.
            uclFromMotoChoKazeiKbn.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_SyohizeiKazeiKbn", "", "", "", "", "", "")
            uclFromMotoChoKazeiKbn.Focus()
            Return False
        Else
            ' The from field's error mark is cleared once it passes the first check, so a mark
            ' from an earlier failed attempt does not linger.
            uclFromMotoChoKazeiKbn.ClearError()
        End If

        '　　課税区分(自)に値がセットされているのに、課税区分(至)の値がセットされていない場合
        If Not uclFromMotoChoKazeiKbn.DBValue Is DBNull.Value AndAlso uclToMotoChoKazeiKbn.DBValue Is DBNull.Value Then
            ' This case can arise after the user clears the to field by hand, because the KeyExit
            ' copy only happens when leaving that field with Next.
            uclToMotoChoKazeiKbn.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_SyohizeiKazeiKbn", "", "", "", "", "", "")
            uclToMotoChoKazeiKbn.Focus()
            Return False
        End If

        '　　課税区分(至) < 課税区分(自)の場合
        If NullReplace.NInt(uclToMotoChoKazeiKbn.Value) < NullReplace.NInt(uclFromMotoChoKazeiKbn.Value) Then
            ' Example: from 10 and to 5 gives 5 < 10, so the to field is marked and Zai_Err_JiOver
            ' is shown. Equal ends such as 34 and 34 pass.
            uclToMotoChoKazeiKbn.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
            uclToMotoChoKazeiKbn.Focus()
            Return False
        Else
            uclToMotoChoKazeiKbn.ClearError()
        End If

        ' Reached only when the range is empty on both ends or ordered from low to high.
        Return True
    End Function
#End Region

#Region "色分けデータを作成する"
   ''' <summary>
   ''' 色分けデータを作成する
   ''' </summary>
   ''' <returns>色分けデータ</returns>
   ''' <remarks></remarks>
   Private Function CreateColorSearchShijiData() As ZaiFwColorSearchShijiData
      ' A new object is built on every call, so the save and the cache never share state between
      ' clicks.
      Dim SearchData As ZaiFwColorSearchShijiData = New ZaiFwColorSearchShijiData()
      Dim CollorData As Color
      Dim KeigenZeiCollorData As Color
      ' 入力区分
      If optMotoChoInputKbnNull.Checked Then
         ' 未選択の場合、0(空文字)をセット
         SearchData.ColorInputKbn = String.Empty
      ElseIf optMotoChoInputKbn0.Checked Then
         ' The radios map back to the same constants that Load compares against, keeping the round
         ' trip stable.
         SearchData.ColorInputKbn = InputKbn0
      ElseIf optMotoChoInputKbn1.Checked Then
         SearchData.ColorInputKbn = InputKbn1
      ElseIf optMotoChoInputKbn2.Checked Then
         SearchData.ColorInputKbn = InputKbn2
      End If

      ' 税率区分
      If uclMotoChoZeiritsuKbn.DBValue Is DBNull.Value Then
         ' 未選択の場合、0(空文字)をセット
         SearchData.ColorZeiritsuKbn = String.Empty
      Else
         ' The code is read from the selected item's Value, the same member Load matches on.
         SearchData.ColorZeiritsuKbn = NullReplace.NStr(uclMotoChoZeiritsuKbn.SelectedItem.Value)
      End If

      ' 課税区分(自)
      If uclFromMotoChoKazeiKbn.DBValue Is DBNull.Value Then
         ' 未入力の場合、-1をセット
         SearchData.ColorKazeiKbnFrom = -1
      Else
         ' An empty field becomes -1, the sentinel that Load turns back into DBNull.
         SearchData.ColorKazeiKbnFrom = NullReplace.NInt(uclFromMotoChoKazeiKbn.DBValue)
      End If

      ' 課税区分(至)
      If uclToMotoChoKazeiKbn.DBValue Is DBNull.Value Then
         ' 未入力の場合、-1をセット
         SearchData.ColorKazeiKbnTo = -1
      Else
         SearchData.ColorKazeiKbnTo = NullReplace.NInt(uclToMotoChoKazeiKbn.DBValue)
      End If

      ' 請求区分
      SearchData.ColorSeikyuKbn = cmbSeikyuKbn.GetSeikyuKbn

      ' 色分表示指示　色分け情報
      ' 色情報を取得
      CollorData = CType(cmbBackColor.Value, Color)
      ' Only the red, green and blue components are stored, and the alpha channel is dropped. The
      ' default row colour, for example, is stored as 255, 210, 210.
      SearchData.BackColorRed = CType(CollorData.R, Integer)
      SearchData.BackColorGreen = CType(CollorData.G, Integer)
      SearchData.BackColorBlue = CType(CollorData.B, Integer)

      ' 軽減税率取引仕訳 色分表示指示
      If optKeigenZeiColorDisplayKbn0.Checked Then
         ' The chosen radio is stored as one of the two Boolean constants.
         SearchData.KeigenZeiColorDisplayKbn = KeigenZeiColorDisplayKbn0
      Else
         SearchData.KeigenZeiColorDisplayKbn = KeigenZeiColorDisplayKbn1
      End If

      ' 色分表示指示　色分け情報
      ' 色情報を取得
      KeigenZeiCollorData = CType(cmbKeigenZeiBackColor.Value, Color)
      ' The keigen colour is split into components the same way as the row colour; the default is
      ' stored as 255, 192, 128.
      SearchData.KeigenZeiBackColorRed = CType(KeigenZeiCollorData.R, Integer)
      SearchData.KeigenZeiBackColorGreen = CType(KeigenZeiCollorData.G, Integer)
      SearchData.KeigenZeiBackColorBlue = CType(KeigenZeiCollorData.B, Integer)
      ' Both btnF6_Click and btnStart_Click use this result, so any new setting has to be added
      ' here to be both saved and returned.
      Return SearchData
   End Function

#End Region

End Class
