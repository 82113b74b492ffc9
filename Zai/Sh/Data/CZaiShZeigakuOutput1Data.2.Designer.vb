Partial Public Class CZaiShZeigakuOutput1Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShZeigakuOutput1DataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiShZeigakuOutput1Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddC_ZaiShZeigakuOutput1Row( _
                    ByVal KazeiKbn As Integer,  _
                    ByVal KazeiKbnName As String,  _
                    ByVal FromKazeiKikanEra As String,  _
                    ByVal FromKazeiKikanYY As Integer,  _
                    ByVal FromKazeiKikanMM As Integer,  _
                    ByVal FromKazeiKikanDD As Integer,  _
                    ByVal ToKazeiKikanEra As String,  _
                    ByVal ToKazeiKikanYY As Integer,  _
                    ByVal ToKazeiKikanMM As Integer,  _
                    ByVal ToKazeiKikanDD As Integer,  _
                    ByVal Jisseki1 As Decimal,  _
                    ByVal Jisseki2 As Decimal,  _
                    ByVal Jisseki3 As Decimal,  _
                    ByVal Jisseki4 As Decimal,  _
                    ByVal Jisseki5 As Decimal,  _
                    ByVal Jisseki6 As Decimal,  _
                    ByVal Jisseki7 As Decimal,  _
                    ByVal Jisseki8 As Decimal,  _
                    ByVal Jisseki9 As Decimal,  _
                    ByVal Jisseki10 As Decimal,  _
                    ByVal Jisseki11 As Decimal,  _
                    ByVal Jisseki12 As Decimal,  _
                    ByVal Jisseki13 As Decimal,  _
                    ByVal Jisseki14 As Decimal,  _
                    ByVal Jisseki15 As Decimal,  _
                    ByVal Jisseki16 As Decimal,  _
                    ByVal Jisseki17 As Decimal,  _
                    ByVal Jisseki18 As Decimal,  _
                    ByVal Jisseki19 As Decimal,  _
                    ByVal Jisseki20 As Decimal,  _
                    ByVal Jisseki21 As Decimal,  _
                    ByVal Yosoku1 As Decimal,  _
                    ByVal Yosoku2 As Decimal,  _
                    ByVal Yosoku3 As Decimal,  _
                    ByVal Yosoku4 As Decimal,  _
                    ByVal Yosoku5 As Decimal,  _
                    ByVal Yosoku6 As Decimal,  _
                    ByVal Yosoku7 As Decimal,  _
                    ByVal Yosoku8 As Decimal,  _
                    ByVal Yosoku9 As Decimal,  _
                    ByVal Yosoku10 As Decimal,  _
                    ByVal Yosoku11 As Decimal,  _
                    ByVal Yosoku12 As Decimal,  _
                    ByVal Yosoku13 As Decimal,  _
                    ByVal Yosoku14 As Decimal,  _
                    ByVal Yosoku15 As Decimal,  _
                    ByVal Yosoku16 As Decimal,  _
                    ByVal Yosoku17 As Decimal,  _
                    ByVal Yosoku18 As Decimal,  _
                    ByVal Yosoku19 As Decimal,  _
                    ByVal Yosoku20 As Decimal,  _
                    ByVal Yosoku21 As Decimal,  _
                    ByVal ZenJisseki1 As Decimal,  _
                    ByVal ZenJisseki2 As Decimal,  _
                    ByVal ZenJisseki3 As Decimal,  _
                    ByVal ZenJisseki4 As Decimal,  _
                    ByVal ZenJisseki5 As Decimal,  _
                    ByVal ZenJisseki6 As Decimal,  _
                    ByVal ZenJisseki7 As Decimal,  _
                    ByVal ZenJisseki8 As Decimal,  _
                    ByVal ZenJisseki9 As Decimal,  _
                    ByVal ZenJisseki10 As Decimal,  _
                    ByVal ZenJisseki11 As Decimal,  _
                    ByVal ZenJisseki12 As Decimal,  _
                    ByVal ZenJisseki13 As Decimal,  _
                    ByVal ZenJisseki14 As Decimal,  _
                    ByVal ZenJisseki15 As Decimal,  _
                    ByVal ZenJisseki16 As Decimal,  _
                    ByVal ZenJisseki17 As Decimal,  _
                    ByVal ZenJisseki18 As Decimal,  _
                    ByVal ZenJisseki19 As Decimal,  _
                    ByVal ZenJisseki20 As Decimal,  _
                    ByVal ZenJisseki21 As Decimal,  _
                    ByVal ZenZenJisseki1 As Decimal,  _
                    ByVal ZenZenJisseki2 As Decimal,  _
                    ByVal ZenZenJisseki3 As Decimal,  _
                    ByVal ZenZenJisseki4 As Decimal,  _
                    ByVal ZenZenJisseki5 As Decimal,  _
                    ByVal ZenZenJisseki6 As Decimal,  _
                    ByVal ZenZenJisseki7 As Decimal,  _
                    ByVal ZenZenJisseki8 As Decimal,  _
                    ByVal ZenZenJisseki9 As Decimal,  _
                    ByVal ZenZenJisseki10 As Decimal,  _
                    ByVal ZenZenJisseki11 As Decimal,  _
                    ByVal ZenZenJisseki12 As Decimal,  _
                    ByVal ZenZenJisseki13 As Decimal,  _
                    ByVal ZenZenJisseki14 As Decimal,  _
                    ByVal ZenZenJisseki15 As Decimal,  _
                    ByVal ZenZenJisseki16 As Decimal,  _
                    ByVal ZenZenJisseki17 As Decimal,  _
                    ByVal ZenZenJisseki18 As Decimal,  _
                    ByVal ZenZenJisseki19 As Decimal,  _
                    ByVal ZenZenJisseki20 As Decimal,  _
                    ByVal ZenZenJisseki21 As Decimal,  _
                    ByVal KbnName13 As String,  _
                    ByVal KbnName23 As String,  _
                    ByVal KbnName33 As String,  _
                    ByVal KingakuA1 As Decimal,  _
                    ByVal KingakuA1_1 As Decimal,  _
                    ByVal KingakuA2 As Decimal,  _
                    ByVal KingakuA3 As Decimal,  _
                    ByVal KingakuA4 As Decimal,  _
                    ByVal KingakuA5 As Decimal,  _
                    ByVal KingakuA5_1 As Decimal,  _
                    ByVal KingakuA6 As Decimal,  _
                    ByVal KingakuA7 As Decimal,  _
                    ByVal KingakuA8 As Decimal,  _
                    ByVal KingakuA9 As Decimal,  _
                    ByVal KingakuB1 As Decimal,  _
                    ByVal KingakuB1_1 As Decimal,  _
                    ByVal KingakuB2 As Decimal,  _
                    ByVal KingakuB3 As Decimal,  _
                    ByVal KingakuB4 As Decimal,  _
                    ByVal KingakuB5 As Decimal,  _
                    ByVal KingakuB5_1 As Decimal,  _
                    ByVal KingakuB6 As Decimal,  _
                    ByVal KingakuB7 As Decimal,  _
                    ByVal KingakuB8 As Decimal,  _
                    ByVal KingakuB9 As Decimal,  _
                    ByVal KingakuC1 As Decimal,  _
                    ByVal KingakuC1_1 As Decimal,  _
                    ByVal KingakuC1_2 As Decimal,  _
                    ByVal KingakuC2 As Decimal,  _
                    ByVal KingakuC3 As Decimal,  _
                    ByVal KingakuC4 As Decimal,  _
                    ByVal KingakuC5 As Decimal,  _
                    ByVal KingakuC5_1 As Decimal,  _
                    ByVal KingakuC5_2 As Decimal,  _
                    ByVal KingakuC6 As Decimal,  _
                    ByVal KingakuC7 As Decimal,  _
                    ByVal KingakuC8 As Decimal,  _
                    ByVal KingakuC9 As Decimal,  _
                    ByVal KingakuD1 As Decimal,  _
                    ByVal KingakuD1_1 As Decimal,  _
                    ByVal KingakuD1_2 As Decimal,  _
                    ByVal KingakuD2 As Decimal,  _
                    ByVal KingakuD3 As Decimal,  _
                    ByVal KingakuD4 As Decimal,  _
                    ByVal KingakuD5 As Decimal,  _
                    ByVal KingakuD5_1 As Decimal,  _
                    ByVal KingakuD5_2 As Decimal,  _
                    ByVal KingakuD6 As Decimal,  _
                    ByVal KingakuD7 As Decimal,  _
                    ByVal KingakuD8 As Decimal,  _
                    ByVal KingakuD9 As Decimal,  _
                    ByVal KingakuD10 As Decimal,  _
                    ByVal JokenShori As String,  _
                    ByVal JokenSanshutsu As String,  _
                    ByVal JokenKazeiKbn As String,  _
                    ByVal JokenAnbunKbn1 As String,  _
                    ByVal JoKenWariai1 As String,  _
                    ByVal ShutsuKbnC As Integer,  _
                    ByVal JokenShohizei As Decimal,  _
                    ByVal JokenGyoshu As String,  _
                    ByVal JokenAnbunKbn2 As String,  _
                    ByVal JoKenWariai2 As String,  _
                    ByVal JokenKanniShohizei As Decimal,  _
                    ByVal JokenKanniShiireZeigaku As Decimal,  _
                    ByVal JokenHonsokuShiireZeigaku As Decimal,  _
                    ByVal SankoNo1 As String,  _
                    ByVal SankoShurui1 As String,  _
                    ByVal SankoTeishutsubi1 As String,  _
                    ByVal SankoKaishibi1 As String,  _
                    ByVal SankoNo2 As String,  _
                    ByVal SankoShurui2 As String,  _
                    ByVal SankoTeishutsubi2 As String,  _
                    ByVal SankoKaishibi2 As String,  _
                    ByVal SankoNo3 As String,  _
                    ByVal SankoShurui3 As String,  _
                    ByVal SankoTeishutsubi3 As String,  _
                    ByVal SankoKaishibi3 As String,  _
                    ByVal SankoNo4 As String,  _
                    ByVal SankoShurui4 As String,  _
                    ByVal SankoTeishutsubi4 As String,  _
                    ByVal SankoKaishibi4 As String,  _
                    ByVal SankoNo5 As String,  _
                    ByVal SankoShurui5 As String,  _
                    ByVal SankoTeishutsubi5 As String,  _
                    ByVal SankoKaishibi5 As String,  _
                    ByVal ShutsuKbnG As Integer) As C_ZaiShZeigakuOutput1Row
            Dim rowC_ZaiShZeigakuOutput1Row As C_ZaiShZeigakuOutput1Row = CType(Me.NewRow,C_ZaiShZeigakuOutput1Row)
            Dim columnValuesArray() As Object = New Object() {KazeiKbn, KazeiKbnName, FromKazeiKikanEra, FromKazeiKikanYY, FromKazeiKikanMM, FromKazeiKikanDD, ToKazeiKikanEra, ToKazeiKikanYY, ToKazeiKikanMM, ToKazeiKikanDD, Jisseki1, Jisseki2, Jisseki3, Jisseki4, Jisseki5, Jisseki6, Jisseki7, Jisseki8, Jisseki9, Jisseki10, Jisseki11, Jisseki12, Jisseki13, Jisseki14, Jisseki15, Jisseki16, Jisseki17, Jisseki18, Jisseki19, Jisseki20, Jisseki21, Yosoku1, Yosoku2, Yosoku3, Yosoku4, Yosoku5, Yosoku6, Yosoku7, Yosoku8, Yosoku9, Yosoku10, Yosoku11, Yosoku12, Yosoku13, Yosoku14, Yosoku15, Yosoku16, Yosoku17, Yosoku18, Yosoku19, Yosoku20, Yosoku21, ZenJisseki1, ZenJisseki2, ZenJisseki3, ZenJisseki4, ZenJisseki5, ZenJisseki6, ZenJisseki7, ZenJisseki8, ZenJisseki9, ZenJisseki10, ZenJisseki11, ZenJisseki12, ZenJisseki13, ZenJisseki14, ZenJisseki15, ZenJisseki16, ZenJisseki17, ZenJisseki18, ZenJisseki19, ZenJisseki20, ZenJisseki21, ZenZenJisseki1, ZenZenJisseki2, ZenZenJisseki3, ZenZenJisseki4, ZenZenJisseki5, ZenZenJisseki6, ZenZenJisseki7, ZenZenJisseki8, ZenZenJisseki9, ZenZenJisseki10, ZenZenJisseki11, ZenZenJisseki12, ZenZenJisseki13, ZenZenJisseki14, ZenZenJisseki15, ZenZenJisseki16, ZenZenJisseki17, ZenZenJisseki18, ZenZenJisseki19, ZenZenJisseki20, ZenZenJisseki21, KbnName13, KbnName23, KbnName33, KingakuA1, KingakuA1_1, KingakuA2, KingakuA3, KingakuA4, KingakuA5, KingakuA5_1, KingakuA6, KingakuA7, KingakuA8, KingakuA9, KingakuB1, KingakuB1_1, KingakuB2, KingakuB3, KingakuB4, KingakuB5, KingakuB5_1, KingakuB6, KingakuB7, KingakuB8, KingakuB9, KingakuC1, KingakuC1_1, KingakuC1_2, KingakuC2, KingakuC3, KingakuC4, KingakuC5, KingakuC5_1, KingakuC5_2, KingakuC6, KingakuC7, KingakuC8, KingakuC9, KingakuD1, KingakuD1_1, KingakuD1_2, KingakuD2, KingakuD3, KingakuD4, KingakuD5, KingakuD5_1, KingakuD5_2, KingakuD6, KingakuD7, KingakuD8, KingakuD9, KingakuD10, JokenShori, JokenSanshutsu, JokenKazeiKbn, JokenAnbunKbn1, JoKenWariai1, ShutsuKbnC, JokenShohizei, JokenGyoshu, JokenAnbunKbn2, JoKenWariai2, JokenKanniShohizei, JokenKanniShiireZeigaku, JokenHonsokuShiireZeigaku, SankoNo1, SankoShurui1, SankoTeishutsubi1, SankoKaishibi1, SankoNo2, SankoShurui2, SankoTeishutsubi2, SankoKaishibi2, SankoNo3, SankoShurui3, SankoTeishutsubi3, SankoKaishibi3, SankoNo4, SankoShurui4, SankoTeishutsubi4, SankoKaishibi4, SankoNo5, SankoShurui5, SankoTeishutsubi5, SankoKaishibi5, ShutsuKbnG}
            rowC_ZaiShZeigakuOutput1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiShZeigakuOutput1Row)
            Return rowC_ZaiShZeigakuOutput1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiShZeigakuOutput1DataTable = CType(MyBase.Clone,C_ZaiShZeigakuOutput1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiShZeigakuOutput1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKazeiKbn = MyBase.Columns("KazeiKbn")
            Me.columnKazeiKbnName = MyBase.Columns("KazeiKbnName")
            Me.columnFromKazeiKikanEra = MyBase.Columns("FromKazeiKikanEra")
            Me.columnFromKazeiKikanYY = MyBase.Columns("FromKazeiKikanYY")
            Me.columnFromKazeiKikanMM = MyBase.Columns("FromKazeiKikanMM")
            Me.columnFromKazeiKikanDD = MyBase.Columns("FromKazeiKikanDD")
            Me.columnToKazeiKikanEra = MyBase.Columns("ToKazeiKikanEra")
            Me.columnToKazeiKikanYY = MyBase.Columns("ToKazeiKikanYY")
            Me.columnToKazeiKikanMM = MyBase.Columns("ToKazeiKikanMM")
            Me.columnToKazeiKikanDD = MyBase.Columns("ToKazeiKikanDD")
            Me.columnJisseki1 = MyBase.Columns("Jisseki1")
            Me.columnJisseki2 = MyBase.Columns("Jisseki2")
            Me.columnJisseki3 = MyBase.Columns("Jisseki3")
            Me.columnJisseki4 = MyBase.Columns("Jisseki4")
            Me.columnJisseki5 = MyBase.Columns("Jisseki5")
            Me.columnJisseki6 = MyBase.Columns("Jisseki6")
            Me.columnJisseki7 = MyBase.Columns("Jisseki7")
            Me.columnJisseki8 = MyBase.Columns("Jisseki8")
            Me.columnJisseki9 = MyBase.Columns("Jisseki9")
            Me.columnJisseki10 = MyBase.Columns("Jisseki10")
            Me.columnJisseki11 = MyBase.Columns("Jisseki11")
            Me.columnJisseki12 = MyBase.Columns("Jisseki12")
            Me.columnJisseki13 = MyBase.Columns("Jisseki13")
            Me.columnJisseki14 = MyBase.Columns("Jisseki14")
            Me.columnJisseki15 = MyBase.Columns("Jisseki15")
            Me.columnJisseki16 = MyBase.Columns("Jisseki16")
            Me.columnJisseki17 = MyBase.Columns("Jisseki17")
            Me.columnJisseki18 = MyBase.Columns("Jisseki18")
            Me.columnJisseki19 = MyBase.Columns("Jisseki19")
            Me.columnJisseki20 = MyBase.Columns("Jisseki20")
            Me.columnJisseki21 = MyBase.Columns("Jisseki21")
            Me.columnYosoku1 = MyBase.Columns("Yosoku1")
            Me.columnYosoku2 = MyBase.Columns("Yosoku2")
            Me.columnYosoku3 = MyBase.Columns("Yosoku3")
            Me.columnYosoku4 = MyBase.Columns("Yosoku4")
            Me.columnYosoku5 = MyBase.Columns("Yosoku5")
            Me.columnYosoku6 = MyBase.Columns("Yosoku6")
            Me.columnYosoku7 = MyBase.Columns("Yosoku7")
            Me.columnYosoku8 = MyBase.Columns("Yosoku8")
            Me.columnYosoku9 = MyBase.Columns("Yosoku9")
            Me.columnYosoku10 = MyBase.Columns("Yosoku10")
            Me.columnYosoku11 = MyBase.Columns("Yosoku11")
            Me.columnYosoku12 = MyBase.Columns("Yosoku12")
            Me.columnYosoku13 = MyBase.Columns("Yosoku13")
            Me.columnYosoku14 = MyBase.Columns("Yosoku14")
            Me.columnYosoku15 = MyBase.Columns("Yosoku15")
            Me.columnYosoku16 = MyBase.Columns("Yosoku16")
            Me.columnYosoku17 = MyBase.Columns("Yosoku17")
            Me.columnYosoku18 = MyBase.Columns("Yosoku18")
            Me.columnYosoku19 = MyBase.Columns("Yosoku19")
            Me.columnYosoku20 = MyBase.Columns("Yosoku20")
            Me.columnYosoku21 = MyBase.Columns("Yosoku21")
            Me.columnZenJisseki1 = MyBase.Columns("ZenJisseki1")
            Me.columnZenJisseki2 = MyBase.Columns("ZenJisseki2")
            Me.columnZenJisseki3 = MyBase.Columns("ZenJisseki3")
            Me.columnZenJisseki4 = MyBase.Columns("ZenJisseki4")
            Me.columnZenJisseki5 = MyBase.Columns("ZenJisseki5")
            Me.columnZenJisseki6 = MyBase.Columns("ZenJisseki6")
            Me.columnZenJisseki7 = MyBase.Columns("ZenJisseki7")
            Me.columnZenJisseki8 = MyBase.Columns("ZenJisseki8")
            Me.columnZenJisseki9 = MyBase.Columns("ZenJisseki9")
            Me.columnZenJisseki10 = MyBase.Columns("ZenJisseki10")
            Me.columnZenJisseki11 = MyBase.Columns("ZenJisseki11")
            Me.columnZenJisseki12 = MyBase.Columns("ZenJisseki12")
            Me.columnZenJisseki13 = MyBase.Columns("ZenJisseki13")
            Me.columnZenJisseki14 = MyBase.Columns("ZenJisseki14")
            Me.columnZenJisseki15 = MyBase.Columns("ZenJisseki15")
            Me.columnZenJisseki16 = MyBase.Columns("ZenJisseki16")
            Me.columnZenJisseki17 = MyBase.Columns("ZenJisseki17")
            Me.columnZenJisseki18 = MyBase.Columns("ZenJisseki18")
            Me.columnZenJisseki19 = MyBase.Columns("ZenJisseki19")
            Me.columnZenJisseki20 = MyBase.Columns("ZenJisseki20")
            Me.columnZenJisseki21 = MyBase.Columns("ZenJisseki21")
            Me.columnZenZenJisseki1 = MyBase.Columns("ZenZenJisseki1")
            Me.columnZenZenJisseki2 = MyBase.Columns("ZenZenJisseki2")
            Me.columnZenZenJisseki3 = MyBase.Columns("ZenZenJisseki3")
            Me.columnZenZenJisseki4 = MyBase.Columns("ZenZenJisseki4")
            Me.columnZenZenJisseki5 = MyBase.Columns("ZenZenJisseki5")
            Me.columnZenZenJisseki6 = MyBase.Columns("ZenZenJisseki6")
            Me.columnZenZenJisseki7 = MyBase.Columns("ZenZenJisseki7")
            Me.columnZenZenJisseki8 = MyBase.Columns("ZenZenJisseki8")
            Me.columnZenZenJisseki9 = MyBase.Columns("ZenZenJisseki9")
            Me.columnZenZenJisseki10 = MyBase.Columns("ZenZenJisseki10")
            Me.columnZenZenJisseki11 = MyBase.Columns("ZenZenJisseki11")
            Me.columnZenZenJisseki12 = MyBase.Columns("ZenZenJisseki12")
            Me.columnZenZenJisseki13 = MyBase.Columns("ZenZenJisseki13")
            Me.columnZenZenJisseki14 = MyBase.Columns("ZenZenJisseki14")
            Me.columnZenZenJisseki15 = MyBase.Columns("ZenZenJisseki15")
            Me.columnZenZenJisseki16 = MyBase.Columns("ZenZenJisseki16")
            Me.columnZenZenJisseki17 = MyBase.Columns("ZenZenJisseki17")
            Me.columnZenZenJisseki18 = MyBase.Columns("ZenZenJisseki18")
            Me.columnZenZenJisseki19 = MyBase.Columns("ZenZenJisseki19")
            Me.columnZenZenJisseki20 = MyBase.Columns("ZenZenJisseki20")
            Me.columnZenZenJisseki21 = MyBase.Columns("ZenZenJisseki21")
            Me.columnKbnName13 = MyBase.Columns("KbnName13")
            Me.columnKbnName23 = MyBase.Columns("KbnName23")
            Me.columnKbnName33 = MyBase.Columns("KbnName33")
            Me.columnKingakuA1 = MyBase.Columns("KingakuA1")
            Me.columnKingakuA1_1 = MyBase.Columns("KingakuA1_1")
            Me.columnKingakuA2 = MyBase.Columns("KingakuA2")
            Me.columnKingakuA3 = MyBase.Columns("KingakuA3")
            Me.columnKingakuA4 = MyBase.Columns("KingakuA4")
            Me.columnKingakuA5 = MyBase.Columns("KingakuA5")
            Me.columnKingakuA5_1 = MyBase.Columns("KingakuA5_1")
            Me.columnKingakuA6 = MyBase.Columns("KingakuA6")
            Me.columnKingakuA7 = MyBase.Columns("KingakuA7")
            Me.columnKingakuA8 = MyBase.Columns("KingakuA8")
            Me.columnKingakuA9 = MyBase.Columns("KingakuA9")
            Me.columnKingakuB1 = MyBase.Columns("KingakuB1")
            Me.columnKingakuB1_1 = MyBase.Columns("KingakuB1_1")
            Me.columnKingakuB2 = MyBase.Columns("KingakuB2")
            Me.columnKingakuB3 = MyBase.Columns("KingakuB3")
            Me.columnKingakuB4 = MyBase.Columns("KingakuB4")
            Me.columnKingakuB5 = MyBase.Columns("KingakuB5")
            Me.columnKingakuB5_1 = MyBase.Columns("KingakuB5_1")
            Me.columnKingakuB6 = MyBase.Columns("KingakuB6")
            Me.columnKingakuB7 = MyBase.Columns("KingakuB7")
            Me.columnKingakuB8 = MyBase.Columns("KingakuB8")
            Me.columnKingakuB9 = MyBase.Columns("KingakuB9")
            Me.columnKingakuC1 = MyBase.Columns("KingakuC1")
            Me.columnKingakuC1_1 = MyBase.Columns("KingakuC1_1")
            Me.columnKingakuC1_2 = MyBase.Columns("KingakuC1_2")
            Me.columnKingakuC2 = MyBase.Columns("KingakuC2")
            Me.columnKingakuC3 = MyBase.Columns("KingakuC3")
            Me.columnKingakuC4 = MyBase.Columns("KingakuC4")
            Me.columnKingakuC5 = MyBase.Columns("KingakuC5")
            Me.columnKingakuC5_1 = MyBase.Columns("KingakuC5_1")
            Me.columnKingakuC5_2 = MyBase.Columns("KingakuC5_2")
            Me.columnKingakuC6 = MyBase.Columns("KingakuC6")
            Me.columnKingakuC7 = MyBase.Columns("KingakuC7")
            Me.columnKingakuC8 = MyBase.Columns("KingakuC8")
            Me.columnKingakuC9 = MyBase.Columns("KingakuC9")
            Me.columnKingakuD1 = MyBase.Columns("KingakuD1")
            Me.columnKingakuD1_1 = MyBase.Columns("KingakuD1_1")
            Me.columnKingakuD1_2 = MyBase.Columns("KingakuD1_2")
            Me.columnKingakuD2 = MyBase.Columns("KingakuD2")
            Me.columnKingakuD3 = MyBase.Columns("KingakuD3")
            Me.columnKingakuD4 = MyBase.Columns("KingakuD4")
            Me.columnKingakuD5 = MyBase.Columns("KingakuD5")
            Me.columnKingakuD5_1 = MyBase.Columns("KingakuD5_1")
            Me.columnKingakuD5_2 = MyBase.Columns("KingakuD5_2")
            Me.columnKingakuD6 = MyBase.Columns("KingakuD6")
            Me.columnKingakuD7 = MyBase.Columns("KingakuD7")
            Me.columnKingakuD8 = MyBase.Columns("KingakuD8")
            Me.columnKingakuD9 = MyBase.Columns("KingakuD9")
            Me.columnKingakuD10 = MyBase.Columns("KingakuD10")
            Me.columnJokenShori = MyBase.Columns("JokenShori")
            Me.columnJokenSanshutsu = MyBase.Columns("JokenSanshutsu")
            Me.columnJokenKazeiKbn = MyBase.Columns("JokenKazeiKbn")
            Me.columnJokenAnbunKbn1 = MyBase.Columns("JokenAnbunKbn1")
            Me.columnJoKenWariai1 = MyBase.Columns("JoKenWariai1")
            Me.columnShutsuKbnC = MyBase.Columns("ShutsuKbnC")
            Me.columnJokenShohizei = MyBase.Columns("JokenShohizei")
            Me.columnJokenGyoshu = MyBase.Columns("JokenGyoshu")
            Me.columnJokenAnbunKbn2 = MyBase.Columns("JokenAnbunKbn2")
            Me.columnJoKenWariai2 = MyBase.Columns("JoKenWariai2")
            Me.columnJokenKanniShohizei = MyBase.Columns("JokenKanniShohizei")
            Me.columnJokenKanniShiireZeigaku = MyBase.Columns("JokenKanniShiireZeigaku")
            Me.columnJokenHonsokuShiireZeigaku = MyBase.Columns("JokenHonsokuShiireZeigaku")
            Me.columnSankoNo1 = MyBase.Columns("SankoNo1")
            Me.columnSankoShurui1 = MyBase.Columns("SankoShurui1")
            Me.columnSankoTeishutsubi1 = MyBase.Columns("SankoTeishutsubi1")
            Me.columnSankoKaishibi1 = MyBase.Columns("SankoKaishibi1")
            Me.columnSankoNo2 = MyBase.Columns("SankoNo2")
            Me.columnSankoShurui2 = MyBase.Columns("SankoShurui2")
            Me.columnSankoTeishutsubi2 = MyBase.Columns("SankoTeishutsubi2")
            Me.columnSankoKaishibi2 = MyBase.Columns("SankoKaishibi2")
            Me.columnSankoNo3 = MyBase.Columns("SankoNo3")
            Me.columnSankoShurui3 = MyBase.Columns("SankoShurui3")
            Me.columnSankoTeishutsubi3 = MyBase.Columns("SankoTeishutsubi3")
            Me.columnSankoKaishibi3 = MyBase.Columns("SankoKaishibi3")
            Me.columnSankoNo4 = MyBase.Columns("SankoNo4")
            Me.columnSankoShurui4 = MyBase.Columns("SankoShurui4")
            Me.columnSankoTeishutsubi4 = MyBase.Columns("SankoTeishutsubi4")
            Me.columnSankoKaishibi4 = MyBase.Columns("SankoKaishibi4")
            Me.columnSankoNo5 = MyBase.Columns("SankoNo5")
            Me.columnSankoShurui5 = MyBase.Columns("SankoShurui5")
            Me.columnSankoTeishutsubi5 = MyBase.Columns("SankoTeishutsubi5")
            Me.columnSankoKaishibi5 = MyBase.Columns("SankoKaishibi5")
            Me.columnShutsuKbnG = MyBase.Columns("ShutsuKbnG")
        End Sub
        
    End Class
    
End Class
