' Stores input settings data in the database by handing it to a data access object, together with
' the subsystem version and user ID taken from the caller's user context.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sw.Data


''' <summary>
'''  振替伝票パラメータ設定ファイル入出力ロジッククラス
''' </summary>
<ClassVersionAttribute("1.4.0")> _
Public Class ZaiSwFurikaeDenpyoInputSetteiBusinessLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' データをDBへ保存する
    ''' </summary>
    ''' <param name="userContext">UserContext</param>
    ''' <param name="data">公課項目情報取得データ</param>
    Public Sub SetData(ByVal userContext As UserContextData, ByVal data As ZaiInputSetteiData)
        ' A new data access object is created on every call, so no state carries over between
        ' saves.
        Dim dac As New ZaiInputSetteiDac
        ' Both middle arguments are passed as Nothing, and userContext and its User must not be
        ' Nothing, because their members are read here.
        dac.UpdateInfo(data, Nothing, Nothing, userContext.SubSystemVersion, userContext.User.UserID)
        dac = Nothing
    End Sub

End Class
