' Fills a spreadsheet template with a subsidiary-account summary. The top block holds the period
' dates and the unit. Then, for each account code, it writes a heading row, one row per
' sub-account with monthly, opening and cumulative figures, and a total row. OutputEdit is the
' entry point: it resolves colours, opens the form, selects the sheet, stores the output-style
' row, then calls MakeHeader and MakeMeisai in that order. The colour fields and the style row are
' class state that OutputEdit sets and the two builders read, so the builders depend on OutputEdit
' having run first.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data.FwkConst
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Report.Engine.FwkReportConst
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Hj.Data
Imports ExcelCreator

'****************************************************************************
'機能      :補助集計表:エクセル出力クラス
'
'備考      :
'
'更新履歴  :(V3.2)2021/02/22 新規作成
'        :(V3.3)2021/09/07 物品異動
'****************************************************************************
Public Class ZaiHjShukeiOutputEdit_exl
    Inherits ZaiFwEditBase

    ''----------------------------------------------------------------------
    ''色項目
    ''---------------------------------------------------------------------
    Dim m_ColorTitle As Integer 'タイトル色
    ''' <summary>
    ''' Background for header rows 5–6 and for each account total row; OutputEdit takes it from the
    ''' "b1" entry of the category colour list.
    ''' </summary>
    Dim m_ColorTotalRow As Integer '集計行色
    ''' <summary>
    ''' Colour of all borders drawn from row 4 down, in both builders; it is read from the same "c1"
    ''' entry as m_ColorTitle, so the two hold the same value.
    ''' </summary>
    Dim m_ColorBorder As Integer    '罫線色

    ''' <summary>
    ''' Form name handed to report.FormOpen; the opened template must contain a sheet named 補助集計表,
    ''' which OutputEdit selects next.
    ''' </summary>
    Const Form As String = "ZaiHjShukeiOutputEdit"   'フォーム名称
    ''' <summary>
    ''' Full-width space placed between the client ID and the client name in cell A4.
    ''' </summary>
    Const ZenKaku As String = "　"
    Const HanKaku As String = " "
    ''' <summary>
    ''' Kagetsu value that switches the AE4 header text from the "month N" form to the year-end
    ''' form.
    ''' </summary>
    Const KessanThuki As Integer = 13   '決算月
    '''''' （追加）
    Const HojoCodeZZZZZ As String = "ZZZZZ"
    ''' <summary>
    ''' Text written to column F instead of the sub-account code when that code is "ZZZZZ".
    ''' </summary>
    Const Asterisk As String = "'***"
    ''----------------------------------------------------------------------
    '負の場合の符号
    'マイナス符号を用いる場合
    Private m_MinusReplacement As Boolean   '置換使用設定（システム区分=1の場合）
    ''----------------------------------------------------------------------
    '符号表示区分
    Const MinusFugo As String = "0"     'マイナス符号を用いる場合
    ''' <summary>
    ''' ShosaiFugoKbn value that makes MakeMeisai set m_MinusReplacement to True; "0" sets it to
    ''' False and any other value raises an exception before output.
    ''' </summary>
    Const SankakuFugo As String = "1"     '△マーク（カンマの手前）

    ''' <summary>
    ''' Set from the first row of OutputStyleDs in OutputEdit before MakeMeisai runs; MakeMeisai
    ''' reads its ShosaiFugoKbn first thing, so it cannot run without this being set.
    ''' </summary>
    Private m_OutputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow    '--- 出力条件テーブル行

    '****************************************************************
    '機能      : 出力編集処理
    '
    '用途      :
    '
    '備考      : EditBaseのOutputEditをオーバーライドする。
    '****************************************************************
    Public Overloads Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' Holds info.Customize cast to the result type; it carries the style, header and detail
        ' datasets used below.
        Dim zaiHjShukeiOutputResultData As ZaiHjShukeiOutputResultData
        ' Turned True immediately before FormOpen is called, so the Finally block closes the form
        ' only when an open was attempted.
        Dim formOpenFlag As Boolean = False
        Try
            ' Builds the colour list from the object category; the three GetExColor lookups below
            ' pick entries from it by key.
            Dim zaiFwCategoryColorDataArray() As ZaiCategoryColorData = GetCategoryColorList(GetCategoryColor(ZaiFwConst.Category.obj))
            '色設定
            ColorSetting(report, info, ZaiFwConst.Category.mst)
            ' Applied in MakeHeader to the foreground and box lines of the title range O1:V1.
            m_ColorTitle = GetExColor(zaiFwCategoryColorDataArray, "c1")
            m_ColorTotalRow = GetExColor(zaiFwCategoryColorDataArray, "b1")                     '小計
            m_ColorBorder = GetExColor(zaiFwCategoryColorDataArray, "c1")               '罫線色

            ' Throws InvalidCastException if Customize holds another type; the form is not yet
            ' open at that point, so nothing needs closing. Header and style tables are read at
            ' index 0, so each must hold at least one row.
            zaiHjShukeiOutputResultData = CType(info.Customize, ZaiHjShukeiOutputResultData)

            'フォームオープン
            formOpenFlag = True : report.FormOpen(Form, True)
            'シートの指定
            report.Sheet("補助集計表")
            '出力条件の取得
            m_OutputStyleRow = zaiHjShukeiOutputResultData.OutputStyleDs.M_ZaiOutputStyle(0)
            'ヘッダーの作成
            MakeHeader(report, zaiHjShukeiOutputResultData.ShukeiOutputHeaderDs.C_ZaiShukeiOutputHeader(0))
            '明細の作成
            MakeMeisai(report, CType(zaiHjShukeiOutputResultData.ShukeiOutputMeisaiDs.C_ZaiShukeiOutputMeisai.Select(), CZaiShukeiOutputMeisaiData.C_ZaiShukeiOutputMeisaiRow()))
        Catch ex As Exception
            'Throwすることは決定しているのでログは不要。
            Throw
        Finally
            ' FormClose runs both on success and when a builder's exception is rethrown, so the
            ' form is released on every path that reached FormOpen.
            If formOpenFlag = True Then
                report.FormClose()
            End If
            ' Drops only the local reference; the datasets themselves stay with info.
            zaiHjShukeiOutputResultData = Nothing
        End Try
    End Sub

    '****************************************************************
    '機能      : ヘッダーの作成
    '
    '用途      :
    '
    '備考      :
    '****************************************************************
    Private Sub MakeHeader(ByVal report As EngineBase, ByVal shukeiOutputHeader As CZaiShukeiOutputHeaderData.C_ZaiShukeiOutputHeaderRow)
        ' Writes the fixed top area: title frame in row 1, client in A4, from/to dates in AC3 and
        ' AC4, the as-of text in AE4, the unit in AJ4, then the borders and background of the
        ' two-row column heading in rows 5–6.
        Dim engineExcel As EngineExcel
        Try
            'エクセルエンジンにキャスト
            Dim xls As XlsCreator = CType(report, EngineExcel).xlsCreator
            ' Same cast as for xls; if report is not an EngineExcel, it throws before anything is
            ' written. The heading borders below split rows 5–6 at the same column boundaries
            ' (F|G, I|J, L|M, O|P, R|S, U|V, X|Y, AA|AB, AD|AE, AG|AH) that MakeMeisai draws on
            ' data rows, so a column change has to be made in both places. L|M, AD|AE and AG|AH
            ' are drawn on row 6 only, leaving J–O and AB–AJ as single group headings in row 5.
            engineExcel = CType(report, EngineExcel)

            'タイトル行の色設定
            engineExcel.ForeColorSetting("O1:V1", m_ColorTitle)

            '罫線設定
            engineExcel.LineSetting("O1:V1", xlBoxType.all, 100663296, m_ColorTitle)

            '顧問先名称を表示
            xls.Cell("A4").Value = UserContext.Komonsaki.KomonsakiID & ZenKaku & UserContext.Komonsaki.Name

            '開始日付の設定
            xls.Cell("AC3").Value = ChangeGanNen(String.Format("自 {0}{1,2}年{2,2}月{3,2}日", shukeiOutputHeader.FromJigyoNendoGengo, _
                                                                                         shukeiOutputHeader.FromJigyoNendoYear, _
                                                                                         shukeiOutputHeader.FromJigyoNendoMonth, _
                                                                                         shukeiOutputHeader.FromJigyoNendoDay))

            '終了日付の設定
            xls.Cell("AC4").Value = ChangeGanNen(String.Format("至 {0}{1,2}年{2,2}月{3,2}日", shukeiOutputHeader.ToJigyoNendoGengo, _
                                                                                             shukeiOutputHeader.ToJigyoNendoYear, _
                                                                                             shukeiOutputHeader.ToJigyoNendoMonth, _
                                                                                             shukeiOutputHeader.ToJigyoNendoDay))
            ' Kagetsu 13 marks the year-end month, so AE4 shows only the output year followed by
            ' 決算月; any other value shows year, month and the month count in brackets.
            If shukeiOutputHeader.Kagetsu = KessanThuki Then    '決算月は13
                ' The {1,2} width right-aligns a one-digit year, so year 1 becomes " 1年", which
                ' ChangeGanNen turns into 元年.
                xls.Cell("AE4").Value = ChangeGanNen(String.Format("{0}{1,2}年 決算月", shukeiOutputHeader.OutputGengo, _
                                                                                         shukeiOutputHeader.OutputNen))
            Else
                ' Every number field is padded to two characters, so OutputTsuki 9 and Kagetsu 6
                ' give " 9月現在 ( 6ヶ月目)" after the year.
                xls.Cell("AE4").Value = ChangeGanNen(String.Format("{0}{1,2}年{2,2}月現在 ({3,2}ヶ月目)", shukeiOutputHeader.OutputGengo, _
                                                                                                       shukeiOutputHeader.OutputNen, _
                                                                                                       shukeiOutputHeader.OutputTsuki, _
                                                                                                       shukeiOutputHeader.Kagetsu))
            End If
            '単位の設定
            xls.Cell("AJ4").Value = "単位 " & shukeiOutputHeader.Tanni

            '罫線設定①
            engineExcel.LineSetting("A4:AJ4", LinePosition.top, 33554432, m_ColorBorder)
            '罫線設定②
            engineExcel.LineSetting("A5:AJ5", LinePosition.bottom, 33554432, m_ColorBorder)
            '罫線設定③ 勘定科目コード罫線
            engineExcel.LineSetting("J5:O5", LinePosition.top, 16777216, m_ColorBorder)
            '罫線設定
            engineExcel.LineSetting("J6:O6", LinePosition.bottom, 16777216, m_ColorBorder)
            '罫線設定
            engineExcel.LineSetting("AB5:AJ5", LinePosition.top, 16777216, m_ColorBorder)
            '罫線設定
            engineExcel.LineSetting("AB6:AJ6", LinePosition.bottom, 16777216, m_ColorBorder)
            '罫線設定
            engineExcel.LineSetting("A6:AJ6", LinePosition.top, 16777216, m_ColorBorder)
            '罫線設定
            engineExcel.LineSetting("A5:A6", LinePosition.left, 33554432, m_ColorBorder)
            '罫線設定
            engineExcel.LineSetting("F5:F6", LinePosition.right, 16777216, m_ColorBorder)
            '罫線設定
            engineExcel.LineSetting("G5:G6", LinePosition.left, 16777216, m_ColorBorder)
            '罫線設定
            engineExcel.LineSetting("I5:I6", LinePosition.right, 16777216, m_ColorBorder)
            '罫線設定
            engineExcel.LineSetting("J5:J6", LinePosition.left, 16777216, m_ColorBorder)
            '罫線設定
            engineExcel.LineSetting("L6", LinePosition.right, 16777216, m_ColorBorder)
            '罫線設定
            engineExcel.LineSetting("M6", LinePosition.left, 16777216, m_ColorBorder)
            '罫線設定
            engineExcel.LineSetting("O5:O6", LinePosition.right, 16777216, m_ColorBorder)
            '罫線設定
            engineExcel.LineSetting("P5:P6", LinePosition.left, 16777216, m_ColorBorder)
            '罫線設定
            engineExcel.LineSetting("R5:R6", LinePosition.right, 16777216, m_ColorBorder)
            '罫線設定
            engineExcel.LineSetting("S5:S6", LinePosition.left, 16777216, m_ColorBorder)
            '罫線設定
            engineExcel.LineSetting("U5:U6", LinePosition.right, 16777216, m_ColorBorder)
            '罫線設定
            engineExcel.LineSetting("V5:V6", LinePosition.left, 16777216, m_ColorBorder)
            '罫線設定
            engineExcel.LineSetting("X5:X6", LinePosition.right, 16777216, m_ColorBorder)
            '罫線設定
            engineExcel.LineSetting("Y5:Y6", LinePosition.left, 16777216, m_ColorBorder)
            '罫線設定
            engineExcel.LineSetting("AA5:AA6", LinePosition.right, 16777216, m_ColorBorder)
            '罫線設定
            engineExcel.LineSetting("AB5:AB6", LinePosition.left, 16777216, m_ColorBorder)
            '罫線設定
            engineExcel.LineSetting("AD6", LinePosition.right, 16777216, m_ColorBorder)
            '罫線設定
            engineExcel.LineSetting("AE6", LinePosition.left, 16777216, m_ColorBorder)
            '罫線設定
            engineExcel.LineSetting("AG6", LinePosition.right, 16777216, m_ColorBorder)
            '罫線設定
            engineExcel.LineSetting("AH6", LinePosition.left, 16777216, m_ColorBorder)
            '罫線設定
            engineExcel.LineSetting("AJ5:AJ6", LinePosition.right, 33554432, m_ColorBorder)

            '背景色の設定
            engineExcel.BackColorSetting("A5:AJ6", m_ColorTotalRow)

        Catch ex As Exception
            'Throwすることは決定しているのでログは不要。
            Throw
        End Try
    End Sub

    '****************************************************************
    '機能      : 明細の作成
    '
    '用途      :
    '
    '備考      :
    '****************************************************************
    Private Sub MakeMeisai(ByVal report As EngineBase, ByVal shukeiOutputMeisaiData() As CZaiShukeiOutputMeisaiData.C_ZaiShukeiOutputMeisaiRow)
        ' Builds the detail area from row 7 down. It maps the sign setting to m_MinusReplacement,
        ' counts the rows needed, and copies template row 6 into the rows below. It then walks the
        ' data once, writing an account heading whenever KamokuCode differs from the previous row,
        ' one line per sub-account, and a total row whenever the code differs from the next row.
        ' Rows must arrive grouped by KamokuCode, because both the count and the output find
        ' groups only by comparing neighbours.
        Dim engineExcel As EngineExcel
        ' Last sheet row written; it starts at 6 and is incremented before each write, so the
        ' first account heading lands on row 7.
        Dim insertIndex As Integer

        Try
            'システム区分　システム固定値で設定します
            If m_OutputStyleRow.ShosaiFugoKbn.Equals(MinusFugo) Then 'マイナス符号を用いる場合
                ' The flag is passed unchanged as the last argument of every RSetFormat call
                ' below, for detail and total rows alike.
                m_MinusReplacement = False
            ElseIf m_OutputStyleRow.ShosaiFugoKbn.Equals(SankakuFugo) Then '△マークを用いる場合
                ' True for "1", the setting the constant describes as the △ mark before the comma.
                m_MinusReplacement = True
            Else
                ' Thrown before any template row is copied, so an unknown sign setting leaves the
                ' detail area untouched.
                Throw New Pap05ArgumentException("負の場合の符号表現にエラーデータがあります。")
            End If

            '-----------------------------------------
            '合計行数を計算する
            '-----------------------------------------
            Dim rowCount As Integer : rowCount = 0  '行数
            ' -1 serves as "no previous account", so the first row always opens a group; this
            ' relies on no KamokuCode being -1.
            Dim tmpCompKamokuCode As Integer : tmpCompKamokuCode = -1   '勘定科目コード比較用

            '行数計算
            For Each drShukeiOutputMeisaiRow As CZaiShukeiOutputMeisaiData.C_ZaiShukeiOutputMeisaiRow _
                                              In shukeiOutputMeisaiData
                '科目毎
                If tmpCompKamokuCode <> drShukeiOutputMeisaiRow.KamokuCode Then
                    ' Each new account adds two rows, its heading and its total. Example: codes
                    ' 100, 100, 200 give 2+1+1+2+1 = 7. Empty input gives 0, so neither the copy
                    ' loop nor the output loop runs and only the header is filled.
                    rowCount = rowCount + 2
                    tmpCompKamokuCode = drShukeiOutputMeisaiRow.KamokuCode
                End If
                '補助科目
                rowCount = rowCount + 1
            Next

            'エクセル操作オブジェクト
            Dim xls As XlsCreator = CType(report, EngineExcel).xlsCreator
            ' Same cast as xls; both need report to be an EngineExcel.
            engineExcel = CType(report, EngineExcel)

            '合計行数分行をコピー
            For index As Integer = 1 To rowCount - 1
                ' Copies template row 6 into the rowCount-1 rows directly below it, one row per
                ' pass, before any value is written.
                xls.RowCopy(6, 6 + index)
            Next

            '初期挿入行数
            insertIndex = 6

            '内容を出力する
            For compIndex As Integer = 0 To shukeiOutputMeisaiData.Length - 1
                '科目毎の処理
                If compIndex - 1 < 0 OrElse _
                   (shukeiOutputMeisaiData(compIndex - 1).KamokuCode <> shukeiOutputMeisaiData(compIndex).KamokuCode) Then

                    '挿入位置の設定
                    insertIndex = insertIndex + 1

                    '初期表示
                    '「科目コードが前の行と異なる場合」
                    xls.Cell("A" & insertIndex.ToString).Value = "【"
                    ' Merges B:C on the heading row so the account name centres across both cells,
                    ' between the 【 in A and the 】 in D; the account code goes in E.
                    xls.Cell("B" & insertIndex.ToString & ":C" & insertIndex.ToString).Attr.Joint = True
                    xls.Cell("B" & insertIndex.ToString).Value = shukeiOutputMeisaiData(compIndex).KamokuHyojiName
                    xls.Cell("B" & insertIndex.ToString).Attr.PosHorz = xlPosHorz.Center
                    xls.Cell("D" & insertIndex.ToString).Value = "】"
                    xls.Cell("E" & insertIndex.ToString).Value = shukeiOutputMeisaiData(compIndex).KamokuCode

                    '科目行
                    engineExcel.LineSetting("A" + insertIndex.ToString + ":AJ" & insertIndex.ToString, LinePosition.top, 117440512, m_ColorBorder)
                    ' The outer left edge uses the same constant as the AJ right edge and the
                    ' header's outer edges. The inner dividers below use the constant shared with
                    ' the header's inner dividers.
                    engineExcel.LineSetting("A" + insertIndex.ToString, LinePosition.left, 33554432, m_ColorBorder)
                    engineExcel.LineSetting("F" + insertIndex.ToString, LinePosition.right, 16777216, m_ColorBorder)
                    engineExcel.LineSetting("G" + insertIndex.ToString, LinePosition.left, 16777216, m_ColorBorder)
                    engineExcel.LineSetting("I" + insertIndex.ToString, LinePosition.right, 16777216, m_ColorBorder)
                    engineExcel.LineSetting("J" + insertIndex.ToString, LinePosition.left, 16777216, m_ColorBorder)
                    engineExcel.LineSetting("L" + insertIndex.ToString, LinePosition.right, 16777216, m_ColorBorder)
                    ' These pairs repeat the heading's column boundaries; on data rows L|M, AD|AE
                    ' and AG|AH run the full row height.
                    engineExcel.LineSetting("M" + insertIndex.ToString, LinePosition.left, 16777216, m_ColorBorder)
                    engineExcel.LineSetting("O" + insertIndex.ToString, LinePosition.right, 16777216, m_ColorBorder)
                    engineExcel.LineSetting("P" + insertIndex.ToString, LinePosition.left, 16777216, m_ColorBorder)
                    engineExcel.LineSetting("R" + insertIndex.ToString, LinePosition.right, 16777216, m_ColorBorder)
                    engineExcel.LineSetting("S" + insertIndex.ToString, LinePosition.left, 16777216, m_ColorBorder)
                    engineExcel.LineSetting("U" + insertIndex.ToString, LinePosition.right, 16777216, m_ColorBorder)
                    engineExcel.LineSetting("V" + insertIndex.ToString, LinePosition.left, 16777216, m_ColorBorder)
                    engineExcel.LineSetting("X" + insertIndex.ToString, LinePosition.right, 16777216, m_ColorBorder)
                    engineExcel.LineSetting("Y" + insertIndex.ToString, LinePosition.left, 16777216, m_ColorBorder)
                    engineExcel.LineSetting("AA" + insertIndex.ToString, LinePosition.right, 16777216, m_ColorBorder)
                    engineExcel.LineSetting("AB" + insertIndex.ToString, LinePosition.left, 16777216, m_ColorBorder)
                    engineExcel.LineSetting("AD" + insertIndex.ToString, LinePosition.right, 16777216, m_ColorBorder)
                    engineExcel.LineSetting("AE" + insertIndex.ToString, LinePosition.left, 16777216, m_ColorBorder)
                    engineExcel.LineSetting("AG" + insertIndex.ToString, LinePosition.right, 16777216, m_ColorBorder)
                    engineExcel.LineSetting("AH" + insertIndex.ToString, LinePosition.left, 16777216, m_ColorBorder)
                    engineExcel.LineSetting("AJ" + insertIndex.ToString, LinePosition.right, 33554432, m_ColorBorder)

                End If
                '挿入行数の更新
                insertIndex = insertIndex + 1
                '補助科目毎の処理
                '補助科目名称
                xls.Cell("C" & insertIndex.ToString).Value = shukeiOutputMeisaiData(compIndex).HojoHyojiName
                ' Sub-account name goes in C alone; unlike the account name in the heading row, it
                ' is not merged.
                xls.Cell("C" & insertIndex.ToString).Attr.PosHorz = xlPosHorz.Center

                '「補助科目コード」
                '一般用の場合の処理（追加）
                If shukeiOutputMeisaiData(compIndex).HojoCode.Equals(HojoCodeZZZZZ) Then
                    '結果が一般用の場合
                    xls.Cell("F" + insertIndex.ToString).Value = Asterisk
                Else
                    ' Any code other than "ZZZZZ" is written as stored.
                    xls.Cell("F" + insertIndex.ToString).Value = shukeiOutputMeisaiData(compIndex).HojoCode
                End If
                '「前月残高」
                xls.Cell("H" + insertIndex.ToString).Value = RSetFormat(shukeiOutputMeisaiData(compIndex).ZengetsuZandaka, "##,###,###,##0", 14, m_MinusReplacement)

                '当月の発生額
                '「借方発生額」
                xls.Cell("K" + insertIndex.ToString).Value = RSetFormat(shukeiOutputMeisaiData(compIndex).KarikataHasseiGaku, "###,###,###,###", 15, m_MinusReplacement)
                '「貸方発生額」
                xls.Cell("N" + insertIndex.ToString).Value = RSetFormat(shukeiOutputMeisaiData(compIndex).KashikataHasseiGaku, "###,###,###,###", 15, m_MinusReplacement)
                '「当月残高」
                xls.Cell("Q" + insertIndex.ToString).Value = RSetFormat(shukeiOutputMeisaiData(compIndex).TogetsuZandaka, "###,###,###,##0", 14, m_MinusReplacement)
                '「当月構成比」'(V3.3)Add Start
                If shukeiOutputMeisaiData(compIndex).TogetsuKoseihi <> 0 Then
                    '整数箇所が0の場合は.00を追加する。
                    xls.Cell("T" + insertIndex.ToString).Value = RSetFormat(shukeiOutputMeisaiData(compIndex).TogetsuKoseihi, "###0.00", 7, m_MinusReplacement)
                Else
                    ' A ratio of exactly zero uses a pattern with no required digits, while the
                    ' nonzero branch uses "###0.00", which requires a units digit and two
                    ' decimals. The opening ratio in Z and both ratio totals follow the same
                    ' split.
                    xls.Cell("T" + insertIndex.ToString).Value = RSetFormat(shukeiOutputMeisaiData(compIndex).TogetsuKoseihi, "####.##", 7, m_MinusReplacement)
                End If          '(V3.3)Add End

                '決算
                '「期首残高」
                xls.Cell("W" + insertIndex.ToString).Value = RSetFormat(shukeiOutputMeisaiData(compIndex).KishuZandaka, "###,###,###,##0", 15, m_MinusReplacement)
                '「期首構成比」'(V3.3)Add Start
                If shukeiOutputMeisaiData(compIndex).KishuKoseihi <> 0 Then
                    '整数箇所が0の場合は.00を追加する。
                    xls.Cell("Z" + insertIndex.ToString).Value = RSetFormat(shukeiOutputMeisaiData(compIndex).KishuKoseihi, "###0.00", 7, m_MinusReplacement)
                Else
                    ' Both ratio columns share width 7 and these two patterns. Amount columns use
                    ' widths 14, 15 or 17 with their own patterns, and the total row repeats each
                    ' column's pattern and width so figures line up.
                    xls.Cell("Z" + insertIndex.ToString).Value = RSetFormat(shukeiOutputMeisaiData(compIndex).KishuKoseihi, "####.##", 7, m_MinusReplacement)
                End If          '(V3.3)Add End

                '当期発生累計
                '「借方発生累計」
                xls.Cell("AC" + insertIndex.ToString).Value = RSetFormat(shukeiOutputMeisaiData(compIndex).KarikataRuikei, "#,###,###,###,###", 17, m_MinusReplacement)
                '「貸方発生累計」
                xls.Cell("AF" + insertIndex.ToString).Value = RSetFormat(shukeiOutputMeisaiData(compIndex).KashikataRuikei, "#,###,###,###,###", 17, m_MinusReplacement)
                '「増減金額」
                xls.Cell("AI" + insertIndex.ToString).Value = RSetFormat(shukeiOutputMeisaiData(compIndex).Zogen, "#,###,###,###,###", 17, m_MinusReplacement)

                '補助科目行
                engineExcel.LineSetting("A" + insertIndex.ToString + ":AJ" & insertIndex.ToString, LinePosition.top, 117440512, m_ColorBorder)
                ' Detail rows get the same top-rule constant and dividers as heading rows, so each
                ' sub-account row is ruled off from the row above.
                engineExcel.LineSetting("A" + insertIndex.ToString, LinePosition.left, 33554432, m_ColorBorder)
                engineExcel.LineSetting("F" + insertIndex.ToString, LinePosition.right, 16777216, m_ColorBorder)
                engineExcel.LineSetting("G" + insertIndex.ToString, LinePosition.left, 16777216, m_ColorBorder)
                engineExcel.LineSetting("I" + insertIndex.ToString, LinePosition.right, 16777216, m_ColorBorder)
                engineExcel.LineSetting("J" + insertIndex.ToString, LinePosition.left, 16777216, m_ColorBorder)
                engineExcel.LineSetting("L" + insertIndex.ToString, LinePosition.right, 16777216, m_ColorBorder)
                engineExcel.LineSetting("M" + insertIndex.ToString, LinePosition.left, 16777216, m_ColorBorder)
                engineExcel.LineSetting("O" + insertIndex.ToString, LinePosition.right, 16777216, m_ColorBorder)
                engineExcel.LineSetting("P" + insertIndex.ToString, LinePosition.left, 16777216, m_ColorBorder)
                engineExcel.LineSetting("R" + insertIndex.ToString, LinePosition.right, 16777216, m_ColorBorder)
                engineExcel.LineSetting("S" + insertIndex.ToString, LinePosition.left, 16777216, m_ColorBorder)
                engineExcel.LineSetting("U" + insertIndex.ToString, LinePosition.right, 16777216, m_ColorBorder)
                engineExcel.LineSetting("V" + insertIndex.ToString, LinePosition.left, 16777216, m_ColorBorder)
                engineExcel.LineSetting("X" + insertIndex.ToString, LinePosition.right, 16777216, m_ColorBorder)
                engineExcel.LineSetting("Y" + insertIndex.ToString, LinePosition.left, 16777216, m_ColorBorder)
                engineExcel.LineSetting("AA" + insertIndex.ToString, LinePosition.right, 16777216, m_ColorBorder)
                engineExcel.LineSetting("AB" + insertIndex.ToString, LinePosition.left, 16777216, m_ColorBorder)
                engineExcel.LineSetting("AD" + insertIndex.ToString, LinePosition.right, 16777216, m_ColorBorder)
                engineExcel.LineSetting("AE" + insertIndex.ToString, LinePosition.left, 16777216, m_ColorBorder)
                engineExcel.LineSetting("AG" + insertIndex.ToString, LinePosition.right, 16777216, m_ColorBorder)
                engineExcel.LineSetting("AH" + insertIndex.ToString, LinePosition.left, 16777216, m_ColorBorder)
                engineExcel.LineSetting("AJ" + insertIndex.ToString, LinePosition.right, 33554432, m_ColorBorder)

                '科目の最終行（集計行）を出力
                '配列の最大の場合、次の件数との勘定科目が異なる場合は集計を出力
                If (compIndex + 1 = shukeiOutputMeisaiData.Length) OrElse (shukeiOutputMeisaiData(compIndex).KamokuCode <> shukeiOutputMeisaiData(compIndex + 1).KamokuCode) Then
                    '挿入行数の更新
                    insertIndex = insertIndex + 1

                    '初期表示
                    '勘定科目コードが次と異なる時は集計を出力する。
                    xls.Cell("E" + insertIndex.ToString).Value = "合計"
                    ' The total row prints the *Gokei fields of the group's last detail row rather
                    ' than summing the rows written above. Those totals must therefore already be
                    ' set in the data on that row.
                    xls.Cell("H" + insertIndex.ToString).Value = RSetFormat(shukeiOutputMeisaiData(compIndex).ZengetsuZandakaGokei, "##,###,###,##0", 14, m_MinusReplacement)
                    '「借方発生額」
                    xls.Cell("K" + insertIndex.ToString).Value = RSetFormat(shukeiOutputMeisaiData(compIndex).KarikataHasseiGakuGokei, "###,###,###,###", 15, m_MinusReplacement)
                    '「貸方発生額」
                    xls.Cell("N" + insertIndex.ToString).Value = RSetFormat(shukeiOutputMeisaiData(compIndex).KashikataHasseiGakuGokei, "###,###,###,###", 15, m_MinusReplacement)
                    '「当月残高」
                    xls.Cell("Q" + insertIndex.ToString).Value = RSetFormat(shukeiOutputMeisaiData(compIndex).TogetsuZandakaGokei, "###,###,###,##0", 14, m_MinusReplacement)
                    '「当月構成比」'(V3.3)Add Start
                    If shukeiOutputMeisaiData(compIndex).TogetsuKoseihiGokei <> 0 Then
                        '整数箇所が0の場合は.00を追加する。
                        xls.Cell("T" + insertIndex.ToString).Value = RSetFormat(shukeiOutputMeisaiData(compIndex).TogetsuKoseihiGokei, "###0.00", 7, m_MinusReplacement)
                    Else
                        ' Same zero/nonzero pattern split as the detail row's current-month ratio.
                        xls.Cell("T" + insertIndex.ToString).Value = RSetFormat(shukeiOutputMeisaiData(compIndex).TogetsuKoseihiGokei, "####.##", 7, m_MinusReplacement)
                    End If          '(V3.3)Add End

                    '決算
                    '「期首残高」
                    xls.Cell("W" + insertIndex.ToString).Value = RSetFormat(shukeiOutputMeisaiData(compIndex).KishuZandakaGokei, "###,###,###,##0", 15, m_MinusReplacement)
                    '「期首構成比」'(V3.3)Add Start
                    If shukeiOutputMeisaiData(compIndex).KishuKoseihiGokei <> 0 Then
                        '整数箇所が0の場合は.00を追加する。
                        xls.Cell("Z" + insertIndex.ToString).Value = RSetFormat(shukeiOutputMeisaiData(compIndex).KishuKoseihiGokei, "###0.00", 7, m_MinusReplacement)
                    Else
                        xls.Cell("Z" + insertIndex.ToString).Value = RSetFormat(shukeiOutputMeisaiData(compIndex).KishuKoseihiGokei, "####.##", 7, m_MinusReplacement)
                    End If          '(V3.3)Add End

                    '当期発生累計
                    '「借方発生累計」
                    xls.Cell("AC" + insertIndex.ToString).Value = RSetFormat(shukeiOutputMeisaiData(compIndex).KarikataRuikeiGokei, "#,###,###,###,###", 17, m_MinusReplacement)
                    '「貸方発生累計」
                    xls.Cell("AF" + insertIndex.ToString).Value = RSetFormat(shukeiOutputMeisaiData(compIndex).KashikataRuikeiGokei, "#,###,###,###,###", 17, m_MinusReplacement)
                    '「増減金額」
                    xls.Cell("AI" + insertIndex.ToString).Value = RSetFormat(shukeiOutputMeisaiData(compIndex).ZogenGokei, "#,###,###,###,###", 17, m_MinusReplacement)

                    ' The total row ending the last account gets its top rule with the constant
                    ' used for the outer A and AJ edges. Every other total row uses the inner
                    ' divider constant.
                    If compIndex + 1 = shukeiOutputMeisaiData.Length Then
                        '集計行の下罫線を出力
                        engineExcel.LineSetting("A" + insertIndex.ToString + ":AJ" & insertIndex.ToString, LinePosition.top, 33554432, m_ColorBorder)
                    Else
                        '一般罫線を出力
                        engineExcel.LineSetting("A" + insertIndex.ToString + ":AJ" & insertIndex.ToString, LinePosition.top, 16777216, m_ColorBorder)
                    End If
                    ' Same side borders as heading and detail rows; all three blocks must be kept
                    ' in step when a column boundary moves.
                    engineExcel.LineSetting("A" + insertIndex.ToString, LinePosition.left, 33554432, m_ColorBorder)
                    engineExcel.LineSetting("F" + insertIndex.ToString, LinePosition.right, 16777216, m_ColorBorder)
                    engineExcel.LineSetting("G" + insertIndex.ToString, LinePosition.left, 16777216, m_ColorBorder)
                    engineExcel.LineSetting("I" + insertIndex.ToString, LinePosition.right, 16777216, m_ColorBorder)
                    engineExcel.LineSetting("J" + insertIndex.ToString, LinePosition.left, 16777216, m_ColorBorder)
                    engineExcel.LineSetting("L" + insertIndex.ToString, LinePosition.right, 16777216, m_ColorBorder)
                    engineExcel.LineSetting("M" + insertIndex.ToString, LinePosition.left, 16777216, m_ColorBorder)
                    engineExcel.LineSetting("O" + insertIndex.ToString, LinePosition.right, 16777216, m_ColorBorder)
                    engineExcel.LineSetting("P" + insertIndex.ToString, LinePosition.left, 16777216, m_ColorBorder)
                    engineExcel.LineSetting("R" + insertIndex.ToString, LinePosition.right, 16777216, m_ColorBorder)
                    engineExcel.LineSetting("S" + insertIndex.ToString, LinePosition.left, 16777216, m_ColorBorder)
                    engineExcel.LineSetting("U" + insertIndex.ToString, LinePosition.right, 16777216, m_ColorBorder)
                    engineExcel.LineSetting("V" + insertIndex.ToString, LinePosition.left, 16777216, m_ColorBorder)
                    engineExcel.LineSetting("X" + insertIndex.ToString, LinePosition.right, 16777216, m_ColorBorder)
                    engineExcel.LineSetting("Y" + insertIndex.ToString, LinePosition.left, 16777216, m_ColorBorder)
                    engineExcel.LineSetting("AA" + insertIndex.ToString, LinePosition.right, 16777216, m_ColorBorder)
                    engineExcel.LineSetting("AB" + insertIndex.ToString, LinePosition.left, 16777216, m_ColorBorder)
                    engineExcel.LineSetting("AD" + insertIndex.ToString, LinePosition.right, 16777216, m_ColorBorder)
                    engineExcel.LineSetting("AE" + insertIndex.ToString, LinePosition.left, 16777216, m_ColorBorder)
                    engineExcel.LineSetting("AG" + insertIndex.ToString, LinePosition.right, 16777216, m_ColorBorder)
                    engineExcel.LineSetting("AH" + insertIndex.ToString, LinePosition.left, 16777216, m_ColorBorder)
                    ' Right outer edge; the total row is then shaded with m_ColorTotalRow, the
                    ' same background as header rows 5–6.
                    engineExcel.LineSetting("AJ" + insertIndex.ToString, LinePosition.right, 33554432, m_ColorBorder)

                    '背景色の設定
                    engineExcel.BackColorSetting("A" + insertIndex.ToString + ":AJ" & insertIndex.ToString, m_ColorTotalRow)
                End If
            Next

        Catch ex As Exception
            'Throwすることは決定しているのでログは不要。
            Throw
        End Try
    End Sub

    '****************************************************************
    '機能      : ヘッダー行の元年の部分を変更する関数
    '
    '引数      :[target] 修正すべき日付が入った文字列
    '
    '戻り値    : 修正後の文字列
    '
    '備考      :
    '****************************************************************
    Private Function ChangeGanNen(ByVal target As String) As String

        ' Only the exact sequence space, 1, 年 is replaced, which the {1,2} padding yields for year
        ' 1. A year of 11 gives "11年" with no leading space and is kept. Month and day fields end
        ' in 月 and 日, so " 1月" and " 1日" are not affected.
        target = target.Replace(" 1年", "元年")

        ' Strings are immutable, so the caller's argument is unchanged; only the returned text
        ' carries 元年.
        Return target
    End Function

End Class
