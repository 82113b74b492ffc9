' Stand-in written for this project: writes an in-memory workbook as a real .xlsx file (the
' minimal SpreadsheetML parts in a zip) and reads such a file back (also one saved by Excel:
' shared strings, inline strings, numbers, booleans, merges, row heights, column widths).
Imports System.Globalization
Imports System.IO
Imports System.IO.Compression
Imports System.Text
Imports System.Xml.Linq

Namespace ExcelCreator

    Friend NotInheritable Class XlsxFile
        Private Sub New()
        End Sub

        Private Shared ReadOnly NsMain As XNamespace = "http://schemas.openxmlformats.org/spreadsheetml/2006/main"
        Private Shared ReadOnly NsRel As XNamespace = "http://schemas.openxmlformats.org/officeDocument/2006/relationships"
        Private Shared ReadOnly NsPkgRel As XNamespace = "http://schemas.openxmlformats.org/package/2006/relationships"
        Private Shared ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture

#Region "Write"

        Public Shared Sub Write(ByVal book As XlsBook, ByVal path As String)
            Dim dir As String = System.IO.Path.GetDirectoryName(System.IO.Path.GetFullPath(path))
            If Not String.IsNullOrEmpty(dir) Then Directory.CreateDirectory(dir)
            If File.Exists(path) Then File.Delete(path)
            Dim styles As New List(Of XlsCellData)()
            Dim styleIndex As New Dictionary(Of String, Integer)()
            styles.Add(New XlsCellData())
            styleIndex(styles(0).StyleKey()) = 0

            Using zip As ZipArchive = ZipFile.Open(path, ZipArchiveMode.Create)
                Dim sheetTexts As New List(Of String)()
                For Each s As XlsSheet In book.Sheets
                    sheetTexts.Add(SheetXml(s, styles, styleIndex))
                Next
                Dim ct As New StringBuilder()
                ct.Append("<?xml version=""1.0"" encoding=""UTF-8"" standalone=""yes""?><Types xmlns=""http://schemas.openxmlformats.org/package/2006/content-types"">")
                ct.Append("<Default Extension=""rels"" ContentType=""application/vnd.openxmlformats-package.relationships+xml""/><Default Extension=""xml"" ContentType=""application/xml""/>")
                ct.Append("<Override PartName=""/xl/workbook.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.sheet.main+xml""/>")
                ct.Append("<Override PartName=""/xl/styles.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.styles+xml""/>")
                For i As Integer = 1 To book.Sheets.Count
                    ct.AppendFormat("<Override PartName=""/xl/worksheets/sheet{0}.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.worksheet+xml""/>", i)
                Next
                ct.Append("</Types>")
                Put(zip, "[Content_Types].xml", ct.ToString())
                Put(zip, "_rels/.rels", "<?xml version=""1.0"" encoding=""UTF-8"" standalone=""yes""?><Relationships xmlns=""http://schemas.openxmlformats.org/package/2006/relationships""><Relationship Id=""rId1"" Type=""http://schemas.openxmlformats.org/officeDocument/2006/relationships/officeDocument"" Target=""xl/workbook.xml""/></Relationships>")
                Dim wb As New StringBuilder("<?xml version=""1.0"" encoding=""UTF-8"" standalone=""yes""?><workbook xmlns=""http://schemas.openxmlformats.org/spreadsheetml/2006/main"" xmlns:r=""http://schemas.openxmlformats.org/officeDocument/2006/relationships""><sheets>")
                Dim rels As New StringBuilder("<?xml version=""1.0"" encoding=""UTF-8"" standalone=""yes""?><Relationships xmlns=""http://schemas.openxmlformats.org/package/2006/relationships"">")
                For i As Integer = 1 To book.Sheets.Count
                    wb.AppendFormat("<sheet name=""{0}"" sheetId=""{1}"" r:id=""rId{1}""/>", Esc(book.Sheets(i - 1).Name), i)
                    rels.AppendFormat("<Relationship Id=""rId{0}"" Type=""http://schemas.openxmlformats.org/officeDocument/2006/relationships/worksheet"" Target=""worksheets/sheet{0}.xml""/>", i)
                    Put(zip, "xl/worksheets/sheet" & i & ".xml", sheetTexts(i - 1))
                Next
                wb.Append("</sheets>")
                If book.Sheets.Exists(Function(sh) sh.Names.Count > 0) Then
                    wb.Append("<definedNames>")
                    For i As Integer = 0 To book.Sheets.Count - 1
                        For Each kv As KeyValuePair(Of String, XlsRange) In book.Sheets(i).Names
                            wb.AppendFormat("<definedName name=""{0}"" localSheetId=""{1}"">'{2}'!${3}${4}</definedName>", Esc(kv.Key), i, Esc(book.Sheets(i).Name.Replace("'", "''")), XlsRange.ColName(kv.Value.Col1), kv.Value.Row1 + 1)
                        Next
                    Next
                    wb.Append("</definedNames>")
                End If
                wb.Append("</workbook>")
                rels.AppendFormat("<Relationship Id=""rId{0}"" Type=""http://schemas.openxmlformats.org/officeDocument/2006/relationships/styles"" Target=""styles.xml""/></Relationships>", book.Sheets.Count + 1)
                Put(zip, "xl/workbook.xml", wb.ToString())
                Put(zip, "xl/_rels/workbook.xml.rels", rels.ToString())
                Put(zip, "xl/styles.xml", StylesXml(styles))
            End Using
        End Sub

        Private Shared Sub Put(ByVal zip As ZipArchive, ByVal name As String, ByVal text As String)
            Using w As New StreamWriter(zip.CreateEntry(name).Open(), New UTF8Encoding(False))
                w.Write(text)
            End Using
        End Sub

        Private Shared Function Esc(ByVal s As String) As String
            Return System.Security.SecurityElement.Escape(If(s, ""))
        End Function

        Private Shared Function SheetXml(ByVal s As XlsSheet, ByVal styles As List(Of XlsCellData), ByVal styleIndex As Dictionary(Of String, Integer)) As String
            Dim sb As New StringBuilder("<?xml version=""1.0"" encoding=""UTF-8"" standalone=""yes""?><worksheet xmlns=""http://schemas.openxmlformats.org/spreadsheetml/2006/main"">")
            If s.ColWidths.Count > 0 Then
                sb.Append("<cols>")
                Dim cols As New List(Of Integer)(s.ColWidths.Keys)
                cols.Sort()
                For Each c As Integer In cols
                    sb.AppendFormat(Inv, "<col min=""{0}"" max=""{0}"" width=""{1}"" customWidth=""1""/>", c + 1, s.ColWidths(c))
                Next
                sb.Append("</cols>")
            End If
            sb.Append("<sheetData>")
            Dim rows As New SortedDictionary(Of Integer, List(Of Integer))()
            For Each k As Long In s.Cells.Keys
                Dim r As Integer = XlsSheet.RowOf(k)
                If Not rows.ContainsKey(r) Then rows(r) = New List(Of Integer)()
                rows(r).Add(XlsSheet.ColOf(k))
            Next
            For Each r As Integer In s.RowHeights.Keys
                If Not rows.ContainsKey(r) Then rows(r) = New List(Of Integer)()
            Next
            For Each kv As KeyValuePair(Of Integer, List(Of Integer)) In rows
                Dim r As Integer = kv.Key
                If s.RowHeights.ContainsKey(r) Then
                    sb.AppendFormat(Inv, "<row r=""{0}"" ht=""{1}"" customHeight=""1"">", r + 1, s.RowHeights(r))
                Else
                    sb.AppendFormat(Inv, "<row r=""{0}"">", r + 1)
                End If
                kv.Value.Sort()
                For Each c As Integer In kv.Value
                    Dim d As XlsCellData = s.Cells(XlsSheet.Key(r, c))
                    Dim key As String = d.StyleKey()
                    Dim si As Integer
                    If Not styleIndex.TryGetValue(key, si) Then
                        si = styles.Count
                        styles.Add(d)
                        styleIndex(key) = si
                    End If
                    Dim ref As String = XlsRange.ColName(c) & (r + 1)
                    Dim sAttr As String = If(si = 0, "", " s=""" & si & """")
                    Dim v As Object = d.Value
                    If d.Formula IsNot Nothing Then
                        sb.AppendFormat("<c r=""{0}""{1}><f>{2}</f></c>", ref, sAttr, Esc(d.Formula))
                    ElseIf v Is Nothing Then
                        sb.AppendFormat("<c r=""{0}""{1}/>", ref, sAttr)
                    ElseIf TypeOf v Is String AndAlso DirectCast(v, String).StartsWith("=") AndAlso DirectCast(v, String).Length > 1 Then
                        sb.AppendFormat("<c r=""{0}""{1}><f>{2}</f></c>", ref, sAttr, Esc(DirectCast(v, String).Substring(1)))
                    ElseIf TypeOf v Is Boolean Then
                        sb.AppendFormat("<c r=""{0}""{1} t=""b""><v>{2}</v></c>", ref, sAttr, If(DirectCast(v, Boolean), 1, 0))
                    ElseIf TypeOf v Is Date Then
                        sb.AppendFormat(Inv, "<c r=""{0}""{1}><v>{2}</v></c>", ref, sAttr, DirectCast(v, Date).ToOADate())
                    ElseIf IsNumber(v) Then
                        sb.AppendFormat(Inv, "<c r=""{0}""{1}><v>{2}</v></c>", ref, sAttr, Convert.ToDecimal(v, Inv))
                    Else
                        sb.AppendFormat("<c r=""{0}""{1} t=""inlineStr""><is><t xml:space=""preserve"">{2}</t></is></c>", ref, sAttr, Esc(Convert.ToString(v, Inv)))
                    End If
                Next
                sb.Append("</row>")
            Next
            sb.Append("</sheetData>")
            If s.Merges.Count > 0 Then
                sb.AppendFormat("<mergeCells count=""{0}"">", s.Merges.Count)
                For Each m As XlsRange In s.Merges
                    sb.AppendFormat("<mergeCell ref=""{0}""/>", m.Ref())
                Next
                sb.Append("</mergeCells>")
            End If
            sb.Append("</worksheet>")
            Return sb.ToString()
        End Function

        Private Shared Function IsNumber(ByVal v As Object) As Boolean
            Return TypeOf v Is Decimal OrElse TypeOf v Is Double OrElse TypeOf v Is Single OrElse TypeOf v Is Integer OrElse
                TypeOf v Is Long OrElse TypeOf v Is Short OrElse TypeOf v Is Byte
        End Function

        ''' <summary>A colour element: the palette index, or automatic (a line's; a font's Automatic writes none).</summary>
        Private Shared Function ColorXml(ByVal color As xlColor, ByVal auto As Boolean) As String
            If color <> xlColor.Automatic Then Return String.Format("<color indexed=""{0}""/>", CInt(color))
            Return If(auto, "<color auto=""1""/>", "")
        End Function

        ''' <summary>One edge of a cell's border: its line style and colour, or an empty edge.</summary>
        Private Shared Function EdgeXml(ByVal edge As String, ByVal style As xlBorderStyle, ByVal color As xlColor) As String
            Dim names As String() = {"", "thin", "dotted", "hair", "double", "medium", "thick", "dashed", "dashDot"}
            If style <= xlBorderStyle.None OrElse CInt(style) >= names.Length Then Return "<" & edge & "/>"
            Return "<" & edge & " style=""" & names(CInt(style)) & """>" & ColorXml(color, True) & "</" & edge & ">"
        End Function

        Private Shared Function StylesXml(ByVal styles As List(Of XlsCellData)) As String
            Dim numFmts As New List(Of String)()
            Dim fonts As New List(Of String)()
            Dim fills As New List(Of String) From {"<fill><patternFill patternType=""none""/></fill>", "<fill><patternFill patternType=""gray125""/></fill>"}
            Dim borders As New List(Of String) From {"<border><left/><right/><top/><bottom/><diagonal/></border>"}
            Dim xfs As New StringBuilder()
            For Each d As XlsCellData In styles
                Dim numFmtId As Integer = 0
                If Not String.IsNullOrEmpty(d.Format) Then
                    Dim i As Integer = numFmts.IndexOf(d.Format)
                    If i < 0 Then numFmts.Add(d.Format) : i = numFmts.Count - 1
                    numFmtId = 164 + i
                End If
                Dim font As String = String.Format(Inv, "<font>{0}{1}<sz val=""{2}""/>{3}<name val=""Calibri""/></font>",
                    If((d.FontStyle And 1) <> 0, "<b/>", ""), If((d.FontStyle And 2) <> 0, "<i/>", ""), d.FontPoint, ColorXml(d.FontColor, False))
                Dim fontId As Integer = fonts.IndexOf(font)
                If fontId < 0 Then fonts.Add(font) : fontId = fonts.Count - 1
                Dim fillId As Integer = 0
                If d.BackColor <> xlColor.Automatic Then
                    Dim fill As String = String.Format("<fill><patternFill patternType=""solid""><fgColor indexed=""{0}""/><bgColor indexed=""64""/></patternFill></fill>", CInt(d.BackColor))
                    fillId = fills.IndexOf(fill)
                    If fillId < 0 Then fills.Add(fill) : fillId = fills.Count - 1
                End If
                Dim border As String = "<border>" & EdgeXml("left", d.LeftStyle, d.LeftColor) & EdgeXml("right", d.RightStyle, d.RightColor) &
                    EdgeXml("top", d.TopStyle, d.TopColor) & EdgeXml("bottom", d.BottomStyle, d.BottomColor) & "<diagonal/></border>"
                Dim borderId As Integer = borders.IndexOf(border)
                If borderId < 0 Then borders.Add(border) : borderId = borders.Count - 1
                Dim horz As String = ""
                Select Case d.PosHorz
                    Case xlPosHorz.Left : horz = "left"
                    Case xlPosHorz.Center : horz = "center"
                    Case xlPosHorz.Right : horz = "right"
                    Case xlPosHorz.xlPosHFill : horz = "fill"
                    Case xlPosHorz.Justify : horz = "justify"
                    Case xlPosHorz.xlPosHCenterAcrossSel : horz = "centerContinuous"
                    Case xlPosHorz.phEven : horz = "distributed"
                End Select
                Dim vert As String = If(d.PosVert = xlPosVert.Top, "top", If(d.PosVert = xlPosVert.Center, "center", ""))
                Dim align As String = "<alignment" & If(horz <> "", " horizontal=""" & horz & """", "") & If(vert <> "", " vertical=""" & vert & """", "") &
                    If(d.Wrap, " wrapText=""1""", "") & If(d.Fit, " shrinkToFit=""1""", "") & "/>"
                xfs.AppendFormat("<xf numFmtId=""{0}"" fontId=""{1}"" fillId=""{2}"" borderId=""{4}"" xfId=""0"" applyNumberFormat=""1"" applyFont=""1"" applyFill=""1"" applyBorder=""1"" applyAlignment=""1"">{3}</xf>", numFmtId, fontId, fillId, align, borderId)
            Next
            Dim sb As New StringBuilder("<?xml version=""1.0"" encoding=""UTF-8"" standalone=""yes""?><styleSheet xmlns=""http://schemas.openxmlformats.org/spreadsheetml/2006/main"">")
            If numFmts.Count > 0 Then
                sb.AppendFormat("<numFmts count=""{0}"">", numFmts.Count)
                For i As Integer = 0 To numFmts.Count - 1
                    sb.AppendFormat("<numFmt numFmtId=""{0}"" formatCode=""{1}""/>", 164 + i, Esc(numFmts(i)))
                Next
                sb.Append("</numFmts>")
            End If
            sb.AppendFormat("<fonts count=""{0}"">{1}</fonts>", fonts.Count, String.Concat(fonts))
            sb.AppendFormat("<fills count=""{0}"">{1}</fills>", fills.Count, String.Concat(fills))
            sb.AppendFormat("<borders count=""{0}"">{1}</borders>", borders.Count, String.Concat(borders))
            sb.Append("<cellStyleXfs count=""1""><xf numFmtId=""0"" fontId=""0"" fillId=""0"" borderId=""0""/></cellStyleXfs>")
            sb.AppendFormat("<cellXfs count=""{0}"">{1}</cellXfs>", styles.Count, xfs)
            sb.Append("<cellStyles count=""1""><cellStyle name=""Normal"" xfId=""0"" builtinId=""0""/></cellStyles></styleSheet>")
            Return sb.ToString()
        End Function

#End Region

#Region "Read"

        Public Shared Function Read(ByVal path As String) As XlsBook
            Dim book As New XlsBook()
            Using zip As ZipArchive = ZipFile.OpenRead(path)
                Dim wb As XDocument = Load(zip, "xl/workbook.xml")
                Dim rels As XDocument = Load(zip, "xl/_rels/workbook.xml.rels")
                Dim targets As New Dictionary(Of String, String)()
                If rels IsNot Nothing Then
                    For Each r As XElement In rels.Root.Elements(NsPkgRel + "Relationship")
                        targets(CStr(r.Attribute("Id"))) = CStr(r.Attribute("Target"))
                    Next
                End If
                Dim sharedStrings As New List(Of String)()
                Dim sst As XDocument = Load(zip, "xl/sharedStrings.xml")
                If sst IsNot Nothing Then
                    For Each si As XElement In sst.Root.Elements(NsMain + "si")
                        sharedStrings.Add(String.Concat(si.Descendants(NsMain + "t").Select(Function(t) t.Value)))
                    Next
                End If
                Dim formats As List(Of XlsCellData) = ReadStyles(Load(zip, "xl/styles.xml"))
                For Each sh As XElement In wb.Root.Element(NsMain + "sheets").Elements(NsMain + "sheet")
                    Dim s As New XlsSheet(CStr(sh.Attribute("name")))
                    book.Sheets.Add(s)
                    Dim target As String = Nothing
                    If Not targets.TryGetValue(CStr(sh.Attribute(NsRel + "id")), target) Then Continue For
                    target = If(target.StartsWith("/"), target.Substring(1), "xl/" & target)
                    Dim doc As XDocument = Load(zip, target)
                    If doc IsNot Nothing Then ReadSheet(doc, s, sharedStrings, formats)
                Next
            End Using
            Return book
        End Function

        Private Shared Function Load(ByVal zip As ZipArchive, ByVal name As String) As XDocument
            Dim e As ZipArchiveEntry = zip.GetEntry(name)
            If e Is Nothing Then Return Nothing
            Using st As Stream = e.Open()
                Return XDocument.Load(st)
            End Using
        End Function

        Private Shared Function ReadStyles(ByVal doc As XDocument) As List(Of XlsCellData)
            Dim list As New List(Of XlsCellData)()
            If doc Is Nothing Then Return list
            Dim fmts As New Dictionary(Of Integer, String)()
            Dim nf As XElement = doc.Root.Element(NsMain + "numFmts")
            If nf IsNot Nothing Then
                For Each f As XElement In nf.Elements(NsMain + "numFmt")
                    fmts(CInt(f.Attribute("numFmtId"))) = CStr(f.Attribute("formatCode"))
                Next
            End If
            Dim fonts As New List(Of XElement)()
            Dim fe As XElement = doc.Root.Element(NsMain + "fonts")
            If fe IsNot Nothing Then fonts.AddRange(fe.Elements(NsMain + "font"))
            Dim xfs As XElement = doc.Root.Element(NsMain + "cellXfs")
            If xfs Is Nothing Then Return list
            For Each xf As XElement In xfs.Elements(NsMain + "xf")
                Dim d As New XlsCellData()
                Dim id As Integer = CInt(If(CStr(xf.Attribute("numFmtId")), "0"))
                If fmts.ContainsKey(id) Then d.Format = fmts(id)
                Dim fontId As Integer = CInt(If(CStr(xf.Attribute("fontId")), "0"))
                If fontId < fonts.Count Then
                    Dim sz As XElement = fonts(fontId).Element(NsMain + "sz")
                    If sz IsNot Nothing Then d.FontPoint = Double.Parse(CStr(sz.Attribute("val")), Inv)
                    If fonts(fontId).Element(NsMain + "b") IsNot Nothing Then d.FontStyle = d.FontStyle Or 1
                    If fonts(fontId).Element(NsMain + "i") IsNot Nothing Then d.FontStyle = d.FontStyle Or 2
                End If
                Dim al As XElement = xf.Element(NsMain + "alignment")
                If al IsNot Nothing Then
                    Select Case CStr(al.Attribute("horizontal"))
                        Case "left" : d.PosHorz = xlPosHorz.Left
                        Case "center" : d.PosHorz = xlPosHorz.Center
                        Case "right" : d.PosHorz = xlPosHorz.Right
                        Case "fill" : d.PosHorz = xlPosHorz.xlPosHFill
                        Case "justify" : d.PosHorz = xlPosHorz.Justify
                        Case "centerContinuous" : d.PosHorz = xlPosHorz.xlPosHCenterAcrossSel
                        Case "distributed" : d.PosHorz = xlPosHorz.phEven
                    End Select
                    Select Case CStr(al.Attribute("vertical"))
                        Case "top" : d.PosVert = xlPosVert.Top
                        Case "center" : d.PosVert = xlPosVert.Center
                    End Select
                    d.Wrap = CStr(al.Attribute("wrapText")) = "1"
                    d.Fit = CStr(al.Attribute("shrinkToFit")) = "1"
                End If
                list.Add(d)
            Next
            Return list
        End Function

        Private Shared Sub ReadSheet(ByVal doc As XDocument, ByVal s As XlsSheet, ByVal sharedStrings As List(Of String), ByVal formats As List(Of XlsCellData))
            Dim cols As XElement = doc.Root.Element(NsMain + "cols")
            If cols IsNot Nothing Then
                For Each c As XElement In cols.Elements(NsMain + "col")
                    If c.Attribute("width") Is Nothing Then Continue For
                    For i As Integer = CInt(c.Attribute("min")) To Math.Min(CInt(c.Attribute("max")), 256)
                        s.ColWidths(i - 1) = Double.Parse(CStr(c.Attribute("width")), Inv)
                    Next
                Next
            End If
            For Each row As XElement In doc.Root.Element(NsMain + "sheetData").Elements(NsMain + "row")
                Dim r As Integer = CInt(row.Attribute("r")) - 1
                If row.Attribute("ht") IsNot Nothing AndAlso CStr(row.Attribute("customHeight")) = "1" Then s.RowHeights(r) = Double.Parse(CStr(row.Attribute("ht")), Inv)
                For Each c As XElement In row.Elements(NsMain + "c")
                    Dim rc As Integer() = XlsRange.ParseRef(CStr(c.Attribute("r")))
                    Dim si As Integer = CInt(If(CStr(c.Attribute("s")), "0"))
                    Dim d As XlsCellData = If(si < formats.Count, formats(si).Clone(), New XlsCellData())
                    Dim t As String = If(CStr(c.Attribute("t")), "n")
                    Dim v As XElement = c.Element(NsMain + "v")
                    Dim f As XElement = c.Element(NsMain + "f")
                    If f IsNot Nothing AndAlso f.Value <> "" Then d.Formula = f.Value
                    Select Case t
                        Case "s" : If v IsNot Nothing Then d.Value = sharedStrings(CInt(v.Value))
                        Case "inlineStr" : d.Value = String.Concat(c.Descendants(NsMain + "t").Select(Function(x) x.Value))
                        Case "str" : If v IsNot Nothing Then d.Value = v.Value
                        Case "b" : If v IsNot Nothing Then d.Value = (v.Value = "1")
                        Case Else : If v IsNot Nothing AndAlso v.Value <> "" Then d.Value = Decimal.Parse(v.Value, NumberStyles.Float, Inv)
                    End Select
                    s.Cells(XlsSheet.Key(rc(0), rc(1))) = d
                Next
            Next
            Dim mc As XElement = doc.Root.Element(NsMain + "mergeCells")
            If mc IsNot Nothing Then
                For Each m As XElement In mc.Elements(NsMain + "mergeCell")
                    s.Merges.Add(XlsRange.Parse(CStr(m.Attribute("ref"))))
                Next
            End If
        End Sub

#End Region

    End Class

End Namespace
