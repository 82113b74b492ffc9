' Runs a journal-style entry screen that lists searched journal slips, shows one slip in an input
' area, and supports inserting, appending and bulk replacement of entries. InitForm sets up colour
' flags, the template, the header labels and the slip list, then shows the slip selected in the
' data holder. The two data-loading methods fill the license flag, the business-year data, the
' interface data with its single-entry table, and the output style data. ReDrawHeader rebuilds the
' header counts and totals from the current search results, and the bulk replace calls it again
' after rebinding. Each shift-function handler checks its button's enabled flag and validates the
' list and input area before it acts.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sp.UI

Partial Public Class frmZaiSwNikkichoInput
    Inherits frmZaiSwZaimu2InputBase

#Region "フィールド"


#End Region

#Region "テンプレートの取得"

    ''' <summary>
    ''' ShiwakeSearchKekkaInfoData is taken from the holder first because SetColorFlg and
    ''' ReDrawHeader both read it. The month labels and header are filled before the list is bound,
    ''' so they already show values on first display.
    ''' </summary>
    Private Sub InitForm()
        Me.ShiwakeSearchKekkaInfoData = Me.MyDataHolder.ShiwakeSearchKekkaInfoData

        Me.backupDataHolder = MyDataHolder

        ''カラーサーチ指示データを取得
        Dim colorSearchShijiData As ZaiFwColorSearchShijiData = ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData

        ''カラーサーチ設定
        Me.SetColorFlg(Me.ShiwakeSearchKekkaInfoData, colorSearchShijiData.ColorInputKbn, colorSearchShijiData.ColorZeiritsuKbn, _
                       colorSearchShijiData.ColorKazeiKbnFrom, colorSearchShijiData.ColorKazeiKbnTo, colorSearchShijiData.ColorSeikyuKbn)
        colorSearchShijiData = Nothing

        Call Me.InitNikkiChoTemplate()

        ' Month numbers from the holder go through RSetFormat with a width of two characters for
        ' the From and To labels.
        Me.lblDenpyoMonthFrom.Text = Strings.RSetFormat(Me.MyDataHolder.FromTsuki, "##", 2)
        Me.lblDenpyoMonthTo.Text = Strings.RSetFormat(Me.MyDataHolder.ToTsuki, "##", 2)
        Call Me.ReDrawHeader()

        ''オプションのチェック

        If MyBase.IsOptionLicence("VerR07") Then
            MyBase.SetShiwakeListMenu(Me.dgdNikkiChoList)
            MyBase.AddAllControlContextMenu(Me.pnlInputArea)
        End If

        If MyBase.IsOptionLicence("VerR07") Then
            ' Bumon/project filtering is offered when either management flag is on.
            ' Consumption-tax filtering depends on IsUseShohizei, evaluated at the end date of
            ' ToTsuki.
            pnlFilter.BumonProjectShiyoKbn = (Me.BasicInfo.BumonKanriShiyoKbn OrElse Me.BasicInfo.ProjectKanriShiyoKbn)
            pnlFilter.ShohizeiEnabled = Me.IsUseShohizei(TsukisuCalcGW.GetTsukiToDateDBLess(UserContext, CInt(Me.KiKbn), Me.ToTsuki, Me.ShiwakeInputStartMonth))
        Else
            btnFilter.Visible = False
            pnlFilter.Visible = False
        End If

        ' The list is bound once with False before the selected slip is shown and once with True
        ' after it. GetShiwakeDenpyoIndex turns the slip ID chosen before the form opened into its
        ' row position for ShowInputAreaByIndex.
        Call Me.ReBindShiwakeDenpyo(False)
        Call Me.InitInputArea()

        ''ガイドの再設定
        Call MyBase.ReAssignmentGuide()
        ''対象仕訳伝票を表示
        Call Me.ShowInputAreaByIndex(Me.GetShiwakeDenpyoIndex(Me.MyDataHolder.SeletedDenpyoID))
        Call Me.ReBindShiwakeDenpyo(True)

        ''入力項目にフォーカスを設定
        Call Me.SelectFirstInputControl()
        MyBase.GetsujiSelectorKiKbn = MyDataHolder.CommonData.KiKbn
    End Sub
#End Region


#Region "データ取得"


    ''' <summary>
    ''' 関連コードを取得する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataFromDataBase()

        ' The flag is True only when the common "Ver31" option license equals
        ' FwkConst.OptionLicenceKbn.Licence; any other license state leaves it False. The
        ' business-year data that follows is looked up from the input start month alone.
        Me.haveVer31License = ZaiFwUIUtil.GetCmmOptionLicense(Me.UserContext, "Ver31") = FwkConst.OptionLicenceKbn.Licence

        ''事業年度データの取得

        jigyoNendoData = TsukisuCalcGW.GetJigyoNendoDBLess(UserContext, ShiwakeInputStartMonth)
    End Sub

    ''' <summary>
    ''' ビジネスロジックからデータを取得する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataFromLogic()
        ''仕訳用インタフェースデータの取得
        Me.ShiwakeInterfaceData = New ZaiSwShiwakeInterfaceData

        ''処理に必要なデータを取得、設定

        Me.ShiwakeInterfaceData.Hyojikeishiki = 0

        ''帳簿情報
        Me.ShiwakeInterfaceData.ChoboInfoDs = Nothing

        ''単一データの取得
        If MyBase.ShiwakeInputBaseDataHolder.TannitsuInfoDs Is Nothing Then
            ' GetDataFromLogic replaces ShiwakeInterfaceData with a new instance on each call.
            ' Single-entry data already carried by the base holder is reused. Otherwise it is
            ' fetched for the dates spanning FromTsuki to ToTsuki, with 0 and Nothing as the
            ' serial arguments, unlike the bulk replace reload, which passes an explicit serial
            ' list.
            Dim fromDate As Date = TsukisuCalcGW.GetTsukiFromDateDBLess(UserContext, CInt(KiKbn), FromTsuki, ShiwakeInputStartMonth)
            Dim toDate As Date = TsukisuCalcGW.GetTsukiToDateDBLess(UserContext, CInt(KiKbn), ToTsuki, ShiwakeInputStartMonth)
            Me.ShiwakeInterfaceData.TannitsuInfoDs = New ZaiSwSuitochoInputLogicGW().GetShiwakeListBySerialNumber(MyBase.UserContext, fromDate, toDate, 0, MyBase.BasicInfoData, Nothing)
        Else
            Me.ShiwakeInterfaceData.TannitsuInfoDs = MyBase.ShiwakeInputBaseDataHolder.TannitsuInfoDs
        End If

        ''出力スタイルデータの取得
        Me.m_outputStyleData = (New ZaiFw2OutputStyleLogicGW).GetData(UserContext)

    End Sub
#End Region

    ''' <summary>
    ''' Every header label is refreshed from a new monthly total over the current search results, so
    ''' call this after that table changes. The overall slip figure sums the Kingaku column over all
    ''' rows (empty filter). With no rows, Compute returns DBNull, which passes through NDec before
    ''' formatting.
    ''' </summary>
    Private Sub ReDrawHeader()

        '----------------------------------------------
        ' 見出し計(伝票合計件数,借方・貸方科目の処理)
        '----------------------------------------------
        Dim denpyoSearchLogic As New ZaiFw2DenpyoSearchLogicGW()

        Dim komokuNaibuID As Integer
        ' A holder value of -1 reaches the totalling call as 0, and it also chooses the header
        ' layout below.
        If Me.MyDataHolder.GokeiKamokuNaibuID = -1 Then
            komokuNaibuID = 0
        Else
            komokuNaibuID = Me.MyDataHolder.GokeiKamokuNaibuID

        End If

        ''見出し用に集計をおこなう

        Dim kamokuSum As ZaiFw2KamokuShukeiInfoData = denpyoSearchLogic.ShiwakeTsukibetsuTotal(UserContext, _
               0, _
               komokuNaibuID, _
               0, _
               0, _
               0, _
               0, _
               MyBase.KaribaraiShohizeiNaibuID, _
               MyBase.KariukeShohizeiNaibuID, _
               Me.ShiwakeSearchKekkaInfoData, _
               MyBase.KomonsakiInfoData, _
               MyBase.BasicInfoData, MyBase.KomonsakiEarlyShohizeiInfo)

        ' In the -1 case only the slip count is shown, and the account code, name and debit,
        ' credit and total labels are blanked. Otherwise the holder's account is shown with its
        ' totals, each right-aligned to 17 characters.
        If Me.MyDataHolder.GokeiKamokuNaibuID = -1 Then
            '------------------------------
            ' 見出し(コンサン)伝票件数
            '------------------------------
            Me.lblDisdlayKamokuCode.Text = String.Empty
            Me.lblHyojiName.Text = String.Empty
            Me.lblDisplayMaisu.Text = Strings.RSetFormat(kamokuSum.SoDenpyoCount, "###,###", 7)
            Me.lblKariKei.Text = String.Empty
            Me.lblKashiKei.Text = String.Empty
            Me.lblGokei.Text = String.Empty

        Else
            '------------------------------
            ' 見出し科目伝票件数(現金など)
            '------------------------------
            Me.lblDisdlayKamokuCode.Text = CStr(Me.MyDataHolder.GokeiKamokuCode)
            Me.lblHyojiName.Text = Me.MyDataHolder.GokeiKamokuHyojiName
            Me.lblDisplayMaisu.Text = Strings.RSetFormat(kamokuSum.SoDenpyoCount, "###,###", 7)

            Me.lblKariKei.Text = Strings.RSetFormat(kamokuSum.KariGokei, "#,###,###,###,##0", 17)
            Me.lblKashiKei.Text = Strings.RSetFormat(kamokuSum.KashiGokei, "#,###,###,###,##0", 17)
            Me.lblGokei.Text = Strings.RSetFormat(kamokuSum.Gokei, "#,###,###,###,##0", 17)
        End If

        '---------------------------
        ' 見出し全体の伝票合計件数
        '---------------------------
        Me.lblDenpyoGokei.Text = Strings.RSetFormat(NullReplace.NDec(Me.ShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.Compute("SUM(Kingaku)", "")), "#,###,###,###,##0", 17)


    End Sub

    ''' <summary>
    ''' Inserts a new entry after the current slip. The enabled check stops the key from acting
    ''' while the button is disabled. isInsertPositionAfter is set before ShowInputAreaByIndex so
    ''' the side is already chosen when the input area opens with the True argument.
    ''' </summary>
    Private Sub frmZaiSwNikkichoInput_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            If Not Me.uclBaseFunction.SF12Enabled Then
                Exit Sub
            End If

            ''チェック
            Me.CheckShiwakeListAndInputArea()

            ''後へ挿入
            ''新規行をオリジナルの後に追加する場合はTrueを設定
            Me.isInsertPositionAfter = True

            Call Me.ShowInputAreaByIndex(Me.CurrentDenpyoIndex, True)

            ' This runs after the input area has been shown for the new row, so the fixed-account
            ' release applies to the new entry.
            If Me.FixKomokuKbn Then
                Me.ReleaseFixKomoku()
            End If

            ''入力項目にフォーカスを設定
            Call Me.SelectFirstInputControl()

        Catch ex As Exception
            ' Exceptions from the check, the display or the release are caught here and reported
            ' with this message instead of leaving the handler.
            UIUtil.ShowErrorMessage("SF12:後へ挿入が押下された時に例外が発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same flow as SF12, but sets isInsertPositionAfter to False so the new entry goes
    ''' before the current slip.
    ''' </summary>
    Private Sub frmZaiSwNikkichoInput_SF11KeyDown() Handles Me.SF11KeyDown
        Try
            If Not Me.uclBaseFunction.SF11Enabled Then
                Exit Sub
            End If

            ''チェック
            Me.CheckShiwakeListAndInputArea()

            ''前へ挿入
            ''新規行をオリジナルの前に追加する場合はFalseを設定
            Me.isInsertPositionAfter = False

            Call Me.ShowInputAreaByIndex(Me.CurrentDenpyoIndex, True)

            If Me.FixKomokuKbn Then
                Me.ReleaseFixKomoku()
            End If

            ''入力項目にフォーカスを設定
            Call Me.SelectFirstInputControl()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF11:前へ挿入が押下された時に例外が発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Appends an entry. Passing ShiwakeDataView.Count, one past the last row, with the third
    ''' argument True opens the input area for a new row at the end, and isInsertPositionAfter is
    ''' left unchanged.
    ''' </summary>
    Private Sub frmZaiSwNikkichoInput_SF8KeyDown() Handles Me.SF8KeyDown
        Try
            If Not Me.uclBaseFunction.SF8Enabled Then
                Exit Sub
            End If

            ''チェック
            Me.CheckShiwakeListAndInputArea()

            ''追加
            Call Me.ShowInputAreaByIndex(Me.ShiwakeDataView.Count, , True)

            If Me.FixKomokuKbn Then
                Me.ReleaseFixKomoku()
            End If
            ''入力項目にフォーカスを設定
            Call Me.SelectFirstInputControl()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF8:追加が押下された時に例外が発生しました", ex)

        End Try
    End Sub

    ''' <summary>
    ''' Bulk replace runs in a fixed order. It validates, refuses oversized result sets and
    ''' confirmed months, commits the edited row and opens the replace dialog. On OK it reloads and
    ''' converts only the replaced serial numbers. Finally disposes the progress dialog and the
    ''' month data whether the method returns early, fails or completes.
    ''' </summary>
    Private Sub frmZaiSwNikkichoInput_SF5KeyDown() Handles Me.SF5KeyDown

        Dim progDlg As JalnorexProgressDialog = Nothing
        Dim tsukisuData As CZaiTsukisuData = Nothing

        Try

            If Not Me.uclBaseFunction.SF5Enabled Then
                Exit Sub
            End If

            ''チェック
            Me.CheckShiwakeListAndInputArea()

            ''一括置換
            ''件数チェック
            If ShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.Rows.Count > 20000 Then

                ' More than 20000 search result rows stops the operation with this message;
                ' exactly 20000 is still allowed.
                UIUtil.ShowMessage(UserContext, "Zai_Err_IkkatsuChikanShiwakeMaisuOver")
                Return
            End If

            ' Month data is fetched with 1 as the period argument whatever KiKbn is. It serves the
            ' confirmed-month lookup and, later, the reload date range.
            tsukisuData = TsukisuCalcGW.GetTsukiInfoDBLess(UserContext, 1, ShiwakeInputStartMonth)
            Dim tsukibetsuPrefix As String
            Dim kiKbnStr As String
            Dim tsukisu As Integer

            ' The YokuKi period checks months 1 to 3 under the "Yoku" column names with KiKbn '0'.
            ' Any other period checks months 1 to 13 with KiKbn '1'. Users with IsKomonsakiUser
            ' read the Komonsaki-prefixed columns instead.
            If KiKbn = ZaiFwConst.KiKbn.YokuKi Then
                kiKbnStr = "0"
                tsukisu = 3
                If UserContext.User.IsKomonsakiUser Then
                    tsukibetsuPrefix = "KomonsakiKakuteiTsukiKbnYoku{0}"
                Else
                    tsukibetsuPrefix = "KakuteiTsukiKbnYoku{0}"
                End If
            Else
                kiKbnStr = "1"
                tsukisu = 13
                If UserContext.User.IsKomonsakiUser Then
                    tsukibetsuPrefix = "KomonsakiKakuteiTsukiKbn{0}"
                Else
                    tsukibetsuPrefix = "KakuteiTsukiKbn{0}"
                End If

            End If

            For i As Integer = 1 To tsukisu

                ' The confirmed flag comes from the first row of ShiwakeKakuteiTsukiData, and only
                ' True counts, so False or null lets month i through. Example: outside YokuKi, i =
                ' 5 reads column "KakuteiTsukiKbn5" and selects "KiKbn='1' and Tsukisu=5 and
                ' ShiwakeInputUmu=1".
                If Nullable.Equals(Of Boolean)(NullReplace.NBool(MyBase.ShiwakeKakuteiTsukiData.M_ZaiShiwakeKakuteiTsuki(0)(String.Format(tsukibetsuPrefix, i))), True) Then
                    Dim rows As CZaiTsukisuData.C_ZaiTsukisuRow() = DirectCast(tsukisuData.C_ZaiTsukisu.Select(
                               String.Format("KiKbn='{0}' and Tsukisu={1} and ShiwakeInputUmu=1",
                                             kiKbnStr, i)), CZaiTsukisuData.C_ZaiTsukisuRow())
                    If rows.Length > 0 Then
                        ' For an ordinary month, any search result whose TsukiNum equals that
                        ' month blocks the replace.
                        If rows(0).Tsukisu <> 13 Then
                            If Me.ShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.Any(Function(r)
                                                                                                 Return rows(0).Tsukisu = r.TsukiNum
                                                                                             End Function) Then
                                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_ChikanKakuteitsukiExists")
                                Return
                            End If
                        Else
                            ' Month 13 blocks the replace only when some result has TsukiNum 13
                            ' and KaisanTsukiPlus1Flg True; otherwise the loop moves on.
                            If Not Me.ShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.Any(Function(r)
                                                                                                     Return r.TsukiNum = 13 AndAlso r.KaisanTsukiPlus1Flg = True
                                                                                                 End Function) Then
                                Continue For
                            Else
                                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_ChikanKakuteitsukiExists")
                                Return
                            End If

                        End If

                    End If
                End If
            Next

            '編集中の行を確定 
            Me.WriteDB(False)


            ' WriteDB(False) has already committed the row being edited, so the dialog sees its
            ' current values.
            Using frm As New frmZaiSpIkkatsuChikan

                Dim fromDate As Date = TsukisuCalcGW.GetTsukiFromDateDBLess(UserContext, CInt(KiKbn), Me.FromTsuki, ShiwakeInputStartMonth)
                Dim toDate As Date = TsukisuCalcGW.GetTsukiToDateDBLess(UserContext, CInt(KiKbn), Me.ToTsuki, ShiwakeInputStartMonth)

                frm.KiKbn = CInt(KiKbn)
                frm.DenpyoDateYearFrom = fromDate.Year
                frm.DenpyoDateMonthFrom = Me.MyDataHolder.FromTsuki
                frm.DenpyoDateYearTo = toDate.Year
                frm.DenpyoDateMonthTo = Me.MyDataHolder.ToTsuki
                ' The dialog gets a new dataset merged from ShiwakeDataView.ToTable, so only rows
                ' visible through the view's filters are offered, held in a separate table.
                frm.ChikanInfo = New CZaiShiwakeSearchKekkaInfoData()

                frm.ChikanInfo.C_ZaiShiwakeSearchKekkaInfo.Merge(Me.ShiwakeDataView.ToTable())

                If FormController.Instance.ShowDialog(frm, Me) = DialogResult.OK Then


                    progDlg = New JalnorexProgressDialog

                    progDlg.Title = "処理中....."
                    progDlg.Message = "データ再取得中です。" & vbCrLf & "しばらくお待ちください。"
                    progDlg.TextVisible = True
                    progDlg.UseWaitMessage = True

                    progDlg.Maximum = 100
                    progDlg.Style = Global.Infragistics.Win.UltraWinProgressBar.ProgressBarStyle.Default

                    progDlg.Show(Me)
                    ' DoEvents lets the progress dialog paint before the long reload starts on the
                    ' same thread.
                    System.Windows.Forms.Application.DoEvents()


                    '追加分のデータを取得する。
                    '他の仕訳帳はFrom～Toで検索するが仕訳帳は検索範囲が広いため使わない
                    Dim MinKikan_From As Date = CDate(tsukisuData.C_ZaiTsukisu.Compute("MIN(KikanFrom)", "ShiwakeInputUmu = True"))
                    ' The reload runs from the earliest KikanFrom to the latest KikanTo among
                    ' months with ShiwakeInputUmu True, covering every input-enabled month. It is
                    ' narrowed to the serial numbers the dialog returns.
                    Dim MaxKikan_To As Date = CDate(tsukisuData.C_ZaiTsukisu.Compute("MAX(KikanTo)", "ShiwakeInputUmu = True"))
                    ''単一データの取得
                    Dim tannitsuInfoDs As CZaiTannitsuInfoData = New ServiceGateway.ZaiSwSuitochoInputLogicGW().GetShiwakeListBySerialNumber(
                                                                                                            MyBase.UserContext,
                                                                                                             MinKikan_From, MaxKikan_To, 0, MyBase.BasicInfoData, DirectCast(frm.SerialNumberList.ToArray(GetType(Integer)), Integer()))

                    ' Auto-increment and the primary key are switched off on the fetched table so
                    ' its TanitsuUIKanriID values can be overwritten with the IDs of the loaded
                    ' table.
                    tannitsuInfoDs.C_ZaiTannitsuInfo.TanitsuUIKanriIDColumn.AutoIncrement = False
                    tannitsuInfoDs.C_ZaiTannitsuInfo.PrimaryKey = Nothing

                    For Each row As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In tannitsuInfoDs.C_ZaiTannitsuInfo.Rows
                        Dim newRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = row

                        ' Each fetched row is matched to the loaded row with the same composite
                        ' key. The loaded row's UI ID is copied onto the fetched row first, so
                        ' copying the whole ItemArray back replaces every value while keeping the
                        ' ID the screen uses. A fetched row with no loaded counterpart leaves
                        ' mainRow as Nothing and ends in the Catch.
                        Dim mainRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.FirstOrDefault(Function(r) CZaiTannitsuInfoData.GetCompositeKey(r) = CZaiTannitsuInfoData.GetCompositeKey(newRow))
                        newRow.TanitsuUIKanriID = mainRow.TanitsuUIKanriID
                        DirectCast(mainRow, DataRow).ItemArray = DirectCast(newRow, DataRow).ItemArray
                    Next

                    ' AcceptChanges marks the overwritten rows as unchanged, so the replaced
                    ' values become the new baseline.
                    Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.AcceptChanges()

                    Call Me.SortTannitsuData()

                    ' After sorting, only rows whose serial number is in the dialog's list are
                    ' converted back into search results; IndexOf returning -1 means the row was
                    ' not replaced.
                    For Each tannituRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo
                        If Not frm.SerialNumberList.IndexOf(tannituRow.SerialNumber) = -1 Then
                            ConvertTannitsuToShiwake(tannituRow)
                        End If

                    Next

                    '一括置換前にデータが0件の場合を判定。0件の場合はフィルタクリア
                    Dim noFilter = False
                    ' The check runs after conversion. If the filtered view shows nothing, all
                    ' filters are cleared, the filter button colour is reset, and a notice appears
                    ' at the end.
                    If Me.ShiwakeDataView.Count = 0 Then
                        noFilter = True
                        pnlFilter.ClearAllFilter()
                        btnFilter.Appearance.ForeColor = Nothing
                    End If

                    ''表示されている仕訳データの色付けを行う(仕訳検索と同様に行う) 
                    Dim shijiData As ZaiFwColorSearchShijiData = ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData
                    Me.SetColorFlg(Me.ShiwakeSearchKekkaInfoData, shijiData.ColorInputKbn, shijiData.ColorZeiritsuKbn, shijiData.ColorKazeiKbnFrom, shijiData.ColorKazeiKbnTo, shijiData.ColorSeikyuKbn)
                    shijiData = Nothing

                    ''仕訳データのバインド・見出しの再描画を行う
                    Call Me.ReBindShiwakeDenpyo(False)
                    Call Me.ReDrawHeader()


                    ''処理後は先頭を表示
                    If Me.ShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.Rows.Count = 0 Then
                        ''0件の場合は入力項目を全てクリア
                        Me.CurrentInputAreaMode = InputAreaMode.Disabled
                        ' With no search result rows left, the input area is disabled and these
                        ' function keys are switched off with their captions cleared; otherwise
                        ' the first row is shown.
                        Call Me.ReSetInputArea(False)
                        ''ファンクションボタンは先頭以外では全て押して不可とする
                        Me.uclBaseFunction.F5Enabled = False
                        Me.uclBaseFunction.F8Enabled = False
                        Me.uclBaseFunction.F9Enabled = False
                        Me.uclBaseFunction.F10Enabled = False
                        Me.uclBaseFunction.SF5Enabled = False
                        Me.uclBaseFunction.SF11Enabled = False

                        Me.uclBaseFunction.F5KeyText = String.Empty
                        Me.uclBaseFunction.F8KeyText = String.Empty
                        Me.uclBaseFunction.F9KeyText = String.Empty
                        Me.uclBaseFunction.F10KeyText = String.Empty
                        Me.uclBaseFunction.SF5KeyText = String.Empty
                        Me.uclBaseFunction.SF11KeyText = String.Empty
                    Else
                        ''表示可能行がある場合は先頭へ
                        Me.ShowInputAreaByIndex(0)
                    End If

                    ''置換されたデータの行の表示位置を記録する
                    For Each serialNumber As Integer In frm.SerialNumberList
                        ' Each serial number enters modifiedSerialNumber only once, so repeated
                        ' replaces of the same entry add no duplicates. The holder gets the
                        ' modified flag and a new array only when the dialog returned at least one
                        ' number.
                        If Not Me.modifiedSerialNumber.Contains(serialNumber) Then
                            Me.modifiedSerialNumber.Add(serialNumber)
                        End If
                    Next

                    If frm.SerialNumberList.Count > 0 Then
                        MyDataHolder.IsModified = True
                        MyDataHolder.ModifiedSerialNumber = Me.modifiedSerialNumber.ToArray()
                    End If

                    If noFilter Then
                        Me.ShowInfoPanel("≪表示仕訳がないため絞込解除≫")
                    End If

                End If
            End Using

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF5:一括置換を実行するときに例外が発生しました。", ex)
        Finally
            ' Both objects are released on an early Return or an exception as well. progDlg stays
            ' Nothing unless the dialog was confirmed.
            If progDlg IsNot Nothing Then
                progDlg.Close()
                progDlg.Dispose()
            End If
            If tsukisuData IsNot Nothing Then
                tsukisuData.Dispose()
            End If
        End Try

    End Sub

End Class
