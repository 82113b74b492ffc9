' Pushes one data row of the journal-slip grid back onto the sheet, refreshing date parts, cell
' enablement, consumption-tax amounts, tooltips and verification marks. SetMRowValue reads the row
' via GetDataRow, derives the era fields, and resolves debit and credit billing-type data from
' seikyuKbnList after UpdateSeikyuKbnData refreshes it. It then passes these results to the tax,
' amount, status and colour helpers. Redraw is suspended for the whole update and restored in
' Finally.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports GrapeCity.Win.ElTabelle
Partial Public Class ZaiFw2ShiwakeListInputControl
    Inherits ZaiFwUserControlBase

#Region "変数定義"
#Region "クラス内共通変数"

#End Region
#End Region

    ''' <summary>
    ''' 指定行のデータの値をシートへ設定する
    ''' </summary>
    Public Sub SetMRowValue(mRowIndex As Integer, Optional isRowAdd As Boolean = False, Optional isShohizeiOnly As Boolean = False)

        ' Keep the caller's redraw state so that, when redraw was already off (for example, in a
        ' batch of rows), Finally leaves it off rather than turning it on early.
        Dim rowRedraw As Boolean = dgdShiwakeDenpyo.Redraw
        Try
            If rowRedraw Then
                Me.dgdShiwakeDenpyo.Redraw = False
            End If

            ' 行追加時
            If isRowAdd Then
                If Me.dgdShiwakeDenpyo.ActiveMRowIndex = mRowIndex Then
                    ' When the newly added row is the active one, a tab-next key action is sent to
                    ' the grid before its values are written.
                    Me.dgdShiwakeDenpyo.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.MTabNext)
                End If
            End If

            Dim dataRow As Data.CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow = Me.GetDataRow(mRowIndex)

            If isShohizeiOnly = False Then
                If Not dataRow.IsDenpyoDateNull AndAlso IsDate(dataRow.DenpyoDate) AndAlso dataRow.DenpyoDate <> Date.MinValue Then
                    Dim eraInfo As JapaneseEra = Me.dateUtil.ToJapaneseEra(dataRow.DenpyoDate)
                    dataRow.DenpyoEra = If(eraInfo.EraNumber = 0, String.Empty, eraInfo.EraNumber.ToString())
                    ' Years above 99 are clamped. For example, era year 105 is stored as 99.
                    dataRow.DenpyoYear = If(eraInfo.Year > 99, 99, eraInfo.Year)
                    dataRow.DenpyoMonth = eraInfo.Month
                    dataRow.DenpyoDay = eraInfo.Day
                    ' DenpyoYearS keeps the Gregorian year alongside the era fields, for the
                    ' western-calendar input mode.
                    dataRow.DenpyoYearS = Year(dataRow.DenpyoDate)
                    ' The grid's era cell shows the era symbol, while the row stores the era
                    ' number, or an empty string when the number is 0.
                    Me.dgdShiwakeDenpyo(mRowIndex, "DenpyoEra").Value = eraInfo.Symbol
                Else
                    ' AndAlso binds tighter than OrElse. The test reads: (wareki input with no era
                    ' and year 0) or (western input with Gregorian year 0).
                    If Me.IsWarekiInput() AndAlso dataRow.DenpyoEra = String.Empty AndAlso dataRow.DenpyoYear = 0 _
                        OrElse Not Me.IsWarekiInput() AndAlso dataRow.DenpyoYearS = 0 Then
                        ' Only a completely empty date is defaulted. The era and year come from
                        ' the client's fiscal-year start, and month and day stay 0.
                        If dataRow.DenpyoMonth = 0 AndAlso dataRow.DenpyoDay = 0 Then
                            Dim eraInfo As JapaneseEra = Me.dateUtil.ToJapaneseEra(UserContext.Komonsaki.FromJigyoNendo)
                            dataRow.DenpyoEra = If(eraInfo.EraNumber = 0, String.Empty, eraInfo.EraNumber.ToString())
                            dataRow.DenpyoYear = If(eraInfo.Year > 99, 99, eraInfo.Year)
                            dataRow.DenpyoMonth = 0
                            dataRow.DenpyoDay = 0
                            dataRow.DenpyoYearS = Year(UserContext.Komonsaki.FromJigyoNendo)
                            Me.dgdShiwakeDenpyo(mRowIndex, "DenpyoEra").Value = eraInfo.Symbol
                        End If
                    End If
                End If

                ' Sub-code cells are enabled straight from each side's usage flags on the row.
                Me.dgdShiwakeDenpyo(mRowIndex, "KariHojoCode").Enabled = dataRow.KariHojoShiyoKbn
                Me.dgdShiwakeDenpyo(mRowIndex, "KashiHojoCode").Enabled = dataRow.KashiHojoShiyoKbn
                ' One department cell serves both department and project codes. It is enabled if
                ' either management mode is on and the row uses that dimension on this side.
                Me.dgdShiwakeDenpyo(mRowIndex, "KariBumonCode").Enabled = ((Me.BumonKanriShiyoKbn) AndAlso (dataRow.KariBumonShiyoKbn)) _
                    OrElse ((Me.ProjectKanriShiyoKbn) AndAlso (dataRow.KariProjectShiyoKbn))
                Me.dgdShiwakeDenpyo(mRowIndex, "KashiBumonCode").Enabled = ((Me.BumonKanriShiyoKbn) AndAlso (dataRow.KashiBumonShiyoKbn)) _
                    OrElse ((Me.ProjectKanriShiyoKbn) AndAlso (dataRow.KashiProjectShiyoKbn))

                ' 内部取引区分を設定
                Me.dgdShiwakeDenpyo(mRowIndex, "NaibuTorihikiKbn").Value = dataRow.NaibuTorihikiKbn

                '付箋の編集
                Me.SetFusenImage(If(dataRow.IsFusenColorKbnNull(), ZaiFwConst.ClipNoteColorType.None,
                                 If(dataRow.FusenColorKbn = String.Empty, ZaiFwConst.ClipNoteColorType.None, CType(CInt(dataRow.FusenColorKbn), ZaiFwConst.ClipNoteColorType))),
                                 mRowIndex)
            End If

            ' 請求区分情報を更新する
            Me.UpdateSeikyuKbnData(If(dataRow.IsDenpyoDateNull = False AndAlso Not dataRow.DenpyoDate.Equals(Date.MinValue), dataRow.DenpyoDate, Me.yokkiToDate))

            ' 科目の請求区分を取得する
            Dim data As ZaiFwSeikyuKbnData = Nothing
            ' A billing type missing from seikyuKbnList falls back to a new ZaiFwSeikyuKbnData
            ' rather than Nothing, so the later ControlKbn reads need no null check.
            Dim kariSeikyuKbnData As ZaiFwSeikyuKbnData = If(seikyuKbnList.TryGetValue(dataRow.KariSeikyuKbn, data), data, New ZaiFwSeikyuKbnData)
            Dim kashiSeikyuKbnData As ZaiFwSeikyuKbnData = If(seikyuKbnList.TryGetValue(dataRow.KashiSeikyuKbn, data), data, New ZaiFwSeikyuKbnData)

            ' 消費税欄の入力可否を判断する（借方・貸方いずれかの制御区分が"2"の場合）
            Dim shohizeiInputJudge As Boolean = (kariSeikyuKbnData.ControlKbn = "2") OrElse (kashiSeikyuKbnData.ControlKbn = "2")

            ' The control's default indexer is queried with the slip date. Only the True branch
            ' redraws the tax category.
            If Me(dataRow.DenpyoDate) Then
                '消費税欄入力可否切替
                Me.SetShohizeiInputColumnEnable(mRowIndex, True, dataRow)
                Me.RedrawShohizeiKbn(mRowIndex, dataRow, True)
            Else
                '消費税欄入力可否切替
                Me.SetShohizeiInputColumnEnable(mRowIndex, False, dataRow)
            End If

            '摘要の最大文字数を設定する
            Me.SetCellMaxLength(If(dataRow.Tekiyo.IndexOf(vbCrLf) <> -1, 74, 72), False, New MPosition(mRowIndex, 25, 0), True)

            '消費税額分離
            Dim result As ZaiFw2ZeigakuShiwakeBunriOutputData = Me.CallZeigakuShiwakeBunri(shohizeiInputJudge, dataRow, False)
            ' A split result replaces the tax amount only when no amount is set yet, or when
            ' either side's input type is "2".
            If result.BunriKbn AndAlso (dataRow.IsShohizeigakuNull OrElse dataRow.KariInputKbn = "2" OrElse dataRow.KashiInputKbn = "2") Then
                ' A pending NotSetShohizeigaku value wins over the computed split when the tax
                ' column is not input-enabled.
                If Not dataRow.IsNotSetShohizeigakuNull AndAlso shohizeiInputJudge = False Then
                    ' If the pending amount differs from the split's second-row amount, and either
                    ' input type is "2", the row is flagged as a tax overwrite.
                    If result.CShiwakeDs.M_ZaiShiwakeDenpyo.Item(1).Kingaku <> dataRow.NotSetShohizeigaku AndAlso (dataRow.KariInputKbn = "2" OrElse dataRow.KashiInputKbn = "2") Then
                        dataRow.IsZeigakuOverWrite = True
                    End If
                    dataRow.Shohizeigaku = dataRow.NotSetShohizeigaku
                    ' The pending value is cleared after use, so a later refresh takes the
                    ' computed amount.
                    dataRow.SetNotSetShohizeigakuNull()
                Else
                    dataRow.Shohizeigaku = result.CShiwakeDs.M_ZaiShiwakeDenpyo.Item(1).Kingaku
                End If
            Else
                ' With no split, the tax amount is cleared only when both sides have input type
                ' "0". Otherwise the existing amount is kept.
                If dataRow.KariInputKbn = "0" AndAlso dataRow.KashiInputKbn = "0" Then
                    dataRow.SetShohizeigakuNull()
                End If
            End If

            ' The label update runs after the tax amount has been settled above, so it receives
            ' the updated row.
            Me.SetShohizeiLabel(mRowIndex, dataRow)

            ' 金額入力列の入力可否制御
            Me.KingakuAreaControl(mRowIndex, dataRow, True, True, kariSeikyuKbnData, kashiSeikyuKbnData)

            'ステータス表示
            Me.SetStatus(mRowIndex, dataRow, False, True, kariSeikyuKbnData, kashiSeikyuKbnData, Nothing, Nothing)

            '無入力列の色設定
            Me.SetNoInputColor(mRowIndex, isShohizeiOnly, False, dataRow, True, kariSeikyuKbnData, kashiSeikyuKbnData)

            'インボイスツールチップメッセージ設定
            If m_Mode = ModeType.ReceiptImportMode OrElse m_Mode = ModeType.SmartStorageMode OrElse m_Mode = ModeType.BillOneMode Then
                ' Tooltips are built only in the receipt-import, smart-storage and BillOne modes,
                ' and only for rows with an invoice number.
                If dataRow.InvoiceNumber <> String.Empty Then
                    ' Tooltips are keyed by invoice number. Rows sharing a number share the first
                    ' entry added.
                    If dgdShiwakeDenpyo.CustomToolTipInfo.GetToolTipData(dataRow.InvoiceNumber) Is Nothing Then
                        Dim InvoiceRegistrationDateMsg As String = String.Empty
                        ' A MinValue date means the date is absent, so its line is left empty.
                        If Not dataRow.InvoiceRegistrationDate.Equals(Date.MinValue) Then
                            InvoiceRegistrationDateMsg = "開始日：" & MakeInvoiceDate(dataRow.InvoiceRegistrationDate)
                        End If

                        Dim InvoiceDisponedDateMsg As String = String.Empty
                        ' The disposal date takes precedence. The expiry date is shown only when
                        ' there is no disposal date.
                        If Not dataRow.InvoiceDisposalDate.Equals(Date.MinValue) Then
                            InvoiceDisponedDateMsg = "取消日：" & MakeInvoiceDate(dataRow.InvoiceDisposalDate)
                        ElseIf Not dataRow.InvoiceExpireDate.Equals(Date.MinValue) Then
                            InvoiceDisponedDateMsg = "失効日：" & MakeInvoiceDate(dataRow.InvoiceExpireDate)
                        End If

                        Dim invoiceData As New SheetToolTipData
                        invoiceData.SearchData = dataRow.InvoiceNumber
                        ' The lines are joined with CRLF in this order: number, name cut by MidB2
                        ' from position 1 to 64, start line, end line. Absent dates leave blank
                        ' lines.
                        invoiceData.DisplayData = String.Format("{1}{0}{2}{0}{3}{0}{4}", vbCrLf, _
                                                                dataRow.InvoiceNumber, Jalnorex.Ixvorio.Framework.Library.Strings.MidB2(dataRow.InvoiceName, 1, 64).Value, InvoiceRegistrationDateMsg, InvoiceDisponedDateMsg)
                        dgdShiwakeDenpyo.CustomToolTipInfo.Add(invoiceData)
                    End If
                End If
            End If

            '確認チェック設定
            If dataRow.DataClass = ZaiFwConst.SharedImport.DataClass.Passbook.Value OrElse
                dataRow.DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook.Value Then
                ' Verification defaults to False when the file has no analysis instruction or no
                ' bank date order list.
                Dim bankDateOrder As List(Of Boolean) = Nothing
                Dim analysisData As ZaiFw2FintechAnalysisInstructData = Nothing
                ' Instruction data is looked up by the row's source file name.
                If ImageAnalysisInstructData.ContainsKey(dataRow.FileName) Then
                    analysisData = ImageAnalysisInstructData(dataRow.FileName)
                    If Not analysisData.BankDateOrder Is Nothing Then
                        bankDateOrder = analysisData.BankDateOrder
                    End If
                End If

                ' Page numbers index the list from 1. For example, page 2 requires Count of at
                ' least 2 and reads Item(1).
                Dim verifyFlg As Boolean = Not bankDateOrder Is Nothing AndAlso bankDateOrder.Count >= dataRow.ImagePageNo _
                     AndAlso bankDateOrder.Item(dataRow.ImagePageNo - 1)

                ' The verification mark is set only for passbook and accounting-book rows. Other
                ' data classes leave it unchanged.
                Me.SetVerification(mRowIndex, dataRow, verifyFlg)
            End If

        Catch ex As Exception
            ' Any failure is rethrown with the row index in the message, and the original
            ' exception is kept as InnerException.
            Throw New Exception(String.Format("mRowIndex:{0}", mRowIndex), ex)
        Finally
            ' Redraw is restored only if it was on at entry, on both success and failure paths.
            If rowRedraw Then
                Me.dgdShiwakeDenpyo.Redraw = True
            End If
        End Try

    End Sub

End Class
