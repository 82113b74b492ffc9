' Builds the result data for the duplicate-check instruction screen. GetData reads the basic
' business settings for the current office, client and subsystem version through ZaiBasicInfoDac
' and merges them into the result's ZaiBasicInfo. No transaction or other state is involved, so
' the call can be repeated freely.
Option Explicit On
Option Infer Off
Option Strict On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess

Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports System.Data.SqlClient

Public Class ZaiSwShiwakeOverlapCheckShijiBusinessLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 重複チェック指示の為の基本情報を取得する
    ''' </summary>
    ''' <param name="userContext">現在のユーザーコンテキスト</param>
    ''' <returns>基本情報を持つ結果データ</returns>
    ''' <remarks></remarks>
    Public Function GetData(userContext As UserContextData) As ZaiSwShiwakeOverlapCheckShijiResultData
        Dim result As ZaiSwShiwakeOverlapCheckShijiResultData

        result = New ZaiSwShiwakeOverlapCheckShijiResultData

        ' Merge copies the rows returned by SelectInfo into result.ZaiBasicInfo.
        Dim zaiBasicInfoDac As New ZaiBasicInfoDac

        '業者設定情報を取得し、マスタを読み込む
        result.ZaiBasicInfo.Merge(zaiBasicInfoDac.SelectInfo( _
                         userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion))

        Return result

    End Function


End Class
