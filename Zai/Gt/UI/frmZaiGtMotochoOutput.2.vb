' Handles loading, closing and input events for a print-settings form built on
' frmZaiFwPrintShijiBase. On load it copies the report list, reads the VerR03 option license and
' the basic info, and sets up the radio buttons and duplex controls. It then takes the two inner
' editors of uclShoriKamokuHojoCode, calls InitForm, and last of all starts GetZandakaData on a
' background thread. The radio-button handlers keep dependent controls enabled or visible in step,
' focus handlers switch the SF2 and SF3 function keys on and off, and KeyExit handlers copy a From
' value into an empty To field. Closing is refused while m_PrintingFlag is set, and Closed
' disposes the data objects the form holds.
Imports Jalnorex.Ixvorio.Zai
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports GrapeCity.Win.Input
Imports System.ComponentModel

Partial Public Class frmZaiGtMotochoOutput
    Inherits frmZaiFwPrintShijiBase

#Region "帳票画面変数"

    ''' <summary>
    ''' 期首残高情報
    ''' </summary>
    ''' <remarks></remarks>
    Private Property TokiZandaka() As CZaiKamokuZandakaData
        Get
            ' Plain pass-through to m_TokiZandaka; the Closed handler disposes the field directly,
            ' so any object stored through this property is released when the form closes.
            Return m_TokiZandaka
        End Get
        Set(ByVal value As CZaiKamokuZandakaData)
            ' Assigning only replaces the reference; the previous object is not disposed here,
            ' only the final one is disposed in the Closed handler.
            m_TokiZandaka = value
        End Set
    End Property

    ''' <summary>
    ''' 翌期首残高情報
    ''' </summary>
    ''' <remarks></remarks>
    Private Property YokukiZandaka() As CZaiKamokuZandakaData
        Get
            ' Pass-through to m_YokukiZandaka, which the Closed handler disposes and sets to
            ' Nothing.
            Return m_YokukiZandaka
        End Get
        Set(ByVal value As CZaiKamokuZandakaData)
            ' Replaces the reference without disposing whatever was stored before.
            m_YokukiZandaka = value
        End Set
    End Property

    ''' <summary>
    ''' 補助期首残高情報
    ''' </summary>
    ''' <remarks></remarks>
    Private Property TokiHojoZandaka() As CZaiKamokuZandakaData
        Get
            ' Pass-through to m_TokiHojoZandaka; like the other balance fields it is released only
            ' in the Closed handler.
            Return m_TokiHojoZandaka
        End Get
        Set(ByVal value As CZaiKamokuZandakaData)
            ' Replaces the reference without disposing the earlier value.
            m_TokiHojoZandaka = value
        End Set
    End Property

    ''' <summary>
    ''' 翌期首残高情報
    ''' </summary>
    ''' <remarks></remarks>
    Private Property YokukiHojoZandaka() As CZaiKamokuZandakaData
        Get
            ' Pass-through to m_YokukiHojoZandaka, disposed in the Closed handler.
            Return m_YokukiHojoZandaka
        End Get
        Set(ByVal value As CZaiKamokuZandakaData)
            ' Replaces the reference without disposing the earlier value.
            m_YokukiHojoZandaka = value
        End Set
    End Property


    ''' <summary>
    ''' Wraps m_SearchMotochoShijiData; unlike the four balance fields, the Closed handler only sets
    ''' this field to Nothing and never calls Dispose on it.
    ''' </summary>
    Private Property SearchMotochoShijiData As ZaiGtSearchMotochoShijiHolder
        Get
            Return m_SearchMotochoShijiData
        End Get
        Set(ByVal value As ZaiGtSearchMotochoShijiHolder)
            m_SearchMotochoShijiData = value
        End Set
    End Property

#End Region

#Region "帳票画面プロパティ"

    ''' <summary>
    ''' 出力区分を取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property KiKbn() As ZaiFwConst.KiKbn
        Get
            ' Maps the two output-kind radio buttons to a KiKbn value; optOutputKbn0 is tested
            ' first, so it decides the result if both report Checked.
            If optOutputKbn0.Checked Then
                Return ZaiFwConst.KiKbn.Toki
            ElseIf optOutputKbn1.Checked Then
                Return ZaiFwConst.KiKbn.Yokuki
            End If
            ' Reached only when neither button is checked; the literal 0 becomes the KiKbn enum's
            ' zero value rather than an explicit Toki or Yokuki choice.
            Return 0
        End Get
    End Property

    ''' <summary>
    ''' 期首
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property FromTsuki() As Integer
        Get
            ' The month comes from DBValue through NullReplace.NInt, so callers always receive an
            ' Integer even when the control holds DBNull.
            Return NullReplace.NInt(uclFromOutputMonth.DBValue)
        End Get
    End Property

    ''' <summary>
    ''' 期首月数
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property FromTsukisu() As Integer
        Get
            ' Unlike FromTsuki, this value is not read from DBValue but from the control's own
            ' GetTsukisu method.
            Return uclFromOutputMonth.GetTsukisu
        End Get
    End Property

    ''' <summary>
    ''' 期末
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property ToTsuki() As Integer
        Get
            ' Same conversion as FromTsuki, applied to the To month control.
            Return NullReplace.NInt(uclToOutputMonth.DBValue)
        End Get
    End Property

    ''' <summary>
    ''' 期末月数
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property ToTsukisu() As Integer
        Get
            ' Taken from the To month control's GetTsukisu, mirroring FromTsukisu.
            Return uclToOutputMonth.GetTsukisu
        End Get
    End Property

    ''' <summary>
    ''' 科目コード
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property UclKamokuCode(ByVal i As Integer) As ZaiFwKamokuIDTextEditor
        Get
            ' Lets callers loop over the ten kamoku code editors by index; only 1 to 10 map to a
            ' control, and any other index, such as 0 or 11, yields Nothing, which a caller would
            ' dereference as a null.
            Select Case i
                Case 1
                    Return uclKamokuCode1
                Case 2
                    Return uclKamokuCode2
                Case 3
                    Return uclKamokuCode3
                Case 4
                    Return uclKamokuCode4
                Case 5
                    Return uclKamokuCode5
                Case 6
                    Return uclKamokuCode6
                Case 7
                    Return uclKamokuCode7
                Case 8
                    Return uclKamokuCode8
                Case 9
                    Return uclKamokuCode9
                Case 10
                    Return uclKamokuCode10
                Case Else
                    Return Nothing
            End Select
        End Get
    End Property

    ''' <summary>
    ''' 表示名
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property TxtHyojiName(ByVal i As Integer) As JalnorexTextEditor
        Get
            ' Indexed the same way as UclKamokuCode, so index 3 returns txtHyojiName3, which sits
            ' alongside uclKamokuCode3; indices outside 1 to 10 return Nothing.
            Select Case i
                Case 1
                    Return txtHyojiName1
                Case 2
                    Return txtHyojiName2
                Case 3
                    Return txtHyojiName3
                Case 4
                    Return txtHyojiName4
                Case 5
                    Return txtHyojiName5
                Case 6
                    Return txtHyojiName6
                Case 7
                    Return txtHyojiName7
                Case 8
                    Return txtHyojiName8
                Case 9
                    Return txtHyojiName9
                Case 10
                    Return txtHyojiName10
                Case Else
                    Return Nothing
            End Select
        End Get
    End Property

    ''' <summary>
    ''' 部門管理の使用区分を表すプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property UseBumonKbn() As Boolean
        Get
            ' Reads the first row of M_ZaiBasicInfo, so it works only between the Load handler
            ' filling m_BasicInfoData and the Closed handler setting it to Nothing, and it assumes
            ' that table has at least one row.
            Return m_BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn
        End Get
    End Property

#End Region

#Region "フォームイベント"

    ''' <summary>
    ''' フォームロード時処理
    ''' </summary>
    Private Sub frmZaiGtMotochoOutput_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' One Try covers the whole load; any failure shows the message and skips every later step,
        ' including InitForm and starting the background thread.
        Try
            ' reportListMaster keeps a copy of m_ReportList; the Closed handler disposes this
            ' copy.
            reportListMaster = m_ReportList.Copy()

            ' isEnableR03License is True only when the "VerR03" option license is reported as Use;
            ' any other license state leaves it False.
            isEnableR03License = ZaiFwUIUtil.GetCmmOptionLicense(Me.UserContext, "VerR03") = FwkConst.OptionLicenceKbn.Use

            ' Basic info is fetched before InitForm and before the background thread starts, so
            ' both run with m_BasicInfoData already set.
            m_BasicInfoData = New Zai.Fw.UI.ServiceGateway.ZaiFwBasicInfoLogicGW().GetBasicInfoData(Me.UserContext)

            SetRadioButtonEnabled(True)
            SetChohyoName()

            ' The back-page-break checkbox copies optAutoDuplex: it is shown only while that
            ' option is shown and enabled only while it is checked; optAutoDuplex_VisibleChanged
            ' and optDuplex_CheckedChanged keep this true afterwards.
            chkDuplexBackPageBreak.Visible = optAutoDuplex.Visible
            chkDuplexBackPageBreak.Enabled = optAutoDuplex.Checked
            ' The same call is made again whenever printer settings change.
            SetDuplexVisible()

            '処理科目補助の中の科目・補助コード
            uclShoriKamokuCode = DirectCast(uclShoriKamokuHojoCode.Controls(1), ZaiFwKamokuIDTextEditor)
            ' Child index 1 is cast as the kamoku editor and index 0 as the hojo editor; if the
            ' composite control's children differ in order or type, DirectCast throws and the
            ' Catch reports a load error.
            uclShoriHojoCode = DirectCast(uclShoriKamokuHojoCode.Controls(0), ZaiFwHojoIDTextEditor)

            ' Called after the inner editors are assigned, so InitForm can use uclShoriKamokuCode
            ' and uclShoriHojoCode.
            InitForm()

            '期首残高は SetKaishiZandaka が待ち合わせる
            thread = New System.Threading.Thread(AddressOf GetZandakaData)
            ' Started as the last step, so GetZandakaData runs on a worker thread while the form
            ' is already usable; the Thread object is kept in the thread field.
            thread.Start()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を読み込む時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' フォームクローズイベント処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiGtMotochoOutput_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Closed
        '変数の破棄
        If Not m_komonsakiInfoData Is Nothing Then
            ' Each held object is disposed and its field set to Nothing; the Nothing checks let
            ' this handler run even when Load stopped before filling some fields.
            m_komonsakiInfoData.Dispose()
            m_komonsakiInfoData = Nothing
        End If
        If Not m_BasicInfoData Is Nothing Then
            m_BasicInfoData.Dispose()
            m_BasicInfoData = Nothing
        End If
        If Not m_InputKbnNameData Is Nothing Then
            m_InputKbnNameData.Dispose()
            m_InputKbnNameData = Nothing
        End If
        If Not m_KazeiKbnData Is Nothing Then
            m_KazeiKbnData.Dispose()
            m_KazeiKbnData = Nothing
        End If
        If Not m_ZeiritsuData Is Nothing Then
            m_ZeiritsuData.Dispose()
            m_ZeiritsuData = Nothing
        End If
        If Not m_OutputStyle Is Nothing Then
            m_OutputStyle.Dispose()
            m_OutputStyle = Nothing
        End If
        ' The four balance fields behind TokiZandaka, YokukiZandaka, TokiHojoZandaka and
        ' YokukiHojoZandaka are released in the same way.
        If Not m_TokiZandaka Is Nothing Then
            m_TokiZandaka.Dispose()
            m_TokiZandaka = Nothing
        End If
        If Not m_YokukiZandaka Is Nothing Then
            m_YokukiZandaka.Dispose()
            m_YokukiZandaka = Nothing
        End If
        If Not m_TokiHojoZandaka Is Nothing Then
            m_TokiHojoZandaka.Dispose()
            m_TokiHojoZandaka = Nothing
        End If
        If Not m_YokukiHojoZandaka Is Nothing Then
            m_YokukiHojoZandaka.Dispose()
            m_YokukiHojoZandaka = Nothing
        End If
        ' The search holder is only dropped, not disposed.
        m_SearchMotochoShijiData = Nothing
        ' Only the copy made in Load is disposed here; m_ReportList itself is not touched by this
        ' handler.
        If Not reportListMaster Is Nothing Then
            reportListMaster.Dispose()
            reportListMaster = Nothing
        End If
    End Sub

    ''' <summary>
    ''' 画面クロージング処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiGtMotochoOutput_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles Me.Closing
        ' While m_PrintingFlag is True the close is cancelled, so Closed and its disposal of the
        ' form's data cannot run during printing.
        If Me.m_PrintingFlag Then
            e.Cancel = True
        End If
    End Sub

#End Region

#Region "入力チェック"


    ''' <summary>
    ''' CSV 出力操作時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optCSV_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optCSV.CheckedChanged
        Try
            ' The cast assumes a JalnorexRadioButton sender; optCSV is the only control wired to
            ' this handler.
            If DirectCast(sender, JalnorexRadioButton).Checked Then

                ' Choosing CSV disables every paper-related option: simplex and duplex, the
                ' back-page break, the page layout options and both optGokeiTenki options.
                Me.optSimplex.Enabled = False
                Me.optAutoDuplex.Enabled = False
                Me.chkDuplexBackPageBreak.Enabled = False

                '印刷方向、印刷形式、合計欄天気のコントロールを非活性にする
                Me.optSinglePage.Enabled = False
                Me.optMultiPage.Enabled = False
                Me.optGokeiTenki0.Enabled = False
                Me.optGokeiTenki1.Enabled = False

            ElseIf Not optMotochoKino1.Checked Then
                '合計欄天気を操作可能にする
                optGokeiTenki0.Enabled = True
                optGokeiTenki1.Enabled = True
            End If
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("CSV出力を選択時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力区分切替時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optOutputKbn_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) _
    Handles optOutputKbn0.CheckedChanged, optOutputKbn1.CheckedChanged
        Try
            '選択されていない時は処理を抜ける
            If Not DirectCast(sender, JalnorexRadioButton).Checked Then Exit Sub
            ' The From and To month controls always receive the same KiKbn, so the range never
            ' mixes the two kinds.
            If optOutputKbn0.Checked Then
                Me.uclFromOutputMonth.KiKbn = ZaiFwConst.KiKbn.Toki
                Me.uclToOutputMonth.KiKbn = ZaiFwConst.KiKbn.Toki
            ElseIf optOutputKbn1.Checked Then
                Me.uclFromOutputMonth.KiKbn = ZaiFwConst.KiKbn.Yokuki
                Me.uclToOutputMonth.KiKbn = ZaiFwConst.KiKbn.Yokuki
            End If
            '出力月の期と月数のラベル表示を切り替えるメソッドをコール
            ReSetFromMonthDay()
            ReSetToMonthDay()

        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("出力区分を切り替える時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 元帳機能切替時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optMotochoKino_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) _
    Handles optMotochoKino1.CheckedChanged, optMotochoKino0.CheckedChanged
        Try
            '選択されていない時は処理を抜ける
            If Not DirectCast(sender, JalnorexRadioButton).Checked Then Exit Sub
            ' Option 0 shows pnlMotocho, hides pnlKensakuMotocho and enables gpbKamokuIndex; the
            ' optGokeiTenki options follow optCSV, using the same rule as optCSV_CheckedChanged.
            If optMotochoKino0.Checked Then
                pnlMotocho.Visible = True
                pnlKensakuMotocho.Visible = False
                gpbKamokuIndex.Enabled = True
                If optCSV.Checked Then
                    Me.optGokeiTenki0.Enabled = False
                    Me.optGokeiTenki1.Enabled = False
                Else
                    optGokeiTenki0.Enabled = True
                    optGokeiTenki1.Enabled = True
                End If
            ElseIf optMotochoKino1.Checked Then
                pnlMotocho.Visible = False
                pnlKensakuMotocho.Visible = True
                gpbKamokuIndex.Enabled = False
                optGokeiTenki0.Enabled = False
                optGokeiTenki1.Enabled = False
            End If

        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("元帳機能を切り替える時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' 出力区分切替時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optOutputKamoku_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) _
    Handles optOutputKamoku0.CheckedChanged, optOutputKamoku1.CheckedChanged, optOutputKamoku2.CheckedChanged
        Try
            '選択されていない時は処理を抜ける
            If Not DirectCast(sender, JalnorexRadioButton).Checked Then Exit Sub

            '科目コードのエラーをクリア
            Me.uclFromKamokuCode.ClearError()
            Me.uclToKamokuCode.ClearError()
            Me.txtFromPage.ClearError()
            Me.txtToPage.ClearError()

            '全科目ラジオボタン処理
            If optOutputKamoku0.Checked Then
                ' Of the three options, only optOutputKamoku1 enables gpbKamokuPageShitei.
                gpbKamokuPageShitei.Enabled = False
                Me.gpbJogaiShiteiKamoku.Text = JogaiKamoku
                '連続指定ラジオボタン処理
            ElseIf optOutputKamoku1.Checked Then
                gpbKamokuPageShitei.Enabled = True

                Me.gpbJogaiShiteiKamoku.Text = JogaiKamoku
                '個別指定ラジオボタン処理
            ElseIf optOutputKamoku2.Checked Then
                gpbKamokuPageShitei.Enabled = False
                ' Option 2 relabels the group with ShiteiKamoku; options 0 and 1 set JogaiKamoku.
                Me.gpbJogaiShiteiKamoku.Text = ShiteiKamoku
            End If
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("出力区分を切り替えた時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 自動両面印刷の背面の切り替え時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optDuplex_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) _
    Handles optAutoDuplex.CheckedChanged, optSimplex.CheckedChanged
        Try
            ' "Is Nothing = False" is a not-Nothing test; it keeps the handler from touching the
            ' checkbox if the event fires before the checkbox exists.
            If Me.chkDuplexBackPageBreak Is Nothing = False Then
                ' The back-page break is usable only with auto duplex, so selecting simplex
                ' disables it.
                Me.chkDuplexBackPageBreak.Enabled = Me.optAutoDuplex.Checked
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("両面印刷を切り替えた時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 自動両面印刷の背面の切り替え時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optAutoDuplex_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optAutoDuplex.VisibleChanged
        Try
            ' Same not-Nothing guard as in optDuplex_CheckedChanged.
            If Me.chkDuplexBackPageBreak Is Nothing = False Then
                ' Keeps the checkbox's visibility equal to optAutoDuplex's, as the Load handler
                ' first set it.
                Me.chkDuplexBackPageBreak.Visible = Me.optAutoDuplex.Visible
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("自動両面の表示変更時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' プリンター設定変更時の処理
    ''' </summary>
    ''' <param name="isCancel"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiGtMotochoOutput_PrinterSettingChanged(ByVal isCancel As Boolean) Handles Me.PrinterSettingChanged
        Try
            ' Re-applies duplex visibility after any printer setting change, the same call the
            ' Load handler makes.
            Call Me.SetDuplexVisible()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("プリンター設定変更時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "コントロールイベント"

    ''' <summary>
    ''' 科目コード(自)にフォーカスが移った時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromKamokuCode_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles uclFromKamokuCode.Enter
        ' Entering the From code turns on SF2 and SF3 with SF2Text and SF3Text; the matching Leave
        ' handler blanks and disables them, so the keys are active only while such a field has
        ' focus.
        Try
            ' ファンクション制御
            Me.uclFunction.SF2KeyText = SF2Text
            Me.uclFunction.SF2Enabled = True
            Me.uclFunction.SF3KeyText = SF3Text
            Me.uclFunction.SF3Enabled = True

        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("科目コード(自)にフォーカスが移った時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コード(自)からフォーカスが移る時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromKamokuCode_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles uclFromKamokuCode.Leave
        Try
            ' ファンクション制御
            Me.uclFunction.SF2KeyText = String.Empty
            Me.uclFunction.SF2Enabled = False
            Me.uclFunction.SF3KeyText = String.Empty
            Me.uclFunction.SF3Enabled = False

        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("科目コード(自)からフォーカスが移る時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コード(自)でガイドが選択された時の処理
    ''' </summary>
    ''' <param name="selectData"></param>
    ''' <remarks></remarks>
    Private Sub uclFromKamokuCode_GuideSelected(ByVal selectData As System.Data.DataSet) Handles uclFromKamokuCode.GuideSelected
        Try
            ' 次項目移行処理を実行
            Me.SelectNextControl(Me.uclFromKamokuCode, True, True, True, True)

        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("科目コード(自)でガイドが選択された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コード(至)にフォーカスが移った時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToKamokuCode_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles uclToKamokuCode.Enter
        ' Same SF2/SF3 activation as for the From code.
        Try
            ' ファンクション制御
            Me.uclFunction.SF2KeyText = SF2Text
            Me.uclFunction.SF2Enabled = True
            Me.uclFunction.SF3KeyText = SF3Text
            Me.uclFunction.SF3Enabled = True

        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("科目コード(至)にフォーカスが移った時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コード(至)からフォーカスが移る時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToKamokuCode_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles uclToKamokuCode.Leave
        ' Mirrors uclFromKamokuCode_Leave.
        Try
            ' ファンクション制御
            Me.uclFunction.SF2KeyText = String.Empty
            Me.uclFunction.SF2Enabled = False
            Me.uclFunction.SF3KeyText = String.Empty
            Me.uclFunction.SF3Enabled = False

        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("科目コード(至)からフォーカスが移る時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コード(至)からキー押下でフォーカスが外れる時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToKamokuCode_KeyExit(ByVal sender As Object, ByVal e As KeyExitEventArgs) Handles uclToKamokuCode.KeyExit
        Try
            ' Pressing the next key on an empty To code copies the From code, so entering one code
            ' gives a one-code range: From 100 with To blank becomes 100 to 100.
            If e.Key = ExitKeys.Next AndAlso uclToKamokuCode.DBValue Is DBNull.Value Then
                uclToKamokuCode.DBValue = uclFromKamokuCode.DBValue
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(至)からキー押下でフォーカスが外れる時の処理", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コード(至)でガイドが選択された時の処理
    ''' </summary>
    ''' <param name="selectData"></param>
    ''' <remarks></remarks>
    Private Sub uclToKamokuCode_GuideSelected(ByVal selectData As System.Data.DataSet) Handles uclToKamokuCode.GuideSelected
        ' Same forward move as after a guide pick on the From code.
        Try
            ' 次項目移行処理を実行
            Me.SelectNextControl(Me.uclToKamokuCode, True, True, True, True)

        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("科目コード(至)でガイドが選択された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ページ(自)からキー押下でフォーカスが外れる時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtFromPage_KeyExit(ByVal sender As Object, ByVal e As KeyExitEventArgs) Handles txtFromPage.KeyExit
        Try
            ' Leaving an empty From page with the next key clears the To page, so that exit cannot
            ' leave a To page without a From page.
            If e.Key = ExitKeys.Next AndAlso txtFromPage.Value Is Nothing Then
                txtToPage.Clear()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ページ(自)からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ページ(至)からキー押下でフォーカスが外れる時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtToPage_KeyExit(ByVal sender As Object, ByVal e As KeyExitEventArgs) Handles txtToPage.KeyExit
        Try
            If e.Key = ExitKeys.Next AndAlso txtToPage.Value Is Nothing Then
                ' An empty To page left with the next key takes the From page: From 3 with To
                ' blank becomes 3 to 3.
                txtToPage.DBValue = txtFromPage.DBValue
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ページ(至)からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月(自)にフォーカスが移った時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromOutputMonth_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles uclFromOutputMonth.Enter
        ' Same SF2/SF3 activation as for the kamoku code fields.
        Try
            ' ファンクション制御
            Me.uclFunction.SF2KeyText = SF2Text
            Me.uclFunction.SF2Enabled = True
            Me.uclFunction.SF3KeyText = SF3Text
            Me.uclFunction.SF3Enabled = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)にフォーカスが移った時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月(自)からフォーカスが移る時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromOutputMonth_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles uclFromOutputMonth.Leave
        ' Mirrors the other Leave handlers, turning SF2 and SF3 off.
        Try
            ' ファンクション制御
            Me.uclFunction.SF2KeyText = String.Empty
            Me.uclFunction.SF2Enabled = False
            Me.uclFunction.SF3KeyText = String.Empty
            Me.uclFunction.SF3Enabled = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月(自)の値が確定された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromOutputMonth_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromOutputMonth.Validated
        Try
            ' Month labels are recomputed only after an edit; Modified is reset first, so a later
            ' Validated with no new edit skips the work.
            If Not Me.uclFromOutputMonth.Modified Then
                Exit Sub
            End If
            Me.uclFromOutputMonth.Modified = False
            ReSetFromMonthDay()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)の値が確定された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月(自)でガイドが選択された時の処理
    ''' </summary>
    ''' <param name="selectData"></param>
    ''' <remarks></remarks>
    Private Sub uclFromOutputMonth_GuideSelected(ByVal selectData As System.Data.DataSet) Handles uclFromOutputMonth.GuideSelected
        Try
            ' A guide pick recomputes the labels at once, without checking Modified, before focus
            ' moves on.
            ReSetFromMonthDay()

            ' 次項目移行処理を実行
            Me.SelectNextControl(Me.uclFromOutputMonth, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)でガイドが選択された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月(至)にフォーカスが移った時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToOutputMonth_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles uclToOutputMonth.Enter
        ' Same SF2/SF3 activation as for the From month.
        Try
            ' ファンクション制御
            Me.uclFunction.SF2KeyText = SF2Text
            Me.uclFunction.SF2Enabled = True
            Me.uclFunction.SF3KeyText = SF3Text
            Me.uclFunction.SF3Enabled = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)にフォーカスが移った時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月(至)からフォーカスが外れる時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToOutputMonth_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles uclToOutputMonth.Leave
        ' Turns SF2 and SF3 off again, as the other Leave handlers do.
        Try
            ' ファンクション制御
            Me.uclFunction.SF2KeyText = String.Empty
            Me.uclFunction.SF2Enabled = False
            Me.uclFunction.SF3KeyText = String.Empty
            Me.uclFunction.SF3Enabled = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月(至)の値が確定された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToOutputMonth_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles uclToOutputMonth.Validated
        Try
            ' Same Modified gate as the From month's Validated handler.
            If Not Me.uclToOutputMonth.Modified Then
                Exit Sub
            End If
            Me.uclToOutputMonth.Modified = False
            ReSetToMonthDay()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)の値が確定された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月(至)からキー押下でフォーカスが外れる時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToOutputMonth_KeyExit(ByVal sender As Object, ByVal e As KeyExitEventArgs) Handles uclToOutputMonth.KeyExit
        Try
            ' An empty To month left with the next key takes the From month's Value and recomputes
            ' its labels at once: From month 4 with To blank becomes 4 to 4.
            If e.Key = ExitKeys.Next AndAlso uclToOutputMonth.Value Is Nothing Then
                Me.uclToOutputMonth.Value = uclFromOutputMonth.Value
                ReSetToMonthDay()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月(至)でガイドが選択された時の処理
    ''' </summary>
    ''' <param name="selectData"></param>
    ''' <remarks></remarks>
    Private Sub uclToOutputMonth_GuideSelected(ByVal selectData As System.Data.DataSet) Handles uclToOutputMonth.GuideSelected
        Try
            ' Recomputes the To month labels before moving focus, just as the From month's guide
            ' handler does.
            ReSetToMonthDay()

            ' 次項目移行処理を実行
            Me.SelectNextControl(Me.uclToOutputMonth, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)でガイドが選択された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 処理科目補助コードにフォーカスが移った時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclShoriKamokuHojoCode_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles uclShoriKamokuHojoCode.Enter
        ' The Enter event of the composite kamoku/hojo control covers both inner editors, so SF2
        ' and SF3 turn on whichever inner editor gets focus.
        Try
            ' ファンクション制御
            Me.uclFunction.SF2KeyText = SF2Text
            Me.uclFunction.SF2Enabled = True
            Me.uclFunction.SF3KeyText = SF3Text
            Me.uclFunction.SF3Enabled = True

        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("処理科目補助コードにフォーカスが移った時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub


#End Region

End Class
