' Loads and saves the data behind the display/instruction list, gathered into one
' ZaiFw2HyojiShijiBaseResultData. SelectData fills it by calling other DACs one after another,
' each keyed by the user's JimushoID and Komonsaki.NaibuID. WriteData saves only the
' favourite-pattern part, as a delete followed by an insert inside one transaction on a Pap05DB
' connection it opens itself.
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>ZaiFw2HyojiShijiBaseResultDacクラス </summary>
''' <remarks>ZaiFw2HyojiShijiBaseResultDacクラス</remarks>
Public Class ZaiFw2HyojiShijiBaseResultDac
    Inherits ZaiDacBase

    ''' <summary>
    ''' 表示・指示情報の一覧のデータを取得する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキストオブジェクト</param>
    ''' <param name="isShiwakeBase">仕訳か否か</param>
    ''' <returns>表示・指示情報の一覧を示すオブジェクト</returns>
    Public Function SelectData(ByVal userContext As UserContextData, ByVal isShiwakeBase As Boolean) As ZaiFw2HyojiShijiBaseResultData

        Dim dataResult As New ZaiFw2HyojiShijiBaseResultData
        ' When isShiwakeBase is True, CmmKomonsakiInfo and ZaiBasicInfo are not assigned here, so
        ' callers in that mode must not rely on them.
        If Not isShiwakeBase Then
            ' 顧問先情報
            Dim komonsakiInfoDac As New Zai.Fw.DataAccess.CmmKomonsakiInfoDac
            dataResult.CmmKomonsakiInfo = CType(komonsakiInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), CmmKomonsakiInfoData)

            ' 基本情報
            Dim zaiBasicInfoDac As New Zai.Fw.DataAccess.ZaiBasicInfoDac()
            dataResult.ZaiBasicInfo = CType(zaiBasicInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), ZaiBasicInfoData)
        End If
        ' 区分名称情報
        Dim zaiKbnNameInfoDac As New Zai.Fw.DataAccess.ZaiKbnNameInfoDac()
        ' The KbnName and favourite-pattern data below are loaded in both modes.
        dataResult.ZaiKbnNameInfo = CType(zaiKbnNameInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), ZaiKbnNameInfoData)
        'お気に入りパターン情報
        Dim zaiNkcRenzokuSPatternDac As New Zai.Fw.DataAccess.ZaiNikkiChoRenzokuSearchPatternDac()
        dataResult.ZaiNikkiChoRenzokuSearchPattern = CType(zaiNkcRenzokuSPatternDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), ZaiNikkiChoRenzokuSearchPatternData)

        Return dataResult

    End Function

    ''' <summary>
    ''' お気に入りパターン情報を更新する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキストオブジェクト</param>
    ''' <param name="dataResult">表示・指示情報の一覧を示すデータ</param>
    Public Sub WriteData(ByVal userContext As UserContextData, ByVal dataResult As ZaiFw2HyojiShijiBaseResultData)
        Dim con As SqlConnection = Nothing
        Try
            con = Connection.Create("Pap05DB")
            con.Open()
            Dim trans As SqlTransaction

            '表示・指示情報の一覧を更新する。
            Dim NikkiChoRenzokuSPatternDac As New ZaiFw2NikkiChoRenzokuSearchPatternDac
            ' The transaction starts only after the connection is open, so a failure in Create or
            ' Open goes straight to the outer catch with nothing to roll back.
            trans = con.BeginTransaction
            Try
                ' お気に入りパターン情報
                NikkiChoRenzokuSPatternDac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, userContext.SubSystemVersion)
                NikkiChoRenzokuSPatternDac.InsertInfo(dataResult.ZaiNikkiChoRenzokuSearchPattern, con, trans, userContext.SubSystemVersion, userContext.User.UserID)

                trans.Commit()

            Catch ex As Exception
                ' Rollback undoes the delete if the insert fails, and Throw passes the original
                ' exception on to the outer handler.
                trans.Rollback()
                Throw
            Finally
                con?.Close()

                NikkiChoRenzokuSPatternDac = Nothing

            End Try
        Catch ex As Exception
            ' Every failure, including creating or opening the connection, reaches the caller as
            ' Pap05DBException, with the original as the inner exception.
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)
        Finally
            con?.Dispose()
            ' The caller's dataResult is disposed on every path, success or failure, so it must
            ' not be used after WriteData returns.
            dataResult.Dispose()
        End Try
    End Sub

End Class
