' Combines VR051 results computed per division into one row. For each division row, the
' data-access call builds an aggregate table over that division's date range and settlement kind,
' leaving out the serials in errorSerialNumber. DivideVR051Calc then computes that division, and
' each Decimal column of its first row is added into an accumulator row. The accumulator starts at
' zero in every Decimal column and joins the result table only after all divisions are summed.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sh.Data

Partial Public Class ZaiShShohizeiCalcLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 分割毎のVR051計算処理を実行し、分割毎の結果を合算します。
    ''' </summary>
    ''' <param name="userContext">利用者コンテキスト情報</param>
    ''' <param name="zaiDivideJudgementData">分割判定用Data</param>
    ''' <param name="errorSerialNumber">除く伝票の通番</param>
    ''' <returns>VR051計算データ（1行）</returns>
    Public Function DivideVR051CalcControl(ByVal userContext As UserContextData, ByVal zaiDivideJudgementData As CZaiDivideJudgementData, ByVal errorSerialNumber() As Integer) As CZaiDivideVR051CalcData

        Dim ret As New CZaiDivideVR051CalcData
        ' destRow stays detached until the end. Decimal columns start at 0D so the additions below
        ' never meet DBNull, and other columns stay unset.
        Dim destRow As CZaiDivideVR051CalcData.C_ZaiDivideVR051CalcRow = ret.C_ZaiDivideVR051Calc.NewC_ZaiDivideVR051CalcRow
        For Each col As DataColumn In ret.C_ZaiDivideVR051Calc.Columns
            If col.DataType Is GetType(Decimal) Then destRow(col) = 0D
        Next

        ' The serials are joined with commas for the data-access call, so {12, 40} becomes
        ' "12,40". A Nothing array fails here on Length.
        Dim errorSerialNumberStrList(errorSerialNumber.Length - 1) As String
        For j As Integer = 0 To errorSerialNumber.Length - 1
            errorSerialNumberStrList(j) = errorSerialNumber(j).ToString
        Next
        Dim errorSerialNumberStr As String = String.Join(",", errorSerialNumberStrList)

        For Each sikibetsuKbnRow As CZaiDivideJudgementData.C_ZaiDivideJudgementRow In zaiDivideJudgementData.C_ZaiDivideJudgement
            '分割毎に集計テーブル作成
            Dim totalShohizeiDenpyoKekkaInfo As CZaiTotalShohizeiDenpyoKekkaInfoData = CType(New ZaiShShohizeiCalcLogicDac().ShohizeiDenpyoShukeiBase( _
                                                         userContext, _
                                                         sikibetsuKbnRow.DateFrom, _
                                                         sikibetsuKbnRow.DateTo, _
                                                         sikibetsuKbnRow.KessanKbn, _
                                                         errorSerialNumberStr, _
                                                         Nothing, _
                                                         Nothing, _
                                                         0), CZaiTotalShohizeiDenpyoKekkaInfoData)

            '分割毎に計算し、各欄を合算
            Dim divideRow As CZaiDivideVR051CalcData.C_ZaiDivideVR051CalcRow = DivideVR051Calc(userContext, totalShohizeiDenpyoKekkaInfo, sikibetsuKbnRow).C_ZaiDivideVR051Calc(0)
            For Each col As DataColumn In ret.C_ZaiDivideVR051Calc.Columns
                ' Columns that are null in a division's row are skipped, so they add nothing.
                ' Example: 100 in one division and 250 in another give 350.
                If col.DataType Is GetType(Decimal) AndAlso Not divideRow.IsNull(col.ColumnName) Then
                    destRow(col) = CDec(destRow(col)) + CDec(divideRow(col.ColumnName))
                End If
            Next
        Next

        ' With no division rows, the single row returned holds zero in every Decimal column.
        ret.C_ZaiDivideVR051Calc.AddC_ZaiDivideVR051CalcRow(destRow)
        Return ret
    End Function

End Class
