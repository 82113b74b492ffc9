' Reads output style settings through ZaiOutputStyleDac for the caller's context.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

<ClassVersionAttribute("1.0.0")>
Public Class ZaiFw2OutputStyleLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' JimushoID and Komonsaki.NaibuID come from the user context. The last three SelectInfo
    ''' arguments are always Nothing, Nothing and 0.
    ''' </summary>
    Public Function GetData(ByVal uContext As UserContextData) As ZaiOutputStyleData
        'ZaiOutputStyleDac型のデータアクセスクラスのインスタンスを作成
        Dim dac As ZaiOutputStyleDac = New ZaiOutputStyleDac()

        'データアクセスメソッドを実行
        Return dac.SelectInfo(uContext.JimushoID, uContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
    End Function

End Class
