' Turns a sequence of output items into one combined section document, then prints it, exports it
' to PDF or previews it; Excel output is returned as file paths instead. Execute finds each item's
' edit class by its simple type name through LoadEditType and FindEditType, which search the
' loaded assemblies and, failing that, load Zai.*.Report.dll from the program folder. Section
' reports run directly and lend their pages; other edit classes write through an Excel or CO
' engine. Execute also sets the shared output kind and progress. ShowPreview shows the document's
' text with an optional page list built by TreeNodeOf and navigated by PageStart.
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Framework.Data
Imports GrapeCity.ActiveReports.Document

Namespace Jalnorex.Ixvorio.Framework.Report.Engine

    ''' <summary>
    ''' 出力情報の並びから帳票を作り、まとめて出力する。
    ''' 編集クラスは名前で探す（読み込み済みのアセンブリ、なければ実行フォルダの Zai.*.Report.dll）。
    ''' セクションレポート(AREditBase)はその場で実行し、EditBase は帳票エンジンに書かせる。
    ''' </summary>
    Friend NotInheritable Class ReportOutput

        ''' <summary>
        ''' Private constructor: the class offers only shared members.
        ''' </summary>
        Private Sub New()
        End Sub

        ''' <summary>
        ''' 帳票を作って出力し、書いたファイルを返す
        ''' </summary>
        ''' <param name="showMaxPage">ページ番号に総ページ数を付ける（n / N）</param>
        ''' <param name="manualProgress">True：進捗は帳票が進める。False：帳票ごとに作ったページ数を進捗にする</param>
        ''' <param name="printButtonVisible">プレビューに印刷のボタンを出す</param>
        ''' <param name="pageListVisible">プレビューにページ一覧を出す</param>
        Friend Shared Function Execute(ByVal userContext As UserContextData, ByVal infos As IEnumerable(Of OutputInfoItem), ByVal kind As OutputSyurui, Optional ByVal showMaxPage As Boolean = False, Optional ByVal manualProgress As Boolean = False, Optional ByVal printButtonVisible As Boolean = True, Optional ByVal pageListVisible As Boolean = False) As List(Of String)
            ' Set before any report is built, so shared readers such as
            ' PrinterLocalSettings.GetPrintSetting see the current kind.
            ReportCommonInfo.Instance.OutputSyurui = kind
            Dim files As New List(Of String)()
            ' One document collects the pages of every item and every copy, so a single Print or
            ' PDF export covers all of them.
            Dim document As New SectionDocument()
            For Each info As OutputInfoItem In infos
                ' An item without its own user context takes the caller's. The item object itself
                ' is changed.
                If info.UserContext Is Nothing Then
                    info.UserContext = userContext
                End If
                ' For ExcelF the name may become name_exl when such a class exists. CreateEdit
                ' throws TypeLoadException when no class matches, which ends the whole run.
                Dim editName As String = EditClassName(info.ClassName, kind)
                Dim edit As Object = CreateEdit(editName)
                ' The first item's class name names the document. It becomes the preview title
                ' and, made safe for a file name, part of the PDF file name.
                If String.IsNullOrEmpty(document.Name) Then
                    document.Name = info.ClassName
                End If
                ' Kept so that each copy starts from the caller's data, even if an edit class
                ' replaces info.Customize.
                Dim customize As Object = info.Customize
                ' A Busu of 0 or less still gives one copy. For example, Busu 3 runs the report
                ' three times and appends three sets of pages.
                For copy As Integer = 1 To Math.Max(1, info.Busu)
                    ' 部数ごとに、編集クラスが差し替える前の帳票データから作る
                    info.Customize = customize
                    If TypeOf edit Is AREditBase Then
                        ' The first copy uses the instance created above; each later copy gets a
                        ' new instance, so every run starts from a fresh report.
                        Dim rpt As AREditBase = DirectCast(If(copy = 1, edit, CreateEdit(editName)), AREditBase)
                        rpt.UserContext = info.UserContext
                        rpt.OutputInfo = info
                        rpt.RunReport()
                        ' Pages are appended in item and copy order, which fixes the page
                        ' numbering below.
                        document.Pages.AddRange(rpt.Document.Pages)
                    Else
                        Dim editor As EditBase = DirectCast(edit, EditBase)
                        Dim engine As EngineBase
                        ' The Excel engine is used for ExcelF, or when the class name contains
                        ' _exl or xls in any case. For example, Report_exl goes to Excel even when
                        ' printing.
                        If kind = OutputSyurui.ExcelF OrElse Regex.IsMatch(info.ClassName, "(_exl|xls)", RegexOptions.IgnoreCase) Then
                            engine = New EngineExcel()
                        Else
                            engine = New EngineCOReportsDotNet()
                        End If
                        engine.UserContext = info.UserContext
                        engine.OutputInfo = info
                        editor.UserContext = info.UserContext
                        editor.OutputEdit(engine, info)
                        ' FormClose runs after OutputEdit has written the report and before the
                        ' result is read.
                        engine.FormClose()
                        ' An Excel engine that created a workbook yields a file path instead of
                        ' pages. Otherwise the engine's pages join the combined document.
                        If TypeOf engine Is EngineExcel AndAlso DirectCast(engine, EngineExcel).xlsCreator IsNot Nothing Then
                            files.Add(engine.Output(OutputSyurui.ExcelF, Nothing))
                        Else
                            document.Pages.AddRange(engine.Document.Pages)
                        End If
                    End If
                Next
                ' Without manual progress, the value is the total page count so far. For example,
                ' items of 4 and 5 pages give 4, then 9.
                If Not manualProgress Then
                    ReportCommonInfo.Instance.ProgressCurrentValue = document.Pages.Count
                End If
            Next
            ' When nothing produced pages, only the Excel paths are returned, possibly none, and
            ' no print, export or preview happens.
            If document.Pages.Count = 0 Then
                Return files
            End If
            ' Labels use the final total, so they are added only after every item is built. With 9
            ' pages, the first page reads 1 / 9.
            If showMaxPage Then
                For i As Integer = 0 To document.Pages.Count - 1
                    document.Pages(i).Items.Add(New GrapeCity.ActiveReports.Document.Section.PageItem With {.Kind = "PageNo", .Name = "PageNo", .Text = String.Format("{0} / {1}", i + 1, document.Pages.Count)})
                Next
            End If
            Select Case kind
                Case OutputSyurui.Pdf
                    ' The file goes into a ReportPrint folder under the temp path. Its name is the
                    ' document name plus a timestamp down to the millisecond.
                    Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "ReportPrint", SafeName(document.Name) & "-" & DateTime.Now.ToString("yyyyMMdd-HHmmss-fff") & ".pdf.txt")
                    Dim pdf As New GrapeCity.ActiveReports.Export.Pdf.Section.PdfExport()
                    pdf.Export(document, path)
                Case Else
                    ' Every kind other than Pdf, Preview included, goes through Print here before
                    ' any preview opens.
                    document.Print(False, False)
            End Select
            files.Add(document.LastOutputPath)
            If kind = OutputSyurui.Preview Then
                ' Only the first item that carries a page list is used; the lists of later items
                ' are not shown.
                Dim tree As PageTreeData = infos.Select(Function(i) i.PageTree).FirstOrDefault(Function(t) t IsNot Nothing)
                ShowPreview(document, printButtonVisible, pageListVisible, tree)
            End If
            Return files
        End Function

        ''' <summary>
        ''' 編集クラスを名前から作る
        ''' </summary>
        Friend Shared Function CreateEdit(ByVal className As String) As Object
            Dim t As Type = LoadEditType(className)
            ' The exception carries the class name, so the error shows which edit class was not
            ' found.
            If t Is Nothing Then
                Throw New TypeLoadException("帳票編集クラスが見つかりません: " & className)
            End If
            ' Activator.CreateInstance needs a public parameterless constructor on the type found.
            Return Activator.CreateInstance(t)
        End Function

        ''' <summary>
        ''' 出力する編集クラスの名前。Excel 出力では、Excel 用の編集クラス(名前 + "_exl")があればそれを使う
        ''' </summary>
        Private Shared Function EditClassName(ByVal className As String, ByVal kind As OutputSyurui) As String
            ' The suffix check stops _exl from being added twice. For example, Meisai with ExcelF
            ' becomes Meisai_exl only if that type exists; otherwise Meisai is kept. The lookup
            ' may load assemblies as a side effect.
            If kind = OutputSyurui.ExcelF AndAlso Not className.EndsWith("_exl", StringComparison.Ordinal) AndAlso LoadEditType(className & "_exl") IsNot Nothing Then
                Return className & "_exl"
            End If
            Return className
        End Function

        ''' <summary>
        ''' 編集クラス（または Excel の定義体 ExcelForm）の型（読み込み済みのアセンブリになければ実行フォルダの Zai.*.Report.dll を読み込んで探す）
        ''' </summary>
        Friend Shared Function LoadEditType(ByVal className As String) As Type
            ' Loaded assemblies are searched first. The folder scan runs only when that search
            ' fails, so a name that is never found repeats the scan on each lookup.
            Dim t As Type = FindEditType(className)
            If t Is Nothing Then
                Dim dir As String = AppDomain.CurrentDomain.BaseDirectory
                For Each file As String In IO.Directory.GetFiles(dir, "Zai.*.Report.dll")
                    Try
                        ' Files that are not .NET assemblies are skipped; other load errors
                        ' propagate to the caller.
                        Assembly.LoadFrom(file)
                    Catch ex As BadImageFormatException
                    End Try
                Next
                t = FindEditType(className)
            End If
            Return t
        End Function

        Private Shared Function FindEditType(ByVal className As String) As Type
            For Each asm As Assembly In AppDomain.CurrentDomain.GetAssemblies()
                If asm.IsDynamic Then
                    Continue For
                End If
                Dim types As Type()
                Try
                    types = asm.GetTypes()
                Catch ex As ReflectionTypeLoadException
                    ' When some types fail to load, the ones that did load are still searched. The
                    ' failed entries are Nothing and are skipped below.
                    types = ex.Types
                End Try
                For Each t As Type In types
                    ' Matching is on the simple name only and is case-sensitive, so the first
                    ' match across all assemblies and namespaces wins.
                    If t Is Nothing OrElse t.IsAbstract OrElse Not String.Equals(t.Name, className, StringComparison.Ordinal) Then
                        Continue For
                    End If
                    ' A type with the right name that is not an edit class or ExcelForm is passed
                    ' over, and the search goes on.
                    If GetType(AREditBase).IsAssignableFrom(t) OrElse GetType(EditBase).IsAssignableFrom(t) OrElse GetType(ExcelForm).IsAssignableFrom(t) Then
                        Return t
                    End If
                Next
            Next
            Return Nothing
        End Function

        Private Shared Function SafeName(ByVal name As String) As String
            ' Each character that is invalid in a file name becomes an underscore; for example,
            ' A/B becomes A_B.
            For Each c As Char In IO.Path.GetInvalidFileNameChars()
                name = name.Replace(c, "_"c)
            Next
            Return name
        End Function

        ''' <summary>
        ''' プレビュー：ページの内容を読み取り専用の画面で見せる。印刷のボタンは帳票をもう一度印刷し、
        ''' ページ一覧はそのページの先頭へ移る。
        ''' </summary>
        Private Shared Sub ShowPreview(ByVal document As SectionDocument, ByVal printButtonVisible As Boolean, ByVal pageListVisible As Boolean, ByVal tree As PageTreeData)
            ' Using disposes the form and its controls after the modal dialog closes.
            Using frm As New Form()
                frm.Text = document.Name
                frm.Size = New System.Drawing.Size(900, 700)
                frm.StartPosition = FormStartPosition.CenterScreen
                Dim box As New TextBox()
                box.Multiline = True
                box.ReadOnly = True
                box.ScrollBars = ScrollBars.Both
                box.WordWrap = False
                box.Dock = DockStyle.Fill
                box.Font = New System.Drawing.Font(System.Drawing.FontFamily.GenericMonospace, 9)
                ' LF first becomes CRLF so the TextBox breaks lines, then CR CR LF becomes CRLF.
                ' Traced: a CR LF b turns into a CR CR LF b, then back into a CR LF b.
                box.Text = document.ToText().Replace(vbLf, vbCrLf).Replace(vbCr & vbCrLf, vbCrLf)
                frm.Controls.Add(box)
                If pageListVisible Then
                    Dim pages As New TreeView()
                    pages.Dock = DockStyle.Left
                    pages.Width = 160
                    ' Without a page list, there is one node per page with the page number as its
                    ' Tag. For example, 3 pages give 1 ページ to 3 ページ.
                    If tree Is Nothing Then
                        For i As Integer = 1 To document.Pages.Count
                            pages.Nodes.Add(New TreeNode(String.Format("{0} ページ", i)) With {.Tag = i})
                        Next
                    Else
                        pages.Nodes.Add(TreeNodeOf(tree))
                        pages.ExpandAll()
                    End If
                    AddHandler pages.AfterSelect,
                        Sub(sender As Object, e As TreeViewEventArgs)
                            ' Tag always holds an Integer page here. When the text has no heading
                            ' for that page, PageStart gives -1 and the caret stays where it is.
                            Dim at As Integer = PageStart(box.Text, CInt(e.Node.Tag))
                            If at >= 0 Then
                                box.SelectionStart = at
                                box.SelectionLength = 0
                                box.ScrollToCaret()
                            End If
                        End Sub
                    frm.Controls.Add(pages)
                End If
                If printButtonVisible Then
                    Dim print As New Button()
                    print.Text = "印刷"
                    print.Dock = DockStyle.Top
                    ' Prints the same combined document again.
                    AddHandler print.Click, Sub(sender As Object, e As EventArgs) document.Print(False, False)
                    frm.Controls.Add(print)
                End If
                ' 閉じるボタン(Esc も同じ): 枠のない表示でも画面を閉じられるように
                Dim close As New Button() With {.Name = "btnClose", .Text = "閉じる", .Dock = DockStyle.Bottom, .DialogResult = DialogResult.Cancel}
                frm.Controls.Add(close)
                frm.CancelButton = close
                Framework.UI.UIUtil.ReturningFocus(AddressOf frm.ShowDialog)
            End Using
        End Sub

        ''' <summary>ページ一覧の項目を画面の木の項目にする（Tag はページ）</summary>
        Private Shared Function TreeNodeOf(ByVal data As PageTreeData) As TreeNode
            ' Recursive. Children keep the order of the data, and Tag carries Page, so 0 marks a
            ' heading that has no page.
            Dim node As New TreeNode(data.Text) With {.Tag = data.Page}
            For Each child As PageTreeData In data.Node
                node.Nodes.Add(TreeNodeOf(child))
            Next
            Return node
        End Function

        ''' <summary>プレビューの文字で page ページ目が始まる位置（なければ -1）</summary>
        Private Shared Function PageStart(ByVal text As String, ByVal page As Integer) As Integer
            ' Finds a line that starts with one or more = signs, optional spaces and Page n as a
            ' whole number. The \b stops page 1 from matching Page 12, and Multiline makes ^ and $
            ' work on each line.
            Dim m As Match = Regex.Match(text, "^=+ *Page " & page & "\b.*$", RegexOptions.Multiline)
            Return If(m.Success, m.Index, -1)
        End Function

    End Class

End Namespace
