' Reads and writes the calculation-period settings in M_ZaiBasicInfo for one office and client
' pair, keyed by JimushoID and NaibuID. The select fills a ZaiBasicInfoData set that
' GetBasicInfoSet creates and hands to the base ExecSelect as a factory. The two updates never
' take the keys as arguments: they read the office, client and user from the UserContextData, so
' they only touch the signed-in client's row. When a connection is passed, the select and the
' CF-table update run inside the caller's connection and transaction. Otherwise they use the base
' overload that takes no connection.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Text
Imports System.Data.SqlClient

''' <summary>
''' CF用 財務会計基本情報データアクセスクラス.
''' (written for the build from its callers in 081; the project's own class was missing)
''' </summary>
Public Class ZaiCfBasicInfoDac
    Inherits Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiBasicInfoDac

#Region "公開メソッド"

    ''' <summary>
    ''' 計算期間設定の読込処理
    ''' </summary>
    ''' <param name="jimushoID">操作を行う事務所ID</param>
    ''' <param name="naibuID">操作を行う顧問先ID</param>
    ''' <returns>基本情報データ（計算期間設定の項目）</returns>
    Public Function SelectInfoJikkoKikanSettei(ByVal jimushoID As String, _
                                               ByVal naibuID As Integer, _
                                               Optional ByVal con As SqlConnection = Nothing, _
                                               Optional ByVal trans As SqlTransaction = Nothing, _
                                               Optional ByVal dataVersion As Integer = 0) As DataSet
        ' Only the period-setting columns and the CF account-system columns are read. Both keys
        ' are bound as parameters, so the result holds just the rows that match this office and
        ' client.
        Dim sql As New StringBuilder
        sql.Append("SELECT ")
        sql.Append("    JimushoID, ")
        sql.Append("    NaibuID, ")
        sql.Append("    KamokuTaikeiID, ")
        sql.Append("    JikkouKbn, ")
        sql.Append("    KeisanKikankbn, ")
        sql.Append("    ShihankiKbn, ")
        sql.Append("    KeisanKikanFrom, ")
        sql.Append("    KeisanKikanTo, ")
        sql.Append("    KessanTsukiShiteiKbn, ")
        sql.Append("    FromCFJigyoNendo, ")
        sql.Append("    ToCFJigyoNendo, ")
        sql.Append("    CFKamokuTaikeiID, ")
        sql.Append("    CFKamokuTaikeiSubID ")
        sql.Append("FROM M_ZaiBasicInfo ")
        sql.Append("WHERE JimushoID = @JimushoID ")
        sql.Append("  AND NaibuID = @NaibuID ")

        Dim params As New DacBase.ParameterCollection
        params.Add("@JimushoID", jimushoID)
        params.Add("@NaibuID", naibuID)

        ' A transaction passed without a connection is ignored, because only the overload without
        ' a connection is called. When con is given, trans is passed on as it is, even if it is
        ' Nothing.
        If con Is Nothing Then
            Return MyBase.ExecSelect(sql.ToString, params, AddressOf Me.GetBasicInfoSet, dataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, sql.ToString, params, AddressOf Me.GetBasicInfoSet, dataVersion)
        End If
    End Function

    ''' <summary>
    ''' 計算期間設定の更新処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="keisanKikanKbn">計算期間区分</param>
    ''' <param name="shihanKiKbn">四半期区分</param>
    ''' <param name="fromDate">計算期間From</param>
    ''' <param name="toDate">計算期間To</param>
    ''' <param name="shisankiFlg">決算月指定区分（"1"：決算月を含む、"0"：含まない）</param>
    ''' <returns>更新件数</returns>
    Public Function UpdateInfoJikkoKikanSettei(ByVal userContext As UserContextData, _
                                               ByVal keisanKikanKbn As String, _
                                               ByVal shihanKiKbn As String, _
                                               ByVal fromDate As Date, _
                                               ByVal toDate As Date, _
                                               ByVal shisankiFlg As String) As Integer
        ' Only the five period columns and LastUpdateUserID change. KamokuTaikeiID, JikkouKbn and
        ' the CF columns keep their values.
        Dim sql As New StringBuilder
        sql.Append("UPDATE M_ZaiBasicInfo ")
        sql.Append("SET KeisanKikankbn = @KeisanKikankbn, ")
        sql.Append("    ShihankiKbn = @ShihankiKbn, ")
        sql.Append("    KeisanKikanFrom = @KeisanKikanFrom, ")
        sql.Append("    KeisanKikanTo = @KeisanKikanTo, ")
        sql.Append("    KessanTsukiShiteiKbn = @KessanTsukiShiteiKbn, ")
        sql.Append("    LastUpdateUserID = @UserID ")
        sql.Append("WHERE JimushoID = @JimushoID ")
        sql.Append("  AND NaibuID = @NaibuID ")

        Dim params As New DacBase.ParameterCollection
        params.Add("@KeisanKikankbn", keisanKikanKbn)
        params.Add("@ShihankiKbn", shihanKiKbn)
        params.Add("@KeisanKikanFrom", fromDate)
        params.Add("@KeisanKikanTo", toDate)
        ' shisankiFlg feeds KessanTsukiShiteiKbn, where "1" means the settlement month is included
        ' and "0" means it is not.
        params.Add("@KessanTsukiShiteiKbn", shisankiFlg)
        params.Add("@UserID", userContext.User.UserID)
        params.Add("@JimushoID", userContext.JimushoID)
        params.Add("@NaibuID", userContext.Komonsaki.NaibuID)

        ' The subsystem version from the context goes to the base as the data version. This method
        ' has no connection argument, so it always runs through the base overload that takes none.
        Return MyBase.ExecUpdate(sql.ToString, params, userContext.SubSystemVersion)
    End Function

    ''' <summary>
    ''' CFテーブル作成後の更新処理: CFテーブルを作成した科目体系と実行済みを記録する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="con">SQL接続</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <returns>更新件数</returns>
    Public Function UpdateInfoForCreateCfTable(ByVal userContext As UserContextData, _
                                               ByVal con As SqlConnection, _
                                               ByVal trans As SqlTransaction) As Integer
        Dim sql As New StringBuilder
        sql.Append("UPDATE M_ZaiBasicInfo ")
        ' The CF columns are copied from the row's own KamokuTaikeiID and KamokuTaikeiSubID inside
        ' the statement, so no earlier read is needed. A later SelectInfoJikkoKikanSettei then
        ' returns the same IDs in CFKamokuTaikeiID, but not the sub ID, since that column is not
        ' selected.
        sql.Append("SET CFKamokuTaikeiID = KamokuTaikeiID, ")
        sql.Append("    CFKamokuTaikeiSubID = KamokuTaikeiSubID, ")
        sql.Append("    JikkouKbn = @JikkouKbn, ")
        sql.Append("    LastUpdateUserID = @UserID ")
        sql.Append("WHERE JimushoID = @JimushoID ")
        sql.Append("  AND NaibuID = @NaibuID ")

        Dim params As New DacBase.ParameterCollection
        ' JikkouKbn is written as the integer 1, which marks the CF table as created for this
        ' client.
        params.Add("@JikkouKbn", 1)
        params.Add("@UserID", userContext.User.UserID)
        params.Add("@JimushoID", userContext.JimushoID)
        params.Add("@NaibuID", userContext.Komonsaki.NaibuID)

        ' The same rule applies as in the select: with no connection, trans is not used.
        If con Is Nothing Then
            Return MyBase.ExecUpdate(sql.ToString, params, userContext.SubSystemVersion)
        Else
            Return MyBase.ExecUpdate(con, trans, sql.ToString, params, userContext.SubSystemVersion)
        End If
    End Function

#End Region

    ''' <summary>
    ''' ExecSelect calls this factory to get the set it fills. CaseSensitive = True makes string
    ''' comparisons inside the set, such as DataTable.Select and row filters, match case exactly.
    ''' </summary>
    Private Function GetBasicInfoSet() As DataSet
        Dim ds As New ZaiBasicInfoData
        ds.CaseSensitive = True
        Return ds
    End Function

End Class
