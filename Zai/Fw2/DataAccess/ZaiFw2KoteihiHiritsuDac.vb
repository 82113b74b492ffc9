' Reads and updates per-account fixed-cost ratios in M_ZaiKoteihiHiritsu for one office and
' internal ID, extending the inherited ZaiKoteihiHiritsuDac. The select joins the ratio table to
' the account master M_ZaiKanjoKamoku for one KiKbn and one account ShiyoKbn. It fills a new
' ZaiKoteihiHiritsuData from GetZaiKoteihiHiritsuData. The update takes the same typed dataset and
' writes back its Modified rows one UPDATE at a time. It uses the caller's connection and
' transaction when con is given.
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
<ClassVersionAttribute("1.2.0")>
Public Class ZaiFw2KoteihiHiritsuDac
    Inherits ZaiKoteihiHiritsuDac

#Region "1.固定費データの取得"
    ''' =========================================================================
    ''' <summary>
    ''' 固定費データの取得
    ''' </summary>
    ''' =========================================================================
    Private Function GetZaiKoteihiHiritsuData() As DataSet
        ' Factory handed to ExecSelect by AddressOf, so each select fills its own new ratio
        ' dataset with case-sensitive string comparison.
        Dim dataSet As New ZaiKoteihiHiritsuData
        dataSet.CaseSensitive = True
        Return dataSet
    End Function
#End Region

#Region "2.個別補助科目一覧取得"
    ''' =========================================================================
    ''' <summary>
    ''' 個別補助科目一覧取得
    ''' </summary>
    ''' <param name="jimushoID">[in]事務所コード</param>
    ''' <param name="naibuID">[in]内部ID</param>
    ''' <param name="shiyoKbn">[in]使用区分(0:使用不可 1:使用可)</param>
    ''' <param name="con">コネクションオブジェクト（任意）</param>
    ''' <param name="trans">トランザクションオブジェクト（任意）</param>
    ''' <param name="dataVersion">データバージョン（任意）</param>
    ''' <returns>データセット</returns>
    ''' =========================================================================
    Public Function SelectInfoFw2KoteihiHiritsu(ByVal jimushoID As String, _
                                            ByVal naibuID As Integer, _
                                            ByVal kikbn As String, _
                                            ByVal shiyoKbn As Integer, _
    Optional ByVal con As SqlConnection = Nothing, _
    Optional ByVal trans As SqlTransaction = Nothing, _
    Optional ByVal dataVersion As Integer = 0) As DataSet

        Dim strSQL As String
        Dim kamokuNaibuID As Integer
        Dim params As New ParameterCollection

        ' @Kikbn is matched against the ratio row's KiKbn in the join condition. @ShiyoKbn is
        ' matched against the account's ShiyoKbn, so only accounts with that usage flag appear.
        params.Add("@JimushoID", jimushoID)
        params.Add("@NaibuID", naibuID)
        params.Add("@Kikbn", kikbn)
        params.Add("@ShiyoKbn", shiyoKbn)
        kamokuNaibuID = 0

        ' Because the join is inner, only accounts that have a ratio row for this KiKbn are
        ' returned, and accounts without one are absent rather than shown with 0. IsNull turns a
        ' stored NULL KiKbn or ratio into 0. Rows are ordered by the character account code
        ' KamokuCodeChar.
        strSQL = "SELECT Mkanjo.JimushoID, Mkanjo.NaibuID, Mkanjo.KamokuNaibuID, " &
                "IsNull(Mkotei.KiKbn, 0) AS KiKbn, " &
                "IsNull(Mkotei.KoteihiHiritsu, 0) AS KoteihiHiritsu " &
                "FROM M_ZaiKoteihiHiritsu AS Mkotei " &
                "INNER JOIN M_ZaiKanjoKamoku AS Mkanjo ON Mkotei.KamokuNaibuID = Mkanjo.KamokuNaibuID AND MKotei.NaibuID = Mkanjo.NaibuID AND Mkotei.KiKbn = @Kikbn " &
                "WHERE Mkanjo.JimushoID = @JimushoID AND Mkanjo.NaibuID = @NaibuID AND Mkanjo.ShiyoKbn = @ShiyoKbn " &
                "ORDER BY Mkanjo.KamokuCodeChar "

        If con Is Nothing Then
            Return Me.ExecSelect(strSQL, params, AddressOf GetZaiKoteihiHiritsuData, dataVersion)
        End If

        Return Me.ExecSelect(con, trans, strSQL, params, AddressOf GetZaiKoteihiHiritsuData, dataVersion)

    End Function

#End Region

#Region "3.個別補助科目固定費データ更新"
    ''' =========================================================================
    ''' <summary>
    ''' 個別補助科目固定費データの更新
    ''' </summary>
    ''' <param name="koteihiHiritsuInfo">[in]固定費データセット</param>
    ''' <param name="con">[in]コネクションオブジェクト（任意）</param>
    ''' <param name="trans">[in]トランザクションオブジェクト（任意）</param>
    ''' <param name="dataVersion">[in]データバージョン（任意）</param>
    ''' <param name="userID">[in]ユーザID（任意）</param>
    ''' <returns>更新件数</returns>
    ''' =========================================================================
    Public Function UpdateInfoFw2KoteihiHiritsu(ByVal koteihiHiritsuInfo As ZaiKoteihiHiritsuData, _
                                     Optional ByVal con As SqlConnection = Nothing, _
                                     Optional ByVal trans As SqlTransaction = Nothing, _
                                     Optional ByVal dataVersion As Integer = 0, _
                                     Optional ByVal userID As String = "") As Integer

        Dim count As Integer
        Dim updateCount As Integer
        updateCount = 0

        ' An empty ratio table returns 0 before any parameter is built, and a Nothing dataset
        ' raises a NullReferenceException here.
        If koteihiHiritsuInfo.M_ZaiKoteihiHiritsu.Count = 0 Then
            Return 0
        End If

        ' Seven parameters are declared once without values and overwritten for each modified row.
        Dim params As New ParameterCollection
        params.Add("@JimushoID")
        params.Add("@NaibuID")

        params.Add("@KamokuNaibuID")
        params.Add("@KiKbn")

        params.Add("@KoteihiHiritsu")

        params.Add("@LastUpdateUserID")

        params.Add("@LastUpdateTime")

        ' Only Modified rows are written. Added, Deleted and Unchanged rows are skipped, and no
        ' RowState changes because nothing here accepts changes. Example: of three rows, two
        ' Modified, two UPDATEs run and the sum of their results is returned.
        For Each row As ZaiKoteihiHiritsuData.M_ZaiKoteihiHiritsuRow In koteihiHiritsuInfo.M_ZaiKoteihiHiritsu
            '更新処理
            If row.RowState = DataRowState.Modified Then
                params.Item("@JimushoID").Value = row.JimushoID
                params.Item("@NaibuID").Value = row.NaibuID

                params.Item("@KamokuNaibuID").Value = row.KamokuNaibuID
                params.Item("@KiKbn").Value = row.KiKbn

                params.Item("@KoteihiHiritsu").Value = row.KoteihiHiritsu

                ' Every row gets the same userID, an empty string by default, and its own Now, the
                ' local time when that row is bound.
                params.Item("@LastUpdateUserID").Value = userID

                params.Item("@LastUpdateTime").Value = Now
                '更新処理
                If con Is Nothing Then
                    ' The key is office, internal ID, account ID and KiKbn, and only
                    ' KoteihiHiritsu and the last-update columns change. The UPDATE text is sent
                    ' through ExecDelete, and its result is added to count.
                    count = count + Me.ExecDelete(" UPDATE M_ZaiKoteihiHiritsu " & _
                                            " SET  KoteihiHiritsu = @KoteihiHiritsu," & _
                                            " LastUpdateUserID = @LastUpdateUserID ," & _
                                            " LastUpdateTime = @LastUpdateTime " & _
                                            " WHERE  JimushoID = @JimushoID AND " & _
                                            " NaibuID = @NaibuID AND " & _
                                            " KamokuNaibuID = @KamokuNaibuID AND " & _
                                            " KiKbn = @KiKbn ", params, dataVersion)
                Else
                    count = count + Me.ExecDelete(con, trans, " UPDATE M_ZaiKoteihiHiritsu " & _
                                            " SET  KoteihiHiritsu = @KoteihiHiritsu," & _
                                            " LastUpdateUserID = @LastUpdateUserID ," & _
                                            " LastUpdateTime = @LastUpdateTime " & _
                                            " WHERE  JimushoID = @JimushoID AND " & _
                                            " NaibuID = @NaibuID AND " & _
                                            " KamokuNaibuID = @KamokuNaibuID AND " & _
                                            " KiKbn = @KiKbn ", params, dataVersion)
                End If
            End If
        Next
        Return count
    End Function

#End Region


End Class
