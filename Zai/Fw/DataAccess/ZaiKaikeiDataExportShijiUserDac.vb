' Reads and deletes one user's export instruction rows in M_ZaiKaikeiDataExportShijiUser, keyed by
' office (JimushoID) and UserID, and loads them into ZaiKaikeiDataExportShijiData. SelectInfoUser
' and DeleteInfoUser build their SQL from fragments, bind both keys as named parameters, and run
' either without a connection or on the caller's SqlConnection and SqlTransaction. Inserts go to
' the base class's InsertInfoBulkCopy and updates to the base UpdateInfo, each with its arguments
' unchanged.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library


''' <summary>
''' 会計データ出力指示ユーザテーブル　データアクセスオブジェクト
''' </summary>
''' <remarks></remarks>
<ClassVersion("11.0.0")> _
Public Class ZaiKaikeiDataExportShijiUserDac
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
            Return "ZaiKaikeiDataExportShijiUserData"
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
        ' Columns are listed explicitly: UserID is used for filtering but not selected, while
        ' RowVersion and the last-update columns are. Fragments ending in a comma need no space
        ' before the next name.
        strSQL += "SELECT JimushoID, SerialNumber, SortNumber,"
        strSQL += "Hyodai, "
        strSQL += "DataKbn, KessanShiwakeKbn, MeisaiGokeiKbn,"
        strSQL += "KamokuCodeFrom, HojoCodeFrom, "
        strSQL += "KamokuCodeTo, HojoCodeTo, OutputFileName,"
        strSQL += "RowVersion, LastUpdateUserID, LastUpdateTime "
        strSQL += "FROM M_ZaiKaikeiDataExportShijiUser "
        ' Only rows matching both the office and the user are read.
        strSQL += "Where JimushoID = @JimushoID And UserID = @UserID "
        ' Rows come back ordered by SortNumber, not by SerialNumber.
        strSQL += "ORDER BY SortNumber"

        parameters.Add("@JimushoID", JimushoID) '
        parameters.Add("@UserID", UserID) '

        ' A missing connection selects the overload without one; otherwise con and trans are
        ' passed together.
        If con Is Nothing Then
            ' The delegate makes ExecSelect load these user rows into
            ' ZaiKaikeiDataExportShijiData, the same dataset class that
            ' ZaiKaikeiDataExportShijiDac uses for the shared table.
            Return Me.ExecSelect(strSQL, parameters, AddressOf GetZaiKaikeiDataExportShijiSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, strSQL, parameters, AddressOf GetZaiKaikeiDataExportShijiSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' ZaiKaikeiDataExportShijiのDataSet取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetZaiKaikeiDataExportShijiSet() As DataSet
        ' Builds a new typed dataset each time the factory is called.
        Dim ds As New ZaiKaikeiDataExportShijiData

        ' With CaseSensitive set, Select, filter and constraint comparisons inside the DataSet
        ' tell "a" from "A".
        ds.CaseSensitive = True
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

        ' Inserts go through the base InsertInfoBulkCopy and not InsertInfo; the Integer result is
        ' returned as is.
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
        ' Updates go to the base UpdateInfo unchanged.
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

        ' Holds the office and user values bound into the DELETE below.
        Dim parameters As New DacBase.ParameterCollection

        Dim strSQL As String = ""

        ' Removes all of one user's rows within the office, whatever their SerialNumber; other
        ' users' rows in that office stay.
        strSQL += "DELETE FROM M_ZaiKaikeiDataExportShijiUser "
        strSQL += "WHERE (JimushoID = @JimushoID And UserID = @UserID) "


        parameters.Add("@JimushoID", JimushoID) '
        parameters.Add("@UserID", UserID) '

        If con Is Nothing Then
            ' Returns whatever Integer ExecDelete reports; a non-Nothing con sends the delete
            ' through the caller's connection and transaction.
            Return Me.ExecDelete(strSQL, parameters, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, strSQL, parameters, DataVersion)
        End If

    End Function


End Class
