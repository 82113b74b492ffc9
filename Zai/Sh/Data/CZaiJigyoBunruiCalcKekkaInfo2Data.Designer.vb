Option Strict Off
Option Explicit On

Partial Public Class CZaiJigyoBunruiCalcKekkaInfo2Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiJigyoBunruiCalcKekkaInfo2DataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiJigyoBunruiCalcKekkaInfo2Row)
        
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnZeiritsuKbn As Global.System.Data.DataColumn
        
        Private columnKazeiUriage1 As Global.System.Data.DataColumn
        
        Private columnKazeiUriage2 As Global.System.Data.DataColumn
        
        Private columnKazeiUriage3 As Global.System.Data.DataColumn
        
        Private columnKazeiUriage4 As Global.System.Data.DataColumn
        
        Private columnKazeiUriage5 As Global.System.Data.DataColumn
        
        Private columnKazeiUriage6 As Global.System.Data.DataColumn
        
        Private columnGokeiKazeiUriage As Global.System.Data.DataColumn
        
        Private columnSonotaKazeiUriage As Global.System.Data.DataColumn
        
        Private columnShohizei1 As Global.System.Data.DataColumn
        
        Private columnShohizei2 As Global.System.Data.DataColumn
        
        Private columnShohizei3 As Global.System.Data.DataColumn
        
        Private columnShohizei4 As Global.System.Data.DataColumn
        
        Private columnShohizei5 As Global.System.Data.DataColumn
        
        Private columnShohizei6 As Global.System.Data.DataColumn
        
        Private columnGokeiShouhizei As Global.System.Data.DataColumn
        
        Private columnSonotaShohizei As Global.System.Data.DataColumn
        
        Private columnUriageRate1 As Global.System.Data.DataColumn
        
        Private columnUriageRate2 As Global.System.Data.DataColumn
        
        Private columnUriageRate3 As Global.System.Data.DataColumn
        
        Private columnUriageRate4 As Global.System.Data.DataColumn
        
        Private columnUriageRate5 As Global.System.Data.DataColumn
        
        Private columnUriageRate6 As Global.System.Data.DataColumn
        
        Private columnGokeiUriageRate As Global.System.Data.DataColumn
        
        Private columnKazeiHyojunShohizei As Global.System.Data.DataColumn
        
        Private columnKasidaoreKaishuShohizei As Global.System.Data.DataColumn
        
        Private columnUriageTaikaHenkan As Global.System.Data.DataColumn
        
        Private columnKojoTaishouShiireZeigakuShohizei As Global.System.Data.DataColumn
        
        Private columnGensokuKeisanZeigaku As Global.System.Data.DataColumn
        
        Private columnTekiyoMinashiShiireRate As Global.System.Data.DataColumn
        
        Private columnSanshutsu21 As Global.System.Data.DataColumn
        
        Private columnSanshutsu22 As Global.System.Data.DataColumn
        
        Private columnSanshutsu23 As Global.System.Data.DataColumn
        
        Private columnSanshutsu24 As Global.System.Data.DataColumn
        
        Private columnSanshutsu25 As Global.System.Data.DataColumn
        
        Private columnSanshutsu26 As Global.System.Data.DataColumn
        
        Private columnSanshutsu27 As Global.System.Data.DataColumn
        
        Private columnSanshutsu28 As Global.System.Data.DataColumn
        
        Private columnSanshutsu29 As Global.System.Data.DataColumn
        
        Private columnSanshutsu30 As Global.System.Data.DataColumn
        
        Private columnSanshutsu31 As Global.System.Data.DataColumn
        
        Private columnSanshutsu32 As Global.System.Data.DataColumn
        
        Private columnSanshutsu33 As Global.System.Data.DataColumn
        
        Private columnSanshutsu34 As Global.System.Data.DataColumn
        
        Private columnSanshutsu35 As Global.System.Data.DataColumn
        
        Private columnSanshutsu36 As Global.System.Data.DataColumn
        
        Private columnJigyo1 As Global.System.Data.DataColumn
        
        Private columnJigyo2 As Global.System.Data.DataColumn
        
        Private columnKojoShohizei As Global.System.Data.DataColumn
        
        Private columnTekiyoKojoTaishoShiireZeigakuKbn As Global.System.Data.DataColumn
        
        Private columnTekiyoKojoTaishoShiireZeigaku As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sanshutsu27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanshutsu27
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sanshutsu28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanshutsu28
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sanshutsu29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanshutsu29
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sanshutsu30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanshutsu30
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sanshutsu31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanshutsu31
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sanshutsu32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanshutsu32
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sanshutsu33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanshutsu33
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sanshutsu34Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanshutsu34
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sanshutsu35Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanshutsu35
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sanshutsu36Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSanshutsu36
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Jigyo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Jigyo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KojoShohizeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojoShohizei
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TekiyoKojoTaishoShiireZeigakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyoKojoTaishoShiireZeigakuKbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TekiyoKojoTaishoShiireZeigakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekiyoKojoTaishoShiireZeigaku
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiJigyoBunruiCalcKekkaInfo2Row
            Get
                Return CType(Me.Rows(index),C_ZaiJigyoBunruiCalcKekkaInfo2Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiJigyoBunruiCalcKekkaInfo2RowChanging As C_ZaiJigyoBunruiCalcKekkaInfo2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiJigyoBunruiCalcKekkaInfo2RowChanged As C_ZaiJigyoBunruiCalcKekkaInfo2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiJigyoBunruiCalcKekkaInfo2RowDeleting As C_ZaiJigyoBunruiCalcKekkaInfo2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiJigyoBunruiCalcKekkaInfo2RowDeleted As C_ZaiJigyoBunruiCalcKekkaInfo2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiJigyoBunruiCalcKekkaInfo2Row(ByVal row As C_ZaiJigyoBunruiCalcKekkaInfo2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiJigyoBunruiCalcKekkaInfo2Row( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal ZeiritsuKbn As String,  _
                    ByVal KazeiUriage1 As Decimal,  _
                    ByVal KazeiUriage2 As Decimal,  _
                    ByVal KazeiUriage3 As Decimal,  _
                    ByVal KazeiUriage4 As Decimal,  _
                    ByVal KazeiUriage5 As Decimal,  _
                    ByVal KazeiUriage6 As Decimal,  _
                    ByVal GokeiKazeiUriage As Decimal,  _
                    ByVal SonotaKazeiUriage As Decimal,  _
                    ByVal Shohizei1 As Decimal,  _
                    ByVal Shohizei2 As Decimal,  _
                    ByVal Shohizei3 As Decimal,  _
                    ByVal Shohizei4 As Decimal,  _
                    ByVal Shohizei5 As Decimal,  _
                    ByVal Shohizei6 As Decimal,  _
                    ByVal GokeiShouhizei As Decimal,  _
                    ByVal SonotaShohizei As Decimal,  _
                    ByVal UriageRate1 As Decimal,  _
                    ByVal UriageRate2 As Decimal,  _
                    ByVal UriageRate3 As Decimal,  _
                    ByVal UriageRate4 As Decimal,  _
                    ByVal UriageRate5 As Decimal,  _
                    ByVal UriageRate6 As Decimal,  _
                    ByVal GokeiUriageRate As Decimal,  _
                    ByVal KazeiHyojunShohizei As Decimal,  _
                    ByVal KasidaoreKaishuShohizei As Decimal,  _
                    ByVal UriageTaikaHenkan As Decimal,  _
                    ByVal KojoTaishouShiireZeigakuShohizei As Decimal,  _
                    ByVal GensokuKeisanZeigaku As Decimal,  _
                    ByVal TekiyoMinashiShiireRate As String,  _
                    ByVal Sanshutsu21 As Decimal,  _
                    ByVal Sanshutsu22 As Decimal,  _
                    ByVal Sanshutsu23 As Decimal,  _
                    ByVal Sanshutsu24 As Decimal,  _
                    ByVal Sanshutsu25 As Decimal,  _
                    ByVal Sanshutsu26 As Decimal,  _
                    ByVal Sanshutsu27 As Decimal,  _
                    ByVal Sanshutsu28 As Decimal,  _
                    ByVal Sanshutsu29 As Decimal,  _
                    ByVal Sanshutsu30 As Decimal,  _
                    ByVal Sanshutsu31 As Decimal,  _
                    ByVal Sanshutsu32 As Decimal,  _
                    ByVal Sanshutsu33 As Decimal,  _
                    ByVal Sanshutsu34 As Decimal,  _
                    ByVal Sanshutsu35 As Decimal,  _
                    ByVal Sanshutsu36 As Decimal,  _
                    ByVal Jigyo1 As String,  _
                    ByVal Jigyo2 As String,  _
                    ByVal KojoShohizei As Decimal,  _
                    ByVal TekiyoKojoTaishoShiireZeigakuKbn As String,  _
                    ByVal TekiyoKojoTaishoShiireZeigaku As Decimal) As C_ZaiJigyoBunruiCalcKekkaInfo2Row
            Dim rowC_ZaiJigyoBunruiCalcKekkaInfo2Row As C_ZaiJigyoBunruiCalcKekkaInfo2Row = CType(Me.NewRow,C_ZaiJigyoBunruiCalcKekkaInfo2Row)
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, ZeiritsuKbn, KazeiUriage1, KazeiUriage2, KazeiUriage3, KazeiUriage4, KazeiUriage5, KazeiUriage6, GokeiKazeiUriage, SonotaKazeiUriage, Shohizei1, Shohizei2, Shohizei3, Shohizei4, Shohizei5, Shohizei6, GokeiShouhizei, SonotaShohizei, UriageRate1, UriageRate2, UriageRate3, UriageRate4, UriageRate5, UriageRate6, GokeiUriageRate, KazeiHyojunShohizei, KasidaoreKaishuShohizei, UriageTaikaHenkan, KojoTaishouShiireZeigakuShohizei, GensokuKeisanZeigaku, TekiyoMinashiShiireRate, Sanshutsu21, Sanshutsu22, Sanshutsu23, Sanshutsu24, Sanshutsu25, Sanshutsu26, Sanshutsu27, Sanshutsu28, Sanshutsu29, Sanshutsu30, Sanshutsu31, Sanshutsu32, Sanshutsu33, Sanshutsu34, Sanshutsu35, Sanshutsu36, Jigyo1, Jigyo2, KojoShohizei, TekiyoKojoTaishoShiireZeigakuKbn, TekiyoKojoTaishoShiireZeigaku}
            rowC_ZaiJigyoBunruiCalcKekkaInfo2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiJigyoBunruiCalcKekkaInfo2Row)
            Return rowC_ZaiJigyoBunruiCalcKekkaInfo2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuIDZeiritsuKbn(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ZeiritsuKbn As String) As C_ZaiJigyoBunruiCalcKekkaInfo2Row
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID, ZeiritsuKbn}),C_ZaiJigyoBunruiCalcKekkaInfo2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiJigyoBunruiCalcKekkaInfo2DataTable = CType(MyBase.Clone,C_ZaiJigyoBunruiCalcKekkaInfo2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiJigyoBunruiCalcKekkaInfo2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnZeiritsuKbn = MyBase.Columns("ZeiritsuKbn")
            Me.columnKazeiUriage1 = MyBase.Columns("KazeiUriage1")
            Me.columnKazeiUriage2 = MyBase.Columns("KazeiUriage2")
            Me.columnKazeiUriage3 = MyBase.Columns("KazeiUriage3")
            Me.columnKazeiUriage4 = MyBase.Columns("KazeiUriage4")
            Me.columnKazeiUriage5 = MyBase.Columns("KazeiUriage5")
            Me.columnKazeiUriage6 = MyBase.Columns("KazeiUriage6")
            Me.columnGokeiKazeiUriage = MyBase.Columns("GokeiKazeiUriage")
            Me.columnSonotaKazeiUriage = MyBase.Columns("SonotaKazeiUriage")
            Me.columnShohizei1 = MyBase.Columns("Shohizei1")
            Me.columnShohizei2 = MyBase.Columns("Shohizei2")
            Me.columnShohizei3 = MyBase.Columns("Shohizei3")
            Me.columnShohizei4 = MyBase.Columns("Shohizei4")
            Me.columnShohizei5 = MyBase.Columns("Shohizei5")
            Me.columnShohizei6 = MyBase.Columns("Shohizei6")
            Me.columnGokeiShouhizei = MyBase.Columns("GokeiShouhizei")
            Me.columnSonotaShohizei = MyBase.Columns("SonotaShohizei")
            Me.columnUriageRate1 = MyBase.Columns("UriageRate1")
            Me.columnUriageRate2 = MyBase.Columns("UriageRate2")
            Me.columnUriageRate3 = MyBase.Columns("UriageRate3")
            Me.columnUriageRate4 = MyBase.Columns("UriageRate4")
            Me.columnUriageRate5 = MyBase.Columns("UriageRate5")
            Me.columnUriageRate6 = MyBase.Columns("UriageRate6")
            Me.columnGokeiUriageRate = MyBase.Columns("GokeiUriageRate")
            Me.columnKazeiHyojunShohizei = MyBase.Columns("KazeiHyojunShohizei")
            Me.columnKasidaoreKaishuShohizei = MyBase.Columns("KasidaoreKaishuShohizei")
            Me.columnUriageTaikaHenkan = MyBase.Columns("UriageTaikaHenkan")
            Me.columnKojoTaishouShiireZeigakuShohizei = MyBase.Columns("KojoTaishouShiireZeigakuShohizei")
            Me.columnGensokuKeisanZeigaku = MyBase.Columns("GensokuKeisanZeigaku")
            Me.columnTekiyoMinashiShiireRate = MyBase.Columns("TekiyoMinashiShiireRate")
            Me.columnSanshutsu21 = MyBase.Columns("Sanshutsu21")
            Me.columnSanshutsu22 = MyBase.Columns("Sanshutsu22")
            Me.columnSanshutsu23 = MyBase.Columns("Sanshutsu23")
            Me.columnSanshutsu24 = MyBase.Columns("Sanshutsu24")
            Me.columnSanshutsu25 = MyBase.Columns("Sanshutsu25")
            Me.columnSanshutsu26 = MyBase.Columns("Sanshutsu26")
            Me.columnSanshutsu27 = MyBase.Columns("Sanshutsu27")
            Me.columnSanshutsu28 = MyBase.Columns("Sanshutsu28")
            Me.columnSanshutsu29 = MyBase.Columns("Sanshutsu29")
            Me.columnSanshutsu30 = MyBase.Columns("Sanshutsu30")
            Me.columnSanshutsu31 = MyBase.Columns("Sanshutsu31")
            Me.columnSanshutsu32 = MyBase.Columns("Sanshutsu32")
            Me.columnSanshutsu33 = MyBase.Columns("Sanshutsu33")
            Me.columnSanshutsu34 = MyBase.Columns("Sanshutsu34")
            Me.columnSanshutsu35 = MyBase.Columns("Sanshutsu35")
            Me.columnSanshutsu36 = MyBase.Columns("Sanshutsu36")
            Me.columnJigyo1 = MyBase.Columns("Jigyo1")
            Me.columnJigyo2 = MyBase.Columns("Jigyo2")
            Me.columnKojoShohizei = MyBase.Columns("KojoShohizei")
            Me.columnTekiyoKojoTaishoShiireZeigakuKbn = MyBase.Columns("TekiyoKojoTaishoShiireZeigakuKbn")
            Me.columnTekiyoKojoTaishoShiireZeigaku = MyBase.Columns("TekiyoKojoTaishoShiireZeigaku")
        End Sub
        
    End Class
    
End Class
