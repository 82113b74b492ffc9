' Deletes rows from M_ZaiBumonYosan that match an office ID and internal ID, narrowed further by
' one BumonNaibuID, by a list of BumonNaibuIDs, or by a kikbn value. Each method puts its SQL text
' and a DacBase.ParameterCollection together and passes them to the inherited ExecDelete. When con
' is Nothing, the method calls the overload that takes no connection. Otherwise it passes the
' caller's connection and transaction, so the delete runs inside that transaction. The dataVersion
' argument goes through unchanged, and each method returns the integer that ExecDelete gives back.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports System.Data.SqlClient

<ClassVersionAttribute("11.0.0")> _
Public Class ZaiFw2BumonYosanDac
    Inherits Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiBumonYosanDac


#Region "UPDATE"

    ''' <summary>
    '''  M_ZaiBumonYosanテーブルの指定されたキーのレコードを削除します
    ''' </summary>
    Public Overloads Function DeleteInfoFw2BumonNaibuID(ByVal jimushoID As String, _
                                            ByVal naibuID As Integer, _
                                            ByVal bumonNaibuID As Integer, _
                                            Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                            Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As Integer


        ' The three conditions are joined with AND, so a row must match all of them. The trailing
        ' space on each fragment keeps the tokens apart once they are concatenated.
        Dim sql As New System.Text.StringBuilder()

        sql.Append("DELETE ")
        sql.Append("FROM M_ZaiBumonYosan ")
        sql.Append("WHERE ")
        sql.Append("JimushoID = @jimushoID AND ")
        sql.Append("NaibuID = @naibuID AND ")
        sql.Append("BumonNaibuID = @BumonNaibuID")

        ' The names added here must match the placeholders in the SQL text above, including
        ' "@BumonNaibuID" as written there.
        Dim param As New DacBase.ParameterCollection
        param.Add("@jimushoID", jimushoID)
        param.Add("@naibuID", naibuID)
        param.Add("@BumonNaibuID", bumonNaibuID)

        ' Only con decides which ExecDelete overload is called. A transaction passed without a
        ' connection is ignored.
        If con Is Nothing Then
            Return MyBase.ExecDelete(sql.ToString, param, dataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, sql.ToString, param, dataVersion)
        End If

    End Function


    ''' <summary>
    '''  M_ZaiBumonYosanテーブルの指定されたキーのレコードを削除します
    ''' </summary>
    ''' <param name="bumonNaibuIDList">部門内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    Public Overloads Function DeleteInfoFw2BumonNaibuIDIkkatsu(ByVal jimushoID As String, _
                                            ByVal naibuID As Integer, _
                                            ByVal bumonNaibuIDList As List(Of String), _
                                            Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                            Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As Integer


        Dim sql As New System.Text.StringBuilder()

        sql.Append("DELETE ")
        sql.Append("FROM M_ZaiBumonYosan ")
        sql.Append("WHERE ")
        sql.Append("JimushoID = @jimushoID AND ")
        sql.Append("NaibuID = @naibuID AND ")
        'BumonNaibuIDは複数
        Dim bumonParamNames As New List(Of String)
        ' Makes one numbered placeholder per list element. For example, three IDs give
        ' @BumonNaibuID0, @BumonNaibuID1 and @BumonNaibuID2, and the next step appends
        ' "BumonNaibuID IN(@BumonNaibuID0,@BumonNaibuID1,@BumonNaibuID2)". The IDs stay as
        ' parameters instead of being pasted into the SQL.
        For i As Integer = 0 To bumonNaibuIDList.Count - 1
            bumonParamNames.Add("@BumonNaibuID" & i.ToString())
        Next
        sql.AppendFormat("BumonNaibuID IN({0})", String.Join(",", bumonParamNames.ToArray()))

        Dim param As New DacBase.ParameterCollection
        param.Add("@jimushoID", jimushoID)
        param.Add("@naibuID", naibuID)
        ' Walks the same indexes as the placeholder loop, so element i is bound to placeholder i.
        ' The values are bound as the strings held in the list.
        For i As Integer = 0 To bumonNaibuIDList.Count - 1
            param.Add(bumonParamNames(i), bumonNaibuIDList(i))
        Next

        If con Is Nothing Then
            Return MyBase.ExecDelete(sql.ToString, param, dataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, sql.ToString, param, dataVersion)
        End If

    End Function

#End Region

#Region "N-2編集「期区分を追加」"
    ''' <summary>
    '''  部門別予算テーブルの指定されたキーのレコードを削除します
    ''' </summary>
    Public Overloads Function DeleteInfoFw2kikbn(ByVal jimushoID As String, _
                                           ByVal naibuID As Integer, _
                                            ByVal kikbn As Integer, _
                                           Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                           Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                                Optional ByVal DataVersion As Integer = 0) As Integer

        ' These parameter names are spelled with different casing from the other methods, but they
        ' match the placeholders in this method's own SQL text.
        Dim param As New DacBase.ParameterCollection
        param.Add("@JimushoID", jimushoID)
        param.Add("@NaibuID", naibuID)
        param.Add("@kikbn", kikbn)

        Dim ret As Integer = 0
        If con Is Nothing Then
            ret = MyBase.ExecDelete("DELETE FROM M_ZaiBumonYosan WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND kikbn = @kikbn", param, DataVersion)
        Else
            ret = MyBase.ExecDelete(con, trans, "DELETE FROM M_ZaiBumonYosan WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND kikbn = @kikbn", param, DataVersion)
        End If
        Return ret

    End Function
#End Region

End Class
