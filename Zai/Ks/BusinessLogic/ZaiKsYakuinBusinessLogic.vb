' Exposes three read methods. Each one creates a data-access object and calls its SelectInfo with
' the user context's JimushoID and Komonsaki.NaibuID, plus the fixed arguments Nothing, Nothing
' and 0. It then returns the resulting DataSet as is. The methods share no state and can be called
' in any order.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess

Public Class ZaiKsYakuinBusinessLogic
    Inherits BusinessLogicBase

    Public Function GetData(ByVal UserContext As UserContextData) As DataSet
        Dim ds As New DataSet
        Dim dacKbnNameInfo As New ZaiKbnNameInfoDac
        ' The DataSet created on the line above is replaced by this result, so the caller gets
        ' exactly what SelectInfo returns.
        ds = dacKbnNameInfo.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        Return ds
    End Function

    Public Function GetData_KomonsakiInfo(ByVal usercontext As UserContextData) As DataSet
        Dim dsYakuin As New DataSet
        Dim dacYakuin As New ZaiKessanshoYakuinKansayakuDac
        dsYakuin = dacYakuin.SelectInfo(usercontext.JimushoID, usercontext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        Return dsYakuin

    End Function
    ''' <summary>
    '''　税理士用
    ''' </summary>
    ''' <param name="usercontext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetData_YakuinInfo(ByVal usercontext As UserContextData) As DataSet
        Dim dsYakuin As New DataSet
        Dim dacYakuin As New CmmKomonsakiYakuinInfoDac
        dsYakuin = dacYakuin.SelectInfo(usercontext.JimushoID, usercontext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        Return dsYakuin

    End Function
End Class
