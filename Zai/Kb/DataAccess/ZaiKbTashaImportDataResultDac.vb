' Runs two read-only queries for the third sheet (parts three and five) of the nationwide form,
' each loading its SQL text from an embedded resource, binding the client's JimushoID and NaibuID
' and filling a typed data set built by a private factory. Each query runs either without a
' connection argument or, when the caller passes one, on the caller's connection and transaction,
' so it can take part in a larger unit of work.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Kb.Data

''' <summary>
''' 他者取入のアクセスクラス
''' </summary>
''' <remarks>
''' </remarks>
<ClassVersionAttribute("1.9.80")>
Public Class ZaiKbTashaImportDataResultDac
    Inherits DacBase

    ''' <summary>
    ''' [全国版]第三面(その三)データの取得
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="kessanKbn"></param>
    ''' <param name="bumonOutputKbn">部門出力 有:true 無:false</param>
    ''' <param name="con">接続開始されているインスタンス(指定の無い場合 Nothing)</param>
    ''' <param name="trans">Transaction(指定の無い場合 Nothing)</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetMap3TokiData(ByVal userContext As UserContextData, kessanKbn As Boolean, bumonOutputKbn As Boolean, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = Nothing) As CZaiKbMap3TokiData
        Dim sql As String
        ' The resource is looked up in this type's namespace and decoded as Shift-JIS; if it is
        ' not embedded, GetManifestResourceStream returns Nothing and the StreamReader constructor
        ' throws.
        Using sr As New IO.StreamReader(Me.GetType.Assembly.GetManifestResourceStream(Me.GetType, "GetMap3TokiData.sql"), Text.Encoding.GetEncoding("Shift-Jis"))
            sql = sr.ReadToEnd
        End Using

        Dim paramList As New DacBase.ParameterCollection
        paramList.Add("@JimushoiD", userContext.JimushoID)
        paramList.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        paramList.Add("@KessanKbn", kessanKbn)
        paramList.Add("@BumonOutputKbn", bumonOutputKbn)
        ' @Ari and @Nashi are always opposite flags: kessanKbn True gives Ari 1 and Nashi 0, False
        ' gives Ari 0 and Nashi 1, alongside the raw @KessanKbn value.
        If kessanKbn = True Then
            paramList.Add("@Ari", 1)
            paramList.Add("@Nashi", 0)
        Else
            paramList.Add("@Ari", 0)
            paramList.Add("@Nashi", 1)
        End If
        ' Without a connection the ExecSelect overload that takes none is used; trans is only
        ' passed along with a caller's connection, and an omitted dataVersion arrives as 0.
        If con Is Nothing Then
            Return CType(ExecSelect(sql, paramList, AddressOf GetMap3TokiDataSet, dataVersion), CZaiKbMap3TokiData)
        Else
            Return CType(ExecSelect(con, trans, sql, paramList, AddressOf GetMap3TokiDataSet, dataVersion), CZaiKbMap3TokiData)
        End If
    End Function

    Private Function GetMap3TokiDataSet() As DataSet
        Dim ds As New CZaiKbMap3TokiData
        ' This factory is handed to ExecSelect as a delegate and returns a new typed data set set
        ' to case-sensitive string comparison, which the caller above casts back to the typed
        ' class.
        DataSetUtil.SetCaseSensitive(ds, True)

        Return ds
    End Function

    ''' <summary>
    ''' [全国版]第三面(その五)データの取得
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="con">接続開始されているインスタンス(指定の無い場合 Nothing)</param>
    ''' <param name="trans">Transaction(指定の無い場合 Nothing)</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetMap3GokiData(ByVal userContext As UserContextData, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = Nothing) As CZaiKbMap3GokiData
        Dim sql As String
        Using sr As New IO.StreamReader(Me.GetType.Assembly.GetManifestResourceStream(Me.GetType, "GetMap3GokiData.sql"), Text.Encoding.GetEncoding("Shift-Jis"))
            sql = sr.ReadToEnd
        End Using

        Dim paramList As New DacBase.ParameterCollection
        paramList.Add("@JimushoiD", userContext.JimushoID)
        paramList.Add("@NaibuID", userContext.Komonsaki.NaibuID)

        ' Same connection choice as the part-three query; this query binds only the two client
        ' keys.
        If con Is Nothing Then
            Return CType(ExecSelect(sql, paramList, AddressOf GetMap3GokiDataSet, dataVersion), CZaiKbMap3GokiData)
        Else
            Return CType(ExecSelect(con, trans, sql, paramList, AddressOf GetMap3GokiDataSet, dataVersion), CZaiKbMap3GokiData)
        End If
    End Function

    Private Function GetMap3GokiDataSet() As DataSet
        Dim ds As New CZaiKbMap3GokiData
        DataSetUtil.SetCaseSensitive(ds, True)

        Return ds
    End Function

End Class
