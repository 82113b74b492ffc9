' Builds the rows that a journal list screen saves: journal detail rows, history rows, sticky-note
' rows, extension rows and their tax amounts. Voucher numbers and input sort numbers come from
' counters held in the ByRef shiwakeToCreateData, and each call advances them in place, so
' successive rows get consecutive numbers. New rows are made with typed NewRow methods and
' returned without being added to their tables, so the caller adds them. MakeInsertHistory copies
' the amount and tax fields of a journal row, so it records them only if SetShohizeigaku has
' already filled them.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway.Classes
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway.IO
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports GrapeCity.Win.BaseGrid

Partial Public Class ZaiFw2ShiwakeListInputControl
    Inherits ZaiFwUserControlBase

#Region " 変数 "
#End Region

#Region " 起動時処理 "

#Region " コントロールのタブ移動処理制御 "

#End Region

#End Region

#Region " イベント実装 "
#Region " ボタンイベント "
#End Region

#Region " グリッドイベント "
#End Region
#End Region

#Region " 項目編集処理 "
#End Region

#Region " プロパティ "
#End Region

#Region " 関数 "

#Region " 伝票番号の取得 "
    ''' <summary>
    '''     伝票番号の取得
    ''' </summary>
    ''' <param name="row"></param>
    ''' <param name="shiwakeToCreateData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetDenpyoNumber(ByRef row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow, ByRef shiwakeToCreateData As ZaiFw2ShwaikeListInputControlShiwakeToCreateData) As Integer

        ' Stays 0 and is returned only in monthly numbering when no monthly counter row covers the
        ' voucher date.
        Dim result As Integer = 0

        ' Numbering kind "2" keeps one counter per fiscal period; every other value falls to the
        ' monthly counters in the Else branch.
        If BasicInfoData.M_ZaiBasicInfo(0).DenpyoNumberSaibanKbn = "2" Then
            '期別

            If row.DenpyoDate > UserContext.Komonsaki.ToJigyoNendo Then
                '翌期
                shiwakeToCreateData.KibetsuMaxDenpyoNumberData.Yokki += 1
                ' Counters are incremented before use and wrap after 999999. For example, a stored
                ' 999999 becomes 1000000 here and is reset to 1, so the next-period voucher gets
                ' number 1.
                If shiwakeToCreateData.KibetsuMaxDenpyoNumberData.Yokki > 999999 Then
                    shiwakeToCreateData.KibetsuMaxDenpyoNumberData.Yokki = 1
                End If

                ' The incremented counter stays in shiwakeToCreateData, so the next call for the
                ' same period continues from this value.
                Return shiwakeToCreateData.KibetsuMaxDenpyoNumberData.Yokki
            Else
                '当期
                shiwakeToCreateData.KibetsuMaxDenpyoNumberData.Toki += 1

                ' Same wrap-around as the next-period counter: anything above 999999 restarts at
                ' 1.
                If shiwakeToCreateData.KibetsuMaxDenpyoNumberData.Toki > 999999 Then
                    shiwakeToCreateData.KibetsuMaxDenpyoNumberData.Toki = 1
                End If


                Return shiwakeToCreateData.KibetsuMaxDenpyoNumberData.Toki
            End If

        Else
            '月別

            Dim tsukibetsuMaxDenpyoNumberRow() As CZaiTsukibetsuMaxDenpyoNumberData.C_ZaiTsukibetsuMaxDenpyoNumberRow

            ' Finds the monthly counter rows whose DateFrom to DateTo range contains the voucher
            ' date, with both ends inclusive. Only the first match is used, and it is changed in
            ' place inside the shared table.
            tsukibetsuMaxDenpyoNumberRow = DirectCast(shiwakeToCreateData.TsukibetsuMaxDenpyoNumberData.C_ZaiTsukibetsuMaxDenpyoNumber.Select(String.Format("DateFrom<=#{0}# and DateTo>=#{0}#", row.DenpyoDate)), CZaiTsukibetsuMaxDenpyoNumberData.C_ZaiTsukibetsuMaxDenpyoNumberRow())
            ' If no range covers the date, nothing is incremented and the function returns 0.
            If tsukibetsuMaxDenpyoNumberRow.Length <> 0 Then
                tsukibetsuMaxDenpyoNumberRow(0).DenpyoNumber += 1

                ' Monthly counters wrap the same way as the period counters: 999999 plus 1 becomes
                ' 1.
                If tsukibetsuMaxDenpyoNumberRow(0).DenpyoNumber > 999999 Then
                    tsukibetsuMaxDenpyoNumberRow(0).DenpyoNumber = 1
                End If

                Return tsukibetsuMaxDenpyoNumberRow(0).DenpyoNumber

            End If

        End If

        Return result
    End Function
#End Region


#Region " 自動仕訳分離で更新する項目の設定 "
    ''' <summary>
    '''     自動仕訳分離で更新する項目の設定
    ''' </summary>
    ''' <param name="setRow"></param>
    ''' <param name="row"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SetBunriShiwake( _
                                      ByVal setRow As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow _
                                      , ByVal row As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow _
                                      ) As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow


        ' Copies only the debit and credit classification fields from row onto setRow: account,
        ' sub-account, department, input, tax-rate, taxation and claim kinds. Amounts, dates and
        ' text are left untouched. setRow is changed in place, and the same object is returned.
        setRow.NKariKamokuNaibuID = row.NKariKamokuNaibuID
        setRow.NKariHojoNaibuID = row.NKariHojoNaibuID
        setRow.NKariBumonNaibuID = row.NKariBumonNaibuID
        setRow.NKariInputKbn = row.NKariInputKbn
        setRow.NKariZeiritsuKbn = row.NKariZeiritsuKbn
        setRow.NKariKazeiKbn = row.NKariKazeiKbn
        setRow.NKariSeikyuKbn = row.NKariSeikyuKbn

        setRow.NKashiKamokuNaibuID = row.NKashiKamokuNaibuID
        setRow.NKashiHojoNaibuID = row.NKashiHojoNaibuID
        setRow.NKashiBumonNaibuID = row.NKashiBumonNaibuID
        setRow.NKashiInputKbn = row.NKashiInputKbn
        setRow.NKashiZeiritsuKbn = row.NKashiZeiritsuKbn
        setRow.NKashiKazeiKbn = row.NKashiKazeiKbn
        setRow.NKashiSeikyuKbn = row.NKashiSeikyuKbn

        Return setRow

    End Function
#End Region

#Region " 仕訳明細データ(1レコード)の作成 "
    ''' <summary>
    '''     仕訳明細データ(1レコード)の作成
    ''' </summary>
    ''' <param name="serialNumber">仕訳明細データシリアル番号</param>
    ''' <param name="row">一覧画面</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function MakeInsertShiwake( _
                                    ByVal ds As ZaiShiwakeDenpyoData _
                                    , ByVal serialNumber As Integer _
                                    , ByVal row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow _
                                    , ByRef shiwakeToCreateData As ZaiFw2ShwaikeListInputControlShiwakeToCreateData _
                                    , ByVal isMenzeiShiire As Boolean _
                                    ) As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow
        Dim shiwakeRow As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow
        ' The new row has the table's schema but is not yet in the table, so the caller must add
        ' it.
        shiwakeRow = ds.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow

        '  自動仕訳伝票から引き継ぐデータ

        shiwakeRow.JimushoID = UserContext.JimushoID
        shiwakeRow.NaibuID = UserContext.Komonsaki.NaibuID
        ' The serial number comes from the caller. Fusen and extension rows built for the same
        ' entry take the same number, which links them to this row.
        shiwakeRow.SerialNumber = serialNumber
        shiwakeRow.NDeleteKbn = row.NDeleteKbn
        shiwakeRow.NKessanKbn = row.NKessanKbn
        shiwakeRow.NNaibuTorihikiKbn = row.NNaibuTorihikiKbn

        ' Same period test as GetDenpyoNumber: a voucher date after ToJigyoNendo counts toward the
        ' next period. This counter is incremented before use and, unlike the voucher number,
        ' never wraps.
        If row.DenpyoDate > UserContext.Komonsaki.ToJigyoNendo Then
            '翌期
            shiwakeToCreateData.KibetsuMaxInputNumberData.Yokki += 1
            shiwakeRow.InputSortNumber = shiwakeToCreateData.KibetsuMaxInputNumberData.Yokki
        Else
            '当期
            shiwakeToCreateData.KibetsuMaxInputNumberData.Toki += 1
            shiwakeRow.InputSortNumber = shiwakeToCreateData.KibetsuMaxInputNumberData.Toki
        End If
        ' The voucher number is taken from the list row, not from GetDenpyoNumber, so it must
        ' already be set on the row.
        shiwakeRow.NDenpyoNumber = row.NDenpyoNumber
        shiwakeRow.NDenpyoDate = row.NDenpyoDate

        shiwakeRow.NKariKamokuNaibuID = row.NKariKamokuNaibuID
        shiwakeRow.NKariHojoNaibuID = row.NKariHojoNaibuID
        shiwakeRow.NKariBumonNaibuID = row.NKariBumonNaibuID
        shiwakeRow.NKariInputKbn = row.NKariInputKbn
        shiwakeRow.NKariZeiritsuKbn = row.NKariZeiritsuKbn
        shiwakeRow.NKariKazeiKbn = row.NKariKazeiKbn
        shiwakeRow.NKariSeikyuKbn = row.NKariSeikyuKbn

        shiwakeRow.NKashiKamokuNaibuID = row.NKashiKamokuNaibuID
        shiwakeRow.NKashiHojoNaibuID = row.NKashiHojoNaibuID
        shiwakeRow.NKashiBumonNaibuID = row.NKashiBumonNaibuID
        shiwakeRow.NKashiInputKbn = row.NKashiInputKbn
        shiwakeRow.NKashiZeiritsuKbn = row.NKashiZeiritsuKbn
        shiwakeRow.NKashiKazeiKbn = row.NKashiKazeiKbn
        shiwakeRow.NKashiSeikyuKbn = row.NKashiSeikyuKbn

        shiwakeRow.NKingaku = row.NKingaku
        shiwakeRow.NTekiyo = row.NTekiyo
        ' An empty special name is stored as DBNull, so the column is null rather than an empty
        ' string. Other values pass through unchanged.
        shiwakeRow.NTokureiName = If(String.Empty.Equals(row.NTokureiName), DBNull.Value, row.NTokureiName)

        ' The omit flag comes from the first basic-info row, so it is the same for every entry,
        ' whatever the list row holds.
        shiwakeRow.IsZeigakuDenpyoOmit = BasicInfoData.M_ZaiBasicInfo(0).ZeinukiOmitZeiShiwakeKbn
        shiwakeRow.IsZeigakuOverWrite = row.IsZeigakuOverWrite

        ' 手入力で課税区分が不課税の場合、消費税を0にする
        If shiwakeRow.IsZeigakuOverWrite = False AndAlso shiwakeRow.IsZeigakuDenpyoOmit Then
            ' All of these must hold: the tax was not overwritten, the omit flag is set, at least
            ' one side has input kind "1", the amount is nonzero, the list row's tax is 0, and
            ' neither side's taxation kind is in KazeiKbnKamotsuList. Example: Kingaku 1000,
            ' Shohizeigaku 0, debit input "1" and taxation kinds outside the list, so the row is
            ' marked as overwritten.
            If shiwakeRow.KariInputKbn = "1" OrElse shiwakeRow.KashiInputKbn = "1" Then
                If shiwakeRow.Kingaku <> 0 AndAlso row.Shohizeigaku = 0 _
                   AndAlso Not KazeiKbnKamotsuList.Contains(shiwakeRow.KariKazeiKbn) _
                   AndAlso Not KazeiKbnKamotsuList.Contains(shiwakeRow.KashiKazeiKbn) Then
                    shiwakeRow.IsZeigakuOverWrite = True
                End If
            End If
        End If
        shiwakeRow.NKakuninMarkNaibuID = row.NKakuninMarkNaibuID

        shiwakeRow.InputStyleKbn = "0"

        shiwakeRow.ModeKbn = "0"

        shiwakeRow.LastUpdateUserID = UserContext.User.UserID
        ' The timestamp is the local clock at row build time, not save time.
        shiwakeRow.LastUpdateTime = Now
        Return shiwakeRow

    End Function
#End Region

#Region " 仕訳履歴データ(1レコード)の作成 "
    ''' <summary>
    '''     仕訳履歴データ(1レコード)の作成
    ''' </summary>
    ''' <param name="shiwakeRow">仕訳明細データ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function MakeInsertHistory( _
                                    ByVal ds As ZaiHistoryData _
                                    , ByVal shiwakeRow As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow _
                                    , ByVal isOverWrite As Boolean _
                                    ) As ZaiHistoryData.M_ZaiHistoryRow
        Dim result As ZaiHistoryData.M_ZaiHistoryRow
        ' This row is also detached from its table; the caller adds it.
        result = ds.M_ZaiHistory.NewM_ZaiHistoryRow

        result.JimushoID = UserContext.JimushoID
        result.NaibuID = UserContext.Komonsaki.NaibuID
        result.SerialNumber = shiwakeRow.SerialNumber
        ' Each history row built here is the first entry for its serial number, so Renban is fixed
        ' at 1.
        result.Renban = 1
        ' Deletion is checked first, so a deleted row is recorded as a delete even when
        ' isOverWrite is True.
        If shiwakeRow.DeleteKbn Then
            ' 削除処理
            result.ActionKbn = "2"
        ElseIf isOverWrite Then
            ' 上書き処理
            result.ActionKbn = "1"
        Else
            ' 新規登録処理
            result.ActionKbn = "0"
        End If
        result.UserID = UserContext.User.UserID
        result.TimeStampDate = DateTime.Now

        ' The function kind is fixed at "03" for every history row from this control.
        result.NActionKinoKbn = "03"

        result.NDeleteKbn = shiwakeRow.NDeleteKbn
        result.NKessanKbn = shiwakeRow.NKessanKbn
        result.NDenpyoNumber = shiwakeRow.NDenpyoNumber
        result.NDenpyoDate = shiwakeRow.NDenpyoDate

        result.NKariKamokuNaibuID = shiwakeRow.NKariKamokuNaibuID
        result.NKariHojoNaibuID = shiwakeRow.NKariHojoNaibuID
        result.NKariBumonNaibuID = shiwakeRow.NKariBumonNaibuID
        ' The amount, occurrence and tax fields are copied as they are on shiwakeRow at this
        ' moment. If SetShohizeigaku has not run yet, they hold whatever the new row had by
        ' default.
        result.NKariKingaku = shiwakeRow.NKariKingaku
        result.NKariHasseigaku = shiwakeRow.NKariHasseigaku
        result.NKariKariUkeShohizei = shiwakeRow.NKariKariUkeShohizei
        result.NKariKariBaraiShohizei = shiwakeRow.NKariKariBaraiShohizei
        result.NKariInputKbn = shiwakeRow.NKariInputKbn
        result.NKariZeiritsuKbn = shiwakeRow.NKariZeiritsuKbn
        result.NKariKazeiKbn = shiwakeRow.NKariKazeiKbn
        result.NKariSeikyuKbn = shiwakeRow.NKariSeikyuKbn

        result.NKashiKamokuNaibuID = shiwakeRow.NKashiKamokuNaibuID
        result.NKashiHojoNaibuID = shiwakeRow.NKashiHojoNaibuID
        result.NKashiBumonNaibuID = shiwakeRow.NKashiBumonNaibuID
        result.NKashiKingaku = shiwakeRow.NKashiKingaku
        result.NKashiHasseigaku = shiwakeRow.NKashiHasseigaku
        result.NKashiKariUkeShohizei = shiwakeRow.NKashiKariUkeShohizei
        result.NKashiKariBaraiShohizei = shiwakeRow.NKashiKariBaraiShohizei
        result.NKashiInputKbn = shiwakeRow.NKashiInputKbn
        result.NKashiZeiritsuKbn = shiwakeRow.NKashiZeiritsuKbn
        result.NKashiKazeiKbn = shiwakeRow.NKashiKazeiKbn
        result.NKashiSeikyuKbn = shiwakeRow.NKashiSeikyuKbn

        result.NKingaku = shiwakeRow.NKingaku
        result.NTekiyo = shiwakeRow.NTekiyo
        result.LastUpdateUserID = UserContext.User.UserID
        result.LastUpdateTime = Now
        result.NTokureiName = shiwakeRow.NTokureiName
        result.NIsZeigakuOverWrite = shiwakeRow.NIsZeigakuOverWrite
        result.NIsZeigakuDenpyoOmit = shiwakeRow.NIsZeigakuDenpyoOmit

        Return result
    End Function
#End Region

#Region " 付箋データ(1レコード)の作成 "
    ''' <summary>
    '''     付箋データ(1レコード)の作成
    ''' </summary>
    ''' <param name="ds"></param>
    ''' <param name="serialNumber">仕訳明細データシリアル番号</param>
    ''' <param name="row">一覧画面</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function MakeInsertFusen( _
                                    ByVal ds As ZaiFusenData _
                                    , ByVal serialNumber As Integer _
                                    , ByVal row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow _
                                    ) As ZaiFusenData.M_ZaiFusenRow
        Dim result As ZaiFusenData.M_ZaiFusenRow
        ' Detached new row; the caller adds it to M_ZaiFusen.
        result = ds.M_ZaiFusen.NewM_ZaiFusenRow

        result.JimushoID = UserContext.JimushoID
        result.NaibuID = UserContext.Komonsaki.NaibuID
        result.SerialNumber = serialNumber
        result.FusenTitle = row.FusenTitle
        result.FusenText = row.FusenText
        ' CInt throws if the color kind cannot be converted to a number, so the list row must hold
        ' a numeric value here.
        result.FusenColorKbn = CInt(row.FusenColorKbn)
        result.LastUpdateUserID = UserContext.User.UserID
        result.LastUpdateTime = Now

        Return result

    End Function
#End Region


#Region " 仕訳明細拡張データ(1レコード)の作成 "
    ''' <summary>
    '''     仕訳明細拡張データ(1レコード)の作成
    ''' </summary>
    ''' <param name="ds"></param>
    ''' <param name="serialNumber">仕訳明細データシリアル番号</param>
    ''' <param name="row">一覧画面</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function MakeInsertShiwakeEx( _
                                    ByVal ds As ZaiShiwakeDenpyoExtensionData _
                                    , ByVal serialNumber As Integer _
                                    , ByVal row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow _
                                    , ByVal isUnSetPosition As Boolean _
                                    , ByVal imageKey As String _
                                    , ByVal imageHash As Byte() _
                                    ) As ZaiShiwakeDenpyoExtensionData.M_ZaiShiwakeDenpyoExtensionRow
        Dim result As ZaiShiwakeDenpyoExtensionData.M_ZaiShiwakeDenpyoExtensionRow
        ' The mode decides which link key is set and which key is nulled. Import modes set one of
        ' the receipt or bank keys and null the other, while the upload-like modes null both.
        result = ds.M_ZaiShiwakeDenpyoExtension.NewM_ZaiShiwakeDenpyoExtensionRow

        result.JimushoID = UserContext.JimushoID
        result.NaibuID = UserContext.Komonsaki.NaibuID
        result.SerialNumber = serialNumber

        If m_Mode = ModeType.ZaimImportMode Then
            '' 財務インポートの情報を接続する
            result.SetReceiptMeisaiKeyNull()
            ' In finance import mode the row's UniqueKey is stored in the bank detail key column,
            ' and the position is fixed at the ZaimFile type, Y = 1.
            result.BankMeisaiKey = row.UniqueKey
            result.SetImageTypeNull()
            result.SetImageKeyNull()
            ' 貼り付け位置情報
            result.AnalysisPositionX = AnalysisPositionXType.ZaimFile
            result.AnalysisPositionY = 1
            result.SetAnalysisPositionWidthNull()
            result.SetAnalysisPositionHeightNull()
            result.SetAnalysisPositionsNull()
        ElseIf m_Mode = ModeType.BankFileImportMode Then
            ' 入出金に接続するキーの設定
            result.SetReceiptMeisaiKeyNull()
            ' Bank file import links through DuplicateCheckData, not UniqueKey, and also uses a
            ' fixed Y of 1.
            result.BankMeisaiKey = row.DuplicateCheckData
            result.SetImageTypeNull()
            result.SetImageKeyNull()
            ' 貼り付け位置情報
            result.AnalysisPositionX = AnalysisPositionXType.Bank
            result.AnalysisPositionY = 1
            result.SetAnalysisPositionWidthNull()
            result.SetAnalysisPositionHeightNull()
            result.SetAnalysisPositionsNull()
        ElseIf m_Mode = ModeType.ReceiptImportMode Then
            '' 領収書インポートの場合
            ' 領収書に接続するハッシュキーの設定
            result.ReceiptMeisaiKey = imageHash
            result.SetBankMeisaiKeyNull()
            result.ImageType = row.ImageType
            ' When imageKey is Nothing, ImageKey is not assigned here, so it keeps the new row's
            ' default.
            If imageKey IsNot Nothing Then
                result.ImageKey = imageKey
            End If
            ' 貼り付け位置情報
            result.AnalysisPositionX = AnalysisPositionXType.Receipt
            ' For receipts and uploads, Y carries the image page number instead of the fixed 1
            ' used by the import modes.
            result.AnalysisPositionY = row.ImagePageNo
            result.SetAnalysisPositionWidthNull()
            result.SetAnalysisPositionHeightNull()
            ' isUnSetPosition nulls the stored positions; otherwise the list row's positions are
            ' copied, and they may themselves be null.
            If isUnSetPosition Then
                '位置情報をクリア
                result.SetAnalysisPositionsNull()
            Else
                '位置情報を設定
                result.NAnalysisPositions = row.NAnalysisPosition
            End If
        Else
            '' アップロード、一発仕訳、スマート請求書入力の場合の処理
            ' 領収書に接続するハッシュキーは設定しない
            result.SetReceiptMeisaiKeyNull()
            ' 入出金と接続するキーは設定しない
            result.SetBankMeisaiKeyNull()
            ' BillOne takes the image key from the row's Path and ignores the imageKey argument.
            If m_Mode = ModeType.BillOneMode Then
                result.ImageKey = row.Path
            Else
                If m_Mode = ModeType.SmartSeikyuKanriMode Then
                    ' For this mode a missing or blank key is replaced by five underscores, and
                    ' the GoTo skips the assignment below so the placeholder is kept. Example:
                    ' imageKey "  " becomes "_____".
                    If imageKey Is Nothing OrElse imageKey.Trim() = String.Empty Then
                        result.ImageKey = StrDup(5, "_")
                        GoTo continue_execute
                    End If
                End If
                ' Upload and other modes store imageKey as given, including Nothing.
                result.ImageKey = imageKey
            End If
continue_execute:

            ' 貼り付け位置情報
            If m_Mode = ModeType.BillOneMode Then
                ' Only BillOne and the smart invoice mode get their own X types; every other mode
                ' that reaches this Else branch is recorded as Upload.
                result.AnalysisPositionX = AnalysisPositionXType.BillOnePageData
            ElseIf m_Mode = ModeType.SmartSeikyuKanriMode Then
                result.AnalysisPositionX = AnalysisPositionXType.SmartSeikyuKanriData
            Else
                result.AnalysisPositionX = AnalysisPositionXType.Upload
            End If

            result.AnalysisPositionY = row.ImagePageNo
            result.ReceiptKamokuInferenceData = row.ReceiptKamokuInferenceData
            ' 貼り付け幅・高さ情報
            result.SetAnalysisPositionWidthNull()
            result.SetAnalysisPositionHeightNull()
            If isUnSetPosition Then
                '位置情報をクリア
                result.SetAnalysisPositionsNull()
            Else
                '位置情報を設定
                result.NAnalysisPositions = row.NAnalysisPosition
            End If
        End If
        ' 更新者情報

        result.LastUpdateUserID = UserContext.User.UserID
        ' The fields below are set for every mode, after the mode-specific block.
        result.LastUpdateTime = Now

        ' 適格請求情報
        result.NInvoiceNumber = row.NInvoiceNumber

        ' 出力仮勘定科目
        result.NReceiptKamokuInferenceData = row.NReceiptKamokuInferenceData

        ' The telephone number uses the nullable N property, so a null on the list row stays null.
        result.NTelephoneNumber = row.NTelephoneNumber

        Return result

    End Function
#End Region

#Region " 消費税額を設定 "
    ''' <summary>
    '''     消費税額を設定
    ''' </summary>
    ''' <param name="shiwakeRow">仕訳明細データ</param>
    ''' <param name="baseRow">仕訳一覧行データ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SetShohizeigaku( _
                        ByRef shiwakeRow As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow _
                        , ByVal baseRow As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow _
                        , ByVal isMenzeiShiire As Boolean _
                        ) As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow

        ' The tax fields are not computed here. They are copied from the first journal row that
        ' CallZeigakuShiwakeBunri returns, so that result must hold at least one row.
        Dim shohizeiShiwakeBunriOutputData As ZaiFw2ZeigakuShiwakeBunriOutputData

        '自動仕訳伝票をもとに消費税計算を行う
        shohizeiShiwakeBunriOutputData = CallZeigakuShiwakeBunri(shiwakeRow, baseRow)

        With shohizeiShiwakeBunriOutputData
            Dim setShiwake As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow

            '消費税計算の結果得られ値を仕訳の消費税用項目に設定する
            setShiwake = .CShiwakeDs.M_ZaiShiwakeDenpyo(0)

            ' 借方　発生額 
            shiwakeRow.SetKariKingakuNull()
            ' Each side's amount is cleared to null, and the occurrence amount and both tax fields
            ' are taken from the calculated row.
            shiwakeRow.NKariHasseigaku = setShiwake.NKariHasseigaku
            shiwakeRow.NKariKariUkeShohizei = setShiwake.NKariKariUkeShohizei
            shiwakeRow.NKariKariBaraiShohizei = setShiwake.NKariKariBaraiShohizei

            ' 貸方　発生額 
            shiwakeRow.SetKashiKingakuNull()
            ' The credit side gets the same handling: amount nulled, occurrence and tax values
            ' copied.
            shiwakeRow.NKashiHasseigaku = setShiwake.NKashiHasseigaku
            shiwakeRow.NKashiKariUkeShohizei = setShiwake.NKashiKariUkeShohizei
            shiwakeRow.NKashiKariBaraiShohizei = setShiwake.NKashiKariBaraiShohizei

            ' 入力区分が「手入力区分」の時
            If shiwakeRow.KariInputKbn = "1" OrElse shiwakeRow.KashiInputKbn = "1" Then

                ' 免税仕入
                If isMenzeiShiire Then
                    '取引金額
                    shiwakeRow.Kingaku = setShiwake.Kingaku
                End If

            End If
            setShiwake = Nothing

        End With

        ' shiwakeRow is changed in place and also returned, so callers may use either.
        Return shiwakeRow

    End Function
#End Region


#End Region

End Class
