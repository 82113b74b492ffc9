' Reads and saves the tax-rate settings and custom tax-rate data for the user context. Each method
' creates a new ZaiSpZeiritsuSetteiResultDac and passes its arguments to the method of the same
' name.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Sp.DataAccess

Public Class ZaiSpZeiritsuSetteiBusinessLogic
  Inherits BusinessLogicBase

#Region " Method "
  Public Function GetZeiritsuSettei(ByVal UserContext As UserContextData) As ZaiSpZeiritsuSetteiResultData
    ' Return Data
    Dim result As New ZaiSpZeiritsuSetteiResultData

    'Create Data Access Component
    Dim dac As New ZaiSpZeiritsuSetteiResultDac

    'Load Data
    result = dac.GetZeiritsuSettei(UserContext)

    ' What is returned is exactly the object produced by GetZeiritsuSettei.
    Return result
  End Function

  Public Sub DeleteInsertZeiritsuSettei(ByVal UserContext As UserContextData, ByVal resultData As ZaiSpZeiritsuSetteiResultData)
    Dim dac As New ZaiSpZeiritsuSetteiResultDac
    ' The result data is passed through unchanged. This method adds no validation or transaction
    ' of its own.
    dac.DeleteInsertZeiritsuSettei(UserContext, resultData)
  End Sub

  Public Sub DeleteInsertZeiritsuCustomInfo(ByVal UserContext As UserContextData, ByVal ds As ZaiZeiritsuCustomInfoData)
    Dim dac As New ZaiSpZeiritsuSetteiResultDac
    ' The dataset is handed on as given, so any ordering of deletes and inserts is handled inside
    ' the data-access call.
    dac.DeleteInsertZeiritsuCustomInfo(UserContext, ds)
  End Sub
#End Region

End Class
