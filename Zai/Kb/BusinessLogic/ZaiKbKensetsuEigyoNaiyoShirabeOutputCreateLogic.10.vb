' Builds blank balance rows for the current-month account balance and total-account balance data.
' Each function puts a new row from a fresh typed dataset into slot 0 of the caller's array,
' zeroes its opening balance and the per-month amount and balance columns (plain and KessanNashi)
' for months 1 to 13, and returns the same array.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic

Partial Public Class ZaiKbKensetsuEigyoNaiyoShirabeOutputCreateLogic
    Inherits BusinessLogicBase

#Region "ワークデータセット"
    ''' <summary>
    ''' 当月科目残高データの設定
    ''' </summary>
    ''' <param name="setDataRow">設定データ</param>
    ''' <returns>設定データ</returns>
    ''' <remarks></remarks>
    Private Function SetKamokuZandaka(ByVal setDataRow() As Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow) As Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()
        ' 当月残高データ
        Dim workKamokuZandakaData As New Fw2.Data.CZaiKamokuZandakaData
        ' データセットに行追加
        setDataRow(0) = workKamokuZandakaData.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow
        ' The caller's array must have at least one element; an empty array fails on index 0, and
        ' Nothing fails before that.
        setDataRow(0).KishuZandaka = 0
        For intTsukiNo As Integer = 1 To 13
            ' Column names are built from the month number, so intTsukiNo 1 gives HasseiGaku1,
            ' Zandaka1, HasseiGaku1KessanNashi and Zandaka1KessanNashi, and 13 gives
            ' Zandaka13KessanNashi.
            setDataRow(0)("HasseiGaku" & intTsukiNo.ToString) = 0
            setDataRow(0)("Zandaka" & intTsukiNo.ToString) = 0
            setDataRow(0)("HasseiGaku" & intTsukiNo.ToString & "KessanNashi") = 0
            setDataRow(0)("Zandaka" & intTsukiNo.ToString & "KessanNashi") = 0
        Next
        ' The array is a reference type, so the caller's array already holds the new row even
        ' though it was passed ByVal.
        Return setDataRow
    End Function

    ''' <summary>
    ''' 当月合計科目残高データの設定
    ''' </summary>
    ''' <param name="setDataRow">設定データ</param>
    ''' <returns>設定データ</returns>
    ''' <remarks></remarks>
    Private Function SetGokeiKamokuZandaka(ByVal setDataRow() As Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow) As Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()
        ' 当月残高データ
        Dim workKamokuZandakaData As New Fw2.Data.CZaiGokeiKamokuZandakaData
        ' データセットに行追加
        setDataRow(0) = workKamokuZandakaData.C_ZaiGokeiKamokuZandaka.NewC_ZaiGokeiKamokuZandakaRow
        ' Slot 0 is overwritten here in the same way as for the per-account row, so the array
        ' needs at least one element.
        setDataRow(0).KishuZandaka = 0
        ' The four column families are zeroed for months 1 to 13, like the per-account row; only
        ' the order of assignment differs, which has no effect.
        For intTsukiNo As Integer = 1 To 13
            setDataRow(0)("HasseiGaku" & intTsukiNo.ToString & "KessanNashi") = 0
            setDataRow(0)("Zandaka" & intTsukiNo.ToString & "KessanNashi") = 0
            setDataRow(0)("HasseiGaku" & intTsukiNo.ToString) = 0
            setDataRow(0)("Zandaka" & intTsukiNo.ToString) = 0
        Next
        Return setDataRow
    End Function
#End Region
End Class
