' Prints the rows of the C_ZaiPjHaifusakiOutput table from OutputInfo.Customize as an
' ActiveReports section report, grouped by KansetsuhiCode. ReportStart binds that table as the
' data source and resets the counters, and DataInitialize maps each textbox and the group break to
' column names. For each group, GroupHeader1_Format counts the group's rows to choose between
' showing the detail section and drawing Line5 in the header. Detail_Format1 uses
' prevKansetsuhiCode, detailCount and outputCount, carried from one detail event to the next, to
' show Line4 only under the group's last detail row.
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

<Framework.Library.Attribute.ClassVersionAttribute("1.8.60")>
Public Class ZaiPjHaifusakiOutputEdit
    Inherits Fw.Report.ZaiFwAREditBase

#Region "フォーム宣言"

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below attach the format handlers to these
    ''' sections.
    ''' </summary>
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

#End Region

#Region "フィールド宣言"

    Private customInfo As ZaiPjHaifusakiOutputResultData
    ''' <summary>
    ''' Number of table rows whose KansetsuhiCode matches the current group. It is recomputed only
    ''' when a detail row's code differs from prevKansetsuhiCode.
    ''' </summary>
    Private detailCount As Integer
    ''' <summary>
    ''' Detail rows formatted so far in the current group. For a group of 3 rows, detailCount is 3
    ''' and outputCount goes 1, 2, 3, so Line4 is visible only on the third row; a one-row group
    ''' shows Line4 on its only row.
    ''' </summary>
    Private outputCount As Integer
    ''' <summary>
    ''' Code of the last formatted detail row. It is reset in ReportStart, so the first detail row
    ''' whose code differs from it triggers a fresh count.
    ''' </summary>
    Private prevKansetsuhiCode As String
    Private isNextPage As Boolean = False
    Private Title As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KomonsakiID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Page As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblPage As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblName As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblFurigana As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblVersion_1_0_4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblKansetsuhi As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblCode1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblHaifusaki As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblCode2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblHaifusakiMeisyou As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblHaifuKizyun As GrapeCity.ActiveReports.SectionReportModel.Label
    Private KansetsuhiCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KansetsuhiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Furigana As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private HaifuKijunCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private HaifusakiBumonCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private HaifusakiBumonName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Closing line in the group header, shown only for a group whose single row has an empty
    ''' PjCode.
    ''' </summary>
    Private Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private PjName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private PjCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Closing line under the detail rows, toggled per row by Detail_Format1.
    ''' </summary>
    Private Line4 As GrapeCity.ActiveReports.SectionReportModel.Line

#End Region

#Region "初期処理"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
        MyBase.New()

        InitializeComponent()

    End Sub

    ''' <summary>
    ''' 全体初期処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ZaiPjHaifusakiOutputEdit_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyClass.ReportStart

        'カスタム情報を取得する
        customInfo = CType(OutputInfo.Customize, ZaiPjHaifusakiOutputResultData)

        '大文字小文字を区別する
        customInfo.PjHaifusakiOutputDs.CaseSensitive = True

        'データソースをコネクトする
        DataSource = customInfo.PjHaifusakiOutputDs.C_ZaiPjHaifusakiOutput

        '頁の設定
        Me.Page.SummaryRunning = SectionReportModel.SummaryRunning.All
        ' The Page textbox takes its value from the ActiveReports page-count summary instead of a
        ' data field.
        Me.Page.SummaryType = SectionReportModel.SummaryType.PageCount

        '文字数揃えの初期設定
        JustifyFieldCount = 1
        ' Both values are set before JustifyFieldInit runs on the page header, and JustifyFull in
        ' PageHeader_Format later spreads Title.
        JustifyLength = 28

        JustifyFieldInit(PageHeader)

        '明細レコード数の初期化
        detailCount = 0
        ' Resetting here gives every run of the report fresh group counts.
        outputCount = 0

        prevKansetsuhiCode = String.Empty

    End Sub

    ''' <summary>
    ''' データ関連付け初期化
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ZaiPjHaifusakiOutputEdit_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyClass.DataInitialize

        ' Each name must match a column of C_ZaiPjHaifusakiOutput, or the textbox prints empty.
        KansetsuhiCode.DataField = "KansetsuhiCode"
        KansetsuhiName.DataField = "KansetsuhiName"
        Furigana.DataField = "KansetsuhiFurigana"

        HaifuKijunCode.DataField = "HaifuKijun"
        HaifusakiBumonCode.DataField = "HaifusakiCode"
        HaifusakiBumonName.DataField = "HaifusakiName"
        ' A new group starts whenever KansetsuhiCode changes between consecutive rows. Rows with
        ' the same code are therefore expected to be contiguous, because Detail_Format1 counts
        ' every row with that code across the whole table.
        GroupHeader1.DataField = "KansetsuhiCode"

        PjCode.DataField = "PjCode"
        PjName.DataField = "PjName"

    End Sub

#End Region

#Region "PageHeaderイベント"

    ''' <summary>
    ''' PageHeaderフォーマットイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

        ' The base formatting runs first, so the values set below overwrite anything it put in
        ' these controls.
        MyBase.PageHeaderFormat(sender, e)

        '子名前タイトル出力
        KomonsakiID.Value = MyClass.UserContext.Komonsaki.KomonsakiID
        ' These values come from UserContext, not from the data rows, so every page shows the same
        ' values.
        KomonsakiName.Value = MyClass.UserContext.Komonsaki.Name

        '帳票名を出力
        Title.Value = customInfo.Title

        '指定された文字数で均等割付を行う
        JustifyFull(Title, True, 5.0F, 0.0F, 0.0F)

    End Sub

#End Region

#Region "PageFooterイベント"

    Private Sub PageFooter_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageFooter.Format

        isNextPage = True

    End Sub

#End Region

#Region "Detailイベント"

    ''' <summary>
    ''' Detailフォーマットイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Detail_Format1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        '間接費コードが変わったら判定
        If Not prevKansetsuhiCode.Equals(Me.Fields("KansetsuhiCode").Value) Then

            '抽出条件を設定し、明細の件数変数に代入
            detailCount = customInfo.PjHaifusakiOutputDs.C_ZaiPjHaifusakiOutput.Select("KansetsuhiCode = '" & Framework.Library.NullReplace.NStr(Me.Fields("KansetsuhiCode").Value) & "'").Length

            '一旦、明細の出力件数を0にクリア
            outputCount = 0

        End If

        '明細の出力件数に1を加算
        outputCount += 1

        '明細の件数と出力件数が等しくなった場合は、印刷ＯＫ
        If detailCount = outputCount Then
            'Testコード
            Me.Line4.Visible = True
        Else
            'Testコード
            Me.Line4.Visible = False
        End If

        '間接費コードをセットする
        prevKansetsuhiCode = Framework.Library.NullReplace.NStr(Me.Fields("KansetsuhiCode").Value)

    End Sub

#End Region

#Region "GroupHedaderフォーマットイベント"

    ''' <summary>
    ''' Queries the table again for the group's code. The result decides whether the group lists
    ''' detail rows or is closed by the header's own line.
    ''' </summary>
    Private Sub GroupHeader1_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader1.Format

        Dim afterDataRowArray As CZaiHaifusakiOutputData.C_ZaiPjHaifusakiOutputRow()

        ' The filter puts the code in single quotes, for example KansetsuhiCode = 'A01', and NStr
        ' turns the field value into a string first.
        afterDataRowArray = CType(customInfo.PjHaifusakiOutputDs.C_ZaiPjHaifusakiOutput.Select("KansetsuhiCode = " & "'" & Framework.Library.NullReplace.NStr(Me.Fields("KansetsuhiCode").Value) & "'"),
                                    Global.Jalnorex.Ixvorio.Zai.Pj.Data.CZaiHaifusakiOutputData.C_ZaiPjHaifusakiOutputRow())

        '明細データは一件か？
        If afterDataRowArray.Length = 1 Then

            '配賦先部門コードはあるか
            If (afterDataRowArray(0).PjCode = String.Empty) Then

                ' A single row with no project code has nothing to list. The detail is hidden
                ' and the header's own line closes the group, also for the first group after a page break.
                Detail.Visible = False
                Me.Line5.Visible = True

            Else

                ' A single row with a PjCode, such as P1, is listed as a detail row, and Line4
                ' under it closes the group instead of Line5.
                Detail.Visible = True
                Me.Line5.Visible = False

            End If

        Else

            ' With two or more rows, details are always shown whatever their PjCode.
            ' Detail.Visible is a section-wide setting, so it must be set for every group, or a
            ' hidden previous group would also hide this one.
            Detail.Visible = True
            Me.Line5.Visible = False

        End If

        ' Clear the flag the page footer set.
        isNextPage = False

    End Sub

#End Region

#Region "終了処理"

    ''' <summary>
    ''' 終了処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ZaiPjHaifusakiOutputEdit_ReportEnd(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyClass.ReportEnd

        ' Drops the reference to the customization data. ReportStart reads it again from
        ' OutputInfo on the next run.
        customInfo = Nothing

    End Sub

#End Region

End Class
