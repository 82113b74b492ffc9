' Passes person-count and area-count input data between callers and
' ZaiBmNinzuMensekiInputResultDac. GetData returns whatever the DAC's SelectData yields for the
' user context, and SetData hands a result object to WriteData. Each call creates its own DAC, so
' the two methods share no state and can be called in any order.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Bm.DataAccess
Imports Jalnorex.Ixvorio.Zai.Bm.Data

' ----------------------------------------------------------------------
' 機能：人数・面積数入力ロジッククラス
' ----------------------------------------------------------------------
<ClassVersion("1.0.0")>
Public Class ZaiBmNinzuMensekiInputBusinessLogic
    Inherits BusinessLogicBase

#Region "Publicメソッド"

#Region "データ取得"

    ' ----------------------------------------------------------------------
    ' 機能：人数・面積数データの取得
    ' 引数：[userContext]ユーザーコンテキスト
    ' 戻値：人数・面積数データ
    ' ----------------------------------------------------------------------
    Public Function GetData(ByVal userContext As UserContextData) _
                                                        As ZaiBmNinzuMensekiInputResultData
        ' No checks or changes happen here; the caller gets exactly the object the DAC returns.
        Dim dac As New ZaiBmNinzuMensekiInputResultDac
        Return dac.SelectData(userContext)
    End Function

#End Region

#Region "データ書込"

    ' ----------------------------------------------------------------------
    ' 機能：人数・面積数データの書込
    ' 引数：[userContext]ユーザーコンテキスト
    '       [resultData]人数・面積数入力結果データ
    ' ----------------------------------------------------------------------
    Public Sub SetData(ByVal userContext As UserContextData, _
                       ByVal resultData As ZaiBmNinzuMensekiInputResultData)

        ' resultData goes to the DAC as received, so any validation must happen in the caller or
        ' inside WriteData.
        Dim dac As New ZaiBmNinzuMensekiInputResultDac
        dac.WriteData(userContext, resultData)
    End Sub

#End Region

#End Region

End Class
