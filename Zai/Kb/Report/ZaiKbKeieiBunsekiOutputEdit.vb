' Produces the management-analysis cover report by filling one form per header dataset. OutputEdit
' stores the customize data and the first output-style row in fields, and then calls PrintReport,
' which reads those fields. PrintReport builds a layer list, then for each header index it opens
' the form, draws and positions items, writes the header fields and the detail names, and closes
' the form. A flag makes sure a form left open by an exception is still closed.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Report

Public Class ZaiKbKeieiBunsekiOutputEdit
    Inherits ZaiFwEditBase

    ''' <summary>
    ''' Form name passed to FormOpen for every page.
    ''' </summary>
    Private Const Form As String = "ZaiKbKeieiBunsekiOutputEdit"

    ''' <summary>
    ''' Both fields are set in OutputEdit and read by PrintReport, so OutputEdit must run first.
    ''' </summary>
    Dim reportData As New Jalnorex.Ixvorio.Zai.Kb.Data.ZaiKbHyoshiOutputResultData
    Dim outputStyleRow As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow

#Region "Entry"
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        reportData = info.Customize
        ' Only the first style row is used, so an empty style table fails here.
        outputStyleRow = reportData.OutputStyleDs.M_ZaiOutputStyle(0)
        PrintReport(report, info)
    End Sub
#End Region

#Region "PrintReport"
    ''' <summary>
    ''' 経営分析帳票の中間帳票生成処理
    ''' </summary>
    ''' <param name="report">エンジン⇒アクティブレポートの取得及び出力先情報や用紙設定を行う</param>
    ''' <param name="info">印刷するデータ用ストアドファイル情報を行う</param>
    Private Sub PrintReport(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        'レイヤ
        Dim LayerSelect As String = "A,D"
        'データセット(ヘッダー)
        Dim HyoshiHeaderDs = reportData.HyoshiHeaderDs
        'データセット(明細)
        Dim HyoshiMeisaiDs = reportData.HyoshiMeisaiDs
        '帳票フォーム名設定
        Dim GetForm As String = Form

        '改丁レイアウトパターン
        Dim shoshishiuGroupPtn As String

        ' When the list-output flag is off, shoshishiuGroupPtn stays Nothing and the detail loop
        ' writes no names.
        If outputStyleRow.KbHyoshiIchiranOutput Then
            ' With Chohyosu 20 the layers become "A,D,B,E" and the MSG1 slots are used; with 21
            ' they become "A,D,C,F" and the MSG2 slots are used.
            If reportData.Chohyosu < 21 Then
                shoshishiuGroupPtn = "B"
                LayerSelect = LayerSelect & ",B,E"
            Else
                shoshishiuGroupPtn = "C"
                LayerSelect = LayerSelect & ",C,F"
            End If
        End If
        'ブロック完了日付カラー印刷
        If ReportCommonInfo.Instance.Color Then
            ' Colour printing adds layer G, so 20 reports in colour give "A,D,B,E,G".
            LayerSelect += ",G"
        End If
        '-- MAIN -------------------------------------------------------------------
        Dim errorFlag As Boolean
        Try

            ' Headers and details share index i, so HyoshiMeisaiDs needs at least as many entries
            ' as HyoshiHeaderDs.
            For i As Integer = 0 To HyoshiHeaderDs.Length - 1
                'フォームの設定
                report.FormOpen(GetForm, True)
                errorFlag = True
                report.LayerSet(LayerSelect)
                '矩形・罫線・タイトル等の設定
                DrawInfo(report, info, info.ClassName, "", 0, False)
                '項目配置
                PositionSetting(report, info, info.ClassName)
                '太字イタリックの設定
                SetBoldAll(report)

                '*************************************************************************
                '**ヘッダー(タイトル含む)
                '*************************************************************************
                Dim C_ZaiHyoshiHeaderRow = reportData.HyoshiHeaderDs(i).C_ZaiHyoshiHeader(0)

                '項目名設定
                report.Text("KomonsakiName", C_ZaiHyoshiHeaderRow.KomonsakiName)
                report.Text("Title", C_ZaiHyoshiHeaderRow.HyoshiName)
                report.Text("FromJigyoNendoGGG", C_ZaiHyoshiHeaderRow.FromJigyoNendoGGG)
                ' Only the year fields go through ReplaceGannen; the era, month and day fields are
                ' printed as they are.
                report.Text("FromJigyoNendoYY", ReplaceGannen(C_ZaiHyoshiHeaderRow.FromJigyoNendoYY))
                report.Text("FromJigyoNendoMM", C_ZaiHyoshiHeaderRow.FromJigyoNendoMM)
                report.Text("FromJigyoNendoDD", C_ZaiHyoshiHeaderRow.FromJigyoNendoDD)
                report.Text("ToJigyoNendoGGG", C_ZaiHyoshiHeaderRow.ToJigyoNendoGGG)
                report.Text("ToJigyoNendoYY", ReplaceGannen(C_ZaiHyoshiHeaderRow.ToJigyoNendoYY))
                report.Text("ToJigyoNendoMM", C_ZaiHyoshiHeaderRow.ToJigyoNendoMM)
                report.Text("ToJigyoNendoDD", C_ZaiHyoshiHeaderRow.ToJigyoNendoDD)
                report.Text("TeishutsuGengo", C_ZaiHyoshiHeaderRow.TeishutsuGengo)
                report.Text("TeishutsuNen", ReplaceGannen(C_ZaiHyoshiHeaderRow.TeishutsuNen))
                report.Text("TeishutsuTsuki", C_ZaiHyoshiHeaderRow.TeishutsuTsuki)
                report.Text("BunKessan", C_ZaiHyoshiHeaderRow.BunKessan)

                '*************************************************************************
                '**明細
                '*************************************************************************
                '確認できている事項
                For j As Integer = 0 To HyoshiMeisaiDs(i).C_ZaiHyoshiMeisai.Count - 1

                    Dim C_ZaiHyoshiMeisai = reportData.HyoshiMeisaiDs(i).C_ZaiHyoshiMeisai(j)

                    If shoshishiuGroupPtn = "B" Then
                        ' The field name is built from Renban, so Renban 3 writes to "MSG1(3)".
                        report.Text("MSG1(" & C_ZaiHyoshiMeisai.Renban & ")", C_ZaiHyoshiMeisai.ChohyoName)
                    ElseIf shoshishiuGroupPtn = "C" Then
                        report.Text("MSG2(" & C_ZaiHyoshiMeisai.Renban & ")", C_ZaiHyoshiMeisai.ChohyoName)
                    End If

                Next

                report.Text("JimushoName", reportData.JimushoName)
                report.FormClose()
                ' Cleared after a normal close so that Finally does not close the form a second
                ' time.
                errorFlag = False
            Next

            errorFlag = False
        Finally
            If errorFlag Then
                report.FormClose()
            End If
        End Try

    End Sub
#End Region

End Class
