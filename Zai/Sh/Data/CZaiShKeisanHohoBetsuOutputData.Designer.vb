Option Strict Off
Option Explicit On

Partial Public Class CZaiShKeisanHohoBetsuOutputData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShKeisanHohoBetsuOutputDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiShKeisanHohoBetsuOutputRow)
        
        Private columnKazeiKbnName As Global.System.Data.DataColumn
        
        Private columnKoujoZeigakuCalcName As Global.System.Data.DataColumn
        
        Private columnFromKazeiKikanEra As Global.System.Data.DataColumn
        
        Private columnFromKazeiKikanYY As Global.System.Data.DataColumn
        
        Private columnFromKazeiKikanMM As Global.System.Data.DataColumn
        
        Private columnFromKazeiKikanDD As Global.System.Data.DataColumn
        
        Private columnToKazeiKikanEra As Global.System.Data.DataColumn
        
        Private columnToKazeiKikanYY As Global.System.Data.DataColumn
        
        Private columnToKazeiKikanMM As Global.System.Data.DataColumn
        
        Private columnToKazeiKikanDD As Global.System.Data.DataColumn
        
        Private columnHonsokuZengakuKingaku1 As Global.System.Data.DataColumn
        
        Private columnHonsokuZengakuKingaku2 As Global.System.Data.DataColumn
        
        Private columnHonsokuZengakuKingaku3 As Global.System.Data.DataColumn
        
        Private columnHonsokuZengakuKingaku4 As Global.System.Data.DataColumn
        
        Private columnHonsokuZengakuKingaku5 As Global.System.Data.DataColumn
        
        Private columnHonsokuZengakuKingaku6 As Global.System.Data.DataColumn
        
        Private columnHonsokuZengakuKingaku7 As Global.System.Data.DataColumn
        
        Private columnHonsokuZengakuKingaku8 As Global.System.Data.DataColumn
        
        Private columnHonsokuZengakuKingaku9 As Global.System.Data.DataColumn
        
        Private columnHonsokuZengakuKingaku10 As Global.System.Data.DataColumn
        
        Private columnHonsokuZengakuKingaku11 As Global.System.Data.DataColumn
        
        Private columnHonsokuZengakuKingaku12 As Global.System.Data.DataColumn
        
        Private columnHonsokuZengakuKingaku13 As Global.System.Data.DataColumn
        
        Private columnHonsokuZengakuKingaku14 As Global.System.Data.DataColumn
        
        Private columnHonsokuZengakuKingaku15 As Global.System.Data.DataColumn
        
        Private columnHonsokuZengakuKingaku16 As Global.System.Data.DataColumn
        
        Private columnHonsokuZengakuKingaku17 As Global.System.Data.DataColumn
        
        Private columnHonsokuZengakuKingaku18 As Global.System.Data.DataColumn
        
        Private columnHonsokuZengakuKingaku19 As Global.System.Data.DataColumn
        
        Private columnHonsokuZengakuUriageRate20 As Global.System.Data.DataColumn
        
        Private columnHonsokuKobetsuKingaku1 As Global.System.Data.DataColumn
        
        Private columnHonsokuKobetsuKingaku2 As Global.System.Data.DataColumn
        
        Private columnHonsokuKobetsuKingaku3 As Global.System.Data.DataColumn
        
        Private columnHonsokuKobetsuKingaku4 As Global.System.Data.DataColumn
        
        Private columnHonsokuKobetsuKingaku5 As Global.System.Data.DataColumn
        
        Private columnHonsokuKobetsuKingaku6 As Global.System.Data.DataColumn
        
        Private columnHonsokuKobetsuKingaku7 As Global.System.Data.DataColumn
        
        Private columnHonsokuKobetsuKingaku8 As Global.System.Data.DataColumn
        
        Private columnHonsokuKobetsuKingaku9 As Global.System.Data.DataColumn
        
        Private columnHonsokuKobetsuKingaku10 As Global.System.Data.DataColumn
        
        Private columnHonsokuKobetsuKingaku11 As Global.System.Data.DataColumn
        
        Private columnHonsokuKobetsuKingaku12 As Global.System.Data.DataColumn
        
        Private columnHonsokuKobetsuKingaku13 As Global.System.Data.DataColumn
        
        Private columnHonsokuKobetsuKingaku14 As Global.System.Data.DataColumn
        
        Private columnHonsokuKobetsuKingaku15 As Global.System.Data.DataColumn
        
        Private columnHonsokuKobetsuKingaku16 As Global.System.Data.DataColumn
        
        Private columnHonsokuKobetsuKingaku17 As Global.System.Data.DataColumn
        
        Private columnHonsokuKobetsuKingaku18 As Global.System.Data.DataColumn
        
        Private columnHonsokuKobetsuKingaku19 As Global.System.Data.DataColumn
        
        Private columnHonsokuKobetsuUriageRate20 As Global.System.Data.DataColumn
        
        Private columnHonsokuIkkatsuKingaku1 As Global.System.Data.DataColumn
        
        Private columnHonsokuIkkatsuKingaku2 As Global.System.Data.DataColumn
        
        Private columnHonsokuIkkatsuKingaku3 As Global.System.Data.DataColumn
        
        Private columnHonsokuIkkatsuKingaku4 As Global.System.Data.DataColumn
        
        Private columnHonsokuIkkatsuKingaku5 As Global.System.Data.DataColumn
        
        Private columnHonsokuIkkatsuKingaku6 As Global.System.Data.DataColumn
        
        Private columnHonsokuIkkatsuKingaku7 As Global.System.Data.DataColumn
        
        Private columnHonsokuIkkatsuKingaku8 As Global.System.Data.DataColumn
        
        Private columnHonsokuIkkatsuKingaku9 As Global.System.Data.DataColumn
        
        Private columnHonsokuIkkatsuKingaku10 As Global.System.Data.DataColumn
        
        Private columnHonsokuIkkatsuKingaku11 As Global.System.Data.DataColumn
        
        Private columnHonsokuIkkatsuKingaku12 As Global.System.Data.DataColumn
        
        Private columnHonsokuIkkatsuKingaku13 As Global.System.Data.DataColumn
        
        Private columnHonsokuIkkatsuKingaku14 As Global.System.Data.DataColumn
        
        Private columnHonsokuIkkatsuKingaku15 As Global.System.Data.DataColumn
        
        Private columnHonsokuIkkatsuKingaku16 As Global.System.Data.DataColumn
        
        Private columnHonsokuIkkatsuKingaku17 As Global.System.Data.DataColumn
        
        Private columnHonsokuIkkatsuKingaku18 As Global.System.Data.DataColumn
        
        Private columnHonsokuIkkatsuKingaku19 As Global.System.Data.DataColumn
        
        Private columnHonsokuIkkatsuUriageRate20 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku1 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku2 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku3 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku4 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku5 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku6 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku7 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku8 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku9 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku10 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku11 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku12 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku13 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku14 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku15 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku16 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku17 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku18 As Global.System.Data.DataColumn
        
        Private columnKaniKingaku19 As Global.System.Data.DataColumn
        
        Private columnKaniUriageRate20 As Global.System.Data.DataColumn
        
        Private columnJunzuruWariai As Global.System.Data.DataColumn
        
        Private columnNiwaritokureiKingaku As Global.System.Data.DataColumn
        
        Private columnNiwaritokureiHyojiKbn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiShKeisanHohoBetsuOutputRow( _
                    ByVal KazeiKbnName As String,  _
                    ByVal KoujoZeigakuCalcName As String,  _
                    ByVal FromKazeiKikanEra As String,  _
                    ByVal FromKazeiKikanYY As Integer,  _
                    ByVal FromKazeiKikanMM As Integer,  _
                    ByVal FromKazeiKikanDD As Integer,  _
                    ByVal ToKazeiKikanEra As String,  _
                    ByVal ToKazeiKikanYY As Integer,  _
                    ByVal ToKazeiKikanMM As Integer,  _
                    ByVal ToKazeiKikanDD As Integer,  _
                    ByVal HonsokuZengakuKingaku1 As Decimal,  _
                    ByVal HonsokuZengakuKingaku2 As Decimal,  _
                    ByVal HonsokuZengakuKingaku3 As Decimal,  _
                    ByVal HonsokuZengakuKingaku4 As Decimal,  _
                    ByVal HonsokuZengakuKingaku5 As Decimal,  _
                    ByVal HonsokuZengakuKingaku6 As Decimal,  _
                    ByVal HonsokuZengakuKingaku7 As Decimal,  _
                    ByVal HonsokuZengakuKingaku8 As Decimal,  _
                    ByVal HonsokuZengakuKingaku9 As Decimal,  _
                    ByVal HonsokuZengakuKingaku10 As Decimal,  _
                    ByVal HonsokuZengakuKingaku11 As Decimal,  _
                    ByVal HonsokuZengakuKingaku12 As Decimal,  _
                    ByVal HonsokuZengakuKingaku13 As Decimal,  _
                    ByVal HonsokuZengakuKingaku14 As Decimal,  _
                    ByVal HonsokuZengakuKingaku15 As Decimal,  _
                    ByVal HonsokuZengakuKingaku16 As Decimal,  _
                    ByVal HonsokuZengakuKingaku17 As Decimal,  _
                    ByVal HonsokuZengakuKingaku18 As Decimal,  _
                    ByVal HonsokuZengakuKingaku19 As Decimal,  _
                    ByVal HonsokuZengakuUriageRate20 As Decimal,  _
                    ByVal HonsokuKobetsuKingaku1 As Decimal,  _
                    ByVal HonsokuKobetsuKingaku2 As Decimal,  _
                    ByVal HonsokuKobetsuKingaku3 As Decimal,  _
                    ByVal HonsokuKobetsuKingaku4 As Decimal,  _
                    ByVal HonsokuKobetsuKingaku5 As Decimal,  _
                    ByVal HonsokuKobetsuKingaku6 As Decimal,  _
                    ByVal HonsokuKobetsuKingaku7 As Decimal,  _
                    ByVal HonsokuKobetsuKingaku8 As Decimal,  _
                    ByVal HonsokuKobetsuKingaku9 As Decimal,  _
                    ByVal HonsokuKobetsuKingaku10 As Decimal,  _
                    ByVal HonsokuKobetsuKingaku11 As Decimal,  _
                    ByVal HonsokuKobetsuKingaku12 As Decimal,  _
                    ByVal HonsokuKobetsuKingaku13 As Decimal,  _
                    ByVal HonsokuKobetsuKingaku14 As Decimal,  _
                    ByVal HonsokuKobetsuKingaku15 As Decimal,  _
                    ByVal HonsokuKobetsuKingaku16 As Decimal,  _
                    ByVal HonsokuKobetsuKingaku17 As Decimal,  _
                    ByVal HonsokuKobetsuKingaku18 As Decimal,  _
                    ByVal HonsokuKobetsuKingaku19 As Decimal,  _
                    ByVal HonsokuKobetsuUriageRate20 As Decimal,  _
                    ByVal HonsokuIkkatsuKingaku1 As Decimal,  _
                    ByVal HonsokuIkkatsuKingaku2 As Decimal,  _
                    ByVal HonsokuIkkatsuKingaku3 As Decimal,  _
                    ByVal HonsokuIkkatsuKingaku4 As Decimal,  _
                    ByVal HonsokuIkkatsuKingaku5 As Decimal,  _
                    ByVal HonsokuIkkatsuKingaku6 As Decimal,  _
                    ByVal HonsokuIkkatsuKingaku7 As Decimal,  _
                    ByVal HonsokuIkkatsuKingaku8 As Decimal,  _
                    ByVal HonsokuIkkatsuKingaku9 As Decimal,  _
                    ByVal HonsokuIkkatsuKingaku10 As Decimal,  _
                    ByVal HonsokuIkkatsuKingaku11 As Decimal,  _
                    ByVal HonsokuIkkatsuKingaku12 As Decimal,  _
                    ByVal HonsokuIkkatsuKingaku13 As Decimal,  _
                    ByVal HonsokuIkkatsuKingaku14 As Decimal,  _
                    ByVal HonsokuIkkatsuKingaku15 As Decimal,  _
                    ByVal HonsokuIkkatsuKingaku16 As Decimal,  _
                    ByVal HonsokuIkkatsuKingaku17 As Decimal,  _
                    ByVal HonsokuIkkatsuKingaku18 As Decimal,  _
                    ByVal HonsokuIkkatsuKingaku19 As Decimal,  _
                    ByVal HonsokuIkkatsuUriageRate20 As Decimal,  _
                    ByVal KaniKingaku1 As Decimal,  _
                    ByVal KaniKingaku2 As Decimal,  _
                    ByVal KaniKingaku3 As Decimal,  _
                    ByVal KaniKingaku4 As Decimal,  _
                    ByVal KaniKingaku5 As Decimal,  _
                    ByVal KaniKingaku6 As Decimal,  _
                    ByVal KaniKingaku7 As Decimal,  _
                    ByVal KaniKingaku8 As Decimal,  _
                    ByVal KaniKingaku9 As Decimal,  _
                    ByVal KaniKingaku10 As Decimal,  _
                    ByVal KaniKingaku11 As Decimal,  _
                    ByVal KaniKingaku12 As Decimal,  _
                    ByVal KaniKingaku13 As Decimal,  _
                    ByVal KaniKingaku14 As Decimal,  _
                    ByVal KaniKingaku15 As Decimal,  _
                    ByVal KaniKingaku16 As Decimal,  _
                    ByVal KaniKingaku17 As Decimal,  _
                    ByVal KaniKingaku18 As Decimal,  _
                    ByVal KaniKingaku19 As Decimal,  _
                    ByVal KaniUriageRate20 As Decimal,  _
                    ByVal JunzuruWariai As Decimal,  _
                    ByVal NiwaritokureiKingaku As Decimal,  _
                    ByVal NiwaritokureiHyojiKbn As Boolean) As C_ZaiShKeisanHohoBetsuOutputRow
            Dim rowC_ZaiShKeisanHohoBetsuOutputRow As C_ZaiShKeisanHohoBetsuOutputRow = CType(Me.NewRow,C_ZaiShKeisanHohoBetsuOutputRow)
            Dim columnValuesArray() As Object = New Object() {KazeiKbnName, KoujoZeigakuCalcName, FromKazeiKikanEra, FromKazeiKikanYY, FromKazeiKikanMM, FromKazeiKikanDD, ToKazeiKikanEra, ToKazeiKikanYY, ToKazeiKikanMM, ToKazeiKikanDD, HonsokuZengakuKingaku1, HonsokuZengakuKingaku2, HonsokuZengakuKingaku3, HonsokuZengakuKingaku4, HonsokuZengakuKingaku5, HonsokuZengakuKingaku6, HonsokuZengakuKingaku7, HonsokuZengakuKingaku8, HonsokuZengakuKingaku9, HonsokuZengakuKingaku10, HonsokuZengakuKingaku11, HonsokuZengakuKingaku12, HonsokuZengakuKingaku13, HonsokuZengakuKingaku14, HonsokuZengakuKingaku15, HonsokuZengakuKingaku16, HonsokuZengakuKingaku17, HonsokuZengakuKingaku18, HonsokuZengakuKingaku19, HonsokuZengakuUriageRate20, HonsokuKobetsuKingaku1, HonsokuKobetsuKingaku2, HonsokuKobetsuKingaku3, HonsokuKobetsuKingaku4, HonsokuKobetsuKingaku5, HonsokuKobetsuKingaku6, HonsokuKobetsuKingaku7, HonsokuKobetsuKingaku8, HonsokuKobetsuKingaku9, HonsokuKobetsuKingaku10, HonsokuKobetsuKingaku11, HonsokuKobetsuKingaku12, HonsokuKobetsuKingaku13, HonsokuKobetsuKingaku14, HonsokuKobetsuKingaku15, HonsokuKobetsuKingaku16, HonsokuKobetsuKingaku17, HonsokuKobetsuKingaku18, HonsokuKobetsuKingaku19, HonsokuKobetsuUriageRate20, HonsokuIkkatsuKingaku1, HonsokuIkkatsuKingaku2, HonsokuIkkatsuKingaku3, HonsokuIkkatsuKingaku4, HonsokuIkkatsuKingaku5, HonsokuIkkatsuKingaku6, HonsokuIkkatsuKingaku7, HonsokuIkkatsuKingaku8, HonsokuIkkatsuKingaku9, HonsokuIkkatsuKingaku10, HonsokuIkkatsuKingaku11, HonsokuIkkatsuKingaku12, HonsokuIkkatsuKingaku13, HonsokuIkkatsuKingaku14, HonsokuIkkatsuKingaku15, HonsokuIkkatsuKingaku16, HonsokuIkkatsuKingaku17, HonsokuIkkatsuKingaku18, HonsokuIkkatsuKingaku19, HonsokuIkkatsuUriageRate20, KaniKingaku1, KaniKingaku2, KaniKingaku3, KaniKingaku4, KaniKingaku5, KaniKingaku6, KaniKingaku7, KaniKingaku8, KaniKingaku9, KaniKingaku10, KaniKingaku11, KaniKingaku12, KaniKingaku13, KaniKingaku14, KaniKingaku15, KaniKingaku16, KaniKingaku17, KaniKingaku18, KaniKingaku19, KaniUriageRate20, JunzuruWariai, NiwaritokureiKingaku, NiwaritokureiHyojiKbn}
            rowC_ZaiShKeisanHohoBetsuOutputRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiShKeisanHohoBetsuOutputRow)
            Return rowC_ZaiShKeisanHohoBetsuOutputRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiShKeisanHohoBetsuOutputDataTable = CType(MyBase.Clone,C_ZaiShKeisanHohoBetsuOutputDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiShKeisanHohoBetsuOutputDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKazeiKbnName = MyBase.Columns("KazeiKbnName")
            Me.columnKoujoZeigakuCalcName = MyBase.Columns("KoujoZeigakuCalcName")
            Me.columnFromKazeiKikanEra = MyBase.Columns("FromKazeiKikanEra")
            Me.columnFromKazeiKikanYY = MyBase.Columns("FromKazeiKikanYY")
            Me.columnFromKazeiKikanMM = MyBase.Columns("FromKazeiKikanMM")
            Me.columnFromKazeiKikanDD = MyBase.Columns("FromKazeiKikanDD")
            Me.columnToKazeiKikanEra = MyBase.Columns("ToKazeiKikanEra")
            Me.columnToKazeiKikanYY = MyBase.Columns("ToKazeiKikanYY")
            Me.columnToKazeiKikanMM = MyBase.Columns("ToKazeiKikanMM")
            Me.columnToKazeiKikanDD = MyBase.Columns("ToKazeiKikanDD")
            Me.columnHonsokuZengakuKingaku1 = MyBase.Columns("HonsokuZengakuKingaku1")
            Me.columnHonsokuZengakuKingaku2 = MyBase.Columns("HonsokuZengakuKingaku2")
            Me.columnHonsokuZengakuKingaku3 = MyBase.Columns("HonsokuZengakuKingaku3")
            Me.columnHonsokuZengakuKingaku4 = MyBase.Columns("HonsokuZengakuKingaku4")
            Me.columnHonsokuZengakuKingaku5 = MyBase.Columns("HonsokuZengakuKingaku5")
            Me.columnHonsokuZengakuKingaku6 = MyBase.Columns("HonsokuZengakuKingaku6")
            Me.columnHonsokuZengakuKingaku7 = MyBase.Columns("HonsokuZengakuKingaku7")
            Me.columnHonsokuZengakuKingaku8 = MyBase.Columns("HonsokuZengakuKingaku8")
            Me.columnHonsokuZengakuKingaku9 = MyBase.Columns("HonsokuZengakuKingaku9")
            Me.columnHonsokuZengakuKingaku10 = MyBase.Columns("HonsokuZengakuKingaku10")
            Me.columnHonsokuZengakuKingaku11 = MyBase.Columns("HonsokuZengakuKingaku11")
            Me.columnHonsokuZengakuKingaku12 = MyBase.Columns("HonsokuZengakuKingaku12")
            Me.columnHonsokuZengakuKingaku13 = MyBase.Columns("HonsokuZengakuKingaku13")
            Me.columnHonsokuZengakuKingaku14 = MyBase.Columns("HonsokuZengakuKingaku14")
            Me.columnHonsokuZengakuKingaku15 = MyBase.Columns("HonsokuZengakuKingaku15")
            Me.columnHonsokuZengakuKingaku16 = MyBase.Columns("HonsokuZengakuKingaku16")
            Me.columnHonsokuZengakuKingaku17 = MyBase.Columns("HonsokuZengakuKingaku17")
            Me.columnHonsokuZengakuKingaku18 = MyBase.Columns("HonsokuZengakuKingaku18")
            Me.columnHonsokuZengakuKingaku19 = MyBase.Columns("HonsokuZengakuKingaku19")
            Me.columnHonsokuZengakuUriageRate20 = MyBase.Columns("HonsokuZengakuUriageRate20")
            Me.columnHonsokuKobetsuKingaku1 = MyBase.Columns("HonsokuKobetsuKingaku1")
            Me.columnHonsokuKobetsuKingaku2 = MyBase.Columns("HonsokuKobetsuKingaku2")
            Me.columnHonsokuKobetsuKingaku3 = MyBase.Columns("HonsokuKobetsuKingaku3")
            Me.columnHonsokuKobetsuKingaku4 = MyBase.Columns("HonsokuKobetsuKingaku4")
            Me.columnHonsokuKobetsuKingaku5 = MyBase.Columns("HonsokuKobetsuKingaku5")
            Me.columnHonsokuKobetsuKingaku6 = MyBase.Columns("HonsokuKobetsuKingaku6")
            Me.columnHonsokuKobetsuKingaku7 = MyBase.Columns("HonsokuKobetsuKingaku7")
            Me.columnHonsokuKobetsuKingaku8 = MyBase.Columns("HonsokuKobetsuKingaku8")
            Me.columnHonsokuKobetsuKingaku9 = MyBase.Columns("HonsokuKobetsuKingaku9")
            Me.columnHonsokuKobetsuKingaku10 = MyBase.Columns("HonsokuKobetsuKingaku10")
            Me.columnHonsokuKobetsuKingaku11 = MyBase.Columns("HonsokuKobetsuKingaku11")
            Me.columnHonsokuKobetsuKingaku12 = MyBase.Columns("HonsokuKobetsuKingaku12")
            Me.columnHonsokuKobetsuKingaku13 = MyBase.Columns("HonsokuKobetsuKingaku13")
            Me.columnHonsokuKobetsuKingaku14 = MyBase.Columns("HonsokuKobetsuKingaku14")
            Me.columnHonsokuKobetsuKingaku15 = MyBase.Columns("HonsokuKobetsuKingaku15")
            Me.columnHonsokuKobetsuKingaku16 = MyBase.Columns("HonsokuKobetsuKingaku16")
            Me.columnHonsokuKobetsuKingaku17 = MyBase.Columns("HonsokuKobetsuKingaku17")
            Me.columnHonsokuKobetsuKingaku18 = MyBase.Columns("HonsokuKobetsuKingaku18")
            Me.columnHonsokuKobetsuKingaku19 = MyBase.Columns("HonsokuKobetsuKingaku19")
            Me.columnHonsokuKobetsuUriageRate20 = MyBase.Columns("HonsokuKobetsuUriageRate20")
            Me.columnHonsokuIkkatsuKingaku1 = MyBase.Columns("HonsokuIkkatsuKingaku1")
            Me.columnHonsokuIkkatsuKingaku2 = MyBase.Columns("HonsokuIkkatsuKingaku2")
            Me.columnHonsokuIkkatsuKingaku3 = MyBase.Columns("HonsokuIkkatsuKingaku3")
            Me.columnHonsokuIkkatsuKingaku4 = MyBase.Columns("HonsokuIkkatsuKingaku4")
            Me.columnHonsokuIkkatsuKingaku5 = MyBase.Columns("HonsokuIkkatsuKingaku5")
            Me.columnHonsokuIkkatsuKingaku6 = MyBase.Columns("HonsokuIkkatsuKingaku6")
            Me.columnHonsokuIkkatsuKingaku7 = MyBase.Columns("HonsokuIkkatsuKingaku7")
            Me.columnHonsokuIkkatsuKingaku8 = MyBase.Columns("HonsokuIkkatsuKingaku8")
            Me.columnHonsokuIkkatsuKingaku9 = MyBase.Columns("HonsokuIkkatsuKingaku9")
            Me.columnHonsokuIkkatsuKingaku10 = MyBase.Columns("HonsokuIkkatsuKingaku10")
            Me.columnHonsokuIkkatsuKingaku11 = MyBase.Columns("HonsokuIkkatsuKingaku11")
            Me.columnHonsokuIkkatsuKingaku12 = MyBase.Columns("HonsokuIkkatsuKingaku12")
            Me.columnHonsokuIkkatsuKingaku13 = MyBase.Columns("HonsokuIkkatsuKingaku13")
            Me.columnHonsokuIkkatsuKingaku14 = MyBase.Columns("HonsokuIkkatsuKingaku14")
            Me.columnHonsokuIkkatsuKingaku15 = MyBase.Columns("HonsokuIkkatsuKingaku15")
            Me.columnHonsokuIkkatsuKingaku16 = MyBase.Columns("HonsokuIkkatsuKingaku16")
            Me.columnHonsokuIkkatsuKingaku17 = MyBase.Columns("HonsokuIkkatsuKingaku17")
            Me.columnHonsokuIkkatsuKingaku18 = MyBase.Columns("HonsokuIkkatsuKingaku18")
            Me.columnHonsokuIkkatsuKingaku19 = MyBase.Columns("HonsokuIkkatsuKingaku19")
            Me.columnHonsokuIkkatsuUriageRate20 = MyBase.Columns("HonsokuIkkatsuUriageRate20")
            Me.columnKaniKingaku1 = MyBase.Columns("KaniKingaku1")
            Me.columnKaniKingaku2 = MyBase.Columns("KaniKingaku2")
            Me.columnKaniKingaku3 = MyBase.Columns("KaniKingaku3")
            Me.columnKaniKingaku4 = MyBase.Columns("KaniKingaku4")
            Me.columnKaniKingaku5 = MyBase.Columns("KaniKingaku5")
            Me.columnKaniKingaku6 = MyBase.Columns("KaniKingaku6")
            Me.columnKaniKingaku7 = MyBase.Columns("KaniKingaku7")
            Me.columnKaniKingaku8 = MyBase.Columns("KaniKingaku8")
            Me.columnKaniKingaku9 = MyBase.Columns("KaniKingaku9")
            Me.columnKaniKingaku10 = MyBase.Columns("KaniKingaku10")
            Me.columnKaniKingaku11 = MyBase.Columns("KaniKingaku11")
            Me.columnKaniKingaku12 = MyBase.Columns("KaniKingaku12")
            Me.columnKaniKingaku13 = MyBase.Columns("KaniKingaku13")
            Me.columnKaniKingaku14 = MyBase.Columns("KaniKingaku14")
            Me.columnKaniKingaku15 = MyBase.Columns("KaniKingaku15")
            Me.columnKaniKingaku16 = MyBase.Columns("KaniKingaku16")
            Me.columnKaniKingaku17 = MyBase.Columns("KaniKingaku17")
            Me.columnKaniKingaku18 = MyBase.Columns("KaniKingaku18")
            Me.columnKaniKingaku19 = MyBase.Columns("KaniKingaku19")
            Me.columnKaniUriageRate20 = MyBase.Columns("KaniUriageRate20")
            Me.columnJunzuruWariai = MyBase.Columns("JunzuruWariai")
            Me.columnNiwaritokureiKingaku = MyBase.Columns("NiwaritokureiKingaku")
            Me.columnNiwaritokureiHyojiKbn = MyBase.Columns("NiwaritokureiHyojiKbn")
        End Sub
        
    End Class
    
End Class
