' Shared helpers for the screens that import data for the journal list. One pair of methods reads
' status codes from the Smart Input server and shows a user message, returning True whenever
' processing should stop. Another pair turns a span of slip dates into a range of month numbers
' from the month master and passes that range to ZaiFwCommonLogicGW. The remaining methods change
' a journal row in place: SetTokureiName picks a TokureiName from account and sub-account masters,
' IsPublicTransport classifies a receipt with keyword lists, and SetMappinfShohizeiData copies
' mapped tax codes onto the Kari or Kashi side and then normalises them.
Option Strict On

Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data


Public Class ZaiFtUiUtil

    ''' <summary>
    ''' IsPublicTransport returns False unless receiptYoso equals this exact code, so no keyword
    ''' test runs for any other prediction.
    ''' </summary>
    Private Const publicTransport_YosoRyohi As String = "31112200031000"

    ''' <summary>
    ''' Full-width keywords that mark a public transport operator. IsPublicTransport checks them
    ''' against both the trade name and the contents, after converting each to full-width with
    ''' spaces removed.
    ''' </summary>
    Private Shared publicTransport_whiteList() As String = New String() {
            "旅客鉄道", "電気軌道", "ＪＲ", "電鉄", "モノレール", "メトロ", "ロープウェイ", "ケーブルカー", _
            "つくばエクスプレス", "成田エクスプレス", _
            "フェリー", "汽船", "渡船", "旅客船", "郵船", _
            "交通局", "市営バス", "県営バス", "都営バス", "路線バス", "コミュニティバス", "空港連絡バス", "空港リムジンバス"}

    ''' <summary>
    ''' Contents-only keywords checked after both general whitelist passes. A match here is enough
    ''' to return True even when the trade name matched nothing.
    ''' </summary>
    Private Shared publicTransport_whiteListForContents() As String = New String() {
            "乗車券", "乗船券"}

    ''' <summary>
    ''' Applied only when the normalised trade name contains 鉄道. Any hit returns False before any
    ''' whitelist is consulted.
    ''' </summary>
    Private Shared publicTransport_blackListForTrain() As String = New String() {
            "建設", "工業", "工務店", "設計", "工事", "土木", "運輸", "設備", "保線"}

    ''' <summary>
    ''' Applied only when the trade name contains バス. It shares 運輸 with the train list, and any hit
    ''' returns False before the whitelists run.
    ''' </summary>
    Private Shared publicTransport_blackListForBus() As String = New String() {
            "観光", "旅行", "トラベル", "ツーリスト", "ツーリズム", "ツアー", "貸切", "チャーター", "送迎", "物流", "運送", "運輸"}

    ''' <summary>
    ''' Checked first against the contents. A hit rejects the receipt whatever the trade name says.
    ''' </summary>
    Private Shared publicTransport_blackListForContents() As String = New String() {
            "タクシー"}

    ''' <summary>
    ''' Chooses which connection code (90 for Receipt, 91 for Bank) and which contract flag the
    ''' ZaiFwFintechInfoResultModel overload of CheckReturnCode tests.
    ''' </summary>
    Public Enum CheckType
        Receipt
        Bank
    End Enum
    ''' <summary>
    ''' インフォから返されるCode,Messageを判定して適切なエラーメッセージをユーザーに表示するユーティリティ関数
    ''' </summary>
    ''' <param name="usercontext">ユーザコンテキスト</param>
    ''' <param name="returnCode">エラーNo</param>
    ''' <param name="returnMessage">エラーメッセージ</param>
    ''' <returns>True:エラーあり  False:エラーなし</returns>
    Public Shared Function CheckReturnCode(ByVal usercontext As UserContextData, _
                                           ByVal returnCode As String, _
                                           ByVal returnMessage As String) As Boolean
        ' "00" is the only code that counts as success. Every other value, including an empty
        ' string, leads to a message and a True result.
        If returnCode = "00" Then
            Return False
        End If

        Dim message As String = String.Empty

        Select Case returnCode
            Case "10"
                ' Code 10 has two messages, chosen by whether GetKigyoID returns an empty string
                ' for this user context.
                If New ZaiFwFintechUILogic().GetKigyoID(usercontext) = String.Empty Then
                    message = "Zai_Err_BankNotGetDataRenkeiSettei"
                Else
                    message = "Zai_Err_BankNotGetData"
                End If
            Case "11"
                message = "Zai_Err_BankUseDisallowed"
            Case "12"
                message = "Zai_Err_BankOfficeNotAvailable"
            Case "13"
                message = "Zai_Err_BankAuthenticationFailure"
        End Select

        ' Codes without a mapped message key fall through to a raw error that includes the code
        ' and the server text. For example, code "20" with message "x" shows "...(20)", a line
        ' break, then "x".
        If message = String.Empty Then
            UIUtil.ShowErrorMessage(String.Format("スマート・インプット処理用サーバからデータ取得時に例外が発生しました。({1}){0}{2}", vbCrLf, returnCode, returnMessage))
        Else
            UIUtil.ShowMessage(usercontext, message)
        End If

        Return True
    End Function
    ''' <summary>
    ''' インフォから返されるCode,Messageを判定して適切なエラーメッセージをユーザーに表示するユーティリティ関数
    ''' </summary>
    ''' <param name="usercontext">ユーザコンテキスト</param>
    ''' <param name="checkType">エラーチェックタイプ(0:スマートインプット連携契約のみのチェック、1:連携契約の他銀行紐付け有のチェック)</param>
    ''' <param name="resultData">インフォから取得したインフォのエラーコード等とスマートインプット契約フラグのレコード</param>
    ''' <returns>True:エラーあり  False;エラーなし</returns>
    Public Shared Function CheckReturnCode(ByVal usercontext As UserContextData, _
                                           ByVal checkType As CheckType, _
                                           ByVal resultData As ZaiFwFintechInfoResultModel) As Boolean
        'インフォが接続エラーならエラーメッセージを表示する
        If resultData.ReturnCode = "99" _
            OrElse ((checkType = CheckType.Receipt AndAlso resultData.ReturnCode = "90") OrElse _
            (checkType = CheckType.Bank AndAlso resultData.ReturnCode = "91")) Then
            ' The server message is appended on a new line only if it is non-blank after Trim.
            ' Otherwise only the fixed sentence is shown.
            UIUtil.ShowErrorMessage(String.Format("スマート・インプット処理用サーバに接続できませんでした。{0}", If(resultData.ReturnMessage.Trim = "", "", vbCrLf & resultData.ReturnMessage)))
            Return True
        End If

        '連携契約されてないならエラーメッセージを表示する
        If (checkType = CheckType.Receipt AndAlso Not resultData.ReceiptContract) OrElse _
            (checkType = CheckType.Bank AndAlso Not resultData.BankContract) Then

            ' Reached only when the connection check passed. The contract flag is tested for the
            ' side named by checkType, so a Bank check ignores ReceiptContract and a Receipt check
            ' ignores BankContract.
            UIUtil.ShowMessage(usercontext, "ZaiErr_FintechNoLicense")
            Return True
        End If

        'エラーなし
        Return False

    End Function

    ''' <summary>
    ''' インポートデータから月次コンボにセットすべき月次区分を算出してセットする
    ''' </summary>
    ''' <param name="usercontext">ユーザーコンテキスト</param>
    ''' <param name="shiwakeData">仕訳データセット</param>
    ''' <param name="yokkiToDate">翌期期間TO日付</param>
    ''' <param name="tsukisuData">月数マスタ</param>
    ''' <returns>変更された月次区分のあった行数</returns>
    Public Shared Function SetGetsujiSelecterLock(usercontext As UserContextData, shiwakeData As CZaiShiwakeListInputControlUseData, yokkiToDate As Date, tsukisuData As CZaiTsukisuData) As Integer

        ' Only rows with ImportFlg set count toward the range. If none are set, Min and Max on the
        ' empty sequence throw InvalidOperationException.
        Dim current As Date = (From x As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow _
                           In shiwakeData.C_ZaiShiwakeListInputControlUse _
                               Where x.ImportFlg _
                                   Select x.DenpyoDate).Min()

        Dim current2 As Date = (From x As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow _
                           In shiwakeData.C_ZaiShiwakeListInputControlUse _
                               Where x.ImportFlg _
                                   Select x.DenpyoDate).Max()

        ' Clamping to the fiscal start and to yokkiToDate is done by the date overload, so this
        ' overload passes the raw min and max slip dates.
        Return SetGetsujiSelecterLock(usercontext, current, current2, yokkiToDate, tsukisuData)

    End Function

    ''' <summary>
    ''' 指定日付から月数を取得しそこから月次セレクターをロック解除する
    ''' </summary>
    ''' <param name="usercontext">ユーザーコンテキスト</param>
    ''' <param name="fromDate">変更開始日付</param>
    ''' <param name="toDate">変更終了日付</param>
    ''' <param name="yokkiToDate">翌期期間TO日付</param>
    ''' <param name="tsukisuData">月数マスタ</param>
    ''' <returns>変更された月次区分のあった行数</returns>
    Public Shared Function SetGetsujiSelecterLock(usercontext As UserContextData, fromDate As Date, toDate As Date, yokkiToDate As Date, tsukisuData As CZaiTsukisuData) As Integer

        ' The range is clamped to start no earlier than the client's FromJigyoNendo and to end no
        ' later than yokkiToDate. Dates outside those bounds never widen the month list.
        If fromDate < CDate(usercontext.Komonsaki.FromJigyoNendo) Then
            fromDate = CDate(usercontext.Komonsaki.FromJigyoNendo)
        End If
        If toDate > yokkiToDate Then
            toDate = yokkiToDate
        End If

        Dim tsukisuList As New List(Of Integer)
        ' GetTsukisu returns -1 when no master row covers a date, and that -1 flows into the loop
        ' bounds unchanged. If fromTsukisu ends up greater than toTsukisu, the loop adds nothing
        ' and an empty list is sent.
        Dim fromTsukisu As Integer = GetTsukisu(fromDate, tsukisuData)
        Dim toTsukisu As Integer = GetTsukisu(toDate, tsukisuData)

        ' Builds every month number between the two ends, inclusive. For example, 3 to 5 yields 3,
        ' 4 and 5.
        For i As Integer = fromTsukisu To toTsukisu
            tsukisuList.Add(i)
        Next

        Dim logicGW As New ZaiFwCommonLogicGW
        ' The gateway's return value is passed straight back to the caller as the result.
        Return logicGW.UpdateGetsujiSelecterData(usercontext, tsukisuList)
    End Function

    ''' <summary>
    ''' 日付から月数を取得する
    ''' </summary>
    ''' <param name="targetDate">日付</param>
    ''' <param name="tsukisuData">月数マスタデータ</param>
    ''' <returns>月数</returns>
    Private Shared Function GetTsukisu(targetDate As Date, tsukisuData As CZaiTsukisuData) As Integer
        ' -1 is the result when no row's KikanFrom to KikanTo span, both ends inclusive, contains
        ' targetDate.
        Dim ret As Integer = -1
        For Each row As CZaiTsukisuData.C_ZaiTsukisuRow In tsukisuData.C_ZaiTsukisu
            If row.KikanFrom <= targetDate AndAlso row.KikanTo >= targetDate Then
                ' Rows whose KiKbn is 0 are shifted up by 13, so Tsukisu 3 gives 16 there and 3
                ' for any other KiKbn. The first matching row wins because of Exit For.
                ret = row.Tsukisu + If(row.KiKbn = 0, 13, 0)
                Exit For
            End If
        Next
        Return ret
    End Function


    ''' <summary>
    ''' 特例称を算出してセットする
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="row">対象仕訳行レコード</param>
    ''' <param name="kamokuData">勘定科目マスタデータセット</param>
    ''' <param name="hojoData">補助科目マスタデータセット</param>
    ''' <param name="seikyuData">請求区分を選択するためのインフォに問い合わせた結果</param>
    ''' <returns>特例名をセットした行データ</returns>
    Public Shared Function SetTokureiName(userContext As UserContextData, row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow, kamokuData As ZaiKanjoKamokuData, hojoData As ZaiHojoKamokuData, seikyuData As ReadOnlyCollection(Of ZaiFwSeikyuKbnData)) As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow
        ' Unknown Kari or Kashi SeikyuKbn values are replaced by an empty ZaiFwSeikyuKbnData. The
        ' ControlKbn tests below then run without a null check.
        Dim kariSeikyuData As ZaiFwSeikyuKbnData = seikyuData.FirstOrDefault(Function(x) x.SeikyuKbn = row.KariSeikyuKbn)
        If kariSeikyuData Is Nothing Then
            kariSeikyuData = New ZaiFwSeikyuKbnData
        End If
        Dim kashiSeikyuData As ZaiFwSeikyuKbnData = seikyuData.FirstOrDefault(Function(x) x.SeikyuKbn = row.KashiSeikyuKbn)
        If kashiSeikyuData Is Nothing Then
            kashiSeikyuData = New ZaiFwSeikyuKbnData
        End If
        Dim setSeikyuKbn As String = String.Empty
        If kariSeikyuData.ControlKbn = "1" Then
            setSeikyuKbn = kariSeikyuData.SeikyuKbn
        End If
        ' The Kashi side is tested second, so when both sides have ControlKbn "1" the Kashi
        ' SeikyuKbn is the one used.
        If kashiSeikyuData.ControlKbn = "1" Then
            setSeikyuKbn = kashiSeikyuData.SeikyuKbn
        End If
        If setSeikyuKbn <> String.Empty Then
            ' Account rows are looked up by office, client NaibuID and each side's KamokuNaibuID.
            ' A missing row comes back as Nothing and is skipped.
            Dim kariJimushoNaibuIDKamokuNaibuID As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = kamokuData.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(userContext.JimushoID, userContext.Komonsaki.NaibuID, row.KariKamokuNaibuID)
            Dim kashiJimushoNaibuIDKamokuNaibuID As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = kamokuData.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(userContext.JimushoID, userContext.Komonsaki.NaibuID, row.KashiKamokuNaibuID)
            ' Kari is preferred over Kashi within each master. If neither side's SeikyuKbn equals
            ' setSeikyuKbn, TokureiName keeps its existing value.
            If kariJimushoNaibuIDKamokuNaibuID IsNot Nothing AndAlso kariJimushoNaibuIDKamokuNaibuID.SeikyuKbn = setSeikyuKbn Then
                row.TokureiName = kariJimushoNaibuIDKamokuNaibuID.TokureiName
            ElseIf kashiJimushoNaibuIDKamokuNaibuID IsNot Nothing AndAlso kashiJimushoNaibuIDKamokuNaibuID.SeikyuKbn = setSeikyuKbn Then
                row.TokureiName = kashiJimushoNaibuIDKamokuNaibuID.TokureiName
            End If
            ' The sub-account check runs after the account check, so a matching sub-account
            ' overwrites any TokureiName just taken from the account master.
            Dim kariHojoRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = hojoData.M_ZaiHojoKamoku.FindByJimushoIDNaibuIDKamokuNaibuIDHojoNaibuID(userContext.JimushoID, userContext.Komonsaki.NaibuID, row.KariKamokuNaibuID, row.KariHojoNaibuID)
            Dim kashiHojoRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = hojoData.M_ZaiHojoKamoku.FindByJimushoIDNaibuIDKamokuNaibuIDHojoNaibuID(userContext.JimushoID, userContext.Komonsaki.NaibuID, row.KashiKamokuNaibuID, row.KashiHojoNaibuID)
            If kariHojoRow IsNot Nothing AndAlso kariHojoRow.SeikyuKbn = setSeikyuKbn Then
                row.TokureiName = kariHojoRow.TokureiName
            ElseIf kashiHojoRow IsNot Nothing AndAlso kashiHojoRow.SeikyuKbn = setSeikyuKbn Then
                row.TokureiName = kashiHojoRow.TokureiName
            End If
        End If

        ' The same row instance is changed in place and returned, so callers can use either the
        ' argument or the result.
        Return row
    End Function

    ''' <summary>
    ''' 対象の取引名、内容、仕訳予測による判断処理
    ''' </summary>
    ''' <param name="tradeName">取引名</param>
    ''' <param name="contents">内容</param>
    ''' <param name="receiptYoso">仕訳予測</param>
    ''' <param name="zeikomiKingaku">税込支出窓口金額</param>
    ''' <returns>成否結果</returns>
    Public Shared Function IsPublicTransport(tradeName As String, contents As String, receiptYoso As String, zeikomiKingaku As Decimal) As Boolean

        ' Amounts of 30000 or more are rejected outright. For example, 29999 goes on to the
        ' keyword tests and 30000 does not.
        If zeikomiKingaku >= 30000 Then
            Return False
        End If

        If receiptYoso <> publicTransport_YosoRyohi Then
            Return False
        End If

        ' StrConv Wide turns narrow letters and kana into full-width so they match the full-width
        ' lists, for example JR becomes ＪＲ. Full-width spaces are then folded to ASCII and all
        ' spaces removed, so spaced names still match.
        Dim judgeText As String = StrConv(tradeName, VbStrConv.Wide)
        judgeText = judgeText.Replace("　", " ").Replace(" ", String.Empty)

        Dim judgeContent As String = StrConv(contents, VbStrConv.Wide)
        judgeContent = judgeContent.Replace("　", " ").Replace(" ", String.Empty)

        '内容がブラックリストにヒットしたならFalse
        For Each strBlack As String In publicTransport_blackListForContents
            If judgeContent.Contains(strBlack) Then
                Return False
            End If
        Next

        ' Set by either the rail or the bus keyword. It lets a trade name that only contains 鉄道 or
        ' バス still return True after all whitelists miss.
        Dim isTrain As Boolean = False

        '鉄道に関するキーワードが取引名にあればホワイトリストの対象とする。
        '但し、ブラックリストに該当すればFalse
        If judgeText.Contains("鉄道") Then
            isTrain = True
            For Each strBlack As String In publicTransport_blackListForTrain
                If judgeText.Contains(strBlack) Then
                    Return False
                End If
            Next
        End If

        'バスに関するキーワードが取引名にあればホワイトリストの対象とする。
        '但し、ブラックリストに該当すればFalse
        If judgeText.Contains("バス") Then
            isTrain = True
            For Each strBlack As String In publicTransport_blackListForBus
                If judgeText.Contains(strBlack) Then
                    Return False
                End If
            Next
        End If

        '取引名がホワイトリストにヒットすればTrue
        For Each strWhite As String In publicTransport_whiteList
            If judgeText.Contains(strWhite) Then
                Return True
            End If
        Next

        '内容がホワイトリストにヒットすればTrue
        For Each strWhite As String In publicTransport_whiteList
            If judgeContent.Contains(strWhite) Then
                Return True
            End If
        Next

        '内容の乗車券及び乗船券が登録されていればTrue
        For Each strWhite As String In publicTransport_whiteListForContents
            If judgeContent.Contains(strWhite) Then
                Return True
            End If
        Next

        '鉄道またはバス関連の取引名であればTrue
        If isTrain Then
            Return True
        End If

        '上記のすべてに該当しないのであればFalse
        Return False
    End Function

    ''' <summary>
    ''' A Nothing mapping row becomes DBNull for every code and an empty TokureiName. The main
    ''' routine then copies no mapped codes, but it still normalises the row and may write that
    ''' empty TokureiName.
    ''' </summary>
    Public Shared Sub SetMappinfShohizeiData(usercontext As UserContextData, isKarikata As Boolean, mapRow As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow, ByRef row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow, fromKeikasochi As Date, toKeikasochi As Date, kazeiKbn As ZaiKazeiKbnData, seikyuData As ReadOnlyCollection(Of ZaiFwSeikyuKbnData), seikyuDataMaster As ReadOnlyCollection(Of ZaiFwSeikyuKbnData))
        SetMappinfShohizeiDataMain(usercontext, isKarikata, If(mapRow Is Nothing, DBNull.Value, mapRow.NInputKbn), If(mapRow Is Nothing, DBNull.Value, mapRow.NZeiritsuKbn), If(mapRow Is Nothing, DBNull.Value, mapRow.NKazeiKbn), If(mapRow Is Nothing, DBNull.Value, mapRow.NSeikyuKbn), If(mapRow Is Nothing, String.Empty, mapRow.TokureiName), row, fromKeikasochi, toKeikasochi, kazeiKbn, seikyuData, seikyuDataMaster)
    End Sub

    ''' <summary>
    ''' Same adapter as the mapping-row overload, but it reads the codes from a bank-file mapping
    ''' row.
    ''' </summary>
    Public Shared Sub SetMappinfShohizeiData(usercontext As UserContextData, isKarikata As Boolean, mapFileRow As ZaiFintechMappingBankFileData.M_ZaiFintechMappingBankFileRow, ByRef row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow, fromKeikasochi As Date, toKeikasochi As Date, kazeiKbn As ZaiKazeiKbnData, seikyuData As ReadOnlyCollection(Of ZaiFwSeikyuKbnData), seikyuDataMaster As ReadOnlyCollection(Of ZaiFwSeikyuKbnData))
        SetMappinfShohizeiDataMain(usercontext, isKarikata, If(mapFileRow Is Nothing, DBNull.Value, mapFileRow.NInputKbn), If(mapFileRow Is Nothing, DBNull.Value, mapFileRow.NZeiritsuKbn), If(mapFileRow Is Nothing, DBNull.Value, mapFileRow.NKazeiKbn), If(mapFileRow Is Nothing, DBNull.Value, mapFileRow.NSeikyuKbn), If(mapFileRow Is Nothing, String.Empty, mapFileRow.TokureiName), row, fromKeikasochi, toKeikasochi, kazeiKbn, seikyuData, seikyuDataMaster)
    End Sub

    ''' <summary>
    ''' Steps run in order, and each can end the method early. First, mapped values are copied onto
    ''' the N fields of the chosen side. Then a zero ZeiritsuKbn, or a tax code whose KazeiYukoKbn
    ''' is False, resets that side. Next the SeikyuKbn is resolved through seikyuData, falling back
    ''' to seikyuDataMaster. The slip date is then compared with the Keikasochi range. Finally
    ''' TokureiName is set when the resolved entry has ControlKbn "1".
    ''' </summary>
    Public Shared Sub SetMappinfShohizeiDataMain(usercontext As UserContextData, isKarikata As Boolean, mapInputKbn As Object, mapZeiritsuKbn As Object, mapKazeiKbn As Object, mapSeikyuKbn As Object, mapTokureiName As String, ByRef row As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow, fromKeikasochi As Date, toKeikasochi As Date, kazeiKbn As ZaiKazeiKbnData, seikyuData As ReadOnlyCollection(Of ZaiFwSeikyuKbnData), seikyuDataMaster As ReadOnlyCollection(Of ZaiFwSeikyuKbnData))

        If isKarikata Then
            ' DBNull means "no mapping for this item", so only mapped items overwrite the row.
            ' Unmapped items keep whatever the row already held.
            If mapInputKbn IsNot DBNull.Value Then
                row.NKariInputKbn = mapInputKbn
            End If
            If mapZeiritsuKbn IsNot DBNull.Value Then
                row.NKariZeiritsuKbn = mapZeiritsuKbn
            End If
            If mapKazeiKbn IsNot DBNull.Value Then
                row.NKariKazeiKbn = mapKazeiKbn
            End If
            If mapSeikyuKbn IsNot DBNull.Value Then
                row.NKariSeikyuKbn = mapSeikyuKbn
            End If
        Else
            If mapInputKbn IsNot DBNull.Value Then
                row.NKashiInputKbn = mapInputKbn
            End If
            If mapZeiritsuKbn IsNot DBNull.Value Then
                row.NKashiZeiritsuKbn = mapZeiritsuKbn
            End If
            If mapKazeiKbn IsNot DBNull.Value Then
                row.NKashiKazeiKbn = mapKazeiKbn
            End If
            If mapSeikyuKbn IsNot DBNull.Value Then
                row.NKashiSeikyuKbn = mapSeikyuKbn
            End If
        End If

        ' The tax code and SeikyuKbn used for all later lookups are read once here, after the
        ' mapping copy. Resets later in this method do not change these local copies.
        Dim sourceSeikyuKazeiKbn As Integer
        Dim setSeikyuKbn As String

        If isKarikata Then
            sourceSeikyuKazeiKbn = row.KariKazeiKbn
            setSeikyuKbn = row.KariSeikyuKbn
        Else
            sourceSeikyuKazeiKbn = row.KashiKazeiKbn
            setSeikyuKbn = row.KashiSeikyuKbn
        End If

        If isKarikata Then
            ' A ZeiritsuKbn of "0" resets InputKbn, ZeiritsuKbn and KazeiKbn to zero and SeikyuKbn
            ' to "2", then stops. No master lookup happens for that row.
            If row.KariZeiritsuKbn = "0" Then
                row.KariInputKbn = "0"
                row.KariZeiritsuKbn = "0"
                row.KariKazeiKbn = 0
                row.KariSeikyuKbn = "2"
                Return
            End If
        Else
            If row.KashiZeiritsuKbn = "0" Then
                row.KashiInputKbn = "0"
                row.KashiZeiritsuKbn = "0"
                row.KashiKazeiKbn = 0
                row.KashiSeikyuKbn = "2"
                Return
            End If
        End If

        '課税区分CheckBox
        Dim kariZeiritsu As ZaiKazeiKbnData.M_ZaiKazeiKbnRow = kazeiKbn.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(usercontext.JimushoID, usercontext.Komonsaki.NaibuID, sourceSeikyuKazeiKbn)
        If kariZeiritsu IsNot Nothing Then
            ' An invalid tax code resets InputKbn, ZeiritsuKbn and SeikyuKbn but leaves KazeiKbn
            ' as mapped, unlike the zero-ZeiritsuKbn branch.
            If kariZeiritsu.KazeiYukoKbn = False Then
                If isKarikata Then
                    row.KariInputKbn = "0"
                    row.KariZeiritsuKbn = "0"
                    row.KariSeikyuKbn = "2"
                    Return
                Else
                    row.KashiInputKbn = "0"
                    row.KashiZeiritsuKbn = "0"
                    row.KashiSeikyuKbn = "2"
                    Return
                End If
            End If

            ' If only SeikyuKbn is not valid for this tax code, SeikyuKbn is forced to "2" but
            ' processing continues. seikyuKubun2 below is still resolved from the setSeikyuKbn
            ' value read earlier.
            If kariZeiritsu.SeikyuYukoKbn = False Then
                If isKarikata Then
                    row.KariSeikyuKbn = "2"
                Else
                    row.KashiSeikyuKbn = "2"
                End If
            End If

        End If

        '請求区分チェック
        '※スクラッチ請求区分は、請求区分マスターで存在チェック。
        '※仕訳帳は、科目請求区分で存在チェック？？
        Dim seikyuKubun2 As ZaiFwSeikyuKbnData = seikyuData.FirstOrDefault(Function(x) x.SeikyuKbn = setSeikyuKbn)
        ' bkSeikyuKbn stays Nothing whenever seikyuData already contains setSeikyuKbn. The date
        ' checks further down rely on this to tell a direct hit from a master fallback.
        Dim bkSeikyuKbn As ZaiFwSeikyuKbnData = Nothing
        If seikyuKubun2 Is Nothing Then
            bkSeikyuKbn = seikyuDataMaster.FirstOrDefault(Function(x) x.SeikyuKbn = setSeikyuKbn)
            If bkSeikyuKbn IsNot Nothing Then
                ' A substitute must share ControlKbn and Remarks with the master entry. Its
                ' UseOutSide must also fit the cutoff date literal. If the master's UseOutSide is
                ' before the cutoff, any UseOutSide matches. If it equals the cutoff, the
                ' candidate's UseOutSide must equal it too. If it is after the cutoff, nothing
                ' matches.
                seikyuKubun2 = seikyuData.FirstOrDefault(Function(x) x.ControlKbn = bkSeikyuKbn.ControlKbn AndAlso x.Remarks = bkSeikyuKbn.Remarks AndAlso (((bkSeikyuKbn.UseOutSide <= #12/31/9998# AndAlso x.UseOutSide = bkSeikyuKbn.UseOutSide) OrElse bkSeikyuKbn.UseOutSide < #12/31/9998#)))
                If seikyuKubun2 IsNot Nothing Then
                    '度り税等、分岐コードは同一だがマスター期間で存在する請求区分がある場合
                    If isKarikata Then
                        row.KariSeikyuKbn = seikyuKubun2.SeikyuKbn
                    Else
                        row.KashiSeikyuKbn = seikyuKubun2.SeikyuKbn
                    End If
                ElseIf bkSeikyuKbn.ControlKbn = "2" OrElse bkSeikyuKbn.ControlKbn = "3" Then
                    '請求区分ではなく分岐コードとして存在していて最終的にデータ保持不能な場合。（悲しいがスクラッチ納品の「仕訳日付⇒無」に限定）
                    seikyuKubun2 = seikyuData.FirstOrDefault(Function(x) x.ControlKbn = bkSeikyuKbn.ControlKbn AndAlso x.UseOutSide = #12/31/9998#)
                    If seikyuKubun2 IsNot Nothing Then
                        If isKarikata Then
                            row.KariSeikyuKbn = seikyuKubun2.SeikyuKbn
                        Else
                            row.KashiSeikyuKbn = seikyuKubun2.SeikyuKbn
                        End If
                    End If
                End If
            End If
        End If

        '仕訳日付から請求区分
        If row.DenpyoDate <> Date.MinValue Then
            ' Any resolved entry is written back even if it was already set above. It is kept
            ' regardless of where the slip date falls against the Keikasochi range.
            If seikyuKubun2 IsNot Nothing Then
                'スクラッチinputに請求区分が指定されてる場合、期間外になってもそのままセットする
                If isKarikata Then
                    row.KariSeikyuKbn = seikyuKubun2.SeikyuKbn
                Else
                    row.KashiSeikyuKbn = seikyuKubun2.SeikyuKbn
                End If
            Else
                ' A slip dated after toKeikasochi, whose SeikyuKbn came only from the master and
                ' has ControlKbn "2" or "3", gets the same full reset as a zero ZeiritsuKbn and
                ' returns.
                If toKeikasochi < row.DenpyoDate AndAlso bkSeikyuKbn IsNot Nothing Then
                    If bkSeikyuKbn.ControlKbn = "2" OrElse bkSeikyuKbn.ControlKbn = "3" Then
                        '請求区分ではなく分岐コードとして存在していて最終的にデータ保持不能な場合。（悲しいがスクラッチ納品の「仕訳日付⇒無」に限定）
                        If isKarikata Then
                            row.KariInputKbn = "0"
                            row.KariZeiritsuKbn = "0"
                            row.KariKazeiKbn = 0
                            row.KariSeikyuKbn = "2"
                            Return
                        Else
                            row.KashiInputKbn = "0"
                            row.KashiZeiritsuKbn = "0"
                            row.KashiKazeiKbn = 0
                            row.KashiSeikyuKbn = "2"
                            Return
                        End If
                    End If
                End If
                ' A slip dated before fromKeikasochi with a master-only SeikyuKbn sets the N field
                ' to "1", not the SeikyuKbn field. This branch only runs when seikyuKubun2 is
                ' Nothing, so the ElseIf below applies whenever this condition fails.
                If fromKeikasochi > row.DenpyoDate AndAlso bkSeikyuKbn IsNot Nothing Then
                    'マスターに請求区分は存在していて、期間外ならば共通不明として登録する。
                    If isKarikata Then
                        row.NKariSeikyuKbn = "1"
                    Else
                        row.NKashiSeikyuKbn = "1"
                    End If
                ElseIf seikyuKubun2 Is Nothing Then
                    If isKarikata Then
                        row.KariSeikyuKbn = "1"
                    Else
                        row.KashiSeikyuKbn = "1"
                    End If
                End If
            End If
        End If

        '請求区分から特例法名セット
        If seikyuKubun2 IsNot Nothing AndAlso seikyuKubun2.ControlKbn = "1" Then
            row.TokureiName = mapTokureiName
        End If

    End Sub

End Class
