' Late-bound access to types in assemblies chosen by file name. LoadAssembly resolves and loads
' the file, FindType locates a class by short or full name, and CreateInstance combines the two
' before calling a constructor. The remaining methods call methods and read or write properties or
' fields on the resulting object by name through reflection, so member names are checked only at
' run time.
Imports System.IO
Imports System.Reflection

Namespace Jalnorex.Ixvorio.Framework.Library

    ''' <summary>
    ''' アセンブリファイル名とクラス名からインスタンスを生成し、メソッド・プロパティを名前で呼び出します。
    ''' アセンブリはプログラムのフォルダーから読み込みます。
    ''' </summary>
    Public NotInheritable Class InstanceUtil

        Private Sub New()
        End Sub

        ''' <summary>アセンブリファイルを読み込みます(読み込み済みならそれを返します)</summary>
        Public Shared Function LoadAssembly(ByVal assemblyFile As String) As Assembly
            Dim simpleName As String = Path.GetFileNameWithoutExtension(assemblyFile)
            ' An assembly already loaded in the domain under the same simple name is reused,
            ' compared ignoring case, so a second call with "Foo.dll" does not load the file
            ' again.
            For Each asm As Assembly In AppDomain.CurrentDomain.GetAssemblies()
                If String.Equals(asm.GetName().Name, simpleName, StringComparison.OrdinalIgnoreCase) Then Return asm
            Next
            Dim filePath As String = assemblyFile
            If Not Path.IsPathRooted(filePath) Then
                ' A relative path keeps only its file name, so "sub\Foo.dll" and "Foo.dll" both
                ' resolve to the program's base folder.
                filePath = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Path.GetFileName(assemblyFile))
            End If
            If Not File.Exists(filePath) Then
                Throw New FileNotFoundException("アセンブリが見つかりません。", filePath)
            End If
            Return Assembly.LoadFrom(filePath)
        End Function

        ''' <summary>アセンブリ内の型をクラス名(名前空間なし)または完全名で探します</summary>
        Public Shared Function FindType(ByVal asm As Assembly, ByVal typeName As String) As Type
            ' The direct lookup needs a namespace-qualified name. It ignores case and returns
            ' Nothing instead of throwing, so a short name falls through to the scan below.
            Dim t As Type = asm.GetType(typeName, False, True)
            If t IsNot Nothing Then Return t
            Dim types As Type()
            Try
                types = asm.GetTypes()
            Catch ex As ReflectionTypeLoadException
                ' When some types fail to load, the ones that did load are still searched.
                types = ex.Types.Where(Function(x) x IsNot Nothing).ToArray()
            End Try
            For Each t In types
                ' The first type in GetTypes order whose short or full name matches wins, so two
                ' classes sharing a name in different namespaces resolve to whichever comes first.
                If String.Equals(t.Name, typeName, StringComparison.OrdinalIgnoreCase) OrElse
                   String.Equals(t.FullName, typeName, StringComparison.OrdinalIgnoreCase) Then Return t
            Next
            Return Nothing
        End Function

        ''' <summary>アセンブリファイル名とクラス名からインスタンスを生成します</summary>
        Public Shared Function CreateInstance(ByVal assemblyFile As String, ByVal typeName As String, ByVal ParamArray args() As Object) As Object
            Dim asm As Assembly = LoadAssembly(assemblyFile)
            Dim t As Type = FindType(asm, typeName)
            If t Is Nothing Then
                Throw New TypeLoadException(String.Format("{0} に {1} がありません。", assemblyFile, typeName))
            End If
            ' With no arguments the parameterless constructor is used; otherwise Activator picks
            ' the constructor matching the argument types.
            If args Is Nothing OrElse args.Length = 0 Then Return Activator.CreateInstance(t)
            Return Activator.CreateInstance(t, args)
        End Function

        ''' <summary>インスタンスのメソッドを名前で呼び出します</summary>
        Public Shared Function ExcuteInstanceMethod(ByVal instance As Object, ByVal methodName As String, ByVal ParamArray args() As Object) As Object
            If instance Is Nothing Then Throw New ArgumentNullException("instance")
            If args Is Nothing Then args = New Object() {}
            Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.InvokeMethod
            ' Public, non-public, instance and static methods are all candidates, and the default
            ' binder chooses an overload from the arguments. An exception thrown by the called
            ' method arrives wrapped in TargetInvocationException.
            Return instance.GetType().InvokeMember(methodName, flags, Type.DefaultBinder, instance, args)
        End Function

        ''' <summary>インスタンスのプロパティ値を名前で取得します</summary>
        Public Shared Function GetInstanceProperty(ByVal instance As Object, ByVal propertyName As String) As Object
            If instance Is Nothing Then Throw New ArgumentNullException("instance")
            ' The name is matched with case, only instance members are searched, and a property is
            ' tried before a field.
            Dim p As PropertyInfo = instance.GetType().GetProperty(propertyName, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
            If p IsNot Nothing Then Return p.GetValue(instance, Nothing)
            Dim f As FieldInfo = instance.GetType().GetField(propertyName, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
            If f IsNot Nothing Then Return f.GetValue(instance)
            Throw New MissingMemberException(instance.GetType().FullName, propertyName)
        End Function

        ''' <summary>インスタンスのプロパティに値を名前で設定します</summary>
        Public Shared Sub SetInstanceProperty(ByVal instance As Object, ByVal propertyName As String, ByVal value As Object)
            If instance Is Nothing Then Throw New ArgumentNullException("instance")
            ' Uses the same lookup order as GetInstanceProperty. The value must be assignable to
            ' the member's type, or the reflection setter throws.
            Dim p As PropertyInfo = instance.GetType().GetProperty(propertyName, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
            If p IsNot Nothing Then
                p.SetValue(instance, value, Nothing)
                Return
            End If
            Dim f As FieldInfo = instance.GetType().GetField(propertyName, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
            If f IsNot Nothing Then
                f.SetValue(instance, value)
                Return
            End If
            Throw New MissingMemberException(instance.GetType().FullName, propertyName)
        End Sub

    End Class

End Namespace
