' Reads the three financial-statement data sets for the shareholder and capital screen: the
' statement itself, its shareholders and the shareholders' principal. Each set is read through its
' own table DAC for the office and client in the user context, with no shared connection or
' transaction. The sets are then gathered into one ZaiKsKabunushiShihonResultData. Any failure,
' including a failed DirectCast of a returned set, is rethrown as Pap05DBException.
Option Strict On

Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ks.Data

<ClassVersion("1.0.0")> _
Public Class ZaiKsKabunushiShihonResultDac
    Inherits ZaiDacBase

    ''' <summary>
    ''' 決算書のデータを返す
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <returns>共通情報Data</returns>
    ''' <remarks></remarks>
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiKsKabunushiShihonResultData

        Try
            Dim result As New ZaiKsKabunushiShihonResultData
            ' The new DataSet is replaced by the first SelectInfo result, so its initial value is
            ' never used.
            Dim ds As New DataSet

            '決算書
            Dim kessanshoDac As New ZaiKessanshoDac
            ds = kessanshoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
            result.ZaiKessanshoData = DirectCast(ds, ZaiKessanshoData)

            '決算書株主
            Dim kabunushiDac As New ZaiKessanshoKabunushiDac
            ds = kabunushiDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
            result.ZaiKessanshoKabunushiData = DirectCast(ds, ZaiKessanshoKabunushiData)

            '決算書株主元本
            Dim kabunushiGenponDac As New ZaiKessanshoKabunushiGenponDac
            ds = kabunushiGenponDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
            result.ZaiKessanshoKabunushiGenponData = DirectCast(ds, ZaiKessanshoKabunushiGenponData)

            Return result

        Catch ex As System.Exception
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        End Try

    End Function

End Class
