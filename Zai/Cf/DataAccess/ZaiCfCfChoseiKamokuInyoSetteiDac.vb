' Reads and writes rows of M_ZaiCFChoseiKamokuInyoSettei. Each row is keyed by office, client,
' input kind, adjustment account and Renban, and refers to another account through
' ShikibetsuKamokuKbn: kind 1 is joined to M_ZaiCFKanjoKamoku, kind 2 to M_ZaiGokeiKamoku and kind
' 3 to M_ZaiCFChoseiKamoku. Each select builds SQL text, binds named parameters and passes a
' factory method to ExecSelect, which fills the DataSet that factory returns. DeleteInfoInyo,
' InsertInfoInyo and UpdateInfoInyo each walk one edited CZaiCfChoseiKamokuInyoKomokuData and
' write only its deleted, added or modified rows. DeleteInfoSettei and InsertInfoSettei replace
' the kind 3 rows as a set. A method with an optional connection calls the connectionless Exec
' overload when it is Nothing, and otherwise runs inside the caller's connection and transaction.
Option Strict On
Option Explicit On


Imports System.Text
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' 財務_調整_ 勘定科目算出因数設定 Data Access Class
''' </summary>
''' <remarks></remarks>
<ClassVersion("1.2.4")>
Public Class ZaiCfCfChoseiKamokuInyoSetteiDac
    Inherits ZaiCFChoseiKamokuInyoSetteiDac


#Region " Declaration "
#End Region

#Region "Constructor"

#End Region

#Region "Private Method"

    ''' <summary>
    ''' Factory passed by AddressOf to ExecSelect from SelectInfoRenban and
    ''' SelectInfoCFChoseiKamokuInyoSetteiHojoNotUse; it returns a new, empty
    ''' ZaiCFChoseiKamokuInyoSetteiData to receive the query result.
    ''' </summary>
    Private Function GetZaiCfChoseiKamokuInyoSetteiData() As DataSet
        Dim dataSet As New ZaiCFChoseiKamokuInyoSetteiData
        ' CaseSensitive = True makes string comparisons in Select filters, sorting and constraints
        ' of this DataSet case sensitive, so codes that differ only in letter case stay distinct;
        ' the other factories set it the same way.
        dataSet.CaseSensitive = True
        Return dataSet
    End Function

    ''' <summary>
    ''' Factory for SelectCfChoseiKamokuInyoKomoku. The same typed DataSet class is the one
    ''' DeleteInfoInyo, InsertInfoInyo and UpdateInfoInyo later read row changes from.
    ''' </summary>
    Private Function GetCZaiCfChoseiKamokuInyoKomokuData() As DataSet

        Dim dataSet As New CZaiCfChoseiKamokuInyoKomokuData
        dataSet.CaseSensitive = True
        Return dataSet
    End Function
    ''' <summary>
    ''' Factory for SelectInfoJoinCFZaimuZandaka, whose result carries the balance columns and the
    ''' constant Kingaku column besides the reference fields.
    ''' </summary>
    Private Function GetCZaiCFChoseiKamokuInyoSetteiJoinZaiCFZaimuZandakaData() As DataSet
        Dim dataSet As New CZaiCFChoseiKamokuInyoJoinCFZandakaData
        dataSet.CaseSensitive = True
        Return dataSet
    End Function
#End Region

#Region "Public Method"



    ''' <summary>
    ''' Deletes every row for the given office, client, input kind and adjustment account whatever
    ''' its ShikibetsuKamokuKbn, so kinds 1, 2 and 3 all go. Unlike the methods that take a
    ''' UserContextData, the office and client IDs arrive as arguments. The count from ExecDelete is
    ''' not passed back to the caller.
    ''' </summary>
    Public Sub DeleteInfoCfInputKbnAndKamokuNaibuID _
    (ByVal jimushoID As String, _
    ByVal naibuID As Integer, ByVal ChoseiInputKbn As String, ByVal ChoseiKamokuNaibuID As Int32, _
    Optional ByVal con As SqlConnection = Nothing, _
    Optional ByVal trans As SqlTransaction = Nothing, _
    Optional ByVal dataVersion As Integer = 0)

        Dim sql As New StringBuilder
        Dim parameter As DacBase.ParameterCollection

        sql.Append("")
        sql.Append("DELETE FROM M_ZaiCFChoseiKamokuInyoSettei ")
        sql.Append("WHERE ")
        sql.Append("JimushoID = @jimushoID AND ")
        sql.Append("NaibuID = @naibuID AND ")
        sql.Append("ChoseiInputKbn = @ChoseiInputKbn AND ")
        sql.Append("ChoseiKamokuNaibuID = @ChoseiKamokuNaibuID")

        parameter = New ParameterCollection
        parameter.Add("@jimushoID", jimushoID)
        parameter.Add("@naibuID", naibuID)
        parameter.Add("@ChoseiInputKbn", ChoseiInputKbn)
        parameter.Add("@ChoseiKamokuNaibuID", ChoseiKamokuNaibuID)
        ' With no connection the connectionless overload runs the delete; with one, the delete
        ' joins the caller's transaction and is committed or rolled back with the caller's other
        ' writes.
        If con Is Nothing Then
            ExecDelete(sql.ToString, parameter, dataVersion)
        Else
            ExecDelete(con, trans, sql.ToString, parameter, dataVersion)

        End If


    End Sub

    ''' <summary>
    ''' 調整入力区分と調整科目内部IDが一致する引用項目を返す
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="choseiInputKbn">調整入力区分チェック / Choseiinputkbn Check</param>
    ''' <param name="choseiKamokuNaibuID">科目ID チェック / Kamokuid Check</param>
    ''' <param name="con">SqlConnection</param>
    ''' <param name="trans">SqlTransaction</param>
    ''' <returns>データセット</returns>
    ''' <remarks></remarks>
    Public Function SelectCfChoseiKamokuInyoKomoku(ByVal userContext As UserContextData, _
                ByVal choseiInputKbn As String, _
                ByVal choseiKamokuNaibuID As Int32, _
                Optional ByVal con As SqlConnection = Nothing, _
                Optional ByVal trans As SqlTransaction = Nothing, _
                Optional ByVal DataVersion As Integer = 0) As DataSet
        ' Returns the references of one adjustment account with display code and name resolved
        ' from the master the kind points at. The orphan filters below only test kinds 1 and 2, so
        ' rows of any other kind still come back, with NULL in the resolved columns.
        Dim sql As New StringBuilder
        Dim parameter As New DacBase.ParameterCollection
        sql.Append("SELECT Inyo.Renban,  ")

        sql.Append("       Inyo.ShikibetsuKamokuKbn , ")
        sql.Append("       Inyo.ShosaiChoseiInputKbn , ")
        sql.Append("       Inyo.ShikibetsuKamokuNaibuID , ")

        sql.Append("       Inyo.InyoKbn , ")
        sql.Append("       Inyo.HojoNaibuID , ")
        sql.Append("       Inyo.KagenKbn , ")
        ' KanjoGokeiCodeChar takes its code by kind: 1 takes kanjo.KamokuCodeChar, 2 takes
        ' goke.GokeiCodeChar, and with no ELSE any other kind yields NULL. KanjoGokeiHyojiName
        ' below applies the same rule to the display name.
        sql.Append("(CASE Inyo.ShikibetsuKamokuKbn ")

        sql.Append(vbTab & vbTab & vbTab & "WHEN 1 ")
        sql.Append(vbTab & vbTab & vbTab & vbTab & "THEN kanjo.KamokuCodeChar ")
        sql.Append(vbTab & vbTab & vbTab & "WHEN 2 ")
        sql.Append(vbTab & vbTab & vbTab & vbTab & "THEN goke.GokeiCodeChar ")
        sql.Append(vbTab & vbTab & vbTab & "END )  AS KanjoGokeiCodeChar, ")
        sql.Append(vbTab & vbTab & "(CASE Inyo.ShikibetsuKamokuKbn ")
        sql.Append(vbTab & vbTab & vbTab & "WHEN 1 ")
        sql.Append(vbTab & vbTab & vbTab & vbTab & "THEN kanjo.HyojiName ")
        sql.Append(vbTab & vbTab & vbTab & "WHEN 2 ")
        sql.Append(vbTab & vbTab & vbTab & vbTab & "THEN goke.HyojiName ")
        sql.Append(vbTab & vbTab & vbTab & "END )  AS KanjoGokeiHyojiName, ")
        sql.Append(vbTab & vbTab & vbTab & "kanjo.HojoShiyoKbn, ")
        ' HojoCode for kind 1 depends on the account's HojoShiyoKbn. With 1, a set HojoNaibuID
        ' shows hojo.HojoCode and a NULL one shows '***'. With 0, any other HojoShiyoKbn, or kind
        ' 2, the result is NULL. Example: kind 1, HojoShiyoKbn 1 and HojoNaibuID NULL give '***'
        ' here and '全補助指定' in HojoName.
        sql.Append(vbTab & vbTab & "(CASE Inyo.ShikibetsuKamokuKbn ")
        sql.Append(vbTab & vbTab & vbTab & "WHEN 1 ")
        sql.Append(vbTab & vbTab & vbTab & vbTab & "THEN CASE kanjo.HojoShiyoKbn ")
        sql.Append(vbTab & vbTab & vbTab & vbTab & "WHEN 1 ")
        sql.Append(vbTab & vbTab & vbTab & vbTab & vbTab & "THEN CASE WHEN Inyo.HojoNaibuID IS NOT NULL ")
        sql.Append(vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "THEN hojo.HojoCode ")
        sql.Append(vbTab & vbTab & vbTab & vbTab & vbTab & "ELSE '***' END ")
        sql.Append(vbTab & vbTab & vbTab & vbTab & "WHEN 0 ")
        sql.Append(vbTab & vbTab & vbTab & vbTab & "THEN NULL END ")
        sql.Append(vbTab & vbTab & vbTab & "WHEN 2 ")
        sql.Append(vbTab & vbTab & vbTab & vbTab & "THEN NULL END) ")
        sql.Append(vbTab & vbTab & vbTab & "AS HojoCode, ")

        ' HojoName follows the same branching as HojoCode but returns hojo.HyojiName, with '全補助指定'
        ' wherever HojoCode shows '***'.
        sql.Append(" (CASE Inyo.ShikibetsuKamokuKbn ")
        sql.Append(vbTab & vbTab & vbTab & "WHEN 1 ")
        sql.Append(vbTab & vbTab & vbTab & vbTab & "THEN CASE kanjo.HojoShiyoKbn ")
        sql.Append(vbTab & vbTab & vbTab & vbTab & "WHEN 1 ")
        sql.Append(vbTab & vbTab & vbTab & vbTab & vbTab & "THEN CASE WHEN Inyo.HojoNaibuID IS NOT NULL ")
        sql.Append(vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "THEN hojo.HyojiName ")
        sql.Append(vbTab & vbTab & vbTab & vbTab & vbTab & "ELSE '全補助指定'END ")
        sql.Append(vbTab & vbTab & vbTab & vbTab & "WHEN 0 ")
        sql.Append(vbTab & vbTab & vbTab & vbTab & "THEN NULL END ")
        sql.Append(vbTab & vbTab & vbTab & "WHEN 2 ")
        sql.Append(vbTab & vbTab & vbTab & vbTab & "THEN NULL END) ")
        sql.Append(vbTab & vbTab & vbTab & "AS HojoName, ")
        ' Correlated subquery that looks up the name of InyoKbn in M_ZaiKbnNameInfo for the same
        ' office and KbnNameID 24. No match leaves InyoKbnName NULL; more than one matching row
        ' makes SQL Server raise an error when the query runs.
        sql.Append("             (SELECT KNI.KbnNameItemName1 ")
        sql.Append("              FROM  M_ZaiKbnNameInfo As KNI ")
        sql.Append("              WHERE KNI.JimushoID = Inyo.JimushoID AND ")
        sql.Append("                    KNI.KbnNameID = 24 AND ")
        sql.Append("                    KNI.KbnNameItemID = Inyo.InyoKbn) As InyoKbnName ")

        ' All three joins are LEFT OUTER, so a reference row survives even when its master row is
        ' gone. The WHERE filters below then decide which of those orphans are dropped.
        sql.Append(" FROM M_ZaiCFChoseiKamokuInyoSettei AS Inyo ")
        sql.Append(" LEFT OUTER JOIN M_ZaiCFKanjoKamoku AS kanjo ")
        sql.Append(" ON ")
        sql.Append(" kanjo.JimushoID = Inyo.JimushoID ")
        sql.Append(" AND kanjo.NaibuID = Inyo.NaibuID ")
        sql.Append(" AND kanjo.KamokuNaibuID = Inyo.ShikibetsuKamokuNaibuID ")

        ' goke matches only total accounts with ShiyoKbn = 1. A kind 2 reference to a total
        ' account with any other ShiyoKbn therefore gets a NULL GokeiCodeChar, and the Case1
        ' filter removes it.
        sql.Append(" LEFT OUTER JOIN  M_ZaiGokeiKamoku AS goke ")
        sql.Append(" ON ")
        sql.Append(" goke.JimushoID = Inyo.JimushoID ")
        sql.Append(" AND goke.NaibuID = Inyo.NaibuID ")
        sql.Append(" AND goke.GokeiNaibuID = Inyo.ShikibetsuKamokuNaibuID ")
        sql.Append(" AND goke.ShiyoKbn = 1 ")

        ' hojo matches on both the account and HojoNaibuID. A NULL HojoNaibuID equals nothing, so
        ' such rows get NULL hojo columns, which the CASE expressions above turn into '***' and
        ' '全補助指定'.
        sql.Append(" LEFT OUTER JOIN M_ZaiCFHojoKamoku AS hojo ")
        sql.Append(" ON ")
        sql.Append(" hojo.JimushoID = Inyo.JimushoID ")
        sql.Append(" AND hojo.NaibuID = Inyo.NaibuID ")
        sql.Append(" AND hojo.KamokuNaibuID = Inyo.ShikibetsuKamokuNaibuID ")
        sql.Append(" AND hojo.HojoNaibuID = Inyo.HojoNaibuID ")

        sql.Append(" WHERE  ")
        ' @JimushoID and @NaibuID are bound from the user context rather than from arguments, so
        ' results are limited to the context's office and its current client.
        sql.Append(" Inyo.JimushoID = @JimushoID ")
        sql.Append(" AND Inyo.NaibuID = @NaibuID ")
        sql.Append(" AND Inyo.ChoseiInputKbn = @choseiInputKbn ")
        sql.Append(" AND Inyo.ChoseiKamokuNaibuID = @choseiKamokuNaibuID ")
        'Case1:選択した勘定・合計科目がMを削除後に選択したケース
        '     (内部IDで指定すると、Mを削除したもの＝NULLで指定されるため
        ' 　KMコードが一致しなくなる!)
        sql.Append(" AND ((NOT(Inyo.ShikibetsuKamokuKbn = 1 AND kanjo.KamokuCodeChar IS NULL)) ")
        sql.Append(" AND (NOT (Inyo.ShikibetsuKamokuKbn = 2 AND goke.GokeiCodeChar IS  NULL))) ")
        'Case2:選択した補助コードがCFMを削除後に選択したケース
        '     (内部IDで指定すると、CFMを削除したもの＝NULLで指定されるため
        ' 　補助コードが一致しなくなる!)
        sql.Append(" AND NOT (Inyo.ShikibetsuKamokuKbn = 1 AND kanjo.HojoShiyoKbn = 1 AND Inyo.HojoNaibuID IS NOT NULL AND hojo.HojoCode IS NULL) ")

        ' Sorting by kind first puts kind 1 rows ahead of kind 2 rows. Within kind 1, the account
        ' code and then the sub-account code set the order.
        sql.Append("      ORDER by Inyo.ShikibetsuKamokuKbn ASC, ")
        sql.Append("               KamokuCodeChar ASC, ")
        sql.Append("               HojoCode ASC, ")

        sql.Append("               GokeiCode ASC ")

        Dim cmdText As String = sql.ToString()

        'Userdataで検索条件追加する（事務所、顧問先）
        parameter.Add("@JimushoID", userContext.JimushoID)
        ' Komonsaki.NaibuID supplies the client part of the key. Every method here that takes a
        ' UserContextData binds this same pair of office and client values.
        parameter.Add("@NaibuID", userContext.Komonsaki.NaibuID)

        parameter.Add("@choseiInputKbn", choseiInputKbn)
        parameter.Add("@choseiKamokuNaibuID", choseiKamokuNaibuID)

        If con Is Nothing Then
            Return ExecSelect(cmdText, parameter, AddressOf GetCZaiCfChoseiKamokuInyoKomokuData, DataVersion)
        Else
            Return ExecSelect(con, trans, cmdText, parameter, AddressOf GetCZaiCfChoseiKamokuInyoKomokuData, DataVersion)
        End If
    End Function


    ''' <summary>
    ''' 削除された引用項目行を削除する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="choseiInputKbn">調査入力区分</param>
    ''' <param name="choseiKamokuNaibuID">調査科目内部ID</param>
    ''' <param name="inyoKomokuData">CZaiCfChoseiKamokuInyoKomokuData</param>
    ''' <param name="con">コネクション (Optional)</param>
    ''' <param name="trans">コネクション (Optional)</param>
    ''' <param name="dataVersion">データのバージョン</param>
    ''' <returns>削除件数</returns>
    ''' <remarks></remarks>
    Public Function DeleteInfoInyo(ByVal userContext As UserContextData, _
                ByVal choseiInputKbn As String, _
                ByVal choseiKamokuNaibuID As Int32, _
                ByVal inyoKomokuData As CZaiCfChoseiKamokuInyoKomokuData, _
                Optional ByVal con As SqlConnection = Nothing, _
                Optional ByVal trans As SqlTransaction = Nothing, _
                Optional ByVal dataVersion As Integer = 0) As Integer

        Const METHOD_NAME As String = "Delete"

        ' [return] sums what ExecDelete returns for each deleted DataRow, which the doc comment
        ' calls the deletion count.
        Dim [return] As Integer = 0

        ' Any exception while building parameters or executing, including one partway through the
        ' loop, is rethrown as Pap05DBException wrapping the original. Rows deleted before the
        ' failure are undone only if the caller rolls back its transaction.
        Try

            Dim sql As StringBuilder
            Dim parameter As DacBase.ParameterCollection
            Dim row As CZaiCfChoseiKamokuInyoKomokuData.C_ZaiCFChoseiKamokuInyoKomokuDataRow

            sql = New StringBuilder
            ' The statement is built once and rerun for each deleted row with fresh parameters.
            ' Each run removes at most the row identified by the key plus Renban.
            sql.Append("DELETE FROM M_ZaiCFChoseiKamokuInyoSettei ")
            sql.Append(" WHERE      M_ZaiCFChoseiKamokuInyoSettei.JimushoID = @JimushoID ")
            sql.Append("  AND       M_ZaiCFChoseiKamokuInyoSettei.NaibuID = @NaibuID ")
            sql.Append("  AND       M_ZaiCFChoseiKamokuInyoSettei.ChoseiInputKbn = @choseiInputKbn ")
            sql.Append("  AND       M_ZaiCFChoseiKamokuInyoSettei.ChoseiKamokuNaibuID = @ChoseiKamokuNaibuID ")
            sql.Append("  AND       M_ZaiCFChoseiKamokuInyoSettei.Renban = @Renban ")
            ' Limiting the delete to kinds 1 and 2 keeps a kind 3 row with the same Renban in
            ' place. In this class, kind 3 rows are removed only by DeleteInfoSettei and
            ' DeleteInfoCfInputKbnAndKamokuNaibuID.
            sql.Append("  AND       M_ZaiCFChoseiKamokuInyoSettei.ShikibetsuKamokuKbn IN (1,2)  ")

            ' 削除対象行をループして実行する 
            If inyoKomokuData.HasChanges(DataRowState.Deleted) Then

                ' Deleted rows have no current version, so Select with
                ' DataViewRowState.OriginalRows is used to reach them, and Renban is read with
                ' DataRowVersion.Original below. Reading the current value would throw
                ' DeletedRowInaccessibleException. GetChanges works on a copy, so the caller's
                ' DataSet keeps its row states.
                For Each row In inyoKomokuData.GetChanges(DataRowState.Deleted).C_ZaiCFChoseiKamokuInyoKomokuData.Select( _
                                                            "", _
                                                            "", _
                                                            DataViewRowState.OriginalRows)

                    parameter = New DacBase.ParameterCollection

                    parameter.Add("@JimushoID", userContext.JimushoID)
                    parameter.Add("@NaibuID", userContext.Komonsaki.NaibuID)
                    'choseiInputKbn
                    parameter.Add("@ChoseiInputKbn", choseiInputKbn)
                    'choseiKamokuNaibuID
                    parameter.Add("@ChoseiKamokuNaibuID", choseiKamokuNaibuID)

                    ' Only Renban comes from the row; the other key parts come from the arguments
                    ' and the user context. Every row in inyoKomokuData must therefore belong to
                    ' the given input kind and adjustment account.
                    parameter.Add("@Renban", NullReplace.NInt(row("Renban", DataRowVersion.Original)))

                    If con Is Nothing Then
                        [return] += ExecDelete(sql.ToString(), parameter, dataVersion)
                    Else
                        [return] += ExecDelete(con, trans, sql.ToString(), parameter, dataVersion)
                    End If

                Next

            End If

        Catch ex As Exception
            ' [XK]データベースアクセスで例外が発生した場合。
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)
        Finally
        End Try

        Return [return]

    End Function



    ''' <summary>
    ''' 追加された引用項目行を登録する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="choseiInputKbn">調査入力区分</param>
    ''' <param name="choseiKamokuNaibuID">調査科目内部ID</param>
    ''' <param name="inyoKomokuData">CZaiCfChoseiKamokuInyoKomokuData</param>
    ''' <param name="con">コネクション (Optional)</param>
    ''' <param name="trans">コネクション (Optional)</param>
    ''' <param name="dataVersion">データのバージョン</param>
    ''' <returns>追加件数</returns>
    ''' <remarks></remarks>
    Public Function InsertInfoInyo(ByVal userContext As UserContextData, _
                ByVal choseiInputKbn As String, _
                ByVal choseiKamokuNaibuID As Int32, _
                ByVal inyoKomokuData As CZaiCfChoseiKamokuInyoKomokuData, _
                Optional ByVal con As SqlConnection = Nothing, _
                Optional ByVal trans As SqlTransaction = Nothing, _
                Optional ByVal dataVersion As Integer = 0) As Integer

        Const METHOD_NAME As String = "Insert"

        Dim [return] As Integer = 0

        ' Same wrapping as DeleteInfoInyo. A failure midway rethrows Pap05DBException, and rows
        ' already inserted stay unless the caller's transaction is rolled back.
        Try

            Dim sql As StringBuilder
            Dim parameter As DacBase.ParameterCollection
            Dim row As CZaiCfChoseiKamokuInyoKomokuData.C_ZaiCFChoseiKamokuInyoKomokuDataRow

            ' ShosaiChoseiInputKbn is written as a literal NULL. UpdateInfoCFChoseiHojoNaibuIDNull
            ' matches only rows with ShosaiChoseiInputKbn Is Null, so rows inserted here stay
            ' within its reach.
            sql = New StringBuilder
            sql.Append("INSERT INTO M_ZaiCFChoseiKamokuInyoSettei ")
            sql.Append("        (JimushoID, ")
            sql.Append("        NaibuID, ")
            sql.Append("        ChoseiInputKbn, ")
            sql.Append("        ChoseiKamokuNaibuID, ")
            sql.Append("        Renban, ")
            sql.Append("        ShikibetsuKamokuKbn, ")
            sql.Append("        ShosaiChoseiInputKbn, ")
            sql.Append("        ShikibetsuKamokuNaibuID, ")
            sql.Append("        HojoNaibuID, ")
            sql.Append("        KagenKbn, ")
            sql.Append("        InyoKbn, ")
            sql.Append("        LastUpdateUserID,")
            sql.Append("        LastUpdateTime) ")
            sql.Append(" VALUES (@JimushoID, ")
            sql.Append("        @NaibuID, ")
            sql.Append("        @ChoseiInputKbn, ")
            sql.Append("        @ChoseiKamokuNaibuID, ")
            sql.Append("        @Renban, ")
            sql.Append("        @ShikibetsuKamokuKbn, ")
            sql.Append("        NULL, ")
            sql.Append("        @ShikibetsuKamokuNaibuID, ")
            sql.Append("        @HojoNaibuID, ")
            sql.Append("        @KagenKbn, ")
            sql.Append("        @InyoKbn, ")
            sql.Append("        @LastUpdateUserID,")
            sql.Append("        @LastUpdateTime) ")

            ' 追加対象行をループして実行する 
            If inyoKomokuData.HasChanges(DataRowState.Added) Then

                ' Select() with no arguments returns the added rows of the copy made by
                ' GetChanges. Their current values are read directly, since an added row has no
                ' original version.
                For Each row In inyoKomokuData.GetChanges(DataRowState.Added).C_ZaiCFChoseiKamokuInyoKomokuData.Select()

                    parameter = New DacBase.ParameterCollection

                    ''userdata
                    parameter.Add("@JimushoID", userContext.JimushoID)
                    ' The key parts come from the user context and the arguments; each row
                    ' supplies only Renban and the reference fields.
                    parameter.Add("@NaibuID", userContext.Komonsaki.NaibuID)
                    'choseiInputKbn
                    parameter.Add("@ChoseiInputKbn", choseiInputKbn)
                    'choseiKamokuNaibuID
                    parameter.Add("@ChoseiKamokuNaibuID", choseiKamokuNaibuID)

                    ''@Renban
                    parameter.Add("@Renban", row.Renban)
                    ''@shikibetsuKamokuKbn
                    parameter.Add("@ShikibetsuKamokuKbn", row.ShikibetsuKamokuKbn)
                    ''@shikibetsuKamokuNaibuID
                    parameter.Add("@ShikibetsuKamokuNaibuID", row.ShikibetsuKamokuNaibuID)
                    ''@ParameterHojoNaibuID(hojoNaibuID)
                    parameter.Add("@HojoNaibuID", row.NHojoNaibuID)
                    ''@kagenKbn
                    parameter.Add("@KagenKbn", row.KagenKbn)
                    ''@InyoKbn
                    parameter.Add("@InyoKbn", row.InyoKbn)
                    ' User and time are stamped per row. Now is the process's local clock, read
                    ' once per row, so rows written in one call can carry slightly different
                    ' times.
                    parameter.Add("@LastUpdateUserID", userContext.User.UserID)
                    parameter.Add("@LastUpdateTime", Now)

                    If con Is Nothing Then
                        ' [return] sums the ExecInsert results, giving the caller one total for
                        ' all added rows.
                        [return] += ExecInsert(sql.ToString(), parameter, dataVersion)
                    Else
                        [return] += ExecInsert(con, trans, sql.ToString(), parameter, dataVersion)
                    End If

                Next

            End If

        Catch ex As Exception
            ' [XK]データベースアクセスで例外が発生した場合。
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)
        Finally
        End Try

        Return [return]

    End Function


    ''' <summary>
    ''' Returns the kind 3 rows of one adjustment account. These refer to other adjustment accounts
    ''' through ShosaiChoseiInputKbn and ShikibetsuKamokuNaibuID, and each comes with the input kind
    ''' name and the referenced account's code and name.
    ''' </summary>
    Public Function SelectInfoCfChoseiKamokuInyo(ByVal userContext As UserContextData, _
                ByVal choseiInputKbn As String, _
                ByVal choseiKamokuNaibuID As Int32, _
                Optional ByVal con As SqlConnection = Nothing, _
                Optional ByVal trans As SqlTransaction = Nothing, _
                Optional ByVal DataVersion As Integer = 0) As DataSet

        Dim cmdText As String
        Dim param As DacBase.ParameterCollection
        Dim sql As New StringBuilder

        sql.Append("SELECT KIS.JimushoID ")
        sql.Append("      ,KIS.NaibuID ")
        sql.Append("      ,KIS.ChoseiInputKbn ")
        sql.Append("      ,KIS.ChoseiKamokuNaibuID ")
        sql.Append("      ,KIS.Renban ")
        sql.Append("      ,KIS.ShosaiChoseiInputKbn ")
        sql.Append("      ,KIS.ShikibetsuKamokuNaibuID ")
        sql.Append("      ,KIS.HojoNaibuID ")
        sql.Append("      ,KIS.KagenKbn ")
        sql.Append("      ,KIS.InyoKbn ")
        sql.Append("      ,IKN.ChoseiInputKbnName ")
        sql.Append("      ,K.ChoseiKamokuCode ")
        sql.Append("      ,K.ChoseiKamokuName ")
        sql.Append("FROM   M_ZaiCFChoseiKamokuInyoSettei as KIS ")
        ' Both joins are INNER. A kind 3 row whose input kind name or referenced adjustment
        ' account no longer exists is left out of the result rather than shown with blanks.
        sql.Append("INNER JOIN ")
        ' The name table is matched by office and input kind only; unlike the account join below,
        ' the client ID is not part of the match.
        sql.Append("       M_ZaiCFChoseiInputKbnName as IKN ON ")
        sql.Append("       KIS.JimushoID = IKN.JimushoID ")
        sql.Append("AND    KIS.ShosaiChoseiInputKbn = IKN.ChoseiInputKbn ")
        sql.Append("INNER JOIN ")
        sql.Append("       M_ZaiCFChoseiKamoku as K ON ")
        sql.Append("       KIS.JimushoID = K.JimushoID ")
        sql.Append("AND    KIS.NaibuID = K.NaibuID ")
        sql.Append("AND    KIS.ShosaiChoseiInputKbn = K.ChoseiInputKbn ")
        sql.Append("AND    KIS.ShikibetsuKamokuNaibuID = K.ChoseiKamokuNaibuID ")
        sql.Append("WHERE  KIS.JimushoID = @JimushoID ")
        sql.Append("AND    KIS.NaibuID = @NaibuID ")
        sql.Append("AND    KIS.ChoseiInputKbn = @ChoseiInputKbn ")
        sql.Append("AND    KIS.ChoseiKamokuNaibuID = @ChoseiKamokuNaibuID ")
        sql.Append("AND    KIS.ShikibetsuKamokuKbn = 3 ")
        ' ChoseiInputKbn is fixed by the WHERE clause, so in effect rows are ordered by the
        ' referenced account's ChoseiKamokuCode.
        sql.Append("ORDER BY KIS.ChoseiInputKbn ASC,K.ChoseiKamokuCode ASC")

        cmdText = sql.ToString

        param = New DacBase.ParameterCollection
        param.Add("@JimushoID", userContext.JimushoID)
        param.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        param.Add("@ChoseiInputKbn", choseiInputKbn)
        param.Add("@ChoseiKamokuNaibuID", choseiKamokuNaibuID)


        If con Is Nothing Then
            ' Results go into CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData, the same typed
            ' DataSet that InsertInfoSettei takes.
            Return ExecSelect(cmdText, param, AddressOf GetCZaiCfChoseiKamokuInyoShosaiSetteiData, DataVersion)
        Else
            Return ExecSelect(con, trans, cmdText, param, AddressOf GetCZaiCfChoseiKamokuInyoShosaiSetteiData, DataVersion)
        End If

    End Function

    ' 詳細設定テーブル用データセット取得メソッド
    Private Function GetCZaiCfChoseiKamokuInyoShosaiSetteiData() As DataSet

        ' Factory for SelectInfoCfChoseiKamokuInyo; returns an empty, case-sensitive typed DataSet
        ' to receive the rows.
        Dim dataSet As New CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData
        dataSet.CaseSensitive = True
        Return dataSet

    End Function

    ''' <summary>
    ''' Removes all kind 3 rows of one adjustment account for the current office and client, leaves
    ''' kinds 1 and 2 alone, and returns the ExecDelete result. Running it before InsertInfoSettei
    ''' in the same transaction replaces the kind 3 set as a whole.
    ''' </summary>
    Public Function DeleteInfoSettei(ByVal userContext As UserContextData, _
                ByVal choseiInputKbn As String, _
                ByVal choseiKamokuNaibuID As Int32, _
                Optional ByVal con As SqlConnection = Nothing, _
                Optional ByVal trans As SqlTransaction = Nothing, _
                Optional ByVal dataVersion As Integer = 0) As Integer
        Dim sql As New StringBuilder
        Dim parameter As DacBase.ParameterCollection

        sql.Append("DELETE FROM M_ZaiCFChoseiKamokuInyoSettei ")
        sql.Append(" WHERE      M_ZaiCFChoseiKamokuInyoSettei.JimushoID = @JimushoID ")
        sql.Append("  AND       M_ZaiCFChoseiKamokuInyoSettei.NaibuID = @NaibuID ")
        sql.Append("  AND       M_ZaiCFChoseiKamokuInyoSettei.ChoseiInputKbn = @choseiInputKbn ")
        sql.Append("  AND       M_ZaiCFChoseiKamokuInyoSettei.ChoseiKamokuNaibuID = @ChoseiKamokuNaibuID ")
        sql.Append("  AND       M_ZaiCFChoseiKamokuInyoSettei.ShikibetsuKamokuKbn = 3  ")

        parameter = New DacBase.ParameterCollection
        parameter.Add("@JimushoID", userContext.JimushoID)
        parameter.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        parameter.Add("@ChoseiInputKbn", choseiInputKbn)
        parameter.Add("@ChoseiKamokuNaibuID", choseiKamokuNaibuID)
        If con Is Nothing Then
            Return ExecDelete(sql.ToString(), parameter, dataVersion)
        Else
            Return ExecDelete(con, trans, sql.ToString(), parameter, dataVersion)
        End If
    End Function


    ''' <summary>
    ''' Inserts each current row of the given DataSet as a kind 3 row without looking at row states,
    ''' so unchanged rows are written too. It deletes nothing first: old kind 3 rows remain unless
    ''' DeleteInfoSettei ran before it. ChoseiInputKbn and ChoseiKamokuNaibuID are read from each
    ''' row.
    ''' </summary>
    Public Function InsertInfoSettei(ByVal userContext As UserContextData, _
    ByVal choseiInputKbn As String, _
    ByVal choseiKamokuNaibuID As Int32, _
    ByVal choseiKamokuInyoSetteiData As CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData, _
    Optional ByVal con As SqlConnection = Nothing, _
    Optional ByVal trans As SqlTransaction = Nothing, _
    Optional ByVal dataVersion As Integer = 0) As Integer

        ' Any failure is rethrown as Pap05DBException. Rows inserted before it are undone only if
        ' the caller's transaction is rolled back.
        Try

            Dim sql As New StringBuilder
            Dim parameter As DacBase.ParameterCollection

            sql.Append("INSERT INTO M_ZaiCFChoseiKamokuInyoSettei ")
            sql.Append("        (JimushoID, ")
            sql.Append("        NaibuID, ")
            sql.Append("        ChoseiInputKbn, ")
            sql.Append("        ChoseiKamokuNaibuID, ")
            sql.Append("        Renban, ")
            sql.Append("        ShikibetsuKamokuKbn, ")
            sql.Append("        ShosaiChoseiInputKbn, ")
            sql.Append("        ShikibetsuKamokuNaibuID, ")
            sql.Append("        HojoNaibuID, ")
            sql.Append("        KagenKbn, ")
            sql.Append("        InyoKbn,  ")
            sql.Append("        LastUpdateUserID, ")
            sql.Append("        LastUpdateTime ) ")
            sql.Append(" VALUES (@JimushoID, ")
            sql.Append("        @NaibuID, ")
            sql.Append("        @ChoseiInputKbn, ")
            sql.Append("        @ChoseiKamokuNaibuID, ")
            sql.Append("        @Renban, ")
            sql.Append("        @ShikibetsuKamokuKbn, ")
            sql.Append("        @ShosaiChoseiInputKbn, ")
            sql.Append("        @ShikibetsuKamokuNaibuID, ")
            sql.Append("        @HojoNaibuID, ")
            sql.Append("        @KagenKbn, ")
            sql.Append("        @InyoKbn, ")
            sql.Append("        @LastUpdateUserID, ")
            sql.Append("        @LastUpdateTime ) ")

            Dim choseiKamokuInyoSetteiRow As CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckDataRow

            ' DataTable.Select with no arguments skips rows in the Deleted state, so rows the
            ' caller deleted are not reinserted.
            For Each choseiKamokuInyoSetteiRow In choseiKamokuInyoSetteiData.CZaiCfChoseiKamokuInyoShosaiSetteiShukeiCheckData.Select

                parameter = New DacBase.ParameterCollection
                parameter.Add("@JimushoID", userContext.JimushoID)
                parameter.Add("@NaibuID", userContext.Komonsaki.NaibuID)
                parameter.Add("@ChoseiInputKbn", choseiKamokuInyoSetteiRow.ChoseiInputKbn)
                parameter.Add("@ChoseiKamokuNaibuID", choseiKamokuInyoSetteiRow.ChoseiKamokuNaibuID)
                parameter.Add("@Renban", choseiKamokuInyoSetteiRow.Renban)
                ' Kind is fixed to 3, and HojoNaibuID and InyoKbn to DBNull. The inserted rows
                ' then match the kind 3 filters of SelectInfoCfChoseiKamokuInyo and
                ' DeleteInfoSettei.
                parameter.Add("@ShikibetsuKamokuKbn", 3)
                parameter.Add("@ShosaiChoseiInputKbn", choseiKamokuInyoSetteiRow.ShosaiChoseiInputKbn)
                parameter.Add("@ShikibetsuKamokuNaibuID", choseiKamokuInyoSetteiRow.ShikibetsuKamokuNaibuID)
                parameter.Add("@HojoNaibuID", DBNull.Value)
                parameter.Add("@KagenKbn", choseiKamokuInyoSetteiRow.KagenKbn)
                parameter.Add("@InyoKbn", DBNull.Value)
                parameter.Add("@LastUpdateUserID", userContext.User.UserID)
                parameter.Add("@LastUpdateTime", Now())

                If con Is Nothing Then
                    ExecInsert(sql.ToString, parameter, dataVersion)
                Else
                    ExecInsert(con, trans, sql.ToString, parameter, dataVersion)
                End If

            Next

        Catch ex As Exception
            ' [XK]データベースアクセスで例外が発生した場合。
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)
        Finally
        End Try

    End Function

    ''' <summary>
    ''' 調査科目用設定の初期表示時固定インサート処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kamokuTaikeiID">科目体系ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">コネクション</param>
    ''' <returns>追加件数</returns>
    ''' <remarks>調査科目用設定の初期表示時固定インサート処理</remarks>
    Public Function InsertInfoFromGenpon(ByVal userContext As UserContextData, _
                                ByVal kamokuTaikeiID As Integer, _
                                ByVal con As SqlConnection, _
                                ByVal trans As SqlTransaction) As Integer

        ' Copies template rows from M_ZaiCFChoseiKamokuInyoSetteiGenpon for the office and
        ' kamokuTaikeiID into the live table with one INSERT ... SELECT, stamping the user and the
        ' time. HojoNaibuID is not in the column list, so copied rows get that column's default. A
        ' connection and transaction are required, and data version 0 is passed.
        Dim sql As New StringBuilder("")
        Dim parameter As DacBase.ParameterCollection

        sql.Append("INSERT INTO M_ZaiCFChoseiKamokuInyoSettei")
        ' The vbTab characters and parentheses are what separate these fragments; removing the
        ' tabs would fuse the commas and column names onto the preceding text.
        sql.Append(vbTab & vbTab & "(JimushoID")
        sql.Append(vbTab & vbTab & ",NaibuID")
        sql.Append(vbTab & vbTab & ",ChoseiInputKbn")
        sql.Append(vbTab & vbTab & ",ChoseiKamokuNaibuID")
        sql.Append(vbTab & vbTab & ",Renban")
        sql.Append(vbTab & vbTab & ",ShikibetsuKamokuKbn")
        sql.Append(vbTab & vbTab & ",ShosaiChoseiInputKbn")
        sql.Append(vbTab & vbTab & ",ShikibetsuKamokuNaibuID")
        sql.Append(vbTab & vbTab & ",KagenKbn")
        sql.Append(vbTab & vbTab & ",InyoKbn")
        sql.Append("        ,LastUpdateUserID")
        sql.Append("        ,LastUpdateTime)")
        sql.Append("SELECT JimushoID")
        sql.Append("      ,")
        ' @NaibuID is selected under the alias NaibuID, so each copied row gets the current
        ' client's ID.
        sql.Append("@NaibuID")
        sql.Append(" NaibuID")
        sql.Append(vbTab & vbTab & ",ChoseiInputKbn")
        sql.Append(vbTab & vbTab & ",ChoseiKamokuNaibuID")
        sql.Append(vbTab & vbTab & ",Renban")
        sql.Append(vbTab & vbTab & ",ShikibetsuKamokuKbn")
        sql.Append(vbTab & vbTab & ",ShosaiChoseiInputKbn")
        sql.Append(vbTab & vbTab & ",ShikibetsuKamokuNaibuID")
        sql.Append(vbTab & vbTab & ",KagenKbn")
        sql.Append(vbTab & vbTab & ",InyoKbn")
        sql.Append("        ,@LastUpdateUserID")
        sql.Append("        ,@LastUpdateTime")
        sql.Append("  FROM M_ZaiCFChoseiKamokuInyoSetteiGenpon")
        sql.Append(" WHERE JimushoID = @JimushoID")
        sql.Append("  AND  KamokuTaikeiID = @KamokuTaikeiID")

        parameter = New DacBase.ParameterCollection
        parameter.Add("@LastUpdateUserID", userContext.User.UserID)
        parameter.Add("@LastUpdateTime", Now)
        parameter.Add("@jimushoID", userContext.JimushoID)
        parameter.Add("@KamokuTaikeiID", kamokuTaikeiID)
        parameter.Add("@NaibuID", userContext.Komonsaki.NaibuID)

        ' Returns the ExecInsert result, which the doc comment calls the number of rows added.
        ' With no matching template rows, nothing is inserted.
        Return ExecInsert(con, trans, sql.ToString, parameter, 0)

    End Function


    ''' <summary>
    ''' Loads each reference row of the current client, across all input kinds and adjustment
    ''' accounts, with the balance figures of the referenced account and sub-account from
    ''' M_ZaiCFZaimuZandaka. There is no connection parameter; the connectionless ExecSelect runs it
    ''' with data version 0.
    ''' </summary>
    Public Function SelectInfoJoinCFZaimuZandaka(ByVal userContext As UserContextData) As DataSet
        Dim sql As New StringBuilder
        Dim parameter As DacBase.ParameterCollection

        sql.Append("SELECT Inyo.ChoseiInputKbn,")
        sql.Append(vbTab & vbTab & "Inyo.ChoseiKamokuNaibuID,")
        sql.Append(vbTab & vbTab & "Inyo.ShikibetsuKamokuKbn,")
        sql.Append(vbTab & vbTab & "Inyo.ShikibetsuKamokuNaibuID,")
        sql.Append(vbTab & vbTab & "Inyo.HojoNaibuID,")

        sql.Append(vbTab & vbTab & "(CASE Inyo.ShikibetsuKamokuKbn ")

        ' Fragments such as "WHEN 1" have no trailing space, so the vbTab at the start of the next
        ' fragment is the only separator. Removing it would fuse tokens into invalid SQL.
        sql.Append(vbTab & vbTab & vbTab & "WHEN 1")
        sql.Append(vbTab & vbTab & vbTab & vbTab & "THEN kanjo.KamokuCodeChar ")
        sql.Append(vbTab & vbTab & vbTab & "WHEN 2")
        ' For kind 2 this query returns goke.GokeiCode and goke.GokeiName, while the filter below
        ' tests goke.GokeiCodeChar. SelectCfChoseiKamokuInyoKomoku returns GokeiCodeChar and
        ' HyojiName instead.
        sql.Append(vbTab & vbTab & vbTab & vbTab & "THEN goke.GokeiCode")
        sql.Append(vbTab & vbTab & vbTab & "END )  AS KanjoGokeiCodeChar,")
        sql.Append(vbTab & vbTab & "(CASE Inyo.ShikibetsuKamokuKbn ")
        sql.Append(vbTab & vbTab & vbTab & "WHEN 1")
        sql.Append(vbTab & vbTab & vbTab & vbTab & "THEN kanjo.HyojiName")
        sql.Append(vbTab & vbTab & vbTab & "WHEN 2")
        sql.Append(vbTab & vbTab & vbTab & vbTab & "THEN goke.GokeiName")
        sql.Append(vbTab & vbTab & vbTab & "END )  AS KanjoGokeiHyojiName,")

        sql.Append(vbTab & vbTab & vbTab & "kanjo.HojoShiyoKbn,")
        sql.Append(vbTab & vbTab & "(CASE Inyo.ShikibetsuKamokuKbn ")
        sql.Append(vbTab & vbTab & vbTab & "WHEN 1")
        sql.Append(vbTab & vbTab & vbTab & vbTab & "THEN CASE kanjo.HojoShiyoKbn")
        sql.Append(vbTab & vbTab & vbTab & vbTab & "WHEN 1")
        sql.Append(vbTab & vbTab & vbTab & vbTab & vbTab & "THEN CASE WHEN Inyo.HojoNaibuID IS NOT NULL ")
        sql.Append(vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "THEN hojo.HojoCode")
        sql.Append(vbTab & vbTab & vbTab & vbTab & vbTab & "ELSE '***' END")
        sql.Append(vbTab & vbTab & vbTab & vbTab & "WHEN 0")
        sql.Append(vbTab & vbTab & vbTab & vbTab & "THEN NULL END")
        sql.Append(vbTab & vbTab & vbTab & "WHEN 2")
        sql.Append(vbTab & vbTab & vbTab & vbTab & "THEN NULL END)")
        sql.Append(vbTab & vbTab & vbTab & "AS HojoCode,")

        sql.Append(" (CASE Inyo.ShikibetsuKamokuKbn ")
        sql.Append(vbTab & vbTab & vbTab & "WHEN 1")
        sql.Append(vbTab & vbTab & vbTab & vbTab & "THEN CASE kanjo.HojoShiyoKbn")
        sql.Append(vbTab & vbTab & vbTab & vbTab & "WHEN 1")
        sql.Append(vbTab & vbTab & vbTab & vbTab & vbTab & "THEN CASE WHEN Inyo.HojoNaibuID IS NOT NULL ")
        sql.Append(vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "THEN hojo.HyojiName ")
        sql.Append(vbTab & vbTab & vbTab & vbTab & vbTab & "ELSE '全補助指定' END")
        sql.Append(vbTab & vbTab & vbTab & vbTab & "WHEN 0")
        sql.Append(vbTab & vbTab & vbTab & vbTab & "THEN NULL END")
        sql.Append(vbTab & vbTab & vbTab & "WHEN 2")
        sql.Append(vbTab & vbTab & vbTab & vbTab & "THEN NULL END)")
        sql.Append(vbTab & vbTab & vbTab & "AS HojoName,")

        sql.Append(vbTab & vbTab & "Zandaka.ZengetsuZandaka,")
        sql.Append(vbTab & vbTab & "Zandaka.KariHasseiGaku,")
        sql.Append(vbTab & vbTab & "Zandaka.KashiHasseiGaku,")
        sql.Append(vbTab & vbTab & "Zandaka.TogetsuZandaka,")
        sql.Append(vbTab & vbTab & "Inyo.InyoKbn,")
        ' Kingaku comes back as 0 in every row; any other amount has to be set after loading.
        sql.Append(vbTab & vbTab & "0 AS Kingaku")

        sql.Append(" FROM M_ZaiCFChoseiKamokuInyoSettei AS Inyo")
        ' Balance rows match on office, client and referenced account, plus a NULL-aware
        ' sub-account test. For example, 7 matches 7 and NULL matches NULL, but NULL against 7
        ' does not match. Plain equality alone would never pair two NULLs.
        sql.Append(" LEFT OUTER JOIN M_ZaiCFZaimuZandaka AS Zandaka")
        sql.Append(" ON")
        sql.Append(" Inyo.JimushoID = Zandaka.JimushoID")
        sql.Append(" AND Inyo.NaibuID = Zandaka.NaibuID")
        sql.Append(" AND Inyo.ShikibetsuKamokuNaibuID = Zandaka.ShikibetsuKamokuNaibuID")
        sql.Append(" AND ((Inyo.HojoNaibuID = Zandaka.HojoNaibuID)")
        sql.Append(" OR ( Inyo.HojoNaibuID IS NULL AND Zandaka.HojoNaibuID IS NULL))")

        sql.Append(" LEFT OUTER JOIN M_ZaiCFKanjoKamoku AS kanjo")
        sql.Append(" ON")
        sql.Append(" kanjo.JimushoID = Inyo.JimushoID")
        sql.Append(" AND kanjo.NaibuID = Inyo.NaibuID")
        sql.Append(" AND kanjo.KamokuNaibuID = Inyo.ShikibetsuKamokuNaibuID")

        sql.Append(" LEFT OUTER JOIN  M_ZaiGokeiKamoku AS goke")
        sql.Append(" ON")
        sql.Append(" goke.JimushoID = Inyo.JimushoID")
        sql.Append(" AND goke.NaibuID = Inyo.NaibuID")
        sql.Append(" AND goke.GokeiNaibuID = Inyo.ShikibetsuKamokuNaibuID")
        sql.Append(" AND goke.ShiyoKbn = 1")


        sql.Append(" LEFT OUTER JOIN M_ZaiCFHojoKamoku AS hojo")
        sql.Append(" ON")
        sql.Append(" hojo.JimushoID = Inyo.JimushoID")
        sql.Append(" AND hojo.NaibuID = Inyo.NaibuID")
        sql.Append(" AND hojo.KamokuNaibuID = Inyo.ShikibetsuKamokuNaibuID")

        sql.Append(" AND hojo.HojoNaibuID = Inyo.HojoNaibuID")


        sql.Append(" WHERE ")
        sql.Append(" Inyo.JimushoID = @JimushoID")
        sql.Append(" AND Inyo.NaibuID = @NaibuID")

        'Case1:選択した勘定・合計科目がMを削除したケース
        '     (この場合、等価比較が誤動作する)
        'Case2:選択した補助コードがCFMを削除したケース
        '     (この場合、等価比較が誤動作する)
        'Case4:勘定科目に紐付いているCFMの状態が「使用する」であり、
        '      かつ出力対象の行の補助コードが指定されているが、そのコードが
        '      KMCにの状態に登録されておらず、参照できない場合
        sql.Append(" AND ((NOT(Inyo.ShikibetsuKamokuKbn = 1 AND kanjo.KamokuCodeChar IS NULL))")
        sql.Append(" AND (NOT (Inyo.ShikibetsuKamokuKbn = 2 AND goke.GokeiCodeChar IS  NULL)))")
        sql.Append(" AND NOT (Inyo.ShikibetsuKamokuKbn = 1 AND kanjo.HojoShiyoKbn = 1 AND Inyo.HojoNaibuID IS NOT NULL AND hojo.HojoCode IS NULL)")

        ' This test sits in WHERE and reads a column of the left-joined balance table. Reference
        ' rows with no balance row of KiKbn 1 are therefore dropped, as an inner join would drop
        ' them, and rows of every kind are subject to it.
        sql.Append(" AND Zandaka.KiKbn = 1")

        ' Kind leads the order. Within kind 1, the account code and then the sub-account code set
        ' the order, and Goke.GokeiCode orders kind 2 rows.
        sql.Append(" ORDER BY")
        sql.Append(vbTab & "Inyo.ShikibetsuKamokuKbn,")

        sql.Append(vbTab & "kanjo.KamokuCodeChar ,")

        sql.Append(vbTab & "HojoCode, ")
        sql.Append(vbTab & "Goke.GokeiCode")


        parameter = New DacBase.ParameterCollection

        parameter.Add("@JimushoID", userContext.JimushoID)
        parameter.Add("@NaibuID", userContext.Komonsaki.NaibuID)

        Return ExecSelect(sql.ToString, parameter, AddressOf GetCZaiCFChoseiKamokuInyoSetteiJoinZaiCFZaimuZandakaData, 0)

    End Function

    ''' <summary>
    ''' 引用設定を連番順に取得する
    ''' </summary>
    Public Function SelectInfoRenban(ByVal JimushoID As String, ByVal NaibuID As Integer, _
    Optional ByVal con As SqlConnection = Nothing, _
    Optional ByVal trans As SqlTransaction = Nothing, _
    Optional ByVal DataVersion As Integer = 0) As DataSet
        ' Returns each row for the office and client passed as arguments, across all kinds and
        ' adjustment accounts, with RowVersion and the update stamps. Rows are sorted by Renban
        ' alone, so rows of different adjustment accounts that share a Renban have no set order
        ' among themselves.
        Dim sql As New StringBuilder("")
        Dim parameter As DacBase.ParameterCollection

        sql.Append("SELECT JimushoID ")
        sql.Append("      ,NaibuID ")
        sql.Append("      ,ChoseiInputKbn ")
        sql.Append("      ,ChoseiKamokuNaibuID ")
        sql.Append("      ,Renban ")
        sql.Append("      ,ShikibetsuKamokuKbn ")
        sql.Append("      ,ShosaiChoseiInputKbn ")
        sql.Append("      ,ShikibetsuKamokuNaibuID ")
        sql.Append("      ,HojoNaibuID ")
        sql.Append("      ,KagenKbn ")
        sql.Append("      ,InyoKbn ")
        sql.Append("      ,RowVersion ")
        sql.Append("      ,LastUpdateUserID ")
        sql.Append("      ,LastUpdateTime ")
        sql.Append("  FROM M_ZaiCFChoseiKamokuInyoSettei ")
        sql.Append(" WHERE JimushoID = @JimushoID ")
        sql.Append("  AND  NaibuID = @NaibuID ")
        sql.Append("  ORDER BY Renban")

        parameter = New DacBase.ParameterCollection
        parameter.Add("@JimushoID", JimushoID)
        parameter.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            Return ExecSelect(sql.ToString, parameter, AddressOf GetZaiCfChoseiKamokuInyoSetteiData, DataVersion)
        Else
            Return ExecSelect(con, trans, sql.ToString, parameter, AddressOf GetZaiCfChoseiKamokuInyoSetteiData, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' Finds kind 1 rows that still carry a HojoNaibuID although their account's HojoShiyoKbn is
    ''' now 0. The result uses the table's own typed DataSet, so each row can be passed to
    ''' UpdateInfoCFChoseiHojoNaibuIDNull.
    ''' </summary>
    Public Function SelectInfoCFChoseiKamokuInyoSetteiHojoNotUse(ByVal userContext As UserContextData) As DataSet
        Dim sql As New StringBuilder
        Dim parameter As DacBase.ParameterCollection

        sql.Append("SELECT CKI.JimushoID, ")
        sql.Append("       CKI.NaibuID, ")
        sql.Append("       CKI.ChoseiInputKbn, ")
        sql.Append("       CKI.ChoseiKamokuNaibuID, ")
        sql.Append("       CKI.Renban, ")
        sql.Append("       CKI.ShikibetsuKamokuKbn, ")
        sql.Append("       CKI.ShosaiChoseiInputKbn, ")
        sql.Append("       CKI.ShikibetsuKamokunaibuID, ")
        sql.Append("       CKI.HojoNaibuID, ")
        sql.Append("       CKI.KagenKbn, ")
        sql.Append(vbTab & "   CKI.InyoKbn, ")
        sql.Append(vbTab & "   CKI.RowVersion, ")
        sql.Append(vbTab & "   CKI.LastUpdateUserID, ")
        sql.Append(vbTab & "   CKI.LastUpdateTime ")
        sql.Append(" FROM M_ZaiCfChoseiKamokuInyoSettei AS CKI ")
        sql.Append(" LEFT OUTER JOIN M_ZaiCFChoseiKamoku AS CK ")
        sql.Append(" ON ")
        sql.Append(" CKI.JimushoID = CK.JimushoID ")
        sql.Append(" AND CKI.NaibuID = CK.NaibuID ")
        sql.Append(" AND CKI.ChoseiKamokuNaibuID = CK.ChoseiKamokuNaibuID ")
        sql.Append(" LEFT OUTER JOIN M_ZaiCFKanjoKamoku AS KK ")
        sql.Append(" ON ")
        sql.Append(" CKI.JimushoID = KK.JimushoID ")
        sql.Append(" AND CKI.NaibuID = KK.NaibuID ")
        sql.Append(" AND CKI.ShikibetsuKamokuNaibuID = KK.KamokuNaibuID ")
        sql.Append(" WHERE ")
        sql.Append(" CKI.JimushoID = @JimushoID ")
        sql.Append(" AND CKI.NaibuID = @NaibuID ")
        sql.Append(" AND CKI.ShikibetsuKamokuKbn = 1 ")
        sql.Append(" AND CKI.HojoNaibuID is not null ")
        ' Testing the left-joined KK in WHERE also drops rows whose account row is missing, since
        ' HojoShiyoKbn is then NULL and the comparison is not true.
        sql.Append(" AND KK.HojoShiyoKbn = 0 ")
        sql.Append(" Order by ChoseiInputKbn,ChoseiKamokuNaibuID,ShikibetsuKamokuNaibuID,HojoNaibuID")
        parameter = New DacBase.ParameterCollection
        parameter.Add("@JimushoID", userContext.JimushoID)
        parameter.Add("@NaibuID", userContext.Komonsaki.NaibuID)

        Return ExecSelect(sql.ToString, parameter, AddressOf GetZaiCfChoseiKamokuInyoSetteiData, 0)
    End Function


    ''' <summary>
    ''' Sets HojoNaibuID to NULL on rows that match the given row's office, client, input kind,
    ''' adjustment account, kind and referenced account, with ShosaiChoseiInputKbn NULL. Renban is
    ''' not part of the match, so several rows that refer to the same account are cleared in one
    ''' call. The update stamps are left unchanged, and the affected count is returned.
    ''' </summary>
    Public Function UpdateInfoCFChoseiHojoNaibuIDNull(ByVal choseiKamokuInyoSetteiRow As ZaiCFChoseiKamokuInyoSetteiData.M_ZaiCFChoseiKamokuInyoSetteiRow, _
                        Optional ByVal con As SqlConnection = Nothing, _
                        Optional ByVal trans As SqlTransaction = Nothing, _
                        Optional ByVal DataVersion As Integer = 0, Optional ByVal userID As String = "") As Integer
        Dim sql As New StringBuilder
        Dim parameter As DacBase.ParameterCollection

        sql.Append(" UPDATE M_ZaiCFChoseiKamokuInyoSettei ")
        sql.Append(" SET ")
        sql.Append("   HojoNaibuID = NULL ")
        sql.Append(" WHERE ")
        sql.Append("   JimushoID = @JimushoID AND ")
        sql.Append("   NaibuID = @NaibuID AND ")
        sql.Append("   ChoseiInputKbn = @ChoseiInputKbn AND ")
        sql.Append("   ChoseiKamokuNaibuID = @ChoseiKamokuNaibuID AND ")
        sql.Append("   ShikibetsuKamokuKbn = @ShikibetsuKamokuKbn AND ")
        ' Only rows without a ShosaiChoseiInputKbn are touched, which is the form InsertInfoInyo
        ' and UpdateInfoInyo write.
        sql.Append("   ShosaiChoseiInputKbn Is Null AND ")
        sql.Append("   ShikibetsuKamokuNaibuID = @ShikibetsuKamokuNaibuID")

        parameter = New DacBase.ParameterCollection
        parameter.Add("@JimushoID", choseiKamokuInyoSetteiRow.JimushoID)
        parameter.Add("@NaibuID", choseiKamokuInyoSetteiRow.NaibuID)
        parameter.Add("@ChoseiInputKbn", choseiKamokuInyoSetteiRow.ChoseiInputKbn)
        parameter.Add("@ChoseiKamokuNaibuID", choseiKamokuInyoSetteiRow.ChoseiKamokuNaibuID)
        parameter.Add("@ShikibetsuKamokuKbn", choseiKamokuInyoSetteiRow.ShikibetsuKamokuKbn)
        parameter.Add("@ShikibetsuKamokuNaibuID", choseiKamokuInyoSetteiRow.ShikibetsuKamokuNaibuID)

        If con Is Nothing Then
            Return ExecUpdate(sql.ToString, parameter, DataVersion)
        Else
            Return ExecUpdate(con, trans, sql.ToString, parameter, DataVersion)
        End If
    End Function
    ''' <summary>
    ''' 変更された引用項目行を更新する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="choseiInputKbn">調査入力区分</param>
    ''' <param name="choseiKamokuNaibuID">調査科目内部ID</param>
    ''' <param name="inyoKomokuData">CZaiCfChoseiKamokuInyoKomokuData</param>
    ''' <param name="con">コネクション (Optional)</param>
    ''' <param name="trans">コネクション (Optional)</param>
    ''' <param name="dataVersion">データのバージョン</param>
    ''' <returns>更新件数</returns>
    ''' <remarks></remarks>
    Public Function UpdateInfoInyo(ByVal userContext As UserContextData, _
                ByVal choseiInputKbn As String, _
                ByVal choseiKamokuNaibuID As Int32, _
                ByVal inyoKomokuData As CZaiCfChoseiKamokuInyoKomokuData, _
                Optional ByVal con As SqlConnection = Nothing, _
                Optional ByVal trans As SqlTransaction = Nothing, _
                Optional ByVal dataVersion As Integer = 0) As Integer

        Const METHOD_NAME As String = "Update"

        Dim [return] As Integer = 0

        ' Failures are rethrown as Pap05DBException. Rows updated before the failure keep their
        ' changes unless the caller's transaction is rolled back.
        Try

            Dim sql As StringBuilder
            Dim parameter As DacBase.ParameterCollection
            Dim row As CZaiCfChoseiKamokuInyoKomokuData.C_ZaiCFChoseiKamokuInyoKomokuDataRow

            ' Rewrites every reference field of the one row found by key plus Renban and, like
            ' InsertInfoInyo, sets ShosaiChoseiInputKbn to NULL.
            sql = New StringBuilder
            sql.Append("UPDATE M_ZaiCFChoseiKamokuInyoSettei")
            sql.Append(" SET ShikibetsuKamokuKbn = @ShikibetsuKamokuKbn,")
            sql.Append("     ShosaiChoseiInputKbn = NULL,")
            sql.Append("     ShikibetsuKamokuNaibuID = @ShikibetsuKamokuNaibuID,")
            sql.Append("     HojoNaibuID = @HojoNaibuID,")
            sql.Append("     KagenKbn = @KagenKbn,")
            sql.Append("     InyoKbn = @InyoKbn,")
            sql.Append("     LastUpdateUserID = @LastUpdateUserID,")
            sql.Append("     LastUpdateTime = @LastUpdateTime")
            sql.Append(" WHERE")
            sql.Append("     JimushoID = @JimushoID AND")
            sql.Append("     NaibuID = @NaibuID AND")
            sql.Append("     ChoseiInputKbn = @ChoseiInputKbn AND")
            sql.Append("     ChoseiKamokuNaibuID = @ChoseiKamokuNaibuID AND")
            sql.Append("     Renban = @Renban")

            ' 更新対象行をループして実行する 
            If inyoKomokuData.HasChanges(DataRowState.Modified) Then

                ' Modified rows are read through their current values, and that includes Renban.
                ' If a row's Renban is edited from 3 to 4 in the DataSet, the WHERE clause looks
                ' for 4 and the stored row 3 is not updated, so Renban must stay unchanged.
                For Each row In inyoKomokuData.GetChanges(DataRowState.Modified).C_ZaiCFChoseiKamokuInyoKomokuData.Select()

                    parameter = New DacBase.ParameterCollection

                    ''@shikibetsuKamokuKbn
                    parameter.Add("@ShikibetsuKamokuKbn", row.ShikibetsuKamokuKbn)
                    ''@shikibetsuKamokuNaibuID
                    parameter.Add("@ShikibetsuKamokuNaibuID", row.ShikibetsuKamokuNaibuID)
                    ''@ParameterHojoNaibuID(hojoNaibuID)
                    parameter.Add("@HojoNaibuID", row.NHojoNaibuID)
                    ''@kagenKbn
                    parameter.Add("@KagenKbn", row.KagenKbn)
                    ''@InyoKbn
                    parameter.Add("@InyoKbn", row.InyoKbn)

                    ' Each modified row gets a fresh user and time stamp.
                    parameter.Add("@LastUpdateUserID", userContext.User.UserID)
                    parameter.Add("@LastUpdateTime", Now)

                    ''userdata
                    parameter.Add("@JimushoID", userContext.JimushoID)
                    parameter.Add("@NaibuID", userContext.Komonsaki.NaibuID)

                    'choseiInputKbn
                    parameter.Add("@ChoseiInputKbn", choseiInputKbn)
                    'choseiKamokuNaibuID
                    parameter.Add("@ChoseiKamokuNaibuID", choseiKamokuNaibuID)

                    parameter.Add("@Renban", row.Renban)

                    If con Is Nothing Then
                        ' [return] totals the per-row results of the execution calls.
                        [return] += ExecInsert(sql.ToString(), parameter, dataVersion)
                    Else
                        [return] += ExecInsert(con, trans, sql.ToString(), parameter, dataVersion)
                    End If

                Next

            End If

        Catch ex As Exception
            ' [XK]データベースアクセスで例外が発生した場合。
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)
        Finally
        End Try

        Return [return]

    End Function

    ''' <summary>
    ''' Returns the largest Renban across all kinds for one adjustment account. Example: stored
    ''' Renban values 1, 2 and 5 give 5.
    ''' </summary>
    Public Function SelectInfoMaxRenban(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal choseiInputKbn As String, ByVal choseiKamokuNaibuID As Int32, _
    Optional ByVal con As SqlConnection = Nothing, _
    Optional ByVal trans As SqlTransaction = Nothing, _
    Optional ByVal DataVersion As Integer = 0) As Integer
        ' -1 is returned only when ExecSelect hands back Nothing; otherwise the value read from
        ' the first row is returned.
        Const INT_RENBAN_DEFAULT_VALUE As Integer = -1
        Dim maxRenbanData As DataSet
        Dim intRenban As Integer = INT_RENBAN_DEFAULT_VALUE
        Dim sql As New StringBuilder("")
        Dim parameter As DacBase.ParameterCollection

        ' An aggregate without GROUP BY yields exactly one row, holding NULL when no row matches,
        ' so Rows(0) below exists. What that NULL becomes depends on NullReplace.NInt.
        sql.Append("SELECT Max(Renban) AS MAXRenban ")
        sql.Append("FROM M_ZaiCFChoseiKamokuInyoSettei ")
        sql.Append("WHERE ")
        sql.Append("    JimushoID = @JimushoID AND ")
        sql.Append("    NaibuID = @NaibuID AND ")
        sql.Append("    ChoseiInputKbn = @ChoseiInputKbn AND ")
        sql.Append("    ChoseiKamokuNaibuID = @ChoseiKamokuNaibuID ")

        parameter = New DacBase.ParameterCollection
        parameter.Add("@JimushoID", JimushoID)
        parameter.Add("@NaibuID", NaibuID)
        parameter.Add("@ChoseiInputKbn", choseiInputKbn)
        parameter.Add("@ChoseiKamokuNaibuID", choseiKamokuNaibuID)

        maxRenbanData = Nothing
        If con Is Nothing Then
            maxRenbanData = ExecSelect(sql.ToString, parameter, AddressOf GetMaxRenbanData, DataVersion)
        Else
            maxRenbanData = ExecSelect(con, trans, sql.ToString, parameter, AddressOf GetMaxRenbanData, DataVersion)
        End If
        If (Not maxRenbanData Is Nothing) Then
            ' Tables(0) is read, so the result must land in the first table of the DataSet that
            ' GetMaxRenbanData supplies.
            intRenban = NullReplace.NInt(maxRenbanData.Tables(0).Rows(0).Item("MAXRenban"))
        End If
        Return intRenban
    End Function

    ''' <summary>
    ''' Factory for SelectInfoMaxRenban: a plain DataSet holding one empty table named
    ''' maxRenbanTable, enough for the single MAXRenban column.
    ''' </summary>
    Private Function GetMaxRenbanData() As DataSet
        Dim dataSet As New DataSet()
        dataSet.Tables.Add("maxRenbanTable")
        Return dataSet
    End Function
#End Region

#Region " Exec Update "

#End Region

End Class
