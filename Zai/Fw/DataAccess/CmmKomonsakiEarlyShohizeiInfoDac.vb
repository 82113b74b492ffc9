' Reads, inserts, updates and deletes M_CmmKomonsakiEarlyShohizeiInfo rows for a JimushoID/NaibuID
' pair, and can create or fill in that pair's row from other tables in one batch. Select and
' delete hold no SQL text here; ZaiDacBase's GetSelectSQL and GetDeleteSQL produce it from a new
' CmmKomonsakiEarlyShohizeiInfoData plus the ParameterCollection, which then also carries the
' values. Inserts go to the base bulk-copy path and updates to the base update.
' CheckKomonsakiEarlyShohizeiRecord sends a single IF/ELSE batch through ExecScalar and returns
' the row count that the batch selects.
Imports Jalnorex.Ixvorio.Framework.Library
Imports System.Data.SqlClient
Imports System.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data.CmmKomonsakiEarlyShohizeiInfoData
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class CmmKomonsakiEarlyShohizeiInfoDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region "データセット識別文字"
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' Returns the class name of the typed dataset that both SQL generation and
            ' GetEarlyShohizeiInfoData use.
            Return "CmmKomonsakiEarlyShohizeiInfoData"
        End Get
    End Property
#End Region

#Region "情報取得"
    ''' <summary>
    ''' データの取得を行う
    ''' </summary>
    ''' <param name="JimushoID">(PK)法人に対し一意な番号を保存します（半角4文字）</param>
    ''' <param name="NaibuID">(PK)法人内で"０"から"９"の利用企業IDで利用企業を識別します。利用企業数に応じIDを設定してください（半角1文字）</param>
    ''' <param name="con">コネクション 初期値はNothing</param>
    ''' <param name="trans">トランザクション 初期値はNothing</param>
    ''' <param name="DataVersion">バージョンNO 初期値は0</param>
    ''' <returns>
    ''' データセット 
    ''' </returns>
    ''' <remarks>
    ''' SQLに基づき、データを取得し、データセットを返す。<br>
    ''' </remarks>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer,
    Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo

        'パラメータークラスの生成
        Dim Params As New ParameterCollection
        'パラメータークラスへの設定 （項目，型，値）
        Params.Add("@JimushoID", JimushoID)
        ' GetSelectSQL and ExecSelect both receive this one collection, so adding or removing a
        ' key here changes what is passed to both.
        Params.Add("@NaibuID", NaibuID)
        ' With no connection, the connection-less ExecSelect overload runs; otherwise con and
        ' trans go through as given. DataVersion is forwarded in both branches.
        If con Is Nothing Then
            ' A new, empty CmmKomonsakiEarlyShohizeiInfoData is built only to be handed to
            ' GetSelectSQL; the dataset returned to the caller comes separately from the
            ' GetEarlyShohizeiInfoData delegate.
            Return Me.ExecSelect(MyBase.GetSelectSQL(New CmmKomonsakiEarlyShohizeiInfoData, Params, ""), Params, AddressOf Me.GetEarlyShohizeiInfoData, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, MyBase.GetSelectSQL(New CmmKomonsakiEarlyShohizeiInfoData, Params, ""), Params, AddressOf Me.GetEarlyShohizeiInfoData, DataVersion)
        End If

    End Function

    ''' <summary>
    '''     空のデータセットの生成を行う。
    ''' </summary>
    ''' <returns>
    '''     なし
    ''' </returns>
    ''' <remarks>
    '''     なし
    ''' </remarks>
    Private Function GetEarlyShohizeiInfoData() As DataSet
        Dim ds As New CmmKomonsakiEarlyShohizeiInfoData
        ' CaseSensitive = True makes DataTable.Select, Find and unique constraints in the returned
        ' dataset compare strings case-sensitively.
        ds.CaseSensitive = True
        Return ds
    End Function
#End Region


#Region "クラス固有 処理"
    ''' <summary>
    ''' データの挿入を行う
    ''' </summary>
    ''' <param name="ds">挿入を行うデータセット</param>
    ''' <param name="con">コネクション 初期値はNothing</param>
    ''' <param name="trans">トランザクション 初期値はNothing</param>
    ''' <param name="DataVersion">バージョンNO 初期値は0</param>
    ''' <returns>
    ''' 影響を受けた行数 
    ''' </returns>
    ''' <remarks>
    ''' 主キーがかぶっている場合例外(ERR_DUPLICATES)をスロー。<br>
    ''' </remarks>
    Public Overloads Overrides Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' Unlike UpdateInfo below, inserts go through the base InsertInfoBulkCopy, with every
        ' argument forwarded unchanged.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' データの更新を行う
    ''' </summary>
    ''' <param name="ds">更新を行うデータセット</param>
    ''' <param name="DataVersion">バージョンNO 初期値は0</param>
    ''' <param name="con">コネクション 初期値はNothing</param>
    ''' <param name="trans">トランザクション 初期値はNothing</param>
    ''' <returns>
    ''' 影響を受けた行数 
    ''' </returns>
    ''' <remarks>
    ''' 更新対象データが存在しない場合(ERR_NO_DATA)、バージョンNO不一致(ERR_VERSION)の場合に例外をスロー。<br>
    ''' </remarks>
    Public Overloads Overrides Function UpdateInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' The update is the base UpdateInfo with the arguments untouched; only inserts use a
        ' different base route in this class.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' データの削除を行う
    ''' </summary>
    ''' <param name="JimushoID">(PK)法人に対し一意な番号を保存します（半角4文字）</param>
    ''' <param name="NaibuID">(PK)法人内で"０"から"９"の利用企業IDで利用企業を識別します。利用企業数に応じIDを設定してください（半角1文字）</param>
    ''' <param name="con">コネクション 初期値はNothing</param>
    ''' <param name="trans">トランザクション 初期値はNothing</param>
    ''' <param name="DataVersion">バージョンNO 初期値は0</param>
    ''' <returns>
    ''' 影響を受けた行数
    ''' </returns>
    ''' <remarks>
    ''' 該当データが存在しない場合(ERR_NO_DATA)、バージョンNO不一致(ERR_VERSION)の場合に例外をスロー。<br>
    ''' </remarks>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo
        'パラメーターコレクションオブジェクト生成
        Dim Params As New ParameterCollection
        'パラメータの設定
        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)
        If con Is Nothing Then
            ' GetDeleteSQL gets a fresh dataset and the same Params; ExecDelete then runs the
            ' statement it produces with those values, through con and trans when a connection was
            ' given.
            Return Me.ExecDelete(MyBase.GetDeleteSQL(New CmmKomonsakiEarlyShohizeiInfoData, Params), Params, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, MyBase.GetDeleteSQL(New CmmKomonsakiEarlyShohizeiInfoData, Params), Params, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 顧問先ID、連番に対応する消費税情報テーブルIDの存在チェック
    ''' </summary>
    ''' <param name="jimushoID">処理対象法人（事業所）ID </param>
    ''' <param name="naibuID">処理対象顧問先ID</param>
    ''' <returns>存在していればその値、なければ０が帰る</returns>
    ''' <changed>
    ''' 消費税情報が存在しない場合に、インボイス指定の消費税情報が取得できない。
    ''' ・消費税情報が存在しない場合は、新規作成するように修正。
    ''' </changed>
    Public Function CheckKomonsakiEarlyShohizeiRecord(ByVal jimushoID As String, ByVal naibuID As Integer,
                                                  ByVal userID As String,
                                                  Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing,
                                                  Optional ByVal DataVersion As Integer = 0) As Integer

        Dim sql As New StringBuilder
        ' The batch first checks whether any row exists for the pair; the INSERT below runs only
        ' when none does, and the UPDATE after ELSE only when one does.
        sql.Append("IF NOT EXISTS(SELECT * FROM M_CmmKomonsakiEarlyShohizeiInfo WHERE JimushoID=@JimushoID AND NaibuID=@NaibuID) ")

        sql.Append("INSERT INTO M_CmmKomonsakiEarlyShohizeiInfo(")
        sql.Append("	JimushoID,NaibuID,ApplyDate,")
        sql.Append("	KazeiKbn,ShohizeiShoriHoho,ShirekojoAnbunKbn,ShohizeigakuHasuShori,JigyobunruiKbn,")
        sql.Append("	JigyoKbn1,JigyoName1,JigyoKbn2,JigyoName2,JigyoKbn3,JigyoName3,")
        sql.Append("	JigyoKbn4,JigyoName4,JigyoKbn5,JigyoName5,JigyoKbn6,JigyoName6,")
        sql.Append("	JunzuruWariai,")
        sql.Append("	MenzeiShohizeiCalcKbn,JigyobunruiHohoKbn,DirectDebitKbn,ShohizeiCalcMethodKbn,")
        sql.Append("	ShiwakeKazeiCheckLevelKbn,NenIkkatsuKeisanHoho,NenIkkatsuKeisanType,UseBeforeTermNewTax,")
        sql.Append("	LastUpdateUserID,LastUpdateTime) ")
        ' The new row's ApplyDate is the invoice record's RegistrationDate. Tax settings come from
        ' M_CmmKomonsakiInfo (t2) and calculation options from M_ZaiBasicInfo (t3).
        ' LastUpdateUserID and LastUpdateTime are @UserID and the server's GETDATE().
        sql.Append("SELECT	t2.JimushoID, t2.NaibuID, t0.RegistrationDate, ")
        sql.Append("	t2.KazeiKbn, t2.ShohizeiShoriHoho, t2.ShirekojoAnbunKbn, t2.ShohizeigakuHasuShori, t2.JigyobunruiKbn,")
        sql.Append("	t2.JigyoKbn1, t2.JigyoName1, t2.JigyoKbn2, t2.JigyoName2, t2.JigyoKbn3,")
        sql.Append("	t2.JigyoName3, t2.JigyoKbn4, t2.JigyoName4, t2.JigyoKbn5, t2.JigyoName5, t2.JigyoKbn6, t2.JigyoName6,")
        sql.Append("	t2.JunzuruWariai,")
        sql.Append("	t3.MenzeiShohizeiCalcKbn, t3.JigyobunruiHohoKbn, t3.DirectDebitKbn, t3.ShohizeiCalcMethodKbn,")
        sql.Append("	t3.ShiwakeKazeiCheckLevelKbn, t3.NenIkkatsuKeisanHoho, t3.NenIkkatsuKeisanType, t3.UseBeforeTermNewTax,")
        sql.Append("	@UserID, GETDATE() ")
        sql.Append("FROM	M_CmmKomonsakiInvoiceInfo AS t0 ")
        ' t1 is limited to the 'Zai' subsystem row; its FromJigyoNendo/ToJigyoNendo range is
        ' tested in the WHERE clause below.
        sql.Append("LEFT OUTER JOIN M_CmmKomonsakiShoriKbn AS t1 ON ")
        sql.Append("	t1.JimushoID=t0.JimushoID AND t1.NaibuID=t0.NaibuID AND t1.SubSystemID='Zai' ")
        ' t2 and t3 are outer joins, so when either table has no row for the pair the INSERT still
        ' runs and writes NULL into the columns taken from it.
        sql.Append("LEFT OUTER JOIN M_CmmKomonsakiInfo AS t2 ON ")
        sql.Append("	t2.JimushoID = t0.JimushoID AND t2.NaibuID = t0.NaibuID ")
        sql.Append("LEFT OUTER JOIN M_ZaiBasicInfo AS t3 ON ")
        sql.Append("	t3.JimushoID = t0.JimushoID AND t3.NaibuID = t0.NaibuID ")
        sql.Append("WHERE	t0.JimushoID=@JimushoID AND t0.NaibuID=@NaibuID AND ")
        ' Because this BETWEEN reads t1's columns, a missing 'Zai' row in M_CmmKomonsakiShoriKbn,
        ' or a RegistrationDate outside its range, leaves the SELECT empty, and nothing is
        ' inserted.
        sql.Append("		t0.RegistrationDate BETWEEN t1.FromJigyoNendo and t1.ToJigyoNendo ")
        sql.Append("ELSE ")
        ' The UPDATE copies the eight calculation options from M_ZaiBasicInfo into the existing
        ' row; it leaves LastUpdateUserID and LastUpdateTime unchanged and does not use @UserID.
        sql.Append("UPDATE t0 SET ")
        sql.Append("    t0.MenzeiShohizeiCalcKbn=t1.MenzeiShohizeiCalcKbn,")
        sql.Append("    t0.JigyobunruiHohoKbn=t1.JigyobunruiHohoKbn,")
        sql.Append("    t0.DirectDebitKbn=t1.DirectDebitKbn,")
        sql.Append("    t0.ShohizeiCalcMethodKbn=t1.ShohizeiCalcMethodKbn,")
        sql.Append("    t0.ShiwakeKazeiCheckLevelKbn=t1.ShiwakeKazeiCheckLevelKbn,")
        sql.Append("    t0.NenIkkatsuKeisanHoho=t1.NenIkkatsuKeisanHoho,")
        sql.Append("    t0.NenIkkatsuKeisanType=t1.NenIkkatsuKeisanType,")
        sql.Append("    t0.UseBeforeTermNewTax=t1.UseBeforeTermNewTax ")
        sql.Append("FROM    M_CmmKomonsakiEarlyShohizeiInfo AS t0 ")
        sql.Append("LEFT OUTER JOIN M_ZaiBasicInfo AS t1 ON ")
        sql.Append("    t1.JimushoID=t0.JimushoID AND t1.NaibuID=t0.NaibuID ")
        sql.Append("WHERE   t0.JimushoID=@JimushoID AND t0.NaibuID=@NaibuID AND ")
        ' Only a row whose MenzeiShohizeiCalcKbn and ShohizeiCalcMethodKbn are both NULL is
        ' touched, so a row with either one set keeps its values. If M_ZaiBasicInfo has no row,
        ' the outer join makes the copied values NULL.
        sql.Append("        t0.MenzeiShohizeiCalcKbn IS NULL AND t0.ShohizeiCalcMethodKbn IS NULL;")

        ' @@ROWCOUNT here reports the rows changed by whichever INSERT or UPDATE ran, so 0 means
        ' nothing was created or filled in; this final SELECT is the value that comes back through
        ' ExecScalar.
        sql.Append("SELECT @@ROWCOUNT;")

        'パラメータークラスの生成
        Dim Params As New ParameterCollection
        Params.Add("@JimushoID", jimushoID)
        Params.Add("@NaibuID", naibuID)
        ' @UserID is referenced only by the INSERT branch.
        Params.Add("@UserID", userID)

        If con Is Nothing Then
            ' The scalar passes through NullReplace.NInt before being returned; con decides
            ' between the two ExecScalar overloads as in the other methods.
            Return NullReplace.NInt(MyBase.ExecScalar(sql.ToString, Params, DataVersion))
        Else
            Return NullReplace.NInt(MyBase.ExecScalar(con, trans, sql.ToString, Params, DataVersion))
        End If

    End Function
#End Region


End Class
