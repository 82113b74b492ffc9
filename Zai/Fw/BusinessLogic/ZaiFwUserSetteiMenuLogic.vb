' Reads, deletes and inserts selected-menu settings at two levels. The client level is keyed by
' the office ID and the client's internal ID from the user context and goes through
' ZaiUserSetteiMenuDac. The user level is keyed by the office ID and the logged-in user's ID and
' goes through ZaiUserSetteiMenuUserDac. The user-level methods convert rows between
' ZaiUserSetteiMenuUserData and ZaiUserSetteiMenuData, so callers handle a single data type at
' both levels. Each method creates its own DAC and passes Nothing for the DAC's three trailing
' arguments.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' ユーザ設定メニュー 処理クラス
''' </summary>
''' <remarks>
''' </remarks>
<ClassVersion("11.0.0")> _
Public Class ZaiFwUserSetteiMenuLogic
    Inherits BusinessLogicBase

#Region "Medthos"

    ''' <summary>
    '''  選択メニュー 「選択メニューデータ」を取得します
    ''' </summary>
    ''' <param name="UserContext">ユーザコンテキストデータ</param>
    ''' <returns>選択メニューデータ</returns>
    ''' <remarks></remarks>
    Public Function GetUserSetteiMenuData(ByVal UserContext As UserContextData) As ZaiUserSetteiMenuData

        ' The lookup is keyed only by office ID and client internal ID, so the user does not
        ' affect which rows come back.
        Dim Dac As ZaiUserSetteiMenuDac
        Dim Data As ZaiUserSetteiMenuData

        Dac = New ZaiUserSetteiMenuDac

        Dim JimushoID As String = UserContext.JimushoID
        Dim NaibuID As String = UserContext.Komonsaki.NaibuID

        ' The DAC's result is returned unchanged, with no check for Nothing or for an empty table.
        Data = Dac.SelectInfo(JimushoID, NaibuID, Nothing, Nothing, Nothing)

        Return Data

    End Function

    ''' <summary>
    '''  選択メニュー 「選択メニューデータ」を削除します
    ''' </summary>
    ''' <param name="UserContext">ユーザコンテキストデータ</param>
    ''' <returns>処理件数</returns>
    ''' <remarks></remarks>
    Public Function DeleteUserSetteiMenuData(ByVal UserContext As UserContextData) As Integer

        Dim Dac As ZaiUserSetteiMenuDac

        Dac = New ZaiUserSetteiMenuDac

        Dim JimushoID As String = UserContext.JimushoID
        Dim NaibuID As String = UserContext.Komonsaki.NaibuID

        ' The delete uses the same two keys as GetUserSetteiMenuData, and the return value is the
        ' count the DAC reports.
        Return Dac.DeleteInfo(JimushoID, NaibuID, Nothing, Nothing, Nothing)

    End Function

    ''' <summary>
    '''  選択メニュー 「選択メニューデータ」を登録します
    ''' </summary>
    ''' <param name="UserContext">ユーザコンテキストデータ</param>
    ''' <param name="Value">選択メニューデータ</param>
    ''' <returns>処理件数</returns>
    ''' <remarks></remarks>
    Public Function InsertUserSetteiMenuData(ByVal UserContext As UserContextData _
                              , ByVal Value As ZaiUserSetteiMenuData) As Integer

        Dim Dac As ZaiUserSetteiMenuDac

        Dac = New ZaiUserSetteiMenuDac

        ' Value goes to the DAC as is, so the stored keys come from Value's own rows and not from
        ' UserContext; the last argument is an empty string.
        Return Dac.InsertInfo(Value, Nothing, Nothing, Nothing, "")

    End Function

    ''' <summary>
    '''  選択メニュー 「選択メニューデータ」を取得します
    ''' </summary>
    ''' <param name="UserContext">ユーザコンテキストデータ</param>
    ''' <returns>選択メニューデータ</returns>
    ''' <remarks></remarks>
    Public Function GetUserSetteiMenuDataUser(ByVal UserContext As UserContextData) As ZaiUserSetteiMenuData

        ' A fresh client-level data set is filled here, so callers get the same type that
        ' GetUserSetteiMenuData returns, whichever table the rows came from.
        Dim dataMain As New ZaiUserSetteiMenuData
        Dim rowMain As ZaiUserSetteiMenuData.M_ZaiUserSetteiMenuRow

        Dim dac As New ZaiUserSetteiMenuUserDac

        ' This lookup is keyed by office ID and the logged-in user's ID, not by the client's
        ' internal ID.
        Dim data As ZaiUserSetteiMenuUserData = dac.SelectInfoUser(UserContext.JimushoID, _
                                                                   UserContext.User.UserID, _
                                                                   Nothing, Nothing, Nothing)

        Dim row As ZaiUserSetteiMenuUserData.M_ZaiUserSetteiMenuUserRow

        ' Only JimushoID, MenuNumber, SelectMenuNumber and MenuID are copied, so UserID is
        ' dropped; for example, three user rows give three client-level rows in the same order.
        For Each row In data.M_ZaiUserSetteiMenuUser.Rows

            rowMain = dataMain.M_ZaiUserSetteiMenu.NewM_ZaiUserSetteiMenuRow
            rowMain.JimushoID = row.JimushoID
            rowMain.MenuNumber = row.MenuNumber
            rowMain.SelectMenuNumber = row.SelectMenuNumber
            rowMain.MenuID = row.MenuID

            ' A new row belongs to the table only once it is added here; NewM_ZaiUserSetteiMenuRow
            ' alone does not put it in the table.
            dataMain.M_ZaiUserSetteiMenu.AddM_ZaiUserSetteiMenuRow(rowMain)

        Next

        ' If the user has no rows, this is an empty data set rather than Nothing.
        Return dataMain

    End Function

    ''' <summary>
    '''  選択メニュー 「選択メニューデータ」を削除します
    ''' </summary>
    ''' <param name="UserContext">ユーザコンテキストデータ</param>
    ''' <returns>処理件数</returns>
    ''' <remarks></remarks>
    Public Function DeleteUserSetteiMenuDataUser(ByVal UserContext As UserContextData) As Integer

        Dim dac As ZaiUserSetteiMenuUserDac

        dac = New ZaiUserSetteiMenuUserDac

        Dim JimushoID As String = UserContext.JimushoID
        Dim UserID As String = UserContext.User.UserID

        ' Only the current user's rows within the office are targeted; client-level rows are left
        ' alone.
        Return dac.DeleteInfoUser(JimushoID, UserID, Nothing, Nothing, Nothing)

    End Function

    ''' <summary>
    '''  選択メニュー 「選択メニューデータ」を登録します
    ''' </summary>
    ''' <param name="UserContext">ユーザコンテキストデータ</param>
    ''' <param name="ds">メニューデータ</param>
    ''' <returns>処理件数</returns>
    ''' <remarks></remarks>
    Public Function InsertUserSetteiMenuDataUser(ByVal UserContext As UserContextData _
                                                    , ByVal ds As ZaiUserSetteiMenuData) As Integer

        Dim Row As ZaiUserSetteiMenuUserData.M_ZaiUserSetteiMenuUserRow
        Dim Data As New ZaiUserSetteiMenuUserData

        Dim rowMain As ZaiUserSetteiMenuData.M_ZaiUserSetteiMenuRow

        ' This is the reverse of the mapping in GetUserSetteiMenuDataUser: JimushoID comes from
        ' each input row, but UserID always comes from the context, whatever the input holds.
        For Each rowMain In ds.M_ZaiUserSetteiMenu.Rows

            Row = Data.M_ZaiUserSetteiMenuUser.NewM_ZaiUserSetteiMenuUserRow

            Row.JimushoID = rowMain.JimushoID
            Row.UserID = UserContext.User.UserID
            Row.MenuNumber = rowMain.MenuNumber
            Row.SelectMenuNumber = rowMain.SelectMenuNumber
            Row.MenuID = rowMain.MenuID

            Data.M_ZaiUserSetteiMenuUser.AddM_ZaiUserSetteiMenuUserRow(Row)

        Next

        Dim dac As ZaiUserSetteiMenuUserDac

        dac = New ZaiUserSetteiMenuUserDac
        ' All converted rows go to the DAC in one call; an empty ds passes an empty table, and the
        ' return value is the DAC's count.
        Return dac.InsertInfo(Data, Nothing, Nothing, Nothing, "")

    End Function

#End Region


#Region "History"
#End Region

End Class
