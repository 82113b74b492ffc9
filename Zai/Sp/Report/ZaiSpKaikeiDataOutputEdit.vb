' Prints a report of export instructions: ReportStart binds the detail rows as the data source,
' DataInitialize maps their fields to columns, the page header shows the first instruction row and
' the client, and each detail format reads the same row list by a running index to fill the
' previous-month field. That index must stay in step with the bound rows.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Sp.Data
<ClassVersion("1.8.60")> _
Partial Public Class ZaiSpKaikeiDataOutputEdit
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwAREditBase
    ''' <summary>
    ''' Set in ReportStart and cleared in ReportEnd; the format handlers read it in between, so they
    ''' need ReportStart to have run first.
    ''' </summary>
    Private customInfo As ZaiSpKaikeiDataOutputResultData
    '行の位置情報
    Private rowIndex As Integer = 0

    Private Sub ZaiSpKaikeiDataOutputEdit_ReportStart(sender As Object, e As System.EventArgs) Handles Me.ReportStart
        customInfo = CType(OutputInfo.Customize, ZaiSpKaikeiDataOutputResultData)
        DataSource = customInfo.KaikeiDataExportShijiShosaiOutput.C_ZaiKaikeiDataExportShijiShosaiOutput
        rowIndex = 0
    End Sub


    Private Sub ZaiSpKaikeiDataOutputEdit_DataInitialize(sender As Object, e As System.EventArgs) Handles Me.DataInitialize
        ColumnNumber.DataField = "SortNumber"
        ColumnKomoku.DataField = "KoumokuName"
        BumonCode.DataField = "BumonCode"
        DataShubetsu.DataField = "DataTypeName"
        NendoKbn.DataField = "NendoKbnName"
        Tsukisu.DataField = "TsukisuName"
    End Sub

    Private Sub PageHeader_Format(sender As Object, e As System.EventArgs) Handles PageHeader.Format
        ' The header always reads row 0, so the instruction table must hold at least one row.
        Dim sEntity As CZaiKaikeiDataExportShijiOutputData.C_ZaiKaikeiDataExportShijiOutputRow = _
                customInfo.KaikeiDataExportShijiOutput.C_ZaiKaikeiDataExportShijiOutput(0)

        'データ区分
        DataKbn.Value = sEntity.DataKbnName
        '決算仕訳区分
        KessanKbn.Value = sEntity.KessanShiwakeKbnName
        '明細/合計区分
        GokeiKbn.Value = sEntity.MeisaiGokeiKbnName
        '票題
        Hyodai.Value = String.Format("{0}:{1}", sEntity.SortNumber, sEntity.Hyodai)
        'ファイル名
        FileName.Value = sEntity.OutputFileName
        '顧問先
        KomonsakiID.Value = UserContext.Komonsaki.KomonsakiID
        '顧問先名称
        KomonsakiName.Value = UserContext.Komonsaki.Name

    End Sub

    Private Sub Detail_Format1(sender As Object, e As System.EventArgs) Handles Detail.Format
        ' With no rows nothing is read; otherwise the index assumes one Detail.Format per bound
        ' row in order, so the third call reads row 2.
        If 0 < customInfo.KaikeiDataExportShijiShosaiOutput.C_ZaiKaikeiDataExportShijiShosaiOutput.Count Then
            Dim sEntity As CZaiKaikeiDataExportShijiShosaiOutputData.C_ZaiKaikeiDataExportShijiShosaiOutputRow = _
                   customInfo.KaikeiDataExportShijiShosaiOutput.C_ZaiKaikeiDataExportShijiShosaiOutput(rowIndex)
            '指定区分が抽出指定月の場合、前月区分をプリントする
            If sEntity.TsukisuName.Equals("抽出指定月") Then
                ZengetsuKbn.Value = sEntity.ZengetsuKbnName
            Else
                ZengetsuKbn.Value = String.Empty
            End If

            rowIndex += 1
        End If
    End Sub

    Private Sub ZaiSpKaikeiDataOutputEdit_ReportEnd(sender As Object, e As System.EventArgs) Handles Me.ReportEnd
        customInfo = Nothing
    End Sub
End Class
