Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine

''' <summary>
''' 二期比較損益計算書出力 (mnuGtNikiHikakuSonnekiOutput). The two-period trial balance output's screen with its months,
''' closing entries and amount unit; F9 prints this report (064 gateway, 063 report) instead. Its F6 output style is
''' the 058 page chosen by this screen's name.
''' </summary>
Public Class frmZaiGtNikiHikakuSonnekiOutput
    Inherits frmZaiGtNikiHikakuShisanhyoOutput

    Public Sub New()
        MyBase.New()
        Me.Name = "frmZaiGtNikiHikakuSonnekiOutput"
        Me.Text = "二期比較損益計算書出力"
        Me.GroupCode = New String() {"GtNikiHikakuSonneki"}
        ' The trial balance's own choices (cumulative output, prior-period column, statements, SG&A) and its Excel
        ' output are not this report's.
        Me.pnlRuiseki.Visible = False
        Me.pnlZenkiranKingaku.Visible = False
        Me.gpbChohyoSelect.Visible = False
        Me.gpbHanbaiIppanKanri.Visible = False
        Me.optExcel.Visible = False
    End Sub

    ''' <summary>The report's edit class</summary>
    Protected Overridable ReadOnly Property EditClassName As String
        Get
            Return "ZaiGtNikiHikakuSonnekiOutputEditControl"
        End Get
    End Property

    ''' <summary>The report's data: one header and detail set a month (its OutputDataFlg tells whether any has lines)</summary>
    Protected Overridable Function CreateReportData(ByVal tsukisuFrom As Integer, ByVal tsukisuTo As Integer, ByVal kessanShiwake As Integer, ByVal kingakuTanni As Integer) As Object
        Return New ServiceGateway.ZaiGtNikiHikakuSonnekiOutputCreateLogicGW().CreateReportData(Me.UserContext, tsukisuFrom, tsukisuTo, kessanShiwake, kingakuTanni)
    End Function

    ''' <summary>F9: checks the months, builds the report's data and prints it in the chosen way</summary>
    Protected Overrides Sub frmZaiGtNikiHikakuShisanhyoOutput_F9KeyDown()
        Try
            If Me.Validate = False Then Exit Sub
            ShowProgress()
            If Me.IsValidForm() = False Then Exit Sub
            ' These reports' logic reads closing entries 1 as included (含む) and 0 as left out, amounts 0 as yen, 1 as
            ' thousands.
            Dim outputDs As Object = CreateReportData(uclFromOutputMonth.GetTsukisu(), uclToOutputMonth.GetTsukisu(),
                                                      If(Me.optKessanShiwake0.Checked, 1, 0), If(Me.optKingakuTanni1.Checked, 1, 0))
            CloseProgress()
            If outputDs.OutputDataFlg = False Then
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OutputNoData")
                Exit Sub
            End If
            Dim di As New PrintShijiDataInfo()
            Call di.Add(EditClassName, Nothing, outputDs)
            Call ReportStartCallingAuto(di)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9:出力開始を押下した時に例外が発生しました。", ex)
        Finally
            CloseProgress()
        End Try
    End Sub

End Class
