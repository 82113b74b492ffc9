' Loads and saves the data behind a department business-category input screen. SelectData gathers
' three datasets through other data access classes, using the office ID, internal ID and subsystem
' version from the user context, and packs them into one result object. WriteData writes back only
' the department info rows, on its own connection inside one transaction. Any failure in WriteData
' becomes a Pap05DBException.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Framework.Log
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 部門事業区分名称入力データへのデータアクセス処理を定義
''' </summary>
<ClassVersion("1.7.0")>
Public Class ZaiMsBumonJigyoKbnInputResultDac
    Inherits ZaiDacBase

    ''' <summary>
    ''' データを取得します
    ''' </summary>
    ''' <param name="userContext">業務利用共通情報</param>
    ''' <returns>部門事業区分名称入力データ定義</returns>
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiMsBumonJigyoKbnInputResultData
        Dim result = New ZaiMsBumonJigyoKbnInputResultData()

        Dim commonKomonsakiDac = New CmmKomonsakiInfoDac()
        Dim kbnNameInfoDac = New ZaiKbnNameInfoDac()
        Dim bumonInfoDac = New CmmFw2ZaiKomonsakiBumonInfoDac()

        ' Each cast throws InvalidCastException if the returned dataset is not of the expected
        ' typed class.
        Dim dataSet As DataSet = commonKomonsakiDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID,,, userContext.SubSystemVersion)
        result.CmmKomonsakiInfo = DirectCast(dataSet, CmmKomonsakiInfoData)

        dataSet = kbnNameInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID,,, userContext.SubSystemVersion)
        result.ZaiKbnNameInfo = DirectCast(dataSet, ZaiKbnNameInfoData)

        ' The fixed string arguments are passed through unchanged; which departments they select
        ' is decided inside that method.
        dataSet = bumonInfoDac.SelectInfoFw2BumonForZandakaOutput(userContext.JimushoID, userContext.Komonsaki.NaibuID,
                                                                  "0", "2", "", "",,, userContext.SubSystemVersion)
        result.CmmZaiKomonsakiBumonInfo = CType(dataSet, CmmZaiKomonsakiBumonInfoData)

        Return result
    End Function

    ''' <summary>
    ''' データを更新します
    ''' </summary>
    ''' <param name="userContext">業務利用共通情報</param>
    ''' <param name="dataResult">部門事業区分名称入力データ</param>
    Public Sub WriteData(ByVal userContext As UserContextData, ByVal dataResult As ZaiMsBumonJigyoKbnInputResultData)
        Dim con As System.Data.SqlClient.SqlConnection = Nothing
        Dim tran As System.Data.SqlClient.SqlTransaction = Nothing

        Try
            con = Connection.Create("Pap05DB")
            con.Open()

            'トランザクション生成
            tran = con.BeginTransaction()
            Try
                ' 更新処理
                Dim bumonInfo = New CmmFw2ZaiKomonsakiBumonInfoDac()
                ' The update shares this connection and transaction, so it commits or rolls back
                ' as one unit; the user ID is passed along with the update.
                bumonInfo.UpdateInfoFw2BumonJigyoKbn(dataResult.CmmZaiKomonsakiBumonInfo, con, tran, userContext.SubSystemVersion, userContext.User.UserID)

                ' The result object is disposed before the commit, so callers must not use
                ' dataResult after WriteData, even if the commit then fails.
                dataResult.Dispose()

                tran.Commit()
            Catch ex As Exception
                ' Roll back, then rethrow so the outer handler wraps the original exception.
                tran.Rollback()
                Throw
            Finally
                If (con IsNot Nothing) Then
                    con.Close()
                End If
            End Try
        Catch ex As Exception
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)
        Finally
            ' con is still Nothing if Connection.Create throws, hence the check before Dispose.
            If (con IsNot Nothing) Then
                con.Dispose()
            End If
        End Try
    End Sub
End Class
