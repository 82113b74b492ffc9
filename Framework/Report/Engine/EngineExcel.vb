' Excel engine. The first FormOpen creates one workbook named under the temp folder's ReportPrint
' directory and lays it out with an ExcelForm class for the form name if one loads, otherwise with
' one sheet named after the form. Later FormOpen calls keep writing to that same book. Edit
' classes write cells through Cell or xlsCreator and style ranges through the line and color
' methods, while the base class still collects page items alongside. Output writes the book only
' for ExcelF and otherwise falls back to the base document.
Imports Jalnorex.Ixvorio.Framework.Data

Namespace Jalnorex.Ixvorio.Framework.Report.Engine

    ''' <summary>
    ''' Excel出力の帳票エンジン。編集クラスは xlsCreator のセルに直接書き、
    ''' 罫線と色はこのエンジンを通して付ける。出力でブックを .xlsx に書く。
    ''' </summary>
    Public Class EngineExcel
        Inherits EngineBase

        ''' <summary>
        ''' Created on the first FormOpen and kept afterwards, so the cell, sheet and style methods
        ''' need FormOpen to have been called first.
        ''' </summary>
        Private m_XlsCreator As ExcelCreator.XlsCreator
        ''' <summary>定義体のクラスのないブックの最初のシート（帳票名の空のシート）がまだ選ばれていない</summary>
        Private m_FormSheet As Boolean

        ''' <summary>出力中のブック</summary>
        Public ReadOnly Property xlsCreator As ExcelCreator.XlsCreator
            Get
                Return m_XlsCreator
            End Get
        End Property

        ''' <summary>
        ''' ブックを開く（初回は新しいブックを作り、定義体のクラスがあればそのシートと見出しを置く。以降は同じブックに書く）
        ''' </summary>
        Public Overrides Sub FormOpen(ByVal formName As String, Optional ByVal newPage As Boolean = True)
            ' The base page is opened too, so base page items are still collected next to the
            ' workbook.
            MyBase.FormOpen(formName, newPage)
            If m_XlsCreator Is Nothing Then
                m_XlsCreator = New ExcelCreator.XlsCreator()
                ' The file name is the form name, a hyphen and the time to the millisecond. The
                ' ReportPrint folder is only created in Output, before the book is closed.
                m_XlsCreator.CreateBook(IO.Path.Combine(IO.Path.GetTempPath(), "ReportPrint", formName & "-" & DateTime.Now.ToString("yyyyMMdd-HHmmss-fff") & ".xlsx"), 1)
                ' A type from LoadEditType lays out the book only if it implements ExcelForm, and
                ' it is created through its parameterless constructor.
                Dim form As Type = ReportOutput.LoadEditType(formName)
                If form IsNot Nothing AndAlso GetType(ExcelForm).IsAssignableFrom(form) Then
                    DirectCast(Activator.CreateInstance(form), ExcelForm).Lay(m_XlsCreator)
                Else
                    ' With no layout class, the single sheet takes the form name, and m_FormSheet
                    ' marks it for reuse by the first Sheet call.
                    m_XlsCreator.SheetName = formName
                    m_FormSheet = True
                End If
            End If
        End Sub

        ''' <summary>出力先のシートを選ぶ（なければ加える。定義体のないブックで初めて選ぶシートは、帳票名の空のシートをそれにする）</summary>
        Public Overrides Sub Sheet(ByVal sheetName As String)
            ' There are three cases. An existing name selects that sheet. A missing name while the
            ' form sheet is unclaimed renames sheet 0. Any other missing name adds a sheet. Every
            ' call clears m_FormSheet, so after the first call a missing name always adds a sheet.
            Dim no As Integer = FindSheet(sheetName)
            If no < 0 AndAlso m_FormSheet Then
                no = 0
                ' Sheet 0 is selected before renaming, because SheetName is read and written for
                ' the current sheet, as FindSheet relies on.
                m_XlsCreator.SheetNo = no
                m_XlsCreator.SheetName = sheetName
            ElseIf no < 0 Then
                no = m_XlsCreator.AddSheet(sheetName)
            End If
            m_FormSheet = False
            m_XlsCreator.SheetNo = no
        End Sub

        ''' <summary>シートを削除する</summary>
        Public Overrides Sub SheetDelete(ByVal sheetName As String)
            Dim no As Integer = FindSheet(sheetName)
            ' A missing name does nothing, and this method never deletes the only remaining sheet.
            If no >= 0 AndAlso m_XlsCreator.SheetCount > 1 Then
                m_XlsCreator.DeleteSheet(no)
            End If
        End Sub

        ''' <summary>右寄せ</summary>
        Public ReadOnly Property PosHorzRight As ExcelCreator.xlPosHorz
            Get
                Return ExcelCreator.xlPosHorz.Right
            End Get
        End Property

        ''' <summary>左寄せ</summary>
        Public ReadOnly Property PosHorzLeft As ExcelCreator.xlPosHorz
            Get
                Return ExcelCreator.xlPosHorz.Left
            End Get
        End Property

        ''' <summary>中央揃え</summary>
        Public ReadOnly Property PosHorzCenter As ExcelCreator.xlPosHorz
            Get
                Return ExcelCreator.xlPosHorz.Center
            End Get
        End Property

        ''' <summary>均等割付</summary>
        Public ReadOnly Property PosHorzJustified As ExcelCreator.xlPosHorz
            Get
                Return ExcelCreator.xlPosHorz.Justify
            End Get
        End Property

        ''' <summary>セル（範囲）</summary>
        Public Function Cell(ByVal address As String) As ExcelCreator.XlsCell
            Return m_XlsCreator.Cell(address)
        End Function

        ''' <summary>
        ''' 範囲に罫線を引く（position は FwkConst.xlBoxType：外枠、全て、外側の下・左・上。color は Excelの色番号、負は自動）
        ''' </summary>
        Public Sub LineSetting(ByVal address As String, ByVal position As Integer, ByVal style As Integer, ByVal color As Integer)
            ' position indexes this array in the order given in the summary, so 0 selects Box and
            ' 2 selects Bottom.
            RuleLines(address, {ExcelCreator.xlBoxPlace.Box, ExcelCreator.xlBoxPlace.Ltc, ExcelCreator.xlBoxPlace.Bottom, ExcelCreator.xlBoxPlace.Left, ExcelCreator.xlBoxPlace.Top}, position, style, color)
        End Sub

        ''' <summary>範囲の一辺（上・下・左・右）または内側（横・縦）に罫線を引く（color は Excelの色番号、負は自動）</summary>
        Public Sub LineSetting(ByVal address As String, ByVal position As FwkConst.LinePosition, ByVal style As Integer, ByVal color As Integer)
            ' The LinePosition value is used as an index into this array, so 3 selects Right and 4
            ' selects InsideH.
            RuleLines(address, {ExcelCreator.xlBoxPlace.Top, ExcelCreator.xlBoxPlace.Bottom, ExcelCreator.xlBoxPlace.Left, ExcelCreator.xlBoxPlace.Right, ExcelCreator.xlBoxPlace.InsideH, ExcelCreator.xlBoxPlace.InsideV}, position, style, color)
        End Sub

        ''' <summary>places(position) の罫線を引く（places にない position は範囲の確認のみ）</summary>
        Private Sub RuleLines(ByVal address As String, ByVal places As ExcelCreator.xlBoxPlace(), ByVal position As Integer, ByVal style As Integer, ByVal color As Integer)
            ' A position outside the array draws nothing, but the range is still looked up.
            If position < 0 OrElse position >= places.Length Then
                m_XlsCreator.Cell(address)
                Return
            End If
            ' A negative color is clamped to 0 before the cast, so -1 is passed as 0.
            m_XlsCreator.Cell(address).Attr.Box(places(position), CType(style, ExcelCreator.xlBorderStyle), CType(Math.Max(color, 0), ExcelCreator.xlColor))
        End Sub

        ''' <summary>範囲の背景色（Excelの色番号）</summary>
        Public Sub BackColorSetting(ByVal address As String, ByVal exColor As Integer)
            ' A negative color leaves the range unchanged, unlike LineSetting, which clamps it to
            ' 0.
            If exColor < 0 Then
                Return
            End If
            m_XlsCreator.Cell(address).Attr.BackColor = CType(exColor, ExcelCreator.xlColor)
        End Sub

        ''' <summary>範囲の文字色（Excelの色番号）</summary>
        Public Sub ForeColorSetting(ByVal address As String, ByVal exColor As Integer)
            If exColor < 0 Then
                Return
            End If
            m_XlsCreator.Cell(address).Attr.FontColor = CType(exColor, ExcelCreator.xlColor)
        End Sub

        ''' <summary>列を削除する（0始まりの列番号から count 列）</summary>
        Public Sub ColumnDelete(ByVal column As Integer, ByVal count As Integer)
            m_XlsCreator.ColumnDelete(column, count)
        End Sub

        ''' <summary>セルの配置（0始まりの行・列）</summary>
        Public Sub CellVAlign(ByVal row As Integer, ByVal column As Integer, ByVal align As VAlign)
            ' Pos takes the column first and then the row, so the arguments are swapped here.
            Dim attr As ExcelCreator.XlsAttr = m_XlsCreator.Pos(column, row).Attr
            ' Only Top_Left is handled, and any other value leaves the alignment unchanged.
            Select Case align
                Case VAlign.Top_Left
                    attr.PosVert = ExcelCreator.xlPosVert.Top
                    attr.PosHorz = ExcelCreator.xlPosHorz.Left
            End Select
        End Sub

        ''' <summary>印刷時刻と著作権表示をヘッダに書く</summary>
        Public Sub DrawInfo(ByVal timeStamp As String, ByVal align As FwkConst.ReportAlign, ByVal imagePath As String)
            ' Only the time stamp is recorded, as a base page item named by the align value.
            ' imagePath is not used and nothing is written to the workbook here.
            If Not String.IsNullOrEmpty(timeStamp) Then
                AddItem("Info", align.ToString(), timeStamp)
            End If
        End Sub

        ''' <summary>
        ''' ブックを一時フォルダの .xlsx に書く（印刷・プレビューはページの内容をファイルに書く）
        ''' </summary>
        Public Overrides Function Output(ByVal kind As OutputSyurui, ByVal filePath As String) As String
            ' Before any FormOpen, or for any kind other than ExcelF, output goes through the base
            ' document instead of the workbook.
            If m_XlsCreator Is Nothing OrElse kind <> OutputSyurui.ExcelF Then
                Return MyBase.Output(kind, filePath)
            End If
            FormClose()
            ' This makes sure the folder of the name given to CreateBook exists before
            ' CloseBook(True) writes the book. filePath is ignored, and the temp file's path is
            ' returned.
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(m_XlsCreator.FileName))
            m_XlsCreator.CloseBook(True)
            Return m_XlsCreator.FileName
        End Function

        Private Function FindSheet(ByVal sheetName As String) As Integer
            ' The current sheet is saved and restored in Finally, so the search leaves the
            ' selection unchanged even when it returns early or throws.
            Dim current As Integer = m_XlsCreator.SheetNo
            Try
                For i As Integer = 0 To m_XlsCreator.SheetCount - 1
                    m_XlsCreator.SheetNo = i
                    ' The comparison is ordinal, so "Sheet1" and "sheet1" are different names.
                    If String.Equals(m_XlsCreator.SheetName, sheetName, StringComparison.Ordinal) Then
                        Return i
                    End If
                Next
            Finally
                m_XlsCreator.SheetNo = current
            End Try
            Return -1
        End Function

    End Class

    ''' <summary>セルの配置</summary>
    Public Enum VAlign
        ''' <summary>上・左寄せ</summary>
        Top_Left = 0
    End Enum

End Namespace
