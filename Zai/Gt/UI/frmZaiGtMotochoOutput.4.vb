' Runs the output screen's function keys. F9 checks the screen, then fills exactly one of two
' condition objects, depending on whether the plain ledger or the search ledger option is chosen.
' It then either fetches rows and writes a CSV to a chosen folder, or builds report data plus a
' page tree of account, month and page nodes and hands both to the report engine. F12 closes the
' form, and Shift+F2 pages forward in the focused code editor. F9 relies on shared form state
' (m_BasicInfoData, m_OutputStyle, KiKbn, KessanTsuki, SearchMotochoShijiData), hides progress in
' an inner Finally and re-enables the function keys in an outer one.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Gt.UI.ServiceGateway

Partial Public Class frmZaiGtMotochoOutput
    Inherits frmZaiFwPrintShijiBase

#Region " キーイベント "

    ''' <summary>
    ''' F9が押下された時に実行されます。
    ''' </summary>
    Private Sub frmZaiGtMotochoOutput_F9KeyDown() Handles Me.F9KeyDown

        ' The two nested Try blocks fix the cleanup order: the inner Finally closes the progress
        ' display, then the outer Finally turns the function keys back on. Both run on every exit,
        ' including the early Returns below, the Exit Sub on missing CSV data and a caught
        ' exception.
        Try
            Try

                ' Validate lets the focused control run its pending validation, and IsValidForm
                ' checks the whole form. If either check fails, the handler stops before any
                ' progress display or search work is started.
                If Not Me.Validate() Then
                    Return
                End If
                If Not Me.IsValidForm Then
                    Return
                End If

                ' A True result for the period class and the GetTsukisu month range stops the
                ' output here. This handler shows no message of its own for that case.
                If IsShiwakeZeroKingaku(KiKbn, Me.uclFromOutputMonth.GetTsukisu, Me.uclToOutputMonth.GetTsukisu) Then
                    Return
                End If

                ' プロジェクトがエラーの場合は実行させない
                If m_BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn Then
                    ' The project check runs only when project management is enabled in the basic
                    ' info. It passes the to-month and "0" or "1" depending on optOutputKbn1, and
                    ' a True result cancels the output.
                    If IsProjectCalcErr(Me.uclToOutputMonth.GetTsukisu, CStr(IIf(Me.optOutputKbn1.Checked, "0", "1")), True) Then
                        Return
                    End If
                End If

                ' The progress display is shown and the function keys are disabled before the long
                ' work starts. This keeps the keys from being pressed again, and the Finally
                ' blocks undo both steps.
                ShowProgress()
                SetFunctionKey(False)

                Dim strMotoPaperKbn As String
                strMotoPaperKbn = m_OutputStyle.M_ZaiOutputStyle(0).MotoPaperKbn
                ' A MotoPaperKbn of "1" or "3" hides the print button. Any other value, including
                ' an empty one, shows it, and the tree view is always shown.
                If "1".Equals(strMotoPaperKbn) OrElse "3".Equals(strMotoPaperKbn) Then
                    PrintButtonVisible = False
                Else
                    PrintButtonVisible = True
                End If
                TreeViewVisible = True

                '対象データ(総勘定元帳)
                Dim data As New ZaiGtMotochoData
                ' Both condition objects are created up front and filled in parallel. Only one
                ' survives the mode check further down; the other is set to Nothing.
                Dim searchData As New ZaiGtSearchMotochoLogicData

                '何処の画面から呼び出された処理なのか判断するための変数
                Dim shoriKbn As Integer = 1

                ' In plain ledger mode nothing goes into searchData, because that object is
                ' discarded before use. All the search fields below are filled only in search
                ' ledger mode.
                If Me.optMotochoKino0.Checked = True Then

                ElseIf Me.optMotochoKino1.Checked = True Then

                    searchData.KiKbn = CInt(KiKbn)

                    '決算仕訳区分　0:決算以外の仕訳含む　1:決算仕訳のみ
                    If Me.optKessanShiwake0.Checked = True Then

                        searchData.KessanShiwakeKbn = 0

                    ElseIf Me.optKessanShiwake1.Checked = True Then

                        searchData.KessanShiwakeKbn = 1

                    End If

                    Dim zaifwlogic As New ZaiFwTsukisuCalcLogicGW
                    ' The month and day boundaries from SearchMotochoShijiData are turned into
                    ' dates for the period class. The start and end dates go into DenpyoDateFrom
                    ' and DenpyoDateTo and are converted back into month values just below.
                    Dim denpyodatefrom As Date = zaifwlogic.ConvertGappiToNengetsu(Me.UserContext, CInt(KiKbn), Me.SearchMotochoShijiData.MonthFrom, Me.SearchMotochoShijiData.DayFrom)
                    Dim denpyodateto As Date = zaifwlogic.ConvertGappiToNengetsu(Me.UserContext, CInt(KiKbn), Me.SearchMotochoShijiData.MonthTo, Me.SearchMotochoShijiData.DayTo)

                    ' When a boundary month equals KessanTsuki, that value is copied as it is. Any
                    ' other month is recomputed from the converted date through
                    ' ConvertNengetsuToTsuki.
                    If Me.KessanTsuki = Me.SearchMotochoShijiData.MonthFrom Then
                        searchData.TsukiFrom = Me.KessanTsuki
                    Else
                        searchData.TsukiFrom = zaifwlogic.ConvertNengetsuToTsuki(Me.UserContext, denpyodatefrom)
                    End If
                    If Me.KessanTsuki = Me.SearchMotochoShijiData.MonthTo Then
                        searchData.TsukiTo = Me.KessanTsuki
                    Else
                        searchData.TsukiTo = zaifwlogic.ConvertNengetsuToTsuki(Me.UserContext, denpyodateto)
                    End If

                    '自科目補助コード入力欄
                    searchData.JiKamokuCode = Me.uclShoriKamokuHojoCode.KamokuCode
                    '自補助コード入力欄
                    searchData.JiHojoCode = Me.uclShoriKamokuHojoCode.HojoCode
                    '自部門コード
                    Dim shokiJibumoncode As String
                    ' A department field that is blank or holds only spaces becomes an empty
                    ' string. Otherwise the untrimmed text is kept as it is.
                    If Not Me.uclShoriBumonCode.Text.Trim.Equals(String.Empty) Then
                        shokiJibumoncode = Me.uclShoriBumonCode.Text
                        searchData.JiBumonCode = shokiJibumoncode
                    Else
                        searchData.JiBumonCode = String.Empty
                    End If

                    '自科目補助部門番号の設定
                    '画面呼び出し区分の設定
                    If searchData.JiBumonCode <> String.Empty Then
                        shoriKbn = 3
                    ElseIf searchData.JiHojoCode <> String.Empty Then
                        shoriKbn = 2
                    End If

                    '伝票日付FROM
                    searchData.DenpyoDateFrom = denpyodatefrom
                    '伝票日付TO
                    searchData.DenpyoDateTo = denpyodateto
                    '伝票番号FROM
                    searchData.DenpyoNumberFrom = Me.SearchMotochoShijiData.DenpyoNumberFrom
                    '伝票番号TO
                    searchData.DenpyoNumberTo = Me.SearchMotochoShijiData.DenpyoNumberTo
                    '相手科目コードFROM
                    If Me.SearchMotochoShijiData.KamokuCodeFrom = -1 Then
                        searchData.AiteKamokuCodeFrom = 0
                    Else
                        searchData.AiteKamokuCodeFrom = Me.SearchMotochoShijiData.KamokuCodeFrom
                    End If
                    '相手補助コードFROM
                    searchData.AiteHojoCodeFrom = Me.SearchMotochoShijiData.HojoCodeFrom
                    '相手科目コードTO
                    If Me.SearchMotochoShijiData.KamokuCodeTo = -1 Then
                        searchData.AiteKamokuCodeTo = 0
                    Else
                        searchData.AiteKamokuCodeTo = Me.SearchMotochoShijiData.KamokuCodeTo
                    End If
                    '相手補助コードTO
                    searchData.AiteHojoCodeTo = Me.SearchMotochoShijiData.HojoCodeTo
                    '相手科目借方／貸方区分
                    searchData.AiteKariKashiKbn = CInt(Me.SearchMotochoShijiData.KariKashiKbn)
                    '相手部門コードFROM
                    searchData.AiteBumonCodeFrom = Me.SearchMotochoShijiData.BumonCodeFrom
                    '相手部門コードTO
                    searchData.AiteBumonCodeTo = Me.SearchMotochoShijiData.BumonCodeTo
                    '金額FROM
                    searchData.KingakuFrom = Me.SearchMotochoShijiData.KingakuFrom
                    '金額TO
                    searchData.KingakuTo = Me.SearchMotochoShijiData.KingakuTo
                    '入力区分
                    searchData.InputKbn = Me.SearchMotochoShijiData.InputKbn
                    '税率
                    searchData.ZeiritsuKbn = Me.SearchMotochoShijiData.ZeiritsuKbn
                    '課税区分FROM
                    searchData.KazeiKbnFrom = Me.SearchMotochoShijiData.KazeiKbnFrom
                    '課税区分TO
                    searchData.KazeiKbnTo = Me.SearchMotochoShijiData.KazeiKbnTo
                    '請求区分
                    searchData.SeikyuKbn = Me.SearchMotochoShijiData.SeikyuKbn
                    '税込３１万区分
                    searchData.ZeikomiSanmanKbn = Me.SearchMotochoShijiData.ZeikomiSanmanKbn
                    '摘要
                    searchData.TokureiName = Me.SearchMotochoShijiData.TokureiName
                    '確認マーク内部ID
                    If Me.SearchMotochoShijiData.KakuninMarkNaibuID = -1 Then
                        searchData.KakuninMarkNaibuID = 0
                    Else
                        searchData.KakuninMarkNaibuID = Me.SearchMotochoShijiData.KakuninMarkNaibuID
                    End If
                    '付箋色区分
                    If Me.SearchMotochoShijiData.FusenColorKbn = ZaiFwConst.ClipNoteColorType.NoColor Then
                        searchData.FusenColorKbn = String.Empty
                    Else
                        searchData.FusenColorKbn = NullReplace.NInt(Me.SearchMotochoShijiData.FusenColorKbn).ToString()
                    End If
                    '付箋テキスト
                    searchData.FusenText = Me.SearchMotochoShijiData.FusenText

                    '内部取引区分
                    searchData.NaibuTorihikiKbn = CInt(Me.SearchMotochoShijiData.NaibuTorihikiKbn)

                    ' 20キー対応 Start
                    '摘要１
                    '摘要からの開始残高１
                    searchData.Tekiyo1 = Me.shtTekiyo(0, 0).Text
                    If Not IsNothing(Me.shtTekiyo(1, 0).Value) Then
                        searchData.KaishiZandaka1 = CDec(Me.shtTekiyo(1, 0).Value)
                    End If

                    '摘要２
                    '摘要からの開始残高２
                    searchData.Tekiyo2 = Me.shtTekiyo(0, 1).Text
                    If Not IsNothing(Me.shtTekiyo(1, 1).Value) Then
                        searchData.KaishiZandaka2 = CDec(Me.shtTekiyo(1, 1).Value)
                    End If

                    '摘要３
                    '摘要からの開始残高３
                    searchData.Tekiyo3 = Me.shtTekiyo(0, 2).Text
                    If Not IsNothing(Me.shtTekiyo(1, 2).Value) Then
                        searchData.KaishiZandaka3 = CDec(Me.shtTekiyo(1, 2).Value)
                    End If

                    '摘要４
                    '摘要からの開始残高４
                    searchData.Tekiyo4 = Me.shtTekiyo(0, 3).Text
                    If Not IsNothing(Me.shtTekiyo(1, 3).Value) Then
                        searchData.KaishiZandaka4 = CDec(Me.shtTekiyo(1, 3).Value)
                    End If

                    '摘要５
                    '摘要からの開始残高５
                    searchData.Tekiyo5 = Me.shtTekiyo(0, 4).Text
                    If Not IsNothing(Me.shtTekiyo(1, 4).Value) Then
                        searchData.KaishiZandaka5 = CDec(Me.shtTekiyo(1, 4).Value)
                    End If

                    '摘要６
                    '摘要からの開始残高６
                    searchData.Tekiyo6 = Me.shtTekiyo(0, 5).Text
                    If Not IsNothing(Me.shtTekiyo(1, 5).Value) Then
                        searchData.KaishiZandaka6 = CDec(Me.shtTekiyo(1, 5).Value)
                    End If

                    '摘要７
                    '摘要からの開始残高７
                    searchData.Tekiyo7 = Me.shtTekiyo(0, 6).Text
                    If Not IsNothing(Me.shtTekiyo(1, 6).Value) Then
                        searchData.KaishiZandaka7 = CDec(Me.shtTekiyo(1, 6).Value)
                    End If

                    '摘要８
                    '摘要からの開始残高８
                    searchData.Tekiyo8 = Me.shtTekiyo(0, 7).Text
                    If Not IsNothing(Me.shtTekiyo(1, 7).Value) Then
                        searchData.KaishiZandaka8 = CDec(Me.shtTekiyo(1, 7).Value)
                    End If

                    '摘要９
                    '摘要からの開始残高９
                    searchData.Tekiyo9 = Me.shtTekiyo(0, 8).Text
                    If Not IsNothing(Me.shtTekiyo(1, 8).Value) Then
                        searchData.KaishiZandaka9 = CDec(Me.shtTekiyo(1, 8).Value)
                    End If

                    '摘要１０
                    '摘要からの開始残高１０
                    searchData.Tekiyo10 = Me.shtTekiyo(0, 9).Text
                    If Not IsNothing(Me.shtTekiyo(1, 9).Value) Then
                        searchData.KaishiZandaka10 = CDec(Me.shtTekiyo(1, 9).Value)
                    End If
                    ' 20キー対応 End

                End If

                '期区分
                data.KiKbn = CInt(KiKbn)

                '出力範囲FROM月
                data.TsukiFrom = CInt(Me.uclFromOutputMonth.Value)

                '出力範囲TO月
                data.TsukiTo = CInt(Me.uclToOutputMonth.Value)

                '決算仕訳区分　0:決算以外の仕訳含む　1:決算仕訳のみ
                If Me.optKessanShiwake0.Checked = True Then

                    data.KessanShiwakeKbn = 0

                ElseIf Me.optKessanShiwake1.Checked = True Then

                    data.KessanShiwakeKbn = 1

                End If

                '出力科目
                Select Case True
                    Case Me.optOutputKamoku0.Checked
                        data.OutPutKamoku = 0

                    Case Me.optOutputKamoku1.Checked
                        data.OutPutKamoku = 1

                    Case Me.optOutputKamoku2.Checked
                        data.OutPutKamoku = 2
                End Select

                '自科目コードFROM
                If data.OutPutKamoku = 1 Then
                    If Me.uclFromKamokuCode.Text.Trim.Equals(String.Empty) Then
                        data.JiKamokuCodeFrom = 0
                    Else
                        data.JiKamokuCodeFrom = CInt(Me.uclFromKamokuCode.Text.Trim)
                    End If

                    '自ページFROM
                    If Me.txtFromPage.Text.Trim.Equals(String.Empty) Then
                        data.JiPageFrom = 0
                    Else
                        data.JiPageFrom = CInt(Me.txtFromPage.Text.Trim)
                    End If

                    '自科目コードTO
                    If Me.uclToKamokuCode.Text.Trim.Equals(String.Empty) Then
                        data.JiKamokuCodeTo = 0
                    Else
                        data.JiKamokuCodeTo = CInt(Me.uclToKamokuCode.Text.Trim)
                    End If

                    '自ページTO
                    If Me.txtToPage.Text.Trim.Equals(String.Empty) Then
                        data.JiPageTo = 0
                    Else
                        data.JiPageTo = CInt(Me.txtToPage.Text.Trim)
                    End If
                End If

                '自指定科目１
                If Me.uclKamokuCode1.Text.Trim.Equals(String.Empty) Then
                    data.JiShiteiKamoku1 = 0
                Else
                    data.JiShiteiKamoku1 = CInt(Me.uclKamokuCode1.Text.Trim)
                End If
                '自指定科目２
                If Me.uclKamokuCode2.Text.Trim.Equals(String.Empty) Then
                    data.JiShiteiKamoku2 = 0
                Else
                    data.JiShiteiKamoku2 = CInt(Me.uclKamokuCode2.Text.Trim)
                End If
                '自指定科目３
                If Me.uclKamokuCode3.Text.Trim.Equals(String.Empty) Then
                    data.JiShiteiKamoku3 = 0
                Else
                    data.JiShiteiKamoku3 = CInt(Me.uclKamokuCode3.Text.Trim)
                End If
                '自指定科目４
                If Me.uclKamokuCode4.Text.Trim.Equals(String.Empty) Then
                    data.JiShiteiKamoku4 = 0
                Else
                    data.JiShiteiKamoku4 = CInt(Me.uclKamokuCode4.Text.Trim)
                End If
                '自指定科目５
                If Me.uclKamokuCode5.Text.Trim.Equals(String.Empty) Then
                    data.JiShiteiKamoku5 = 0
                Else
                    data.JiShiteiKamoku5 = CInt(Me.uclKamokuCode5.Text.Trim)
                End If
                '自指定科目６
                If Me.uclKamokuCode6.Text.Trim.Equals(String.Empty) Then
                    data.JiShiteiKamoku6 = 0
                Else
                    data.JiShiteiKamoku6 = CInt(Me.uclKamokuCode6.Text.Trim)
                End If
                '自指定科目７
                If Me.uclKamokuCode7.Text.Trim.Equals(String.Empty) Then
                    data.JiShiteiKamoku7 = 0
                Else
                    data.JiShiteiKamoku7 = CInt(Me.uclKamokuCode7.Text.Trim)
                End If
                '自指定科目８
                If Me.uclKamokuCode8.Text.Trim.Equals(String.Empty) Then
                    data.JiShiteiKamoku8 = 0
                Else
                    data.JiShiteiKamoku8 = CInt(Me.uclKamokuCode8.Text.Trim)
                End If
                '自指定科目９
                If Me.uclKamokuCode9.Text.Trim.Equals(String.Empty) Then
                    data.JiShiteiKamoku9 = 0
                Else
                    data.JiShiteiKamoku9 = CInt(Me.uclKamokuCode9.Text.Trim)
                End If
                '自指定科目１０
                If Me.uclKamokuCode10.Text.Trim.Equals(String.Empty) Then
                    data.JiShiteiKamoku10 = 0
                Else
                    data.JiShiteiKamoku10 = CInt(Me.uclKamokuCode10.Text.Trim)
                End If

                '合計欄出力の有無  0:出力しない 1:出力する
                If Me.optCSV.Checked OrElse Me.optMotochoKino1.Checked Then
                    data.DisableGokeiTenki = False
                Else
                    data.DisableGokeiTenki = Me.optGokeiTenki1.Checked
                End If

                '総勘定元帳取得(画面からの情報をセットする)
                If Me.optMotochoKino0.Checked Then
                    searchData = Nothing
                Else
                    data = Nothing
                End If

                ' The CSV path calls the plain or the search logic depending on the mode, and
                ' passes the same constants 4 and 32 in both cases. Only the plain ledger call
                ' also takes shoriKbn.
                If Me.optCSV.Checked Then        'ＣＳＶの場合
                    Dim ds As CZaiMotochoResultData
                    If Me.optMotochoKino0.Checked Then
                        Dim motochoLogic As New ZaiGtMotochoLogicGW
                        ds = motochoLogic.GetMotochoList(UserContext, shoriKbn, 4, 32, data)
                    Else
                        Dim searchLogic As New ZaiGtSearchMotochoLogicGW
                        ds = searchLogic.GetMotochoList(UserContext, 4, 32, searchData)
                    End If

                    ' Progress is closed before any message or folder dialog appears. It is shown
                    ' again only when a folder has been chosen.
                    CloseProgress()

                    ' データがない場合
                    If ds Is Nothing OrElse ds.C_ZaiMotochoResult.Rows.Count = 0 Then
                        Call UIUtil.ShowMessage(UserContext, "Zai_Err_OutputNoData", "", "", "", "", "", "")
                        Exit Sub
                    End If

                    'フォルダ選択ダイアログを表示
                    Dim ExportPath As String = ExportFolder(False)

                    'フォルダー選択でキャンセルをクリックしている時は、Returnする
                    If ExportPath <> String.Empty Then
                        ShowProgress()
                        CSVOutput(ds, ExportPath, shoriKbn)
                    End If
                Else

                    Dim createLogic As New ZaiGtMotochoOutputCreateLogicGW
                    Dim motochoOutputResult As ZaiGtMotochoOutputResultData = createLogic.CreateReportData(UserContext, shoriKbn, data, searchData)
                    '片面/自動両面の設定は、帳票エンジン用クラスにセットする
                    If Me.optAutoDuplex.Checked Then
                        motochoOutputResult.isDuplex = True
                        motochoOutputResult.isDuplexBackBlankPrint = chkDuplexBackPageBreak.Checked
                    Else
                        motochoOutputResult.isDuplex = False
                        motochoOutputResult.isDuplexBackBlankPrint = False
                    End If

                    '作成してきた総勘定元帳をTreeViewに表示する
                    Dim tree As PageTreeData = Nothing

                    ' The page tree is built only when output data exists. Otherwise tree stays
                    ' Nothing and is passed that way to dataInfo.Add.
                    If motochoOutputResult.OutputDataFlg = True Then
                        Dim kamokucode As Integer = 0
                        Dim tsuki As Integer = -1
                        ' Month nodes are inserted only when three conditions hold together: plain
                        ' ledger mode, the monthly page-change option and page numbering type "1".
                        Dim ChangeTsuki As Boolean = (Me.optMotochoKino0.Checked = True AndAlso m_OutputStyle.M_ZaiOutputStyle(0).MotoChangePageMonthlyKbn = True AndAlso m_OutputStyle.M_ZaiOutputStyle(0).MotoPageRenbanKbn = "1")
                        tree = New PageTreeData
                        tree.Text = "ページ一覧"
                        ' The root node points at page 0.
                        tree.Page = 0   'プレビュー(Ctrl＋F5)が呼ばれた時にページが選択されず先頭ページが出力されます
                        Dim pageNumber As Integer = 1

                        '総勘定元帳に出力されたデータから、科目と月の変わり目を調べながらTrierViewを作成する
                        For Each item As CZaiMotochoHeaderData.C_ZaiMotochoHeaderRow In motochoOutputResult.MotochoHeaderDs.C_ZaiMotochoHeader
                            If kamokucode.Equals(item.KamokuCode) = False Then

                                kamokucode = item.KamokuCode

                                Dim p As New PageTreeData
                                ' The account code 999999999 is shown as "-". For example, code
                                ' 111 with the display name Cash gives the label "111:Cash".
                                p.Text = String.Format("{0}:{1}", If(item.KamokuCode <> 999999999, item.KamokuCode.ToString(), "-"), item.KamokuHyojiName)
                                p.Page = 0
                                tree.Node.Add(p)

                                ' Resetting tsuki to -1 makes the first row of each account open a
                                ' fresh month node, even if its month equals the previous
                                ' account's last month.
                                tsuki = -1
                            End If
                            If ChangeTsuki = True AndAlso tsuki <> item.Tsuki Then
                                Dim t As New PageTreeData
                                tsuki = item.Tsuki
                                ' Each month label is the month number followed by 月. The month
                                ' equal to KessanTsuki is labeled 決算 instead.
                                t.Text = String.Format("{0}月", If(item.Tsuki <> KessanTsuki, item.Tsuki.ToString(), "決算"))
                                tree.Node.Item(tree.Node.Count - 1).Node.Add(t)
                            End If
                            ' A leaf's text is the header's own page value, while its Page is a
                            ' running 1-based position across the whole report. For example, three
                            ' header rows on printed pages 5, 1 and 2 get Page 1, 2 and 3.
                            Dim p2 As New PageTreeData
                            p2.Text = String.Format("{0}", item.Page)
                            p2.Page = pageNumber
                            pageNumber += 1
                            If ChangeTsuki = True Then
                                Dim count As Integer = tree.Node(tree.Node.Count - 1).Node.Count
                                tree.Node(tree.Node.Count - 1).Node(count - 1).Node.Add(p2)
                            Else
                                tree.Node(tree.Node.Count - 1).Node.Add(p2)
                            End If
                        Next
                    End If

                    ' Progress is closed before the confirmation dialogs below.
                    CloseProgress()

                    '出力データなし確認ダイアログの表示
                    Dim startFlg As Boolean = True
                    ' Without output data, the user is asked whether to continue anyway. With
                    ' data, a question appears only when AnMatchUmuFlg reports unmatched balances.
                    ' Only a No answer cancels the start.
                    If motochoOutputResult.OutputDataFlg = False Then
                        If UIUtil.ShowMessage(UserContext, "Zai_Con_OutputNoData", "", "", "", "", "", "") = Windows.Forms.DialogResult.Yes Then
                            startFlg = True
                        Else
                            startFlg = False
                        End If
                    Else
                        If motochoOutputResult.AnMatchUmuFlg Then
                            If UIUtil.ShowMessage(UserContext, "Zai_Con_UnmatchZandaka", "", "", "", "", "", "") = Windows.Forms.DialogResult.Yes Then
                                startFlg = True
                            Else
                                startFlg = False
                            End If
                        End If
                    End If

                    If startFlg Then
                        ' The tree, MotochoEdit and the result are registered together.
                        ' ReportStartCallingAuto then starts the output from the first page,
                        ' because the root node points at page 0.
                        Dim dataInfo As New PrintShijiDataInfo
                        '　帳票処理クラスAdd
                        dataInfo.Add(tree, MotochoEdit, Nothing, motochoOutputResult)
                        ReportStartCallingAuto(dataInfo)
                    End If

                End If

            Catch ex As Exception
                ' The exception is reported to the user and not rethrown. Afterwards the inner
                ' Finally closes progress and the outer one restores the keys.
                UIUtil.ShowErrorMessage("F9:出力開始を押下した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Finally
                CloseProgress()
            End Try
        Finally
            SetFunctionKey(True)
        End Try

    End Sub

    ''' <summary> F12キーが押下された時に実行されます。 </summary>
    Private Sub frmZaiGtMotochoOutput_F12KeyDown() Handles Me.F12KeyDown

        Try
            ' Any exception raised while the form closes is reported in a message and does not
            ' propagate.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了を押下した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Shift+F2 calls PageScroll(True) only when the focused control is a subject, subject sub,
    ''' department or month editor. With any other control focused, nothing happens.
    ''' </summary>
    Private Sub frmZaiGtMotochoOutput_SF2KeyDown() Handles Me.SF2KeyDown

        Try

            If TypeOf Me.ActiveControl Is ZaiFwKamokuIDTextEditor Then

                CType(Me.ActiveControl, ZaiFwKamokuIDTextEditor).PageScroll(True)

            ElseIf TypeOf Me.ActiveControl Is ZaiFwKamokuHojoIDTextEditor Then

                CType(Me.ActiveControl, ZaiFwKamokuHojoIDTextEditor).PageScroll(True)

            ElseIf TypeOf Me.ActiveControl Is ZaiFwBumonIDTextEditor Then

                CType(Me.ActiveControl, ZaiFwBumonIDTextEditor).PageScroll(True)

            ElseIf TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then

                CType(Me.ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(True)

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#End Region

End Class
