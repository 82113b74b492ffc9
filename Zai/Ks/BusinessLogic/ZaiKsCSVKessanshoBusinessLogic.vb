' Validates and merges uploaded CSV statements, and also builds CSV statement tables from stored
' statement data with eTax account codes attached. On the import path MakeCSVDataMergeAndCheck
' reads each file as Shift_JIS and passes its text to AnalyzeCSV. AnalyzeCSV pulls records through
' GetOneLineData, checks header order and row contents, and collects each statement block in one
' HeaderData instance shared by all files, so client name, period dates and statement types can be
' compared across files. On the export path GetData loads the statement report, checks
' preconditions and loads the mapping masters. It then reshapes the datasets in place and only
' afterwards converts each into a CSV table, because the converters read both the reshaped rows
' and the mapping data stored on the result. SaveData replaces the client's mapping rows in one
' transaction.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports ZaiFw = Jalnorex.Ixvorio.Zai.Fw
Imports ZaiFw2 = Jalnorex.Ixvorio.Zai.Fw2

''' <summary>
''' CSV決算書出力ビジネスロジック
''' </summary>
''' <remarks></remarks>
Public Class ZaiKsCSVKessanshoBusinessLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Collects header values and statement blocks across all files of one MakeCSVDataMergeAndCheck
    ''' call. The first file to supply a value sets it, and later files must repeat it exactly.
    ''' </summary>
    Private Class HeaderData

        Public isFast As Boolean = False

        ''' <summary>
        ''' Empty means no B row has been read yet. The stored value is the raw column text, and
        ''' later files are compared against it unchanged.
        ''' </summary>
        Public KomonsakiName As String = String.Empty
        ''' <summary>
        ''' Period start and end are held normalised to yyyy-MM-dd, so two files that write the same
        ''' date in different formats compare equal. Each stays empty until its first C1 or C2 row.
        ''' </summary>
        Public FromJigyoNendo As String = String.Empty
        Public ToJigyoNendo As String = String.Empty

        ''' <summary>
        ''' Keyed by statement type. A key added with a Nothing value marks the type as seen, so a
        ''' repeat in any file is rejected. The builder holding the block's rows replaces that value
        ''' when the block ends.
        ''' </summary>
        Public TypeList As New Dictionary(Of String, StringBuilder)

    End Class

#Region "変数"

    ''' <summary>
    ''' 決算書の種類
    ''' </summary>
    ''' <remarks></remarks>
    Private ReadOnly TypeText As List(Of String) = New List(Of String)({"BS", "PL", "SC", "SS", "SE", "SR", "NT"})

    ''' <summary>
    ''' 使用可能文字情報
    ''' </summary>
    ''' <remarks></remarks>
    Private PermitChr As New ZaiKsCSVKessanPermitChrData
    ''' <summary>
    ''' 科目が出力させない科目曹清
    ''' </summary>
    ''' <remarks></remarks>
    Private ReadOnly NoOutputKamokuList As List(Of String) = New List(Of String) From {"14", "22133200002000", "225", "226", "227", "22300000000000", "22400000000000", "31111110074000", "31200000000000", "31220000047000", "31220000048000", "31220000049000", "32000000000000", "41110000000000", "41120000000000", "41130000000000", "41140000000000", "41508000000000", "41509000000000", "41510000000000", "41511000000000", "41512000000000", "41513000000000", "42000000000000"}

    ''' <summary>
    ''' インデントを行う科目
    ''' </summary>
    ''' <remarks></remarks>
    Private ReadOnly IndentUpList As List(Of String) = New List(Of String) From {"22300000001000", "22400000001000"}

    ' 仕入高と経費のタイトル行の金額を入れ替える項目
    Private ReadOnly IgyoTitleKingakuSwapKamoku As List(Of String) = New List(Of String) From {"11000000000000", "12000000000000", "12100000000000", "12200000000000", "12300000000000", "13000000000000", "21100000000000", "21200000000000"}
    ' 損益の最終仕入高と最終経費に金額を設定するタイトル
    Private IgyoTitleKingakuSetKamoku As List(Of String) = New List(Of String) From {"31210000000000", "31220000000000"}
    ' 損益のタイトルの後に金額のある行を削除する項目
    Private IgyoRemoveGokei As List(Of String) = New List(Of String) From {"22100000000000", "22120000000000", "22124000000000", "22120000000000", "22130000000000", "22133000000000"}

    ''' <summary>
    ''' Renban values that GetDataTypeKabuShain classifies as title-category rows in the equity
    ''' statement CSV.
    ''' </summary>
    Private ReadOnly TitleRenban As List(Of Integer) = New List(Of Integer) From {81, 82, 83, 84}
    ''' <summary>
    ''' Renban values that GetDataTypeKabuShain classifies as total rows; every other Renban becomes
    ''' a title-indent row.
    ''' </summary>
    Private ReadOnly TotalRenban As List(Of Integer) = New List(Of Integer) From {91, 92}
    ''' <summary>
    ''' Codes built by CreateKabunusiMappingCode that FluctuationStatementControl drops. For
    ''' example, prefix "SS" with SortNo "1324" and Renban 90 gives "SS" + "13240" + "00090", which
    ''' is the first entry.
    ''' </summary>
    Private ReadOnly NoOutputKabunushiMappingCode As List(Of String) = New List(Of String) From {"SS1324000090", "SS3111000091", "SE1324000090", "SE3111000091"}

#End Region

#Region "パブリックメソッド"

    ''' <summary>
    ''' 前期決算科目マスタデータの取得
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns>前期決算科目マスタデータ</returns>
    ''' <remarks></remarks>
    Public Function GetETaxKanjoKamokuData(ByVal userContext As UserContextData) As ZaiEtaxKanjoKamokuData
        ' Reads the eTax account master for the current office and client with no outside
        ' connection or transaction. AnalyzeCSV uses it to validate account codes, and GetData
        ' stores it on the result for SetETaxKamokuData.
        With New ZaiFw.DataAccess.ZaiEtaxKanjoKamokuDac
            Return .SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        End With
    End Function

    ''' <summary>
    ''' eTax勘定科目マッピングを保存する
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="ds"></param>
    ''' <returns>0:正常終了</returns>
    ''' <remarks></remarks>
    Public Function SaveData(ByVal userContext As UserContextData, ds As ZaiEtaxKanjoKamokuMappingData) As Integer
        Dim conn As SqlConnection
        Dim tran As SqlTransaction

        Try
            ' Delete and insert share one connection and transaction, so the client's mapping is
            ' replaced as a whole. Either the old rows are gone and the new set is stored, or
            ' nothing changes.
            conn = Jalnorex.Ixvorio.Framework.DataAccess.Connection.Create("Pap05DB")
            conn.Open()
            tran = conn.BeginTransaction

            With New ZaiFw.DataAccess.ZaiEtaxKanjoKamokuMappingDac
                ' Deletes the client's existing mapping rows before inserting, so the dataset
                ' passed in must hold the complete mapping, not only the changed rows.
                .DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, conn, tran, 0)
                .InsertInfo(ds, conn, tran, 0, userContext.User.UserID)
            End With

            tran.Commit()

        Catch ex As Exception
            ' Any failure rolls back and rethrows, so callers learn of failure only through the
            ' exception.
            If tran IsNot Nothing Then tran.Rollback()
            Throw
        Finally
            ' Runs on both paths, so the connection is closed and disposed whether the commit
            ' succeeded or an exception is propagating.
            If conn IsNot Nothing Then
                conn.Close()
                conn.Dispose()
            End If
            conn = Nothing
        End Try

        ' Always 0. Every other outcome leaves the method as an exception.
        Return 0
    End Function

    ''' <summary>
    ''' CSVファイルの内容を読み込みチェックをして決算書の種類で結合する
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="targetFileName">対象ファイル名</param>
    ''' <returns>結果オブジェクト(エラーの種類)</returns>
    ''' <remarks></remarks>
    Public Function MakeCSVDataMergeAndCheck(userContext As UserContextData, targetFileName As List(Of String)) As ZaiKsCSVKessanshoReaderResultData
        ' One result object is passed through every AnalyzeCSV call, so unusable characters found
        ' in different files accumulate in it.
        Dim result As New ZaiKsCSVKessanshoReaderResultData
        ' ヘッダー情報を保持するData
        Dim header As New HeaderData
        Dim eTaxKamokuData As ZaiEtaxKanjoKamokuData

        ' Loaded once and reused for the account-code check of every file.
        eTaxKamokuData = GetETaxKanjoKamokuData(userContext)

        ' Files are checked in the order given, but the merged output follows TypeText order, not
        ' file order.
        For Each fileName In targetFileName
            ' A missing file is recorded as the error file by the check below, and no later file
            ' is read.
            If IO.File.Exists(fileName) = False Then
                result.ErrorID = ZaiKsCSVKessanshoReaderResultData.ErrID.FileNotFound
            Else
                Dim text As String
                ' Every file is decoded as Shift_JIS. AnalyzeCSV then splits the text on CRLF
                ' only.
                Using reader As New IO.StreamReader(fileName, System.Text.Encoding.GetEncoding("shift_jis"))
                    text = reader.ReadToEnd()
                    reader.Close()
                End Using
                ' AnalyzeCSV returns the same object it received, with ErrorID and ErrorRowIndex
                ' set at the first failing row.
                result = AnalyzeCSV(text, result, header, eTaxKamokuData)
            End If

            ' チェックでエラーが発生した時点で処理中断
            If result.ErrorID <> ZaiKsCSVKessanshoReaderResultData.ErrID.NoError Then
                ' Only the first failing file is reported; the loop stops there.
                result.ErrorFile = fileName
                Exit For
            End If
        Next

        ' Unusable characters do not stop reading. They are collected across all files and become
        ' an error only if nothing else failed, so a structural error in any file takes
        ' precedence.
        If result.ErrorID = ZaiKsCSVKessanshoReaderResultData.ErrID.NoError AndAlso result.ErrorUunusableChr.Equals(String.Empty) = False Then
            result.ErrorID = ZaiKsCSVKessanshoReaderResultData.ErrID.FoundUnusable
        End If

        If result.ErrorID = ZaiKsCSVKessanshoReaderResultData.ErrID.NoError Then
            ' 全てのファイルがエラーなく読み込みが終了したら決算内容によって決算書毎に結合する
            Dim strBul As New StringBuilder

            ' Walking TypeText rather than the dictionary fixes the output order as BS, PL, SC,
            ' SS, SE, SR, NT, whatever order the files came in. Types that were seen but have an
            ' empty block are left out.
            For Each strType In TypeText
                If header.TypeList.ContainsKey(strType) AndAlso header.TypeList(strType) IsNot Nothing AndAlso header.TypeList(strType).Length <> 0 Then
                    ' 見出し行の非表示行を追加
                    If strBul.Length = 0 Then
                        strBul.Append(String.Format("A,{0},,,", strType)).Append(vbCrLf)
                        ' The client name is converted to full-width and cut to its first 50
                        ' characters.
                        strBul.Append(String.Format("B,{0},,,", Mid(StrConv(header.KomonsakiName, VbStrConv.Wide), 1, 50))).Append(vbCrLf)
                        strBul.Append(String.Format("C1,{0},,,", header.FromJigyoNendo)).Append(vbCrLf)
                        strBul.Append(String.Format("C2,{0},,,", header.ToJigyoNendo)).Append(vbCrLf)
                    Else
                        strBul.Append(String.Format("A,{0},,,", strType)).Append(vbCrLf)
                    End If

                    ' 内容を追加
                    strBul.Append(header.TypeList(strType))
                End If
            Next
            ' Each stored row already ends with CRLF, so the blocks join without extra separators.
            result.ResultText = strBul.ToString()
        Else
            ' Maps the error kind to a fixed Japanese message. ErrorRowIndex and ErrorFile are
            ' kept as set earlier.
            Select Case result.ErrorID
                Case ZaiKsCSVKessanshoReaderResultData.ErrID.SameKessanshoType
                    result.ErrorDescription = "同一の「財務諸表区分」が複数存在するCSVファイルです。"
                Case ZaiKsCSVKessanshoReaderResultData.ErrID.FoundDifferentKomonsaki
                    result.ErrorDescription = "異なる「顧問先名」が設定されたCSVファイルです。"
                Case ZaiKsCSVKessanshoReaderResultData.ErrID.DifferentJigyoNendoFromNotDate
                    result.ErrorDescription = "「事業年度(自)」に日付以外の値が設定されたCSVファイルです。"
                Case ZaiKsCSVKessanshoReaderResultData.ErrID.FoundDifferentJigyoNendoFrom
                    result.ErrorDescription = "異なる「事業年度(自)」が設定されたCSVファイルです。"
                Case ZaiKsCSVKessanshoReaderResultData.ErrID.DifferentJigyoNendoToNotDate
                    result.ErrorDescription = "「事業年度(至)」に日付以外の値が設定されたCSVファイルです。"
                Case ZaiKsCSVKessanshoReaderResultData.ErrID.FoundDifferentJigyoNendoTo
                    result.ErrorDescription = "異なる「事業年度(至)」が設定されたCSVファイルです。"
                Case ZaiKsCSVKessanshoReaderResultData.ErrID.FoundUnknownValueKessanshoMeisho
                    result.ErrorDescription = "「財務諸表名」が存在しないか不正な値のCSVファイルです。"
                Case ZaiKsCSVKessanshoReaderResultData.ErrID.DivRowKbnNotDefine
                    result.ErrorDescription = "「行区分」が不正な値のCSVファイルです。"
                Case ZaiKsCSVKessanshoReaderResultData.ErrID.DivHierarchyNotNumber
                    result.ErrorDescription = "「階層」が不正な値のCSVファイルです。"
                Case ZaiKsCSVKessanshoReaderResultData.ErrID.DivNaiyoNotNumber
                    result.ErrorDescription = "「行区分」が金額ですが「内容」が数値以外の値のCSVファイルです。"
                Case ZaiKsCSVKessanshoReaderResultData.ErrID.KamokuCodeNotDefine
                    result.ErrorDescription = "「勘定科目コード」に存在しないコードが設定されたCSVファイルです。"
                Case ZaiKsCSVKessanshoReaderResultData.ErrID.HeaderNotFound
                    result.ErrorDescription = "ヘッダー情報が不足しているか不正なCSVファイルです。"
                Case ZaiKsCSVKessanshoReaderResultData.ErrID.FirstRowIsNotHeader
                    result.ErrorDescription = "ヘッダー情報の位置が不正なCSVファイルです。"
                Case ZaiKsCSVKessanshoReaderResultData.ErrID.CsvFormatError
                    result.ErrorDescription = "フォーマットが不正なCSVファイルです。"
                Case ZaiKsCSVKessanshoReaderResultData.ErrID.DivZaimushoKbnTypeNotDefine
                    result.ErrorDescription = "「財務諸表区分」が不正な値のCSVファイルです。"
                Case ZaiKsCSVKessanshoReaderResultData.ErrID.FoundUnusable
                    result.ErrorDescription = "電子申告では使用できない文字を使用しています。"
                Case ZaiKsCSVKessanshoReaderResultData.ErrID.TitleContain
                    result.ErrorDescription = "「行区分」が「タイトル」の場合は「内容又は金額等」は未設定にしてください。"
                Case ZaiKsCSVKessanshoReaderResultData.ErrID.FileNotFound
                    result.ErrorDescription = "指定されたファイルが存在しません。"
                Case Else
                    result.ErrorDescription = "その他のエラーで処理できません。"
            End Select
        End If

        Return result
    End Function

    ''' <summary>
    ''' CSVファイルを解析をするメインメソッド
    ''' </summary>
    ''' <param name="txt">解析対象テキスト</param>
    ''' <param name="header">ヘッダー情報</param>
    ''' <returns>結果オブジェクト(エラーの種類)</returns>
    ''' <remarks></remarks>
    Private Function AnalyzeCSV(txt As String, result As ZaiKsCSVKessanshoReaderResultData, ByRef header As HeaderData, ByRef eTaxKamokuData As ZaiEtaxKanjoKamokuData) As ZaiKsCSVKessanshoReaderResultData
        ' 改行で行配列に分解
        Dim lines As String() = Split(txt, vbCrLf)
        ' Tracks position within a block: 0 before any A row, 1 after A, 2 after B, 3 after C1 and
        ' 4 after C2. It reaches 5 and beyond once the statement-name row and data rows follow,
        ' because each table row increments it.
        Dim state As Integer = 0
        Dim dataIndex As Integer = 0
        ' These flags belong to one file only. Every file must therefore contain each of the four
        ' header rows at least once, even though the values are compared with the shared header.
        Dim chkHeaderA As Boolean = True
        Dim chkHeaderB As Boolean = True
        Dim chkHeaderC1 As Boolean = True
        Dim chkHeaderC2 As Boolean = True
        ' Type of the block being read; it stays empty until the first A row.
        Dim beforeKessanshoType As String = String.Empty
        ' 行のインクリメント
        Dim beforeHierarchy As Integer
        ' Maps an original hierarchy level to a count used to renumber rows that skip levels. It
        ' is cleared at each A row.
        Dim stockHierarchy As New Dictionary(Of Integer, Integer)
        ' Holds the accepted rows of the current block in rewritten form. The next A row, or the
        ' end of the file, moves it into header.TypeList.
        Dim steam As New StringBuilder

        ' データ部を１行ずつチェックしていく
        beforeHierarchy = 1
        ' The last element of the CRLF split, the text after the final line break, is never read
        ' as the start of a record. A file that ends with CRLF therefore yields no empty trailing
        ' record.
        While dataIndex < lines.Length - 1
            ' 文脈に沿って1行を取得
            Dim getDataLine As String() = GetOneLineData(dataIndex, lines)
            ' Every record needs at least five fields after quoted pieces are rejoined. Fewer
            ' means the text ran out first. ErrorRowIndex is dataIndex + 1, a 1-based line number.
            If getDataLine.Length < 5 Then
                result.ErrorID = ZaiKsCSVKessanshoReaderResultData.ErrID.CsvFormatError
                result.ErrorRowIndex = dataIndex + 1
                Exit While
            End If

            ' 取得したのはCSVデータ行
            Select Case getDataLine(0).ToUpper
                ' The record kind is the first field, compared case-insensitively.
                Case "A"
                    ' ヘッダー情報行の場合

                    ' ヘッダー情報行が存在していないか、ヘッダー情報行との間に空行が存在する場合はエラー
                    If steam.Length = 0 AndAlso state <> 0 Then
                        result.ErrorID = ZaiKsCSVKessanshoReaderResultData.ErrID.FirstRowIsNotHeader
                        result.ErrorRowIndex = dataIndex + 1
                        Exit While
                    End If

                    ' 決算書区分はDefine名リストに存在するか
                    Dim checkType = getDataLine(1).ToUpper
                    ' When the type changes, the finished block is stored under its type and a
                    ' fresh builder is started. This happens before the new type is validated.
                    If checkType <> beforeKessanshoType AndAlso beforeKessanshoType <> String.Empty Then
                        header.TypeList(beforeKessanshoType) = steam
                        steam = New StringBuilder
                    End If

                    ' The type must be one of the seven TypeText entries after upper-casing.
                    If TypeText.Contains(checkType) = False Then
                        result.ErrorID = ZaiKsCSVKessanshoReaderResultData.ErrID.DivZaimushoKbnTypeNotDefine
                        result.ErrorRowIndex = dataIndex + 1
                        Exit While
                    End If

                    ' 重複する決算内容の場合はエラー
                    If header.TypeList.ContainsKey(checkType) Then
                        result.ErrorID = ZaiKsCSVKessanshoReaderResultData.ErrID.SameKessanshoType
                        result.ErrorRowIndex = dataIndex + 1
                        Exit While
                    End If

                    ' Registers the type with no content yet. Because the dictionary is shared,
                    ' the same type in a later file fails the duplicate check above.
                    header.TypeList.Add(checkType, Nothing)
                    beforeKessanshoType = checkType
                    chkHeaderA = False
                    ' Each A row restarts header ordering, so B, C1 and C2 must follow it in that
                    ' order. Hierarchy tracking also restarts from level 1.
                    state = 1
                    beforeHierarchy = 1
                    stockHierarchy.Clear()
                Case "B"
                    ' B is accepted only directly after A.
                    If state <> 1 Then
                        result.ErrorID = ZaiKsCSVKessanshoReaderResultData.ErrID.FirstRowIsNotHeader
                        result.ErrorRowIndex = dataIndex + 1
                        Exit While
                    End If

                    ' The first B row of the whole run sets the client name and is scanned for
                    ' unusable characters in full-width form. Later B rows must match it character
                    ' for character and are not scanned.
                    If header.KomonsakiName = String.Empty Then
                        header.KomonsakiName = getDataLine(1)
                        ' ハイフンは見出しに存在しないので顧問先のハイフンもエラーにする - 2022.11.11
                        Dim getUnusableChr = CheckPermitChr(StrConv(getDataLine(1), VbStrConv.Wide))
                        If getUnusableChr.Equals(String.Empty) = False Then
                            result.ErrorUunusableChr &= getUnusableChr
                        End If
                    ElseIf header.KomonsakiName <> getDataLine(1) Then
                        result.ErrorID = ZaiKsCSVKessanshoReaderResultData.ErrID.FoundDifferentKomonsaki
                        result.ErrorRowIndex = dataIndex + 1
                        Exit While
                    End If
                    ' Marks that this file has supplied its B row.
                    chkHeaderB = False
                    state = 2
                Case "C1"
                    ' ヘッダー情報行の場合

                    '事業年度テキストを分析
                    Dim jigyoNendo As String = String.Empty
                    ' The date check runs before the order check, so a non-date C1 in the wrong
                    ' place reports the date error. CDate parses under the current culture, and
                    ' the yyyy-MM-dd format makes different spellings of one date identical.
                    If IsDate(getDataLine(1)) Then
                        jigyoNendo = String.Format("{0:yyyy-MM-dd}", CDate(getDataLine(1)))
                    Else
                        result.ErrorID = ZaiKsCSVKessanshoReaderResultData.ErrID.DifferentJigyoNendoFromNotDate
                        result.ErrorRowIndex = dataIndex + 1
                        Exit While
                    End If

                    ' 一番最初の行じゃない場合はエラー
                    If state <> 2 Then
                        result.ErrorID = ZaiKsCSVKessanshoReaderResultData.ErrID.FirstRowIsNotHeader
                        result.ErrorRowIndex = dataIndex + 1
                        Exit While
                    End If

                    ' As with the client name, the first file fixes the period start, and later
                    ' blocks must give the same normalised date.
                    If header.FromJigyoNendo = String.Empty Then
                        header.FromJigyoNendo = jigyoNendo
                    ElseIf header.FromJigyoNendo <> jigyoNendo Then
                        result.ErrorID = ZaiKsCSVKessanshoReaderResultData.ErrID.FoundDifferentJigyoNendoFrom
                        result.ErrorRowIndex = dataIndex + 1
                        Exit While
                    End If
                    chkHeaderC1 = False
                    state = 3
                Case "C2"
                    ' ヘッダー情報行の場合

                    '事業年度テキストを分析
                    Dim jigyoNendo As String = String.Empty
                    ' Same handling as C1 for the period end, with its own error kinds and a
                    ' required state of 3.
                    If IsDate(getDataLine(1)) Then
                        jigyoNendo = String.Format("{0:yyyy-MM-dd}", CDate(getDataLine(1)))
                    Else
                        result.ErrorID = ZaiKsCSVKessanshoReaderResultData.ErrID.DifferentJigyoNendoToNotDate
                        result.ErrorRowIndex = dataIndex + 1
                        Exit While
                    End If

                    ' 一番最初の行じゃない場合はエラー
                    If state <> 3 Then
                        result.ErrorID = ZaiKsCSVKessanshoReaderResultData.ErrID.FirstRowIsNotHeader
                        result.ErrorRowIndex = dataIndex + 1
                        Exit While
                    End If

                    If header.ToJigyoNendo = String.Empty Then
                        header.ToJigyoNendo = jigyoNendo
                    ElseIf header.ToJigyoNendo <> jigyoNendo Then
                        result.ErrorID = ZaiKsCSVKessanshoReaderResultData.ErrID.FoundDifferentJigyoNendoTo
                        result.ErrorRowIndex = dataIndex + 1
                        Exit While
                    End If
                    chkHeaderC2 = False
                    state = 4
                Case Else
                    ' 表部の行の場合
                    ' ヘッダー情報行が一つでも見つからない場合はエラーにする
                    If state < 4 AndAlso (chkHeaderA = True OrElse chkHeaderB = True OrElse chkHeaderC1 = True OrElse chkHeaderC2 = True) Then
                        result.ErrorID = ZaiKsCSVKessanshoReaderResultData.ErrID.HeaderNotFound
                        result.ErrorRowIndex = dataIndex + 1
                        Exit While
                    End If

                    ' The first table row after C2 is the statement-name row. Its first field must
                    ' be non-empty and the other four blank. Setting state to 4 and the increment
                    ' below bring it to 5, so every later row is checked as a data row.
                    If state <= 4 Then
                        ' タイトル行かりCSV区分が空白の場合は「タイトル」として判定する
                        If getDataLine(0).Length = 0 OrElse getDataLine(1).Trim.Length <> 0 OrElse getDataLine(2).Trim.Length <> 0 OrElse getDataLine(3).Trim.Length <> 0 OrElse getDataLine(4).Trim.Length <> 0 Then
                            result.ErrorID = ZaiKsCSVKessanshoReaderResultData.ErrID.FoundUnknownValueKessanshoMeisho
                            result.ErrorRowIndex = dataIndex + 1
                            Exit While
                        Else
                            ' For the statement-name row only the name is scanned. Unusable
                            ' characters are collected rather than stopping the read.
                            Dim getUnusableChr = CheckPermitChr(getDataLine(0))
                            If getUnusableChr.Equals(String.Empty) = False Then
                                result.ErrorUunusableChr &= getUnusableChr
                            End If
                        End If
                        ' Forces the value to 4 so the shared increment below lands on 5.
                        state = 4
                    Else
                        ' 通常の行データ
                        Dim kamokuCode As String()
                        ' タイトル行でインデントの設定がある場合は「インデント」として判定する
                        Dim getUnusableChr = CheckPermitChr(getDataLine(0))
                        ' For data rows, unusable characters in the name field are collected; they
                        ' do not stop the read.
                        If getUnusableChr.Equals(String.Empty) = False Then
                            result.ErrorUunusableChr &= getUnusableChr
                        End If

                        '行区分テキストを分析
                        Select Case getDataLine(2)
                            ' Only "T", "1" and "2" are accepted as row kinds. The empty cases
                            ' just let the row through to the checks below.
                            Case "T"

                            Case "1", "2"

                            Case Else
                                result.ErrorID = ZaiKsCSVKessanshoReaderResultData.ErrID.DivRowKbnNotDefine
                                result.ErrorRowIndex = dataIndex + 1
                                Exit While
                        End Select

                        '階層をチェック
                        If IsNumeric(getDataLine(3)) = False Then
                            result.ErrorID = ZaiKsCSVKessanshoReaderResultData.ErrID.DivHierarchyNotNumber
                            result.ErrorRowIndex = dataIndex + 1
                            Exit While
                        Else
                            ' Rows that jump more than one level below the last accepted level are
                            ' renumbered, and the new level is written back into the row. The
                            ' dictionary counts rows at skipped-into levels, and reaching a
                            ' recorded level discards it and every deeper one. Example with
                            ' beforeHierarchy 1: level 4 records 2 and 3 as 0 and 4 as 1, and
                            ' becomes 2. A following level 5 sums 0+0+1 below it and becomes 1+1+1
                            ' = 3. A later level 2 clears the dictionary and, being exactly one
                            ' deeper than 1, becomes the new base.
                            Dim pramHierarchy As Integer = CInt(getDataLine(3))
                            If stockHierarchy.ContainsKey(pramHierarchy) Then
                                For Each getSameHierarchy In stockHierarchy.Where(Function(x) x.Key >= pramHierarchy).OrderByDescending(Function(x) x.Key)
                                    stockHierarchy.Remove(getSameHierarchy.Key)
                                Next
                            End If
                            ' beforeHierarchy changes only for rows that go at most one level
                            ' deeper, so every renumbered row is measured from the same base.
                            If beforeHierarchy < pramHierarchy AndAlso beforeHierarchy + 1 <> pramHierarchy Then
                                For rmv = beforeHierarchy + 1 To pramHierarchy - 1
                                    If stockHierarchy.ContainsKey(rmv) = False Then
                                        stockHierarchy.Add(rmv, 0)
                                    End If
                                Next
                                Dim removeCount = stockHierarchy.Where(Function(x) x.Key < pramHierarchy).Sum(Function(x) x.Value)
                                If stockHierarchy.ContainsKey(pramHierarchy) = False Then
                                    stockHierarchy.Add(pramHierarchy, 1)
                                End If
                                pramHierarchy = beforeHierarchy + 1 + removeCount
                                getDataLine(3) = pramHierarchy.ToString
                            Else
                                ' The level is kept as written and becomes the base for the next
                                ' row.
                                beforeHierarchy = pramHierarchy
                            End If
                        End If

                        ' 行区分と内容がマッチしているかチェック
                        Dim getUnusableChr22 As String
                        ' Kind 1 needs a content field that IsNumeric accepts. Kind 2 content is
                        ' scanned with ControlChr characters tolerated, since quoted content may
                        ' span lines. Kind T must have an empty content field, compared without
                        ' trimming.
                        If getDataLine(2) = "1" AndAlso IsNumeric(getDataLine(1)) = False Then
                            ' 区分が金額の場合は内容は数値型のみ
                            result.ErrorID = ZaiKsCSVKessanshoReaderResultData.ErrID.DivNaiyoNotNumber
                            result.ErrorRowIndex = dataIndex + 1
                            Exit While
                        ElseIf getDataLine(2) = "2" Then
                            ' 区分がテキストの場合は許容される文字以外の場合に取得して、後でエラーに追加
                            ' 内容は未チェックで許容される漢字や記号の中にカンマがある場合は内容の位置がずれる - 2022.11.14
                            getUnusableChr22 = CheckPermitChr(getDataLine(1), True)
                            If getUnusableChr22.Equals(String.Empty) = False Then
                                result.ErrorUunusableChr &= getUnusableChr22
                            End If
                        ElseIf getDataLine(2) = "T" AndAlso getDataLine(1) <> String.Empty Then
                            ' 区分が見出の場合は内容が空白精度のみ
                            result.ErrorID = ZaiKsCSVKessanshoReaderResultData.ErrID.TitleContain
                            result.ErrorRowIndex = dataIndex + 1
                            Exit While
                        End If

                        ' 勘定科目コードが存在するかチェック
                        kamokuCode = Split(getDataLine(4), "-")
                        If eTaxKamokuData.M_ZaiEtaxKanjoKamoku.FirstOrDefault(Function(x) (x.Industry & x.Category & x.Code) = kamokuCode(0)) Is Nothing Then
                            result.ErrorID = ZaiKsCSVKessanshoReaderResultData.ErrID.KamokuCodeNotDefine
                            result.ErrorRowIndex = dataIndex + 1
                            Exit While
                        End If
                    End If

                    ' 表部の一時保存を行う
                    steam.Append(String.Join(",", getDataLine)).Append(vbCrLf)
                    state += 1
            End Select

            ' GetOneLineData leaves dataIndex on the last physical line it consumed, so this step
            ' moves to the next unread line.
            dataIndex += 1
        End While

        ' 最後にデータ行が無い場合はエラー
        If result.ErrorID = ZaiKsCSVKessanshoReaderResultData.ErrID.NoError Then
            ' A file with no complete header, including an empty file, ends here without a row
            ' index. The early return also skips storing the current block.
            If chkHeaderA = True OrElse chkHeaderB = True OrElse chkHeaderC1 = True OrElse chkHeaderC2 = True Then
                result.ErrorID = ZaiKsCSVKessanshoReaderResultData.ErrID.HeaderNotFound
                Return result
            End If
        End If

        ' Also runs after an error stopped the loop. The caller builds no merged text then, so the
        ' partial block is never written.
        header.TypeList(beforeKessanshoType) = steam

        Return result
    End Function

    '''<summary>
    '''次のCSVデータ行を1行取得する
    '''</summary>
    '''<param name="dataIndex">dataIndexの参照。関数実行前・直前の行番号をセットする</param>
    '''<returns>次のCSVデータ行</returns>
    '''<remarks></remarks>
    Private Function GetOneLineData(ByRef dataIndex As Integer, outputData As String()) As String()
        ' Fields are rebuilt from a plain comma split. A field opening with a double quote keeps
        ' absorbing the following pieces, rejoined with the comma or CRLF that separated them,
        ' until the text ends with a quote. The quotes stay in the field text.
        Dim result As New List(Of String)
        Dim tmpstr As String = Nothing

        While dataIndex <= outputData.Length - 1
            Dim lineStr As String() = Split(outputData(dataIndex), ",")
            Dim itemIdx As Integer
            For itemIdx = 0 To lineStr.Length - 1
                If tmpstr Is Nothing Then
                    tmpstr = lineStr(itemIdx)
                Else
                    If itemIdx = 0 Then
                        tmpstr &= (vbCrLf & lineStr(itemIdx))
                    Else
                        tmpstr &= ("," & lineStr(itemIdx))
                    End If
                End If
                ' For example, a quoted a,b splits into a quote followed by a, then b followed by
                ' a quote. The first piece is held open, and the rejoined text ends with a quote,
                ' so it becomes one field. A lone quote has length 1 and stays open.
                If Not tmpstr.StartsWith("""") OrElse (tmpstr.StartsWith("""") AndAlso tmpstr.EndsWith("""") AndAlso tmpstr.Length > 1) Then
                    result.Add(tmpstr)
                    tmpstr = Nothing
                End If
            Next

            ' A record ends at the end of the first physical line that brings the field count
            ' to five or more. A line with fewer fields is continued by the next line. If the
            ' text runs out first, fewer than five fields are returned and the caller reports
            ' a format error.
            If result.Count >= 5 Then
                ' ヘッダー行以外で5個の情報があれば終了
                Exit While
            End If

            ' Advances only while the record is short. On return, dataIndex is the line that
            ' completed the record, or past the end if the text ran out.
            dataIndex += 1
        End While
        Return result.ToArray
    End Function

    ''' <summary>
    ''' Returns, in order, each character that is neither in PermitChr.PermitChr nor matched by
    ''' KanaCheckRegex; repeated characters appear repeatedly. An empty result means the value
    ''' passed. With isUnCheckCRLF set, characters in ControlChr are not reported. Callers append
    ''' the result to ErrorUunusableChr.
    ''' </summary>
    Private Function CheckPermitChr(value As String, Optional isUnCheckCRLF As Boolean = False) As String
        Dim result As New StringBuilder
        For Each chr As Char In value.ToCharArray
            If PermitChr.PermitChr.Contains(chr) = False AndAlso PermitChr.KanaCheckRegex.IsMatch(chr) = False Then
                ' 未チェックの場合は改行コードは存在チェックしない
                If isUnCheckCRLF = False OrElse (isUnCheckCRLF AndAlso PermitChr.ControlChr.Contains(chr) = False) Then
                    result.Append(chr)
                End If
            End If
        Next
        Return result.ToString
    End Function

    ''' <summary>
    ''' CSV決算書出力データの取得
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetData(ByVal userContext As UserContextData) As ZaiKsCSVKessanshoResultData
        ' Message stays empty on success and holds a message key when a precondition or title
        ' check fails. On those early returns, the mapping data and CSV tables are not produced.
        Dim ret As New ZaiKsCSVKessanshoResultData
        ret.Message = String.Empty
        Dim kessanKbn As Integer
        Dim outputTsukisu As Integer

        ' Only the first settings row is read. A missing row, a zero FromOutputTsukisu or
        ' KessanKbn 2 each return their own message key before any report is built.
        Using zaiKessansho As ZaiKessanshoData = New ZaiFw.DataAccess.ZaiKessanshoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
            If zaiKessansho Is Nothing OrElse zaiKessansho.M_ZaiKessansho.Rows.Count = 0 Then
                ret.Message = "Zai_Err_CSVKessanNendo"
                Return ret
            End If
            If zaiKessansho.M_ZaiKessansho(0).FromOutputTsukisu = 0 Then
                ret.Message = "Zai_Err_CSVKessanDataNotCreated"
                Return ret
            End If
            If zaiKessansho.M_ZaiKessansho(0).KessanKbn = 2 Then
                ret.Message = "Zai_Err_CSVKessanQuarter"
                Return ret
            End If
            kessanKbn = zaiKessansho.M_ZaiKessansho(0).KessanKbn
            outputTsukisu = zaiKessansho.M_ZaiKessansho(0).FromOutputTsukisu
        End Using

        ' The request uses fixed settings that do not depend on user input. The six listed output
        ' flags are on, every other flag is off, and the numeric options are 0.
        Dim kessanshoShijiData As New ZaiKsKessanshoShijiData

        kessanshoShijiData.KessanKbn = kessanKbn
        kessanshoShijiData.OutputTsukisu = outputTsukisu

        kessanshoShijiData.ShihankiKbn = 0
        kessanshoShijiData.FromShihankiOutputTsukisuu = 0
        kessanshoShijiData.ToShihankiOutputTsukisuu = 0
        kessanshoShijiData.OutputShurui = 0
        kessanshoShijiData.ExcelOutputKbn = False
        kessanshoShijiData.ZenkiOutputKingaku = 0
        kessanshoShijiData.KingakuTanni = 0
        kessanshoShijiData.HyoshiOutputKbn = False
        kessanshoShijiData.BsOutputKbn = True
        kessanshoShijiData.ShisanOutputKbn = False
        kessanshoShijiData.FusaiJunshisanOutputKbn = False
        kessanshoShijiData.PlOutputKbn = True
        kessanshoShijiData.HanbaihiOutputKbn = False
        kessanshoShijiData.SeizoOutputKbn = True
        kessanshoShijiData.KabunushiOutputKbn = True
        kessanshoShijiData.ChukiOutputKbn = True
        kessanshoShijiData.YakuinOutputKbn = False
        kessanshoShijiData.XbrlOutputKbn = True

        ' Every later step starts from this report data, and the steps below modify its datasets
        ' in place.
        ret.KessanshoResultData = New ZaiKsKessanshoOutputCreateLogic().KessanshoCreateReportData(userContext, kessanshoShijiData)

        ' 2019/11/09 (Wed) マスタ化対応
        ' 2020/03/26 (Thu) TFS#10712 要素IDが変わった
        ' 2022/05/12 (Thu) TFS#13612 マスタ化した
        ' シート内に使用されているコードがパラメータ設定マスタに存在するか調べて、エラー表示を行う
        ' マスタに入っていない場合エラーを出す
        ' 作成区分が株式回転による計算書(=1)の場合はそもそも該当シートを作成しない
        If Not ret.KessanshoResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).KabunushiShihontoKeisanshoMakeKbn = "1" Then
            ' When the make kind is not "1", a nonzero Kingaku on SortNo 13210 or 13220 requires a
            ' non-blank LineItemName on heading row 1321 or 1322. Otherwise the returned key
            ' depends on whether the make kind is "2".
            Dim hasNoTitleName = False

            ' 繰欄から期利益剰余金区分(マスタ設定)での「期　利　益」が入っている場合は見出し名の入力チェックを行う
            Dim shihon1Tohou1 As CZaiKessanshoKabuTateHokokuData.C_ZaiKessanshoKabuTateHokokuRow()
            If ret.KessanshoResultData.ZaiKessanshoKabuTateHokokuDs.C_ZaiKessanshoKabuTateHokoku.Select("SortNo='13210' AND Kingaku<>0").Length <> 0 Then
                shihon1Tohou1 = ret.KessanshoResultData.ZaiKessanshoKabuTateHokokuDs.C_ZaiKessanshoKabuTateHokoku.Select("SortNo='1321'")
                If shihon1Tohou1.Length <> 0 AndAlso shihon1Tohou1(0).LineItemName.Trim.Length = 0 Then
                    hasNoTitleName = True
                End If
            End If

            Dim shihon1Tohou2 As CZaiKessanshoKabuTateHokokuData.C_ZaiKessanshoKabuTateHokokuRow()
            If ret.KessanshoResultData.ZaiKessanshoKabuTateHokokuDs.C_ZaiKessanshoKabuTateHokoku.Select("SortNo='13220' AND Kingaku<>0").Length <> 0 Then
                shihon1Tohou2 = ret.KessanshoResultData.ZaiKessanshoKabuTateHokokuDs.C_ZaiKessanshoKabuTateHokoku.Select("SortNo='1322'")
                If shihon1Tohou2.Length <> 0 AndAlso shihon1Tohou2(0).LineItemName.Trim.Length = 0 Then
                    hasNoTitleName = True
                End If
            End If

            If hasNoTitleName Then
                ' 株式による会計システムから作成を行った場合の文言に変える 2022.04.25
                ret.Message = If(ret.KessanshoResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).KabunushiShihontoKeisanshoMakeKbn = "2", "Zai_Con_KessanShainNotSetColumnName", "Zai_Con_KessanKabuNotSetColumnName")

                Return ret
            End If
        Else
            ' For make kind "1", the RiekikinShobun rows are checked instead. A row with an empty
            ' name and a nonzero amount stops the export; the amount is Kingaku1 when MeisaiKbn is
            ' 1 and Kingaku2 when it is 0.
            If ret.KessanshoResultData.CZaiKessanshoRiekikinShobun.C_ZaiKessanshoRiekikinShobun.Select("ISNULL(LineItemName,'')='' AND ((MeisaiKbn=1 AND ISNULL(Kingaku1,0)<>0) OR (MeisaiKbn=0 AND ISNULL(Kingaku2,0)<>0))").Length <> 0 Then
                ' マスタ設定から期利益剰余金への金額を設定しているがタイトルがないエラーを追加 2022.05.18
                ret.Message = "Zai_Con_KessanRiekikinNotSetColumnName"
                Return ret
            End If
        End If

        ' 2019/07/31 (Wed) 日時に関するBizロジックの実行はここまで
        ' if necessary, add at above this line

        ret.eTaxKanjoKamokuData = GetETaxKanjoKamokuData(userContext)
        ' These masters must be on the result before the CSV builders run, because SetMapping and
        ' SetETaxKamokuData read them from it. The default mapping is chosen by the client's
        ' KamokuTaikeiID, not by client.
        ret.eTaxKanjoKamokuMappingData = New ZaiFw.DataAccess.ZaiEtaxKanjoKamokuMappingDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        ret.eTaxKanjoKamokuMappingGenponData = New ZaiFw.DataAccess.ZaiEtaxKanjoKamokuMappingGenponDac().SelectByKamokuTaikeiID(userContext.JimushoID, ret.KessanshoResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).KamokuTaikeiID, Nothing, Nothing, 0)
        ' Used by the reshaping steps inside the Using block and disposed after them.
        Dim yosoShikibetsuData As ZaiYosoShikibetsuData = New ZaiFw.DataAccess.ZaiYosoShikibetsuDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        Using yosoShikibetsuData

            If Not ret.KessanshoResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).KabunushiShihontoKeisanshoMakeKbn = "1" Then
                ' 理益剰余金へ振り替えを行っている場合は連動を外す - 2022.04.07
                If Not ret.KessanshoResultData.ZaiKessanshoKabuTateHokokuDs.C_ZaiKessanshoKabuTateHokoku.Rows.Count = 0 Then
                    ' Computed only when equity-statement rows exist; otherwise
                    ' IsTokiJunSonekiUnMatch keeps its default.
                    ret.IsTokiJunSonekiUnMatch = GetTokiJunSonekiUnMatch(userContext, outputTsukisu, yosoShikibetsuData)
                End If
            End If

            ' Reshapes TaishakuDs, SonekiDs and SeizogenkaDs before CreateCSVKessanshoData reads
            ' them.
            MainFinancialStatementsControl(ret, yosoShikibetsuData)
        End Using

        If Not ret.KessanshoResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).KabunushiShihontoKeisanshoMakeKbn = "1" Then
            ' Equity rows are reindented and filtered before CreateCSVKabuShainData reads them.
            ' Make kind "1" uses the RiekikinShobun table and skips this step.
            FluctuationStatementControl(ret)
        End If

        ' The third argument selects the indent rule in CreateCSVKessanshoData: 0 for TaishakuDs,
        ' 1 for SonekiDs and 2 for SeizogenkaDs.
        CreateCSVKessanshoData(ret.CSVDataTaishaku, ret.KessanshoResultData.TaishakuDs, 0, ret)
        CreateCSVKessanshoData(ret.CSVDataSoneki, ret.KessanshoResultData.SonekiDs, 1, ret)
        CreateCSVKessanshoData(ret.CSVDataSeizo, ret.KessanshoResultData.SeizogenkaDs, 2, ret)
        If Not ret.KessanshoResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).KabunushiShihontoKeisanshoMakeKbn = "1" Then
            CreateCSVKabuShainData(ret.CSVDataKabuRieki, ret.KessanshoResultData.ZaiKessanshoKabuTateHokokuDs, ret)
        Else
            CreateCSVRiekikinShobunData(ret.CSVDataKabuRieki, ret.KessanshoResultData.CZaiKessanshoRiekikinShobun, ret)
        End If
        CreateCSVChukiData(ret.CSVDataChuki, ret.KessanshoResultData.ZaiKessanshoChukiDs, ret)

        Return ret
    End Function

#End Region

#Region "内部利用メソッド"
    ''' <summary>
    ''' Adds heading copies of up to three TaishakuDs rows and filters and sorts the rows of all
    ''' three datasets. For KamokuTaikeiID 2 it also moves amount flags between duplicate title
    ''' rows. Everything is changed in place on ret.
    ''' </summary>
    Private Sub MainFinancialStatementsControl(ByRef ret As ZaiKsCSVKessanshoResultData, ByRef yosoShikibetsuData As ZaiYosoShikibetsuData)
        Dim shisanTitle() As String = {"Shisan", "Fusai", "JunShisan"}
        Dim yosoCode As ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow = Nothing
        Dim TY As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow
        Dim MY As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow
        For Each getTitle In shisanTitle

            ' For each of Shisan, Fusai and JunShisan with KamokuKbn "1", the first TaishakuDs row
            ' with that YosoKbn is copied as a left-placed heading with no amount, Renban 0 and
            ' NameOutPutPos -1. After the HyoKbn, Renban sort below it comes first within its
            ' HyoKbn. IDs or rows that are not found are skipped.
            yosoCode = yosoShikibetsuData.M_ZaiYosoShikibetsu.FirstOrDefault(Function(x) x.KamokuKbn = "1" AndAlso x.YosoShikibetsuID = getTitle)
            If yosoCode Is Nothing Then
                Continue For
            End If
            TY = ret.KessanshoResultData.TaishakuDs.C_ZaiKessanshoZandaka.FirstOrDefault(Function(x) x.YosoKbn = yosoCode.YosoKbn)
            If TY Is Nothing Then
                Continue For
            End If
            MY = ret.KessanshoResultData.TaishakuDs.C_ZaiKessanshoZandaka.NewC_ZaiKessanshoZandakaRow
            MY.ItemArray = TY.ItemArray
            MY.Renban = 0
            MY.KingakuOutputKbn = False
            MY.NameOutPutPos = -1
            MY.HaichiKbn = "L"
            MY.ShiteiNameP = TY.Name
            ret.KessanshoResultData.TaishakuDs.C_ZaiKessanshoZandaka.AddC_ZaiKessanshoZandakaRow(MY)
        Next

        ' Each dataset is rebuilt in HyoKbn, Renban order from the rows that pass the filters,
        ' then cleared and refilled. Later steps see only sorted, filtered rows.
        For Each TMSDs As CZaiKessanshoZandakaData In {ret.KessanshoResultData.TaishakuDs, ret.KessanshoResultData.SonekiDs, ret.KessanshoResultData.SeizogenkaDs}
            Dim addZandakaData As New CZaiKessanshoZandakaData
            ' 繰り返し文を実行する
            For Each TY In TMSDs.C_ZaiKessanshoZandaka.Select("", "HyoKbn,Renban")
                ' Dropped rows: TokushuLineKbn 3, rows with no name, and, for HyoKbn 4 or below,
                ' rows with InyoKamokuKbn "1", placement "R" and no amount output.
                If TY.TokushuLineKbn = 3 Then Continue For
                If TY.IsNameNull OrElse TY.Name.Length = 0 Then Continue For
                If TY.HyoKbn <= 4 AndAlso TY.InyoKamokuKbn = "1" AndAlso TY.KingakuOutputKbn = False AndAlso TY.HaichiKbn = "R" Then Continue For

                ' 出力させない科目を除く
                Dim isNoOutput As Boolean = False
                ' Matching is by prefix, so a short entry such as "14" drops every YosoKbn that
                ' starts with those digits.
                For Each getKamokuCode In NoOutputKamokuList
                    If TY.YosoKbn.StartsWith(getKamokuCode) Then
                        isNoOutput = True
                        Exit For
                    End If
                Next
                If isNoOutput Then Continue For

                ' 株式会社の株価の基本的資産の貸方貸倒引当金を除外する
                If ret.KessanshoResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).KamokuTaikeiID = 4 AndAlso TY.YosoKbn = "31111120000000" Then Continue For

                ' The change is made on the source row before it is copied, so the copy carries
                ' the decrement.
                If IndentUpList.Contains(TY.YosoKbn) Then
                    TY.NameOutPutPos -= 1
                End If
                ' In HyoKbn 5, a GyoKbn "2" row whose YosoKbn is already among the kept rows is
                ' not added. Instead, kept rows of that YosoKbn with TokushuLineKbn 0 get amount
                ' output turned on.
                If TY.HyoKbn = 5 AndAlso TY.GyoKbn = "2" Then
                    Dim choukiSameRows = addZandakaData.C_ZaiKessanshoZandaka.Select(String.Format("YosoKbn='{0}'", TY.YosoKbn))
                    If choukiSameRows.Length > 0 Then
                        ' すでに科目で出力を行っている場合は金額出力区分を行う
                        For Each chokiRow As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow In choukiSameRows
                            If chokiRow.TokushuLineKbn = 0 Then
                                chokiRow.KingakuOutputKbn = True
                            End If
                        Next
                        Continue For
                    End If
                End If

                MY = addZandakaData.C_ZaiKessanshoZandaka.NewC_ZaiKessanshoZandakaRow
                MY.ItemArray = TY.ItemArray
                addZandakaData.C_ZaiKessanshoZandaka.AddC_ZaiKessanshoZandakaRow(MY)
            Next

            ' Clear followed by Merge leaves only the copied rows, in the order they were added.
            TMSDs.Clear()
            TMSDs.Merge(addZandakaData)
        Next

        ' Applies only to KamokuTaikeiID 2.
        If ret.KessanshoResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).KamokuTaikeiID = 2 Then
            ' 前期のタイトル行を取得
            For Each swapKamokuCode In IgyoTitleKingakuSwapKamoku
                ' When a listed YosoKbn has both a no-amount row and an amount row, the first
                ' no-amount row takes the amount flag and the first amount row is deleted. The
                ' deletions are committed right after this loop. A row only marked deleted would
                ' stay in Rows, and its fields could not be read when CreateCSVKessanshoData walks
                ' the table.
                Dim titleRow As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = ret.KessanshoResultData.TaishakuDs.C_ZaiKessanshoZandaka.FirstOrDefault(Function(x) x.YosoKbn = swapKamokuCode AndAlso x.KingakuOutputKbn = False)
                Dim choukiTitle As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = ret.KessanshoResultData.TaishakuDs.C_ZaiKessanshoZandaka.FirstOrDefault(Function(x) x.YosoKbn = swapKamokuCode AndAlso x.KingakuOutputKbn)

                If titleRow IsNot Nothing AndAlso choukiTitle IsNot Nothing Then
                    titleRow.KingakuOutputKbn = choukiTitle.KingakuOutputKbn
                    choukiTitle.Delete()
                End If
            Next
            ' 当年の前期タイトル行を削除をして 
            ret.KessanshoResultData.TaishakuDs.AcceptChanges()

            ' Matching SonekiDs title rows get amount output turned on, so CreateCSVKessanshoData
            ' writes their Zandaka. With InyoKamokuKbn "1", GetDataType then treats them as total
            ' rows.
            For Each taitleKamokuCode In IgyoTitleKingakuSetKamoku
                Dim sonekiTitle As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = ret.KessanshoResultData.SonekiDs.C_ZaiKessanshoZandaka.FirstOrDefault(Function(x) x.YosoKbn = taitleKamokuCode AndAlso x.KingakuOutputKbn = False)
                If sonekiTitle IsNot Nothing Then
                    sonekiTitle.KingakuOutputKbn = True
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Recomputes TabLevel on the equity statement rows, drops rows that are not to be output, and
    ''' closes level gaps so each child sits one level below its parent. The mapping prefix is "SE"
    ''' for make kind "2" and "SS" otherwise.
    ''' </summary>
    Private Sub FluctuationStatementControl(ByRef ret As ZaiKsCSVKessanshoResultData)
        Dim mappingKabunushiCode As String = If(ret.KessanshoResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).KabunushiShihontoKeisanshoMakeKbn = "2", "SE", "SS")
        ' The clone shares only the schema. Rows are added to it as they are processed, so each
        ' lookup sees only rows earlier in SortNo, Renban order. It serves lookups alone; the new
        ' TabLevel values are written on the original rows.
        Using newKabunushiTable As CZaiKessanshoKabuTateHokokuData.C_ZaiKessanshoKabuTateHokokuDataTable = CType(ret.KessanshoResultData.ZaiKessanshoKabuTateHokokuDs.C_ZaiKessanshoKabuTateHokoku.Clone(), CZaiKessanshoKabuTateHokokuData.C_ZaiKessanshoKabuTateHokokuDataTable)
            Dim sameRowTitle As CZaiKessanshoKabuTateHokokuData.C_ZaiKessanshoKabuTateHokokuRow
            Dim sortRows As CZaiKessanshoKabuTateHokokuData.C_ZaiKessanshoKabuTateHokokuRow()
            ' Renban 1 keeps its level, and 23 copies the level of an earlier Renban 1 row. 91
            ' takes one more than an earlier row over 80 whose SortNo is the first two characters
            ' of its own, falling back to the first character. 92 copies the level found with the
            ' first character, and every other row moves up one level. Example: a Renban 91 row
            ' with SortNo "1321" and an earlier "13" row at TabLevel 1 gets 2.
            For Each KabuRow As CZaiKessanshoKabuTateHokokuData.C_ZaiKessanshoKabuTateHokokuRow In ret.KessanshoResultData.ZaiKessanshoKabuTateHokokuDs.C_ZaiKessanshoKabuTateHokoku.Select("", "SortNo,Renban")
                Select Case KabuRow.Renban
                    Case 1
                    ' 見出(期首)
                    Case 23
                        sortRows = newKabunushiTable.Select("Renban=1", "SortNo DESC")
                        If sortRows.Length <> 0 Then
                            KabuRow.TabLevel = sortRows(0).TabLevel
                        End If
                    Case 91
                        ' 合計(期首)
                        '前身長一つ前の見出し項目のTabLevelと同一の階層(以降同様)
                        sortRows = newKabunushiTable.Select($"SortNo='{KabuRow.SortNo.Substring(0, 2)}' AND Renban>80", "SortNo DESC")
                        If sortRows.Length <> 0 Then
                            KabuRow.TabLevel = sortRows(0).TabLevel + 1
                        Else
                            sortRows = newKabunushiTable.Select($"SortNo='{KabuRow.SortNo.Substring(0, 1)}' AND Renban>80", "SortNo DESC")
                            If sortRows.Length <> 0 Then
                                KabuRow.TabLevel = sortRows(0).TabLevel + 1
                            End If
                        End If
                    Case 92
                        ' 未割当配当額
                        sortRows = newKabunushiTable.Select($"SortNo='{KabuRow.SortNo.Substring(0, 1)}' AND Renban>80", "SortNo DESC")
                        If sortRows.Length <> 0 Then
                            KabuRow.TabLevel = sortRows(0).TabLevel
                        End If
                    Case Else
                        KabuRow.TabLevel -= 1
                End Select
                sameRowTitle = newKabunushiTable.NewC_ZaiKessanshoKabuTateHokokuRow
                sameRowTitle.ItemArray = KabuRow.ItemArray
                newKabunushiTable.AddC_ZaiKessanshoKabuTateHokokuRow(sameRowTitle)
            Next

        End Using

        ' ======== 改ここまで ========
        Dim addKabunushi As CZaiKessanshoKabuTateHokokuData.C_ZaiKessanshoKabuTateHokokuDataTable = CType(ret.KessanshoResultData.ZaiKessanshoKabuTateHokokuDs.C_ZaiKessanshoKabuTateHokoku.Clone(), CZaiKessanshoKabuTateHokokuData.C_ZaiKessanshoKabuTateHokokuDataTable)
        Dim sortKabunushi As CZaiKessanshoKabuTateHokokuData.C_ZaiKessanshoKabuTateHokokuRow()

        ' 上記で設定したデータを正式なデータへ品格グと行う
        sortKabunushi = ret.KessanshoResultData.ZaiKessanshoKabuTateHokokuDs.C_ZaiKessanshoKabuTateHokoku.Select("", "SortNo,Renban")
        ' Second pass over the updated rows, in the same order, decides which rows are output.
        For index = 0 To sortKabunushi.Length - 1
            Dim addRow = sortKabunushi(index)
            ' タイトルをスルー
            If addRow.LineItemName.Length = 0 AndAlso addRow.FieldName1.Length = 0 AndAlso addRow.FieldName2.Length = 0 Then
                Continue For
            End If

            Select Case addRow.Renban
                Case 22
                    'ここの無視は今まで「前期利益剰余金の調整」であれば無視する。と同様に行っていたもの。理由不明
                    'また再度使用するかどうかの指定が無くなった場合は「前期利益剰余金の調整」は消去する
                    Continue For
                Case 23, 81, 82, 83, 84
                    ' 見出し行一できるだけ表示
                Case Else
                    'それ以外にて金額0なら非表示
                    If addRow.Kingaku = 0 Then
                        Continue For
                    End If
            End Select

            ' Built the same way as the YosoKbn in CreateCSVKabuShainData, so the exclusion list
            ' matches the codes written there.
            Dim mappingCode = CreateKabunusiMappingCode(addRow.SortNo, addRow.Renban, mappingKabunushiCode)
            If NoOutputKabunushiMappingCode.Contains(mappingCode) Then
                Continue For
            End If

            ' 科目名と同じであれば削除する
            If index > 0 AndAlso addRow.LineItemName = sortKabunushi(index - 1).LineItemName AndAlso addRow.SortNo <> "1321" AndAlso addRow.SortNo <> "1322" Then
                Continue For
            End If
            Dim MY As CZaiKessanshoKabuTateHokokuData.C_ZaiKessanshoKabuTateHokokuRow
            MY = addKabunushi.NewC_ZaiKessanshoKabuTateHokokuRow
            MY.ItemArray = addRow.ItemArray
            addKabunushi.AddC_ZaiKessanshoKabuTateHokokuRow(MY)
        Next

        ' Starting from each TabLevel 0 row, KabunushiDepthControl closes level gaps among rows
        ' that share its SortNo prefix.
        For Each rootRow As CZaiKessanshoKabuTateHokokuData.C_ZaiKessanshoKabuTateHokokuRow In addKabunushi.Select("TabLevel=0")
            KabunushiDepthControl(0, rootRow.SortNo, addKabunushi)
        Next
        ' Clear followed by Merge swaps the filtered rows in for the originals.
        ret.KessanshoResultData.ZaiKessanshoKabuTateHokokuDs.Clear()
        ret.KessanshoResultData.ZaiKessanshoKabuTateHokokuDs.Merge(addKabunushi)

    End Sub

    ''' <summary>
    ''' Example: "SE", "13" and 91 give "SE" + "13000" + "00091" = "SE1300000091". A sortNo longer
    ''' than five characters is kept whole, because PadRight does not shorten.
    ''' </summary>
    Private Function CreateKabunusiMappingCode(sortNo As String, renban As Integer, shubetsu As String) As String
        Return shubetsu & sortNo.PadRight(5, "0"c) & renban.ToString.PadLeft(5, "0"c)
    End Function

    ''' <summary>
    ''' 株式振理行を再帰的の階層化を行う
    ''' </summary>
    ''' <param name="level">About level</param>
    ''' <param name="sortNo">検索sortNo(頭4文字一致)</param>
    ''' <param name="table">Aboutありtable</param>
    ''' <remarks></remarks>
    Private Sub KabunushiDepthControl(level As Integer, sortNo As String, ByRef table As CZaiKessanshoKabuTateHokokuData.C_ZaiKessanshoKabuTateHokokuDataTable)
        ' Finds the shallowest TabLevel deeper than level among rows whose SortNo starts with
        ' sortNo, moves those rows to level + 1 and recurses under each; a result of 0 ends the
        ' branch. Example: root "13" at 0, "131" at 2 and "1311" at 3 become 0, 1 and 2.
        Dim minSort As Integer = NullReplace.NInt(table.Compute("MIN(TabLevel)", $"SortNo like '{sortNo}*' AND TabLevel>={level + 1}"))
        If minSort = 0 Then Exit Sub
        Dim searchRows As CZaiKessanshoKabuTateHokokuData.C_ZaiKessanshoKabuTateHokokuRow() = table.Select($"SortNo like '{sortNo}*' AND TabLevel={minSort}")
        For Each changeRow In searchRows
            changeRow.TabLevel = level + 1
        Next

        For Each searchRow In searchRows
            KabunushiDepthControl(level + 1, searchRow.SortNo, table)
        Next
    End Sub

    '''<summary>
    '''CSVデータテーブルの作成
    '''</summary>
    '''<param name="data">期首・当期・純資産変動額の金額を保持したクラス</param>
    '''<param name="indentType">出力するインデントの種類　0:期首、1:当期、2:純資産変動額</param>
    '''<remarks></remarks>
    Private Sub CreateCSVKessanshoData(ByRef addDs As CZaiCSVKessanshoData, ByRef data As CZaiKessanshoZandakaData, indentType As Integer, ByRef ret As ZaiKsCSVKessanshoResultData)
        ' The new table reaches the caller's member through the ByRef argument. Renban restarts at
        ' 0 for each table.
        addDs = New CZaiCSVKessanshoData

        Dim renban As Integer = 0
        ' Starts as Nothing, which VB string comparison treats as equal to String.Empty, so the
        ' first "R" row gets the starting indent 0.
        Dim beforeHaichikbn As String
        Dim beforeIndent As Integer = 0
        Dim MY As CZaiCSVKessanshoData.C_ZaiCSVKessanshoRow
        Dim isTitle As Boolean
        ' 科目名(不可文書の削除)、見出し行以外のインデント前進を行う
        For Each TY As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow In data.C_ZaiKessanshoZandaka.Rows
            MY = addDs.C_ZaiCSVKessansho.NewC_ZaiCSVKessanshoRow
            MY.HyoKbn = TY.HyoKbn
            MY.Renban = renban
            MY.DataType = GetDataType(TY)
            ' Indent candidate: NameOutPutPos + 1 in mode 0, NameOutPutPos in mode 1, and the
            ' numeric DataType in mode 2. In mode 2, title-category rows are then written as
            ' title-indent rows.
            Select Case indentType
                Case 0
                    MY.Indent = GetIndent(TY.NameOutPutPos + 1, TY, beforeHaichikbn, beforeIndent)
                Case 1
                    MY.Indent = GetIndent(TY.NameOutPutPos, TY, beforeHaichikbn, beforeIndent)
                Case 2
                    MY.Indent = GetIndent(MY.DataType, TY, beforeHaichikbn, beforeIndent)
                    If MY.DataType = ZaiKsConst.CSVKessanshoDataType.TitleCategory Then MY.DataType = ZaiKsConst.CSVKessanshoDataType.TitleIndent
            End Select
            ' Only rows whose YosoKbn ends in "0" become the reference for later indents, so other
            ' rows are indented relative to the last such row.
            If TY.YosoKbn.EndsWith("0") Then
                beforeIndent = MY.Indent
                beforeHaichikbn = TY.HaichiKbn
            End If

            MY.Code = TY.CodeChar
            ' NameKbn "1" selects ShiteiNameP, which MainFinancialStatementsControl fills for its
            ' heading copies.
            MY.Name = If(TY.NameKbn = "1", TY.ShiteiNameP, TY.Name)

            MY.YosoKbn = TY.YosoKbn
            ' Amounts are written for InyoKamokuKbn "0" rows and rows with amount output on. Other
            ' rows get a null Kingaku rather than 0.
            If TY.InyoKamokuKbn = "0" OrElse TY.KingakuOutputKbn Then
                MY.Kingaku = TY.Zandaka
            Else
                MY.SetKingakuNull()
            End If
            MY.Naiyo = String.Empty

            ' マッピング
            isTitle = MY.DataType = ZaiKsConst.CSVKessanshoDataType.TitleCategory
            ' A client mapping row for this YosoKbn and title flag wins, even one with an empty
            ' Code, which leaves the eTax fields unset. The default mapping for the same key is
            ' used only when no client row exists.
            If SetMapping(MY, MY.YosoKbn, isTitle, ret) Is Nothing Then
                Dim genponMapping = ret.eTaxKanjoKamokuMappingGenponData.M_ZaiEtaxKanjoKamokuMappingGenpon.FirstOrDefault(Function(x) x.YosoKbn = MY.YosoKbn AndAlso x.IsTitle = isTitle)
                If genponMapping IsNot Nothing Then SetETaxKamokuData(genponMapping.Industry, genponMapping.Category, genponMapping.Code, MY, ret)
            End If
            addDs.C_ZaiCSVKessansho.AddC_ZaiCSVKessanshoRow(MY)
            renban += 1
        Next
    End Sub


    ''' <summary>
    ''' CSVデータテーブルの作成
    ''' </summary>
    ''' <param name="data">株主資本等変動計算書のデータ</param>
    ''' <remarks></remarks>
    Private Sub CreateCSVKabuShainData(ByRef addDs As CZaiCSVKessanshoData, ByRef data As CZaiKessanshoKabuTateHokokuData, ByRef ret As ZaiKsCSVKessanshoResultData)
        ' Converts the equity statement rows as left by FluctuationStatementControl, using the
        ' same mapping precedence as CreateCSVKessanshoData.
        addDs = New CZaiCSVKessanshoData

        Dim mappingKabunushiCode As String = If(ret.KessanshoResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).KabunushiShihontoKeisanshoMakeKbn = "2", "SE", "SS")
        Dim renban As Integer = 0
        Dim MY As CZaiCSVKessanshoData.C_ZaiCSVKessanshoRow
        Dim isTitle As Boolean
        ' 科目名(不可文書の削除)、見出し行以外のインデント前進を行う
        For Each TY As CZaiKessanshoKabuTateHokokuData.C_ZaiKessanshoKabuTateHokokuRow In data.C_ZaiKessanshoKabuTateHokoku.Rows
            MY = addDs.C_ZaiCSVKessansho.NewC_ZaiCSVKessanshoRow

            MY.HyoKbn = 0
            MY.Renban = renban
            MY.DataType = GetDataTypeKabuShain(TY)
            MY.Indent = TY.TabLevel
            ' Codes run 9001, 9002 and so on in row order.
            MY.Code = (9001 + renban).ToString
            MY.Name = TY.LineItemName
            ' Same code FluctuationStatementControl filtered on, with prefix "SE" for make kind
            ' "2" and "SS" otherwise.
            MY.YosoKbn = CreateKabunusiMappingCode(TY.SortNo, TY.Renban, mappingKabunushiCode)
            ' A zero amount is written as null, so rows kept with zero, such as headings, show no
            ' amount.
            If TY.Kingaku <> 0 Then
                MY.Kingaku = TY.Kingaku
            Else
                MY.SetKingakuNull()
            End If
            MY.Naiyo = String.Empty

            ' マッピング
            isTitle = MY.DataType = ZaiKsConst.CSVKessanshoDataType.TitleCategory
            If SetMapping(MY, MY.YosoKbn, isTitle, ret) Is Nothing Then
                Dim genponMapping = ret.eTaxKanjoKamokuMappingGenponData.M_ZaiEtaxKanjoKamokuMappingGenpon.FirstOrDefault(Function(x) x.YosoKbn = MY.YosoKbn AndAlso x.IsTitle = isTitle)
                If genponMapping IsNot Nothing Then SetETaxKamokuData(genponMapping.Industry, genponMapping.Category, genponMapping.Code, MY, ret)
            End If
            addDs.C_ZaiCSVKessansho.AddC_ZaiCSVKessanshoRow(MY)
            renban += 1
        Next
    End Sub

    ''' <summary>
    ''' CSVデータ 理益剰余金処分計算書作成
    ''' </summary>
    ''' <param name="data">利益剰余金処分計算書のデータ</param>
    ''' <remarks></remarks>
    Private Sub CreateCSVRiekikinShobunData(ByRef addDs As CZaiCSVKessanshoData, ByRef data As CZaiKessanshoRiekikinShobunData, ByRef ret As ZaiKsCSVKessanshoResultData)
        ' Converts the RiekikinShobun rows used when the make kind is "1".
        addDs = New CZaiCSVKessanshoData

        Dim renban As Integer = 0
        Dim MY As CZaiCSVKessanshoData.C_ZaiCSVKessanshoRow
        Dim isTitle As Boolean
        ' 科目名(不可文書の削除)、見出し行以外のインデント前進を行う
        For Each CR As CZaiKessanshoRiekikinShobunData.C_ZaiKessanshoRiekikinShobunRow In data.C_ZaiKessanshoRiekikinShobun.Rows
            MY = addDs.C_ZaiCSVKessansho.NewC_ZaiCSVKessanshoRow

            MY.HyoKbn = 0
            MY.Renban = renban
            ' KomokuID 1000 and 6000 become title-category rows; all others become title-indent
            ' rows.
            MY.DataType = If(CR.KomokuID = 1000 OrElse CR.KomokuID = 6000, ZaiKsConst.CSVKessanshoDataType.TitleCategory, ZaiKsConst.CSVKessanshoDataType.TitleIndent)
            ' MeisaiKbn decides both the indent, 1 or 0, and the amount column, Kingaku1 or
            ' Kingaku2. A null source amount stays null.
            MY.Indent = If(CR.MeisaiKbn, 1, 0)
            MY.Code = CR.KomokuID.ToString
            MY.Name = CR.LineItemName

            ' For example, KomokuID 1000 gives YosoKbn "SR1000".
            MY.YosoKbn = "SR" & CR.KomokuID.ToString
            If CR.MeisaiKbn Then
                If CR.IsKingaku1Null Then
                    MY.SetKingakuNull()
                Else
                    MY.Kingaku = CR.Kingaku1
                End If
            Else
                If CR.IsKingaku2Null Then
                    MY.SetKingakuNull()
                Else
                    MY.Kingaku = CR.Kingaku2
                End If
            End If
            MY.Naiyo = String.Empty

            ' マッピング
            isTitle = MY.DataType = ZaiKsConst.CSVKessanshoDataType.TitleCategory
            If SetMapping(MY, MY.YosoKbn, isTitle, ret) Is Nothing Then
                Dim genponMapping = ret.eTaxKanjoKamokuMappingGenponData.M_ZaiEtaxKanjoKamokuMappingGenpon.FirstOrDefault(Function(x) x.YosoKbn = MY.YosoKbn AndAlso x.IsTitle = isTitle)
                If genponMapping IsNot Nothing Then SetETaxKamokuData(genponMapping.Industry, genponMapping.Category, genponMapping.Code, MY, ret)
            End If

            addDs.C_ZaiCSVKessansho.AddC_ZaiCSVKessanshoRow(MY)
            renban += 1
        Next
    End Sub

    ''' <summary>
    ''' CSV注記データテーブルの作成
    ''' </summary>
    ''' <param name="data">注記データ</param>
    ''' <remarks></remarks>
    Private Sub CreateCSVChukiData(ByRef addDs As CZaiCSVKessanshoData, ByRef data As CZaiKessanshoChukiData, ByRef ret As ZaiKsCSVKessanshoResultData)
        addDs = New CZaiCSVKessanshoData

        ' Only the first output-style row is consulted. When its flag is off, the returned table
        ' stays empty.
        If ret.KessanshoResultData.OutputStyleDs.M_ZaiOutputStyle(0).KessanChukiBesshiKbn Then
            Dim renban As Integer = 0
            Dim beforeDaikomoku = -1
            For Each TY As CZaiKessanshoChukiData.C_ZaiKessanshoChukiRow In data.C_ZaiKessanshoChuki.Rows
                ' A heading with indent 0 and item ID -1 is emitted whenever DaiKomokuID differs
                ' from the previous row's, so the rows are expected to be grouped by DaiKomokuID.
                ' Each item follows at indent 1.
                If beforeDaikomoku <> TY.DaiKomokuID Then
                    AddChukiCsvData(addDs, renban, 0, TY.DaiKomokuID, -1, TY.DaiKomokuName, String.Empty, ret)
                    beforeDaikomoku = TY.DaiKomokuID
                End If
                AddChukiCsvData(addDs, renban, 1, TY.DaiKomokuID, TY.ShoKomokuID, TY.ShoKomokuName, TY.ChukiNaiyo, ret)
            Next
        End If

    End Sub

    ''' <summary>
    ''' 注記CSVデータの追加
    ''' </summary>
    ''' <param name="addDs">追加するデータセット</param>
    ''' <param name="rowIndex">追加するデータのRowのIndex</param>
    ''' <param name="indent">インデント</param>
    ''' <param name="daiKomokuID">大項目ID</param>
    ''' <param name="shoKomokuID">小項目ID</param>
    ''' <param name="name">科目名</param>
    ''' <param name="naiyo">内容</param>
    ''' <remarks></remarks>
    Private Sub AddChukiCsvData(ByRef addDs As CZaiCSVKessanshoData, ByRef rowIndex As Integer, indent As Integer, daiKomokuID As Integer,
                                shoKomokuID As Integer, name As String, naiyo As String, ByRef ret As ZaiKsCSVKessanshoResultData)
        Dim dr As CZaiCSVKessanshoData.C_ZaiCSVKessanshoRow = addDs.C_ZaiCSVKessansho.NewC_ZaiCSVKessanshoRow
        ' Item IDs are shifted by one, so a heading's -1 becomes 0. DaiKomokuID 5 with ShoKomokuID
        ' 0 gives Code "005-001" and YosoKbn "NT00005-00001". Its heading gets "005-000" and
        ' "NT00005-00000".
        Dim paddaiKomokuId As String = daiKomokuID.ToString.PadLeft(5, "0"c)
        Dim shoKomokunId As String = String.Format("{0}", (shoKomokuID + 1).ToString.PadLeft(5, "0"c))

        dr.HyoKbn = 0
        dr.Renban = rowIndex
        dr.DataType = 1
        dr.Indent = indent
        dr.Code = String.Format("{0}-{1}", daiKomokuID.ToString.PadLeft(3, "0"c), (shoKomokuID + 1).ToString.PadLeft(3, "0"c))
        dr.Name = name
        dr.YosoKbn = String.Concat("NT", paddaiKomokuId, "-", shoKomokunId)
        dr.SetKingakuNull()
        dr.Naiyo = naiyo

        ' マッピング
        Dim genponMapping As ZaiEtaxKanjoKamokuMappingGenponData.M_ZaiEtaxKanjoKamokuMappingGenponRow
        ' With no client mapping row, the fallbacks are: the default mapping with this exact
        ' YosoKbn, regardless of title flag; then "NT" for a heading; for an item, "NT" plus the
        ' padded DaiKomokuID, and finally "NT-00001".
        If SetMapping(dr, dr.YosoKbn, False, ret) Is Nothing Then
            genponMapping = ret.eTaxKanjoKamokuMappingGenponData.M_ZaiEtaxKanjoKamokuMappingGenpon.FirstOrDefault(Function(x) x.YosoKbn = dr.YosoKbn)
            If genponMapping Is Nothing Then
                If shoKomokuID = (-1) Then
                    genponMapping = ret.eTaxKanjoKamokuMappingGenponData.M_ZaiEtaxKanjoKamokuMappingGenpon.FirstOrDefault(Function(x) x.YosoKbn = "NT")
                Else
                    genponMapping = ret.eTaxKanjoKamokuMappingGenponData.M_ZaiEtaxKanjoKamokuMappingGenpon.FirstOrDefault(Function(x) x.YosoKbn = "NT" & paddaiKomokuId)
                    If genponMapping Is Nothing Then
                        genponMapping = ret.eTaxKanjoKamokuMappingGenponData.M_ZaiEtaxKanjoKamokuMappingGenpon.FirstOrDefault(Function(x) x.YosoKbn = "NT-00001")
                    End If
                End If
            End If

            If genponMapping IsNot Nothing Then SetETaxKamokuData(genponMapping.Industry, genponMapping.Category, genponMapping.Code, dr, ret)
        End If

        addDs.C_ZaiCSVKessansho.AddC_ZaiCSVKessanshoRow(dr)
        ' rowIndex is ByRef, so the caller's counter advances over both heading and item rows.
        rowIndex += 1
    End Sub

    ''' <summary>
    ''' データタイプの取得
    ''' </summary>
    ''' <param name="row">Rowのオブジェクト</param>
    ''' <returns>データタイプ</returns>
    ''' <remarks></remarks>
    Private Function GetDataType(row As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow) As ZaiKsConst.CSVKessanshoDataType
        ' For HyoKbn 4 or below, an InyoKamokuKbn "1" row is a title category without amount
        ' output and a total with it. For HyoKbn 5, placement "L" means title category and any
        ' other placement means total. Other InyoKamokuKbn rows are title indent. Above 5 no
        ' branch returns, so the enum's default value results.
        If row.HyoKbn <= 4 Then
            ' 科目の場合は内容
            If row.InyoKamokuKbn = "1" Then
                If row.KingakuOutputKbn = False Then
                    Return ZaiKsConst.CSVKessanshoDataType.TitleCategory
                Else
                    Return ZaiKsConst.CSVKessanshoDataType.TotalIndent
                End If
            Else
                Return ZaiKsConst.CSVKessanshoDataType.TitleIndent
            End If

        ElseIf row.HyoKbn <= 5 Then
            ' 科目の場合は内容
            If row.InyoKamokuKbn = "1" Then
                If row.HaichiKbn = "L" Then
                    Return ZaiKsConst.CSVKessanshoDataType.TitleCategory
                Else
                    Return ZaiKsConst.CSVKessanshoDataType.TotalIndent
                End If
            Else
                Return ZaiKsConst.CSVKessanshoDataType.TitleIndent
            End If
        End If
    End Function

    ''' <summary>
    ''' データタイプの取得
    ''' </summary>
    ''' <param name="row">Rowのオブジェクト</param>
    ''' <returns>データタイプ</returns>
    ''' <remarks></remarks>
    Private Function GetDataTypeKabuShain(ByRef row As CZaiKessanshoKabuTateHokokuData.C_ZaiKessanshoKabuTateHokokuRow) As ZaiKsConst.CSVKessanshoDataType
        ' Classification rests only on Renban, through TitleRenban and TotalRenban.
        If TitleRenban.Contains(row.Renban) Then
            Return ZaiKsConst.CSVKessanshoDataType.TitleCategory
        ElseIf TotalRenban.Contains(row.Renban) Then
            Return ZaiKsConst.CSVKessanshoDataType.TotalIndent
        Else
            Return ZaiKsConst.CSVKessanshoDataType.TitleIndent
        End If
    End Function

    ''' <summary>
    ''' インデント値の取得
    ''' </summary>
    ''' <param name="indent">前進するインデントの数</param>
    ''' <param name="row">Rowのオブジェクト</param>
    ''' <returns>インデント</returns>
    ''' <remarks>
    ''' [正常にロジックに落とし込みが出来る条件]
    ''' ・該当の科目CDは必ず1度しか出現しないこと(例)科目列に同じ科目が複数行にて出力されていてCSV出力では複数データが出力される場合こちらのロジックの想定と異なる事態になる可能性あり)
    ''' </remarks>
    Private Function GetIndent(indent As Integer, row As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow,
                               beforeHaichiKbn As String, beforeIndent As Integer) As Integer

        ' "R" rows follow the reference row: they get the same indent after another "R" row or
        ' none, and one deeper otherwise. Other rows take the candidate but never more than one
        ' past the reference. With beforeIndent 1, candidate 3 gives 2, candidate 1 gives 1 and
        ' candidate 0 gives 0.
        Select Case row.HaichiKbn
            Case "R"
                If beforeHaichiKbn = "R" OrElse beforeHaichiKbn = String.Empty Then
                    Return beforeIndent
                Else
                    Return beforeIndent + 1
                End If
            Case Else
                If beforeIndent < indent Then
                    Return beforeIndent + 1
                Else
                    Return indent
                End If
        End Select
    End Function

    ''' <summary>
    ''' マッピングコードから行にeTaxの情報を設定する
    ''' </summary>
    ''' <param name="addRow">追加するD_Zai_CSVKessanshoの行</param>
    ''' <param name="yosoKbn">要素区分</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SetMapping(ByRef addRow As CZaiCSVKessanshoData.C_ZaiCSVKessanshoRow, yosoKbn As String, isTitle As Boolean, ret As ZaiKsCSVKessanshoResultData) As ZaiEtaxKanjoKamokuMappingData.M_ZaiEtaxKanjoKamokuMappingRow
        ' Returns the client row even when its Code is empty. Callers treat any non-Nothing result
        ' as settled and skip the default mapping.
        Dim mappingRow As ZaiEtaxKanjoKamokuMappingData.M_ZaiEtaxKanjoKamokuMappingRow = ret.eTaxKanjoKamokuMappingData.M_ZaiEtaxKanjoKamokuMapping.FirstOrDefault(Function(x) x.YosoKbn = yosoKbn AndAlso x.IsTitle = isTitle)
        If mappingRow IsNot Nothing Then
            If mappingRow.Code <> String.Empty Then
                SetETaxKamokuData(mappingRow.Industry, mappingRow.Category, mappingRow.Code, addRow, ret)
            End If
        End If
        Return mappingRow
    End Function

    ''' <summary>
    ''' ETax勘定科目マスタの情報をセットする
    ''' </summary>
    ''' <param name="addRow">追加するD_Zai_CSVKessanshoの行</param>
    ''' <param name="ret">Retの値</param>
    ''' <remarks></remarks>
    Private Function SetETaxKamokuData(industry As String, category As String, code As String, ByRef addRow As CZaiCSVKessanshoData.C_ZaiCSVKessanshoRow,
                                       ret As ZaiKsCSVKessanshoResultData) As ZaiEtaxKanjoKamokuData.M_ZaiEtaxKanjoKamokuRow
        Dim eTaxKanjoKamokuRow As ZaiEtaxKanjoKamokuData.M_ZaiEtaxKanjoKamokuRow
        ' Matches on all three key parts. A mapping that names a missing master row leaves the
        ' eTax fields unset and returns Nothing.
        eTaxKanjoKamokuRow = ret.eTaxKanjoKamokuData.M_ZaiEtaxKanjoKamoku.FirstOrDefault(Function(x) x.Industry = industry AndAlso x.Category = category AndAlso x.Code = code)
        If eTaxKanjoKamokuRow IsNot Nothing Then
            addRow.eTaxIndustry = eTaxKanjoKamokuRow.Industry
            addRow.eTaxCategory = eTaxKanjoKamokuRow.Category
            addRow.eTaxCode = eTaxKanjoKamokuRow.Code
            addRow.eTaxInputNumber = eTaxKanjoKamokuRow.InputNumber
            addRow.eTaxKamokuName = eTaxKanjoKamokuRow.KamokuName
            addRow.eTaxElementName = eTaxKanjoKamokuRow.ElementName
            addRow.eTaxChukiContentCode = eTaxKanjoKamokuRow.ChukiContentCode
            ' ChukiContentCode is the concatenated Industry, Category and Code of another master
            ' row, whose KamokuName becomes the content name. If no such row exists, the literal
            ' "内容" is used.
            If eTaxKanjoKamokuRow.ChukiContentCode <> String.Empty Then
                Dim chukiRow = ret.eTaxKanjoKamokuData.M_ZaiEtaxKanjoKamoku.FirstOrDefault(Function(x) (x.Industry & x.Category & x.Code) = eTaxKanjoKamokuRow.ChukiContentCode)
                If chukiRow IsNot Nothing Then
                    addRow.eTaxChukiContentName = chukiRow.KamokuName
                Else
                    addRow.eTaxChukiContentName = "内容"
                End If
            End If
            addRow.eTaxRepeatSetKbn = eTaxKanjoKamokuRow.RepeatSetKbn
            Return eTaxKanjoKamokuRow
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Compares the stored JunShisanGokei of the Renban 15 row with the balance of the row whose
    ''' YosoKbn is tied to UchiTokiJunSoneki.
    ''' </summary>
    Private Function GetTokiJunSonekiUnMatch(userContext As UserContextData, outputTsukisu As Integer, yosoShikibetsuData As ZaiYosoShikibetsuData) As Boolean
        Dim searchResult As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow() = Nothing

        Using kabunushiData As ZaiKessanshoKabunushiData = New ZaiFw.DataAccess.ZaiKessanshoKabunushiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
            Dim contextJunSoneki As ZaiKessanshoKabunushiData.M_ZaiKessanshoKabunushiRow() = kabunushiData.M_ZaiKessanshoKabunushi.Select("Renban=15")
            Dim yosoCode As ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow = yosoShikibetsuData.M_ZaiYosoShikibetsu.FirstOrDefault(Function(x) x.KamokuKbn = "1" AndAlso x.YosoShikibetsuID = "UchiTokiJunSoneki")

            If yosoCode IsNot Nothing Then
                Using zandakaData As CZaiGokeiKamokuZandakaData = New ZaiFw2.BusinessLogic.ZaiFw2ZandakaLogic().GetGokeiKamokuZandakaInfo(userContext, 1)
                    searchResult = zandakaData.C_ZaiGokeiKamokuZandaka.Select(String.Format("YosoKbn='{0}'", yosoCode.YosoKbn))
                End Using
            End If

            ' Returns False only when both sides are absent, or when exactly one row exists on
            ' each side and the balance column named by outputTsukisu equals JunShisanGokei;
            ' outputTsukisu 12 reads Zandaka12. Every other combination returns True, including
            ' more than one row.
            If (contextJunSoneki.Length = 0 AndAlso (searchResult Is Nothing OrElse searchResult.Length = 0)) OrElse
               (contextJunSoneki.Length = 1 AndAlso searchResult IsNot Nothing AndAlso searchResult.Length = 1 AndAlso
                NullReplace.NDec(searchResult(0)(String.Format("Zandaka{0}", outputTsukisu))) = contextJunSoneki(0).JunShisanGokei) Then
                Return False
            End If

            Return True
        End Using
    End Function

#End Region


End Class
