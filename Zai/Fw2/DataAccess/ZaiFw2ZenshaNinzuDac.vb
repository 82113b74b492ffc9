' Reads and deletes M_ZaiZenshaNinzu rows for one JimushoID and NaibuID pair, treating rows with
' kikbn = 1 and all other rows as two separate groups. DeleteInfoFw2kikbn picks the group from its
' kikbn argument, DeleteInfoFw2kikbnFalse removes only the kikbn = 1 rows, and SelectInfoFw2kikbn
' returns the rows for one exact kikbn value. Each method runs on the caller's connection and
' transaction when con is given, and otherwise calls the ExecDelete or ExecSelect overload that
' takes no connection. SelectInfoFw2kikbn passes GetKikbnData to ExecSelect so the result comes
' back as a case-sensitive ZaiZenshaNinzuData.
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Library.Attribute



#Region "ZaiFw2ZenshaNinzuDac"


''' <summary>
''' ZaiZenshaNinzuDACクラス
''' </summary>
''' <remarks></remarks>
<ClassVersion("1.0.1")> _
Public Class ZaiFw2ZenshaNinzuDac
    Inherits Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiZenshaNinzuDac

#Region "事務所ID&内部IDをキーにして指定期区分ZaiZenshaNinzuデータを内容を削除する"
    ''' <summary>
    ''' ZaiZenshaNinzuテーブルをJimushoID&内部IDをキーにして指定期区分データの内容を削除する
    ''' </summary>
    ''' <param name="jimushoID"></param>
    ''' <param name="naibuID"></param>
    ''' <param name="kikbn"></param>
    ''' <param name="con">SqlConnection</param>
    ''' <param name="trans">SqlTransaction</param>
    ''' <param name="DataVersion"></param>
    ''' <returns>削除件数</returns>
    ''' <remarks></remarks>
    Public Function DeleteInfoFw2kikbn(ByVal jimushoID As String, _
                                       ByVal naibuID As Integer, _
                                       ByVal kikbn As Integer, _
                                       Optional ByVal con As SqlConnection = Nothing, _
                                       Optional ByVal trans As SqlTransaction = Nothing, _
                                       Optional ByVal DataVersion As Integer = 0) As Integer

        ' The parameters are filled only in the kikbn = 0 branch, because the kikbn = 1 branch
        ' hands the keys straight to the base DeleteInfo.
        Dim lParam As New ParameterCollection
        ' Stays 0 when kikbn is neither 0 nor 1, so for example kikbn = 2 deletes nothing and
        ' returns 0.
        Dim lRet As Integer = 0

        ' With kikbn = 1 the base DeleteInfo does the work, and it always receives 0 as its data
        ' version, whatever DataVersion holds.
        If kikbn = 1 Then
            ' 期区分が”1:Fw1”の場合は、マスト更新順に関わらず、ZaiZenshaNinzuテーブルを全削除

            lRet = MyBase.DeleteInfo(jimushoID, naibuID, con, trans, 0)

        ElseIf kikbn = 0 Then
            ' 期区分が"0:Fw2"の場合、FW2の場合はそれに関連するデータを削除する 

            ' パラメータのセット
            lParam.Add("@JimushoID", jimushoID)
            ' NaibuID is bound as an Integer and JimushoID as a String, matching the parameter
            ' types.
            lParam.Add("@NaibuID", naibuID)
            ' The trans argument is used only together with con. The filter kikbn <> 1 keeps the
            ' kikbn = 1 rows, and by SQL comparison rules it also leaves rows whose kikbn is NULL.
            If con Is Nothing Then
                ' ZaiZenshaNinzuの削除

                lRet = Me.ExecDelete("DELETE FROM M_ZaiZenshaNinzu " & _
                                     "WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND kikbn <> 1", lParam, 0)

            Else
                ' ZaiZenshaNinzuの削除
                lRet = Me.ExecDelete(con, trans, _
                         "DELETE FROM M_ZaiZenshaNinzu " & _
                         "WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND kikbn <> 1", lParam, 0)

            End If
        End If

        ' Returns whichever count was assigned, either from the base DeleteInfo or from
        ' ExecDelete.
        Return lRet

    End Function

#End Region

#Region "事務所ID&内部IDをキーにして期区分が'1'ZaiZenshaNinzuデータを削除する"
    ''' <summary>
    ''' ZaiZenshaNinzuテーブルをJimushoID&内部IDをキーにして期区分が'1'データの内容を削除
    ''' </summary>
    ''' <param name="jimushoID"></param>
    ''' <param name="naibuID"></param>
    ''' <param name="con">SqlConnection</param>
    ''' <param name="trans">SqlTransaction</param>
    ''' <param name="DataVersion"></param>
    ''' <returns>削除件数</returns>
    ''' <remarks></remarks>
    Public Function DeleteInfoFw2kikbnFalse(ByVal jimushoID As String, _
                                            ByVal naibuID As Integer, _
                                            Optional ByVal con As SqlConnection = Nothing, _
                                            Optional ByVal trans As SqlTransaction = Nothing, _
                                            Optional ByVal DataVersion As Integer = 0) As Integer

        ' This is the counterpart of the kikbn = 0 branch above: for rows with a non-NULL kikbn,
        ' the two WHERE clauses together cover every row for the key.
        Dim lParam As New ParameterCollection

        ' パラメータのセット
        lParam.Add("@JimushoID", jimushoID)
        lParam.Add("@NaibuID", naibuID)
        ' Unlike DeleteInfoFw2kikbn, there is no branch here that could leave this at 0 without
        ' running the delete.
        Dim lRet As Integer = 0

        ' DataVersion is ignored and 0 is passed, the same as in the other delete.
        If con Is Nothing Then
            ' ZaiZenshaNinzuの削除
            lRet = Me.ExecDelete("DELETE FROM M_ZaiZenshaNinzu " & _
                                 "WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND kikbn = 1", lParam, 0)
        Else
            ' ZaiZenshaNinzuの削除
            lRet = Me.ExecDelete(con, trans, _
                     "DELETE FROM M_ZaiZenshaNinzu " & _
                     "WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND kikbn = 1", lParam, 0)

        End If

        ' Returns the number of rows that ExecDelete reports as deleted.
        Return lRet

    End Function

#End Region

#Region "JimushoID&NaibuID&Kikbn区分をキーにしてZaiZenshaNinzuの期区分が指定データ件数を取得する"
    ''' <summary>
    ''' ZaiZenshaNinzuテーブルよりJimushoID&NaibuID&Kikbn区分をキーにして該当する期区分が指定のデータ件数をすべて取得する。
    ''' </summary>
    ''' <param name="jimushoID"></param>
    ''' <param name="naibuID"></param>
    ''' <param name="kikbn"></param>
    ''' <param name="con">SqlConnection</param>
    ''' <param name="trans">SqlTransaction</param>
    ''' <param name="DataVersion"></param>
    ''' <returns>該当データのDataSet</returns>
    ''' <remarks></remarks>
    Public Function SelectInfoFw2kikbn(ByVal jimushoID As String, _
                                       ByVal naibuID As Integer, _
                                       ByVal kikbn As Integer, _
                                       Optional ByVal con As SqlConnection = Nothing, _
                                       Optional ByVal trans As SqlTransaction = Nothing, _
                                       Optional ByVal DataVersion As Integer = 0) As DataSet

        Dim lParam As New ParameterCollection

        ' パラメータのセット
        lParam.Add("@JimushoID", jimushoID)
        ' Both keys must match exactly, so the result never holds rows of another office or
        ' NaibuID.
        lParam.Add("@NaibuID", naibuID)
        ' Any kikbn value is accepted here, so kikbn = 2 returns only the rows stored with 2, and
        ' that may be an empty set.
        lParam.Add("@Kikbn", kikbn)
        ' Unlike the deletes, this passes DataVersion through to ExecSelect.
        If con Is Nothing Then
            ' ZaiZenshaNinzuの取得
            Return Me.ExecSelect("SELECT * FROM M_ZaiZenshaNinzu WHERE JimushoID = @JimushoID " & _
                                 "AND NaibuID = @NaibuID " & _
                                 "AND KiKbn = @Kikbn", _
                                 lParam, AddressOf GetKikbnData, DataVersion)
        Else
            ' ZaiZenshaNinzuの取得
            Return Me.ExecSelect(con, trans, "SELECT * FROM M_ZaiZenshaNinzu WHERE JimushoID = @JimushoID " & _
                                 "AND NaibuID = @NaibuID " & _
                                 "AND KiKbn = @Kikbn", _
                                 lParam, AddressOf GetKikbnData, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' ZaiZenshaNinzuDataオブジェクトを取得する
    ''' </summary>
    ''' <returns>ZaiZenshaNinzuDataオブジェクト</returns>
    ''' <remarks></remarks>
    Private Function GetKikbnData() As DataSet

        ' 取得クラスの作成
        Dim lDataSet As New Jalnorex.Ixvorio.Zai.Fw.Data.ZaiZenshaNinzuData

        ' DataSetの設定
        lDataSet.CaseSensitive = True

        ' A new typed set is built on each call, so one select's rows do not carry into the next.
        ' CaseSensitive = True makes string comparisons within the set, such as filters, treat
        ' case as significant.
        Return lDataSet

    End Function

#End Region


End Class


#End Region
