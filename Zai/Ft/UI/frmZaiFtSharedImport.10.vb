' Builds and fills rows of shiwakeData's C_ZaiShiwakeListInputControlUse table from shared-import
' data, with small text, amount, date and position helpers beside it. SetDeleteSihwakeData turns
' one cancellation item into rows. It gathers the extension records that share the item's unique
' key, matches each one to a voucher in sharedImportData, and adds one deletion row per match, or
' one no-match row when the key has no extension records at all. Each new row goes through
' InitShiwakeListRow first, so fields set afterwards override its defaults. SetKamokuData,
' SetHojoData and SetBumonData fill the debit side when isKarikata is True and the credit side
' otherwise.
Option Strict Off
Imports System.Data.Common
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.Enums
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ft.Data
Imports Jalnorex.Ixvorio.Framework.UI.Controls
Imports System.Text
Imports Jalnorex.Ixvorio.Zai.Ft.UI.Dialog.ZaiSettings

''' <summary>マイクラウド領収書/請求書読込画面クラス</summary>
''' <remarks>マイクラウド領収書/請求書の読込クラス</remarks>
Partial Public Class frmZaiFtSharedImport
    Inherits frmZaiFwFormBase

#Region "メンバ変数"
#End Region

#Region "publicメソッド"
#End Region

#Region "privateメソッド"

    ''' <summary>
    ''' Adds cancellation rows for one import item to shiwakeData. An empty extension list gives
    ''' exactly one row, with NDeleteKbn False and import off. Otherwise each extension that matches
    ''' a voucher gives one row with NDeleteKbn True carrying that voucher's current values.
    ''' Extensions that match nothing add no row, so a non-empty list where nothing matches adds no
    ''' row for this key.
    ''' </summary>
    Private Sub SetDeleteSihwakeData(id As String, _
                                     tradeName As String, _
                                     dataClass As String, _
                                     payment As String, _
                                     isPointPay As Boolean, _
                                     uniqueKey As String, _
                                     tradeDate As Date, _
                                     kingaku As Decimal, _
                                     memo As String)
        Dim row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow

        ' This list's count chooses the branch, and its elements drive the matching loop.
        Dim list = (From s In sharedImportData.ShiwakeDenpyoExtensionData.M_ZaiShiwakeDenpyoExtension Where s.UniqueKey = uniqueKey).ToList
        ' Numbers rows within this key starting at 1. In the matching loop it grows only when a
        ' row is actually added, so UniqueKeyNumber stays contiguous even when some extensions
        ' find no voucher.
        Dim no As Integer = 1

        ' An empty payment becomes a single space, so Paymant is never set to an empty string in
        ' either branch.
        If payment = String.Empty Then
            payment = Space(1)
        End If

        ' 摘要名を100文字にする
        tradeName = Strings.MidB(tradeName, 1, 100)
        '削除すべき仕訳がない場合
        If (list.Count = 0) Then
            '仕訳明細に行追加
            row = shiwakeData.C_ZaiShiwakeListInputControlUse.NewC_ZaiShiwakeListInputControlUseRow
            ' UniqueKeySubNumber is always 0 here, and the sort number equals UniqueKeyNumber.
            row.UniqueKey = uniqueKey
            row.UniqueKeyNumber = no
            row.UniqueKeySubNumber = 0
            row.UniqueKeyNumberForSort = no
            ' Must run after the key fields and before everything below. It resets TradeName,
            ' InvoiceNumber, Status, CategoryName and StaticStatus, and the assignments that
            ' follow then replace those defaults.
            InitShiwakeListRow(row)
            row.NDeleteKbn = False '削除区分

            row.DenpyoDate = tradeDate

            row.ImportFlg = False
            row.ImportFlgDisableKbn = False

            '金額(切り捨て)
            row.Kingaku = DecimalUtil.CutDecimal(kingaku, 99999999999D, -99999999999D)

            '摘要
            Dim tekiyoList = New List(Of String)
            ' 2017.2.14 対応
            tekiyoList.Add("#" & id)
            ' Tekiyo is "#" & id, then tradeName and memo only when they are not blank, joined by
            ' single spaces. For example, id "A1", tradeName "Shop" and a blank memo give "#A1
            ' Shop" before TekiyoLength is applied.
            If tradeName.Trim() <> String.Empty Then
                tekiyoList.Add(tradeName)
            End If
            If memo.Trim() <> String.Empty Then
                tekiyoList.Add(memo)
            End If
            row.Tekiyo = TekiyoLength(String.Join(" ", tekiyoList.ToArray()))
            ' Reads the first BasicInfoData row, so at least one basic-info row must be loaded
            ' before this runs.
            row.IsZeigakuDenpyoOmit = BasicInfoData.M_ZaiBasicInfo(0).ZeinukiOmitZeiShiwakeKbn

            row.ImagePageNo = 0
            row.SetAnalysisPositionNull()

            'インボイス番号
            row.InvoiceNumber = String.Empty '//■2023インボイス対応 20220520

            '勘定科目推定データ
            row.ReceiptKamokuInferenceData = uniqueKey

            '取引名称
            row.TradeName = tradeName
            '支払い区分
            row.DataClass = dataClass
            'クレジットカード
            row.Paymant = payment
            '仕訳連番
            row.MappingJiRenban = 0
            '相手連番
            row.MappingAiteRenban = 0
            'ポイント払
            row.IsPointPay = isPointPay
            '自己仮払、仮受ポイント利用区分
            row.JiKarikashiKbn = False

            row.SetNotSetZeiritsuKbnNull()
            row.SetNotSetShohizeigakuNull()
            row.NotSetInvoiceSeikyuKbn = False

            ' Marks a cancellation that has no voucher to delete. With NDeleteKbn and ImportFlg
            ' both False, nothing is slated for deletion.
            row.Status = "取消:仕訳無"
            row.StaticStatus = ZaiShiwakeListInputControlStatus.NotMatchedToDelete
            row.CategoryName = "入金取消" & vbCrLf & "※削除対象仕訳 無"

            row.SetAnalysisPositionNull()

            shiwakeData.C_ZaiShiwakeListInputControlUse.AddC_ZaiShiwakeListInputControlUseRow(row)
            no = no + 1
        Else
            ' Ordering by DenpyoDate makes UniqueKeyNumber rise with the voucher date.
            For Each denpyoExtension In list.OrderBy(Function(x) x.DenpyoDate)
                ' A voucher matches only when date, amount and every debit and credit key agree:
                ' account, sub-account, department code, tax rate, taxation and invoice class.
                ' When several vouchers agree, FirstOrDefault takes the first.
                Dim denpyo = (From n In sharedImportData.ShiwakeDenpyoData.V_ZaiShiwakeDenpyo _
                              Where n.DenpyoDate = denpyoExtension.DenpyoDate AndAlso _
                                    n.KariKamokuNaibuID = denpyoExtension.KariKamokuNaibuID AndAlso _
                                    n.KariHojoNaibuID = denpyoExtension.KariHojoNaibuID AndAlso _
                                    n.KariBumonCode = denpyoExtension.KariBumonCode AndAlso _
                                    n.KariZeiritsuKbn = denpyoExtension.KariZeiritsuKbn AndAlso _
                                    n.KariKazeiKbn = denpyoExtension.KariKazeiKbn AndAlso _
                                    n.KariSeikyuKbn = denpyoExtension.KariSeikyuKbn AndAlso _
                                    n.KashiKamokuNaibuID = denpyoExtension.KashiKamokuNaibuID AndAlso _
                                    n.KashiHojoNaibuID = denpyoExtension.KashiHojoNaibuID AndAlso _
                                    n.KashiBumonCode = denpyoExtension.KashiBumonCode AndAlso _
                                    n.KashiZeiritsuKbn = denpyoExtension.KashiZeiritsuKbn AndAlso _
                                    n.KashiKazeiKbn = denpyoExtension.KashiKazeiKbn AndAlso _
                                    n.KashiSeikyuKbn = denpyoExtension.KashiSeikyuKbn AndAlso _
                                    n.Kingaku = denpyoExtension.Kingaku).FirstOrDefault
                ' Nothing matched for this extension, so it is skipped and no is not advanced.
                If denpyo IsNot Nothing Then
                    row = shiwakeData.C_ZaiShiwakeListInputControlUse.NewC_ZaiShiwakeListInputControlUseRow
                    row.UniqueKey = uniqueKey
                    row.UniqueKeyNumber = no
                    row.UniqueKeySubNumber = 0
                    row.UniqueKeyNumberForSort = no
                    InitShiwakeListRow(row)

                    ' Copies the matched voucher into the N-prefixed fields. Most come from
                    ' same-named N fields, but the account codes come from the
                    ' Kari/KashiKamokuCodeChar fields. Names come from the HyojiName fields, and
                    ' the input-class names come from the ...InputKbnName3 fields.
                    row.SerialNumber = denpyo.SerialNumber
                    row.NDeleteKbn = True '削除区分
                    row.NKessanKbn = denpyo.NKessanKbn
                    row.NNaibuTorihikiKbn = denpyo.NNaibuTorihikiKbn
                    row.NInputSortNumber = denpyo.NInputSortNumber
                    row.NDenpyoNumber = denpyo.NDenpyoNumber

                    row.NDenpyoDate = denpyo.NDenpyoDate

                    row.NKariKamokuNaibuID = denpyo.NKariKamokuNaibuID
                    row.NKariHojoNaibuID = denpyo.NKariHojoNaibuID
                    row.NKariBumonNaibuID = denpyo.NKariBumonNaibuID
                    row.NKariInputKbn = denpyo.NKariInputKbn
                    row.NKariZeiritsuKbn = denpyo.NKariZeiritsuKbn
                    row.NKariKazeiKbn = denpyo.NKariKazeiKbn
                    row.NKariSeikyuKbn = denpyo.NKariSeikyuKbn
                    row.NKashiKamokuNaibuID = denpyo.NKashiKamokuNaibuID
                    row.NKashiHojoNaibuID = denpyo.NKashiHojoNaibuID
                    row.NKashiBumonNaibuID = denpyo.NKashiBumonNaibuID
                    row.NKashiInputKbn = denpyo.NKashiInputKbn
                    row.NKashiZeiritsuKbn = denpyo.NKashiZeiritsuKbn
                    row.NKashiKazeiKbn = denpyo.NKashiKazeiKbn
                    row.NKashiSeikyuKbn = denpyo.NKashiSeikyuKbn

                    '金額
                    row.NKingaku = denpyo.NKingaku

                    '摘要
                    row.NTekiyo = denpyo.NTekiyo

                    row.NKakuninMarkNaibuID = denpyo.NKakuninMarkNaibuID
                    row.NTokureiName = denpyo.NTokureiName
                    row.NIsZeigakuOverWrite = denpyo.NIsZeigakuOverWrite
                    row.NIsZeigakuDenpyoOmit = denpyo.NIsZeigakuDenpyoOmit

                    '付箋情報
                    row.NFusenTitle = denpyo.NFusenTitle
                    row.NFusenText = denpyo.NFusenText
                    row.NFusenColorKbn = denpyo.NFusenColorKbn

                    ' Code and name fields for both sides are filled here as well as the internal
                    ' IDs above, so the row can show the voucher without another lookup.
                    row.NKariKamokuCode = denpyo.KariKamokuCodeChar
                    row.NKariHojoCode = denpyo.NKariHojoCode
                    row.NKariBumonCode = denpyo.NKariBumonCode
                    row.NKariKamokuName = denpyo.NKariHyojiName
                    row.NKariHojoName = denpyo.NKariHojoHyojiName
                    row.NKariHojoShiyoKbn = denpyo.NKariHojoShiyoKbn
                    row.NKariSpaceHojoShiyoKbn = denpyo.NKariSpaceHojoShiyoKbn
                    row.NKariBumonShiyoKbn = denpyo.NKariBumonShiyoKbn
                    row.NKariProjectShiyoKbn = denpyo.NKariProjectShiyoKbn
                    row.NKariInputKbnName = denpyo.NKariInputKbnName3
                    row.NKariZeiritsuKbnName = denpyo.NKariZeiritsuName
                    row.NKariSeikyuKbnName = denpyo.NKariSeikyuKbnName
                    row.NKashiKamokuCode = denpyo.KashiKamokuCodeChar
                    row.NKashiHojoCode = denpyo.NKashiHojoCode
                    row.NKashiBumonCode = denpyo.NKashiBumonCode
                    row.NKashiKamokuName = denpyo.NKashiHyojiName
                    row.NKashiHojoName = denpyo.NKashiHojoHyojiName
                    row.NKashiHojoShiyoKbn = denpyo.NKashiHojoShiyoKbn
                    row.NKashiSpaceHojoShiyoKbn = denpyo.NKashiSpaceHojoShiyoKbn
                    row.NKashiBumonShiyoKbn = denpyo.NKashiBumonShiyoKbn
                    row.NKashiProjectShiyoKbn = denpyo.NKashiProjectShiyoKbn
                    row.NKashiInputKbnName = denpyo.NKashiInputKbnName3
                    row.NKashiZeiritsuKbnName = denpyo.NKashiZeiritsuName
                    row.NKashiSeikyuKbnName = denpyo.NKashiSeikyuKbnName
                    '消費税額
                    row.NShohizeigaku = denpyo.NShohizeiKingaku
                    ' Every matched row carries this status. The voucher's DeleteKbn only changes
                    ' the import flag and the category text below.
                    row.Status = "取消:削除"
                    row.StaticStatus = ZaiShiwakeListInputControlStatus.DeleteCorrespondWithText
                    ' The voucher is already deleted, so import stays off and ImportFlgDisableKbn
                    ' is set so the flag cannot be turned on. A live voucher starts with ImportFlg
                    ' True instead.
                    If denpyo.DeleteKbn = True Then
                        row.ImportFlg = False
                        row.ImportFlgDisableKbn = True
                        row.CategoryName = "入金取消" & vbCrLf & "※仕訳は削除済"
                    Else
                        row.ImportFlg = True
                        row.ImportFlgDisableKbn = False
                        row.CategoryName = "入金取消"
                    End If

                    ' ImagePageNo takes the extension's AnalysisPositionY, and AnalysisPosition
                    ' takes its AnalysisPositions string.
                    row.ImagePageNo = denpyoExtension.AnalysisPositionY
                    row.AnalysisPosition = denpyoExtension.AnalysisPositions

                    'インボイス番号
                    row.InvoiceNumber = denpyoExtension.InvoiceNumber

                    '勘定科目推定データ
                    row.NReceiptKamokuInferenceData = denpyoExtension.NReceiptKamokuInferenceData

                    '取引名称
                    row.TradeName = tradeName
                    '支払い区分
                    row.DataClass = dataClass
                    'クレジットカード
                    row.Paymant = payment
                    '仕訳連番
                    row.MappingJiRenban = 0
                    '相手連番
                    row.MappingAiteRenban = 0
                    'ポイント払
                    row.IsPointPay = isPointPay

                    row.SetNotSetZeiritsuKbnNull()
                    row.SetNotSetShohizeigakuNull()
                    row.NotSetInvoiceSeikyuKbn = False

                    shiwakeData.C_ZaiShiwakeListInputControlUse.AddC_ZaiShiwakeListInputControlUseRow(row)

                    no = no + 1
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Fits contents to maxLength, measured as sJIS byte counts. Without a tab, the text is cut
    ''' with MidB. With tabs, whole pieces are joined with separator for as long as they fit, and
    ''' "等" is appended when a piece had to be dropped. A Nothing contents throws on IndexOf.
    ''' </summary>
    Private Function RemakeContentsText(contents As String, separator As String, Optional maxLength As Integer = 120) As String
        Dim length As Integer

        If contents.IndexOf(vbTab) <> -1 Then
            '"\t"が含まれている場合摘要結合してから120文字に切り抜き
            Dim tekiyoList = New List(Of String)
            Dim joinedLength As Integer = 0
            Dim isContinue As Boolean = False
            Dim values = contents.Split(vbTab.ToCharArray)
            For i As Integer = 0 To values.Length - 1
                length = sJIS.GetByteCount(values(i))
                ' Each piece is charged one byte for a separator, even the first one and whatever
                ' length separator has, and 2 bytes stay reserved for "等". For example, with
                ' maxLength 120 and pieces of 50, 60 and 20 bytes, the first two fit (51 and 111
                ' are at most 118). The third gives 132, which is over 120, so the result is
                ' piece1, separator, piece2, then "等".
                If joinedLength + length + 1 <= maxLength - 2 Then
                    tekiyoList.Add(values(i))
                    joinedLength = joinedLength + If(joinedLength = 0, length, length + 1)
                Else
                    ' Only the final piece may use the 2 reserved bytes, because no "等" will
                    ' follow it. For example, pieces of 50, 60 and 7 bytes give 119, which passes
                    ' this check, and all three are kept without a suffix.
                    If i = values.Length - 1 AndAlso joinedLength + length + 1 <= maxLength Then
                        tekiyoList.Add(values(i))
                    Else
                        ' Also reached when the very first piece is already too long and is not
                        ' the last one; the result is then just "等".
                        isContinue = True
                    End If
                    Exit For
                End If
            Next
            contents = String.Join(separator, tekiyoList.ToArray) & If(isContinue, "等", "")

        Else
            '"\t"が含まれていない場合120文字に切り抜き
            contents = Strings.MidB(contents, 1, maxLength)
        End If

        Return contents
    End Function

    ''' <summary>
    ''' 座標情報,列タイプをリストに設定
    ''' </summary>
    ''' <param name="value">座標情報</param>
    ''' <param name="columnType">列タイプ</param>
    Private Sub SetPosition(value As ZaiFwSharedImportStoragePosition, columnType As String, ByRef positions As List(Of String))
        ' Nothing or an empty Rect adds nothing. Otherwise the entry is
        ' "columnType,X,Y,Width,Height", for example "2,10,20,100,30". Entries are appended to the
        ' caller's list in call order.
        If value IsNot Nothing Then
            If value.Rect.IsEmpty = False Then
                Dim rect = value.Rect
                positions.Add(String.Join(",", New List(Of String) From {columnType, rect.X.ToString, rect.Y.ToString, rect.Width.ToString, rect.Height.ToString}.ToArray))
            End If
        End If
    End Sub

    ''' <summary>
    ''' 金額条件判定を行います
    ''' </summary>
    ''' <param name="kingaku">判定対象の金額</param>
    ''' <param name="kingakuConditions">金額条件</param>
    ''' <param name="isHit">金額条件にヒットしたかどうか</param>
    ''' <returns>処理結果</returns>
    Private Function JudgeKingakuConditions(kingaku As Decimal, kingakuConditions As Integer, isHit As Boolean) As Boolean

        ' isHit is passed by value, so only the returned value carries the result. A code outside
        ' 1 to 14 returns the isHit passed in unchanged. The 5,000 and 10,000 pairs split at "or
        ' below / above", while the others split at "below / or above". For example, 10000 hits
        ' both code 4 and code 5, and 5000 hits code 1 but not code 2.
        Select Case kingakuConditions
            Case 1 '5千円以下
                isHit = kingaku <= 5000

            Case 2 '5千円超過
                isHit = kingaku > 5000

            Case 3 '1万円未満
                isHit = kingaku < 10000

            Case 4 '1万円以上
                isHit = kingaku >= 10000

            Case 5 '1万円以下
                isHit = kingaku <= 10000

            Case 6 '1万円超過
                isHit = kingaku > 10000

            Case 7 '3万円未満
                isHit = kingaku < 30000

            Case 8 '3万円以上
                isHit = kingaku >= 30000

            Case 9 '10万円未満
                isHit = kingaku < 100000

            Case 10 '10万円以上
                isHit = kingaku >= 100000

            Case 11 '20万円未満
                isHit = kingaku < 200000

            Case 12 '20万円以上
                isHit = kingaku >= 200000

            Case 13 '30万円未満
                isHit = kingaku < 300000

            Case 14 '30万円以上
                isHit = kingaku >= 300000

        End Select

        Return isHit
    End Function

    ''' <summary>
    ''' 日付型の値を取得します
    ''' </summary>
    ''' <param name="value">文字列</param>
    ''' <returns>日付</returns>
    Private Function GetDate(value As String) As DateTime
        ' Accepts only exactly eight year-month-day digits, using the current culture because the
        ' provider is Nothing. Any failure, including Nothing or a separated date, returns
        ' DateTime.MinValue, so callers must compare the result with MinValue to detect bad input.
        Dim date_ As DateTime
        If DateTime.TryParseExact(value, "yyyyMMdd", Nothing, Globalization.DateTimeStyles.None, date_) = True Then
            Return date_
        End If
        Return DateTime.MinValue
    End Function

    ''' <summary>
    ''' Resets a new row to an unassigned entry. Numeric IDs become 0, codes and names become empty,
    ''' the input, tax-rate and settlement classes become "0", and both invoice classes become "2".
    ''' Department IDs, the confirmation mark and the NotSet fields become null. UniqueKey fields
    ''' and the N-prefixed copy fields are left untouched.
    ''' </summary>
    Private Sub InitShiwakeListRow(ByRef row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow)
        row.DeleteKbn = False '削除区分
        row.KessanKbn = "0" '決算区分
        row.NaibuTorihikiKbn = False '内部取引区分
        row.InputSortNumber = 0 '入力順序

        row.DenpyoNumber = 0 '伝票番号

        '確認マーク
        row.SetKakuninMarkNaibuIDNull()

        row.KariKamokuNaibuID = 0 '借方勘定科目内部ID
        row.KariKamokuCode = "" '借方勘定科目コード
        row.KariKamokuName = "" '借方勘定科目名称
        row.KariHojoNaibuID = 0 '借方補助科目内部ID
        row.KariHojoCode = "" '借方補助科目コード
        row.KariHojoName = "" '借方補助科目名称
        row.SetKariBumonNaibuIDNull() '借方部門内部ID
        row.KariBumonCode = "" '借方部門コード
        row.KariHojoShiyoKbn = False
        row.KariSpaceHojoShiyoKbn = False
        row.KariBumonShiyoKbn = False
        row.KariProjectShiyoKbn = False

        row.KariInputKbn = "0" '借方科目入力区分

        '借方税率区分（２桁）
        row.KariZeiritsuKbn = "0"
        row.KariKazeiKbn = 0 '借方課税区分

        ' Both sides default to invoice class "2". SetDeleteSihwakeData keeps this default and
        ' does not override it.
        row.KariSeikyuKbn = "2" '借方請求書区分
        row.KashiKamokuNaibuID = 0 '貸方勘定科目内部ID
        row.KashiKamokuCode = "" '貸方勘定科目コード
        row.KashiKamokuName = "" '貸方勘定科目名称
        row.KashiHojoNaibuID = 0 '貸方補助科目内部ID
        row.KashiHojoCode = "" '貸方補助科目コード
        row.KashiHojoName = "" '貸方補助科目名称
        row.SetKashiBumonNaibuIDNull() '貸方部門内部ID
        row.KashiBumonCode = "" '貸方部門コード
        row.KashiHojoShiyoKbn = False
        row.KashiSpaceHojoShiyoKbn = False
        row.KashiBumonShiyoKbn = False
        row.KashiProjectShiyoKbn = False

        row.KashiInputKbn = "0" '貸方科目入力区分

        '貸方税率区分（２桁）
        row.KashiZeiritsuKbn = "0"
        row.KashiKazeiKbn = 0 '貸方課税区分

        row.KashiSeikyuKbn = "2" '貸方請求書区分
        row.CategoryName = String.Empty
        row.GenreName = String.Empty
        row.GenreID = String.Empty

        '仕訳明細.取引種類
        row.TradeName = String.Empty

        '仕訳明細.インボイス番号
        row.InvoiceNumber = String.Empty '//■2023インボイス対応 20220520
        '仕訳明細.請求書発行事業者名
        row.InvoiceName = String.Empty '//■2023インボイス対応 20221108

        row.StaticStatus = 0
        row.Status = String.Empty
        row.IsNeedDuplicateCheck = False

        ' NotSetInvoiceSeikyuKbn becomes null here, but SetDeleteSihwakeData sets it to False
        ' right afterwards for its rows.
        row.SetNotSetZeiritsuKbnNull()
        row.SetNotSetShohizeigakuNull()
        row.SetNotSetInvoiceSeikyuKbnNull()

        '仕訳列補正
        row.KamokuCandidateID = -1
        row.KamokuCandidateType = "0"

        row.IsAutoAnalysis = False

        '試算表残高残高
        row.SetVerificationZandakaNull()
        '仕訳検証（OCR）
        row.IsVerification = False

    End Sub

    ''' <summary>
    ''' Copies the account's ID, code, display name and the four usage flags onto one side.
    ''' kamokuRow must not be Nothing, because, unlike the two helpers below, it is used without a
    ''' check.
    ''' </summary>
    Private Sub SetKamokuData(isKarikata As Boolean, kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow, ByRef row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow)
        '勘定科目が1つの場合は勘定科目データから直接設定

        If isKarikata Then
            row.KariKamokuNaibuID = kamokuRow.KamokuNaibuID '@借方勘定科目内部ID
            ' KamokuCode is converted with ToString, because the row holds the code as text.
            row.KariKamokuCode = kamokuRow.KamokuCode.ToString '借方勘定科目コード
            row.KariKamokuName = kamokuRow.HyojiName '借方勘定科目名称
            row.KariHojoShiyoKbn = kamokuRow.HojoShiyoKbn
            row.KariSpaceHojoShiyoKbn = kamokuRow.SpaceHojoShiyoKbn
            row.KariBumonShiyoKbn = kamokuRow.BumonShiyoKbn
            row.KariProjectShiyoKbn = kamokuRow.ProjectShiyoKbn
        Else
            row.KashiKamokuNaibuID = kamokuRow.KamokuNaibuID '@貸方勘定科目内部ID
            row.KashiKamokuCode = kamokuRow.KamokuCode.ToString '貸方勘定科目コード
            row.KashiKamokuName = kamokuRow.HyojiName '貸方勘定科目名称
            row.KashiHojoShiyoKbn = kamokuRow.HojoShiyoKbn
            row.KashiSpaceHojoShiyoKbn = kamokuRow.SpaceHojoShiyoKbn
            row.KashiBumonShiyoKbn = kamokuRow.BumonShiyoKbn
            row.KashiProjectShiyoKbn = kamokuRow.ProjectShiyoKbn
        End If
    End Sub

    Private Sub SetHojoData(isKarikata As Boolean, hojoRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow, ByRef row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow)
        ' A Nothing sub-account leaves that side's values as they were, which is 0 and empty text
        ' after InitShiwakeListRow.
        If hojoRow IsNot Nothing Then
            If isKarikata Then
                row.KariHojoNaibuID = hojoRow.HojoNaibuID '借方補助科目内部ID
                row.KariHojoCode = hojoRow.HojoCode '借方補助科目コード
                row.KariHojoName = hojoRow.HyojiName '借方補助科目名称
            Else
                row.KashiHojoNaibuID = hojoRow.HojoNaibuID '貸方補助科目内部ID
                row.KashiHojoCode = hojoRow.HojoCode '貸方補助科目コード
                row.KashiHojoName = hojoRow.HyojiName '貸方補助科目名称
            End If
        End If
    End Sub

    Private Sub SetBumonData(isKarikata As Boolean, bumonRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow, ByRef row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow)
        ' A Nothing department leaves that side's department ID null and its code empty, as
        ' InitShiwakeListRow set them.
        If bumonRow IsNot Nothing Then
            If isKarikata Then
                row.KariBumonNaibuID = bumonRow.BumonNaibuID '借方部門内部ID
                row.KariBumonCode = bumonRow.BumonCode '借方部門コード
            Else
                row.KashiBumonNaibuID = bumonRow.BumonNaibuID '貸方部門内部ID
                row.KashiBumonCode = bumonRow.BumonCode '貸方部門コード
            End If
        End If
    End Sub

#End Region

End Class
