' Reads, deletes and rewrites the rows of T_ZaiGetsujiSelecterInfo that hold month numbers for one
' JimushoID and NaibuID pair. The select and delete methods build parameterized SQL and hand it to
' the ZaiDacBase helpers. They use the caller's connection and transaction when one is given and
' the helper overload without them otherwise. Insert and update pass straight through to the base
' class. DeleteInsert replaces one user's rows with the requested months minus those flagged in
' M_ZaiShiwakeKakuteiTsuki, then updates the framework query notification record in the same
' transaction.
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data.SqlClient
Imports System.Text

Public Class ZaiGetsujiSelecterInfoDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' <summary>
    ''' Returns the name of the typed DataSet class that GetZaiGetsujiSelecterInfoSet instantiates,
    ''' so the id and the factory stay in step.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiGetsujiSelecterInfoData"
        End Get
    End Property

    ''' <summary>
    ''' Fetches every row for the pair, whatever its UserID; the rows are filled into the typed set
    ''' built by GetZaiGetsujiSelecterInfoSet.
    ''' </summary>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo

        Dim pc As ParameterCollection = New ParameterCollection()
        Dim sql As String = ""

        sql &= "SELECT * "
        sql &= "FROM T_ZaiGetsujiSelecterInfo "
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        sql &= "NaibuID = @NaibuID "

        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)

        ' With no connection the helper overload that takes none is used; with one, the query runs
        ' on it under the caller's transaction argument.
        If con Is Nothing Then
            Return ExecSelect(sql, pc, AddressOf GetZaiGetsujiSelecterInfoSet, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, pc, AddressOf GetZaiGetsujiSelecterInfoSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' Factory handed to ExecSelect by delegate so results land in the typed DataSet; CaseSensitive
    ''' makes string comparisons inside the set, such as Select filters, distinguish case.
    ''' </summary>
    Private Function GetZaiGetsujiSelecterInfoSet() As DataSet

        Dim ds As New ZaiGetsujiSelecterInfoData()
        ds.CaseSensitive = True

        Return ds

    End Function


    ''' <summary>
    ''' Insert and update add nothing of their own and defer to ZaiDacBase with the same optional
    ''' connection, transaction and UserID arguments.
    ''' </summary>
    Public Overrides Overloads Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)
    End Function

    Public Overrides Overloads Function UpdateInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' Removes the rows of every user for the pair, unlike DeleteInsert, which removes only the
    ''' current user's rows.
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo

        Dim pc As ParameterCollection = New ParameterCollection()
        Dim sql As String = ""

        sql &= "DELETE FROM T_ZaiGetsujiSelecterInfo "
        sql &= "WHERE JimushoID = @JimushoID "
        sql &= "AND NaibuID = @NaibuID"

        pc.Add("@JimushoID", JimushoID)
        pc.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            Return ExecDelete(sql, pc, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, pc, DataVersion)
        End If

    End Function


    ''' <summary>
    ''' 削除して挿入する
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="setTsukisu"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="DataVersion"></param>
    ''' <returns></returns>
    Public Function DeleteInsert(ByVal userContext As UserContextData, ByVal setTsukisu As List(Of Integer),
                                 Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer

        ' コネクションを内部生成するかのフラグ
        Dim bCreateConnection As Boolean = False

        ' Return contract: 0 on success. When this method opened its own connection, any exception
        ' is rolled back and turned into 1. When the caller supplied the connection, the exception
        ' is rethrown and the caller's transaction is left for it to handle.
        Try

            ' コネクションが渡されない場合
            If (con Is Nothing) Then

                ' コネクションの生成
                bCreateConnection = True
                ' The connection and transaction made here are owned by this method, which commits
                ' them on success and disposes them in Finally.
                con = Framework.DataAccess.Connection.Create("Pap05DB")
                ' コネクションオープン
                con.Open()
                ' トランザクションの開始
                trans = con.BeginTransaction()

            End If

            ' These three parameters serve every statement in the single batch sent below, so the
            ' delete and insert target the same office, client and user.
            Dim pc As ParameterCollection = New ParameterCollection()
            pc.Add("@JimushoID", userContext.JimushoID)
            pc.Add("@NaibuID", userContext.Komonsaki.NaibuID)
            pc.Add("@UserID", userContext.User.UserID)

            ' ユーザ区分の判定
            Dim userKbn As String = If((userContext.User.IsKomonsakiUser), "Komonsaki", "")

            ' SQL文の作成
            Dim sql As StringBuilder = New StringBuilder()

            ' 都 ・・・ setTsukisu
            ' 完 ・・・ M_ZaiShiwakeKakuteiTsuki
            If (0 <> setTsukisu.Count) Then

                ' 月数年度内年度どちらかTRUE
                sql.Append("DECLARE @SetTsuki TABLE (")
                ' @SetTsuki holds the requested months; its primary key makes the batch fail if
                ' setTsukisu contains the same number twice.
                sql.Append("Tsukisu INT ")
                sql.Append("PRIMARY KEY(Tsukisu));")

                sql.Append("INSERT INTO @SetTsuki(Tsukisu) VALUES ")
                Dim tt As List(Of String) = New List(Of String)
                For Each v As Integer In setTsukisu
                    ' The integers are written into the SQL text as a VALUES list, so {1, 2, 3}
                    ' becomes (1),(2),(3).
                    tt.Add(String.Format("({0})", v))
                Next
                sql.AppendFormat("{0};", String.Join(",", tt.ToArray()))

                sql.Append("DECLARE @KakuteiTsuki TABLE (")
                sql.Append("Tsukisu INT ")
                sql.Append("PRIMARY KEY(Tsukisu));")

                sql.Append("INSERT INTO @KakuteiTsuki ")
                ' UNPIVOT turns the matching master row into one row per flag column, carrying the
                ' column alias as text, which is why Tukisu is cast back to INT. NULL flags are
                ' dropped and only flags equal to 1 are kept. The primary key means a second
                ' master row for the same pair would make the batch fail.
                sql.Append("SELECT CAST(Tukisu AS INT) FROM(SELECT ")
                ' userKbn prefixes each column name, so a Komonsaki user reads the
                ' Komonsaki-prefixed flag columns and any other user the unprefixed ones; the
                ' aliases map flags 1 to 13 to months 1 to 13 and the three Yoku flags to 14
                ' through 16.
                sql.AppendFormat("{0}KakuteiTsukiKbn1[1],{0}KakuteiTsukiKbn2[2],{0}KakuteiTsukiKbn3[3],{0}KakuteiTsukiKbn4[4],{0}KakuteiTsukiKbn5[5],{0}KakuteiTsukiKbn6[6],{0}KakuteiTsukiKbn7[7],{0}KakuteiTsukiKbn8[8],{0}KakuteiTsukiKbn9[9],{0}KakuteiTsukiKbn10[10],{0}KakuteiTsukiKbn11[11],{0}KakuteiTsukiKbn12[12],{0}KakuteiTsukiKbn13[13],{0}KakuteiTsukiKbnYoku1[14],{0}KakuteiTsukiKbnYoku2[15],{0}KakuteiTsukiKbnYoku3[16] ", userKbn)
                sql.Append("FROM M_ZaiShiwakeKakuteiTsuki ")
                sql.Append("WHERE JimushoID=@JimushoID AND NaibuID=@NaibuID) T ")
                sql.Append("UNPIVOT(isUse FOR Tukisu IN([1],[2],[3],[4],[5],[6],[7],[8],[9],[10],[11],[12],[13],[14],[15],[16])) UP ")
                sql.Append("WHERE isUse=1;")

            End If

            ' 削除
            sql.Append("DELETE FROM T_ZaiGetsujiSelecterInfo WHERE JimushoID=@JimushoID AND NaibuID=@NaibuID AND UserID=@UserID;")

            ' 都 EXCEPT 完
            ' 完 ・・・ M_ZaiShiwakeKakuteiTsuki
            If (0 <> setTsukisu.Count) Then

                ' 挿入
                sql.Append("INSERT INTO T_ZaiGetsujiSelecterInfo(JimushoID,NaibuID,Tsukisu,UserID,LastUpdateUserID,LastUpdateTime) ")
                ' Inserts each requested month not found in @KakuteiTsuki. For example, months 1,
                ' 2, 3 requested with months 1 and 2 flagged gives a single row for month 3. With
                ' an empty setTsukisu no insert is built, so the call only clears the user's rows.
                sql.Append("SELECT @JimushoID,@NaibuID,Tsukisu,@UserID,@UserID,GetDate() FROM @SetTsuki t0 ")
                ' The whole string, table variables included, is sent as one batch through
                ' ExecScalar, whose result is not used; the table variables exist only for that
                ' batch.
                sql.Append("WHERE NOT EXISTS(SELECT * FROM @KakuteiTsuki t1 WHERE t1.Tsukisu=t0.Tsukisu);")

            End If

            ' 期首月選択情報
            ExecScalar(con, trans, sql.ToString(), pc, 0)

            ' 共通部の連携用
            Dim syoriID As String = String.Empty

            ' 照会用クエリー通知情報のためUpdateInfoを呼び出し
            Dim dacFwkQueryNotification As New Framework.DataAccess.FwkQueryNotificationInfoDac()
            ' Runs on the same connection and transaction as the batch, so when this method owns
            ' the transaction a failure here also rolls back the month rows.
            dacFwkQueryNotification.UpdateInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, syoriID, userContext.User.UserID, userContext.SubSystemID, "ShiwakeInput", "GetsujiSelecter", "", "", con, trans, userContext.SubSystemVersion)

            ' コネクションの自動生成だった場合
            If (True = bCreateConnection) Then

                ' コミット
                trans.Commit()

            End If

            ' 終了
            Return 0

        Catch ex As Exception

            ' 例外発生

            ' コネクションの自動生成だった場合
            If (True = bCreateConnection) Then

                ' trans is Nothing here only if creating or opening the connection, or starting
                ' the transaction, threw.
                If trans IsNot Nothing Then
                    trans.Rollback()
                End If

                ' 終了
                Return 1

            End If

            ' 通常はスロー
            Throw

        Finally

            ' Cleanup runs after success, the returned 1 and a rethrown exception alike, but
            ' touches only objects this method created; a caller's connection stays open.
            If bCreateConnection Then
                If trans IsNot Nothing Then
                    trans.Dispose()
                End If

                ' con is Nothing only if creating it threw.
                If con IsNot Nothing Then
                    con.Close()
                    con.Dispose()
                End If
            End If

        End Try

    End Function

End Class
