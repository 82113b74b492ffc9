' Reads one office's cash-equivalent output settings for the CF display: each output master row
' joined with its detail rows, returned as a typed, case-sensitive dataset.
' SelectInfoCfGenkinDotobutsuDac builds the query and its single office parameter, then passes
' GetZaiCfGenkinDotobutsuData to the inherited ExecSelect as the builder of the dataset to return.
' With no connection given it calls the ExecSelect overload that takes none; otherwise it passes
' the caller's connection and transaction through.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports System.Text
Imports System.Data.SqlClient

''' <summary>
''' 財務用現金同等物算出アイテムデータアクセスクラス
''' </summary>
<ClassVersionAttribute("1.2.0")> _
Public Class ZaiCfCfGenkinDotobutsuDac
    Inherits ZaiCFGenkinDotobutsuOutputDac
    ''' -- CF表示用項目選択処理 --------------------------------------------
    '''<summary> 
    ''' キー情報を基に出力マスタテーブル、出力詳細マスタテーブルから、
    ''' 該当レコードを取得します。
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="con">データベース接続オブジェクト</param>
    ''' <param name="trans">トランザクション管理オブジェクト</param>
    ''' <param name="DataVersion">データバージョン</param>
    Public Function SelectInfoCfGenkinDotobutsuDac(ByVal JimushoID As String, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = Nothing) As DataSet
        '出力マスタデータ
        Dim sql As New StringBuilder
        Dim param As DacBase.ParameterCollection
        sql.Append("Select M_ZaiCFGenkinDotobutsuOutput.JimushoID ")
        sql.Append("      ,M_ZaiCFGenkinDotobutsuOutput.OutputNumber ")
        sql.Append("      ,M_ZaiCFGenkinDotobutsuOutput.OutputGroup ")
        sql.Append("      ,M_ZaiCFGenkinDotobutsuOutput.ItemName1 ")
        sql.Append("      ,M_ZaiCFGenkinDotobutsuOutput.ItemName2 ")
        sql.Append("      ,M_ZaiCFGenkinDotobutsuOutputShosai.Renban ")
        sql.Append("      ,M_ZaiCFGenkinDotobutsuOutputShosai.KishuKimatsuKbn ")
        sql.Append("      ,M_ZaiCFGenkinDotobutsuOutputShosai.ShikibetsuKamokuKbn ")
        sql.Append("      ,M_ZaiCFGenkinDotobutsuOutputShosai.ShikibetsuKamokuNaibuID ")
        sql.Append("      ,M_ZaiCFGenkinDotobutsuOutputShosai.ChoseiInputKbn ")
        sql.Append("      ,M_ZaiCFGenkinDotobutsuOutputShosai.KagenKbn ")
        ' The LEFT OUTER JOIN keeps output rows that have no detail rows, so for those rows Renban
        ' through KagenKbn come back as null and callers must allow for that.
        sql.Append(" FROM  M_ZaiCFGenkinDotobutsuOutput LEFT OUTER JOIN M_ZaiCFGenkinDotobutsuOutputShosai ON ")
        ' Matching on both OutputNumber and JimushoID keeps detail rows of another office that
        ' share the same output number out of the result.
        sql.Append(" M_ZaiCFGenkinDotobutsuOutput.OutputNumber = M_ZaiCFGenkinDotobutsuOutputShosai.OutputNumber ")
        sql.Append(" AND M_ZaiCFGenkinDotobutsuOutput.JimushoID = M_ZaiCFGenkinDotobutsuOutputShosai.JimushoID ")
        sql.Append(" WHERE M_ZaiCFGenkinDotobutsuOutput.JimushoID = @JimushoID ")

        ' Sorting by output number keeps each output item's detail rows next to each other in the
        ' result.
        sql.Append(" ORDER BY OutputNumber ")

        'パラメータコレクションに格納
        param = New DacBase.ParameterCollection
        param.Add("@JimushoID", JimushoID)

        ' DataVersion defaults to Nothing, which for an Integer is 0, and is handed unchanged to
        ' whichever overload runs.
        If con Is Nothing Then

            'SQL実行
            Return Me.ExecSelect(sql.ToString, param, AddressOf GetZaiCfGenkinDotobutsuData, DataVersion)
        Else
            'SQL実行
            Return Me.ExecSelect(con, trans, sql.ToString, param, _
                                 AddressOf GetZaiCfGenkinDotobutsuData, DataVersion)

        End If
    End Function
    Private Function GetZaiCfGenkinDotobutsuData() As DataSet
        Dim recData As New CZaiCfGenkinDotobutsuData
        ' CaseSensitive set to True makes string comparisons inside this dataset, such as in
        ' Select filters, distinguish upper and lower case.
        recData.CaseSensitive = True
        Return recData
    End Function
End Class
