' Reads, deletes and writes rows of table M_ZaiCFGenkinDotobutsuOutput, matched either on
' JimushoID alone or on JimushoID plus OutputNumber. Each query method builds its SQL text and a
' named ParameterCollection, then hands both to ZaiDacBase's ExecSelect or ExecDelete. The
' overload is chosen by whether the caller supplied a connection. Selects also pass
' GetZaiCFGenkinDotobutsuOutputSet by AddressOf, so ExecSelect receives a factory for the typed
' ZaiCFGenkinDotobutsuOutputData. Inserts and updates forward the whole DataSet to the base class
' unchanged, and the class declares no fields of its own.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' Only TypeDataSetId, SelectInfo, InsertInfo, UpdateInfo and DeleteInfo are bound to
''' ZaiDacInterface. SelectInfo2 and DeleteInfo2 carry no Implements clause, so they can only be
''' called through this concrete type.
''' </summary>
Public Class ZaiCFGenkinDotobutsuOutputDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' <summary>
    ''' システム区分値の定数データセットクラスで定義しているTYPE_DATASET_IDと同一のもの
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' The returned text equals the name of the typed dataset class that
            ' GetZaiCFGenkinDotobutsuOutputSet creates, so a rename of that class leaves the two
            ' apart unless both are changed.
            Return "ZaiCFGenkinDotobutsuOutputData"
        End Get
    End Property

    Public Sub New()
    End Sub

    ''' <summary>
    ''' 全件取得
    ''' </summary>
    ''' <param name="JimushoID"></param>
    ''' <param name="NaibuID"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="DataVersion"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SelectInfo(ByVal JimushoID As String, _
        ByVal NaibuID As Integer, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo

        ' Values are bound as named parameters instead of being spliced into the SQL text, so a
        ' JimushoID containing quotes is compared literally.
        Dim prmcol As New ParameterCollection
        ' Despite its name, WHERE accumulates the entire statement, from SELECT through ORDER BY.
        Dim WHERE As String = ""

        WHERE &= "SELECT * "
        WHERE &= "FROM M_ZaiCFGenkinDotobutsuOutput "
        WHERE &= "where JimushoID = @JimushoID "
        WHERE &= "ORDER BY "
        WHERE &= "JimushoID"

        'パラメーター設定
        prmcol.Add("@JimushoID", JimushoID)


        ' When con is Nothing, the overload without connection arguments is used and trans is not
        ' passed at all. A transaction supplied without its connection is therefore dropped, and
        ' both must be given to run inside the caller's transaction.
        If con Is Nothing Then
            Return Me.ExecSelect(WHERE, prmcol, AddressOf GetZaiCFGenkinDotobutsuOutputSet, DataVersion)
        Else
            ' con and trans are forwarded exactly as received, and trans may still be Nothing
            ' here.
            Return Me.ExecSelect(con, trans, WHERE, prmcol, AddressOf GetZaiCFGenkinDotobutsuOutputSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 主キー指定検索
    ''' </summary>
    ''' <param name="JimushoID"></param>
    ''' <param name="OutputNumber"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="DataVersion"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SelectInfo2(ByVal JimushoID As String, _
ByVal OutputNumber As Integer, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0) As DataSet

        ' Narrows the JimushoID filter of SelectInfo to one OutputNumber. Every row matching both
        ' values is returned, sorted by JimushoID then OutputNumber.
        Dim prmcol As New ParameterCollection
        Dim WHERE As String = ""

        WHERE &= "SELECT * "
        WHERE &= "FROM M_ZaiCFGenkinDotobutsuOutput "
        WHERE &= "where JimushoID = @JimushoID "
        WHERE &= "AND "
        WHERE &= "OutputNumber = @OutputNumber "
        WHERE &= "ORDER BY "
        WHERE &= "JimushoID, "
        WHERE &= "OutputNumber"

        'パラメーター設定
        prmcol.Add("@JimushoID", JimushoID)

        'パラメーター設定
        prmcol.Add("@OutputNumber", OutputNumber)


        ' The connection choice follows the same rule as SelectInfo: without con, any trans
        ' argument is ignored.
        If con Is Nothing Then
            Return Me.ExecSelect(WHERE, prmcol, AddressOf GetZaiCFGenkinDotobutsuOutputSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, WHERE, prmcol, AddressOf GetZaiCFGenkinDotobutsuOutputSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' データセット作成メソッド
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetZaiCFGenkinDotobutsuOutputSet() As DataSet

        ' Each call returns a new, empty instance, so datasets produced for separate selects never
        ' share one object.
        Dim ds As New ZaiCFGenkinDotobutsuOutputData()
        ' CaseSensitive True makes string comparisons inside the DataSet distinguish case, which
        ' covers DataTable.Select filters, sorting and unique constraints. For example, "A01" and
        ' "a01" count as different values.
        ds.CaseSensitive = True

        Return ds
    End Function

    ''' <summary>
    ''' 行追加メソッド
    ''' </summary>
    ''' <param name="ds"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="DataVersion"></param>
    ''' <param name="UserID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overloads Overrides Function InsertInfo(ByVal ds As DataSet, _
            Optional ByVal con As SqlConnection = Nothing, _
            Optional ByVal trans As SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0, _
            Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' All five arguments go unchanged to ZaiDacBase.InsertInfo, so how DataVersion and UserID
        ' affect the insert is decided there.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' 行更新メソッド
    ''' </summary>
    ''' <param name="ds"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="DataVersion"></param>
    ''' <param name="UserID"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overloads Overrides Function UpdateInfo(ByVal ds As DataSet, _
            Optional ByVal con As SqlConnection = Nothing, _
            Optional ByVal trans As SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0, _
            Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' Like InsertInfo, this forwards everything unchanged, here to ZaiDacBase.UpdateInfo.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' 主キーによる行削除メソッド
    ''' </summary>
    ''' <param name="JimushoID"></param>
    ''' <param name="NaibuID"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="DataVersion"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function DeleteInfo(ByVal JimushoID As String, _
            ByVal NaibuID As Integer, _
            Optional ByVal con As SqlConnection = Nothing, _
            Optional ByVal trans As SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo

        ' Removes every row for the given JimushoID, whatever its OutputNumber, so removing a
        ' single output entry needs DeleteInfo2.
        Dim prmcol As New ParameterCollection
        Dim WHERE As String = ""

        WHERE &= "DELETE FROM M_ZaiCFGenkinDotobutsuOutput "
        WHERE &= "WHERE (JimushoID = @JimushoID) "

        'パラメーター設定
        prmcol.Add("@JimushoID", JimushoID)


        ' The Integer from ExecDelete is returned as is, and trans reaches it only when con is
        ' set.
        If con Is Nothing Then
            Return Me.ExecDelete(WHERE, prmcol, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, WHERE, prmcol, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 主キーによる行削除メソッド
    ''' </summary>
    ''' <param name="JimushoID"></param>
    ''' <param name="OutputNumber"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="DataVersion"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function DeleteInfo2(ByVal JimushoID As String, _
            ByVal OutputNumber As Integer, _
            Optional ByVal con As SqlConnection = Nothing, _
            Optional ByVal trans As SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0) As Integer

        ' Both conditions must hold, so for JimushoID X with OutputNumber 3, rows 1, 2 and 4 of X
        ' stay in place. This uses the same two conditions as SelectInfo2, which therefore shows
        ' exactly what will be removed.
        Dim prmcol As New ParameterCollection
        Dim WHERE As String = ""

        WHERE &= "DELETE FROM M_ZaiCFGenkinDotobutsuOutput "
        WHERE &= "WHERE (JimushoID = @JimushoID) "
        WHERE &= "AND "
        WHERE &= "(OutputNumber = @OutputNumber)"

        'パラメーター設定
        prmcol.Add("@JimushoID", JimushoID)

        'パラメーター設定
        prmcol.Add("@OutputNumber", OutputNumber)


        ' The same connection rule as the selects applies: trans is forwarded only alongside con.
        If con Is Nothing Then
            Return Me.ExecDelete(WHERE, prmcol, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, WHERE, prmcol, DataVersion)
        End If
    End Function
End Class
