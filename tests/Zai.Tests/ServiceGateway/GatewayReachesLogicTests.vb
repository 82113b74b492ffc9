Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Xunit.Abstractions

''' <summary>
''' Calls every public method of every gateway (a ServiceGatewayBase class named ...GW) with plain
''' values, and fails listing each one that does not reach its business logic: the logic class is not
''' found (TypeLoadException from FindLogicType), or the late binder finds no logic method of the name
''' the gateway passes that takes its arguments (MissingMemberException, AmbiguousMatchException, or the
''' binder's InvalidCastException when the one method of that name can't take them). Whatever the logic
''' then does (no data, a DB error, a time-out) counts as reached. The calls run for an office with no
''' data (JimushoID 9999), so the seeded office the other tests read stays untouched.
''' </summary>
<Collection("Database")>
Public Class GatewayReachesLogicTests

    ''' <summary>
    ''' Gateway methods known not to reach their logic yet, each with the reason ("Assembly Type.Method: reason",
    ''' or "Assembly Type.Method(parameter types): reason" for one overload).
    ''' </summary>
    Private Shared ReadOnly KnownGaps As String() = {
        "Zai.Fw.UI.ServiceGateway ZaiFwGenponKazeiKbnLogicGW.GetGenponKazeiKbnInfo: no GetGenponKazeiKbnInfo in ZaiFwGenponKazeiKbnLogic (its GetKazeiKbnInfo also takes isInvalidKazeiKbnUse and returns ZaiFwKazeiKbnData); the gateway method has no caller",
        "Zai.Fw2.UI.ServiceGateway ZaiFw2BumonLogicGW.SetParentBumon: ZaiFw2BumonLogic is in no source file of the part; the class written for it has no SetParentBumon yet",
        "Zai.Fw2.UI.ServiceGateway ZaiFw2CreateKomonsakiLogicGW.CreateKamoku: logic class ZaiFw2CreateKomonsakiLogic left out of the build (ZaiFw2CreateKomonsakiLogic.vb): its DAC ZaiFw2CreateKomonsakiDac stands in no part, the seed has no template rows, and 7 of its 31 methods write values no code shows; no screen calls this gateway",
        "Zai.Fw2.UI.ServiceGateway ZaiFw2CreateKomonsakiLogicGW.CreateKomonsaki: logic class ZaiFw2CreateKomonsakiLogic left out of the build (ZaiFw2CreateKomonsakiLogic.vb): its DAC ZaiFw2CreateKomonsakiDac stands in no part, the seed has no template rows, and 7 of its 31 methods write values no code shows; no screen calls this gateway",
        "Zai.Kb.UI.ServiceGateway ZaiKbKensetsuEigyoNaiyoShirabeOutputCreateLogicGW.CreateReportData: ZaiKbKensetsuEigyoNaiyoShirabeOutputCreateLogic.CreateReportData is in ZaiKbKensetsuEigyoNaiyoShirabeOutputCreateLogic.3.vb, left out of the build",
        "Zai.Kc.UI.ServiceGateway ZaiKcShohizeiErrorCheckKikanSetteiLogicGW.CheckShohizeiError: no CheckShohizeiError in ZaiKcShohizeiErrorCheckKikanSetteiLogic (the check is Zai.Sh ZaiShShohizeiCalcLogic.CheckShohizeiError, which the screens call through ZaiShShohizeiCalcLogicGW); the gateway method has no caller",
        "Zai.Ks.UI.ServiceGateway ZaiKsChukiInputBusinessLogicGW.GetZaiKessanshoChukiDaiGenponData: logic class ZaiKsChukiInputBusinessLogic left out of the build (ZaiKsChuki150.vb)",
        "Zai.Ks.UI.ServiceGateway ZaiKsChukiInputBusinessLogicGW.GetZaiKessanshoChukiShoGenponData: logic class ZaiKsChukiInputBusinessLogic left out of the build (ZaiKsChuki150.vb)",
        "Zai.Ks.UI.ServiceGateway ZaiKsChushoKaikeiYoryoOutputCreateLogicGW.CreateReportData: logic class ZaiKsChushoKaikeiYoryoOutputCreateLogic left out of the build (ZaiKsChuki150.vb)",
        "Zai.Ms.UI.ServiceGateway ZaiMsHojoListBusinessLogicGW.SetData: no SetData in ZaiMsHojoListBusinessLogic (SetData of ZaiMsKakuninMarkInputResultData is ZaiMsKakuninMarkInputBusinessLogic's); the gateway method has no caller",
        "Zai.Sh.UI.ServiceGateway ZaiShKentouInputBusinessLogicGW.GetKomonsakiEigyoSeisekiKikanData: logic class ZaiShKentouInputBusinessLogic left out of the build (Zai_Sh_3zenKikan.vb)",
        "Zai.Sh.UI.ServiceGateway ZaiShKentouInputBusinessLogicGW.GetKomonsakiEigyoSeisekiKisuData: logic class ZaiShKentouInputBusinessLogic left out of the build (Zai_Sh_3zenKikan.vb)",
        "Zai.Sh.UI.ServiceGateway ZaiShShohizeiCalcLogicGW.CheckKeikaSochi: no CheckKeikaSochi in any piece of ZaiShShohizeiCalcLogic (frmZaiShKikanShitei checks it itself); the gateway method has no caller",
        "Zai.Sh.UI.ServiceGateway ZaiShShohizeiCalcLogicGW.CreateShohizeiUchiwake(UserContextData, CZaiShohizeiUchiwakeShukeiInfoData, Int32, Int32, Int32, Boolean): slip: the logic has only CreateShohizeiUchiwake(userContext, CZaiDivideJudgementData, kiKbn, fromMonth, toMonth, zeigaiPLKamokuOutputKbn, hojoMeisaiKbn, errorSerialNumber()) (ZaiShShohizeiCalcLogicGW.vb:60)",
        "Zai.Sh.UI.ServiceGateway ZaiShShohizeiCalcLogicGW.DivideJigyoBunruiCalcVR051: slip: passes the CZaiDivideJudgementData where the logic takes its C_ZaiDivideJudgementRow (ZaiShShohizeiCalcLogicGW.vb:220)",
        "Zai.Sh.UI.ServiceGateway ZaiShShohizeiCalcLogicGW.DivideVR051Calc: slip: passes the CZaiDivideJudgementData where the logic takes its C_ZaiDivideJudgementRow (ZaiShShohizeiCalcLogicGW.vb:210)",
        "Zai.Sh.UI.ServiceGateway ZaiShShohizeiCalcLogicGW.Honsoku8PerCalc: slip: passes no shzUserContext, the logic's last parameter (ZaiShShohizeiCalcLogicGW.vb:151)",
        "Zai.Sh.UI.ServiceGateway ZaiShShohizeiCalcLogicGW.HonsokuCalc: slip: passes no shzUserContext, the logic's last parameter (ZaiShShohizeiCalcLogicGW.vb:147)",
        "Zai.Sh.UI.ServiceGateway ZaiShShohizeiCalcLogicGW.HonsokuVR030Calc: slip: passes no shzUserContext, the logic's last parameter (ZaiShShohizeiCalcLogicGW.vb:169)",
        "Zai.Sh.UI.ServiceGateway ZaiShShohizeiCalcLogicGW.ShohizeiDenpyoUchiwakeShukei(UserContextData, Int32, Int32, Int32, Boolean, Int32, Boolean, String): slip: passes one Integer serialNumber where the logic takes Integer() (ZaiShShohizeiCalcLogicGW.vb:31); the overload has no caller",
        "Zai.Sp.UI.ServiceGateway ZaiSpShiwakeDataChushutsuBusinessLogicGW.GetShiwakeData: no GetShiwakeData in ZaiSpShiwakeDataChushutsuBusinessLogic; the gateway method has no caller"
    }

    Private Shared ReadOnly FromDate As New Date(2026, 4, 1)
    Private Shared ReadOnly ToDate As New Date(2027, 3, 31)
    Private Shared ReadOnly CallTimeout As TimeSpan = TimeSpan.FromSeconds(10)

    Private ReadOnly output As ITestOutputHelper

    Public Sub New(ByVal output As ITestOutputHelper)
        Me.output = output
    End Sub

    Public Shared Function GatewayAssemblies() As IEnumerable(Of Object())
        Return Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory, "Zai.*.UI.ServiceGateway.dll").
            Select(Function(f) Path.GetFileNameWithoutExtension(f)).
            Concat({GetType(ServiceGatewayBase).Assembly.GetName().Name}).OrderBy(Function(n) n).
            Select(Function(n) New Object() {n})
    End Function

    <Theory>
    <MemberData(NameOf(GatewayAssemblies))>
    Public Sub EveryGatewayMethodReachesItsLogic(ByVal assemblyName As String)
        Dim misses As New List(Of String)()
        Dim known As New List(Of String)()
        Dim called As Integer = 0
        Dim timedOut As Integer = 0
        For Each gatewayType In Assembly.Load(assemblyName).GetTypes().Where(
                Function(t) t.IsPublic AndAlso Not t.IsAbstract AndAlso t.IsSubclassOf(GetType(ServiceGatewayBase)) AndAlso t.Name.EndsWith("GW")).OrderBy(Function(t) t.Name)
            For Each method In gatewayType.GetMethods(BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.Static Or BindingFlags.DeclaredOnly).
                    Where(Function(m) Not m.IsSpecialName AndAlso Not m.IsGenericMethodDefinition).OrderBy(Function(m) m.Name)
                called += 1
                Dim name As String = assemblyName & " " & gatewayType.Name & "." & method.Name
                Dim args = method.GetParameters().Select(Function(p) ArgumentFor(p)).ToArray()
                Dim finished As Boolean
                Dim failure As Exception = CallWithTimeout(method, gatewayType, args, finished)
                If Not finished Then timedOut += 1
                If failure IsNot Nothing AndAlso Not New StackTrace(failure, False).GetFrames().Any(Function(f) f.GetMethod() IsNot Nothing AndAlso f.GetMethod().DeclaringType Is GetType(ServiceGatewayBase)) Then
                    output.WriteLine("failed in the gateway itself (before its Invoke or on the value it returned): {0}: {1}: {2}", name, failure.GetType().Name, failure.Message)
                End If
                Dim miss As String = MissOf(failure)
                If miss Is Nothing Then Continue For
                Dim signature As String = name & "(" & String.Join(", ", method.GetParameters().Select(Function(p) p.ParameterType.Name)) & ")"
                Dim gap As String = KnownGaps.FirstOrDefault(Function(g) g.StartsWith(name & ":") OrElse g.StartsWith(signature & ":"))
                If gap IsNot Nothing Then
                    known.Add(gap)
                Else
                    misses.Add(signature & ": " & miss)
                End If
            Next
        Next
        output.WriteLine("{0}: {1} gateway methods, {2} reached ({3} timed out), {4} known gaps, {5} new misses",
                         assemblyName, called, called - known.Count - misses.Count, timedOut, known.Count, misses.Count)
        For Each gap In KnownGaps.Where(Function(g) g.StartsWith(assemblyName & " ") AndAlso Not known.Contains(g))
            output.WriteLine("now reached, drop from KnownGaps: " & gap)
        Next
        Assert.True(misses.Count = 0, misses.Count & " of " & called & " gateway methods miss their logic:" & vbLf & String.Join(vbLf, misses))
    End Sub

    ''' <summary>
    ''' Calls the gateway method on a fresh gateway on its own thread, and gives back the exception it
    ''' ended with (unwrapped from TargetInvocationException), or Nothing when it returned or ran past the time-out.
    ''' </summary>
    Private Shared Function CallWithTimeout(ByVal method As MethodInfo, ByVal gatewayType As Type, ByVal args() As Object, ByRef finished As Boolean) As Exception
        Dim failure As Exception = Nothing
        Dim worker As New Thread(Sub()
                                     Try
                                         method.Invoke(If(method.IsStatic, Nothing, Activator.CreateInstance(gatewayType)), args)
                                     Catch ex As Exception
                                         failure = ex
                                     End Try
                                 End Sub) With {.IsBackground = True}
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
        finished = worker.Join(CallTimeout)
        If Not finished Then Return Nothing
        Do While TypeOf failure Is TargetInvocationException AndAlso failure.InnerException IsNot Nothing
            failure = failure.InnerException
        Loop
        Return failure
    End Function

    ''' <summary>
    ''' Why the call did not reach the logic, or Nothing when it did: a TypeLoadException thrown by
    ''' FindLogicType, or a MissingMemberException/AmbiguousMatchException/InvalidCastException thrown
    ''' by the late binder itself while it looked for the method (its frames run straight from
    ''' ServiceGatewayBase.CallLogic into the VB runtime). An exception the logic throws comes back
    ''' through the binder's InvokeMethod, which the binder's own failures never leave from.
    ''' </summary>
    Private Shared Function MissOf(ByVal failure As Exception) As String
        If failure Is Nothing Then Return Nothing
        Dim frames = New StackTrace(failure, False).GetFrames()
        If frames Is Nothing Then Return Nothing
        Dim methods = frames.Select(Function(f) f.GetMethod()).Where(Function(m) m IsNot Nothing).ToList()
        If methods.Count = 0 Then Return Nothing
        If TypeOf failure Is TypeLoadException Then
            Return If(methods(0).DeclaringType Is GetType(ServiceGatewayBase) AndAlso methods(0).Name = "FindLogicType", failure.Message, Nothing)
        End If
        If Not (TypeOf failure Is MissingMemberException OrElse TypeOf failure Is AmbiguousMatchException OrElse TypeOf failure Is InvalidCastException) Then Return Nothing
        If methods(0).Name = "InvokeMethod" Then Return Nothing
        For Each m In methods
            If m.DeclaringType Is GetType(ServiceGatewayBase) AndAlso m.Name = "CallLogic" Then Return failure.GetType().Name & ": " & failure.Message.Replace(vbLf, " ")
            If m.DeclaringType Is Nothing OrElse m.DeclaringType.Assembly IsNot GetType(Microsoft.VisualBasic.CompilerServices.NewLateBinding).Assembly Then Return Nothing
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' A plain value for the parameter: the user context of the empty office, "" for strings, 0 for
    ''' numbers, a date of the seed's fiscal year, a new empty DataSet/table/row/list/array or data
    ''' class, the default of an optional parameter, else Nothing.
    ''' </summary>
    Private Shared Function ArgumentFor(ByVal p As ParameterInfo) As Object
        Dim t As Type = If(p.ParameterType.IsByRef, p.ParameterType.GetElementType(), p.ParameterType)
        t = If(Nullable.GetUnderlyingType(t), t)
        Dim name As String = If(p.Name, String.Empty)
        If p.IsOptional Then Return If(p.DefaultValue Is DBNull.Value OrElse p.DefaultValue Is Missing.Value, Nothing, p.DefaultValue)
        If t Is GetType(UserContextData) Then Return EmptyOfficeContext()
        If t Is GetType(String) Then Return String.Empty
        If t Is GetType(Date) Then Return If(Text.RegularExpressions.Regex.IsMatch(name, "^to|To[A-Z]|End|Shuryo"), ToDate, FromDate)
        If t.IsValueType Then Return Activator.CreateInstance(t)
        If t.IsArray Then Return Array.CreateInstance(t.GetElementType(), 0)
        If GetType(DataRow).IsAssignableFrom(t) Then Return NewRow(t)
        If t Is GetType(SqlConnection) OrElse t Is GetType(SqlTransaction) OrElse t.IsAbstract OrElse t.IsInterface OrElse t.ContainsGenericParameters Then Return Nothing
        Dim plainData As Boolean = GetType(DataSet).IsAssignableFrom(t) OrElse GetType(DataTable).IsAssignableFrom(t) OrElse
            If(t.Namespace, String.Empty).StartsWith("System.Collections") OrElse
            (Not GetType(ComponentModel.Component).IsAssignableFrom(t) AndAlso (t.Assembly.GetName().Name.StartsWith("Zai.") OrElse t.Assembly.GetName().Name.StartsWith("Jalnorex.")))
        If Not plainData OrElse t.GetConstructor(Type.EmptyTypes) Is Nothing Then Return Nothing
        Try
            Return Activator.CreateInstance(t)
        Catch ex As TargetInvocationException
            Return Nothing
        End Try
    End Function

    ''' <summary>A new detached row of the typed table that makes rows of the type (Nothing when none does).</summary>
    Private Shared Function NewRow(ByVal rowType As Type) As DataRow
        If rowType Is GetType(DataRow) Then Return New DataTable().NewRow()
        Dim owner As Type = rowType.DeclaringType
        If owner Is Nothing OrElse Not GetType(DataSet).IsAssignableFrom(owner) OrElse owner.GetConstructor(Type.EmptyTypes) Is Nothing Then Return Nothing
        Dim ds As DataSet = DirectCast(Activator.CreateInstance(owner), DataSet)
        For Each table As DataTable In ds.Tables
            Dim row As DataRow = table.NewRow()
            If rowType.IsInstanceOfType(row) Then Return row
        Next
        Return Nothing
    End Function

    ''' <summary>The seeded user and client in an office with no data.</summary>
    Private Shared Function EmptyOfficeContext() As UserContextData
        Dim context As New UserContextData() With {.JimushoID = "9999", .SubSystemID = "Zai"}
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
