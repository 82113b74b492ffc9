' Serves the detail input/output screen by returning a ZaiSpKaikeiDataShosaiInputResultData
' container. In this class the only member filled is the category name data for the signed-in
' office and client, read through ZaiKbnNameInfoDac.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sp.Data

''' ------------------------------------------------------------------------------------------------------------------------               
''' <summary>
''' 会別管理会計_詳細入出力結果の処理クラス
''' </summary>
''' ------------------------------------------------------------------------------------------------------------------------
<ClassVersion("1.2.0")> _
Public Class ZaiSpKaikeiDataShosaiInputResultDac
    Inherits ZaiDacBase

    ''' ------------------------------------------------------------------------------------------------------------------------               
    ''' <summary>
    ''' 会別管理会計_詳細入出力結果 データセットを返します。
    ''' </summary>
    ''' <returns>会別管理会計_詳細入出力結果 データセット</returns>
    ''' ------------------------------------------------------------------------------------------------------------------------
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiSpKaikeiDataShosaiInputResultData

        Try

            Dim resultData As New ZaiSpKaikeiDataShosaiInputResultData

            ' 区分名称取得データ
            Dim kbnNameInfoDac As New ZaiKbnNameInfoDac
            ' The lookup uses the office ID and the client's internal ID from the context whatever
            ' the user type, just as the heading screen's SelectData does.
            resultData.KbnNameInfoData = _
                kbnNameInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

            Return resultData

        Catch ex As Exception
            ' Every exception type is wrapped, so the caller sees a Pap05DBException with the
            ' original as its inner exception.
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        End Try

    End Function

End Class
