' Extends the account-system master DAC with two reads on M_ZaiKamokuTaikei: the largest internal
' ID and display number of an office, and a single row by office ID and internal ID. Each method
' can run on its own or inside a caller's work. When con is Nothing it uses the ExecSelect
' overload without a connection. Otherwise it uses the overload that takes con and trans, so a
' caller can read inside its own transaction. Result shapes come from two private factories: a
' one-table untyped DataSet for the maxima and the typed ZaiKamokuTaikeiData for rows.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library

''' ------------------------------------------------------------------------------------------------------------------------               
''' <summary>
''' ＜財務＞[科目体系マスタ]のDacクラスを提供する
''' </summary>
''' ------------------------------------------------------------------------------------------------------------------------
<ClassVersion("1.2.0")> _
Public Class ZaiSpKamokuTaikeiDac
    Inherits ZaiKamokuTaikeiDac

#Region "SELECT処理"

    ''' ------------------------------------------------------------------------------------------------------------------------               
    ''' <summary>
    ''' [科目体系マスタ]内部ID最大値の取得処理
    ''' </summary>
    ''' <param name="con">SqlConnectionオブジェクト</param>
    ''' <param name="trans">SqlTransactionBオブジェクト</param>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' ------------------------------------------------------------------------------------------------------------------------
    Public Function SelectInfoSpMaxDispNum(ByVal jimushoID As String, _
                                           Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                           Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                           Optional ByVal dataVersion As Integer = 0) As DataSet

        '# Parameterコレクション
        Dim params As New Framework.DataAccess.DacBase.ParameterCollection

        '# SQL文の組み立て
        Dim sqlText As New Text.StringBuilder

        '-- 抽出条件（SELECT項目）
        sqlText.Append("SELECT ")
        ' ISNULL inside MAX replaces only NULL column values with 0. For values NULL, 3 and 5 the
        ' result is 5. If the office has no rows at all, the aggregate still returns one row, and
        ' both maxima in it are NULL rather than 0.
        sqlText.Append("MAX(ISNULL(KamokuTaikeiNaibuID, 0)) As MAXKamokuTaikeiNaibuID ")
        sqlText.Append(",MAX(ISNULL(KamokuTaikeiDisplayNumber, 0)) As MAXKamokuTaikeiDisplayNumber ")
        '-- 抽出条件（FROM句）
        sqlText.Append("FROM dbo.M_ZaiKamokuTaikei ")
        '-- 抽出条件（WHERE句）
        sqlText.Append("WHERE ")
        ' The filter limits the maxima to one office. This method has no Try block, unlike
        ' SelectInfoKamokuTaikeiNaibuID, so database errors reach the caller without being wrapped
        ' in Pap05DBException.
        sqlText.Append("JimushoID = @JimushoID ")

        '# パラメータ設定
        params.Add("@JimushoID", jimushoID)        '[事務所ID]

        '# データセットを返します。
        If con Is Nothing Then

            '# データ取得実行
            Return Me.ExecSelect(sqlText.ToString(), params, AddressOf GetZaiMaxDispNumSet, dataVersion)

        Else

            '# データ取得実行(※トランザクション)
            Return Me.ExecSelect(con, trans, sqlText.ToString(), params, AddressOf GetZaiMaxDispNumSet, dataVersion)

        End If

    End Function

    ''' ------------------------------------------------------------------------------------------------------------------------               
    ''' <summary>
    ''' [科目体系マスタ]データ取得処理
    ''' </summary>
    ''' <param name="con">SqlConnectionオブジェクト</param>
    ''' <param name="trans">SqlTransactionBオブジェクト</param>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="kamokuNaibuID">科目内部ID</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>[科目体系マスタ]の取得データ</returns>
    ''' ------------------------------------------------------------------------------------------------------------------------
    Public Overloads Function SelectInfoKamokuTaikeiNaibuID(ByVal jimushoID As String, _
                                                            ByVal kamokuNaibuID As Integer, _
                                                            Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                                            Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                                            Optional ByVal dataVersion As Integer = 0) As ZaiKamokuTaikeiData

        ' Any exception from building or running the query is rethrown as a Pap05DBException with
        ' the original as its inner exception.
        Try
            '# Parameterコレクション
            Dim params As New Framework.DataAccess.DacBase.ParameterCollection

            '# SQL文の組み立て
            Dim sqlText As New Text.StringBuilder
            '-- 抽出条件（SELECT項目）
            sqlText.Append("SELECT ")
            sqlText.Append("JimushoID, ")
            sqlText.Append("KamokuTaikeiNaibuID, ")                                     '[内部ID]　プライマリキー
            sqlText.Append("KamokuTaikeiDisplayNumber, ")                               '[項目表示番号]
            sqlText.Append("KamokuTaikeiID, ")                                          '[科目体系ID]
            sqlText.Append("KamokuTaikeiSubID, ")                                       '[科目体系枝番ID]
            sqlText.Append("KamokuTaikeiName, ")                                        '[科目体系名称]
            sqlText.Append("ShiyoKamokusu, ")                                           '[使用科目数]
            sqlText.Append("HojinKojinKbn, ")                                           '[法人個人区分]
            sqlText.Append("GyoshuKbn, ")                                               '[業種区分]
            sqlText.Append("ShiyoKbn ")                                                 '[使用区分]
            '-- 抽出条件（FROM句）
            sqlText.Append("FROM dbo.M_ZaiKamokuTaikei ")
            '-- 抽出条件（WHERE句）
            sqlText.Append("WHERE ")
            sqlText.Append("JimushoID = @JimushoID AND ")
            ' With both the office ID and the internal ID fixed, the result is one row, or an
            ' empty table when the ID does not exist. Callers must check the row count before
            ' reading Rows(0).
            sqlText.Append("KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID ")
            ' SQL文End

            '# パラメータ設定
            params.Add("@JimushoID", jimushoID)                                        '[事務所ID]
            ' The internal ID is bound as an Integer, matching the Int32 type used for the maximum
            ' internal ID in GetZaiMaxDispNumSet.
            params.Add("@KamokuTaikeiNaibuID", kamokuNaibuID)                          '[内部ID]　プライマリキー

            '# ロジック層に返すデータ情報
            Dim data As DataSet

            '# データセットを返します。
            If con Is Nothing Then

                '# データ取得実行
                data = Me.ExecSelect(sqlText.ToString(), params, AddressOf GetZaiKamokuTaikeiDataSet, dataVersion)

            Else

                '# データ取得実行(※トランザクション)
                data = Me.ExecSelect(con, trans, sqlText.ToString(), params, AddressOf GetZaiKamokuTaikeiDataSet, dataVersion)

            End If

            '# データセットを返します。
            Return DirectCast(data, ZaiKamokuTaikeiData)

        Catch ex As Exception
            '-- DB例外が発生した場合
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)

        End Try

    End Function
#End Region

#Region "データセット取得メソッド"

    ''' ------------------------------------------------------------------------------------------------------------------------               
    ''' <summary>
    ''' [科目体系マスタ]頁ID最大値の一覧用データセットを空の状態で返す
    ''' </summary>
    ''' <returns>[科目体系マスタ]頁ID最大値の一覧用データセット</returns>
    ''' ------------------------------------------------------------------------------------------------------------------------
    Private Function GetZaiMaxDispNumSet() As DataSet

        '# DataSet生成
        Dim resultData As New DataSet
        ' The table is added first, so it is Tables(0). The lines below address it by that index.
        resultData.Tables.Add("MaxDispNum")
        ' These column names are the same as the aliases in SelectInfoSpMaxDispNum's SELECT. Both
        ' are Int32, and both hold DBNull when the office has no rows.
        resultData.Tables(0).Columns.Add("MAXKamokuTaikeiNaibuID", Type.GetType("System.Int32"))
        resultData.Tables(0).Columns.Add("MAXKamokuTaikeiDisplayNumber", Type.GetType("System.Int32"))

        Return resultData

    End Function

    ''' ------------------------------------------------------------------------------------------------------------------------               
    ''' <summary>
    ''' [科目体系マスタ]データセットを空の状態で返す
    ''' </summary>
    ''' <returns>[科目体系マスタ]データセット</returns>
    ''' ------------------------------------------------------------------------------------------------------------------------
    Private Function GetZaiKamokuTaikeiDataSet() As DataSet

        ' Only SelectInfoKamokuTaikeiNaibuID uses this factory. The result is the typed dataset
        ' that it casts with DirectCast.
        Dim resultData As New ZaiKamokuTaikeiData

        ' Setting CaseSensitive makes string comparisons inside the table, such as Select filters
        ' and sorting, distinguish upper and lower case.
        resultData.M_ZaiKamokuTaikei.CaseSensitive = True

        Return resultData

    End Function
#End Region
End Class
