' Uses reflection to find, in each listed Data assembly, every concrete type that has a
' parameterless constructor and declares a public one-argument FindDataset method. Each such type
' becomes one theory case. The case creates the type, makes sure each typed DataSet property holds
' an instance, and checks that FindDataset with the property type's bare name returns that
' instance. It gathers every failing name so one run reports all of them.
Imports System.Reflection

Namespace Data

    ''' <summary>
    ''' FindDataset / FindDataSet of the Data parts' result classes (042 ZaiFwTsukisuExpansionData,
    ''' 027 ZaiTransferLogicData and the ZaiFw2*InputData/OutputData, 016 ZaiShKentouInputResultData,
    ''' 030 ZaiSpCreateKamokuGenponResultData, 082 ZaiMsGetsugakuYosanData/ZaiMsCopyHojoInfoData): the
    ''' bare type name of a held DataSet finds that very DataSet (the DACs merge into and insert from
    ''' what it returns by their TypeDataSetId).
    ''' </summary>
    Public Class FindDatasetTests

        Private Shared ReadOnly DataAssemblies As String() = {
            "Zai.Fw.Data", "Zai.Fw2.Data", "Zai.Bm.Data", "Zai.Sh.Data", "Zai.Hj.Data", "Zai.Sp.Data", "Zai.Pj.Data",
            "Zai.Sw.Data", "Zai.Ks.Data", "Zai.Ka.Data", "Zai.Cf.Data", "Zai.Ms.Data", "Zai.Gt.Data", "Zai.Kb.Data"}

        Private Shared Function FindMethod(ByVal t As Type) As MethodInfo
            ' DeclaredOnly leaves out inherited methods. The case-insensitive match covers both
            ' the FindDataset and FindDataSet spellings.
            Return t.GetMethods(BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly).
                FirstOrDefault(Function(m) String.Equals(m.Name, "FindDataset", StringComparison.OrdinalIgnoreCase) AndAlso m.GetParameters().Length = 1)
        End Function

        ''' <summary>
        ''' Each case is passed as an "assembly:full type name" string, which the test splits back
        ''' on the colon.
        ''' </summary>
        Public Shared Function Holders() As IEnumerable(Of Object())
            Return DataAssemblies.Select(Function(a) Assembly.Load(a)).
                SelectMany(Function(a) a.GetTypes()).
                Where(Function(t) Not t.IsAbstract AndAlso t.GetConstructor(Type.EmptyTypes) IsNot Nothing AndAlso FindMethod(t) IsNot Nothing).
                Select(Function(t) New Object() {t.Assembly.GetName().Name & ":" & t.FullName})
        End Function

        <Theory>
        <MemberData(NameOf(Holders))>
        Public Sub HeldDataSetIsFoundByItsTypeName(ByVal holder As String)
            Dim parts = holder.Split(":"c)
            Dim t As Type = Assembly.Load(parts(0)).GetType(parts(1), True)
            Dim instance = Activator.CreateInstance(t)
            Dim missing As New List(Of String)()
            ' The plain DataSet type and indexed properties are left out, so each checked property
            ' has a distinct typed name and can be read without an index.
            For Each p In t.GetProperties(BindingFlags.Public Or BindingFlags.Instance).Where(Function(x) GetType(DataSet).IsAssignableFrom(x.PropertyType) AndAlso x.PropertyType IsNot GetType(DataSet) AndAlso x.GetIndexParameters().Length = 0)
                Dim held As DataSet = DirectCast(p.GetValue(instance), DataSet)
                ' A property the constructor left as Nothing gets a new instance if it is writable
                ' and constructible. Otherwise the next line skips it.
                If held Is Nothing AndAlso p.CanWrite AndAlso p.PropertyType.GetConstructor(Type.EmptyTypes) IsNot Nothing Then
                    held = DirectCast(Activator.CreateInstance(p.PropertyType), DataSet)
                    p.SetValue(instance, held)
                End If
                If held Is Nothing Then Continue For
                ' IsNot compares references, so returning an equal copy instead of the held set
                ' still counts as missing.
                If FindMethod(t).Invoke(instance, New Object() {p.PropertyType.Name}) IsNot held Then missing.Add(p.PropertyType.Name)
            Next
            Assert.Empty(missing)
        End Sub

    End Class

End Namespace
