' Reads, writes and deletes customer invoice data through the typed set
' CmmKomonsakiInvoiceInfoData, keyed by JimushoID and NaibuID. Unlike the other table classes
' here, this one writes no SQL text itself: the parameters are put into a collection first, then
' GetSelectSQL or GetDeleteSQL receive a new instance of the typed set together with that
' collection and return the statement. ExecSelect and ExecDelete then run it, either without a
' connection or on the caller's connection and transaction. Inserts go through InsertInfoBulkCopy
' while updates use the ordinary base UpdateInfo.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
'''顧問先インボイス情報DACクラス
''' </summary>
Public Class CmmKomonsakiInvoiceInfoDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region "プロパティー"

    ''' <summary>
    '''型付データセットオブジェクトID取得
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' Returns the bare type name "CmmKomonsakiInvoiceInfoData", without its namespace.
            Return GetType(CmmKomonsakiInvoiceInfoData).Name
        End Get
    End Property

#End Region

#Region " 顧問先インボイス情報の取得 "
    ''' <summary>
    ''' 顧問先インボイス情報の取得
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">SQL接続オブジェクト</param>
    ''' <param name="trans">SQLトランザクションオブジェクト</param>
    ''' <param name="DataVersion">リモート用データバージョン</param>
    ''' <returns>データセット</returns>
    Public Function SelectInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Integer,
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements ZaiDacInterface.SelectInfo

        'パラメータコレクションオブジェクト作成
        Dim Prm As New DacBase.ParameterCollection

        'パラメータコレクションにSQL文内の変数名と変数値を追加
        Prm.Add("@JimushoID", JimushoID)
        ' Both parameters are added before any SQL is built, so the collection is already filled
        ' when GetSelectSQL receives it in either branch below.
        Prm.Add("@NaibuID", NaibuID)

        ' The transaction only travels with a connection; with con Nothing the overload without
        ' connection arguments is called and trans is not used.
        If con Is Nothing Then
            ' A separate new CmmKomonsakiInvoiceInfoData is created here just for building the
            ' SQL; it is not the set the results come back in, which comes from the factory passed
            ' by AddressOf.
            Return ExecSelect(GetSelectSQL(New CmmKomonsakiInvoiceInfoData, Prm, ""), _
                              Prm, _
                              AddressOf GetCmmKomonsakiInvoiceInfoData, _
                              DataVersion)
        Else
            ' The same GetSelectSQL call is repeated in this branch, so any change to its
            ' arguments has to be made in both places to keep the two paths equal.
            Return ExecSelect(con, _
                              trans, _
                              GetSelectSQL(New CmmKomonsakiInvoiceInfoData, Prm, ""), _
                              Prm, _
                              AddressOf GetCmmKomonsakiInvoiceInfoData, _
                              DataVersion)
        End If
    End Function
    ''' <summary>
    ''' Factory handed to ExecSelect as a delegate; each call returns a fresh typed set.
    ''' </summary>
    Private Function GetCmmKomonsakiInvoiceInfoData() As DataSet
        Dim ds As New CmmKomonsakiInvoiceInfoData
        ' CaseSensitive makes string comparisons within the returned set, such as filters, sorting
        ' and unique constraints, distinguish upper and lower case.
        ds.CaseSensitive = True
        Return ds
    End Function
#End Region

    ''' <summary>
    ''' 顧問先インボイス情報の登録
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <param name="con">SQL接続オブジェクト</param>
    ''' <param name="trans">SQLトランザクションオブジェクト</param>
    ''' <param name="DataVersion">リモート用データバージョン</param>
    ''' <returns>更新行数</returns>
    Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0, _
                               Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo

        ' Insert alone uses InsertInfoBulkCopy rather than InsertInfo; all five arguments are
        ' passed unchanged.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)

    End Function

    ''' <summary>
    ''' 顧問先インボイス情報の更新
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <param name="con">SQL接続オブジェクト</param>
    ''' <param name="trans">SQLトランザクションオブジェクト</param>
    ''' <param name="DataVersion">リモート用データバージョン</param>
    ''' <returns>更新行数</returns>
    Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0, _
                               Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo

        ' Update is a plain pass-through to the base UpdateInfo with the caller's arguments.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

    End Function

    ''' <summary>
    ''' 顧問先インボイス情報の削除
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">SQL接続オブジェクト</param>
    ''' <param name="trans">SQLトランザクションオブジェクト</param>
    ''' <param name="DataVersion">リモート用データバージョン</param>
    ''' <returns>削除行数</returns>
    Public Function DeleteInfo(ByVal JimushoID As String,
                                ByVal NaibuID As Integer,
                                Optional ByVal con As SqlClient.SqlConnection = Nothing,
                                Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                                Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo

        Dim Prm As New DacBase.ParameterCollection

        'パラメータコレクションにSQL文内の変数名と変数値を追加
        Prm.Add("@JimushoID", JimushoID)
        ' The two keys filled here are the only input GetDeleteSQL receives besides a new typed
        ' set, so they decide which rows the delete statement covers.
        Prm.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            ' Without a connection, ExecDelete gets only the statement, the parameters and
            ' DataVersion.
            Return ExecDelete(GetDeleteSQL(New CmmKomonsakiInvoiceInfoData, Prm), _
                              Prm, _
                              DataVersion)
        Else
            ' The caller's connection and transaction are passed with the same statement and
            ' parameters, so the delete can share that transaction.
            Return ExecDelete(con, _
                              trans, _
                              GetDeleteSQL(New CmmKomonsakiInvoiceInfoData, Prm), _
                              Prm, _
                              DataVersion)
        End If

    End Function

End Class
