' Builds an empty output schema and small helpers for a report that splits tax figures by 事業区分.
' The error path overwrites the four output datasets on a result object with newly built ones and
' clears its output flag. GetHeadNum checks the summary info table for the tax-category codes that
' occur and returns a fixed-length array of header IDs in a fixed order. The remaining helpers
' look up an account's internal ID, pass amounts to digit-based rounding, and turn a row number
' into a circled-numeral label.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data

Partial Public Class ZaiShJigyokubunbetsuOutputCreateLogic
    Inherits BusinessLogicBase

#Region "表示項目フォーマット部品作成"

    Private Function CreateJigyoGokei2DataSet() As DataSet

        Dim ds As New DataSet
        ' The returned DataSet holds only this table, with its columns defined and no rows;
        ' MakeErrorResultData hands it out in that empty state.
        Dim dt As New DataTable("C_ZaiShJigyokubunbetsuOutputGokei2Data")

        With dt

            .Columns.Add("GyoBan", GetType(Integer))
            .Columns.Add("KomokuTitle", GetType(String))
            .Columns.Add("No", GetType(String))
            .Columns.Add("TekiyoGokei", GetType(String))
            ' These seven Decimal columns hold one amount per rate bucket, followed by
            ' KojoShiireGakuGokei.
            .Columns.Add("KojoShiireGaku3Per", GetType(Decimal))
            .Columns.Add("KojoShiireGaku4Per", GetType(Decimal))
            .Columns.Add("KojoShiireGaku63Per", GetType(Decimal))
            .Columns.Add("KojoShiireGakuOldPer", GetType(Decimal))
            .Columns.Add("KojoShiireGaku624Per", GetType(Decimal))
            .Columns.Add("KojoShiireGaku78Per", GetType(Decimal))
            .Columns.Add("KojoShiireGakuGokei", GetType(Decimal))

        End With

        ds.Tables.Add(dt)

        Return ds

    End Function

#End Region

#Region "その他関数"

    ''' <summary>
    ''' 消費税集計表で見る項目IDより勘定科目内部IDを取得
    ''' </summary>
    ''' <param name="usecontext">共通情報</param>
    ''' <param name="yosoShikibetsuID">要素識別ID</param>
    ''' <returns>勘定科目内部ID</returns>
    ''' <remarks></remarks>
    Private Function GetSakujoID(ByVal usecontext As UserContextData, ByVal yosoShikibetsuID As String) As Integer

        ' The ID stays 0 unless the lookup returns at least one row, so 0 is what the caller gets
        ' when no account matches.
        Dim sakujoID As Integer = 0
        Dim kanjoKamokuData As ZaiKanjoKamokuData
        Dim kanjoKamokuLogic As New ZaiFwKanjoKamokuLogic

        kanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(usecontext, yosoShikibetsuID)

        If 0 < kanjoKamokuData.M_ZaiKanjoKamoku.Count Then

            ' Only the first row is used; any further rows returned for the same ID are ignored.
            sakujoID = kanjoKamokuData.M_ZaiKanjoKamoku(0).KamokuNaibuID

        End If

        Return sakujoID

    End Function

    ''' <summary>
    ''' ヘッダ項目PGでの配列のIDと事業区分をマッピングする
    ''' 事業区分（非課税給与5%：11）
    ''' 事業区分（非課税給与6.3%：12）
    ''' 事業区分（非課税給与旧税率10%：13）
    ''' 事業区分（非課税給与8%：14）
    ''' 事業区分（非課税給与10%：15）
    ''' 事業区分（個別対応一課税売上5%：21）
    ''' 事業区分（個別対応二課税売上6.3%：22）
    ''' 事業区分（個別対応二課税売上旧税率10%：23）
    ''' 事業区分（個別対応二課税売上8%：24）
    ''' 事業区分（個別対応二課税売上10%：25）
    ''' 事業区分（共通：100）
    ''' </summary>
    ''' <param name="shohizeiUchiwakeShukeiInfoData">原消費税内訳集計情報データ</param>
    ''' <returns>事業区分</returns>
    ''' <remarks></remarks>
    Private Function GetHeadNum(ByVal shohizeiUchiwakeShukeiInfoData As CZaiShohizeiUchiwakeShukeiInfoData) As Integer()

        ' An upper bound of 7 gives 8 slots. Slot 0 holds the total, and up to seven more hold the
        ' code pairs checked below, so the array fits exactly when all seven pairs are present.
        Dim nums(7) As Integer
        Dim rows() As CZaiShohizeiUchiwakeShukeiInfoData.C_ZaiShohizeiUchiwakeShukeiInfoRow

        ' Slot 0 always holds JigyoTotal, whatever the data contains.
        nums(0) = JigyoTotal
        For index = 1 To nums.Length - 1
            nums(index) = 0
        Next

        ' count is the next free slot. Each check that finds rows writes its ID there and advances
        ' count, so the categories found are packed to the front in check order and any unused
        ' slots stay 0.
        Dim count As Integer = 1
        ' Each check pairs a 1x code with its 2x counterpart, and a row with either code is
        ' enough. For example, if the table only has rows with KazeiKbn 12 and 25, the result is
        ' {JigyoTotal, 12, 15, 0, 0, 0, 0, 0}.
        rows = DirectCast(shohizeiUchiwakeShukeiInfoData.C_ZaiShohizeiUchiwakeShukeiInfo.Select("(KazeiKbn = 11 OR KazeiKbn = 21)"), CZaiShohizeiUchiwakeShukeiInfoData.C_ZaiShohizeiUchiwakeShukeiInfoRow())
        If 0 < rows.Length Then
            nums(count) = 11
            count += 1
        End If
        rows = DirectCast(shohizeiUchiwakeShukeiInfoData.C_ZaiShohizeiUchiwakeShukeiInfo.Select("(KazeiKbn = 12 OR KazeiKbn = 22)"), CZaiShohizeiUchiwakeShukeiInfoData.C_ZaiShohizeiUchiwakeShukeiInfoRow())
        If 0 < rows.Length Then
            nums(count) = 12
            count += 1
        End If
        rows = DirectCast(shohizeiUchiwakeShukeiInfoData.C_ZaiShohizeiUchiwakeShukeiInfo.Select("(KazeiKbn = 13 OR KazeiKbn = 23)"), CZaiShohizeiUchiwakeShukeiInfoData.C_ZaiShohizeiUchiwakeShukeiInfoRow())
        If 0 < rows.Length Then
            nums(count) = 13
            count += 1
        End If
        rows = DirectCast(shohizeiUchiwakeShukeiInfoData.C_ZaiShohizeiUchiwakeShukeiInfo.Select("(KazeiKbn = 14 OR KazeiKbn = 24)"), CZaiShohizeiUchiwakeShukeiInfoData.C_ZaiShohizeiUchiwakeShukeiInfoRow())
        If 0 < rows.Length Then
            ' For the 14/24 pair the slot gets JigyoDai4 rather than a literal code, and the 16/26
            ' pair below gets KazeiKubunKazeiUriageMax.
            nums(count) = JigyoDai4
            count += 1
        End If
        rows = DirectCast(shohizeiUchiwakeShukeiInfoData.C_ZaiShohizeiUchiwakeShukeiInfo.Select("(KazeiKbn = 15 OR KazeiKbn = 25)"), CZaiShohizeiUchiwakeShukeiInfoData.C_ZaiShohizeiUchiwakeShukeiInfoRow())
        If 0 < rows.Length Then
            nums(count) = 15
            count += 1
        End If
        rows = DirectCast(shohizeiUchiwakeShukeiInfoData.C_ZaiShohizeiUchiwakeShukeiInfo.Select("(KazeiKbn = 16 OR KazeiKbn = 26)"), CZaiShohizeiUchiwakeShukeiInfoData.C_ZaiShohizeiUchiwakeShukeiInfoRow())
        If 0 < rows.Length Then
            nums(count) = KazeiKubunKazeiUriageMax
            count += 1
        End If
        ' The 10/20 pair is checked last, so its ID always lands after every other category found,
        ' even though its code is the lowest.
        rows = DirectCast(shohizeiUchiwakeShukeiInfoData.C_ZaiShohizeiUchiwakeShukeiInfo.Select("(KazeiKbn = 10 OR KazeiKbn = 20)"), CZaiShohizeiUchiwakeShukeiInfoData.C_ZaiShohizeiUchiwakeShukeiInfoRow())
        If 0 < rows.Length Then
            nums(count) = 10
            count += 1
        End If

        Return nums

    End Function

    ''' <summary>
    ''' 出力データにエラーデータを設定する。
    ''' </summary>
    ''' <param name="resultData">出力データ</param>
    ''' <returns>出力データ</returns>
    ''' <remarks></remarks>
    Private Function MakeErrorResultData(resultData As ZaiShJigyokubunbetsuOutputResultData) As ZaiShJigyokubunbetsuOutputResultData

        ' Each of the four datasets is replaced with a newly built one; the Gokei2 one has columns
        ' but no rows.
        resultData.JigyokubunbetsuOutputHeaderDs = CreateJigyoHeaderDataSet()
        resultData.JigyokubunbetsuOutputMeisaiDs = CreateJigyoMeisaiDataSet()
        resultData.JigyokubunbetsuOutputGokei1Ds = CreateJigyoGokei1DataSet()
        resultData.JigyokubunbetsuOutputGokei2Ds = CreateJigyoGokei2DataSet()
        ' A False flag marks the result as having nothing to output.
        resultData.OutputDataFlg = False

        ' The instance passed in is modified and then returned, so the caller's object changes
        ' even if the return value is ignored.
        Return resultData

    End Function

    ''' <summary>
    ''' 値データの消費税集計表の処理  1円未満
    ''' </summary>
    ''' <param name="value">値</param>
    ''' <returns>AE個別仕入額</returns>
    ''' <remarks></remarks>
    Private Function KirisuteYen(value As Decimal) As Decimal

        ' Passes 0 digits to Math.RoundDown, targeting whole-yen amounts.
        Return Math.RoundDown(value, 0)

    End Function

    ''' <summary>
    ''' 値データの消費税集計表の処理  1千円未満
    ''' </summary>
    ''' <param name="value">値</param>
    ''' <returns>AE個別仕入額</returns>
    ''' <remarks></remarks>
    Private Function KirisuteSenYen(value As Decimal) As Decimal

        ' Passes -3 digits, which targets the thousands place and is three places coarser than
        ' KirisuteYen.
        Return Math.RoundDown(value, -3)

    End Function

    ''' <summary>
    ''' 率データの消費税集計表の処理  少数第1
    ''' </summary>
    ''' <param name="value">値</param>
    ''' <returns>AE売上割合</returns>
    ''' <remarks></remarks>
    Private Function KirisuteUriageWariai(value As Decimal) As Decimal

        ' Passes 1 digit, keeping one decimal place for ratio values.
        Return Math.RoundDown(value, 1)

    End Function

    ''' <summary>
    ''' 算定式２の課税仕入等の税額の項目に表示されるNOを文字列で取得
    ''' </summary>
    ''' <param name="no">②の行について、Noの採番</param>
    ''' <returns>算定式２の課税仕入等の税額の項目に表示されるNOの文字列</returns>
    ''' <remarks></remarks>
    Private Function GetGokei2NoString(no As Integer) As String

        ' The label starts empty, so any number other than 1, 2 or 3, including 0 and negatives,
        ' yields an empty string.
        Dim gokei2NoString As String = String.Empty
        If no = 1 Then
            gokei2NoString = "①"
        ElseIf no = 2 Then
            gokei2NoString = "②"
        ElseIf no = 3 Then
            gokei2NoString = "③"
        End If

        Return gokei2NoString

    End Function

#End Region

End Class
