' Reads the headcount and floor-area settings of one department of the signed-in office's current
' client. GetBumonNinzuMensekiData binds the office, client and department IDs into one SELECT.
' ExecSelect fills the typed DataSet that the factory below creates. Any failure, including a
' Nothing userContext, is rethrown as Pap05DBException.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports System.Text

''' <summary>
''' 部門従業員・面積DACクラス（データ抽出用）
''' </summary>
<ClassVersionAttribute("1.2.0")>
Public Class ZaiSpBumonNinzuMensekiDac
    Inherits ZaiBumonNinzuMensekiDac

    ''' <summary>
    ''' 部門従業員・面積データを取得します
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="bumonNaibuID">部門内部ID</param>
    ''' <returns>取得したデータ</returns>
    Public Function GetBumonNinzuMensekiData(ByVal userContext As UserContextData, ByVal bumonNaibuID As Integer) As ZaiBumonNinzuMensekiData
        Dim resultData As ZaiBumonNinzuMensekiData

        Try
            Dim param As New DacBase.ParameterCollection
            Dim sb As New StringBuilder

            ' One department can have several rows, returned ordered by SetteiKbn.
            sb.Append("SELECT * ")
            sb.Append("FROM M_ZaiBumonNinzuMenseki ")
            sb.Append("WHERE ")
            sb.Append("JimushoID = @JimushoID AND ")
            sb.Append("NaibuID = @NaibuID AND ")
            sb.Append("BumonNaibuID = @BumonNaibuID ")
            sb.Append("ORDER BY ")
            sb.Append("SetteiKbn")

            param.Add("@JimushoID", userContext.JimushoID)
            param.Add("@NaibuID", userContext.Komonsaki.NaibuID)
            ' Unlike the department-code lookup, this ID is bound as an Integer, not as text.
            param.Add("@BumonNaibuID", bumonNaibuID)

            ' If ExecSelect returns a DataSet of another type, CType throws, and the Catch wraps
            ' that.
            resultData = CType(Me.ExecSelect(sb.ToString, param, AddressOf GetZaiBumonNinzuMensekiDataSet, 0), ZaiBumonNinzuMensekiData)

        Catch ex As Exception
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)
        End Try

        Return resultData
    End Function

    ''' <summary>
    ''' 取得データ用DataSetを生成します
    ''' </summary>
    Private Function GetZaiBumonNinzuMensekiDataSet() As DataSet
        Dim ds As New ZaiBumonNinzuMensekiData
        ' Makes filters and comparisons on the returned table case-sensitive.
        ds.CaseSensitive = True
        Return ds
    End Function

End Class
