' Builds journal-entry import rows from a loaded CSV table and switches the slip counts shown in
' the monthly guide. GetShiwakeData must run first, because it fills the fields the import reads:
' the import master data, the tax account IDs, the month count, the cached output-style and
' tax-rate data, and the error message texts. ImportShiwakeData prepares shared settings and then
' sends row ranges through ImportShiwakeData_Loop, either once on the calling thread or as ten
' asynchronous delegate calls, each writing into its own table before all are merged into
' m_ImportShiwakeDenpyoData. ImportShiwakeData_Loop relies on the helpers SetShiwakeDefaultData,
' SetShiwakeError, GetShohizeiKbn, SetShohizeiDefaultData, SetShiwakeNoData and the Check methods,
' which share two string buffers per call. The radio-button handler uses shiwakeTsukisu and the
' default count arrays to zero or restore the counts in ucZaimuDenpyo.
#Region "Imports"

Imports System.Collections.ObjectModel
Imports System.Threading
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway
Imports Framework.Library.CSV
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

#End Region

Partial Public Class frmZaiSpShiwakeDataImport
    Inherits frmZaiFwFormBase

#Region "定数"

    ''' <summary>決算フィールド名称</summary>
    Private Const KessanKbnField As String = "決算"
    ''' <summary>伝票番号フィールド名称</summary>
    Private Const DenpyoNumberField As String = "伝票番号"
    ''' <summary>内部取引区分フィールド名称</summary>
    Private Const NaibuTorihikiKbnField As String = "内部取引区分"
    ''' <summary>借方補助コードフィールド名称</summary>
    Private Const KariHojoCodeField As String = "借方補助コード"
    ''' <summary>借方部門コードフィールド名称</summary>
    Private Const KariBumonCodeField As String = "借方部門コード"
    ''' <summary>借方入力区分フィールド名称</summary>
    Private Const KariInputKbnField As String = "借方入力区分"
    ''' <summary>借方税率区分フィールド名称</summary>
    Private Const KariZeiritsuKbnField As String = "借方税率区分"
    ''' <summary>借方課税区分フィールド名称</summary>
    Private Const KariKazeiKbnField As String = "借方課税区分"
    ''' <summary>借方請求区分フィールド名称</summary>
    Private Const KariSeikyuKbnField As String = "借方請求区分"
    ''' <summary>貸方補助コードフィールド名称</summary>
    Private Const KashiHojoCodeField As String = "貸方補助コード"
    ''' <summary>貸方部門コードフィールド名称</summary>
    Private Const KashiBumonCodeField As String = "貸方部門コード"
    ''' <summary>貸方入力区分フィールド名称</summary>
    Private Const KashiInputKbnField As String = "貸方入力区分"
    ''' <summary>貸方税率区分フィールド名称</summary>
    Private Const KashiZeiritsuKbnField As String = "貸方税率区分"
    ''' <summary>貸方課税区分フィールド名称</summary>
    Private Const KashiKazeiKbnField As String = "貸方課税区分"
    ''' <summary>貸方請求区分フィールド名称</summary>
    Private Const KashiSeikyuKbnField As String = "貸方請求区分"
    ''' <summary>摘要フィールド名称</summary>
    Private Const TekiyoField As String = "摘要"
    ''' <summary>確認マークフィールドフィールド名称</summary>
    Private Const KakuninMarkField As String = "確認マーク"
    ''' <summary>入力形式フィールド名称</summary>
    Private Const InputStyleKbnField As String = "入力形式区分"

    ''' <summary>貸方請求区分のコラム位置</summary>
    Private Const KashiSeikyuKbnColumn As Integer = 17

#End Region

#Region "メンバー変数"

#End Region

#Region "コントロール"

#End Region

#Region "イベント"

    ''' <summary>
    ''' 処理区分切り替え時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub opDataShoriHoho_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optDataShoriHoho0.CheckedChanged, optDataShoriHoho1.CheckedChanged
        Try

            'まだデータ移行がされていない場合
            If Not loadShiwakeImport Then
                ' Until loadShiwakeImport is set, a toggle changes nothing, so the guide arrays
                ' are never indexed before the import data exists.
                Exit Sub
            End If

            ' Only months with at least one CSV journal or delete slip are zeroed; other months
            ' keep their current counts. For example, if month 3 of uclTorikomiTargetDenpyo has
            ' ShiwakeCount 5, month 3 of ucZaimuDenpyo shows 0 and 0.
            If optDataShoriHoho0.Checked = True Then

                For i As Integer = 0 To (shiwakeTsukisu - 1)
                    'CSV取込対象伝票の数が1件以上の場合、表示している伝票の数を０にする
                    If uclTorikomiTargetDenpyo.GuideData(i).ShiwakeCount >= 1 OrElse uclTorikomiTargetDenpyo.GuideData(i).DeleteCount >= 1 Then
                        ucZaimuDenpyo.GuideData(i).ShiwakeCount = 0
                        ucZaimuDenpyo.GuideData(i).DeleteCount = 0
                    End If
                Next
            ElseIf optDataShoriHoho1.Checked = True Then

                ' Every month from 0 to shiwakeTsukisu - 1 is reset from defaultShiwakeDenpyo and
                ' defaultDeleteDenpyo, which undoes the zeroing done by the other option.
                For i As Integer = 0 To (shiwakeTsukisu - 1)
                    ucZaimuDenpyo.GuideData(i).ShiwakeCount = CInt(defaultShiwakeDenpyo(i))
                    ucZaimuDenpyo.GuideData(i).DeleteCount = CInt(defaultDeleteDenpyo(i))
                Next
            End If
            ' Both branches change only the guide data, so the guide is redrawn here for either
            ' choice.
            ucZaimuDenpyo.DisplayGuide()
        Catch ex As Exception
            ' The exception is shown to the user and not rethrown, so the event handler always
            ' returns normally.
            UIUtil.ShowErrorMessage("処理区分を切り替える時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try


    End Sub

#End Region

#Region "DBデータ設定"
    ''' <summary>
    ''' DBデータ設定
    ''' </summary>
    Private Sub GetShiwakeData()

        'ServiceGateWayを作成
        Dim service As New ZaiSpShiwakeDataImportBusinessLogicGW()

        Dim kanjoKamokuLogicGW As ZaiFwKanjoKamokuLogicGW


        Dim kamokuData As ZaiKanjoKamokuData
        Dim tsukisuCalcLogicGW As ZaiFwTsukisuCalcLogicGW

        'データの取得
        m_ShiwakeDataImportResultData = service.GetData(Me.UserContext)


        '勘定科目情報マスタのデータを取得する
        kanjoKamokuLogicGW = New ZaiFwKanjoKamokuLogicGW

        '仮受消費税
        kamokuData = kanjoKamokuLogicGW.GetKamokuDataByYosoShikibetsuID(Me.UserContext, "KariukeShohizei")
        ' If the lookup returns Nothing, kariukeShohizeiNaibuID keeps its previous value;
        ' otherwise the first account row supplies the ID.
        If Not kamokuData Is Nothing Then
            kariukeShohizeiNaibuID = kamokuData.M_ZaiKanjoKamoku(0).KamokuNaibuID
        End If
        '仮払消費税
        kamokuData = kanjoKamokuLogicGW.GetKamokuDataByYosoShikibetsuID(Me.UserContext, "KaribaraiShohizei")
        If Not kamokuData Is Nothing Then
            ' The same rule applies to the tax-paid account: a missing result leaves
            ' karibaraiShohizeiNaibuID unchanged.
            karibaraiShohizeiNaibuID = kamokuData.M_ZaiKanjoKamoku(0).KamokuNaibuID
        End If


        '月数データの取得
        tsukisuCalcLogicGW = New ZaiFwTsukisuCalcLogicGW
        ' The month table is built from ShiwakeInputKaishiTsuki of the first basic-info row, and
        ' its row count becomes the month bound used by the radio-button handler.
        m_TsukisuData = tsukisuCalcLogicGW.GetTsukiInfoDBLess(Me.UserContext _
                                                              , 1 _
                                                              , m_ShiwakeDataImportResultData.ZaiBasicInfo.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki)
        '仕訳月数の取得
        If 0 < m_TsukisuData.C_ZaiTsukisu.Rows.Count Then
            ' When the month table is empty, shiwakeTsukisu keeps whatever value it already had.
            shiwakeTsukisu = m_TsukisuData.C_ZaiTsukisu.Rows.Count
        End If

        ' Output-style and tax-rate data are fetched once here and held in fields instead of being
        ' loaded per row.
        m_outputStyleData = (New ZaiFw2OutputStyleLogicGW).GetData(Me.UserContext)

        m_ZeiritsuData = (New ZaiFwZeiritsuLogicGW).GetZeiritsuData(Me.UserContext)

        'エラーメッセージの取得
        errorMessageList = New Hashtable
        ' Each message ID is added as a key with an empty text, so a duplicate ID in messageIDs
        ' makes Hashtable.Add throw.
        For Each messageID As String In messageIDs
            errorMessageList.Add(messageID, String.Empty)
        Next
        ' The table returned by GetMessageText replaces the one just built, and
        ' ImportShiwakeData_Loop later looks up error texts in it by message ID.
        errorMessageList = service.GetMessageText(Me.UserContext, errorMessageList)

        '後処理
        kanjoKamokuLogicGW = Nothing
        ' The gateways are only released by reference here; none of them is disposed.
        service = Nothing
        tsukisuCalcLogicGW = Nothing

    End Sub
#End Region

#Region "インポート処理"

    ''' <summary>
    ''' データのインポート
    ''' </summary>
    ''' <param name="dataCsvResult">
    ''' </param>
    ''' <remarks>
    ''' </remarks>
    Private Sub ImportShiwakeData(ByVal dataCsvResult As CsvLoadResultData)

        'データの一覧を設定する
        kamokuListShokuchi = (New ZaiFwKanjoKamokuLogicGW).GetKamokuDataByYosoShikibetsuID(MyBase.UserContext, "ShokuchiKanjo")
        ' Each import starts with a fresh result table, and ShohizeiSetting is rebuilt from the
        ' client and basic info so that the loop can ask for tax settings by date.
        m_ImportShiwakeDenpyoData = New CZaiImportShiwakeDenpyoData()
        ShohizeiSetting = New ZaiShohizeiSetting(m_ShiwakeDataImportResultData.CmmKomonsakiInfo, m_ShiwakeDataImportResultData.ZaiBasicInfo, m_ShiwakeDataImportResultData.CmmKomonsakiEarlyShohizeiInfo)

        ' Row 0 of the CSV table is the header row that supplies field names, so data rows are
        ' indexes 1 to rowCount - 1.
        Dim rowCount As Integer = dataCsvResult.CsvData.Rows.Count

        ' The loop treats its end index as exclusive, so the range 1 to rowCount covers every data
        ' row, all written straight into m_ImportShiwakeDenpyoData.
        If rowCount <= 100 Then
            ' 速度測定後、状況に応じてスレッドを複数備える
            ImportShiwakeData_Loop(1, rowCount, dataCsvResult, m_ImportShiwakeDenpyoData)
        Else
            ' 検証した結果、BeginInvokeによる非同期で実行した方が速度が向上していたため、使用
            ' 単独のLoop処理だと2行目を読み込んだあたりで定義されているため予め実行しておく
            ImportShiwakeData_Loop(1, 2, dataCsvResult, m_ImportShiwakeDenpyoData)

            ' Each asynchronous chunk gets its own table, so no two threads add rows to the same
            ' DataTable; the tables are merged only after all chunks finish.
            Dim multiThreadShiwakeDenpyoDataTable(9) As CZaiImportShiwakeDenpyoData
            For i As Integer = 0 To 9
                multiThreadShiwakeDenpyoDataTable(i) = New CZaiImportShiwakeDenpyoData
            Next

            Dim InvokeData(9) As IAsyncResult
            Dim invokeDelegates(9) As ImportShiwakeData_Delegete
            ' 読み込む行の範囲を管理するための変数
            ' 10分割
            Dim hasEndLine As Integer = CInt(Math.RoundUp(CDec(rowCount) / 10, 0))
            ' 開始行 [1行目がヘッダー] [2行目は既に実行済]
            Dim hasStartLine As Integer = 2
            ' 終了行 [1行目がヘッダー]
            Dim nextEndLine As Integer = hasEndLine + 1

            ' Example with rowCount 250: hasEndLine is 25, and the chunks are [2,26), [26,51),
            ' [51,76) and so on up to [226,250) after clamping. Row 1 was already done above, and
            ' the last data index is 249. Once hasStartLine reaches rowCount, the clamped ranges
            ' are empty and those calls add nothing.
            For i As Integer = 0 To 9
                If nextEndLine > rowCount Then
                    ' 終了行が行数を超える => 行数以上は存在するはずがないので
                    nextEndLine = rowCount
                End If
                ' A new delegate is created for each chunk and stored in invokeDelegates, so
                ' EndInvoke is called on the same instance that began the call.
                Dim ImportShiwakeDataDeleget As New ImportShiwakeData_Delegete(AddressOf ImportShiwakeData_Loop)
                ' BeginInvoke runs the loop on a thread-pool thread with this chunk's own table;
                ' the callback and state are not used.
                InvokeData(i) = ImportShiwakeDataDeleget.BeginInvoke(hasStartLine, nextEndLine, dataCsvResult, multiThreadShiwakeDenpyoDataTable(i), Nothing, Nothing)
                invokeDelegates(i) = ImportShiwakeDataDeleget
                ' 開始行と終了行を調整
                hasStartLine = nextEndLine
                nextEndLine = nextEndLine + hasEndLine
            Next

            For i As Integer = 0 To 9
                ' Chunks are waited on in order 0 to 9. EndInvoke rethrows any exception the
                ' worker rethrew, so a failing chunk ends the import here before any merge.
                InvokeData(i).AsyncWaitHandle.WaitOne()
                invokeDelegates(i).EndInvoke(multiThreadShiwakeDenpyoDataTable(i), InvokeData(i))
                ' The wait handle is closed after EndInvoke, so each chunk releases its handle
                ' once its result is collected.
                InvokeData(i).AsyncWaitHandle.Close()
            Next

            For i As Integer = 0 To 9
                ' Chunk tables are merged in order 0 to 9, after the row 1 that is already in the
                ' main table.
                m_ImportShiwakeDenpyoData.C_ZaiImportShiwakeDenpyo.Merge(multiThreadShiwakeDenpyoDataTable(i).C_ZaiImportShiwakeDenpyo)
            Next
        End If

        ' kamokuListShokuchi is disposed only after every chunk has been waited on, because
        ' workers may still be running until then.
        If Not kamokuListShokuchi Is Nothing Then
            kamokuListShokuchi.Dispose()
            kamokuListShokuchi = Nothing
        End If

    End Sub

    ''' <summary>
    ''' ImportShiwakeData
    ''' </summary>
    ''' <param name="startIndex"></param>
    ''' <param name="endIndex"></param>
    ''' <param name="dataCsvResult"></param>
    ''' <remarks>
    ''' </remarks>
    Private Sub ImportShiwakeData_Loop(ByVal startIndex As Integer, ByVal endIndex As Integer, ByVal dataCsvResult As CsvLoadResultData, ByRef importShiwakeData As CZaiImportShiwakeDenpyoData)
        ' Each failure is logged and rethrown, so the caller (or EndInvoke for async chunks) sees
        ' the original exception.
        Try
            Dim firstShiwakeData As String()
            Dim secondShiwakeData As String()
            Dim kariHojoKamoku As ZaiHojoKamokuData
            Dim KariKanjoKamoku As ZaiKanjoKamokuData
            Dim komonsakiInfo As CmmZaiKomonsakiBumonInfoData

            Dim newShiwakeRow As CZaiImportShiwakeDenpyoData.C_ZaiImportShiwakeDenpyoRow

            ' 仕訳伝票データのデータカウント
            Dim totalDataCount As Integer

            ' Thread-pool threads do not carry the form thread's culture, so ja-JP is set here
            ' before IsDate and CDate parse the slip date.
            Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("ja-JP", False)
            Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("ja-JP", False)


            ' Both buffers are allocated per call and reused for every row in the range, so
            ' parallel chunks never share them. secondShiwakeData slots 0 to 7 hold the debit and
            ' then the credit input, tax-rate, taxation and billing categories, as the write-back
            ' below shows.
            ReDim firstShiwakeData(22)
            ReDim secondShiwakeData(8)

            ' endIndex is exclusive, so a range like [2,26) processes indexes 2 to 25.
            For totalDataCount = startIndex To (endIndex - 1)
                Try
                    'データの初期化
                    KariKanjoKamoku = New ZaiKanjoKamokuData
                    kariHojoKamoku = New ZaiHojoKamokuData
                    komonsakiInfo = New CmmZaiKomonsakiBumonInfoData

                    'データの取込
                    newShiwakeRow = importShiwakeData.C_ZaiImportShiwakeDenpyo.NewC_ZaiImportShiwakeDenpyoRow
                    'データのデフォルト値設定
                    SetShiwakeDefaultData(newShiwakeRow, KessanKbnField, String.Empty, firstShiwakeData, secondShiwakeData, False) '決算
                    ' Every named field is first set to an empty value before the CSV columns are
                    ' applied, so fields the CSV leaves out do not keep the previous row's values
                    ' from the reused buffers.
                    SetShiwakeDefaultData(newShiwakeRow, DenpyoNumberField, String.Empty, firstShiwakeData, secondShiwakeData, False) '伝票番号
                    SetShiwakeDefaultData(newShiwakeRow, NaibuTorihikiKbnField, String.Empty, firstShiwakeData, secondShiwakeData, False) '内部取引区分
                    SetShiwakeDefaultData(newShiwakeRow, KariHojoCodeField, String.Empty, firstShiwakeData, secondShiwakeData, False) '借方補助コード
                    SetShiwakeDefaultData(newShiwakeRow, KariBumonCodeField, String.Empty, firstShiwakeData, secondShiwakeData, False) '借方部門コード
                    SetShiwakeDefaultData(newShiwakeRow, KariInputKbnField, String.Empty, firstShiwakeData, secondShiwakeData, False) '借方入力区分
                    SetShiwakeDefaultData(newShiwakeRow, KariZeiritsuKbnField, String.Empty, firstShiwakeData, secondShiwakeData, False) '借方税率区分
                    SetShiwakeDefaultData(newShiwakeRow, KariKazeiKbnField, String.Empty, firstShiwakeData, secondShiwakeData, False) '借方課税区分
                    SetShiwakeDefaultData(newShiwakeRow, KariSeikyuKbnField, String.Empty, firstShiwakeData, secondShiwakeData, False) '借方請求区分
                    SetShiwakeDefaultData(newShiwakeRow, KashiHojoCodeField, String.Empty, firstShiwakeData, secondShiwakeData, False) '貸方補助コード
                    SetShiwakeDefaultData(newShiwakeRow, KashiBumonCodeField, String.Empty, firstShiwakeData, secondShiwakeData, False) '貸方部門コード
                    SetShiwakeDefaultData(newShiwakeRow, KashiInputKbnField, String.Empty, firstShiwakeData, secondShiwakeData, False) '貸方入力区分
                    SetShiwakeDefaultData(newShiwakeRow, KashiZeiritsuKbnField, String.Empty, firstShiwakeData, secondShiwakeData, False) '貸方税率区分
                    SetShiwakeDefaultData(newShiwakeRow, KashiKazeiKbnField, String.Empty, firstShiwakeData, secondShiwakeData, False) '貸方課税区分
                    SetShiwakeDefaultData(newShiwakeRow, KashiSeikyuKbnField, String.Empty, firstShiwakeData, secondShiwakeData, False) '貸方請求区分
                    SetShiwakeDefaultData(newShiwakeRow, TekiyoField, String.Empty, firstShiwakeData, secondShiwakeData, False) '摘要
                    SetShiwakeDefaultData(newShiwakeRow, KakuninMarkField, String.Empty, firstShiwakeData, secondShiwakeData, False) '確認マーク
                    SetShiwakeDefaultData(newShiwakeRow, InputStyleKbnField, String.Empty, firstShiwakeData, secondShiwakeData, False) '入力形式区分

                    ' For each column, the header text in row 0 names the target field and the
                    ' current row gives the value; if two columns share a header, the one further
                    ' right wins.
                    Dim dt As DataTable = dataCsvResult.CsvData
                    For Each dc As DataColumn In dt.Columns
                        'BのLineの２行目以降のデータを設定する
                        SetShiwakeDefaultData(newShiwakeRow, CType(dt.Rows(0).Item(dc), String), CType(dt.Rows(totalDataCount).Item(dc), String), firstShiwakeData, secondShiwakeData, False)
                    Next dc

                    'エラーの検証
                    'エラー内容の取得と格納
                    newShiwakeRow.ErrorDescription = SetShiwakeError(newShiwakeRow, firstShiwakeData, secondShiwakeData)

                    ' shohizeiKbn becomes False only when all eight tax fields are empty, and it
                    ' later decides whether the tax check runs at all.
                    Dim shohizeiKbn As Boolean = True
                    '空のレコードはスキップする
                    If secondShiwakeData(0).Equals(String.Empty) AndAlso secondShiwakeData(1).Equals(String.Empty) _
                        AndAlso secondShiwakeData(2).Equals(String.Empty) AndAlso secondShiwakeData(3).Equals(String.Empty) _
                        AndAlso secondShiwakeData(4).Equals(String.Empty) AndAlso secondShiwakeData(5).Equals(String.Empty) _
                        AndAlso secondShiwakeData(6).Equals(String.Empty) AndAlso secondShiwakeData(7).Equals(String.Empty) Then
                        shohizeiKbn = False
                    End If

                    ' Tax defaults are computed for every row but applied only when at least one
                    ' of the eight tax fields is empty. For example, if only slot 5 is blank, all
                    ' defaults are passed to SetShohizeiDefaultData.
                    Dim shohizeiData As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData = GetShohizeiKbn(newShiwakeRow, firstShiwakeData, secondShiwakeData, KariKanjoKamoku, kariHojoKamoku, komonsakiInfo)
                    '消費税関連の項目が一つでも未入力の場合はデフォルト値を設定する
                    If Not secondShiwakeData(0).Equals(String.Empty) AndAlso _
                        Not secondShiwakeData(1).Equals(String.Empty) AndAlso _
                        Not secondShiwakeData(2).Equals(String.Empty) AndAlso _
                        Not secondShiwakeData(3).Equals(String.Empty) AndAlso _
                        Not secondShiwakeData(4).Equals(String.Empty) AndAlso _
                        Not secondShiwakeData(5).Equals(String.Empty) AndAlso _
                        Not secondShiwakeData(6).Equals(String.Empty) AndAlso _
                        Not secondShiwakeData(7).Equals(String.Empty) Then
                    Else
                        SetShohizeiDefaultData(newShiwakeRow, shohizeiData, firstShiwakeData, secondShiwakeData)
                    End If

                    '税込みか否かの判定
                    Dim denpyoDate As String = String.Format("{0}/{1}/{2}", MidB(newShiwakeRow.DenpyoDate, 1, 4), MidB(newShiwakeRow.DenpyoDate, 5, 2), MidB(newShiwakeRow.DenpyoDate, 7, 2))
                    ' DenpyoDate is read as yyyyMMdd and reshaped to yyyy/MM/dd; an unparsable
                    ' result falls back to the date from GetZeiritsuValidDate.
                    Dim targetDate As Date
                    If Not IsDate(denpyoDate) Then
                        targetDate = ZaiFwUIUtil.GetZeiritsuValidDate(Me.UserContext, ZaiFwConst.KiKbn.ToMonth)
                    Else
                        targetDate = CDate(denpyoDate)
                    End If

                    ' Tax exemption is looked up for the slip's own date, so rows in one file can
                    ' fall under different settings.
                    Dim menzei As Boolean = Me.ShohizeiSetting.GetShohizeiSetting(targetDate).IsMenzei

                    '請求区分枝番号データの設定
                    SetShiwakeNoData(newShiwakeRow, firstShiwakeData, secondShiwakeData, menzei, targetDate)

                    'エラーがない場合
                    If newShiwakeRow.ErrorDescription.Equals(String.Empty) Then
                        '消費税エラー内容をチェック
                        If shohizeiKbn AndAlso Not menzei Then
                            ' The tax check runs only when no earlier error was found, at least
                            ' one tax field was given, and the date is not exempt.
                            newShiwakeRow.ErrorDescription = CheckShohizeiError(newShiwakeRow, firstShiwakeData, secondShiwakeData, KariKanjoKamoku, kariHojoKamoku)
                        End If
                    End If

                    'エラーがない場合
                    If newShiwakeRow.ErrorDescription.Equals(String.Empty) Then
                        '諸口科目関連のエラー内容をチェック
                        newShiwakeRow.ErrorDescription = CheckShoguchiKanjoError(newShiwakeRow)
                    End If

                    '再度プロパティに格納する
                    SetShiwakeDefaultData(newShiwakeRow, KariInputKbnField, CType(secondShiwakeData(0), String), firstShiwakeData, secondShiwakeData, False) '借方入力区分
                    ' Once defaults and checks are done, all eight possibly updated tax values are
                    ' written back to the row; only the two billing-category fields pass True as
                    ' the last argument.
                    SetShiwakeDefaultData(newShiwakeRow, KariZeiritsuKbnField, CType(secondShiwakeData(1), String), firstShiwakeData, secondShiwakeData, False) '借方税率区分
                    SetShiwakeDefaultData(newShiwakeRow, KariKazeiKbnField, CType(secondShiwakeData(2), String), firstShiwakeData, secondShiwakeData, False) '借方課税区分
                    SetShiwakeDefaultData(newShiwakeRow, KariSeikyuKbnField, CType(secondShiwakeData(3), String), firstShiwakeData, secondShiwakeData, True) '借方請求区分
                    SetShiwakeDefaultData(newShiwakeRow, KashiInputKbnField, CType(secondShiwakeData(4), String), firstShiwakeData, secondShiwakeData, False) '貸方入力区分
                    SetShiwakeDefaultData(newShiwakeRow, KashiZeiritsuKbnField, CType(secondShiwakeData(5), String), firstShiwakeData, secondShiwakeData, False) '貸方税率区分
                    SetShiwakeDefaultData(newShiwakeRow, KashiKazeiKbnField, CType(secondShiwakeData(6), String), firstShiwakeData, secondShiwakeData, False) '貸方課税区分
                    SetShiwakeDefaultData(newShiwakeRow, KashiSeikyuKbnField, CType(secondShiwakeData(7), String), firstShiwakeData, secondShiwakeData, True) '貸方請求区分

                    If newShiwakeRow.ErrorDescription.Equals(String.Empty) Then
                        newShiwakeRow.ErrorKbn = False
                    Else
                        newShiwakeRow.ErrorKbn = True
                        ' Until here, ErrorDescription holds a message ID; it is replaced by that
                        ' ID's text from errorMessageList, cut by MidB to ErrorDescriptionSize.
                        newShiwakeRow.ErrorDescription = MidB(CType(errorMessageList(newShiwakeRow.ErrorDescription), String), 1, ErrorDescriptionSize)
                    End If

                    '旅費区分の入っているデータのみ特例税申告計算区分のチェック
                    If Not newShiwakeRow.TokureiName.Equals(String.Empty) Then

                        '対象日付で請求区分情報を絞込む
                        Dim seikyuKbnData As ReadOnlyCollection(Of ZaiFwSeikyuKbnData) = seikyuKbnLogicGW.GetSeikyuKbn(Me.UserContext, targetDate, m_ShiwakeDataImportResultData.ZaiBasicInfo.M_ZaiBasicInfo(0).UseKeikasochiOutSide, m_ShiwakeDataImportResultData.ZaiBasicInfo.M_ZaiBasicInfo(0).UseKeikasochiKimatsu)

                        ' TokureiName is kept only if the debit or the credit billing category,
                        ' looked up in the list valid on targetDate, has ControlKbn "1"; otherwise
                        ' it is cleared.
                        Dim kariFlg As Boolean = False
                        Dim kashiFlg As Boolean = False

                        '借方請求区分がある時
                        If Not firstShiwakeData(16).Equals(String.Empty) AndAlso IsNumeric(firstShiwakeData(16)) Then

                            ' firstShiwakeData(16) holds the debit billing category, next to the
                            ' credit one in column 17. A number not found in the list becomes an
                            ' empty new entry, so the ControlKbn test needs no Nothing check.
                            Dim kariSeikyu As ZaiFwSeikyuKbnData = seikyuKbnData.FirstOrDefault(Function(r As ZaiFwSeikyuKbnData) r.SeikyuKbnBango = firstShiwakeData(16))

                            If kariSeikyu Is Nothing Then
                                kariSeikyu = New ZaiFwSeikyuKbnData
                            End If

                            If kariSeikyu.ControlKbn = "1" Then
                                '借方フラグを立てる
                                kariFlg = True
                            End If
                        End If

                        '貸方請求区分がある時
                        If Not firstShiwakeData(KashiSeikyuKbnColumn).Equals(String.Empty) AndAlso IsNumeric(firstShiwakeData(KashiSeikyuKbnColumn)) Then

                            ' The credit side works the same way but reads column
                            ' KashiSeikyuKbnColumn.
                            Dim kashiSeikyu As ZaiFwSeikyuKbnData = seikyuKbnData.FirstOrDefault(Function(r As ZaiFwSeikyuKbnData) r.SeikyuKbnBango = firstShiwakeData(KashiSeikyuKbnColumn))
                            If kashiSeikyu Is Nothing Then
                                kashiSeikyu = New ZaiFwSeikyuKbnData
                            End If
                            If kashiSeikyu.ControlKbn = "1" Then
                                '貸方フラグを立てる
                                kashiFlg = True
                            End If
                        End If

                        '貸方、借方どちらにもフラグが立っていない場合
                        If Not kariFlg AndAlso Not kashiFlg Then
                            '旅費区分要素を削除 
                            newShiwakeRow.TokureiName = String.Empty
                        End If

                    End If

                    newShiwakeRow.KanriID = totalDataCount '連番
                    newShiwakeRow.GyoNumber = totalDataCount + 1 'CSV行番号
                    ' A row is added only after every step succeeds; an exception skips the add,
                    ' is logged with its index, and is rethrown, which stops the rest of this
                    ' range.
                    importShiwakeData.C_ZaiImportShiwakeDenpyo.AddC_ZaiImportShiwakeDenpyoRow(newShiwakeRow)

                Catch ex As Exception
                    Logger.Instance.WriteLine(LogLevel.Error, CStr(String.Format("Index={0}:{1}", totalDataCount, ex.ToString())))
                    Throw
                End Try
            Next totalDataCount

        Catch ex As Exception
            ' An exception from a row reaches this handler too, so it is logged twice: once with
            ' its index and once here.
            Logger.Instance.WriteLine(LogLevel.Error, ex.ToString())
            Throw
        End Try
    End Sub

#Region "マルチスレッド用変数"
    ''' <summary>
    ''' データ一覧を設定するデリゲート
    ''' </summary>
    ''' <param name="importShiwakeData">取得データ格納先</param>
    Private Delegate Sub ImportShiwakeData_Delegete(ByVal startIndex As Integer, ByVal endIndex As Integer, ByVal dataCsvResult As CsvLoadResultData, ByRef importShiwakeData As CZaiImportShiwakeDenpyoData)

#End Region

#End Region

End Class
