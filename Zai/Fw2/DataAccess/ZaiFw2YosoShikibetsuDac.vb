' Reads element-identification rows from M_ZaiYosoShikibetsu for one office. One overload always
' asks for the same four identifiers and returns four columns. The other takes the identifiers
' from an array, binds each one as its own parameter, and selects a column list taken from
' GetColumnInfos against a table name that carries the %NENDO% token. Both fill an empty
' case-sensitive dataset created by the private GetYosoShikibetsu factory.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <remarks>
''' 共通_要素識別(M_ZaiYosoShikibetsu)のためのDacクラス
''' </remarks>
''' <history>
''' [作成者]Version 1.0.0
''' [作成日]2013/09/19
'''--------------------------------------------------------------------
''' [作成日]2013/11/30
''' [変更理由]
'''     [INAI_1871]-0
''' [作成日]2013/11/29
''' [変更理由]
'''     [INAI_2035]-0
''' </history>
<ClassVersionAttribute("1.9.0")> _
Public Class ZaiFw2YosoShikibetsuDac
    Inherits ZaiYosoShikibetsuDac

#Region "検索"

#Region "SQL"

    ''' ----------------------------------------------------------------------------
    ''' <summary>
    ''' 共通_要素識別(M_ZaiYosoShikibetsu)
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="con">トランザクションコネクション[SqlClient.SqlConnection]</param>
    ''' <param name="trans">SQLトランザクション[SqlClient.SqlTransaction]</param>
    ''' <param name="dataVersion">データバージョン[Integer]</param>
    ''' <returns>データセット[DataSet]</returns>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' [作成者]Version 1.0.0
    ''' [作成日]2013/09/19
    ''' </history>
    '''-------------------------------------------------------------------------
    Public Function SelectInfoFw2ByYosoShikibetsuID(ByVal jimushoID As String, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As DataSet
        Dim query As New System.Text.StringBuilder
        Dim parameters As New ParameterCollection
        '2013/11/29 INAI_2035 add
        query.Append("SELECT JimushoID,YosoShikibetsuID,KamokuKbn,YosoKbn ")
        '2013/11/29 INAI_2035 del
        query.Append("FROM M_ZaiYosoShikibetsu ")
        query.Append("WHERE JimushoID = @JimushoID ")
        query.Append("AND ")
        ' The four identifiers are literals in the SQL text, so the office ID is the only
        ' parameter in this overload.
        query.Append("YosoShikibetsuID IN ('KariukeShohizei','KaribaraiShohizei','RangeBS','RangeShueki') ")
        parameters.Add("@JimushoID", jimushoID)
        If con Is Nothing Then
            Return ExecSelect(query.ToString(), parameters, AddressOf GetYosoShikibetsu, dataVersion)
        Else
            Return ExecSelect(con, trans, query.ToString(), parameters, AddressOf GetYosoShikibetsu, dataVersion)
        End If
    End Function

    ''' <summary>
    ''' yosoShikibetsuID must not be Nothing, because its Length is read; an empty array is allowed
    ''' and is handled below.
    ''' </summary>
    Public Function SelectInfoFw2ByYosoShikibetsuID(ByVal jimushoID As String, ByVal yosoShikibetsuID() As String, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As DataSet
        Dim query As New System.Text.StringBuilder
        Dim parameters As New ParameterCollection
        ' GetColumnInfos is given the typed dataset and the table name. Its entries are treated as
        ' strings and stripped of "@" below before being joined into the select list.
        Dim columns As ArrayList = GetColumnInfos(New Zai.Fw.Data.ZaiYosoShikibetsuData, True, "M_ZaiYosoShikibetsu")

        'ネンドテーブルを取得対象として変更するために，@を削除する
        For i As Integer = 0 To columns.Count - 1 Step 1
            columns(i) = DirectCast(columns(i), String).Replace("@", String.Empty)
        Next

        query.Append("SELECT ")
        ' The stripped names are joined with commas to form the select list, and %NENDO% stays in
        ' the table name as plain text.
        query.AppendFormat(" {0} FROM M_ZaiYosoShikibetsu%NENDO% ", String.Join(", ", DirectCast(columns.ToArray(GetType(String)), String())))
        query.Append(" WHERE JimushoID = @JimushoID ")
        query.Append(" AND ")

        Dim idParameterNames As New List(Of String)
        ' Each identifier gets its own numbered parameter instead of being written into the SQL,
        ' and an element that is Nothing is bound as an empty string. Example: {"RangeBS",
        ' Nothing} gives IN (@YosoShikibetsuID0, @YosoShikibetsuID1), bound to "RangeBS" and "".
        For j As Integer = 0 To yosoShikibetsuID.Length - 1
            Dim parameterName As String = "@YosoShikibetsuID" & j.ToString()
            idParameterNames.Add(parameterName)
            parameters.Add(parameterName, If(yosoShikibetsuID(j), String.Empty))
        Next
        ' An empty array would leave IN (), which SQL Server rejects. The literal '' keeps the
        ' query valid, and it then matches only rows whose identifier is an empty string.
        If idParameterNames.Count = 0 Then
            idParameterNames.Add("''")
        End If
        query.AppendFormat(" YosoShikibetsuID IN ({0}) ", String.Join(", ", idParameterNames))

        parameters.Add("@JimushoID", jimushoID)
        If con Is Nothing Then
            Return MyBase.ExecSelect(query.ToString(), parameters, AddressOf GetYosoShikibetsu, dataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, query.ToString(), parameters, AddressOf GetYosoShikibetsu, dataVersion)
        End If

    End Function

#End Region

    ''' ----------------------------------------------------------------------------
    ''' <summary>
    ''' 共通_要素識別データセット取得
    ''' </summary>
    ''' <returns>[DataSet]共通_要素識別データセット</returns>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' [作成者]Version 1.0.0
    ''' [作成日]2013/09/19
    ''' </history>
    '''-------------------------------------------------------------------------
    Private Function GetYosoShikibetsu() As DataSet
        ' Returns a new ZaiYosoShikibetsuData with CaseSensitive set; both search overloads fill
        ' it.
        Dim data As New Zai.Fw.Data.ZaiYosoShikibetsuData
        data.CaseSensitive = True
        Return data
    End Function

#End Region

End Class
