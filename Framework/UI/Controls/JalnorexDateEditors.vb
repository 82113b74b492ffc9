' Provides Japanese-calendar date entry. JalnorexDatePartEditor is a combo box for one part of the
' date; it can be locked read-only and can be marked as an error with a pink back color and a tip.
' JalnorexDateTimeEditor2 lays out four of these parts (era, year, month, day) with list buttons
' and unit labels. It turns the parts' text into a Date through FindEra, PartNumber and
' CheckParts, which rely on DateUtil's era table and ranges, and Value, DBValue and ErrorCheck all
' go through CheckParts. Leaving a part tidies its text and may fill in the era, and
' ProcessDialogKey walks the focus across the parts before leaving the composite with KeyExit.
Imports System.ComponentModel
Imports GrapeCity.Win.Input
Imports Jalnorex.Ixvorio.Framework.Library

Namespace Jalnorex.Ixvorio.Framework.UI

    ''' <summary>
    ''' 日付入力欄(カレンダーから選ぶ日付)
    ''' </summary>
    Public Class JalnorexDateTimeEditor
        Inherits System.Windows.Forms.DateTimePicker
    End Class

    ''' <summary>
    ''' 和暦日付の一部(元号・年・月・日)を入力する欄。一覧から選ぶか、文字で入力します。
    ''' ReadOnly の間は入力も一覧も受け付けません。
    ''' </summary>
    Public Class JalnorexDatePartEditor
        Inherits System.Windows.Forms.ComboBox
        Implements IJalnorexErrorControl

        ''' <summary>
        ''' Checked by the key-press, key-down and drop-down overrides. Setting it does not change
        ''' Enabled, so the box still takes the focus and shows its text.
        ''' </summary>
        Private m_ReadOnly As Boolean
        Private m_IsError As Boolean
        ''' <summary>
        ''' Back color that ClearError restores. It is captured only on the first SetError, so a
        ''' repeated SetError does not record the pink as the normal color; while it is still Empty,
        ''' ClearError leaves the color alone.
        ''' </summary>
        Private m_NormalBackColor As Color = Color.Empty
        ''' <summary>
        ''' Created on the first SetError that carries a message, then reused; ClearError detaches
        ''' its text and hides it.
        ''' </summary>
        Private m_ErrorTip As ToolTip

        Public Sub New()
            MyBase.New()
            ' DropDown style lets the user type a part, such as full-width digits or an era
            ' symbol, as well as pick it from the list; the composite tidies the typed text when
            ' the part is left.
            Me.DropDownStyle = ComboBoxStyle.DropDown
            ' Twelve rows show the whole month list without scrolling.
            Me.MaxDropDownItems = 12
        End Sub

        ''' <summary>読み取り専用か(入力・一覧の選択を受け付けない)</summary>
        <DefaultValue(False)>
        Public Property [ReadOnly] As Boolean
            Get
                Return m_ReadOnly
            End Get
            Set(value As Boolean)
                m_ReadOnly = value
            End Set
        End Property

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            ' Swallowing every typed character keeps the text unchanged while read-only; keys that
            ' edit without producing a character are caught in OnKeyDown.
            If m_ReadOnly Then
                e.Handled = True
                Return
            End If
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            ' Delete and Backspace would edit the text, Up and Down would step the selected item,
            ' and F4 or Alt+Down would open the list. Marking the key handled and suppressing its
            ' key press stops all of these while read-only.
            If m_ReadOnly AndAlso (e.KeyCode = Keys.Delete OrElse e.KeyCode = Keys.Back OrElse e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down OrElse (e.Alt AndAlso e.KeyCode = Keys.Down) OrElse e.KeyCode = Keys.F4) Then
                e.Handled = True
                e.SuppressKeyPress = True
                Return
            End If
            MyBase.OnKeyDown(e)
        End Sub

        Protected Overrides Sub OnDropDown(e As EventArgs)
            If m_ReadOnly Then
                ' The list is already opening when this runs, so the close is posted with
                ' BeginInvoke and takes effect after the opening completes. Returning early also
                ' skips the base DropDown event.
                Me.BeginInvoke(New MethodInvoker(Sub() Me.DroppedDown = False))
                Return
            End If
            MyBase.OnDropDown(e)
        End Sub

        Public ReadOnly Property IsError As Boolean Implements IJalnorexErrorControl.IsError
            Get
                Return m_IsError
            End Get
        End Property

        Public Sub SetError() Implements IJalnorexErrorControl.SetError
            SetError("", "")
        End Sub

        Public Sub SetError(ByVal ErrorCaption As String, ByVal ErrorText As String) Implements IJalnorexErrorControl.SetError
            If Not m_IsError Then m_NormalBackColor = Me.BackColor
            m_IsError = True
            Me.BackColor = Color.MistyRose
            ' With no message, as from the parameterless SetError, only the color changes and no
            ' tip is attached.
            If Not String.IsNullOrEmpty(ErrorText) Then
                If m_ErrorTip Is Nothing Then m_ErrorTip = New ToolTip()
                m_ErrorTip.ToolTipTitle = ErrorCaption
                m_ErrorTip.SetToolTip(Me, ErrorText)
                ' 誤りの文言は欄の下にすぐ出します(マウスを載せたときだけの表示では、利用者は色が変わった理由を知りません)
                If Me.IsHandleCreated AndAlso Me.Visible Then m_ErrorTip.Show(ErrorText, Me, 0, Me.Height)
            End If
        End Sub

        Public Sub ClearError() Implements IJalnorexErrorControl.ClearError
            ' The saved color is restored only when an error was showing, so calling ClearError on
            ' a box that was never marked leaves any color set in the meantime untouched.
            If m_IsError AndAlso Not m_NormalBackColor.IsEmpty Then Me.BackColor = m_NormalBackColor
            m_IsError = False
            ' Detaching the text ends the hover tip, and Hide removes a tip that SetError showed
            ' straight away below the box.
            If m_ErrorTip IsNot Nothing Then m_ErrorTip.SetToolTip(Me, "") : m_ErrorTip.Hide(Me)
        End Sub

    End Class

    ''' <summary>
    ''' 和暦の日付入力欄。元号・年・月・日の欄(cmbEra/cmbYear/cmbMonth/cmbDay)と、各欄の一覧を開くボタン
    ''' (btnEra/btnYear/btnMonth/btnDay)を持ちます。Value は入力された日付(未入力・誤りは Nothing)、
    ''' DBValue は同じく DBNull です。Enter/Tab/→ で次の欄へ、最後の欄からは KeyExit を発生させて次のコントロールへ移ります。
    ''' 年だけ入力して元号が空のときは DefaultEra の元号を補います。ErrorCheck で入力を検査します。
    ''' </summary>
    <DefaultEvent("KeyExit")>
    Public Class JalnorexDateTimeEditor2
        Inherits System.Windows.Forms.UserControl
        Implements IJalnorexErrorControl

        ''' <summary>元号が空のまま年が入力されたときに補う元号</summary>
        Public Enum DefaultEraSetting
            ''' <summary>最新の元号</summary>
            CurrentEra = 0
            ''' <summary>今日の日付の元号</summary>
            ToDay
            ''' <summary>今日の日付の元号(ToDay と同じ)</summary>
            TodayDate
            ''' <summary>平成</summary>
            Heisei
        End Enum

        ''' <summary>最後の欄(または最初の欄から前へ)をキーで抜けたとき(フォーカスが移った後)に発生します</summary>
        Public Event KeyExit(ByVal sender As Object, ByVal e As KeyExitEventArgs)

        ''' <summary>
        ''' The parts are public read-only fields, so a form can reach each box, for example to set
        ''' ReadOnly or add handlers. Their order (era, year, month, day) is the index order used by
        ''' Parts, by the button and label arrays, and by the Space flags.
        ''' </summary>
        Public ReadOnly cmbEra As New JalnorexDatePartEditor() With {.Name = "cmbEra"}
        Public ReadOnly cmbYear As New JalnorexDatePartEditor() With {.Name = "cmbYear"}
        Public ReadOnly cmbMonth As New JalnorexDatePartEditor() With {.Name = "cmbMonth"}
        Public ReadOnly cmbDay As New JalnorexDatePartEditor() With {.Name = "cmbDay"}
        Public ReadOnly btnEra As New Button() With {.Name = "btnEra"}
        Public ReadOnly btnYear As New Button() With {.Name = "btnYear"}
        Public ReadOnly btnMonth As New Button() With {.Name = "btnMonth"}
        Public ReadOnly btnDay As New Button() With {.Name = "btnDay"}

        ''' <summary>
        ''' One label per part index. Index 0 is an empty zero-width label that is never positioned,
        ''' so the year, month and day labels keep the same indices as their parts.
        ''' </summary>
        Private ReadOnly m_Labels As Label()
        ''' <summary>
        ''' Set when ErrorCheck fails and when SetError is called on the whole control; IsError also
        ''' looks at each part's own flag.
        ''' </summary>
        Private m_IsError As Boolean

        Public Sub New()
            MyBase.New()
            Dim parts As JalnorexDatePartEditor() = Me.Parts
            Dim buttons As Button() = {btnEra, btnYear, btnMonth, btnDay}
            m_Labels = {New Label() With {.Text = "", .AutoSize = False, .Width = 0},
                        New Label() With {.Text = "年", .AutoSize = False, .TextAlign = ContentAlignment.MiddleCenter},
                        New Label() With {.Text = "月", .AutoSize = False, .TextAlign = ContentAlignment.MiddleCenter},
                        New Label() With {.Text = "日", .AutoSize = False, .TextAlign = ContentAlignment.MiddleCenter}}
            For i As Integer = 0 To 3
                Dim part As JalnorexDatePartEditor = parts(i)
                ' TabIndex follows the part order. The buttons are outside the tab order, and Tab
                ' inside the control is handled by ProcessDialogKey while a part has the focus.
                part.TabIndex = i
                Dim b As Button = buttons(i)
                b.Text = "▼"
                b.TabStop = False
                b.FlatStyle = FlatStyle.Flat
                b.Font = New Font(SystemFonts.DefaultFont.FontFamily, 6.0!)
                ' part is declared inside the loop body, so each handler captures its own part
                ' rather than the last one. A click does nothing while that part is read-only.
                AddHandler b.Click, Sub()
                                        If Not part.ReadOnly Then
                                            part.Focus()
                                            part.DroppedDown = True
                                        End If
                                    End Sub
                ' All four parts share one Leave handler, which tells them apart by sender.
                AddHandler part.Leave, AddressOf Part_Leave
                Me.Controls.Add(part)
                Me.Controls.Add(b)
                Me.Controls.Add(m_Labels(i))
            Next
            ' The era list holds each era name in the collection's order. DefaultEraInfo treats
            ' the last entry as the current era.
            For i As Integer = 0 To DateUtil.JapaneseEraInfoCollectionCount - 1
                cmbEra.Items.Add(DateUtil.JapaneseEraInfoCollectionInfo(i).Name)
            Next
            ' Sending parts 3 down to 0 to the back leaves every part behind all buttons and
            ' labels, with the era part lowest. OnLayout makes each part wider than its share, and
            ' this order lets each later part cover the overhang of the part before it.
            For i As Integer = 3 To 0 Step -1
                parts(i).SendToBack()
            Next
            ' Month and day lists always offer 1 to 12 and 1 to 31. Whether a day exists in the
            ' chosen month is decided by CheckParts, not by the list.
            For i As Integer = 1 To 12
                cmbMonth.Items.Add(i.ToString())
            Next
            For i As Integer = 1 To 31
                cmbDay.Items.Add(i.ToString())
            Next
            ' Setting the size last runs OnLayout once m_Labels exists.
            Me.Size = New Size(192, 23)
        End Sub

        ''' <summary>
        ''' Builds a new array on each call, so callers that index it several times keep a local
        ''' copy.
        ''' </summary>
        Private ReadOnly Property Parts As JalnorexDatePartEditor()
            Get
                Return {cmbEra, cmbYear, cmbMonth, cmbDay}
            End Get
        End Property

        ''' <summary>
        ''' Read only by DefaultEraInfo, when a year is left with an empty era.
        ''' </summary>
        Public Property DefaultEra As DefaultEraSetting = DefaultEraSetting.CurrentEra
        ''' <summary>既定の日付(設定値として保持します)</summary>
        Public Property DefaultValue As Date
        ''' <summary>元号の範囲の基準日(設定値として保持します)</summary>
        Public Property EraRangeDate As Date
        ''' <summary>和暦で表示するか(設定値として保持します)</summary>
        Public Property EraSetting As Boolean = True
        ''' <summary>元号の欄を空のままにできるか</summary>
        Public Property SpaceEra As Boolean
        ''' <summary>年の欄を空のままにできるか</summary>
        Public Property SpaceYear As Boolean
        ''' <summary>月の欄を空のままにできるか</summary>
        Public Property SpaceMonth As Boolean
        ''' <summary>日の欄を空のままにできるか</summary>
        Public Property SpaceDay As Boolean

#Region "値"

        ''' <summary>元号名(未入力は空文字)。元号名・略称・記号・番号で設定できます</summary>
        Public Property Era As String
            Get
                ' Reads through FindEra, so a box still holding a typed symbol or number already
                ' reports the full era name; unknown text gives an empty string.
                Dim info As DateUtil.JapaneseEraInfo = FindEra(cmbEra.Text)
                Return If(info Is Nothing, "", info.Name)
            End Get
            Set(value As String)
                Dim info As DateUtil.JapaneseEraInfo = FindEra(value)
                ' Unknown or empty input empties the era box. FillYears then rebuilds the year
                ' list for the new era, or leaves it empty when there is no era.
                cmbEra.Text = If(info Is Nothing, "", info.Name)
                FillYears()
            End Set
        End Property

        ''' <summary>元号番号(1:明治 … 5:令和、未入力は 0)</summary>
        Public Property EraNumber As Integer
            Get
                Dim info As DateUtil.JapaneseEraInfo = FindEra(cmbEra.Text)
                Return If(info Is Nothing, 0, info.Number)
            End Get
            Set(value As Integer)
                ' Goes through Era, so the number is matched like typed text; 0 or an unknown
                ' number empties the era.
                Era = value.ToString()
            End Set
        End Property

        ''' <summary>和暦の年(未入力は 0)</summary>
        Public Property Year As Integer
            Get
                ' PartNumber narrows full-width digits, so '０３' reads as 3; text that is not a
                ' positive integer reads as 0.
                Return PartNumber(cmbYear)
            End Get
            Set(value As Integer)
                ' 0 or a negative value empties the box; the same rule holds for Month and Day.
                cmbYear.Text = If(value > 0, value.ToString(), "")
            End Set
        End Property

        ''' <summary>月(未入力は 0)</summary>
        Public Property Month As Integer
            Get
                Return PartNumber(cmbMonth)
            End Get
            Set(value As Integer)
                cmbMonth.Text = If(value > 0, value.ToString(), "")
            End Set
        End Property

        ''' <summary>日(未入力は 0)</summary>
        Public Property Day As Integer
            Get
                Return PartNumber(cmbDay)
            End Get
            Set(value As Integer)
                cmbDay.Text = If(value > 0, value.ToString(), "")
            End Set
        End Property

        ''' <summary>入力された日付(未入力・日付として誤りのときは Nothing)。Nothing を設定すると空にします</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property Value As Date
            Get
                ' A return of Nothing gives the default Date (midnight, 1 January of year 1),
                ' which is what callers get for an empty or invalid entry.
                Dim d As Date
                If TryGetDate(d) Then Return d
                Return Nothing
            End Get
            Set(value As Date)
                ' Comparing with Nothing matches only the default Date, so every other date is
                ' shown through DateUtil's Japanese-era conversion; .Date drops the time of day.
                If value = Nothing Then
                    Clear()
                Else
                    Dim je As JapaneseEra = DateUtil.ToJapaneseEra(value.Date)
                    ' Era is set before Year so that FillYears has the new era's year list ready;
                    ' the year text survives the rebuild because FillYears puts it back.
                    Era = je.Era
                    Year = je.Year
                    Month = je.Month
                    Day = je.Day
                End If
            End Set
        End Property

        ''' <summary>入力された日付(未入力・日付として誤りのときは DBNull)</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property DBValue As Object
            Get
                Dim d As Date
                If TryGetDate(d) Then Return d
                Return DBNull.Value
            End Get
            Set(value As Object)
                ' Any other value goes through CDate, so a date string converts as well, and a
                ' value CDate cannot convert throws.
                If value Is Nothing OrElse IsDBNull(value) Then
                    Clear()
                Else
                    Me.Value = CDate(value)
                End If
            End Set
        End Property

        ''' <summary>"令和5年4月1日" の形の表示(未入力は空文字)</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Overrides Property Text As String
            Get
                ' Blank only when all four parts are blank. A partial entry keeps the unit
                ' characters; for example, era 令和 and year 5 with no month or day reads as 令和5年月日.
                If Parts.All(Function(p) p.Text.Trim() = "") Then Return ""
                Return String.Format("{0}{1}年{2}月{3}日", cmbEra.Text.Trim(), cmbYear.Text.Trim(), cmbMonth.Text.Trim(), cmbDay.Text.Trim())
            End Get
            Set(value As String)
                ' The setter only stores the base text; the getter never reads it back.
                MyBase.Text = value
            End Set
        End Property

        Private Sub Clear()
            For Each p As JalnorexDatePartEditor In Parts
                ' Clears both the selected item and any typed text of each part.
                p.SelectedIndex = -1
                p.Text = ""
            Next
        End Sub

        Private Shared Function PartNumber(ByVal part As JalnorexDatePartEditor) As Integer
            Dim n As Integer
            ' StrConv with Narrow turns full-width digits into ASCII before parsing, so '１２'
            ' becomes 12. '0', negative numbers and non-numbers give 0, which every caller treats
            ' as not entered.
            If Integer.TryParse(StrConv(part.Text.Trim(), VbStrConv.Narrow), n) AndAlso n > 0 Then Return n
            Return 0
        End Function

        ''' <summary>元号番号・元号名・略称・記号から元号を探します(なければ Nothing)</summary>
        Private Shared Function FindEra(ByVal text As String) As DateUtil.JapaneseEraInfo
            ' Trims the text and makes it narrow, so full-width digits and letters can match; null
            ' counts as empty.
            Dim key As String = StrConv(If(text, "").Trim(), VbStrConv.Narrow)
            If key = "" Then Return Nothing
            For i As Integer = 0 To DateUtil.JapaneseEraInfoCollectionCount - 1
                Dim e As DateUtil.JapaneseEraInfo = DateUtil.JapaneseEraInfoCollectionInfo(i)
                ' Eras are tried in collection order and the first match wins. Number, name and
                ' abbreviation must match exactly, while the symbol ignores case; for example, a
                ' typed 'r' or full-width 'Ｒ' matches a symbol 'R'.
                If key = e.Number.ToString() OrElse key = e.Name OrElse key = e.Abbreviation OrElse String.Equals(key, e.Symbol, StringComparison.OrdinalIgnoreCase) Then Return e
            Next
            Return Nothing
        End Function

        ''' <summary>元号の欄が空のときに補う元号</summary>
        Private Function DefaultEraInfo() As DateUtil.JapaneseEraInfo
            ' CurrentEra, and any value not listed, takes the last era in the collection; ToDay
            ' and TodayDate look up the era of today's date by its name.
            Select Case DefaultEra
                Case DefaultEraSetting.Heisei : Return FindEra("平成")
                Case DefaultEraSetting.ToDay, DefaultEraSetting.TodayDate : Return FindEra(DateUtil.ToJapaneseEra(Date.Today).Era)
                Case Else : Return DateUtil.JapaneseEraInfoCollectionInfo(DateUtil.JapaneseEraInfoCollectionCount - 1)
            End Select
        End Function

        ''' <summary>全欄がそろい、元号の期間内の正しい日付のとき True</summary>
        Private Function TryGetDate(ByRef result As Date) As Boolean
            ' CheckParts writes result only when every part is valid; otherwise the caller's value
            ' is kept.
            Return CheckParts(result) Is Nothing
        End Function

        ''' <summary>
        ''' 入力を検査し、誤りのある最初の欄を返します(誤りがなければ Nothing、日付は result)。
        ''' 全欄が空のときは空欄の欄を返します(空を許すかは呼び出し側で判定)。
        ''' </summary>
        Private Function CheckParts(ByRef result As Date) As JalnorexDatePartEditor
            ' The checks run era, year, month, day and stop at the first failure, so the part
            ' returned is the leftmost wrong one. For example, a valid era and year with month 13
            ' returns cmbMonth before the day is looked at.
            Dim info As DateUtil.JapaneseEraInfo = FindEra(cmbEra.Text)
            If info Is Nothing Then Return cmbEra
            Dim y As Integer = Year, m As Integer = Month, d As Integer = Day
            ' A year is accepted from 1 up to the number of entries DateUtil gives for the era's
            ' years; empty or non-numeric text gives 0 and fails here.
            If y = 0 OrElse y > DateUtil.GetYearRange(info.Number).Length Then Return cmbYear
            ' Besides lying in 1 to 12, the month must be one that DateUtil's month range lists
            ' for this era and year.
            If m < 1 OrElse m > 12 OrElse Not DateUtil.GetMonthRange(info.Number, y).Contains(m) Then Return cmbMonth
            ' The day must be in DateUtil's day range for the era, year and month; the fixed 1–31
            ' list in cmbDay does not guard this.
            If d < 1 OrElse Not DateUtil.GetDayRange(info.Number, y, m).Contains(d) Then Return cmbDay
            ' result is written only here, converting the era date to a Gregorian Date.
            result = DateUtil.ToChristianEra(info.Number, y, m, d)
            Return Nothing
        End Function

#End Region

#Region "検査・エラー表示"

        ''' <summary>
        ''' 入力を検査します。全欄が空で各欄の空(SpaceEra 等)が許されていれば正しいとします。
        ''' 誤りがあればその欄をエラー表示にしてフォーカスを移し、False を返します。
        ''' </summary>
        Public Function ErrorCheck() As Boolean
            ' Every part's mark is cleared first, so only the part that fails in this run stays
            ' marked.
            For Each p As JalnorexDatePartEditor In Parts
                p.ClearError()
            Next
            m_IsError = False
            ' The Space flags matter only when every part is blank; a partly filled date is always
            ' checked in full by CheckParts.
            Dim spaces As Boolean() = {SpaceEra, SpaceYear, SpaceMonth, SpaceDay}
            Dim ps As JalnorexDatePartEditor() = Parts
            ' With all parts blank, the first part in era, year, month, day order whose Space flag
            ' is False fails. For example, SpaceEra True and SpaceYear False marks and focuses
            ' cmbYear, and all four flags True accepts the blank date.
            If ps.All(Function(p) p.Text.Trim() = "") Then
                For i As Integer = 0 To 3
                    If Not spaces(i) Then Return Fail(ps(i), "入力してください。")
                Next
                Return True
            End If
            Dim d As Date
            Dim wrong As JalnorexDatePartEditor = CheckParts(d)
            ' A partial entry fails at the first wrong part CheckParts finds; for example, a blank
            ' era with a filled year fails at cmbEra.
            If wrong IsNot Nothing Then Return Fail(wrong, "日付を正しく入力してください。")
            Return True
        End Function

        ''' <summary>
        ''' Marks only the given part, which shows the message below itself. The focus moves there
        ''' only when the part can take it.
        ''' </summary>
        Private Function Fail(ByVal part As JalnorexDatePartEditor, ByVal text As String) As Boolean
            m_IsError = True
            part.SetError("日付", text)
            If part.CanFocus Then part.Focus()
            Return False
        End Function

        Public ReadOnly Property IsError As Boolean Implements IJalnorexErrorControl.IsError
            Get
                Return m_IsError OrElse Parts.Any(Function(p) p.IsError)
            End Get
        End Property

        Public Sub SetError() Implements IJalnorexErrorControl.SetError
            SetError("", "")
        End Sub

        Public Sub SetError(ByVal ErrorCaption As String, ByVal ErrorText As String) Implements IJalnorexErrorControl.SetError
            ' Marks every part with the same caption and text; ClearError resets both the
            ' control's own flag and each part's flag.
            m_IsError = True
            For Each p As JalnorexDatePartEditor In Parts
                p.SetError(ErrorCaption, ErrorText)
            Next
        End Sub

        Public Sub ClearError() Implements IJalnorexErrorControl.ClearError
            m_IsError = False
            For Each p As JalnorexDatePartEditor In Parts
                p.ClearError()
            Next
        End Sub

#End Region

#Region "入力の整え・キー"

        ''' <summary>欄を離れるときに入力を整えます(元号は元号名に、年だけ入力され元号が空なら DefaultEra を補う)</summary>
        Private Sub Part_Leave(sender As Object, e As EventArgs)
            ' Leaving the era rewrites an accepted number, abbreviation or symbol as the full era
            ' name and rebuilds the year list; unknown text is left as typed.
            If sender Is cmbEra Then
                Dim info As DateUtil.JapaneseEraInfo = FindEra(cmbEra.Text)
                If info IsNot Nothing AndAlso cmbEra.Text <> info.Name Then cmbEra.Text = info.Name
                FillYears()
            Else
                Dim part As JalnorexDatePartEditor = DirectCast(sender, JalnorexDatePartEditor)
                Dim n As Integer = PartNumber(part)
                ' Rewrites a positive number in plain form, so '０４' or '04' becomes '4'. Text that
                ' is not a positive number is left for ErrorCheck to reject.
                If n > 0 AndAlso part.Text <> n.ToString() Then part.Text = n.ToString()
                ' Only the year fills in the default era, and only when the era box is blank.
                ' DefaultEra chooses the era, and the year list is then rebuilt for it.
                If sender Is cmbYear AndAlso n > 0 AndAlso cmbEra.Text.Trim() = "" Then
                    cmbEra.Text = DefaultEraInfo().Name
                    FillYears()
                End If
            End If
        End Sub

        ''' <summary>年の一覧を元号の年の範囲にします</summary>
        Private Sub FillYears()
            Dim info As DateUtil.JapaneseEraInfo = FindEra(cmbEra.Text)
            ' The year text is saved and put back so that rebuilding the list does not lose what
            ' was typed; with no era, the list is left empty.
            Dim text As String = cmbYear.Text
            cmbYear.Items.Clear()
            If info IsNot Nothing Then
                For Each y As Integer In DateUtil.GetYearRange(info.Number)
                    cmbYear.Items.Add(y.ToString())
                Next
            End If
            cmbYear.Text = text
        End Sub

        Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
            Dim ps As JalnorexDatePartEditor() = Parts
            ' Only keys pressed while a part has the focus are handled here. An open list keeps
            ' Enter and the arrow keys for choosing an item.
            Dim index As Integer = Array.FindIndex(ps, Function(p) p.Focused)
            If index >= 0 AndAlso Not ps(index).DroppedDown Then
                Dim key As ExitKeys = ExitKeys.None
                Select Case keyData
                    Case Keys.Enter : key = ExitKeys.Enter
                    Case Keys.Tab : key = ExitKeys.Tab
                    ' Right leaves a part only with the caret at the end of its text, and Left
                    ' only at the start with nothing selected, so the arrows still move the caret
                    ' inside a part.
                    Case Keys.Right : If ps(index).SelectionStart >= ps(index).Text.Length Then key = ExitKeys.Right
                    Case Keys.Shift Or Keys.Enter : key = ExitKeys.ShiftEnter
                    Case Keys.Shift Or Keys.Tab : key = ExitKeys.ShiftTab
                    Case Keys.Left : If ps(index).SelectionStart = 0 AndAlso ps(index).SelectionLength = 0 Then key = ExitKeys.Left
                End Select
                If key <> ExitKeys.None Then
                    Dim forward As Boolean = (key = ExitKeys.Enter OrElse key = ExitKeys.Tab OrElse key = ExitKeys.Right)
                    ' Moves within the parts: Enter in cmbMonth (index 2) goes to cmbDay, while
                    ' Enter in cmbDay (index 3) or Shift+Tab in cmbEra (index 0) leaves the
                    ' control.
                    Dim nextIndex As Integer = If(forward, index + 1, index - 1)
                    If nextIndex >= 0 AndAlso nextIndex <= 3 Then
                        ps(nextIndex).Focus()
                        ps(nextIndex).SelectAll()
                    Else
                        ' Leaving the composite first moves the focus to the next or previous tab
                        ' stop of the form (or of the parent when there is no form), wrapping
                        ' around, and only then raises KeyExit.
                        Dim container As Control = If(Me.FindForm(), Me.Parent)
                        If container IsNot Nothing Then container.SelectNextControl(Me, forward, True, True, True)
                        RaiseEvent KeyExit(Me, New KeyExitEventArgs(key))
                    End If
                    ' Returning True swallows the key so the base does not also move the focus.
                    Return True
                End If
            End If
            Return MyBase.ProcessDialogKey(keyData)
        End Function

        Protected Overrides Sub OnEnter(e As EventArgs)
            MyBase.OnEnter(e)
            ' Entering by Tab, or by a click outside the parts such as on a label, puts the focus
            ' on the era; a click on a part keeps that part focused.
            If Not Parts.Any(Function(p) p.Focused) Then cmbEra.Focus()
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            ' Layout can run before the constructor has built m_Labels, so nothing is placed until
            ' then.
            If m_Labels Is Nothing Then Return
            Dim h As Integer = Me.ClientSize.Height
            Dim btnW As Integer = 12
            ' each part's own drop-down arrow (a scroll bar wide, within its borders) lies under its button and label, in front of it
            Dim arrowW As Integer = SystemInformation.VerticalScrollBarWidth + 2 * SystemInformation.Border3DSize.Width
            Dim labelW As Integer = 16
            ' rest is the width the four parts share after four 12-pixel buttons and three
            ' 16-pixel labels, with a minimum of 40. It is split 4:3:3:3 in thirteenths, and the
            ' day part takes the rounding remainder.
            Dim rest As Integer = Math.Max(40, Me.ClientSize.Width - 4 * btnW - 3 * labelW)
            ' For the default 192-pixel width, rest = 192 - 48 - 48 = 96, giving widths 29, 22, 22
            ' and 23; with the buttons and labels these add up to exactly 192.
            Dim widths As Integer() = {rest * 4 \ 13, rest * 3 \ 13, rest * 3 \ 13, rest - rest * 4 \ 13 - 2 * (rest * 3 \ 13)}
            Dim ps As JalnorexDatePartEditor() = Parts
            Dim buttons As Button() = {btnEra, btnYear, btnMonth, btnDay}
            Dim x As Integer = 0
            For i As Integer = 0 To 3
                ' Each part is arrowW wider than its share, so its own arrow lies under its button
                ' and what follows, which cover it because all parts are at the back.
                ps(i).SetBounds(x, 0, widths(i) + arrowW, h)
                x += widths(i)
                ' A button is never shorter than its part, since the combo can set its own height
                ' from its font.
                buttons(i).SetBounds(x, 0, btnW, Math.Max(ps(i).Height, h))
                x += btnW
                ' Label 0 is skipped, so the era button is followed directly by the year part.
                If i > 0 Then
                    m_Labels(i).SetBounds(x, 0, labelW, h)
                    x += labelW
                End If
            Next
        End Sub

        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            For Each p As JalnorexDatePartEditor In Parts
                ' Only the parts take the control's font; the buttons keep their 6-point font.
                p.Font = Me.Font
            Next
        End Sub

#End Region

    End Class

End Namespace
