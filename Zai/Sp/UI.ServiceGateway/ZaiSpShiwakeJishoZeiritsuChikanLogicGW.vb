' Pairs a read and a write of ZaiFw2ShiwakeJishoZeiritsuChikanData through the inherited Invoke.
' The read sends fromZeiritsuKbn, fromZeiritsu, toZeireitsu, toIsReducedTax, shohizeigakuHasuShori
' and isKingakuChange. The object it returns is the type that SetShiwakeJishoZeiritsuChikan
' accepts, together with beforeZeiritsuKbn and afterZeiritsuKbn.
Imports Jalnorex.Ixvorio.Framework.Data
Public Class ZaiSpShiwakeJishoZeiritsuChikanLogicGW
    Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

    Public Function GetShiwakeJishoZeiritsuChikanData(ByVal userContext As UserContextData, ByVal fromZeiritsuKbn As String, ByVal fromZeiritsu As Decimal, ByVal toZeireitsu As Decimal, ByVal toIsReducedTax As Boolean, ByVal shohizeigakuHasuShori As String, ByVal isKingakuChange As Boolean) As Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2ShiwakeJishoZeiritsuChikanData
        ' Zai.Fw2 resolves within Jalnorex.Ixvorio, so this cast targets the same type as the
        ' declared return.
        Return CType(Me.Invoke(userContext, "GetShiwakeJishoZeiritsuChikanData", fromZeiritsuKbn, fromZeiritsu, toZeireitsu, toIsReducedTax, shohizeigakuHasuShori, isKingakuChange), Zai.Fw2.Data.ZaiFw2ShiwakeJishoZeiritsuChikanData)
    End Function

    ''' <summary>
    ''' isKingakuChange is passed to both calls, so a caller that fetches with one value and saves
    ''' with another sends the two operations differing flags.
    ''' </summary>
    Public Sub SetShiwakeJishoZeiritsuChikan(ByVal userContext As UserContextData, ByVal shiwakeJishoZeiritsuChikanData As Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2ShiwakeJishoZeiritsuChikanData, ByVal beforeZeiritsuKbn As String, ByVal afterZeiritsuKbn As String, ByVal isKingakuChange As Boolean)
        Me.Invoke(userContext, "SetShiwakeJishoZeiritsuChikan", shiwakeJishoZeiritsuChikanData, beforeZeiritsuKbn, afterZeiritsuKbn, isKingakuChange)
    End Sub
End Class
