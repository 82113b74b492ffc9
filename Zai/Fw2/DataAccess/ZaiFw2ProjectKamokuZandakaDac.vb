' Reads M_ZaiProjectKamokuZandaka and a balance table function for one JimushoID and NaibuID. Two
' check functions count the balance rows that refer to an account, or to a department in rows
' whose KiKbn is '1', so a nonzero result signals the value is in use. SelectProjectKaishiZabdaka
' reads one balance amount for a department and account from dbo.UF_ZaiPjGetGokeiZandakaInfo,
' picking the column by tsukisu. All three build parameterised SQL on each call and run it through
' the inherited ExecScalar, on the caller's connection and transaction when one is given.
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports System.Text
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Data.DataDictionary
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace

<Framework.Library.Attribute.ClassVersionAttribute("1.7.1")> Public Class ZaiFw2ProjectKamokuZandakaDac
    Inherits ZaiDacBase

    Public Function SelectInfoFw2ChkKamoku(ByVal jimushoID As String, _
                               ByVal naibuID As Integer, _
                               ByVal kamokuNaibuID As Integer, _
                               Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0) As Integer


        Dim sqlParameterCollection As New ParameterCollection
        Dim selectSQL As New StringBuilder

        ' Matches only on kamokuNaibuID, with no KiKbn filter, so rows of every KiKbn value are
        ' counted.
        selectSQL.Append("SELECT COUNT(*) ")
        selectSQL.Append("FROM M_ZaiProjectKamokuZandaka ")
        selectSQL.Append("WHERE JimushoID = @JimushoID ")
        selectSQL.Append("AND ")
        selectSQL.Append("NaibuID = @NaibuID ")
        selectSQL.Append("AND ")
        selectSQL.Append("kamokuNaibuID = @kamokuNaibuID ")

        sqlParameterCollection.Add("@JimushoID", jimushoID)
        sqlParameterCollection.Add("@NaibuID", naibuID)
        sqlParameterCollection.Add("@kamokuNaibuID", kamokuNaibuID)

        If con Is Nothing Then
            Return CInt(ExecScalar(selectSQL.ToString(), sqlParameterCollection, dataVersion))
        Else
            Return CInt(ExecScalar(con, trans, selectSQL.ToString(), sqlParameterCollection, dataVersion))
        End If
    End Function

    Public Function SelectInfoFw2ChkProject(ByVal jimushoID As String, _
                               ByVal naibuID As Integer, _
                               ByVal bumonNaibuID As Integer, _
                               Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0) As Integer


        Dim sqlParameterCollection As New ParameterCollection
        Dim selectSQL As New StringBuilder

        selectSQL.Append("SELECT COUNT(*) ")
        selectSQL.Append("FROM M_ZaiProjectKamokuZandaka ")
        ' Unlike the account check, this one counts only rows whose KiKbn is the literal '1'.
        selectSQL.Append("WHERE jimushoID = @jimushoID ")
        selectSQL.Append("AND ")
        selectSQL.Append("naibuID = @naibuID ")
        selectSQL.Append("AND ")
        selectSQL.Append("bumonNaibuID = @bumonNaibuID ")
        selectSQL.Append("AND ")
        selectSQL.Append("KiKbn = '1' ")


        sqlParameterCollection.Add("@jimushoID", jimushoID)
        sqlParameterCollection.Add("@naibuID", naibuID)
        sqlParameterCollection.Add("@bumonNaibuID", bumonNaibuID)

        If con Is Nothing Then
            Return CInt(ExecScalar(selectSQL.ToString(), sqlParameterCollection, dataVersion))
        Else
            Return CInt(ExecScalar(con, trans, selectSQL.ToString(), sqlParameterCollection, dataVersion))
        End If
    End Function

    Public Function SelectProjectKaishiZabdaka(ByVal userContext As Framework.Data.UserContextData, _
                                    ByVal kiKbn As String, _
                                    ByVal tsukisu As Integer, _
                                    ByVal kessanShiwake As Boolean, _
                                    ByVal bumonNaibuID As Integer, _
                                    ByVal kamokuNaibuID As Integer, _
                                    Optional ByVal con As SqlConnection = Nothing, _
                                    Optional ByVal trans As SqlTransaction = Nothing, _
                                    Optional ByVal dataVersion As Integer = 0) As Decimal
        '------------------------------------
        '変数宣言
        '------------------------------------
        Dim sqlSb As New StringBuilder
        Dim sqlParams As New ParameterCollection
        '------------------------------------
        'SELECT SQL作成
        '------------------------------------
        '期首残高
        If (tsukisu = 0) Then
            ' tsukisu chooses the returned column: 0 reads KishuZandaka, and any other value is
            ' formatted into the column name, so tsukisu 3 yields "SELECT Zandaka3 FROM ". Because
            ' the value is part of the SQL text rather than a parameter, the table function's
            ' result must have a matching Zandaka column for the statement to run.
            sqlSb.Append("SELECT KishuZandaka FROM ")
        Else
            sqlSb.AppendFormat("SELECT Zandaka{0} FROM ", tsukisu)
        End If
        ' The table function receives JimushoID, NaibuID, kiKbn and kessanShiwake from the caller,
        ' plus fixed values for its other five parameters. The department and account are applied
        ' afterwards in the WHERE clause, with the account compared against GokeiNaibuID.
        sqlSb.Append("dbo.UF_ZaiPjGetGokeiZandakaInfo(")
        sqlSb.Append("@JimushoID, @NaibuID, @KiKbn, @GokeiKamokuKbn, ")
        sqlSb.Append("@KessanShiwake, @HaifuFlg, @KansetsuhiMeisaiFlg, ")
        sqlSb.Append("@FromBumonCode, @ToBumonCode) ")
        sqlSb.Append("WHERE ")
        sqlSb.Append("BumonNaibuID=@BumonNaibuID AND ")
        sqlSb.Append("GokeiNaibuID=@KamokuNaibuID ")
        '------------------------------------
        'パラメータ設定
        '------------------------------------
        sqlParams.Add("@JimushoID", userContext.JimushoID)
        sqlParams.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        sqlParams.Add("@KiKbn", kiKbn)
        sqlParams.Add("@KessanShiwake", kessanShiwake)
        '集計課目区分
        sqlParams.Add("@GokeiKamokuKbn", 0)
        '配賦フラグ
        sqlParams.Add("@HaifuFlg", 0)
        '関接費明細フラグ
        sqlParams.Add("@KansetsuhiMeisaiFlg", 0)
        '開始部門取得コード
        sqlParams.Add("@FromBumonCode", "")
        '終了部門取得コード
        sqlParams.Add("@ToBumonCode", "")
        '部門
        sqlParams.Add("@BumonNaibuID", bumonNaibuID)
        '課目
        sqlParams.Add("@KamokuNaibuID", kamokuNaibuID)

        '------------------------------------
        'データ返却
        '------------------------------------
        If (con Is Nothing) Then
            ' The scalar is passed through NDec, imported from NullReplace, to produce the Decimal
            ' result. The two branches differ only in whether the caller's connection and
            ' transaction are used.
            Return NDec(ExecScalar(sqlSb.ToString(), sqlParams, dataVersion))
        Else
            Return NDec(ExecScalar(con, trans, sqlSb.ToString(), sqlParams, dataVersion))
        End If
    End Function

End Class
