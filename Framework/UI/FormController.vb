Imports System.IO
Imports System.Reflection
Imports System.Runtime.Serialization.Formatters.Binary
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library

Namespace Jalnorex.Ixvorio.Framework.UI

    ''' <summary>
    ''' 開いている画面の親子関係(ノード)
    ''' </summary>
    Public Class FormNode
        Public Property Form As FormBase
        Public Property Parent As FormNode
        ''' <summary>モーダルで開いた画面(閉じても ChildFormClosed を通知しません)</summary>
        Public Property IsDialog As Boolean
        Public ReadOnly Property Children As New List(Of FormNode)()
    End Class

    ''' <summary>
    ''' 画面の表示・終了を管理します。
    ''' 画面ID(画面のクラス名)から画面を生成して開き、開いた画面を親子のノードで持ちます。
    ''' 画面のクラスは読み込み済みのアセンブリと、プログラムのフォルダーにある *.UI*.dll から探します。
    ''' </summary>
    Public NotInheritable Class FormController

        Private Shared ReadOnly m_Instance As New FormController()
        Private ReadOnly m_Nodes As New List(Of FormNode)()
        Private m_RootNode As FormNode

        Private Sub New()
        End Sub

        Public Shared ReadOnly Property Instance As FormController
            Get
                Return m_Instance
            End Get
        End Property

        ''' <summary>最初に登録された画面(メニュー)のノード</summary>
        Public ReadOnly Property RootNode As FormNode
            Get
                Return m_RootNode
            End Get
        End Property

        ''' <summary>起動時の画面(メニュー)を登録します</summary>
        Public Sub SetRootForm(ByVal form As FormBase)
            Dim node As FormNode = FindNode(form)
            If node Is Nothing Then
                node = New FormNode() With {.Form = form}
                m_Nodes.Add(node)
            End If
            m_RootNode = node
        End Sub

        ''' <summary>ユーザーコンテキストの複製を作成します(元の内容は変わりません)</summary>
        Public Function Copy2NewUserContext(ByVal userContext As UserContextData) As UserContextData
            If userContext Is Nothing Then Return Nothing
            Dim bf As New BinaryFormatter()
            Using ms As New MemoryStream()
                bf.Serialize(ms, userContext)
                ms.Position = 0
                Return DirectCast(bf.Deserialize(ms), UserContextData)
            End Using
        End Function

        ''' <summary>画面ID から画面のクラスを探します</summary>
        Public Function FindFormType(ByVal formID As String) As Type
            If String.IsNullOrEmpty(formID) Then Return Nothing
            For Each asm As Assembly In AppDomain.CurrentDomain.GetAssemblies()
                Dim t As Type = FindFormTypeIn(asm, formID)
                If t IsNot Nothing Then Return t
            Next
            Dim dir As String = AppDomain.CurrentDomain.BaseDirectory
            If Directory.Exists(dir) Then
                For Each f As String In Directory.GetFiles(dir, "*.UI*.dll")
                    Dim asm As Assembly
                    Try
                        asm = InstanceUtil.LoadAssembly(f)
                    Catch ex As Exception
                        Continue For
                    End Try
                    Dim t As Type = FindFormTypeIn(asm, formID)
                    If t IsNot Nothing Then Return t
                Next
            End If
            Return Nothing
        End Function

        Private Shared Function FindFormTypeIn(ByVal asm As Assembly, ByVal formID As String) As Type
            If asm.IsDynamic Then Return Nothing
            Dim types As Type()
            Try
                types = asm.GetTypes()
            Catch ex As ReflectionTypeLoadException
                types = ex.Types.Where(Function(x) x IsNot Nothing).ToArray()
            Catch ex As Exception
                Return Nothing
            End Try
            For Each t As Type In types
                If String.Equals(t.Name, formID, StringComparison.OrdinalIgnoreCase) AndAlso GetType(Form).IsAssignableFrom(t) AndAlso Not t.IsAbstract Then
                    Return t
                End If
            Next
            Return Nothing
        End Function

        ''' <summary>画面ID の画面を生成します。見つからない場合は Nothing</summary>
        <ThreadStatic> Private Shared t_OpeningUserContext As UserContextData

        ''' <summary>
        ''' 画面を開いている間、開く元の画面のユーザーコンテキスト(FormBase の生成時に受け取ります。
        ''' 画面の部品の初期設定(InitializeComponent)で動く処理がユーザーコンテキストを読むため)
        ''' </summary>
        Friend Shared ReadOnly Property OpeningUserContext As UserContextData
            Get
                Return t_OpeningUserContext
            End Get
        End Property

        ''' <summary>
        ''' プログラムの今の画面(アクティブな画面、なければ最後に開いた画面)のユーザーコンテキスト(ほかの画面が開いている間に
        ''' New で生成した画面が生成時から持ちます。ShowDialog の Prepare より前の InitializeComponent で読まれるため)
        ''' </summary>
        Friend Function CurrentUserContext() As UserContextData
            Dim current As FormBase = TryCast(Form.ActiveForm, FormBase)
            If current Is Nothing Then current = m_Nodes.Select(Function(n) n.Form).LastOrDefault(Function(f) f IsNot Nothing AndAlso Not f.IsDisposed)
            Return If(current Is Nothing, Nothing, current.UserContext)
        End Function

        Private Function CreateForm(ByVal formID As String, ByVal parent As Form) As FormBase
            Dim t As Type = FindFormType(formID)
            If t Is Nothing Then Return Nothing
            Dim parentBase As FormBase = TryCast(parent, FormBase)
            t_OpeningUserContext = If(parentBase Is Nothing, Nothing, parentBase.UserContext)
            Try
                Return TryCast(Activator.CreateInstance(t), FormBase)
            Finally
                t_OpeningUserContext = Nothing
            End Try
        End Function

        Private Function FindNode(ByVal form As Form) As FormNode
            For Each n As FormNode In m_Nodes
                If n.Form Is form Then Return n
            Next
            Return Nothing
        End Function

        Private Function GetOrAddNode(ByVal form As FormBase) As FormNode
            Dim n As FormNode = FindNode(form)
            If n Is Nothing Then
                n = New FormNode() With {.Form = form}
                m_Nodes.Add(n)
                If m_RootNode Is Nothing Then m_RootNode = n
            End If
            Return n
        End Function

        ''' <summary>子画面に親画面のユーザーコンテキスト・受け渡しデータを渡し、ノードに登録します</summary>
        Private Sub Prepare(ByVal child As FormBase, ByVal parent As Form, ByVal holder As DataHolder, ByVal formID As String)
            Dim parentBase As FormBase = TryCast(parent, FormBase)
            If parentBase IsNot Nothing AndAlso child.UserContext Is Nothing Then child.UserContext = parentBase.UserContext
            If holder IsNot Nothing Then child.DataHolder = holder
            child.ParentFormBase = parentBase
            If Not String.IsNullOrEmpty(formID) Then child.FormID = formID
            Dim node As FormNode = GetOrAddNode(child)
            If parentBase IsNot Nothing Then
                Dim pnode As FormNode = GetOrAddNode(parentBase)
                node.Parent = pnode
                If Not pnode.Children.Contains(node) Then pnode.Children.Add(node)
            End If
        End Sub

        Private Function ShowForm(ByVal formID As String, ByVal parent As Form, ByVal holder As DataHolder, Optional ByVal owner As Form = Nothing) As FormBase
            Dim child As FormBase = CreateForm(formID, parent)
            If child Is Nothing Then
                MessageBox.Show(String.Format("画面 {0} を開けません。", formID), "画面", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return Nothing
            End If
            Prepare(child, parent, holder, formID)
            If parent IsNot Nothing Then
                child.StartPosition = FormStartPosition.Manual
                child.Location = parent.Location
            End If
            If owner IsNot Nothing Then child.Owner = owner
            Try
                child.Show()
            Catch ex As ObjectDisposedException When child.IsDisposed
                ' 画面が Load で自分を閉じた(開けない)場合。Mono の Show はここで例外になります
            End Try
            If child.IsDisposed Then Return child
            child.FormOpend()
            Return child
        End Function

        ''' <summary>画面ID の画面を子画面として開きます</summary>
        ''' <returns>開いた場合 True</returns>
        Public Function Open(ByVal formID As String, ByVal parent As Form, ByVal holder As DataHolder) As Boolean
            Return ShowForm(formID, parent, holder) IsNot Nothing
        End Function

        ''' <summary>画面ID の画面を開き、子画面に追加します</summary>
        Public Function OpenAppend(ByVal formID As String, ByVal parent As Form, ByVal holder As DataHolder) As Boolean
            ' Added to the parent's own forms: the screen's Owner is the parent (its Load reads the parent through Owner).
            Return ShowForm(formID, parent, holder, parent) IsNot Nothing
        End Function

        ''' <summary>
        ''' 画面ID の画面を呼び出し元の画面の子として開きます。呼び出し元は残り、新しい画面が閉じたときに
        ''' ChildFormClosed を受けます(呼び出し元は ChildFormClosed や FindParentForm で戻りを受けます)。
        ''' </summary>
        Public Function OpenReplace(ByVal formID As String, ByVal current As Form, ByVal holder As DataHolder) As Boolean
            Return Open(formID, current, holder)
        End Function

        ''' <summary>画面をモーダルで開きます</summary>
        Public Function ShowDialog(ByVal form As Form, ByVal parent As Form, Optional ByVal holder As DataHolder = Nothing) As DialogResult
            Dim fb As FormBase = TryCast(form, FormBase)
            If fb IsNot Nothing Then
                Prepare(fb, parent, holder, Nothing)
                FindNode(fb).IsDialog = True
            End If
            ' A dialog that names no place of its own opens where its parent stands, as ShowForm's screens do, moved as far
            ' as it must to stay on the parent's screen once Load has sized it (Mono's default place steps down with every
            ' form opened, so a tall print dialog ran past the screen).
            If parent IsNot Nothing AndAlso form.StartPosition = FormStartPosition.WindowsDefaultLocation Then
                form.StartPosition = FormStartPosition.Manual
                AddHandler form.Load, Sub()
                                          Dim area As Rectangle = Screen.FromControl(parent).WorkingArea
                                          form.Location = New Point(Math.Max(area.Left, Math.Min(parent.Left, area.Right - form.Width)),
                                                                    Math.Max(area.Top, Math.Min(parent.Top, area.Bottom - form.Height)))
                                      End Sub
            End If
            Try
                Dim result As DialogResult = UIUtil.ReturningFocus(Function() If(parent IsNot Nothing, form.ShowDialog(parent), form.ShowDialog()))
                Return result
            Finally
                If fb IsNot Nothing Then RemoveNode(fb, False)
            End Try
        End Function

        ''' <summary>画面を開いた親画面を返します</summary>
        Public Function FindParentForm(ByVal form As Form) As FormBase
            Dim n As FormNode = FindNode(form)
            If n IsNot Nothing AndAlso n.Parent IsNot Nothing Then Return n.Parent.Form
            Dim fb As FormBase = TryCast(form, FormBase)
            If fb IsNot Nothing Then Return fb.ParentFormBase
            Return Nothing
        End Function

        ''' <summary>画面を最前面に表示します</summary>
        Public Sub ShowWindow(ByVal form As Form)
            If form Is Nothing OrElse form.IsDisposed Then Return
            If form.WindowState = FormWindowState.Minimized Then form.WindowState = FormWindowState.Normal
            If Not form.Visible Then form.Show()
            form.Activate()
            form.BringToFront()
        End Sub

        ''' <summary>
        ''' 指定の画面と名前の一覧にある画面(およびメニュー)を残して、開いている他の画面を閉じます。
        ''' 一覧にない親画面も閉じます(呼び出し元は残す画面の名前を一覧で渡し、戻るだけの閉じ方では呼びません)。
        ''' </summary>
        ''' <param name="form">基準の画面</param>
        ''' <param name="keepNames">閉じない画面の名前(画面ID)</param>
        ''' <param name="closeSelf">基準の画面も閉じる場合 True</param>
        Public Sub CloseAt(ByVal form As Form, ByVal keepNames As IEnumerable(Of String), ByVal closeSelf As Boolean)
            Dim keep As New HashSet(Of String)(If(keepNames, Enumerable.Empty(Of String)()), StringComparer.OrdinalIgnoreCase)
            For Each node As FormNode In m_Nodes.ToArray().Reverse()
                Dim f As FormBase = node.Form
                If f Is Nothing OrElse f.IsDisposed Then Continue For
                If node Is m_RootNode Then Continue For
                If keep.Contains(f.Name) OrElse keep.Contains(f.FormID) Then Continue For
                If f Is form AndAlso Not closeSelf Then Continue For
                f.Close()
            Next
        End Sub

        ''' <summary>開いているすべての画面を、子画面から順に閉じます</summary>
        Public Sub AllClose()
            For Each node As FormNode In m_Nodes.ToArray().Reverse()
                If node.Form IsNot Nothing AndAlso Not node.Form.IsDisposed Then node.Form.Close()
            Next
            ' ノードに登録されていない画面(FormController を通さずに開いた画面)も閉じます
            For Each f As Form In Application.OpenForms.Cast(Of Form)().Reverse().ToArray()
                If Not f.IsDisposed Then f.Close()
            Next
        End Sub

        ''' <summary>画面が閉じられたときに FormBase から呼ばれます。親画面へ ChildFormClosed を通知します</summary>
        Friend Sub NotifyClosed(ByVal form As FormBase)
            RemoveNode(form, True)
        End Sub

        Private Sub RemoveNode(ByVal form As FormBase, ByVal notify As Boolean)
            Dim node As FormNode = FindNode(form)
            If node Is Nothing Then Return
            m_Nodes.Remove(node)
            For Each c As FormNode In node.Children
                c.Parent = Nothing
            Next
            Dim parent As FormNode = node.Parent
            If parent IsNot Nothing Then
                parent.Children.Remove(node)
                If notify AndAlso Not node.IsDialog AndAlso parent.Form IsNot Nothing AndAlso Not parent.Form.IsDisposed Then
                    parent.Form.ChildFormClosed(form.Name)
                End If
            End If
            If node Is m_RootNode Then m_RootNode = Nothing
        End Sub

    End Class

End Namespace
