'------------------------------------------------------------------------------
' Typed DataSet ZaiOutputStyleData, written from the tables and columns its callers use: the members that its pieces ZaiOutputStyleData.*vb leave out
'------------------------------------------------------------------------------

Option Strict Off
Option Explicit On

Partial Public Class ZaiOutputStyleData
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub M_ZaiOutputStyleRowChangeEventHandler(ByVal sender As Object, ByVal e As M_ZaiOutputStyleRowChangeEvent)
    
    Partial Public Class M_ZaiOutputStyleDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_ZaiOutputStyleRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShisanhyoGensonSonshituKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShisanhyoGensonSonshituKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShisanhyoSonekiKariKashiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShisanhyoSonekiKariKashiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShisanhyoHojoMeisaiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShisanhyoHojoMeisaiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShisanhyoZandakaNashiHojoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShisanhyoZandakaNashiHojoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShisanhyoRedKouseihiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShisanhyoRedKouseihiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShisanhyoFukugokanjoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShisanhyoFukugokanjoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShisanhyoGyokanKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShisanhyoGyokanKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FusenCheckKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFusenCheckKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ColorKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KomonsakiNumberOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKomonsakiNumberOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JimushoNameOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoNameOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KamokuCodeOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamokuCodeOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KoseihiOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKoseihiOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShisanhyoUchiwakeOutputBashoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShisanhyoUchiwakeOutputBashoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FurikaeKomonNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFurikaeKomonNameKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FurikaeDenBngKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFurikaeDenBngKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FurikaeKamokuCodeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFurikaeKamokuCodeKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FurikaeBumonCodeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFurikaeBumonCodeKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FurikaeKazeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFurikaeKazeiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FurikaeOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFurikaeOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FurikaeFukugokanjoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFurikaeFukugokanjoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FurikaeZeikomiDenKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFurikaeZeikomiDenKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShosaiSeizogenkaHyodaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShosaiSeizogenkaHyodai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShosaiFugoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShosaiFugoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NikiHikakuShisanhyoZandakaNashiKamokuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNikiHikakuShisanhyoZandakaNashiKamokuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NikiHikakuShisanhyoGensonSonshitsuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNikiHikakuShisanhyoGensonSonshitsuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NikiHikakuShisanhyoSonnekiKariKashiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNikiHikakuShisanhyoSonnekiKariKashiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NikiHikakuShisanhyoFukugokanjoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNikiHikakuShisanhyoFukugokanjoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NikiHikakuShisanhyoHojoMeisaiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNikiHikakuShisanhyoHojoMeisaiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NikiHikakuShisanhyoZandakaNashiHojoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNikiHikakuShisanhyoZandakaNashiHojoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NikiHikakuShisanhyoKomonsakiNumberOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNikiHikakuShisanhyoKomonsakiNumberOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NikiHikakuShisanhyoJimushoNameOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNikiHikakuShisanhyoJimushoNameOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShKeisanUchiHojoMeisaiOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShKeisanUchiHojoMeisaiOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShKeisanUchiZeigaiPLKamokuOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShKeisanUchiZeigaiPLKamokuOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShKeisanUchiAmikakeOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShKeisanUchiAmikakeOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShKamokuShukeiHojoMeisaiOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShKamokuShukeiHojoMeisaiOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KessanYoshiShuruiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessanYoshiShuruiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KessanGenkinYokinKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessanGenkinYokinKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KessanKashidaoreHikiatekinKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessanKashidaoreHikiatekinKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KessanKoteiShisanKamokuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessanKoteiShisanKamokuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KessanGensonSonshitsuRuikeigakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessanGensonSonshitsuRuikeigakuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KessanKaikeiJimushoHyoshiNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessanKaikeiJimushoHyoshiNameKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KessanHyoshiHyodaiPosKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessanHyoshiHyodaiPosKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KessanshoHyoshiDesignKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessanshoHyoshiDesignKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KessanOutPutTypeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessanOutPutTypeKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KessanChukiBesshiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessanChukiBesshiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KessanKomonsakiNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessanKomonsakiNameKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KessanJigyoNendoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessanJigyoNendoKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KessanKaikeiJimushoNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessanKaikeiJimushoNameKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KessanChukiNumberKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKessanChukiNumberKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikakuKessanYoshiShuruiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuKessanYoshiShuruiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikakuKessanTaishoNendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuKessanTaishoNendo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KbHyoshiOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKbHyoshiOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KbHyoshiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKbHyoshiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KbHyoshiIchiranOutputColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKbHyoshiIchiranOutput
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KbEigyoShirabeOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKbEigyoShirabeOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KbEigyoShirabeKessanShiwakeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKbEigyoShirabeKessanShiwakeKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KbKeieiShirabeOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKbKeieiShirabeOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KbKeieiShirabeRiekiMokuhyoOutputColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKbKeieiShirabeRiekiMokuhyoOutput
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KbKeieiShirabeKessanShiwakeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKbKeieiShirabeKessanShiwakeKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KbShikinguri1OutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKbShikinguri1OutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KbShikinguri1KessanShiwakeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKbShikinguri1KessanShiwakeKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KbShikinguri2OutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKbShikinguri2OutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KbShikinguri2KessanShiwakeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKbShikinguri2KessanShiwakeKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KbRengetsuGenkaiOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKbRengetsuGenkaiOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KbRengetsuGenkaiHasseiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKbRengetsuGenkaiHasseiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KbRengetsuGenkaiKessanShiwakeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKbRengetsuGenkaiKessanShiwakeKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kb5kiGenkaiOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKb5kiGenkaiOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kb5kiGenkaiZennnenOutputColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKb5kiGenkaiZennnenOutput
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kb5kiGenkaiHasseiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKb5kiGenkaiHasseiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Kb5kiGenkaiKessanShiwakeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKb5kiGenkaiKessanShiwakeKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KbYoyaku5kiOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKbYoyaku5kiOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KbYoyaku5kiZennnenOutputColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKbYoyaku5kiZennnenOutput
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KbYoyaku5kiSuseiKijunNenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKbYoyaku5kiSuseiKijunNen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KbYoyaku5kiKessanShiwakeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKbYoyaku5kiKessanShiwakeKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KbRengetsuSonnekiOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKbRengetsuSonnekiOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KbRengetsuSonnekiEigyoOutputColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKbRengetsuSonnekiEigyoOutput
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KbRengetsuSonnekiSeizoOutputColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKbRengetsuSonnekiSeizoOutput
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KbRengetsuSonnekiKingakuShuruiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKbRengetsuSonnekiKingakuShurui
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KbRengetsuSonnekiKessanShiwakeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKbRengetsuSonnekiKessanShiwakeKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RengetsuBSPrintYoyakuKessanShiwakeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRengetsuBSPrintYoyakuKessanShiwakeKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RengetsuBSPrintYoyakuTanniKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRengetsuBSPrintYoyakuTanniKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RengetsuPLPrintYoyakuKessanShiwakeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRengetsuPLPrintYoyakuKessanShiwakeKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RengetsuPLPrintYoyakuTanniKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRengetsuPLPrintYoyakuTanniKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RengetsuPLSeizoGenkaKoseihiBunboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRengetsuPLSeizoGenkaKoseihiBunbo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RengetsuPLKessanKingakuOutputColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRengetsuPLKessanKingakuOutput
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YosanKanriHyoPaperKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYosanKanriHyoPaperKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YosanKanriHyoSonnekiOutputColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYosanKanriHyoSonnekiOutput
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YosanKanriHyoSeizoOutputColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYosanKanriHyoSeizoOutput
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YosanKanriHyoKessanShiwakeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYosanKanriHyoKessanShiwakeKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YosanKanriHyoTanniKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYosanKanriHyoTanniKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokiBSZennnenOutputColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokiBSZennnenOutput
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokiBSSuseiKijunNenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokiBSSuseiKijunNen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokiBSKessanShiwakeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokiBSKessanShiwakeKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokiBSTanniKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokiBSTanniKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokiPLZennnenOutputColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokiPLZennnenOutput
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokiPLSuseiKijunNenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokiPLSuseiKijunNen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokiPLKessanShiwakeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokiPLKessanShiwakeKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokiPLTanniKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokiPLTanniKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SankiPLZennnenOutputColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSankiPLZennnenOutput
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SankiPLHasseiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSankiPLHasseiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SankiPLSeizoGenkaKoseihiBunboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSankiPLSeizoGenkaKoseihiBunbo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SankiPLKessanShiwakeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSankiPLKessanShiwakeKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SankiPLTanniKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSankiPLTanniKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KeieiShindanDaiBunnruiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeieiShindanDaiBunnruiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KeieiShindanShoBunnruiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeieiShindanShoBunnruiName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KeieiShindanKessanShiwakeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeieiShindanKessanShiwakeKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KeieiShindanTanniKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeieiShindanTanniKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KbBunkiGraphOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKbBunkiGraphOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BunkiZenkiOutputColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunkiZenkiOutput
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BunkiTanniKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunkiTanniKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BunkiKessanShiwakeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBunkiKessanShiwakeKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KbGyosekiGraphOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKbGyosekiGraphOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyosekiYosokuchiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyosekiYosokuchiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyosekiTanniKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyosekiTanniKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GyosekiKessanShiwakeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGyosekiKessanShiwakeKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KbBSPLKoseiGraphOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKbBSPLKoseiGraphOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BSPLKoseiTanniKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBSPLKoseiTanniKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BSPLKoseiKessanShiwakeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBSPLKoseiKessanShiwakeKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KbSankiBSGraphOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKbSankiBSGraphOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SankiBSKoseizuZenkiOutputColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSankiBSKoseizuZenkiOutput
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SankiBSKoseizuTanniKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSankiBSKoseizuTanniKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SankiBSKoseizuKessanShiwakeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSankiBSKoseizuKessanShiwakeKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KbSankiPLGraphOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKbSankiPLGraphOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SankiPLKoseizuZenkiOutputColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSankiPLKoseizuZenkiOutput
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SankiPLKoseizuTanniKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSankiPLKoseizuTanniKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SankiPLKoseizuKessanShiwakeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSankiPLKoseizuKessanShiwakeKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KbZchartGraphOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKbZchartGraphOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZchartYosokuchiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZchartYosokuchiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZchartTanniKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZchartTanniKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZchartKessanShiwakeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZchartKessanShiwakeKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KbTsukibetsuGraphOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKbTsukibetsuGraphOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukibetsuGraphColorTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukibetsuGraphColorToki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukibetsuGraphColorZenkiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukibetsuGraphColorZenki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukibetsuGraphColorZenzenkiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukibetsuGraphColorZenzenki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukibetsuGraphPatternTokiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukibetsuGraphPatternToki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukibetsuGraphPatternZenkiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukibetsuGraphPatternZenki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukibetsuGraphPatternZenzenkiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukibetsuGraphPatternZenzenki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukibetsuKeishikiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukibetsuKeishikiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukibetsuShukeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukibetsuShukeiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukibetsuTanniKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukibetsuTanniKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukibetsuKessanShiwakeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukibetsuKessanShiwakeKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukibetsuUriagedakaOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukibetsuUriagedakaOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukibetsuUriageGenkaOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukibetsuUriageGenkaOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukibetsuUriageRiekiOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukibetsuUriageRiekiOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukibetsuHankanhiOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukibetsuHankanhiOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukibetsuEigyoRiekiOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukibetsuEigyoRiekiOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukibetsuKeieiRiekiOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukibetsuKeieiRiekiOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukibetsuShiiredakaOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukibetsuShiiredakaOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukibetsuSeizoGenkaOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukibetsuSeizoGenkaOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukibetsuJinkenhiOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukibetsuJinkenhiOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TsukibetsuSettaiKosaihiOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsukibetsuSettaiKosaihiOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KbGokiGraphOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKbGokiGraphOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokiZenkiOutputColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokiZenkiOutput
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokiBarGraphColorJunUriagedakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokiBarGraphColorJunUriagedaka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokiBarGraphColorUriageGenkaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokiBarGraphColorUriageGenka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokiBarGraphColorUriageRiekiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokiBarGraphColorUriageRieki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokiBarGraphColorHankanhiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokiBarGraphColorHankanhi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokiBarGraphColorEigyoRiekiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokiBarGraphColorEigyoRieki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokiBarGraphPatternJunUriagedakaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokiBarGraphPatternJunUriagedaka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokiBarGraphPatternUriageGenkaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokiBarGraphPatternUriageGenka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokiBarGraphPatternUriageRiekiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokiBarGraphPatternUriageRieki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokiBarGraphPatternHankanhiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokiBarGraphPatternHankanhi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokiBarGraphPatternEigyoRiekiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokiBarGraphPatternEigyoRieki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokiLineGraphColorUriageRiekiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokiLineGraphColorUriageRieki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokiLineGraphColorEigyoRiekiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokiLineGraphColorEigyoRieki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokiLineGraphColorKeieiRiekiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokiLineGraphColorKeieiRieki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokiLineGraphPatternUriageRiekiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokiLineGraphPatternUriageRieki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokiLineGraphPatternEigyoRiekiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokiLineGraphPatternEigyoRieki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokiLineGraphPatternKeieiRiekiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokiLineGraphPatternKeieiRieki
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokiTanniKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokiTanniKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GokiKessanShiwakeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGokiKessanShiwakeKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NikiHikakuTaishakuKessanShiwakeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNikiHikakuTaishakuKessanShiwakeKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NikiHikakuTaishakuTanniKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNikiHikakuTaishakuTanniKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NikiHikakuTaishakuZenkiOutputColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNikiHikakuTaishakuZenkiOutput
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NikiHikakuSonnekiKessanShiwakeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNikiHikakuSonnekiKessanShiwakeKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NikiHikakuSonnekiTanniKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNikiHikakuSonnekiTanniKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NikiHikakuSonnekiZenkiOutputColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNikiHikakuSonnekiZenkiOutput
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NikiHikakuSonnekiSeizoGenkaKoseihiBunboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNikiHikakuSonnekiSeizoGenkaKoseihiBunbo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DaichoTorihikiNashiProjectOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaichoTorihikiNashiProjectOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DaichoDenpyoNumberOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaichoDenpyoNumberOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DaichoKamokuCodeOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaichoKamokuCodeOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DaichoShohizeiInfoOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaichoShohizeiInfoOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DaichoKazeiKbnOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaichoKazeiKbnOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DaichoKazeiKbnRyakuShikiOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaichoKazeiKbnRyakuShikiOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DaichoJimushoNameOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaichoJimushoNameOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonNikiHikakuSonnekiZenkiOutputColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonNikiHikakuSonnekiZenkiOutput
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonNikiHikakuSonnekiSeizoGenkaKoseihiBunboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonSankiHikakuSonnekiZenkiOutputColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonSankiHikakuSonnekiZenkiOutput
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BumonSankiHikakuSonnekiSeizoGenkaKoseihiBunboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MotoKingakuFontSizeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMotoKingakuFontSizeKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FurikaeKingakuFontSizeKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFurikaeKingakuFontSizeKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikakuKessanKoseihiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuKessanKoseihiKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HikakuKessanSeizoGenkaKoseihiBunboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHikakuKessanSeizoGenkaKoseihiBunbo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NikkiZeigakuGedanOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNikkiZeigakuGedanOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MotoZeigakuGedanOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMotoZeigakuGedanOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CheckListZeigakuGedanOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckListZeigakuGedanOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HozonchoZeigakuGedanOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHozonchoZeigakuGedanOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShKamokuUchiwakeZeigakuGedanOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShKamokuUchiwakeZeigakuGedanOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FurikaeZeigakuGedanOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFurikaeZeigakuGedanOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShohizeiErrZeigakuGedanOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizeiErrZeigakuGedanOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShiwakeErrZeigakuGedanOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShiwakeErrZeigakuGedanOutputKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ShiwakeJiShoZeigakuGedanOutputKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShiwakeJiShoZeigakuGedanOutputKbn
            End Get
        End Property
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_ZaiOutputStyleRow
            Get
                Return CType(Me.Rows(index),M_ZaiOutputStyleRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddM_ZaiOutputStyleRow(ByVal row As M_ZaiOutputStyleRow)
            Me.Rows.Add(row)
        End Sub
    End Class
    
    Partial Public Class M_ZaiOutputStyleRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMotoAiteHojoNameKbnNull()
            Me(Me.tableM_ZaiOutputStyle.MotoAiteHojoNameKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMotoShohizeiOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.MotoShohizeiOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMotoShohizeiOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.MotoShohizeiOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMotoKazeiKbnOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.MotoKazeiKbnOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMotoKazeiKbnOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.MotoKazeiKbnOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMotoKazeiKbnRyakuShikiOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.MotoKazeiKbnRyakuShikiOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMotoKazeiKbnRyakuShikiOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.MotoKazeiKbnRyakuShikiOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMotoMiseiProjectMeisaiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.MotoMiseiProjectMeisaiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMotoMiseiProjectMeisaiKbnNull()
            Me(Me.tableM_ZaiOutputStyle.MotoMiseiProjectMeisaiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShisanhyoPaperKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.ShisanhyoPaperKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShisanhyoPaperKbnNull()
            Me(Me.tableM_ZaiOutputStyle.ShisanhyoPaperKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShisanhyoZandakaNashiKamokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.ShisanhyoZandakaNashiKamokuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShisanhyoZandakaNashiKamokuKbnNull()
            Me(Me.tableM_ZaiOutputStyle.ShisanhyoZandakaNashiKamokuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShisanhyoPrintYoyakuTaniKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.ShisanhyoPrintYoyakuTaniKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShisanhyoPrintYoyakuTaniKbnNull()
            Me(Me.tableM_ZaiOutputStyle.ShisanhyoPrintYoyakuTaniKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShisanhyoPrintYoyakuKessanSiwakeKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.ShisanhyoPrintYoyakuKessanSiwakeKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShisanhyoPrintYoyakuKessanSiwakeKbnNull()
            Me(Me.tableM_ZaiOutputStyle.ShisanhyoPrintYoyakuKessanSiwakeKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShisanhyoGensonSonshituKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.ShisanhyoGensonSonshituKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShisanhyoGensonSonshituKbnNull()
            Me(Me.tableM_ZaiOutputStyle.ShisanhyoGensonSonshituKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShisanhyoSonekiKariKashiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.ShisanhyoSonekiKariKashiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShisanhyoSonekiKariKashiKbnNull()
            Me(Me.tableM_ZaiOutputStyle.ShisanhyoSonekiKariKashiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShisanhyoHojoMeisaiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.ShisanhyoHojoMeisaiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShisanhyoHojoMeisaiKbnNull()
            Me(Me.tableM_ZaiOutputStyle.ShisanhyoHojoMeisaiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShisanhyoZandakaNashiHojoKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.ShisanhyoZandakaNashiHojoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShisanhyoZandakaNashiHojoKbnNull()
            Me(Me.tableM_ZaiOutputStyle.ShisanhyoZandakaNashiHojoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShisanhyoRedKouseihiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.ShisanhyoRedKouseihiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShisanhyoRedKouseihiKbnNull()
            Me(Me.tableM_ZaiOutputStyle.ShisanhyoRedKouseihiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShisanhyoFukugokanjoKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.ShisanhyoFukugokanjoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShisanhyoFukugokanjoKbnNull()
            Me(Me.tableM_ZaiOutputStyle.ShisanhyoFukugokanjoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShisanhyoGyokanKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.ShisanhyoGyokanKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShisanhyoGyokanKbnNull()
            Me(Me.tableM_ZaiOutputStyle.ShisanhyoGyokanKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFusenCheckKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.FusenCheckKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFusenCheckKbnNull()
            Me(Me.tableM_ZaiOutputStyle.FusenCheckKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsColorKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.ColorKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetColorKbnNull()
            Me(Me.tableM_ZaiOutputStyle.ColorKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKomonsakiNumberOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KomonsakiNumberOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKomonsakiNumberOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KomonsakiNumberOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJimushoNameOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.JimushoNameOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJimushoNameOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.JimushoNameOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKamokuCodeOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KamokuCodeOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKamokuCodeOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KamokuCodeOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKoseihiOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KoseihiOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKoseihiOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KoseihiOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShisanhyoUchiwakeOutputBashoKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.ShisanhyoUchiwakeOutputBashoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShisanhyoUchiwakeOutputBashoKbnNull()
            Me(Me.tableM_ZaiOutputStyle.ShisanhyoUchiwakeOutputBashoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFurikaeKomonNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.FurikaeKomonNameKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFurikaeKomonNameKbnNull()
            Me(Me.tableM_ZaiOutputStyle.FurikaeKomonNameKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFurikaeDenBngKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.FurikaeDenBngKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFurikaeDenBngKbnNull()
            Me(Me.tableM_ZaiOutputStyle.FurikaeDenBngKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFurikaeKamokuCodeKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.FurikaeKamokuCodeKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFurikaeKamokuCodeKbnNull()
            Me(Me.tableM_ZaiOutputStyle.FurikaeKamokuCodeKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFurikaeBumonCodeKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.FurikaeBumonCodeKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFurikaeBumonCodeKbnNull()
            Me(Me.tableM_ZaiOutputStyle.FurikaeBumonCodeKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFurikaeKazeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.FurikaeKazeiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFurikaeKazeiKbnNull()
            Me(Me.tableM_ZaiOutputStyle.FurikaeKazeiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFurikaeOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.FurikaeOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFurikaeOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.FurikaeOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFurikaeFukugokanjoKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.FurikaeFukugokanjoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFurikaeFukugokanjoKbnNull()
            Me(Me.tableM_ZaiOutputStyle.FurikaeFukugokanjoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFurikaeZeikomiDenKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.FurikaeZeikomiDenKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFurikaeZeikomiDenKbnNull()
            Me(Me.tableM_ZaiOutputStyle.FurikaeZeikomiDenKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShosaiSeizogenkaHyodaiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.ShosaiSeizogenkaHyodaiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShosaiSeizogenkaHyodaiNull()
            Me(Me.tableM_ZaiOutputStyle.ShosaiSeizogenkaHyodaiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShosaiFugoKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.ShosaiFugoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShosaiFugoKbnNull()
            Me(Me.tableM_ZaiOutputStyle.ShosaiFugoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNikiHikakuShisanhyoZandakaNashiKamokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.NikiHikakuShisanhyoZandakaNashiKamokuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNikiHikakuShisanhyoZandakaNashiKamokuKbnNull()
            Me(Me.tableM_ZaiOutputStyle.NikiHikakuShisanhyoZandakaNashiKamokuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNikiHikakuShisanhyoGensonSonshitsuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.NikiHikakuShisanhyoGensonSonshitsuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNikiHikakuShisanhyoGensonSonshitsuKbnNull()
            Me(Me.tableM_ZaiOutputStyle.NikiHikakuShisanhyoGensonSonshitsuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNikiHikakuShisanhyoSonnekiKariKashiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.NikiHikakuShisanhyoSonnekiKariKashiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNikiHikakuShisanhyoSonnekiKariKashiKbnNull()
            Me(Me.tableM_ZaiOutputStyle.NikiHikakuShisanhyoSonnekiKariKashiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNikiHikakuShisanhyoFukugokanjoKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.NikiHikakuShisanhyoFukugokanjoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNikiHikakuShisanhyoFukugokanjoKbnNull()
            Me(Me.tableM_ZaiOutputStyle.NikiHikakuShisanhyoFukugokanjoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNikiHikakuShisanhyoHojoMeisaiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.NikiHikakuShisanhyoHojoMeisaiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNikiHikakuShisanhyoHojoMeisaiKbnNull()
            Me(Me.tableM_ZaiOutputStyle.NikiHikakuShisanhyoHojoMeisaiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNikiHikakuShisanhyoZandakaNashiHojoKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.NikiHikakuShisanhyoZandakaNashiHojoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNikiHikakuShisanhyoZandakaNashiHojoKbnNull()
            Me(Me.tableM_ZaiOutputStyle.NikiHikakuShisanhyoZandakaNashiHojoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNikiHikakuShisanhyoKomonsakiNumberOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.NikiHikakuShisanhyoKomonsakiNumberOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNikiHikakuShisanhyoKomonsakiNumberOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.NikiHikakuShisanhyoKomonsakiNumberOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNikiHikakuShisanhyoJimushoNameOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.NikiHikakuShisanhyoJimushoNameOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNikiHikakuShisanhyoJimushoNameOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.NikiHikakuShisanhyoJimushoNameOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShKeisanUchiHojoMeisaiOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.ShKeisanUchiHojoMeisaiOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShKeisanUchiHojoMeisaiOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.ShKeisanUchiHojoMeisaiOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShKeisanUchiZeigaiPLKamokuOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.ShKeisanUchiZeigaiPLKamokuOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShKeisanUchiZeigaiPLKamokuOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.ShKeisanUchiZeigaiPLKamokuOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShKeisanUchiAmikakeOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.ShKeisanUchiAmikakeOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShKeisanUchiAmikakeOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.ShKeisanUchiAmikakeOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShKamokuShukeiHojoMeisaiOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.ShKamokuShukeiHojoMeisaiOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShKamokuShukeiHojoMeisaiOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.ShKamokuShukeiHojoMeisaiOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKessanYoshiShuruiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KessanYoshiShuruiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKessanYoshiShuruiKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KessanYoshiShuruiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKessanGenkinYokinKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KessanGenkinYokinKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKessanGenkinYokinKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KessanGenkinYokinKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKessanKashidaoreHikiatekinKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KessanKashidaoreHikiatekinKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKessanKashidaoreHikiatekinKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KessanKashidaoreHikiatekinKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKessanKoteiShisanKamokuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KessanKoteiShisanKamokuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKessanKoteiShisanKamokuKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KessanKoteiShisanKamokuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKessanGensonSonshitsuRuikeigakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KessanGensonSonshitsuRuikeigakuKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKessanGensonSonshitsuRuikeigakuKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KessanGensonSonshitsuRuikeigakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKessanKaikeiJimushoHyoshiNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KessanKaikeiJimushoHyoshiNameKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKessanKaikeiJimushoHyoshiNameKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KessanKaikeiJimushoHyoshiNameKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKessanHyoshiHyodaiPosKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KessanHyoshiHyodaiPosKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKessanHyoshiHyodaiPosKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KessanHyoshiHyodaiPosKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKessanshoHyoshiDesignKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KessanshoHyoshiDesignKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKessanshoHyoshiDesignKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KessanshoHyoshiDesignKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKessanOutPutTypeKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KessanOutPutTypeKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKessanOutPutTypeKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KessanOutPutTypeKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKessanChukiBesshiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KessanChukiBesshiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKessanChukiBesshiKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KessanChukiBesshiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKessanKomonsakiNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KessanKomonsakiNameKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKessanKomonsakiNameKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KessanKomonsakiNameKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKessanJigyoNendoKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KessanJigyoNendoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKessanJigyoNendoKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KessanJigyoNendoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKessanKaikeiJimushoNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KessanKaikeiJimushoNameKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKessanKaikeiJimushoNameKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KessanKaikeiJimushoNameKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKessanChukiNumberKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KessanChukiNumberKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKessanChukiNumberKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KessanChukiNumberKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikakuKessanYoshiShuruiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.HikakuKessanYoshiShuruiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikakuKessanYoshiShuruiKbnNull()
            Me(Me.tableM_ZaiOutputStyle.HikakuKessanYoshiShuruiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikakuKessanTaishoNendoNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.HikakuKessanTaishoNendoColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikakuKessanTaishoNendoNull()
            Me(Me.tableM_ZaiOutputStyle.HikakuKessanTaishoNendoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKbHyoshiOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KbHyoshiOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKbHyoshiOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KbHyoshiOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKbHyoshiNameNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KbHyoshiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKbHyoshiNameNull()
            Me(Me.tableM_ZaiOutputStyle.KbHyoshiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKbHyoshiIchiranOutputNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KbHyoshiIchiranOutputColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKbHyoshiIchiranOutputNull()
            Me(Me.tableM_ZaiOutputStyle.KbHyoshiIchiranOutputColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKbEigyoShirabeOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KbEigyoShirabeOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKbEigyoShirabeOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KbEigyoShirabeOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKbEigyoShirabeKessanShiwakeKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KbEigyoShirabeKessanShiwakeKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKbEigyoShirabeKessanShiwakeKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KbEigyoShirabeKessanShiwakeKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKbKeieiShirabeOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KbKeieiShirabeOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKbKeieiShirabeOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KbKeieiShirabeOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKbKeieiShirabeRiekiMokuhyoOutputNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KbKeieiShirabeRiekiMokuhyoOutputColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKbKeieiShirabeRiekiMokuhyoOutputNull()
            Me(Me.tableM_ZaiOutputStyle.KbKeieiShirabeRiekiMokuhyoOutputColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKbKeieiShirabeKessanShiwakeKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KbKeieiShirabeKessanShiwakeKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKbKeieiShirabeKessanShiwakeKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KbKeieiShirabeKessanShiwakeKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKbShikinguri1OutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KbShikinguri1OutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKbShikinguri1OutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KbShikinguri1OutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKbShikinguri1KessanShiwakeKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KbShikinguri1KessanShiwakeKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKbShikinguri1KessanShiwakeKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KbShikinguri1KessanShiwakeKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKbShikinguri2OutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KbShikinguri2OutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKbShikinguri2OutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KbShikinguri2OutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKbShikinguri2KessanShiwakeKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KbShikinguri2KessanShiwakeKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKbShikinguri2KessanShiwakeKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KbShikinguri2KessanShiwakeKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKbRengetsuGenkaiOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KbRengetsuGenkaiOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKbRengetsuGenkaiOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KbRengetsuGenkaiOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKbRengetsuGenkaiHasseiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KbRengetsuGenkaiHasseiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKbRengetsuGenkaiHasseiKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KbRengetsuGenkaiHasseiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKbRengetsuGenkaiKessanShiwakeKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KbRengetsuGenkaiKessanShiwakeKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKbRengetsuGenkaiKessanShiwakeKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KbRengetsuGenkaiKessanShiwakeKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKb5kiGenkaiOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.Kb5kiGenkaiOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKb5kiGenkaiOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.Kb5kiGenkaiOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKb5kiGenkaiZennnenOutputNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.Kb5kiGenkaiZennnenOutputColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKb5kiGenkaiZennnenOutputNull()
            Me(Me.tableM_ZaiOutputStyle.Kb5kiGenkaiZennnenOutputColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKb5kiGenkaiHasseiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.Kb5kiGenkaiHasseiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKb5kiGenkaiHasseiKbnNull()
            Me(Me.tableM_ZaiOutputStyle.Kb5kiGenkaiHasseiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKb5kiGenkaiKessanShiwakeKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.Kb5kiGenkaiKessanShiwakeKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKb5kiGenkaiKessanShiwakeKbnNull()
            Me(Me.tableM_ZaiOutputStyle.Kb5kiGenkaiKessanShiwakeKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKbYoyaku5kiOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KbYoyaku5kiOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKbYoyaku5kiOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KbYoyaku5kiOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKbYoyaku5kiZennnenOutputNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KbYoyaku5kiZennnenOutputColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKbYoyaku5kiZennnenOutputNull()
            Me(Me.tableM_ZaiOutputStyle.KbYoyaku5kiZennnenOutputColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKbYoyaku5kiSuseiKijunNenNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KbYoyaku5kiSuseiKijunNenColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKbYoyaku5kiSuseiKijunNenNull()
            Me(Me.tableM_ZaiOutputStyle.KbYoyaku5kiSuseiKijunNenColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKbYoyaku5kiKessanShiwakeKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KbYoyaku5kiKessanShiwakeKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKbYoyaku5kiKessanShiwakeKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KbYoyaku5kiKessanShiwakeKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKbRengetsuSonnekiOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KbRengetsuSonnekiOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKbRengetsuSonnekiOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KbRengetsuSonnekiOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKbRengetsuSonnekiEigyoOutputNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KbRengetsuSonnekiEigyoOutputColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKbRengetsuSonnekiEigyoOutputNull()
            Me(Me.tableM_ZaiOutputStyle.KbRengetsuSonnekiEigyoOutputColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKbRengetsuSonnekiSeizoOutputNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KbRengetsuSonnekiSeizoOutputColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKbRengetsuSonnekiSeizoOutputNull()
            Me(Me.tableM_ZaiOutputStyle.KbRengetsuSonnekiSeizoOutputColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKbRengetsuSonnekiKingakuShuruiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KbRengetsuSonnekiKingakuShuruiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKbRengetsuSonnekiKingakuShuruiNull()
            Me(Me.tableM_ZaiOutputStyle.KbRengetsuSonnekiKingakuShuruiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKbRengetsuSonnekiKessanShiwakeKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KbRengetsuSonnekiKessanShiwakeKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKbRengetsuSonnekiKessanShiwakeKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KbRengetsuSonnekiKessanShiwakeKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRengetsuBSPrintYoyakuKessanShiwakeKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.RengetsuBSPrintYoyakuKessanShiwakeKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRengetsuBSPrintYoyakuKessanShiwakeKbnNull()
            Me(Me.tableM_ZaiOutputStyle.RengetsuBSPrintYoyakuKessanShiwakeKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRengetsuBSPrintYoyakuTanniKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.RengetsuBSPrintYoyakuTanniKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRengetsuBSPrintYoyakuTanniKbnNull()
            Me(Me.tableM_ZaiOutputStyle.RengetsuBSPrintYoyakuTanniKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRengetsuPLPrintYoyakuKessanShiwakeKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.RengetsuPLPrintYoyakuKessanShiwakeKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRengetsuPLPrintYoyakuKessanShiwakeKbnNull()
            Me(Me.tableM_ZaiOutputStyle.RengetsuPLPrintYoyakuKessanShiwakeKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRengetsuPLPrintYoyakuTanniKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.RengetsuPLPrintYoyakuTanniKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRengetsuPLPrintYoyakuTanniKbnNull()
            Me(Me.tableM_ZaiOutputStyle.RengetsuPLPrintYoyakuTanniKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRengetsuPLSeizoGenkaKoseihiBunboNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.RengetsuPLSeizoGenkaKoseihiBunboColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRengetsuPLSeizoGenkaKoseihiBunboNull()
            Me(Me.tableM_ZaiOutputStyle.RengetsuPLSeizoGenkaKoseihiBunboColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRengetsuPLKessanKingakuOutputNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.RengetsuPLKessanKingakuOutputColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRengetsuPLKessanKingakuOutputNull()
            Me(Me.tableM_ZaiOutputStyle.RengetsuPLKessanKingakuOutputColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYosanKanriHyoPaperKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.YosanKanriHyoPaperKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYosanKanriHyoPaperKbnNull()
            Me(Me.tableM_ZaiOutputStyle.YosanKanriHyoPaperKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYosanKanriHyoSonnekiOutputNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.YosanKanriHyoSonnekiOutputColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYosanKanriHyoSonnekiOutputNull()
            Me(Me.tableM_ZaiOutputStyle.YosanKanriHyoSonnekiOutputColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYosanKanriHyoSeizoOutputNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.YosanKanriHyoSeizoOutputColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYosanKanriHyoSeizoOutputNull()
            Me(Me.tableM_ZaiOutputStyle.YosanKanriHyoSeizoOutputColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYosanKanriHyoKessanShiwakeKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.YosanKanriHyoKessanShiwakeKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYosanKanriHyoKessanShiwakeKbnNull()
            Me(Me.tableM_ZaiOutputStyle.YosanKanriHyoKessanShiwakeKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYosanKanriHyoTanniKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.YosanKanriHyoTanniKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYosanKanriHyoTanniKbnNull()
            Me(Me.tableM_ZaiOutputStyle.YosanKanriHyoTanniKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokiBSZennnenOutputNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.GokiBSZennnenOutputColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokiBSZennnenOutputNull()
            Me(Me.tableM_ZaiOutputStyle.GokiBSZennnenOutputColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokiBSSuseiKijunNenNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.GokiBSSuseiKijunNenColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokiBSSuseiKijunNenNull()
            Me(Me.tableM_ZaiOutputStyle.GokiBSSuseiKijunNenColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokiBSKessanShiwakeKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.GokiBSKessanShiwakeKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokiBSKessanShiwakeKbnNull()
            Me(Me.tableM_ZaiOutputStyle.GokiBSKessanShiwakeKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokiBSTanniKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.GokiBSTanniKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokiBSTanniKbnNull()
            Me(Me.tableM_ZaiOutputStyle.GokiBSTanniKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokiPLZennnenOutputNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.GokiPLZennnenOutputColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokiPLZennnenOutputNull()
            Me(Me.tableM_ZaiOutputStyle.GokiPLZennnenOutputColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokiPLSuseiKijunNenNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.GokiPLSuseiKijunNenColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokiPLSuseiKijunNenNull()
            Me(Me.tableM_ZaiOutputStyle.GokiPLSuseiKijunNenColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokiPLKessanShiwakeKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.GokiPLKessanShiwakeKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokiPLKessanShiwakeKbnNull()
            Me(Me.tableM_ZaiOutputStyle.GokiPLKessanShiwakeKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokiPLTanniKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.GokiPLTanniKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokiPLTanniKbnNull()
            Me(Me.tableM_ZaiOutputStyle.GokiPLTanniKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSankiPLZennnenOutputNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.SankiPLZennnenOutputColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSankiPLZennnenOutputNull()
            Me(Me.tableM_ZaiOutputStyle.SankiPLZennnenOutputColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSankiPLHasseiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.SankiPLHasseiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSankiPLHasseiKbnNull()
            Me(Me.tableM_ZaiOutputStyle.SankiPLHasseiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSankiPLSeizoGenkaKoseihiBunboNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.SankiPLSeizoGenkaKoseihiBunboColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSankiPLSeizoGenkaKoseihiBunboNull()
            Me(Me.tableM_ZaiOutputStyle.SankiPLSeizoGenkaKoseihiBunboColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSankiPLKessanShiwakeKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.SankiPLKessanShiwakeKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSankiPLKessanShiwakeKbnNull()
            Me(Me.tableM_ZaiOutputStyle.SankiPLKessanShiwakeKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSankiPLTanniKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.SankiPLTanniKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSankiPLTanniKbnNull()
            Me(Me.tableM_ZaiOutputStyle.SankiPLTanniKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKeieiShindanDaiBunnruiNameNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KeieiShindanDaiBunnruiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKeieiShindanDaiBunnruiNameNull()
            Me(Me.tableM_ZaiOutputStyle.KeieiShindanDaiBunnruiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKeieiShindanShoBunnruiNameNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KeieiShindanShoBunnruiNameColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKeieiShindanShoBunnruiNameNull()
            Me(Me.tableM_ZaiOutputStyle.KeieiShindanShoBunnruiNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKeieiShindanKessanShiwakeKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KeieiShindanKessanShiwakeKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKeieiShindanKessanShiwakeKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KeieiShindanKessanShiwakeKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKeieiShindanTanniKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KeieiShindanTanniKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKeieiShindanTanniKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KeieiShindanTanniKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKbBunkiGraphOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KbBunkiGraphOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKbBunkiGraphOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KbBunkiGraphOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBunkiZenkiOutputNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.BunkiZenkiOutputColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBunkiZenkiOutputNull()
            Me(Me.tableM_ZaiOutputStyle.BunkiZenkiOutputColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBunkiTanniKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.BunkiTanniKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBunkiTanniKbnNull()
            Me(Me.tableM_ZaiOutputStyle.BunkiTanniKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBunkiKessanShiwakeKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.BunkiKessanShiwakeKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBunkiKessanShiwakeKbnNull()
            Me(Me.tableM_ZaiOutputStyle.BunkiKessanShiwakeKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKbGyosekiGraphOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KbGyosekiGraphOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKbGyosekiGraphOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KbGyosekiGraphOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyosekiYosokuchiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.GyosekiYosokuchiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyosekiYosokuchiKbnNull()
            Me(Me.tableM_ZaiOutputStyle.GyosekiYosokuchiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyosekiTanniKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.GyosekiTanniKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyosekiTanniKbnNull()
            Me(Me.tableM_ZaiOutputStyle.GyosekiTanniKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGyosekiKessanShiwakeKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.GyosekiKessanShiwakeKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGyosekiKessanShiwakeKbnNull()
            Me(Me.tableM_ZaiOutputStyle.GyosekiKessanShiwakeKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKbBSPLKoseiGraphOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KbBSPLKoseiGraphOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKbBSPLKoseiGraphOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KbBSPLKoseiGraphOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBSPLKoseiTanniKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.BSPLKoseiTanniKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBSPLKoseiTanniKbnNull()
            Me(Me.tableM_ZaiOutputStyle.BSPLKoseiTanniKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBSPLKoseiKessanShiwakeKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.BSPLKoseiKessanShiwakeKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBSPLKoseiKessanShiwakeKbnNull()
            Me(Me.tableM_ZaiOutputStyle.BSPLKoseiKessanShiwakeKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKbSankiBSGraphOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KbSankiBSGraphOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKbSankiBSGraphOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KbSankiBSGraphOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSankiBSKoseizuZenkiOutputNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.SankiBSKoseizuZenkiOutputColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSankiBSKoseizuZenkiOutputNull()
            Me(Me.tableM_ZaiOutputStyle.SankiBSKoseizuZenkiOutputColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSankiBSKoseizuTanniKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.SankiBSKoseizuTanniKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSankiBSKoseizuTanniKbnNull()
            Me(Me.tableM_ZaiOutputStyle.SankiBSKoseizuTanniKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSankiBSKoseizuKessanShiwakeKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.SankiBSKoseizuKessanShiwakeKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSankiBSKoseizuKessanShiwakeKbnNull()
            Me(Me.tableM_ZaiOutputStyle.SankiBSKoseizuKessanShiwakeKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKbSankiPLGraphOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KbSankiPLGraphOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKbSankiPLGraphOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KbSankiPLGraphOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSankiPLKoseizuZenkiOutputNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.SankiPLKoseizuZenkiOutputColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSankiPLKoseizuZenkiOutputNull()
            Me(Me.tableM_ZaiOutputStyle.SankiPLKoseizuZenkiOutputColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSankiPLKoseizuTanniKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.SankiPLKoseizuTanniKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSankiPLKoseizuTanniKbnNull()
            Me(Me.tableM_ZaiOutputStyle.SankiPLKoseizuTanniKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSankiPLKoseizuKessanShiwakeKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.SankiPLKoseizuKessanShiwakeKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSankiPLKoseizuKessanShiwakeKbnNull()
            Me(Me.tableM_ZaiOutputStyle.SankiPLKoseizuKessanShiwakeKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKbZchartGraphOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KbZchartGraphOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKbZchartGraphOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KbZchartGraphOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZchartYosokuchiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.ZchartYosokuchiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZchartYosokuchiKbnNull()
            Me(Me.tableM_ZaiOutputStyle.ZchartYosokuchiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZchartTanniKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.ZchartTanniKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZchartTanniKbnNull()
            Me(Me.tableM_ZaiOutputStyle.ZchartTanniKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZchartKessanShiwakeKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.ZchartKessanShiwakeKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZchartKessanShiwakeKbnNull()
            Me(Me.tableM_ZaiOutputStyle.ZchartKessanShiwakeKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKbTsukibetsuGraphOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KbTsukibetsuGraphOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKbTsukibetsuGraphOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KbTsukibetsuGraphOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsukibetsuGraphColorTokiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.TsukibetsuGraphColorTokiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsukibetsuGraphColorTokiNull()
            Me(Me.tableM_ZaiOutputStyle.TsukibetsuGraphColorTokiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsukibetsuGraphColorZenkiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.TsukibetsuGraphColorZenkiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsukibetsuGraphColorZenkiNull()
            Me(Me.tableM_ZaiOutputStyle.TsukibetsuGraphColorZenkiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsukibetsuGraphColorZenzenkiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.TsukibetsuGraphColorZenzenkiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsukibetsuGraphColorZenzenkiNull()
            Me(Me.tableM_ZaiOutputStyle.TsukibetsuGraphColorZenzenkiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsukibetsuGraphPatternTokiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.TsukibetsuGraphPatternTokiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsukibetsuGraphPatternTokiNull()
            Me(Me.tableM_ZaiOutputStyle.TsukibetsuGraphPatternTokiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsukibetsuGraphPatternZenkiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.TsukibetsuGraphPatternZenkiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsukibetsuGraphPatternZenkiNull()
            Me(Me.tableM_ZaiOutputStyle.TsukibetsuGraphPatternZenkiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsukibetsuGraphPatternZenzenkiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.TsukibetsuGraphPatternZenzenkiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsukibetsuGraphPatternZenzenkiNull()
            Me(Me.tableM_ZaiOutputStyle.TsukibetsuGraphPatternZenzenkiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsukibetsuKeishikiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.TsukibetsuKeishikiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsukibetsuKeishikiKbnNull()
            Me(Me.tableM_ZaiOutputStyle.TsukibetsuKeishikiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsukibetsuShukeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.TsukibetsuShukeiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsukibetsuShukeiKbnNull()
            Me(Me.tableM_ZaiOutputStyle.TsukibetsuShukeiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsukibetsuTanniKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.TsukibetsuTanniKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsukibetsuTanniKbnNull()
            Me(Me.tableM_ZaiOutputStyle.TsukibetsuTanniKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsukibetsuKessanShiwakeKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.TsukibetsuKessanShiwakeKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsukibetsuKessanShiwakeKbnNull()
            Me(Me.tableM_ZaiOutputStyle.TsukibetsuKessanShiwakeKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsukibetsuUriagedakaOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.TsukibetsuUriagedakaOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsukibetsuUriagedakaOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.TsukibetsuUriagedakaOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsukibetsuUriageGenkaOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.TsukibetsuUriageGenkaOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsukibetsuUriageGenkaOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.TsukibetsuUriageGenkaOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsukibetsuUriageRiekiOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.TsukibetsuUriageRiekiOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsukibetsuUriageRiekiOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.TsukibetsuUriageRiekiOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsukibetsuHankanhiOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.TsukibetsuHankanhiOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsukibetsuHankanhiOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.TsukibetsuHankanhiOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsukibetsuEigyoRiekiOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.TsukibetsuEigyoRiekiOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsukibetsuEigyoRiekiOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.TsukibetsuEigyoRiekiOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsukibetsuKeieiRiekiOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.TsukibetsuKeieiRiekiOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsukibetsuKeieiRiekiOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.TsukibetsuKeieiRiekiOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsukibetsuShiiredakaOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.TsukibetsuShiiredakaOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsukibetsuShiiredakaOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.TsukibetsuShiiredakaOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsukibetsuSeizoGenkaOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.TsukibetsuSeizoGenkaOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsukibetsuSeizoGenkaOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.TsukibetsuSeizoGenkaOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsukibetsuJinkenhiOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.TsukibetsuJinkenhiOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsukibetsuJinkenhiOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.TsukibetsuJinkenhiOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTsukibetsuSettaiKosaihiOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.TsukibetsuSettaiKosaihiOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTsukibetsuSettaiKosaihiOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.TsukibetsuSettaiKosaihiOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKbGokiGraphOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.KbGokiGraphOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKbGokiGraphOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.KbGokiGraphOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokiZenkiOutputNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.GokiZenkiOutputColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokiZenkiOutputNull()
            Me(Me.tableM_ZaiOutputStyle.GokiZenkiOutputColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokiBarGraphColorJunUriagedakaNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.GokiBarGraphColorJunUriagedakaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokiBarGraphColorJunUriagedakaNull()
            Me(Me.tableM_ZaiOutputStyle.GokiBarGraphColorJunUriagedakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokiBarGraphColorUriageGenkaNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.GokiBarGraphColorUriageGenkaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokiBarGraphColorUriageGenkaNull()
            Me(Me.tableM_ZaiOutputStyle.GokiBarGraphColorUriageGenkaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokiBarGraphColorUriageRiekiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.GokiBarGraphColorUriageRiekiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokiBarGraphColorUriageRiekiNull()
            Me(Me.tableM_ZaiOutputStyle.GokiBarGraphColorUriageRiekiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokiBarGraphColorHankanhiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.GokiBarGraphColorHankanhiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokiBarGraphColorHankanhiNull()
            Me(Me.tableM_ZaiOutputStyle.GokiBarGraphColorHankanhiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokiBarGraphColorEigyoRiekiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.GokiBarGraphColorEigyoRiekiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokiBarGraphColorEigyoRiekiNull()
            Me(Me.tableM_ZaiOutputStyle.GokiBarGraphColorEigyoRiekiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokiBarGraphPatternJunUriagedakaNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.GokiBarGraphPatternJunUriagedakaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokiBarGraphPatternJunUriagedakaNull()
            Me(Me.tableM_ZaiOutputStyle.GokiBarGraphPatternJunUriagedakaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokiBarGraphPatternUriageGenkaNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.GokiBarGraphPatternUriageGenkaColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokiBarGraphPatternUriageGenkaNull()
            Me(Me.tableM_ZaiOutputStyle.GokiBarGraphPatternUriageGenkaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokiBarGraphPatternUriageRiekiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.GokiBarGraphPatternUriageRiekiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokiBarGraphPatternUriageRiekiNull()
            Me(Me.tableM_ZaiOutputStyle.GokiBarGraphPatternUriageRiekiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokiBarGraphPatternHankanhiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.GokiBarGraphPatternHankanhiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokiBarGraphPatternHankanhiNull()
            Me(Me.tableM_ZaiOutputStyle.GokiBarGraphPatternHankanhiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokiBarGraphPatternEigyoRiekiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.GokiBarGraphPatternEigyoRiekiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokiBarGraphPatternEigyoRiekiNull()
            Me(Me.tableM_ZaiOutputStyle.GokiBarGraphPatternEigyoRiekiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokiLineGraphColorUriageRiekiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.GokiLineGraphColorUriageRiekiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokiLineGraphColorUriageRiekiNull()
            Me(Me.tableM_ZaiOutputStyle.GokiLineGraphColorUriageRiekiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokiLineGraphColorEigyoRiekiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.GokiLineGraphColorEigyoRiekiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokiLineGraphColorEigyoRiekiNull()
            Me(Me.tableM_ZaiOutputStyle.GokiLineGraphColorEigyoRiekiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokiLineGraphColorKeieiRiekiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.GokiLineGraphColorKeieiRiekiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokiLineGraphColorKeieiRiekiNull()
            Me(Me.tableM_ZaiOutputStyle.GokiLineGraphColorKeieiRiekiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokiLineGraphPatternUriageRiekiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.GokiLineGraphPatternUriageRiekiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokiLineGraphPatternUriageRiekiNull()
            Me(Me.tableM_ZaiOutputStyle.GokiLineGraphPatternUriageRiekiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokiLineGraphPatternEigyoRiekiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.GokiLineGraphPatternEigyoRiekiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokiLineGraphPatternEigyoRiekiNull()
            Me(Me.tableM_ZaiOutputStyle.GokiLineGraphPatternEigyoRiekiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokiLineGraphPatternKeieiRiekiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.GokiLineGraphPatternKeieiRiekiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokiLineGraphPatternKeieiRiekiNull()
            Me(Me.tableM_ZaiOutputStyle.GokiLineGraphPatternKeieiRiekiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokiTanniKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.GokiTanniKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokiTanniKbnNull()
            Me(Me.tableM_ZaiOutputStyle.GokiTanniKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGokiKessanShiwakeKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.GokiKessanShiwakeKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGokiKessanShiwakeKbnNull()
            Me(Me.tableM_ZaiOutputStyle.GokiKessanShiwakeKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNikiHikakuTaishakuKessanShiwakeKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.NikiHikakuTaishakuKessanShiwakeKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNikiHikakuTaishakuKessanShiwakeKbnNull()
            Me(Me.tableM_ZaiOutputStyle.NikiHikakuTaishakuKessanShiwakeKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNikiHikakuTaishakuTanniKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.NikiHikakuTaishakuTanniKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNikiHikakuTaishakuTanniKbnNull()
            Me(Me.tableM_ZaiOutputStyle.NikiHikakuTaishakuTanniKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNikiHikakuTaishakuZenkiOutputNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.NikiHikakuTaishakuZenkiOutputColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNikiHikakuTaishakuZenkiOutputNull()
            Me(Me.tableM_ZaiOutputStyle.NikiHikakuTaishakuZenkiOutputColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNikiHikakuSonnekiKessanShiwakeKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.NikiHikakuSonnekiKessanShiwakeKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNikiHikakuSonnekiKessanShiwakeKbnNull()
            Me(Me.tableM_ZaiOutputStyle.NikiHikakuSonnekiKessanShiwakeKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNikiHikakuSonnekiTanniKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.NikiHikakuSonnekiTanniKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNikiHikakuSonnekiTanniKbnNull()
            Me(Me.tableM_ZaiOutputStyle.NikiHikakuSonnekiTanniKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNikiHikakuSonnekiZenkiOutputNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.NikiHikakuSonnekiZenkiOutputColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNikiHikakuSonnekiZenkiOutputNull()
            Me(Me.tableM_ZaiOutputStyle.NikiHikakuSonnekiZenkiOutputColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNikiHikakuSonnekiSeizoGenkaKoseihiBunboNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.NikiHikakuSonnekiSeizoGenkaKoseihiBunboColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNikiHikakuSonnekiSeizoGenkaKoseihiBunboNull()
            Me(Me.tableM_ZaiOutputStyle.NikiHikakuSonnekiSeizoGenkaKoseihiBunboColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDaichoTorihikiNashiProjectOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.DaichoTorihikiNashiProjectOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDaichoTorihikiNashiProjectOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.DaichoTorihikiNashiProjectOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDaichoDenpyoNumberOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.DaichoDenpyoNumberOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDaichoDenpyoNumberOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.DaichoDenpyoNumberOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDaichoKamokuCodeOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.DaichoKamokuCodeOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDaichoKamokuCodeOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.DaichoKamokuCodeOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDaichoShohizeiInfoOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.DaichoShohizeiInfoOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDaichoShohizeiInfoOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.DaichoShohizeiInfoOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDaichoKazeiKbnOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.DaichoKazeiKbnOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDaichoKazeiKbnOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.DaichoKazeiKbnOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDaichoKazeiKbnRyakuShikiOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.DaichoKazeiKbnRyakuShikiOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDaichoKazeiKbnRyakuShikiOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.DaichoKazeiKbnRyakuShikiOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDaichoJimushoNameOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.DaichoJimushoNameOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDaichoJimushoNameOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.DaichoJimushoNameOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonNikiHikakuSonnekiZenkiOutputNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.BumonNikiHikakuSonnekiZenkiOutputColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonNikiHikakuSonnekiZenkiOutputNull()
            Me(Me.tableM_ZaiOutputStyle.BumonNikiHikakuSonnekiZenkiOutputColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunboNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.BumonNikiHikakuSonnekiSeizoGenkaKoseihiBunboColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunboNull()
            Me(Me.tableM_ZaiOutputStyle.BumonNikiHikakuSonnekiSeizoGenkaKoseihiBunboColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonSankiHikakuSonnekiZenkiOutputNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.BumonSankiHikakuSonnekiZenkiOutputColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonSankiHikakuSonnekiZenkiOutputNull()
            Me(Me.tableM_ZaiOutputStyle.BumonSankiHikakuSonnekiZenkiOutputColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunboNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.BumonSankiHikakuSonnekiSeizoGenkaKoseihiBunboColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunboNull()
            Me(Me.tableM_ZaiOutputStyle.BumonSankiHikakuSonnekiSeizoGenkaKoseihiBunboColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMotoKingakuFontSizeKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.MotoKingakuFontSizeKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMotoKingakuFontSizeKbnNull()
            Me(Me.tableM_ZaiOutputStyle.MotoKingakuFontSizeKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFurikaeKingakuFontSizeKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.FurikaeKingakuFontSizeKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFurikaeKingakuFontSizeKbnNull()
            Me(Me.tableM_ZaiOutputStyle.FurikaeKingakuFontSizeKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikakuKessanKoseihiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.HikakuKessanKoseihiKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikakuKessanKoseihiKbnNull()
            Me(Me.tableM_ZaiOutputStyle.HikakuKessanKoseihiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHikakuKessanSeizoGenkaKoseihiBunboNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.HikakuKessanSeizoGenkaKoseihiBunboColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHikakuKessanSeizoGenkaKoseihiBunboNull()
            Me(Me.tableM_ZaiOutputStyle.HikakuKessanSeizoGenkaKoseihiBunboColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableM_ZaiOutputStyle.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableM_ZaiOutputStyle.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableM_ZaiOutputStyle.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNikkiZeigakuGedanOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.NikkiZeigakuGedanOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNikkiZeigakuGedanOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.NikkiZeigakuGedanOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMotoZeigakuGedanOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.MotoZeigakuGedanOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMotoZeigakuGedanOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.MotoZeigakuGedanOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCheckListZeigakuGedanOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.CheckListZeigakuGedanOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCheckListZeigakuGedanOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.CheckListZeigakuGedanOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHozonchoZeigakuGedanOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.HozonchoZeigakuGedanOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHozonchoZeigakuGedanOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.HozonchoZeigakuGedanOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShKamokuUchiwakeZeigakuGedanOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.ShKamokuUchiwakeZeigakuGedanOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShKamokuUchiwakeZeigakuGedanOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.ShKamokuUchiwakeZeigakuGedanOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFurikaeZeigakuGedanOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.FurikaeZeigakuGedanOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFurikaeZeigakuGedanOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.FurikaeZeigakuGedanOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShohizeiErrZeigakuGedanOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.ShohizeiErrZeigakuGedanOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShohizeiErrZeigakuGedanOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.ShohizeiErrZeigakuGedanOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShiwakeErrZeigakuGedanOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.ShiwakeErrZeigakuGedanOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShiwakeErrZeigakuGedanOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.ShiwakeErrZeigakuGedanOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShiwakeJiShoZeigakuGedanOutputKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiOutputStyle.ShiwakeJiShoZeigakuGedanOutputKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShiwakeJiShoZeigakuGedanOutputKbnNull()
            Me(Me.tableM_ZaiOutputStyle.ShiwakeJiShoZeigakuGedanOutputKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class M_ZaiOutputStyleRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As M_ZaiOutputStyleRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As M_ZaiOutputStyleRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As M_ZaiOutputStyleRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
