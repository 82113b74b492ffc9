' Section report on AREditBase that prints the per-report settings list from the custom result
' data in OutputInfo.Customize. ReportStart loads that data, fills the heading fields, binds the
' output table and prepares justification; DataInitialize binds each detail control to a table
' column. Each Detail.Format justifies the name fields, reads the matching table row through a
' running counter, derives the printed row sequence number and shows or hides the underline.
' ReportEnd drops the data reference.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports GrapeCity.ActiveReports

''' <summary>
''' 帳表別設定原本入出力帳票クラス
''' </summary>
<ClassVersion("1.2.0")>
Partial Public Class ZaiSpChohyobetsuSetteiGenponOutputEdit
	Inherits AREditBase

    ''' <summary>入出力独自データ</summary>
    Private customInfoData As ZaiSpChohyobetsuSetteiGenponOutputResultData

    Private Sub MyReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' Every later handler reads customInfoData, so this cast must succeed here first;
        ' Customize has to hold this result type.
        customInfoData = CType(OutputInfo.Customize, ZaiSpChohyobetsuSetteiGenponOutputResultData)
        ShoTitle.Text = customInfoData.ChohyoName
        KamokuTaikeiID.Text = customInfoData.KamokuTaikeiDisplayNumber.ToString()
        KamokuTaikeiName.Text = customInfoData.KamokuTaikeiName
        DataSource = customInfoData.ChohyobetsuSetteiOutputDs.C_ZaiChohyobetsuSetteiOutput
        ' 文字列長,桁数を初期化
        JustifyFieldCount = 4
        ' These values are set before JustifyFieldInit, and the JustifyFull calls in the detail
        ' Format depend on them.
        JustifyLength = 30
        JustifyFieldInit(Detail)

    	Me.Page.SummaryRunning = Global.GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
		Me.Page.SummaryType = Global.GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
	End Sub

	Private Sub MyDataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
		Me.HyoKbnName.DataField = "HyoKbnName"
		Me.UchiwakeNumber.DataField = "UchiwakeNumber"
		Me.InyoKamokuKbn.DataField = "InyoKamokuKbn"
		Me.InyoKamokuCode.DataField = "InyoKamokuCode"
		Me.KamokuName.DataField = "KamokuName"
		Me.NameKbn.DataField = "NameKbn"
		' The ShiteiName control shows the ShiteiNameH column, not a column of the same name.
		Me.ShiteiName.DataField = "ShiteiNameH"
		Me.ShiteiNameP.DataField = "ShiteiNameP"
		Me.ShiteiNameM.DataField = "ShiteiNameM"
        Me.SeifuKbn.DataField = "SeifuKbn"
        Me.NameKakkoKbn.DataField = "NameKakkoKbn"
        Me.KingakuKakkoKbn.DataField = "KingakuKakkoKbn"
        ' The control prints the KasenKbnName text, while the underline drawn in Format is chosen
        ' from the row's KasenKbn code.
        Me.KasenKbn.DataField = "KasenKbnName"
        Me.HasseiHyogenKbn.DataField = "HasseiHyogenKbn"
        Me.ZeroOutputKbn.DataField = "ZeroOutputKbn"
        Me.CodeOutputKbn.DataField = "CodeOutputKbn"
        Me.KingakuOutputKbn.DataField = "KingakuOutputKbn"
        Me.HaichiKbn.DataField = "HaichiKbn"
        Me.OutputKbn.DataField = "OutputKbn"
    End Sub

    ''' <summary>行連番用のクラスレベル変数</summary>
    Private latestRowHyoKubun As Integer = 0
    Private latestChohyoGyoRenban As Integer = 0
    Private latestRenban As Integer = 0

    ''' <summary>全ての明細行を通してのカウンター</summary>
    Private allMeisaiCounter As Integer = 0

    ''' <summary>明細のFormatイベント</summary>
    Private Sub MyGroupHeaderFormat(sender As Object, e As EventArgs) Handles Detail.Format
        DetailFormat(sender, e)

        ' 文字列位置設定 ※文字列長,桁数は、事前に初期化されていること
        JustifyFull(Me.KamokuName, True, 5.0F, 0.0F, 0.0F)
        JustifyFull(Me.ShiteiName, True, 5.0F, 0.0F, 0.0F)
        JustifyFull(Me.ShiteiNameP, True, 5.0F, 0.0F, 0.0F)
        JustifyFull(Me.ShiteiNameM, True, 5.0F, 0.0F, 0.0F)
        ' The table is indexed by the number of detail Format calls so far, so this assumes one
        ' Format per row in table order.
        Dim row As CZaiChohyobetsuSetteiOutputResultData.C_ZaiChohyobetsuSetteiOutputRow = customInfoData. _
            ChohyobetsuSetteiOutputDs.C_ZaiChohyobetsuSetteiOutput(allMeisaiCounter)

        ' 行連番の設定
        Select Case customInfoData.ChohyoNumber
            ' For these report numbers the row's Renban is printed as is.
            Case 2, 3, 4, 10, 11, 12, 13, 14
                latestChohyoGyoRenban = row.Renban
            ' The number restarts at 1 per HyoKbn and rises only when Renban changes. For example,
            ' HyoKbn 1 with Renban 5, 5, 7 prints 1, 1, 2, and the next row with HyoKbn 2 prints
            ' 1.
            Case 1, 5, 6, 7, 8, 9
                ' 表区分が切り替わったらカウントをリセット
                If latestRowHyoKubun <> row.HyoKbn Then
                    latestChohyoGyoRenban = 1
                    latestRenban = row.Renban
                    latestRowHyoKubun = row.HyoKbn
                Else ' 同じ表区分なら連番をカウントアップ(連番区分を考慮)
                    If latestRenban <> row.Renban Then
                        latestRenban = row.Renban
                        latestChohyoGyoRenban += 1
                    End If
                End If

        End Select
        ' For any other report number the value stays as it was, which is 0 from the start.
        GyoRenban.Value = latestChohyoGyoRenban

        '下線区分罫線印字制御用
        If Not row.IsKasenKbnNull() Then
            ' KasenKbn "1" draws weight 1 and "2" weight 2. Any other value, or null, hides the
            ' line.
            If "1".Equals(row.KasenKbn) Then
                Line4.Visible = True
                SetLineWeight(Line4, FwkConst.LineWeight._1)
            ElseIf "2".Equals(row.KasenKbn) Then
                Line4.Visible = True
                SetLineWeight(Line4, FwkConst.LineWeight._2)
            Else
                Line4.Visible = False
            End If
        Else
            Line4.Visible = False
        End If
        ' The counter advances last, so the next Format reads the following row.
        allMeisaiCounter += 1

    End Sub

    Private Sub MyReportEnd(sender As Object, e As EventArgs) Handles Me.ReportEnd
        ' The reference is released so the next ReportStart loads fresh data.
        customInfoData = Nothing
    End Sub
End Class
