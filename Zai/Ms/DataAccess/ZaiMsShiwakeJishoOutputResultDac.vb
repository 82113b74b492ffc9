' Reads the journal dictionary entries for the current office and client through
' ZaiShiwakeJishoDac.SelectInfo, keyed by JimushoID, Komonsaki.NaibuID and SubSystemVersion, into
' a ZaiMsShiwakeJishoOutputResultData, and offers no write path.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data.SqlClient
Imports System.Data.DataTableExtensions
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute


<ClassVersion("1.2.0")> Public Class ZaiMsShiwakeJishoOutputResultDac
    Inherits ZaiDacBase

#Region "データ取得処理"
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiMsShiwakeJishoOutputResultData

        Dim result As New ZaiMsShiwakeJishoOutputResultData

        Dim dac As New ZaiShiwakeJishoDac
        Dim ds As System.Data.DataSet

        ds = dac.SelectInfo( _
                            userContext.JimushoID, _
                            userContext.Komonsaki.NaibuID, _
                            Nothing, _
                            Nothing, _
                            userContext.SubSystemVersion _
            )
        ' There is no try block here, so any exception from the read reaches the caller unwrapped.
        result.ZaiShiwakeJisho = ds

        Return result

    End Function
#End Region

End Class
