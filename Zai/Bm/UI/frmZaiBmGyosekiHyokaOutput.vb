' Collects the conditions for a report and, on F9, checks them, optionally runs a department
' allocation calculation, builds the report data through a service gateway and hands it to the
' base class's report start. The conditions are a fiscal period (current or next), a from/to
' output month, a closing-entry choice, an amount type, an allocation setting, and a department
' range. The range is either a from/to code range for arbitrary aggregation or a parent level with
' an optional parent code range and a child level. Basic info loaded when the form opens decides
' whether the project calculation check is called before the report is built. Each guide-capable
' editor turns the SF2/SF3 paging keys on when it gets focus and off when it loses it, and those
' keys page whichever such editor is active. Validated and GuideSelected handlers fill the name
' box beside each department code, while Shift+Tab exits copy or clear the paired To field.
Imports System.Data.SqlTypes
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.MultiRow
Imports GrapeCity.Win.BaseGrid
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

''' <summary>
''' Inherits the print-instruction base, which supplies UserContext, the uclFunction key bar and
''' IsProjectCalcErr used through MyBase below, plus the progress and report-start calls made from
''' F9.
''' </summary>
Public Class frmZaiBmGyosekiHyokaOutput
    Inherits Fw.Report.frmZaiFwPrintShijiBase

#Region "クラス定数"
    ''' <summary>
    ''' Sentinel compared with GetBumonNaibuID in IsValidData. A code editor returning -1 is treated
    ''' as naming no existing department, and validation stops on that field with Zai_Err_BumonCode.
    ''' </summary>
    Private Const InvalidNaibuId As Integer = -1                  '内部IDの無効値
    Private Const BmSonneki As String = "BmSonneki"

    'ファンクションキー用
    Private Const SF2KeyText As String = "案内前進"
    ''' <summary>
    ''' Captions put on the SF2/SF3 keys by EnabledFunction while a guide editor has focus;
    ''' DisabledFunction blanks them again on Leave.
    ''' </summary>
    Private Const SF3KeyText As String = "案内後退"

    ''' <summary>
    ''' Title and two-line message for the progress box shown only while the allocation calculation
    ''' runs in the F9 handler; the report-building step that follows opens the parameterless
    ''' progress box instead.
    ''' </summary>
    Private Const HaifugakuTitle As String = "処理中....."
    Private Const HaifugakuMessage As String = "配賦計算処理中です。" & vbCrLf & _
                                               "しばらくお待ちください。"
#End Region

#Region "メンバー変数"
    ''' <summary>
    ''' Set once in the Load handler and read by F9, which checks ProjectKanriShiyoKbn on the first
    ''' row of M_ZaiBasicInfo. If loading throws, the error is shown and the form closes.
    ''' </summary>
    Private m_BasicInfoData As ZaiBasicInfoData
#End Region

#Region "コンストラクタ"

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    ''' --------------------------------------------------------------------------------
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

#End Region

#Region "イベント"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     画面Load時イベント</summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの内容を含むオブジェクト</param>
    ''' -----------------------------------------------------------------------------
    Private Sub frmZaiBmGyosekiHyokaOutput_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            ' Basic info is fetched with the current user context before the user can press F9,
            ' because the F9 handler reads it to decide on the project calculation check.
            m_BasicInfoData = New ZaiFwBasicInfoLogicGW().GetBasicInfoData(MyBase.UserContext)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面読込時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            ' Closing after the error message keeps the form from staying open without
            ' m_BasicInfoData.
            Me.Close()
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     出力区分選択時イベント</summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの内容を含むオブジェクト</param>
    ''' -----------------------------------------------------------------------------
    Private Sub optOutputKbn_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optOutputKbn0.CheckedChanged, optOutputKbn1.CheckedChanged
        Try
            ' Both period buttons share this handler, so the sender tells which one changed.
            Dim castRadio As JalnorexRadioButton = DirectCast(sender, JalnorexRadioButton)

            ' CheckedChanged also fires for the button that loses its check. Only the newly
            ' checked button is acted on, so each switch applies the period kind once.
            If Not castRadio.Checked Then
                Exit Sub
            End If

            ' Both month editors always get the same KiKbn, so From and To are read against one
            ' period. IsValidData later reads the same radio buttons to pick the period passed to
            ' HasTsukiInputCheck.
            If castRadio.Name.Equals(optOutputKbn0.Name) Then
                '当期を選択した場合
                uclFromOutputMonth.KiKbn = Zai.Fw.Data.ZaiFwConst.KiKbn.Touki
                uclToOutputMonth.KiKbn = Zai.Fw.Data.ZaiFwConst.KiKbn.Touki

            ElseIf castRadio.Name.Equals(optOutputKbn1.Name) Then
                '翌期を選択した場合
                uclFromOutputMonth.KiKbn = Zai.Fw.Data.ZaiFwConst.KiKbn.Yokuki
                uclToOutputMonth.KiKbn = Zai.Fw.Data.ZaiFwConst.KiKbn.Yokuki

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力区分が切り替わった時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     出力月（自）フォーカス取得イベント</summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの内容を含むオブジェクト</param>
    ''' -----------------------------------------------------------------------------
    Private Sub uclFromOutputMonth_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles uclFromOutputMonth.Enter
        Try
            ' Entering any guide-capable editor turns SF2/SF3 paging on. The matching Leave
            ' handler turns it off, so the keys are live only while such an editor holds focus.
            EnabledFunction()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)にフォーカスが移った時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     出力月（自）フォーカス喪失前イベント</summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの内容を含むオブジェクト</param>
    ''' -----------------------------------------------------------------------------
    Private Sub uclFromOutputMonth_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles uclFromOutputMonth.Leave
        Try
            ' Turning the keys off on every Leave means a press of SF2/SF3 after focus moves to a
            ' plain control is ignored by the enabled-flag check in those handlers.
            DisabledFunction()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     出力月（自）ポップアップガイド選択後イベント</summary>
    ''' <param name="SelectData">選択後データ</param>
    ''' -----------------------------------------------------------------------------
    Private Sub uclFromOutputMonth_GuideSelected(ByVal SelectData As DataSet) Handles uclFromOutputMonth.GuideSelected
        Try
            ' After a guide pick, focus moves forward to the next tab-stop control. Because the
            ' nested and wrap arguments are True, it searches child controls and wraps to the
            ' start at the end of the tab order.
            Me.SelectNextControl(uclFromOutputMonth, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月（自）でポップアップガイドを選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     出力月（至）フォーカス取得イベント</summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの内容を含むオブジェクト</param>
    ''' -----------------------------------------------------------------------------
    Private Sub uclToOutputMonth_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles uclToOutputMonth.Enter
        Try
            EnabledFunction()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)にフォーカスが移った時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     出力月（至）フォーカス喪失前イベント</summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの内容を含むオブジェクト</param>
    ''' -----------------------------------------------------------------------------
    Private Sub uclToOutputMonth_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles uclToOutputMonth.Leave
        Try
            DisabledFunction()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     出力月（至）ポップアップガイド選択後イベント</summary>
    ''' <param name="SelectData">選択後データ</param>
    ''' -----------------------------------------------------------------------------
    Private Sub uclToOutputMonth_GuideSelected(ByVal SelectData As DataSet) Handles uclToOutputMonth.GuideSelected
        Try
            ' Same forward move as the From month after a guide selection; the month value itself
            ' is set by the editor, not here.
            Me.SelectNextControl(uclToOutputMonth, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月（至）でポップアップガイドを選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     出力月（至）キー押下後フォーカス喪失時イベント</summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの内容を含むオブジェクト</param>
    ''' -----------------------------------------------------------------------------
    Private Sub uclToOutputMonth_KeyExit(ByVal sender As Object, ByVal e As KeyExitEventArgs) Handles uclToOutputMonth.KeyExit
        Try
            ' Shift+Tab out of an empty To month copies the From month into it, so backing out
            ' leaves a one-month range instead of a blank that IsValidData would reject with
            ' Zai_Err_TsukiHanni. Any other exit key, or a filled To, leaves the value alone.
            If e.Key = ExitKeys.Shift + ExitKeys.Tab AndAlso uclToOutputMonth.DBValue Is DBNull.Value Then
                uclToOutputMonth.DBValue = uclFromOutputMonth.DBValue
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月（至）からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     部門範囲選択時イベント</summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの内容を含むオブジェクト</param>
    ''' -----------------------------------------------------------------------------
    Private Sub optBumonHanniSelect_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optBumonHanniSelect0.CheckedChanged, optBumonHanniSelect1.CheckedChanged
        Try
            ' Both department-range buttons route here. The Checked test below skips the call for
            ' the button being cleared.
            Dim castRadio As JalnorexRadioButton = DirectCast(sender, JalnorexRadioButton)

            If Not castRadio.Checked Then
                Exit Sub
            End If

            ' Exactly one department group is enabled at a time. IsValidData decides which range
            ' to check from these Enabled flags, while F9 decides what to send from the radio
            ' buttons, so the two must stay in step when this is changed.
            If castRadio.Name.Equals(optBumonHanniSelect0.Name) Then
                '任意集計を選択した場合
                gpbNinniShukeiHanni.Enabled = True
                gpbOyaBumon.Enabled = False

            ElseIf castRadio.Name.Equals(optBumonHanniSelect1.Name) Then
                '親部門を選択した場合
                gpbNinniShukeiHanni.Enabled = False
                gpbOyaBumon.Enabled = True

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門範囲選択が切り替わった時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     任意集計部門コード（自）フォーカス取得イベント</summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの内容を含むオブジェクト</param>
    ''' -----------------------------------------------------------------------------
    Private Sub uclFromNinniShukeiCode_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles uclFromNinniShukeiCode.Enter
        Try
            ' Department code editors also support guide paging, so they share the Enter/Leave
            ' switching of SF2/SF3.
            EnabledFunction()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("任意集計部門コード（自）にフォーカスする時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     任意集計部門コード（自）検証後イベント</summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの内容を含むオブジェクト</param>
    ''' -----------------------------------------------------------------------------
    Private Sub uclFromNinniShukeiCode_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles uclFromNinniShukeiCode.Validated
        Try
            ' Modified limits the name lookup to real edits. It is reset after the lookup, so a
            ' later Validated pass without typing does not look the code up again.
            If Not uclFromNinniShukeiCode.Modified Then
                Exit Sub
            End If

            ' GetBumonName resolves the current code to the name shown beside it. Whether the code
            ' exists is checked separately in IsValidData through GetBumonNaibuID.
            txtFromNinniShukeiName.Text = uclFromNinniShukeiCode.GetBumonName()
            uclFromNinniShukeiCode.Modified = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("任意集計部門コード（自）が確定した後に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     任意集計部門コード（自）キー押下後フォーカス喪失時イベント</summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの内容を含むオブジェクト</param>
    ''' -----------------------------------------------------------------------------
    Private Sub uclFromNinniShukeiCode_KeyExit(ByVal sender As Object, ByVal e As KeyExitEventArgs) Handles uclFromNinniShukeiCode.KeyExit
        Try
            ' Shift+Tab out of an empty From code also clears the To code and its name, because
            ' IsValidData rejects a To code without a From. SelectNextControl then moves focus
            ' forward from the From editor rather than leaving the default backward move.
            If e.Key = ExitKeys.Shift + ExitKeys.Tab AndAlso uclFromNinniShukeiCode.Text.Equals(String.Empty) Then
                uclToNinniShukeiCode.DBValue = DBNull.Value
                txtToNinniShukeiName.Text = String.Empty
                Me.SelectNextControl(uclFromNinniShukeiCode, True, True, True, True)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("任意集計部門コード（自）からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     任意集計部門コード（自）フォーカス喪失前イベント</summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの内容を含むオブジェクト</param>
    ''' -----------------------------------------------------------------------------
    Private Sub uclFromNinniShukeiCode_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles uclFromNinniShukeiCode.Leave
        Try
            DisabledFunction()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("任意集計部門コード（自）からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     任意集計部門コード（自）ポップアップガイド選択後イベント</summary>
    ''' <param name="SelectData">選択後データ</param>
    ''' -----------------------------------------------------------------------------
    Private Sub uclFromNinniShukeiCode_GuideSelected(ByVal SelectData As DataSet) Handles uclFromNinniShukeiCode.GuideSelected
        Try
            ' Unlike Validated, a guide pick refreshes the name whatever the Modified state is,
            ' since the value came from the guide rather than typing.
            txtFromNinniShukeiName.Text = uclFromNinniShukeiCode.GetBumonName()
            Me.SelectNextControl(uclFromNinniShukeiCode, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("任意集計部門コード（自）でポップアップガイドを選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     任意集計部門コード（至）フォーカス取得イベント</summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの内容を含むオブジェクト</param>
    ''' -----------------------------------------------------------------------------
    Private Sub uclToNinniShukeiCode_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles uclToNinniShukeiCode.Enter
        Try
            EnabledFunction()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("任意集計部門コード（至）にフォーカスする時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     任意集計部門コード（至）検証後イベント</summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの内容を含むオブジェクト</param>
    ''' -----------------------------------------------------------------------------
    Private Sub uclToNinniShukeiCode_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles uclToNinniShukeiCode.Validated
        Try
            If Not uclToNinniShukeiCode.Modified Then
                Exit Sub
            End If

            ' Mirrors the From side: the name is looked up only after an edit, and Modified is
            ' cleared so the lookup is not repeated.
            txtToNinniShukeiName.Text = uclToNinniShukeiCode.GetBumonName()
            uclToNinniShukeiCode.Modified = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("任意集計部門コード（至）が確定した後に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     任意集計部門コード（至）キー押下後フォーカス喪失時イベント</summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの内容を含むオブジェクト</param>
    ''' -----------------------------------------------------------------------------
    Private Sub uclToNinniShukeiCode_KeyExit(ByVal sender As Object, ByVal e As KeyExitEventArgs) Handles uclToNinniShukeiCode.KeyExit
        Try
            If e.Key = ExitKeys.Shift + ExitKeys.Tab AndAlso uclToNinniShukeiCode.Text.Equals(String.Empty) Then
                ' Shift+Tab out of an empty To code copies both the From code and its shown name.
                ' The result is a one-department range that passes the From <= To comparison,
                ' because equal strings compare as 0.
                uclToNinniShukeiCode.DBValue = uclFromNinniShukeiCode.DBValue
                txtToNinniShukeiName.Text = txtFromNinniShukeiName.Text
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("任意集計部門コード（至）からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     任意集計部門コード（至）フォーカス喪失前イベント</summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの内容を含むオブジェクト</param>
    ''' -----------------------------------------------------------------------------
    Private Sub uclToNinniShukeiCode_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles uclToNinniShukeiCode.Leave
        Try
            DisabledFunction()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("任意集計部門コード（至）からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     任意集計部門コード（至）ポップアップガイド選択後イベント</summary>
    ''' <param name="SelectData">選択後データ</param>
    ''' -----------------------------------------------------------------------------
    Private Sub uclToNinniShukeiCode_GuideSelected(ByVal SelectData As DataSet) Handles uclToNinniShukeiCode.GuideSelected
        Try
            txtToNinniShukeiName.Text = uclToNinniShukeiCode.GetBumonName()
            ' The name is filled before focus moves, so it is already shown when the next
            ' control's Enter handler runs.
            Me.SelectNextControl(uclToNinniShukeiCode, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("任意集計部門コード（至）でポップアップガイドを選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     親部門レベル検証後イベント</summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの内容を含むオブジェクト</param>
    ''' -----------------------------------------------------------------------------
    Private Sub txtOyaBumonLevel_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles txtOyaBumonLevel.Validated
        Try
            ' The level is re-evaluated only after an edit, and Modified is cleared at the end so
            ' an unchanged value is not processed twice.
            If Not txtOyaBumonLevel.Modified Then
                Exit Sub
            End If

            ' Levels 1 to 8 enable the parent code range and give that level to both code editors;
            ' any other value, including 9, disables the range panel. Example: typing 3 enables
            ' pnlOyaBumonHanni and sets BumonLevel 3 on both editors; typing 9 disables it, and F9
            ' then sends level 9 with no codes.
            If 1 <= CType(txtOyaBumonLevel.Value, Integer) AndAlso CType(txtOyaBumonLevel.Value, Integer) <= 8 Then
                '親部門レベルに1～8が入力されている場合
                pnlOyaBumonHanni.Enabled = True

                uclFromOyaBumonCode.BumonLevel = CType(txtOyaBumonLevel.Value, Integer)
                uclToOyaBumonCode.BumonLevel = CType(txtOyaBumonLevel.Value, Integer)
            Else
                pnlOyaBumonHanni.Enabled = False
            End If

            txtOyaBumonLevel.Modified = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("親部門レベルが確定した後に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     親部門レベルキー押下後フォーカス喪失時イベント</summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの内容を含むオブジェクト</param>
    ''' -----------------------------------------------------------------------------
    Private Sub txtOyaBumonLevel_KeyExit(ByVal sender As Object, ByVal e As KeyExitEventArgs) Handles txtOyaBumonLevel.KeyExit
        Try
            ' Any key exit from the level box, whichever key was pressed, moves focus forward
            ' explicitly, so Shift+Tab here also goes forward.
            Me.SelectNextControl(txtOyaBumonLevel, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("親部門レベルからキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     親部門コード（自）フォーカス取得イベント</summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの内容を含むオブジェクト</param>
    ''' -----------------------------------------------------------------------------
    Private Sub uclFromOyaBumonCode_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles uclFromOyaBumonCode.Enter
        Try
            ' Parent code editors are guide-capable too, so entering one enables SF2/SF3 paging.
            EnabledFunction()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("親部門コード（自）にフォーカスする時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     親部門コード（自）検証後イベント</summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの内容を含むオブジェクト</param>
    ''' -----------------------------------------------------------------------------
    Private Sub uclFromOyaBumonCode_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles uclFromOyaBumonCode.Validated
        Try
            If Not uclFromOyaBumonCode.Modified Then
                Exit Sub
            End If

            ' Same lookup rule as the arbitrary-aggregation codes: the name is resolved only after
            ' an edit, then Modified is reset.
            txtFromOyaBumonName.Text = uclFromOyaBumonCode.GetBumonName()
            uclFromOyaBumonCode.Modified = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("親部門コード（自）が確定した後に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     親部門コード（自）キー押下後フォーカス喪失時イベント</summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの内容を含むオブジェクト</param>
    ''' -----------------------------------------------------------------------------
    Private Sub uclFromOyaBumonCode_KeyExit(ByVal sender As Object, ByVal e As KeyExitEventArgs) Handles uclFromOyaBumonCode.KeyExit
        Try
            ' Same pairing rule as the arbitrary-aggregation From code. An empty From cleared by
            ' Shift+Tab also empties the To code and name, avoiding the To-without-From error in
            ' IsValidData.
            If e.Key = ExitKeys.Shift + ExitKeys.Tab AndAlso uclFromOyaBumonCode.Text.Equals(String.Empty) Then
                uclToOyaBumonCode.DBValue = DBNull.Value
                txtToOyaBumonName.Text = String.Empty
                Me.SelectNextControl(uclFromOyaBumonCode, True, True, True, True)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("親部門コード（自）からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     親部門コード（自）フォーカス喪失前イベント</summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの内容を含むオブジェクト</param>
    ''' -----------------------------------------------------------------------------
    Private Sub uclFromOyaBumonCode_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles uclFromOyaBumonCode.Leave
        Try
            DisabledFunction()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("親部門コード（自）からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     親部門コード（自）ポップアップガイド選択後イベント</summary>
    ''' <param name="SelectData">選択後データ</param>
    ''' -----------------------------------------------------------------------------
    Private Sub uclFromOyaBumonCode_GuideSelected(ByVal SelectData As DataSet) Handles uclFromOyaBumonCode.GuideSelected
        Try
            ' The name is taken from the editor after the guide sets its value, then focus moves
            ' on as for the other guide editors.
            txtFromOyaBumonName.Text = uclFromOyaBumonCode.GetBumonName()
            Me.SelectNextControl(uclFromOyaBumonCode, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("親部門コード（自）でポップアップガイドを選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     親部門コード（至）フォーカス取得イベント</summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの内容を含むオブジェクト</param>
    ''' -----------------------------------------------------------------------------
    Private Sub uclToOyaBumonCode_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles uclToOyaBumonCode.Enter
        Try
            EnabledFunction()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("親部門コード（至）にフォーカスする時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     親部門コード（至）検証後イベント</summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの内容を含むオブジェクト</param>
    ''' -----------------------------------------------------------------------------
    Private Sub uclToOyaBumonCode_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles uclToOyaBumonCode.Validated
        Try
            If Not uclToOyaBumonCode.Modified Then
                Exit Sub
            End If

            ' The To-side name follows the same edit-only lookup, so a To copied in by Shift+Tab
            ' keeps the name copied with it.
            txtToOyaBumonName.Text = uclToOyaBumonCode.GetBumonName()
            uclToOyaBumonCode.Modified = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("親部門コード（至）が確定した後に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     親部門コード（至）キー押下後フォーカス喪失時イベント</summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの内容を含むオブジェクト</param>
    ''' -----------------------------------------------------------------------------
    Private Sub uclToOyaBumonCode_KeyExit(ByVal sender As Object, ByVal e As KeyExitEventArgs) Handles uclToOyaBumonCode.KeyExit
        Try
            If e.Key = ExitKeys.Shift + ExitKeys.Tab AndAlso uclToOyaBumonCode.Text.Equals(String.Empty) Then
                ' Shift+Tab out of an empty To parent code copies the From code and name, giving a
                ' single-department range within the level set on both editors.
                uclToOyaBumonCode.DBValue = uclFromOyaBumonCode.DBValue
                txtToOyaBumonName.Text = txtFromOyaBumonName.Text
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("親部門コード（至）からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     親部門コード（至）フォーカス喪失前イベント</summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントの内容を含むオブジェクト</param>
    ''' -----------------------------------------------------------------------------
    Private Sub uclToOyaBumonCode_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles uclToOyaBumonCode.Leave
        Try
            DisabledFunction()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("親部門コード（至）からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     親部門コード（至）ポップアップガイド選択後イベント</summary>
    ''' <param name="SelectData">選択後データ</param>
    ''' -----------------------------------------------------------------------------
    Private Sub uclToOyaBumonCode_GuideSelected(ByVal SelectData As DataSet) Handles uclToOyaBumonCode.GuideSelected
        Try
            txtToOyaBumonName.Text = uclToOyaBumonCode.GetBumonName()
            ' After the guide pick the To name is refreshed and focus advances, which fires this
            ' editor's Leave handler and turns the paging keys off.
            Me.SelectNextControl(uclToOyaBumonCode, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("親部門コード（至）でポップアップガイドを選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     F9キーイベント 出力開始の実行
    ''' </summary>
    ''' <remarks></remarks>
    ''' -----------------------------------------------------------------------------
    Private Sub uclFunction_F9KeyDown() Handles uclFunction.F9KeyDown
        Try
            ' Validate runs validation for the focused control first, so its Validated handler
            ' updates names and levels before any value is read. If validation is cancelled,
            ' nothing is printed.
            If Not Me.Validate Then
                Exit Sub
            End If
            ' IsValidData has already shown a message, marked the first bad field and focused it
            ' when it returns False, so this handler just stops.
            If Not IsValidData() Then
                Exit Sub
            End If
            ' The project calculation check is made only when the basic-info flag is set. It is
            ' given the To month's month count and "0" when the next-period button is checked,
            ' else "1", which matches the KiKbn values set below.
            If m_BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn Then
                MyBase.IsProjectCalcErr(uclToOutputMonth.GetTsukisu(), CStr(IIf(optOutputKbn1.Checked = True, "0", "1")), False)
            End If

            ' Repaints the form before the blocking server calls that follow.
            Me.Refresh()

            'レポートデータの作成
            Dim inputData As New ZaiBmGyosekiHyokaInputData

            '出力区分
            If optOutputKbn0.Checked Then
                ' KiKbn is 1 for the current-period button and 0 for the next-period button. The
                ' same value goes to SetBumonHaifugaku below.
                inputData.KiKbn = 1
            ElseIf optOutputKbn1.Checked Then
                inputData.KiKbn = 0
            End If

            ' These month counts are the ones IsValidData already compared, so TsukisuFrom <=
            ' TsukisuTo holds here.
            inputData.TsukisuFrom = uclFromOutputMonth.GetTsukisu
            inputData.TsukisuTo = uclToOutputMonth.GetTsukisu

            '決算仕訳
            If optKessanShiwake0.Checked Then
                ' The closing-entry choice maps to 1 or 0. Its string form is what the allocation
                ' call receives.
                inputData.KessanShiwake = 1
            ElseIf optKessanShiwake1.Checked Then
                inputData.KessanShiwake = 0
            End If

            '表示金額
            If optKingakuType0.Checked Then
                ' HyojiKingaku is 1 for the first amount type and 2 for the second. Type 1 also
                ' triggers the allocation calculation before the report is built.
                inputData.HyojiKingaku = 1
            ElseIf optKingakuType1.Checked Then
                inputData.HyojiKingaku = 2
            End If

            '配賦額設定
            If optHaifugakuSettei0.Checked Then
                ' HaifuGakuSettei is a Boolean, unlike the numeric codes set around it.
                inputData.HaifuGakuSettei = True
            ElseIf optHaifugakuSettei1.Checked Then
                inputData.HaifuGakuSettei = False
            End If


            '部門範囲選択
            If optBumonHanniSelect0.Checked Then
                '任意集計を選択した場合
                inputData.BumonKbn = 1

                '任意集計範囲
                If Not (uclFromNinniShukeiCode.Text.Trim = String.Empty) Then
                    ' Blank or whitespace-only codes are sent as String.Empty, and non-blank codes
                    ' are sent as typed without trimming. Both blank is allowed by IsValidData and
                    ' means no code range.
                    inputData.FromBumonCode = uclFromNinniShukeiCode.Text
                Else
                    inputData.FromBumonCode = String.Empty
                End If

                If Not (uclToNinniShukeiCode.Text.Trim = String.Empty) Then
                    inputData.ToBumonCode = uclToNinniShukeiCode.Text
                Else
                    inputData.ToBumonCode = String.Empty
                End If

            ElseIf optBumonHanniSelect1.Checked Then
                '親部門を選択した場合
                inputData.BumonKbn = 2

                '親部門レベル
                If txtOyaBumonLevel.Text.Equals("9") Then
                    ' Level 9 skips the parent code range: FromBumonCode and ToBumonCode are left
                    ' unset on inputData, matching the range panel that txtOyaBumonLevel_Validated
                    ' disables for 9.
                    inputData.OyaBumonLevel = 9
                Else
                    ' CInt relies on IsValidData having rejected a blank level. A text that cannot
                    ' be converted throws and is reported by the Catch below.
                    inputData.OyaBumonLevel = CInt(txtOyaBumonLevel.Text)

                    '親部門範囲
                    If Not (uclFromOyaBumonCode.Text.Trim = String.Empty) Then
                        inputData.FromBumonCode = uclFromOyaBumonCode.Text
                    Else
                        inputData.FromBumonCode = String.Empty
                    End If

                    If Not (uclToOyaBumonCode.Text.Trim = String.Empty) Then
                        inputData.ToBumonCode = uclToOyaBumonCode.Text
                    Else
                        inputData.ToBumonCode = String.Empty
                    End If

                End If

                '子部門レベル
                inputData.KoBumonLevel = CInt(txtKoBumonLevel.Text)

            End If

            ' Runs the server allocation calculation only for amount type 1, and only after all
            ' other inputs are gathered, so the report data is built after it finishes.
            If optKingakuType0.Checked Then
                ' 「表示金額」が「実績」の場合は配賦計算を実行
                ShowProgress(HaifugakuTitle, HaifugakuMessage)
                Dim setBumonHaifugakuLogicGW As ZaiFw2SetBumonHaifugakuLogicGW = New ZaiFw2SetBumonHaifugakuLogicGW()
                ' Passes the period value (1 or 0), the To month editor's raw Value as an integer
                ' rather than its month count, and the closing-entry flag as text.
                setBumonHaifugakuLogicGW.SetBumonHaifugaku(MyBase.UserContext, inputData.KiKbn, _
                                                                        CInt(uclToOutputMonth.Value), _
                                                                        inputData.KessanShiwake.ToString())
                ' The titled progress box is closed before the untitled one for report building is
                ' opened.
                CloseProgress()
            End If

            Me.ShowProgress()

            '出力データの作成
            Dim ZaiBmGyosekiHyokaOutputCreateLogicGW As ServiceGateway.ZaiBmGyosekiHyokaOutputCreateLogicGW = New ServiceGateway.ZaiBmGyosekiHyokaOutputCreateLogicGW()
            ' The gateway builds the report data from inputData. The result's OutputDataFlg says
            ' whether anything was found to print.
            Dim reportResultData As ZaiBmGyosekiHyokaOutputResultData = ZaiBmGyosekiHyokaOutputCreateLogicGW.CreateReportData(Me.UserContext, inputData)

            Me.CloseProgress()

            ' Continues when data exists; otherwise it asks with Zai_Con_OutputNoData and
            ' continues only on Yes. OrElse short-circuits, so the question appears only when
            ' OutputDataFlg is False. Example: flag False and answer No exits without starting the
            ' report.
            If Not (reportResultData.OutputDataFlg OrElse UIUtil.ShowMessage(Me.UserContext, "Zai_Con_OutputNoData", "", "", "", "", "", "") = DialogResult.Yes) Then
                Exit Sub
            End If

            Dim DataInfo As New PrintShijiDataInfo
            ' The result is registered under the edit-control key and handed to the base class's
            ' automatic report start.
            DataInfo.Add("ZaiBmGyosekiHyokaOutputEditControl", Nothing, reportResultData)
            Me.ReportStartCallingAuto(DataInfo)

            reportResultData = Nothing

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9:出力開始実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' Finally closes any progress box left open when an exception interrupts the
            ' allocation or report-building step.
            CloseProgress()
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     F12キーイベント 終了の実行
    ''' </summary>
    ''' <remarks></remarks>
    ''' -----------------------------------------------------------------------------
    Private Sub uclFunction_F12KeyDown() Handles uclFunction.F12KeyDown
        Try
            ' F12 closes only this form, while SF12 below goes through FormController to close
            ' every form it manages.
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     SF12キーイベント 全終了の実行</summary>
    ''' -----------------------------------------------------------------------------
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclFunction.SF12KeyDown
        Try
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     SF2キーイベント案内前進の実行
    ''' </summary>
    ''' <remarks></remarks>
    ''' -----------------------------------------------------------------------------
    Private Sub uclFunction_SF2KeyDown() Handles uclFunction.SF2KeyDown
        Try
            ' The key does nothing unless EnabledFunction switched it on, which happens only while
            ' a guide-capable editor has focus.
            If Not Me.uclFunction.SF2Enabled Then
                Exit Sub
            End If

            ' Paging applies only to the department code and month editors, the two guide types on
            ' this form. With any other active control, the key press is ignored.
            If TypeOf Me.ActiveControl Is ZaiFwBumonIDTextEditor Then
                Dim castControl As ZaiFwBumonIDTextEditor = DirectCast(Me.ActiveControl, ZaiFwBumonIDTextEditor)
                castControl.PageScroll(True)

            ElseIf TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                Dim castControl As ZaiFwTsukiAppointTextEditor = DirectCast(Me.ActiveControl, ZaiFwTsukiAppointTextEditor)
                castControl.PageScroll(True)

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     SF3キーイベント案内後退の実行
    ''' </summary>
    ''' <remarks></remarks>
    ''' -----------------------------------------------------------------------------
    Private Sub uclBaseFunction_SF3KeyDown() Handles uclFunction.SF3KeyDown
        ' This handles SF3 and pages the guide backward.
        Try
            ' Guarded by the same SF3Enabled flag that EnabledFunction and DisabledFunction
            ' toggle. MyBase.uclFunction refers to the same key bar as Me.uclFunction in the SF2
            ' handler.
            If Not MyBase.uclFunction.SF3Enabled Then
                Exit Sub
            End If

            ' Same type dispatch as the SF2 handler, with False passed to PageScroll.
            If TypeOf Me.ActiveControl Is ZaiFwBumonIDTextEditor Then
                Dim castControl As ZaiFwBumonIDTextEditor = DirectCast(Me.ActiveControl, ZaiFwBumonIDTextEditor)
                castControl.PageScroll(False)

            ElseIf TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                Dim castControl As ZaiFwTsukiAppointTextEditor = DirectCast(Me.ActiveControl, ZaiFwTsukiAppointTextEditor)
                castControl.PageScroll(False)

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "プライベートメソッド"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     ファンクションキーの案内に関する設定を行う</summary>
    ''' <remarks></remarks>
    ''' -----------------------------------------------------------------------------
    Private Sub EnabledFunction()
        ' Sets both the caption and the Enabled flag. The SF2/SF3 handlers test only the flag, so
        ' the caption is for display.
        If Not IsNothing(uclFunction) Then
            '前、次頁
            uclFunction.SF2KeyText = SF2KeyText
            uclFunction.SF2Enabled = True
            uclFunction.SF3KeyText = SF3KeyText
            uclFunction.SF3Enabled = True
        End If
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    '''     ファンクションキーの案内に関する設定を行う</summary>
    ''' <remarks></remarks>
    ''' -----------------------------------------------------------------------------
    Private Sub DisabledFunction()
        ' Clearing the flags makes SF2/SF3 presses do nothing until the next Enter on a guide
        ' editor.
        If Not IsNothing(uclFunction) Then
            '前、次頁
            uclFunction.SF2KeyText = String.Empty
            uclFunction.SF2Enabled = False
            uclFunction.SF3KeyText = String.Empty
            uclFunction.SF3Enabled = False
        End If
    End Sub

    ''' <summary>
    '''     出力区分に応じた当月月数チェック</summary>
    ''' <returns>チェック結果</returns>
    ''' -----------------------------------------------------------------------------
    Private Function IsValidData() As Boolean
        ' Checks run in screen order and stop at the first failure, which gets SetError, a message
        ' by key and focus. Each section clears its own errors first, so a corrected field loses
        ' an earlier mark even when it is not re-flagged.
        Dim KanshiShori As New ZaiFwTsukisuCalcLogicGW

        Dim hasTsukisu As Boolean = False           '月数があるかどうか

        ' The period kind comes from the same radio buttons F9 reads and is passed to
        ' HasTsukiInputCheck for both months.
        Dim kbn As ZaiFwConst.KiKbn
        If optOutputKbn0.Checked Then
            kbn = ZaiFwConst.KiKbn.Touki
        ElseIf optOutputKbn1.Checked Then
            kbn = ZaiFwConst.KiKbn.Yokuki
        End If

        '出力月(開始)のチェック
        uclFromOutputMonth.ClearError()
        ' An empty From month fails with Zai_Err_TsukiHanni. A filled one must pass
        ' HasTsukiInputCheck for the chosen period, or it fails with Zai_Err_JigyonendoHanni.
        If uclFromOutputMonth.DBValue Is DBNull.Value Then
            uclFromOutputMonth.SetError()
            UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
            uclFromOutputMonth.Focus()
            Return False
        Else
            hasTsukisu = KanshiShori.HasTsukiInputCheck(MyBase.UserContext, kbn, CInt(uclFromOutputMonth.Value))
            If Not hasTsukisu Then
                uclFromOutputMonth.SetError()
                UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_JigyonendoHanni", "", "", "", "", "", "")
                uclFromOutputMonth.Focus()
                Return False
            End If
        End If
        '出力月(至)のチェック
        uclToOutputMonth.ClearError()
        ' The To month is checked the same way, but only after the From month has passed, so at
        ' most one month is marked.
        If uclToOutputMonth.DBValue Is DBNull.Value Then
            uclToOutputMonth.SetError()
            UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
            uclToOutputMonth.Focus()
            Return False
        Else
            hasTsukisu = KanshiShori.HasTsukiInputCheck(MyBase.UserContext, kbn, CInt(uclToOutputMonth.Value))
            If Not hasTsukisu Then
                uclToOutputMonth.SetError()
                UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_JigyonendoHanni", "", "", "", "", "", "")
                uclToOutputMonth.Focus()
                Return False
            End If
        End If

        'From <= To のチェック
        If uclToOutputMonth.GetTsukisu < uclFromOutputMonth.GetTsukisu Then
            uclToOutputMonth.SetError()
            UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
            uclToOutputMonth.Focus()
            Return False
        End If


        '任意集計範囲
        uclFromNinniShukeiCode.ClearError()
        uclToNinniShukeiCode.ClearError()
        ' Checked only while the arbitrary-aggregation group is enabled. Both codes blank passes
        ' every check below and is sent as an empty range.
        If gpbNinniShukeiHanni.Enabled Then
            '入力なし（自なし・至あり）チェック
            If uclFromNinniShukeiCode.Text.Equals(String.Empty) AndAlso Not uclToNinniShukeiCode.Text.Equals(String.Empty) Then
                uclFromNinniShukeiCode.SetError()
                UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_BumonCode", "", "", "", "", "", "")
                uclFromNinniShukeiCode.Focus()
                Return False
            End If

            '不在部門チェック(自)
            If Not uclFromNinniShukeiCode.Text.Equals(String.Empty) Then
                If uclFromNinniShukeiCode.GetBumonNaibuID.Equals(InvalidNaibuId) Then
                    uclFromNinniShukeiCode.SetError()
                    UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_BumonCode", "", "", "", "", "", "")
                    uclFromNinniShukeiCode.Focus()
                    Return False
                End If
            End If

            '入力なし（自あり・至なし）チェック
            If Not uclFromNinniShukeiCode.Text.Equals(String.Empty) AndAlso uclToNinniShukeiCode.Text.Equals(String.Empty) Then
                uclToNinniShukeiCode.SetError()
                UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_BumonCode", "", "", "", "", "", "")
                uclToNinniShukeiCode.Focus()
                Return False
            End If

            '不在部門チェック(至)
            If Not uclToNinniShukeiCode.Text.Equals(String.Empty) Then
                If uclToNinniShukeiCode.GetBumonNaibuID.Equals(InvalidNaibuId) Then
                    uclToNinniShukeiCode.SetError()
                    UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_BumonCode", "", "", "", "", "", "")
                    uclToNinniShukeiCode.Focus()
                    Return False
                End If
            End If

            '条件相関チェック(部門コード)
            If String.Compare(uclToNinniShukeiCode.Text, uclFromNinniShukeiCode.Text) < 0 Then
                uclToNinniShukeiCode.SetError()
                UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
                uclToNinniShukeiCode.Focus()
                Return False
            End If
        End If

        '親部門範囲
        txtOyaBumonLevel.ClearError()
        txtKoBumonLevel.ClearError()
        uclFromOyaBumonCode.ClearError()
        uclToOyaBumonCode.ClearError()
        ' The parent level must not be blank. Code checks run only for editors that are Enabled,
        ' and a control inside the disabled pnlOyaBumonHanni reports Enabled as False, so levels
        ' other than 1 to 8 skip them.
        If gpbOyaBumon.Enabled Then
            '入力なし(親部門レベル)チェック
            If txtOyaBumonLevel.Text.Equals(String.Empty) Then
                txtOyaBumonLevel.SetError()
                UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_InputBlank", "", "", "", "", "", "")
                txtOyaBumonLevel.Focus()
                Return False
            End If

            If uclFromOyaBumonCode.Enabled Then
                '入力なし（自なし・至あり）チェック
                If uclFromOyaBumonCode.Text.Equals(String.Empty) AndAlso Not uclToOyaBumonCode.Text.Equals(String.Empty) Then
                    uclFromOyaBumonCode.SetError()
                    UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_BumonCode", "", "", "", "", "", "")
                    uclFromOyaBumonCode.Focus()
                    Return False
                End If

                '不在部門チェック(自)
                If Not uclFromOyaBumonCode.Text.Equals(String.Empty) Then
                    If uclFromOyaBumonCode.GetBumonNaibuID.Equals(InvalidNaibuId) Then
                        uclFromOyaBumonCode.SetError()
                        UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_BumonCode", "", "", "", "", "", "")
                        uclFromOyaBumonCode.Focus()
                        Return False
                    End If
                End If
            End If

            If uclToOyaBumonCode.Enabled Then
                '入力なし（自あり・至なし）チェック
                If Not uclFromOyaBumonCode.Text.Equals(String.Empty) AndAlso uclToOyaBumonCode.Text.Equals(String.Empty) Then
                    uclToOyaBumonCode.SetError()
                    UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_BumonCode", "", "", "", "", "", "")
                    uclToOyaBumonCode.Focus()
                    Return False
                End If

                '不在部門チェック(至)
                If Not uclToOyaBumonCode.Text.Equals(String.Empty) Then
                    If uclToOyaBumonCode.GetBumonNaibuID.Equals(InvalidNaibuId) Then
                        uclToOyaBumonCode.SetError()
                        UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_BumonCode", "", "", "", "", "", "")
                        uclToOyaBumonCode.Focus()
                        Return False
                    End If
                End If

                '条件相関チェック(部門コード)
                If String.Compare(uclToOyaBumonCode.Text, uclFromOyaBumonCode.Text) < 0 Then
                    uclToOyaBumonCode.SetError()
                    UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
                    uclToOyaBumonCode.Focus()
                    Return False
                End If
            End If

            '入力なし(子部門レベル)チェック
            If txtKoBumonLevel.Text.Equals(String.Empty) Then
                ' A blank child level is rejected even when the parent level is 9, since F9 always
                ' converts it with CInt.
                txtKoBumonLevel.SetError()
                UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_InputBlank", "", "", "", "", "", "")
                txtKoBumonLevel.Focus()
                Return False
            End If

            '条件超過(子部門レベル>親部門レベルの値)
            If CType(txtOyaBumonLevel.Text, Integer) < CType(txtKoBumonLevel.Text, Integer) Then
                '子部門レベルに、親部門レベル範囲内の値が入力されているかを確認します。
                txtKoBumonLevel.SetError()
                ' Levels are compared as integers after both are known to be non-blank. Example:
                ' parent 3 with child 5 fails with Zai_Err_OyaLevelOver, and parent 3 with child 3
                ' passes.
                UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_OyaLevelOver", "", "", "", "", "", "")
                txtKoBumonLevel.Focus()
                Return False
            End If

        End If
        ' Reaching here means every check for the enabled groups passed. F9 then builds inputData
        ' from these same controls.
        Return True
    End Function
#End Region

End Class
