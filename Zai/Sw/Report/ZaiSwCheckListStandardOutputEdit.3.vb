' Formats each detail row of the check-list report and forces page breaks by row count. The Detail
' format handler justifies the account names, wraps and tidies the summary and note text, and
' shows a ditto mark when a row repeats the previous date. The Detail handler and the PageStart
' handler share the row counters and the kaipageKbn flag. dataRowCount indexes CheckListOutputDs,
' so detail rows are expected in that table's order.
Imports System.Drawing.Printing
Imports Jalnorex.Ixvorio.Framework.Data
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Sw.Data
''' <summary>
''' [ZaiSwCheckListStandardOutputEdit] レポートデザイナーコードビハインド
''' </summary>
Partial Public Class ZaiSwCheckListStandardOutputEdit
    Inherits ZaiFwAREditBase
    '検索データ
    Private Sub Detail_Format1(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format
        MyBase.DetailFormat(sender, e)
        JustifyFull(KariKamokuName1, True, 5)
        JustifyFull(KariKamokuName2, True, 5)
        JustifyFull(KariHojoName2, True, 5)
        JustifyFull(KashiKamokuName1, True, 5)
        JustifyFull(KashiKamokuName2, True, 5)
        JustifyFull(KashiHojoName2, True, 5)

        dataRowCount += 1
        curentPageRowCnt += 1
        pageRowCnt3 += 1

        Dim divTxt As String()
        divTxt = StringDivide(Tekiyo.Text, 2, 36)
        If Not (String.Empty.Equals(divTxt(1))) Then
            Tekiyo.Text = divTxt(0) + vbNewLine + divTxt(1)
        End If

        Tekiyo.Text = ConvertSpaceFullToHalf(Tekiyo.Text)

        ' More than two split pieces means two or more line breaks; all of them are removed before
        ' the text is re-wrapped at 100.
        If (Split(FusenText.Text, vbNewLine)).Length > 2 Then
            FusenText.Text = Replace(FusenText.Text, vbNewLine, String.Empty)
        End If

        divTxt = StringDivide(FusenText.Text, 2, 100)
        If Not (String.Empty.Equals(divTxt(1))) Then
            FusenText.Text = divTxt(0) + vbNewLine + divTxt(1)
        End If

        ' The first row on a page always shows its real date, because curentPageRowCnt is 1 there.
        If 1 < curentPageRowCnt Then
            '日付と月桁数が前の行と同じだったら
            If DenpyoDate.Text = outDenpyoDate _
                AndAlso CType(Fields("TsukiSu").Value, Integer) = outPreTsukisu Then
                DenpyoDate.Value = "〃"
            End If
        End If
        ' dataRowCount was already incremented, so dataRowCount - 1 is the current row's
        ' zero-based index.
        outDenpyoDate = customInfo.CheckListOutputDs.C_ZaiCheckListOutput(dataRowCount - 1).DenpyoDate
        outPreTsukisu = customInfo.CheckListOutputDs.C_ZaiCheckListOutput(dataRowCount - 1).Tsukisu
        '指定ページ数の行が出力されたら改頁する
        If (customInfo.MonthKaiPage.Equals("1") AndAlso pageRowCnt2 <= curentPageRowCnt) OrElse (customInfo.MonthKaiPage.Equals("0") AndAlso pageRowCnt2 <= pageRowCnt3) Then
            ' With MonthKaiPage "1", the break counts curentPageRowCnt, which PageStart may also
            ' reset; with "0", it counts pageRowCnt3, which is reset only here.
            curentPageRowCnt = 0
            pageRowCnt3 = 0
            kaipageKbn = True
        End If
        ' On the second row after a forced break, the flag is cleared so the next page start
        ' resets the count again.
        If curentPageRowCnt = 2 Then
            kaipageKbn = False
        End If
    End Sub

    Private Sub ZaiSwCheckListStandardOutputEdit_PageStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.PageStart
        GroupHeader1.RepeatStyle = RepeatStyle.OnPage
        If (customInfo.MonthKaiPage.Equals("1") AndAlso kaipageKbn = False) Then
            curentPageRowCnt = 0
        End If
    End Sub

    Private Function GetGroupFooterRowCount(ByVal tsukisu As Integer) As Integer
        ' Counts the summary rows whose Tsukisu equals the given month count.
        Return NullReplace.NInt(customInfo.TsukiKamokuSummaryDs.C_ZaiTsukiKamokuSummary.Compute("COUNT(Tsukisu)", "Tsukisu = " & tsukisu))
    End Function
End Class
