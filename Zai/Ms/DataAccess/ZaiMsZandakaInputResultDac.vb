' Writes the balance data held in a ZaiMsZandakaInputResultData to the account-balance and
' sub-account-balance tables, using a connection and transaction owned by the caller. WriteData
' and WriteYokukiData each delete the existing balance rows for one period and then insert the
' rows carried by the object. Neither method commits, so the caller decides whether the changes
' are kept. WriteData takes the period from dataResult.KiKbn, also updates basic info, and
' disposes dataResult at the end. WriteYokukiData always uses the Yokuki constant. SelectData
' returns an empty result object without querying.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data

<ClassVersion("1.2.0")> _
Public Class ZaiMsZandakaInputResultDac
    Inherits Zai.Fw.DataAccess.ZaiDacBase

    ' 20200616 Start 378111-000003 ver48.0 No.14063 収支過年度残高移行（当期4月~5月分）対応
    Private Const Yokuki As Integer = 0
    ' 20200616 End

    ''' <summary>
    ''' 全ての収支過年度残高取得
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <returns>残高情報を格納したDataSet</returns>
    ''' <remarks></remarks>
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiMsZandakaInputResultData
        ' A new, unfilled ZaiMsZandakaInputResultData is returned; no table is read here.
        Dim mainData As New ZaiMsZandakaInputResultData

        Return mainData

    End Function

    ''' <summary>
    ''' 指定した 校門３級内部ID に該当する残高情報を登録する
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="dataResult">画面データ</param>
    ''' <param name="con">トランザクション制御を行う場合は指定する</param>
    ''' <param name="trans">トランザクション制御を行う場合は指定する</param>
    ''' <remarks>画面データを各テーブルに書き込む</remarks>
    Public Sub WriteData(ByVal userContext As UserContextData, ByVal dataResult As ZaiMsZandakaInputResultData, ByVal con As SqlClient.SqlConnection, ByVal trans As SqlClient.SqlTransaction, ByVal dataVersion As Integer)
        '財務連携基本
        Dim zaiBasicInfoDac As New Zai.Fw.DataAccess.ZaiBasicInfoDac
        ' Basic info is updated only when it holds at least one row; with zero rows the table is
        ' left untouched.
        If 0 < dataResult.ZaiBasicInfo.M_ZaiBasicInfo.Count Then
            zaiBasicInfoDac.UpdateInfo(dataResult.ZaiBasicInfo, con, trans, dataVersion, userContext.User.UserID)
        End If

        '勘定科目残高
        Dim zaiFw2KamokuZandakaDac As New Zai.Fw2.DataAccess.ZaiFw2KamokuZandakaDac
        ' The delete for dataResult.KiKbn runs first and unconditionally. A Nothing or empty
        ' ZaiKamokuZandaka therefore leaves that period with no account balances.
        zaiFw2KamokuZandakaDac.DeleteInfoFw2Kikbn(userContext, dataResult.KiKbn, con, trans, dataVersion)
        If dataResult.ZaiKamokuZandaka IsNot Nothing AndAlso _
            0 < dataResult.ZaiKamokuZandaka.M_ZaiKamokuZandaka.Count Then
            Dim zaiKamokuZandakaDac As New Zai.Fw.DataAccess.ZaiKamokuZandakaDac
            zaiKamokuZandakaDac.InsertInfo(dataResult.ZaiKamokuZandaka, con, trans, dataVersion, userContext.User.UserID)
        End If

        '補助科目残高
        Dim zaiFw2HojoZandakaDac As New Zai.Fw2.DataAccess.ZaiFw2HojoZandakaDac
        ' Same rule for sub-account balances: the period is always cleared, and rows are inserted
        ' only when the set is non-Nothing and non-empty.
        zaiFw2HojoZandakaDac.DeleteInfoFw2Kikbn(userContext, dataResult.KiKbn, con, trans, dataVersion)
        If dataResult.ZaiHojoZandaka IsNot Nothing AndAlso _
            0 < dataResult.ZaiHojoZandaka.M_ZaiHojoZandaka.Count Then
            Dim zaiHojoZandakaDac As New Zai.Fw.DataAccess.ZaiHojoZandakaDac
            zaiHojoZandakaDac.InsertInfo(dataResult.ZaiHojoZandaka, con, trans, dataVersion, userContext.User.UserID)
        End If

        ' Disposes the caller's object, so the caller must not use it after this returns. An
        ' exception in any write above skips this line.
        Call dataResult.Dispose()
    End Sub

    ''' <summary>
    ''' 指定した 校門３級内部ID に該当する残高情報を登録する
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="dataResult">画面データ</param>
    ''' <param name="con">トランザクション制御を行う場合は指定する</param>
    ''' <param name="trans">トランザクション制御を行う場合は指定する</param>
    ''' <remarks>画面データを各テーブルに書き込む</remarks>
    ''' <history>
    ''' 20200616 ver48.0 378111-000003 No.14063 収支過年度残高移行（当期4月~5月分）対応
    ''' </history>
    Public Sub WriteYokukiData(ByVal userContext As UserContextData, ByVal dataResult As ZaiMsZandakaInputResultData, ByVal con As SqlClient.SqlConnection, ByVal trans As SqlClient.SqlTransaction, ByVal dataVersion As Integer)

        '勘定科目残高
        Dim zaiFw2KamokuZandakaDac As New Zai.Fw2.DataAccess.ZaiFw2KamokuZandakaDac
        ' Deletes use the Yokuki constant instead of dataResult.KiKbn, so the period cleared here
        ' does not depend on the object's KiKbn.
        zaiFw2KamokuZandakaDac.DeleteInfoFw2Kikbn(userContext, Yokuki, con, trans, dataVersion)
        ' There is no row count check here, unlike WriteData. Any non-Nothing set goes to
        ' InsertInfo, even an empty one. Basic info is not written, and dataResult is not
        ' disposed.
        If dataResult.ZaiKamokuZandaka IsNot Nothing Then
            Dim zaiKamokuZandakaDac As New Zai.Fw.DataAccess.ZaiKamokuZandakaDac
            zaiKamokuZandakaDac.InsertInfo(dataResult.ZaiKamokuZandaka, con, trans, dataVersion, userContext.User.UserID)
        End If

        '補助科目残高
        Dim zaiFw2HojoZandakaDac As New Zai.Fw2.DataAccess.ZaiFw2HojoZandakaDac
        ' Sub-account balances for the Yokuki period are cleared the same way before any insert.
        zaiFw2HojoZandakaDac.DeleteInfoFw2Kikbn(userContext, Yokuki, con, trans, dataVersion)
        If dataResult.ZaiHojoZandaka IsNot Nothing Then
            Dim zaiHojoZandakaDac As New Zai.Fw.DataAccess.ZaiHojoZandakaDac
            zaiHojoZandakaDac.InsertInfo(dataResult.ZaiHojoZandaka, con, trans, dataVersion, userContext.User.UserID)
        End If

    End Sub


End Class
