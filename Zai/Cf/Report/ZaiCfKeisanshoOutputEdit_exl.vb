' Fills an Excel report form with a header and one line per detail row of a calculation result.
' OutputEdit opens the form and reads the result data from info.Customize. It writes the header
' cells through SetHeader, then chooses an amount format and passes the detail table to
' SetCfKamokuRow, which writes names, amounts and bottom borders row by row. The form is closed in
' a Finally block, so it is closed even when a step throws. Both private methods cast the engine
' to EngineExcel, so the engine passed in must be an Excel engine.
Imports Microsoft.VisualBasic
Imports System
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports ExcelCreator

''' <summary>
''' ZaiCfKeisanshoOutputEdit帳票クラス(Excel)
''' </summary>
''' <remarks></remarks>
Public Class ZaiCfKeisanshoOutputEdit_exl
    Inherits ZaiFwEditBase

#Region " 定数の宣言 "
    Private Const OutputFromName As String = "ZaiCfKeisanshoOutputEdit"
    ''' <summary>
    ''' Row just above the first detail line; SetCfKamokuRow increments before writing, so the first
    ''' detail goes to row 6.
    ''' </summary>
    Private Const StartRow As Integer = 5

    ''' <summary>
    ''' Matches a year of 1 after the {1,2} format in SetHeader pads it to width two; SetHeader
    ''' replaces that text with the first-year label.
    ''' </summary>
    Private Const Itinenn As String = " 1年"
    Private Const Gannenn As String = "元年"

#End Region

#Region " OutputEdit(帳票編集処理)のオーバーライド "

    ''' <summary>
    ''' OutputEdit(帳票編集処理)
    ''' </summary>
    ''' <param name="Report">帳票エンジン</param>
    ''' <param name="info">OutputInfo(実行情報)</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal Report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)
        Dim data As ZaiCfKeisanshoOutputResultData
        ' Only the first row of the header table and of the output style table is read. When
        ' ShosaiFugoKbn is "0", amounts use #,##0. Otherwise they use #,##0;"△"#,##0, whose
        ' negative section shows a triangle instead of a minus sign, so -1500 is shown as △1,500.
        Try
            'フォームのオープン
            Report.FormOpen(OutputFromName, True)
            'データの取得
            data = CType(info.Customize, ZaiCfKeisanshoOutputResultData)

            'ヘッダ情報の設定
            SetHeader(Report, _
                data.KeisanshoOutputHeaderDs.C_ZaiCfKeisanshoOutputHeader(0))

            'ディフォルトフォーマットの取得
            If data.OutputStyleDs.M_ZaiOutputStyle(0).ShosaiFugoKbn.Equals("0") Then
                '補助科目行の設定
                SetCfKamokuRow(Report, _
                    data.KeisanshoOutputMeisaiDs, _
                    "#,##0")
            Else
                '補助科目行の設定
                SetCfKamokuRow(Report, _
                    data.KeisanshoOutputMeisaiDs, _
                    "#,##0;""△""#,##0")
            End If
        Finally
            'フォームのクローズ
            Report.FormClose()
            data = Nothing
        End Try

    End Sub

#End Region

#Region " プライベートメソッド "

    ''' <summary>
    ''' Writes the client name to B4, the period start to I3, the period end to I4 and the unit to
    ''' K4. Year, month and day are right-aligned to width two. For year 1, month 4, day 1 the text
    ''' is "自 &lt;era&gt; 1年 4月 1日", and the Replace turns it into "自 &lt;era&gt;元年 4月 1日".
    ''' Two-digit years get no leading space, so they never match and stay unchanged.
    ''' </summary>
    Private Sub SetHeader(ByVal report As Framework.Report.Engine.EngineBase, _
        ByVal headerRow As CZaiCfKeisanshoOutputHeaderData.C_ZaiCfKeisanshoOutputHeaderRow)

        Dim xlsCreator As XlsCreator

        Try
            xlsCreator = CType(report, Framework.Report.Engine.EngineExcel).xlsCreator
            '顧問先名の設定
            xlsCreator.Cell("B4").Value = Me.UserContext.Komonsaki.Name
            '計算期間(FROM)の設定
            xlsCreator.Cell("I3").Value = String.Format("自 {0}{1,2}年{2,2}月{3,2}日", _
                headerRow.FromKeisanKikanGGG, _
                headerRow.FromKeisanKikanYY, _
                headerRow.FromKeisanKikanMM, _
                headerRow.FromKeisanKikanDD).Replace(Itinenn, Gannenn)

            '計算期間(TO)の設定
            xlsCreator.Cell("I4").Value = String.Format("至 {0}{1,2}年{2,2}月{3,2}日", _
                headerRow.ToKeisanKikanGGG, _
                headerRow.ToKeisanKikanYY, _
                headerRow.ToKeisanKikanMM, _
                headerRow.ToKeisanKikanDD).Replace(Itinenn, Gannenn)

            '単位設定
            xlsCreator.Cell("K4").Value = "単位" & Microsoft.VisualBasic.Space(1) & headerRow.Tanni

        Catch ex As Exception
            ' A bare Throw keeps the original stack trace, and the caller's Finally still closes
            ' the form.
            Throw
        End Try

    End Sub


    ''' <summary>
    ''' Writes one sheet row per detail row in table order, starting at row 6. The format argument
    ''' applies to the amount cell unless NKingaku is DBNull.
    ''' </summary>
    Private Sub SetCfKamokuRow(ByVal report As Framework.Report.Engine.EngineBase, _
        ByVal meisaiData As CZaiCfKeisanshoOutputMeisaiData, _
        ByVal format As String)

        Dim currentRow As Integer
        Dim e As Framework.Report.Engine.EngineExcel
        Dim xlsCreator As XlsCreator

        Try

            xlsCreator = CType(report, Framework.Report.Engine.EngineExcel).xlsCreator
            e = CType(report, Framework.Report.Engine.EngineExcel)
            '開始行位置の設定
            currentRow = StartRow

            For Each meisaiRow As CZaiCfKeisanshoOutputMeisaiData.C_ZaiCfKeisanshoOutputMeisaiRow In _
                meisaiData.C_ZaiCfKeisanshoOutputMeisai
                'EXCEL行インクリメント
                currentRow = currentRow + 1

                'Cellの初期化
                xlsCreator.Cell("C" & currentRow.ToString()).Clear()
                xlsCreator.Cell("D" & currentRow.ToString()).Clear()
                xlsCreator.Cell("E" & currentRow.ToString()).Clear()

                '科目名称１の設定
                If Not meisaiRow.KamokuName1.Equals(String.Empty) Then
                    ' Columns C to E were cleared just above, so an empty name leaves its cell
                    ' blank rather than showing text left in the form.
                    xlsCreator.Cell("C" & currentRow.ToString()).Value = meisaiRow.KamokuName1
                    xlsCreator.Cell("C" & currentRow.ToString()).Attr.FontPoint = 10
                    xlsCreator.Cell("C" & currentRow.ToString()).Attr.PosHorz = xlPosHorz.phLeft
                End If

                '科目名称２の設定
                If Not meisaiRow.KamokuName2.Equals(String.Empty) Then
                    xlsCreator.Cell("D" & currentRow.ToString()).Value = meisaiRow.KamokuName2
                    xlsCreator.Cell("D" & currentRow.ToString()).Attr.FontPoint = 10
                    xlsCreator.Cell("D" & currentRow.ToString()).Attr.PosHorz = xlPosHorz.phLeft
                End If

                '科目名称３の設定
                If Not meisaiRow.KamokuName3.Equals(String.Empty) Then
                    xlsCreator.Cell("E" & currentRow.ToString()).Value = meisaiRow.KamokuName3
                    xlsCreator.Cell("E" & currentRow.ToString()).Attr.FontPoint = 10
                    xlsCreator.Cell("E" & currentRow.ToString()).Attr.PosHorz = xlPosHorz.phLeft
                End If

                xlsCreator.Cell("J" & currentRow.ToString() & ":" & "H" & currentRow.ToString()).Attr.Joint = True
                '金額の設定
                xlsCreator.Cell("H" & currentRow.ToString()).Value = meisaiRow.Kingaku
                xlsCreator.Cell("H" & currentRow.ToString()).Attr.FontPoint = 10
                xlsCreator.Cell("I" & currentRow.ToString()).Attr.FontPoint = 10
                xlsCreator.Cell("J" & currentRow.ToString()).Attr.FontPoint = 10
                xlsCreator.Cell("H" & currentRow.ToString()).Attr.PosHorz = xlPosHorz.phRight

                '金額がない場合
                If meisaiRow.NKingaku Is DBNull.Value Then
                    ' In Excel, #,### shows a zero value as an empty cell, while #,##0 shows 0.
                    xlsCreator.Cell("H" & currentRow.ToString()).Attr.Format = "#,###"
                Else
                    xlsCreator.Cell("H" & currentRow.ToString()).Attr.Format = format
                End If

                '加線設定
                If meisaiRow.KasenKbn.Equals("0") Then
                    '上線と左線は重複するので、アンダーラインに変更
                    e.LineSetting("H" & currentRow.ToString() & ":" & "J" & currentRow.ToString(), _
                    FwkConst.LinePosition.EDGE_BOTTOM, _
                    FwkConst.xlLineStyle.xlLine_Thin, _
                    8)
                ElseIf meisaiRow.KasenKbn.Equals("1") Then
                    ' KasenKbn "1" gives a medium bottom border under H through J, and "2" gives a
                    ' double one.
                    e.LineSetting("H" & currentRow.ToString() & ":" & "J" & currentRow.ToString(), _
                    FwkConst.LinePosition.EDGE_BOTTOM, _
                    FwkConst.xlLineStyle.xlLine_MedBottom, _
                    8)
                ElseIf meisaiRow.KasenKbn.Equals("2") Then
                    e.LineSetting("H" & currentRow.ToString() & ":" & "J" & currentRow.ToString(), _
                    FwkConst.LinePosition.EDGE_BOTTOM, _
                    FwkConst.xlLineStyle.xlLine_double, _
                    8)
                Else
                    ' Any KasenKbn other than "0", "1" or "2" gets the same thin bottom border as
                    ' "0".
                    e.LineSetting("H" & currentRow.ToString() & ":" & "J" & currentRow.ToString(), _
                    FwkConst.LinePosition.EDGE_BOTTOM, _
                    FwkConst.xlLineStyle.xlLine_Thin, _
                    8)
                End If
            Next

        Catch ex As Exception
            ' Rethrown unchanged, so a failure on any row stops the loop and the caller's Finally
            ' closes the form.
            Throw
        End Try

    End Sub

#End Region

End Class
