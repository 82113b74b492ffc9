' Reads rows of the M_ZaiKbnNameInfo table for one JimushoID, restricted to fixed KbnNameID values
' and in two methods also to a single KbnNameItemID. Each public method builds its SQL text in a
' StringBuilder, binds the caller's values through a DacBase.ParameterCollection, and hands both
' to the inherited ExecSelect. The caller's connection and transaction are passed through when a
' connection is given; otherwise the overload without them is used. ExecSelect receives
' GetKbnNameInfoData as a delegate for the result set, so every method returns a
' ZaiKbnNameInfoData with case-sensitive comparison. All results are ordered by KbnNameItemID.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data
Imports System.Data.SqlClient


''' <summary>
''' Every query method shares one shape: build the SQL, add parameters, then choose the ExecSelect
''' overload by whether a connection was supplied.
''' </summary>
<ClassVersion("1.2.0")>
Public Class ZaiCfKbnNameInfoDac
Inherits ZaiKbnNameInfoDac

Public Function SelectKbnNameInfo(jimushoID As String, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional dataVersion As Integer = 0) As DataSet
    'SQL文の作成 
    Dim sb As StringBuilder = New StringBuilder()
    sb.Append("SELECT *")
    sb.Append("From M_ZaiKbnNameInfo as KNI ")
    ' The parentheses around the OR group are required because AND binds tighter than OR. Without
    ' them, a row of another JimushoID whose KbnNameID is 23, 22 or 24 would also match, and only
    ' KbnNameID 38 would stay limited to @JimushoID.
    sb.Append("where KNI.JimushoID = @JimushoID AND ")
    sb.Append("	    (KNI.KbnNameID = 38 OR ")
    sb.Append("	     KNI.KbnNameID = 23 OR ")
    sb.Append("	     KNI.KbnNameID = 22 OR ")
    sb.Append("      KNI.KbnNameID = 24) ")
    ' Rows from all four KbnNameID values are sorted together only by KbnNameItemID. For example,
    ' item 1 of ID 22 and item 1 of ID 38 end up next to each other, and the query leaves their
    ' relative order unspecified.
    sb.Append("Order by KNI.KbnNameItemID")

    'パラメータのセット
    Dim param As DacBase.ParameterCollection = New DacBase.ParameterCollection
    ' The name must match @JimushoID in the SQL text exactly. The value is bound as a parameter
    ' rather than concatenated into the statement.
    param.Add("@JimushoID", jimushoID)


    ' When con is Nothing, trans is not passed on at all. When con is set, trans is passed as
    ' given, including Nothing.
    If con Is Nothing Then
        'DataBaseからのデータ取得:ExecSelect(SQL,パラメータ,データセット) 
        Return ExecSelect(sb.ToString(), param, AddressOf GetKbnNameInfoData, dataVersion)
    Else
        Return ExecSelect(con, trans, sb.ToString(), param, AddressOf GetKbnNameInfoData, dataVersion)
    End If

End Function

Public Function SelectInfoKbnName23(jimushoID As String, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional dataVersion As Integer = 0) As DataSet
    'SQL文の作成 
    Dim sb As StringBuilder = New StringBuilder()
    ' The fragments are concatenated with no separator, so each one keeps its own trailing comma
    ' or space. If a column is added or removed, the last column before From must keep its
    ' trailing space and drop its comma.
    sb.Append("SELECT JimushoID,")
    sb.Append("       KbnNameID,")
    sb.Append("       KbnNameItemID,")
    sb.Append("       KbnName,")
    sb.Append("       KbnNameItemName1,")
    sb.Append("       KbnNameItemName2,")
    sb.Append("       KbnNameItemName3 ")
    sb.Append("From M_ZaiKbnNameInfo ")
    sb.Append("Where M_ZaiKbnNameInfo.JimushoID = @JimushoID AND ")
    sb.Append("	     M_ZaiKbnNameInfo.KbnNameID = 23 ")
    sb.Append("Order by M_ZaiKbnNameInfo.KbnNameItemID")


    'パラメータのセット
    Dim param As DacBase.ParameterCollection = New DacBase.ParameterCollection
    param.Add("@JimushoID", jimushoID)

    If con Is Nothing Then
        'DataBaseからのデータ取得:ExecSelect(SQL,パラメータ,データセット) 
        Return ExecSelect(sb.ToString(), param, AddressOf GetKbnNameInfoData, dataVersion)
    Else
        Return ExecSelect(con, trans, sb.ToString(), param, AddressOf GetKbnNameInfoData, dataVersion)
    End If

End Function

Public Function SelectInfoKbnName24(jimushoID As String, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional dataVersion As Integer = 0) As DataSet
    'SQL文の作成 
    Dim sb As StringBuilder = New StringBuilder()
    sb.Append("SELECT JimushoID,")
    sb.Append("       KbnNameID,")
    sb.Append("       KbnNameItemID,")
    sb.Append("       KbnName,")
    sb.Append("       KbnNameItemName1,")
    sb.Append("       KbnNameItemName2,")
    sb.Append("       KbnNameItemName3 ")
    sb.Append("From M_ZaiKbnNameInfo ")
    sb.Append("Where M_ZaiKbnNameInfo.JimushoID = @JimushoID AND ")
    sb.Append("	     M_ZaiKbnNameInfo.KbnNameID = 24 ")
    sb.Append("Order by M_ZaiKbnNameInfo.KbnNameItemID")


    'パラメータのセット
    Dim param As DacBase.ParameterCollection = New DacBase.ParameterCollection
    param.Add("@JimushoID", jimushoID)

    If con Is Nothing Then
        'DataBaseからのデータ取得:ExecSelect(SQL,パラメータ,データセット) 
        Return ExecSelect(sb.ToString(), param, AddressOf GetKbnNameInfoData, dataVersion)
    Else
        Return ExecSelect(con, trans, sb.ToString(), param, AddressOf GetKbnNameInfoData, dataVersion)
    End If

End Function

''' <summary>
''' Unlike the numbered queries for 23, 24 and 38, this one returns every column. KbnNameID 25 is
''' also not part of the combined query in SelectKbnNameInfo.
''' </summary>
Public Function SelectInfoKbnName25(jimushoID As String, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional dataVersion As Integer = 0) As DataSet
    'SQL文の作成 
    Dim sb As StringBuilder = New StringBuilder()
    sb.Append("SELECT *")
    sb.Append("From M_ZaiKbnNameInfo ")
    sb.Append("where M_ZaiKbnNameInfo.JimushoID = @JimushoID AND ")
    sb.Append("	    M_ZaiKbnNameInfo.KbnNameID = 25 ")
    sb.Append("Order by M_ZaiKbnNameInfo.KbnNameItemID")


    'パラメータのセット
    Dim param As DacBase.ParameterCollection = New DacBase.ParameterCollection
    param.Add("@JimushoID", jimushoID)

    If con Is Nothing Then
        'DataBaseからのデータ取得:ExecSelect(SQL,パラメータ,データセット) 
        Return ExecSelect(sb.ToString(), param, AddressOf GetKbnNameInfoData, dataVersion)
    Else
        Return ExecSelect(con, trans, sb.ToString(), param, AddressOf GetKbnNameInfoData, dataVersion)
    End If

End Function

Public Function SelectInfoKbnName38(jimushoID As String, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional dataVersion As Integer = 0) As DataSet
    'SQL文の作成 
    Dim sb As StringBuilder = New StringBuilder()
    sb.Append("SELECT JimushoID,")
    sb.Append("       KbnNameID,")
    sb.Append("       KbnNameItemID,")
    sb.Append("       KbnName,")
    sb.Append("       KbnNameItemName1,")
    sb.Append("       KbnNameItemName2,")
    sb.Append("       KbnNameItemName3 ")
    sb.Append("From M_ZaiKbnNameInfo ")
    sb.Append("Where M_ZaiKbnNameInfo.JimushoID = @JimushoID AND ")
    sb.Append("	     M_ZaiKbnNameInfo.KbnNameID = 38 ")
    sb.Append("Order by M_ZaiKbnNameInfo.KbnNameItemID")


    'パラメータのセット
    Dim param As DacBase.ParameterCollection = New DacBase.ParameterCollection
    param.Add("@JimushoID", jimushoID)

    If con Is Nothing Then
        'DataBaseからのデータ取得:ExecSelect(SQL,パラメータ,データセット) 
        Return ExecSelect(sb.ToString(), param, AddressOf GetKbnNameInfoData, dataVersion)
    Else
        Return ExecSelect(con, trans, sb.ToString(), param, AddressOf GetKbnNameInfoData, dataVersion)
    End If
End Function
''' <summary>
''' The inyoKbn value is compared with KbnNameItemID inside KbnNameID 24. Every returned row
''' therefore shares the same item ID, so the ORDER BY does not decide the order among them.
''' </summary>
Public Function SelectInfoKbnName24InyoKbn(jimushoID As String, inyoKbn As String, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional dataVersion As Integer = 0) As DataSet
    'SQL文の作成 
    Dim sb As StringBuilder = New StringBuilder()
    sb.Append("SELECT JimushoID,")
    sb.Append("       KbnNameID,")
    sb.Append("       KbnNameItemID,")
    sb.Append("       KbnName,")
    sb.Append("       KbnNameItemName1,")
    sb.Append("       KbnNameItemName2,")
    sb.Append("       KbnNameItemName3 ")
    sb.Append("From M_ZaiKbnNameInfo ")
    sb.Append("Where M_ZaiKbnNameInfo.JimushoID = @JimushoID AND ")
    ' The statement references @inyoKbn, so the collection must carry an entry with exactly that
    ' name, as added below.
    sb.Append("	     M_ZaiKbnNameInfo.KbnNameItemID = @inyoKbn AND ")
    sb.Append("	     M_ZaiKbnNameInfo.KbnNameID = 24 ")
    sb.Append("Order by M_ZaiKbnNameInfo.KbnNameItemID")

    'パラメータのセット
    Dim param As DacBase.ParameterCollection = New DacBase.ParameterCollection
    param.Add("@JimushoID", jimushoID)
    param.Add("@inyoKbn", inyoKbn)

    If con Is Nothing Then
        'DataBaseからのデータ取得:ExecSelect(SQL,パラメータ,データセット) 
        Return ExecSelect(sb.ToString(), param, AddressOf GetKbnNameInfoData, dataVersion)
    Else
        Return ExecSelect(con, trans, sb.ToString(), param, AddressOf GetKbnNameInfoData, dataVersion)
    End If

End Function
''' <summary>
''' This method works like SelectInfoKbnName24InyoKbn, but for KbnNameID 38. The shikibetsuKamokuKbn
''' value is matched against KbnNameItemID.
''' </summary>
Public Function SelectInfoKbnName38andShikibetsuKamokuKbn(jimushoID As String, shikibetsuKamokuKbn As String, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional dataVersion As Integer = 0) As DataSet
    'SQL文の作成 
    Dim sb As StringBuilder = New StringBuilder()
    sb.Append("SELECT JimushoID,")
    sb.Append("       KbnNameID,")
    sb.Append("       KbnNameItemID,")
    sb.Append("       KbnName,")
    sb.Append("       KbnNameItemName1,")
    sb.Append("       KbnNameItemName2,")
    sb.Append("       KbnNameItemName3 ")
    sb.Append("From M_ZaiKbnNameInfo ")
    sb.Append("Where M_ZaiKbnNameInfo.JimushoID = @JimushoID AND ")
    ' The parameter placeholder is spelled @shikibetuskamokukbn, which differs from the argument
    ' name. The Add call below must use this same spelling.
    sb.Append("	     M_ZaiKbnNameInfo.KbnNameItemID = @shikibetuskamokukbn AND ")
    sb.Append("	     M_ZaiKbnNameInfo.KbnNameID = 38 ")
    sb.Append("Order by M_ZaiKbnNameInfo.KbnNameItemID")
    'パラメータのセット
    Dim param As DacBase.ParameterCollection = New DacBase.ParameterCollection
    param.Add("@JimushoID", jimushoID)
    param.Add("@shikibetuskamokukbn", shikibetsuKamokuKbn)

    If con Is Nothing Then
        'DataBaseからのデータ取得:ExecSelect(SQL,パラメータ,データセット) 
        Return ExecSelect(sb.ToString(), param, AddressOf GetKbnNameInfoData, dataVersion)
    Else
        Return ExecSelect(con, trans, sb.ToString(), param, AddressOf GetKbnNameInfoData, dataVersion)
    End If

End Function

''' <summary>
''' ExecSelect calls this factory to get the DataSet it fills. A new ZaiKbnNameInfoData is created
''' on each call, so results from separate queries never share an instance. Setting CaseSensitive to
''' True makes string comparisons in the set, such as row filters and Select expressions,
''' distinguish upper and lower case.
''' </summary>
Private Function GetKbnNameInfoData() As DataSet
    '定義したDataSetをインスタンス()
    Dim dataSet As ZaiKbnNameInfoData = New ZaiKbnNameInfoData
    '小文字大文字を区別する
    dataSet.CaseSensitive = True
    'データセットを返す
    Return dataSet
End Function
End Class
