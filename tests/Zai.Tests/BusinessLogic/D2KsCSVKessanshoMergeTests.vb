Imports System.IO
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ks.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Ks.Data

Namespace BusinessLogic

    ''' <summary>
    ''' The merge of e-Tax CSV closing statements (ZaiKsCSVKessanshoBusinessLogic.MakeCSVDataMergeAndCheck,
    ''' 032), which the CSV closing-statement screens of 006 run before they print or write the merged file:
    ''' the statements of several files come out in the fixed statement order under one A/B/C1/C2 header,
    ''' a file of another client stops the merge at that file, and characters e-Tax does not take are
    ''' reported (as the error 006 looks for) once every file passed the other checks.
    ''' </summary>
    <Collection("Database")>
    Public Class D2KsCSVKessanshoMergeTests
        Implements IDisposable

        Private ReadOnly files As New List(Of String)()

        Private Shared Function Context() As UserContextData
            Dim c As New UserContextData() With {.JimushoID = "0001", .SubSystemID = "Zai"}
            c.User.UserID = "zai01"
            c.Komonsaki.NaibuID = 1
            Return c
        End Function

        ''' <summary>Writes one statement file (Shift_JIS, CRLF rows) with its header and its name row.</summary>
        Private Function WriteFile(ByVal type As String, ByVal komonsakiName As String, ByVal statementName As String) As String
            Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "d2csv_" & Guid.NewGuid().ToString("N") & ".csv")
            Dim text As String = String.Format("A,{0},,,{3}B,{1},,,{3}C1,2026-04-01,,,{3}C2,2027-03-31,,,{3}{2},,,,{3}", type, komonsakiName, statementName, vbCrLf)
            File.WriteAllText(path, text, Encoding.GetEncoding("shift_jis"))
            files.Add(path)
            Return path
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            For Each f As String In files
                If File.Exists(f) Then File.Delete(f)
            Next
        End Sub

        <Fact>
        Public Sub StatementsComeOutInTheFixedOrderUnderOneHeader()
            Dim pl As String = WriteFile("PL", "サンプル商事", "損益計算書")
            Dim bs As String = WriteFile("BS", "サンプル商事", "貸借対照表")

            Dim result As ZaiKsCSVKessanshoReaderResultData = New ZaiKsCSVKessanshoBusinessLogic().MakeCSVDataMergeAndCheck(Context(), New List(Of String) From {pl, bs})

            Assert.Equal(ZaiKsCSVKessanshoReaderResultData.ErrID.NoneError, result.ErrorID)
            Dim expected As String = String.Join(vbCrLf, {"A,BS,,,", "B,サンプル商事,,,", "C1,2026-04-01,,,", "C2,2027-03-31,,,", "貸借対照表,,,,", "A,PL,,,", "損益計算書,,,,"}) & vbCrLf
            Assert.Equal(expected, result.ResultText)
        End Sub

        <Fact>
        Public Sub LineWithATrailingEmptyFieldIsReadOnItsOwn()
            ' A sheet saved with one more (empty) column: the C2 line ends in a sixth, empty field.
            Dim path As String = WriteFile("BS", "サンプル商事", "貸借対照表")
            File.WriteAllText(path, File.ReadAllText(path, Encoding.GetEncoding("shift_jis")).Replace("C2,2027-03-31,,,", "C2,2027-03-31,,,,"), Encoding.GetEncoding("shift_jis"))

            Dim result As ZaiKsCSVKessanshoReaderResultData = New ZaiKsCSVKessanshoBusinessLogic().MakeCSVDataMergeAndCheck(Context(), New List(Of String) From {path})

            Assert.Equal(ZaiKsCSVKessanshoReaderResultData.ErrID.NoneError, result.ErrorID)
            Dim expected As String = String.Join(vbCrLf, {"A,BS,,,", "B,サンプル商事,,,", "C1,2026-04-01,,,", "C2,2027-03-31,,,", "貸借対照表,,,,"}) & vbCrLf
            Assert.Equal(expected, result.ResultText)
        End Sub

        <Fact>
        Public Sub FileOfAnotherClientStopsTheMerge()
            Dim first As String = WriteFile("BS", "サンプル商事", "貸借対照表")
            Dim second As String = WriteFile("PL", "別の会社", "損益計算書")

            Dim result As ZaiKsCSVKessanshoReaderResultData = New ZaiKsCSVKessanshoBusinessLogic().MakeCSVDataMergeAndCheck(Context(), New List(Of String) From {first, second})

            Assert.Equal(ZaiKsCSVKessanshoReaderResultData.ErrID.FoundDifferentKomonsaki, result.ErrorID)
            Assert.Equal(second, result.ErrorFile)
            Assert.Equal(2, result.ErrorRowIndex)
            Assert.True(String.IsNullOrEmpty(result.ResultText))
        End Sub

        <Fact>
        Public Sub CharacterETaxDoesNotTakeIsTheErrorTheScreenShows()
            ' ① is a machine-dependent character: Shift_JIS (cp932) has it, JIS X 0208 has not.
            Dim path As String = WriteFile("BS", "サンプル商事①", "貸借対照表")

            Dim result As ZaiKsCSVKessanshoReaderResultData = New ZaiKsCSVKessanshoBusinessLogic().MakeCSVDataMergeAndCheck(Context(), New List(Of String) From {path})

            Assert.Equal(ZaiKsCSVKessanshoReaderResultData.ErrID.FAILED_USUABLE_CHR, result.ErrorID)
            Assert.Equal("①", result.ErrorUunusableChr)
        End Sub

    End Class

End Namespace
