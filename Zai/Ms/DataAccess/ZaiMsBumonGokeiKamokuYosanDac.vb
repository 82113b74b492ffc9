' Reads the total accounts with ShiyoKbn '1' and BumonShiyoKbn 1 for the office and internal ID in
' the user context. Each row is paired with one department's code and returned in a typed dataset
' whose annual budget column is empty. SelectInfoMsGokeiKamokuYosan builds the parameterized query
' and passes it, with the private factory, to the inherited ExecSelect, which fills the dataset
' the factory creates. A caller-supplied connection and transaction are used when given.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data

''' <summary>
''' [概 要] 部門合計科目積算額(予算)データアクセスクラス
''' </summary>
''' <remarks>
''' </remarks>
<ClassVersion("1.0.4")>
Public Class ZaiMsBumonGokeiKamokuYosanDac
    Inherits ZaiGokeiKamokuDac

    ''' <summary>
    '''     [機 能] CZAI部門合計科目データとCMM財、準基本財産部門情報を取得します。
    ''' </summary>
    ''' <param name="userContext">業務利用共通情報データ</param>
    ''' <param name="bumonNaibuID">対象部門内部ID</param>
    ''' <param name="con">SqlConnection</param>
    ''' <param name="trans">SqlTransaction</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>該当部門のCZAI部門合計科目データに該当するデータセット</returns>
    ''' <remarks>
    ''' </remarks>
    Public Function SelectInfoMsGokeiKamokuYosan(ByVal userContext As UserContextData, ByVal bumonNaibuID As Integer, Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As DataSet
        'パラメータコレクション作成
        Dim prmList As New ParameterCollection()

        'SQL文の作成
        Dim sql As New System.Text.StringBuilder()
        sql.Append("select ")
        ' The requested department ID is copied into every row, so each row carries it even when
        ' the outer join finds no department info and BumonCode comes back null.
        sql.Append("	@BumonNaibuID As BumonNaibuID, ")
        sql.Append("	info.BumonCode, ")
        sql.Append("	gokei.GokeiNaibuID, ")
        sql.Append("	gokei.GokeiCode, ")
        sql.Append("	gokei.GokeiCodeChar, ")
        sql.Append("	gokei.HyojiName, ")
        sql.Append("	gokei.HyoKbn, ")
        sql.Append("	gokei.LevelKbn, ")
        sql.Append("	gokei.SeifuKbn, ")
        sql.Append("	gokei.ShukeisakiNaibuID, ")
        ' Always NULL here; the column only gives the result an annual budget field.
        sql.Append("	Null As NenYosanGaku ")
        sql.Append("from M_ZaiGokeiKamoku gokei ")
        ' The department filter sits in the ON clause, so it narrows the join without dropping any
        ' total-account rows.
        sql.Append("Left Outer Join M_CmmZaiKomonsakiBumonInfo info ON ")
        sql.Append("	info.JimushoID = gokei.JimushoID and ")
        sql.Append("	info.NaibuID = gokei.NaibuID and ")
        sql.Append("	info.BumonNaibuID = @BumonNaibuID ")
        sql.Append("where ")
        sql.Append("	gokei.JimushoID = @JimushoID and ")
        sql.Append("	gokei.NaibuID = @NaibuID and ")
        ' ShiyoKbn is compared as the string '1' and BumonShiyoKbn as the number 1; a row must
        ' satisfy both.
        sql.Append("	gokei.ShiyoKbn= '1' and ")
        sql.Append("    gokei.BumonShiyoKbn = 1 ")
        sql.Append("order by ")
        sql.Append("	gokei.HyoKbn, ")
        sql.Append("	gokei.LevelKbn, ")
        sql.Append("	gokei.GokeiNaibuID, ")
        sql.Append("	gokei.SeifuKbn")

        'パラメータの設定
        prmList.Add("@BumonNaibuID", bumonNaibuID)
        prmList.Add("@JimushoID", userContext.JimushoID)
        prmList.Add("@NaibuID", userContext.Komonsaki.NaibuID)

        ' Without a connection, the overload that takes no transaction is used, so trans is
        ' ignored when con is Nothing.
        If (con Is Nothing) Then
            Return Me.ExecSelect(sql.ToString(), prmList, AddressOf GetZaiGokeiKamokuBumonYosanSet, dataVersion)
        Else
            Return Me.ExecSelect(con, trans, sql.ToString(), prmList, AddressOf GetZaiGokeiKamokuBumonYosanSet, dataVersion)
        End If
    End Function

    ''' <summary>
    ''' CZAI部門合計科目データ配置部の取得メソッドです。
    ''' </summary>
    ''' <returns>CZAI部門合計科目データ配置部</returns>
    ''' <remarks>
    ''' </remarks>
    Private Function GetZaiGokeiKamokuBumonYosanSet() As DataSet
        Dim ds As New CZaiBumonGokeiKamokuYosanData()
        ds.CaseSensitive = True
        ' Constraint checking is off, so rows holding nulls from the outer join load without being
        ' checked against constraints the typed dataset defines.
        ds.EnforceConstraints = False
        Return ds
    End Function
End Class
