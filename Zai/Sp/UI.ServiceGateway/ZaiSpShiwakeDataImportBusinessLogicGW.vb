' GetData fetches a ZaiSpShiwakeDataImportResultData, and SetData sends it back with
' dataShoriHoho, four arrays and isMultiUserEnable. The other calls return a ZaiHojoKamokuData, a
' CmmZaiKomonsakiBumonInfoData, a Hashtable of message texts and a Boolean. Each call goes through
' the inherited Invoke under its method name as a string literal, with arguments in parameter
' order.
Imports Jalnorex.Ixvorio.Framework.Data

Public Class ZaiSpShiwakeDataImportBusinessLogicGW
    Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

    Public Function GetData(ByVal userContext As UserContextData) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpShiwakeDataImportResultData
        Return CType(Me.Invoke(userContext, "GetData"), Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpShiwakeDataImportResultData)
    End Function

    ''' <summary>
    ''' The four arrays go to Invoke as they are, in the order fromDateList, toDateList, tsukiList,
    ''' shiwakeList, and nothing here checks their lengths against each other or tests them for
    ''' Nothing.
    ''' </summary>
    Public Sub SetData(ByVal userContext As UserContextData, ByVal dataResult As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpShiwakeDataImportResultData, ByVal dataShoriHoho As Boolean, ByVal fromDateList() As System.DateTime, ByVal toDateList() As System.DateTime, ByVal tsukiList() As Integer, ByVal shiwakeList() As Integer, ByVal isMultiUserEnable As Boolean)
        Me.Invoke(userContext, "SetData", dataResult, dataShoriHoho, fromDateList, toDateList, tsukiList, shiwakeList, isMultiUserEnable)
    End Sub

    ''' <summary>
    ''' 補助科目名を取得する
    ''' </summary>
    ''' <param name="kamokuNaibuID">科目内部ID</param>
    ''' <param name="hojoCode">補助科目コード</param>
    ''' <returns>取得した補助科目名</returns>
    Public Function SelectHojoKamokuName(ByVal userContext As Framework.Data.UserContextData, ByVal kamokuNaibuID As Integer, ByVal hojoCode As String) As Zai.Fw.Data.ZaiHojoKamokuData
        ' The result is a ZaiHojoKamokuData object rather than a bare name string; a Nothing reply
        ' stays Nothing after CType.
        Return CType(Me.Invoke(userContext, "SelectHojoKamokuName", kamokuNaibuID, hojoCode), Zai.Fw.Data.ZaiHojoKamokuData)
    End Function

    ''' <summary>
    ''' 部門内部IDを取得する
    ''' </summary>
    ''' <param name="bumonCode">部門管理コード</param>
    ''' <returns>取得した部門内部ID</returns>
    Public Function SelectBumonNaibuID(ByVal userContext As Framework.Data.UserContextData, ByVal bumonCode As String) As Zai.Fw.Data.CmmZaiKomonsakiBumonInfoData
        ' Returns a CmmZaiKomonsakiBumonInfoData object, not an Integer ID.
        Return CType(Me.Invoke(userContext, "SelectBumonNaibuID", bumonCode), Zai.Fw.Data.CmmZaiKomonsakiBumonInfoData)
    End Function

    Public Function GetMessageText(ByVal userContext As Framework.Data.UserContextData, ByVal messageList As System.Collections.Hashtable) As System.Collections.Hashtable
        Return CType(Me.Invoke(userContext, "GetMessageText", messageList), System.Collections.Hashtable)
    End Function

    Public Function GetShiwakeDenpyoExtensionDataUmu(ByVal userContext As UserContextData, ByVal checkTsukisu As String) As Boolean
        ' A Nothing reply becomes False through CType.
        Return CType(Me.Invoke(userContext, "GetShiwakeDenpyoExtensionDataUmu", checkTsukisu), Boolean)
    End Function
End Class
