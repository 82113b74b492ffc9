' Marks a client's row in M_ZaiShiwakeKakuteiTsuki by setting every KakuteiTsukiKbn and
' KomonsakiKakuteiTsukiKbn column to 1. The row is matched on JimushoID and NaibuID. The work runs
' through the base class's ExecUpdate, on a connection it gets itself or on one the caller passes
' in. No existing value is read first, so running it again on the same client sets the same values
' and gives the same matched-row count.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
<ClassVersion("1.6.0")> _
Public Class ZaiFw2ShiwakeKakuteiTsukiDac
    Inherits ZaiShiwakeKakuteiTsukiDac

    ''' <summary>
    ''' Sets all thirteen KakuteiTsukiKbn flags and all thirteen KomonsakiKakuteiTsukiKbn flags
    ''' to 1 for one client. Returns the number of rows updated, which is 0 when the client has
    ''' no row.
    ''' </summary>
    Public Overloads Function UpdateInfoFw2TokiKakutei( _
         ByVal jimushoID As String _
        , ByVal naibuID As Integer _
      , Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing _
        , Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing _
        , Optional ByVal dataVersion As Integer = 0 _
      ) As Integer

        'パラメータコレクション
        Dim prmc As New DacBase.ParameterCollection
        'パラメータコレクションに追加(WHERE句）
        prmc.Add("@JimushoID", jimushoID)
        ' Both parameters are bound by name to the placeholders in the WHERE clause, so the
        ' identifiers are never spliced into the SQL text. The same collection serves whichever
        ' branch runs below.
        prmc.Add("@NaibuID", naibuID)
        ' Both branches carry the same SQL text, so a change to the column list must be made
        ' in both.
        If con Is Nothing Then
            ' With no connection given, the overload without a connection is called and the
            ' caller's trans is ignored. With a connection given, trans is passed along even when
            ' it is Nothing. dataVersion reaches ExecUpdate unchanged in both cases.
            Return MyBase.ExecUpdate( _
"UPDATE M_ZaiShiwakeKakuteiTsuki " & _
"   SET KakuteiTsukiKbn1 = 1 " & _
"     , KakuteiTsukiKbn2 = 1 " & _
"     , KakuteiTsukiKbn3 = 1 " & _
"     , KakuteiTsukiKbn4 = 1 " & _
"     , KakuteiTsukiKbn5 = 1 " & _
"     , KakuteiTsukiKbn6 = 1 " & _
"     , KakuteiTsukiKbn7 = 1 " & _
"     , KakuteiTsukiKbn8 = 1 " & _
"     , KakuteiTsukiKbn9 = 1 " & _
"     , KakuteiTsukiKbn10 = 1 " & _
"     , KakuteiTsukiKbn11 = 1 " & _
"     , KakuteiTsukiKbn12 = 1 " & _
"     , KakuteiTsukiKbn13 = 1 " & _
"     , KomonsakiKakuteiTsukiKbn1 = 1 " & _
"     , KomonsakiKakuteiTsukiKbn2 = 1 " & _
"     , KomonsakiKakuteiTsukiKbn3 = 1 " & _
"     , KomonsakiKakuteiTsukiKbn4 = 1 " & _
"     , KomonsakiKakuteiTsukiKbn5 = 1 " & _
"     , KomonsakiKakuteiTsukiKbn6 = 1 " & _
"     , KomonsakiKakuteiTsukiKbn7 = 1 " & _
"     , KomonsakiKakuteiTsukiKbn8 = 1 " & _
"     , KomonsakiKakuteiTsukiKbn9 = 1 " & _
"     , KomonsakiKakuteiTsukiKbn10 = 1 " & _
"     , KomonsakiKakuteiTsukiKbn11 = 1 " & _
"     , KomonsakiKakuteiTsukiKbn12 = 1 " & _
"     , KomonsakiKakuteiTsukiKbn13 = 1 " & _
" WHERE JimushoID = @JimushoID " & _
"   AND NaibuID = @NaibuID " _
                , prmc, dataVersion)
        Else
            ' The SQL here must stay the same as in the branch above.
            Return MyBase.ExecUpdate(con, trans, _
"UPDATE M_ZaiShiwakeKakuteiTsuki " & _
"   SET KakuteiTsukiKbn1 = 1 " & _
"     , KakuteiTsukiKbn2 = 1 " & _
"     , KakuteiTsukiKbn3 = 1 " & _
"     , KakuteiTsukiKbn4 = 1 " & _
"     , KakuteiTsukiKbn5 = 1 " & _
"     , KakuteiTsukiKbn6 = 1 " & _
"     , KakuteiTsukiKbn7 = 1 " & _
"     , KakuteiTsukiKbn8 = 1 " & _
"     , KakuteiTsukiKbn9 = 1 " & _
"     , KakuteiTsukiKbn10 = 1 " & _
"     , KakuteiTsukiKbn11 = 1 " & _
"     , KakuteiTsukiKbn12 = 1 " & _
"     , KakuteiTsukiKbn13 = 1 " & _
"     , KomonsakiKakuteiTsukiKbn1 = 1 " & _
"     , KomonsakiKakuteiTsukiKbn2 = 1 " & _
"     , KomonsakiKakuteiTsukiKbn3 = 1 " & _
"     , KomonsakiKakuteiTsukiKbn4 = 1 " & _
"     , KomonsakiKakuteiTsukiKbn5 = 1 " & _
"     , KomonsakiKakuteiTsukiKbn6 = 1 " & _
"     , KomonsakiKakuteiTsukiKbn7 = 1 " & _
"     , KomonsakiKakuteiTsukiKbn8 = 1 " & _
"     , KomonsakiKakuteiTsukiKbn9 = 1 " & _
"     , KomonsakiKakuteiTsukiKbn10 = 1 " & _
"     , KomonsakiKakuteiTsukiKbn11 = 1 " & _
"     , KomonsakiKakuteiTsukiKbn12 = 1 " & _
"     , KomonsakiKakuteiTsukiKbn13 = 1 " & _
" WHERE JimushoID = @JimushoID " & _
"   AND NaibuID = @NaibuID " _
                , prmc, dataVersion)
        End If
    End Function
End Class
