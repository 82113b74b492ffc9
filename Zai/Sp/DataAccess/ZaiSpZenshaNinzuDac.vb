' Adds a read of employee-count rows for the current customer and one period division. The query
' returns thirteen monthly columns plus a setting division. The inherited ExecSelect fills a fresh
' typed dataset from the private factory, and any error is wrapped in Pap05DBException.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Text
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data

<ClassVersion("1.2.0")>
Public Class ZaiSpZenshaNinzuDac
    Inherits Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiZenshaNinzuDac

    ''' <summary>
    ''' 前社員人数を取得する
    ''' </summary>
    ''' <param name="userContext">ユーザ情報</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetZenshaNinzuData(ByVal userContext As UserContextData, ByVal kiKbn As Integer) As ZaiZenshaNinzuData

        Try
            Dim param As New DacBase.ParameterCollection
            Dim sb As New StringBuilder

            ' The selected columns must match the M_ZaiZenshaNinzu table of ZaiZenshaNinzuData so
            ' ExecSelect can fill it.
            sb.Append("SELECT ")
            sb.Append("m.JimushoID, ")
            sb.Append("m.NaibuID, ")
            sb.Append("m.kiKbn, ")
            sb.Append("m.SetteiKbn, ")
            sb.Append("m.Tsuki1, ")
            sb.Append("m.Tsuki2, ")
            sb.Append("m.Tsuki3, ")
            sb.Append("m.Tsuki4, ")
            sb.Append("m.Tsuki5, ")
            sb.Append("m.Tsuki6, ")
            sb.Append("m.Tsuki7, ")
            sb.Append("m.Tsuki8, ")
            sb.Append("m.Tsuki9, ")
            sb.Append("m.Tsuki10, ")
            sb.Append("m.Tsuki11, ")
            sb.Append("m.Tsuki12, ")
            sb.Append("m.Tsuki13 ")
            sb.Append("FROM dbo.M_ZaiZenshaNinzu m ")
            sb.Append("WHERE ")
            sb.Append("JimushoID = @JimushoID AND ")
            sb.Append("NaibuID = @NaibuID AND ")
            sb.Append("KiKbn = @KiKbn")

            ' The office and customer internal ID come from the user context, so callers cannot
            ' read another customer's counts through this method.
            param.Add("@JimushoID", userContext.JimushoID)
            param.Add("@NaibuID", userContext.Komonsaki.NaibuID)
            param.Add("@KiKbn", kiKbn)

            ' MyBase is used so the base class's ExecSelect runs even if a derived class overrides
            ' it. The overload without a connection is used, so this read never joins a caller's
            ' transaction.
            Return CType(MyBase.ExecSelect(sb.ToString, _
                                  param, _
                                  New DacBase.GetDataSet(AddressOf GetZaiZenshaNinzuDataSet), _
                                  0), ZaiZenshaNinzuData)

        Catch ex As Exception
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)
        End Try
    End Function

    Private Function GetZaiZenshaNinzuDataSet() As DataSet
        Dim ds As New Zai.Fw.Data.ZaiZenshaNinzuData()
        ' Only the M_ZaiZenshaNinzu table is made case-sensitive, so string filters and sorts on
        ' that table distinguish upper and lower case.
        ds.M_ZaiZenshaNinzu.CaseSensitive = True
        Return ds
    End Function

End Class
