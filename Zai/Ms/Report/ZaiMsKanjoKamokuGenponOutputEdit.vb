Imports GrapeCity.ActiveReports.SectionReportModel
Imports Jalnorex.Ixvorio.Zai.Ms.Data

''' <summary>
''' 勘定科目一覧表 of an account system's originals (frmZaiMsKanjoKamokuGenponOutput: printData
''' "ZaiMsKanjoKamokuGenponOutputEdit" with a ZaiMsKanjoKamokuGenponOutputResultData). No piece held it; its data holds the
''' same account rows as 01-32's list (KanjoKamokuOutputDs, a CZaiKanjoKamokuOutputData), so it prints on that list's
''' page, with the account system's number and name (what its screens show in their header) beside the client.
''' </summary>
Public Class ZaiMsKanjoKamokuGenponOutputEdit
    Inherits ZaiMsKanjoKamokuOutputEdit

    Private ReadOnly KamokuTaikei As New TextBox() With {.Name = "KamokuTaikei", .Left = 4.2!, .Top = 0.6!, .Width = 2.2!, .Height = 0.2!}

    Public Sub New()
        MyBase.New()
        Sections("PageHeader").Controls.Add(KamokuTaikei)
    End Sub

    Protected Overrides Function KanjoKamokuOutput(ByVal customize As Object) As DataTable
        Return CType(customize, ZaiMsKanjoKamokuGenponOutputResultData).KanjoKamokuOutputDs.C_ZaiKanjoKamokuOutput
    End Function

    Private Sub ZaiMsKanjoKamokuGenponOutputEdit_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart
        With CType(OutputInfo.Customize, ZaiMsKanjoKamokuGenponOutputResultData)
            KamokuTaikei.Value = String.Format("{0:00} {1}", .KamokuTaikeiDisplayNumber, .KamokuTaikeiName)
        End With
    End Sub

End Class
