' Prints the subsidiary ledger detail report through the report engine, one form page per header
' row, with each page's detail rows matched by TotalPage. OutputEdit stores the result data and
' its first output style row in fields, then calls PrintReport, which works out the form file, the
' layer list, the amount format flags and the font-size field suffix from that style row. When
' there is no data, a single header-only page is printed. Otherwise every header row opens, fills
' and closes the form. In Zai duplex output, blank back pages are added so that a new
' account/classification group, and the end of the run, never leave a sheet half used.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports System.Text

''' <summary>
''' 補助元帳(部門先付/按分補助)の印刷編集クラスです
''' </summary>
''' <remarks></remarks>
Public Class ZaiGtHojoMotochoMeisaiOutputEdit
    Inherits Zai.Fw.Report.ZaiFwEditBase

    '補助元帳（明細）の紙サイズマスタの定数
    Private Const FreeA4 As String = "0"            'A4フリー
    ''' <summary>
    ''' The four paper codes pair up by size (0 and 1 are A4, 2 and 3 are B5) and by kind (0 and 2
    ''' free, 1 and 3 form); most branches below test one of those pairings.
    ''' </summary>
    Private Const FormA4 As String = "1"            'A4書式
    Private Const FreeB5 As String = "2"            'B5フリー
    Private Const FormB5 As String = "3"            'B5書式

    ''' <summary>
    ''' Shared by OutputEdit, PrintReport and GetSetItemName. OutputEdit replaces it with the
    ''' caller's data and sets it to Nothing afterwards, so PrintReport and GetSetItemName depend on
    ''' OutputEdit having filled it first.
    ''' </summary>
    Private reportData As New ZaiGtHojoMotochoOutputResultData()
    ''' <summary>
    ''' First row of the output style table, read by PrintReport and GetSetItemName. It is set
    ''' together with reportData in OutputEdit.
    ''' </summary>
    Private outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow

    ''' <summary>
    ''' 補助元帳(部門先付/按分補助)の帳票の印刷処理を行います。
    ''' </summary>
    ''' <param name="report">帳票エンジンのインスタンス</param>
    ''' <param name="info">帳票出力情報</param>
    ''' <remarks></remarks>
    Public Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' The Finally releases reportData even if printing throws. Indexing row 0 requires the
        ' style table to hold at least one row.
        Try
            '帳票出力データを取得
            reportData = CType(info.Customize, ZaiGtHojoMotochoOutputResultData)
            '帳票出力スタイルマスタを取得
            outputStyleRow = reportData.OutputStyleDs.M_ZaiOutputStyle(0)

            '印字処理
            PrintReport(report, info)
        Finally
            '参照型の削除漏れを防ぐ
            reportData = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' 補助元帳(部門先付/按分補助)を印字するプロジェクトを指定します。
    ''' </summary>
    ''' <param name="report">帳票エンジンのインスタンス</param>
    ''' <param name="info">帳票出力情報</param>
    ''' <remarks></remarks>
    Public Sub PrintReport(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' Only paper codes 0 to 3 assign this form name in the Select below; every FormOpen call
        ' uses it.
        Dim openPrintFile As String
        ' True for A4 and False for B5. It is read only when shifting back-side pages (-10 for A4,
        ' -9 for B5).
        Dim bosenStyle As Boolean
        Dim shohizeiKbn As Boolean = False
        Dim searchFugoValue As Boolean = False

        '【補助元帳（明細）】の【紙サイズマスタ】から画像形式に合った補助元帳（明細）専用パジェットを取得する
        Dim motoPaperKbn As String = outputStyleRow.MotoPaperKbn

        ' Picks one of four form files by paper size and by MotoDenpyoNumberKbn. The files without
        ' the "2" suffix are used when that flag is True.
        Select Case (motoPaperKbn)
            Case FreeA4, FormA4
                '【紙サイズマスタ】が「0,1」(FreeA4,FormA4)の場合
                'ピッチ物と変動物のどちらの用紙なのか判別するフラグ
                '専用パジェットを取得
                bosenStyle = True
                '「補助元帳（部門先付・按分補助）_改ページ線A4_digital」
                If outputStyleRow.MotoDenpyoNumberKbn = True Then
                    openPrintFile = "ZaiGtMotochoOutputEdit"
                Else
                    openPrintFile = "ZaiGtMotochoOutputEdit2"
                End If
            Case FreeB5, FormB5
                '紙サイズマスタが 「2,3」(FreeB5,FormB5)の場合
                'ピッチ物と変動物のどちらの用紙なのか判別するフラグ
                '専用パジェットを取得
                bosenStyle = False
                '「補助元帳（部門先付・按分補助）_改ページ線B5_digital」
                If outputStyleRow.MotoDenpyoNumberKbn = True Then
                    openPrintFile = "ZaiGtMotochoB5OutputEdit"
                Else
                    openPrintFile = "ZaiGtMotochoB5OutputEdit2"
                End If
        End Select

        Dim hojoShiteHeaderRows() As CZaiMotochoHeaderData.C_ZaiMotochoHeaderRow
        ' A single layer name. The element is also passed to DrawInfo, and the whole array is the
        ' layer list for SetLayerOffset.
        Dim lineNoInfo() As String = {"TradeMake"}
        ' Passed unchanged to every DrawInfo call as the target height.
        Dim _targetHeight As Double = 11
        Dim columnList As String
        Dim numberSet As Boolean

        ' Builds the comma-separated layer list later given to LayerSet. For example, free A4 with
        ' code display, department code and department management on yields
        ' "TradeMake,A,O,P,Q,J,L,D,E,B,C,N".
        columnList = lineNoInfo(0) + ",A,O,P,Q"

        '通貨単位名、算用数字区分により紙サイズマスタの項目（印字行②④に関わる項目）を求める
        If FreeA4.Equals(motoPaperKbn) OrElse FreeB5.Equals(motoPaperKbn) Then
            '紙サイズマスタ判断（フリー）
            columnList += ",J,L"
        ElseIf FormA4.Equals(motoPaperKbn) OrElse FormB5.Equals(motoPaperKbn) Then
            '紙サイズマスタ判断（書式）

            'ＡＯ専用の場合
            If ReportCommonInfo.Instance.OutputSyurui = OutputSyurui.Ao Then
                ' For form papers only Ao output adds layer M; other output kinds add nothing
                ' here.
                columnList += ",M"
            End If
        End If

        '科目表示項目（印字行①に関わる項目）を求める
        If outputStyleRow.MotoKamokuCodeKbn = True Then
            '勘定科目コード=True
            columnList += ",D,E"
            ' With account codes shown, department layers B and C are added only when the style
            ' also shows department codes.
            If outputStyleRow.MotoBumonCodeKbn = True Then
                '管理コード１～４運用区分=True and 部門コード=True
                '部門表示項目（印字行②に関わる項目）を求める
                columnList += ",B,C"
                ' Layer N is added when either department or project management usage is on; the
                ' same rule repeats in the name branch.
                If (reportData.BumonKanriShiyoKbn) OrElse (reportData.ProjectKanriShiyoKbn) Then
                    '管理コード１～４運用区分=True and 管理コード１～４運用区分=true
                    '印字行②の「部門」の印字項目を求める
                    columnList += ",N"
                End If
            End If
        Else
            '勘定科目コード=False(科目名称)
            columnList += ",H,I"
            ' Mirrors the code branch above, using layers F and G for name display instead of B
            ' and C.
            If outputStyleRow.MotoBumonCodeKbn = True Then
                '管理コード１～４運用区分=True and 部門コード=True
                '部門表示項目（印字行②に関わる項目）を求める
                columnList += ",F,G"
                If (reportData.BumonKanriShiyoKbn) OrElse (reportData.ProjectKanriShiyoKbn) Then
                    '管理コード１～４運用区分=True and 管理コード１～４運用区分=true
                    '印字行②の「部門」の印字項目を求める
                    columnList += ",N"
                End If
            End If
        End If

        '金額科目項目(金額宮)を求める
        numberSet = False
        ' numberSet is only True for free paper with MotoKamokuIndexKbn on. It adds layer K, or R
        ' on even duplex pages in the detail loop.
        If FreeA4.Equals(motoPaperKbn) OrElse FreeB5.Equals(motoPaperKbn) Then
            '補助元帳（明細）の【紙サイズマスタ】（フリー）の場合
            '【出力スタイル】のテキスト名称出力=True
            If outputStyleRow.MotoKamokuIndexKbn = True Then
                '層の重複区間の設定
                numberSet = True
            End If
        End If

        '内訳摘要表示区分チェック
        If reportData.OutputStyleDs.M_ZaiOutputStyle(0).ShosaiFugoKbn.Equals("0") Then
            ' Any ShosaiFugoKbn other than "0" turns this on; it is passed as the last argument to
            ' every amount RSetFormat call.
            searchFugoValue = False
        Else
            searchFugoValue = True
        End If

        '増補改訂の為、消費税金額出力表示の制御は自社の消費税に応じて行わず、システム管理マスタの値のみで制御
        '仕訳金額出力区分の取得処理に伴う改修
        If outputStyleRow.MotoZeigakuGedanOutputKbn = "2" Then
            ' "2" forces tax amounts on and "1" forces them off. Any other value defers to the
            ' base class IsShohizeigakuOutput.
            shohizeiKbn = True
        ElseIf outputStyleRow.MotoZeigakuGedanOutputKbn = "1" Then
            shohizeiKbn = False
        Else
            shohizeiKbn = Me.IsShohizeigakuOutput
        End If
        '改訂(ここまで)


        Dim openFlg As Boolean = False

        ' A header-only page is printed when the output flag is off or there are no detail rows.
        ' This also keeps GetSetItemName, whose First needs at least one row, out of this path.
        If reportData.OutputDataFlg = False OrElse reportData.HojoMotochoMeisaiResultDs.HojoMotochoMeisaiDs.C_ZaiMotochoMeisai.Count = 0 Then
            Try
                'パジェットを開く
                report.FormOpen(openPrintFile, True)     '伝票番号を出力するように改修
                ' Set only after FormOpen returns, so the Finally closes the form only when it was
                ' actually opened.
                openFlg = True

                ' 物理印字された書式を使い印刷時に不要なレイヤーを削除する
                report.LayerSet(columnList & If(numberSet, ",K", ""))

                'テキスト位置補正印字
                Me.DrawInfo(report, info, info.ClassName, lineNoInfo(0), _targetHeight, False)

                'セキュリティ制御処理
                Me.PositionSetting(report, info, info.ClassName)

                '帳票の文字を太文字にする処理
                SetBoldAll(report)

                'タイトル等のヘッダー部分の印字処理(フッター部以外)
                hojoShiteHeaderRows = reportData.HojoMotochoMeisaiResultDs.HojoMotochoHeaderDs.C_ZaiMotochoHeader.Select
                ' Only the first header row is printed here, and the page number is fixed at 1.
                If hojoShiteHeaderRows.Length <> 0 Then
                    report.Text("Title", hojoShiteHeaderRows(0).Title)

                    'ヘッダーの先付項目部コード・先付項目部名の印字処理
                    report.Text("KomonsakiID", hojoShiteHeaderRows(0).KomonsakiCode)
                    report.Text("KomonsakiName", hojoShiteHeaderRows(0).KomonsakiName)
                    ' Page is written as 1 because only this single page is printed.
                    report.Text("Page", 1)
                End If

                '2TIEどちらもの場合は固定なので三試算表と同じく出さない
                If ((FormA4.Equals(motoPaperKbn) OrElse FormB5.Equals(motoPaperKbn)) AndAlso (ReportCommonInfo.Instance.OutputSyurui = OutputSyurui.Ao OrElse ReportCommonInfo.Instance.Color = True)) OrElse reportData.OutputDataFlg = False Then
                    '不要な「部門」ラベルを除去
                    report.Visible("BumonLabel1", False)
                End If
                ' With the output flag off, both department labels are hidden. Otherwise the same
                ' paper/color rules as in the detail loop apply.
                If FreeA4.Equals(motoPaperKbn) OrElse FreeB5.Equals(motoPaperKbn) OrElse ((FormA4.Equals(motoPaperKbn) OrElse FormB5.Equals(motoPaperKbn)) AndAlso ReportCommonInfo.Instance.Color = False) OrElse reportData.OutputDataFlg = False Then
                    '不要な「部門」ラベルを除去
                    report.Visible("BumonLabel2", False)
                End If
            Finally
                'パジェットを閉じる
                If openFlg Then
                    report.FormClose()
                End If
            End Try
        Else
            ' The font-size suffix is computed once from the largest amounts of all detail rows.
            ' It is appended to every amount field name on every page, so all pages share one
            ' size.
            Dim setItem As String = GetSetItemName(motoPaperKbn, outputStyleRow.MotoDenpyoNumberKbn)

            'ヘッダー部分(フッター部のみ)の印字データをあらかじめ取得しておく。
            hojoShiteHeaderRows = reportData.HojoMotochoMeisaiResultDs.HojoMotochoHeaderDs.C_ZaiMotochoHeader.Select

            'ＡＯ専用でかつ紙サイズマスタが「0」の場合、両面印刷でデータのない裏面を印刷します。
            If reportData.isDuplex = True Then
                ' Duplex is switched on once for the whole run, before any page is opened.
                report.Duplex(True)
            End If

            ' Page counter within the current account/classification group. An odd value at print
            ' time means a front side and an even value a back side. After the increment, an even
            ' value means the last page was a front with an empty back.
            Dim iCnt As Integer = 1
            ' Zero means no page has been printed yet, which stops blank-page padding before the
            ' first group.
            Dim iBefKanCd As Integer = 0
            Dim strBefBunCd As String = String.Empty
            ' Replace removes every "Control" in the class name. For example,
            ' "ZaiGtHojoMotochoControl" becomes "ZaiGtHojoMotocho_BackSide", the prefix used for
            ' back-side positioning.
            Dim obPrefix As String = info.ClassName.Replace("Control", "") & "_BackSide"                                      '**2010/08/06 column add 
            ' Read once. It decides which number labels and which number fields are printed for
            ' every detail row.
            Dim denshiChoboShiyoKbn As Boolean = reportData.DenshiChoboShiyoKbn

            ' Each header row produces exactly one form page; its detail rows are those with the
            ' same TotalPage.
            For Each taisyoRow As CZaiMotochoHeaderData.C_ZaiMotochoHeaderRow In hojoShiteHeaderRows

                Dim detailRows As CZaiMotochoMeisaiData.C_ZaiMotochoMeisaiRow()
                Try
                    ' Progress advances once per header row before the page is built, even if
                    ' building it later fails.
                    ReportCommonInfo.Instance.ProgressCurrentValue += 1

                    '**2010/08/06 add start
                    If ReportCommonInfo.Instance.OutputSyurui = OutputSyurui.Zai Then
                        If reportData.isDuplex = True Then
                            '仕入先ごとに出力にしたとき、勘定科目は等しい場合は改ページ制御
                            If reportData.isDuplexBackBlankPrint = True Then
                                ' A new group starts when either the account code or the
                                ' classification code changes. Padding only happens when blank
                                ' back printing is on.
                                If iBefKanCd <> taisyoRow.KamokuCode OrElse strBefBunCd <> taisyoRow.BunruiCode Then
                                    If iBefKanCd <> 0 Then
                                        ' An even counter means the previous group ended on a
                                        ' front side. One blank back page is printed so that the
                                        ' new group starts on a fresh sheet.
                                        If iCnt Mod 2 = 0 Then
                                            ' The blank page uses only layer A, hides the three
                                            ' number labels and puts a full-width space in the
                                            ' footer.
                                            report.FormOpen(openPrintFile, True)
                                            report.LayerSet("A")
                                            report.Visible("lblDenNumber1", False)
                                            report.Visible("lblDenNumber2", False)
                                            report.Visible("lblIchirenNumber", False)
                                            report.Text("PageFooter", "　")
                                            report.FormClose()
                                        End If
                                    End If
                                    ' Every group change resets the counter, so the group's first
                                    ' page counts as a front side.
                                    iCnt = 1
                                End If
                            End If
                        End If
                    End If
                    ' The codes are stored after the group check, so the next header row is
                    ' compared with this one.
                    iBefKanCd = taisyoRow.KamokuCode
                    strBefBunCd = taisyoRow.BunruiCode
                    'パジェットを開く
                    report.FormOpen(openPrintFile, True)     '伝票番号を出力するように改修
                    openFlg = True

                    Dim layerList As String = String.Empty
                    ' K marks front pages and R marks back pages. R is used only on even pages of
                    ' a duplex run.
                    If numberSet Then
                        '追加
                        '*********** 2010/07/29 CHANGE START *****************
                        If reportData.isDuplex = True AndAlso (iCnt Mod 2 = 0) Then
                            layerList = ",R"
                        Else
                            layerList = ",K"
                        End If
                        '追加
                        '*********** 2010/07/29 CHANGE START *****************
                    End If

                    ' 物理印字された書式を使い印刷時に不要なレイヤーを削除する
                    report.LayerSet(columnList & layerList)

                    '**2010/08/06 add end

                    If ReportCommonInfo.Instance.OutputSyurui = OutputSyurui.Zai AndAlso reportData.isDuplex = True AndAlso (iCnt Mod 2 = 0) Then
                        'レイアウト調整
                        'クラフト対応による印字位置調整
                        report.SetLayerOffset(If(bosenStyle, -10, -9), 0, Nothing, lineNoInfo)
                        'テキスト位置補正印字（裏面のため行数はマイナス）
                        Me.DrawInfo(report, info, info.ClassName, lineNoInfo(0), _targetHeight, True)

                        'セキュリティ制御処理（帳票のデキスト配置順に設定を行う）
                        Me.PositionSetting(report, info, obPrefix)

                    Else
                        ' Front pages of a duplex Zai run get an explicit zero offset, so only
                        ' even pages carry the shift.
                        If ReportCommonInfo.Instance.OutputSyurui = OutputSyurui.Zai AndAlso reportData.isDuplex = True Then
                            'レイアウト調整
                            report.SetLayerOffset(0, 0, Nothing, lineNoInfo)
                        End If
                        'テキスト位置補正印字
                        Me.DrawInfo(report, info, info.ClassName, lineNoInfo(0), _targetHeight, False)

                        'セキュリティ制御処理（帳票のデキスト配置順に設定を行う）
                        Me.PositionSetting(report, info, info.ClassName)
                    End If
                    ' Incremented after the front/back choice, so the parity tested above refers
                    ' to this page's position within its group.
                    iCnt += 1

                    '帳票の文字を太文字にする処理
                    SetBoldAll(report)

                    'タイトル等のヘッダー部分(ページ、フッター部分以外)の印字処理
                    report.Text("Title", taisyoRow.Title)

                    'ヘッダーの先付項目部コード・先付項目部名の印字処理
                    report.Text("KomonsakiID", taisyoRow.KomonsakiCode)
                    report.Text("KomonsakiName", taisyoRow.KomonsakiName)

                    '全消費19316の対応　伝票号　表示制御　伝票番号設定区分による印字制御
                    report.Visible("lblDenNumber1", Not denshiChoboShiyoKbn)
                    report.Visible("lblDenNumber2", denshiChoboShiyoKbn)
                    report.Visible("lblIchirenNumber", denshiChoboShiyoKbn)

                    ' With detailed display off, the name and its brackets go to separate fields,
                    ' and the brackets are blank when the name is empty. With it on, one field
                    ' gets the bracketed name.
                    If taisyoRow.KazeiKbnShosaiDispKbn = False Then
                        '「課税区分詳細表示区分」=OFFの時
                        report.Text("KazeiKbnHyojiName1", taisyoRow.KazeiKbnName)
                        If Not taisyoRow.KazeiKbnName.Equals(String.Empty) Then
                            report.Text("KazeiKbnHyojiKakko1", "[")
                            report.Text("KazeiKbnHyojiKakko2", "]")
                        Else
                            report.Text("KazeiKbnHyojiKakko1", "")
                            report.Text("KazeiKbnHyojiKakko2", "")
                        End If
                    Else
                        If Not taisyoRow.KazeiKbnName.Equals(String.Empty) Then
                            '「課税区分詳細表示区分」=ONの時
                            report.Text("KazeiKbnShosai", String.Format("[{0}]", taisyoRow.KazeiKbnName))
                        Else
                            report.Text("KazeiKbnShosai", "")
                        End If
                    End If
                    report.Text("KanjoKamokuCode", taisyoRow.KamokuCode)
                    report.Text("KanjoKamokuName", taisyoRow.KamokuHyojiName)
                    report.Text("Page", taisyoRow.Page)
                    report.Text("Kamoku", taisyoRow.Bunrui)
                    report.Text("KamokuCode(2)", taisyoRow.BunruiCode)

                    ' Short names, under 23 Shift_JIS bytes, go to field (3) and longer ones to
                    ' (4), and the other field is cleared. For example, 11 full-width characters
                    ' are 22 bytes and go to (3); 12 are 24 bytes and go to (4).
                    If Encoding.GetEncoding("Shift_JIS").GetByteCount(taisyoRow.BunruiHyojiName) < 23 Then
                        report.Text("KamokuName(3)", taisyoRow.BunruiHyojiName)
                    Else
                        report.Text("KamokuName(3)", String.Empty)
                    End If

                    If Encoding.GetEncoding("Shift_JIS").GetByteCount(taisyoRow.BunruiHyojiName) < 23 Then
                        report.Text("KamokuName(4)", String.Empty)
                    Else
                        report.Text("KamokuName(4)", taisyoRow.BunruiHyojiName)
                    End If

                    '受け取った年度を改元対応した年度に変換し代入する
                    report.Text("FromJigyoNendoNen", ReplaceGannen(taisyoRow.Nen))

                    ' On form paper, label 1 is hidden for Ao output or color printing.
                    If FormA4.Equals(motoPaperKbn) OrElse FormB5.Equals(motoPaperKbn) Then
                        If ReportCommonInfo.Instance.OutputSyurui = OutputSyurui.Ao OrElse ReportCommonInfo.Instance.Color = True Then
                            '不要な「部門」ラベルを除去
                            report.Visible("BumonLabel1", False)
                        End If
                    End If

                    ' Label 2 is hidden on all free paper, and on form paper when not printing in
                    ' color.
                    If FreeA4.Equals(motoPaperKbn) OrElse FreeB5.Equals(motoPaperKbn) OrElse ((FormA4.Equals(motoPaperKbn) OrElse FormB5.Equals(motoPaperKbn)) AndAlso ReportCommonInfo.Instance.Color = False) Then
                        '不要な「部門」ラベルを除去
                        report.Visible("BumonLabel2", False)
                    End If

                    ' The text is written even when a label was hidden above; visibility and text
                    ' are set independently.
                    report.Text("BumonLabel1", "部門")
                    report.Text("BumonLabel2", "部門")

                    ' Detail rows are fetched by a DataTable filter expression such as
                    ' "TotalPage=3", built from the header row's page.
                    detailRows = CType(reportData.HojoMotochoMeisaiResultDs.HojoMotochoMeisaiDs.C_ZaiMotochoMeisai.Select(String.Format("TotalPage={0}", taisyoRow.TotalPage)), CZaiMotochoMeisaiData.C_ZaiMotochoMeisaiRow())

                    For Each hojoShiteRow As CZaiMotochoMeisaiData.C_ZaiMotochoMeisaiRow In detailRows
                        Dim AiteHojoName As Boolean
                        Dim bumonCodeKbn As Boolean
                        Dim AiteBumonCodeKbn As Boolean

                        ' Counterpart subsidiary names are printed only when the style allows it
                        ' and the row uses subsidiaries.
                        If outputStyleRow.MotoAiteHojoNameKbn AndAlso hojoShiteRow.HojoShiyoKbn Then
                            AiteHojoName = True
                        Else
                            AiteHojoName = False
                        End If

                        ' The own department code prints only when the style shows department
                        ' codes and the row's code is neither Nothing nor empty.
                        If outputStyleRow.MotoBumonCodeKbn AndAlso hojoShiteRow.JiBumonCode IsNot Nothing AndAlso Not hojoShiteRow.JiBumonCode.Equals("") Then
                            bumonCodeKbn = True
                        Else
                            bumonCodeKbn = False
                        End If

                        '相手部門コードの項目を求める
                        If outputStyleRow.MotoBumonCodeKbn AndAlso hojoShiteRow.AiteBumonCode IsNot Nothing AndAlso Not hojoShiteRow.AiteBumonCode.Equals("") Then
                            AiteBumonCodeKbn = True
                        Else
                            AiteBumonCodeKbn = False
                        End If

                        ' The row's Row value becomes the field index, e.g. Row 3 fills
                        ' "DenpyoDate(3)".
                        Dim strRowCnt As String = hojoShiteRow.Row.ToString()

                        report.Text("DenpyoDate(" + strRowCnt + ")", hojoShiteRow.Tsukihi)

                        If Not denshiChoboShiyoKbn Then
                            '伝票番号(印字行④に関わる項目)を求める
                            report.Text("DenpyoNumber(" & strRowCnt & ")", Strings.RSetFormat(CDec(hojoShiteRow.DenpyoNumber), "######", 6))
                        Else
                            '2010/09/07 伝票番号(印字行④に関わる項目)を求める 
                            report.Text("DenpyoNumber2(" & strRowCnt & ")", Strings.RSetFormat(CDec(hojoShiteRow.DenpyoNumber), "######", 6))
                            report.Text("IchirenNumber(" & strRowCnt & ")", Strings.RSetFormat(CDec(hojoShiteRow.SerialNumber), "######", 6))
                        End If

                        'ヘッダーに印字するべき科目コード、科目名、をコントロール毎に一度行を足りないセル行を作ってからnullの場合用意した行に印字する。
                        If AiteHojoName = True Then
                            ' The two flags choose exactly one of four field sets: 1/5 for
                            ' subsidiary plus department, 2/6 for department only, 3/7 for
                            ' subsidiary only, 4/8 for neither. Each set also writes the account
                            ' code right-aligned to four places and trimmed.
                            If AiteBumonCodeKbn = True Then
                                'セル行を作る
                                '科目コードを設定
                                report.Text("KanjoKamokuCode1(" + strRowCnt + ")", Strings.RSetFormat(hojoShiteRow.KamokuCode, "####", 4).Trim)
                                report.Text("KanjoKamokuName1(" + strRowCnt + ")", hojoShiteRow.KamokuHyojiName)
                                '追加
                                report.Text("KanjoKamokuName5(" + strRowCnt + ")", hojoShiteRow.KamokuHyojiName)

                                '相手部門コードを設定
                                report.Text("BumonCode1(" + strRowCnt + ")", hojoShiteRow.AiteBumonCode)
                                '追加
                                report.Text("BumonCode5(" + strRowCnt + ")", hojoShiteRow.AiteBumonCode)

                                '先付項目コードを設定
                                report.Text("HojoKamokuCode1(" + strRowCnt + ")", hojoShiteRow.HojoCode)
                                report.Text("HojoKamokuName1(" + strRowCnt + ")", hojoShiteRow.HojoHyojiName)
                                '追加
                                report.Text("HojoKamokuName5(" + strRowCnt + ")", hojoShiteRow.HojoHyojiName)
                            End If
                        End If

                        '勘定科目郡を集計する場合
                        If AiteHojoName = False Then
                            If AiteBumonCodeKbn = True Then
                                'セル行を作る
                                '科目コードを設定
                                report.Text("KanjoKamokuCode2(" + strRowCnt + ")", Strings.RSetFormat(hojoShiteRow.KamokuCode, "####", 4).Trim)
                                report.Text("KanjoKamokuName2(" + strRowCnt + ")", hojoShiteRow.KamokuHyojiName)
                                '追加
                                report.Text("KanjoKamokuName6(" + strRowCnt + ")", hojoShiteRow.KamokuHyojiName)
                                '相手部門コードを設定
                                report.Text("BumonCode2(" + strRowCnt + ")", hojoShiteRow.AiteBumonCode)
                                '追加
                                report.Text("BumonCode6(" + strRowCnt + ")", hojoShiteRow.AiteBumonCode)
                            End If
                        End If

                        '先付項目郡を集計する場合
                        If AiteHojoName = True Then                                                                                                                 '追加
                            If AiteBumonCodeKbn = False Then                                                                                                        '追加
                                'セル行を作る
                                '科目コードを設定
                                report.Text("KanjoKamokuCode3(" + strRowCnt + ")", Strings.RSetFormat(hojoShiteRow.KamokuCode, "####", 4).Trim)
                                report.Text("KanjoKamokuName3(" + strRowCnt + ")", hojoShiteRow.KamokuHyojiName)
                                '追加
                                report.Text("KanjoKamokuName7(" + strRowCnt + ")", hojoShiteRow.KamokuHyojiName)

                                '先付項目コードを設定
                                report.Text("HojoKamokuCode3(" + strRowCnt + ")", hojoShiteRow.HojoCode)
                                report.Text("HojoKamokuName3(" + strRowCnt + ")", hojoShiteRow.HojoHyojiName)
                                '追加
                                report.Text("HojoKamokuName7(" + strRowCnt + ")", hojoShiteRow.HojoHyojiName)
                            End If                                                                                                                                  '追加
                        End If                                                                                                                                      '追加

                        '勘定科目郡及び先付項目郡を集計する場合
                        If AiteHojoName = False Then
                            If AiteBumonCodeKbn = False Then
                                'セル行を作る
                                '科目コードを設定
                                report.Text("KanjoKamokuCode4(" + strRowCnt + ")", Strings.RSetFormat(hojoShiteRow.KamokuCode, "####", 4).Trim)
                                report.Text("KanjoKamokuName4(" + strRowCnt + ")", hojoShiteRow.KamokuHyojiName)
                                '追加
                                report.Text("KanjoKamokuName8(" + strRowCnt + ")", hojoShiteRow.KamokuHyojiName)
                            End If
                        End If
                        ' The summary is split into two parts. The code below reads both elements,
                        ' so two parts must be returned.
                        Dim detailStr() As String = Strings.StringDivide(hojoShiteRow.Tekiyo, 2, 36)

                        If outputStyleRow.MotoBumonCodeKbn Then
                            ' Tekiyo2 is used only when the own department code prints and either
                            ' part reaches 33 Shift_JIS bytes. The full summary text is written in
                            ' both cases.
                            If bumonCodeKbn = False OrElse (Encoding.GetEncoding("Shift_JIS").GetByteCount(detailStr(0)) < 33 AndAlso Encoding.GetEncoding("Shift_JIS").GetByteCount(detailStr(1)) < 33) Then
                                report.Text("Tekiyo(" + strRowCnt + ")", hojoShiteRow.Tekiyo)
                            Else
                                report.Text("Tekiyo2(" + strRowCnt + ")", hojoShiteRow.Tekiyo)
                            End If
                        Else
                            'FullPackベースMod Start 2010/10/19
                            report.Text("Tekiyo(" + strRowCnt + ")", hojoShiteRow.Tekiyo)
                            'FullPackベースMod End 2010/10/19
                        End If

                        If bumonCodeKbn = True Then
                            '部門コード設定区分=Trueの場合のみ印字する
                            'FullPackベースMod Start 2010/10/19
                            report.Text("JiBumonCode(" + strRowCnt + ")", hojoShiteRow.JiBumonCode)
                            'FullPackベースMod End 2010/10/19
                        End If
                        'FullPackベースMod Start 2010/10/19
                        If outputStyleRow.MotoShohizeiOutputKbn = True Then
                            ' Tax category and rate names are printed per row only when the
                            ' style's tax output flag is on.
                            report.Text("Jodan(" + strRowCnt + ")", hojoShiteRow.JiJodanInputKazeiKbnName)
                            report.Text("ZeiritsuKbn(" + strRowCnt + ")", hojoShiteRow.JiGedanZeiritsuKbnName)
                        End If

                        ' When a tax amount exists and tax output is on, the amount goes to the
                        ' "U" field at width 16 and the tax to the main field at width 18 via
                        ' RSetFormatWithBrackets. Otherwise the amount alone fills the main field.
                        ' The suffix from GetSetItemName is appended in both cases.
                        If Not hojoShiteRow.IsKariKingakuNull Then
                            If hojoShiteRow.IsKariShohizeiKingakuNull = False AndAlso shohizeiKbn <> False Then

                                report.Text("KariKingakuU(" + strRowCnt + ")" + setItem, Strings.RSetFormat(hojoShiteRow.KariKingaku, "####,###,###,##0", 16, searchFugoValue))

                                report.Text("KariKingaku(" + strRowCnt + ")" + setItem, RSetFormatWithBrackets(hojoShiteRow.KariShohizeiKingaku, "####,###,###,##0", 18, searchFugoValue))

                            Else
                                report.Text("KariKingaku(" + strRowCnt + ")" + setItem, Strings.RSetFormat(hojoShiteRow.KariKingaku, "####,###,###,##0", 16, searchFugoValue))
                            End If
                            'FullPackベースMod End 2010/10/19
                            If hojoShiteRow.Syubetsu = 10 Then
                                ' For Syubetsu 10 rows, the invoice add-on name is also printed
                                ' alongside a present debit amount.
                                report.Text("KashiInvoceAddName(" + strRowCnt + ")", hojoShiteRow.JiInvoceAddName)
                            End If
                        End If

                        'FullPackベースMod Start 2010/10/19
                        If Not hojoShiteRow.IsKashiKingakuNull Then
                            ' Same split as the debit side, applied to the credit amount and its
                            ' tax.
                            If hojoShiteRow.IsKashiShohizeiKingakuNull = False AndAlso shohizeiKbn <> False Then

                                report.Text("KashiKingakuU(" + strRowCnt + ")" + setItem, Strings.RSetFormat(hojoShiteRow.KashiKingaku, "####,###,###,##0", 16, searchFugoValue))

                                report.Text("KashiKingaku(" + strRowCnt + ")" + setItem, RSetFormatWithBrackets(hojoShiteRow.KashiShohizeiKingaku, "####,###,###,##0", 18, searchFugoValue))

                            Else
                                report.Text("KashiKingaku(" + strRowCnt + ")" + setItem, Strings.RSetFormat(hojoShiteRow.KashiKingaku, "####,###,###,##0", 16, searchFugoValue))
                            End If
                            'FullPackベースMod End 2010/10/19
                            If hojoShiteRow.Syubetsu = 10 Then
                                report.Text("KariInvoceAddName(" + strRowCnt + ")", hojoShiteRow.JiInvoceAddName)
                            End If
                        End If

                        ' A null balance leaves the field unwritten.
                        If Not hojoShiteRow.IsZandakaNull Then
                            'Mod 2011/12/01 四法対応 Start
                            report.Text("Zandaka(" + strRowCnt + ")" + setItem, Strings.RSetFormat(hojoShiteRow.Zandaka, "####,###,###,##0", 16, searchFugoValue))
                            'Mod 2011/12/01 四法対応 End
                        End If
                        ' Written for every detail row, whatever the amount nulls.
                        report.Text("Rangai(" + strRowCnt + ")", hojoShiteRow.AnMatchKbn)
                    Next

                    ' The footer is written after all detail rows, just before the form is closed.
                    report.Text("PageFooter", taisyoRow.Footer)
                Finally
                    'パジェットを閉じる
                    If openFlg Then
                        report.FormClose()
                        ' Reset so that the next row's Finally does not close a form that failed
                        ' to open.
                        openFlg = False
                    End If
                End Try
            Next

            '**2010/08/06 add start
            If ReportCommonInfo.Instance.OutputSyurui = OutputSyurui.Zai Then
                ' After the last page, an even counter means the final page was a front side, so
                ' one blank back is printed. This check does not test isDuplexBackBlankPrint,
                ' unlike the check inside the loop.
                If reportData.isDuplex = True Then
                    If iCnt Mod 2 = 0 Then
                        report.FormOpen(openPrintFile, True)
                        report.LayerSet("A")
                        report.Visible("lblDenNumber1", False)
                        report.Visible("lblDenNumber2", False)
                        report.Visible("lblIchirenNumber", False)
                        report.Text("PageFooter", "　")
                        report.FormClose()
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' 印字項目を取得します。
    ''' </summary>
    ''' <param name="motoPaperKbn">補助元帳（部門先付・按分補助）の紙サイズ種別</param>
    ''' <param name="motoDenpyoNumberKbn">伝票番号設定区分</param>
    ''' <returns>印字項目</returns>
    ''' <remarks></remarks>
    Private Function GetSetItemName(ByVal motoPaperKbn As String, ByVal motoDenpyoNumberKbn As Boolean) As String
        ' Grouping on the constant 0 puts every detail row in one group, so the three Max values
        ' are over all rows with nulls counted as 0. First needs at least one row, which
        ' PrintReport's else branch ensures.
        Dim maxData As MaxLengthData = _
            (From targetData In reportData.HojoMotochoMeisaiResultDs.HojoMotochoMeisaiDs.C_ZaiMotochoMeisai
            Group By key = 0 Into g = Group
            Select New MaxLengthData With _
                {
                .Karikata = g.Max(Function(x) If(x.IsKariKingakuNull, 0D, Math.Abs(x.KariKingaku))), _
                .Kashikata = g.Max(Function(y) If(y.IsKashiKingakuNull, 0D, Math.Abs(y.KashiKingaku))), _
                .Zandaka = g.Max(Function(z) If(z.IsZandakaNull, 0D, Math.Abs(z.Zandaka))) _
                }).First
        ' Uses the ToString length of the largest absolute amount. For example, 123456789012 gives
        ' 12; a decimal part, if present, also counts.
        Dim maxLength As Integer = Math.Max(maxData.Zandaka.ToString().Length _
                                            , Math.Max(maxData.Karikata.ToString().Length _
                                            , maxData.Kashikata.ToString().Length)
                                            )
        ' formWide means A4 and dataWide means B5, each covering both free and form paper.
        Dim formWide As Boolean = motoPaperKbn = FormA4 Or motoPaperKbn = FreeA4
        Dim dataWide As Boolean = motoPaperKbn = FormB5 Or motoPaperKbn = FreeB5

        'フォントサイズ（金額）
        Select Case (outputStyleRow.MotoKingakuFontSizeKbn)
            ' In automatic mode the suffix depends on paper and number flag. A4 with numbers:
            ' under 10 characters gives none, 10 to 11 gives "_M", otherwise "_S". B5 with
            ' numbers: under 11 gives none, 11 gives "_M", otherwise "_S". B5 without numbers:
            ' under 12 gives none, otherwise "_M". A4 without numbers always gives none.
            Case "0"
                '自動
                If ((formWide) AndAlso (motoDenpyoNumberKbn)) Then
                    Select Case maxLength
                        Case Is < 10
                            Return String.Empty
                        Case Is < 12
                            Return "_M"
                        Case Else
                            Return "_S"
                    End Select
                ElseIf ((dataWide) AndAlso (motoDenpyoNumberKbn)) Then
                    Select Case maxLength
                        Case Is < 11
                            Return String.Empty
                        Case Is < 12
                            Return "_M"
                        Case Else
                            Return "_S"
                    End Select
                ElseIf ((dataWide) AndAlso (motoDenpyoNumberKbn = False)) Then
                    Select Case maxLength
                        Case Is < 12
                            Return String.Empty
                        Case Else
                            Return "_M"
                    End Select
                Else
                    Return ""
                End If
            ' Fixed sizes ignore the amount length: "1" gives no suffix and "2" gives "_M".
            Case "1"
                '標準（10P）
                Return String.Empty
            Case "2"
                '小（9.5P）
                Return "_M"
            ' The smallest size gives "_S", except B5 without numbers, which gets "_M".
            Case "3"
                '極小（9P）
                If ((dataWide) AndAlso (motoDenpyoNumberKbn = False)) Then
                    Return "_M"
                Else
                    Return "_S"
                End If
            ' Unknown codes select the unsuffixed fields.
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Holds the largest absolute debit, credit and balance amounts that GetSetItemName measures.
    ''' </summary>
    Private Structure MaxLengthData
        Dim Karikata As Decimal
        Dim Kashikata As Decimal
        Dim Zandaka As Decimal
    End Structure

End Class
