' Maps each concrete gateway class to a business-logic class by a naming convention. It loads that
' class's assembly, creates the class with Activator and calls its methods by name through late
' binding, always passing the user context first. Invoke uses an instance owned by the gateway
' object: it is created on first use, serialized by that object's lock and released by Dispose.
' ReuseInvoke uses one instance per gateway class, kept in a shared dictionary that Dispose does
' not touch. A logic class that cannot be found makes the call throw TypeLoadException.
Imports System.IO
Imports System.Reflection
Imports Microsoft.VisualBasic.CompilerServices
Imports Jalnorex.Ixvorio.Framework.Data

Namespace Jalnorex.Ixvorio.Framework.UI.ServiceGateway

    ''' <summary>
    ''' サービスゲートウェイの基底。
    ''' ゲートウェイ名から末尾の "GW" を除いた名前のビジネスロジッククラスを、
    ''' 同じモジュールの Zai.X.BusinessLogic アセンブリから同じプロセス内で生成して呼び出す。
    ''' </summary>
    Public MustInherit Class ServiceGatewayBase
        Implements IDisposable

        Private Const RootPrefix As String = "Jalnorex.Ixvorio."
        Private Const GatewaySuffix As String = "GW"
        Private Const GatewayNamespaceSuffix As String = ".UI.ServiceGateway"
        Private Const LogicNamespaceSuffix As String = ".BusinessLogic"

        ''' <summary>このゲートウェイが呼び出すビジネスロジックのインスタンス（初回呼び出しで生成）</summary>
        Private m_Logic As Object

        ''' <summary>ゲートウェイの型ごとに共有するビジネスロジックのインスタンス（ReuseInvoke 用）</summary>
        Private Shared ReadOnly s_SharedLogics As New Dictionary(Of Type, Object)

        ''' <summary>
        ''' ビジネスロジックのメソッドを呼び出す
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキスト（メソッドの第1引数になる）</param>
        ''' <param name="methodName">メソッド名</param>
        ''' <param name="args">残りの引数</param>
        ''' <returns>メソッドの戻り値</returns>
        Protected Function Invoke(ByVal userContext As UserContextData, ByVal methodName As String, ByVal ParamArray args() As Object) As Object
            ' 画面と裏のスレッドが同じゲートウェイを使うことがあるので、一つのロジックへの呼び出しは順に行います
            ' (ロジックは取得結果をインスタンスに持ちます)
            SyncLock m_LogicLock
                ' GetLogic runs inside the lock, so two threads on one gateway cannot both create
                ' the instance. The lock belongs to this object, so separate gateway objects still
                ' run in parallel.
                Return CallLogic(GetLogic(), userContext, methodName, args)
            End SyncLock
        End Function

        Private ReadOnly m_LogicLock As New Object()

        ''' <summary>
        ''' ビジネスロジックのメソッドを、同じ型のゲートウェイすべてで共有するインスタンスで呼び出す
        ''' （ロジックが保持する取得結果を、ゲートウェイを作り直しても使い回す）
        ''' </summary>
        ''' <param name="userContext">ユーザーコンテキスト（メソッドの第1引数になる）</param>
        ''' <param name="methodName">メソッド名</param>
        ''' <param name="args">残りの引数</param>
        ''' <returns>メソッドの戻り値</returns>
        Protected Function ReuseInvoke(ByVal userContext As UserContextData, ByVal methodName As String, ByVal ParamArray args() As Object) As Object
            Dim logic As Object = Nothing
            SyncLock s_SharedLogics
                ' The key is the runtime type of the derived gateway, so each gateway class gets
                ' its own shared logic, and a new gateway object of the same class finds the one
                ' already made. If FindLogicType throws, nothing is stored and the next call tries
                ' again.
                If Not s_SharedLogics.TryGetValue(Me.GetType(), logic) Then
                    logic = Activator.CreateInstance(FindLogicType(Me.GetType()))
                    s_SharedLogics.Add(Me.GetType(), logic)
                End If
            End SyncLock
            ' Only the lookup and creation are under the dictionary lock; the call itself runs
            ' outside it.
            Return CallLogic(logic, userContext, methodName, args)
        End Function

        ''' <summary>ユーザーコンテキストを第1引数にしてロジックのメソッドを呼び出す</summary>
        Private Shared Function CallLogic(ByVal logic As Object, ByVal userContext As UserContextData, ByVal methodName As String, ByVal args() As Object) As Object
            If args Is Nothing Then args = New Object() {Nothing}
            ' The array declaration gives an upper bound, so the array has one slot more than
            ' args. For two arguments, allArgs is (userContext, args(0), args(1)).
            Dim allArgs(args.Length) As Object
            allArgs(0) = userContext
            Array.Copy(args, 0, allArgs, 1, args.Length)
            ' The target method is looked up by name at run time on the logic object's actual
            ' type, and its return value is kept.
            Dim result As Object = NewLateBinding.LateCall(logic, Nothing, methodName, allArgs, Nothing, Nothing, Nothing, False)
            ' ByRef 引数で書き戻された値を呼び出し元の配列へ返す
            Array.Copy(allArgs, 1, args, 0, args.Length)
            Return result
        End Function

        ''' <summary>呼び出したビジネスロジックのインスタンスを手放します（次の呼び出しで作り直します）</summary>
        Public Sub Dispose() Implements IDisposable.Dispose
            Dim disposable As IDisposable = TryCast(m_Logic, IDisposable)
            If disposable IsNot Nothing Then disposable.Dispose()
            m_Logic = Nothing
        End Sub

        ''' <summary>ビジネスロジックのインスタンスを得る</summary>
        Private Function GetLogic() As Object
            If m_Logic Is Nothing Then
                m_Logic = Activator.CreateInstance(FindLogicType(Me.GetType()))
            End If
            Return m_Logic
        End Function

        ''' <summary>ゲートウェイの型から対応するビジネスロジックの型を探す</summary>
        Private Shared Function FindLogicType(ByVal gatewayType As Type) As Type
            ' Example: a gateway named SampleGW in Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway gives
            ' the logic name Sample, the full type name
            ' Jalnorex.Ixvorio.Zai.Fw.BusinessLogic.Sample and the first assembly name
            ' Zai.Fw.BusinessLogic. A name without the GW suffix is used as it stands.
            Dim logicName As String = gatewayType.Name
            If logicName.EndsWith(GatewaySuffix, StringComparison.Ordinal) Then logicName = logicName.Substring(0, logicName.Length - GatewaySuffix.Length)

            ' 例: Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway → Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
            Dim ns As String = If(gatewayType.Namespace, String.Empty)
            ' IndexOf takes the first match. A namespace without the gateway segment is used
            ' whole, and .BusinessLogic is appended to it.
            Dim idx As Integer = ns.IndexOf(GatewayNamespaceSuffix, StringComparison.Ordinal)
            Dim moduleNs As String = If(idx >= 0, ns.Substring(0, idx), ns)
            Dim logicNs As String = moduleNs & LogicNamespaceSuffix
            Dim assemblyName As String = If(logicNs.StartsWith(RootPrefix, StringComparison.Ordinal), logicNs.Substring(RootPrefix.Length), logicNs)

            Dim asm As Assembly = LoadLogicAssembly(assemblyName, gatewayType)
            ' フレームワークのロジックはアセンブリ名が名前空間と同じ（Jalnorex.Ixvorio.Framework.BusinessLogic）
            If asm Is Nothing Then asm = LoadLogicAssembly(logicNs, gatewayType)
            If asm IsNot Nothing Then
                ' The exact full name is tried first without throwing. Failing that, the first
                ' concrete type with that simple name anywhere in the assembly is taken, whatever
                ' its namespace.
                Dim t As Type = asm.GetType(logicNs & "." & logicName, False)
                If t Is Nothing Then t = FindByName(asm, logicName)
                If t IsNot Nothing Then Return t
            End If
            ' 別モジュールに置かれたロジック：読み込み済みのビジネスロジックアセンブリから探す
            For Each loaded As Assembly In AppDomain.CurrentDomain.GetAssemblies()
                ' Only assemblies already loaded are scanned, and only those whose names end with
                ' .BusinessLogic.
                If loaded.GetName().Name.EndsWith(LogicNamespaceSuffix, StringComparison.Ordinal) Then
                    Dim t As Type = FindByName(loaded, logicName)
                    If t IsNot Nothing Then Return t
                End If
            Next
            Throw New TypeLoadException(String.Format("ビジネスロジック {0}.{1} が {2}.dll に見つかりません。", logicNs, logicName, assemblyName))
        End Function

        ''' <summary>ビジネスロジックのアセンブリをプログラムと同じフォルダから読み込む</summary>
        Private Shared Function LoadLogicAssembly(ByVal assemblyName As String, ByVal gatewayType As Type) As Assembly
            For Each loaded As Assembly In AppDomain.CurrentDomain.GetAssemblies()
                ' An assembly already in the domain whose simple name matches, ignoring case, is
                ' returned before any file is looked at.
                If String.Equals(loaded.GetName().Name, assemblyName, StringComparison.OrdinalIgnoreCase) Then Return loaded
            Next
            Dim dirs As New List(Of String)
            dirs.Add(AppDomain.CurrentDomain.BaseDirectory)
            ' Location is empty for an assembly loaded from bytes, and that folder is then
            ' skipped. The application base folder is always searched first.
            If Not String.IsNullOrEmpty(gatewayType.Assembly.Location) Then dirs.Add(Path.GetDirectoryName(gatewayType.Assembly.Location))
            For Each dir As String In dirs
                Dim file As String = Path.Combine(dir, assemblyName & ".dll")
                If System.IO.File.Exists(file) Then Return Assembly.LoadFrom(file)
            Next
            Try
                ' Last comes a load by name through the normal probing. Only FileNotFoundException
                ' becomes Nothing; other load errors reach the caller.
                Return Assembly.Load(assemblyName)
            Catch ex As FileNotFoundException
                Return Nothing
            End Try
        End Function

        Private Shared Function FindByName(ByVal asm As Assembly, ByVal typeName As String) As Type
            Dim types() As Type
            Try
                types = asm.GetTypes()
            Catch ex As ReflectionTypeLoadException
                ' When some types fail to load, the exception still carries the list, with Nothing
                ' in place of each failed type; hence the null check below.
                types = ex.Types
            End Try
            For Each t As Type In types
                If t IsNot Nothing AndAlso t.Name = typeName AndAlso Not t.IsAbstract Then Return t
            Next
            Return Nothing
        End Function

    End Class

End Namespace
