' Builds the section report that lists cash-equivalent adjustment details on a page layout defined
' elsewhere in the partial class. When the report starts, the detail table in the result data
' attached to OutputInfo.Customize becomes the data source, and the ten opening and closing
' balance boxes get a number format. DataInitialize binds each detail box to a column by name and
' turns the Page box into a running page counter. Each page header takes the company from the user
' context and takes the period and unit from the first row of the header table. A year of 1 is
' then shown as the first year of an era (元).
Option Strict On
Option Explicit On



Imports GrapeCity.ActiveReports.Document.Section

Imports Jalnorex.Ixvorio.Zai.Cf.Data

''' <summary>
''' 現金同等物調整内容一覧表 の帳票出力クラス
''' </summary>
''' <remarks>
''' </remarks>
Partial Public Class ZaiCfGenkinDotobutsuNaiyoOutputEdit
    Inherits Fw.Report.ZaiFwAREditBase

    ''' <summary>
    ''' 帳票定義クラスのインスタンスを作成します。
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Public Sub New()

        MyBase.New()
        ' InitializeComponent creates the controls that the event handlers below refer to, so it
        ' runs before any other setup.
        Me.InitializeComponent()

        ' Tags the report with the Cf category held by the base class.
        MyBase.Category = Fw.Data.ZaiFwConst.Category.Cf

    End Sub

#Region "ReportEvents"

    ''' <summary>
    ''' ReportStartイベントの処理です。
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">The event data.</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub ZaiCfGenkinDotobutsuNaiyoOutputEdit_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' The detail table set as DataSource here is the source of the column names bound in
        ' DataInitialize.
        Try
            'データソース設定
            Me.DataSource = CType(Me.OutputInfo.Customize, ZaiCfGenkinDotobutsuNaiyoOutputResultData).GenkinDotobutsuOutputMeisaiDs.C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai

            Dim ResultData As ZaiCfGenkinDotobutsuNaiyoOutputResultData = CType(Me.OutputInfo.Customize, ZaiCfGenkinDotobutsuNaiyoOutputResultData)

            '出力フォーマットの指定
            KishuZandaka1.OutputFormat = MyBase.GetOutputFormat("#,##0")
            ' Each amount box gets the "#,##0" pattern through the base class's GetOutputFormat,
            ' so the final format is whatever that method returns. The pattern itself groups
            ' thousands and drops decimals, so 1234567 prints as 1,234,567.
            KishuZandaka2.OutputFormat = MyBase.GetOutputFormat("#,##0")
            KishuZandaka3.OutputFormat = MyBase.GetOutputFormat("#,##0")
            KishuZandaka4.OutputFormat = MyBase.GetOutputFormat("#,##0")
            KishuZandaka5.OutputFormat = MyBase.GetOutputFormat("#,##0")
            KimatsuZandaka1.OutputFormat = MyBase.GetOutputFormat("#,##0")
            KimatsuZandaka2.OutputFormat = MyBase.GetOutputFormat("#,##0")
            KimatsuZandaka3.OutputFormat = MyBase.GetOutputFormat("#,##0")
            KimatsuZandaka4.OutputFormat = MyBase.GetOutputFormat("#,##0")
            KimatsuZandaka5.OutputFormat = MyBase.GetOutputFormat("#,##0")

        Catch ex As Exception
            Throw

        End Try

    End Sub

    ''' <summary>
    ''' DataInitializeイベントの処理です。
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">The event data.</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub ZaiCfGenkinDotobutsuNaiyoOutputEdit_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        Try
            '--------------------------------------------------------
            ' 明細部
            '--------------------------------------------------------
            DataTitle1.DataField = "DataTitle1"
            ' Each DataField string must match a column name in the detail table, or the box will
            ' not show that column's values.
            DataTitle2.DataField = "DataTitle2"
            DataTitle3.DataField = "DataTitle3"
            DataTitle41.DataField = "DataTitle41"
            DataTitle42.DataField = "DataTitle42"
            DataTitle51.DataField = "DataTitle51"
            DataTitle52.DataField = "DataTitle52"
            KishuZandaka1.DataField = "KishuZandaka1"
            KishuZandaka2.DataField = "KishuZandaka2"
            KishuZandaka3.DataField = "KishuZandaka3"
            KishuZandaka4.DataField = "KishuZandaka4"
            KishuZandaka5.DataField = "KishuZandaka5"
            KimatsuZandaka1.DataField = "KimatsuZandaka1"
            KimatsuZandaka2.DataField = "KimatsuZandaka2"
            KimatsuZandaka3.DataField = "KimatsuZandaka3"
            KimatsuZandaka4.DataField = "KimatsuZandaka4"
            KimatsuZandaka5.DataField = "KimatsuZandaka5"
            ' A PageCount summary that runs over the whole report makes the Page box show the
            ' current page number, so the third page prints 3.
            Page.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
            Page.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All

        Catch ex As Exception
            Throw

        End Try

    End Sub

#End Region

#Region "SectionEvents"

    ''' <summary>
    ''' PageHeader の各フィールドにデータを割り当てます。
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">The event data.</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        ' Only row 0 of the header table is read. If that table has no rows, Item(0) throws, and
        ' the Catch passes the error on to the caller.
        Try
            ' 取得可能なデータ一覧より、1行目のみを使用してください。
            With CType(Me.OutputInfo.Customize, ZaiCfGenkinDotobutsuNaiyoOutputResultData).GenkinDotobutsuOutputHeaderDs.C_ZaiCfGenkinDotobutsuNaiyoOutputHeader.Item(0)
                ' 行に値を設定します。

                '会社コード、名称
                KomonsakiID.Value = Me.UserContext.Komonsaki.KomonsakiID
                KomonsakiName.Value = Me.UserContext.Komonsaki.Name
                '計算期間
                FromJigyoNendoGGG.Value = .FromJigyoNendoGGG
                ' The start and end of the period are each split into era, year, month and day
                ' boxes.
                FromJigyoNendoYY.Value = .FromJigyoNendoYY
                FromJigyoNendoMM.Value = .FromJigyoNendoMM
                FromJigyoNendoDD.Value = .FromJigyoNendoDD
                ToJigyoNendoGGG.Value = .ToJigyoNendoGGG
                ToJigyoNendoYY.Value = .ToJigyoNendoYY
                ToJigyoNendoMM.Value = .ToJigyoNendoMM
                ToJigyoNendoDD.Value = .ToJigyoNendoDD

                ' The unit text comes from the header row unchanged, and no amount is scaled here.
                Tanni.Value = .Tanni

                ' These calls come after the year boxes are filled, so they check the text those
                ' values produced.
                ChangeGannen(FromJigyoNendoYY)
                ChangeGannen(ToJigyoNendoYY)

            End With

        Catch ex As Exception
            Throw

        End Try

    End Sub
    ''' <summary>
    ''' "1"を"元"に置き換えます。
    ''' </summary>
    ''' <param name="ctrl">項目</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub ChangeGannen(ByVal ctrl As GrapeCity.ActiveReports.SectionReportModel.TextBox)
        ' The match is exact: "1" becomes 元, but "01" and "10" are left unchanged.
        If ctrl.Text.Equals("1") Then
            ctrl.Text = "元"
        End If
    End Sub

#End Region

End Class
