' Reads journal slips from V_ZaiShiwakeDenpyoInput for one office and client, within a date range
' and for one delete state, and optionally narrows them by KessanKbn according to the requested
' month range. The column list and base conditions are fixed in one SQL template. The method only
' appends a KessanKbn condition and binds five parameters, then fills the rows into a
' VZaiShiwakeDenpyoData through ExecSelect.
Option Explicit On
Option Strict On

#Region " Imports "

Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace

#End Region

''' <summary>
''' These attributes hide the class from designers and from editor member lists; they do not change
''' how it runs.
''' </summary>
<EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
<ComponentModel.Browsable(False)> _
Public Class ZaiFw2VShiwakeDenpyoDac
    Inherits VZaiShiwakeDenpyoInputDac

#Region " コンストラクタ "

#End Region

#Region " Public Method "

#Region " データ参照メソッド(SelectInfo) "

    ''' <summary>
    ''' 削除区分を条件に入れた場合の検索処理。
    ''' </summary>
    ''' <param name="jimushoID"></param>
    ''' <param name="naibuID"></param>
    ''' <param name="denpyoDateFrom"></param>
    ''' <param name="denpyoDateTo"></param>
    ''' <param name="deleteKbn"></param>
    ''' <param name="fromMonth"></param>
    ''' <param name="toMonth"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="dataVersion"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <ComponentModel.Browsable(False)> _
    <EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
    Public Function SelectInfoFw2DenpyoDateDeleteKbn( _
                ByVal jimushoID As String, _
                ByVal naibuID As Integer, _
                ByVal denpyoDateFrom As Date, _
                ByVal denpyoDateTo As Date, _
                ByVal deleteKbn As Boolean, _
                ByVal fromMonth As Integer, _
                ByVal toMonth As Integer, _
                Optional ByVal con As SqlConnection = Nothing, _
                Optional ByVal trans As SqlTransaction = Nothing, _
                Optional ByVal dataVersion As Integer = 0) As DataSet

        Dim ptrSql As String
        Dim paramCollection As DacBase.ParameterCollection
        ' deleteKbn becomes 1 for True and 0 for False, so DeleteKbn is compared with an integer
        ' value.
        Dim deleteKbnValue As Integer

        deleteKbnValue = 0
        If deleteKbn = True Then
            deleteKbnValue = 1
        End If

        ' BETWEEN includes both ends, so slips dated exactly denpyoDateFrom or denpyoDateTo are
        ' returned. The template ends with a space so that a KessanKbn condition can be appended
        ' directly.
        Dim SqlTemp As String = "SELECT JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, NaibuTorihikiKbn, InputSortNumber, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariBumonNaibuID, KariKingaku, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, KashiKamokuNaibuID, KashiHojoNaibuID, KashiBumonNaibuID, KashiKingaku, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, KakuninMarkNaibuID, InputStyleKbn, ModeKbn, RowVersion, LastUpdateUserID, LastUpdateTime, KariSearchCode, KashiSearchCode, KariKamokuCode, KariKamokuName, KariHyojiName, KariHojoShiyoKbn, KariHojoCode, KariHojoName, KariHojoHyojiName, KariBumonCode, KariBumonName, KariInputKbnName1, KariInputKbnName2, KariInputKbnName3, KariZeiritsu, KariZeiritsuName, KariKazeiKbnName1, KariKazeiKbnName2, KariKazeiYukoKbn, KariSeikyuYukoKbn, KariSeikyuKbnCode, KariSeikyuKbnName, KariSeikyuKbnName2, KariSeikyuKbnName3, KashiKamokuCode, KashiKamokuName, KashiHyojiName, KashiHojoShiyoKbn, KashiHojoCode, KashiHojoName, KashiHojoHyojiName, KashiBumonCode, KashiBumonName, KashiInputKbnName1, KashiInputKbnName2, KashiInputKbnName3, KashiZeiritsu, KashiZeiritsuName, KashiKazeiKbnName1, KashiKazeiKbnName2, KashiKazeiYukoKbn, KashiSeikyuYukoKbn, KashiSeikyuKbnCode, KashiSeikyuKbnName, KashiSeikyuKbnName2, KashiSeikyuKbnName3, FusenTitle, FusenText, FusenColorKbn, ZeikomiKingaku FROM V_ZaiShiwakeDenpyoInput WHERE (DenpyoDate BETWEEN @denpyoDateFrom AND @denpyoDateTo) AND (DeleteKbn = @deleteKbnParam) AND JimushoID = @jimushoID AND NaibuID = @naibuID "

        ' Month 13 selects the KessanKbn '2' rows. When both ends are 13, only those rows are
        ' returned; when neither end is 13, they are excluded. A range with just one end at 13,
        ' such as fromMonth 4 and toMonth 13, applies no KessanKbn filter at all.
        If fromMonth = 13 And toMonth = 13 Then
            ptrSql = SqlTemp & "AND KessanKbn = '2' "
        ElseIf fromMonth <> 13 And toMonth <> 13 Then
            ptrSql = SqlTemp & "AND KessanKbn <> '2' "
        Else
            ptrSql = SqlTemp
        End If

        ' パラメータにパラメータ値を設定
        paramCollection = New DacBase.ParameterCollection()
        ' These names must match the template's placeholders, including @deleteKbnParam.
        paramCollection.Add("@jimushoID", jimushoID)
        paramCollection.Add("@naibuID", naibuID)
        paramCollection.Add("@denpyoDateFrom", denpyoDateFrom)
        paramCollection.Add("@denpyoDateTo", denpyoDateTo)
        paramCollection.Add("@deleteKbnParam", deleteKbnValue)


        ' The result is returned by assigning it to the function name. With con as Nothing, the
        ' overload without a connection runs; otherwise con and trans are used.
        If con Is Nothing Then
            ' 接続オブジェクトが渡されない時は、自身で接続処理を行う
            SelectInfoFw2DenpyoDateDeleteKbn = ExecSelect( _
                    ptrSql, _
                    paramCollection, _
                    AddressOf GetVZaiShiwakeDenpyoData, _
                    dataVersion)
        Else
            ' 接続オブジェクトが渡された時は、その接続オブジェクトを使用する
            SelectInfoFw2DenpyoDateDeleteKbn = ExecSelect( _
                    con, _
                    trans, _
                    ptrSql, _
                    paramCollection, _
                    AddressOf GetVZaiShiwakeDenpyoData,
                    dataVersion)
        End If

    End Function

    '-------------------------------------------------------------------------------
    '　機能：SELECT結果を返すメソッド
    '　引数：
    '　戻値：Data.DataSet:仕訳伝票モデルデータセット
    '　備考：
    '-------------------------------------------------------------------------------
    <ComponentModel.Browsable(False)> _
    <EditorBrowsable(ComponentModel.EditorBrowsableState.Never)> _
    Private Function GetVZaiShiwakeDenpyoData() As DataSet
        ' CaseSensitive True makes string comparisons in the returned tables case-sensitive.
        Dim dsRtn As VZaiShiwakeDenpyoData = New VZaiShiwakeDenpyoData
        dsRtn.CaseSensitive = True
        Return dsRtn

    End Function

#End Region 'データ参照メソッド(SelectInfo)

#End Region 'Publicメソッド

End Class
