' Produces financial-statement CSV text in one fixed record layout by three routes.
' MakeCSVDataMergeAndCheck sends user-picked CSV files to a business gateway and saves the merged
' text it returns. CSVDataOutput validates statement data fetched through the gateway and builds
' the CSV itself, and XBRLtoCSVConvert rebuilds the same layout from an xtx XML file. Every body
' line is name,data,type,level,code plus CRLF, after A/B/C1/C2 header lines and a section-tag line
' per statement. Shared helpers widen characters matched by PermitChr.KanaCheckRegex, report
' disallowed characters, quote names, and number repeated codes with "-n" suffixes.
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Xml

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Ks.UI.ServiceGateway

''' <summary>
''' Its only state is PermitChr, which the character check and width conversion read. The three
''' public methods do not depend on each other's results.
''' </summary>
Public Class ZaiKsCSVKessanshoOutputUILogic
    ''' <summary>使用可能文字データ</summary>
    Private PermitChr As ZaiKsCSVKessanPermitChrData = New ZaiKsCSVKessanPermitChrData

    ''' <summary>
    ''' 複数の決算書CSVファイルを結合・チェックしてCSVファイルを作成する
    ''' </summary>
    ''' <param name="usercontext">ユーザーコンテキスト</param>
    ''' <param name="isDssCall">DSS呼出の有無</param>
    ''' <returns>生成したCSVファイルのパス</returns>
    Public Function MakeCSVDataMergeAndCheck(ByVal usercontext As UserContextData, Optional ByVal isDssCall As Boolean = True) As String
        ' Stays empty unless a file is written, so an empty return means the user cancelled or an
        ' exception was shown in isDssCall mode.
        Dim resultcode As String = String.Empty

        Try
            ' ダイアログで処理対象のCSVファイルを選択して、パスを取得する
            Dim initialDirectory As String
            ' The dialog starts in the configured export folder joined with the client ID.
            Dim lgExport As New FwkFolderSettingLogicGW
            Dim exportFolderPath As String = lgExport.GetFolderPath(usercontext, "ExportFolderPath")
            initialDirectory = IO.Path.Combine(exportFolderPath, usercontext.Komonsaki.KomonsakiID)
            ' A missing start folder is created only when its drive root exists; otherwise the
            ' dialog falls back to My Documents. A failed create is rethrown into the outer Catch.
            If IO.Directory.Exists(initialDirectory) = False Then
                If IO.Directory.Exists(IO.Path.GetPathRoot(initialDirectory)) Then
                    Try
                        IO.Directory.CreateDirectory(initialDirectory)
                    Catch ex As Exception
                        Throw
                    End Try
                Else
                    initialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
                End If
            End If


            ' One gateway instance serves every retry of the loop and is disposed when the loop
            ' ends or the Return below leaves it.
            Using lg As New ZaiKsCSVKessanshoBusinessLogicGW
            Dim loopflg As Boolean = False

            ' Reopens the dialog after each failed check, so the loop ends only on a cancel or on
            ' a merge with no error.
            While loopflg = False
                Dim filePaths As List(Of String)
                Using ofd As New OpenFileDialog
                    ofd.DefaultExt = "csv"
                    ofd.Filter = "CSVファイル(*.csv)|*.csv"
                    ofd.FilterIndex = 1
                    ofd.Multiselect = True
                    ofd.InitialDirectory = initialDirectory
                    ofd.Title = "「財務諸表のCSV形式(e-Tax準拠)」ファイル取込指定"
                    ' filePaths is assigned only on OK. On cancel loopflg is set, so the
                    ' unassigned list is never used.
                    If ofd.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        filePaths = New List(Of String)(ofd.FileNames)
                    Else
                        loopflg = True
                    End If
                End Using
                If loopflg = False Then
                    ' The gateway does the merging and checking. Its result carries either
                    ' ResultText or an ErrorID with file, row and character details.
                    Dim result As ZaiKsCSVKessanshoReaderResultData = lg.MakeCSVDataMergeAndCheck(usercontext, filePaths)
                    If result.ErrorID = ZaiKsCSVKessanshoReaderResultData.ErrID.Non Then
                        loopflg = True
                        Dim tempFilePath As String
                        ' The output folder is the same one CSVDataOutput uses for the same
                        ' isDssCall value: a per-client folder under the roaming AppData path, or
                        ' the client's 財務分析 subfolder of the export folder.
                        If isDssCall Then
                            tempFilePath = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), String.Format("JalnorexSoftware\ePAP\Dss\XML\{0}", usercontext.Komonsaki.KomonsakiID))
                        Else
                            tempFilePath = IO.Path.Combine(exportFolderPath, String.Format("{0}\財務分析", usercontext.Komonsaki.KomonsakiID))
                        End If
                        If Directory.Exists(tempFilePath) = False Then
                            Directory.CreateDirectory(tempFilePath)
                        End If
                        ' The file name is fixed and StreamWriter opens it with append False, so
                        ' each successful merge replaces the previous file.
                        Dim xbrlfilepath As String = IO.Path.Combine(tempFilePath, "HOT010_3.0.csv")

                        Using sw As New IO.StreamWriter(xbrlfilepath, False, System.Text.Encoding.GetEncoding("shift_jis"))
                            sw.Write(result.ResultText)
                            sw.Close()
                        End Using
                        resultcode = xbrlfilepath
                        ' Returning here skips the cancel message below and still disposes the
                        ' gateway through its Using block.
                        Return resultcode
                    Else
                        Dim errorContents As String
                        ' For unusable characters, each distinct character is listed once,
                        ' separated by spaces. Tab, CR and LF are shown as their hex names, so the
                        ' characters ①, tab, ① become "① 0x09". Other errors show the file name,
                        ' plus the row number when ErrorRowIndex is not 0.
                        If result.ErrorID = ZaiKsCSVKessanshoReaderResultData.ErrID.FileUsableChr Then
                            errorContents = "＜使用不可文字＞" & vbCrLf & String.Join(" ", result.ErrorUunusableChr.Distinct.Select(Function(x) x.ToString).ToArray).Replace(vbTab, "0x09").Replace(vbCr, "0x0D").Replace(vbLf, "0x0A")
                        ElseIf result.ErrorRowIndex = 0 Then
                            errorContents = String.Format("  {0}", Path.GetFileName(result.ErrorFile))
                        Else
                            errorContents = String.Format("  {1}{0}  行番号 : {2}", vbCrLf, Path.GetFileName(result.ErrorFile), result.ErrorRowIndex)
                        End If

                        ' After the message the While loop continues, which asks the user to pick
                        ' files again.
                        UIUtil.ShowMessage(usercontext, "Zai_Err_CSVKessanMultipleFile", "DESCRIPTION", result.ErrorDescription, "MOTION", "CSVファイルを再選択してください。", "ERROECONTENTS", errorContents)
                    End If
                End If
            End While
            End Using
            ' Reached only after a cancel. In isDssCall mode the user is told no CSV will be
            ' produced, and the empty string is returned.
            If isDssCall Then
                UIUtil.ShowInfomationMessage("CSV形式決算書は出力されません。", MessageBoxButtons.OK, MessageBoxIcon.Information, False)
            End If
            resultcode = String.Empty
        Catch ex As Exception
            ' In isDssCall mode the exception is shown and swallowed, and the method returns
            ' empty. Other callers receive it rethrown.
            If isDssCall Then
                UIUtil.ShowErrorMessage("CSVファイルチェック時に例外が発生しました。" & vbCrLf & "CSV形式決算書は出力されません。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Else
                Throw
            End If
        End Try
        Return resultcode
    End Function
    ''' <summary>
    ''' メインとなる処理
    ''' </summary>
    ''' <param name="usercontext">ユーザーコンテキスト</param>
    ''' <param name="isDssCall">DSS呼出の有無</param>
    ''' <returns>出力したCSVファイルのパス</returns>
    Public Function CSVDataOutput(ByVal usercontext As UserContextData, Optional ByVal isDssCall As Boolean = True) As String
        ' The checks below each show a message and return empty before anything is written. Only a
        ' full pass reaches the file write.
        Dim resultcode As String = String.Empty
        Try
            'データの取得
            Dim result_data As ZaiKsCSVKessanshoResultData
            Using lg As New ZaiKsCSVKessanshoBusinessLogicGW
                ' A non-empty Message from the gateway is shown and ends the export at once.
                result_data = lg.GetData(usercontext)
            End Using
            If result_data.Message <> String.Empty Then
                UIUtil.ShowMessage(usercontext, result_data.Message, "", "", "", "", "", "")
                Return String.Empty
            End If

            'e-Tax勘定科目が未設定の科目が存在する場合
            If result_data.CSVDataTaishaku.C_ZaiCSVKessansho.Where(Function(x) x.eTaxInputNumber = 0).Count <> 0 OrElse
               result_data.CSVDataSoneki.C_ZaiCSVKessansho.Where(Function(x) x.eTaxInputNumber = 0).Count <> 0 OrElse
               result_data.CSVDataSeizo.C_ZaiCSVKessansho.Where(Function(x) x.eTaxInputNumber = 0).Count <> 0 OrElse
               result_data.CSVDataKabuRieki.C_ZaiCSVKessansho.Where(Function(x) x.eTaxInputNumber = 0).Count <> 0 OrElse
               result_data.CSVDataChuki.C_ZaiCSVKessansho.Where(Function(x) x.eTaxInputNumber = 0).Count <> 0 Then

                UIUtil.ShowMessage(usercontext, "Zai_Err_CSVKessanNotOutputToNoMapping", "", "", "", "", "", "")
                Return String.Empty
            End If

            '貸借不一致時
            If result_data.IsTokiJunSonekiUnMatch = True Then
                ' The message ID depends on KabunushiShihontoKeisanshoMakeKbn being "2". The same
                ' setting picks the SE section tag further down.
                UIUtil.ShowMessage(usercontext, If(result_data.KessanshoResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).KabunushiShihontoKeisanshoMakeKbn = "2", "Zai_Err_CSVKessanhainShihonUnMatch", "Zai_Err_CSVKessanKabunushiUnMatch"), "", "", "", "", "", "")
                Return String.Empty
            End If

            'ファイル内容の作成
            Dim FileString As New System.Text.StringBuilder

            ' valueList gathers every name or notes text that holds a double quote directly next
            ' to a comma, in either order.
            Dim valueList As New List(Of String)
            ' The client name is widened once. The widened form is both checked here and written
            ' unquoted as the B header value.
            Dim komonsakiName As String = StrConv(usercontext.Komonsaki.Name, VbStrConv.Wide)
            FileString.Append(CheckPermitChr(komonsakiName))
            If komonsakiName.IndexOf(Chr(34) & ",") <> -1 OrElse komonsakiName.IndexOf("," & Chr(34)) <> -1 Then
                valueList.Add(komonsakiName)
            End If
            '各種データをテキストに変換
            For Each eTaxKamokuData As CZaiCSVKessanshoData In {result_data.CSVDataTaishaku, result_data.CSVDataSoneki, result_data.CSVDataSeizo, result_data.CSVDataKabuRieki}
                For Each eTaxKamokuDataRow As CZaiCSVKessanshoData.C_ZaiCSVKessanshoRow In eTaxKamokuData.C_ZaiCSVKessansho.Rows
                    ' Names are checked after ConvKanHalfWide, matching what the writers emit. The
                    ' quote-comma test below uses the raw Name.
                    FileString.Append(CheckPermitChr(ConvKanHalfWide(eTaxKamokuDataRow.Name)))
                    If eTaxKamokuDataRow.Name.IndexOf(Chr(34) & ",") <> -1 OrElse eTaxKamokuDataRow.Name.IndexOf("," & Chr(34)) <> -1 Then
                        valueList.Add(eTaxKamokuDataRow.Name)
                    End If
                Next
            Next

            For Each eTaxKamokuDataRow As CZaiCSVKessanshoData.C_ZaiCSVKessanshoRow In result_data.CSVDataChuki.C_ZaiCSVKessansho.Rows
                FileString.Append(CheckPermitChr(ConvKanHalfWide(eTaxKamokuDataRow.Name)))
                ' Naiyo is overwritten in place: RTF becomes plain text, then it is widened.
                ' MakeCSVDataTextChuki later writes this converted value from the same rows, so
                ' this loop must run first.
                eTaxKamokuDataRow.Naiyo = ConvKanHalfWide(RichTextConverter.RTFtoText(eTaxKamokuDataRow.Naiyo))
                ' isUnCheckCRLF True lets characters listed in PermitChr.ControlChr, such as line
                ' breaks in notes text, pass the check.
                FileString.Append(CheckPermitChr(eTaxKamokuDataRow.Naiyo, True))
                If eTaxKamokuDataRow.Name.IndexOf(Chr(34) & ",") <> -1 OrElse eTaxKamokuDataRow.Name.IndexOf("," & Chr(34)) <> -1 Then
                    valueList.Add(eTaxKamokuDataRow.Name)
                End If
                If eTaxKamokuDataRow.Naiyo.IndexOf(Chr(34) & ",") <> -1 OrElse eTaxKamokuDataRow.Naiyo.IndexOf("," & Chr(34)) <> -1 Then
                    valueList.Add(eTaxKamokuDataRow.Naiyo)
                End If
            Next

            ' All offending characters are reported together as a distinct list, using the same
            ' hex names for tab, CR and LF as the merge path.
            If FileString.Length <> 0 Then
                UIUtil.ShowMessage(usercontext, "Zai_Err_CSVKessanMultipleFile", "DESCRIPTION", "電子申告では使用できない文字を使用しています。", "MOTION", "決算書の内容、顧問先名称及び勘定科目名称を確認してください。", "ERROECONTENTS", "＜使用不可文字＞" & vbCrLf & String.Join(" ", FileString.ToString.Distinct.Select(Function(x) x.ToString).ToArray).Replace(vbTab, "0x09").Replace(vbCr, "0x0D").Replace(vbLf, "0x0A"))
                Return String.Empty
            End If

            ' A name such as A",B contains the quote-comma pair and is listed. Duplicates are
            ' removed before the list is joined with " 、 ".
            If valueList.Count <> 0 Then
                UIUtil.ShowMessage(usercontext, "Zai_Err_CSVKessanMultipleFile", "DESCRIPTION", "CSVデータでは、ダブルクォート＋カンマ("",)を連続で指定した文字は使用できません。", "MOTION", "決算書の内容、顧問先名称及び勘定科目名称を確認してください。", "ERROECONTENTS", "＜不正名称＞" & vbCrLf & String.Join(" 、 ", valueList.Distinct.Select(Function(x) x.ToString).ToArray))
                Return String.Empty

            End If
            'システムエラー確認メッセージ表示
            If result_data.KessanshoResultData.ZaiBalanceCheckDS.C_ZaiBalanceCheck(0).BalanceErrorKbn = 1 AndAlso
               UIUtil.ShowMessage(usercontext, "Zai_Con_KessanBalanceError", "", "", "", "", "", "") <> System.Windows.Forms.DialogResult.Yes Then
                Return String.Empty
            End If

            ' －－－－－－－－－－－－－－－－－－－－－－－－－
            ' 表題
            ' －－－－－－－－－－－－－－－－－－－－－－－－－

            Dim logicDate As New ServiceGateway.ZaiKsTsukisuCalcLogicGW
            Dim CsvDataStr As New System.Text.StringBuilder

            ' Header records: A names the first sheet (BS) and B holds the widened client name. C1
            ' is the fiscal-year start formatted yyyy-MM-dd, and C2 is the end date. Each is
            ' padded to five comma-separated fields.
            CsvDataStr.AppendFormat("A,BS,,,{0}", vbCrLf)                                                   ' A,帳票様式,,,<改行>
            CsvDataStr.AppendFormat("B,{1},,,{0}", vbCrLf, komonsakiName)                                    ' B,顧問先名称,,,<改行>
            CsvDataStr.AppendFormat("C1,{1:yyyy-MM-dd},,,{0}", vbCrLf, usercontext.Komonsaki.FromJigyoNendo) ' C1,事業年度(自),,,<改行>
            ' The end date comes from the gateway converting the statement's FromOutputTsukisu
            ' with 1 as the last argument, then formatted yyyy-MM-dd.
            CsvDataStr.AppendFormat("C2,{1:yyyy-MM-dd},,,{0}", vbCrLf, logicDate.ConvertTsukisuToDate(usercontext, result_data.KessanshoResultData.KessanshoDs.M_ZaiKessansho(0).FromOutputTsukisu, 1)) ' C2,事業年度(至),,,<CRLF>,

            ' －－－－－－－－－－－－－－－－－－－－－－－－－
            ' 本体
            ' －－－－－－－－－－－－－－－－－－－－－－－－－

            CsvDataStr.AppendFormat("貸借対照表,,,,{0}", vbCrLf)           ' 貸借対照表,,,<改行>
            '   貸借対照表
            MakeCSVDataText(CsvDataStr, result_data.CSVDataTaishaku, result_data.eTaxKanjoKamokuData)

            ' A,帳票様式,,,<改行>, 注)各帳票データ前にA,帳票様式,,,<改行>を挿入要
            If result_data.CSVDataSoneki.C_ZaiCSVKessansho.Rows.Count <> 0 Then
                ' The balance sheet just above is always written, even with no rows. The later
                ' statements appear only when their data set has rows, and each is preceded by its
                ' own A record naming its sheet.
                CsvDataStr.AppendFormat("A,PL,,,{0}", vbCrLf)           ' A,PL,,,<改行>
                CsvDataStr.AppendFormat("損益計算書,,,,{0}", vbCrLf)           ' 損益計算書,,,<改行>
                '   損益計算書本体
                MakeCSVDataText(CsvDataStr, result_data.CSVDataSoneki, result_data.eTaxKanjoKamokuData)
            End If

            If result_data.CSVDataSeizo.C_ZaiCSVKessansho.Rows.Count <> 0 Then
                CsvDataStr.AppendFormat("A,SC,,,{0}", vbCrLf)           ' A,SC,,,<改行>
                CsvDataStr.AppendFormat("製造原価報告書,,,,{0}", vbCrLf)           ' 製造原価報告書,,,<改行>
                '   製造原価本体
                MakeCSVDataText(CsvDataStr, result_data.CSVDataSeizo, result_data.eTaxKanjoKamokuData)
            End If

            ' The fourth data set, CSVDataKabuRieki, is written under one of three tags chosen by
            ' KabunushiShihontoKeisanshoMakeKbn: "1" gives SR, "2" gives SE, and any other value
            ' gives SS.
            Select Case result_data.KessanshoResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).KabunushiShihontoKeisanshoMakeKbn
                Case "1"
                    If result_data.CSVDataKabuRieki.C_ZaiCSVKessansho.Rows.Count <> 0 Then
                        CsvDataStr.AppendFormat("A,SR,,,{0}", vbCrLf)           ' A,SR,,,<改行>
                        CsvDataStr.AppendFormat("損益金の処分表,,,,{0}", vbCrLf)           ' 損益金の処分表,,,<改行> 
                        '   損益金の処分表本体
                        MakeCSVDataText(CsvDataStr, result_data.CSVDataKabuRieki, result_data.eTaxKanjoKamokuData)
                    End If
                Case "2"
                    If result_data.CSVDataKabuRieki.C_ZaiCSVKessansho.Rows.Count <> 0 Then
                        CsvDataStr.AppendFormat("A,SE,,,{0}", vbCrLf)           ' A,SE,,,<改行>
                        CsvDataStr.AppendFormat("社員資本等変動計算書,,,,{0}", vbCrLf)           ' 社員資本等変動計算書,,,<改行> 
                        '   社員資本等変動計算書本体
                        MakeCSVDataText(CsvDataStr, result_data.CSVDataKabuRieki, result_data.eTaxKanjoKamokuData)
                    End If
                Case Else
                    If result_data.CSVDataKabuRieki.C_ZaiCSVKessansho.Rows.Count <> 0 Then
                        CsvDataStr.AppendFormat("A,SS,,,{0}", vbCrLf)           ' A,SS,,,<改行>
                        CsvDataStr.AppendFormat("株主資本等変動計算書,,,,{0}", vbCrLf)           ' 株主資本等変動計算書,,,<改行> 
                        '   株主資本等変動計算書本体
                        MakeCSVDataText(CsvDataStr, result_data.CSVDataKabuRieki, result_data.eTaxKanjoKamokuData)
                    End If
            End Select

            ' Notes rows need the repeat-group handling in MakeCSVDataTextChuki rather than the
            ' flat MakeCSVDataText.
            If result_data.CSVDataChuki.C_ZaiCSVKessansho.Rows.Count <> 0 Then
                CsvDataStr.AppendFormat("A,NT,,,{0}", vbCrLf)               ' A,NT,,,<改行>
                CsvDataStr.AppendFormat("個別注記表,,,,{0}", vbCrLf)   ' 個別注記表,,,<改行>
                '   個別注記表本体
                MakeCSVDataTextChuki(CsvDataStr, result_data.CSVDataChuki, result_data.eTaxKanjoKamokuData)
            End If

            ' －－－－－－－－－－－－－－－－－－－－－－－－－
            ' 出力先フォルダの設定
            Dim exportFolderPath As String = String.Empty
            ' The folder is chosen as in MakeCSVDataMergeAndCheck: AppData per client for
            ' isDssCall, otherwise the export folder's client 財務分析 subfolder.
            If isDssCall Then
                exportFolderPath = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), String.Format("JalnorexSoftware\ePAP\Dss\XML\{0}", usercontext.Komonsaki.KomonsakiID))
            Else
                Dim lgExport As New FwkFolderSettingLogicGW
                ' price holds the configured export folder path, not an amount.
                Dim price = lgExport.GetFolderPath(usercontext, "ExportFolderPath")
                exportFolderPath = IO.Path.Combine((price), String.Format("{0}\財務分析", usercontext.Komonsaki.KomonsakiID))
            End If

            If IO.Directory.Exists(exportFolderPath) = False Then
                IO.Directory.CreateDirectory(exportFolderPath)
            End If

            ' Only outside isDssCall does the file name get a suffix, so the isDssCall file is
            ' replaced on every run.
            Dim fileSuff As String = String.Empty
            If isDssCall = False Then
                Dim dateUtility As DateUtil = New DateUtil
                Dim jp As JapaneseEra = dateUtility.ToJapaneseEra(usercontext.Komonsaki.FromJigyoNendo)
                ' Control characters and <>:"/\|?* are stripped from the raw client name. For
                ' example "A/B" gives a suffix of "_AB_" followed by the era and year of the
                ' fiscal-year start and 年度.
                Dim NewPath As String = Regex.Replace(usercontext.Komonsaki.Name, "[\x00-\x1f<>:""/\\|?*]", "")
                fileSuff = $"_{NewPath}_{jp.Era}{jp.Year}年度"
            End If
            Dim xbrlfilepath As String = IO.Path.Combine(exportFolderPath, $"HOT010_3.0{fileSuff}.csv")

            ' The file is overwritten in Shift_JIS, the same encoding the merge path uses.
            Using sw As New IO.StreamWriter(xbrlfilepath, False, System.Text.Encoding.GetEncoding("shift_jis"))
                sw.Write(CsvDataStr.ToString)
                sw.Close()
            End Using

            resultcode = xbrlfilepath

        Catch ex As Exception
            ' Exceptions are handled as in MakeCSVDataMergeAndCheck: shown and swallowed for
            ' isDssCall, rethrown otherwise.
            If isDssCall Then
                UIUtil.ShowErrorMessage("CSVファイル生成時に例外が発生しました。" & vbCrLf & "CSV形式決算書は出力されません。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Else
                Throw
            End If
        End Try
        Return resultcode
    End Function
    ''' <summary>
    ''' XBRLファイルをCSV形式に変換する
    ''' </summary>
    ''' <param name="usercontext">ユーザーコンテキスト</param>
    ''' <param name="xtxFilePath">指定されたXBRLファイルのパス</param>
    ''' <param name="isPreview">プレビュー時呼び出しの有無</param>
    ''' <returns>復元されたファイル内容</returns>
    Public Function XBRLtoCSVConvert(ByVal usercontext As UserContextData, ByVal xtxFilePath As String, Optional ByVal isPreview As Boolean = True,
                                     Optional ByVal isMessageShow As Boolean = True) As String
        ' Returns CSV text and writes no file. An empty string means a check failed or an
        ' exception was shown.
        Dim resultcode As String = String.Empty
        Try
            '存在チェック
            Dim isError As Boolean = False
            ' isError and errMsg run as a chain. Each later stage runs only while isError is
            ' False, and the message of the failing check is shown at the end.
            Dim errMsg As String = String.Empty
            Dim xtxMemoryStream As MemoryStream
            Dim xtxDocument As XmlDocument
            Try
                If File.Exists(xtxFilePath) Then
                    ' The file is read as UTF-8 text, re-encoded to UTF-8 bytes and parsed from
                    ' memory. Any read or parse exception produces the "not xtx data" message.
                    xtxMemoryStream = New MemoryStream(System.Text.Encoding.UTF8.GetBytes(File.ReadAllText(xtxFilePath, System.Text.Encoding.UTF8)))
                    xtxDocument = New XmlDocument
                    xtxDocument.Load(xtxMemoryStream)
                Else
                    isError = True
                    errMsg = "xtxファイルが存在しません。"

                End If
            Catch ex As Exception
                isError = True
                errMsg = "xtxデータではないファイルです。"
            End Try

            '_HOT010データが存在するか？
            Dim instanceList As XmlNodeList = Nothing
            Dim taxonomyList As XmlNodeList = Nothing
            Dim linkbaseList As XmlNodeList = Nothing

            If isError = False Then
                ' All three sections must be present. Only the first instance and taxonomy are
                ' used, but every linkbase node is searched for labels.
                instanceList = xtxDocument.GetElementsByTagName("XBRL2_1_INSTANCE")
                taxonomyList = xtxDocument.GetElementsByTagName("XBRL2_1_TAXONOMY")
                linkbaseList = xtxDocument.GetElementsByTagName("XBRL2_1_LINKBASE")

                If instanceList.Count = 0 OrElse taxonomyList.Count = 0 OrElse linkbaseList.Count = 0 Then
                    isError = True
                    errMsg = "xtxデータ内に財務諸表のデータが存在しません。"
                ElseIf (instanceList(0).Attributes.GetNamedItem("id") Is Nothing OrElse Not instanceList(0).Attributes.Item("id").Value.StartsWith("HOT010")) Then
                    isError = True
                    errMsg = "様式IDが""HOT010""ではない財務諸表データです。"
                ElseIf (instanceList(0).Attributes.GetNamedItem("VR") Is Nothing OrElse instanceList(0).Attributes.Item("VR").Value <> "3.0") Then
                    isError = True
                    errMsg = "バージョンが""3.0""ではない財務諸表データです。"
                ElseIf (TryCast(taxonomyList(0), XmlElement).GetElementsByTagName("xsd:schema").Count = 0) Then
                    isError = True
                    errMsg = "タクソノミ情報にスキーマ情報が存在しない財務諸表データです。"
                End If
            End If

            Dim execNodes As XmlNodeList
            Dim companyNameValue As String
            Dim executionDateFrom As String
            Dim executionDateTo As String

            If isError = False Then
                '顧問先名，事業年度(自，至)取得
                execNodes = DirectCast(instanceList(0), XmlElement).GetElementsByTagName("jpfr-etax-di:EntityName")
                If execNodes.Count = 0 Then
                    isError = True
                    errMsg = "顧問先名が存在しない財務諸表データです。"
                Else
                    companyNameValue = execNodes(0).InnerText
                End If

                execNodes = DirectCast(instanceList(0), XmlElement).GetElementsByTagName("xbrli:startDate")
                If execNodes.Count = 0 Then
                    isError = True
                    errMsg = "事業年度自が存在しない財務諸表データです。"
                Else
                    executionDateFrom = execNodes(0).InnerText
                End If

                ' The three lookups run independently, so when several items are missing, errMsg
                ' keeps the message of the last one checked.
                execNodes = DirectCast(instanceList(0), XmlElement).GetElementsByTagName("xbrli:endDate")
                If execNodes.Count = 0 Then
                    isError = True
                    errMsg = "事業年度至が存在しない財務諸表データです。"
                Else
                    executionDateTo = execNodes(0).InnerText
                End If
            End If

            Dim field_data As Dictionary(Of String, List(Of String))
            Dim string_value As List(Of String)
            Dim csv_format As StringBuilder = Nothing
            If isError = False Then
                'タクソノミより項目名を順番通りに取得
                field_data = New Dictionary(Of String, List(Of String))
                string_value = New List(Of String)
                ' All seven keys are created up front so that the Item lookups further down never
                ' miss, even for absent statements.
                For Each k_type As String In New String() {"BS", "PL", "SC", "SS", "SE", "SR", "NT"}
                    field_data.Add(k_type, New List(Of String))
                Next
                ' The direct children of the first schema are walked in document order, so the CSV
                ' rows follow the taxonomy's element order.
                For Each item As XmlNode In DirectCast(taxonomyList(0), XmlElement).GetElementsByTagName("xsd:schema").Item(0).ChildNodes
                    If item.Attributes.GetNamedItem("name") IsNot Nothing Then
                        Dim type As String = item.Attributes.Item("name").Value.Substring(0, 2).ToUpper
                        If field_data.ContainsKey(type) Then
                            ' A tuple is inserted just before the first element it references, so
                            ' it precedes its members. With list [a, b] and a tuple referencing
                            ' eTaxXBRL:b, the list becomes [a, tuple, b]. A tuple whose reference
                            ' is not yet listed is dropped.
                            If Not item.Attributes.GetNamedItem("substitutionGroup") Is Nothing AndAlso item.Attributes.Item("substitutionGroup").Value = "xbrli:tuple" Then
                                Dim child_element As XmlNodeList = DirectCast(item, XmlElement).GetElementsByTagName("xsd:element")
                                If child_element.Count <> 0 Then
                                    Dim index As Integer = field_data(type).IndexOf(child_element(0).Attributes.Item("ref").Value.Replace("eTaxXBRL:", String.Empty))
                                    If index <> -1 Then
                                        field_data(type).Insert(index, item.Attributes.Item("name").Value)
                                    End If
                                End If
                            Else
                                field_data(type).Add(item.Attributes.Item("name").Value)
                                ' Elements whose type ends in stringItemType are remembered so the
                                ' writers give them type "2" and quote their text.
                                If item.Attributes.GetNamedItem("type") IsNot Nothing Then
                                    If item.Attributes.Item("type").Value.EndsWith("stringItemType") Then
                                        string_value.Add(item.Attributes.Item("name").Value)
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next

                'XBRLから項目名と値を取得
                Dim nameData As New Dictionary(Of String, String)
                ' nameData maps element name to label text, gathered recursively from every
                ' linkbase node.
                For Each item As XmlNode In linkbaseList
                    GetName(item, nameData)
                Next

                ' valueData maps element name to its text. Repeated elements get _2, _3 suffixes
                ' from GetValue.
                Dim valueData As New Dictionary(Of String, String)
                GetValue(DirectCast(instanceList(0), XmlElement), valueData)

                'e-Tax勘定科目の取得
                Dim eTaxKanjoKamokuData As ZaiEtaxKanjoKamokuData
                ' The code table is needed to confirm each element maps to a known e-Tax account
                ' code and to read its title flag and depth.
                Using lg As New ZaiKsCSVKessanshoBusinessLogicGW
                    eTaxKanjoKamokuData = lg.GetETaxKanjoKamokuData(usercontext)
                End Using

                '各々の項目をCSV形式に変換
                csv_format = New StringBuilder
                ' Header values are copied from the XBRL text as they are, without date formatting
                ' or quoting.
                csv_format.AppendFormat("A,BS,,,{0}", vbCrLf)
                csv_format.AppendFormat("B,{1},,,{0}", vbCrLf, companyNameValue)
                csv_format.AppendFormat("C1,{1},,,{0}", vbCrLf, executionDateFrom)
                csv_format.AppendFormat("C2,{1},,,{0}", vbCrLf, executionDateTo)

                csv_format.AppendFormat("貸借対照表,,,,{0}", vbCrLf)
                ' A True result means an element had no matching code. All later sections are
                ' skipped, and the partial text is discarded by the empty return.
                If MakeCSVData(csv_format, field_data.Item("BS"), nameData, valueData, string_value, eTaxKanjoKamokuData) Then
                    isError = True
                    errMsg = "存在しないe-Tax勘定科目コードが設定されています。"
                End If

                If isError = False Then
                    If field_data.Item("PL").Count <> 0 Then
                        csv_format.AppendFormat("A,PL,,,{0}", vbCrLf)
                        csv_format.AppendFormat("損益計算書,,,,{0}", vbCrLf)
                        If MakeCSVData(csv_format, field_data.Item("PL"), nameData, valueData, string_value, eTaxKanjoKamokuData) Then
                            isError = True
                            errMsg = "存在しないe-Tax勘定科目コードが設定されています。"
                        End If
                    End If
                End If

                If isError = False Then
                    If field_data.Item("SC").Count <> 0 Then
                        csv_format.AppendFormat("A,SC,,,{0}", vbCrLf)
                        csv_format.AppendFormat("製造原価報告書,,,,{0}", vbCrLf)
                        If MakeCSVData(csv_format, field_data.Item("SC"), nameData, valueData, string_value, eTaxKanjoKamokuData) Then
                            isError = True
                            errMsg = "存在しないe-Tax勘定科目コードが設定されています。"
                        End If
                    End If
                End If

                ' Only one of SR, SE and SS is written: the first non-empty one in that order.
                ' CSVDataOutput instead picks by a setting.
                If isError = False Then
                    If field_data.Item("SR").Count <> 0 Then
                        csv_format.AppendFormat("A,SR,,,{0}", vbCrLf)
                        csv_format.AppendFormat("損益金の処分表,,,,{0}", vbCrLf)
                        If MakeCSVData(csv_format, field_data.Item("SR"), nameData, valueData, string_value, eTaxKanjoKamokuData) Then
                            isError = True
                            errMsg = "存在しないe-Tax勘定科目コードが設定されています。"
                        End If
                    ElseIf field_data.Item("SE").Count <> 0 Then
                        csv_format.AppendFormat("A,SE,,,{0}", vbCrLf)
                        csv_format.AppendFormat("社員資本等変動計算書,,,,{0}", vbCrLf)
                        If MakeCSVData(csv_format, field_data.Item("SE"), nameData, valueData, string_value, eTaxKanjoKamokuData) Then
                            isError = True
                            errMsg = "存在しないe-Tax勘定科目コードが設定されています。"
                        End If
                    ElseIf field_data.Item("SS").Count <> 0 Then
                        csv_format.AppendFormat("A,SS,,,{0}", vbCrLf)
                        csv_format.AppendFormat("株主資本等変動計算書,,,,{0}", vbCrLf)
                        If MakeCSVData(csv_format, field_data.Item("SS"), nameData, valueData, string_value, eTaxKanjoKamokuData) Then
                            isError = True
                            errMsg = "存在しないe-Tax勘定科目コードが設定されています。"
                        End If
                    End If
                End If
                '注記データがある場合
                If isError = False Then
                    ' Notes go through MakeCSVDataChuki, which expands repeated groups using the
                    ' numbered value keys.
                    If field_data.Item("NT").Count <> 0 Then
                        csv_format.AppendFormat("A,NT,,,{0}", vbCrLf)
                        csv_format.AppendFormat("個別注記表,,,,{0}", vbCrLf)
                        If MakeCSVDataChuki(csv_format, field_data.Item("NT"), nameData, valueData, string_value, eTaxKanjoKamokuData) Then
                            isError = True
                            errMsg = "存在しないe-Tax勘定科目コードが設定されています。"
                        End If
                    End If
                End If
            End If

            ' isMessageShow False suppresses the message entirely. isPreview only changes its
            ' MOTION text.
            If isError Then
                If isMessageShow = True Then
                    UIUtil.ShowMessage(usercontext, "Zai_Err_CSVKessanMultipleFile", "DESCRIPTION", errMsg, "MOTION", If(isPreview, "プレビューを表示できません。", ""), "ERROECONTENTS", "")
                End If
                Return String.Empty
            End If

            resultcode = csv_format.ToString
        Catch ex As Exception
            ' Exceptions are always shown here and never rethrown, so callers only ever see an
            ' empty result.
            UIUtil.ShowErrorMessage("CSV形式データ変換時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
        Return resultcode
    End Function
    ''' <summary>
    ''' データをCSVの記述形式に変換
    ''' </summary>
    ''' <param name="csv">変換後の文字列</param>
    ''' <param name="eTaxKamokuData">出力対象データ</param>
    ''' <param name="eTaxKanjoKamokuData">e-Tax勘定科目データ</param>
    Private Sub MakeCSVDataText(ByRef csv As StringBuilder, ByVal eTaxKamokuData As CZaiCSVKessanshoData, ByVal eTaxKanjoKamokuData As ZaiEtaxKanjoKamokuData)
        ' A fresh counter per call makes duplicate numbering restart for each statement.
        Dim duplicateETaxKamoku As Dictionary(Of String, Integer) = New Dictionary(Of String, Integer)
        For Each eTaxKamokuDataRow As CZaiCSVKessanshoData.C_ZaiCSVKessanshoRow In eTaxKamokuData.C_ZaiCSVKessansho.Rows
            If eTaxKamokuDataRow.eTaxInputNumber > 0 Then
                ' The output code is industry, category and code joined with no separator.
                Dim kamokuCode As String = String.Format("{0}{1}{2}", eTaxKamokuDataRow.eTaxIndustry, eTaxKamokuDataRow.eTaxCategory, eTaxKamokuDataRow.eTaxCode)
                SetCSVRecord(kamokuCode, ConvKanHalfWide(eTaxKamokuDataRow.Name), GetCSVData(eTaxKamokuDataRow), GetCSVDataType(eTaxKamokuDataRow, eTaxKanjoKamokuData), eTaxKamokuDataRow.Indent, csv, duplicateETaxKamoku)
            End If
        Next
    End Sub

    ''' <summary>
    ''' CSV1行分のデータ追加
    ''' </summary>
    ''' <param name="kamokuCode">勘定科目コード</param>
    ''' <param name="kamokuName">勘定科目名称</param>
    ''' <param name="data">データ</param>
    ''' <param name="dataType">データ種別</param>
    ''' <param name="Indent">インデント数</param>
    ''' <param name="csv">出力するCSV</param>
    ''' <param name="duplicateETaxKamoku">重複配置されるe-Tax勘定科目</param>
    Private Sub SetCSVRecord(ByVal kamokuCode As String, ByVal kamokuName As String, ByVal data As String, ByVal dataType As String, ByVal Indent As Integer, ByRef csv As StringBuilder, ByRef duplicateETaxKamoku As Dictionary(Of String, Integer))
        Dim branchNumber As String = String.Empty
        ' The first occurrence of a code gets no suffix. Later ones get -1, -2 and so on, so a
        ' code X used three times is written as X, X-1, X-2.
        If duplicateETaxKamoku.ContainsKey(kamokuCode) Then
            duplicateETaxKamoku(kamokuCode) += 1
            branchNumber = "-" & duplicateETaxKamoku(kamokuCode).ToString
        Else
            duplicateETaxKamoku.Add(kamokuCode, 0)
        End If
        ' Fields are name, data (blanked for type "T"), type, level (Indent + 2, so indent 0 gives
        ' level 2) and the suffixed code. Only the name goes through
        ' CSVValueDoubleQuoteSupplement; data arrives already quoted from GetCSVData when it is
        ' text.
        csv.AppendFormat("{1},{2},{3},{4},{5}{0}", vbCrLf, CSVValueDoubleQuoteSupplement(kamokuName), If(dataType = "T", "", data), dataType, Indent + 2, String.Format("{0}{1}", kamokuCode, branchNumber))
    End Sub

    ''' <summary>
    ''' データをCSVの記述形式に変換
    ''' </summary>
    ''' <param name="csv">変換後の文字列</param>
    ''' <param name="data">注記データ</param>
    Private Sub MakeCSVDataTextChuki(ByRef csv As StringBuilder, ByVal data As CZaiCSVKessanshoData, ByVal eTaxKanjoKamokuData As ZaiEtaxKanjoKamokuData)
        ' branchNumber is shared ByRef with every SetCSVRecordChuki call, so child rows keep the
        ' suffix of the last owner written. ownerRow is the current repeat owner, and
        ' repeatOwnerCode holds the child codes seen since that owner.
        Dim duplicateETaxKamoku As Dictionary(Of String, Integer) = New Dictionary(Of String, Integer)
        Dim branchNumber As Integer = 0
        Dim ownerRow As CZaiCSVKessanshoData.C_ZaiCSVKessanshoRow = Nothing
        Dim repeatOwnerCode As New List(Of String)
        For Each eTaxKamokuDataRow As CZaiCSVKessanshoData.C_ZaiCSVKessanshoRow In data.C_ZaiCSVKessansho.Rows
            If eTaxKamokuDataRow.eTaxInputNumber > 0 Then
                Dim kamokuCode As String = String.Format("{0}{1}{2}", eTaxKamokuDataRow.eTaxIndustry, eTaxKamokuDataRow.eTaxCategory, eTaxKamokuDataRow.eTaxCode)
                ' eTaxRepeatSetKbn selects the handling: 0 is an ordinary row, 1 a repeat owner, 2
                ' is skipped, and 3 is a repeat child.
                Select Case eTaxKamokuDataRow.eTaxRepeatSetKbn
                    Case 0
                        '通常項目
                        ownerRow = Nothing
                        ' An ordinary row ends any open repeat group before it is written.
                        repeatOwnerCode.Clear()
                        SetCSVRecordChuki(kamokuCode, ConvKanHalfWide(eTaxKamokuDataRow.Name), GetCSVData(eTaxKamokuDataRow), GetCSVDataType(eTaxKamokuDataRow, eTaxKanjoKamokuData), eTaxKamokuDataRow.Indent, eTaxKamokuDataRow.eTaxRepeatSetKbn, branchNumber, csv, duplicateETaxKamoku)
                    ' An owner row starts a new group and is written with kbn 1, so it advances
                    ' its own duplicate counter and sets branchNumber.
                    Case 1
                        '親場合
                        ownerRow = eTaxKamokuDataRow
                        repeatOwnerCode.Clear()
                        SetCSVRecordChuki(kamokuCode, ConvKanHalfWide(eTaxKamokuDataRow.Name), GetCSVData(eTaxKamokuDataRow), GetCSVDataType(eTaxKamokuDataRow, eTaxKanjoKamokuData), eTaxKamokuDataRow.Indent, eTaxKamokuDataRow.eTaxRepeatSetKbn, branchNumber, csv, duplicateETaxKamoku)
                        ' With a content code, two extra "2" rows follow one level deeper: the
                        ' code-table entry for eTaxChukiContentCode carrying the row's quoted
                        ' name, then that entry's own ChukiContentCode carrying the quoted Naiyo.
                        If eTaxKamokuDataRow.eTaxChukiContentCode <> String.Empty Then
                            Dim eTaxKamokuChukiContentCodeRow As ZaiEtaxKanjoKamokuData.M_ZaiEtaxKanjoKamokuRow = GetETaxKamokuRowChuki(eTaxKamokuDataRow.eTaxChukiContentCode, eTaxKanjoKamokuData)
                            If eTaxKamokuChukiContentCodeRow IsNot Nothing Then
                                SetCSVRecordChuki(eTaxKamokuDataRow.eTaxChukiContentCode, ConvKanHalfWide(eTaxKamokuChukiContentCodeRow.KamokuName), ControlChars.Quote & ConvKanHalfWide(eTaxKamokuDataRow.Name) & ControlChars.Quote, "2", eTaxKamokuDataRow.Indent + 1, eTaxKamokuChukiContentCodeRow.RepeatSetKbn, branchNumber, csv, duplicateETaxKamoku)

                                Dim eTaxKamokuNaiyoCodeRow As ZaiEtaxKanjoKamokuData.M_ZaiEtaxKanjoKamokuRow = GetETaxKamokuRowChuki(eTaxKamokuChukiContentCodeRow.ChukiContentCode, eTaxKanjoKamokuData)
                                If eTaxKamokuNaiyoCodeRow IsNot Nothing Then
                                    SetCSVRecordChuki(eTaxKamokuChukiContentCodeRow.ChukiContentCode, ConvKanHalfWide(eTaxKamokuNaiyoCodeRow.KamokuName), ControlChars.Quote & eTaxKamokuDataRow.Naiyo & ControlChars.Quote, "2", eTaxKamokuDataRow.Indent + 1, eTaxKamokuChukiContentCodeRow.RepeatSetKbn, branchNumber, csv, duplicateETaxKamoku)
                                End If
                            End If
                        End If
                    ' Kbn 2 rows write nothing, but their code is still recorded in
                    ' repeatOwnerCode below.
                    Case 2
                        '子供は見せかけスキップ
                    Case 3
                        'コピー用ダミー行
                        Dim repeatKamoku As List(Of ZaiEtaxKanjoKamokuData.M_ZaiEtaxKanjoKamokuRow) = (From x In eTaxKanjoKamokuData.M_ZaiEtaxKanjoKamoku
                                                                                                        Where x.Industry = eTaxKamokuDataRow.eTaxIndustry _
                                                                                                        AndAlso x.Category = eTaxKamokuDataRow.eTaxCategory _
                                                                                                        AndAlso x.Code < eTaxKamokuDataRow.eTaxCode _
                                                                                                        AndAlso x.RepeatSetKbn = 1
                                                                                                        Order By x.Code Descending).ToList
                        ' repeatKamoku is ordered by code descending, so index 0 is the nearest
                        ' owner entry whose code sorts below this child within the same industry
                        ' and category. Codes are compared as strings.
                        If repeatKamoku.Count <> 0 Then
                            ' When no owner is open, or the open one is not that nearest owner, a
                            ' detached owner row is built from the table entry and written, and a
                            ' new group starts.
                            If ownerRow Is Nothing OrElse (eTaxKamokuDataRow.eTaxCategory = ownerRow.eTaxCategory AndAlso
                            repeatKamoku(0).Category = ownerRow.eTaxCategory AndAlso repeatKamoku(0).Code = ownerRow.eTaxCode) = False Then
                                '繰返しのコピー元を取得
                                ownerRow = MakeOwnerRepeatRowChuki(data.C_ZaiCSVKessansho.NewC_ZaiCSVKessanshoRow, eTaxKamokuDataRow, repeatKamoku(0))
                                repeatOwnerCode.Clear()
                                SetCSVRecordChuki(String.Format("{0}{1}{2}", ownerRow.eTaxIndustry, ownerRow.eTaxCategory, ownerRow.eTaxCode), ConvKanHalfWide(ownerRow.Name), GetCSVData(ownerRow), GetCSVDataType(ownerRow, eTaxKanjoKamokuData), ownerRow.Indent, ownerRow.eTaxRepeatSetKbn, branchNumber, csv, duplicateETaxKamoku)
                            End If
                        End If
                        ' Seeing a child code again means a new repetition. The owner is written
                        ' once more when the parts of the row's Code and the owner's Code before
                        ' the first "-" are equal. That bumps the owner's counter, so following
                        ' children get the next -n suffix.
                        If repeatOwnerCode.Contains(kamokuCode) = True Then
                            If eTaxKamokuDataRow.Code.Split("-")(0) = ownerRow.Code.Split("-")(0) Then
                                SetCSVRecordChuki(String.Format("{0}{1}{2}", ownerRow.eTaxIndustry, ownerRow.eTaxCategory, ownerRow.eTaxCode), ConvKanHalfWide(ownerRow.Name), GetCSVData(ownerRow), GetCSVDataType(ownerRow, eTaxKanjoKamokuData), ownerRow.Indent, ownerRow.eTaxRepeatSetKbn, branchNumber, csv, duplicateETaxKamoku)
                            End If
                        End If

                        ' Child rows take their label from eTaxKamokuName rather than Name and sit
                        ' one level below the owner.
                        SetCSVRecordChuki(kamokuCode, ConvKanHalfWide(eTaxKamokuDataRow.eTaxKamokuName), GetCSVData(eTaxKamokuDataRow), GetCSVDataType(eTaxKamokuDataRow, eTaxKanjoKamokuData), ownerRow.Indent + 1, eTaxKamokuDataRow.eTaxRepeatSetKbn, branchNumber, csv, duplicateETaxKamoku)
                        ' A child with a content code adds a row carrying its quoted Naiyo under
                        ' the content code name, with the same branch suffix.
                        If eTaxKamokuDataRow.eTaxChukiContentCode <> String.Empty Then
                            SetCSVRecordChuki(eTaxKamokuDataRow.eTaxChukiContentCode, ConvKanHalfWide(eTaxKamokuDataRow.eTaxChukiContentName), ControlChars.Quote & eTaxKamokuDataRow.Naiyo & ControlChars.Quote, GetCSVDataType(eTaxKamokuDataRow, eTaxKanjoKamokuData), ownerRow.Indent + 1, eTaxKamokuDataRow.eTaxRepeatSetKbn, branchNumber, csv, duplicateETaxKamoku)
                        End If
                End Select
                ' Kbn 2 and 3 codes are recorded so that a repeat of any of them triggers the
                ' owner rewrite above.
                If eTaxKamokuDataRow.eTaxRepeatSetKbn > 1 Then
                    repeatOwnerCode.Add(kamokuCode)
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Fills a detached row with the owner entry's code, name and RepeatSetKbn. It copies Indent,
    ''' DataType and Code from the child, so the synthetic owner shares the child's level and passes
    ''' the Code-prefix test in MakeCSVDataTextChuki.
    ''' </summary>
    Private Function MakeOwnerRepeatRowChuki(ByVal parentRow As CZaiCSVKessanshoData.C_ZaiCSVKessanshoRow, ByVal row As CZaiCSVKessanshoData.C_ZaiCSVKessanshoRow, ByVal kamokuRow As ZaiEtaxKanjoKamokuData.M_ZaiEtaxKanjoKamokuRow) As CZaiCSVKessanshoData.C_ZaiCSVKessanshoRow
        parentRow.eTaxIndustry = kamokuRow.Industry
        parentRow.eTaxCategory = kamokuRow.Category
        parentRow.eTaxCode = kamokuRow.Code
        parentRow.Name = kamokuRow.KamokuName
        parentRow.eTaxKamokuName = kamokuRow.KamokuName
        parentRow.Indent = row.Indent
        parentRow.DataType = row.DataType
        parentRow.Code = row.Code
        parentRow.eTaxRepeatSetKbn = kamokuRow.RepeatSetKbn
        Return parentRow
    End Function

    ''' <summary>
    ''' CSV1行分のデータ追加
    ''' </summary>
    ''' <param name="kamokuCode">勘定科目コード</param>
    ''' <param name="kamokuName">勘定科目名称</param>
    ''' <param name="data">データ</param>
    ''' <param name="dataType">データ種別</param>
    ''' <param name="Indent">インデント数</param>
    ''' <param name="csv">出力するCSV</param>
    ''' <param name="duplicateETaxKamoku">重複配置されるe-Tax勘定科目</param>
    Private Sub SetCSVRecordChuki(ByVal kamokuCode As String, ByVal kamokuName As String, ByVal data As String, ByVal dataType As String, ByVal Indent As Integer,
                                  ByVal repeatSetKbn As Integer, ByRef branchNumber As Integer, ByRef csv As StringBuilder, ByRef duplicateETaxKamoku As Dictionary(Of String, Integer))
        Dim branch As String = String.Empty
        ' Only rows with kbn 0 or 1 touch the counters and reset branchNumber. Child rows (2 or
        ' more) leave it as set by the last owner or ordinary row.
        If repeatSetKbn < 2 Then
            If duplicateETaxKamoku.ContainsKey(kamokuCode) Then
                duplicateETaxKamoku(kamokuCode) += 1
                branchNumber = duplicateETaxKamoku(kamokuCode)
            Else
                duplicateETaxKamoku.Add(kamokuCode, 0)
                branchNumber = 0
            End If
        End If
        ' A suffix is added only for a non-zero branch. For example, an owner written a second
        ' time gets count 1, so it and its children carry -1.
        If branchNumber <> 0 Then branch = "-" & branchNumber.ToString
        csv.AppendFormat("{1},{2},{3},{4},{5}{0}", vbCrLf, CSVValueDoubleQuoteSupplement(kamokuName), If(dataType = "T", "", data), dataType, Indent + 2, String.Format("{0}{1}", kamokuCode, branch))
    End Sub

    ''' <summary>
    ''' Returns "T" when the code-table entry is a title, "2" for any other NT (notes) row, and "1"
    ''' otherwise. SetCSVRecord blanks the data of "T" rows.
    ''' </summary>
    Private Function GetCSVDataType(ByVal row As CZaiCSVKessanshoData.C_ZaiCSVKessanshoRow, ByVal eTaxKanjoKamokuData As ZaiEtaxKanjoKamokuData) As String
        Dim eTaxData As ZaiEtaxKanjoKamokuData.M_ZaiEtaxKanjoKamokuRow = GetETaxData(row.eTaxIndustry, row.eTaxCategory, row.eTaxCode, eTaxKanjoKamokuData)
        If eTaxData.IsTitle Then
            '見出し
            Return "T"
        ElseIf row.eTaxIndustry = "NT" Then
            '個別注記
            '明細行で科目と内容
            Return "2"
        End If
        '数値行
        Return "1"
    End Function
    ''' <summary>
    ''' Chooses the data field by DataType. Any DataType other than 0, 1 or 2 falls through and
    ''' yields Nothing, which AppendFormat writes as an empty field.
    ''' </summary>
    Private Function GetCSVData(ByVal row As CZaiCSVKessanshoData.C_ZaiCSVKessanshoRow) As String
        Select Case row.DataType
            Case 0
                'Title
                If row.eTaxIndustry = "SC" Then
                    ' Among DataType 0 rows, only SC rows output their Kingaku. All others give an
                    ' empty field.
                    Return row.Kingaku.ToString
                End If
                Return String.Empty
            Case 1
                '金額
                If row.eTaxIndustry = "NT" Then
                    ' For notes rows, the widened Name is output in quotes when a content code is
                    ' set or Indent is 0, otherwise Naiyo in quotes. Embedded quotes are not
                    ' doubled; CSVDataOutput rejects quote-comma pairs before this point.
                    If (row.eTaxChukiContentCode <> String.Empty) OrElse (row.Indent = 0) Then
                        ' 内容が存在する場合
                        Return ControlChars.Quote & ConvKanHalfWide(row.Name) & ControlChars.Quote  'データが括弧で囲まれる
                    Else
                        ' 内容が存在しない場合
                        Return ControlChars.Quote & row.Naiyo & ControlChars.Quote 'データが括弧で囲まれる
                    End If
                End If
                ' Non-notes DataType 1 rows, and DataType 2 rows, output Kingaku via ToString.
                Return row.Kingaku.ToString
            Case 2
                '内容
                Return row.Kingaku.ToString
        End Select
    End Function

    ''' <summary>
    ''' Matches industry, category and code separately and returns Nothing when no entry matches.
    ''' </summary>
    Private Function GetETaxData(ByVal industry As String, ByVal category As String, ByVal code As String, ByVal eTaxKanjoKamokuData As ZaiEtaxKanjoKamokuData) As ZaiEtaxKanjoKamokuData.M_ZaiEtaxKanjoKamokuRow
        Return (From x In eTaxKanjoKamokuData.M_ZaiEtaxKanjoKamoku
                Where x.Industry = industry _
                AndAlso x.Category = category _
                AndAlso x.Code = code).FirstOrDefault
    End Function

    ''' <summary>
    ''' Matches the joined industry, category and code against one full code string, as stored in
    ''' eTaxChukiContentCode and ChukiContentCode.
    ''' </summary>
    Private Function GetETaxKamokuRowChuki(ByVal eTaxCode As String, ByVal eTaxKanjoKamokuData As ZaiEtaxKanjoKamokuData) As ZaiEtaxKanjoKamokuData.M_ZaiEtaxKanjoKamokuRow
        Return (From x In eTaxKanjoKamokuData.M_ZaiEtaxKanjoKamoku
                Where x.Industry & x.Category &
                      x.Code = eTaxCode).FirstOrDefault
    End Function

    ''' <summary>
    ''' データをCSVの記述行に変換
    ''' </summary>
    ''' <param name="csv">変換後の文字列</param>
    ''' <param name="sortData">ソートされた項目</param>
    ''' <param name="nameData">XBRLの項目名</param>
    ''' <param name="valueData">XBRLの値</param>
    ''' <param name="stringValue">値が文字列である項目の一覧</param>
    ''' <param name="eTaxKanjoKamokuData">XBRL勘定科目</param>
    Private Function MakeCSVData(ByRef csv As StringBuilder, ByVal sortData As List(Of String), ByVal nameData As Dictionary(Of String, String), ByVal valueData As Dictionary(Of String, String), ByVal stringValue As List(Of String), ByVal eTaxKanjoKamokuData As ZaiEtaxKanjoKamokuData) As Boolean
        ' oldchild holds the previous item's depth. -1 marks the first item, so the first level is
        ' always 2.
        Dim oldchild As Integer = -1
        Dim branch As Integer
        For Each item As String In sortData
            Dim check_item As String = item
            ' BS and PL prefixes are stripped before lookup and output. Any "-" suffix is dropped
            ' for the lookup but kept in the written code.
            If check_item.StartsWith("BS") OrElse check_item.StartsWith("PL") Then
                check_item = check_item.Substring(2)
            End If
            Dim kamoku As ZaiEtaxKanjoKamokuData.M_ZaiEtaxKanjoKamokuRow = (From x In eTaxKanjoKamokuData.M_ZaiEtaxKanjoKamoku Where x.Industry & x.Category & x.Code = check_item.Split("-")(0)).FirstOrDefault
            If kamoku IsNot Nothing Then
                ' Titles become "T", elements of a string type "2", and everything else "1".
                Dim TypeStr As String = If(kamoku.IsTitle, "T", If(stringValue.Contains(item), "2", "1"))
                ' Level rule: the first item is 2, a deeper item adds one to the previous level, a
                ' shallower item jumps to its own Depth, and equal depth keeps the level. Depths
                ' 1,2,2,1 give levels 2,3,3,1.
                If oldchild = -1 Then
                    branch = 2
                ElseIf oldchild > kamoku.Depth Then
                    branch = kamoku.Depth
                ElseIf oldchild < kamoku.Depth Then
                    branch += 1
                End If
                oldchild = kamoku.Depth
                ' A missing label or value gives an empty field. Type "2" values have LF turned
                ' into CRLF before quoting, so multi-line text gets wrapped. Numeric values are
                ' written as they are.
                csv.AppendFormat("{1},{2},{3},{4},{5}{0}", vbCrLf, If(nameData.ContainsKey(item), CSVValueDoubleQuoteSupplement(nameData(item)), ""), If(valueData.ContainsKey(item), If(TypeStr = "2", CSVValueDoubleQuoteSupplement(valueData(item).Replace(vbLf, vbCrLf)), valueData(item)), ""), TypeStr, branch, check_item)
            Else
                ' The first element without a code-table entry stops the statement. Lines already
                ' appended stay in csv, but the caller discards them.
                Return True
            End If
        Next
        Return False
    End Function
    ''' <summary>
    ''' データをCSVの記述行に変換(個別注記表)
    ''' </summary>
    ''' <param name="csv">変換後の文字列</param>
    ''' <param name="sortData">ソートされた項目</param>
    ''' <param name="nameData">XBRLの項目名</param>
    ''' <param name="valueData">XBRLの値</param>
    ''' <param name="stringValue">値が文字列である項目の一覧</param>
    ''' <param name="eTaxKanjoKamokuData">XBRL勘定科目</param>
    Private Function MakeCSVDataChuki(ByRef csv As StringBuilder, ByVal sortData As List(Of String), ByVal nameData As Dictionary(Of String, String), ByVal valueData As Dictionary(Of String, String), ByVal stringValue As List(Of String), ByVal eTaxKanjoKamokuData As ZaiEtaxKanjoKamokuData) As Boolean
        Dim oldchild As Integer = -1
        Dim branch As Integer
        For Each item As String In sortData
            ' repeatCode keeps the "-n" part only when the name has exactly one hyphen. It is
            ' re-appended to every column's key below.
            Dim itemParts As String() = item.Split("-")
            Dim check_item As String = item
            check_item = check_item.Split("-")(0)
            Dim repeatCode As String = If(itemParts.Length = 2, "-" & itemParts(1), "")
            Dim kamoku As ZaiEtaxKanjoKamokuData.M_ZaiEtaxKanjoKamokuRow = (From x In eTaxKanjoKamokuData.M_ZaiEtaxKanjoKamoku Where x.Industry & x.Category & x.Code = check_item).FirstOrDefault
            If kamoku IsNot Nothing Then
                Dim repeatCount As Integer = 1
                Dim repeatItemCodes As List(Of String) = New List(Of String)
                repeatItemCodes.Add(check_item)
                ' Child entries (RepeatSetKbn above 1) are skipped, because they are written as
                ' columns of their owner.
                If kamoku.RepeatSetKbn > 1 Then
                    Continue For
                ElseIf kamoku.RepeatSetKbn = 1 Then
                    ' An owner collects the NT entries whose joined code sorts after it, taken in
                    ' InputNumber order, and stops at the first entry that is not a child.
                    For Each repeatKamoku As ZaiEtaxKanjoKamokuData.M_ZaiEtaxKanjoKamokuRow In (From x In eTaxKanjoKamokuData.M_ZaiEtaxKanjoKamoku Where x.Industry = "NT" AndAlso x.Industry & x.Category & x.Code > check_item).OrderBy(Function(x) x.InputNumber)
                        If repeatKamoku.RepeatSetKbn <= 1 Then Exit For
                        repeatItemCodes.Add(repeatKamoku.Industry & repeatKamoku.Category & repeatKamoku.Code)
                    Next
                    ' The repeat count is the largest numeric suffix among the owner's value keys.
                    ' Keys X, X_2 and X_3 give 3. With no suffixed key the count stays 1.
                    Dim repeatValueKey As KeyValuePair(Of String, String) = valueData.Where(Function(x) x.Key.StartsWith(item & "_")).OrderByDescending(Function(x) Val(x.Key.Split("_")(1))).ElementAtOrDefault(0)
                    If repeatValueKey.Key IsNot Nothing Then
                        If repeatValueKey.Key.Split("_").Length <> 1 Then
                            repeatCount = CInt(repeatValueKey.Key.Split("_")(1))
                        End If
                    End If
                End If
                ' Each repetition writes every collected column. Table 1 reads the plain key and
                ' later tables read key_N, so column c in table 2 reads c_2.
                For table As Integer = 1 To repeatCount
                    For Each column As String In repeatItemCodes
                        kamoku = (From x In eTaxKanjoKamokuData.M_ZaiEtaxKanjoKamoku Where x.Industry & x.Category & x.Code = column).FirstOrDefault
                        ' The level is updated for every column, even one skipped below for
                        ' lacking a label.
                        Dim TypeStr As String = If(kamoku.IsTitle, "T", If(stringValue.Contains(column) = False, "1", "2"))
                        If oldchild = -1 Then
                            branch = 2
                        ElseIf oldchild > kamoku.Depth Then
                            branch = kamoku.Depth
                        ElseIf oldchild < kamoku.Depth Then
                            branch += 1
                        End If
                        oldchild = kamoku.Depth
                        Dim keyName As String = String.Format("{0}{1}", column, repeatCode)
                        Dim valueKey As String = String.Format("{0}{1}", keyName, If(table = 1, "", "_" & table.ToString))
                        ' A column is written only when it has a label. Unlike MakeCSVData, a
                        ' title here always gets an empty value.
                        If nameData.ContainsKey(keyName) Then
                            csv.AppendFormat("{1},{2},{3},{4},{5}{0}", vbCrLf, CSVValueDoubleQuoteSupplement(nameData(keyName)), If(valueData.ContainsKey(valueKey), If(TypeStr <> "T", CSVValueDoubleQuoteSupplement(valueData(valueKey).Replace(vbLf, vbCrLf)), ""), ""), TypeStr, branch, keyName)
                        End If
                    Next
                Next
            Else
                Return True
            End If
        Next
        Return False
    End Function
    ''' <summary>
    ''' XBRLのデータから設定した項目名を探索して配置したValueとともに取得
    ''' </summary>
    ''' <param name="nodes">取得対象のノード</param>
    ''' <param name="values">出力先</param>
    Private Sub GetName(ByVal nodes As XmlNode, ByVal values As Dictionary(Of String, String))
        ' Walks the whole subtree recursively, including below matched nodes. The key is the
        ' xlink:label with the label_eTaxXBRL_ prefix removed.
        For Each item As XmlNode In nodes.ChildNodes
            ' Labels with empty text are ignored. A second label with the same key makes
            ' Dictionary.Add throw, which XBRLtoCSVConvert's Catch reports.
            If item.Attributes IsNot Nothing AndAlso Not item.Attributes.GetNamedItem("xlink:label") Is Nothing AndAlso item.Attributes("xlink:label").Value.StartsWith("label_eTaxXBRL_") AndAlso item.InnerText <> "" Then
                values.Add(item.Attributes("xlink:label").Value.Replace("label_eTaxXBRL_", ""), item.InnerText)
            End If
            If item.HasChildNodes Then
                GetName(item, values)
            End If
        Next
    End Sub
    ''' <summary>
    ''' XBRLのデータから値を探索してValueとともに取得
    ''' </summary>
    ''' <param name="nodes">取得対象のノード</param>
    ''' <param name="values">出力先</param>
    Private Sub GetValue(ByVal nodes As XmlNode, ByVal values As Dictionary(Of String, String))
        ' Every node is descended into, so values nested inside tuples are captured too.
        For Each item As XmlNode In nodes.ChildNodes
            Dim node As XmlNode = item
            ' Only elements in the eTaxXBRL prefix are recorded, keyed by local name.
            If item.Prefix = "eTaxXBRL" Then
                If values.ContainsKey(node.LocalName) Then
                    ' The suffix is one more than the number of keys already equal to the name or
                    ' to name_digits. The second occurrence of X becomes X_2 and the third becomes
                    ' X_3.
                    Dim id As Integer = values.Where(Function(x) Regex.IsMatch(x.Key, "^" & Regex.Escape(node.LocalName) & "(_\d+)?$")).Count
                    values.Add(String.Format("{0}_{1}", node.LocalName, id + 1), node.InnerText)
                Else
                    values.Add(node.LocalName, node.InnerText)
                End If
            End If
            If node.HasChildNodes Then
                GetValue(node, values)
            End If
        Next
    End Sub

    ''' <summary>文字列から使用できない文字のみを返す</summary>
    ''' <param name="text">対象文字列</param>
    ''' <param name="isUnCheckCRLF">改行文字チェックの有無</param>
    Private Function CheckPermitChr(ByVal text As String, Optional ByVal isUnCheckCRLF As Boolean = False) As String
        ' Returns only the offending characters, in order and with repeats. An empty result means
        ' every character is allowed.
        Dim error_text As New StringBuilder
        For Each item As Char In text.ToCharArray
            ' A character passes when it is in PermitChr.PermitChr or matches KanaCheckRegex.
            ' Characters matched by the regex are the ones ConvKanHalfWide widens.
            If PermitChr.PermitChr.Contains(item) = False AndAlso PermitChr.KanaCheckRegex.IsMatch(item) = False Then
                ' With isUnCheckCRLF, characters in PermitChr.ControlChr are also accepted.
                If isUnCheckCRLF = False OrElse (isUnCheckCRLF AndAlso PermitChr.ControlChr.Contains(item) = False) Then
                    error_text.Append(item)
                End If
            End If
        Next

        Return error_text.ToString
    End Function

    ''' <summary>KanaCheckRegexに一致する文字を全角にする</summary>
    ''' <param name="text">対象文字列</param>
    Private Function ConvKanHalfWide(ByVal text As String) As String
        ' Consecutive matched characters are buffered in checkText and widened as one string, so
        ' StrConv sees them together rather than one at a time.
        Dim result As New StringBuilder
        Dim checkText As New StringBuilder

        ' Characters that do not match are copied unchanged, after any pending run has been
        ' flushed.
        For Each Item As Char In text.ToCharArray
            If PermitChr.KanaCheckRegex.IsMatch(Item) Then
                checkText.Append(Item)
            Else
                If checkText.Length <> 0 Then
                    result.Append(StrConv(checkText.ToString, vbWide))
                    checkText.Length = 0
                End If
                result.Append(Item)
            End If
        Next
        ' A run at the very end of the text has no following character to trigger the flush, so it
        ' is widened here.
        If checkText.Length <> 0 Then
            result.Append(StrConv(checkText.ToString, vbWide))
        End If

        Return result.ToString
    End Function

    ''' <summary>CSV出力時の記号による問題を防ぐため値を補足する</summary>
    ''' <param name="value">補足する値</param>
    ''' <remarks>ダブルクォートおよびカンマ・改行を含む場合、" "を値の両端に追加する</remarks>
    Private Function CSVValueDoubleQuoteSupplement(ByVal value As String) As String
        ' Wraps the value in quotes when it contains a quote, a comma or CRLF. A lone LF does not
        ' trigger wrapping, and inner quotes are not doubled. For example a,b becomes "a,b".
        Return If(value.IndexOf(ControlChars.Quote) <> -1 OrElse value.IndexOf(",") <> -1 OrElse value.IndexOf(vbNewLine) <> -1, ControlChars.Quote & value & ControlChars.Quote, value)
    End Function
End Class
