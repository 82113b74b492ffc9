Imports GrapeCity.ActiveReports.SectionReportModel
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Namespace Zai.Fw.Report

    ''' <summary>
    ''' Written for this build: the page that the report edits no part holds share, where their print screens ask for
    ''' them by name (050's cash-flow edits, 079's sub-account edits): the title, the client, the report's header line
    ''' (its period, month and unit) and the captions, then one detail line per row of the edit's detail table, a text box
    ''' per column bound to the column (the columns their Excel twins write, or their data set holds).
    ''' </summary>
    Public MustInherit Class ZaiFwPlainOutputEdit
        Inherits ZaiFwAREditBase

        ''' <summary>A printed column: its caption, the detail table's column, its width (inches) and, for amounts, its format.</summary>
        Protected Structure PlainColumn
            Public Caption As String
            Public Field As String
            Public Width As Single
            Public Format As String
            Public Sub New(ByVal caption As String, ByVal field As String, ByVal width As Single, Optional ByVal format As String = Nothing)
                Me.Caption = caption : Me.Field = field : Me.Width = width : Me.Format = format
            End Sub
        End Structure

        Private WithEvents PageHeader As New PageHeader() With {.Name = "PageHeader", .Height = 1.3!}
        Private WithEvents Detail As New Detail() With {.Name = "Detail", .Height = 0.2!}
        Private ReadOnly KomonsakiID As New TextBox() With {.Name = "KomonsakiID", .Top = 0.6!, .Width = 0.6!, .Height = 0.2!}
        Private ReadOnly KomonsakiName As New TextBox() With {.Name = "KomonsakiName", .Top = 0.6!, .Left = 0.6!, .Width = 3.5!, .Height = 0.2!}
        Private ReadOnly HeaderText As New TextBox() With {.Name = "HeaderText", .Top = 0.85!, .Height = 0.2!}
        Private ReadOnly m_Columns As PlainColumn()
        Private ReadOnly m_Labels As New List(Of Label)()
        Private ReadOnly m_Boxes As New List(Of TextBox)()

        Protected Sub New(ByVal title As String, ByVal columns As PlainColumn(), ByVal category As ZaiFwConst.Category, ByVal headerWidth As Single)
            MyBase.New()
            MyBase.Category = category
            HeaderText.Width = headerWidth
            m_Columns = columns
            PageHeader.Controls.Add(New Label() With {.Name = "lblTitle", .Text = title, .Left = 1.5!, .Width = 4.0!, .Height = 0.35!})
            PageHeader.Controls.Add(KomonsakiID)
            PageHeader.Controls.Add(KomonsakiName)
            PageHeader.Controls.Add(HeaderText)
            Dim left As Single = 0
            For Each c As PlainColumn In columns
                Dim caption As New Label() With {.Name = "lbl" & c.Field, .Text = c.Caption, .Top = 1.1!, .Left = left, .Width = c.Width, .Height = 0.2!}
                PageHeader.Controls.Add(caption)
                m_Labels.Add(caption)
                Dim box As New TextBox() With {.Name = c.Field, .DataField = c.Field, .Left = left, .Width = c.Width, .Height = 0.2!}
                Detail.Controls.Add(box)
                m_Boxes.Add(box)
                left += c.Width
            Next
            Me.PrintWidth = Math.Max(7.0!, left)
            ' A list wider than an A4 page stands across it, within the margins of its sibling ZaiFwListOutputEditBase
            ' (0.4 in): its columns add up to 10.8 in at most.
            If left > 7.0! Then Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
            Me.PageSettings.Margins.Left = 0.4!
            Me.PageSettings.Margins.Right = 0.4!
            Me.Sections.Add(PageHeader)
            Me.Sections.Add(Detail)
        End Sub

        ''' <summary>The table whose rows are the detail lines</summary>
        Protected MustOverride Function DetailTable(ByVal customize As Object) As DataTable

        ''' <summary>The header line: the period, the month and the unit the report's header data holds (empty where it holds none)</summary>
        Protected Overridable Function HeaderLine(ByVal customize As Object) As String
            Return String.Empty
        End Function

        ''' <summary>A column's caption (the month columns take the months the header data names)</summary>
        Protected Overridable Function Caption(ByVal customize As Object, ByVal index As Integer) As String
            Return m_Columns(index).Caption
        End Function

        ''' <summary>"自 令和 8年 4月 1日" from an era, year, month and day, the first year of an era as 元年 (as the Excel twins write it)</summary>
        Protected Shared Function EraDate(ByVal prefix As String, ByVal era As Object, ByVal year As Object, ByVal month As Object, ByVal day As Object) As String
            Return String.Format("{0} {1}{2,2}年{3,2}月{4,2}日", prefix, era, year, month, day).Replace(" 1年", "元年")
        End Function

        ''' <summary>A table of the named columns (amounts as Decimal) for an edit to fill</summary>
        Protected Shared Function NewTable(ByVal texts As String(), ByVal amounts As String()) As DataTable
            Dim table As New DataTable("Plain")
            For Each name As String In texts
                table.Columns.Add(name, GetType(String))
            Next
            For Each name As String In amounts
                table.Columns.Add(name, GetType(Decimal))
            Next
            Return table
        End Function

        Private Sub Report_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart
            Me.DataSource = DetailTable(Me.OutputInfo.Customize)
            For i As Integer = 0 To m_Columns.Length - 1
                If m_Columns(i).Format IsNot Nothing Then m_Boxes(i).OutputFormat = MyBase.GetOutputFormat(m_Columns(i).Format)
            Next
        End Sub

        Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As EventArgs) Handles PageHeader.Format
            KomonsakiID.Value = Me.UserContext.Komonsaki.KomonsakiID
            KomonsakiName.Value = Me.UserContext.Komonsaki.Name
            HeaderText.Value = HeaderLine(Me.OutputInfo.Customize)
            For i As Integer = 0 To m_Labels.Count - 1
                m_Labels(i).Text = Caption(Me.OutputInfo.Customize, i)
            Next
        End Sub

    End Class

End Namespace
