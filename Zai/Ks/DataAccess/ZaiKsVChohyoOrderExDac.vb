' Reads the rows of the view V_ZaiChohyoOrderEx for one JimushoID, NaibuID and ChohyoNumber,
' naming each column. They are returned in a case-sensitive VZaiChohyoOrderExData, ordered by
' HyoKbn, GyoRenban and KamokuCode. SelectInfoKsVChohyoOrderEx builds the statement and binds its
' three parameters. It then passes GetVZaiChohyoOrderExData as the delegate ExecSelect uses for
' the DataSet, and the optional connection picks the overload.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 帳票出力順(拡張)データアクセスクラス
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.0.1")> _
Public Class ZaiKsVChohyoOrderExDac
    Inherits VZaiChohyoOrderExDac

    ''' <summary>
    ''' 帳票出力順(拡張)を全件取得する
    ''' </summary>
    ''' <param name="JimushoId">事務所ID</param>
    ''' <param name="NaibuId">内部処理用ID</param>
    ''' <param name="ChohyoNumber">帳票番号</param>
    ''' <param name="con">SQLコネクション（省略可）</param>
    ''' <param name="trans">SQLトランザクション（省略可）</param>
    ''' <param name="DataVersion">データバージョン（省略可）</param>
    ''' <returns>帳票出力順(拡張)DataSet</returns>
    ''' <remarks></remarks>
    Public Function SelectInfoKsVChohyoOrderEx(ByVal JimushoId As String, ByVal NaibuId As Integer, ByVal ChohyoNumber As Integer, _
                                     Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                     Optional ByVal DataVersion As Integer = 0) As DataSet
        Dim Params As New DacBase.ParameterCollection

        Dim SQLStatement As New System.Text.StringBuilder
        ' The columns are named rather than selected with *, so only these reach the DataSet. A
        ' column added to the view is not read until it is added to this list.
        SQLStatement.Append("SELECT JimushoID ")
        SQLStatement.Append("      ,NaibuID ")
        SQLStatement.Append("      ,ChohyoNumber ")
        SQLStatement.Append("      ,HyoKbn ")
        SQLStatement.Append("      ,GyoRenban ")
        SQLStatement.Append("      ,UchiwakeNumber ")
        SQLStatement.Append("      ,NameKbn ")
        ' The name columns come in three ShiteiName and ShiteiHyojiName pairs, suffixed H, P and
        ' M, and all three pairs come back side by side in every row.
        SQLStatement.Append("      ,ShiteiNameH ")
        SQLStatement.Append("      ,ShiteiHyojiNameH ")
        SQLStatement.Append("      ,ShiteiNameP ")
        SQLStatement.Append("      ,ShiteiHyojiNameP ")
        SQLStatement.Append("      ,ShiteiNameM ")
        SQLStatement.Append("      ,ShiteiHyojiNameM ")
        ' The Kbn columns from SeifuKbn through InyoKamokuKbn are returned exactly as stored; this
        ' query converts none of them.
        SQLStatement.Append("      ,SeifuKbn ")
        SQLStatement.Append("      ,NameKakkoKbn ")
        SQLStatement.Append("      ,KingakuKakkoKbn ")
        SQLStatement.Append("      ,KasenKbn ")
        SQLStatement.Append("      ,HasseiHyogenKbn ")
        SQLStatement.Append("      ,ZeroOutputKbn ")
        SQLStatement.Append("      ,CodeOutputKbn ")
        SQLStatement.Append("      ,KingakuOutputKbn ")
        SQLStatement.Append("      ,HaichiKbn ")
        SQLStatement.Append("      ,TokushuLineKbn ")
        SQLStatement.Append("      ,TitleNumberingKbn ")
        SQLStatement.Append("      ,NameOutPutPos ")
        SQLStatement.Append("      ,GyoKbn ")
        SQLStatement.Append("      ,InyoKamokuKbn ")
        SQLStatement.Append("      ,InyoKamokuNaibuID ")
        SQLStatement.Append("      ,UchiwakeHyodai ")
        SQLStatement.Append("      ,OutputKbn ")
        ' The Kamoku-prefixed columns and, after them, the Gokei-prefixed columns form two
        ' parallel groups. Both carry ShiyoKbn, Code, CodeChar, Name, HyojiName, YosoKbn,
        ' KariKashiKbn and BSPLKbn, plus hyo, gyo, level and seifu flags and a ShukeisakiNaibuID.
        ' Only the Kamoku group adds Furigana and the tax, input, subsidiary and guide flags.
        SQLStatement.Append("      ,KamokuShiyoKbn ")
        SQLStatement.Append("      ,KamokuCode ")
        SQLStatement.Append("      ,KamokuCodeChar ")
        SQLStatement.Append("      ,KamokuName ")
        SQLStatement.Append("      ,KamokuHyojiName ")
        SQLStatement.Append("      ,KamokuFurigana ")
        SQLStatement.Append("      ,KamokuKubunHenkoKbn ")
        SQLStatement.Append("      ,KamokuYosoKbn ")
        SQLStatement.Append("      ,KamokuKariKashiKbn ")
        SQLStatement.Append("      ,KamokuBSPLKbn ")
        SQLStatement.Append("      ,KamokuTotalHyoKbn ")
        SQLStatement.Append("      ,KamokuTotalGyoKbn ")
        SQLStatement.Append("      ,KamokuTotalLevelKbn ")
        SQLStatement.Append("      ,KamokuTotalSeifuKbn ")
        SQLStatement.Append("      ,KamokuShukeisakiNaibuID ")
        SQLStatement.Append("      ,KamokuKazeiKbn ")
        SQLStatement.Append("      ,KamokuZeirituKbn ")
        SQLStatement.Append("      ,KamokuZeiritsuHenkoKbn ")
        SQLStatement.Append("      ,KamokuInputKbn ")
        SQLStatement.Append("      ,KamokuSeikyuKbn ")
        SQLStatement.Append("      ,KamokuGokeiTenkiKbn ")
        SQLStatement.Append("      ,KamokuHojoShiyoKbn ")
        SQLStatement.Append("      ,KamokuHojoNameTenkiKbn ")
        SQLStatement.Append("      ,KamokuGuideDispKbn ")
        SQLStatement.Append("      ,KamokuShuyoChangeKbn ")
        SQLStatement.Append("      ,GokeiShiyoKbn ")
        SQLStatement.Append("      ,GokeiCode ")
        SQLStatement.Append("      ,GokeiCodeChar ")
        SQLStatement.Append("      ,GokeiName ")
        SQLStatement.Append("      ,GokeiHyojiName ")
        SQLStatement.Append("      ,GokeiYosoKbn ")
        SQLStatement.Append("      ,GokeiKariKashiKbn ")
        SQLStatement.Append("      ,GokeiBSPLKbn ")
        SQLStatement.Append("      ,GokeiHyoKbn ")
        SQLStatement.Append("      ,GokeiGyoKbn ")
        SQLStatement.Append("      ,GokeiLevelKbn ")
        SQLStatement.Append("      ,GokeiSeifuKbn ")
        SQLStatement.Append("      ,GokeiShukeisakiNaibuID ")
        SQLStatement.Append("  FROM V_ZaiChohyoOrderEx ")
        ' All three keys must match. A ChohyoNumber with no rows for this JimushoID and NaibuID
        ' therefore returns no rows rather than an error.
        SQLStatement.Append("  WHERE JimushoID = @JimushoId ")
        SQLStatement.Append("  AND NaibuId = @NaibuId ")
        SQLStatement.Append("  AND ChohyoNumber = @ChohyoNumber ")
        ' KamokuCode breaks ties within one HyoKbn and GyoRenban. For example, two rows at HyoKbn
        ' 1 and GyoRenban 3 with codes 120 and 110 come back as 110 then 120. A NULL KamokuCode
        ' sorts before any value under SQL Server's ascending order.
        SQLStatement.Append("  ORDER BY HyoKbn,GyoRenban,KamokuCode ")

        Params.Add("@JimushoId", JimushoId)
        Params.Add("@NaibuId", NaibuId)
        ' ChohyoNumber is bound as the Integer it arrives as, alongside the two keys shared with
        ' the other queries in this namespace.
        Params.Add("@ChohyoNumber", ChohyoNumber)

        ' Without a connection, the overload that takes none runs. Otherwise the caller's
        ' connection and transaction, which may be Nothing, go to ExecSelect.
        If con Is Nothing Then
            Return MyBase.ExecSelect(SQLStatement.ToString, Params, AddressOf GetVZaiChohyoOrderExData, DataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, SQLStatement.ToString, Params, AddressOf GetVZaiChohyoOrderExData, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 帳票出力順(拡張)データセット
    ''' </summary>
    ''' <returns>VZaiChohyoOrderExDataSet</returns>
    ''' <remarks></remarks>
    Private Function GetVZaiChohyoOrderExData() As DataSet
        Dim data As New VZaiChohyoOrderExData

        ' Filters and constraints on the returned DataSet compare strings case-sensitively.
        data.CaseSensitive = True

        Return data
    End Function


End Class
