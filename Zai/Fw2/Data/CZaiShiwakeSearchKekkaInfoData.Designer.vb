Option Strict Off
Option Explicit On

Partial Public Class CZaiShiwakeSearchKekkaInfoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShiwakeSearchKekkaInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiShiwakeSearchKekkaInfoRow)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnSerialNumber As Global.System.Data.DataColumn
        
        Private columnDeleteKbn As Global.System.Data.DataColumn
        
        Private columnKessanKbn As Global.System.Data.DataColumn
        
        Private columnNaibuTorihikiKbn As Global.System.Data.DataColumn
        
        Private columnInputSortNumber As Global.System.Data.DataColumn
        
        Private columnDenpyoNumber As Global.System.Data.DataColumn
        
        Private columnDenpyoDate As Global.System.Data.DataColumn
        
        Private columnKariKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnKariHojoNaibuID As Global.System.Data.DataColumn
        
        Private columnKariBumonNaibuID As Global.System.Data.DataColumn
        
        Private columnKariKingaku As Global.System.Data.DataColumn
        
        Private columnKariHasseigaku As Global.System.Data.DataColumn
        
        Private columnKariKariUkeShohizei As Global.System.Data.DataColumn
        
        Private columnKariKariBaraiShohizei As Global.System.Data.DataColumn
        
        Private columnKariInputKbn As Global.System.Data.DataColumn
        
        Private columnKariZeiritsuKbn As Global.System.Data.DataColumn
        
        Private columnKariKazeiKbn As Global.System.Data.DataColumn
        
        Private columnKariSeikyuKbn As Global.System.Data.DataColumn
        
        Private columnKashiKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnKashiHojoNaibuID As Global.System.Data.DataColumn
        
        Private columnKashiBumonNaibuID As Global.System.Data.DataColumn
        
        Private columnKashiKingaku As Global.System.Data.DataColumn
        
        Private columnKashiHasseigaku As Global.System.Data.DataColumn
        
        Private columnKashiKariUkeShohizei As Global.System.Data.DataColumn
        
        Private columnKashiKariBaraiShohizei As Global.System.Data.DataColumn
        
        Private columnKashiInputKbn As Global.System.Data.DataColumn
        
        Private columnKashiZeiritsuKbn As Global.System.Data.DataColumn
        
        Private columnKashiKazeiKbn As Global.System.Data.DataColumn
        
        Private columnKashiSeikyuKbn As Global.System.Data.DataColumn
        
        Private columnKingaku As Global.System.Data.DataColumn
        
        Private columnTekiyo As Global.System.Data.DataColumn
        
        Private columnKakuninMarkNaibuID As Global.System.Data.DataColumn
        
        Private columnInputStyleKbn As Global.System.Data.DataColumn
        
        Private columnModeKbn As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        Private columnTokureiName As Global.System.Data.DataColumn
        
        Private columnIsZeigakuOverWrite As Global.System.Data.DataColumn
        
        Private columnIsZeigakuDenpyoOmit As Global.System.Data.DataColumn
        
        Private columnIsZeinukiSeparation As Global.System.Data.DataColumn
        
        Private columnKariSerchCode As Global.System.Data.DataColumn
        
        Private columnKashiSerchCode As Global.System.Data.DataColumn
        
        Private columnKariKamokuCode As Global.System.Data.DataColumn
        
        Private columnKariKamokuName As Global.System.Data.DataColumn
        
        Private columnKariHyojiName As Global.System.Data.DataColumn
        
        Private columnKariHojoShiyoKbn As Global.System.Data.DataColumn
        
        Private columnKariHojoCode As Global.System.Data.DataColumn
        
        Private columnKariHojoName As Global.System.Data.DataColumn
        
        Private columnKariHojoHyojiName As Global.System.Data.DataColumn
        
        Private columnKariBumonCode As Global.System.Data.DataColumn
        
        Private columnKariBumonName As Global.System.Data.DataColumn
        
        Private columnKariInputKbnName1 As Global.System.Data.DataColumn
        
        Private columnKariInputKbnName2 As Global.System.Data.DataColumn
        
        Private columnKariInputKbnName3 As Global.System.Data.DataColumn
        
        Private columnKariZeiritsu As Global.System.Data.DataColumn
        
        Private columnKariZeiritsuName As Global.System.Data.DataColumn
        
        Private columnKariKazeiKbnName1 As Global.System.Data.DataColumn
        
        Private columnKariKazeiKbnName2 As Global.System.Data.DataColumn
        
        Private columnKariKazeiKbnName3 As Global.System.Data.DataColumn
        
        Private columnKariKazeiYukoKbn As Global.System.Data.DataColumn
        
        Private columnKariSeikyuYukoKbn As Global.System.Data.DataColumn
        
        Private columnKariSeikyuKbnCode As Global.System.Data.DataColumn
        
        Private columnKariSeikyuKbnName As Global.System.Data.DataColumn
        
        Private columnKariSeikyuKbnName2 As Global.System.Data.DataColumn
        
        Private columnKariSeikyuKbnName3 As Global.System.Data.DataColumn
        
        Private columnKariJodanInputKazeiKbnName As Global.System.Data.DataColumn
        
        Private columnKariGedanZeiritsuKbnName As Global.System.Data.DataColumn
        
        Private columnKashiKamokuCode As Global.System.Data.DataColumn
        
        Private columnKashiKamokuName As Global.System.Data.DataColumn
        
        Private columnKashiHyojiName As Global.System.Data.DataColumn
        
        Private columnKashiHojoShiyoKbn As Global.System.Data.DataColumn
        
        Private columnKashiHojoCode As Global.System.Data.DataColumn
        
        Private columnKashiHojoName As Global.System.Data.DataColumn
        
        Private columnKashiHojoHyojiName As Global.System.Data.DataColumn
        
        Private columnKashiBumonCode As Global.System.Data.DataColumn
        
        Private columnKashiBumonName As Global.System.Data.DataColumn
        
        Private columnKashiInputKbnName1 As Global.System.Data.DataColumn
        
        Private columnKashiInputKbnName2 As Global.System.Data.DataColumn
        
        Private columnKashiInputKbnName3 As Global.System.Data.DataColumn
        
        Private columnKashiZeiritsu As Global.System.Data.DataColumn
        
        Private columnKashiZeiritsuName As Global.System.Data.DataColumn
        
        Private columnKashiKazeiKbnName1 As Global.System.Data.DataColumn
        
        Private columnKashiKazeiKbnName2 As Global.System.Data.DataColumn
        
        Private columnKashiKazeiKbnName3 As Global.System.Data.DataColumn
        
        Private columnKashiKazeiYukoKbn As Global.System.Data.DataColumn
        
        Private columnKashiSeikyuYukoKbn As Global.System.Data.DataColumn
        
        Private columnKashiSeikyuKbnCode As Global.System.Data.DataColumn
        
        Private columnKashiSeikyuKbnName As Global.System.Data.DataColumn
        
        Private columnKashiSeikyuKbnName2 As Global.System.Data.DataColumn
        
        Private columnKashiSeikyuKbnName3 As Global.System.Data.DataColumn
        
        Private columnKashiJodanInputKazeiKbnName As Global.System.Data.DataColumn
        
        Private columnKashiGedanZeiritsuKbnName As Global.System.Data.DataColumn
        
        Private columnFusenTitle As Global.System.Data.DataColumn
        
        Private columnFusenText As Global.System.Data.DataColumn
        
        Private columnFusenColorKbn As Global.System.Data.DataColumn
        
        Private columnFusenColorKbnName As Global.System.Data.DataColumn
        
        Private columnKakuninMarkName As Global.System.Data.DataColumn
        
        Private columnShohizeiTorihikiKbn As Global.System.Data.DataColumn
        
        Private columnShohizeiKingaku As Global.System.Data.DataColumn
        
        Private columnZeikomiKingaku As Global.System.Data.DataColumn
        
        Private columnActionKbn As Global.System.Data.DataColumn
        
        Private columnTimeStampDate As Global.System.Data.DataColumn
        
        Private columnTsukisu As Global.System.Data.DataColumn
        
        Private columnKiKbn As Global.System.Data.DataColumn
        
        Private columnBumonKey As Global.System.Data.DataColumn
        
        Private columnIsMenzei As Global.System.Data.DataColumn
        
        Private columnInvoceAddName As Global.System.Data.DataColumn
        
        Private columnKariBumonShiyoKbn As Global.System.Data.DataColumn
        
        Private columnKariProjectShiyoKbn As Global.System.Data.DataColumn
        
        Private columnKashiBumonShiyoKbn As Global.System.Data.DataColumn
        
        Private columnKashiProjectShiyoKbn As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiShiwakeSearchKekkaInfoRowDeleted As C_ZaiShiwakeSearchKekkaInfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiShiwakeSearchKekkaInfoRow(ByVal row As C_ZaiShiwakeSearchKekkaInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiShiwakeSearchKekkaInfoRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal SerialNumber As Integer,  _
                    ByVal DeleteKbn As Boolean,  _
                    ByVal KessanKbn As String,  _
                    ByVal NaibuTorihikiKbn As Boolean,  _
                    ByVal InputSortNumber As Integer,  _
                    ByVal DenpyoNumber As Integer,  _
                    ByVal DenpyoDate As Date,  _
                    ByVal KariKamokuNaibuID As Integer,  _
                    ByVal KariHojoNaibuID As Integer,  _
                    ByVal KariBumonNaibuID As Integer,  _
                    ByVal KariKingaku As Decimal,  _
                    ByVal KariHasseigaku As Decimal,  _
                    ByVal KariKariUkeShohizei As Decimal,  _
                    ByVal KariKariBaraiShohizei As Decimal,  _
                    ByVal KariInputKbn As String,  _
                    ByVal KariZeiritsuKbn As String,  _
                    ByVal KariKazeiKbn As Integer,  _
                    ByVal KariSeikyuKbn As String,  _
                    ByVal KashiKamokuNaibuID As Integer,  _
                    ByVal KashiHojoNaibuID As Integer,  _
                    ByVal KashiBumonNaibuID As Integer,  _
                    ByVal KashiKingaku As Decimal,  _
                    ByVal KashiHasseigaku As Decimal,  _
                    ByVal KashiKariUkeShohizei As Decimal,  _
                    ByVal KashiKariBaraiShohizei As Decimal,  _
                    ByVal KashiInputKbn As String,  _
                    ByVal KashiZeiritsuKbn As String,  _
                    ByVal KashiKazeiKbn As Integer,  _
                    ByVal KashiSeikyuKbn As String,  _
                    ByVal Kingaku As Decimal,  _
                    ByVal Tekiyo As String,  _
                    ByVal KakuninMarkNaibuID As Integer,  _
                    ByVal InputStyleKbn As String,  _
                    ByVal ModeKbn As String,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date,  _
                    ByVal TokureiName As String,  _
                    ByVal IsZeigakuOverWrite As Boolean,  _
                    ByVal IsZeigakuDenpyoOmit As Boolean,  _
                    ByVal IsZeinukiSeparation As Boolean,  _
                    ByVal KariSerchCode As String,  _
                    ByVal KashiSerchCode As String,  _
                    ByVal KariKamokuCode As Integer,  _
                    ByVal KariKamokuName As String,  _
                    ByVal KariHyojiName As String,  _
                    ByVal KariHojoShiyoKbn As Boolean,  _
                    ByVal KariHojoCode As String,  _
                    ByVal KariHojoName As String,  _
                    ByVal KariHojoHyojiName As String,  _
                    ByVal KariBumonCode As String,  _
                    ByVal KariBumonName As String,  _
                    ByVal KariInputKbnName1 As String,  _
                    ByVal KariInputKbnName2 As String,  _
                    ByVal KariInputKbnName3 As String,  _
                    ByVal KariZeiritsu As Decimal,  _
                    ByVal KariZeiritsuName As String,  _
                    ByVal KariKazeiKbnName1 As String,  _
                    ByVal KariKazeiKbnName2 As String,  _
                    ByVal KariKazeiKbnName3 As String,  _
                    ByVal KariKazeiYukoKbn As Boolean,  _
                    ByVal KariSeikyuYukoKbn As Boolean,  _
                    ByVal KariSeikyuKbnCode As Integer,  _
                    ByVal KariSeikyuKbnName As String,  _
                    ByVal KariSeikyuKbnName2 As String,  _
                    ByVal KariSeikyuKbnName3 As String,  _
                    ByVal KariJodanInputKazeiKbnName As String,  _
                    ByVal KariGedanZeiritsuKbnName As String,  _
                    ByVal KashiKamokuCode As Integer,  _
                    ByVal KashiKamokuName As String,  _
                    ByVal KashiHyojiName As String,  _
                    ByVal KashiHojoShiyoKbn As Boolean,  _
                    ByVal KashiHojoCode As String,  _
                    ByVal KashiHojoName As String,  _
                    ByVal KashiHojoHyojiName As String,  _
                    ByVal KashiBumonCode As String,  _
                    ByVal KashiBumonName As String,  _
                    ByVal KashiInputKbnName1 As String,  _
                    ByVal KashiInputKbnName2 As String,  _
                    ByVal KashiInputKbnName3 As String,  _
                    ByVal KashiZeiritsu As Decimal,  _
                    ByVal KashiZeiritsuName As String,  _
                    ByVal KashiKazeiKbnName1 As String,  _
                    ByVal KashiKazeiKbnName2 As String,  _
                    ByVal KashiKazeiKbnName3 As String,  _
                    ByVal KashiKazeiYukoKbn As Boolean,  _
                    ByVal KashiSeikyuYukoKbn As Boolean,  _
                    ByVal KashiSeikyuKbnCode As Integer,  _
                    ByVal KashiSeikyuKbnName As String,  _
                    ByVal KashiSeikyuKbnName2 As String,  _
                    ByVal KashiSeikyuKbnName3 As String,  _
                    ByVal KashiJodanInputKazeiKbnName As String,  _
                    ByVal KashiGedanZeiritsuKbnName As String,  _
                    ByVal FusenTitle As String,  _
                    ByVal FusenText As String,  _
                    ByVal FusenColorKbn As String,  _
                    ByVal FusenColorKbnName As String,  _
                    ByVal KakuninMarkName As String,  _
                    ByVal ShohizeiTorihikiKbn As String,  _
                    ByVal ShohizeiKingaku As Decimal,  _
                    ByVal ZeikomiKingaku As Decimal,  _
                    ByVal ActionKbn As String,  _
                    ByVal TimeStampDate As Date,  _
                    ByVal Tsukisu As Integer,  _
                    ByVal KiKbn As String,  _
                    ByVal BumonKey As String,  _
                    ByVal IsMenzei As Boolean,  _
                    ByVal InvoceAddName As String,  _
                    ByVal KariBumonShiyoKbn As Boolean,  _
                    ByVal KariProjectShiyoKbn As Boolean,  _
                    ByVal KashiBumonShiyoKbn As Boolean,  _
                    ByVal KashiProjectShiyoKbn As Boolean) As C_ZaiShiwakeSearchKekkaInfoRow
            Dim rowC_ZaiShiwakeSearchKekkaInfoRow As C_ZaiShiwakeSearchKekkaInfoRow = CType(Me.NewRow,C_ZaiShiwakeSearchKekkaInfoRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, NaibuTorihikiKbn, InputSortNumber, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariBumonNaibuID, KariKingaku, KariHasseigaku, KariKariUkeShohizei, KariKariBaraiShohizei, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, KashiKamokuNaibuID, KashiHojoNaibuID, KashiBumonNaibuID, KashiKingaku, KashiHasseigaku, KashiKariUkeShohizei, KashiKariBaraiShohizei, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, KakuninMarkNaibuID, InputStyleKbn, ModeKbn, RowVersion, LastUpdateUserID, LastUpdateTime, TokureiName, IsZeigakuOverWrite, IsZeigakuDenpyoOmit, IsZeinukiSeparation, KariSerchCode, KashiSerchCode, KariKamokuCode, KariKamokuName, KariHyojiName, KariHojoShiyoKbn, KariHojoCode, KariHojoName, KariHojoHyojiName, KariBumonCode, _
                        KariBumonName, KariInputKbnName1, KariInputKbnName2, KariInputKbnName3, KariZeiritsu, KariZeiritsuName, KariKazeiKbnName1, KariKazeiKbnName2, KariKazeiKbnName3, KariKazeiYukoKbn, KariSeikyuYukoKbn, KariSeikyuKbnCode, KariSeikyuKbnName, KariSeikyuKbnName2, KariSeikyuKbnName3, KariJodanInputKazeiKbnName, KariGedanZeiritsuKbnName, KashiKamokuCode, KashiKamokuName, KashiHyojiName, KashiHojoShiyoKbn, KashiHojoCode, KashiHojoName, KashiHojoHyojiName, KashiBumonCode, KashiBumonName, KashiInputKbnName1, KashiInputKbnName2, KashiInputKbnName3, KashiZeiritsu, KashiZeiritsuName, KashiKazeiKbnName1, KashiKazeiKbnName2, KashiKazeiKbnName3, KashiKazeiYukoKbn, KashiSeikyuYukoKbn, KashiSeikyuKbnCode, KashiSeikyuKbnName, KashiSeikyuKbnName2, KashiSeikyuKbnName3, KashiJodanInputKazeiKbnName, KashiGedanZeiritsuKbnName, FusenTitle, FusenText, FusenColorKbn, FusenColorKbnName, KakuninMarkName, ShohizeiTorihikiKbn, ShohizeiKingaku, ZeikomiKingaku, ActionKbn, TimeStampDate, Tsukisu, KiKbn, BumonKey, IsMenzei, InvoceAddName, KariBumonShiyoKbn, KariProjectShiyoKbn, KashiBumonShiyoKbn, KashiProjectShiyoKbn}
            rowC_ZaiShiwakeSearchKekkaInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiShiwakeSearchKekkaInfoRow)
            Return rowC_ZaiShiwakeSearchKekkaInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiShiwakeSearchKekkaInfoDataTable = CType(MyBase.Clone,C_ZaiShiwakeSearchKekkaInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiShiwakeSearchKekkaInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnSerialNumber = MyBase.Columns("SerialNumber")
            Me.columnDeleteKbn = MyBase.Columns("DeleteKbn")
            Me.columnKessanKbn = MyBase.Columns("KessanKbn")
            Me.columnNaibuTorihikiKbn = MyBase.Columns("NaibuTorihikiKbn")
            Me.columnInputSortNumber = MyBase.Columns("InputSortNumber")
            Me.columnDenpyoNumber = MyBase.Columns("DenpyoNumber")
            Me.columnDenpyoDate = MyBase.Columns("DenpyoDate")
            Me.columnKariKamokuNaibuID = MyBase.Columns("KariKamokuNaibuID")
            Me.columnKariHojoNaibuID = MyBase.Columns("KariHojoNaibuID")
            Me.columnKariBumonNaibuID = MyBase.Columns("KariBumonNaibuID")
            Me.columnKariKingaku = MyBase.Columns("KariKingaku")
            Me.columnKariHasseigaku = MyBase.Columns("KariHasseigaku")
            Me.columnKariKariUkeShohizei = MyBase.Columns("KariKariUkeShohizei")
            Me.columnKariKariBaraiShohizei = MyBase.Columns("KariKariBaraiShohizei")
            Me.columnKariInputKbn = MyBase.Columns("KariInputKbn")
            Me.columnKariZeiritsuKbn = MyBase.Columns("KariZeiritsuKbn")
            Me.columnKariKazeiKbn = MyBase.Columns("KariKazeiKbn")
            Me.columnKariSeikyuKbn = MyBase.Columns("KariSeikyuKbn")
            Me.columnKashiKamokuNaibuID = MyBase.Columns("KashiKamokuNaibuID")
            Me.columnKashiHojoNaibuID = MyBase.Columns("KashiHojoNaibuID")
            Me.columnKashiBumonNaibuID = MyBase.Columns("KashiBumonNaibuID")
            Me.columnKashiKingaku = MyBase.Columns("KashiKingaku")
            Me.columnKashiHasseigaku = MyBase.Columns("KashiHasseigaku")
            Me.columnKashiKariUkeShohizei = MyBase.Columns("KashiKariUkeShohizei")
            Me.columnKashiKariBaraiShohizei = MyBase.Columns("KashiKariBaraiShohizei")
            Me.columnKashiInputKbn = MyBase.Columns("KashiInputKbn")
            Me.columnKashiZeiritsuKbn = MyBase.Columns("KashiZeiritsuKbn")
            Me.columnKashiKazeiKbn = MyBase.Columns("KashiKazeiKbn")
            Me.columnKashiSeikyuKbn = MyBase.Columns("KashiSeikyuKbn")
            Me.columnKingaku = MyBase.Columns("Kingaku")
            Me.columnTekiyo = MyBase.Columns("Tekiyo")
            Me.columnKakuninMarkNaibuID = MyBase.Columns("KakuninMarkNaibuID")
            Me.columnInputStyleKbn = MyBase.Columns("InputStyleKbn")
            Me.columnModeKbn = MyBase.Columns("ModeKbn")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
            Me.columnTokureiName = MyBase.Columns("TokureiName")
            Me.columnIsZeigakuOverWrite = MyBase.Columns("IsZeigakuOverWrite")
            Me.columnIsZeigakuDenpyoOmit = MyBase.Columns("IsZeigakuDenpyoOmit")
            Me.columnIsZeinukiSeparation = MyBase.Columns("IsZeinukiSeparation")
            Me.columnKariSerchCode = MyBase.Columns("KariSerchCode")
            Me.columnKashiSerchCode = MyBase.Columns("KashiSerchCode")
            Me.columnKariKamokuCode = MyBase.Columns("KariKamokuCode")
            Me.columnKariKamokuName = MyBase.Columns("KariKamokuName")
            Me.columnKariHyojiName = MyBase.Columns("KariHyojiName")
            Me.columnKariHojoShiyoKbn = MyBase.Columns("KariHojoShiyoKbn")
            Me.columnKariHojoCode = MyBase.Columns("KariHojoCode")
            Me.columnKariHojoName = MyBase.Columns("KariHojoName")
            Me.columnKariHojoHyojiName = MyBase.Columns("KariHojoHyojiName")
            Me.columnKariBumonCode = MyBase.Columns("KariBumonCode")
            Me.columnKariBumonName = MyBase.Columns("KariBumonName")
            Me.columnKariInputKbnName1 = MyBase.Columns("KariInputKbnName1")
            Me.columnKariInputKbnName2 = MyBase.Columns("KariInputKbnName2")
            Me.columnKariInputKbnName3 = MyBase.Columns("KariInputKbnName3")
            Me.columnKariZeiritsu = MyBase.Columns("KariZeiritsu")
            Me.columnKariZeiritsuName = MyBase.Columns("KariZeiritsuName")
            Me.columnKariKazeiKbnName1 = MyBase.Columns("KariKazeiKbnName1")
            Me.columnKariKazeiKbnName2 = MyBase.Columns("KariKazeiKbnName2")
            Me.columnKariKazeiKbnName3 = MyBase.Columns("KariKazeiKbnName3")
            Me.columnKariKazeiYukoKbn = MyBase.Columns("KariKazeiYukoKbn")
            Me.columnKariSeikyuYukoKbn = MyBase.Columns("KariSeikyuYukoKbn")
            Me.columnKariSeikyuKbnCode = MyBase.Columns("KariSeikyuKbnCode")
            Me.columnKariSeikyuKbnName = MyBase.Columns("KariSeikyuKbnName")
            Me.columnKariSeikyuKbnName2 = MyBase.Columns("KariSeikyuKbnName2")
            Me.columnKariSeikyuKbnName3 = MyBase.Columns("KariSeikyuKbnName3")
            Me.columnKariJodanInputKazeiKbnName = MyBase.Columns("KariJodanInputKazeiKbnName")
            Me.columnKariGedanZeiritsuKbnName = MyBase.Columns("KariGedanZeiritsuKbnName")
            Me.columnKashiKamokuCode = MyBase.Columns("KashiKamokuCode")
            Me.columnKashiKamokuName = MyBase.Columns("KashiKamokuName")
            Me.columnKashiHyojiName = MyBase.Columns("KashiHyojiName")
            Me.columnKashiHojoShiyoKbn = MyBase.Columns("KashiHojoShiyoKbn")
            Me.columnKashiHojoCode = MyBase.Columns("KashiHojoCode")
            Me.columnKashiHojoName = MyBase.Columns("KashiHojoName")
            Me.columnKashiHojoHyojiName = MyBase.Columns("KashiHojoHyojiName")
            Me.columnKashiBumonCode = MyBase.Columns("KashiBumonCode")
            Me.columnKashiBumonName = MyBase.Columns("KashiBumonName")
            Me.columnKashiInputKbnName1 = MyBase.Columns("KashiInputKbnName1")
            Me.columnKashiInputKbnName2 = MyBase.Columns("KashiInputKbnName2")
            Me.columnKashiInputKbnName3 = MyBase.Columns("KashiInputKbnName3")
            Me.columnKashiZeiritsu = MyBase.Columns("KashiZeiritsu")
            Me.columnKashiZeiritsuName = MyBase.Columns("KashiZeiritsuName")
            Me.columnKashiKazeiKbnName1 = MyBase.Columns("KashiKazeiKbnName1")
            Me.columnKashiKazeiKbnName2 = MyBase.Columns("KashiKazeiKbnName2")
            Me.columnKashiKazeiKbnName3 = MyBase.Columns("KashiKazeiKbnName3")
            Me.columnKashiKazeiYukoKbn = MyBase.Columns("KashiKazeiYukoKbn")
            Me.columnKashiSeikyuYukoKbn = MyBase.Columns("KashiSeikyuYukoKbn")
            Me.columnKashiSeikyuKbnCode = MyBase.Columns("KashiSeikyuKbnCode")
            Me.columnKashiSeikyuKbnName = MyBase.Columns("KashiSeikyuKbnName")
            Me.columnKashiSeikyuKbnName2 = MyBase.Columns("KashiSeikyuKbnName2")
            Me.columnKashiSeikyuKbnName3 = MyBase.Columns("KashiSeikyuKbnName3")
            Me.columnKashiJodanInputKazeiKbnName = MyBase.Columns("KashiJodanInputKazeiKbnName")
            Me.columnKashiGedanZeiritsuKbnName = MyBase.Columns("KashiGedanZeiritsuKbnName")
            Me.columnFusenTitle = MyBase.Columns("FusenTitle")
            Me.columnFusenText = MyBase.Columns("FusenText")
            Me.columnFusenColorKbn = MyBase.Columns("FusenColorKbn")
            Me.columnFusenColorKbnName = MyBase.Columns("FusenColorKbnName")
            Me.columnKakuninMarkName = MyBase.Columns("KakuninMarkName")
            Me.columnShohizeiTorihikiKbn = MyBase.Columns("ShohizeiTorihikiKbn")
            Me.columnShohizeiKingaku = MyBase.Columns("ShohizeiKingaku")
            Me.columnZeikomiKingaku = MyBase.Columns("ZeikomiKingaku")
            Me.columnActionKbn = MyBase.Columns("ActionKbn")
            Me.columnTimeStampDate = MyBase.Columns("TimeStampDate")
            Me.columnTsukisu = MyBase.Columns("Tsukisu")
            Me.columnKiKbn = MyBase.Columns("KiKbn")
            Me.columnBumonKey = MyBase.Columns("BumonKey")
            Me.columnIsMenzei = MyBase.Columns("IsMenzei")
            Me.columnInvoceAddName = MyBase.Columns("InvoceAddName")
            Me.columnKariBumonShiyoKbn = MyBase.Columns("KariBumonShiyoKbn")
            Me.columnKariProjectShiyoKbn = MyBase.Columns("KariProjectShiyoKbn")
            Me.columnKashiBumonShiyoKbn = MyBase.Columns("KashiBumonShiyoKbn")
            Me.columnKashiProjectShiyoKbn = MyBase.Columns("KashiProjectShiyoKbn")
        End Sub
        
    End Class
    
End Class
