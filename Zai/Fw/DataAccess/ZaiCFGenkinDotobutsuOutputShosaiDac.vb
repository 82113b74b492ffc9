' Reads, deletes and writes rows of M_ZaiCFGenkinDotobutsuOutputShosai, matched either on
' JimushoID alone or on four columns: JimushoID, OutputNumber, Renban and KishuKimatsuKbn. Selects
' and deletes each come as two same-named overloads, and the argument count decides which runs.
' Every query method assembles SQL and named parameters, then calls ExecSelect or ExecDelete with
' or without the caller's connection and transaction. Selects hand
' GetZaiCFGenkinDotobutsuOutputShosaiSet to ExecSelect as the factory for the typed
' ZaiCFGenkinDotobutsuOutputShosaiData. Inserts and updates pass the whole DataSet to ZaiDacBase
' untouched.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' Only the JimushoID-level SelectInfo and DeleteInfo overloads implement ZaiDacInterface. The
''' four-column overloads share their names but are reached only through this concrete type, unlike
''' the Output class, which names its extras SelectInfo2 and DeleteInfo2.
''' </summary>
Public Class ZaiCFGenkinDotobutsuOutputShosaiDac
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
            ' This must stay equal to the name of the class built in
            ' GetZaiCFGenkinDotobutsuOutputShosaiSet, which is the same text.
            Return "ZaiCFGenkinDotobutsuOutputShosaiData"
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

        ' Filters on JimushoID only, so detail rows of every OutputNumber, Renban and
        ' KishuKimatsuKbn under that JimushoID are returned together.
        Dim prmcol As New ParameterCollection
        ' WHERE holds the full SELECT statement, not just its condition.
        Dim WHERE As String = ""

        WHERE &= "SELECT * "
        WHERE &= "FROM M_ZaiCFGenkinDotobutsuOutputShosai "
        WHERE &= "where JimushoID = @JimushoID "
        WHERE &= "ORDER BY "
        WHERE &= "JimushoID"

        'パラメーター設定
        prmcol.Add("@JimushoID", JimushoID)


        ' Without con, the connection-less ExecSelect overload runs and trans is discarded, even
        ' if it was supplied.
        If con Is Nothing Then
            Return Me.ExecSelect(WHERE, prmcol, AddressOf GetZaiCFGenkinDotobutsuOutputShosaiSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, WHERE, prmcol, AddressOf GetZaiCFGenkinDotobutsuOutputShosaiSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 主キー指定検索
    ''' </summary>
    ''' <param name="JimushoID"></param>
    ''' <param name="OutputNumber"></param>
    ''' <param name="Renban"></param>
    ''' <param name="KishuKimatsuKbn"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="DataVersion"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SelectInfo(ByVal JimushoID As String, _
ByVal OutputNumber As Integer, ByVal Renban As Integer, ByVal KishuKimatsuKbn As String, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0) As DataSet

        ' All four columns must match. For example, JimushoID X, OutputNumber 2, Renban 5 and a
        ' given KishuKimatsuKbn return only rows carrying all four values, and a row with Renban 6
        ' is skipped. KishuKimatsuKbn is bound as a String, while OutputNumber and Renban are
        ' Integer.
        Dim prmcol As New ParameterCollection
        ' The statement text is built up in WHERE and sent as one string together with prmcol.
        Dim WHERE As String = ""

        WHERE &= "SELECT * "
        WHERE &= "FROM M_ZaiCFGenkinDotobutsuOutputShosai "
        WHERE &= "where JimushoID = @JimushoID "
        WHERE &= "AND "
        WHERE &= "OutputNumber = @OutputNumber "
        WHERE &= "AND "
        WHERE &= "Renban = @Renban "
        WHERE &= "AND "
        WHERE &= "KishuKimatsuKbn = @KishuKimatsuKbn "
        WHERE &= "ORDER BY "
        WHERE &= "JimushoID, "
        WHERE &= "OutputNumber, "
        WHERE &= "Renban, "
        WHERE &= "KishuKimatsuKbn"

        'パラメーター設定
        prmcol.Add("@JimushoID", JimushoID)

        'パラメーター設定
        prmcol.Add("@OutputNumber", OutputNumber)

        'パラメーター設定
        prmcol.Add("@Renban", Renban)

        'パラメーター設定
        prmcol.Add("@KishuKimatsuKbn", KishuKimatsuKbn)


        ' The parameter names in prmcol must match the @names in the text above, since both go to
        ' ExecSelect together.
        If con Is Nothing Then
            Return Me.ExecSelect(WHERE, prmcol, AddressOf GetZaiCFGenkinDotobutsuOutputShosaiSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, WHERE, prmcol, AddressOf GetZaiCFGenkinDotobutsuOutputShosaiSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' データセット作成メソッド
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetZaiCFGenkinDotobutsuOutputShosaiSet() As DataSet

        ' A new, empty typed dataset is created on every call, so results of separate selects
        ' never share an instance.
        Dim ds As New ZaiCFGenkinDotobutsuOutputShosaiData()
        ' Case-sensitive comparisons mean DataTable filters and constraints on this dataset treat
        ' "a" and "A" as different.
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
        ' Forwards to ZaiDacBase.InsertInfo, not to the InsertInfoBulkCopy used by the HojoKamoku
        ' and Kamoku classes, and all arguments pass through unchanged.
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
        ' All arguments pass unchanged to ZaiDacBase.UpdateInfo.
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

        ' Deletes every detail row under the JimushoID across all OutputNumber, Renban and
        ' KishuKimatsuKbn values. These are exactly the rows the JimushoID-level SelectInfo
        ' returns.
        Dim prmcol As New ParameterCollection
        Dim WHERE As String = ""

        WHERE &= "DELETE FROM M_ZaiCFGenkinDotobutsuOutputShosai "
        WHERE &= "WHERE (JimushoID = @JimushoID) "

        'パラメーター設定
        prmcol.Add("@JimushoID", JimushoID)


        ' Passing con without trans still uses the connection overload, with trans forwarded as
        ' Nothing.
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
    ''' <param name="Renban"></param>
    ''' <param name="KishuKimatsuKbn"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="DataVersion"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function DeleteInfo(ByVal JimushoID As String, _
            ByVal OutputNumber As Integer, ByVal Renban As Integer, ByVal KishuKimatsuKbn As String, _
            Optional ByVal con As SqlConnection = Nothing, _
            Optional ByVal trans As SqlTransaction = Nothing, _
            Optional ByVal DataVersion As Integer = 0) As Integer

        ' Removes only rows matching all four values. For example, JimushoID X, OutputNumber 2,
        ' Renban 5 leaves Renban 4, and Renban 5 under OutputNumber 3, untouched.
        Dim prmcol As New ParameterCollection
        ' The conditions use the same four columns and parameter names as the four-column
        ' SelectInfo, so that select previews this delete.
        Dim WHERE As String = ""

        WHERE &= "DELETE FROM M_ZaiCFGenkinDotobutsuOutputShosai "
        WHERE &= "WHERE (JimushoID = @JimushoID) "
        WHERE &= "AND "
        WHERE &= "(OutputNumber = @OutputNumber) "
        WHERE &= "AND "
        WHERE &= "(Renban = @Renban) "
        WHERE &= "AND "
        WHERE &= "(KishuKimatsuKbn = @KishuKimatsuKbn)"

        'パラメーター設定
        prmcol.Add("@JimushoID", JimushoID)

        'パラメーター設定
        prmcol.Add("@OutputNumber", OutputNumber)

        'パラメーター設定
        prmcol.Add("@Renban", Renban)

        'パラメーター設定
        prmcol.Add("@KishuKimatsuKbn", KishuKimatsuKbn)


        ' The result of ExecDelete is returned directly, and the con/trans rule is the same as for
        ' the other methods.
        If con Is Nothing Then
            Return Me.ExecDelete(WHERE, prmcol, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, WHERE, prmcol, DataVersion)
        End If
    End Function
End Class
