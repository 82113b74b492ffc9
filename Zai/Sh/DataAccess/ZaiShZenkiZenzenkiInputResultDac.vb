' Reads and writes two consumption tax amount record sets for the current office and client: one
' for the previous period and one for the period before it. SelectData calls
' ZaiZenkiZenzenkiShohizeigakuDac twice, once with selector "2" and once with "3". It stores each
' result and sets a flag saying whether any rows came back. WriteData reads those flags to choose
' between insert and update for each set, inside one transaction. Any failure is rethrown wrapped
' in Pap05DBException.
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' 前期・前前期入力結果の取得・書き込みを行うDataAccessObjectクラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiShZenkiZenzenkiInputResultDac
    Inherits Zai.Fw.DataAccess.ZaiDacBase

#Region "Public Method"

    ''' <summary>
    ''' データ取得を行う
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SelectData(ByVal userContext As UserContextData) As Sh.Data.ZaiShZenkiZenzenkiInputResultData

        ' 戻り値用データセットの取得
        Dim data As New Sh.Data.ZaiShZenkiZenzenkiInputResultData

        ' DataAccessクラスの生成
        Dim dac As New ZaiZenkiZenzenkiShohizeigakuDac

        ' *********************************************************************
        ' １）前期の消費税額情報の取得
        ' *********************************************************************

        Dim ds As DataSet = dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, "2", Nothing, Nothing, userContext.SubSystemVersion)
        ' CType here only casts the returned DataSet, so it throws at run time if SelectInfo
        ' returns a different DataSet type.
        data.ZaiZenkiShohizeigaku = CType(ds, Zai.Fw.Data.ZaiZenkiZenzenkiShohizeigakuData)

        ' 前期に入力情報が存在するかどうかを判定
        If data.ZaiZenkiShohizeigaku.M_ZaiZenkiZenzenkiShohizeigaku.Count = 0 Then
            ' Zero rows means nothing was entered yet for that period. WriteData later reads this
            ' flag to insert rather than update, so the flag must stay with the data on its way
            ' back in.
            data.IsExistZenki = False
        Else
            data.IsExistZenki = True
        End If

        ' *********************************************************************
        ' ２）前前期の消費税額情報の取得
        ' *********************************************************************
        ds = dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, "3", Nothing, Nothing, userContext.SubSystemVersion)
        data.ZaiZenzenkiShohizeigaku = CType(ds, Zai.Fw.Data.ZaiZenkiZenzenkiShohizeigakuData)

        ' 前前期に入力情報が存在するかどうかを判定
        If data.ZaiZenzenkiShohizeigaku.M_ZaiZenkiZenzenkiShohizeigaku.Count = 0 Then
            data.IsExistZenzenki = False
        Else
            data.IsExistZenzenki = True
        End If

        ' The returned object carries both record sets plus both flags, which is exactly what
        ' WriteData expects as dataResult.
        Return data
    End Function

    ''' <summary>
    ''' データの書き込みを行う
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="dataResult"></param>
    ''' <remarks></remarks>
    Public Sub WriteData(ByVal userContext As UserContextData, ByVal dataResult As Sh.Data.ZaiShZenkiZenzenkiInputResultData)

        ' Declared outside the Try so the outer Finally can still dispose it if Create or Open
        ' throws.
        Dim cnn As SqlConnection = Nothing

        Try
            cnn = Connection.Create("Pap05DB")
            cnn.Open()

            ' トランザクション開始
            Dim trans As SqlTransaction = cnn.BeginTransaction()

            ' Both period writes share cnn and trans, so they commit together or roll back
            ' together.
            Try

                Dim dac As New ZaiZenkiZenzenkiShohizeigakuDac

                ' *********************************************************************
                ' １）前期情報
                ' *********************************************************************
                If dataResult.IsExistZenki = False Then
                    dac.InsertInfo(dataResult.ZaiZenkiShohizeigaku, cnn, trans, userContext.SubSystemVersion, userContext.User.UserID)
                ElseIf dataResult.IsExistZenki = True Then
                    dac.UpdateInfo(dataResult.ZaiZenkiShohizeigaku, cnn, trans, userContext.SubSystemVersion, userContext.User.UserID)
                End If

                ' *********************************************************************
                ' ２）前前期情報
                ' *********************************************************************
                If dataResult.IsExistZenzenki = False Then
                    dac.InsertInfo(dataResult.ZaiZenzenkiShohizeigaku, cnn, trans, userContext.SubSystemVersion, userContext.User.UserID)
                ElseIf dataResult.IsExistZenzenki = True Then
                    dac.UpdateInfo(dataResult.ZaiZenzenkiShohizeigaku, cnn, trans, userContext.SubSystemVersion, userContext.User.UserID)
                End If

                ' On success the caller's dataResult is disposed here, so callers must not reuse
                ' it after WriteData returns.
                dataResult.Dispose()

                ' トランザクションコミット
                trans.Commit()
            Catch ex As Exception
                ' ロールバック
                trans.Rollback()
                ' A bare Throw keeps the original stack trace, and the outer Catch then wraps the
                ' exception.
                Throw
            Finally
                ' The connection is closed here and disposed again in the outer Finally. Both
                ' steps run on success and on failure.
                If cnn IsNot Nothing Then
                    cnn.Close()
                End If
            End Try
        Catch ex As Exception
            ' Every failure, including one from Create, Open or a rolled-back write, surfaces as
            ' Pap05DBException with the original exception kept as its inner exception.
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)
        Finally
            If cnn IsNot Nothing Then
                cnn.Dispose()
            End If
        End Try

    End Sub

#End Region

End Class
