' Finds a client's per-subsystem, per-fiscal-year data rows, keyed by NaibuID, and builds user
' contexts that point at a chosen row. Each lookup queries FwkKomonsakiDac, either by NaibuID
' through GetRow or by client code and subsystem. It then picks one row by fiscal-year overlap, by
' exact fiscal-year match or as the latest preceding year. CreateUserContext deep-copies the
' caller's context with Copy2NewUserContext and overwrites the client fields from that row, so the
' caller's own context is left as it was. ToDate turns the fiscal-year columns, which may hold
' dates or date strings, into dates before any comparison.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess

Namespace Jalnorex.Ixvorio.Framework.BusinessLogic

    ''' <summary>
    ''' 顧問先の内部ID（サブシステム・事業年度ごとのデータ）をたどってユーザーコンテキストを作る。
    ''' 内部ID ごとの顧問先コード・サブシステム・事業年度は M_CmmKomonsakiInfo による。
    ''' </summary>
    Public Class FwkKomonsakiUtilLogic
        Inherits BusinessLogicBase

        ''' <summary>ユーザーコンテキストの複製（利用者・顧問先の情報も別のインスタンスにする）</summary>
        Public Function Copy2NewUserContext(ByVal userContext As UserContextData) As UserContextData
            ' A null context returns Nothing instead of being serialized.
            If userContext Is Nothing Then Return Nothing
            Dim formatter As New BinaryFormatter()
            Using stream As New MemoryStream()
                ' The round trip through BinaryFormatter copies the whole object graph, so every
                ' object reachable from the context must be marked serializable or Serialize
                ' throws.
                formatter.Serialize(stream, userContext)
                ' Rewinds to the start so Deserialize reads what was just written; left at the
                ' end, the stream would have no data to read.
                stream.Position = 0
                Return DirectCast(formatter.Deserialize(stream), UserContextData)
            End Using
        End Function

        ''' <summary>
        ''' 顧問先コードのサブシステムのデータのうち、最新（内部ID が最大）の内部ID。データがなければ 0。
        ''' </summary>
        Public Function GetLastNaibuID(ByVal userContext As UserContextData, ByVal komonsakiID As String, ByVal subSystemID As String, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing) As Integer
            ' The connection and transaction are handed to the DAC unchanged, and both default to
            ' Nothing.
            Dim table As DataTable = New FwkKomonsakiDac().SelectByKomonsakiID(userContext.JimushoID, komonsakiID, subSystemID, con, trans)
            If table.Rows.Count = 0 Then Return 0
            ' Takes the last row rather than searching for a maximum, so the result is the largest
            ' NaibuID only when the rows come back in ascending NaibuID order.
            Return Convert.ToInt32(table.Rows(table.Rows.Count - 1)("NaibuID"))
        End Function

        ''' <summary>ユーザーコンテキストの内部ID のデータ（サブシステム・事業年度）。データがなければ Nothing</summary>
        Public Function GetSubSystemKomonDataInfo(ByVal userContext As UserContextData) As SubSystemKomonSearchData
            ' The context's Komonsaki must be set, since its NaibuID is read directly.
            Dim table As DataTable = New FwkKomonsakiDac().SelectByNaibuID(userContext.JimushoID, userContext.Komonsaki.NaibuID)
            If table.Rows.Count = 0 Then Return Nothing
            ' If the DAC returns several rows, only the first is used.
            Dim row As DataRow = table.Rows(0)
            Return New SubSystemKomonSearchData With {
                .NaibuID = Convert.ToInt32(row("NaibuID")),
                .KomonsakiID = Convert.ToString(row("KomonsakiID")),
                .SubSystemID = Convert.ToString(row("SubSystemID")),
                .FromJigyoNendo = ToDate(row("FromJigyoNendo")),
                .ToJigyoNendo = ToDate(row("ToJigyoNendo"))}
        End Function

        ''' <summary>
        ''' 内部ID の顧問先の、指定サブシステムのユーザーコンテキスト。
        ''' 事業年度が重なるデータ（なければ最新のデータ）を使う。サブシステムのデータがなければ Nothing。
        ''' </summary>
        Public Function GetSubSystemUserContext(ByVal userContext As UserContextData, ByVal naibuID As Integer, ByVal subSystemID As String) As UserContextData
            ' The base row supplies the client code and the fiscal year to compare against; an
            ' unknown NaibuID gives Nothing.
            Dim baseRow As DataRow = GetRow(userContext.JimushoID, naibuID)
            If baseRow Is Nothing Then Return Nothing
            Dim baseFrom As Date = ToDate(baseRow("FromJigyoNendo"))
            Dim baseTo As Date = ToDate(baseRow("ToJigyoNendo"))
            Dim rows As DataTable = New FwkKomonsakiDac().SelectByKomonsakiID(userContext.JimushoID, Convert.ToString(baseRow("KomonsakiID")), subSystemID)
            If rows.Rows.Count = 0 Then Return Nothing
            Dim found As DataRow = Nothing
            For Each row As DataRow In rows.Rows
                ' Two ranges overlap when each starts no later than the other ends. For example, a
                ' base of 2023-04-01 to 2024-03-31 and a row of 2023-10-01 to 2024-09-30 overlap,
                ' because 2023-10-01 <= 2024-03-31 and 2024-09-30 >= 2023-04-01. The loop has no
                ' exit, so the last overlapping row wins.
                If ToDate(row("FromJigyoNendo")) <= baseTo AndAlso ToDate(row("ToJigyoNendo")) >= baseFrom Then found = row
            Next
            ' With no overlap the last row is used, which is the latest year only if the DAC
            ' returns the rows in that order.
            If found Is Nothing Then found = rows.Rows(rows.Rows.Count - 1)
            Return CreateUserContext(userContext, found)
        End Function

        ''' <summary>
        ''' ユーザーコンテキストの顧問先の、指定サブシステムで事業年度（開始・終了）が一致するデータのユーザーコンテキスト。
        ''' 一致するデータがなければ Nothing。
        ''' </summary>
        Public Function GetSubSystemUserContextbyJigyoNendoisMatch(ByVal userContext As UserContextData, ByVal subSystemID As String) As UserContextData
            ' Uses the client code already in the context rather than a NaibuID, so no base row is
            ' read.
            Dim rows As DataTable = New FwkKomonsakiDac().SelectByKomonsakiID(userContext.JimushoID, userContext.Komonsaki.KomonsakiID, subSystemID)
            Dim found As DataRow = Nothing
            For Each row As DataRow In rows.Rows
                ' The context dates are cut to .Date because ToDate also returns date-only values,
                ' and a time part would make every comparison fail; the last exact match wins.
                If ToDate(row("FromJigyoNendo")) = userContext.Komonsaki.FromJigyoNendo.Date AndAlso ToDate(row("ToJigyoNendo")) = userContext.Komonsaki.ToJigyoNendo.Date Then found = row
            Next
            ' An empty result set also ends here, because the loop never sets found.
            If found Is Nothing Then Return Nothing
            Return CreateUserContext(userContext, found)
        End Function

        ''' <summary>
        ''' 内部ID のデータの前年度（同じ顧問先・サブシステムで、事業年度の終了が当年度の開始より前の最新のデータ）の
        ''' ユーザーコンテキスト。前年度がなければ Nothing。
        ''' </summary>
        Public Function GetZennenUserContext(ByVal userContext As UserContextData, ByVal naibuID As Integer, ByVal subSystemID As String) As UserContextData
            ' Only the base row's client code and start date are needed here.
            Dim baseRow As DataRow = GetRow(userContext.JimushoID, naibuID)
            If baseRow Is Nothing Then Return Nothing
            Dim baseFrom As Date = ToDate(baseRow("FromJigyoNendo"))
            Dim rows As DataTable = New FwkKomonsakiDac().SelectByKomonsakiID(userContext.JimushoID, Convert.ToString(baseRow("KomonsakiID")), subSystemID)
            Dim found As DataRow = Nothing
            For Each row As DataRow In rows.Rows
                Dim rowTo As Date = ToDate(row("ToJigyoNendo"))
                ' Keeps the row with the latest end date that is still before the base start; >=
                ' lets a later row with an equal end date replace an earlier one. For example,
                ' with a base starting 2024-04-01 and rows ending 2023-03-31, 2024-03-31 and
                ' 2025-03-31, the row ending 2024-03-31 is picked.
                If rowTo < baseFrom AndAlso (found Is Nothing OrElse rowTo >= ToDate(found("ToJigyoNendo"))) Then found = row
            Next
            If found Is Nothing Then Return Nothing
            Return CreateUserContext(userContext, found)
        End Function

        ''' <summary>前年度のユーザーコンテキスト（GetZennenUserContext と同じ。前年度がなければ Nothing）</summary>
        Public Function GetZennenUserContext2(ByVal userContext As UserContextData, ByVal naibuID As Integer, ByVal subSystemID As String) As UserContextData
            ' Delegates unchanged, so both methods give the same result for the same arguments.
            Return GetZennenUserContext(userContext, naibuID, subSystemID)
        End Function

        ''' <summary>内部ID の顧問先コード（データがなければ空文字）</summary>
        Public Function GetKomonsakiID(ByVal userContext As UserContextData, ByVal naibuID As Integer) As String
            ' An unknown NaibuID gives an empty string, not Nothing.
            Dim row As DataRow = GetRow(userContext.JimushoID, naibuID)
            If row Is Nothing Then Return String.Empty
            Return Convert.ToString(row("KomonsakiID"))
        End Function

        ''' <summary>顧問先の値（最初のテーブルに KomonsakiID, CorporateID）</summary>
        Public Function GetKomonsakiValue(ByVal userContext As UserContextData) As DataSet
            Return New FwkKomonsakiDac().SelectKomonsakiValue(userContext.JimushoID, userContext.Komonsaki.KomonsakiID)
        End Function

        ''' <summary>
        ''' First row for a NaibuID, or Nothing when there is none; GetSubSystemUserContext,
        ''' GetZennenUserContext and GetKomonsakiID start from it.
        ''' </summary>
        Private Shared Function GetRow(ByVal jimushoID As String, ByVal naibuID As Integer) As DataRow
            Dim table As DataTable = New FwkKomonsakiDac().SelectByNaibuID(jimushoID, naibuID)
            If table.Rows.Count = 0 Then Return Nothing
            Return table.Rows(0)
        End Function

        ''' <summary>元のユーザーコンテキストを複製し、データの内部ID・サブシステム・顧問先・事業年度を入れる</summary>
        Private Function CreateUserContext(ByVal userContext As UserContextData, ByVal row As DataRow) As UserContextData
            ' Works on a copy, so the caller's context keeps its previous client and subsystem.
            Dim result As UserContextData = Copy2NewUserContext(userContext)
            result.SubSystemID = Convert.ToString(row("SubSystemID"))
            result.Komonsaki.NaibuID = Convert.ToInt32(row("NaibuID"))
            result.Komonsaki.KomonsakiID = Convert.ToString(row("KomonsakiID"))
            ' A null client name leaves the name copied from the original context instead of
            ' clearing it.
            If Not row.IsNull("KomonsakiName") Then result.Komonsaki.Name = Convert.ToString(row("KomonsakiName"))
            result.Komonsaki.FromJigyoNendo = ToDate(row("FromJigyoNendo"))
            result.Komonsaki.ToJigyoNendo = ToDate(row("ToJigyoNendo"))
            ' A null or non-numeric closing month or day likewise keeps the copied value.
            If IsNumeric(row("ShimebiMonth")) Then result.Komonsaki.ShimebiMonth = CInt(row("ShimebiMonth"))
            If IsNumeric(row("ShimebiDay")) Then result.Komonsaki.ShimebiDay = CInt(row("ShimebiDay"))
            Return result
        End Function

        ''' <summary>事業年度の列（日付または日付の文字列）を日付にする。空は Date.MinValue</summary>
        Private Shared Function ToDate(ByVal value As Object) As Date
            ' Null and DBNull map to Date.MinValue, which compares earlier than any real date in
            ' the fiscal-year tests above.
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return Date.MinValue
            ' Date values lose their time part, so equality tests compare days only.
            If TypeOf value Is Date Then Return DirectCast(value, Date).Date
            Dim text As String = Convert.ToString(value).Trim()
            If text = String.Empty Then Return Date.MinValue
            ' Eight digits are read as yyyyMMdd, so "20240401" becomes 2024-04-01; an impossible
            ' day such as "20240231" makes the Date constructor throw.
            If text.Length = 8 AndAlso IsNumeric(text) Then Return New Date(CInt(text.Substring(0, 4)), CInt(text.Substring(4, 2)), CInt(text.Substring(6, 2)))
            ' Any other text goes to CDate, which parses with the current culture and throws on
            ' text it cannot read.
            Return CDate(text).Date
        End Function

    End Class

End Namespace
