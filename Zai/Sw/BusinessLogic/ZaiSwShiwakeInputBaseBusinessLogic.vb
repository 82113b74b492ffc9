' Thin wrappers over data access for journal input. Each method creates its own data access object
' and passes on the office ID, the client internal ID and, where needed, the user ID and
' SubSystemVersion from userContext.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sw.DataAccess

<ClassVersionAttribute("1.8.1")> _
     Public Class ZaiSwShiwakeInputBaseBusinessLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Writes the input settings and the basic info in a single data access call. Nothing is
    ''' returned, so errors surface only as exceptions.
    ''' </summary>
    Public Sub SetData(ByVal userContext As UserContextData, ByVal InputSettei As ZaiInputSetteiData, ByVal ZaiBasicInfo As ZaiBasicInfoData)
        Dim dac As New ZaiSwShiwakeInputBaseResultDac
        dac.WriteData(userContext, InputSettei, ZaiBasicInfo)
    End Sub
    ''' <summary>
    ''' ロック用に分散科目の残高を取得する（残高 = 0であるべき）
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CheckBunsanShokutiZandaka(ByVal userContext As UserContextData, ByVal shokutiKamokuNaibuID As Integer) As Boolean

        Dim dac As New ZaiFw2ShiwakeDenpyoTempDac
        ' The result is returned exactly as the data access produces it, scoped to the current
        ' office, client, user and data version.
        Dim result As Boolean = dac.SelectBunsanShokutiZandaka(userContext.JimushoID, userContext.Komonsaki.NaibuID, userContext.User.UserID, shokutiKamokuNaibuID, dataVersion:=userContext.SubSystemVersion)

        Return result
    End Function
    ''' <summary>
    ''' Get max sort number of Temp table
    ''' </summary>
    ''' <param name="userContext">contains login user information</param>
    ''' <param name="kiKbn">kiKbn</param>
    ''' <returns>max sort number</returns>
    Public Function GetMaxInputSortNumberTemp(ByVal userContext As UserContextData, ByVal kiKbn As Integer) As Integer
        ' The maximum sort number comes from the temporary journal table for this user and kiKbn.
        Return New ZaiFw2ShiwakeDenpyoTempDac().GetMaxInputSortNumber(userContext.JimushoID, userContext.Komonsaki.NaibuID, userContext.User.UserID, kiKbn, dataVersion:=userContext.SubSystemVersion)
    End Function
End Class
