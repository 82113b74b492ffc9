' Picks the ledger print form from the paper-kind code and license and builds one or two manual
' print settings from the first master row. It also switches function keys and header controls on
' or off around printing, decides whether the auto-duplex option is offered, loads balance tables
' for the Toki and Yokuki ranges, and asks where to save a CSV export. SetChohyoName and
' SetDuplexVisible branch on the same MotoPaperKbn codes "0" and "2" under isEnableR03License, so
' a back-side setting is built for exactly the codes where auto-duplex can appear. Auto-duplex
' appears only when the default printer's settings also allow duplex.
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class frmZaiGtMotochoOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

#Region "定数宣言"

#End Region

#Region "フィールド宣言"

#End Region

#Region "プロパティ宣言"

#End Region

#Region "共有メソッド宣言"

#Region "SetChohyoName"
    ''' <summary>
    ''' 帳票に印字するタイトルを設定する
    ''' </summary>
    Private Sub SetChohyoName()
        ' Only row 0 of table 0 is read, so the master list must hold at least one row before this
        ' runs.
        Dim rowItems As DataRow = Me.reportListMaster.Tables(0).Rows(0)
        Dim formName = String.Empty
        Dim reportAmount = 1
        ' Codes "0" and "2" with the license give reportAmount 2, which adds a back-side setting.
        ' Codes "1" and "3" always stay single. Any other code leaves formName empty and
        ' reportAmount at 1.
        If "0".Equals(Me.m_OutputStyle.M_ZaiOutputStyle(0).MotoPaperKbn) Then
            formName = ChohyoNameHakushiA4
            If isEnableR03License Then
                reportAmount = 2
            End If
        ElseIf "1".Equals(Me.m_OutputStyle.M_ZaiOutputStyle(0).MotoPaperKbn) Then
            formName = ChohyoNameTeikeiA4
        ElseIf "2".Equals(Me.m_OutputStyle.M_ZaiOutputStyle(0).MotoPaperKbn) Then
            formName = ChohyoNameHakushiB5
            If isEnableR03License Then
                reportAmount = 2
            End If
        ElseIf "3".Equals(Me.m_OutputStyle.M_ZaiOutputStyle(0).MotoPaperKbn) Then
            formName = ChohyoNameTeikeiB5
        End If


        ' VB array bounds are upper indexes: reportAmount 2 gives info(0) and info(1), and
        ' reportAmount 1 gives only info(0).
        Dim info(reportAmount - 1) As Framework.Report.Engine.PrintShijiManualSettingInfo
        info(0) = New Framework.Report.Engine.PrintShijiManualSettingInfo
        info(0).ClassNameOmote = NullReplace.NStr(rowItems("ClassName1"))
        info(0).FormName = formName
        info(0).GroupCode = NullReplace.NStr(rowItems("GroupCode"))
        info(0).TeishutsuUse = NullReplace.NBool(rowItems("Teishutsu"))
        info(0).JumenUse = NullReplace.NBool(rowItems("Jumen"))
        info(0).Etc1Use = NullReplace.NBool(rowItems("Etc1"))
        info(0).Etc2Use = NullReplace.NBool(rowItems("Etc2"))
        info(0).HikaeUse = NullReplace.NBool(rowItems("Hikae"))
        info(0).JimushoHikaeUse = NullReplace.NBool(rowItems("JimushoHikae"))

        If reportAmount = 2 Then
            ' The back side copies every use flag from the same row. Only the names differ: class
            ' "X" becomes "X_BackSide" and form "F" becomes "F(裏面)".
            info(1) = New Framework.Report.Engine.PrintShijiManualSettingInfo
            info(1).ClassNameOmote = NullReplace.NStr(rowItems("ClassName1")) & "_BackSide"
            info(1).FormName = formName & "(裏面)"
            info(1).GroupCode = NullReplace.NStr(rowItems("GroupCode"))
            info(1).TeishutsuUse = NullReplace.NBool(rowItems("Teishutsu"))
            info(1).JumenUse = NullReplace.NBool(rowItems("Jumen"))
            info(1).Etc1Use = NullReplace.NBool(rowItems("Etc1"))
            info(1).Etc2Use = NullReplace.NBool(rowItems("Etc2"))
            info(1).HikaeUse = NullReplace.NBool(rowItems("Hikae"))
            info(1).JimushoHikaeUse = NullReplace.NBool(rowItems("JimushoHikae"))
        End If
        Me.GetReportList(info, True)

        ' Once GetReportList has filled the sheet, the second sheet row is hidden whenever a
        ' back-side setting was added.
        If reportAmount = 2 Then
            Me.ReportListSheet.Rows(1).Hidden = True
        End If

    End Sub
#End Region

#Region "SetFunctionKey"
    ''' <summary>
    ''' ファンクションキーの設定をする
    ''' </summary>
    ''' <param name="functionMode">True:有効、False:無効（印刷中）</param>
    Private Sub SetFunctionKey(ByVal functionMode As Boolean)
        ' m_PrintingFlag is always the inverse of functionMode, so False here marks printing as in
        ' progress. F4, F10, F11 and keys other than SF2 are left unchanged.
        If functionMode = True Then
            m_PrintingFlag = False
        Else
            m_PrintingFlag = True
        End If
        Me.uclFunction.F1Enabled = functionMode
        Me.uclFunction.F2Enabled = functionMode
        Me.uclFunction.F3Enabled = functionMode
        Me.uclFunction.F5Enabled = functionMode
        Me.uclFunction.F6Enabled = functionMode
        Me.uclFunction.F7Enabled = functionMode
        Me.uclFunction.F8Enabled = functionMode
        Me.uclFunction.F9Enabled = functionMode
        Me.uclFunction.F12Enabled = functionMode
        Me.uclFunction.SF2Enabled = functionMode

        Me.uclHeader.Enabled = functionMode
        Me.JalnorexGroupBox1.Enabled = functionMode

    End Sub
#End Region

#End Region

#Region "SetDuplexVisible"
    ''' <summary>
    ''' 「送られた原稿で仕上がり」の表示・非表示制御
    ''' </summary>
    Private Sub SetDuplexVisible()
        ' Duplex capability is read from the local print settings of the default printer, not from
        ' a printer chosen on this form.
        Dim selectedPrinterName As String = Framework.Report.Engine.PrinterLocalSettings.Instance.DefaultPrinter
        If isEnableR03License AndAlso Framework.Report.Engine.PrinterLocalSettings.Instance.GetPrintSetting(selectedPrinterName).DuplexPrint Then
            ' These are the same paper codes that make SetChohyoName add a back-side form.
            If "0".Equals(Me.m_OutputStyle.M_ZaiOutputStyle(0).MotoPaperKbn) OrElse "2".Equals(Me.m_OutputStyle.M_ZaiOutputStyle(0).MotoPaperKbn) Then
                Me.optAutoDuplex.Visible = True
            Else
                Me.optAutoDuplex.Visible = False
                ' Whenever auto-duplex is hidden, simplex is forced on so the hidden option cannot
                ' stay the selection.
                If Not Me.optSimplex.Checked Then
                    Me.optSimplex.Checked = True
                End If
            End If
        Else
            Me.optAutoDuplex.Visible = False
            If Not Me.optSimplex.Checked Then
                Me.optSimplex.Checked = True
            End If
        End If

    End Sub
#End Region

#Region "残高の情報を取得"
    ''' <summary>
    ''' 残高の情報を取得
    ''' </summary>
    Private Sub GetZandakaData()
        Try
            'DBの抽出期間(Year)が4桁年度じゃないので調整
            System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("ja-JP", False)
            ' It runs on the thread that Load starts, so both cultures are set for that thread.
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo("ja-JP", False)

            ' All four balance sets come from one gateway and are stored in form properties for
            ' later use.
            Dim logic As New Zai.Fw2.UI.ServiceGateway.ZaiFw2ZandakaLogicGW

            Me.TokiZandaka = logic.CreateKanjoAndHojoZandakaTable(Me.UserContext, Fw.Data.HojoZandakaRange.Toki)
            Me.YokukiZandaka = logic.CreateKanjoAndHojoZandakaTable(Me.UserContext, Fw.Data.HojoZandakaRange.Yokuki)
            Me.TokiHojoZandaka = logic.GetHojoZandakaInfo(Me.UserContext, Fw.Data.HojoZandakaRange.Toki, Nothing, Nothing, 0)
            Me.YokukiHojoZandaka = logic.GetHojoZandakaInfo(Me.UserContext, Fw.Data.HojoZandakaRange.Yokuki, Nothing, Nothing, 0)
        Catch ex As Exception
            ' The error is only shown, not rethrown. Properties assigned before the failing call
            ' keep their new values, and the rest keep their old ones.
            Framework.UI.UIUtil.ShowErrorMessage("残高取得処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#End Region

#Region "ファイル出力先画面を表示"
    ''' <summary>
    ''' ファイル出力先画面を表示
    ''' </summary>
    ''' <param name="isRakurakuIndex">True:らくらくインデックス出力、False:元帳データ出力</param>
    ''' <returns>保存ボタン押下時は選択されたファイルパス、それ以外は空文字</returns>
    Private Function ExportFolder(ByVal isRakurakuIndex As Boolean) As String

        Dim initDir As String = String.Empty
        Dim filename As String
        Dim title As String

        If isRakurakuIndex Then
            ' Only ASCII spaces are removed from the client name. For example, ID 123 with name "A
            ' B" gives らくらくインデックス_123_AB.CSV.
            filename = String.Format("らくらくインデックス_{0}_{1}.CSV", UserContext.Komonsaki.KomonsakiID, UserContext.Komonsaki.Name.Replace(" ", ""))
            initDir = System.Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        Else

            Dim fromTuki As Zai.Fw.Data.ZaiShiwakeMaisuData = Me.uclFromOutputMonth.GetSelectRow
            Dim stringYearMonth As String
            Dim toTuki As Zai.Fw.Data.ZaiShiwakeMaisuData = Me.uclToOutputMonth.GetSelectRow
            ' Equal Tsukisu means a single month. When that month equals KessanTsuki, NenGetsu
            ' text replaces the month number.
            If fromTuki.Tsukisu = toTuki.Tsukisu Then
                'From月度、To月度が同一月の場合
                stringYearMonth = If(CType(fromTuki.Tsukisu, Integer) = KessanTsuki, _
                                     String.Format("{0:#0}年{1}", fromTuki.Nen, fromTuki.NenGetsu), _
                                     String.Format("{0:#0}年{1:#0}月", fromTuki.Nen, fromTuki.Tsuki))
            Else
                'From月度、To月度が異なる場合
                stringYearMonth = String.Format("{0:#0}年{1:#0}月", fromTuki.Nen, fromTuki.Tsuki) _
                    & "～" & If(CType(toTuki.Tsukisu, Integer) = KessanTsuki, _
                                String.Format("{0:#0}年{1}", toTuki.Nen, toTuki.NenGetsu), _
                                String.Format("{0:#0}年{1:#0}月", toTuki.Nen, toTuki.Tsuki))
            End If


            filename = String.Format("元帳データ_{0}.CSV", stringYearMonth)

            Dim kl As New Framework.UI.ServiceGateway.FwkFolderSettingLogicGW
            ' The start folder is the configured ExportFolderPath plus the client ID as a
            ' subfolder.
            initDir = IO.Path.Combine(kl.GetFolderPath(Me.UserContext, "ExportFolderPath"), Me.UserContext.Komonsaki.KomonsakiID)
            'ディレクトリがない場合、作成する
            If Not IO.Directory.Exists(initDir) Then
                'ルートパスが存在する場合
                If IO.Directory.Exists(IO.Path.GetPathRoot(initDir)) Then
                    Try
                        ' A CreateDirectory failure is rethrown here, outside the dialog Try
                        ' below, so it reaches the caller without a message.
                        IO.Directory.CreateDirectory(initDir)
                    Catch ex As Exception
                        Throw
                    End Try
                Else
                    ' When even the path root is missing, the start folder falls back to the
                    ' user's Personal (documents) folder.
                    initDir = System.Environment.GetFolderPath(Environment.SpecialFolder.Personal)
                End If
            End If

        End If

        ' If an exception reaches the Catch, the message is shown and the function ends without a
        ' Return, so the caller receives Nothing rather than String.Empty.
        Try
            If Framework.UI.AccessController.Instance.isRemote() Then
                '顧問先LANモードの場合
                If isRakurakuIndex OrElse (Not isRakurakuIndex AndAlso Me.UserContext.User.IsKomonsakiUser) Then
                    Using sfdReadCSV As New Framework.UI.JalnorexSaveFileDialog
                        sfdReadCSV.InitialDirectory = initDir
                        sfdReadCSV.FileName = filename
                        sfdReadCSV.Filter = "CSVﾌｧｲﾙ(*.csv)|*.csv"
                        sfdReadCSV.FilterIndex = 1
                        sfdReadCSV.Title = "抽出データ格納先指定"

                        If sfdReadCSV.ShowDialog() = Windows.Forms.DialogResult.OK Then
                            'CSVファイルフルパスに設定
                            Return sfdReadCSV.FileName
                        End If
                    End Using
                    ' Cancel, or any result other than OK, yields String.Empty.
                    Return String.Empty

                Else
                    '顧問先LANモードで事務所ユーザーの場合、サーバーと事務所間でファイル操作ができないため
                    '通常のSaveFileDialogを利用します。
                    Using sfdReadCSV As New SaveFileDialog
                        sfdReadCSV.InitialDirectory = initDir
                        sfdReadCSV.FileName = filename
                        sfdReadCSV.Filter = "CSVﾌｧｲﾙ(*.csv)|*.csv"
                        sfdReadCSV.FilterIndex = 1
                        sfdReadCSV.Title = "抽出データ格納先指定"

                        If sfdReadCSV.ShowDialog() = Windows.Forms.DialogResult.OK Then
                            'CSVファイルフルパスに設定
                            Return sfdReadCSV.FileName
                        End If
                    End Using
                    Return String.Empty
                End If
            Else
                '非顧問先LANモードで、ユーザーは種類による制限なし
                Using sfdReadCSV As New SaveFileDialog
                    sfdReadCSV.InitialDirectory = initDir
                    sfdReadCSV.FileName = filename
                    sfdReadCSV.Filter = "CSVﾌｧｲﾙ(*.csv)|*.csv"
                    sfdReadCSV.FilterIndex = 1
                    sfdReadCSV.Title = "抽出データ格納先指定"

                    If sfdReadCSV.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        'CSVファイルフルパスに設定
                        Return sfdReadCSV.FileName
                    End If
                End Using
                Return String.Empty
            End If


        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("ファイル出力先画面の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function
#End Region

End Class
