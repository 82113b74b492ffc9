' Fronts five calls through the inherited Invoke. Two fetch a ZaiFw2ShiwakeListInputControlData,
' one fetches a ZaiFw2ShwaikeListInputControlShiwakeToCreateData, and one writes a
' ZaiFw2ShiwakeListInputWriteData and returns a Boolean. The last returns a CZaiTannitsuInfoData
' selected by dates, inputKbn, basic info and serial numbers.
Imports System
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Public Class ZaiFw2ShiwakeListInputControlLogicGW
    Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

    Public Overloads Function GetShiwakeListInputControlData(ByVal usercontext As Jalnorex.Ixvorio.Framework.Data.UserContextData) As Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2ShiwakeListInputControlData
        ' Sends nothing beyond the user context. ReloadShiwakeListInputControlData below has the
        ' same shape under a different operation name.
        Return CType(Me.Invoke(usercontext, "GetShiwakeListInputControlData", New Object() {}), Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2ShiwakeListInputControlData)
    End Function

    Public Overloads Function ReloadShiwakeListInputControlData(ByVal usercontext As Jalnorex.Ixvorio.Framework.Data.UserContextData) As Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2ShiwakeListInputControlData
        Return CType(Me.Invoke(usercontext, "ReloadShiwakeListInputControlData", New Object() {}), Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2ShiwakeListInputControlData)
    End Function

    Public Overloads Function GetShiwakeToCreateData(ByVal usercontext As Jalnorex.Ixvorio.Framework.Data.UserContextData) As Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2ShwaikeListInputControlShiwakeToCreateData
        Return CType(Me.Invoke(usercontext, "GetShiwakeToCreateData", New Object() {}), Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2ShwaikeListInputControlShiwakeToCreateData)
    End Function

    Public Overloads Function ShiwakeDataInsert(ByVal usercontext As Jalnorex.Ixvorio.Framework.Data.UserContextData, ByVal data As Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2ShiwakeListInputWriteData) As Boolean
        ' DirectCast only unboxes a result whose runtime type is Boolean and throws
        ' InvalidCastException for any other type, whereas CType would convert a convertible value
        ' such as a String.
        Return DirectCast(Me.Invoke(usercontext, "ShiwakeDataInsert", New Object() {data}), Boolean)
    End Function

    ''' <summary>
    ''' The parameters after userContext lack ByVal, but are still passed by value.
    ''' </summary>
    Public Overloads Function GetShiwakeListBySerialNumber(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, fromDate As Date, toDate As Date, inputKbn As Integer, basicInfoDs As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiBasicInfoData, serialNumber() As Integer) As Jalnorex.Ixvorio.Zai.Fw.Data.CZaiTannitsuInfoData
        ' The serialNumber array is sent as one element, last in the array after basicInfoDs.
        Return CType(Me.Invoke(userContext, "GetShiwakeListBySerialNumber", New Object() {fromDate, toDate, inputKbn, basicInfoDs, serialNumber}), Jalnorex.Ixvorio.Zai.Fw.Data.CZaiTannitsuInfoData)
    End Function

End Class
