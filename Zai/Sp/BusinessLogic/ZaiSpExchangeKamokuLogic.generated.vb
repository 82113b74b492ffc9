' Passes reads and writes of ZaiSpExchangeKamokuYosoResultData straight to a new
' ZaiSpExchangeKamokuYosoResultDac on each call, keeping no state between calls.
Imports System.Data.SqlClient

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Sp.DataAccess

<ClassVersion("1.0.0")> _
Public Class ZaiSpExchangeKamokuYosoBusinessLogic
    Inherits BusinessLogicBase

    Public Function GetData(ByVal userContext As UserContextData) As ZaiSpExchangeKamokuYosoResultData

        Dim dac = New ZaiSpExchangeKamokuYosoResultDac()
        Return dac.SelectData(userContext)

    End Function

    ''' <summary>
    ''' Hands the whole result set and the user context to WriteData; nothing is checked or changed
    ''' here.
    ''' </summary>
    Public Sub SetData(ByVal userContext As UserContextData, dataResult As ZaiSpExchangeKamokuYosoResultData)

        Dim dac = New ZaiSpExchangeKamokuYosoResultDac()
        dac.WriteData(userContext, dataResult)

    End Sub

End Class
