Option Strict Off
Option Explicit On

Partial Public Class CZaiShiwakeListInputControlUseData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShiwakeListInputControlUseDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiShiwakeListInputControlUseRow)
        
        Private columnUniqueKey As Global.System.Data.DataColumn
        
        Private columnUniqueKeyNumber As Global.System.Data.DataColumn
        
        Private columnUniqueKeySubNumber As Global.System.Data.DataColumn
        
        Private columnUniqueKeyNumberForSort As Global.System.Data.DataColumn
        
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
        
        Private columnKariInputKbn As Global.System.Data.DataColumn
        
        Private columnKariZeiritsuKbn As Global.System.Data.DataColumn
        
        Private columnKariKazeiKbn As Global.System.Data.DataColumn
        
        Private columnKariSeikyuKbn As Global.System.Data.DataColumn
        
        Private columnKashiKamokuNaibuID As Global.System.Data.DataColumn
        
        Private columnKashiHojoNaibuID As Global.System.Data.DataColumn
        
        Private columnKashiBumonNaibuID As Global.System.Data.DataColumn
        
        Private columnKashiInputKbn As Global.System.Data.DataColumn
        
        Private columnKashiZeiritsuKbn As Global.System.Data.DataColumn
        
        Private columnKashiKazeiKbn As Global.System.Data.DataColumn
        
        Private columnKashiSeikyuKbn As Global.System.Data.DataColumn
        
        Private columnKingaku As Global.System.Data.DataColumn
        
        Private columnTekiyo As Global.System.Data.DataColumn
        
        Private columnKakuninMarkNaibuID As Global.System.Data.DataColumn
        
        Private columnTokureiName As Global.System.Data.DataColumn
        
        Private columnIsZeigakuOverWrite As Global.System.Data.DataColumn
        
        Private columnIsZeigakuDenpyoOmit As Global.System.Data.DataColumn
        
        Private columnFusenTitle As Global.System.Data.DataColumn
        
        Private columnFusenText As Global.System.Data.DataColumn
        
        Private columnFusenColorKbn As Global.System.Data.DataColumn
        
        Private columnDenpyoEra As Global.System.Data.DataColumn
        
        Private columnDenpyoYear As Global.System.Data.DataColumn
        
        Private columnDenpyoMonth As Global.System.Data.DataColumn
        
        Private columnDenpyoDay As Global.System.Data.DataColumn
        
        Private columnDenpyoYearS As Global.System.Data.DataColumn
        
        Private columnKariKamokuCode As Global.System.Data.DataColumn
        
        Private columnKariHojoCode As Global.System.Data.DataColumn
        
        Private columnKariBumonCode As Global.System.Data.DataColumn
        
        Private columnKariKamokuName As Global.System.Data.DataColumn
        
        Private columnKariHojoName As Global.System.Data.DataColumn
        
        Private columnKariHojoShiyoKbn As Global.System.Data.DataColumn
        
        Private columnKariSpaceHojoShiyoKbn As Global.System.Data.DataColumn
        
        Private columnKariBumonShiyoKbn As Global.System.Data.DataColumn
        
        Private columnKariProjectShiyoKbn As Global.System.Data.DataColumn
        
        Private columnKariInputKbnName As Global.System.Data.DataColumn
        
        Private columnKariZeiritsuKbnName As Global.System.Data.DataColumn
        
        Private columnKariSeikyuKbnName As Global.System.Data.DataColumn
        
        Private columnKashiKamokuCode As Global.System.Data.DataColumn
        
        Private columnKashiHojoCode As Global.System.Data.DataColumn
        
        Private columnKashiBumonCode As Global.System.Data.DataColumn
        
        Private columnKashiKamokuName As Global.System.Data.DataColumn
        
        Private columnKashiHojoName As Global.System.Data.DataColumn
        
        Private columnKashiHojoShiyoKbn As Global.System.Data.DataColumn
        
        Private columnKashiSpaceHojoShiyoKbn As Global.System.Data.DataColumn
        
        Private columnKashiBumonShiyoKbn As Global.System.Data.DataColumn
        
        Private columnKashiProjectShiyoKbn As Global.System.Data.DataColumn
        
        Private columnKashiInputKbnName As Global.System.Data.DataColumn
        
        Private columnKashiZeiritsuKbnName As Global.System.Data.DataColumn
        
        Private columnKashiSeikyuKbnName As Global.System.Data.DataColumn
        
        Private columnShohizeigaku As Global.System.Data.DataColumn
        
        Private columnImportFlg As Global.System.Data.DataColumn
        
        Private columnImportFlgDisableKbn As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnPath As Global.System.Data.DataColumn
        
        Private columnFileName As Global.System.Data.DataColumn
        
        Private columnImageType As Global.System.Data.DataColumn
        
        Private columnImagePageNo As Global.System.Data.DataColumn
        
        Private columnCategoryID As Global.System.Data.DataColumn
        
        Private columnCategoryName As Global.System.Data.DataColumn
        
        Private columnGenreID As Global.System.Data.DataColumn
        
        Private columnGenreName As Global.System.Data.DataColumn
        
        Private columnPlaceName As Global.System.Data.DataColumn
        
        Private columnAnalysisPosition As Global.System.Data.DataColumn
        
        Private columnIsAnalyzeError As Global.System.Data.DataColumn
        
        Private columnMappingYoso As Global.System.Data.DataColumn
        
        Private columnYokinKariKashiKbn As Global.System.Data.DataColumn
        
        Private columnIsNeedDuplicateCheck As Global.System.Data.DataColumn
        
        Private columnDuplicateCheckData As Global.System.Data.DataColumn
        
        Private columnStaticStatus As Global.System.Data.DataColumn
        
        Private columnInvoiceNumber As Global.System.Data.DataColumn
        
        Private columnInvoiceName As Global.System.Data.DataColumn
        
        Private columnInvoiceStatus As Global.System.Data.DataColumn
        
        Private columnInvoiceRegistrationDate As Global.System.Data.DataColumn
        
        Private columnInvoiceDisposalDate As Global.System.Data.DataColumn
        
        Private columnInvoiceExpireDate As Global.System.Data.DataColumn
        
        Private columnReceiptKamokuInferenceData As Global.System.Data.DataColumn
        
        Private columnTelephoneNumber As Global.System.Data.DataColumn
        
        Private columnTradeName As Global.System.Data.DataColumn
        
        Private columnDataClass As Global.System.Data.DataColumn
        
        Private columnPaymant As Global.System.Data.DataColumn
        
        Private columnMappingJiRenban As Global.System.Data.DataColumn
        
        Private columnMappingAiteRenban As Global.System.Data.DataColumn
        
        Private columnIsPointPay As Global.System.Data.DataColumn
        
        Private columnJiKarikashiKbn As Global.System.Data.DataColumn
        
        Private columnNotSetZeiritsuKbn As Global.System.Data.DataColumn
        
        Private columnNotSetShohizeigaku As Global.System.Data.DataColumn
        
        Private columnNotSetInvoiceSeikyuKbn As Global.System.Data.DataColumn
        
        Private columnKamokuCandidateID As Global.System.Data.DataColumn
        
        Private columnKamokuCandidateType As Global.System.Data.DataColumn
        
        Private columnIsAutoAnalysis As Global.System.Data.DataColumn
        
        Private columnVerificationZandaka As Global.System.Data.DataColumn
        
        Private columnIsVerification As Global.System.Data.DataColumn
        
        Private columnCrediTekiyoRemoveText As Global.System.Data.DataColumn
        
        Private columnAiteKamokuName As Global.System.Data.DataColumn
        
        Private columnAiteHojoName As Global.System.Data.DataColumn
        
        Private columnAiteBumonName As Global.System.Data.DataColumn
        
        Private columnAiteKamokuCode As Global.System.Data.DataColumn
        
        Private columnAiteHojoCode As Global.System.Data.DataColumn
        
        Private columnAiteBumonCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiShiwakeListInputControlUseRow( _
                    ByVal UniqueKey As String,  _
                    ByVal UniqueKeyNumber As Integer,  _
                    ByVal UniqueKeySubNumber As Integer,  _
                    ByVal UniqueKeyNumberForSort As Integer,  _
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
                    ByVal KariInputKbn As String,  _
                    ByVal KariZeiritsuKbn As String,  _
                    ByVal KariKazeiKbn As Integer,  _
                    ByVal KariSeikyuKbn As String,  _
                    ByVal KashiKamokuNaibuID As Integer,  _
                    ByVal KashiHojoNaibuID As Integer,  _
                    ByVal KashiBumonNaibuID As Integer,  _
                    ByVal KashiInputKbn As String,  _
                    ByVal KashiZeiritsuKbn As String,  _
                    ByVal KashiKazeiKbn As Integer,  _
                    ByVal KashiSeikyuKbn As String,  _
                    ByVal Kingaku As Decimal,  _
                    ByVal Tekiyo As String,  _
                    ByVal KakuninMarkNaibuID As Integer,  _
                    ByVal TokureiName As String,  _
                    ByVal IsZeigakuOverWrite As Boolean,  _
                    ByVal IsZeigakuDenpyoOmit As Boolean,  _
                    ByVal FusenTitle As String,  _
                    ByVal FusenText As String,  _
                    ByVal FusenColorKbn As String,  _
                    ByVal DenpyoEra As String,  _
                    ByVal DenpyoYear As Integer,  _
                    ByVal DenpyoMonth As Integer,  _
                    ByVal DenpyoDay As Integer,  _
                    ByVal DenpyoYearS As Integer,  _
                    ByVal KariKamokuCode As String,  _
                    ByVal KariHojoCode As String,  _
                    ByVal KariBumonCode As String,  _
                    ByVal KariKamokuName As String,  _
                    ByVal KariHojoName As String,  _
                    ByVal KariHojoShiyoKbn As Boolean,  _
                    ByVal KariSpaceHojoShiyoKbn As Boolean,  _
                    ByVal KariBumonShiyoKbn As Boolean,  _
                    ByVal KariProjectShiyoKbn As Boolean,  _
                    ByVal KariInputKbnName As String,  _
                    ByVal KariZeiritsuKbnName As String,  _
                    ByVal KariSeikyuKbnName As String,  _
                    ByVal KashiKamokuCode As String,  _
                    ByVal KashiHojoCode As String,  _
                    ByVal KashiBumonCode As String,  _
                    ByVal KashiKamokuName As String,  _
                    ByVal KashiHojoName As String,  _
                    ByVal KashiHojoShiyoKbn As Boolean,  _
                    ByVal KashiSpaceHojoShiyoKbn As Boolean,  _
                    ByVal KashiBumonShiyoKbn As Boolean,  _
                    ByVal KashiProjectShiyoKbn As Boolean,  _
                    ByVal KashiInputKbnName As String,  _
                    ByVal KashiZeiritsuKbnName As String,  _
                    ByVal KashiSeikyuKbnName As String,  _
                    ByVal Shohizeigaku As Decimal,  _
                    ByVal ImportFlg As Boolean,  _
                    ByVal ImportFlgDisableKbn As Boolean,  _
                    ByVal Status As String,  _
                    ByVal Path As String,  _
                    ByVal FileName As String,  _
                    ByVal ImageType As String,  _
                    ByVal ImagePageNo As Integer,  _
                    ByVal CategoryID As String,  _
                    ByVal CategoryName As String,  _
                    ByVal GenreID As String,  _
                    ByVal GenreName As String,  _
                    ByVal PlaceName As String,  _
                    ByVal AnalysisPosition As String,  _
                    ByVal IsAnalyzeError As Boolean,  _
                    ByVal MappingYoso As String,  _
                    ByVal YokinKariKashiKbn As String,  _
                    ByVal IsNeedDuplicateCheck As Boolean,  _
                    ByVal DuplicateCheckData As String,  _
                    ByVal StaticStatus As Integer,  _
                    ByVal InvoiceNumber As String,  _
                    ByVal InvoiceName As String,  _
                    ByVal InvoiceStatus As String,  _
                    ByVal InvoiceRegistrationDate As Date,  _
                    ByVal InvoiceDisposalDate As Date,  _
                    ByVal InvoiceExpireDate As Date,  _
                    ByVal ReceiptKamokuInferenceData As String,  _
                    ByVal TelephoneNumber As String,  _
                    ByVal TradeName As String,  _
                    ByVal DataClass As String,  _
                    ByVal Paymant As String,  _
                    ByVal MappingJiRenban As Integer,  _
                    ByVal MappingAiteRenban As Integer,  _
                    ByVal IsPointPay As Boolean,  _
                    ByVal JiKarikashiKbn As Boolean,  _
                    ByVal NotSetZeiritsuKbn As String,  _
                    ByVal NotSetShohizeigaku As Decimal,  _
                    ByVal NotSetInvoiceSeikyuKbn As Boolean,  _
                    ByVal KamokuCandidateID As Integer,  _
                    ByVal KamokuCandidateType As String,  _
                    ByVal IsAutoAnalysis As Boolean,  _
                    ByVal VerificationZandaka As Decimal,  _
                    ByVal IsVerification As Boolean,  _
                    ByVal CrediTekiyoRemoveText As String,  _
                    ByVal AiteKamokuName As String,  _
                    ByVal AiteHojoName As String,  _
                    ByVal AiteBumonName As String,  _
                    ByVal AiteKamokuCode As String,  _
                    ByVal AiteHojoCode As String,  _
                    ByVal AiteBumonCode As String) As C_ZaiShiwakeListInputControlUseRow
            Dim rowC_ZaiShiwakeListInputControlUseRow As C_ZaiShiwakeListInputControlUseRow = CType(Me.NewRow,C_ZaiShiwakeListInputControlUseRow)
            Dim columnValuesArray() As Object = New Object() {UniqueKey, UniqueKeyNumber, UniqueKeySubNumber, UniqueKeyNumberForSort, SerialNumber, DeleteKbn, KessanKbn, NaibuTorihikiKbn, InputSortNumber, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariBumonNaibuID, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, KashiKamokuNaibuID, KashiHojoNaibuID, KashiBumonNaibuID, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, KakuninMarkNaibuID, TokureiName, IsZeigakuOverWrite, IsZeigakuDenpyoOmit, FusenTitle, FusenText, FusenColorKbn, DenpyoEra, DenpyoYear, DenpyoMonth, DenpyoDay, DenpyoYearS, KariKamokuCode, KariHojoCode, KariBumonCode, KariKamokuName, KariHojoName, KariHojoShiyoKbn, KariSpaceHojoShiyoKbn, KariBumonShiyoKbn, KariProjectShiyoKbn, KariInputKbnName, KariZeiritsuKbnName, KariSeikyuKbnName, KashiKamokuCode, KashiHojoCode, KashiBumonCode, KashiKamokuName, KashiHojoName, KashiHojoShiyoKbn, KashiSpaceHojoShiyoKbn, KashiBumonShiyoKbn, KashiProjectShiyoKbn, KashiInputKbnName, KashiZeiritsuKbnName, KashiSeikyuKbnName, Shohizeigaku, ImportFlg, ImportFlgDisableKbn, Status, Path, FileName, ImageType, ImagePageNo, CategoryID, CategoryName, GenreID, GenreName, PlaceName, AnalysisPosition, IsAnalyzeError, MappingYoso, YokinKariKashiKbn, IsNeedDuplicateCheck, DuplicateCheckData, StaticStatus, InvoiceNumber, InvoiceName, InvoiceStatus, InvoiceRegistrationDate, InvoiceDisposalDate, InvoiceExpireDate, ReceiptKamokuInferenceData, TelephoneNumber, TradeName, DataClass, Paymant, MappingJiRenban, MappingAiteRenban, IsPointPay, JiKarikashiKbn, NotSetZeiritsuKbn, NotSetShohizeigaku, NotSetInvoiceSeikyuKbn, KamokuCandidateID, KamokuCandidateType, IsAutoAnalysis, VerificationZandaka, IsVerification, CrediTekiyoRemoveText, AiteKamokuName, AiteHojoName, AiteBumonName, AiteKamokuCode, AiteHojoCode, AiteBumonCode}
            rowC_ZaiShiwakeListInputControlUseRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiShiwakeListInputControlUseRow)
            Return rowC_ZaiShiwakeListInputControlUseRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByUniqueKeyUniqueKeyNumberUniqueKeySubNumber(ByVal UniqueKey As String, ByVal UniqueKeyNumber As Integer, ByVal UniqueKeySubNumber As Integer) As C_ZaiShiwakeListInputControlUseRow
            Return CType(Me.Rows.Find(New Object() {UniqueKey, UniqueKeyNumber, UniqueKeySubNumber}),C_ZaiShiwakeListInputControlUseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiShiwakeListInputControlUseDataTable = CType(MyBase.Clone,C_ZaiShiwakeListInputControlUseDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiShiwakeListInputControlUseDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnUniqueKey = MyBase.Columns("UniqueKey")
            Me.columnUniqueKeyNumber = MyBase.Columns("UniqueKeyNumber")
            Me.columnUniqueKeySubNumber = MyBase.Columns("UniqueKeySubNumber")
            Me.columnUniqueKeyNumberForSort = MyBase.Columns("UniqueKeyNumberForSort")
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
            Me.columnKariInputKbn = MyBase.Columns("KariInputKbn")
            Me.columnKariZeiritsuKbn = MyBase.Columns("KariZeiritsuKbn")
            Me.columnKariKazeiKbn = MyBase.Columns("KariKazeiKbn")
            Me.columnKariSeikyuKbn = MyBase.Columns("KariSeikyuKbn")
            Me.columnKashiKamokuNaibuID = MyBase.Columns("KashiKamokuNaibuID")
            Me.columnKashiHojoNaibuID = MyBase.Columns("KashiHojoNaibuID")
            Me.columnKashiBumonNaibuID = MyBase.Columns("KashiBumonNaibuID")
            Me.columnKashiInputKbn = MyBase.Columns("KashiInputKbn")
            Me.columnKashiZeiritsuKbn = MyBase.Columns("KashiZeiritsuKbn")
            Me.columnKashiKazeiKbn = MyBase.Columns("KashiKazeiKbn")
            Me.columnKashiSeikyuKbn = MyBase.Columns("KashiSeikyuKbn")
            Me.columnKingaku = MyBase.Columns("Kingaku")
            Me.columnTekiyo = MyBase.Columns("Tekiyo")
            Me.columnKakuninMarkNaibuID = MyBase.Columns("KakuninMarkNaibuID")
            Me.columnTokureiName = MyBase.Columns("TokureiName")
            Me.columnIsZeigakuOverWrite = MyBase.Columns("IsZeigakuOverWrite")
            Me.columnIsZeigakuDenpyoOmit = MyBase.Columns("IsZeigakuDenpyoOmit")
            Me.columnFusenTitle = MyBase.Columns("FusenTitle")
            Me.columnFusenText = MyBase.Columns("FusenText")
            Me.columnFusenColorKbn = MyBase.Columns("FusenColorKbn")
            Me.columnDenpyoEra = MyBase.Columns("DenpyoEra")
            Me.columnDenpyoYear = MyBase.Columns("DenpyoYear")
            Me.columnDenpyoMonth = MyBase.Columns("DenpyoMonth")
            Me.columnDenpyoDay = MyBase.Columns("DenpyoDay")
            Me.columnDenpyoYearS = MyBase.Columns("DenpyoYearS")
            Me.columnKariKamokuCode = MyBase.Columns("KariKamokuCode")
            Me.columnKariHojoCode = MyBase.Columns("KariHojoCode")
            Me.columnKariBumonCode = MyBase.Columns("KariBumonCode")
            Me.columnKariKamokuName = MyBase.Columns("KariKamokuName")
            Me.columnKariHojoName = MyBase.Columns("KariHojoName")
            Me.columnKariHojoShiyoKbn = MyBase.Columns("KariHojoShiyoKbn")
            Me.columnKariSpaceHojoShiyoKbn = MyBase.Columns("KariSpaceHojoShiyoKbn")
            Me.columnKariBumonShiyoKbn = MyBase.Columns("KariBumonShiyoKbn")
            Me.columnKariProjectShiyoKbn = MyBase.Columns("KariProjectShiyoKbn")
            Me.columnKariInputKbnName = MyBase.Columns("KariInputKbnName")
            Me.columnKariZeiritsuKbnName = MyBase.Columns("KariZeiritsuKbnName")
            Me.columnKariSeikyuKbnName = MyBase.Columns("KariSeikyuKbnName")
            Me.columnKashiKamokuCode = MyBase.Columns("KashiKamokuCode")
            Me.columnKashiHojoCode = MyBase.Columns("KashiHojoCode")
            Me.columnKashiBumonCode = MyBase.Columns("KashiBumonCode")
            Me.columnKashiKamokuName = MyBase.Columns("KashiKamokuName")
            Me.columnKashiHojoName = MyBase.Columns("KashiHojoName")
            Me.columnKashiHojoShiyoKbn = MyBase.Columns("KashiHojoShiyoKbn")
            Me.columnKashiSpaceHojoShiyoKbn = MyBase.Columns("KashiSpaceHojoShiyoKbn")
            Me.columnKashiBumonShiyoKbn = MyBase.Columns("KashiBumonShiyoKbn")
            Me.columnKashiProjectShiyoKbn = MyBase.Columns("KashiProjectShiyoKbn")
            Me.columnKashiInputKbnName = MyBase.Columns("KashiInputKbnName")
            Me.columnKashiZeiritsuKbnName = MyBase.Columns("KashiZeiritsuKbnName")
            Me.columnKashiSeikyuKbnName = MyBase.Columns("KashiSeikyuKbnName")
            Me.columnShohizeigaku = MyBase.Columns("Shohizeigaku")
            Me.columnImportFlg = MyBase.Columns("ImportFlg")
            Me.columnImportFlgDisableKbn = MyBase.Columns("ImportFlgDisableKbn")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnPath = MyBase.Columns("Path")
            Me.columnFileName = MyBase.Columns("FileName")
            Me.columnImageType = MyBase.Columns("ImageType")
            Me.columnImagePageNo = MyBase.Columns("ImagePageNo")
            Me.columnCategoryID = MyBase.Columns("CategoryID")
            Me.columnCategoryName = MyBase.Columns("CategoryName")
            Me.columnGenreID = MyBase.Columns("GenreID")
            Me.columnGenreName = MyBase.Columns("GenreName")
            Me.columnPlaceName = MyBase.Columns("PlaceName")
            Me.columnAnalysisPosition = MyBase.Columns("AnalysisPosition")
            Me.columnIsAnalyzeError = MyBase.Columns("IsAnalyzeError")
            Me.columnMappingYoso = MyBase.Columns("MappingYoso")
            Me.columnYokinKariKashiKbn = MyBase.Columns("YokinKariKashiKbn")
            Me.columnIsNeedDuplicateCheck = MyBase.Columns("IsNeedDuplicateCheck")
            Me.columnDuplicateCheckData = MyBase.Columns("DuplicateCheckData")
            Me.columnStaticStatus = MyBase.Columns("StaticStatus")
            Me.columnInvoiceNumber = MyBase.Columns("InvoiceNumber")
            Me.columnInvoiceName = MyBase.Columns("InvoiceName")
            Me.columnInvoiceStatus = MyBase.Columns("InvoiceStatus")
            Me.columnInvoiceRegistrationDate = MyBase.Columns("InvoiceRegistrationDate")
            Me.columnInvoiceDisposalDate = MyBase.Columns("InvoiceDisposalDate")
            Me.columnInvoiceExpireDate = MyBase.Columns("InvoiceExpireDate")
            Me.columnReceiptKamokuInferenceData = MyBase.Columns("ReceiptKamokuInferenceData")
            Me.columnTelephoneNumber = MyBase.Columns("TelephoneNumber")
            Me.columnTradeName = MyBase.Columns("TradeName")
            Me.columnDataClass = MyBase.Columns("DataClass")
            Me.columnPaymant = MyBase.Columns("Paymant")
            Me.columnMappingJiRenban = MyBase.Columns("MappingJiRenban")
            Me.columnMappingAiteRenban = MyBase.Columns("MappingAiteRenban")
            Me.columnIsPointPay = MyBase.Columns("IsPointPay")
            Me.columnJiKarikashiKbn = MyBase.Columns("JiKarikashiKbn")
            Me.columnNotSetZeiritsuKbn = MyBase.Columns("NotSetZeiritsuKbn")
            Me.columnNotSetShohizeigaku = MyBase.Columns("NotSetShohizeigaku")
            Me.columnNotSetInvoiceSeikyuKbn = MyBase.Columns("NotSetInvoiceSeikyuKbn")
            Me.columnKamokuCandidateID = MyBase.Columns("KamokuCandidateID")
            Me.columnKamokuCandidateType = MyBase.Columns("KamokuCandidateType")
            Me.columnIsAutoAnalysis = MyBase.Columns("IsAutoAnalysis")
            Me.columnVerificationZandaka = MyBase.Columns("VerificationZandaka")
            Me.columnIsVerification = MyBase.Columns("IsVerification")
            Me.columnCrediTekiyoRemoveText = MyBase.Columns("CrediTekiyoRemoveText")
            Me.columnAiteKamokuName = MyBase.Columns("AiteKamokuName")
            Me.columnAiteHojoName = MyBase.Columns("AiteHojoName")
            Me.columnAiteBumonName = MyBase.Columns("AiteBumonName")
            Me.columnAiteKamokuCode = MyBase.Columns("AiteKamokuCode")
            Me.columnAiteHojoCode = MyBase.Columns("AiteHojoCode")
            Me.columnAiteBumonCode = MyBase.Columns("AiteBumonCode")
        End Sub
        
    End Class
    
End Class
