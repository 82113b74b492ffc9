' Prints one section per department, subject and allocation basis from the allocation-rate table
' in the customisation result, with a subreport that lists every row for that key. ReportStart
' binds the table and the subreport, DataInitialize maps the fields, and each Detail_Format
' filters the table by the current row's key into the subreport. The previous key is kept in the
' b-prefixed fields, so consecutive rows with the same key print their detail only once.
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersion("1.8.60")> _
Partial Public Class ZaiBmHaifuritsuOutputEdit
    Inherits Zai.Fw.Report.ZaiFwAREditBase

    Private customInfo As ZaiBmHaifuritsuOutputResultData
    Private subRptClass As New ZaiBmHaifuritsuOutputEditSub
    ''' <summary>
    ''' Key of the previously formatted detail row, which Detail_Format compares against to hide
    ''' repeats.
    ''' </summary>
    Private bBumonCode As String
    Private bKamokuCode As Integer
    Private bHaifuKijunCode As String

    Private Sub ZaiBmHaifuritsuOutputEdit_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        customInfo = CType(OutputInfo.Customize, ZaiBmHaifuritsuOutputResultData)

        Me.DataSource = customInfo.HaifuritsuOutputDs.C_ZaiBumonHaifuritsuOutput
        Page.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Page.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        subRptClass.UserContext = Me.UserContext
        subRptClass.Script = ""
        Me.SubReport.Report = subRptClass

        '文字ジャスティファイ自動編集
        If Me.JustifyFieldCount = 0 Then
            Me.JustifyFieldCount = 1
            Me.JustifyLength = 16
            '自動ジャスティファイ対象フィールドを初期化
            Me.JustifyFieldInit(Me.Detail)
        End If
    End Sub

    Private Sub ZaiBmHaifuritsuOutputEdit_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DataInitialize
        BumonCode.DataField = "BumonCode"
        BumonName.DataField = "BumonName"
        GroupHeader1.DataField = "BumonCode"
        HaifuKijunnoGaku.DataField = "HaifuGakuKbn"
        KamokuCode.DataField = "KamokuCode"
        KamokuName.DataField = "KamokuName"
        HaifuKijunCode.DataField = "HaifuKijunCode"
        HaifuKijunName.DataField = "HaifuKijunName"
    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        KomonsakiID.Value = Me.UserContext.Komonsaki.KomonsakiID
        KomonsakiName.Value = Me.UserContext.Komonsaki.Name
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Me.DetailFormat(sender, e)

        Dim bumonCd As String = Me.BumonCode.Text
        Dim kamokuCd As Integer = Me.KamokuCode.Value
        Dim kijunCd As String = Me.HaifuKijunCode.Text

        ' Single quotes in the text keys are doubled so the filter expression stays valid, e.g.
        ' O'B becomes 'O''B'. KamokuCode is numeric, so it is left unquoted.
        Dim dr As DataRow() = customInfo.HaifuritsuOutputDs.C_ZaiBumonHaifuritsuOutput.Select(String.Format("BumonCode='{0}' AND KamokuCode={1} AND HaifuKijunCode='{2}'", Replace(bumonCd, "'", "''"), kamokuCd, Replace(kijunCd, "'", "''")))
        subRptClass.DataSource = dr
        ' A row with the same three key values as the previous row is hidden, since the subreport
        ' already listed every row for that key.
        If bBumonCode = bumonCd And bKamokuCode = kamokuCd And bHaifuKijunCode = kijunCd Then
            Detail.Visible = False
        Else
            Detail.Visible = True
        End If
        bBumonCode = Me.BumonCode.Text
        bKamokuCode = Me.KamokuCode.Value
        bHaifuKijunCode = Me.HaifuKijunCode.Text

        Me.JustifyFull(Me.KamokuName, True, 5, 0, 0)
    End Sub

    Private Sub ZaiBmHaifuritsuOutputEdit_ReportEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportEnd
        ' Released at the end so the data set and the subreport are not held after output.
        customInfo = Nothing
        subRptClass = Nothing
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
