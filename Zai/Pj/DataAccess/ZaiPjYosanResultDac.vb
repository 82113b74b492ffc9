' Reads and rewrites per-department budget rows. SelectData reads rows from UF_ZaiPjGetYosanInfo,
' optionally limited to a department-code range. SelectInfoPjYosanTotal sums budget amounts per
' department into four cost columns, each chosen by a YosoKbn looked up in M_ZaiYosoShikibetsu.
' WriteData replaces one department's rows in M_ZaiProjectYosan by calling DeleteInfo and then
' InsertInfoSettei on one connection and transaction, opening its own pair when the caller passes
' none.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Pj.Data

''' <summary>
''' ZaiPjYosanResultDac
''' </summary>
<ClassVersion("1.7.1")>
Public Class ZaiPjYosanResultDac
    Inherits ZaiDacBase

#Region " 予算一覧 "

    ''' <summary>
    ''' プロジェクト別予算データ取得.2017/01/24 機能改善
    ''' </summary>
    ''' <param name="UserContext">ユーザコンテキスト</param>
    ''' <param name="GokeiKamokuKbn">合計科目区分</param>
    ''' <param name="FromBumonCode">部門コード</param>
    ''' <param name="ToBumonCode">部門コード</param>
    ''' <returns>プロジェクト別予算データ</returns>
    ''' <Histories>
    '''2014/09/09 予算設定項目を追加
    '''2016/12/06 f#1246@ESSAMの実行基本通知（予定）01は後日対応
    '''2017/01/24 機能改善
    '''</Histories>
    Public Function SelectData(UserContext As UserContextData, _
                               GokeiKamokuKbn As Boolean, _
                               FromBumonCode As String, _
                               ToBumonCode As String, _
                               Optional con As SqlClient.SqlConnection = Nothing, _
                               Optional trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0) As CZaiProjectYosanData

        'SQL文定義
        Dim sqlMain As String = "SELECT JimushoID, NaibuID,BumonNaibuID,BumonCode,BumonName,KamokuKbn,GokeiNaibuID,GokeiCode,GokeiCodeChar,HyojiName,YosoKbn,HyoKbn,LevelKbn,SeifuKbn,ShukeisakiNaibuID,YosanGaku,RowVersion,LastUpdateUserID,LastUpdateTime " &
                                "FROM dbo.UF_ZaiPjGetYosanInfo(@jimushoID,@naibuID,@GokeiKamokuKbn) " &
                                "WHERE JimushoID = @jimushoID AND NaibuID = @naibuID "

        ' The range clause is added only when both bounds are non-empty; if either is empty every
        ' department is returned, while both parameters are still added below.
        If FromBumonCode <> "" And ToBumonCode <> "" Then
            sqlMain = sqlMain & _
            " AND BumonCode BETWEEN @FromBumonCode AND @ToBumonCode "
        End If

        ' ORDER BY is appended last so that it follows the optional range clause.
        sqlMain = sqlMain & _
        " ORDER BY BumonNaibuID,GokeiCodeChar"

        'パラメータの設定
        Dim param As New DacBase.ParameterCollection()
        param.Add("@jimushoID", UserContext.JimushoID)
        param.Add("@naibuID", UserContext.Komonsaki.NaibuID)
        ' The flag is passed to the function as its third argument, while the total query further
        ' down passes a fixed 1 in that place.
        param.Add("@GokeiKamokuKbn", GokeiKamokuKbn)
        param.Add("@FromBumonCode", FromBumonCode)
        param.Add("@ToBumonCode", ToBumonCode)

        'SQL文発行
        If con Is Nothing Then
            ' Without a connection the overload with no connection is used; otherwise the caller's
            ' connection and transaction carry the read.
            Return ExecSelect(sqlMain, _
                              param, _
                              AddressOf GetCZaiProjectYosanData, _
                              dataVersion)
        Else
            Return ExecSelect(con, _
                              trans, _
                              sqlMain, _
                              param, _
                              AddressOf GetCZaiProjectYosanData, _
                              dataVersion)
        End If

    End Function

    ''' <summary>
    ''' プロジェクト別予算データの返却用データセットを作成する。
    ''' </summary>
    ''' <returns>返却用データセット</returns>
    ''' <Histories>
    ''' 2014/06/04 Ⅰ.1.全体要件 大文字・小文字を識別するように設定
    ''' </Histories>
    Private Function GetCZaiProjectYosanData() As DataSet

        ' Passed by address to ExecSelect as the factory; each call creates a fresh typed dataset.
        Dim retData As New CZaiProjectYosanData

        ' CaseSensitive makes string filters and sorts on this table distinguish upper and lower
        ' case.
        CType(retData.C_ZaiProjectYosan, DataTable).CaseSensitive = True

        Return retData

    End Function

    ''' <summary>
    ''' プロジェクト別予算集計データ取得.
    ''' </summary>
    ''' <param name="UserContext">ユーザコンテキスト</param>
    ''' <returns>プロジェクト別予算集計データ</returns>
    Public Function SelectInfoPjYosanTotal(UserContext As UserContextData, _
                                           Optional con As SqlClient.SqlConnection = Nothing, _
                                           Optional trans As SqlClient.SqlTransaction = Nothing, _
                                           Optional ByVal dataVersion As Integer = 0) As CZaiProjectYosanTotalData

        'SQL文定義
        Dim sqlMain As String
        ' The batch first stores the YosoKbn of each of the four identifiers, then pivots the
        ' amounts. An identifier with no row leaves its variable null, so its column sums to 0.
        ' For example, rows of 100 (Zairyohi) and 50 (Keihi) give Zairyohi 100, Keihi 50 and
        ' JikkoYosanGaku 150. If two identifiers share one YosoKbn, a row counts in both columns
        ' but only once in JikkoYosanGaku.
        sqlMain = "" & _
                      "DECLARE @Zairyohi varchar(14) " & _
                      "DECLARE @Romuhi varchar(14) " & _
                      "DECLARE @Gaichuhi varchar(14) " & _
                      "DECLARE @Keihi varchar(14) " & _
                                                    "SELECT @Zairyohi=YosoKbn from M_ZaiYosoShikibetsu where JimushoID=@JimushoID AND KamokuKbn='1' AND YosoShikibetsuID='Zairyohi' " & _
                                                    "SELECT @Romuhi=YosoKbn from M_ZaiYosoShikibetsu where JimushoID=@JimushoID AND KamokuKbn='1' AND YosoShikibetsuID='Romuhi' " & _
                                                    "SELECT @Gaichuhi=YosoKbn from M_ZaiYosoShikibetsu where JimushoID=@JimushoID AND KamokuKbn='1' AND YosoShikibetsuID='Gaichuhi' " & _
                                                    "SELECT @Keihi=YosoKbn from M_ZaiYosoShikibetsu where JimushoID=@JimushoID AND KamokuKbn='1' AND YosoShikibetsuID='Keihi' " & _
                      "SELECT BumonNaibuID, " & _
                                                    "SUM(case yosokbn when @Zairyohi then YosanGaku else 0 end) as Zairyohi, " & _
                                                    "SUM(case yosokbn when @Romuhi then YosanGaku else 0 end) as Romuhi, " & _
                                                    "SUM(case yosokbn when @Gaichuhi then YosanGaku else 0 end) as Gaichuhi, " & _
                                                    "SUM(case yosokbn when @Keihi then YosanGaku else 0 end) as Keihi, " & _
                                                    "SUM(case when yosokbn in(@Zairyohi,@Romuhi,@Gaichuhi,@Keihi) Then YosanGaku else 0 end) as JikkoYosanGaku " & _
                                                    "FROM [dbo].[UF_ZaiPjGetYosanInfo] (@jimushoID,@naibuID,1) " & _
                                                    "WHERE KamokuKbn=1" & _
                                                    "GROUP BY BumonNaibuID"

        'パラメータの設定
        Dim param As New DacBase.ParameterCollection()
        ' Only the office and internal IDs are needed; the lookup variables are set inside the
        ' batch.
        param.Add("@jimushoID", UserContext.JimushoID)
        param.Add("@naibuID", UserContext.Komonsaki.NaibuID)

        'SQL文発行
        If con Is Nothing Then
            Return ExecSelect(sqlMain, param, AddressOf GetCZaiProjectYosanTotalData, dataVersion)
        Else
            Return ExecSelect(con, trans, sqlMain, param, AddressOf GetCZaiProjectYosanTotalData, dataVersion)
        End If

    End Function

    ''' <summary>
    ''' プロジェクト別予算集計データの返却用データセットを作成する。
    ''' </summary>
    ''' <returns>返却用データセット</returns>
    Private Function GetCZaiProjectYosanTotalData() As DataSet
        ' Factory for ExecSelect; CaseSensitive is set on its table in the same way as the other
        ' factories.
        Dim retData As New CZaiProjectYosanTotalData

        CType(retData.C_ZaiProjectYosanTotal, DataTable).CaseSensitive = True

        Return retData
    End Function

    ''' <summary>
    ''' 予算一覧結果を書き込む
    ''' </summary>
    ''' <param name="UserContext">ユーザコンテキスト</param>
    ''' <param name="ResultData">予算一覧結果データ、</param>
    ''' <param name="BumonNaibuID">部門内部ID、</param>
    ''' <param name="con">コネクション(省略可)、</param>
    ''' <param name="trans">トランザクション(省略可)、</param>
    ''' <param name="DataVersion">データバージョン(省略可)</param>
    Public Sub WriteData(ByVal UserContext As UserContextData, _
                         ByVal ResultData As CZaiProjectYosanData, _
                         ByVal BumonNaibuID As Integer, _
                         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                         Optional ByVal DataVersion As Integer = 0)

        ' These hold either a pair opened here or the caller's pair; con Is Nothing decides
        ' ownership and is checked again for commit, rollback and dispose.
        Dim innerCon As SqlClient.SqlConnection = Nothing
        Dim innerTrans As SqlClient.SqlTransaction = Nothing

        Try
            '-----------------------
            '予算一覧結果の書き込み
            '-----------------------
            If con Is Nothing Then
                ' A connection named "Pap05DB" is opened with a transaction, so the delete and the
                ' inserts commit or fail together.
                innerCon = Connection.Create("Pap05DB")
                innerCon.Open()
                innerTrans = innerCon.BeginTransaction
            Else
                ' The caller's pair is used as is; committing, rolling back and disposing it stay
                ' with the caller.
                innerCon = con
                innerTrans = trans
            End If

            '前データ削除処理
            DeleteInfo(UserContext, BumonNaibuID, innerCon, innerTrans)

            '共通データ設定
            InsertInfoSettei(UserContext, ResultData, BumonNaibuID, innerCon, innerTrans)

            ' Commit happens only when this method owns the transaction.
            If con Is Nothing Then
                If Not innerTrans Is Nothing Then
                    innerTrans.Commit()
                End If
            End If

        Catch ex As Exception

            ' Rollback happens only for an owned transaction; with a caller's transaction, undoing
            ' the partial delete and inserts is left to the caller.
            If con Is Nothing Then
                If Not innerTrans Is Nothing Then
                    innerTrans.Rollback()
                End If
            End If

            ' Any failure, from opening through the inserts, is rethrown as Pap05DBException with
            ' the original as inner exception.
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)

        Finally

            ' Only objects created here are disposed, and the transaction is disposed before its
            ' connection.
            If con Is Nothing Then
                If Not innerTrans Is Nothing Then
                    innerTrans.Dispose()
                End If

                If Not innerCon Is Nothing Then
                    innerCon.Dispose()
                End If
            End If

        End Try

    End Sub
    ''' <summary>
    ''' 予算の削除
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="BumonNaibuID">部門内部ID</param>
    ''' <param name="con">コネクション(省略可)</param>
    ''' <param name="trans">トランザクション(省略可)</param>
    ''' <param name="DataVersion">データバージョン(省略可)</param>
    ''' <returns>削除データ件数</returns>
    ''' <Histories>
    ''' 2014/01/09 Ⅰ.1.全体要件
    ''' </Histories>
    Public Function DeleteInfo(ByVal userContext As UserContextData, _
                                ByVal BumonNaibuID As Integer, _
                                Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                Optional ByVal DataVersion As Integer = 0) As Integer
        'パラメータオブジェクト作成
        Dim param As New DacBase.ParameterCollection
        ' Deletes every row of the given department within the context's office and internal ID; a
        ' department with no rows simply deletes nothing.
        Try
            Dim sqlDelete As String = ""

            sqlDelete &= "DELETE FROM M_ZaiProjectYosan "
            sqlDelete &= "WHERE JimushoID = @JimushoID "
            sqlDelete &= "AND NaibuID = @NaibuID "
            sqlDelete &= "AND BumonNaibuID = @BumonNaibuID "

            'パラメータ設定
            param.Add("@JimushoID", userContext.JimushoID)
            param.Add("@NaibuID", userContext.Komonsaki.NaibuID)
            param.Add("@BumonNaibuID", BumonNaibuID)

            '削除処理実行
            If con Is Nothing Then
                ' The Integer from ExecDelete is returned unchanged.
                Return ExecDelete(sqlDelete, param, DataVersion)
            Else
                Return ExecDelete(con, trans, sqlDelete, param, DataVersion)
            End If

        Catch ex As Exception
            ' Failures are wrapped in Pap05DBException; when called from WriteData, this exception
            ' is caught there and wrapped a second time.
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        End Try

    End Function

    ''' <summary>
    ''' プロジェクト別予算データ書き込み.
    ''' </summary>
    ''' <param name="UserContext">ユーザコンテキスト</param>
    ''' <param name="YosanData">プロジェクト別予算データ</param>
    ''' <Histories>
    '''2018/09/26 f#2141_ESSAMの実行基本通知（予定）01は後日対応
    '''</Histories>
    Private Sub InsertInfoSettei(ByVal UserContext As UserContextData, _
                           ByVal YosanData As CZaiProjectYosanData, _
                           ByVal BumonNaibuID As Integer, _
                           Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                           Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                           Optional ByVal DataVersion As Integer = 0)

        'SQL文定義
        Dim sqlMain As New StringBuilder
        ' A single statement text is reused for every row inserted in the loop.
        sqlMain.Append("INSERT INTO M_ZaiProjectYosan ")
        sqlMain.Append("        (JimushoID, ")
        sqlMain.Append("        NaibuID, ")
        sqlMain.Append("        BumonNaibuID, ")
        sqlMain.Append("        KamokuNaibuID, ")
        sqlMain.Append("        YosanGaku, ")
        sqlMain.Append("        LastUpdateUserID, ")
        sqlMain.Append("        LastUpdateTime ) ")
        sqlMain.Append(" VALUES (@JimushoID, ")
        sqlMain.Append("        @NaibuID, ")
        sqlMain.Append("        @BumonNaibuID, ")
        sqlMain.Append("        @KamokuNaibuID, ")
        sqlMain.Append("        @YosanGaku, ")
        sqlMain.Append("        @LastUpdateUserID, ")
        sqlMain.Append("        @LastUpdateTime)")

        '入力データだけ更新・追加する
        For Each row As CZaiProjectYosanData.C_ZaiProjectYosanRow In YosanData.C_ZaiProjectYosan.Select("BumonNaibuID = " & BumonNaibuID)

            ' Only rows whose BumonNaibuID equals the argument are inserted, selected with a
            ' filter such as "BumonNaibuID = 12"; rows of other departments are ignored, and an
            ' empty selection leaves the department with no rows after WriteData's delete.
            With row

                'パラメータの設定
                Dim param As New DacBase.ParameterCollection()
                ' Office and internal IDs come from each row here, whereas DeleteInfo takes them
                ' from the user context.
                param.Add("@JimushoID", .JimushoID)
                param.Add("@NaibuID", .NaibuID)
                param.Add("@BumonNaibuID", .BumonNaibuID)
                ' The row's GokeiNaibuID is stored in the KamokuNaibuID column.
                param.Add("@KamokuNaibuID", .GokeiNaibuID)
                param.Add("@YosanGaku", .YosanGaku)
                param.Add("@LastUpdateUserID", UserContext.User.UserID)
                ' Now is evaluated once per row, so the rows of one call can carry slightly
                ' different times.
                param.Add("@LastUpdateTime", Now)

                'SQL文発行

                If con Is Nothing Then
                    ' Each row is sent as its own INSERT, using the caller's or the method's
                    ' connection in the same way as the reads.
                    ExecInsert(sqlMain.ToString, param, DataVersion)
                Else
                    ExecInsert(con, trans, sqlMain.ToString, param, DataVersion)
                End If

            End With

        Next

    End Sub

#End Region

End Class
