' Writes DataTable rows to delimited text files and reads such files back into a DataTable of
' string columns. The delimiter, quote character and encoding come from a CsvFormat, and a default
' CsvFormat is used when Nothing is passed. Saving runs each value through QuoteValue. Loading
' reads the whole file as one string and passes it to Parse, which splits it into records, and the
' table widens as longer records appear. I/O, access, argument and unsupported-path errors do not
' throw: they set Result to False and add one CsvErrorData with the exception message. Any other
' exception propagates to the caller.
Imports System.IO
Imports System.Text

Namespace Framework.Library.CSV

    ''' <summary>
    ''' CSV の書式（区切り文字・囲み文字・文字コード）。既定はカンマ区切り、ダブルクォート、Shift_JIS。
    ''' </summary>
    Public Class CsvFormat

        ''' <summary>区切り文字</summary>
        Public Property Delimiter As Char = ","c
        ''' <summary>囲み文字</summary>
        Public Property Quote As Char = """"c
        ''' <summary>文字コード</summary>
        Public Property Encoding As Encoding = System.Text.Encoding.GetEncoding("shift_jis")

    End Class

    ''' <summary>CSV 処理のエラー 1 件</summary>
    Public Class CsvErrorData

        ''' <summary>エラーメッセージ</summary>
        Public Property Msg As String = String.Empty
        ''' <summary>行番号（1 から、ファイル全体のエラーは 0）</summary>
        Public Property LineNo As Integer

    End Class

    ''' <summary>CSV 保存の結果</summary>
    Public Class CsvSaveResultData

        ''' <summary>保存できたとき True</summary>
        Public Property Result As Boolean
        ''' <summary>エラー</summary>
        Public Property Err As New List(Of CsvErrorData)

    End Class

    ''' <summary>CSV 読み込みの結果</summary>
    Public Class CsvLoadResultData

        ''' <summary>読み込めたとき True</summary>
        Public Property Result As Boolean
        ''' <summary>読み込んだデータ（列名は Column1, Column2 …、値は文字列）</summary>
        Public Property CsvData As DataTable
        ''' <summary>エラー</summary>
        Public Property Err As New List(Of CsvErrorData)

    End Class

    ''' <summary>
    ''' DataTable と CSV ファイルの読み書き
    ''' </summary>
    Public Class CsvUtility

        ''' <summary>
        ''' DataTable の全行を CSV ファイルに書く（列名は書かない。見出しは呼び出し元が 1 行目に入れる）。
        ''' 区切り文字・囲み文字・改行を含む値は囲み文字で囲む。
        ''' </summary>
        Public Function SaveCsvEx(ByVal fileName As String, ByVal format As CsvFormat, ByVal data As DataTable) As CsvSaveResultData
            Dim result As New CsvSaveResultData
            If format Is Nothing Then format = New CsvFormat
            Try
                ' Append is False, so an existing file is overwritten rather than extended.
                Using writer As New StreamWriter(fileName, False, format.Encoding)
                    For Each row As DataRow In data.Rows
                        ' A row marked Deleted stays in Rows until AcceptChanges, and reading its
                        ' values would throw, so such rows are skipped.
                        If row.RowState = DataRowState.Deleted Then Continue For
                        Dim values As New List(Of String)
                        For Each col As DataColumn In data.Columns
                            ' DBNull is written as an empty field. Other values go through
                            ' Convert.ToString, which formats numbers and dates with the current
                            ' culture.
                            values.Add(QuoteValue(If(row.IsNull(col), String.Empty, Convert.ToString(row(col))), format))
                        Next
                        writer.Write(String.Join(format.Delimiter.ToString(), values.ToArray()))
                        ' Each record ends with CRLF, including the last one, whatever the
                        ' platform newline is.
                        writer.Write(ControlChars.CrLf)
                    Next
                End Using
                result.Result = True
            Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException OrElse TypeOf ex Is ArgumentException OrElse TypeOf ex Is NotSupportedException
                result.Result = False
                result.Err.Add(New CsvErrorData With {.Msg = ex.Message})
            End Try
            Return result
        End Function

        ''' <summary>
        ''' CSV ファイルを読む。
        ''' </summary>
        ''' <param name="fileName">ファイル名</param>
        ''' <param name="includeFirstLine">1 行目（見出し）はどちらでもデータの行 0 に入る（呼び出し元はどれも Rows(0) を見出しとして読む）</param>
        ''' <param name="format">書式</param>
        ''' <param name="skipEmptyLine">True なら空行を読み飛ばす</param>
        Public Function LoadCsvEx(ByVal fileName As String, ByVal includeFirstLine As Boolean, ByVal format As CsvFormat, ByVal skipEmptyLine As Boolean) As CsvLoadResultData
            Dim result As New CsvLoadResultData
            If format Is Nothing Then format = New CsvFormat
            Dim table As New DataTable("CsvData")
            Try
                ' ReadAllText looks for a byte order mark and, if it finds one, uses the matching
                ' encoding instead of format.Encoding. Parse also skips a leading U+FEFF in case
                ' one remains.
                Dim text As String = File.ReadAllText(fileName, format.Encoding)
                Dim records As List(Of List(Of String)) = Parse(text, format)
                For Each record As List(Of String) In records
                    ' A blank line parses as a single empty field, so only that case is skipped. A
                    ' line of just delimiters, such as ",,", gives three empty values and is kept.
                    If skipEmptyLine AndAlso record.Count = 1 AndAlso record(0) = String.Empty Then Continue For
                    ' Columns grow to match the widest record seen so far. For example, a 2-field
                    ' title followed by a 4-field row adds Column3 and Column4 when the second
                    ' record is read.
                    While table.Columns.Count < record.Count
                        ' the default set before the column is added, so the rows read before (a shorter title row) hold it too
                        table.Columns.Add(New DataColumn("Column" & (table.Columns.Count + 1).ToString(), GetType(String)) With {.DefaultValue = String.Empty})
                    End While
                    Dim row As DataRow = table.NewRow()
                    ' Columns beyond this record's length keep the empty-string default from
                    ' NewRow. Short rows are therefore padded with empty strings, not DBNull.
                    For i As Integer = 0 To record.Count - 1
                        row(i) = record(i)
                    Next
                    table.Rows.Add(row)
                Next
                result.Result = True
            Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException OrElse TypeOf ex Is ArgumentException OrElse TypeOf ex Is NotSupportedException
                result.Result = False
                result.Err.Add(New CsvErrorData With {.Msg = ex.Message})
            End Try
            ' CsvData is set on the failure path too, so a failed load still returns a table
            ' object rather than Nothing.
            result.CsvData = table
            Return result
        End Function

        Private Shared Function QuoteValue(ByVal value As String, ByVal format As CsvFormat) As String
            ' Values without the delimiter, the quote, CR or LF are written as they are.
            If value.IndexOf(format.Delimiter) < 0 AndAlso value.IndexOf(format.Quote) < 0 AndAlso value.IndexOf(ControlChars.Cr) < 0 AndAlso value.IndexOf(ControlChars.Lf) < 0 Then Return value
            Dim q As String = format.Quote.ToString()
            ' Embedded quotes are doubled and the whole value is wrapped in quotes. With the
            ' defaults, ab"c is written as "ab""c", and Parse turns that back into ab"c.
            Return q & value.Replace(q, q & q) & q
        End Function

        ''' <summary>囲み文字の中の区切り文字・改行を値として扱って、レコードごとの値に分ける</summary>
        Private Shared Function Parse(ByVal text As String, ByVal format As CsvFormat) As List(Of List(Of String))
            Dim records As New List(Of List(Of String))
            ' Parsing is one pass through the text. field collects characters, record collects
            ' finished fields, and inQuote says whether delimiters and line breaks are currently
            ' literal text.
            Dim record As New List(Of String)
            Dim field As New StringBuilder
            Dim inQuote As Boolean = False
            Dim i As Integer = 0
            ' A leading U+FEFF is skipped so it does not become part of the first field.
            If text.Length > 0 AndAlso text(0) = ChrW(&HFEFF) Then i = 1
            While i < text.Length
                Dim c As Char = text(i)
                If inQuote Then
                    If c = format.Quote Then
                        ' Inside quotes, two quotes in a row stand for one literal quote, and i
                        ' moves past both. A single quote closes the quoted part but not the
                        ' field, so "ab"c,d gives the fields abc and d.
                        If i + 1 < text.Length AndAlso text(i + 1) = format.Quote Then
                            field.Append(c)
                            i += 1
                        Else
                            inQuote = False
                        End If
                    Else
                        field.Append(c)
                    End If
                ElseIf c = format.Quote AndAlso field.Length = 0 Then
                    inQuote = True
                ElseIf c = format.Delimiter Then
                    record.Add(field.ToString())
                    field.Clear()
                ElseIf c = ControlChars.Cr OrElse c = ControlChars.Lf Then
                    ' CRLF, a lone CR and a lone LF each end one record. For CRLF, the CR step
                    ' also consumes the LF, so the pair does not produce an extra empty record.
                    If c = ControlChars.Cr AndAlso i + 1 < text.Length AndAlso text(i + 1) = ControlChars.Lf Then i += 1
                    record.Add(field.ToString())
                    field.Clear()
                    records.Add(record)
                    record = New List(Of String)
                Else
                    field.Append(c)
                End If
                i += 1
            End While
            ' Text without a final line break still yields its last record. Text ending in a line
            ' break leaves field and record empty here, so no trailing empty record is added. An
            ' unclosed quote runs to the end of the text, and its contents become the last field.
            If field.Length > 0 OrElse record.Count > 0 Then
                record.Add(field.ToString())
                records.Add(record)
            End If
            ' Empty text gives no records, so LoadCsvEx returns a table with no columns and no
            ' rows.
            Return records
        End Function

    End Class

End Namespace
