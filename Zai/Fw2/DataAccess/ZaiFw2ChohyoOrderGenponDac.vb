' Reads M_ZaiChohyoOrderGenpon rows for one JimushoID, KamokuTaikeiNaibuID and ChohyoNumber into a
' ZaiChohyoOrderGenponData, adding to the inherited ZaiChohyoOrderGenponDac. It follows the same
' pattern as the order reader above. The parameters are built first, the connection argument then
' picks the ExecSelect overload, and a delegate to the private factory supplies the case-sensitive
' typed dataset that is returned.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

<ClassVersionAttribute("1.0.0")> _
    Public Class ZaiFw2ChohyoOrderGenponDac

    Inherits Fw.DataAccess.ZaiChohyoOrderGenponDac

#Region "代表クラスの情報を取得 SELECT"

    ''' <summary>
    ''' 帳票並び源泉マスタを取得する
    ''' </summary>
    Public Function SelectInfoFw2ByJimushoIDKamokuTaikeiNaibuIDChohyoNumber(ByVal jimushoID As String, ByVal kamokuTaikeiNaibuID As Integer, ByVal chohyoNumber As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As DataSet

        ' The parameter names must match the placeholders in both SQL texts, or the query cannot
        ' bind its values.
        Dim parameters As New DacBase.ParameterCollection
        parameters.Add("@JimushoID", jimushoID)
        parameters.Add("@KamokuTaikeiNaibuID", kamokuTaikeiNaibuID)
        parameters.Add("@ChohyoNumber", chohyoNumber)

        ' trans takes effect only when con is supplied; otherwise it is ignored.
        If con Is Nothing Then
            ' The columns match the M_ZaiChohyoOrder select, with KamokuTaikeiNaibuID in place of
            ' NaibuID, and results are sorted by HyoKbn, then Renban.
            Return Me.ExecSelect("SELECT JimushoID, KamokuTaikeiNaibuID, ChohyoNumber, HyoKbn, Renban, UchiwakeNumber, " & _
                                 "NameKbn, ShiteiNameH, ShiteiHyojiNameH, ShiteiNameP, ShiteiHyojiNameP, ShiteiNameM, " & _
                                 "ShiteiHyojiNameM, SeifuKbn, NameKakkoKbn, KingakuKakkoKbn, KasenKbn, HasseiHyogenKbn, " & _
                                 "ZeroOutputKbn, CodeOutputKbn, KingakuOutputKbn, HaichiKbn, TokushuLineKbn, TitleNumberingKbn, " & _
                                 "NameOutPutPos, RowVersion, LastUpdateUserID, LastUpdateTime " & _
                                 "FROM M_ZaiChohyoOrderGenpon " & _
                                 "WHERE JimushoID = @JimushoID " & _
                                 "AND KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID " & _
                                 "AND ChohyoNumber = @ChohyoNumber " & _
                                 "ORDER BY HyoKbn, Renban".ToString(), _
                                 parameters, New DacBase.GetDataSet(AddressOf GetChohyoOrderGenpon), dataVersion)
        Else
            ' This column list is wrapped differently from the branch above but names the same
            ' columns in the same order, so both texts must be kept in step when a column changes.
            Return Me.ExecSelect(con, trans, "SELECT JimushoID, KamokuTaikeiNaibuID, ChohyoNumber, HyoKbn, Renban, " & _
                                 "UchiwakeNumber, NameKbn, ShiteiNameH, ShiteiHyojiNameH, ShiteiNameP, ShiteiHyojiNameP, " & _
                                 "ShiteiNameM, ShiteiHyojiNameM, SeifuKbn, NameKakkoKbn, KingakuKakkoKbn, KasenKbn, " & _
                                 "HasseiHyogenKbn, ZeroOutputKbn, CodeOutputKbn, KingakuOutputKbn, HaichiKbn, " & _
                                 "TokushuLineKbn, TitleNumberingKbn, NameOutPutPos, RowVersion, LastUpdateUserID, LastUpdateTime " & _
                                 "FROM M_ZaiChohyoOrderGenpon " & _
                                 "WHERE JimushoID = @JimushoID " & _
                                 "AND KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID " & _
                                 "AND ChohyoNumber = @ChohyoNumber " & _
                                 "ORDER BY HyoKbn, Renban".ToString(), _
                                 parameters, New DacBase.GetDataSet(AddressOf GetChohyoOrderGenpon), dataVersion)
        End If
    End Function

    ''' <summary>
    ''' 帳票並び源泉マスタのデータセットを生成する
    ''' </summary>
    Private Function GetChohyoOrderGenpon() As DataSet
        ' With CaseSensitive set to True, string comparisons at the dataset level, such as Select
        ' filters, distinguish letter case.
        Dim info As New ZaiChohyoOrderGenponData
        info.CaseSensitive = True
        Return info
    End Function
#End Region

End Class
