' Fills the actual-payment funds table, one form per page. OutputEdit stores the result data
' passed in info.Customize and its first style row, then PrintReport loops over the detail data
' sets. For each page it writes header fields from the header set with the same index and detail
' cells addressed by each row's RetsuKbn and KomokuNumber. It then writes reference cells from the
' reference set with that index. The three arrays are read in parallel by page index, and each
' page's form is closed in a Finally block.
Imports Jalnorex.Ixvorio.Framework.Report.Engine.EngineBase
Imports Jalnorex.Ixvorio.Framework.Library.Strings
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.Report.Engine

''' <summary>
''' 資金繰り実績（実支払資金表）の様式編集内容
''' </summary>
''' <remarks></remarks>
Public Class ZaiKbShikinguriJikokinyu1OutputEdit
    Inherits ZaiFwEditBase

    '定数定義
    Private Const FORM As String = "ZaiKbShikinguriJikokinyu1OutputEdit"

    ''' <summary>
    ''' Holds an empty instance from the constructor until OutputEdit replaces it with the data
    ''' passed in. PrintReport reads only this field, so it must be called after that assignment.
    ''' </summary>
    Private reportData As ZaiShikinguriJikokinyu1OutputResultData
    Private outputStyleRow As M_ZaiOutputStyleRow
    ''' <summary>
    ''' False only when ShosaiFugoKbn is exactly "0", otherwise True. It is passed to every
    ''' RSetFormat call on the page.
    ''' </summary>
    Private minusReplacement As Boolean

#Region " ◎グローバル変数定義 "

#End Region

#Region " 定数定義 "

#End Region


#Region " OutputEdit "
    Public Sub New()
        MyBase.New()
        Me.reportData = New ZaiShikinguriJikokinyu1OutputResultData
    End Sub

    Public Overrides Sub OutputEdit(ByVal Report As Framework.Report.Engine.EngineBase, ByVal info As OutputInfoItem)
        ' info.Customize must be a ZaiShikinguriJikokinyu1OutputResultData, or the cast throws
        ' before any form is opened.
        Me.reportData = CType(info.Customize, ZaiShikinguriJikokinyu1OutputResultData)
        outputStyleRow = Me.reportData.OutputStyleDs.M_ZaiOutputStyle(0)
        'PDF作成処理
        PrintReport(Report, info)
    End Sub

#End Region

#Region " ◎メイン処理（PrintReport） "

    ''' <summary>
    ''' 資金繰り実績（実支払資金表）の様式編集内容
    ''' </summary>
    Public Sub PrintReport(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)

        '様式に使用するレイヤ内容
        Dim FormName As String = ZaiKbShikinguriJikokinyu1OutputEdit.FORM
        Dim layers As String = "A,B"
        Dim komokuNumber As Integer
        ' Header, detail and reference arrays are indexed by the same page number. The page count
        ' comes from meisaiDs alone, so the other two arrays need at least as many entries.
        Dim headerData() As CZaiShikinguriJikokinyu1HeaderData = Me.reportData.ShikinguriJikokinyu1HeaderDs
        Dim headerRow As CZaiShikinguriJikokinyu1HeaderData.C_ZaiShikinguriJikokinyu1HeaderRow
        Dim meisaiDs() As CZaiShikinguriJikokinyu1MeisaiData = Me.reportData.ShikinguriJikokinyu1MeisaiDs
        Dim meisairow As CZaiShikinguriJikokinyu1MeisaiData.C_ZaiShikinguriJikokinyu1MeisaiRow
        Dim sankouMeisaiDs() As CZaiShikinguriJikokinyu1SankouMeisaiData = Me.reportData.ShikinguriJikokinyu1SankouMeisaiDs
        Dim sankouMeisairow As CZaiShikinguriJikokinyu1SankouMeisaiData.C_ZaiShikinguriJikokinyu1SankouMeisaiRow

        Dim retsuKbn As Integer

        outputStyleRow = Me.reportData.OutputStyleDs.M_ZaiOutputStyle(0)

        '細分符号区分
        If outputStyleRow.ShosaiFugoKbn.Equals("0") Then : minusReplacement = False
        Else : minusReplacement = True
        End If

        'ページの数だけ印刷
        For pageCount As Integer = 0 To meisaiDs.Length() - 1
            ' Try/Finally is placed inside the page loop, so each page's form is closed even if
            ' filling it throws. The exception still propagates and stops the remaining pages.
            Try

                report.FormOpen(FormName, True)
                report.LayerSet(layers)
                ColorSetting(report, info, Category.ZAI)

                ' Fixed ruling and text are drawn and positions set before SetBoldAll and before
                ' any field values are written.
                DrawInfo(report, info, info.ClassName)
                PositionSetting(report, info, info.ClassName)
                SetBoldAll(report)

                'ヘッダー情報
                headerRow = headerData(pageCount).C_ZaiShikinguriJikokinyu1Header(0)
                '交付先
                report.Text("KomonsakiID", headerRow.KomonsakiCode)
                report.Text("KomonsakiName", headerRow.KomonsakiName)
                '表示事業年度
                report.Text("FromJigyoNendoEra", headerRow.FromJigyoNendoEra)
                ' Year values are passed through ReplaceGannen; era, month and day are printed as
                ' stored.
                report.Text("FromJigyoNendoYY", ReplaceGannen(headerRow.FromJigyoNendoYear))
                report.Text("FromJigyoNendoMM", headerRow.FromJigyoNendoMonth)
                report.Text("FromJigyoNendoDD", headerRow.FromJigyoNendoDay)
                report.Text("ToJigyoNendoEra", headerRow.ToJigyoNendoEra)
                report.Text("ToJigyoNendoYY", ReplaceGannen(headerRow.ToJigyoNendoYear))
                report.Text("ToJigyoNendoMM", headerRow.ToJigyoNendoMonth)
                report.Text("ToJigyoNendoDD", headerRow.ToJigyoNendoDay)
                '提出日
                report.Text("TeishutsuEra", headerRow.OutputEra)
                report.Text("TeishutsuNen", ReplaceGannen(headerRow.OutputNen))
                report.Text("TeishutsuTsuki", headerRow.OutputTsuki)
                '集計月数
                report.Text("Tsukisu", headerRow.OutputTsukisu)

                For rowCount As Integer = 0 To meisaiDs(pageCount).C_ZaiShikinguriJikokinyu1Meisai.Count() - 1
                    meisairow = meisaiDs(pageCount).C_ZaiShikinguriJikokinyu1Meisai(rowCount)
                    retsuKbn = meisairow.RetsuKbn
                    komokuNumber = meisairow.KomokuNumber

                    ' Column fields are named from RetsuKbn. For example, RetsuKbn 3 writes
                    ' "NengetsuEra3", "NengetsuYY3" and "NengetsuMM3", so every detail row of a
                    ' column rewrites that column's date labels.
                    report.Text(String.Format("NengetsuEra{0}", retsuKbn), meisairow.Era)
                    report.Text(String.Format("NengetsuYY{0}", retsuKbn), ReplaceGannen(meisairow.Nen))
                    report.Text("NengetsuMM" & retsuKbn.ToString(), meisairow.Tsuki)

                    Select Case komokuNumber
                        ' Item numbers 8 and 19 print with two decimals: 0 uses the "######.##"
                        ' pattern, other values "#####0.00". All other items use the comma-grouped
                        ' integer pattern. Every case is right-set at width 13, and a cell is
                        ' named like "GenYokin2(8)" for RetsuKbn 2 and item 8.
                        Case 8, 19
                            '【【じかね以外】実支払額】現預金
                            If meisairow.GenYokin = 0 Then
                                report.Text("GenYokin" & retsuKbn.ToString() & "(" & komokuNumber.ToString() & ")", RSetFormat(meisairow.GenYokin, "######.##", 13, minusReplacement))
                            Else
                                report.Text("GenYokin" & retsuKbn.ToString() & "(" & komokuNumber.ToString() & ")", RSetFormat(meisairow.GenYokin, "#####0.00", 13, minusReplacement))
                            End If
                        Case Else
                            report.Text("GenYokin" & retsuKbn.ToString() & "(" & komokuNumber.ToString() & ")", RSetFormat(meisairow.GenYokin, "####,###,###", 13, minusReplacement))
                    End Select

                    Select Case komokuNumber
                        ' Tegata cells follow exactly the same item-number and zero rules as the
                        ' GenYokin cells above.
                        Case 8, 19
                            '【【じかね以外】実支払額】手形
                            If meisairow.Tegata = 0 Then
                                report.Text("Tegata" & retsuKbn.ToString() & "(" & komokuNumber.ToString() & ")", RSetFormat(meisairow.Tegata, "######.##", 13, minusReplacement))
                            Else
                                report.Text("Tegata" & retsuKbn.ToString() & "(" & komokuNumber.ToString() & ")", RSetFormat(meisairow.Tegata, "#####0.00", 13, minusReplacement))
                            End If
                        Case Else
                            report.Text("Tegata" & retsuKbn.ToString() & "(" & komokuNumber.ToString() & ")", RSetFormat(meisairow.Tegata, "####,###,###", 13, minusReplacement))
                    End Select

                Next

                For rowCount As Integer = 0 To sankouMeisaiDs(pageCount).C_ZaiShikinguriJikokinyu1SankouMeisai.Count - 1
                    sankouMeisairow = sankouMeisaiDs(pageCount).C_ZaiShikinguriJikokinyu1SankouMeisai(rowCount)

                    ' Reference cells are named from the row's column and item, e.g.
                    ' "SankoData1(4)", and formatted with a 12-digit comma-grouped pattern at
                    ' width 15.
                    report.Text("SankoData" & sankouMeisairow.RetsuKbn & "(" & sankouMeisairow.KomokuNumber & ")", RSetFormat(sankouMeisairow.SankoData, "###,###,###,###", 15, minusReplacement))

                Next

            Finally
                'フォームクローズ
                report.FormClose()
            End Try
        Next

    End Sub
#End Region

End Class
