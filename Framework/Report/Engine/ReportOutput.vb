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

        Private Sub New()
        End Sub

        ''' <summary>
        ''' 帳票を作って出力し、書いたファイルを返す
        ''' </summary>
        Friend Shared Function Execute(ByVal userContext As UserContextData, ByVal infos As IEnumerable(Of OutputInfoItem), ByVal kind As OutputSyurui) As List(Of String)
            ReportCommonInfo.Instance.OutputSyurui = kind
            Dim files As New List(Of String)()
            Dim document As New SectionDocument()
            For Each info As OutputInfoItem In infos
                If info.UserContext Is Nothing Then
                    info.UserContext = userContext
                End If
                Dim edit As Object = CreateEdit(info.ClassName)
                If String.IsNullOrEmpty(document.Name) Then
                    document.Name = info.ClassName
                End If
                For copy As Integer = 1 To Math.Max(1, info.Busu)
                    If TypeOf edit Is AREditBase Then
                        Dim rpt As AREditBase = DirectCast(If(copy = 1, edit, CreateEdit(info.ClassName)), AREditBase)
                        rpt.UserContext = info.UserContext
                        rpt.OutputInfo = info
                        rpt.RunReport()
                        document.Pages.AddRange(rpt.Document.Pages)
                    Else
                        Dim editor As EditBase = DirectCast(edit, EditBase)
                        Dim engine As EngineBase
                        If kind = OutputSyurui.ExcelF OrElse Regex.IsMatch(info.ClassName, "(_exl|xls)", RegexOptions.IgnoreCase) Then
                            engine = New EngineExcel()
                        Else
                            engine = New EngineCOReportsDotNet()
                        End If
                        engine.UserContext = info.UserContext
                        engine.OutputInfo = info
                        editor.UserContext = info.UserContext
                        editor.OutputEdit(engine, info)
                        engine.FormClose()
                        If TypeOf engine Is EngineExcel AndAlso DirectCast(engine, EngineExcel).xlsCreator IsNot Nothing Then
                            files.Add(engine.Output(OutputSyurui.ExcelF, Nothing))
                        Else
                            document.Pages.AddRange(engine.Document.Pages)
                        End If
                    End If
                Next
            Next
            If document.Pages.Count = 0 Then
                Return files
            End If
            Select Case kind
                Case OutputSyurui.Pdf
                    Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "ReportPrint", SafeName(document.Name) & "-" & DateTime.Now.ToString("yyyyMMdd-HHmmss-fff") & ".pdf.txt")
                    Dim pdf As New GrapeCity.ActiveReports.Export.Pdf.Section.PdfExport()
                    pdf.Export(document, path)
                Case Else
                    document.Print(False, False)
            End Select
            files.Add(document.LastOutputPath)
            If kind = OutputSyurui.Preview Then
                ShowPreview(document)
            End If
            Return files
        End Function

        ''' <summary>
        ''' 編集クラスを名前から作る
        ''' </summary>
        Friend Shared Function CreateEdit(ByVal className As String) As Object
            Dim t As Type = FindEditType(className)
            If t Is Nothing Then
                Dim dir As String = AppDomain.CurrentDomain.BaseDirectory
                For Each file As String In IO.Directory.GetFiles(dir, "Zai.*.Report.dll")
                    Try
                        Assembly.LoadFrom(file)
                    Catch ex As BadImageFormatException
                    End Try
                Next
                t = FindEditType(className)
            End If
            If t Is Nothing Then
                Throw New TypeLoadException("帳票編集クラスが見つかりません: " & className)
            End If
            Return Activator.CreateInstance(t)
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
                    types = ex.Types
                End Try
                For Each t As Type In types
                    If t Is Nothing OrElse t.IsAbstract OrElse Not String.Equals(t.Name, className, StringComparison.Ordinal) Then
                        Continue For
                    End If
                    If GetType(AREditBase).IsAssignableFrom(t) OrElse GetType(EditBase).IsAssignableFrom(t) Then
                        Return t
                    End If
                Next
            Next
            Return Nothing
        End Function

        Private Shared Function SafeName(ByVal name As String) As String
            For Each c As Char In IO.Path.GetInvalidFileNameChars()
                name = name.Replace(c, "_"c)
            Next
            Return name
        End Function

        ''' <summary>プレビュー：ページの内容を読み取り専用の画面で見せる</summary>
        Private Shared Sub ShowPreview(ByVal document As SectionDocument)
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
                box.Text = document.ToText().Replace(vbLf, vbCrLf).Replace(vbCr & vbCrLf, vbCrLf)
                frm.Controls.Add(box)
                frm.ShowDialog()
            End Using
        End Sub

    End Class

End Namespace
