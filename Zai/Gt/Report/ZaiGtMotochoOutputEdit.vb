' Prints ledger-style report pages with debit, credit and balance amounts from a
' ZaiGtMotochoOutputResultData passed in OutputInfoItem.Customize. OutputEdit stores that data and
' the first output-style row in fields, calls PrintReport, and then clears the data. PrintReport
' reads both fields, so it only works after they have been set. It picks a form name and a
' comma-separated layer list from the style row. It then prints either one title-only page when
' there is no data, or one page per header row, filled with the detail rows whose TotalPage
' matches. In duplex preview it adds blank pages, and GetSetItemName chooses a size suffix for the
' amount fields from the widest amount.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data

''' <summary>
'''ZaiGtMotochoOutputEdit の概要の説明です。
''' </summary>
Public Class ZaiGtMotochoOutputEdit
    Inherits ZaiFwEditBase

    ''' <summary>
    ''' Paper-kind codes compared with MotoPaperKbn. Free and Form each come in A4 and B5. Free
    ''' kinds add layer J (plus L unless ShoriKbn is 1), while Form kinds add layer M only when
    ''' printing. Later checks compare against the literals "0" to "3", which are these same values.
    ''' </summary>
    Private Const FreeA4 As String = "0"
    Private Const FormA4 As String = "1"
    Private Const FreeB5 As String = "2"
    Private Const FormB5 As String = "3"

    ''' <summary>
    ''' Replaced on each OutputEdit call and set to Nothing when it finishes; PrintReport and
    ''' GetSetItemName read it through this field rather than through a parameter.
    ''' </summary>
    Private reportData As ZaiGtMotochoOutputResultData
    ''' <summary>
    ''' First row of the output-style table, read by PrintReport and GetSetItemName; unlike
    ''' reportData it is not cleared after output.
    ''' </summary>
    Private outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow

    Public Sub New()
        ' Gives the field a non-Nothing value before the first OutputEdit, which then replaces it
        ' with the data from info.Customize.
        reportData = New ZaiGtMotochoOutputResultData
    End Sub

    ''' <summary>
    ''' 表の出力を行います
    ''' </summary>
    ''' <param name="report">レポートオブジェクト</param>
    ''' <param name="info">OutputInfoItem</param>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' The Finally clears reportData even when PrintReport throws, so a later call never runs
        ' with data left over from an earlier one.
        Try
            ' Customize must hold a ZaiGtMotochoOutputResultData or the CType fails; only row 0 of
            ' the style table is used, so that table needs at least one row.
            reportData = CType(info.Customize, ZaiGtMotochoOutputResultData)
            outputStyleRow = reportData.OutputStyleDs.M_ZaiOutputStyle(0)

            PrintReport(report, info)
        Finally
            reportData = Nothing
        End Try
    End Sub

    ''' <summary>
    '''  集計結果データを作成します
    ''' </summary>
    ''' <param name="report">レポートオブジェクト</param>
    ''' <param name="info">OutputInfoItem</param>    
    Public Sub PrintReport(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        Dim form As String
        Dim reportCommonInfoInstance As ReportCommonInfo
        Dim isA4 As Boolean
        Dim motoPaperKbn As String

        'メイン帳票の状態を設定する
        reportCommonInfoInstance = ReportCommonInfo.Instance
        ' Raises the progress maximum by the header row count, matching the one-per-header
        ' increment at the top of the page loop; the no-data branch adds to the maximum but never
        ' advances the current value.
        reportCommonInfoInstance.ProgressMaxValue = reportCommonInfoInstance.ProgressMaxValue + CType(reportData.MotochoHeaderDs.C_ZaiMotochoHeader, DataTable).Rows.Count

        'シェイプ帳票名およびページサイズを設定する
        motoPaperKbn = outputStyleRow.MotoPaperKbn
        ' Form choice: paper size picks the A4 or B5 form, and MotoDenpyoNumberKbn picks the plain
        ' variant or the "2" variant. Example: MotoPaperKbn "3" with MotoDenpyoNumberKbn False
        ' gives "ZaiGtMotochoB5OutputEdit2" and isA4 False.
        If FreeA4.Equals(motoPaperKbn) OrElse FormA4.Equals(motoPaperKbn) Then
            isA4 = True

            If outputStyleRow.MotoDenpyoNumberKbn Then
                form = "ZaiGtMotochoOutputEdit"
            Else
                form = "ZaiGtMotochoOutputEdit2"
            End If
        ElseIf FreeB5.Equals(motoPaperKbn) OrElse FormB5.Equals(motoPaperKbn) Then
            isA4 = False

            If outputStyleRow.MotoDenpyoNumberKbn Then
                form = "ZaiGtMotochoB5OutputEdit"
            Else
                form = "ZaiGtMotochoB5OutputEdit2"
            End If
        End If

        ' Comma-separated list handed to LayerSet. It always starts with "TradeMake,A,O,P,Q" and
        ' is extended below from paper kind, print mode and style flags.
        Dim layer As String
        ' miseiKojiLayer adds layer N only on the MiseiKojiKamokuCode page. It is cleared when N is
        ' already in the layer, or when project management is off.
        Dim miseiKojiLayer As String = ",N"
        ' Passed to SetLayerOffset so that only the TradeMake layer is shifted on back pages; its
        ' first element is also passed to every DrawInfo call.
        Dim layername() As String = New String() {"TradeMake"}
        ' Passed unchanged to every DrawInfo call.
        Dim offsetVerticalValue As Double = 11

        ' レイヤの設定
        layer = layername(0) & ",A,O,P,Q"

        ' A4 or B5の判定
        ' 縦式かどうか
        If FreeA4.Equals(motoPaperKbn) OrElse FreeB5.Equals(motoPaperKbn) Then
            ' Free kinds add J, and also L unless ShoriKbn is 1. Example: MotoPaperKbn "2" with
            ' ShoriKbn 2 gives "TradeMake,A,O,P,Q,J,L".
            layer += ",J"

            If reportData.ShoriKbn <> 1 Then
                ' 期間指定 
                layer += ",L"
            End If
        ElseIf FormA4.Equals(motoPaperKbn) OrElse FormB5.Equals(motoPaperKbn) Then
            ' Form kinds add M only for real printing, so preview never shows that layer.
            If ReportCommonInfo.Instance.OutputSyurui = OutputSyurui.Print Then
                ' 横式 , 印刷時
                layer += ",M"
            End If
        End If

        'レイヤー設定
        If outputStyleRow.MotoKamokuCodeKbn Then
            ' Account-code column on adds D,E, otherwise H,I. Department-code column on then adds
            ' B,C or F,G. Layer N is added when department or project management is in use, and
            ' miseiKojiLayer is emptied so N cannot be appended twice. Example: all three on gives
            ' "...,D,E,B,C,N".
            layer += ",D,E"
            If outputStyleRow.MotoBumonCodeKbn Then
                layer += ",B,C"
                If reportData.BumonKanriShiyoKbn OrElse reportData.ProjectKanriShiyoKbn Then
                    layer += ",N"

                    miseiKojiLayer = ""
                End If
            End If
        Else
            layer += ",H,I"
            If outputStyleRow.MotoBumonCodeKbn Then
                layer += ",F,G"
                If reportData.BumonKanriShiyoKbn OrElse reportData.ProjectKanriShiyoKbn Then
                    layer += ",N"

                    miseiKojiLayer = ""
                End If
            End If
        End If

        'B:科目にインデックス
        Dim kamokuIndexKbn As Boolean = False
        ' The index tab is used only for Free kinds with MotoKamokuIndexKbn set; it later appends
        ' K, or R on even duplex pages.
        If FreeA4.Equals(outputStyleRow.MotoPaperKbn) OrElse FreeB5.Equals(outputStyleRow.MotoPaperKbn) Then
            If outputStyleRow.MotoKamokuIndexKbn Then
                kamokuIndexKbn = True
            End If
        End If

        '工事非表示する時
        If reportData.ProjectKanriShiyoKbn = False Then
            ' With project management off, the MiseiKojiKamokuCode page never receives the extra
            ' N, whatever the code above decided.
            miseiKojiLayer = ""
        End If

        'GcReport001-41 訂正依頼No.18対応 詳細非表示
        Dim Fugou As Boolean
        ' Any ShosaiFugoKbn other than "0" sets Fugou True; Fugou is the last argument of every
        ' amount format call. This reads row 0 of the style table, the same row as outputStyleRow.
        If reportData.OutputStyleDs.M_ZaiOutputStyle(0).ShosaiFugoKbn.Equals("0") Then
            Fugou = False
        Else
            Fugou = True
        End If

        '2017/12/06 マイナス印字対応 START
        '消費税額
        Dim ZeigakuGedan As Boolean

        ' "2" forces the split display and "1" turns it off; any other value falls back to the
        ' inherited IsShohizeigakuOutput. When True and a tax amount exists, the amount goes to
        ' the "U" field and the bracketed tax goes to the main field.
        If outputStyleRow.MotoZeigakuGedanOutputKbn = "2" Then
            'する
            ZeigakuGedan = True
        ElseIf outputStyleRow.MotoZeigakuGedanOutputKbn = "1" Then
            'しない
            ZeigakuGedan = False
        Else
            'スタイルが「設定に従う」の場合は共通とする
            ZeigakuGedan = IsShohizeigakuOutput
        End If
        '2017/12/06 マイナス印字対応 END

        Dim IsPrinted As Boolean = False

        '出力データがない場合も、部門等のタイトルは印字する
        If reportData.OutputDataFlg = False AndAlso reportData.MotochoMeisaiDs.C_ZaiMotochoMeisai.Count = 0 Then

            ' Taken only when OutputDataFlg is False and there are no detail rows; one page is
            ' printed with titles from the first header row. IsPrinted is set right after FormOpen
            ' so the Finally closes only a form that was opened.
            Try
                report.FormOpen(form, True)
                IsPrinted = True

                ' No duplex parity applies here, so the index tab is always layer K.
                report.LayerSet(layer & If(kamokuIndexKbn, ",K", ""))

                DrawInfo(report, info, info.ClassName, layername(0), offsetVerticalValue, False)
                PositionSetting(report, info, info.ClassName)

                SetBoldAll(report)

                Dim header() As CZaiMotochoHeaderData.C_ZaiMotochoHeaderRow
                header = CType(reportData.MotochoHeaderDs.C_ZaiMotochoHeader.Select(), CZaiMotochoHeaderData.C_ZaiMotochoHeaderRow())
                ' With no header rows the page still prints, just without title, search summary or
                ' client texts.
                If header.Length <> 0 Then
                    report.Text("Title", header(0).Title)
                    report.Text("KensakuTekiyo", header(0).KensakuTekiyo)
                    report.Text("KomonsakiID", header(0).KomonsakiCode)
                    report.Text("KomonsakiName", header(0).KomonsakiName)
                End If
            Finally
                If IsPrinted Then
                    report.FormClose()
                End If
            End Try

        Else
            ' Computed once from all detail rows and appended to every amount field name, for
            ' example "KariKingaku(3)_M"; it must run before the loop because it reads the whole
            ' detail table.
            Dim setItemName As String = GetSetItemName(motoPaperKbn, outputStyleRow.MotoDenpyoNumberKbn)

            Dim header() As CZaiMotochoHeaderData.C_ZaiMotochoHeaderRow
            header = CType(reportData.MotochoHeaderDs.C_ZaiMotochoHeader.Select(), CZaiMotochoHeaderData.C_ZaiMotochoHeaderRow())

            ' Duplex is switched on in the engine before any page is opened.
            If reportData.isDuplex Then
                report.Duplex(True)
            End If

            'マルチレコードのため、番号を退避しておく
            Dim pagePrintCount As Integer = 1
            ' A previous account code of 0 means no page has been printed yet, so no blank page is
            ' put before the first section. pagePrintCount is 1-based, so odd values are front
            ' sides and even values are back sides.
            Dim tmpKamokuCode = 0
            Dim tmpBunruiCode = String.Empty
            'GcReport001-1 訂正依頼No.4対応 訂正伝票の印字方法 
            Dim isDenshiShiyoFlg As Boolean = reportData.DenshiChoboShiyoKbn
            ' Each header row becomes exactly one page.
            For Each data As CZaiMotochoHeaderData.C_ZaiMotochoHeaderRow In header
                Try
                    reportCommonInfoInstance = ReportCommonInfo.Instance
                    ' Advances once per header row, against the maximum raised before the branch.
                    reportCommonInfoInstance.ProgressCurrentValue = reportCommonInfoInstance.ProgressCurrentValue + 1

                    If ReportCommonInfo.Instance.OutputSyurui = OutputSyurui.Preview Then
                        If reportData.isDuplex Then
                            If reportData.isDuplexBackBlankPrint Then
                                '裏面が空欄の場合
                                '科正、分類コードが前と一致しない場合で、目次が今偶数の場合
                                '空白のページを作成する
                                If tmpKamokuCode <> data.KamokuCode OrElse tmpBunruiCode <> data.BunruiCode Then
                                    '科目コードが0(初回)を除いて偶数の場合改ページで空白を出力
                                    If tmpKamokuCode <> 0 Then
                                        ' After printing n pages of a section, pagePrintCount is
                                        ' n+1. An even count means the section ended on a front
                                        ' side, so a blank back side is inserted and the next
                                        ' section starts on a front. Example: a 3-page section
                                        ' leaves 4, so a blank page is added. The count then
                                        ' restarts at 1 on every code change.
                                        If pagePrintCount Mod 2 = 0 Then
                                            '空白ページを作成
                                            report.FormOpen(form, True)
                                            ' The blank page shows only layer A, hides the
                                            ' slip-number labels and puts a full-width space in
                                            ' the footer. It does not change pagePrintCount.
                                            report.LayerSet("A")
                                            report.Visible("lblDenNumber1", False)
                                            report.Visible("lblDenNumber2", False)
                                            report.Visible("lblIchirenNumber", False)
                                            report.Text("PageFooter", "　")
                                            report.FormClose()
                                        End If
                                    End If
                                    pagePrintCount = 1
                                End If
                            End If
                        End If
                    End If
                    ' Updated after the comparison so the next header is checked against this
                    ' page's codes.
                    tmpKamokuCode = data.KamokuCode
                    tmpBunruiCode = data.BunruiCode

                    ' IsPrinted tells the Finally that this form must be closed.
                    report.FormOpen(form, True)
                    IsPrinted = True

                    'B:科目にインデックス
                    Dim indexLayer As String = String.Empty
                    If kamokuIndexKbn Then
                        ' On even duplex pages (back sides) the index tab uses layer R instead of
                        ' K. The count only restarts in the blank-page path above, so otherwise
                        ' its parity runs on across sections.
                        If reportData.isDuplex AndAlso pagePrintCount Mod 2 = 0 Then
                            indexLayer = ",R"
                        Else
                            indexLayer = ",K"
                        End If
                    End If
                    ' The MiseiKojiKamokuCode page adds miseiKojiLayer and labels the column "前残"
                    ' instead of "部門".
                    If reportData.MiseiKojiKamokuCode = data.KamokuCode Then
                        ' The "前残" labels and the extra layer appear only on pages whose account
                        ' code equals MiseiKojiKamokuCode.
                        report.LayerSet(layer & miseiKojiLayer & indexLayer)
                        report.Text("BumonLabel1", "前残")
                        report.Text("BumonLabel2", "前残")
                    Else
                        report.LayerSet(layer & indexLayer)
                        report.Text("BumonLabel1", "部門")
                        report.Text("BumonLabel2", "部門")
                    End If

                    'Ver.5.10.4 2014.1.14 両面印刷残対応
                    If ReportCommonInfo.Instance.OutputSyurui = OutputSyurui.Preview Then
                        If reportData.isDuplex Then
                            ' On even preview duplex pages, the TradeMake layer is shifted by -10
                            ' (A4) or -9 (B5) and positioned with the ClassName & "_BackSide"
                            ' settings. Odd pages set the offset back to 0 before drawing with the
                            ' normal settings.
                            If pagePrintCount Mod 2 = 0 Then
                                '2020/06/04 出力診断_対応_C#変換 No.437 段数から判定 START
                                report.SetLayerOffset(If(isA4, -10, -9), 0, Nothing, layername) ' プレビュー時
                                '2020/06/04 出力診断_対応_C#変換 No.437 END
                                DrawInfo(report, info, info.ClassName, layername(0), offsetVerticalValue, True)
                                PositionSetting(report, info, info.ClassName & "_BackSide")
                            Else
                                If reportData.isDuplex Then
                                    'プレビュー時戻す
                                    report.SetLayerOffset(0, 0, Nothing, layername)
                                End If
                                DrawInfo(report, info, info.ClassName, layername(0), offsetVerticalValue, False)
                                PositionSetting(report, info, info.ClassName)
                            End If

                        Else
                            ' Non-duplex preview and all real printing use the normal settings
                            ' with no offset.
                            DrawInfo(report, info, info.ClassName, layername(0), offsetVerticalValue, False)
                            PositionSetting(report, info, info.ClassName)
                        End If
                    Else
                        DrawInfo(report, info, info.ClassName, layername(0), offsetVerticalValue, False)
                        PositionSetting(report, info, info.ClassName)
                    End If
                    ' Incremented after drawing, so the parity checks above see this page's
                    ' position in its section.
                    pagePrintCount += 1

                    SetBoldAll(report)


                    report.Text("Title", data.Title)
                    report.Text("KensakuTekiyo", data.KensakuTekiyo)
                    report.Text("KomonsakiID", data.KomonsakiCode)
                    report.Text("KomonsakiName", data.KomonsakiName)

                    '訂正のケースでは、伝票番号の位置を移動する必要あり
                    report.Visible("lblDenNumber1", Not isDenshiShiyoFlg)
                    report.Visible("lblDenNumber2", isDenshiShiyoFlg)
                    report.Visible("lblIchirenNumber", isDenshiShiyoFlg)

                    ' In list mode the tax category name and its two bracket fields are separate,
                    ' and the brackets are blanked when the name is empty. In detail mode one
                    ' field gets "[name]" or an empty string.
                    If data.KazeiKbnShosaiDispKbn = False Then
                        '税区分リスト表示
                        report.Text("KazeiKbnHyojiName1", data.KazeiKbnName)
                        If data.KazeiKbnName.Equals(String.Empty) = False Then
                            report.Text("KazeiKbnHyojiKakko1", "[")
                            report.Text("KazeiKbnHyojiKakko2", "]")
                        Else
                            report.Text("KazeiKbnHyojiKakko1", "")
                            report.Text("KazeiKbnHyojiKakko2", "")
                        End If

                    Else
                        ''詳細表示
                        If data.KazeiKbnName.Equals(String.Empty) = False Then
                            report.Text("KazeiKbnShosai", String.Format("[{0}]", data.KazeiKbnName))
                        Else
                            report.Text("KazeiKbnShosai", "")
                        End If
                    End If


                    '科目NULL許可のためnullチェック
                    If data.IsKamokuCodeNull() = False Then
                        '未設定科目コード9999…表示なし(No.1072,224　対応)　
                        If (data.KamokuCode = 999999999) Then
                            ' A null account code leaves the field untouched, and 999999999 is
                            ' printed as blank; any other code is printed as is.
                            report.Text("KanjoKamokuCode", "")
                        Else
                            report.Text("KanjoKamokuCode", data.KamokuCode)
                        End If
                    End If


                    report.Text("KanjoKamokuName", data.KamokuHyojiName)
                    report.Text("Page", data.Page)
                    report.Text("Kamoku", data.Bunrui)
                    report.Text("KamokuCode(2)", data.BunruiCode)
                    report.Text("KamokuName(2)", data.BunruiHyojiName)
                    'GcReport001-17 訂正依頼No.16対応　令和元年以降の場合、「平成」としてのみ扱っていたので、ここで名前を置き換える
                    report.Text("FromJigyoNendoNen", ReplaceGannen(data.Nen))

                    ' Form kinds hide BumonLabel1 when printing or when Color is set.
                    If "1".Equals(motoPaperKbn) OrElse "3".Equals(motoPaperKbn) Then

                        If ReportCommonInfo.Instance.OutputSyurui = OutputSyurui.Print OrElse ReportCommonInfo.Instance.Color Then
                            '横式 , 印刷時またはカラー
                            report.Visible("BumonLabel1", False)
                        End If
                    End If
                    ' AndAlso binds tighter than OrElse, so this reads: Free kind, or (Form kind
                    ' and not Color). Example: a Form kind in colour preview keeps BumonLabel2,
                    ' while a non-colour Form preview hides it and keeps BumonLabel1.
                    If "0".Equals(motoPaperKbn) OrElse "2".Equals(motoPaperKbn) OrElse ("1".Equals(motoPaperKbn) OrElse "3".Equals(motoPaperKbn)) AndAlso Not ReportCommonInfo.Instance.Color Then
                        report.Visible("BumonLabel2", False)
                    End If


                    ' The detail rows for this page are those whose TotalPage equals the header's
                    ' TotalPage; each row's Row value picks its line on the form.
                    Dim ml() As CZaiMotochoMeisaiData.C_ZaiMotochoMeisaiRow
                    ' 集計の場合、ただ１レコードしか出力されない
                    ml = CType(reportData.MotochoMeisaiDs.C_ZaiMotochoMeisai.Select(String.Format("TotalPage={0}", data.TotalPage)), CZaiMotochoMeisaiData.C_ZaiMotochoMeisaiRow())
                    For Each refData As CZaiMotochoMeisaiData.C_ZaiMotochoMeisaiRow In ml
                        'Ver1_6_0_1 2016.02.01 Edited Start
                        Dim hojoshiyoflg As Boolean

                        ' The subsidiary-account fields are used only when both the style and the
                        ' row allow them.
                        If outputStyleRow.MotoAiteHojoNameKbn AndAlso refData.HojoShiyoKbn Then
                            hojoshiyoflg = True    '縦軸に補助科目名がある場合
                        Else
                            hojoshiyoflg = False    '縦軸に補助科目名がない場合
                        End If

                        'Ver1_6_0_1 2016.02.01 Edited Start  No.13対応
                        Dim flgKariBumonCode As Boolean       'Ver1_6_0_1 No.13 部門コードのフラグを追加
                        Dim flgKashiBumonCode As Boolean      'Ver1_6_0_1 No.13 部門コードのフラグを追加
                        '部門No.13

                        If outputStyleRow.MotoBumonCodeKbn Then
                            ' flgKariBumonCode follows JiBumonCode and flgKashiBumonCode follows
                            ' AiteBumonCode; both are True only for a non-empty code while the
                            ' department-code column is on.
                            If refData.JiBumonCode.Equals("") Then
                                flgKariBumonCode = False
                            ElseIf refData.JiBumonCode Is Nothing Then
                                flgKariBumonCode = False
                            Else
                                flgKariBumonCode = True
                            End If
                        Else
                            '部門コードの印字がしない場合、common(N)をかぶせることで印字する 印刷レイヤー設定
                            flgKariBumonCode = False
                        End If

                        If outputStyleRow.MotoBumonCodeKbn Then
                            '部門No.13
                            If refData.AiteBumonCode.Equals("") Then
                                flgKashiBumonCode = False
                            ElseIf refData.AiteBumonCode Is Nothing Then
                                flgKashiBumonCode = False
                            Else
                                flgKashiBumonCode = True
                            End If
                        Else
                            '部門コードの印字がしない場合、common(N)をかぶせることで印字する 印刷レイヤー設定
                            flgKashiBumonCode = False
                        End If


                        ' Field names are built as name(row), for example "DenpyoDate(3)", so Row
                        ' must match a line defined on the form.
                        Dim rowIndex As String = refData.Row.ToString

                        report.Text("DenpyoDate(" & rowIndex & ")", refData.Tsukihi)

                        '訂正のケースにより、印字する内容が変わる
                        If Not isDenshiShiyoFlg Then
                            ' Slip and serial numbers are right-aligned into 6 characters; which
                            ' fields get them follows the same flag as the labels above.
                            report.Text("DenpyoNumber(" & rowIndex & ")", Strings.RSetFormat(refData.DenpyoNumber, "######", 6))
                        Else
                            report.Text("DenpyoNumber2(" & rowIndex & ")", Strings.RSetFormat(refData.DenpyoNumber, "######", 6))
                            report.Text("IchirenNumber(" & rowIndex & ")", Strings.RSetFormat(refData.SerialNumber, "######", 6))
                        End If

                        'Ver1_6_0_1 2016.02.01 Edited Start  No.13対応
                        '借方科目Noはなし。借方科目名（表示のみ）、借方科目コード、借方補助科目
                        If hojoshiyoflg Then
                            If flgKashiBumonCode = True Then
                                report.Text("KanjoKamokuCode1(" & rowIndex & ")", Strings.RSetFormat(refData.KamokuCode, "####", 4).Trim)
                                '借方科目名（表示のみ）・・・斜線項目
                                report.Text("KanjoKamokuName1(" & rowIndex & ")", refData.KamokuHyojiName)
                                report.Text("KanjoKamokuName5(" & rowIndex & ")", refData.KamokuHyojiName)
                                'Ver1_6_0_1 2016.02.01 Edited Start  No.13対応
                                report.Text("BumonCode1(" & rowIndex & ")", refData.AiteBumonCode)
                                report.Text("BumonCode5(" & rowIndex & ")", refData.AiteBumonCode)
                                'Ver1_6_0_1 2016.02.01 Edited End
                                '借方補助科目コード・・・斜線項目
                                report.Text("HojoKamokuCode1(" & rowIndex & ")", refData.HojoCode)
                                report.Text("HojoKamokuName1(" & rowIndex & ")", refData.HojoHyojiName)
                                '借方補助科目名・・・斜線項目 Ver.6.06.7 2015/12/02 ###No.55###
                                report.Text("HojoKamokuName5(" & rowIndex & ")", refData.HojoHyojiName)
                            End If
                        End If

                        If Not hojoshiyoflg Then
                            If flgKashiBumonCode = True Then
                                report.Text("KanjoKamokuCode2(" & rowIndex & ")", Strings.RSetFormat(refData.KamokuCode, "####", 4).Trim)
                                '借方科目名（表示のみ）
                                report.Text("KanjoKamokuName2(" & rowIndex & ")", refData.KamokuHyojiName)
                                report.Text("KanjoKamokuName6(" & rowIndex & ")", refData.KamokuHyojiName)
                                'Ver1_6_0_1 2016.02.01 End  No.13対応
                                report.Text("BumonCode2(" & rowIndex & ")", refData.AiteBumonCode)
                                report.Text("BumonCode6(" & rowIndex & ")", refData.AiteBumonCode)
                            End If
                        End If

                        '借方科目
                        If hojoshiyoflg AndAlso Not flgKashiBumonCode Then
                            'Ver1_6_0_1 2016.02.01 Edited Start  No.13対応
                            '部門コードは空なので、科目と補助科目を印字する
                            report.Text("KanjoKamokuCode3(" & rowIndex & ")", Strings.RSetFormat(refData.KamokuCode, "####", 4).Trim)
                            '借方科目名（表示のみ）
                            report.Text("KanjoKamokuName3(" & rowIndex & ")", refData.KamokuHyojiName)
                            report.Text("KanjoKamokuName7(" & rowIndex & ")", refData.KamokuHyojiName)
                            '借方補助科目コード・・・斜線項目
                            report.Text("HojoKamokuCode3(" & rowIndex & ")", refData.HojoCode)
                            report.Text("HojoKamokuName3(" & rowIndex & ")", refData.HojoHyojiName)
                            report.Text("HojoKamokuName7(" & rowIndex & ")", refData.HojoHyojiName)
                        End If

                        If Not hojoshiyoflg AndAlso Not flgKashiBumonCode Then
                            'Ver1_6_0_1 2016.02.01 Edited Start  No.13対応
                            '部門コードは空なので、科目のみ印字する
                            report.Text("KanjoKamokuCode4(" & rowIndex & ")", Strings.RSetFormat(refData.KamokuCode, "####", 4).Trim)
                            '科目名
                            report.Text("KanjoKamokuName4(" & rowIndex & ")", refData.KamokuHyojiName)
                            report.Text("KanjoKamokuName8(" & rowIndex & ")", refData.KamokuHyojiName)
                        End If

                        Dim tekiyo() As String
                        ' The description is split into two pieces (arguments 2 and 36) only to
                        ' measure them; the full description is what gets printed.
                        tekiyo = Strings.StringDivide(refData.Tekiyo, 2, 36)

                        If outputStyleRow.MotoBumonCodeKbn Then
                            If flgKariBumonCode Then
                                ' With a department code present, the description goes to Tekiyo
                                ' if both pieces are under 33 Shift_JIS bytes, otherwise to
                                ' Tekiyo2. Example: a piece of 20 full-width characters is 40
                                ' bytes, so Tekiyo2 is used; the row's own department code is
                                ' printed too.
                                If flgKariBumonCode AndAlso System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(tekiyo(0)) < 33 AndAlso System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(tekiyo(1)) < 33 Then
                                    report.Text("Tekiyo(" & rowIndex & ")", refData.Tekiyo)
                                Else
                                    report.Text("Tekiyo2(" & rowIndex & ")", refData.Tekiyo)
                                End If

                                If flgKariBumonCode = True Then
                                    '手動で設定している
                                    report.Text("JiBumonCode(" & rowIndex & ")", refData.JiBumonCode)
                                End If
                            Else
                                'Ver1_6_0_1 2016.02.01 Edited Start  部門コードの表示のない場合
                                report.Text("Tekiyo(" & rowIndex & ")", refData.Tekiyo)
                                'Ver1_6_0_1 2016.02.01 End
                            End If
                        Else
                            ' With the department column off, the description always goes to the
                            ' Tekiyo field.
                            report.Text("Tekiyo(" & rowIndex & ")", refData.Tekiyo)
                        End If



                        ' The tax category and rate columns are filled only when the style enables
                        ' them and the row is not tax-exempt.
                        If outputStyleRow.MotoShohizeiOutputKbn Then
                            If Not refData.IsMenzei Then
                                report.Text("Jodan(" & rowIndex & ")", refData.JiJodanInputKazeiKbnName)
                                report.Text("ZeiritsuKbn(" & rowIndex & ")", refData.JiGedanZeiritsuKbnName)
                            End If
                        End If
                        '2017/12/06 マイナス印字対応 START
                        If Not refData.IsKariKingakuNull Then
                            If Not refData.IsKariShohizeiKingakuNull Then
                                If ZeigakuGedan Then
                                    report.Text("KariKingakuU(" & rowIndex & ")" & setItemName, Strings.RSetFormat(refData.KariKingaku, "####,###,###,##0", 16, Fugou))
                                    report.Text("KariKingaku(" & rowIndex & ")" & setItemName, RSetFormatWithBrackets(refData.KariShohizeiKingaku, "####,###,###,##0", 18, Fugou))
                                Else
                                    report.Text("KariKingaku(" & rowIndex & ")" & setItemName, Strings.RSetFormat(refData.KariKingaku, "####,###,###,##0", 16, Fugou))
                                End If
                            Else
                                report.Text("KariKingaku(" & rowIndex & ")" & setItemName, Strings.RSetFormat(refData.KariKingaku, "####,###,###,##0", 16, Fugou))
                            End If
                            '2017/12/06 マイナス印字対応 END
                            '# 10対応(摘要行貸方・借方相手科目、相手部門印字対応) 2013/01/24 START
                            If refData.Syubetsu = Enumerations.JiInvoceDenpyoSyubetsuKbnType.BankeiyakuInvoice Then
                                ' For this slip type the invoice name is written to the
                                ' credit-side field from the debit block, and the credit block
                                ' below does the reverse.
                                report.Text("KashiInvoceAddName(" & rowIndex & ")", refData.JiInvoceAddName)
                            End If
                            '# 10対応(摘要行貸方・借方相手科目、相手部門印字対応) 2013/01/24 END
                        End If

                        '2017/12/06 マイナス印字対応 START
                        If Not refData.IsKashiKingakuNull Then
                            If Not refData.IsKashiShohizeiKingakuNull Then
                                If ZeigakuGedan Then
                                    report.Text("KashiKingakuU(" & rowIndex & ")" & setItemName, Strings.RSetFormat(refData.KashiKingaku, "####,###,###,##0", 16, Fugou))
                                    report.Text("KashiKingaku(" & rowIndex & ")" & setItemName, RSetFormatWithBrackets(refData.KashiShohizeiKingaku, "####,###,###,##0", 18, Fugou))
                                Else
                                    report.Text("KashiKingaku(" & rowIndex & ")" & setItemName, Strings.RSetFormat(refData.KashiKingaku, "####,###,###,##0", 16, Fugou))
                                End If
                            Else
                                report.Text("KashiKingaku(" & rowIndex & ")" & setItemName, Strings.RSetFormat(refData.KashiKingaku, "####,###,###,##0", 16, Fugou))
                            End If
                            '2017/12/06 マイナス印字対応 END
                            '# 10対応(摘要行貸方・借方相手科目、相手部門印字対応) 2013/01/24 START
                            If refData.Syubetsu = Enumerations.JiInvoceDenpyoSyubetsuKbnType.BankeiyakuInvoice Then
                                report.Text("KariInvoceAddName(" & rowIndex & ")", refData.JiInvoceAddName)
                            End If
                            '# 10対応(摘要行貸方・借方相手科目、相手部門印字対応) 2013/01/24 END
                        End If

                        If Not refData.IsZandakaNull Then
                            ' The balance is printed only when not null, in the same 16-wide
                            ' format with the size suffix.
                            report.Text("Zandaka(" & rowIndex & ")" & setItemName, Strings.RSetFormat(refData.Zandaka, "####,###,###,##0", 16, Fugou))
                        End If

                        report.Text("Rangai(" & rowIndex & ")", refData.AnMatchKbn)
                    Next
                    ' The footer is written after all detail rows of the page.
                    report.Text("PageFooter", data.Footer)

                Finally
                    ' Resetting IsPrinted keeps the next iteration's Finally from closing again if
                    ' that iteration fails before its FormOpen.
                    If IsPrinted Then
                        report.FormClose()
                        IsPrinted = False
                    End If
                End Try
            Next
            If ReportCommonInfo.Instance.OutputSyurui = OutputSyurui.Preview Then
                If reportData.isDuplex Then
                    ' After the last page, an even count in duplex preview adds a trailing blank
                    ' back side. Unlike the in-loop check this does not depend on
                    ' isDuplexBackBlankPrint. Example: a final 1-page section leaves 2, so a blank
                    ' is added.
                    If pagePrintCount Mod 2 = 0 Then

                        '2014.2.3 途中のページがない場合、最後に空白ページを追加する
                        '空白ページを作成
                        report.FormOpen(form, True)
                        report.LayerSet("A")
                        report.Visible("lblDenNumber1", False)
                        report.Visible("lblDenNumber2", False)
                        report.Visible("lblIchirenNumber", False)
                        report.Text("PageFooter", "　")
                        report.FormClose()

                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Largest absolute debit, credit and balance over all detail rows, used to size the amount
    ''' fields.
    ''' </summary>
    Private Structure MaxLengthData
        Public Karikata As Decimal
        Public Kashikata As Decimal
        Public Zandaka As Decimal
    End Structure

    Private Function GetSetItemName(motoPaperKbn As String, motoDenpyoNumberKbn As Boolean) As String
        Dim maxLength As MaxLengthData
        Dim maxNum As Integer
        Dim str_settingNo As String
        ' Grouping every row under the constant key 0 makes a single group, so the three maxima
        ' come from one grouping, and First takes that group.
        maxLength = reportData.MotochoMeisaiDs.C_ZaiMotochoMeisai.AsEnumerable.GroupBy(Function(targetData) 0, Function(targetData) targetData, Function(key, e) New With {
                                                                                    .key = key,
                                                                                    .x = New MaxLengthData() With {
                                                                                        .Karikata = e.Max(Function(x) Math.Abs(x.KariKingaku)),
                                                                                        .Kashikata = e.Max(Function(y) Math.Abs(y.KashiKingaku)),
                                                                                        .Zandaka = e.Max(Function(z) Math.Abs(z.Zandaka))}}).
            Select(Function(e) e.x).
            First()
        ' Length of each maximum's text form, so for whole numbers its digit count (Abs removes
        ' any sign). Example: 12345678901 gives 11.
        maxNum = Math.Max(maxLength.Zandaka.ToString.Length, Math.Max(maxLength.Karikata.ToString.Length, maxLength.Kashikata.ToString.Length))

        ' Despite its name, isFreeA4 is True for both Free and Form A4, and isFreeB5 likewise for
        ' both B5 kinds.
        Dim isFreeA4 = (motoPaperKbn = FreeA4) Or (motoPaperKbn = FormA4)
        Dim isFreeB5 = (motoPaperKbn = FreeB5) Or (motoPaperKbn = FormB5)

        ' MotoKingakuFontSizeKbn "1" gives no suffix and "2" gives "_M". "3" gives "_S", except B5
        ' without slip number, which gets "_M". "0" decides by digit count. For other values the
        ' result stays Nothing, which VB concatenation treats as no suffix.
        Select Case outputStyleRow.MotoKingakuFontSizeKbn
            Case "0"
                '自動
                Select Case True
                    ' Select Case True takes the first matching case. Example: A4 with slip number
                    ' and maxNum 11 gives "_M" and 12 gives "_S". The next case moves the
                    ' plain-size limit to 11 digits, and B5 without slip number never goes below
                    ' "_M".
                    Case isFreeA4 = True AndAlso motoDenpyoNumberKbn = True
                        '自由A4縦 伝票No有り 金額欄幅17 レイアウトに対して自動に設定不可
                        Select Case maxNum
                            Case Is < 10
                                '10桁未満
                                str_settingNo = String.Empty
                            Case Is < 12
                                '10桁以上12桁未満
                                str_settingNo = "_M"
                            Case Else
                                '12桁以上
                                str_settingNo = "_S"
                        End Select
                    Case (isFreeA4 = True AndAlso motoDenpyoNumberKbn = False) OrElse (isFreeB5 = True AndAlso motoDenpyoNumberKbn = True)
                        '自由A4縦 伝票No無し 金額欄幅18 自由B5縦 伝票No無し 金額欄幅17
                        Select Case maxNum
                            Case Is < 11
                                '11桁未満
                                str_settingNo = String.Empty
                            Case Is < 12
                                '11桁以上12桁未満
                                str_settingNo = "_M"
                            Case Else
                                '12桁以上
                                str_settingNo = "_S"
                        End Select
                    Case isFreeB5 = True AndAlso motoDenpyoNumberKbn = False
                        '自由B5縦 伝票No無し 金額欄幅18 レイアウトに対して自動に設定不可
                        Select Case maxNum
                            Case Is < 12
                                '12桁未満
                                str_settingNo = String.Empty
                            Case Else
                                '12桁以上
                                str_settingNo = "_M"
                        End Select
                End Select
            Case "1"
                ' 有効桁
                str_settingNo = String.Empty
            Case "2"
                '集約
                str_settingNo = "_M"
            Case "3"
                '詳細
                If isFreeB5 = True AndAlso motoDenpyoNumberKbn = False Then
                    str_settingNo = "_M"
                Else
                    str_settingNo = "_S"
                End If
        End Select
        Return str_settingNo
    End Function

End Class
