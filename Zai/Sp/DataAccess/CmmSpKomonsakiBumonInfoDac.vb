' Reads one client's department rows that match a department code and level, using a single
' parameterized SELECT. The client is the signed-in office's current one. GetBumonInfoData builds
' the query and its parameters, then passes ExecSelect the factory below, which creates the typed,
' case-sensitive DataSet for the result. Any failure comes back as Pap05DBException.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports System.Text

''' <summary>
''' 顧問先部門情報DACクラス（データ抽出用）
''' </summary>
<ClassVersionAttribute("1.2.0")>
Public Class CmmSpKomonsakiBumonInfoDac
    Inherits CmmZaiKomonsakiBumonInfoDac

    ''' <summary>
    ''' 部門コードと部門レベルを指定して部門情報データを取得します
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="bumonCode">部門コード</param>
    ''' <param name="bumonLevel">部門レベル</param>
    ''' <returns>取得したデータ</returns>
    Public Function GetBumonInfoData(ByVal userContext As UserContextData, ByVal bumonCode As String, ByVal bumonLevel As Integer) As CmmZaiKomonsakiBumonInfoData
        Dim resultData As CmmZaiKomonsakiBumonInfoData

        Try
            Dim param As New DacBase.ParameterCollection
            Dim sb As New StringBuilder

            ' Every column is selected, and several rows may match; they come back ordered by
            ' BumonNaibuID.
            sb.Append("SELECT * ")
            sb.Append("FROM M_CmmZaiKomonsakiBumonInfo ")
            sb.Append("WHERE ")
            sb.Append("JimushoID = @JimushoID AND ")
            sb.Append("NaibuID = @NaibuID AND ")
            sb.Append("BumonCode = @BumonCode AND ")
            sb.Append("BumonLevel = @BumonLevel ")
            sb.Append("ORDER BY ")
            sb.Append("BumonNaibuID")

            param.Add("@JimushoID", userContext.JimushoID)
            param.Add("@NaibuID", userContext.Komonsaki.NaibuID)
            param.Add("@BumonCode", bumonCode)
            ' The level is bound as its decimal text, so 2 is sent as "2".
            param.Add("@BumonLevel", bumonLevel.ToString())

            ' If ExecSelect returns any other DataSet type, CType throws, and the Catch wraps that
            ' like any database error.
            resultData = CType(Me.ExecSelect(sb.ToString, param, AddressOf GetCmmZaiKomonsakiBumonInfoDataSet, 0), CmmZaiKomonsakiBumonInfoData)

        Catch ex As Exception
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)
        End Try

        Return resultData
    End Function

    ''' <summary>
    ''' 取得データ用DataSetを生成します
    ''' </summary>
    Private Function GetCmmZaiKomonsakiBumonInfoDataSet() As DataSet
        Dim ds As New CmmZaiKomonsakiBumonInfoData
        ' Makes comparisons inside the result, such as Select filters, case-sensitive.
        ds.CaseSensitive = True
        Return ds
    End Function

End Class
