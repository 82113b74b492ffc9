' Helpers that read amounts for report output. The first collects the balance rows whose
' GokeiNaibuID matches any row of the M_ZaiGokeiKamoku table. The second reads one amount column
' from such a row, building the column name from the input settings. The third negates an amount
' when the matching V_ZaiChohyoOrderEx row is marked "M". All three query in-memory DataTables
' through Select filters and share only the shisanhyoInputData field.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Gt.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports System
Imports System.Text
Imports System.Data

Partial Public Class ZaiGtHakushiShisanhyoOutputCreateLogic
    Inherits BusinessLogicBase

    Private Function GetGokeiKamokuZanDataRow(
        gokeiKamokuData As ZaiGokeiKamokuData,
        gokeiKamokuZandakaData As CZaiGokeiKamokuZandakaData) _
         As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()
        Dim mGokeiKamokuRows As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow()
        Dim cGokeiKamokuZandakaRows As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()

        Dim findStr As New StringBuilder

        mGokeiKamokuRows = _
            CType(gokeiKamokuData.M_ZaiGokeiKamoku.Select(), ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())

        findStr = New StringBuilder

        ' Builds one OR filter. IDs 3 and 7 give "GokeiNaibuID = 3 OR GokeiNaibuID = 7". An empty
        ' master table leaves the filter empty, and DataTable.Select with an empty filter returns
        ' every row.
        For i As Integer = 0 To mGokeiKamokuRows.Length - 1
            findStr.Append("GokeiNaibuID = ")
            findStr.Append(mGokeiKamokuRows(i).GokeiNaibuID.ToString())

            If i < mGokeiKamokuRows.Length - 1 Then
                findStr.Append(" OR ")
            End If
        Next

        cGokeiKamokuZandakaRows = _
            CType(gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.Select(findStr.ToString()), _
            CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())

        Return cGokeiKamokuZandakaRows
    End Function

    ''' <summary>
    ''' The column name is itemName plus a month count, optionally suffixed with "KessanNashi".
    ''' </summary>
    Private Function GetKingakuFromGokei(tsukisuRuisekiNashi As Integer,
        tsukisuRuisekiAri As Integer,
        itemName As String,
        gokeiKamokuZandakaDataRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow) As Decimal

        Dim kessanFlg As Boolean
        Dim kingaku As Decimal

        ' Only KessanShiwakeKbn 1 reads the plain column. Any other value reads the column with
        ' the KessanNashi suffix.
        If Me.shisanhyoInputData.KessanShiwakeKbn = 1 Then
            kessanFlg = True
        Else
            kessanFlg = False
        End If

        ' OutputRuiseki 0 takes tsukisuRuisekiNashi and 1 takes tsukisuRuisekiAri. For example,
        ' itemName "Zan", value 0, tsukisuRuisekiNashi 4 and KessanShiwakeKbn 2 read
        ' "Zan4KessanNashi". Any other OutputRuiseki returns the Decimal default 0.
        If Me.shisanhyoInputData.OutputRuiseki = 0 Then
            If kessanFlg Then
                kingaku = _
                    NullReplace.NDec(gokeiKamokuZandakaDataRow(itemName & tsukisuRuisekiNashi.ToString()))
            Else
                kingaku = _
                    NullReplace.NDec(gokeiKamokuZandakaDataRow(itemName & tsukisuRuisekiNashi.ToString() & "KessanNashi"))
            End If
        ElseIf Me.shisanhyoInputData.OutputRuiseki = 1 Then
            If kessanFlg Then
                kingaku = _
                    NullReplace.NDec(gokeiKamokuZandakaDataRow(itemName & tsukisuRuisekiAri.ToString()))
            Else
                kingaku = _
                    NullReplace.NDec(gokeiKamokuZandakaDataRow(itemName & tsukisuRuisekiAri.ToString() & "KessanNashi"))
            End If

        End If

        Return kingaku
    End Function

    Private Function GetSeifuKingaku(chohyoOrderExData As VZaiChohyoOrderExData, kamokuNaibuID As Integer, kingaku As Decimal) As Decimal
        Dim seifuKingaku As Decimal = kingaku
        Dim rows As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()

        rows = CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select("InyoKamokuNaibuID = " & kamokuNaibuID.ToString()), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

        ' Only the first matching row is checked. With no match the amount is returned unchanged.
        ' 1500 with SeifuKbn "M" returns -1500.
        If rows.Length <> 0 Then
            If rows(0).SeifuKbn.Equals("M") Then
                seifuKingaku = kingaku * (-1)
            End If
        End If

        Return seifuKingaku
    End Function

End Class
