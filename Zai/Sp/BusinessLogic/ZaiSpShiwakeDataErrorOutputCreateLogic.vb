' Builds the result data for the journal data error report. It gathers the output style for the
' office and client, the user-name and run-date output flags, the run date and the error data
' copied from the input. It also adds the name of the logged-in user. That name comes from
' FwkUserInfoLogic, looked up by the context's own user ID, so the report shows whoever runs it.
Imports System
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' 仕訳データエラー出力作成
''' </summary>
<ClassVersionAttribute("1.2.0")> _
Public Class ZaiSpShiwakeDataErrorOutputCreateLogic
    Inherits BusinessLogicBase

#Region "仕訳データエラー出力 帳票データ作成"

    '-------------------------------------------------------------------------------
    '　機能：仕訳データエラー出力 帳票データ作成
    '　引数：userContext：ユーザコンテキスト
    '       ：shiwakeDataErrorOutputData：仕訳データエラー出力データ
    '　戻値：ZaiSpShiwakeDataErrorOutputResultData 仕訳データエラー出力結果データ
    '-------------------------------------------------------------------------------
    Public Function CreateReportData(ByVal userContext As UserContextData, _
                                     ByVal shiwakeDataErrorOutputData As Zai.Sp.Data.ZaiSpShiwakeDataErrorOutputData) As Data.ZaiSpShiwakeDataErrorOutputResultData

        Dim result As New Zai.Sp.Data.ZaiSpShiwakeDataErrorOutputResultData


        Dim outputStyleDac As New Zai.Fw.DataAccess.ZaiOutputStyleDac
        result.OutputStyleDs = CType(outputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiOutputStyleData)

        'ユーザ名出力
        result.UserNameOutputKbn = shiwakeDataErrorOutputData.UserNameOutputKbn

        '実施日付（出力有の場合)
        result.JisshiOutputKbn = shiwakeDataErrorOutputData.JisshiOutputKbn
        ' JisshiDate is copied regardless of JisshiOutputKbn; nothing here clears it when the flag
        ' is off.
        result.JisshiDate = shiwakeDataErrorOutputData.JisshiDate

        '仕訳エラーデータ
        result.ShiwakeErrorData = shiwakeDataErrorOutputData.ShiwakeErrorData

        '　ユーザ名（担当者名) の取得
        Dim userBl As New FwkUserInfoLogic
        ' The name lookup uses the user context both as the caller context and as the source of
        ' the user ID.
        result.TantoshaName = userBl.GetUserInfo(userContext, userContext.User.UserID).UserName

        Return result
    End Function
#End Region

End Class
