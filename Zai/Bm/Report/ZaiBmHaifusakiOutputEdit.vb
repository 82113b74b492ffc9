' Builds a section report from the C_ZaiBumonHaifuShukeiOutput table, grouped by OyaBumonCode,
' with the KoBumon rows of each group as detail lines. ReportStart takes the custom result data
' from OutputInfo.Customize, binds the table as the data source and resets the counters.
' DataInitialize then binds the group header and the text boxes to their columns. Each detail row
' compares its OyaBumonCode with the previous row's, and Line4 is shown only on the last row of
' each group.
Imports GrapeCity.ActiveReports
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.Report.Engine

''' -----------------------------------------------------------------------------
''' <summary>
''' クラス: ZaiBmHaifusakiOutputEdit
''' </summary>
''' <remarks>一般帳票ベースのレポートクラス</remarks>
''' -----------------------------------------------------------------------------
Public Class ZaiBmHaifusakiOutputEdit
    Inherits Zai.Fw.Report.ZaiFwAREditBase

    ''' <summary>帳票出力内容カスタムクラス</summary>
    Private customInfo As ZaiBmHaifuShukeiOutputResultData

    ''' <summary>明細数格納用</summary>
    Private detailCount As Integer

    ''' <summary>出力済み明細数を数える為のカウンタ</summary>
    Private outputCount As Integer

    ''' <summary>１行前の共通費部門を覚え</summary>
    Private prevKyoTsuhiBumonCode As String

    ''' <summary>
    ''' Keeps the whole data set so Detail_Format1 can count every row of a group, not only the
    ''' current row.
    ''' </summary>
    Private outputData As CZaiBumonHaifuShukeiOutputData

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub ZaiBmHaifuShukeiOutputEdit_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart

        Try
            ''帳票出力内容カスタムクラスを取得
            customInfo = DirectCast(OutputInfo.Customize, ZaiBmHaifuShukeiOutputResultData)
            outputData = customInfo.HaifuShukeiOutputDs
            DataSource = customInfo.HaifuShukeiOutputDs.C_ZaiBumonHaifuShukeiOutput

            ' With PageCount running over All, a page-count summary field shows the total number
            ' of pages in the report.
            Page.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
            Page.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
            ' An empty previous code makes the first row always count as a new group.
            detailCount = 0
            outputCount = 0
            prevKyoTsuhiBumonCode = String.Empty
        Catch ex As Exception
            Throw
        End Try
    End Sub

    Private Sub ZaiBmHaifuShukeiOutputEdit_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DataInitialize

        Try
            ' The group header breaks whenever OyaBumonCode changes, so each group stays whole
            ' only if rows with the same code are adjacent.
            Me.GroupHeader1.DataField = "OyaBumonCode"
            Me.KyotsuhiBumonCode.DataField = "OyaBumonCode"
            Me.KyotsuhiBumonName.DataField = "OyaBumonName"
            Me.KyotsuhiFurigana.DataField = "Furigana"
            Me.HaifusakiBumonCode.DataField = "KoBumonCode"
            Me.HaifusakiBumonName.DataField = "KoBumonName"
        Catch ex As Exception
            Throw
        End Try
    End Sub

    'ページヘッダ.書式設定イベント--------------------------------------------------------

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        Try
            Me.KomonsakiID.Value = UserContext.Komonsaki.KomonsakiID
            Me.KomonsakiName.Value = UserContext.Komonsaki.Name
        Catch ex As Exception
            Throw
        End Try
    End Sub

    Private Sub Detail_Format1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        ' On a new code, detailCount is the number of table rows with that code and outputCount
        ' restarts at zero. For example, with three rows for code A, rows 1 and 2 hide Line4 and
        ' row 3 shows it.
        If prevKyoTsuhiBumonCode.Equals(Fields("OyaBumonCode").Value) = False Then
            detailCount = outputData.C_ZaiBumonHaifuShukeiOutput.Select("OyaBumonCode" + " = '" + NullReplace.NStr(Fields("OyaBumonCode").Value) + "'").Length
            outputCount = 0
        End If

        outputCount += 1

        ' detailCount is 0 only when the Select finds no match, and then Line4 is shown on every
        ' row.
        If detailCount = 0 OrElse detailCount = outputCount Then
            Me.Line4.Visible = True
        Else
            Me.Line4.Visible = False
        End If
        ' Stores the code as converted by NStr, so the next row's comparison uses the same value
        ' that built the filter.
        prevKyoTsuhiBumonCode = NullReplace.NStr(Fields("OyaBumonCode").Value)
    End Sub

    Private Sub ZaiBmHaifuShukeiOutputEdit_ReportEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportEnd
        Try
            ''帳票出力内容カスタムクラスを破棄
            customInfo = Nothing
        Catch ex As Exception
            Throw
        End Try
    End Sub
End Class
