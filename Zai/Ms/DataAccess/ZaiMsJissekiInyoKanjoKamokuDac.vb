' Reads account-item rows from M_ZaiKanjoKamoku for one office and one client key. Two variants
' share a base filter of ShiyoKbn '1' and add one extra condition: BSPLKbn 'P' in one,
' BumonShiyoKbn 1 in the other. Each builds parameterised SQL and passes it to the inherited
' ExecSelect. ExecSelect also receives GetZaiJissekiInjoKanjoKamokuSet, which supplies the typed
' ZaiKanjoKamokuData that gets filled. When the caller passes a connection, the query runs on that
' connection and transaction; otherwise the connection-less overload of ExecSelect is used.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports System.Data.SqlClient
Imports System.Text

''' <summary>
''' 【財務】会計科目Daoクラス
''' </summary>
<ClassVersion("1.9.0")>
Public Class ZaiMsJissekiInyoKanjoKamokuDac
    Inherits ZaiKanjoKamokuDac
    '----------------------------------------------------------------------------------
    ' ユースケース単位のメソッド
    '----------------------------------------------------------------------------------
    ''' <summary>
    ''' 【財務】実績引用　勘定科目の取得
    ''' </summary>
    ''' <param name="con">コネクション                </param>
    ''' <param name="trans">トランザクション           </param>
    ''' <param name="dataVersion">データバージョン </param>
    Function SelectInfoMsKanjoKamoku(ByVal jimushoID As String,
                                ByVal naibuID As Integer,
                                Optional ByVal con As SqlConnection = Nothing,
                                Optional ByVal trans As SqlTransaction = Nothing,
                                Optional ByVal dataVersion As Integer = 0) As DataSet

        ' @JimushoID and @NaibuID in the SQL text are filled from this collection, so the names
        ' added below must match those placeholders exactly.
        Dim cmdParms As ParameterCollection = New ParameterCollection

        Dim sql As StringBuilder = New StringBuilder
        sql.Append("SELECT * ")
        sql.Append("FROM M_ZaiKanjoKamoku ")
        sql.Append("WHERE M_ZaiKanjoKamoku.JimushoID = @JimushoID ")
        sql.Append("AND M_ZaiKanjoKamoku.NaibuID = @NaibuID ")
        ' ShiyoKbn is compared with the string '1', while the Bumon variant compares BumonShiyoKbn
        ' with the number 1; keep each literal's type as it is when editing these filters.
        sql.Append("AND M_ZaiKanjoKamoku.ShiyoKbn = '1' ")
        ' This condition is the only difference from SelectInfoMsKanjoKamokuBumon, so rows with
        ' ShiyoKbn '1' but any other BSPLKbn are left out here.
        sql.Append("AND M_ZaiKanjoKamoku.BSPLKbn = 'P' ")
        cmdParms.Add("@JimushoID", jimushoID)
        cmdParms.Add("@NaibuID", naibuID)

        ' trans is used only together with con; when con is Nothing, any transaction passed in is
        ' ignored.
        If con Is Nothing Then
            ' A factory delegate is passed rather than a DataSet, so every call gets a fresh
            ' ZaiKanjoKamokuData to fill.
            Return ExecSelect(sql.ToString, cmdParms, AddressOf GetZaiJissekiInjoKanjoKamokuSet, dataVersion)
        Else
            Return ExecSelect(con, trans, sql.ToString, cmdParms, AddressOf GetZaiJissekiInjoKanjoKamokuSet, dataVersion)
        End If

    End Function

    ''' <summary>
    ''' 【財務】実績引用　部門用 勘定科目の取得
    ''' </summary>
    ''' <param name="con">コネクション                </param>
    ''' <param name="trans">トランザクション           </param>
    ''' <param name="dataVersion">データバージョン </param>
    Function SelectInfoMsKanjoKamokuBumon(ByVal jimushoID As String,
                                ByVal naibuID As Integer,
                                Optional ByVal con As SqlConnection = Nothing,
                                Optional ByVal trans As SqlTransaction = Nothing,
                                Optional ByVal dataVersion As Integer = 0) As DataSet

        Dim cmdParms As ParameterCollection = New ParameterCollection

        Dim sql As StringBuilder = New StringBuilder
        sql.Append("SELECT * ")
        sql.Append("FROM M_ZaiKanjoKamoku ")
        sql.Append("WHERE M_ZaiKanjoKamoku.JimushoID = @JimushoID ")
        sql.Append("AND M_ZaiKanjoKamoku.NaibuID = @NaibuID ")
        sql.Append("AND M_ZaiKanjoKamoku.ShiyoKbn = '1' ")
        ' Takes the place of the BSPLKbn condition, so this list can include rows of any BSPLKbn
        ' as long as BumonShiyoKbn is 1.
        sql.Append("AND M_ZaiKanjoKamoku.BumonShiyoKbn = 1 ")
        cmdParms.Add("@JimushoID", jimushoID)
        cmdParms.Add("@NaibuID", naibuID)

        If con Is Nothing Then
            Return ExecSelect(sql.ToString, cmdParms, AddressOf GetZaiJissekiInjoKanjoKamokuSet, dataVersion)
        Else
            Return ExecSelect(con, trans, sql.ToString, cmdParms, AddressOf GetZaiJissekiInjoKanjoKamokuSet, dataVersion)
        End If

    End Function

    ''' <summary>
    ''' 実績引用用				 	  
    ''' </summary>
    Private Function GetZaiJissekiInjoKanjoKamokuSet() As DataSet
        ' Both public methods reach this through the AddressOf delegate, so they return the same
        ' typed set shape.
        Dim ds As ZaiKanjoKamokuData = New ZaiKanjoKamokuData()
        ' Case-sensitive string comparison is switched on for the M_ZaiKanjoKamoku table only,
        ' which affects later Select expressions, filters and unique constraints on it.
        ds.M_ZaiKanjoKamoku.CaseSensitive = True
        Return ds
    End Function

    '----------------------------------------------------------------------------------
    ' 単一テーブルのメソッド
    '----------------------------------------------------------------------------------
#Region "Select"
#End Region

#Region "Insert"
#End Region

#Region "Update"
#End Region

#Region "Delete"
#End Region

End Class
