'********************************************************************
'　機能：共通ロジッククラス
'********************************************************************

Option Explicit On
Option Strict On

Imports System.Collections.Generic

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Exceptions
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' Shared helpers for the Zai framework: a version check on the "Shz" subsystem, a base-date rule,
''' a master-change notification, and reading and writing month-selector data.
''' </summary>
Public Class ZaiFwCommonLogic
    Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' 消費税機能がバージョン24以降のものかを返します
    ''' </summary>
    Public Function IsShohizeiAfterVersion24(ByVal userContext As UserContextData) As Boolean
        Dim fwVersionControlLogic As New Jalnorex.Ixvorio.Framework.BusinessLogic.FwkVersionControlLogic
        ' When no history comes back, the method returns False.
        Dim zaiVersion As VersionControlDataCollection = fwVersionControlLogic.GetSubSystemVersionHistory(userContext, "Shz")
        If Not zaiVersion Is Nothing Then
            ' Only the part before the first dot is checked. A leading part of 23 gives False and
            ' 24 gives True, while a non-numeric leading part gives False without throwing.
            Dim sp() As String = Split(zaiVersion.MaxVersionData.Revision, ".")
            If IsNumeric(sp(0)) Then
                If 24 <= CInt(sp(0)) Then
                    Return True
                End If
            End If
        End If
        Return False
    End Function

    ''' <summary>
    ''' 自分以外の事務所名を取得しない
    ''' </summary>
    Public Shared Sub ClearJimushoName(ByVal userContext As UserContextData, ByVal cmmJimushoInfo As CmmJimushoInfoData)
        ' Only komonsaki users get names blanked. For any other user the passed data is returned
        ' untouched.
        If userContext.User.IsKomonsakiUser = False Then
            Return
        End If

        For Each row As CmmJimushoInfoData.M_CmmJimushoInfoRow In cmmJimushoInfo.M_CmmJimushoInfo
            ' The rows are changed in place, so the caller's own CmmJimushoInfoData loses its
            ' JimushoName values.
            row.JimushoName = String.Empty
        Next

    End Sub

    ''' <summary>
    ''' 基準日を取得する
    ''' </summary>
    Public Shared Function GetZeiritsuValidDate(ByVal userContext As UserContextData, ByVal kiKbn As ZaiFwConst.KiKbn) As Date
        If ZaiFwConst.KiKbn.Kessan = kiKbn Then
            ' Adds one day to reach the next year's first day, then adds three months and steps
            ' back one day. A year ending on the last day of March gives the last day of June.
            Return DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 3, DateAdd(DateInterval.Day, 1, userContext.Komonsaki.ToJigyoNendo)))
        Else
            ' Any KiKbn other than Kessan uses the fiscal year end date unchanged.
            Return userContext.Komonsaki.ToJigyoNendo
        End If
    End Function

    ''' <summary>
    ''' マスタ更新の通知を設定する
    ''' </summary>
    Public Function SetMasterUpdate(ByVal usercontext As UserContextData, ByVal masterType As ZaiFwConst.UpdateMaster, Optional ByVal paramater2 As String = "", Optional ByVal paramater3 As String = "", Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing) As Object
        Dim dac As New FwkQueryNotificationInfoDac
        ' Records a "MasterChange" notification whose detail is the enum member's name as text.
        ' The optional connection and transaction are passed through, so a caller can make the
        ' notice part of its own transaction.
        Return dac.UpdateInfo(usercontext.JimushoID, usercontext.Komonsaki.NaibuID, String.Empty, usercontext.User.UserID, usercontext.SubSystemID, "MasterChange", masterType.ToString, paramater2, paramater3, con, trans, usercontext.SubSystemVersion)
    End Function

    ''' <summary>
    ''' 月次選択情報を取得する
    ''' </summary>
    Public Function GetGetsujiSelecterData(ByVal usercontext As UserContextData) As ZaiGetsujiSelecterInfoData
        Dim dac As New ZaiGetsujiSelecterInfoDac
        Return DirectCast( _
            dac.SelectInfo( _
                usercontext.JimushoID, _
                usercontext.Komonsaki.NaibuID, _
                Nothing, _
                Nothing, _
                0), _
            ZaiGetsujiSelecterInfoData)
    End Function

    ''' <summary>
    ''' 月次選択情報を更新する
    ''' </summary>
    Public Function UpdateGetsujiSelecterData(ByVal userContext As UserContextData, ByVal setTsukisu As List(Of Integer)) As Integer
        Dim dac As New ZaiGetsujiSelecterInfoDac
        ' The result of DeleteInsert is returned unchanged. The list of month counts is passed as
        ' given, so an empty list reaches the DAC as empty.
        Return dac.DeleteInsert(userContext, setTsukisu, Nothing, Nothing, 0)
    End Function

End Class
