Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data

' Written for this build: the screen's Load, which no file holds. It reads what the screen's members and its
' Closing name: the reservations and the basic information through its gateway (PrintYoyakuInputResultData,
' PrintYoyakuData), the current period's months (m_TsukisuData, the headers of the thirteen copy columns, as the
' budget screen heads its months), and shows one row per reservation in SortNumber order (Closing writes sheet
' row N back to the Nth row of PrintYoyakuData.M_ZaiPrintYoyaku.Select(PrintYoyakuFilter, "SortNumber")): its
' name (YoyakuClassName) and its copies per month (NumberOfCopy1-13). No filter and no system-kind limit are
' set: no code gives one for this screen.
Partial Public Class frmZaiMsPrintYoyakuInput

    ''' <summary>印刷予約登録・訂正画面の読込処理</summary>
    Private Sub frmZaiMsPrintYoyakuInput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            MojiTsuki = "月"
            PrintYoyakuFilter = String.Empty
            PrintYoyakuInputResultData = New ServiceGateway.ZaiMsPrintYoyakuInputBusinessLogicGW().GetData(Me.UserContext)
            PrintYoyakuData = PrintYoyakuInputResultData.ZaiPrintYoyaku
            m_TsukisuData = New Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW().GetTsukiInfo(Me.UserContext, KiKbnTouki)

            shtPrintYoyakuInput.Columns(SheetColumn.YoyakuClassName).Caption = "帳票名"
            shtPrintYoyakuInput.Columns(SheetColumn.YoyakuClassName).Width = 160
            For column As Integer = SheetColumn.NumberOfCopy1 To SheetColumn.NumberOfCopy13
                Dim month As Integer = column - SheetColumn.NumberOfCopy1
                shtPrintYoyakuInput.Columns(column).Caption = If(month < m_TsukisuData.C_ZaiTsukisu.Count, m_TsukisuData.C_ZaiTsukisu(month).Tsuki & MojiTsuki, String.Empty)
            Next

            Dim rows As DataRow() = PrintYoyakuData.M_ZaiPrintYoyaku.Select(PrintYoyakuFilter, "SortNumber")
            shtPrintYoyakuInput.MaxRows = rows.Length
            For row As Integer = 0 To rows.Length - 1
                Dim yoyaku As ZaiPrintYoyakuData.M_ZaiPrintYoyakuRow = DirectCast(rows(row), ZaiPrintYoyakuData.M_ZaiPrintYoyakuRow)
                shtPrintYoyakuInput(SheetColumn.YoyakuClassName, row).Text = yoyaku.OutputStyleTreeNodeName
                shtPrintYoyakuInput(SheetColumn.YoyakuClassName, row).Lock = True
                For column As Integer = SheetColumn.NumberOfCopy1 To SheetColumn.NumberOfCopy13
                    shtPrintYoyakuInput(column, row).Value = yoyaku("NumberOfCopy" & (column - SheetColumn.NumberOfCopy1 + 1).ToString())
                Next
            Next
            m_EndCell = New GrapeCity.Win.ElTabelle.Position(SheetColumn.NumberOfCopy13, Math.Max(0, rows.Length - 1))
        Catch ex As Exception
            UIUtil.ShowErrorMessage("印刷予約登録・訂正を読込む時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

End Class
