Option Strict Off
Option Explicit On

Partial Public Class VZaiMotochoShiwakeDenpyoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_ZaiMotochoShiwakeDenpyoDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_ZaiMotochoShiwakeDenpyoRow)
        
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
        
        Private columnKariInputKbn As Global.System.Data.DataColumn
        
        Private columnKariZeiritsuKbn As Global.System.Data.DataColumn
        
        Private columnKariKazeiKbn As Global.System.Data.DataColumn
        
        Private columnKariSeikyuKbn As Global.System.Data.DataColumn
        
        Private columnKashiKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnKashiHojoNaibuID As Global.System.Data.DataColumn
        
        Private columnKashiBumonNaibuID As Global.System.Data.DataColumn
        
        Private columnKashiKingaku As Global.System.Data.DataColumn
        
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
        
        Private columnJiKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnJiKamokuCode As Global.System.Data.DataColumn
        
        Private columnJiHyojiName As Global.System.Data.DataColumn
        
        Private columnJiHojoNaibuID As Global.System.Data.DataColumn
        
        Private columnJiHojoCode As Global.System.Data.DataColumn
        
        Private columnJiHojoHyojiName As Global.System.Data.DataColumn
        
        Private columnJiBumonNaibuID As Global.System.Data.DataColumn
        
        Private columnJiBumonCode As Global.System.Data.DataColumn
        
        Private columnJiBumonName As Global.System.Data.DataColumn
        
        Private columnJiInputKbn As Global.System.Data.DataColumn
        
        Private columnJiInputKbnName As Global.System.Data.DataColumn
        
        Private columnJiZeiritsuKbn As Global.System.Data.DataColumn
        
        Private columnJiZeiritsu As Global.System.Data.DataColumn
        
        Private columnJiZeiritsuKbnName As Global.System.Data.DataColumn
        
        Private columnJiKazeiKbn As Global.System.Data.DataColumn
        
        Private columnJiKazeiKbnName As Global.System.Data.DataColumn
        
        Private columnJiSeikyuKbn As Global.System.Data.DataColumn
        
        Private columnJiSeikyuKbnName As Global.System.Data.DataColumn
        
        Private columnJiKariKashiFlg As Global.System.Data.DataColumn
        
        Private columnJiHojoShiyoKbn As Global.System.Data.DataColumn
        
        Private columnJiJodanInputKazeiKbnName As Global.System.Data.DataColumn
        
        Private columnJiGedanZeiritsuKbnName As Global.System.Data.DataColumn
        
        Private columnAiteKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnAiteKamokuCode As Global.System.Data.DataColumn
        
        Private columnAiteHyojiName As Global.System.Data.DataColumn
        
        Private columnAiteHojoNaibuID As Global.System.Data.DataColumn
        
        Private columnAiteHojoCode As Global.System.Data.DataColumn
        
        Private columnAiteHojoHyojiName As Global.System.Data.DataColumn
        
        Private columnAiteBumonNaibuID As Global.System.Data.DataColumn
        
        Private columnAiteBumonCode As Global.System.Data.DataColumn
        
        Private columnAiteBumonName As Global.System.Data.DataColumn
        
        Private columnAiteHojoShiyoKbn As Global.System.Data.DataColumn
        
        Private columnMotoKariKingaku As Global.System.Data.DataColumn
        
        Private columnMotoKashiKingaku As Global.System.Data.DataColumn
        
        Private columnKessanTsukiKbn As Global.System.Data.DataColumn
        
        Private columnJiKamokuHojoCode As Global.System.Data.DataColumn
        
        Private columnAiteKamokuHojoCode As Global.System.Data.DataColumn
        
        Private columnKariKamokuHojoCode As Global.System.Data.DataColumn
        
        Private columnKashiKamokuHojoCode As Global.System.Data.DataColumn
        
        Private columnZeikomiKingaku As Global.System.Data.DataColumn
        
        Private columnFusenTitle As Global.System.Data.DataColumn
        
        Private columnFusenText As Global.System.Data.DataColumn
        
        Private columnFusenColorKbn As Global.System.Data.DataColumn
        
        Private columnKariKamokuCode As Global.System.Data.DataColumn
        
        Private columnKariHojoCode As Global.System.Data.DataColumn
        
        Private columnKashiKamokuCode As Global.System.Data.DataColumn
        
        Private columnKashiHojoCode As Global.System.Data.DataColumn
        
        Private columnZandaka As Global.System.Data.DataColumn
        
        Private columnSyubetsu As Global.System.Data.DataColumn
        
        Private columnTukisuu As Global.System.Data.DataColumn
        
        Private columnMotoYY As Global.System.Data.DataColumn
        
        Private columnMotoMMDD As Global.System.Data.DataColumn
        
        Private columnColorFlg As Global.System.Data.DataColumn
        
        Private columnAnMatchKbn As Global.System.Data.DataColumn
        
        Private columnPage As Global.System.Data.DataColumn
        
        Private columnMotochoSortKey As Global.System.Data.DataColumn
        
        Private columnTekiyoMotochoNo As Global.System.Data.DataColumn
        
        Private columnJiKamokuCodeChar As Global.System.Data.DataColumn
        
        Private columnAiteKamokuCodeChar As Global.System.Data.DataColumn
        
        Private columnJiHojoNULL As Global.System.Data.DataColumn
        
        Private columnJiBumonNULL As Global.System.Data.DataColumn
        
        Private columnAiteHojoNULL As Global.System.Data.DataColumn
        
        Private columnAiteBumonNULL As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddV_ZaiMotochoShiwakeDenpyoRow( _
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
                    ByVal KariInputKbn As String,  _
                    ByVal KariZeiritsuKbn As String,  _
                    ByVal KariKazeiKbn As Integer,  _
                    ByVal KariSeikyuKbn As String,  _
                    ByVal KashiKamokuNaibuID As Integer,  _
                    ByVal KashiHojoNaibuID As Integer,  _
                    ByVal KashiBumonNaibuID As Integer,  _
                    ByVal KashiKingaku As Decimal,  _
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
                    ByVal JiKamokuNaibuID As Integer,  _
                    ByVal JiKamokuCode As Integer,  _
                    ByVal JiHyojiName As String,  _
                    ByVal JiHojoNaibuID As Integer,  _
                    ByVal JiHojoCode As String,  _
                    ByVal JiHojoHyojiName As String,  _
                    ByVal JiBumonNaibuID As Integer,  _
                    ByVal JiBumonCode As String,  _
                    ByVal JiBumonName As String,  _
                    ByVal JiInputKbn As String,  _
                    ByVal JiInputKbnName As String,  _
                    ByVal JiZeiritsuKbn As String,  _
                    ByVal JiZeiritsu As Decimal,  _
                    ByVal JiZeiritsuKbnName As String,  _
                    ByVal JiKazeiKbn As Integer,  _
                    ByVal JiKazeiKbnName As String,  _
                    ByVal JiSeikyuKbn As String,  _
                    ByVal JiSeikyuKbnName As String,  _
                    ByVal JiKariKashiFlg As String,  _
                    ByVal JiHojoShiyoKbn As Boolean,  _
                    ByVal JiJodanInputKazeiKbnName As String,  _
                    ByVal JiGedanZeiritsuKbnName As String,  _
                    ByVal AiteKamokuNaibuID As Integer,  _
                    ByVal AiteKamokuCode As Integer,  _
                    ByVal AiteHyojiName As String,  _
                    ByVal AiteHojoNaibuID As Integer,  _
                    ByVal AiteHojoCode As String,  _
                    ByVal AiteHojoHyojiName As String,  _
                    ByVal AiteBumonNaibuID As Integer,  _
                    ByVal AiteBumonCode As String,  _
                    ByVal AiteBumonName As String,  _
                    ByVal AiteHojoShiyoKbn As Boolean,  _
                    ByVal MotoKariKingaku As Decimal,  _
                    ByVal MotoKashiKingaku As Decimal,  _
                    ByVal KessanTsukiKbn As String,  _
                    ByVal JiKamokuHojoCode As String,  _
                    ByVal AiteKamokuHojoCode As String,  _
                    ByVal KariKamokuHojoCode As String,  _
                    ByVal KashiKamokuHojoCode As String,  _
                    ByVal ZeikomiKingaku As Decimal,  _
                    ByVal FusenTitle As String,  _
                    ByVal FusenText As String,  _
                    ByVal FusenColorKbn As Integer,  _
                    ByVal KariKamokuCode As Integer,  _
                    ByVal KariHojoCode As String,  _
                    ByVal KashiKamokuCode As Integer,  _
                    ByVal KashiHojoCode As String,  _
                    ByVal Zandaka As Decimal,  _
                    ByVal Syubetsu As Integer,  _
                    ByVal Tukisuu As Integer,  _
                    ByVal MotoYY As Integer,  _
                    ByVal MotoMMDD As String,  _
                    ByVal ColorFlg As Boolean,  _
                    ByVal AnMatchKbn As String,  _
                    ByVal Page As Integer,  _
                    ByVal MotochoSortKey As Integer,  _
                    ByVal TekiyoMotochoNo As Integer,  _
                    ByVal JiKamokuCodeChar As String,  _
                    ByVal AiteKamokuCodeChar As String,  _
                    ByVal JiHojoNULL As Integer,  _
                    ByVal JiBumonNULL As Integer,  _
                    ByVal AiteHojoNULL As Integer,  _
                    ByVal AiteBumonNULL As Integer) As V_ZaiMotochoShiwakeDenpyoRow
            
            Dim rowV_ZaiMotochoShiwakeDenpyoRow As V_ZaiMotochoShiwakeDenpyoRow = CType(Me.NewRow,V_ZaiMotochoShiwakeDenpyoRow)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, NaibuTorihikiKbn, InputSortNumber, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariBumonNaibuID, KariKingaku, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, KashiKamokuNaibuID, KashiHojoNaibuID, KashiBumonNaibuID, KashiKingaku, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, KakuninMarkNaibuID, InputStyleKbn, ModeKbn, RowVersion, LastUpdateUserID, LastUpdateTime, JiKamokuNaibuID, JiKamokuCode, JiHyojiName, JiHojoNaibuID, JiHojoCode, JiHojoHyojiName, JiBumonNaibuID, JiBumonCode, JiBumonName, JiInputKbn, JiInputKbnName, JiZeiritsuKbn, JiZeiritsu, JiZeiritsuKbnName, JiKazeiKbn, JiKazeiKbnName, JiSeikyuKbn, JiSeikyuKbnName, JiKariKashiFlg, JiHojoShiyoKbn, JiJodanInputKazeiKbnName, JiGedanZeiritsuKbnName, AiteKamokuNaibuID, AiteKamokuCode, AiteHyojiName, AiteHojoNaibuID, AiteHojoCode, AiteHojoHyojiName, AiteBumonNaibuID, AiteBumonCode, AiteBumonName, AiteHojoShiyoKbn, MotoKariKingaku, MotoKashiKingaku, KessanTsukiKbn, JiKamokuHojoCode, AiteKamokuHojoCode, KariKamokuHojoCode, KashiKamokuHojoCode, ZeikomiKingaku, FusenTitle, FusenText, FusenColorKbn, KariKamokuCode, KariHojoCode, KashiKamokuCode, KashiHojoCode, Zandaka, Syubetsu, Tukisuu, MotoYY, MotoMMDD, ColorFlg, AnMatchKbn, Page, MotochoSortKey, TekiyoMotochoNo, JiKamokuCodeChar, AiteKamokuCodeChar, JiHojoNULL, JiBumonNULL, AiteHojoNULL, AiteBumonNULL}
            rowV_ZaiMotochoShiwakeDenpyoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowV_ZaiMotochoShiwakeDenpyoRow)
            Return rowV_ZaiMotochoShiwakeDenpyoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As V_ZaiMotochoShiwakeDenpyoDataTable = CType(MyBase.Clone,V_ZaiMotochoShiwakeDenpyoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New V_ZaiMotochoShiwakeDenpyoDataTable()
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
            Me.columnKariInputKbn = MyBase.Columns("KariInputKbn")
            Me.columnKariZeiritsuKbn = MyBase.Columns("KariZeiritsuKbn")
            Me.columnKariKazeiKbn = MyBase.Columns("KariKazeiKbn")
            Me.columnKariSeikyuKbn = MyBase.Columns("KariSeikyuKbn")
            Me.columnKashiKamokuNaibuID = MyBase.Columns("KashiKamokuNaibuID")
            Me.columnKashiHojoNaibuID = MyBase.Columns("KashiHojoNaibuID")
            Me.columnKashiBumonNaibuID = MyBase.Columns("KashiBumonNaibuID")
            Me.columnKashiKingaku = MyBase.Columns("KashiKingaku")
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
            Me.columnJiKamokuNaibuID = MyBase.Columns("JiKamokuNaibuID")
            Me.columnJiKamokuCode = MyBase.Columns("JiKamokuCode")
            Me.columnJiHyojiName = MyBase.Columns("JiHyojiName")
            Me.columnJiHojoNaibuID = MyBase.Columns("JiHojoNaibuID")
            Me.columnJiHojoCode = MyBase.Columns("JiHojoCode")
            Me.columnJiHojoHyojiName = MyBase.Columns("JiHojoHyojiName")
            Me.columnJiBumonNaibuID = MyBase.Columns("JiBumonNaibuID")
            Me.columnJiBumonCode = MyBase.Columns("JiBumonCode")
            Me.columnJiBumonName = MyBase.Columns("JiBumonName")
            Me.columnJiInputKbn = MyBase.Columns("JiInputKbn")
            Me.columnJiInputKbnName = MyBase.Columns("JiInputKbnName")
            Me.columnJiZeiritsuKbn = MyBase.Columns("JiZeiritsuKbn")
            Me.columnJiZeiritsu = MyBase.Columns("JiZeiritsu")
            Me.columnJiZeiritsuKbnName = MyBase.Columns("JiZeiritsuKbnName")
            Me.columnJiKazeiKbn = MyBase.Columns("JiKazeiKbn")
            Me.columnJiKazeiKbnName = MyBase.Columns("JiKazeiKbnName")
            Me.columnJiSeikyuKbn = MyBase.Columns("JiSeikyuKbn")
            Me.columnJiSeikyuKbnName = MyBase.Columns("JiSeikyuKbnName")
            Me.columnJiKariKashiFlg = MyBase.Columns("JiKariKashiFlg")
            Me.columnJiHojoShiyoKbn = MyBase.Columns("JiHojoShiyoKbn")
            Me.columnJiJodanInputKazeiKbnName = MyBase.Columns("JiJodanInputKazeiKbnName")
            Me.columnJiGedanZeiritsuKbnName = MyBase.Columns("JiGedanZeiritsuKbnName")
            Me.columnAiteKamokuNaibuID = MyBase.Columns("AiteKamokuNaibuID")
            Me.columnAiteKamokuCode = MyBase.Columns("AiteKamokuCode")
            Me.columnAiteHyojiName = MyBase.Columns("AiteHyojiName")
            Me.columnAiteHojoNaibuID = MyBase.Columns("AiteHojoNaibuID")
            Me.columnAiteHojoCode = MyBase.Columns("AiteHojoCode")
            Me.columnAiteHojoHyojiName = MyBase.Columns("AiteHojoHyojiName")
            Me.columnAiteBumonNaibuID = MyBase.Columns("AiteBumonNaibuID")
            Me.columnAiteBumonCode = MyBase.Columns("AiteBumonCode")
            Me.columnAiteBumonName = MyBase.Columns("AiteBumonName")
            Me.columnAiteHojoShiyoKbn = MyBase.Columns("AiteHojoShiyoKbn")
            Me.columnMotoKariKingaku = MyBase.Columns("MotoKariKingaku")
            Me.columnMotoKashiKingaku = MyBase.Columns("MotoKashiKingaku")
            Me.columnKessanTsukiKbn = MyBase.Columns("KessanTsukiKbn")
            Me.columnJiKamokuHojoCode = MyBase.Columns("JiKamokuHojoCode")
            Me.columnAiteKamokuHojoCode = MyBase.Columns("AiteKamokuHojoCode")
            Me.columnKariKamokuHojoCode = MyBase.Columns("KariKamokuHojoCode")
            Me.columnKashiKamokuHojoCode = MyBase.Columns("KashiKamokuHojoCode")
            Me.columnZeikomiKingaku = MyBase.Columns("ZeikomiKingaku")
            Me.columnFusenTitle = MyBase.Columns("FusenTitle")
            Me.columnFusenText = MyBase.Columns("FusenText")
            Me.columnFusenColorKbn = MyBase.Columns("FusenColorKbn")
            Me.columnKariKamokuCode = MyBase.Columns("KariKamokuCode")
            Me.columnKariHojoCode = MyBase.Columns("KariHojoCode")
            Me.columnKashiKamokuCode = MyBase.Columns("KashiKamokuCode")
            Me.columnKashiHojoCode = MyBase.Columns("KashiHojoCode")
            Me.columnZandaka = MyBase.Columns("Zandaka")
            Me.columnSyubetsu = MyBase.Columns("Syubetsu")
            Me.columnTukisuu = MyBase.Columns("Tukisuu")
            Me.columnMotoYY = MyBase.Columns("MotoYY")
            Me.columnMotoMMDD = MyBase.Columns("MotoMMDD")
            Me.columnColorFlg = MyBase.Columns("ColorFlg")
            Me.columnAnMatchKbn = MyBase.Columns("AnMatchKbn")
            Me.columnPage = MyBase.Columns("Page")
            Me.columnMotochoSortKey = MyBase.Columns("MotochoSortKey")
            Me.columnTekiyoMotochoNo = MyBase.Columns("TekiyoMotochoNo")
            Me.columnJiKamokuCodeChar = MyBase.Columns("JiKamokuCodeChar")
            Me.columnAiteKamokuCodeChar = MyBase.Columns("AiteKamokuCodeChar")
            Me.columnJiHojoNULL = MyBase.Columns("JiHojoNULL")
            Me.columnJiBumonNULL = MyBase.Columns("JiBumonNULL")
            Me.columnAiteHojoNULL = MyBase.Columns("AiteHojoNULL")
            Me.columnAiteBumonNULL = MyBase.Columns("AiteBumonNULL")
        End Sub
        
    End Class
    
End Class
