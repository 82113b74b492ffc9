Option Strict Off
Option Explicit On

Partial Public Class VZaiShiwakeDenpyoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_ZaiShiwakeDenpyoDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_ZaiShiwakeDenpyoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As V_ZaiShiwakeDenpyoRow
            Get
                Return CType(Me.Rows(index),V_ZaiShiwakeDenpyoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_ZaiShiwakeDenpyoRowChanging As V_ZaiShiwakeDenpyoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_ZaiShiwakeDenpyoRowChanged As V_ZaiShiwakeDenpyoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_ZaiShiwakeDenpyoRowDeleting As V_ZaiShiwakeDenpyoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event V_ZaiShiwakeDenpyoRowDeleted As V_ZaiShiwakeDenpyoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddV_ZaiShiwakeDenpyoRow(ByVal row As V_ZaiShiwakeDenpyoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddV_ZaiShiwakeDenpyoRow( _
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
                    ByVal KakuninMarkNaibuID As String,  _
                    ByVal InputStyleKbn As String,  _
                    ByVal ModeKbn As String,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date,  _
                    ByVal TokureiName As String,  _
                    ByVal IsZeigakuOverWrite As Boolean,  _
                    ByVal IsZeigakuDenpyoOmit As Boolean,  _
                    ByVal IsZeinukiSeparation As Boolean,  _
                    ByVal KariSearchCode As String,  _
                    ByVal KashiSearchCode As String,  _
                    ByVal KariKamokuCode As Integer,  _
                    ByVal KariKamokuCodeChar As String,  _
                    ByVal KariKamokuName As String,  _
                    ByVal KariHyojiName As String,  _
                    ByVal KariHojoShiyoKbn As Boolean,  _
                    ByVal KariSpaceHojoShiyoKbn As Boolean,  _
                    ByVal KariBumonShiyoKbn As Boolean,  _
                    ByVal KariProjectShiyoKbn As Boolean,  _
                    ByVal KariKariKashiKbn As String,  _
                    ByVal KariYosoKbn As String,  _
                    ByVal KariHojoCode As String,  _
                    ByVal KariHojoName As String,  _
                    ByVal KariHojoHyojiName As String,  _
                    ByVal KariBumonCode As String,  _
                    ByVal KariBumonName As String,  _
                    ByVal KariKyotsuhiBumon As String,  _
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
                    ByVal KashiKamokuCode As Integer,  _
                    ByVal KashiKamokuCodeChar As String,  _
                    ByVal KashiKamokuName As String,  _
                    ByVal KashiHyojiName As String,  _
                    ByVal KashiHojoShiyoKbn As Boolean,  _
                    ByVal KashiSpaceHojoShiyoKbn As Boolean,  _
                    ByVal KashiBumonShiyoKbn As Boolean,  _
                    ByVal KashiProjectShiyoKbn As Boolean,  _
                    ByVal KashiKariKashiKbn As String,  _
                    ByVal KashiYosoKbn As String,  _
                    ByVal KashiHojoCode As String,  _
                    ByVal KashiHojoName As String,  _
                    ByVal KashiHojoHyojiName As String,  _
                    ByVal KashiBumonCode As String,  _
                    ByVal KashiBumonName As String,  _
                    ByVal KashiKyotsuhiBumon As String,  _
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
                    ByVal FusenTitle As String,  _
                    ByVal FusenText As String,  _
                    ByVal FusenColorKbn As Integer,  _
                    ByVal FusenColorKbnName As String,  _
                    ByVal KakuninMarkName As String,  _
                    ByVal ShohizeiTorihikiKbn As String,  _
                    ByVal ZeikomiKingaku As Decimal,  _
                    ByVal ShohizeiKingaku As Decimal,  _
                    ByVal OutputKariKingaku As Decimal,  _
                    ByVal OutputKashiKingaku As Decimal,  _
                    ByVal OutputKariShohizeigaku As Decimal,  _
                    ByVal OutputKashiShohizeigaku As Decimal,  _
                    ByVal IsMenzei As Boolean,  _
                    ByVal KariTotalSeifuKbn As String,  _
                    ByVal KashiTotalSeifuKbn As String,  _
                    ByVal ShirekojoAnbunKbn As Boolean,  _
                    ByVal KariSeikyuControlKbn As String,  _
                    ByVal KashiSeikyuControlKbn As String) As V_ZaiShiwakeDenpyoRow
            Dim rowV_ZaiShiwakeDenpyoRow As V_ZaiShiwakeDenpyoRow = CType(Me.NewRow,V_ZaiShiwakeDenpyoRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, NaibuTorihikiKbn, InputSortNumber, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariBumonNaibuID, KariKingaku, KariHasseigaku, KariKariUkeShohizei, KariKariBaraiShohizei, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, KashiKamokuNaibuID, KashiHojoNaibuID, KashiBumonNaibuID, KashiKingaku, KashiHasseigaku, KashiKariUkeShohizei, KashiKariBaraiShohizei, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, KakuninMarkNaibuID, InputStyleKbn, ModeKbn, RowVersion, LastUpdateUserID, LastUpdateTime, TokureiName, IsZeigakuOverWrite, IsZeigakuDenpyoOmit, IsZeinukiSeparation, KariSearchCode, KashiSearchCode, KariKamokuCode, KariKamokuCodeChar, KariKamokuName, KariHyojiName, KariHojoShiyoKbn, KariSpaceHojoShiyoKbn, KariBumonShiyoKbn, KariProjectShiyoKbn, KariKariKashiKbn, KariYosoKbn, KariHojoCode, KariHojoName, KariHojoHyojiName, KariBumonCode, KariBumonName, KariKyotsuhiBumon, KariInputKbnName1, KariInputKbnName2, KariInputKbnName3, KariZeiritsu, KariZeiritsuName, KariKazeiKbnName1, KariKazeiKbnName2, KariKazeiKbnName3, KariKazeiYukoKbn, KariSeikyuYukoKbn, KariSeikyuKbnCode, KariSeikyuKbnName, KariSeikyuKbnName2, KariSeikyuKbnName3, KashiKamokuCode, KashiKamokuCodeChar, KashiKamokuName, KashiHyojiName, KashiHojoShiyoKbn, KashiSpaceHojoShiyoKbn, KashiBumonShiyoKbn, KashiProjectShiyoKbn, KashiKariKashiKbn, KashiYosoKbn, KashiHojoCode, KashiHojoName, KashiHojoHyojiName, KashiBumonCode, KashiBumonName, KashiKyotsuhiBumon, KashiInputKbnName1, KashiInputKbnName2, KashiInputKbnName3, KashiZeiritsu, KashiZeiritsuName, KashiKazeiKbnName1, KashiKazeiKbnName2, KashiKazeiKbnName3, KashiKazeiYukoKbn, KashiSeikyuYukoKbn, KashiSeikyuKbnCode, KashiSeikyuKbnName, KashiSeikyuKbnName2, KashiSeikyuKbnName3, FusenTitle, FusenText, FusenColorKbn, FusenColorKbnName, KakuninMarkName, ShohizeiTorihikiKbn, ZeikomiKingaku, ShohizeiKingaku, OutputKariKingaku, OutputKashiKingaku, OutputKariShohizeigaku, OutputKashiShohizeigaku, IsMenzei, KariTotalSeifuKbn, KashiTotalSeifuKbn, ShirekojoAnbunKbn, KariSeikyuControlKbn, KashiSeikyuControlKbn}
            rowV_ZaiShiwakeDenpyoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowV_ZaiShiwakeDenpyoRow)
            Return rowV_ZaiShiwakeDenpyoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As V_ZaiShiwakeDenpyoDataTable = CType(MyBase.Clone,V_ZaiShiwakeDenpyoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New V_ZaiShiwakeDenpyoDataTable()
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
            Me.columnKariSearchCode = MyBase.Columns("KariSearchCode")
            Me.columnKashiSearchCode = MyBase.Columns("KashiSearchCode")
            Me.columnKariKamokuCode = MyBase.Columns("KariKamokuCode")
            Me.columnKariKamokuCodeChar = MyBase.Columns("KariKamokuCodeChar")
            Me.columnKariKamokuName = MyBase.Columns("KariKamokuName")
            Me.columnKariHyojiName = MyBase.Columns("KariHyojiName")
            Me.columnKariHojoShiyoKbn = MyBase.Columns("KariHojoShiyoKbn")
            Me.columnKariSpaceHojoShiyoKbn = MyBase.Columns("KariSpaceHojoShiyoKbn")
            Me.columnKariBumonShiyoKbn = MyBase.Columns("KariBumonShiyoKbn")
            Me.columnKariProjectShiyoKbn = MyBase.Columns("KariProjectShiyoKbn")
            Me.columnKariKariKashiKbn = MyBase.Columns("KariKariKashiKbn")
            Me.columnKariYosoKbn = MyBase.Columns("KariYosoKbn")
            Me.columnKariHojoCode = MyBase.Columns("KariHojoCode")
            Me.columnKariHojoName = MyBase.Columns("KariHojoName")
            Me.columnKariHojoHyojiName = MyBase.Columns("KariHojoHyojiName")
            Me.columnKariBumonCode = MyBase.Columns("KariBumonCode")
            Me.columnKariBumonName = MyBase.Columns("KariBumonName")
            Me.columnKariKyotsuhiBumon = MyBase.Columns("KariKyotsuhiBumon")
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
            Me.columnKashiKamokuCode = MyBase.Columns("KashiKamokuCode")
            Me.columnKashiKamokuCodeChar = MyBase.Columns("KashiKamokuCodeChar")
            Me.columnKashiKamokuName = MyBase.Columns("KashiKamokuName")
            Me.columnKashiHyojiName = MyBase.Columns("KashiHyojiName")
            Me.columnKashiHojoShiyoKbn = MyBase.Columns("KashiHojoShiyoKbn")
            Me.columnKashiSpaceHojoShiyoKbn = MyBase.Columns("KashiSpaceHojoShiyoKbn")
            Me.columnKashiBumonShiyoKbn = MyBase.Columns("KashiBumonShiyoKbn")
            Me.columnKashiProjectShiyoKbn = MyBase.Columns("KashiProjectShiyoKbn")
            Me.columnKashiKariKashiKbn = MyBase.Columns("KashiKariKashiKbn")
            Me.columnKashiYosoKbn = MyBase.Columns("KashiYosoKbn")
            Me.columnKashiHojoCode = MyBase.Columns("KashiHojoCode")
            Me.columnKashiHojoName = MyBase.Columns("KashiHojoName")
            Me.columnKashiHojoHyojiName = MyBase.Columns("KashiHojoHyojiName")
            Me.columnKashiBumonCode = MyBase.Columns("KashiBumonCode")
            Me.columnKashiBumonName = MyBase.Columns("KashiBumonName")
            Me.columnKashiKyotsuhiBumon = MyBase.Columns("KashiKyotsuhiBumon")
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
            Me.columnFusenTitle = MyBase.Columns("FusenTitle")
            Me.columnFusenText = MyBase.Columns("FusenText")
            Me.columnFusenColorKbn = MyBase.Columns("FusenColorKbn")
            Me.columnFusenColorKbnName = MyBase.Columns("FusenColorKbnName")
            Me.columnKakuninMarkName = MyBase.Columns("KakuninMarkName")
            Me.columnShohizeiTorihikiKbn = MyBase.Columns("ShohizeiTorihikiKbn")
            Me.columnZeikomiKingaku = MyBase.Columns("ZeikomiKingaku")
            Me.columnShohizeiKingaku = MyBase.Columns("ShohizeiKingaku")
            Me.columnOutputKariKingaku = MyBase.Columns("OutputKariKingaku")
            Me.columnOutputKashiKingaku = MyBase.Columns("OutputKashiKingaku")
            Me.columnOutputKariShohizeigaku = MyBase.Columns("OutputKariShohizeigaku")
            Me.columnOutputKashiShohizeigaku = MyBase.Columns("OutputKashiShohizeigaku")
            Me.columnIsMenzei = MyBase.Columns("IsMenzei")
            Me.columnKariTotalSeifuKbn = MyBase.Columns("KariTotalSeifuKbn")
            Me.columnKashiTotalSeifuKbn = MyBase.Columns("KashiTotalSeifuKbn")
            Me.columnShirekojoAnbunKbn = MyBase.Columns("ShirekojoAnbunKbn")
            Me.columnKariSeikyuControlKbn = MyBase.Columns("KariSeikyuControlKbn")
            Me.columnKashiSeikyuControlKbn = MyBase.Columns("KashiSeikyuControlKbn")
        End Sub
        
    End Class
    
End Class
