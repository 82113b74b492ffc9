' Lays out cash, deposit, receivables and payables ledger pages on a report engine form from a
' prepared result set, one form page per ledger header row. OutputEdit runs first. It stores the
' result data and its first output-style row in fields, adds the header counts to the shared
' progress maximum, and turns the widest amount into a font suffix through GetMaxKingakuLength. It
' then calls PrintReport once for each ledger whose output flag is set, passing one page counter
' by reference so duplex front/back parity carries from ledger to ledger. PrintReport reads the
' stored fields, so it depends on OutputEdit having set them first.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
''' <summary>
''' ZaiGtSuitochoOutputの概要の説明です
''' </summary>
Public Class ZaiGtSuitochoOutputEdit
    Inherits ZaiFwEditBase

    ''' <summary>
    ''' Used only to count bytes, so full-width characters count as two bytes when choosing between
    ''' a wide field and a narrow one.
    ''' </summary>
    Private Const EncodeType As String = "Shift_JIS"

    ''' <summary>
    ''' Replaced with the caller's data at the start of OutputEdit; PrintReport reads its duplex,
    ''' blank-back, electronic-book and management flags from here.
    ''' </summary>
    Private reportData As New ZaiGtSuitochoOutputResultData

    ''' <summary>
    ''' Set by OutputEdit from row 0 of the style table; every layout switch in PrintReport reads
    ''' it.
    ''' </summary>
    Private outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow

    ''' <summary>
    ''' 仕訳帳印字処理
    ''' </summary>
    ''' <param name="info"></param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As Framework.Report.Engine.OutputInfoItem)
        ' Customize must hold a ZaiGtSuitochoOutputResultData, otherwise CType throws an
        ' InvalidCastException.
        reportData = CType(info.Customize, ZaiGtSuitochoOutputResultData)
        ' Only the first style row is used, so the style table needs at least one row.
        outputStyleRow = reportData.OutputStyleDs.M_ZaiOutputStyle(0)

        ' Name of the form to open, shared by the ledger pages and the padding blank pages.
        Dim classCaption As String

        '進捗マックスカウント
        Dim progressMaxCount As Integer = 0

        ' Largest digit count of any amount in the ledgers that will be printed; it drives the
        ' automatic font choice below.
        Dim maxKingakuLength As Integer = 0
        '最大金額桁を求める
        With reportData
            '現金出力時
            If .GenkinSuitochoDs.OutputDataFlg = True Then
                ' One progress step per header row, matching the single increment PrintReport
                ' makes for each page it draws.
                progressMaxCount += .GenkinSuitochoDs.SuitochoHeaderDs.C_ZaiMotochoHeader.Rows.Count
                maxKingakuLength = Math.Max(maxKingakuLength, GetMaxKingakuLength(outputStyleRow.MotoDenpyoNumberKbn, .GenkinSuitochoDs.SuitochoMeisaiDs))
            End If

            '預金出力時
            If .YokinSuitochoDs.OutputDataFlg = True Then
                progressMaxCount += .YokinSuitochoDs.SuitochoHeaderDs.C_ZaiMotochoHeader.Rows.Count
                maxKingakuLength = Math.Max(maxKingakuLength, GetMaxKingakuLength(outputStyleRow.MotoDenpyoNumberKbn, .YokinSuitochoDs.SuitochoMeisaiDs))
            End If

            '売掛金出力時
            If .UrikakechoDs.OutputDataFlg = True Then
                progressMaxCount += .UrikakechoDs.SuitochoHeaderDs.C_ZaiMotochoHeader.Rows.Count
                maxKingakuLength = Math.Max(maxKingakuLength, GetMaxKingakuLength(outputStyleRow.MotoDenpyoNumberKbn, .UrikakechoDs.SuitochoMeisaiDs))
            End If


            '買掛金出力時
            If .KaikakechoDs.OutputDataFlg = True Then
                progressMaxCount += .KaikakechoDs.SuitochoHeaderDs.C_ZaiMotochoHeader.Rows.Count
                maxKingakuLength = Math.Max(maxKingakuLength, GetMaxKingakuLength(outputStyleRow.MotoDenpyoNumberKbn, .KaikakechoDs.SuitochoMeisaiDs))
            End If
        End With

        ' Added rather than assigned, so any maximum already set on the shared instance is kept.
        ReportCommonInfo.Instance.ProgressMaxValue += progressMaxCount

        '印字金の桁数に合わせてフォントの大きさを変更する
        Dim fontSub As String = String.Empty

        ' The suffix is appended to every amount field name in PrintReport, so the form needs
        ' fields for each suffix. "1", "2" and "3" force a size, "0" chooses from the digit count,
        ' and any other value leaves the suffix empty.
        Select Case outputStyleRow.MotoKingakuFontSizeKbn
            Case "0" '自動
                ' With the slip-number column the thresholds are one digit tighter. A 10-digit
                ' largest amount gives "_M" here but standard size in the branch below, 11 digits
                ' gives "_M" in both, and 12 or more gives "_S" in both.
                If outputStyleRow.MotoDenpyoNumberKbn = True Then
                    Select Case maxKingakuLength
                        Case Is < 10
                            'フォントの大きさ：標準
                            fontSub = String.Empty
                        Case Is < 12
                            'フォントの大きさ：小
                            fontSub = "_M"
                        Case Else
                            'フォントの大きさ：細長
                            fontSub = "_S"
                    End Select
                ElseIf outputStyleRow.MotoDenpyoNumberKbn = False Then
                    Select Case maxKingakuLength
                        Case Is < 11
                            'フォントの大きさ：標準
                            fontSub = String.Empty
                        Case Is < 12
                            'フォントの大きさ：小
                            fontSub = "_M"
                        Case Else
                            'フォントの大きさ：細長
                            fontSub = "_S"
                    End Select
                End If
            Case "1" '標準 
                fontSub = String.Empty
            Case "2" '小 
                fontSub = "_M"
            Case "3" '細長 
                fontSub = "_S"
        End Select

        '現在ページ数
        Dim currentPageCount As Integer = 1

        ' Duplex is switched on for the engine before any page is opened.
        If reportData.isDuplex = True Then
            report.Duplex(True)
        End If

        'レポート名称
        If outputStyleRow.MotoDenpyoNumberKbn = True Then
            ' Two form layouts are used, one with the slip-number column and one without, selected
            ' by the same style flag that set the font thresholds.
            classCaption = "ZaiGtSuitochoOutputEdit"
        Else
            classCaption = "ZaiGtSuitochoOutputEdit2"
        End If

        ' Ledgers print in the fixed order cash, deposit, receivables, payables. The two strings
        ' are that ledger's debit and credit column captions, and fontSub goes in as
        ' kingakuItemName.
        With reportData
            '現金出力時
            If .GenkinSuitochoDs.OutputDataFlg = True Then
                'レンジャー帳票出力処理
                PrintReport(report, info, .GenkinSuitochoDs, "収入", "支払", fontSub, classCaption, currentPageCount)
            End If

            '預金出力時
            If .YokinSuitochoDs.OutputDataFlg = True Then
                'レンジャー帳票出力処理
                PrintReport(report, info, .YokinSuitochoDs, "預入金額", "引出金額", fontSub, classCaption, currentPageCount)
            End If

            '売掛金出力時
            If .UrikakechoDs.OutputDataFlg = True Then
                'レンジャー帳票出力処理
                PrintReport(report, info, .UrikakechoDs, "売上", "回収", fontSub, classCaption, currentPageCount)
            End If


            '買掛金出力時
            If .KaikakechoDs.OutputDataFlg = True Then
                'レンジャー帳票出力処理
                PrintReport(report, info, .KaikakechoDs, "仕入", "支払", fontSub, classCaption, currentPageCount)
            End If
        End With

        '片面印刷用最終ページの裏面に白紙ページを印刷するかどうか
        If ReportCommonInfo.Instance.OutputSyurui = OutputSyurui.Print Then
            ' When the blank-back option is off, PrintReport never pads, so padding happens once,
            ' here. An even counter means the last printed page was a front side, and a blank page
            ' fills its back. When the option is on, PrintReport has already padded and reset the
            ' counter to 1, so nothing is added here.
            If reportData.isDuplex = True Then
                If currentPageCount Mod 2 = 0 Then
                    ' The blank page carries only layer A and a full-width space in the footer.
                    report.FormOpen(classCaption, True)
                    report.LayerSet("A")
                    report.Text("PageFooter", "　")
                    report.FormClose()
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' レポート上に値をプロットする
    ''' </summary>
    ''' <param name="report"></param>
    ''' <param name="outputData">出力データ</param>
    ''' <param name="chohyoName">帳票名</param>
    ''' <remarks></remarks>
    Public Sub PrintReport(ByVal report As EngineBase, _
                           ByVal info As OutputInfoItem, _
                           ByVal outputData As ZaiGtSuitochoResultData, _
                           ByVal KingakuHeader1 As String, _
                           ByVal KingakuHeader2 As String, _
                           ByVal kingakuItemName As String, _
                           ByVal chohyoName As String, _
                           ByRef duplexPage As Integer)

        ' PrintReport draws one form page per header row of outputData and fills the indexed
        ' detail fields of that page. duplexPage counts pages since the last reset: an odd value
        ' means the next page is a front side, an even value a back side. kingakuItemName is the
        ' font suffix for amount field names.
        Dim baseLayers As String() = {"TradeMake"}
        Dim drawSize As Double = 11

        '０行目に常に表示されるレイヤー
        Dim layer As String = baseLayers(0) & ",A,J,N,O,P"

        ' Extra layer added only for some ledger types, and only when the header row has a Bunrui
        ' value.
        Dim layer2 As String = ",L"

        If outputStyleRow.MotoKamokuCodeKbn = True Then
            layer += ",D,E"
            If outputStyleRow.MotoBumonCodeKbn = True Then
                layer += ",B,C"
                If reportData.BumonKanriShiyoKbn = True OrElse reportData.ProjectKanriShiyoKbn = True Then
                    layer += ",M"
                End If
            End If
        Else
            layer += ",H,I"
            If outputStyleRow.MotoBumonCodeKbn = True Then
                layer += ",F,G"
                If reportData.BumonKanriShiyoKbn = True OrElse reportData.ProjectKanriShiyoKbn = True Then
                    layer += ",M"
                End If
            End If
        End If


        ' "0" turns the sign flag off and any other value turns it on; the flag is passed to every
        ' amount format call below.
        Dim localShosaiFugoKbn As Boolean
        If outputStyleRow.ShosaiFugoKbn _
        .Equals("0") = True Then
            localShosaiFugoKbn = False
        Else
            localShosaiFugoKbn = True
        End If

        Dim localIsShohizeigakuOutput As Boolean

        ' "2" forces tax amounts on, "1" forces them off, and any other value falls back to the
        ' inherited IsShohizeigakuOutput setting.
        If outputStyleRow.MotoZeigakuGedanOutputKbn = "2" Then localIsShohizeigakuOutput = True _
        Else If outputStyleRow.MotoZeigakuGedanOutputKbn = "1" Then localIsShohizeigakuOutput = False Else localIsShohizeigakuOutput = IsShohizeigakuOutput

        Dim localDenshiChoboShiyoKbn As Boolean = reportData.DenshiChoboShiyoKbn

        ' Tracks whether the current page's form is open, so the Finally block closes only a form
        ' that FormOpen actually opened.
        Dim IsOpen = False

        ' Account code and sub-code of the previous page, used to detect where a new group starts;
        ' 0 means no page has been drawn yet in this call.
        Dim SuitochoKamokuCode As Integer = 0

        Dim lastBunruiCode As String = String.Empty

        For Each targetData As CZaiMotochoHeaderData.C_ZaiMotochoHeaderRow In outputData.SuitochoHeaderDs.C_ZaiMotochoHeader.Rows
            Try
                ' One step per header row, matching what OutputEdit added to the maximum.
                ReportCommonInfo.Instance.ProgressCurrentValue += 1
                If ReportCommonInfo.Instance.OutputSyurui = OutputSyurui.Print AndAlso reportData.isDuplex = True Then
                    '印刷の場合、両面印刷の裏面データを作らない場合
                    If reportData.isDuplexBackBlankPrint = True Then

                        ' With duplex printing and the blank-back option, each account/sub-code
                        ' group must start on a front side. At a group change, an even counter
                        ' means the previous group ended on a front side, so a blank back page is
                        ' inserted, and the counter then restarts at 1. A three-page group runs
                        ' the counter 1→2→3→4 and gets a blank page; a two-page group ends at 3
                        ' and gets none.
                        If SuitochoKamokuCode = targetData.KamokuCode AndAlso lastBunruiCode = targetData.BunruiCode Then

                        Else
                            If SuitochoKamokuCode <> 0 Then
                                If duplexPage Mod 2 = 0 Then
                                    report.FormOpen(chohyoName, True)
                                    report.LayerSet("A")
                                    ' Slip-number labels are hidden so the blank page shows only
                                    ' the footer space.
                                    report.Visible("lblDenNumber1", False)
                                    report.Visible("lblDenNumber2", False)
                                    report.Visible("lblIchirenNumber", False)
                                    report.Text("PageFooter", "　")
                                    report.FormClose()
                                End If
                            End If
                            duplexPage = 1
                        End If
                    End If
                End If

                ' Stored after the padding check so the next row is compared with this one.
                SuitochoKamokuCode = targetData.KamokuCode
                lastBunruiCode = targetData.BunruiCode

                ' Opened inside Try so the Finally block closes it even if filling the page
                ' throws.
                report.FormOpen(chohyoName, True)
                IsOpen = True

                Dim LayerSub As String = String.Empty

                ' Index tab layer: R on back sides of duplex output, K in every other case,
                ' including all single-sided output.
                If outputStyleRow.MotoKamokuIndexKbn = True Then
                    '科目INDEX
                    If reportData.isDuplex = True AndAlso duplexPage Mod 2 = 0 Then
                        LayerSub = ",R"
                    Else
                        LayerSub = ",K"
                    End If
                End If

                ' The L layer applies only to the per-account, per-account-order and per-client
                ' ledger types.
                If outputData.ChohyoType = ZaiGtSuitochoResultData.SuitochoTypeKbn.KamokuKobetsu _
                OrElse outputData.ChohyoType = ZaiGtSuitochoResultData.SuitochoTypeKbn.KamokuKobetsuOrder _
                OrElse outputData.ChohyoType = ZaiGtSuitochoResultData.SuitochoTypeKbn.KomonsakiKobetsu Then
                    If targetData.Bunrui <> "" Then
                        report.LayerSet(layer & layer2 & LayerSub)
                    Else
                        report.LayerSet(layer & LayerSub)
                    End If
                Else
                    report.LayerSet(layer & LayerSub)
                End If

                ' Printed back sides shift the base layer by -10 horizontally and use the
                ' "_BackSide" position settings. Printed front sides reset the offset to zero
                ' because the previous page may have been a back side. Output that is not printed
                ' always uses the front layout.
                If ReportCommonInfo.Instance.OutputSyurui = OutputSyurui.Print AndAlso reportData.isDuplex = True AndAlso duplexPage Mod 2 = 0 Then
                    '印刷の場合、両面印刷の場合
                    report.SetLayerOffset(-10, 0, Nothing, baseLayers)
                    DrawInfo(report, info, info.ClassName, _
                             baseLayers(0), _
                             drawSize, True)
                    PositionSetting(report, info, info.ClassName & "_BackSide")
                Else
                    If ReportCommonInfo.Instance.OutputSyurui = OutputSyurui.Print AndAlso reportData.isDuplex = True Then
                        report.SetLayerOffset(0, 0, Nothing, baseLayers)
                    End If

                    'レポートを開く
                    DrawInfo(report, info, info.ClassName, _
                             baseLayers(0), _
                             drawSize, False)
                    PositionSetting(report, info, info.ClassName)
                End If

                ' Incremented after the side has been chosen, so the parity tests above see the
                ' count before this page.
                duplexPage += 1

                SetBoldAll(report)

                'ヘッダー情報印字
                report.Text("Title", targetData.Title)
                report.Text("KomonsakiID", targetData.KomonsakiCode)
                report.Text("KomonsakiName", targetData.KomonsakiName)
                ' Labels follow the electronic-book setting: one slip-number label when it is off,
                ' the second slip label and the serial-number label when it is on. The detail rows
                ' below write to the matching fields.
                report.Visible("lblDenNumber1", (localDenshiChoboShiyoKbn = False))
                report.Visible("lblDenNumber2", (localDenshiChoboShiyoKbn = True))
                report.Visible("lblIchirenNumber", (localDenshiChoboShiyoKbn = True))

                ' The tax class name is either split into a name field and separate bracket
                ' fields, or written as one "[name]" string to the detail field. An empty name
                ' clears the brackets in both styles.
                If targetData.KazeiKbnShosaiDispKbn = False Then
                    report.Text("KazeiKbnHyojiName1", targetData.KazeiKbnName)
                    If Not targetData.KazeiKbnName.Equals(String.Empty) Then
                        report.Text("KazeiKbnHyojiKakko1", "[")
                        report.Text("KazeiKbnHyojiKakko2", "]")
                    Else
                        report.Text("KazeiKbnHyojiKakko1", "")
                        report.Text("KazeiKbnHyojiKakko2", "")
                    End If
                Else
                    If Not targetData.KazeiKbnName.Equals(String.Empty) Then
                        report.Text("KazeiKbnShosai", String.Format("[{0}]", targetData.KazeiKbnName))
                    Else
                        report.Text("KazeiKbnShosai", "")
                    End If
                End If

                report.Text("KanjoKamokuCode", targetData.KamokuCode)
                report.Text("KanjoKamokuName", targetData.KamokuHyojiName)
                report.Text("Page", targetData.Page)

                report.Text("Kamoku", targetData.Bunrui)
                report.Text("KamokuCode(2)", targetData.BunruiCode)

                ' The Shift_JIS byte count decides the field. Up to 22 bytes, for example 11
                ' full-width characters, goes to KamokuName(3); 12 full-width characters are 24
                ' bytes and go to KamokuName(4). The other field is cleared.
                If Encoding.GetEncoding(EncodeType).GetByteCount(targetData.BunruiHyojiName) < 23 Then
                    report.Text("KamokuName(3)", targetData.BunruiHyojiName)
                    report.Text("KamokuName(4)", String.Empty)
                Else
                    report.Text("KamokuName(3)", String.Empty)
                    report.Text("KamokuName(4)", targetData.BunruiHyojiName)
                End If

                report.Text("FromJigyoNendoNen", ReplaceGannen(targetData.Nen))

                report.Text("BumonLabel", "部門")

                report.Text("KingakuHeader1", KingakuHeader1)
                report.Text("KingakuHeader2", KingakuHeader2)

                '明細データ用変数
                Dim outputDatas() As CZaiMotochoMeisaiData.C_ZaiMotochoMeisaiRow
                Dim selectWhere As String
                Dim BumonWhere As String
                Dim BumonCodeWhere As String

                '明細データの抽出
                selectWhere = String.Format("TotalPage={0}", targetData.TotalPage)
                ' Detail rows belong to this page when their TotalPage equals the header's
                ' TotalPage; DataTable.Select filters on that value.
                outputDatas = DirectCast(outputData.SuitochoMeisaiDs.C_ZaiMotochoMeisai.Select(selectWhere), CZaiMotochoMeisaiData.C_ZaiMotochoMeisaiRow())
                '出力データを１件づつ取り出して印字
                For Each rowMeisai As CZaiMotochoMeisaiData.C_ZaiMotochoMeisaiRow In outputDatas

                    '項目名称（補助/相手補助）を印字する用のデータがあり且つそれの使用区分が、
                    '使用であった場合には全ての印字箇所を補助用の物とし、使用区分が不使用だった場合は
                    '科目番号項目に科目が表示されその名前が印字される
                    Dim isHojoCodeLayer As Boolean
                    ' Sub-account fields are used only when the style asks for them and the row's
                    ' account uses sub-accounts.
                    If outputStyleRow.MotoAiteHojoNameKbn = False OrElse rowMeisai.HojoShiyoKbn = False Then
                        isHojoCodeLayer = False
                    Else
                        isHojoCodeLayer = True
                    End If

                    '科目項目名を部門情報の有無によって切り替える
                    If outputStyleRow.MotoBumonCodeKbn = True Then
                        ' BumonCodeWhere marks a row that has its own department code, and
                        ' BumonWhere marks one with a counterpart department code. Both stay empty
                        ' when department codes are switched off or the code is Nothing or empty.
                        If rowMeisai.JiBumonCode Is Nothing Then
                            BumonCodeWhere = ""
                        ElseIf rowMeisai.JiBumonCode.Equals("") Then
                            BumonCodeWhere = ""
                        Else
                            BumonCodeWhere = "BumonInfo"
                        End If
                    Else
                        BumonCodeWhere = ""
                    End If

                    If outputStyleRow.MotoBumonCodeKbn = True Then
                        If rowMeisai.AiteBumonCode Is Nothing Then
                            BumonWhere = ""
                        ElseIf rowMeisai.AiteBumonCode.Equals("") Then
                            BumonWhere = ""
                        Else
                            BumonWhere = "AiteBumon"
                        End If
                    Else
                        BumonWhere = ""
                    End If

                    '識別行（行の順番の事）を取得しておく
                    Dim rowno As String = rowMeisai.Row.ToString

                    '一件ライン印字
                    report.Text("DenpyoDate(" & rowno & ")", rowMeisai.Tsukihi)

                    ' Detail field names are indexed by the row's Row value, so row 3 writes
                    ' DenpyoDate(3). Electronic-book mode writes the slip number to a second field
                    ' and adds the serial number; both are right-aligned in six places.
                    If localDenshiChoboShiyoKbn = False Then
                        report.Text("DenpyoNumber(" & rowno & ")", RSetFormat(rowMeisai.DenpyoNumber, "######", 6))
                    Else
                        report.Text("DenpyoNumber2(" & rowno & ")", RSetFormat(rowMeisai.DenpyoNumber, "######", 6))
                        report.Text("IchirenNumber(" & rowno & ")", RSetFormat(rowMeisai.SerialNumber, "######", 6))
                    End If

                    '科目項目名を部門情報の有無によって切り替える
                    If isHojoCodeLayer = True Then
                        ' The four blocks write exactly one field set per row: set 1 for a
                        ' sub-account with a counterpart department, 2 for a counterpart
                        ' department only, 3 for a sub-account only, 4 for neither. Each name also
                        ' goes to a second field numbered four higher.
                        If BumonWhere <> "" Then
                            report.Text("KanjoKamokuCode1(" & rowno & ")", RSetFormat(rowMeisai.KamokuCode, "####", 4).Trim)
                            report.Text("KanjoKamokuName1(" & rowno & ")", rowMeisai.KamokuHyojiName)
                            report.Text("KanjoKamokuName5(" & rowno & ")", rowMeisai.KamokuHyojiName)

                            report.Text("BumonCode1(" & rowno & ")", rowMeisai.AiteBumonCode)
                            report.Text("BumonCode5(" & rowno & ")", rowMeisai.AiteBumonCode)

                            report.Text("HojoKamokuCode1(" & rowno & ")", rowMeisai.HojoCode)
                            report.Text("HojoKamokuName1(" & rowno & ")", rowMeisai.HojoHyojiName)
                            report.Text("HojoKamokuName5(" & rowno & ")", rowMeisai.HojoHyojiName)
                        End If
                    End If

                    If isHojoCodeLayer = False Then
                        If BumonWhere <> "" Then
                            report.Text("KanjoKamokuCode2(" & rowno & ")", RSetFormat(rowMeisai.KamokuCode, "####", 4).Trim)
                            report.Text("KanjoKamokuName2(" & rowno & ")", rowMeisai.KamokuHyojiName)
                            report.Text("KanjoKamokuName6(" & rowno & ")", rowMeisai.KamokuHyojiName)

                            report.Text("BumonCode2(" & rowno & ")", rowMeisai.AiteBumonCode)
                            report.Text("BumonCode6(" & rowno & ")", rowMeisai.AiteBumonCode)
                        End If
                    End If
                    If isHojoCodeLayer = True Then
                        If BumonWhere = "" Then
                            report.Text("KanjoKamokuCode3(" & rowno & ")", RSetFormat(rowMeisai.KamokuCode, "####", 4).Trim)
                            report.Text("KanjoKamokuName3(" & rowno & ")", rowMeisai.KamokuHyojiName)
                            report.Text("KanjoKamokuName7(" & rowno & ")", rowMeisai.KamokuHyojiName)

                            report.Text("HojoKamokuCode3(" & rowno & ")", rowMeisai.HojoCode)
                            report.Text("HojoKamokuName3(" & rowno & ")", rowMeisai.HojoHyojiName)
                            report.Text("HojoKamokuName7(" & rowno & ")", rowMeisai.HojoHyojiName)
                        End If
                    End If
                    If isHojoCodeLayer = False Then
                        If BumonWhere = "" Then
                            report.Text("KanjoKamokuCode4(" & rowno & ")", RSetFormat(rowMeisai.KamokuCode, "####", 4).Trim)
                            report.Text("KanjoKamokuName4(" & rowno & ")", rowMeisai.KamokuHyojiName)
                            report.Text("KanjoKamokuName8(" & rowno & ")", rowMeisai.KamokuHyojiName)
                        End If
                    End If

                    Dim tekiyo() As String = StringDivide(rowMeisai.Tekiyo, 2, 36)
                    ' BumonCodeWhere must already be "BumonInfo", so the inner test reduces to
                    ' either of the first two pieces from StringDivide reaching 33 Shift_JIS
                    ' bytes. Only then does the description go to Tekiyo2; otherwise it goes to
                    ' Tekiyo. Both receive the undivided text.
                    If outputStyleRow.MotoBumonCodeKbn = True AndAlso BumonCodeWhere = "BumonInfo" _
                    AndAlso (BumonCodeWhere <> "BumonInfo" OrElse
                    Encoding.GetEncoding(EncodeType).GetByteCount(tekiyo(0)) _
                    >= 33 OrElse
                    Encoding.GetEncoding(EncodeType).GetByteCount(tekiyo(1)) _
                    >= 33) Then
                        '一見の場合
                        report.Text("Tekiyo2(" & rowno & ")", rowMeisai.Tekiyo)
                    Else
                        '二見の場合
                        report.Text("Tekiyo(" & rowno & ")", rowMeisai.Tekiyo)
                    End If

                    '部門コードの印字
                    If BumonCodeWhere = "BumonInfo" Then
                        ' The row's own department code is printed only when it is present and
                        ' department codes are on.
                        report.Text("JiBumonCode(" & rowno & ")", rowMeisai.JiBumonCode)
                    End If

                    ' Tax class names are printed only when the style enables tax output.
                    If outputStyleRow.MotoShohizeiOutputKbn = True Then
                        '上段税区分
                        report.Text("Jodan(" & rowno & ")", rowMeisai.JiJodanInputKazeiKbnName)
                        '下段税率区分
                        report.Text("ZeiritsuKbn(" & rowno & ")", rowMeisai.JiGedanZeiritsuKbnName)
                    End If

                    '円単位金額(画面入力金額)
                    If rowMeisai.IsKariKingakuNull = False Then
                        '消費税金額目の表示の有無をチェック
                        If rowMeisai.IsKariShohizeiKingakuNull = False AndAlso localIsShohizeigakuOutput <> False Then
                            ' When there is a tax amount to show, the debit amount moves to the
                            ' "U" field and the bracketed tax amount takes the main field, at
                            ' widths 16 and 18. Otherwise the amount alone takes the main field.
                            ' Each name ends in the font suffix, for example "Kingaku1(3)_M".
                            report.Text("Kingaku1U(" & rowno & ")" & kingakuItemName, _
                            RSetFormat(rowMeisai.KariKingaku, "####,###,###,##0", 16, localShosaiFugoKbn))

                            'CR付消費税金額(消費税なし時は０)
                            report.Text("Kingaku1(" & rowno & ")" & kingakuItemName, _
                            RSetFormatWithBrackets(rowMeisai.KariShohizeiKingaku, "####,###,###,##0", 18, localShosaiFugoKbn))

                        Else
                            report.Text("Kingaku1(" & rowno & ")" & kingakuItemName, _
                            RSetFormat(rowMeisai.KariKingaku, "####,###,###,##0", 16, localShosaiFugoKbn))
                        End If

                        'インボイス追加印字項目
                        If rowMeisai.Syubetsu = 10 Then
                            ' Rows with Syubetsu 10 also get their invoice add name.
                            report.Text("KashiInvoceAddName(" & rowno & ")", rowMeisai.JiInvoceAddName)
                        End If

                    End If

                    ' Credit side follows the same rules as the debit side, using the Kingaku2
                    ' fields.
                    If rowMeisai.IsKashiKingakuNull = False Then
                        '消費税金額目の表示の有無をチェック
                        If rowMeisai.IsKashiShohizeiKingakuNull = False AndAlso localIsShohizeigakuOutput <> False Then
                            report.Text("Kingaku2U(" & rowno & ")" & kingakuItemName, _
                            RSetFormat(rowMeisai.KashiKingaku, "####,###,###,##0", 16, localShosaiFugoKbn))

                            'CR付消費税金額(消費税なし時は０)
                            report.Text("Kingaku2(" & rowno & ")" & kingakuItemName, _
                            RSetFormatWithBrackets(rowMeisai.KashiShohizeiKingaku, "####,###,###,##0", 18, localShosaiFugoKbn))

                        Else
                            report.Text("Kingaku2(" & rowno & ")" & kingakuItemName, _
                            RSetFormat(rowMeisai.KashiKingaku, "####,###,###,##0", 16, localShosaiFugoKbn))
                        End If

                        'インボイス追加印字項目
                        If rowMeisai.Syubetsu = 10 Then
                            report.Text("KariInvoceAddName(" & rowno & ")", rowMeisai.JiInvoceAddName)
                        End If

                    End If

                    '残高金額目の表示の有無をチェック
                    If rowMeisai.IsZandakaNull = False Then
                        ' The balance is written only when present, with the same width and sign
                        ' setting as the amounts.
                        report.Text("Zandaka(" & rowno & ")" & kingakuItemName, _
                        RSetFormat(rowMeisai.Zandaka, "####,###,###,##0", 16, localShosaiFugoKbn))
                    End If

                    report.Text("Rangai(" & rowno & ")", rowMeisai.AnMatchKbn)

                Next

                'フッタ情報印字
                report.Text("PageFooter", targetData.Footer)

            Finally
                ' Closes the page after success or after an exception; without a Catch, any
                ' exception still leaves the loop and the method.
                If IsOpen = True Then
                    report.FormClose()
                    IsOpen = False
                End If
            End Try
        Next

        '片面印刷用最終ページの裏面に白紙ページを印刷するかどうか
        If ReportCommonInfo.Instance.OutputSyurui = OutputSyurui.Print AndAlso reportData.isDuplex = True Then
            ' Pads the last group of this ledger: an even counter means its last page is a front
            ' side. Resetting to 1 hands an odd counter to the next ledger and to the final check
            ' in OutputEdit.
            If reportData.isDuplexBackBlankPrint = True Then
                If duplexPage Mod 2 = 0 Then
                    report.FormOpen(chohyoName, True)
                    report.LayerSet("A")
                    report.Visible("lblDenNumber1", False)
                    report.Visible("lblDenNumber2", False)
                    report.Visible("lblIchirenNumber", False)
                    report.Text("PageFooter", "　")
                    report.FormClose()
                    duplexPage = 1
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Holds the three largest absolute amounts across all detail rows.
    ''' </summary>
    Private Structure MaxLengthData
        Public Karikata As Decimal
        Public Kashikata As Decimal
        Public Zandaka As Decimal
    End Structure

    ''' <summary>
    ''' Groups every detail row under one constant key so one query yields three maxima. Null
    ''' amounts count as 0 and Math.Abs drops signs. First needs one group, so the table must have
    ''' at least one row.
    ''' </summary>
    Private Function GetMaxKingakuLength(ByVal motoDenpyoNumberKbn As Boolean,
                                         ByVal outputData As CZaiMotochoMeisaiData) As Integer
        Dim lengthData As MaxLengthData =
            (From targetData In outputData.C_ZaiMotochoMeisai
             Group By key = 0 Into g = Group
             Select New MaxLengthData With {
                 .Karikata = g.Max(Function(x) If(x.IsKariKingakuNull, 0D, Math.Abs(x.KariKingaku))),
                 .Kashikata = g.Max(Function(y) If(y.IsKashiKingakuNull, 0D, Math.Abs(y.KashiKingaku))),
                 .Zandaka = g.Max(Function(z) If(z.IsZandakaNull, 0D, Math.Abs(z.Zandaka)))
             }).First()

        ' The result is the longest Decimal.ToString of the three maxima. For example, 98765
        ' debit, 1234567 credit and 500 balance give 7.
        Return Math.Max(lengthData.Zandaka.ToString.Length,
                        Math.Max(lengthData.Karikata.ToString.Length,
                                 lengthData.Kashikata.ToString.Length))
    End Function

End Class
