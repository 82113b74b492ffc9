Imports System.Drawing
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
Imports Jalnorex.Ixvorio.Framework.Data

Namespace Jalnorex.Ixvorio.Framework.Report.Engine

    ''' <summary>
    ''' 罫線の太さ（帳票の線）
    ''' </summary>
    Public NotInheritable Class Pap05Const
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
        ''' <summary>出力情報（編集クラス名と帳票データ）</summary>
        Public Property OutputInfo As OutputInfoItem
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

        ''' <summary>
        ''' セクションを均等割付の対象にする：その書式設定のたびに、JustifyFull が True の
        ''' ラベル・テキストボックスを JustifyLength（半角文字数）に割り付ける。
        ''' </summary>
        Public Sub JustifyFieldInit(ByVal sect As Section)
            If sect Is Nothing OrElse m_JustifySections.Contains(sect) Then
                Return
            End If
            m_JustifySections.Add(sect)
            AddHandler sect.Format, AddressOf JustifySection_Format
        End Sub

        Private Sub JustifySection_Format(ByVal sender As Object, ByVal e As EventArgs)
            Dim sect As Section = DirectCast(sender, Section)
            For Each ctrl As ARControl In sect.Controls
                If TypeOf ctrl Is ARTextControl AndAlso DirectCast(ctrl, ARTextControl).JustifyFull Then
                    Dim tc As ARTextControl = DirectCast(ctrl, ARTextControl)
                    tc.Text = JustifyText(tc.Text, JustifyLength \ 2)
                End If
            Next
        End Sub

        ''' <summary>
        ''' 明細の書式設定：交互色を付ける（奇数行 KougoColor1、偶数行 KougoColor2）
        ''' </summary>
        Public Sub DetailFormat(ByVal sender As Object, ByVal e As EventArgs)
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
        Public Sub JustifyFull(ByVal ctrl As ARTextControl, ByVal shrink As Boolean, ByVal fontSize As Single, ByVal marginLeft As Single, ByVal marginRight As Single)
            If ctrl Is Nothing OrElse fontSize <= 0 Then
                Return
            End If
            ' 全角1文字の幅は文字の大きさ(pt)、1inch = 72pt
            Dim capacity As Integer = CInt(Math.Floor((ctrl.Width - marginLeft - marginRight) * 72.0! / fontSize))
            Dim text As String = If(ctrl.Text, String.Empty).Trim()
            If text.Length > capacity Then
                ctrl.ShrinkToFit = shrink
                Return
            End If
            ctrl.Text = JustifyText(text, capacity)
        End Sub

        ''' <summary>文字の間に全角空白を入れて capacity 文字にする</summary>
        Private Shared Function JustifyText(ByVal value As String, ByVal capacity As Integer) As String
            Dim text As String = If(value, String.Empty).Trim()
            If text.Length <= 1 OrElse text.Length >= capacity OrElse text.Contains(vbLf) Then
                Return text
            End If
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

        ''' <summary>線の太さを設定する</summary>
        Public Sub SetLineWeight(ByVal target As Line, ByVal weight As FwkConst.LineWeight)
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
                If richTextOnly AndAlso Not TypeOf ctrl Is RichTextBox Then
                    Continue For
                End If
                If TypeOf ctrl Is ARTextControl Then
                    Dim tc As ARTextControl = DirectCast(ctrl, ARTextControl)
                    Dim f As Font = tc.Font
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

        Private ReadOnly m_Pages As New List(Of GrapeCity.ActiveReports.Document.Section.Page)()

        Public Sub New()
            MyBase.New()
            AddHandler Me.ReportStart, AddressOf Controller_ReportStart
            AddHandler Me.ReportEnd, AddressOf Controller_ReportEnd
        End Sub

        ''' <summary>
        ''' 帳票を実行し、そのページを加える
        ''' </summary>
        Public Sub AddDocument(ByVal report As AREditBase, ByVal info As OutputInfoItem)
            report.UserContext = Me.UserContext
            report.OutputInfo = info
            report.Run(False)
            m_Pages.AddRange(report.Document.Pages)
        End Sub

        Private Sub Controller_ReportStart(ByVal sender As Object, ByVal e As EventArgs)
            m_Pages.Clear()
        End Sub

        Private Sub Controller_ReportEnd(ByVal sender As Object, ByVal e As EventArgs)
            Me.Document.Pages.Clear()
            Me.Document.Pages.AddRange(m_Pages)
        End Sub

    End Class

End Namespace
