' Fills a trial-balance breakdown report form from a result object passed in through the output
' info. OutputEdit keeps that object and its first output-style row in fields, then PrintReport
' does the printing and calls PrintReportOpen each time a new form is opened. PrintReportOpen
' writes the header fields and reads the style row that OutputEdit stored, so OutputEdit has to
' run first. If the result's data flag is off, a single form with only the header is printed.
' Otherwise the detail rows are sorted and laid out up to 120 per form, in two 60-line blocks that
' each carry their own title and page number.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library

Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data

'********************************************************************************
'*　クラス名          ：ZaiGtShisanhyoFormMeisaiOutputEdit
'*　クラス概要        ：試算表（内訳明細）Editクラス
'*　作　成　日        ：2008/01/03
'********************************************************************************
Public Class ZaiGtShisanhyoFormMeisaiOutputEdit
    Inherits ZaiFwEditBase

    ''' <summary>
    ''' Layer list passed to LayerSet each time a form is opened.
    ''' </summary>
    Const Layer As String = "A,B,C" 'レイヤー
    ''' <summary>
    ''' Detail rows are counted with cnt from 0 to 119 on one form: 0 to 59 fill the first block and
    ''' 60 to 119 fill the second. MaxRow60 is both the boundary between the blocks and the cnt
    ''' value of the second block's first line.
    ''' </summary>
    Const MaxRow60 As Integer = 60 'ページあたりの最大行数（１～６０）
    Const MaxRow120 As Integer = 120 'ページあたりの最大行数（６１～１２０）
    ''' <summary>
    ''' Form file name passed to FormOpen; it equals the class name.
    ''' </summary>
    Const Form As String = "ZaiGtShisanhyoFormMeisaiOutputEdit" '様式ファイル名

    '帳票データ
    Dim reportData As New ZaiGtShisanhyoFormOutputResultData
    ''' <summary>
    ''' Set only in OutputEdit and read by PrintReportOpen, so it is Nothing until OutputEdit has
    ''' run.
    ''' </summary>
    Dim outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow

    '********************************************************************************
    '*　機能　     ：編集処理
    '********************************************************************************
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
        ' The Finally block is empty, so any exception from the cast or from PrintReport reaches
        ' the caller unchanged.
        Try
            '帳票データの設定
            reportData = CType(info.Customize, ZaiGtShisanhyoFormOutputResultData)

            '出力項目設定行の取得
            outputStyleRow = reportData.OutputStyleDs.M_ZaiOutputStyle(0)

            '帳票出力編集処理
            PrintReport(Report, info)

        Finally
        End Try
    End Sub

    '********************************************************************************
    '*　機能        ：帳票出力処理
    '********************************************************************************
    Public Sub PrintReport(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        ' フォームオープン済フラグ
        Dim reportOpen As Boolean
        ' 内訳書合計以外の場合
        Dim shosaiFugoKbn As Boolean
        ' Any ShosaiFugoKbn value other than "0" turns the flag on; it is passed as the last
        ' argument of every RSetFormat call below.
        If reportData.OutputStyleDs.M_ZaiOutputStyle(0).ShosaiFugoKbn.Equals("0") Then
            shosaiFugoKbn = False
        Else
            shosaiFugoKbn = True
        End If


        '空出力の場合(ヘッダー１件だけ出力)
        If Not reportData.OutputDataFlg Then

            ' Empty output: one form is opened and filled with header fields only, then closed,
            ' and no detail rows are written.
            Dim zaiGtShisanhyoFormHeaderData As CZaiShisanhyoFormHeaderData
            Try

                '対象データ
                zaiGtShisanhyoFormHeaderData = reportData.ShisanhyoFormHeaderDs(reportData.HairetsuNumber)

                ' The flag is set before PrintReportOpen runs, so the Finally block still closes
                ' the form if opening or filling the header throws.
                reportOpen = True

                '帳票の初期処理
                PrintReportOpen(report, info, zaiGtShisanhyoFormHeaderData)

            Finally
                If reportOpen Then
                    report.FormClose()
                    reportOpen = False
                End If
            End Try
        Else
            '通常データの場合

            '改ページフラグ
            Dim pageFlg As Boolean

            '様式番号
            Dim NoStr1 As Integer = 1
            ' NoStr1 and NoStr2 are the block suffixes in field names, so a row goes to
            ' "KamokuName1(n)" in the first block and to "KamokuName2(n)" in the second.
            Dim NoStr2 As Integer = 2

            Dim zaiGtShisanhyoFormHeaderData As CZaiShisanhyoFormHeaderData
            Dim zaiGtShisanhyoFormUchiMeisaiData As CZaiShisanhyoFormUchiMeisaiData

            '対象データ
            zaiGtShisanhyoFormHeaderData = reportData.ShisanhyoFormHeaderDs(reportData.HairetsuNumber)
            zaiGtShisanhyoFormUchiMeisaiData = reportData.ShisanhyoFormUchiMeisaiDs(reportData.HairetsuNumber)

            ' The body runs at most once: pageFlg is set True after the For loop, and an exception
            ' leaves the loop through the Finally block.
            Do Until pageFlg = True

                reportOpen = True

                '帳票の初期処理
                PrintReportOpen(report, info, zaiGtShisanhyoFormHeaderData)

                Try


                    'ソート済行配列を取得
                    'ソートキー１： 出力区分（１：貸借対照表　２：損益計算書　３：正味財産増減計算書）
                    'ソートキー２： 表区分（０：法人　１：法人 ２：特別会計法人）
                    'ソートキー３： 行連番
                    Dim arrySort() As CZaiShisanhyoFormUchiMeisaiData.C_ZaiShisanhyoFormUchiMeisaiRow =
                        CType(zaiGtShisanhyoFormUchiMeisaiData.C_ZaiShisanhyoFormUchiMeisai.Select("", "OutputKbn ASC,HyoKbn ASC,GyoRenban ASC"),  _
                        CZaiShisanhyoFormUchiMeisaiData.C_ZaiShisanhyoFormUchiMeisaiRow())

                    ' 1つ前の行の「出力区分」を格納する変数
                    Dim intBefoOutputKbn As Integer = -1
                    ' 1つ前の行の「行連番」を格納する変数
                    Dim intBeforeGyoRenban As Integer = -1
                    ' 1つ前の行の「表区分」を格納する変数
                    Dim intBeforeHyoKbn As Integer = -1

                    'メイン処理
                    Dim i As Integer               'ループカウンタ
                    Dim cnt As Integer = 0         '行カウント(初期値0)
                    ' pageCnt is the number printed in the current block's title. It goes up by
                    ' one for the second block and for each new form, and goes back to 1 when
                    ' OutputKbn changes.
                    Dim pageCnt As Integer = 1     'ページ数
                    ' While headerFlg is True, the title goes to the first block's fields
                    ' (Title1/TitlePage1). When rows move into the second block it turns False and
                    ' the Title2 fields are used. It is reset only when a new form opens.
                    Dim headerFlg As Boolean = True
                    Dim breakFlg1 As Boolean = False
                    Dim breakFlg2 As Boolean = False

                    ' cnt is the slot of the row about to be written. The checks below move it for
                    ' group breaks and page breaks before the row is written.
                    For i = 0 To arrySort.Length - 1
                        '★0.改頁判定

                        If i = 0 Then
                            '１件目の場合
                            intBefoOutputKbn = arrySort(i).OutputKbn
                            intBeforeGyoRenban = arrySort(i).GyoRenban
                            intBeforeHyoKbn = arrySort(i).HyoKbn
                        Else
                            '２件目以降の場合

                            '出力区分が異なる場合
                            If intBefoOutputKbn <> arrySort(i).OutputKbn Then
                                'かつ行カウントが０～５９の場合
                                '60行目（59行）で改ページされるのを防止するため
                                If (cnt >= 0) And (cnt < MaxRow60) Then
                                    ' A new OutputKbn that starts while the first block is in use
                                    ' moves on to the second block of the same form and restarts
                                    ' its page number at 1. For example, with cnt=23 the row is
                                    ' written to slot 1 of block 2 with title "(1)".
                                    cnt = MaxRow60
                                    headerFlg = False
                                    pageCnt = 1
                                ElseIf cnt >= MaxRow60 Then
                                    ' A new OutputKbn that starts while the second block is in use
                                    ' closes the form and begins a fresh one at cnt=0 with page
                                    ' number 1.
                                    report.FormClose()
                                    'フラグの初期化
                                    reportOpen = True
                                    '帳票の初期処理
                                    PrintReportOpen(report, info, zaiGtShisanhyoFormHeaderData)
                                    '行カウンタ初期化
                                    cnt = 0
                                    'ページカウンタ初期化
                                    pageCnt = 1
                                    'タイトル出力可
                                    headerFlg = True
                                    ' The two breakFlg variables are only assigned in this method
                                    ' and never read.
                                    breakFlg1 = False
                                    breakFlg2 = True
                                End If
                            Else

                                '行連番(グラフ)が異なる場合
                                '表区分が異なる場合
                                If intBeforeGyoRenban <> arrySort(i).GyoRenban OrElse _
                                   intBeforeHyoKbn <> arrySort(i).HyoKbn Then
                                    '行カウンタをインクリメント

                                    If cnt <> MaxRow60 Then
                                        ' A change of GyoRenban or HyoKbn inside one OutputKbn
                                        ' adds one more to cnt on top of the increment after each
                                        ' row, which leaves a blank line between groups. No blank
                                        ' line is added when the row would start the second block
                                        ' (cnt=60).
                                        cnt += 1
                                    End If

                                    'たまたま59行目だった場合に改頁されないように60行目に設定しなおす
                                    If cnt = 59 Then
                                        ' A group that would begin on the first block's last line
                                        ' (cnt=59) starts at the top of the second block instead.
                                        ' For example, cnt=58 plus the gap gives 59, which is
                                        ' moved to 60.
                                        cnt = MaxRow60
                                    End If

                                    'もしカウントが119で改頁される場合は120行目に設定する
                                    If cnt = 119 Then
                                        ' Likewise, a group that would begin on the second block's
                                        ' last line is pushed to 120, and the check below then
                                        ' opens a new form.
                                        cnt = MaxRow120
                                    End If
                                End If
                                '行カウントが60（59行目）の場合、タイトルを出力しない
                                If cnt = MaxRow60 Then
                                    ' cnt=60 here means the row is the second block's first line,
                                    ' so titles switch to Title2 and the page number goes up. For
                                    ' example, a run of 61 rows is numbered (1) then (2).
                                    headerFlg = False
                                    pageCnt += 1
                                End If
                                '行カウントを判定
                                If cnt = MaxRow120 OrElse cnt = 121 Then
                                    ' cnt is 120 when the row follows slot 119 or when 119 was
                                    ' pushed up, and 121 when the gap is added after slot 119.
                                    ' Either way the row starts a new form at cnt=0, and page
                                    ' numbering continues from the last block.
                                    report.FormClose()
                                    'フラグの初期化
                                    reportOpen = True
                                    '帳票の初期処理
                                    PrintReportOpen(report, info, zaiGtShisanhyoFormHeaderData)
                                    '行カウンタ初期化
                                    cnt = 0
                                    'ページカウンタ加算
                                    pageCnt += 1
                                    'タイトル出力可
                                    headerFlg = True
                                    breakFlg1 = False
                                    breakFlg2 = True
                                End If
                            End If
                        End If

                        ' Titles are written again for every row. Because headerFlg stays the same
                        ' within a block, each write goes to the same fields with the same text.
                        If headerFlg Then
                            '１ページ目にタイトル出力
                            If arrySort(i).OutputKbn = 1 Then
                                report.Text("Title1", "貸借対照表の内訳")
                            ElseIf arrySort(i).OutputKbn = 2 Then
                                report.Text("Title1", "損益計算書の内訳")
                            ElseIf arrySort(i).OutputKbn = 3 Then
                                report.Text("Title1", String.Format("{0}の内訳", _
                                    reportData.OutputStyleDs.M_ZaiOutputStyle(0).ShosaiSeizogenkaHyodai))
                            End If
                            'ページ数
                            report.Text("TitlePage1", "(" & pageCnt & ")")
                        Else
                            '２ページ目にタイトル出力
                            If arrySort(i).OutputKbn = 1 Then
                                report.Text("Title2", "貸借対照表の内訳")
                            ElseIf arrySort(i).OutputKbn = 2 Then
                                report.Text("Title2", "損益計算書の内訳")
                            ElseIf arrySort(i).OutputKbn = 3 Then
                                report.Text("Title2", String.Format("{0}の内訳", _
                                    reportData.OutputStyleDs.M_ZaiOutputStyle(0).ShosaiSeizogenkaHyodai))
                            End If
                            'ページ数
                            report.Text("TitlePage2", "(" & pageCnt & ")")

                        End If

                        ' Slots 0 to 59 map to field indexes 1 to 60 of block 1. For example,
                        ' cnt=0 writes "KamokuCode1(1)".
                        If cnt >= 0 And cnt < MaxRow60 Then
                            '★4.データ部出力（１行カウント目）
                            If arrySort(i).KamokuCode.Equals(String.Empty) Then
                                ' A row with an empty KamokuCode goes into the GassanKamokuName
                                ' field instead of the KamokuName field.
                                report.Text(String.Concat("GassanKamokuName", NoStr1, "(", cnt + 1, ")"), arrySort(i).KamokuName)
                            Else
                                report.Text(String.Concat("KamokuName", NoStr1, "(", cnt + 1, ")"), arrySort(i).KamokuName)
                            End If
                            report.Text(String.Concat("KamokuCode", NoStr1, "(", cnt + 1, ")"), arrySort(i).KamokuCode)
                            report.Text(String.Concat("ZenZandaka", NoStr1, "(", cnt + 1, ")"), _
                                Framework.Library.Strings.RSetFormat(arrySort(i).ZengetsuZandaka, "###,###,###,###,##0", 19, shosaiFugoKbn))
                            report.Text(String.Concat("KariKingaku", NoStr1, "(", cnt + 1, ")"), _
                                Framework.Library.Strings.RSetFormat(arrySort(i).KarikataHasseiGaku, "####,###,###,###", 16, shosaiFugoKbn))
                            report.Text(String.Concat("KashiKingaku", NoStr1, "(", cnt + 1, ")"), _
                                Framework.Library.Strings.RSetFormat(arrySort(i).KashikataHasseiGaku, "####,###,###,###", 16, shosaiFugoKbn))

                            ' The balance format depends on ChohyoKbn: 0 ends in "##0" and 1 ends
                            ' in "###". For any other value no Zandaka field is written.
                            If zaiGtShisanhyoFormHeaderData.C_ZaiShisanhyoFormHeader(0).ChohyoKbn = 0 Then
                                '当月残高
                                report.Text(String.Concat("Zandaka", NoStr1, "(", cnt + 1, ")"), _
                                    Framework.Library.Strings.RSetFormat(arrySort(i).TogetsuZandaka, _
                                    "###,###,###,###,##0", 19, shosaiFugoKbn))
                            ElseIf zaiGtShisanhyoFormHeaderData.C_ZaiShisanhyoFormHeader(0).ChohyoKbn = 1 Then
                                '当月残高
                                report.Text(String.Concat("Zandaka", NoStr1, "(", cnt + 1, ")"), _
                                    Framework.Library.Strings.RSetFormat(arrySort(i).TogetsuZandaka, _
                                    "###,###,###,###,###", 19, shosaiFugoKbn))
                            End If


                        ElseIf cnt >= MaxRow60 AndAlso cnt < MaxRow120 Then
                            '★3.データ部出力（６０～１１９行）

                            If arrySort(i).KamokuCode = String.Empty Then
                                ' Slots 60 to 119 map to field indexes 1 to 60 of block 2 through
                                ' cnt - 59. For example, cnt=60 gives "(1)" and cnt=119 gives
                                ' "(60)".
                                report.Text(String.Concat("GassanKamokuName", NoStr2, "(", (cnt - (MaxRow60 - 1)), ")"), arrySort(i).KamokuName)
                            Else
                                report.Text(String.Concat("KamokuName", NoStr2, "(", (cnt - (MaxRow60 - 1)), ")"), arrySort(i).KamokuName)
                            End If
                            report.Text(String.Concat("KamokuCode", NoStr2, "(", (cnt - (MaxRow60 - 1)), ")"), arrySort(i).KamokuCode)
                            report.Text(String.Concat("ZenZandaka", NoStr2, "(", (cnt - (MaxRow60 - 1)), ")"), _
                                Framework.Library.Strings.RSetFormat(arrySort(i).ZengetsuZandaka, "###,###,###,###,##0", 19, shosaiFugoKbn))
                            report.Text(String.Concat("KariKingaku", NoStr2, "(", (cnt - (MaxRow60 - 1)), ")"), _
                                Framework.Library.Strings.RSetFormat(arrySort(i).KarikataHasseiGaku, "####,###,###,###", 16, shosaiFugoKbn))
                            report.Text(String.Concat("KashiKingaku", NoStr2, "(", (cnt - (MaxRow60 - 1)), ")"), _
                                Framework.Library.Strings.RSetFormat(arrySort(i).KashikataHasseiGaku, "####,###,###,###", 16, shosaiFugoKbn))

                            If zaiGtShisanhyoFormHeaderData.C_ZaiShisanhyoFormHeader(0).ChohyoKbn = 0 Then
                                '当月残高
                                report.Text(String.Concat("Zandaka", NoStr2, "(", (cnt - (MaxRow60 - 1)), ")"), _
                                    Framework.Library.Strings.RSetFormat(arrySort(i).TogetsuZandaka, _
                                    "###,###,###,###,##0", 19, shosaiFugoKbn))
                            ElseIf zaiGtShisanhyoFormHeaderData.C_ZaiShisanhyoFormHeader(0).ChohyoKbn = 1 Then
                                '当月残高
                                report.Text(String.Concat("Zandaka", NoStr2, "(", (cnt - (MaxRow60 - 1)), ")"), _
                                    Framework.Library.Strings.RSetFormat(arrySort(i).TogetsuZandaka, _
                                    "###,###,###,###,###", 19, shosaiFugoKbn))
                            End If
                        End If

                        ' Moves past the slot just written. The next iteration may add a gap line
                        ' or start a block or page break on top of this.
                        cnt += 1

                        '★7.中間変数に格納（出力区分／行連番／表区分）

                        intBefoOutputKbn = arrySort(i).OutputKbn
                        intBeforeGyoRenban = arrySort(i).GyoRenban
                        intBeforeHyoKbn = arrySort(i).HyoKbn

                    Next
                    '全データ処理済みの場合
                    pageFlg = True

                    ' On normal completion the last form is closed here, and clearing the flag
                    ' keeps the Finally block from closing it a second time.
                    report.FormClose()
                    reportOpen = False 'フラグ更新
                Finally
                    ' Reached with the flag still set only when an exception escaped after a form
                    ' was opened.
                    If reportOpen Then
                        report.FormClose()
                    End If
                End Try

            Loop

        End If

    End Sub

    '********************************************************************************
    '*　機能        ：帳票初期処理
    '********************************************************************************
    Public Sub PrintReportOpen(ByVal report As EngineBase, ByVal info As OutputInfoItem, _
        ByVal zaiGtShisanhyoFormHeaderData As CZaiShisanhyoFormHeaderData)

        ' Every later call in this method writes to the form opened here, so the open and the
        ' layer setup must come first.
        report.FormOpen(Form, True)
        report.LayerSet(Layer)

        '色設定
        ColorSetting(report, info, ZaiFwConst.Category.Non)

        '文字描画（全体）
        DrawInfo(report, info, info.ClassName)

        '項目位置設定
        PositionSetting(report, info, info.ClassName)

        '太文字
        SetBoldAll(report)

        ' SeisanKbn is left blank for ChohyoKbn 0 and shows the 精算表 label for 1. For any other
        ' value it is not written.
        If zaiGtShisanhyoFormHeaderData.C_ZaiShisanhyoFormHeader(0).ChohyoKbn = 0 Then
            report.Text("SeisanKbn", "")
        ElseIf zaiGtShisanhyoFormHeaderData.C_ZaiShisanhyoFormHeader(0).ChohyoKbn = 1 Then
            report.Text("SeisanKbn", "※精算表※")
        End If

        report.Text("RuikeiKbn1", zaiGtShisanhyoFormHeaderData.C_ZaiShisanhyoFormHeader(0).RuisekiKbn1)
        report.Text("RuikeiKbn2", zaiGtShisanhyoFormHeaderData.C_ZaiShisanhyoFormHeader(0).RuisekiKbn2)

        ' 項目出力区分のチェック
        If Not outputStyleRow.KomonsakiNumberOutputKbn Then
            ' The client code is printed only when the style row's KomonsakiNumberOutputKbn is
            ' set; the client name below is always printed.
            report.Text("KomonsakiID", String.Empty)
        Else
            report.Text("KomonsakiID", zaiGtShisanhyoFormHeaderData.C_ZaiShisanhyoFormHeader(0).KomonsakiCode)
        End If
        report.Text("KomonsakiName", zaiGtShisanhyoFormHeaderData.C_ZaiShisanhyoFormHeader(0).KomonsakiName)

        '事業年度(FROM）
        report.Text("FromJigyoNendoEra", zaiGtShisanhyoFormHeaderData.C_ZaiShisanhyoFormHeader(0).FromJigyoNendoEra) '元号
        ' The year values go through ReplaceGannen before printing, while era, month and day are
        ' printed as stored.
        report.Text("FromJigyoNendoNen", ReplaceGannen(zaiGtShisanhyoFormHeaderData.C_ZaiShisanhyoFormHeader(0).FromJigyoNendoYear))    '年
        report.Text("FromJigyoNendoTsuki", zaiGtShisanhyoFormHeaderData.C_ZaiShisanhyoFormHeader(0).FromJigyoNendoMonth) '月
        report.Text("FromJigyoNendoHi", zaiGtShisanhyoFormHeaderData.C_ZaiShisanhyoFormHeader(0).FromJigyoNendoDay)    '日
        '事業年度(TO）
        report.Text("ToJigyoNendoEra", zaiGtShisanhyoFormHeaderData.C_ZaiShisanhyoFormHeader(0).ToJigyoNendoEra)          '元号
        report.Text("ToJigyoNendoNen", ReplaceGannen(zaiGtShisanhyoFormHeaderData.C_ZaiShisanhyoFormHeader(0).ToJigyoNendoYear))              '年
        report.Text("ToJigyoNendoTsuki", zaiGtShisanhyoFormHeaderData.C_ZaiShisanhyoFormHeader(0).ToJigyoNendoMonth)        '月
        report.Text("ToJigyoNendoHi", zaiGtShisanhyoFormHeaderData.C_ZaiShisanhyoFormHeader(0).ToJigyoNendoDay)          '日
        '提出日
        report.Text("TeishutsuEra", zaiGtShisanhyoFormHeaderData.C_ZaiShisanhyoFormHeader(0).OutputEra)
        report.Text("TeishutsuNen", ReplaceGannen(zaiGtShisanhyoFormHeaderData.C_ZaiShisanhyoFormHeader(0).OutputNen))
        report.Text("TeishutsuTsuki", zaiGtShisanhyoFormHeaderData.C_ZaiShisanhyoFormHeader(0).OutputTsuki)
        report.Text("Tsukisu", zaiGtShisanhyoFormHeaderData.C_ZaiShisanhyoFormHeader(0).OutputTsukisu)

        '単位
        report.Text("Tanni", zaiGtShisanhyoFormHeaderData.C_ZaiShisanhyoFormHeader(0).Tanni)

        ' 項目出力区分のチェック
        ' 事務所名のチェック
        If Not outputStyleRow.JimushoNameOutputKbn Then
            ' The office name follows the same rule: it is printed only when the style row's
            ' JimushoNameOutputKbn is set.
            report.Text("JimushoName", String.Empty)
        Else
            report.Text("JimushoName", zaiGtShisanhyoFormHeaderData.C_ZaiShisanhyoFormHeader(0).JimushoName)
        End If

    End Sub

End Class
