' Prints the project list by department from the ZaiPjOutputResultData carried in Customize.
' PrintReport reads the one header row and the project detail table. It then opens one form per
' page, writes the header fields and page number, and fills up to ChohyoMaxRow lines of project
' fields. The contract amount's format flag comes from the output style set, and EraDate builds
' the start, end and completion dates from their era, year, month and day columns.
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Pj.Data

''' <summary>
''' プロジェクト情報一覧（事業別）出力票クラス。frmZaiPjOutput が ZaiPjOutputCreateLogic の
''' ZaiPjOutputResultData（見出し1行、プロジェクトごとの明細行）を渡す。1頁に ChohyoMaxRow 行ずつ出力する。
''' </summary>
Public Class ZaiPjOutputEdit
    Inherits ZaiFwEditBase

#Region " 定数定義 "

    '帳票ID
    Const FORM As String = "ZaiPjOutputEdit"

    'レイヤ
    Const Layer As String = "A,B"

    '1頁の明細行数
    Const ChohyoMaxRow As Integer = 20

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

        Dim data As ZaiPjOutputResultData = CType(info.Customize, ZaiPjOutputResultData)
        ' Only row 0 of the header table is used, and it supplies the same heading to every page;
        ' the table must hold at least one row.
        Dim headerRow As CZaiProjectOutputHeaderData.C_ZaiProjectOutputHeaderRow = data.PjOutputHeaderDs.C_ZaiProjectOutputHeader(0)
        Dim meisai As CZaiProjectOutputData.C_ZaiProjectOutputDataTable = data.PjOutputDs.C_ZaiProjectOutput

        '印刷詳細解除券を「2」(解除)の場合、３桁表示する
        Dim keta As Boolean = False
        ' keta is True only when a style set exists, holds a row, and that row's ShosaiFugoKbn is
        ' anything but "0". With no style set or no rows it stays False. The flag is passed as the
        ' last RSetFormat argument for the contract amount.
        If data.OutputStyleDs IsNot Nothing AndAlso data.OutputStyleDs.M_ZaiOutputStyle.Rows.Count <> 0 AndAlso Not data.OutputStyleDs.M_ZaiOutputStyle(0).ShosaiFugoKbn.Equals("0") Then
            keta = True
        End If

        Dim rowIndex As Integer = 0
        Dim pageNo As Integer = 0
        ' At least one page prints even with no projects. For example, 45 projects give pages of
        ' 20, 20 and 5 lines.
        Do
            Dim formOpenFlg As Boolean = False
            Try
                report.FormOpen(FORM, True)
                ' Set only after FormOpen succeeds, so the Finally closes only an opened form,
                ' including when writing a field throws.
                formOpenFlg = True
                pageNo += 1

                report.LayerSet(Layer)
                ColorSetting(report, info, ZaiFwConst.Category.onp_Color)
                DrawInfo(report, info, info.ClassName, "", 0D, False)
                PositionSetting(report, info, info.ClassName)
                SetBoldAll(report)

                '見出し
                report.Text("Title_c1", headerRow.Title)
                report.Text("KomonsakiID", headerRow.KomonsakiID)
                report.Text("KomonsakiName", headerRow.KomonsakiName)
                report.Text("FromJigyoNendoEra", headerRow.FromJigyoNendoGGG)
                ' The year goes through NInt and ReplaceGannen, while month and day are printed as
                ' stored in the header row.
                report.Text("FromJigyoNendoNen", ReplaceGannen(NullReplace.NInt(headerRow("FromJigyoNendoYY"))))
                report.Text("FromJigyoNendoTsuki", headerRow("FromJigyoNendoMM"))
                report.Text("FromJigyoNendoHi", headerRow("FromJigyoNendoDD"))
                report.Text("ToJigyoNendoEra", headerRow.ToJigyoNendoGGG)
                report.Text("ToJigyoNendoNen", ReplaceGannen(NullReplace.NInt(headerRow("ToJigyoNendoYY"))))
                report.Text("ToJigyoNendoTsuki", headerRow("ToJigyoNendoMM"))
                report.Text("ToJigyoNendoHi", headerRow("ToJigyoNendoDD"))
                report.Text("KaishiDateTitle_c3", headerRow.KaishiDataTitle)
                report.Text("ShuryoDateTitle_c3", headerRow.ShuryoDataTitle)
                report.Text("Page", pageNo)

                '明細（1頁 ChohyoMaxRow 行）
                For lineNo As Integer = 1 To ChohyoMaxRow
                    ' Checked before each line, so the last page stops at the final project and
                    ' its remaining lines stay empty.
                    If rowIndex >= meisai.Count Then
                        Exit For
                    End If
                    Dim row As DataRow = meisai(rowIndex)
                    report.Text("BumonID(" & lineNo & ")", row("BumonID"))
                    report.Text("PjCode(" & lineNo & ")", row("PjCode"))
                    report.Text("PjName(" & lineNo & ")", row("PjName"))
                    report.Text("Basho(" & lineNo & ")", row("Basho"))
                    report.Text("HacchushaName(" & lineNo & ")", row("HacchushaName"))
                    ' A null contract amount leaves the field unwritten, so it prints blank
                    ' instead of a formatted zero.
                    If Not IsDBNull(row("UkeoiKingaku")) Then
                        report.Text("UkeoiKingaku(" & lineNo & ")", RSetFormat(NullReplace.NDec(row("UkeoiKingaku")), "###,###,###,###,###", 19, keta))
                    End If
                    report.Text("KaishiDate(" & lineNo & ")", EraDate(row, "Kaishi"))
                    report.Text("ShuryoDate(" & lineNo & ")", EraDate(row, "Shuryo"))
                    report.Text("KanseiDate(" & lineNo & ")", EraDate(row, "Kansei"))
                    report.Text("FurikaeKbn(" & lineNo & ")", row("FurikaeKbn"))
                    report.Text("KanseiKbn(" & lineNo & ")", row("KanseiKbn"))
                    report.Text("DeleteKbn(" & lineNo & ")", row("DeleteKbn"))
                    rowIndex += 1
                Next
            Finally
                If formOpenFlg Then
                    report.FormClose()
                End If
            End Try
        Loop While rowIndex < meisai.Count

    End Sub

    ''' <summary>
    ''' 元号・年・月・日の列（prefix & Gengo/Nen/Tsuki/Hi）を「元号 年.月.日」にする（年がなければ空）
    ''' </summary>
    Private Function EraDate(ByVal row As DataRow, ByVal prefix As String) As String

        ' The date is blank only when the year column is DBNull. A null era becomes empty through
        ' NStr, and a null month or day goes through NInt. Month and day are padded to width 2
        ' with spaces, so month 4 and day 1 print as ". 4. 1" after the era and year text.
        If IsDBNull(row(prefix & "Nen")) Then
            Return String.Empty
        End If
        Return String.Format("{0}{1}.{2,2}.{3,2}", NullReplace.NStr(row(prefix & "Gengo")), ReplaceGannen(NullReplace.NInt(row(prefix & "Nen"))), NullReplace.NInt(row(prefix & "Tsuki")), NullReplace.NInt(row(prefix & "Hi")))

    End Function

End Class
