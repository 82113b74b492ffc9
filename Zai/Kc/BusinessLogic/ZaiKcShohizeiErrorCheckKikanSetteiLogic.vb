' Marks a range of month rows in the ZaiShzErrCheckTsukibetsuJokyo table as checked.
' UpdateShzErrCheckTsukibetsuJokyo converts fromMonth and toMonth into Tsukisu values for kikbn
' with ZaiFwTsukisuCalcLogic, loads the rows for the user's JimushoID and Komonsaki NaibuID, sets
' CheckUmu to True on the rows in range and writes the data set back.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic

<ClassVersionAttribute("1.7.0")> _
Public Class ZaiKcShohizeiErrorCheckKikanSetteiLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

#Region " メソッド "

    ''' ------------------------------------------------------------------------------
    ''' <summary>
    ''' 月单位数据更新。
    ''' </summary>
    ''' <param name="usercontext">ユーザーコンテキスト</param>
    ''' <param name="kikbn">计算期间区分</param>
    ''' <param name="fromMonth">开始月</param>
    ''' <param name="toMonth">结束月</param>
    ''' <remarks></remarks>
    ''' ------------------------------------------------------------------------------
    Public Sub UpdateShzErrCheckTsukibetsuJokyo(ByVal usercontext As Framework.Data.UserContextData, _
                                                ByVal kikbn As Integer, _
                                                ByVal fromMonth As Integer, _
                                                ByVal toMonth As Integer)

        Dim tsukiCalcLogic As New ZaiFwTsukisuCalcLogic
        Dim fromTsukisu As Integer = tsukiCalcLogic.ConvertTsukiToTsukisu(usercontext, kikbn, fromMonth)
        Dim toTsukisu As Integer = tsukiCalcLogic.ConvertTsukiToTsukisu(usercontext, kikbn, toMonth)
        tsukiCalcLogic = Nothing

        Dim Dac As New ZaiShzErrCheckTsukibetsuJokyoDac
        Dim ds As ZaiShzErrCheckTsukibetsuJokyoData

        ' A Nothing result fails the TypeOf check below, so nothing is updated.
        ds = CType(Dac.SelectInfo(usercontext.JimushoID, usercontext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiShzErrCheckTsukibetsuJokyoData)

        If TypeOf ds Is ZaiShzErrCheckTsukibetsuJokyoData Then

            ' An empty table returns here before anything is marked or written.
            If 0 = ds.M_ZaiShzErrCheckTsukibetsuJokyo.Count Then
                Return
            End If

            ' Keeps rows of the same KiKbn whose Tsukisu lies in the inclusive range; with kikbn
            ' 1, fromTsukisu 3 and toTsukisu 5 the filter reads "KiKbn=1 AND Tsukisu >=3 AND
            ' Tsukisu <=5", and if fromTsukisu exceeds toTsukisu no row matches.
            Dim rows As DataRow() = ds.M_ZaiShzErrCheckTsukibetsuJokyo.Select("KiKbn=" & kikbn & " AND Tsukisu >=" & _
                                                                              fromTsukisu & " AND Tsukisu <=" & _
                                                                              toTsukisu)

            If 0 < rows.Length Then

                For Each row As ZaiShzErrCheckTsukibetsuJokyoData.M_ZaiShzErrCheckTsukibetsuJokyoRow In rows
                    row.CheckUmu = True
                Next

                ' The whole data set is sent to UpdateInfo with the user ID only when at least one
                ' row was marked; this method never sets CheckUmu back to False.
                Dac.UpdateInfo(ds, Nothing, Nothing, 0, usercontext.User.UserID)

            End If

            Dac = Nothing

            ds.Dispose()
            ds = Nothing

        End If

    End Sub

#End Region

End Class
