' Stand-in written for this project: the engine that runs a section report (no vendor code).
' ReportStart, DataInitialize, then for each record FetchData (EOF ends the data), group breaks by
' each GroupHeader's DataField, and each section's Format / BeforePrint / AfterPrint; page
' headers and footers on every page, PageStart / PageEnd, sub-reports run in place, ReportEnd.
' A sub-report in a detail of ColumnCount columns lays its sections down the first column, then on
' down the next (DownAcross), and below the last column a new row of columns on the next page; a group
' kept together (GroupKeepTogether) that reaches a column's foot goes on whole at the next column's top.
' A section's NewColumn starts the next column of the report's detail (a new page after its last column, or where
' it has one); a sub-report in such a detail begins in the column the report is in. Controls below a sub-report
' that grew move down by what it grew.
' Text boxes bound by DataField take the current record's field; a group's end is found by reading ahead, so the
' footers of groups that end before the last record see the next record in their events, and their bound boxes
' the ended group's last record. The pages it builds are lists of the controls' final texts and positions (inches).
Imports System.Data
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Namespace GrapeCity.ActiveReports

    Friend Class ReportRunner

        Private ReadOnly m_Report As SectionReport
        ''' <summary>True when the report runs inside a SubReport control: one endless band, no page sections.</summary>
        Private ReadOnly m_Band As Boolean

        Private m_PageHeader As PageHeader
        Private m_PageFooter As PageFooter
        Private m_ReportHeader As ReportHeader
        Private m_ReportFooter As ReportFooter
        Private m_Detail As Detail
        Private ReadOnly m_GroupHeaders As New List(Of GroupHeader)()
        Private ReadOnly m_GroupFooters As New List(Of GroupFooter)()   ' paired with m_GroupHeaders by index (Nothing where none)

        Private m_PageWidth As Single
        Private m_PageHeight As Single
        Private m_Margins As Margins

        Private m_Page As Page
        Private m_Y As Single
        Private m_BodyBottom As Single
        Private m_PageHasBody As Boolean
        Private m_PendingNewPage As Boolean
        Private m_PendingNewColumn As Boolean
        ''' <summary>Where the body of the current page starts (below its page header and repeated group headers).</summary>
        Private m_BodyTop As Single

        ' A band laid in the columns of its parent's detail: the column it is in, the top of the current row of
        ' columns, each column's width with its spacing, and the height of a column on the parent's later pages.
        Private m_ColumnCount As Integer = 1
        Private m_Column As Integer
        Private m_ColumnTop As Single
        Private m_ColumnPitch As Single
        Private m_NextColumnHeight As Single
        Private m_ColumnsBottom As Single
        ' A band: the parent's column it begins in (its first row of columns starts there). The report: the column
        ' a sub-report laid in its detail's columns ended in (-1: none).
        Private m_FirstColumn As Integer
        Private m_BandEndColumn As Integer = -1
        ' A group kept together (GroupKeepTogether) in columns: its first item on the band and where it began.
        Private m_KeepFrom As Integer = -1
        Private m_KeepTop As Single
        Private m_KeepStyle As GroupKeepTogether
        ''' <summary>For a band: the room below its top on the parent's page, and on the parent's later pages.</summary>
        Private m_RoomFirst As Single = Single.MaxValue
        Private m_RoomNext As Single = Single.MaxValue

        Private m_GroupStartPage As Integer()
        Private m_OpenHeaderItems As List(Of PageItem)()
        Private m_OpeningGroup As Integer = -1
        ''' <summary>While groups end before the last record: the ended group's last record, which bound boxes take.</summary>
        Private m_EndedValues As Object()

        Friend Sub New(ByVal report As SectionReport)
            Me.New(report, False)
        End Sub

        Private Sub New(ByVal report As SectionReport, ByVal band As Boolean)
            m_Report = report
            m_Band = band
            For Each s As SectionReportModel.Section In report.Sections
                If TypeOf s Is PageHeader Then
                    m_PageHeader = DirectCast(s, PageHeader)
                ElseIf TypeOf s Is PageFooter Then
                    m_PageFooter = DirectCast(s, PageFooter)
                ElseIf TypeOf s Is ReportHeader Then
                    m_ReportHeader = DirectCast(s, ReportHeader)
                ElseIf TypeOf s Is ReportFooter Then
                    m_ReportFooter = DirectCast(s, ReportFooter)
                ElseIf TypeOf s Is Detail Then
                    m_Detail = DirectCast(s, Detail)
                ElseIf TypeOf s Is GroupHeader Then
                    m_GroupHeaders.Add(DirectCast(s, GroupHeader))
                End If
            Next
            ' Footers stand after the detail, innermost first: pair them with the headers in reverse.
            Dim footers As New List(Of GroupFooter)()
            For Each s As SectionReportModel.Section In report.Sections
                If TypeOf s Is GroupFooter Then footers.Add(DirectCast(s, GroupFooter))
            Next
            footers.Reverse()
            For i As Integer = 0 To m_GroupHeaders.Count - 1
                m_GroupFooters.Add(If(i < footers.Count, footers(i), Nothing))
            Next
            ReDim m_GroupStartPage(m_GroupHeaders.Count - 1)
            ReDim m_OpenHeaderItems(m_GroupHeaders.Count - 1)
        End Sub

#Region "Run"

        ''' <summary>Runs a top-level report into its Document.Pages.</summary>
        Friend Sub RunPages()
            Dim ps As PageSettings = m_Report.PageSettings
            m_PageWidth = ps.PaperWidth
            m_PageHeight = ps.PaperHeight
            If ps.Orientation = PageOrientation.Landscape AndAlso m_PageWidth < m_PageHeight Then
                m_PageWidth = ps.PaperHeight
                m_PageHeight = ps.PaperWidth
            End If
            m_Margins = ps.Margins
            If m_Detail IsNot Nothing AndAlso m_Detail.ColumnCount > 1 Then
                m_ColumnCount = m_Detail.ColumnCount
                m_ColumnPitch = (m_Report.PrintWidth + m_Detail.ColumnSpacing) / m_ColumnCount
            End If
            m_Report.PageNumber = 0
            ' The first groups start on page 1, whose page header is laid out before they open.
            For k As Integer = 0 To m_GroupStartPage.Length - 1
                m_GroupStartPage(k) = 1
            Next
            RunCore()
        End Sub

        ''' <summary>
        ''' Runs a report inside a SubReport control of another report; returns its items (relative) and height.
        ''' roomFirst / roomNext: the room below the band's top on the parent's page and on its later pages; columns: the
        ''' parent's detail when the control stands in it (its ColumnCount columns of the parent's print width); column: the
        ''' parent's column the band begins in, and on return the one it ended in.
        ''' </summary>
        Friend Shared Function RunBand(ByVal subReport As SectionReport, ByVal parent As SectionReport, ByRef height As Single, ByVal roomFirst As Single, ByVal roomNext As Single, ByVal columns As Detail, ByRef column As Integer) As List(Of PageItem)
            subReport.ParentReport = parent
            subReport.PageNumber = parent.PageNumber
            subReport.Document.Pages.Clear()
            Dim r As New ReportRunner(subReport, True)
            r.m_Margins = New Margins(0, 0, 0, 0)
            r.m_PageWidth = subReport.PrintWidth
            r.m_PageHeight = Single.MaxValue
            r.m_RoomFirst = roomFirst
            r.m_RoomNext = roomNext
            If columns IsNot Nothing AndAlso columns.ColumnCount > 1 Then
                r.m_ColumnCount = columns.ColumnCount
                r.m_ColumnPitch = (parent.PrintWidth + columns.ColumnSpacing) / columns.ColumnCount
                r.m_NextColumnHeight = roomNext
                r.m_Column = column
                r.m_FirstColumn = column
            End If
            r.RunCore()
            If r.m_ColumnCount > 1 Then column = r.m_Column
            height = If(r.m_ColumnCount > 1, Math.Max(r.m_ColumnsBottom, r.m_Y), r.m_Y)
            Return r.m_Page.Items
        End Function

        Private Sub RunCore()
            Dim rpt As SectionReport = m_Report
            rpt.OnReportStart()
            If rpt.IsCancelled Then Return
            rpt.OnDataInitialize()
            If rpt.IsCancelled Then Return

            Dim rows As List(Of Object) = OpenData(rpt.DataSource, rpt.DataMember)
            ' A bound table's columns are fields even when it holds no record (FetchData reads them at the end).
            If TypeOf rpt.DataSource Is DataTable Then
                For Each c As DataColumn In DirectCast(rpt.DataSource, DataTable).Columns
                    rpt.Fields.Add(c.ColumnName)
                Next
            End If
            Dim recordIndex As Integer = 0
            Dim prevValues As Object() = Nothing
            Dim prevKeys As Object() = Nothing

            Dim eof As Boolean = Fetch(rows, recordIndex)
            StartPage()
            If m_ReportHeader IsNot Nothing Then PrintSection(m_ReportHeader)

            While Not eof
                recordIndex += 1
                Dim keys As Object() = GroupKeys()
                Dim values As Object() = SnapshotFields()
                Dim firstChanged As Integer = -1
                If prevKeys Is Nothing Then
                    firstChanged = 0
                Else
                    For k As Integer = 0 To keys.Length - 1
                        If Not Object.Equals(keys(k), prevKeys(k)) Then
                            firstChanged = k
                            Exit For
                        End If
                    Next
                    If firstChanged >= 0 Then
                        ' The engine reads ahead to find a group's end: the footers' events see the next record,
                        ' their bound boxes the ended group's last one.
                        m_EndedValues = prevValues
                        CloseGroups(firstChanged)
                        m_EndedValues = Nothing
                    End If
                End If
                If firstChanged >= 0 Then OpenGroups(firstChanged)
                If m_Detail IsNot Nothing Then PrintSection(m_Detail)
                If m_KeepStyle = GroupKeepTogether.FirstDetail Then m_KeepFrom = -1
                prevKeys = keys
                prevValues = values
                eof = Fetch(rows, recordIndex)
                If rpt.IsCancelled Then
                    rpt.Document.Pages.Clear()
                    Return
                End If
            End While

            If prevKeys IsNot Nothing Then
                RestoreFields(prevValues)
                CloseGroups(0)
            End If
            If m_ReportFooter IsNot Nothing Then PrintSection(m_ReportFooter)
            EndPage()
            rpt.OnReportEnd()
        End Sub

        ''' <summary>Loads record recordIndex (if any) into Fields and raises FetchData; returns EOF.</summary>
        Private Function Fetch(ByVal rows As List(Of Object), ByVal recordIndex As Integer) As Boolean
            Dim e As New SectionReport.FetchEventArgs()
            If rows IsNot Nothing Then
                If recordIndex < rows.Count Then
                    LoadFields(rows(recordIndex))
                    e.EOF = False
                Else
                    For Each f As Field In m_Report.Fields
                        f.Value = Nothing
                    Next
                    e.EOF = True
                End If
                m_Report.OnFetchData(e)
            ElseIf m_Report.HasFetchDataHandler Then
                e.EOF = True
                m_Report.OnFetchData(e)
            Else
                ' Unbound and no FetchData: the detail prints once.
                e.EOF = (recordIndex > 0)
            End If
            Return e.EOF
        End Function

        Private Sub OpenGroups(ByVal fromLevel As Integer)
            For k As Integer = fromLevel To m_GroupHeaders.Count - 1
                m_OpenHeaderItems(k) = Nothing
            Next
            For k As Integer = fromLevel To m_GroupHeaders.Count - 1
                Dim gh As GroupHeader = m_GroupHeaders(k)
                m_GroupStartPage(k) = m_Report.PageNumber
                m_OpeningGroup = k
                If m_ColumnCount > 1 AndAlso gh.GroupKeepTogether <> GroupKeepTogether.None AndAlso m_KeepFrom < 0 Then
                    m_KeepFrom = m_Page.Items.Count
                    m_KeepTop = m_Y
                    m_KeepStyle = gh.GroupKeepTogether
                End If
                Dim placed As List(Of PageItem) = Nothing
                Dim h As Single
                PrintSection(gh, placed, h)
                m_OpeningGroup = -1
                If placed IsNot Nothing AndAlso gh.RepeatStyle <> RepeatStyle.None Then
                    m_OpenHeaderItems(k) = placed
                End If
            Next
        End Sub

        Private Sub CloseGroups(ByVal downToLevel As Integer)
            For k As Integer = m_GroupHeaders.Count - 1 To downToLevel Step -1
                m_OpenHeaderItems(k) = Nothing
                If m_GroupFooters(k) IsNot Nothing Then PrintSection(m_GroupFooters(k))
            Next
            m_KeepFrom = -1
        End Sub

        Private Function GroupKeys() As Object()
            Dim keys(m_GroupHeaders.Count - 1) As Object
            For k As Integer = 0 To m_GroupHeaders.Count - 1
                Dim df As String = m_GroupHeaders(k).DataField
                If Not String.IsNullOrEmpty(df) AndAlso m_Report.Fields.Contains(df) Then
                    keys(k) = m_Report.Fields(df).Value
                End If
            Next
            Return keys
        End Function

#End Region

#Region "Data"

        Private Shared Function OpenData(ByVal source As Object, ByVal member As String) As List(Of Object)
            If source Is Nothing Then Return Nothing
            Dim rows As New List(Of Object)()
            If TypeOf source Is DataSet Then
                Dim ds As DataSet = DirectCast(source, DataSet)
                If ds.Tables.Count = 0 Then Return rows
                source = If(Not String.IsNullOrEmpty(member) AndAlso ds.Tables.Contains(member), ds.Tables(member), ds.Tables(0))
            End If
            If TypeOf source Is DataTable Then
                For Each r As DataRow In DirectCast(source, DataTable).Rows
                    If r.RowState <> DataRowState.Deleted AndAlso r.RowState <> DataRowState.Detached Then rows.Add(r)
                Next
            ElseIf TypeOf source Is IEnumerable Then
                For Each o As Object In DirectCast(source, IEnumerable)
                    If TypeOf o Is DataRow AndAlso DirectCast(o, DataRow).RowState = DataRowState.Deleted Then Continue For
                    rows.Add(o)
                Next
            Else
                rows.Add(source)
            End If
            Return rows
        End Function

        Private Sub LoadFields(ByVal row As Object)
            Dim fields As FieldCollection = m_Report.Fields
            If TypeOf row Is DataRowView Then row = DirectCast(row, DataRowView).Row
            If TypeOf row Is DataRow Then
                Dim dr As DataRow = DirectCast(row, DataRow)
                For Each c As DataColumn In dr.Table.Columns
                    fields.Add(c.ColumnName).Value = dr(c)
                Next
            ElseIf TypeOf row Is IDataRecord Then
                Dim rec As IDataRecord = DirectCast(row, IDataRecord)
                For i As Integer = 0 To rec.FieldCount - 1
                    fields.Add(rec.GetName(i)).Value = rec.GetValue(i)
                Next
            ElseIf row IsNot Nothing Then
                For Each p As System.Reflection.PropertyInfo In row.GetType().GetProperties()
                    If p.CanRead AndAlso p.GetIndexParameters().Length = 0 Then
                        fields.Add(p.Name).Value = p.GetValue(row, Nothing)
                    End If
                Next
            End If
        End Sub

        Private Function SnapshotFields() As Object()
            Dim fields As FieldCollection = m_Report.Fields
            Dim values(fields.Count - 1) As Object
            For i As Integer = 0 To fields.Count - 1
                values(i) = fields(i).Value
            Next
            Return values
        End Function

        Private Sub RestoreFields(ByVal values As Object())
            If values Is Nothing Then Return
            Dim fields As FieldCollection = m_Report.Fields
            For i As Integer = 0 To Math.Min(values.Length, fields.Count) - 1
                fields(i).Value = values(i)
            Next
        End Sub

#End Region

#Region "Pages"

        Private Sub StartPage()
            m_Page = New Page()
            m_Page.Width = m_PageWidth
            m_Page.Height = m_PageHeight
            m_Page.Margins = New Margins(m_Margins.Left, m_Margins.Top, m_Margins.Right, m_Margins.Bottom)
            m_Y = m_Margins.Top
            m_PageHasBody = False
            m_PendingNewPage = False
            If m_Band Then
                m_BodyBottom = If(m_ColumnCount > 1, m_RoomFirst, Single.MaxValue)
                Return
            End If
            m_Report.PageNumber += 1
            m_Report.Document.Pages.Add(m_Page)
            If m_OpeningGroup >= 0 Then
                For k As Integer = m_OpeningGroup To m_GroupHeaders.Count - 1
                    m_GroupStartPage(k) = m_Report.PageNumber
                Next
            End If
            m_Report.OnPageStart()
            m_BodyBottom = m_PageHeight - m_Margins.Bottom
            If m_PageFooter IsNot Nothing AndAlso m_PageFooter.Visible Then m_BodyBottom -= m_PageFooter.Height
            If m_PageHeader IsNot Nothing Then
                Dim h As Single
                Dim items As List(Of PageItem) = FormatAndLayout(m_PageHeader, h)
                If items IsNot Nothing Then
                    AddItems(items, m_Y)
                    m_Y += h
                    m_PageHeader.OnAfterPrint()
                End If
            End If
            ' Group headers that repeat on every page of their group are formatted again, marked IsRepeating.
            For k As Integer = 0 To m_GroupHeaders.Count - 1
                If m_OpenHeaderItems(k) IsNot Nothing Then
                    Dim gh As GroupHeader = m_GroupHeaders(k)
                    gh.IsRepeating = True
                    Dim h As Single
                    Dim items As List(Of PageItem) = FormatAndLayout(gh, h)
                    If items IsNot Nothing Then
                        AddItems(items, m_Y)
                        If Not gh.UnderlayNext Then m_Y += h
                        gh.OnAfterPrint()
                    End If
                    gh.IsRepeating = False
                End If
            Next
            m_BodyTop = m_Y
        End Sub

        Private Sub EndPage()
            If m_Band Then Return
            m_Column = 0
            If m_PageFooter IsNot Nothing Then
                Dim h As Single
                Dim items As List(Of PageItem) = FormatAndLayout(m_PageFooter, h)
                If items IsNot Nothing Then
                    AddItems(items, m_PageHeight - m_Margins.Bottom - m_PageFooter.Height)
                    m_PageFooter.OnAfterPrint()
                End If
            End If
            m_Report.OnPageEnd()
        End Sub

        Private Sub NewPage()
            If m_Band Then
                NextColumn()
                Return
            End If
            EndPage()
            StartPage()
        End Sub

        ''' <summary>A band laid in columns goes on at the top of its next column; after the last, a new row of columns below.</summary>
        Private Sub NextColumn()
            m_ColumnsBottom = Math.Max(m_ColumnsBottom, m_Y)
            m_Column += 1
            If m_Column = m_ColumnCount Then
                m_Column = 0
                m_FirstColumn = 0
                m_ColumnTop = m_BodyBottom
                m_BodyBottom = m_ColumnTop + m_NextColumnHeight
            End If
            m_Y = m_ColumnTop
            m_PageHasBody = False
        End Sub

        ''' <summary>The report's next column, after its last a new page.</summary>
        Private Sub NewColumn()
            If m_Column + 1 >= m_ColumnCount Then
                NewPage()
                Return
            End If
            m_Column += 1
            m_Y = m_BodyTop
            m_PageHasBody = False
        End Sub

        ''' <summary>The left of the current column (a band's first row of columns begins at its parent's column).</summary>
        Private Function ColumnLeft() As Single
            Return (m_Column - m_FirstColumn) * m_ColumnPitch
        End Function

        Private Sub AddItems(ByVal items As List(Of PageItem), ByVal top As Single)
            For Each it As PageItem In items
                m_Page.Items.Add(it.Shifted(m_Margins.Left + ColumnLeft(), top))
            Next
        End Sub

        ''' <summary>The group kept together goes on to the top of the next column with what of it the column holds.</summary>
        Private Sub MoveKeptToNextColumn()
            Dim kept As List(Of PageItem) = m_Page.Items.GetRange(m_KeepFrom, m_Page.Items.Count - m_KeepFrom)
            m_Page.Items.RemoveRange(m_KeepFrom, kept.Count)
            Dim used As Single = m_Y - m_KeepTop
            Dim fromLeft As Single = ColumnLeft()
            m_Y = m_KeepTop
            NextColumn()
            For Each it As PageItem In kept
                m_Page.Items.Add(it.Shifted(ColumnLeft() - fromLeft, m_ColumnTop - m_KeepTop))
            Next
            m_KeepTop = m_ColumnTop
            m_Y = m_ColumnTop + used
            m_PageHasBody = True
        End Sub

        ''' <summary>The room a fresh page (or column) gives a section.</summary>
        Private Function FreshRoom() As Single
            If m_Band Then Return If(m_ColumnCount > 1, m_NextColumnHeight, Single.MaxValue)
            Return m_BodyBottom - m_BodyTop
        End Function

        Private Sub PrintSection(ByVal sec As SectionReportModel.Section)
            Dim placed As List(Of PageItem) = Nothing
            Dim h As Single
            PrintSection(sec, placed, h)
        End Sub

        ''' <summary>Formats, lays out and places one section on the pages; placed gets its items (Nothing if hidden).</summary>
        Private Sub PrintSection(ByVal sec As SectionReportModel.Section, ByRef placed As List(Of PageItem), ByRef height As Single)
            placed = Nothing
            If Not m_Band Then
                If m_PendingNewPage AndAlso m_PageHasBody Then NewPage()
                m_PendingNewPage = False
                If m_PendingNewColumn AndAlso m_PageHasBody Then NewColumn()
                m_PendingNewColumn = False
            End If
            m_BandEndColumn = -1
            ' The section formats first: its Format may set its NewPage, and the page it starts is headed after it.
            Dim items As List(Of PageItem) = FormatAndLayout(sec, height)
            If Not m_Band AndAlso (sec.NewPage = SectionReportModel.NewPage.Before OrElse sec.NewPage = SectionReportModel.NewPage.BeforeAfter) AndAlso m_PageHasBody Then NewPage()
            If Not m_Band AndAlso (sec.NewColumn = SectionReportModel.NewColumn.Before OrElse sec.NewColumn = SectionReportModel.NewColumn.BeforeAfter) AndAlso m_PageHasBody Then NewColumn()
            If items Is Nothing Then Return
            placed = items
            If m_ColumnCount > 1 AndAlso m_Y + height > m_BodyBottom AndAlso m_KeepFrom >= 0 AndAlso m_KeepTop > m_ColumnTop Then MoveKeptToNextColumn()
            ' A section that fits no fresh page either starts where it is and goes on to the next pages.
            If (Not m_Band OrElse m_ColumnCount > 1) AndAlso m_Y + height > m_BodyBottom AndAlso m_PageHasBody AndAlso height <= FreshRoom() Then NewPage()
            If m_Y + height <= m_BodyBottom Then
                AddItems(items, m_Y)
                m_Y += height
            Else
                ' Taller than a page: what fits stays, the rest goes on to the next pages.
                Dim rest As New List(Of PageItem)(items)
                Dim offset As Single = 0
                While rest.Count > 0
                    Dim room As Single = m_BodyBottom - m_Y
                    Dim later As New List(Of PageItem)()
                    For Each it As PageItem In rest
                        If it.Y - offset + it.Height <= room OrElse it.Y - offset <= 0 Then
                            m_Page.Items.Add(it.Shifted(m_Margins.Left + ColumnLeft(), m_Y - offset))
                        Else
                            later.Add(it)
                        End If
                    Next
                    If later.Count = 0 Then
                        m_Y += height - offset
                        Exit While
                    End If
                    Dim nextTop As Single = Single.MaxValue
                    For Each it As PageItem In later
                        nextTop = Math.Min(nextTop, it.Y)
                    Next
                    offset = nextTop
                    rest = later
                    m_PageHasBody = True
                    NewPage()
                End While
            End If
            m_PageHasBody = True
            If m_BandEndColumn >= 0 Then m_Column = m_BandEndColumn
            If TypeOf sec Is GroupHeader AndAlso DirectCast(sec, GroupHeader).UnderlayNext Then m_Y -= height
            sec.OnAfterPrint()
            If Not m_Band AndAlso (sec.NewPage = SectionReportModel.NewPage.After OrElse sec.NewPage = SectionReportModel.NewPage.BeforeAfter) Then
                m_PendingNewPage = True
            End If
            If Not m_Band AndAlso (sec.NewColumn = SectionReportModel.NewColumn.After OrElse sec.NewColumn = SectionReportModel.NewColumn.BeforeAfter) Then
                m_PendingNewColumn = True
            End If
        End Sub

#End Region

#Region "Layout"

        ''' <summary>Binds, raises Format and BeforePrint, and lays the section's visible controls out (relative to the section).</summary>
        Private Function FormatAndLayout(ByVal sec As SectionReportModel.Section, ByRef height As Single) As List(Of PageItem)
            BindControls(sec)
            sec.OnFormat()
            height = 0
            If Not sec.Visible Then Return Nothing
            sec.OnBeforePrint()
            Dim items As New List(Of PageItem)()
            Dim bottom As Single = sec.Height
            Dim anchored As New List(Of PageItem)()
            ' Each item's control top, and each sub-report that grew: its bottom as designed and what it grew.
            Dim tops As New List(Of Single)()
            Dim grown As New List(Of Single())()
            For Each c As ARControl In sec.Controls
                If Not c.Visible Then Continue For
                If TypeOf c Is Line Then
                    Dim ln As Line = DirectCast(c, Line)
                    Dim it As New PageItem With {.Kind = "Line", .Name = c.Name, .X = ln.X1, .Y = Math.Min(ln.Y1, ln.Y2), .X2 = ln.X2, .Y2 = Math.Max(ln.Y1, ln.Y2), .Width = Math.Abs(ln.X2 - ln.X1), .Height = Math.Abs(ln.Y2 - ln.Y1)}
                    items.Add(it)
                    If c.AnchorBottom Then anchored.Add(it)
                ElseIf TypeOf c Is SubReport Then
                    Dim sr As SubReport = DirectCast(c, SubReport)
                    If sr.Report Is Nothing Then Continue For
                    Dim h As Single
                    ' The room below the control on this page and on the next pages, which the band's columns fill.
                    Dim roomFirst As Single = If(m_Band, m_RoomFirst, m_BodyBottom) - m_Y - c.Top
                    Dim roomNext As Single = If(m_Band, m_RoomNext, m_BodyBottom - m_BodyTop) - c.Top
                    Dim column As Integer = m_Column
                    Dim subItems As List(Of PageItem) = RunBand(sr.Report, m_Report, h, roomFirst, roomNext, TryCast(sec, Detail), column)
                    If m_ColumnCount > 1 AndAlso TypeOf sec Is Detail Then m_BandEndColumn = column
                    For Each it As PageItem In subItems
                        items.Add(it.Shifted(c.Left, c.Top))
                        tops.Add(c.Top)
                    Next
                    If sr.CanGrow OrElse h <= c.Height Then
                        If sec.CanGrow Then bottom = Math.Max(bottom, c.Top + h)
                    End If
                    If sr.CanGrow AndAlso h > c.Height Then grown.Add(New Single() {c.Top + c.Height, h - c.Height})
                Else
                    Dim text As String = ControlText(c)
                    Dim h As Single = c.Height
                    If TypeOf c Is ARTextControl Then
                        Dim tc As ARTextControl = DirectCast(c, ARTextControl)
                        If tc.CanGrow AndAlso text.Contains(vbLf) Then
                            Dim lines As Integer = text.Split(ChrW(10)).Length
                            h = Math.Max(h, lines * FontSizeOf(tc) * 1.25! / 72.0!)
                        End If
                    End If
                    items.Add(New PageItem With {.Kind = c.GetType().Name, .Name = c.Name, .Text = text, .X = c.Left, .Y = c.Top, .Width = c.Width, .Height = h})
                    If sec.CanGrow Then bottom = Math.Max(bottom, c.Top + h)
                End If
                While tops.Count < items.Count
                    tops.Add(items(tops.Count).Y)
                End While
            Next
            ' Controls below a sub-report that grew move down by what it grew.
            For i As Integer = 0 To items.Count - 1
                Dim down As Single = 0
                For Each g As Single() In grown
                    If tops(i) >= g(0) Then down += g(1)
                Next
                If down > 0 Then
                    items(i).Y += down
                    items(i).Y2 += down
                    If sec.CanGrow Then bottom = Math.Max(bottom, items(i).Y + items(i).Height)
                End If
            Next
            Dim grow As Single = bottom - sec.Height
            If grow > 0 Then
                For Each it As PageItem In anchored
                    it.Y2 += grow
                    it.Height += grow
                Next
            End If
            height = bottom
            Return items
        End Function

        Private Sub BindControls(ByVal sec As SectionReportModel.Section)
            Dim fields As FieldCollection = m_Report.Fields
            Dim nextValues As Object() = Nothing
            If m_EndedValues IsNot Nothing Then
                nextValues = SnapshotFields()
                RestoreFields(m_EndedValues)
            End If
            For Each c As ARControl In sec.Controls
                If String.IsNullOrEmpty(c.DataField) OrElse Not fields.Contains(c.DataField) Then Continue For
                Dim v As Object = fields(c.DataField).Value
                If TypeOf c Is TextBox Then
                    DirectCast(c, TextBox).Value = v
                ElseIf TypeOf c Is CheckBox Then
                    DirectCast(c, CheckBox).Value = v
                ElseIf TypeOf c Is ARTextControl Then
                    DirectCast(c, ARTextControl).Text = If(v Is Nothing OrElse TypeOf v Is DBNull, "", Convert.ToString(v))
                End If
            Next
            RestoreFields(nextValues)
        End Sub

        Private Function ControlText(ByVal c As ARControl) As String
            If TypeOf c Is TextBox Then
                Dim tb As TextBox = DirectCast(c, TextBox)
                If tb.SummaryType = SummaryType.PageCount Then
                    Dim n As Integer = m_Report.PageNumber
                    If tb.SummaryRunning = SummaryRunning.Group Then
                        For k As Integer = 0 To m_GroupHeaders.Count - 1
                            If String.Equals(m_GroupHeaders(k).Name, tb.SummaryGroup, StringComparison.OrdinalIgnoreCase) Then
                                n = m_Report.PageNumber - m_GroupStartPage(k) + 1
                            End If
                        Next
                    End If
                    Return TextBox.FormatValue(n, tb.OutputFormat)
                End If
            End If
            Return c.RenderText()
        End Function

        Private Shared Function FontSizeOf(ByVal tc As ARTextControl) As Single
            Dim size As Single = 9.0!
            Dim s As String = tc.StyleValue("font-size").Replace("pt", "").Trim()
            If s <> "" Then Single.TryParse(s, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, size)
            Return If(size > 0, size, 9.0!)
        End Function

#End Region

    End Class

End Namespace
