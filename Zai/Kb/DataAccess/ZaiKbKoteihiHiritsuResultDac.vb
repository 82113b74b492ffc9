' Reads and saves fixed-ratio data, choosing which of three data sets to load from the KiKbn value
' on the passed result object and returning that same object. The account list and the fixed-ratio
' rows are keyed on the client's NaibuID, while the master is keyed on TaikeiNaibuID and
' PatternKbn. WriteData saves only KoteihiHiritsuData in one transaction, so the other two data
' sets are only read here.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports System.Data.SqlClient

''' <summary>
''' 固定比率データのアクセスクラス
''' </summary>
''' <remarks>
''' </remarks>
Public Class ZaiKbKoteihiHiritsuResultDac
    Inherits ZaiDacBase

    ''' <summary>
    ''' データの取得
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="dataResult"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SelectData(ByVal userContext As UserContextData, ByVal dataResult As ZaiKbKoteihiHiritsuResultData) As ZaiKbKoteihiHiritsuResultData
        Dim ds As DataSet
        ' "0" is tested before the empty string, so KiKbn "0" loads the account list filtered by
        ' ShiyoKbn, "" loads the master, and any other value such as "1" loads the fixed-ratio
        ' rows for that KiKbn and ShiyoKbn; KiKbn must not be Nothing, since Equals is called on
        ' it.
        If dataResult.KiKbn.Equals("0") Then

            ' 勘定科目
            Dim kanjoKamokuDac As New ZaiFw2KanjoKamokuDac
            ds = kanjoKamokuDac.SelectInfoFw2ShiyoKbn(userContext.JimushoID, userContext.Komonsaki.NaibuID, dataResult.ShiyoKbn, Nothing, Nothing, userContext.SubSystemVersion)

            dataResult.KanjoKamokuData = ds

        ElseIf dataResult.KiKbn.Equals(String.Empty) Then

            ' 固定比率原本
            Dim koteihiHiritsuGenponDac As New ZaiFw2KoteihiHiritsuGenponDac
            ds = koteihiHiritsuGenponDac.SelectInfoFw2KoteihiGenpon(userContext.JimushoID, dataResult.TaikeiNaibuID, dataResult.PatternKbn, Nothing, Nothing, userContext.SubSystemVersion)

            dataResult.KoteihiHiritsuGenponData = ds

        Else

            ' 固定比率
            Dim koteihiHiritsuDac As New ZaiFw2KoteihiHiritsuDac
            ds = koteihiHiritsuDac.SelectInfoFw2KoteihiHiritsu(userContext.JimushoID, userContext.Komonsaki.NaibuID, dataResult.KiKbn, dataResult.ShiyoKbn, Nothing, Nothing, userContext.SubSystemVersion)

            dataResult.KoteihiHiritsuData = ds
        End If

        Return dataResult
    End Function

    ''' <summary>
    ''' データの更新
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="dataResult"></param>
    ''' <remarks>
    ''' </remarks>
    Public Sub WriteData(ByVal userContext As UserContextData, ByVal dataResult As ZaiKbKoteihiHiritsuResultData)
        Dim con As SqlConnection = Nothing
        Try
            con = Framework.DataAccess.Connection.Create("Pap05DB")
            con.Open()
            Dim trans = con.BeginTransaction
            Try

                ' 固定比率
                Dim koteihiHiritsuDac As New ZaiFw2KoteihiHiritsuDac
                koteihiHiritsuDac.UpdateInfoFw2KoteihiHiritsu(dataResult.KoteihiHiritsuData, con, trans, userContext.SubSystemVersion, userContext.User.UserID)

                ' dataResult is disposed before the commit, so the caller should not reuse it
                ' after a successful write; a failure in Dispose still rolls the update back.
                dataResult.Dispose()
                trans.Commit()

            Catch ex As Exception
                trans.Rollback()
                Throw
            Finally
                If Not con Is Nothing Then
                    con.Close()
                End If
            End Try

        Catch ex As Exception
            ' Any exception, from opening the connection through the update or the rollback, is
            ' rethrown as Pap05DBException; the inner Finally closes the connection and the outer
            ' one disposes it.
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)
        Finally
            If Not con Is Nothing Then
                con.Dispose()
            End If
        End Try
    End Sub

End Class
