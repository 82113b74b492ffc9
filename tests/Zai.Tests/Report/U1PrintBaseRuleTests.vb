Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' Rule of the print base that output jobs rest on (U1, session 4): a print screen whose Designer names its
''' report groups (GroupCode) finds their report list already read when its own Load runs (072's output
''' screens read m_ReportList and set the copies per report in Load). Seeded M_FwkReportList row GtMotocho.
''' </summary>
<Collection("Database")>
Public Class U1PrintBaseRuleTests

    <Fact>
    Public Sub LoadFindsTheReportListOfItsGroups()
        Dim seen As String() = Nothing
        UiThread.Run(Sub()
                         Dim menu As frmZaiFwMenu = Program.CreateMenu()
                         Try
                             Using f As New U1PrintTestForm() With {.UserContext = menu.UserContext, .GroupCode = New String() {"GtMotocho"}}
                                 f.Show()
                                 Application.DoEvents()
                                 seen = f.ClassesAtLoad
                             End Using
                         Finally
                             menu.Dispose()
                         End Try
                     End Sub)
        Assert.NotNull(seen)
        Assert.Contains("ZaiGtMotochoOutputEdit", seen)
    End Sub

End Class

''' <summary>A print screen that reads its report list in Load, as 072's output screens do.</summary>
Public Class U1PrintTestForm
    Inherits frmFwkPrintShijiBase

    Public Property ClassesAtLoad As String()

    Private Sub U1PrintTestForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        If m_ReportList Is Nothing Then Return
        ClassesAtLoad = m_ReportList.Tables(0).Rows.Cast(Of DataRow)().Select(Function(r) Convert.ToString(r("ClassName1"))).ToArray()
    End Sub
End Class
