' Reads and writes cash-flow account citation settings in M_ZaiCFkamokuInyoSettei, one row per
' company, client, CF account and sequence number (JimushoID, NaibuID, CFKamokuNaibuID, Renban).
' Each method builds its SQL text in a StringBuilder with named parameters and hands it to the
' inherited ExecSelect, ExecInsert or ExecUpdate. Most methods use the connection-less overload
' when con is Nothing, and otherwise run inside the caller's connection and transaction. The
' selects fill typed datasets made by the private factory functions, which turn on case-sensitive
' comparison. SelectInfoCFKamokuInyoSetteiHojoNotUse returns rows of the type that
' UpdateInfoCFKamokuHojoNaibuIDNull accepts, so the two can be used together to clear subsidiary
' IDs on accounts that do not use subsidiaries.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports System
Imports System.Text
Imports System.Data
Imports System.Data.SqlClient

''' <summary>
''' CFKamokuInyoSetteiDac
''' </summary>
''' <remarks></remarks>
<ClassVersion("1.2.1")> _
Public Class ZaiCfCfKamokuInyoSetteiDac
    Inherits ZaiCFKamokuInyoSetteiDac

#Region "データだけ取得　"
#Region "科目因数情報テーブル　"
    ''' <summary>
    '''科目因数情報テーブルの情報を科目因数情報データに変換します
    ''' </summary>
    ''' <param name="jimushoID"></param>
    ''' <param name="naibuID"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="dataVersion"></param>
    ''' <returns>CFKamokuInyoSetteiData</returns>
    ''' <remarks></remarks>
    Public Function SelectKamokuInyoSetteiInfoData(ByVal jimushoID As String, _
                                           ByVal naibuID As Integer, _
                                           Optional ByVal con As SqlConnection = Nothing, _
                                           Optional ByVal trans As SqlTransaction = Nothing, _
                                           Optional ByVal dataVersion As Integer = 0) As DataSet

        ' Returns one row per setting of the given company and client, and resolves its code and
        ' name from a different master for each ShikibetsuKamokuKbn. Kind '1' reads the CF account
        ' table, '2' the total account table and '3' the adjustment input kind table. The result
        ' fills CZaiCfKamokuInyoSetteiInfoData through GetKamokuInyoSetteiInfoData.
        Dim selectSql As New StringBuilder

        selectSql.Append("SELECT ")
        selectSql.Append("    M_ZaiCFkamokuInyoSettei.CFKamokuNaibuID, ")
        selectSql.Append("    M_ZaiCFkamokuInyoSettei.Renban, ")
        selectSql.Append("    M_ZaiCFkamokuInyoSettei.ShikibetsuKamokuKbn, ")
        selectSql.Append("    M_ZaiCFkamokuInyoSettei.ChoseiInputKbn, ")
        selectSql.Append("    M_ZaiCFkamokuInyoSettei.ShikibetsuKamokuNaibuID, ")
        selectSql.Append("    M_ZaiCFkamokuInyoSettei.HojoNaibuID AS HojoKamokuNaibuID, ")
        selectSql.Append("    M_ZaiCFkamokuInyoSettei.KagenKbn, ")
        selectSql.Append("    M_ZaiCFkamokuInyoSettei.InyoKbn, ")
        ' KamokuCode1 and KamokuName1 come only from the joined table that matches the kind. Any
        ' kind other than '1', '2' or '3' yields NULL for both.
        selectSql.Append("    CASE M_ZaiCFkamokuInyoSettei.ShikibetsuKamokuKbn ")
        selectSql.Append("        WHEN '1' THEN M_ZaiCFKanjoKamoku.KamokuCodeChar ")
        selectSql.Append("        WHEN '2' THEN M_ZaiGokeiKamoku.GokeiCodeChar ")
        selectSql.Append("        WHEN '3' THEN M_ZaiCFChoseiInputKbnName.ChoseiInputKbn ")
        selectSql.Append("        END AS KamokuCode1, ")
        selectSql.Append("    CASE M_ZaiCFkamokuInyoSettei.ShikibetsuKamokuKbn ")
        selectSql.Append("        WHEN '1' THEN M_ZaiCFKanjoKamoku.HyojiName ")
        selectSql.Append("        WHEN '2' THEN M_ZaiGokeiKamoku.GokeiName ")
        selectSql.Append("        WHEN '3' THEN M_ZaiCFChoseiInputKbnName.ChoseiInputKbnName ")
        selectSql.Append("        END AS KamokuName1, ")
        ' HojoShiyoKbn is passed through only for CF accounts (kind '1'); for every other kind it
        ' is NULL, even when a CF account row happened to join.
        selectSql.Append("    CASE M_ZaiCFkamokuInyoSettei.ShikibetsuKamokuKbn ")
        selectSql.Append("        WHEN '1' THEN M_ZaiCFKanjoKamoku.HojoShiyoKbn ")
        selectSql.Append("        ELSE NULL END AS HojoShiyoKbn, ")
        ' The WHEN branches are tested in order, so kind '3' always takes the adjustment code,
        ' even if HojoNaibuID is set. The COLLATE clause makes this branch use Japanese_CS_AS,
        ' which is case and accent sensitive. Example: kind '1' with HojoNaibuID NULL and
        ' HojoShiyoKbn 1 gives '***', meaning every subsidiary. The same row with HojoShiyoKbn 0
        ' falls to ELSE and gives NULL.
        selectSql.Append("    CASE WHEN M_ZaiCFkamokuInyoSettei.ShikibetsuKamokuKbn = '3' THEN ")
        selectSql.Append("            M_ZaiCFChoseiKamoku.ChoseiKamokuCode collate Japanese_CS_AS ")
        selectSql.Append("        WHEN M_ZaiCFkamokuInyoSettei.HojoNaibuID IS NOT NULL THEN ")
        selectSql.Append("            M_ZaiCFHojoKamoku.HojoCode ")
        selectSql.Append("        WHEN M_ZaiCFkamokuInyoSettei.ShikibetsuKamokuKbn = '1' AND ")
        selectSql.Append("             M_ZaiCFkamokuInyoSettei.HojoNaibuID IS NULL AND M_ZaiCFKanjoKamoku.HojoShiyoKbn = 1 THEN ")
        selectSql.Append("            '***' ")
        selectSql.Append("        ELSE NULL END AS KamokuCode2, ")
        ' This CASE mirrors the KamokuCode2 branches one for one, so the name always pairs with
        ' the code. The '***' case shows '全補助指定'.
        selectSql.Append("    CASE WHEN M_ZaiCFkamokuInyoSettei.ShikibetsuKamokuKbn = '3' THEN ")
        selectSql.Append("            M_ZaiCFChoseiKamoku.ChoseiKamokuName ")
        selectSql.Append("        WHEN M_ZaiCFkamokuInyoSettei.HojoNaibuID IS NOT NULL THEN ")
        selectSql.Append("            M_ZaiCFHojoKamoku.HyojiName ")
        selectSql.Append("        WHEN M_ZaiCFkamokuInyoSettei.ShikibetsuKamokuKbn = '1' AND ")
        selectSql.Append("             M_ZaiCFkamokuInyoSettei.HojoNaibuID IS NULL AND M_ZaiCFKanjoKamoku.HojoShiyoKbn = 1 THEN ")
        selectSql.Append("            '全補助指定' ")
        selectSql.Append("        ELSE NULL END AS KamokuName2 ")

        selectSql.Append("FROM ")
        selectSql.Append("    M_ZaiCFkamokuInyoSettei ")

        ' All five joins are LEFT OUTER, so a setting row is kept even when a lookup misses. The
        ' joins do not filter on kind; the CASE expressions above decide which joined table is
        ' actually read.
        selectSql.Append("LEFT OUTER JOIN ")
        selectSql.Append("    M_ZaiCFKanjoKamoku ")
        selectSql.Append("    ON ")
        selectSql.Append("    M_ZaiCFKanjoKamoku.JimushoID = M_ZaiCFkamokuInyoSettei.JimushoID AND ")
        selectSql.Append("    M_ZaiCFKanjoKamoku.NaibuID = M_ZaiCFkamokuInyoSettei.NaibuID AND ")
        selectSql.Append("    M_ZaiCFKanjoKamoku.KamokuNaibuID = M_ZaiCFkamokuInyoSettei.ShikibetsuKamokuNaibuID ")

        selectSql.Append("LEFT OUTER JOIN ")
        selectSql.Append("    M_ZaiGokeiKamoku ")
        selectSql.Append("    ON ")
        selectSql.Append("    M_ZaiGokeiKamoku.JimushoID = M_ZaiCFkamokuInyoSettei.JimushoID AND ")
        selectSql.Append("    M_ZaiGokeiKamoku.NaibuID = M_ZaiCFkamokuInyoSettei.NaibuID AND ")
        selectSql.Append("    M_ZaiGokeiKamoku.GokeiNaibuID = M_ZaiCFkamokuInyoSettei.ShikibetsuKamokuNaibuID ")

        ' The adjustment input kind name table is matched on JimushoID and ChoseiInputKbn only,
        ' not on NaibuID, so its names are shared by all clients of a company.
        selectSql.Append("LEFT OUTER JOIN ")
        selectSql.Append("    M_ZaiCFChoseiInputKbnName ")
        selectSql.Append("    ON ")
        selectSql.Append("    M_ZaiCFChoseiInputKbnName.JimushoID = M_ZaiCFkamokuInyoSettei.JimushoID AND ")
        selectSql.Append("    M_ZaiCFChoseiInputKbnName.ChoseiInputKbn = M_ZaiCFkamokuInyoSettei.ChoseiInputKbn ")

        ' A subsidiary matches only under its own parent account (KamokuNaibuID) and its own
        ' HojoNaibuID. A NULL HojoNaibuID never matches, so HojoCode stays NULL for such rows.
        selectSql.Append("LEFT OUTER JOIN ")
        selectSql.Append("    M_ZaiCFHojoKamoku ")
        selectSql.Append("    ON ")
        selectSql.Append("    M_ZaiCFHojoKamoku.JimushoID = M_ZaiCFkamokuInyoSettei.JimushoID AND ")
        selectSql.Append("    M_ZaiCFHojoKamoku.NaibuID = M_ZaiCFkamokuInyoSettei.NaibuID AND ")
        selectSql.Append("    M_ZaiCFHojoKamoku.KamokuNaibuID = M_ZaiCFkamokuInyoSettei.ShikibetsuKamokuNaibuID AND ")
        selectSql.Append("    M_ZaiCFHojoKamoku.HojoNaibuID = M_ZaiCFkamokuInyoSettei.HojoNaibuID ")

        selectSql.Append("LEFT OUTER JOIN ")
        selectSql.Append("    M_ZaiCFChoseiKamoku ")
        selectSql.Append("    ON ")
        selectSql.Append("    M_ZaiCFChoseiKamoku.JimushoID = M_ZaiCFkamokuInyoSettei.JimushoID AND ")
        selectSql.Append("    M_ZaiCFChoseiKamoku.NaibuID = M_ZaiCFkamokuInyoSettei.NaibuID AND ")
        selectSql.Append("    M_ZaiCFChoseiKamoku.ChoseiInputKbn = M_ZaiCFkamokuInyoSettei.ChoseiInputKbn AND ")
        selectSql.Append("    M_ZaiCFChoseiKamoku.ChoseiKamokuNaibuID = M_ZaiCFkamokuInyoSettei.ShikibetsuKamokuNaibuID ")

        selectSql.Append("WHERE ")
        selectSql.Append("        M_ZaiCFkamokuInyoSettei.JimushoID = @JimushoID ")
        selectSql.Append("    AND M_ZaiCFkamokuInyoSettei.NaibuID = @NaibuID ")
        ' A row is dropped only when none of the three code lookups found a match. This hides
        ' settings whose referenced account, total or adjustment kind no longer exists in any of
        ' those masters.
        selectSql.Append("    AND NOT(M_ZaiCFKanjoKamoku.KamokuCodeChar IS NULL ")
        selectSql.Append("        AND M_ZaiGokeiKamoku.GokeiCodeChar IS NULL ")
        selectSql.Append("        AND M_ZaiCFChoseiInputKbnName.ChoseiInputKbn IS NULL) ")
        ' The sort uses the CASE aliases, so rows are grouped by kind and then by resolved code.
        ' In SQL Server ascending order, a NULL KamokuCode2 sorts ahead of the subsidiary codes of
        ' the same account.
        selectSql.Append("ORDER BY ")
        selectSql.Append("    M_ZaiCFkamokuInyoSettei.ShikibetsuKamokuKbn ASC, ")
        selectSql.Append("    KamokuCode1 ASC, ")
        selectSql.Append("    KamokuCode2 ASC ")

        'パラメータ
        Dim param As New DacBase.ParameterCollection

        param.Add("@JimushoID", jimushoID)
        param.Add("@NaibuID", naibuID)

        ' With no connection, the base class runs the query on its own connection. Otherwise it
        ' runs within the caller's connection and transaction, so rows written earlier in that
        ' transaction are seen.
        If con Is Nothing Then
            Return ExecSelect(selectSql.ToString, param, AddressOf GetKamokuInyoSetteiInfoData, dataVersion)
        Else
            Return ExecSelect(con, trans, selectSql.ToString(), param, AddressOf GetKamokuInyoSetteiInfoData, dataVersion)
        End If

    End Function


    ''' <summary>
    ''' Passed as a delegate to ExecSelect to create the dataset it fills. CaseSensitive = True
    ''' makes DataSet filtering and searching on string columns case sensitive.
    ''' </summary>
    Private Function GetKamokuInyoSetteiInfoData() As DataSet

        Dim result = New CZaiCfKamokuInyoSetteiInfoData
        result.CaseSensitive = True
        Return result

    End Function
    ''' <summary>
    ''' Creates the dataset for the raw setting rows returned by
    ''' SelectInfoCFKamokuInyoSetteiHojoNotUse, also with case-sensitive string comparison.
    ''' </summary>
    Private Function GetZaiCfKamokuInyoSetteiData() As DataSet

        Dim result = New ZaiCFKamokuInyoSetteiData
        result.CaseSensitive = True
        Return result

    End Function
#End Region
#End Region

#Region "科目因数設定追加　"
#Region "科目因数設定追加　"
    ''' <summary>
    ''' 科目因数設定追加
    ''' </summary>
    ''' <param name="row"></param>
    ''' <param name="userContext"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="dataVersion"></param>
    ''' <param name="userId"></param>
    ''' <remarks></remarks>
    Public Sub CfKamokuInyoSetteiInsertInfo(ByVal row As CZaiCfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfoRow, _
                                            ByVal userContext As UserContextData, _
                                            Optional ByVal con As SqlConnection = Nothing, _
                                            Optional ByVal trans As SqlTransaction = Nothing, _
                                            Optional ByVal DataVersion As Integer = 0, _
                                            Optional ByVal UserId As String = "")

        ' Adds one setting row. JimushoID and NaibuID come from userContext (the company and its
        ' Komonsaki client), not from the row. The other values come from the row's
        ' CFKamokuNaibuID, Renban and N-prefixed properties. The four key columns must not already
        ' exist together in the table for the insert to succeed.
        Dim insertSql As New StringBuilder

        insertSql.Append("INSERT INTO M_ZaiCFKamokuInyoSettei ")
        insertSql.Append("            ( JimushoID, ")
        insertSql.Append("              NaibuID, ")
        insertSql.Append("              CFKamokuNaibuID, ")
        insertSql.Append("              Renban, ")
        insertSql.Append("              ShikibetsuKamokuKbn, ")
        insertSql.Append("              ChoseiInputKbn, ")
        insertSql.Append("              ShikibetsuKamokuNaibuID, ")
        insertSql.Append("              HojoNaibuID, ")
        insertSql.Append("              KagenKbn, ")
        insertSql.Append("              InyoKbn, ")
        insertSql.Append("              LastUpdateUserID, ")
        insertSql.Append("              LastUpdateTime) ")
        insertSql.Append("VALUES    ( @JimushoID, @NaibuID, ")
        ' The @HojoKamokuNaibuID parameter is written to the HojoNaibuID column, the reverse of
        ' the alias used in SelectKamokuInyoSetteiInfoData.
        insertSql.Append("@CFKamokuNaibuID, @Renban, @ShikibetsuKamokuKbn, @ChoseiInputKbn, @ShikibetsuKamokuNaibuID, @HojoKamokuNaibuID, @KagenKbn, @InyoKbn,@LastUpdateUserID,@LastUpdateTime) ")


        Dim param As New ParameterCollection

        param.Add("@JimushoID", userContext.JimushoID)
        param.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        param.Add("@CFKamokuNaibuID", row.CFKamokuNaibuID)
        param.Add("@Renban", row.Renban)
        param.Add("@ShikibetsuKamokuKbn", row.NShikibetsuKamokuKbn)
        param.Add("@ChoseiInputKbn", row.NChoseiInputKbn)
        param.Add("@ShikibetsuKamokuNaibuID", row.NShikibetsuKamokuNaibuID)
        param.Add("@HojoKamokuNaibuID", row.NHojoKamokuNaibuID)
        param.Add("@KagenKbn", row.NKagenKbn)
        param.Add("@InyoKbn", row.NInyoKbn)

        ' The audit user comes from the UserId argument, not from userContext. The audit time is
        ' the application's clock (Now), not the database server's.
        param.Add("@LastUpdateUserID", UserId)
        param.Add("@LastUpdateTime", Now)

        If con Is Nothing Then
            ExecInsert(insertSql.ToString, param, DataVersion)
        Else
            ExecInsert(con, trans, insertSql.ToString, param, DataVersion)
        End If

    End Sub
#End Region
#End Region

    ''' <summary>
    ''' Overwrites every non-key column of the row found by the four-part key. The key comes from
    ''' userContext plus the row's CFKamokuNaibuID and Renban, and is never changed, so a setting
    ''' cannot be moved to another CF account or sequence number this way. No matching row means
    ''' nothing changes.
    ''' </summary>
    Public Sub CfKamokuInyoSetteiUpdateInfo(ByVal row As CZaiCfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfoRow, _
                                            ByVal userContext As UserContextData, _
                                            Optional ByVal con As SqlConnection = Nothing, _
                                            Optional ByVal trans As SqlTransaction = Nothing, _
                                            Optional ByVal DataVersion As Integer = 0, _
                                            Optional ByVal UserId As String = "")


        Dim updateSql As New StringBuilder

        updateSql.Append("UPDATE M_ZaiCFKamokuInyoSettei ")
        updateSql.Append("SET ShikibetsuKamokuKbn = @ShikibetsuKamokuKbn, ")
        updateSql.Append("    ChoseiInputKbn = @ChoseiInputKbn, ")
        updateSql.Append("    ShikibetsuKamokuNaibuID = @ShikibetsuKamokuNaibuID, ")
        updateSql.Append("    HojoNaibuID = @HojoKamokuNaibuID, ")
        updateSql.Append("    KagenKbn = @KagenKbn, ")
        updateSql.Append("    InyoKbn = @InyoKbn, ")
        updateSql.Append("    LastUpdateUserID = @LastUpdateUserID, ")
        updateSql.Append("    LastUpdateTime = @LastUpdateTime ")
        updateSql.Append("WHERE JimushoID = @JimushoID AND ")
        updateSql.Append("      NaibuID   = @NaibuID AND ")
        updateSql.Append("      CFKamokuNaibuID = @CFKamokuNaibuID AND")
        updateSql.Append("      Renban = @Renban ")

        Dim param As New ParameterCollection

        param.Add("@JimushoID", userContext.JimushoID)
        param.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        param.Add("@CFKamokuNaibuID", row.CFKamokuNaibuID)
        param.Add("@Renban", row.Renban)
        param.Add("@ShikibetsuKamokuKbn", row.NShikibetsuKamokuKbn)
        param.Add("@ChoseiInputKbn", row.NChoseiInputKbn)
        param.Add("@ShikibetsuKamokuNaibuID", row.NShikibetsuKamokuNaibuID)
        param.Add("@HojoKamokuNaibuID", row.NHojoKamokuNaibuID)
        param.Add("@KagenKbn", row.NKagenKbn)
        param.Add("@InyoKbn", row.NInyoKbn)

        param.Add("@LastUpdateUserID", UserId)
        param.Add("@LastUpdateTime", Now)

        If con Is Nothing Then
            ExecInsert(updateSql.ToString, param, DataVersion)
        Else
            ExecInsert(con, trans, updateSql.ToString, param, DataVersion)
        End If

    End Sub


#Region "科目因数設定削除　"
    ''' <summary>
    ''' 科目因数設定削除
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="dataVersion"></param>
    ''' <remarks></remarks>
    Public Sub CfKamokuInyoSetteiDeleteInfo(ByVal userContext As UserContextData, _
                                            ByVal CfKamokuNaibuID As Integer, _
                                            ByVal Renban As Integer, _
                                            Optional ByVal con As SqlConnection = Nothing, _
                                            Optional ByVal trans As SqlTransaction = Nothing, _
                                            Optional ByVal DataVersion As Integer = 0)

        ' Removes the single setting identified by the company and client from userContext plus
        ' the given CF account ID and sequence number. If no row matches, nothing is deleted.
        Dim sql As New StringBuilder
        sql.Append("")

        sql.Append("DELETE FROM M_ZaiCFKamokuInyoSettei ")
        sql.Append("WHERE JimushoID = @JimushoID AND ")
        sql.Append("      NaibuID   = @NaibuID AND ")
        sql.Append("      CFKamokuNaibuID = @CFKamokuNaibuID AND")
        sql.Append("      Renban = @Renban")

        Dim param As New ParameterCollection
        param.Add("@JimushoID", userContext.JimushoID)
        param.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        param.Add("@CFKamokuNaibuID", CfKamokuNaibuID)
        param.Add("@Renban", Renban)


        If con Is Nothing Then
            ExecInsert(sql.ToString, param, DataVersion)
        Else
            ExecInsert(con, trans, sql.ToString, param, DataVersion)
        End If

    End Sub
#End Region

#Region "源泉から　"
#Region "事業所と科目体系IDで情報を取得する"
    ''' <summary>
    ''' 事業所と科目体系IDで情報を取得する
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="kamokuTaikeiID"></param>
    ''' <param name="trans"></param>
    ''' <param name="con"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function InsertInfoFromGenpon(ByVal userContext As UserContextData, _
                                         ByVal kamokuTaikeiID As Integer, _
                                         ByVal con As SqlConnection, _
                                         ByVal trans As SqlTransaction) As Integer


        ' Copies every template row of the company's account system (KamokuTaikeiID) from
        ' M_ZaiCFKamokuInyoSetteiGenpon into the current client. Each row keeps its
        ' CFKamokuNaibuID, Renban, kinds and account IDs. HojoNaibuID is not in the column list,
        ' so no subsidiary is copied. The caller must supply the connection and transaction.
        Dim sql As New StringBuilder("")

        sql.Append("INSERT INTO M_ZaiCFKamokuInyoSettei")
        sql.Append("		(JimushoID")
        sql.Append("		,NaibuID")
        sql.Append("		,CFKamokuNaibuID")
        sql.Append("		,Renban")
        sql.Append("		,ShikibetsuKamokuKbn")
        sql.Append("		,ChoseiInputKbn")
        sql.Append("		,ShikibetsuKamokuNaibuID")
        sql.Append("		,KagenKbn")
        sql.Append("		,InyoKbn")
        sql.Append("        ,LastUpdateUserID")
        sql.Append("        ,LastUpdateTime)")
        sql.Append("SELECT JimushoID")
        sql.Append("		,")
        sql.Append("@NaibuID")
        ' The client ID parameter is selected as a constant for every copied row, so all template
        ' rows land under userContext's NaibuID. The alias after it has no effect on the INSERT
        ' column order.
        sql.Append(" naibuID")
        sql.Append("		,CFKamokuNaibuID")
        sql.Append("		,Renban")
        sql.Append("		,ShikibetsuKamokuKbn")
        sql.Append("		,ChoseiInputKbn")
        sql.Append("		,ShikibetsuKamokuNaibuID")
        sql.Append("		,KagenKbn")
        sql.Append("		,InyoKbn")
        sql.Append("        ,@LastUpdateUserID")
        sql.Append("        ,@LastUpdateTime")
        sql.Append("  FROM M_ZaiCFKamokuInyoSetteiGenpon")
        sql.Append("  WHERE JimushoID = @JimushoID")
        sql.Append("   AND  KamokuTaikeiID = @KamokuTaikeiID")

        '変数格納
        Dim param As New ParameterCollection
        param.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        ' Unlike the single-row insert and update, the audit user here comes from
        ' userContext.User.UserID rather than an argument.
        param.Add("@LastUpdateUserID", userContext.User.UserID)
        param.Add("@LastUpdateTime", Now)
        param.Add("@jimushoID", userContext.JimushoID)
        param.Add("@KamokuTaikeiID", kamokuTaikeiID)

        ' Returns whatever ExecInsert reports for the INSERT ... SELECT, and always passes data
        ' version 0.
        Return ExecInsert(con, trans, sql.ToString, param, 0)

    End Function
#End Region
#End Region
    '-=- #その他 ユーザー定義科目 End
    '-=- #その他 ユーザー定義 Start
#Region "その他　"
#Region "B:科目因数設定情報取得 "
    ''' <summary>
    ''' 科目因数設定情報で補助のIDはNothing　一存在している補助科目のデータを取得する
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns>dataset</returns>
    ''' <remarks></remarks>
    Function SelectInfoCFKamokuInyoSetteiHojoNotUse(ByVal userContext As UserContextData) As DataSet

        ' Finds settings of kind 1 that name a subsidiary although their CF account has
        ' HojoShiyoKbn = 0. Because the WHERE clause tests KK.HojoShiyoKbn, rows with no matching
        ' account are excluded, just as with an inner join. The subsidiary join neither filters
        ' rows nor supplies any selected column.
        Dim sql As StringBuilder = New StringBuilder

        sql.Append("SELECT KI.JimushoID, ")
        sql.Append("       KI.NaibuID, ")
        sql.Append("       KI.CFKamokuNaibuID, ")
        sql.Append("       KI.Renban, ")
        sql.Append("       KI.ShikibetsuKamokuKbn, ")
        sql.Append("       KI.ChoseiInputKbn, ")
        sql.Append("       KI.ShikibetsuKamokunaibuID, ")
        sql.Append("       KI.HojoNaibuID, ")
        sql.Append("       KI.KagenKbn, ")
        sql.Append("	   KI.InyoKbn, ")
        sql.Append("	   KI.RowVersion, ")
        sql.Append("	   KI.LastUpdateUserID, ")
        sql.Append("	   KI.LastUpdateTime ")
        sql.Append(" FROM M_ZaiCfKamokuInyoSettei AS KI ")
        sql.Append(" LEFT OUTER JOIN M_ZaiCFKanjoKamoku AS KK ")
        sql.Append(" ON ")
        sql.Append(" KI.JimushoID = KK.JimushoID ")
        sql.Append(" AND KI.NaibuID = KK.NaibuID ")
        sql.Append(" AND KI.ShikibetsuKamokuNaibuID = KK.KamokuNaibuID ")
        sql.Append(" LEFT OUTER JOIN M_ZaiCFHojoKamoku AS HK ")
        sql.Append(" ON ")
        sql.Append(" KI.JimushoID = HK.JimushoID ")
        sql.Append(" AND KI.NaibuID = HK.NaibuID ")
        sql.Append(" AND KI.ShikibetsuKamokuNaibuID = HK.KamokuNaibuID ")
        sql.Append(" AND KI.HojoNaibuID = HK.HojoNaibuID ")
        sql.Append(" WHERE ")
        sql.Append(" KI.JimushoID = @JimushoID ")
        sql.Append(" AND KI.NaibuID = @NaibuID ")
        sql.Append(" AND KI.ShikibetsuKamokuKbn = 1 ")
        sql.Append(" AND KI.HojoNaibuID is not null ")
        sql.Append(" AND KK.HojoShiyoKbn = 0 ")
        ' Sorting by CF account, then the referenced account, then the subsidiary groups all stale
        ' subsidiary references of one account together.
        sql.Append("  Order by CFKamokuNaibuID,ShikibetsuKamokuNaibuID,HojoNaibuID")

        '変数格納
        Dim param As New ParameterCollection
        param.Add("@JimushoID", userContext.JimushoID)
        param.Add("@NaibuID", userContext.Komonsaki.NaibuID)

        ' Always runs on the base class's own connection with data version 0, so writes from an
        ' uncommitted transaction elsewhere are not part of the result.
        Return ExecSelect(sql.ToString(), param, AddressOf GetZaiCfKamokuInyoSetteiData, 0)

    End Function
#End Region
#End Region

#Region "更新　"
    ''' <summary>
    ''' 科目因数情報テーブルのUpdate
    ''' </summary>
    ''' <param name="CfKamokuInyoSetteiRow"></param>
    ''' <param name="trans"></param>
    ''' <param name="con"></param>
    ''' <returns>Integer</returns>
    ''' <remarks></remarks>
    Public Function UpdateInfoCFKamokuHojoNaibuIDNull(ByVal cfKamokuInyoSetteiRow As ZaiCFKamokuInyoSetteiData.M_ZaiCFKamokuInyoSetteiRow, _
                                              Optional ByVal con As SqlConnection = Nothing, _
                                              Optional ByVal trans As SqlTransaction = Nothing, _
                                              Optional ByVal DataVersion As Integer = 0, Optional ByVal userID As String = "") As Integer
        ' Clears only HojoNaibuID; every other column, including the audit columns, keeps its
        ' value. The key is taken from the row itself, not from a user context. Example: a row
        ' with HojoNaibuID 5 whose account has HojoShiyoKbn 0 becomes NULL.
        ' SelectKamokuInyoSetteiInfoData then gives NULL for KamokuCode2 and KamokuName2, because
        ' no subsidiary joins and the '***' branch needs HojoShiyoKbn 1.
        Dim sql As New StringBuilder

        sql.Append(" UPDATE M_ZaiCFKamokuInyoSettei ")
        sql.Append(" SET ")
        sql.Append("   HojoNaibuID = NULL ")
        sql.Append(" WHERE ")
        sql.Append("   JimushoID = @JimushoID AND ")
        sql.Append("   NaibuID = @NaibuID AND ")
        sql.Append("   cfKamokuNaibuID = @cfKamokuNaibuID AND ")
        sql.Append("   renban = @renban ")


        Dim param As New ParameterCollection
        param.Add("@JimushoID", cfKamokuInyoSetteiRow.JimushoID)
        param.Add("@NaibuID", cfKamokuInyoSetteiRow.NaibuID)
        param.Add("@cfKamokuNaibuID", cfKamokuInyoSetteiRow.CFKamokuNaibuID)
        param.Add("@renban", cfKamokuInyoSetteiRow.Renban)


        ' Returns ExecUpdate's result, on the caller's connection and transaction when one is
        ' given.
        If con Is Nothing Then
            Return ExecUpdate(sql.ToString, param, DataVersion)
        Else
            Return ExecUpdate(con, trans, sql.ToString, param, DataVersion)
        End If

    End Function

#End Region

End Class
