' Fills the business-content survey report form, one page for each header dataset. OutputEdit
' takes the result data from info.Customize and picks how negative amounts are shown from the
' first output-style row. It then calls PrintReport, which for each header opens the form and
' applies the colour, drawing and position settings. It writes the header fields, the detail rows
' at the same index when OutputDataFlg is set, and the office name. The resultData and
' minusReplacement fields carry state between these calls, so OutputEdit must run before the
' page-writing methods.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Kb.Data

''' <summary>
''' 営業内容調べのレポートクラス
''' </summary>
Public Class ZaiKbIgyoEigyoNaiyoShirabeOutputEdit
    Inherits ZaiFwEditBase

    ''' <summary>
    ''' Set in OutputEdit and read by PrintReport. Its header and detail arrays are paired by index,
    ''' so each header page uses the detail entry with the same position.
    ''' </summary>
    Private resultData As ZaiKbEigyoNaiyoShirabeOutputResultData
    ''' <summary>
    ''' Passed to RSetFormat for amounts. ShosaiFugoKbn "0" clears it and "1" sets it. Any other
    ''' code leaves the current value, which is False on a new instance.
    ''' </summary>
    Private minusReplacement As Boolean

    Public Sub New()
        '処理なし
    End Sub

    ''' <summary>
    ''' 編集処理
    ''' </summary>
    ''' <param name="Report">レポートオブジェクト</param>
    ''' <param name="info">レポート出力情報</param>
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

        '出力パラメータより、出力データクラスを設定
        resultData = info.Customize

        '書式区分より、マイナス表示方法を設定する
        If resultData.OutputStyleDs.M_ZaiOutputStyle(0).ShosaiFugoKbn.Equals("0") Then
            'かっこ書き
            minusReplacement = False
        ElseIf resultData.OutputStyleDs.M_ZaiOutputStyle(0).ShosaiFugoKbn.Equals("1") Then
            '－を先頭に表示
            minusReplacement = True
        End If

        ' Called only after minusReplacement is settled, because SetReportMeisaiData reads it for
        ' every amount.
        PrintReport(Report, info)

    End Sub

    ''' <summary>
    ''' レポートを印刷する
    ''' </summary>
    ''' <param name="report">レポート出力先</param>
    ''' <param name="info">レポート出力情報</param>
    Private Sub PrintReport(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        Dim reportstart As Boolean = False

        ' The Finally block closes a form that was opened but not yet closed when an exception
        ' leaves the loop part-way through a page.
        Try
            '----------------------------
            'ヘッダー別ページループ
            '----------------------------
            For i As Integer = 0 To resultData.EigyoNaiyoShirabeHeaderDs.Length - 1

                'ヘッダー
                report.FormOpen("ZaiKbIgyoEigyoNaiyoShirabeOutputEdit", True)
                ' Marks the form as open so the Finally block knows it must be closed.
                reportstart = True
                report.LayerSet("A,B")

                ColorSetting(report, info, ZaiFwConst.Category.System)
                DrawInfo(report, info, info.ClassName, "", 0D, False)
                PositionSetting(report, info, info.ClassName)

                SetBoldAll(report)

                SetReportHeaderData(report, resultData.EigyoNaiyoShirabeHeaderDs(i))

                '明細データがある場合のみ
                If resultData.OutputDataFlg = True Then

                    ' Uses the same index i as the header, so EigyoNaiyoShirabeMeisaiDs needs at
                    ' least as many entries as the header array whenever OutputDataFlg is True.
                    SetReportMeisaiData(report, resultData.EigyoNaiyoShirabeMeisaiDs(i))

                End If

                '事務所名
                report.Text("JimushoName", resultData.JimushoName)

                report.FormClose()
                ' Cleared after a normal close so the Finally block does not close the form a
                ' second time.
                reportstart = False
            Next
        Finally
            If reportstart Then
                report.FormClose()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' レポートヘッダに出力する内容を設定する
    ''' </summary>
    ''' <param name="report">レポートオブジェクト</param>
    ''' <param name="headerData">クエリによって取得したレポートヘッダーデータが格納されたクラス</param>
    Private Sub SetReportHeaderData(ByVal report As EngineBase, ByVal headerData As CZaiEigyoNaiyoShirabeHeaderData)

        Dim data As CZaiEigyoNaiyoShirabeHeaderData.C_ZaiEigyoNaiyoShirabeHeaderRow
        ' Only the first header row is printed. An empty table here would throw before any field
        ' is written.
        data = headerData.C_ZaiEigyoNaiyoShirabeHeader(0)

        '------------------------------
        'レポートヘッダーの情報
        '------------------------------
        '顧問先番号
        report.Text("KomonsakiID", data.KomonsakiID)

        '顧問先名
        report.Text("KomonsakiName", data.KomonsakiName)

        '提出元号
        report.Text("TeishutsuGengo", data.TeishutsuGengo)

        '提出年
        report.Text("TeishutsuNen", ReplaceGannen(data.TeishutsuNen))

        '提出月
        report.Text("TeishutsuTsuki", data.TeishutsuTsuki)

        '提出月数
        report.Text("TeishutsuTsukisu", data.TeishutsuTsukisu)

        data = Nothing
    End Sub

    ''' <summary>
    ''' レポート明細部に出力する内容を設定する
    ''' </summary>
    ''' <param name="report">レポートオブジェクト</param>
    ''' <param name="meisaiData">クエリによって取得したレポート明細データが格納されたクラス</param>
    Private Sub SetReportMeisaiData(ByVal report As EngineBase, ByVal meisaiData As CZaiEigyoNaiyoShirabeMeisaiData)
        ' One flag per item group. A group's first row sets its four tag prefixes and resets index
        ' to 1, and its later rows only increment index.
        Dim sonFlg As Boolean = False
        Dim hanFlg As Boolean = False
        Dim seiFlg As Boolean = False
        Dim taihiTag As String
        Dim uriTag As String
        Dim riekiTag As String
        Dim kingakuTag As String
        Dim index As Integer

        For cnt As Integer = 0 To meisaiData.C_ZaiEigyoNaiyoShirabeMeisai.Count - 1
            Dim data As CZaiEigyoNaiyoShirabeMeisaiData.C_ZaiEigyoNaiyoShirabeMeisaiRow = meisaiData.C_ZaiEigyoNaiyoShirabeMeisai(cnt)
            ' The group comes from KomokuNumber, but the slot is the row's position within its
            ' group in table order. For example, rows numbered 15, 16 and 20 fill HanKingaku(1),
            ' (2) and (3). A number outside 1 to 42 matches no case, so the previous row's tags
            ' and index are reused.
            Select Case data.KomokuNumber
                Case 1 To 14
                    If sonFlg = False Then
                        kingakuTag = "SonKingaku"
                        taihiTag = "SonTaihi"
                        uriTag = "SonKoseihi"
                        riekiTag = "SonWariai"
                        index = 1
                        sonFlg = True
                    Else
                        index = index + 1
                    End If
                Case 15 To 28
                    If hanFlg = False Then
                        kingakuTag = "HanKingaku"
                        taihiTag = "HanTaihi"
                        uriTag = "HanUriWariai"
                        riekiTag = "HanRiekiWariai"
                        index = 1
                        hanFlg = True
                    Else
                        index = index + 1
                    End If
                Case 29 To 42
                    If seiFlg = False Then
                        kingakuTag = "SeiKingaku"
                        taihiTag = "SeiTaihi"
                        uriTag = "SeiUriWariai"
                        riekiTag = "SeiRiekiWariai"
                        index = 1
                        seiFlg = True
                    Else
                        index = index + 1
                    End If
            End Select
            ' The tag is built as prefix plus "(index)", e.g. "SonKingaku(3)". The amount is
            ' right-aligned in 16 characters with the chosen minus style.
            report.Text(String.Format(kingakuTag & "({0})", index), Strings.RSetFormat(data.Kingaku, "###,###,###,###", 16, minusReplacement))
            ' The three ratio columns follow one rule. A negative value prints "------". Zero uses
            ' a pattern with no required digit, and other values keep a leading zero and two
            ' decimals, e.g. 0.5 becomes "0.50". Both are right-aligned in 9 characters.
            If 0 <= data.Taihi Then
                If data.Taihi <> 0 Then
                    report.Text(String.Format(taihiTag & "({0})", index), Strings.RSetFormat(data.Taihi, "#####0.00", 9))
                Else
                    report.Text(String.Format(taihiTag & "({0})", index), Strings.RSetFormat(data.Taihi, "######.##", 9))
                End If
            Else
                report.Text(String.Format(taihiTag & "({0})", index), "------")
            End If
            ' Same negative, zero and non-zero handling as the comparison ratio above, applied to
            ' the sales ratio.
            If 0 <= data.UriWariai Then
                If data.UriWariai <> 0 Then
                    report.Text(String.Format(uriTag & "({0})", index), Strings.RSetFormat(data.UriWariai, "#####0.00", 9))
                Else
                    report.Text(String.Format(uriTag & "({0})", index), Strings.RSetFormat(data.UriWariai, "######.##", 9))
                End If
            Else
                report.Text(String.Format(uriTag & "({0})", index), "------")
            End If
            ' Same handling again, applied to the profit ratio.
            If 0 <= data.RiekiWariai Then
                If data.RiekiWariai <> 0 Then
                    report.Text(String.Format(riekiTag & "({0})", index), Strings.RSetFormat(data.RiekiWariai, "#####0.00", 9))
                Else
                    report.Text(String.Format(riekiTag & "({0})", index), Strings.RSetFormat(data.RiekiWariai, "######.##", 9))
                End If
            Else
                report.Text(String.Format(riekiTag & "({0})", index), "------")
            End If
            data = Nothing
        Next
    End Sub
End Class
