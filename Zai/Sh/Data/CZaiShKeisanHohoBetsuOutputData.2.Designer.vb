Partial Public Class CZaiShKeisanHohoBetsuOutputData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShKeisanHohoBetsuOutputDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiShKeisanHohoBetsuOutputRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKazeiKbnName = New Global.System.Data.DataColumn("KazeiKbnName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiKbnName)
            Me.columnKoujoZeigakuCalcName = New Global.System.Data.DataColumn("KoujoZeigakuCalcName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKoujoZeigakuCalcName)
            Me.columnFromKazeiKikanEra = New Global.System.Data.DataColumn("FromKazeiKikanEra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromKazeiKikanEra)
            Me.columnFromKazeiKikanYY = New Global.System.Data.DataColumn("FromKazeiKikanYY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromKazeiKikanYY)
            Me.columnFromKazeiKikanMM = New Global.System.Data.DataColumn("FromKazeiKikanMM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromKazeiKikanMM)
            Me.columnFromKazeiKikanDD = New Global.System.Data.DataColumn("FromKazeiKikanDD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromKazeiKikanDD)
            Me.columnToKazeiKikanEra = New Global.System.Data.DataColumn("ToKazeiKikanEra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToKazeiKikanEra)
            Me.columnToKazeiKikanYY = New Global.System.Data.DataColumn("ToKazeiKikanYY", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToKazeiKikanYY)
            Me.columnToKazeiKikanMM = New Global.System.Data.DataColumn("ToKazeiKikanMM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToKazeiKikanMM)
            Me.columnToKazeiKikanDD = New Global.System.Data.DataColumn("ToKazeiKikanDD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToKazeiKikanDD)
            Me.columnHonsokuZengakuKingaku1 = New Global.System.Data.DataColumn("HonsokuZengakuKingaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuZengakuKingaku1)
            Me.columnHonsokuZengakuKingaku2 = New Global.System.Data.DataColumn("HonsokuZengakuKingaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuZengakuKingaku2)
            Me.columnHonsokuZengakuKingaku3 = New Global.System.Data.DataColumn("HonsokuZengakuKingaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuZengakuKingaku3)
            Me.columnHonsokuZengakuKingaku4 = New Global.System.Data.DataColumn("HonsokuZengakuKingaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuZengakuKingaku4)
            Me.columnHonsokuZengakuKingaku5 = New Global.System.Data.DataColumn("HonsokuZengakuKingaku5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuZengakuKingaku5)
            Me.columnHonsokuZengakuKingaku6 = New Global.System.Data.DataColumn("HonsokuZengakuKingaku6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuZengakuKingaku6)
            Me.columnHonsokuZengakuKingaku7 = New Global.System.Data.DataColumn("HonsokuZengakuKingaku7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuZengakuKingaku7)
            Me.columnHonsokuZengakuKingaku8 = New Global.System.Data.DataColumn("HonsokuZengakuKingaku8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuZengakuKingaku8)
            Me.columnHonsokuZengakuKingaku9 = New Global.System.Data.DataColumn("HonsokuZengakuKingaku9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuZengakuKingaku9)
            Me.columnHonsokuZengakuKingaku10 = New Global.System.Data.DataColumn("HonsokuZengakuKingaku10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuZengakuKingaku10)
            Me.columnHonsokuZengakuKingaku11 = New Global.System.Data.DataColumn("HonsokuZengakuKingaku11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuZengakuKingaku11)
            Me.columnHonsokuZengakuKingaku12 = New Global.System.Data.DataColumn("HonsokuZengakuKingaku12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuZengakuKingaku12)
            Me.columnHonsokuZengakuKingaku13 = New Global.System.Data.DataColumn("HonsokuZengakuKingaku13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuZengakuKingaku13)
            Me.columnHonsokuZengakuKingaku14 = New Global.System.Data.DataColumn("HonsokuZengakuKingaku14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuZengakuKingaku14)
            Me.columnHonsokuZengakuKingaku15 = New Global.System.Data.DataColumn("HonsokuZengakuKingaku15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuZengakuKingaku15)
            Me.columnHonsokuZengakuKingaku16 = New Global.System.Data.DataColumn("HonsokuZengakuKingaku16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuZengakuKingaku16)
            Me.columnHonsokuZengakuKingaku17 = New Global.System.Data.DataColumn("HonsokuZengakuKingaku17", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuZengakuKingaku17)
            Me.columnHonsokuZengakuKingaku18 = New Global.System.Data.DataColumn("HonsokuZengakuKingaku18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuZengakuKingaku18)
            Me.columnHonsokuZengakuKingaku19 = New Global.System.Data.DataColumn("HonsokuZengakuKingaku19", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuZengakuKingaku19)
            Me.columnHonsokuZengakuUriageRate20 = New Global.System.Data.DataColumn("HonsokuZengakuUriageRate20", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuZengakuUriageRate20)
            Me.columnHonsokuKobetsuKingaku1 = New Global.System.Data.DataColumn("HonsokuKobetsuKingaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuKobetsuKingaku1)
            Me.columnHonsokuKobetsuKingaku2 = New Global.System.Data.DataColumn("HonsokuKobetsuKingaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuKobetsuKingaku2)
            Me.columnHonsokuKobetsuKingaku3 = New Global.System.Data.DataColumn("HonsokuKobetsuKingaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuKobetsuKingaku3)
            Me.columnHonsokuKobetsuKingaku4 = New Global.System.Data.DataColumn("HonsokuKobetsuKingaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuKobetsuKingaku4)
            Me.columnHonsokuKobetsuKingaku5 = New Global.System.Data.DataColumn("HonsokuKobetsuKingaku5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuKobetsuKingaku5)
            Me.columnHonsokuKobetsuKingaku6 = New Global.System.Data.DataColumn("HonsokuKobetsuKingaku6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuKobetsuKingaku6)
            Me.columnHonsokuKobetsuKingaku7 = New Global.System.Data.DataColumn("HonsokuKobetsuKingaku7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuKobetsuKingaku7)
            Me.columnHonsokuKobetsuKingaku8 = New Global.System.Data.DataColumn("HonsokuKobetsuKingaku8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuKobetsuKingaku8)
            Me.columnHonsokuKobetsuKingaku9 = New Global.System.Data.DataColumn("HonsokuKobetsuKingaku9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuKobetsuKingaku9)
            Me.columnHonsokuKobetsuKingaku10 = New Global.System.Data.DataColumn("HonsokuKobetsuKingaku10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuKobetsuKingaku10)
            Me.columnHonsokuKobetsuKingaku11 = New Global.System.Data.DataColumn("HonsokuKobetsuKingaku11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuKobetsuKingaku11)
            Me.columnHonsokuKobetsuKingaku12 = New Global.System.Data.DataColumn("HonsokuKobetsuKingaku12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuKobetsuKingaku12)
            Me.columnHonsokuKobetsuKingaku13 = New Global.System.Data.DataColumn("HonsokuKobetsuKingaku13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuKobetsuKingaku13)
            Me.columnHonsokuKobetsuKingaku14 = New Global.System.Data.DataColumn("HonsokuKobetsuKingaku14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuKobetsuKingaku14)
            Me.columnHonsokuKobetsuKingaku15 = New Global.System.Data.DataColumn("HonsokuKobetsuKingaku15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuKobetsuKingaku15)
            Me.columnHonsokuKobetsuKingaku16 = New Global.System.Data.DataColumn("HonsokuKobetsuKingaku16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuKobetsuKingaku16)
            Me.columnHonsokuKobetsuKingaku17 = New Global.System.Data.DataColumn("HonsokuKobetsuKingaku17", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuKobetsuKingaku17)
            Me.columnHonsokuKobetsuKingaku18 = New Global.System.Data.DataColumn("HonsokuKobetsuKingaku18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuKobetsuKingaku18)
            Me.columnHonsokuKobetsuKingaku19 = New Global.System.Data.DataColumn("HonsokuKobetsuKingaku19", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuKobetsuKingaku19)
            Me.columnHonsokuKobetsuUriageRate20 = New Global.System.Data.DataColumn("HonsokuKobetsuUriageRate20", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuKobetsuUriageRate20)
            Me.columnHonsokuIkkatsuKingaku1 = New Global.System.Data.DataColumn("HonsokuIkkatsuKingaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuIkkatsuKingaku1)
            Me.columnHonsokuIkkatsuKingaku2 = New Global.System.Data.DataColumn("HonsokuIkkatsuKingaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuIkkatsuKingaku2)
            Me.columnHonsokuIkkatsuKingaku3 = New Global.System.Data.DataColumn("HonsokuIkkatsuKingaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuIkkatsuKingaku3)
            Me.columnHonsokuIkkatsuKingaku4 = New Global.System.Data.DataColumn("HonsokuIkkatsuKingaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuIkkatsuKingaku4)
            Me.columnHonsokuIkkatsuKingaku5 = New Global.System.Data.DataColumn("HonsokuIkkatsuKingaku5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuIkkatsuKingaku5)
            Me.columnHonsokuIkkatsuKingaku6 = New Global.System.Data.DataColumn("HonsokuIkkatsuKingaku6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuIkkatsuKingaku6)
            Me.columnHonsokuIkkatsuKingaku7 = New Global.System.Data.DataColumn("HonsokuIkkatsuKingaku7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuIkkatsuKingaku7)
            Me.columnHonsokuIkkatsuKingaku8 = New Global.System.Data.DataColumn("HonsokuIkkatsuKingaku8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuIkkatsuKingaku8)
            Me.columnHonsokuIkkatsuKingaku9 = New Global.System.Data.DataColumn("HonsokuIkkatsuKingaku9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuIkkatsuKingaku9)
            Me.columnHonsokuIkkatsuKingaku10 = New Global.System.Data.DataColumn("HonsokuIkkatsuKingaku10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuIkkatsuKingaku10)
            Me.columnHonsokuIkkatsuKingaku11 = New Global.System.Data.DataColumn("HonsokuIkkatsuKingaku11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuIkkatsuKingaku11)
            Me.columnHonsokuIkkatsuKingaku12 = New Global.System.Data.DataColumn("HonsokuIkkatsuKingaku12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuIkkatsuKingaku12)
            Me.columnHonsokuIkkatsuKingaku13 = New Global.System.Data.DataColumn("HonsokuIkkatsuKingaku13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuIkkatsuKingaku13)
            Me.columnHonsokuIkkatsuKingaku14 = New Global.System.Data.DataColumn("HonsokuIkkatsuKingaku14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuIkkatsuKingaku14)
            Me.columnHonsokuIkkatsuKingaku15 = New Global.System.Data.DataColumn("HonsokuIkkatsuKingaku15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuIkkatsuKingaku15)
            Me.columnHonsokuIkkatsuKingaku16 = New Global.System.Data.DataColumn("HonsokuIkkatsuKingaku16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuIkkatsuKingaku16)
            Me.columnHonsokuIkkatsuKingaku17 = New Global.System.Data.DataColumn("HonsokuIkkatsuKingaku17", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuIkkatsuKingaku17)
            Me.columnHonsokuIkkatsuKingaku18 = New Global.System.Data.DataColumn("HonsokuIkkatsuKingaku18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuIkkatsuKingaku18)
            Me.columnHonsokuIkkatsuKingaku19 = New Global.System.Data.DataColumn("HonsokuIkkatsuKingaku19", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuIkkatsuKingaku19)
            Me.columnHonsokuIkkatsuUriageRate20 = New Global.System.Data.DataColumn("HonsokuIkkatsuUriageRate20", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHonsokuIkkatsuUriageRate20)
            Me.columnKaniKingaku1 = New Global.System.Data.DataColumn("KaniKingaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku1)
            Me.columnKaniKingaku2 = New Global.System.Data.DataColumn("KaniKingaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku2)
            Me.columnKaniKingaku3 = New Global.System.Data.DataColumn("KaniKingaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku3)
            Me.columnKaniKingaku4 = New Global.System.Data.DataColumn("KaniKingaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku4)
            Me.columnKaniKingaku5 = New Global.System.Data.DataColumn("KaniKingaku5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku5)
            Me.columnKaniKingaku6 = New Global.System.Data.DataColumn("KaniKingaku6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku6)
            Me.columnKaniKingaku7 = New Global.System.Data.DataColumn("KaniKingaku7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku7)
            Me.columnKaniKingaku8 = New Global.System.Data.DataColumn("KaniKingaku8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku8)
            Me.columnKaniKingaku9 = New Global.System.Data.DataColumn("KaniKingaku9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku9)
            Me.columnKaniKingaku10 = New Global.System.Data.DataColumn("KaniKingaku10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku10)
            Me.columnKaniKingaku11 = New Global.System.Data.DataColumn("KaniKingaku11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku11)
            Me.columnKaniKingaku12 = New Global.System.Data.DataColumn("KaniKingaku12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku12)
            Me.columnKaniKingaku13 = New Global.System.Data.DataColumn("KaniKingaku13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku13)
            Me.columnKaniKingaku14 = New Global.System.Data.DataColumn("KaniKingaku14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku14)
            Me.columnKaniKingaku15 = New Global.System.Data.DataColumn("KaniKingaku15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku15)
            Me.columnKaniKingaku16 = New Global.System.Data.DataColumn("KaniKingaku16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku16)
            Me.columnKaniKingaku17 = New Global.System.Data.DataColumn("KaniKingaku17", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku17)
            Me.columnKaniKingaku18 = New Global.System.Data.DataColumn("KaniKingaku18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku18)
            Me.columnKaniKingaku19 = New Global.System.Data.DataColumn("KaniKingaku19", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku19)
            Me.columnKaniUriageRate20 = New Global.System.Data.DataColumn("KaniUriageRate20", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniUriageRate20)
            Me.columnJunzuruWariai = New Global.System.Data.DataColumn("JunzuruWariai", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJunzuruWariai)
            Me.columnNiwaritokureiKingaku = New Global.System.Data.DataColumn("NiwaritokureiKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNiwaritokureiKingaku)
            Me.columnNiwaritokureiHyojiKbn = New Global.System.Data.DataColumn("NiwaritokureiHyojiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNiwaritokureiHyojiKbn)
            Me.CaseSensitive = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewC_ZaiShKeisanHohoBetsuOutputRow() As C_ZaiShKeisanHohoBetsuOutputRow
            Return CType(Me.NewRow,C_ZaiShKeisanHohoBetsuOutputRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiShKeisanHohoBetsuOutputRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiShKeisanHohoBetsuOutputRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiShKeisanHohoBetsuOutputRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiShKeisanHohoBetsuOutputRowChanged(Me, New C_ZaiShKeisanHohoBetsuOutputRowChangeEvent(CType(e.Row,C_ZaiShKeisanHohoBetsuOutputRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiShKeisanHohoBetsuOutputRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiShKeisanHohoBetsuOutputRowChanging(Me, New C_ZaiShKeisanHohoBetsuOutputRowChangeEvent(CType(e.Row,C_ZaiShKeisanHohoBetsuOutputRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiShKeisanHohoBetsuOutputRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiShKeisanHohoBetsuOutputRowDeleted(Me, New C_ZaiShKeisanHohoBetsuOutputRowChangeEvent(CType(e.Row,C_ZaiShKeisanHohoBetsuOutputRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiShKeisanHohoBetsuOutputRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiShKeisanHohoBetsuOutputRowDeleting(Me, New C_ZaiShKeisanHohoBetsuOutputRowChangeEvent(CType(e.Row,C_ZaiShKeisanHohoBetsuOutputRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveC_ZaiShKeisanHohoBetsuOutputRow(ByVal row As C_ZaiShKeisanHohoBetsuOutputRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
