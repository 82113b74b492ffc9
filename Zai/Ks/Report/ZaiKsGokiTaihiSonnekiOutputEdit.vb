' Builds a landscape section report comparing five periods. The constructor lays out the columns
' and a month group header. ReportStart writes the client name and period text, keeps the header
' table in m_Headers and binds a copy of the detail table. PageHeader_Format then captions each
' amount column from the header of that page's month, so it relies on ReportStart having run
' first.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ks.Data

''' <summary>
''' 五期対比損益計算書の帳票。006 frmZaiKsGokiTaihiSonnekiOutput（と 038 frmZaiGtYoyakuRenzokuOutput）が
''' ZaiKsGokiTaihiOutputResultData を渡す。五期の金額の列の見出しはヘッダの各期の年と見出し。
''' </summary>
<ClassVersion("1.0.0")>
Public Class ZaiKsGokiTaihiSonnekiOutputEdit
    Inherits ZaiFwListOutputEditBase

    ''' <summary>ヘッダ（月の範囲では月ごとに1行）</summary>
    Private m_Headers As DataTable

    Public Sub New()
        MyBase.New()
        Category = ZaiFwConst.Category.Gt
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperWidth = 11.69306!
        Me.PageSettings.PaperHeight = 8.268056!
        Me.PrintWidth = 10.8!
        Me.lblTitle.Width = 10.8!
        SetTitle("五期対比損益計算書")
        AddColumn("KamokuName", "科目", "KamokuName", 1.6!, "")
        For i As Integer = 1 To 5
            ' The caption is only a placeholder that PageHeader_Format replaces on each page with
            ' that period's year and heading.
            AddColumn("Kingaku" & i, CStr(i), "Kingaku" & i, 0.95!, "#,##0")
            AddColumn("Koseihi" & i, "構成比(%)", "Koseihi" & i, 0.6!, "#,##0.0")
        Next
        AddColumn("ZenkiZogenKingaku", "前期増減", "ZenkiZogenKingaku", 0.95!, "#,##0")
        AddColumn("ZenkiZogenHiritsu", "前年比(%)", "ZenkiZogenHiritsu", 0.5!, "#,##0.0")
        ' 月の範囲ではロジック(032)が月ごとにヘッダを1行と明細(Tsukisu)を作る：月ごとにページを改め、その月の期間を出す
        Dim tsukiHeader As New GrapeCity.ActiveReports.SectionReportModel.GroupHeader() With {.Name = "GroupHeaderTsukiKikan", .DataField = "TsukiKikan", .Height = 0.2!, .NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before}
        tsukiHeader.Controls.Add(New GrapeCity.ActiveReports.SectionReportModel.TextBox() With {.Name = "txtTsukiKikan", .DataField = "TsukiKikan", .Width = Me.PrintWidth, .Height = 0.2!})
        ' Inserting at Detail's index puts the group header directly above the detail section.
        ' With NewPage.Before, each change of TsukiKikan starts a new page, and when TsukiKikan is
        ' never filled all rows stay in one group.
        Me.Sections.Insert(Me.Sections.IndexOf(Me.Detail), tsukiHeader)
    End Sub

    Private Sub ZaiKsGokiTaihiSonnekiOutputEdit_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim customInfo As ZaiKsGokiTaihiOutputResultData = CType(Me.OutputInfo.Customize, ZaiKsGokiTaihiOutputResultData)
        Dim headers As DataTable = customInfo.GokiTaihiHeaderDs.Tables(0)
        ' Row 0 supplies the client name and unit, so the header table needs at least one row.
        Dim header As DataRow = headers.Rows(0)
        Dim months As Boolean = headers.Rows.Count > 1
        AddKomonsakiNameText(Convert.ToString(header("KomonsakiName")), customInfo.OutputStyleDs.M_ZaiOutputStyle.Rows(0)("ShosaiSeizogenkaHyodai"), "TsukiKikan")
        ' With several months the period text moves into each month header, so the page header
        ' shows only the unit.
        AddHeaderText("txtKikan", If(months, "", KikanText(header) & "　") & "（単位：" & Convert.ToString(header("Tanni")) & "）")
        m_Headers = headers
        ' 月の範囲では明細の各行にその月(Tsukisu)のヘッダの期間と見出し（1か月なら期間はページの見出しに）
        Dim meisai As DataTable = customInfo.GokiTaihiMeisaiDs.Tables(0).Copy()
        meisai.Columns.Add("TsukiKikan", GetType(String))
        For Each row As DataRow In meisai.Rows
            If months Then
                ' Each detail row needs a header row with the same Tsukisu, because indexing (0)
                ' throws if none matches.
                Dim tsuki As DataRow = headers.Select("Tsukisu = " & Convert.ToString(row("Tsukisu")))(0)
                row("TsukiKikan") = KikanText(tsuki) & "　" & Convert.ToString(tsuki("Midashi5"))
            End If
        Next
        Me.DataSource = meisai
    End Sub

    ''' <summary>各期の列の見出しはそのページの月のヘッダのその期の年と見出し（月の範囲ではヘッダは月ごと）。</summary>
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        ' Fields reads Tsukisu from the current record, so each month's page uses that month's
        ' header. With a single header row, that row is used on every page.
        Dim header As DataRow = If(m_Headers.Rows.Count > 1, m_Headers.Select("Tsukisu = " & Convert.ToString(Me.Fields("Tsukisu").Value))(0), m_Headers.Rows(0))
        For i As Integer = 1 To 5
            SetColumnCaption("Kingaku" & i, WarekiText(header("Gengo" & i), header("Nen" & i), Nothing) & Convert.ToString(header("Midashi" & i)))
        Next
    End Sub

    ''' <summary>ヘッダの期間（損益計算書は事業年度の自～至）。</summary>
    Protected Overridable Function KikanText(ByVal header As DataRow) As String
        Return WarekiText(header("FromJigyoNendoGGG"), header("FromJigyoNendoYY"), header("FromJigyoNendoMM"), header("FromJigyoNendoDD")) & "～" & WarekiText(header("ToJigyoNendoGGG"), header("ToJigyoNendoYY"), header("ToJigyoNendoMM"), header("ToJigyoNendoDD"))
    End Function

End Class
