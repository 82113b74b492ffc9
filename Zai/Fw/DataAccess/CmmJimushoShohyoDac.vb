Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data.CmmJimushoShohyoData
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' Data access for M_CmmJimushoShohyo. Reads and deletes here are keyed on JimushoID alone.
''' Insert and update hand the dataset to the ZaiDacBase versions unchanged.
''' </summary>
Public Class CmmJimushoShohyoDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface
#Region "データセット識別文字"
    ''' <summary>
    '''     データセット識別文字
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' Same text as the name of the typed dataset class that GetCmmJimushoShohyoSet
            ' creates; change both together.
            Return "CmmJimushoShohyoData"
        End Get
    End Property
#End Region
#Region "情報取得 自治体ID"

    ''' <summary>
    '''     データの取得を行う
    ''' </summary>
    ''' <param name="JimushoID">(PK)法人に対し一意な番号を保存します（半角4文字）</param>
    ''' <param name="NaibuID">(PK)法人内で"０"から"９"の利用企業IDで利用企業を識別します。利用企業数に応じIDを設定してください（半角1文字）</param>
    ''' <param name="con">コネクション 初期値はNothing</param>
    ''' <param name="trans">トランザクション 初期値はNothing</param>
    ''' <param name="DataVersion">バージョンNO 初期値は0</param>
    ''' <returns>
    '''     データセット
    ''' </returns>
    ''' <remarks>
    '''     条件に該当するデータの取得を行う。<br>
    ''' </remarks>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer,
     Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing,
     Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo
        'パラメータークラスの生成
        Dim Params As New ParameterCollection
        'SQL文の設定
        Dim lst As String
        ' Each fragment ends in a space so the joined text keeps its words apart, e.g. "where
        ' JimushoID = @JimushoID ORDER BY JimushoID".
        lst = ""
        lst += "SELECT * "
        lst += "FROM M_CmmJimushoShohyo "
        lst += "where JimushoID = @JimushoID "

        'オーダーBY句
        lst += "ORDER BY "
        lst += "JimushoID"

        'パラメータークラスへの設定 （項目，型，値）
        Params.Add("@JimushoID", JimushoID)

        ' With no connection, the base overload that takes none is used. Otherwise the query
        ' runs on the caller's connection and the given transaction, which may itself be
        ' Nothing.
        If con Is Nothing Then
            Return Me.ExecSelect(lst, Params, AddressOf Me.GetCmmJimushoShohyoSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, lst, Params, AddressOf Me.GetCmmJimushoShohyoSet, DataVersion)
        End If

    End Function
#End Region
#Region "空のデータセット生成 "
    ''' <summary>
    '''     空のデータセットの生成を行う。
    ''' </summary>
    ''' <returns>
    '''     なし
    ''' </returns>
    ''' <remarks>
    '''     なし
    ''' </remarks>
    Private Function GetCmmJimushoShohyoSet() As DataSet

        Dim ds As New CmmJimushoShohyoData
        ' String comparisons inside the dataset, such as Select filters and unique
        ' constraints, then treat upper and lower case as different.
        ds.CaseSensitive = True
        Return ds

    End Function

#End Region
#Region "クラス固有 処理"
    ''' <summary>
    ''' データの挿入を行う
    ''' </summary>
    ''' <param name="ds">挿入を行うデータセット</param>
    ''' <param name="con">コネクション 初期値はNothing</param>
    ''' <param name="trans">トランザクション 初期値はNothing</param>
    ''' <param name="DataVersion">バージョンNO 初期値は0</param>
    ''' <param name="UserID"></param>
    ''' <returns>
    ''' 影響を受けた行数 
    ''' </returns>
    ''' <remarks>
    ''' 主キーがかぶっている場合例外(ERR_DUPLICATES)をスロー。<br>
    ''' </remarks>
    Public Overloads Overrides Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' There is no table-specific handling; the base insert receives the dataset,
        ' connection, transaction, version and user as given.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)
    End Function


#End Region

#Region "クラス固有 処理"
    ''' <summary>
    ''' データの更新を行う
    ''' </summary>
    ''' <param name="ds">更新を行うデータセット</param>
    ''' <param name="con">コネクション 初期値はNothing</param>
    ''' <param name="trans">トランザクション 初期値はNothing</param>
    ''' <param name="DataVersion">バージョンNO 初期値は0</param>
    ''' <param name="UserID"></param>
    ''' <returns>
    ''' 影響を受けた行数 
    ''' </returns>
    ''' <remarks>
    ''' 更新対象データが存在しない場合(ERR_NO_DATA)、バージョンNO不一致(ERR_VERSION)の場合に例外をスロー。<br>
    ''' </remarks>
    Public Overloads Overrides Function UpdateInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' There is no table-specific handling; the base update receives the arguments exactly
        ' as passed in.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

#End Region

#Region "情報削除"
    ''' <summary>
    ''' データの削除を行う
    ''' </summary>
    ''' <param name="JimushoID">(PK)法人に対し一意な番号を保存します（半角4文字）</param>
    ''' <param name="NaibuID">(PK)法人内で"０"から"９"の利用企業IDで利用企業を識別します。利用企業数に応じIDを設定してください（半角1文字）</param>
    ''' <param name="con">コネクション 初期値はNothing</param>
    ''' <param name="trans">トランザクション 初期値はNothing</param>
    ''' <param name="DataVersion">バージョンNO 初期値は0</param>
    ''' <returns>
    ''' 影響を受けた行数
    ''' </returns>
    ''' <remarks>
    ''' 該当データが存在しない場合(ERR_NO_DATA)、バージョンNO不一致(ERR_VERSION)の場合に例外をスロー。<br>
    ''' </remarks>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing,
        Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo
        'パラメーターコレクションオブジェクト生成
        Dim Params As New ParameterCollection
        'SQL定義
        Dim lst As String
        lst = ""
        ' One statement removes every row of the office, because JimushoID is the only
        ' condition.
        lst += "DELETE FROM M_CmmJimushoShohyo "
        lst += "WHERE (JimushoID = @JimushoID) "
        'パラメータの設定
        Params.Add("@JimushoID", JimushoID)
        ' Same connection rule as SelectInfo: use the caller's connection and transaction when
        ' one is given.
        If con Is Nothing Then
            Return Me.ExecDelete(lst, Params, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, lst, Params, DataVersion)
        End If
    End Function

#End Region

End Class
