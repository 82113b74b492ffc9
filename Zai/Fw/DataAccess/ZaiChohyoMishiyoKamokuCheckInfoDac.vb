' Returns the M_ZaiChohyoMishiyoKamokuCheckInfo rows for one JimushoID, KamokuTaikeiID and
' ChohyoNumber, plus rows built from M_ZaiYosoShikibetsu in one case. A single T-SQL batch first
' resolves @KamokuTaikeiID, then sets @isGokeiGenkinUmu, and finally runs a UNION ALL whose second
' half depends on that variable. The query always runs without a caller connection and with
' DataVersion 0, and the result is cast to the typed dataset that the factory makes.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.DataAccess.IDac
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports Jalnorex.Ixvorio.Zai.Fw.Data

<ClassVersion("11.1.20")> Public Class ZaiChohyoMishiyoKamokuCheckInfoDac
    Inherits ZaiDacBase

#Region "=== 抽象メソッド実装 ==="

#Region "SELECT処理"

    ''' <summary>
    ''' データセットの取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                                ByVal ChohyoNumber As Integer, ByVal GenponKamokuTaikeiNaibuID As Integer _
                                ) As ZaiChohyoMishiyoKamokuCheckInfoData
        Dim sb As New StringBuilder
        Dim pc As New ParameterCollection

        ' Zero takes the NaibuID path over M_ZaiBasicInfo, M_ZaiGokeiKamoku and
        ' M_ZaiChohyoInyoKamoku. Any other value takes the KamokuTaikeiNaibuID path over the
        ' Genpon tables, and only that branch's key parameter is added.
        If GenponKamokuTaikeiNaibuID = 0 Then
            sb.Append("declare @KamokuTaikeiID int ")
            sb.Append("select @KamokuTaikeiID=KamokuTaikeiID from M_ZaiBasicInfo where JimushoID=@JimushoID and NaibuID=@NaibuID ")
            sb.Append("declare @isGokeiGenkinUmu int ")
            sb.Append("set @isGokeiGenkinUmu = NULL ")
            ' If no M_ZaiBasicInfo row matches, @KamokuTaikeiID stays NULL, this test is not true,
            ' and the final WHERE matches nothing. The block runs only for ChohyoNumber 2 with
            ' KamokuTaikeiID 0. It leaves @isGokeiGenkinUmu NULL unless the inner join finds an
            ' M_ZaiChohyoInyoKamoku row whose InyoKamokuNaibuID equals the matched GokeiNaibuID.
            sb.Append("if @ChohyoNumber =2 and @KamokuTaikeiID=0 ")
            sb.Append("begin ")
            sb.Append("	select	@isGokeiGenkinUmu=t2.InyoKamokuNaibuID ")
            sb.Append("	from	M_ZaiYosoShikibetsu as t0 ")
            sb.Append("	left outer join M_ZaiGokeiKamoku as t1 on ")
            sb.Append("		t1.JimushoID=t0.JimushoID and t1.NaibuID=@NaibuID and ")
            sb.Append("        t1.YosoKbn = t0.YosoKbn ")
            sb.Append("	inner join M_ZaiChohyoInyoKamoku as t2 on ")
            sb.Append("		t2.JimushoID=t1.JimushoID and t2.NaibuID=t1.NaibuID and ")
            sb.Append("		t2.ChohyoNumber=@ChohyoNumber and t2.InyoKamokuNaibuID=t1.GokeiNaibuID ")
            sb.Append("	where	t0.JimushoID=@JimushoID and t0.KamokuKbn=1 and t0.YosoShikibetsuID='Genkin' ")
            sb.Append("End ")
            pc.Add("@NaibuID", NaibuID)
        Else
            sb.Append("declare @KamokuTaikeiID int ")
            sb.Append("select @KamokuTaikeiID=KamokuTaikeiID from M_ZaiKamokuTaikei where JimushoID=@JimushoID and KamokuTaikeiNaibuID=@KamokuTaikeiNaibuID ")
            sb.Append("declare @isGokeiGenkinUmu int ")
            sb.Append("set @isGokeiGenkinUmu = NULL ")
            sb.Append("if @ChohyoNumber =2 and @KamokuTaikeiID=0 ")
            sb.Append("begin ")
            sb.Append("	select	@isGokeiGenkinUmu=t2.InyoKamokuNaibuID ")
            sb.Append("	from	M_ZaiYosoShikibetsu as t0 ")
            sb.Append("	left outer join M_ZaiGokeiKamokuGenpon as t1 on ")
            sb.Append("		t1.JimushoID=t0.JimushoID and t1.KamokuTaikeiNaibuID=@KamokuTaikeiNaibuID and ")
            sb.Append("        t1.YosoKbn = t0.YosoKbn ")
            sb.Append("	inner join M_ZaiChohyoInyoKamokuGenpon as t2 on ")
            sb.Append("		t2.JimushoID=t1.JimushoID and t2.KamokuTaikeiNaibuID=t1.KamokuTaikeiNaibuID and ")
            sb.Append("		t2.ChohyoNumber=@ChohyoNumber and t2.InyoKamokuNaibuID=t1.GokeiNaibuID ")
            sb.Append("	where	t0.JimushoID=@JimushoID and t0.KamokuKbn=1 and t0.YosoShikibetsuID='Genkin' ")
            sb.Append("End ")
            pc.Add("@KamokuTaikeiNaibuID", GenponKamokuTaikeiNaibuID)
        End If

        sb.Append("select * from M_ZaiChohyoMishiyoKamokuCheckInfo ")
        sb.Append("where JimushoID=@JimushoID and KamokuTaikeiID=@KamokuTaikeiID and ChohyoNumber=@ChohyoNumber ")
        ' UNION ALL needs the same column count on both sides, so this seven-column literal select
        ' ties the table to seven columns in this order. For example, ChohyoNumber 2,
        ' KamokuTaikeiID 0 and a matching Genkin total add one row per KamokuKbn 0 Genkin or
        ' KoguchiGenkin element. With ChohyoNumber 3 the variable stays NULL and nothing is added.
        sb.Append("union all ( ")
        sb.Append("	select	JimushoID,@KamokuTaikeiID,@ChohyoNumber,YosoKbn,null,null,null ")
        sb.Append("    from M_ZaiYosoShikibetsu ")
        sb.Append("	where	JimushoID=@JimushoID and KamokuKbn=0 and YosoShikibetsuID in('Genkin','KoguchiGenkin') and ")
        sb.Append("			@isGokeiGenkinUmu is not null)")

        pc.Add("@JimushoID", JimushoID)
        pc.Add("@ChohyoNumber", ChohyoNumber)

        Return CType(ExecSelect(sb.ToString(), pc, AddressOf GetZaiChohyoMishiyoKamokuCheckInfoSet, 0), ZaiChohyoMishiyoKamokuCheckInfoData)
    End Function

    ''' <summary>
    ''' データセットの型取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetZaiChohyoMishiyoKamokuCheckInfoSet() As DataSet
        Dim data As New ZaiChohyoMishiyoKamokuCheckInfoData
        data.CaseSensitive = True
        Return data
    End Function

#End Region

#End Region

End Class
