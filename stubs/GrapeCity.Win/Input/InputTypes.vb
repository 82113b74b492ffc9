' Stand-in for the GrapeCity Win Input editor types, written for this project from the way its
' files call them (not the vendor's code). Editors derive from the Windows Forms text and combo
' boxes; the settings objects hold what the designer files assign.
Namespace GrapeCity.Win.Input

    Public Enum ExitKeys
        None = 0
        ' The forward exit by the Enter (and Tab) key is 3: the screens that name neither Enter nor Tab compare it as Next or
        ' CType(3, ExitKeys) where their twins compare Enter ("Enterキー、Tabキーを押下した場合", 02-31's debit tax boxes)
        Enter = 3
        ShiftEnter = 2
        ' The forward exit by the Enter key: the journal's debit-side handlers name it Tab, its credit side Enter
        Tab = [Enter]
        ShiftTab = 4
        BackTab
        Up
        Down
        Left
        Right
        [Next] = [Enter]
        PreviousControl = 11
        CharInput
        CommitExit
        Arrow = 1000
        AutomaticAdvance = 1001
        CancelEdit = 1002
        EnterKey = [Enter]
        ' The forward exit by the Enter key as the journal dictionary box (and others' KeyExit) names it, beside Tab
        NextControl = [Enter]
        Escape = 1003
        F2 = 1004
        PageDown = 1005
        Pg_Up = 1006
        PrevControl = PreviousControl
        Previous = PreviousControl
        ReturnButton = [Enter]
        RightArrow = Right
        Shift = 1007
        Shift_Tab = ShiftTab
        UpArrow = Up
    End Enum

    Public Enum KeyActions
        None = 0
        NextControl
        PreviousControl
        Clear
        Undo
        SpinUp
        SpinDown
        DropDown
        ApplyRecommendedValue
        DoCalculate
        EditNextControl
        EditPreviousControl
        EmulateShiftTab
        EmulateTab
        FocusNextControl
        FocusPreviousControl
        GotoNext
        GotoPrevious
        ImeEnter
        ImeShiftEnter
        KeyExit
        KeyExitReverse
        MoveNextCell
        [Next]
        Previous
        KeyDown
        KeyUp
        Calculate
        EditExit
        EditPreviousCell
        NextCell
        PreviousCell
        Forward
        Backward
        GoNextControl
        GoPreviousControl
        Action1 = 1000
        Action2 = 1001
        [Add] = Calculate
        AdvanceNextField = NextControl
        AdvancePreviousField = PreviousControl
        BackTab = PreviousControl
        BackwardCaretMovement = 1002
        CalculationStart = Calculate
        Calculator = Calculate
        Cancel = 1003
        Confirm = NextControl
        ControlSpecific = 1004
        CtrlAdd = Calculate
        CtrlDivide = Calculate
        CtrlMultiply = Calculate
        CtrlSubtract = Calculate
        CurrencySignTextEditBottomDepositSlipWithoutDate = 1005
        CurrencySignTextEditTopDepositSlipWithoutDate = 1006
        DisplayPullDown = 1007
        Divide = Calculate
        DoNothing = [None]
        Down = NextControl
        DownControl = NextControl
        DropUp = 1008
        [Enter] = NextControl
        EnterAction = NextControl
        EnterNextControl = NextControl
        EnterPreviousControl = PreviousControl
        [Exit] = 1009
        FocusMoveNext = NextControl
        FocusMovePrevious = PreviousControl
        FocusNext = NextControl
        FocusPrevious = PreviousControl
        ForwardMove = NextControl
        GoDown = NextControl
        GoUp = PreviousControl
        IncrementToMaxValue = 1010
        ModifySync = 1011
        MoveNext = NextControl
        MoveNextControl = NextControl
        MovePrevious = PreviousControl
        MovePreviousControl = PreviousControl
        MoveToKey = 1012
        MoveToNext = NextControl
        MoveToNextControl = NextControl
        MoveToNextField = NextControl
        MoveToPrevious = PreviousControl
        MoveToPreviousControl = PreviousControl
        MoveToPreviousField = PreviousControl
        Multiply = Calculate
        NextNoWrap = NextControl
        NextPrevControl = 1013
        NextTabStop = NextControl
        NoAction = [None]
        NotSet = [None]
        [Operator] = Calculate
        PreviousNoWrap = PreviousControl
        RemoveCurrentNumericPart = 1014
        [Return] = NextControl
        ReverseExit = PreviousControl
        ReverseTabAction = PreviousControl
        ScrollDown = 1015
        ScrollUp = 1016
        SelectNextControl = NextControl
        SelectPrevControl = PreviousControl
        ShiftEnter = PreviousControl
        ShiftTab = PreviousControl
        Subtract = Calculate
        [Tab] = NextControl
        TabAction = NextControl
        TabBackward = PreviousControl
        TabNext = NextControl
        TabPrev = PreviousControl
        ToBalance = 1017
        ToCancel = 1018
        ToSubtotal = 1019
        ToTotal = 1020
        TotalSignAdding = 1021
        TotalSignRemoving = 1022
        Up = PreviousControl
        UpControl = PreviousControl
        UpdateValue = 1023
        ValidateAndMoveNext = NextControl
        ValidateAndMovePrevious = PreviousControl
        ValidateAndMoveToNextControl = NextControl
        ValidateAndMoveToPrevControl = PreviousControl
    End Enum

    ''' <summary>修飾キー</summary>
    <Flags()>
    Public Enum Modifier
        None = 0
        Shift = &H10000
        Ctrl = &H20000
        Alt = &H40000
    End Enum

    ''' <summary>ボタンの種類</summary>
    Public Enum ButtonStyle
        [Default] = 0
        DropDown
        SpinButtons
    End Enum

    Public Enum TargetMember
        Value = 0
        Text
        InternalCode
        Description
        Content = 1000
        Name = 1001
        ValueItems = 1002
        ValueMember = 1003
    End Enum

    Public Enum ButtonPosition
        [Default] = 0
        None
        Inside
        Outside
        Right
        Left
        Edit
        Hidden
        Hide
        [Auto] = 1000
        ButtonRight = 1001
        Disabled = 1002
        JustRight = 1003
        Rear = 1004
        RightInside = 1005
        RightOfText = 1006
        RightUp = 1007
        Trailing = 1008
        TrailingDropDownAlignment = 1009
    End Enum

    Public Enum Visibility
        [Default] = 0
        NotShown
        AlwaysShown
        ShowOnFocus
        ShowAlways
        Always
        [Auto]
        Automatic
        Invisible
        Never
        [On]
        Hide
        Focused
        Editing = ShowOnFocus
        Hidden = NotShown
        [None] = NotShown
        Visible = AlwaysShown
    End Enum

    Public Enum AlignHorizontal
        Left = 0
        Center
        Right
        Far
        Near
    End Enum

    Public Enum AlignVertical
        Top = 0
        Middle
        Center
        Bottom
    End Enum

    Public Enum ControlEffect
        [Default] = 0
        Flat
        Sunken
        Raised
        Number
        Highlight
        [Double]
        Glow
        MicroGraphite
        ModernBorder
        None
        Normal
        [Single]
        ArcRound
        BorderColor
        FlatSingle
        Focus
        HighEmphasis
        RaisedFlat
        Red
        Blue
        ThreeDimensions
        Box = 1000
        Color = 1001
        Dark = 1002
        Dot = 1003
        Hilite = 1004
        Office = 1005
        Office11OverlapEdge = 1006
        Office2007 = 1007
        Plain = 1008
        Sink = 1009
        SinkFocus = 1010
        [Tab] = 1011
        ThreeDimension = 1012
        Update = 1013
        Xp = 1014
        [New] = 1015
        [Auto] = 1016
    End Enum

    Public Enum ClearAction
        Zero = 0
        DataSourceValue
        Null
        [Nothing]
        ResetAll
        UndoAllOrClear
        [Default]
        AllText
        Blank
        CellClear
        Clear
        ClearAll
        ClearContent
        ClearInput
        ClearText
        ClearValue
        DBNull
        DBNullValue
        DisplayText
        EditingAndInvalidText
        Empty
        EmptyString
        EmptyText
        FixMinValue
        Minimum
        NullAndDeactivateDefault
        NullValue
        NullWhenEmpty
        ReplaceZeroWithNull
        ResetText
        ResetValue
        RevertValueOnEscKey
        SetDefaultValue
        Text
        UndoAll
        Value
        ValueAsNull
        ValueNull
    End Enum

    Public Enum ValueSign
        Both = 0
        Positive
        Negative
    End Enum

    Public Enum ImeSentenceMode
        None = 0
        Normal
        Disable = 1000
        [On] = 1001
        Phrase = 1002
    End Enum

    Public Enum AllowSpace
        None = 0
        Narrow
        Wide
        Both
        Disable
        Disabled
    End Enum

    Public Enum ListBoxStyle
        [Default] = 0
        Flat
        Standard
        CodeAndName
        SingleColumn
        DropDownList
        CheckBoxes = 1000
        UserView = 1001
        ValueWithSeparator = 1002
    End Enum

    Public Enum TextBoxStyle
        [Default] = 0
        Flat
        Standard
        FlatNoBorder
        ComboBox = 1000
        FormattedText = 1001
        FullEdit = 1002
        ImageOnly = 1003
        Label = 1004
        [None] = 1005
        Normal = 1006
        Spring = 1007
        TextBox = 1008
    End Enum

    Public Enum ScrollBarMode
        [Default] = 0
        Automatic
        Fixed
    End Enum

    Public Enum IconType
        None = 0
        Information
        Warning
        [Error]
    End Enum

    ''' <summary>キー操作とその動作の組</summary>
    Public Class ShortcutCollection
        Private ReadOnly m_Map As New Dictionary(Of Keys, KeyActions)()

        Public Sub New()
        End Sub

        Public Sub New(ByVal keyNames As String(), ByVal actions As KeyActions())
            For i As Integer = 0 To Math.Min(keyNames.Length, actions.Length) - 1
                Dim k As Keys = ParseKeys(keyNames(i))
                ' 動作に加えられた修飾キー(Modifier)のビットは動作に含めません
                If k <> Keys.None Then m_Map(k) = CType(CInt(actions(i)) And &HFFFF, KeyActions)
            Next
        End Sub

        Private Shared Function ParseKeys(ByVal name As String) As Keys
            Dim result As Keys = Keys.None
            For Each part As String In name.Split("+"c)
                Dim p As String = part.Trim()
                Select Case p.ToLowerInvariant()
                    Case "ctrl", "control" : result = result Or Keys.Control
                    Case "shift" : result = result Or Keys.Shift
                    Case "alt" : result = result Or Keys.Alt
                    Case Else
                        Dim k As Keys
                        If [Enum].TryParse(p, True, k) Then result = result Or k Else Return Keys.None
                End Select
            Next
            Return result
        End Function

        ''' <summary>キーに割り当てた動作(なければ None)</summary>
        Public Function GetAction(ByVal keyData As Keys) As KeyActions
            Dim a As KeyActions
            If m_Map.TryGetValue(keyData, a) Then Return a
            Return KeyActions.None
        End Function

        Public ReadOnly Property Count As Integer
            Get
                Return m_Map.Count
            End Get
        End Property

        Public Sub Remove(ByVal keyData As Keys)
            m_Map.Remove(keyData)
        End Sub

        Public Sub Add(ByVal keyData As Keys, ByVal actions As Integer())
            m_Map(keyData) = If(actions Is Nothing OrElse actions.Length = 0 OrElse actions(0) < 0, KeyActions.None, CType(actions(0), KeyActions))
        End Sub
    End Class

    ''' <summary>ドロップダウンボタンの設定</summary>
    Public Class DropDown
        Public Sub New()
        End Sub
        Public Sub New(ByVal position As ButtonPosition, ByVal flat As Boolean, ByVal visible As Visibility, ByVal style As FlatStyle)
            ' The flat argument is ignored in this stub, unlike the library's DropDown, whose
            ' constructor applies each setting it is given.
            Me.Position = position : Me.Visible = visible : Me.FlatStyle = style
        End Sub
        Public Property Position As ButtonPosition
        Public Property Visible As Visibility
        Public Property FlatStyle As FlatStyle
        Public Property Enabled As Boolean = True
    End Class

    ''' <summary>スピンボタンの設定</summary>
    ''' <summary>スピンで変える桁</summary>
    Public Enum SpinSteps
        [Auto] = 0
        Field
        Increment
    End Enum

    Public Class Spin
        Public Sub New()
        End Sub
        Public Sub New(ByVal steps As SpinSteps, ByVal increment As Object, ByVal spinWrap As Boolean, ByVal allowSpin As Boolean,
                       ByVal position As ButtonPosition, ByVal flat As Boolean, ByVal visible As Visibility, ByVal style As FlatStyle)
            ' Only increment, position and visible are kept in this stub; steps, spinWrap,
            ' allowSpin, flat and style are ignored, unlike the library's Spin, whose constructor
            ' applies each setting it is given.
            Me.Increment = CDec(increment) : Me.Position = position : Me.Visible = visible
        End Sub
        Public Sub New(ByVal spinOnKeys As Object, ByVal increment As Object, ByVal spinWrap As Boolean, ByVal allowSpin As Boolean,
                       ByVal position As ButtonPosition, ByVal flat As Boolean, ByVal visible As Visibility, ByVal style As FlatStyle)
            ' As in the overload above, spinOnKeys, spinWrap, allowSpin, flat and style are
            ' ignored in this stub, while the library applies them.
            Me.Increment = CDec(increment) : Me.Position = position : Me.Visible = visible
        End Sub
        Public Property Increment As Decimal = 1
        Public Property Position As ButtonPosition
        Public Property Visible As Visibility
    End Class

    ''' <summary>余白</summary>
    Public Class Margins
        Public Sub New()
        End Sub
        Public Sub New(ByVal left As Integer, ByVal top As Integer, ByVal right As Integer, ByVal bottom As Integer)
            Me.Left = left : Me.Top = top : Me.Right = right : Me.Bottom = bottom
        End Sub
        Public Property Left As Integer
        Public Property Top As Integer
        Public Property Right As Integer
        Public Property Bottom As Integer
    End Class

    ''' <summary>数値の書式(正・負・ゼロ・空の書式)</summary>
    Public Class NumberFormat
        Public Sub New()
        End Sub
        Public Sub New(ByVal pattern As String, ByVal positivePrefix As String, ByVal positiveSuffix As String,
                       ByVal negativePrefix As String, ByVal negativeSuffix As String, ByVal zero As String, ByVal nullText As String)
            Me.Pattern = pattern : Me.PositivePrefix = positivePrefix : Me.PositiveSuffix = positiveSuffix
            Me.NegativePrefix = negativePrefix : Me.NegativeSuffix = negativeSuffix : Me.ZeroText = zero : Me.NullText = nullText
        End Sub
        Public Property Pattern As String = ""
        Public Property PositivePrefix As String = ""
        Public Property PositiveSuffix As String = ""
        Public Property NegativePrefix As String = "-"
        Public Property NegativeSuffix As String = ""
        Public Property ZeroText As String = ""
        ''' <summary>ゼロのときの表示(ZeroText と同じ)</summary>
        Public Property Zero As String
            Get
                Return ZeroText
            End Get
            Set(value As String)
                ZeroText = value
            End Set
        End Property
        Public Property NullText As String = ""

        ''' <summary>値を書式に従って文字列にします</summary>
        Public Function FormatValue(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return NullText
            Dim d As Decimal
            If Not Decimal.TryParse(value.ToString(), d) Then Return value.ToString()
            If d = 0 AndAlso Not String.IsNullOrEmpty(ZeroText) Then Return ZeroText
            Dim body As String = Math.Abs(d).ToString(If(String.IsNullOrEmpty(Pattern), "0", Pattern))
            If body = "" Then body = "0"
            If d < 0 Then Return NegativePrefix & body & NegativeSuffix
            Return PositivePrefix & body & PositiveSuffix
        End Function
    End Class

    ''' <summary>入力欄に表示するチップの設定</summary>
    Public Class TipInfo
        Public Sub New()
        End Sub
        Public Sub New(ByVal ParamArray args() As Object)
            If args IsNot Nothing AndAlso args.Length > 0 Then Me.Title = TryCast(args(0), String)
            If args IsNot Nothing AndAlso args.Length > 4 Then Me.Text = TryCast(args(4), String)
        End Sub
        Public Property Title As String
        Public Property Text As String
    End Class

    ''' <summary>コンボボックスの項目</summary>
    ''' <summary>一覧の項目(値を持つ)</summary>
    Public Class ListItemBase
        Public Property Value As Object
        ''' <summary>表示する文字(コンボの項目)</summary>
        Public Property Content As String
    End Class

    Public Class ComboItem
        Inherits ListItem
        Public Sub New()
        End Sub
        Public Sub New(ByVal text As String)
            Me.Content = text
        End Sub
        Public Sub New(ByVal indent As Integer, ByVal image As Object, ByVal text As String, ByVal description As Object, ByVal value As Object)
            Me.Image = image : Me.Content = text : Me.Description = If(description Is Nothing, Nothing, description.ToString())
            Me.Value = value
        End Sub
        Public Sub New(ByVal indent As Integer, ByVal image As Object, ByVal text As String, ByVal description As Object, ByVal value As Object,
                       ByVal backColor As Color, ByVal enabled As Boolean, ByVal foreColor As Object, ByVal tag As Object, ByVal visible As Boolean)
            ' The indent and foreColor arguments are ignored in this stub, unlike the library's
            ' ComboItem, which applies them.
            Me.Image = image : Me.Content = text : Me.Description = If(description Is Nothing, Nothing, description.ToString())
            Me.Value = value : Me.BackColor = backColor : Me.Enabled = enabled : Me.Tag = tag : Me.Visible = visible
        End Sub
        Public Overrides Function ToString() As String
            Return If(Content, "")
        End Function
    End Class

    ''' <summary>デザイナーが作るコンボの項目の並び(Items.AddRange に渡します)</summary>
    Public Class ComboItemCollectionData
        Private ReadOnly m_Items As ComboItem()
        Public Sub New(ByVal items As ComboItem())
            m_Items = If(items, New ComboItem() {})
        End Sub
        Public Shared Widening Operator CType(ByVal data As ComboItemCollectionData) As Object()
            Return If(data Is Nothing, New Object() {}, data.m_Items.Cast(Of Object)().ToArray())
        End Operator
    End Class

    ''' <summary>コンボの項目の一覧の基本(Windows Forms のコンボの項目を読みます)</summary>
    Public Class ListItemCollectionBase
        Implements IEnumerable
        Private ReadOnly m_Items As ComboBox.ObjectCollection
        Public Sub New(ByVal items As ComboBox.ObjectCollection)
            m_Items = items
        End Sub
        Public ReadOnly Property Count As Integer
            Get
                Return m_Items.Count
            End Get
        End Property
        Default Public ReadOnly Property Item(ByVal index As Integer) As ListItem
            Get
                Return TryCast(m_Items(index), ListItem)
            End Get
        End Property
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return m_Items.GetEnumerator()
        End Function
        ''' <summary>Adds an item; a text becomes an item that shows it</summary>
        Public Function Add(ByVal item As Object) As Integer
            Return m_Items.Add(AsItem(item))
        End Function
        Public Sub AddRange(ByVal items As Object())
            m_Items.AddRange(items.Select(Function(i) AsItem(i)).ToArray())
        End Sub
        Public Sub Insert(ByVal index As Integer, ByVal item As Object)
            m_Items.Insert(index, AsItem(item))
        End Sub
        Public Sub Clear()
            m_Items.Clear()
        End Sub
        Public Sub Remove(ByVal item As Object)
            m_Items.Remove(item)
        End Sub
        Public Sub RemoveAt(ByVal index As Integer)
            m_Items.RemoveAt(index)
        End Sub
        Public Function IndexOf(ByVal item As Object) As Integer
            Return m_Items.IndexOf(item)
        End Function
        Public Function Contains(ByVal item As Object) As Boolean
            Return m_Items.Contains(item)
        End Function
        Private Shared Function AsItem(ByVal item As Object) As Object
            Return If(TypeOf item Is String, New ListItem() With {.Text = CStr(item), .Content = CStr(item)}, item)
        End Function
        Public Shared Narrowing Operator CType(ByVal items As ComboBox.ObjectCollection) As ListItemCollectionBase
            Return If(items Is Nothing, Nothing, New ListItemCollectionBase(items))
        End Operator
    End Class

    ''' <summary>コンボの項目の一覧(Windows Forms のコンボの項目を読みます)</summary>
    Public Class ListItemCollection
        Inherits ListItemCollectionBase
        Public Sub New(ByVal items As ComboBox.ObjectCollection)
            MyBase.New(items)
        End Sub
        Public Shared Narrowing Operator CType(ByVal items As ComboBox.ObjectCollection) As ListItemCollection
            Return If(items Is Nothing, Nothing, New ListItemCollection(items))
        End Operator
    End Class

    ''' <summary>選択入力欄(コンボボックス)の基本。Value は選択項目の値です</summary>
    Public Class Combo
        Inherits System.Windows.Forms.ComboBox

        Private m_ListItems As ListItemCollection
        ''' <summary>項目の一覧(項目として返します。文字を加えるとその文字を表示する項目になります)</summary>
        <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>
        Public Shadows ReadOnly Property Items As ListItemCollection
            Get
                If m_ListItems Is Nothing Then m_ListItems = New ListItemCollection(MyBase.Items)
                Return m_ListItems
            End Get
        End Property
        ''' <summary>選択項目の値(項目がなければ文字)</summary>
        Public Overridable Property Value As Object
            Get
                Dim item As ListItemBase = TryCast(Me.SelectedItem, ListItemBase)
                Return If(item Is Nothing, CObj(Me.Text), item.Value)
            End Get
            Set(value As Object)
                ' 値または表示文字が同じ項目があればそれを選びます(デザイナーは項目の表示文字を設定します)
                Dim item As Object = MyBase.Items.Cast(Of Object)().FirstOrDefault(Function(x) TypeOf x Is ListItemBase AndAlso
                    (Object.Equals(DirectCast(x, ListItemBase).Value, value) OrElse (value IsNot Nothing AndAlso x.ToString() = value.ToString())))
                If item IsNot Nothing Then
                    MyBase.SelectedItem = item
                Else
                    Me.Text = If(value Is Nothing, "", value.ToString())
                End If
            End Set
        End Property
        ''' <summary>選択項目(項目の型で返します。データ元の行は、その表示文字と ValueMember の値の項目。それ以外の選択は Nothing)</summary>
        <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>
        Public Shadows Property SelectedItem As ListItem
            Get
                If Me.DataSource IsNot Nothing AndAlso MyBase.SelectedItem IsNot Nothing AndAlso Not TypeOf MyBase.SelectedItem Is ListItem Then
                    Return New ListItem() With {.Text = Me.GetItemText(MyBase.SelectedItem), .Content = .Text,
                        .Value = If(String.IsNullOrEmpty(Me.ValueMember), MyBase.SelectedItem, Me.SelectedValue)}
                End If
                ' Items.Add of a text makes an item of that text
                If TypeOf MyBase.SelectedItem Is String Then Return New ComboItem(CStr(MyBase.SelectedItem))
                Return TryCast(MyBase.SelectedItem, ListItem)
            End Get
            Set(value As ListItem)
                ' 項目の一覧にない項目(デザイナーが作る同じ内容の項目)は、値と表示文字が同じ一覧の項目を選びます
                If value IsNot Nothing AndAlso Not MyBase.Items.Contains(value) Then
                    MyBase.SelectedItem = MyBase.Items.Cast(Of Object)().FirstOrDefault(Function(x) TypeOf x Is ListItemBase AndAlso
                        Object.Equals(DirectCast(x, ListItemBase).Value, value.Value) AndAlso x.ToString() = value.ToString())
                Else
                    MyBase.SelectedItem = value
                End If
            End Set
        End Property
    End Class

    ''' <summary>検索で一致した項目の一覧</summary>
    Public Class MatchedComboItemCollection
        Inherits List(Of ComboItem)
    End Class

    ''' <summary>入力欄を抜けるキーが押されたときの引数</summary>
    Public Class KeyExitEventArgs
        Inherits EventArgs
        Public Sub New(ByVal key As ExitKeys)
            Me.Key = key
        End Sub
        Public ReadOnly Property Key As ExitKeys
        Public Property Cancel As Boolean
    End Class

    ''' <summary>文字が変わる前の引数(Cancel で変更を取り消し)</summary>
    Public Class TextChangingEventArgs
        Inherits EventArgs
        Public Sub New(ByVal result As String)
            Me.Result = result
        End Sub
        Public Property Result As String
        Public Property Cancel As Boolean
    End Class

    ''' <summary>IME で確定した読み文字列</summary>
    Public Class ResultStringEventArgs
        Inherits EventArgs
        Public Sub New(ByVal readString As String)
            Me.ReadString = readString
        End Sub
        Public ReadOnly Property ReadString As String
    End Class

    ''' <summary>入力が書式に合わなかったときの引数</summary>
    Public Class InvalidEventArgs
        Inherits EventArgs
        Public Property Cancel As Boolean
    End Class

    ''' <summary>IME の読み(ふりがな)を取得するコンポーネント</summary>
    Public Class Ime
        Inherits System.ComponentModel.Component
        Public Event ResultString As EventHandler(Of ResultStringEventArgs)
        ''' <summary>読み文字列を通知します</summary>
        Public Sub OnResultString(ByVal sender As Object, ByVal readString As String)
            RaiseEvent ResultString(sender, New ResultStringEventArgs(readString))
        End Sub

        Private ReadOnly m_Targets As New List(Of Control)()

        ''' <summary>Whether typing into a control reports its reading through ResultString
        ''' (the reading is the confirmed characters themselves here, as no IME reading is at hand)</summary>
        Public Sub SetCausesImeEvent(ByVal control As Control, ByVal value As Boolean)
            If control Is Nothing Then Return
            If value AndAlso Not m_Targets.Contains(control) Then
                m_Targets.Add(control)
                m_Texts(control) = control.Text
                AddHandler control.TextChanged, AddressOf Target_TextChanged
            ElseIf Not value AndAlso m_Targets.Remove(control) Then
                RemoveHandler control.TextChanged, AddressOf Target_TextChanged
            End If
        End Sub

        Private ReadOnly m_SentenceModes As New Dictionary(Of Control, ImeSentenceMode)()

        ''' <summary>How the IME splits conversions in a control (kept per control)</summary>
        Public Sub SetImeSentenceMode(ByVal control As Control, ByVal mode As ImeSentenceMode)
            If control IsNot Nothing Then m_SentenceModes(control) = mode
        End Sub

        Public Function GetCausesImeEvent(ByVal control As Control) As Boolean
            Return m_Targets.Contains(control)
        End Function

        Private ReadOnly m_Texts As New Dictionary(Of Control, String)()

        ''' <summary>Each change reports the characters it put in (its callers add each result to the reading), not the whole text again</summary>
        Private Sub Target_TextChanged(sender As Object, e As EventArgs)
            Dim c As Control = DirectCast(sender, Control)
            Dim before As String = Nothing
            m_Texts.TryGetValue(c, before)
            before = If(before, "")
            Dim now As String = c.Text
            m_Texts(c) = now
            If Not c.Focused Then Return
            Dim head As Integer = 0
            While head < before.Length AndAlso head < now.Length AndAlso before(head) = now(head)
                head += 1
            End While
            Dim tail As Integer = 0
            While tail < before.Length - head AndAlso tail < now.Length - head AndAlso before(before.Length - 1 - tail) = now(now.Length - 1 - tail)
                tail += 1
            End While
            If now.Length - head - tail > 0 Then OnResultString(sender, now.Substring(head, now.Length - head - tail))
        End Sub
    End Class


    ''' <summary>入力欄の基底(テキストボックス)</summary>
    Public Class EditBase
        Inherits System.Windows.Forms.TextBox
        Private validatingNow As Boolean
        ''' <summary>The box's IME mode (Mono's TextBoxBase has no ImeModeBase: derived editors set it here).</summary>
        Protected Shadows Property ImeModeBase As ImeMode
            Get
                Return Me.ImeMode
            End Get
            Set(value As ImeMode)
                Me.ImeMode = value
            End Set
        End Property
        ''' <summary>The box's own right-click menu with the edit commands (callers add their items to it).</summary>
        Public Sub New()
            MyBase.New()
            Dim menu As New ContextMenu()
            menu.MenuItems.Add(New MenuItem("元に戻す(&U)", Sub(s, e) Me.Undo()))
            menu.MenuItems.Add(New MenuItem("-"))
            menu.MenuItems.Add(New MenuItem("切り取り(&T)", Sub(s, e) Me.Cut()))
            menu.MenuItems.Add(New MenuItem("コピー(&C)", Sub(s, e) Me.Copy()))
            menu.MenuItems.Add(New MenuItem("貼り付け(&P)", Sub(s, e) Me.Paste()))
            menu.MenuItems.Add(New MenuItem("削除(&D)", Sub(s, e) Me.SelectedText = ""))
            menu.MenuItems.Add(New MenuItem("-"))
            menu.MenuItems.Add(New MenuItem("すべて選択(&A)", Sub(s, e) Me.SelectAll()))
            Me.ContextMenu = menu
        End Sub
        ''' <summary>
        ''' A Validating handler that moves the focus doesn't validate this box again while it runs (Mono validates on every focus
        ''' move): that move is refused, so the focus stays in the box and no Validated runs before its check has decided (on .NET
        ''' the editor's Select() while its box has the focus moves nothing and validates nothing).
        ''' </summary>
        Protected Overrides Sub OnValidating(ByVal e As System.ComponentModel.CancelEventArgs)
            If validatingNow Then
                e.Cancel = True
                Return
            End If
            validatingNow = True
            Try
                MyBase.OnValidating(e)
            Finally
                validatingNow = False
            End Try
        End Sub
    End Class

    ''' <summary>文字の入力欄</summary>
    Public Class Edit
        Inherits EditBase
    End Class

    ''' <summary>数値の入力欄(値は Decimal、未入力は Nothing)。派生クラスは値の持ち方を GetNumberValue/SetNumberValue で変えられます</summary>
    Public Class Number
        Inherits Edit
        Public Property Value As Object
            Get
                Return GetNumberValue()
            End Get
            Set(value As Object)
                SetNumberValue(value)
            End Set
        End Property
        Protected Overridable Function GetNumberValue() As Object
            Dim d As Decimal
            If Decimal.TryParse(Me.Text.Replace(",", ""), d) Then Return d
            Return Nothing
        End Function
        Protected Overridable Sub SetNumberValue(ByVal value As Object)
            Me.Text = If(value Is Nothing OrElse IsDBNull(value), "", value.ToString())
        End Sub
    End Class

    ''' <summary>数値の表示書式(入力書式 NumberFormat と同じ項目。NumberFormat としても使えます)</summary>
    Public Class NumberDisplayFormat
        Inherits NumberFormat
        Public Sub New()
        End Sub
        Public Sub New(ByVal pattern As String, ByVal positivePrefix As String, ByVal positiveSuffix As String,
                       ByVal negativePrefix As String, ByVal negativeSuffix As String, ByVal zero As String, ByVal nullText As String)
            MyBase.New(pattern, positivePrefix, positiveSuffix, negativePrefix, negativeSuffix, zero, nullText)
        End Sub
    End Class

    ''' <summary>リストの項目</summary>
    Public Class ListItem
        Inherits ListItemBase
        Public Sub New()
        End Sub
        Public Sub New(ByVal indent As Integer, ByVal image As Object, ByVal text As String, ByVal description As Object, ByVal value As Object,
                       ByVal backColor As Color, ByVal enabled As Boolean, ByVal foreColor As Object, ByVal tag As Object, ByVal visible As Boolean, ByVal checked As Boolean)
            ' The indent and foreColor arguments are ignored in this stub, unlike the library's
            ' ListItem, which applies them.
            Me.Image = image : Me.Text = text : Me.Description = If(description Is Nothing, Nothing, description.ToString())
            Me.Value = value : Me.BackColor = backColor : Me.Enabled = enabled : Me.Tag = tag : Me.Visible = visible : Me.Checked = checked
        End Sub
        Public Property Image As Object
        Public Property Text As String
        Public Property Description As String
        Public Property BackColor As Color
        Public Property Enabled As Boolean = True
        Public Property Tag As Object
        Public Property Visible As Boolean = True
        ''' <summary>the List box holding this item: its check state is then the box's own</summary>
        Friend Owner As List
        Private m_Checked As Boolean

        Public Property Checked As Boolean
            Get
                If Owner IsNot Nothing Then
                    Dim i As Integer = Owner.Items.IndexOf(Me)
                    If i >= 0 Then Return Owner.GetItemChecked(i)
                End If
                Return m_Checked
            End Get
            Set(value As Boolean)
                m_Checked = value
                If Owner IsNot Nothing Then
                    Dim i As Integer = Owner.Items.IndexOf(Me)
                    If i >= 0 Then Owner.SetItemChecked(i, value)
                End If
            End Set
        End Property

        Public Overrides Function ToString() As String
            Return If(Text, "")
        End Function
    End Class

    ''' <summary>文字の折り返し</summary>
    Public Enum WrapMode
        NoWrap = 0
        WordWrap
        CharWrap
        Character
        WordBreak
    End Enum

End Namespace
