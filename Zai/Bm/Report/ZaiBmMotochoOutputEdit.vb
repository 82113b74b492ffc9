' Fills a ledger report form for inter-department journal entries, drawn through the report engine
' passed in. Each header row becomes one page, filled with the detail rows that carry its page
' total. OutputEdit takes the result data from the run info, keeps the first output style row, and
' hands off to PrintReport. PrintReport picks the form name and layer list from that style row,
' then either draws a single header-only page or, when the data flag is set, loops over every
' header. GetSetItemName scans all detail amounts to choose a field-name suffix for the amount
' columns. Every page is a FormOpen/FormClose pair, and duplex output to the browser adds shifted
' back-side pages and blank pages.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' 部門別元帳出力（部門間取引仕訳）
''' </summary>
Public Class ZaiBmMotochoOutputEdit
    Inherits ZaiFwEditBase

    ''' <summary>自由A4法定元帳(B4横過去分)</summary>
    Private Const FreeA4 As String = "0"
    ''' <summary>定型A4法定元帳(B4横過去分)</summary>
    Private Const FormA4 As String = "1"
    ''' <summary>自由B5法定元帳(A4横過去分)</summary>
    Private Const FreeB5 As String = "2"
    ''' <summary>定型B5法定元帳(A4横過去分)</summary>
    Private Const FormB5 As String = "3"

    ''公開メソッド ---------------------------------------------------------

    ''' <summary>リストデータ</summary>
    Private reportData As New ZaiBmMotochoOutputResultData
    ''' <summary>
    ''' First row of the output style table, set by OutputEdit and read by PrintReport and
    ''' GetSetItemName for every paper, layer and font choice; unlike reportData it is not reset to
    ''' Nothing after output.
    ''' </summary>
    Private outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow

    ''' <summary>
    ''' 帳票定義体編集処理
    ''' </summary>
    ''' <param name="report">帳票実行クラス</param>
    ''' <param name="info">実行情報</param>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' The Finally drops the reference to the result data even when PrintReport throws, so the
        ' data is held only for the duration of one call.
        Try
            ' Customize is assigned straight into the typed result field, so the run info must
            ' carry a ZaiBmMotochoOutputResultData or the assignment fails.
            Me.reportData = info.Customize
            ' Only row 0 of the style table is used; an empty style table makes this index fail
            ' before anything is drawn.
            outputStyleRow = Me.reportData.OutputStyleDs.M_ZaiOutputStyle(0)
            Me.PrintReport(report, info)
        Finally
            Me.reportData = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Expects OutputEdit to have set reportData and outputStyleRow first. With OutputDataFlg False
    ''' it draws one page holding only header text; otherwise it draws one page per header row plus
    ''' any duplex blank pages.
    ''' </summary>
    Public Sub PrintReport(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        Dim localPaperSetting As String
        Dim isFormA4 As Boolean
        Dim isOutputDebtorAmountIndex As Boolean        '出力科目索引取得設定

        ' The progress maximum grows by one per header row, matching the one-per-row increment
        ' inside the print loop, so progress reaches its end after the last page.
        ReportCommonInfo.Instance.ProgressMaxValue += _
                Me.reportData.BumonMotochoHeaderDs.C_ZaiMotochoHeader.Rows.Count

        '使用する定型帳票を決定する。
        Select Case outputStyleRow.MotoPaperKbn
            ' "free A4 yoko" , "form A4 yoko"
            Case FreeA4, FormA4
                ' isFormA4 only chooses the back-side horizontal shift later: -10 for the A4 forms
                ' and -9 for the B5 forms.
                isFormA4 = True
                ' The form name depends on paper size and on the slip-number setting, giving four
                ' forms in all; the names without the 2 suffix are used when MotoDenpyoNumberKbn
                ' is True.
                If outputStyleRow.MotoDenpyoNumberKbn = True Then
                    localPaperSetting = "ZaiGtMotochoOutputEdit" '元帳出力
                Else
                    localPaperSetting = "ZaiGtMotochoOutputEdit2" '元帳出力
                End If
                ' "free B5 yoko" , "form B5 yoko"
            Case FreeB5, FormB5
                isFormA4 = False
                If outputStyleRow.MotoDenpyoNumberKbn = True Then
                    localPaperSetting = "ZaiGtMotochoB5OutputEdit" '元帳出力
                Else
                    localPaperSetting = "ZaiGtMotochoB5OutputEdit2" '元帳出力
                End If
        End Select

        'パラメータ
        Dim layerArry = New String() {"TradeMake"}
        ' Passed to every DrawInfo call, on both front and back pages, so all pages use the same
        ' value.
        Const INVOICE_RITSU_FONT_SIZE As Double = 11.0

        '出力レイヤの設定（TradeMake,A,O,P,Q は頁数以外共通となる為）
        Dim localLayer As String = layerArry(0) & ",A,O,P,Q"

        ' Example: free A4 with code-only output and department codes gives
        ' "TradeMake,A,O,P,Q,J,L,D,E,B,C"; form paper adds M only for Excel blank-sheet output.
        Select Case outputStyleRow.MotoPaperKbn
            Case FreeA4, FreeB5
                '用紙が自由の場合
                localLayer &= ",J,L"
            Case FormA4, FormB5
                '用紙がフォームの場合
                If ReportCommonInfo.Instance.OutputSyurui = OutputSyurui.ExcelF Then
                    '出力の種類がExcel用白紙印刷ならば、3行目まで出力する
                    localLayer &= ",M"
                End If
        End Select

        '科目コードのみ出力か科目コードとNameを出力するかを判定する
        If outputStyleRow.MotoKamokuCodeKbn Then
            localLayer &= ",D,E"
            If outputStyleRow.MotoBumonCodeKbn Then
                localLayer &= ",B,C"
            End If
        Else
            localLayer &= ",H,I"
            If outputStyleRow.MotoBumonCodeKbn Then
                localLayer &= ",F,G"
            End If
        End If

        '出力科目索引データを出力するか
        isOutputDebtorAmountIndex = False
        ' The literals "0" and "2" are the FreeA4 and FreeB5 values, so the account index layer
        ' can only be turned on for free paper.
        If Me.outputStyleRow.MotoPaperKbn.Equals("0") OrElse Me.outputStyleRow.MotoPaperKbn.Equals("2") Then
            If Me.outputStyleRow.MotoKamokuIndexKbn = True Then
                isOutputDebtorAmountIndex = True
            End If
        End If

        ' False only when ShosaiFugoKbn is exactly "0"; any other value gives True. The flag is
        ' passed to every amount formatting call below.
        Dim 詳細付箋科目表示共通区分 As Boolean
        If Me.reportData.OutputStyleDs.M_ZaiOutputStyle(0).ShosaiFugoKbn.Equals("0") = True Then
            詳細付箋科目表示共通区分 = False
        Else
            詳細付箋科目表示共通区分 = True
        End If

        '消費税額下段表示するか
        Dim isShowShohizeiKingaku As Boolean
        ' "2" forces the tax amount on, "1" forces it off, and any other value falls back to the
        ' base class IsShohizeigakuOutput.
        If outputStyleRow.MotoZeigakuGedanOutputKbn = "2" Then
            isShowShohizeiKingaku = True
        ElseIf outputStyleRow.MotoZeigakuGedanOutputKbn = "1" Then
            isShowShohizeiKingaku = False
        Else
            isShowShohizeiKingaku = Me.IsShohizeigakuOutput
        End If

        ' Tracks whether FormOpen succeeded, so the Finally blocks close only a form that was
        ' actually opened.
        Dim formOpen As Boolean = False
        ' When no output data flag is set, only a single page with the header text is drawn,
        ' without the detail loop or the duplex handling.
        If Me.reportData.OutputDataFlg = False Then
            Try
                'レポートオープン
                report.FormOpen(localPaperSetting, True)

                formOpen = True
                'レイヤ設定
                report.LayerSet(localLayer & If(isOutputDebtorAmountIndex, ",K", ""))

                '帳票オブジェクトの表示制御
                DrawInfo(report, info, info.ClassName, layerArry(0), INVOICE_RITSU_FONT_SIZE, False)

                Me.PositionSetting(report, info, info.ClassName)

                SetBoldAll(report)

                Dim localHeader As CZaiMotochoHeaderData.C_ZaiMotochoHeaderRow() = _
                        reportData.BumonMotochoHeaderDs.C_ZaiMotochoHeader.Select

                ' A non-zero Length converts to True, so the header text is written only when at
                ' least one header row exists; an empty header table still yields a page with
                ' layers set.
                If localHeader.Length Then
                    '項目の設定
                    report.Text("Title", localHeader(0).Title)
                    report.Text("KomonsakiID", localHeader(0).KomonsakiCode)      'フォーム部分の４行目　顧問先コード用
                    report.Text("KomonsakiName", localHeader(0).KomonsakiName)    'フォーム部分の４行目　顧問先名用
                    report.Text("Page", 1)
                End If
            Finally
                '例外が発生したとしても、Openしたレポートは必ずCloseする。
                If formOpen Then
                    report.FormClose()
                End If
            End Try
        Else
            '印刷
            'header取得
            Dim setItemName As String = Me.GetSetItemName(Me.outputStyleRow.MotoPaperKbn, Me.outputStyleRow.MotoDenpyoNumberKbn)

            ' Select with no filter returns every header row in table order, and that order is the
            ' page order.
            Dim localHeader() As CZaiMotochoHeaderData.C_ZaiMotochoHeaderRow = _
                        reportData.BumonMotochoHeaderDs.C_ZaiMotochoHeader.Select

            '伝票番号を伝票印字のように記載するか
            Dim isDenshiChoboShiyoKbn As Boolean = Me.reportData.DenshiChoboShiyoKbn
            ' Duplex is switched on in the engine once, before any page is opened.
            If Me.reportData.isDuplex Then
                '両面印刷の場合、用紙の両面に印字する
                report.Duplex(True)
            End If

            ' duplexPage is the 1-based number of the next page within the current sequence; it is
            ' reset on an account change only in the browser blank-back mode, and otherwise keeps
            ' counting across all pages.
            Dim duplexPage As Integer = 1
            ' Starting values that cannot match a real account, so the first row always counts as
            ' an account change.
            Dim nowKamokuCode As Integer = 0
            Dim nowKamokuBunruiCode As String = String.Empty

            For Each row As CZaiMotochoHeaderData.C_ZaiMotochoHeaderRow In localHeader
                Try
                    ' One progress step per header row, taken even if drawing that page later
                    ' throws.
                    ReportCommonInfo.Instance.ProgressCurrentValue += 1

                    If ReportCommonInfo.Instance.OutputSyurui = OutputSyurui.Browser AndAlso Me.reportData.isDuplex = True _
                        AndAlso Me.reportData.isDuplexBackBlankPrint = True Then
                        '出力先が画面の場合、両面印刷の時に両面白紙出力されるか確認し、両面白紙印刷する場合の時の処理　開始
                        '科目が変わった場合、裏面に１枚出力する
                        If nowKamokuCode <> row.KamokuCode OrElse nowKamokuBunruiCode <> row.BunruiCode Then
                            ' A blank back page is inserted only when the previous account
                            ' ended on a front page. duplexPage counts pages within the
                            ' current account from 1, so an even value here means the last
                            ' page drawn was odd, on the front. nowKamokuCode 0 means no
                            ' account has been printed yet, so nothing is inserted before the
                            ' first page.
                            If nowKamokuCode <> 0 AndAlso duplexPage Mod 2 = 0 Then
                                'フォームを開く
                                report.FormOpen(localPaperSetting, True)
                                ' The blank back page gets only layer A, no slip-number labels and
                                ' a full-width space footer.
                                report.LayerSet("A")
                                report.Visible("lblDenNumber1", False)
                                report.Visible("lblDenNumber2", False)
                                report.Visible("lblIchirenNumber", False)
                                report.Text("PageFooter", "　")
                                report.FormClose()
                            End If
                            ' Reset so the new account's first page is numbered 1 and therefore
                            ' drawn as a front side.
                            duplexPage = 1
                        End If
                        '出力先が画面の場合、両面印刷の時に両面白紙出力されるか確認し、両面白紙印刷する場合の時の処理　終了
                    End If

                    ' Remembered after the blank-page check so the next row is compared against
                    ' this row's account and subclass.
                    nowKamokuCode = row.KamokuCode
                    nowKamokuBunruiCode = row.BunruiCode

                    'レポートオープン
                    report.FormOpen(localPaperSetting, True)

                    ' Set after each successful open; the Finally below resets it so a failed open
                    ' on the next row is not closed by mistake.
                    formOpen = True

                    Dim additionalLayer As String = String.Empty
                    If isOutputDebtorAmountIndex Then
                        ' duplexPage is the number of the page being drawn within the
                        ' current account. Even pages are back sides, so in duplex they get
                        ' index layer R instead of K.
                        If Me.reportData.isDuplex AndAlso duplexPage Mod 2 = 0 Then
                            additionalLayer = ",R"
                        Else
                            additionalLayer = ",K"
                        End If
                    End If
                    'レイヤ設定
                    report.LayerSet(localLayer & additionalLayer)

                    ' Even-numbered pages in browser duplex output are back sides: the TradeMake
                    ' layer is shifted left and the positions come from the class name with the
                    ' "_BackSide" suffix.
                    If ReportCommonInfo.Instance.OutputSyurui = OutputSyurui.Browser AndAlso Me.reportData.isDuplex = True _
                        AndAlso duplexPage Mod 2 = 0 Then
                        '出力先が画面の場合、集計表を両面印刷される時に現在のページが偶数 (2ページ目)なら、裏面の書式で集計表を出力する
                        report.SetLayerOffset(If(isFormA4, -10, -9), 0, Nothing, layerArry)
                        Me.DrawInfo(report, info, info.ClassName, layerArry(0), INVOICE_RITSU_FONT_SIZE, True)
                        Me.PositionSetting(report, info, info.ClassName & "_BackSide")
                    Else
                        ' Front pages in browser duplex output set the offset back to zero, so a
                        ' shift from an earlier back page is not left on the layer.
                        If ReportCommonInfo.Instance.OutputSyurui = OutputSyurui.Browser AndAlso Me.reportData.isDuplex = True Then
                            '出力先が画面の場合、集計表を両面印刷される時に現在のページが奇数(1ページ目)なら、ずらす幅を元に戻し、通常の書式で集計表を出力する
                            report.SetLayerOffset(0, 0, Nothing, layerArry)
                        End If
                        '帳票オブジェクトの表示制御
                        Me.DrawInfo(report, info, info.ClassName, layerArry(0), INVOICE_RITSU_FONT_SIZE, False)
                        Me.PositionSetting(report, info, info.ClassName)
                    End If
                    ' Incremented after the front/back choice, so the next row sees the number of
                    ' the page it will draw.
                    duplexPage += 1

                    SetBoldAll(report)

                    '項目の設定
                    report.Text("Title", row.Title)
                    report.Text("KomonsakiID", row.KomonsakiCode)      'フォーム部分の４行目　顧問先コード用
                    report.Text("KomonsakiName", row.KomonsakiName)    'フォーム部分の４行目　顧問先名用

                    'ヘッダーのところ
                    report.Visible("lblDenNumber1", Not isDenshiChoboShiyoKbn)
                    report.Visible("lblDenNumber2", isDenshiChoboShiyoKbn)
                    report.Visible("lblIchirenNumber", isDenshiChoboShiyoKbn)

                    ' Without detail display the name goes to its own field, and the bracket
                    ' fields are filled only when the name is non-empty. With detail display, a
                    ' single field receives the bracketed name or an empty string.
                    If row.KazeiKbnShosaiDispKbn = False Then
                        report.Text("KazeiKbnHyojiName1", row.KazeiKbnName)

                        If row.KazeiKbnName.Equals(String.Empty) = False Then
                            report.Text("KazeiKbnHyojiKakko1", "[")
                            report.Text("KazeiKbnHyojiKakko2", "]")
                        Else
                            report.Text("KazeiKbnHyojiKakko1", "")
                            report.Text("KazeiKbnHyojiKakko2", "")
                        End If
                    Else
                        If row.KazeiKbnName.Equals(String.Empty) = False Then
                            report.Text("KazeiKbnShosai", String.Format("[{0}]", row.KazeiKbnName))
                        Else
                            report.Text("KazeiKbnShosai", "")
                        End If
                    End If

                    report.Text("KanjoKamokuCode", row.KamokuCode)
                    report.Text("KanjoKamokuName", row.KamokuHyojiName)
                    ' Page comes from the header row itself rather than from duplexPage, so
                    ' inserted blank pages do not change the printed page numbers.
                    report.Text("Page", row.Page)
                    report.Text("Kamoku", row.Bunrui)  '分類
                    report.Text("KamokuCode(2)", row.BunruiCode)  '分類ｺｰﾄﾞ
                    report.Text("KamokuName(3)", row.BunruiHyojiName)  '分類補助科目名
                    report.Text("FromJigyoNendoNen", ReplaceGannen(row.Nen))

                    '行データ
                    Dim localLines As CZaiMotochoMeisaiData.C_ZaiMotochoMeisaiRow() = _
                                        reportData.BumonMotochoMeisaiDs.C_ZaiMotochoMeisai.Select( _
                                                String.Format("TotalPage = {0}", row.TotalPage))

                    ' Set for every detail row from the style flag and the row's subaccount flag.
                    Dim isAiteHojoName As Boolean

                    ' Each line writes only the fields of one of four field-name groups, numbered
                    ' 1 to 4, chosen by the subaccount-name flag and the department-code flag.
                    For Each meisaiRow As CZaiMotochoMeisaiData.C_ZaiMotochoMeisaiRow In localLines
                        If outputStyleRow.MotoAiteHojoNameKbn = True AndAlso meisaiRow.HojoShiyoKbn = True Then
                            isAiteHojoName = True
                        Else
                            isAiteHojoName = False
                        End If

                        '行の値を設定する。
                        '取引相手部門コードは設定されていたら、部門コードをセットしてTrue
                        Dim isAiteBumonCode As Boolean
                        ' isAiteBumonCode is declared without an initializer, so it starts False
                        ' and stays False for every line when department codes are off. Otherwise
                        ' it is True only for a non-empty counterparty department code.
                        If outputStyleRow.MotoBumonCodeKbn Then
                            If Not meisaiRow.AiteBumonCode.Equals("") _
                            AndAlso Not meisaiRow.AiteBumonCode Is Nothing Then
                                isAiteBumonCode = True
                            Else
                                isAiteBumonCode = False
                            End If
                        End If
                        '行番号の文字列化
                        Dim rowStr As String = meisaiRow.Row.ToString

                        ' Every field name carries the line number in parentheses, for example
                        ' "DenpyoDate(3)", so line slots on the form are addressed by the row's
                        ' Row value.
                        report.Text("DenpyoDate(" & rowStr & ")", meisaiRow.Tsukihi) '月日

                        ' Slip numbers go to DenpyoNumber without the electronic-ledger setting,
                        ' and to DenpyoNumber2 plus IchirenNumber with it, matching the labels
                        ' shown above.
                        If isDenshiChoboShiyoKbn = False Then
                            '伝票番号
                            report.Text("DenpyoNumber(" & rowStr & ")", _
                                    Strings.RSetFormat(meisaiRow.DenpyoNumber, "######", 6))
                        Else
                            '伝票番号
                            report.Text("DenpyoNumber2(" & rowStr & ")", _
                                    Strings.RSetFormat(meisaiRow.DenpyoNumber, "######", 6))
                            '一連
                            report.Text("IchirenNumber(" & rowStr & ")", _
                                    Strings.RSetFormat(meisaiRow.SerialNumber, "######", 6))
                        End If

                        ' Group 1, subaccount name and department code: the account code is
                        ' formatted to width 4 and trimmed, and the name, department code and
                        ' subaccount name are each written to paired fields.
                        If isAiteHojoName = True Then
                            If isAiteBumonCode = True Then
                                report.Text("KanjoKamokuCode1(" & rowStr & ")", _
                                        Strings.RSetFormat(meisaiRow.KamokuCode, "####", 4).Trim)
                                report.Text("KanjoKamokuName1(" & rowStr & ")", meisaiRow.KamokuHyojiName)
                                report.Text("KanjoKamokuName5(" & rowStr & ")", meisaiRow.KamokuHyojiName)
                                report.Text("BumonCode1(" & rowStr & ")", meisaiRow.AiteBumonCode) '借方部門コード
                                report.Text("BumonCode5(" & rowStr & ")", meisaiRow.AiteBumonCode) '貸方部門コード
                                report.Text("HojoKamokuCode1(" & rowStr & ")", meisaiRow.HojoCode)  '借方補助科目コード
                                report.Text("HojoKamokuName1(" & rowStr & ")", meisaiRow.HojoHyojiName)  '借方補助科目名
                                report.Text("HojoKamokuName5(" & rowStr & ")", meisaiRow.HojoHyojiName)  '貸方補助科目名
                            End If
                        End If

                        ' Group 2, department code without subaccount name: the same paired
                        ' account and department fields, using suffixes 2 and 6.
                        If isAiteHojoName = False Then
                            If isAiteBumonCode = True Then
                                report.Text("KanjoKamokuCode2(" & rowStr & ")", _
                                        Strings.RSetFormat(meisaiRow.KamokuCode, "####", 4).Trim)
                                report.Text("KanjoKamokuName2(" & rowStr & ")", meisaiRow.KamokuHyojiName)
                                report.Text("KanjoKamokuName6(" & rowStr & ")", meisaiRow.KamokuHyojiName)
                                report.Text("BumonCode2(" & rowStr & ")", meisaiRow.AiteBumonCode) '借方部門コード 
                                report.Text("BumonCode6(" & rowStr & ")", meisaiRow.AiteBumonCode) '貸方部門コード
                            End If
                        End If


                        ' Group 3, subaccount name without department code: account and subaccount
                        ' fields with suffixes 3 and 7.
                        If isAiteHojoName = True AndAlso isAiteBumonCode = False Then
                            report.Text("KanjoKamokuCode3(" & rowStr & ")", _
                                        Strings.RSetFormat(meisaiRow.KamokuCode, "####", 4).Trim)
                            report.Text("KanjoKamokuName3(" & rowStr & ")", meisaiRow.KamokuHyojiName)
                            report.Text("KanjoKamokuName7(" & rowStr & ")", meisaiRow.KamokuHyojiName)
                            report.Text("HojoKamokuCode3(" & rowStr & ")", meisaiRow.HojoCode) '借方補助科目コード
                            report.Text("HojoKamokuName3(" & rowStr & ")", meisaiRow.HojoHyojiName) '借方補助科目名
                            report.Text("HojoKamokuName7(" & rowStr & ")", meisaiRow.HojoHyojiName) '貸方補助科目名
                        End If


                        ' Group 4, neither flag set: only the account code and the paired names
                        ' with suffixes 4 and 8.
                        If isAiteHojoName = False AndAlso isAiteBumonCode = False Then
                            report.Text("KanjoKamokuCode4(" & rowStr & ")", _
                                        Strings.RSetFormat(meisaiRow.KamokuCode, "####", 4).Trim)
                            report.Text("KanjoKamokuName4(" & rowStr & ")", meisaiRow.KamokuHyojiName)
                            report.Text("KanjoKamokuName8(" & rowStr & ")", meisaiRow.KamokuHyojiName)
                        End If

                        '摘要
                        report.Text("Tekiyo(" & rowStr & ")", meisaiRow.Tekiyo)    '摘要１

                        '補助　内税とか外税とか消費税のソレ

                        If outputStyleRow.MotoShohizeiOutputKbn = True Then
                            ' The input tax category and tax rate names are written only when the
                            ' style row enables tax output.
                            report.Text("Jodan(" & rowStr & ")", meisaiRow.JiJodanInputKazeiKbnName)
                            report.Text("ZeiritsuKbn(" & rowStr & ")", meisaiRow.JiGedanZeiritsuKbnName)
                        End If

                        '借方・貸方・残高は数値なのでFixed
                        If meisaiRow.IsKariKingakuNull = False Then
                            ' When a tax amount exists and display is on, the amount moves to the
                            ' U field at width 16 and the tax goes into the plain field at width
                            ' 18. Otherwise the amount alone fills the plain field. setItemName is
                            ' appended, for example "KariKingaku(3)_M".
                            If meisaiRow.IsKariShohizeiKingakuNull = False AndAlso isShowShohizeiKingaku <> False Then
                                report.Text("KariKingakuU(" & rowStr & ")" & setItemName, _
                                        Strings.RSetFormat(meisaiRow.KariKingaku, "####,###,###,##0", 16, 詳細付箋科目表示共通区分))
                                report.Text("KariKingaku(" & rowStr & ")" & setItemName, _
                                        RSetFormatWithBrackets(meisaiRow.KariShohizeiKingaku, "####,###,###,##0", 18, 詳細付箋科目表示共通区分))
                            Else
                                report.Text("KariKingaku(" & rowStr & ")" & setItemName, _
                                        Strings.RSetFormat(meisaiRow.KariKingaku, "####,###,###,##0", 16, 詳細付箋科目表示共通区分))
                            End If


                            ' For Syubetsu 10 the invoice name of a debit line is written to the
                            ' credit-side field, and the credit block below writes to the
                            ' debit-side field.
                            If meisaiRow.Syubetsu = 10 Then
                                report.Text("KashiInvoceAddName(" & rowStr & ")", meisaiRow.JiInvoceAddName)
                            End If
                        End If

                        ' Same layout rule as the debit side, applied to the credit amount and its
                        ' tax amount.
                        If meisaiRow.IsKashiKingakuNull = False Then
                            If meisaiRow.IsKashiShohizeiKingakuNull = False AndAlso isShowShohizeiKingaku <> False Then
                                report.Text("KashiKingakuU(" & rowStr & ")" & setItemName, _
                                        Strings.RSetFormat(meisaiRow.KashiKingaku, "####,###,###,##0", 16, 詳細付箋科目表示共通区分))
                                report.Text("KashiKingaku(" & rowStr & ")" & setItemName, _
                                        RSetFormatWithBrackets(meisaiRow.KashiShohizeiKingaku, "####,###,###,##0", 18, 詳細付箋科目表示共通区分))
                            Else
                                report.Text("KashiKingaku(" & rowStr & ")" & setItemName, _
                                        Strings.RSetFormat(meisaiRow.KashiKingaku, "####,###,###,##0", 16, 詳細付箋科目表示共通区分))
                            End If


                            ' Mirror of the debit case: a credit line with Syubetsu 10 writes its
                            ' invoice name to the debit-side field.
                            If meisaiRow.Syubetsu = 10 Then
                                report.Text("KariInvoceAddName(" & rowStr & ")", meisaiRow.JiInvoceAddName)
                            End If
                        End If

                        ' The balance uses the same width 16 and suffix as the amounts, so all
                        ' three columns change font size together.
                        If meisaiRow.IsZandakaNull = False Then
                            report.Text("Zandaka(" & rowStr & ")" & setItemName, _
                                Strings.RSetFormat(meisaiRow.Zandaka, "####,###,###,##0", 16, 詳細付箋科目表示共通区分))
                        End If

                        'レンジ
                        report.Text("Rangai(" & rowStr & ")", meisaiRow.AnMatchKbn)
                    Next

                    'ページの終わり
                    report.Text("PageFooter", row.Footer)
                Finally
                    ' Closing in Finally ends each page even when filling it throws. Resetting
                    ' formOpen keeps a later failed FormOpen from triggering a second close.
                    If formOpen Then
                        '例外が発生したとしても、Openしたレポートは必ずCloseする。
                        report.FormClose()
                        formOpen = False
                    End If
                End Try
            Next

            ' After the last account, an even duplexPage means the final page was a front side, so
            ' a blank back is added. This check does not look at isDuplexBackBlankPrint.
            If ReportCommonInfo.Instance.OutputSyurui = OutputSyurui.Browser AndAlso Me.reportData.isDuplex = True _
                AndAlso duplexPage Mod 2 = 0 Then
                '出力先が画面の場合、両面印刷の時に両面白紙出力されるか確認し、両面白紙印刷する場合の時の処理　開始

                'フォームを開く
                report.FormOpen(localPaperSetting, True)
                ' Same blank-page layout as the one inserted between accounts.
                report.LayerSet("A")
                report.Visible("lblDenNumber1", False)
                report.Visible("lblDenNumber2", False)
                report.Visible("lblIchirenNumber", False)
                report.Text("PageFooter", "　")
                report.FormClose()
                '出力先が画面の場合、両面印刷の時に両面白紙出力されるか確認し、両面白紙印刷する場合の時の処理　終了
            End If
        End If

    End Sub

    ''' <summary>
    ''' 印字する項目が増える条件に応じた項目名を生成する。
    ''' </summary>
    ''' <param name="motoPaperKbn">選択されている「用紙種類」</param>
    ''' <param name="motoDenpyoNumberKbn">選択されている「伝票用紙」</param>
    ''' <returns>項目名に付加する文字列</returns>
    ''' <remarks>
    ''' 出力項目が増える条件という特定の値を渡し、その値に応じて印字する項目名に付加する文字列を返す。
    ''' メソッド内で用紙種類に応じた大きさを印字対象とした項目から、最大文字数を求める。
    ''' </remarks>
    Private Function GetSetItemName(ByVal motoPaperKbn As String, ByVal motoDenpyoNumberKbn As Boolean) As String
        ' Holds the suffix returned to the amount field names: empty, "_M" or "_S".
        Dim setItemName As String
        Dim maxLangthData As MaxLengthData

        ' Grouping every detail row under the constant key 0 yields one group. First then takes
        ' that single result, so the maxima cover all pages, not just one.
        maxLangthData = reportData.BumonMotochoMeisaiDs.C_ZaiMotochoMeisai _
                        .GroupBy(Function(targetData) 0, Function(targetData) targetData, _
                                 Function(key, e) New With {Key key, Key .group = e}) _
                        .Select(Function(x)
                                    Dim ret As New MaxLengthData
                                    With ret
                                        ' Absolute values are used, so a negative amount counts by
                                        ' its digits without the minus sign.
                                        .Karikata = x.group.Max(Function(y) Math.Abs(y.KariKingaku))
                                        .Kashikata = x.group.Max(Function(y) Math.Abs(y.KashiKingaku))
                                        .Zandaka = x.group.Max(Function(y) Math.Abs(y.Zandaka))
                                    End With
                                    Return ret
                                End Function).First

        'Maxの長さを測る
        Dim maxLength As Integer = Math.Max(maxLangthData.Zandaka.ToString.Length, _
                                            Math.Max(maxLangthData.Karikata.ToString.Length, _
                                                     maxLangthData.Kashikata.ToString.Length))

        ' Paper values "0" and "1" are A4 and "2" and "3" are B5, matching the constants at the
        ' top of the class.
        Dim localFormA4 As Boolean = (motoPaperKbn = "1" Or motoPaperKbn = "0")
        Dim localFormB5 As Boolean = (motoPaperKbn = "3" Or motoPaperKbn = "2")


        '大きい場合はフォントを小さくする項目名の指定
        Select Case outputStyleRow.MotoKingakuFontSizeKbn
            ' Automatic mode: the first matching paper/slip case sets the thresholds, and only one
            ' case can match. Example: A4 with slip numbers and a maximum of 10 digits gives "_M",
            ' while 12 or more gives "_S".
            Case "0"
                '自動
                Select Case True
                    Case localFormA4 And motoDenpyoNumberKbn
                        Select Case maxLength
                            Case Is < 10
                                setItemName = String.Empty
                            Case Is < 12
                                setItemName = "_M"
                            Case Else
                                setItemName = "_S"
                        End Select
                    ' A4 without slip numbers or B5 with them: fewer than 11 digits needs no
                    ' suffix, exactly 11 gives "_M", more gives "_S".
                    Case (localFormA4 And Not motoDenpyoNumberKbn) _
                         Or (localFormB5 And motoDenpyoNumberKbn)
                        Select Case maxLength
                            Case Is < 11
                                setItemName = String.Empty
                            Case Is < 12
                                setItemName = "_M"
                            Case Else
                                setItemName = "_S"
                        End Select
                    ' B5 without slip numbers never drops below the "_M" size: fewer than 12
                    ' digits gives no suffix and anything longer gives "_M".
                    Case localFormB5 And Not motoDenpyoNumberKbn
                        Select Case maxLength
                            Case Is < 12
                                setItemName = String.Empty
                            Case Else
                                setItemName = "_M"
                        End Select
                End Select
            ' Manual settings ignore the digit count: "1" keeps the normal fields and "2" always
            ' uses "_M".
            Case "1"
                '縮小A
                setItemName = String.Empty
            Case "2"
                '縮小B
                setItemName = "_M"
            ' "3" asks for the smallest fields, but B5 without slip numbers only goes down to
            ' "_M", as in automatic mode.
            Case "3"
                '縮小C
                If localFormB5 And Not motoDenpyoNumberKbn Then
                    setItemName = "_M"
                Else
                    setItemName = "_S"
                End If
        End Select

        ' The suffix is appended to the amount and balance field names, so each suffix needs
        ' matching fields on the chosen form.
        Return setItemName
    End Function
    ''' <summary>
    ''' 複数の項目で,,長さを判定するためのデータ
    ''' </summary>
    Private Structure MaxLengthData
        ''' <summary>
        ''' Largest absolute debit amount over all detail rows.
        ''' </summary>
        Public Karikata As Decimal
        ''' <summary>
        ''' Largest absolute credit amount over all detail rows.
        ''' </summary>
        Public Kashikata As Decimal
        ''' <summary>
        ''' Largest absolute balance over all detail rows.
        ''' </summary>
        Public Zandaka As Decimal
    End Structure

End Class
