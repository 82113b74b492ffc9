' Passes numbering settings to the stored procedure UP_ZaiSpSetSiwakeNumbering and counts vouchers
' with a parameterized SELECT, both scoped by the office ID and client NaibuID from the user
' context. Each method builds a ParameterCollection, then runs through the base class's ExecUpdate
' or ExecScalar, taking the overload with the caller's connection and transaction only when a
' connection is supplied. Neither method keeps state between calls.
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports System.Data.SqlClient

<ClassVersion("1.5.0")>
Public Class ZaiSpNumberingDac
    Inherits ZaiDacBase

    ''' <summary>
    ''' Returns nothing; the month range, order and designation codes and start number go to the
    ''' procedure unchecked, so any validation has to happen in the caller or the procedure.
    ''' </summary>
    Public Sub Numbering(ByVal userContext As UserContextData, ByVal kiKbn As String, ByVal fromTsuki As Integer,
                         ByVal toTsuki As Integer, ByVal numberingOrderKbn As String, numberingShiteiKbn As String,
                         ByVal startNo As Integer,
                         Optional ByVal con As SqlConnection = Nothing,
                         Optional ByVal trans As SqlTransaction = Nothing,
                         Optional ByVal dataVersion As Integer = 0)
        Dim param As New ParameterCollection
        ' userContext, its Komonsaki and its User must all be set, since their members are read
        ' here without a null check.
        param.Add("@JimushoID", userContext.JimushoID)
        param.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        param.Add("@KiKbn", kiKbn)
        param.Add("@FromTsuki", fromTsuki)
        param.Add("@ToTsuki", toTsuki)
        param.Add("@NumberingOrderKbn", numberingOrderKbn)
        param.Add("@NumberingShiteiKbn", numberingShiteiKbn)
        param.Add("@StartNo", startNo)
        ' The updater ID comes from the context rather than from an argument, so a caller cannot
        ' record a different user.
        param.Add("@UpdateUserID", userContext.User.UserID)

        ' Without con, the overload that takes no connection is used, and trans is ignored.
        If con Is Nothing Then
            Me.ExecUpdate(CommandType.StoredProcedure,
                    "UP_ZaiSpSetSiwakeNumbering", param, dataVersion)
        Else
            ' A caller may pass con with trans left as Nothing; both are forwarded as given.
            Me.ExecUpdate(con, trans, CommandType.StoredProcedure,
                    "UP_ZaiSpSetSiwakeNumbering", param, dataVersion)
        End If


    End Sub

    ''' <summary>
    ''' Counts undeleted vouchers with InputStyleKbn 2 for the current office and client within
    ''' the date range.
    ''' </summary>
    Public Function GetFurikaeDenpyoCount(ByVal userContext As UserContextData, ByVal fromDate As Date,
        ByVal toDate As Date, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal dataVersion As Integer = 0) As Integer

        Dim param As New ParameterCollection
        param.Add("@JimushoID", userContext.JimushoID)
        param.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        param.Add("@FromDate", fromDate)
        param.Add("@ToDate", toDate)

        ' Values enter only through the @ parameters, never by string concatenation, so the SQL
        ' text stays fixed.
        Dim sql As String
        ' BETWEEN includes both ends, so a fromDate later than toDate matches nothing.
        sql = "SELECT " & _
              "    COUNT(*) AS DenpyoCount " & _
              " FROM " & _
              "    M_ZaiShiwakeDenpyo " & _
              " WHERE " & _
              "    JimushoID = @JimushoID " & _
              "    AND NaibuID = @NaibuID " & _
              "    AND DeleteKbn = 0 " & _
              "    AND DenpyoDate BETWEEN @FromDate AND @ToDate " & _
              "    AND InputStyleKbn = 2"

        ' COUNT(*) always returns exactly one row, so no match gives 0 rather than Nothing.
        If (con Is Nothing) Then
            ' CInt converts the single count value; dataVersion is forwarded unchanged.
            Return CInt(Me.ExecScalar(sql, param, dataVersion))
        Else
            Return CInt(Me.ExecScalar(con, trans, sql, param, dataVersion))
        End If
    End Function

End Class
