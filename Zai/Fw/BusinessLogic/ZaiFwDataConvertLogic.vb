' Brings stored data and menu settings up to later version levels by passing each request to
' ZaiFwDataConvertDac. Each public ConvertTo method starts one conversion. It forwards the office
' ID, plus the caller's connection and transaction when given. The three newest conversions
' instead call GenericConvert with a named SQL script, the client internal ID and the user ID.
' ZaimuMenuConvert and CheckZaimuMenuConvert share one private routine that compares the stored
' UpdateVersion with ascending version constants. In check mode it counts the steps still pending;
' otherwise it runs each pending step and raises the version as it goes.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' The class keeps no instance state besides the constants, and every method creates its own
''' ZaiFwDataConvertDac, so no state carries from one call to the next.
''' </summary>
Public Class ZaiFwDataConvertLogic
    Inherits BusinessLogicBase


#Region "変数定義"
    ''' <summary>2.4.1.0 最終変更日(2014/1/17)</summary>
    Private Const Ver24_1_0 As String = "0024001000"
    ''' <summary>2.4.3.0 最終変更日(2014/11/17)</summary>
    Private Const Ver24_3_0 As String = "0024003000"
    ''' <summary>2.6.0.0 最終変更日(2014/11/05)</summary>
    Private Const Ver26_0_0 As String = "0026000000"
    ''' <summary>4.0.0.0 最終変更日(2019/10/31)</summary>
    Private Const VerR04_0_0 As String = "0034000000"
    ''' <summary>5.1.0.0 最終変更日(2021/1/21)</summary>
    Private Const VerR05_1_0 As String = "0035001000"
    ''' <summary>6.0.0.0 最終変更日(2023/1/19)</summary>
    Private Const VerR06_0_0 As String = "0036000000"
    ''' <summary>6.1.0.0 最終変更日(2024/1/25)</summary>
    Private Const VerR06_1_0 As String = "0036001000"
    ''' <summary>7.1.0.0 最終変更日(2025/11/26)</summary>
    Private Const VerR07_1_0 As String = "0037001000" ' 2025.10.現在計上アルゴ最新
    ''' <summary>8.0.0.0 最終変更日(2026/2/1)</summary>
    Private Const VerR08_0_0 As String = "0038000000"
#End Region

    ''' <summary>
    ''' 17へのデータコンバート
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ConvertTo17(ByVal UserContext As UserContextData, _
    Optional ByVal con As Global.System.Data.SqlClient.SqlConnection = Nothing, _
    Optional ByVal trans As Global.System.Data.SqlClient.SqlTransaction = Nothing) As Integer
        ' Only the office ID is taken from the context; con and trans are handed to the DAC
        ' unchanged, and both are Nothing when the caller omits them.
        Dim dac As New ZaiFwDataConvertDac
        dac.ConvertTo17(UserContext.JimushoID, con, trans, 0)
    End Function


    ''' <summary>
    ''' 振替へのデータコンバート
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ConvertToFurikae(ByVal UserContext As UserContextData, _
    Optional ByVal con As Global.System.Data.SqlClient.SqlConnection = Nothing, _
    Optional ByVal trans As Global.System.Data.SqlClient.SqlTransaction = Nothing) As Integer
        ' Same forwarding as ConvertTo17: the office ID plus the caller's connection and
        ' transaction, each Nothing when omitted.
        Dim dac As New ZaiFwDataConvertDac
        dac.ConvertToFurikae(UserContext.JimushoID, con, trans, 0)
    End Function


    ''' <summary>
    ''' 20.1.0.0へのデータコンバート
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ConvertTo2010(ByVal userContext As UserContextData, _
    Optional ByVal con As Global.System.Data.SqlClient.SqlConnection = Nothing, _
    Optional ByVal trans As Global.System.Data.SqlClient.SqlTransaction = Nothing) As Integer
        ' Same pattern; only the DAC method differs.
        Dim dac As New ZaiFwDataConvertDac
        dac.ConvertTo2010(userContext.JimushoID, con, trans, 0)
    End Function

    ''' <summary>
    ''' 12.0.0.0へのデータコンバート
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ConvertToProject(ByVal userContext As UserContextData, _
    Optional ByVal con As Global.System.Data.SqlClient.SqlConnection = Nothing, _
    Optional ByVal trans As Global.System.Data.SqlClient.SqlTransaction = Nothing) As Integer
        ' Same pattern; only the DAC method differs.
        Dim dac As New ZaiFwDataConvertDac
        dac.ConvertToProject(userContext.JimushoID, con, trans, 0)
    End Function

    ''' <summary>
    ''' 22.0.0.0へのデータコンバート
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ConvertTo2012(ByVal userContext As UserContextData, _
    Optional ByVal con As Global.System.Data.SqlClient.SqlConnection = Nothing, _
    Optional ByVal trans As Global.System.Data.SqlClient.SqlTransaction = Nothing) As Integer
        Dim dac As New ZaiFwDataConvertDac
        dac.ConvertTo2012(userContext.JimushoID, con, trans, 0)
    End Function
    ''' <summary>
    ''' 22.3.0.0へのデータコンバート
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ConvertTo2012Second(ByVal userContext As UserContextData, _
    Optional ByVal con As Global.System.Data.SqlClient.SqlConnection = Nothing, _
    Optional ByVal trans As Global.System.Data.SqlClient.SqlTransaction = Nothing) As Integer
        Dim dac As New ZaiFwDataConvertDac
        dac.ConvertTo2012Second(userContext.JimushoID, con, trans, 0)
    End Function
    ''' <summary>
    ''' 26.0.0.0へのデータコンバート
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ConvertTo2013(ByVal userContext As UserContextData, _
    Optional ByVal con As Global.System.Data.SqlClient.SqlConnection = Nothing, _
    Optional ByVal trans As Global.System.Data.SqlClient.SqlTransaction = Nothing) As Integer
        Dim dac As New ZaiFwDataConvertDac
        dac.ConvertTo2013(userContext.JimushoID, con, trans, 0)
    End Function
    ''' <summary>
    ''' 27.0.0.0へのデータコンバート
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ConvertToVer27_0(ByVal userContext As UserContextData, _
    Optional ByVal con As Global.System.Data.SqlClient.SqlConnection = Nothing, _
    Optional ByVal trans As Global.System.Data.SqlClient.SqlTransaction = Nothing) As Integer
        ' Same pattern; only the DAC method differs.
        Dim dac As New ZaiFwDataConvertDac
        dac.ConvertToVer27_0(userContext.JimushoID, con, trans, 0)
    End Function
    ''' <summary>
    ''' 27.0.0.0へのデータコンバート
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ConvertToCloud(ByVal userContext As UserContextData, _
    Optional ByVal con As Global.System.Data.SqlClient.SqlConnection = Nothing, _
    Optional ByVal trans As Global.System.Data.SqlClient.SqlTransaction = Nothing) As Integer
        Dim dac As New ZaiFwDataConvertDac
        dac.ConvertToCloud(userContext.JimushoID, con, trans, 0)
    End Function
    ''' <summary>
    ''' 27.2.0.0へのデータコンバート
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ConvertToVer27_2(ByVal userContext As UserContextData, _
    Optional ByVal con As Global.System.Data.SqlClient.SqlConnection = Nothing, _
    Optional ByVal trans As Global.System.Data.SqlClient.SqlTransaction = Nothing) As Integer
        Dim dac As New ZaiFwDataConvertDac
        dac.ConvertToVer27_2(userContext.JimushoID, con, trans, 0)
    End Function
    ''' <summary>
    ''' 31.0.0.0へのデータコンバート
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ConvertToVer31_0(ByVal userContext As UserContextData, _
    Optional ByVal con As Global.System.Data.SqlClient.SqlConnection = Nothing, _
    Optional ByVal trans As Global.System.Data.SqlClient.SqlTransaction = Nothing) As Integer
        ' This is the last conversion that passes only the office ID; the conversions below go
        ' through GenericConvert instead.
        Dim dac As New ZaiFwDataConvertDac
        dac.ConvertToVer31_0(userContext.JimushoID, con, trans, 0)
    End Function

    ''' <summary>
    ''' 35.1.0.0へのデータコンバート
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ConvertToVerR05_1(ByVal userContext As UserContextData, _
        Optional ByVal con As Global.System.Data.SqlClient.SqlConnection = Nothing, _
        Optional ByVal trans As Global.System.Data.SqlClient.SqlTransaction = Nothing) As Integer
        ' Unlike the older conversions, this one calls GenericConvert with a one-element
        ' script-name array, the client internal ID and the user ID. It passes String.Empty where
        ' ZaimuMenuConvertLogic passes a version constant, and it forwards con and trans instead
        ' of Nothing.
        Dim dac As New ZaiFwDataConvertDac
        'トップメニューは内部IDが１０」ZaiFwDataConvertへ変更 2021.2.27
        dac.GenericConvert(userContext.JimushoID, _
                            userContext.Komonsaki.NaibuID, _
                            {"ZaiFwConvertToVerR05_1ByTopMenu.sql"}, _
                            String.Empty, _
                            userContext.User.UserID, _
                            con, _
                            trans, _
                            0)
    End Function

    ''' <summary>
    ''' 37.1.0.0へのデータコンバート
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ConvertToVerR07_1(ByVal userContext As UserContextData, _
        Optional ByVal con As Global.System.Data.SqlClient.SqlConnection = Nothing, _
        Optional ByVal trans As Global.System.Data.SqlClient.SqlTransaction = Nothing) As Integer
        ' Same call as ConvertToVerR05_1 with only the script name changed; a further conversion
        ' of this kind would follow the same pattern with its own script file.
        Dim dac As New ZaiFwDataConvertDac
        'トップメニューは内部IDが１０」ZaiFwDataConvertへ変更 2021.2.27
        dac.GenericConvert(userContext.JimushoID, _
                            userContext.Komonsaki.NaibuID, _
                            {"ZaiFwConvertToVerR07_1ByTopMenu.sql"}, _
                            String.Empty, _
                            userContext.User.UserID, _
                            con, _
                            trans, _
                            0)
    End Function

    ''' <summary>
    ''' 38.0.0.0へのデータコンバート
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ConvertToVerR08_0(ByVal userContext As UserContextData, _
        Optional ByVal con As Global.System.Data.SqlClient.SqlConnection = Nothing, _
        Optional ByVal trans As Global.System.Data.SqlClient.SqlTransaction = Nothing) As Integer
        ' Same call again, differing only in the script name.
        Dim dac As New ZaiFwDataConvertDac
        'トップメニューは内部IDが１０」ZaiFwDataConvertへ変更 2021.2.27
        dac.GenericConvert(userContext.JimushoID, _
                            userContext.Komonsaki.NaibuID, _
                            {"ZaiFwConvertToVerR08_0ByTopMenu.sql"}, _
                            String.Empty, _
                            userContext.User.UserID, _
                            con, _
                            trans, _
                            0)
    End Function

    ''' <summary>
    ''' メニュー変更に伴うコンバート処理
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="zaiBasicInfoData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ZaimuMenuConvert(ByVal userContext As UserContextData, ByVal zaiBasicInfoData As ZaiBasicInfoData) As ZaiBasicInfoData

        ' Runs the shared routine in convert mode. That routine returns Object, which here is the
        ' same ZaiBasicInfoData instance that was passed in, with row 0's UpdateVersion raised to
        ' the last step applied.
        Return ZaimuMenuConvertLogic(userContext, zaiBasicInfoData, False)

    End Function

    ''' <summary>
    ''' メニュー変更に伴うコンバート処理の必要有無をチェックする
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="zaiBasicInfoData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CheckZaimuMenuConvert(ByVal userContext As UserContextData, ByVal zaiBasicInfoData As ZaiBasicInfoData) As Integer

        ' Check mode returns a boxed step count, converted here to Integer; no conversion runs and
        ' the passed data is not changed. Example: a stored UpdateVersion of "0026000000" gives 6,
        ' one for each constant from VerR04_0_0 through VerR08_0_0.
        Return CType(ZaimuMenuConvertLogic(userContext, zaiBasicInfoData, True), Integer)

    End Function

    ''' <summary>
    ''' Walks the version steps in ascending order, each block comparing row 0's UpdateVersion with
    ''' one constant. In check mode a block only counts. In convert mode it runs that step and sets
    ''' UpdateVersion to the constant, so the next block compares against the raised value. Every
    ''' constant is ten zero-padded characters, so comparing them as text keeps version order. With
    ''' no declared return type, the routine returns Object: the count when isCheck is True,
    ''' otherwise zaiBasicInfoData.
    ''' </summary>
    Private Function ZaimuMenuConvertLogic(ByVal userContext As UserContextData, ByVal zaiBasicInfoData As ZaiBasicInfoData, ByVal isCheck As Boolean)
        Dim dac As New ZaiFwDataConvertDac
        ' The count is used only in check mode; convert mode ignores it.
        Dim count As Integer = 0

        ' Only row 0 of M_ZaiBasicInfo is read and updated, so the table needs at least one row.
        ' The test is strictly less-than, so a stored version equal to the constant skips the
        ' step.
        If zaiBasicInfoData.M_ZaiBasicInfo(0).UpdateVersion < Ver24_1_0 Then
            If isCheck Then
                count += 1
            Else
                ' This step and the next call dedicated DAC methods with the office and client
                ' IDs; neither is given a version string.
                dac.Convert24_1_0(userContext.JimushoID, userContext.Komonsaki.NaibuID, 0)
                zaiBasicInfoData.M_ZaiBasicInfo(0).UpdateVersion = Ver24_1_0
            End If

        End If

        ' Because the block above has already raised UpdateVersion, an old record falls through
        ' each block in turn. For example, a version below Ver24_1_0 runs all nine steps in one
        ' call.
        If zaiBasicInfoData.M_ZaiBasicInfo(0).UpdateVersion < Ver24_3_0 Then
            If isCheck Then
                count += 1
            Else
                dac.ConvertTo2012SecondMenu(userContext.JimushoID, userContext.Komonsaki.NaibuID, 0)
                zaiBasicInfoData.M_ZaiBasicInfo(0).UpdateVersion = Ver24_3_0
            End If

        End If

        If zaiBasicInfoData.M_ZaiBasicInfo(0).UpdateVersion < Ver26_0_0 Then
            If isCheck Then
                count += 1
            Else
                ' Unlike the two earlier steps, this DAC method also receives the target version.
                dac.ConvertTo2013Menu(userContext.JimushoID, userContext.Komonsaki.NaibuID, Ver26_0_0, 0)
                zaiBasicInfoData.M_ZaiBasicInfo(0).UpdateVersion = Ver26_0_0
            End If
        End If

        'R4.10への変更メニューコンバート
        If zaiBasicInfoData.M_ZaiBasicInfo(0).UpdateVersion < VerR04_0_0 Then
            If isCheck Then
                count += 1
            Else
                ' From this step on, each step calls GenericConvert with its own SQL script name
                ' and the target version. con and trans are Nothing, so unlike the public
                ' ConvertTo methods, no caller connection or transaction is passed in.
                dac.GenericConvert(userContext.JimushoID, userContext.Komonsaki.NaibuID, {"ZaiFwConvertToVerR04_0ByZaimMenu.sql"}, VerR04_0_0, userContext.User.UserID, Nothing, Nothing, 0)
                zaiBasicInfoData.M_ZaiBasicInfo(0).UpdateVersion = VerR04_0_0
            End If
        End If
        'R5.1.0 の変更メニューコンバート
        If zaiBasicInfoData.M_ZaiBasicInfo(0).UpdateVersion < VerR05_1_0 Then
            If isCheck Then
                count += 1
            Else
                dac.GenericConvert(userContext.JimushoID, userContext.Komonsaki.NaibuID, {"ZaiFwConvertToVerR05_1ByZaimMenu.sql"}, VerR05_1_0, userContext.User.UserID, Nothing, Nothing, 0)
                zaiBasicInfoData.M_ZaiBasicInfo(0).UpdateVersion = VerR05_1_0
            End If
        End If
        'R6.0.0の変更
        If zaiBasicInfoData.M_ZaiBasicInfo(0).UpdateVersion < VerR06_0_0 Then
            If isCheck Then
                count += 1
            Else
                dac.GenericConvert(userContext.JimushoID, userContext.Komonsaki.NaibuID, {"ZaiFwConvertToVerR06_0ByZaimMenu.sql"}, VerR06_0_0, userContext.User.UserID, Nothing, Nothing, 0)
                zaiBasicInfoData.M_ZaiBasicInfo(0).UpdateVersion = VerR06_0_0
            End If
        End If

        'R6.1.0の変更メニュー　追加 2023.10
        If zaiBasicInfoData.M_ZaiBasicInfo(0).UpdateVersion < VerR06_1_0 Then
            If isCheck Then
                count += 1
            Else
                dac.GenericConvert(userContext.JimushoID, userContext.Komonsaki.NaibuID, {"ZaiFwConvertToVerR06_1ByZaimMenu.sql"}, VerR06_1_0, userContext.User.UserID, Nothing, Nothing, 0)
                zaiBasicInfoData.M_ZaiBasicInfo(0).UpdateVersion = VerR06_1_0
            End If
        End If

        'R7.1.0 の変更メニューコンバート
        If zaiBasicInfoData.M_ZaiBasicInfo(0).UpdateVersion < VerR07_1_0 Then
            If isCheck Then
                count += 1
            Else
                ' The constants must stay in ascending order, and a new step belongs after the
                ' last block. A block placed out of order would be skipped once UpdateVersion had
                ' passed it.
                dac.GenericConvert(userContext.JimushoID, userContext.Komonsaki.NaibuID, {"ZaiFwConvertToVerR07_1ByZaimMenu.sql"}, VerR07_1_0, userContext.User.UserID, Nothing, Nothing, 0)
                zaiBasicInfoData.M_ZaiBasicInfo(0).UpdateVersion = VerR07_1_0
            End If
        End If

        'R8.0.0 の変更メニューコンバート
        If zaiBasicInfoData.M_ZaiBasicInfo(0).UpdateVersion < VerR08_0_0 Then
            If isCheck Then
                count += 1
            Else
                ' This is the last step: after a full convert, UpdateVersion equals VerR08_0_0,
                ' and a later check returns 0.
                dac.GenericConvert(userContext.JimushoID, userContext.Komonsaki.NaibuID, {"ZaiFwConvertToVerR08_0ByZaimMenu.sql"}, VerR08_0_0, userContext.User.UserID, Nothing, Nothing, 0)
                zaiBasicInfoData.M_ZaiBasicInfo(0).UpdateVersion = VerR08_0_0
            End If
        End If

        ' Both public wrappers share this routine, so the returned object's type depends on
        ' isCheck, and each wrapper converts it to the type it expects.
        If isCheck Then
            Return count
        Else
            Return zaiBasicInfoData
        End If

    End Function

End Class
