' Runs the import of journal data from a delimited file into the accounting system's slip tables.
' Load takes an exclusion lock, gets the file path from the caller's holder or from a picker
' dialog, and reads the file. After the user confirms, it stages the rows and either keeps the
' rows with errors for an error listing or fills per-month counts in the left guide. F10 checks
' locks, then writes the data, deletes the used files and releases the month lock. Closing
' releases the exclusion taken in Load.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Framework.Library.CSV
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

'************************************************************************************************
'* クラスの説明
'*             仕訳データ取込を行う画面クラスです。
'************************************************************************************************
Partial Public Class frmZaiSpShiwakeDataImport
    Inherits frmZaiFwFormBase

#Region " Windows フォーム デザイナで生成されたコード "

    'メモ: 以下のプロシージャは、Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblTorikomiTargetDenpyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShiwakeDataImportMessage = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbDataShoriHoho = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optDataShoriHoho0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optDataShoriHoho1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.lblZaimuDenpyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclTorikomiTargetDenpyo = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwInnerShiwakeGuide()
        Me.ucZaimuDenpyo = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwInnerShiwakeGuide()
        CType(Me.gpbDataShoriHoho, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbDataShoriHoho.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "開始"
        Me.uclBaseFunction.Name = "uclBaseFunction"
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.DockPadding.All = 1
        Me.uclBaseFixGuide.FixGuideString = ""
        Me.uclBaseFixGuide.Location = New System.Drawing.Point(0, 561)
        Me.uclBaseFixGuide.Name = "uclBaseFixGuide"
        Me.uclBaseFixGuide.Size = New System.Drawing.Size(1016, 75)
        Me.uclBaseFixGuide.TabIndex = 3
        Me.uclBaseFixGuide.TabStop = False
        Me.uclBaseFixGuide.UseConfirmArea = False
        '
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.Name = "staBaseStatusBar"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.Name = "btnBaseAffirmation"
        Me.btnBaseAffirmation.Visible = False
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        Me.uclBaseHeader.Name = "uclBaseHeader"
        '
        'lblTorikomiTargetDenpyo
        '
        Me.lblTorikomiTargetDenpyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTorikomiTargetDenpyo.JustifyFull = True
        Me.lblTorikomiTargetDenpyo.Location = New System.Drawing.Point(16, 48)
        Me.lblTorikomiTargetDenpyo.Name = "lblTorikomiTargetDenpyo"
        Me.lblTorikomiTargetDenpyo.Size = New System.Drawing.Size(104, 20)
        Me.lblTorikomiTargetDenpyo.TabIndex = 61
        Me.lblTorikomiTargetDenpyo.Text = "編集仕訳データ"
        '
        'lblShiwakeDataImportMessage
        '
        Me.lblShiwakeDataImportMessage.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiwakeDataImportMessage.Location = New System.Drawing.Point(288, 104)
        Me.lblShiwakeDataImportMessage.Name = "lblShiwakeDataImportMessage"
        Me.lblShiwakeDataImportMessage.Size = New System.Drawing.Size(224, 32)
        Me.lblShiwakeDataImportMessage.TabIndex = 63
        Me.lblShiwakeDataImportMessage.Text = "編集仕訳データを財務会計システム側のデータに取り込みます"
        '
        'gpbDataShoriHoho
        '
        Me.gpbDataShoriHoho.Controls.Add(Me.optDataShoriHoho0)
        Me.gpbDataShoriHoho.Controls.Add(Me.optDataShoriHoho1)
        Me.gpbDataShoriHoho.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbDataShoriHoho.HeaderAppearance = appearance1
        Me.gpbDataShoriHoho.Location = New System.Drawing.Point(288, 152)
        Me.gpbDataShoriHoho.Name = "gpbDataShoriHoho"
        Me.gpbDataShoriHoho.Size = New System.Drawing.Size(224, 72)
        Me.gpbDataShoriHoho.SupportThemes = False
        Me.gpbDataShoriHoho.TabIndex = 0
        Me.gpbDataShoriHoho.Text = "データ処理方法"
        '
        'optDataShoriHoho0
        '
        Me.optDataShoriHoho0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optDataShoriHoho0.Location = New System.Drawing.Point(24, 32)
        Me.optDataShoriHoho0.Name = "optDataShoriHoho0"
        Me.optDataShoriHoho0.Size = New System.Drawing.Size(88, 24)
        Me.optDataShoriHoho0.TabIndex = 0
        Me.optDataShoriHoho0.Text = "新規取込"
        '
        'optDataShoriHoho1
        '
        Me.optDataShoriHoho1.Checked = True
        Me.optDataShoriHoho1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optDataShoriHoho1.Location = New System.Drawing.Point(120, 32)
        Me.optDataShoriHoho1.Name = "optDataShoriHoho1"
        Me.optDataShoriHoho1.Size = New System.Drawing.Size(88, 24)
        Me.optDataShoriHoho1.TabIndex = 1
        Me.optDataShoriHoho1.TabStop = True
        Me.optDataShoriHoho1.Text = "追加取込"
        '
        'lblZaimuDenpyo
        '
        Me.lblZaimuDenpyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZaimuDenpyo.JustifyFull = True
        Me.lblZaimuDenpyo.Location = New System.Drawing.Point(528, 48)
        Me.lblZaimuDenpyo.Name = "lblZaimuDenpyo"
        Me.lblZaimuDenpyo.Size = New System.Drawing.Size(208, 20)
        Me.lblZaimuDenpyo.TabIndex = 65
        Me.lblZaimuDenpyo.Text = "財務会計システム側仕訳伝票"
        '
        'uclTorikomiTargetDenpyo
        '
        Me.uclTorikomiTargetDenpyo.GuideData = Nothing
        Me.uclTorikomiTargetDenpyo.Location = New System.Drawing.Point(16, 72)
        Me.uclTorikomiTargetDenpyo.Name = "uclTorikomiTargetDenpyo"
        Me.uclTorikomiTargetDenpyo.ShiwakeStartCheck = True
        Me.uclTorikomiTargetDenpyo.ShowDeleteCount = True
        Me.uclTorikomiTargetDenpyo.ShowYokki = True
        Me.uclTorikomiTargetDenpyo.Size = New System.Drawing.Size(260, 338)
        Me.uclTorikomiTargetDenpyo.TabIndex = 0
        Me.uclTorikomiTargetDenpyo.TabStop = False
        '
        'ucZaimuDenpyo
        '
        Me.ucZaimuDenpyo.GuideData = Nothing
        Me.ucZaimuDenpyo.Location = New System.Drawing.Point(528, 72)
        Me.ucZaimuDenpyo.Name = "ucZaimuDenpyo"
        Me.ucZaimuDenpyo.ShiwakeStartCheck = True
        Me.ucZaimuDenpyo.ShowDeleteCount = True
        Me.ucZaimuDenpyo.ShowYokki = True
        Me.ucZaimuDenpyo.Size = New System.Drawing.Size(260, 338)
        Me.ucZaimuDenpyo.TabIndex = 2
        Me.ucZaimuDenpyo.TabStop = False
        '
        'frmZaiSpShiwakeDataImport
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.ucZaimuDenpyo)
        Me.Controls.Add(Me.uclTorikomiTargetDenpyo)
        Me.Controls.Add(Me.lblZaimuDenpyo)
        Me.Controls.Add(Me.gpbDataShoriHoho)
        Me.Controls.Add(Me.lblShiwakeDataImportMessage)
        Me.Controls.Add(Me.lblTorikomiTargetDenpyo)
        Me.Name = "frmZaiSpShiwakeDataImport"
        Me.Text = "仕訳データ取込処理"
        Me.UseConfirmArea = False
        Me.Controls.SetChildIndex(Me.lblTorikomiTargetDenpyo, 0)
        Me.Controls.SetChildIndex(Me.lblShiwakeDataImportMessage, 0)
        Me.Controls.SetChildIndex(Me.gpbDataShoriHoho, 0)
        Me.Controls.SetChildIndex(Me.lblZaimuDenpyo, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.uclTorikomiTargetDenpyo, 0)
        Me.Controls.SetChildIndex(Me.ucZaimuDenpyo, 0)
        CType(Me.gpbDataShoriHoho, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbDataShoriHoho.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

#Region "定数定義 "

    ''' <summary>エラー詳細情報の最大桁数</summary>
    Private Const ErrorDescriptionSize As Integer = 48

#End Region

#Region " メンバ変数 "

#End Region

#Region " プロパティ "

    ''' <summary>
    ''' Returns Nothing when the form was opened without a holder, which makes Load ask for the file
    ''' through a dialog. CType throws if DataHolder is some other type.
    ''' </summary>
    Private ReadOnly Property MyDataHolder() As ZaiSpShiwakeDataImportHolder
        Get
            Return CType(Me.DataHolder, ZaiSpShiwakeDataImportHolder)
        End Get
    End Property

    ''' <summary>
    ''' When True, F10 deletes the source file after a successful write. Load sets it to False on
    ''' the dialog path, so a file the user picked by hand is kept.
    ''' </summary>
    Private Property IsShiwakeDataConvertMode() As Boolean
        Get
            Return m_IsShiwakeDataConvertMode
        End Get
        Set(ByVal value As Boolean)
            m_IsShiwakeDataConvertMode = value
        End Set
    End Property

    ''' <summary>
    ''' Source data file path. The companion .kjm account file is looked for beside it, under the
    ''' same base name.
    ''' </summary>
    Private Property ShiwakeDataConvertFilePath() As String
        Get
            Return m_ShiwakeDataConvertFilePath
        End Get
        Set(ByVal value As String)
            m_ShiwakeDataConvertFilePath = value
        End Set
    End Property


    ''' <summary>消費税設定クラス</summary>
    Public Property ShohizeiSetting() As ZaiShohizeiSetting
        Get
            Return _ShohizeiSetting
        End Get
        Set(ByVal value As ZaiShohizeiSetting)
            _ShohizeiSetting = value
        End Set
    End Property

#End Region

#Region " イベントハンドラ "

    ''' -----------------------------------------------------------------------------------------
    ''' <summary>
    '''     フォームロード時に実行されます。
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト。</param>
    ''' <param name="e">イベントパラメータ。</param>
    ''' <remarks></remarks>
    ''' -----------------------------------------------------------------------------------------
    Private Sub frmZaiSpShiwakeDataImport_Load( _
        ByVal sender As Object, ByVal e As System.EventArgs _
    ) Handles MyBase.Load
        Try
            ' If the exclusion cannot be taken, the form closes at once, and hasExclusion stays
            ' False so Closing releases nothing.
            If Not Me.SetExclusion Then
                Me.CloseMe()
                Return
            End If
            hasExclusion = True

            If (Me.MyDataHolder Is Nothing) Then
                '汎用データ仕訳処理データ設定
                Me.IsShiwakeDataConvertMode = False
                ' Cancelling the path dialog closes the form before any data is read.
                Using importDataShiteiForm As frmZaiSpImportDataShitei = New frmZaiSpImportDataShitei()
                    FormController.Instance.ShowDialog(importDataShiteiForm, Me, Nothing)
                    If importDataShiteiForm.DialogResult = DialogResult.OK Then
                        Me.ShiwakeDataConvertFilePath = importDataShiteiForm.ImportDataShiteiPath
                    Else
                        Me.CloseMe()
                        Return
                    End If
                End Using
            Else
                '汎用データ仕訳処理データ取込処理
                Me.IsShiwakeDataConvertMode = Me.MyDataHolder.IsShiwakeDataConvertMode
                Me.ShiwakeDataConvertFilePath = Me.MyDataHolder.ShiwakeDataConvertFilePath
            End If

            ' 仕訳伝票データの取得
            Me.GetShiwakeData()

            '汎用データ仕訳処理データ読込
            Dim csvUtility As CsvUtility = New CsvUtility()
            ' The file is read before the confirmation prompt, so a read failure goes to the Catch
            ' and closes the form without asking.
            Dim csvDatas As CsvLoadResultData = csvUtility.LoadCsvEx(Me.ShiwakeDataConvertFilePath, True, New CsvFormat(), True)
            csvUtility = Nothing

            ' Any reply other than Yes closes the form without staging anything.
            If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_ShiwakeDataImportStart") = Windows.Forms.DialogResult.Yes Then
                ' ＰＲＧの表示位置変更の為、親画面を取得し一度再描画
                Dim fwForm As FormBase = FormController.Instance.FindParentForm(Me)

                If Not (fwForm Is Nothing) AndAlso fwForm.Visible Then
                    fwForm.Refresh()
                End If

                ' Showing the progress window, yielding the thread and forcing a repaint of the
                ' active form happen in this order so that the parent form and the progress window
                ' are painted before the long import blocks the UI thread.
                Me.ShowProgress()
                ' 他のスレッドなどに制御を渡す
                ' スレッドを一旦休止し、Yeildでも放棄できなかった CPU を使う余裕を与える
                Threading.Thread.Sleep(0)
                ' WF制御にて前画面再描画が行われない為強制再描画
                UIUtil.RefreshActiveForm()
                Call Me.ImportShiwakeData(csvDatas)
                ' The format yields the filter "ErrorKbn = True".
                Dim err_rows() As CZaiImportShiwakeDenpyoData.C_ZaiImportShiwakeDenpyoRow = _
                    Me.m_ImportShiwakeDenpyoData.C_ZaiImportShiwakeDenpyo.Select(String.Format("ErrorKbn = {0}", True))

                ' With one or more error rows, Load returns before DisplayGuide and before
                ' loadShiwakeImport is set. Only the holder for the error listing is filled, and
                ' Finally still closes the progress window.
                If 1 <= err_rows.Length Then
                    '仕訳データ取り込み：取り込みエラーデータ取得
                    Dim shiwakeErrorData As CZaiImportShiwakeDenpyoData = New CZaiImportShiwakeDenpyoData()
                    Dim tempErrData As CZaiImportShiwakeDenpyoData.C_ZaiImportShiwakeDenpyoRow
                    For Each tempErrData In err_rows
                        Dim row As CZaiImportShiwakeDenpyoData.C_ZaiImportShiwakeDenpyoRow = _
                            shiwakeErrorData.C_ZaiImportShiwakeDenpyo.NewC_ZaiImportShiwakeDenpyoRow()
                        ' Copying ItemArray detaches the error rows from the staging table so that
                        ' the listing holds its own rows.
                        row.ItemArray() = tempErrData.ItemArray()
                        shiwakeErrorData.C_ZaiImportShiwakeDenpyo.AddC_ZaiImportShiwakeDenpyoRow(row)
                    Next tempErrData

                    ''エラーデータ画面表示用変数格納
                    Me.errorListDataHolder = New ZaiSpShiwakeDataErrorHolder()
                    Me.errorListDataHolder.JisshiDate = DateTime.Now
                    Me.errorListDataHolder.ShiwakeErrorData = shiwakeErrorData
                    Return
                Else
                    ' The default lists keep the accounting side's original counts per month, in
                    ' the same index order as the guide rows.
                    Me.defaultShiwakeDenpyo = New ArrayList()
                    Me.defaultDeleteDenpyo = New ArrayList
                    ' The loop reads GuideData on both guides and C_ZaiTsukisu by the same index,
                    ' so each must have at least shiwakeTsukisu entries.
                    For cnt As Integer = 0 To shiwakeTsukisu - 1
                        Me.defaultShiwakeDenpyo.Add(Me.ucZaimuDenpyo.GuideData(cnt).ShiwakeCount)
                        Me.defaultDeleteDenpyo.Add(Me.ucZaimuDenpyo.GuideData(cnt).DeleteCount)
                        Dim sql As String
                        Dim kikanFrom As String = Me.m_TsukisuData.C_ZaiTsukisu(cnt).KikanFrom.ToString("yyyyMMdd")
                        Dim kikanTo As String = Me.m_TsukisuData.C_ZaiTsukisu(cnt).KikanTo.ToString("yyyyMMdd")
                        ' Month 13 counts only rows with KessanKbn '2', and every other month
                        ' excludes them, so each closing-adjustment row is counted once even when
                        ' its date also falls within a regular month's period.
                        If Me.m_TsukisuData.C_ZaiTsukisu(cnt).Tsukisu = 13 Then
                            Dim kessanKbn As String = String.Format("KessanKbn = '{0}'", "2")
                            sql = kessanKbn
                        Else
                            Dim kessanKbn As String = String.Format("KessanKbn <> '{0}'", "2")
                            sql = kessanKbn
                        End If

                        ' Rows count as live when DeleteKbn is empty and as deletions when it is
                        ' "D". The date test compares yyyyMMdd text and includes both ends, so for
                        ' a period of 20240401 to 20240430 a row dated 20240430 is counted.
                        Me.uclTorikomiTargetDenpyo.GuideData(cnt).ShiwakeCount = Me.m_ImportShiwakeDenpyoData.C_ZaiImportShiwakeDenpyo.Select(String.Format( _
                           "'{0}' <= DenpyoDate AND DenpyoDate <= '{1}' AND DeleteKbn = '{2}' AND {3}",
                           kikanFrom, _
                           kikanTo, _
                          String.Empty, _
                          sql) _
                          ).Length

                        Me.uclTorikomiTargetDenpyo.GuideData(cnt).DeleteCount = Me.m_ImportShiwakeDenpyoData.C_ZaiImportShiwakeDenpyo.Select(String.Format( _
                            "'{0}' <= DenpyoDate AND DenpyoDate <= '{1}' AND DeleteKbn = '{2}' AND {3}",
                            kikanFrom, _
                            kikanTo, _
                            "D", _
                            sql) _
                            ).Length
                        ' Only months with at least one live or deleted row go into setTsukisu,
                        ' which F10 later passes to the month lock. The value gets 13 added when
                        ' KiKbn is Menu, so Tsukisu 4 becomes 17 in that case and stays 4
                        ' otherwise.
                        If Me.uclTorikomiTargetDenpyo.GuideData(cnt).ShiwakeCount <> 0 OrElse Me.uclTorikomiTargetDenpyo.GuideData(cnt).DeleteCount <> 0 Then
                            Me.setTsukisu.Add(Me.m_TsukisuData.C_ZaiTsukisu(cnt).Tsukisu + If(Me.m_TsukisuData.C_ZaiTsukisu(cnt).KiKbn = ZaiFwConst.KiKbn.Menu, 13, 0))
                        End If
                    Next
                End If
                Me.uclTorikomiTargetDenpyo.DisplayGuide()
                Me.loadShiwakeImport = True
            Else
                Me.CloseMe()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex)
            Me.CloseMe()
        Finally
            ' Runs on every exit path, including the early Return after errors and the closes
            ' above.
            Me.CloseProgress()
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------------------
    ''' <summary>
    '''     フレーム閉じる時に実行されます。
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト。</param>
    ''' <param name="e">イベントパラメータ。</param>
    ''' <remarks></remarks>
    ''' -----------------------------------------------------------------------------------------
    Private Sub frmZaiSpShiwakeDataImport_Closing( _
        ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs _
    ) Handles Me.Closing
        Try

            ' Releases only what Load actually acquired.
            If Me.hasExclusion Then
                Me.ReleaseExclusion()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了中に例外が発生しました。", ex)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------------------
    ''' <summary>
    '''     F10キーが押下された場合に実行されます。
    ''' </summary>
    ''' <remarks></remarks>
    ''' -----------------------------------------------------------------------------------------
    Private Sub frmZaiSpShiwakeDataImport_F10KeyDown() _
    Handles uclBaseFunction.F10KeyDown
        ' Set only after the month lock succeeds, so Finally clears the lock only when this
        ' handler took it.
        Dim wasExcluded = False
        Try
            Dim setTsukiuList As List(Of String) = New List(Of String)
            ' Builds the list of target months for the existence check, with the same 13 offset as
            ' in Load. Here the offset is taken from the accounting-side guide.
            For cnt As Integer = 0 To shiwakeTsukisu - 1
                If 1 <= Me.uclTorikomiTargetDenpyo.GuideData(cnt).ShiwakeCount OrElse _
                 1 <= Me.uclTorikomiTargetDenpyo.GuideData(cnt).DeleteCount Then
                    Dim tsukisu2 As Integer = If(Me.ucZaimuDenpyo.GuideData(cnt).KiKbn = ZaiFwConst.KiKbn.Menu, 13, 0) + CType(Me.uclTorikomiTargetDenpyo.GuideData(cnt).Tsukisu, Integer)
                    setTsukiuList.Add(tsukisu2.ToString())
                    ' If any target month is already confirmed, the handler stops before anything
                    ' is written. Exit Sub still runs Finally, which only closes progress because
                    ' no lock is held yet.
                    If Me.ucZaimuDenpyo.GuideData(cnt).KakuteiTsukiStatus Then
                        UIUtil.ShowMessage(Me.UserContext, "Zai_Err_ShiwakeKakuteiTsukiImport")
                        Exit Sub
                    End If
                End If
            Next cnt

            '仕訳データ対象月存在する場合、確認メッセージを表示
            If Me.optDataShoriHoho0.Checked AndAlso New ZaiSpShiwakeDataImportBusinessLogicGW().GetShiwakeDenpyoExtensionDataUmu(Me.UserContext, String.Join(",", setTsukiuList.ToArray())) Then
                ' Processing continues only when the reply to the reconfirmation is No. Any other
                ' reply leaves the handler.
                If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_ShiwakeImportReconfirm") <> Windows.Forms.DialogResult.No Then
                    Exit Sub
                End If
            End If

            Me.ShowProgress()
            ' Lock checks run only in multi-user mode: an allocation input in progress
            ' (SubInputKbn = 1) blocks the import, and so does a return of 1 from taking the month
            ' lock for setTsukisu.
            If ZaiFwUIUtil.IsMultiUserEnable Then
                ''会社・月データは個別機能なので一般機能のファイル排他にひっかからないので
                '' [仕訳伝票データ作業]と[仕訳伝票データ配賦作業]が排他制御を行う為の排他、[仕訳伝票データ配賦作業]中は[仕訳伝票データ作業]起動不可とする
                Dim subInputRows() As DataRow = New ZaiFwMenuLogicGW().GetBunsanControl(Me.UserContext).M_ZaiBunsanControl.Select("SubInputKbn = 1")
                If subInputRows.Length <> 0 Then
                    Me.CloseProgress()
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_SubInputting")
                    Exit Sub
                End If

                Dim rtn = New ZaiFwCommonLogicGW().UpdateGetsujiSelecterData(Me.UserContext, setTsukisu)
                If rtn = 1 Then
                    Me.CloseProgress()
                    ' 異常終了　会社・月データ更新失敗
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OccupyShiwakeTsuki")
                    Exit Sub
                End If
                wasExcluded = True
            End If
            '仕訳編集システムから出した汎用データがあればインポートする
            Dim kanjoKamokuFilePath As String = System.IO.Path.Combine( _
                                                    System.IO.Path.GetDirectoryName(Me.ShiwakeDataConvertFilePath), _
                                                    String.Format("{0}.kjm", System.IO.Path.GetFileNameWithoutExtension(Me.ShiwakeDataConvertFilePath)))
            ' The companion file sits in the same folder with the same base name and a .kjm
            ' extension, for example dir\abc.csv becomes dir\abc.kjm. The flag records whether it
            ' was imported, so that only then is it deleted after the write.
            If System.IO.File.Exists(kanjoKamokuFilePath) Then
                Me.m_ShiwakeDataImportResultData.KanjoKamokuSaveFlag = True
                Me.ImportKanjoData(kanjoKamokuFilePath)
            Else
                Me.m_ShiwakeDataImportResultData.KanjoKamokuSaveFlag = False
            End If
            '汎用データの中身（仕訳）をテーブルに書き込む
            Call WriteDBShiwakeData()
            '仕訳編集システムから出した汎用データと漢字科目コードテーブルを削除する

            If Me.m_ShiwakeDataImportResultData.KanjoKamokuSaveFlag Then
                ' The files are deleted only after WriteDBShiwakeData returns, so an exception
                ' during the write leaves both files in place.
                System.IO.File.Delete(kanjoKamokuFilePath)
            End If
            '仕訳編集システムから出した汎用データは取り込ん後は削除するように企画から依頼
            If Me.IsShiwakeDataConvertMode Then
                System.IO.File.Delete(Me.ShiwakeDataConvertFilePath)
            End If


            Me.CloseProgress()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Inf_ShoriEnd")
            ' Close raises Closing, which releases the exclusion. On an exception the form stays
            ' open and Finally releases the month lock.
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10:開始を押下した時に例外が発生しました。", ex)
        Finally
            Me.CloseProgress()
            If wasExcluded Then
                Dim gw = New ZaiFwCommonLogicGW()
                ' Passing an empty list clears the month lock taken earlier.
                gw.UpdateGetsujiSelecterData(Me.UserContext, New List(Of Integer))
            End If
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------------------
    ''' <summary>
    '''     F12キーが押下された場合に実行されます。
    ''' </summary>
    ''' <remarks></remarks>
    ''' -----------------------------------------------------------------------------------------
    Private Sub uclBaseFunction_F12KeyDown() _
    Handles uclBaseFunction.F12KeyDown
        Try
            ' Closing through Close still raises the Closing handler, so the exclusion is released
            ' here as well.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了実行時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------------------
    ''' <summary>
    '''     SF12キーが押下された場合に実行されます。
    ''' </summary>
    ''' <remarks></remarks>
    ''' -----------------------------------------------------------------------------------------
    Private Sub uclBaseFunction_SF12KeyDown() _
    Handles uclBaseFunction.SF12KeyDown
        Try
            ' Closes every form through the form controller, not just this screen.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了実行時に例外が発生しました。", ex)
        End Try
    End Sub

#End Region

End Class
