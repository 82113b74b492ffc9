' A subreport that passes its customization data down to a nested subreport. At report start it
' casts OutputInfo.Customize into a field. Each Detail.Format then builds a new
' ZaiHjHibetsuShukeiOutputEditSub2 with the same user context and that field, and binds it to
' SubReport. ReportStart must run before formatting, or the nested report gets Nothing.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataService
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Hj.Data
Imports Jalnorex.Ixvorio.Zai.Hj.Data.Services

Public Class ZaiHjHibetsuShukeiOutputEditSub
    Inherits ZaiFwAREditBase

    Sub New()
        MyBase.New()
        InitializeComponent()

        Category = ZaiFwConst.Category.Subreport
    End Sub


    Private m_CustomInfo As ZaiHjHibetsuShukeiOutputResultData

    ''' <summary>
    ''' レポート開始時
    ''' </summary>
    Private Sub ZaiHjHibetsuShukeiOutputEditSub_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        Try
            ' CType throws InvalidCastException if Customize holds another type, and the catch
            ' rethrows it unchanged.
            m_CustomInfo = CType(OutputInfo.Customize, ZaiHjHibetsuShukeiOutputResultData)

        Catch ex As Exception
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' データ読込終了時
    ''' </summary>
    Private Sub Detail_Format1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        Try
            Dim objReport As New ZaiHjHibetsuShukeiOutputEditSub2
            objReport.UserContext = UserContext
            objReport.OutputInfo.Customize = m_CustomInfo
            ' Sets the nested report's script text to an empty string.
            objReport.Script = ""
            SubReport.Report = objReport
        Catch ex As Exception
            Throw
        End Try
    End Sub

End Class
