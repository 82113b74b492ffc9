' Shows a popup selection list attached to an input field or a sheet cell, and defines thin
' wrappers for a menu, a checked list, a multi-line text box and two result editors.
' JalnorexGuide2 holds a DataView over one table of the DataSet given to DisplayGuide, builds a
' JalnorexGuideForm2 when needed, fills its sheet through RefreshGuide and places it with
' SetGuidePosition. While the guide is open, each text change in the target field moves the list's
' current row to the first row whose code starts with the typed text. Double-click or Enter writes
' that row back to the target and closes the guide, Escape closes it without a selection, and
' DeleteGuide lets the owning screen close the guide and take the current row. The form is shown
' without activation, so typing goes on in the target field.
Imports System.ComponentModel
Imports GrapeCity.Win.ElTabelle

Namespace Jalnorex.Ixvorio.Framework.UI

    ''' <summary>
    ''' 入力欄に付く選択ガイド。DisplayGuide で渡されたデータ(GuideView)を ColumnFormats の列で一覧表示し、
    ''' 選ばれた行のコード(DataIndexTargetCode 列)を対象コントロールへ設定し、その行だけを持つデータと True で
    ''' GuideClose を通知します。Esc で閉じたときは GuideClose(Nothing, False) です。
    ''' </summary>
    Public Class JalnorexGuide2
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' Many names share one value, and the comparisons in SetGuidePosition compare values, so
        ''' every name equal to 3 (TopLeft, LU, top, Top_Left) behaves as TopLeft and every name
        ''' equal to 2 behaves as BottomRight. SetGuidePosition reacts only to those two values; any
        ''' other value leaves the guide below the target's left edge.
        ''' </summary>
        Public Enum GuidePos
            [Default] = 0
            Default_Normal = 0
            NotSet = 0
            NULL_TYPE = 0
            Auto = 0
            BottomLeft = 1
            LeftBottom = 1
            PosDown = 1
            CELL = 1
            EachPosition = 1
            BottoomRight = 2
            BOTTOMIN_RIGHTSIDE = 2
            TopLeft = 3
            LU = 3
            top = 3
            TopRight = 4
            Left = 5
            GuideCustom = 6
            None = 0
            Normal = 0
            CurrentPos = 0
            DisplaceScreen = 0
            AutoOneRowMulti = 0
            Temporary = 0
            Bottom = 1
            BottomRight = 2
            Top_Left = 3
            Right = 4
            左 = 5
        End Enum

        ''' <summary>ガイドの列の表示設定</summary>
        Public Structure GuideColumnFormat
            ''' <summary>
            ''' RefreshGuide uses the array index as both the sheet column and the table column,
            ''' copying Name to the caption, ColumnWidth to the width and the negation of Visible to
            ''' Hidden.
            ''' </summary>
            Public Property Name As String
            Public Property ColumnWidth As Integer
            Public Property Visible As Boolean
            Public Property Format As String
            Public Property Alignment As HorizontalAlignment
        End Structure

        ''' <summary>
        ''' Raised only by CloseGuide. selectData is a one-row copy when isOKClose is True and a row
        ''' was current, otherwise Nothing; DeleteGuide closes without raising it.
        ''' </summary>
        Public Event GuideClose(ByVal selectData As DataSet, ByVal isOKClose As Boolean)

        ''' <summary>表示中のガイドの画面(表示していないときは Nothing)</summary>
        Protected m_GuideForm As JalnorexGuideForm2
        ''' <summary>
        ''' Replaced by a new view on every DisplayGuide call; the GuideView property creates an
        ''' empty one on first read so callers never get Nothing.
        ''' </summary>
        Private m_GuideView As DataView

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Joining the designer container means the container's disposal reaches Dispose below,
        ''' which disposes any open guide form.
        ''' </summary>
        Public Sub New(ByVal container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property GuideTitle As String = ""
        Public Property ColumnFormats As GuideColumnFormat()
        ''' <summary>
        ''' Column index of the code: FollowTarget matches typed text against it and SenderCellClick
        ''' writes it to TargetControl; the default 0 is the first column.
        ''' </summary>
        Public Property DataIndexTargetCode As Integer
        ''' <summary>
        ''' -1 turns off writing a second value; otherwise SenderCellClick writes this column to
        ''' NarrowControl.
        ''' </summary>
        Public Property DataIndexTargetName As Integer = -1
        Public Property DataIndexNarrowCode As Integer = -1
        Public Property DataIndexNarrowName As Integer = -1
        Public Property GuideViewName As String = ""
        Public Property IsAddGuide As Boolean
        Public Property IsBigGuide As Boolean
        Public Property IsNarrow As Boolean
        Public Property IsViewConnect As Boolean
        Public Property NarrowLock As Boolean
        Public Property TargetControl As Control
        Public Property NarrowControl As Control
        Public Property TargetMRowSheet As MultiRowSheet
        Public Property TargetMRowSheetPosition As Object
        Public Property NarrowMRowSheet As MultiRowSheet
        Public Property NarrowMRowSheetPosition As Object
        Public Property TargetWorkSheet As Sheet
        Public Property TargetWorkSheetPosition As Object
        Public Property NarrowWorkSheet As Sheet
        Public Property NarrowWorkSheetPosition As Object
        Public Property ParentForm As FormBase
        Public Property GuidePosition As GuidePos
        Public Property GuidePositionID As String
        ''' <summary>
        ''' Applied to the form on every DisplayGuide, before SetGuidePosition reads the form's
        ''' size.
        ''' </summary>
        Public Property GuideSize As Size = New Size(304, 400)
        ''' <summary>
        ''' Must name a JalnorexGuideForm2 type with a parameterless constructor, because
        ''' DisplayGuide creates it through Activator and casts the result.
        ''' </summary>
        Public Property GuideFormType As Type
        Public Property Font As Font = Control.DefaultFont

        ''' <summary>表示中のガイドの一覧(表示していないときは Nothing)</summary>
        <Browsable(False)>
        Public ReadOnly Property DgdGuide As JalnorexSheetEx
            Get
                ' Nothing both before the first display and after the form is disposed, so the
                ' Nothing check in each caller also covers a closed guide.
                If m_GuideForm Is Nothing OrElse m_GuideForm.IsDisposed Then Return Nothing
                Return m_GuideForm.DgdGuide
            End Get
        End Property

        ''' <summary>ガイドに表示しているデータ</summary>
        <Browsable(False)>
        Public ReadOnly Property GuideView As DataView
            Get
                If m_GuideView Is Nothing Then m_GuideView = New DataView()
                Return m_GuideView
            End Get
        End Property

        ''' <summary>ガイドの対象: 入力欄、複数行シート、またはセルに付くシート(TargetWorkSheet)</summary>
        Friend ReadOnly Property AnchorControl As Control
            Get
                ' Priority order: TargetControl, then TargetMRowSheet, then TargetWorkSheet. The
                ' cast gives the nested If a common Control type.
                Return If(TargetControl, If(CType(TargetMRowSheet, Control), TargetWorkSheet))
            End Get
        End Property

        ''' <summary>データを一覧にしてガイドを表示します</summary>
        Public Sub DisplayGuide(ByVal ds As DataSet)
            ' An empty or missing DataSet leaves any open guide unchanged.
            If ds Is Nothing OrElse ds.Tables.Count = 0 Then Return
            ' A named table is used only when the name is set and present; otherwise the first
            ' table is used.
            Dim table As DataTable = If(GuideViewName <> "" AndAlso ds.Tables.Contains(GuideViewName), ds.Tables(GuideViewName), ds.Tables(0))
            ' A fresh view drops any filter or sort left on the previous one.
            m_GuideView = New DataView(table)
            ' An open form is reused, so its handlers are attached once per form instance. A form
            ' that was closed or disposed is rebuilt with new handlers.
            If m_GuideForm Is Nothing OrElse m_GuideForm.IsDisposed Then
                ' GuideFormType があればその画面(JalnorexGuideForm2 の派生)で表示します
                m_GuideForm = If(GuideFormType IsNot Nothing, CType(Activator.CreateInstance(GuideFormType), JalnorexGuideForm2), New JalnorexGuideForm2())
                m_GuideForm.Guide = Me
                ' Double-click, and Enter through Guide_KeyDown, both end in SenderCellClick.
                AddHandler m_GuideForm.DgdGuide.CellDoubleClick, Sub(s, e) SenderCellClick()
                AddHandler m_GuideForm.DgdGuide.KeyDown, AddressOf Guide_KeyDown
                ' Filter or sort resets on the view rebuild the sheet through RefreshGuide.
                AddHandler m_GuideForm.GuideViewChanged, Sub(s, e) RefreshGuide()
                ' Any close, including the title-bar button, forgets the form so the next
                ' DisplayGuide builds a new one.
                AddHandler m_GuideForm.FormClosed, Sub(s, e) m_GuideForm = Nothing
                ' Entering a cell counts as taking a row. FollowTarget clears this flag on each
                ' text change and sets it again only when it finds a match.
                AddHandler m_GuideForm.DgdGuide.EnteredCell, Sub(s, e) m_RowTaken = True
            End If
            ' Handlers move only when the target changes, so repeated displays on the same field
            ' do not stack duplicate TextChanged or LostFocus handlers.
            If m_FollowedTarget IsNot TargetControl Then
                If m_FollowedTarget IsNot Nothing Then RemoveHandler m_FollowedTarget.TextChanged, AddressOf Target_TextChanged : RemoveHandler m_FollowedTarget.LostFocus, AddressOf Target_LostFocus
                m_FollowedTarget = TargetControl
                If m_FollowedTarget IsNot Nothing Then AddHandler m_FollowedTarget.TextChanged, AddressOf Target_TextChanged : AddHandler m_FollowedTarget.LostFocus, AddressOf Target_LostFocus
            End If
            m_GuideForm.Text = GuideTitle
            m_GuideForm.Font = Me.Font
            m_GuideForm.Size = GuideSize
            m_GuideForm.GuideView = m_GuideView
            RefreshGuide()
            ' Runs after Size is set because it reads the form's Width and Height to keep the form
            ' inside the screen's working area.
            m_GuideForm.SetGuidePosition()
            Dim anchor As Control = AnchorControl
            ' A guide that is already visible is only refreshed and moved, not shown again.
            If Not m_GuideForm.Visible Then
                ' Owned by the target's form, so it stays above that form.
                m_GuideForm.Show(If(anchor IsNot Nothing, anchor.FindForm(), Nothing))
                ' Mono activates a form it shows: the focus goes back to the field the user types in
                If anchor IsNot Nothing AndAlso m_GuideForm.ContainsFocus Then anchor.FindForm()?.Activate() : anchor.Focus()
            End If
            ' Syncs the list with text already in the field. For example, a field holding "12"
            ' selects the first row whose code starts with "12".
            FollowTarget()
        End Sub

        ''' <summary>入力欄(TargetControl)の文字に合う一覧の行か、利用者が一覧で選んだ行があるか</summary>
        Private m_RowTaken As Boolean
        ''' <summary>FollowTarget が一覧の現在行を置いた行</summary>
        Private m_PlacedRow As Integer
        ''' <summary>
        ''' The field whose TextChanged and LostFocus handlers are currently attached; DisplayGuide
        ''' compares it by reference with TargetControl.
        ''' </summary>
        Private m_FollowedTarget As Control

        Private Sub Target_TextChanged(sender As Object, e As EventArgs)
            FollowTarget()
        End Sub

        ''' <summary>
        ''' 入力欄を離れたら(ダイアログなど別の画面へ移ったときも)ガイドを隠します(ダイアログの間は Close が効きません)。
        ''' 入力欄の Leave が先に閉じていればそのまま、一覧をクリックしてガイドへ移ったときは隠しません
        ''' </summary>
        Private Sub Target_LostFocus(sender As Object, e As EventArgs)
            ' The check is posted with BeginInvoke so it runs after focus has moved. By then
            ' ContainsFocus is True if the click went into the guide. Hide, unlike Close, keeps
            ' the form and its handlers, and the next DisplayGuide shows it again because Visible
            ' is False.
            DirectCast(sender, Control).BeginInvoke(New MethodInvoker(Sub()
                                                                          If m_GuideForm IsNot Nothing AndAlso Not m_GuideForm.ContainsFocus AndAlso Not DirectCast(sender, Control).Focused Then m_GuideForm.Hide()
                                                                      End Sub))
        End Sub

        ''' <summary>
        ''' 入力欄の文字で前方一致する最初の行へ一覧の現在行を移します(isPrefixSearch)。
        ''' 合う行がない、入力欄が空、または前方一致しないガイドのときは、取る行はありません(打った文字のままです)
        ''' </summary>
        Private Sub FollowTarget()
            Dim sheet As JalnorexSheetEx = DgdGuide
            ' Returns when no list is open, or when there is neither a field nor a cell whose
            ' position has the expected type.
            If sheet Is Nothing OrElse (TargetControl Is Nothing AndAlso TargetCellText() Is Nothing) Then Return
            Dim text As String = If(TargetControl IsNot Nothing, TargetControl.Text, TargetCellText())
            ' Cleared first, so only a match below leaves a row taken.
            m_RowTaken = False
            ' The code column is range-checked, so an index outside the table skips matching
            ' instead of throwing.
            If isPrefixSearch AndAlso text <> "" AndAlso GuideView.Table IsNot Nothing AndAlso DataIndexTargetCode >= 0 AndAlso DataIndexTargetCode < GuideView.Table.Columns.Count Then
                ' 現在行が合えばそのまま(一覧で選んだ行のコードが入力欄に入ったとき)
                Dim current As Integer = sheet.ActivePosition.Row
                ' Ordinal and case-sensitive: "A1" matches "A10" but not "a10". Keeping a current
                ' row that already matches stops the list from jumping back to the first match
                ' when a later row's code was written into the field.
                If current >= 0 AndAlso current < GuideView.Count AndAlso Convert.ToString(GuideView(current)(DataIndexTargetCode)).StartsWith(text, StringComparison.Ordinal) Then
                    m_RowTaken = True
                    m_PlacedRow = current
                    Return
                End If
                ' Scans in view order, so any sort applies, and the first match wins. For example,
                ' codes 100, 120 and 121 with text "12" land on row 1.
                For r As Integer = 0 To GuideView.Count - 1
                    If Convert.ToString(GuideView(r)(DataIndexTargetCode)).StartsWith(text, StringComparison.Ordinal) Then
                        sheet.ActivePosition = New Position(sheet.ActivePosition.Column, r)
                        m_RowTaken = True
                        Exit For
                    End If
                Next
            End If
            ' Recorded even without a match, so DeleteGuide can tell whether the user moved away
            ' from the row FollowTarget left.
            m_PlacedRow = sheet.ActivePosition.Row
        End Sub

        ''' <summary>
        ''' 入力欄のない、シートのセルに付くガイドの、そのセルの文字(複数行シートは TargetMRowSheet の TargetMRowSheetPosition、
        ''' シートは TargetWorkSheet の TargetWorkSheetPosition)。セルに付かないガイドは Nothing
        ''' </summary>
        Private Function TargetCellText() As String
            ' A field-based guide gives Nothing, which callers read as "not a cell guide". A
            ' position object of the wrong type also gives Nothing.
            If TargetControl IsNot Nothing Then Return Nothing
            If TargetMRowSheet IsNot Nothing AndAlso TypeOf TargetMRowSheetPosition Is MPosition Then Return TargetMRowSheet(DirectCast(TargetMRowSheetPosition, MPosition)).Text
            If TargetWorkSheet IsNot Nothing AndAlso TypeOf TargetWorkSheetPosition Is Position Then Return TargetWorkSheet(DirectCast(TargetWorkSheetPosition, Position)).Text
            Return Nothing
        End Function

        ''' <summary>GuideView の内容で一覧を作り直します</summary>
        Public Sub RefreshGuide()
            ' Does nothing before the first DisplayGuide, or after the form has closed, because
            ' FormClosed clears the field.
            If m_GuideForm Is Nothing Then Return
            Dim sheet As JalnorexSheetEx = m_GuideForm.DgdGuide
            Dim view As DataView = GuideView
            ' Turning Redraw off avoids a repaint per cell, and Clear drops the previous captions
            ' and values before the sizes are reset.
            sheet.Redraw = False
            sheet.Clear()
            ' With ColumnFormats set, the sheet can show fewer columns than the table has. Without
            ' it, all table columns are shown, and a view with no table gives 0 columns.
            Dim cols As Integer = If(ColumnFormats Is Nothing, If(view.Table Is Nothing, 0, view.Table.Columns.Count), ColumnFormats.Length)
            sheet.MaxColumns = cols
            sheet.MaxRows = view.Count
            For c As Integer = 0 To cols - 1
                If ColumnFormats IsNot Nothing Then
                    sheet.Columns(c).Caption = ColumnFormats(c).Name
                    sheet.Columns(c).Width = ColumnFormats(c).ColumnWidth
                    sheet.Columns(c).Hidden = Not ColumnFormats(c).Visible
                End If
                For r As Integer = 0 To view.Count - 1
                    ' Copied by position: sheet cell (c, r) holds view row r, column c. Sheet row
                    ' numbers therefore equal DataView indexes, which FollowTarget,
                    ' SenderCellClick and DeleteGuide rely on. Formats beyond the table's width
                    ' leave empty columns.
                    If view.Table IsNot Nothing AndAlso c < view.Table.Columns.Count Then sheet(c, r).Value = view(r)(c)
                Next
            Next
            sheet.Redraw = True
        End Sub

        ''' <summary>選ばれた行(ガイドの現在行)を対象に設定してガイドを閉じます</summary>
        Public Sub SenderCellClick()
            Dim sheet As JalnorexSheetEx = DgdGuide
            If sheet Is Nothing Then Return
            ' The sheet row is used directly as a GuideView index, which holds because
            ' RefreshGuide fills rows in view order.
            Dim r As Integer = sheet.ActivePosition.Row
            If r >= 0 AndAlso r < GuideView.Count Then
                Dim row As DataRowView = GuideView(r)
                ' Each write is skipped when its control is unset or its column index falls
                ' outside the table.
                If TargetControl IsNot Nothing AndAlso DataIndexTargetCode >= 0 AndAlso DataIndexTargetCode < row.Row.Table.Columns.Count Then
                    TargetControl.Text = Convert.ToString(row(DataIndexTargetCode))
                End If
                If NarrowControl IsNot Nothing AndAlso DataIndexTargetName >= 0 AndAlso DataIndexTargetName < row.Row.Table.Columns.Count Then
                    NarrowControl.Text = Convert.ToString(row(DataIndexTargetName))
                End If
            End If
            ' Closes with selected True even when no row was current; the event then carries
            ' Nothing with isOKClose True.
            CloseGuide(True)
        End Sub

        ''' <summary>ガイドを閉じ、GuideClose を通知します(選ばれたときはその行だけを持つデータを渡します)</summary>
        Public Sub CloseGuide(ByVal selected As Boolean)
            Dim selectData As DataSet = Nothing
            ' Taken before Close, because DgdGuide returns Nothing once the form is gone.
            If selected Then selectData = SelectedRowData()
            If m_GuideForm IsNot Nothing Then
                m_GuideForm.Close()
                ' Also cleared here, since the FormClosed handler runs only when the form actually
                ' closes.
                m_GuideForm = Nothing
            End If
            ' Raised after the form is closed, so handlers can open another guide.
            RaiseEvent GuideClose(selectData, selected)
        End Sub

        ''' <summary>一覧の現在行だけを持つデータ(現在行がなければ Nothing)</summary>
        Private Function SelectedRowData() As DataSet
            Dim sheet As JalnorexSheetEx = DgdGuide
            If sheet Is Nothing Then Return Nothing
            Dim r As Integer = sheet.ActivePosition.Row
            If r < 0 OrElse r >= GuideView.Count Then Return Nothing
            ' Clone copies only the schema and ImportRow copies the row's values, so the result
            ' does not depend on the view or its table.
            Dim table As DataTable = GuideView.Table.Clone()
            table.ImportRow(GuideView(r).Row)
            Dim result As New DataSet()
            result.Tables.Add(table)
            Return result
        End Function

        ''' <summary>列見出しのクリックで並べ替えるか</summary>
        Public Property isHeaderSort As Boolean = True
        ''' <summary>入力で前方一致の絞り込みをするか</summary>
        Public Property isPrefixSearch As Boolean = True

        ''' <summary>
        ''' ガイドを閉じます。表示中で一覧に現在行があれば、その行だけを持つデータを返します(なければ Nothing)。
        ''' 入力欄に付くガイドと、コードが打たれたシートのセルに付く前方一致のガイドでは、その行が入力欄の文字に前方一致した行か、一覧で選ばれた行のときだけです。
        ''' </summary>
        Public Function DeleteGuide() As DataSet
            Dim result As DataSet = Nothing
            Dim sheet As JalnorexSheetEx = DgdGuide
            ' A hidden guide, for example one hidden on LostFocus, returns Nothing but is still
            ' closed below.
            If sheet IsNot Nothing AndAlso m_GuideForm.Visible Then
                ' シートのセルに打たれたコードは、閉じるときに一覧の行を合わせます(空のセルでは一覧の現在行のまま)
                Dim cellText As String = TargetCellText()
                If cellText <> "" Then FollowTarget()
                Dim r As Integer = sheet.ActivePosition.Row
                ' True when the current row may only reflect FollowTarget's automatic placement
                ' and not a choice.
                Dim follows As Boolean = TargetControl IsNot Nothing OrElse (cellText <> "" AndAlso isPrefixSearch)
                ' Examples: text "12" matching row 3 sets m_RowTaken, so row 3 is returned. Text
                ' "9" matching nothing leaves row 0 with m_PlacedRow 0 and m_RowTaken False, so
                ' the result is Nothing. If the user then moved to row 4, r differs from
                ' m_PlacedRow and row 4 is returned.
                If r >= 0 AndAlso r < GuideView.Count AndAlso (Not follows OrElse m_RowTaken OrElse r <> m_PlacedRow) Then
                    Dim table As DataTable = GuideView.Table.Clone()
                    table.ImportRow(GuideView(r).Row)
                    result = New DataSet()
                    result.Tables.Add(table)
                End If
            End If
            ' Closed in every case, without raising GuideClose; the caller gets the row through
            ' the return value.
            If m_GuideForm IsNot Nothing Then
                m_GuideForm.Close()
                m_GuideForm = Nothing
            End If
            Return result
        End Function

        ''' <summary>ガイドの一覧を 1 ページ送ります(True で下へ、False で上へ)</summary>
        Public Sub PageScroll(ByVal isDown As Boolean)
            Dim sheet As JalnorexSheetEx = DgdGuide
            If sheet Is Nothing OrElse sheet.MaxRows = 0 Then Return
            ' Row height is estimated from the font (height + 4), not read from the sheet. Max(1,
            ' …) keeps the divisor above zero.
            Dim rowHeight As Integer = Math.Max(1, sheet.Font.Height + 4)
            ' Leaves one row of overlap. For example, a 400-pixel client area with a 12-pixel font
            ' gives 16-pixel rows and 25 - 1 = 24 rows per page, never fewer than 1.
            Dim page As Integer = Math.Max(1, sheet.ClientSize.Height \ rowHeight - 1)
            Dim r As Integer = sheet.ActivePosition.Row + If(isDown, page, -page)
            ' Clamped to the first and last rows, so paging past either end stops there.
            r = Math.Max(0, Math.Min(sheet.MaxRows - 1, r))
            sheet.ActivePosition = New Position(sheet.ActivePosition.Column, r)
            ' Paging counts as a user choice, so DeleteGuide returns this row.
            m_RowTaken = True
        End Sub

        ''' <summary>行の絞り込み(RowFilter)に使う文字列の ' を重ねます(Like 用ならワイルドカードも囲みます)</summary>
        Protected Shared Function EscapeQ(ByVal value As String, ByVal forLike As Boolean) As String
            ' Shared and Protected so derived guides can build RowFilter text for GuideView.
            Return Jalnorex.Ixvorio.Framework.Library.Strings.EscapeQ(value, forLike)
        End Function

        Private Sub Guide_KeyDown(sender As Object, e As KeyEventArgs)
            If e.KeyCode = Keys.Escape Then
                ' Handled stops the sheet from also acting on the key after the guide has closed.
                e.Handled = True
                CloseGuide(False)
            ElseIf e.KeyCode = Keys.Enter Then
                e.Handled = True
                SenderCellClick()
            End If
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            ' The form is disposed only on Dispose(), not on finalization; the field is cleared
            ' either way so DgdGuide returns Nothing afterwards.
            If disposing AndAlso m_GuideForm IsNot Nothing Then m_GuideForm.Dispose()
            m_GuideForm = Nothing
            MyBase.Dispose(disposing)
        End Sub

    End Class

    ''' <summary>
    ''' ガイドの一覧を表示するフォーム
    ''' </summary>
    Public Class JalnorexGuideForm2
        Inherits System.Windows.Forms.Form

        Public WithEvents DgdGuide As JalnorexSheetEx
        ''' <summary>絞り込みの入力(既定では表示しません)</summary>
        Public WithEvents cmbNarrow As JalnorexComboEditor
        ''' <summary>ガイドへの追加ボタン(既定では表示しません)</summary>
        Public WithEvents btnAddGuide As JalnorexButton
        ''' <summary>一覧を載せる台紙(タブで切り替える派生画面が使います)</summary>
        Public WithEvents dgdBook As JalnorexPanel
        Public WithEvents btnOK As JalnorexButton
        Public WithEvents btnCancel As JalnorexButton
        ''' <summary>絞り込みの解除</summary>
        Public WithEvents lblReset As JalnorexLabel
        ''' <summary>ガイドの説明</summary>
        Public WithEvents guideTipLabel As JalnorexLabel

        ''' <summary>ガイドの表示データが変わった(絞り込み・並べ替え)</summary>
        Public Event GuideViewChanged As EventHandler

        ''' <summary>この画面を表示しているガイド</summary>
        Public Property Guide As JalnorexGuide2

        Private m_GuideView As DataView

        ''' <summary>一覧に表示しているデータ(絞り込み・並べ替えは一覧に反映されます)</summary>
        Public Property GuideView As DataView
            Get
                Return m_GuideView
            End Get
            Set(value As DataView)
                ' The previous view is unhooked so only the current one raises GuideViewChanged
                ' and rebuilds the list.
                If m_GuideView IsNot Nothing Then RemoveHandler m_GuideView.ListChanged, AddressOf GuideView_ListChanged
                m_GuideView = value
                If m_GuideView IsNot Nothing Then AddHandler m_GuideView.ListChanged, AddressOf GuideView_ListChanged
            End Set
        End Property

        Private Sub GuideView_ListChanged(sender As Object, e As ListChangedEventArgs)
            ' Only Reset is forwarded. Changing a DataView's RowFilter or Sort raises Reset, so
            ' filtering and sorting rebuild the sheet, while single-row changes do not.
            If e.ListChangedType = ListChangedType.Reset Then RaiseEvent GuideViewChanged(Me, EventArgs.Empty)
        End Sub

        Public Sub New()
            MyBase.New()
            ' A tool window outside the taskbar, so it acts as a popup of its owner form.
            Me.FormBorderStyle = FormBorderStyle.SizableToolWindow
            Me.ShowInTaskbar = False
            ' Lets the form see keys before its child controls do.
            Me.KeyPreview = True
            DgdGuide = New JalnorexSheetEx() With {.Name = "DgdGuide", .Dock = DockStyle.Fill, .EditType = EditType.NonEditable}
            ' Enter stays on the current cell, so Guide_KeyDown takes that row instead of the one
            ' below.
            DgdGuide.Controller.IsFocusMoveOnEnter = False
            cmbNarrow = New JalnorexComboEditor() With {.Name = "cmbNarrow", .Visible = False}
            btnAddGuide = New JalnorexButton() With {.Name = "btnAddGuide", .Visible = False}
            dgdBook = New JalnorexPanel() With {.Name = "dgdBook", .Visible = False}
            btnOK = New JalnorexButton() With {.Name = "btnOK", .Text = "ＯＫ", .Visible = False}
            btnCancel = New JalnorexButton() With {.Name = "btnCancel", .Text = "キャンセル", .Visible = False}
            lblReset = New JalnorexLabel() With {.Name = "lblReset", .Visible = False}
            guideTipLabel = New JalnorexLabel() With {.Name = "guideTipLabel", .Visible = False}
            Me.Controls.Add(DgdGuide)
            ' The extra controls start hidden; only derived forms show and lay them out.
            Me.Controls.AddRange(New Control() {cmbNarrow, btnAddGuide, dgdBook, btnOK, btnCancel, lblReset, guideTipLabel})
        End Sub

        ''' <summary>
        ''' ガイドは開いてもフォーカスを取りません: 利用者は入力欄・セルに打ち続け、画面がその Enter でガイドの行を取ります
        ''' (一覧をクリックしたときはガイドに移ります)。
        ''' </summary>
        Protected Overrides ReadOnly Property ShowWithoutActivation As Boolean
            Get
                Return True
            End Get
        End Property

        ''' <summary>
        ''' 台紙を置いた派生画面(勘定科目ガイドの種別ボタンの下)では一覧を台紙に載せて表示します
        ''' (画面全体に広げるとボタンが見出しと先頭行を隠します)。
        ''' </summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            ' A derived form that moved dgdBook off the origin has a layout for it. The sheet is
            ' moved into it before the base OnLoad raises Load.
            If dgdBook.Location <> Point.Empty Then
                dgdBook.Controls.Add(DgdGuide)
                dgdBook.Visible = True
            End If
            MyBase.OnLoad(e)
        End Sub

        ''' <summary>ガイドの対象(入力欄・シート)の下に画面を置きます</summary>
        Public Sub SetGuidePosition()
            If Guide Is Nothing Then Return
            Dim anchor As Control = Guide.AnchorControl
            ' RectangleToScreen needs the anchor's window handle, so the form keeps its current
            ' location until the handle exists.
            If anchor Is Nothing OrElse Not anchor.IsHandleCreated Then Return
            ' a guide on a sheet's cell (TargetWorkSheet) stands by that cell
            Dim box As Rectangle = anchor.RectangleToScreen(New Rectangle(Point.Empty, anchor.Size))
            If anchor Is Guide.TargetWorkSheet AndAlso TypeOf Guide.TargetWorkSheetPosition Is Position Then
                Dim cell As Rectangle = Guide.TargetWorkSheet.PositionToRectangle(DirectCast(Guide.TargetWorkSheetPosition, Position))
                ' When PositionToRectangle gives an empty rectangle, the whole sheet is used as
                ' the box.
                If Not cell.IsEmpty Then box = anchor.RectangleToScreen(cell)
            End If
            ' Default: the guide's top-left at the target's bottom-left.
            Dim p As Point = New Point(box.Left, box.Bottom)
            Dim area As Rectangle = Screen.FromControl(anchor).WorkingArea
            ' TopLeft: the guide's bottom-left at the target's top-left (it opens above the target where there is room, else below it)
            If Guide.GuidePosition = JalnorexGuide2.GuidePos.TopLeft AndAlso box.Top - Me.Height >= area.Top Then p.Y = box.Top - Me.Height
            ' If the guide would run past the bottom, it opens above the target, but never above
            ' the work area's top. For example, with a bottom of 1040, a box bottom of 900 and a
            ' height of 400, 1300 > 1040, so Y becomes box.Top - 400, limited to area.Top.
            If p.Y + Me.Height > area.Bottom Then p.Y = Math.Max(area.Top, box.Top - Me.Height)
            ' BottomRight: the guide's left at the target's right edge (it opens beside the target, not over it)
            If Guide.GuidePosition = JalnorexGuide2.GuidePos.BottomRight Then p.X += box.Width
            ' Shifted left to fit the right edge, but never left of the work area's left edge.
            If p.X + Me.Width > area.Right Then p.X = Math.Max(area.Left, area.Right - Me.Width)
            ' Manual start position makes Location count when the form is first shown.
            Me.StartPosition = FormStartPosition.Manual
            Me.Location = p
        End Sub

    End Class

    ''' <summary>
    ''' メニュー項目の表示データ(項目・フォント・アイコン)
    ''' </summary>
    Public Class JalnorexMainMenuData
        Public Sub New(ByVal item As MenuItem, ByVal font As Font)
            Me.New(item, font, Nothing)
        End Sub
        ''' <summary>
        ''' The two-argument constructor passes Nothing for the icon; HelpContextID is never set by
        ''' either constructor.
        ''' </summary>
        Public Sub New(ByVal item As MenuItem, ByVal font As Font, ByVal icon As Object)
            Me.MenuItem = item : Me.Font = font : Me.Icon = icon
        End Sub
        Public Property MenuItem As MenuItem
        Public Property Font As Font
        Public Property Icon As Object
        Public Property HelpContextID As String
    End Class

    ''' <summary>
    ''' 画面のメインメニュー
    ''' </summary>
    Public Class JalnorexMainMenu
        Inherits System.Windows.Forms.MainMenu

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub

        ''' <summary>メニュー項目の表示データ</summary>
        Public Property MenuDatas As JalnorexMainMenuData()

        ''' <summary>メニュー項目の表示データ(文字・アイコン・ヘルプ)を設定します</summary>
        Protected Sub DesingSetting(ByVal datas As JalnorexMainMenuData())
            ' Only stores the array; nothing here applies it to the menu items.
            Me.MenuDatas = datas
        End Sub

    End Class

    ''' <summary>
    ''' チェックボックス付きの一覧(項目は GrapeCity.Win.Input.ListItem または文字列、DataSource の各行を DisplayMember で表示)
    ''' </summary>
    Public Class JalnorexList
        Inherits GrapeCity.Win.Input.List

        ''' <summary>
        ''' Adds nothing to the base list.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

    End Class

    ''' <summary>
    ''' 複数行の文字入力欄(MaxRow 行まで)
    ''' </summary>
    Public Class JalnorexMultiLineTextBox
        Inherits JalnorexTextEditor

        ''' <summary>読み取り専用時の色</summary>
        Public Class HoldColors
            ''' <summary>
            ''' Defaults are the system control background and window text colors.
            ''' </summary>
            Public Property HoldBackColor As Color = SystemColors.Control
            Public Property HoldForeColor As Color = SystemColors.WindowText
        End Class

        Public Sub New()
            MyBase.New()
            ' AcceptsReturn lets Enter add a line instead of activating the form's accept button;
            ' OnKeyPress then limits the count.
            Me.Multiline = True
            Me.AcceptsReturn = True
            Me.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        End Sub

        Public Property MaxRow As Integer
        Public Property IsScaleChanging As Boolean
        Public ReadOnly Property HoldColor As New HoldColors()

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            ' Lines counts hard line breaks, not wrapped text. With MaxRow 3 and two lines, Enter
            ' is allowed and gives three, and the next Enter is swallowed. A MaxRow of 0 or less
            ' means no limit.
            If e.KeyChar = ControlChars.Cr AndAlso MaxRow > 0 AndAlso Me.Lines.Length >= MaxRow Then
                e.Handled = True
                Return
            End If
            MyBase.OnKeyPress(e)
        End Sub

    End Class

    ''' <summary>
    ''' 計算結果を表示する文字欄(IsOverWrite で手入力の上書きを許可)
    ''' </summary>
    Public Class JalnorexResultTextEditor
        Inherits JalnorexTextEditor

        ''' <summary>上書き(IsOverWrite)が切り替わったときに発生します</summary>
        Public Event OverWriteCheckedChanged()

        Private m_IsOverWrite As Boolean

        ''' <summary>計算結果を手入力で上書きしているか</summary>
        Public Property IsOverWrite As Boolean
            Get
                Return m_IsOverWrite
            End Get
            Set(value As Boolean)
                ' ReadOnly follows the flag on every set, but the event fires only on a real
                ' change, so setting False at start makes the field read-only without raising it.
                Dim changed As Boolean = (m_IsOverWrite <> value)
                m_IsOverWrite = value
                Me.ReadOnly = Not value
                If changed Then RaiseEvent OverWriteCheckedChanged()
            End Set
        End Property

    End Class

    ''' <summary>
    ''' 計算結果を表示する数値欄(IsOverWrite で手入力の上書きを許可)
    ''' </summary>
    Public Class JalnorexResultNumericEditor
        Inherits JalnorexNumericEditor

        ''' <summary>上書き(IsOverWrite)が切り替わったときに発生します</summary>
        Public Event OverWriteCheckedChanged()

        Private m_IsOverWrite As Boolean

        Public Property IsOverWrite As Boolean
            Get
                Return m_IsOverWrite
            End Get
            Set(value As Boolean)
                Dim changed As Boolean = (m_IsOverWrite <> value)
                m_IsOverWrite = value
                ' Same rule as the text editor: ReadOnly always follows the flag, and the event
                ' fires only when the value changes.
                Me.ReadOnly = Not value
                If changed Then RaiseEvent OverWriteCheckedChanged()
            End Set
        End Property

    End Class

End Namespace
