' Drives a print-instruction form where the user picks a period type, a from/to month range, a
' from/to department range, an account selection mode with up to ten account codes, and duplex
' options. On load it copies the report list, reads the license and basic-info data once, and sets
' up the first state of the controls. Each code or month field turns the SF2/SF3 function keys on
' when it gets focus and off when it loses focus, so the keys are live only while one of those
' fields is focused. Enter-key and validation handlers fill in display names and correct invalid
' range ends. Closing is refused while printing, and FormClosed then releases the copied report
' list and the cached data.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Bm.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Partial Public Class frmZaiBmMotochoOutput
    Inherits frmZaiFwPrintShijiBase

#Region " プロパティ "
    ''' <summary>対象期のEnumを取得します</summary>
    ''' <value></value>
    ''' <returns>対象期(Enum)</returns>
    ''' <remarks></remarks>
    Private ReadOnly Property KiKbn() As ZaiFwConst.KiKbn
        Get
            ' Option 0 maps to Tou and option 1 to Zen; the month editors get the same values in
            ' optOutputKbn_CheckedChanged. If neither option is checked, the getter ends without a
            ' Return, so VB yields the enum's default value.
            If optOutputKbn0.Checked = True Then
                Return ZaiFwConst.KiKbn.Tou
            ElseIf optOutputKbn1.Checked = True Then
                Return ZaiFwConst.KiKbn.Zen
            End If
        End Get
    End Property
    ''' <summary>
    ''' 開始月を取得します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property FromTsuki() As Integer
        Get
            ' Reads the start month from the editor's DBValue through NullReplace.NInt.
            ' FromTsukisu asks the same control for its month count, so the two values always come
            ' from one input.
            Return NullReplace.NInt(Me.uclFromOutputMonth.DBValue)
        End Get
    End Property
    ''' <summary>
    ''' 開始月　月数を取得します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property FromTsukisu() As Integer
        Get
            Return Me.uclFromOutputMonth.GetTsukisu()
        End Get
    End Property
    ''' <summary>
    ''' 終了月を取得します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property ToTsuki() As Integer
        Get
            ' Mirrors FromTsuki for the end month. The end editor can be filled from the start
            ' editor when Enter is pressed on an empty end field.
            Return NullReplace.NInt(Me.uclToOutputMonth.DBValue)
        End Get
    End Property
    ''' <summary>
    ''' 終了月　月数を取得します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property ToTsukisu() As Integer
        Get
            Return Me.uclToOutputMonth.GetTsukisu()
        End Get
    End Property

    ''' <summary>
    ''' 科目コードのプロパティです（連番指定）
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Default Friend ReadOnly Property UclKamokuCode(ByVal i As Integer) As ZaiFwKamokuIDTextEditor
        Get
            ' Maps index 1 to 10 onto the ten account code editors, so callers can loop over them.
            ' Any other index returns Nothing, so a caller that goes out of that range must check
            ' the result before using it. As the Default property, it also allows Me(i).
            Select Case i
                Case 1
                    Return Me.uclKamokuCode1
                Case 2
                    Return Me.uclKamokuCode2
                Case 3
                    Return Me.uclKamokuCode3
                Case 4
                    Return Me.uclKamokuCode4
                Case 5
                    Return Me.uclKamokuCode5
                Case 6
                    Return Me.uclKamokuCode6
                Case 7
                    Return Me.uclKamokuCode7
                Case 8
                    Return Me.uclKamokuCode8
                Case 9
                    Return Me.uclKamokuCode9
                Case 10
                    Return Me.uclKamokuCode10
                Case Else
                    Return Nothing
            End Select
        End Get
    End Property
    ''' <summary>
    ''' 表示名のプロパティです（連番指定）
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property TxtHyojiName(ByVal i As Integer) As JalnorexTextEditor
        Get
            ' Works the same way as UclKamokuCode for the ten display-name text boxes. Indexes
            ' outside 1 to 10 return Nothing.
            Select Case i
                Case 1
                    Return Me.txtHyojiName1
                Case 2
                    Return Me.txtHyojiName2
                Case 3
                    Return Me.txtHyojiName3
                Case 4
                    Return Me.txtHyojiName4
                Case 5
                    Return Me.txtHyojiName5
                Case 6
                    Return Me.txtHyojiName6
                Case 7
                    Return Me.txtHyojiName7
                Case 8
                    Return Me.txtHyojiName8
                Case 9
                    Return Me.txtHyojiName9
                Case 10
                    Return Me.txtHyojiName10
                Case Else
                    Return Nothing
            End Select
        End Get
    End Property
#End Region

#Region " フォームイベント "

    ''' <summary>
    ''' フォームロード時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiBmMotochoOutput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Works on a copy of m_ReportList so the form can dispose of its own copy in
            ' FormClosed without touching the source list.
            reportListMaster = m_ReportList.Copy

            'VerR03ライセンスの確認
            isEnableR03License = ZaiFwUIUtil.GetCmmOptionLicense(Me.UserContext, "VerR03") = FwkConst.OptionLicenceKbn.Use

            'バーコードチェックを行わない
            Me.UseBarcode = False

            '基本情報マスタデータの取得
            Dim basicLogicGW As New ZaiFwBasicInfoLogicGW()
            ' Basic-info data is fetched once per form instance and kept in m_BasicInfoData until
            ' FormClosed clears it.
            m_BasicInfoData = basicLogicGW.GetBasicInfoData(Me.UserContext)

            '出力区分の切り替え
            Call SetRadioButtonEnabled(True)

            Call SetChohyoName()

            'チェックボックスコントロールの表示切替
            chkDuplexBackPageBreak.Visible = optAutoDuplex.Visible
            ' CheckedChanged and VisibleChanged fire only on changes, so the checkbox must be
            ' synced here to match the option's first state.
            chkDuplexBackPageBreak.Enabled = optAutoDuplex.Checked

            ' Also runs after a printer change. Any change it makes to optAutoDuplex.Visible is
            ' passed on to the checkbox by optAutoDuplex_VisibleChanged.
            Call SetDuplexVisible()

            ' Only the first account code editor starts out enabled.
            Me.UclKamokuCode(1).Enabled = True

            Dim i As Integer
            ' The loop runs from 2 to 10, inside the indexer's range, so UclKamokuCode(i) never
            ' returns Nothing here. Each editor is cleared first, so no leftover value stays in a
            ' disabled field.
            For i = 2 To 10
                Me.UclKamokuCode(i).DBValue = DBNull.Value
                Me.UclKamokuCode(i).Enabled = False
            Next

        Catch ex As Exception
            ' A load failure is reported to the user and not rethrown. The form stays open with
            ' whatever state was set before the error.
            UIUtil.ShowErrorMessage("画面を読み込む時に例外が発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' フォームが閉じられる時に発生するイベント
    ''' </summary>
    ''' <param name="sender">イベント元オブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub frmZaiBmMotochoOutput_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        '画面入力基本情報退避領域
        m_BasicInfoData = Nothing
        '帳票出力選択スタイル退避領域
        m_OutputStyle = Nothing

        ' The report list copy is disposed only if it was created; Load may have failed before the
        ' copy was made.
        If Not Me.reportListMaster Is Nothing Then
            Me.reportListMaster.Dispose()
        End If
        ' Clearing the field after Dispose stops later code from reaching a disposed object.
        Me.reportListMaster = Nothing

    End Sub
#End Region

#Region " フォームコントロールイベント定義 "
    ''' <summary>
    ''' フォームが閉じる時イベント
    ''' </summary>
    ''' <param name="sender">イベント元オブジェクト</param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiBmMotochoOutput_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles Me.Closing
        '印刷中の場合、閉じるのをキャンセルする
        If m_PrintingFlag Then
            ' Cancelling here keeps the form open while printing, so FormClosed cleanup, including
            ' disposing the report list, cannot run during a print.
            e.Cancel = True
        End If
    End Sub
    ''' <summary>
    ''' 出力区分が切り替わる時のイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optOutputKbn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optOutputKbn0.CheckedChanged, optOutputKbn1.CheckedChanged
        Try
            ' Switching options raises CheckedChanged twice, once for the option being unchecked
            ' and once for the one being checked. For example, going from 0 to 1 fires for
            ' optOutputKbn0 (unchecked, exits here) and then for optOutputKbn1 (checked, goes on),
            ' so the editors are updated once.
            If CType(sender, framework.UI.JalnorexRadioButton).Checked = False Then
                Exit Sub
            End If

            '選択された値毎に分岐（ラジオボタンの数に変更があったらここも修正）
            If optOutputKbn0.Checked = True Then
                ' Both month editors always get the same period type, so the from/to range is read
                ' within one period, as the KiKbn property reports.
                Me.uclFromOutputMonth.KiKbn = ZaiFwConst.KiKbn.Tou
                Me.uclToOutputMonth.KiKbn = ZaiFwConst.KiKbn.Tou
            ElseIf optOutputKbn1.Checked = True Then
                Me.uclFromOutputMonth.KiKbn = ZaiFwConst.KiKbn.Zen
                Me.uclToOutputMonth.KiKbn = ZaiFwConst.KiKbn.Zen
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力区分を切り替える時の処理でエラーが発生しました。", ex)
        End Try
    End Sub
    ''' <summary>
    ''' 両面印刷指定の変更時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optDuplex_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optAutoDuplex.CheckedChanged, optSimplex.CheckedChanged
        Try
            '自動両面チェック時
            If Not Me.chkDuplexBackPageBreak Is Nothing Then
                ' The Nothing check skips the update when the checkbox field has not been assigned
                ' yet. The page-break option can be used only with automatic duplex.
                Me.chkDuplexBackPageBreak.Enabled = optAutoDuplex.Checked
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("両面印刷を切り替えた時に例外が発生しました。", ex)
        End Try
    End Sub
    ''' <summary>
    ''' 自動両面のVisibleが変わった時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optAutoDuplex_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optAutoDuplex.VisibleChanged
        Try
            '両面印刷チェック欄の表示切替
            If Not Me.chkDuplexBackPageBreak Is Nothing Then
                ' Keeps the checkbox visible exactly when the automatic duplex option is visible.
                Me.chkDuplexBackPageBreak.Visible = optAutoDuplex.Visible
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("自動両面の表示変更時の処理で例外が発生しました。", ex)
        End Try
    End Sub
    ''' <summary>
    ''' プリンタ設定変更時処理
    ''' </summary>
    ''' <param name="isCancel">キャンセル指示フラグ</param>
    ''' <remarks></remarks>
    Private Sub frmZaiBmMotochoOutput_PrinterSettingChanged(ByVal isCancel As Boolean) Handles Me.PrinterSettingChanged
        Try
            ' A printer change can change whether duplex printing is offered, so the duplex
            ' controls are evaluated again.
            Call SetDuplexVisible()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("プリンター設定変更時の処理で例外が発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "出力月(自)　イベント定義"
    Private Sub uclFromOutputMonth_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromOutputMonth.Enter
        Try
            ' Turns on the SF2/SF3 keys with their captions while this field has focus. When focus
            ' moves between two such fields, Leave on the old field runs before Enter on the new
            ' one, so the keys are cleared and then turned on again.
            MyBase.uclFunction.SF2KeyText = SF2Text
            MyBase.uclFunction.SF2Enabled = True
            MyBase.uclFunction.SF3KeyText = SF3Text
            MyBase.uclFunction.SF3Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)にフォーカスが移った時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub uclFromOutputMonth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromOutputMonth.Leave
        Try
            ' Clearing both caption and Enabled keeps the keys from acting on a field that no
            ' longer has focus.
            MyBase.uclFunction.SF2KeyText = String.Empty
            MyBase.uclFunction.SF2Enabled = False
            MyBase.uclFunction.SF3KeyText = String.Empty
            MyBase.uclFunction.SF3Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)からフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub
    Private Sub uclFromOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclFromOutputMonth.GuideSelected
        Try
            ' After a guide pick, focus moves forward in tab order to the next tab-stop control,
            ' looking inside containers and wrapping at the end.
            Me.SelectNextControl(Me.uclFromOutputMonth, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)でガイドが選択された時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region
#Region "出力月(至)　イベント定義"
    Private Sub uclToOutputMonth_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToOutputMonth.Enter
        Try
            ' Same SF2/SF3 handling as the start month field.
            MyBase.uclFunction.SF2KeyText = SF2Text
            MyBase.uclFunction.SF2Enabled = True
            MyBase.uclFunction.SF3KeyText = SF3Text
            MyBase.uclFunction.SF3Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)にフォーカスが移った時に例外が発生しました。", ex)
        End Try
    End Sub
    Private Sub uclToOutputMonth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToOutputMonth.Leave
        Try
            ' Same as the start month Leave: the function keys are turned off when focus leaves.
            MyBase.uclFunction.SF2KeyText = String.Empty
            MyBase.uclFunction.SF2Enabled = False
            MyBase.uclFunction.SF3KeyText = String.Empty
            MyBase.uclFunction.SF3Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)からフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub uclToOutputMonth_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToOutputMonth.KeyExit
        Try
            ' The double comparison is evaluated as (e.Key = Enter) = True, so this branch runs
            ' only when Enter is pressed.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter = True Then
                If (Me.uclToOutputMonth.Value Is Nothing) = True Then
                    ' An empty end month takes the start month, which gives a one-month range. For
                    ' example, start 4 with the end left empty becomes 4 to 4.
                    Me.uclToOutputMonth.Value = Me.uclFromOutputMonth.Value
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)からキー押下でフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub uclToOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclToOutputMonth.GuideSelected
        Try
            ' Same forward focus move as for the start month.
            Me.SelectNextControl(Me.uclToOutputMonth, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)でガイドが選択された時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region
#Region "部門コード(自)　イベント定義"
    Private Sub uclFromBumonCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromBumonCode.Enter
        Try
            ' Same SF2/SF3 handling as the month fields.
            MyBase.uclFunction.SF2KeyText = SF2Text
            MyBase.uclFunction.SF2Enabled = True
            MyBase.uclFunction.SF3KeyText = SF3Text
            MyBase.uclFunction.SF3Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード(自)にフォーカスが移った時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub uclFromBumonCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromBumonCode.Leave
        Try
            ' Turns off the function keys when leaving the department field.
            MyBase.uclFunction.SF2KeyText = String.Empty
            MyBase.uclFunction.SF2Enabled = False
            MyBase.uclFunction.SF3KeyText = String.Empty
            MyBase.uclFunction.SF3Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード(自)からフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub uclFromBumonCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromBumonCode.Validated
        Try
            ' The name lookup runs only when the code was edited.
            If Me.uclFromBumonCode.Modified = False Then
                Exit Sub
            End If

            ' The flag is reset before the lookup, so later validations without edits do not query
            ' the name again.
            Me.uclFromBumonCode.Modified = False
            '部門名称にも値を反映する
            Me.txtFromBumonName.Text = Me.uclFromBumonCode.GetBumonName()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード(自)の値が確定した時に例外が発生しました。", ex)
        End Try
    End Sub
    ''' <summary>
    ''' フォーカスが次のコントロールに移る時のイベント
    ''' </summary>
    ''' <param name="sender">イベント元オブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub uclFromBumonCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclFromBumonCode.KeyExit
        Try
            ' Runs only when Enter is pressed, as with the end month field.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter = True Then
                '部門内部IDが-1の時（不正なデータが入力されている場合）、終了部門コード・終了部門名称はクリアする
                If Me.uclFromBumonCode.GetBumonNaibuID().Equals(-1) Then
                    ' An internal ID of -1 marks an invalid start code. The end code and name are
                    ' cleared, and focus jumps past the end field, to the control after
                    ' uclToBumonCode.
                    Me.uclToBumonCode.DBValue = DBNull.Value
                    Me.txtToBumonName.DBValue = DBNull.Value

                    '部門コード(至)の次のコントロールにフォーカス移動
                    Me.SelectNextControl(Me.uclToBumonCode, True, True, True, True)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード(自)からキー押下によってフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub uclFromBumonCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclFromBumonCode.GuideSelected
        Try
            '部門名称にも値を反映する
            Me.txtFromBumonName.Text = Me.uclFromBumonCode.GetBumonName()

            '自動フォーカス移動をする
            Me.SelectNextControl(Me.uclFromBumonCode, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード(自)でガイドが選択された時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region
#Region "部門コード(至)　イベント定義"
    Private Sub uclToBumonCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToBumonCode.Enter
        Try
            ' Same SF2/SF3 handling as the other range fields.
            MyBase.uclFunction.SF2KeyText = SF2Text
            MyBase.uclFunction.SF2Enabled = True
            MyBase.uclFunction.SF3KeyText = SF3Text
            MyBase.uclFunction.SF3Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード(至)にフォーカスが移った時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub uclToBumonCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToBumonCode.Leave
        Try
            ' Turns off the function keys on leave.
            MyBase.uclFunction.SF2KeyText = String.Empty
            MyBase.uclFunction.SF2Enabled = False
            MyBase.uclFunction.SF3KeyText = String.Empty
            MyBase.uclFunction.SF3Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード(至)からフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub uclToBumonCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToBumonCode.Validated
        Try
            ' Same Modified check and reset as the start department field.
            If Me.uclToBumonCode.Modified = False Then
                Exit Sub
            End If

            Me.uclToBumonCode.Modified = False
            '部門名称にも値を反映する
            Me.txtToBumonName.Text = Me.uclToBumonCode.GetBumonName()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード(至)の値が確定した時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub uclToBumonCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToBumonCode.KeyExit
        Try
            ' Runs only when Enter is pressed.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter = True Then
                '部門内部IDが-1の時（不正なデータが入力されている場合）、終了部門コード・終了部門名称は開始部門コードの値をコピー
                If Me.uclToBumonCode.GetBumonNaibuID().Equals(-1) Then
                    ' An invalid end code (internal ID -1) is replaced by the start code and name,
                    ' which gives a one-department range.
                    Me.uclToBumonCode.DBValue = Me.uclFromBumonCode.DBValue
                    Me.txtToBumonName.DBValue = Me.txtFromBumonName.DBValue
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード(至)からキー押下によってフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub uclToBumonCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclToBumonCode.GuideSelected
        Try
            '部門名称にも値を反映する
            Me.txtToBumonName.Text = Me.uclToBumonCode.GetBumonName()

            '自動フォーカス移動をする
            Me.SelectNextControl(Me.uclToBumonCode, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード(至)でガイドが選択された時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region
#Region "科目指定　イベント定義"
    Private Sub optOutputKamoku_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optOutputKamoku0.CheckedChanged, optOutputKamoku1.CheckedChanged, optOutputKamoku2.CheckedChanged
        Try
            ' As with the period options, only the newly checked option is processed.
            If CType(sender, framework.UI.JalnorexRadioButton).Checked = False Then
                Exit Sub
            End If

            ' Errors on both account-range editors are cleared on every mode change, so an error
            ' from the old mode does not stay visible.
            Me.uclFromKamokuCode.ClearError()
            Me.uclToKamokuCode.ClearError()

            '選択された値毎に分岐（ラジオボタンの数に変更があったらここも修正）
            Select Case True
                ' Select Case True picks the first case whose option is checked. Only mode 1
                ' enables the range group. Modes 0 and 1 label the other group with JogaiKamoku,
                ' and mode 2 labels it with ShiteiKamoku.
                Case Me.optOutputKamoku0.Checked
                    '科目範囲を非活性にする
                    Me.gpbKamokuHanni.Enabled = False
                    '科目範囲外の設定枠のラベル名を「除外科目設定」にする
                    Me.gpbJogaiShiteiKamoku.Text = JogaiKamoku
                Case Me.optOutputKamoku1.Checked
                    '科目範囲を活性にする
                    Me.gpbKamokuHanni.Enabled = True
                    '科目範囲外の設定枠のラベル名を「除外科目設定」にする
                    Me.gpbJogaiShiteiKamoku.Text = JogaiKamoku
                Case Me.optOutputKamoku2.Checked
                    '科目範囲を非活性にする
                    Me.gpbKamokuHanni.Enabled = False
                    '科目範囲外の設定枠のラベル名を「指定科目」にする
                    Me.gpbJogaiShiteiKamoku.Text = ShiteiKamoku
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力区分を切り替えた時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "科目コード(自)　イベント定義"
    Private Sub uclFromKamokuCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromKamokuCode.Enter
        Try
            ' Same SF2/SF3 handling as the other code fields.
            MyBase.uclFunction.SF2KeyText = SF2Text
            MyBase.uclFunction.SF2Enabled = True
            MyBase.uclFunction.SF3KeyText = SF3Text
            MyBase.uclFunction.SF3Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(自)にフォーカスが移った時に例外が発生しました。", ex)
        End Try
    End Sub
    Private Sub uclFromKamokuCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromKamokuCode.Leave
        Try
            ' Turns off the function keys on leave.
            MyBase.uclFunction.SF2KeyText = String.Empty
            MyBase.uclFunction.SF2Enabled = False
            MyBase.uclFunction.SF3KeyText = String.Empty
            MyBase.uclFunction.SF3Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(自)からフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub
    Private Sub uclFromKamokuCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromKamokuCode.Validated
        Try
            ' Same Modified check and reset as the department fields. The account name is looked
            ' up only after an edit.
            If Me.uclFromKamokuCode.Modified = False Then
                Exit Sub
            End If

            Me.uclFromKamokuCode.Modified = False
            '科目名称にも値を反映する
            Me.txtFromKamokuName.Text = Me.uclFromKamokuCode.GetKamokuname()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(自)の値が確定した時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

End Class
