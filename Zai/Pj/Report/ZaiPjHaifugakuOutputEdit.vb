' Prints the indirect-cost allocation report from the ZaiPjHaifugakuOutputResultData carried in
' the print info's Customize. OutputEdit skips printing when that is Nothing. PrintReport opens
' one form per page and repeats the client, page number, title and header fields on each. It then
' fills up to ChohyoMaxRow detail lines, naming each field after its detail column, and KomokuText
' turns every cell into its printed text.
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Pj.Data

''' <summary>
''' 間接費配賦額出力票クラス。画面が ZaiPjHaifugakuOutputResultData を渡す。見出しの各項目は列名の項目へ、明細は1頁 ChohyoMaxRow 行ずつ
''' 「列名(行)」の項目へ出力する（金額は3桁区切り）。
''' </summary>
Public Class ZaiPjHaifugakuOutputEdit
    Inherits ZaiFwEditBase

#Region " 定数定義 "

    '帳票ID
    Const FORM As String = "ZaiPjHaifugakuOutputEdit"

    'レイヤ
    Const Layer As String = "A,B"

    '1頁の明細行数
    Const ChohyoMaxRow As Integer = 40

#End Region

#Region " 抽象メソッド "

    ''' <summary>
    ''' 帳票クラス作成処理
    ''' </summary>
    ''' <param name="Report">帳票クラス</param>
    ''' <param name="info">帳票印刷に必要な情報</param>
    Overrides Sub OutputEdit(ByVal Report As Engine.EngineBase, ByVal info As Engine.OutputInfoItem)

        ' Without Customize data nothing is printed and no form is opened.
        If info.Customize Is Nothing Then
            Exit Sub
        End If
        PrintReport(Report, info)

    End Sub

#End Region

    ''' <summary>
    ''' 帳票編集処理
    ''' </summary>
    Private Sub PrintReport(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        Dim data As ZaiPjHaifugakuOutputResultData = CType(info.Customize, ZaiPjHaifugakuOutputResultData)
        Dim meisai As DataTable = data.HaifugakuOutputMeisaiDs.C_ZaiKansetsuhiHaifugakuOutputMeisai
        Dim header As DataTable = data.HaifugakuOutputHeaderDs.C_ZaiKansetsuhiHaifugakuOutputHeader
        Dim rowIndex As Integer = 0
        Dim pageNo As Integer = 0
        ' Do…Loop While runs the body at least once, so an empty detail table still prints one
        ' page with the heading. For example, 85 detail rows give pages of 40, 40 and 5 lines.
        Do
            Dim formOpenFlg As Boolean = False
            Try
                report.FormOpen(FORM, True)
                ' Set only after FormOpen succeeds, so the Finally closes only a form that was
                ' actually opened, even when filling the page throws.
                formOpenFlg = True
                pageNo += 1

                report.LayerSet(Layer)
                ColorSetting(report, info, ZaiFwConst.Category.onp_Color)
                DrawInfo(report, info, info.ClassName, "", 0D, False)
                PositionSetting(report, info, info.ClassName)
                SetBoldAll(report)

                '見出し
                report.Text("KomonsakiID", UserContext.Komonsaki.KomonsakiID)
                report.Text("KomonsakiName", UserContext.Komonsaki.Name)
                report.Text("Page", pageNo)
                report.Text("Title_c1", data.Title)
                ' Each column of header row 0 goes to the form field of the same name. With no
                ' header row, those fields stay blank on every page.
                If header.Rows.Count <> 0 Then
                    For Each col As DataColumn In header.Columns
                        report.Text(col.ColumnName, KomokuText(header.Rows(0)(col)))
                    Next
                End If

                '明細（1頁 ChohyoMaxRow 行）
                For lineNo As Integer = 1 To ChohyoMaxRow
                    If rowIndex >= meisai.Rows.Count Then
                        Exit For
                    End If
                    For Each col As DataColumn In meisai.Columns
                        ' The suffix is the line number on the page, not the row index, so the
                        ' 41st detail row fills the fields ending in (1) on page 2.
                        report.Text(col.ColumnName & "(" & lineNo & ")", KomokuText(meisai.Rows(rowIndex)(col)))
                    Next
                    rowIndex += 1
                Next
            Finally
                If formOpenFlg Then
                    report.FormClose()
                End If
            End Try
        Loop While rowIndex < meisai.Rows.Count

    End Sub

    ''' <summary>
    ''' 項目の出力文字（金額は3桁区切りで右寄せ、空は空）
    ''' </summary>
    Private Function KomokuText(ByVal value As Object) As String

        ' Nothing and DBNull print as blank. Decimal values are right-aligned in 19 characters
        ' with thousands separators, and any other value prints as its Convert.ToString text.
        If value Is Nothing OrElse IsDBNull(value) Then
            Return String.Empty
        End If
        If TypeOf value Is Decimal Then
            Return RSetFormat(CDec(value), "###,###,###,###,###", 19, False)
        End If
        Return Convert.ToString(value)

    End Function

End Class
