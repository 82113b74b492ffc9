' Reads the fixed-cost ratio rows of the logged-in office and client for one period category
' (kiKbn) into a ZaiKoteihiHiritsuData whose table is case-sensitive.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports System.Text
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports System.Data

''' <summary>
''' データを取得する処理が記述されているクラス
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.2.0", "", "")>
Public Class ZaiSpKoteihiHiritsuDac
    Inherits ZaiKoteihiHiritsuDac

    ''' <summary>
    ''' 固定費比率データを取得します
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetKoteiHiritsuData(ByVal userContext As UserContextData, _
                                         ByVal kiKbn As Integer) As ZaiKoteihiHiritsuData
        ' Assigned only inside the Try. Any exception leaves through the Catch, so the Return is
        ' reached only with an ExecSelect result.
        Dim resultData As ZaiKoteihiHiritsuData

        Try
            Dim param As New DacBase.ParameterCollection()
            Dim sb As New StringBuilder

            sb.Append("SELECT ")
            sb.Append("m.JimushoID, ")
            sb.Append("m.NaibuID, ")
            sb.Append("m.KamokuNaibuID, ")
            sb.Append("m.kiKbn, ")
            sb.Append("m.KoteihiHiritsu ")

            sb.Append("FROM dbo.M_ZaiKoteihiHiritsu m ")
            sb.Append("WHERE ")
            sb.Append("m.JimushoID = @JimushoID AND ")
            sb.Append("m.NaibuID = @NaibuID AND ")
            ' Rows must match the office, the client from userContext and the given kiKbn
            ' together; a kiKbn with no rows yields no ratio rows.
            sb.Append("m.KiKbn = @KiKbn ")

            param.Add("@JimushoID", userContext.JimushoID)
            param.Add("@NaibuID", userContext.Komonsaki.NaibuID)
            param.Add("@KiKbn", kiKbn)

            ' The data version passed is the literal 0, not userContext.SubSystemVersion as the
            ' other reads in this module use.
            resultData = CType(Me.ExecSelect(sb.ToString, param, AddressOf GetZaiKoteihiHiritsuDataSet, 0), ZaiKoteihiHiritsuData)

        Catch ex As Exception
            ' Every failure, including one from building the query, reaches the caller as
            ' Pap05DBException carrying the original exception.
            Throw New Framework.Library.Pap05DBException("データベースアクセス時に例外が発生しました", ex)
        End Try

        Return resultData
    End Function

    ''' <summary>
    ''' DataSetの中身を取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetZaiKoteihiHiritsuDataSet() As DataSet
        ' Factory passed to ExecSelect. CaseSensitive = True makes string comparisons inside
        ' M_ZaiKoteihiHiritsu tell upper and lower case apart.
        Dim dataSet As New ZaiKoteihiHiritsuData
        dataSet.M_ZaiKoteihiHiritsu.CaseSensitive = True
        Return dataSet

    End Function

End Class
