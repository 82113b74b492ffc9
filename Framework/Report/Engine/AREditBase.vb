' Provides a base class for ActiveReports section-report editors, with helpers that reshape the
' layout while the report runs. The helpers justify text to a fixed width, color detail rows in
' alternation, resize sections, and widen or hide columns bounded by controls named _k{n}.
' Justification and coloring are driven by section Format events, so the public format handlers
' take effect only when they are attached to sections. JustifyFieldInit attaches a handler itself.
' Some state is kept per instance, such as design heights captured on the first resize and the
' detail count. The controller subclass runs child reports and replaces its own pages with theirs
' at ReportEnd.
Imports System.Drawing
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
Imports Jalnorex.Ixvorio.Framework.Data

Namespace Jalnorex.Ixvorio.Framework.Report.Engine

    ''' <summary>
    ''' 罫線の太さ（帳票の線）
    ''' </summary>
    Public NotInheritable Class Pap05Const
        ''' <summary>
        ''' The private constructor keeps this holder of constants from being instantiated.
        ''' </summary>
        Private Sub New()
        End Sub
        ''' <summary>細線</summary>
        Public Const LineWeight_0 As FwkConst.LineWeight = FwkConst.LineWeight.Normal
        ''' <summary>太線</summary>
        Public Const LineWeight_2 As FwkConst.LineWeight = FwkConst.LineWeight.Bold
    End Class

    ''' <summary>
    ''' セクションレポートによる帳票編集クラスの基本クラス。
    ''' エンジンが UserContext と OutputInfo を設定して Run する。
    ''' </summary>
    Public Class AREditBase
        Inherits SectionReport

        ''' <summary>均等割付をするセクション</summary>
        Private ReadOnly m_JustifySections As New List(Of Section)()
        ''' <summary>DetailFormat で数えた明細数（交互色用）</summary>
        Private m_DetailCount As Integer

        ''' <summary>利用者情報</summary>
        Public Property UserContext As UserContextData
        ''' <summary>出力情報（編集クラス名と帳票データ）。サブレポートは作られたときの空の出力情報に Customize を受け取ります</summary>
        Public Property OutputInfo As OutputInfoItem = New OutputInfoItem()
        ''' <summary>交互色（奇数行）</summary>
        Public Property KougoColor1 As Color = Color.Transparent
        ''' <summary>交互色（偶数行）</summary>
        Public Property KougoColor2 As Color = Color.Transparent
        ''' <summary>明細に交互色を付ける場合True</summary>
        Public Property IsKougoColorPrint As Boolean = True
        ''' <summary>均等割付の項目数（0は未初期化）</summary>
        Public Property JustifyFieldCount As Integer
        ''' <summary>均等割付の長さ（半角文字数）</summary>
        Public Property JustifyLength As Integer
        ''' <summary>帳票の総ページ数（帳票が計算して設定する）</summary>
        Public Property MaxPages As Long

        ''' <summary>エンジンが帳票を実行する直前（ReportStart の前）に発生する</summary>
        Public Event BeforeReportStart As EventHandler

        ''' <summary>
        ''' BeforeReportStart を発生させてから帳票を実行する
        ''' </summary>
        Friend Sub RunReport()
            ' The event is raised before Run, so its handlers see the report before any section is
            ' formatted.
            RaiseEvent BeforeReportStart(Me, EventArgs.Empty)
            Me.Run(False)
        End Sub

        ''' <summary>
        ''' セクションを均等割付の対象にする：その書式設定のたびに、JustifyFull が True の
        ''' ラベル・テキストボックスを JustifyLength（半角文字数）に割り付ける。
        ''' </summary>
        Public Sub JustifyFieldInit(ByVal sect As Section)
            ' Registering a section twice would attach a second Format handler and justify its
            ' text twice per format. The list prevents that, and it also tells SectionFormat to
            ' skip the section.
            If sect Is Nothing OrElse m_JustifySections.Contains(sect) Then
                Return
            End If
            m_JustifySections.Add(sect)
            AddHandler sect.Format, AddressOf JustifySection_Format
        End Sub

        Private Sub JustifySection_Format(ByVal sender As Object, ByVal e As EventArgs)
            JustifySection(DirectCast(sender, Section))
        End Sub

        ''' <summary>セクションの JustifyFull の項目を JustifyLength に割り付ける</summary>
        Private Sub JustifySection(ByVal sect As Section)
            ' JustifyLength counts half-width characters; zero or less turns this justification
            ' off.
            If JustifyLength <= 0 Then
                Return
            End If
            For Each ctrl As ARControl In sect.Controls
                ' Only text controls with JustifyFull set are touched; other controls in the
                ' section are left alone.
                If TypeOf ctrl Is ARTextControl AndAlso DirectCast(ctrl, ARTextControl).JustifyFull Then
                    Dim tc As ARTextControl = DirectCast(ctrl, ARTextControl)
                    ' Integer halving turns half-width length into full-width slots: JustifyLength
                    ' 10 gives 5, so a two-character text becomes its first character, three
                    ' full-width spaces and its second character.
                    tc.Text = JustifyText(tc.Text, JustifyLength \ 2)
                End If
            Next
        End Sub

        ''' <summary>
        ''' セクションの書式設定：JustifyFieldInit していないセクションの均等割付をする
        ''' </summary>
        Private Sub SectionFormat(ByVal sender As Object)
            ' Sections registered through JustifyFieldInit are justified by their own handler, so
            ' they are skipped here to avoid doing it twice. A sender that is not a Section is
            ' ignored.
            If TypeOf sender Is Section AndAlso Not m_JustifySections.Contains(DirectCast(sender, Section)) Then
                JustifySection(DirectCast(sender, Section))
            End If
        End Sub

        ''' <summary>レポートヘッダの書式設定（均等割付）</summary>
        Public Sub ReportHeaderFormat(ByVal sender As Object, ByVal e As EventArgs)
            SectionFormat(sender)
        End Sub

        ''' <summary>ページヘッダの書式設定（均等割付）</summary>
        Public Sub PageHeaderFormat(ByVal sender As Object, ByVal e As EventArgs)
            SectionFormat(sender)
        End Sub

        ''' <summary>グループヘッダの書式設定（均等割付）</summary>
        Public Sub GroupHeaderFormat(ByVal sender As Object, ByVal e As EventArgs)
            SectionFormat(sender)
        End Sub

        ''' <summary>
        ''' 明細の書式設定：均等割付と交互色（奇数行 KougoColor1、偶数行 KougoColor2）
        ''' </summary>
        Public Sub DetailFormat(ByVal sender As Object, ByVal e As EventArgs)
            SectionFormat(sender)
            ' The count rises on every detail, even when coloring is off. The first detail is 1
            ' (odd, KougoColor1), the second is 2 (KougoColor2), and so on.
            m_DetailCount += 1
            If Not IsKougoColorPrint OrElse Not TypeOf sender Is Section Then
                Return
            End If
            DirectCast(sender, Section).BackColor = If(m_DetailCount Mod 2 = 1, KougoColor1, KougoColor2)
        End Sub

        ''' <summary>
        ''' 項目の文字を幅いっぱいに均等割付する
        ''' </summary>
        ''' <param name="ctrl">ラベルまたはテキストボックス</param>
        ''' <param name="shrink">幅に入らない場合に縮小する</param>
        ''' <param name="fontSize">文字の大きさ(pt)</param>
        ''' <param name="marginLeft">左の余白(inch)</param>
        ''' <param name="marginRight">右の余白(inch)</param>
        Public Sub JustifyFull(ByVal ctrl As ARTextControl, ByVal shrink As Boolean, ByVal fontSize As Single, Optional ByVal marginLeft As Single = 0!, Optional ByVal marginRight As Single = 0!)
            If ctrl Is Nothing OrElse fontSize <= 0 Then
                Return
            End If
            ' 全角1文字の幅は文字の大きさ(pt)、1inch = 72pt
            Dim capacity As Integer = CInt(Math.Floor((ctrl.Width - marginLeft - marginRight) * 72.0! / fontSize))
            Dim text As String = If(ctrl.Text, String.Empty).Trim()
            ' 空の項目はそのまま（値の DBNull を空文字に変えない）
            If text.Length = 0 Then
                Return
            End If
            ' Text that is too long is not justified; ShrinkToFit is set from shrink and the text
            ' stays as it was.
            If text.Length > capacity Then
                ctrl.ShrinkToFit = shrink
                Return
            End If
            ctrl.Text = JustifyText(text, capacity)
        End Sub

        ''' <summary>文字の間に全角空白を入れて capacity 文字にする</summary>
        Private Shared Function JustifyText(ByVal value As String, ByVal capacity As Integer) As String
            Dim text As String = If(value, String.Empty).Trim()
            ' A single character, text already as long as capacity, or text with a line feed is
            ' returned trimmed but not spaced.
            If text.Length <= 1 OrElse text.Length >= capacity OrElse text.Contains(vbLf) Then
                Return text
            End If
            ' Spaces are spread over the gaps between characters, and the remainder goes to the
            ' leftmost gaps. Three characters with capacity 8 give 2 gaps and 5 spaces, so the
            ' first gap gets 3 and the second gets 2, for 8 characters in all.
            Dim gaps As Integer = text.Length - 1
            Dim spaces As Integer = capacity - text.Length
            Dim sb As New System.Text.StringBuilder()
            For i As Integer = 0 To text.Length - 1
                sb.Append(text(i))
                If i < gaps Then
                    sb.Append("　"c, spaces \ gaps + If(i < spaces Mod gaps, 1, 0))
                End If
            Next
            Return sb.ToString()
        End Function

        ''' <summary>
        ''' 文字が maxLength（半角換算の桁数）を超える場合、入るように文字を小さくする。
        ''' 超えない場合は defaultFontSize に戻す。
        ''' </summary>
        Public Sub TextAutoReduction(ByVal ctrl As ARTextControl, ByVal defaultFontSize As Single, ByVal maxLength As Integer)
            Dim length As Integer = 0
            For Each c As Char In If(ctrl.Text, String.Empty)
                ' Characters below U+0100 and half-width katakana (U+FF61 to U+FF9F) count as one
                ' column; every other character counts as two.
                length += If(AscW(c) < &H100 OrElse (AscW(c) >= &HFF61 AndAlso AscW(c) <= &HFF9F), 1, 2)
            Next
            Dim size As Single = defaultFontSize
            ' The size shrinks in proportion: default 12 pt, maxLength 10 and a counted length of
            ' 20 give 6 pt. Otherwise, or when maxLength is 0 or less, the default size is set,
            ' which undoes an earlier reduction.
            If maxLength > 0 AndAlso length > maxLength Then
                size = defaultFontSize * maxLength / length
            End If
            Dim f As Font = ctrl.Font
            ' A new Font is built because a Font's size cannot be changed in place; the family and
            ' style are kept.
            ctrl.Font = New Font(f.FontFamily, size, f.Style)
        End Sub

        ''' <summary>セクションの設計時の高さと項目の上端（SetSectionHeightAndArrangement の基準）</summary>
        Private ReadOnly m_DesignLayouts As New Dictionary(Of Section, Dictionary(Of ARControl, Single()))()
        Private ReadOnly m_DesignHeights As New Dictionary(Of Section, Single)()

        ''' <summary>
        ''' セクションの高さを height にし、項目を並べ直す：線は高さに比例して伸縮し、
        ''' その他の項目は新しい高さの中で上下中央に寄せる（高さの差の半分だけずらす）。
        ''' </summary>
        Public Sub SetSectionHeightAndArrangement(ByVal sect As Section, ByVal height As Single)
            ' The design layout is captured only on the first call for a section, so later calls
            ' scale from the original values instead of compounding.
            If Not m_DesignHeights.ContainsKey(sect) Then
                Dim layout As New Dictionary(Of ARControl, Single())()
                For Each ctrl As ARControl In sect.Controls
                    If TypeOf ctrl Is Line Then
                        Dim ln As Line = DirectCast(ctrl, Line)
                        layout(ctrl) = New Single() {ln.Y1, ln.Y2}
                    Else
                        layout(ctrl) = New Single() {ctrl.Top}
                    End If
                Next
                m_DesignLayouts(sect) = layout
                m_DesignHeights(sect) = sect.Height
            End If
            Dim designHeight As Single = m_DesignHeights(sect)
            For Each pair As KeyValuePair(Of ARControl, Single()) In m_DesignLayouts(sect)
                If TypeOf pair.Key Is Line Then
                    Dim ln As Line = DirectCast(pair.Key, Line)
                    ' Lines scale in proportion to height: going from a design height of 0.5 to
                    ' 1.0 doubles Y1 and Y2. A zero design height leaves lines as they are, which
                    ' avoids dividing by zero.
                    If designHeight > 0 Then
                        ln.Y1 = pair.Value(0) * height / designHeight
                        ln.Y2 = pair.Value(1) * height / designHeight
                    End If
                Else
                    ' Other controls move by half the height change, which keeps them vertically
                    ' centred. A top of 0.1 in a 0.5 section becomes 0.35 in a 1.0 section; when
                    ' shrinking, a negative result is clamped to 0.
                    pair.Key.Top = Math.Max(0, pair.Value(0) + (height - designHeight) / 2)
                End If
            Next
            sect.Height = height
        End Sub

        ''' <summary>画像ファイルを読む（ファイルを開いたままにしない）</summary>
        Public Function LoadImage(ByVal path As String) As Image
            ' Image.FromStream needs its stream for the life of the image. The image is therefore
            ' copied into a new Bitmap, so the stream and the first image can both be released and
            ' the file is not kept open.
            Using fs As New IO.FileStream(path, IO.FileMode.Open, IO.FileAccess.Read)
                Using img As Image = Image.FromStream(fs)
                    Return New Bitmap(img)
                End Using
            End Using
        End Function

        ''' <summary>線の太さを設定する</summary>
        Public Sub SetLineWeight(ByVal target As Line, ByVal weight As FwkConst.LineWeight)
            ' Lw_Half, Bold and Double get 0.5, 2.0 and 3.0; Normal and any other value get 1.0.
            Select Case weight
                Case FwkConst.LineWeight.Lw_Half
                    target.LineWeight = 0.5!
                Case FwkConst.LineWeight.Bold
                    target.LineWeight = 2.0!
                Case FwkConst.LineWeight.Double
                    target.LineWeight = 3.0!
                Case Else
                    target.LineWeight = 1.0!
            End Select
        End Sub

        ''' <summary>
        ''' 列 column の幅を width にする。列は名前が _k{n} で終わる縦線で区切られた帯（列 n は
        ''' _k{n-1} から _k{n} まで）。列の中の項目は幅に比例して伸縮し、右の項目はその差だけずれる。
        ''' </summary>
        Public Sub ColumnWidth(ByVal column As Integer, ByVal width As Single)
            Dim l As Single, r As Single
            ' If either border is not found, the layout is left unchanged.
            If Not ColumnBounds(column, l, r) Then
                Return
            End If
            ' Positions at or right of the right border shift by the width change. Positions
            ' inside the column are scaled from the left border, and positions at or left of the
            ' left border stay put. For l = 1, r = 3 and width 4 the scale is 2, so x = 2 maps to
            ' 3, x = 3 maps to 5 and x = 5 maps to 7.
            Dim scale As Single = If(r - l > 0, width / (r - l), 0)
            Dim map As Func(Of Single, Single) =
                Function(x As Single) If(x >= r - ColumnEpsilon, x + width - (r - l), If(x > l, l + (x - l) * scale, x))
            For Each sect As Section In Me.Sections
                For Each ctrl As ARControl In sect.Controls
                    ' The right edge is mapped from the original Left before Left is overwritten,
                    ' and the new width is taken from the two mapped edges.
                    Dim right As Single = map(ctrl.Left + ctrl.Width)
                    ctrl.Left = map(ctrl.Left)
                    ctrl.Width = right - ctrl.Left
                    ' A line's end points are mapped too, since its position is held in X1 and X2.
                    If TypeOf ctrl Is Line Then
                        Dim ln As Line = DirectCast(ctrl, Line)
                        ln.X1 = map(ln.X1)
                        ln.X2 = map(ln.X2)
                    End If
                Next
            Next
        End Sub

        ''' <summary>
        ''' 列 column の項目を表示・非表示にする。非表示の列は幅 0 に詰める（区切りの縦線は残す）。
        ''' </summary>
        Public Sub ColumnVisible(ByVal column As Integer, ByVal visible As Boolean)
            Dim l As Single, r As Single
            If Not ColumnBounds(column, l, r) Then
                Return
            End If
            For Each sect As Section In Me.Sections
                For Each ctrl As ARControl In sect.Controls
                    Dim a As Single = ctrl.Left
                    Dim b As Single = ctrl.Left + ctrl.Width
                    ' A line's horizontal extent comes from its end points rather than from Left
                    ' and Width.
                    If TypeOf ctrl Is Line Then
                        Dim ln As Line = DirectCast(ctrl, Line)
                        a = Math.Min(ln.X1, ln.X2)
                        b = Math.Max(ln.X1, ln.X2)
                    End If
                    ' A zero-width control on either border is treated as the separator line and
                    ' keeps its visibility.
                    Dim isBorder As Boolean = b - a < ColumnEpsilon AndAlso (Math.Abs(a - l) < ColumnEpsilon OrElse Math.Abs(a - r) < ColumnEpsilon)
                    ' 列の中の項目：左端と中央が列の中にある（見出しは列の区切り線を少しはみ出すことがある）
                    If a >= l - ColumnEpsilon AndAlso (a + b) / 2 <= r AndAlso Not isBorder Then
                        ctrl.Visible = visible
                    End If
                Next
            Next
            ' Hiding also collapses the column to width 0 and pulls the columns to its right
            ' leftward; showing it again only sets Visible and does not restore the width.
            If Not visible Then
                ColumnWidth(column, 0)
            End If
        End Sub

        Private Const ColumnEpsilon As Single = 0.01!

        ''' <summary>列 column の左右の区切り線の位置</summary>
        Private Function ColumnBounds(ByVal column As Integer, ByRef l As Single, ByRef r As Single) As Boolean
            Dim found As Integer = 0
            For Each sect As Section In Me.Sections
                For Each ctrl As ARControl In sect.Controls
                    ' Only controls whose name ends in _k followed by digits mark borders; the
                    ' digits give the border number.
                    Dim m As System.Text.RegularExpressions.Match = System.Text.RegularExpressions.Regex.Match(ctrl.Name, "_k(\d+)$")
                    If Not m.Success Then
                        Continue For
                    End If
                    Dim x As Single = If(TypeOf ctrl Is Line, DirectCast(ctrl, Line).X1, ctrl.Left)
                    Dim k As Integer = CInt(m.Groups(1).Value)
                    ' For each border the first match in section order wins. Bit 1 marks the left
                    ' border as found and bit 2 the right; column 2, for example, uses _k1 and
                    ' _k2.
                    If k = column - 1 AndAlso (found And 1) = 0 Then
                        l = x
                        found = found Or 1
                    ElseIf k = column AndAlso (found And 2) = 0 Then
                        r = x
                        found = found Or 2
                    End If
                Next
            Next
            ' Returns True only when both borders were found.
            Return found = 3
        End Function

        ''' <summary>全セクションの文字を太字（または標準）にする</summary>
        Public Sub SetBoldAll(ByVal bold As Boolean)
            For Each sect As Section In Me.Sections
                SetBold(sect, bold, False)
            Next
        End Sub

        ''' <summary>セクションのリッチテキストを太字（または標準）にする</summary>
        Public Overloads Sub SetBoldRichText(ByVal sect As Section, ByVal bold As Boolean)
            SetBold(sect, bold, True)
        End Sub

        Private Shared Sub SetBold(ByVal sect As Section, ByVal bold As Boolean, ByVal richTextOnly As Boolean)
            For Each ctrl As ARControl In sect.Controls
                ' In rich-text mode every control other than RichTextBox is skipped.
                If richTextOnly AndAlso Not TypeOf ctrl Is RichTextBox Then
                    Continue For
                End If
                If TypeOf ctrl Is ARTextControl Then
                    Dim tc As ARTextControl = DirectCast(ctrl, ARTextControl)
                    Dim f As Font = tc.Font
                    ' Or adds Bold and And Not removes it, so italic, underline and the other
                    ' style bits are kept.
                    tc.Font = New Font(f, If(bold, f.Style Or FontStyle.Bold, f.Style And Not FontStyle.Bold))
                End If
            Next
        End Sub

    End Class

    ''' <summary>
    ''' 複数の帳票をまとめて出力する編集クラスの基本クラス。ReportStart で AddDocument した帳票を
    ''' その場で実行し、そのページを順にこの帳票のページとする。
    ''' </summary>
    Public Class AREditControllerBase
        Inherits AREditBase

        ''' <summary>
        ''' Collects the pages of each child report run through AddDocument, in the order the
        ''' reports were added.
        ''' </summary>
        Private ReadOnly m_Pages As New List(Of GrapeCity.ActiveReports.Document.Section.Page)()

        Public Sub New()
            MyBase.New()
            ' Attaching the handlers in the constructor makes every run of a derived report
            ' collect and replace pages.
            AddHandler Me.ReportStart, AddressOf Controller_ReportStart
            AddHandler Me.ReportEnd, AddressOf Controller_ReportEnd
        End Sub

        ''' <summary>
        ''' 帳票を実行し、そのページを加える
        ''' </summary>
        Public Sub AddDocument(ByVal report As AREditBase, ByVal info As OutputInfoItem)
            ' The child receives this report's UserContext and the given OutputInfo before it
            ' runs, so it edits the caller's data.
            report.UserContext = Me.UserContext
            report.OutputInfo = info
            report.RunReport()
            ' The child's pages are kept after its run and become this report's pages at
            ' ReportEnd.
            m_Pages.AddRange(report.Document.Pages)
        End Sub

        Private Sub Controller_ReportStart(ByVal sender As Object, ByVal e As EventArgs)
            ' Clearing at the start drops pages left from an earlier run of the same instance.
            m_Pages.Clear()
        End Sub

        Private Sub Controller_ReportEnd(ByVal sender As Object, ByVal e As EventArgs)
            ' The controller's own generated pages are discarded and replaced by the collected
            ' child pages.
            Me.Document.Pages.Clear()
            Me.Document.Pages.AddRange(m_Pages)
        End Sub

    End Class

End Namespace
