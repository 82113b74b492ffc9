' Returns the initial data for the ZaiMsShiwakeListZaimu2 screen by passing the user context to
' ZaiMsShiwakeListZaimu2ResultDac.SelectData in one call, with no processing or checks of its own.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ms.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersion("1.2.0")> _
Public Class ZaiMsShiwakeListZaimu2BusinessLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 財務_仕訳台帳一覧「財務2」システムの初期データを取得する
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <returns>画面表示用データ</returns>
    Public Function GetData(ByVal userContext As UserContextData) As ZaiMsShiwakeListZaimu2ResultData

        Dim dataDac As New ZaiMsShiwakeListZaimu2ResultDac

        Return dataDac.SelectData(userContext)
    End Function

End Class
