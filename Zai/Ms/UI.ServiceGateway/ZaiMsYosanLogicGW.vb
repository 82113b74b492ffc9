' Four read calls that each send kiKbn, plus an integer array of bumonNaibuID for the two Bumon
' variants, through the inherited Invoke. Each casts the returned object to one of four result
' types.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data

Public Class ZaiMsYosanLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>  
    ''' カリクラスのメソッド：科目予算情報取得  
    ''' </summary>
    ''' <returns>CZaiKamokuYosanObj</returns>
    Public Function GetKamokuYosanInfo(ByVal userContext As UserContextData, ByVal kiKbn As Integer) As CZaiKamokuYosanData
        ' CType throws InvalidCastException when Invoke returns an object of another type; a
        ' Nothing result is returned as Nothing.
        Return CType(MyBase.Invoke(userContext, "GetKamokuYosanInfo", kiKbn), CZaiKamokuYosanData)
    End Function

    ''' <summary>  
    ''' カリクラスのメソッド：合計科目予算情報取得  
    ''' </summary>
    ''' <returns>CZaiGokeiKamokuYosanObj</returns>
    Public Function GetGokeiKamokuYosanInfo(ByVal userContext As UserContextData, ByVal kiKbn As Integer) As CZaiGokeiKamokuYosanData
        Return CType(MyBase.Invoke(userContext, "GetGokeiKamokuYosanInfo", kiKbn), CZaiGokeiKamokuYosanData)
    End Function

    ''' <summary>  
    ''' カリクラスのメソッド：部門科目予算情報取得  
    ''' </summary>
    ''' <returns>CZaiBumonKamokuYosanObj</returns>
    Public Function GetBumonYosanInfo(ByVal userContext As UserContextData, _
                    ByVal bumonNaibuID() As Integer, ByVal kiKbn As Integer) As CZaiBumonKamokuYosanData
        ' bumonNaibuID is an array and is sent ahead of kiKbn. An empty or Nothing array is
        ' forwarded unchanged, as nothing here checks it.
        Return CType(MyBase.Invoke(userContext, "GetBumonYosanInfo", bumonNaibuID, kiKbn), CZaiBumonKamokuYosanData)
    End Function


    ''' <summary>  
    ''' カリクラスのメソッド：部門合計科目予算情報取得  
    ''' </summary>
    ''' <returns>CZaiBumonGokeiKamokuYosanObj</returns>
    Public Function GetGokeiBumonYosanInfo(ByVal userContext As UserContextData, _
                    ByVal bumonNaibuID() As Integer, ByVal kiKbn As Integer) As CZaiBumonGokeiKamokuYosanData
        ' It takes the same arguments in the same order as GetBumonYosanInfo; only the operation
        ' name and the result type differ.
        Return CType(MyBase.Invoke(userContext, "GetGokeiBumonYosanInfo", bumonNaibuID, kiKbn), CZaiBumonGokeiKamokuYosanData)
    End Function

End Class
