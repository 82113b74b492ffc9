' Loads the output-style master data for the caller's office and client, narrowed by the context's
' subsystem version, and returns it inside the result data set for the transfer-slip output result
' screen. No Try/Catch wraps this work, so exceptions from ZaiOutputStyleDac or from the cast
' reach the caller unwrapped.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiDacBase
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Sw.Data.ZaiSwFurikaeDenpyoOutputResultData
Imports System.Data
Imports System.Data.SqlClient

''' <summary>
''' データアクセス見本データ実装サンプル
''' </summary>
''' <remarks></remarks>
<ClassVersion("1.0.0")>
Public Class ZaiSwFurikaeDenpyoOutputResultDac
    Inherits ZaiDacBase



    ''' <summary>
    ''' 出力様式マスタ取得
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>資産振替伝票出力結果画面データセット</returns>
    ''' <remarks>出力様式マスタのデータを取得する</remarks>
    ''' <history>
    ''' </history>
    ''' 
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiSwFurikaeDenpyoOutputResultData

        Dim result As New ZaiSwFurikaeDenpyoOutputResultData
        Dim OutDac As New ZaiOutputStyleDac
        Dim ds As DataSet = OutDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)

        '値の設定
        result.ZaiOutputStyle = DirectCast(ds, ZaiOutputStyleData)

        Return result

    End Function

End Class
