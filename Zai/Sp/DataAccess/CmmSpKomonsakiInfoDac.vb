' Reads every client row of one office, ordered by JimushoID and then NaibuID, for callers that
' may already hold a connection and transaction. SelectInfoSpIdx1 chooses the ExecSelect overload
' by whether a connection was passed. It supplies the factory below for the case-sensitive result
' DataSet.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' 顧問先情報DACクラス（データ作成用）
''' </summary>
<ClassVersionAttribute("1.2.0")>
Public Class CmmSpKomonsakiInfoDac
    Inherits CmmKomonsakiInfoDac

    ''' <summary>
    ''' 事務所の顧問先情報をすべて取得します
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="con">SQL接続オブジェクト</param>
    ''' <param name="trans">SQLトランザクションオブジェクト</param>
    ''' <param name="DataVersion">リモート用データバージョン</param>
    ''' <returns>データセット</returns>
    Public Function SelectInfoSpIdx1(ByVal JimushoID As String, _
                                     Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                     Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                     Optional ByVal DataVersion As Integer = 0) As DataSet

        Dim Prm As New DacBase.ParameterCollection

        Dim Sql As String = ""
        Sql &= "SELECT * "
        Sql &= "FROM M_CmmKomonsakiInfo "
        Sql &= "where JimushoID = @JimushoID "
        Sql &= "ORDER BY "
        Sql &= "JimushoID, "
        Sql &= "NaibuID"

        Prm.Add("@JimushoID", JimushoID)

        ' Without a connection, trans is ignored; with one, trans is passed on even when Nothing.
        ' Errors are not wrapped here, unlike the other DACs in this folder.
        If con Is Nothing Then
            Return ExecSelect(Sql, Prm, AddressOf GetCmmSpKomonsakiInfoSet, DataVersion)
        Else
            Return ExecSelect(con, trans, Sql, Prm, AddressOf GetCmmSpKomonsakiInfoSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 取得データ用DataSetを生成します
    ''' </summary>
    Private Function GetCmmSpKomonsakiInfoSet() As DataSet
        Dim ds As New CmmKomonsakiInfoData
        ' Case-sensitive, so string comparisons over the client rows match exact case.
        ds.CaseSensitive = True
        Return ds
    End Function

End Class
