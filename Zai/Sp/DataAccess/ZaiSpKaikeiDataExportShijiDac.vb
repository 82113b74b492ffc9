' Reads the output instruction rows of M_ZaiKaikeiDataExportShiji for one office, sorted by
' SortNumber, into a typed ZaiKaikeiDataExportShijiData. SelectHyodaiInput builds the query and
' passes GetZaiKaikeiDataExportShijiDataSet to ExecSelect as the factory for the target dataset.
' Because Option Strict is on, the DataSet returned must be cast explicitly.
Option Strict On
Option Explicit On


Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports System.Data.SqlClient
Imports System.Text

Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 会計データ出力指示書DACクラス
''' </summary>
<ClassVersionAttribute("1.2.0")> Public Class ZaiSpKaikeiDataExportShijiDac
    Inherits ZaiKaikeiDataExportShijiDac

#Region "SELECT処理"
    ''' <summary>
    ''' M_ZaiKaikeiDataExportShijiからレコードを抽出し返す
    ''' </summary>
    ''' <param name="jimushoId">事務所ID</param>
    ''' <returns>抽出したデータを返却</returns>
    Public Function SelectHyodaiInput(ByVal jimushoId As String) As ZaiKaikeiDataExportShijiData
        Dim dataResult As ZaiKaikeiDataExportShijiData

        Try
            Dim param As New ParameterCollection
            Dim sql As StringBuilder

            'SQL生成
            sql = New StringBuilder
            sql.Append("SELECT ")
            ' RowVersion and the last-update columns are selected along with the data, so the
            ' returned rows carry them.
            sql.Append("JimushoID, SerialNumber, SortNumber,")
            sql.Append("Hyodai, DataKbn, KessanShiwakeKbn, MeisaiGokeiKbn,")
            sql.Append("KamokuCodeFrom, HojoCodeFrom, KamokuCodeTo, HojoCodeTo, OutputFileName,")
            sql.Append("RowVersion, LastUpdateUserID, LastUpdateTime ")
            sql.Append("FROM M_ZaiKaikeiDataExportShiji ")
            ' Only JimushoID filters the rows, so every instruction of the office is returned, or
            ' an empty table if it has none.
            sql.Append("WHERE JimushoID = @JimushoID ")
            sql.Append("ORDER BY SortNumber")

            'SQLパラメタ設定
            param.Add("@JimushoID", jimushoId)

            ' DirectCast requires that the factory's object is the one returned. A different
            ' DataSet type would throw, and that exception is then wrapped as Pap05DBException.
            dataResult = DirectCast(MyBase.ExecSelect(sql.ToString, param, AddressOf GetZaiKaikeiDataExportShijiDataSet, 0), ZaiKaikeiDataExportShijiData)
        Catch ex As Exception
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        End Try

        Return dataResult
    End Function

    ''' <summary>
    ''' M_ZaiKaikeiDataExportShiji データセット
    ''' </summary>
    ''' <returns>DataSet</returns>
    Private Function GetZaiKaikeiDataExportShijiDataSet() As DataSet
        Dim retData As New ZaiKaikeiDataExportShijiData
        ' Only the M_ZaiKaikeiDataExportShiji table compares strings case-sensitively.
        retData.M_ZaiKaikeiDataExportShiji.CaseSensitive = True
        Return retData
    End Function

#End Region

End Class
