' Adds a delete that removes every M_ZaiTekiyoRensoGenpon row for one office and one
' account-system internal ID. It returns the number of rows removed through the inherited
' ExecDelete. It can run on its own or inside a transaction the caller owns.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Text
Imports System.Data.SqlClient

<ClassVersion("1.0.0")>
Public Class ZaiSpTekiyoRensoGenponDac
    Inherits Zai.Fw.DataAccess.ZaiTekiyoRensoGenponDac

    ''' <summary>
    ''' データ削除メソッド(INDEX２の場合)
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="kamokuTaikeiNaibuID">科目体系ID</param>
    ''' <param name="con">コネクションオブジェクト</param>
    ''' <param name="trans">トランザクションオブジェクト</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>削除件数</returns>
    ''' <remarks>データ削除メソッド(INDEX２の場合)</remarks>
    Public Shadows Function DeleteInfoSpIdx2(ByVal jimushoID As String, _
                                  ByVal kamokuTaikeiNaibuID As Integer, _
                                  Optional ByVal con As SqlConnection = Nothing, _
                                  Optional ByVal trans As SqlTransaction = Nothing, _
                                  Optional ByVal dataVersion As Integer = 0) As Integer

        Dim param As New DacBase.ParameterCollection
        Dim sb As New StringBuilder

        ' No other column is filtered, so every row for the office and account system is removed,
        ' and zero rows is a normal result.
        sb.Append("DELETE FROM M_ZaiTekiyoRensoGenpon ")
        sb.Append(" WHERE JimushoID = @JimushoID ")
        sb.Append("   AND KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID ")

        param.Add("@JimushoID", jimushoID)
        param.Add("@KamokuTaikeiNaibuID", kamokuTaikeiNaibuID)

        Dim cnt As Integer = 0

        ' With no connection the standalone ExecDelete overload runs. Otherwise the delete joins
        ' the caller's connection and transaction, so the caller decides when it commits or rolls
        ' back.
        If con Is Nothing Then
            cnt += Me.ExecDelete(sb.ToString, param, dataVersion)
        Else
            cnt += Me.ExecDelete(con, trans, sb.ToString, param, dataVersion)
        End If

        Return cnt

    End Function

End Class
