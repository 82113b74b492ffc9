' Reads and saves fixed-ratio master data for an account scheme identified by TaikeiNaibuID rather
' than by the client. SelectData fills exactly one of two data sets on the passed result object,
' chosen by whether PatternKbn is empty, and returns that same object. WriteData saves only
' KoteihiHiritsuGenponData, so a caller loads a pattern, edits that data set and writes it back in
' one transaction.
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
''' 固定比率原本データのアクセスクラス
''' </summary>
''' <remarks>
''' </remarks>
Public Class ZaiKbKoteihiHiritsuGenponResultDac
    Inherits ZaiDacBase

    ''' <summary>
    ''' データの取得
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="dataResult"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SelectData(ByVal userContext As UserContextData, ByVal dataResult As ZaiKbKoteihiHiritsuGenponResultData) As ZaiKbKoteihiHiritsuGenponResultData
        Dim ds As DataSet
        ' An empty PatternKbn loads the account master joined to the fixed-ratio master with a
        ' literal "0"; any other value, for example "1", loads the fixed-ratio master for that
        ' pattern. PatternKbn must not be Nothing, since Equals is called on it.
        If dataResult.PatternKbn.Equals(String.Empty) Then

            ' 勘定科目原本
            Dim kanjoKamokuGenponDac As New ZaiFw2KanjoKamokuGenponDac
            ds = kanjoKamokuGenponDac.SelectInfoFw2KoteihiHiritsuGenponJoin(userContext.JimushoID, dataResult.TaikeiNaibuID, "0", Nothing, Nothing, userContext.SubSystemVersion)

            dataResult.KanjoKamokuGenponData = ds
        Else

            ' 固定比率原本
            Dim koteihiHiritsuGenponDac As New ZaiFw2KoteihiHiritsuGenponDac
            ds = koteihiHiritsuGenponDac.SelectInfoFw2KoteihiGenponJoin(userContext.JimushoID, dataResult.TaikeiNaibuID, dataResult.PatternKbn, Nothing, Nothing, userContext.SubSystemVersion)

            dataResult.KoteihiHiritsuGenponData = ds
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
    Public Sub WriteData(ByVal userContext As UserContextData, ByVal dataResult As ZaiKbKoteihiHiritsuGenponResultData)
        Dim con As SqlConnection = Nothing
        Try
            con = Framework.DataAccess.Connection.Create("Pap05DB")
            con.Open()
            Dim trans = con.BeginTransaction
            Try

                ' 固定比率原本
                Dim kanjokamokuDac As New ZaiFw2KoteihiHiritsuGenponDac
                kanjokamokuDac.UpdateInfoFw2KoteihiHiritsuGenpon(dataResult.KoteihiHiritsuGenponData, con, trans, userContext.SubSystemVersion, userContext.User.UserID)

                ' The caller's data object is disposed here, before the commit and on the success
                ' path only; if Dispose throws, the catch below rolls the update back.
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
            ' Every failure, including creating or opening the connection and a rethrown rollback,
            ' leaves this method as a Pap05DBException wrapping the original exception.
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)
        Finally
            If Not con Is Nothing Then
                con.Dispose()
            End If
        End Try
    End Sub

End Class
