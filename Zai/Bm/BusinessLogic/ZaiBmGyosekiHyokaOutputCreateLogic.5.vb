' Picks rows out of in-memory balance, budget and department-total tables for a
' performance-evaluation report, then fills the first amount columns of one output detail row from
' them. Each lookup builds a DataTable.Select filter by joining internal IDs into a parenthesised
' OR group. The IDs come either from the InyoKamokuNaibuID of report order rows or from every row
' of the total-account master table, and the department variants then add department and
' account-class conditions. SetZenSyaMeisaiData takes the row arrays these lookups return, reads
' only their first element, and uses the first order row's GyoKbn to choose between the account
' tables and the total-account tables. Its sign factor, display mode and month count steer which
' amounts are read and how cumulative values are summed, with month 13 handled apart from months 1
' to 12.
Option Strict On
Option Explicit On

Imports System.Text

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data

Partial Public Class ZaiBmGyosekiHyokaOutputCreateLogic
    Inherits BusinessLogicBase
    ''' <summary>
    ''' 科目残高データの取得
    ''' </summary>
    ''' <param name="chohyoOrderExRow"></param>
    ''' <param name="kamokuZandakaData"></param>
    ''' <returns>科目残データ行</returns>
    ''' <remarks></remarks>
    Private Function GetKamokuZandakaRow(ByVal chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
                                    ByVal kamokuZandakaData As CZaiKamokuZandakaData _
                                    ) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()

        ' The filter text is built up in whereSb and passed to DataTable.Select on the account
        ' balance table, and the matching typed rows come back as an array, which is empty when
        ' nothing matches. The order row array needs at least one element, because with none the
        ' loop never writes the closing parenthesis and the expression is left incomplete.
        Dim whereSb As New StringBuilder
        Dim kamokuZandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()

        ' The parentheses keep the OR group together, so the AND condition added at the Select
        ' call applies to every ID and not only the last. In filter expressions AND binds tighter
        ' than OR.
        whereSb.Append("(")
        ' Each order row adds one equality on KamokuNaibuID, and the last one is followed by the
        ' closing parenthesis instead of OR. With IDs 101 and 205 the text becomes (KamokuNaibuID
        ' = 101 OR KamokuNaibuID = 205) followed by a space, and the Select call then appends the
        ' HojoNaibuID condition.
        For i As Integer = 0 To chohyoOrderExRow.Length - 1
            whereSb.Append("KamokuNaibuID = ")
            whereSb.Append(chohyoOrderExRow(i).InyoKamokuNaibuID.ToString)
            If i = chohyoOrderExRow.Length - 1 Then
                whereSb.Append(") ")
            Else
                whereSb.Append(" OR ")
            End If
        Next

        '補助科目を指定しないデータを取得
        kamokuZandakaRow = CType(kamokuZandakaData.C_ZaiKamokuZandaka.Select(whereSb.ToString & " AND HojoNaibuID IS NULL"), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

        Return kamokuZandakaRow

    End Function
    ''' <summary>
    ''' 合計科目残高データの取得
    ''' </summary>
    ''' <param name="chohyoOrderExRow">帳票OrderExデータ行</param>
    ''' <param name="gokeiKamokuZandakaData">合計科目残高データ</param>
    ''' <returns>合計科目残高データ行</returns>
    ''' <remarks></remarks>
    Private Function GetGokeiKamokuZandakaRow(ByVal chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
                                    ByVal gokeiKamokuZandakaData As CZaiGokeiKamokuZandakaData _
                                    ) As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()

        ' Uses the same OR-group construction as the account balance lookup, but matches the order
        ' rows' InyoKamokuNaibuID values against GokeiNaibuID in the total-account balance table.
        ' No further condition is added, so every balance row of those totals is returned.
        Dim whereSb As New StringBuilder
        Dim gokeiKamokuZandakaRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()

        whereSb.Append("(")
        For i As Integer = 0 To chohyoOrderExRow.Length - 1
            whereSb.Append("GokeiNaibuID = ")
            whereSb.Append(chohyoOrderExRow(i).InyoKamokuNaibuID.ToString)
            If i = chohyoOrderExRow.Length - 1 Then
                whereSb.Append(") ")
            Else
                whereSb.Append(" OR ")
            End If
        Next

        ' A filter that matches nothing yields a zero-length array, which SetZenSyaMeisaiData
        ' treats the same as Nothing and answers by nulling the amount columns.
        gokeiKamokuZandakaRow = CType(gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.Select(whereSb.ToString), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())

        Return gokeiKamokuZandakaRow

    End Function
    ''' <summary>
    ''' 合計科目残高データの取得
    ''' </summary>
    ''' <param name="gokeiKamokuData">合計科目テーブル</param>
    ''' <param name="gokeiKamokuZandakaData">合計残高データ</param>
    ''' <returns>残高データ行</returns>
    ''' <remarks></remarks>
    Private Function GetGokeiKamokuZandakaRow(ByVal gokeiKamokuData As ZaiGokeiKamokuData, _
                                    ByVal gokeiKamokuZandakaData As CZaiGokeiKamokuZandakaData _
                                    ) As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()

        ' Every row of the total-account master table supplies a GokeiNaibuID here, instead of the
        ' order rows, so the filter covers all totals defined in the master. The master must hold
        ' at least one row for the expression to be closed.
        Dim whereSb As New StringBuilder
        Dim gokeiKamokuRow As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow()
        Dim gokeiKamokuZandakaRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()

        ' Select with no arguments returns all rows of the master table.
        gokeiKamokuRow = CType(gokeiKamokuData.M_ZaiGokeiKamoku.Select(), ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())

        whereSb.Append("(")
        For i As Integer = 0 To gokeiKamokuRow.Length - 1
            whereSb.Append("GokeiNaibuID = ")
            whereSb.Append(gokeiKamokuRow(i).GokeiNaibuID.ToString)
            If i = gokeiKamokuRow.Length - 1 Then
                whereSb.Append(") ")
            Else
                whereSb.Append(" OR ")
            End If
        Next

        gokeiKamokuZandakaRow = CType(gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.Select(whereSb.ToString), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())

        Return gokeiKamokuZandakaRow

    End Function
    ''' <summary>
    ''' 科目予算データの取得
    ''' </summary>
    ''' <param name="chohyoOrderExRow">帳票OrderExデータ行</param>
    ''' <param name="kamokuYosanData">科目予算データ</param>
    ''' <returns>科目予算データ行</returns>
    ''' <remarks></remarks>
    Private Function GetKamokuYosanDataRow(ByVal chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
                                    ByVal kamokuYosanData As CZaiKamokuYosanData _
                                    ) As CZaiKamokuYosanData.C_ZaiKamokuYosanRow()

        ' Mirrors GetKamokuZandakaRow against the account budget table, but without the
        ' HojoNaibuID condition, so every budget row whose KamokuNaibuID is among the order rows'
        ' IDs matches.
        Dim whereSb As New StringBuilder
        Dim kamokuYosanRow As CZaiKamokuYosanData.C_ZaiKamokuYosanRow()

        whereSb.Append("(")
        For i As Integer = 0 To chohyoOrderExRow.Length - 1
            whereSb.Append("KamokuNaibuID = ")
            whereSb.Append(chohyoOrderExRow(i).InyoKamokuNaibuID.ToString)
            If i = chohyoOrderExRow.Length - 1 Then
                whereSb.Append(") ")
            Else
                whereSb.Append(" OR ")
            End If
        Next


        kamokuYosanRow = CType(kamokuYosanData.C_ZaiKamokuYosan.Select(whereSb.ToString()), CZaiKamokuYosanData.C_ZaiKamokuYosanRow())

        Return kamokuYosanRow

    End Function
    ''' <summary>
    ''' 科目予算データの取得 "2012/03/07 デモ対応 
    ''' </summary>
    ''' <param name="gokeiKamokuData">合計科目データ</param>
    ''' <param name="kamokuYosanData">科目予算データ</param>
    ''' <returns>科目予算データ行</returns>
    ''' <remarks></remarks>
    Private Function GetKamokuYosanDataRow(ByVal gokeiKamokuData As ZaiGokeiKamokuData, _
                                    ByVal kamokuYosanData As CZaiKamokuYosanData _
                                    ) As CZaiKamokuYosanData.C_ZaiKamokuYosanRow()

        ' The filter compares the budget table's KamokuNaibuID column with the GokeiNaibuID values
        ' read from the total-account master. A budget row matches only where its account ID
        ' equals one of those total IDs.
        Dim whereSb As New StringBuilder
        Dim gokeikamokuRow As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow()
        Dim kamokuYosanRow As CZaiKamokuYosanData.C_ZaiKamokuYosanRow()

        ' All master rows are taken; an empty master leaves the expression as a bare opening
        ' parenthesis.
        gokeikamokuRow = CType(gokeiKamokuData.M_ZaiGokeiKamoku.Select(), ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())

        whereSb.Append("(")
        For i As Integer = 0 To gokeikamokuRow.Length - 1
            whereSb.Append("KamokuNaibuID = ")
            whereSb.Append(gokeikamokuRow(i).GokeiNaibuID.ToString)
            If i = gokeikamokuRow.Length - 1 Then
                whereSb.Append(") ")
            Else
                whereSb.Append(" OR ")
            End If
        Next


        kamokuYosanRow = CType(kamokuYosanData.C_ZaiKamokuYosan.Select(whereSb.ToString()), CZaiKamokuYosanData.C_ZaiKamokuYosanRow())

        Return kamokuYosanRow

    End Function
    ''' <summary>
    ''' 合計科目予算データの取得
    ''' </summary>
    ''' <param name="chohyoOrderExRow">帳票OrderExデータ行</param>
    ''' <param name="gokeiKamokuYosanData">合計科目予算データ</param>
    ''' <returns>合計科目予算データ行</returns>
    ''' <remarks></remarks>
    Private Function GetGokeiKamokuYosanDataRow(ByVal chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
                                    ByVal gokeiKamokuYosanData As CZaiGokeiKamokuYosanData _
                                    ) As CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow()

        ' Budget counterpart of the order-row total lookup: InyoKamokuNaibuID values are matched
        ' against GokeiNaibuID in the total-account budget table, with no extra condition.
        Dim whereSb As New StringBuilder
        Dim gokeiKamokuYosanRow As CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow()

        whereSb.Append("(")
        For i As Integer = 0 To chohyoOrderExRow.Length - 1
            whereSb.Append("GokeiNaibuID = ")
            whereSb.Append(chohyoOrderExRow(i).InyoKamokuNaibuID.ToString)
            If i = chohyoOrderExRow.Length - 1 Then
                whereSb.Append(") ")
            Else
                whereSb.Append(" OR ")
            End If
        Next

        gokeiKamokuYosanRow = CType(gokeiKamokuYosanData.C_ZaiGokeiKamokuYosan.Select(whereSb.ToString), CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow())

        Return gokeiKamokuYosanRow

    End Function
    ''' <summary>
    ''' 合計科目予算データの取得 "2012/03/07 デモ対応 
    ''' </summary>
    ''' <param name="gokeiKamokuData">合計科目データ</param>
    ''' <param name="gokeiKamokuYosanData">合計科目予算データ</param>
    ''' <returns>合計科目予算データ行</returns>
    ''' <remarks></remarks>
    Private Function GetGokeiKamokuYosanDataRow(ByVal gokeiKamokuData As ZaiGokeiKamokuData, _
                                    ByVal gokeiKamokuYosanData As CZaiGokeiKamokuYosanData _
                                    ) As CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow()

        ' Builds the OR group from every GokeiNaibuID in the total-account master and applies it
        ' to the total-account budget table, so the result holds the budget rows of all totals the
        ' master defines.
        Dim whereSb As New StringBuilder
        Dim gokeiKamokuRow As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow()
        Dim gokeiKamokuYosanRow As CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow()

        ' Select is written without parentheses here; in Visual Basic this is the same
        ' parameterless call that returns all rows.
        gokeiKamokuRow = CType(gokeiKamokuData.M_ZaiGokeiKamoku.Select, ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())

        whereSb.Append("(")
        For i As Integer = 0 To gokeiKamokuRow.Length - 1
            whereSb.Append("GokeiNaibuID = ")
            whereSb.Append(gokeiKamokuRow(i).GokeiNaibuID.ToString)
            If i = gokeiKamokuRow.Length - 1 Then
                whereSb.Append(") ")
            Else
                whereSb.Append(" OR ")
            End If
        Next

        gokeiKamokuYosanRow = CType(gokeiKamokuYosanData.C_ZaiGokeiKamokuYosan.Select(whereSb.ToString), CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow())

        Return gokeiKamokuYosanRow

    End Function
    ''' <summary>
    ''' 部門合計科目残高データの取得
    ''' </summary>
    ''' <param name="bumonNaibuID">部門内部ID</param>
    ''' <param name="kamokuKbn">科目区分</param>
    ''' <param name="chohyoOrderExRow">帳票OrderExデータ行</param>
    ''' <param name="bumonGokeiZandakaData">部門合計科目残高データ</param>
    ''' <returns>部門合計科目残高データ行</returns>
    ''' <remarks></remarks>
    Private Function GetGokeiKamokuYosanDataRow(ByVal bumonNaibuID As String, _
                                                            ByVal kamokuKbn As Integer, _
                                                            ByVal chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
                                    ByVal bumonGokeiZandakaData As CZaiBumonGokeiZandakaData _
                                    ) As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow()

        ' Although it shares its name with the budget overloads, this one queries the department
        ' total balance table and returns its rows. Overload resolution picks it from the leading
        ' String and Integer parameters together with the order row array.
        Dim whereSb As New StringBuilder
        Dim bumonGokeiZandakaRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow()

        whereSb.Append("(")
        For i As Integer = 0 To chohyoOrderExRow.Length - 1
            whereSb.Append("GokeiNaibuID = ")
            whereSb.Append(chohyoOrderExRow(i).InyoKamokuNaibuID.ToString)
            If i = chohyoOrderExRow.Length - 1 Then
                whereSb.Append(") ")
            Else
                whereSb.Append(" OR ")
            End If
        Next
        ' These conditions follow the closing parenthesis, so they restrict every ID in the group.
        ' With ID 7, department 3 and class 1 the text is (GokeiNaibuID = 7) AND BumonNaibuID = 3
        ' AND KamokuKbn = 1.
        whereSb.Append(" AND BumonNaibuID = ")
        ' bumonNaibuID is a String appended without quotes, so the caller's text becomes part of
        ' the expression as it stands and has to read as a valid filter literal.
        whereSb.Append(bumonNaibuID)
        whereSb.Append(" AND KamokuKbn = ")
        whereSb.Append(kamokuKbn.ToString)

        bumonGokeiZandakaRow = CType(bumonGokeiZandakaData.C_ZaiBumonGokeiZandaka.Select(whereSb.ToString), CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())

        Return bumonGokeiZandakaRow

    End Function
    ''' <summary>
    ''' 部門合計科目残高データの取得  "2012/03/07 デモ対応 
    ''' </summary>
    ''' <param name="bumonNaibuID">部門内部ID</param>
    ''' <param name="kamokuKbn">科目区分</param>
    ''' <param name="gokeiKamokuData">合計科目データ</param>
    ''' <param name="bumonGokeiZandakaData">部門合計科目残高データ</param>
    ''' <returns>部門合計科目残高データ行</returns>
    ''' <remarks></remarks>
    Private Function GetGokeiKamokuYosanDataRow(ByVal bumonNaibuID As String, _
                                                            ByVal kamokuKbn As Integer, _
                                                            ByVal gokeiKamokuData As ZaiGokeiKamokuData, _
                                    ByVal bumonGokeiZandakaData As CZaiBumonGokeiZandakaData _
                                    ) As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow()

        ' Same department balance query as the order-row overload, with the ID group taken from
        ' every GokeiNaibuID in the total-account master.
        Dim whereSb As New StringBuilder
        Dim gokeiKamokuRow As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow()
        Dim bumonGokeiZandakaRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow()

        gokeiKamokuRow = CType(gokeiKamokuData.M_ZaiGokeiKamoku.Select(), ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())

        whereSb.Append("(")
        For i As Integer = 0 To gokeiKamokuRow.Length - 1
            whereSb.Append("GokeiNaibuID = ")
            whereSb.Append(gokeiKamokuRow(i).GokeiNaibuID.ToString)
            If i = gokeiKamokuRow.Length - 1 Then
                whereSb.Append(") ")
            Else
                whereSb.Append(" OR ")
            End If
        Next
        ' The department and account-class conditions come after the group exactly as in the
        ' order-row overload.
        whereSb.Append(" AND BumonNaibuID = ")
        whereSb.Append(bumonNaibuID)
        whereSb.Append(" AND KamokuKbn = ")
        whereSb.Append(kamokuKbn.ToString)

        bumonGokeiZandakaRow = CType(bumonGokeiZandakaData.C_ZaiBumonGokeiZandaka.Select(whereSb.ToString), CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())

        Return bumonGokeiZandakaRow

    End Function
    ''' <summary>
    ''' 部門合計科目予算データの取得
    ''' </summary>
    ''' <param name="bumonNaibuID">部門内部ID</param>
    ''' <param name="kamokuKbn">科目区分</param>
    ''' <param name="chohyoOrderExRow">帳票OrderExデータ行</param>
    ''' <param name="bumonGokeiKamokuYosanData">部門合計科目予算データ</param>
    ''' <returns>部門合計科目予算データ行</returns>
    ''' <remarks></remarks>
    Private Function GetBumonGokeiKamokuYosanDataRow(ByVal bumonNaibuID As String, _
                                                            ByVal kamokuKbn As Integer, _
                                                            ByVal chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
                                    ByVal bumonGokeiKamokuYosanData As CZaiBumonGokeiKamokuYosanData _
                                    ) As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow()

        ' Department total budget lookup driven by order rows. The ID group and the department and
        ' class conditions are built as in the department balance overloads, then applied to the
        ' department total budget table.
        Dim whereSb As New StringBuilder
        Dim bumonGokeiKamokuYosanRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow()

        whereSb.Append("(")
        For i As Integer = 0 To chohyoOrderExRow.Length - 1
            whereSb.Append("GokeiNaibuID = ")
            whereSb.Append(chohyoOrderExRow(i).InyoKamokuNaibuID.ToString)
            If i = chohyoOrderExRow.Length - 1 Then
                whereSb.Append(") ")
            Else
                whereSb.Append(" OR ")
            End If
        Next
        whereSb.Append(" AND BumonNaibuID = ")
        whereSb.Append(bumonNaibuID)
        whereSb.Append(" AND KamokuKbn = ")
        whereSb.Append(kamokuKbn.ToString)

        bumonGokeiKamokuYosanRow = CType(bumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosan.Select(whereSb.ToString), CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow())

        Return bumonGokeiKamokuYosanRow

    End Function
    ''' <summary>
    ''' 部門合計科目予算データの取得 "2012/03/07 デモ対応 
    ''' </summary>
    ''' <param name="bumonNaibuID">部門内部ID</param>
    ''' <param name="kamokuKbn">科目区分</param>
    ''' <param name="gokeiKamokuData">合計科目データ</param>
    ''' <param name="bumonGokeiKamokuYosanData">部門合計科目予算データ</param>
    ''' <returns>部門合計科目予算データ行</returns>
    ''' <remarks></remarks>
    Private Function GetBumonGokeiKamokuYosanDataRow(ByVal bumonNaibuID As String, _
                                                            ByVal kamokuKbn As Integer, _
                                                            ByVal gokeiKamokuData As ZaiGokeiKamokuData, _
                                    ByVal bumonGokeiKamokuYosanData As CZaiBumonGokeiKamokuYosanData _
                                    ) As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow()

        ' Master-driven variant of the department budget lookup: all GokeiNaibuID values from the
        ' master form the OR group, and the department and class conditions follow it.
        Dim whereSb As New StringBuilder
        Dim gokeiKamokuRow As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow()
        Dim bumonGokeiKamokuYosanRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow()

        gokeiKamokuRow = CType(gokeiKamokuData.M_ZaiGokeiKamoku.Select(), ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())

        whereSb.Append("(")
        For i As Integer = 0 To gokeiKamokuRow.Length - 1
            whereSb.Append("GokeiNaibuID = ")
            whereSb.Append(gokeiKamokuRow(i).GokeiNaibuID.ToString)
            If i = gokeiKamokuRow.Length - 1 Then
                whereSb.Append(") ")
            Else
                whereSb.Append(" OR ")
            End If
        Next
        whereSb.Append(" AND BumonNaibuID = ")
        whereSb.Append(bumonNaibuID)
        whereSb.Append(" AND KamokuKbn = ")
        whereSb.Append(kamokuKbn.ToString)

        bumonGokeiKamokuYosanRow = CType(bumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosan.Select(whereSb.ToString), CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow())

        Return bumonGokeiKamokuYosanRow

    End Function
    ''' <summary>
    ''' 前者決算情報の設定
    ''' </summary>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="gyosekiHyokaInputData">業績評価入力データ行</param>
    ''' <param name="syoriChohyoOrderExRow">処理対象帳票Orderデータ</param>
    ''' <param name="syoriKamokuZandakaRow">処理対象科目残高データ</param>
    ''' <param name="syoriGokeiKamokuZandakaRow">処理対象合計科目残高データ</param>
    ''' <param name="syoriKamokuYosanDataRow">処理対象科目予算データ</param>
    ''' <param name="syoriGokeiKamokuYosanDataRow">処理対象合計科目予算データ</param>
    ''' <param name="bumonGyosekiHyokaOutputMeisaiRow">前者決算情報を設定するデータ行（部門業績評価出力明細）</param>
    ''' <returns>前者決算情報を設定するデータ行（部門業績評価出力明細）</returns>
    ''' <remarks></remarks>
    Private Function SetZenSyaMeisaiData(ByVal tsukisu As Integer, _
                                        ByVal gyosekiHyokaInputData As ZaiBmGyosekiHyokaInputData, _
                                         ByVal syoriChohyoOrderExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow(), _
                                         ByVal syoriKamokuZandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
                                         ByVal syoriGokeiKamokuZandakaRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow(), _
                                         ByVal syoriKamokuYosanDataRow As CZaiKamokuYosanData.C_ZaiKamokuYosanRow(), _
                                         ByVal syoriGokeiKamokuYosanDataRow As CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow(), _
                                         ByVal bumonGyosekiHyokaOutputMeisaiRow As CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow _
                                         ) As CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow

        ' seigo is the sign applied to every figure written below: 1 normally, and -1 when the
        ' first order row's SeifuKbn is M. Only element 0 of each array argument is read, so
        ' syoriChohyoOrderExRow must not be empty, and the other arrays count as no data when
        ' Nothing or empty.
        Dim seigo As Decimal = Decimal.One

        If syoriChohyoOrderExRow(0).SeifuKbn.Equals("M") Then
            ' Multiplying by -1 turns the factor into -1; a balance of 5000 is then written as
            ' -5000.
            seigo = Decimal.Multiply(seigo, -1)
        End If

        ' HyojiKingaku 1 takes actual figures from the balance rows, and any other value takes
        ' budget figures. Within each mode, GyoKbn 0 uses the account rows and any other value
        ' uses the total-account rows.
        If gyosekiHyokaInputData.HyojiKingaku = 1 Then

            '金額表示なら設定
            If syoriChohyoOrderExRow(0).GyoKbn.Equals("0") Then
                '行区分が0ならば科目である
                If syoriKamokuZandakaRow Is Nothing OrElse syoriKamokuZandakaRow.Length = 0 Then
                    'データなし
                    bumonGyosekiHyokaOutputMeisaiRow.SetTogetsuKingaku1Null()
                    bumonGyosekiHyokaOutputMeisaiRow.SetRuikeiKingaku1Null()
                Else
                    ' GetKingakuFromKamokuZandaka is asked for HasseiGaku and for Zandaka with the
                    ' same month number tsukisu. The first goes to TogetsuKingaku1 and the second
                    ' to RuikeiKingaku1, both multiplied by seigo.
                    bumonGyosekiHyokaOutputMeisaiRow.TogetsuKingaku1 = Decimal.Multiply(GetKingakuFromKamokuZandaka(tsukisu, "HasseiGaku", syoriKamokuZandakaRow(0)), seigo)
                    bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku1 = Decimal.Multiply(GetKingakuFromKamokuZandaka(tsukisu, "Zandaka", syoriKamokuZandakaRow(0)), seigo)
                End If
            Else
                '行区分が0でない（1、2なら合計科目
                If syoriGokeiKamokuZandakaRow Is Nothing OrElse syoriGokeiKamokuZandakaRow.Length = 0 Then
                    'データなし
                    bumonGyosekiHyokaOutputMeisaiRow.SetTogetsuKingaku1Null()
                    bumonGyosekiHyokaOutputMeisaiRow.SetRuikeiKingaku1Null()
                Else
                    ' The total-account branch reads the same two values through
                    ' GetKingakuFromGokeiKamokuZandaka from the first total balance row.
                    bumonGyosekiHyokaOutputMeisaiRow.TogetsuKingaku1 = Decimal.Multiply(GetKingakuFromGokeiKamokuZandaka(tsukisu, "HasseiGaku", syoriGokeiKamokuZandakaRow(0)), seigo)
                    bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku1 = Decimal.Multiply(GetKingakuFromGokeiKamokuZandaka(tsukisu, "Zandaka", syoriGokeiKamokuZandakaRow(0)), seigo)
                End If
            End If
        Else
            '予算額の設定
            If syoriChohyoOrderExRow(0).GyoKbn.Equals("0") Then
                '行区分が0ならば科目である
                If syoriKamokuYosanDataRow Is Nothing OrElse syoriKamokuYosanDataRow.Length = 0 Then
                    'データなし
                    bumonGyosekiHyokaOutputMeisaiRow.SetTogetsuKingaku1Null()
                    bumonGyosekiHyokaOutputMeisaiRow.SetRuikeiKingaku1Null()
                Else
                    ' The signed budget for month tsukisu becomes TogetsuKingaku1.
                    bumonGyosekiHyokaOutputMeisaiRow.TogetsuKingaku1 = Decimal.Multiply(GetKingakuFromKamokuYosan(tsukisu, "YosanGaku", syoriKamokuYosanDataRow(0), False), seigo)

                    ' 累計については年度内に全ての動きが終了するため、単純に合計すればよい
                    If tsukisu = 13 Then
                        '決算整理の場合は12月を見に行く
                        bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku1 = Decimal.Multiply(GetKingakuFromKamokuYosan(12, "YosanGaku", syoriKamokuYosanDataRow(0), False), seigo)
                    Else
                        ' Adds each month's signed budget, from 1 to tsukisu, onto the value
                        ' RuikeiKingaku1 already holds, without resetting it first. With tsukisu
                        ' 3, monthly budgets of 100, 120 and 80 and seigo -1, the loop adds -300.
                        ' With tsukisu 0 the loop does not run and the column keeps its prior
                        ' value.
                        For i As Integer = 1 To tsukisu
                            bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku1 += Decimal.Multiply(GetKingakuFromKamokuYosan(i, "YosanGaku", syoriKamokuYosanDataRow(0), False), seigo)
                        Next
                    End If

                End If
            Else
                '行区分が0でない（1、2）なら合計科目である
                If syoriGokeiKamokuYosanDataRow Is Nothing OrElse syoriGokeiKamokuYosanDataRow.Length = 0 Then
                    'データなし
                    bumonGyosekiHyokaOutputMeisaiRow.SetTogetsuKingaku1Null()
                    bumonGyosekiHyokaOutputMeisaiRow.SetRuikeiKingaku1Null()
                Else
                    ' Total-account budget branch, with the same month handling as the account
                    ' branch, through GetKingakuFromGokeiKamokuYosan.
                    bumonGyosekiHyokaOutputMeisaiRow.TogetsuKingaku1 = Decimal.Multiply(GetKingakuFromGokeiKamokuYosan(tsukisu, "YosanGaku", syoriGokeiKamokuYosanDataRow(0), False), seigo)

                    ' 累計については年度内に全ての動きが終了するため、単純に合計すればよい
                    If tsukisu = 13 Then
                        '決算整理の場合は12月を見に行く
                        bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku1 = Decimal.Multiply(GetKingakuFromGokeiKamokuYosan(12, "YosanGaku", syoriGokeiKamokuYosanDataRow(0), False), seigo)
                    Else
                        For i As Integer = 1 To tsukisu
                            ' Accumulates onto RuikeiKingaku1 in the same way; tsukisu 2 with
                            ' budgets of 50 and 70 and seigo 1 adds 120.
                            bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku1 += Decimal.Multiply(GetKingakuFromGokeiKamokuYosan(i, "YosanGaku", syoriGokeiKamokuYosanDataRow(0), False), seigo)
                        Next

                    End If
                End If
            End If
        End If


        ' Runs only in actual-figure mode, after the amounts are set, and passes a signed budget
        ' total to SetKigo together with 0. In budget mode Kigo1 is left as the caller supplied
        ' it.
        If gyosekiHyokaInputData.HyojiKingaku = 1 Then
            '前年度０％として定時用符号を保持

            If syoriChohyoOrderExRow(0).GyoKbn.Equals("0") Then
                '行区分が0ならば科目である
                If syoriKamokuYosanDataRow Is Nothing OrElse syoriKamokuYosanDataRow.Length = 0 Then
                    'データなし
                    bumonGyosekiHyokaOutputMeisaiRow.SetKigo1Null()
                Else
                    ' For month 13 the NenYosanGaku value, requested with month 0, is passed on as
                    ' a single figure; other months sum the monthly budgets instead. The row
                    ' SetKigo returns replaces the local reference, so that row is what this
                    ' function returns.
                    If tsukisu = 13 Then
                        bumonGyosekiHyokaOutputMeisaiRow = SetKigo(bumonGyosekiHyokaOutputMeisaiRow, Decimal.Multiply(GetKingakuFromKamokuYosan(0, "NenYosanGaku", syoriKamokuYosanDataRow(0), False), seigo), 0)
                    Else
                        ' nenYosanGaku starts at zero each time, unlike the cumulative column
                        ' above. Months 1 to 3 with budgets of 10, 20 and 30 and seigo 1 give 60.
                        Dim nenYosanGaku As Decimal = 0
                        For i As Integer = 1 To tsukisu
                            nenYosanGaku += Decimal.Multiply(GetKingakuFromKamokuYosan(i, "YosanGaku", syoriKamokuYosanDataRow(0), False), seigo)
                        Next
                        bumonGyosekiHyokaOutputMeisaiRow = SetKigo(bumonGyosekiHyokaOutputMeisaiRow, nenYosanGaku, 0)
                    End If
                End If
            Else
                '行区分が0でない（1、2）なら合計科目である
                If syoriGokeiKamokuYosanDataRow Is Nothing OrElse syoriGokeiKamokuYosanDataRow.Length = 0 Then
                    'データなし
                    bumonGyosekiHyokaOutputMeisaiRow.SetKigo1Null()
                Else
                    ' Total-account version of the same choice: the annual budget for month 13, or
                    ' a month-by-month sum otherwise.
                    If tsukisu = 13 Then
                        bumonGyosekiHyokaOutputMeisaiRow = SetKigo(bumonGyosekiHyokaOutputMeisaiRow, Decimal.Multiply(GetKingakuFromGokeiKamokuYosan(0, "NenYosanGaku", syoriGokeiKamokuYosanDataRow(0), False), seigo), 0)
                    Else
                        Dim nenYosanGaku As Decimal = 0
                        For i As Integer = 1 To tsukisu
                            nenYosanGaku += Decimal.Multiply(GetKingakuFromGokeiKamokuYosan(i, "YosanGaku", syoriGokeiKamokuYosanDataRow(0), False), seigo)
                        Next
                        bumonGyosekiHyokaOutputMeisaiRow = SetKigo(bumonGyosekiHyokaOutputMeisaiRow, nenYosanGaku, 0)
                    End If
                End If
            End If
        End If


        ' Hands back the row passed in, or the row SetKigo returned where that step ran. The
        ' amount columns were written through the row's own properties and setters.
        Return bumonGyosekiHyokaOutputMeisaiRow

    End Function

End Class
