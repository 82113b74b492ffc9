' Forwards four CSV statement operations to the gateway base. Each method passes the user context,
' an operation name equal to its own name and any arguments to Invoke, then casts the returned
' object to the declared type. The class holds no fields, so the calls can be made in any order.
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Collections.Generic

Public Class ZaiKsCSVKessanshoBusinessLogicGW
    Inherits ServiceGatewayBase


    Public Function GetData(userContext As UserContextData) As ZaiKsCSVKessanshoResultData
        Return CType(Me.Invoke(
                userContext,
                "GetData"),
                 ZaiKsCSVKessanshoResultData)
    End Function

    Public Function GetETaxKanjoKamokuData(userContext As UserContextData) As ZaiEtaxKanjoKamokuData
        Return CType(Me.Invoke(
            userContext,
            "GetETaxKanjoKamokuData"),
                 ZaiEtaxKanjoKamokuData)
    End Function

    Public Function SaveData(userContext As UserContextData, ds As ZaiEtaxKanjoKamokuMappingData) As Integer
        ' If Invoke returns Nothing, CType to Integer yields 0 rather than throwing, so a count of
        ' 0 can also mean an empty reply.
        Return CType(Me.Invoke(
        userContext,
        "SaveData",
        ds),
        Integer)
    End Function

    Public Function MakeCSVDataMergeAndCheck(userContext As UserContextData, targetFileName As List(Of String)) As ZaiKsCSVKessanshoReaderResultData
        Return CType(Me.Invoke(
        userContext,
        "MakeCSVDataMergeAndCheck",
        targetFileName),
    ZaiKsCSVKessanshoReaderResultData)
    End Function
End Class
