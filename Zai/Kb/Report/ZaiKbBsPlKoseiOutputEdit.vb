' Fills one report page per prepared graph entry with its chart images, client identity, heading
' values and the balance-sheet and profit-and-loss rows. OutputEdit walks the list handed over in
' info.Customize, opens a form per entry and writes each field by name. TextRows and KomokuText
' turn table cells into the text for each field. The minus-sign setting is read from each entry's
' own style and passed down to both helpers. A flag tracks whether a form is still open, so the
' Finally block closes only a page whose writing did not finish.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Kb.Data

''' <summary>
''' 損益及び財政状態の構成グラフの帳票編集クラス。経営分析の一括出力（frmZaiKbKeieiBunsekiOutput）が
''' グラフ画面で作った List(Of GraphImageDataHolder)（BaseData は ZaiKb2BsPlKoseiData）を渡す。
''' 1件ごとに1頁：グラフ画像（色つき／白黒）、見出しの各項目（列名）、BS・PL の行（「Bs列名#nn」「Pl列名#nn」）を出力する。
''' </summary>
Public Class ZaiKbBsPlKoseiOutputEdit
    Inherits ZaiFwEditBase

    '帳票ID
    Private Const FormName As String = "ZaiKbBsPlKoseiOutputEdit"

    ''' <summary>
    ''' 編集処理
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        ' The cast requires Customize to hold this exact list type; each entry's BaseData must
        ' likewise be a ZaiKb2BsPlKoseiData.
        Dim reportCollection As List(Of Framework.UI.GraphImageDataHolder) = CType(info.Customize, List(Of Framework.UI.GraphImageDataHolder))
        Dim existFormData As Boolean = False
        Try
            For reportListCount As Integer = 0 To reportCollection.Count - 1

                Dim data As ZaiKb2BsPlKoseiData = CType(reportCollection(reportListCount).BaseData, ZaiKb2BsPlKoseiData)

                ' マイナス表示（出力様式の詳細符号区分 "1" のとき先頭に－）
                Dim minusReplacement As Boolean = False
                ' With no style or an empty style table, the flag stays False for this entry; it
                ' is recomputed for every entry, never carried over.
                If data.Style IsNot Nothing AndAlso data.Style.M_ZaiOutputStyle.Rows.Count <> 0 Then
                    minusReplacement = data.Style.M_ZaiOutputStyle(0).ShosaiFugoKbn.Equals("1")
                End If

                ' Opening the form, setting layers A and B, then drawing and positioning must come
                ' before any Text call, because fields can only be written to an open form.
                report.FormOpen(FormName, True)
                ' The flag is set only after FormOpen succeeds, so Finally never closes a form
                ' that failed to open.
                existFormData = True
                report.LayerSet("A,B")
                DrawInfo(report, info, info.ClassName, "", 0D, False)
                PositionSetting(report, info, info.ClassName)

                ' グラフ画像（色つき・白黒は出力設定に従う）
                For j As Integer = 0 To reportCollection(reportListCount).GraphImages.Count - 1
                    Dim imagePath As String
                    ' The global color setting, not the entry, picks which of the two stored image
                    ' paths is used.
                    If Framework.Report.Engine.ReportCommonInfo.Instance.Color Then
                        imagePath = reportCollection(reportListCount).GraphImages(j).GraphImagePath
                    Else
                        imagePath = reportCollection(reportListCount).GraphImages(j).GraphImagePath_Monochrome
                    End If
                    ' Field names are numbered from 1 with two digits, e.g. j = 0 gives "Image01"
                    ' and j = 11 gives "Image12".
                    report.ImagePath(String.Format("Image{0:00}", j + 1), GetCorrectionChartImagePath(imagePath, data.DefaltChartWidth, data.DefaltChartHeight))
                Next

                '顧問先
                report.Text("KomonsakiID", UserContext.Komonsaki.KomonsakiID)
                report.Text("KomonsakiName", UserContext.Komonsaki.Name)

                '見出し
                If data.Header IsNot Nothing AndAlso data.Header.C_ZaiKb2BsPlKoseiHeader.Rows.Count <> 0 Then
                    ' Only the first header row is read; every column goes to a field of the same
                    ' name except Date values.
                    For Each col As DataColumn In data.Header.C_ZaiKb2BsPlKoseiHeader.Columns
                        Dim value As Object = data.Header.C_ZaiKb2BsPlKoseiHeader.Rows(0)(col)
                        ' Any Date column fills the same four era fields, so if several columns
                        ' hold dates, the last one in column order wins.
                        If TypeOf value Is Date Then
                            ' 事業年度（HyojiJigyoNendo）は兄弟のグラフ帳票（三期比較ＢＳ構成図）と同じく元号・年・月・日で
                            Dim era As JapaneseEra = New DateUtil().ToJapaneseEra(CDate(value))
                            report.Text("TeishutsuGengo", era.Era)
                            report.Text("TeishutsuNen", New ZaiKbReportCommonUtil().ConvertGannen(era.Year))
                            report.Text("TeishutsuTsuki", era.Month)
                            report.Text("TeishutsuHi", era.Day)
                        Else
                            report.Text(col.ColumnName, KomokuText(value, minusReplacement))
                        End If
                    Next
                End If

                'BS・PL の行
                TextRows(report, "Bs", data.BsData, minusReplacement)
                ' PL rows use the same column-and-row naming as BS rows, only with the "Pl"
                ' prefix.
                TextRows(report, "Pl", data.PlData, minusReplacement)

                report.FormClose()
                ' Cleared right after a normal close so Finally does not close the form twice.
                existFormData = False
            Next
        Finally
            If existFormData Then
                report.FormClose()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' 表の行を「接頭辞 & 列名 & #nn」の項目へ出力する
    ''' </summary>
    Private Sub TextRows(ByVal report As EngineBase, ByVal prefix As String, ByVal rows As CZaiKb2BsPlKoseiData, ByVal minusReplacement As Boolean)

        ' A missing table writes no fields for that prefix and leaves them as the form has them.
        If rows Is Nothing Then
            Return
        End If
        Dim table As DataTable = rows.C_ZaiKb2BsPlKosei
        For i As Integer = 0 To table.Rows.Count - 1
            For Each col As DataColumn In table.Columns
                ' The column name match is exact and case-sensitive; any other column goes through
                ' KomokuText.
                If col.ColumnName = "KoseiHi" Then
                    ' 構成比は他の構成表と同じく小数2桁（0 は空白）
                    Dim koseiHi As Decimal = NullReplace.NDec(table.Rows(i)(col))
                    ' Example: prefix "Bs", column KoseiHi, row index 0 writes field
                    ' "BsKoseiHi#01"; a value of 12.5 uses "#####0.00", width 9, while 0 switches
                    ' to the all-# pattern.
                    report.Text(prefix & col.ColumnName & "#" & String.Format("{0:00}", i + 1), Strings.RSetFormat(koseiHi, If(koseiHi = 0, "######.##", "#####0.00"), 9, minusReplacement))
                Else
                    report.Text(prefix & col.ColumnName & "#" & String.Format("{0:00}", i + 1), KomokuText(table.Rows(i)(col), minusReplacement))
                End If
            Next
        Next

    End Sub

    ''' <summary>
    ''' 項目の出力文字（金額は3桁区切りで右寄せ、空は空）
    ''' </summary>
    Private Function KomokuText(ByVal value As Object, ByVal minusReplacement As Boolean) As String

        ' Both Nothing and DBNull cells become an empty string, so blank database values leave the
        ' field empty.
        If value Is Nothing OrElse IsDBNull(value) Then
            Return String.Empty
        End If
        If TypeOf value Is Decimal Then
            ' Only Decimal values get separators and right alignment to width 19; the trailing 0
            ' makes a zero amount print as "0". Other types, such as Integer, go through
            ' Convert.ToString unformatted.
            Return Strings.RSetFormat(CDec(value), "###,###,###,###,##0", 19, minusReplacement)
        End If
        Return Convert.ToString(value)

    End Function

End Class
