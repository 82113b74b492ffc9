' Imports balance data from a CSV or TXT file chosen on this form and passes it to the
' business-logic gateway. Pressing F10 runs a fixed chain: input check, CSV load, a title-row scan
' that records which file column holds each field, and a row-by-row check that builds a table of
' balances per period and account. A confirmation prompt and the save follow. The title-row scan
' stores the column positions in instance fields, so the row check and the save depend on it
' having passed first. The account master is fetched once and kept for the life of the form.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway

Imports System.Text.RegularExpressions
Imports System.IO

''' <summary>残高データ取込処理を取り扱うフォームです。</summary>
''' <remarks></remarks>
<ClassVersion("11.0.0")>
Public Class frmZaiSpZandakaDataImport
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "■ 定数定義"

    '--------------------------------------------------
    ' 定数定義
    '--------------------------------------------------
    ''' <summary>未定義のカラム番号</summary>
    Private Const ColumnUndefined As Integer = -1

    '--------------------------------------------------
    ' カラム名に関する定数定義
    '--------------------------------------------------
    ''' <summary>カラム名(KI)</summary>
    Private Const ColumnNameKi As String = "KI"
    ''' <summary>カラム名(基準残高)</summary>
    Private Const ColumnNameKszan As String = "KSZAN"
    ''' <summary>カラム名(科目内部ID)</summary>
    Private Const ColumnNameKamokuNaibuID As String = "KamokuNaibuID"
    ''' <summary>カラム名(貸借区分)</summary>
    Private Const ColumnNameKariKashiKbn As String = "KariKashiKbn"
    ''' <summary>カラム名(使用区分)</summary>
    Private Const ColumnNameShiyoKbn As String = "ShiyoKbn"
    ''' <summary>カラム名(BSPL区分)</summary>
    Private Const ColumnNameBSPLKbn As String = "BSPLKbn"


    ''' <summary>カラム名(Zan01～13のベースである"ZAN{0:00}")</summary>
    Private Const ColumnNameFormatZan As String = "ZAN{0:00}"

    ''' <summary>カラム名(Zank01～13のベースである"ZANK{0:00}")</summary>
    Private Const ColumnNameFormatZank As String = "ZANK{0:00}"

#End Region

#Region "■ 変数定義"

    '--------------------------------------------------
    ' 変数定義
    '--------------------------------------------------
    ''' <summary>勘定科目データセット</summary>
    Private kanjoKamokuDataSet As ZaiKanjoKamokuData

    ''' <summary>指定KIカラムのインデックス</summary>
    Private indexOfKi As Integer

    ''' <summary>指定Kカラムのインデックス</summary>
    Private indexOfK As Integer

    ''' <summary>勘定科目コードカラムのインデックス</summary>
    Private indexOfEcd As Integer

    ''' <summary>基準残高カラムのインデックス</summary>
    Private indexOfKszan As Integer

    ''' <summary>残高カラムのインデックス</summary>
    Private indexOfZan(12) As Integer

    ''' <summary>累計残高カラムのインデックス</summary>
    Private indexOfZank(12) As Integer
#End Region

#Region "■ メソッド実装"


    ''' <summary>コンストラクタ</summary>
    ''' <remarks></remarks>
    Public Sub New()
        InitializeComponent()
    End Sub

#End Region

#Region "■ 共通メソッド"


    ''' <summary>
    ''' 取込残高データを格納するためのDataTableを作成し、戻り値として返します。
    ''' </summary>
    ''' <returns>取込残高データを格納するためのDataTable</returns>
    ''' <remarks></remarks>
    ''' <History>
    '''  Ver.035 2010.09.15 公会計対応 : 新規カラム追加 貸借区分、使用区分、BSPL区分、科目内部ID追加（20004対応）
    ''' </History>
    Private Function GetImportZandakaDataTable() As DataTable
        ' The result table has six fixed columns plus 26 month columns, 32 in all.
        ' CheckZandakaData fills it and SetData sends it unchanged.
        Dim table As DataTable = New DataTable()
        table.Columns.Add(ColumnNameKi, GetType(String)) ' KI
        table.Columns.Add(ColumnNameKamokuNaibuID, GetType(Integer)) ' 科目内部ID
        table.Columns.Add(ColumnNameKariKashiKbn, GetType(String))    '貸借区分
        table.Columns.Add(ColumnNameShiyoKbn, GetType(String))    '使用区分
        table.Columns.Add(ColumnNameBSPLKbn, GetType(String))    'BSPL区分
        table.Columns.Add(ColumnNameKszan, GetType(Decimal)) ' 基準残高
        ' The "{0:00}" format turns i = 1 into "ZAN01" and "ZANK01", and i = 13 into "ZAN13" and
        ' "ZANK13". So month n has column number n and slot n-1 in indexOfZan and indexOfZank.
        For i As Integer = 1 To 13
            table.Columns.Add(String.Format(ColumnNameFormatZan, i), GetType(Decimal))   ' 残高(１月～１３月)
            table.Columns.Add(String.Format(ColumnNameFormatZank, i), GetType(Decimal))  ' 累計残高(１月～１３月)
        Next

        Return table
    End Function


    ''' <summary>
    ''' フォームに入力された情報が適正であるかの検証を行います。
    ''' </summary>
    ''' <returns>フォームの入力情報が適正であればTrue、不正であればFalseが戻ります。</returns>
    ''' <remarks></remarks>
    Private Function IsValidFormInput() As Boolean
        ' エラークリア
        Me.txtImportDataShiteiPath.ClearError()

        ' 【取込データ指定】のチェック
        Dim importDataShiteiPath As String = Me.txtImportDataShiteiPath.Text
        ' Checks stop at the first failure. Each failure marks the path box, shows a message and
        ' puts focus back on the box, so the user fixes one problem at a time.
        If importDataShiteiPath.Equals(String.Empty) Then
            ' 【取込データ指定】が未入力の場合エラーメッセージを表示
            Me.txtImportDataShiteiPath.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_DataImportFilePath", "", "", "", "", "", "")
            Me.txtImportDataShiteiPath.Focus()
            Return False
        End If

        ' A path that does not exist gets the same message as an empty path.
        If Not File.Exists(importDataShiteiPath) Then
            ' ファイルパスが存在しない場合エラーメッセージを表示
            Me.txtImportDataShiteiPath.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_DataImportFilePath", "", "", "", "", "", "")
            Me.txtImportDataShiteiPath.Focus()
            Return False
        End If

        ' The extension is checked only after the file is known to exist.
        If Not ZaiSpCsvUtil.IsValidFileExtension(importDataShiteiPath) Then
            ' 【取込データ指定】が拡張子csv,txtでない場合エラーメッセージを表示
            Me.txtImportDataShiteiPath.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_DataImportExtension", "", "", "", "", "", "")
            Me.txtImportDataShiteiPath.Focus()
            Return False
        End If

        ' 【取込年度】のチェック
        If Not chkImportNendoToki.Checked AndAlso Not chkImportNendo0.Checked AndAlso Not chkImportNendo1.Checked _
        AndAlso Not chkImportNendo2.Checked AndAlso Not chkImportNendo3.Checked Then
            ' 【取込年度】が未選択の場合エラーメッセージを表示
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_ZandakaImportTorikomiNendo", "", "", "", "", "", "")
            ' The period check marks no control with an error; focus goes to the current-period
            ' box, the first of the five.
            chkImportNendoToki.Focus()
            Return False
        End If

        ' 正常にバリデートされた
        Return True
    End Function


    ''' <summary>
    ''' CSVファイルを読み込み、読み込んだデータのDataTableを戻り値として返します。
    ''' </summary>
    ''' <returns>CSVファイルを読み込んだ結果に問題がなければ、読み込んだデータとなるDataTableが戻ります。</returns>
    ''' <remarks></remarks>
    Private Function LoadCsvFile() As DataTable
        ' The whole file becomes one DataTable, with the title row kept as row 0. IsValidTitleRow
        ' reads that row and CheckZandakaData skips it.
        Dim csvUtility As New Global.Framework.Library.CSV.CsvUtility()
        Dim result As Global.Framework.Library.CSV.CsvLoadResultData = csvUtility.LoadCsvEx(Me.txtImportDataShiteiPath.Text, False, New Global.Framework.Library.CSV.CsvFormat(), True)

        ' Only the first reported load error is shown.
        If Not result.Result Then
            UIUtil.ShowErrorMessage(result.Err(0).Msg, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Return Nothing
        End If
        ' Returning Nothing on either failure makes the F10 handler stop without showing a second
        ' message.
        If result.CsvData.Rows.Count = 0 Then
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_ImportDataNothing", "", "", "", "", "", "")
            Return Nothing
        End If

        Return result.CsvData
    End Function


    ''' <summary>
    ''' タイトル行の検証を行います。
    ''' </summary>
    ''' <param name="zandakaData">読み込んだ残高データ</param>
    ''' <returns>検証した結果、問題なければTrueが、問題あればFalseが戻ります</returns>
    ''' <remarks></remarks>
    Private Function IsValidTitleRow(ByVal zandakaData As DataTable) As Boolean

        ' 各カラムの位置を確定
        Dim columnCount As Integer
        Dim colTitle As String
        ' These locals hide the fields of the same names. The fields keep their earlier values
        ' unless every check below passes, and the locals are copied over only at the end.
        Dim indexOfKi As Integer = ColumnUndefined
        Dim indexOfK As Integer = ColumnUndefined
        Dim indexOfEcd As Integer = ColumnUndefined
        Dim indexOfKszan As Integer = ColumnUndefined
        Dim indexOfZan(12) As Integer
        Dim indexOfZank(12) As Integer
        ' -1 marks a month that has no column in the file.
        For i As Integer = 0 To 12
            indexOfZan(i) = ColumnUndefined
            indexOfZank(i) = ColumnUndefined
        Next

        ' fKszan tracks the KSZAN column. fZank is set by any balance column, KSZAN included, so a
        ' file whose only balance column is KSZAN still passes the balance-column check.
        Dim fKszan As Boolean = False
        Dim fZank As Boolean = False

        ' 先頭行を検証
        Dim titleRow As DataRow = zandakaData.Rows(0)
        ' columnCount holds the last column index, not the count, because the loop below runs up
        ' to it inclusively.
        columnCount = titleRow.Table.Columns.Count - 1

        Dim titleMatch As Match
        For col As Integer = 0 To columnCount
            ' Titles are trimmed but compared with case. If a title repeats, the later column
            ' wins.
            colTitle = Convert.ToString(titleRow(col)).Trim()
            Select Case colTitle
                Case ColumnNameKi
                    indexOfKi = col
                Case "K"
                    indexOfK = col
                Case "E-CD"
                    indexOfEcd = col
                Case ColumnNameKszan
                    indexOfKszan = col
                    fKszan = True
                    fZank = True
                Case Else
                    ' 残高の判別
                    titleMatch = Regex.Match(colTitle, "^ZAN(0[1-9]|1[0-3])$")
                    If (titleMatch.Success) Then
                        fZank = True
                        indexOfZan(Integer.Parse(titleMatch.Result("$1")) - 1) = col
                    Else
                        ' 残高（累計）の判別
                        titleMatch = Regex.Match(colTitle, "^ZANK(0[1-9]|1[0-3])$")
                        If (titleMatch.Success) Then
                            fZank = True
                            indexOfZank(Integer.Parse(titleMatch.Result("$1")) - 1) = col
                        End If
                    End If
            End Select
        Next

        ' 取込対象項目のカラムの存在確認
        ' KI
        If (indexOfKi = ColumnUndefined) Then
            ' The required columns are checked in the order KI, K, E-CD, and only the first
            ' missing one is reported.
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_ZandakaImportTitleKiKbn", "", "", "", "", "", "")
            Return False
        End If
        ' K
        If (indexOfK = ColumnUndefined) Then
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_ZandakaImportTitleTorikomiKbn", "", "", "", "", "", "")
            Return False
        End If
        ' E-CD
        If (indexOfEcd = ColumnUndefined) Then
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_ZandakaImportTitleKamokuCode", "", "", "", "", "", "")
            Return False
        End If

        ' 残高もしくは累計残高が１つも取り込み対象カラムになっていなければエラー
        If Not fZank Then
            ' This fails only when the title row has none of KSZAN, ZAN01 to ZAN13 or ZANK01 to
            ' ZANK13.
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_ZandakaImportTitleZan", "", "", "", "", "", "")
            Return False
        End If

        ' 当期データの取込が指定されている場合、基準残高カラムの存在を確認
        If chkImportNendoToki.Checked AndAlso Not fKszan Then
            ' KSZAN is required only when the current-period box is ticked, because current-period
            ' rows take their value from KSZAN alone.
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_ZandakaImportTitleKSZan", "", "", "", "", "", "")
            Return False
        End If

        ' 取込み対象となるカラムの位置を設定
        Me.indexOfKi = indexOfKi
        ' The fields are replaced only here, after all checks have passed. The month arrays are
        ' assigned by reference, so the fields now point at the local arrays built above.
        Me.indexOfK = indexOfK
        Me.indexOfEcd = indexOfEcd
        Me.indexOfKszan = indexOfKszan
        Me.indexOfZan = indexOfZan
        Me.indexOfZank = indexOfZank

        Return True

    End Function


    ''' <summary>
    ''' 残高データのチェックを行い、残高テーブルに格納します
    ''' </summary>
    ''' <param name="zandakaData">残高データ</param>
    ''' <returns>残高テーブル</returns>
    ''' <remarks></remarks>
    ''' <History>
    '''  Ver.035 2010.09.15 公会計対応 : 新規カラム追加 貸借区分、使用区分、BSPL区分、科目内部ID追加（20004対応）
    ''' </History>
    Private Function CheckZandakaData(ByVal zandakaData As DataTable) As DataTable

        ' Data rows are read from index 1. The first invalid row shows a message and returns
        ' Nothing, so the caller imports either every row or none. Rows with K = "G" are skipped,
        ' rows whose KI is 1 to 5 only switch the current period, and every other row is an
        ' account row.
        Dim row As DataRow
        Dim kszanStr As String
        Dim drKanjoKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow()
        Dim kamokuNaibuID As Integer

        '■ 勘定科目マスターデータの取得
        If (kanjoKamokuDataSet Is Nothing) Then
            ' The master is fetched only on the first call. Pressing F10 again reuses it.
            Dim wGW As ZaiSpZandakaDataImportBusinessLogicGW = New ZaiSpZandakaDataImportBusinessLogicGW()
            kanjoKamokuDataSet = wGW.GetKanjoKamokuTable(Me.UserContext)
        End If

        ' The keys "1" to "5" are the KI values. "1" maps to the current-period box and "2" to "5"
        ' map to the other four boxes in order.
        Dim targetNendo As New Hashtable
        targetNendo("1") = Me.chkImportNendoToki.Checked
        targetNendo("2") = Me.chkImportNendo0.Checked
        targetNendo("3") = Me.chkImportNendo1.Checked
        targetNendo("4") = Me.chkImportNendo2.Checked
        targetNendo("5") = Me.chkImportNendo3.Checked


        '■ テーブルインスタンスの取得
        ' スタティックインスタンスではなく動的インスタンスにかえる必要があるため、下記のように設定
        Dim zandakaDataTable As DataTable = GetImportZandakaDataTable()

        ' 残高と累計残高
        Dim zan(12) As String
        ' zan and zank hold the trimmed month text of the current row. Only mapped slots are
        ' refreshed for each row, and only mapped slots are read back later.
        Dim zank(12) As String

        '■ データチェック処理
        Dim kanjoKamokuDataTable As ZaiKanjoKamokuData.M_ZaiKanjoKamokuDataTable = kanjoKamokuDataSet.M_ZaiKanjoKamoku
        ' Account rows that come before any period marker row belong to period "2".
        Dim ki As String = "2" ' 期：00のレコードがないと前提
        Dim index, record, col As Integer

        For index = 1 To zandakaData.Rows.Count - 1
            row = zandakaData.Rows(index)

            ' 期の取得
            kszanStr = Convert.ToString(row(indexOfKi)).Trim()
            ' 合計行の場合、コピーせず次の行へ
            If Convert.ToString(row(indexOfK)).Trim().Equals("G") Then
                ' The total-row check runs before KI is validated, so a "G" row is skipped even if
                ' its KI cell would otherwise be an error.
                Continue For
            End If

            ' For example, a row with KI "3" followed by account rows with blank KI puts those
            ' accounts under period "3", which is imported only if chkImportNendo1 is ticked.
            Select Case kszanStr
                ' kszanStrは空文字以外、以下に該当する文字だったら期を更新して次の行へ
                Case "1", "2", "3", "4", "5"
                    ki = kszanStr
                    Continue For
                Case "" ' 期はなにもないので継続
                    ' 純粋な行
                Case Else
                    '期が異常だったらエラー
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_ZandakaImportKiKbn", "", "", "", "", "", "")
                    ' Any other KI value, such as "6" or "A", stops the whole import.
                    Return Nothing
            End Select


            ' レコード番号を加算
            record += 1
            ' 科目コード
            kszanStr = Convert.ToString(row(indexOfEcd)).Trim()

            ' The code must be ASCII digits only, which also keeps the Select filter a plain
            ' numeric comparison. record counts account rows only, without marker or total rows,
            ' so the number in messages is the position among account rows, not the file line.
            Dim isExpectedPatern As Boolean = Regex.IsMatch(kszanStr, "^[0-9]+$")
            If isExpectedPatern Then
                drKanjoKamoku = DirectCast(kanjoKamokuDataTable.Select(String.Format("KamokuCode = {0}", kszanStr)), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
            Else
                ' コードが半角数字以外のエラー
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_ZandakaImportKamokuCodeSize", "Record", record.ToString(), "KamokuCode", kszanStr, "", "")
                Return Nothing
            End If

            ' A code missing from the account master stops the import.
            If drKanjoKamoku.Length = 0 Then
                ' 存在しないコードをいれた場合のエラー
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_ZandakaImportKamokuCode", "Record", record.ToString(), "KamokuCode", kszanStr, "", "")
                Return Nothing
            End If

            ' 基準残高

            ' indexOfKszanは-1の時(取込データに基準データがない)、空文字
            If Not Me.indexOfKszan = ColumnUndefined Then
                ' The pattern accepts an empty cell, digits only, or a minus sign followed by
                ' digits. "", "1200", "-5" and "-120" pass; "1.5", "1,000", "+3" and "-" fail. An
                ' empty cell becomes 0 later.
                kszanStr = Convert.ToString(row(indexOfKszan)).Trim()
                If Not Regex.IsMatch(kszanStr, "^(-[0-9])?[0-9]*$") Then
                    ' マイナス符号の後に数字が一つのパターンか、数字のみの時のみエラーにならない
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_ZandakaImportKishuZan", "Record", record.ToString, "", "", "", "")
                    Return Nothing
                End If
            Else
                ' Without a KSZAN column, the base balance of every row is written as 0.
                kszanStr = String.Empty
            End If

            ' 当期ではない場合
            If Not ki.Equals("1") Then
                ' Month cells are checked only for periods other than "1". Current-period rows
                ' ignore their month cells, even invalid ones.
                For col = 0 To 12
                    ' 月残高
                    If Not Me.indexOfZan(col) = ColumnUndefined Then
                        zan(col) = Convert.ToString(row(indexOfZan(col))).Trim()
                        If Not Regex.IsMatch(zan(col), "^(-[0-9])?[0-9]*$") Then
                            ' マイナス符号の後に数字が一つのパターンか、数字のみの時のみエラーにならない
                            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_ZandakaImportZan", "Record", record.ToString, "Tsuki", (col + 1).ToString, "", "")
                            Return Nothing
                        End If
                    End If

                    ' 累計月残高
                    If Not Me.indexOfZank(col) = ColumnUndefined Then
                        zank(col) = Convert.ToString(row(indexOfZank(col))).Trim()
                        If Not Regex.IsMatch(zank(col), "^(-[0-9])?[0-9]*$") Then
                            ' マイナス符号の後に数字が一つのパターンか、数字のみの時のみエラーにならない
                            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_ZandakaImportKessanZan", "Record", record.ToString, "Tsuki", (col + 1).ToString, "", "")
                            Return Nothing
                        End If
                    End If
                Next
            End If

            '取込対象の期の場合、行にあったデータを取り出す
            If CBool(targetNendo(ki)) Then
                ' Only rows of ticked periods are written. Rows of unticked periods are still
                ' checked above, so an invalid row in an unticked period still stops the import.
                Dim drCopy As DataRow

                ' 科目内部ID
                kamokuNaibuID = drKanjoKamoku(0).KamokuNaibuID

                '今見ている行の科目でDataTableをSELECTする
                Dim drCopyList() As DataRow = zandakaDataTable.Select( _
                    String.Format("{0} = '{1}' AND {2} = {3}", ColumnNameKi, ki, ColumnNameKamokuNaibuID, kamokuNaibuID))

                ' A period and account internal ID can have at most one row, because a new row is
                ' added only when none matches. If the same account repeats within a period, the
                ' later row overwrites KSZAN and the mapped months of the earlier one.
                If drCopyList.Length = 1 Then
                    '行が見つかる場合
                    drCopy = drCopyList(0)

                    '基準残高
                    If kszanStr.Equals(String.Empty) Then
                        ' 未入力の場合はゼロ
                        drCopy(ColumnNameKszan) = 0D
                    Else
                        ' Values pass through DecimalUtil.CutDecimal with the bounds 9999999999999
                        ' and -9999999999999.
                        drCopy(ColumnNameKszan) = DecimalUtil.CutDecimal(Convert.ToDecimal(kszanStr), 9999999999999D, -9999999999999D)
                    End If

                    '1-13月
                    If Not ki.Equals("1") Then
                        ' For period "1", every mapped month column gets zero instead of a value
                        ' from the file.
                        For col = 0 To 12
                            If Me.indexOfZan(col) <> ColumnUndefined Then
                                If zan(col).Equals(String.Empty) Then
                                    ' 未入力の場合はゼロ
                                    drCopy(String.Format(ColumnNameFormatZan, col + 1)) = 0D
                                Else
                                    drCopy(String.Format(ColumnNameFormatZan, col + 1)) = DecimalUtil.CutDecimal(Convert.ToDecimal(zan(col)), 9999999999999D, -9999999999999D)
                                End If
                            End If
                            If Me.indexOfZank(col) <> ColumnUndefined Then
                                If zank(col).Equals(String.Empty) Then
                                    ' 未入力の場合はゼロ
                                    drCopy(String.Format(ColumnNameFormatZank, col + 1)) = 0D
                                Else
                                    drCopy(String.Format(ColumnNameFormatZank, col + 1)) = DecimalUtil.CutDecimal(Convert.ToDecimal(zank(col)), 9999999999999D, -9999999999999D)
                                End If
                            End If
                        Next
                    Else
                        For col = 0 To 12
                            ' KI = "1"の場合は0で埋める
                            If Me.indexOfZan(col) <> ColumnUndefined Then
                                drCopy(String.Format(ColumnNameFormatZan, col + 1)) = 0D
                            End If
                            If Me.indexOfZank(col) <> ColumnUndefined Then
                                drCopy(String.Format(ColumnNameFormatZank, col + 1)) = 0D
                            End If
                        Next
                    End If
                Else
                    '行が見つからない場合
                    drCopy = zandakaDataTable.NewRow()

                    '新しい行を作る
                    drCopy(ColumnNameKi) = ki
                    ' New rows also copy the debit/credit, usage and BS/PL kinds from the master
                    ' row. A row that is found again keeps the kinds it got when it was created.
                    drCopy(ColumnNameKamokuNaibuID) = kamokuNaibuID
                    drCopy(ColumnNameKariKashiKbn) = drKanjoKamoku(0).KariKashiKbn
                    drCopy(ColumnNameShiyoKbn) = drKanjoKamoku(0).ShiyoKbn
                    drCopy(ColumnNameBSPLKbn) = drKanjoKamoku(0).BSPLKbn

                    '基準残高
                    If kszanStr.Equals(String.Empty) Then
                        ' 未入力の場合はゼロ
                        drCopy(ColumnNameKszan) = 0D
                    Else
                        drCopy(ColumnNameKszan) = DecimalUtil.CutDecimal(Convert.ToDecimal(kszanStr), 9999999999999D, -9999999999999D)
                    End If

                    '1-13月
                    If Not ki.Equals("1") Then
                        For col = 0 To 12
                            If indexOfZan(col) <> ColumnUndefined Then
                                If zan(col).Equals(String.Empty) Then
                                    ' 未入力の場合はゼロ
                                    drCopy(String.Format(ColumnNameFormatZan, col + 1)) = 0D
                                Else
                                    drCopy(String.Format(ColumnNameFormatZan, col + 1)) = DecimalUtil.CutDecimal(Convert.ToDecimal(zan(col)), 9999999999999D, -9999999999999D)
                                End If
                            End If
                            If indexOfZank(col) <> ColumnUndefined Then
                                If zank(col).Equals(String.Empty) Then
                                    ' 未入力の場合はゼロ
                                    drCopy(String.Format(ColumnNameFormatZank, col + 1)) = 0D
                                Else
                                    drCopy(String.Format(ColumnNameFormatZank, col + 1)) = DecimalUtil.CutDecimal(Convert.ToDecimal(zank(col)), 9999999999999D, -9999999999999D)
                                End If
                            End If
                        Next
                    Else
                        For col = 0 To 12
                            '期が"1"だった場合
                            If indexOfZan(col) <> ColumnUndefined Then
                                drCopy(String.Format(ColumnNameFormatZan, col + 1)) = 0D
                            End If
                            If indexOfZank(col) <> ColumnUndefined Then
                                drCopy(String.Format(ColumnNameFormatZank, col + 1)) = 0D
                            End If
                        Next

                    End If

                    ' The row is added only after all its columns are set. Month columns with no
                    ' file column are left as DBNull.
                    zandakaDataTable.Rows.Add(drCopy)

                End If
            End If
        Next

        ' The table can be empty when every account row belongs to an unticked period or the file
        ' has only title and marker rows. The caller then skips the save.
        Return zandakaDataTable

    End Function


    ''' <summary>
    ''' 取込んだデータを反映します
    ''' </summary>
    ''' <param name="preformattedZandakaData">反映データが格納されたDataTable</param>
    ''' <remarks></remarks>
    Private Sub SetData(ByVal preformattedZandakaData As DataTable)

        ' Gateway用データ作成

        ' データセット（中でテーブル1個）
        Dim zandakaDataSet As DataSet = New DataSet()
        ' The table is the only one in a new DataSet, which is the form the gateway call takes.
        zandakaDataSet.Tables.Add(preformattedZandakaData)

        ' 取込対象の月(1～13)をArrayListで渡す
        Dim zanIsReads As ArrayList = New ArrayList()
        Dim zankIsReads As ArrayList = New ArrayList()
        ' Each flag list has 13 Booleans, with element 0 for month 1, set True where the title row
        ' had that column. For example, a file with only ZAN01 and ZANK13 gives True at
        ' zanIsReads(0) and zankIsReads(12).
        For col As Integer = 0 To 12
            zanIsReads.Add(If(indexOfZan(col) = ColumnUndefined, False, True))
            zankIsReads.Add(If(indexOfZank(col) = ColumnUndefined, False, True))
        Next

        Dim dataLogicGW As ZaiSpZandakaDataImportBusinessLogicGW = New ZaiSpZandakaDataImportBusinessLogicGW()
        ' The flags come from the index fields set by the last successful IsValidTitleRow, which
        ' is the same scan that shaped this table.
        dataLogicGW.SetData(Me.UserContext, zandakaDataSet, zanIsReads, zankIsReads)

    End Sub

#End Region

#Region "■ イベントハンドラ"


    ''' <summary>
    ''' F10：開始イベントハンドラー
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        ' The steps must run in this order, because each one depends on the one before it. Each
        ' failing step has already shown its own message, so the handler only returns.
        Try
            ' フォームの入力検証を行う
            If Not Me.IsValidFormInput() Then
                Return
            End If
            ' CSVファイル読込み
            Dim csvData As DataTable = Me.LoadCsvFile()
            If csvData Is Nothing Then
                Return
            End If
            ' タイトル行のチェック
            If Not Me.IsValidTitleRow(csvData) Then
                Return
            End If
            ' データ行のチェック
            Dim zandakaData As DataTable = Me.CheckZandakaData(csvData)
            If zandakaData Is Nothing Then
                Return
            End If

            ' 処理開始の確認
            If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_ZandakaDataImportStart", "", "", "", "", "", "") = Windows.Forms.DialogResult.No Then
                ' Answering No leaves the form open and saves nothing.
                Return
            End If

            ' 取込み処理
            If zandakaData.Rows.Count <> 0 Then
                ' An empty result skips the save but still shows the completion message and closes
                ' the form.
                Call SetData(zandakaData)
            End If

            UIUtil.ShowMessage(Me.UserContext, "Zai_Inf_ShoriEnd", "", "", "", "", "", "")
            Me.Close()

        Catch ex As Exception
            ' Any exception from the chain is shown here, and the form stays open.
            UIUtil.ShowErrorMessage("F10:開始実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try


    End Sub


    ''' <summary>F12：戻イベントハンドラー</summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown

        Try
            ' F12 closes only this form; SF12 below closes every form through FormController.
            Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub


    ''' <summary>
    ''' 個別・一括端末処理におけるメッセージクローズ
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown

        Try
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub


    ''' <summary>
    ''' 参照ボタン押下時の処理を行います
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnSansho_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSansho.Click
        Try
            Dim folderSettingLogicGW As FwkFolderSettingLogicGW = New FwkFolderSettingLogicGW()
            Dim exportFolderPath As String = folderSettingLogicGW.GetFolderPath(Me.UserContext, "ExportFolderPath")

            ' 初期表示フォルダパスの設定、フォルダが存在しない場合エクスポートフォルダを指定する
            Dim initialPath As String
            ' The dialog starts in the export folder's subfolder named after the client ID. If
            ' that subfolder does not exist, it falls back to the export folder itself.
            initialPath = Path.Combine(exportFolderPath, Me.UserContext.Komonsaki.KomonsakiID)
            If Not Directory.Exists(initialPath) Then
                initialPath = exportFolderPath
            End If


            ' Client-company users on a remote connection get JalnorexOpenFileDialog. All others
            ' get the standard OpenFileDialog with the same settings.
            If (UserContext.User.IsKomonsakiUser AndAlso AccessController.Instance.isRemote()) Then
                ' ダイアログの作成
                Dim dialog As JalnorexOpenFileDialog = New JalnorexOpenFileDialog()
                dialog.InitialDirectory = initialPath
                dialog.Filter = "CSV,TXTﾌｧｲﾙ(*.csv,*.txt)|*.csv;*.txt"
                dialog.Title = "取込データ指定"

                ' The path is written only on OK. Cancelling keeps the earlier path and its error
                ' mark.
                If dialog.ShowDialog() = DialogResult.OK Then
                    ' エラーのクリア
                    Me.txtImportDataShiteiPath.ClearError()
                    ' ファイルパスを【取込データ指定】に反映
                    Me.txtImportDataShiteiPath.Text = dialog.FileName
                End If
            Else
                ' ダイアログの作成
                Dim dialog As OpenFileDialog = New OpenFileDialog()
                dialog.InitialDirectory = initialPath
                dialog.Filter = "CSV,TXTﾌｧｲﾙ(*.csv,*.txt)|*.csv;*.txt"
                dialog.Title = "取込データ指定"

                If dialog.ShowDialog() = DialogResult.OK Then
                    ' エラーのクリア
                    Me.txtImportDataShiteiPath.ClearError()
                    ' ファイルパスを【取込データ指定】に反映
                    Me.txtImportDataShiteiPath.Text = dialog.FileName
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("参照ボタン実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            ' Focus returns to the button after every outcome, including cancel or an exception.
            btnSansho.Focus()
        End Try
    End Sub

#End Region

End Class
