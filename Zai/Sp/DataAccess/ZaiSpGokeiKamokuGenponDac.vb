' Deletes every M_ZaiGokeiKamokuGenpon row that matches one office ID and one KamokuTaikeiNaibuID.
' The caller may supply a connection and transaction so that the delete commits or rolls back with
' its own other work. Without them, the delete goes through the inherited overload that takes no
' connection.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports System.Data.SqlClient
Imports System.Text

' **************************************************
' * 概要   :財務諸表科目原本に対するDACクラス
' *        :行の追加、更新、削除に関する処理を実行する
' **************************************************
<ClassVersionAttribute("1.0.0")> Public Class ZaiSpGokeiKamokuGenponDac
    Inherits ZaiGokeiKamokuGenponDac
#Region "DELETE処理"
    ''' <summary>
    ''' M_ZaiGokeiKamokuGenponの指定された科目体系のデータを削除します。
    ''' </summary>
    ''' <param name="jimushoID">更新対象となる事務所ID</param>
    ''' <param name="kamokuTaikeiNaibuID">更新対象となる科目体系ID</param>
    ''' <param name="con">SQLコネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <returns>処理件数</returns>
    Public Function DeleteInfoSpIdx2(ByVal jimushoID As String, _
                                   ByVal kamokuTaikeiNaibuID As Integer, _
                                   Optional ByVal con As SqlConnection = Nothing, _
                                   Optional ByVal trans As SqlTransaction = Nothing, _
                                   Optional ByVal dataVersion As Integer = 0) As Integer

        Dim retValue As Integer
        Dim param As New ParameterCollection
        ' Only JimushoID and KamokuTaikeiNaibuID bound the delete, so every row of that pair is
        ' removed. If no row matches, nothing is deleted.
        Dim sql As New StringBuilder("DELETE FROM M_ZaiGokeiKamokuGenpon ")

        sql.Append(" WHERE JimushoID = @JimushoID ")
        sql.Append("   AND KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID ")

        param.Add("@JimushoID", jimushoID)
        param.Add("@KamokuTaikeiNaibuID", kamokuTaikeiNaibuID)

        retValue = 0
        ' The connection decides the overload. When a connection is supplied, trans is forwarded
        ' exactly as given, including Nothing.
        If con Is Nothing Then
            retValue += Me.ExecDelete(sql.ToString, param, dataVersion)
        Else
            retValue += Me.ExecDelete(con, trans, sql.ToString, param, dataVersion)
        End If

        ' retValue starts at 0 and receives a single ExecDelete result, so the value returned is
        ' simply that call's result.
        Return retValue
    End Function

#End Region
End Class
