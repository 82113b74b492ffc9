' Builds the general business-content report, one page per heading dataset in the result data
' passed through info.Customize. Each page writes the heading's first row by column name, then,
' when detail output is on, the detail table with the same index row by row, then the office name.
' The minus-sign flag is a field set once per OutputEdit call and read by KomokuText for every
' amount. A flag tracks an open form so the Finally block closes only an unfinished page.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Kb.Data

''' <summary>
''' 営業内容調べ（一般）の帳票編集クラス。ZaiKbEigyoNaiyoShirabeOutputEditControl から呼ばれ、
''' 見出しデータごとに1頁：見出しの各項目は列名の項目へ、同じ番号の明細データの行は「列名(行)」の項目へ出力する。
''' </summary>
Public Class ZaiKbEigyoNaiyoShirabeOutputEdit
    Inherits ZaiFwEditBase

    '帳票ID
    Private Const FormName As String = "ZaiKbEigyoNaiyoShirabeOutputEdit"

    'マイナス表示（出力様式の詳細符号区分 "1" のとき先頭に－）
    Private minusReplacement As Boolean = False

    ''' <summary>
    ''' 編集処理
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        Dim resultData As ZaiKbEigyoNaiyoShirabeOutputResultData = CType(info.Customize, ZaiKbEigyoNaiyoShirabeOutputResultData)
        If resultData.OutputStyleDs IsNot Nothing AndAlso resultData.OutputStyleDs.M_ZaiOutputStyle.Rows.Count <> 0 Then
            ' Because this is a field, it keeps its value from an earlier call on the same
            ' instance when this call has no style rows.
            minusReplacement = resultData.OutputStyleDs.M_ZaiOutputStyle(0).ShosaiFugoKbn.Equals("1")
        End If

        Dim reportstart As Boolean = False
        Try
            ' An empty heading array produces no pages at all.
            For i As Integer = 0 To resultData.EigyoNaiyoShirabeHeaderDs.Length - 1

                ' Form opening, color, drawing, positioning and bold setup all happen before any
                ' field text is written.
                report.FormOpen(FormName, True)
                reportstart = True
                report.LayerSet("A,B")
                ColorSetting(report, info, ZaiFwConst.Category.System)
                DrawInfo(report, info, info.ClassName, "", 0D, False)
                PositionSetting(report, info, info.ClassName)
                SetBoldAll(report)

                '見出し
                Dim header As DataTable = resultData.EigyoNaiyoShirabeHeaderDs(i).C_ZaiEigyoNaiyoShirabeHeader
                If header.Rows.Count <> 0 Then
                    For Each col As DataColumn In header.Columns
                        report.Text(col.ColumnName, KomokuText(header.Rows(0)(col)))
                    Next
                End If

                '明細データがある場合のみ
                If resultData.OutputDataFlg AndAlso resultData.EigyoNaiyoShirabeMeisaiDs IsNot Nothing AndAlso i < resultData.EigyoNaiyoShirabeMeisaiDs.Length Then
                    Dim meisai As DataTable = resultData.EigyoNaiyoShirabeMeisaiDs(i).C_ZaiEigyoNaiyoShirabeMeisai
                    For row As Integer = 0 To meisai.Rows.Count - 1
                        For Each col As DataColumn In meisai.Columns
                            ' Row index 0 of a column writes to that column name followed by
                            ' "(1)", index 9 to "(10)", with no zero padding.
                            report.Text(col.ColumnName & "(" & (row + 1) & ")", KomokuText(meisai.Rows(row)(col)))
                        Next
                    Next
                End If

                '事務所名
                report.Text("JimushoName", resultData.JimushoName)

                report.FormClose()
                reportstart = False
            Next
        Finally
            If reportstart Then
                report.FormClose()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' 項目の出力文字（金額は3桁区切りで右寄せ、空は空）
    ''' </summary>
    Private Function KomokuText(ByVal value As Object) As String

        If value Is Nothing OrElse IsDBNull(value) Then
            Return String.Empty
        End If
        If TypeOf value Is Decimal Then
            ' The pattern has only # placeholders, so unlike a pattern ending in ##0, a zero
            ' amount is not forced to print a digit.
            Return Strings.RSetFormat(CDec(value), "###,###,###,###,###", 19, minusReplacement)
        End If
        Return Convert.ToString(value)

    End Function

End Class
