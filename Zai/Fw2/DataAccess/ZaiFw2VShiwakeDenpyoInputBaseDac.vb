' Runs SQL written by the caller for the slip search: one method returns a single count, and the
' other fills rows into a CZaiShiwakeSearchKekkaInfoData. Neither method writes SQL text; each
' only binds a fixed set of named parameters that the caller's query refers to, so the query and
' these names must be kept in step. Both methods pick between the overload without a connection
' and the one that takes the caller's connection and transaction.
Option Explicit On
Option Strict On

#Region " Imports "

Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

#End Region

''' <summary>
''' The class holds no state and derives from the same VZaiShiwakeDenpyoInputDac base as
''' ZaiFw2VShiwakeDenpyoDac.
''' </summary>
Public Class ZaiFw2VShiwakeDenpyoInputBaseDac
    Inherits Jalnorex.Ixvorio.Zai.Fw.DataAccess.VZaiShiwakeDenpyoInputDac

#Region " コンストラクタ "

#End Region

#Region " データ参照メソッド(SelectInfo) "

    ''' <summary>
    ''' 仕訳検索時の件数取得処理
    ''' </summary>
    ''' <param name="query"></param>
    ''' <param name="denpyoNumberFrom"></param>
    ''' <param name="denpyoNumberTo"></param>
    ''' <param name="kingakuFrom"></param>
    ''' <param name="kingakuTo"></param>
    ''' <param name="tekiyo1"></param>
    ''' <param name="tekiyo2"></param>
    ''' <param name="tekiyo3"></param>
    ''' <param name="bumonCodeFrom"></param>
    ''' <param name="bumonCodeTo"></param>
    ''' <param name="inputKbn"></param>
    ''' <param name="zeiritsuKbn"></param>
    ''' <param name="kazeiKbnFrom"></param>
    ''' <param name="kazeiKbnTo"></param>
    ''' <param name="seikyuKbn"></param>
    ''' <param name="kakuninMarkNaibuID"></param>
    ''' <param name="fusenColorKbn"></param>
    ''' <param name="fusenText"></param>
    ''' <param name="jimushoID"></param>
    ''' <param name="naibuID"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="dataVersion"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SelectInfoFw2ShiwakeSearchKekkaCount( _
                ByVal query As String, _
                ByVal denpyoNumberFrom As Integer, _
                ByVal denpyoNumberTo As Integer, _
                ByVal kingakuFrom As Object, _
                ByVal kingakuTo As Object, _
                ByVal tekiyo1 As String, _
                ByVal tekiyo2 As String, _
                ByVal tekiyo3 As String, _
                ByVal bumonCodeFrom As String, _
                ByVal bumonCodeTo As String, _
                ByVal inputKbn As String, _
                ByVal zeiritsuKbn As String, _
                ByVal kazeiKbnFrom As Integer, _
                ByVal kazeiKbnTo As Integer, _
                ByVal seikyuKbn As String, _
                ByVal kakuninMarkNaibuID As Integer, _
                ByVal fusenColorKbn As String, _
                ByVal fusenText As String, _
                ByVal jimushoID As String, _
                ByVal naibuID As Integer, _
                Optional ByVal con As SqlConnection = Nothing, _
                Optional ByVal trans As SqlTransaction = Nothing, _
                Optional ByVal dataVersion As Integer = 0 _
                ) As Integer

        ' Every filter value is bound on every call, whether or not the query uses it. The string
        ' and integer filters pass through NStr and NInt before binding.
        Dim paramCollection As DacBase.ParameterCollection

        paramCollection = New DacBase.ParameterCollection
        paramCollection.Add("@denpyoNumberFrom", NInt(denpyoNumberFrom))
        paramCollection.Add("@denpyoNumberTo", NInt(denpyoNumberTo))
        ' The amount bounds are Object so that a caller can leave them unset: Nothing becomes
        ' DBNull.Value, which the query can test with IS NULL. Any other value is bound as given.
        paramCollection.Add("@kingakuFrom", If(kingakuFrom Is Nothing, DBNull.Value, kingakuFrom))
        paramCollection.Add("@kIngakuTo", If(kingakuTo Is Nothing, DBNull.Value, kingakuTo))

        paramCollection.Add("@tekiyo1", NStr(tekiyo1))
        paramCollection.Add("@tekiyo2", NStr(tekiyo2))
        paramCollection.Add("@tekiyo3", NStr(tekiyo3))
        paramCollection.Add("@bumonCodeFrom", NStr(bumonCodeFrom))
        paramCollection.Add("@bumonCodeTo", NStr(bumonCodeTo))

        paramCollection.Add("@inputKbn", NStr(inputKbn))
        paramCollection.Add("@zeiritsuKbn", NStr(zeiritsuKbn))
        paramCollection.Add("@kazeiKbnFrom", NInt(kazeiKbnFrom))
        paramCollection.Add("@kazeiKbnTo", NInt(kazeiKbnTo))
        paramCollection.Add("@seikyuKbn", NStr(seikyuKbn))
        paramCollection.Add("@kakuninMarkNaibuID", NInt(kakuninMarkNaibuID))

        paramCollection.Add("@fusenColorKbn", NStr(fusenColorKbn))
        paramCollection.Add("@fusenText", NStr(fusenText))
        ' jimushoID and naibuID are bound as passed, without NStr or NInt.
        paramCollection.Add("@jimushoID", jimushoID)
        paramCollection.Add("@naibuID", naibuID)

        ' With con as Nothing, the ExecScalar overload without a connection runs; otherwise con
        ' and trans are used.
        If con Is Nothing Then
            '接続オブジェクトが渡されない時は、自身で接続処理を行う
            Return CInt(ExecScalar(query, paramCollection, dataVersion))
        Else
            Return CInt(ExecScalar(con, trans, query, paramCollection, dataVersion))
        End If


    End Function

    Public Function SelectInfoFw2ShiwakeSearchKekka( _
                    ByVal sql As String, _
                    ByVal jimushoID As String, _
                    ByVal naibuID As Integer, _
                    ByVal tantoshaID As String, _
                    Optional ByVal con As SqlConnection = Nothing, _
                    Optional ByVal trans As SqlTransaction = Nothing, _
                    Optional ByVal dataVersion As Integer = 0) As DataSet

        ' パラメータにパラメータ値を設定
        Dim paramCollection As DacBase.ParameterCollection
        ' The three values are bound without NStr or NInt, unlike the filters in the count method.
        paramCollection = New DacBase.ParameterCollection()
        paramCollection.Add("@jimushoID", jimushoID)
        paramCollection.Add("@naibuID", naibuID)
        paramCollection.Add("@tantoshaID", tantoshaID)

        ' Without con, the overload without a connection runs; otherwise the caller's connection
        ' and transaction are used.
        If con Is Nothing Then
            ' 接続オブジェクトが渡されない時は、自身で接続処理を行う
            Return ExecSelect( _
                    sql, _
                    paramCollection, _
                    AddressOf GetCZaiShiwakeSearchKekkaInfoData, dataVersion)
        Else
            ' 接続オブジェクトが渡された時は、その接続オブジェクトを使用する
            Return ExecSelect( _
                    con, _
                    trans, _
                    sql, _
                    paramCollection, _
                    AddressOf GetCZaiShiwakeSearchKekkaInfoData, dataVersion)
        End If

    End Function

    '-------------------------------------------------------------------------------
    '　機能：SELECT結果を返すメソッド
    '　引数：
    '　戻値：Data.DataSet:仕訳検索結果モデルデータセット
    '　備考：
    '-------------------------------------------------------------------------------
    Private Function GetCZaiShiwakeSearchKekkaInfoData() As DataSet
        ' CaseSensitive True makes string comparisons in the returned tables case-sensitive.
        Dim dsRtn As CZaiShiwakeSearchKekkaInfoData = New CZaiShiwakeSearchKekkaInfoData()
        dsRtn.CaseSensitive = True
        Return dsRtn

    End Function

#End Region

End Class
