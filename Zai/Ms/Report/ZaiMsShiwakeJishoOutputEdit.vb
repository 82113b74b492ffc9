' Prints the rows of MeisaiDs grouped by JishoCode with ActiveReports. ReportStart takes the
' output data from OutputInfo.Customize and binds the first table as the data source, and
' DataInitialize maps each control to a column. The Format handlers then fill each band from the
' typed rows, reading them by the shared counter meisaiCount rather than from the bound fields.
' That counter must advance exactly once per printed detail row, in data-source order. The page
' header shows either a single code or a From–To range, and each group footer shows that group's
' total looked up in GokeiDs.
Imports GrapeCity.ActiveReports
Imports System.Drawing
Imports System.Drawing.Printing

Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data

Public Class ZaiMsShiwakeJishoOutputEdit
    Inherits ZaiFwAREditBase

    '----------------------------------------------------------------
    '   データ定義
    '----------------------------------------------------------------
    Private customInfo As ZaiMsShiwakeJishoListOutputResultData

    ''' <summary>
    ''' Page number shown in the page header; reset to 1 in ReportStart and raised after each page
    ''' header is formatted, so pages read 1, 2, 3 in the order headers are formatted.
    ''' </summary>
    Private pageNo As Integer
    ''' <summary>
    ''' Index of the next typed detail row; starts at 0 and is raised only at the end of
    ''' Detail_Format, so the group header sees its group's first row and the group footer, through
    ''' meisaiCount - 1, its last.
    ''' </summary>
    Private meisaiCount As Integer

    '----------------------------------------------------------------
    '   メソッド定義
    '----------------------------------------------------------------

#Region "レポートイベント"
    Private Sub ZaiMsShiwakeJishoOutputEdit_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        ' Customize must hold a ZaiMsShiwakeJishoListOutputResultData, otherwise CType throws
        ' InvalidCastException and the report does not start.
        customInfo = CType(Me.OutputInfo.Customize, ZaiMsShiwakeJishoListOutputResultData)

        ' フィールド数、文字数を設定する
        Me.JustifyFieldCount = 6
        Me.JustifyLength = 16
        Me.JustifyFieldInit(Detail)

        ' データソースの設定
        Me.DataSource = customInfo.MeisaiDs.Tables(0)

        pageNo = 1
    End Sub

    Private Sub ZaiMsShiwakeJishoOutputEdit_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DataInitialize
        ' A group, with its header and footer, starts whenever JishoCode changes between
        ' consecutive rows, so rows of one code must be adjacent in the data source.
        GroupHeader1.DataField = "JishoCode"

        Me.MeisaiID.DataField = "MeisaiID"

        Me.KariKamokuCode.DataField = "KariKamokuCodeChar"
        Me.KariKamokuName.DataField = "KariKamokuName"
        ' Both code/name pairs are bound to the same columns; Detail_Format later fills one pair
        ' and blanks the other.
        Me.KariKamokuCode2.DataField = "KariKamokuCodeChar"
        Me.KariKamokuName2.DataField = "KariKamokuName"
        Me.KariHojoCode.DataField = "KariHojoCode"
        Me.KariHojoName.DataField = "KariHojoName"

        Me.KariBumonCode.DataField = "KariBumonCode"
        Me.KariInputKbn.DataField = "KariInputKbn"
        Me.KariZeiritsuKbn.DataField = "KariZeiritsuKbn"
        Me.KariKazeiKbn.DataField = "KariKazeiKbn"
        Me.KariSeikyuKbn.DataField = "KariSeikyuKbnName"

        Me.KashiKamokuCode.DataField = "KashiKamokuCodeChar"
        Me.KashiKamokuName.DataField = "KashiKamokuName"
        Me.KashiKamokuCode2.DataField = "KashiKamokuCodeChar"
        Me.KashiKamokuName2.DataField = "KashiKamokuName"
        Me.KashiHojoCode.DataField = "KashiHojoCode"
        Me.KashiHojoName.DataField = "KashiHojoName"

        Me.KashiBumonCode.DataField = "KashiBumonCode"
        Me.KashiInputKbn.DataField = "KashiInputKbn"
        Me.KashiZeiritsuKbn.DataField = "KashiZeiritsuKbn"
        Me.KashiKazeiKbn.DataField = "KashiKazeiKbn"
        Me.KashiSeikyuKbn.DataField = "KashiSeikyuKbnName"

        Me.Kingaku.DataField = "Kingaku"
        Me.Tekiyo.DataField = "Tekiyo"
    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        Dim record As CZaiMsShiwakeJishoOutputHeaderData.C_ZaiMsShiwakeJishoOutputHeaderRow
        ' Only the first header row is used, so HeaderDs must hold at least one row or the index
        ' throws.
        record = customInfo.HeaderDs.C_ZaiMsShiwakeJishoOutputHeader(0)

        '仕訳辞書コード
        If record.FromJishoCode.Equals(record.ToJishoCode) Then
            ' When From and To are equal, say both "0001", the range labels and controls are
            ' blanked and the code prints once in JishoCode0; otherwise the range prints and
            ' JishoCode0 is blanked.
            lblHanni.Visible = False
            FromJishoCode.Value = String.Empty
            FromTorihikiTekiyoName.Value = String.Empty
            lblKara.Visible = False
            ToJishoCode.Value = String.Empty
            ToTorihikiTekiyoName.Value = String.Empty

            JishoCode0.Value = record.FromJishoCode
            TorihikiTekiyoName0.Value = record.FromTorihikiTekiyoName
        Else
            lblHanni.Visible = True
            FromJishoCode.Value = record.FromJishoCode
            FromTorihikiTekiyoName.Value = record.FromTorihikiTekiyoName
            lblKara.Visible = True
            ToJishoCode.Value = record.ToJishoCode
            ToTorihikiTekiyoName.Value = record.ToTorihikiTekiyoName

            JishoCode0.Value = String.Empty
            TorihikiTekiyoName0.Value = String.Empty
        End If

        '顧問先
        KomonsakiID.Value = UserContext.Komonsaki.KomonsakiID
        KomonsakiName.Value = UserContext.Komonsaki.Name

        ' ページ
        Page.Value = pageNo
        pageNo = pageNo + 1
    End Sub

    Private Sub GroupHeader1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader1.Format
        Dim record As Zai.Fw.Data.VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow
        ' Read before Detail_Format advances the counter, so this is the first row of the group
        ' about to print.
        record = customInfo.MeisaiDs.V_ZaiShiwakeJishoMeisai(meisaiCount)

        SortJishoCode.Value = record.JishoCode
        TorihikiTekiyoName.Value = record.TorihikiTekiyoName
        TorihikiTekiyoNameFurigana.Value = record.TorihikiTekiyoNameFurigana
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Dim NumberFormat As String
        Dim record As Zai.Fw.Data.VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow
        MyBase.DetailFormat(sender, e)
        ' Rows are taken by index from V_ZaiShiwakeJishoMeisai while the report walks
        ' MeisaiDs.Tables(0), so both must be the same rows in the same order.
        record = customInfo.MeisaiDs.V_ZaiShiwakeJishoMeisai(meisaiCount)

        MeisaiID.Value = record.MeisaiID

        ' 借方科目コード/科目名
        If record.IsKariHojoCodeNull Then
            ' A row without KariHojoCode shows its account in the KariKamokuCode2/KariKamokuName2
            ' pair and blanks the first pair; a row with one does the reverse, so only one pair
            ' prints per row.
            KariKamokuCode.Value = String.Empty
            KariKamokuName.Value = String.Empty
            KariKamokuCode2.Value = record.KariKamokuCodeChar
            KariKamokuName2.Value = record.KariKamokuName
            ' ネームの自動改行、左右中央揃え
            JustifyFull(KariKamokuName2, True, 5, 0, 0)
        Else
            KariKamokuCode.Value = record.KariKamokuCodeChar
            KariKamokuName.Value = record.KariKamokuName
            ' ネームの自動改行、左右中央揃え
            JustifyFull(KariKamokuName, True, 5, 0, 0)
            KariKamokuCode2.Value = String.Empty
            KariKamokuName2.Value = String.Empty
        End If

        ' 借方補助科目コード/補助科目名
        KariHojoCode.Value = record.KariHojoCode
        KariHojoName.Value = record.KariHojoName
        ' ネームの自動改行、左右中央揃え
        JustifyFull(KariHojoName, True, 5, 0, 0)

        KariBumonCode.Value = record.KariBumonCode
        KariInputKbn.Value = record.NKariInputKbn
        ' 借方
        '借方の消費税率区分が空白又は 0 の場合
        If record.IsKariZeiritsuKbnNull OrElse record.KariZeiritsuKbn = "0" Then
            ' 借方消費税率区分が空白の場合
            KariZeiritsuKbn.Value = String.Empty
        Else
            KariZeiritsuKbn.Value = record.KariZeiritsuName
        End If
        KariKazeiKbn.Value = record.NKariKazeiKbn
        ' 売上請求区分
        KariSeikyuKbn.Value = record.NKariSeikyuKbnName

        ' Same placement rule as the Kari side, keyed on KashiHojoCode.
        If record.IsKashiHojoCodeNull Then
            KashiKamokuCode.Value = String.Empty
            KashiKamokuName.Value = String.Empty
            KashiKamokuCode2.Value = record.KashiKamokuCodeChar
            KashiKamokuName2.Value = record.KashiKamokuName
            ' ネームの自動改行、左右中央揃え
            JustifyFull(KashiKamokuName2, True, 5, 0, 0)
        Else
            KashiKamokuCode.Value = record.KashiKamokuCodeChar
            KashiKamokuName.Value = record.KashiKamokuName
            ' ネームの自動改行、左右中央揃え
            JustifyFull(KashiKamokuName, True, 5, 0, 0)
            KashiKamokuCode2.Value = String.Empty
            KashiKamokuName2.Value = String.Empty
        End If

        KashiHojoCode.Value = record.KashiHojoCode
        KashiHojoName.Value = record.KashiHojoName
        ' ネームの自動改行、左右中央揃え
        JustifyFull(KashiHojoName, True, 5, 0, 0)

        KashiBumonCode.Value = record.KashiBumonCode
        KashiInputKbn.Value = record.NKashiInputKbn
        '貸方
        '貸方の消費税率区分が空白又は 0 の場合
        If record.IsKashiZeiritsuKbnNull OrElse record.KashiZeiritsuKbn = "0" Then
            '貸方消費税率区分が空白の場合
            KashiZeiritsuKbn.Value = String.Empty
        Else
            KashiZeiritsuKbn.Value = record.KashiZeiritsuName
        End If
        KashiKazeiKbn.Value = record.NKashiKazeiKbn
        ' 売上請求区分
        KashiSeikyuKbn.Value = record.NKashiSeikyuKbnName

        If record.IsKingakuNull Then
            ' A null amount takes "#,###", which prints zero as nothing; otherwise "#,##0" prints
            ' 0 as "0" and 1234567 as "1,234,567".
            NumberFormat = "#,###"
        Else
            NumberFormat = "#,##0"
        End If

        Kingaku.OutputFormat = GetOutputFormat(NumberFormat)
        Kingaku.Value = record.Kingaku

        Dim part() As String = Framework.Library.Strings.StringDivide(record.Tekiyo, 2, 36)
        ' When the second part is not empty, the text becomes two lines joined by CrLf; otherwise
        ' Tekiyo keeps the text bound from the Tekiyo column, and part must have at least two
        ' elements either way.
        If Not String.Empty.Equals(part(1)) Then
            Tekiyo.Text = part(0) + ControlChars.CrLf + part(1)
        End If
        ' Applied last, so it acts on either the joined two lines or the bound text.
        Tekiyo.Text = ConvertSpaceFullToHalf(Tekiyo.Text)

        ' Raised only after every read for this row, which keeps the group footer's meisaiCount -
        ' 1 pointing at the group's last printed row.
        meisaiCount += 1
    End Sub

    Private Sub GroupFooter1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupFooter1.Format
        Dim gokeiRows As CZaiMsShiwakeJishoOutputGokeiData.C_ZaiMsShiwakeJishoOutputGokeiRow()
        ' Looks up the total for the group's code. GokeiDs must hold a row for every printed
        ' code, because gokeiRows(0) is read without checking the length.
        gokeiRows = CType(customInfo.GokeiDs.C_ZaiMsShiwakeJishoOutputGokei.Select(String.Format("JishoCode = '{0}'", customInfo.MeisaiDs.V_ZaiShiwakeJishoMeisai(meisaiCount - 1).JishoCode)), CZaiMsShiwakeJishoOutputGokeiData.C_ZaiMsShiwakeJishoOutputGokeiRow())

        ' The total always uses "#,##0", so a zero total prints "0", unlike a null detail amount.
        Gokei.OutputFormat = GetOutputFormat("#,##0")
        Gokei.Value = gokeiRows(0).GokeiKingaku
    End Sub

    Private Sub ZaiMsShiwakeJishoOutputEdit_ReportEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportEnd
        ' The Format handlers all dereference customInfo, so none of them may run after the report
        ' ends.
        customInfo = Nothing
    End Sub

#End Region

End Class
