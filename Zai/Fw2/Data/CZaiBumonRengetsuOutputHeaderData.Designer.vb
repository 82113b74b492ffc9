Option Strict Off
Option Explicit On

Partial Public Class CZaiBumonRengetsuOutputHeaderData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiBumonRengetsuOutputHeaderDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiBumonRengetsuOutputHeaderRow)
        
        Private columnTsukisu As Global.System.Data.DataColumn
        
        Private columnBumonCode As Global.System.Data.DataColumn
        
        Private columnTitleKbn As Global.System.Data.DataColumn
        
        Private columnShoTitle As Global.System.Data.DataColumn
        
        Private columnBumonName As Global.System.Data.DataColumn
        
        Private columnFromJigyoNendoGGG As Global.System.Data.DataColumn
        
        Private columnFromJigyoNendoYY As Global.System.Data.DataColumn
        
        Private columnFromJigyoNendoMM As Global.System.Data.DataColumn
        
        Private columnFromJigyoNendoDD As Global.System.Data.DataColumn
        
        Private columnTeishutsuGengo As Global.System.Data.DataColumn
        
        Private columnTeishutsuNen As Global.System.Data.DataColumn
        
        Private columnTeishutsuTsuki As Global.System.Data.DataColumn
        
        Private columnJisseki As Global.System.Data.DataColumn
        
        Private columnHaifuGakuKbn As Global.System.Data.DataColumn
        
        Private columnToJigyoNendoGGG As Global.System.Data.DataColumn
        
        Private columnToJigyoNendoYY As Global.System.Data.DataColumn
        
        Private columnToJigyoNendoMM As Global.System.Data.DataColumn
        
        Private columnToJigyoNendoDD As Global.System.Data.DataColumn
        
        Private columnEra1 As Global.System.Data.DataColumn
        
        Private columnNen1 As Global.System.Data.DataColumn
        
        Private columnTsuki1 As Global.System.Data.DataColumn
        
        Private columnEra2 As Global.System.Data.DataColumn
        
        Private columnNen2 As Global.System.Data.DataColumn
        
        Private columnTsuki2 As Global.System.Data.DataColumn
        
        Private columnEra3 As Global.System.Data.DataColumn
        
        Private columnNen3 As Global.System.Data.DataColumn
        
        Private columnTsuki3 As Global.System.Data.DataColumn
        
        Private columnEra4 As Global.System.Data.DataColumn
        
        Private columnNen4 As Global.System.Data.DataColumn
        
        Private columnTsuki4 As Global.System.Data.DataColumn
        
        Private columnEra5 As Global.System.Data.DataColumn
        
        Private columnNen5 As Global.System.Data.DataColumn
        
        Private columnTsuki5 As Global.System.Data.DataColumn
        
        Private columnEra6 As Global.System.Data.DataColumn
        
        Private columnNen6 As Global.System.Data.DataColumn
        
        Private columnTsuki6 As Global.System.Data.DataColumn
        
        Private columnEra7 As Global.System.Data.DataColumn
        
        Private columnNen7 As Global.System.Data.DataColumn
        
        Private columnTsuki7 As Global.System.Data.DataColumn
        
        Private columnEra8 As Global.System.Data.DataColumn
        
        Private columnNen8 As Global.System.Data.DataColumn
        
        Private columnTsuki8 As Global.System.Data.DataColumn
        
        Private columnEra9 As Global.System.Data.DataColumn
        
        Private columnNen9 As Global.System.Data.DataColumn
        
        Private columnTsuki9 As Global.System.Data.DataColumn
        
        Private columnEra10 As Global.System.Data.DataColumn
        
        Private columnNen10 As Global.System.Data.DataColumn
        
        Private columnTsuki10 As Global.System.Data.DataColumn
        
        Private columnEra11 As Global.System.Data.DataColumn
        
        Private columnNen11 As Global.System.Data.DataColumn
        
        Private columnTsuki11 As Global.System.Data.DataColumn
        
        Private columnEra12 As Global.System.Data.DataColumn
        
        Private columnNen12 As Global.System.Data.DataColumn
        
        Private columnTsuki12 As Global.System.Data.DataColumn
        
        Private columnNinzuTsuki1 As Global.System.Data.DataColumn
        
        Private columnNinzuTsuki2 As Global.System.Data.DataColumn
        
        Private columnNinzuTsuki3 As Global.System.Data.DataColumn
        
        Private columnNinzuTsuki4 As Global.System.Data.DataColumn
        
        Private columnNinzuTsuki5 As Global.System.Data.DataColumn
        
        Private columnNinzuTsuki6 As Global.System.Data.DataColumn
        
        Private columnNinzuTsuki7 As Global.System.Data.DataColumn
        
        Private columnNinzuTsuki8 As Global.System.Data.DataColumn
        
        Private columnNinzuTsuki9 As Global.System.Data.DataColumn
        
        Private columnNinzuTsuki10 As Global.System.Data.DataColumn
        
        Private columnNinzuTsuki11 As Global.System.Data.DataColumn
        
        Private columnNinzuTsuki12 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNen8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEra9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNen9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEra10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNen10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEra11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNen11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Era12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEra12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Nen12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNen12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tsuki12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTsuki12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NinzuTsuki1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNinzuTsuki1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NinzuTsuki2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNinzuTsuki2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NinzuTsuki3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNinzuTsuki3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NinzuTsuki4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNinzuTsuki4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NinzuTsuki5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNinzuTsuki5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NinzuTsuki6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNinzuTsuki6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NinzuTsuki7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNinzuTsuki7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NinzuTsuki8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNinzuTsuki8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NinzuTsuki9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNinzuTsuki9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NinzuTsuki10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNinzuTsuki10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NinzuTsuki11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNinzuTsuki11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NinzuTsuki12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNinzuTsuki12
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As C_ZaiBumonRengetsuOutputHeaderRow
            Get
                Return CType(Me.Rows(index),C_ZaiBumonRengetsuOutputHeaderRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiBumonRengetsuOutputHeaderRowChanging As C_ZaiBumonRengetsuOutputHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiBumonRengetsuOutputHeaderRowChanged As C_ZaiBumonRengetsuOutputHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiBumonRengetsuOutputHeaderRowDeleting As C_ZaiBumonRengetsuOutputHeaderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event C_ZaiBumonRengetsuOutputHeaderRowDeleted As C_ZaiBumonRengetsuOutputHeaderRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddC_ZaiBumonRengetsuOutputHeaderRow(ByVal row As C_ZaiBumonRengetsuOutputHeaderRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiBumonRengetsuOutputHeaderRow(ByVal Tsukisu As Integer, ByVal BumonCode As String, ByVal TitleKbn As Integer, ByVal ShoTitle As String, ByVal BumonName As String, ByVal FromJigyoNendoGGG As String, ByVal FromJigyoNendoYY As Integer, ByVal FromJigyoNendoMM As Integer, ByVal FromJigyoNendoDD As Integer, ByVal TeishutsuGengo As String, ByVal TeishutsuNen As Integer, ByVal TeishutsuTsuki As Integer, ByVal Jisseki As String, ByVal HaifuGakuKbn As String, ByVal ToJigyoNendoGGG As String, ByVal ToJigyoNendoYY As Integer, ByVal ToJigyoNendoMM As Integer, ByVal ToJigyoNendoDD As Integer, ByVal Era1 As String, ByVal Nen1 As Integer, ByVal Tsuki1 As Integer, ByVal Era2 As String, ByVal Nen2 As Integer, ByVal Tsuki2 As Integer, ByVal Era3 As String, ByVal Nen3 As Integer, ByVal Tsuki3 As Integer, ByVal Era4 As String, ByVal Nen4 As Integer, ByVal Tsuki4 As Integer, ByVal Era5 As String, ByVal Nen5 As Integer, ByVal Tsuki5 As Integer, ByVal Era6 As String, ByVal Nen6 As Integer, ByVal Tsuki6 As Integer, ByVal Era7 As String, ByVal Nen7 As Integer, ByVal Tsuki7 As Integer, ByVal Era8 As String, ByVal Nen8 As Integer, ByVal Tsuki8 As Integer, ByVal Era9 As String, ByVal Nen9 As Integer, ByVal Tsuki9 As Integer, ByVal Era10 As String, ByVal Nen10 As Integer, ByVal Tsuki10 As Integer, ByVal Era11 As String, ByVal Nen11 As Integer, ByVal Tsuki11 As Integer, ByVal Era12 As String, ByVal Nen12 As Integer, ByVal Tsuki12 As Integer, ByVal NinzuTsuki1 As Decimal, ByVal NinzuTsuki2 As Decimal, ByVal NinzuTsuki3 As Decimal, ByVal NinzuTsuki4 As Decimal, ByVal NinzuTsuki5 As Decimal, ByVal NinzuTsuki6 As Decimal, ByVal NinzuTsuki7 As Decimal, ByVal NinzuTsuki8 As Decimal, ByVal NinzuTsuki9 As Decimal, ByVal NinzuTsuki10 As Decimal, ByVal NinzuTsuki11 As Decimal, ByVal NinzuTsuki12 As Decimal) As C_ZaiBumonRengetsuOutputHeaderRow
            Dim rowC_ZaiBumonRengetsuOutputHeaderRow As C_ZaiBumonRengetsuOutputHeaderRow = CType(Me.NewRow,C_ZaiBumonRengetsuOutputHeaderRow)
            Dim columnValuesArray() As Object = New Object() {Tsukisu, BumonCode, TitleKbn, ShoTitle, BumonName, FromJigyoNendoGGG, FromJigyoNendoYY, FromJigyoNendoMM, FromJigyoNendoDD, TeishutsuGengo, TeishutsuNen, TeishutsuTsuki, Jisseki, HaifuGakuKbn, ToJigyoNendoGGG, ToJigyoNendoYY, ToJigyoNendoMM, ToJigyoNendoDD, Era1, Nen1, Tsuki1, Era2, Nen2, Tsuki2, Era3, Nen3, Tsuki3, Era4, Nen4, Tsuki4, Era5, Nen5, Tsuki5, Era6, Nen6, Tsuki6, Era7, Nen7, Tsuki7, Era8, Nen8, Tsuki8, Era9, Nen9, Tsuki9, Era10, Nen10, Tsuki10, Era11, Nen11, Tsuki11, Era12, Nen12, Tsuki12, NinzuTsuki1, NinzuTsuki2, NinzuTsuki3, NinzuTsuki4, NinzuTsuki5, NinzuTsuki6, NinzuTsuki7, NinzuTsuki8, NinzuTsuki9, NinzuTsuki10, NinzuTsuki11, NinzuTsuki12}
            rowC_ZaiBumonRengetsuOutputHeaderRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiBumonRengetsuOutputHeaderRow)
            Return rowC_ZaiBumonRengetsuOutputHeaderRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByTsukisuBumonCodeTitleKbn(ByVal Tsukisu As Integer, ByVal BumonCode As String, ByVal TitleKbn As Integer) As C_ZaiBumonRengetsuOutputHeaderRow
            Return CType(Me.Rows.Find(New Object() {Tsukisu, BumonCode, TitleKbn}),C_ZaiBumonRengetsuOutputHeaderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiBumonRengetsuOutputHeaderDataTable = CType(MyBase.Clone,C_ZaiBumonRengetsuOutputHeaderDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiBumonRengetsuOutputHeaderDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTsukisu = MyBase.Columns("Tsukisu")
            Me.columnBumonCode = MyBase.Columns("BumonCode")
            Me.columnTitleKbn = MyBase.Columns("TitleKbn")
            Me.columnShoTitle = MyBase.Columns("ShoTitle")
            Me.columnBumonName = MyBase.Columns("BumonName")
            Me.columnFromJigyoNendoGGG = MyBase.Columns("FromJigyoNendoGGG")
            Me.columnFromJigyoNendoYY = MyBase.Columns("FromJigyoNendoYY")
            Me.columnFromJigyoNendoMM = MyBase.Columns("FromJigyoNendoMM")
            Me.columnFromJigyoNendoDD = MyBase.Columns("FromJigyoNendoDD")
            Me.columnTeishutsuGengo = MyBase.Columns("TeishutsuGengo")
            Me.columnTeishutsuNen = MyBase.Columns("TeishutsuNen")
            Me.columnTeishutsuTsuki = MyBase.Columns("TeishutsuTsuki")
            Me.columnJisseki = MyBase.Columns("Jisseki")
            Me.columnHaifuGakuKbn = MyBase.Columns("HaifuGakuKbn")
            Me.columnToJigyoNendoGGG = MyBase.Columns("ToJigyoNendoGGG")
            Me.columnToJigyoNendoYY = MyBase.Columns("ToJigyoNendoYY")
            Me.columnToJigyoNendoMM = MyBase.Columns("ToJigyoNendoMM")
            Me.columnToJigyoNendoDD = MyBase.Columns("ToJigyoNendoDD")
            Me.columnEra1 = MyBase.Columns("Era1")
            Me.columnNen1 = MyBase.Columns("Nen1")
            Me.columnTsuki1 = MyBase.Columns("Tsuki1")
            Me.columnEra2 = MyBase.Columns("Era2")
            Me.columnNen2 = MyBase.Columns("Nen2")
            Me.columnTsuki2 = MyBase.Columns("Tsuki2")
            Me.columnEra3 = MyBase.Columns("Era3")
            Me.columnNen3 = MyBase.Columns("Nen3")
            Me.columnTsuki3 = MyBase.Columns("Tsuki3")
            Me.columnEra4 = MyBase.Columns("Era4")
            Me.columnNen4 = MyBase.Columns("Nen4")
            Me.columnTsuki4 = MyBase.Columns("Tsuki4")
            Me.columnEra5 = MyBase.Columns("Era5")
            Me.columnNen5 = MyBase.Columns("Nen5")
            Me.columnTsuki5 = MyBase.Columns("Tsuki5")
            Me.columnEra6 = MyBase.Columns("Era6")
            Me.columnNen6 = MyBase.Columns("Nen6")
            Me.columnTsuki6 = MyBase.Columns("Tsuki6")
            Me.columnEra7 = MyBase.Columns("Era7")
            Me.columnNen7 = MyBase.Columns("Nen7")
            Me.columnTsuki7 = MyBase.Columns("Tsuki7")
            Me.columnEra8 = MyBase.Columns("Era8")
            Me.columnNen8 = MyBase.Columns("Nen8")
            Me.columnTsuki8 = MyBase.Columns("Tsuki8")
            Me.columnEra9 = MyBase.Columns("Era9")
            Me.columnNen9 = MyBase.Columns("Nen9")
            Me.columnTsuki9 = MyBase.Columns("Tsuki9")
            Me.columnEra10 = MyBase.Columns("Era10")
            Me.columnNen10 = MyBase.Columns("Nen10")
            Me.columnTsuki10 = MyBase.Columns("Tsuki10")
            Me.columnEra11 = MyBase.Columns("Era11")
            Me.columnNen11 = MyBase.Columns("Nen11")
            Me.columnTsuki11 = MyBase.Columns("Tsuki11")
            Me.columnEra12 = MyBase.Columns("Era12")
            Me.columnNen12 = MyBase.Columns("Nen12")
            Me.columnTsuki12 = MyBase.Columns("Tsuki12")
            Me.columnNinzuTsuki1 = MyBase.Columns("NinzuTsuki1")
            Me.columnNinzuTsuki2 = MyBase.Columns("NinzuTsuki2")
            Me.columnNinzuTsuki3 = MyBase.Columns("NinzuTsuki3")
            Me.columnNinzuTsuki4 = MyBase.Columns("NinzuTsuki4")
            Me.columnNinzuTsuki5 = MyBase.Columns("NinzuTsuki5")
            Me.columnNinzuTsuki6 = MyBase.Columns("NinzuTsuki6")
            Me.columnNinzuTsuki7 = MyBase.Columns("NinzuTsuki7")
            Me.columnNinzuTsuki8 = MyBase.Columns("NinzuTsuki8")
            Me.columnNinzuTsuki9 = MyBase.Columns("NinzuTsuki9")
            Me.columnNinzuTsuki10 = MyBase.Columns("NinzuTsuki10")
            Me.columnNinzuTsuki11 = MyBase.Columns("NinzuTsuki11")
            Me.columnNinzuTsuki12 = MyBase.Columns("NinzuTsuki12")
        End Sub
        
    End Class
    
End Class
