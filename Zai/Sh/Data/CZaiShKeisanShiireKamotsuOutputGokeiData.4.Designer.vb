Partial Public Class CZaiShKeisanShiireKamotsuOutputGokeiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShKeisanShiireKamotsuOutputGokeiDataTable
        Inherits Global.System.Data.TypedTableBase(Of C_ZaiShKeisanShiireKamotsuOutputGokeiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddC_ZaiShKeisanShiireKamotsuOutputGokeiRow( _
                    ByVal Zeiritsu As Decimal,  _
                    ByVal ZeiritsuKbn As String,  _
                    ByVal NationalTexRate As Decimal,  _
                    ByVal IsReducedTax As Boolean,  _
                    ByVal ShinkyuLabel As String,  _
                    ByVal ZeinukiTorihikiKazeiShiire As Decimal,  _
                    ByVal ZeikomiTorihikiKazeiShiire As Decimal,  _
                    ByVal ShohizeiKazeiShiire As Decimal,  _
                    ByVal ZeinukiTorihikiHiKaazeiShiire As Decimal,  _
                    ByVal ZeikomiTorihikiHiKazeiShiire As Decimal,  _
                    ByVal ShohizeiHiKazeiShiire As Decimal,  _
                    ByVal ZeinukiTorihikiKazeiHiKaazeiShiire As Decimal,  _
                    ByVal ZeikomiTorihikiKazeiHiKazeiShiire As Decimal,  _
                    ByVal ShohizeiKazeiHiKazeiShiire As Decimal,  _
                    ByVal ZeikomiKingakuKazeiShiire As Decimal,  _
                    ByVal ZeikomiKingakuHiKazeiShiire As Decimal,  _
                    ByVal ZeikomiKingakuKazeiHiKazeiShiire As Decimal,  _
                    ByVal ShohizeigakuKazeiShiire As Decimal,  _
                    ByVal ShohizeigakuHiKazeiShiire As Decimal,  _
                    ByVal ShohizeigakuKazeiHiKaShiire As Decimal,  _
                    ByVal ZeinukiTorihikiKazeiKamotsu As Decimal,  _
                    ByVal ZeikomiTorihikiKazeiKamotsu As Decimal,  _
                    ByVal ShohizeiKazeiKamotsu As Decimal,  _
                    ByVal ZeinukiTorihikiHiKaazeiKamotsu As Decimal,  _
                    ByVal ZeikomiTorihikiHiKazeiKamotsu As Decimal,  _
                    ByVal ShohizeiHiKazeiKamotsu As Decimal,  _
                    ByVal ZeinukiTorihikiKazeiHiKaazeiKamotsu As Decimal,  _
                    ByVal ZeikomiTorihikiKazeiHiKazeiKamotsu As Decimal,  _
                    ByVal ShohizeiKazeiHiKazeiKamotsu As Decimal,  _
                    ByVal ZeinukiKingakuKazeiKamotsu As Decimal,  _
                    ByVal ZeinukiKingakuHiKazeiKamotsu As Decimal,  _
                    ByVal ZeinukiKingakuKazeiHiKazeiKamotsu As Decimal,  _
                    ByVal ShohizeigakuKazeiKamotsu As Decimal,  _
                    ByVal ShohizeigakuHiKazeiKamotsu As Decimal,  _
                    ByVal ShohizeigakuKazeiHiKazeiKamotsu As Decimal,  _
                    ByVal ZeinukiTorihikiKazeiHenkan As Decimal,  _
                    ByVal ZeikomiTorihikiKazeiHenkan As Decimal,  _
                    ByVal ShohizeiKazeiHenkan As Decimal,  _
                    ByVal ZeinukiTorihikiHiKaazeiHenkan As Decimal,  _
                    ByVal ZeikomiTorihikiHiKazeiHenkan As Decimal,  _
                    ByVal ShohizeiHiKazeiHenkan As Decimal,  _
                    ByVal ZeinukiTorihikiKazeiHiKaazeiHenkan As Decimal,  _
                    ByVal ZeikomiTorihikiKazeiHiKazeiHenkan As Decimal,  _
                    ByVal ShohizeiKazeiHiKazeiHenkan As Decimal,  _
                    ByVal ZeikomiKingakuKazeiHenkan As Decimal,  _
                    ByVal ZeikomiKingakuHiKazeiHenkan As Decimal,  _
                    ByVal ZeikomiKingakuKazeiHiKazeiHenkan As Decimal,  _
                    ByVal ShohizeigakuKazeiHenkan As Decimal,  _
                    ByVal ShohizeigakuHiKazeiHenkan As Decimal,  _
                    ByVal ShohizeigakuKazeiHiKazeiHenkan As Decimal,  _
                    ByVal ZeinukiTorihikiKazeiTanaoroshi As Decimal,  _
                    ByVal ZeikomiTorihikiKazeiTanaoroshi As Decimal,  _
                    ByVal ShohizeiKazeiTanaoroshi As Decimal,  _
                    ByVal ZeinukiTorihikiHiKaazeiTanaoroshi As Decimal,  _
                    ByVal ZeikomiTorihikiHiKazeiTanaoroshi As Decimal,  _
                    ByVal ShohizeiHiKazeiTanaoroshi As Decimal,  _
                    ByVal ZeinukiTorihikiKazeiHiKaazeiTanaoroshi As Decimal,  _
                    ByVal ZeikomiTorihikiKazeiHiKazeiTanaoroshi As Decimal,  _
                    ByVal ShohizeiKazeiHiKazeiTanaoroshi As Decimal,  _
                    ByVal ZeikomiKingakuKazeiTanaoroshi As Decimal,  _
                    ByVal ZeikomiKingakuHiKazeiTanaoroshi As Decimal,  _
                    ByVal ZeikomiKingakuKazeiHiKazeiTanaoroshi As Decimal,  _
                    ByVal ShohizeigakuKazeiTanaoroshi As Decimal,  _
                    ByVal ShohizeigakuHiKazeiTanaoroshi As Decimal,  _
                    ByVal ShohizeigakuKazeiHiKazeiTanaoroshi As Decimal,  _
                    ByVal KojoShohizeigaku As Decimal,  _
                    ByVal KokuzeiKazeiKamotsu As Decimal,  _
                    ByVal KokuzeiHiKazeiKamotsu As Decimal,  _
                    ByVal KokuzeiKazeiHiKazeiKamotsu As Decimal,  _
                    ByVal ShiharaiTaikagakuKazeiTokushi As Decimal,  _
                    ByVal ShohizeigakuKazeiTokushi As Decimal,  _
                    ByVal ShiharaiTaikagakuHiKazeiTokushi As Decimal,  _
                    ByVal ShohizeigakuHiKazeiTokushi As Decimal,  _
                    ByVal ShiharaiTaikagakuKazeiHiKazeiTokushi As Decimal,  _
                    ByVal ShohizeigakuKazeiHiKazeiTokushi As Decimal,  _
                    ByVal ShiharaiTaikagakuKazeiTokuhen As Decimal,  _
                    ByVal ShohizeigakuKazeiTokuhen As Decimal,  _
                    ByVal ShiharaiTaikagakuHiKazeiTokuhen As Decimal,  _
                    ByVal ShohizeigakuHiKazeiTokuhen As Decimal,  _
                    ByVal ShiharaiTaikagakuKazeiHiKazeiTokuhen As Decimal,  _
                    ByVal ShohizeigakuKazeiHiKazeiTokuhen As Decimal,  _
                    ByVal ZeinukiTorihikiKazeiKojo80 As Decimal,  _
                    ByVal ZeikomiTorihikiKazeiKojo80 As Decimal,  _
                    ByVal ShohizeiKazeiKojo80 As Decimal,  _
                    ByVal ZeinukiTorihikiHiKaazeiKojo80 As Decimal,  _
                    ByVal ZeikomiTorihikiHiKazeiKojo80 As Decimal,  _
                    ByVal ShohizeiHiKazeiKojo80 As Decimal,  _
                    ByVal ZeinukiTorihikiKazeiHiKaazeiKojo80 As Decimal,  _
                    ByVal ZeikomiTorihikiKazeiHiKazeiKojo80 As Decimal,  _
                    ByVal ShohizeiKazeiHiKazeiKojo80 As Decimal,  _
                    ByVal ZeikomiKingakuKazeiKojo80 As Decimal,  _
                    ByVal ZeikomiKingakuHiKazeiKojo80 As Decimal,  _
                    ByVal ZeikomiKingakuKazeiHiKazeiKojo80 As Decimal,  _
                    ByVal ShohizeigakuKazeiKojo80 As Decimal,  _
                    ByVal ShohizeigakuHiKazeiKojo80 As Decimal,  _
                    ByVal ShohizeigakuKazeiHiKaKojo80 As Decimal,  _
                    ByVal ZeinukiTorihikiKazeiHenkan80 As Decimal,  _
                    ByVal ZeikomiTorihikiKazeiHenkan80 As Decimal,  _
                    ByVal ShohizeiKazeiHenkan80 As Decimal,  _
                    ByVal ZeinukiTorihikiHiKaazeiHenkan80 As Decimal,  _
                    ByVal ZeikomiTorihikiHiKazeiHenkan80 As Decimal,  _
                    ByVal ShohizeiHiKazeiHenkan80 As Decimal,  _
                    ByVal ZeinukiTorihikiKazeiHiKaazeiHenkan80 As Decimal,  _
                    ByVal ZeikomiTorihikiKazeiHiKazeiHenkan80 As Decimal,  _
                    ByVal ShohizeiKazeiHiKazeiHenkan80 As Decimal,  _
                    ByVal ZeikomiKingakuKazeiHenkan80 As Decimal,  _
                    ByVal ZeikomiKingakuHiKazeiHenkan80 As Decimal,  _
                    ByVal ZeikomiKingakuKazeiHiKazeiHenkan80 As Decimal,  _
                    ByVal ShohizeigakuKazeiHenkan80 As Decimal,  _
                    ByVal ShohizeigakuHiKazeiHenkan80 As Decimal,  _
                    ByVal ShohizeigakuKazeiHiKazeiHenkan80 As Decimal,  _
                    ByVal ZeinukiTorihikiKazeiKojo70 As Decimal,  _
                    ByVal ZeikomiTorihikiKazeiKojo70 As Decimal,  _
                    ByVal ShohizeiKazeiKojo70 As Decimal,  _
                    ByVal ZeinukiTorihikiHiKaazeiKojo70 As Decimal,  _
                    ByVal ZeikomiTorihikiHiKazeiKojo70 As Decimal,  _
                    ByVal ShohizeiHiKazeiKojo70 As Decimal,  _
                    ByVal ZeinukiTorihikiKazeiHiKaazeiKojo70 As Decimal,  _
                    ByVal ZeikomiTorihikiKazeiHiKazeiKojo70 As Decimal,  _
                    ByVal ShohizeiKazeiHiKazeiKojo70 As Decimal,  _
                    ByVal ZeikomiKingakuKazeiKojo70 As Decimal,  _
                    ByVal ZeikomiKingakuHiKazeiKojo70 As Decimal,  _
                    ByVal ZeikomiKingakuKazeiHiKazeiKojo70 As Decimal,  _
                    ByVal ShohizeigakuKazeiKojo70 As Decimal,  _
                    ByVal ShohizeigakuHiKazeiKojo70 As Decimal,  _
                    ByVal ShohizeigakuKazeiHiKaKojo70 As Decimal,  _
                    ByVal ZeinukiTorihikiKazeiHenkan70 As Decimal,  _
                    ByVal ZeikomiTorihikiKazeiHenkan70 As Decimal,  _
                    ByVal ShohizeiKazeiHenkan70 As Decimal,  _
                    ByVal ZeinukiTorihikiHiKaazeiHenkan70 As Decimal,  _
                    ByVal ZeikomiTorihikiHiKazeiHenkan70 As Decimal,  _
                    ByVal ShohizeiHiKazeiHenkan70 As Decimal,  _
                    ByVal ZeinukiTorihikiKazeiHiKaazeiHenkan70 As Decimal,  _
                    ByVal ZeikomiTorihikiKazeiHiKazeiHenkan70 As Decimal,  _
                    ByVal ShohizeiKazeiHiKazeiHenkan70 As Decimal,  _
                    ByVal ZeikomiKingakuKazeiHenkan70 As Decimal,  _
                    ByVal ZeikomiKingakuHiKazeiHenkan70 As Decimal,  _
                    ByVal ZeikomiKingakuKazeiHiKazeiHenkan70 As Decimal,  _
                    ByVal ShohizeigakuKazeiHenkan70 As Decimal,  _
                    ByVal ShohizeigakuHiKazeiHenkan70 As Decimal,  _
                    ByVal ShohizeigakuKazeiHiKazeiHenkan70 As Decimal,  _
                    ByVal ZeinukiTorihikiKazeiKojo50 As Decimal,  _
                    ByVal ZeikomiTorihikiKazeiKojo50 As Decimal,  _
                    ByVal ShohizeiKazeiKojo50 As Decimal,  _
                    ByVal ZeinukiTorihikiHiKaazeiKojo50 As Decimal,  _
                    ByVal ZeikomiTorihikiHiKazeiKojo50 As Decimal,  _
                    ByVal ShohizeiHiKazeiKojo50 As Decimal,  _
                    ByVal ZeinukiTorihikiKazeiHiKaazeiKojo50 As Decimal,  _
                    ByVal ZeikomiTorihikiKazeiHiKazeiKojo50 As Decimal,  _
                    ByVal ShohizeiKazeiHiKazeiKojo50 As Decimal,  _
                    ByVal ZeikomiKingakuKazeiKojo50 As Decimal,  _
                    ByVal ZeikomiKingakuHiKazeiKojo50 As Decimal,  _
                    ByVal ZeikomiKingakuKazeiHiKazeiKojo50 As Decimal,  _
                    ByVal ShohizeigakuKazeiKojo50 As Decimal,  _
                    ByVal ShohizeigakuHiKazeiKojo50 As Decimal,  _
                    ByVal ShohizeigakuKazeiHiKaKojo50 As Decimal,  _
                    ByVal ZeinukiTorihikiKazeiHenkan50 As Decimal,  _
                    ByVal ZeikomiTorihikiKazeiHenkan50 As Decimal,  _
                    ByVal ShohizeiKazeiHenkan50 As Decimal,  _
                    ByVal ZeinukiTorihikiHiKaazeiHenkan50 As Decimal,  _
                    ByVal ZeikomiTorihikiHiKazeiHenkan50 As Decimal,  _
                    ByVal ShohizeiHiKazeiHenkan50 As Decimal,  _
                    ByVal ZeinukiTorihikiKazeiHiKaazeiHenkan50 As Decimal,  _
                    ByVal ZeikomiTorihikiKazeiHiKazeiHenkan50 As Decimal,  _
                    ByVal ShohizeiKazeiHiKazeiHenkan50 As Decimal,  _
                    ByVal ZeikomiKingakuKazeiHenkan50 As Decimal,  _
                    ByVal ZeikomiKingakuHiKazeiHenkan50 As Decimal,  _
                    ByVal ZeikomiKingakuKazeiHiKazeiHenkan50 As Decimal,  _
                    ByVal ShohizeigakuKazeiHenkan50 As Decimal,  _
                    ByVal ShohizeigakuHiKazeiHenkan50 As Decimal,  _
                    ByVal ShohizeigakuKazeiHiKazeiHenkan50 As Decimal,  _
                    ByVal ZeinukiTorihikiKazeiKojo30 As Decimal,  _
                    ByVal ZeikomiTorihikiKazeiKojo30 As Decimal,  _
                    ByVal ShohizeiKazeiKojo30 As Decimal,  _
                    ByVal ZeinukiTorihikiHiKaazeiKojo30 As Decimal,  _
                    ByVal ZeikomiTorihikiHiKazeiKojo30 As Decimal,  _
                    ByVal ShohizeiHiKazeiKojo30 As Decimal,  _
                    ByVal ZeinukiTorihikiKazeiHiKaazeiKojo30 As Decimal,  _
                    ByVal ZeikomiTorihikiKazeiHiKazeiKojo30 As Decimal,  _
                    ByVal ShohizeiKazeiHiKazeiKojo30 As Decimal,  _
                    ByVal ZeikomiKingakuKazeiKojo30 As Decimal,  _
                    ByVal ZeikomiKingakuHiKazeiKojo30 As Decimal,  _
                    ByVal ZeikomiKingakuKazeiHiKazeiKojo30 As Decimal,  _
                    ByVal ShohizeigakuKazeiKojo30 As Decimal,  _
                    ByVal ShohizeigakuHiKazeiKojo30 As Decimal,  _
                    ByVal ShohizeigakuKazeiHiKaKojo30 As Decimal,  _
                    ByVal ZeinukiTorihikiKazeiHenkan30 As Decimal,  _
                    ByVal ZeikomiTorihikiKazeiHenkan30 As Decimal,  _
                    ByVal ShohizeiKazeiHenkan30 As Decimal,  _
                    ByVal ZeinukiTorihikiHiKaazeiHenkan30 As Decimal,  _
                    ByVal ZeikomiTorihikiHiKazeiHenkan30 As Decimal,  _
                    ByVal ShohizeiHiKazeiHenkan30 As Decimal,  _
                    ByVal ZeinukiTorihikiKazeiHiKaazeiHenkan30 As Decimal,  _
                    ByVal ZeikomiTorihikiKazeiHiKazeiHenkan30 As Decimal,  _
                    ByVal ShohizeiKazeiHiKazeiHenkan30 As Decimal,  _
                    ByVal ZeikomiKingakuKazeiHenkan30 As Decimal,  _
                    ByVal ZeikomiKingakuHiKazeiHenkan30 As Decimal,  _
                    ByVal ZeikomiKingakuKazeiHiKazeiHenkan30 As Decimal,  _
                    ByVal ShohizeigakuKazeiHenkan30 As Decimal,  _
                    ByVal ShohizeigakuHiKazeiHenkan30 As Decimal,  _
                    ByVal ShohizeigakuKazeiHiKazeiHenkan30 As Decimal) As C_ZaiShKeisanShiireKamotsuOutputGokeiRow
            Dim rowC_ZaiShKeisanShiireKamotsuOutputGokeiRow As C_ZaiShKeisanShiireKamotsuOutputGokeiRow = CType(Me.NewRow,C_ZaiShKeisanShiireKamotsuOutputGokeiRow)
            Dim columnValuesArray() As Object = New Object() {Zeiritsu, ZeiritsuKbn, NationalTexRate, IsReducedTax, ShinkyuLabel, ZeinukiTorihikiKazeiShiire, ZeikomiTorihikiKazeiShiire, ShohizeiKazeiShiire, ZeinukiTorihikiHiKaazeiShiire, ZeikomiTorihikiHiKazeiShiire, ShohizeiHiKazeiShiire, ZeinukiTorihikiKazeiHiKaazeiShiire, ZeikomiTorihikiKazeiHiKazeiShiire, ShohizeiKazeiHiKazeiShiire, ZeikomiKingakuKazeiShiire, ZeikomiKingakuHiKazeiShiire, ZeikomiKingakuKazeiHiKazeiShiire, ShohizeigakuKazeiShiire, ShohizeigakuHiKazeiShiire, ShohizeigakuKazeiHiKaShiire, ZeinukiTorihikiKazeiKamotsu, ZeikomiTorihikiKazeiKamotsu, ShohizeiKazeiKamotsu, ZeinukiTorihikiHiKaazeiKamotsu, ZeikomiTorihikiHiKazeiKamotsu, ShohizeiHiKazeiKamotsu, ZeinukiTorihikiKazeiHiKaazeiKamotsu, ZeikomiTorihikiKazeiHiKazeiKamotsu, ShohizeiKazeiHiKazeiKamotsu, ZeinukiKingakuKazeiKamotsu, ZeinukiKingakuHiKazeiKamotsu, ZeinukiKingakuKazeiHiKazeiKamotsu, ShohizeigakuKazeiKamotsu, ShohizeigakuHiKazeiKamotsu, ShohizeigakuKazeiHiKazeiKamotsu, ZeinukiTorihikiKazeiHenkan, ZeikomiTorihikiKazeiHenkan, ShohizeiKazeiHenkan, ZeinukiTorihikiHiKaazeiHenkan, ZeikomiTorihikiHiKazeiHenkan, ShohizeiHiKazeiHenkan, ZeinukiTorihikiKazeiHiKaazeiHenkan, ZeikomiTorihikiKazeiHiKazeiHenkan, ShohizeiKazeiHiKazeiHenkan, ZeikomiKingakuKazeiHenkan, ZeikomiKingakuHiKazeiHenkan, ZeikomiKingakuKazeiHiKazeiHenkan, ShohizeigakuKazeiHenkan, ShohizeigakuHiKazeiHenkan, ShohizeigakuKazeiHiKazeiHenkan, ZeinukiTorihikiKazeiTanaoroshi, ZeikomiTorihikiKazeiTanaoroshi, ShohizeiKazeiTanaoroshi, ZeinukiTorihikiHiKaazeiTanaoroshi, ZeikomiTorihikiHiKazeiTanaoroshi, ShohizeiHiKazeiTanaoroshi, ZeinukiTorihikiKazeiHiKaazeiTanaoroshi, ZeikomiTorihikiKazeiHiKazeiTanaoroshi, ShohizeiKazeiHiKazeiTanaoroshi, ZeikomiKingakuKazeiTanaoroshi, ZeikomiKingakuHiKazeiTanaoroshi, ZeikomiKingakuKazeiHiKazeiTanaoroshi, ShohizeigakuKazeiTanaoroshi, ShohizeigakuHiKazeiTanaoroshi, ShohizeigakuKazeiHiKazeiTanaoroshi, KojoShohizeigaku, KokuzeiKazeiKamotsu, KokuzeiHiKazeiKamotsu, KokuzeiKazeiHiKazeiKamotsu, ShiharaiTaikagakuKazeiTokushi, ShohizeigakuKazeiTokushi, ShiharaiTaikagakuHiKazeiTokushi, ShohizeigakuHiKazeiTokushi, ShiharaiTaikagakuKazeiHiKazeiTokushi, ShohizeigakuKazeiHiKazeiTokushi, ShiharaiTaikagakuKazeiTokuhen, ShohizeigakuKazeiTokuhen, ShiharaiTaikagakuHiKazeiTokuhen, ShohizeigakuHiKazeiTokuhen, ShiharaiTaikagakuKazeiHiKazeiTokuhen, ShohizeigakuKazeiHiKazeiTokuhen, ZeinukiTorihikiKazeiKojo80, ZeikomiTorihikiKazeiKojo80, ShohizeiKazeiKojo80, ZeinukiTorihikiHiKaazeiKojo80, ZeikomiTorihikiHiKazeiKojo80, ShohizeiHiKazeiKojo80, ZeinukiTorihikiKazeiHiKaazeiKojo80, ZeikomiTorihikiKazeiHiKazeiKojo80, ShohizeiKazeiHiKazeiKojo80, ZeikomiKingakuKazeiKojo80, ZeikomiKingakuHiKazeiKojo80, ZeikomiKingakuKazeiHiKazeiKojo80, ShohizeigakuKazeiKojo80, ShohizeigakuHiKazeiKojo80, ShohizeigakuKazeiHiKaKojo80, ZeinukiTorihikiKazeiHenkan80, ZeikomiTorihikiKazeiHenkan80, ShohizeiKazeiHenkan80, ZeinukiTorihikiHiKaazeiHenkan80, ZeikomiTorihikiHiKazeiHenkan80, ShohizeiHiKazeiHenkan80, ZeinukiTorihikiKazeiHiKaazeiHenkan80, ZeikomiTorihikiKazeiHiKazeiHenkan80, ShohizeiKazeiHiKazeiHenkan80, ZeikomiKingakuKazeiHenkan80, ZeikomiKingakuHiKazeiHenkan80, ZeikomiKingakuKazeiHiKazeiHenkan80, ShohizeigakuKazeiHenkan80, ShohizeigakuHiKazeiHenkan80, ShohizeigakuKazeiHiKazeiHenkan80, ZeinukiTorihikiKazeiKojo70, ZeikomiTorihikiKazeiKojo70, ShohizeiKazeiKojo70, ZeinukiTorihikiHiKaazeiKojo70, ZeikomiTorihikiHiKazeiKojo70, ShohizeiHiKazeiKojo70, ZeinukiTorihikiKazeiHiKaazeiKojo70, ZeikomiTorihikiKazeiHiKazeiKojo70, ShohizeiKazeiHiKazeiKojo70, ZeikomiKingakuKazeiKojo70, ZeikomiKingakuHiKazeiKojo70, ZeikomiKingakuKazeiHiKazeiKojo70, ShohizeigakuKazeiKojo70, ShohizeigakuHiKazeiKojo70, ShohizeigakuKazeiHiKaKojo70, ZeinukiTorihikiKazeiHenkan70, ZeikomiTorihikiKazeiHenkan70, ShohizeiKazeiHenkan70, ZeinukiTorihikiHiKaazeiHenkan70, ZeikomiTorihikiHiKazeiHenkan70, ShohizeiHiKazeiHenkan70, ZeinukiTorihikiKazeiHiKaazeiHenkan70, ZeikomiTorihikiKazeiHiKazeiHenkan70, ShohizeiKazeiHiKazeiHenkan70, ZeikomiKingakuKazeiHenkan70, ZeikomiKingakuHiKazeiHenkan70, ZeikomiKingakuKazeiHiKazeiHenkan70, ShohizeigakuKazeiHenkan70, ShohizeigakuHiKazeiHenkan70, ShohizeigakuKazeiHiKazeiHenkan70, ZeinukiTorihikiKazeiKojo50, ZeikomiTorihikiKazeiKojo50, ShohizeiKazeiKojo50, ZeinukiTorihikiHiKaazeiKojo50, ZeikomiTorihikiHiKazeiKojo50, ShohizeiHiKazeiKojo50, ZeinukiTorihikiKazeiHiKaazeiKojo50, ZeikomiTorihikiKazeiHiKazeiKojo50, ShohizeiKazeiHiKazeiKojo50, ZeikomiKingakuKazeiKojo50, ZeikomiKingakuHiKazeiKojo50, ZeikomiKingakuKazeiHiKazeiKojo50, ShohizeigakuKazeiKojo50, ShohizeigakuHiKazeiKojo50, ShohizeigakuKazeiHiKaKojo50, ZeinukiTorihikiKazeiHenkan50, ZeikomiTorihikiKazeiHenkan50, ShohizeiKazeiHenkan50, ZeinukiTorihikiHiKaazeiHenkan50, ZeikomiTorihikiHiKazeiHenkan50, ShohizeiHiKazeiHenkan50, ZeinukiTorihikiKazeiHiKaazeiHenkan50, ZeikomiTorihikiKazeiHiKazeiHenkan50, ShohizeiKazeiHiKazeiHenkan50, ZeikomiKingakuKazeiHenkan50, ZeikomiKingakuHiKazeiHenkan50, ZeikomiKingakuKazeiHiKazeiHenkan50, ShohizeigakuKazeiHenkan50, ShohizeigakuHiKazeiHenkan50, ShohizeigakuKazeiHiKazeiHenkan50, ZeinukiTorihikiKazeiKojo30, ZeikomiTorihikiKazeiKojo30, ShohizeiKazeiKojo30, ZeinukiTorihikiHiKaazeiKojo30, ZeikomiTorihikiHiKazeiKojo30, ShohizeiHiKazeiKojo30, ZeinukiTorihikiKazeiHiKaazeiKojo30, ZeikomiTorihikiKazeiHiKazeiKojo30, ShohizeiKazeiHiKazeiKojo30, ZeikomiKingakuKazeiKojo30, ZeikomiKingakuHiKazeiKojo30, ZeikomiKingakuKazeiHiKazeiKojo30, ShohizeigakuKazeiKojo30, ShohizeigakuHiKazeiKojo30, ShohizeigakuKazeiHiKaKojo30, ZeinukiTorihikiKazeiHenkan30, ZeikomiTorihikiKazeiHenkan30, ShohizeiKazeiHenkan30, ZeinukiTorihikiHiKaazeiHenkan30, ZeikomiTorihikiHiKazeiHenkan30, ShohizeiHiKazeiHenkan30, ZeinukiTorihikiKazeiHiKaazeiHenkan30, ZeikomiTorihikiKazeiHiKazeiHenkan30, ShohizeiKazeiHiKazeiHenkan30, ZeikomiKingakuKazeiHenkan30, ZeikomiKingakuHiKazeiHenkan30, ZeikomiKingakuKazeiHiKazeiHenkan30, ShohizeigakuKazeiHenkan30, ShohizeigakuHiKazeiHenkan30, ShohizeigakuKazeiHiKazeiHenkan30}
            rowC_ZaiShKeisanShiireKamotsuOutputGokeiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowC_ZaiShKeisanShiireKamotsuOutputGokeiRow)
            Return rowC_ZaiShKeisanShiireKamotsuOutputGokeiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByZeiritsuKbn(ByVal ZeiritsuKbn As String) As C_ZaiShKeisanShiireKamotsuOutputGokeiRow
            Return CType(Me.Rows.Find(New Object() {ZeiritsuKbn}),C_ZaiShKeisanShiireKamotsuOutputGokeiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As C_ZaiShKeisanShiireKamotsuOutputGokeiDataTable = CType(MyBase.Clone,C_ZaiShKeisanShiireKamotsuOutputGokeiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New C_ZaiShKeisanShiireKamotsuOutputGokeiDataTable()
        End Function
        
    End Class
    
End Class
