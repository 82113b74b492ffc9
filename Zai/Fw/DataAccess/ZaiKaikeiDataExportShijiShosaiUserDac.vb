' Reads and deletes one user's detail rows in M_ZaiKaikeiDataExportShijiShosaiUser, keyed by
' office (JimushoID) and UserID, and loads them into ZaiKaikeiDataExportShijiShosaiData.
' SelectInfoUser and DeleteInfoUser take office and user as arguments and can run on the caller's
' connection and transaction. SelectInfoUserSerialNumber takes both keys from a UserContextData,
' narrows the read to one SerialNumber and wraps any failure in Pap05DBException. Inserts go to
' the base class's InsertInfoBulkCopy and updates to the base UpdateInfo.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library
Imports System.Text

''' <summary>
''' 会計データ出力指示詳細ユーザテーブル　データアクセスオブジェクト
''' </summary>
''' <remarks></remarks>
<ClassVersion("11.0.0")> _
Public Class ZaiKaikeiDataExportShijiShosaiUserDac
    Inherits ZaiDacBase

    Implements ZaiDacInterface

    ''' <summary>
    ''' データセットのテーブル識別子
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' Returns this fixed identifier string for the dataset table.
            Return "ZaiKaikeiDataExportShijiShosaiUserData"
        End Get
    End Property

    '--------------------------------------------------------------'
    '主キーより対象を抽出するSELECT
    '--------------------------------------------------------------'
    Public Overloads Function SelectInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Integer, _
                               Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0 _
                    ) As DataSet Implements ZaiDacInterface.SelectInfo
    End Function

    '--------------------------------------------------------------'
    '主キーより対象を抽出するSELECT
    '--------------------------------------------------------------'
    Public Function SelectInfoUser(ByVal JimushoID As String, _
                                    ByVal UserID As String, _
                                    Optional ByVal con As SqlConnection = Nothing, _
                                    Optional ByVal trans As SqlTransaction = Nothing, _
                                    Optional ByVal DataVersion As Integer = 0 _
                         ) As DataSet
        ' Holds the named values for the @JimushoID and @UserID placeholders.
        Dim parameters As New DacBase.ParameterCollection


        '------------------------'
        'SQL文を作成
        '------------------------'

        Dim strSQL As String = ""
        ' Columns are listed by name: UserID is used for filtering but is not selected, while
        ' RowVersion and the last-update columns are.
        strSQL += "SELECT JimushoID, SerialNumber, ShosaiSerialNumber, SortNumber,"
        strSQL += "KomokuName, BumonCode, DataType, NendoKbn, TsukisuKbn, ZengetsuKbn, "
        strSQL += "RowVersion, LastUpdateUserID, LastUpdateTime "
        strSQL += "FROM M_ZaiKaikeiDataExportShijiShosaiUser "
        ' Both office and user must match, so only the named user's rows for that office are read.
        strSQL += "Where JimushoID = @JimushoID And UserID = @UserID "
        ' Rows come back in SortNumber order, not in key order.
        strSQL += "ORDER BY SortNumber"

        parameters.Add("@JimushoID", JimushoID) '
        parameters.Add("@UserID", UserID) '

        ' A missing connection picks the overload without one; otherwise con and trans are passed
        ' through together.
        If con Is Nothing Then
            ' The delegate supplies the detail dataset type, so these user rows are loaded into
            ' the same ZaiKaikeiDataExportShijiShosaiData class that
            ' ZaiKaikeiDataExportShijiShosaiDac uses.
            Return Me.ExecSelect(strSQL, parameters, AddressOf GetZaiKaikeiDataExportShijiShosaiSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, strSQL, parameters, AddressOf GetZaiKaikeiDataExportShijiShosaiSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' ZaiKaikeiDataExportShijiShosaiUserのDataSet取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetZaiKaikeiDataExportShijiShosaiSet() As DataSet
        ' Builds a new ZaiKaikeiDataExportShijiShosaiData for each read that asks for one.
        Dim ds As New ZaiKaikeiDataExportShijiShosaiData

        ' With CaseSensitive set, DataSet string comparisons such as Select, filters and unique
        ' constraints treat "a" and "A" as distinct.
        ds.CaseSensitive = True
        Return ds

    End Function

    ''' <summary>
    ''' Reads one user's detail rows for a single SerialNumber. The office and user come from
    ''' userContext, and the call always runs on a connection of its own with DataVersion 0.
    ''' </summary>
    Public Function SelectInfoUserSerialNumber(ByVal userContext As UserContextData, ByVal serialNumber As Integer) As ZaiKaikeiDataExportShijiShosaiData

        Dim ds As ZaiKaikeiDataExportShijiShosaiData

        ' Everything up to and including the cast runs in this Try, so any exception raised there
        ' leaves as Pap05DBException.
        Try

            Dim parameters As New DacBase.ParameterCollection
            Dim builder As New StringBuilder

            'SQL文を作成
            builder.Append("SELECT ")
            ' Columns are qualified by the alias m and end at ZengetsuKbn; RowVersion and the
            ' last-update columns, which SelectInfoUser returns, are not selected here.
            builder.Append("m.JimushoID, ")
            builder.Append("m.serialNumber, ")
            builder.Append("m.ShosaiSerialNumber, ")
            builder.Append("m.SortNumber, ")
            builder.Append("m.KomokuName, ")
            builder.Append("m.BumonCode, ")
            builder.Append("m.DataType, ")
            builder.Append("m.NendoKbn, ")
            builder.Append("m.TsukisuKbn, ")
            builder.Append("m.ZengetsuKbn ")
            builder.Append("FROM dbo.M_ZaiKaikeiDataExportShijiShosaiUser m ")
            builder.Append("WHERE ")
            ' Each condition ends with AND and a space except the last, so the three join into one
            ' valid WHERE clause.
            builder.Append("JimushoID = @JimushoID AND ")
            builder.Append("UserID = @UserID AND ")
            builder.Append("SerialNumber = @SerialNumber ")

            ' Reads userContext.JimushoID and userContext.User.UserID. If User is Nothing, the
            ' NullReferenceException raised here is wrapped by the Catch below.
            parameters.Add("@JimushoID", userContext.JimushoID) '
            parameters.Add("@UserID", userContext.User.UserID) '
            parameters.Add("@SerialNumber", serialNumber)

            ' Calls the base ExecSelect without a connection. CType needs the returned DataSet to
            ' be a ZaiKaikeiDataExportShijiShosaiData; if it is not, the InvalidCastException is
            ' also wrapped.
            ds = CType(MyBase.ExecSelect(builder.ToString, parameters, AddressOf GetZaiKaikeiDataExportShijiShosaiSet, 0), ZaiKaikeiDataExportShijiShosaiData)

        Catch e As Exception
            ' The original exception is kept as the inner exception, so its cause can still be
            ' inspected.
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", e)
        End Try

        ' Reached only when the read and the cast succeed, because the Catch always throws.
        Return ds

    End Function

    '--------------------------------------------------------------'
    '追加用SQL文を作成する。
    '--------------------------------------------------------------'
    Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0, _
                                         Optional ByVal UserID As String = "" _
                    ) As Integer Implements ZaiDacInterface.InsertInfo
        ' Inserts go to the base InsertInfoBulkCopy, not InsertInfo, with all arguments unchanged.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
    End Function

    '--------------------------------------------------------------'
    '更新用SQL文を作成する。
    '--------------------------------------------------------------'
    Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0, _
                                         Optional ByVal UserID As String = "" _
                    ) As Integer Implements ZaiDacInterface.UpdateInfo
        ' Updates pass through to the base UpdateInfo unchanged.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    '------------------------------'
    '指定した条件で削除する
    '------------------------------'
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, _
                        ByVal NaibuID As Integer, _
                        Optional ByVal con As SqlConnection = Nothing, _
                        Optional ByVal trans As SqlTransaction = Nothing, _
                        Optional ByVal DataVersion As Integer = 0 _
            ) As Integer Implements ZaiDacInterface.DeleteInfo

    End Function

    '------------------------------'
    '指定した条件で削除する
    '------------------------------'
    Public Function DeleteInfoUser(ByVal JimushoID As String, _
                ByVal UserID As String, _
                Optional ByVal con As SqlConnection = Nothing, _
                Optional ByVal trans As SqlTransaction = Nothing, _
                Optional ByVal DataVersion As Integer = 0 _
             ) As Integer

        ' Holds the values for the office and user placeholders in the DELETE below.
        Dim parameters As New DacBase.ParameterCollection

        Dim strSQL As String = ""

        ' Removes every detail row of one user within one office, whatever their SerialNumber;
        ' rows of other users in the same office are not touched.
        strSQL += "DELETE FROM M_ZaiKaikeiDataExportShijiShosaiUser "
        strSQL += "WHERE (JimushoID = @JimushoID And UserID = @UserID) "


        parameters.Add("@JimushoID", JimushoID) '
        parameters.Add("@UserID", UserID) '

        If con Is Nothing Then
            ' Returns whatever Integer ExecDelete reports; with con given, the delete runs on the
            ' caller's connection and transaction.
            Return Me.ExecDelete(strSQL, parameters, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, strSQL, parameters, DataVersion)
        End If

    End Function


End Class
