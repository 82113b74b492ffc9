' Prints one page per entry in the result data's detail dataset array. Each page gets the client
' ID and name, the submission period, up to three indexed blocks of detail figures, and the office
' name. OutputEdit stores the cast result data in reportData and must run before PrintReport,
' which reads it. PrintReport also fills outputStyleRow and minusReplacement from that data before
' the page loop, and these fields control how amounts are signed. A Try/Finally keeps an open form
' from being left unclosed when drawing throws.
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Public Class ZaiKbKensetsuEigyoNaiyoShirabeOutputEdit
    Inherits ZaiFwEditBase

    ''' <summary>
    ''' Form name opened for every page.
    ''' </summary>
    Private Const FORM As String = "ZaiKbKensetsuEigyoNaiyoShirabeOutputEdit"

    ''' <summary>
    ''' Replaced by OutputEdit before any field is read, so this initial instance is never used for
    ''' printing.
    ''' </summary>
    Private reportData As New ZaiKbEigyoNaiyoShirabeOutputResultData

    ''' <summary>
    ''' The first row of the output-style table, used only for its ShosaiFugoKbn sign setting.
    ''' </summary>
    Private outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow

    '符号付き数字の表示設定
    Dim minusReplacement As Boolean

    ''' <summary>
    ''' If info.Customize holds an object of another type, CType throws InvalidCastException before
    ''' any page is opened.
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

        reportData = CType(info.Customize, ZaiKbEigyoNaiyoShirabeOutputResultData)

        PrintReport(Report, info)

    End Sub

#Region "PrintReport"

    ''' <summary>
    ''' Loops over the detail datasets by index. For each one it opens the form, runs the shared
    ''' layout setup, writes header fields, and routes each detail row into the Son, Han or Sei
    ''' field block by its position. It then writes the office name and closes the form.
    ''' </summary>
    Private Sub PrintReport(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        Dim formName As String = FORM

        Dim eigyoNaiyoShirabeHeaderData() As CZaiEigyoNaiyoShirabeHeaderData
        Dim eigyoNaiyoShirabeHeaderRow As CZaiEigyoNaiyoShirabeHeaderData.C_ZaiEigyoNaiyoShirabeHeaderRow
        Dim eigyoNaiyoShirabeMeisaiData() As CZaiEigyoNaiyoShirabeMeisaiData
        Dim eigyoNaiyoShirabeMeisaiRow As CZaiEigyoNaiyoShirabeMeisaiData.C_ZaiEigyoNaiyoShirabeMeisaiRow
        ' Per-block field indices. They are 1-based and reset for every page, so each block's
        ' field names start at (1).
        Dim cntSon As Integer
        Dim cntHan As Integer
        Dim cntSei As Integer
        Dim cnt As Integer
        ' Both layers are set on every page right after it is opened.
        Dim layer As String = "A,B"

        ' The loop count comes from the detail array, but the same index reads the header array,
        ' so the header array needs at least as many entries as the detail array.
        eigyoNaiyoShirabeHeaderData = reportData.EigyoNaiyoShirabeHeaderDs
        eigyoNaiyoShirabeMeisaiData = reportData.EigyoNaiyoShirabeMeisaiDs

        ' Only row 0 is read, so an empty style table fails here before any page is opened.
        outputStyleRow = reportData.OutputStyleDs.M_ZaiOutputStyle(0)

        '数字の符号付表示にする時、符号が見にくいと指摘がある為、開始位置を調整する必要がある。
        If outputStyleRow.ShosaiFugoKbn.Equals("0") Then
            ' Only the code "0" turns replacement off; every other ShosaiFugoKbn value turns it
            ' on.
            minusReplacement = False
        Else
            ' The flag is passed only to the amount (Kingaku) formatting, never to the ratio
            ' columns.
            minusReplacement = True
        End If

        ' Set True after each FormOpen and False after each FormClose, so the Finally block closes
        ' a form only if an exception struck mid-page.
        Dim FormOpen As Boolean
        Try
            ' An empty detail array produces no pages and never opens the form.
            For index As Integer = 0 To eigyoNaiyoShirabeMeisaiData.Length - 1

                ' Each index opens a fresh form, so the setup calls that follow are repeated for
                ' every page.
                report.FormOpen(formName, True)
                'FormOpenしたことを表す
                FormOpen = True

                report.LayerSet(layer)
                ColorSetting(report, info, Category.Add)
                'クラス外ラベル・線等
                DrawInfo(report, info, info.ClassName, "")
                'クラス内の位置再設定
                PositionSetting(report, info, info.ClassName)
                ' 全てのフィールドを太字にする
                SetBoldAll(report)

                ' Example: on the second page the counters return to 1, so its first row writes
                ' SonKingaku(1) again.
                cntSon = 1
                cntHan = 1
                cntSei = 1

                '---関与先情報

                eigyoNaiyoShirabeHeaderRow = reportData.EigyoNaiyoShirabeHeaderDs(index).C_ZaiEigyoNaiyoShirabeHeader(0)
                report.Text("KomonsakiID", eigyoNaiyoShirabeHeaderRow.KomonsakiID)
                report.Text("KomonsakiName", eigyoNaiyoShirabeHeaderRow.KomonsakiName)

                '---提出期

                report.Text("TeishutsuGengo", eigyoNaiyoShirabeHeaderRow.TeishutsuGengo)

                ' Only the year passes through ReplaceGannen; era, month and month count are
                ' printed as stored.
                report.Text("TeishutsuNen", ReplaceGannen(eigyoNaiyoShirabeHeaderRow.TeishutsuNen))

                report.Text("TeishutsuTsuki", eigyoNaiyoShirabeHeaderRow.TeishutsuTsuki)
                report.Text("TeishutsuTsukisu", eigyoNaiyoShirabeHeaderRow.TeishutsuTsukisu)

                '-----------------------------------
                ' 損益計算表明細
                '-----------------------------------
                For j As Integer = 0 To reportData.EigyoNaiyoShirabeMeisaiDs(index).C_ZaiEigyoNaiyoShirabeMeisai.Count - 1

                    eigyoNaiyoShirabeMeisaiRow = reportData.EigyoNaiyoShirabeMeisaiDs(index).C_ZaiEigyoNaiyoShirabeMeisai(j)
                    ' The block is chosen purely by the row's position j in the list, not by any
                    ' value in the row.
                    cnt = j

                    Select Case cnt
                        ' Positions 0–55 fill Son(1)–Son(56), positions 56–107 fill
                        ' Han(1)–Han(52), and positions 108–163 fill Sei(1)–Sei(56). For example,
                        ' j=60 writes Han(5), since 60−56+1=5. Rows past position 163 match no
                        ' Case and are not printed.
                        Case 0 To 55
                            ' Amounts are right-aligned to width 16 with thousands separators, and
                            ' minusReplacement decides how negative amounts are shown.
                            report.Text("SonKingaku(" & cntSon.ToString & ")", RSetFormat(eigyoNaiyoShirabeMeisaiRow.Kingaku, "###,###,###,###", 16, minusReplacement))
                            ' Each ratio follows the same three-way rule. A positive value is
                            ' printed with two forced decimals at width 9; for example, 12.5
                            ' becomes "12.50". A negative value prints "------" instead of a
                            ' number. Zero uses the pattern with no forced digits.
                            If eigyoNaiyoShirabeMeisaiRow.Taihi <> 0 Then
                                If 0 < eigyoNaiyoShirabeMeisaiRow.Taihi Then
                                    report.Text("SonTaihi(" & cntSon.ToString & ")", RSetFormat(eigyoNaiyoShirabeMeisaiRow.Taihi, "#####0.00", 9))
                                Else
                                    report.Text("SonTaihi(" & cntSon.ToString & ")", "------")
                                End If
                            Else
                                report.Text("SonTaihi(" & cntSon.ToString & ")", RSetFormat(eigyoNaiyoShirabeMeisaiRow.Taihi, "######.##", 9))
                            End If
                            ' In this block UriWariai goes to the SonKoseihi field and RiekiWariai
                            ' to SonWariai, while the Han and Sei blocks use the UriWariai and
                            ' RiekiWariai field names.
                            If eigyoNaiyoShirabeMeisaiRow.UriWariai <> 0 Then
                                If 0 < eigyoNaiyoShirabeMeisaiRow.UriWariai Then
                                    report.Text("SonKoseihi(" & cntSon.ToString & ")", RSetFormat(eigyoNaiyoShirabeMeisaiRow.UriWariai, "#####0.00", 9))
                                Else
                                    report.Text("SonKoseihi(" & cntSon.ToString & ")", "------")
                                End If
                            Else
                                report.Text("SonKoseihi(" & cntSon.ToString & ")", RSetFormat(eigyoNaiyoShirabeMeisaiRow.UriWariai, "######.##", 9))
                            End If
                            If eigyoNaiyoShirabeMeisaiRow.RiekiWariai <> 0 Then
                                If 0 < eigyoNaiyoShirabeMeisaiRow.RiekiWariai Then
                                    report.Text("SonWariai(" & cntSon.ToString & ")", RSetFormat(eigyoNaiyoShirabeMeisaiRow.RiekiWariai, "#####0.00", 9))
                                Else
                                    report.Text("SonWariai(" & cntSon.ToString & ")", "------")
                                End If
                            Else
                                report.Text("SonWariai(" & cntSon.ToString & ")", RSetFormat(eigyoNaiyoShirabeMeisaiRow.RiekiWariai, "######.##", 9))
                            End If

                            cntSon = cntSon + 1

                        ' This block has 52 positions, four fewer than the Son and Sei blocks, and
                        ' applies the same amount and ratio rules.
                        Case 56 To 107
                            report.Text("HanKingaku(" & cntHan.ToString & ")", RSetFormat(eigyoNaiyoShirabeMeisaiRow.Kingaku, "###,###,###,###", 16, minusReplacement))
                            If eigyoNaiyoShirabeMeisaiRow.Taihi <> 0 Then
                                If 0 < eigyoNaiyoShirabeMeisaiRow.Taihi Then
                                    report.Text("HanTaihi(" & cntHan.ToString & ")", RSetFormat(eigyoNaiyoShirabeMeisaiRow.Taihi, "#####0.00", 9))
                                Else
                                    report.Text("HanTaihi(" & cntHan.ToString & ")", "------")
                                End If
                            Else
                                report.Text("HanTaihi(" & cntHan.ToString & ")", RSetFormat(eigyoNaiyoShirabeMeisaiRow.Taihi, "######.##", 9))
                            End If
                            If eigyoNaiyoShirabeMeisaiRow.UriWariai <> 0 Then
                                If 0 < eigyoNaiyoShirabeMeisaiRow.UriWariai Then
                                    report.Text("HanUriWariai(" & cntHan.ToString & ")", RSetFormat(eigyoNaiyoShirabeMeisaiRow.UriWariai, "#####0.00", 9))
                                Else
                                    report.Text("HanUriWariai(" & cntHan.ToString & ")", "------")
                                End If
                            Else
                                report.Text("HanUriWariai(" & cntHan.ToString & ")", RSetFormat(eigyoNaiyoShirabeMeisaiRow.UriWariai, "######.##", 9))
                            End If
                            If eigyoNaiyoShirabeMeisaiRow.RiekiWariai <> 0 Then
                                If 0 < eigyoNaiyoShirabeMeisaiRow.RiekiWariai Then
                                    report.Text("HanRiekiWariai(" & cntHan.ToString & ")", RSetFormat(eigyoNaiyoShirabeMeisaiRow.RiekiWariai, "#####0.00", 9))
                                Else
                                    report.Text("HanRiekiWariai(" & cntHan.ToString & ")", "------")
                                End If
                            Else
                                report.Text("HanRiekiWariai(" & cntHan.ToString & ")", RSetFormat(eigyoNaiyoShirabeMeisaiRow.RiekiWariai, "######.##", 9))
                            End If

                            cntHan = cntHan + 1

                        ' The last block, also 56 positions, with the same formatting rules as the
                        ' other two.
                        Case 108 To 163
                            report.Text("SeiKingaku(" & cntSei.ToString & ")", RSetFormat(eigyoNaiyoShirabeMeisaiRow.Kingaku, "###,###,###,###", 16, minusReplacement))
                            If eigyoNaiyoShirabeMeisaiRow.Taihi <> 0 Then
                                If 0 < eigyoNaiyoShirabeMeisaiRow.Taihi Then
                                    report.Text("SeiTaihi(" & cntSei.ToString & ")", RSetFormat(eigyoNaiyoShirabeMeisaiRow.Taihi, "#####0.00", 9))
                                Else
                                    report.Text("SeiTaihi(" & cntSei.ToString & ")", "------")
                                End If
                            Else
                                report.Text("SeiTaihi(" & cntSei.ToString & ")", RSetFormat(eigyoNaiyoShirabeMeisaiRow.Taihi, "######.##", 9))
                            End If
                            If eigyoNaiyoShirabeMeisaiRow.UriWariai <> 0 Then
                                If 0 < eigyoNaiyoShirabeMeisaiRow.UriWariai Then
                                    report.Text("SeiUriWariai(" & cntSei.ToString & ")", RSetFormat(eigyoNaiyoShirabeMeisaiRow.UriWariai, "#####0.00", 9))
                                Else
                                    report.Text("SeiUriWariai(" & cntSei.ToString & ")", "------")
                                End If
                            Else
                                report.Text("SeiUriWariai(" & cntSei.ToString & ")", RSetFormat(eigyoNaiyoShirabeMeisaiRow.UriWariai, "######.##", 9))
                            End If
                            If eigyoNaiyoShirabeMeisaiRow.RiekiWariai <> 0 Then
                                If 0 < eigyoNaiyoShirabeMeisaiRow.RiekiWariai Then
                                    report.Text("SeiRiekiWariai(" & cntSei.ToString & ")", RSetFormat(eigyoNaiyoShirabeMeisaiRow.RiekiWariai, "#####0.00", 9))
                                Else
                                    report.Text("SeiRiekiWariai(" & cntSei.ToString & ")", "------")
                                End If
                            Else
                                report.Text("SeiRiekiWariai(" & cntSei.ToString & ")", RSetFormat(eigyoNaiyoShirabeMeisaiRow.RiekiWariai, "######.##", 9))
                            End If

                            ' Each block's counter advances only when a row lands in that block,
                            ' so the three indices stay independent.
                            cntSei = cntSei + 1

                    End Select

                Next

                '---事務所名（？）

                report.Text("JimushoName", reportData.JimushoName)

                ' Closes the current page before the next index opens a new one.
                report.FormClose()

                'FormCloseしたことを表す
                FormOpen = False

            Next

        Finally
            'FormOpenのままだったらFormCloseする
            If FormOpen Then
                ' Runs only when an exception left a page open, so a page closed normally is never
                ' closed twice.
                report.FormClose()
            End If
        End Try

    End Sub

#End Region

End Class
