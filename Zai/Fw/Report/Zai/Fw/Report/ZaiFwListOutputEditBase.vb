' Builds a tabular section report in code: the constructor lays out an A4 page header, detail and
' footer, and derived classes add columns and header lines placed from running offsets. Numeric
' formats are collected as columns are added and rewritten once at ReportStart. After
' AddKomonsakiNameText, the page header and detail Format handlers share m_Part and m_Group to
' start the HyoKbn 5 part on its own page and append its title to the client name. AddGroupTitle
' moves the header controls, so it must follow all AddColumn and AddHeaderText calls.
Imports GrapeCity.ActiveReports.SectionReportModel
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Namespace Zai.Fw.Report

    ''' <summary>
    ''' 表形式の帳票の基本クラス。ページヘッダに帳票名・見出しの文字・列見出しを、明細に列ごとの
    ''' 項目（帳票データの列名で結び付ける）を置く。派生クラスはコンストラクタで SetTitle と
    ''' AddColumn をし、ReportStart で AddHeaderText と DataSource（明細のテーブル）を設定する。
    ''' </summary>
    Public Class ZaiFwListOutputEditBase
        Inherits ZaiFwAREditBase

        ''' <summary>明細の1行の高さ(inch)</summary>
        Private Const RowHeight As Single = 0.2!
        ''' <summary>帳票名の行の高さ(inch)</summary>
        Private Const TitleHeight As Single = 0.35!

        ''' <summary>
        ''' WithEvents is needed for the Handles PageHeader.Format and Detail.Format clauses below
        ''' to attach.
        ''' </summary>
        Protected WithEvents PageHeader As PageHeader
        Protected WithEvents Detail As Detail
        Protected WithEvents PageFooter As PageFooter
        ''' <summary>帳票名</summary>
        Protected lblTitle As Label

        ''' <summary>次の列の左端(inch)</summary>
        Private m_ColumnLeft As Single
        ''' <summary>見出しの文字の数</summary>
        Private m_HeaderCount As Integer
        ''' <summary>数値の列の項目とその基本書式（ReportStart で出力スタイルの符号の書式にする）</summary>
        Private ReadOnly m_Formats As New Dictionary(Of TextBox, String)()
        ''' <summary>前の明細の部（NewPageByPart に渡した値）</summary>
        Private m_Part As Object
        ''' <summary>顧問先名の見出し（AddKomonsakiNameText で加えたとき）と顧問先名</summary>
        Private m_txtKomonsakiName As TextBox
        Private m_KomonsakiName As String
        ''' <summary>製造原価報告書の表題（製造原価の部のページの見出しに付ける）</summary>
        Private m_SeizogenkaHyodai As String
        ''' <summary>月ごとにページを改める帳票のその月の列（製造原価の部はその月の中でだけページを改める）と前の明細のその値</summary>
        Private m_GroupField As String
        ''' <summary>
        ''' Group value of the previous detail row, Nothing before the first row.
        ''' </summary>
        Private m_Group As Object

        Public Sub New()
            MyBase.New()
            Me.PageHeader = New PageHeader()
            Me.Detail = New Detail()
            Me.PageFooter = New PageFooter()
            Me.PageHeader.Name = "PageHeader"
            Me.Detail.Name = "Detail"
            Me.PageFooter.Name = "PageFooter"
            Me.lblTitle = New Label()
            Me.lblTitle.Name = "lblTitle"
            Me.lblTitle.Left = 0!
            Me.lblTitle.Top = 0!
            Me.lblTitle.Width = 7.5!
            Me.lblTitle.Height = TitleHeight
            Me.lblTitle.Style = "font-size: 14pt; text-align: center"
            Me.PageHeader.Controls.Add(Me.lblTitle)
            ' Title row plus one caption row (0.55 in); each AddHeaderText adds RowHeight, e.g.
            ' 0.75 in after one line.
            Me.PageHeader.Height = TitleHeight + RowHeight
            Me.Detail.Height = RowHeight
            Me.PageFooter.Height = 0!
            Me.PageSettings.Margins.Left = 0.4!
            Me.PageSettings.Margins.Right = 0.4!
            Me.PageSettings.Margins.Top = 0.4!
            Me.PageSettings.Margins.Bottom = 0.4!
            Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
            Me.PageSettings.PaperWidth = 8.268056!
            Me.PageSettings.PaperHeight = 11.69306!
            Me.PrintWidth = 7.5!
            ' AddGroupTitle inserts its header just before Detail in this section order.
            Me.Sections.Add(Me.PageHeader)
            Me.Sections.Add(Me.Detail)
            Me.Sections.Add(Me.PageFooter)
        End Sub

        ''' <summary>数値の列の書式に出力スタイルの負数の符号（△ または -）を付ける</summary>
        Private Sub ZaiFwListOutputEditBase_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
            ' Runs after the derived constructor has added its columns, so their registered
            ' formats are replaced by GetOutputFormat's result.
            For Each f As KeyValuePair(Of TextBox, String) In m_Formats
                f.Key.OutputFormat = GetOutputFormat(f.Value)
            Next
        End Sub

        ''' <summary>帳票の部（part：損益計算書、製造原価報告書など）の変わる明細を新しいページから始める（明細の Format で呼ぶ）</summary>
        Protected Sub NewPageByPart(ByVal part As Object)
            ' The first call never breaks; after that, any change does, e.g. parts False, False,
            ' True break before the third row. Object.Equals compares the boxed Booleans by value.
            Detail.NewPage = If(m_Part IsNot Nothing AndAlso Not Object.Equals(part, m_Part), NewPage.Before, NewPage.None)
            m_Part = part
        End Sub

        ''' <summary>
        ''' 顧問先名の見出しを加え、製造原価の部（帳票データの HyoKbn 5）を新しいページから出してそのページの見出しに
        ''' 表題 seizogenkaHyodai（出力スタイルの ShosaiSeizogenkaHyodai）を付ける。groupField は月ごとにページを改める帳票のその月の列
        ''' </summary>
        Protected Function AddKomonsakiNameText(ByVal komonsakiName As String, ByVal seizogenkaHyodai As Object, Optional ByVal groupField As String = Nothing) As TextBox
            m_KomonsakiName = komonsakiName
            ' Convert.ToString turns Nothing or DBNull into an empty string before RemoveSpace.
            m_SeizogenkaHyodai = Jalnorex.Ixvorio.Framework.Library.Strings.RemoveSpace(Convert.ToString(seizogenkaHyodai))
            m_GroupField = groupField
            ' Setting m_txtKomonsakiName is what switches on the two Format handlers below.
            m_txtKomonsakiName = AddHeaderText("txtKomonsakiName", komonsakiName)
            Return m_txtKomonsakiName
        End Function

        ''' <summary>明細が製造原価の部（HyoKbn 5）か</summary>
        Private Function IsSeizogenkaPart() As Boolean
            ' Convert.ToString maps DBNull to an empty string and the number 5 to "5", so numeric
            ' or text HyoKbn both work.
            Return Convert.ToString(Me.Fields("HyoKbn").Value) = "5"
        End Function

        ''' <summary>製造原価の部のページの見出しにはその表題を付ける</summary>
        Private Sub ZaiFwListOutputEditBase_PageHeaderFormat(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
            If m_txtKomonsakiName Is Nothing Then Return
            ' The ideographic space and title are added only while the current row is in part 5.
            m_txtKomonsakiName.Text = m_KomonsakiName & If(IsSeizogenkaPart(), "　" & m_SeizogenkaHyodai, "")
        End Sub

        ''' <summary>製造原価の部は新しいページから（月ごとにページを改める帳票ではその月の中でだけ）</summary>
        Private Sub ZaiFwListOutputEditBase_DetailFormat(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
            If m_txtKomonsakiName Is Nothing Then Return
            If m_GroupField IsNot Nothing Then
                Dim group As Object = Me.Fields(m_GroupField).Value
                ' Clearing m_Part lets the first row of a new month start without a part break, so
                ' HyoKbn 5 breaks happen only within a month.
                If Not Object.Equals(group, m_Group) Then m_Part = Nothing
                m_Group = group
            End If
            ' The part key is just the Boolean from IsSeizogenkaPart, so all other parts count as
            ' one.
            NewPageByPart(IsSeizogenkaPart())
        End Sub

        ''' <summary>帳票名を設定する</summary>
        Protected Sub SetTitle(ByVal title As String)
            Me.lblTitle.Text = title
        End Sub

        ''' <summary>
        ''' 列を加える：ページヘッダに見出し、明細に帳票データの列 dataField の値
        ''' </summary>
        ''' <param name="name">明細の項目名</param>
        ''' <param name="caption">列見出し</param>
        ''' <param name="dataField">帳票データの列名</param>
        ''' <param name="width">幅(inch)</param>
        ''' <param name="outputFormat">書式（空は文字のまま、数値は右寄せで負数は出力スタイルの符号）</param>
        Protected Function AddColumn(ByVal name As String, ByVal caption As String, ByVal dataField As String, ByVal width As Single, Optional ByVal outputFormat As String = "#,##0") As TextBox
            ' An empty or Nothing format marks a text column: left aligned and kept out of
            ' m_Formats, so ReportStart leaves it alone.
            Dim align As String = If(String.IsNullOrEmpty(outputFormat), "text-align: left", "text-align: right")
            Dim lbl As New Label()
            lbl.Name = "lbl" & name
            lbl.Text = caption
            lbl.Left = m_ColumnLeft
            ' The caption sits on the bottom row of the header, wherever AddHeaderText has pushed
            ' it; the first caption lands at 0.35 in.
            lbl.Top = Me.PageHeader.Height - RowHeight
            lbl.Width = width
            lbl.Height = RowHeight
            lbl.Style = "text-align: center"
            Me.PageHeader.Controls.Add(lbl)
            Dim txt As New TextBox()
            txt.Name = name
            txt.DataField = dataField
            txt.OutputFormat = outputFormat
            If Not String.IsNullOrEmpty(outputFormat) Then m_Formats.Add(txt, outputFormat)
            txt.Left = m_ColumnLeft
            txt.Top = 0!
            txt.Width = width
            txt.Height = RowHeight
            txt.Style = align
            Me.Detail.Controls.Add(txt)
            ' For example, widths 1.0 and 2.5 put the second column at 1.0 in and the next one at
            ' 3.5 in.
            m_ColumnLeft += width
            Return txt
        End Function

        ''' <summary>
        ''' 帳票名の下に見出しの文字（顧問先名・期間など）を1行加える（列見出しは下にずれる）
        ''' </summary>
        Protected Function AddHeaderText(ByVal name As String, ByVal text As String) As TextBox
            Dim txt As New TextBox()
            txt.Name = name
            txt.Text = text
            txt.Left = 0!
            ' Header lines stack under the title: the first at 0.35 in, the second at 0.55 in.
            txt.Top = TitleHeight + m_HeaderCount * RowHeight
            txt.Width = 7.5!
            txt.Height = RowHeight
            ' This runs before txt is added, so only controls at or below the new line (the column
            ' captions) move down a row; the title stays.
            For Each ctrl As ARControl In Me.PageHeader.Controls
                If ctrl.Top >= txt.Top Then
                    ctrl.Top += RowHeight
                End If
            Next
            Me.PageHeader.Controls.Add(txt)
            Me.PageHeader.Height += RowHeight
            m_HeaderCount += 1
            Return txt
        End Function

        ''' <summary>
        ''' 帳票データの列 dataField の値が変わるたびに、その値を見出しとして出すグループヘッダを加える
        ''' （サブレポートとして明細だけを出す帳票の見出し。サブレポートはページヘッダを出さないので、
        ''' 列見出しはページヘッダからこのグループヘッダの見出しの下へ移す）
        ''' </summary>
        Protected Function AddGroupTitle(ByVal dataField As String) As GroupHeader
            Dim header As New GroupHeader()
            header.Name = "GroupHeader" & dataField
            header.DataField = dataField
            header.Height = RowHeight
            Dim txt As New TextBox()
            txt.Name = "txt" & dataField
            txt.DataField = dataField
            txt.Left = 0!
            txt.Top = 0!
            txt.Width = Me.PrintWidth
            txt.Height = RowHeight
            txt.Style = "text-align: center"
            header.Controls.Add(txt)
            ' ToList snapshots the controls because they are removed inside the loop. The shift of
            ' RowHeight - TitleHeight (-0.15 in) trades the title row for the group text row: a
            ' header line at 0.35 in moves to 0.2 in.
            For Each ctrl As ARControl In Me.PageHeader.Controls.Where(Function(c) c IsNot Me.lblTitle).ToList()
                Me.PageHeader.Controls.Remove(ctrl)
                ctrl.Top += RowHeight - TitleHeight
                header.Controls.Add(ctrl)
            Next
            ' For example, a page header of 0.75 in gives 0.75 - 0.35 + 0.2 = 0.6 in, the bottom
            ' of the moved captions.
            header.Height = Me.PageHeader.Height - TitleHeight + RowHeight
            Me.Sections.Insert(Me.Sections.IndexOf(Me.Detail), header)
            Return header
        End Function

        ''' <summary>列 name の見出しを変える</summary>
        Protected Sub SetColumnCaption(ByVal name As String, ByVal caption As String)
            ' Searches the page header only, so call it before AddGroupTitle moves the caption
            ' labels away.
            For Each ctrl As ARControl In Me.PageHeader.Controls
                If ctrl.Name = "lbl" & name Then
                    DirectCast(ctrl, Label).Text = caption
                End If
            Next
        End Sub

        ''' <summary>和暦の年月日の文字（空の部分は除く）</summary>
        Protected Shared Function WarekiText(ByVal gengo As Object, ByVal nen As Object, ByVal tsuki As Object, Optional ByVal hi As Object = Nothing) As String
            Dim sb As New System.Text.StringBuilder()
            ' DBNull and Nothing gengo both give an empty string; the other parts are skipped when
            ' Nothing or DBNull, e.g. gengo DBNull, nen 3, tsuki 4 and no hi give 3年4月.
            sb.Append(Convert.ToString(If(IsDBNull(gengo), "", gengo)))
            If nen IsNot Nothing AndAlso Not IsDBNull(nen) Then sb.Append(Convert.ToString(nen)).Append("年")
            If tsuki IsNot Nothing AndAlso Not IsDBNull(tsuki) Then sb.Append(Convert.ToString(tsuki)).Append("月")
            If hi IsNot Nothing AndAlso Not IsDBNull(hi) Then sb.Append(Convert.ToString(hi)).Append("日")
            Return sb.ToString()
        End Function

    End Class

End Namespace
