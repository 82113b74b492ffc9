' Reads the M_ZaiGokeiKamoku rows for the caller's office and client and returns them as a typed
' ZaiGokeiKamokuData. GetGoukeiKamokuData builds a parameterised SELECT and passes it to the
' inherited ExecSelect. GetZaiGokeiKamokuDataSet is passed along with it as the factory for the
' empty typed dataset that the rows are loaded into.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.DataAccess.DataAggregator
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports System.Text

''' <summary>
''' 財務諸表科目DACクラス
''' </summary>
<ClassVersionAttribute("1.7.0")> Public Class ZaiSpGokeiKamokuDac
    Inherits ZaiGokeiKamokuDac

#Region "SELECT処理"
    ''' <summary>
    ''' M_ZaiGokeiKamokuのデータを取得し、返します。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <returns>取得したM_ZaiGokeiKamokuのデータ</returns>
    Public Function GetGoukeiKamokuData(ByVal userContext As UserContextData) As ZaiGokeiKamokuData
        Dim dataResult As ZaiGokeiKamokuData

        ' Any failure in here, including a userContext whose Komonsaki is Nothing, is rethrown as
        ' Pap05DBException with the original as the inner exception.
        Try
            Dim param As New ParameterCollection
            Dim sql As New StringBuilder

            ' SQL生成
            sql.Append("SELECT ")
            sql.Append("m.JimushoID, ")
            sql.Append("m.NaibuID, ")
            sql.Append("m.GokeiNaibuID, ")
            sql.Append("m.ShiyoKbn, ")
            sql.Append("m.GokeiCode, ")
            sql.Append("m.GokeiCodeChar, ")
            sql.Append("m.GokeiName, ")
            sql.Append("m.HyojiName, ")
            sql.Append("m.YosoKbn, ")
            sql.Append("m.KariKashiKbn, ")
            sql.Append("m.BSPLKbn, ")
            sql.Append("m.HyoKbn, ")
            sql.Append("m.GyoKbn, ")
            sql.Append("m.LevelKbn, ")
            sql.Append("m.SeifuKbn, ")
            sql.Append("m.ShukeisakiNaibuID, ")
            sql.Append("m.BumonShiyoKbn, ")
            sql.Append("m.ProjectShiyoKbn ")
            sql.Append("FROM dbo.M_ZaiGokeiKamoku m ")
            sql.Append("WHERE ")
            sql.Append("JimushoID = @JimushoID AND ")
            sql.Append("NaibuID = @NaibuID ")
            ' Rows are sorted by HyoKbn, then LevelKbn, then ShukeisakiNaibuID, then SeifuKbn. For
            ' two rows with the same HyoKbn, the row with LevelKbn 1 comes before LevelKbn 2.
            sql.Append("ORDER BY ")
            sql.Append("HyoKbn ASC,")
            sql.Append("LevelKbn ASC,")
            sql.Append("ShukeisakiNaibuID ASC,")
            sql.Append("SeifuKbn ASC")
            ' SQLパラメータ設定
            param.Add("@JimushoID", userContext.JimushoID)
            param.Add("@NaibuID", userContext.Komonsaki.NaibuID)

            ' The dataset built by the delegate is assigned straight to ZaiGokeiKamokuData. The
            ' trailing 0 sits where the other calls here pass dataVersion.
            dataResult = MyBase.ExecSelect(sql.ToString, param, AddressOf GetZaiGokeiKamokuDataSet, 0)
        Catch ex As Exception
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)
        End Try

        Return dataResult

    End Function

    ''' <summary>
    ''' 取得データ用DataTableの設定を行う
    ''' </summary>
    Private Function GetZaiGokeiKamokuDataSet() As DataSet
        Dim dsRet As ZaiGokeiKamokuData

        dsRet = New ZaiGokeiKamokuData
        ' Only the M_ZaiGokeiKamoku table becomes case-sensitive, so filters on it treat "a" and
        ' "A" as different values.
        dsRet.M_ZaiGokeiKamoku.CaseSensitive = True

        Return dsRet
    End Function
#End Region

End Class
