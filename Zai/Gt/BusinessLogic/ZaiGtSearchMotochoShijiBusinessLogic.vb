' Business-logic entry point that returns search result data for a user context by handing the
' query to the matching data-access class.
Imports System.Data.SqlClient

Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library

Imports Jalnorex.Ixvorio.Framework.BusinessLogic

Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Gt.DataAccess

<ClassVersionAttribute("1.0.0")> _
Public Class ZaiGtSearchMotochoShijiBusinessLogic
    Inherits BusinessLogicBase

    Public Function GetData(ByVal userContext As UserContextData) As ZaiGtSearchMotochoShijiResultData
        ' A new data-access object is created on each call, so this class keeps no state between
        ' calls to GetData.
        Dim resultDac As New ZaiGtSearchMotochoShijiResultDac
        Return resultDac.SelectData(userContext)
    End Function

End Class
