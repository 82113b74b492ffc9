' Reads the electronic-ledger history for the current client (the office's JimushoID and the
' context client's NaibuID). It covers slip history, master history, and the list of users who
' appear in either. Each method builds a parameter collection from ZaiSpDenshiChoboInputData,
' turning unset dates into DBNull. The SQL comes either from an embedded resource file read as
' Shift-JIS or from inline text. ExecSelect receives a factory delegate that creates the empty,
' case-sensitive DataSet to fill. When con is Nothing, the overload without a connection is
' called; otherwise the query runs on the given connection and transaction.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection
Imports System.Text

Public Class ZaiSpDenshiChoboHistoryDac
    Inherits ZaiDacBase

    ''' <summary>
    ''' 履歴出力データの取得:
    ''' </summary>
    Public Function GetHistoryOutputData(ByVal userContext As UserContextData, _
                           ByVal denshiChoboInputData As ZaiSpDenshiChoboInputData, _
                           Optional ByVal con As SqlConnection = Nothing, _
                           Optional ByVal trans As SqlTransaction = Nothing, _
                           Optional ByVal dataVersion As Integer = 0) As DataSet
        ' Every query is limited to the office and to the client selected in the user context.
        Dim paramList As New DacBase.ParameterCollection
        paramList.Add("@JimushoID", userContext.JimushoID)
        paramList.Add("@NaibuID", userContext.Komonsaki.NaibuID)


        paramList.Add("@FromMonth", denshiChoboInputData.outputMonthFrom)
        paramList.Add("@ToMonth", denshiChoboInputData.outputMonthTo)
        paramList.Add("@Kikbn", denshiChoboInputData.outputKbn)

        paramList.Add("@KessanShiwakeKbn", denshiChoboInputData.outKessanKbn)


        paramList.Add("@FromNumber", denshiChoboInputData.SerialNumberFrom)
        paramList.Add("@ToNumber", denshiChoboInputData.SerialNumberTo)

        paramList.Add("@SortOrder", denshiChoboInputData.SortOrder)

        ' New Date(0) is DateTime.MinValue, which this input object uses to mean "not set"; an
        ' unset bound is sent as DBNull.
        If denshiChoboInputData.opeDataFrom = New Date(0) Then
            paramList.Add("@OpeFromDate", DBNull.Value)
        Else
            paramList.Add("@OpeFromDate", denshiChoboInputData.opeDataFrom)
        End If
        If denshiChoboInputData.opeDataTo = New Date(0) Then
            paramList.Add("@OpeToDate", DBNull.Value)
        Else
            paramList.Add("@OpeToDate", denshiChoboInputData.opeDataTo)
        End If
        ' Only DenpyoDateFrom decides this branch. If it is unset, both bounds become DBNull even
        ' when DenpyoDateTo has a value; if it is set, DenpyoDateTo is passed as it stands.
        If denshiChoboInputData.DenpyoDateFrom = New Date(0) Then
            paramList.Add("@DenpyoDateFrom", DBNull.Value)
            paramList.Add("@DenpyoDateTo", DBNull.Value)
        Else
            paramList.Add("@DenpyoDateFrom", denshiChoboInputData.DenpyoDateFrom)
            paramList.Add("@DenpyoDateTo", denshiChoboInputData.DenpyoDateTo)
        End If

        ' Two flags become one code: neither flag set gives 0, only the To flag set gives 1, and
        ' the From flag set gives 2 whatever the To flag is. For example, From=True and To=False
        ' gives 2.
        If denshiChoboInputData.DenpyoDateFromKessanKbn = False AndAlso _
            denshiChoboInputData.DenpyoDateToKessanKbn = False Then
            paramList.Add("@DenpyoDateKessanKbn", 0)
        ElseIf denshiChoboInputData.DenpyoDateFromKessanKbn = False Then
            paramList.Add("@DenpyoDateKessanKbn", 1)
        Else
            paramList.Add("@DenpyoDateKessanKbn", 2)
        End If


        paramList.Add("@KingakuFrom", denshiChoboInputData.KingakuFrom)
        paramList.Add("@KingakuTo", denshiChoboInputData.KingakuTo)
        paramList.Add("@OpeUserID", denshiChoboInputData.opeUserID)

        Dim sb As New StringBuilder

        ' The resource name is resolved against the namespace of Me.GetType(), so the SQL file
        ' must be embedded beside this class.
        Dim asm As Assembly = Reflection.Assembly.GetExecutingAssembly()
        Dim strm As Stream = asm.GetManifestResourceStream(Me.GetType(), "ZaiSpHistoryOutputData.sql")
        ' The SQL text is decoded as Shift-JIS, so the embedded file must be saved in that
        ' encoding.
        Dim sr As New StreamReader(strm, System.Text.Encoding.GetEncoding("shift-jis"))
        sb.Append(sr.ReadToEnd())
        sr.Close()
        strm.Close()

        ' The same SQL, parameters and DataSet factory are passed to both overloads; only the
        ' source of the connection differs.
        If con Is Nothing Then
            Return Me.ExecSelect(CommandType.Text, sb.ToString(), paramList, _
                                AddressOf Me.GetCZaiSpHistoryDenpyoDataSet, dataVersion)
        Else
            Return Me.ExecSelect(con, trans, CommandType.Text, sb.ToString(), paramList, _
                                AddressOf Me.GetCZaiSpHistoryDenpyoDataSet, dataVersion)

        End If
    End Function

    ''' <summary>
    ''' Supplies ExecSelect with an empty typed DataSet. Setting CaseSensitive on its table makes
    ''' string comparisons within that table case-sensitive.
    ''' </summary>
    Private Function GetCZaiSpHistoryDenpyoDataSet() As DataSet
        Dim cDs As New CZaiSpHistoryDenpyoData
        CType(cDs.C_ZaiSpHistoryDenpyo, DataTable).CaseSensitive = True
        Return cDs
    End Function


    ''' <summary>
    ''' 履歴マスタ出力データの取得:
    ''' </summary>
    Public Function GeHistorytMasterOutputData(ByVal userContext As UserContextData, _
                           ByVal denshiChoboInputData As ZaiSpDenshiChoboInputData, _
                           Optional ByVal con As SqlConnection = Nothing, _
                           Optional ByVal trans As SqlTransaction = Nothing, _
                           Optional ByVal dataVersion As Integer = 0) As DataSet
        Dim paramList As New DacBase.ParameterCollection
        paramList.Add("@JimushoID", userContext.JimushoID)
        paramList.Add("@NaibuID", userContext.Komonsaki.NaibuID)

        ' Unset operation dates are sent as DBNull, as in GetHistoryOutputData. This query takes
        ' no month, number, slip-date or amount filters.
        If denshiChoboInputData.opeDataFrom = New Date(0) Then
            paramList.Add("@OpeFromDate", DBNull.Value)
        Else
            paramList.Add("@OpeFromDate", denshiChoboInputData.opeDataFrom)
        End If
        If denshiChoboInputData.opeDataTo = New Date(0) Then
            paramList.Add("@OpeToDate", DBNull.Value)
        Else
            paramList.Add("@OpeToDate", denshiChoboInputData.opeDataTo)
        End If

        paramList.Add("@OpeUserID", denshiChoboInputData.opeUserID)
        ' These four booleans are passed to the SQL unchanged.
        paramList.Add("@IsKanjoOut", denshiChoboInputData.IsKanjoKamokuOutput)
        paramList.Add("@IsHojoOut", denshiChoboInputData.IsHojoKamokuOutput)
        paramList.Add("@IsBumonOut", denshiChoboInputData.IsBumonOutput)
        paramList.Add("@IsProjectOut", denshiChoboInputData.IsProjectOutput)

        Dim sb As New StringBuilder


        Dim asm As Assembly = Reflection.Assembly.GetExecutingAssembly()
        Dim strm As Stream = asm.GetManifestResourceStream(Me.GetType(), "ZaiSpHistoryMasterOutputData.sql")
        Dim sr As New StreamReader(strm, System.Text.Encoding.GetEncoding("shift-jis"))
        sb.Append(sr.ReadToEnd())
        sr.Close()
        strm.Close()

        If con Is Nothing Then
            Return Me.ExecSelect(CommandType.Text, sb.ToString(), paramList, _
                                AddressOf Me.GetCZaiSpHistoryMasterDataSet, dataVersion)
        Else
            Return Me.ExecSelect(con, trans, CommandType.Text, sb.ToString(), paramList, _
                                AddressOf Me.GetCZaiSpHistoryMasterDataSet, dataVersion)

        End If
    End Function

    Private Function GetCZaiSpHistoryMasterDataSet() As DataSet
        Dim cDs As New CZaiSpHistoryMasterData
        CType(cDs.C_ZaiSpHistoryMaster, DataTable).CaseSensitive = True
        Return cDs
    End Function

    ''' <summary>履歴出力画面の「操作ユーザID一覧」リストアイテムを取得する</summary>
    Public Function SelectSousaUserList(ByVal userContext As UserContextData, _
                           Optional ByVal con As SqlConnection = Nothing, _
                           Optional ByVal trans As SqlTransaction = Nothing, _
                           Optional ByVal dataVersion As Integer = 0) As DataSet
        Dim sb As New StringBuilder
        ' UNION ALL gathers user IDs from both history tables, and DISTINCT then removes repeats.
        ' A user found in both tables appears once, in UserID order.
        sb.Append("SELECT DISTINCT t1.UserID FROM ")
        sb.Append("	( ")
        sb.Append("		SELECT UserID FROM M_ZaiHistory ")
        sb.Append("		WHERE  JimushoID=@JimushoID ")
        sb.Append("		AND    NaibuID=@NaibuID ")
        sb.Append("		UNION ALL ")
        sb.Append("		SELECT UserID FROM M_ZaiHistoryMaster ")
        sb.Append("		WHERE  JimushoID=@JimushoID ")
        sb.Append("		AND    NaibuID=@NaibuID ")
        sb.Append("	) AS t1 ")
        sb.Append("ORDER BY t1.UserID ")

        Dim paramList As New DacBase.ParameterCollection
        paramList.Add("@JimushoID", userContext.JimushoID)
        paramList.Add("@NaibuID", userContext.Komonsaki.NaibuID)

        If con Is Nothing Then
            ' The dataVersion argument is not forwarded; 0 is always passed.
            Return Me.ExecSelect(sb.ToString(), paramList, _
                                AddressOf Me.GetSousaUserData, 0)
        Else
            Return Me.ExecSelect(con, trans, sb.ToString(), paramList, _
                                AddressOf Me.GetSousaUserData, 0)

        End If
    End Function


    ''' <summary>
    ''' The result table is named SousaUserList. Case sensitivity is set on the whole DataSet, so
    ''' IDs that differ only in letter case are treated as different.
    ''' </summary>
    Private Function GetSousaUserData() As DataSet
        Dim cDs As New DataSet()
        cDs.Tables.Add("SousaUserList")
        cDs.CaseSensitive = True
        Return cDs
    End Function

End Class
