' Prints the key-tekiyo master list as an ActiveReports section report. ReportStart takes the data
' set from the output settings, binds its C_ZaiKeyTekiyoOutput table and resets the group
' counters. Detail.Format then uses those counters to draw Line4 only under the last row of each
' KeyTekiyoKey run, so the counters must be reset before any detail row is formatted.
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Framework.Library
Public Class ZaiMsKeyTekiyoOutputEdit
    Private customInfo As ZaiMsKeyTekiyoOutputResultData

    Private detailCount As Integer
    Private outputCount As Integer
    Private prevKeyTekiyoKey As String
    Private outputData As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKeyTekiyoOutputData

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ' データ初期化
    Private Sub ZaiMsKeyTekiyoOutputEdit_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        'データ準備パラメタ設定
        customInfo = CType(Me.OutputInfo.Customize, ZaiMsKeyTekiyoOutputResultData)
        outputData = customInfo.KeyTekiyoOutputDs
        'データの割り当て
        Me.DataSource = (customInfo.KeyTekiyoOutputDs.C_ZaiKeyTekiyoOutput)
        '頁のサマリ設定
        Me.Page.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All

        Me.Page.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        detailCount = 0
        outputCount = 0
        prevKeyTekiyoKey = String.Empty

    End Sub
    'データ出力準備
    Private Sub ZaiMsKeyTekiyoOutputEdit_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        'フィールドの割り当て
        Me.GroupHeader1.DataField = "KeyTekiyoNaibuID"
        Me.KeyTekiyoKey.DataField = "KeyTekiyoKey"
        Me.KeyTekiyoNumber.DataField = "KeyTekiyoNumber"
        Me.Tekiyo.DataField = "Tekiyo"
        Me.Furigana.DataField = "Furigana"
        Me.KariKashiKbn.DataField = "KariKashiKbn"
        Me.KazeiKbn.DataField = "KazeiKbn"
        Me.ZeiRituKbn.DataField = "ZeiRituKbn"
        Me.InputKbn.DataField = "InputKbnName"
        Me.SeikyuKbn.DataField = "SeikyuKbnName"
        ' Bound to the same field as ZeiRituKbn, so Detail.Format can show exactly one of the two
        ' controls.
        Me.ZeiRituKbnJido.DataField = "ZeiRituKbn"
    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        Me.KomonsakiID.Value = Me.UserContext.Komonsaki.KomonsakiID
        Me.KomonsakiName.Value = Me.UserContext.Komonsaki.Name
    End Sub

    Private Sub Detail_Format1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' A tax-rate value of "自動設定" shows the ZeiRituKbnJido control; any other value shows
        ' ZeiRituKbn instead.
        If "自動設定".Equals(NullReplace.NStr(Me.Fields.Item(ZeiRituKbn.DataField).Value)) = True Then
            ZeiRituKbnJido.Visible = True
        Else
            ZeiRituKbnJido.Visible = False
        End If

        ZeiRituKbn.Visible = Not ZeiRituKbnJido.Visible


        'キー摘要キーが変わった場合
        If prevKeyTekiyoKey.Equals(Me.Fields.Item("KeyTekiyoKey").Value) = False Then
            ' Counts the rows sharing this key, doubling single quotes so the Select filter stays
            ' valid. For a key with 3 rows, outputCount goes 1, 2, 3, and the line shows only on
            ' the third row.
            detailCount = outputData.C_ZaiKeyTekiyoOutput.Select(String.Concat("KeyTekiyoKey = '", NullReplace.NStr(Me.Fields.Item("KeyTekiyoKey").Value).Replace("'", "''"), "'")).Length
            outputCount = 0
        End If
        outputCount = outputCount + 1

        ' If the filter matches no row, detailCount stays 0 and the line shows on every row.
        If detailCount = 0 OrElse detailCount = outputCount Then
            Me.Line4.Visible = True
        Else
            Me.Line4.Visible = False
        End If

        prevKeyTekiyoKey = NullReplace.NStr(Me.Fields.Item("KeyTekiyoKey").Value)
    End Sub

    Private Sub ZaiMsKeyTekiyoOutputEdit_ReportEnd(sender As Object, e As EventArgs) Handles Me.ReportEnd
        ' Drops the reference to the output settings once the report finishes.
        Me.customInfo = Nothing
    End Sub
End Class
