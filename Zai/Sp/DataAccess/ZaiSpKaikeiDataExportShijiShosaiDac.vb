' Reads detail rows of M_ZaiKaikeiDataExportShijiShosai for one office: GetShosaiData reads the
' rows of a single serial number, and SelectHyodaiInput reads the rows of every serial number.
' Both methods build a parameterized SQL string and pass it to the inherited ExecSelect. Each also
' passes GetZaiKaikeiDataExportShijiShosaiDataSet as the delegate that builds an empty typed
' dataset, then casts the returned DataSet back to ZaiKaikeiDataExportShijiShosaiData. Any
' exception raised while building or running either query is rethrown as a Pap05DBException with
' the original as its inner exception, so callers deal with one exception type.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' [会別管理会計ﾃﾞｰﾀ書出設定マスタ] Zai用DACクラス
''' </summary>
<ClassVersion("1.2.0")>
Public Class ZaiSpKaikeiDataExportShijiShosaiDac
    Inherits ZaiKaikeiDataExportShijiShosaiDac

#Region "SELECT処理"

    ''' ------------------------------------------------------------------------------------------------------------------------               
    ''' <summary>
    ''' [会別管理会計ﾃﾞｰﾀ書出設定マスタ]データ取得処理
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="serialNumber">シリアル番号</param>
    ''' <returns>[会別管理会計ﾃﾞｰﾀ書出設定マスタ]の取得データ</returns>
    ''' ------------------------------------------------------------------------------------------------------------------------
    Public Function GetShosaiData(ByVal userContext As UserContextData, ByVal serialNumber As Integer) As ZaiKaikeiDataExportShijiShosaiData

        ' The office ID comes from the user context rather than from an argument, so this method
        ' can only read rows belonging to the signed-in user's office.
        Try

            '# Parameterコレクション
            Dim params As New Framework.DataAccess.DacBase.ParameterCollection

            '# SQL文の組み立て
            Dim sqlText As New StringBuilder
            '-- 抽出条件（SELECT項目）
            sqlText.Append("SELECT ")
            ' Unlike SelectHyodaiInput, this column list leaves out RowVersion, LastUpdateUserID
            ' and LastUpdateTime, so those values are not read by this method.
            sqlText.Append("m.JimushoID, ")                         '[事務所ID]
            sqlText.Append("m.serialNumber, ")                      '[シリアル番号]
            sqlText.Append("m.ShosaiSerialNumber, ")                '[詳細シリアル番号]
            sqlText.Append("m.SortNumber, ")                        '[ソート順]
            sqlText.Append("m.KomokuName, ")                        '[項目名]
            sqlText.Append("m.BumonCode, ")                         '[部門コード]
            sqlText.Append("m.DataType, ")                          '[データ型]
            sqlText.Append("m.NendoKbn, ")                          '[年度区分]
            sqlText.Append("m.TsukisuKbn, ")                        '[月数区分]
            sqlText.Append("m.ZengetsuKbn ")                        '[前月区分]
            sqlText.Append("FROM dbo.M_ZaiKaikeiDataExportShijiShosai m ")
            '-- 抽出条件（WHERE句）
            sqlText.Append("WHERE ")
            ' There is no ORDER BY, so the database decides the row order. A caller that needs the
            ' details in SortNumber order has to sort them itself.
            sqlText.Append("JimushoID = @JimushoID AND ")
            sqlText.Append("SerialNumber = @SerialNumber ")

            '# パラメータ設定
            params.Add("@JimushoID", userContext.JimushoID)        '[事務所ID]
            ' The serial number is bound as an Integer. A serial number with no matching rows is
            ' not an error and simply yields no rows.
            params.Add("@SerialNumber", serialNumber)               '[シリアル]

            '# ロジック層に返すデータ情報
            ' データ取得実行
            Return CType(MyBase.ExecSelect(sqlText.ToString(), params, AddressOf GetZaiKaikeiDataExportShijiShosaiDataSet, 0), ZaiKaikeiDataExportShijiShosaiData)

        Catch ex As Exception

            '-- DB例外が発生した場合
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)

        End Try

    End Function

    ''' ------------------------------------------------------------------------------------------------------------------------               
    ''' <summary>
    ''' [会別管理会計ﾃﾞｰﾀ書出（詳細）設定マスタ]の表題入出力画面用情報
    ''' が取得できるかの確認
    ''' </summary>
    ''' <param name="jimushoId">事務所ID</param>
    ''' <returns>[会別管理会計ﾃﾞｰﾀ書出（詳細）設定マスタ]を格納した情報</returns>
    ''' -----------------------------------------------------------------------------------------------------------------------
    Public Function SelectHyodaiInput(ByVal jimushoId As String) As ZaiKaikeiDataExportShijiShosaiData

        ' The office ID is passed in directly rather than taken from a user context. No serial
        ' number filter is applied, so every detail row of that office comes back.
        Try
            Dim params As New Framework.DataAccess.DacBase.ParameterCollection
            Dim sql As New StringBuilder

            sql.Append("SELECT ")
            sql.Append("JimushoID, SerialNumber, ShosaiSerialNumber, SortNumber,")
            sql.Append("KomokuName, BumonCode, DataType, NendoKbn, TsukisuKbn, ZengetsuKbn,")
            ' RowVersion and the last-update columns are read here in addition to the columns that
            ' GetShosaiData selects.
            sql.Append("RowVersion, LastUpdateUserID, LastUpdateTime ")
            sql.Append("FROM M_ZaiKaikeiDataExportShijiShosai ")
            sql.Append("WHERE JimushoID = @JimushoID ")
            ' Sorting by SerialNumber then SortNumber groups each setting's details together in
            ' display order. For example, rows with (SerialNumber, SortNumber) of (2,1), (1,3) and
            ' (1,1) are returned as (1,1), (1,3), (2,1).
            sql.Append("ORDER BY SerialNumber, SortNumber")

            params.Add("@JimushoID", jimushoId)

            Return CType(MyBase.ExecSelect(sql.ToString(), params, AddressOf GetZaiKaikeiDataExportShijiShosaiDataSet, 0), ZaiKaikeiDataExportShijiShosaiData)

        Catch ex As Exception

            Throw New Pap05DBException("データベースアクセス時に例外が発生しました。", ex)

        End Try

    End Function

    ''' ------------------------------------------------------------------------------------------------------------------------               
    ''' <summary>
    ''' [会別管理会計ﾃﾞｰﾀ書出（詳細）設定マスタ]の表題入出力画面用情報データセットを空の状態で返す
    ''' </summary>
    ''' <returns>
    ''' [会別管理会計ﾃﾞｰﾀ書出（詳細）設定マスタ]の表題入出力画面用情報データセットを空の状態で返す
    ''' </returns>
    ''' -----------------------------------------------------------------------------------------------------------------------
    Private Function GetZaiKaikeiDataExportShijiShosaiDataSet() As DataSet

        ' This factory is shared by both select methods, so their results always have the typed
        ' table shape of ZaiKaikeiDataExportShijiShosaiData.
        Dim resultData As New ZaiKaikeiDataExportShijiShosaiData

        ' DataTable.CaseSensitive = True makes string comparisons inside the table, such as Select
        ' filters, sorting and unique constraints, distinguish upper and lower case.
        resultData.M_ZaiKaikeiDataExportShijiShosai.CaseSensitive = True

        Return resultData

    End Function

#End Region

End Class
