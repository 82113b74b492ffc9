' Reads M_ZaiChohyoOrder rows for one JimushoID, NaibuID and ChohyoNumber into a
' ZaiChohyoOrderData, adding to the inherited ZaiChohyoOrderDac. The public select builds the
' three parameters and chooses between a call without a connection and one on the caller's
' connection and transaction. It passes ExecSelect a delegate to the private factory, which
' supplies the case-sensitive typed dataset that is returned.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

<ClassVersionAttribute("1.0.0")> _
    Public Class ZaiFw2ChohyoOrderDac

    Inherits Fw.DataAccess.ZaiChohyoOrderDac
#Region "管理マスタPK・NK検索　ZaiChohyoOrder"

#Region "帳票並びマスタの情報を取得 SELECT"

    ''' <summary>
    ''' 帳票並びマスタを取得する
    ''' </summary>
    Public Function SelectInfoFw2ByJimushoIDNaibuIDChohyoNumber(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal chohyoNumber As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As DataSet

        ' This table is filtered on NaibuID, while the Genpon reader further down filters on
        ' KamokuTaikeiNaibuID.
        Dim parameters As New DacBase.ParameterCollection
        parameters.Add("@JimushoID", jimushoID)
        parameters.Add("@NaibuID", naibuID)
        parameters.Add("@ChohyoNumber", chohyoNumber)

        ' Without a connection the trans argument is unused. With one, both go to ExecSelect, so
        ' the read runs inside the caller's transaction and sees changes made earlier in it.
        If con Is Nothing Then
            ' Rows come back grouped by HyoKbn and ordered by Renban within each group. The column
            ' list is the same in both branches, so a change to one SQL text must be made to the
            ' other as well.
            Return Me.ExecSelect("SELECT JimushoID, NaibuID, ChohyoNumber, HyoKbn, Renban, UchiwakeNumber, " & _
                                 "NameKbn, ShiteiNameH, ShiteiHyojiNameH, ShiteiNameP, ShiteiHyojiNameP, ShiteiNameM, " & _
                                 "ShiteiHyojiNameM, SeifuKbn, NameKakkoKbn, KingakuKakkoKbn, KasenKbn, HasseiHyogenKbn, " & _
                                 "ZeroOutputKbn, CodeOutputKbn, KingakuOutputKbn, HaichiKbn, TokushuLineKbn, TitleNumberingKbn, " & _
                                 "NameOutPutPos, RowVersion, LastUpdateUserID, LastUpdateTime " & _
                                 "FROM M_ZaiChohyoOrder " & _
                                 "WHERE JimushoID = @JimushoID " & _
                                 "AND NaibuID = @NaibuID " & _
                                 "AND ChohyoNumber = @ChohyoNumber " & _
                                 "ORDER BY HyoKbn, Renban".ToString(), _
                                 parameters, New DacBase.GetDataSet(AddressOf GetChohyoOrder), dataVersion)
        Else
            Return Me.ExecSelect(con, trans, "SELECT JimushoID, NaibuID, ChohyoNumber, HyoKbn, Renban, UchiwakeNumber, " & _
                                 "NameKbn, ShiteiNameH, ShiteiHyojiNameH, ShiteiNameP, ShiteiHyojiNameP, ShiteiNameM, " & _
                                 "ShiteiHyojiNameM, SeifuKbn, NameKakkoKbn, KingakuKakkoKbn, KasenKbn, HasseiHyogenKbn, " & _
                                 "ZeroOutputKbn, CodeOutputKbn, KingakuOutputKbn, HaichiKbn, TokushuLineKbn, TitleNumberingKbn, " & _
                                 "NameOutPutPos, RowVersion, LastUpdateUserID, LastUpdateTime " & _
                                 "FROM M_ZaiChohyoOrder " & _
                                 "WHERE JimushoID = @JimushoID " & _
                                 "AND NaibuID = @NaibuID " & _
                                 "AND ChohyoNumber = @ChohyoNumber " & _
                                 "ORDER BY HyoKbn, Renban".ToString(), _
                                 parameters, New DacBase.GetDataSet(AddressOf GetChohyoOrder), dataVersion)
        End If
    End Function

    ''' <summary>
    ''' 帳票並びマスタのデータセットを生成する
    ''' </summary>
    Private Function GetChohyoOrder() As DataSet
        ' Each call builds a new dataset, so results from separate selects never share tables.
        Dim info As New ZaiChohyoOrderData
        info.CaseSensitive = True
        Return info
    End Function
#End Region

#End Region
End Class
