' Prints a single report form from the result data and the current client's details. OutputEdit
' stores info.Customize in reportData and calls PrintReport, which opens the form, sets layers,
' applies the inherited layout and bold steps, writes each text field, and closes the form in
' Finally.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI

Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Kb.Data

Public Class ZaiKbKessanKomokuHyoshiOutputEdit
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwEditBase

    Private Const FORM As String = "ZaiKbKessanKomokuHyoshiOutputEdit"

    Private reportData As ZaiKbKessanKomokuHyoshiOutputResultData = New ZaiKbKessanKomokuHyoshiOutputResultData

    Public Overrides Sub OutputEdit(ByVal report As Jalnorex.Ixvorio.Framework.Report.Engine.EngineBase, ByVal info As Jalnorex.Ixvorio.Framework.Report.Engine.OutputInfoItem)
        ' Customize must hold a ZaiKbKessanKomokuHyoshiOutputResultData, because CType throws
        ' InvalidCastException for any other type.
        reportData = CType(info.Customize, ZaiKbKessanKomokuHyoshiOutputResultData)
        PrintReport(report, info)
    End Sub

    Private Sub PrintReport(ByVal report As Jalnorex.Ixvorio.Framework.Report.Engine.EngineBase, ByVal info As Jalnorex.Ixvorio.Framework.Report.Engine.OutputInfoItem)
        Dim formName As String = FORM
        Dim layer As String

        ' The color setting decides which second layer joins layer A, and the chosen string goes
        ' to LayerSet once the form is open.
        If ReportCommonInfo.Instance.Color Then
            layer = "A,C"
        Else
            layer = "A,B"
        End If

        Try
            report.FormOpen(formName, True)
            report.LayerSet(layer)
            DrawInfo(report, info, info.ClassName, "", 0, False)
            PositionSetting(report, info, info.ClassName)
            SetBoldAll(report)

            Dim j As New DateUtil
            ' Both fiscal-year bounds are converted so that era name and era year print in
            ' separate fields, while month and day come straight from the original dates.
            Dim fromJigyoNendo As JapaneseEra = j.ToJapaneseEra(UserContext.Komonsaki.FromJigyoNendo)
            Dim toJigyoNendo As JapaneseEra = j.ToJapaneseEra(UserContext.Komonsaki.ToJigyoNendo)

            report.Text("KomonsakiName", UserContext.Komonsaki.Name)
            ' Kisu goes through RSetFormat with pattern "#" and length 4.
            report.Text("Kisu", Strings.RSetFormat(reportData.Kisu, "#", 4))
            report.Text("FromJigyoNendoGGG", fromJigyoNendo.Era)
            ' Each era year, including the submission year from reportData, passes through the
            ' inherited ReplaceGannen.
            report.Text("FromJigyoNendoYY", ReplaceGannen(fromJigyoNendo.Year))
            report.Text("FromJigyoNendoMM", UserContext.Komonsaki.FromJigyoNendo.Month)
            report.Text("FromJigyoNendoDD", UserContext.Komonsaki.FromJigyoNendo.Day)
            report.Text("ToJigyoNendoGGG", toJigyoNendo.Era)
            report.Text("ToJigyoNendoYY", ReplaceGannen(toJigyoNendo.Year))
            report.Text("ToJigyoNendoMM", UserContext.Komonsaki.ToJigyoNendo.Month)
            report.Text("ToJigyoNendoDD", UserContext.Komonsaki.ToJigyoNendo.Day)
            report.Text("TeishutsuGengo", reportData.TeishutsuGengo)
            report.Text("TeishutsuYY", ReplaceGannen(reportData.TeishutsuYY))
            report.Text("TeishutsuMM", reportData.TeishutsuMM)

            report.Text("JimushoName", reportData.JimushoName)

        Finally
            ' FormClose runs even when a conversion or Text call throws after FormOpen.
            report.FormClose()
        End Try
    End Sub

End Class
