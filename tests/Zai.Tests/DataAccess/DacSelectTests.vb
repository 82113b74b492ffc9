Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess

''' <summary>
''' Runs the select of every DAC (its public Select*/Get* methods) against the seeded database on
''' the SQL Server stand-in, and fails listing each method whose statement the stand-in can't run.
''' Methods with a parameter that can't be made from a simple type (a DataSet, a row, an array, a
''' list...) are skipped, as are DACs without a public parameterless constructor. An exception other
''' than a SqlException (e.g. a method reading a row the seed lacks) is not the statement's fault.
''' </summary>
<Collection("Database")>
Public Class DacSelectTests

    ''' <summary>DAC methods known not to run yet, each with the reason ("Assembly Type.Method: reason").</summary>
    Private Shared ReadOnly KnownGaps As String() = {
        "Zai.Fw.DataAccess ZaiKamokuTaikeiDac.SelectGenponInfo: takes the table name from its caller; a plain empty one makes no statement",
        "Zai.Fw2.DataAccess ZaiFw2VMotochoShiwakeDenpyoDac.SelectInfoFw2SearchMotocho: takes a WHERE condition from its caller; a plain empty one makes no statement"
    }

    Private Shared ReadOnly FromDate As New Date(2026, 4, 1)
    Private Shared ReadOnly ToDate As New Date(2027, 3, 31)

    Public Shared Function DataAccessAssemblies() As IEnumerable(Of Object())
        Return Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory, "Zai.*.DataAccess.dll").
            Select(Function(f) Path.GetFileNameWithoutExtension(f)).OrderBy(Function(n) n).
            Select(Function(n) New Object() {n})
    End Function

    <Theory>
    <MemberData(NameOf(DataAccessAssemblies))>
    Public Sub EverySelectRuns(ByVal assemblyName As String)
        Dim failures As New List(Of String)()
        Dim ran As Integer = 0
        For Each dacType In Assembly.Load(assemblyName).GetTypes().Where(
                Function(t) t.IsPublic AndAlso Not t.IsAbstract AndAlso t.IsSubclassOf(GetType(DacBase)) AndAlso t.GetConstructor(Type.EmptyTypes) IsNot Nothing)
            For Each method In PlainSelects(dacType)
                ran += 1
                Dim name As String = assemblyName & " " & dacType.Name & "." & method.Name
                Using con = Connection.Create("Pap05DB")
                    con.Open()
                    Dim args = method.GetParameters().Select(Function(p) ArgumentFor(p, con)).ToArray()
                    Try
                        method.Invoke(If(method.IsStatic, Nothing, Activator.CreateInstance(dacType)), args)
                    Catch ex As TargetInvocationException
                        Dim sqlError As Exception = ex.InnerException
                        Do Until sqlError Is Nothing OrElse TypeOf sqlError Is SqlException
                            sqlError = sqlError.InnerException
                        Loop
                        If sqlError IsNot Nothing AndAlso Not KnownGaps.Any(Function(g) g.StartsWith(name & "(") OrElse g.StartsWith(name & ":")) Then
                            failures.Add(name & "(" & String.Join(", ", method.GetParameters().Select(Function(p) p.Name)) & "): " & sqlError.Message.Split(ChrW(10))(0))
                        End If
                    End Try
                End Using
            Next
        Next
        Assert.True(failures.Count = 0, failures.Count & " of " & ran & " methods failed:" & vbLf & String.Join(vbLf, failures))
    End Sub

    ''' <summary>
    ''' The public Select*/Get* methods the DAC declares, one per overload that differs in more than
    ''' the caller's connection and transaction (the one without them where there is one), leaving out
    ''' those with a parameter that can't be made from a simple type.
    ''' </summary>
    Private Shared Function PlainSelects(ByVal dacType As Type) As IEnumerable(Of MethodInfo)
        Return dacType.GetMethods(BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.Static Or BindingFlags.DeclaredOnly).
            Where(Function(m) Not m.IsSpecialName AndAlso Not m.IsGenericMethodDefinition AndAlso (m.Name.StartsWith("Select") OrElse m.Name.StartsWith("Get")) AndAlso
                      m.GetParameters().All(Function(p) IsSimple(p))).
            GroupBy(Function(m) m.Name & "(" & String.Join(",", m.GetParameters().Where(Function(p) Not IsConnection(p)).Select(Function(p) p.ParameterType.Name)) & ")").
            Select(Function(g) g.OrderBy(Function(m) m.GetParameters().Count(Function(p) IsConnection(p))).First())
    End Function

    Private Shared Function IsConnection(ByVal p As ParameterInfo) As Boolean
        Return p.ParameterType Is GetType(SqlConnection) OrElse p.ParameterType Is GetType(SqlTransaction)
    End Function

    Private Shared Function IsSimple(ByVal p As ParameterInfo) As Boolean
        Dim t As Type = If(p.ParameterType.IsByRef, p.ParameterType.GetElementType(), p.ParameterType)
        t = If(Nullable.GetUnderlyingType(t), t)
        Return IsConnection(p) OrElse t.IsPrimitive OrElse t.IsEnum OrElse t Is GetType(String) OrElse t Is GetType(Decimal) OrElse
            t Is GetType(Date) OrElse t Is GetType(UserContextData) OrElse (p.IsOptional AndAlso Not t.IsValueType)
    End Function

    ''' <summary>The seeded office and client for ids, the seed's fiscal year for dates, department kind 1 (bumonKbn 1 or 2 is all a DAC takes), else the type's plain value.</summary>
    Private Shared Function ArgumentFor(ByVal p As ParameterInfo, ByVal con As SqlConnection) As Object
        Dim t As Type = If(p.ParameterType.IsByRef, p.ParameterType.GetElementType(), p.ParameterType)
        t = If(Nullable.GetUnderlyingType(t), t)
        Dim name As String = If(p.Name, String.Empty)
        If t Is GetType(SqlConnection) Then Return con
        If t Is GetType(SqlTransaction) Then Return Nothing
        If p.IsOptional Then Return If(p.DefaultValue Is DBNull.Value OrElse p.DefaultValue Is Missing.Value, Nothing, p.DefaultValue)
        If t Is GetType(UserContextData) Then Return SeededContext()
        If t Is GetType(String) Then Return If(name.Equals("jimushoID", StringComparison.OrdinalIgnoreCase), "0001", String.Empty)
        If t Is GetType(Date) Then Return If(Text.RegularExpressions.Regex.IsMatch(name, "^to|To[A-Z]|End|Shuryo"), ToDate, FromDate)
        If t.IsPrimitive AndAlso t IsNot GetType(Boolean) AndAlso t IsNot GetType(Char) AndAlso
                (name.Equals("naibuID", StringComparison.OrdinalIgnoreCase) OrElse name.Equals("komonsakiNaibuID", StringComparison.OrdinalIgnoreCase) OrElse
                 name.Equals("bumonKbn", StringComparison.OrdinalIgnoreCase)) Then
            Return Convert.ChangeType(1, t)
        End If
        Return Activator.CreateInstance(t)
    End Function

    Private Shared Function SeededContext() As UserContextData
        Dim context As New UserContextData() With {.JimushoID = "0001", .SubSystemID = "Zai"}
        context.User.UserID = "zai01"
        context.Komonsaki.NaibuID = 1
        context.Komonsaki.KomonsakiID = "1001"
        context.Komonsaki.FromJigyoNendo = FromDate
        context.Komonsaki.ToJigyoNendo = ToDate
        context.Komonsaki.ShimebiMonth = 3
        context.Komonsaki.ShimebiDay = 31
        Return context
    End Function

End Class
