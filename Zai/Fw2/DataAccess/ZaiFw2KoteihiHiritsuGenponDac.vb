' Reads and updates template fixed-cost ratios in M_ZaiKoteihiHiritsuGenpon, keyed by office,
' account system, account and pattern, extending the inherited ZaiKoteihiHiritsuGenponDac. Two
' selects return the ratio rows of one pattern, one from the ratio table alone and one joined to
' the account template M_ZaiKanjoKamokuGenpon. Both fill a new ZaiKoteihiHiritsuGenponData from
' GetZaiKoteihiHiritsuGenponData. The update takes that typed dataset back and writes each
' Modified row. Every method uses the caller's connection and transaction only when con is
' supplied.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Imports System.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase

''' =========================================================================
''' <summary>
''' 科目の個別補助科目一覧取得用の個別データアクセス
''' </summary>
''' =========================================================================
<ClassVersionAttribute("1.0.2")>
Public Class ZaiFw2KoteihiHiritsuGenponDac
    Inherits ZaiKoteihiHiritsuGenponDac

#Region "1.固定費データの取得"
    ''' =========================================================================
    ''' <summary>
    ''' 固定費データの取得
    ''' </summary>
    ''' =========================================================================
    Private Function GetZaiKoteihiHiritsuGenponData() As DataSet
        ' Factory handed to ExecSelect by AddressOf. Each call gets a new template-ratio dataset
        ' whose string comparisons distinguish upper and lower case.
        Dim dataSet As New ZaiKoteihiHiritsuGenponData
        dataSet.CaseSensitive = True
        Return dataSet
    End Function
#End Region

#Region "個別補助科目一覧取得"
    ''' =========================================================================
    ''' <summary>
    ''' 個別補助科目一覧取得
    ''' </summary>
    ''' <param name="jimushoID">[in]事務所コード</param>
    ''' <param name="taikeiID">[in]科目体系内部ID</param>
    ''' <param name="patternKbn">[in]パターン区分 0〜3</param>
    ''' <param name="con">コネクションオブジェクト（任意）</param>
    ''' <param name="trans">トランザクションオブジェクト（任意）</param>
    ''' <param name="dataVersion">データバージョン（任意）</param>
    ''' <returns>データセット</returns>
    ''' =========================================================================
    Public Function SelectInfoFw2KoteihiGenpon(ByVal jimushoID As String, _
                                    ByVal taikeiID As Integer, _
                                    ByVal patternKbn As String, _
                                    Optional ByVal con As SqlConnection = Nothing, _
                                    Optional ByVal trans As SqlTransaction = Nothing, _
                                    Optional ByVal dataVersion As Integer = 0) As DataSet

        Dim strSQL As String
        Dim kamokuNaibuID As Integer
        Dim params As New ParameterCollection

        ' The system ID is bound as @TaikeiNaibuID but compared with the KamokuTaikeiNaibuID
        ' column. PatternKbn is passed as a string.
        params.Add("@JimushoID", jimushoID)
        params.Add("@TaikeiNaibuID", taikeiID)
        params.Add("@PatternKbn", patternKbn)
        kamokuNaibuID = 0

        ' Reads the ratio table alone, so every ratio row of the office, system and pattern is
        ' returned, whether or not an account template row exists, ordered by KamokuNaibuID.
        strSQL = "SELECT JimushoID, KamokuTaikeiNaibuID,KamokuNaibuID, PatternKbn, KoteihiHiritsu " & _
                "FROM M_ZaiKoteihiHiritsuGenpon " & _
                "WHERE JimushoID = @JimushoID AND KamokuTaikeiNaibuID = @TaikeiNaibuID AND PatternKbn = @PatternKbn " & _
                "ORDER BY KamokuNaibuID "

        If con Is Nothing Then
            Return Me.ExecSelect(strSQL, params, AddressOf GetZaiKoteihiHiritsuGenponData, dataVersion)
        End If

        Return Me.ExecSelect(con, trans, strSQL, params, AddressOf GetZaiKoteihiHiritsuGenponData, dataVersion)

    End Function
#End Region


#Region "1.個別補助科目原本固定費をJoinして取得"
    ''' =========================================================================
    ''' <summary>
    ''' 個別補助科目原本固定費取得
    ''' </summary>
    ''' <param name="jimushoID">事務所コード</param>
    ''' <param name="kamokuTaikeiNaibuID">科目体系内部ID</param>
    ''' <param name="patternKbn">パターン区分 0〜3</param>
    ''' <param name="con">コネクション（任意）</param>
    ''' <param name="trans">トランザクション（任意）</param>
    ''' <param name="dataVersion">データバージョン（任意）</param>
    ''' <returns>個別補助科目原本列挙</returns>
    ''' =========================================================================
    Public Function SelectInfoFw2KoteihiGenponJoin(ByVal jimushoID As String, _
                                                         ByVal kamokuTaikeiNaibuID As Integer, _
                                                         ByVal patternKbn As String, _
                                        Optional ByVal con As SqlConnection = Nothing, _
                                        Optional ByVal trans As SqlTransaction = Nothing, _
                                        Optional ByVal dataVersion As Integer = 0 _
                                       ) As DataSet

        Dim params As New ParameterCollection

        params.Add("@JimushoID", jimushoID)
        params.Add("@KamokuTaikeiNaibuID", kamokuTaikeiNaibuID)
        params.Add("@PatternKbn", patternKbn)

        ' The inner join keeps only ratio rows whose account exists in the template for the same
        ' system and whose PatternKbn equals the argument. So IsNull on PatternKbn yields the
        ' argument on every row, and a stored NULL ratio comes back as 0. The office is checked on
        ' the account template. Rows sort by the character code KamokuCodeChar, e.g. '100' before
        ' '20'.
        Dim strSQL As String = "SELECT Mkanjo.JimushoID, Mkanjo.KamokuTaikeiNaibuID, Mkanjo.KamokuNaibuID, " & _
                                "IsNull(Mkotei.PatternKbn, @PatternKbn) AS PatternKbn, " & _
                                "IsNull(Mkotei.KoteihiHiritsu, 0) AS KoteihiHiritsu " & _
                            "FROM M_ZaiKoteihiHiritsuGenpon AS Mkotei " & _
                            "INNER JOIN M_ZaiKanjoKamokuGenpon AS Mkanjo ON MKotei.KamokuTaikeiNaibuID = Mkanjo.KamokuTaikeiNaibuID " & _
                                "AND Mkotei.KamokuNaibuID = Mkanjo.KamokuNaibuID " & _
                                "AND Mkotei.PatternKbn = @PatternKbn " & _
                            "WHERE Mkanjo.JimushoID = @JimushoID AND Mkanjo.KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID " & _
                            "ORDER BY Mkanjo.KamokuCodeChar "

        If con Is Nothing Then
            Return Me.ExecSelect(strSQL, params, AddressOf GetZaiKoteihiHiritsuGenponData, dataVersion)
        Else
            Return Me.ExecSelect(con, trans, strSQL, params, AddressOf GetZaiKoteihiHiritsuGenponData, dataVersion)
        End If
    End Function
#End Region

#Region "3.個別補助科目原本固定費データ更新"
    ''' =========================================================================
    ''' <summary>
    ''' 個別補助科目原本固定費データの更新
    ''' </summary>
    ''' <param name="koteihiHiritsuInfo">[in]固定費データセット</param>
    ''' <param name="con">[in]コネクションオブジェクト（任意）</param>
    ''' <param name="trans">[in]トランザクションオブジェクト（任意）</param>
    ''' <param name="dataVersion">[in]データバージョン（任意）</param>
    ''' <param name="userID">[in]ユーザID（任意）</param>
    ''' <returns>更新件数</returns>
    ''' =========================================================================
    Public Function UpdateInfoFw2KoteihiHiritsuGenpon(ByVal koteihiHiritsuInfo As ZaiKoteihiHiritsuGenponData, _
                                     Optional ByVal con As SqlConnection = Nothing, _
                                     Optional ByVal trans As SqlTransaction = Nothing, _
                                     Optional ByVal dataVersion As Integer = 0, _
                                     Optional ByVal userID As String = "") As Integer

        Dim count As Integer
        Dim updateCount As Integer
        updateCount = 0

        ' An empty ratio table returns 0 at once, and a Nothing dataset raises a
        ' NullReferenceException here.
        If koteihiHiritsuInfo.M_ZaiKoteihiHiritsuGenpon.Count = 0 Then
            Return 0
        End If

        Dim params As New ParameterCollection
        params.Add("@JimushoID")
        params.Add("@KamokuTaikeiNaibuID")
        params.Add("@KamokuNaibuID")
        params.Add("@PatternKbn")
        params.Add("@KoteihiHiritsu")
        params.Add("@LastUpdateUserID")
        params.Add("@LastUpdateTime")
        ' The user ID is the same for every row, so it is set once before the loop, while
        ' LastUpdateTime is refreshed for each row inside it.
        params.Item("@LastUpdateUserID").Value = userID

        For Each mZaiKoteihiHiritsuGenpon As ZaiKoteihiHiritsuGenponData.M_ZaiKoteihiHiritsuGenponRow In koteihiHiritsuInfo.M_ZaiKoteihiHiritsuGenpon
            ' Only Modified rows are written; other row states are skipped, and no RowState is
            ' changed here. Example: a table of four rows with one Modified issues one UPDATE and
            ' returns its ExecUpdate result.
            If mZaiKoteihiHiritsuGenpon.RowState = DataRowState.Modified Then

                params.Item("@JimushoID").Value = mZaiKoteihiHiritsuGenpon.JimushoID
                params.Item("@KamokuTaikeiNaibuID").Value = mZaiKoteihiHiritsuGenpon.KamokuTaikeiNaibuID
                params.Item("@KamokuNaibuID").Value = mZaiKoteihiHiritsuGenpon.KamokuNaibuID
                params.Item("@PatternKbn").Value = mZaiKoteihiHiritsuGenpon.PatternKbn
                params.Item("@KoteihiHiritsu").Value = mZaiKoteihiHiritsuGenpon.KoteihiHiritsu
                params.Item("@LastUpdateTime").Value = Now

                If con Is Nothing Then
                    ' PatternKbn is part of the key, so changing one pattern's ratio never touches
                    ' the same account's row under another pattern. Each ExecUpdate result is
                    ' summed into count.
                    count += Me.ExecUpdate(" UPDATE M_ZaiKoteihiHiritsuGenpon " & _
                                            " SET  KoteihiHiritsu = @KoteihiHiritsu," & _
                                            " LastUpdateUserID = @LastUpdateUserID ," & _
                                            " LastUpdateTime = @LastUpdateTime " & _
                                            " WHERE  JimushoID = @JimushoID AND " & _
                                            " KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID AND " & _
                                            " KamokuNaibuID = @KamokuNaibuID AND " & _
                                            " PatternKbn = @PatternKbn ", params, dataVersion)
                Else
                    count += Me.ExecUpdate(con, trans, " UPDATE M_ZaiKoteihiHiritsuGenpon " & _
                                            " SET  KoteihiHiritsu = @KoteihiHiritsu," & _
                                            " LastUpdateUserID = @LastUpdateUserID ," & _
                                            " LastUpdateTime = @LastUpdateTime " & _
                                            " WHERE  JimushoID = @JimushoID AND " & _
                                            " KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID AND " & _
                                            " KamokuNaibuID = @KamokuNaibuID AND " & _
                                            " PatternKbn = @PatternKbn ", params, dataVersion)
                End If
            End If
        Next
        Return count
    End Function
#End Region

End Class
