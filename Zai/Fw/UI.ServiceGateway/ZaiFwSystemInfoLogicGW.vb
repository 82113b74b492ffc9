' Reads shared system settings by forwarding the user context, plus an ID string for
' GetCmmOptionLicense, to a service operation of the same name. Results come back as a String, an
' Integer array, a FwkConst.OptionLicenceKbn value or a ZaiFwShiwakeKingakuInputControlData set.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data

Imports Jalnorex.Ixvorio.Zai.Fw.Data

<ClassVersion("10.2.0")> _
Public Class ZaiFwSystemInfoLogicGW
    Inherits ServiceGatewayBase

    '帳票出力時のMSP明朝系の文字種を戻します。
    '@param UserContext    ユーザ環境
    Public Function GetChohyoFontOriginalKbn(ByVal UserContext As UserContextData) As String
        ' DirectCast to String accepts Nothing, so an empty reply reaches the caller as Nothing
        ' rather than as an exception.
        Return DirectCast(Invoke(UserContext, "GetChohyoFontOriginalKbn"), String)
    End Function

    '共通システム情報のオプションライセンス情報配列を取得します。
    '<param name="userContext">ユーザー情報</param>
    Public Function GetOptionLicense(ByVal userContext As UserContextData) As Integer()
        Return Invoke(userContext, "GetOptionLicense")
    End Function

    '共通システム情報の指定されたオプションライセンスIDの区分値を取得します。
    '<param name="userContext">ユーザー情報</param>
    '<param name="optionLicenceID">オプションライセンスＩＤ</param>
    Public Function GetCmmOptionLicense(ByVal userContext As UserContextData, ByVal optionLicenceID As String) As FwkConst.OptionLicenceKbn
        ' optionLicenceID is the only argument after the context, and the reply is cast straight
        ' to the FwkConst.OptionLicenceKbn enum.
        Return DirectCast(Invoke(userContext, "GetCmmOptionLicense", optionLicenceID), FwkConst.OptionLicenceKbn)
    End Function

    '2011/06/02 Add Start
    Public Function GetShiwakeKingakuInputControlData(ByVal UserContext As UserContextData) As ZaiFwShiwakeKingakuInputControlData
        Return Invoke(UserContext, "GetShiwakeKingakuInputControlData")
    End Function
    '2011/06/02 Add End

End Class
