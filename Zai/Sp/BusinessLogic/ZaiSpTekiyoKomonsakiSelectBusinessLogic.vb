' Loads the client list for the user and filters it in place before returning it. A row is dropped
' if its KomonsakiID equals that of the last row kept, or if FwkAccessControllerLogic reports that
' the user has no permission for its NaibuID. The deletions are then committed, so the caller sees
' only the kept rows.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Sp.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic

<ClassVersion("1.6.0")> _
Public Class ZaiSpTekiyoKomonsakiSelectBusinessLogic
  Inherits BusinessLogicBase

#Region "Public Method"
  Public Function GetKomonsakiInfo(userContext As UserContextData) As ZaiSpTekiyoKomonsakiSelectResultData
    Dim dac As New ZaiSpTekiyoKomonsakiSelectResultDac()

    'データ取得 
    Dim resultData As ZaiSpTekiyoKomonsakiSelectResultData
    resultData = dac.GetKomonsakiInfo(userContext)
    Dim data As CmmKomonsakiInfoData.M_CmmKomonsakiInfoDataTable = resultData.KomonsakiInfo.M_CmmKomonsakiInfo

    Dim PrevKomonsakiID As String = ""
    Dim fwkAccessCtrlBiz As New FwkAccessControllerLogic()

    Dim shiwakeRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow
    For Each shiwakeRow In data
      If shiwakeRow.KomonsakiID.Equals(PrevKomonsakiID) Then
        shiwakeRow.Delete()
        Continue For
      End If
      ' アクセス権限がない場合は取得データから削除
      If Not fwkAccessCtrlBiz.HasKomonsakiPermission(userContext, userContext.User.UserID, shiwakeRow.NaibuID) Then
        ' Denied rows leave PrevKomonsakiID unchanged, so a following row with the same
        ' KomonsakiID is checked for permission on its own.
        shiwakeRow.Delete()
        Continue For
      End If
      ' Only kept rows set the comparison key, and the check is against the previous kept row
      ' only, so repeats that are not next to each other both survive.
      PrevKomonsakiID = shiwakeRow.KomonsakiID
    Next

    ' Delete only marks rows as deleted. AcceptChanges removes the marked rows from the table so
    ' they do not reach the caller.
    data.AcceptChanges()

    Return resultData
  End Function
#End Region
End Class
