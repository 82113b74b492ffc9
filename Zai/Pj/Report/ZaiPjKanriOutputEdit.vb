' Prints the project management report from the result data carried in the output info's Customize
' object, one form page at a time with up to 24 detail rows per page. OutputEdit returns without
' printing when that object is missing; otherwise PrintReport runs a page loop. Each pass opens
' and prepares the form, writes header fields for the page's first detail row, and then writes
' detail rows until CanChangingPage asks for a new page. CanChangingPage also updates the shared
' PageCount field, which the next page prints in its header, and each pass closes the form in a
' Finally block.
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine

''' <summary>
''' PJ管理出力帳票
''' </summary>
Public Class ZaiPjKanriOutputEdit

    Inherits ZaiFwEditBase

    Private Const FormName As String = "ZaiPjKanriOutputEdit"
    Private Const Layer As String = "A,B"
    ''' <summary>
    ''' Detail lines per page; CanChangingPage breaks once formLineNumber passes this, so line slots
    ''' 1 to 24 are used.
    ''' </summary>
    Private Const ChohyoMaxRow As Integer = 24
    ''' <summary>
    ''' Page number written in each page header; CanChangingPage resets it to 1 or advances it, and
    ''' it starts at 1.
    ''' </summary>
    Private PageCount As Integer = 1

    ''' ********************************************************************************
    ''' <summary>
    ''' 帳票出力処理
    ''' </summary>
    ''' <param name="Report"> Report </param>
    ''' <param name="info"> OutputInfoItem </param>
    ''' ********************************************************************************
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
        ' With no result data there is nothing to print, so the call ends silently.
        If info.Customize Is Nothing Then
            Return
        End If
        Call PrintReport(Report, info)
    End Sub

    Private Sub PrintReport(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' DirectCast throws if Customize holds any other type.
        Dim outputData As ZaiPjKanriOutputResultData = DirectCast(info.Customize, ZaiPjKanriOutputResultData)
        Dim c_ZaiKanriHeaderRow As CZaiKanriHeaderData.C_ZaiKanriHeaderRow
        Dim formLineNumber As Integer
        ' rowIndex lives outside the page loop, so each new page resumes at the first detail row
        ' not yet printed.
        Dim endFlg As Boolean = False
        Dim formOpenFlg As Boolean = False
        Dim rowIndex As Integer = 0
        Dim minus As Boolean = False
        ' Only the first output style row is read, so that table must hold at least one row; the
        ' flag goes to every amount and rate format call below.
        If outputData.OutputStyleDs.M_ZaiOutputStyle(0).ShosaiFugoKbn = "1" Then
            minus = True
        Else
            minus = False
        End If
        ' Do...Loop Until runs at least once, so with zero detail rows one form is still opened
        ' and closed; the For loop is then skipped and rowIndex 0 >= Count 0 ends the loop.
        Do
            Try
                report.FormOpen(FormName, True)
                ' The flag is set only after FormOpen returns, so the Finally block closes only a
                ' form that was really opened.
                formOpenFlg = True
                report.LayerSet(Layer)
                ColorSetting(report, info, Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.Category.Balance)
                DrawInfo(report, info, info.ClassName, String.Empty, 0.0R, False)
                MyBase.PositionSetting(report, info, info.ClassName)

                SetBoldAll(report)
                ' formLineNumber is the 1-based slot on the current page and becomes the suffix of
                ' each detail field name, as in PjCode1 to PjCode24.
                formLineNumber = 1
                For dataIndex As Integer = rowIndex To outputData.KanriMeisaiDs.C_ZaiKanriMeisai.Count - 1

                    ' The header is written once per page from the header row keyed by the month
                    ' count and completion class of the page's first detail row; the lookup must
                    ' find a row, or the field reads below fail. CanChangingPage breaks the page
                    ' whenever either key changes, so all rows on a page share this header.
                    If formLineNumber = 1 Then
                        c_ZaiKanriHeaderRow = outputData.KanriHeaderDs.C_ZaiKanriHeader.FindByTsukisuKanseiKbn( _
                            outputData.KanriMeisaiDs.C_ZaiKanriMeisai(dataIndex).Tsukisu, outputData.KanriMeisaiDs.C_ZaiKanriMeisai(dataIndex).KanseiKbn)
                        report.Text("KomonsakiID", UserContext.Komonsaki.KomonsakiID)
                        report.Text("KomonsakiName", UserContext.Komonsaki.Name)
                        report.Text("Page", PageCount)
                        report.Text("Title_c1", c_ZaiKanriHeaderRow.ChohyoTitle)
                        report.Text("Tanni", c_ZaiKanriHeaderRow.KingakuTani)
                        report.Text("FromJigyoNendoEra", c_ZaiKanriHeaderRow.FromJigyoNendoEra)
                        report.Text("FromJigyoNendoNen", ReplaceGannen(c_ZaiKanriHeaderRow.FromJigyoNendoYear))
                        report.Text("FromJigyoNendoTsuki", c_ZaiKanriHeaderRow.FromJigyoNendoMonth)
                        report.Text("FromJigyoNendoHi", c_ZaiKanriHeaderRow.FromJigyoNendoDay)
                        report.Text("ToJigyoNendoEra", c_ZaiKanriHeaderRow.ToJigyoNendoEra)
                        report.Text("ToJigyoNendoNen", ReplaceGannen(c_ZaiKanriHeaderRow.ToJigyoNendoYear))
                        report.Text("ToJigyoNendoTsuki", c_ZaiKanriHeaderRow.ToJigyoNendoMonth)
                        report.Text("ToJigyoNendoHi", c_ZaiKanriHeaderRow.ToJigyoNendoDay)
                        report.Text("TeishutsuEra", c_ZaiKanriHeaderRow.TeishutsuEra)
                        report.Text("TeishutsuNen", ReplaceGannen(c_ZaiKanriHeaderRow.TeishutsuYear))
                        report.Text("TeishutsuTsuki", c_ZaiKanriHeaderRow.TeishutsuMonth)
                        report.Text("Tsukisu", c_ZaiKanriHeaderRow.OutputTsukisu)

                        report.Text("KaishiDateTitle1_c3", c_ZaiKanriHeaderRow.StartDate1)
                        report.Text("KaishiDateTitle2_c3", c_ZaiKanriHeaderRow.StartDate2)
                        report.Text("ShuryoDateTitle1_c3", c_ZaiKanriHeaderRow.EndDate1)
                        report.Text("ShuryoDateTitle2_c3", c_ZaiKanriHeaderRow.EndDate2)
                        report.Text("KokiNisuTitle1_c3", c_ZaiKanriHeaderRow.ZanKokiDays1)
                        report.Text("KokiNisuTitle2_c3", c_ZaiKanriHeaderRow.ZanKokiDays2)
                        report.Text("UriagedakaTitle_c3", c_ZaiKanriHeaderRow.UkeoiKingakuUriagedaka)
                        report.Text("KanseiKojiMishunyuKinTitle_c3", c_ZaiKanriHeaderRow.UkeireKinMishunyuKin)
                        report.Text("SeizoGenkaTilte_c3", c_ZaiKanriHeaderRow.ShishutsuKinSeizoGenka)
                        report.Text("UriageSoriekiTitle_c3", c_ZaiKanriHeaderRow.JikkoYosanZanUriageSorieki)
                        report.Text("RiekiRitsuTitle_c3", c_ZaiKanriHeaderRow.ShokaRateRiekiRate)
                        report.Text("MiseiKojiUkeireKinTitle_c3", c_ZaiKanriHeaderRow.HiritsuBunshi)
                        report.Text("MiseiKojiSishutsuKinTitle_c3", c_ZaiKanriHeaderRow.HiritsuBunbo)
                    End If

                    With outputData.KanriMeisaiDs.C_ZaiKanriMeisai(dataIndex)
                        report.Text("PjCode" + CStr(formLineNumber), .BumonCode)
                        report.Text("PjName" + CStr(formLineNumber), .BumonName)
                        report.Text("KaishiDate" + CStr(formLineNumber), .KaishiDate)
                        report.Text("ShuryoDate" + CStr(formLineNumber), .ShuryoDate)
                        report.Text("UriageSai" + CStr(formLineNumber), .UkeoiJissekiSai)
                        ' All six amount columns use the same pattern, width 19 and the style's
                        ' sign flag.
                        report.Text("Uriagedaka" + CStr(formLineNumber), Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.UkeoiKingakuUriagedaka, "#,###,###,###,###", 19, minus))
                        report.Text("KanseiKojiMishunyuKin" + CStr(formLineNumber), Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.UkeireKinMishunyuKin, "#,###,###,###,###", 19, minus))
                        report.Text("JikkoYosan" + CStr(formLineNumber), Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.JikkoYosan, "#,###,###,###,###", 19, minus))
                        report.Text("SeizoGenka" + CStr(formLineNumber), Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.ShishutsuKinSeizoGenka, "#,###,###,###,###", 19, minus))
                        report.Text("UriageSorieki" + CStr(formLineNumber), Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.JikkoYosanZanUriageSorieki, "#,###,###,###,###", 19, minus))
                        report.Text("KiboRieki" + CStr(formLineNumber), Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.KiboRiekiGaku, "#,###,###,###,###", 19, minus))

                        ' A null day count leaves the field blank, and a negative one prints as
                        ' dashes instead of a number.
                        If Not .IsKokiDaysNull() Then
                            If .KokiDays < 0 Then
                                report.Text("KokiNisu" + CStr(formLineNumber), "-----")
                            Else
                                report.Text("KokiNisu" + CStr(formLineNumber), Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.KokiDays, "####0", 5))
                            End If
                        End If
                        ' Zero rates are left blank rather than printed as 0.00, and each non-zero
                        ' rate gets a percent sign.
                        If .KaishuRate <> 0 Then
                            report.Text("KaishuRitsu" + CStr(formLineNumber), Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.KaishuRate, "####0.00", 9, minus) + "%")
                        End If
                        If .ShokaRateRiekiRate <> 0 Then
                            report.Text("Riekiritsu" + CStr(formLineNumber), Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.ShokaRateRiekiRate, "####0.00", 9, minus) + "%")
                        End If
                        If .Hiritsu <> 0 Then
                            report.Text("Hiritsu" + CStr(formLineNumber), Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(.Hiritsu, "####0.00", 9, minus) + "%")
                        End If
                    End With

                    ' Both counters move together, so after the increment rowIndex points at the
                    ' next unprinted row and rowIndex - 1 at the row just written, which is what
                    ' CanChangingPage compares.
                    formLineNumber += 1
                    rowIndex += 1
                    If CanChangingPage(outputData.KanriMeisaiDs, rowIndex, formLineNumber) Then
                        Exit For
                    End If

                Next
                ' When every row has been consumed the outer loop stops; otherwise it reopens the
                ' form and continues from rowIndex.
                If rowIndex >= outputData.KanriMeisaiDs.C_ZaiKanriMeisai.Count Then
                    endFlg = True

                End If
            Finally
                If formOpenFlg = True Then
                    report.FormClose()
                    formOpenFlg = False
                End If
            End Try
        Loop Until endFlg = True

    End Sub

    ''' <summary>
    ''' Returns True when the next row must start a new page. A change of month count or completion
    ''' class starts a new header section and resets PageCount to 1, while a change of parent
    ''' department or a full page adds 1. These checks run in that order, so a section change on a
    ''' full page still resets to 1. Example with 30 rows sharing all keys: after row 24
    ''' formLineNumber is 25, PageCount becomes 2, and page 2 prints rows 25 to 30. After the last
    ''' row rowIndex equals Count, so False is returned and the For loop ends by itself.
    ''' </summary>
    Private Function CanChangingPage(ByVal meisaiDs As CZaiKanriMeisaiData, ByVal rowIndex As Integer, ByVal formLineNumber As Integer) As Boolean
        ' The guard stops the key comparisons from reading past the last row; after the last row
        ' only the page-full test applies.
        If rowIndex < meisaiDs.C_ZaiKanriMeisai.Rows.Count Then
            If meisaiDs.C_ZaiKanriMeisai(rowIndex - 1).Tsukisu <> meisaiDs.C_ZaiKanriMeisai(rowIndex).Tsukisu Then
                PageCount = 1
                Return True
            End If
            If meisaiDs.C_ZaiKanriMeisai(rowIndex - 1).KanseiKbn <> meisaiDs.C_ZaiKanriMeisai(rowIndex).KanseiKbn Then
                PageCount = 1
                Return True
            End If
            If meisaiDs.C_ZaiKanriMeisai(rowIndex - 1).ParentBumonNaibuID <> meisaiDs.C_ZaiKanriMeisai(rowIndex).ParentBumonNaibuID Then
                PageCount += 1
                Return True
            End If
        End If
        If formLineNumber > ChohyoMaxRow Then
            PageCount += 1
            Return True
        End If
        Return False
    End Function

End Class
