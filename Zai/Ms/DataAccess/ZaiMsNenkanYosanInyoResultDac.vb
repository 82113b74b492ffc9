' Reads the category name master for the current office and client, keyed by JimushoID,
' Komonsaki.NaibuID and SubSystemVersion, and returns it as a ZaiKbnNameInfoData.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

<ClassVersion("1.0.0")> Public Class ZaiMsNenkanYosanInyoResultDac
    Inherits ZaiDacBase

#Region "データ取得処理"
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiKbnNameInfoData
        Dim result As New ZaiKbnNameInfoData
        Dim ds As System.Data.DataSet
        Dim dac As New ZaiKbnNameInfoDac
        ds = dac.SelectInfo( _
                            userContext.JimushoID, _
                            userContext.Komonsaki.NaibuID, _
                            Nothing, _
                            Nothing, _
                            userContext.SubSystemVersion _
                              )
        ' The instance created with New above is replaced here by the data set that SelectInfo
        ' returned, so the caller receives that object.
        result = ds

        Return result
    End Function
#End Region
End Class
