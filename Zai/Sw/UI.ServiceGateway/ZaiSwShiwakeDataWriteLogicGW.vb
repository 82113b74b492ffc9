' Two calls move journal data held in the temporary database into the main one through the
' inherited Invoke. WriteKariDBToHonDB reports success as a Boolean, while
' ShiwakeWriteKariDBToHonDB hands back a DataSet.
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' 仕訳データ書込ロジックへのゲートウェイクラス
''' </summary>
''' <version>14.00</version>
Public Class ZaiSwShiwakeDataWriteLogicGW
    Inherits Framework.UI.ServiceGateway.ServiceGatewayBase

    ''' <summary>
    ''' 仮DB登録済み仕訳転送処理を行う
    ''' </summary>
    ''' <param name="userContext">利用者コンテキスト</param>
    ''' <param name="processKbn">処理区分</param>
    ''' <param name="isMultiUserEnable">マルチユーザー利用可能か</param>
    ''' <param name="userID">利用者ID配列</param>
    ''' <returns>成功したか</returns>
    ''' <version>14.00</version>
    Public Function WriteKariDBToHonDB(ByVal userContext As Framework.Data.UserContextData, _
                                       ByVal processKbn As Integer, _
                                       ByVal isMultiUserEnable As Boolean, _
                                       ByVal userID() As String _
                                       ) As Boolean

        ' processKbn, the multi-user flag and the user ID array are sent in that order; CType
        ' turns a Nothing reply into False, the same as a reported failure.
        Return CType(Invoke(userContext, "WriteKariDBToHonDB", processKbn, isMultiUserEnable, userID), Boolean)

    End Function

    ''' <summary>
    ''' 本DBに既に転送されたデータを除いた仮DBにある仕訳データを本DBに登録する
    ''' </summary>
    ''' <param name="userContext">利用者コンテキスト</param>
    ''' <param name="isMultiUserEnable">マルチユーザー利用可能か</param>
    ''' <returns>成功したか</returns>
    ''' <version>14.00</version>
    Public Function ShiwakeWriteKariDBToHonDB(ByVal userContext As Framework.Data.UserContextData, _
                                             ByVal isMultiUserEnable As Boolean _
                                             ) As DataSet

        ' The result is a DataSet, not the Boolean that WriteKariDBToHonDB returns. A Nothing
        ' reply passes through DirectCast unchanged, so check for it before reading any table.
        Return DirectCast(Invoke(userContext, "ShiwakeWriteKariDBToHonDB", isMultiUserEnable), DataSet)

    End Function

End Class
