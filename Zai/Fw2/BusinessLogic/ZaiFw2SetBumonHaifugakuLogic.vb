' Passes a department allocation request straight to ZaiFw2SetBumonHaifugakuDac and returns
' nothing.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess

<ClassVersionAttribute("1.3.0")>
Public Class ZaiFw2SetBumonHaifugakuLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' kiKbn, tsuki and kessanUmuKbn are passed through unchanged. The three trailing arguments are
    ''' always Nothing, Nothing and 0.
    ''' </summary>
    Public Sub SetBumonHaifugaku(ByVal userContext As UserContextData, ByVal kiKbn As Integer, ByVal tsuki As Integer, ByVal kessanUmuKbn As String)
        Dim zaiFw2SetBumonHaifugakuDacObj As ZaiFw2SetBumonHaifugakuDac
        zaiFw2SetBumonHaifugakuDacObj = New ZaiFw2SetBumonHaifugakuDac()

        'データアクセスメソッド
        zaiFw2SetBumonHaifugakuDacObj.SetBumonHaifugaku(userContext, kiKbn, tsuki, kessanUmuKbn, Nothing, Nothing, 0)
    End Sub
End Class
