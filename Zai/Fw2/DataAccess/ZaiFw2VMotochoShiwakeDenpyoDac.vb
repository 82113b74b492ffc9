' Searches V_ZaiMotochoShiwakeDenpyo for the office and client taken from the user context,
' narrowed by a condition string that the caller supplies. The rows are filled into a
' case-sensitive CZaiMotochoShiwakeDenpyoData.
#Region " Imports "

Imports System.Text
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw2
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess


#End Region

Public Class ZaiFw2VMotochoShiwakeDenpyoDac
    Inherits VZaiMotochoShiwakeDenpyoDac

    ''' <summary>
    ''' ユーザーコンテキストの事務所ID・内部IDにてV_ZaiMotochoShiwakeDenpyoを検索する
    ''' </summary>
    ''' <param name="userContext">データベース接続等のユーザーコンテキスト情報</param>
    ''' <param name="con">SQL接続オブジェクト。指定されない時は自身で接続処理を行う</param>
    ''' <param name="trans">SQLトランザクションオブジェクト。指定されない時は何もしない</param>
    ''' <param name="DataVersion">データバージョン                                      </param>
    ''' <returns>該当データが存在する時はデータが格納されたCZaiMotochoShiwakeDenpyoData、存在しない場合は0件のデータ</returns>
    ''' <remarks></remarks>
    Public Function SelectInfoFw2SearchMotocho(ByVal userContext As Framework.Data.UserContextData, ByVal sqlString As String, _
                                              Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                              Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                              Optional ByVal DataVersion As Integer = 0, _
                                              Optional ByVal orderByFlg As Boolean = False) As DataSet
        ' sqlString is appended as-is after "AND ", so it must be a complete condition. When the
        ' ORDER BY clause follows, the string also needs trailing whitespace, because nothing is
        ' inserted between the two.
        Dim sql As StringBuilder
        Dim paramCollection As DacBase.ParameterCollection

        sql = New StringBuilder
        sql.Append("SELECT * ")
        sql.Append("FROM ")
        sql.Append("  V_ZaiMotochoShiwakeDenpyo ")
        sql.Append("WHERE ")
        sql.Append("  JimushoID = @JimushoID and NaibuID = @NaibuID AND ")
        sql.Append(sqlString)

        '明細集計の場合、ORDER BY 句をつけない
        If Not (orderByFlg) Then
            sql.Append("ORDER BY ")
            sql.Append("  JiKamokuCodeChar, KessanTsukiKbn, DenpyoDate, DenpyoNumber, InputSortNumber, SerialNumber, IsZeinukiSeparation, JiKariKashiFlg ")
        End If

        Dim sqlstr As String
        sqlstr = sql.ToString()

        paramCollection = New DacBase.ParameterCollection
        ' JimushoID and NaibuID both come from userContext (NaibuID through Komonsaki) and are
        ' bound as parameters, so only the sqlString fragment varies from call to call.
        paramCollection.Add("@JimushoID", userContext.JimushoID)
        paramCollection.Add("@NaibuID", userContext.Komonsaki.NaibuID)

        ' Without con, the overload without a connection runs; otherwise the caller's connection
        ' and transaction are used.
        If con Is Nothing Then
            '接続オブジェクトが渡されない時は、自身で接続処理を行う
            Return ExecSelect(sqlstr, paramCollection, AddressOf GetCZaiMotochoShiwakeDenpyo, DataVersion)
        Else
            '接続オブジェクトが渡された時は、その接続オブジェクトを使用する
            Return ExecSelect(con, trans, sqlstr, paramCollection, AddressOf GetCZaiMotochoShiwakeDenpyo, DataVersion)
        End If
    End Function

    '-------------------------------------------------------------------------------
    '　機能：SELECT結果を返すメソッド
    '-------------------------------------------------------------------------------
    Private Function GetCZaiMotochoShiwakeDenpyo() As DataSet

        ' This factory is handed to ExecSelect by delegate and supplies the empty DataSet that the
        ' rows fill.
        Dim dsRtn As CZaiMotochoShiwakeDenpyoData = New CZaiMotochoShiwakeDenpyoData
        dsRtn.CaseSensitive = True
        Return dsRtn

    End Function

End Class
