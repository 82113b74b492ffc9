' Loads the sub-account list for the office and client in the user context. It calls
' ZaiHojoKamokuDac.SelectInfo once and wraps the typed result in a ZaiMsHojoListResultData.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Ms.Data

<ClassVersionAttribute("1.0.0")> _
Public Class ZaiMsHojoListResultDac
    Inherits ZaiDacBase

    ''' <summary>
    ''' データを取得します。（明細行)
    ''' </summary>
    ''' <returns>ZaiMsHojoListResultData</returns>
    ''' <remarks></remarks>
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiMsHojoListResultData
        Dim zmhlrData As New ZaiMsHojoListResultData
        Dim hojokamokuDac As New ZaiHojoKamokuDac
        ' No Try block surrounds this call, so any exception reaches the caller unwrapped.
        ' SubSystemVersion is passed through unchanged.
        Dim data As DataSet = hojokamokuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
        zmhlrData.ZaiHojoKamokuData = CType(data, ZaiHojoKamokuData)
        Return zmhlrData
    End Function

End Class
