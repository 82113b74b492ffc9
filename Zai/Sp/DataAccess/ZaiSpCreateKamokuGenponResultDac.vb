' Collects the data for creating a new account system (科目体系) from a template and writes it back.
' SelectInyoMotoData follows a chain of lookups: client info for the office, then the client's
' internal ID, then that client's basic info, then the account system named by that basic info.
' SelectKamokuTaikeiGenponInfoForTuika loads all account-related tables for one client into a
' single result object. It also records the highest existing account-system internal ID and
' display number. RegistKamokuTaikeiGenponInfoForTuika depends on that recorded maximum: in one
' transaction it inserts the account system and then replaces each child table's rows under the
' maximum plus one.
Option Explicit On

Imports System
Imports System.IO
Imports System.Collections
Imports System.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess

''' <summary>科目体系原本作成の為のデータアクセスクラスです</summary>
''' <remarks>
''' 主にデータの取得系処理を行います。
''' </remarks>
Public Class ZaiSpCreateKamokuGenponResultDac
    Inherits ZaiDacBase

    ''' <summary>引用元情報を取得する</summary>
    ''' <returns>複数のDataSetのインスタンス</returns>
    Public Function SelectInyoMotoData(ByVal userContext As UserContextData, ByVal komonsakiNo As String, ByVal naibuID As Integer) As ZaiSpCreateKamokuGenponResultData

        ' Stays 0 when naibuID is 0 and no client row matches komonsakiNo; the basic-info lookup
        ' then runs with internal ID 0.
        Dim naibuIDWork As Integer = 0
        Dim ret As New ZaiSpCreateKamokuGenponResultData
        'コンソーシアムは情報の取得が複雑であるためMCC単独でのデータコピーでは未対応。
        Dim cmmSpKomonsakiInfoDac As New CmmSpKomonsakiInfoDac
        ' Loads the client info for the whole office, keyed only by JimushoID; the match on
        ' komonsakiNo is done in memory below.
        ret.CmmKomonsakiInfo = cmmSpKomonsakiInfoDac.SelectInfoSpIdx1(userContext.JimushoID, Nothing, Nothing, 0)

        If ret.CmmKomonsakiInfo.M_CmmKomonsakiInfo.Count > 0 Then
            ' A naibuID of 0 means "find it from komonsakiNo"; any other value is used unchanged.
            ' In the filter, each single quote in komonsakiNo is doubled, so O'K becomes 'O''K'
            ' inside the DataTable expression.
            If naibuID = 0 Then
                '取得件数が１件の場合で問題ないため、有効年度降順にソートする。
                Dim dr As DataRow() = CType(ret.CmmKomonsakiInfo.M_CmmKomonsakiInfo, DataTable).Select("KomonsakiID='" & Replace(komonsakiNo, "'", "''") & "'", "FromJigyoNendo Desc, ToJigyoNendo Desc")
                ' The sort is on FromJigyoNendo then ToJigyoNendo, both descending. For two
                ' matching rows with FromJigyoNendo 3 and 5, dr(0) is the 5 row, so the latest
                ' period's NaibuID is taken.
                If dr.Length > 0 Then
                    naibuIDWork = CType(dr(0), CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow).NaibuID
                End If
            Else
                naibuIDWork = naibuID
            End If


            Dim zaiBasicInfoDac As New ZaiBasicInfoDac
            ' The basic info is loaded only when the office has at least one client row.
            ret.ZaiBasicInfo = zaiBasicInfoDac.SelectInfo(userContext.JimushoID, naibuIDWork, Nothing, Nothing, 0)
        End If

        If ret.ZaiBasicInfo.M_ZaiBasicInfo.Count > 0 Then
            Dim zaiKamokuTaikeiDac As New ZaiKamokuTaikeiDac
            ' Only the first basic-info row is used; its KamokuTaikeiNaibuID chooses which account
            ' system is loaded.
            ret.ZaiKamokuTaikei = zaiKamokuTaikeiDac.SelectInfo2(userContext.JimushoID, ret.ZaiBasicInfo.M_ZaiBasicInfo(0).KamokuTaikeiNaibuID, Nothing, Nothing, 0)
        End If

        Return ret
    End Function



    ''' <summary>引用先情報を取得する</summary>
    ''' <returns>複数のDataSetのインスタンス</returns>
    Public Function SelectInyoSakiData(ByVal userContext As UserContextData, ByVal kamokuTaikeiDispNo As Integer) As ZaiSpCreateKamokuGenponResultData

        Dim ret As New ZaiSpCreateKamokuGenponResultData
        'コンソーシアムは情報の取得が複雑であるためMCC単独でのデータコピーでは未対応。

        Dim zaiKamokuTaikeiDac As New ZaiKamokuTaikeiDac
        ' The destination account system is chosen by its display number, not by its internal ID.
        ret.ZaiKamokuTaikei = zaiKamokuTaikeiDac.SelectInfoFwIdx1(userContext.JimushoID, kamokuTaikeiDispNo, Nothing, Nothing, 0)

        Return ret
    End Function


    ''' <summary>引用先科目体系数チェック用データを取得する</summary>
    ''' <returns>複数のDataSetのインスタンス</returns>
    Public Function SelectKamokuTaikeiCheckData(ByVal userContext As UserContextData) As ZaiSpCreateKamokuGenponResultData

        Dim ret As New ZaiSpCreateKamokuGenponResultData

        Dim zaiKamokuTaikeiDac As New ZaiKamokuTaikeiDac
        ' The client comes from the user context's current client (Komonsaki.NaibuID), not from a
        ' parameter.
        ret.ZaiKamokuTaikei = zaiKamokuTaikeiDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        Return ret
    End Function



    ''' <summary>科目体系原本情報の取得</summary>
    ''' <param name="userContext">利用者コンテキスト情報を指定</param>
    ''' <returns>科目体系原本関連情報の検索結果が設定されたインスタンス</returns>
    Public Function SelectKamokuTaikeiGenponInfoForTuika(ByVal userContext As UserContextData, ByVal komonsakiNaibuID As Integer) As ZaiSpCreateKamokuGenponResultData

        Dim ret As New ZaiSpCreateKamokuGenponResultData

        Dim cmmKomonsakiInfoDac As New CmmKomonsakiInfoDac
        ' Every lookup in this method is keyed by the same JimushoID and komonsakiNaibuID pair, so
        ' all tables describe one client.
        ret.CmmKomonsakiInfo = cmmKomonsakiInfoDac.SelectInfo(userContext.JimushoID, komonsakiNaibuID, Nothing, Nothing, 0)

        Dim zaiBasicInfoDac As New ZaiBasicInfoDac
        ret.ZaiBasicInfo = zaiBasicInfoDac.SelectInfo(userContext.JimushoID, komonsakiNaibuID, Nothing, Nothing, 0)

        Dim zaiKamokuTaikei As New ZaiSpKamokuTaikeiDac
        Dim dsTmp As DataSet
        ' This query is office-wide; its result supplies the maximum values that the register
        ' method uses.
        dsTmp = zaiKamokuTaikei.SelectInfoSpMaxDispNum(userContext.JimushoID, Nothing, Nothing, 0)
        ' With no rows returned, MaxKamokuTaikeiNaibuID and MaxKamokuTaikeiDispNo keep the values
        ' they had when ret was created.
        If (dsTmp.Tables(0).Rows.Count > 0) Then
            ret.MaxKamokuTaikeiNaibuID = CInt(dsTmp.Tables(0).Rows(0).Item("MAXKamokuTaikeiNaibuID"))
            ret.MaxKamokuTaikeiDispNo = CInt(dsTmp.Tables(0).Rows(0).Item("MAXKamokuTaikeiDisplayNumber"))
        End If

        Dim zaiKanjoKamokuDac As New ZaiKanjoKamokuDac
        ' Only the count of accounts flagged ShiyoKbn.Shiyo_Shiyo is kept from this query; the
        ' full account list is loaded separately below.
        Dim _ZaiKanjoKamoku As ZaiKanjoKamokuData = zaiKanjoKamokuDac.SelectInfoShiyoKbn(userContext.JimushoID, komonsakiNaibuID, ShiyoKbn.Shiyo_Shiyo, Nothing, Nothing, 0)
        ret.UseKanjoKamokuCnt = _ZaiKanjoKamoku.M_ZaiKanjoKamoku.Count


        Dim zaiKanjoKamokuDac2 As New ZaiKanjoKamokuDac
        ' This second query has no usage filter, so ZaiKanjoKamoku holds every account row for the
        ' client.
        ret.ZaiKanjoKamoku = zaiKanjoKamokuDac2.SelectInfo(userContext.JimushoID, komonsakiNaibuID, Nothing, Nothing, 0)

        Dim zaiYosoDac As New ZaiYosoDac
        ret.ZaiYoso = zaiYosoDac.SelectInfo(userContext.JimushoID, komonsakiNaibuID, Nothing, Nothing, 0)

        Dim zaiGokeiKamokuDac As New ZaiGokeiKamokuDac
        ret.ZaiGokeiKamoku = zaiGokeiKamokuDac.SelectInfo(userContext.JimushoID, komonsakiNaibuID, Nothing, Nothing, 0)

        Dim zaiChohyoOrderDac As New ZaiChohyoOrderDac
        ret.ZaiChohyoOrder = zaiChohyoOrderDac.SelectInfo(userContext.JimushoID, komonsakiNaibuID, con:=Nothing, trans:=Nothing, DataVersion:=0)

        Dim zaiChohyoInyoKamokuDac As New ZaiChohyoInyoKamokuDac
        ret.ZaiChohyoInyoKamoku = zaiChohyoInyoKamokuDac.SelectInfo(userContext.JimushoID, komonsakiNaibuID, Nothing, Nothing, 0)

        Dim zaiGokeiUchiwakeDac As New ZaiGokeiUchiwakeDac
        ret.ZaiGokeiUchiwake = zaiGokeiUchiwakeDac.SelectInfo(userContext.JimushoID, komonsakiNaibuID, Nothing, Nothing, 0)

        Dim zaiTekiyoRensoDac As New ZaiTekiyoRensoDac
        ret.ZaiTekiyoRenso = zaiTekiyoRensoDac.SelectInfo(userContext.JimushoID, komonsakiNaibuID, Nothing, Nothing, 0)

        Dim zaiKoteihiHiritusDac As New ZaiKoteihiHiritsuDac
        ret.ZaiKoteihiHiritsu = zaiKoteihiHiritusDac.SelectInfo(userContext.JimushoID, komonsakiNaibuID, Nothing, Nothing, 0)

        Return ret

    End Function


    ''' <summary>科目体系関連情報の登録：科目体系追加機能専用メソッド</summary>
    ''' <param name="userContext">利用者コンテキスト情報を指定</param>
    ''' <param name="genponInfo">科目体系関連原本情報を保持するインスタンスを指定</param>
    ''' <remarks>科目体系関連情報の登録(科目体系　＝＞　科目体系予想　＝＞　ＣＣ一覧表)を行います。</remarks>
    Public Sub RegistKamokuTaikeiGenponInfoForTuika(ByVal userContext As UserContextData, ByVal genponInfo As ZaiSpCreateKamokuGenponResultData)

        Try
            ' One connection and one transaction cover the parent insert and every child delete
            ' and insert.
            Using con As SqlConnection = Connection.Create("Pap05DB")
                con.Open()
                Dim trans As SqlTransaction = con.BeginTransaction()
                Dim childDacList As New ArrayList

                Dim zaiKamokuTaikeiDac As New ZaiKamokuTaikeiDac

                ' The order of this list is the order in which the child tables are deleted and
                ' inserted. Each entry must implement both ZaiDacGenponInterface and
                ' ZaiDacInterface, because the loop casts every entry to each of them.
                childDacList.Add(New ZaiKanjoKamokuGenponDac)
                childDacList.Add(New ZaiYosoGenponDac)
                childDacList.Add(New ZaiGokeiKamokuGenponDac)
                childDacList.Add(New ZaiChohyoOrderGenponDac)
                childDacList.Add(New ZaiChohyoInyoKamokuGenponDac)
                childDacList.Add(New ZaiGokeiUchiwakeGenponDac)
                childDacList.Add(New ZaiTekiyoRensoGenponDac)
                childDacList.Add(New ZaiKoteihiHiritsuGenponDac)

                Try
                    Dim zaiKamokuTaikeiGenponDac As ZaiDacGenponInterface
                    Dim zaiDacInf As ZaiDacInterface
                    ' The account system row is inserted before any child table.
                    zaiKamokuTaikeiDac.InsertInfo(genponInfo.ZaiKamokuTaikei, con, trans, userContext.SubSystemVersion, userContext.User.UserID) '科目体系の登録
                    ' The delete targets MaxKamokuTaikeiNaibuID + 1. For example, a recorded
                    ' maximum of 7 clears rows under internal ID 8 before that table's insert.
                    For Each zaiKamokuTaikeiGenponDac In childDacList
                        ' 該当会計規模・科目体系の科目体系・科目分野を削除する。
                        ' でも、この場合は、該当会計規模の該当科目分野を削除するが、今回の場合はあり得ない。続いて、Insert。
                        zaiKamokuTaikeiGenponDac.GenponDeleteInfo(userContext.JimushoID, genponInfo.MaxKamokuTaikeiNaibuID + 1, con, trans, userContext.SubSystemVersion)
                        zaiDacInf = CType(zaiKamokuTaikeiGenponDac, ZaiDacInterface)
                        ' TypeDataSetId identifies the table that this DAC handles, and
                        ' FindDataSet uses it to take the matching DataSet out of genponInfo.
                        zaiDacInf.InsertInfo(genponInfo.FindDataSet(zaiDacInf.TypeDataSetId), con, trans, userContext.SubSystemVersion, userContext.User.UserID)
                    Next

                    ' The commit runs only after the parent insert and all eight child inserts
                    ' have succeeded.
                    trans.Commit()
                Catch excptn As Exception
                    ' Rolls back every insert and delete done so far, then rethrows; the outer
                    ' handler wraps the error.
                    trans.Rollback()
                    Throw
                Finally
                    If Not (con Is Nothing) Then
                        con.Close()
                    End If
                    zaiKamokuTaikeiDac = Nothing
                    childDacList = Nothing
                End Try
            End Using
        Catch innerexception As Exception
            ' Every failure is rethrown as Pap05DBException with the original as the inner
            ' exception. This includes failures from creating or opening the connection.
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", innerexception)
        End Try
    End Sub
End Class
