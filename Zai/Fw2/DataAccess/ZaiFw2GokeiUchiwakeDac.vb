' Reads the total-account breakdown rows of one report number from M_ZaiGokeiUchiwake for the
' current user's office and advisee. The office ID and internal ID are taken from UserContextData
' rather than passed as separate arguments, so the caller chooses only the report number. The
' select hands the built query and the private factory to the inherited ExecSelect, which receives
' an empty ZaiGokeiUchiwakeData from that factory.
#Region "Importsステートメント"

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess


#End Region

''' <summary>
''' 財務会計合計科目内訳科目情報管理テーブル用データアクセスクラス
''' </summary>
''' <remarks>
''' Version:1.0.0(2018/08/09)
''' 変更履歴
''' </remarks>
<ClassVersion("1.0.0")>
Public Class ZaiFw2GokeiUchiwakeDac
    Inherits ZaiGokeiUchiwakeDac

#Region "メソッド"
#Region "帳票内部IDをキーにデータを取得します。"
    ''' <summary>
    ''' 帳票内部IDをキーにデータを取得します。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキストデータ</param>
    ''' <param name="chohyoNumber">帳票番号</param>
    ''' <param name="con">SQL接続情報</param>
    ''' <param name="trans">SQLトランザクション情報</param>
    ''' <param name="DataVersion">DataSetバージョン</param>
    ''' <returns>検索後のDataSet</returns>
    ''' <remarks>
    ''' </remarks>
    Public Overloads Function SelectInfoFw2ChohyoNumber(ByVal userContext As UserContextData,
                                                         ByVal chohyoNumber As Integer,
                                                         Optional ByVal con As SqlClient.SqlConnection = Nothing,
                                                         Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                                                         Optional ByVal DataVersion As Integer = 0) As DataSet

        Dim condition As String
        Dim param As Framework.DataAccess.DacBase.ParameterCollection
        ' Each appended piece ends with a space so the clauses do not run together. The result is
        ' ordered by UchiwakeNumber.
        Dim query As New System.Text.StringBuilder
        query.Append("SELECT JimushoID, NaibuID, ChohyoNumber, UchiwakeNumber, UchiwakeHyodai, ")
        query.Append("OutputKbn, RowVersion, LastUpdateUserID, LastUpdateTime ")
        query.Append("FROM M_ZaiGokeiUchiwake ")
        query.Append("WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND ChohyoNumber = @ChohyoNumber ")
        query.Append("ORDER BY UchiwakeNumber ")
        condition = query.ToString

        param = New Framework.DataAccess.DacBase.ParameterCollection()
        ' userContext and its Komonsaki must both be set. A Nothing value for either raises
        ' NullReferenceException here, before any query runs.
        param.Add("@JimushoID", userContext.JimushoID)
        param.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        param.Add("@ChohyoNumber", chohyoNumber)

        ' Passing con, with or without trans, runs the read on the caller's connection. Leaving
        ' con as Nothing uses the overload without a connection and drops trans.
        If con Is Nothing Then
            Return (Me.ExecSelect(condition, param, AddressOf GetZaiGokeiUchiwake, DataVersion))
        Else
            Return (Me.ExecSelect(con, trans, condition, param, AddressOf GetZaiGokeiUchiwake, DataVersion))
        End If
    End Function
#End Region

    ''' <summary>
    ''' データテーブルの新しいDataSetを取得
    ''' </summary>
    ''' <returns>取得時に最適なDataSet</returns>
    ''' <remarks></remarks>
    Private Function GetZaiGokeiUchiwake() As DataSet
        ' A new, empty instance is made for each call. CaseSensitive True makes string comparisons
        ' on the loaded rows distinguish upper and lower case.
        Dim ds As DataSet = New ZaiGokeiUchiwakeData()
        ds.CaseSensitive = True
        Return ds
    End Function
#End Region
End Class
